Partial Class ucPAY833
    Inherits System.Windows.Forms.UserControl


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'qtxtPayLocation8
        '
        Me.qtxtPayLocation8.Name = "qtxtPayLocation8"
        Me.qtxtPayLocation8.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayLocation8.TabIndex = 70
        '
        'qtxtCtrlGrp1
        '
        Me.qtxtCtrlGrp1.AllowNegativeNumbers = False
        Me.qtxtCtrlGrp1.AssociateLabel = Nothing
        Me.qtxtCtrlGrp1.AssociateLabelAutoSize = False
        Me.qtxtCtrlGrp1.AssociateLabelHighlightOnFocus = False
        Me.qtxtCtrlGrp1.AssociateLabelPadding = 0
        Me.qtxtCtrlGrp1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCaptionlabelPosition_Left
        Me.qtxtCtrlGrp1.AssociateLabelText = Nothing
        Me.qtxtCtrlGrp1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCtrlGrp1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCtrlGrp1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCtrlGrp1.ChangeBackColorOnFocus = True
        Me.qtxtCtrlGrp1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTextSpec_All
        Me.qtxtCtrlGrp1.Editable = True
        Me.qtxtCtrlGrp1.EnforceLowerCase = False
        Me.qtxtCtrlGrp1.EnforceNormalCase = False
        Me.qtxtCtrlGrp1.EnforceUpperCase = False
        Me.qtxtCtrlGrp1.HasAssociateLabel = False
        Me.qtxtCtrlGrp1.Location = New System.Drawing.Point(152, 351)
        Me.qtxtCtrlGrp1.MaxLength = 2
        Me.qtxtCtrlGrp1.MoneyPrecision = 2
        Me.qtxtCtrlGrp1.Name = "qtxtCtrlGrp1"
        Me.qtxtCtrlGrp1.Size = New System.Drawing.Size(38, 20)
        Me.qtxtCtrlGrp1.TabIndex = 43
        '
        'qtxtCtrlGrp3
        '
        Me.qtxtCtrlGrp3.AcceptsReturn = True
        Me.qtxtCtrlGrp3.AllowNegativeNumbers = False
        Me.qtxtCtrlGrp3.AssociateLabel = Nothing
        Me.qtxtCtrlGrp3.AssociateLabelAutoSize = False
        Me.qtxtCtrlGrp3.AssociateLabelHighlightOnFocus = False
        Me.qtxtCtrlGrp3.AssociateLabelPadding = 0
        Me.qtxtCtrlGrp3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCaptionlabelPosition_Left
        Me.qtxtCtrlGrp3.AssociateLabelText = Nothing
        Me.qtxtCtrlGrp3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCtrlGrp3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCtrlGrp3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCtrlGrp3.ChangeBackColorOnFocus = True
        Me.qtxtCtrlGrp3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTextSpec_All
        Me.qtxtCtrlGrp3.Editable = True
        Me.qtxtCtrlGrp3.EnforceLowerCase = False
        Me.qtxtCtrlGrp3.EnforceNormalCase = False
        Me.qtxtCtrlGrp3.EnforceUpperCase = False
        Me.qtxtCtrlGrp3.HasAssociateLabel = False
        Me.qtxtCtrlGrp3.Location = New System.Drawing.Point(240, 351)
        Me.qtxtCtrlGrp3.MaxLength = 2
        Me.qtxtCtrlGrp3.MoneyPrecision = 2
        Me.qtxtCtrlGrp3.Name = "qtxtCtrlGrp3"
        Me.qtxtCtrlGrp3.Size = New System.Drawing.Size(38, 20)
        Me.qtxtCtrlGrp3.TabIndex = 45
        '
        'qbttnControlGroup
        '
        Me.qbttnControlGroup.Location = New System.Drawing.Point(37, 346)
        Me.qbttnControlGroup.Name = "qbttnControlGroup"
        Me.qbttnControlGroup.Size = New System.Drawing.Size(26, 26)
        Me.qbttnControlGroup.TabIndex = 240
        Me.qbttnControlGroup.TabStop = False
        Me.qbttnControlGroup.UseVisualStyleBackColor = True
        '
        'qtxtCtrlGrp2
        '
        Me.qtxtCtrlGrp2.AllowNegativeNumbers = False
        Me.qtxtCtrlGrp2.AssociateLabel = Nothing
        Me.qtxtCtrlGrp2.AssociateLabelAutoSize = False
        Me.qtxtCtrlGrp2.AssociateLabelHighlightOnFocus = False
        Me.qtxtCtrlGrp2.AssociateLabelPadding = 0
        Me.qtxtCtrlGrp2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCaptionlabelPosition_Left
        Me.qtxtCtrlGrp2.AssociateLabelText = Nothing
        Me.qtxtCtrlGrp2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCtrlGrp2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCtrlGrp2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCtrlGrp2.ChangeBackColorOnFocus = True
        Me.qtxtCtrlGrp2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTextSpec_All
        Me.qtxtCtrlGrp2.Editable = True
        Me.qtxtCtrlGrp2.EnforceLowerCase = False
        Me.qtxtCtrlGrp2.EnforceNormalCase = False
        Me.qtxtCtrlGrp2.EnforceUpperCase = False
        Me.qtxtCtrlGrp2.HasAssociateLabel = False
        Me.qtxtCtrlGrp2.Location = New System.Drawing.Point(196, 351)
        Me.qtxtCtrlGrp2.MaxLength = 2
        Me.qtxtCtrlGrp2.MoneyPrecision = 2
        Me.qtxtCtrlGrp2.Name = "qtxtCtrlGrp2"
        Me.qtxtCtrlGrp2.Size = New System.Drawing.Size(38, 20)
        Me.qtxtCtrlGrp2.TabIndex = 44
        '
        'qtxtPayCode10
        '
        Me.qtxtPayCode10.AllowNegativeNumbers = False
        Me.qtxtPayCode10.AssociateLabel = Nothing
        Me.qtxtPayCode10.AssociateLabelAutoSize = False
        Me.qtxtPayCode10.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode10.AssociateLabelPadding = 0
        Me.qtxtPayCode10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCaptionlabelPosition_Left
        Me.qtxtPayCode10.AssociateLabelText = Nothing
        Me.qtxtPayCode10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayCode10.ChangeBackColorOnFocus = True
        Me.qtxtPayCode10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTextSpec_All
        Me.qtxtPayCode10.Editable = True
        Me.qtxtPayCode10.EnforceLowerCase = False
        Me.qtxtPayCode10.EnforceNormalCase = False
        Me.qtxtPayCode10.EnforceUpperCase = False
        Me.qtxtPayCode10.HasAssociateLabel = False
        Me.qtxtPayCode10.Location = New System.Drawing.Point(476, 319)
        Me.qtxtPayCode10.MaxLength = 2
        Me.qtxtPayCode10.MoneyPrecision = 2
        Me.qtxtPayCode10.Name = "qtxtPayCode10"
        Me.qtxtPayCode10.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPayCode10.TabIndex = 42
        '
        'qtxtPayCode9
        '
        Me.qtxtPayCode9.AllowNegativeNumbers = False
        Me.qtxtPayCode9.AssociateLabel = Nothing
        Me.qtxtPayCode9.AssociateLabelAutoSize = False
        Me.qtxtPayCode9.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode9.AssociateLabelPadding = 0
        Me.qtxtPayCode9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCaptionlabelPosition_Left
        Me.qtxtPayCode9.AssociateLabelText = Nothing
        Me.qtxtPayCode9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayCode9.ChangeBackColorOnFocus = True
        Me.qtxtPayCode9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTextSpec_All
        Me.qtxtPayCode9.Editable = True
        Me.qtxtPayCode9.EnforceLowerCase = False
        Me.qtxtPayCode9.EnforceNormalCase = False
        Me.qtxtPayCode9.EnforceUpperCase = False
        Me.qtxtPayCode9.HasAssociateLabel = False
        Me.qtxtPayCode9.Location = New System.Drawing.Point(440, 319)
        Me.qtxtPayCode9.MaxLength = 2
        Me.qtxtPayCode9.MoneyPrecision = 2
        Me.qtxtPayCode9.Name = "qtxtPayCode9"
        Me.qtxtPayCode9.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPayCode9.TabIndex = 41
        '
        'qtxtPayCode8
        '
        Me.qtxtPayCode8.AcceptsReturn = True
        Me.qtxtPayCode8.AllowNegativeNumbers = False
        Me.qtxtPayCode8.AssociateLabel = Nothing
        Me.qtxtPayCode8.AssociateLabelAutoSize = False
        Me.qtxtPayCode8.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode8.AssociateLabelPadding = 0
        Me.qtxtPayCode8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCaptionlabelPosition_Left
        Me.qtxtPayCode8.AssociateLabelText = Nothing
        Me.qtxtPayCode8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayCode8.ChangeBackColorOnFocus = True
        Me.qtxtPayCode8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTextSpec_All
        Me.qtxtPayCode8.Editable = True
        Me.qtxtPayCode8.EnforceLowerCase = False
        Me.qtxtPayCode8.EnforceNormalCase = False
        Me.qtxtPayCode8.EnforceUpperCase = False
        Me.qtxtPayCode8.HasAssociateLabel = False
        Me.qtxtPayCode8.Location = New System.Drawing.Point(404, 319)
        Me.qtxtPayCode8.MaxLength = 2
        Me.qtxtPayCode8.MoneyPrecision = 2
        Me.qtxtPayCode8.Name = "qtxtPayCode8"
        Me.qtxtPayCode8.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPayCode8.TabIndex = 40
        '
        'qtxtPayLocation9
        '
        Me.qtxtPayLocation9.AllowNegativeNumbers = False
        Me.qtxtPayLocation9.AssociateLabel = Nothing
        Me.qtxtPayLocation9.AssociateLabelAutoSize = False
        Me.qtxtPayLocation9.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayLocation9.AssociateLabelPadding = 0
        Me.qtxtPayLocation9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCaptionlabelPosition_Left
        Me.qtxtPayLocation9.AssociateLabelText = Nothing
        Me.qtxtPayLocation9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayLocation9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayLocation9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayLocation9.ChangeBackColorOnFocus = True
        Me.qtxtPayLocation9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTextSpec_All
        Me.qtxtPayLocation9.Editable = True
        Me.qtxtPayLocation9.EnforceLowerCase = False
        Me.qtxtPayLocation9.EnforceNormalCase = False
        Me.qtxtPayLocation9.EnforceUpperCase = False
        Me.qtxtPayLocation9.HasAssociateLabel = False
        Me.qtxtPayLocation9.Location = New System.Drawing.Point(504, 414)
        Me.qtxtPayLocation9.MaxLength = 4
        Me.qtxtPayLocation9.MoneyPrecision = 2
        Me.qtxtPayLocation9.Name = "qtxtPayLocation9"
        Me.qtxtPayLocation9.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayLocation9.TabIndex = 71
        '
        'qtxtPayCode7
        '
        Me.qtxtPayCode7.AllowNegativeNumbers = False
        Me.qtxtPayCode7.AssociateLabel = Nothing
        Me.qtxtPayCode7.AssociateLabelAutoSize = False
        Me.qtxtPayCode7.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode7.AssociateLabelPadding = 0
        Me.qtxtPayCode7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCaptionlabelPosition_Left
        Me.qtxtPayCode7.AssociateLabelText = Nothing
        Me.qtxtPayCode7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayCode7.ChangeBackColorOnFocus = True
        Me.qtxtPayCode7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTextSpec_All
        Me.qtxtPayCode7.Editable = True
        Me.qtxtPayCode7.EnforceLowerCase = False
        Me.qtxtPayCode7.EnforceNormalCase = False
        Me.qtxtPayCode7.EnforceUpperCase = False
        Me.qtxtPayCode7.HasAssociateLabel = False
        Me.qtxtPayCode7.Location = New System.Drawing.Point(368, 319)
        Me.qtxtPayCode7.MaxLength = 2
        Me.qtxtPayCode7.MoneyPrecision = 2
        Me.qtxtPayCode7.Name = "qtxtPayCode7"
        Me.qtxtPayCode7.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPayCode7.TabIndex = 39
        '
        'qtxtPayCode6
        '
        Me.qtxtPayCode6.AllowNegativeNumbers = False
        Me.qtxtPayCode6.AssociateLabel = Nothing
        Me.qtxtPayCode6.AssociateLabelAutoSize = False
        Me.qtxtPayCode6.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode6.AssociateLabelPadding = 0
        Me.qtxtPayCode6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCaptionlabelPosition_Left
        Me.qtxtPayCode6.AssociateLabelText = Nothing
        Me.qtxtPayCode6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayCode6.ChangeBackColorOnFocus = True
        Me.qtxtPayCode6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTextSpec_All
        Me.qtxtPayCode6.Editable = True
        Me.qtxtPayCode6.EnforceLowerCase = False
        Me.qtxtPayCode6.EnforceNormalCase = False
        Me.qtxtPayCode6.EnforceUpperCase = False
        Me.qtxtPayCode6.HasAssociateLabel = False
        Me.qtxtPayCode6.Location = New System.Drawing.Point(332, 319)
        Me.qtxtPayCode6.MaxLength = 2
        Me.qtxtPayCode6.MoneyPrecision = 2
        Me.qtxtPayCode6.Name = "qtxtPayCode6"
        Me.qtxtPayCode6.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPayCode6.TabIndex = 38
        '
        'qtxtPayLocation10
        '
        Me.qtxtPayLocation10.AllowNegativeNumbers = False
        Me.qtxtPayLocation10.AssociateLabel = Nothing
        Me.qtxtPayLocation10.AssociateLabelAutoSize = False
        Me.qtxtPayLocation10.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayLocation10.AssociateLabelPadding = 0
        Me.qtxtPayLocation10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCaptionlabelPosition_Left
        Me.qtxtPayLocation10.AssociateLabelText = Nothing
        Me.qtxtPayLocation10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayLocation10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayLocation10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayLocation10.ChangeBackColorOnFocus = True
        Me.qtxtPayLocation10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTextSpec_All
        Me.qtxtPayLocation10.Editable = True
        Me.qtxtPayLocation10.EnforceLowerCase = False
        Me.qtxtPayLocation10.EnforceNormalCase = False
        Me.qtxtPayLocation10.EnforceUpperCase = False
        Me.qtxtPayLocation10.HasAssociateLabel = False
        Me.qtxtPayLocation10.Location = New System.Drawing.Point(548, 414)
        Me.qtxtPayLocation10.MaxLength = 4
        Me.qtxtPayLocation10.MoneyPrecision = 2
        Me.qtxtPayLocation10.Name = "qtxtPayLocation10"
        Me.qtxtPayLocation10.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayLocation10.TabIndex = 72
        '
        'qtxtLG10
        '
        Me.qtxtLG10.AllowNegativeNumbers = False
        Me.qtxtLG10.AssociateLabel = Nothing
        Me.qtxtLG10.AssociateLabelAutoSize = False
        Me.qtxtLG10.AssociateLabelHighlightOnFocus = False
        Me.qtxtLG10.AssociateLabelPadding = 0
        Me.qtxtLG10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCaptionlabelPosition_Left
        Me.qtxtLG10.AssociateLabelText = Nothing
        Me.qtxtLG10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLG10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLG10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLG10.ChangeBackColorOnFocus = True
        Me.qtxtLG10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTextSpec_All
        Me.qtxtLG10.Editable = True
        Me.qtxtLG10.EnforceLowerCase = False
        Me.qtxtLG10.EnforceNormalCase = False
        Me.qtxtLG10.EnforceUpperCase = False
        Me.qtxtLG10.HasAssociateLabel = False
        Me.qtxtLG10.Location = New System.Drawing.Point(476, 285)
        Me.qtxtLG10.MaxLength = 2
        Me.qtxtLG10.MoneyPrecision = 2
        Me.qtxtLG10.Name = "qtxtLG10"
        Me.qtxtLG10.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLG10.TabIndex = 32
        '
        'qtxtLG9
        '
        Me.qtxtLG9.AllowNegativeNumbers = False
        Me.qtxtLG9.AssociateLabel = Nothing
        Me.qtxtLG9.AssociateLabelAutoSize = False
        Me.qtxtLG9.AssociateLabelHighlightOnFocus = False
        Me.qtxtLG9.AssociateLabelPadding = 0
        Me.qtxtLG9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCaptionlabelPosition_Left
        Me.qtxtLG9.AssociateLabelText = Nothing
        Me.qtxtLG9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLG9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLG9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLG9.ChangeBackColorOnFocus = True
        Me.qtxtLG9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTextSpec_All
        Me.qtxtLG9.Editable = True
        Me.qtxtLG9.EnforceLowerCase = False
        Me.qtxtLG9.EnforceNormalCase = False
        Me.qtxtLG9.EnforceUpperCase = False
        Me.qtxtLG9.HasAssociateLabel = False
        Me.qtxtLG9.Location = New System.Drawing.Point(440, 285)
        Me.qtxtLG9.MaxLength = 2
        Me.qtxtLG9.MoneyPrecision = 2
        Me.qtxtLG9.Name = "qtxtLG9"
        Me.qtxtLG9.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLG9.TabIndex = 31
        '
        'qtxtLG8
        '
        Me.qtxtLG8.AcceptsReturn = True
        Me.qtxtLG8.AllowNegativeNumbers = False
        Me.qtxtLG8.AssociateLabel = Nothing
        Me.qtxtLG8.AssociateLabelAutoSize = False
        Me.qtxtLG8.AssociateLabelHighlightOnFocus = False
        Me.qtxtLG8.AssociateLabelPadding = 0
        Me.qtxtLG8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCaptionlabelPosition_Left
        Me.qtxtLG8.AssociateLabelText = Nothing
        Me.qtxtLG8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLG8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLG8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLG8.ChangeBackColorOnFocus = True
        Me.qtxtLG8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTextSpec_All
        Me.qtxtLG8.Editable = True
        Me.qtxtLG8.EnforceLowerCase = False
        Me.qtxtLG8.EnforceNormalCase = False
        Me.qtxtLG8.EnforceUpperCase = False
        Me.qtxtLG8.HasAssociateLabel = False
        Me.qtxtLG8.Location = New System.Drawing.Point(404, 285)
        Me.qtxtLG8.MaxLength = 2
        Me.qtxtLG8.MoneyPrecision = 2
        Me.qtxtLG8.Name = "qtxtLG8"
        Me.qtxtLG8.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLG8.TabIndex = 30
        '
        'qtxtLG7
        '
        Me.qtxtLG7.AllowNegativeNumbers = False
        Me.qtxtLG7.AssociateLabel = Nothing
        Me.qtxtLG7.AssociateLabelAutoSize = False
        Me.qtxtLG7.AssociateLabelHighlightOnFocus = False
        Me.qtxtLG7.AssociateLabelPadding = 0
        Me.qtxtLG7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCaptionlabelPosition_Left
        Me.qtxtLG7.AssociateLabelText = Nothing
        Me.qtxtLG7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLG7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLG7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLG7.ChangeBackColorOnFocus = True
        Me.qtxtLG7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTextSpec_All
        Me.qtxtLG7.Editable = True
        Me.qtxtLG7.EnforceLowerCase = False
        Me.qtxtLG7.EnforceNormalCase = False
        Me.qtxtLG7.EnforceUpperCase = False
        Me.qtxtLG7.HasAssociateLabel = False
        Me.qtxtLG7.Location = New System.Drawing.Point(368, 285)
        Me.qtxtLG7.MaxLength = 2
        Me.qtxtLG7.MoneyPrecision = 2
        Me.qtxtLG7.Name = "qtxtLG7"
        Me.qtxtLG7.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLG7.TabIndex = 29
        '
        'qtxtLG6
        '
        Me.qtxtLG6.AllowNegativeNumbers = False
        Me.qtxtLG6.AssociateLabel = Nothing
        Me.qtxtLG6.AssociateLabelAutoSize = False
        Me.qtxtLG6.AssociateLabelHighlightOnFocus = False
        Me.qtxtLG6.AssociateLabelPadding = 0
        Me.qtxtLG6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCaptionlabelPosition_Left
        Me.qtxtLG6.AssociateLabelText = Nothing
        Me.qtxtLG6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLG6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLG6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLG6.ChangeBackColorOnFocus = True
        Me.qtxtLG6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTextSpec_All
        Me.qtxtLG6.Editable = True
        Me.qtxtLG6.EnforceLowerCase = False
        Me.qtxtLG6.EnforceNormalCase = False
        Me.qtxtLG6.EnforceUpperCase = False
        Me.qtxtLG6.HasAssociateLabel = False
        Me.qtxtLG6.Location = New System.Drawing.Point(332, 285)
        Me.qtxtLG6.MaxLength = 2
        Me.qtxtLG6.MoneyPrecision = 2
        Me.qtxtLG6.Name = "qtxtLG6"
        Me.qtxtLG6.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLG6.TabIndex = 28
        '
        'qtxtLG5
        '
        Me.qtxtLG5.AllowNegativeNumbers = False
        Me.qtxtLG5.AssociateLabel = Nothing
        Me.qtxtLG5.AssociateLabelAutoSize = False
        Me.qtxtLG5.AssociateLabelHighlightOnFocus = False
        Me.qtxtLG5.AssociateLabelPadding = 0
        Me.qtxtLG5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCaptionlabelPosition_Left
        Me.qtxtLG5.AssociateLabelText = Nothing
        Me.qtxtLG5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLG5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLG5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLG5.ChangeBackColorOnFocus = True
        Me.qtxtLG5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTextSpec_All
        Me.qtxtLG5.Editable = True
        Me.qtxtLG5.EnforceLowerCase = False
        Me.qtxtLG5.EnforceNormalCase = False
        Me.qtxtLG5.EnforceUpperCase = False
        Me.qtxtLG5.HasAssociateLabel = False
        Me.qtxtLG5.Location = New System.Drawing.Point(296, 285)
        Me.qtxtLG5.MaxLength = 2
        Me.qtxtLG5.MoneyPrecision = 2
        Me.qtxtLG5.Name = "qtxtLG5"
        Me.qtxtLG5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLG5.TabIndex = 27
        '
        'qtxtLG4
        '
        Me.qtxtLG4.AllowNegativeNumbers = False
        Me.qtxtLG4.AssociateLabel = Nothing
        Me.qtxtLG4.AssociateLabelAutoSize = False
        Me.qtxtLG4.AssociateLabelHighlightOnFocus = False
        Me.qtxtLG4.AssociateLabelPadding = 0
        Me.qtxtLG4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCaptionlabelPosition_Left
        Me.qtxtLG4.AssociateLabelText = Nothing
        Me.qtxtLG4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLG4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLG4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLG4.ChangeBackColorOnFocus = True
        Me.qtxtLG4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTextSpec_All
        Me.qtxtLG4.Editable = True
        Me.qtxtLG4.EnforceLowerCase = False
        Me.qtxtLG4.EnforceNormalCase = False
        Me.qtxtLG4.EnforceUpperCase = False
        Me.qtxtLG4.HasAssociateLabel = False
        Me.qtxtLG4.Location = New System.Drawing.Point(260, 285)
        Me.qtxtLG4.MaxLength = 2
        Me.qtxtLG4.MoneyPrecision = 2
        Me.qtxtLG4.Name = "qtxtLG4"
        Me.qtxtLG4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLG4.TabIndex = 26
        '
        'qtxtLG3
        '
        Me.qtxtLG3.AcceptsReturn = True
        Me.qtxtLG3.AllowNegativeNumbers = False
        Me.qtxtLG3.AssociateLabel = Nothing
        Me.qtxtLG3.AssociateLabelAutoSize = False
        Me.qtxtLG3.AssociateLabelHighlightOnFocus = False
        Me.qtxtLG3.AssociateLabelPadding = 0
        Me.qtxtLG3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCaptionlabelPosition_Left
        Me.qtxtLG3.AssociateLabelText = Nothing
        Me.qtxtLG3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLG3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLG3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLG3.ChangeBackColorOnFocus = True
        Me.qtxtLG3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTextSpec_All
        Me.qtxtLG3.Editable = True
        Me.qtxtLG3.EnforceLowerCase = False
        Me.qtxtLG3.EnforceNormalCase = False
        Me.qtxtLG3.EnforceUpperCase = False
        Me.qtxtLG3.HasAssociateLabel = False
        Me.qtxtLG3.Location = New System.Drawing.Point(224, 285)
        Me.qtxtLG3.MaxLength = 2
        Me.qtxtLG3.MoneyPrecision = 2
        Me.qtxtLG3.Name = "qtxtLG3"
        Me.qtxtLG3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLG3.TabIndex = 25
        '
        'qtxtLG2
        '
        Me.qtxtLG2.AllowNegativeNumbers = False
        Me.qtxtLG2.AssociateLabel = Nothing
        Me.qtxtLG2.AssociateLabelAutoSize = False
        Me.qtxtLG2.AssociateLabelHighlightOnFocus = False
        Me.qtxtLG2.AssociateLabelPadding = 0
        Me.qtxtLG2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCaptionlabelPosition_Left
        Me.qtxtLG2.AssociateLabelText = Nothing
        Me.qtxtLG2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLG2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLG2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLG2.ChangeBackColorOnFocus = True
        Me.qtxtLG2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTextSpec_All
        Me.qtxtLG2.Editable = True
        Me.qtxtLG2.EnforceLowerCase = False
        Me.qtxtLG2.EnforceNormalCase = False
        Me.qtxtLG2.EnforceUpperCase = False
        Me.qtxtLG2.HasAssociateLabel = False
        Me.qtxtLG2.Location = New System.Drawing.Point(188, 285)
        Me.qtxtLG2.MaxLength = 2
        Me.qtxtLG2.MoneyPrecision = 2
        Me.qtxtLG2.Name = "qtxtLG2"
        Me.qtxtLG2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLG2.TabIndex = 24
        '
        'qtxtLG1
        '
        Me.qtxtLG1.AllowNegativeNumbers = False
        Me.qtxtLG1.AssociateLabel = Nothing
        Me.qtxtLG1.AssociateLabelAutoSize = False
        Me.qtxtLG1.AssociateLabelHighlightOnFocus = False
        Me.qtxtLG1.AssociateLabelPadding = 0
        Me.qtxtLG1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCaptionlabelPosition_Left
        Me.qtxtLG1.AssociateLabelText = Nothing
        Me.qtxtLG1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLG1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLG1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLG1.ChangeBackColorOnFocus = True
        Me.qtxtLG1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTextSpec_All
        Me.qtxtLG1.Editable = True
        Me.qtxtLG1.EnforceLowerCase = False
        Me.qtxtLG1.EnforceNormalCase = False
        Me.qtxtLG1.EnforceUpperCase = False
        Me.qtxtLG1.HasAssociateLabel = False
        Me.qtxtLG1.Location = New System.Drawing.Point(152, 285)
        Me.qtxtLG1.MaxLength = 2
        Me.qtxtLG1.MoneyPrecision = 2
        Me.qtxtLG1.Name = "qtxtLG1"
        Me.qtxtLG1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLG1.TabIndex = 23
        '
        'qbttnLG
        '
        Me.qbttnLG.Location = New System.Drawing.Point(37, 282)
        Me.qbttnLG.Name = "qbttnLG"
        Me.qbttnLG.Size = New System.Drawing.Size(26, 26)
        Me.qbttnLG.TabIndex = 223
        Me.qbttnLG.UseVisualStyleBackColor = True
        '
        'TeltanorLabel45
        '
        Me.TeltanorLabel45.AutoSize = True
        Me.TeltanorLabel45.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel45.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel45.BorderWidth = 1.3!
        Me.TeltanorLabel45.Location = New System.Drawing.Point(76, 289)
        Me.TeltanorLabel45.Name = "TeltanorLabel45"
        Me.TeltanorLabel45.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel45.Size = New System.Drawing.Size(69, 13)
        Me.TeltanorLabel45.TabIndex = 222
        Me.TeltanorLabel45.Text = "Leave Group"
        Me.TeltanorLabel45.WillDrawBorder = True
        '
        'qtxtBU10
        '
        Me.qtxtBU10.AllowNegativeNumbers = False
        Me.qtxtBU10.AssociateLabel = Nothing
        Me.qtxtBU10.AssociateLabelAutoSize = False
        Me.qtxtBU10.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU10.AssociateLabelPadding = 0
        Me.qtxtBU10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCaptionlabelPosition_Left
        Me.qtxtBU10.AssociateLabelText = Nothing
        Me.qtxtBU10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU10.ChangeBackColorOnFocus = True
        Me.qtxtBU10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTextSpec_All
        Me.qtxtBU10.Editable = True
        Me.qtxtBU10.EnforceLowerCase = False
        Me.qtxtBU10.EnforceNormalCase = False
        Me.qtxtBU10.EnforceUpperCase = False
        Me.qtxtBU10.HasAssociateLabel = False
        Me.qtxtBU10.Location = New System.Drawing.Point(476, 253)
        Me.qtxtBU10.MaxLength = 2
        Me.qtxtBU10.MoneyPrecision = 2
        Me.qtxtBU10.Name = "qtxtBU10"
        Me.qtxtBU10.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU10.TabIndex = 22
        '
        'qtxtBU9
        '
        Me.qtxtBU9.AllowNegativeNumbers = False
        Me.qtxtBU9.AssociateLabel = Nothing
        Me.qtxtBU9.AssociateLabelAutoSize = False
        Me.qtxtBU9.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU9.AssociateLabelPadding = 0
        Me.qtxtBU9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCaptionlabelPosition_Left
        Me.qtxtBU9.AssociateLabelText = Nothing
        Me.qtxtBU9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU9.ChangeBackColorOnFocus = True
        Me.qtxtBU9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTextSpec_All
        Me.qtxtBU9.Editable = True
        Me.qtxtBU9.EnforceLowerCase = False
        Me.qtxtBU9.EnforceNormalCase = False
        Me.qtxtBU9.EnforceUpperCase = False
        Me.qtxtBU9.HasAssociateLabel = False
        Me.qtxtBU9.Location = New System.Drawing.Point(440, 253)
        Me.qtxtBU9.MaxLength = 2
        Me.qtxtBU9.MoneyPrecision = 2
        Me.qtxtBU9.Name = "qtxtBU9"
        Me.qtxtBU9.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU9.TabIndex = 21
        '
        'qtxtBU8
        '
        Me.qtxtBU8.AcceptsReturn = True
        Me.qtxtBU8.AllowNegativeNumbers = False
        Me.qtxtBU8.AssociateLabel = Nothing
        Me.qtxtBU8.AssociateLabelAutoSize = False
        Me.qtxtBU8.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU8.AssociateLabelPadding = 0
        Me.qtxtBU8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCaptionlabelPosition_Left
        Me.qtxtBU8.AssociateLabelText = Nothing
        Me.qtxtBU8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU8.ChangeBackColorOnFocus = True
        Me.qtxtBU8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTextSpec_All
        Me.qtxtBU8.Editable = True
        Me.qtxtBU8.EnforceLowerCase = False
        Me.qtxtBU8.EnforceNormalCase = False
        Me.qtxtBU8.EnforceUpperCase = False
        Me.qtxtBU8.HasAssociateLabel = False
        Me.qtxtBU8.Location = New System.Drawing.Point(404, 253)
        Me.qtxtBU8.MaxLength = 2
        Me.qtxtBU8.MoneyPrecision = 2
        Me.qtxtBU8.Name = "qtxtBU8"
        Me.qtxtBU8.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU8.TabIndex = 20
        '
        'qtxtBU7
        '
        Me.qtxtBU7.AllowNegativeNumbers = False
        Me.qtxtBU7.AssociateLabel = Nothing
        Me.qtxtBU7.AssociateLabelAutoSize = False
        Me.qtxtBU7.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU7.AssociateLabelPadding = 0
        Me.qtxtBU7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCaptionlabelPosition_Left
        Me.qtxtBU7.AssociateLabelText = Nothing
        Me.qtxtBU7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU7.ChangeBackColorOnFocus = True
        Me.qtxtBU7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTextSpec_All
        Me.qtxtBU7.Editable = True
        Me.qtxtBU7.EnforceLowerCase = False
        Me.qtxtBU7.EnforceNormalCase = False
        Me.qtxtBU7.EnforceUpperCase = False
        Me.qtxtBU7.HasAssociateLabel = False
        Me.qtxtBU7.Location = New System.Drawing.Point(368, 253)
        Me.qtxtBU7.MaxLength = 2
        Me.qtxtBU7.MoneyPrecision = 2
        Me.qtxtBU7.Name = "qtxtBU7"
        Me.qtxtBU7.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU7.TabIndex = 19
        '
        'qtxtBU6
        '
        Me.qtxtBU6.AllowNegativeNumbers = False
        Me.qtxtBU6.AssociateLabel = Nothing
        Me.qtxtBU6.AssociateLabelAutoSize = False
        Me.qtxtBU6.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU6.AssociateLabelPadding = 0
        Me.qtxtBU6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCaptionlabelPosition_Left
        Me.qtxtBU6.AssociateLabelText = Nothing
        Me.qtxtBU6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU6.ChangeBackColorOnFocus = True
        Me.qtxtBU6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTextSpec_All
        Me.qtxtBU6.Editable = True
        Me.qtxtBU6.EnforceLowerCase = False
        Me.qtxtBU6.EnforceNormalCase = False
        Me.qtxtBU6.EnforceUpperCase = False
        Me.qtxtBU6.HasAssociateLabel = False
        Me.qtxtBU6.Location = New System.Drawing.Point(332, 253)
        Me.qtxtBU6.MaxLength = 2
        Me.qtxtBU6.MoneyPrecision = 2
        Me.qtxtBU6.Name = "qtxtBU6"
        Me.qtxtBU6.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU6.TabIndex = 18
        '
        'qtxtBU5
        '
        Me.qtxtBU5.AllowNegativeNumbers = False
        Me.qtxtBU5.AssociateLabel = Nothing
        Me.qtxtBU5.AssociateLabelAutoSize = False
        Me.qtxtBU5.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU5.AssociateLabelPadding = 0
        Me.qtxtBU5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCaptionlabelPosition_Left
        Me.qtxtBU5.AssociateLabelText = Nothing
        Me.qtxtBU5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU5.ChangeBackColorOnFocus = True
        Me.qtxtBU5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTextSpec_All
        Me.qtxtBU5.Editable = True
        Me.qtxtBU5.EnforceLowerCase = False
        Me.qtxtBU5.EnforceNormalCase = False
        Me.qtxtBU5.EnforceUpperCase = False
        Me.qtxtBU5.HasAssociateLabel = False
        Me.qtxtBU5.Location = New System.Drawing.Point(296, 253)
        Me.qtxtBU5.MaxLength = 2
        Me.qtxtBU5.MoneyPrecision = 2
        Me.qtxtBU5.Name = "qtxtBU5"
        Me.qtxtBU5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU5.TabIndex = 17
        '
        'qtxtBU4
        '
        Me.qtxtBU4.AllowNegativeNumbers = False
        Me.qtxtBU4.AssociateLabel = Nothing
        Me.qtxtBU4.AssociateLabelAutoSize = False
        Me.qtxtBU4.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU4.AssociateLabelPadding = 0
        Me.qtxtBU4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCaptionlabelPosition_Left
        Me.qtxtBU4.AssociateLabelText = Nothing
        Me.qtxtBU4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU4.ChangeBackColorOnFocus = True
        Me.qtxtBU4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTextSpec_All
        Me.qtxtBU4.Editable = True
        Me.qtxtBU4.EnforceLowerCase = False
        Me.qtxtBU4.EnforceNormalCase = False
        Me.qtxtBU4.EnforceUpperCase = False
        Me.qtxtBU4.HasAssociateLabel = False
        Me.qtxtBU4.Location = New System.Drawing.Point(260, 253)
        Me.qtxtBU4.MaxLength = 2
        Me.qtxtBU4.MoneyPrecision = 2
        Me.qtxtBU4.Name = "qtxtBU4"
        Me.qtxtBU4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU4.TabIndex = 16
        '
        'qtxtBU3
        '
        Me.qtxtBU3.AcceptsReturn = True
        Me.qtxtBU3.AllowNegativeNumbers = False
        Me.qtxtBU3.AssociateLabel = Nothing
        Me.qtxtBU3.AssociateLabelAutoSize = False
        Me.qtxtBU3.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU3.AssociateLabelPadding = 0
        Me.qtxtBU3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCaptionlabelPosition_Left
        Me.qtxtBU3.AssociateLabelText = Nothing
        Me.qtxtBU3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU3.ChangeBackColorOnFocus = True
        Me.qtxtBU3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTextSpec_All
        Me.qtxtBU3.Editable = True
        Me.qtxtBU3.EnforceLowerCase = False
        Me.qtxtBU3.EnforceNormalCase = False
        Me.qtxtBU3.EnforceUpperCase = False
        Me.qtxtBU3.HasAssociateLabel = False
        Me.qtxtBU3.Location = New System.Drawing.Point(224, 253)
        Me.qtxtBU3.MaxLength = 2
        Me.qtxtBU3.MoneyPrecision = 2
        Me.qtxtBU3.Name = "qtxtBU3"
        Me.qtxtBU3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU3.TabIndex = 15
        '
        'qtxtBU2
        '
        Me.qtxtBU2.AllowNegativeNumbers = False
        Me.qtxtBU2.AssociateLabel = Nothing
        Me.qtxtBU2.AssociateLabelAutoSize = False
        Me.qtxtBU2.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU2.AssociateLabelPadding = 0
        Me.qtxtBU2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCaptionlabelPosition_Left
        Me.qtxtBU2.AssociateLabelText = Nothing
        Me.qtxtBU2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU2.ChangeBackColorOnFocus = True
        Me.qtxtBU2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTextSpec_All
        Me.qtxtBU2.Editable = True
        Me.qtxtBU2.EnforceLowerCase = False
        Me.qtxtBU2.EnforceNormalCase = False
        Me.qtxtBU2.EnforceUpperCase = False
        Me.qtxtBU2.HasAssociateLabel = False
        Me.qtxtBU2.Location = New System.Drawing.Point(188, 253)
        Me.qtxtBU2.MaxLength = 2
        Me.qtxtBU2.MoneyPrecision = 2
        Me.qtxtBU2.Name = "qtxtBU2"
        Me.qtxtBU2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU2.TabIndex = 14
        '
        'qtxtBU1
        '
        Me.qtxtBU1.AllowNegativeNumbers = False
        Me.qtxtBU1.AssociateLabel = Nothing
        Me.qtxtBU1.AssociateLabelAutoSize = False
        Me.qtxtBU1.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU1.AssociateLabelPadding = 0
        Me.qtxtBU1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCaptionlabelPosition_Left
        Me.qtxtBU1.AssociateLabelText = Nothing
        Me.qtxtBU1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU1.ChangeBackColorOnFocus = True
        Me.qtxtBU1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTextSpec_All
        Me.qtxtBU1.Editable = True
        Me.qtxtBU1.EnforceLowerCase = False
        Me.qtxtBU1.EnforceNormalCase = False
        Me.qtxtBU1.EnforceUpperCase = False
        Me.qtxtBU1.HasAssociateLabel = False
        Me.qtxtBU1.Location = New System.Drawing.Point(152, 253)
        Me.qtxtBU1.MaxLength = 2
        Me.qtxtBU1.MoneyPrecision = 2
        Me.qtxtBU1.Name = "qtxtBU1"
        Me.qtxtBU1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU1.TabIndex = 13
        '
        'qbttnBU
        '
        Me.qbttnBU.Location = New System.Drawing.Point(37, 250)
        Me.qbttnBU.Name = "qbttnBU"
        Me.qbttnBU.Size = New System.Drawing.Size(26, 26)
        Me.qbttnBU.TabIndex = 211
        Me.qbttnBU.UseVisualStyleBackColor = True
        '
        'TeltanorLabel44
        '
        Me.TeltanorLabel44.AutoSize = True
        Me.TeltanorLabel44.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel44.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel44.BorderWidth = 1.3!
        Me.TeltanorLabel44.Location = New System.Drawing.Point(65, 257)
        Me.TeltanorLabel44.Name = "TeltanorLabel44"
        Me.TeltanorLabel44.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel44.Size = New System.Drawing.Size(79, 13)
        Me.TeltanorLabel44.TabIndex = 210
        Me.TeltanorLabel44.Text = "Bargaining Unit"
        Me.TeltanorLabel44.WillDrawBorder = True
        '
        'qcmbPortLand
        '
        Me.qcmbPortLand.AssociateLabel = Nothing
        Me.qcmbPortLand.AssociateLabelAutoSize = False
        Me.qcmbPortLand.AssociateLabelHighlightOnFocus = False
        Me.qcmbPortLand.AssociateLabelPadding = 0
        Me.qcmbPortLand.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCaptionlabelPosition_Left
        Me.qcmbPortLand.AssociateLabelText = Nothing
        Me.qcmbPortLand.BackColor = System.Drawing.Color.White
        Me.qcmbPortLand.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbPortLand.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbPortLand.Editable = True
        Me.qcmbPortLand.FormattingEnabled = True
        Me.qcmbPortLand.GrowOnGotFocus = False
        Me.qcmbPortLand.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowNone
        Me.qcmbPortLand.HasAssociateLabel = False
        Me.qcmbPortLand.IsMasterFile = False
        Me.qcmbPortLand.Location = New System.Drawing.Point(152, 226)
        Me.qcmbPortLand.Name = "qcmbPortLand"
        Me.qcmbPortLand.Size = New System.Drawing.Size(114, 21)
        Me.qcmbPortLand.TabIndex = 12
        '
        'TeltanorLabel43
        '
        Me.TeltanorLabel43.AutoSize = True
        Me.TeltanorLabel43.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel43.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel43.BorderWidth = 1.3!
        Me.TeltanorLabel43.Location = New System.Drawing.Point(34, 229)
        Me.TeltanorLabel43.Name = "TeltanorLabel43"
        Me.TeltanorLabel43.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel43.Size = New System.Drawing.Size(111, 13)
        Me.TeltanorLabel43.TabIndex = 204
        Me.TeltanorLabel43.Text = "Portrait or Landscape:"
        Me.TeltanorLabel43.WillDrawBorder = True
        '
        'TeltanorLabel19
        '
        Me.TeltanorLabel19.AutoSize = True
        Me.TeltanorLabel19.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel19.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel19.BorderWidth = 1.3!
        Me.TeltanorLabel19.Location = New System.Drawing.Point(280, 94)
        Me.TeltanorLabel19.Name = "TeltanorLabel19"
        Me.TeltanorLabel19.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel19.Size = New System.Drawing.Size(88, 13)
        Me.TeltanorLabel19.TabIndex = 200
        Me.TeltanorLabel19.Text = "Report Summary:"
        Me.TeltanorLabel19.WillDrawBorder = True
        '
        'qdateTermCutoff
        '
        Me.qdateTermCutoff.AssociateLabel = Nothing
        Me.qdateTermCutoff.AssociateLabelAutoSize = False
        Me.qdateTermCutoff.AssociateLabelHighlightOnFocus = False
        Me.qdateTermCutoff.AssociateLabelPadding = 0
        Me.qdateTermCutoff.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCaptionlabelPosition_Left
        Me.qdateTermCutoff.AssociateLabelText = Nothing
        Me.qdateTermCutoff.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateTermCutoff.ChangeBackColorOnFocus = True
        Me.qdateTermCutoff.CustomFormat = "MM/dd/yyyy"
        Me.qdateTermCutoff.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.NoAction
        Me.qdateTermCutoff.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.DateFormat
        Me.qdateTermCutoff.Editable = True
        Me.qdateTermCutoff.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateTermCutoff.HasAssociateLabel = False
        Me.qdateTermCutoff.Location = New System.Drawing.Point(497, 198)
        Me.qdateTermCutoff.Name = "qdateTermCutoff"
        Me.qdateTermCutoff.Size = New System.Drawing.Size(98, 20)
        Me.qdateTermCutoff.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.StandardStyle
        Me.qdateTermCutoff.TabIndex = 11
        Me.qdateTermCutoff.TabStop = False
        Me.qdateTermCutoff.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'qcmbReportSummary
        '
        Me.qcmbReportSummary.AssociateLabel = Nothing
        Me.qcmbReportSummary.AssociateLabelAutoSize = False
        Me.qcmbReportSummary.AssociateLabelHighlightOnFocus = False
        Me.qcmbReportSummary.AssociateLabelPadding = 0
        Me.qcmbReportSummary.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCaptionlabelPosition_Left
        Me.qcmbReportSummary.AssociateLabelText = Nothing
        Me.qcmbReportSummary.BackColor = System.Drawing.Color.White
        Me.qcmbReportSummary.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbReportSummary.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbReportSummary.Editable = True
        Me.qcmbReportSummary.FormattingEnabled = True
    End Sub


End Class
