Partial Class UcSEN100
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.CboIncludeTerm = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qlblRepTitle3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TxtReportTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel34 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.CboSortBy = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TxtJobCode1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TxtJobCode11 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TxtJobCode12 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TxtJobCode13 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TxtJobCode14 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TxtJobCode15 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TxtJobCode25 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TxtJobCode24 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TxtJobCode23 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TxtJobCode22 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TxtJobCode21 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TxtJobCode2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TxtJobCode35 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TxtJobCode34 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TxtJobCode33 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TxtJobCode32 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TxtJobCode31 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TxtJobCode3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TxtJobCode45 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TxtJobCode44 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TxtJobCode43 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TxtJobCode42 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TxtJobCode41 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TxtJobCode4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TxtJobCode55 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TxtJobCode54 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TxtJobCode53 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TxtJobCode52 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TxtJobCode51 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TxtJobCode5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel4 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TxtBU1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TxtBU2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TxtBU3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TxtBU4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TxtBU5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TxtBU6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TxtBU7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TxtBU8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TxtBU9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TxtBU10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TxtEmpType10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TxtEmpType9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TxtEmpType8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TxtEmpType7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TxtEmpType6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TxtEmpType5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TxtEmpType4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TxtEmpType3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TxtEmpType2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TxtEmpType1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel5 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TxtRC10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TxtRC9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TxtRC8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TxtRC7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TxtRC6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TxtRC5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TxtRC4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TxtRC3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TxtRC2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TxtRC1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel6 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.DtpExtDateFrom = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.qlblPayDate = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.DtpExtDateTo = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.TeltanorLabel7 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel8 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.DtpRptDateTo = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.TeltanorLabel9 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.DtpRptDateFrom = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.TxtDaysCont = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.CboReportType = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel10 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.CboPrint = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel11 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TxtSSNMask = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel12 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.BtnBargUnit = New System.Windows.Forms.Button()
        Me.BtnEmpType = New System.Windows.Forms.Button()
        Me.BtnReportCode = New System.Windows.Forms.Button()
        Me.BtnJC1 = New System.Windows.Forms.Button()
        Me.BtnJC2 = New System.Windows.Forms.Button()
        Me.BtnJC3 = New System.Windows.Forms.Button()
        Me.BtnJC4 = New System.Windows.Forms.Button()
        Me.BtnJC5 = New System.Windows.Forms.Button()
        Me.BtnJC10 = New System.Windows.Forms.Button()
        Me.BtnJC9 = New System.Windows.Forms.Button()
        Me.BtnJC8 = New System.Windows.Forms.Button()
        Me.BtnJC7 = New System.Windows.Forms.Button()
        Me.BtnJC6 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.AutoSize = True
        Me.TeltanorLabel3.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel3.BorderWidth = 1.3!
        Me.TeltanorLabel3.Location = New System.Drawing.Point(160, 399)
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.Size = New System.Drawing.Size(155, 13)
        Me.TeltanorLabel3.TabIndex = 232
        Me.TeltanorLabel3.Text = "Include Terminated Employees:"
        Me.TeltanorLabel3.WillDrawBorder = True
        '
        'CboIncludeTerm
        '
        Me.CboIncludeTerm.AssociateLabel = Nothing
        Me.CboIncludeTerm.AssociateLabelAutoSize = False
        Me.CboIncludeTerm.AssociateLabelHighlightOnFocus = False
        Me.CboIncludeTerm.AssociateLabelPadding = 0
        Me.CboIncludeTerm.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.CboIncludeTerm.AssociateLabelText = Nothing
        Me.CboIncludeTerm.BackColor = System.Drawing.Color.White
        Me.CboIncludeTerm.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.CboIncludeTerm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboIncludeTerm.Editable = True
        Me.CboIncludeTerm.FormattingEnabled = True
        Me.CboIncludeTerm.GrowOnGotFocus = False
        Me.CboIncludeTerm.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrow
        Me.CboIncludeTerm.HasAssociateLabel = False
        Me.CboIncludeTerm.IsMasterFile = False
        Me.CboIncludeTerm.Location = New System.Drawing.Point(321, 396)
        Me.CboIncludeTerm.Name = "CboIncludeTerm"
        Me.CboIncludeTerm.Size = New System.Drawing.Size(55, 21)
        Me.CboIncludeTerm.TabIndex = 67
        '
        'qlblRepTitle3
        '
        Me.qlblRepTitle3.AutoSize = True
        Me.qlblRepTitle3.BorderColor = System.Drawing.Color.Blue
        Me.qlblRepTitle3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblRepTitle3.BorderWidth = 1.3!
        Me.qlblRepTitle3.Location = New System.Drawing.Point(126, 24)
        Me.qlblRepTitle3.Name = "qlblRepTitle3"
        Me.qlblRepTitle3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblRepTitle3.Size = New System.Drawing.Size(65, 13)
        Me.qlblRepTitle3.TabIndex = 230
        Me.qlblRepTitle3.Text = "Report Title:"
        Me.qlblRepTitle3.WillDrawBorder = True
        '
        'TxtReportTitle
        '
        Me.TxtReportTitle.AllowNegativeNumbers = False
        Me.TxtReportTitle.AssociateLabel = Nothing
        Me.TxtReportTitle.AssociateLabelAutoSize = False
        Me.TxtReportTitle.AssociateLabelHighlightOnFocus = False
        Me.TxtReportTitle.AssociateLabelPadding = 0
        Me.TxtReportTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtReportTitle.AssociateLabelText = Nothing
        Me.TxtReportTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtReportTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtReportTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtReportTitle.ChangeBackColorOnFocus = True
        Me.TxtReportTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Any
        Me.TxtReportTitle.Editable = True
        Me.TxtReportTitle.EnforceLowerCase = False
        Me.TxtReportTitle.EnforceNormalCase = False
        Me.TxtReportTitle.EnforceUpperCase = False
        Me.TxtReportTitle.HasAssociateLabel = False
        Me.TxtReportTitle.Location = New System.Drawing.Point(194, 21)
        Me.TxtReportTitle.MaxLength = 30
        Me.TxtReportTitle.MoneyPrecision = 2
        Me.TxtReportTitle.Name = "TxtReportTitle"
        Me.TxtReportTitle.Size = New System.Drawing.Size(359, 20)
        Me.TxtReportTitle.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtReportTitle.StripTabsFromClipboardText = True
        Me.TxtReportTitle.TabIndex = 0
        '
        'TeltanorLabel34
        '
        Me.TeltanorLabel34.AutoSize = True
        Me.TeltanorLabel34.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel34.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel34.BorderWidth = 1.3!
        Me.TeltanorLabel34.Location = New System.Drawing.Point(155, 372)
        Me.TeltanorLabel34.Name = "TeltanorLabel34"
        Me.TeltanorLabel34.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel34.Size = New System.Drawing.Size(160, 13)
        Me.TeltanorLabel34.TabIndex = 231
        Me.TeltanorLabel34.Text = "Sort by Start Date or Total Days:"
        Me.TeltanorLabel34.WillDrawBorder = True
        '
        'CboSortBy
        '
        Me.CboSortBy.AssociateLabel = Nothing
        Me.CboSortBy.AssociateLabelAutoSize = False
        Me.CboSortBy.AssociateLabelHighlightOnFocus = False
        Me.CboSortBy.AssociateLabelPadding = 0
        Me.CboSortBy.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.CboSortBy.AssociateLabelText = Nothing
        Me.CboSortBy.BackColor = System.Drawing.Color.White
        Me.CboSortBy.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.CboSortBy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboSortBy.Editable = True
        Me.CboSortBy.FormattingEnabled = True
        Me.CboSortBy.GrowOnGotFocus = False
        Me.CboSortBy.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrow
        Me.CboSortBy.HasAssociateLabel = False
        Me.CboSortBy.IsMasterFile = False
        Me.CboSortBy.Location = New System.Drawing.Point(321, 369)
        Me.CboSortBy.Name = "CboSortBy"
        Me.CboSortBy.Size = New System.Drawing.Size(123, 21)
        Me.CboSortBy.TabIndex = 66
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(96, 60)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(60, 13)
        Me.TeltanorLabel1.TabIndex = 236
        Me.TeltanorLabel1.Text = "Job Codes:"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'TxtJobCode1
        '
        Me.TxtJobCode1.AllowNegativeNumbers = False
        Me.TxtJobCode1.AssociateLabel = Nothing
        Me.TxtJobCode1.AssociateLabelAutoSize = False
        Me.TxtJobCode1.AssociateLabelHighlightOnFocus = False
        Me.TxtJobCode1.AssociateLabelPadding = 0
        Me.TxtJobCode1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtJobCode1.AssociateLabelText = Nothing
        Me.TxtJobCode1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtJobCode1.ChangeBackColorOnFocus = True
        Me.TxtJobCode1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumericOnly
        Me.TxtJobCode1.Editable = True
        Me.TxtJobCode1.EnforceLowerCase = False
        Me.TxtJobCode1.EnforceNormalCase = False
        Me.TxtJobCode1.EnforceUpperCase = False
        Me.TxtJobCode1.HasAssociateLabel = False
        Me.TxtJobCode1.Location = New System.Drawing.Point(194, 57)
        Me.TxtJobCode1.MaxLength = 6
        Me.TxtJobCode1.MoneyPrecision = 2
        Me.TxtJobCode1.Name = "TxtJobCode1"
        Me.TxtJobCode1.Size = New System.Drawing.Size(50, 20)
        Me.TxtJobCode1.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtJobCode1.StripTabsFromClipboardText = True
        Me.TxtJobCode1.TabIndex = 1
        '
        'TxtJobCode11
        '
        Me.TxtJobCode11.AllowNegativeNumbers = False
        Me.TxtJobCode11.AssociateLabel = Nothing
        Me.TxtJobCode11.AssociateLabelAutoSize = False
        Me.TxtJobCode11.AssociateLabelHighlightOnFocus = False
        Me.TxtJobCode11.AssociateLabelPadding = 0
        Me.TxtJobCode11.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtJobCode11.AssociateLabelText = Nothing
        Me.TxtJobCode11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode11.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode11.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtJobCode11.ChangeBackColorOnFocus = True
        Me.TxtJobCode11.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumericOnly
        Me.TxtJobCode11.Editable = True
        Me.TxtJobCode11.EnforceLowerCase = False
        Me.TxtJobCode11.EnforceNormalCase = False
        Me.TxtJobCode11.EnforceUpperCase = False
        Me.TxtJobCode11.HasAssociateLabel = False
        Me.TxtJobCode11.Location = New System.Drawing.Point(282, 57)
        Me.TxtJobCode11.MaxLength = 6
        Me.TxtJobCode11.MoneyPrecision = 2
        Me.TxtJobCode11.Name = "TxtJobCode11"
        Me.TxtJobCode11.Size = New System.Drawing.Size(50, 20)
        Me.TxtJobCode11.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtJobCode11.StripTabsFromClipboardText = True
        Me.TxtJobCode11.TabIndex = 2
        '
        'TxtJobCode12
        '
        Me.TxtJobCode12.AllowNegativeNumbers = False
        Me.TxtJobCode12.AssociateLabel = Nothing
        Me.TxtJobCode12.AssociateLabelAutoSize = False
        Me.TxtJobCode12.AssociateLabelHighlightOnFocus = False
        Me.TxtJobCode12.AssociateLabelPadding = 0
        Me.TxtJobCode12.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtJobCode12.AssociateLabelText = Nothing
        Me.TxtJobCode12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode12.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode12.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtJobCode12.ChangeBackColorOnFocus = True
        Me.TxtJobCode12.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumericOnly
        Me.TxtJobCode12.Editable = True
        Me.TxtJobCode12.EnforceLowerCase = False
        Me.TxtJobCode12.EnforceNormalCase = False
        Me.TxtJobCode12.EnforceUpperCase = False
        Me.TxtJobCode12.HasAssociateLabel = False
        Me.TxtJobCode12.Location = New System.Drawing.Point(338, 57)
        Me.TxtJobCode12.MaxLength = 6
        Me.TxtJobCode12.MoneyPrecision = 2
        Me.TxtJobCode12.Name = "TxtJobCode12"
        Me.TxtJobCode12.Size = New System.Drawing.Size(50, 20)
        Me.TxtJobCode12.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtJobCode12.StripTabsFromClipboardText = True
        Me.TxtJobCode12.TabIndex = 3
        '
        'TxtJobCode13
        '
        Me.TxtJobCode13.AllowNegativeNumbers = False
        Me.TxtJobCode13.AssociateLabel = Nothing
        Me.TxtJobCode13.AssociateLabelAutoSize = False
        Me.TxtJobCode13.AssociateLabelHighlightOnFocus = False
        Me.TxtJobCode13.AssociateLabelPadding = 0
        Me.TxtJobCode13.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtJobCode13.AssociateLabelText = Nothing
        Me.TxtJobCode13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode13.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode13.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtJobCode13.ChangeBackColorOnFocus = True
        Me.TxtJobCode13.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumericOnly
        Me.TxtJobCode13.Editable = True
        Me.TxtJobCode13.EnforceLowerCase = False
        Me.TxtJobCode13.EnforceNormalCase = False
        Me.TxtJobCode13.EnforceUpperCase = False
        Me.TxtJobCode13.HasAssociateLabel = False
        Me.TxtJobCode13.Location = New System.Drawing.Point(394, 57)
        Me.TxtJobCode13.MaxLength = 6
        Me.TxtJobCode13.MoneyPrecision = 2
        Me.TxtJobCode13.Name = "TxtJobCode13"
        Me.TxtJobCode13.Size = New System.Drawing.Size(50, 20)
        Me.TxtJobCode13.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtJobCode13.StripTabsFromClipboardText = True
        Me.TxtJobCode13.TabIndex = 4
        '
        'TxtJobCode14
        '
        Me.TxtJobCode14.AllowNegativeNumbers = False
        Me.TxtJobCode14.AssociateLabel = Nothing
        Me.TxtJobCode14.AssociateLabelAutoSize = False
        Me.TxtJobCode14.AssociateLabelHighlightOnFocus = False
        Me.TxtJobCode14.AssociateLabelPadding = 0
        Me.TxtJobCode14.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtJobCode14.AssociateLabelText = Nothing
        Me.TxtJobCode14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode14.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode14.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtJobCode14.ChangeBackColorOnFocus = True
        Me.TxtJobCode14.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumericOnly
        Me.TxtJobCode14.Editable = True
        Me.TxtJobCode14.EnforceLowerCase = False
        Me.TxtJobCode14.EnforceNormalCase = False
        Me.TxtJobCode14.EnforceUpperCase = False
        Me.TxtJobCode14.HasAssociateLabel = False
        Me.TxtJobCode14.Location = New System.Drawing.Point(450, 57)
        Me.TxtJobCode14.MaxLength = 6
        Me.TxtJobCode14.MoneyPrecision = 2
        Me.TxtJobCode14.Name = "TxtJobCode14"
        Me.TxtJobCode14.Size = New System.Drawing.Size(50, 20)
        Me.TxtJobCode14.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtJobCode14.StripTabsFromClipboardText = True
        Me.TxtJobCode14.TabIndex = 5
        '
        'TxtJobCode15
        '
        Me.TxtJobCode15.AllowNegativeNumbers = False
        Me.TxtJobCode15.AssociateLabel = Nothing
        Me.TxtJobCode15.AssociateLabelAutoSize = False
        Me.TxtJobCode15.AssociateLabelHighlightOnFocus = False
        Me.TxtJobCode15.AssociateLabelPadding = 0
        Me.TxtJobCode15.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtJobCode15.AssociateLabelText = Nothing
        Me.TxtJobCode15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode15.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode15.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtJobCode15.ChangeBackColorOnFocus = True
        Me.TxtJobCode15.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumericOnly
        Me.TxtJobCode15.Editable = True
        Me.TxtJobCode15.EnforceLowerCase = False
        Me.TxtJobCode15.EnforceNormalCase = False
        Me.TxtJobCode15.EnforceUpperCase = False
        Me.TxtJobCode15.HasAssociateLabel = False
        Me.TxtJobCode15.Location = New System.Drawing.Point(506, 57)
        Me.TxtJobCode15.MaxLength = 6
        Me.TxtJobCode15.MoneyPrecision = 2
        Me.TxtJobCode15.Name = "TxtJobCode15"
        Me.TxtJobCode15.Size = New System.Drawing.Size(50, 20)
        Me.TxtJobCode15.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtJobCode15.StripTabsFromClipboardText = True
        Me.TxtJobCode15.TabIndex = 6
        '
        'TxtJobCode25
        '
        Me.TxtJobCode25.AllowNegativeNumbers = False
        Me.TxtJobCode25.AssociateLabel = Nothing
        Me.TxtJobCode25.AssociateLabelAutoSize = False
        Me.TxtJobCode25.AssociateLabelHighlightOnFocus = False
        Me.TxtJobCode25.AssociateLabelPadding = 0
        Me.TxtJobCode25.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtJobCode25.AssociateLabelText = Nothing
        Me.TxtJobCode25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode25.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode25.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtJobCode25.ChangeBackColorOnFocus = True
        Me.TxtJobCode25.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumericOnly
        Me.TxtJobCode25.Editable = True
        Me.TxtJobCode25.EnforceLowerCase = False
        Me.TxtJobCode25.EnforceNormalCase = False
        Me.TxtJobCode25.EnforceUpperCase = False
        Me.TxtJobCode25.HasAssociateLabel = False
        Me.TxtJobCode25.Location = New System.Drawing.Point(506, 83)
        Me.TxtJobCode25.MaxLength = 6
        Me.TxtJobCode25.MoneyPrecision = 2
        Me.TxtJobCode25.Name = "TxtJobCode25"
        Me.TxtJobCode25.Size = New System.Drawing.Size(50, 20)
        Me.TxtJobCode25.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtJobCode25.StripTabsFromClipboardText = True
        Me.TxtJobCode25.TabIndex = 12
        '
        'TxtJobCode24
        '
        Me.TxtJobCode24.AllowNegativeNumbers = False
        Me.TxtJobCode24.AssociateLabel = Nothing
        Me.TxtJobCode24.AssociateLabelAutoSize = False
        Me.TxtJobCode24.AssociateLabelHighlightOnFocus = False
        Me.TxtJobCode24.AssociateLabelPadding = 0
        Me.TxtJobCode24.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtJobCode24.AssociateLabelText = Nothing
        Me.TxtJobCode24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode24.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode24.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtJobCode24.ChangeBackColorOnFocus = True
        Me.TxtJobCode24.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumericOnly
        Me.TxtJobCode24.Editable = True
        Me.TxtJobCode24.EnforceLowerCase = False
        Me.TxtJobCode24.EnforceNormalCase = False
        Me.TxtJobCode24.EnforceUpperCase = False
        Me.TxtJobCode24.HasAssociateLabel = False
        Me.TxtJobCode24.Location = New System.Drawing.Point(450, 83)
        Me.TxtJobCode24.MaxLength = 6
        Me.TxtJobCode24.MoneyPrecision = 2
        Me.TxtJobCode24.Name = "TxtJobCode24"
        Me.TxtJobCode24.Size = New System.Drawing.Size(50, 20)
        Me.TxtJobCode24.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtJobCode24.StripTabsFromClipboardText = True
        Me.TxtJobCode24.TabIndex = 11
        '
        'TxtJobCode23
        '
        Me.TxtJobCode23.AllowNegativeNumbers = False
        Me.TxtJobCode23.AssociateLabel = Nothing
        Me.TxtJobCode23.AssociateLabelAutoSize = False
        Me.TxtJobCode23.AssociateLabelHighlightOnFocus = False
        Me.TxtJobCode23.AssociateLabelPadding = 0
        Me.TxtJobCode23.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtJobCode23.AssociateLabelText = Nothing
        Me.TxtJobCode23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode23.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode23.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtJobCode23.ChangeBackColorOnFocus = True
        Me.TxtJobCode23.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumericOnly
        Me.TxtJobCode23.Editable = True
        Me.TxtJobCode23.EnforceLowerCase = False
        Me.TxtJobCode23.EnforceNormalCase = False
        Me.TxtJobCode23.EnforceUpperCase = False
        Me.TxtJobCode23.HasAssociateLabel = False
        Me.TxtJobCode23.Location = New System.Drawing.Point(394, 83)
        Me.TxtJobCode23.MaxLength = 6
        Me.TxtJobCode23.MoneyPrecision = 2
        Me.TxtJobCode23.Name = "TxtJobCode23"
        Me.TxtJobCode23.Size = New System.Drawing.Size(50, 20)
        Me.TxtJobCode23.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtJobCode23.StripTabsFromClipboardText = True
        Me.TxtJobCode23.TabIndex = 10
        '
        'TxtJobCode22
        '
        Me.TxtJobCode22.AllowNegativeNumbers = False
        Me.TxtJobCode22.AssociateLabel = Nothing
        Me.TxtJobCode22.AssociateLabelAutoSize = False
        Me.TxtJobCode22.AssociateLabelHighlightOnFocus = False
        Me.TxtJobCode22.AssociateLabelPadding = 0
        Me.TxtJobCode22.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtJobCode22.AssociateLabelText = Nothing
        Me.TxtJobCode22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode22.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode22.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtJobCode22.ChangeBackColorOnFocus = True
        Me.TxtJobCode22.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumericOnly
        Me.TxtJobCode22.Editable = True
        Me.TxtJobCode22.EnforceLowerCase = False
        Me.TxtJobCode22.EnforceNormalCase = False
        Me.TxtJobCode22.EnforceUpperCase = False
        Me.TxtJobCode22.HasAssociateLabel = False
        Me.TxtJobCode22.Location = New System.Drawing.Point(338, 83)
        Me.TxtJobCode22.MaxLength = 6
        Me.TxtJobCode22.MoneyPrecision = 2
        Me.TxtJobCode22.Name = "TxtJobCode22"
        Me.TxtJobCode22.Size = New System.Drawing.Size(50, 20)
        Me.TxtJobCode22.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtJobCode22.StripTabsFromClipboardText = True
        Me.TxtJobCode22.TabIndex = 9
        '
        'TxtJobCode21
        '
        Me.TxtJobCode21.AllowNegativeNumbers = False
        Me.TxtJobCode21.AssociateLabel = Nothing
        Me.TxtJobCode21.AssociateLabelAutoSize = False
        Me.TxtJobCode21.AssociateLabelHighlightOnFocus = False
        Me.TxtJobCode21.AssociateLabelPadding = 0
        Me.TxtJobCode21.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtJobCode21.AssociateLabelText = Nothing
        Me.TxtJobCode21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode21.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode21.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtJobCode21.ChangeBackColorOnFocus = True
        Me.TxtJobCode21.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumericOnly
        Me.TxtJobCode21.Editable = True
        Me.TxtJobCode21.EnforceLowerCase = False
        Me.TxtJobCode21.EnforceNormalCase = False
        Me.TxtJobCode21.EnforceUpperCase = False
        Me.TxtJobCode21.HasAssociateLabel = False
        Me.TxtJobCode21.Location = New System.Drawing.Point(282, 83)
        Me.TxtJobCode21.MaxLength = 6
        Me.TxtJobCode21.MoneyPrecision = 2
        Me.TxtJobCode21.Name = "TxtJobCode21"
        Me.TxtJobCode21.Size = New System.Drawing.Size(50, 20)
        Me.TxtJobCode21.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtJobCode21.StripTabsFromClipboardText = True
        Me.TxtJobCode21.TabIndex = 8
        '
        'TxtJobCode2
        '
        Me.TxtJobCode2.AllowNegativeNumbers = False
        Me.TxtJobCode2.AssociateLabel = Nothing
        Me.TxtJobCode2.AssociateLabelAutoSize = False
        Me.TxtJobCode2.AssociateLabelHighlightOnFocus = False
        Me.TxtJobCode2.AssociateLabelPadding = 0
        Me.TxtJobCode2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtJobCode2.AssociateLabelText = Nothing
        Me.TxtJobCode2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtJobCode2.ChangeBackColorOnFocus = True
        Me.TxtJobCode2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumericOnly
        Me.TxtJobCode2.Editable = True
        Me.TxtJobCode2.EnforceLowerCase = False
        Me.TxtJobCode2.EnforceNormalCase = False
        Me.TxtJobCode2.EnforceUpperCase = False
        Me.TxtJobCode2.HasAssociateLabel = False
        Me.TxtJobCode2.Location = New System.Drawing.Point(194, 83)
        Me.TxtJobCode2.MaxLength = 6
        Me.TxtJobCode2.MoneyPrecision = 2
        Me.TxtJobCode2.Name = "TxtJobCode2"
        Me.TxtJobCode2.Size = New System.Drawing.Size(50, 20)
        Me.TxtJobCode2.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtJobCode2.StripTabsFromClipboardText = True
        Me.TxtJobCode2.TabIndex = 7
        '
        'TxtJobCode35
        '
        Me.TxtJobCode35.AllowNegativeNumbers = False
        Me.TxtJobCode35.AssociateLabel = Nothing
        Me.TxtJobCode35.AssociateLabelAutoSize = False
        Me.TxtJobCode35.AssociateLabelHighlightOnFocus = False
        Me.TxtJobCode35.AssociateLabelPadding = 0
        Me.TxtJobCode35.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtJobCode35.AssociateLabelText = Nothing
        Me.TxtJobCode35.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode35.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode35.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtJobCode35.ChangeBackColorOnFocus = True
        Me.TxtJobCode35.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumericOnly
        Me.TxtJobCode35.Editable = True
        Me.TxtJobCode35.EnforceLowerCase = False
        Me.TxtJobCode35.EnforceNormalCase = False
        Me.TxtJobCode35.EnforceUpperCase = False
        Me.TxtJobCode35.HasAssociateLabel = False
        Me.TxtJobCode35.Location = New System.Drawing.Point(506, 109)
        Me.TxtJobCode35.MaxLength = 6
        Me.TxtJobCode35.MoneyPrecision = 2
        Me.TxtJobCode35.Name = "TxtJobCode35"
        Me.TxtJobCode35.Size = New System.Drawing.Size(50, 20)
        Me.TxtJobCode35.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtJobCode35.StripTabsFromClipboardText = True
        Me.TxtJobCode35.TabIndex = 18
        '
        'TxtJobCode34
        '
        Me.TxtJobCode34.AllowNegativeNumbers = False
        Me.TxtJobCode34.AssociateLabel = Nothing
        Me.TxtJobCode34.AssociateLabelAutoSize = False
        Me.TxtJobCode34.AssociateLabelHighlightOnFocus = False
        Me.TxtJobCode34.AssociateLabelPadding = 0
        Me.TxtJobCode34.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtJobCode34.AssociateLabelText = Nothing
        Me.TxtJobCode34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode34.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode34.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtJobCode34.ChangeBackColorOnFocus = True
        Me.TxtJobCode34.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumericOnly
        Me.TxtJobCode34.Editable = True
        Me.TxtJobCode34.EnforceLowerCase = False
        Me.TxtJobCode34.EnforceNormalCase = False
        Me.TxtJobCode34.EnforceUpperCase = False
        Me.TxtJobCode34.HasAssociateLabel = False
        Me.TxtJobCode34.Location = New System.Drawing.Point(450, 109)
        Me.TxtJobCode34.MaxLength = 6
        Me.TxtJobCode34.MoneyPrecision = 2
        Me.TxtJobCode34.Name = "TxtJobCode34"
        Me.TxtJobCode34.Size = New System.Drawing.Size(50, 20)
        Me.TxtJobCode34.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtJobCode34.StripTabsFromClipboardText = True
        Me.TxtJobCode34.TabIndex = 17
        '
        'TxtJobCode33
        '
        Me.TxtJobCode33.AllowNegativeNumbers = False
        Me.TxtJobCode33.AssociateLabel = Nothing
        Me.TxtJobCode33.AssociateLabelAutoSize = False
        Me.TxtJobCode33.AssociateLabelHighlightOnFocus = False
        Me.TxtJobCode33.AssociateLabelPadding = 0
        Me.TxtJobCode33.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtJobCode33.AssociateLabelText = Nothing
        Me.TxtJobCode33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode33.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode33.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtJobCode33.ChangeBackColorOnFocus = True
        Me.TxtJobCode33.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumericOnly
        Me.TxtJobCode33.Editable = True
        Me.TxtJobCode33.EnforceLowerCase = False
        Me.TxtJobCode33.EnforceNormalCase = False
        Me.TxtJobCode33.EnforceUpperCase = False
        Me.TxtJobCode33.HasAssociateLabel = False
        Me.TxtJobCode33.Location = New System.Drawing.Point(394, 109)
        Me.TxtJobCode33.MaxLength = 6
        Me.TxtJobCode33.MoneyPrecision = 2
        Me.TxtJobCode33.Name = "TxtJobCode33"
        Me.TxtJobCode33.Size = New System.Drawing.Size(50, 20)
        Me.TxtJobCode33.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtJobCode33.StripTabsFromClipboardText = True
        Me.TxtJobCode33.TabIndex = 16
        '
        'TxtJobCode32
        '
        Me.TxtJobCode32.AllowNegativeNumbers = False
        Me.TxtJobCode32.AssociateLabel = Nothing
        Me.TxtJobCode32.AssociateLabelAutoSize = False
        Me.TxtJobCode32.AssociateLabelHighlightOnFocus = False
        Me.TxtJobCode32.AssociateLabelPadding = 0
        Me.TxtJobCode32.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtJobCode32.AssociateLabelText = Nothing
        Me.TxtJobCode32.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode32.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode32.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtJobCode32.ChangeBackColorOnFocus = True
        Me.TxtJobCode32.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumericOnly
        Me.TxtJobCode32.Editable = True
        Me.TxtJobCode32.EnforceLowerCase = False
        Me.TxtJobCode32.EnforceNormalCase = False
        Me.TxtJobCode32.EnforceUpperCase = False
        Me.TxtJobCode32.HasAssociateLabel = False
        Me.TxtJobCode32.Location = New System.Drawing.Point(338, 109)
        Me.TxtJobCode32.MaxLength = 6
        Me.TxtJobCode32.MoneyPrecision = 2
        Me.TxtJobCode32.Name = "TxtJobCode32"
        Me.TxtJobCode32.Size = New System.Drawing.Size(50, 20)
        Me.TxtJobCode32.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtJobCode32.StripTabsFromClipboardText = True
        Me.TxtJobCode32.TabIndex = 15
        '
        'TxtJobCode31
        '
        Me.TxtJobCode31.AllowNegativeNumbers = False
        Me.TxtJobCode31.AssociateLabel = Nothing
        Me.TxtJobCode31.AssociateLabelAutoSize = False
        Me.TxtJobCode31.AssociateLabelHighlightOnFocus = False
        Me.TxtJobCode31.AssociateLabelPadding = 0
        Me.TxtJobCode31.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtJobCode31.AssociateLabelText = Nothing
        Me.TxtJobCode31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode31.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode31.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtJobCode31.ChangeBackColorOnFocus = True
        Me.TxtJobCode31.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumericOnly
        Me.TxtJobCode31.Editable = True
        Me.TxtJobCode31.EnforceLowerCase = False
        Me.TxtJobCode31.EnforceNormalCase = False
        Me.TxtJobCode31.EnforceUpperCase = False
        Me.TxtJobCode31.HasAssociateLabel = False
        Me.TxtJobCode31.Location = New System.Drawing.Point(282, 109)
        Me.TxtJobCode31.MaxLength = 6
        Me.TxtJobCode31.MoneyPrecision = 2
        Me.TxtJobCode31.Name = "TxtJobCode31"
        Me.TxtJobCode31.Size = New System.Drawing.Size(50, 20)
        Me.TxtJobCode31.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtJobCode31.StripTabsFromClipboardText = True
        Me.TxtJobCode31.TabIndex = 14
        '
        'TxtJobCode3
        '
        Me.TxtJobCode3.AllowNegativeNumbers = False
        Me.TxtJobCode3.AssociateLabel = Nothing
        Me.TxtJobCode3.AssociateLabelAutoSize = False
        Me.TxtJobCode3.AssociateLabelHighlightOnFocus = False
        Me.TxtJobCode3.AssociateLabelPadding = 0
        Me.TxtJobCode3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtJobCode3.AssociateLabelText = Nothing
        Me.TxtJobCode3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtJobCode3.ChangeBackColorOnFocus = True
        Me.TxtJobCode3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumericOnly
        Me.TxtJobCode3.Editable = True
        Me.TxtJobCode3.EnforceLowerCase = False
        Me.TxtJobCode3.EnforceNormalCase = False
        Me.TxtJobCode3.EnforceUpperCase = False
        Me.TxtJobCode3.HasAssociateLabel = False
        Me.TxtJobCode3.Location = New System.Drawing.Point(194, 109)
        Me.TxtJobCode3.MaxLength = 6
        Me.TxtJobCode3.MoneyPrecision = 2
        Me.TxtJobCode3.Name = "TxtJobCode3"
        Me.TxtJobCode3.Size = New System.Drawing.Size(50, 20)
        Me.TxtJobCode3.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtJobCode3.StripTabsFromClipboardText = True
        Me.TxtJobCode3.TabIndex = 13
        '
        'TxtJobCode45
        '
        Me.TxtJobCode45.AllowNegativeNumbers = False
        Me.TxtJobCode45.AssociateLabel = Nothing
        Me.TxtJobCode45.AssociateLabelAutoSize = False
        Me.TxtJobCode45.AssociateLabelHighlightOnFocus = False
        Me.TxtJobCode45.AssociateLabelPadding = 0
        Me.TxtJobCode45.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtJobCode45.AssociateLabelText = Nothing
        Me.TxtJobCode45.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode45.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode45.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtJobCode45.ChangeBackColorOnFocus = True
        Me.TxtJobCode45.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumericOnly
        Me.TxtJobCode45.Editable = True
        Me.TxtJobCode45.EnforceLowerCase = False
        Me.TxtJobCode45.EnforceNormalCase = False
        Me.TxtJobCode45.EnforceUpperCase = False
        Me.TxtJobCode45.HasAssociateLabel = False
        Me.TxtJobCode45.Location = New System.Drawing.Point(506, 135)
        Me.TxtJobCode45.MaxLength = 6
        Me.TxtJobCode45.MoneyPrecision = 2
        Me.TxtJobCode45.Name = "TxtJobCode45"
        Me.TxtJobCode45.Size = New System.Drawing.Size(50, 20)
        Me.TxtJobCode45.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtJobCode45.StripTabsFromClipboardText = True
        Me.TxtJobCode45.TabIndex = 24
        '
        'TxtJobCode44
        '
        Me.TxtJobCode44.AllowNegativeNumbers = False
        Me.TxtJobCode44.AssociateLabel = Nothing
        Me.TxtJobCode44.AssociateLabelAutoSize = False
        Me.TxtJobCode44.AssociateLabelHighlightOnFocus = False
        Me.TxtJobCode44.AssociateLabelPadding = 0
        Me.TxtJobCode44.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtJobCode44.AssociateLabelText = Nothing
        Me.TxtJobCode44.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode44.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode44.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtJobCode44.ChangeBackColorOnFocus = True
        Me.TxtJobCode44.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumericOnly
        Me.TxtJobCode44.Editable = True
        Me.TxtJobCode44.EnforceLowerCase = False
        Me.TxtJobCode44.EnforceNormalCase = False
        Me.TxtJobCode44.EnforceUpperCase = False
        Me.TxtJobCode44.HasAssociateLabel = False
        Me.TxtJobCode44.Location = New System.Drawing.Point(450, 135)
        Me.TxtJobCode44.MaxLength = 6
        Me.TxtJobCode44.MoneyPrecision = 2
        Me.TxtJobCode44.Name = "TxtJobCode44"
        Me.TxtJobCode44.Size = New System.Drawing.Size(50, 20)
        Me.TxtJobCode44.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtJobCode44.StripTabsFromClipboardText = True
        Me.TxtJobCode44.TabIndex = 23
        '
        'TxtJobCode43
        '
        Me.TxtJobCode43.AllowNegativeNumbers = False
        Me.TxtJobCode43.AssociateLabel = Nothing
        Me.TxtJobCode43.AssociateLabelAutoSize = False
        Me.TxtJobCode43.AssociateLabelHighlightOnFocus = False
        Me.TxtJobCode43.AssociateLabelPadding = 0
        Me.TxtJobCode43.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtJobCode43.AssociateLabelText = Nothing
        Me.TxtJobCode43.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode43.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode43.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtJobCode43.ChangeBackColorOnFocus = True
        Me.TxtJobCode43.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumericOnly
        Me.TxtJobCode43.Editable = True
        Me.TxtJobCode43.EnforceLowerCase = False
        Me.TxtJobCode43.EnforceNormalCase = False
        Me.TxtJobCode43.EnforceUpperCase = False
        Me.TxtJobCode43.HasAssociateLabel = False
        Me.TxtJobCode43.Location = New System.Drawing.Point(394, 135)
        Me.TxtJobCode43.MaxLength = 6
        Me.TxtJobCode43.MoneyPrecision = 2
        Me.TxtJobCode43.Name = "TxtJobCode43"
        Me.TxtJobCode43.Size = New System.Drawing.Size(50, 20)
        Me.TxtJobCode43.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtJobCode43.StripTabsFromClipboardText = True
        Me.TxtJobCode43.TabIndex = 22
        '
        'TxtJobCode42
        '
        Me.TxtJobCode42.AllowNegativeNumbers = False
        Me.TxtJobCode42.AssociateLabel = Nothing
        Me.TxtJobCode42.AssociateLabelAutoSize = False
        Me.TxtJobCode42.AssociateLabelHighlightOnFocus = False
        Me.TxtJobCode42.AssociateLabelPadding = 0
        Me.TxtJobCode42.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtJobCode42.AssociateLabelText = Nothing
        Me.TxtJobCode42.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode42.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode42.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtJobCode42.ChangeBackColorOnFocus = True
        Me.TxtJobCode42.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumericOnly
        Me.TxtJobCode42.Editable = True
        Me.TxtJobCode42.EnforceLowerCase = False
        Me.TxtJobCode42.EnforceNormalCase = False
        Me.TxtJobCode42.EnforceUpperCase = False
        Me.TxtJobCode42.HasAssociateLabel = False
        Me.TxtJobCode42.Location = New System.Drawing.Point(338, 135)
        Me.TxtJobCode42.MaxLength = 6
        Me.TxtJobCode42.MoneyPrecision = 2
        Me.TxtJobCode42.Name = "TxtJobCode42"
        Me.TxtJobCode42.Size = New System.Drawing.Size(50, 20)
        Me.TxtJobCode42.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtJobCode42.StripTabsFromClipboardText = True
        Me.TxtJobCode42.TabIndex = 21
        '
        'TxtJobCode41
        '
        Me.TxtJobCode41.AllowNegativeNumbers = False
        Me.TxtJobCode41.AssociateLabel = Nothing
        Me.TxtJobCode41.AssociateLabelAutoSize = False
        Me.TxtJobCode41.AssociateLabelHighlightOnFocus = False
        Me.TxtJobCode41.AssociateLabelPadding = 0
        Me.TxtJobCode41.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtJobCode41.AssociateLabelText = Nothing
        Me.TxtJobCode41.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode41.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode41.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtJobCode41.ChangeBackColorOnFocus = True
        Me.TxtJobCode41.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumericOnly
        Me.TxtJobCode41.Editable = True
        Me.TxtJobCode41.EnforceLowerCase = False
        Me.TxtJobCode41.EnforceNormalCase = False
        Me.TxtJobCode41.EnforceUpperCase = False
        Me.TxtJobCode41.HasAssociateLabel = False
        Me.TxtJobCode41.Location = New System.Drawing.Point(282, 135)
        Me.TxtJobCode41.MaxLength = 6
        Me.TxtJobCode41.MoneyPrecision = 2
        Me.TxtJobCode41.Name = "TxtJobCode41"
        Me.TxtJobCode41.Size = New System.Drawing.Size(50, 20)
        Me.TxtJobCode41.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtJobCode41.StripTabsFromClipboardText = True
        Me.TxtJobCode41.TabIndex = 20
        '
        'TxtJobCode4
        '
        Me.TxtJobCode4.AllowNegativeNumbers = False
        Me.TxtJobCode4.AssociateLabel = Nothing
        Me.TxtJobCode4.AssociateLabelAutoSize = False
        Me.TxtJobCode4.AssociateLabelHighlightOnFocus = False
        Me.TxtJobCode4.AssociateLabelPadding = 0
        Me.TxtJobCode4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtJobCode4.AssociateLabelText = Nothing
        Me.TxtJobCode4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtJobCode4.ChangeBackColorOnFocus = True
        Me.TxtJobCode4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumericOnly
        Me.TxtJobCode4.Editable = True
        Me.TxtJobCode4.EnforceLowerCase = False
        Me.TxtJobCode4.EnforceNormalCase = False
        Me.TxtJobCode4.EnforceUpperCase = False
        Me.TxtJobCode4.HasAssociateLabel = False
        Me.TxtJobCode4.Location = New System.Drawing.Point(194, 135)
        Me.TxtJobCode4.MaxLength = 6
        Me.TxtJobCode4.MoneyPrecision = 2
        Me.TxtJobCode4.Name = "TxtJobCode4"
        Me.TxtJobCode4.Size = New System.Drawing.Size(50, 20)
        Me.TxtJobCode4.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtJobCode4.StripTabsFromClipboardText = True
        Me.TxtJobCode4.TabIndex = 19
        '
        'TxtJobCode55
        '
        Me.TxtJobCode55.AllowNegativeNumbers = False
        Me.TxtJobCode55.AssociateLabel = Nothing
        Me.TxtJobCode55.AssociateLabelAutoSize = False
        Me.TxtJobCode55.AssociateLabelHighlightOnFocus = False
        Me.TxtJobCode55.AssociateLabelPadding = 0
        Me.TxtJobCode55.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtJobCode55.AssociateLabelText = Nothing
        Me.TxtJobCode55.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode55.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode55.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtJobCode55.ChangeBackColorOnFocus = True
        Me.TxtJobCode55.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumericOnly
        Me.TxtJobCode55.Editable = True
        Me.TxtJobCode55.EnforceLowerCase = False
        Me.TxtJobCode55.EnforceNormalCase = False
        Me.TxtJobCode55.EnforceUpperCase = False
        Me.TxtJobCode55.HasAssociateLabel = False
        Me.TxtJobCode55.Location = New System.Drawing.Point(506, 161)
        Me.TxtJobCode55.MaxLength = 6
        Me.TxtJobCode55.MoneyPrecision = 2
        Me.TxtJobCode55.Name = "TxtJobCode55"
        Me.TxtJobCode55.Size = New System.Drawing.Size(50, 20)
        Me.TxtJobCode55.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtJobCode55.StripTabsFromClipboardText = True
        Me.TxtJobCode55.TabIndex = 30
        '
        'TxtJobCode54
        '
        Me.TxtJobCode54.AllowNegativeNumbers = False
        Me.TxtJobCode54.AssociateLabel = Nothing
        Me.TxtJobCode54.AssociateLabelAutoSize = False
        Me.TxtJobCode54.AssociateLabelHighlightOnFocus = False
        Me.TxtJobCode54.AssociateLabelPadding = 0
        Me.TxtJobCode54.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtJobCode54.AssociateLabelText = Nothing
        Me.TxtJobCode54.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode54.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode54.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtJobCode54.ChangeBackColorOnFocus = True
        Me.TxtJobCode54.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumericOnly
        Me.TxtJobCode54.Editable = True
        Me.TxtJobCode54.EnforceLowerCase = False
        Me.TxtJobCode54.EnforceNormalCase = False
        Me.TxtJobCode54.EnforceUpperCase = False
        Me.TxtJobCode54.HasAssociateLabel = False
        Me.TxtJobCode54.Location = New System.Drawing.Point(450, 161)
        Me.TxtJobCode54.MaxLength = 6
        Me.TxtJobCode54.MoneyPrecision = 2
        Me.TxtJobCode54.Name = "TxtJobCode54"
        Me.TxtJobCode54.Size = New System.Drawing.Size(50, 20)
        Me.TxtJobCode54.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtJobCode54.StripTabsFromClipboardText = True
        Me.TxtJobCode54.TabIndex = 29
        '
        'TxtJobCode53
        '
        Me.TxtJobCode53.AllowNegativeNumbers = False
        Me.TxtJobCode53.AssociateLabel = Nothing
        Me.TxtJobCode53.AssociateLabelAutoSize = False
        Me.TxtJobCode53.AssociateLabelHighlightOnFocus = False
        Me.TxtJobCode53.AssociateLabelPadding = 0
        Me.TxtJobCode53.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtJobCode53.AssociateLabelText = Nothing
        Me.TxtJobCode53.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode53.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode53.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtJobCode53.ChangeBackColorOnFocus = True
        Me.TxtJobCode53.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumericOnly
        Me.TxtJobCode53.Editable = True
        Me.TxtJobCode53.EnforceLowerCase = False
        Me.TxtJobCode53.EnforceNormalCase = False
        Me.TxtJobCode53.EnforceUpperCase = False
        Me.TxtJobCode53.HasAssociateLabel = False
        Me.TxtJobCode53.Location = New System.Drawing.Point(394, 161)
        Me.TxtJobCode53.MaxLength = 6
        Me.TxtJobCode53.MoneyPrecision = 2
        Me.TxtJobCode53.Name = "TxtJobCode53"
        Me.TxtJobCode53.Size = New System.Drawing.Size(50, 20)
        Me.TxtJobCode53.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtJobCode53.StripTabsFromClipboardText = True
        Me.TxtJobCode53.TabIndex = 28
        '
        'TxtJobCode52
        '
        Me.TxtJobCode52.AllowNegativeNumbers = False
        Me.TxtJobCode52.AssociateLabel = Nothing
        Me.TxtJobCode52.AssociateLabelAutoSize = False
        Me.TxtJobCode52.AssociateLabelHighlightOnFocus = False
        Me.TxtJobCode52.AssociateLabelPadding = 0
        Me.TxtJobCode52.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtJobCode52.AssociateLabelText = Nothing
        Me.TxtJobCode52.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode52.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode52.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtJobCode52.ChangeBackColorOnFocus = True
        Me.TxtJobCode52.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumericOnly
        Me.TxtJobCode52.Editable = True
        Me.TxtJobCode52.EnforceLowerCase = False
        Me.TxtJobCode52.EnforceNormalCase = False
        Me.TxtJobCode52.EnforceUpperCase = False
        Me.TxtJobCode52.HasAssociateLabel = False
        Me.TxtJobCode52.Location = New System.Drawing.Point(338, 161)
        Me.TxtJobCode52.MaxLength = 6
        Me.TxtJobCode52.MoneyPrecision = 2
        Me.TxtJobCode52.Name = "TxtJobCode52"
        Me.TxtJobCode52.Size = New System.Drawing.Size(50, 20)
        Me.TxtJobCode52.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtJobCode52.StripTabsFromClipboardText = True
        Me.TxtJobCode52.TabIndex = 27
        '
        'TxtJobCode51
        '
        Me.TxtJobCode51.AllowNegativeNumbers = False
        Me.TxtJobCode51.AssociateLabel = Nothing
        Me.TxtJobCode51.AssociateLabelAutoSize = False
        Me.TxtJobCode51.AssociateLabelHighlightOnFocus = False
        Me.TxtJobCode51.AssociateLabelPadding = 0
        Me.TxtJobCode51.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtJobCode51.AssociateLabelText = Nothing
        Me.TxtJobCode51.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode51.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode51.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtJobCode51.ChangeBackColorOnFocus = True
        Me.TxtJobCode51.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumericOnly
        Me.TxtJobCode51.Editable = True
        Me.TxtJobCode51.EnforceLowerCase = False
        Me.TxtJobCode51.EnforceNormalCase = False
        Me.TxtJobCode51.EnforceUpperCase = False
        Me.TxtJobCode51.HasAssociateLabel = False
        Me.TxtJobCode51.Location = New System.Drawing.Point(282, 161)
        Me.TxtJobCode51.MaxLength = 6
        Me.TxtJobCode51.MoneyPrecision = 2
        Me.TxtJobCode51.Name = "TxtJobCode51"
        Me.TxtJobCode51.Size = New System.Drawing.Size(50, 20)
        Me.TxtJobCode51.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtJobCode51.StripTabsFromClipboardText = True
        Me.TxtJobCode51.TabIndex = 26
        '
        'TxtJobCode5
        '
        Me.TxtJobCode5.AllowNegativeNumbers = False
        Me.TxtJobCode5.AssociateLabel = Nothing
        Me.TxtJobCode5.AssociateLabelAutoSize = False
        Me.TxtJobCode5.AssociateLabelHighlightOnFocus = False
        Me.TxtJobCode5.AssociateLabelPadding = 0
        Me.TxtJobCode5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtJobCode5.AssociateLabelText = Nothing
        Me.TxtJobCode5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtJobCode5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtJobCode5.ChangeBackColorOnFocus = True
        Me.TxtJobCode5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumericOnly
        Me.TxtJobCode5.Editable = True
        Me.TxtJobCode5.EnforceLowerCase = False
        Me.TxtJobCode5.EnforceNormalCase = False
        Me.TxtJobCode5.EnforceUpperCase = False
        Me.TxtJobCode5.HasAssociateLabel = False
        Me.TxtJobCode5.Location = New System.Drawing.Point(194, 161)
        Me.TxtJobCode5.MaxLength = 6
        Me.TxtJobCode5.MoneyPrecision = 2
        Me.TxtJobCode5.Name = "TxtJobCode5"
        Me.TxtJobCode5.Size = New System.Drawing.Size(50, 20)
        Me.TxtJobCode5.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtJobCode5.StripTabsFromClipboardText = True
        Me.TxtJobCode5.TabIndex = 25
        '
        'TeltanorLabel4
        '
        Me.TeltanorLabel4.AutoSize = True
        Me.TeltanorLabel4.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel4.BorderWidth = 1.3!
        Me.TeltanorLabel4.Location = New System.Drawing.Point(102, 205)
        Me.TeltanorLabel4.Name = "TeltanorLabel4"
        Me.TeltanorLabel4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.Size = New System.Drawing.Size(54, 13)
        Me.TeltanorLabel4.TabIndex = 267
        Me.TeltanorLabel4.Text = "Barg Unit:"
        Me.TeltanorLabel4.WillDrawBorder = True
        '
        'TxtBU1
        '
        Me.TxtBU1.AllowNegativeNumbers = False
        Me.TxtBU1.AssociateLabel = Nothing
        Me.TxtBU1.AssociateLabelAutoSize = False
        Me.TxtBU1.AssociateLabelHighlightOnFocus = False
        Me.TxtBU1.AssociateLabelPadding = 0
        Me.TxtBU1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtBU1.AssociateLabelText = Nothing
        Me.TxtBU1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtBU1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtBU1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtBU1.ChangeBackColorOnFocus = True
        Me.TxtBU1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumericOnly
        Me.TxtBU1.Editable = True
        Me.TxtBU1.EnforceLowerCase = False
        Me.TxtBU1.EnforceNormalCase = False
        Me.TxtBU1.EnforceUpperCase = False
        Me.TxtBU1.HasAssociateLabel = False
        Me.TxtBU1.Location = New System.Drawing.Point(194, 202)
        Me.TxtBU1.MaxLength = 2
        Me.TxtBU1.MoneyPrecision = 2
        Me.TxtBU1.Name = "TxtBU1"
        Me.TxtBU1.Size = New System.Drawing.Size(27, 20)
        Me.TxtBU1.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtBU1.StripTabsFromClipboardText = True
        Me.TxtBU1.TabIndex = 31
        '
        'TxtBU2
        '
        Me.TxtBU2.AllowNegativeNumbers = False
        Me.TxtBU2.AssociateLabel = Nothing
        Me.TxtBU2.AssociateLabelAutoSize = False
        Me.TxtBU2.AssociateLabelHighlightOnFocus = False
        Me.TxtBU2.AssociateLabelPadding = 0
        Me.TxtBU2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtBU2.AssociateLabelText = Nothing
        Me.TxtBU2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtBU2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtBU2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtBU2.ChangeBackColorOnFocus = True
        Me.TxtBU2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumericOnly
        Me.TxtBU2.Editable = True
        Me.TxtBU2.EnforceLowerCase = False
        Me.TxtBU2.EnforceNormalCase = False
        Me.TxtBU2.EnforceUpperCase = False
        Me.TxtBU2.HasAssociateLabel = False
        Me.TxtBU2.Location = New System.Drawing.Point(227, 202)
        Me.TxtBU2.MaxLength = 2
        Me.TxtBU2.MoneyPrecision = 2
        Me.TxtBU2.Name = "TxtBU2"
        Me.TxtBU2.Size = New System.Drawing.Size(27, 20)
        Me.TxtBU2.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtBU2.StripTabsFromClipboardText = True
        Me.TxtBU2.TabIndex = 32
        '
        'TxtBU3
        '
        Me.TxtBU3.AllowNegativeNumbers = False
        Me.TxtBU3.AssociateLabel = Nothing
        Me.TxtBU3.AssociateLabelAutoSize = False
        Me.TxtBU3.AssociateLabelHighlightOnFocus = False
        Me.TxtBU3.AssociateLabelPadding = 0
        Me.TxtBU3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtBU3.AssociateLabelText = Nothing
        Me.TxtBU3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtBU3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtBU3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtBU3.ChangeBackColorOnFocus = True
        Me.TxtBU3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumericOnly
        Me.TxtBU3.Editable = True
        Me.TxtBU3.EnforceLowerCase = False
        Me.TxtBU3.EnforceNormalCase = False
        Me.TxtBU3.EnforceUpperCase = False
        Me.TxtBU3.HasAssociateLabel = False
        Me.TxtBU3.Location = New System.Drawing.Point(260, 202)
        Me.TxtBU3.MaxLength = 2
        Me.TxtBU3.MoneyPrecision = 2
        Me.TxtBU3.Name = "TxtBU3"
        Me.TxtBU3.Size = New System.Drawing.Size(27, 20)
        Me.TxtBU3.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtBU3.StripTabsFromClipboardText = True
        Me.TxtBU3.TabIndex = 33
        '
        'TxtBU4
        '
        Me.TxtBU4.AllowNegativeNumbers = False
        Me.TxtBU4.AssociateLabel = Nothing
        Me.TxtBU4.AssociateLabelAutoSize = False
        Me.TxtBU4.AssociateLabelHighlightOnFocus = False
        Me.TxtBU4.AssociateLabelPadding = 0
        Me.TxtBU4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtBU4.AssociateLabelText = Nothing
        Me.TxtBU4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtBU4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtBU4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtBU4.ChangeBackColorOnFocus = True
        Me.TxtBU4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumericOnly
        Me.TxtBU4.Editable = True
        Me.TxtBU4.EnforceLowerCase = False
        Me.TxtBU4.EnforceNormalCase = False
        Me.TxtBU4.EnforceUpperCase = False
        Me.TxtBU4.HasAssociateLabel = False
        Me.TxtBU4.Location = New System.Drawing.Point(293, 202)
        Me.TxtBU4.MaxLength = 2
        Me.TxtBU4.MoneyPrecision = 2
        Me.TxtBU4.Name = "TxtBU4"
        Me.TxtBU4.Size = New System.Drawing.Size(27, 20)
        Me.TxtBU4.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtBU4.StripTabsFromClipboardText = True
        Me.TxtBU4.TabIndex = 34
        '
        'TxtBU5
        '
        Me.TxtBU5.AllowNegativeNumbers = False
        Me.TxtBU5.AssociateLabel = Nothing
        Me.TxtBU5.AssociateLabelAutoSize = False
        Me.TxtBU5.AssociateLabelHighlightOnFocus = False
        Me.TxtBU5.AssociateLabelPadding = 0
        Me.TxtBU5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtBU5.AssociateLabelText = Nothing
        Me.TxtBU5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtBU5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtBU5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtBU5.ChangeBackColorOnFocus = True
        Me.TxtBU5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumericOnly
        Me.TxtBU5.Editable = True
        Me.TxtBU5.EnforceLowerCase = False
        Me.TxtBU5.EnforceNormalCase = False
        Me.TxtBU5.EnforceUpperCase = False
        Me.TxtBU5.HasAssociateLabel = False
        Me.TxtBU5.Location = New System.Drawing.Point(326, 202)
        Me.TxtBU5.MaxLength = 2
        Me.TxtBU5.MoneyPrecision = 2
        Me.TxtBU5.Name = "TxtBU5"
        Me.TxtBU5.Size = New System.Drawing.Size(27, 20)
        Me.TxtBU5.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtBU5.StripTabsFromClipboardText = True
        Me.TxtBU5.TabIndex = 35
        '
        'TxtBU6
        '
        Me.TxtBU6.AllowNegativeNumbers = False
        Me.TxtBU6.AssociateLabel = Nothing
        Me.TxtBU6.AssociateLabelAutoSize = False
        Me.TxtBU6.AssociateLabelHighlightOnFocus = False
        Me.TxtBU6.AssociateLabelPadding = 0
        Me.TxtBU6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtBU6.AssociateLabelText = Nothing
        Me.TxtBU6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtBU6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtBU6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtBU6.ChangeBackColorOnFocus = True
        Me.TxtBU6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumericOnly
        Me.TxtBU6.Editable = True
        Me.TxtBU6.EnforceLowerCase = False
        Me.TxtBU6.EnforceNormalCase = False
        Me.TxtBU6.EnforceUpperCase = False
        Me.TxtBU6.HasAssociateLabel = False
        Me.TxtBU6.Location = New System.Drawing.Point(359, 202)
        Me.TxtBU6.MaxLength = 2
        Me.TxtBU6.MoneyPrecision = 2
        Me.TxtBU6.Name = "TxtBU6"
        Me.TxtBU6.Size = New System.Drawing.Size(27, 20)
        Me.TxtBU6.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtBU6.StripTabsFromClipboardText = True
        Me.TxtBU6.TabIndex = 36
        '
        'TxtBU7
        '
        Me.TxtBU7.AllowNegativeNumbers = False
        Me.TxtBU7.AssociateLabel = Nothing
        Me.TxtBU7.AssociateLabelAutoSize = False
        Me.TxtBU7.AssociateLabelHighlightOnFocus = False
        Me.TxtBU7.AssociateLabelPadding = 0
        Me.TxtBU7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtBU7.AssociateLabelText = Nothing
        Me.TxtBU7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtBU7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtBU7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtBU7.ChangeBackColorOnFocus = True
        Me.TxtBU7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumericOnly
        Me.TxtBU7.Editable = True
        Me.TxtBU7.EnforceLowerCase = False
        Me.TxtBU7.EnforceNormalCase = False
        Me.TxtBU7.EnforceUpperCase = False
        Me.TxtBU7.HasAssociateLabel = False
        Me.TxtBU7.Location = New System.Drawing.Point(392, 202)
        Me.TxtBU7.MaxLength = 2
        Me.TxtBU7.MoneyPrecision = 2
        Me.TxtBU7.Name = "TxtBU7"
        Me.TxtBU7.Size = New System.Drawing.Size(27, 20)
        Me.TxtBU7.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtBU7.StripTabsFromClipboardText = True
        Me.TxtBU7.TabIndex = 37
        '
        'TxtBU8
        '
        Me.TxtBU8.AllowNegativeNumbers = False
        Me.TxtBU8.AssociateLabel = Nothing
        Me.TxtBU8.AssociateLabelAutoSize = False
        Me.TxtBU8.AssociateLabelHighlightOnFocus = False
        Me.TxtBU8.AssociateLabelPadding = 0
        Me.TxtBU8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtBU8.AssociateLabelText = Nothing
        Me.TxtBU8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtBU8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtBU8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtBU8.ChangeBackColorOnFocus = True
        Me.TxtBU8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumericOnly
        Me.TxtBU8.Editable = True
        Me.TxtBU8.EnforceLowerCase = False
        Me.TxtBU8.EnforceNormalCase = False
        Me.TxtBU8.EnforceUpperCase = False
        Me.TxtBU8.HasAssociateLabel = False
        Me.TxtBU8.Location = New System.Drawing.Point(425, 202)
        Me.TxtBU8.MaxLength = 2
        Me.TxtBU8.MoneyPrecision = 2
        Me.TxtBU8.Name = "TxtBU8"
        Me.TxtBU8.Size = New System.Drawing.Size(27, 20)
        Me.TxtBU8.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtBU8.StripTabsFromClipboardText = True
        Me.TxtBU8.TabIndex = 38
        '
        'TxtBU9
        '
        Me.TxtBU9.AllowNegativeNumbers = False
        Me.TxtBU9.AssociateLabel = Nothing
        Me.TxtBU9.AssociateLabelAutoSize = False
        Me.TxtBU9.AssociateLabelHighlightOnFocus = False
        Me.TxtBU9.AssociateLabelPadding = 0
        Me.TxtBU9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtBU9.AssociateLabelText = Nothing
        Me.TxtBU9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtBU9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtBU9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtBU9.ChangeBackColorOnFocus = True
        Me.TxtBU9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumericOnly
        Me.TxtBU9.Editable = True
        Me.TxtBU9.EnforceLowerCase = False
        Me.TxtBU9.EnforceNormalCase = False
        Me.TxtBU9.EnforceUpperCase = False
        Me.TxtBU9.HasAssociateLabel = False
        Me.TxtBU9.Location = New System.Drawing.Point(458, 202)
        Me.TxtBU9.MaxLength = 2
        Me.TxtBU9.MoneyPrecision = 2
        Me.TxtBU9.Name = "TxtBU9"
        Me.TxtBU9.Size = New System.Drawing.Size(27, 20)
        Me.TxtBU9.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtBU9.StripTabsFromClipboardText = True
        Me.TxtBU9.TabIndex = 39
        '
        'TxtBU10
        '
        Me.TxtBU10.AllowNegativeNumbers = False
        Me.TxtBU10.AssociateLabel = Nothing
        Me.TxtBU10.AssociateLabelAutoSize = False
        Me.TxtBU10.AssociateLabelHighlightOnFocus = False
        Me.TxtBU10.AssociateLabelPadding = 0
        Me.TxtBU10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtBU10.AssociateLabelText = Nothing
        Me.TxtBU10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtBU10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtBU10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtBU10.ChangeBackColorOnFocus = True
        Me.TxtBU10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumericOnly
        Me.TxtBU10.Editable = True
        Me.TxtBU10.EnforceLowerCase = False
        Me.TxtBU10.EnforceNormalCase = False
        Me.TxtBU10.EnforceUpperCase = False
        Me.TxtBU10.HasAssociateLabel = False
        Me.TxtBU10.Location = New System.Drawing.Point(491, 202)
        Me.TxtBU10.MaxLength = 2
        Me.TxtBU10.MoneyPrecision = 2
        Me.TxtBU10.Name = "TxtBU10"
        Me.TxtBU10.Size = New System.Drawing.Size(27, 20)
        Me.TxtBU10.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtBU10.StripTabsFromClipboardText = True
        Me.TxtBU10.TabIndex = 40
        '
        'TxtEmpType10
        '
        Me.TxtEmpType10.AllowNegativeNumbers = False
        Me.TxtEmpType10.AssociateLabel = Nothing
        Me.TxtEmpType10.AssociateLabelAutoSize = False
        Me.TxtEmpType10.AssociateLabelHighlightOnFocus = False
        Me.TxtEmpType10.AssociateLabelPadding = 0
        Me.TxtEmpType10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtEmpType10.AssociateLabelText = Nothing
        Me.TxtEmpType10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtEmpType10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtEmpType10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtEmpType10.ChangeBackColorOnFocus = True
        Me.TxtEmpType10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Any
        Me.TxtEmpType10.Editable = True
        Me.TxtEmpType10.EnforceLowerCase = False
        Me.TxtEmpType10.EnforceNormalCase = False
        Me.TxtEmpType10.EnforceUpperCase = False
        Me.TxtEmpType10.HasAssociateLabel = False
        Me.TxtEmpType10.Location = New System.Drawing.Point(491, 228)
        Me.TxtEmpType10.MaxLength = 2
        Me.TxtEmpType10.MoneyPrecision = 2
        Me.TxtEmpType10.Name = "TxtEmpType10"
        Me.TxtEmpType10.Size = New System.Drawing.Size(27, 20)
        Me.TxtEmpType10.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtEmpType10.StripTabsFromClipboardText = True
        Me.TxtEmpType10.TabIndex = 50
        '
        'TxtEmpType9
        '
        Me.TxtEmpType9.AllowNegativeNumbers = False
        Me.TxtEmpType9.AssociateLabel = Nothing
        Me.TxtEmpType9.AssociateLabelAutoSize = False
        Me.TxtEmpType9.AssociateLabelHighlightOnFocus = False
        Me.TxtEmpType9.AssociateLabelPadding = 0
        Me.TxtEmpType9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtEmpType9.AssociateLabelText = Nothing
        Me.TxtEmpType9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtEmpType9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtEmpType9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtEmpType9.ChangeBackColorOnFocus = True
        Me.TxtEmpType9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Any
        Me.TxtEmpType9.Editable = True
        Me.TxtEmpType9.EnforceLowerCase = False
        Me.TxtEmpType9.EnforceNormalCase = False
        Me.TxtEmpType9.EnforceUpperCase = False
        Me.TxtEmpType9.HasAssociateLabel = False
        Me.TxtEmpType9.Location = New System.Drawing.Point(458, 228)
        Me.TxtEmpType9.MaxLength = 2
        Me.TxtEmpType9.MoneyPrecision = 2
        Me.TxtEmpType9.Name = "TxtEmpType9"
        Me.TxtEmpType9.Size = New System.Drawing.Size(27, 20)
        Me.TxtEmpType9.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtEmpType9.StripTabsFromClipboardText = True
        Me.TxtEmpType9.TabIndex = 49
        '
        'TxtEmpType8
        '
        Me.TxtEmpType8.AllowNegativeNumbers = False
        Me.TxtEmpType8.AssociateLabel = Nothing
        Me.TxtEmpType8.AssociateLabelAutoSize = False
        Me.TxtEmpType8.AssociateLabelHighlightOnFocus = False
        Me.TxtEmpType8.AssociateLabelPadding = 0
        Me.TxtEmpType8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtEmpType8.AssociateLabelText = Nothing
        Me.TxtEmpType8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtEmpType8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtEmpType8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtEmpType8.ChangeBackColorOnFocus = True
        Me.TxtEmpType8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Any
        Me.TxtEmpType8.Editable = True
        Me.TxtEmpType8.EnforceLowerCase = False
        Me.TxtEmpType8.EnforceNormalCase = False
        Me.TxtEmpType8.EnforceUpperCase = False
        Me.TxtEmpType8.HasAssociateLabel = False
        Me.TxtEmpType8.Location = New System.Drawing.Point(425, 228)
        Me.TxtEmpType8.MaxLength = 2
        Me.TxtEmpType8.MoneyPrecision = 2
        Me.TxtEmpType8.Name = "TxtEmpType8"
        Me.TxtEmpType8.Size = New System.Drawing.Size(27, 20)
        Me.TxtEmpType8.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtEmpType8.StripTabsFromClipboardText = True
        Me.TxtEmpType8.TabIndex = 48
        '
        'TxtEmpType7
        '
        Me.TxtEmpType7.AllowNegativeNumbers = False
        Me.TxtEmpType7.AssociateLabel = Nothing
        Me.TxtEmpType7.AssociateLabelAutoSize = False
        Me.TxtEmpType7.AssociateLabelHighlightOnFocus = False
        Me.TxtEmpType7.AssociateLabelPadding = 0
        Me.TxtEmpType7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtEmpType7.AssociateLabelText = Nothing
        Me.TxtEmpType7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtEmpType7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtEmpType7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtEmpType7.ChangeBackColorOnFocus = True
        Me.TxtEmpType7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Any
        Me.TxtEmpType7.Editable = True
        Me.TxtEmpType7.EnforceLowerCase = False
        Me.TxtEmpType7.EnforceNormalCase = False
        Me.TxtEmpType7.EnforceUpperCase = False
        Me.TxtEmpType7.HasAssociateLabel = False
        Me.TxtEmpType7.Location = New System.Drawing.Point(392, 228)
        Me.TxtEmpType7.MaxLength = 2
        Me.TxtEmpType7.MoneyPrecision = 2
        Me.TxtEmpType7.Name = "TxtEmpType7"
        Me.TxtEmpType7.Size = New System.Drawing.Size(27, 20)
        Me.TxtEmpType7.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtEmpType7.StripTabsFromClipboardText = True
        Me.TxtEmpType7.TabIndex = 47
        '
        'TxtEmpType6
        '
        Me.TxtEmpType6.AllowNegativeNumbers = False
        Me.TxtEmpType6.AssociateLabel = Nothing
        Me.TxtEmpType6.AssociateLabelAutoSize = False
        Me.TxtEmpType6.AssociateLabelHighlightOnFocus = False
        Me.TxtEmpType6.AssociateLabelPadding = 0
        Me.TxtEmpType6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtEmpType6.AssociateLabelText = Nothing
        Me.TxtEmpType6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtEmpType6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtEmpType6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtEmpType6.ChangeBackColorOnFocus = True
        Me.TxtEmpType6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Any
        Me.TxtEmpType6.Editable = True
        Me.TxtEmpType6.EnforceLowerCase = False
        Me.TxtEmpType6.EnforceNormalCase = False
        Me.TxtEmpType6.EnforceUpperCase = False
        Me.TxtEmpType6.HasAssociateLabel = False
        Me.TxtEmpType6.Location = New System.Drawing.Point(359, 228)
        Me.TxtEmpType6.MaxLength = 2
        Me.TxtEmpType6.MoneyPrecision = 2
        Me.TxtEmpType6.Name = "TxtEmpType6"
        Me.TxtEmpType6.Size = New System.Drawing.Size(27, 20)
        Me.TxtEmpType6.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtEmpType6.StripTabsFromClipboardText = True
        Me.TxtEmpType6.TabIndex = 46
        '
        'TxtEmpType5
        '
        Me.TxtEmpType5.AllowNegativeNumbers = False
        Me.TxtEmpType5.AssociateLabel = Nothing
        Me.TxtEmpType5.AssociateLabelAutoSize = False
        Me.TxtEmpType5.AssociateLabelHighlightOnFocus = False
        Me.TxtEmpType5.AssociateLabelPadding = 0
        Me.TxtEmpType5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtEmpType5.AssociateLabelText = Nothing
        Me.TxtEmpType5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtEmpType5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtEmpType5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtEmpType5.ChangeBackColorOnFocus = True
        Me.TxtEmpType5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Any
        Me.TxtEmpType5.Editable = True
        Me.TxtEmpType5.EnforceLowerCase = False
        Me.TxtEmpType5.EnforceNormalCase = False
        Me.TxtEmpType5.EnforceUpperCase = False
        Me.TxtEmpType5.HasAssociateLabel = False
        Me.TxtEmpType5.Location = New System.Drawing.Point(326, 228)
        Me.TxtEmpType5.MaxLength = 2
        Me.TxtEmpType5.MoneyPrecision = 2
        Me.TxtEmpType5.Name = "TxtEmpType5"
        Me.TxtEmpType5.Size = New System.Drawing.Size(27, 20)
        Me.TxtEmpType5.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtEmpType5.StripTabsFromClipboardText = True
        Me.TxtEmpType5.TabIndex = 45
        '
        'TxtEmpType4
        '
        Me.TxtEmpType4.AllowNegativeNumbers = False
        Me.TxtEmpType4.AssociateLabel = Nothing
        Me.TxtEmpType4.AssociateLabelAutoSize = False
        Me.TxtEmpType4.AssociateLabelHighlightOnFocus = False
        Me.TxtEmpType4.AssociateLabelPadding = 0
        Me.TxtEmpType4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtEmpType4.AssociateLabelText = Nothing
        Me.TxtEmpType4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtEmpType4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtEmpType4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtEmpType4.ChangeBackColorOnFocus = True
        Me.TxtEmpType4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Any
        Me.TxtEmpType4.Editable = True
        Me.TxtEmpType4.EnforceLowerCase = False
        Me.TxtEmpType4.EnforceNormalCase = False
        Me.TxtEmpType4.EnforceUpperCase = False
        Me.TxtEmpType4.HasAssociateLabel = False
        Me.TxtEmpType4.Location = New System.Drawing.Point(293, 228)
        Me.TxtEmpType4.MaxLength = 2
        Me.TxtEmpType4.MoneyPrecision = 2
        Me.TxtEmpType4.Name = "TxtEmpType4"
        Me.TxtEmpType4.Size = New System.Drawing.Size(27, 20)
        Me.TxtEmpType4.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtEmpType4.StripTabsFromClipboardText = True
        Me.TxtEmpType4.TabIndex = 44
        '
        'TxtEmpType3
        '
        Me.TxtEmpType3.AllowNegativeNumbers = False
        Me.TxtEmpType3.AssociateLabel = Nothing
        Me.TxtEmpType3.AssociateLabelAutoSize = False
        Me.TxtEmpType3.AssociateLabelHighlightOnFocus = False
        Me.TxtEmpType3.AssociateLabelPadding = 0
        Me.TxtEmpType3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtEmpType3.AssociateLabelText = Nothing
        Me.TxtEmpType3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtEmpType3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtEmpType3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtEmpType3.ChangeBackColorOnFocus = True
        Me.TxtEmpType3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Any
        Me.TxtEmpType3.Editable = True
        Me.TxtEmpType3.EnforceLowerCase = False
        Me.TxtEmpType3.EnforceNormalCase = False
        Me.TxtEmpType3.EnforceUpperCase = False
        Me.TxtEmpType3.HasAssociateLabel = False
        Me.TxtEmpType3.Location = New System.Drawing.Point(260, 228)
        Me.TxtEmpType3.MaxLength = 2
        Me.TxtEmpType3.MoneyPrecision = 2
        Me.TxtEmpType3.Name = "TxtEmpType3"
        Me.TxtEmpType3.Size = New System.Drawing.Size(27, 20)
        Me.TxtEmpType3.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtEmpType3.StripTabsFromClipboardText = True
        Me.TxtEmpType3.TabIndex = 43
        '
        'TxtEmpType2
        '
        Me.TxtEmpType2.AllowNegativeNumbers = False
        Me.TxtEmpType2.AssociateLabel = Nothing
        Me.TxtEmpType2.AssociateLabelAutoSize = False
        Me.TxtEmpType2.AssociateLabelHighlightOnFocus = False
        Me.TxtEmpType2.AssociateLabelPadding = 0
        Me.TxtEmpType2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtEmpType2.AssociateLabelText = Nothing
        Me.TxtEmpType2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtEmpType2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtEmpType2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtEmpType2.ChangeBackColorOnFocus = True
        Me.TxtEmpType2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Any
        Me.TxtEmpType2.Editable = True
        Me.TxtEmpType2.EnforceLowerCase = False
        Me.TxtEmpType2.EnforceNormalCase = False
        Me.TxtEmpType2.EnforceUpperCase = False
        Me.TxtEmpType2.HasAssociateLabel = False
        Me.TxtEmpType2.Location = New System.Drawing.Point(227, 228)
        Me.TxtEmpType2.MaxLength = 2
        Me.TxtEmpType2.MoneyPrecision = 2
        Me.TxtEmpType2.Name = "TxtEmpType2"
        Me.TxtEmpType2.Size = New System.Drawing.Size(27, 20)
        Me.TxtEmpType2.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtEmpType2.StripTabsFromClipboardText = True
        Me.TxtEmpType2.TabIndex = 42
        '
        'TxtEmpType1
        '
        Me.TxtEmpType1.AllowNegativeNumbers = False
        Me.TxtEmpType1.AssociateLabel = Nothing
        Me.TxtEmpType1.AssociateLabelAutoSize = False
        Me.TxtEmpType1.AssociateLabelHighlightOnFocus = False
        Me.TxtEmpType1.AssociateLabelPadding = 0
        Me.TxtEmpType1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtEmpType1.AssociateLabelText = Nothing
        Me.TxtEmpType1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtEmpType1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtEmpType1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtEmpType1.ChangeBackColorOnFocus = True
        Me.TxtEmpType1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Any
        Me.TxtEmpType1.Editable = True
        Me.TxtEmpType1.EnforceLowerCase = False
        Me.TxtEmpType1.EnforceNormalCase = False
        Me.TxtEmpType1.EnforceUpperCase = False
        Me.TxtEmpType1.HasAssociateLabel = False
        Me.TxtEmpType1.Location = New System.Drawing.Point(194, 228)
        Me.TxtEmpType1.MaxLength = 2
        Me.TxtEmpType1.MoneyPrecision = 2
        Me.TxtEmpType1.Name = "TxtEmpType1"
        Me.TxtEmpType1.Size = New System.Drawing.Size(27, 20)
        Me.TxtEmpType1.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtEmpType1.StripTabsFromClipboardText = True
        Me.TxtEmpType1.TabIndex = 41
        '
        'TeltanorLabel5
        '
        Me.TeltanorLabel5.AutoSize = True
        Me.TeltanorLabel5.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel5.BorderWidth = 1.3!
        Me.TeltanorLabel5.Location = New System.Drawing.Point(98, 231)
        Me.TeltanorLabel5.Name = "TeltanorLabel5"
        Me.TeltanorLabel5.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.Size = New System.Drawing.Size(58, 13)
        Me.TeltanorLabel5.TabIndex = 278
        Me.TeltanorLabel5.Text = "Emp Type:"
        Me.TeltanorLabel5.WillDrawBorder = True
        '
        'TxtRC10
        '
        Me.TxtRC10.AllowNegativeNumbers = False
        Me.TxtRC10.AssociateLabel = Nothing
        Me.TxtRC10.AssociateLabelAutoSize = False
        Me.TxtRC10.AssociateLabelHighlightOnFocus = False
        Me.TxtRC10.AssociateLabelPadding = 0
        Me.TxtRC10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtRC10.AssociateLabelText = Nothing
        Me.TxtRC10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtRC10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtRC10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtRC10.ChangeBackColorOnFocus = True
        Me.TxtRC10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumericOnly
        Me.TxtRC10.Editable = True
        Me.TxtRC10.EnforceLowerCase = False
        Me.TxtRC10.EnforceNormalCase = False
        Me.TxtRC10.EnforceUpperCase = False
        Me.TxtRC10.HasAssociateLabel = False
        Me.TxtRC10.Location = New System.Drawing.Point(491, 254)
        Me.TxtRC10.MaxLength = 2
        Me.TxtRC10.MoneyPrecision = 2
        Me.TxtRC10.Name = "TxtRC10"
        Me.TxtRC10.Size = New System.Drawing.Size(27, 20)
        Me.TxtRC10.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtRC10.StripTabsFromClipboardText = True
        Me.TxtRC10.TabIndex = 60
        '
        'TxtRC9
        '
        Me.TxtRC9.AllowNegativeNumbers = False
        Me.TxtRC9.AssociateLabel = Nothing
        Me.TxtRC9.AssociateLabelAutoSize = False
        Me.TxtRC9.AssociateLabelHighlightOnFocus = False
        Me.TxtRC9.AssociateLabelPadding = 0
        Me.TxtRC9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtRC9.AssociateLabelText = Nothing
        Me.TxtRC9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtRC9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtRC9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtRC9.ChangeBackColorOnFocus = True
        Me.TxtRC9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumericOnly
        Me.TxtRC9.Editable = True
        Me.TxtRC9.EnforceLowerCase = False
        Me.TxtRC9.EnforceNormalCase = False
        Me.TxtRC9.EnforceUpperCase = False
        Me.TxtRC9.HasAssociateLabel = False
        Me.TxtRC9.Location = New System.Drawing.Point(458, 254)
        Me.TxtRC9.MaxLength = 2
        Me.TxtRC9.MoneyPrecision = 2
        Me.TxtRC9.Name = "TxtRC9"
        Me.TxtRC9.Size = New System.Drawing.Size(27, 20)
        Me.TxtRC9.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtRC9.StripTabsFromClipboardText = True
        Me.TxtRC9.TabIndex = 59
        '
        'TxtRC8
        '
        Me.TxtRC8.AllowNegativeNumbers = False
        Me.TxtRC8.AssociateLabel = Nothing
        Me.TxtRC8.AssociateLabelAutoSize = False
        Me.TxtRC8.AssociateLabelHighlightOnFocus = False
        Me.TxtRC8.AssociateLabelPadding = 0
        Me.TxtRC8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtRC8.AssociateLabelText = Nothing
        Me.TxtRC8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtRC8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtRC8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtRC8.ChangeBackColorOnFocus = True
        Me.TxtRC8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumericOnly
        Me.TxtRC8.Editable = True
        Me.TxtRC8.EnforceLowerCase = False
        Me.TxtRC8.EnforceNormalCase = False
        Me.TxtRC8.EnforceUpperCase = False
        Me.TxtRC8.HasAssociateLabel = False
        Me.TxtRC8.Location = New System.Drawing.Point(425, 254)
        Me.TxtRC8.MaxLength = 2
        Me.TxtRC8.MoneyPrecision = 2
        Me.TxtRC8.Name = "TxtRC8"
        Me.TxtRC8.Size = New System.Drawing.Size(27, 20)
        Me.TxtRC8.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtRC8.StripTabsFromClipboardText = True
        Me.TxtRC8.TabIndex = 58
        '
        'TxtRC7
        '
        Me.TxtRC7.AllowNegativeNumbers = False
        Me.TxtRC7.AssociateLabel = Nothing
        Me.TxtRC7.AssociateLabelAutoSize = False
        Me.TxtRC7.AssociateLabelHighlightOnFocus = False
        Me.TxtRC7.AssociateLabelPadding = 0
        Me.TxtRC7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtRC7.AssociateLabelText = Nothing
        Me.TxtRC7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtRC7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtRC7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtRC7.ChangeBackColorOnFocus = True
        Me.TxtRC7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumericOnly
        Me.TxtRC7.Editable = True
        Me.TxtRC7.EnforceLowerCase = False
        Me.TxtRC7.EnforceNormalCase = False
        Me.TxtRC7.EnforceUpperCase = False
        Me.TxtRC7.HasAssociateLabel = False
        Me.TxtRC7.Location = New System.Drawing.Point(392, 254)
        Me.TxtRC7.MaxLength = 2
        Me.TxtRC7.MoneyPrecision = 2
        Me.TxtRC7.Name = "TxtRC7"
        Me.TxtRC7.Size = New System.Drawing.Size(27, 20)
        Me.TxtRC7.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtRC7.StripTabsFromClipboardText = True
        Me.TxtRC7.TabIndex = 57
        '
        'TxtRC6
        '
        Me.TxtRC6.AllowNegativeNumbers = False
        Me.TxtRC6.AssociateLabel = Nothing
        Me.TxtRC6.AssociateLabelAutoSize = False
        Me.TxtRC6.AssociateLabelHighlightOnFocus = False
        Me.TxtRC6.AssociateLabelPadding = 0
        Me.TxtRC6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtRC6.AssociateLabelText = Nothing
        Me.TxtRC6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtRC6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtRC6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtRC6.ChangeBackColorOnFocus = True
        Me.TxtRC6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumericOnly
        Me.TxtRC6.Editable = True
        Me.TxtRC6.EnforceLowerCase = False
        Me.TxtRC6.EnforceNormalCase = False
        Me.TxtRC6.EnforceUpperCase = False
        Me.TxtRC6.HasAssociateLabel = False
        Me.TxtRC6.Location = New System.Drawing.Point(359, 254)
        Me.TxtRC6.MaxLength = 2
        Me.TxtRC6.MoneyPrecision = 2
        Me.TxtRC6.Name = "TxtRC6"
        Me.TxtRC6.Size = New System.Drawing.Size(27, 20)
        Me.TxtRC6.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtRC6.StripTabsFromClipboardText = True
        Me.TxtRC6.TabIndex = 56
        '
        'TxtRC5
        '
        Me.TxtRC5.AllowNegativeNumbers = False
        Me.TxtRC5.AssociateLabel = Nothing
        Me.TxtRC5.AssociateLabelAutoSize = False
        Me.TxtRC5.AssociateLabelHighlightOnFocus = False
        Me.TxtRC5.AssociateLabelPadding = 0
        Me.TxtRC5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtRC5.AssociateLabelText = Nothing
        Me.TxtRC5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtRC5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtRC5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtRC5.ChangeBackColorOnFocus = True
        Me.TxtRC5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumericOnly
        Me.TxtRC5.Editable = True
        Me.TxtRC5.EnforceLowerCase = False
        Me.TxtRC5.EnforceNormalCase = False
        Me.TxtRC5.EnforceUpperCase = False
        Me.TxtRC5.HasAssociateLabel = False
        Me.TxtRC5.Location = New System.Drawing.Point(326, 254)
        Me.TxtRC5.MaxLength = 2
        Me.TxtRC5.MoneyPrecision = 2
        Me.TxtRC5.Name = "TxtRC5"
        Me.TxtRC5.Size = New System.Drawing.Size(27, 20)
        Me.TxtRC5.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtRC5.StripTabsFromClipboardText = True
        Me.TxtRC5.TabIndex = 55
        '
        'TxtRC4
        '
        Me.TxtRC4.AllowNegativeNumbers = False
        Me.TxtRC4.AssociateLabel = Nothing
        Me.TxtRC4.AssociateLabelAutoSize = False
        Me.TxtRC4.AssociateLabelHighlightOnFocus = False
        Me.TxtRC4.AssociateLabelPadding = 0
        Me.TxtRC4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtRC4.AssociateLabelText = Nothing
        Me.TxtRC4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtRC4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtRC4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtRC4.ChangeBackColorOnFocus = True
        Me.TxtRC4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumericOnly
        Me.TxtRC4.Editable = True
        Me.TxtRC4.EnforceLowerCase = False
        Me.TxtRC4.EnforceNormalCase = False
        Me.TxtRC4.EnforceUpperCase = False
        Me.TxtRC4.HasAssociateLabel = False
        Me.TxtRC4.Location = New System.Drawing.Point(293, 254)
        Me.TxtRC4.MaxLength = 2
        Me.TxtRC4.MoneyPrecision = 2
        Me.TxtRC4.Name = "TxtRC4"
        Me.TxtRC4.Size = New System.Drawing.Size(27, 20)
        Me.TxtRC4.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtRC4.StripTabsFromClipboardText = True
        Me.TxtRC4.TabIndex = 54
        '
        'TxtRC3
        '
        Me.TxtRC3.AllowNegativeNumbers = False
        Me.TxtRC3.AssociateLabel = Nothing
        Me.TxtRC3.AssociateLabelAutoSize = False
        Me.TxtRC3.AssociateLabelHighlightOnFocus = False
        Me.TxtRC3.AssociateLabelPadding = 0
        Me.TxtRC3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtRC3.AssociateLabelText = Nothing
        Me.TxtRC3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtRC3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtRC3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtRC3.ChangeBackColorOnFocus = True
        Me.TxtRC3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumericOnly
        Me.TxtRC3.Editable = True
        Me.TxtRC3.EnforceLowerCase = False
        Me.TxtRC3.EnforceNormalCase = False
        Me.TxtRC3.EnforceUpperCase = False
        Me.TxtRC3.HasAssociateLabel = False
        Me.TxtRC3.Location = New System.Drawing.Point(260, 254)
        Me.TxtRC3.MaxLength = 2
        Me.TxtRC3.MoneyPrecision = 2
        Me.TxtRC3.Name = "TxtRC3"
        Me.TxtRC3.Size = New System.Drawing.Size(27, 20)
        Me.TxtRC3.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtRC3.StripTabsFromClipboardText = True
        Me.TxtRC3.TabIndex = 53
        '
        'TxtRC2
        '
        Me.TxtRC2.AllowNegativeNumbers = False
        Me.TxtRC2.AssociateLabel = Nothing
        Me.TxtRC2.AssociateLabelAutoSize = False
        Me.TxtRC2.AssociateLabelHighlightOnFocus = False
        Me.TxtRC2.AssociateLabelPadding = 0
        Me.TxtRC2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtRC2.AssociateLabelText = Nothing
        Me.TxtRC2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtRC2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtRC2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtRC2.ChangeBackColorOnFocus = True
        Me.TxtRC2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumericOnly
        Me.TxtRC2.Editable = True
        Me.TxtRC2.EnforceLowerCase = False
        Me.TxtRC2.EnforceNormalCase = False
        Me.TxtRC2.EnforceUpperCase = False
        Me.TxtRC2.HasAssociateLabel = False
        Me.TxtRC2.Location = New System.Drawing.Point(227, 254)
        Me.TxtRC2.MaxLength = 2
        Me.TxtRC2.MoneyPrecision = 2
        Me.TxtRC2.Name = "TxtRC2"
        Me.TxtRC2.Size = New System.Drawing.Size(27, 20)
        Me.TxtRC2.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtRC2.StripTabsFromClipboardText = True
        Me.TxtRC2.TabIndex = 52
        '
        'TxtRC1
        '
        Me.TxtRC1.AllowNegativeNumbers = False
        Me.TxtRC1.AssociateLabel = Nothing
        Me.TxtRC1.AssociateLabelAutoSize = False
        Me.TxtRC1.AssociateLabelHighlightOnFocus = False
        Me.TxtRC1.AssociateLabelPadding = 0
        Me.TxtRC1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtRC1.AssociateLabelText = Nothing
        Me.TxtRC1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtRC1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtRC1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtRC1.ChangeBackColorOnFocus = True
        Me.TxtRC1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumericOnly
        Me.TxtRC1.Editable = True
        Me.TxtRC1.EnforceLowerCase = False
        Me.TxtRC1.EnforceNormalCase = False
        Me.TxtRC1.EnforceUpperCase = False
        Me.TxtRC1.HasAssociateLabel = False
        Me.TxtRC1.Location = New System.Drawing.Point(194, 254)
        Me.TxtRC1.MaxLength = 2
        Me.TxtRC1.MoneyPrecision = 2
        Me.TxtRC1.Name = "TxtRC1"
        Me.TxtRC1.Size = New System.Drawing.Size(27, 20)
        Me.TxtRC1.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtRC1.StripTabsFromClipboardText = True
        Me.TxtRC1.TabIndex = 51
        '
        'TeltanorLabel6
        '
        Me.TeltanorLabel6.AutoSize = True
        Me.TeltanorLabel6.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel6.BorderWidth = 1.3!
        Me.TeltanorLabel6.Location = New System.Drawing.Point(101, 257)
        Me.TeltanorLabel6.Name = "TeltanorLabel6"
        Me.TeltanorLabel6.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.Size = New System.Drawing.Size(55, 13)
        Me.TeltanorLabel6.TabIndex = 289
        Me.TeltanorLabel6.Text = "Rpt Code:"
        Me.TeltanorLabel6.WillDrawBorder = True
        '
        'DtpExtDateFrom
        '
        Me.DtpExtDateFrom.AssociateLabel = Nothing
        Me.DtpExtDateFrom.AssociateLabelAutoSize = False
        Me.DtpExtDateFrom.AssociateLabelHighlightOnFocus = False
        Me.DtpExtDateFrom.AssociateLabelPadding = 0
        Me.DtpExtDateFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.DtpExtDateFrom.AssociateLabelText = Nothing
        Me.DtpExtDateFrom.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.DtpExtDateFrom.ChangeBackColorOnFocus = True
        Me.DtpExtDateFrom.CustomFormat = "MM/dd/yyyy"
        Me.DtpExtDateFrom.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.ConvertToMaxValue
        Me.DtpExtDateFrom.DateOnScreen = New Date(2007, 6, 11, 0, 0, 0, 0)
        Me.DtpExtDateFrom.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.DaddShortMonthAndYear
        Me.DtpExtDateFrom.Editable = True
        Me.DtpExtDateFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtpExtDateFrom.HasAssociateLabel = False
        Me.DtpExtDateFrom.Location = New System.Drawing.Point(194, 280)
        Me.DtpExtDateFrom.Name = "DtpExtDateFrom"
        Me.DtpExtDateFrom.Size = New System.Drawing.Size(92, 20)
        Me.DtpExtDateFrom.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.NormalStyle
        Me.DtpExtDateFrom.TabIndex = 61
        Me.DtpExtDateFrom.TabStop = False
        Me.DtpExtDateFrom.Value = New Date(2007, 6, 11, 0, 0, 0, 0)
        '
        'qlblPayDate
        '
        Me.qlblPayDate.AutoSize = True
        Me.qlblPayDate.BorderColor = System.Drawing.Color.Blue
        Me.qlblPayDate.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblPayDate.BorderWidth = 1.3!
        Me.qlblPayDate.Location = New System.Drawing.Point(111, 284)
        Me.qlblPayDate.Name = "qlblPayDate"
        Me.qlblPayDate.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblPayDate.Size = New System.Drawing.Size(77, 13)
        Me.qlblPayDate.TabIndex = 233
        Me.qlblPayDate.Text = "Ext Date From:"
        Me.qlblPayDate.WillDrawBorder = True
        '
        'DtpExtDateTo
        '
        Me.DtpExtDateTo.AssociateLabel = Nothing
        Me.DtpExtDateTo.AssociateLabelAutoSize = False
        Me.DtpExtDateTo.AssociateLabelHighlightOnFocus = False
        Me.DtpExtDateTo.AssociateLabelPadding = 0
        Me.DtpExtDateTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.DtpExtDateTo.AssociateLabelText = Nothing
        Me.DtpExtDateTo.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.DtpExtDateTo.ChangeBackColorOnFocus = True
        Me.DtpExtDateTo.CustomFormat = "MM/dd/yyyy"
        Me.DtpExtDateTo.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.ConvertToMaxValue
        Me.DtpExtDateTo.DateOnScreen = New Date(2007, 6, 11, 0, 0, 0, 0)
        Me.DtpExtDateTo.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.DaddShortMonthAndYear
        Me.DtpExtDateTo.Editable = True
        Me.DtpExtDateTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtpExtDateTo.HasAssociateLabel = False
        Me.DtpExtDateTo.Location = New System.Drawing.Point(321, 280)
        Me.DtpExtDateTo.Name = "DtpExtDateTo"
        Me.DtpExtDateTo.Size = New System.Drawing.Size(92, 20)
        Me.DtpExtDateTo.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.NormalStyle
        Me.DtpExtDateTo.TabIndex = 62
        Me.DtpExtDateTo.TabStop = False
        Me.DtpExtDateTo.Value = New Date(2007, 6, 11, 0, 0, 0, 0)
        '
        'TeltanorLabel7
        '
        Me.TeltanorLabel7.AutoSize = True
        Me.TeltanorLabel7.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel7.BorderWidth = 1.3!
        Me.TeltanorLabel7.Location = New System.Drawing.Point(292, 284)
        Me.TeltanorLabel7.Name = "TeltanorLabel7"
        Me.TeltanorLabel7.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.Size = New System.Drawing.Size(23, 13)
        Me.TeltanorLabel7.TabIndex = 300
        Me.TeltanorLabel7.Text = "To:"
        Me.TeltanorLabel7.WillDrawBorder = True
        '
        'TeltanorLabel8
        '
        Me.TeltanorLabel8.AutoSize = True
        Me.TeltanorLabel8.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel8.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel8.BorderWidth = 1.3!
        Me.TeltanorLabel8.Location = New System.Drawing.Point(292, 310)
        Me.TeltanorLabel8.Name = "TeltanorLabel8"
        Me.TeltanorLabel8.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel8.Size = New System.Drawing.Size(23, 13)
        Me.TeltanorLabel8.TabIndex = 304
        Me.TeltanorLabel8.Text = "To:"
        Me.TeltanorLabel8.WillDrawBorder = True
        '
        'DtpRptDateTo
        '
        Me.DtpRptDateTo.AssociateLabel = Nothing
        Me.DtpRptDateTo.AssociateLabelAutoSize = False
        Me.DtpRptDateTo.AssociateLabelHighlightOnFocus = False
        Me.DtpRptDateTo.AssociateLabelPadding = 0
        Me.DtpRptDateTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.DtpRptDateTo.AssociateLabelText = Nothing
        Me.DtpRptDateTo.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.DtpRptDateTo.ChangeBackColorOnFocus = True
        Me.DtpRptDateTo.CustomFormat = "MM/dd/yyyy"
        Me.DtpRptDateTo.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.ConvertToMaxValue
        Me.DtpRptDateTo.DateOnScreen = New Date(2007, 6, 11, 0, 0, 0, 0)
        Me.DtpRptDateTo.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.DaddShortMonthAndYear
        Me.DtpRptDateTo.Editable = True
        Me.DtpRptDateTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtpRptDateTo.HasAssociateLabel = False
        Me.DtpRptDateTo.Location = New System.Drawing.Point(321, 306)
        Me.DtpRptDateTo.Name = "DtpRptDateTo"
        Me.DtpRptDateTo.Size = New System.Drawing.Size(92, 20)
        Me.DtpRptDateTo.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.NormalStyle
        Me.DtpRptDateTo.TabIndex = 64
        Me.DtpRptDateTo.TabStop = False
        Me.DtpRptDateTo.Value = New Date(2007, 6, 11, 0, 0, 0, 0)
        '
        'TeltanorLabel9
        '
        Me.TeltanorLabel9.AutoSize = True
        Me.TeltanorLabel9.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel9.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel9.BorderWidth = 1.3!
        Me.TeltanorLabel9.Location = New System.Drawing.Point(109, 310)
        Me.TeltanorLabel9.Name = "TeltanorLabel9"
        Me.TeltanorLabel9.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel9.Size = New System.Drawing.Size(79, 13)
        Me.TeltanorLabel9.TabIndex = 303
        Me.TeltanorLabel9.Text = "Rpt Date From:"
        Me.TeltanorLabel9.WillDrawBorder = True
        '
        'DtpRptDateFrom
        '
        Me.DtpRptDateFrom.AssociateLabel = Nothing
        Me.DtpRptDateFrom.AssociateLabelAutoSize = False
        Me.DtpRptDateFrom.AssociateLabelHighlightOnFocus = False
        Me.DtpRptDateFrom.AssociateLabelPadding = 0
        Me.DtpRptDateFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.DtpRptDateFrom.AssociateLabelText = Nothing
        Me.DtpRptDateFrom.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.DtpRptDateFrom.ChangeBackColorOnFocus = True
        Me.DtpRptDateFrom.CustomFormat = "MM/dd/yyyy"
        Me.DtpRptDateFrom.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.ConvertToMaxValue
        Me.DtpRptDateFrom.DateOnScreen = New Date(2007, 6, 11, 0, 0, 0, 0)
        Me.DtpRptDateFrom.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.DaddShortMonthAndYear
        Me.DtpRptDateFrom.Editable = True
        Me.DtpRptDateFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtpRptDateFrom.HasAssociateLabel = False
        Me.DtpRptDateFrom.Location = New System.Drawing.Point(194, 306)
        Me.DtpRptDateFrom.Name = "DtpRptDateFrom"
        Me.DtpRptDateFrom.Size = New System.Drawing.Size(92, 20)
        Me.DtpRptDateFrom.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.NormalStyle
        Me.DtpRptDateFrom.TabIndex = 63
        Me.DtpRptDateFrom.TabStop = False
        Me.DtpRptDateFrom.Value = New Date(2007, 6, 11, 0, 0, 0, 0)
        '
        'TxtDaysCont
        '
        Me.TxtDaysCont.AllowNegativeNumbers = False
        Me.TxtDaysCont.AssociateLabel = Nothing
        Me.TxtDaysCont.AssociateLabelAutoSize = False
        Me.TxtDaysCont.AssociateLabelHighlightOnFocus = False
        Me.TxtDaysCont.AssociateLabelPadding = 0
        Me.TxtDaysCont.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtDaysCont.AssociateLabelText = Nothing
        Me.TxtDaysCont.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtDaysCont.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtDaysCont.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtDaysCont.ChangeBackColorOnFocus = True
        Me.TxtDaysCont.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumericOnly
        Me.TxtDaysCont.Editable = True
        Me.TxtDaysCont.EnforceLowerCase = False
        Me.TxtDaysCont.EnforceNormalCase = False
        Me.TxtDaysCont.EnforceUpperCase = False
        Me.TxtDaysCont.HasAssociateLabel = False
        Me.TxtDaysCont.Location = New System.Drawing.Point(321, 343)
        Me.TxtDaysCont.MaxLength = 4
        Me.TxtDaysCont.MoneyPrecision = 2
        Me.TxtDaysCont.Name = "TxtDaysCont"
        Me.TxtDaysCont.Size = New System.Drawing.Size(36, 20)
        Me.TxtDaysCont.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtDaysCont.StripTabsFromClipboardText = True
        Me.TxtDaysCont.TabIndex = 65
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = True
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = 1.3!
        Me.TeltanorLabel2.Location = New System.Drawing.Point(146, 346)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(169, 13)
        Me.TeltanorLabel2.TabIndex = 305
        Me.TeltanorLabel2.Text = "Number of Days to be Contiguous:"
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'CboReportType
        '
        Me.CboReportType.AssociateLabel = Nothing
        Me.CboReportType.AssociateLabelAutoSize = False
        Me.CboReportType.AssociateLabelHighlightOnFocus = False
        Me.CboReportType.AssociateLabelPadding = 0
        Me.CboReportType.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.CboReportType.AssociateLabelText = Nothing
        Me.CboReportType.BackColor = System.Drawing.Color.White
        Me.CboReportType.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.CboReportType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboReportType.Editable = True
        Me.CboReportType.FormattingEnabled = True
        Me.CboReportType.GrowOnGotFocus = False
        Me.CboReportType.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrow
        Me.CboReportType.HasAssociateLabel = False
        Me.CboReportType.IsMasterFile = False
        Me.CboReportType.Location = New System.Drawing.Point(321, 423)
        Me.CboReportType.Name = "CboReportType"
        Me.CboReportType.Size = New System.Drawing.Size(123, 21)
        Me.CboReportType.TabIndex = 68
        '
        'TeltanorLabel10
        '
        Me.TeltanorLabel10.AutoSize = True
        Me.TeltanorLabel10.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel10.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel10.BorderWidth = 1.3!
        Me.TeltanorLabel10.Location = New System.Drawing.Point(185, 426)
        Me.TeltanorLabel10.Name = "TeltanorLabel10"
        Me.TeltanorLabel10.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel10.Size = New System.Drawing.Size(130, 13)
        Me.TeltanorLabel10.TabIndex = 309
        Me.TeltanorLabel10.Text = "Summary or Detail Report:"
        Me.TeltanorLabel10.WillDrawBorder = True
        '
        'CboPrint
        '
        Me.CboPrint.AssociateLabel = Nothing
        Me.CboPrint.AssociateLabelAutoSize = False
        Me.CboPrint.AssociateLabelHighlightOnFocus = False
        Me.CboPrint.AssociateLabelPadding = 0
        Me.CboPrint.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.CboPrint.AssociateLabelText = Nothing
        Me.CboPrint.BackColor = System.Drawing.Color.White
        Me.CboPrint.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.CboPrint.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboPrint.Editable = True
        Me.CboPrint.FormattingEnabled = True
        Me.CboPrint.GrowOnGotFocus = False
        Me.CboPrint.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrow
        Me.CboPrint.HasAssociateLabel = False
        Me.CboPrint.IsMasterFile = False
        Me.CboPrint.Location = New System.Drawing.Point(321, 450)
        Me.CboPrint.Name = "CboPrint"
        Me.CboPrint.Size = New System.Drawing.Size(55, 21)
        Me.CboPrint.TabIndex = 69
        '
        'TeltanorLabel11
        '
        Me.TeltanorLabel11.AutoSize = True
        Me.TeltanorLabel11.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel11.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel11.BorderWidth = 1.3!
        Me.TeltanorLabel11.Location = New System.Drawing.Point(113, 453)
        Me.TeltanorLabel11.Name = "TeltanorLabel11"
        Me.TeltanorLabel11.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel11.Size = New System.Drawing.Size(202, 13)
        Me.TeltanorLabel11.TabIndex = 310
        Me.TeltanorLabel11.Text = "Print Rehire Date / Sen Date / Barg Unit:"
        Me.TeltanorLabel11.WillDrawBorder = True
        '
        'TxtSSNMask
        '
        Me.TxtSSNMask.AllowNegativeNumbers = False
        Me.TxtSSNMask.AssociateLabel = Nothing
        Me.TxtSSNMask.AssociateLabelAutoSize = False
        Me.TxtSSNMask.AssociateLabelHighlightOnFocus = False
        Me.TxtSSNMask.AssociateLabelPadding = 0
        Me.TxtSSNMask.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.PositionLeft
        Me.TxtSSNMask.AssociateLabelText = Nothing
        Me.TxtSSNMask.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtSSNMask.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtSSNMask.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtSSNMask.ChangeBackColorOnFocus = True
        Me.TxtSSNMask.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumericOnly
        Me.TxtSSNMask.Editable = True
        Me.TxtSSNMask.EnforceLowerCase = False
        Me.TxtSSNMask.EnforceNormalCase = False
        Me.TxtSSNMask.EnforceUpperCase = False
        Me.TxtSSNMask.HasAssociateLabel = False
        Me.TxtSSNMask.Location = New System.Drawing.Point(321, 477)
        Me.TxtSSNMask.MaxLength = 1
        Me.TxtSSNMask.MoneyPrecision = 2
        Me.TxtSSNMask.Name = "TxtSSNMask"
        Me.TxtSSNMask.Size = New System.Drawing.Size(20, 20)
        Me.TxtSSNMask.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtSSNMask.StripTabsFromClipboardText = True
        Me.TxtSSNMask.TabIndex = 70
        '
        'TeltanorLabel12
        '
        Me.TeltanorLabel12.AutoSize = True
        Me.TeltanorLabel12.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel12.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel12.BorderWidth = 1.3!
        Me.TeltanorLabel12.Location = New System.Drawing.Point(201, 480)
        Me.TeltanorLabel12.Name = "TeltanorLabel12"
        Me.TeltanorLabel12.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel12.Size = New System.Drawing.Size(114, 13)
        Me.TeltanorLabel12.TabIndex = 312
        Me.TeltanorLabel12.Text = "SSN Mask Digits (0-9):"
        Me.TeltanorLabel12.WillDrawBorder = True
        '
        'BtnBargUnit
        '
        Me.BtnBargUnit.Location = New System.Drawing.Point(162, 198)
        Me.BtnBargUnit.Name = "BtnBargUnit"
        Me.BtnBargUnit.Size = New System.Drawing.Size(26, 26)
        Me.BtnBargUnit.TabIndex = 313
        Me.BtnBargUnit.TabStop = False
        Me.BtnBargUnit.UseVisualStyleBackColor = True
        '
        'BtnEmpType
        '
        Me.BtnEmpType.Location = New System.Drawing.Point(162, 224)
        Me.BtnEmpType.Name = "BtnEmpType"
        Me.BtnEmpType.Size = New System.Drawing.Size(26, 26)
        Me.BtnEmpType.TabIndex = 314
        Me.BtnEmpType.TabStop = False
        Me.BtnEmpType.UseVisualStyleBackColor = True
        '
        'BtnReportCode
        '
        Me.BtnReportCode.Location = New System.Drawing.Point(162, 250)
        Me.BtnReportCode.Name = "BtnReportCode"
        Me.BtnReportCode.Size = New System.Drawing.Size(26, 26)
        Me.BtnReportCode.TabIndex = 315
        Me.BtnReportCode.TabStop = False
        Me.BtnReportCode.UseVisualStyleBackColor = True
        '
        'BtnJC1
        '
        Me.BtnJC1.Location = New System.Drawing.Point(163, 53)
        Me.BtnJC1.Name = "BtnJC1"
        Me.BtnJC1.Size = New System.Drawing.Size(26, 26)
        Me.BtnJC1.TabIndex = 316
        Me.BtnJC1.TabStop = False
        Me.BtnJC1.UseVisualStyleBackColor = True
        '
        'BtnJC2
        '
        Me.BtnJC2.Location = New System.Drawing.Point(163, 79)
        Me.BtnJC2.Name = "BtnJC2"
        Me.BtnJC2.Size = New System.Drawing.Size(26, 26)
        Me.BtnJC2.TabIndex = 317
        Me.BtnJC2.TabStop = False
        Me.BtnJC2.UseVisualStyleBackColor = True
        '
        'BtnJC3
        '
        Me.BtnJC3.Location = New System.Drawing.Point(163, 105)
        Me.BtnJC3.Name = "BtnJC3"
        Me.BtnJC3.Size = New System.Drawing.Size(26, 26)
        Me.BtnJC3.TabIndex = 318
        Me.BtnJC3.TabStop = False
        Me.BtnJC3.UseVisualStyleBackColor = True
        '
        'BtnJC4
        '
        Me.BtnJC4.Location = New System.Drawing.Point(163, 131)
        Me.BtnJC4.Name = "BtnJC4"
        Me.BtnJC4.Size = New System.Drawing.Size(26, 26)
        Me.BtnJC4.TabIndex = 319
        Me.BtnJC4.TabStop = False
        Me.BtnJC4.UseVisualStyleBackColor = True
        '
        'BtnJC5
        '
        Me.BtnJC5.Location = New System.Drawing.Point(163, 157)
        Me.BtnJC5.Name = "BtnJC5"
        Me.BtnJC5.Size = New System.Drawing.Size(26, 26)
        Me.BtnJC5.TabIndex = 320
        Me.BtnJC5.TabStop = False
        Me.BtnJC5.UseVisualStyleBackColor = True
        '
        'BtnJC10
        '
        Me.BtnJC10.Location = New System.Drawing.Point(250, 157)
        Me.BtnJC10.Name = "BtnJC10"
        Me.BtnJC10.Size = New System.Drawing.Size(26, 26)
        Me.BtnJC10.TabIndex = 325
        Me.BtnJC10.TabStop = False
        Me.BtnJC10.UseVisualStyleBackColor = True
        '
        'BtnJC9
        '
        Me.BtnJC9.Location = New System.Drawing.Point(250, 131)
        Me.BtnJC9.Name = "BtnJC9"
        Me.BtnJC9.Size = New System.Drawing.Size(26, 26)
        Me.BtnJC9.TabIndex = 324
        Me.BtnJC9.TabStop = False
        Me.BtnJC9.UseVisualStyleBackColor = True
        '
        'BtnJC8
        '
        Me.BtnJC8.Location = New System.Drawing.Point(250, 105)
        Me.BtnJC8.Name = "BtnJC8"
        Me.BtnJC8.Size = New System.Drawing.Size(26, 26)
        Me.BtnJC8.TabIndex = 323
        Me.BtnJC8.TabStop = False
        Me.BtnJC8.UseVisualStyleBackColor = True
        '
        'BtnJC7
        '
        Me.BtnJC7.Location = New System.Drawing.Point(250, 79)
        Me.BtnJC7.Name = "BtnJC7"
        Me.BtnJC7.Size = New System.Drawing.Size(26, 26)
        Me.BtnJC7.TabIndex = 322
        Me.BtnJC7.TabStop = False
        Me.BtnJC7.UseVisualStyleBackColor = True
        '
        'BtnJC6
        '
        Me.BtnJC6.Location = New System.Drawing.Point(250, 53)
        Me.BtnJC6.Name = "BtnJC6"
        Me.BtnJC6.Size = New System.Drawing.Size(26, 26)
        Me.BtnJC6.TabIndex = 321
        Me.BtnJC6.TabStop = False
        Me.BtnJC6.UseVisualStyleBackColor = True
        '
        'UcSEN100
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.BtnJC10)
        Me.Controls.Add(Me.BtnJC9)
        Me.Controls.Add(Me.BtnJC8)
        Me.Controls.Add(Me.BtnJC7)
        Me.Controls.Add(Me.BtnJC6)
        Me.Controls.Add(Me.BtnJC5)
        Me.Controls.Add(Me.BtnJC4)
        Me.Controls.Add(Me.BtnJC3)
        Me.Controls.Add(Me.BtnJC2)
        Me.Controls.Add(Me.BtnJC1)
        Me.Controls.Add(Me.BtnReportCode)
        Me.Controls.Add(Me.BtnEmpType)
        Me.Controls.Add(Me.BtnBargUnit)
        Me.Controls.Add(Me.TeltanorLabel12)
        Me.Controls.Add(Me.TxtSSNMask)
        Me.Controls.Add(Me.CboReportType)
        Me.Controls.Add(Me.TeltanorLabel10)
        Me.Controls.Add(Me.CboPrint)
        Me.Controls.Add(Me.TeltanorLabel11)
        Me.Controls.Add(Me.TxtDaysCont)
        Me.Controls.Add(Me.TeltanorLabel2)
        Me.Controls.Add(Me.TeltanorLabel8)
        Me.Controls.Add(Me.TeltanorLabel9)
        Me.Controls.Add(Me.DtpRptDateTo)
        Me.Controls.Add(Me.DtpRptDateFrom)
        Me.Controls.Add(Me.TeltanorLabel7)
        Me.Controls.Add(Me.TxtRC10)
        Me.Controls.Add(Me.TxtRC9)
        Me.Controls.Add(Me.TxtRC8)
        Me.Controls.Add(Me.TxtRC7)
        Me.Controls.Add(Me.TxtRC6)
        Me.Controls.Add(Me.TxtRC5)
        Me.Controls.Add(Me.TxtRC4)
        Me.Controls.Add(Me.TxtRC3)
        Me.Controls.Add(Me.TxtRC2)
        Me.Controls.Add(Me.TxtRC1)
        Me.Controls.Add(Me.TeltanorLabel6)
        Me.Controls.Add(Me.TxtEmpType10)
        Me.Controls.Add(Me.TxtEmpType9)
        Me.Controls.Add(Me.TxtEmpType8)
        Me.Controls.Add(Me.TxtEmpType7)
        Me.Controls.Add(Me.TxtEmpType6)
        Me.Controls.Add(Me.TxtEmpType5)
        Me.Controls.Add(Me.TxtEmpType4)
        Me.Controls.Add(Me.TxtEmpType3)
        Me.Controls.Add(Me.TxtEmpType2)
        Me.Controls.Add(Me.TxtEmpType1)
        Me.Controls.Add(Me.TeltanorLabel5)
        Me.Controls.Add(Me.TxtBU10)
        Me.Controls.Add(Me.TxtBU9)
        Me.Controls.Add(Me.TxtBU8)
        Me.Controls.Add(Me.TxtBU7)
        Me.Controls.Add(Me.TxtBU6)
        Me.Controls.Add(Me.TxtBU5)
        Me.Controls.Add(Me.TxtBU4)
        Me.Controls.Add(Me.TxtBU3)
        Me.Controls.Add(Me.TxtBU2)
        Me.Controls.Add(Me.TxtBU1)
        Me.Controls.Add(Me.TeltanorLabel4)
        Me.Controls.Add(Me.TxtJobCode55)
        Me.Controls.Add(Me.TxtJobCode54)
        Me.Controls.Add(Me.TxtJobCode53)
        Me.Controls.Add(Me.TxtJobCode52)
        Me.Controls.Add(Me.TxtJobCode51)
        Me.Controls.Add(Me.TxtJobCode5)
        Me.Controls.Add(Me.TxtJobCode45)
        Me.Controls.Add(Me.TxtJobCode44)
        Me.Controls.Add(Me.TxtJobCode43)
        Me.Controls.Add(Me.TxtJobCode42)
        Me.Controls.Add(Me.TxtJobCode41)
        Me.Controls.Add(Me.TxtJobCode4)
        Me.Controls.Add(Me.TxtJobCode35)
        Me.Controls.Add(Me.TxtJobCode34)
        Me.Controls.Add(Me.TxtJobCode33)
        Me.Controls.Add(Me.TxtJobCode32)
        Me.Controls.Add(Me.TxtJobCode31)
        Me.Controls.Add(Me.TxtJobCode3)
        Me.Controls.Add(Me.TxtJobCode25)
        Me.Controls.Add(Me.TxtJobCode24)
        Me.Controls.Add(Me.TxtJobCode23)
        Me.Controls.Add(Me.TxtJobCode22)
        Me.Controls.Add(Me.TxtJobCode21)
        Me.Controls.Add(Me.TxtJobCode2)
        Me.Controls.Add(Me.TxtJobCode15)
        Me.Controls.Add(Me.TxtJobCode14)
        Me.Controls.Add(Me.TxtJobCode13)
        Me.Controls.Add(Me.TxtJobCode12)
        Me.Controls.Add(Me.TxtJobCode11)
        Me.Controls.Add(Me.TxtJobCode1)
        Me.Controls.Add(Me.TeltanorLabel1)
        Me.Controls.Add(Me.DtpExtDateTo)
        Me.Controls.Add(Me.qlblPayDate)
        Me.Controls.Add(Me.DtpExtDateFrom)
        Me.Controls.Add(Me.CboSortBy)
        Me.Controls.Add(Me.TeltanorLabel34)
        Me.Controls.Add(Me.TxtReportTitle)
        Me.Controls.Add(Me.qlblRepTitle3)
        Me.Controls.Add(Me.CboIncludeTerm)
        Me.Controls.Add(Me.TeltanorLabel3)
        Me.Name = "UcSEN100"
        Me.Size = New System.Drawing.Size(662, 519)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
