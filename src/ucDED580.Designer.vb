<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucDED580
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbDistrict = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtBxRpTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtFY = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.SuspendLayout()
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = False
        Me.TeltanorLabel1.Location = New System.Drawing.Point(14, 19)
        Me.TeltanorLabel1.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.Text = "For District:"
        '
        'qcmbDistrict
        '
        Me.qcmbDistrict.Location = New System.Drawing.Point(200, 16)
        Me.qcmbDistrict.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbDistrict.Name = "qcmbDistrict"
        Me.qcmbDistrict.Size = New System.Drawing.Size(241, 21)
        Me.qcmbDistrict.TabIndex = 0
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = False
        Me.TeltanorLabel2.Location = New System.Drawing.Point(14, 47)
        Me.TeltanorLabel2.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.Text = "Report Title:"
        '
        'qtxtBxRpTitle
        '
        Me.qtxtBxRpTitle.Location = New System.Drawing.Point(200, 44)
        Me.qtxtBxRpTitle.MaxLength = 30
        Me.qtxtBxRpTitle.Name = "qtxtBxRpTitle"
        Me.qtxtBxRpTitle.Size = New System.Drawing.Size(300, 20)
        Me.qtxtBxRpTitle.TabIndex = 1
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.AutoSize = False
        Me.TeltanorLabel3.Location = New System.Drawing.Point(14, 74)
        Me.TeltanorLabel3.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.Text = "Fiscal Year:"
        '
        'qtxtFY
        '
        Me.qtxtFY.Location = New System.Drawing.Point(200, 71)
        Me.qtxtFY.MaxLength = 2
        Me.qtxtFY.Name = "qtxtFY"
        Me.qtxtFY.Size = New System.Drawing.Size(28, 20)
        Me.qtxtFY.TabIndex = 2
        '
        'ucDED580
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TeltanorLabel1)
        Me.Controls.Add(Me.qcmbDistrict)
        Me.Controls.Add(Me.TeltanorLabel2)
        Me.Controls.Add(Me.qtxtBxRpTitle)
        Me.Controls.Add(Me.TeltanorLabel3)
        Me.Controls.Add(Me.qtxtFY)
        Me.Name = "ucDED580"
        Me.Size = New System.Drawing.Size(720, 114)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbDistrict As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtBxRpTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel3 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtFY As TELTANORSystem.GUI.Controls.TELTANORTextBox

End Class
