Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.ConstantsAndStructures
Partial Class ucPay830
    Inherits System.Windows.Forms.UserControl


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucPay830))
        Me.tabctrlReports = New System.Windows.Forms.TabControl()
        Me.tabReportSelections = New System.Windows.Forms.TabPage()
        Me.qcmbDistrict = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel17 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbAccountDetail = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbDeductionDetail = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel15 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel16 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel14 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel12 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbPositionSummary = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbPayLineDetail = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel13 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbNewPage = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbSummaryLevel = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel6 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbCancelledWarr = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbSSNMask = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel11 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtBxRpTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLastNameTo = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel5 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtLastNameFrom = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtEffectiveQuarter = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel4 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel22 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtEffectiveYear = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel7 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtPayCode5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayLocation5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayCode4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayCode3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayCode2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayCode1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayLocation4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayLocation3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayLocation2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayLocation1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qbttnPayCode = New System.Windows.Forms.Button()
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qbttnPayLocation = New System.Windows.Forms.Button()
        Me.qdateDatePaidFrom = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.TeltanorLabel21 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel10 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbBxTotalRules = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qdateDatePaidTo = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.TeltanorLabel26 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel9 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel25 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbRecordType = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel32 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbInclTerminated = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.tabSSN = New System.Windows.Forms.TabPage()
        Me.lblBoiler = New System.Windows.Forms.Label()
        Me.TeltanorLabel18 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbSSNDi10 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbSSNDi9 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbSSNDi8 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbSSNDi7 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbSSNDi6 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbSSNDi5 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbSSNDi4 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbSSNDi3 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbSSNDi2 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbSSNDi1 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel8 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.mskSSN10 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN9 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN6 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN5 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN4 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN8 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN7 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN3 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN2 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN1 = New System.Windows.Forms.MaskedTextBox()
        Me.qchkAdditionalData = New System.Windows.Forms.CheckBox()
        Me.ToolTipManager = New System.Windows.Forms.ToolTip(Me.components)
        Me.tabctrlReports.SuspendLayout()
        Me.tabReportSelections.SuspendLayout()
        Me.tabSSN.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabctrlReports
        '
        Me.tabctrlReports.Controls.Add(Me.tabReportSelections)
        Me.tabctrlReports.Controls.Add(Me.tabSSN)
        Me.tabctrlReports.Location = New System.Drawing.Point(42, 55)
        Me.tabctrlReports.Name = "tabctrlReports"
        Me.tabctrlReports.SelectedIndex = 0
        Me.tabctrlReports.Size = New System.Drawing.Size(735, 394)
        Me.tabctrlReports.TabIndex = 1
        '
        'tabReportSelections
        '
        Me.tabReportSelections.BackColor = System.Drawing.SystemColors.Control
        Me.tabReportSelections.Controls.Add(Me.qchkAdditionalData)
        Me.tabReportSelections.Controls.Add(Me.qcmbDistrict)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel17)
        Me.tabReportSelections.Controls.Add(Me.qcmbAccountDetail)
        Me.tabReportSelections.Controls.Add(Me.qcmbDeductionDetail)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel15)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel16)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel14)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel12)
        Me.tabReportSelections.Controls.Add(Me.qcmbPositionSummary)
        Me.tabReportSelections.Controls.Add(Me.qcmbPayLineDetail)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel13)
        Me.tabReportSelections.Controls.Add(Me.qcmbNewPage)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel3)
        Me.tabReportSelections.Controls.Add(Me.qcmbSummaryLevel)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel6)
        Me.tabReportSelections.Controls.Add(Me.qcmbCancelledWarr)
        Me.tabReportSelections.Controls.Add(Me.qcmbSSNMask)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel11)
        Me.tabReportSelections.Controls.Add(Me.qtxtBxRpTitle)
        Me.tabReportSelections.Controls.Add(Me.qtxtLastNameTo)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel5)
        Me.tabReportSelections.Controls.Add(Me.qtxtLastNameFrom)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel2)
        Me.tabReportSelections.Controls.Add(Me.qtxtEffectiveQuarter)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel4)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel22)
        Me.tabReportSelections.Controls.Add(Me.qtxtEffectiveYear)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel7)
        Me.tabReportSelections.Controls.Add(Me.qtxtPayCode5)
        Me.tabReportSelections.Controls.Add(Me.qtxtPayLocation5)
        Me.tabReportSelections.Controls.Add(Me.qtxtPayCode4)
        Me.tabReportSelections.Controls.Add(Me.qtxtPayCode3)
        Me.tabReportSelections.Controls.Add(Me.qtxtPayCode2)
        Me.tabReportSelections.Controls.Add(Me.qtxtPayCode1)
        Me.tabReportSelections.Controls.Add(Me.qtxtPayLocation4)
        Me.tabReportSelections.Controls.Add(Me.qtxtPayLocation3)
        Me.tabReportSelections.Controls.Add(Me.qtxtPayLocation2)
        Me.tabReportSelections.Controls.Add(Me.qtxtPayLocation1)
        Me.tabReportSelections.Controls.Add(Me.qbttnPayCode)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel1)
        Me.tabReportSelections.Controls.Add(Me.qbttnPayLocation)
        Me.tabReportSelections.Controls.Add(Me.qdateDatePaidFrom)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel21)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel10)
        Me.tabReportSelections.Controls.Add(Me.qcmbBxTotalRules)
        Me.tabReportSelections.Controls.Add(Me.qdateDatePaidTo)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel26)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel9)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel25)
        Me.tabReportSelections.Controls.Add(Me.qcmbRecordType)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel32)
        Me.tabReportSelections.Controls.Add(Me.qcmbInclTerminated)
        Me.tabReportSelections.Location = New System.Drawing.Point(4, 22)
        Me.tabReportSelections.Name = "tabReportSelections"
        Me.tabReportSelections.Padding = New System.Windows.Forms.Padding(3)
        Me.tabReportSelections.Size = New System.Drawing.Size(727, 368)
        Me.tabReportSelections.TabIndex = 1
        Me.tabReportSelections.Text = "Report Selections"
        '
        'qcmbDistrict
        '
        Me.qcmbDistrict.AssociateLabel = Nothing
        Me.qcmbDistrict.AssociateLabelAutoSize = False
        Me.qcmbDistrict.AssociateLabelHighlightOnFocus = False
        Me.qcmbDistrict.AssociateLabelPadding = 0
        Me.qcmbDistrict.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbDistrict.AssociateLabelText = Nothing
        Me.qcmbDistrict.BackColor = System.Drawing.Color.White
        Me.qcmbDistrict.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbDistrict.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbDistrict.Editable = True
        Me.qcmbDistrict.FormattingEnabled = True
        Me.qcmbDistrict.GrowOnGotFocus = False
        Me.qcmbDistrict.GrowToFit = CType((TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowOnEmpty Or TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowOnValueLargerThanControl), TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs)
        Me.qcmbDistrict.HasAssociateLabel = False
        Me.qcmbDistrict.IsMasterFile = False
        Me.qcmbDistrict.Location = New System.Drawing.Point(152, 11)
        Me.qcmbDistrict.Name = "qcmbDistrict"
        Me.qcmbDistrict.Size = New System.Drawing.Size(241, 21)
        Me.qcmbDistrict.Sorted = True
        Me.qcmbDistrict.TabIndex = 0
        '
        'TeltanorLabel17
        '
        Me.TeltanorLabel17.AutoSize = True
        Me.TeltanorLabel17.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel17.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel17.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel17.Location = New System.Drawing.Point(389, 316)
        Me.TeltanorLabel17.Name = "TeltanorLabel17"
        Me.TeltanorLabel17.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel17.Size = New System.Drawing.Size(80, 13)
        Me.TeltanorLabel17.TabIndex = 196
        Me.TeltanorLabel17.Text = "Account Detail:"
        Me.TeltanorLabel17.WillDrawBorder = True
        '
        'qcmbAccountDetail
        '
        Me.qcmbAccountDetail.AssociateLabel = Nothing
        Me.qcmbAccountDetail.AssociateLabelAutoSize = False
        Me.qcmbAccountDetail.AssociateLabelHighlightOnFocus = False
        Me.qcmbAccountDetail.AssociateLabelPadding = 0
        Me.qcmbAccountDetail.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbAccountDetail.AssociateLabelText = Nothing
        Me.qcmbAccountDetail.BackColor = System.Drawing.Color.White
        Me.qcmbAccountDetail.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbAccountDetail.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbAccountDetail.Editable = True
        Me.qcmbAccountDetail.FormattingEnabled = True
        Me.qcmbAccountDetail.GrowOnGotFocus = False
        Me.qcmbAccountDetail.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrow
        Me.qcmbAccountDetail.HasAssociateLabel = False
        Me.qcmbAccountDetail.IsMasterFile = False
        Me.qcmbAccountDetail.Location = New System.Drawing.Point(473, 313)
        Me.qcmbAccountDetail.Name = "qcmbAccountDetail"
        Me.qcmbAccountDetail.Size = New System.Drawing.Size(129, 21)
        Me.qcmbAccountDetail.TabIndex = 28
        '
        'qcmbDeductionDetail
        '
        Me.qcmbDeductionDetail.AssociateLabel = Nothing
        Me.qcmbDeductionDetail.AssociateLabelAutoSize = False
        Me.qcmbDeductionDetail.AssociateLabelHighlightOnFocus = False
        Me.qcmbDeductionDetail.AssociateLabelPadding = 0
        Me.qcmbDeductionDetail.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbDeductionDetail.AssociateLabelText = Nothing
        Me.qcmbDeductionDetail.BackColor = System.Drawing.Color.White
        Me.qcmbDeductionDetail.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbDeductionDetail.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbDeductionDetail.Editable = True
        Me.qcmbDeductionDetail.FormattingEnabled = True
        Me.qcmbDeductionDetail.GrowOnGotFocus = False
        Me.qcmbDeductionDetail.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrow
        Me.qcmbDeductionDetail.HasAssociateLabel = False
        Me.qcmbDeductionDetail.IsMasterFile = False
        Me.qcmbDeductionDetail.Location = New System.Drawing.Point(152, 310)
        Me.qcmbDeductionDetail.Name = "qcmbDeductionDetail"
        Me.qcmbDeductionDetail.Size = New System.Drawing.Size(138, 21)
        Me.qcmbDeductionDetail.TabIndex = 27
        '
        'TeltanorLabel15
        '
        Me.TeltanorLabel15.AutoSize = True
        Me.TeltanorLabel15.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel15.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel15.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel15.Location = New System.Drawing.Point(374, 286)
        Me.TeltanorLabel15.Name = "TeltanorLabel15"
        Me.TeltanorLabel15.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel15.Size = New System.Drawing.Size(93, 13)
        Me.TeltanorLabel15.TabIndex = 192
        Me.TeltanorLabel15.Text = "Position Summary:"
        Me.TeltanorLabel15.WillDrawBorder = True
        '
        'TeltanorLabel16
        '
        Me.TeltanorLabel16.AutoSize = True
        Me.TeltanorLabel16.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel16.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel16.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel16.Location = New System.Drawing.Point(57, 310)
        Me.TeltanorLabel16.Name = "TeltanorLabel16"
        Me.TeltanorLabel16.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel16.Size = New System.Drawing.Size(89, 13)
        Me.TeltanorLabel16.TabIndex = 194
        Me.TeltanorLabel16.Text = "Deduction Detail:"
        Me.TeltanorLabel16.WillDrawBorder = True
        '
        'TeltanorLabel14
        '
        Me.TeltanorLabel14.AutoSize = True
        Me.TeltanorLabel14.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel14.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel14.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel14.Location = New System.Drawing.Point(65, 286)
        Me.TeltanorLabel14.Name = "TeltanorLabel14"
        Me.TeltanorLabel14.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel14.Size = New System.Drawing.Size(81, 13)
        Me.TeltanorLabel14.TabIndex = 190
        Me.TeltanorLabel14.Text = "Pay-Line Detail:"
        Me.TeltanorLabel14.WillDrawBorder = True
        '
        'TeltanorLabel12
        '
        Me.TeltanorLabel12.AutoSize = True
        Me.TeltanorLabel12.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel12.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel12.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel12.Location = New System.Drawing.Point(64, 259)
        Me.TeltanorLabel12.Name = "TeltanorLabel12"
        Me.TeltanorLabel12.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel12.Size = New System.Drawing.Size(82, 13)
        Me.TeltanorLabel12.TabIndex = 186
        Me.TeltanorLabel12.Text = "Summary Level:"
        Me.TeltanorLabel12.WillDrawBorder = True
        '
        'qcmbPositionSummary
        '
        Me.qcmbPositionSummary.AssociateLabel = Nothing
        Me.qcmbPositionSummary.AssociateLabelAutoSize = False
        Me.qcmbPositionSummary.AssociateLabelHighlightOnFocus = False
        Me.qcmbPositionSummary.AssociateLabelPadding = 0
        Me.qcmbPositionSummary.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbPositionSummary.AssociateLabelText = Nothing
        Me.qcmbPositionSummary.BackColor = System.Drawing.Color.White
        Me.qcmbPositionSummary.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbPositionSummary.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbPositionSummary.Editable = True
        Me.qcmbPositionSummary.FormattingEnabled = True
        Me.qcmbPositionSummary.GrowOnGotFocus = False
        Me.qcmbPositionSummary.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrow
        Me.qcmbPositionSummary.HasAssociateLabel = False
        Me.qcmbPositionSummary.IsMasterFile = False
        Me.qcmbPositionSummary.Location = New System.Drawing.Point(473, 283)
        Me.qcmbPositionSummary.Name = "qcmbPositionSummary"
        Me.qcmbPositionSummary.Size = New System.Drawing.Size(54, 21)
        Me.qcmbPositionSummary.TabIndex = 26
        '
        'qcmbPayLineDetail
        '
        Me.qcmbPayLineDetail.AssociateLabel = Nothing
        Me.qcmbPayLineDetail.AssociateLabelAutoSize = False
        Me.qcmbPayLineDetail.AssociateLabelHighlightOnFocus = False
        Me.qcmbPayLineDetail.AssociateLabelPadding = 0
        Me.qcmbPayLineDetail.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbPayLineDetail.AssociateLabelText = Nothing
        Me.qcmbPayLineDetail.BackColor = System.Drawing.Color.White
        Me.qcmbPayLineDetail.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbPayLineDetail.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbPayLineDetail.Editable = True
        Me.qcmbPayLineDetail.FormattingEnabled = True
        Me.qcmbPayLineDetail.GrowOnGotFocus = False
        Me.qcmbPayLineDetail.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrow
        Me.qcmbPayLineDetail.HasAssociateLabel = False
        Me.qcmbPayLineDetail.IsMasterFile = False
        Me.qcmbPayLineDetail.Location = New System.Drawing.Point(152, 283)
        Me.qcmbPayLineDetail.Name = "qcmbPayLineDetail"
        Me.qcmbPayLineDetail.Size = New System.Drawing.Size(138, 21)
        Me.qcmbPayLineDetail.TabIndex = 25
        '
        'TeltanorLabel13
        '
        Me.TeltanorLabel13.AutoSize = True
        Me.TeltanorLabel13.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel13.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel13.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel13.Location = New System.Drawing.Point(315, 259)
        Me.TeltanorLabel13.Name = "TeltanorLabel13"
        Me.TeltanorLabel13.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel13.Size = New System.Drawing.Size(152, 13)
        Me.TeltanorLabel13.TabIndex = 188
        Me.TeltanorLabel13.Text = "Each Employee on New Page:"
        Me.TeltanorLabel13.WillDrawBorder = True
        '
        'qcmbNewPage
        '
        Me.qcmbNewPage.AssociateLabel = Nothing
        Me.qcmbNewPage.AssociateLabelAutoSize = False
        Me.qcmbNewPage.AssociateLabelHighlightOnFocus = False
        Me.qcmbNewPage.AssociateLabelPadding = 0
        Me.qcmbNewPage.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbNewPage.AssociateLabelText = Nothing
        Me.qcmbNewPage.BackColor = System.Drawing.Color.White
        Me.qcmbNewPage.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbNewPage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbNewPage.Editable = True
        Me.qcmbNewPage.FormattingEnabled = True
        Me.qcmbNewPage.GrowOnGotFocus = False
        Me.qcmbNewPage.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrow
        Me.qcmbNewPage.HasAssociateLabel = False
        Me.qcmbNewPage.IsMasterFile = False
        Me.qcmbNewPage.Location = New System.Drawing.Point(473, 256)
        Me.qcmbNewPage.Name = "qcmbNewPage"
        Me.qcmbNewPage.Size = New System.Drawing.Size(54, 21)
        Me.qcmbNewPage.TabIndex = 24
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.AutoSize = True
        Me.TeltanorLabel3.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel3.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel3.Location = New System.Drawing.Point(86, 15)
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.Size = New System.Drawing.Size(60, 13)
        Me.TeltanorLabel3.TabIndex = 174
        Me.TeltanorLabel3.Text = "For District:"
        Me.TeltanorLabel3.WillDrawBorder = True
        '
        'qcmbSummaryLevel
        '
        Me.qcmbSummaryLevel.AssociateLabel = Nothing
        Me.qcmbSummaryLevel.AssociateLabelAutoSize = False
        Me.qcmbSummaryLevel.AssociateLabelHighlightOnFocus = False
        Me.qcmbSummaryLevel.AssociateLabelPadding = 0
        Me.qcmbSummaryLevel.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbSummaryLevel.AssociateLabelText = Nothing
        Me.qcmbSummaryLevel.BackColor = System.Drawing.Color.White
        Me.qcmbSummaryLevel.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSummaryLevel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSummaryLevel.Editable = True
        Me.qcmbSummaryLevel.FormattingEnabled = True
        Me.qcmbSummaryLevel.GrowOnGotFocus = False
        Me.qcmbSummaryLevel.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrow
        Me.qcmbSummaryLevel.HasAssociateLabel = False
        Me.qcmbSummaryLevel.IsMasterFile = False
        Me.qcmbSummaryLevel.Location = New System.Drawing.Point(152, 256)
        Me.qcmbSummaryLevel.Name = "qcmbSummaryLevel"
        Me.qcmbSummaryLevel.Size = New System.Drawing.Size(114, 21)
        Me.qcmbSummaryLevel.TabIndex = 23
        '
        'TeltanorLabel6
        '
        Me.TeltanorLabel6.AutoSize = True
        Me.TeltanorLabel6.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel6.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel6.Location = New System.Drawing.Point(387, 231)
        Me.TeltanorLabel6.Name = "TeltanorLabel6"
        Me.TeltanorLabel6.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.Size = New System.Drawing.Size(83, 13)
        Me.TeltanorLabel6.TabIndex = 184
        Me.TeltanorLabel6.Text = "Cancelled Warr:"
        Me.TeltanorLabel6.WillDrawBorder = True
        '
        'qcmbCancelledWarr
        '
        Me.qcmbCancelledWarr.AssociateLabel = Nothing
        Me.qcmbCancelledWarr.AssociateLabelAutoSize = False
        Me.qcmbCancelledWarr.AssociateLabelHighlightOnFocus = False
        Me.qcmbCancelledWarr.AssociateLabelPadding = 0
        Me.qcmbCancelledWarr.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbCancelledWarr.AssociateLabelText = Nothing
        Me.qcmbCancelledWarr.BackColor = System.Drawing.Color.White
        Me.qcmbCancelledWarr.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbCancelledWarr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbCancelledWarr.Editable = True
        Me.qcmbCancelledWarr.FormattingEnabled = True
        Me.qcmbCancelledWarr.GrowOnGotFocus = False
        Me.qcmbCancelledWarr.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrow
        Me.qcmbCancelledWarr.HasAssociateLabel = False
        Me.qcmbCancelledWarr.IsMasterFile = False
        Me.qcmbCancelledWarr.Location = New System.Drawing.Point(473, 228)
        Me.qcmbCancelledWarr.Name = "qcmbCancelledWarr"
        Me.qcmbCancelledWarr.Size = New System.Drawing.Size(129, 21)
        Me.qcmbCancelledWarr.TabIndex = 22
        '
        'qcmbSSNMask
        '
        Me.qcmbSSNMask.AssociateLabel = Nothing
        Me.qcmbSSNMask.AssociateLabelAutoSize = False
        Me.qcmbSSNMask.AssociateLabelHighlightOnFocus = False
        Me.qcmbSSNMask.AssociateLabelPadding = 0
        Me.qcmbSSNMask.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbSSNMask.AssociateLabelText = Nothing
        Me.qcmbSSNMask.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbSSNMask.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbSSNMask.BackColor = System.Drawing.Color.White
        Me.qcmbSSNMask.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSSNMask.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSSNMask.Editable = True
        Me.qcmbSSNMask.FormattingEnabled = True
        Me.qcmbSSNMask.GrowOnGotFocus = False
        Me.qcmbSSNMask.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrow
        Me.qcmbSSNMask.HasAssociateLabel = False
        Me.qcmbSSNMask.IsMasterFile = False
        Me.qcmbSSNMask.Items.AddRange(New Object() {"L - Leave group", "A - Alpha"})
        Me.qcmbSSNMask.Location = New System.Drawing.Point(152, 201)
        Me.qcmbSSNMask.Name = "qcmbSSNMask"
        Me.qcmbSSNMask.Size = New System.Drawing.Size(238, 21)
        Me.qcmbSSNMask.TabIndex = 20
        '
        'TeltanorLabel11
        '
        Me.TeltanorLabel11.AutoSize = True
        Me.TeltanorLabel11.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel11.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel11.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel11.Location = New System.Drawing.Point(85, 204)
        Me.TeltanorLabel11.Name = "TeltanorLabel11"
        Me.TeltanorLabel11.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel11.Size = New System.Drawing.Size(61, 13)
        Me.TeltanorLabel11.TabIndex = 183
        Me.TeltanorLabel11.Text = "SSN Mask:"
        Me.TeltanorLabel11.WillDrawBorder = True
        '
        'qtxtBxRpTitle
        '
        Me.qtxtBxRpTitle.AllowNegativeNumbers = False
        Me.qtxtBxRpTitle.AssociateLabel = Nothing
        Me.qtxtBxRpTitle.AssociateLabelAutoSize = False
        Me.qtxtBxRpTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxRpTitle.AssociateLabelPadding = 0
        Me.qtxtBxRpTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBxRpTitle.AssociateLabelText = Nothing
        Me.qtxtBxRpTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxRpTitle.ChangeBackColorOnFocus = True
        Me.qtxtBxRpTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.qtxtBxRpTitle.Editable = True
        Me.qtxtBxRpTitle.EnforceLowerCase = False
        Me.qtxtBxRpTitle.EnforceNormalCase = False
        Me.qtxtBxRpTitle.EnforceUpperCase = False
        Me.qtxtBxRpTitle.HasAssociateLabel = False
        Me.qtxtBxRpTitle.Location = New System.Drawing.Point(152, 38)
        Me.qtxtBxRpTitle.MaxLength = 30
        Me.qtxtBxRpTitle.MoneyPrecision = 2
        Me.qtxtBxRpTitle.Name = "qtxtBxRpTitle"
        Me.qtxtBxRpTitle.Size = New System.Drawing.Size(460, 20)
        Me.qtxtBxRpTitle.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxRpTitle.StripTabsFromClipboardText = True
        Me.qtxtBxRpTitle.TabIndex = 1
        '
        'qtxtLastNameTo
        '
        Me.qtxtLastNameTo.AllowNegativeNumbers = False
        Me.qtxtLastNameTo.AssociateLabel = Nothing
        Me.qtxtLastNameTo.AssociateLabelAutoSize = False
        Me.qtxtLastNameTo.AssociateLabelHighlightOnFocus = False
        Me.qtxtLastNameTo.AssociateLabelPadding = 0
        Me.qtxtLastNameTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtLastNameTo.AssociateLabelText = Nothing
        Me.qtxtLastNameTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLastNameTo.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLastNameTo.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLastNameTo.ChangeBackColorOnFocus = True
        Me.qtxtLastNameTo.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.qtxtLastNameTo.Editable = True
        Me.qtxtLastNameTo.EnforceLowerCase = False
        Me.qtxtLastNameTo.EnforceNormalCase = False
        Me.qtxtLastNameTo.EnforceUpperCase = False
        Me.qtxtLastNameTo.HasAssociateLabel = False
        Me.qtxtLastNameTo.Location = New System.Drawing.Point(360, 175)
        Me.qtxtLastNameTo.MaxLength = 20
        Me.qtxtLastNameTo.MoneyPrecision = 2
        Me.qtxtLastNameTo.Name = "qtxtLastNameTo"
        Me.qtxtLastNameTo.Size = New System.Drawing.Size(177, 20)
        Me.qtxtLastNameTo.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtLastNameTo.StripTabsFromClipboardText = True
        Me.qtxtLastNameTo.TabIndex = 19
        '
        'TeltanorLabel5
        '
        Me.TeltanorLabel5.AutoSize = True
        Me.TeltanorLabel5.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel5.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel5.Location = New System.Drawing.Point(341, 178)
        Me.TeltanorLabel5.Name = "TeltanorLabel5"
        Me.TeltanorLabel5.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel5.TabIndex = 180
        Me.TeltanorLabel5.Text = "-"
        Me.TeltanorLabel5.WillDrawBorder = True
        '
        'qtxtLastNameFrom
        '
        Me.qtxtLastNameFrom.AllowNegativeNumbers = False
        Me.qtxtLastNameFrom.AssociateLabel = Nothing
        Me.qtxtLastNameFrom.AssociateLabelAutoSize = False
        Me.qtxtLastNameFrom.AssociateLabelHighlightOnFocus = False
        Me.qtxtLastNameFrom.AssociateLabelPadding = 0
        Me.qtxtLastNameFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtLastNameFrom.AssociateLabelText = Nothing
        Me.qtxtLastNameFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLastNameFrom.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLastNameFrom.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLastNameFrom.ChangeBackColorOnFocus = True
        Me.qtxtLastNameFrom.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.qtxtLastNameFrom.Editable = True
        Me.qtxtLastNameFrom.EnforceLowerCase = False
        Me.qtxtLastNameFrom.EnforceNormalCase = False
        Me.qtxtLastNameFrom.EnforceUpperCase = False
        Me.qtxtLastNameFrom.HasAssociateLabel = False
        Me.qtxtLastNameFrom.Location = New System.Drawing.Point(152, 175)
        Me.qtxtLastNameFrom.MaxLength = 20
        Me.qtxtLastNameFrom.MoneyPrecision = 2
        Me.qtxtLastNameFrom.Name = "qtxtLastNameFrom"
        Me.qtxtLastNameFrom.Size = New System.Drawing.Size(177, 20)
        Me.qtxtLastNameFrom.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtLastNameFrom.StripTabsFromClipboardText = True
        Me.qtxtLastNameFrom.TabIndex = 18
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = True
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel2.Location = New System.Drawing.Point(93, 147)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(53, 13)
        Me.TeltanorLabel2.TabIndex = 116
        Me.TeltanorLabel2.Text = "Pay Code"
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'qtxtEffectiveQuarter
        '
        Me.qtxtEffectiveQuarter.AllowNegativeNumbers = False
        Me.qtxtEffectiveQuarter.AssociateLabel = Nothing
        Me.qtxtEffectiveQuarter.AssociateLabelAutoSize = False
        Me.qtxtEffectiveQuarter.AssociateLabelHighlightOnFocus = False
        Me.qtxtEffectiveQuarter.AssociateLabelPadding = 0
        Me.qtxtEffectiveQuarter.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtEffectiveQuarter.AssociateLabelText = Nothing
        Me.qtxtEffectiveQuarter.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEffectiveQuarter.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEffectiveQuarter.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtEffectiveQuarter.ChangeBackColorOnFocus = True
        Me.qtxtEffectiveQuarter.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.qtxtEffectiveQuarter.Editable = True
        Me.qtxtEffectiveQuarter.EnforceLowerCase = False
        Me.qtxtEffectiveQuarter.EnforceNormalCase = False
        Me.qtxtEffectiveQuarter.EnforceUpperCase = False
        Me.qtxtEffectiveQuarter.HasAssociateLabel = False
        Me.qtxtEffectiveQuarter.Location = New System.Drawing.Point(625, 63)
        Me.qtxtEffectiveQuarter.MaxLength = 1
        Me.qtxtEffectiveQuarter.MoneyPrecision = 2
        Me.qtxtEffectiveQuarter.Name = "qtxtEffectiveQuarter"
        Me.qtxtEffectiveQuarter.Size = New System.Drawing.Size(30, 20)
        Me.qtxtEffectiveQuarter.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtEffectiveQuarter.StripTabsFromClipboardText = True
        Me.qtxtEffectiveQuarter.TabIndex = 5
        '
        'TeltanorLabel4
        '
        Me.TeltanorLabel4.AutoSize = True
        Me.TeltanorLabel4.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel4.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel4.Location = New System.Drawing.Point(580, 68)
        Me.TeltanorLabel4.Name = "TeltanorLabel4"
        Me.TeltanorLabel4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.Size = New System.Drawing.Size(45, 13)
        Me.TeltanorLabel4.TabIndex = 177
        Me.TeltanorLabel4.Text = "Quarter:"
        Me.TeltanorLabel4.WillDrawBorder = True
        '
        'TeltanorLabel22
        '
        Me.TeltanorLabel22.AutoSize = True
        Me.TeltanorLabel22.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel22.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel22.Location = New System.Drawing.Point(81, 41)
        Me.TeltanorLabel22.Name = "TeltanorLabel22"
        Me.TeltanorLabel22.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.Size = New System.Drawing.Size(62, 13)
        Me.TeltanorLabel22.TabIndex = 57
        Me.TeltanorLabel22.Text = "Report Title"
        Me.TeltanorLabel22.WillDrawBorder = True
        '
        'qtxtEffectiveYear
        '
        Me.qtxtEffectiveYear.AllowNegativeNumbers = False
        Me.qtxtEffectiveYear.AssociateLabel = Nothing
        Me.qtxtEffectiveYear.AssociateLabelAutoSize = False
        Me.qtxtEffectiveYear.AssociateLabelHighlightOnFocus = False
        Me.qtxtEffectiveYear.AssociateLabelPadding = 0
        Me.qtxtEffectiveYear.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtEffectiveYear.AssociateLabelText = Nothing
        Me.qtxtEffectiveYear.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEffectiveYear.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEffectiveYear.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtEffectiveYear.ChangeBackColorOnFocus = True
        Me.qtxtEffectiveYear.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.qtxtEffectiveYear.Editable = True
        Me.qtxtEffectiveYear.EnforceLowerCase = False
        Me.qtxtEffectiveYear.EnforceNormalCase = False
        Me.qtxtEffectiveYear.EnforceUpperCase = False
        Me.qtxtEffectiveYear.HasAssociateLabel = False
        Me.qtxtEffectiveYear.Location = New System.Drawing.Point(532, 64)
        Me.qtxtEffectiveYear.MaxLength = 4
        Me.qtxtEffectiveYear.MoneyPrecision = 2
        Me.qtxtEffectiveYear.Name = "qtxtEffectiveYear"
        Me.qtxtEffectiveYear.Size = New System.Drawing.Size(40, 20)
        Me.qtxtEffectiveYear.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtEffectiveYear.StripTabsFromClipboardText = True
        Me.qtxtEffectiveYear.TabIndex = 4
        '
        'TeltanorLabel7
        '
        Me.TeltanorLabel7.AutoSize = True
        Me.TeltanorLabel7.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel7.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel7.Location = New System.Drawing.Point(6, 178)
        Me.TeltanorLabel7.Name = "TeltanorLabel7"
        Me.TeltanorLabel7.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.Size = New System.Drawing.Size(140, 13)
        Me.TeltanorLabel7.TabIndex = 67
        Me.TeltanorLabel7.Text = "Select by Last Name Range"
        Me.TeltanorLabel7.WillDrawBorder = True
        '
        'qtxtPayCode5
        '
        Me.qtxtPayCode5.AllowNegativeNumbers = False
        Me.qtxtPayCode5.AssociateLabel = Nothing
        Me.qtxtPayCode5.AssociateLabelAutoSize = False
        Me.qtxtPayCode5.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode5.AssociateLabelPadding = 0
        Me.qtxtPayCode5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPayCode5.AssociateLabelText = Nothing
        Me.qtxtPayCode5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayCode5.ChangeBackColorOnFocus = True
        Me.qtxtPayCode5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.qtxtPayCode5.Editable = True
        Me.qtxtPayCode5.EnforceLowerCase = False
        Me.qtxtPayCode5.EnforceNormalCase = False
        Me.qtxtPayCode5.EnforceUpperCase = False
        Me.qtxtPayCode5.HasAssociateLabel = False
        Me.qtxtPayCode5.Location = New System.Drawing.Point(296, 144)
        Me.qtxtPayCode5.MaxLength = 2
        Me.qtxtPayCode5.MoneyPrecision = 2
        Me.qtxtPayCode5.Name = "qtxtPayCode5"
        Me.qtxtPayCode5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPayCode5.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPayCode5.StripTabsFromClipboardText = True
        Me.qtxtPayCode5.TabIndex = 12
        '
        'qtxtPayLocation5
        '
        Me.qtxtPayLocation5.AllowNegativeNumbers = False
        Me.qtxtPayLocation5.AssociateLabel = Nothing
        Me.qtxtPayLocation5.AssociateLabelAutoSize = False
        Me.qtxtPayLocation5.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayLocation5.AssociateLabelPadding = 0
        Me.qtxtPayLocation5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPayLocation5.AssociateLabelText = Nothing
        Me.qtxtPayLocation5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayLocation5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayLocation5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayLocation5.ChangeBackColorOnFocus = True
        Me.qtxtPayLocation5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.qtxtPayLocation5.Editable = True
        Me.qtxtPayLocation5.EnforceLowerCase = False
        Me.qtxtPayLocation5.EnforceNormalCase = False
        Me.qtxtPayLocation5.EnforceUpperCase = False
        Me.qtxtPayLocation5.HasAssociateLabel = False
        Me.qtxtPayLocation5.Location = New System.Drawing.Point(617, 143)
        Me.qtxtPayLocation5.MaxLength = 4
        Me.qtxtPayLocation5.MoneyPrecision = 2
        Me.qtxtPayLocation5.Name = "qtxtPayLocation5"
        Me.qtxtPayLocation5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPayLocation5.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPayLocation5.StripTabsFromClipboardText = True
        Me.qtxtPayLocation5.TabIndex = 17
        '
        'qtxtPayCode4
        '
        Me.qtxtPayCode4.AllowNegativeNumbers = False
        Me.qtxtPayCode4.AssociateLabel = Nothing
        Me.qtxtPayCode4.AssociateLabelAutoSize = False
        Me.qtxtPayCode4.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode4.AssociateLabelPadding = 0
        Me.qtxtPayCode4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPayCode4.AssociateLabelText = Nothing
        Me.qtxtPayCode4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayCode4.ChangeBackColorOnFocus = True
        Me.qtxtPayCode4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.qtxtPayCode4.Editable = True
        Me.qtxtPayCode4.EnforceLowerCase = False
        Me.qtxtPayCode4.EnforceNormalCase = False
        Me.qtxtPayCode4.EnforceUpperCase = False
        Me.qtxtPayCode4.HasAssociateLabel = False
        Me.qtxtPayCode4.Location = New System.Drawing.Point(260, 144)
        Me.qtxtPayCode4.MaxLength = 2
        Me.qtxtPayCode4.MoneyPrecision = 2
        Me.qtxtPayCode4.Name = "qtxtPayCode4"
        Me.qtxtPayCode4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPayCode4.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPayCode4.StripTabsFromClipboardText = True
        Me.qtxtPayCode4.TabIndex = 11
        '
        'qtxtPayCode3
        '
        Me.qtxtPayCode3.AcceptsReturn = True
        Me.qtxtPayCode3.AllowNegativeNumbers = False
        Me.qtxtPayCode3.AssociateLabel = Nothing
        Me.qtxtPayCode3.AssociateLabelAutoSize = False
        Me.qtxtPayCode3.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode3.AssociateLabelPadding = 0
        Me.qtxtPayCode3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPayCode3.AssociateLabelText = Nothing
        Me.qtxtPayCode3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayCode3.ChangeBackColorOnFocus = True
        Me.qtxtPayCode3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.qtxtPayCode3.Editable = True
        Me.qtxtPayCode3.EnforceLowerCase = False
        Me.qtxtPayCode3.EnforceNormalCase = False
        Me.qtxtPayCode3.EnforceUpperCase = False
        Me.qtxtPayCode3.HasAssociateLabel = False
        Me.qtxtPayCode3.Location = New System.Drawing.Point(224, 144)
        Me.qtxtPayCode3.MaxLength = 2
        Me.qtxtPayCode3.MoneyPrecision = 2
        Me.qtxtPayCode3.Name = "qtxtPayCode3"
        Me.qtxtPayCode3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPayCode3.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPayCode3.StripTabsFromClipboardText = True
        Me.qtxtPayCode3.TabIndex = 10
        '
        'qtxtPayCode2
        '
        Me.qtxtPayCode2.AllowNegativeNumbers = False
        Me.qtxtPayCode2.AssociateLabel = Nothing
        Me.qtxtPayCode2.AssociateLabelAutoSize = False
        Me.qtxtPayCode2.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode2.AssociateLabelPadding = 0
        Me.qtxtPayCode2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPayCode2.AssociateLabelText = Nothing
        Me.qtxtPayCode2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayCode2.ChangeBackColorOnFocus = True
        Me.qtxtPayCode2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.qtxtPayCode2.Editable = True
        Me.qtxtPayCode2.EnforceLowerCase = False
        Me.qtxtPayCode2.EnforceNormalCase = False
        Me.qtxtPayCode2.EnforceUpperCase = False
        Me.qtxtPayCode2.HasAssociateLabel = False
        Me.qtxtPayCode2.Location = New System.Drawing.Point(188, 144)
        Me.qtxtPayCode2.MaxLength = 2
        Me.qtxtPayCode2.MoneyPrecision = 2
        Me.qtxtPayCode2.Name = "qtxtPayCode2"
        Me.qtxtPayCode2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPayCode2.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPayCode2.StripTabsFromClipboardText = True
        Me.qtxtPayCode2.TabIndex = 9
        '
        'qtxtPayCode1
        '
        Me.qtxtPayCode1.AllowNegativeNumbers = False
        Me.qtxtPayCode1.AssociateLabel = Nothing
        Me.qtxtPayCode1.AssociateLabelAutoSize = False
        Me.qtxtPayCode1.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode1.AssociateLabelPadding = 0
        Me.qtxtPayCode1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPayCode1.AssociateLabelText = Nothing
        Me.qtxtPayCode1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayCode1.ChangeBackColorOnFocus = True
        Me.qtxtPayCode1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.qtxtPayCode1.Editable = True
        Me.qtxtPayCode1.EnforceLowerCase = False
        Me.qtxtPayCode1.EnforceNormalCase = False
        Me.qtxtPayCode1.EnforceUpperCase = False
        Me.qtxtPayCode1.HasAssociateLabel = False
        Me.qtxtPayCode1.Location = New System.Drawing.Point(152, 144)
        Me.qtxtPayCode1.MaxLength = 2
        Me.qtxtPayCode1.MoneyPrecision = 2
        Me.qtxtPayCode1.Name = "qtxtPayCode1"
        Me.qtxtPayCode1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPayCode1.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPayCode1.StripTabsFromClipboardText = True
        Me.qtxtPayCode1.TabIndex = 8
        '
        'qtxtPayLocation4
        '
        Me.qtxtPayLocation4.AllowNegativeNumbers = False
        Me.qtxtPayLocation4.AssociateLabel = Nothing
        Me.qtxtPayLocation4.AssociateLabelAutoSize = False
        Me.qtxtPayLocation4.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayLocation4.AssociateLabelPadding = 0
        Me.qtxtPayLocation4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPayLocation4.AssociateLabelText = Nothing
        Me.qtxtPayLocation4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayLocation4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayLocation4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayLocation4.ChangeBackColorOnFocus = True
        Me.qtxtPayLocation4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.qtxtPayLocation4.Editable = True
        Me.qtxtPayLocation4.EnforceLowerCase = False
        Me.qtxtPayLocation4.EnforceNormalCase = False
        Me.qtxtPayLocation4.EnforceUpperCase = False
        Me.qtxtPayLocation4.HasAssociateLabel = False
        Me.qtxtPayLocation4.Location = New System.Drawing.Point(581, 143)
        Me.qtxtPayLocation4.MaxLength = 4
        Me.qtxtPayLocation4.MoneyPrecision = 2
        Me.qtxtPayLocation4.Name = "qtxtPayLocation4"
        Me.qtxtPayLocation4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPayLocation4.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPayLocation4.StripTabsFromClipboardText = True
        Me.qtxtPayLocation4.TabIndex = 16
        '
        'qtxtPayLocation3
        '
        Me.qtxtPayLocation3.AcceptsReturn = True
        Me.qtxtPayLocation3.AllowNegativeNumbers = False
        Me.qtxtPayLocation3.AssociateLabel = Nothing
        Me.qtxtPayLocation3.AssociateLabelAutoSize = False
        Me.qtxtPayLocation3.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayLocation3.AssociateLabelPadding = 0
        Me.qtxtPayLocation3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPayLocation3.AssociateLabelText = Nothing
        Me.qtxtPayLocation3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayLocation3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayLocation3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayLocation3.ChangeBackColorOnFocus = True
        Me.qtxtPayLocation3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.qtxtPayLocation3.Editable = True
        Me.qtxtPayLocation3.EnforceLowerCase = False
        Me.qtxtPayLocation3.EnforceNormalCase = False
        Me.qtxtPayLocation3.EnforceUpperCase = False
        Me.qtxtPayLocation3.HasAssociateLabel = False
        Me.qtxtPayLocation3.Location = New System.Drawing.Point(545, 143)
        Me.qtxtPayLocation3.MaxLength = 4
        Me.qtxtPayLocation3.MoneyPrecision = 2
        Me.qtxtPayLocation3.Name = "qtxtPayLocation3"
        Me.qtxtPayLocation3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPayLocation3.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPayLocation3.StripTabsFromClipboardText = True
        Me.qtxtPayLocation3.TabIndex = 15
        '
        'qtxtPayLocation2
        '
        Me.qtxtPayLocation2.AllowNegativeNumbers = False
        Me.qtxtPayLocation2.AssociateLabel = Nothing
        Me.qtxtPayLocation2.AssociateLabelAutoSize = False
        Me.qtxtPayLocation2.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayLocation2.AssociateLabelPadding = 0
        Me.qtxtPayLocation2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPayLocation2.AssociateLabelText = Nothing
        Me.qtxtPayLocation2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayLocation2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayLocation2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayLocation2.ChangeBackColorOnFocus = True
        Me.qtxtPayLocation2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.qtxtPayLocation2.Editable = True
        Me.qtxtPayLocation2.EnforceLowerCase = False
        Me.qtxtPayLocation2.EnforceNormalCase = False
        Me.qtxtPayLocation2.EnforceUpperCase = False
        Me.qtxtPayLocation2.HasAssociateLabel = False
        Me.qtxtPayLocation2.Location = New System.Drawing.Point(509, 143)
        Me.qtxtPayLocation2.MaxLength = 4
        Me.qtxtPayLocation2.MoneyPrecision = 2
        Me.qtxtPayLocation2.Name = "qtxtPayLocation2"
        Me.qtxtPayLocation2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPayLocation2.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPayLocation2.StripTabsFromClipboardText = True
        Me.qtxtPayLocation2.TabIndex = 14
        '
        'qtxtPayLocation1
        '
        Me.qtxtPayLocation1.AllowNegativeNumbers = False
        Me.qtxtPayLocation1.AssociateLabel = Nothing
        Me.qtxtPayLocation1.AssociateLabelAutoSize = False
        Me.qtxtPayLocation1.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayLocation1.AssociateLabelPadding = 0
        Me.qtxtPayLocation1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPayLocation1.AssociateLabelText = Nothing
        Me.qtxtPayLocation1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayLocation1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayLocation1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayLocation1.ChangeBackColorOnFocus = True
        Me.qtxtPayLocation1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.qtxtPayLocation1.Editable = True
        Me.qtxtPayLocation1.EnforceLowerCase = False
        Me.qtxtPayLocation1.EnforceNormalCase = False
        Me.qtxtPayLocation1.EnforceUpperCase = False
        Me.qtxtPayLocation1.HasAssociateLabel = False
        Me.qtxtPayLocation1.Location = New System.Drawing.Point(473, 143)
        Me.qtxtPayLocation1.MaxLength = 4
        Me.qtxtPayLocation1.MoneyPrecision = 2
        Me.qtxtPayLocation1.Name = "qtxtPayLocation1"
        Me.qtxtPayLocation1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPayLocation1.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPayLocation1.StripTabsFromClipboardText = True
        Me.qtxtPayLocation1.TabIndex = 13
        '
        'qbttnPayCode
        '
        Me.qbttnPayCode.Location = New System.Drawing.Point(61, 140)
        Me.qbttnPayCode.Name = "qbttnPayCode"
        Me.qbttnPayCode.Size = New System.Drawing.Size(26, 26)
        Me.qbttnPayCode.TabIndex = 117
        Me.qbttnPayCode.TabStop = False
        Me.qbttnPayCode.UseVisualStyleBackColor = True
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel1.Location = New System.Drawing.Point(398, 147)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(69, 13)
        Me.TeltanorLabel1.TabIndex = 114
        Me.TeltanorLabel1.Text = "Pay Location"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'qbttnPayLocation
        '
        Me.qbttnPayLocation.Location = New System.Drawing.Point(367, 140)
        Me.qbttnPayLocation.Name = "qbttnPayLocation"
        Me.qbttnPayLocation.Size = New System.Drawing.Size(26, 26)
        Me.qbttnPayLocation.TabIndex = 115
        Me.qbttnPayLocation.TabStop = False
        Me.qbttnPayLocation.UseVisualStyleBackColor = True
        '
        'qdateDatePaidFrom
        '
        Me.qdateDatePaidFrom.AssociateLabel = Nothing
        Me.qdateDatePaidFrom.AssociateLabelAutoSize = False
        Me.qdateDatePaidFrom.AssociateLabelHighlightOnFocus = False
        Me.qdateDatePaidFrom.AssociateLabelPadding = 0
        Me.qdateDatePaidFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qdateDatePaidFrom.AssociateLabelText = Nothing
        Me.qdateDatePaidFrom.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateDatePaidFrom.ChangeBackColorOnFocus = True
        Me.qdateDatePaidFrom.CustomFormat = "MM/dd/yyyy"
        Me.qdateDatePaidFrom.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.UseClientDate
        Me.qdateDatePaidFrom.DateOnScreen = New Date(2008, 11, 24, 0, 0, 0, 0)
        Me.qdateDatePaidFrom.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.DateOnly
        Me.qdateDatePaidFrom.Editable = True
        Me.qdateDatePaidFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateDatePaidFrom.HasAssociateLabel = False
        Me.qdateDatePaidFrom.Location = New System.Drawing.Point(152, 64)
        Me.qdateDatePaidFrom.Name = "qdateDatePaidFrom"
        Me.qdateDatePaidFrom.Size = New System.Drawing.Size(98, 20)
        Me.qdateDatePaidFrom.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.NoNoneDisplayed
        Me.qdateDatePaidFrom.TabIndex = 2
        Me.qdateDatePaidFrom.TabStop = False
        Me.qdateDatePaidFrom.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'TeltanorLabel21
        '
        Me.TeltanorLabel21.AutoSize = True
        Me.TeltanorLabel21.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel21.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel21.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel21.Location = New System.Drawing.Point(37, 93)
        Me.TeltanorLabel21.Name = "TeltanorLabel21"
        Me.TeltanorLabel21.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel21.Size = New System.Drawing.Size(109, 13)
        Me.TeltanorLabel21.TabIndex = 59
        Me.TeltanorLabel21.Text = "Compute Totals Rule:"
        Me.TeltanorLabel21.WillDrawBorder = True
        '
        'TeltanorLabel10
        '
        Me.TeltanorLabel10.AutoSize = True
        Me.TeltanorLabel10.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel10.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel10.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel10.Location = New System.Drawing.Point(42, 66)
        Me.TeltanorLabel10.Name = "TeltanorLabel10"
        Me.TeltanorLabel10.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel10.Size = New System.Drawing.Size(104, 13)
        Me.TeltanorLabel10.TabIndex = 74
        Me.TeltanorLabel10.Text = "Select by Date Paid:"
        Me.TeltanorLabel10.WillDrawBorder = True
        '
        'qcmbBxTotalRules
        '
        Me.qcmbBxTotalRules.AssociateLabel = Nothing
        Me.qcmbBxTotalRules.AssociateLabelAutoSize = False
        Me.qcmbBxTotalRules.AssociateLabelHighlightOnFocus = False
        Me.qcmbBxTotalRules.AssociateLabelPadding = 0
        Me.qcmbBxTotalRules.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbBxTotalRules.AssociateLabelText = Nothing
        Me.qcmbBxTotalRules.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbBxTotalRules.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbBxTotalRules.BackColor = System.Drawing.Color.White
        Me.qcmbBxTotalRules.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBxTotalRules.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbBxTotalRules.Editable = True
        Me.qcmbBxTotalRules.FormattingEnabled = True
        Me.qcmbBxTotalRules.GrowOnGotFocus = False
        Me.qcmbBxTotalRules.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrow
        Me.qcmbBxTotalRules.HasAssociateLabel = False
        Me.qcmbBxTotalRules.IsMasterFile = False
        Me.qcmbBxTotalRules.Items.AddRange(New Object() {"L - Leave group", "A - Alpha"})
        Me.qcmbBxTotalRules.Location = New System.Drawing.Point(152, 90)
        Me.qcmbBxTotalRules.Name = "qcmbBxTotalRules"
        Me.qcmbBxTotalRules.Size = New System.Drawing.Size(351, 21)
        Me.qcmbBxTotalRules.TabIndex = 6
        '
        'qdateDatePaidTo
        '
        Me.qdateDatePaidTo.AssociateLabel = Nothing
        Me.qdateDatePaidTo.AssociateLabelAutoSize = False
        Me.qdateDatePaidTo.AssociateLabelHighlightOnFocus = False
        Me.qdateDatePaidTo.AssociateLabelPadding = 0
        Me.qdateDatePaidTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qdateDatePaidTo.AssociateLabelText = Nothing
        Me.qdateDatePaidTo.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateDatePaidTo.ChangeBackColorOnFocus = True
        Me.qdateDatePaidTo.CustomFormat = "MM/dd/yyyy"
        Me.qdateDatePaidTo.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.UseClientDate
        Me.qdateDatePaidTo.DateOnScreen = New Date(2008, 11, 24, 0, 0, 0, 0)
        Me.qdateDatePaidTo.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.DateOnly
        Me.qdateDatePaidTo.Editable = True
        Me.qdateDatePaidTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateDatePaidTo.HasAssociateLabel = False
        Me.qdateDatePaidTo.Location = New System.Drawing.Point(274, 63)
        Me.qdateDatePaidTo.Name = "qdateDatePaidTo"
        Me.qdateDatePaidTo.Size = New System.Drawing.Size(94, 20)
        Me.qdateDatePaidTo.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.NoNoneDisplayed
        Me.qdateDatePaidTo.TabIndex = 3
        Me.qdateDatePaidTo.TabStop = False
        Me.qdateDatePaidTo.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'TeltanorLabel26
        '
        Me.TeltanorLabel26.AutoSize = True
        Me.TeltanorLabel26.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel26.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel26.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel26.Location = New System.Drawing.Point(47, 120)
        Me.TeltanorLabel26.Name = "TeltanorLabel26"
        Me.TeltanorLabel26.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel26.Size = New System.Drawing.Size(98, 13)
        Me.TeltanorLabel26.TabIndex = 53
        Me.TeltanorLabel26.Text = "Include Terminated"
        Me.TeltanorLabel26.WillDrawBorder = True
        '
        'TeltanorLabel9
        '
        Me.TeltanorLabel9.AutoSize = True
        Me.TeltanorLabel9.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel9.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel9.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel9.Location = New System.Drawing.Point(256, 67)
        Me.TeltanorLabel9.Name = "TeltanorLabel9"
        Me.TeltanorLabel9.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel9.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel9.TabIndex = 72
        Me.TeltanorLabel9.Text = "-"
        Me.TeltanorLabel9.WillDrawBorder = True
        '
        'TeltanorLabel25
        '
        Me.TeltanorLabel25.AutoSize = True
        Me.TeltanorLabel25.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel25.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel25.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel25.Location = New System.Drawing.Point(74, 231)
        Me.TeltanorLabel25.Name = "TeltanorLabel25"
        Me.TeltanorLabel25.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel25.Size = New System.Drawing.Size(72, 13)
        Me.TeltanorLabel25.TabIndex = 50
        Me.TeltanorLabel25.Text = "Record Type:"
        Me.TeltanorLabel25.WillDrawBorder = True
        '
        'qcmbRecordType
        '
        Me.qcmbRecordType.AssociateLabel = Nothing
        Me.qcmbRecordType.AssociateLabelAutoSize = False
        Me.qcmbRecordType.AssociateLabelHighlightOnFocus = False
        Me.qcmbRecordType.AssociateLabelPadding = 0
        Me.qcmbRecordType.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbRecordType.AssociateLabelText = Nothing
        Me.qcmbRecordType.BackColor = System.Drawing.Color.White
        Me.qcmbRecordType.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbRecordType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbRecordType.Editable = True
        Me.qcmbRecordType.FormattingEnabled = True
        Me.qcmbRecordType.GrowOnGotFocus = False
        Me.qcmbRecordType.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrow
        Me.qcmbRecordType.HasAssociateLabel = False
        Me.qcmbRecordType.IsMasterFile = False
        Me.qcmbRecordType.Location = New System.Drawing.Point(152, 228)
        Me.qcmbRecordType.Name = "qcmbRecordType"
        Me.qcmbRecordType.Size = New System.Drawing.Size(114, 21)
        Me.qcmbRecordType.TabIndex = 21
        '
        'TeltanorLabel32
        '
        Me.TeltanorLabel32.AutoSize = True
        Me.TeltanorLabel32.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel32.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel32.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel32.Location = New System.Drawing.Point(373, 67)
        Me.TeltanorLabel32.Name = "TeltanorLabel32"
        Me.TeltanorLabel32.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel32.Size = New System.Drawing.Size(158, 13)
        Me.TeltanorLabel32.TabIndex = 42
        Me.TeltanorLabel32.Text = "And/or Select by Effective year:"
        Me.TeltanorLabel32.WillDrawBorder = True
        '
        'qcmbInclTerminated
        '
        Me.qcmbInclTerminated.AssociateLabel = Nothing
        Me.qcmbInclTerminated.AssociateLabelAutoSize = False
        Me.qcmbInclTerminated.AssociateLabelHighlightOnFocus = False
        Me.qcmbInclTerminated.AssociateLabelPadding = 0
        Me.qcmbInclTerminated.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbInclTerminated.AssociateLabelText = Nothing
        Me.qcmbInclTerminated.BackColor = System.Drawing.Color.White
        Me.qcmbInclTerminated.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbInclTerminated.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbInclTerminated.Editable = True
        Me.qcmbInclTerminated.FormattingEnabled = True
        Me.qcmbInclTerminated.GrowOnGotFocus = False
        Me.qcmbInclTerminated.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrow
        Me.qcmbInclTerminated.HasAssociateLabel = False
        Me.qcmbInclTerminated.IsMasterFile = False
        Me.qcmbInclTerminated.Location = New System.Drawing.Point(152, 117)
        Me.qcmbInclTerminated.Name = "qcmbInclTerminated"
        Me.qcmbInclTerminated.Size = New System.Drawing.Size(53, 21)
        Me.qcmbInclTerminated.TabIndex = 7
        '
        'tabSSN
        '
        Me.tabSSN.BackColor = System.Drawing.SystemColors.Control
        Me.tabSSN.Controls.Add(Me.lblBoiler)
        Me.tabSSN.Controls.Add(Me.TeltanorLabel18)
        Me.tabSSN.Controls.Add(Me.qcmbSSNDi10)
        Me.tabSSN.Controls.Add(Me.qcmbSSNDi9)
        Me.tabSSN.Controls.Add(Me.qcmbSSNDi8)
        Me.tabSSN.Controls.Add(Me.qcmbSSNDi7)
        Me.tabSSN.Controls.Add(Me.qcmbSSNDi6)
        Me.tabSSN.Controls.Add(Me.qcmbSSNDi5)
        Me.tabSSN.Controls.Add(Me.qcmbSSNDi4)
        Me.tabSSN.Controls.Add(Me.qcmbSSNDi3)
        Me.tabSSN.Controls.Add(Me.qcmbSSNDi2)
        Me.tabSSN.Controls.Add(Me.qcmbSSNDi1)
        Me.tabSSN.Controls.Add(Me.TeltanorLabel8)
        Me.tabSSN.Controls.Add(Me.mskSSN10)
        Me.tabSSN.Controls.Add(Me.mskSSN9)
        Me.tabSSN.Controls.Add(Me.mskSSN6)
        Me.tabSSN.Controls.Add(Me.mskSSN5)
        Me.tabSSN.Controls.Add(Me.mskSSN4)
        Me.tabSSN.Controls.Add(Me.mskSSN8)
        Me.tabSSN.Controls.Add(Me.mskSSN7)
        Me.tabSSN.Controls.Add(Me.mskSSN3)
        Me.tabSSN.Controls.Add(Me.mskSSN2)
        Me.tabSSN.Controls.Add(Me.mskSSN1)
        Me.tabSSN.Location = New System.Drawing.Point(4, 22)
        Me.tabSSN.Name = "tabSSN"
        Me.tabSSN.Padding = New System.Windows.Forms.Padding(3)
        Me.tabSSN.Size = New System.Drawing.Size(727, 359)
        Me.tabSSN.TabIndex = 3
        Me.tabSSN.Text = "Select Employees"
        '
        'lblBoiler
        '
        Me.lblBoiler.AutoSize = True
        Me.lblBoiler.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblBoiler.Location = New System.Drawing.Point(29, 143)
        Me.lblBoiler.Name = "lblBoiler"
        Me.lblBoiler.Size = New System.Drawing.Size(608, 106)
        Me.lblBoiler.TabIndex = 79
        Me.lblBoiler.Text = resources.GetString("lblBoiler.Text")
        '
        'TeltanorLabel18
        '
        Me.TeltanorLabel18.AutoSize = True
        Me.TeltanorLabel18.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel18.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel18.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TeltanorLabel18.Location = New System.Drawing.Point(233, 119)
        Me.TeltanorLabel18.Name = "TeltanorLabel18"
        Me.TeltanorLabel18.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel18.Size = New System.Drawing.Size(231, 13)
        Me.TeltanorLabel18.TabIndex = 77
        Me.TeltanorLabel18.Text = "Employee Selection by SSN or EXTREF"
        Me.TeltanorLabel18.WillDrawBorder = True
        '
        'qcmbSSNDi10
        '
        Me.qcmbSSNDi10.AssociateLabel = Nothing
        Me.qcmbSSNDi10.AssociateLabelAutoSize = False
        Me.qcmbSSNDi10.AssociateLabelHighlightOnFocus = False
        Me.qcmbSSNDi10.AssociateLabelPadding = 0
        Me.qcmbSSNDi10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbSSNDi10.AssociateLabelText = Nothing
        Me.qcmbSSNDi10.BackColor = System.Drawing.Color.White
        Me.qcmbSSNDi10.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSSNDi10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSSNDi10.Editable = True
        Me.qcmbSSNDi10.FormattingEnabled = True
        Me.qcmbSSNDi10.GrowOnGotFocus = False
        Me.qcmbSSNDi10.GrowToFit = CType((TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowOnEmpty Or TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowOnValueLargerThanControl), TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs)
        Me.qcmbSSNDi10.HasAssociateLabel = False
        Me.qcmbSSNDi10.IsMasterFile = False
        Me.qcmbSSNDi10.Location = New System.Drawing.Point(590, 70)
        Me.qcmbSSNDi10.Name = "qcmbSSNDi10"
        Me.qcmbSSNDi10.Size = New System.Drawing.Size(40, 21)
        Me.qcmbSSNDi10.Sorted = True
        Me.qcmbSSNDi10.TabIndex = 18
        '
        'qcmbSSNDi9
        '
        Me.qcmbSSNDi9.AssociateLabel = Nothing
        Me.qcmbSSNDi9.AssociateLabelAutoSize = False
        Me.qcmbSSNDi9.AssociateLabelHighlightOnFocus = False
        Me.qcmbSSNDi9.AssociateLabelPadding = 0
        Me.qcmbSSNDi9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbSSNDi9.AssociateLabelText = Nothing
        Me.qcmbSSNDi9.BackColor = System.Drawing.Color.White
        Me.qcmbSSNDi9.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSSNDi9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSSNDi9.Editable = True
        Me.qcmbSSNDi9.FormattingEnabled = True
        Me.qcmbSSNDi9.GrowOnGotFocus = False
        Me.qcmbSSNDi9.GrowToFit = CType((TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowOnEmpty Or TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowOnValueLargerThanControl), TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs)
        Me.qcmbSSNDi9.HasAssociateLabel = False
        Me.qcmbSSNDi9.IsMasterFile = False
        Me.qcmbSSNDi9.Location = New System.Drawing.Point(444, 70)
        Me.qcmbSSNDi9.Name = "qcmbSSNDi9"
        Me.qcmbSSNDi9.Size = New System.Drawing.Size(40, 21)
        Me.qcmbSSNDi9.Sorted = True
        Me.qcmbSSNDi9.TabIndex = 16
        '
        'qcmbSSNDi8
        '
        Me.qcmbSSNDi8.AssociateLabel = Nothing
        Me.qcmbSSNDi8.AssociateLabelAutoSize = False
        Me.qcmbSSNDi8.AssociateLabelHighlightOnFocus = False
        Me.qcmbSSNDi8.AssociateLabelPadding = 0
        Me.qcmbSSNDi8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbSSNDi8.AssociateLabelText = Nothing
        Me.qcmbSSNDi8.BackColor = System.Drawing.Color.White
        Me.qcmbSSNDi8.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSSNDi8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSSNDi8.Editable = True
        Me.qcmbSSNDi8.FormattingEnabled = True
        Me.qcmbSSNDi8.GrowOnGotFocus = False
        Me.qcmbSSNDi8.GrowToFit = CType((TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowOnEmpty Or TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowOnValueLargerThanControl), TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs)
        Me.qcmbSSNDi8.HasAssociateLabel = False
        Me.qcmbSSNDi8.IsMasterFile = False
        Me.qcmbSSNDi8.Location = New System.Drawing.Point(299, 70)
        Me.qcmbSSNDi8.Name = "qcmbSSNDi8"
        Me.qcmbSSNDi8.Size = New System.Drawing.Size(40, 21)
        Me.qcmbSSNDi8.Sorted = True
        Me.qcmbSSNDi8.TabIndex = 14
        '
        'qcmbSSNDi7
        '
        Me.qcmbSSNDi7.AssociateLabel = Nothing
        Me.qcmbSSNDi7.AssociateLabelAutoSize = False
        Me.qcmbSSNDi7.AssociateLabelHighlightOnFocus = False
        Me.qcmbSSNDi7.AssociateLabelPadding = 0
        Me.qcmbSSNDi7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbSSNDi7.AssociateLabelText = Nothing
        Me.qcmbSSNDi7.BackColor = System.Drawing.Color.White
        Me.qcmbSSNDi7.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSSNDi7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSSNDi7.Editable = True
        Me.qcmbSSNDi7.FormattingEnabled = True
        Me.qcmbSSNDi7.GrowOnGotFocus = False
        Me.qcmbSSNDi7.GrowToFit = CType((TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowOnEmpty Or TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowOnValueLargerThanControl), TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs)
        Me.qcmbSSNDi7.HasAssociateLabel = False
        Me.qcmbSSNDi7.IsMasterFile = False
        Me.qcmbSSNDi7.Location = New System.Drawing.Point(154, 70)
        Me.qcmbSSNDi7.Name = "qcmbSSNDi7"
        Me.qcmbSSNDi7.Size = New System.Drawing.Size(40, 21)
        Me.qcmbSSNDi7.Sorted = True
        Me.qcmbSSNDi7.TabIndex = 12
        '
        'qcmbSSNDi6
        '
        Me.qcmbSSNDi6.AssociateLabel = Nothing
        Me.qcmbSSNDi6.AssociateLabelAutoSize = False
        Me.qcmbSSNDi6.AssociateLabelHighlightOnFocus = False
        Me.qcmbSSNDi6.AssociateLabelPadding = 0
        Me.qcmbSSNDi6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbSSNDi6.AssociateLabelText = Nothing
        Me.qcmbSSNDi6.BackColor = System.Drawing.Color.White
        Me.qcmbSSNDi6.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSSNDi6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSSNDi6.Editable = True
        Me.qcmbSSNDi6.FormattingEnabled = True
        Me.qcmbSSNDi6.GrowOnGotFocus = False
        Me.qcmbSSNDi6.GrowToFit = CType((TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowOnEmpty Or TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowOnValueLargerThanControl), TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs)
        Me.qcmbSSNDi6.HasAssociateLabel = False
        Me.qcmbSSNDi6.IsMasterFile = False
        Me.qcmbSSNDi6.Location = New System.Drawing.Point(6, 70)
        Me.qcmbSSNDi6.Name = "qcmbSSNDi6"
        Me.qcmbSSNDi6.Size = New System.Drawing.Size(40, 21)
        Me.qcmbSSNDi6.Sorted = True
        Me.qcmbSSNDi6.TabIndex = 10
        '
        'qcmbSSNDi5
        '
        Me.qcmbSSNDi5.AssociateLabel = Nothing
        Me.qcmbSSNDi5.AssociateLabelAutoSize = False
        Me.qcmbSSNDi5.AssociateLabelHighlightOnFocus = False
        Me.qcmbSSNDi5.AssociateLabelPadding = 0
        Me.qcmbSSNDi5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbSSNDi5.AssociateLabelText = Nothing
        Me.qcmbSSNDi5.BackColor = System.Drawing.Color.White
        Me.qcmbSSNDi5.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSSNDi5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSSNDi5.Editable = True
        Me.qcmbSSNDi5.FormattingEnabled = True
        Me.qcmbSSNDi5.GrowOnGotFocus = False
        Me.qcmbSSNDi5.GrowToFit = CType((TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowOnEmpty Or TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowOnValueLargerThanControl), TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs)
        Me.qcmbSSNDi5.HasAssociateLabel = False
        Me.qcmbSSNDi5.IsMasterFile = False
        Me.qcmbSSNDi5.Location = New System.Drawing.Point(590, 43)
        Me.qcmbSSNDi5.Name = "qcmbSSNDi5"
        Me.qcmbSSNDi5.Size = New System.Drawing.Size(40, 21)
        Me.qcmbSSNDi5.Sorted = True
        Me.qcmbSSNDi5.TabIndex = 8
        '
        'qcmbSSNDi4
        '
        Me.qcmbSSNDi4.AssociateLabel = Nothing
        Me.qcmbSSNDi4.AssociateLabelAutoSize = False
        Me.qcmbSSNDi4.AssociateLabelHighlightOnFocus = False
        Me.qcmbSSNDi4.AssociateLabelPadding = 0
        Me.qcmbSSNDi4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbSSNDi4.AssociateLabelText = Nothing
        Me.qcmbSSNDi4.BackColor = System.Drawing.Color.White
        Me.qcmbSSNDi4.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSSNDi4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSSNDi4.Editable = True
        Me.qcmbSSNDi4.FormattingEnabled = True
        Me.qcmbSSNDi4.GrowOnGotFocus = False
        Me.qcmbSSNDi4.GrowToFit = CType((TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowOnEmpty Or TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowOnValueLargerThanControl), TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs)
        Me.qcmbSSNDi4.HasAssociateLabel = False
        Me.qcmbSSNDi4.IsMasterFile = False
        Me.qcmbSSNDi4.Location = New System.Drawing.Point(444, 44)
        Me.qcmbSSNDi4.Name = "qcmbSSNDi4"
        Me.qcmbSSNDi4.Size = New System.Drawing.Size(40, 21)
        Me.qcmbSSNDi4.Sorted = True
        Me.qcmbSSNDi4.TabIndex = 6
        '
        'qcmbSSNDi3
        '
        Me.qcmbSSNDi3.AssociateLabel = Nothing
        Me.qcmbSSNDi3.AssociateLabelAutoSize = False
        Me.qcmbSSNDi3.AssociateLabelHighlightOnFocus = False
        Me.qcmbSSNDi3.AssociateLabelPadding = 0
        Me.qcmbSSNDi3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbSSNDi3.AssociateLabelText = Nothing
        Me.qcmbSSNDi3.BackColor = System.Drawing.Color.White
        Me.qcmbSSNDi3.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSSNDi3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSSNDi3.Editable = True
        Me.qcmbSSNDi3.FormattingEnabled = True
        Me.qcmbSSNDi3.GrowOnGotFocus = False
        Me.qcmbSSNDi3.GrowToFit = CType((TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowOnEmpty Or TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowOnValueLargerThanControl), TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs)
        Me.qcmbSSNDi3.HasAssociateLabel = False
        Me.qcmbSSNDi3.IsMasterFile = False
        Me.qcmbSSNDi3.Location = New System.Drawing.Point(299, 44)
        Me.qcmbSSNDi3.Name = "qcmbSSNDi3"
        Me.qcmbSSNDi3.Size = New System.Drawing.Size(40, 21)
        Me.qcmbSSNDi3.Sorted = True
        Me.qcmbSSNDi3.TabIndex = 4
        '
        'qcmbSSNDi2
        '
        Me.qcmbSSNDi2.AssociateLabel = Nothing
        Me.qcmbSSNDi2.AssociateLabelAutoSize = False
        Me.qcmbSSNDi2.AssociateLabelHighlightOnFocus = False
        Me.qcmbSSNDi2.AssociateLabelPadding = 0
        Me.qcmbSSNDi2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbSSNDi2.AssociateLabelText = Nothing
        Me.qcmbSSNDi2.BackColor = System.Drawing.Color.White
        Me.qcmbSSNDi2.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSSNDi2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSSNDi2.Editable = True
        Me.qcmbSSNDi2.FormattingEnabled = True
        Me.qcmbSSNDi2.GrowOnGotFocus = False
        Me.qcmbSSNDi2.GrowToFit = CType((TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowOnEmpty Or TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowOnValueLargerThanControl), TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs)
        Me.qcmbSSNDi2.HasAssociateLabel = False
        Me.qcmbSSNDi2.IsMasterFile = False
        Me.qcmbSSNDi2.Location = New System.Drawing.Point(154, 45)
        Me.qcmbSSNDi2.Name = "qcmbSSNDi2"
        Me.qcmbSSNDi2.Size = New System.Drawing.Size(40, 21)
        Me.qcmbSSNDi2.Sorted = True
        Me.qcmbSSNDi2.TabIndex = 2
        '
        'qcmbSSNDi1
        '
        Me.qcmbSSNDi1.AssociateLabel = Nothing
        Me.qcmbSSNDi1.AssociateLabelAutoSize = False
        Me.qcmbSSNDi1.AssociateLabelHighlightOnFocus = False
        Me.qcmbSSNDi1.AssociateLabelPadding = 0
        Me.qcmbSSNDi1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbSSNDi1.AssociateLabelText = Nothing
        Me.qcmbSSNDi1.BackColor = System.Drawing.Color.White
        Me.qcmbSSNDi1.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSSNDi1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSSNDi1.Editable = True
        Me.qcmbSSNDi1.FormattingEnabled = True
        Me.qcmbSSNDi1.GrowOnGotFocus = False
        Me.qcmbSSNDi1.GrowToFit = CType((TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowOnEmpty Or TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowOnValueLargerThanControl), TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs)
        Me.qcmbSSNDi1.HasAssociateLabel = False
        Me.qcmbSSNDi1.IsMasterFile = False
        Me.qcmbSSNDi1.Location = New System.Drawing.Point(6, 46)
        Me.qcmbSSNDi1.Name = "qcmbSSNDi1"
        Me.qcmbSSNDi1.Size = New System.Drawing.Size(40, 21)
        Me.qcmbSSNDi1.Sorted = True
        Me.qcmbSSNDi1.TabIndex = 0
        '
        'TeltanorLabel8
        '
        Me.TeltanorLabel8.AutoSize = True
        Me.TeltanorLabel8.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel8.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel8.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel8.Location = New System.Drawing.Point(7, 20)
        Me.TeltanorLabel8.Name = "TeltanorLabel8"
        Me.TeltanorLabel8.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel8.Size = New System.Drawing.Size(66, 13)
        Me.TeltanorLabel8.TabIndex = 76
        Me.TeltanorLabel8.Text = "District/SSN"
        Me.TeltanorLabel8.WillDrawBorder = True
        '
        'mskSSN10
        '
        Me.mskSSN10.Location = New System.Drawing.Point(636, 70)
        Me.mskSSN10.Mask = "000-00-0000"
        Me.mskSSN10.Name = "mskSSN10"
        Me.mskSSN10.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN10.TabIndex = 19
        Me.mskSSN10.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN9
        '
        Me.mskSSN9.Location = New System.Drawing.Point(490, 70)
        Me.mskSSN9.Mask = "000-00-0000"
        Me.mskSSN9.Name = "mskSSN9"
        Me.mskSSN9.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN9.TabIndex = 17
        Me.mskSSN9.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN6
        '
        Me.mskSSN6.Location = New System.Drawing.Point(52, 70)
        Me.mskSSN6.Mask = "000-00-0000"
        Me.mskSSN6.Name = "mskSSN6"
        Me.mskSSN6.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN6.TabIndex = 11
        Me.mskSSN6.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN5
        '
        Me.mskSSN5.Location = New System.Drawing.Point(636, 43)
        Me.mskSSN5.Mask = "000-00-0000"
        Me.mskSSN5.Name = "mskSSN5"
        Me.mskSSN5.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN5.TabIndex = 9
        Me.mskSSN5.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN4
        '
        Me.mskSSN4.Location = New System.Drawing.Point(490, 44)
        Me.mskSSN4.Mask = "000-00-0000"
        Me.mskSSN4.Name = "mskSSN4"
        Me.mskSSN4.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN4.TabIndex = 7
        Me.mskSSN4.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN8
        '
        Me.mskSSN8.Location = New System.Drawing.Point(345, 70)
        Me.mskSSN8.Mask = "000-00-0000"
        Me.mskSSN8.Name = "mskSSN8"
        Me.mskSSN8.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN8.TabIndex = 15
        Me.mskSSN8.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN7
        '
        Me.mskSSN7.Location = New System.Drawing.Point(200, 70)
        Me.mskSSN7.Mask = "000-00-0000"
        Me.mskSSN7.Name = "mskSSN7"
        Me.mskSSN7.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN7.TabIndex = 13
        Me.mskSSN7.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN3
        '
        Me.mskSSN3.Location = New System.Drawing.Point(345, 44)
        Me.mskSSN3.Mask = "000-00-0000"
        Me.mskSSN3.Name = "mskSSN3"
        Me.mskSSN3.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN3.TabIndex = 5
        Me.mskSSN3.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN2
        '
        Me.mskSSN2.Location = New System.Drawing.Point(200, 45)
        Me.mskSSN2.Mask = "000-00-0000"
        Me.mskSSN2.Name = "mskSSN2"
        Me.mskSSN2.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN2.TabIndex = 3
        Me.mskSSN2.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN1
        '
        Me.mskSSN1.Location = New System.Drawing.Point(52, 46)
        Me.mskSSN1.Mask = "000-00-0000"
        Me.mskSSN1.Name = "mskSSN1"
        Me.mskSSN1.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN1.TabIndex = 1
        Me.mskSSN1.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qchkAdditionalData
        '
        Me.qchkAdditionalData.AutoSize = True
        Me.qchkAdditionalData.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkAdditionalData.Location = New System.Drawing.Point(45, 337)
        Me.qchkAdditionalData.Name = "qchkAdditionalData"
        Me.qchkAdditionalData.Size = New System.Drawing.Size(119, 17)
        Me.qchkAdditionalData.TabIndex = 197
        Me.qchkAdditionalData.Text = "Include Addt'l Data "
        Me.qchkAdditionalData.UseVisualStyleBackColor = True
        '
        'ucPay830
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tabctrlReports)
        Me.Name = "ucPay830"
        Me.Size = New System.Drawing.Size(800, 656)
        Me.tabctrlReports.ResumeLayout(False)
        Me.tabReportSelections.ResumeLayout(False)
        Me.tabReportSelections.PerformLayout()
        Me.tabSSN.ResumeLayout(False)
        Me.tabSSN.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
