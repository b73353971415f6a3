Partial Class ucPAY802
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        qbttnSelections = New System.Windows.Forms.Button()
        TeltanorLabel14 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        qtxtSelectionTo6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtSelectionFrom6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        TeltanorLabel15 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        qtxtSelectionTo5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtSelectionFrom5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtSelection6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtSelection5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        TeltanorLabel12 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        qtxtSelectionTo4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtSelectionFrom4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        TeltanorLabel13 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        qtxtSelectionTo3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtSelectionFrom3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtSelection4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtSelection3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        TeltanorLabel11 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        qtxtSelectionTo2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtSelectionFrom2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        TeltanorLabel10 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        qtxtSelectionTo1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtSelectionFrom1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtSelection2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtSelection1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        TeltanorLabel9 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        TeltanorLabel8 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        TeltanorLabel7 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        TeltanorLabel6 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        qtxtThirdLineHeading9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtThirdLineHeading8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtThirdLineHeading7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtThirdLineHeading6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtThirdLineHeading5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtThirdLineHeading4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtThirdLineHeading3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtThirdLineHeading2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtThirdLineHeading1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtSecondLineHeading9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtSecondLineHeading8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtSecondLineHeading7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtSecondLineHeading6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtSecondLineHeading5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtSecondLineHeading4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtSecondLineHeading3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtSecondLineHeading2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtSecondLineHeading1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtFirstlineHeading9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtFirstlineHeading8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtFirstlineHeading7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtFirstlineHeading6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtFirstlineHeading5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtFirstlineHeading4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtFirstlineHeading3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtFirstlineHeading2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtFirstlineHeading1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtThirdLine9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtThirdLine8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtThirdLine7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtThirdLine6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        TeltanorLabel5 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        qtxtThirdLine5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtThirdLine4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtThirdLine3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtThirdLine2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtThirdLine1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qbttnLine3 = New System.Windows.Forms.Button()
        qtxtSecondLine9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtSecondLine8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtSecondLine7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtSecondLine6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        TeltanorLabel4 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        qtxtSecondLine5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtSecondLine4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtSecondLine3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtSecondLine2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtSecondLine1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qbttnLine2 = New System.Windows.Forms.Button()
        qtxtFirstline9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtFirstline8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtFirstline7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtFirstline6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        qtxtFirstline5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtFirstline4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtFirstline3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtFirstline2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtFirstline1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qbttnLine1 = New System.Windows.Forms.Button()
        TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        qtxtPayCode5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtPayCode4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtPayCode3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtPayCode2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtPayCode1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qbttnPayCode = New System.Windows.Forms.Button()
        qcmbBxSort = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        TeltanorLabel21 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        qtxtBxRpTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        TeltanorLabel22 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        qcmbDistrict = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        TeltanorLabel16 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        cmbEmployeeList = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        TeltanorLabel17 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        qtxtSSN20 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtSSN19 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtSSN18 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtSSN17 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtSSN16 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtSSN15 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtSSN14 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtSSN13 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtSSN12 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtSSN11 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtSSN10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtSSN9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtSSN8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtSSN7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtSSN6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtSSN5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtSSN4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtSSN3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtSSN2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        qtxtSSN1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.SuspendLayout()
        '
        'qbttnSelections
        '
        qbttnSelections.Location = New System.Drawing.Point(51, 421)
        qbttnSelections.Name = "qbttnSelections"
        qbttnSelections.Size = New System.Drawing.Size(26, 26)
        qbttnSelections.TabIndex = 382
        qbttnSelections.TabStop = False
        qbttnSelections.UseVisualStyleBackColor = True
        '
        'TeltanorLabel14
        '
        TeltanorLabel14.AutoSize = True
        TeltanorLabel14.BorderColor = System.Drawing.Color.Blue
        TeltanorLabel14.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        TeltanorLabel14.BorderWidth = CType(1.3!, Single)
        TeltanorLabel14.Location = New System.Drawing.Point(559, 480)
        TeltanorLabel14.Name = "TeltanorLabel14"
        TeltanorLabel14.OnFocusForeColor = System.Drawing.Color.Blue
        TeltanorLabel14.Size = New System.Drawing.Size(10, 13)
        TeltanorLabel14.TabIndex = 381
        TeltanorLabel14.Text = "-"
        TeltanorLabel14.WillDrawBorder = True
        '
        'qtxtSelectionTo6
        '
        qtxtSelectionTo6.AllowNegativeNumbers = False
        qtxtSelectionTo6.AssociateLabel = Nothing
        qtxtSelectionTo6.AssociateLabelAutoSize = False
        qtxtSelectionTo6.AssociateLabelHighlightOnFocus = False
        qtxtSelectionTo6.AssociateLabelPadding = 0
        qtxtSelectionTo6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        qtxtSelectionTo6.AssociateLabelText = Nothing
        qtxtSelectionTo6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtSelectionTo6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtSelectionTo6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        qtxtSelectionTo6.ChangeBackColorOnFocus = True
        qtxtSelectionTo6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits00To99
        qtxtSelectionTo6.Editable = True
        qtxtSelectionTo6.EnforceLowerCase = False
        qtxtSelectionTo6.EnforceNormalCase = False
        qtxtSelectionTo6.EnforceUpperCase = False
        qtxtSelectionTo6.HasAssociateLabel = False
        qtxtSelectionTo6.Location = New System.Drawing.Point(574, 477)
        qtxtSelectionTo6.MaxLength = 10
        qtxtSelectionTo6.MoneyPrecision = 2
        qtxtSelectionTo6.Name = "qtxtSelectionTo6"
        qtxtSelectionTo6.Size = New System.Drawing.Size(100, 20)
        qtxtSelectionTo6.StripTabsAndNewlinesFromClipboardText = False
        qtxtSelectionTo6.StripTabsFromClipboardText = True
        qtxtSelectionTo6.TabIndex = 74
        '
        'qtxtSelectionFrom6
        '
        qtxtSelectionFrom6.AllowNegativeNumbers = False
        qtxtSelectionFrom6.AssociateLabel = Nothing
        qtxtSelectionFrom6.AssociateLabelAutoSize = False
        qtxtSelectionFrom6.AssociateLabelHighlightOnFocus = False
        qtxtSelectionFrom6.AssociateLabelPadding = 0
        qtxtSelectionFrom6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        qtxtSelectionFrom6.AssociateLabelText = Nothing
        qtxtSelectionFrom6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtSelectionFrom6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtSelectionFrom6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        qtxtSelectionFrom6.ChangeBackColorOnFocus = True
        qtxtSelectionFrom6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits00To99
        qtxtSelectionFrom6.Editable = True
        qtxtSelectionFrom6.EnforceLowerCase = False
        qtxtSelectionFrom6.EnforceNormalCase = False
        qtxtSelectionFrom6.EnforceUpperCase = False
        qtxtSelectionFrom6.HasAssociateLabel = False
        qtxtSelectionFrom6.Location = New System.Drawing.Point(453, 477)
        qtxtSelectionFrom6.MaxLength = 10
        qtxtSelectionFrom6.MoneyPrecision = 2
        qtxtSelectionFrom6.Name = "qtxtSelectionFrom6"
        qtxtSelectionFrom6.Size = New System.Drawing.Size(100, 20)
        qtxtSelectionFrom6.StripTabsAndNewlinesFromClipboardText = False
        qtxtSelectionFrom6.StripTabsFromClipboardText = True
        qtxtSelectionFrom6.TabIndex = 73
        '
        'TeltanorLabel15
        '
        TeltanorLabel15.AutoSize = True
        TeltanorLabel15.BorderColor = System.Drawing.Color.Blue
        TeltanorLabel15.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        TeltanorLabel15.BorderWidth = CType(1.3!, Single)
        TeltanorLabel15.Location = New System.Drawing.Point(286, 480)
        TeltanorLabel15.Name = "TeltanorLabel15"
        TeltanorLabel15.OnFocusForeColor = System.Drawing.Color.Blue
        TeltanorLabel15.Size = New System.Drawing.Size(10, 13)
        TeltanorLabel15.TabIndex = 380
        TeltanorLabel15.Text = "-"
        TeltanorLabel15.WillDrawBorder = True
        '
        'qtxtSelectionTo5
        '
        qtxtSelectionTo5.AllowNegativeNumbers = False
        qtxtSelectionTo5.AssociateLabel = Nothing
        qtxtSelectionTo5.AssociateLabelAutoSize = False
        qtxtSelectionTo5.AssociateLabelHighlightOnFocus = False
        qtxtSelectionTo5.AssociateLabelPadding = 0
        qtxtSelectionTo5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        qtxtSelectionTo5.AssociateLabelText = Nothing
        qtxtSelectionTo5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtSelectionTo5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtSelectionTo5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        qtxtSelectionTo5.ChangeBackColorOnFocus = True
        qtxtSelectionTo5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits00To99
        qtxtSelectionTo5.Editable = True
        qtxtSelectionTo5.EnforceLowerCase = False
        qtxtSelectionTo5.EnforceNormalCase = False
        qtxtSelectionTo5.EnforceUpperCase = False
        qtxtSelectionTo5.HasAssociateLabel = False
        qtxtSelectionTo5.Location = New System.Drawing.Point(301, 477)
        qtxtSelectionTo5.MaxLength = 10
        qtxtSelectionTo5.MoneyPrecision = 2
        qtxtSelectionTo5.Name = "qtxtSelectionTo5"
        qtxtSelectionTo5.Size = New System.Drawing.Size(100, 20)
        qtxtSelectionTo5.StripTabsAndNewlinesFromClipboardText = False
        qtxtSelectionTo5.StripTabsFromClipboardText = True
        qtxtSelectionTo5.TabIndex = 72
        '
        'qtxtSelectionFrom5
        '
        qtxtSelectionFrom5.AllowNegativeNumbers = False
        qtxtSelectionFrom5.AssociateLabel = Nothing
        qtxtSelectionFrom5.AssociateLabelAutoSize = False
        qtxtSelectionFrom5.AssociateLabelHighlightOnFocus = False
        qtxtSelectionFrom5.AssociateLabelPadding = 0
        qtxtSelectionFrom5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        qtxtSelectionFrom5.AssociateLabelText = Nothing
        qtxtSelectionFrom5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtSelectionFrom5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtSelectionFrom5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        qtxtSelectionFrom5.ChangeBackColorOnFocus = True
        qtxtSelectionFrom5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits00To99
        qtxtSelectionFrom5.Editable = True
        qtxtSelectionFrom5.EnforceLowerCase = False
        qtxtSelectionFrom5.EnforceNormalCase = False
        qtxtSelectionFrom5.EnforceUpperCase = False
        qtxtSelectionFrom5.HasAssociateLabel = False
        qtxtSelectionFrom5.Location = New System.Drawing.Point(180, 477)
        qtxtSelectionFrom5.MaxLength = 10
        qtxtSelectionFrom5.MoneyPrecision = 2
        qtxtSelectionFrom5.Name = "qtxtSelectionFrom5"
        qtxtSelectionFrom5.Size = New System.Drawing.Size(100, 20)
        qtxtSelectionFrom5.StripTabsAndNewlinesFromClipboardText = False
        qtxtSelectionFrom5.StripTabsFromClipboardText = True
        qtxtSelectionFrom5.TabIndex = 71
        '
        'qtxtSelection6
        '
        qtxtSelection6.AllowNegativeNumbers = False
        qtxtSelection6.AssociateLabel = Nothing
        qtxtSelection6.AssociateLabelAutoSize = False
        qtxtSelection6.AssociateLabelHighlightOnFocus = False
        qtxtSelection6.AssociateLabelPadding = 0
        qtxtSelection6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        qtxtSelection6.AssociateLabelText = Nothing
        qtxtSelection6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtSelection6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtSelection6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        qtxtSelection6.ChangeBackColorOnFocus = True
        qtxtSelection6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits0To9
        qtxtSelection6.Editable = True
        qtxtSelection6.EnforceLowerCase = False
        qtxtSelection6.EnforceNormalCase = False
        qtxtSelection6.EnforceUpperCase = False
        qtxtSelection6.HasAssociateLabel = False
        qtxtSelection6.Location = New System.Drawing.Point(417, 477)
        qtxtSelection6.MaxLength = 2
        qtxtSelection6.MoneyPrecision = 2
        qtxtSelection6.Name = "qtxtSelection6"
        qtxtSelection6.Size = New System.Drawing.Size(30, 20)
        qtxtSelection6.StripTabsAndNewlinesFromClipboardText = False
        qtxtSelection6.StripTabsFromClipboardText = True
        qtxtSelection6.TabIndex = 358
        '
        'qtxtSelection5
        '
        qtxtSelection5.AllowNegativeNumbers = False
        qtxtSelection5.AssociateLabel = Nothing
        qtxtSelection5.AssociateLabelAutoSize = False
        qtxtSelection5.AssociateLabelHighlightOnFocus = False
        qtxtSelection5.AssociateLabelPadding = 0
        qtxtSelection5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        qtxtSelection5.AssociateLabelText = Nothing
        qtxtSelection5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtSelection5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtSelection5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        qtxtSelection5.ChangeBackColorOnFocus = True
        qtxtSelection5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits0To9
        qtxtSelection5.Editable = True
        qtxtSelection5.EnforceLowerCase = False
        qtxtSelection5.EnforceNormalCase = False
        qtxtSelection5.EnforceUpperCase = False
        qtxtSelection5.HasAssociateLabel = False
        qtxtSelection5.Location = New System.Drawing.Point(142, 477)
        qtxtSelection5.MaxLength = 2
        qtxtSelection5.MoneyPrecision = 2
        qtxtSelection5.Name = "qtxtSelection5"
        qtxtSelection5.Size = New System.Drawing.Size(30, 20)
        qtxtSelection5.StripTabsAndNewlinesFromClipboardText = False
        qtxtSelection5.StripTabsFromClipboardText = True
        qtxtSelection5.TabIndex = 355
        '
        'TeltanorLabel12
        '
        TeltanorLabel12.AutoSize = True
        TeltanorLabel12.BorderColor = System.Drawing.Color.Blue
        TeltanorLabel12.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        TeltanorLabel12.BorderWidth = CType(1.3!, Single)
        TeltanorLabel12.Location = New System.Drawing.Point(559, 454)
        TeltanorLabel12.Name = "TeltanorLabel12"
        TeltanorLabel12.OnFocusForeColor = System.Drawing.Color.Blue
        TeltanorLabel12.Size = New System.Drawing.Size(10, 13)
        TeltanorLabel12.TabIndex = 379
        TeltanorLabel12.Text = "-"
        TeltanorLabel12.WillDrawBorder = True
        '
        'qtxtSelectionTo4
        '
        qtxtSelectionTo4.AllowNegativeNumbers = False
        qtxtSelectionTo4.AssociateLabel = Nothing
        qtxtSelectionTo4.AssociateLabelAutoSize = False
        qtxtSelectionTo4.AssociateLabelHighlightOnFocus = False
        qtxtSelectionTo4.AssociateLabelPadding = 0
        qtxtSelectionTo4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        qtxtSelectionTo4.AssociateLabelText = Nothing
        qtxtSelectionTo4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtSelectionTo4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtSelectionTo4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        qtxtSelectionTo4.ChangeBackColorOnFocus = True
        qtxtSelectionTo4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits00To99
        qtxtSelectionTo4.Editable = True
        qtxtSelectionTo4.EnforceLowerCase = False
        qtxtSelectionTo4.EnforceNormalCase = False
        qtxtSelectionTo4.EnforceUpperCase = False
        qtxtSelectionTo4.HasAssociateLabel = False
        qtxtSelectionTo4.Location = New System.Drawing.Point(574, 451)
        qtxtSelectionTo4.MaxLength = 10
        qtxtSelectionTo4.MoneyPrecision = 2
        qtxtSelectionTo4.Name = "qtxtSelectionTo4"
        qtxtSelectionTo4.Size = New System.Drawing.Size(100, 20)
        qtxtSelectionTo4.StripTabsAndNewlinesFromClipboardText = False
        qtxtSelectionTo4.StripTabsFromClipboardText = True
        qtxtSelectionTo4.TabIndex = 70
        '
        'qtxtSelectionFrom4
        '
        qtxtSelectionFrom4.AllowNegativeNumbers = False
        qtxtSelectionFrom4.AssociateLabel = Nothing
        qtxtSelectionFrom4.AssociateLabelAutoSize = False
        qtxtSelectionFrom4.AssociateLabelHighlightOnFocus = False
        qtxtSelectionFrom4.AssociateLabelPadding = 0
        qtxtSelectionFrom4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        qtxtSelectionFrom4.AssociateLabelText = Nothing
        qtxtSelectionFrom4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtSelectionFrom4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtSelectionFrom4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        qtxtSelectionFrom4.ChangeBackColorOnFocus = True
        qtxtSelectionFrom4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits00To99
        qtxtSelectionFrom4.Editable = True
        qtxtSelectionFrom4.EnforceLowerCase = False
        qtxtSelectionFrom4.EnforceNormalCase = False
        qtxtSelectionFrom4.EnforceUpperCase = False
        qtxtSelectionFrom4.HasAssociateLabel = False
        qtxtSelectionFrom4.Location = New System.Drawing.Point(453, 451)
        qtxtSelectionFrom4.MaxLength = 10
        qtxtSelectionFrom4.MoneyPrecision = 2
        qtxtSelectionFrom4.Name = "qtxtSelectionFrom4"
        qtxtSelectionFrom4.Size = New System.Drawing.Size(100, 20)
        qtxtSelectionFrom4.StripTabsAndNewlinesFromClipboardText = False
        qtxtSelectionFrom4.StripTabsFromClipboardText = True
        qtxtSelectionFrom4.TabIndex = 69
        '
        'TeltanorLabel13
        '
        TeltanorLabel13.AutoSize = True
        TeltanorLabel13.BorderColor = System.Drawing.Color.Blue
        TeltanorLabel13.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        TeltanorLabel13.BorderWidth = CType(1.3!, Single)
        TeltanorLabel13.Location = New System.Drawing.Point(286, 454)
        TeltanorLabel13.Name = "TeltanorLabel13"
        TeltanorLabel13.OnFocusForeColor = System.Drawing.Color.Blue
        TeltanorLabel13.Size = New System.Drawing.Size(10, 13)
        TeltanorLabel13.TabIndex = 378
        TeltanorLabel13.Text = "-"
        TeltanorLabel13.WillDrawBorder = True
        '
        'qtxtSelectionTo3
        '
        qtxtSelectionTo3.AllowNegativeNumbers = False
        qtxtSelectionTo3.AssociateLabel = Nothing
        qtxtSelectionTo3.AssociateLabelAutoSize = False
        qtxtSelectionTo3.AssociateLabelHighlightOnFocus = False
        qtxtSelectionTo3.AssociateLabelPadding = 0
        qtxtSelectionTo3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        qtxtSelectionTo3.AssociateLabelText = Nothing
        qtxtSelectionTo3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtSelectionTo3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtSelectionTo3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        qtxtSelectionTo3.ChangeBackColorOnFocus = True
        qtxtSelectionTo3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits00To99
        qtxtSelectionTo3.Editable = True
        qtxtSelectionTo3.EnforceLowerCase = False
        qtxtSelectionTo3.EnforceNormalCase = False
        qtxtSelectionTo3.EnforceUpperCase = False
        qtxtSelectionTo3.HasAssociateLabel = False
        qtxtSelectionTo3.Location = New System.Drawing.Point(301, 451)
        qtxtSelectionTo3.MaxLength = 10
        qtxtSelectionTo3.MoneyPrecision = 2
        qtxtSelectionTo3.Name = "qtxtSelectionTo3"
        qtxtSelectionTo3.Size = New System.Drawing.Size(100, 20)
        qtxtSelectionTo3.StripTabsAndNewlinesFromClipboardText = False
        qtxtSelectionTo3.StripTabsFromClipboardText = True
        qtxtSelectionTo3.TabIndex = 68
        '
        'qtxtSelectionFrom3
        '
        qtxtSelectionFrom3.AllowNegativeNumbers = False
        qtxtSelectionFrom3.AssociateLabel = Nothing
        qtxtSelectionFrom3.AssociateLabelAutoSize = False
        qtxtSelectionFrom3.AssociateLabelHighlightOnFocus = False
        qtxtSelectionFrom3.AssociateLabelPadding = 0
        qtxtSelectionFrom3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        qtxtSelectionFrom3.AssociateLabelText = Nothing
        qtxtSelectionFrom3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtSelectionFrom3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtSelectionFrom3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        qtxtSelectionFrom3.ChangeBackColorOnFocus = True
        qtxtSelectionFrom3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits00To99
        qtxtSelectionFrom3.Editable = True
        qtxtSelectionFrom3.EnforceLowerCase = False
        qtxtSelectionFrom3.EnforceNormalCase = False
        qtxtSelectionFrom3.EnforceUpperCase = False
        qtxtSelectionFrom3.HasAssociateLabel = False
        qtxtSelectionFrom3.Location = New System.Drawing.Point(180, 451)
        qtxtSelectionFrom3.MaxLength = 10
        qtxtSelectionFrom3.MoneyPrecision = 2
        qtxtSelectionFrom3.Name = "qtxtSelectionFrom3"
        qtxtSelectionFrom3.Size = New System.Drawing.Size(100, 20)
        qtxtSelectionFrom3.StripTabsAndNewlinesFromClipboardText = False
        qtxtSelectionFrom3.StripTabsFromClipboardText = True
        qtxtSelectionFrom3.TabIndex = 67
        '
        'qtxtSelection4
        '
        qtxtSelection4.AllowNegativeNumbers = False
        qtxtSelection4.AssociateLabel = Nothing
        qtxtSelection4.AssociateLabelAutoSize = False
        qtxtSelection4.AssociateLabelHighlightOnFocus = False
        qtxtSelection4.AssociateLabelPadding = 0
        qtxtSelection4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        qtxtSelection4.AssociateLabelText = Nothing
        qtxtSelection4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtSelection4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtSelection4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        qtxtSelection4.ChangeBackColorOnFocus = True
        qtxtSelection4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits0To9
        qtxtSelection4.Editable = True
        qtxtSelection4.EnforceLowerCase = False
        qtxtSelection4.EnforceNormalCase = False
        qtxtSelection4.EnforceUpperCase = False
        qtxtSelection4.HasAssociateLabel = False
        qtxtSelection4.Location = New System.Drawing.Point(417, 451)
        qtxtSelection4.MaxLength = 2
        qtxtSelection4.MoneyPrecision = 2
        qtxtSelection4.Name = "qtxtSelection4"
        qtxtSelection4.Size = New System.Drawing.Size(30, 20)
        qtxtSelection4.StripTabsAndNewlinesFromClipboardText = False
        qtxtSelection4.StripTabsFromClipboardText = True
        qtxtSelection4.TabIndex = 352
        '
        'qtxtSelection3
        '
        qtxtSelection3.AllowNegativeNumbers = False
        qtxtSelection3.AssociateLabel = Nothing
        qtxtSelection3.AssociateLabelAutoSize = False
        qtxtSelection3.AssociateLabelHighlightOnFocus = False
        qtxtSelection3.AssociateLabelPadding = 0
        qtxtSelection3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        qtxtSelection3.AssociateLabelText = Nothing
        qtxtSelection3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtSelection3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtSelection3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        qtxtSelection3.ChangeBackColorOnFocus = True
        qtxtSelection3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits0To9
        qtxtSelection3.Editable = True
        qtxtSelection3.EnforceLowerCase = False
        qtxtSelection3.EnforceNormalCase = False
        qtxtSelection3.EnforceUpperCase = False
        qtxtSelection3.HasAssociateLabel = False
        qtxtSelection3.Location = New System.Drawing.Point(142, 451)
        qtxtSelection3.MaxLength = 2
        qtxtSelection3.MoneyPrecision = 2
        qtxtSelection3.Name = "qtxtSelection3"
        qtxtSelection3.Size = New System.Drawing.Size(30, 20)
        qtxtSelection3.StripTabsAndNewlinesFromClipboardText = False
        qtxtSelection3.StripTabsFromClipboardText = True
        qtxtSelection3.TabIndex = 349
        '
        'TeltanorLabel11
        '
        TeltanorLabel11.AutoSize = True
        TeltanorLabel11.BorderColor = System.Drawing.Color.Blue
        TeltanorLabel11.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        TeltanorLabel11.BorderWidth = CType(1.3!, Single)
        TeltanorLabel11.Location = New System.Drawing.Point(559, 428)
        TeltanorLabel11.Name = "TeltanorLabel11"
        TeltanorLabel11.OnFocusForeColor = System.Drawing.Color.Blue
        TeltanorLabel11.Size = New System.Drawing.Size(10, 13)
        TeltanorLabel11.TabIndex = 377
        TeltanorLabel11.Text = "-"
        TeltanorLabel11.WillDrawBorder = True
        '
        'qtxtSelectionTo2
        '
        qtxtSelectionTo2.AllowNegativeNumbers = False
        qtxtSelectionTo2.AssociateLabel = Nothing
        qtxtSelectionTo2.AssociateLabelAutoSize = False
        qtxtSelectionTo2.AssociateLabelHighlightOnFocus = False
        qtxtSelectionTo2.AssociateLabelPadding = 0
        qtxtSelectionTo2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        qtxtSelectionTo2.AssociateLabelText = Nothing
        qtxtSelectionTo2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtSelectionTo2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtSelectionTo2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        qtxtSelectionTo2.ChangeBackColorOnFocus = True
        qtxtSelectionTo2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits00To99
        qtxtSelectionTo2.Editable = True
        qtxtSelectionTo2.EnforceLowerCase = False
        qtxtSelectionTo2.EnforceNormalCase = False
        qtxtSelectionTo2.EnforceUpperCase = False
        qtxtSelectionTo2.HasAssociateLabel = False
        qtxtSelectionTo2.Location = New System.Drawing.Point(574, 425)
        qtxtSelectionTo2.MaxLength = 10
        qtxtSelectionTo2.MoneyPrecision = 2
        qtxtSelectionTo2.Name = "qtxtSelectionTo2"
        qtxtSelectionTo2.Size = New System.Drawing.Size(100, 20)
        qtxtSelectionTo2.StripTabsAndNewlinesFromClipboardText = False
        qtxtSelectionTo2.StripTabsFromClipboardText = True
        qtxtSelectionTo2.TabIndex = 66
        '
        'qtxtSelectionFrom2
        '
        qtxtSelectionFrom2.AllowNegativeNumbers = False
        qtxtSelectionFrom2.AssociateLabel = Nothing
        qtxtSelectionFrom2.AssociateLabelAutoSize = False
        qtxtSelectionFrom2.AssociateLabelHighlightOnFocus = False
        qtxtSelectionFrom2.AssociateLabelPadding = 0
        qtxtSelectionFrom2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        qtxtSelectionFrom2.AssociateLabelText = Nothing
        qtxtSelectionFrom2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtSelectionFrom2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtSelectionFrom2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        qtxtSelectionFrom2.ChangeBackColorOnFocus = True
        qtxtSelectionFrom2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits00To99
        qtxtSelectionFrom2.Editable = True
        qtxtSelectionFrom2.EnforceLowerCase = False
        qtxtSelectionFrom2.EnforceNormalCase = False
        qtxtSelectionFrom2.EnforceUpperCase = False
        qtxtSelectionFrom2.HasAssociateLabel = False
        qtxtSelectionFrom2.Location = New System.Drawing.Point(453, 425)
        qtxtSelectionFrom2.MaxLength = 10
        qtxtSelectionFrom2.MoneyPrecision = 2
        qtxtSelectionFrom2.Name = "qtxtSelectionFrom2"
        qtxtSelectionFrom2.Size = New System.Drawing.Size(100, 20)
        qtxtSelectionFrom2.StripTabsAndNewlinesFromClipboardText = False
        qtxtSelectionFrom2.StripTabsFromClipboardText = True
        qtxtSelectionFrom2.TabIndex = 65
        '
        'TeltanorLabel10
        '
        TeltanorLabel10.AutoSize = True
        TeltanorLabel10.BorderColor = System.Drawing.Color.Blue
        TeltanorLabel10.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        TeltanorLabel10.BorderWidth = CType(1.3!, Single)
        TeltanorLabel10.Location = New System.Drawing.Point(286, 428)
        TeltanorLabel10.Name = "TeltanorLabel10"
        TeltanorLabel10.OnFocusForeColor = System.Drawing.Color.Blue
        TeltanorLabel10.Size = New System.Drawing.Size(10, 13)
        TeltanorLabel10.TabIndex = 376
        TeltanorLabel10.Text = "-"
        TeltanorLabel10.WillDrawBorder = True
        '
        'qtxtSelectionTo1
        '
        qtxtSelectionTo1.AllowNegativeNumbers = False
        qtxtSelectionTo1.AssociateLabel = Nothing
        qtxtSelectionTo1.AssociateLabelAutoSize = False
        qtxtSelectionTo1.AssociateLabelHighlightOnFocus = False
        qtxtSelectionTo1.AssociateLabelPadding = 0
        qtxtSelectionTo1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        qtxtSelectionTo1.AssociateLabelText = Nothing
        qtxtSelectionTo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtSelectionTo1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtSelectionTo1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        qtxtSelectionTo1.ChangeBackColorOnFocus = True
        qtxtSelectionTo1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits00To99
        qtxtSelectionTo1.Editable = True
        qtxtSelectionTo1.EnforceLowerCase = False
        qtxtSelectionTo1.EnforceNormalCase = False
        qtxtSelectionTo1.EnforceUpperCase = False
        qtxtSelectionTo1.HasAssociateLabel = False
        qtxtSelectionTo1.Location = New System.Drawing.Point(301, 425)
        qtxtSelectionTo1.MaxLength = 10
        qtxtSelectionTo1.MoneyPrecision = 2
        qtxtSelectionTo1.Name = "qtxtSelectionTo1"
        qtxtSelectionTo1.Size = New System.Drawing.Size(100, 20)
        qtxtSelectionTo1.StripTabsAndNewlinesFromClipboardText = False
        qtxtSelectionTo1.StripTabsFromClipboardText = True
        qtxtSelectionTo1.TabIndex = 64
        '
        'qtxtSelectionFrom1
        '
        qtxtSelectionFrom1.AllowNegativeNumbers = False
        qtxtSelectionFrom1.AssociateLabel = Nothing
        qtxtSelectionFrom1.AssociateLabelAutoSize = False
        qtxtSelectionFrom1.AssociateLabelHighlightOnFocus = False
        qtxtSelectionFrom1.AssociateLabelPadding = 0
        qtxtSelectionFrom1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        qtxtSelectionFrom1.AssociateLabelText = Nothing
        qtxtSelectionFrom1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtSelectionFrom1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtSelectionFrom1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        qtxtSelectionFrom1.ChangeBackColorOnFocus = True
        qtxtSelectionFrom1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits00To99
        qtxtSelectionFrom1.Editable = True
        qtxtSelectionFrom1.EnforceLowerCase = False
        qtxtSelectionFrom1.EnforceNormalCase = False
        qtxtSelectionFrom1.EnforceUpperCase = False
        qtxtSelectionFrom1.HasAssociateLabel = False
        qtxtSelectionFrom1.Location = New System.Drawing.Point(180, 425)
        qtxtSelectionFrom1.MaxLength = 10
        qtxtSelectionFrom1.MoneyPrecision = 2
        qtxtSelectionFrom1.Name = "qtxtSelectionFrom1"
        qtxtSelectionFrom1.Size = New System.Drawing.Size(100, 20)
        qtxtSelectionFrom1.StripTabsAndNewlinesFromClipboardText = False
        qtxtSelectionFrom1.StripTabsFromClipboardText = True
        qtxtSelectionFrom1.TabIndex = 63
        '
        'qtxtSelection2
        '
        qtxtSelection2.AllowNegativeNumbers = False
        qtxtSelection2.AssociateLabel = Nothing
        qtxtSelection2.AssociateLabelAutoSize = False
        qtxtSelection2.AssociateLabelHighlightOnFocus = False
        qtxtSelection2.AssociateLabelPadding = 0
        qtxtSelection2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        qtxtSelection2.AssociateLabelText = Nothing
        qtxtSelection2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtSelection2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtSelection2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        qtxtSelection2.ChangeBackColorOnFocus = True
        qtxtSelection2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits0To9
        qtxtSelection2.Editable = True
        qtxtSelection2.EnforceLowerCase = False
        qtxtSelection2.EnforceNormalCase = False
        qtxtSelection2.EnforceUpperCase = False
        qtxtSelection2.HasAssociateLabel = False
        qtxtSelection2.Location = New System.Drawing.Point(417, 425)
        qtxtSelection2.MaxLength = 2
        qtxtSelection2.MoneyPrecision = 2
        qtxtSelection2.Name = "qtxtSelection2"
        qtxtSelection2.Size = New System.Drawing.Size(30, 20)
        qtxtSelection2.StripTabsAndNewlinesFromClipboardText = False
        qtxtSelection2.StripTabsFromClipboardText = True
        qtxtSelection2.TabIndex = 346
        '
        'qtxtSelection1
        '
        qtxtSelection1.AllowNegativeNumbers = False
        qtxtSelection1.AssociateLabel = Nothing
        qtxtSelection1.AssociateLabelAutoSize = False
        qtxtSelection1.AssociateLabelHighlightOnFocus = False
        qtxtSelection1.AssociateLabelPadding = 0
        qtxtSelection1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        qtxtSelection1.AssociateLabelText = Nothing
        qtxtSelection1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtSelection1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtSelection1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        qtxtSelection1.ChangeBackColorOnFocus = True
        qtxtSelection1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits0To9
        qtxtSelection1.Editable = True
        qtxtSelection1.EnforceLowerCase = False
        qtxtSelection1.EnforceNormalCase = False
        qtxtSelection1.EnforceUpperCase = False
        qtxtSelection1.HasAssociateLabel = False
        qtxtSelection1.Location = New System.Drawing.Point(142, 425)
        qtxtSelection1.MaxLength = 2
        qtxtSelection1.MoneyPrecision = 2
        qtxtSelection1.Name = "qtxtSelection1"
        qtxtSelection1.Size = New System.Drawing.Size(30, 20)
        qtxtSelection1.StripTabsAndNewlinesFromClipboardText = False
        qtxtSelection1.StripTabsFromClipboardText = True
        qtxtSelection1.TabIndex = 343
        '
        'TeltanorLabel9
        '
        TeltanorLabel9.AutoSize = True
        TeltanorLabel9.BorderColor = System.Drawing.Color.Blue
        TeltanorLabel9.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        TeltanorLabel9.BorderWidth = CType(1.3!, Single)
        TeltanorLabel9.Location = New System.Drawing.Point(77, 428)
        TeltanorLabel9.Name = "TeltanorLabel9"
        TeltanorLabel9.OnFocusForeColor = System.Drawing.Color.Blue
        TeltanorLabel9.Size = New System.Drawing.Size(59, 13)
        TeltanorLabel9.TabIndex = 375
        TeltanorLabel9.Text = "Selections:"
        TeltanorLabel9.WillDrawBorder = True
        '
        'TeltanorLabel8
        '
        TeltanorLabel8.AutoSize = True
        TeltanorLabel8.BorderColor = System.Drawing.Color.Blue
        TeltanorLabel8.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        TeltanorLabel8.BorderWidth = CType(1.3!, Single)
        TeltanorLabel8.Location = New System.Drawing.Point(52, 365)
        TeltanorLabel8.Name = "TeltanorLabel8"
        TeltanorLabel8.OnFocusForeColor = System.Drawing.Color.Blue
        TeltanorLabel8.Size = New System.Drawing.Size(79, 13)
        TeltanorLabel8.TabIndex = 374
        TeltanorLabel8.Text = "Heading Line 3"
        TeltanorLabel8.WillDrawBorder = True
        '
        'TeltanorLabel7
        '
        TeltanorLabel7.AutoSize = True
        TeltanorLabel7.BorderColor = System.Drawing.Color.Blue
        TeltanorLabel7.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        TeltanorLabel7.BorderWidth = CType(1.3!, Single)
        TeltanorLabel7.Location = New System.Drawing.Point(55, 301)
        TeltanorLabel7.Name = "TeltanorLabel7"
        TeltanorLabel7.OnFocusForeColor = System.Drawing.Color.Blue
        TeltanorLabel7.Size = New System.Drawing.Size(79, 13)
        TeltanorLabel7.TabIndex = 373
        TeltanorLabel7.Text = "Heading Line 2"
        TeltanorLabel7.WillDrawBorder = True
        '
        'TeltanorLabel6
        '
        TeltanorLabel6.AutoSize = True
        TeltanorLabel6.BorderColor = System.Drawing.Color.Blue
        TeltanorLabel6.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        TeltanorLabel6.BorderWidth = CType(1.3!, Single)
        TeltanorLabel6.Location = New System.Drawing.Point(55, 238)
        TeltanorLabel6.Name = "TeltanorLabel6"
        TeltanorLabel6.OnFocusForeColor = System.Drawing.Color.Blue
        TeltanorLabel6.Size = New System.Drawing.Size(79, 13)
        TeltanorLabel6.TabIndex = 372
        TeltanorLabel6.Text = "Heading Line 1"
        TeltanorLabel6.WillDrawBorder = True
        '
        'qtxtThirdLineHeading9
        '
        qtxtThirdLineHeading9.AllowNegativeNumbers = False
        qtxtThirdLineHeading9.AssociateLabel = Nothing
        qtxtThirdLineHeading9.AssociateLabelAutoSize = False
        qtxtThirdLineHeading9.AssociateLabelHighlightOnFocus = False
        qtxtThirdLineHeading9.AssociateLabelPadding = 0
        qtxtThirdLineHeading9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        qtxtThirdLineHeading9.AssociateLabelText = Nothing
        qtxtThirdLineHeading9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtThirdLineHeading9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtThirdLineHeading9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        qtxtThirdLineHeading9.ChangeBackColorOnFocus = True
        qtxtThirdLineHeading9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits0To9
        qtxtThirdLineHeading9.Editable = True
        qtxtThirdLineHeading9.EnforceLowerCase = False
        qtxtThirdLineHeading9.EnforceNormalCase = False
        qtxtThirdLineHeading9.EnforceUpperCase = False
        qtxtThirdLineHeading9.HasAssociateLabel = False
        qtxtThirdLineHeading9.Location = New System.Drawing.Point(464, 388)
        qtxtThirdLineHeading9.MaxLength = 10
        qtxtThirdLineHeading9.MoneyPrecision = 2
        qtxtThirdLineHeading9.Name = "qtxtThirdLineHeading9"
        qtxtThirdLineHeading9.Size = New System.Drawing.Size(100, 20)
        qtxtThirdLineHeading9.StripTabsAndNewlinesFromClipboardText = False
        qtxtThirdLineHeading9.StripTabsFromClipboardText = True
        qtxtThirdLineHeading9.TabIndex = 62
        '
        'qtxtThirdLineHeading8
        '
        qtxtThirdLineHeading8.AllowNegativeNumbers = False
        qtxtThirdLineHeading8.AssociateLabel = Nothing
        qtxtThirdLineHeading8.AssociateLabelAutoSize = False
        qtxtThirdLineHeading8.AssociateLabelHighlightOnFocus = False
        qtxtThirdLineHeading8.AssociateLabelPadding = 0
        qtxtThirdLineHeading8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        qtxtThirdLineHeading8.AssociateLabelText = Nothing
        qtxtThirdLineHeading8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtThirdLineHeading8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtThirdLineHeading8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        qtxtThirdLineHeading8.ChangeBackColorOnFocus = True
        qtxtThirdLineHeading8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits0To9
        qtxtThirdLineHeading8.Editable = True
        qtxtThirdLineHeading8.EnforceLowerCase = False
        qtxtThirdLineHeading8.EnforceNormalCase = False
        qtxtThirdLineHeading8.EnforceUpperCase = False
        qtxtThirdLineHeading8.HasAssociateLabel = False
        qtxtThirdLineHeading8.Location = New System.Drawing.Point(356, 388)
        qtxtThirdLineHeading8.MaxLength = 10
        qtxtThirdLineHeading8.MoneyPrecision = 2
        qtxtThirdLineHeading8.Name = "qtxtThirdLineHeading8"
        qtxtThirdLineHeading8.Size = New System.Drawing.Size(100, 20)
        qtxtThirdLineHeading8.StripTabsAndNewlinesFromClipboardText = False
        qtxtThirdLineHeading8.StripTabsFromClipboardText = True
        qtxtThirdLineHeading8.TabIndex = 61
        '
        'qtxtThirdLineHeading7
        '
        qtxtThirdLineHeading7.AllowNegativeNumbers = False
        qtxtThirdLineHeading7.AssociateLabel = Nothing
        qtxtThirdLineHeading7.AssociateLabelAutoSize = False
        qtxtThirdLineHeading7.AssociateLabelHighlightOnFocus = False
        qtxtThirdLineHeading7.AssociateLabelPadding = 0
        qtxtThirdLineHeading7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        qtxtThirdLineHeading7.AssociateLabelText = Nothing
        qtxtThirdLineHeading7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtThirdLineHeading7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtThirdLineHeading7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        qtxtThirdLineHeading7.ChangeBackColorOnFocus = True
        qtxtThirdLineHeading7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits0To9
        qtxtThirdLineHeading7.Editable = True
        qtxtThirdLineHeading7.EnforceLowerCase = False
        qtxtThirdLineHeading7.EnforceNormalCase = False
        qtxtThirdLineHeading7.EnforceUpperCase = False
        qtxtThirdLineHeading7.HasAssociateLabel = False
        qtxtThirdLineHeading7.Location = New System.Drawing.Point(250, 388)
        qtxtThirdLineHeading7.MaxLength = 10
        qtxtThirdLineHeading7.MoneyPrecision = 2
        qtxtThirdLineHeading7.Name = "qtxtThirdLineHeading7"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
