<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPAY910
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
        Me.qtxtBxRpTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtYear = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbSortOption = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel4 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbReportUpdate = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qchkIncludeTerm = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.TeltanorLabel5 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.UcMFSalarySchedule1 = New RalviDor.ucMFSalarySchedule()
        Me.TeltanorLabel6 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.UcMFBonusCode1 = New RalviDor.ucMFBonusCode()
        Me.SuspendLayout()
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = False
        Me.TeltanorLabel1.Location = New System.Drawing.Point(14, 19)
        Me.TeltanorLabel1.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.Text = "Report Title:"
        '
        'qtxtBxRpTitle
        '
        Me.qtxtBxRpTitle.Location = New System.Drawing.Point(200, 16)
        Me.qtxtBxRpTitle.MaxLength = 30
        Me.qtxtBxRpTitle.Name = "qtxtBxRpTitle"
        Me.qtxtBxRpTitle.Size = New System.Drawing.Size(300, 20)
        Me.qtxtBxRpTitle.TabIndex = 0
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = False
        Me.TeltanorLabel2.Location = New System.Drawing.Point(14, 46)
        Me.TeltanorLabel2.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.Text = "Fiscal Year:"
        '
        'qtxtYear
        '
        Me.qtxtYear.Location = New System.Drawing.Point(200, 43)
        Me.qtxtYear.MaxLength = 2
        Me.qtxtYear.Name = "qtxtYear"
        Me.qtxtYear.Size = New System.Drawing.Size(28, 20)
        Me.qtxtYear.TabIndex = 1
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.AutoSize = False
        Me.TeltanorLabel3.Location = New System.Drawing.Point(14, 73)
        Me.TeltanorLabel3.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.Text = "Sort Option:"
        '
        'qcmbSortOption
        '
        Me.qcmbSortOption.Location = New System.Drawing.Point(200, 70)
        Me.qcmbSortOption.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSortOption.Name = "qcmbSortOption"
        Me.qcmbSortOption.Size = New System.Drawing.Size(200, 21)
        Me.qcmbSortOption.TabIndex = 2
        '
        'TeltanorLabel4
        '
        Me.TeltanorLabel4.AutoSize = False
        Me.TeltanorLabel4.Location = New System.Drawing.Point(14, 101)
        Me.TeltanorLabel4.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel4.Name = "TeltanorLabel4"
        Me.TeltanorLabel4.Text = "Report / Update:"
        '
        'qcmbReportUpdate
        '
        Me.qcmbReportUpdate.Location = New System.Drawing.Point(200, 98)
        Me.qcmbReportUpdate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbReportUpdate.Name = "qcmbReportUpdate"
        Me.qcmbReportUpdate.Size = New System.Drawing.Size(200, 21)
        Me.qcmbReportUpdate.TabIndex = 3
        '
        'qchkIncludeTerm
        '
        Me.qchkIncludeTerm.Location = New System.Drawing.Point(200, 126)
        Me.qchkIncludeTerm.Text = "Include terminated employees"
        Me.qchkIncludeTerm.Name = "qchkIncludeTerm"
        Me.qchkIncludeTerm.Size = New System.Drawing.Size(250, 20)
        Me.qchkIncludeTerm.TabIndex = 4
        '
        'TeltanorLabel5
        '
        Me.TeltanorLabel5.AutoSize = False
        Me.TeltanorLabel5.Location = New System.Drawing.Point(14, 156)
        Me.TeltanorLabel5.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel5.Name = "TeltanorLabel5"
        Me.TeltanorLabel5.Text = "Salary Schedules:"
        '
        'UcMFSalarySchedule1
        '
        Me.UcMFSalarySchedule1.Location = New System.Drawing.Point(200, 153)
        Me.UcMFSalarySchedule1.Name = "UcMFSalarySchedule1"
        Me.UcMFSalarySchedule1.Size = New System.Drawing.Size(410, 26)
        Me.UcMFSalarySchedule1.TabIndex = 5
        '
        'TeltanorLabel6
        '
        Me.TeltanorLabel6.AutoSize = False
        Me.TeltanorLabel6.Location = New System.Drawing.Point(14, 189)
        Me.TeltanorLabel6.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel6.Name = "TeltanorLabel6"
        Me.TeltanorLabel6.Text = "Bonus Codes:"
        '
        'UcMFBonusCode1
        '
        Me.UcMFBonusCode1.Location = New System.Drawing.Point(200, 186)
        Me.UcMFBonusCode1.Name = "UcMFBonusCode1"
        Me.UcMFBonusCode1.Size = New System.Drawing.Size(410, 26)
        Me.UcMFBonusCode1.TabIndex = 6
        '
        'ucPAY910
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TeltanorLabel1)
        Me.Controls.Add(Me.qtxtBxRpTitle)
        Me.Controls.Add(Me.TeltanorLabel2)
        Me.Controls.Add(Me.qtxtYear)
        Me.Controls.Add(Me.TeltanorLabel3)
        Me.Controls.Add(Me.qcmbSortOption)
        Me.Controls.Add(Me.TeltanorLabel4)
        Me.Controls.Add(Me.qcmbReportUpdate)
        Me.Controls.Add(Me.qchkIncludeTerm)
        Me.Controls.Add(Me.TeltanorLabel5)
        Me.Controls.Add(Me.UcMFSalarySchedule1)
        Me.Controls.Add(Me.TeltanorLabel6)
        Me.Controls.Add(Me.UcMFBonusCode1)
        Me.Name = "ucPAY910"
        Me.Size = New System.Drawing.Size(720, 235)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtBxRpTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtYear As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel3 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbSortOption As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel4 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbReportUpdate As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qchkIncludeTerm As TELTANORSystem.GUI.Controls.TELTANORCheckBox
    Friend WithEvents TeltanorLabel5 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents UcMFSalarySchedule1 As RalviDor.ucMFSalarySchedule
    Friend WithEvents TeltanorLabel6 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents UcMFBonusCode1 As RalviDor.ucMFBonusCode

End Class
