Partial Class ucPAY800
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.qcmbDistrict = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.QssLabel3 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qtxtBxRpTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.QssLabel22 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qcmbBxSort = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.QssLabel21 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.QssLabel2 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qtxtPayCode5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayCode4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayCode3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayCode2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayCode1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qbttnPayCode = New System.Windows.Forms.Button()
        Me.QssLabel1 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qtxtFirstline5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtFirstline4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtFirstline3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtFirstline2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtFirstline1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qbttnLine1 = New System.Windows.Forms.Button()
        Me.qtxtFirstline9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtFirstline8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtFirstline7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtFirstline6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSecondLine9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSecondLine8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSecondLine7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSecondLine6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.QssLabel4 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qtxtSecondLine5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSecondLine4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSecondLine3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSecondLine2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSecondLine1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qbttnLine2 = New System.Windows.Forms.Button()
        Me.qtxtThirdLine9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtThirdLine8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtThirdLine7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtThirdLine6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.QssLabel5 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qtxtThirdLine5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtThirdLine4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtThirdLine3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtThirdLine2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtThirdLine1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qbttnLine3 = New System.Windows.Forms.Button()
        Me.qtxtFirstlineHeading1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtFirstlineHeading2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtFirstlineHeading3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtFirstlineHeading4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtFirstlineHeading5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtFirstlineHeading6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtFirstlineHeading7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtFirstlineHeading8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtFirstlineHeading9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSecondLineHeading9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSecondLineHeading8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSecondLineHeading7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSecondLineHeading6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSecondLineHeading5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSecondLineHeading4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSecondLineHeading3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSecondLineHeading2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSecondLineHeading1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtThirdLineHeading9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtThirdLineHeading8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtThirdLineHeading7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtThirdLineHeading6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtThirdLineHeading5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtThirdLineHeading4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtThirdLineHeading3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtThirdLineHeading2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtThirdLineHeading1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.QssLabel6 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.QssLabel7 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.QssLabel8 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.QssLabel9 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qtxtSelection2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSelection1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSelectionTo1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSelectionFrom1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.QssLabel10 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.QssLabel11 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qtxtSelectionTo2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSelectionFrom2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.QssLabel12 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qtxtSelectionTo4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSelectionFrom4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.QssLabel13 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qtxtSelectionTo3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSelectionFrom3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSelection4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSelection3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.QssLabel14 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qtxtSelectionTo6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSelectionFrom6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.QssLabel15 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qtxtSelectionTo5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSelectionFrom5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSelection6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSelection5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qbttnSelections = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'qcmbDistrict
        '
        Me.qcmbDistrict.AssociateLabel = Nothing
        Me.qcmbDistrict.AssociateLabelAutoSize = False
        Me.qcmbDistrict.AssociateLabelHighlightOnFocus = False
        Me.qcmbDistrict.AssociateLabelPadding = 0
        Me.qcmbDistrict.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qcmbDistrict.AssociateLabelText = Nothing
        Me.qcmbDistrict.BackColor = System.Drawing.Color.White
        Me.qcmbDistrict.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbDistrict.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbDistrict.Editable = True
        Me.qcmbDistrict.FormattingEnabled = True
        Me.qcmbDistrict.GrowOnGotFocus = False
        Me.qcmbDistrict.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.All
        Me.qcmbDistrict.HasAssociateLabel = False
        Me.qcmbDistrict.IsMasterFile = False
        Me.qcmbDistrict.Location = New System.Drawing.Point(160, 33)
        Me.qcmbDistrict.Name = "qcmbDistrict"
        Me.qcmbDistrict.Size = New System.Drawing.Size(241, 21)
        Me.qcmbDistrict.Sorted = True
        Me.qcmbDistrict.TabIndex = 0
        '
        'QssLabel3
        '
        Me.QssLabel3.AutoSize = True
        Me.QssLabel3.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel3.BorderWidth = 1.3!
        Me.QssLabel3.Location = New System.Drawing.Point(94, 37)
        Me.QssLabel3.Name = "QssLabel3"
        Me.QssLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel3.Size = New System.Drawing.Size(60, 13)
        Me.QssLabel3.TabIndex = 176
        Me.QssLabel3.Text = "For District:"
        Me.QssLabel3.WillDrawBorder = True
        '
        'qtxtBxRpTitle
        '
        Me.qtxtBxRpTitle.AllowNegativeNumbers = False
        Me.qtxtBxRpTitle.AssociateLabel = Nothing
        Me.qtxtBxRpTitle.AssociateLabelAutoSize = False
        Me.qtxtBxRpTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxRpTitle.AssociateLabelPadding = 0
        Me.qtxtBxRpTitle.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtBxRpTitle.AssociateLabelText = Nothing
        Me.qtxtBxRpTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxRpTitle.ChangeBackColorOnFocus = True
        Me.qtxtBxRpTitle.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtBxRpTitle.Editable = True
        Me.qtxtBxRpTitle.EnforceLowerCase = False
        Me.qtxtBxRpTitle.EnforceNormalCase = False
        Me.qtxtBxRpTitle.EnforceUpperCase = False
        Me.qtxtBxRpTitle.HasAssociateLabel = False
        Me.qtxtBxRpTitle.Location = New System.Drawing.Point(160, 60)
        Me.qtxtBxRpTitle.MaxLength = 30
        Me.qtxtBxRpTitle.MoneyPrecision = 2
        Me.qtxtBxRpTitle.Name = "qtxtBxRpTitle"
        Me.qtxtBxRpTitle.Size = New System.Drawing.Size(460, 20)
        Me.qtxtBxRpTitle.TabIndex = 1
        '
        'QssLabel22
        '
        Me.QssLabel22.AutoSize = True
        Me.QssLabel22.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel22.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel22.BorderWidth = 1.3!
        Me.QssLabel22.Location = New System.Drawing.Point(89, 63)
        Me.QssLabel22.Name = "QssLabel22"
        Me.QssLabel22.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel22.Size = New System.Drawing.Size(62, 13)
        Me.QssLabel22.TabIndex = 178
        Me.QssLabel22.Text = "Report Title"
        Me.QssLabel22.WillDrawBorder = True
        '
        'qcmbBxSort
        '
        Me.qcmbBxSort.AssociateLabel = Nothing
        Me.qcmbBxSort.AssociateLabelAutoSize = False
        Me.qcmbBxSort.AssociateLabelHighlightOnFocus = False
        Me.qcmbBxSort.AssociateLabelPadding = 0
        Me.qcmbBxSort.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qcmbBxSort.AssociateLabelText = Nothing
        Me.qcmbBxSort.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbBxSort.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbBxSort.BackColor = System.Drawing.Color.White
        Me.qcmbBxSort.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBxSort.Editable = True
        Me.qcmbBxSort.FormattingEnabled = True
        Me.qcmbBxSort.GrowOnGotFocus = False
        Me.qcmbBxSort.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.Left
        Me.qcmbBxSort.HasAssociateLabel = False
        Me.qcmbBxSort.IsMasterFile = False
        Me.qcmbBxSort.Items.AddRange(New Object() {"L - Leave group", "A - Alpha"})
        Me.qcmbBxSort.Location = New System.Drawing.Point(160, 86)
        Me.qcmbBxSort.Name = "qcmbBxSort"
        Me.qcmbBxSort.Size = New System.Drawing.Size(130, 21)
        Me.qcmbBxSort.TabIndex = 2
        '
        'QssLabel21
        '
        Me.QssLabel21.AutoSize = True
        Me.QssLabel21.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel21.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel21.BorderWidth = 1.3!
        Me.QssLabel21.Location = New System.Drawing.Point(90, 89)
        Me.QssLabel21.Name = "QssLabel21"
        Me.QssLabel21.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel21.Size = New System.Drawing.Size(61, 13)
        Me.QssLabel21.TabIndex = 180
        Me.QssLabel21.Text = "Sort option:"
        Me.QssLabel21.WillDrawBorder = True
        '
        'QssLabel2
        '
        Me.QssLabel2.AutoSize = True
        Me.QssLabel2.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel2.BorderWidth = 1.3!
        Me.QssLabel2.Location = New System.Drawing.Point(101, 116)
        Me.QssLabel2.Name = "QssLabel2"
        Me.QssLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel2.Size = New System.Drawing.Size(53, 13)
        Me.QssLabel2.TabIndex = 186
        Me.QssLabel2.Text = "Pay Code"
        Me.QssLabel2.WillDrawBorder = True
        '
        'qtxtPayCode5
        '
        Me.qtxtPayCode5.AllowNegativeNumbers = False
        Me.qtxtPayCode5.AssociateLabel = Nothing
        Me.qtxtPayCode5.AssociateLabelAutoSize = False
        Me.qtxtPayCode5.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode5.AssociateLabelPadding = 0
        Me.qtxtPayCode5.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtPayCode5.AssociateLabelText = Nothing
        Me.qtxtPayCode5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayCode5.ChangeBackColorOnFocus = True
        Me.qtxtPayCode5.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtPayCode5.Editable = True
        Me.qtxtPayCode5.EnforceLowerCase = False
        Me.qtxtPayCode5.EnforceNormalCase = False
        Me.qtxtPayCode5.EnforceUpperCase = False
        Me.qtxtPayCode5.HasAssociateLabel = False
        Me.qtxtPayCode5.Location = New System.Drawing.Point(304, 113)
        Me.qtxtPayCode5.MaxLength = 2
        Me.qtxtPayCode5.MoneyPrecision = 2
        Me.qtxtPayCode5.Name = "qtxtPayCode5"
        Me.qtxtPayCode5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPayCode5.TabIndex = 7
        '
        'qtxtPayCode4
        '
        Me.qtxtPayCode4.AllowNegativeNumbers = False
        Me.qtxtPayCode4.AssociateLabel = Nothing
        Me.qtxtPayCode4.AssociateLabelAutoSize = False
        Me.qtxtPayCode4.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode4.AssociateLabelPadding = 0
        Me.qtxtPayCode4.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtPayCode4.AssociateLabelText = Nothing
        Me.qtxtPayCode4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayCode4.ChangeBackColorOnFocus = True
        Me.qtxtPayCode4.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtPayCode4.Editable = True
        Me.qtxtPayCode4.EnforceLowerCase = False
        Me.qtxtPayCode4.EnforceNormalCase = False
        Me.qtxtPayCode4.EnforceUpperCase = False
        Me.qtxtPayCode4.HasAssociateLabel = False
        Me.qtxtPayCode4.Location = New System.Drawing.Point(268, 113)
        Me.qtxtPayCode4.MaxLength = 2
        Me.qtxtPayCode4.MoneyPrecision = 2
        Me.qtxtPayCode4.Name = "qtxtPayCode4"
        Me.qtxtPayCode4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPayCode4.TabIndex = 6
        '
        'qtxtPayCode3
        '
        Me.qtxtPayCode3.AcceptsReturn = True
        Me.qtxtPayCode3.AllowNegativeNumbers = False
        Me.qtxtPayCode3.AssociateLabel = Nothing
        Me.qtxtPayCode3.AssociateLabelAutoSize = False
        Me.qtxtPayCode3.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode3.AssociateLabelPadding = 0
        Me.qtxtPayCode3.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtPayCode3.AssociateLabelText = Nothing
        Me.qtxtPayCode3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayCode3.ChangeBackColorOnFocus = True
        Me.qtxtPayCode3.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtPayCode3.Editable = True
        Me.qtxtPayCode3.EnforceLowerCase = False
        Me.qtxtPayCode3.EnforceNormalCase = False
        Me.qtxtPayCode3.EnforceUpperCase = False
        Me.qtxtPayCode3.HasAssociateLabel = False
        Me.qtxtPayCode3.Location = New System.Drawing.Point(232, 113)
        Me.qtxtPayCode3.MaxLength = 2
        Me.qtxtPayCode3.MoneyPrecision = 2
        Me.qtxtPayCode3.Name = "qtxtPayCode3"
        Me.qtxtPayCode3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPayCode3.TabIndex = 5
        '
        'qtxtPayCode2
        '
        Me.qtxtPayCode2.AllowNegativeNumbers = False
        Me.qtxtPayCode2.AssociateLabel = Nothing
        Me.qtxtPayCode2.AssociateLabelAutoSize = False
        Me.qtxtPayCode2.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode2.AssociateLabelPadding = 0
        Me.qtxtPayCode2.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtPayCode2.AssociateLabelText = Nothing
        Me.qtxtPayCode2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayCode2.ChangeBackColorOnFocus = True
        Me.qtxtPayCode2.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtPayCode2.Editable = True
        Me.qtxtPayCode2.EnforceLowerCase = False
        Me.qtxtPayCode2.EnforceNormalCase = False
        Me.qtxtPayCode2.EnforceUpperCase = False
        Me.qtxtPayCode2.HasAssociateLabel = False
        Me.qtxtPayCode2.Location = New System.Drawing.Point(196, 113)
        Me.qtxtPayCode2.MaxLength = 2
        Me.qtxtPayCode2.MoneyPrecision = 2
        Me.qtxtPayCode2.Name = "qtxtPayCode2"
        Me.qtxtPayCode2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPayCode2.TabIndex = 4
        '
        'qtxtPayCode1
        '
        Me.qtxtPayCode1.AllowNegativeNumbers = False
        Me.qtxtPayCode1.AssociateLabel = Nothing
        Me.qtxtPayCode1.AssociateLabelAutoSize = False
        Me.qtxtPayCode1.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode1.AssociateLabelPadding = 0
        Me.qtxtPayCode1.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtPayCode1.AssociateLabelText = Nothing
        Me.qtxtPayCode1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayCode1.ChangeBackColorOnFocus = True
        Me.qtxtPayCode1.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtPayCode1.Editable = True
        Me.qtxtPayCode1.EnforceLowerCase = False
        Me.qtxtPayCode1.EnforceNormalCase = False
        Me.qtxtPayCode1.EnforceUpperCase = False
        Me.qtxtPayCode1.HasAssociateLabel = False
        Me.qtxtPayCode1.Location = New System.Drawing.Point(160, 113)
        Me.qtxtPayCode1.MaxLength = 2
        Me.qtxtPayCode1.MoneyPrecision = 2
        Me.qtxtPayCode1.Name = "qtxtPayCode1"
        Me.qtxtPayCode1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPayCode1.TabIndex = 3
        '
        'qbttnPayCode
        '
        Me.qbttnPayCode.Location = New System.Drawing.Point(69, 109)
        Me.qbttnPayCode.Name = "qbttnPayCode"
        Me.qbttnPayCode.Size = New System.Drawing.Size(26, 26)
        Me.qbttnPayCode.TabIndex = 187
        Me.qbttnPayCode.TabStop = False
        Me.qbttnPayCode.UseVisualStyleBackColor = True
        '
        'QssLabel1
        '
        Me.QssLabel1.AutoSize = True
        Me.QssLabel1.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel1.BorderWidth = 1.3!
        Me.QssLabel1.Location = New System.Drawing.Point(118, 148)
        Me.QssLabel1.Name = "QssLabel1"
        Me.QssLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel1.Size = New System.Drawing.Size(36, 13)
        Me.QssLabel1.TabIndex = 193
        Me.QssLabel1.Text = "Line 1"
        Me.QssLabel1.WillDrawBorder = True
        '
        'qtxtFirstline5
        '
        Me.qtxtFirstline5.AllowNegativeNumbers = False
        Me.qtxtFirstline5.AssociateLabel = Nothing
        Me.qtxtFirstline5.AssociateLabelAutoSize = False
        Me.qtxtFirstline5.AssociateLabelHighlightOnFocus = False
        Me.qtxtFirstline5.AssociateLabelPadding = 0
        Me.qtxtFirstline5.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtFirstline5.AssociateLabelText = Nothing
        Me.qtxtFirstline5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFirstline5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFirstline5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFirstline5.ChangeBackColorOnFocus = True
        Me.qtxtFirstline5.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtFirstline5.Editable = True
        Me.qtxtFirstline5.EnforceLowerCase = False
        Me.qtxtFirstline5.EnforceNormalCase = False
        Me.qtxtFirstline5.EnforceUpperCase = False
        Me.qtxtFirstline5.HasAssociateLabel = False
        Me.qtxtFirstline5.Location = New System.Drawing.Point(304, 145)
        Me.qtxtFirstline5.MaxLength = 2
        Me.qtxtFirstline5.MoneyPrecision = 2
        Me.qtxtFirstline5.Name = "qtxtFirstline5"
        Me.qtxtFirstline5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtFirstline5.TabIndex = 12
        '
        'qtxtFirstline4
        '
        Me.qtxtFirstline4.AllowNegativeNumbers = False
        Me.qtxtFirstline4.AssociateLabel = Nothing
        Me.qtxtFirstline4.AssociateLabelAutoSize = False
        Me.qtxtFirstline4.AssociateLabelHighlightOnFocus = False
        Me.qtxtFirstline4.AssociateLabelPadding = 0
        Me.qtxtFirstline4.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtFirstline4.AssociateLabelText = Nothing
        Me.qtxtFirstline4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFirstline4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFirstline4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFirstline4.ChangeBackColorOnFocus = True
        Me.qtxtFirstline4.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtFirstline4.Editable = True
        Me.qtxtFirstline4.EnforceLowerCase = False
        Me.qtxtFirstline4.EnforceNormalCase = False
        Me.qtxtFirstline4.EnforceUpperCase = False
        Me.qtxtFirstline4.HasAssociateLabel = False
        Me.qtxtFirstline4.Location = New System.Drawing.Point(268, 145)
        Me.qtxtFirstline4.MaxLength = 2
        Me.qtxtFirstline4.MoneyPrecision = 2
        Me.qtxtFirstline4.Name = "qtxtFirstline4"
        Me.qtxtFirstline4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtFirstline4.TabIndex = 11
        '
        'qtxtFirstline3
        '
        Me.qtxtFirstline3.AcceptsReturn = True
        Me.qtxtFirstline3.AllowNegativeNumbers = False
        Me.qtxtFirstline3.AssociateLabel = Nothing
        Me.qtxtFirstline3.AssociateLabelAutoSize = False
        Me.qtxtFirstline3.AssociateLabelHighlightOnFocus = False
        Me.qtxtFirstline3.AssociateLabelPadding = 0
        Me.qtxtFirstline3.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtFirstline3.AssociateLabelText = Nothing
        Me.qtxtFirstline3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFirstline3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFirstline3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFirstline3.ChangeBackColorOnFocus = True
        Me.qtxtFirstline3.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtFirstline3.Editable = True
        Me.qtxtFirstline3.EnforceLowerCase = False
        Me.qtxtFirstline3.EnforceNormalCase = False
        Me.qtxtFirstline3.EnforceUpperCase = False
        Me.qtxtFirstline3.HasAssociateLabel = False
        Me.qtxtFirstline3.Location = New System.Drawing.Point(232, 145)
        Me.qtxtFirstline3.MaxLength = 2
        Me.qtxtFirstline3.MoneyPrecision = 2
        Me.qtxtFirstline3.Name = "qtxtFirstline3"
        Me.qtxtFirstline3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtFirstline3.TabIndex = 10
        '
        'qtxtFirstline2
        '
        Me.qtxtFirstline2.AllowNegativeNumbers = False
        Me.qtxtFirstline2.AssociateLabel = Nothing
        Me.qtxtFirstline2.AssociateLabelAutoSize = False
        Me.qtxtFirstline2.AssociateLabelHighlightOnFocus = False
        Me.qtxtFirstline2.AssociateLabelPadding = 0
        Me.qtxtFirstline2.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtFirstline2.AssociateLabelText = Nothing
        Me.qtxtFirstline2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFirstline2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFirstline2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFirstline2.ChangeBackColorOnFocus = True
        Me.qtxtFirstline2.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtFirstline2.Editable = True
        Me.qtxtFirstline2.EnforceLowerCase = False
        Me.qtxtFirstline2.EnforceNormalCase = False
        Me.qtxtFirstline2.EnforceUpperCase = False
        Me.qtxtFirstline2.HasAssociateLabel = False
        Me.qtxtFirstline2.Location = New System.Drawing.Point(196, 145)
        Me.qtxtFirstline2.MaxLength = 2
        Me.qtxtFirstline2.MoneyPrecision = 2
        Me.qtxtFirstline2.Name = "qtxtFirstline2"
        Me.qtxtFirstline2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtFirstline2.TabIndex = 9
        '
        'qtxtFirstline1
        '
        Me.qtxtFirstline1.AllowNegativeNumbers = False
        Me.qtxtFirstline1.AssociateLabel = Nothing
        Me.qtxtFirstline1.AssociateLabelAutoSize = False
        Me.qtxtFirstline1.AssociateLabelHighlightOnFocus = False
        Me.qtxtFirstline1.AssociateLabelPadding = 0
        Me.qtxtFirstline1.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtFirstline1.AssociateLabelText = Nothing
        Me.qtxtFirstline1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFirstline1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFirstline1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFirstline1.ChangeBackColorOnFocus = True
        Me.qtxtFirstline1.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtFirstline1.Editable = True
        Me.qtxtFirstline1.EnforceLowerCase = False
        Me.qtxtFirstline1.EnforceNormalCase = False
        Me.qtxtFirstline1.EnforceUpperCase = False
        Me.qtxtFirstline1.HasAssociateLabel = False
        Me.qtxtFirstline1.Location = New System.Drawing.Point(160, 145)
        Me.qtxtFirstline1.MaxLength = 2
        Me.qtxtFirstline1.MoneyPrecision = 2
        Me.qtxtFirstline1.Name = "qtxtFirstline1"
        Me.qtxtFirstline1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtFirstline1.TabIndex = 8
        '
        'qbttnLine1
        '
        Me.qbttnLine1.Location = New System.Drawing.Point(69, 141)
        Me.qbttnLine1.Name = "qbttnLine1"
        Me.qbttnLine1.Size = New System.Drawing.Size(26, 26)
        Me.qbttnLine1.TabIndex = 194
        Me.qbttnLine1.TabStop = False
        Me.qbttnLine1.UseVisualStyleBackColor = True
        '
        'qtxtFirstline9
        '
        Me.qtxtFirstline9.AllowNegativeNumbers = False
        Me.qtxtFirstline9.AssociateLabel = Nothing
        Me.qtxtFirstline9.AssociateLabelAutoSize = False
        Me.qtxtFirstline9.AssociateLabelHighlightOnFocus = False
        Me.qtxtFirstline9.AssociateLabelPadding = 0
        Me.qtxtFirstline9.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtFirstline9.AssociateLabelText = Nothing
        Me.qtxtFirstline9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFirstline9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFirstline9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFirstline9.ChangeBackColorOnFocus = True
        Me.qtxtFirstline9.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtFirstline9.Editable = True
        Me.qtxtFirstline9.EnforceLowerCase = False
        Me.qtxtFirstline9.EnforceNormalCase = False
        Me.qtxtFirstline9.EnforceUpperCase = False
        Me.qtxtFirstline9.HasAssociateLabel = False
        Me.qtxtFirstline9.Location = New System.Drawing.Point(448, 145)
        Me.qtxtFirstline9.MaxLength = 2
        Me.qtxtFirstline9.MoneyPrecision = 2
        Me.qtxtFirstline9.Name = "qtxtFirstline9"
        Me.qtxtFirstline9.Size = New System.Drawing.Size(30, 20)
        Me.qtxtFirstline9.TabIndex = 16
        '
        'qtxtFirstline8
        '
        Me.qtxtFirstline8.AllowNegativeNumbers = False
        Me.qtxtFirstline8.AssociateLabel = Nothing
        Me.qtxtFirstline8.AssociateLabelAutoSize = False
        Me.qtxtFirstline8.AssociateLabelHighlightOnFocus = False
        Me.qtxtFirstline8.AssociateLabelPadding = 0
        Me.qtxtFirstline8.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtFirstline8.AssociateLabelText = Nothing
        Me.qtxtFirstline8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFirstline8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFirstline8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFirstline8.ChangeBackColorOnFocus = True
        Me.qtxtFirstline8.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtFirstline8.Editable = True
        Me.qtxtFirstline8.EnforceLowerCase = False
        Me.qtxtFirstline8.EnforceNormalCase = False
        Me.qtxtFirstline8.EnforceUpperCase = False
        Me.qtxtFirstline8.HasAssociateLabel = False
        Me.qtxtFirstline8.Location = New System.Drawing.Point(412, 145)
        Me.qtxtFirstline8.MaxLength = 2
        Me.qtxtFirstline8.MoneyPrecision = 2
        Me.qtxtFirstline8.Name = "qtxtFirstline8"
        Me.qtxtFirstline8.Size = New System.Drawing.Size(30, 20)
        Me.qtxtFirstline8.TabIndex = 15
        '
        'qtxtFirstline7
        '
        Me.qtxtFirstline7.AcceptsReturn = True
        Me.qtxtFirstline7.AllowNegativeNumbers = False
        Me.qtxtFirstline7.AssociateLabel = Nothing
        Me.qtxtFirstline7.AssociateLabelAutoSize = False
        Me.qtxtFirstline7.AssociateLabelHighlightOnFocus = False
        Me.qtxtFirstline7.AssociateLabelPadding = 0
        Me.qtxtFirstline7.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtFirstline7.AssociateLabelText = Nothing
        Me.qtxtFirstline7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFirstline7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFirstline7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFirstline7.ChangeBackColorOnFocus = True
        Me.qtxtFirstline7.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtFirstline7.Editable = True
        Me.qtxtFirstline7.EnforceLowerCase = False
        Me.qtxtFirstline7.EnforceNormalCase = False
        Me.qtxtFirstline7.EnforceUpperCase = False
        Me.qtxtFirstline7.HasAssociateLabel = False
        Me.qtxtFirstline7.Location = New System.Drawing.Point(376, 145)
        Me.qtxtFirstline7.MaxLength = 2
        Me.qtxtFirstline7.MoneyPrecision = 2
        Me.qtxtFirstline7.Name = "qtxtFirstline7"
        Me.qtxtFirstline7.Size = New System.Drawing.Size(30, 20)
        Me.qtxtFirstline7.TabIndex = 14
        '
        'qtxtFirstline6
        '
        Me.qtxtFirstline6.AllowNegativeNumbers = False
        Me.qtxtFirstline6.AssociateLabel = Nothing
        Me.qtxtFirstline6.AssociateLabelAutoSize = False
        Me.qtxtFirstline6.AssociateLabelHighlightOnFocus = False
        Me.qtxtFirstline6.AssociateLabelPadding = 0
        Me.qtxtFirstline6.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtFirstline6.AssociateLabelText = Nothing
        Me.qtxtFirstline6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFirstline6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFirstline6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFirstline6.ChangeBackColorOnFocus = True
        Me.qtxtFirstline6.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtFirstline6.Editable = True
        Me.qtxtFirstline6.EnforceLowerCase = False
        Me.qtxtFirstline6.EnforceNormalCase = False
        Me.qtxtFirstline6.EnforceUpperCase = False
        Me.qtxtFirstline6.HasAssociateLabel = False
        Me.qtxtFirstline6.Location = New System.Drawing.Point(340, 145)
        Me.qtxtFirstline6.MaxLength = 2
        Me.qtxtFirstline6.MoneyPrecision = 2
        Me.qtxtFirstline6.Name = "qtxtFirstline6"
        Me.qtxtFirstline6.Size = New System.Drawing.Size(30, 20)
        Me.qtxtFirstline6.TabIndex = 13
        '
        'qtxtSecondLine9
        '
        Me.qtxtSecondLine9.AllowNegativeNumbers = False
        Me.qtxtSecondLine9.AssociateLabel = Nothing
        Me.qtxtSecondLine9.AssociateLabelAutoSize = False
        Me.qtxtSecondLine9.AssociateLabelHighlightOnFocus = False
        Me.qtxtSecondLine9.AssociateLabelPadding = 0
        Me.qtxtSecondLine9.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtSecondLine9.AssociateLabelText = Nothing
        Me.qtxtSecondLine9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSecondLine9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSecondLine9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSecondLine9.ChangeBackColorOnFocus = True
        Me.qtxtSecondLine9.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtSecondLine9.Editable = True
        Me.qtxtSecondLine9.EnforceLowerCase = False
        Me.qtxtSecondLine9.EnforceNormalCase = False
        Me.qtxtSecondLine9.EnforceUpperCase = False
        Me.qtxtSecondLine9.HasAssociateLabel = False
        Me.qtxtSecondLine9.Location = New System.Drawing.Point(448, 177)
        Me.qtxtSecondLine9.MaxLength = 2
        Me.qtxtSecondLine9.MoneyPrecision = 2
        Me.qtxtSecondLine9.Name = "qtxtSecondLine9"
        Me.qtxtSecondLine9.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSecondLine9.TabIndex = 25
        '
        'qtxtSecondLine8
        '
        Me.qtxtSecondLine8.AllowNegativeNumbers = False
        Me.qtxtSecondLine8.AssociateLabel = Nothing
        Me.qtxtSecondLine8.AssociateLabelAutoSize = False
        Me.qtxtSecondLine8.AssociateLabelHighlightOnFocus = False
        Me.qtxtSecondLine8.AssociateLabelPadding = 0
        Me.qtxtSecondLine8.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtSecondLine8.AssociateLabelText = Nothing
        Me.qtxtSecondLine8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSecondLine8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSecondLine8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSecondLine8.ChangeBackColorOnFocus = True
        Me.qtxtSecondLine8.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtSecondLine8.Editable = True
        Me.qtxtSecondLine8.EnforceLowerCase = False
        Me.qtxtSecondLine8.EnforceNormalCase = False
        Me.qtxtSecondLine8.EnforceUpperCase = False
        Me.qtxtSecondLine8.HasAssociateLabel = False
        Me.qtxtSecondLine8.Location = New System.Drawing.Point(412, 177)
        Me.qtxtSecondLine8.MaxLength = 2
        Me.qtxtSecondLine8.MoneyPrecision = 2
        Me.qtxtSecondLine8.Name = "qtxtSecondLine8"
        Me.qtxtSecondLine8.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSecondLine8.TabIndex = 24
        '
        'qtxtSecondLine7
        '
        Me.qtxtSecondLine7.AcceptsReturn = True
        Me.qtxtSecondLine7.AllowNegativeNumbers = False
        Me.qtxtSecondLine7.AssociateLabel = Nothing
        Me.qtxtSecondLine7.AssociateLabelAutoSize = False
        Me.qtxtSecondLine7.AssociateLabelHighlightOnFocus = False
        Me.qtxtSecondLine7.AssociateLabelPadding = 0
        Me.qtxtSecondLine7.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtSecondLine7.AssociateLabelText = Nothing
        Me.qtxtSecondLine7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSecondLine7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSecondLine7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSecondLine7.ChangeBackColorOnFocus = True
        Me.qtxtSecondLine7.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtSecondLine7.Editable = True
        Me.qtxtSecondLine7.EnforceLowerCase = False
        Me.qtxtSecondLine7.EnforceNormalCase = False
        Me.qtxtSecondLine7.EnforceUpperCase = False
        Me.qtxtSecondLine7.HasAssociateLabel = False
        Me.qtxtSecondLine7.Location = New System.Drawing.Point(376, 177)
        Me.qtxtSecondLine7.MaxLength = 2
        Me.qtxtSecondLine7.MoneyPrecision = 2
        Me.qtxtSecondLine7.Name = "qtxtSecondLine7"
        Me.qtxtSecondLine7.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSecondLine7.TabIndex = 23
        '
        'qtxtSecondLine6
        '
        Me.qtxtSecondLine6.AllowNegativeNumbers = False
        Me.qtxtSecondLine6.AssociateLabel = Nothing
        Me.qtxtSecondLine6.AssociateLabelAutoSize = False
        Me.qtxtSecondLine6.AssociateLabelHighlightOnFocus = False
        Me.qtxtSecondLine6.AssociateLabelPadding = 0
        Me.qtxtSecondLine6.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtSecondLine6.AssociateLabelText = Nothing
        Me.qtxtSecondLine6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSecondLine6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSecondLine6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSecondLine6.ChangeBackColorOnFocus = True
        Me.qtxtSecondLine6.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtSecondLine6.Editable = True
        Me.qtxtSecondLine6.EnforceLowerCase = False
        Me.qtxtSecondLine6.EnforceNormalCase = False
        Me.qtxtSecondLine6.EnforceUpperCase = False
        Me.qtxtSecondLine6.HasAssociateLabel = False
        Me.qtxtSecondLine6.Location = New System.Drawing.Point(340, 177)
        Me.qtxtSecondLine6.MaxLength = 2
        Me.qtxtSecondLine6.MoneyPrecision = 2
        Me.qtxtSecondLine6.Name = "qtxtSecondLine6"
        Me.qtxtSecondLine6.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSecondLine6.TabIndex = 22
        '
        'QssLabel4
        '
        Me.QssLabel4.AutoSize = True
        Me.QssLabel4.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel4.BorderWidth = 1.3!
        Me.QssLabel4.Location = New System.Drawing.Point(118, 180)
        Me.QssLabel4.Name = "QssLabel4"
        Me.QssLabel4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel4.Size = New System.Drawing.Size(36, 13)
        Me.QssLabel4.TabIndex = 204
        Me.QssLabel4.Text = "Line 2"
        Me.QssLabel4.WillDrawBorder = True
        '
        'qtxtSecondLine5
        '
        Me.qtxtSecondLine5.AllowNegativeNumbers = False
        Me.qtxtSecondLine5.AssociateLabel = Nothing
        Me.qtxtSecondLine5.AssociateLabelAutoSize = False
        Me.qtxtSecondLine5.AssociateLabelHighlightOnFocus = False
        Me.qtxtSecondLine5.AssociateLabelPadding = 0
        Me.qtxtSecondLine5.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtSecondLine5.AssociateLabelText = Nothing
        Me.qtxtSecondLine5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSecondLine5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSecondLine5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSecondLine5.ChangeBackColorOnFocus = True
        Me.qtxtSecondLine5.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtSecondLine5.Editable = True
        Me.qtxtSecondLine5.EnforceLowerCase = False
        Me.qtxtSecondLine5.EnforceNormalCase = False
        Me.qtxtSecondLine5.EnforceUpperCase = False
        Me.qtxtSecondLine5.HasAssociateLabel = False
        Me.qtxtSecondLine5.Location = New System.Drawing.Point(304, 177)
        Me.qtxtSecondLine5.MaxLength = 2
        Me.qtxtSecondLine5.MoneyPrecision = 2
        Me.qtxtSecondLine5.Name = "qtxtSecondLine5"
        Me.qtxtSecondLine5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSecondLine5.TabIndex = 21
        '
        'qtxtSecondLine4
        '
        Me.qtxtSecondLine4.AllowNegativeNumbers = False
        Me.qtxtSecondLine4.AssociateLabel = Nothing
        Me.qtxtSecondLine4.AssociateLabelAutoSize = False
        Me.qtxtSecondLine4.AssociateLabelHighlightOnFocus = False
        Me.qtxtSecondLine4.AssociateLabelPadding = 0
        Me.qtxtSecondLine4.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtSecondLine4.AssociateLabelText = Nothing
        Me.qtxtSecondLine4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSecondLine4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSecondLine4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSecondLine4.ChangeBackColorOnFocus = True
        Me.qtxtSecondLine4.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtSecondLine4.Editable = True
        Me.qtxtSecondLine4.EnforceLowerCase = False
        Me.qtxtSecondLine4.EnforceNormalCase = False
        Me.qtxtSecondLine4.EnforceUpperCase = False
        Me.qtxtSecondLine4.HasAssociateLabel = False
        Me.qtxtSecondLine4.Location = New System.Drawing.Point(268, 177)
        Me.qtxtSecondLine4.MaxLength = 2
        Me.qtxtSecondLine4.MoneyPrecision = 2
        Me.qtxtSecondLine4.Name = "qtxtSecondLine4"
        Me.qtxtSecondLine4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSecondLine4.TabIndex = 20
        '
        'qtxtSecondLine3
        '
        Me.qtxtSecondLine3.AcceptsReturn = True
        Me.qtxtSecondLine3.AllowNegativeNumbers = False
        Me.qtxtSecondLine3.AssociateLabel = Nothing
        Me.qtxtSecondLine3.AssociateLabelAutoSize = False
        Me.qtxtSecondLine3.AssociateLabelHighlightOnFocus = False
        Me.qtxtSecondLine3.AssociateLabelPadding = 0
        Me.qtxtSecondLine3.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtSecondLine3.AssociateLabelText = Nothing
        Me.qtxtSecondLine3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSecondLine3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSecondLine3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSecondLine3.ChangeBackColorOnFocus = True
        Me.qtxtSecondLine3.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtSecondLine3.Editable = True
        Me.qtxtSecondLine3.EnforceLowerCase = False
        Me.qtxtSecondLine3.EnforceNormalCase = False
        Me.qtxtSecondLine3.EnforceUpperCase = False
        Me.qtxtSecondLine3.HasAssociateLabel = False
        Me.qtxtSecondLine3.Location = New System.Drawing.Point(232, 177)
        Me.qtxtSecondLine3.MaxLength = 2
        Me.qtxtSecondLine3.MoneyPrecision = 2
        Me.qtxtSecondLine3.Name = "qtxtSecondLine3"
        Me.qtxtSecondLine3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSecondLine3.TabIndex = 19
        '
        'qtxtSecondLine2
        '
        Me.qtxtSecondLine2.AllowNegativeNumbers = False
        Me.qtxtSecondLine2.AssociateLabel = Nothing
        Me.qtxtSecondLine2.AssociateLabelAutoSize = False
        Me.qtxtSecondLine2.AssociateLabelHighlightOnFocus = False
        Me.qtxtSecondLine2.AssociateLabelPadding = 0
        Me.qtxtSecondLine2.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtSecondLine2.AssociateLabelText = Nothing
        Me.qtxtSecondLine2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSecondLine2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSecondLine2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSecondLine2.ChangeBackColorOnFocus = True
        Me.qtxtSecondLine2.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtSecondLine2.Editable = True
        Me.qtxtSecondLine2.EnforceLowerCase = False
        Me.qtxtSecondLine2.EnforceNormalCase = False
        Me.qtxtSecondLine2.EnforceUpperCase = False
        Me.qtxtSecondLine2.HasAssociateLabel = False
        Me.qtxtSecondLine2.Location = New System.Drawing.Point(196, 177)
        Me.qtxtSecondLine2.MaxLength = 2
        Me.qtxtSecondLine2.MoneyPrecision = 2
        Me.qtxtSecondLine2.Name = "qtxtSecondLine2"
        Me.qtxtSecondLine2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSecondLine2.TabIndex = 18
        '
        'qtxtSecondLine1
        '
        Me.qtxtSecondLine1.AllowNegativeNumbers = False
        Me.qtxtSecondLine1.AssociateLabel = Nothing
        Me.qtxtSecondLine1.AssociateLabelAutoSize = False
        Me.qtxtSecondLine1.AssociateLabelHighlightOnFocus = False
        Me.qtxtSecondLine1.AssociateLabelPadding = 0
        Me.qtxtSecondLine1.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtSecondLine1.AssociateLabelText = Nothing
        Me.qtxtSecondLine1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSecondLine1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSecondLine1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSecondLine1.ChangeBackColorOnFocus = True
        Me.qtxtSecondLine1.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtSecondLine1.Editable = True
        Me.qtxtSecondLine1.EnforceLowerCase = False
        Me.qtxtSecondLine1.EnforceNormalCase = False
        Me.qtxtSecondLine1.EnforceUpperCase = False
        Me.qtxtSecondLine1.HasAssociateLabel = False
        Me.qtxtSecondLine1.Location = New System.Drawing.Point(160, 177)
        Me.qtxtSecondLine1.MaxLength = 2
        Me.qtxtSecondLine1.MoneyPrecision = 2
        Me.qtxtSecondLine1.Name = "qtxtSecondLine1"
        Me.qtxtSecondLine1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSecondLine1.TabIndex = 17
        '
        'qbttnLine2
        '
        Me.qbttnLine2.Location = New System.Drawing.Point(69, 173)
        Me.qbttnLine2.Name = "qbttnLine2"
        Me.qbttnLine2.Size = New System.Drawing.Size(26, 26)
        Me.qbttnLine2.TabIndex = 205
        Me.qbttnLine2.TabStop = False
        Me.qbttnLine2.UseVisualStyleBackColor = True
        '
        'qtxtThirdLine9
        '
        Me.qtxtThirdLine9.AllowNegativeNumbers = False
        Me.qtxtThirdLine9.AssociateLabel = Nothing
        Me.qtxtThirdLine9.AssociateLabelAutoSize = False
        Me.qtxtThirdLine9.AssociateLabelHighlightOnFocus = False
        Me.qtxtThirdLine9.AssociateLabelPadding = 0
        Me.qtxtThirdLine9.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtThirdLine9.AssociateLabelText = Nothing
        Me.qtxtThirdLine9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtThirdLine9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtThirdLine9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtThirdLine9.ChangeBackColorOnFocus = True
        Me.qtxtThirdLine9.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtThirdLine9.Editable = True
        Me.qtxtThirdLine9.EnforceLowerCase = False
        Me.qtxtThirdLine9.EnforceNormalCase = False
        Me.qtxtThirdLine9.EnforceUpperCase = False
        Me.qtxtThirdLine9.HasAssociateLabel = False
        Me.qtxtThirdLine9.Location = New System.Drawing.Point(448, 209)
        Me.qtxtThirdLine9.MaxLength = 2
        Me.qtxtThirdLine9.MoneyPrecision = 2
        Me.qtxtThirdLine9.Name = "qtxtThirdLine9"
        Me.qtxtThirdLine9.Size = New System.Drawing.Size(30, 20)
        Me.qtxtThirdLine9.TabIndex = 34
        '
        'qtxtThirdLine8
        '
        Me.qtxtThirdLine8.AllowNegativeNumbers = False
        Me.qtxtThirdLine8.AssociateLabel = Nothing
        Me.qtxtThirdLine8.AssociateLabelAutoSize = False
        Me.qtxtThirdLine8.AssociateLabelHighlightOnFocus = False
        Me.qtxtThirdLine8.AssociateLabelPadding = 0
        Me.qtxtThirdLine8.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtThirdLine8.AssociateLabelText = Nothing
        Me.qtxtThirdLine8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtThirdLine8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtThirdLine8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtThirdLine8.ChangeBackColorOnFocus = True
        Me.qtxtThirdLine8.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtThirdLine8.Editable = True
        Me.qtxtThirdLine8.EnforceLowerCase = False
        Me.qtxtThirdLine8.EnforceNormalCase = False
        Me.qtxtThirdLine8.EnforceUpperCase = False
        Me.qtxtThirdLine8.HasAssociateLabel = False
        Me.qtxtThirdLine8.Location = New System.Drawing.Point(412, 209)
        Me.qtxtThirdLine8.MaxLength = 2
        Me.qtxtThirdLine8.MoneyPrecision = 2
        Me.qtxtThirdLine8.Name = "qtxtThirdLine8"
        Me.qtxtThirdLine8.Size = New System.Drawing.Size(30, 20)
        Me.qtxtThirdLine8.TabIndex = 33
        '
        'qtxtThirdLine7
        '
        Me.qtxtThirdLine7.AcceptsReturn = True
        Me.qtxtThirdLine7.AllowNegativeNumbers = False
        Me.qtxtThirdLine7.AssociateLabel = Nothing
        Me.qtxtThirdLine7.AssociateLabelAutoSize = False
        Me.qtxtThirdLine7.AssociateLabelHighlightOnFocus = False
        Me.qtxtThirdLine7.AssociateLabelPadding = 0
        Me.qtxtThirdLine7.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtThirdLine7.AssociateLabelText = Nothing
        Me.qtxtThirdLine7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtThirdLine7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtThirdLine7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtThirdLine7.ChangeBackColorOnFocus = True
        Me.qtxtThirdLine7.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtThirdLine7.Editable = True
        Me.qtxtThirdLine7.EnforceLowerCase = False
        Me.qtxtThirdLine7.EnforceNormalCase = False
        Me.qtxtThirdLine7.EnforceUpperCase = False
        Me.qtxtThirdLine7.HasAssociateLabel = False
        Me.qtxtThirdLine7.Location = New System.Drawing.Point(376, 209)
        Me.qtxtThirdLine7.MaxLength = 2
        Me.qtxtThirdLine7.MoneyPrecision = 2
        Me.qtxtThirdLine7.Name = "qtxtThirdLine7"
        Me.qtxtThirdLine7.Size = New System.Drawing.Size(30, 20)
        Me.qtxtThirdLine7.TabIndex = 32
        '
        'qtxtThirdLine6
        '
        Me.qtxtThirdLine6.AllowNegativeNumbers = False
        Me.qtxtThirdLine6.AssociateLabel = Nothing
        Me.qtxtThirdLine6.AssociateLabelAutoSize = False
        Me.qtxtThirdLine6.AssociateLabelHighlightOnFocus = False
        Me.qtxtThirdLine6.AssociateLabelPadding = 0
        Me.qtxtThirdLine6.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtThirdLine6.AssociateLabelText = Nothing
        Me.qtxtThirdLine6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtThirdLine6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtThirdLine6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtThirdLine6.ChangeBackColorOnFocus = True
        Me.qtxtThirdLine6.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtThirdLine6.Editable = True
        Me.qtxtThirdLine6.EnforceLowerCase = False
        Me.qtxtThirdLine6.EnforceNormalCase = False
        Me.qtxtThirdLine6.EnforceUpperCase = False
        Me.qtxtThirdLine6.HasAssociateLabel = False
        Me.qtxtThirdLine6.Location = New System.Drawing.Point(340, 209)
        Me.qtxtThirdLine6.MaxLength = 2
        Me.qtxtThirdLine6.MoneyPrecision = 2
        Me.qtxtThirdLine6.Name = "qtxtThirdLine6"
        Me.qtxtThirdLine6.Size = New System.Drawing.Size(30, 20)
        Me.qtxtThirdLine6.TabIndex = 31
        '
        'QssLabel5
        '
        Me.QssLabel5.AutoSize = True
        Me.QssLabel5.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel5.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel5.BorderWidth = 1.3!
        Me.QssLabel5.Location = New System.Drawing.Point(118, 212)
        Me.QssLabel5.Name = "QssLabel5"
        Me.QssLabel5.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel5.Size = New System.Drawing.Size(36, 13)
        Me.QssLabel5.TabIndex = 215
        Me.QssLabel5.Text = "Line 3"
        Me.QssLabel5.WillDrawBorder = True
        '
        'qtxtThirdLine5
        '
        Me.qtxtThirdLine5.AllowNegativeNumbers = False
        Me.qtxtThirdLine5.AssociateLabel = Nothing
        Me.qtxtThirdLine5.AssociateLabelAutoSize = False
        Me.qtxtThirdLine5.AssociateLabelHighlightOnFocus = False
        Me.qtxtThirdLine5.AssociateLabelPadding = 0
        Me.qtxtThirdLine5.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtThirdLine5.AssociateLabelText = Nothing
        Me.qtxtThirdLine5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtThirdLine5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtThirdLine5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtThirdLine5.ChangeBackColorOnFocus = True
        Me.qtxtThirdLine5.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtThirdLine5.Editable = True
        Me.qtxtThirdLine5.EnforceLowerCase = False
        Me.qtxtThirdLine5.EnforceNormalCase = False
        Me.qtxtThirdLine5.EnforceUpperCase = False
        Me.qtxtThirdLine5.HasAssociateLabel = False
        Me.qtxtThirdLine5.Location = New System.Drawing.Point(304, 209)
        Me.qtxtThirdLine5.MaxLength = 2
        Me.qtxtThirdLine5.MoneyPrecision = 2
        Me.qtxtThirdLine5.Name = "qtxtThirdLine5"
        Me.qtxtThirdLine5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtThirdLine5.TabIndex = 30
        '
        'qtxtThirdLine4
        '
        Me.qtxtThirdLine4.AllowNegativeNumbers = False
        Me.qtxtThirdLine4.AssociateLabel = Nothing
        Me.qtxtThirdLine4.AssociateLabelAutoSize = False
        Me.qtxtThirdLine4.AssociateLabelHighlightOnFocus = False
        Me.qtxtThirdLine4.AssociateLabelPadding = 0
        Me.qtxtThirdLine4.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtThirdLine4.AssociateLabelText = Nothing
        Me.qtxtThirdLine4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtThirdLine4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtThirdLine4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtThirdLine4.ChangeBackColorOnFocus = True
        Me.qtxtThirdLine4.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtThirdLine4.Editable = True
        Me.qtxtThirdLine4.EnforceLowerCase = False
        Me.qtxtThirdLine4.EnforceNormalCase = False
        Me.qtxtThirdLine4.EnforceUpperCase = False
        Me.qtxtThirdLine4.HasAssociateLabel = False
        Me.qtxtThirdLine4.Location = New System.Drawing.Point(268, 209)
        Me.qtxtThirdLine4.MaxLength = 2
        Me.qtxtThirdLine4.MoneyPrecision = 2
        Me.qtxtThirdLine4.Name = "qtxtThirdLine4"
        Me.qtxtThirdLine4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtThirdLine4.TabIndex = 29
        '
        'qtxtThirdLine3
        '
        Me.qtxtThirdLine3.AcceptsReturn = True
        Me.qtxtThirdLine3.AllowNegativeNumbers = False
        Me.qtxtThirdLine3.AssociateLabel = Nothing
        Me.qtxtThirdLine3.AssociateLabelAutoSize = False
        Me.qtxtThirdLine3.AssociateLabelHighlightOnFocus = False
        Me.qtxtThirdLine3.AssociateLabelPadding = 0
        Me.qtxtThirdLine3.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtThirdLine3.AssociateLabelText = Nothing
        Me.qtxtThirdLine3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtThirdLine3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtThirdLine3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtThirdLine3.ChangeBackColorOnFocus = True
        Me.qtxtThirdLine3.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtThirdLine3.Editable = True
        Me.qtxtThirdLine3.EnforceLowerCase = False
        Me.qtxtThirdLine3.EnforceNormalCase = False
        Me.qtxtThirdLine3.EnforceUpperCase = False
        Me.qtxtThirdLine3.HasAssociateLabel = False
        Me.qtxtThirdLine3.Location = New System.Drawing.Point(232, 209)
        Me.qtxtThirdLine3.MaxLength = 2
        Me.qtxtThirdLine3.MoneyPrecision = 2
        Me.qtxtThirdLine3.Name = "qtxtThirdLine3"
        Me.qtxtThirdLine3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtThirdLine3.TabIndex = 28
        '
        'qtxtThirdLine2
        '
        Me.qtxtThirdLine2.AllowNegativeNumbers = False
        Me.qtxtThirdLine2.AssociateLabel = Nothing
        Me.qtxtThirdLine2.AssociateLabelAutoSize = False
        Me.qtxtThirdLine2.AssociateLabelHighlightOnFocus = False
        Me.qtxtThirdLine2.AssociateLabelPadding = 0
        Me.qtxtThirdLine2.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtThirdLine2.AssociateLabelText = Nothing
        Me.qtxtThirdLine2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtThirdLine2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtThirdLine2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtThirdLine2.ChangeBackColorOnFocus = True
        Me.qtxtThirdLine2.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtThirdLine2.Editable = True
        Me.qtxtThirdLine2.EnforceLowerCase = False
        Me.qtxtThirdLine2.EnforceNormalCase = False
        Me.qtxtThirdLine2.EnforceUpperCase = False
        Me.qtxtThirdLine2.HasAssociateLabel = False
        Me.qtxtThirdLine2.Location = New System.Drawing.Point(196, 209)
        Me.qtxtThirdLine2.MaxLength = 2
        Me.qtxtThirdLine2.MoneyPrecision = 2
        Me.qtxtThirdLine2.Name = "qtxtThirdLine2"
        Me.qtxtThirdLine2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtThirdLine2.TabIndex = 27
        '
        'qtxtThirdLine1
        '
        Me.qtxtThirdLine1.AllowNegativeNumbers = False
        Me.qtxtThirdLine1.AssociateLabel = Nothing
        Me.qtxtThirdLine1.AssociateLabelAutoSize = False
        Me.qtxtThirdLine1.AssociateLabelHighlightOnFocus = False
        Me.qtxtThirdLine1.AssociateLabelPadding = 0
        Me.qtxtThirdLine1.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtThirdLine1.AssociateLabelText = Nothing
        Me.qtxtThirdLine1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtThirdLine1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtThirdLine1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtThirdLine1.ChangeBackColorOnFocus = True
        Me.qtxtThirdLine1.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtThirdLine1.Editable = True
        Me.qtxtThirdLine1.EnforceLowerCase = False
        Me.qtxtThirdLine1.EnforceNormalCase = False
        Me.qtxtThirdLine1.EnforceUpperCase = False
        Me.qtxtThirdLine1.HasAssociateLabel = False
        Me.qtxtThirdLine1.Location = New System.Drawing.Point(160, 209)
        Me.qtxtThirdLine1.MaxLength = 2
        Me.qtxtThirdLine1.MoneyPrecision = 2
        Me.qtxtThirdLine1.Name = "qtxtThirdLine1"
        Me.qtxtThirdLine1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtThirdLine1.TabIndex = 26
        '
        'qbttnLine3
        '
        Me.qbttnLine3.Location = New System.Drawing.Point(69, 205)
        Me.qbttnLine3.Name = "qbttnLine3"
        Me.qbttnLine3.Size = New System.Drawing.Size(26, 26)
        Me.qbttnLine3.TabIndex = 216
        Me.qbttnLine3.TabStop = False
        Me.qbttnLine3.UseVisualStyleBackColor = True
        '
        'qtxtFirstlineHeading1
        '
        Me.qtxtFirstlineHeading1.AllowNegativeNumbers = False
        Me.qtxtFirstlineHeading1.AssociateLabel = Nothing
        Me.qtxtFirstlineHeading1.AssociateLabelAutoSize = False
        Me.qtxtFirstlineHeading1.AssociateLabelHighlightOnFocus = False
        Me.qtxtFirstlineHeading1.AssociateLabelPadding = 0
        Me.qtxtFirstlineHeading1.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtFirstlineHeading1.AssociateLabelText = Nothing
        Me.qtxtFirstlineHeading1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFirstlineHeading1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFirstlineHeading1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFirstlineHeading1.ChangeBackColorOnFocus = True
        Me.qtxtFirstlineHeading1.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtFirstlineHeading1.Editable = True
        Me.qtxtFirstlineHeading1.EnforceLowerCase = False
        Me.qtxtFirstlineHeading1.EnforceNormalCase = False
        Me.qtxtFirstlineHeading1.EnforceUpperCase = False
        Me.qtxtFirstlineHeading1.HasAssociateLabel = False
        Me.qtxtFirstlineHeading1.Location = New System.Drawing.Point(160, 251)
        Me.qtxtFirstlineHeading1.MaxLength = 10
        Me.qtxtFirstlineHeading1.MoneyPrecision = 2
        Me.qtxtFirstlineHeading1.Name = "qtxtFirstlineHeading1"
        Me.qtxtFirstlineHeading1.Size = New System.Drawing.Size(100, 20)
        Me.qtxtFirstlineHeading1.TabIndex = 35
        '
        'qtxtFirstlineHeading2
        '
        Me.qtxtFirstlineHeading2.AllowNegativeNumbers = False
        Me.qtxtFirstlineHeading2.AssociateLabel = Nothing
        Me.qtxtFirstlineHeading2.AssociateLabelAutoSize = False
        Me.qtxtFirstlineHeading2.AssociateLabelHighlightOnFocus = False
        Me.qtxtFirstlineHeading2.AssociateLabelPadding = 0
        Me.qtxtFirstlineHeading2.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtFirstlineHeading2.AssociateLabelText = Nothing
        Me.qtxtFirstlineHeading2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFirstlineHeading2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFirstlineHeading2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFirstlineHeading2.ChangeBackColorOnFocus = True
        Me.qtxtFirstlineHeading2.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtFirstlineHeading2.Editable = True
        Me.qtxtFirstlineHeading2.EnforceLowerCase = False
        Me.qtxtFirstlineHeading2.EnforceNormalCase = False
        Me.qtxtFirstlineHeading2.EnforceUpperCase = False
        Me.qtxtFirstlineHeading2.HasAssociateLabel = False
        Me.qtxtFirstlineHeading2.Location = New System.Drawing.Point(270, 251)
        Me.qtxtFirstlineHeading2.MaxLength = 10
        Me.qtxtFirstlineHeading2.MoneyPrecision = 2
        Me.qtxtFirstlineHeading2.Name = "qtxtFirstlineHeading2"
        Me.qtxtFirstlineHeading2.Size = New System.Drawing.Size(100, 20)
        Me.qtxtFirstlineHeading2.TabIndex = 36
        '
        'qtxtFirstlineHeading3
        '
        Me.qtxtFirstlineHeading3.AllowNegativeNumbers = False
        Me.qtxtFirstlineHeading3.AssociateLabel = Nothing
        Me.qtxtFirstlineHeading3.AssociateLabelAutoSize = False
        Me.qtxtFirstlineHeading3.AssociateLabelHighlightOnFocus = False
        Me.qtxtFirstlineHeading3.AssociateLabelPadding = 0
        Me.qtxtFirstlineHeading3.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtFirstlineHeading3.AssociateLabelText = Nothing
        Me.qtxtFirstlineHeading3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFirstlineHeading3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFirstlineHeading3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFirstlineHeading3.ChangeBackColorOnFocus = True
        Me.qtxtFirstlineHeading3.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtFirstlineHeading3.Editable = True
        Me.qtxtFirstlineHeading3.EnforceLowerCase = False
        Me.qtxtFirstlineHeading3.EnforceNormalCase = False
        Me.qtxtFirstlineHeading3.EnforceUpperCase = False
        Me.qtxtFirstlineHeading3.HasAssociateLabel = False
        Me.qtxtFirstlineHeading3.Location = New System.Drawing.Point(376, 251)
        Me.qtxtFirstlineHeading3.MaxLength = 10
        Me.qtxtFirstlineHeading3.MoneyPrecision = 2
        Me.qtxtFirstlineHeading3.Name = "qtxtFirstlineHeading3"
        Me.qtxtFirstlineHeading3.Size = New System.Drawing.Size(100, 20)
        Me.qtxtFirstlineHeading3.TabIndex = 37
        '
        'qtxtFirstlineHeading4
        '
        Me.qtxtFirstlineHeading4.AllowNegativeNumbers = False
        Me.qtxtFirstlineHeading4.AssociateLabel = Nothing
        Me.qtxtFirstlineHeading4.AssociateLabelAutoSize = False
        Me.qtxtFirstlineHeading4.AssociateLabelHighlightOnFocus = False
        Me.qtxtFirstlineHeading4.AssociateLabelPadding = 0
        Me.qtxtFirstlineHeading4.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtFirstlineHeading4.AssociateLabelText = Nothing
        Me.qtxtFirstlineHeading4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFirstlineHeading4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFirstlineHeading4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFirstlineHeading4.ChangeBackColorOnFocus = True
        Me.qtxtFirstlineHeading4.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtFirstlineHeading4.Editable = True
        Me.qtxtFirstlineHeading4.EnforceLowerCase = False
        Me.qtxtFirstlineHeading4.EnforceNormalCase = False
        Me.qtxtFirstlineHeading4.EnforceUpperCase = False
        Me.qtxtFirstlineHeading4.HasAssociateLabel = False
        Me.qtxtFirstlineHeading4.Location = New System.Drawing.Point(482, 251)
        Me.qtxtFirstlineHeading4.MaxLength = 10
        Me.qtxtFirstlineHeading4.MoneyPrecision = 2
        Me.qtxtFirstlineHeading4.Name = "qtxtFirstlineHeading4"
        Me.qtxtFirstlineHeading4.Size = New System.Drawing.Size(100, 20)
        Me.qtxtFirstlineHeading4.TabIndex = 38
        '
        'qtxtFirstlineHeading5
        '
        Me.qtxtFirstlineHeading5.AllowNegativeNumbers = False
        Me.qtxtFirstlineHeading5.AssociateLabel = Nothing
        Me.qtxtFirstlineHeading5.AssociateLabelAutoSize = False
        Me.qtxtFirstlineHeading5.AssociateLabelHighlightOnFocus = False
        Me.qtxtFirstlineHeading5.AssociateLabelPadding = 0
        Me.qtxtFirstlineHeading5.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtFirstlineHeading5.AssociateLabelText = Nothing
        Me.qtxtFirstlineHeading5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFirstlineHeading5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFirstlineHeading5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFirstlineHeading5.ChangeBackColorOnFocus = True
        Me.qtxtFirstlineHeading5.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtFirstlineHeading5.Editable = True
        Me.qtxtFirstlineHeading5.EnforceLowerCase = False
        Me.qtxtFirstlineHeading5.EnforceNormalCase = False
        Me.qtxtFirstlineHeading5.EnforceUpperCase = False
        Me.qtxtFirstlineHeading5.HasAssociateLabel = False
        Me.qtxtFirstlineHeading5.Location = New System.Drawing.Point(588, 251)
        Me.qtxtFirstlineHeading5.MaxLength = 10
        Me.qtxtFirstlineHeading5.MoneyPrecision = 2
        Me.qtxtFirstlineHeading5.Name = "qtxtFirstlineHeading5"
        Me.qtxtFirstlineHeading5.Size = New System.Drawing.Size(100, 20)
        Me.qtxtFirstlineHeading5.TabIndex = 39
        '
        'qtxtFirstlineHeading6
        '
        Me.qtxtFirstlineHeading6.AllowNegativeNumbers = False
        Me.qtxtFirstlineHeading6.AssociateLabel = Nothing
        Me.qtxtFirstlineHeading6.AssociateLabelAutoSize = False
        Me.qtxtFirstlineHeading6.AssociateLabelHighlightOnFocus = False
        Me.qtxtFirstlineHeading6.AssociateLabelPadding = 0
        Me.qtxtFirstlineHeading6.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtFirstlineHeading6.AssociateLabelText = Nothing
        Me.qtxtFirstlineHeading6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFirstlineHeading6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFirstlineHeading6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFirstlineHeading6.ChangeBackColorOnFocus = True
        Me.qtxtFirstlineHeading6.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtFirstlineHeading6.Editable = True
        Me.qtxtFirstlineHeading6.EnforceLowerCase = False
        Me.qtxtFirstlineHeading6.EnforceNormalCase = False
        Me.qtxtFirstlineHeading6.EnforceUpperCase = False
        Me.qtxtFirstlineHeading6.HasAssociateLabel = False
        Me.qtxtFirstlineHeading6.Location = New System.Drawing.Point(160, 277)
        Me.qtxtFirstlineHeading6.MaxLength = 10
        Me.qtxtFirstlineHeading6.MoneyPrecision = 2
        Me.qtxtFirstlineHeading6.Name = "qtxtFirstlineHeading6"
        Me.qtxtFirstlineHeading6.Size = New System.Drawing.Size(100, 20)
        Me.qtxtFirstlineHeading6.TabIndex = 40
        '
        'qtxtFirstlineHeading7
        '
        Me.qtxtFirstlineHeading7.AllowNegativeNumbers = False
        Me.qtxtFirstlineHeading7.AssociateLabel = Nothing
        Me.qtxtFirstlineHeading7.AssociateLabelAutoSize = False
        Me.qtxtFirstlineHeading7.AssociateLabelHighlightOnFocus = False
        Me.qtxtFirstlineHeading7.AssociateLabelPadding = 0
        Me.qtxtFirstlineHeading7.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtFirstlineHeading7.AssociateLabelText = Nothing
        Me.qtxtFirstlineHeading7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFirstlineHeading7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFirstlineHeading7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFirstlineHeading7.ChangeBackColorOnFocus = True
        Me.qtxtFirstlineHeading7.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtFirstlineHeading7.Editable = True
        Me.qtxtFirstlineHeading7.EnforceLowerCase = False
        Me.qtxtFirstlineHeading7.EnforceNormalCase = False
        Me.qtxtFirstlineHeading7.EnforceUpperCase = False
        Me.qtxtFirstlineHeading7.HasAssociateLabel = False
        Me.qtxtFirstlineHeading7.Location = New System.Drawing.Point(268, 277)
        Me.qtxtFirstlineHeading7.MaxLength = 10
        Me.qtxtFirstlineHeading7.MoneyPrecision = 2
        Me.qtxtFirstlineHeading7.Name = "qtxtFirstlineHeading7"
        Me.qtxtFirstlineHeading7.Size = New System.Drawing.Size(100, 20)
        Me.qtxtFirstlineHeading7.TabIndex = 41
        '
        'qtxtFirstlineHeading8
        '
        Me.qtxtFirstlineHeading8.AllowNegativeNumbers = False
        Me.qtxtFirstlineHeading8.AssociateLabel = Nothing
        Me.qtxtFirstlineHeading8.AssociateLabelAutoSize = False
        Me.qtxtFirstlineHeading8.AssociateLabelHighlightOnFocus = False
        Me.qtxtFirstlineHeading8.AssociateLabelPadding = 0
        Me.qtxtFirstlineHeading8.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtFirstlineHeading8.AssociateLabelText = Nothing
        Me.qtxtFirstlineHeading8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFirstlineHeading8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFirstlineHeading8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFirstlineHeading8.ChangeBackColorOnFocus = True
        Me.qtxtFirstlineHeading8.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtFirstlineHeading8.Editable = True
        Me.qtxtFirstlineHeading8.EnforceLowerCase = False
        Me.qtxtFirstlineHeading8.EnforceNormalCase = False
        Me.qtxtFirstlineHeading8.EnforceUpperCase = False
        Me.qtxtFirstlineHeading8.HasAssociateLabel = False
        Me.qtxtFirstlineHeading8.Location = New System.Drawing.Point(374, 277)
        Me.qtxtFirstlineHeading8.MaxLength = 10
        Me.qtxtFirstlineHeading8.MoneyPrecision = 2
        Me.qtxtFirstlineHeading8.Name = "qtxtFirstlineHeading8"
        Me.qtxtFirstlineHeading8.Size = New System.Drawing.Size(100, 20)
        Me.qtxtFirstlineHeading8.TabIndex = 42
        '
        'qtxtFirstlineHeading9
        '
        Me.qtxtFirstlineHeading9.AllowNegativeNumbers = False
        Me.qtxtFirstlineHeading9.AssociateLabel = Nothing
        Me.qtxtFirstlineHeading9.AssociateLabelAutoSize = False
        Me.qtxtFirstlineHeading9.AssociateLabelHighlightOnFocus = False
        Me.qtxtFirstlineHeading9.AssociateLabelPadding = 0
        Me.qtxtFirstlineHeading9.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtFirstlineHeading9.AssociateLabelText = Nothing
        Me.qtxtFirstlineHeading9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFirstlineHeading9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFirstlineHeading9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFirstlineHeading9.ChangeBackColorOnFocus = True
        Me.qtxtFirstlineHeading9.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtFirstlineHeading9.Editable = True
        Me.qtxtFirstlineHeading9.EnforceLowerCase = False
        Me.qtxtFirstlineHeading9.EnforceNormalCase = False
        Me.qtxtFirstlineHeading9.EnforceUpperCase = False
        Me.qtxtFirstlineHeading9.HasAssociateLabel = False
        Me.qtxtFirstlineHeading9.Location = New System.Drawing.Point(482, 277)
        Me.qtxtFirstlineHeading9.MaxLength = 10
        Me.qtxtFirstlineHeading9.MoneyPrecision = 2
        Me.qtxtFirstlineHeading9.Name = "qtxtFirstlineHeading9"
        Me.qtxtFirstlineHeading9.Size = New System.Drawing.Size(100, 20)
        Me.qtxtFirstlineHeading9.TabIndex = 43
        '
        'qtxtSecondLineHeading9
        '
        Me.qtxtSecondLineHeading9.AllowNegativeNumbers = False
        Me.qtxtSecondLineHeading9.AssociateLabel = Nothing
        Me.qtxtSecondLineHeading9.AssociateLabelAutoSize = False
        Me.qtxtSecondLineHeading9.AssociateLabelHighlightOnFocus = False
        Me.qtxtSecondLineHeading9.AssociateLabelPadding = 0
        Me.qtxtSecondLineHeading9.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtSecondLineHeading9.AssociateLabelText = Nothing
        Me.qtxtSecondLineHeading9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSecondLineHeading9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSecondLineHeading9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSecondLineHeading9.ChangeBackColorOnFocus = True
        Me.qtxtSecondLineHeading9.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtSecondLineHeading9.Editable = True
        Me.qtxtSecondLineHeading9.EnforceLowerCase = False
        Me.qtxtSecondLineHeading9.EnforceNormalCase = False
        Me.qtxtSecondLineHeading9.EnforceUpperCase = False
        Me.qtxtSecondLineHeading9.HasAssociateLabel = False
        Me.qtxtSecondLineHeading9.Location = New System.Drawing.Point(482, 340)
        Me.qtxtSecondLineHeading9.MaxLength = 10
        Me.qtxtSecondLineHeading9.MoneyPrecision = 2
        Me.qtxtSecondLineHeading9.Name = "qtxtSecondLineHeading9"
        Me.qtxtSecondLineHeading9.Size = New System.Drawing.Size(100, 20)
        Me.qtxtSecondLineHeading9.TabIndex = 52
        '
        'qtxtSecondLineHeading8
        '
        Me.qtxtSecondLineHeading8.AllowNegativeNumbers = False
        Me.qtxtSecondLineHeading8.AssociateLabel = Nothing
        Me.qtxtSecondLineHeading8.AssociateLabelAutoSize = False
        Me.qtxtSecondLineHeading8.AssociateLabelHighlightOnFocus = False
        Me.qtxtSecondLineHeading8.AssociateLabelPadding = 0
        Me.qtxtSecondLineHeading8.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtSecondLineHeading8.AssociateLabelText = Nothing
        Me.qtxtSecondLineHeading8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSecondLineHeading8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSecondLineHeading8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSecondLineHeading8.ChangeBackColorOnFocus = True
        Me.qtxtSecondLineHeading8.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtSecondLineHeading8.Editable = True
        Me.qtxtSecondLineHeading8.EnforceLowerCase = False
        Me.qtxtSecondLineHeading8.EnforceNormalCase = False
        Me.qtxtSecondLineHeading8.EnforceUpperCase = False
        Me.qtxtSecondLineHeading8.HasAssociateLabel = False
        Me.qtxtSecondLineHeading8.Location = New System.Drawing.Point(374, 340)
        Me.qtxtSecondLineHeading8.MaxLength = 10
        Me.qtxtSecondLineHeading8.MoneyPrecision = 2
        Me.qtxtSecondLineHeading8.Name = "qtxtSecondLineHeading8"
        Me.qtxtSecondLineHeading8.Size = New System.Drawing.Size(100, 20)
        Me.qtxtSecondLineHeading8.TabIndex = 51
        '
        'qtxtSecondLineHeading7
        '
        Me.qtxtSecondLineHeading7.AllowNegativeNumbers = False
        Me.qtxtSecondLineHeading7.AssociateLabel = Nothing
        Me.qtxtSecondLineHeading7.AssociateLabelAutoSize = False
        Me.qtxtSecondLineHeading7.AssociateLabelHighlightOnFocus = False
        Me.qtxtSecondLineHeading7.AssociateLabelPadding = 0
        Me.qtxtSecondLineHeading7.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtSecondLineHeading7.AssociateLabelText = Nothing
        Me.qtxtSecondLineHeading7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSecondLineHeading7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSecondLineHeading7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSecondLineHeading7.ChangeBackColorOnFocus = True
        Me.qtxtSecondLineHeading7.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtSecondLineHeading7.Editable = True
        Me.qtxtSecondLineHeading7.EnforceLowerCase = False
        Me.qtxtSecondLineHeading7.EnforceNormalCase = False
        Me.qtxtSecondLineHeading7.EnforceUpperCase = False
        Me.qtxtSecondLineHeading7.HasAssociateLabel = False
        Me.qtxtSecondLineHeading7.Location = New System.Drawing.Point(268, 340)
        Me.qtxtSecondLineHeading7.MaxLength = 10
        Me.qtxtSecondLineHeading7.MoneyPrecision = 2
        Me.qtxtSecondLineHeading7.Name = "qtxtSecondLineHeading7"
        Me.qtxtSecondLineHeading7.Size = New System.Drawing.Size(100, 20)
        Me.qtxtSecondLineHeading7.TabIndex = 50
        '
        'qtxtSecondLineHeading6
        '
        Me.qtxtSecondLineHeading6.AllowNegativeNumbers = False
        Me.qtxtSecondLineHeading6.AssociateLabel = Nothing
        Me.qtxtSecondLineHeading6.AssociateLabelAutoSize = False
        Me.qtxtSecondLineHeading6.AssociateLabelHighlightOnFocus = False
        Me.qtxtSecondLineHeading6.AssociateLabelPadding = 0
        Me.qtxtSecondLineHeading6.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtSecondLineHeading6.AssociateLabelText = Nothing
        Me.qtxtSecondLineHeading6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSecondLineHeading6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSecondLineHeading6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSecondLineHeading6.ChangeBackColorOnFocus = True
        Me.qtxtSecondLineHeading6.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtSecondLineHeading6.Editable = True
        Me.qtxtSecondLineHeading6.EnforceLowerCase = False
        Me.qtxtSecondLineHeading6.EnforceNormalCase = False
        Me.qtxtSecondLineHeading6.EnforceUpperCase = False
        Me.qtxtSecondLineHeading6.HasAssociateLabel = False
        Me.qtxtSecondLineHeading6.Location = New System.Drawing.Point(160, 340)
        Me.qtxtSecondLineHeading6.MaxLength = 10
        Me.qtxtSecondLineHeading6.MoneyPrecision = 2
        Me.qtxtSecondLineHeading6.Name = "qtxtSecondLineHeading6"
        Me.qtxtSecondLineHeading6.Size = New System.Drawing.Size(100, 20)
        Me.qtxtSecondLineHeading6.TabIndex = 49
        '
        'qtxtSecondLineHeading5
        '
        Me.qtxtSecondLineHeading5.AllowNegativeNumbers = False
        Me.qtxtSecondLineHeading5.AssociateLabel = Nothing
        Me.qtxtSecondLineHeading5.AssociateLabelAutoSize = False
        Me.qtxtSecondLineHeading5.AssociateLabelHighlightOnFocus = False
        Me.qtxtSecondLineHeading5.AssociateLabelPadding = 0
        Me.qtxtSecondLineHeading5.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtSecondLineHeading5.AssociateLabelText = Nothing
        Me.qtxtSecondLineHeading5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSecondLineHeading5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSecondLineHeading5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSecondLineHeading5.ChangeBackColorOnFocus = True
        Me.qtxtSecondLineHeading5.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtSecondLineHeading5.Editable = True
        Me.qtxtSecondLineHeading5.EnforceLowerCase = False
        Me.qtxtSecondLineHeading5.EnforceNormalCase = False
        Me.qtxtSecondLineHeading5.EnforceUpperCase = False
        Me.qtxtSecondLineHeading5.HasAssociateLabel = False
        Me.qtxtSecondLineHeading5.Location = New System.Drawing.Point(588, 314)
        Me.qtxtSecondLineHeading5.MaxLength = 10
        Me.qtxtSecondLineHeading5.MoneyPrecision = 2
        Me.qtxtSecondLineHeading5.Name = "qtxtSecondLineHeading5"
        Me.qtxtSecondLineHeading5.Size = New System.Drawing.Size(100, 20)
        Me.qtxtSecondLineHeading5.TabIndex = 48
        '
        'qtxtSecondLineHeading4
        '
        Me.qtxtSecondLineHeading4.AllowNegativeNumbers = False
        Me.qtxtSecondLineHeading4.AssociateLabel = Nothing
        Me.qtxtSecondLineHeading4.AssociateLabelAutoSize = False
        Me.qtxtSecondLineHeading4.AssociateLabelHighlightOnFocus = False
        Me.qtxtSecondLineHeading4.AssociateLabelPadding = 0
        Me.qtxtSecondLineHeading4.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtSecondLineHeading4.AssociateLabelText = Nothing
        Me.qtxtSecondLineHeading4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSecondLineHeading4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSecondLineHeading4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSecondLineHeading4.ChangeBackColorOnFocus = True
        Me.qtxtSecondLineHeading4.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtSecondLineHeading4.Editable = True
        Me.qtxtSecondLineHeading4.EnforceLowerCase = False
        Me.qtxtSecondLineHeading4.EnforceNormalCase = False
        Me.qtxtSecondLineHeading4.EnforceUpperCase = False
        Me.qtxtSecondLineHeading4.HasAssociateLabel = False
        Me.qtxtSecondLineHeading4.Location = New System.Drawing.Point(482, 314)
        Me.qtxtSecondLineHeading4.MaxLength = 10
        Me.qtxtSecondLineHeading4.MoneyPrecision = 2
        Me.qtxtSecondLineHeading4.Name = "qtxtSecondLineHeading4"
        Me.qtxtSecondLineHeading4.Size = New System.Drawing.Size(100, 20)
        Me.qtxtSecondLineHeading4.TabIndex = 47
        '
        'qtxtSecondLineHeading3
        '
        Me.qtxtSecondLineHeading3.AllowNegativeNumbers = False
        Me.qtxtSecondLineHeading3.AssociateLabel = Nothing
        Me.qtxtSecondLineHeading3.AssociateLabelAutoSize = False
        Me.qtxtSecondLineHeading3.AssociateLabelHighlightOnFocus = False
        Me.qtxtSecondLineHeading3.AssociateLabelPadding = 0
        Me.qtxtSecondLineHeading3.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtSecondLineHeading3.AssociateLabelText = Nothing
        Me.qtxtSecondLineHeading3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSecondLineHeading3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSecondLineHeading3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSecondLineHeading3.ChangeBackColorOnFocus = True
        Me.qtxtSecondLineHeading3.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtSecondLineHeading3.Editable = True
        Me.qtxtSecondLineHeading3.EnforceLowerCase = False
        Me.qtxtSecondLineHeading3.EnforceNormalCase = False
        Me.qtxtSecondLineHeading3.EnforceUpperCase = False
        Me.qtxtSecondLineHeading3.HasAssociateLabel = False
        Me.qtxtSecondLineHeading3.Location = New System.Drawing.Point(376, 314)
        Me.qtxtSecondLineHeading3.MaxLength = 10
        Me.qtxtSecondLineHeading3.MoneyPrecision = 2
        Me.qtxtSecondLineHeading3.Name = "qtxtSecondLineHeading3"
        Me.qtxtSecondLineHeading3.Size = New System.Drawing.Size(100, 20)
        Me.qtxtSecondLineHeading3.TabIndex = 46
        '
        'qtxtSecondLineHeading2
        '
        Me.qtxtSecondLineHeading2.AllowNegativeNumbers = False
        Me.qtxtSecondLineHeading2.AssociateLabel = Nothing
        Me.qtxtSecondLineHeading2.AssociateLabelAutoSize = False
        Me.qtxtSecondLineHeading2.AssociateLabelHighlightOnFocus = False
        Me.qtxtSecondLineHeading2.AssociateLabelPadding = 0
        Me.qtxtSecondLineHeading2.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtSecondLineHeading2.AssociateLabelText = Nothing
        Me.qtxtSecondLineHeading2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSecondLineHeading2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSecondLineHeading2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSecondLineHeading2.ChangeBackColorOnFocus = True
        Me.qtxtSecondLineHeading2.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtSecondLineHeading2.Editable = True
        Me.qtxtSecondLineHeading2.EnforceLowerCase = False
        Me.qtxtSecondLineHeading2.EnforceNormalCase = False
        Me.qtxtSecondLineHeading2.EnforceUpperCase = False
        Me.qtxtSecondLineHeading2.HasAssociateLabel = False
        Me.qtxtSecondLineHeading2.Location = New System.Drawing.Point(270, 314)
        Me.qtxtSecondLineHeading2.MaxLength = 10
        Me.qtxtSecondLineHeading2.MoneyPrecision = 2
        Me.qtxtSecondLineHeading2.Name = "qtxtSecondLineHeading2"
        Me.qtxtSecondLineHeading2.Size = New System.Drawing.Size(100, 20)
        Me.qtxtSecondLineHeading2.TabIndex = 45
        '
        'qtxtSecondLineHeading1
        '
        Me.qtxtSecondLineHeading1.AllowNegativeNumbers = False
        Me.qtxtSecondLineHeading1.AssociateLabel = Nothing
        Me.qtxtSecondLineHeading1.AssociateLabelAutoSize = False
        Me.qtxtSecondLineHeading1.AssociateLabelHighlightOnFocus = False
        Me.qtxtSecondLineHeading1.AssociateLabelPadding = 0
        Me.qtxtSecondLineHeading1.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtSecondLineHeading1.AssociateLabelText = Nothing
        Me.qtxtSecondLineHeading1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSecondLineHeading1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSecondLineHeading1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSecondLineHeading1.ChangeBackColorOnFocus = True
        Me.qtxtSecondLineHeading1.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtSecondLineHeading1.Editable = True
        Me.qtxtSecondLineHeading1.EnforceLowerCase = False
        Me.qtxtSecondLineHeading1.EnforceNormalCase = False
        Me.qtxtSecondLineHeading1.EnforceUpperCase = False
        Me.qtxtSecondLineHeading1.HasAssociateLabel = False
        Me.qtxtSecondLineHeading1.Location = New System.Drawing.Point(160, 314)
        Me.qtxtSecondLineHeading1.MaxLength = 10
        Me.qtxtSecondLineHeading1.MoneyPrecision = 2
        Me.qtxtSecondLineHeading1.Name = "qtxtSecondLineHeading1"
        Me.qtxtSecondLineHeading1.Size = New System.Drawing.Size(100, 20)
        Me.qtxtSecondLineHeading1.TabIndex = 44
        '
        'qtxtThirdLineHeading9
        '
        Me.qtxtThirdLineHeading9.AllowNegativeNumbers = False
        Me.qtxtThirdLineHeading9.AssociateLabel = Nothing
        Me.qtxtThirdLineHeading9.AssociateLabelAutoSize = False
        Me.qtxtThirdLineHeading9.AssociateLabelHighlightOnFocus = False
        Me.qtxtThirdLineHeading9.AssociateLabelPadding = 0
        Me.qtxtThirdLineHeading9.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtThirdLineHeading9.AssociateLabelText = Nothing
        Me.qtxtThirdLineHeading9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtThirdLineHeading9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtThirdLineHeading9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtThirdLineHeading9.ChangeBackColorOnFocus = True
        Me.qtxtThirdLineHeading9.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtThirdLineHeading9.Editable = True
        Me.qtxtThirdLineHeading9.EnforceLowerCase = False
        Me.qtxtThirdLineHeading9.EnforceNormalCase = False
        Me.qtxtThirdLineHeading9.EnforceUpperCase = False
        Me.qtxtThirdLineHeading9.HasAssociateLabel = False
        Me.qtxtThirdLineHeading9.Location = New System.Drawing.Point(484, 404)
        Me.qtxtThirdLineHeading9.MaxLength = 10
        Me.qtxtThirdLineHeading9.MoneyPrecision = 2
        Me.qtxtThirdLineHeading9.Name = "qtxtThirdLineHeading9"
        Me.qtxtThirdLineHeading9.Size = New System.Drawing.Size(100, 20)
        Me.qtxtThirdLineHeading9.TabIndex = 61
        '
        'qtxtThirdLineHeading8
        '
        Me.qtxtThirdLineHeading8.AllowNegativeNumbers = False
        Me.qtxtThirdLineHeading8.AssociateLabel = Nothing
        Me.qtxtThirdLineHeading8.AssociateLabelAutoSize = False
        Me.qtxtThirdLineHeading8.AssociateLabelHighlightOnFocus = False
        Me.qtxtThirdLineHeading8.AssociateLabelPadding = 0
        Me.qtxtThirdLineHeading8.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtThirdLineHeading8.AssociateLabelText = Nothing
        Me.qtxtThirdLineHeading8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtThirdLineHeading8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtThirdLineHeading8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtThirdLineHeading8.ChangeBackColorOnFocus = True
        Me.qtxtThirdLineHeading8.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtThirdLineHeading8.Editable = True
        Me.qtxtThirdLineHeading8.EnforceLowerCase = False
        Me.qtxtThirdLineHeading8.EnforceNormalCase = False
        Me.qtxtThirdLineHeading8.EnforceUpperCase = False
        Me.qtxtThirdLineHeading8.HasAssociateLabel = False
        Me.qtxtThirdLineHeading8.Location = New System.Drawing.Point(376, 404)
        Me.qtxtThirdLineHeading8.MaxLength = 10
        Me.qtxtThirdLineHeading8.MoneyPrecision = 2
        Me.qtxtThirdLineHeading8.Name = "qtxtThirdLineHeading8"
        Me.qtxtThirdLineHeading8.Size = New System.Drawing.Size(100, 20)
        Me.qtxtThirdLineHeading8.TabIndex = 60
        '
        'qtxtThirdLineHeading7
        '
        Me.qtxtThirdLineHeading7.AllowNegativeNumbers = False
        Me.qtxtThirdLineHeading7.AssociateLabel = Nothing
        Me.qtxtThirdLineHeading7.AssociateLabelAutoSize = False
        Me.qtxtThirdLineHeading7.AssociateLabelHighlightOnFocus = False
        Me.qtxtThirdLineHeading7.AssociateLabelPadding = 0
        Me.qtxtThirdLineHeading7.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtThirdLineHeading7.AssociateLabelText = Nothing
        Me.qtxtThirdLineHeading7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtThirdLineHeading7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtThirdLineHeading7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtThirdLineHeading7.ChangeBackColorOnFocus = True
        Me.qtxtThirdLineHeading7.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtThirdLineHeading7.Editable = True
        Me.qtxtThirdLineHeading7.EnforceLowerCase = False
        Me.qtxtThirdLineHeading7.EnforceNormalCase = False
        Me.qtxtThirdLineHeading7.EnforceUpperCase = False
        Me.qtxtThirdLineHeading7.HasAssociateLabel = False
        Me.qtxtThirdLineHeading7.Location = New System.Drawing.Point(270, 404)
        Me.qtxtThirdLineHeading7.MaxLength = 10
        Me.qtxtThirdLineHeading7.MoneyPrecision = 2
        Me.qtxtThirdLineHeading7.Name = "qtxtThirdLineHeading7"
        Me.qtxtThirdLineHeading7.Size = New System.Drawing.Size(100, 20)
        Me.qtxtThirdLineHeading7.TabIndex = 59
        '
        'qtxtThirdLineHeading6
        '
        Me.qtxtThirdLineHeading6.AllowNegativeNumbers = False
        Me.qtxtThirdLineHeading6.AssociateLabel = Nothing
        Me.qtxtThirdLineHeading6.AssociateLabelAutoSize = False
        Me.qtxtThirdLineHeading6.AssociateLabelHighlightOnFocus = False
        Me.qtxtThirdLineHeading6.AssociateLabelPadding = 0
        Me.qtxtThirdLineHeading6.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtThirdLineHeading6.AssociateLabelText = Nothing
        Me.qtxtThirdLineHeading6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtThirdLineHeading6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtThirdLineHeading6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtThirdLineHeading6.ChangeBackColorOnFocus = True
        Me.qtxtThirdLineHeading6.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtThirdLineHeading6.Editable = True
        Me.qtxtThirdLineHeading6.EnforceLowerCase = False
        Me.qtxtThirdLineHeading6.EnforceNormalCase = False
        Me.qtxtThirdLineHeading6.EnforceUpperCase = False
        Me.qtxtThirdLineHeading6.HasAssociateLabel = False
        Me.qtxtThirdLineHeading6.Location = New System.Drawing.Point(162, 404)
        Me.qtxtThirdLineHeading6.MaxLength = 10
        Me.qtxtThirdLineHeading6.MoneyPrecision = 2
        Me.qtxtThirdLineHeading6.Name = "qtxtThirdLineHeading6"
        Me.qtxtThirdLineHeading6.Size = New System.Drawing.Size(100, 20)
        Me.qtxtThirdLineHeading6.TabIndex = 58
        '
        'qtxtThirdLineHeading5
        '
        Me.qtxtThirdLineHeading5.AllowNegativeNumbers = False
        Me.qtxtThirdLineHeading5.AssociateLabel = Nothing
        Me.qtxtThirdLineHeading5.AssociateLabelAutoSize = False
        Me.qtxtThirdLineHeading5.AssociateLabelHighlightOnFocus = False
        Me.qtxtThirdLineHeading5.AssociateLabelPadding = 0
        Me.qtxtThirdLineHeading5.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtThirdLineHeading5.AssociateLabelText = Nothing
        Me.qtxtThirdLineHeading5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtThirdLineHeading5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtThirdLineHeading5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtThirdLineHeading5.ChangeBackColorOnFocus = True
        Me.qtxtThirdLineHeading5.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtThirdLineHeading5.Editable = True
        Me.qtxtThirdLineHeading5.EnforceLowerCase = False
        Me.qtxtThirdLineHeading5.EnforceNormalCase = False
        Me.qtxtThirdLineHeading5.EnforceUpperCase = False
        Me.qtxtThirdLineHeading5.HasAssociateLabel = False
        Me.qtxtThirdLineHeading5.Location = New System.Drawing.Point(590, 378)
        Me.qtxtThirdLineHeading5.MaxLength = 10
        Me.qtxtThirdLineHeading5.MoneyPrecision = 2
        Me.qtxtThirdLineHeading5.Name = "qtxtThirdLineHeading5"
        Me.qtxtThirdLineHeading5.Size = New System.Drawing.Size(100, 20)
        Me.qtxtThirdLineHeading5.TabIndex = 57
        '
        'qtxtThirdLineHeading4
        '
        Me.qtxtThirdLineHeading4.AllowNegativeNumbers = False
        Me.qtxtThirdLineHeading4.AssociateLabel = Nothing
        Me.qtxtThirdLineHeading4.AssociateLabelAutoSize = False
        Me.qtxtThirdLineHeading4.AssociateLabelHighlightOnFocus = False
        Me.qtxtThirdLineHeading4.AssociateLabelPadding = 0
        Me.qtxtThirdLineHeading4.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtThirdLineHeading4.AssociateLabelText = Nothing
        Me.qtxtThirdLineHeading4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtThirdLineHeading4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtThirdLineHeading4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtThirdLineHeading4.ChangeBackColorOnFocus = True
        Me.qtxtThirdLineHeading4.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtThirdLineHeading4.Editable = True
        Me.qtxtThirdLineHeading4.EnforceLowerCase = False
        Me.qtxtThirdLineHeading4.EnforceNormalCase = False
        Me.qtxtThirdLineHeading4.EnforceUpperCase = False
        Me.qtxtThirdLineHeading4.HasAssociateLabel = False
        Me.qtxtThirdLineHeading4.Location = New System.Drawing.Point(484, 378)
        Me.qtxtThirdLineHeading4.MaxLength = 10
        Me.qtxtThirdLineHeading4.MoneyPrecision = 2
        Me.qtxtThirdLineHeading4.Name = "qtxtThirdLineHeading4"
        Me.qtxtThirdLineHeading4.Size = New System.Drawing.Size(100, 20)
        Me.qtxtThirdLineHeading4.TabIndex = 56
        '
        'qtxtThirdLineHeading3
        '
        Me.qtxtThirdLineHeading3.AllowNegativeNumbers = False
        Me.qtxtThirdLineHeading3.AssociateLabel = Nothing
        Me.qtxtThirdLineHeading3.AssociateLabelAutoSize = False
        Me.qtxtThirdLineHeading3.AssociateLabelHighlightOnFocus = False
        Me.qtxtThirdLineHeading3.AssociateLabelPadding = 0
        Me.qtxtThirdLineHeading3.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtThirdLineHeading3.AssociateLabelText = Nothing
        Me.qtxtThirdLineHeading3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtThirdLineHeading3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtThirdLineHeading3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtThirdLineHeading3.ChangeBackColorOnFocus = True
        Me.qtxtThirdLineHeading3.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtThirdLineHeading3.Editable = True
        Me.qtxtThirdLineHeading3.EnforceLowerCase = False
        Me.qtxtThirdLineHeading3.EnforceNormalCase = False
        Me.qtxtThirdLineHeading3.EnforceUpperCase = False
        Me.qtxtThirdLineHeading3.HasAssociateLabel = False
        Me.qtxtThirdLineHeading3.Location = New System.Drawing.Point(378, 378)
        Me.qtxtThirdLineHeading3.MaxLength = 10
        Me.qtxtThirdLineHeading3.MoneyPrecision = 2
        Me.qtxtThirdLineHeading3.Name = "qtxtThirdLineHeading3"
        Me.qtxtThirdLineHeading3.Size = New System.Drawing.Size(100, 20)
        Me.qtxtThirdLineHeading3.TabIndex = 55
        '
        'qtxtThirdLineHeading2
        '
        Me.qtxtThirdLineHeading2.AllowNegativeNumbers = False
        Me.qtxtThirdLineHeading2.AssociateLabel = Nothing
        Me.qtxtThirdLineHeading2.AssociateLabelAutoSize = False
        Me.qtxtThirdLineHeading2.AssociateLabelHighlightOnFocus = False
        Me.qtxtThirdLineHeading2.AssociateLabelPadding = 0
        Me.qtxtThirdLineHeading2.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtThirdLineHeading2.AssociateLabelText = Nothing
        Me.qtxtThirdLineHeading2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtThirdLineHeading2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtThirdLineHeading2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtThirdLineHeading2.ChangeBackColorOnFocus = True
        Me.qtxtThirdLineHeading2.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtThirdLineHeading2.Editable = True
        Me.qtxtThirdLineHeading2.EnforceLowerCase = False
        Me.qtxtThirdLineHeading2.EnforceNormalCase = False
        Me.qtxtThirdLineHeading2.EnforceUpperCase = False
        Me.qtxtThirdLineHeading2.HasAssociateLabel = False
        Me.qtxtThirdLineHeading2.Location = New System.Drawing.Point(272, 378)
        Me.qtxtThirdLineHeading2.MaxLength = 10
        Me.qtxtThirdLineHeading2.MoneyPrecision = 2
        Me.qtxtThirdLineHeading2.Name = "qtxtThirdLineHeading2"
        Me.qtxtThirdLineHeading2.Size = New System.Drawing.Size(100, 20)
        Me.qtxtThirdLineHeading2.TabIndex = 54
        '
        'qtxtThirdLineHeading1
        '
        Me.qtxtThirdLineHeading1.AllowNegativeNumbers = False
        Me.qtxtThirdLineHeading1.AssociateLabel = Nothing
        Me.qtxtThirdLineHeading1.AssociateLabelAutoSize = False
        Me.qtxtThirdLineHeading1.AssociateLabelHighlightOnFocus = False
        Me.qtxtThirdLineHeading1.AssociateLabelPadding = 0
        Me.qtxtThirdLineHeading1.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtThirdLineHeading1.AssociateLabelText = Nothing
        Me.qtxtThirdLineHeading1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtThirdLineHeading1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtThirdLineHeading1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtThirdLineHeading1.ChangeBackColorOnFocus = True
        Me.qtxtThirdLineHeading1.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtThirdLineHeading1.Editable = True
        Me.qtxtThirdLineHeading1.EnforceLowerCase = False
        Me.qtxtThirdLineHeading1.EnforceNormalCase = False
        Me.qtxtThirdLineHeading1.EnforceUpperCase = False
        Me.qtxtThirdLineHeading1.HasAssociateLabel = False
        Me.qtxtThirdLineHeading1.Location = New System.Drawing.Point(162, 378)
        Me.qtxtThirdLineHeading1.MaxLength = 10
        Me.qtxtThirdLineHeading1.MoneyPrecision = 2
        Me.qtxtThirdLineHeading1.Name = "qtxtThirdLineHeading1"
        Me.qtxtThirdLineHeading1.Size = New System.Drawing.Size(100, 20)
        Me.qtxtThirdLineHeading1.TabIndex = 53
        '
        'QssLabel6
        '
        Me.QssLabel6.AutoSize = True
        Me.QssLabel6.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel6.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel6.BorderWidth = 1.3!
        Me.QssLabel6.Location = New System.Drawing.Point(75, 254)
        Me.QssLabel6.Name = "QssLabel6"
        Me.QssLabel6.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel6.Size = New System.Drawing.Size(79, 13)
        Me.QssLabel6.TabIndex = 248
        Me.QssLabel6.Text = "Heading Line 1"
        Me.QssLabel6.WillDrawBorder = True
        '
        'QssLabel7
        '
        Me.QssLabel7.AutoSize = True
        Me.QssLabel7.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel7.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel7.BorderWidth = 1.3!
        Me.QssLabel7.Location = New System.Drawing.Point(75, 317)
        Me.QssLabel7.Name = "QssLabel7"
        Me.QssLabel7.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel7.Size = New System.Drawing.Size(79, 13)
        Me.QssLabel7.TabIndex = 249
        Me.QssLabel7.Text = "Heading Line 2"
        Me.QssLabel7.WillDrawBorder = True
        '
        'QssLabel8
        '
        Me.QssLabel8.AutoSize = True
        Me.QssLabel8.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel8.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel8.BorderWidth = 1.3!
        Me.QssLabel8.Location = New System.Drawing.Point(72, 381)
        Me.QssLabel8.Name = "QssLabel8"
        Me.QssLabel8.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel8.Size = New System.Drawing.Size(79, 13)
        Me.QssLabel8.TabIndex = 250
        Me.QssLabel8.Text = "Heading Line 3"
        Me.QssLabel8.WillDrawBorder = True
        '
        'QssLabel9
        '
        Me.QssLabel9.AutoSize = True
        Me.QssLabel9.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel9.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel9.BorderWidth = 1.3!
        Me.QssLabel9.Location = New System.Drawing.Point(97, 444)
        Me.QssLabel9.Name = "QssLabel9"
        Me.QssLabel9.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel9.Size = New System.Drawing.Size(59, 13)
        Me.QssLabel9.TabIndex = 251
        Me.QssLabel9.Text = "Selections:"
        Me.QssLabel9.WillDrawBorder = True
        '
        'qtxtSelection2
        '
        Me.qtxtSelection2.AllowNegativeNumbers = False
        Me.qtxtSelection2.AssociateLabel = Nothing
        Me.qtxtSelection2.AssociateLabelAutoSize = False
        Me.qtxtSelection2.AssociateLabelHighlightOnFocus = False
        Me.qtxtSelection2.AssociateLabelPadding = 0
        Me.qtxtSelection2.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtSelection2.AssociateLabelText = Nothing
        Me.qtxtSelection2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSelection2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSelection2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSelection2.ChangeBackColorOnFocus = True
        Me.qtxtSelection2.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtSelection2.Editable = True
        Me.qtxtSelection2.EnforceLowerCase = False
        Me.qtxtSelection2.EnforceNormalCase = False
        Me.qtxtSelection2.EnforceUpperCase = False
        Me.qtxtSelection2.HasAssociateLabel = False
        Me.qtxtSelection2.Location = New System.Drawing.Point(437, 441)
        Me.qtxtSelection2.MaxLength = 2
        Me.qtxtSelection2.MoneyPrecision = 2
        Me.qtxtSelection2.Name = "qtxtSelection2"
        Me.qtxtSelection2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSelection2.TabIndex = 65
        '
        'qtxtSelection1
        '
        Me.qtxtSelection1.AllowNegativeNumbers = False
        Me.qtxtSelection1.AssociateLabel = Nothing
        Me.qtxtSelection1.AssociateLabelAutoSize = False
        Me.qtxtSelection1.AssociateLabelHighlightOnFocus = False
        Me.qtxtSelection1.AssociateLabelPadding = 0
        Me.qtxtSelection1.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtSelection1.AssociateLabelText = Nothing
        Me.qtxtSelection1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSelection1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSelection1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSelection1.ChangeBackColorOnFocus = True
        Me.qtxtSelection1.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtSelection1.Editable = True
        Me.qtxtSelection1.EnforceLowerCase = False
        Me.qtxtSelection1.EnforceNormalCase = False
        Me.qtxtSelection1.EnforceUpperCase = False
        Me.qtxtSelection1.HasAssociateLabel = False
        Me.qtxtSelection1.Location = New System.Drawing.Point(162, 441)
        Me.qtxtSelection1.MaxLength = 2
        Me.qtxtSelection1.MoneyPrecision = 2
        Me.qtxtSelection1.Name = "qtxtSelection1"
        Me.qtxtSelection1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSelection1.TabIndex = 62
        '
        'qtxtSelectionTo1
        '
        Me.qtxtSelectionTo1.AllowNegativeNumbers = False
        Me.qtxtSelectionTo1.AssociateLabel = Nothing
        Me.qtxtSelectionTo1.AssociateLabelAutoSize = False
        Me.qtxtSelectionTo1.AssociateLabelHighlightOnFocus = False
        Me.qtxtSelectionTo1.AssociateLabelPadding = 0
        Me.qtxtSelectionTo1.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtSelectionTo1.AssociateLabelText = Nothing
        Me.qtxtSelectionTo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSelectionTo1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSelectionTo1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSelectionTo1.ChangeBackColorOnFocus = True
        Me.qtxtSelectionTo1.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtSelectionTo1.Editable = True
        Me.qtxtSelectionTo1.EnforceLowerCase = False
        Me.qtxtSelectionTo1.EnforceNormalCase = False
        Me.qtxtSelectionTo1.EnforceUpperCase = False
        Me.qtxtSelectionTo1.HasAssociateLabel = False
        Me.qtxtSelectionTo1.Location = New System.Drawing.Point(321, 441)
        Me.qtxtSelectionTo1.MaxLength = 10
        Me.qtxtSelectionTo1.MoneyPrecision = 2
        Me.qtxtSelectionTo1.Name = "qtxtSelectionTo1"
        Me.qtxtSelectionTo1.Size = New System.Drawing.Size(100, 20)
        Me.qtxtSelectionTo1.TabIndex = 64
        '
        'qtxtSelectionFrom1
        '
        Me.qtxtSelectionFrom1.AllowNegativeNumbers = False
        Me.qtxtSelectionFrom1.AssociateLabel = Nothing
        Me.qtxtSelectionFrom1.AssociateLabelAutoSize = False
        Me.qtxtSelectionFrom1.AssociateLabelHighlightOnFocus = False
        Me.qtxtSelectionFrom1.AssociateLabelPadding = 0
        Me.qtxtSelectionFrom1.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtSelectionFrom1.AssociateLabelText = Nothing
        Me.qtxtSelectionFrom1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSelectionFrom1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSelectionFrom1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSelectionFrom1.ChangeBackColorOnFocus = True
        Me.qtxtSelectionFrom1.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtSelectionFrom1.Editable = True
        Me.qtxtSelectionFrom1.EnforceLowerCase = False
        Me.qtxtSelectionFrom1.EnforceNormalCase = False
        Me.qtxtSelectionFrom1.EnforceUpperCase = False
        Me.qtxtSelectionFrom1.HasAssociateLabel = False
        Me.qtxtSelectionFrom1.Location = New System.Drawing.Point(200, 441)
        Me.qtxtSelectionFrom1.MaxLength = 10
        Me.qtxtSelectionFrom1.MoneyPrecision = 2
        Me.qtxtSelectionFrom1.Name = "qtxtSelectionFrom1"
        Me.qtxtSelectionFrom1.Size = New System.Drawing.Size(100, 20)
        Me.qtxtSelectionFrom1.TabIndex = 63
        '
        'QssLabel10
        '
        Me.QssLabel10.AutoSize = True
        Me.QssLabel10.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel10.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel10.BorderWidth = 1.3!
        Me.QssLabel10.Location = New System.Drawing.Point(306, 444)
        Me.QssLabel10.Name = "QssLabel10"
        Me.QssLabel10.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel10.Size = New System.Drawing.Size(10, 13)
        Me.QssLabel10.TabIndex = 260
        Me.QssLabel10.Text = "-"
        Me.QssLabel10.WillDrawBorder = True
        '
        'QssLabel11
        '
        Me.QssLabel11.AutoSize = True
        Me.QssLabel11.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel11.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel11.BorderWidth = 1.3!
        Me.QssLabel11.Location = New System.Drawing.Point(579, 444)
        Me.QssLabel11.Name = "QssLabel11"
        Me.QssLabel11.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel11.Size = New System.Drawing.Size(10, 13)
        Me.QssLabel11.TabIndex = 263
        Me.QssLabel11.Text = "-"
        Me.QssLabel11.WillDrawBorder = True
        '
        'qtxtSelectionTo2
        '
        Me.qtxtSelectionTo2.AllowNegativeNumbers = False
        Me.qtxtSelectionTo2.AssociateLabel = Nothing
        Me.qtxtSelectionTo2.AssociateLabelAutoSize = False
        Me.qtxtSelectionTo2.AssociateLabelHighlightOnFocus = False
        Me.qtxtSelectionTo2.AssociateLabelPadding = 0
        Me.qtxtSelectionTo2.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtSelectionTo2.AssociateLabelText = Nothing
        Me.qtxtSelectionTo2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSelectionTo2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSelectionTo2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSelectionTo2.ChangeBackColorOnFocus = True
        Me.qtxtSelectionTo2.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtSelectionTo2.Editable = True
        Me.qtxtSelectionTo2.EnforceLowerCase = False
        Me.qtxtSelectionTo2.EnforceNormalCase = False
        Me.qtxtSelectionTo2.EnforceUpperCase = False
        Me.qtxtSelectionTo2.HasAssociateLabel = False
        Me.qtxtSelectionTo2.Location = New System.Drawing.Point(594, 441)
        Me.qtxtSelectionTo2.MaxLength = 10
        Me.qtxtSelectionTo2.MoneyPrecision = 2
        Me.qtxtSelectionTo2.Name = "qtxtSelectionTo2"
        Me.qtxtSelectionTo2.Size = New System.Drawing.Size(100, 20)
        Me.qtxtSelectionTo2.TabIndex = 67
        '
        'qtxtSelectionFrom2
        '
        Me.qtxtSelectionFrom2.AllowNegativeNumbers = False
        Me.qtxtSelectionFrom2.AssociateLabel = Nothing
        Me.qtxtSelectionFrom2.AssociateLabelAutoSize = False
        Me.qtxtSelectionFrom2.AssociateLabelHighlightOnFocus = False
        Me.qtxtSelectionFrom2.AssociateLabelPadding = 0
        Me.qtxtSelectionFrom2.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtSelectionFrom2.AssociateLabelText = Nothing
        Me.qtxtSelectionFrom2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSelectionFrom2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSelectionFrom2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSelectionFrom2.ChangeBackColorOnFocus = True
        Me.qtxtSelectionFrom2.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtSelectionFrom2.Editable = True
        Me.qtxtSelectionFrom2.EnforceLowerCase = False
        Me.qtxtSelectionFrom2.EnforceNormalCase = False
        Me.qtxtSelectionFrom2.EnforceUpperCase = False
        Me.qtxtSelectionFrom2.HasAssociateLabel = False
        Me.qtxtSelectionFrom2.Location = New System.Drawing.Point(473, 441)
        Me.qtxtSelectionFrom2.MaxLength = 10
        Me.qtxtSelectionFrom2.MoneyPrecision = 2
        Me.qtxtSelectionFrom2.Name = "qtxtSelectionFrom2"
        Me.qtxtSelectionFrom2.Size = New System.Drawing.Size(100, 20)
        Me.qtxtSelectionFrom2.TabIndex = 66
        '
        'QssLabel12
        '
        Me.QssLabel12.AutoSize = True
        Me.QssLabel12.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel12.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel12.BorderWidth = 1.3!
        Me.QssLabel12.Location = New System.Drawing.Point(579, 470)
        Me.QssLabel12.Name = "QssLabel12"
        Me.QssLabel12.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel12.Size = New System.Drawing.Size(10, 13)
        Me.QssLabel12.TabIndex = 271
        Me.QssLabel12.Text = "-"
        Me.QssLabel12.WillDrawBorder = True
        '
        'qtxtSelectionTo4
        '
        Me.qtxtSelectionTo4.AllowNegativeNumbers = False
        Me.qtxtSelectionTo4.AssociateLabel = Nothing
        Me.qtxtSelectionTo4.AssociateLabelAutoSize = False
        Me.qtxtSelectionTo4.AssociateLabelHighlightOnFocus = False
        Me.qtxtSelectionTo4.AssociateLabelPadding = 0
        Me.qtxtSelectionTo4.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtSelectionTo4.AssociateLabelText = Nothing
        Me.qtxtSelectionTo4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSelectionTo4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSelectionTo4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSelectionTo4.ChangeBackColorOnFocus = True
        Me.qtxtSelectionTo4.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtSelectionTo4.Editable = True
        Me.qtxtSelectionTo4.EnforceLowerCase = False
        Me.qtxtSelectionTo4.EnforceNormalCase = False
        Me.qtxtSelectionTo4.EnforceUpperCase = False
        Me.qtxtSelectionTo4.HasAssociateLabel = False
        Me.qtxtSelectionTo4.Location = New System.Drawing.Point(594, 467)
        Me.qtxtSelectionTo4.MaxLength = 10
        Me.qtxtSelectionTo4.MoneyPrecision = 2
        Me.qtxtSelectionTo4.Name = "qtxtSelectionTo4"
        Me.qtxtSelectionTo4.Size = New System.Drawing.Size(100, 20)
        Me.qtxtSelectionTo4.TabIndex = 73
        '
        'qtxtSelectionFrom4
        '
        Me.qtxtSelectionFrom4.AllowNegativeNumbers = False
        Me.qtxtSelectionFrom4.AssociateLabel = Nothing
        Me.qtxtSelectionFrom4.AssociateLabelAutoSize = False
        Me.qtxtSelectionFrom4.AssociateLabelHighlightOnFocus = False
        Me.qtxtSelectionFrom4.AssociateLabelPadding = 0
        Me.qtxtSelectionFrom4.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtSelectionFrom4.AssociateLabelText = Nothing
        Me.qtxtSelectionFrom4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSelectionFrom4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSelectionFrom4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSelectionFrom4.ChangeBackColorOnFocus = True
        Me.qtxtSelectionFrom4.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtSelectionFrom4.Editable = True
        Me.qtxtSelectionFrom4.EnforceLowerCase = False
        Me.qtxtSelectionFrom4.EnforceNormalCase = False
        Me.qtxtSelectionFrom4.EnforceUpperCase = False
        Me.qtxtSelectionFrom4.HasAssociateLabel = False
        Me.qtxtSelectionFrom4.Location = New System.Drawing.Point(473, 467)
        Me.qtxtSelectionFrom4.MaxLength = 10
        Me.qtxtSelectionFrom4.MoneyPrecision = 2
        Me.qtxtSelectionFrom4.Name = "qtxtSelectionFrom4"
        Me.qtxtSelectionFrom4.Size = New System.Drawing.Size(100, 20)
        Me.qtxtSelectionFrom4.TabIndex = 72
        '
        'QssLabel13
        '
        Me.QssLabel13.AutoSize = True
        Me.QssLabel13.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel13.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel13.BorderWidth = 1.3!
        Me.QssLabel13.Location = New System.Drawing.Point(306, 470)
        Me.QssLabel13.Name = "QssLabel13"
        Me.QssLabel13.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel13.Size = New System.Drawing.Size(10, 13)
        Me.QssLabel13.TabIndex = 268
        Me.QssLabel13.Text = "-"
        Me.QssLabel13.WillDrawBorder = True
        '
        'qtxtSelectionTo3
        '
        Me.qtxtSelectionTo3.AllowNegativeNumbers = False
        Me.qtxtSelectionTo3.AssociateLabel = Nothing
        Me.qtxtSelectionTo3.AssociateLabelAutoSize = False
        Me.qtxtSelectionTo3.AssociateLabelHighlightOnFocus = False
        Me.qtxtSelectionTo3.AssociateLabelPadding = 0
        Me.qtxtSelectionTo3.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtSelectionTo3.AssociateLabelText = Nothing
        Me.qtxtSelectionTo3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSelectionTo3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSelectionTo3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSelectionTo3.ChangeBackColorOnFocus = True
        Me.qtxtSelectionTo3.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtSelectionTo3.Editable = True
        Me.qtxtSelectionTo3.EnforceLowerCase = False
        Me.qtxtSelectionTo3.EnforceNormalCase = False
        Me.qtxtSelectionTo3.EnforceUpperCase = False
        Me.qtxtSelectionTo3.HasAssociateLabel = False
        Me.qtxtSelectionTo3.Location = New System.Drawing.Point(321, 467)
        Me.qtxtSelectionTo3.MaxLength = 10
        Me.qtxtSelectionTo3.MoneyPrecision = 2
        Me.qtxtSelectionTo3.Name = "qtxtSelectionTo3"
        Me.qtxtSelectionTo3.Size = New System.Drawing.Size(100, 20)
        Me.qtxtSelectionTo3.TabIndex = 70
        '
        'qtxtSelectionFrom3
        '
        Me.qtxtSelectionFrom3.AllowNegativeNumbers = False
        Me.qtxtSelectionFrom3.AssociateLabel = Nothing
        Me.qtxtSelectionFrom3.AssociateLabelAutoSize = False
        Me.qtxtSelectionFrom3.AssociateLabelHighlightOnFocus = False
        Me.qtxtSelectionFrom3.AssociateLabelPadding = 0
        Me.qtxtSelectionFrom3.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtSelectionFrom3.AssociateLabelText = Nothing
        Me.qtxtSelectionFrom3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSelectionFrom3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSelectionFrom3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSelectionFrom3.ChangeBackColorOnFocus = True
        Me.qtxtSelectionFrom3.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtSelectionFrom3.Editable = True
        Me.qtxtSelectionFrom3.EnforceLowerCase = False
        Me.qtxtSelectionFrom3.EnforceNormalCase = False
        Me.qtxtSelectionFrom3.EnforceUpperCase = False
        Me.qtxtSelectionFrom3.HasAssociateLabel = False
        Me.qtxtSelectionFrom3.Location = New System.Drawing.Point(200, 467)
        Me.qtxtSelectionFrom3.MaxLength = 10
        Me.qtxtSelectionFrom3.MoneyPrecision = 2
        Me.qtxtSelectionFrom3.Name = "qtxtSelectionFrom3"
        Me.qtxtSelectionFrom3.Size = New System.Drawing.Size(100, 20)
        Me.qtxtSelectionFrom3.TabIndex = 69
        '
        'qtxtSelection4
        '
        Me.qtxtSelection4.AllowNegativeNumbers = False
        Me.qtxtSelection4.AssociateLabel = Nothing
        Me.qtxtSelection4.AssociateLabelAutoSize = False
        Me.qtxtSelection4.AssociateLabelHighlightOnFocus = False
        Me.qtxtSelection4.AssociateLabelPadding = 0
        Me.qtxtSelection4.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtSelection4.AssociateLabelText = Nothing
        Me.qtxtSelection4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSelection4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSelection4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSelection4.ChangeBackColorOnFocus = True
        Me.qtxtSelection4.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtSelection4.Editable = True
        Me.qtxtSelection4.EnforceLowerCase = False
        Me.qtxtSelection4.EnforceNormalCase = False
        Me.qtxtSelection4.EnforceUpperCase = False
        Me.qtxtSelection4.HasAssociateLabel = False
        Me.qtxtSelection4.Location = New System.Drawing.Point(437, 467)
        Me.qtxtSelection4.MaxLength = 2
        Me.qtxtSelection4.MoneyPrecision = 2
        Me.qtxtSelection4.Name = "qtxtSelection4"
        Me.qtxtSelection4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSelection4.TabIndex = 71
        '
        'qtxtSelection3
        '
        Me.qtxtSelection3.AllowNegativeNumbers = False
        Me.qtxtSelection3.AssociateLabel = Nothing
        Me.qtxtSelection3.AssociateLabelAutoSize = False
        Me.qtxtSelection3.AssociateLabelHighlightOnFocus = False
        Me.qtxtSelection3.AssociateLabelPadding = 0
        Me.qtxtSelection3.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtSelection3.AssociateLabelText = Nothing
        Me.qtxtSelection3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSelection3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSelection3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSelection3.ChangeBackColorOnFocus = True
        Me.qtxtSelection3.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtSelection3.Editable = True
        Me.qtxtSelection3.EnforceLowerCase = False
        Me.qtxtSelection3.EnforceNormalCase = False
        Me.qtxtSelection3.EnforceUpperCase = False
        Me.qtxtSelection3.HasAssociateLabel = False
        Me.qtxtSelection3.Location = New System.Drawing.Point(162, 467)
        Me.qtxtSelection3.MaxLength = 2
        Me.qtxtSelection3.MoneyPrecision = 2
        Me.qtxtSelection3.Name = "qtxtSelection3"
        Me.qtxtSelection3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSelection3.TabIndex = 68
        '
        'QssLabel14
        '
        Me.QssLabel14.AutoSize = True
        Me.QssLabel14.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel14.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel14.BorderWidth = 1.3!
        Me.QssLabel14.Location = New System.Drawing.Point(579, 496)
        Me.QssLabel14.Name = "QssLabel14"
        Me.QssLabel14.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel14.Size = New System.Drawing.Size(10, 13)
        Me.QssLabel14.TabIndex = 279
        Me.QssLabel14.Text = "-"
        Me.QssLabel14.WillDrawBorder = True
        '
        'qtxtSelectionTo6
        '
        Me.qtxtSelectionTo6.AllowNegativeNumbers = False
        Me.qtxtSelectionTo6.AssociateLabel = Nothing
        Me.qtxtSelectionTo6.AssociateLabelAutoSize = False
        Me.qtxtSelectionTo6.AssociateLabelHighlightOnFocus = False
        Me.qtxtSelectionTo6.AssociateLabelPadding = 0
        Me.qtxtSelectionTo6.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtSelectionTo6.AssociateLabelText = Nothing
        Me.qtxtSelectionTo6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSelectionTo6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSelectionTo6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSelectionTo6.ChangeBackColorOnFocus = True
        Me.qtxtSelectionTo6.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtSelectionTo6.Editable = True
        Me.qtxtSelectionTo6.EnforceLowerCase = False
        Me.qtxtSelectionTo6.EnforceNormalCase = False
        Me.qtxtSelectionTo6.EnforceUpperCase = False
        Me.qtxtSelectionTo6.HasAssociateLabel = False
        Me.qtxtSelectionTo6.Location = New System.Drawing.Point(594, 493)
        Me.qtxtSelectionTo6.MaxLength = 10
        Me.qtxtSelectionTo6.MoneyPrecision = 2
        Me.qtxtSelectionTo6.Name = "qtxtSelectionTo6"
        Me.qtxtSelectionTo6.Size = New System.Drawing.Size(100, 20)
        Me.qtxtSelectionTo6.TabIndex = 79
        '
        'qtxtSelectionFrom6
        '
        Me.qtxtSelectionFrom6.AllowNegativeNumbers = False
        Me.qtxtSelectionFrom6.AssociateLabel = Nothing
        Me.qtxtSelectionFrom6.AssociateLabelAutoSize = False
        Me.qtxtSelectionFrom6.AssociateLabelHighlightOnFocus = False
        Me.qtxtSelectionFrom6.AssociateLabelPadding = 0
        Me.qtxtSelectionFrom6.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtSelectionFrom6.AssociateLabelText = Nothing
        Me.qtxtSelectionFrom6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSelectionFrom6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSelectionFrom6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSelectionFrom6.ChangeBackColorOnFocus = True
        Me.qtxtSelectionFrom6.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtSelectionFrom6.Editable = True
        Me.qtxtSelectionFrom6.EnforceLowerCase = False
        Me.qtxtSelectionFrom6.EnforceNormalCase = False
        Me.qtxtSelectionFrom6.EnforceUpperCase = False
        Me.qtxtSelectionFrom6.HasAssociateLabel = False
        Me.qtxtSelectionFrom6.Location = New System.Drawing.Point(473, 493)
        Me.qtxtSelectionFrom6.MaxLength = 10
        Me.qtxtSelectionFrom6.MoneyPrecision = 2
        Me.qtxtSelectionFrom6.Name = "qtxtSelectionFrom6"
        Me.qtxtSelectionFrom6.Size = New System.Drawing.Size(100, 20)
        Me.qtxtSelectionFrom6.TabIndex = 78
        '
        'QssLabel15
        '
        Me.QssLabel15.AutoSize = True
        Me.QssLabel15.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel15.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel15.BorderWidth = 1.3!
        Me.QssLabel15.Location = New System.Drawing.Point(306, 496)
        Me.QssLabel15.Name = "QssLabel15"
        Me.QssLabel15.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel15.Size = New System.Drawing.Size(10, 13)
        Me.QssLabel15.TabIndex = 276
        Me.QssLabel15.Text = "-"
        Me.QssLabel15.WillDrawBorder = True
        '
        'qtxtSelectionTo5
        '
        Me.qtxtSelectionTo5.AllowNegativeNumbers = False
        Me.qtxtSelectionTo5.AssociateLabel = Nothing
        Me.qtxtSelectionTo5.AssociateLabelAutoSize = False
        Me.qtxtSelectionTo5.AssociateLabelHighlightOnFocus = False
        Me.qtxtSelectionTo5.AssociateLabelPadding = 0
        Me.qtxtSelectionTo5.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtSelectionTo5.AssociateLabelText = Nothing
        Me.qtxtSelectionTo5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSelectionTo5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSelectionTo5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSelectionTo5.ChangeBackColorOnFocus = True
        Me.qtxtSelectionTo5.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtSelectionTo5.Editable = True
        Me.qtxtSelectionTo5.EnforceLowerCase = False
        Me.qtxtSelectionTo5.EnforceNormalCase = False
        Me.qtxtSelectionTo5.EnforceUpperCase = False
        Me.qtxtSelectionTo5.HasAssociateLabel = False
        Me.qtxtSelectionTo5.Location = New System.Drawing.Point(321, 493)
        Me.qtxtSelectionTo5.MaxLength = 10
        Me.qtxtSelectionTo5.MoneyPrecision = 2
        Me.qtxtSelectionTo5.Name = "qtxtSelectionTo5"
        Me.qtxtSelectionTo5.Size = New System.Drawing.Size(100, 20)
        Me.qtxtSelectionTo5.TabIndex = 76
        '
        'qtxtSelectionFrom5
        '
        Me.qtxtSelectionFrom5.AllowNegativeNumbers = False
        Me.qtxtSelectionFrom5.AssociateLabel = Nothing
        Me.qtxtSelectionFrom5.AssociateLabelAutoSize = False
        Me.qtxtSelectionFrom5.AssociateLabelHighlightOnFocus = False
        Me.qtxtSelectionFrom5.AssociateLabelPadding = 0
        Me.qtxtSelectionFrom5.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtSelectionFrom5.AssociateLabelText = Nothing
        Me.qtxtSelectionFrom5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSelectionFrom5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSelectionFrom5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSelectionFrom5.ChangeBackColorOnFocus = True
        Me.qtxtSelectionFrom5.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtSelectionFrom5.Editable = True
        Me.qtxtSelectionFrom5.EnforceLowerCase = False
        Me.qtxtSelectionFrom5.EnforceNormalCase = False
        Me.qtxtSelectionFrom5.EnforceUpperCase = False
        Me.qtxtSelectionFrom5.HasAssociateLabel = False
        Me.qtxtSelectionFrom5.Location = New System.Drawing.Point(200, 493)
        Me.qtxtSelectionFrom5.MaxLength = 10
        Me.qtxtSelectionFrom5.MoneyPrecision = 2
        Me.qtxtSelectionFrom5.Name = "qtxtSelectionFrom5"
        Me.qtxtSelectionFrom5.Size = New System.Drawing.Size(100, 20)
        Me.qtxtSelectionFrom5.TabIndex = 75
        '
        'qtxtSelection6
        '
        Me.qtxtSelection6.AllowNegativeNumbers = False
        Me.qtxtSelection6.AssociateLabel = Nothing
        Me.qtxtSelection6.AssociateLabelAutoSize = False
        Me.qtxtSelection6.AssociateLabelHighlightOnFocus = False
        Me.qtxtSelection6.AssociateLabelPadding = 0
        Me.qtxtSelection6.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtSelection6.AssociateLabelText = Nothing
        Me.qtxtSelection6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSelection6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSelection6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSelection6.ChangeBackColorOnFocus = True
        Me.qtxtSelection6.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtSelection6.Editable = True
        Me.qtxtSelection6.EnforceLowerCase = False
        Me.qtxtSelection6.EnforceNormalCase = False
        Me.qtxtSelection6.EnforceUpperCase = False
        Me.qtxtSelection6.HasAssociateLabel = False
        Me.qtxtSelection6.Location = New System.Drawing.Point(437, 493)
        Me.qtxtSelection6.MaxLength = 2
        Me.qtxtSelection6.MoneyPrecision = 2
        Me.qtxtSelection6.Name = "qtxtSelection6"
        Me.qtxtSelection6.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSelection6.TabIndex = 77
        '
        'qtxtSelection5
        '
        Me.qtxtSelection5.AllowNegativeNumbers = False
        Me.qtxtSelection5.AssociateLabel = Nothing
        Me.qtxtSelection5.AssociateLabelAutoSize = False
        Me.qtxtSelection5.AssociateLabelHighlightOnFocus = False
        Me.qtxtSelection5.AssociateLabelPadding = 0
        Me.qtxtSelection5.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtSelection5.AssociateLabelText = Nothing
        Me.qtxtSelection5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSelection5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSelection5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSelection5.ChangeBackColorOnFocus = True
        Me.qtxtSelection5.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Anything
        Me.qtxtSelection5.Editable = True
        Me.qtxtSelection5.EnforceLowerCase = False
        Me.qtxtSelection5.EnforceNormalCase = False
        Me.qtxtSelection5.EnforceUpperCase = False
        Me.qtxtSelection5.HasAssociateLabel = False
        Me.qtxtSelection5.Location = New System.Drawing.Point(162, 493)
        Me.qtxtSelection5.MaxLength = 2
        Me.qtxtSelection5.MoneyPrecision = 2
        Me.qtxtSelection5.Name = "qtxtSelection5"
        Me.qtxtSelection5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSelection5.TabIndex = 74
        '
        'qbttnSelections
        '
        Me.qbttnSelections.Location = New System.Drawing.Point(71, 437)
        Me.qbttnSelections.Name = "qbttnSelections"
        Me.qbttnSelections.Size = New System.Drawing.Size(26, 26)
        Me.qbttnSelections.TabIndex = 280
        Me.qbttnSelections.TabStop = False
        Me.qbttnSelections.UseVisualStyleBackColor = True
        '
        'ucPAY800
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qbttnSelections)
        Me.Controls.Add(Me.QssLabel14)
        Me.Controls.Add(Me.qtxtSelectionTo6)
        Me.Controls.Add(Me.qtxtSelectionFrom6)
        Me.Controls.Add(Me.QssLabel15)
        Me.Controls.Add(Me.qtxtSelectionTo5)
        Me.Controls.Add(Me.qtxtSelectionFrom5)
        Me.Controls.Add(Me.qtxtSelection6)
        Me.Controls.Add(Me.qtxtSelection5)
        Me.Controls.Add(Me.QssLabel12)
        Me.Controls.Add(Me.qtxtSelectionTo4)
        Me.Controls.Add(Me.qtxtSelectionFrom4)
        Me.Controls.Add(Me.QssLabel13)
        Me.Controls.Add(Me.qtxtSelectionTo3)
        Me.Controls.Add(Me.qtxtSelectionFrom3)
        Me.Controls.Add(Me.qtxtSelection4)
        Me.Controls.Add(Me.qtxtSelection3)
        Me.Controls.Add(Me.QssLabel11)
        Me.Controls.Add(Me.qtxtSelectionTo2)
        Me.Controls.Add(Me.qtxtSelectionFrom2)
        Me.Controls.Add(Me.QssLabel10)
        Me.Controls.Add(Me.qtxtSelectionTo1)
        Me.Controls.Add(Me.qtxtSelectionFrom1)
        Me.Controls.Add(Me.qtxtSelection2)
        Me.Controls.Add(Me.qtxtSelection1)
        Me.Controls.Add(Me.QssLabel9)
        Me.Controls.Add(Me.QssLabel8)
        Me.Controls.Add(Me.QssLabel7)
        Me.Controls.Add(Me.QssLabel6)
        Me.Controls.Add(Me.qtxtThirdLineHeading9)
        Me.Controls.Add(Me.qtxtThirdLineHeading8)
        Me.Controls.Add(Me.qtxtThirdLineHeading7)
        Me.Controls.Add(Me.qtxtThirdLineHeading6)
        Me.Controls.Add(Me.qtxtThirdLineHeading5)
        Me.Controls.Add(Me.qtxtThirdLineHeading4)
        Me.Controls.Add(Me.qtxtThirdLineHeading3)
        Me.Controls.Add(Me.qtxtThirdLineHeading2)
        Me.Controls.Add(Me.qtxtThirdLineHeading1)
        Me.Controls.Add(Me.qtxtSecondLineHeading9)
        Me.Controls.Add(Me.qtxtSecondLineHeading8)
        Me.Controls.Add(Me.qtxtSecondLineHeading7)
        Me.Controls.Add(Me.qtxtSecondLineHeading6)
        Me.Controls.Add(Me.qtxtSecondLineHeading5)
        Me.Controls.Add(Me.qtxtSecondLineHeading4)
        Me.Controls.Add(Me.qtxtSecondLineHeading3)
        Me.Controls.Add(Me.qtxtSecondLineHeading2)
        Me.Controls.Add(Me.qtxtSecondLineHeading1)
        Me.Controls.Add(Me.qtxtFirstlineHeading9)
        Me.Controls.Add(Me.qtxtFirstlineHeading8)
        Me.Controls.Add(Me.qtxtFirstlineHeading7)
        Me.Controls.Add(Me.qtxtFirstlineHeading6)
        Me.Controls.Add(Me.qtxtFirstlineHeading5)
        Me.Controls.Add(Me.qtxtFirstlineHeading4)
        Me.Controls.Add(Me.qtxtFirstlineHeading3)
        Me.Controls.Add(Me.qtxtFirstlineHeading2)
        Me.Controls.Add(Me.qtxtFirstlineHeading1)
        Me.Controls.Add(Me.qtxtThirdLine9)
        Me.Controls.Add(Me.qtxtThirdLine8)
        Me.Controls.Add(Me.qtxtThirdLine7)
        Me.Controls.Add(Me.qtxtThirdLine6)
        Me.Controls.Add(Me.QssLabel5)
        Me.Controls.Add(Me.qtxtThirdLine5)
        Me.Controls.Add(Me.qtxtThirdLine4)
        Me.Controls.Add(Me.qtxtThirdLine3)
        Me.Controls.Add(Me.qtxtThirdLine2)
        Me.Controls.Add(Me.qtxtThirdLine1)
        Me.Controls.Add(Me.qbttnLine3)
        Me.Controls.Add(Me.qtxtSecondLine9)
        Me.Controls.Add(Me.qtxtSecondLine8)
        Me.Controls.Add(Me.qtxtSecondLine7)
        Me.Controls.Add(Me.qtxtSecondLine6)
        Me.Controls.Add(Me.QssLabel4)
        Me.Controls.Add(Me.qtxtSecondLine5)
        Me.Controls.Add(Me.qtxtSecondLine4)
        Me.Controls.Add(Me.qtxtSecondLine3)
        Me.Controls.Add(Me.qtxtSecondLine2)
        Me.Controls.Add(Me.qtxtSecondLine1)
        Me.Controls.Add(Me.qbttnLine2)
        Me.Controls.Add(Me.qtxtFirstline9)
        Me.Controls.Add(Me.qtxtFirstline8)
        Me.Controls.Add(Me.qtxtFirstline7)
        Me.Controls.Add(Me.qtxtFirstline6)
        Me.Controls.Add(Me.QssLabel1)
        Me.Controls.Add(Me.qtxtFirstline5)
        Me.Controls.Add(Me.qtxtFirstline4)
        Me.Controls.Add(Me.qtxtFirstline3)
        Me.Controls.Add(Me.qtxtFirstline2)
        Me.Controls.Add(Me.qtxtFirstline1)
        Me.Controls.Add(Me.qbttnLine1)
        Me.Controls.Add(Me.QssLabel2)
        Me.Controls.Add(Me.qtxtPayCode5)
        Me.Controls.Add(Me.qtxtPayCode4)
        Me.Controls.Add(Me.qtxtPayCode3)
        Me.Controls.Add(Me.qtxtPayCode2)
        Me.Controls.Add(Me.qtxtPayCode1)
        Me.Controls.Add(Me.qbttnPayCode)
        Me.Controls.Add(Me.qcmbBxSort)
        Me.Controls.Add(Me.QssLabel21)
        Me.Controls.Add(Me.qtxtBxRpTitle)
        Me.Controls.Add(Me.QssLabel22)
        Me.Controls.Add(Me.qcmbDistrict)
        Me.Controls.Add(Me.QssLabel3)
        Me.Name = "ucPAY800"
        Me.Size = New System.Drawing.Size(800, 656)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
