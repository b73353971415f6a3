Partial Class ucPRTSUB
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'qtxtPayCode13
        '
        Me.qtxtPayCode13.AcceptsReturn = True
        Me.qtxtPayCode13.AllowNegativeNumbers = False
        Me.qtxtPayCode13.AssociateLabel = Nothing
        Me.qtxtPayCode13.AssociateLabelAutoSize = False
        Me.qtxtPayCode13.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode13.AssociateLabelPadding = 0
        Me.qtxtPayCode13.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.zNone
        Me.qtxtPayCode13.AssociateLabelText = Nothing
        Me.qtxtPayCode13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode13.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode13.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayCode13.ChangeBackColorOnFocus = True
        Me.qtxtPayCode13.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.zString
        Me.qtxtPayCode13.Editable = True
        Me.qtxtPayCode13.EnforceLowerCase = False
        Me.qtxtPayCode13.EnforceNormalCase = False
        Me.qtxtPayCode13.EnforceUpperCase = False
        Me.qtxtPayCode13.HasAssociateLabel = False
        Me.qtxtPayCode13.Location = New System.Drawing.Point(605, 212)
        Me.qtxtPayCode13.MaxLength = 2
        Me.qtxtPayCode13.MoneyPrecision = 2
        Me.qtxtPayCode13.Name = "qtxtPayCode13"
        Me.qtxtPayCode13.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPayCode13.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPayCode13.StripTabsFromClipboardText = True
        Me.qtxtPayCode13.TabIndex = 50
        '
        'qtxtPayCode12
        '
        Me.qtxtPayCode12.AllowNegativeNumbers = False
        Me.qtxtPayCode12.AssociateLabel = Nothing
        Me.qtxtPayCode12.AssociateLabelAutoSize = False
        Me.qtxtPayCode12.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode12.AssociateLabelPadding = 0
        Me.qtxtPayCode12.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.zNone
        Me.qtxtPayCode12.AssociateLabelText = Nothing
        Me.qtxtPayCode12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode12.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode12.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayCode12.ChangeBackColorOnFocus = True
        Me.qtxtPayCode12.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.zString
        Me.qtxtPayCode12.Editable = True
        Me.qtxtPayCode12.EnforceLowerCase = False
        Me.qtxtPayCode12.EnforceNormalCase = False
        Me.qtxtPayCode12.EnforceUpperCase = False
        Me.qtxtPayCode12.HasAssociateLabel = False
        Me.qtxtPayCode12.Location = New System.Drawing.Point(569, 212)
        Me.qtxtPayCode12.MaxLength = 2
        Me.qtxtPayCode12.MoneyPrecision = 2
        Me.qtxtPayCode12.Name = "qtxtPayCode12"
        Me.qtxtPayCode12.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPayCode12.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPayCode12.StripTabsFromClipboardText = True
        Me.qtxtPayCode12.TabIndex = 49
        '
        'qtxtPayCode11
        '
        Me.qtxtPayCode11.AllowNegativeNumbers = False
        Me.qtxtPayCode11.AssociateLabel = Nothing
        Me.qtxtPayCode11.AssociateLabelAutoSize = False
        Me.qtxtPayCode11.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode11.AssociateLabelPadding = 0
        Me.qtxtPayCode11.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.zNone
        Me.qtxtPayCode11.AssociateLabelText = Nothing
        Me.qtxtPayCode11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode11.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode11.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayCode11.ChangeBackColorOnFocus = True
        Me.qtxtPayCode11.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.zString
        Me.qtxtPayCode11.Editable = True
        Me.qtxtPayCode11.EnforceLowerCase = False
        Me.qtxtPayCode11.EnforceNormalCase = False
        Me.qtxtPayCode11.EnforceUpperCase = False
        Me.qtxtPayCode11.HasAssociateLabel = False
        Me.qtxtPayCode11.Location = New System.Drawing.Point(533, 212)
        Me.qtxtPayCode11.MaxLength = 2
        Me.qtxtPayCode11.MoneyPrecision = 2
        Me.qtxtPayCode11.Name = "qtxtPayCode11"
        Me.qtxtPayCode11.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPayCode11.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPayCode11.StripTabsFromClipboardText = True
        Me.qtxtPayCode11.TabIndex = 48
        '
        'qtxtEmpType15
        '
        Me.qtxtEmpType15.AllowNegativeNumbers = False
        Me.qtxtEmpType15.AssociateLabel = Nothing
        Me.qtxtEmpType15.AssociateLabelAutoSize = False
        Me.qtxtEmpType15.AssociateLabelHighlightOnFocus = False
        Me.qtxtEmpType15.AssociateLabelPadding = 0
        Me.qtxtEmpType15.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.zNone
        Me.qtxtEmpType15.AssociateLabelText = Nothing
        Me.qtxtEmpType15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEmpType15.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEmpType15.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtEmpType15.ChangeBackColorOnFocus = True
        Me.qtxtEmpType15.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.zString
        Me.qtxtEmpType15.Editable = True
        Me.qtxtEmpType15.EnforceLowerCase = False
        Me.qtxtEmpType15.EnforceNormalCase = False
        Me.qtxtEmpType15.EnforceUpperCase = True
        Me.qtxtEmpType15.HasAssociateLabel = False
        Me.qtxtEmpType15.Location = New System.Drawing.Point(677, 178)
        Me.qtxtEmpType15.MaxLength = 2
        Me.qtxtEmpType15.MoneyPrecision = 2
        Me.qtxtEmpType15.Name = "qtxtEmpType15"
        Me.qtxtEmpType15.Size = New System.Drawing.Size(30, 20)
        Me.qtxtEmpType15.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtEmpType15.StripTabsFromClipboardText = True
        Me.qtxtEmpType15.TabIndex = 37
        '
        'qtxtEmpType14
        '
        Me.qtxtEmpType14.AllowNegativeNumbers = False
        Me.qtxtEmpType14.AssociateLabel = Nothing
        Me.qtxtEmpType14.AssociateLabelAutoSize = False
        Me.qtxtEmpType14.AssociateLabelHighlightOnFocus = False
        Me.qtxtEmpType14.AssociateLabelPadding = 0
        Me.qtxtEmpType14.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.zNone
        Me.qtxtEmpType14.AssociateLabelText = Nothing
        Me.qtxtEmpType14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEmpType14.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEmpType14.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtEmpType14.ChangeBackColorOnFocus = True
        Me.qtxtEmpType14.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.zString
        Me.qtxtEmpType14.Editable = True
        Me.qtxtEmpType14.EnforceLowerCase = False
        Me.qtxtEmpType14.EnforceNormalCase = False
        Me.qtxtEmpType14.EnforceUpperCase = True
        Me.qtxtEmpType14.HasAssociateLabel = False
        Me.qtxtEmpType14.Location = New System.Drawing.Point(641, 178)
        Me.qtxtEmpType14.MaxLength = 2
        Me.qtxtEmpType14.MoneyPrecision = 2
        Me.qtxtEmpType14.Name = "qtxtEmpType14"
        Me.qtxtEmpType14.Size = New System.Drawing.Size(30, 20)
        Me.qtxtEmpType14.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtEmpType14.StripTabsFromClipboardText = True
        Me.qtxtEmpType14.TabIndex = 36
        '
        'qtxtEmpType13
        '
        Me.qtxtEmpType13.AcceptsReturn = True
        Me.qtxtEmpType13.AllowNegativeNumbers = False
        Me.qtxtEmpType13.AssociateLabel = Nothing
        Me.qtxtEmpType13.AssociateLabelAutoSize = False
        Me.qtxtEmpType13.AssociateLabelHighlightOnFocus = False
        Me.qtxtEmpType13.AssociateLabelPadding = 0
        Me.qtxtEmpType13.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.zNone
        Me.qtxtEmpType13.AssociateLabelText = Nothing
        Me.qtxtEmpType13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEmpType13.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEmpType13.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtEmpType13.ChangeBackColorOnFocus = True
        Me.qtxtEmpType13.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.zString
        Me.qtxtEmpType13.Editable = True
        Me.qtxtEmpType13.EnforceLowerCase = False
        Me.qtxtEmpType13.EnforceNormalCase = False
        Me.qtxtEmpType13.EnforceUpperCase = True
        Me.qtxtEmpType13.HasAssociateLabel = False
        Me.qtxtEmpType13.Location = New System.Drawing.Point(605, 178)
        Me.qtxtEmpType13.MaxLength = 2
        Me.qtxtEmpType13.MoneyPrecision = 2
        Me.qtxtEmpType13.Name = "qtxtEmpType13"
        Me.qtxtEmpType13.Size = New System.Drawing.Size(30, 20)
        Me.qtxtEmpType13.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtEmpType13.StripTabsFromClipboardText = True
        Me.qtxtEmpType13.TabIndex = 35
        '
        'qtxtEmpType12
        '
        Me.qtxtEmpType12.AllowNegativeNumbers = False
        Me.qtxtEmpType12.AssociateLabel = Nothing
        Me.qtxtEmpType12.AssociateLabelAutoSize = False
        Me.qtxtEmpType12.AssociateLabelHighlightOnFocus = False
        Me.qtxtEmpType12.AssociateLabelPadding = 0
        Me.qtxtEmpType12.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.zNone
        Me.qtxtEmpType12.AssociateLabelText = Nothing
        Me.qtxtEmpType12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEmpType12.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEmpType12.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtEmpType12.ChangeBackColorOnFocus = True
        Me.qtxtEmpType12.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.zString
        Me.qtxtEmpType12.Editable = True
        Me.qtxtEmpType12.EnforceLowerCase = False
        Me.qtxtEmpType12.EnforceNormalCase = False
        Me.qtxtEmpType12.EnforceUpperCase = True
        Me.qtxtEmpType12.HasAssociateLabel = False
        Me.qtxtEmpType12.Location = New System.Drawing.Point(569, 178)
        Me.qtxtEmpType12.MaxLength = 2
        Me.qtxtEmpType12.MoneyPrecision = 2
        Me.qtxtEmpType12.Name = "qtxtEmpType12"
        Me.qtxtEmpType12.Size = New System.Drawing.Size(30, 20)
        Me.qtxtEmpType12.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtEmpType12.StripTabsFromClipboardText = True
        Me.qtxtEmpType12.TabIndex = 34
        '
        'qtxtEmpType11
        '
        Me.qtxtEmpType11.AllowNegativeNumbers = False
        Me.qtxtEmpType11.AssociateLabel = Nothing
        Me.qtxtEmpType11.AssociateLabelAutoSize = False
        Me.qtxtEmpType11.AssociateLabelHighlightOnFocus = False
        Me.qtxtEmpType11.AssociateLabelPadding = 0
        Me.qtxtEmpType11.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.zNone
        Me.qtxtEmpType11.AssociateLabelText = Nothing
        Me.qtxtEmpType11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEmpType11.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEmpType11.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtEmpType11.ChangeBackColorOnFocus = True
        Me.qtxtEmpType11.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.zString
        Me.qtxtEmpType11.Editable = True
        Me.qtxtEmpType11.EnforceLowerCase = False
        Me.qtxtEmpType11.EnforceNormalCase = False
        Me.qtxtEmpType11.EnforceUpperCase = True
        Me.qtxtEmpType11.HasAssociateLabel = False
        Me.qtxtEmpType11.Location = New System.Drawing.Point(533, 178)
        Me.qtxtEmpType11.MaxLength = 2
        Me.qtxtEmpType11.MoneyPrecision = 2
        Me.qtxtEmpType11.Name = "qtxtEmpType11"
        Me.qtxtEmpType11.Size = New System.Drawing.Size(30, 20)
        Me.qtxtEmpType11.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtEmpType11.StripTabsFromClipboardText = True
        Me.qtxtEmpType11.TabIndex = 33
        '
        'qtxtEmpType10
        '
        Me.qtxtEmpType10.AllowNegativeNumbers = False
        Me.qtxtEmpType10.AssociateLabel = Nothing
        Me.qtxtEmpType10.AssociateLabelAutoSize = False
        Me.qtxtEmpType10.AssociateLabelHighlightOnFocus = False
        Me.qtxtEmpType10.AssociateLabelPadding = 0
        Me.qtxtEmpType10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.zNone
        Me.qtxtEmpType10.AssociateLabelText = Nothing
        Me.qtxtEmpType10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEmpType10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEmpType10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtEmpType10.ChangeBackColorOnFocus = True
        Me.qtxtEmpType10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.zString
        Me.qtxtEmpType10.Editable = True
        Me.qtxtEmpType10.EnforceLowerCase = False
        Me.qtxtEmpType10.EnforceNormalCase = False
        Me.qtxtEmpType10.EnforceUpperCase = True
        Me.qtxtEmpType10.HasAssociateLabel = False
        Me.qtxtEmpType10.Location = New System.Drawing.Point(497, 178)
        Me.qtxtEmpType10.MaxLength = 2
        Me.qtxtEmpType10.MoneyPrecision = 2
        Me.qtxtEmpType10.Name = "qtxtEmpType10"
        Me.qtxtEmpType10.Size = New System.Drawing.Size(30, 20)
        Me.qtxtEmpType10.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtEmpType10.StripTabsFromClipboardText = True
        Me.qtxtEmpType10.TabIndex = 32
        '
        'qtxtEmpType9
        '
        Me.qtxtEmpType9.AllowNegativeNumbers = False
        Me.qtxtEmpType9.AssociateLabel = Nothing
        Me.qtxtEmpType9.AssociateLabelAutoSize = False
        Me.qtxtEmpType9.AssociateLabelHighlightOnFocus = False
        Me.qtxtEmpType9.AssociateLabelPadding = 0
        Me.qtxtEmpType9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.zNone
        Me.qtxtEmpType9.AssociateLabelText = Nothing
        Me.qtxtEmpType9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEmpType9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEmpType9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtEmpType9.ChangeBackColorOnFocus = True
        Me.qtxtEmpType9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.zString
        Me.qtxtEmpType9.Editable = True
        Me.qtxtEmpType9.EnforceLowerCase = False
        Me.qtxtEmpType9.EnforceNormalCase = False
        Me.qtxtEmpType9.EnforceUpperCase = True
        Me.qtxtEmpType9.HasAssociateLabel = False
        Me.qtxtEmpType9.Location = New System.Drawing.Point(461, 178)
        Me.qtxtEmpType9.MaxLength = 2
        Me.qtxtEmpType9.MoneyPrecision = 2
        Me.qtxtEmpType9.Name = "qtxtEmpType9"
        Me.qtxtEmpType9.Size = New System.Drawing.Size(30, 20)
        Me.qtxtEmpType9.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtEmpType9.StripTabsFromClipboardText = True
        Me.qtxtEmpType9.TabIndex = 31
        '
        'qtxtEmpType8
        '
        Me.qtxtEmpType8.AcceptsReturn = True
        Me.qtxtEmpType8.AllowNegativeNumbers = False
        Me.qtxtEmpType8.AssociateLabel = Nothing
        Me.qtxtEmpType8.AssociateLabelAutoSize = False
        Me.qtxtEmpType8.AssociateLabelHighlightOnFocus = False
        Me.qtxtEmpType8.AssociateLabelPadding = 0
        Me.qtxtEmpType8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.zNone
        Me.qtxtEmpType8.AssociateLabelText = Nothing
        Me.qtxtEmpType8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEmpType8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEmpType8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtEmpType8.ChangeBackColorOnFocus = True
        Me.qtxtEmpType8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.zString
        Me.qtxtEmpType8.Editable = True
        Me.qtxtEmpType8.EnforceLowerCase = False
        Me.qtxtEmpType8.EnforceNormalCase = False
        Me.qtxtEmpType8.EnforceUpperCase = True
        Me.qtxtEmpType8.HasAssociateLabel = False
        Me.qtxtEmpType8.Location = New System.Drawing.Point(425, 178)
        Me.qtxtEmpType8.MaxLength = 2
        Me.qtxtEmpType8.MoneyPrecision = 2
        Me.qtxtEmpType8.Name = "qtxtEmpType8"
        Me.qtxtEmpType8.Size = New System.Drawing.Size(30, 20)
        Me.qtxtEmpType8.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtEmpType8.StripTabsFromClipboardText = True
        Me.qtxtEmpType8.TabIndex = 30
        '
        'qtxtEmpType7
        '
        Me.qtxtEmpType7.AllowNegativeNumbers = False
        Me.qtxtEmpType7.AssociateLabel = Nothing
        Me.qtxtEmpType7.AssociateLabelAutoSize = False
        Me.qtxtEmpType7.AssociateLabelHighlightOnFocus = False
        Me.qtxtEmpType7.AssociateLabelPadding = 0
        Me.qtxtEmpType7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.zNone
        Me.qtxtEmpType7.AssociateLabelText = Nothing
        Me.qtxtEmpType7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEmpType7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEmpType7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtEmpType7.ChangeBackColorOnFocus = True
        Me.qtxtEmpType7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.zString
        Me.qtxtEmpType7.Editable = True
        Me.qtxtEmpType7.EnforceLowerCase = False
        Me.qtxtEmpType7.EnforceNormalCase = False
        Me.qtxtEmpType7.EnforceUpperCase = True
        Me.qtxtEmpType7.HasAssociateLabel = False
        Me.qtxtEmpType7.Location = New System.Drawing.Point(389, 178)
        Me.qtxtEmpType7.MaxLength = 2
        Me.qtxtEmpType7.MoneyPrecision = 2
        Me.qtxtEmpType7.Name = "qtxtEmpType7"
        Me.qtxtEmpType7.Size = New System.Drawing.Size(30, 20)
        Me.qtxtEmpType7.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtEmpType7.StripTabsFromClipboardText = True
        Me.qtxtEmpType7.TabIndex = 29
        '
        'qtxtEmpType6
        '
        Me.qtxtEmpType6.AllowNegativeNumbers = False
        Me.qtxtEmpType6.AssociateLabel = Nothing
        Me.qtxtEmpType6.AssociateLabelAutoSize = False
        Me.qtxtEmpType6.AssociateLabelHighlightOnFocus = False
        Me.qtxtEmpType6.AssociateLabelPadding = 0
        Me.qtxtEmpType6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.zNone
        Me.qtxtEmpType6.AssociateLabelText = Nothing
        Me.qtxtEmpType6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEmpType6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEmpType6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtEmpType6.ChangeBackColorOnFocus = True
        Me.qtxtEmpType6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.zString
        Me.qtxtEmpType6.Editable = True
        Me.qtxtEmpType6.EnforceLowerCase = False
        Me.qtxtEmpType6.EnforceNormalCase = False
        Me.qtxtEmpType6.EnforceUpperCase = True
        Me.qtxtEmpType6.HasAssociateLabel = False
        Me.qtxtEmpType6.Location = New System.Drawing.Point(353, 178)
        Me.qtxtEmpType6.MaxLength = 2
        Me.qtxtEmpType6.MoneyPrecision = 2
        Me.qtxtEmpType6.Name = "qtxtEmpType6"
        Me.qtxtEmpType6.Size = New System.Drawing.Size(30, 20)
        Me.qtxtEmpType6.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtEmpType6.StripTabsFromClipboardText = True
        Me.qtxtEmpType6.TabIndex = 28
        '
        'qtxtEmpType5
        '
        Me.qtxtEmpType5.AllowNegativeNumbers = False
        Me.qtxtEmpType5.AssociateLabel = Nothing
        Me.qtxtEmpType5.AssociateLabelAutoSize = False
        Me.qtxtEmpType5.AssociateLabelHighlightOnFocus = False
        Me.qtxtEmpType5.AssociateLabelPadding = 0
        Me.qtxtEmpType5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.zNone
        Me.qtxtEmpType5.AssociateLabelText = Nothing
        Me.qtxtEmpType5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEmpType5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEmpType5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtEmpType5.ChangeBackColorOnFocus = True
        Me.qtxtEmpType5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.zString
        Me.qtxtEmpType5.Editable = True
        Me.qtxtEmpType5.EnforceLowerCase = False
        Me.qtxtEmpType5.EnforceNormalCase = False
        Me.qtxtEmpType5.EnforceUpperCase = True
        Me.qtxtEmpType5.HasAssociateLabel = False
        Me.qtxtEmpType5.Location = New System.Drawing.Point(317, 178)
        Me.qtxtEmpType5.MaxLength = 2
        Me.qtxtEmpType5.MoneyPrecision = 2
        Me.qtxtEmpType5.Name = "qtxtEmpType5"
        Me.qtxtEmpType5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtEmpType5.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtEmpType5.StripTabsFromClipboardText = True
        Me.qtxtEmpType5.TabIndex = 27
        '
        'qtxtEmpType4
        '
        Me.qtxtEmpType4.AllowNegativeNumbers = False
        Me.qtxtEmpType4.AssociateLabel = Nothing
        Me.qtxtEmpType4.AssociateLabelAutoSize = False
        Me.qtxtEmpType4.AssociateLabelHighlightOnFocus = False
        Me.qtxtEmpType4.AssociateLabelPadding = 0
        Me.qtxtEmpType4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.zNone
        Me.qtxtEmpType4.AssociateLabelText = Nothing
        Me.qtxtEmpType4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEmpType4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEmpType4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtEmpType4.ChangeBackColorOnFocus = True
        Me.qtxtEmpType4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.zString
        Me.qtxtEmpType4.Editable = True
        Me.qtxtEmpType4.EnforceLowerCase = False
        Me.qtxtEmpType4.EnforceNormalCase = False
        Me.qtxtEmpType4.EnforceUpperCase = True
        Me.qtxtEmpType4.HasAssociateLabel = False
        Me.qtxtEmpType4.Location = New System.Drawing.Point(281, 178)
        Me.qtxtEmpType4.MaxLength = 2
        Me.qtxtEmpType4.MoneyPrecision = 2
        Me.qtxtEmpType4.Name = "qtxtEmpType4"
        Me.qtxtEmpType4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtEmpType4.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtEmpType4.StripTabsFromClipboardText = True
        Me.qtxtEmpType4.TabIndex = 26
        '
        'qtxtEmpType3
        '
        Me.qtxtEmpType3.AcceptsReturn = True
        Me.qtxtEmpType3.AllowNegativeNumbers = False
        Me.qtxtEmpType3.AssociateLabel = Nothing
        Me.qtxtEmpType3.AssociateLabelAutoSize = False
        Me.qtxtEmpType3.AssociateLabelHighlightOnFocus = False
        Me.qtxtEmpType3.AssociateLabelPadding = 0
        Me.qtxtEmpType3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.zNone
        Me.qtxtEmpType3.AssociateLabelText = Nothing
        Me.qtxtEmpType3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEmpType3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEmpType3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtEmpType3.ChangeBackColorOnFocus = True
        Me.qtxtEmpType3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.zString
        Me.qtxtEmpType3.Editable = True
        Me.qtxtEmpType3.EnforceLowerCase = False
        Me.qtxtEmpType3.EnforceNormalCase = False
        Me.qtxtEmpType3.EnforceUpperCase = True
        Me.qtxtEmpType3.HasAssociateLabel = False
        Me.qtxtEmpType3.Location = New System.Drawing.Point(245, 178)
        Me.qtxtEmpType3.MaxLength = 2
        Me.qtxtEmpType3.MoneyPrecision = 2
        Me.qtxtEmpType3.Name = "qtxtEmpType3"
        Me.qtxtEmpType3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtEmpType3.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtEmpType3.StripTabsFromClipboardText = True
        Me.qtxtEmpType3.TabIndex = 25
        '
        'qtxtEmpType2
        '
        Me.qtxtEmpType2.AllowNegativeNumbers = False
        Me.qtxtEmpType2.AssociateLabel = Nothing
        Me.qtxtEmpType2.AssociateLabelAutoSize = False
        Me.qtxtEmpType2.AssociateLabelHighlightOnFocus = False
        Me.qtxtEmpType2.AssociateLabelPadding = 0
        Me.qtxtEmpType2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.zNone
        Me.qtxtEmpType2.AssociateLabelText = Nothing
        Me.qtxtEmpType2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEmpType2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEmpType2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtEmpType2.ChangeBackColorOnFocus = True
        Me.qtxtEmpType2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.zString
        Me.qtxtEmpType2.Editable = True
        Me.qtxtEmpType2.EnforceLowerCase = False
        Me.qtxtEmpType2.EnforceNormalCase = False
        Me.qtxtEmpType2.EnforceUpperCase = True
        Me.qtxtEmpType2.HasAssociateLabel = False
        Me.qtxtEmpType2.Location = New System.Drawing.Point(209, 178)
        Me.qtxtEmpType2.MaxLength = 2
        Me.qtxtEmpType2.MoneyPrecision = 2
        Me.qtxtEmpType2.Name = "qtxtEmpType2"
        Me.qtxtEmpType2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtEmpType2.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtEmpType2.StripTabsFromClipboardText = True
        Me.qtxtEmpType2.TabIndex = 24
        '
        'qtxtEmpType1
        '
        Me.qtxtEmpType1.AllowNegativeNumbers = False
        Me.qtxtEmpType1.AssociateLabel = Nothing
        Me.qtxtEmpType1.AssociateLabelAutoSize = False
        Me.qtxtEmpType1.AssociateLabelHighlightOnFocus = False
        Me.qtxtEmpType1.AssociateLabelPadding = 0
        Me.qtxtEmpType1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.zNone
        Me.qtxtEmpType1.AssociateLabelText = Nothing
        Me.qtxtEmpType1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEmpType1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEmpType1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtEmpType1.ChangeBackColorOnFocus = True
        Me.qtxtEmpType1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.zString
        Me.qtxtEmpType1.Editable = True
        Me.qtxtEmpType1.EnforceLowerCase = False
        Me.qtxtEmpType1.EnforceNormalCase = False
        Me.qtxtEmpType1.EnforceUpperCase = True
        Me.qtxtEmpType1.HasAssociateLabel = False
        Me.qtxtEmpType1.Location = New System.Drawing.Point(173, 178)
        Me.qtxtEmpType1.MaxLength = 2
        Me.qtxtEmpType1.MoneyPrecision = 2
        Me.qtxtEmpType1.Name = "qtxtEmpType1"
        Me.qtxtEmpType1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtEmpType1.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtEmpType1.StripTabsFromClipboardText = True
        Me.qtxtEmpType1.TabIndex = 23
        '
        'qbttnEmpType
        '
        Me.qbttnEmpType.Location = New System.Drawing.Point(54, 176)
        Me.qbttnEmpType.Name = "qbttnEmpType"
        Me.qbttnEmpType.Size = New System.Drawing.Size(26, 26)
        Me.qbttnEmpType.TabIndex = 377
        Me.qbttnEmpType.UseVisualStyleBackColor = True
        '
        'TeltanorLabel14
        '
        Me.TeltanorLabel14.AutoSize = True
        Me.TeltanorLabel14.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel14.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel14.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel14.Location = New System.Drawing.Point(86, 182)
        Me.TeltanorLabel14.Name = "TeltanorLabel14"
        Me.TeltanorLabel14.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel14.Size = New System.Drawing.Size(83, 13)
        Me.TeltanorLabel14.TabIndex = 376
        Me.TeltanorLabel14.Text = "Employee Type:"
        Me.TeltanorLabel14.WillDrawBorder = True
        '
        'qtxtBU15
        '
        Me.qtxtBU15.AllowNegativeNumbers = False
        Me.qtxtBU15.AssociateLabel = Nothing
        Me.qtxtBU15.AssociateLabelAutoSize = False
        Me.qtxtBU15.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU15.AssociateLabelPadding = 0
        Me.qtxtBU15.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.zNone
        Me.qtxtBU15.AssociateLabelText = Nothing
        Me.qtxtBU15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU15.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU15.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU15.ChangeBackColorOnFocus = True
        Me.qtxtBU15.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.zString
        Me.qtxtBU15.Editable = True
        Me.qtxtBU15.EnforceLowerCase = False
        Me.qtxtBU15.EnforceNormalCase = False
        Me.qtxtBU15.EnforceUpperCase = False
        Me.qtxtBU15.HasAssociateLabel = False
        Me.qtxtBU15.Location = New System.Drawing.Point(677, 146)
        Me.qtxtBU15.MaxLength = 2
        Me.qtxtBU15.MoneyPrecision = 2
        Me.qtxtBU15.Name = "qtxtBU15"
        Me.qtxtBU15.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU15.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBU15.StripTabsFromClipboardText = True
        Me.qtxtBU15.TabIndex = 22
        '
        'qtxtBU14
        '
        Me.qtxtBU14.AllowNegativeNumbers = False
        Me.qtxtBU14.AssociateLabel = Nothing
        Me.qtxtBU14.AssociateLabelAutoSize = False
        Me.qtxtBU14.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU14.AssociateLabelPadding = 0
        Me.qtxtBU14.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.zNone
        Me.qtxtBU14.AssociateLabelText = Nothing
        Me.qtxtBU14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU14.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU14.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU14.ChangeBackColorOnFocus = True
        Me.qtxtBU14.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.zString
        Me.qtxtBU14.Editable = True
        Me.qtxtBU14.EnforceLowerCase = False
        Me.qtxtBU14.EnforceNormalCase = False
        Me.qtxtBU14.EnforceUpperCase = False
        Me.qtxtBU14.HasAssociateLabel = False
        Me.qtxtBU14.Location = New System.Drawing.Point(641, 146)
        Me.qtxtBU14.MaxLength = 2
        Me.qtxtBU14.MoneyPrecision = 2
        Me.qtxtBU14.Name = "qtxtBU14"
        Me.qtxtBU14.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU14.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBU14.StripTabsFromClipboardText = True
        Me.qtxtBU14.TabIndex = 21
        '
        'qtxtBU13
        '
        Me.qtxtBU13.AcceptsReturn = True
        Me.qtxtBU13.AllowNegativeNumbers = False
        Me.qtxtBU13.AssociateLabel = Nothing
        Me.qtxtBU13.AssociateLabelAutoSize = False
        Me.qtxtBU13.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU13.AssociateLabelPadding = 0
        Me.qtxtBU13.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.zNone
        Me.qtxtBU13.AssociateLabelText = Nothing
        Me.qtxtBU13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU13.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU13.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU13.ChangeBackColorOnFocus = True
        Me.qtxtBU13.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.zString
        Me.qtxtBU13.Editable = True
        Me.qtxtBU13.EnforceLowerCase = False
        Me.qtxtBU13.EnforceNormalCase = False
        Me.qtxtBU13.EnforceUpperCase = False
        Me.qtxtBU13.HasAssociateLabel = False
        Me.qtxtBU13.Location = New System.Drawing.Point(605, 146)
        Me.qtxtBU13.MaxLength = 2
        Me.qtxtBU13.MoneyPrecision = 2
        Me.qtxtBU13.Name = "qtxtBU13"
        Me.qtxtBU13.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU13.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBU13.StripTabsFromClipboardText = True
        Me.qtxtBU13.TabIndex = 20
        '
        'qtxtBU12
        '
        Me.qtxtBU12.AllowNegativeNumbers = False
        Me.qtxtBU12.AssociateLabel = Nothing
        Me.qtxtBU12.AssociateLabelAutoSize = False
        Me.qtxtBU12.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU12.AssociateLabelPadding = 0
        Me.qtxtBU12.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.zNone
        Me.qtxtBU12.AssociateLabelText = Nothing
        Me.qtxtBU12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU12.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU12.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU12.ChangeBackColorOnFocus = True
        Me.qtxtBU12.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.zString
        Me.qtxtBU12.Editable = True
        Me.qtxtBU12.EnforceLowerCase = False
        Me.qtxtBU12.EnforceNormalCase = False
        Me.qtxtBU12.EnforceUpperCase = False
        Me.qtxtBU12.HasAssociateLabel = False
        Me.qtxtBU12.Location = New System.Drawing.Point(569, 146)
        Me.qtxtBU12.MaxLength = 2
        Me.qtxtBU12.MoneyPrecision = 2
        Me.qtxtBU12.Name = "qtxtBU12"
        Me.qtxtBU12.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU12.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBU12.StripTabsFromClipboardText = True
        Me.qtxtBU12.TabIndex = 19
        '
        'qtxtBU11
        '
        Me.qtxtBU11.AllowNegativeNumbers = False
        Me.qtxtBU11.AssociateLabel = Nothing
        Me.qtxtBU11.AssociateLabelAutoSize = False
        Me.qtxtBU11.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU11.AssociateLabelPadding = 0
        Me.qtxtBU11.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.zNone
        Me.qtxtBU11.AssociateLabelText = Nothing
        Me.qtxtBU11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU11.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU11.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU11.ChangeBackColorOnFocus = True
        Me.qtxtBU11.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.zString
        Me.qtxtBU11.Editable = True
        Me.qtxtBU11.EnforceLowerCase = False
        Me.qtxtBU11.EnforceNormalCase = False
        Me.qtxtBU11.EnforceUpperCase = False
        Me.qtxtBU11.HasAssociateLabel = False
        Me.qtxtBU11.Location = New System.Drawing.Point(533, 146)
        Me.qtxtBU11.MaxLength = 2
        Me.qtxtBU11.MoneyPrecision = 2
        Me.qtxtBU11.Name = "qtxtBU11"
        Me.qtxtBU11.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU11.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBU11.StripTabsFromClipboardText = True
        Me.qtxtBU11.TabIndex = 18
        '
        'qchkInclPayTransfers
        '
        Me.qchkInclPayTransfers.AutoSize = True
        Me.qchkInclPayTransfers.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkInclPayTransfers.Editable = True
        Me.qchkInclPayTransfers.Location = New System.Drawing.Point(230, 118)
        Me.qchkInclPayTransfers.Name = "qchkInclPayTransfers"
        Me.qchkInclPayTransfers.Size = New System.Drawing.Size(145, 17)
        Me.qchkInclPayTransfers.TabIndex = 7
        Me.qchkInclPayTransfers.Text = "Include Payroll Transfers:"
        Me.qchkInclPayTransfers.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.qchkInclPayTransfers.UseVisualStyleBackColor = True
        '
        'qchkInclCancelled
        '
        Me.qchkInclCancelled.AutoSize = True
        Me.qchkInclCancelled.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkInclCancelled.Editable = True
        Me.qchkInclCancelled.Location = New System.Drawing.Point(26, 118)
        Me.qchkInclCancelled.Name = "qchkInclCancelled"
        Me.qchkInclCancelled.Size = New System.Drawing.Size(160, 17)
        Me.qchkInclCancelled.TabIndex = 6
        Me.qchkInclCancelled.Text = "Include Cancelled Warrants:"
        Me.qchkInclCancelled.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.qchkInclCancelled.UseVisualStyleBackColor = True
        '
        'qchkInclStartEndDates
        '
        Me.qchkInclStartEndDates.AutoSize = True
        Me.qchkInclStartEndDates.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkInclStartEndDates.Editable = True
        Me.qchkInclStartEndDates.Location = New System.Drawing.Point(235, 95)
        Me.qchkInclStartEndDates.Name = "qchkInclStartEndDates"
        Me.qchkInclStartEndDates.Size = New System.Drawing.Size(144, 17)
        Me.qchkInclStartEndDates.TabIndex = 5
        Me.qchkInclStartEndDates.Text = "Include Start/End Dates:"
        Me.qchkInclStartEndDates.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.qchkInclStartEndDates.UseVisualStyleBackColor = True
        '
        'qchkInclTerm
        '
        Me.qchkInclTerm.AutoSize = True
        Me.qchkInclTerm.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkInclTerm.Editable = True
        Me.qchkInclTerm.Location = New System.Drawing.Point(9, 95)
        Me.qchkInclTerm.Name = "qchkInclTerm"
        Me.qchkInclTerm.Size = New System.Drawing.Size(174, 17)
        Me.qchkInclTerm.TabIndex = 4
        Me.qchkInclTerm.Text = "Include Terminated Employees:"
        Me.qchkInclTerm.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.qchkInclTerm.UseVisualStyleBackColor = True
        '
        'TeltanorLabel30
        '
        Me.TeltanorLabel30.AutoSize = True
        Me.TeltanorLabel30.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel30.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel30.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel30.Location = New System.Drawing.Point(246, 72)
        Me.TeltanorLabel30.Name = "TeltanorLabel30"
        Me.TeltanorLabel30.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel30.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel30.TabIndex = 3
        Me.TeltanorLabel30.Text = "-"
        Me.TeltanorLabel30.WillDrawBorder = True
        '
        'qtxtPositionTo
        '
        Me.qtxtPositionTo.AllowNegativeNumbers = False
        Me.qtxtPositionTo.AssociateLabel = Nothing
        Me.qtxtPositionTo.AssociateLabelAutoSize = False
        Me.qtxtPositionTo.AssociateLabelHighlightOnFocus = False
        Me.qtxtPositionTo.AssociateLabelPadding = 0
        Me.qtxtPositionTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.zNone
        Me.qtxtPositionTo.AssociateLabelText = Nothing
        Me.qtxtPositionTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPositionTo.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPositionTo.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPositionTo.ChangeBackColorOnFocus = True
        Me.qtxtPositionTo.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.zString
        Me.qtxtPositionTo.Editable = True
        Me.qtxtPositionTo.EnforceLowerCase = False
        Me.qtxtPositionTo.EnforceNormalCase = False
        Me.qtxtPositionTo.EnforceUpperCase = False
        Me.qtxtPositionTo.HasAssociateLabel = False
        Me.qtxtPositionTo.Location = New System.Drawing.Point(262, 69)
        Me.qtxtPositionTo.MaxLength = 6
        Me.qtxtPositionTo.MoneyPrecision = 2
        Me.qtxtPositionTo.Name = "qtxtPositionTo"
        Me.qtxtPositionTo.Size = New System.Drawing.Size(69, 20)
        Me.qtxtPositionTo.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPositionTo.StripTabsFromClipboardText = True
        Me.qtxtPositionTo.TabIndex = 3
        '
        'qtxtPositionFrom
        '
        Me.qtxtPositionFrom.AllowNegativeNumbers = False
        Me.qtxtPositionFrom.AssociateLabel = Nothing
        Me.qtxtPositionFrom.AssociateLabelAutoSize = False
        Me.qtxtPositionFrom.AssociateLabelHighlightOnFocus = False
        Me.qtxtPositionFrom.AssociateLabelPadding = 0
        Me.qtxtPositionFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.zNone
        Me.qtxtPositionFrom.AssociateLabelText = Nothing
        Me.qtxtPositionFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPositionFrom.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPositionFrom.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPositionFrom.ChangeBackColorOnFocus = True
        Me.qtxtPositionFrom.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.zString
        Me.qtxtPositionFrom.Editable = True
        Me.qtxtPositionFrom.EnforceLowerCase = False
        Me.qtxtPositionFrom.EnforceNormalCase = False
        Me.qtxtPositionFrom.EnforceUpperCase = False
        Me.qtxtPositionFrom.HasAssociateLabel = False
        Me.qtxtPositionFrom.Location = New System.Drawing.Point(171, 69)
        Me.qtxtPositionFrom.MaxLength = 6
        Me.qtxtPositionFrom.MoneyPrecision = 2
        Me.qtxtPositionFrom.Name = "qtxtPositionFrom"
        Me.qtxtPositionFrom.Size = New System.Drawing.Size(69, 20)
        Me.qtxtPositionFrom.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPositionFrom.StripTabsFromClipboardText = True
        Me.qtxtPositionFrom.TabIndex = 2
        '
        'TeltanorLabel25
        '
        Me.TeltanorLabel25.AutoSize = True
        Me.TeltanorLabel25.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel25.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel25.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel25.Location = New System.Drawing.Point(43, 72)
        Me.TeltanorLabel25.Name = "TeltanorLabel25"
        Me.TeltanorLabel25.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel25.Size = New System.Drawing.Size(122, 13)
        Me.TeltanorLabel25.TabIndex = 354
        Me.TeltanorLabel25.Text = "Position Number Range:"
        Me.TeltanorLabel25.WillDrawBorder = True
        '
        'qtxtSourceYear
        '
        Me.qtxtSourceYear.AllowNegativeNumbers = False
        Me.qtxtSourceYear.AssociateLabel = Nothing
        Me.qtxtSourceYear.AssociateLabelAutoSize = False
        Me.qtxtSourceYear.AssociateLabelHighlightOnFocus = False
        Me.qtxtSourceYear.AssociateLabelPadding = 0
        Me.qtxtSourceYear.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.zNone
        Me.qtxtSourceYear.AssociateLabelText = Nothing
        Me.qtxtSourceYear.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSourceYear.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSourceYear.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSourceYear.ChangeBackColorOnFocus = True
        Me.qtxtSourceYear.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.zString
        Me.qtxtSourceYear.Editable = True
        Me.qtxtSourceYear.EnforceLowerCase = False
        Me.qtxtSourceYear.EnforceNormalCase = False
        Me.qtxtSourceYear.EnforceUpperCase = False
        Me.qtxtSourceYear.HasAssociateLabel = False
        Me.qtxtSourceYear.Location = New System.Drawing.Point(171, 43)
        Me.qtxtSourceYear.MaxLength = 2
        Me.qtxtSourceYear.MoneyPrecision = 2
        Me.qtxtSourceYear.Name = "qtxtSourceYear"
        Me.qtxtSourceYear.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSourceYear.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtSourceYear.StripTabsFromClipboardText = True
        Me.qtxtSourceYear.TabIndex = 1
        '
        'qlblSourceYear
        '
        Me.qlblSourceYear.AutoSize = True
        Me.qlblSourceYear.BorderColor = System.Drawing.Color.Blue
        Me.qlblSourceYear.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblSourceYear.BorderWidth = CType(1.3!, Single)
        Me.qlblSourceYear.Location = New System.Drawing.Point(96, 46)
        Me.qlblSourceYear.Name = "qlblSourceYear"
        Me.qlblSourceYear.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblSourceYear.Size = New System.Drawing.Size(69, 13)
        Me.qlblSourceYear.TabIndex = 352
        Me.qlblSourceYear.Text = "Source Year:"
        Me.qlblSourceYear.WillDrawBorder = True
        '
        'qtxtPayType10
        '
        Me.qtxtPayType10.AllowNegativeNumbers = False
        Me.qtxtPayType10.AssociateLabel = Nothing
        Me.qtxtPayType10.AssociateLabelAutoSize = False
        Me.qtxtPayType10.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayType10.AssociateLabelPadding = 0
        Me.qtxtPayType10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.zNone
        Me.qtxtPayType10.AssociateLabelText = Nothing
        Me.qtxtPayType10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayType10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayType10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayType10.ChangeBackColorOnFocus = True
        Me.qtxtPayType10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.zString
        Me.qtxtPayType10.Editable = True
        Me.qtxtPayType10.EnforceLowerCase = False
        Me.qtxtPayType10.EnforceNormalCase = False
        Me.qtxtPayType10.EnforceUpperCase = True
        Me.qtxtPayType10.HasAssociateLabel = False
        Me.qtxtPayType10.Location = New System.Drawing.Point(217, 270)
        Me.qtxtPayType10.MaxLength = 4
        Me.qtxtPayType10.MoneyPrecision = 2
        Me.qtxtPayType10.Name = "qtxtPayType10"
        Me.qtxtPayType10.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayType10.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPayType10.StripTabsFromClipboardText = True
        Me.qtxtPayType10.TabIndex = 62
        '
        'qtxtPayType9
        '
        Me.qtxtPayType9.AllowNegativeNumbers = False
        Me.qtxtPayType9.AssociateLabel = Nothing
        Me.qtxtPayType9.AssociateLabelAutoSize = False
        Me.qtxtPayType9.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayType9.AssociateLabelPadding = 0
        Me.qtxtPayType9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.zNone
        Me.qtxtPayType9.AssociateLabelText = Nothing
        Me.qtxtPayType9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayType9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayType9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayType9.ChangeBackColorOnFocus = True
        Me.qtxtPayType9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.zString
        Me.qtxtPayType9.Editable = True
        Me.qtxtPayType9.EnforceLowerCase = False
    End Sub

End Class
