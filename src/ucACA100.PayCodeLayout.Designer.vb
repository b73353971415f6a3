Partial Class ucACA100
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
      '
      'qtxtPayType6
      '
      Me.qtxtPayType6.EnforceUpperCase = True
      Me.qtxtPayType6.HasAssociateLabel = False
      Me.qtxtPayType6.Location = New System.Drawing.Point(355, 338)
      Me.qtxtPayType6.MaxLength = 4
      Me.qtxtPayType6.MoneyPrecision = 2
      Me.qtxtPayType6.Name = "qtxtPayType6"
      Me.qtxtPayType6.Size = New System.Drawing.Size(38, 20)
      Me.qtxtPayType6.TabIndex = 88
      '
      'qtxtPayType5
      '
      Me.qtxtPayType5.AllowNegativeNumbers = False
      Me.qtxtPayType5.AssociateLabel = Nothing
      Me.qtxtPayType5.AssociateLabelAutoSize = False
      Me.qtxtPayType5.AssociateLabelHighlightOnFocus = False
      Me.qtxtPayType5.AssociateLabelPadding = 0
      Me.qtxtPayType5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.[Default]
      Me.qtxtPayType5.AssociateLabelText = Nothing
      Me.qtxtPayType5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.qtxtPayType5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.qtxtPayType5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
      Me.qtxtPayType5.ChangeBackColorOnFocus = True
      Me.qtxtPayType5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
      Me.qtxtPayType5.Editable = True
      Me.qtxtPayType5.EnforceLowerCase = False
      Me.qtxtPayType5.EnforceNormalCase = False
      Me.qtxtPayType5.EnforceUpperCase = True
      Me.qtxtPayType5.HasAssociateLabel = False
      Me.qtxtPayType5.Location = New System.Drawing.Point(311, 338)
      Me.qtxtPayType5.MaxLength = 4
      Me.qtxtPayType5.MoneyPrecision = 2
      Me.qtxtPayType5.Name = "qtxtPayType5"
      Me.qtxtPayType5.Size = New System.Drawing.Size(38, 20)
      Me.qtxtPayType5.TabIndex = 87
      '
      'qtxtPayType4
      '
      Me.qtxtPayType4.AllowNegativeNumbers = False
      Me.qtxtPayType4.AssociateLabel = Nothing
      Me.qtxtPayType4.AssociateLabelAutoSize = False
      Me.qtxtPayType4.AssociateLabelHighlightOnFocus = False
      Me.qtxtPayType4.AssociateLabelPadding = 0
      Me.qtxtPayType4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.[Default]
      Me.qtxtPayType4.AssociateLabelText = Nothing
      Me.qtxtPayType4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.qtxtPayType4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.qtxtPayType4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
      Me.qtxtPayType4.ChangeBackColorOnFocus = True
      Me.qtxtPayType4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
      Me.qtxtPayType4.Editable = True
      Me.qtxtPayType4.EnforceLowerCase = False
      Me.qtxtPayType4.EnforceNormalCase = False
      Me.qtxtPayType4.EnforceUpperCase = True
      Me.qtxtPayType4.HasAssociateLabel = False
      Me.qtxtPayType4.Location = New System.Drawing.Point(267, 338)
      Me.qtxtPayType4.MaxLength = 4
      Me.qtxtPayType4.MoneyPrecision = 2
      Me.qtxtPayType4.Name = "qtxtPayType4"
      Me.qtxtPayType4.Size = New System.Drawing.Size(38, 20)
      Me.qtxtPayType4.TabIndex = 86
      '
      'qtxtPayType3
      '
      Me.qtxtPayType3.AcceptsReturn = True
      Me.qtxtPayType3.AllowNegativeNumbers = False
      Me.qtxtPayType3.AssociateLabel = Nothing
      Me.qtxtPayType3.AssociateLabelAutoSize = False
      Me.qtxtPayType3.AssociateLabelHighlightOnFocus = False
      Me.qtxtPayType3.AssociateLabelPadding = 0
      Me.qtxtPayType3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.[Default]
      Me.qtxtPayType3.AssociateLabelText = Nothing
      Me.qtxtPayType3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.qtxtPayType3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.qtxtPayType3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
      Me.qtxtPayType3.ChangeBackColorOnFocus = True
      Me.qtxtPayType3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
      Me.qtxtPayType3.Editable = True
      Me.qtxtPayType3.EnforceLowerCase = False
      Me.qtxtPayType3.EnforceNormalCase = False
      Me.qtxtPayType3.EnforceUpperCase = True
      Me.qtxtPayType3.HasAssociateLabel = False
      Me.qtxtPayType3.Location = New System.Drawing.Point(223, 338)
      Me.qtxtPayType3.MaxLength = 4
      Me.qtxtPayType3.MoneyPrecision = 2
      Me.qtxtPayType3.Name = "qtxtPayType3"
      Me.qtxtPayType3.Size = New System.Drawing.Size(38, 20)
      Me.qtxtPayType3.TabIndex = 85
      '
      'qtxtPayType1
      '
      Me.qtxtPayType1.AllowNegativeNumbers = False
      Me.qtxtPayType1.AssociateLabel = Nothing
      Me.qtxtPayType1.AssociateLabelAutoSize = False
      Me.qtxtPayType1.AssociateLabelHighlightOnFocus = False
      Me.qtxtPayType1.AssociateLabelPadding = 0
      Me.qtxtPayType1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.[Default]
      Me.qtxtPayType1.AssociateLabelText = Nothing
      Me.qtxtPayType1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.qtxtPayType1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.qtxtPayType1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
      Me.qtxtPayType1.ChangeBackColorOnFocus = True
      Me.qtxtPayType1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
      Me.qtxtPayType1.Editable = True
      Me.qtxtPayType1.EnforceLowerCase = False
      Me.qtxtPayType1.EnforceNormalCase = False
      Me.qtxtPayType1.EnforceUpperCase = True
      Me.qtxtPayType1.HasAssociateLabel = False
      Me.qtxtPayType1.Location = New System.Drawing.Point(135, 338)
      Me.qtxtPayType1.MaxLength = 4
      Me.qtxtPayType1.MoneyPrecision = 2
      Me.qtxtPayType1.Name = "qtxtPayType1"
      Me.qtxtPayType1.Size = New System.Drawing.Size(38, 20)
      Me.qtxtPayType1.TabIndex = 83
      '
      'qbttnPayType
      '
      Me.qbttnPayType.Location = New System.Drawing.Point(12, 334)
      Me.qbttnPayType.Name = "qbttnPayType"
      Me.qbttnPayType.Size = New System.Drawing.Size(26, 26)
      Me.qbttnPayType.TabIndex = 82
      Me.qbttnPayType.TabStop = False
      Me.qbttnPayType.UseVisualStyleBackColor = True
      '
      'qtxtPayType2
      '
      Me.qtxtPayType2.AllowNegativeNumbers = False
      Me.qtxtPayType2.AssociateLabel = Nothing
      Me.qtxtPayType2.AssociateLabelAutoSize = False
      Me.qtxtPayType2.AssociateLabelHighlightOnFocus = False
      Me.qtxtPayType2.AssociateLabelPadding = 0
      Me.qtxtPayType2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.[Default]
      Me.qtxtPayType2.AssociateLabelText = Nothing
      Me.qtxtPayType2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.qtxtPayType2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.qtxtPayType2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
      Me.qtxtPayType2.ChangeBackColorOnFocus = True
      Me.qtxtPayType2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
      Me.qtxtPayType2.Editable = True
      Me.qtxtPayType2.EnforceLowerCase = False
      Me.qtxtPayType2.EnforceNormalCase = False
      Me.qtxtPayType2.EnforceUpperCase = True
      Me.qtxtPayType2.HasAssociateLabel = False
      Me.qtxtPayType2.Location = New System.Drawing.Point(179, 338)
      Me.qtxtPayType2.MaxLength = 4
      Me.qtxtPayType2.MoneyPrecision = 2
      Me.qtxtPayType2.Name = "qtxtPayType2"
      Me.qtxtPayType2.Size = New System.Drawing.Size(38, 20)
      Me.qtxtPayType2.TabIndex = 84
      '
      'qtxtPayCode10
      '
      Me.qtxtPayCode10.AllowNegativeNumbers = False
      Me.qtxtPayCode10.AssociateLabel = Nothing
      Me.qtxtPayCode10.AssociateLabelAutoSize = False
      Me.qtxtPayCode10.AssociateLabelHighlightOnFocus = False
      Me.qtxtPayCode10.AssociateLabelPadding = 0
      Me.qtxtPayCode10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.[Default]
      Me.qtxtPayCode10.AssociateLabelText = Nothing
      Me.qtxtPayCode10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.qtxtPayCode10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.qtxtPayCode10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
      Me.qtxtPayCode10.ChangeBackColorOnFocus = True
      Me.qtxtPayCode10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
      Me.qtxtPayCode10.Editable = True
      Me.qtxtPayCode10.EnforceLowerCase = False
      Me.qtxtPayCode10.EnforceNormalCase = False
      Me.qtxtPayCode10.EnforceUpperCase = False
      Me.qtxtPayCode10.HasAssociateLabel = False
      Me.qtxtPayCode10.Location = New System.Drawing.Point(459, 306)
      Me.qtxtPayCode10.MaxLength = 2
      Me.qtxtPayCode10.MoneyPrecision = 2
      Me.qtxtPayCode10.Name = "qtxtPayCode10"
      Me.qtxtPayCode10.Size = New System.Drawing.Size(30, 20)
      Me.qtxtPayCode10.TabIndex = 76
      '
      'qtxtPayCode9
      '
      Me.qtxtPayCode9.AllowNegativeNumbers = False
      Me.qtxtPayCode9.AssociateLabel = Nothing
      Me.qtxtPayCode9.AssociateLabelAutoSize = False
      Me.qtxtPayCode9.AssociateLabelHighlightOnFocus = False
      Me.qtxtPayCode9.AssociateLabelPadding = 0
      Me.qtxtPayCode9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.[Default]
      Me.qtxtPayCode9.AssociateLabelText = Nothing
      Me.qtxtPayCode9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.qtxtPayCode9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.qtxtPayCode9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
      Me.qtxtPayCode9.ChangeBackColorOnFocus = True
      Me.qtxtPayCode9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
      Me.qtxtPayCode9.Editable = True
      Me.qtxtPayCode9.EnforceLowerCase = False
      Me.qtxtPayCode9.EnforceNormalCase = False
      Me.qtxtPayCode9.EnforceUpperCase = False
      Me.qtxtPayCode9.HasAssociateLabel = False
      Me.qtxtPayCode9.Location = New System.Drawing.Point(423, 306)
      Me.qtxtPayCode9.MaxLength = 2
      Me.qtxtPayCode9.MoneyPrecision = 2
      Me.qtxtPayCode9.Name = "qtxtPayCode9"
      Me.qtxtPayCode9.Size = New System.Drawing.Size(30, 20)
      Me.qtxtPayCode9.TabIndex = 75
      '
      'qtxtPayCode8
      '
      Me.qtxtPayCode8.AcceptsReturn = True
      Me.qtxtPayCode8.AllowNegativeNumbers = False
      Me.qtxtPayCode8.AssociateLabel = Nothing
      Me.qtxtPayCode8.AssociateLabelAutoSize = False
      Me.qtxtPayCode8.AssociateLabelHighlightOnFocus = False
      Me.qtxtPayCode8.AssociateLabelPadding = 0
      Me.qtxtPayCode8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.[Default]
      Me.qtxtPayCode8.AssociateLabelText = Nothing
      Me.qtxtPayCode8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.qtxtPayCode8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.qtxtPayCode8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
      Me.qtxtPayCode8.ChangeBackColorOnFocus = True
      Me.qtxtPayCode8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
      Me.qtxtPayCode8.Editable = True
      Me.qtxtPayCode8.EnforceLowerCase = False
      Me.qtxtPayCode8.EnforceNormalCase = False
      Me.qtxtPayCode8.EnforceUpperCase = False
      Me.qtxtPayCode8.HasAssociateLabel = False
      Me.qtxtPayCode8.Location = New System.Drawing.Point(387, 306)
      Me.qtxtPayCode8.MaxLength = 2
      Me.qtxtPayCode8.MoneyPrecision = 2
      Me.qtxtPayCode8.Name = "qtxtPayCode8"
      Me.qtxtPayCode8.Size = New System.Drawing.Size(30, 20)
      Me.qtxtPayCode8.TabIndex = 74
      '
      'qtxtPayCode7
      '
      Me.qtxtPayCode7.AllowNegativeNumbers = False
      Me.qtxtPayCode7.AssociateLabel = Nothing
      Me.qtxtPayCode7.AssociateLabelAutoSize = False
      Me.qtxtPayCode7.AssociateLabelHighlightOnFocus = False
      Me.qtxtPayCode7.AssociateLabelPadding = 0
      Me.qtxtPayCode7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.[Default]
      Me.qtxtPayCode7.AssociateLabelText = Nothing
      Me.qtxtPayCode7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.qtxtPayCode7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.qtxtPayCode7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
      Me.qtxtPayCode7.ChangeBackColorOnFocus = True
      Me.qtxtPayCode7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
      Me.qtxtPayCode7.Editable = True
      Me.qtxtPayCode7.EnforceLowerCase = False
      Me.qtxtPayCode7.EnforceNormalCase = False
      Me.qtxtPayCode7.EnforceUpperCase = False
      Me.qtxtPayCode7.HasAssociateLabel = False
      Me.qtxtPayCode7.Location = New System.Drawing.Point(351, 306)
      Me.qtxtPayCode7.MaxLength = 2
      Me.qtxtPayCode7.MoneyPrecision = 2
      Me.qtxtPayCode7.Name = "qtxtPayCode7"
      Me.qtxtPayCode7.Size = New System.Drawing.Size(30, 20)
      Me.qtxtPayCode7.TabIndex = 73
      '
      'qtxtPayCode6
      '
      Me.qtxtPayCode6.AllowNegativeNumbers = False
      Me.qtxtPayCode6.AssociateLabel = Nothing
      Me.qtxtPayCode6.AssociateLabelAutoSize = False
      Me.qtxtPayCode6.AssociateLabelHighlightOnFocus = False
      Me.qtxtPayCode6.AssociateLabelPadding = 0
      Me.qtxtPayCode6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.[Default]
      Me.qtxtPayCode6.AssociateLabelText = Nothing
      Me.qtxtPayCode6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.qtxtPayCode6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.qtxtPayCode6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
      Me.qtxtPayCode6.ChangeBackColorOnFocus = True
      Me.qtxtPayCode6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
      Me.qtxtPayCode6.Editable = True
      Me.qtxtPayCode6.EnforceLowerCase = False
      Me.qtxtPayCode6.EnforceNormalCase = False
      Me.qtxtPayCode6.EnforceUpperCase = False
      Me.qtxtPayCode6.HasAssociateLabel = False
      Me.qtxtPayCode6.Location = New System.Drawing.Point(315, 306)
      Me.qtxtPayCode6.MaxLength = 2
      Me.qtxtPayCode6.MoneyPrecision = 2
      Me.qtxtPayCode6.Name = "qtxtPayCode6"
      Me.qtxtPayCode6.Size = New System.Drawing.Size(30, 20)
      Me.qtxtPayCode6.TabIndex = 72
      '
      'qtxtBU10
      '
      Me.qtxtBU10.AllowNegativeNumbers = False
      Me.qtxtBU10.AssociateLabel = Nothing
      Me.qtxtBU10.AssociateLabelAutoSize = False
      Me.qtxtBU10.AssociateLabelHighlightOnFocus = False
      Me.qtxtBU10.AssociateLabelPadding = 0
      Me.qtxtBU10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.[Default]
      Me.qtxtBU10.AssociateLabelText = Nothing
      Me.qtxtBU10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.qtxtBU10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.qtxtBU10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
      Me.qtxtBU10.ChangeBackColorOnFocus = True
      Me.qtxtBU10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
      Me.qtxtBU10.Editable = True
      Me.qtxtBU10.EnforceLowerCase = False
      Me.qtxtBU10.EnforceNormalCase = False
      Me.qtxtBU10.EnforceUpperCase = False
      Me.qtxtBU10.HasAssociateLabel = False
      Me.qtxtBU10.Location = New System.Drawing.Point(459, 240)
      Me.qtxtBU10.MaxLength = 2
      Me.qtxtBU10.MoneyPrecision = 2
      Me.qtxtBU10.Name = "qtxtBU10"
      Me.qtxtBU10.Size = New System.Drawing.Size(30, 20)
      Me.qtxtBU10.TabIndex = 44
      '
      'qtxtBU9
      '
      Me.qtxtBU9.AllowNegativeNumbers = False
      Me.qtxtBU9.AssociateLabel = Nothing
      Me.qtxtBU9.AssociateLabelAutoSize = False
      Me.qtxtBU9.AssociateLabelHighlightOnFocus = False
      Me.qtxtBU9.AssociateLabelPadding = 0
      Me.qtxtBU9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.[Default]
      Me.qtxtBU9.AssociateLabelText = Nothing
      Me.qtxtBU9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.qtxtBU9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.qtxtBU9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
      Me.qtxtBU9.ChangeBackColorOnFocus = True
      Me.qtxtBU9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
      Me.qtxtBU9.Editable = True
      Me.qtxtBU9.EnforceLowerCase = False
      Me.qtxtBU9.EnforceNormalCase = False
      Me.qtxtBU9.EnforceUpperCase = False
      Me.qtxtBU9.HasAssociateLabel = False
      Me.qtxtBU9.Location = New System.Drawing.Point(423, 240)
      Me.qtxtBU9.MaxLength = 2
      Me.qtxtBU9.MoneyPrecision = 2
      Me.qtxtBU9.Name = "qtxtBU9"
      Me.qtxtBU9.Size = New System.Drawing.Size(30, 20)
      Me.qtxtBU9.TabIndex = 43
      '
      'qtxtBU8
      '
      Me.qtxtBU8.AcceptsReturn = True
      Me.qtxtBU8.AllowNegativeNumbers = False
      Me.qtxtBU8.AssociateLabel = Nothing
      Me.qtxtBU8.AssociateLabelAutoSize = False
      Me.qtxtBU8.AssociateLabelHighlightOnFocus = False
      Me.qtxtBU8.AssociateLabelPadding = 0
      Me.qtxtBU8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.[Default]
      Me.qtxtBU8.AssociateLabelText = Nothing
      Me.qtxtBU8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.qtxtBU8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.qtxtBU8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
      Me.qtxtBU8.ChangeBackColorOnFocus = True
      Me.qtxtBU8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
      Me.qtxtBU8.Editable = True
      Me.qtxtBU8.EnforceLowerCase = False
      Me.qtxtBU8.EnforceNormalCase = False
      Me.qtxtBU8.EnforceUpperCase = False
      Me.qtxtBU8.HasAssociateLabel = False
      Me.qtxtBU8.Location = New System.Drawing.Point(387, 240)
      Me.qtxtBU8.MaxLength = 2
      Me.qtxtBU8.MoneyPrecision = 2
      Me.qtxtBU8.Name = "qtxtBU8"
      Me.qtxtBU8.Size = New System.Drawing.Size(30, 20)
      Me.qtxtBU8.TabIndex = 42
      '
      'qtxtBU7
      '
      Me.qtxtBU7.AllowNegativeNumbers = False
      Me.qtxtBU7.AssociateLabel = Nothing
      Me.qtxtBU7.AssociateLabelAutoSize = False
      Me.qtxtBU7.AssociateLabelHighlightOnFocus = False
      Me.qtxtBU7.AssociateLabelPadding = 0
      Me.qtxtBU7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.[Default]
      Me.qtxtBU7.AssociateLabelText = Nothing
      Me.qtxtBU7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.qtxtBU7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.qtxtBU7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
      Me.qtxtBU7.ChangeBackColorOnFocus = True
      Me.qtxtBU7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
      Me.qtxtBU7.Editable = True
      Me.qtxtBU7.EnforceLowerCase = False
      Me.qtxtBU7.EnforceNormalCase = False
      Me.qtxtBU7.EnforceUpperCase = False
      Me.qtxtBU7.HasAssociateLabel = False
      Me.qtxtBU7.Location = New System.Drawing.Point(351, 240)
      Me.qtxtBU7.MaxLength = 2
      Me.qtxtBU7.MoneyPrecision = 2
      Me.qtxtBU7.Name = "qtxtBU7"
      Me.qtxtBU7.Size = New System.Drawing.Size(30, 20)
      Me.qtxtBU7.TabIndex = 41
      '
      'qtxtBU6
      '
      Me.qtxtBU6.AllowNegativeNumbers = False
      Me.qtxtBU6.AssociateLabel = Nothing
      Me.qtxtBU6.AssociateLabelAutoSize = False
      Me.qtxtBU6.AssociateLabelHighlightOnFocus = False
      Me.qtxtBU6.AssociateLabelPadding = 0
      Me.qtxtBU6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.[Default]
      Me.qtxtBU6.AssociateLabelText = Nothing
      Me.qtxtBU6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.qtxtBU6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.qtxtBU6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
      Me.qtxtBU6.ChangeBackColorOnFocus = True
      Me.qtxtBU6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
      Me.qtxtBU6.Editable = True
      Me.qtxtBU6.EnforceLowerCase = False
      Me.qtxtBU6.EnforceNormalCase = False
      Me.qtxtBU6.EnforceUpperCase = False
      Me.qtxtBU6.HasAssociateLabel = False
      Me.qtxtBU6.Location = New System.Drawing.Point(315, 240)
      Me.qtxtBU6.MaxLength = 2
      Me.qtxtBU6.MoneyPrecision = 2
      Me.qtxtBU6.Name = "qtxtBU6"
      Me.qtxtBU6.Size = New System.Drawing.Size(30, 20)
      Me.qtxtBU6.TabIndex = 40
      '
      'qtxtBU5
      '
      Me.qtxtBU5.AllowNegativeNumbers = False
      Me.qtxtBU5.AssociateLabel = Nothing
      Me.qtxtBU5.AssociateLabelAutoSize = False
      Me.qtxtBU5.AssociateLabelHighlightOnFocus = False
      Me.qtxtBU5.AssociateLabelPadding = 0
      Me.qtxtBU5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.[Default]
      Me.qtxtBU5.AssociateLabelText = Nothing
      Me.qtxtBU5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.qtxtBU5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.qtxtBU5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
      Me.qtxtBU5.ChangeBackColorOnFocus = True
      Me.qtxtBU5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
      Me.qtxtBU5.Editable = True
      Me.qtxtBU5.EnforceLowerCase = False
      Me.qtxtBU5.EnforceNormalCase = False
      Me.qtxtBU5.EnforceUpperCase = False
      Me.qtxtBU5.HasAssociateLabel = False
      Me.qtxtBU5.Location = New System.Drawing.Point(279, 240)
      Me.qtxtBU5.MaxLength = 2
      Me.qtxtBU5.MoneyPrecision = 2
      Me.qtxtBU5.Name = "qtxtBU5"
      Me.qtxtBU5.Size = New System.Drawing.Size(30, 20)
      Me.qtxtBU5.TabIndex = 39
      '
      'qtxtBU4
      '
      Me.qtxtBU4.AllowNegativeNumbers = False
      Me.qtxtBU4.AssociateLabel = Nothing
      Me.qtxtBU4.AssociateLabelAutoSize = False
      Me.qtxtBU4.AssociateLabelHighlightOnFocus = False
      Me.qtxtBU4.AssociateLabelPadding = 0
      Me.qtxtBU4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.[Default]
      Me.qtxtBU4.AssociateLabelText = Nothing
      Me.qtxtBU4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.qtxtBU4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.qtxtBU4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
      Me.qtxtBU4.ChangeBackColorOnFocus = True
      Me.qtxtBU4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
      Me.qtxtBU4.Editable = True
      Me.qtxtBU4.EnforceLowerCase = False
      Me.qtxtBU4.EnforceNormalCase = False
      Me.qtxtBU4.EnforceUpperCase = False
      Me.qtxtBU4.HasAssociateLabel = False
      Me.qtxtBU4.Location = New System.Drawing.Point(243, 240)
      Me.qtxtBU4.MaxLength = 2
      Me.qtxtBU4.MoneyPrecision = 2
      Me.qtxtBU4.Name = "qtxtBU4"
      Me.qtxtBU4.Size = New System.Drawing.Size(30, 20)
      Me.qtxtBU4.TabIndex = 38
      '
      'qtxtBU3
      '
      Me.qtxtBU3.AcceptsReturn = True
      Me.qtxtBU3.AllowNegativeNumbers = False
      Me.qtxtBU3.AssociateLabel = Nothing
      Me.qtxtBU3.AssociateLabelAutoSize = False
      Me.qtxtBU3.AssociateLabelHighlightOnFocus = False
      Me.qtxtBU3.AssociateLabelPadding = 0
      Me.qtxtBU3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.[Default]
      Me.qtxtBU3.AssociateLabelText = Nothing
      Me.qtxtBU3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.qtxtBU3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.qtxtBU3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
      Me.qtxtBU3.ChangeBackColorOnFocus = True
      Me.qtxtBU3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
      Me.qtxtBU3.Editable = True
      Me.qtxtBU3.EnforceLowerCase = False
      Me.qtxtBU3.EnforceNormalCase = False
      Me.qtxtBU3.EnforceUpperCase = False
      Me.qtxtBU3.HasAssociateLabel = False
      Me.qtxtBU3.Location = New System.Drawing.Point(207, 240)
      Me.qtxtBU3.MaxLength = 2
      Me.qtxtBU3.MoneyPrecision = 2
      Me.qtxtBU3.Name = "qtxtBU3"
      Me.qtxtBU3.Size = New System.Drawing.Size(30, 20)
      Me.qtxtBU3.TabIndex = 37
      '
      'qtxtBU2
      '
      Me.qtxtBU2.AllowNegativeNumbers = False
      Me.qtxtBU2.AssociateLabel = Nothing
      Me.qtxtBU2.AssociateLabelAutoSize = False
      Me.qtxtBU2.AssociateLabelHighlightOnFocus = False
      Me.qtxtBU2.AssociateLabelPadding = 0
      Me.qtxtBU2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.[Default]
      Me.qtxtBU2.AssociateLabelText = Nothing
      Me.qtxtBU2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.qtxtBU2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.qtxtBU2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
      Me.qtxtBU2.ChangeBackColorOnFocus = True
      Me.qtxtBU2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
      Me.qtxtBU2.Editable = True
      Me.qtxtBU2.EnforceLowerCase = False
      Me.qtxtBU2.EnforceNormalCase = False
      Me.qtxtBU2.EnforceUpperCase = False
      Me.qtxtBU2.HasAssociateLabel = False
      Me.qtxtBU2.Location = New System.Drawing.Point(171, 240)
      Me.qtxtBU2.MaxLength = 2
      Me.qtxtBU2.MoneyPrecision = 2
      Me.qtxtBU2.Name = "qtxtBU2"
      Me.qtxtBU2.Size = New System.Drawing.Size(30, 20)
      Me.qtxtBU2.TabIndex = 36
      '
      'TeltanorLabel17
      '
      Me.TeltanorLabel17.AutoSize = True
      Me.TeltanorLabel17.BorderColor = System.Drawing.Color.Blue
      Me.TeltanorLabel17.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
      Me.TeltanorLabel17.BorderWidth = 1.3!
      Me.TeltanorLabel17.Location = New System.Drawing.Point(69, 18)
      Me.TeltanorLabel17.Name = "TeltanorLabel17"
      Me.TeltanorLabel17.OnFocusForeColor = System.Drawing.Color.Blue
      Me.TeltanorLabel17.Size = New System.Drawing.Size(60, 13)
      Me.TeltanorLabel17.TabIndex = 335
      Me.TeltanorLabel17.Text = "For District:"
      Me.TeltanorLabel17.WillDrawBorder = True
      '
      'qbttnBU
      '
      Me.qbttnBU.Location = New System.Drawing.Point(12, 238)
      Me.qbttnBU.Name = "qbttnBU"
      Me.qbttnBU.Size = New System.Drawing.Size(26, 26)
      Me.qbttnBU.TabIndex = 34
      Me.qbttnBU.UseVisualStyleBackColor = True
      '
      'TeltanorLabel44
      '
      Me.TeltanorLabel44.AutoSize = True
      Me.TeltanorLabel44.BorderColor = System.Drawing.Color.Blue
      Me.TeltanorLabel44.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
      Me.TeltanorLabel44.BorderWidth = 1.3!
      Me.TeltanorLabel44.Location = New System.Drawing.Point(47, 243)
      Me.TeltanorLabel44.Name = "TeltanorLabel44"
      Me.TeltanorLabel44.OnFocusForeColor = System.Drawing.Color.Blue
      Me.TeltanorLabel44.Size = New System.Drawing.Size(82, 13)
      Me.TeltanorLabel44.TabIndex = 343
      Me.TeltanorLabel44.Text = "Bargaining Unit:"
      Me.TeltanorLabel44.WillDrawBorder = True
      '
      'qbttnPayCode
      '
      Me.qbttnPayCode.Location = New System.Drawing.Point(12, 302)
      Me.qbttnPayCode.Name = "qbttnPayCode"
      Me.qbttnPayCode.Size = New System.Drawing.Size(26, 26)
      Me.qbttnPayCode.TabIndex = 66
      Me.qbttnPayCode.TabStop = False
      Me.qbttnPayCode.UseVisualStyleBackColor = True
      '
      'qtxtPayCode1
      '
      Me.qtxtPayCode1.AllowNegativeNumbers = False
      Me.qtxtPayCode1.AssociateLabel = Nothing
      Me.qtxtPayCode1.AssociateLabelAutoSize = False
      Me.qtxtPayCode1.AssociateLabelHighlightOnFocus = False
      Me.qtxtPayCode1.AssociateLabelPadding = 0
      Me.qtxtPayCode1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.[Default]
      Me.qtxtPayCode1.AssociateLabelText = Nothing
      Me.qtxtPayCode1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.qtxtPayCode1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.qtxtPayCode1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
      Me.qtxtPayCode1.ChangeBackColorOnFocus = True
      Me.qtxtPayCode1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
      Me.qtxtPayCode1.Editable = True
      Me.qtxtPayCode1.EnforceLowerCase = False
      Me.qtxtPayCode1.EnforceNormalCase = False
      Me.qtxtPayCode1.EnforceUpperCase = False
      Me.qtxtPayCode1.HasAssociateLabel = False
      Me.qtxtPayCode1.Location = New System.Drawing.Point(135, 306)
      Me.qtxtPayCode1.MaxLength = 2
      Me.qtxtPayCode1.MoneyPrecision = 2
      Me.qtxtPayCode1.Name = "qtxtPayCode1"
      Me.qtxtPayCode1.Size = New System.Drawing.Size(30, 20)
      Me.qtxtPayCode1.TabIndex = 67
      '
      'TeltanorLabel20
      '
      Me.TeltanorLabel20.AutoSize = True
      Me.TeltanorLabel20.BorderColor = System.Drawing.Color.Blue
      Me.TeltanorLabel20.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
      Me.TeltanorLabel20.BorderWidth = 1.3!
      Me.TeltanorLabel20.Location = New System.Drawing.Point(73, 309)
      Me.TeltanorLabel20.Name = "TeltanorLabel20"
      Me.TeltanorLabel20.OnFocusForeColor = System.Drawing.Color.Blue
      Me.TeltanorLabel20.Size = New System.Drawing.Size(56, 13)
      Me.TeltanorLabel20.TabIndex = 333
      Me.TeltanorLabel20.Text = "Pay Code:"
      Me.TeltanorLabel20.WillDrawBorder = True
      '
      'qtxtPayCode5
      '
      Me.qtxtPayCode5.AllowNegativeNumbers = False
      Me.qtxtPayCode5.AssociateLabel = Nothing
      Me.qtxtPayCode5.AssociateLabelAutoSize = False
      Me.qtxtPayCode5.AssociateLabelHighlightOnFocus = False
      Me.qtxtPayCode5.AssociateLabelPadding = 0
      Me.qtxtPayCode5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.[Default]
      Me.qtxtPayCode5.AssociateLabelText = Nothing
      Me.qtxtPayCode5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.qtxtPayCode5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.qtxtPayCode5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
      Me.qtxtPayCode5.ChangeBackColorOnFocus = True
      Me.qtxtPayCode5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
      Me.qtxtPayCode5.Editable = True
      Me.qtxtPayCode5.EnforceLowerCase = False
      Me.qtxtPayCode5.EnforceNormalCase = False
      Me.qtxtPayCode5.EnforceUpperCase = False
      Me.qtxtPayCode5.HasAssociateLabel = False
      Me.qtxtPayCode5.Location = New System.Drawing.Point(279, 306)
      Me.qtxtPayCode5.MaxLength = 2
      Me.qtxtPayCode5.MoneyPrecision = 2
      Me.qtxtPayCode5.Name = "qtxtPayCode5"
      Me.qtxtPayCode5.Size = New System.Drawing.Size(30, 20)
      Me.qtxtPayCode5.TabIndex = 71
      '
      'qtxtPayCode4
      '
      Me.qtxtPayCode4.AllowNegativeNumbers = False
      Me.qtxtPayCode4.AssociateLabel = Nothing
      Me.qtxtPayCode4.AssociateLabelAutoSize = False
      Me.qtxtPayCode4.AssociateLabelHighlightOnFocus = False
      Me.qtxtPayCode4.AssociateLabelPadding = 0
      Me.qtxtPayCode4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.[Default]
      Me.qtxtPayCode4.AssociateLabelText = Nothing
      Me.qtxtPayCode4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.qtxtPayCode4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.qtxtPayCode4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
      Me.qtxtPayCode4.ChangeBackColorOnFocus = True
      Me.qtxtPayCode4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
      Me.qtxtPayCode4.Editable = True
      Me.qtxtPayCode4.EnforceLowerCase = False
      Me.qtxtPayCode4.EnforceNormalCase = False
      Me.qtxtPayCode4.EnforceUpperCase = False
      Me.qtxtPayCode4.HasAssociateLabel = False
      Me.qtxtPayCode4.Location = New System.Drawing.Point(243, 306)
      Me.qtxtPayCode4.MaxLength = 2
      Me.qtxtPayCode4.MoneyPrecision = 2
      Me.qtxtPayCode4.Name = "qtxtPayCode4"
      Me.qtxtPayCode4.Size = New System.Drawing.Size(30, 20)
      Me.qtxtPayCode4.TabIndex = 70
      '
      'qtxtPayCode3
      '
      Me.qtxtPayCode3.AcceptsReturn = True
      Me.qtxtPayCode3.AllowNegativeNumbers = False
      Me.qtxtPayCode3.AssociateLabel = Nothing
      Me.qtxtPayCode3.AssociateLabelAutoSize = False
      Me.qtxtPayCode3.AssociateLabelHighlightOnFocus = False
      Me.qtxtPayCode3.AssociateLabelPadding = 0
      Me.qtxtPayCode3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.[Default]
      Me.qtxtPayCode3.AssociateLabelText = Nothing
      Me.qtxtPayCode3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.qtxtPayCode3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.qtxtPayCode3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
      Me.qtxtPayCode3.ChangeBackColorOnFocus = True
      Me.qtxtPayCode3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
      Me.qtxtPayCode3.Editable = True
      Me.qtxtPayCode3.EnforceLowerCase = False
      Me.qtxtPayCode3.EnforceNormalCase = False
      Me.qtxtPayCode3.EnforceUpperCase = False
      Me.qtxtPayCode3.HasAssociateLabel = False
      Me.qtxtPayCode3.Location = New System.Drawing.Point(207, 306)
      Me.qtxtPayCode3.MaxLength = 2
      Me.qtxtPayCode3.MoneyPrecision = 2
      Me.qtxtPayCode3.Name = "qtxtPayCode3"
      Me.qtxtPayCode3.Size = New System.Drawing.Size(30, 20)
      Me.qtxtPayCode3.TabIndex = 69
      '
      'qtxtPayCode2
      '
      Me.qtxtPayCode2.AllowNegativeNumbers = False
      Me.qtxtPayCode2.AssociateLabel = Nothing
      Me.qtxtPayCode2.AssociateLabelAutoSize = False
      Me.qtxtPayCode2.AssociateLabelHighlightOnFocus = False
      Me.qtxtPayCode2.AssociateLabelPadding = 0
      Me.qtxtPayCode2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.[Default]
      Me.qtxtPayCode2.AssociateLabelText = Nothing
      Me.qtxtPayCode2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.qtxtPayCode2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.qtxtPayCode2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
      Me.qtxtPayCode2.ChangeBackColorOnFocus = True
      Me.qtxtPayCode2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
      Me.qtxtPayCode2.Editable = True
      Me.qtxtPayCode2.EnforceLowerCase = False
      Me.qtxtPayCode2.EnforceNormalCase = False
      Me.qtxtPayCode2.EnforceUpperCase = False
      Me.qtxtPayCode2.HasAssociateLabel = False
      Me.qtxtPayCode2.Location = New System.Drawing.Point(171, 306)
      Me.qtxtPayCode2.MaxLength = 2
      Me.qtxtPayCode2.MoneyPrecision = 2
      Me.qtxtPayCode2.Name = "qtxtPayCode2"
      Me.qtxtPayCode2.Size = New System.Drawing.Size(30, 20)
      Me.qtxtPayCode2.TabIndex = 68
      '
      'TabPage2
      '
      Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
      Me.TabPage2.Controls.Add(Me.UcMFAccountFields1)
      Me.TabPage2.Controls.Add(Me.TeltanorLabel6)
      Me.TabPage2.Controls.Add(Me.cmbEmployeeList)
      Me.TabPage2.Controls.Add(Me.TeltanorLabel5)
      Me.TabPage2.Controls.Add(Me.qtxtSSN20)
      Me.TabPage2.Controls.Add(Me.qtxtSSN19)
      Me.TabPage2.Controls.Add(Me.qtxtSSN18)
      Me.TabPage2.Controls.Add(Me.qtxtSSN17)
      Me.TabPage2.Controls.Add(Me.qtxtSSN16)
      Me.TabPage2.Controls.Add(Me.qtxtSSN15)
      Me.TabPage2.Controls.Add(Me.qtxtSSN14)
      Me.TabPage2.Controls.Add(Me.qtxtSSN13)
      Me.TabPage2.Controls.Add(Me.qtxtSSN12)
      Me.TabPage2.Controls.Add(Me.qtxtSSN11)
      Me.TabPage2.Controls.Add(Me.qtxtSSN10)
      Me.TabPage2.Controls.Add(Me.qtxtSSN9)
      Me.TabPage2.Controls.Add(Me.qtxtSSN8)
      Me.TabPage2.Controls.Add(Me.qtxtSSN7)
      Me.TabPage2.Controls.Add(Me.qtxtSSN6)
      Me.TabPage2.Controls.Add(Me.qtxtSSN5)
      Me.TabPage2.Controls.Add(Me.qtxtSSN4)
      Me.TabPage2.Controls.Add(Me.qtxtSSN3)
      Me.TabPage2.Controls.Add(Me.qtxtSSN2)
      Me.TabPage2.Controls.Add(Me.qtxtSSN1)
      Me.TabPage2.Controls.Add(Me.qlstBxFields)
      Me.TabPage2.Controls.Add(Me.grdMain)
      Me.TabPage2.Location = New System.Drawing.Point(4, 22)
      Me.TabPage2.Name = "TabPage2"
      Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
      Me.TabPage2.Size = New System.Drawing.Size(844, 661)
      Me.TabPage2.TabIndex = 6
      Me.TabPage2.Text = "SSN/Account Selections"
      '
      'UcMFAccountFields1
      '
      Me.UcMFAccountFields1.CurrDataTable = Nothing
      Me.UcMFAccountFields1.Location = New System.Drawing.Point(58, 393)
      Me.UcMFAccountFields1.Name = "UcMFAccountFields1"
      Me.UcMFAccountFields1.Size = New System.Drawing.Size(597, 142)
      Me.UcMFAccountFields1.TabIndex = 297
      '
      'TeltanorLabel6
      '
      Me.TeltanorLabel6.AutoSize = True
      Me.TeltanorLabel6.BorderColor = System.Drawing.Color.Blue
      Me.TeltanorLabel6.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
      Me.TeltanorLabel6.BorderWidth = 1.3!
      Me.TeltanorLabel6.Location = New System.Drawing.Point(594, 7)
      Me.TeltanorLabel6.Name = "TeltanorLabel6"
      Me.TeltanorLabel6.OnFocusForeColor = System.Drawing.Color.Blue
      Me.TeltanorLabel6.Size = New System.Drawing.Size(72, 13)
      Me.TeltanorLabel6.TabIndex = 296
      Me.TeltanorLabel6.Text = "Employee List"
      Me.TeltanorLabel6.WillDrawBorder = True
      '
      'cmbEmployeeList
      '
      Me.cmbEmployeeList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
      Me.cmbEmployeeList.AssociateLabel = Nothing
      Me.cmbEmployeeList.AssociateLabelAutoSize = False
      Me.cmbEmployeeList.AssociateLabelHighlightOnFocus = False
      Me.cmbEmployeeList.AssociateLabelPadding = 0
      Me.cmbEmployeeList.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.[Default]
      Me.cmbEmployeeList.AssociateLabelText = Nothing
      Me.cmbEmployeeList.BackColor = System.Drawing.Color.White
      Me.cmbEmployeeList.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
      Me.cmbEmployeeList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
      Me.cmbEmployeeList.Editable = True
      Me.cmbEmployeeList.FormattingEnabled = True
      Me.cmbEmployeeList.GrowOnGotFocus = False
      Me.cmbEmployeeList.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
      Me.cmbEmployeeList.HasAssociateLabel = False
      Me.cmbEmployeeList.IsMasterFile = False
      Me.cmbEmployeeList.Location = New System.Drawing.Point(594, 23)
      Me.cmbEmployeeList.Name = "cmbEmployeeList"
      Me.cmbEmployeeList.Size = New System.Drawing.Size(244, 21)
      Me.cmbEmployeeList.TabIndex = 20
      '
      'TeltanorLabel5
      '
      Me.TeltanorLabel5.AutoSize = True
      Me.TeltanorLabel5.BorderColor = System.Drawing.Color.Blue
      Me.TeltanorLabel5.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
      Me.TeltanorLabel5.BorderWidth = 1.3!
      Me.TeltanorLabel5.Location = New System.Drawing.Point(5, 27)
      Me.TeltanorLabel5.Name = "TeltanorLabel5"
      Me.TeltanorLabel5.OnFocusForeColor = System.Drawing.Color.Blue
      Me.TeltanorLabel5.Size = New System.Drawing.Size(76, 13)
      Me.TeltanorLabel5.TabIndex = 295
      Me.TeltanorLabel5.Text = "SSN/EXTREF"
      Me.TeltanorLabel5.WillDrawBorder = True
      '
      'qtxtSSN20
      '
      Me.qtxtSSN20.AllowNegativeNumbers = False
      Me.qtxtSSN20.AssociateLabel = Nothing
      Me.qtxtSSN20.AssociateLabelAutoSize = False
      Me.qtxtSSN20.AssociateLabelHighlightOnFocus = False
      Me.qtxtSSN20.AssociateLabelPadding = 0
      Me.qtxtSSN20.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.[Default]
      Me.qtxtSSN20.AssociateLabelText = Nothing
      Me.qtxtSSN20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.qtxtSSN20.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.qtxtSSN20.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
      Me.qtxtSSN20.ChangeBackColorOnFocus = True
      Me.qtxtSSN20.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
      Me.qtxtSSN20.Editable = True
      Me.qtxtSSN20.EnforceLowerCase = False
      Me.qtxtSSN20.EnforceNormalCase = False
      Me.qtxtSSN20.EnforceUpperCase = False
      Me.qtxtSSN20.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.qtxtSSN20.HasAssociateLabel = False
      Me.qtxtSSN20.Location = New System.Drawing.Point(491, 104)
      Me.qtxtSSN20.MaxLength = 9
      Me.qtxtSSN20.MoneyPrecision = 2
      Me.qtxtSSN20.Name = "qtxtSSN20"
      Me.qtxtSSN20.Size = New System.Drawing.Size(94, 21)
      Me.qtxtSSN20.TabIndex = 19
      '
      'qtxtSSN19
      '
      Me.qtxtSSN19.AllowNegativeNumbers = False
      Me.qtxtSSN19.AssociateLabel = Nothing
      Me.qtxtSSN19.AssociateLabelAutoSize = False
      Me.qtxtSSN19.AssociateLabelHighlightOnFocus = False
      Me.qtxtSSN19.AssociateLabelPadding = 0
      Me.qtxtSSN19.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.[Default]
      Me.qtxtSSN19.AssociateLabelText = Nothing
      Me.qtxtSSN19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.qtxtSSN19.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.qtxtSSN19.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
      Me.qtxtSSN19.ChangeBackColorOnFocus = True
      Me.qtxtSSN19.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
      Me.qtxtSSN19.Editable = True
      Me.qtxtSSN19.EnforceLowerCase = False
      Me.qtxtSSN19.EnforceNormalCase = False
      Me.qtxtSSN19.EnforceUpperCase = False
      Me.qtxtSSN19.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.qtxtSSN19.HasAssociateLabel = False
      Me.qtxtSSN19.Location = New System.Drawing.Point(391, 104)
      Me.qtxtSSN19.MaxLength = 9
      Me.qtxtSSN19.MoneyPrecision = 2
      Me.qtxtSSN19.Name = "qtxtSSN19"
      Me.qtxtSSN19.Size = New System.Drawing.Size(94, 21)
      Me.qtxtSSN19.TabIndex = 18
      '
      'qtxtSSN18
      '
      Me.qtxtSSN18.AllowNegativeNumbers = False
      Me.qtxtSSN18.AssociateLabel = Nothing
      Me.qtxtSSN18.AssociateLabelAutoSize = False
      Me.qtxtSSN18.AssociateLabelHighlightOnFocus = False
      Me.qtxtSSN18.AssociateLabelPadding = 0
      Me.qtxtSSN18.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.[Default]
      Me.qtxtSSN18.AssociateLabelText = Nothing
      Me.qtxtSSN18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.qtxtSSN18.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.qtxtSSN18.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
      Me.qtxtSSN18.ChangeBackColorOnFocus = True
      Me.qtxtSSN18.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
      Me.qtxtSSN18.Editable = True
      Me.qtxtSSN18.EnforceLowerCase = False
      Me.qtxtSSN18.EnforceNormalCase = False
      Me.qtxtSSN18.EnforceUpperCase = False
      Me.qtxtSSN18.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.qtxtSSN18.HasAssociateLabel = False
      Me.qtxtSSN18.Location = New System.Drawing.Point(290, 104)
      Me.qtxtSSN18.MaxLength = 9
      Me.qtxtSSN18.MoneyPrecision = 2
      Me.qtxtSSN18.Name = "qtxtSSN18"
      Me.qtxtSSN18.Size = New System.Drawing.Size(94, 21)
      Me.qtxtSSN18.TabIndex = 17
      '
      'qtxtSSN17
      '
      Me.qtxtSSN17.AllowNegativeNumbers = False
      Me.qtxtSSN17.AssociateLabel = Nothing
      Me.qtxtSSN17.AssociateLabelAutoSize = False
      Me.qtxtSSN17.AssociateLabelHighlightOnFocus = False
      Me.qtxtSSN17.AssociateLabelPadding = 0
      Me.qtxtSSN17.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.[Default]
      Me.qtxtSSN17.AssociateLabelText = Nothing
      Me.qtxtSSN17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.qtxtSSN17.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
      Me.qtxtSSN17.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
      Me.qtxtSSN17.ChangeBackColorOnFocus = True
      Me.qtxtSSN17.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
      Me.qtxtSSN17.Editable = True
      Me.qtxtSSN17.EnforceLowerCase = False
      Me.qtxtSSN17.EnforceNormalCase = False
      Me.qtxtSSN17.EnforceUpperCase = False
      Me.qtxtSSN17.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.qtxtSSN17.HasAssociateLabel = False
      Me.qtxtSSN17.Location = New System.Drawing.Point(190, 104)
      Me.qtxtSSN17.MaxLength = 9
    End Sub

End Class
