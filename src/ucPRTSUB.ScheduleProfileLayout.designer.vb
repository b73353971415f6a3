Partial Class ucPRTSUB
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.qtxtStaDed11.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtStaDed11.Editable = True
        Me.qtxtStaDed11.EnforceLowerCase = False
        Me.qtxtStaDed11.EnforceNormalCase = False
        Me.qtxtStaDed11.EnforceUpperCase = False
        Me.qtxtStaDed11.HasAssociateLabel = False
        Me.qtxtStaDed11.Location = New System.Drawing.Point(461, 374)
        Me.qtxtStaDed11.MaxLength = 6
        Me.qtxtStaDed11.MoneyPrecision = 2
        Me.qtxtStaDed11.Name = "qtxtStaDed11"
        Me.qtxtStaDed11.Size = New System.Drawing.Size(66, 20)
        Me.qtxtStaDed11.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtStaDed11.StripTabsFromClipboardText = True
        Me.qtxtStaDed11.TabIndex = 91
        '
        'qtxtPaySched12
        '
        Me.qtxtPaySched12.AllowNegativeNumbers = False
        Me.qtxtPaySched12.AssociateLabel = Nothing
        Me.qtxtPaySched12.AssociateLabelAutoSize = False
        Me.qtxtPaySched12.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched12.AssociateLabelPadding = 0
        Me.qtxtPaySched12.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPaySched12.AssociateLabelText = Nothing
        Me.qtxtPaySched12.BackColor = System.Drawing.Color.White
        Me.qtxtPaySched12.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched12.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched12.ChangeBackColorOnFocus = True
        Me.qtxtPaySched12.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPaySched12.Editable = True
        Me.qtxtPaySched12.EnforceLowerCase = False
        Me.qtxtPaySched12.EnforceNormalCase = False
        Me.qtxtPaySched12.EnforceUpperCase = False
        Me.qtxtPaySched12.HasAssociateLabel = False
        Me.qtxtPaySched12.Location = New System.Drawing.Point(533, 322)
        Me.qtxtPaySched12.MaxLength = 6
        Me.qtxtPaySched12.MoneyPrecision = 2
        Me.qtxtPaySched12.Name = "qtxtPaySched12"
        Me.qtxtPaySched12.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched12.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPaySched12.StripTabsFromClipboardText = True
        Me.qtxtPaySched12.TabIndex = 80
        '
        'qtxtPaySched11
        '
        Me.qtxtPaySched11.AllowNegativeNumbers = False
        Me.qtxtPaySched11.AssociateLabel = Nothing
        Me.qtxtPaySched11.AssociateLabelAutoSize = False
        Me.qtxtPaySched11.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched11.AssociateLabelPadding = 0
        Me.qtxtPaySched11.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPaySched11.AssociateLabelText = Nothing
        Me.qtxtPaySched11.BackColor = System.Drawing.Color.White
        Me.qtxtPaySched11.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched11.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched11.ChangeBackColorOnFocus = True
        Me.qtxtPaySched11.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPaySched11.Editable = True
        Me.qtxtPaySched11.EnforceLowerCase = False
        Me.qtxtPaySched11.EnforceNormalCase = False
        Me.qtxtPaySched11.EnforceUpperCase = False
        Me.qtxtPaySched11.HasAssociateLabel = False
        Me.qtxtPaySched11.Location = New System.Drawing.Point(461, 322)
        Me.qtxtPaySched11.MaxLength = 6
        Me.qtxtPaySched11.MoneyPrecision = 2
        Me.qtxtPaySched11.Name = "qtxtPaySched11"
        Me.qtxtPaySched11.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched11.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPaySched11.StripTabsFromClipboardText = True
        Me.qtxtPaySched11.TabIndex = 79
        '
        'qtxtStaDed10
        '
        Me.qtxtStaDed10.AllowNegativeNumbers = False
        Me.qtxtStaDed10.AssociateLabel = Nothing
        Me.qtxtStaDed10.AssociateLabelAutoSize = False
        Me.qtxtStaDed10.AssociateLabelHighlightOnFocus = False
        Me.qtxtStaDed10.AssociateLabelPadding = 0
        Me.qtxtStaDed10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtStaDed10.AssociateLabelText = Nothing
        Me.qtxtStaDed10.BackColor = System.Drawing.Color.White
        Me.qtxtStaDed10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtStaDed10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtStaDed10.ChangeBackColorOnFocus = True
        Me.qtxtStaDed10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtStaDed10.Editable = True
        Me.qtxtStaDed10.EnforceLowerCase = False
        Me.qtxtStaDed10.EnforceNormalCase = False
        Me.qtxtStaDed10.EnforceUpperCase = False
        Me.qtxtStaDed10.HasAssociateLabel = False
        Me.qtxtStaDed10.Location = New System.Drawing.Point(390, 374)
        Me.qtxtStaDed10.MaxLength = 6
        Me.qtxtStaDed10.MoneyPrecision = 2
        Me.qtxtStaDed10.Name = "qtxtStaDed10"
        Me.qtxtStaDed10.Size = New System.Drawing.Size(66, 20)
        Me.qtxtStaDed10.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtStaDed10.StripTabsFromClipboardText = True
        Me.qtxtStaDed10.TabIndex = 90
        '
        'qtxtStaDed9
        '
        Me.qtxtStaDed9.AllowNegativeNumbers = False
        Me.qtxtStaDed9.AssociateLabel = Nothing
        Me.qtxtStaDed9.AssociateLabelAutoSize = False
        Me.qtxtStaDed9.AssociateLabelHighlightOnFocus = False
        Me.qtxtStaDed9.AssociateLabelPadding = 0
        Me.qtxtStaDed9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtStaDed9.AssociateLabelText = Nothing
        Me.qtxtStaDed9.BackColor = System.Drawing.Color.White
        Me.qtxtStaDed9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtStaDed9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtStaDed9.ChangeBackColorOnFocus = True
        Me.qtxtStaDed9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtStaDed9.Editable = True
        Me.qtxtStaDed9.EnforceLowerCase = False
        Me.qtxtStaDed9.EnforceNormalCase = False
        Me.qtxtStaDed9.EnforceUpperCase = False
        Me.qtxtStaDed9.HasAssociateLabel = False
        Me.qtxtStaDed9.Location = New System.Drawing.Point(318, 374)
        Me.qtxtStaDed9.MaxLength = 6
        Me.qtxtStaDed9.MoneyPrecision = 2
        Me.qtxtStaDed9.Name = "qtxtStaDed9"
        Me.qtxtStaDed9.Size = New System.Drawing.Size(66, 20)
        Me.qtxtStaDed9.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtStaDed9.StripTabsFromClipboardText = True
        Me.qtxtStaDed9.TabIndex = 89
        '
        'qtxtStaDed8
        '
        Me.qtxtStaDed8.AllowNegativeNumbers = False
        Me.qtxtStaDed8.AssociateLabel = Nothing
        Me.qtxtStaDed8.AssociateLabelAutoSize = False
        Me.qtxtStaDed8.AssociateLabelHighlightOnFocus = False
        Me.qtxtStaDed8.AssociateLabelPadding = 0
        Me.qtxtStaDed8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtStaDed8.AssociateLabelText = Nothing
        Me.qtxtStaDed8.BackColor = System.Drawing.Color.White
        Me.qtxtStaDed8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtStaDed8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtStaDed8.ChangeBackColorOnFocus = True
        Me.qtxtStaDed8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtStaDed8.Editable = True
        Me.qtxtStaDed8.EnforceLowerCase = False
        Me.qtxtStaDed8.EnforceNormalCase = False
        Me.qtxtStaDed8.EnforceUpperCase = False
        Me.qtxtStaDed8.HasAssociateLabel = False
        Me.qtxtStaDed8.Location = New System.Drawing.Point(246, 374)
        Me.qtxtStaDed8.MaxLength = 6
        Me.qtxtStaDed8.MoneyPrecision = 2
        Me.qtxtStaDed8.Name = "qtxtStaDed8"
        Me.qtxtStaDed8.Size = New System.Drawing.Size(66, 20)
        Me.qtxtStaDed8.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtStaDed8.StripTabsFromClipboardText = True
        Me.qtxtStaDed8.TabIndex = 88
        '
        'qtxtStaDed7
        '
        Me.qtxtStaDed7.AllowNegativeNumbers = False
        Me.qtxtStaDed7.AssociateLabel = Nothing
        Me.qtxtStaDed7.AssociateLabelAutoSize = False
        Me.qtxtStaDed7.AssociateLabelHighlightOnFocus = False
        Me.qtxtStaDed7.AssociateLabelPadding = 0
        Me.qtxtStaDed7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtStaDed7.AssociateLabelText = Nothing
        Me.qtxtStaDed7.BackColor = System.Drawing.Color.White
        Me.qtxtStaDed7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtStaDed7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtStaDed7.ChangeBackColorOnFocus = True
        Me.qtxtStaDed7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtStaDed7.Editable = True
        Me.qtxtStaDed7.EnforceLowerCase = False
        Me.qtxtStaDed7.EnforceNormalCase = False
        Me.qtxtStaDed7.EnforceUpperCase = False
        Me.qtxtStaDed7.HasAssociateLabel = False
        Me.qtxtStaDed7.Location = New System.Drawing.Point(174, 374)
        Me.qtxtStaDed7.MaxLength = 6
        Me.qtxtStaDed7.MoneyPrecision = 2
        Me.qtxtStaDed7.Name = "qtxtStaDed7"
        Me.qtxtStaDed7.Size = New System.Drawing.Size(66, 20)
        Me.qtxtStaDed7.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtStaDed7.StripTabsFromClipboardText = True
        Me.qtxtStaDed7.TabIndex = 87
        '
        'qtxtStaDed6
        '
        Me.qtxtStaDed6.AllowNegativeNumbers = False
        Me.qtxtStaDed6.AssociateLabel = Nothing
        Me.qtxtStaDed6.AssociateLabelAutoSize = False
        Me.qtxtStaDed6.AssociateLabelHighlightOnFocus = False
        Me.qtxtStaDed6.AssociateLabelPadding = 0
        Me.qtxtStaDed6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtStaDed6.AssociateLabelText = Nothing
        Me.qtxtStaDed6.BackColor = System.Drawing.Color.White
        Me.qtxtStaDed6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtStaDed6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtStaDed6.ChangeBackColorOnFocus = True
        Me.qtxtStaDed6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtStaDed6.Editable = True
        Me.qtxtStaDed6.EnforceLowerCase = False
        Me.qtxtStaDed6.EnforceNormalCase = False
        Me.qtxtStaDed6.EnforceUpperCase = False
        Me.qtxtStaDed6.HasAssociateLabel = False
        Me.qtxtStaDed6.Location = New System.Drawing.Point(533, 348)
        Me.qtxtStaDed6.MaxLength = 6
        Me.qtxtStaDed6.MoneyPrecision = 2
        Me.qtxtStaDed6.Name = "qtxtStaDed6"
        Me.qtxtStaDed6.Size = New System.Drawing.Size(66, 20)
        Me.qtxtStaDed6.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtStaDed6.StripTabsFromClipboardText = True
        Me.qtxtStaDed6.TabIndex = 86
        '
        'qtxtStaDed5
        '
        Me.qtxtStaDed5.AllowNegativeNumbers = False
        Me.qtxtStaDed5.AssociateLabel = Nothing
        Me.qtxtStaDed5.AssociateLabelAutoSize = False
        Me.qtxtStaDed5.AssociateLabelHighlightOnFocus = False
        Me.qtxtStaDed5.AssociateLabelPadding = 0
        Me.qtxtStaDed5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtStaDed5.AssociateLabelText = Nothing
        Me.qtxtStaDed5.BackColor = System.Drawing.Color.White
        Me.qtxtStaDed5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtStaDed5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtStaDed5.ChangeBackColorOnFocus = True
        Me.qtxtStaDed5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtStaDed5.Editable = True
        Me.qtxtStaDed5.EnforceLowerCase = False
        Me.qtxtStaDed5.EnforceNormalCase = False
        Me.qtxtStaDed5.EnforceUpperCase = False
        Me.qtxtStaDed5.HasAssociateLabel = False
        Me.qtxtStaDed5.Location = New System.Drawing.Point(461, 348)
        Me.qtxtStaDed5.MaxLength = 6
        Me.qtxtStaDed5.MoneyPrecision = 2
        Me.qtxtStaDed5.Name = "qtxtStaDed5"
        Me.qtxtStaDed5.Size = New System.Drawing.Size(66, 20)
        Me.qtxtStaDed5.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtStaDed5.StripTabsFromClipboardText = True
        Me.qtxtStaDed5.TabIndex = 85
        '
        'qtxtStaDed4
        '
        Me.qtxtStaDed4.AllowNegativeNumbers = False
        Me.qtxtStaDed4.AssociateLabel = Nothing
        Me.qtxtStaDed4.AssociateLabelAutoSize = False
        Me.qtxtStaDed4.AssociateLabelHighlightOnFocus = False
        Me.qtxtStaDed4.AssociateLabelPadding = 0
        Me.qtxtStaDed4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtStaDed4.AssociateLabelText = Nothing
        Me.qtxtStaDed4.BackColor = System.Drawing.Color.White
        Me.qtxtStaDed4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtStaDed4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtStaDed4.ChangeBackColorOnFocus = True
        Me.qtxtStaDed4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtStaDed4.Editable = True
        Me.qtxtStaDed4.EnforceLowerCase = False
        Me.qtxtStaDed4.EnforceNormalCase = False
        Me.qtxtStaDed4.EnforceUpperCase = False
        Me.qtxtStaDed4.HasAssociateLabel = False
        Me.qtxtStaDed4.Location = New System.Drawing.Point(389, 348)
        Me.qtxtStaDed4.MaxLength = 6
        Me.qtxtStaDed4.MoneyPrecision = 2
        Me.qtxtStaDed4.Name = "qtxtStaDed4"
        Me.qtxtStaDed4.Size = New System.Drawing.Size(66, 20)
        Me.qtxtStaDed4.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtStaDed4.StripTabsFromClipboardText = True
        Me.qtxtStaDed4.TabIndex = 84
        '
        'qbttnStaDed
        '
        Me.qbttnStaDed.Location = New System.Drawing.Point(54, 344)
        Me.qbttnStaDed.Name = "qbttnStaDed"
        Me.qbttnStaDed.Size = New System.Drawing.Size(26, 26)
        Me.qbttnStaDed.TabIndex = 417
        Me.qbttnStaDed.TabStop = False
        Me.qbttnStaDed.UseVisualStyleBackColor = True
        '
        'qtxtStaDed3
        '
        Me.qtxtStaDed3.AllowNegativeNumbers = False
        Me.qtxtStaDed3.AssociateLabel = Nothing
        Me.qtxtStaDed3.AssociateLabelAutoSize = False
        Me.qtxtStaDed3.AssociateLabelHighlightOnFocus = False
        Me.qtxtStaDed3.AssociateLabelPadding = 0
        Me.qtxtStaDed3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtStaDed3.AssociateLabelText = Nothing
        Me.qtxtStaDed3.BackColor = System.Drawing.Color.White
        Me.qtxtStaDed3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtStaDed3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtStaDed3.ChangeBackColorOnFocus = True
        Me.qtxtStaDed3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtStaDed3.Editable = True
        Me.qtxtStaDed3.EnforceLowerCase = False
        Me.qtxtStaDed3.EnforceNormalCase = False
        Me.qtxtStaDed3.EnforceUpperCase = False
        Me.qtxtStaDed3.HasAssociateLabel = False
        Me.qtxtStaDed3.Location = New System.Drawing.Point(317, 348)
        Me.qtxtStaDed3.MaxLength = 6
        Me.qtxtStaDed3.MoneyPrecision = 2
        Me.qtxtStaDed3.Name = "qtxtStaDed3"
        Me.qtxtStaDed3.Size = New System.Drawing.Size(66, 20)
        Me.qtxtStaDed3.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtStaDed3.StripTabsFromClipboardText = True
        Me.qtxtStaDed3.TabIndex = 83
        '
        'qtxtStaDed2
        '
        Me.qtxtStaDed2.AllowNegativeNumbers = False
        Me.qtxtStaDed2.AssociateLabel = Nothing
        Me.qtxtStaDed2.AssociateLabelAutoSize = False
        Me.qtxtStaDed2.AssociateLabelHighlightOnFocus = False
        Me.qtxtStaDed2.AssociateLabelPadding = 0
        Me.qtxtStaDed2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtStaDed2.AssociateLabelText = Nothing
        Me.qtxtStaDed2.BackColor = System.Drawing.Color.White
        Me.qtxtStaDed2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtStaDed2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtStaDed2.ChangeBackColorOnFocus = True
        Me.qtxtStaDed2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtStaDed2.Editable = True
        Me.qtxtStaDed2.EnforceLowerCase = False
        Me.qtxtStaDed2.EnforceNormalCase = False
        Me.qtxtStaDed2.EnforceUpperCase = False
        Me.qtxtStaDed2.HasAssociateLabel = False
        Me.qtxtStaDed2.Location = New System.Drawing.Point(245, 348)
        Me.qtxtStaDed2.MaxLength = 6
        Me.qtxtStaDed2.MoneyPrecision = 2
        Me.qtxtStaDed2.Name = "qtxtStaDed2"
        Me.qtxtStaDed2.Size = New System.Drawing.Size(66, 20)
        Me.qtxtStaDed2.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtStaDed2.StripTabsFromClipboardText = True
        Me.qtxtStaDed2.TabIndex = 82
        '
        'qtxtStaDed1
        '
        Me.qtxtStaDed1.AllowNegativeNumbers = False
        Me.qtxtStaDed1.AssociateLabel = Nothing
        Me.qtxtStaDed1.AssociateLabelAutoSize = False
        Me.qtxtStaDed1.AssociateLabelHighlightOnFocus = False
        Me.qtxtStaDed1.AssociateLabelPadding = 0
        Me.qtxtStaDed1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtStaDed1.AssociateLabelText = Nothing
        Me.qtxtStaDed1.BackColor = System.Drawing.Color.White
        Me.qtxtStaDed1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtStaDed1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtStaDed1.ChangeBackColorOnFocus = True
        Me.qtxtStaDed1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtStaDed1.Editable = True
        Me.qtxtStaDed1.EnforceLowerCase = False
        Me.qtxtStaDed1.EnforceNormalCase = False
        Me.qtxtStaDed1.EnforceUpperCase = False
        Me.qtxtStaDed1.HasAssociateLabel = False
        Me.qtxtStaDed1.Location = New System.Drawing.Point(173, 348)
        Me.qtxtStaDed1.MaxLength = 6
        Me.qtxtStaDed1.MoneyPrecision = 2
        Me.qtxtStaDed1.Name = "qtxtStaDed1"
        Me.qtxtStaDed1.Size = New System.Drawing.Size(66, 20)
        Me.qtxtStaDed1.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtStaDed1.StripTabsFromClipboardText = True
        Me.qtxtStaDed1.TabIndex = 81
        '
        'qtxtPaySched10
        '
        Me.qtxtPaySched10.AllowNegativeNumbers = False
        Me.qtxtPaySched10.AssociateLabel = Nothing
        Me.qtxtPaySched10.AssociateLabelAutoSize = False
        Me.qtxtPaySched10.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched10.AssociateLabelPadding = 0
        Me.qtxtPaySched10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPaySched10.AssociateLabelText = Nothing
        Me.qtxtPaySched10.BackColor = System.Drawing.Color.White
        Me.qtxtPaySched10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched10.ChangeBackColorOnFocus = True
        Me.qtxtPaySched10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPaySched10.Editable = True
        Me.qtxtPaySched10.EnforceLowerCase = False
        Me.qtxtPaySched10.EnforceNormalCase = False
        Me.qtxtPaySched10.EnforceUpperCase = False
        Me.qtxtPaySched10.HasAssociateLabel = False
        Me.qtxtPaySched10.Location = New System.Drawing.Point(389, 322)
        Me.qtxtPaySched10.MaxLength = 6
        Me.qtxtPaySched10.MoneyPrecision = 2
        Me.qtxtPaySched10.Name = "qtxtPaySched10"
        Me.qtxtPaySched10.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched10.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPaySched10.StripTabsFromClipboardText = True
        Me.qtxtPaySched10.TabIndex = 78
        '
        'qtxtPaySched9
        '
        Me.qtxtPaySched9.AllowNegativeNumbers = False
        Me.qtxtPaySched9.AssociateLabel = Nothing
        Me.qtxtPaySched9.AssociateLabelAutoSize = False
        Me.qtxtPaySched9.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched9.AssociateLabelPadding = 0
        Me.qtxtPaySched9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPaySched9.AssociateLabelText = Nothing
        Me.qtxtPaySched9.BackColor = System.Drawing.Color.White
        Me.qtxtPaySched9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched9.ChangeBackColorOnFocus = True
        Me.qtxtPaySched9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPaySched9.Editable = True
        Me.qtxtPaySched9.EnforceLowerCase = False
        Me.qtxtPaySched9.EnforceNormalCase = False
        Me.qtxtPaySched9.EnforceUpperCase = False
        Me.qtxtPaySched9.HasAssociateLabel = False
        Me.qtxtPaySched9.Location = New System.Drawing.Point(317, 322)
        Me.qtxtPaySched9.MaxLength = 6
        Me.qtxtPaySched9.MoneyPrecision = 2
        Me.qtxtPaySched9.Name = "qtxtPaySched9"
        Me.qtxtPaySched9.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched9.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPaySched9.StripTabsFromClipboardText = True
        Me.qtxtPaySched9.TabIndex = 77
        '
        'qtxtPaySched8
        '
        Me.qtxtPaySched8.AllowNegativeNumbers = False
        Me.qtxtPaySched8.AssociateLabel = Nothing
        Me.qtxtPaySched8.AssociateLabelAutoSize = False
        Me.qtxtPaySched8.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched8.AssociateLabelPadding = 0
        Me.qtxtPaySched8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPaySched8.AssociateLabelText = Nothing
        Me.qtxtPaySched8.BackColor = System.Drawing.Color.White
        Me.qtxtPaySched8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched8.ChangeBackColorOnFocus = True
        Me.qtxtPaySched8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPaySched8.Editable = True
        Me.qtxtPaySched8.EnforceLowerCase = False
        Me.qtxtPaySched8.EnforceNormalCase = False
        Me.qtxtPaySched8.EnforceUpperCase = False
        Me.qtxtPaySched8.HasAssociateLabel = False
        Me.qtxtPaySched8.Location = New System.Drawing.Point(245, 322)
        Me.qtxtPaySched8.MaxLength = 6
        Me.qtxtPaySched8.MoneyPrecision = 2
        Me.qtxtPaySched8.Name = "qtxtPaySched8"
        Me.qtxtPaySched8.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched8.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPaySched8.StripTabsFromClipboardText = True
        Me.qtxtPaySched8.TabIndex = 76
        '
        'qtxtPaySched7
        '
        Me.qtxtPaySched7.AllowNegativeNumbers = False
        Me.qtxtPaySched7.AssociateLabel = Nothing
        Me.qtxtPaySched7.AssociateLabelAutoSize = False
        Me.qtxtPaySched7.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched7.AssociateLabelPadding = 0
        Me.qtxtPaySched7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPaySched7.AssociateLabelText = Nothing
        Me.qtxtPaySched7.BackColor = System.Drawing.Color.White
        Me.qtxtPaySched7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched7.ChangeBackColorOnFocus = True
        Me.qtxtPaySched7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPaySched7.Editable = True
        Me.qtxtPaySched7.EnforceLowerCase = False
        Me.qtxtPaySched7.EnforceNormalCase = False
        Me.qtxtPaySched7.EnforceUpperCase = False
        Me.qtxtPaySched7.HasAssociateLabel = False
        Me.qtxtPaySched7.Location = New System.Drawing.Point(173, 322)
        Me.qtxtPaySched7.MaxLength = 6
        Me.qtxtPaySched7.MoneyPrecision = 2
        Me.qtxtPaySched7.Name = "qtxtPaySched7"
        Me.qtxtPaySched7.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched7.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPaySched7.StripTabsFromClipboardText = True
        Me.qtxtPaySched7.TabIndex = 75
        '
        'qtxtPaySched6
        '
        Me.qtxtPaySched6.AllowNegativeNumbers = False
        Me.qtxtPaySched6.AssociateLabel = Nothing
        Me.qtxtPaySched6.AssociateLabelAutoSize = False
        Me.qtxtPaySched6.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched6.AssociateLabelPadding = 0
        Me.qtxtPaySched6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPaySched6.AssociateLabelText = Nothing
        Me.qtxtPaySched6.BackColor = System.Drawing.Color.White
        Me.qtxtPaySched6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched6.ChangeBackColorOnFocus = True
        Me.qtxtPaySched6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPaySched6.Editable = True
        Me.qtxtPaySched6.EnforceLowerCase = False
        Me.qtxtPaySched6.EnforceNormalCase = False
        Me.qtxtPaySched6.EnforceUpperCase = False
        Me.qtxtPaySched6.HasAssociateLabel = False
        Me.qtxtPaySched6.Location = New System.Drawing.Point(533, 296)
        Me.qtxtPaySched6.MaxLength = 6
        Me.qtxtPaySched6.MoneyPrecision = 2
        Me.qtxtPaySched6.Name = "qtxtPaySched6"
        Me.qtxtPaySched6.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched6.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPaySched6.StripTabsFromClipboardText = True
        Me.qtxtPaySched6.TabIndex = 74
        '
        'qtxtPaySched5
        '
        Me.qtxtPaySched5.AllowNegativeNumbers = False
        Me.qtxtPaySched5.AssociateLabel = Nothing
        Me.qtxtPaySched5.AssociateLabelAutoSize = False
        Me.qtxtPaySched5.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched5.AssociateLabelPadding = 0
        Me.qtxtPaySched5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPaySched5.AssociateLabelText = Nothing
        Me.qtxtPaySched5.BackColor = System.Drawing.Color.White
        Me.qtxtPaySched5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched5.ChangeBackColorOnFocus = True
        Me.qtxtPaySched5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPaySched5.Editable = True
        Me.qtxtPaySched5.EnforceLowerCase = False
        Me.qtxtPaySched5.EnforceNormalCase = False
        Me.qtxtPaySched5.EnforceUpperCase = False
        Me.qtxtPaySched5.HasAssociateLabel = False
        Me.qtxtPaySched5.Location = New System.Drawing.Point(461, 296)
        Me.qtxtPaySched5.MaxLength = 6
        Me.qtxtPaySched5.MoneyPrecision = 2
        Me.qtxtPaySched5.Name = "qtxtPaySched5"
        Me.qtxtPaySched5.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched5.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPaySched5.StripTabsFromClipboardText = True
        Me.qtxtPaySched5.TabIndex = 73
        '
        'qtxtPaySched4
        '
        Me.qtxtPaySched4.AllowNegativeNumbers = False
        Me.qtxtPaySched4.AssociateLabel = Nothing
        Me.qtxtPaySched4.AssociateLabelAutoSize = False
        Me.qtxtPaySched4.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched4.AssociateLabelPadding = 0
        Me.qtxtPaySched4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPaySched4.AssociateLabelText = Nothing
        Me.qtxtPaySched4.BackColor = System.Drawing.Color.White
        Me.qtxtPaySched4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched4.ChangeBackColorOnFocus = True
        Me.qtxtPaySched4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPaySched4.Editable = True
        Me.qtxtPaySched4.EnforceLowerCase = False
        Me.qtxtPaySched4.EnforceNormalCase = False
        Me.qtxtPaySched4.EnforceUpperCase = False
        Me.qtxtPaySched4.HasAssociateLabel = False
        Me.qtxtPaySched4.Location = New System.Drawing.Point(389, 296)
        Me.qtxtPaySched4.MaxLength = 6
        Me.qtxtPaySched4.MoneyPrecision = 2
        Me.qtxtPaySched4.Name = "qtxtPaySched4"
        Me.qtxtPaySched4.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched4.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPaySched4.StripTabsFromClipboardText = True
        Me.qtxtPaySched4.TabIndex = 72
        '
        'TeltanorLabel13
        '
        Me.TeltanorLabel13.AutoSize = True
        Me.TeltanorLabel13.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel13.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel13.BorderWidth = 1.3!
        Me.TeltanorLabel13.Location = New System.Drawing.Point(83, 351)
        Me.TeltanorLabel13.Name = "TeltanorLabel13"
        Me.TeltanorLabel13.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel13.Size = New System.Drawing.Size(86, 13)
        Me.TeltanorLabel13.TabIndex = 416
        Me.TeltanorLabel13.Text = "Sta Ded Profiles:"
        Me.TeltanorLabel13.WillDrawBorder = True
        '
        'qbttnPaySched
        '
        Me.qbttnPaySched.Location = New System.Drawing.Point(54, 292)
        Me.qbttnPaySched.Name = "qbttnPaySched"
        Me.qbttnPaySched.Size = New System.Drawing.Size(26, 26)
        Me.qbttnPaySched.TabIndex = 415
        Me.qbttnPaySched.TabStop = False
        Me.qbttnPaySched.UseVisualStyleBackColor = True
        '
        'qtxtPaySched3
        '
        Me.qtxtPaySched3.AllowNegativeNumbers = False
        Me.qtxtPaySched3.AssociateLabel = Nothing
        Me.qtxtPaySched3.AssociateLabelAutoSize = False
        Me.qtxtPaySched3.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched3.AssociateLabelPadding = 0
        Me.qtxtPaySched3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPaySched3.AssociateLabelText = Nothing
        Me.qtxtPaySched3.BackColor = System.Drawing.Color.White
        Me.qtxtPaySched3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched3.ChangeBackColorOnFocus = True
        Me.qtxtPaySched3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPaySched3.Editable = True
        Me.qtxtPaySched3.EnforceLowerCase = False
        Me.qtxtPaySched3.EnforceNormalCase = False
        Me.qtxtPaySched3.EnforceUpperCase = False
        Me.qtxtPaySched3.HasAssociateLabel = False
        Me.qtxtPaySched3.Location = New System.Drawing.Point(317, 296)
        Me.qtxtPaySched3.MaxLength = 6
        Me.qtxtPaySched3.MoneyPrecision = 2
        Me.qtxtPaySched3.Name = "qtxtPaySched3"
        Me.qtxtPaySched3.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched3.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPaySched3.StripTabsFromClipboardText = True
        Me.qtxtPaySched3.TabIndex = 71
        '
        'qtxtPaySched2
        '
        Me.qtxtPaySched2.AllowNegativeNumbers = False
        Me.qtxtPaySched2.AssociateLabel = Nothing
        Me.qtxtPaySched2.AssociateLabelAutoSize = False
        Me.qtxtPaySched2.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched2.AssociateLabelPadding = 0
        Me.qtxtPaySched2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPaySched2.AssociateLabelText = Nothing
        Me.qtxtPaySched2.BackColor = System.Drawing.Color.White
        Me.qtxtPaySched2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched2.ChangeBackColorOnFocus = True
        Me.qtxtPaySched2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPaySched2.Editable = True
        Me.qtxtPaySched2.EnforceLowerCase = False
        Me.qtxtPaySched2.EnforceNormalCase = False
        Me.qtxtPaySched2.EnforceUpperCase = False
        Me.qtxtPaySched2.HasAssociateLabel = False
        Me.qtxtPaySched2.Location = New System.Drawing.Point(245, 296)
        Me.qtxtPaySched2.MaxLength = 6
        Me.qtxtPaySched2.MoneyPrecision = 2
        Me.qtxtPaySched2.Name = "qtxtPaySched2"
        Me.qtxtPaySched2.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched2.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPaySched2.StripTabsFromClipboardText = True
        Me.qtxtPaySched2.TabIndex = 70
        '
        'qtxtPaySched1
        '
        Me.qtxtPaySched1.AllowNegativeNumbers = False
        Me.qtxtPaySched1.AssociateLabel = Nothing
        Me.qtxtPaySched1.AssociateLabelAutoSize = False
        Me.qtxtPaySched1.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched1.AssociateLabelPadding = 0
        Me.qtxtPaySched1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPaySched1.AssociateLabelText = Nothing
        Me.qtxtPaySched1.BackColor = System.Drawing.Color.White
        Me.qtxtPaySched1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched1.ChangeBackColorOnFocus = True
        Me.qtxtPaySched1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPaySched1.Editable = True
        Me.qtxtPaySched1.EnforceLowerCase = False
        Me.qtxtPaySched1.EnforceNormalCase = False
        Me.qtxtPaySched1.EnforceUpperCase = False
        Me.qtxtPaySched1.HasAssociateLabel = False
        Me.qtxtPaySched1.Location = New System.Drawing.Point(173, 296)
        Me.qtxtPaySched1.MaxLength = 6
        Me.qtxtPaySched1.MoneyPrecision = 2
        Me.qtxtPaySched1.Name = "qtxtPaySched1"
        Me.qtxtPaySched1.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched1.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPaySched1.StripTabsFromClipboardText = True
        Me.qtxtPaySched1.TabIndex = 69
        '
        'TeltanorLabel15
        '
        Me.TeltanorLabel15.AutoSize = True
        Me.TeltanorLabel15.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel15.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel15.BorderWidth = 1.3!
        Me.TeltanorLabel15.Location = New System.Drawing.Point(88, 299)
        Me.TeltanorLabel15.Name = "TeltanorLabel15"
        Me.TeltanorLabel15.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel15.Size = New System.Drawing.Size(81, 13)
        Me.TeltanorLabel15.TabIndex = 414
        Me.TeltanorLabel15.Text = "Pay Schedules:"
        Me.TeltanorLabel15.WillDrawBorder = True
        '
        'qtxtPayType16
        '
        Me.qtxtPayType16.AcceptsReturn = True
        Me.qtxtPayType16.AllowNegativeNumbers = False
        Me.qtxtPayType16.AssociateLabel = Nothing
        Me.qtxtPayType16.AssociateLabelAutoSize = False
        Me.qtxtPayType16.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayType16.AssociateLabelPadding = 0
        Me.qtxtPayType16.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPayType16.AssociateLabelText = Nothing
        Me.qtxtPayType16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayType16.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayType16.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayType16.ChangeBackColorOnFocus = True
        Me.qtxtPayType16.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPayType16.Editable = True
        Me.qtxtPayType16.EnforceLowerCase = False
        Me.qtxtPayType16.EnforceNormalCase = False
        Me.qtxtPayType16.EnforceUpperCase = True
        Me.qtxtPayType16.HasAssociateLabel = False
        Me.qtxtPayType16.Location = New System.Drawing.Point(482, 270)
        Me.qtxtPayType16.MaxLength = 4
        Me.qtxtPayType16.MoneyPrecision = 2
        Me.qtxtPayType16.Name = "qtxtPayType16"
        Me.qtxtPayType16.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayType16.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPayType16.StripTabsFromClipboardText = True
        Me.qtxtPayType16.TabIndex = 68
        '
        'qtxtPayType15
        '
        Me.qtxtPayType15.AllowNegativeNumbers = False
        Me.qtxtPayType15.AssociateLabel = Nothing
        Me.qtxtPayType15.AssociateLabelAutoSize = False
        Me.qtxtPayType15.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayType15.AssociateLabelPadding = 0
        Me.qtxtPayType15.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPayType15.AssociateLabelText = Nothing
        Me.qtxtPayType15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayType15.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayType15.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayType15.ChangeBackColorOnFocus = True
        Me.qtxtPayType15.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPayType15.Editable = True
        Me.qtxtPayType15.EnforceLowerCase = False
        Me.qtxtPayType15.EnforceNormalCase = False
        Me.qtxtPayType15.EnforceUpperCase = True
        Me.qtxtPayType15.HasAssociateLabel = False
        Me.qtxtPayType15.Location = New System.Drawing.Point(438, 270)
        Me.qtxtPayType15.MaxLength = 4
        Me.qtxtPayType15.MoneyPrecision = 2
        Me.qtxtPayType15.Name = "qtxtPayType15"
        Me.qtxtPayType15.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayType15.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPayType15.StripTabsFromClipboardText = True
        Me.qtxtPayType15.TabIndex = 67
        '
        'qtxtPayType14
        '
        Me.qtxtPayType14.AllowNegativeNumbers = False
        Me.qtxtPayType14.AssociateLabel = Nothing
        Me.qtxtPayType14.AssociateLabelAutoSize = False
        Me.qtxtPayType14.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayType14.AssociateLabelPadding = 0
        Me.qtxtPayType14.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPayType14.AssociateLabelText = Nothing
        Me.qtxtPayType14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayType14.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayType14.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayType14.ChangeBackColorOnFocus = True
        Me.qtxtPayType14.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPayType14.Editable = True
        Me.qtxtPayType14.EnforceLowerCase = False
        Me.qtxtPayType14.EnforceNormalCase = False
        Me.qtxtPayType14.EnforceUpperCase = True
        Me.qtxtPayType14.HasAssociateLabel = False
        Me.qtxtPayType14.Location = New System.Drawing.Point(394, 270)
        Me.qtxtPayType14.MaxLength = 4
        Me.qtxtPayType14.MoneyPrecision = 2
        Me.qtxtPayType14.Name = "qtxtPayType14"
        Me.qtxtPayType14.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayType14.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPayType14.StripTabsFromClipboardText = True
        Me.qtxtPayType14.TabIndex = 66
        '
        'qtxtPayType13
        '
        Me.qtxtPayType13.AllowNegativeNumbers = False
        Me.qtxtPayType13.AssociateLabel = Nothing
        Me.qtxtPayType13.AssociateLabelAutoSize = False
        Me.qtxtPayType13.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayType13.AssociateLabelPadding = 0
        Me.qtxtPayType13.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPayType13.AssociateLabelText = Nothing
        Me.qtxtPayType13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayType13.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayType13.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayType13.ChangeBackColorOnFocus = True
        Me.qtxtPayType13.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPayType13.Editable = True
        Me.qtxtPayType13.EnforceLowerCase = False
        Me.qtxtPayType13.EnforceNormalCase = False
        Me.qtxtPayType13.EnforceUpperCase = True
        Me.qtxtPayType13.HasAssociateLabel = False
        Me.qtxtPayType13.Location = New System.Drawing.Point(350, 270)
        Me.qtxtPayType13.MaxLength = 4
        Me.qtxtPayType13.MoneyPrecision = 2
        Me.qtxtPayType13.Name = "qtxtPayType13"
        Me.qtxtPayType13.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayType13.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPayType13.StripTabsFromClipboardText = True
        Me.qtxtPayType13.TabIndex = 65
        '
        'qtxtPayType12
        '
        Me.qtxtPayType12.AllowNegativeNumbers = False
        Me.qtxtPayType12.AssociateLabel = Nothing
        Me.qtxtPayType12.AssociateLabelAutoSize = False
        Me.qtxtPayType12.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayType12.AssociateLabelPadding = 0
        Me.qtxtPayType12.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPayType12.AssociateLabelText = Nothing
        Me.qtxtPayType12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayType12.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayType12.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayType12.ChangeBackColorOnFocus = True
        Me.qtxtPayType12.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPayType12.Editable = True
        Me.qtxtPayType12.EnforceLowerCase = False
        Me.qtxtPayType12.EnforceNormalCase = False
        Me.qtxtPayType12.EnforceUpperCase = True
        Me.qtxtPayType12.HasAssociateLabel = False
        Me.qtxtPayType12.Location = New System.Drawing.Point(306, 270)
        Me.qtxtPayType12.MaxLength = 4
        Me.qtxtPayType12.MoneyPrecision = 2
        Me.qtxtPayType12.Name = "qtxtPayType12"
        Me.qtxtPayType12.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayType12.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPayType12.StripTabsFromClipboardText = True
        Me.qtxtPayType12.TabIndex = 64
        '
        'qtxtPayType11
        '
        Me.qtxtPayType11.AcceptsReturn = True
        Me.qtxtPayType11.AllowNegativeNumbers = False
        Me.qtxtPayType11.AssociateLabel = Nothing
        Me.qtxtPayType11.AssociateLabelAutoSize = False
        Me.qtxtPayType11.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayType11.AssociateLabelPadding = 0
        Me.qtxtPayType11.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPayType11.AssociateLabelText = Nothing
        Me.qtxtPayType11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayType11.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayType11.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayType11.ChangeBackColorOnFocus = True
        Me.qtxtPayType11.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPayType11.Editable = True
        Me.qtxtPayType11.EnforceLowerCase = False
        Me.qtxtPayType11.EnforceNormalCase = False
        Me.qtxtPayType11.EnforceUpperCase = True
        Me.qtxtPayType11.HasAssociateLabel = False
        Me.qtxtPayType11.Location = New System.Drawing.Point(262, 270)
        Me.qtxtPayType11.MaxLength = 4
        Me.qtxtPayType11.MoneyPrecision = 2
        Me.qtxtPayType11.Name = "qtxtPayType11"
        Me.qtxtPayType11.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayType11.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPayType11.StripTabsFromClipboardText = True
        Me.qtxtPayType11.TabIndex = 63
        '
        'qtxtPayCode15
        '
        Me.qtxtPayCode15.AllowNegativeNumbers = False
        Me.qtxtPayCode15.AssociateLabel = Nothing
        Me.qtxtPayCode15.AssociateLabelAutoSize = False
        Me.qtxtPayCode15.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode15.AssociateLabelPadding = 0
        Me.qtxtPayCode15.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPayCode15.AssociateLabelText = Nothing
        Me.qtxtPayCode15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode15.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode15.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayCode15.ChangeBackColorOnFocus = True
        Me.qtxtPayCode15.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPayCode15.Editable = True
        Me.qtxtPayCode15.EnforceLowerCase = False
        Me.qtxtPayCode15.EnforceNormalCase = False
        Me.qtxtPayCode15.EnforceUpperCase = False
        Me.qtxtPayCode15.HasAssociateLabel = False
        Me.qtxtPayCode15.Location = New System.Drawing.Point(677, 212)
        Me.qtxtPayCode15.MaxLength = 2
        Me.qtxtPayCode15.MoneyPrecision = 2
        Me.qtxtPayCode15.Name = "qtxtPayCode15"
        Me.qtxtPayCode15.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPayCode15.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPayCode15.StripTabsFromClipboardText = True
        Me.qtxtPayCode15.TabIndex = 52
        '
        'qtxtPayCode14
        '
        Me.qtxtPayCode14.AllowNegativeNumbers = False
        Me.qtxtPayCode14.AssociateLabel = Nothing
        Me.qtxtPayCode14.AssociateLabelAutoSize = False
        Me.qtxtPayCode14.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode14.AssociateLabelPadding = 0
        Me.qtxtPayCode14.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPayCode14.AssociateLabelText = Nothing
        Me.qtxtPayCode14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode14.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode14.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayCode14.ChangeBackColorOnFocus = True
        Me.qtxtPayCode14.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPayCode14.Editable = True
        Me.qtxtPayCode14.EnforceLowerCase = False
        Me.qtxtPayCode14.EnforceNormalCase = False
        Me.qtxtPayCode14.EnforceUpperCase = False
        Me.qtxtPayCode14.HasAssociateLabel = False
        Me.qtxtPayCode14.Location = New System.Drawing.Point(641, 212)
        Me.qtxtPayCode14.MaxLength = 2
        Me.qtxtPayCode14.MoneyPrecision = 2
        Me.qtxtPayCode14.Name = "qtxtPayCode14"
        Me.qtxtPayCode14.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPayCode14.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPayCode14.StripTabsFromClipboardText = True
        Me.qtxtPayCode14.TabIndex = 51
    End Sub
End Class
