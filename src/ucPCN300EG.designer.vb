Partial Class ucPCN300EG
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.mskFirstSSN = New System.Windows.Forms.MaskedTextBox()
        Me.TeltanorLabel21 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtYear = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel30 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbRequest = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbFormat = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel4 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbPayEvents = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel5 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbSelectionOption = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel6 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbPayInterface = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel7 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbSortOption = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel8 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbAddressing = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel9 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbPrinter = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qtxtPayrollNumber = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel10 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtContractType5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtContractType4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtContractType3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtContractType2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtContractType1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qbttnContractType = New System.Windows.Forms.Button()
        Me.TeltanorLabel11 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtContractType10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtContractType9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtContractType8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtContractType7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtContractType6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel12 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtPayCode5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayCode4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayCode3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayCode2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayCode1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qbttnPayCode = New System.Windows.Forms.Button()
        Me.qtxtPayCode10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayCode9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayCode8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayCode7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayCode6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSalSched10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSalSched9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSalSched8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSalSched7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSalSched6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel13 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtSalSched5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSalSched4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSalSched3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSalSched2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSalSched1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qbttnSalarySchedule = New System.Windows.Forms.Button()
        Me.qtxtWorkCal1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel14 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qbttnWorkCal = New System.Windows.Forms.Button()
        Me.qtxtWorkCal2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtWorkCal3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtWorkCal4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtWorkCal5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtWorkCal6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtWorkCal7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtWorkCal8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtWorkCal9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtWorkCal10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPaySched5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPaySched4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPaySched3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPaySched2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPaySched1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qbttnPaySchedule = New System.Windows.Forms.Button()
        Me.TeltanorLabel15 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtPaySched10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPaySched9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPaySched8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPaySched7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPaySched6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPaySched15 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPaySched14 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPaySched13 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPaySched12 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPaySched11 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPaySched20 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPaySched19 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPaySched18 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPaySched17 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPaySched16 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel16 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.mskSSN1 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN2 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN3 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN4 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN5 = New System.Windows.Forms.MaskedTextBox()
        Me.qlblSsnMaskExp = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbBxSsnMask = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qlblSsnMask = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel17 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbNewContract = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qdtpEffective = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.qchkBackAddress = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'mskFirstSSN
        '
        Me.mskFirstSSN.Location = New System.Drawing.Point(152, 26)
        Me.mskFirstSSN.Mask = "000-00-0000"
        Me.mskFirstSSN.Name = "mskFirstSSN"
        Me.mskFirstSSN.Size = New System.Drawing.Size(74, 20)
        Me.mskFirstSSN.TabIndex = 0
        Me.mskFirstSSN.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'TeltanorLabel21
        '
        Me.TeltanorLabel21.AutoSize = True
        Me.TeltanorLabel21.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel21.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel21.BorderWidth = 1.3!
        Me.TeltanorLabel21.Location = New System.Drawing.Point(92, 29)
        Me.TeltanorLabel21.Name = "TeltanorLabel21"
        Me.TeltanorLabel21.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel21.Size = New System.Drawing.Size(54, 13)
        Me.TeltanorLabel21.TabIndex = 60
        Me.TeltanorLabel21.Text = "First SSN:"
        Me.TeltanorLabel21.WillDrawBorder = True
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(245, 29)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(32, 13)
        Me.TeltanorLabel1.TabIndex = 61
        Me.TeltanorLabel1.Text = "Year:"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'qtxtYear
        '
        Me.qtxtYear.AllowNegativeNumbers = False
        Me.qtxtYear.AssociateLabel = Nothing
        Me.qtxtYear.AssociateLabelAutoSize = False
        Me.qtxtYear.AssociateLabelHighlightOnFocus = False
        Me.qtxtYear.AssociateLabelPadding = 0
        Me.qtxtYear.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtYear.AssociateLabelText = Nothing
        Me.qtxtYear.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYear.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYear.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtYear.ChangeBackColorOnFocus = True
        Me.qtxtYear.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Integer
        Me.qtxtYear.Editable = True
        Me.qtxtYear.EnforceLowerCase = False
        Me.qtxtYear.EnforceNormalCase = False
        Me.qtxtYear.EnforceUpperCase = False
        Me.qtxtYear.HasAssociateLabel = False
        Me.qtxtYear.Location = New System.Drawing.Point(283, 26)
        Me.qtxtYear.MaxLength = 2
        Me.qtxtYear.MoneyPrecision = 2
        Me.qtxtYear.Name = "qtxtYear"
        Me.qtxtYear.Size = New System.Drawing.Size(38, 20)
        Me.qtxtYear.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtYear.StripTabsFromClipboardText = True
        Me.qtxtYear.TabIndex = 1
        '
        'TeltanorLabel30
        '
        Me.TeltanorLabel30.AutoSize = True
        Me.TeltanorLabel30.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel30.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel30.BorderWidth = 1.3!
        Me.TeltanorLabel30.Location = New System.Drawing.Point(378, 29)
        Me.TeltanorLabel30.Name = "TeltanorLabel30"
        Me.TeltanorLabel30.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel30.Size = New System.Drawing.Size(50, 13)
        Me.TeltanorLabel30.TabIndex = 64
        Me.TeltanorLabel30.Text = "Request:"
        Me.TeltanorLabel30.WillDrawBorder = True
        '
        'qcmbRequest
        '
        Me.qcmbRequest.AssociateLabel = Nothing
        Me.qcmbRequest.AssociateLabelAutoSize = False
        Me.qcmbRequest.AssociateLabelHighlightOnFocus = False
        Me.qcmbRequest.AssociateLabelPadding = 0
        Me.qcmbRequest.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qcmbRequest.AssociateLabelText = Nothing
        Me.qcmbRequest.BackColor = System.Drawing.Color.White
        Me.qcmbRequest.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbRequest.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbRequest.Editable = True
        Me.qcmbRequest.FormattingEnabled = True
        Me.qcmbRequest.GrowOnGotFocus = False
        Me.qcmbRequest.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbRequest.HasAssociateLabel = False
        Me.qcmbRequest.IsMasterFile = False
        Me.qcmbRequest.Location = New System.Drawing.Point(434, 25)
        Me.qcmbRequest.Name = "qcmbRequest"
        Me.qcmbRequest.Size = New System.Drawing.Size(142, 21)
        Me.qcmbRequest.TabIndex = 2
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = True
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = 1.3!
        Me.TeltanorLabel2.Location = New System.Drawing.Point(94, 55)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(52, 13)
        Me.TeltanorLabel2.TabIndex = 66
        Me.TeltanorLabel2.Text = "Effective:"
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.AutoSize = True
        Me.TeltanorLabel3.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel3.BorderWidth = 1.3!
        Me.TeltanorLabel3.Location = New System.Drawing.Point(381, 59)
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.Size = New System.Drawing.Size(42, 13)
        Me.TeltanorLabel3.TabIndex = 68
        Me.TeltanorLabel3.Text = "Format:"
        Me.TeltanorLabel3.WillDrawBorder = True
        '
        'qcmbFormat
        '
        Me.qcmbFormat.AssociateLabel = Nothing
        Me.qcmbFormat.AssociateLabelAutoSize = False
        Me.qcmbFormat.AssociateLabelHighlightOnFocus = False
        Me.qcmbFormat.AssociateLabelPadding = 0
        Me.qcmbFormat.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qcmbFormat.AssociateLabelText = Nothing
        Me.qcmbFormat.BackColor = System.Drawing.Color.White
        Me.qcmbFormat.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbFormat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbFormat.Editable = True
        Me.qcmbFormat.FormattingEnabled = True
        Me.qcmbFormat.GrowOnGotFocus = False
        Me.qcmbFormat.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbFormat.HasAssociateLabel = False
        Me.qcmbFormat.IsMasterFile = False
        Me.qcmbFormat.Location = New System.Drawing.Point(434, 55)
        Me.qcmbFormat.Name = "qcmbFormat"
        Me.qcmbFormat.Size = New System.Drawing.Size(142, 21)
        Me.qcmbFormat.TabIndex = 4
        '
        'TeltanorLabel4
        '
        Me.TeltanorLabel4.AutoSize = True
        Me.TeltanorLabel4.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel4.BorderWidth = 1.3!
        Me.TeltanorLabel4.Location = New System.Drawing.Point(82, 82)
        Me.TeltanorLabel4.Name = "TeltanorLabel4"
        Me.TeltanorLabel4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.Size = New System.Drawing.Size(64, 13)
        Me.TeltanorLabel4.TabIndex = 70
        Me.TeltanorLabel4.Text = "Pay Events:"
        Me.TeltanorLabel4.WillDrawBorder = True
        '
        'qcmbPayEvents
        '
        Me.qcmbPayEvents.AssociateLabel = Nothing
        Me.qcmbPayEvents.AssociateLabelAutoSize = False
        Me.qcmbPayEvents.AssociateLabelHighlightOnFocus = False
        Me.qcmbPayEvents.AssociateLabelPadding = 0
        Me.qcmbPayEvents.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qcmbPayEvents.AssociateLabelText = Nothing
        Me.qcmbPayEvents.BackColor = System.Drawing.Color.White
        Me.qcmbPayEvents.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbPayEvents.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbPayEvents.Editable = True
        Me.qcmbPayEvents.FormattingEnabled = True
        Me.qcmbPayEvents.GrowOnGotFocus = False
        Me.qcmbPayEvents.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbPayEvents.HasAssociateLabel = False
        Me.qcmbPayEvents.IsMasterFile = False
        Me.qcmbPayEvents.Location = New System.Drawing.Point(152, 79)
        Me.qcmbPayEvents.Name = "qcmbPayEvents"
        Me.qcmbPayEvents.Size = New System.Drawing.Size(142, 21)
        Me.qcmbPayEvents.TabIndex = 5
        '
        'TeltanorLabel5
        '
        Me.TeltanorLabel5.AutoSize = True
        Me.TeltanorLabel5.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel5.BorderWidth = 1.3!
        Me.TeltanorLabel5.Location = New System.Drawing.Point(354, 85)
        Me.TeltanorLabel5.Name = "TeltanorLabel5"
        Me.TeltanorLabel5.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.Size = New System.Drawing.Size(74, 13)
        Me.TeltanorLabel5.TabIndex = 72
        Me.TeltanorLabel5.Text = "Select Option:"
        Me.TeltanorLabel5.WillDrawBorder = True
        '
        'qcmbSelectionOption
        '
        Me.qcmbSelectionOption.AssociateLabel = Nothing
        Me.qcmbSelectionOption.AssociateLabelAutoSize = False
        Me.qcmbSelectionOption.AssociateLabelHighlightOnFocus = False
        Me.qcmbSelectionOption.AssociateLabelPadding = 0
        Me.qcmbSelectionOption.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qcmbSelectionOption.AssociateLabelText = Nothing
        Me.qcmbSelectionOption.BackColor = System.Drawing.Color.White
        Me.qcmbSelectionOption.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSelectionOption.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSelectionOption.Editable = True
        Me.qcmbSelectionOption.FormattingEnabled = True
        Me.qcmbSelectionOption.GrowOnGotFocus = False
        Me.qcmbSelectionOption.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbSelectionOption.HasAssociateLabel = False
        Me.qcmbSelectionOption.IsMasterFile = False
        Me.qcmbSelectionOption.Location = New System.Drawing.Point(434, 82)
        Me.qcmbSelectionOption.Name = "qcmbSelectionOption"
        Me.qcmbSelectionOption.Size = New System.Drawing.Size(142, 21)
        Me.qcmbSelectionOption.TabIndex = 6
        '
        'TeltanorLabel6
        '
        Me.TeltanorLabel6.AutoSize = True
        Me.TeltanorLabel6.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel6.BorderWidth = 1.3!
        Me.TeltanorLabel6.Location = New System.Drawing.Point(73, 109)
        Me.TeltanorLabel6.Name = "TeltanorLabel6"
        Me.TeltanorLabel6.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.Size = New System.Drawing.Size(73, 13)
        Me.TeltanorLabel6.TabIndex = 74
        Me.TeltanorLabel6.Text = "Pay Interface:"
        Me.TeltanorLabel6.WillDrawBorder = True
        '
        'qcmbPayInterface
        '
        Me.qcmbPayInterface.AssociateLabel = Nothing
        Me.qcmbPayInterface.AssociateLabelAutoSize = False
        Me.qcmbPayInterface.AssociateLabelHighlightOnFocus = False
        Me.qcmbPayInterface.AssociateLabelPadding = 0
        Me.qcmbPayInterface.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qcmbPayInterface.AssociateLabelText = Nothing
        Me.qcmbPayInterface.BackColor = System.Drawing.Color.White
        Me.qcmbPayInterface.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbPayInterface.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbPayInterface.Editable = True
        Me.qcmbPayInterface.FormattingEnabled = True
        Me.qcmbPayInterface.GrowOnGotFocus = False
        Me.qcmbPayInterface.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbPayInterface.HasAssociateLabel = False
        Me.qcmbPayInterface.IsMasterFile = False
        Me.qcmbPayInterface.Location = New System.Drawing.Point(152, 106)
        Me.qcmbPayInterface.Name = "qcmbPayInterface"
        Me.qcmbPayInterface.Size = New System.Drawing.Size(142, 21)
        Me.qcmbPayInterface.TabIndex = 7
        '
        'TeltanorLabel7
        '
        Me.TeltanorLabel7.AutoSize = True
        Me.TeltanorLabel7.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel7.BorderWidth = 1.3!
        Me.TeltanorLabel7.Location = New System.Drawing.Point(365, 112)
        Me.TeltanorLabel7.Name = "TeltanorLabel7"
        Me.TeltanorLabel7.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.Size = New System.Drawing.Size(63, 13)
        Me.TeltanorLabel7.TabIndex = 76
        Me.TeltanorLabel7.Text = "Sort Option:"
        Me.TeltanorLabel7.WillDrawBorder = True
        '
        'qcmbSortOption
        '
        Me.qcmbSortOption.AssociateLabel = Nothing
        Me.qcmbSortOption.AssociateLabelAutoSize = False
        Me.qcmbSortOption.AssociateLabelHighlightOnFocus = False
        Me.qcmbSortOption.AssociateLabelPadding = 0
        Me.qcmbSortOption.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qcmbSortOption.AssociateLabelText = Nothing
        Me.qcmbSortOption.BackColor = System.Drawing.Color.White
        Me.qcmbSortOption.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSortOption.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSortOption.Editable = True
        Me.qcmbSortOption.FormattingEnabled = True
        Me.qcmbSortOption.GrowOnGotFocus = False
        Me.qcmbSortOption.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbSortOption.HasAssociateLabel = False
        Me.qcmbSortOption.IsMasterFile = False
        Me.qcmbSortOption.Location = New System.Drawing.Point(434, 109)
        Me.qcmbSortOption.Name = "qcmbSortOption"
        Me.qcmbSortOption.Size = New System.Drawing.Size(142, 21)
        Me.qcmbSortOption.TabIndex = 8
        '
        'TeltanorLabel8
        '
        Me.TeltanorLabel8.AutoSize = True
        Me.TeltanorLabel8.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel8.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel8.BorderWidth = 1.3!
        Me.TeltanorLabel8.Location = New System.Drawing.Point(84, 136)
        Me.TeltanorLabel8.Name = "TeltanorLabel8"
        Me.TeltanorLabel8.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel8.Size = New System.Drawing.Size(62, 13)
        Me.TeltanorLabel8.TabIndex = 78
        Me.TeltanorLabel8.Text = "Addressing:"
        Me.TeltanorLabel8.WillDrawBorder = True
        '
        'qcmbAddressing
        '
        Me.qcmbAddressing.AssociateLabel = Nothing
        Me.qcmbAddressing.AssociateLabelAutoSize = False
        Me.qcmbAddressing.AssociateLabelHighlightOnFocus = False
        Me.qcmbAddressing.AssociateLabelPadding = 0
        Me.qcmbAddressing.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qcmbAddressing.AssociateLabelText = Nothing
        Me.qcmbAddressing.BackColor = System.Drawing.Color.White
        Me.qcmbAddressing.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbAddressing.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbAddressing.Editable = True
        Me.qcmbAddressing.FormattingEnabled = True
        Me.qcmbAddressing.GrowOnGotFocus = False
        Me.qcmbAddressing.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbAddressing.HasAssociateLabel = False
        Me.qcmbAddressing.IsMasterFile = False
        Me.qcmbAddressing.Location = New System.Drawing.Point(152, 133)
        Me.qcmbAddressing.Name = "qcmbAddressing"
        Me.qcmbAddressing.Size = New System.Drawing.Size(142, 21)
        Me.qcmbAddressing.TabIndex = 9
        '
        'TeltanorLabel9
        '
        Me.TeltanorLabel9.AutoSize = True
        Me.TeltanorLabel9.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel9.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel9.BorderWidth = 1.3!
        Me.TeltanorLabel9.Location = New System.Drawing.Point(388, 139)
        Me.TeltanorLabel9.Name = "TeltanorLabel9"
        Me.TeltanorLabel9.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel9.Size = New System.Drawing.Size(40, 13)
        Me.TeltanorLabel9.TabIndex = 80
        Me.TeltanorLabel9.Text = "Printer:"
        Me.TeltanorLabel9.WillDrawBorder = True
        '
        'qcmbPrinter
        '
        Me.qcmbPrinter.AssociateLabel = Nothing
        Me.qcmbPrinter.AssociateLabelAutoSize = False
        Me.qcmbPrinter.AssociateLabelHighlightOnFocus = False
        Me.qcmbPrinter.AssociateLabelPadding = 0
        Me.qcmbPrinter.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qcmbPrinter.AssociateLabelText = Nothing
        Me.qcmbPrinter.BackColor = System.Drawing.Color.White
        Me.qcmbPrinter.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbPrinter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbPrinter.Editable = True
        Me.qcmbPrinter.FormattingEnabled = True
        Me.qcmbPrinter.GrowOnGotFocus = False
        Me.qcmbPrinter.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbPrinter.HasAssociateLabel = False
        Me.qcmbPrinter.IsMasterFile = False
        Me.qcmbPrinter.Location = New System.Drawing.Point(434, 136)
        Me.qcmbPrinter.Name = "qcmbPrinter"
        Me.qcmbPrinter.Size = New System.Drawing.Size(142, 21)
        Me.qcmbPrinter.TabIndex = 10
        '
        'qtxtPayrollNumber
        '
        Me.qtxtPayrollNumber.AllowNegativeNumbers = False
        Me.qtxtPayrollNumber.AssociateLabel = Nothing
        Me.qtxtPayrollNumber.AssociateLabelAutoSize = False
        Me.qtxtPayrollNumber.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayrollNumber.AssociateLabelPadding = 0
        Me.qtxtPayrollNumber.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtPayrollNumber.AssociateLabelText = Nothing
        Me.qtxtPayrollNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayrollNumber.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayrollNumber.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayrollNumber.ChangeBackColorOnFocus = True
        Me.qtxtPayrollNumber.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPayrollNumber.Editable = True
        Me.qtxtPayrollNumber.EnforceLowerCase = False
        Me.qtxtPayrollNumber.EnforceNormalCase = False
        Me.qtxtPayrollNumber.EnforceUpperCase = False
        Me.qtxtPayrollNumber.HasAssociateLabel = False
        Me.qtxtPayrollNumber.Location = New System.Drawing.Point(152, 183)
        Me.qtxtPayrollNumber.MaxLength = 2
        Me.qtxtPayrollNumber.MoneyPrecision = 2
        Me.qtxtPayrollNumber.Name = "qtxtPayrollNumber"
        Me.qtxtPayrollNumber.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayrollNumber.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPayrollNumber.StripTabsFromClipboardText = True
        Me.qtxtPayrollNumber.TabIndex = 11
        '
        'TeltanorLabel10
        '
        Me.TeltanorLabel10.AutoSize = True
        Me.TeltanorLabel10.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel10.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel10.BorderWidth = 1.3!
        Me.TeltanorLabel10.Location = New System.Drawing.Point(65, 186)
        Me.TeltanorLabel10.Name = "TeltanorLabel10"
        Me.TeltanorLabel10.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel10.Size = New System.Drawing.Size(81, 13)
        Me.TeltanorLabel10.TabIndex = 81
        Me.TeltanorLabel10.Text = "Payroll Number:"
        Me.TeltanorLabel10.WillDrawBorder = True
        '
        'qtxtContractType5
        '
        Me.qtxtContractType5.AllowNegativeNumbers = False
        Me.qtxtContractType5.AssociateLabel = Nothing
        Me.qtxtContractType5.AssociateLabelAutoSize = False
        Me.qtxtContractType5.AssociateLabelHighlightOnFocus = False
        Me.qtxtContractType5.AssociateLabelPadding = 0
        Me.qtxtContractType5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtContractType5.AssociateLabelText = Nothing
        Me.qtxtContractType5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtContractType5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtContractType5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtContractType5.ChangeBackColorOnFocus = True
        Me.qtxtContractType5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtContractType5.Editable = True
        Me.qtxtContractType5.EnforceLowerCase = False
        Me.qtxtContractType5.EnforceNormalCase = False
        Me.qtxtContractType5.EnforceUpperCase = False
        Me.qtxtContractType5.HasAssociateLabel = False
        Me.qtxtContractType5.Location = New System.Drawing.Point(296, 209)
        Me.qtxtContractType5.MaxLength = 2
        Me.qtxtContractType5.MoneyPrecision = 2
        Me.qtxtContractType5.Name = "qtxtContractType5"
        Me.qtxtContractType5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtContractType5.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtContractType5.StripTabsFromClipboardText = True
        Me.qtxtContractType5.TabIndex = 17
        '
        'qtxtContractType4
        '
        Me.qtxtContractType4.AllowNegativeNumbers = False
        Me.qtxtContractType4.AssociateLabel = Nothing
        Me.qtxtContractType4.AssociateLabelAutoSize = False
        Me.qtxtContractType4.AssociateLabelHighlightOnFocus = False
        Me.qtxtContractType4.AssociateLabelPadding = 0
        Me.qtxtContractType4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtContractType4.AssociateLabelText = Nothing
        Me.qtxtContractType4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtContractType4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtContractType4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtContractType4.ChangeBackColorOnFocus = True
        Me.qtxtContractType4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtContractType4.Editable = True
        Me.qtxtContractType4.EnforceLowerCase = False
        Me.qtxtContractType4.EnforceNormalCase = False
        Me.qtxtContractType4.EnforceUpperCase = False
        Me.qtxtContractType4.HasAssociateLabel = False
        Me.qtxtContractType4.Location = New System.Drawing.Point(260, 209)
        Me.qtxtContractType4.MaxLength = 2
        Me.qtxtContractType4.MoneyPrecision = 2
        Me.qtxtContractType4.Name = "qtxtContractType4"
        Me.qtxtContractType4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtContractType4.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtContractType4.StripTabsFromClipboardText = True
        Me.qtxtContractType4.TabIndex = 16
        '
        'qtxtContractType3
        '
        Me.qtxtContractType3.AcceptsReturn = True
        Me.qtxtContractType3.AllowNegativeNumbers = False
        Me.qtxtContractType3.AssociateLabel = Nothing
        Me.qtxtContractType3.AssociateLabelAutoSize = False
        Me.qtxtContractType3.AssociateLabelHighlightOnFocus = False
        Me.qtxtContractType3.AssociateLabelPadding = 0
        Me.qtxtContractType3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtContractType3.AssociateLabelText = Nothing
        Me.qtxtContractType3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtContractType3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtContractType3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtContractType3.ChangeBackColorOnFocus = True
        Me.qtxtContractType3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtContractType3.Editable = True
        Me.qtxtContractType3.EnforceLowerCase = False
        Me.qtxtContractType3.EnforceNormalCase = False
        Me.qtxtContractType3.EnforceUpperCase = False
        Me.qtxtContractType3.HasAssociateLabel = False
        Me.qtxtContractType3.Location = New System.Drawing.Point(224, 209)
        Me.qtxtContractType3.MaxLength = 2
        Me.qtxtContractType3.MoneyPrecision = 2
        Me.qtxtContractType3.Name = "qtxtContractType3"
        Me.qtxtContractType3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtContractType3.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtContractType3.StripTabsFromClipboardText = True
        Me.qtxtContractType3.TabIndex = 15
        '
        'qtxtContractType2
        '
        Me.qtxtContractType2.AllowNegativeNumbers = False
        Me.qtxtContractType2.AssociateLabel = Nothing
        Me.qtxtContractType2.AssociateLabelAutoSize = False
        Me.qtxtContractType2.AssociateLabelHighlightOnFocus = False
        Me.qtxtContractType2.AssociateLabelPadding = 0
        Me.qtxtContractType2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtContractType2.AssociateLabelText = Nothing
        Me.qtxtContractType2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtContractType2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtContractType2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtContractType2.ChangeBackColorOnFocus = True
        Me.qtxtContractType2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtContractType2.Editable = True
        Me.qtxtContractType2.EnforceLowerCase = False
        Me.qtxtContractType2.EnforceNormalCase = False
        Me.qtxtContractType2.EnforceUpperCase = False
        Me.qtxtContractType2.HasAssociateLabel = False
        Me.qtxtContractType2.Location = New System.Drawing.Point(188, 209)
        Me.qtxtContractType2.MaxLength = 2
        Me.qtxtContractType2.MoneyPrecision = 2
        Me.qtxtContractType2.Name = "qtxtContractType2"
        Me.qtxtContractType2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtContractType2.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtContractType2.StripTabsFromClipboardText = True
        Me.qtxtContractType2.TabIndex = 14
        '
        'qtxtContractType1
        '
        Me.qtxtContractType1.AllowNegativeNumbers = False
        Me.qtxtContractType1.AssociateLabel = Nothing
        Me.qtxtContractType1.AssociateLabelAutoSize = False
        Me.qtxtContractType1.AssociateLabelHighlightOnFocus = False
        Me.qtxtContractType1.AssociateLabelPadding = 0
        Me.qtxtContractType1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtContractType1.AssociateLabelText = Nothing
        Me.qtxtContractType1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtContractType1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtContractType1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtContractType1.ChangeBackColorOnFocus = True
        Me.qtxtContractType1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtContractType1.Editable = True
        Me.qtxtContractType1.EnforceLowerCase = False
        Me.qtxtContractType1.EnforceNormalCase = False
        Me.qtxtContractType1.EnforceUpperCase = False
        Me.qtxtContractType1.HasAssociateLabel = False
        Me.qtxtContractType1.Location = New System.Drawing.Point(152, 209)
        Me.qtxtContractType1.MaxLength = 2
        Me.qtxtContractType1.MoneyPrecision = 2
        Me.qtxtContractType1.Name = "qtxtContractType1"
        Me.qtxtContractType1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtContractType1.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtContractType1.StripTabsFromClipboardText = True
        Me.qtxtContractType1.TabIndex = 13
        '
        'qbttnContractType
        '
        Me.qbttnContractType.Location = New System.Drawing.Point(29, 206)
        Me.qbttnContractType.Name = "qbttnContractType"
        Me.qbttnContractType.Size = New System.Drawing.Size(26, 26)
        Me.qbttnContractType.TabIndex = 89
        Me.qbttnContractType.UseVisualStyleBackColor = True
        '
        'TeltanorLabel11
        '
        Me.TeltanorLabel11.AutoSize = True
        Me.TeltanorLabel11.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel11.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel11.BorderWidth = 1.3!
        Me.TeltanorLabel11.Location = New System.Drawing.Point(72, 212)
        Me.TeltanorLabel11.Name = "TeltanorLabel11"
        Me.TeltanorLabel11.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel11.Size = New System.Drawing.Size(77, 13)
        Me.TeltanorLabel11.TabIndex = 88
        Me.TeltanorLabel11.Text = "Contract Type:"
        Me.TeltanorLabel11.WillDrawBorder = True
        '
        'qtxtContractType10
        '
        Me.qtxtContractType10.AllowNegativeNumbers = False
        Me.qtxtContractType10.AssociateLabel = Nothing
        Me.qtxtContractType10.AssociateLabelAutoSize = False
        Me.qtxtContractType10.AssociateLabelHighlightOnFocus = False
        Me.qtxtContractType10.AssociateLabelPadding = 0
        Me.qtxtContractType10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtContractType10.AssociateLabelText = Nothing
        Me.qtxtContractType10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtContractType10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtContractType10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtContractType10.ChangeBackColorOnFocus = True
        Me.qtxtContractType10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtContractType10.Editable = True
        Me.qtxtContractType10.EnforceLowerCase = False
        Me.qtxtContractType10.EnforceNormalCase = False
        Me.qtxtContractType10.EnforceUpperCase = False
        Me.qtxtContractType10.HasAssociateLabel = False
        Me.qtxtContractType10.Location = New System.Drawing.Point(476, 210)
        Me.qtxtContractType10.MaxLength = 2
        Me.qtxtContractType10.MoneyPrecision = 2
        Me.qtxtContractType10.Name = "qtxtContractType10"
        Me.qtxtContractType10.Size = New System.Drawing.Size(30, 20)
        Me.qtxtContractType10.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtContractType10.StripTabsFromClipboardText = True
        Me.qtxtContractType10.TabIndex = 22
        '
        'qtxtContractType9
        '
        Me.qtxtContractType9.AllowNegativeNumbers = False
        Me.qtxtContractType9.AssociateLabel = Nothing
        Me.qtxtContractType9.AssociateLabelAutoSize = False
        Me.qtxtContractType9.AssociateLabelHighlightOnFocus = False
        Me.qtxtContractType9.AssociateLabelPadding = 0
        Me.qtxtContractType9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtContractType9.AssociateLabelText = Nothing
        Me.qtxtContractType9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtContractType9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtContractType9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtContractType9.ChangeBackColorOnFocus = True
        Me.qtxtContractType9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtContractType9.Editable = True
        Me.qtxtContractType9.EnforceLowerCase = False
        Me.qtxtContractType9.EnforceNormalCase = False
        Me.qtxtContractType9.EnforceUpperCase = False
        Me.qtxtContractType9.HasAssociateLabel = False
        Me.qtxtContractType9.Location = New System.Drawing.Point(440, 210)
        Me.qtxtContractType9.MaxLength = 2
        Me.qtxtContractType9.MoneyPrecision = 2
        Me.qtxtContractType9.Name = "qtxtContractType9"
        Me.qtxtContractType9.Size = New System.Drawing.Size(30, 20)
        Me.qtxtContractType9.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtContractType9.StripTabsFromClipboardText = True
        Me.qtxtContractType9.TabIndex = 21
        '
        'qtxtContractType8
        '
        Me.qtxtContractType8.AcceptsReturn = True
        Me.qtxtContractType8.AllowNegativeNumbers = False
        Me.qtxtContractType8.AssociateLabel = Nothing
        Me.qtxtContractType8.AssociateLabelAutoSize = False
        Me.qtxtContractType8.AssociateLabelHighlightOnFocus = False
        Me.qtxtContractType8.AssociateLabelPadding = 0
        Me.qtxtContractType8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtContractType8.AssociateLabelText = Nothing
        Me.qtxtContractType8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtContractType8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtContractType8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtContractType8.ChangeBackColorOnFocus = True
        Me.qtxtContractType8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtContractType8.Editable = True
        Me.qtxtContractType8.EnforceLowerCase = False
        Me.qtxtContractType8.EnforceNormalCase = False
        Me.qtxtContractType8.EnforceUpperCase = False
        Me.qtxtContractType8.HasAssociateLabel = False
        Me.qtxtContractType8.Location = New System.Drawing.Point(404, 210)
        Me.qtxtContractType8.MaxLength = 2
        Me.qtxtContractType8.MoneyPrecision = 2
        Me.qtxtContractType8.Name = "qtxtContractType8"
        Me.qtxtContractType8.Size = New System.Drawing.Size(30, 20)
        Me.qtxtContractType8.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtContractType8.StripTabsFromClipboardText = True
        Me.qtxtContractType8.TabIndex = 20
        '
        'qtxtContractType7
        '
        Me.qtxtContractType7.AllowNegativeNumbers = False
        Me.qtxtContractType7.AssociateLabel = Nothing
        Me.qtxtContractType7.AssociateLabelAutoSize = False
        Me.qtxtContractType7.AssociateLabelHighlightOnFocus = False
        Me.qtxtContractType7.AssociateLabelPadding = 0
        Me.qtxtContractType7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtContractType7.AssociateLabelText = Nothing
        Me.qtxtContractType7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtContractType7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtContractType7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtContractType7.ChangeBackColorOnFocus = True
        Me.qtxtContractType7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtContractType7.Editable = True
        Me.qtxtContractType7.EnforceLowerCase = False
        Me.qtxtContractType7.EnforceNormalCase = False
        Me.qtxtContractType7.EnforceUpperCase = False
        Me.qtxtContractType7.HasAssociateLabel = False
        Me.qtxtContractType7.Location = New System.Drawing.Point(368, 210)
        Me.qtxtContractType7.MaxLength = 2
        Me.qtxtContractType7.MoneyPrecision = 2
        Me.qtxtContractType7.Name = "qtxtContractType7"
        Me.qtxtContractType7.Size = New System.Drawing.Size(30, 20)
        Me.qtxtContractType7.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtContractType7.StripTabsFromClipboardText = True
        Me.qtxtContractType7.TabIndex = 19
        '
        'qtxtContractType6
        '
        Me.qtxtContractType6.AllowNegativeNumbers = False
        Me.qtxtContractType6.AssociateLabel = Nothing
        Me.qtxtContractType6.AssociateLabelAutoSize = False
        Me.qtxtContractType6.AssociateLabelHighlightOnFocus = False
        Me.qtxtContractType6.AssociateLabelPadding = 0
        Me.qtxtContractType6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtContractType6.AssociateLabelText = Nothing
        Me.qtxtContractType6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtContractType6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtContractType6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtContractType6.ChangeBackColorOnFocus = True
        Me.qtxtContractType6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtContractType6.Editable = True
        Me.qtxtContractType6.EnforceLowerCase = False
        Me.qtxtContractType6.EnforceNormalCase = False
        Me.qtxtContractType6.EnforceUpperCase = False
        Me.qtxtContractType6.HasAssociateLabel = False
        Me.qtxtContractType6.Location = New System.Drawing.Point(332, 210)
        Me.qtxtContractType6.MaxLength = 2
        Me.qtxtContractType6.MoneyPrecision = 2
        Me.qtxtContractType6.Name = "qtxtContractType6"
        Me.qtxtContractType6.Size = New System.Drawing.Size(30, 20)
        Me.qtxtContractType6.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtContractType6.StripTabsFromClipboardText = True
        Me.qtxtContractType6.TabIndex = 18
        '
        'TeltanorLabel12
        '
        Me.TeltanorLabel12.AutoSize = True
        Me.TeltanorLabel12.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel12.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel12.BorderWidth = 1.3!
        Me.TeltanorLabel12.Location = New System.Drawing.Point(92, 246)
        Me.TeltanorLabel12.Name = "TeltanorLabel12"
        Me.TeltanorLabel12.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel12.Size = New System.Drawing.Size(53, 13)
        Me.TeltanorLabel12.TabIndex = 214
        Me.TeltanorLabel12.Text = "Pay Code"
        Me.TeltanorLabel12.WillDrawBorder = True
        '
        'qtxtPayCode5
        '
        Me.qtxtPayCode5.AllowNegativeNumbers = False
        Me.qtxtPayCode5.AssociateLabel = Nothing
        Me.qtxtPayCode5.AssociateLabelAutoSize = False
        Me.qtxtPayCode5.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode5.AssociateLabelPadding = 0
        Me.qtxtPayCode5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtPayCode5.AssociateLabelText = Nothing
        Me.qtxtPayCode5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayCode5.ChangeBackColorOnFocus = True
        Me.qtxtPayCode5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Integer
        Me.qtxtPayCode5.Editable = True
        Me.qtxtPayCode5.EnforceLowerCase = False
        Me.qtxtPayCode5.EnforceNormalCase = False
        Me.qtxtPayCode5.EnforceUpperCase = False
        Me.qtxtPayCode5.HasAssociateLabel = False
        Me.qtxtPayCode5.Location = New System.Drawing.Point(296, 243)
        Me.qtxtPayCode5.MaxLength = 2
        Me.qtxtPayCode5.MoneyPrecision = 2
        Me.qtxtPayCode5.Name = "qtxtPayCode5"
        Me.qtxtPayCode5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPayCode5.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPayCode5.StripTabsFromClipboardText = True
        Me.qtxtPayCode5.TabIndex = 27
        '
        'qtxtPayCode4
        '
        Me.qtxtPayCode4.AllowNegativeNumbers = False
        Me.qtxtPayCode4.AssociateLabel = Nothing
        Me.qtxtPayCode4.AssociateLabelAutoSize = False
        Me.qtxtPayCode4.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode4.AssociateLabelPadding = 0
        Me.qtxtPayCode4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtPayCode4.AssociateLabelText = Nothing
        Me.qtxtPayCode4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayCode4.ChangeBackColorOnFocus = True
        Me.qtxtPayCode4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Integer
        Me.qtxtPayCode4.Editable = True
        Me.qtxtPayCode4.EnforceLowerCase = False
        Me.qtxtPayCode4.EnforceNormalCase = False
        Me.qtxtPayCode4.EnforceUpperCase = False
        Me.qtxtPayCode4.HasAssociateLabel = False
        Me.qtxtPayCode4.Location = New System.Drawing.Point(260, 243)
        Me.qtxtPayCode4.MaxLength = 2
        Me.qtxtPayCode4.MoneyPrecision = 2
        Me.qtxtPayCode4.Name = "qtxtPayCode4"
        Me.qtxtPayCode4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPayCode4.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPayCode4.StripTabsFromClipboardText = True
        Me.qtxtPayCode4.TabIndex = 26
        '
        'qtxtPayCode3
        '
        Me.qtxtPayCode3.AcceptsReturn = True
        Me.qtxtPayCode3.AllowNegativeNumbers = False
        Me.qtxtPayCode3.AssociateLabel = Nothing
        Me.qtxtPayCode3.AssociateLabelAutoSize = False
        Me.qtxtPayCode3.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode3.AssociateLabelPadding = 0
        Me.qtxtPayCode3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtPayCode3.AssociateLabelText = Nothing
        Me.qtxtPayCode3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayCode3.ChangeBackColorOnFocus = True
        Me.qtxtPayCode3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Integer
        Me.qtxtPayCode3.Editable = True
        Me.qtxtPayCode3.EnforceLowerCase = False
        Me.qtxtPayCode3.EnforceNormalCase = False
        Me.qtxtPayCode3.EnforceUpperCase = False
        Me.qtxtPayCode3.HasAssociateLabel = False
        Me.qtxtPayCode3.Location = New System.Drawing.Point(224, 243)
        Me.qtxtPayCode3.MaxLength = 2
        Me.qtxtPayCode3.MoneyPrecision = 2
        Me.qtxtPayCode3.Name = "qtxtPayCode3"
        Me.qtxtPayCode3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPayCode3.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPayCode3.StripTabsFromClipboardText = True
        Me.qtxtPayCode3.TabIndex = 25
        '
        'qtxtPayCode2
        '
        Me.qtxtPayCode2.AllowNegativeNumbers = False
        Me.qtxtPayCode2.AssociateLabel = Nothing
        Me.qtxtPayCode2.AssociateLabelAutoSize = False
        Me.qtxtPayCode2.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode2.AssociateLabelPadding = 0
        Me.qtxtPayCode2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtPayCode2.AssociateLabelText = Nothing
        Me.qtxtPayCode2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayCode2.ChangeBackColorOnFocus = True
        Me.qtxtPayCode2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Integer
        Me.qtxtPayCode2.Editable = True
        Me.qtxtPayCode2.EnforceLowerCase = False
        Me.qtxtPayCode2.EnforceNormalCase = False
        Me.qtxtPayCode2.EnforceUpperCase = False
        Me.qtxtPayCode2.HasAssociateLabel = False
        Me.qtxtPayCode2.Location = New System.Drawing.Point(188, 243)
        Me.qtxtPayCode2.MaxLength = 2
        Me.qtxtPayCode2.MoneyPrecision = 2
        Me.qtxtPayCode2.Name = "qtxtPayCode2"
        Me.qtxtPayCode2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPayCode2.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPayCode2.StripTabsFromClipboardText = True
        Me.qtxtPayCode2.TabIndex = 24
        '
        'qtxtPayCode1
        '
        Me.qtxtPayCode1.AllowNegativeNumbers = False
        Me.qtxtPayCode1.AssociateLabel = Nothing
        Me.qtxtPayCode1.AssociateLabelAutoSize = False
        Me.qtxtPayCode1.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode1.AssociateLabelPadding = 0
        Me.qtxtPayCode1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtPayCode1.AssociateLabelText = Nothing
        Me.qtxtPayCode1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayCode1.ChangeBackColorOnFocus = True
        Me.qtxtPayCode1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Integer
        Me.qtxtPayCode1.Editable = True
        Me.qtxtPayCode1.EnforceLowerCase = False
        Me.qtxtPayCode1.EnforceNormalCase = False
        Me.qtxtPayCode1.EnforceUpperCase = False
        Me.qtxtPayCode1.HasAssociateLabel = False
        Me.qtxtPayCode1.Location = New System.Drawing.Point(152, 243)
        Me.qtxtPayCode1.MaxLength = 2
        Me.qtxtPayCode1.MoneyPrecision = 2
        Me.qtxtPayCode1.Name = "qtxtPayCode1"
        Me.qtxtPayCode1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPayCode1.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPayCode1.StripTabsFromClipboardText = True
        Me.qtxtPayCode1.TabIndex = 23
        '
        'qbttnPayCode
        '
        Me.qbttnPayCode.Location = New System.Drawing.Point(29, 238)
        Me.qbttnPayCode.Name = "qbttnPayCode"
        Me.qbttnPayCode.Size = New System.Drawing.Size(26, 26)
        Me.qbttnPayCode.TabIndex = 215
        Me.qbttnPayCode.TabStop = False
        Me.qbttnPayCode.UseVisualStyleBackColor = True
        '
        'qtxtPayCode10
        '
        Me.qtxtPayCode10.AllowNegativeNumbers = False
        Me.qtxtPayCode10.AssociateLabel = Nothing
        Me.qtxtPayCode10.AssociateLabelAutoSize = False
        Me.qtxtPayCode10.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode10.AssociateLabelPadding = 0
        Me.qtxtPayCode10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtPayCode10.AssociateLabelText = Nothing
        Me.qtxtPayCode10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayCode10.ChangeBackColorOnFocus = True
        Me.qtxtPayCode10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Integer
        Me.qtxtPayCode10.Editable = True
        Me.qtxtPayCode10.EnforceLowerCase = False
        Me.qtxtPayCode10.EnforceNormalCase = False
        Me.qtxtPayCode10.EnforceUpperCase = False
        Me.qtxtPayCode10.HasAssociateLabel = False
        Me.qtxtPayCode10.Location = New System.Drawing.Point(476, 243)
        Me.qtxtPayCode10.MaxLength = 2
        Me.qtxtPayCode10.MoneyPrecision = 2
        Me.qtxtPayCode10.Name = "qtxtPayCode10"
        Me.qtxtPayCode10.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPayCode10.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPayCode10.StripTabsFromClipboardText = True
        Me.qtxtPayCode10.TabIndex = 32
        '
        'qtxtPayCode9
        '
        Me.qtxtPayCode9.AllowNegativeNumbers = False
        Me.qtxtPayCode9.AssociateLabel = Nothing
        Me.qtxtPayCode9.AssociateLabelAutoSize = False
        Me.qtxtPayCode9.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode9.AssociateLabelPadding = 0
        Me.qtxtPayCode9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtPayCode9.AssociateLabelText = Nothing
        Me.qtxtPayCode9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayCode9.ChangeBackColorOnFocus = True
        Me.qtxtPayCode9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Integer
        Me.qtxtPayCode9.Editable = True
        Me.qtxtPayCode9.EnforceLowerCase = False
        Me.qtxtPayCode9.EnforceNormalCase = False
        Me.qtxtPayCode9.EnforceUpperCase = False
        Me.qtxtPayCode9.HasAssociateLabel = False
        Me.qtxtPayCode9.Location = New System.Drawing.Point(440, 243)
        Me.qtxtPayCode9.MaxLength = 2
        Me.qtxtPayCode9.MoneyPrecision = 2
        Me.qtxtPayCode9.Name = "qtxtPayCode9"
        Me.qtxtPayCode9.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPayCode9.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPayCode9.StripTabsFromClipboardText = True
        Me.qtxtPayCode9.TabIndex = 31
        '
        'qtxtPayCode8
        '
        Me.qtxtPayCode8.AcceptsReturn = True
        Me.qtxtPayCode8.AllowNegativeNumbers = False
        Me.qtxtPayCode8.AssociateLabel = Nothing
        Me.qtxtPayCode8.AssociateLabelAutoSize = False
        Me.qtxtPayCode8.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode8.AssociateLabelPadding = 0
        Me.qtxtPayCode8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtPayCode8.AssociateLabelText = Nothing
        Me.qtxtPayCode8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayCode8.ChangeBackColorOnFocus = True
        Me.qtxtPayCode8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Integer
        Me.qtxtPayCode8.Editable = True
        Me.qtxtPayCode8.EnforceLowerCase = False
        Me.qtxtPayCode8.EnforceNormalCase = False
        Me.qtxtPayCode8.EnforceUpperCase = False
        Me.qtxtPayCode8.HasAssociateLabel = False
        Me.qtxtPayCode8.Location = New System.Drawing.Point(404, 243)
        Me.qtxtPayCode8.MaxLength = 2
        Me.qtxtPayCode8.MoneyPrecision = 2
        Me.qtxtPayCode8.Name = "qtxtPayCode8"
        Me.qtxtPayCode8.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPayCode8.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPayCode8.StripTabsFromClipboardText = True
        Me.qtxtPayCode8.TabIndex = 30
        '
        'qtxtPayCode7
        '
        Me.qtxtPayCode7.AllowNegativeNumbers = False
        Me.qtxtPayCode7.AssociateLabel = Nothing
        Me.qtxtPayCode7.AssociateLabelAutoSize = False
        Me.qtxtPayCode7.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode7.AssociateLabelPadding = 0
        Me.qtxtPayCode7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtPayCode7.AssociateLabelText = Nothing
        Me.qtxtPayCode7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayCode7.ChangeBackColorOnFocus = True
        Me.qtxtPayCode7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Integer
        Me.qtxtPayCode7.Editable = True
        Me.qtxtPayCode7.EnforceLowerCase = False
        Me.qtxtPayCode7.EnforceNormalCase = False
        Me.qtxtPayCode7.EnforceUpperCase = False
        Me.qtxtPayCode7.HasAssociateLabel = False
        Me.qtxtPayCode7.Location = New System.Drawing.Point(368, 243)
        Me.qtxtPayCode7.MaxLength = 2
        Me.qtxtPayCode7.MoneyPrecision = 2
        Me.qtxtPayCode7.Name = "qtxtPayCode7"
        Me.qtxtPayCode7.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPayCode7.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPayCode7.StripTabsFromClipboardText = True
        Me.qtxtPayCode7.TabIndex = 29
        '
        'qtxtPayCode6
        '
        Me.qtxtPayCode6.AllowNegativeNumbers = False
        Me.qtxtPayCode6.AssociateLabel = Nothing
        Me.qtxtPayCode6.AssociateLabelAutoSize = False
        Me.qtxtPayCode6.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode6.AssociateLabelPadding = 0
        Me.qtxtPayCode6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtPayCode6.AssociateLabelText = Nothing
        Me.qtxtPayCode6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayCode6.ChangeBackColorOnFocus = True
        Me.qtxtPayCode6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Integer
        Me.qtxtPayCode6.Editable = True
        Me.qtxtPayCode6.EnforceLowerCase = False
        Me.qtxtPayCode6.EnforceNormalCase = False
        Me.qtxtPayCode6.EnforceUpperCase = False
        Me.qtxtPayCode6.HasAssociateLabel = False
        Me.qtxtPayCode6.Location = New System.Drawing.Point(332, 243)
        Me.qtxtPayCode6.MaxLength = 2
        Me.qtxtPayCode6.MoneyPrecision = 2
        Me.qtxtPayCode6.Name = "qtxtPayCode6"
        Me.qtxtPayCode6.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPayCode6.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPayCode6.StripTabsFromClipboardText = True
        Me.qtxtPayCode6.TabIndex = 28
        '
        'qtxtSalSched10
        '
        Me.qtxtSalSched10.AllowNegativeNumbers = False
        Me.qtxtSalSched10.AssociateLabel = Nothing
        Me.qtxtSalSched10.AssociateLabelAutoSize = False
        Me.qtxtSalSched10.AssociateLabelHighlightOnFocus = False
        Me.qtxtSalSched10.AssociateLabelPadding = 0
        Me.qtxtSalSched10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtSalSched10.AssociateLabelText = Nothing
        Me.qtxtSalSched10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSalSched10.ChangeBackColorOnFocus = True
        Me.qtxtSalSched10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Integer
        Me.qtxtSalSched10.Editable = True
        Me.qtxtSalSched10.EnforceLowerCase = False
        Me.qtxtSalSched10.EnforceNormalCase = False
        Me.qtxtSalSched10.EnforceUpperCase = False
        Me.qtxtSalSched10.HasAssociateLabel = False
        Me.qtxtSalSched10.Location = New System.Drawing.Point(476, 275)
        Me.qtxtSalSched10.MaxLength = 2
        Me.qtxtSalSched10.MoneyPrecision = 2
        Me.qtxtSalSched10.Name = "qtxtSalSched10"
        Me.qtxtSalSched10.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSalSched10.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtSalSched10.StripTabsFromClipboardText = True
        Me.qtxtSalSched10.TabIndex = 42
        '
        'qtxtSalSched9
        '
        Me.qtxtSalSched9.AllowNegativeNumbers = False
        Me.qtxtSalSched9.AssociateLabel = Nothing
        Me.qtxtSalSched9.AssociateLabelAutoSize = False
        Me.qtxtSalSched9.AssociateLabelHighlightOnFocus = False
        Me.qtxtSalSched9.AssociateLabelPadding = 0
        Me.qtxtSalSched9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtSalSched9.AssociateLabelText = Nothing
        Me.qtxtSalSched9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSalSched9.ChangeBackColorOnFocus = True
        Me.qtxtSalSched9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Integer
        Me.qtxtSalSched9.Editable = True
        Me.qtxtSalSched9.EnforceLowerCase = False
        Me.qtxtSalSched9.EnforceNormalCase = False
        Me.qtxtSalSched9.EnforceUpperCase = False
        Me.qtxtSalSched9.HasAssociateLabel = False
        Me.qtxtSalSched9.Location = New System.Drawing.Point(440, 275)
        Me.qtxtSalSched9.MaxLength = 2
        Me.qtxtSalSched9.MoneyPrecision = 2
        Me.qtxtSalSched9.Name = "qtxtSalSched9"
        Me.qtxtSalSched9.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSalSched9.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtSalSched9.StripTabsFromClipboardText = True
        Me.qtxtSalSched9.TabIndex = 41
        '
        'qtxtSalSched8
        '
        Me.qtxtSalSched8.AcceptsReturn = True
        Me.qtxtSalSched8.AllowNegativeNumbers = False
        Me.qtxtSalSched8.AssociateLabel = Nothing
        Me.qtxtSalSched8.AssociateLabelAutoSize = False
        Me.qtxtSalSched8.AssociateLabelHighlightOnFocus = False
        Me.qtxtSalSched8.AssociateLabelPadding = 0
        Me.qtxtSalSched8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtSalSched8.AssociateLabelText = Nothing
        Me.qtxtSalSched8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSalSched8.ChangeBackColorOnFocus = True
        Me.qtxtSalSched8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Integer
        Me.qtxtSalSched8.Editable = True
        Me.qtxtSalSched8.EnforceLowerCase = False
        Me.qtxtSalSched8.EnforceNormalCase = False
        Me.qtxtSalSched8.EnforceUpperCase = False
        Me.qtxtSalSched8.HasAssociateLabel = False
        Me.qtxtSalSched8.Location = New System.Drawing.Point(404, 275)
        Me.qtxtSalSched8.MaxLength = 2
        Me.qtxtSalSched8.MoneyPrecision = 2
        Me.qtxtSalSched8.Name = "qtxtSalSched8"
        Me.qtxtSalSched8.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSalSched8.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtSalSched8.StripTabsFromClipboardText = True
        Me.qtxtSalSched8.TabIndex = 40
        '
        'qtxtSalSched7
        '
        Me.qtxtSalSched7.AllowNegativeNumbers = False
        Me.qtxtSalSched7.AssociateLabel = Nothing
        Me.qtxtSalSched7.AssociateLabelAutoSize = False
        Me.qtxtSalSched7.AssociateLabelHighlightOnFocus = False
        Me.qtxtSalSched7.AssociateLabelPadding = 0
        Me.qtxtSalSched7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtSalSched7.AssociateLabelText = Nothing
        Me.qtxtSalSched7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSalSched7.ChangeBackColorOnFocus = True
        Me.qtxtSalSched7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Integer
        Me.qtxtSalSched7.Editable = True
        Me.qtxtSalSched7.EnforceLowerCase = False
        Me.qtxtSalSched7.EnforceNormalCase = False
        Me.qtxtSalSched7.EnforceUpperCase = False
        Me.qtxtSalSched7.HasAssociateLabel = False
        Me.qtxtSalSched7.Location = New System.Drawing.Point(368, 275)
        Me.qtxtSalSched7.MaxLength = 2
        Me.qtxtSalSched7.MoneyPrecision = 2
        Me.qtxtSalSched7.Name = "qtxtSalSched7"
        Me.qtxtSalSched7.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSalSched7.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtSalSched7.StripTabsFromClipboardText = True
        Me.qtxtSalSched7.TabIndex = 39
        '
        'qtxtSalSched6
        '
        Me.qtxtSalSched6.AllowNegativeNumbers = False
        Me.qtxtSalSched6.AssociateLabel = Nothing
        Me.qtxtSalSched6.AssociateLabelAutoSize = False
        Me.qtxtSalSched6.AssociateLabelHighlightOnFocus = False
        Me.qtxtSalSched6.AssociateLabelPadding = 0
        Me.qtxtSalSched6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtSalSched6.AssociateLabelText = Nothing
        Me.qtxtSalSched6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSalSched6.ChangeBackColorOnFocus = True
        Me.qtxtSalSched6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Integer
        Me.qtxtSalSched6.Editable = True
        Me.qtxtSalSched6.EnforceLowerCase = False
        Me.qtxtSalSched6.EnforceNormalCase = False
        Me.qtxtSalSched6.EnforceUpperCase = False
        Me.qtxtSalSched6.HasAssociateLabel = False
        Me.qtxtSalSched6.Location = New System.Drawing.Point(332, 275)
        Me.qtxtSalSched6.MaxLength = 2
        Me.qtxtSalSched6.MoneyPrecision = 2
        Me.qtxtSalSched6.Name = "qtxtSalSched6"
        Me.qtxtSalSched6.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSalSched6.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtSalSched6.StripTabsFromClipboardText = True
        Me.qtxtSalSched6.TabIndex = 38
        '
        'TeltanorLabel13
        '
        Me.TeltanorLabel13.AutoSize = True
        Me.TeltanorLabel13.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel13.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel13.BorderWidth = 1.3!
        Me.TeltanorLabel13.Location = New System.Drawing.Point(61, 278)
        Me.TeltanorLabel13.Name = "TeltanorLabel13"
        Me.TeltanorLabel13.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel13.Size = New System.Drawing.Size(84, 13)
        Me.TeltanorLabel13.TabIndex = 226
        Me.TeltanorLabel13.Text = "Salary Schedule"
        Me.TeltanorLabel13.WillDrawBorder = True
        '
        'qtxtSalSched5
        '
        Me.qtxtSalSched5.AllowNegativeNumbers = False
        Me.qtxtSalSched5.AssociateLabel = Nothing
        Me.qtxtSalSched5.AssociateLabelAutoSize = False
        Me.qtxtSalSched5.AssociateLabelHighlightOnFocus = False
        Me.qtxtSalSched5.AssociateLabelPadding = 0
        Me.qtxtSalSched5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtSalSched5.AssociateLabelText = Nothing
        Me.qtxtSalSched5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSalSched5.ChangeBackColorOnFocus = True
        Me.qtxtSalSched5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Integer
        Me.qtxtSalSched5.Editable = True
        Me.qtxtSalSched5.EnforceLowerCase = False
        Me.qtxtSalSched5.EnforceNormalCase = False
        Me.qtxtSalSched5.EnforceUpperCase = False
        Me.qtxtSalSched5.HasAssociateLabel = False
        Me.qtxtSalSched5.Location = New System.Drawing.Point(296, 275)
        Me.qtxtSalSched5.MaxLength = 2
        Me.qtxtSalSched5.MoneyPrecision = 2
        Me.qtxtSalSched5.Name = "qtxtSalSched5"
        Me.qtxtSalSched5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSalSched5.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtSalSched5.StripTabsFromClipboardText = True
        Me.qtxtSalSched5.TabIndex = 37
        '
        'qtxtSalSched4
        '
        Me.qtxtSalSched4.AllowNegativeNumbers = False
        Me.qtxtSalSched4.AssociateLabel = Nothing
        Me.qtxtSalSched4.AssociateLabelAutoSize = False
        Me.qtxtSalSched4.AssociateLabelHighlightOnFocus = False
        Me.qtxtSalSched4.AssociateLabelPadding = 0
        Me.qtxtSalSched4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtSalSched4.AssociateLabelText = Nothing
        Me.qtxtSalSched4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSalSched4.ChangeBackColorOnFocus = True
        Me.qtxtSalSched4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Integer
        Me.qtxtSalSched4.Editable = True
        Me.qtxtSalSched4.EnforceLowerCase = False
        Me.qtxtSalSched4.EnforceNormalCase = False
        Me.qtxtSalSched4.EnforceUpperCase = False
        Me.qtxtSalSched4.HasAssociateLabel = False
        Me.qtxtSalSched4.Location = New System.Drawing.Point(260, 275)
        Me.qtxtSalSched4.MaxLength = 2
        Me.qtxtSalSched4.MoneyPrecision = 2
        Me.qtxtSalSched4.Name = "qtxtSalSched4"
        Me.qtxtSalSched4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSalSched4.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtSalSched4.StripTabsFromClipboardText = True
        Me.qtxtSalSched4.TabIndex = 36
        '
        'qtxtSalSched3
        '
        Me.qtxtSalSched3.AcceptsReturn = True
        Me.qtxtSalSched3.AllowNegativeNumbers = False
        Me.qtxtSalSched3.AssociateLabel = Nothing
        Me.qtxtSalSched3.AssociateLabelAutoSize = False
        Me.qtxtSalSched3.AssociateLabelHighlightOnFocus = False
        Me.qtxtSalSched3.AssociateLabelPadding = 0
        Me.qtxtSalSched3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtSalSched3.AssociateLabelText = Nothing
        Me.qtxtSalSched3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSalSched3.ChangeBackColorOnFocus = True
        Me.qtxtSalSched3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Integer
        Me.qtxtSalSched3.Editable = True
        Me.qtxtSalSched3.EnforceLowerCase = False
        Me.qtxtSalSched3.EnforceNormalCase = False
        Me.qtxtSalSched3.EnforceUpperCase = False
        Me.qtxtSalSched3.HasAssociateLabel = False
        Me.qtxtSalSched3.Location = New System.Drawing.Point(224, 275)
        Me.qtxtSalSched3.MaxLength = 2
        Me.qtxtSalSched3.MoneyPrecision = 2
        Me.qtxtSalSched3.Name = "qtxtSalSched3"
        Me.qtxtSalSched3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSalSched3.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtSalSched3.StripTabsFromClipboardText = True
        Me.qtxtSalSched3.TabIndex = 35
        '
        'qtxtSalSched2
        '
        Me.qtxtSalSched2.AllowNegativeNumbers = False
        Me.qtxtSalSched2.AssociateLabel = Nothing
        Me.qtxtSalSched2.AssociateLabelAutoSize = False
        Me.qtxtSalSched2.AssociateLabelHighlightOnFocus = False
        Me.qtxtSalSched2.AssociateLabelPadding = 0
        Me.qtxtSalSched2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtSalSched2.AssociateLabelText = Nothing
        Me.qtxtSalSched2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSalSched2.ChangeBackColorOnFocus = True
        Me.qtxtSalSched2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Integer
        Me.qtxtSalSched2.Editable = True
        Me.qtxtSalSched2.EnforceLowerCase = False
        Me.qtxtSalSched2.EnforceNormalCase = False
        Me.qtxtSalSched2.EnforceUpperCase = False
        Me.qtxtSalSched2.HasAssociateLabel = False
        Me.qtxtSalSched2.Location = New System.Drawing.Point(188, 275)
        Me.qtxtSalSched2.MaxLength = 2
        Me.qtxtSalSched2.MoneyPrecision = 2
        Me.qtxtSalSched2.Name = "qtxtSalSched2"
        Me.qtxtSalSched2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSalSched2.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtSalSched2.StripTabsFromClipboardText = True
        Me.qtxtSalSched2.TabIndex = 34
        '
        'qtxtSalSched1
        '
        Me.qtxtSalSched1.AllowNegativeNumbers = False
        Me.qtxtSalSched1.AssociateLabel = Nothing
        Me.qtxtSalSched1.AssociateLabelAutoSize = False
        Me.qtxtSalSched1.AssociateLabelHighlightOnFocus = False
        Me.qtxtSalSched1.AssociateLabelPadding = 0
        Me.qtxtSalSched1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtSalSched1.AssociateLabelText = Nothing
        Me.qtxtSalSched1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSalSched1.ChangeBackColorOnFocus = True
        Me.qtxtSalSched1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Integer
        Me.qtxtSalSched1.Editable = True
        Me.qtxtSalSched1.EnforceLowerCase = False
        Me.qtxtSalSched1.EnforceNormalCase = False
        Me.qtxtSalSched1.EnforceUpperCase = False
        Me.qtxtSalSched1.HasAssociateLabel = False
        Me.qtxtSalSched1.Location = New System.Drawing.Point(152, 275)
        Me.qtxtSalSched1.MaxLength = 2
        Me.qtxtSalSched1.MoneyPrecision = 2
        Me.qtxtSalSched1.Name = "qtxtSalSched1"
        Me.qtxtSalSched1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSalSched1.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtSalSched1.StripTabsFromClipboardText = True
        Me.qtxtSalSched1.TabIndex = 33
        '
        'qbttnSalarySchedule
        '
        Me.qbttnSalarySchedule.Location = New System.Drawing.Point(29, 269)
        Me.qbttnSalarySchedule.Name = "qbttnSalarySchedule"
        Me.qbttnSalarySchedule.Size = New System.Drawing.Size(26, 26)
        Me.qbttnSalarySchedule.TabIndex = 227
        Me.qbttnSalarySchedule.TabStop = False
        Me.qbttnSalarySchedule.UseVisualStyleBackColor = True
        '
        'qtxtWorkCal1
        '
        Me.qtxtWorkCal1.AllowNegativeNumbers = False
        Me.qtxtWorkCal1.AssociateLabel = Nothing
        Me.qtxtWorkCal1.AssociateLabelAutoSize = False
        Me.qtxtWorkCal1.AssociateLabelHighlightOnFocus = False
        Me.qtxtWorkCal1.AssociateLabelPadding = 0
        Me.qtxtWorkCal1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtWorkCal1.AssociateLabelText = Nothing
        Me.qtxtWorkCal1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtWorkCal1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtWorkCal1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtWorkCal1.ChangeBackColorOnFocus = True
        Me.qtxtWorkCal1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Integer
        Me.qtxtWorkCal1.Editable = True
        Me.qtxtWorkCal1.EnforceLowerCase = False
        Me.qtxtWorkCal1.EnforceNormalCase = False
        Me.qtxtWorkCal1.EnforceUpperCase = False
        Me.qtxtWorkCal1.HasAssociateLabel = False
        Me.qtxtWorkCal1.Location = New System.Drawing.Point(152, 301)
        Me.qtxtWorkCal1.MaxLength = 4
        Me.qtxtWorkCal1.MoneyPrecision = 2
        Me.qtxtWorkCal1.Name = "qtxtWorkCal1"
        Me.qtxtWorkCal1.Size = New System.Drawing.Size(38, 20)
        Me.qtxtWorkCal1.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtWorkCal1.StripTabsFromClipboardText = True
        Me.qtxtWorkCal1.TabIndex = 43
        '
        'TeltanorLabel14
        '
        Me.TeltanorLabel14.AutoSize = True
        Me.TeltanorLabel14.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel14.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel14.BorderWidth = 1.3!
        Me.TeltanorLabel14.Location = New System.Drawing.Point(68, 306)
        Me.TeltanorLabel14.Name = "TeltanorLabel14"
        Me.TeltanorLabel14.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel14.Size = New System.Drawing.Size(78, 13)
        Me.TeltanorLabel14.TabIndex = 234
        Me.TeltanorLabel14.Text = "Work Calendar"
        Me.TeltanorLabel14.WillDrawBorder = True
        '
        'qbttnWorkCal
        '
        Me.qbttnWorkCal.Location = New System.Drawing.Point(29, 302)
        Me.qbttnWorkCal.Name = "qbttnWorkCal"
        Me.qbttnWorkCal.Size = New System.Drawing.Size(26, 26)
        Me.qbttnWorkCal.TabIndex = 235
        Me.qbttnWorkCal.TabStop = False
        Me.qbttnWorkCal.UseVisualStyleBackColor = True
        '
        'qtxtWorkCal2
        '
        Me.qtxtWorkCal2.AllowNegativeNumbers = False
        Me.qtxtWorkCal2.AssociateLabel = Nothing
        Me.qtxtWorkCal2.AssociateLabelAutoSize = False
        Me.qtxtWorkCal2.AssociateLabelHighlightOnFocus = False
        Me.qtxtWorkCal2.AssociateLabelPadding = 0
        Me.qtxtWorkCal2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtWorkCal2.AssociateLabelText = Nothing
        Me.qtxtWorkCal2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtWorkCal2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtWorkCal2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtWorkCal2.ChangeBackColorOnFocus = True
        Me.qtxtWorkCal2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Integer
        Me.qtxtWorkCal2.Editable = True
        Me.qtxtWorkCal2.EnforceLowerCase = False
        Me.qtxtWorkCal2.EnforceNormalCase = False
        Me.qtxtWorkCal2.EnforceUpperCase = False
        Me.qtxtWorkCal2.HasAssociateLabel = False
        Me.qtxtWorkCal2.Location = New System.Drawing.Point(196, 301)
        Me.qtxtWorkCal2.MaxLength = 4
        Me.qtxtWorkCal2.MoneyPrecision = 2
        Me.qtxtWorkCal2.Name = "qtxtWorkCal2"
        Me.qtxtWorkCal2.Size = New System.Drawing.Size(38, 20)
        Me.qtxtWorkCal2.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtWorkCal2.StripTabsFromClipboardText = True
        Me.qtxtWorkCal2.TabIndex = 44
        '
        'qtxtWorkCal3
        '
        Me.qtxtWorkCal3.AllowNegativeNumbers = False
        Me.qtxtWorkCal3.AssociateLabel = Nothing
        Me.qtxtWorkCal3.AssociateLabelAutoSize = False
        Me.qtxtWorkCal3.AssociateLabelHighlightOnFocus = False
        Me.qtxtWorkCal3.AssociateLabelPadding = 0
        Me.qtxtWorkCal3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtWorkCal3.AssociateLabelText = Nothing
        Me.qtxtWorkCal3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtWorkCal3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtWorkCal3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtWorkCal3.ChangeBackColorOnFocus = True
        Me.qtxtWorkCal3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Integer
        Me.qtxtWorkCal3.Editable = True
        Me.qtxtWorkCal3.EnforceLowerCase = False
        Me.qtxtWorkCal3.EnforceNormalCase = False
        Me.qtxtWorkCal3.EnforceUpperCase = False
        Me.qtxtWorkCal3.HasAssociateLabel = False
        Me.qtxtWorkCal3.Location = New System.Drawing.Point(240, 302)
        Me.qtxtWorkCal3.MaxLength = 4
        Me.qtxtWorkCal3.MoneyPrecision = 2
        Me.qtxtWorkCal3.Name = "qtxtWorkCal3"
        Me.qtxtWorkCal3.Size = New System.Drawing.Size(38, 20)
        Me.qtxtWorkCal3.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtWorkCal3.StripTabsFromClipboardText = True
        Me.qtxtWorkCal3.TabIndex = 45
        '
        'qtxtWorkCal4
        '
        Me.qtxtWorkCal4.AllowNegativeNumbers = False
        Me.qtxtWorkCal4.AssociateLabel = Nothing
        Me.qtxtWorkCal4.AssociateLabelAutoSize = False
        Me.qtxtWorkCal4.AssociateLabelHighlightOnFocus = False
        Me.qtxtWorkCal4.AssociateLabelPadding = 0
        Me.qtxtWorkCal4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtWorkCal4.AssociateLabelText = Nothing
        Me.qtxtWorkCal4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtWorkCal4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtWorkCal4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtWorkCal4.ChangeBackColorOnFocus = True
        Me.qtxtWorkCal4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Integer
        Me.qtxtWorkCal4.Editable = True
        Me.qtxtWorkCal4.EnforceLowerCase = False
        Me.qtxtWorkCal4.EnforceNormalCase = False
        Me.qtxtWorkCal4.EnforceUpperCase = False
        Me.qtxtWorkCal4.HasAssociateLabel = False
        Me.qtxtWorkCal4.Location = New System.Drawing.Point(284, 302)
        Me.qtxtWorkCal4.MaxLength = 4
        Me.qtxtWorkCal4.MoneyPrecision = 2
        Me.qtxtWorkCal4.Name = "qtxtWorkCal4"
        Me.qtxtWorkCal4.Size = New System.Drawing.Size(38, 20)
        Me.qtxtWorkCal4.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtWorkCal4.StripTabsFromClipboardText = True
        Me.qtxtWorkCal4.TabIndex = 46
        '
        'qtxtWorkCal5
        '
        Me.qtxtWorkCal5.AllowNegativeNumbers = False
        Me.qtxtWorkCal5.AssociateLabel = Nothing
        Me.qtxtWorkCal5.AssociateLabelAutoSize = False
        Me.qtxtWorkCal5.AssociateLabelHighlightOnFocus = False
        Me.qtxtWorkCal5.AssociateLabelPadding = 0
        Me.qtxtWorkCal5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtWorkCal5.AssociateLabelText = Nothing
        Me.qtxtWorkCal5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtWorkCal5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtWorkCal5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtWorkCal5.ChangeBackColorOnFocus = True
        Me.qtxtWorkCal5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Integer
        Me.qtxtWorkCal5.Editable = True
        Me.qtxtWorkCal5.EnforceLowerCase = False
        Me.qtxtWorkCal5.EnforceNormalCase = False
        Me.qtxtWorkCal5.EnforceUpperCase = False
        Me.qtxtWorkCal5.HasAssociateLabel = False
        Me.qtxtWorkCal5.Location = New System.Drawing.Point(328, 302)
        Me.qtxtWorkCal5.MaxLength = 4
        Me.qtxtWorkCal5.MoneyPrecision = 2
        Me.qtxtWorkCal5.Name = "qtxtWorkCal5"
        Me.qtxtWorkCal5.Size = New System.Drawing.Size(38, 20)
        Me.qtxtWorkCal5.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtWorkCal5.StripTabsFromClipboardText = True
        Me.qtxtWorkCal5.TabIndex = 47
        '
        'qtxtWorkCal6
        '
        Me.qtxtWorkCal6.AllowNegativeNumbers = False
        Me.qtxtWorkCal6.AssociateLabel = Nothing
        Me.qtxtWorkCal6.AssociateLabelAutoSize = False
        Me.qtxtWorkCal6.AssociateLabelHighlightOnFocus = False
        Me.qtxtWorkCal6.AssociateLabelPadding = 0
        Me.qtxtWorkCal6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtWorkCal6.AssociateLabelText = Nothing
        Me.qtxtWorkCal6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtWorkCal6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtWorkCal6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtWorkCal6.ChangeBackColorOnFocus = True
        Me.qtxtWorkCal6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Integer
        Me.qtxtWorkCal6.Editable = True
        Me.qtxtWorkCal6.EnforceLowerCase = False
        Me.qtxtWorkCal6.EnforceNormalCase = False
        Me.qtxtWorkCal6.EnforceUpperCase = False
        Me.qtxtWorkCal6.HasAssociateLabel = False
        Me.qtxtWorkCal6.Location = New System.Drawing.Point(372, 303)
        Me.qtxtWorkCal6.MaxLength = 4
        Me.qtxtWorkCal6.MoneyPrecision = 2
        Me.qtxtWorkCal6.Name = "qtxtWorkCal6"
        Me.qtxtWorkCal6.Size = New System.Drawing.Size(38, 20)
        Me.qtxtWorkCal6.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtWorkCal6.StripTabsFromClipboardText = True
        Me.qtxtWorkCal6.TabIndex = 48
        '
        'qtxtWorkCal7
        '
        Me.qtxtWorkCal7.AllowNegativeNumbers = False
        Me.qtxtWorkCal7.AssociateLabel = Nothing
        Me.qtxtWorkCal7.AssociateLabelAutoSize = False
        Me.qtxtWorkCal7.AssociateLabelHighlightOnFocus = False
        Me.qtxtWorkCal7.AssociateLabelPadding = 0
        Me.qtxtWorkCal7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtWorkCal7.AssociateLabelText = Nothing
        Me.qtxtWorkCal7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtWorkCal7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtWorkCal7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtWorkCal7.ChangeBackColorOnFocus = True
        Me.qtxtWorkCal7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Integer
        Me.qtxtWorkCal7.Editable = True
        Me.qtxtWorkCal7.EnforceLowerCase = False
        Me.qtxtWorkCal7.EnforceNormalCase = False
        Me.qtxtWorkCal7.EnforceUpperCase = False
        Me.qtxtWorkCal7.HasAssociateLabel = False
        Me.qtxtWorkCal7.Location = New System.Drawing.Point(416, 303)
        Me.qtxtWorkCal7.MaxLength = 4
        Me.qtxtWorkCal7.MoneyPrecision = 2
        Me.qtxtWorkCal7.Name = "qtxtWorkCal7"
        Me.qtxtWorkCal7.Size = New System.Drawing.Size(38, 20)
        Me.qtxtWorkCal7.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtWorkCal7.StripTabsFromClipboardText = True
        Me.qtxtWorkCal7.TabIndex = 49
        '
        'qtxtWorkCal8
        '
        Me.qtxtWorkCal8.AllowNegativeNumbers = False
        Me.qtxtWorkCal8.AssociateLabel = Nothing
        Me.qtxtWorkCal8.AssociateLabelAutoSize = False
        Me.qtxtWorkCal8.AssociateLabelHighlightOnFocus = False
        Me.qtxtWorkCal8.AssociateLabelPadding = 0
        Me.qtxtWorkCal8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtWorkCal8.AssociateLabelText = Nothing
        Me.qtxtWorkCal8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtWorkCal8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtWorkCal8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtWorkCal8.ChangeBackColorOnFocus = True
        Me.qtxtWorkCal8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Integer
        Me.qtxtWorkCal8.Editable = True
        Me.qtxtWorkCal8.EnforceLowerCase = False
        Me.qtxtWorkCal8.EnforceNormalCase = False
        Me.qtxtWorkCal8.EnforceUpperCase = False
        Me.qtxtWorkCal8.HasAssociateLabel = False
        Me.qtxtWorkCal8.Location = New System.Drawing.Point(460, 303)
        Me.qtxtWorkCal8.MaxLength = 4
        Me.qtxtWorkCal8.MoneyPrecision = 2
        Me.qtxtWorkCal8.Name = "qtxtWorkCal8"
        Me.qtxtWorkCal8.Size = New System.Drawing.Size(38, 20)
        Me.qtxtWorkCal8.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtWorkCal8.StripTabsFromClipboardText = True
        Me.qtxtWorkCal8.TabIndex = 50
        '
        'qtxtWorkCal9
        '
        Me.qtxtWorkCal9.AllowNegativeNumbers = False
        Me.qtxtWorkCal9.AssociateLabel = Nothing
        Me.qtxtWorkCal9.AssociateLabelAutoSize = False
        Me.qtxtWorkCal9.AssociateLabelHighlightOnFocus = False
        Me.qtxtWorkCal9.AssociateLabelPadding = 0
        Me.qtxtWorkCal9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtWorkCal9.AssociateLabelText = Nothing
        Me.qtxtWorkCal9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtWorkCal9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtWorkCal9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtWorkCal9.ChangeBackColorOnFocus = True
        Me.qtxtWorkCal9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Integer
        Me.qtxtWorkCal9.Editable = True
        Me.qtxtWorkCal9.EnforceLowerCase = False
        Me.qtxtWorkCal9.EnforceNormalCase = False
        Me.qtxtWorkCal9.EnforceUpperCase = False
        Me.qtxtWorkCal9.HasAssociateLabel = False
        Me.qtxtWorkCal9.Location = New System.Drawing.Point(504, 302)
        Me.qtxtWorkCal9.MaxLength = 4
        Me.qtxtWorkCal9.MoneyPrecision = 2
        Me.qtxtWorkCal9.Name = "qtxtWorkCal9"
        Me.qtxtWorkCal9.Size = New System.Drawing.Size(38, 20)
        Me.qtxtWorkCal9.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtWorkCal9.StripTabsFromClipboardText = True
        Me.qtxtWorkCal9.TabIndex = 51
        '
        'qtxtWorkCal10
        '
        Me.qtxtWorkCal10.AllowNegativeNumbers = False
        Me.qtxtWorkCal10.AssociateLabel = Nothing
        Me.qtxtWorkCal10.AssociateLabelAutoSize = False
        Me.qtxtWorkCal10.AssociateLabelHighlightOnFocus = False
        Me.qtxtWorkCal10.AssociateLabelPadding = 0
        Me.qtxtWorkCal10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtWorkCal10.AssociateLabelText = Nothing
        Me.qtxtWorkCal10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtWorkCal10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtWorkCal10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtWorkCal10.ChangeBackColorOnFocus = True
        Me.qtxtWorkCal10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Integer
        Me.qtxtWorkCal10.Editable = True
        Me.qtxtWorkCal10.EnforceLowerCase = False
        Me.qtxtWorkCal10.EnforceNormalCase = False
        Me.qtxtWorkCal10.EnforceUpperCase = False
        Me.qtxtWorkCal10.HasAssociateLabel = False
        Me.qtxtWorkCal10.Location = New System.Drawing.Point(548, 303)
        Me.qtxtWorkCal10.MaxLength = 4
        Me.qtxtWorkCal10.MoneyPrecision = 2
        Me.qtxtWorkCal10.Name = "qtxtWorkCal10"
        Me.qtxtWorkCal10.Size = New System.Drawing.Size(38, 20)
        Me.qtxtWorkCal10.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtWorkCal10.StripTabsFromClipboardText = True
        Me.qtxtWorkCal10.TabIndex = 52
        '
        'qtxtPaySched5
        '
        Me.qtxtPaySched5.AllowNegativeNumbers = False
        Me.qtxtPaySched5.AssociateLabel = Nothing
        Me.qtxtPaySched5.AssociateLabelAutoSize = False
        Me.qtxtPaySched5.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched5.AssociateLabelPadding = 0
        Me.qtxtPaySched5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtPaySched5.AssociateLabelText = Nothing
        Me.qtxtPaySched5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched5.ChangeBackColorOnFocus = True
        Me.qtxtPaySched5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPaySched5.Editable = True
        Me.qtxtPaySched5.EnforceLowerCase = False
        Me.qtxtPaySched5.EnforceNormalCase = False
        Me.qtxtPaySched5.EnforceUpperCase = False
        Me.qtxtPaySched5.HasAssociateLabel = False
        Me.qtxtPaySched5.Location = New System.Drawing.Point(440, 338)
        Me.qtxtPaySched5.MaxLength = 6
        Me.qtxtPaySched5.MoneyPrecision = 2
        Me.qtxtPaySched5.Name = "qtxtPaySched5"
        Me.qtxtPaySched5.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched5.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPaySched5.StripTabsFromClipboardText = True
        Me.qtxtPaySched5.TabIndex = 57
        '
        'qtxtPaySched4
        '
        Me.qtxtPaySched4.AllowNegativeNumbers = False
        Me.qtxtPaySched4.AssociateLabel = Nothing
        Me.qtxtPaySched4.AssociateLabelAutoSize = False
        Me.qtxtPaySched4.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched4.AssociateLabelPadding = 0
        Me.qtxtPaySched4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtPaySched4.AssociateLabelText = Nothing
        Me.qtxtPaySched4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched4.ChangeBackColorOnFocus = True
        Me.qtxtPaySched4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPaySched4.Editable = True
        Me.qtxtPaySched4.EnforceLowerCase = False
        Me.qtxtPaySched4.EnforceNormalCase = False
        Me.qtxtPaySched4.EnforceUpperCase = False
        Me.qtxtPaySched4.HasAssociateLabel = False
        Me.qtxtPaySched4.Location = New System.Drawing.Point(368, 338)
        Me.qtxtPaySched4.MaxLength = 6
        Me.qtxtPaySched4.MoneyPrecision = 2
        Me.qtxtPaySched4.Name = "qtxtPaySched4"
        Me.qtxtPaySched4.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched4.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPaySched4.StripTabsFromClipboardText = True
        Me.qtxtPaySched4.TabIndex = 56
        '
        'qtxtPaySched3
        '
        Me.qtxtPaySched3.AcceptsReturn = True
        Me.qtxtPaySched3.AllowNegativeNumbers = False
        Me.qtxtPaySched3.AssociateLabel = Nothing
        Me.qtxtPaySched3.AssociateLabelAutoSize = False
        Me.qtxtPaySched3.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched3.AssociateLabelPadding = 0
        Me.qtxtPaySched3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtPaySched3.AssociateLabelText = Nothing
        Me.qtxtPaySched3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched3.ChangeBackColorOnFocus = True
        Me.qtxtPaySched3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPaySched3.Editable = True
        Me.qtxtPaySched3.EnforceLowerCase = False
        Me.qtxtPaySched3.EnforceNormalCase = False
        Me.qtxtPaySched3.EnforceUpperCase = False
        Me.qtxtPaySched3.HasAssociateLabel = False
        Me.qtxtPaySched3.Location = New System.Drawing.Point(296, 338)
        Me.qtxtPaySched3.MaxLength = 6
        Me.qtxtPaySched3.MoneyPrecision = 2
        Me.qtxtPaySched3.Name = "qtxtPaySched3"
        Me.qtxtPaySched3.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched3.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPaySched3.StripTabsFromClipboardText = True
        Me.qtxtPaySched3.TabIndex = 55
        '
        'qtxtPaySched2
        '
        Me.qtxtPaySched2.AllowNegativeNumbers = False
        Me.qtxtPaySched2.AssociateLabel = Nothing
        Me.qtxtPaySched2.AssociateLabelAutoSize = False
        Me.qtxtPaySched2.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched2.AssociateLabelPadding = 0
        Me.qtxtPaySched2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtPaySched2.AssociateLabelText = Nothing
        Me.qtxtPaySched2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched2.ChangeBackColorOnFocus = True
        Me.qtxtPaySched2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPaySched2.Editable = True
        Me.qtxtPaySched2.EnforceLowerCase = False
        Me.qtxtPaySched2.EnforceNormalCase = False
        Me.qtxtPaySched2.EnforceUpperCase = False
        Me.qtxtPaySched2.HasAssociateLabel = False
        Me.qtxtPaySched2.Location = New System.Drawing.Point(224, 338)
        Me.qtxtPaySched2.MaxLength = 6
        Me.qtxtPaySched2.MoneyPrecision = 2
        Me.qtxtPaySched2.Name = "qtxtPaySched2"
        Me.qtxtPaySched2.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched2.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPaySched2.StripTabsFromClipboardText = True
        Me.qtxtPaySched2.TabIndex = 54
        '
        'qtxtPaySched1
        '
        Me.qtxtPaySched1.AllowNegativeNumbers = False
        Me.qtxtPaySched1.AssociateLabel = Nothing
        Me.qtxtPaySched1.AssociateLabelAutoSize = False
        Me.qtxtPaySched1.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched1.AssociateLabelPadding = 0
        Me.qtxtPaySched1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtPaySched1.AssociateLabelText = Nothing
        Me.qtxtPaySched1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched1.ChangeBackColorOnFocus = True
        Me.qtxtPaySched1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPaySched1.Editable = True
        Me.qtxtPaySched1.EnforceLowerCase = False
        Me.qtxtPaySched1.EnforceNormalCase = False
        Me.qtxtPaySched1.EnforceUpperCase = False
        Me.qtxtPaySched1.HasAssociateLabel = False
        Me.qtxtPaySched1.Location = New System.Drawing.Point(152, 338)
        Me.qtxtPaySched1.MaxLength = 6
        Me.qtxtPaySched1.MoneyPrecision = 2
        Me.qtxtPaySched1.Name = "qtxtPaySched1"
        Me.qtxtPaySched1.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched1.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPaySched1.StripTabsFromClipboardText = True
        Me.qtxtPaySched1.TabIndex = 53
        '
        'qbttnPaySchedule
        '
        Me.qbttnPaySchedule.Location = New System.Drawing.Point(29, 334)
        Me.qbttnPaySchedule.Name = "qbttnPaySchedule"
        Me.qbttnPaySchedule.Size = New System.Drawing.Size(26, 26)
        Me.qbttnPaySchedule.TabIndex = 251
        Me.qbttnPaySchedule.UseVisualStyleBackColor = True
        '
        'TeltanorLabel15
        '
        Me.TeltanorLabel15.AutoSize = True
        Me.TeltanorLabel15.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel15.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel15.BorderWidth = 1.3!
        Me.TeltanorLabel15.Location = New System.Drawing.Point(72, 341)
        Me.TeltanorLabel15.Name = "TeltanorLabel15"
        Me.TeltanorLabel15.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel15.Size = New System.Drawing.Size(73, 13)
        Me.TeltanorLabel15.TabIndex = 250
        Me.TeltanorLabel15.Text = "Pay Schedule"
        Me.TeltanorLabel15.WillDrawBorder = True
        '
        'qtxtPaySched10
        '
        Me.qtxtPaySched10.AllowNegativeNumbers = False
        Me.qtxtPaySched10.AssociateLabel = Nothing
        Me.qtxtPaySched10.AssociateLabelAutoSize = False
        Me.qtxtPaySched10.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched10.AssociateLabelPadding = 0
        Me.qtxtPaySched10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtPaySched10.AssociateLabelText = Nothing
        Me.qtxtPaySched10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched10.ChangeBackColorOnFocus = True
        Me.qtxtPaySched10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPaySched10.Editable = True
        Me.qtxtPaySched10.EnforceLowerCase = False
        Me.qtxtPaySched10.EnforceNormalCase = False
        Me.qtxtPaySched10.EnforceUpperCase = False
        Me.qtxtPaySched10.HasAssociateLabel = False
        Me.qtxtPaySched10.Location = New System.Drawing.Point(440, 364)
        Me.qtxtPaySched10.MaxLength = 6
        Me.qtxtPaySched10.MoneyPrecision = 2
        Me.qtxtPaySched10.Name = "qtxtPaySched10"
        Me.qtxtPaySched10.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched10.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPaySched10.StripTabsFromClipboardText = True
        Me.qtxtPaySched10.TabIndex = 62
        '
        'qtxtPaySched9
        '
        Me.qtxtPaySched9.AllowNegativeNumbers = False
        Me.qtxtPaySched9.AssociateLabel = Nothing
        Me.qtxtPaySched9.AssociateLabelAutoSize = False
        Me.qtxtPaySched9.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched9.AssociateLabelPadding = 0
        Me.qtxtPaySched9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtPaySched9.AssociateLabelText = Nothing
        Me.qtxtPaySched9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched9.ChangeBackColorOnFocus = True
        Me.qtxtPaySched9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPaySched9.Editable = True
        Me.qtxtPaySched9.EnforceLowerCase = False
        Me.qtxtPaySched9.EnforceNormalCase = False
        Me.qtxtPaySched9.EnforceUpperCase = False
        Me.qtxtPaySched9.HasAssociateLabel = False
        Me.qtxtPaySched9.Location = New System.Drawing.Point(368, 364)
        Me.qtxtPaySched9.MaxLength = 6
        Me.qtxtPaySched9.MoneyPrecision = 2
        Me.qtxtPaySched9.Name = "qtxtPaySched9"
        Me.qtxtPaySched9.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched9.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPaySched9.StripTabsFromClipboardText = True
        Me.qtxtPaySched9.TabIndex = 61
        '
        'qtxtPaySched8
        '
        Me.qtxtPaySched8.AcceptsReturn = True
        Me.qtxtPaySched8.AllowNegativeNumbers = False
        Me.qtxtPaySched8.AssociateLabel = Nothing
        Me.qtxtPaySched8.AssociateLabelAutoSize = False
        Me.qtxtPaySched8.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched8.AssociateLabelPadding = 0
        Me.qtxtPaySched8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtPaySched8.AssociateLabelText = Nothing
        Me.qtxtPaySched8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched8.ChangeBackColorOnFocus = True
        Me.qtxtPaySched8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPaySched8.Editable = True
        Me.qtxtPaySched8.EnforceLowerCase = False
        Me.qtxtPaySched8.EnforceNormalCase = False
        Me.qtxtPaySched8.EnforceUpperCase = False
        Me.qtxtPaySched8.HasAssociateLabel = False
        Me.qtxtPaySched8.Location = New System.Drawing.Point(296, 364)
        Me.qtxtPaySched8.MaxLength = 6
        Me.qtxtPaySched8.MoneyPrecision = 2
        Me.qtxtPaySched8.Name = "qtxtPaySched8"
        Me.qtxtPaySched8.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched8.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPaySched8.StripTabsFromClipboardText = True
        Me.qtxtPaySched8.TabIndex = 60
        '
        'qtxtPaySched7
        '
        Me.qtxtPaySched7.AllowNegativeNumbers = False
        Me.qtxtPaySched7.AssociateLabel = Nothing
        Me.qtxtPaySched7.AssociateLabelAutoSize = False
        Me.qtxtPaySched7.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched7.AssociateLabelPadding = 0
        Me.qtxtPaySched7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtPaySched7.AssociateLabelText = Nothing
        Me.qtxtPaySched7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched7.ChangeBackColorOnFocus = True
        Me.qtxtPaySched7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPaySched7.Editable = True
        Me.qtxtPaySched7.EnforceLowerCase = False
        Me.qtxtPaySched7.EnforceNormalCase = False
        Me.qtxtPaySched7.EnforceUpperCase = False
        Me.qtxtPaySched7.HasAssociateLabel = False
        Me.qtxtPaySched7.Location = New System.Drawing.Point(224, 364)
        Me.qtxtPaySched7.MaxLength = 6
        Me.qtxtPaySched7.MoneyPrecision = 2
        Me.qtxtPaySched7.Name = "qtxtPaySched7"
        Me.qtxtPaySched7.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched7.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPaySched7.StripTabsFromClipboardText = True
        Me.qtxtPaySched7.TabIndex = 59
        '
        'qtxtPaySched6
        '
        Me.qtxtPaySched6.AllowNegativeNumbers = False
        Me.qtxtPaySched6.AssociateLabel = Nothing
        Me.qtxtPaySched6.AssociateLabelAutoSize = False
        Me.qtxtPaySched6.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched6.AssociateLabelPadding = 0
        Me.qtxtPaySched6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtPaySched6.AssociateLabelText = Nothing
        Me.qtxtPaySched6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched6.ChangeBackColorOnFocus = True
        Me.qtxtPaySched6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPaySched6.Editable = True
        Me.qtxtPaySched6.EnforceLowerCase = False
        Me.qtxtPaySched6.EnforceNormalCase = False
        Me.qtxtPaySched6.EnforceUpperCase = False
        Me.qtxtPaySched6.HasAssociateLabel = False
        Me.qtxtPaySched6.Location = New System.Drawing.Point(152, 364)
        Me.qtxtPaySched6.MaxLength = 6
        Me.qtxtPaySched6.MoneyPrecision = 2
        Me.qtxtPaySched6.Name = "qtxtPaySched6"
        Me.qtxtPaySched6.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched6.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPaySched6.StripTabsFromClipboardText = True
        Me.qtxtPaySched6.TabIndex = 58
        '
        'qtxtPaySched15
        '
        Me.qtxtPaySched15.AllowNegativeNumbers = False
        Me.qtxtPaySched15.AssociateLabel = Nothing
        Me.qtxtPaySched15.AssociateLabelAutoSize = False
        Me.qtxtPaySched15.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched15.AssociateLabelPadding = 0
        Me.qtxtPaySched15.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtPaySched15.AssociateLabelText = Nothing
        Me.qtxtPaySched15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched15.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched15.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched15.ChangeBackColorOnFocus = True
        Me.qtxtPaySched15.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPaySched15.Editable = True
        Me.qtxtPaySched15.EnforceLowerCase = False
        Me.qtxtPaySched15.EnforceNormalCase = False
        Me.qtxtPaySched15.EnforceUpperCase = False
        Me.qtxtPaySched15.HasAssociateLabel = False
        Me.qtxtPaySched15.Location = New System.Drawing.Point(440, 390)
        Me.qtxtPaySched15.MaxLength = 6
        Me.qtxtPaySched15.MoneyPrecision = 2
        Me.qtxtPaySched15.Name = "qtxtPaySched15"
        Me.qtxtPaySched15.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched15.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPaySched15.StripTabsFromClipboardText = True
        Me.qtxtPaySched15.TabIndex = 67
        '
        'qtxtPaySched14
        '
        Me.qtxtPaySched14.AllowNegativeNumbers = False
        Me.qtxtPaySched14.AssociateLabel = Nothing
        Me.qtxtPaySched14.AssociateLabelAutoSize = False
        Me.qtxtPaySched14.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched14.AssociateLabelPadding = 0
        Me.qtxtPaySched14.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtPaySched14.AssociateLabelText = Nothing
        Me.qtxtPaySched14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched14.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched14.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched14.ChangeBackColorOnFocus = True
        Me.qtxtPaySched14.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPaySched14.Editable = True
        Me.qtxtPaySched14.EnforceLowerCase = False
        Me.qtxtPaySched14.EnforceNormalCase = False
        Me.qtxtPaySched14.EnforceUpperCase = False
        Me.qtxtPaySched14.HasAssociateLabel = False
        Me.qtxtPaySched14.Location = New System.Drawing.Point(368, 390)
        Me.qtxtPaySched14.MaxLength = 6
        Me.qtxtPaySched14.MoneyPrecision = 2
        Me.qtxtPaySched14.Name = "qtxtPaySched14"
        Me.qtxtPaySched14.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched14.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPaySched14.StripTabsFromClipboardText = True
        Me.qtxtPaySched14.TabIndex = 66
        '
        'qtxtPaySched13
        '
        Me.qtxtPaySched13.AcceptsReturn = True
        Me.qtxtPaySched13.AllowNegativeNumbers = False
        Me.qtxtPaySched13.AssociateLabel = Nothing
        Me.qtxtPaySched13.AssociateLabelAutoSize = False
        Me.qtxtPaySched13.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched13.AssociateLabelPadding = 0
        Me.qtxtPaySched13.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtPaySched13.AssociateLabelText = Nothing
        Me.qtxtPaySched13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched13.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched13.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched13.ChangeBackColorOnFocus = True
        Me.qtxtPaySched13.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPaySched13.Editable = True
        Me.qtxtPaySched13.EnforceLowerCase = False
        Me.qtxtPaySched13.EnforceNormalCase = False
        Me.qtxtPaySched13.EnforceUpperCase = False
        Me.qtxtPaySched13.HasAssociateLabel = False
        Me.qtxtPaySched13.Location = New System.Drawing.Point(296, 390)
        Me.qtxtPaySched13.MaxLength = 6
        Me.qtxtPaySched13.MoneyPrecision = 2
        Me.qtxtPaySched13.Name = "qtxtPaySched13"
        Me.qtxtPaySched13.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched13.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPaySched13.StripTabsFromClipboardText = True
        Me.qtxtPaySched13.TabIndex = 65
        '
        'qtxtPaySched12
        '
        Me.qtxtPaySched12.AllowNegativeNumbers = False
        Me.qtxtPaySched12.AssociateLabel = Nothing
        Me.qtxtPaySched12.AssociateLabelAutoSize = False
        Me.qtxtPaySched12.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched12.AssociateLabelPadding = 0
        Me.qtxtPaySched12.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtPaySched12.AssociateLabelText = Nothing
        Me.qtxtPaySched12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched12.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched12.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched12.ChangeBackColorOnFocus = True
        Me.qtxtPaySched12.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPaySched12.Editable = True
        Me.qtxtPaySched12.EnforceLowerCase = False
        Me.qtxtPaySched12.EnforceNormalCase = False
        Me.qtxtPaySched12.EnforceUpperCase = False
        Me.qtxtPaySched12.HasAssociateLabel = False
        Me.qtxtPaySched12.Location = New System.Drawing.Point(224, 390)
        Me.qtxtPaySched12.MaxLength = 6
        Me.qtxtPaySched12.MoneyPrecision = 2
        Me.qtxtPaySched12.Name = "qtxtPaySched12"
        Me.qtxtPaySched12.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched12.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPaySched12.StripTabsFromClipboardText = True
        Me.qtxtPaySched12.TabIndex = 64
        '
        'qtxtPaySched11
        '
        Me.qtxtPaySched11.AllowNegativeNumbers = False
        Me.qtxtPaySched11.AssociateLabel = Nothing
        Me.qtxtPaySched11.AssociateLabelAutoSize = False
        Me.qtxtPaySched11.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched11.AssociateLabelPadding = 0
        Me.qtxtPaySched11.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtPaySched11.AssociateLabelText = Nothing
        Me.qtxtPaySched11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched11.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched11.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched11.ChangeBackColorOnFocus = True
        Me.qtxtPaySched11.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPaySched11.Editable = True
        Me.qtxtPaySched11.EnforceLowerCase = False
        Me.qtxtPaySched11.EnforceNormalCase = False
        Me.qtxtPaySched11.EnforceUpperCase = False
        Me.qtxtPaySched11.HasAssociateLabel = False
        Me.qtxtPaySched11.Location = New System.Drawing.Point(152, 390)
        Me.qtxtPaySched11.MaxLength = 6
        Me.qtxtPaySched11.MoneyPrecision = 2
        Me.qtxtPaySched11.Name = "qtxtPaySched11"
        Me.qtxtPaySched11.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched11.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPaySched11.StripTabsFromClipboardText = True
        Me.qtxtPaySched11.TabIndex = 63
        '
        'qtxtPaySched20
        '
        Me.qtxtPaySched20.AllowNegativeNumbers = False
        Me.qtxtPaySched20.AssociateLabel = Nothing
        Me.qtxtPaySched20.AssociateLabelAutoSize = False
        Me.qtxtPaySched20.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched20.AssociateLabelPadding = 0
        Me.qtxtPaySched20.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtPaySched20.AssociateLabelText = Nothing
        Me.qtxtPaySched20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched20.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched20.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched20.ChangeBackColorOnFocus = True
        Me.qtxtPaySched20.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPaySched20.Editable = True
        Me.qtxtPaySched20.EnforceLowerCase = False
        Me.qtxtPaySched20.EnforceNormalCase = False
        Me.qtxtPaySched20.EnforceUpperCase = False
        Me.qtxtPaySched20.HasAssociateLabel = False
        Me.qtxtPaySched20.Location = New System.Drawing.Point(440, 416)
        Me.qtxtPaySched20.MaxLength = 6
        Me.qtxtPaySched20.MoneyPrecision = 2
        Me.qtxtPaySched20.Name = "qtxtPaySched20"
        Me.qtxtPaySched20.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched20.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPaySched20.StripTabsFromClipboardText = True
        Me.qtxtPaySched20.TabIndex = 72
        '
        'qtxtPaySched19
        '
        Me.qtxtPaySched19.AllowNegativeNumbers = False
        Me.qtxtPaySched19.AssociateLabel = Nothing
        Me.qtxtPaySched19.AssociateLabelAutoSize = False
        Me.qtxtPaySched19.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched19.AssociateLabelPadding = 0
        Me.qtxtPaySched19.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtPaySched19.AssociateLabelText = Nothing
        Me.qtxtPaySched19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched19.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched19.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched19.ChangeBackColorOnFocus = True
        Me.qtxtPaySched19.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPaySched19.Editable = True
        Me.qtxtPaySched19.EnforceLowerCase = False
        Me.qtxtPaySched19.EnforceNormalCase = False
        Me.qtxtPaySched19.EnforceUpperCase = False
        Me.qtxtPaySched19.HasAssociateLabel = False
        Me.qtxtPaySched19.Location = New System.Drawing.Point(368, 416)
        Me.qtxtPaySched19.MaxLength = 6
        Me.qtxtPaySched19.MoneyPrecision = 2
        Me.qtxtPaySched19.Name = "qtxtPaySched19"
        Me.qtxtPaySched19.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched19.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPaySched19.StripTabsFromClipboardText = True
        Me.qtxtPaySched19.TabIndex = 71
        '
        'qtxtPaySched18
        '
        Me.qtxtPaySched18.AcceptsReturn = True
        Me.qtxtPaySched18.AllowNegativeNumbers = False
        Me.qtxtPaySched18.AssociateLabel = Nothing
        Me.qtxtPaySched18.AssociateLabelAutoSize = False
        Me.qtxtPaySched18.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched18.AssociateLabelPadding = 0
        Me.qtxtPaySched18.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtPaySched18.AssociateLabelText = Nothing
        Me.qtxtPaySched18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched18.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched18.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched18.ChangeBackColorOnFocus = True
        Me.qtxtPaySched18.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPaySched18.Editable = True
        Me.qtxtPaySched18.EnforceLowerCase = False
        Me.qtxtPaySched18.EnforceNormalCase = False
        Me.qtxtPaySched18.EnforceUpperCase = False
        Me.qtxtPaySched18.HasAssociateLabel = False
        Me.qtxtPaySched18.Location = New System.Drawing.Point(296, 416)
        Me.qtxtPaySched18.MaxLength = 6
        Me.qtxtPaySched18.MoneyPrecision = 2
        Me.qtxtPaySched18.Name = "qtxtPaySched18"
        Me.qtxtPaySched18.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched18.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPaySched18.StripTabsFromClipboardText = True
        Me.qtxtPaySched18.TabIndex = 70
        '
        'qtxtPaySched17
        '
        Me.qtxtPaySched17.AllowNegativeNumbers = False
        Me.qtxtPaySched17.AssociateLabel = Nothing
        Me.qtxtPaySched17.AssociateLabelAutoSize = False
        Me.qtxtPaySched17.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched17.AssociateLabelPadding = 0
        Me.qtxtPaySched17.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtPaySched17.AssociateLabelText = Nothing
        Me.qtxtPaySched17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched17.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched17.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched17.ChangeBackColorOnFocus = True
        Me.qtxtPaySched17.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPaySched17.Editable = True
        Me.qtxtPaySched17.EnforceLowerCase = False
        Me.qtxtPaySched17.EnforceNormalCase = False
        Me.qtxtPaySched17.EnforceUpperCase = False
        Me.qtxtPaySched17.HasAssociateLabel = False
        Me.qtxtPaySched17.Location = New System.Drawing.Point(224, 416)
        Me.qtxtPaySched17.MaxLength = 6
        Me.qtxtPaySched17.MoneyPrecision = 2
        Me.qtxtPaySched17.Name = "qtxtPaySched17"
        Me.qtxtPaySched17.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched17.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPaySched17.StripTabsFromClipboardText = True
        Me.qtxtPaySched17.TabIndex = 69
        '
        'qtxtPaySched16
        '
        Me.qtxtPaySched16.AllowNegativeNumbers = False
        Me.qtxtPaySched16.AssociateLabel = Nothing
        Me.qtxtPaySched16.AssociateLabelAutoSize = False
        Me.qtxtPaySched16.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched16.AssociateLabelPadding = 0
        Me.qtxtPaySched16.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtPaySched16.AssociateLabelText = Nothing
        Me.qtxtPaySched16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched16.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched16.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched16.ChangeBackColorOnFocus = True
        Me.qtxtPaySched16.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPaySched16.Editable = True
        Me.qtxtPaySched16.EnforceLowerCase = False
        Me.qtxtPaySched16.EnforceNormalCase = False
        Me.qtxtPaySched16.EnforceUpperCase = False
        Me.qtxtPaySched16.HasAssociateLabel = False
        Me.qtxtPaySched16.Location = New System.Drawing.Point(152, 416)
        Me.qtxtPaySched16.MaxLength = 6
        Me.qtxtPaySched16.MoneyPrecision = 2
        Me.qtxtPaySched16.Name = "qtxtPaySched16"
        Me.qtxtPaySched16.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched16.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPaySched16.StripTabsFromClipboardText = True
        Me.qtxtPaySched16.TabIndex = 68
        '
        'TeltanorLabel16
        '
        Me.TeltanorLabel16.AutoSize = True
        Me.TeltanorLabel16.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel16.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel16.BorderWidth = 1.3!
        Me.TeltanorLabel16.Location = New System.Drawing.Point(118, 445)
        Me.TeltanorLabel16.Name = "TeltanorLabel16"
        Me.TeltanorLabel16.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel16.Size = New System.Drawing.Size(32, 13)
        Me.TeltanorLabel16.TabIndex = 268
        Me.TeltanorLabel16.Text = "SSN:"
        Me.TeltanorLabel16.WillDrawBorder = True
        '
        'mskSSN1
        '
        Me.mskSSN1.Location = New System.Drawing.Point(152, 442)
        Me.mskSSN1.Mask = "000-00-0000"
        Me.mskSSN1.Name = "mskSSN1"
        Me.mskSSN1.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN1.TabIndex = 73
        Me.mskSSN1.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN2
        '
        Me.mskSSN2.Location = New System.Drawing.Point(232, 442)
        Me.mskSSN2.Mask = "000-00-0000"
        Me.mskSSN2.Name = "mskSSN2"
        Me.mskSSN2.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN2.TabIndex = 74
        Me.mskSSN2.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN3
        '
        Me.mskSSN3.Location = New System.Drawing.Point(312, 442)
        Me.mskSSN3.Mask = "000-00-0000"
        Me.mskSSN3.Name = "mskSSN3"
        Me.mskSSN3.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN3.TabIndex = 75
        Me.mskSSN3.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN4
        '
        Me.mskSSN4.Location = New System.Drawing.Point(392, 442)
        Me.mskSSN4.Mask = "000-00-0000"
        Me.mskSSN4.Name = "mskSSN4"
        Me.mskSSN4.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN4.TabIndex = 76
        Me.mskSSN4.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN5
        '
        Me.mskSSN5.Location = New System.Drawing.Point(472, 442)
        Me.mskSSN5.Mask = "000-00-0000"
        Me.mskSSN5.Name = "mskSSN5"
        Me.mskSSN5.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN5.TabIndex = 77
        Me.mskSSN5.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qlblSsnMaskExp
        '
        Me.qlblSsnMaskExp.AutoSize = True
        Me.qlblSsnMaskExp.BorderColor = System.Drawing.Color.Blue
        Me.qlblSsnMaskExp.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblSsnMaskExp.BorderWidth = 1.3!
        Me.qlblSsnMaskExp.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.qlblSsnMaskExp.Location = New System.Drawing.Point(273, 471)
        Me.qlblSsnMaskExp.Name = "qlblSsnMaskExp"
        Me.qlblSsnMaskExp.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblSsnMaskExp.Size = New System.Drawing.Size(176, 13)
        Me.qlblSsnMaskExp.TabIndex = 275
        Me.qlblSsnMaskExp.Text = "0 = none, 1-9 = mask, L/R = ExtRef"
        Me.qlblSsnMaskExp.WillDrawBorder = True
        '
        'qcmbBxSsnMask
        '
        Me.qcmbBxSsnMask.AssociateLabel = Nothing
        Me.qcmbBxSsnMask.AssociateLabelAutoSize = False
        Me.qcmbBxSsnMask.AssociateLabelHighlightOnFocus = False
        Me.qcmbBxSsnMask.AssociateLabelPadding = 0
        Me.qcmbBxSsnMask.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qcmbBxSsnMask.AssociateLabelText = Nothing
        Me.qcmbBxSsnMask.BackColor = System.Drawing.Color.White
        Me.qcmbBxSsnMask.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBxSsnMask.Editable = True
        Me.qcmbBxSsnMask.FormattingEnabled = True
        Me.qcmbBxSsnMask.GrowOnGotFocus = False
        Me.qcmbBxSsnMask.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbBxSsnMask.HasAssociateLabel = False
        Me.qcmbBxSsnMask.IsMasterFile = False
        Me.qcmbBxSsnMask.Items.AddRange(New Object() {"Select One ...", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "L", "R"})
        Me.qcmbBxSsnMask.Location = New System.Drawing.Point(152, 468)
        Me.qcmbBxSsnMask.Name = "qcmbBxSsnMask"
        Me.qcmbBxSsnMask.Size = New System.Drawing.Size(115, 21)
        Me.qcmbBxSsnMask.TabIndex = 78
        '
        'qlblSsnMask
        '
        Me.qlblSsnMask.AutoSize = True
        Me.qlblSsnMask.BorderColor = System.Drawing.Color.Blue
        Me.qlblSsnMask.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblSsnMask.BorderWidth = 1.3!
        Me.qlblSsnMask.Location = New System.Drawing.Point(73, 471)
        Me.qlblSsnMask.Name = "qlblSsnMask"
        Me.qlblSsnMask.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblSsnMask.Size = New System.Drawing.Size(72, 13)
        Me.qlblSsnMask.TabIndex = 273
        Me.qlblSsnMask.Text = "SSN Masking"
        Me.qlblSsnMask.WillDrawBorder = True
        '
        'TeltanorLabel17
        '
        Me.TeltanorLabel17.AutoSize = True
        Me.TeltanorLabel17.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel17.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel17.BorderWidth = 1.3!
        Me.TeltanorLabel17.Location = New System.Drawing.Point(306, 186)
        Me.TeltanorLabel17.Name = "TeltanorLabel17"
        Me.TeltanorLabel17.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel17.Size = New System.Drawing.Size(122, 13)
        Me.TeltanorLabel17.TabIndex = 277
        Me.TeltanorLabel17.Text = "Generate New Contract:"
        Me.TeltanorLabel17.WillDrawBorder = True
        '
        'qcmbNewContract
        '
        Me.qcmbNewContract.AssociateLabel = Nothing
        Me.qcmbNewContract.AssociateLabelAutoSize = False
        Me.qcmbNewContract.AssociateLabelHighlightOnFocus = False
        Me.qcmbNewContract.AssociateLabelPadding = 0
        Me.qcmbNewContract.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qcmbNewContract.AssociateLabelText = Nothing
        Me.qcmbNewContract.BackColor = System.Drawing.Color.White
        Me.qcmbNewContract.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbNewContract.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbNewContract.Editable = True
        Me.qcmbNewContract.FormattingEnabled = True
        Me.qcmbNewContract.GrowOnGotFocus = False
        Me.qcmbNewContract.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbNewContract.HasAssociateLabel = False
        Me.qcmbNewContract.IsMasterFile = False
        Me.qcmbNewContract.Location = New System.Drawing.Point(434, 183)
        Me.qcmbNewContract.Name = "qcmbNewContract"
        Me.qcmbNewContract.Size = New System.Drawing.Size(142, 21)
        Me.qcmbNewContract.TabIndex = 12
        '
        'qdtpEffective
        '
        Me.qdtpEffective.AssociateLabel = Nothing
        Me.qdtpEffective.AssociateLabelAutoSize = False
        Me.qdtpEffective.AssociateLabelHighlightOnFocus = False
        Me.qdtpEffective.AssociateLabelPadding = 0
        Me.qdtpEffective.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qdtpEffective.AssociateLabelText = Nothing
        Me.qdtpEffective.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdtpEffective.ChangeBackColorOnFocus = True
        Me.qdtpEffective.CustomFormat = "MM/dd/yyyy"
        Me.qdtpEffective.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.CurrentDate
        Me.qdtpEffective.DateOnScreen = New Date(2007, 6, 11, 0, 0, 0, 0)
        Me.qdtpEffective.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.CustomFormat
        Me.qdtpEffective.Editable = True
        Me.qdtpEffective.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdtpEffective.HasAssociateLabel = False
        Me.qdtpEffective.Location = New System.Drawing.Point(152, 52)
        Me.qdtpEffective.Name = "qdtpEffective"
        Me.qdtpEffective.Size = New System.Drawing.Size(105, 20)
        Me.qdtpEffective.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.StandAlone
        Me.qdtpEffective.TabIndex = 3
        Me.qdtpEffective.TabStop = False
        Me.qdtpEffective.Value = New Date(2007, 6, 11, 0, 0, 0, 0)
        '
        'qchkBackAddress
        '
        Me.qchkBackAddress.AutoSize = True
        Me.qchkBackAddress.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkBackAddress.Location = New System.Drawing.Point(28, 160)
        Me.qchkBackAddress.Name = "qchkBackAddress"
        Me.qchkBackAddress.Size = New System.Drawing.Size(134, 17)
        Me.qchkBackAddress.TabIndex = 11
        Me.qchkBackAddress.Text = "Print Address on Back:"
        Me.qchkBackAddress.UseVisualStyleBackColor = True
        '
        'ucPCN300EG
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qchkBackAddress)
        Me.Controls.Add(Me.qdtpEffective)
        Me.Controls.Add(Me.TeltanorLabel17)
        Me.Controls.Add(Me.qcmbNewContract)
        Me.Controls.Add(Me.qlblSsnMaskExp)
        Me.Controls.Add(Me.qcmbBxSsnMask)
        Me.Controls.Add(Me.qlblSsnMask)
        Me.Controls.Add(Me.mskSSN5)
        Me.Controls.Add(Me.mskSSN4)
        Me.Controls.Add(Me.mskSSN3)
        Me.Controls.Add(Me.mskSSN2)
        Me.Controls.Add(Me.mskSSN1)
        Me.Controls.Add(Me.qtxtPaySched20)
        Me.Controls.Add(Me.TeltanorLabel16)
        Me.Controls.Add(Me.qtxtPaySched19)
        Me.Controls.Add(Me.qtxtPaySched18)
        Me.Controls.Add(Me.qtxtPaySched17)
        Me.Controls.Add(Me.qtxtPaySched16)
        Me.Controls.Add(Me.qtxtPaySched15)
        Me.Controls.Add(Me.qtxtPaySched14)
        Me.Controls.Add(Me.qtxtPaySched13)
        Me.Controls.Add(Me.qtxtPaySched12)
        Me.Controls.Add(Me.qtxtPaySched11)
        Me.Controls.Add(Me.qtxtPaySched10)
        Me.Controls.Add(Me.qtxtPaySched9)
        Me.Controls.Add(Me.qtxtPaySched8)
        Me.Controls.Add(Me.qtxtPaySched7)
        Me.Controls.Add(Me.qtxtPaySched6)
        Me.Controls.Add(Me.qtxtPaySched5)
        Me.Controls.Add(Me.qtxtPaySched4)
        Me.Controls.Add(Me.qtxtPaySched3)
        Me.Controls.Add(Me.qtxtPaySched2)
        Me.Controls.Add(Me.qtxtPaySched1)
        Me.Controls.Add(Me.qbttnPaySchedule)
        Me.Controls.Add(Me.TeltanorLabel15)
        Me.Controls.Add(Me.qtxtWorkCal10)
        Me.Controls.Add(Me.qtxtWorkCal9)
        Me.Controls.Add(Me.qtxtWorkCal8)
        Me.Controls.Add(Me.qtxtWorkCal7)
        Me.Controls.Add(Me.qtxtWorkCal6)
        Me.Controls.Add(Me.qtxtWorkCal5)
        Me.Controls.Add(Me.qtxtWorkCal4)
        Me.Controls.Add(Me.qtxtWorkCal3)
        Me.Controls.Add(Me.qtxtWorkCal2)
        Me.Controls.Add(Me.qtxtWorkCal1)
        Me.Controls.Add(Me.qtxtSalSched10)
        Me.Controls.Add(Me.TeltanorLabel14)
        Me.Controls.Add(Me.qbttnWorkCal)
        Me.Controls.Add(Me.qtxtSalSched9)
        Me.Controls.Add(Me.qtxtSalSched8)
        Me.Controls.Add(Me.qtxtSalSched7)
        Me.Controls.Add(Me.qtxtSalSched6)
        Me.Controls.Add(Me.qtxtSalSched5)
        Me.Controls.Add(Me.TeltanorLabel13)
        Me.Controls.Add(Me.qtxtSalSched4)
        Me.Controls.Add(Me.qtxtSalSched3)
        Me.Controls.Add(Me.qtxtSalSched2)
        Me.Controls.Add(Me.qtxtSalSched1)
        Me.Controls.Add(Me.qtxtPayCode10)
        Me.Controls.Add(Me.qtxtPayCode9)
        Me.Controls.Add(Me.qbttnSalarySchedule)
        Me.Controls.Add(Me.qtxtPayCode8)
        Me.Controls.Add(Me.qtxtPayCode7)
        Me.Controls.Add(Me.qtxtPayCode6)
        Me.Controls.Add(Me.qtxtPayCode5)
        Me.Controls.Add(Me.TeltanorLabel12)
        Me.Controls.Add(Me.qtxtPayCode4)
        Me.Controls.Add(Me.qtxtPayCode3)
        Me.Controls.Add(Me.qtxtPayCode2)
        Me.Controls.Add(Me.qtxtPayCode1)
        Me.Controls.Add(Me.qtxtContractType10)
        Me.Controls.Add(Me.qbttnPayCode)
        Me.Controls.Add(Me.qtxtContractType9)
        Me.Controls.Add(Me.qtxtContractType8)
        Me.Controls.Add(Me.qtxtContractType7)
        Me.Controls.Add(Me.qtxtContractType6)
        Me.Controls.Add(Me.qtxtContractType5)
        Me.Controls.Add(Me.qtxtContractType4)
        Me.Controls.Add(Me.qtxtContractType3)
        Me.Controls.Add(Me.qtxtContractType2)
        Me.Controls.Add(Me.qtxtContractType1)
        Me.Controls.Add(Me.qtxtPayrollNumber)
        Me.Controls.Add(Me.qbttnContractType)
        Me.Controls.Add(Me.TeltanorLabel11)
        Me.Controls.Add(Me.TeltanorLabel10)
        Me.Controls.Add(Me.TeltanorLabel9)
        Me.Controls.Add(Me.qcmbPrinter)
        Me.Controls.Add(Me.TeltanorLabel8)
        Me.Controls.Add(Me.qcmbAddressing)
        Me.Controls.Add(Me.TeltanorLabel7)
        Me.Controls.Add(Me.qcmbSortOption)
        Me.Controls.Add(Me.TeltanorLabel6)
        Me.Controls.Add(Me.qcmbPayInterface)
        Me.Controls.Add(Me.TeltanorLabel5)
        Me.Controls.Add(Me.qcmbSelectionOption)
        Me.Controls.Add(Me.TeltanorLabel4)
        Me.Controls.Add(Me.qcmbPayEvents)
        Me.Controls.Add(Me.TeltanorLabel3)
        Me.Controls.Add(Me.qcmbFormat)
        Me.Controls.Add(Me.TeltanorLabel2)
        Me.Controls.Add(Me.TeltanorLabel30)
        Me.Controls.Add(Me.qcmbRequest)
        Me.Controls.Add(Me.qtxtYear)
        Me.Controls.Add(Me.TeltanorLabel1)
        Me.Controls.Add(Me.TeltanorLabel21)
        Me.Controls.Add(Me.mskFirstSSN)
        Me.Name = "ucPCN300EG"
        Me.Size = New System.Drawing.Size(615, 539)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
