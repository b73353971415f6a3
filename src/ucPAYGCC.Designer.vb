<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPAYGCC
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
        Me.qdateDateFrom = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.qdateDateTo = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtFiscalYear = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qdateControlDate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.TeltanorLabel4 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtFileVersion = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel5 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbBxSsnMask = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qchkIncludeExtRefDist = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.benclassCost = New RalviDor.ucMFBenClass()
        Me.benclassShare = New RalviDor.ucMFBenClass()
        Me.benclassContribution = New RalviDor.ucMFBenClass()
        Me.benclassInsurance = New RalviDor.ucMFBenClass()
        Me.SuspendLayout()
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = False
        Me.TeltanorLabel1.Location = New System.Drawing.Point(14, 19)
        Me.TeltanorLabel1.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.Text = "Date From / To:"
        '
        'qdateDateFrom
        '
        Me.qdateDateFrom.Location = New System.Drawing.Point(200, 16)
        Me.qdateDateFrom.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.qdateDateFrom.Name = "qdateDateFrom"
        Me.qdateDateFrom.Size = New System.Drawing.Size(100, 20)
        Me.qdateDateFrom.TabIndex = 0
        '
        'qdateDateTo
        '
        Me.qdateDateTo.Location = New System.Drawing.Point(306, 16)
        Me.qdateDateTo.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.qdateDateTo.Name = "qdateDateTo"
        Me.qdateDateTo.Size = New System.Drawing.Size(100, 20)
        Me.qdateDateTo.TabIndex = 1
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
        'qtxtFiscalYear
        '
        Me.qtxtFiscalYear.Location = New System.Drawing.Point(200, 43)
        Me.qtxtFiscalYear.MaxLength = 4
        Me.qtxtFiscalYear.Name = "qtxtFiscalYear"
        Me.qtxtFiscalYear.Size = New System.Drawing.Size(42, 20)
        Me.qtxtFiscalYear.TabIndex = 2
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.AutoSize = False
        Me.TeltanorLabel3.Location = New System.Drawing.Point(14, 73)
        Me.TeltanorLabel3.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.Text = "Control Date:"
        '
        'qdateControlDate
        '
        Me.qdateControlDate.Location = New System.Drawing.Point(200, 70)
        Me.qdateControlDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.qdateControlDate.Name = "qdateControlDate"
        Me.qdateControlDate.Size = New System.Drawing.Size(100, 20)
        Me.qdateControlDate.TabIndex = 3
        '
        'TeltanorLabel4
        '
        Me.TeltanorLabel4.AutoSize = False
        Me.TeltanorLabel4.Location = New System.Drawing.Point(14, 100)
        Me.TeltanorLabel4.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel4.Name = "TeltanorLabel4"
        Me.TeltanorLabel4.Text = "Employer File Version:"
        '
        'qtxtFileVersion
        '
        Me.qtxtFileVersion.Location = New System.Drawing.Point(200, 97)
        Me.qtxtFileVersion.MaxLength = 1
        Me.qtxtFileVersion.Name = "qtxtFileVersion"
        Me.qtxtFileVersion.Size = New System.Drawing.Size(21, 20)
        Me.qtxtFileVersion.TabIndex = 4
        '
        'TeltanorLabel5
        '
        Me.TeltanorLabel5.AutoSize = False
        Me.TeltanorLabel5.Location = New System.Drawing.Point(14, 127)
        Me.TeltanorLabel5.Size = New System.Drawing.Size(180, 13)
        Me.TeltanorLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorLabel5.Name = "TeltanorLabel5"
        Me.TeltanorLabel5.Text = "SSN Mask:"
        '
        'qcmbBxSsnMask
        '
        Me.qcmbBxSsnMask.Location = New System.Drawing.Point(200, 124)
        Me.qcmbBxSsnMask.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbBxSsnMask.Name = "qcmbBxSsnMask"
        Me.qcmbBxSsnMask.Size = New System.Drawing.Size(115, 21)
        Me.qcmbBxSsnMask.TabIndex = 5
        '
        'qchkIncludeExtRefDist
        '
        Me.qchkIncludeExtRefDist.Location = New System.Drawing.Point(200, 152)
        Me.qchkIncludeExtRefDist.Text = "Include EXTREF district"
        Me.qchkIncludeExtRefDist.Name = "qchkIncludeExtRefDist"
        Me.qchkIncludeExtRefDist.Size = New System.Drawing.Size(300, 20)
        Me.qchkIncludeExtRefDist.TabIndex = 6
        '
        'benclassCost
        '
        Me.benclassCost.Location = New System.Drawing.Point(200, 179)
        Me.benclassCost.Name = "benclassCost"
        Me.benclassCost.Size = New System.Drawing.Size(420, 62)
        Me.benclassCost.TabIndex = 7
        '
        'benclassShare
        '
        Me.benclassShare.Location = New System.Drawing.Point(200, 248)
        Me.benclassShare.Name = "benclassShare"
        Me.benclassShare.Size = New System.Drawing.Size(420, 62)
        Me.benclassShare.TabIndex = 8
        '
        'benclassContribution
        '
        Me.benclassContribution.Location = New System.Drawing.Point(200, 317)
        Me.benclassContribution.Name = "benclassContribution"
        Me.benclassContribution.Size = New System.Drawing.Size(420, 62)
        Me.benclassContribution.TabIndex = 9
        '
        'benclassInsurance
        '
        Me.benclassInsurance.Location = New System.Drawing.Point(200, 386)
        Me.benclassInsurance.Name = "benclassInsurance"
        Me.benclassInsurance.Size = New System.Drawing.Size(420, 62)
        Me.benclassInsurance.TabIndex = 10
        '
        'ucPAYGCC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TeltanorLabel1)
        Me.Controls.Add(Me.qdateDateFrom)
        Me.Controls.Add(Me.qdateDateTo)
        Me.Controls.Add(Me.TeltanorLabel2)
        Me.Controls.Add(Me.qtxtFiscalYear)
        Me.Controls.Add(Me.TeltanorLabel3)
        Me.Controls.Add(Me.qdateControlDate)
        Me.Controls.Add(Me.TeltanorLabel4)
        Me.Controls.Add(Me.qtxtFileVersion)
        Me.Controls.Add(Me.TeltanorLabel5)
        Me.Controls.Add(Me.qcmbBxSsnMask)
        Me.Controls.Add(Me.qchkIncludeExtRefDist)
        Me.Controls.Add(Me.benclassCost)
        Me.Controls.Add(Me.benclassShare)
        Me.Controls.Add(Me.benclassContribution)
        Me.Controls.Add(Me.benclassInsurance)
        Me.Name = "ucPAYGCC"
        Me.Size = New System.Drawing.Size(720, 471)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdateDateFrom As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qdateDateTo As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtFiscalYear As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel3 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdateControlDate As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorLabel4 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtFileVersion As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel5 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbBxSsnMask As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qchkIncludeExtRefDist As TELTANORSystem.GUI.Controls.TELTANORCheckBox
    Friend WithEvents benclassCost As RalviDor.ucMFBenClass
    Friend WithEvents benclassShare As RalviDor.ucMFBenClass
    Friend WithEvents benclassContribution As RalviDor.ucMFBenClass
    Friend WithEvents benclassInsurance As RalviDor.ucMFBenClass

End Class
