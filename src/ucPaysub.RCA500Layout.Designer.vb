Partial Class ucPaysub
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'qtxtBxError2
        '
        Me.qtxtBxError2.Location = New System.Drawing.Point(152, 40)
        Me.qtxtBxError2.MaxLength = 3
        Me.qtxtBxError2.MoneyPrecision = 2
        Me.qtxtBxError2.Name = "qtxtBxError2"
        Me.qtxtBxError2.Size = New System.Drawing.Size(29, 20)
        Me.qtxtBxError2.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxError2.StripTabsFromClipboardText = True
        Me.qtxtBxError2.TabIndex = 43
        '
        'qdtTmPckrCmtTo
        '
        Me.qdtTmPckrCmtTo.AssociateLabel = Nothing
        Me.qdtTmPckrCmtTo.AssociateLabelAutoSize = False
        Me.qdtTmPckrCmtTo.AssociateLabelHighlightOnFocus = False
        Me.qdtTmPckrCmtTo.AssociateLabelPadding = 0
        Me.qdtTmPckrCmtTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionLabelBeginning
        Me.qdtTmPckrCmtTo.AssociateLabelText = Nothing
        Me.qdtTmPckrCmtTo.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdtTmPckrCmtTo.ChangeBackColorOnFocus = True
        Me.qdtTmPckrCmtTo.CustomFormat = "MM/dd/yyyy"
        Me.qdtTmPckrCmtTo.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.Blank
        Me.qdtTmPckrCmtTo.DateOnScreen = New Date(2007, 6, 11, 0, 0, 0, 0)
        Me.qdtTmPckrCmtTo.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.mm_dd_yyyy_Dash
        Me.qdtTmPckrCmtTo.Editable = True
        Me.qdtTmPckrCmtTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdtTmPckrCmtTo.HasAssociateLabel = False
        Me.qdtTmPckrCmtTo.Location = New System.Drawing.Point(390, 97)
        Me.qdtTmPckrCmtTo.Name = "qdtTmPckrCmtTo"
        Me.qdtTmPckrCmtTo.Size = New System.Drawing.Size(104, 20)
        Me.qdtTmPckrCmtTo.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Normal
        Me.qdtTmPckrCmtTo.TabIndex = 65
        Me.qdtTmPckrCmtTo.TabStop = False
        Me.qdtTmPckrCmtTo.Value = New Date(2007, 6, 11, 0, 0, 0, 0)
        '
        'qlblCmtDateTo
        '
        Me.qlblCmtDateTo.AutoSize = True
        Me.qlblCmtDateTo.BorderColor = System.Drawing.Color.Blue
        Me.qlblCmtDateTo.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblCmtDateTo.BorderWidth = CType(1.3!, Single)
        Me.qlblCmtDateTo.Location = New System.Drawing.Point(369, 101)
        Me.qlblCmtDateTo.Name = "qlblCmtDateTo"
        Me.qlblCmtDateTo.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblCmtDateTo.Size = New System.Drawing.Size(20, 13)
        Me.qlblCmtDateTo.TabIndex = 67
        Me.qlblCmtDateTo.Text = "To"
        Me.qlblCmtDateTo.WillDrawBorder = True
        '
        'qbttnCmnType
        '
        Me.qbttnCmnType.Location = New System.Drawing.Point(23, 65)
        Me.qbttnCmnType.Name = "qbttnCmnType"
        Me.qbttnCmnType.Size = New System.Drawing.Size(26, 26)
        Me.qbttnCmnType.TabIndex = 52
        Me.qbttnCmnType.UseVisualStyleBackColor = True
        '
        'qlblCmtDate
        '
        Me.qlblCmtDate.AutoSize = True
        Me.qlblCmtDate.BorderColor = System.Drawing.Color.Blue
        Me.qlblCmtDate.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblCmtDate.BorderWidth = CType(1.3!, Single)
        Me.qlblCmtDate.Location = New System.Drawing.Point(23, 101)
        Me.qlblCmtDate.Name = "qlblCmtDate"
        Me.qlblCmtDate.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblCmtDate.Size = New System.Drawing.Size(82, 13)
        Me.qlblCmtDate.TabIndex = 63
        Me.qlblCmtDate.Text = "Comment Dates"
        Me.qlblCmtDate.WillDrawBorder = True
        '
        'qdtTmPckrCmtFrom
        '
        Me.qdtTmPckrCmtFrom.AssociateLabel = Nothing
        Me.qdtTmPckrCmtFrom.AssociateLabelAutoSize = False
        Me.qdtTmPckrCmtFrom.AssociateLabelHighlightOnFocus = False
        Me.qdtTmPckrCmtFrom.AssociateLabelPadding = 0
        Me.qdtTmPckrCmtFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionLabelBeginning
        Me.qdtTmPckrCmtFrom.AssociateLabelText = Nothing
        Me.qdtTmPckrCmtFrom.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdtTmPckrCmtFrom.ChangeBackColorOnFocus = True
        Me.qdtTmPckrCmtFrom.CustomFormat = "MM/dd/yyyy"
        Me.qdtTmPckrCmtFrom.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.Blank
        Me.qdtTmPckrCmtFrom.DateOnScreen = New Date(2007, 6, 11, 0, 0, 0, 0)
        Me.qdtTmPckrCmtFrom.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.mm_dd_yyyy_Dash
        Me.qdtTmPckrCmtFrom.Editable = True
        Me.qdtTmPckrCmtFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdtTmPckrCmtFrom.HasAssociateLabel = False
        Me.qdtTmPckrCmtFrom.Location = New System.Drawing.Point(171, 97)
        Me.qdtTmPckrCmtFrom.Name = "qdtTmPckrCmtFrom"
        Me.qdtTmPckrCmtFrom.Size = New System.Drawing.Size(104, 20)
        Me.qdtTmPckrCmtFrom.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Normal
        Me.qdtTmPckrCmtFrom.TabIndex = 64
        Me.qdtTmPckrCmtFrom.TabStop = False
        Me.qdtTmPckrCmtFrom.Value = New Date(2007, 6, 11, 0, 0, 0, 0)
        '
        'qtxtBxError10
        '
        Me.qtxtBxError10.AllowNegativeNumbers = False
        Me.qtxtBxError10.AssociateLabel = Nothing
        Me.qtxtBxError10.AssociateLabelAutoSize = False
        Me.qtxtBxError10.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxError10.AssociateLabelPadding = 0
        Me.qtxtBxError10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionLabelBeginning
        Me.qtxtBxError10.AssociateLabelText = Nothing
        Me.qtxtBxError10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxError10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxError10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxError10.ChangeBackColorOnFocus = True
        Me.qtxtBxError10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Normal
        Me.qtxtBxError10.Editable = True
        Me.qtxtBxError10.EnforceLowerCase = False
        Me.qtxtBxError10.EnforceNormalCase = False
        Me.qtxtBxError10.EnforceUpperCase = False
        Me.qtxtBxError10.HasAssociateLabel = False
        Me.qtxtBxError10.Location = New System.Drawing.Point(472, 40)
        Me.qtxtBxError10.MaxLength = 3
        Me.qtxtBxError10.MoneyPrecision = 2
        Me.qtxtBxError10.Name = "qtxtBxError10"
        Me.qtxtBxError10.Size = New System.Drawing.Size(29, 20)
        Me.qtxtBxError10.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxError10.StripTabsFromClipboardText = True
        Me.qtxtBxError10.TabIndex = 51
        '
        'qlblCmtType
        '
        Me.qlblCmtType.AutoSize = True
        Me.qlblCmtType.BorderColor = System.Drawing.Color.Blue
        Me.qlblCmtType.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblCmtType.BorderWidth = CType(1.3!, Single)
        Me.qlblCmtType.Location = New System.Drawing.Point(55, 65)
        Me.qlblCmtType.Name = "qlblCmtType"
        Me.qlblCmtType.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblCmtType.Size = New System.Drawing.Size(51, 26)
        Me.qlblCmtType.TabIndex = 52
        Me.qlblCmtType.Text = "Comment" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Types"
        Me.qlblCmtType.WillDrawBorder = True
        '
        'qtxtBxError9
        '
        Me.qtxtBxError9.AllowNegativeNumbers = False
        Me.qtxtBxError9.AssociateLabel = Nothing
        Me.qtxtBxError9.AssociateLabelAutoSize = False
        Me.qtxtBxError9.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxError9.AssociateLabelPadding = 0
        Me.qtxtBxError9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionLabelBeginning
        Me.qtxtBxError9.AssociateLabelText = Nothing
        Me.qtxtBxError9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxError9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxError9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxError9.ChangeBackColorOnFocus = True
        Me.qtxtBxError9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Normal
        Me.qtxtBxError9.Editable = True
        Me.qtxtBxError9.EnforceLowerCase = False
        Me.qtxtBxError9.EnforceNormalCase = False
        Me.qtxtBxError9.EnforceUpperCase = False
        Me.qtxtBxError9.HasAssociateLabel = False
        Me.qtxtBxError9.Location = New System.Drawing.Point(432, 40)
        Me.qtxtBxError9.MaxLength = 3
        Me.qtxtBxError9.MoneyPrecision = 2
        Me.qtxtBxError9.Name = "qtxtBxError9"
        Me.qtxtBxError9.Size = New System.Drawing.Size(29, 20)
        Me.qtxtBxError9.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxError9.StripTabsFromClipboardText = True
        Me.qtxtBxError9.TabIndex = 50
        '
        'qtxtBxCmtType9
        '
        Me.qtxtBxCmtType9.AllowNegativeNumbers = False
        Me.qtxtBxCmtType9.AssociateLabel = Nothing
        Me.qtxtBxCmtType9.AssociateLabelAutoSize = False
        Me.qtxtBxCmtType9.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxCmtType9.AssociateLabelPadding = 0
        Me.qtxtBxCmtType9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionLabelBeginning
        Me.qtxtBxCmtType9.AssociateLabelText = Nothing
        Me.qtxtBxCmtType9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxCmtType9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxCmtType9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxCmtType9.ChangeBackColorOnFocus = True
        Me.qtxtBxCmtType9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Normal
        Me.qtxtBxCmtType9.Editable = True
        Me.qtxtBxCmtType9.EnforceLowerCase = False
        Me.qtxtBxCmtType9.EnforceNormalCase = False
        Me.qtxtBxCmtType9.EnforceUpperCase = True
        Me.qtxtBxCmtType9.HasAssociateLabel = False
        Me.qtxtBxCmtType9.Location = New System.Drawing.Point(439, 69)
        Me.qtxtBxCmtType9.MaxLength = 2
        Me.qtxtBxCmtType9.MoneyPrecision = 2
        Me.qtxtBxCmtType9.Name = "qtxtBxCmtType9"
        Me.qtxtBxCmtType9.Size = New System.Drawing.Size(22, 20)
        Me.qtxtBxCmtType9.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxCmtType9.StripTabsFromClipboardText = True
        Me.qtxtBxCmtType9.TabIndex = 61
        '
        'qtxtBxCmtType8
        '
        Me.qtxtBxCmtType8.AllowNegativeNumbers = False
        Me.qtxtBxCmtType8.AssociateLabel = Nothing
        Me.qtxtBxCmtType8.AssociateLabelAutoSize = False
        Me.qtxtBxCmtType8.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxCmtType8.AssociateLabelPadding = 0
        Me.qtxtBxCmtType8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionLabelBeginning
        Me.qtxtBxCmtType8.AssociateLabelText = Nothing
        Me.qtxtBxCmtType8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxCmtType8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxCmtType8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxCmtType8.ChangeBackColorOnFocus = True
        Me.qtxtBxCmtType8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Normal
        Me.qtxtBxCmtType8.Editable = True
        Me.qtxtBxCmtType8.EnforceLowerCase = False
        Me.qtxtBxCmtType8.EnforceNormalCase = False
        Me.qtxtBxCmtType8.EnforceUpperCase = True
        Me.qtxtBxCmtType8.HasAssociateLabel = False
        Me.qtxtBxCmtType8.Location = New System.Drawing.Point(399, 69)
        Me.qtxtBxCmtType8.MaxLength = 2
        Me.qtxtBxCmtType8.MoneyPrecision = 2
        Me.qtxtBxCmtType8.Name = "qtxtBxCmtType8"
        Me.qtxtBxCmtType8.Size = New System.Drawing.Size(22, 20)
        Me.qtxtBxCmtType8.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxCmtType8.StripTabsFromClipboardText = True
        Me.qtxtBxCmtType8.TabIndex = 60
        '
        'qtxtBxCmtType10
        '
        Me.qtxtBxCmtType10.AllowNegativeNumbers = False
        Me.qtxtBxCmtType10.AssociateLabel = Nothing
        Me.qtxtBxCmtType10.AssociateLabelAutoSize = False
        Me.qtxtBxCmtType10.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxCmtType10.AssociateLabelPadding = 0
        Me.qtxtBxCmtType10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionLabelBeginning
        Me.qtxtBxCmtType10.AssociateLabelText = Nothing
        Me.qtxtBxCmtType10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxCmtType10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxCmtType10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxCmtType10.ChangeBackColorOnFocus = True
        Me.qtxtBxCmtType10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Normal
        Me.qtxtBxCmtType10.Editable = True
        Me.qtxtBxCmtType10.EnforceLowerCase = False
        Me.qtxtBxCmtType10.EnforceNormalCase = False
        Me.qtxtBxCmtType10.EnforceUpperCase = True
        Me.qtxtBxCmtType10.HasAssociateLabel = False
        Me.qtxtBxCmtType10.Location = New System.Drawing.Point(479, 69)
        Me.qtxtBxCmtType10.MaxLength = 2
        Me.qtxtBxCmtType10.MoneyPrecision = 2
        Me.qtxtBxCmtType10.Name = "qtxtBxCmtType10"
        Me.qtxtBxCmtType10.Size = New System.Drawing.Size(22, 20)
        Me.qtxtBxCmtType10.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxCmtType10.StripTabsFromClipboardText = True
        Me.qtxtBxCmtType10.TabIndex = 62
        '
        'qtxtBxCmtType7
        '
        Me.qtxtBxCmtType7.AllowNegativeNumbers = False
        Me.qtxtBxCmtType7.AssociateLabel = Nothing
        Me.qtxtBxCmtType7.AssociateLabelAutoSize = False
        Me.qtxtBxCmtType7.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxCmtType7.AssociateLabelPadding = 0
        Me.qtxtBxCmtType7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionLabelBeginning
        Me.qtxtBxCmtType7.AssociateLabelText = Nothing
        Me.qtxtBxCmtType7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxCmtType7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxCmtType7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxCmtType7.ChangeBackColorOnFocus = True
        Me.qtxtBxCmtType7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Normal
        Me.qtxtBxCmtType7.Editable = True
        Me.qtxtBxCmtType7.EnforceLowerCase = False
        Me.qtxtBxCmtType7.EnforceNormalCase = False
        Me.qtxtBxCmtType7.EnforceUpperCase = True
        Me.qtxtBxCmtType7.HasAssociateLabel = False
        Me.qtxtBxCmtType7.Location = New System.Drawing.Point(359, 69)
        Me.qtxtBxCmtType7.MaxLength = 2
        Me.qtxtBxCmtType7.MoneyPrecision = 2
        Me.qtxtBxCmtType7.Name = "qtxtBxCmtType7"
        Me.qtxtBxCmtType7.Size = New System.Drawing.Size(22, 20)
        Me.qtxtBxCmtType7.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxCmtType7.StripTabsFromClipboardText = True
        Me.qtxtBxCmtType7.TabIndex = 59
        '
        'qtxtBxCmtType6
        '
        Me.qtxtBxCmtType6.AllowNegativeNumbers = False
        Me.qtxtBxCmtType6.AssociateLabel = Nothing
        Me.qtxtBxCmtType6.AssociateLabelAutoSize = False
        Me.qtxtBxCmtType6.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxCmtType6.AssociateLabelPadding = 0
        Me.qtxtBxCmtType6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionLabelBeginning
        Me.qtxtBxCmtType6.AssociateLabelText = Nothing
        Me.qtxtBxCmtType6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxCmtType6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxCmtType6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxCmtType6.ChangeBackColorOnFocus = True
        Me.qtxtBxCmtType6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Normal
        Me.qtxtBxCmtType6.Editable = True
        Me.qtxtBxCmtType6.EnforceLowerCase = False
        Me.qtxtBxCmtType6.EnforceNormalCase = False
        Me.qtxtBxCmtType6.EnforceUpperCase = True
        Me.qtxtBxCmtType6.HasAssociateLabel = False
        Me.qtxtBxCmtType6.Location = New System.Drawing.Point(319, 69)
        Me.qtxtBxCmtType6.MaxLength = 2
        Me.qtxtBxCmtType6.MoneyPrecision = 2
        Me.qtxtBxCmtType6.Name = "qtxtBxCmtType6"
        Me.qtxtBxCmtType6.Size = New System.Drawing.Size(22, 20)
        Me.qtxtBxCmtType6.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxCmtType6.StripTabsFromClipboardText = True
        Me.qtxtBxCmtType6.TabIndex = 58
        '
        'qtxtBxCmtType5
        '
        Me.qtxtBxCmtType5.AllowNegativeNumbers = False
        Me.qtxtBxCmtType5.AssociateLabel = Nothing
        Me.qtxtBxCmtType5.AssociateLabelAutoSize = False
        Me.qtxtBxCmtType5.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxCmtType5.AssociateLabelPadding = 0
        Me.qtxtBxCmtType5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionLabelBeginning
        Me.qtxtBxCmtType5.AssociateLabelText = Nothing
        Me.qtxtBxCmtType5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxCmtType5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxCmtType5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxCmtType5.ChangeBackColorOnFocus = True
        Me.qtxtBxCmtType5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Normal
        Me.qtxtBxCmtType5.Editable = True
        Me.qtxtBxCmtType5.EnforceLowerCase = False
        Me.qtxtBxCmtType5.EnforceNormalCase = False
        Me.qtxtBxCmtType5.EnforceUpperCase = True
        Me.qtxtBxCmtType5.HasAssociateLabel = False
        Me.qtxtBxCmtType5.Location = New System.Drawing.Point(279, 69)
        Me.qtxtBxCmtType5.MaxLength = 2
        Me.qtxtBxCmtType5.MoneyPrecision = 2
        Me.qtxtBxCmtType5.Name = "qtxtBxCmtType5"
        Me.qtxtBxCmtType5.Size = New System.Drawing.Size(22, 20)
        Me.qtxtBxCmtType5.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxCmtType5.StripTabsFromClipboardText = True
        Me.qtxtBxCmtType5.TabIndex = 57
        '
        'qtxtBxCmtType2
        '
        Me.qtxtBxCmtType2.AllowNegativeNumbers = False
        Me.qtxtBxCmtType2.AssociateLabel = Nothing
        Me.qtxtBxCmtType2.AssociateLabelAutoSize = False
        Me.qtxtBxCmtType2.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxCmtType2.AssociateLabelPadding = 0
        Me.qtxtBxCmtType2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionLabelBeginning
        Me.qtxtBxCmtType2.AssociateLabelText = Nothing
        Me.qtxtBxCmtType2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxCmtType2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxCmtType2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxCmtType2.ChangeBackColorOnFocus = True
        Me.qtxtBxCmtType2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Normal
        Me.qtxtBxCmtType2.Editable = True
        Me.qtxtBxCmtType2.EnforceLowerCase = False
        Me.qtxtBxCmtType2.EnforceNormalCase = False
        Me.qtxtBxCmtType2.EnforceUpperCase = True
        Me.qtxtBxCmtType2.HasAssociateLabel = False
        Me.qtxtBxCmtType2.Location = New System.Drawing.Point(159, 69)
        Me.qtxtBxCmtType2.MaxLength = 2
        Me.qtxtBxCmtType2.MoneyPrecision = 2
        Me.qtxtBxCmtType2.Name = "qtxtBxCmtType2"
        Me.qtxtBxCmtType2.Size = New System.Drawing.Size(22, 20)
        Me.qtxtBxCmtType2.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxCmtType2.StripTabsFromClipboardText = True
        Me.qtxtBxCmtType2.TabIndex = 54
        '
        'qtxtBxError8
        '
        Me.qtxtBxError8.AllowNegativeNumbers = False
        Me.qtxtBxError8.AssociateLabel = Nothing
        Me.qtxtBxError8.AssociateLabelAutoSize = False
        Me.qtxtBxError8.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxError8.AssociateLabelPadding = 0
        Me.qtxtBxError8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionLabelBeginning
        Me.qtxtBxError8.AssociateLabelText = Nothing
        Me.qtxtBxError8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxError8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxError8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxError8.ChangeBackColorOnFocus = True
        Me.qtxtBxError8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Normal
        Me.qtxtBxError8.Editable = True
        Me.qtxtBxError8.EnforceLowerCase = False
        Me.qtxtBxError8.EnforceNormalCase = False
        Me.qtxtBxError8.EnforceUpperCase = False
        Me.qtxtBxError8.HasAssociateLabel = False
        Me.qtxtBxError8.Location = New System.Drawing.Point(392, 40)
        Me.qtxtBxError8.MaxLength = 3
        Me.qtxtBxError8.MoneyPrecision = 2
        Me.qtxtBxError8.Name = "qtxtBxError8"
        Me.qtxtBxError8.Size = New System.Drawing.Size(29, 20)
        Me.qtxtBxError8.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxError8.StripTabsFromClipboardText = True
        Me.qtxtBxError8.TabIndex = 49
        '
        'qtxtBxCmtType4
        '
        Me.qtxtBxCmtType4.AllowNegativeNumbers = False
        Me.qtxtBxCmtType4.AssociateLabel = Nothing
        Me.qtxtBxCmtType4.AssociateLabelAutoSize = False
        Me.qtxtBxCmtType4.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxCmtType4.AssociateLabelPadding = 0
        Me.qtxtBxCmtType4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionLabelBeginning
        Me.qtxtBxCmtType4.AssociateLabelText = Nothing
        Me.qtxtBxCmtType4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxCmtType4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxCmtType4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxCmtType4.ChangeBackColorOnFocus = True
        Me.qtxtBxCmtType4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Normal
        Me.qtxtBxCmtType4.Editable = True
        Me.qtxtBxCmtType4.EnforceLowerCase = False
        Me.qtxtBxCmtType4.EnforceNormalCase = False
        Me.qtxtBxCmtType4.EnforceUpperCase = True
        Me.qtxtBxCmtType4.HasAssociateLabel = False
        Me.qtxtBxCmtType4.Location = New System.Drawing.Point(239, 69)
        Me.qtxtBxCmtType4.MaxLength = 2
        Me.qtxtBxCmtType4.MoneyPrecision = 2
        Me.qtxtBxCmtType4.Name = "qtxtBxCmtType4"
        Me.qtxtBxCmtType4.Size = New System.Drawing.Size(22, 20)
        Me.qtxtBxCmtType4.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxCmtType4.StripTabsFromClipboardText = True
        Me.qtxtBxCmtType4.TabIndex = 56
        '
        'qtxtBxCmtType3
        '
        Me.qtxtBxCmtType3.AllowNegativeNumbers = False
        Me.qtxtBxCmtType3.AssociateLabel = Nothing
        Me.qtxtBxCmtType3.AssociateLabelAutoSize = False
        Me.qtxtBxCmtType3.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxCmtType3.AssociateLabelPadding = 0
        Me.qtxtBxCmtType3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionLabelBeginning
        Me.qtxtBxCmtType3.AssociateLabelText = Nothing
        Me.qtxtBxCmtType3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxCmtType3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxCmtType3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxCmtType3.ChangeBackColorOnFocus = True
        Me.qtxtBxCmtType3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Normal
        Me.qtxtBxCmtType3.Editable = True
        Me.qtxtBxCmtType3.EnforceLowerCase = False
        Me.qtxtBxCmtType3.EnforceNormalCase = False
        Me.qtxtBxCmtType3.EnforceUpperCase = True
        Me.qtxtBxCmtType3.HasAssociateLabel = False
        Me.qtxtBxCmtType3.Location = New System.Drawing.Point(199, 69)
        Me.qtxtBxCmtType3.MaxLength = 2
        Me.qtxtBxCmtType3.MoneyPrecision = 2
        Me.qtxtBxCmtType3.Name = "qtxtBxCmtType3"
        Me.qtxtBxCmtType3.Size = New System.Drawing.Size(22, 20)
        Me.qtxtBxCmtType3.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxCmtType3.StripTabsFromClipboardText = True
        Me.qtxtBxCmtType3.TabIndex = 55
        '
        'qtxtBxError7
        '
        Me.qtxtBxError7.AllowNegativeNumbers = False
        Me.qtxtBxError7.AssociateLabel = Nothing
        Me.qtxtBxError7.AssociateLabelAutoSize = False
        Me.qtxtBxError7.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxError7.AssociateLabelPadding = 0
        Me.qtxtBxError7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionLabelBeginning
        Me.qtxtBxError7.AssociateLabelText = Nothing
        Me.qtxtBxError7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxError7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxError7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxError7.ChangeBackColorOnFocus = True
        Me.qtxtBxError7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Normal
        Me.qtxtBxError7.Editable = True
        Me.qtxtBxError7.EnforceLowerCase = False
        Me.qtxtBxError7.EnforceNormalCase = False
        Me.qtxtBxError7.EnforceUpperCase = False
        Me.qtxtBxError7.HasAssociateLabel = False
        Me.qtxtBxError7.Location = New System.Drawing.Point(352, 40)
        Me.qtxtBxError7.MaxLength = 3
        Me.qtxtBxError7.MoneyPrecision = 2
        Me.qtxtBxError7.Name = "qtxtBxError7"
        Me.qtxtBxError7.Size = New System.Drawing.Size(29, 20)
        Me.qtxtBxError7.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxError7.StripTabsFromClipboardText = True
        Me.qtxtBxError7.TabIndex = 48
        '
        'qtxtBxCmtType1
        '
        Me.qtxtBxCmtType1.AllowNegativeNumbers = False
        Me.qtxtBxCmtType1.AssociateLabel = Nothing
        Me.qtxtBxCmtType1.AssociateLabelAutoSize = False
        Me.qtxtBxCmtType1.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxCmtType1.AssociateLabelPadding = 0
        Me.qtxtBxCmtType1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionLabelBeginning
        Me.qtxtBxCmtType1.AssociateLabelText = Nothing
        Me.qtxtBxCmtType1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxCmtType1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxCmtType1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxCmtType1.ChangeBackColorOnFocus = True
        Me.qtxtBxCmtType1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Normal
        Me.qtxtBxCmtType1.Editable = True
        Me.qtxtBxCmtType1.EnforceLowerCase = False
        Me.qtxtBxCmtType1.EnforceNormalCase = False
        Me.qtxtBxCmtType1.EnforceUpperCase = True
        Me.qtxtBxCmtType1.HasAssociateLabel = False
        Me.qtxtBxCmtType1.Location = New System.Drawing.Point(119, 69)
        Me.qtxtBxCmtType1.MaxLength = 2
        Me.qtxtBxCmtType1.MoneyPrecision = 2
        Me.qtxtBxCmtType1.Name = "qtxtBxCmtType1"
        Me.qtxtBxCmtType1.Size = New System.Drawing.Size(22, 20)
        Me.qtxtBxCmtType1.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxCmtType1.StripTabsFromClipboardText = True
        Me.qtxtBxCmtType1.TabIndex = 53
        '
        'qcmbBxCom
        '
        Me.qcmbBxCom.AssociateLabel = Nothing
        Me.qcmbBxCom.AssociateLabelAutoSize = False
        Me.qcmbBxCom.AssociateLabelHighlightOnFocus = False
        Me.qcmbBxCom.AssociateLabelPadding = 0
        Me.qcmbBxCom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionLabelBeginning
        Me.qcmbBxCom.AssociateLabelText = Nothing
        Me.qcmbBxCom.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbBxCom.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbBxCom.BackColor = System.Drawing.Color.White
        Me.qcmbBxCom.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBxCom.Editable = True
        Me.qcmbBxCom.FormattingEnabled = True
        Me.qcmbBxCom.GrowOnGotFocus = False
        Me.qcmbBxCom.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrow
        Me.qcmbBxCom.HasAssociateLabel = False
        Me.qcmbBxCom.IsMasterFile = False
        Me.qcmbBxCom.Items.AddRange(New Object() {"Select One ...", "1 - Print comments", "2 - Notify of existence only"})
        Me.qcmbBxCom.Location = New System.Drawing.Point(441, 13)
        Me.qcmbBxCom.Name = "qcmbBxCom"
        Me.qcmbBxCom.Size = New System.Drawing.Size(159, 21)
        Me.qcmbBxCom.TabIndex = 24
        '
        'qtxtBxError6
        '
        Me.qtxtBxError6.AllowNegativeNumbers = False
        Me.qtxtBxError6.AssociateLabel = Nothing
        Me.qtxtBxError6.AssociateLabelAutoSize = False
        Me.qtxtBxError6.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxError6.AssociateLabelPadding = 0
        Me.qtxtBxError6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionLabelBeginning
        Me.qtxtBxError6.AssociateLabelText = Nothing
        Me.qtxtBxError6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxError6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxError6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxError6.ChangeBackColorOnFocus = True
        Me.qtxtBxError6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Normal
        Me.qtxtBxError6.Editable = True
        Me.qtxtBxError6.EnforceLowerCase = False
        Me.qtxtBxError6.EnforceNormalCase = False
        Me.qtxtBxError6.EnforceUpperCase = False
        Me.qtxtBxError6.HasAssociateLabel = False
        Me.qtxtBxError6.Location = New System.Drawing.Point(312, 40)
        Me.qtxtBxError6.MaxLength = 3
        Me.qtxtBxError6.MoneyPrecision = 2
        Me.qtxtBxError6.Name = "qtxtBxError6"
        Me.qtxtBxError6.Size = New System.Drawing.Size(29, 20)
        Me.qtxtBxError6.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxError6.StripTabsFromClipboardText = True
        Me.qtxtBxError6.TabIndex = 47
        '
        'qtxtBxError5
        '
        Me.qtxtBxError5.AllowNegativeNumbers = False
        Me.qtxtBxError5.AssociateLabel = Nothing
        Me.qtxtBxError5.AssociateLabelAutoSize = False
        Me.qtxtBxError5.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxError5.AssociateLabelPadding = 0
        Me.qtxtBxError5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionLabelBeginning
        Me.qtxtBxError5.AssociateLabelText = Nothing
        Me.qtxtBxError5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxError5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxError5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxError5.ChangeBackColorOnFocus = True
        Me.qtxtBxError5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Normal
        Me.qtxtBxError5.Editable = True
        Me.qtxtBxError5.EnforceLowerCase = False
        Me.qtxtBxError5.EnforceNormalCase = False
        Me.qtxtBxError5.EnforceUpperCase = False
        Me.qtxtBxError5.HasAssociateLabel = False
        Me.qtxtBxError5.Location = New System.Drawing.Point(272, 40)
        Me.qtxtBxError5.MaxLength = 3
        Me.qtxtBxError5.MoneyPrecision = 2
        Me.qtxtBxError5.Name = "qtxtBxError5"
        Me.qtxtBxError5.Size = New System.Drawing.Size(29, 20)
        Me.qtxtBxError5.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxError5.StripTabsFromClipboardText = True
        Me.qtxtBxError5.TabIndex = 46
        '
        'qtxtBxError4
        '
        Me.qtxtBxError4.AllowNegativeNumbers = False
        Me.qtxtBxError4.AssociateLabel = Nothing
        Me.qtxtBxError4.AssociateLabelAutoSize = False
        Me.qtxtBxError4.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxError4.AssociateLabelPadding = 0
        Me.qtxtBxError4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionLabelBeginning
        Me.qtxtBxError4.AssociateLabelText = Nothing
        Me.qtxtBxError4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxError4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxError4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxError4.ChangeBackColorOnFocus = True
        Me.qtxtBxError4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Normal
        Me.qtxtBxError4.Editable = True
        Me.qtxtBxError4.EnforceLowerCase = False
        Me.qtxtBxError4.EnforceNormalCase = False
        Me.qtxtBxError4.EnforceUpperCase = False
        Me.qtxtBxError4.HasAssociateLabel = False
        Me.qtxtBxError4.Location = New System.Drawing.Point(232, 40)
        Me.qtxtBxError4.MaxLength = 3
        Me.qtxtBxError4.MoneyPrecision = 2
        Me.qtxtBxError4.Name = "qtxtBxError4"
        Me.qtxtBxError4.Size = New System.Drawing.Size(29, 20)
        Me.qtxtBxError4.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxError4.StripTabsFromClipboardText = True
        Me.qtxtBxError4.TabIndex = 45
        '
        'qtxtBxError3
        '
        Me.qtxtBxError3.AllowNegativeNumbers = False
        Me.qtxtBxError3.AssociateLabel = Nothing
        Me.qtxtBxError3.AssociateLabelAutoSize = False
        Me.qtxtBxError3.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxError3.AssociateLabelPadding = 0
        Me.qtxtBxError3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionLabelBeginning
        Me.qtxtBxError3.AssociateLabelText = Nothing
        Me.qtxtBxError3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxError3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxError3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxError3.ChangeBackColorOnFocus = True
        Me.qtxtBxError3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Normal
        Me.qtxtBxError3.Editable = True
        Me.qtxtBxError3.EnforceLowerCase = False
        Me.qtxtBxError3.EnforceNormalCase = False
        Me.qtxtBxError3.EnforceUpperCase = False
        Me.qtxtBxError3.HasAssociateLabel = False
        Me.qtxtBxError3.Location = New System.Drawing.Point(192, 40)
        Me.qtxtBxError3.MaxLength = 3
        Me.qtxtBxError3.MoneyPrecision = 2
        Me.qtxtBxError3.Name = "qtxtBxError3"
        Me.qtxtBxError3.Size = New System.Drawing.Size(29, 20)
        Me.qtxtBxError3.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxError3.StripTabsFromClipboardText = True
        Me.qtxtBxError3.TabIndex = 44
        '
        'qlblCom
        '
        Me.qlblCom.AutoSize = True
        Me.qlblCom.BorderColor = System.Drawing.Color.Blue
        Me.qlblCom.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblCom.BorderWidth = CType(1.3!, Single)
        Me.qlblCom.Location = New System.Drawing.Point(370, 16)
        Me.qlblCom.Name = "qlblCom"
        Me.qlblCom.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblCom.Size = New System.Drawing.Size(56, 13)
        Me.qlblCom.TabIndex = 23
        Me.qlblCom.Text = "Comments"
        Me.qlblCom.WillDrawBorder = True
        '
        'qtxtBxError1
        '
        Me.qtxtBxError1.AllowNegativeNumbers = False
        Me.qtxtBxError1.AssociateLabel = Nothing
        Me.qtxtBxError1.AssociateLabelAutoSize = False
        Me.qtxtBxError1.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxError1.AssociateLabelPadding = 0
        Me.qtxtBxError1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionLabelBeginning
        Me.qtxtBxError1.AssociateLabelText = Nothing
        Me.qtxtBxError1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxError1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxError1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxError1.ChangeBackColorOnFocus = True
        Me.qtxtBxError1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Normal
        Me.qtxtBxError1.Editable = True
        Me.qtxtBxError1.EnforceLowerCase = False
        Me.qtxtBxError1.EnforceNormalCase = False
        Me.qtxtBxError1.EnforceUpperCase = False
        Me.qtxtBxError1.HasAssociateLabel = False
        Me.qtxtBxError1.Location = New System.Drawing.Point(112, 40)
        Me.qtxtBxError1.MaxLength = 3
        Me.qtxtBxError1.MoneyPrecision = 2
        Me.qtxtBxError1.Name = "qtxtBxError1"
        Me.qtxtBxError1.Size = New System.Drawing.Size(29, 20)
        Me.qtxtBxError1.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxError1.StripTabsFromClipboardText = True
        Me.qtxtBxError1.TabIndex = 42
        '
        'qlblErrorCode
        '
        Me.qlblErrorCode.AutoSize = True
        Me.qlblErrorCode.BorderColor = System.Drawing.Color.Blue
        Me.qlblErrorCode.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblErrorCode.BorderWidth = CType(1.3!, Single)
        Me.qlblErrorCode.Location = New System.Drawing.Point(43, 43)
        Me.qlblErrorCode.Name = "qlblErrorCode"
        Me.qlblErrorCode.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblErrorCode.Size = New System.Drawing.Size(62, 13)
        Me.qlblErrorCode.TabIndex = 25
        Me.qlblErrorCode.Text = "Error Codes"
        Me.qlblErrorCode.WillDrawBorder = True
        '
        'qcmbBxRCA500Sort
        '
        Me.qcmbBxRCA500Sort.AssociateLabel = Nothing
        Me.qcmbBxRCA500Sort.AssociateLabelAutoSize = False
        Me.qcmbBxRCA500Sort.AssociateLabelHighlightOnFocus = False
        Me.qcmbBxRCA500Sort.AssociateLabelPadding = 0
        Me.qcmbBxRCA500Sort.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionLabelBeginning
        Me.qcmbBxRCA500Sort.AssociateLabelText = Nothing
        Me.qcmbBxRCA500Sort.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbBxRCA500Sort.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbBxRCA500Sort.BackColor = System.Drawing.Color.White
        Me.qcmbBxRCA500Sort.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBxRCA500Sort.Editable = True
        Me.qcmbBxRCA500Sort.FormattingEnabled = True
        Me.qcmbBxRCA500Sort.GrowOnGotFocus = False
        Me.qcmbBxRCA500Sort.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrow
        Me.qcmbBxRCA500Sort.HasAssociateLabel = False
        Me.qcmbBxRCA500Sort.IsMasterFile = False
        Me.qcmbBxRCA500Sort.Items.AddRange(New Object() {"Select One ...", "1 - Ret System", "2 - Error Code", "3 - Pay Code"})
        Me.qcmbBxRCA500Sort.Location = New System.Drawing.Point(112, 13)
        Me.qcmbBxRCA500Sort.Name = "qcmbBxRCA500Sort"
        Me.qcmbBxRCA500Sort.Size = New System.Drawing.Size(149, 21)
        Me.qcmbBxRCA500Sort.TabIndex = 22
        '
        'qlblRCASort
        '
        Me.qlblRCASort.AutoSize = True
        Me.qlblRCASort.BorderColor = System.Drawing.Color.Blue
        Me.qlblRCASort.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblRCASort.BorderWidth = CType(1.3!, Single)
        Me.qlblRCASort.Location = New System.Drawing.Point(46, 16)
        Me.qlblRCASort.Name = "qlblRCASort"
        Me.qlblRCASort.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblRCASort.Size = New System.Drawing.Size(60, 13)
        Me.qlblRCASort.TabIndex = 20
        Me.qlblRCASort.Text = "Sort Option"
        Me.qlblRCASort.WillDrawBorder = True
        '
        'qgrpBxPAY510
        '
        Me.qgrpBxPAY510.Controls.Add(Me.qchkSuppressPPO)
        Me.qgrpBxPAY510.Controls.Add(Me.qcbxPrintDeduction)
        Me.qgrpBxPAY510.Controls.Add(Me.qbttnPayType)
        Me.qgrpBxPAY510.Controls.Add(Me.qcmbBx250Sort)
        Me.qgrpBxPAY510.Controls.Add(Me.qlblPay250Sort)
        Me.qgrpBxPAY510.Controls.Add(Me.qtxtBxPayType10)
        Me.qgrpBxPAY510.Controls.Add(Me.qtxtBxPayType9)
        Me.qgrpBxPAY510.Controls.Add(Me.qtxtBxPayType8)
        Me.qgrpBxPAY510.Controls.Add(Me.qtxtBxPayType7)
        Me.qgrpBxPAY510.Controls.Add(Me.qtxtBxPayType6)
        Me.qgrpBxPAY510.Controls.Add(Me.qtxtBxPayType5)
        Me.qgrpBxPAY510.Controls.Add(Me.qtxtBxPayType4)
        Me.qgrpBxPAY510.Controls.Add(Me.qtxtBxPayType3)
        Me.qgrpBxPAY510.Controls.Add(Me.qtxtBxPayType2)
        Me.qgrpBxPAY510.Controls.Add(Me.qtxtBxPayType1)
        Me.qgrpBxPAY510.Controls.Add(Me.qlblPayType)
        Me.qgrpBxPAY510.Controls.Add(Me.qcmbBx512Sort)
        Me.qgrpBxPAY510.Controls.Add(Me.qcmbBx510Sort)
        Me.qgrpBxPAY510.Controls.Add(Me.qlbl512Sort)
        Me.qgrpBxPAY510.Controls.Add(Me.qlbl510Sort)
        Me.qgrpBxPAY510.Location = New System.Drawing.Point(58, 359)
        Me.qgrpBxPAY510.Name = "qgrpBxPAY510"
        Me.qgrpBxPAY510.Size = New System.Drawing.Size(638, 137)
        Me.qgrpBxPAY510.TabIndex = 2
        Me.qgrpBxPAY510.TabStop = False
        Me.qgrpBxPAY510.Text = "PAY510/512/250"
        '
        'qchkSuppressPPO
        '
        Me.qchkSuppressPPO.AutoSize = True
        Me.qchkSuppressPPO.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkSuppressPPO.Editable = True
        Me.qchkSuppressPPO.Location = New System.Drawing.Point(412, 46)
        Me.qchkSuppressPPO.Name = "qchkSuppressPPO"
        Me.qchkSuppressPPO.Size = New System.Drawing.Size(125, 17)
        Me.qchkSuppressPPO.TabIndex = 3
        Me.qchkSuppressPPO.Text = "Suppress PPO Detail"
        Me.qchkSuppressPPO.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.qchkSuppressPPO.UseVisualStyleBackColor = True
        '
        'qcbxPrintDeduction
        '
        Me.qcbxPrintDeduction.AutoSize = True
        Me.qcbxPrintDeduction.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qcbxPrintDeduction.Editable = True
        Me.qcbxPrintDeduction.Location = New System.Drawing.Point(408, 23)
        Me.qcbxPrintDeduction.Name = "qcbxPrintDeduction"
        Me.qcbxPrintDeduction.Size = New System.Drawing.Size(129, 17)
        Me.qcbxPrintDeduction.TabIndex = 1
        Me.qcbxPrintDeduction.Text = "Print Deduction Detail"
        Me.qcbxPrintDeduction.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.qcbxPrintDeduction.UseVisualStyleBackColor = True
        '
        'qbttnPayType
        '
        Me.qbttnPayType.Location = New System.Drawing.Point(23, 77)
        Me.qbttnPayType.Name = "qbttnPayType"
        Me.qbttnPayType.Size = New System.Drawing.Size(26, 26)
        Me.qbttnPayType.TabIndex = 24
        Me.qbttnPayType.UseVisualStyleBackColor = True
        '
        'qcmbBx250Sort
        '
        Me.qcmbBx250Sort.AssociateLabel = Nothing
        Me.qcmbBx250Sort.AssociateLabelAutoSize = False
        Me.qcmbBx250Sort.AssociateLabelHighlightOnFocus = False
        Me.qcmbBx250Sort.AssociateLabelPadding = 0
        Me.qcmbBx250Sort.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionLabelBeginning
        Me.qcmbBx250Sort.AssociateLabelText = Nothing
        Me.qcmbBx250Sort.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbBx250Sort.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbBx250Sort.BackColor = System.Drawing.Color.White
        Me.qcmbBx250Sort.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBx250Sort.Editable = True
        Me.qcmbBx250Sort.FormattingEnabled = True
        Me.qcmbBx250Sort.GrowOnGotFocus = False
        Me.qcmbBx250Sort.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrow
        Me.qcmbBx250Sort.HasAssociateLabel = False
        Me.qcmbBx250Sort.IsMasterFile = False
        Me.qcmbBx250Sort.Items.AddRange(New Object() {"Select One ...", "1 - Name", "2 - Pay Code", "3 - Control Group", "4 - Pay Location"})
        Me.qcmbBx250Sort.Location = New System.Drawing.Point(113, 107)
        Me.qcmbBx250Sort.Name = "qcmbBx250Sort"
        Me.qcmbBx250Sort.Size = New System.Drawing.Size(148, 21)
        Me.qcmbBx250Sort.TabIndex = 14
        '
        'qlblPay250Sort
        '
        Me.qlblPay250Sort.AutoSize = True
        Me.qlblPay250Sort.BorderColor = System.Drawing.Color.Blue
        Me.qlblPay250Sort.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblPay250Sort.BorderWidth = CType(1.3!, Single)
        Me.qlblPay250Sort.Location = New System.Drawing.Point(5, 110)
        Me.qlblPay250Sort.Name = "qlblPay250Sort"
        Me.qlblPay250Sort.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblPay250Sort.Size = New System.Drawing.Size(102, 13)
        Me.qlblPay250Sort.TabIndex = 34
        Me.qlblPay250Sort.Text = "PAY250 Sort Option"
        Me.qlblPay250Sort.WillDrawBorder = True
        '
        'qtxtBxPayType10
        '
        Me.qtxtBxPayType10.AllowNegativeNumbers = False
        Me.qtxtBxPayType10.AssociateLabel = Nothing
        Me.qtxtBxPayType10.AssociateLabelAutoSize = False
        Me.qtxtBxPayType10.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxPayType10.AssociateLabelPadding = 0
        Me.qtxtBxPayType10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionLabelBeginning
        Me.qtxtBxPayType10.AssociateLabelText = Nothing
        Me.qtxtBxPayType10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxPayType10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxPayType10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxPayType10.ChangeBackColorOnFocus = True
        Me.qtxtBxPayType10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Normal
        Me.qtxtBxPayType10.Editable = True
        Me.qtxtBxPayType10.EnforceLowerCase = False
        Me.qtxtBxPayType10.EnforceNormalCase = False
        Me.qtxtBxPayType10.EnforceUpperCase = True
        Me.qtxtBxPayType10.HasAssociateLabel = False
        Me.qtxtBxPayType10.Location = New System.Drawing.Point(509, 81)
    End Sub

End Class
