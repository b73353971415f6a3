<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucMFWorkLocation
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.qtbCode1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbCode2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbCode3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbCode4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbCode5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbCode6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbCode7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbCode8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbCode9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbCode10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbCode11 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbCode12 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbCode13 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbCode14 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbCode15 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbCode16 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbCode17 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbCode18 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbCode19 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbCode20 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.btnPayCodeSelections = New System.Windows.Forms.Button()
        Me.lblEmployer = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'qtbCode1
        '
        Me.qtbCode1.Location = New System.Drawing.Point(116, 4)
        Me.qtbCode1.MaxLength = 4
        Me.qtbCode1.Name = "qtbCode1"
        Me.qtbCode1.Size = New System.Drawing.Size(35, 20)
        Me.qtbCode1.TabIndex = 1
        '
        'qtbCode2
        '
        Me.qtbCode2.Location = New System.Drawing.Point(160, 4)
        Me.qtbCode2.MaxLength = 4
        Me.qtbCode2.Name = "qtbCode2"
        Me.qtbCode2.Size = New System.Drawing.Size(35, 20)
        Me.qtbCode2.TabIndex = 2
        '
        'qtbCode3
        '
        Me.qtbCode3.Location = New System.Drawing.Point(204, 4)
        Me.qtbCode3.MaxLength = 4
        Me.qtbCode3.Name = "qtbCode3"
        Me.qtbCode3.Size = New System.Drawing.Size(35, 20)
        Me.qtbCode3.TabIndex = 3
        '
        'qtbCode4
        '
        Me.qtbCode4.Location = New System.Drawing.Point(248, 4)
        Me.qtbCode4.MaxLength = 4
        Me.qtbCode4.Name = "qtbCode4"
        Me.qtbCode4.Size = New System.Drawing.Size(35, 20)
        Me.qtbCode4.TabIndex = 4
        '
        'qtbCode5
        '
        Me.qtbCode5.Location = New System.Drawing.Point(292, 4)
        Me.qtbCode5.MaxLength = 4
        Me.qtbCode5.Name = "qtbCode5"
        Me.qtbCode5.Size = New System.Drawing.Size(35, 20)
        Me.qtbCode5.TabIndex = 5
        '
        'qtbCode6
        '
        Me.qtbCode6.Location = New System.Drawing.Point(336, 4)
        Me.qtbCode6.MaxLength = 4
        Me.qtbCode6.Name = "qtbCode6"
        Me.qtbCode6.Size = New System.Drawing.Size(35, 20)
        Me.qtbCode6.TabIndex = 6
        '
        'qtbCode7
        '
        Me.qtbCode7.Location = New System.Drawing.Point(380, 4)
        Me.qtbCode7.MaxLength = 4
        Me.qtbCode7.Name = "qtbCode7"
        Me.qtbCode7.Size = New System.Drawing.Size(35, 20)
        Me.qtbCode7.TabIndex = 7
        '
        'qtbCode8
        '
        Me.qtbCode8.Location = New System.Drawing.Point(424, 4)
        Me.qtbCode8.MaxLength = 4
        Me.qtbCode8.Name = "qtbCode8"
        Me.qtbCode8.Size = New System.Drawing.Size(35, 20)
        Me.qtbCode8.TabIndex = 8
        '
        'qtbCode9
        '
        Me.qtbCode9.Location = New System.Drawing.Point(468, 4)
        Me.qtbCode9.MaxLength = 4
        Me.qtbCode9.Name = "qtbCode9"
        Me.qtbCode9.Size = New System.Drawing.Size(35, 20)
        Me.qtbCode9.TabIndex = 9
        '
        'qtbCode10
        '
        Me.qtbCode10.Location = New System.Drawing.Point(512, 4)
        Me.qtbCode10.MaxLength = 4
        Me.qtbCode10.Name = "qtbCode10"
        Me.qtbCode10.Size = New System.Drawing.Size(35, 20)
        Me.qtbCode10.TabIndex = 10
        '
        'qtbCode11
        '
        Me.qtbCode11.Location = New System.Drawing.Point(116, 30)
        Me.qtbCode11.MaxLength = 4
        Me.qtbCode11.Name = "qtbCode11"
        Me.qtbCode11.Size = New System.Drawing.Size(35, 20)
        Me.qtbCode11.TabIndex = 11
        '
        'qtbCode12
        '
        Me.qtbCode12.Location = New System.Drawing.Point(160, 30)
        Me.qtbCode12.MaxLength = 4
        Me.qtbCode12.Name = "qtbCode12"
        Me.qtbCode12.Size = New System.Drawing.Size(35, 20)
        Me.qtbCode12.TabIndex = 12
        '
        'qtbCode13
        '
        Me.qtbCode13.Location = New System.Drawing.Point(204, 30)
        Me.qtbCode13.MaxLength = 4
        Me.qtbCode13.Name = "qtbCode13"
        Me.qtbCode13.Size = New System.Drawing.Size(35, 20)
        Me.qtbCode13.TabIndex = 13
        '
        'qtbCode14
        '
        Me.qtbCode14.Location = New System.Drawing.Point(248, 30)
        Me.qtbCode14.MaxLength = 4
        Me.qtbCode14.Name = "qtbCode14"
        Me.qtbCode14.Size = New System.Drawing.Size(35, 20)
        Me.qtbCode14.TabIndex = 14
        '
        'qtbCode15
        '
        Me.qtbCode15.Location = New System.Drawing.Point(292, 30)
        Me.qtbCode15.MaxLength = 4
        Me.qtbCode15.Name = "qtbCode15"
        Me.qtbCode15.Size = New System.Drawing.Size(35, 20)
        Me.qtbCode15.TabIndex = 15
        '
        'qtbCode16
        '
        Me.qtbCode16.Location = New System.Drawing.Point(336, 30)
        Me.qtbCode16.MaxLength = 4
        Me.qtbCode16.Name = "qtbCode16"
        Me.qtbCode16.Size = New System.Drawing.Size(35, 20)
        Me.qtbCode16.TabIndex = 16
        '
        'qtbCode17
        '
        Me.qtbCode17.Location = New System.Drawing.Point(380, 30)
        Me.qtbCode17.MaxLength = 4
        Me.qtbCode17.Name = "qtbCode17"
        Me.qtbCode17.Size = New System.Drawing.Size(35, 20)
        Me.qtbCode17.TabIndex = 17
        '
        'qtbCode18
        '
        Me.qtbCode18.Location = New System.Drawing.Point(424, 30)
        Me.qtbCode18.MaxLength = 4
        Me.qtbCode18.Name = "qtbCode18"
        Me.qtbCode18.Size = New System.Drawing.Size(35, 20)
        Me.qtbCode18.TabIndex = 18
        '
        'qtbCode19
        '
        Me.qtbCode19.Location = New System.Drawing.Point(468, 30)
        Me.qtbCode19.MaxLength = 4
        Me.qtbCode19.Name = "qtbCode19"
        Me.qtbCode19.Size = New System.Drawing.Size(35, 20)
        Me.qtbCode19.TabIndex = 19
        '
        'qtbCode20
        '
        Me.qtbCode20.Location = New System.Drawing.Point(512, 30)
        Me.qtbCode20.MaxLength = 4
        Me.qtbCode20.Name = "qtbCode20"
        Me.qtbCode20.Size = New System.Drawing.Size(35, 20)
        Me.qtbCode20.TabIndex = 20
        '
        'btnPayCodeSelections
        '
        Me.btnPayCodeSelections.Location = New System.Drawing.Point(1, 0)
        Me.btnPayCodeSelections.Name = "btnPayCodeSelections"
        Me.btnPayCodeSelections.Size = New System.Drawing.Size(26, 26)
        Me.btnPayCodeSelections.TabIndex = 0
        Me.btnPayCodeSelections.UseVisualStyleBackColor = True
        '
        'lblEmployer
        '
        Me.lblEmployer.Location = New System.Drawing.Point(28, 7)
        Me.lblEmployer.Name = "lblEmployer"
        Me.lblEmployer.Size = New System.Drawing.Size(84, 13)
        Me.lblEmployer.TabIndex = 21
        Me.lblEmployer.Text = "Pay Location:"
        Me.lblEmployer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ucMFWorkLocation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qtbCode20)
        Me.Controls.Add(Me.qtbCode19)
        Me.Controls.Add(Me.qtbCode18)
        Me.Controls.Add(Me.qtbCode17)
        Me.Controls.Add(Me.qtbCode16)
        Me.Controls.Add(Me.qtbCode15)
        Me.Controls.Add(Me.qtbCode14)
        Me.Controls.Add(Me.qtbCode13)
        Me.Controls.Add(Me.qtbCode12)
        Me.Controls.Add(Me.qtbCode11)
        Me.Controls.Add(Me.qtbCode10)
        Me.Controls.Add(Me.qtbCode9)
        Me.Controls.Add(Me.qtbCode8)
        Me.Controls.Add(Me.qtbCode7)
        Me.Controls.Add(Me.qtbCode6)
        Me.Controls.Add(Me.qtbCode5)
        Me.Controls.Add(Me.qtbCode4)
        Me.Controls.Add(Me.qtbCode3)
        Me.Controls.Add(Me.qtbCode2)
        Me.Controls.Add(Me.qtbCode1)
        Me.Controls.Add(Me.btnPayCodeSelections)
        Me.Controls.Add(Me.lblEmployer)
        Me.Name = "ucMFWorkLocation"
        Me.Size = New System.Drawing.Size(548, 54)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents qtbCode20 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbCode19 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbCode18 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbCode17 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbCode16 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbCode15 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbCode14 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbCode13 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbCode12 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbCode11 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbCode10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbCode9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbCode8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbCode7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbCode6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbCode5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbCode4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbCode3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbCode2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtbCode1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents btnPayCodeSelections As System.Windows.Forms.Button
    Friend WithEvents lblEmployer As System.Windows.Forms.Label
End Class
