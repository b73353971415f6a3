Partial Class ucPAY802
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.qtxtThirdLine6.TabIndex = 32
        Me.TeltanorLabel5.AutoSize = True
        Me.TeltanorLabel5.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel5.BorderWidth = 1.3!
        Me.TeltanorLabel5.Location = New System.Drawing.Point(98, 196)
        Me.TeltanorLabel5.Name = "TeltanorLabel5"
        Me.TeltanorLabel5.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.Size = New System.Drawing.Size(36, 13)
        Me.TeltanorLabel5.TabIndex = 370
        Me.TeltanorLabel5.Text = "Line 3"
        Me.TeltanorLabel5.WillDrawBorder = True
        '
        'qtxtThirdLine5
        '
        Me.qtxtThirdLine5.AllowNegativeNumbers = False
        Me.qtxtThirdLine5.AssociateLabel = Nothing
        Me.qtxtThirdLine5.AssociateLabelAutoSize = False
        Me.qtxtThirdLine5.AssociateLabelHighlightOnFocus = False
        Me.qtxtThirdLine5.AssociateLabelPadding = 0
        Me.qtxtThirdLine5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.RightCentered
        Me.qtxtThirdLine5.AssociateLabelText = Nothing
        Me.qtxtThirdLine5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtThirdLine5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtThirdLine5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtThirdLine5.ChangeBackColorOnFocus = True
        Me.qtxtThirdLine5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtThirdLine5.Editable = True
        Me.qtxtThirdLine5.EnforceLowerCase = False
        Me.qtxtThirdLine5.EnforceNormalCase = False
        Me.qtxtThirdLine5.EnforceUpperCase = False
        Me.qtxtThirdLine5.HasAssociateLabel = False
        Me.qtxtThirdLine5.Location = New System.Drawing.Point(284, 193)
        Me.qtxtThirdLine5.MaxLength = 2
        Me.qtxtThirdLine5.MoneyPrecision = 2
        Me.qtxtThirdLine5.Name = "qtxtThirdLine5"
        Me.qtxtThirdLine5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtThirdLine5.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtThirdLine5.StripTabsFromClipboardText = True
        Me.qtxtThirdLine5.TabIndex = 31
        '
        'qtxtThirdLine4
        '
        Me.qtxtThirdLine4.AllowNegativeNumbers = False
        Me.qtxtThirdLine4.AssociateLabel = Nothing
        Me.qtxtThirdLine4.AssociateLabelAutoSize = False
        Me.qtxtThirdLine4.AssociateLabelHighlightOnFocus = False
        Me.qtxtThirdLine4.AssociateLabelPadding = 0
        Me.qtxtThirdLine4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.RightCentered
        Me.qtxtThirdLine4.AssociateLabelText = Nothing
        Me.qtxtThirdLine4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtThirdLine4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtThirdLine4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtThirdLine4.ChangeBackColorOnFocus = True
        Me.qtxtThirdLine4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtThirdLine4.Editable = True
        Me.qtxtThirdLine4.EnforceLowerCase = False
        Me.qtxtThirdLine4.EnforceNormalCase = False
        Me.qtxtThirdLine4.EnforceUpperCase = False
        Me.qtxtThirdLine4.HasAssociateLabel = False
        Me.qtxtThirdLine4.Location = New System.Drawing.Point(248, 193)
        Me.qtxtThirdLine4.MaxLength = 2
        Me.qtxtThirdLine4.MoneyPrecision = 2
        Me.qtxtThirdLine4.Name = "qtxtThirdLine4"
        Me.qtxtThirdLine4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtThirdLine4.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtThirdLine4.StripTabsFromClipboardText = True
        Me.qtxtThirdLine4.TabIndex = 30
        '
        'qtxtThirdLine3
        '
        Me.qtxtThirdLine3.AcceptsReturn = True
        Me.qtxtThirdLine3.AllowNegativeNumbers = False
        Me.qtxtThirdLine3.AssociateLabel = Nothing
        Me.qtxtThirdLine3.AssociateLabelAutoSize = False
        Me.qtxtThirdLine3.AssociateLabelHighlightOnFocus = False
        Me.qtxtThirdLine3.AssociateLabelPadding = 0
        Me.qtxtThirdLine3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.RightCentered
        Me.qtxtThirdLine3.AssociateLabelText = Nothing
        Me.qtxtThirdLine3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtThirdLine3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtThirdLine3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtThirdLine3.ChangeBackColorOnFocus = True
        Me.qtxtThirdLine3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtThirdLine3.Editable = True
        Me.qtxtThirdLine3.EnforceLowerCase = False
        Me.qtxtThirdLine3.EnforceNormalCase = False
        Me.qtxtThirdLine3.EnforceUpperCase = False
        Me.qtxtThirdLine3.HasAssociateLabel = False
        Me.qtxtThirdLine3.Location = New System.Drawing.Point(212, 193)
        Me.qtxtThirdLine3.MaxLength = 2
        Me.qtxtThirdLine3.MoneyPrecision = 2
        Me.qtxtThirdLine3.Name = "qtxtThirdLine3"
        Me.qtxtThirdLine3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtThirdLine3.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtThirdLine3.StripTabsFromClipboardText = True
        Me.qtxtThirdLine3.TabIndex = 29
        '
        'qtxtThirdLine2
        '
        Me.qtxtThirdLine2.AllowNegativeNumbers = False
        Me.qtxtThirdLine2.AssociateLabel = Nothing
        Me.qtxtThirdLine2.AssociateLabelAutoSize = False
        Me.qtxtThirdLine2.AssociateLabelHighlightOnFocus = False
        Me.qtxtThirdLine2.AssociateLabelPadding = 0
        Me.qtxtThirdLine2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.RightCentered
        Me.qtxtThirdLine2.AssociateLabelText = Nothing
        Me.qtxtThirdLine2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtThirdLine2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtThirdLine2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtThirdLine2.ChangeBackColorOnFocus = True
        Me.qtxtThirdLine2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtThirdLine2.Editable = True
        Me.qtxtThirdLine2.EnforceLowerCase = False
        Me.qtxtThirdLine2.EnforceNormalCase = False
        Me.qtxtThirdLine2.EnforceUpperCase = False
        Me.qtxtThirdLine2.HasAssociateLabel = False
        Me.qtxtThirdLine2.Location = New System.Drawing.Point(176, 193)
        Me.qtxtThirdLine2.MaxLength = 2
        Me.qtxtThirdLine2.MoneyPrecision = 2
        Me.qtxtThirdLine2.Name = "qtxtThirdLine2"
        Me.qtxtThirdLine2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtThirdLine2.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtThirdLine2.StripTabsFromClipboardText = True
        Me.qtxtThirdLine2.TabIndex = 28
        '
        'qtxtThirdLine1
        '
        Me.qtxtThirdLine1.AllowNegativeNumbers = False
        Me.qtxtThirdLine1.AssociateLabel = Nothing
        Me.qtxtThirdLine1.AssociateLabelAutoSize = False
        Me.qtxtThirdLine1.AssociateLabelHighlightOnFocus = False
        Me.qtxtThirdLine1.AssociateLabelPadding = 0
        Me.qtxtThirdLine1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.RightCentered
        Me.qtxtThirdLine1.AssociateLabelText = Nothing
        Me.qtxtThirdLine1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtThirdLine1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtThirdLine1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtThirdLine1.ChangeBackColorOnFocus = True
        Me.qtxtThirdLine1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtThirdLine1.Editable = True
        Me.qtxtThirdLine1.EnforceLowerCase = False
        Me.qtxtThirdLine1.EnforceNormalCase = False
        Me.qtxtThirdLine1.EnforceUpperCase = False
        Me.qtxtThirdLine1.HasAssociateLabel = False
        Me.qtxtThirdLine1.Location = New System.Drawing.Point(140, 193)
        Me.qtxtThirdLine1.MaxLength = 2
        Me.qtxtThirdLine1.MoneyPrecision = 2
        Me.qtxtThirdLine1.Name = "qtxtThirdLine1"
        Me.qtxtThirdLine1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtThirdLine1.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtThirdLine1.StripTabsFromClipboardText = True
        Me.qtxtThirdLine1.TabIndex = 27
        '
        'qbttnLine3
        '
        Me.qbttnLine3.Location = New System.Drawing.Point(49, 189)
        Me.qbttnLine3.Name = "qbttnLine3"
        Me.qbttnLine3.Size = New System.Drawing.Size(26, 26)
        Me.qbttnLine3.TabIndex = 371
        Me.qbttnLine3.TabStop = False
        Me.qbttnLine3.UseVisualStyleBackColor = True
        '
        'qtxtSecondLine9
        '
        Me.qtxtSecondLine9.AllowNegativeNumbers = False
        Me.qtxtSecondLine9.AssociateLabel = Nothing
        Me.qtxtSecondLine9.AssociateLabelAutoSize = False
        Me.qtxtSecondLine9.AssociateLabelHighlightOnFocus = False
        Me.qtxtSecondLine9.AssociateLabelPadding = 0
        Me.qtxtSecondLine9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.RightCentered
        Me.qtxtSecondLine9.AssociateLabelText = Nothing
        Me.qtxtSecondLine9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSecondLine9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSecondLine9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSecondLine9.ChangeBackColorOnFocus = True
        Me.qtxtSecondLine9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtSecondLine9.Editable = True
        Me.qtxtSecondLine9.EnforceLowerCase = False
        Me.qtxtSecondLine9.EnforceNormalCase = False
        Me.qtxtSecondLine9.EnforceUpperCase = False
        Me.qtxtSecondLine9.HasAssociateLabel = False
        Me.qtxtSecondLine9.Location = New System.Drawing.Point(428, 161)
        Me.qtxtSecondLine9.MaxLength = 2
        Me.qtxtSecondLine9.MoneyPrecision = 2
        Me.qtxtSecondLine9.Name = "qtxtSecondLine9"
        Me.qtxtSecondLine9.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSecondLine9.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtSecondLine9.StripTabsFromClipboardText = True
        Me.qtxtSecondLine9.TabIndex = 26
        '
        'qtxtSecondLine8
        '
        Me.qtxtSecondLine8.AllowNegativeNumbers = False
        Me.qtxtSecondLine8.AssociateLabel = Nothing
        Me.qtxtSecondLine8.AssociateLabelAutoSize = False
        Me.qtxtSecondLine8.AssociateLabelHighlightOnFocus = False
        Me.qtxtSecondLine8.AssociateLabelPadding = 0
        Me.qtxtSecondLine8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.RightCentered
        Me.qtxtSecondLine8.AssociateLabelText = Nothing
        Me.qtxtSecondLine8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSecondLine8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSecondLine8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSecondLine8.ChangeBackColorOnFocus = True
        Me.qtxtSecondLine8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtSecondLine8.Editable = True
        Me.qtxtSecondLine8.EnforceLowerCase = False
        Me.qtxtSecondLine8.EnforceNormalCase = False
        Me.qtxtSecondLine8.EnforceUpperCase = False
        Me.qtxtSecondLine8.HasAssociateLabel = False
        Me.qtxtSecondLine8.Location = New System.Drawing.Point(392, 161)
        Me.qtxtSecondLine8.MaxLength = 2
        Me.qtxtSecondLine8.MoneyPrecision = 2
        Me.qtxtSecondLine8.Name = "qtxtSecondLine8"
        Me.qtxtSecondLine8.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSecondLine8.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtSecondLine8.StripTabsFromClipboardText = True
        Me.qtxtSecondLine8.TabIndex = 25
        '
        'qtxtSecondLine7
        '
        Me.qtxtSecondLine7.AcceptsReturn = True
        Me.qtxtSecondLine7.AllowNegativeNumbers = False
        Me.qtxtSecondLine7.AssociateLabel = Nothing
        Me.qtxtSecondLine7.AssociateLabelAutoSize = False
        Me.qtxtSecondLine7.AssociateLabelHighlightOnFocus = False
        Me.qtxtSecondLine7.AssociateLabelPadding = 0
        Me.qtxtSecondLine7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.RightCentered
        Me.qtxtSecondLine7.AssociateLabelText = Nothing
        Me.qtxtSecondLine7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSecondLine7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSecondLine7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSecondLine7.ChangeBackColorOnFocus = True
        Me.qtxtSecondLine7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtSecondLine7.Editable = True
        Me.qtxtSecondLine7.EnforceLowerCase = False
        Me.qtxtSecondLine7.EnforceNormalCase = False
        Me.qtxtSecondLine7.EnforceUpperCase = False
        Me.qtxtSecondLine7.HasAssociateLabel = False
        Me.qtxtSecondLine7.Location = New System.Drawing.Point(356, 161)
        Me.qtxtSecondLine7.MaxLength = 2
        Me.qtxtSecondLine7.MoneyPrecision = 2
        Me.qtxtSecondLine7.Name = "qtxtSecondLine7"
        Me.qtxtSecondLine7.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSecondLine7.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtSecondLine7.StripTabsFromClipboardText = True
        Me.qtxtSecondLine7.TabIndex = 24
        '
        'qtxtSecondLine6
        '
        Me.qtxtSecondLine6.AllowNegativeNumbers = False
        Me.qtxtSecondLine6.AssociateLabel = Nothing
        Me.qtxtSecondLine6.AssociateLabelAutoSize = False
        Me.qtxtSecondLine6.AssociateLabelHighlightOnFocus = False
        Me.qtxtSecondLine6.AssociateLabelPadding = 0
        Me.qtxtSecondLine6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.RightCentered
        Me.qtxtSecondLine6.AssociateLabelText = Nothing
        Me.qtxtSecondLine6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSecondLine6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSecondLine6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSecondLine6.ChangeBackColorOnFocus = True
        Me.qtxtSecondLine6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtSecondLine6.Editable = True
        Me.qtxtSecondLine6.EnforceLowerCase = False
        Me.qtxtSecondLine6.EnforceNormalCase = False
        Me.qtxtSecondLine6.EnforceUpperCase = False
        Me.qtxtSecondLine6.HasAssociateLabel = False
        Me.qtxtSecondLine6.Location = New System.Drawing.Point(320, 161)
        Me.qtxtSecondLine6.MaxLength = 2
        Me.qtxtSecondLine6.MoneyPrecision = 2
        Me.qtxtSecondLine6.Name = "qtxtSecondLine6"
        Me.qtxtSecondLine6.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSecondLine6.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtSecondLine6.StripTabsFromClipboardText = True
        Me.qtxtSecondLine6.TabIndex = 23
        '
        'TeltanorLabel4
        '
        Me.TeltanorLabel4.AutoSize = True
        Me.TeltanorLabel4.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel4.BorderWidth = 1.3!
        Me.TeltanorLabel4.Location = New System.Drawing.Point(98, 164)
        Me.TeltanorLabel4.Name = "TeltanorLabel4"
        Me.TeltanorLabel4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.Size = New System.Drawing.Size(36, 13)
        Me.TeltanorLabel4.TabIndex = 368
        Me.TeltanorLabel4.Text = "Line 2"
        Me.TeltanorLabel4.WillDrawBorder = True
        '
        'qtxtSecondLine5
        '
        Me.qtxtSecondLine5.AllowNegativeNumbers = False
        Me.qtxtSecondLine5.AssociateLabel = Nothing
        Me.qtxtSecondLine5.AssociateLabelAutoSize = False
        Me.qtxtSecondLine5.AssociateLabelHighlightOnFocus = False
        Me.qtxtSecondLine5.AssociateLabelPadding = 0
        Me.qtxtSecondLine5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.RightCentered
        Me.qtxtSecondLine5.AssociateLabelText = Nothing
        Me.qtxtSecondLine5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSecondLine5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSecondLine5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSecondLine5.ChangeBackColorOnFocus = True
        Me.qtxtSecondLine5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtSecondLine5.Editable = True
        Me.qtxtSecondLine5.EnforceLowerCase = False
        Me.qtxtSecondLine5.EnforceNormalCase = False
        Me.qtxtSecondLine5.EnforceUpperCase = False
        Me.qtxtSecondLine5.HasAssociateLabel = False
        Me.qtxtSecondLine5.Location = New System.Drawing.Point(284, 161)
        Me.qtxtSecondLine5.MaxLength = 2
        Me.qtxtSecondLine5.MoneyPrecision = 2
        Me.qtxtSecondLine5.Name = "qtxtSecondLine5"
        Me.qtxtSecondLine5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSecondLine5.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtSecondLine5.StripTabsFromClipboardText = True
        Me.qtxtSecondLine5.TabIndex = 22
        '
        'qtxtSecondLine4
        '
        Me.qtxtSecondLine4.AllowNegativeNumbers = False
        Me.qtxtSecondLine4.AssociateLabel = Nothing
        Me.qtxtSecondLine4.AssociateLabelAutoSize = False
        Me.qtxtSecondLine4.AssociateLabelHighlightOnFocus = False
        Me.qtxtSecondLine4.AssociateLabelPadding = 0
        Me.qtxtSecondLine4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.RightCentered
        Me.qtxtSecondLine4.AssociateLabelText = Nothing
        Me.qtxtSecondLine4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSecondLine4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSecondLine4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSecondLine4.ChangeBackColorOnFocus = True
        Me.qtxtSecondLine4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtSecondLine4.Editable = True
        Me.qtxtSecondLine4.EnforceLowerCase = False
        Me.qtxtSecondLine4.EnforceNormalCase = False
        Me.qtxtSecondLine4.EnforceUpperCase = False
        Me.qtxtSecondLine4.HasAssociateLabel = False
        Me.qtxtSecondLine4.Location = New System.Drawing.Point(248, 161)
        Me.qtxtSecondLine4.MaxLength = 2
        Me.qtxtSecondLine4.MoneyPrecision = 2
        Me.qtxtSecondLine4.Name = "qtxtSecondLine4"
        Me.qtxtSecondLine4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSecondLine4.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtSecondLine4.StripTabsFromClipboardText = True
        Me.qtxtSecondLine4.TabIndex = 21
        '
        'qtxtSecondLine3
        '
        Me.qtxtSecondLine3.AcceptsReturn = True
        Me.qtxtSecondLine3.AllowNegativeNumbers = False
        Me.qtxtSecondLine3.AssociateLabel = Nothing
        Me.qtxtSecondLine3.AssociateLabelAutoSize = False
        Me.qtxtSecondLine3.AssociateLabelHighlightOnFocus = False
        Me.qtxtSecondLine3.AssociateLabelPadding = 0
        Me.qtxtSecondLine3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.RightCentered
        Me.qtxtSecondLine3.AssociateLabelText = Nothing
        Me.qtxtSecondLine3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSecondLine3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSecondLine3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSecondLine3.ChangeBackColorOnFocus = True
        Me.qtxtSecondLine3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtSecondLine3.Editable = True
        Me.qtxtSecondLine3.EnforceLowerCase = False
        Me.qtxtSecondLine3.EnforceNormalCase = False
        Me.qtxtSecondLine3.EnforceUpperCase = False
        Me.qtxtSecondLine3.HasAssociateLabel = False
        Me.qtxtSecondLine3.Location = New System.Drawing.Point(212, 161)
        Me.qtxtSecondLine3.MaxLength = 2
        Me.qtxtSecondLine3.MoneyPrecision = 2
        Me.qtxtSecondLine3.Name = "qtxtSecondLine3"
        Me.qtxtSecondLine3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSecondLine3.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtSecondLine3.StripTabsFromClipboardText = True
        Me.qtxtSecondLine3.TabIndex = 20
        '
        'qtxtSecondLine2
        '
        Me.qtxtSecondLine2.AllowNegativeNumbers = False
        Me.qtxtSecondLine2.AssociateLabel = Nothing
        Me.qtxtSecondLine2.AssociateLabelAutoSize = False
        Me.qtxtSecondLine2.AssociateLabelHighlightOnFocus = False
        Me.qtxtSecondLine2.AssociateLabelPadding = 0
        Me.qtxtSecondLine2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.RightCentered
        Me.qtxtSecondLine2.AssociateLabelText = Nothing
        Me.qtxtSecondLine2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSecondLine2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSecondLine2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSecondLine2.ChangeBackColorOnFocus = True
        Me.qtxtSecondLine2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtSecondLine2.Editable = True
        Me.qtxtSecondLine2.EnforceLowerCase = False
        Me.qtxtSecondLine2.EnforceNormalCase = False
        Me.qtxtSecondLine2.EnforceUpperCase = False
        Me.qtxtSecondLine2.HasAssociateLabel = False
        Me.qtxtSecondLine2.Location = New System.Drawing.Point(176, 161)
        Me.qtxtSecondLine2.MaxLength = 2
        Me.qtxtSecondLine2.MoneyPrecision = 2
        Me.qtxtSecondLine2.Name = "qtxtSecondLine2"
        Me.qtxtSecondLine2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSecondLine2.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtSecondLine2.StripTabsFromClipboardText = True
        Me.qtxtSecondLine2.TabIndex = 19
        '
        'qtxtSecondLine1
        '
        Me.qtxtSecondLine1.AllowNegativeNumbers = False
        Me.qtxtSecondLine1.AssociateLabel = Nothing
        Me.qtxtSecondLine1.AssociateLabelAutoSize = False
        Me.qtxtSecondLine1.AssociateLabelHighlightOnFocus = False
        Me.qtxtSecondLine1.AssociateLabelPadding = 0
        Me.qtxtSecondLine1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.RightCentered
        Me.qtxtSecondLine1.AssociateLabelText = Nothing
        Me.qtxtSecondLine1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSecondLine1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSecondLine1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSecondLine1.ChangeBackColorOnFocus = True
        Me.qtxtSecondLine1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtSecondLine1.Editable = True
        Me.qtxtSecondLine1.EnforceLowerCase = False
        Me.qtxtSecondLine1.EnforceNormalCase = False
        Me.qtxtSecondLine1.EnforceUpperCase = False
        Me.qtxtSecondLine1.HasAssociateLabel = False
        Me.qtxtSecondLine1.Location = New System.Drawing.Point(140, 161)
        Me.qtxtSecondLine1.MaxLength = 2
        Me.qtxtSecondLine1.MoneyPrecision = 2
        Me.qtxtSecondLine1.Name = "qtxtSecondLine1"
        Me.qtxtSecondLine1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSecondLine1.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtSecondLine1.StripTabsFromClipboardText = True
        Me.qtxtSecondLine1.TabIndex = 18
        '
        'qbttnLine2
        '
        Me.qbttnLine2.Location = New System.Drawing.Point(49, 157)
        Me.qbttnLine2.Name = "qbttnLine2"
        Me.qbttnLine2.Size = New System.Drawing.Size(26, 26)
        Me.qbttnLine2.TabIndex = 369
        Me.qbttnLine2.TabStop = False
        Me.qbttnLine2.UseVisualStyleBackColor = True
        '
        'qtxtFirstline9
        '
        Me.qtxtFirstline9.AllowNegativeNumbers = False
        Me.qtxtFirstline9.AssociateLabel = Nothing
        Me.qtxtFirstline9.AssociateLabelAutoSize = False
        Me.qtxtFirstline9.AssociateLabelHighlightOnFocus = False
        Me.qtxtFirstline9.AssociateLabelPadding = 0
        Me.qtxtFirstline9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.RightCentered
        Me.qtxtFirstline9.AssociateLabelText = Nothing
        Me.qtxtFirstline9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFirstline9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFirstline9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFirstline9.ChangeBackColorOnFocus = True
        Me.qtxtFirstline9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtFirstline9.Editable = True
        Me.qtxtFirstline9.EnforceLowerCase = False
        Me.qtxtFirstline9.EnforceNormalCase = False
        Me.qtxtFirstline9.EnforceUpperCase = False
        Me.qtxtFirstline9.HasAssociateLabel = False
        Me.qtxtFirstline9.Location = New System.Drawing.Point(428, 129)
        Me.qtxtFirstline9.MaxLength = 2
        Me.qtxtFirstline9.MoneyPrecision = 2
        Me.qtxtFirstline9.Name = "qtxtFirstline9"
        Me.qtxtFirstline9.Size = New System.Drawing.Size(30, 20)
        Me.qtxtFirstline9.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtFirstline9.StripTabsFromClipboardText = True
        Me.qtxtFirstline9.TabIndex = 17
        '
        'qtxtFirstline8
        '
        Me.qtxtFirstline8.AllowNegativeNumbers = False
        Me.qtxtFirstline8.AssociateLabel = Nothing
        Me.qtxtFirstline8.AssociateLabelAutoSize = False
        Me.qtxtFirstline8.AssociateLabelHighlightOnFocus = False
        Me.qtxtFirstline8.AssociateLabelPadding = 0
        Me.qtxtFirstline8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.RightCentered
        Me.qtxtFirstline8.AssociateLabelText = Nothing
        Me.qtxtFirstline8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFirstline8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFirstline8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFirstline8.ChangeBackColorOnFocus = True
        Me.qtxtFirstline8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtFirstline8.Editable = True
        Me.qtxtFirstline8.EnforceLowerCase = False
        Me.qtxtFirstline8.EnforceNormalCase = False
        Me.qtxtFirstline8.EnforceUpperCase = False
        Me.qtxtFirstline8.HasAssociateLabel = False
        Me.qtxtFirstline8.Location = New System.Drawing.Point(392, 129)
        Me.qtxtFirstline8.MaxLength = 2
        Me.qtxtFirstline8.MoneyPrecision = 2
        Me.qtxtFirstline8.Name = "qtxtFirstline8"
        Me.qtxtFirstline8.Size = New System.Drawing.Size(30, 20)
        Me.qtxtFirstline8.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtFirstline8.StripTabsFromClipboardText = True
        Me.qtxtFirstline8.TabIndex = 16
        '
        'qtxtFirstline7
        '
        Me.qtxtFirstline7.AcceptsReturn = True
        Me.qtxtFirstline7.AllowNegativeNumbers = False
        Me.qtxtFirstline7.AssociateLabel = Nothing
        Me.qtxtFirstline7.AssociateLabelAutoSize = False
        Me.qtxtFirstline7.AssociateLabelHighlightOnFocus = False
        Me.qtxtFirstline7.AssociateLabelPadding = 0
        Me.qtxtFirstline7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.RightCentered
        Me.qtxtFirstline7.AssociateLabelText = Nothing
        Me.qtxtFirstline7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFirstline7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFirstline7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFirstline7.ChangeBackColorOnFocus = True
        Me.qtxtFirstline7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtFirstline7.Editable = True
        Me.qtxtFirstline7.EnforceLowerCase = False
        Me.qtxtFirstline7.EnforceNormalCase = False
        Me.qtxtFirstline7.EnforceUpperCase = False
        Me.qtxtFirstline7.HasAssociateLabel = False
        Me.qtxtFirstline7.Location = New System.Drawing.Point(356, 129)
        Me.qtxtFirstline7.MaxLength = 2
        Me.qtxtFirstline7.MoneyPrecision = 2
        Me.qtxtFirstline7.Name = "qtxtFirstline7"
        Me.qtxtFirstline7.Size = New System.Drawing.Size(30, 20)
        Me.qtxtFirstline7.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtFirstline7.StripTabsFromClipboardText = True
        Me.qtxtFirstline7.TabIndex = 15
        '
        'qtxtFirstline6
        '
        Me.qtxtFirstline6.AllowNegativeNumbers = False
        Me.qtxtFirstline6.AssociateLabel = Nothing
        Me.qtxtFirstline6.AssociateLabelAutoSize = False
        Me.qtxtFirstline6.AssociateLabelHighlightOnFocus = False
        Me.qtxtFirstline6.AssociateLabelPadding = 0
        Me.qtxtFirstline6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.RightCentered
        Me.qtxtFirstline6.AssociateLabelText = Nothing
        Me.qtxtFirstline6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFirstline6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFirstline6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFirstline6.ChangeBackColorOnFocus = True
        Me.qtxtFirstline6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtFirstline6.Editable = True
        Me.qtxtFirstline6.EnforceLowerCase = False
        Me.qtxtFirstline6.EnforceNormalCase = False
        Me.qtxtFirstline6.EnforceUpperCase = False
        Me.qtxtFirstline6.HasAssociateLabel = False
        Me.qtxtFirstline6.Location = New System.Drawing.Point(320, 129)
        Me.qtxtFirstline6.MaxLength = 2
        Me.qtxtFirstline6.MoneyPrecision = 2
        Me.qtxtFirstline6.Name = "qtxtFirstline6"
        Me.qtxtFirstline6.Size = New System.Drawing.Size(30, 20)
        Me.qtxtFirstline6.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtFirstline6.StripTabsFromClipboardText = True
        Me.qtxtFirstline6.TabIndex = 14
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(98, 132)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(36, 13)
        Me.TeltanorLabel1.TabIndex = 8
        Me.TeltanorLabel1.Text = "Line 1"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'qtxtFirstline5
        '
        Me.qtxtFirstline5.AllowNegativeNumbers = False
        Me.qtxtFirstline5.AssociateLabel = Nothing
        Me.qtxtFirstline5.AssociateLabelAutoSize = False
        Me.qtxtFirstline5.AssociateLabelHighlightOnFocus = False
        Me.qtxtFirstline5.AssociateLabelPadding = 0
        Me.qtxtFirstline5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.RightCentered
        Me.qtxtFirstline5.AssociateLabelText = Nothing
        Me.qtxtFirstline5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFirstline5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFirstline5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFirstline5.ChangeBackColorOnFocus = True
        Me.qtxtFirstline5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtFirstline5.Editable = True
        Me.qtxtFirstline5.EnforceLowerCase = False
        Me.qtxtFirstline5.EnforceNormalCase = False
        Me.qtxtFirstline5.EnforceUpperCase = False
        Me.qtxtFirstline5.HasAssociateLabel = False
        Me.qtxtFirstline5.Location = New System.Drawing.Point(284, 129)
        Me.qtxtFirstline5.MaxLength = 2
        Me.qtxtFirstline5.MoneyPrecision = 2
        Me.qtxtFirstline5.Name = "qtxtFirstline5"
        Me.qtxtFirstline5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtFirstline5.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtFirstline5.StripTabsFromClipboardText = True
        Me.qtxtFirstline5.TabIndex = 13
        '
        'qtxtFirstline4
        '
        Me.qtxtFirstline4.AllowNegativeNumbers = False
        Me.qtxtFirstline4.AssociateLabel = Nothing
        Me.qtxtFirstline4.AssociateLabelAutoSize = False
        Me.qtxtFirstline4.AssociateLabelHighlightOnFocus = False
        Me.qtxtFirstline4.AssociateLabelPadding = 0
        Me.qtxtFirstline4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.RightCentered
        Me.qtxtFirstline4.AssociateLabelText = Nothing
        Me.qtxtFirstline4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFirstline4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFirstline4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFirstline4.ChangeBackColorOnFocus = True
        Me.qtxtFirstline4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtFirstline4.Editable = True
        Me.qtxtFirstline4.EnforceLowerCase = False
        Me.qtxtFirstline4.EnforceNormalCase = False
        Me.qtxtFirstline4.EnforceUpperCase = False
        Me.qtxtFirstline4.HasAssociateLabel = False
        Me.qtxtFirstline4.Location = New System.Drawing.Point(248, 129)
        Me.qtxtFirstline4.MaxLength = 2
        Me.qtxtFirstline4.MoneyPrecision = 2
        Me.qtxtFirstline4.Name = "qtxtFirstline4"
        Me.qtxtFirstline4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtFirstline4.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtFirstline4.StripTabsFromClipboardText = True
        Me.qtxtFirstline4.TabIndex = 12
        '
        'qtxtFirstline3
        '
        Me.qtxtFirstline3.AcceptsReturn = True
        Me.qtxtFirstline3.AllowNegativeNumbers = False
        Me.qtxtFirstline3.AssociateLabel = Nothing
        Me.qtxtFirstline3.AssociateLabelAutoSize = False
        Me.qtxtFirstline3.AssociateLabelHighlightOnFocus = False
        Me.qtxtFirstline3.AssociateLabelPadding = 0
        Me.qtxtFirstline3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.RightCentered
        Me.qtxtFirstline3.AssociateLabelText = Nothing
        Me.qtxtFirstline3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFirstline3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFirstline3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFirstline3.ChangeBackColorOnFocus = True
        Me.qtxtFirstline3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtFirstline3.Editable = True
        Me.qtxtFirstline3.EnforceLowerCase = False
        Me.qtxtFirstline3.EnforceNormalCase = False
        Me.qtxtFirstline3.EnforceUpperCase = False
        Me.qtxtFirstline3.HasAssociateLabel = False
        Me.qtxtFirstline3.Location = New System.Drawing.Point(212, 129)
        Me.qtxtFirstline3.MaxLength = 2
        Me.qtxtFirstline3.MoneyPrecision = 2
        Me.qtxtFirstline3.Name = "qtxtFirstline3"
        Me.qtxtFirstline3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtFirstline3.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtFirstline3.StripTabsFromClipboardText = True
        Me.qtxtFirstline3.TabIndex = 11
        '
        'qtxtFirstline2
        '
        Me.qtxtFirstline2.AllowNegativeNumbers = False
        Me.qtxtFirstline2.AssociateLabel = Nothing
        Me.qtxtFirstline2.AssociateLabelAutoSize = False
        Me.qtxtFirstline2.AssociateLabelHighlightOnFocus = False
        Me.qtxtFirstline2.AssociateLabelPadding = 0
        Me.qtxtFirstline2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.RightCentered
        Me.qtxtFirstline2.AssociateLabelText = Nothing
        Me.qtxtFirstline2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFirstline2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFirstline2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFirstline2.ChangeBackColorOnFocus = True
        Me.qtxtFirstline2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtFirstline2.Editable = True
        Me.qtxtFirstline2.EnforceLowerCase = False
        Me.qtxtFirstline2.EnforceNormalCase = False
        Me.qtxtFirstline2.EnforceUpperCase = False
        Me.qtxtFirstline2.HasAssociateLabel = False
        Me.qtxtFirstline2.Location = New System.Drawing.Point(176, 129)
        Me.qtxtFirstline2.MaxLength = 2
        Me.qtxtFirstline2.MoneyPrecision = 2
        Me.qtxtFirstline2.Name = "qtxtFirstline2"
        Me.qtxtFirstline2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtFirstline2.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtFirstline2.StripTabsFromClipboardText = True
        Me.qtxtFirstline2.TabIndex = 10
        '
        'qtxtFirstline1
        '
        Me.qtxtFirstline1.AllowNegativeNumbers = False
        Me.qtxtFirstline1.AssociateLabel = Nothing
        Me.qtxtFirstline1.AssociateLabelAutoSize = False
        Me.qtxtFirstline1.AssociateLabelHighlightOnFocus = False
        Me.qtxtFirstline1.AssociateLabelPadding = 0
        Me.qtxtFirstline1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.RightCentered
        Me.qtxtFirstline1.AssociateLabelText = Nothing
        Me.qtxtFirstline1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFirstline1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFirstline1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFirstline1.ChangeBackColorOnFocus = True
        Me.qtxtFirstline1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtFirstline1.Editable = True
        Me.qtxtFirstline1.EnforceLowerCase = False
        Me.qtxtFirstline1.EnforceNormalCase = False
        Me.qtxtFirstline1.EnforceUpperCase = False
        Me.qtxtFirstline1.HasAssociateLabel = False
        Me.qtxtFirstline1.Location = New System.Drawing.Point(140, 129)
        Me.qtxtFirstline1.MaxLength = 2
        Me.qtxtFirstline1.MoneyPrecision = 2
        Me.qtxtFirstline1.Name = "qtxtFirstline1"
        Me.qtxtFirstline1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtFirstline1.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtFirstline1.StripTabsFromClipboardText = True
        Me.qtxtFirstline1.TabIndex = 9
        '
        'qbttnLine1
        '
        Me.qbttnLine1.Location = New System.Drawing.Point(49, 125)
        Me.qbttnLine1.Name = "qbttnLine1"
        Me.qbttnLine1.Size = New System.Drawing.Size(26, 26)
        Me.qbttnLine1.TabIndex = 367
        Me.qbttnLine1.TabStop = False
        Me.qbttnLine1.UseVisualStyleBackColor = True
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = True
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = 1.3!
        Me.TeltanorLabel2.Location = New System.Drawing.Point(81, 100)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(53, 13)
        Me.TeltanorLabel2.TabIndex = 364
        Me.TeltanorLabel2.Text = "Pay Code"
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'qtxtPayCode5
        '
        Me.qtxtPayCode5.AllowNegativeNumbers = False
        Me.qtxtPayCode5.AssociateLabel = Nothing
        Me.qtxtPayCode5.AssociateLabelAutoSize = False
        Me.qtxtPayCode5.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode5.AssociateLabelPadding = 0
        Me.qtxtPayCode5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.RightCentered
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
        Me.qtxtPayCode5.Location = New System.Drawing.Point(284, 97)
        Me.qtxtPayCode5.MaxLength = 2
        Me.qtxtPayCode5.MoneyPrecision = 2
        Me.qtxtPayCode5.Name = "qtxtPayCode5"
        Me.qtxtPayCode5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPayCode5.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPayCode5.StripTabsFromClipboardText = True
        Me.qtxtPayCode5.TabIndex = 7
        '
        'qtxtPayCode4
        '
        Me.qtxtPayCode4.AllowNegativeNumbers = False
        Me.qtxtPayCode4.AssociateLabel = Nothing
        Me.qtxtPayCode4.AssociateLabelAutoSize = False
        Me.qtxtPayCode4.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode4.AssociateLabelPadding = 0
        Me.qtxtPayCode4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.RightCentered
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
        Me.qtxtPayCode4.Location = New System.Drawing.Point(248, 97)
        Me.qtxtPayCode4.MaxLength = 2
        Me.qtxtPayCode4.MoneyPrecision = 2
        Me.qtxtPayCode4.Name = "qtxtPayCode4"
        Me.qtxtPayCode4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPayCode4.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPayCode4.StripTabsFromClipboardText = True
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
        Me.qtxtPayCode3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.RightCentered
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
        Me.qtxtPayCode3.Location = New System.Drawing.Point(212, 97)
        Me.qtxtPayCode3.MaxLength = 2
        Me.qtxtPayCode3.MoneyPrecision = 2
        Me.qtxtPayCode3.Name = "qtxtPayCode3"
        Me.qtxtPayCode3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPayCode3.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPayCode3.StripTabsFromClipboardText = True
        Me.qtxtPayCode3.TabIndex = 5
        '
        'qtxtPayCode2
        '
        Me.qtxtPayCode2.AllowNegativeNumbers = False
        Me.qtxtPayCode2.AssociateLabel = Nothing
        Me.qtxtPayCode2.AssociateLabelAutoSize = False
        Me.qtxtPayCode2.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode2.AssociateLabelPadding = 0
        Me.qtxtPayCode2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.RightCentered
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
        Me.qtxtPayCode2.Location = New System.Drawing.Point(176, 97)
        Me.qtxtPayCode2.MaxLength = 2
        Me.qtxtPayCode2.MoneyPrecision = 2
        Me.qtxtPayCode2.Name = "qtxtPayCode2"
        Me.qtxtPayCode2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPayCode2.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPayCode2.StripTabsFromClipboardText = True
        Me.qtxtPayCode2.TabIndex = 4
        '
        'qtxtPayCode1
        '
        Me.qtxtPayCode1.AllowNegativeNumbers = False
        Me.qtxtPayCode1.AssociateLabel = Nothing
        Me.qtxtPayCode1.AssociateLabelAutoSize = False
        Me.qtxtPayCode1.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode1.AssociateLabelPadding = 0
        Me.qtxtPayCode1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.RightCentered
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
        Me.qtxtPayCode1.Location = New System.Drawing.Point(140, 97)
        Me.qtxtPayCode1.MaxLength = 2
        Me.qtxtPayCode1.MoneyPrecision = 2
        Me.qtxtPayCode1.Name = "qtxtPayCode1"
        Me.qtxtPayCode1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPayCode1.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPayCode1.StripTabsFromClipboardText = True
        Me.qtxtPayCode1.TabIndex = 3
        '
        'qbttnPayCode
        '
        Me.qbttnPayCode.Location = New System.Drawing.Point(49, 93)
        Me.qbttnPayCode.Name = "qbttnPayCode"
        Me.qbttnPayCode.Size = New System.Drawing.Size(26, 26)
        Me.qbttnPayCode.TabIndex = 365
        Me.qbttnPayCode.TabStop = False
        Me.qbttnPayCode.UseVisualStyleBackColor = True
        '
        'qcmbBxSort
        '
        Me.qcmbBxSort.AssociateLabel = Nothing
        Me.qcmbBxSort.AssociateLabelAutoSize = False
    End Sub

End Class
