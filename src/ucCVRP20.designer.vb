<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucCVRP20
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
        Me.txtReportTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qlblRpTitle = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.dtpDateTo = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
        Me.dtpDateFrom = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
        Me.TeltanorLabel23 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.txtAbsenceReason = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnAR = New System.Windows.Forms.Button
        Me.cboDistrict = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.lblDist = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'txtReportTitle
        '
        Me.txtReportTitle.AllowNegativeNumbers = False
        Me.txtReportTitle.AssociateLabel = Nothing
        Me.txtReportTitle.AssociateLabelAutoSize = False
        Me.txtReportTitle.AssociateLabelHighlightOnFocus = False
        Me.txtReportTitle.AssociateLabelPadding = 0
        Me.txtReportTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.txtReportTitle.AssociateLabelText = Nothing
        Me.txtReportTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtReportTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtReportTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtReportTitle.ChangeBackColorOnFocus = True
        Me.txtReportTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.txtReportTitle.Editable = True
        Me.txtReportTitle.EnforceLowerCase = False
        Me.txtReportTitle.EnforceNormalCase = False
        Me.txtReportTitle.EnforceUpperCase = False
        Me.txtReportTitle.HasAssociateLabel = False
        Me.txtReportTitle.Location = New System.Drawing.Point(213, 100)
        Me.txtReportTitle.MaxLength = 30
        Me.txtReportTitle.MoneyPrecision = 2
        Me.txtReportTitle.Name = "txtReportTitle"
        Me.txtReportTitle.Size = New System.Drawing.Size(354, 20)
        Me.txtReportTitle.StripTabsAndNewlinesFromClipboardText = False
        Me.txtReportTitle.StripTabsFromClipboardText = True
        Me.txtReportTitle.TabIndex = 0
        '
        'qlblRpTitle
        '
        Me.qlblRpTitle.AutoSize = True
        Me.qlblRpTitle.BorderColor = System.Drawing.Color.Blue
        Me.qlblRpTitle.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblRpTitle.BorderWidth = 1.3!
        Me.qlblRpTitle.Location = New System.Drawing.Point(142, 103)
        Me.qlblRpTitle.Name = "qlblRpTitle"
        Me.qlblRpTitle.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblRpTitle.Size = New System.Drawing.Size(65, 13)
        Me.qlblRpTitle.TabIndex = 107
        Me.qlblRpTitle.Text = "Report Title:"
        Me.qlblRpTitle.WillDrawBorder = True
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = True
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = 1.3!
        Me.TeltanorLabel2.Location = New System.Drawing.Point(332, 184)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(23, 13)
        Me.TeltanorLabel2.TabIndex = 116
        Me.TeltanorLabel2.Text = "To:"
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'dtpDateTo
        '
        Me.dtpDateTo.AssociateLabel = Nothing
        Me.dtpDateTo.AssociateLabelAutoSize = False
        Me.dtpDateTo.AssociateLabelHighlightOnFocus = False
        Me.dtpDateTo.AssociateLabelPadding = 0
        Me.dtpDateTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.dtpDateTo.AssociateLabelText = Nothing
        Me.dtpDateTo.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.dtpDateTo.ChangeBackColorOnFocus = True
        Me.dtpDateTo.CustomFormat = "MM/dd/yyyy"
        Me.dtpDateTo.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.ClearDate
        Me.dtpDateTo.DateOnScreen = New Date(2008, 11, 24, 0, 0, 0, 0)
        Me.dtpDateTo.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.DateOnly
        Me.dtpDateTo.Editable = True
        Me.dtpDateTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateTo.HasAssociateLabel = False
        Me.dtpDateTo.Location = New System.Drawing.Point(361, 180)
        Me.dtpDateTo.Name = "dtpDateTo"
        Me.dtpDateTo.Size = New System.Drawing.Size(98, 20)
        Me.dtpDateTo.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.DatePicker
        Me.dtpDateTo.TabIndex = 5
        Me.dtpDateTo.TabStop = False
        Me.dtpDateTo.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'dtpDateFrom
        '
        Me.dtpDateFrom.AssociateLabel = Nothing
        Me.dtpDateFrom.AssociateLabelAutoSize = False
        Me.dtpDateFrom.AssociateLabelHighlightOnFocus = False
        Me.dtpDateFrom.AssociateLabelPadding = 0
        Me.dtpDateFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.dtpDateFrom.AssociateLabelText = Nothing
        Me.dtpDateFrom.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.dtpDateFrom.ChangeBackColorOnFocus = True
        Me.dtpDateFrom.CustomFormat = "MM/dd/yyyy"
        Me.dtpDateFrom.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.ClearDate
        Me.dtpDateFrom.DateOnScreen = New Date(2008, 11, 24, 0, 0, 0, 0)
        Me.dtpDateFrom.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.DateOnly
        Me.dtpDateFrom.Editable = True
        Me.dtpDateFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateFrom.HasAssociateLabel = False
        Me.dtpDateFrom.Location = New System.Drawing.Point(213, 180)
        Me.dtpDateFrom.Name = "dtpDateFrom"
        Me.dtpDateFrom.Size = New System.Drawing.Size(98, 20)
        Me.dtpDateFrom.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.DatePicker
        Me.dtpDateFrom.TabIndex = 4
        Me.dtpDateFrom.TabStop = False
        Me.dtpDateFrom.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'TeltanorLabel23
        '
        Me.TeltanorLabel23.AutoSize = True
        Me.TeltanorLabel23.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel23.BorderWidth = 1.3!
        Me.TeltanorLabel23.Location = New System.Drawing.Point(139, 184)
        Me.TeltanorLabel23.Name = "TeltanorLabel23"
        Me.TeltanorLabel23.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.Size = New System.Drawing.Size(68, 13)
        Me.TeltanorLabel23.TabIndex = 115
        Me.TeltanorLabel23.Text = "Date Range:"
        Me.TeltanorLabel23.WillDrawBorder = True
        '
        'txtAbsenceReason
        '
        Me.txtAbsenceReason.AllowNegativeNumbers = False
        Me.txtAbsenceReason.AssociateLabel = Nothing
        Me.txtAbsenceReason.AssociateLabelAutoSize = False
        Me.txtAbsenceReason.AssociateLabelHighlightOnFocus = False
        Me.txtAbsenceReason.AssociateLabelPadding = 0
        Me.txtAbsenceReason.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.txtAbsenceReason.AssociateLabelText = Nothing
        Me.txtAbsenceReason.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtAbsenceReason.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtAbsenceReason.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtAbsenceReason.ChangeBackColorOnFocus = True
        Me.txtAbsenceReason.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.txtAbsenceReason.Editable = True
        Me.txtAbsenceReason.EnforceLowerCase = False
        Me.txtAbsenceReason.EnforceNormalCase = False
        Me.txtAbsenceReason.EnforceUpperCase = False
        Me.txtAbsenceReason.HasAssociateLabel = False
        Me.txtAbsenceReason.Location = New System.Drawing.Point(213, 154)
        Me.txtAbsenceReason.MaxLength = 2
        Me.txtAbsenceReason.MoneyPrecision = 2
        Me.txtAbsenceReason.Name = "txtAbsenceReason"
        Me.txtAbsenceReason.Size = New System.Drawing.Size(30, 20)
        Me.txtAbsenceReason.StripTabsAndNewlinesFromClipboardText = False
        Me.txtAbsenceReason.StripTabsFromClipboardText = True
        Me.txtAbsenceReason.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(115, 157)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(92, 13)
        Me.Label1.TabIndex = 119
        Me.Label1.Text = "Absence Reason:"
        '
        'btnAR
        '
        Me.btnAR.Location = New System.Drawing.Point(83, 150)
        Me.btnAR.Name = "btnAR"
        Me.btnAR.Size = New System.Drawing.Size(26, 26)
        Me.btnAR.TabIndex = 2
        Me.btnAR.UseVisualStyleBackColor = True
        '
        'cboDistrict
        '
        Me.cboDistrict.AssociateLabel = Nothing
        Me.cboDistrict.AssociateLabelAutoSize = False
        Me.cboDistrict.AssociateLabelHighlightOnFocus = False
        Me.cboDistrict.AssociateLabelPadding = 0
        Me.cboDistrict.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.cboDistrict.AssociateLabelText = Nothing
        Me.cboDistrict.BackColor = System.Drawing.Color.White
        Me.cboDistrict.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.cboDistrict.Editable = True
        Me.cboDistrict.FormattingEnabled = True
        Me.cboDistrict.GrowOnGotFocus = False
        Me.cboDistrict.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.cboDistrict.HasAssociateLabel = False
        Me.cboDistrict.IsMasterFile = False
        Me.cboDistrict.Location = New System.Drawing.Point(213, 127)
        Me.cboDistrict.Name = "cboDistrict"
        Me.cboDistrict.Size = New System.Drawing.Size(354, 21)
        Me.cboDistrict.TabIndex = 1
        '
        'lblDist
        '
        Me.lblDist.AutoSize = True
        Me.lblDist.Location = New System.Drawing.Point(154, 130)
        Me.lblDist.Name = "lblDist"
        Me.lblDist.Size = New System.Drawing.Size(45, 13)
        Me.lblDist.TabIndex = 170
        Me.lblDist.Text = "District :"
        '
        'ucCVRP20
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.cboDistrict)
        Me.Controls.Add(Me.lblDist)
        Me.Controls.Add(Me.txtAbsenceReason)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnAR)
        Me.Controls.Add(Me.txtReportTitle)
        Me.Controls.Add(Me.qlblRpTitle)
        Me.Controls.Add(Me.TeltanorLabel2)
        Me.Controls.Add(Me.dtpDateTo)
        Me.Controls.Add(Me.dtpDateFrom)
        Me.Controls.Add(Me.TeltanorLabel23)
        Me.Name = "ucCVRP20"
        Me.Size = New System.Drawing.Size(651, 300)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtReportTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qlblRpTitle As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents dtpDateTo As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents dtpDateFrom As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorLabel23 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents txtAbsenceReason As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnAR As System.Windows.Forms.Button
    Friend WithEvents cboDistrict As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents lblDist As System.Windows.Forms.Label

End Class
