Partial Class ucBM0900
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'qtxtControlGroup5
        '
        Me.qtxtControlGroup5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtControlGroup5.AssociateLabelText = Nothing
        Me.qtxtControlGroup5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtControlGroup5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtControlGroup5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtControlGroup5.ChangeBackColorOnFocus = True
        Me.qtxtControlGroup5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numeric
        Me.qtxtControlGroup5.Editable = True
        Me.qtxtControlGroup5.EnforceLowerCase = False
        Me.qtxtControlGroup5.EnforceNormalCase = False
        Me.qtxtControlGroup5.EnforceUpperCase = False
        Me.qtxtControlGroup5.HasAssociateLabel = False
        Me.qtxtControlGroup5.Location = New System.Drawing.Point(428, 107)
        Me.qtxtControlGroup5.MaxLength = 4
        Me.qtxtControlGroup5.MoneyPrecision = 2
        Me.qtxtControlGroup5.Name = "qtxtControlGroup5"
        Me.qtxtControlGroup5.Size = New System.Drawing.Size(47, 20)
        Me.qtxtControlGroup5.TabIndex = 19
        '
        'qtxtControlGroup4
        '
        Me.qtxtControlGroup4.AllowNegativeNumbers = False
        Me.qtxtControlGroup4.AssociateLabel = Nothing
        Me.qtxtControlGroup4.AssociateLabelAutoSize = False
        Me.qtxtControlGroup4.AssociateLabelHighlightOnFocus = False
        Me.qtxtControlGroup4.AssociateLabelPadding = 0
        Me.qtxtControlGroup4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtControlGroup4.AssociateLabelText = Nothing
        Me.qtxtControlGroup4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtControlGroup4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtControlGroup4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtControlGroup4.ChangeBackColorOnFocus = True
        Me.qtxtControlGroup4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numeric
        Me.qtxtControlGroup4.Editable = True
        Me.qtxtControlGroup4.EnforceLowerCase = False
        Me.qtxtControlGroup4.EnforceNormalCase = False
        Me.qtxtControlGroup4.EnforceUpperCase = False
        Me.qtxtControlGroup4.HasAssociateLabel = False
        Me.qtxtControlGroup4.Location = New System.Drawing.Point(375, 107)
        Me.qtxtControlGroup4.MaxLength = 4
        Me.qtxtControlGroup4.MoneyPrecision = 2
        Me.qtxtControlGroup4.Name = "qtxtControlGroup4"
        Me.qtxtControlGroup4.Size = New System.Drawing.Size(47, 20)
        Me.qtxtControlGroup4.TabIndex = 18
        '
        'qtxtControlGroup3
        '
        Me.qtxtControlGroup3.AllowNegativeNumbers = False
        Me.qtxtControlGroup3.AssociateLabel = Nothing
        Me.qtxtControlGroup3.AssociateLabelAutoSize = False
        Me.qtxtControlGroup3.AssociateLabelHighlightOnFocus = False
        Me.qtxtControlGroup3.AssociateLabelPadding = 0
        Me.qtxtControlGroup3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtControlGroup3.AssociateLabelText = Nothing
        Me.qtxtControlGroup3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtControlGroup3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtControlGroup3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtControlGroup3.ChangeBackColorOnFocus = True
        Me.qtxtControlGroup3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numeric
        Me.qtxtControlGroup3.Editable = True
        Me.qtxtControlGroup3.EnforceLowerCase = False
        Me.qtxtControlGroup3.EnforceNormalCase = False
        Me.qtxtControlGroup3.EnforceUpperCase = False
        Me.qtxtControlGroup3.HasAssociateLabel = False
        Me.qtxtControlGroup3.Location = New System.Drawing.Point(320, 107)
        Me.qtxtControlGroup3.MaxLength = 4
        Me.qtxtControlGroup3.MoneyPrecision = 2
        Me.qtxtControlGroup3.Name = "qtxtControlGroup3"
        Me.qtxtControlGroup3.Size = New System.Drawing.Size(47, 20)
        Me.qtxtControlGroup3.TabIndex = 17
        '
        'qtxtControlGroup2
        '
        Me.qtxtControlGroup2.AllowNegativeNumbers = False
        Me.qtxtControlGroup2.AssociateLabel = Nothing
        Me.qtxtControlGroup2.AssociateLabelAutoSize = False
        Me.qtxtControlGroup2.AssociateLabelHighlightOnFocus = False
        Me.qtxtControlGroup2.AssociateLabelPadding = 0
        Me.qtxtControlGroup2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtControlGroup2.AssociateLabelText = Nothing
        Me.qtxtControlGroup2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtControlGroup2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtControlGroup2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtControlGroup2.ChangeBackColorOnFocus = True
        Me.qtxtControlGroup2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numeric
        Me.qtxtControlGroup2.Editable = True
        Me.qtxtControlGroup2.EnforceLowerCase = False
        Me.qtxtControlGroup2.EnforceNormalCase = False
        Me.qtxtControlGroup2.EnforceUpperCase = False
        Me.qtxtControlGroup2.HasAssociateLabel = False
        Me.qtxtControlGroup2.Location = New System.Drawing.Point(267, 107)
        Me.qtxtControlGroup2.MaxLength = 4
        Me.qtxtControlGroup2.MoneyPrecision = 2
        Me.qtxtControlGroup2.Name = "qtxtControlGroup2"
        Me.qtxtControlGroup2.Size = New System.Drawing.Size(47, 20)
        Me.qtxtControlGroup2.TabIndex = 16
        '
        'qtxtControlGroup1
        '
        Me.qtxtControlGroup1.AllowNegativeNumbers = False
        Me.qtxtControlGroup1.AssociateLabel = Nothing
        Me.qtxtControlGroup1.AssociateLabelAutoSize = False
        Me.qtxtControlGroup1.AssociateLabelHighlightOnFocus = False
        Me.qtxtControlGroup1.AssociateLabelPadding = 0
        Me.qtxtControlGroup1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtControlGroup1.AssociateLabelText = Nothing
        Me.qtxtControlGroup1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtControlGroup1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtControlGroup1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtControlGroup1.ChangeBackColorOnFocus = True
        Me.qtxtControlGroup1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numeric
        Me.qtxtControlGroup1.Editable = True
        Me.qtxtControlGroup1.EnforceLowerCase = False
        Me.qtxtControlGroup1.EnforceNormalCase = False
        Me.qtxtControlGroup1.EnforceUpperCase = False
        Me.qtxtControlGroup1.HasAssociateLabel = False
        Me.qtxtControlGroup1.Location = New System.Drawing.Point(212, 107)
        Me.qtxtControlGroup1.MaxLength = 4
        Me.qtxtControlGroup1.MoneyPrecision = 2
        Me.qtxtControlGroup1.Name = "qtxtControlGroup1"
        Me.qtxtControlGroup1.Size = New System.Drawing.Size(47, 20)
        Me.qtxtControlGroup1.TabIndex = 15
        '
        'qbttnControlGroup
        '
        Me.qbttnControlGroup.Location = New System.Drawing.Point(98, 101)
        Me.qbttnControlGroup.Name = "qbttnControlGroup"
        Me.qbttnControlGroup.Size = New System.Drawing.Size(26, 26)
        Me.qbttnControlGroup.TabIndex = 305
        Me.qbttnControlGroup.UseVisualStyleBackColor = True
        '
        'TeltanorLabel4
        '
        Me.TeltanorLabel4.AutoSize = True
        Me.TeltanorLabel4.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel4.BorderWidth = 1.3!
        Me.TeltanorLabel4.Location = New System.Drawing.Point(136, 108)
        Me.TeltanorLabel4.Name = "TeltanorLabel4"
        Me.TeltanorLabel4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.Size = New System.Drawing.Size(72, 13)
        Me.TeltanorLabel4.TabIndex = 304
        Me.TeltanorLabel4.Text = "Control Group"
        Me.TeltanorLabel4.WillDrawBorder = True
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
        Me.qtxtPayLocation5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numeric
        Me.qtxtPayLocation5.Editable = True
        Me.qtxtPayLocation5.EnforceLowerCase = False
        Me.qtxtPayLocation5.EnforceNormalCase = False
        Me.qtxtPayLocation5.EnforceUpperCase = False
        Me.qtxtPayLocation5.HasAssociateLabel = False
        Me.qtxtPayLocation5.Location = New System.Drawing.Point(428, 75)
        Me.qtxtPayLocation5.MaxLength = 4
        Me.qtxtPayLocation5.MoneyPrecision = 2
        Me.qtxtPayLocation5.Name = "qtxtPayLocation5"
        Me.qtxtPayLocation5.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPayLocation5.TabIndex = 14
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
        Me.qtxtPayLocation4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numeric
        Me.qtxtPayLocation4.Editable = True
        Me.qtxtPayLocation4.EnforceLowerCase = False
        Me.qtxtPayLocation4.EnforceNormalCase = False
        Me.qtxtPayLocation4.EnforceUpperCase = False
        Me.qtxtPayLocation4.HasAssociateLabel = False
        Me.qtxtPayLocation4.Location = New System.Drawing.Point(375, 75)
        Me.qtxtPayLocation4.MaxLength = 4
        Me.qtxtPayLocation4.MoneyPrecision = 2
        Me.qtxtPayLocation4.Name = "qtxtPayLocation4"
        Me.qtxtPayLocation4.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPayLocation4.TabIndex = 13
        '
        'qtxtPayLocation3
        '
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
        Me.qtxtPayLocation3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numeric
        Me.qtxtPayLocation3.Editable = True
        Me.qtxtPayLocation3.EnforceLowerCase = False
        Me.qtxtPayLocation3.EnforceNormalCase = False
        Me.qtxtPayLocation3.EnforceUpperCase = False
        Me.qtxtPayLocation3.HasAssociateLabel = False
        Me.qtxtPayLocation3.Location = New System.Drawing.Point(320, 75)
        Me.qtxtPayLocation3.MaxLength = 4
        Me.qtxtPayLocation3.MoneyPrecision = 2
        Me.qtxtPayLocation3.Name = "qtxtPayLocation3"
        Me.qtxtPayLocation3.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPayLocation3.TabIndex = 12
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
        Me.qtxtPayLocation2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numeric
        Me.qtxtPayLocation2.Editable = True
        Me.qtxtPayLocation2.EnforceLowerCase = False
        Me.qtxtPayLocation2.EnforceNormalCase = False
        Me.qtxtPayLocation2.EnforceUpperCase = False
        Me.qtxtPayLocation2.HasAssociateLabel = False
        Me.qtxtPayLocation2.Location = New System.Drawing.Point(267, 75)
        Me.qtxtPayLocation2.MaxLength = 4
        Me.qtxtPayLocation2.MoneyPrecision = 2
        Me.qtxtPayLocation2.Name = "qtxtPayLocation2"
        Me.qtxtPayLocation2.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPayLocation2.TabIndex = 11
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
        Me.qtxtPayLocation1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numeric
        Me.qtxtPayLocation1.Editable = True
        Me.qtxtPayLocation1.EnforceLowerCase = False
        Me.qtxtPayLocation1.EnforceNormalCase = False
        Me.qtxtPayLocation1.EnforceUpperCase = False
        Me.qtxtPayLocation1.HasAssociateLabel = False
        Me.qtxtPayLocation1.Location = New System.Drawing.Point(212, 75)
        Me.qtxtPayLocation1.MaxLength = 4
        Me.qtxtPayLocation1.MoneyPrecision = 2
        Me.qtxtPayLocation1.Name = "qtxtPayLocation1"
        Me.qtxtPayLocation1.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPayLocation1.TabIndex = 10
        '
        'qbttnPayLocation
        '
        Me.qbttnPayLocation.Location = New System.Drawing.Point(98, 69)
        Me.qbttnPayLocation.Name = "qbttnPayLocation"
        Me.qbttnPayLocation.Size = New System.Drawing.Size(26, 26)
        Me.qbttnPayLocation.TabIndex = 298
        Me.qbttnPayLocation.UseVisualStyleBackColor = True
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.AutoSize = True
        Me.TeltanorLabel3.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel3.BorderWidth = 1.3!
        Me.TeltanorLabel3.Location = New System.Drawing.Point(136, 76)
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.Size = New System.Drawing.Size(69, 13)
        Me.TeltanorLabel3.TabIndex = 297
        Me.TeltanorLabel3.Text = "Pay Location"
        Me.TeltanorLabel3.WillDrawBorder = True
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
        Me.qtxtPayCode5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numeric
        Me.qtxtPayCode5.Editable = True
        Me.qtxtPayCode5.EnforceLowerCase = False
        Me.qtxtPayCode5.EnforceNormalCase = False
        Me.qtxtPayCode5.EnforceUpperCase = False
        Me.qtxtPayCode5.HasAssociateLabel = False
        Me.qtxtPayCode5.Location = New System.Drawing.Point(356, 41)
        Me.qtxtPayCode5.MaxLength = 2
        Me.qtxtPayCode5.MoneyPrecision = 2
        Me.qtxtPayCode5.Name = "qtxtPayCode5"
        Me.qtxtPayCode5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPayCode5.TabIndex = 9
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
        Me.qtxtPayCode4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numeric
        Me.qtxtPayCode4.Editable = True
        Me.qtxtPayCode4.EnforceLowerCase = False
        Me.qtxtPayCode4.EnforceNormalCase = False
        Me.qtxtPayCode4.EnforceUpperCase = False
        Me.qtxtPayCode4.HasAssociateLabel = False
        Me.qtxtPayCode4.Location = New System.Drawing.Point(320, 41)
        Me.qtxtPayCode4.MaxLength = 2
        Me.qtxtPayCode4.MoneyPrecision = 2
        Me.qtxtPayCode4.Name = "qtxtPayCode4"
        Me.qtxtPayCode4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPayCode4.TabIndex = 8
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
        Me.qtxtPayCode3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numeric
        Me.qtxtPayCode3.Editable = True
        Me.qtxtPayCode3.EnforceLowerCase = False
        Me.qtxtPayCode3.EnforceNormalCase = False
        Me.qtxtPayCode3.EnforceUpperCase = False
        Me.qtxtPayCode3.HasAssociateLabel = False
        Me.qtxtPayCode3.Location = New System.Drawing.Point(284, 41)
        Me.qtxtPayCode3.MaxLength = 2
        Me.qtxtPayCode3.MoneyPrecision = 2
        Me.qtxtPayCode3.Name = "qtxtPayCode3"
        Me.qtxtPayCode3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPayCode3.TabIndex = 7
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
        Me.qtxtPayCode2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numeric
        Me.qtxtPayCode2.Editable = True
        Me.qtxtPayCode2.EnforceLowerCase = False
        Me.qtxtPayCode2.EnforceNormalCase = False
        Me.qtxtPayCode2.EnforceUpperCase = False
        Me.qtxtPayCode2.HasAssociateLabel = False
        Me.qtxtPayCode2.Location = New System.Drawing.Point(248, 41)
        Me.qtxtPayCode2.MaxLength = 2
        Me.qtxtPayCode2.MoneyPrecision = 2
        Me.qtxtPayCode2.Name = "qtxtPayCode2"
        Me.qtxtPayCode2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPayCode2.TabIndex = 6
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
        Me.qtxtPayCode1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numeric
        Me.qtxtPayCode1.Editable = True
        Me.qtxtPayCode1.EnforceLowerCase = False
        Me.qtxtPayCode1.EnforceNormalCase = False
        Me.qtxtPayCode1.EnforceUpperCase = False
        Me.qtxtPayCode1.HasAssociateLabel = False
        Me.qtxtPayCode1.Location = New System.Drawing.Point(212, 41)
        Me.qtxtPayCode1.MaxLength = 2
        Me.qtxtPayCode1.MoneyPrecision = 2
        Me.qtxtPayCode1.Name = "qtxtPayCode1"
        Me.qtxtPayCode1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPayCode1.TabIndex = 5
        '
        'qbttnPayCode
        '
        Me.qbttnPayCode.Location = New System.Drawing.Point(98, 37)
        Me.qbttnPayCode.Name = "qbttnPayCode"
        Me.qbttnPayCode.Size = New System.Drawing.Size(26, 26)
        Me.qbttnPayCode.TabIndex = 296
        Me.qbttnPayCode.UseVisualStyleBackColor = True
        '
        'TeltanorLabel24
        '
        Me.TeltanorLabel24.AutoSize = True
        Me.TeltanorLabel24.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel24.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel24.BorderWidth = 1.3!
        Me.TeltanorLabel24.Location = New System.Drawing.Point(152, 44)
        Me.TeltanorLabel24.Name = "TeltanorLabel24"
        Me.TeltanorLabel24.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel24.Size = New System.Drawing.Size(53, 13)
        Me.TeltanorLabel24.TabIndex = 295
        Me.TeltanorLabel24.Text = "Pay Code"
        Me.TeltanorLabel24.WillDrawBorder = True
        '
        'qbttnPaySched
        '
        Me.qbttnPaySched.Location = New System.Drawing.Point(98, 5)
        Me.qbttnPaySched.Name = "qbttnPaySched"
        Me.qbttnPaySched.Size = New System.Drawing.Size(26, 26)
        Me.qbttnPaySched.TabIndex = 289
        Me.qbttnPaySched.TabStop = False
        Me.qbttnPaySched.UseVisualStyleBackColor = True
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
        Me.qtxtPaySched5.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched5.ChangeBackColorOnFocus = True
        Me.qtxtPaySched5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numeric
        Me.qtxtPaySched5.Editable = True
        Me.qtxtPaySched5.EnforceLowerCase = False
        Me.qtxtPaySched5.EnforceNormalCase = False
        Me.qtxtPaySched5.EnforceUpperCase = False
        Me.qtxtPaySched5.HasAssociateLabel = False
        Me.qtxtPaySched5.Location = New System.Drawing.Point(500, 9)
        Me.qtxtPaySched5.MaxLength = 4
        Me.qtxtPaySched5.MoneyPrecision = 2
        Me.qtxtPaySched5.Name = "qtxtPaySched5"
        Me.qtxtPaySched5.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched5.TabIndex = 4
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
        Me.qtxtPaySched4.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched4.ChangeBackColorOnFocus = True
        Me.qtxtPaySched4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numeric
        Me.qtxtPaySched4.Editable = True
        Me.qtxtPaySched4.EnforceLowerCase = False
        Me.qtxtPaySched4.EnforceNormalCase = False
        Me.qtxtPaySched4.EnforceUpperCase = False
        Me.qtxtPaySched4.HasAssociateLabel = False
        Me.qtxtPaySched4.Location = New System.Drawing.Point(428, 9)
        Me.qtxtPaySched4.MaxLength = 4
        Me.qtxtPaySched4.MoneyPrecision = 2
        Me.qtxtPaySched4.Name = "qtxtPaySched4"
        Me.qtxtPaySched4.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched4.TabIndex = 3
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
        Me.qtxtPaySched3.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched3.ChangeBackColorOnFocus = True
        Me.qtxtPaySched3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numeric
        Me.qtxtPaySched3.Editable = True
        Me.qtxtPaySched3.EnforceLowerCase = False
        Me.qtxtPaySched3.EnforceNormalCase = False
        Me.qtxtPaySched3.EnforceUpperCase = False
        Me.qtxtPaySched3.HasAssociateLabel = False
        Me.qtxtPaySched3.Location = New System.Drawing.Point(356, 9)
        Me.qtxtPaySched3.MaxLength = 4
        Me.qtxtPaySched3.MoneyPrecision = 2
        Me.qtxtPaySched3.Name = "qtxtPaySched3"
        Me.qtxtPaySched3.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched3.TabIndex = 2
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
        Me.qtxtPaySched2.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched2.ChangeBackColorOnFocus = True
        Me.qtxtPaySched2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numeric
        Me.qtxtPaySched2.Editable = True
        Me.qtxtPaySched2.EnforceLowerCase = False
        Me.qtxtPaySched2.EnforceNormalCase = False
        Me.qtxtPaySched2.EnforceUpperCase = False
        Me.qtxtPaySched2.HasAssociateLabel = False
        Me.qtxtPaySched2.Location = New System.Drawing.Point(284, 9)
        Me.qtxtPaySched2.MaxLength = 4
        Me.qtxtPaySched2.MoneyPrecision = 2
        Me.qtxtPaySched2.Name = "qtxtPaySched2"
        Me.qtxtPaySched2.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched2.TabIndex = 1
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
        Me.qtxtPaySched1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched1.ChangeBackColorOnFocus = True
        Me.qtxtPaySched1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numeric
        Me.qtxtPaySched1.Editable = True
        Me.qtxtPaySched1.EnforceLowerCase = False
        Me.qtxtPaySched1.EnforceNormalCase = False
        Me.qtxtPaySched1.EnforceUpperCase = False
        Me.qtxtPaySched1.HasAssociateLabel = False
        Me.qtxtPaySched1.Location = New System.Drawing.Point(212, 9)
        Me.qtxtPaySched1.MaxLength = 4
        Me.qtxtPaySched1.MoneyPrecision = 2
        Me.qtxtPaySched1.Name = "qtxtPaySched1"
        Me.qtxtPaySched1.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched1.TabIndex = 0
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = True
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = 1.3!
        Me.TeltanorLabel2.Location = New System.Drawing.Point(133, 12)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(73, 13)
        Me.TeltanorLabel2.TabIndex = 60
        Me.TeltanorLabel2.Text = "Pay Schedule"
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'TabDedSel
        '
        Me.TabDedSel.AutoScroll = True
        Me.TabDedSel.Controls.Add(Me.qbttnDeductions)
        Me.TabDedSel.Controls.Add(Me.qtxtDeduction20)
        Me.TabDedSel.Controls.Add(Me.qtxtDeduction19)
        Me.TabDedSel.Controls.Add(Me.qtxtDeduction18)
        Me.TabDedSel.Controls.Add(Me.qtxtDeduction17)
        Me.TabDedSel.Controls.Add(Me.qtxtDeduction16)
        Me.TabDedSel.Controls.Add(Me.qtxtDeduction15)
        Me.TabDedSel.Controls.Add(Me.qtxtDeduction14)
        Me.TabDedSel.Controls.Add(Me.qtxtDeduction13)
        Me.TabDedSel.Controls.Add(Me.qtxtDeduction12)
        Me.TabDedSel.Controls.Add(Me.qtxtDeduction11)
        Me.TabDedSel.Controls.Add(Me.qtxtDeduction10)
        Me.TabDedSel.Controls.Add(Me.qtxtDeduction9)
        Me.TabDedSel.Controls.Add(Me.qtxtDeduction8)
        Me.TabDedSel.Controls.Add(Me.qtxtDeduction7)
        Me.TabDedSel.Controls.Add(Me.qtxtDeduction6)
        Me.TabDedSel.Controls.Add(Me.qtxtDeduction5)
        Me.TabDedSel.Controls.Add(Me.qtxtDeduction4)
        Me.TabDedSel.Controls.Add(Me.qtxtDeduction3)
        Me.TabDedSel.Controls.Add(Me.qtxtDeduction2)
        Me.TabDedSel.Controls.Add(Me.qtxtDeduction1)
        Me.TabDedSel.Controls.Add(Me.TeltanorLabel25)
        Me.TabDedSel.Controls.Add(Me.qcmbDeductionsAre)
        Me.TabDedSel.Controls.Add(Me.TeltanorLabel23)
        Me.TabDedSel.Controls.Add(Me.qbttnLevelCode)
        Me.TabDedSel.Controls.Add(Me.TeltanorLabel19)
        Me.TabDedSel.Controls.Add(Me.qbttnPlanCode)
        Me.TabDedSel.Controls.Add(Me.TeltanorLabel20)
        Me.TabDedSel.Controls.Add(Me.qtxtLevel10)
        Me.TabDedSel.Controls.Add(Me.qtxtPlan10)
        Me.TabDedSel.Controls.Add(Me.TeltanorLabel13)
        Me.TabDedSel.Controls.Add(Me.qtxtLevel9)
        Me.TabDedSel.Controls.Add(Me.qtxtPlan9)
        Me.TabDedSel.Controls.Add(Me.TeltanorLabel14)
        Me.TabDedSel.Controls.Add(Me.qtxtLevel8)
        Me.TabDedSel.Controls.Add(Me.qtxtPlan8)
        Me.TabDedSel.Controls.Add(Me.TeltanorLabel15)
        Me.TabDedSel.Controls.Add(Me.qtxtLevel7)
        Me.TabDedSel.Controls.Add(Me.qtxtPlan7)
        Me.TabDedSel.Controls.Add(Me.TeltanorLabel17)
        Me.TabDedSel.Controls.Add(Me.qtxtLevel6)
        Me.TabDedSel.Controls.Add(Me.qtxtPlan6)
        Me.TabDedSel.Controls.Add(Me.TeltanorLabel18)
        Me.TabDedSel.Controls.Add(Me.qtxtLevel5)
        Me.TabDedSel.Controls.Add(Me.qtxtPlan5)
        Me.TabDedSel.Controls.Add(Me.TeltanorLabel41)
        Me.TabDedSel.Controls.Add(Me.qtxtLevel4)
        Me.TabDedSel.Controls.Add(Me.qtxtPlan4)
        Me.TabDedSel.Controls.Add(Me.TeltanorLabel40)
        Me.TabDedSel.Controls.Add(Me.qtxtLevel3)
        Me.TabDedSel.Controls.Add(Me.qtxtPlan3)
        Me.TabDedSel.Controls.Add(Me.TeltanorLabel39)
        Me.TabDedSel.Controls.Add(Me.qtxtLevel2)
        Me.TabDedSel.Controls.Add(Me.qtxtPlan2)
        Me.TabDedSel.Controls.Add(Me.TeltanorLabel38)
        Me.TabDedSel.Controls.Add(Me.qtxtLevel1)
        Me.TabDedSel.Controls.Add(Me.qtxtPlan1)
        Me.TabDedSel.Controls.Add(Me.TeltanorLabel16)
        Me.TabDedSel.Controls.Add(Me.TeltanorLabel43)
        Me.TabDedSel.Controls.Add(Me.qtxtPackageCode20)
        Me.TabDedSel.Controls.Add(Me.qtxtPackageCode19)
        Me.TabDedSel.Controls.Add(Me.qtxtPackageCode18)
        Me.TabDedSel.Controls.Add(Me.qtxtPackageCode17)
        Me.TabDedSel.Controls.Add(Me.qtxtPackageCode16)
        Me.TabDedSel.Controls.Add(Me.qtxtPackageCode15)
        Me.TabDedSel.Controls.Add(Me.qtxtPackageCode14)
        Me.TabDedSel.Controls.Add(Me.qtxtPackageCode13)
        Me.TabDedSel.Controls.Add(Me.qtxtPackageCode12)
        Me.TabDedSel.Controls.Add(Me.qtxtPackageCode11)
        Me.TabDedSel.Controls.Add(Me.qtxtPackageCode10)
        Me.TabDedSel.Controls.Add(Me.qtxtPackageCode9)
        Me.TabDedSel.Controls.Add(Me.qtxtPackageCode8)
        Me.TabDedSel.Controls.Add(Me.qtxtPackageCode7)
        Me.TabDedSel.Controls.Add(Me.qtxtPackageCode6)
        Me.TabDedSel.Controls.Add(Me.qbttnPackageCode)
        Me.TabDedSel.Controls.Add(Me.qtxtPackageCode5)
        Me.TabDedSel.Controls.Add(Me.qtxtPackageCode4)
        Me.TabDedSel.Controls.Add(Me.qtxtPackageCode3)
        Me.TabDedSel.Controls.Add(Me.qtxtPackageCode2)
        Me.TabDedSel.Controls.Add(Me.qtxtPackageCode1)
        Me.TabDedSel.Controls.Add(Me.TeltanorLabel12)
        Me.TabDedSel.Controls.Add(Me.qcmbPackagesAre)
        Me.TabDedSel.Controls.Add(Me.TeltanorLabel11)
        Me.TabDedSel.Location = New System.Drawing.Point(4, 22)
        Me.TabDedSel.Name = "TabDedSel"
        Me.TabDedSel.Padding = New System.Windows.Forms.Padding(3)
        Me.TabDedSel.Size = New System.Drawing.Size(797, 537)
        Me.TabDedSel.TabIndex = 3
        Me.TabDedSel.Text = "Deduction Selection"
        Me.TabDedSel.UseVisualStyleBackColor = True
        '
        'qbttnDeductions
        '
        Me.qbttnDeductions.Location = New System.Drawing.Point(82, 207)
        Me.qbttnDeductions.Name = "qbttnDeductions"
        Me.qbttnDeductions.Size = New System.Drawing.Size(26, 26)
        Me.qbttnDeductions.TabIndex = 180
        Me.qbttnDeductions.UseVisualStyleBackColor = True
        '
        'qtxtDeduction20
        '
        Me.qtxtDeduction20.AllowNegativeNumbers = False
        Me.qtxtDeduction20.AssociateLabel = Nothing
        Me.qtxtDeduction20.AssociateLabelAutoSize = False
        Me.qtxtDeduction20.AssociateLabelHighlightOnFocus = False
        Me.qtxtDeduction20.AssociateLabelPadding = 0
        Me.qtxtDeduction20.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtDeduction20.AssociateLabelText = Nothing
        Me.qtxtDeduction20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction20.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction20.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDeduction20.ChangeBackColorOnFocus = True
        Me.qtxtDeduction20.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numeric
        Me.qtxtDeduction20.Editable = True
        Me.qtxtDeduction20.EnforceLowerCase = False
        Me.qtxtDeduction20.EnforceNormalCase = False
        Me.qtxtDeduction20.EnforceUpperCase = False
        Me.qtxtDeduction20.HasAssociateLabel = False
        Me.qtxtDeduction20.Location = New System.Drawing.Point(690, 237)
        Me.qtxtDeduction20.MaxLength = 4
        Me.qtxtDeduction20.MoneyPrecision = 2
        Me.qtxtDeduction20.Name = "qtxtDeduction20"
        Me.qtxtDeduction20.Size = New System.Drawing.Size(47, 20)
        Me.qtxtDeduction20.TabIndex = 61
        '
        'qtxtDeduction19
        '
        Me.qtxtDeduction19.AllowNegativeNumbers = False
        Me.qtxtDeduction19.AssociateLabel = Nothing
        Me.qtxtDeduction19.AssociateLabelAutoSize = False
        Me.qtxtDeduction19.AssociateLabelHighlightOnFocus = False
        Me.qtxtDeduction19.AssociateLabelPadding = 0
        Me.qtxtDeduction19.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtDeduction19.AssociateLabelText = Nothing
        Me.qtxtDeduction19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction19.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction19.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDeduction19.ChangeBackColorOnFocus = True
        Me.qtxtDeduction19.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numeric
        Me.qtxtDeduction19.Editable = True
        Me.qtxtDeduction19.EnforceLowerCase = False
        Me.qtxtDeduction19.EnforceNormalCase = False
        Me.qtxtDeduction19.EnforceUpperCase = False
        Me.qtxtDeduction19.HasAssociateLabel = False
        Me.qtxtDeduction19.Location = New System.Drawing.Point(637, 237)
        Me.qtxtDeduction19.MaxLength = 4
        Me.qtxtDeduction19.MoneyPrecision = 2
        Me.qtxtDeduction19.Name = "qtxtDeduction19"
        Me.qtxtDeduction19.Size = New System.Drawing.Size(47, 20)
        Me.qtxtDeduction19.TabIndex = 60
        '
        'qtxtDeduction18
        '
        Me.qtxtDeduction18.AllowNegativeNumbers = False
        Me.qtxtDeduction18.AssociateLabel = Nothing
        Me.qtxtDeduction18.AssociateLabelAutoSize = False
        Me.qtxtDeduction18.AssociateLabelHighlightOnFocus = False
        Me.qtxtDeduction18.AssociateLabelPadding = 0
        Me.qtxtDeduction18.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtDeduction18.AssociateLabelText = Nothing
        Me.qtxtDeduction18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction18.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction18.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDeduction18.ChangeBackColorOnFocus = True
        Me.qtxtDeduction18.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numeric
        Me.qtxtDeduction18.Editable = True
        Me.qtxtDeduction18.EnforceLowerCase = False
        Me.qtxtDeduction18.EnforceNormalCase = False
        Me.qtxtDeduction18.EnforceUpperCase = False
        Me.qtxtDeduction18.HasAssociateLabel = False
        Me.qtxtDeduction18.Location = New System.Drawing.Point(584, 237)
        Me.qtxtDeduction18.MaxLength = 4
        Me.qtxtDeduction18.MoneyPrecision = 2
        Me.qtxtDeduction18.Name = "qtxtDeduction18"
        Me.qtxtDeduction18.Size = New System.Drawing.Size(47, 20)
        Me.qtxtDeduction18.TabIndex = 59
        '
        'qtxtDeduction17
        '
        Me.qtxtDeduction17.AllowNegativeNumbers = False
        Me.qtxtDeduction17.AssociateLabel = Nothing
        Me.qtxtDeduction17.AssociateLabelAutoSize = False
        Me.qtxtDeduction17.AssociateLabelHighlightOnFocus = False
        Me.qtxtDeduction17.AssociateLabelPadding = 0
        Me.qtxtDeduction17.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtDeduction17.AssociateLabelText = Nothing
        Me.qtxtDeduction17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction17.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction17.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDeduction17.ChangeBackColorOnFocus = True
        Me.qtxtDeduction17.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numeric
        Me.qtxtDeduction17.Editable = True
        Me.qtxtDeduction17.EnforceLowerCase = False
        Me.qtxtDeduction17.EnforceNormalCase = False
        Me.qtxtDeduction17.EnforceUpperCase = False
        Me.qtxtDeduction17.HasAssociateLabel = False
        Me.qtxtDeduction17.Location = New System.Drawing.Point(531, 237)
        Me.qtxtDeduction17.MaxLength = 4
        Me.qtxtDeduction17.MoneyPrecision = 2
        Me.qtxtDeduction17.Name = "qtxtDeduction17"
        Me.qtxtDeduction17.Size = New System.Drawing.Size(47, 20)
        Me.qtxtDeduction17.TabIndex = 58
        '
        'qtxtDeduction16
        '
        Me.qtxtDeduction16.AllowNegativeNumbers = False
        Me.qtxtDeduction16.AssociateLabel = Nothing
        Me.qtxtDeduction16.AssociateLabelAutoSize = False
        Me.qtxtDeduction16.AssociateLabelHighlightOnFocus = False
        Me.qtxtDeduction16.AssociateLabelPadding = 0
        Me.qtxtDeduction16.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtDeduction16.AssociateLabelText = Nothing
        Me.qtxtDeduction16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction16.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction16.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDeduction16.ChangeBackColorOnFocus = True
        Me.qtxtDeduction16.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numeric
        Me.qtxtDeduction16.Editable = True
        Me.qtxtDeduction16.EnforceLowerCase = False
        Me.qtxtDeduction16.EnforceNormalCase = False
        Me.qtxtDeduction16.EnforceUpperCase = False
        Me.qtxtDeduction16.HasAssociateLabel = False
        Me.qtxtDeduction16.Location = New System.Drawing.Point(477, 237)
        Me.qtxtDeduction16.MaxLength = 4
        Me.qtxtDeduction16.MoneyPrecision = 2
        Me.qtxtDeduction16.Name = "qtxtDeduction16"
        Me.qtxtDeduction16.Size = New System.Drawing.Size(47, 20)
        Me.qtxtDeduction16.TabIndex = 57
        '
        'qtxtDeduction15
        '
        Me.qtxtDeduction15.AllowNegativeNumbers = False
        Me.qtxtDeduction15.AssociateLabel = Nothing
        Me.qtxtDeduction15.AssociateLabelAutoSize = False
        Me.qtxtDeduction15.AssociateLabelHighlightOnFocus = False
        Me.qtxtDeduction15.AssociateLabelPadding = 0
        Me.qtxtDeduction15.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtDeduction15.AssociateLabelText = Nothing
        Me.qtxtDeduction15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction15.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction15.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDeduction15.ChangeBackColorOnFocus = True
        Me.qtxtDeduction15.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numeric
        Me.qtxtDeduction15.Editable = True
        Me.qtxtDeduction15.EnforceLowerCase = False
        Me.qtxtDeduction15.EnforceNormalCase = False
        Me.qtxtDeduction15.EnforceUpperCase = False
        Me.qtxtDeduction15.HasAssociateLabel = False
        Me.qtxtDeduction15.Location = New System.Drawing.Point(424, 237)
        Me.qtxtDeduction15.MaxLength = 4
        Me.qtxtDeduction15.MoneyPrecision = 2
        Me.qtxtDeduction15.Name = "qtxtDeduction15"
        Me.qtxtDeduction15.Size = New System.Drawing.Size(47, 20)
        Me.qtxtDeduction15.TabIndex = 56
        '
        'qtxtDeduction14
        '
        Me.qtxtDeduction14.AllowNegativeNumbers = False
        Me.qtxtDeduction14.AssociateLabel = Nothing
        Me.qtxtDeduction14.AssociateLabelAutoSize = False
        Me.qtxtDeduction14.AssociateLabelHighlightOnFocus = False
        Me.qtxtDeduction14.AssociateLabelPadding = 0
        Me.qtxtDeduction14.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtDeduction14.AssociateLabelText = Nothing
        Me.qtxtDeduction14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction14.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
    End Sub
End Class
