<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPAY835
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
        Me.qtxtBxRepTitle3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtYear = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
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
        'qtxtBxRepTitle3
        '
        Me.qtxtBxRepTitle3.Location = New System.Drawing.Point(200, 44)
        Me.qtxtBxRepTitle3.MaxLength = 30
        Me.qtxtBxRepTitle3.Name = "qtxtBxRepTitle3"
        Me.qtxtBxRepTitle3.Size = New System.Drawing.Size(300, 20)
        Me.qtxtBxRepTitle3.TabIndex = 1
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.AutoSize = False
        Me.TeltanorLabel3.Location = New System.Drawing.Point(14, 74)
        Me.TeltanorLabel3.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.Text = "Calendar Year:"
        '
        'qtxtYear
        '
        Me.qtxtYear.Location = New System.Drawing.Point(200, 71)
        Me.qtxtYear.MaxLength = 2
        Me.qtxtYear.Name = "qtxtYear"
        Me.qtxtYear.Size = New System.Drawing.Size(28, 20)
        Me.qtxtYear.TabIndex = 2
        '
        'ucPAY835
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TeltanorLabel1)
        Me.Controls.Add(Me.qcmbDistrict)
        Me.Controls.Add(Me.TeltanorLabel2)
        Me.Controls.Add(Me.qtxtBxRepTitle3)
        Me.Controls.Add(Me.TeltanorLabel3)
        Me.Controls.Add(Me.qtxtYear)
        Me.Name = "ucPAY835"
        Me.Size = New System.Drawing.Size(720, 114)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbDistrict As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtBxRepTitle3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel3 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtYear As TELTANORSystem.GUI.Controls.TELTANORTextBox

End Class
