Partial Public Class ucPaysub
    Inherits System.Windows.Forms.UserControl

#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'qtxtBxSSN2T
        '
        Me.qtxtBxSSN2T.Location = New System.Drawing.Point(355, 140)
        Me.qtxtBxSSN2T.MaxLength = 4
        Me.qtxtBxSSN2T.MoneyPrecision = 2
        Me.qtxtBxSSN2T.Name = "qtxtBxSSN2T"
        Me.qtxtBxSSN2T.Size = New System.Drawing.Size(38, 20)
        Me.qtxtBxSSN2T.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxSSN2T.StripTabsFromClipboardText = True
        Me.qtxtBxSSN2T.TabIndex = 45
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.AutoSize = True
        Me.TeltanorLabel3.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel3.BorderWidth = 1.3!
        Me.TeltanorLabel3.Location = New System.Drawing.Point(344, 143)
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel3.TabIndex = 44
        Me.TeltanorLabel3.Text = "-"
        Me.TeltanorLabel3.WillDrawBorder = True
        '
        'TeltanorLabel4
        '
        Me.TeltanorLabel4.AutoSize = True
        Me.TeltanorLabel4.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel4.BorderWidth = 1.3!
        Me.TeltanorLabel4.Location = New System.Drawing.Point(310, 143)
        Me.TeltanorLabel4.Name = "TeltanorLabel4"
        Me.TeltanorLabel4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel4.TabIndex = 43
        Me.TeltanorLabel4.Text = "-"
        Me.TeltanorLabel4.WillDrawBorder = True
        '
        'qtxtBxSSN2S
        '
        Me.qtxtBxSSN2S.AllowNegativeNumbers = False
        Me.qtxtBxSSN2S.AssociateLabel = Nothing
        Me.qtxtBxSSN2S.AssociateLabelAutoSize = False
        Me.qtxtBxSSN2S.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxSSN2S.AssociateLabelPadding = 0
        Me.qtxtBxSSN2S.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NotSet
        Me.qtxtBxSSN2S.AssociateLabelText = Nothing
        Me.qtxtBxSSN2S.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxSSN2S.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxSSN2S.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxSSN2S.ChangeBackColorOnFocus = True
        Me.qtxtBxSSN2S.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumbersOnly
        Me.qtxtBxSSN2S.Editable = True
        Me.qtxtBxSSN2S.EnforceLowerCase = False
        Me.qtxtBxSSN2S.EnforceNormalCase = False
        Me.qtxtBxSSN2S.EnforceUpperCase = False
        Me.qtxtBxSSN2S.HasAssociateLabel = False
        Me.qtxtBxSSN2S.Location = New System.Drawing.Point(321, 140)
        Me.qtxtBxSSN2S.MaxLength = 2
        Me.qtxtBxSSN2S.MoneyPrecision = 2
        Me.qtxtBxSSN2S.Name = "qtxtBxSSN2S"
        Me.qtxtBxSSN2S.Size = New System.Drawing.Size(22, 20)
        Me.qtxtBxSSN2S.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxSSN2S.StripTabsFromClipboardText = True
        Me.qtxtBxSSN2S.TabIndex = 42
        '
        'qtxtBxSSN2F
        '
        Me.qtxtBxSSN2F.AllowNegativeNumbers = False
        Me.qtxtBxSSN2F.AssociateLabel = Nothing
        Me.qtxtBxSSN2F.AssociateLabelAutoSize = False
        Me.qtxtBxSSN2F.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxSSN2F.AssociateLabelPadding = 0
        Me.qtxtBxSSN2F.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NotSet
        Me.qtxtBxSSN2F.AssociateLabelText = Nothing
        Me.qtxtBxSSN2F.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxSSN2F.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxSSN2F.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxSSN2F.ChangeBackColorOnFocus = True
        Me.qtxtBxSSN2F.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumbersOnly
        Me.qtxtBxSSN2F.Editable = True
        Me.qtxtBxSSN2F.EnforceLowerCase = False
        Me.qtxtBxSSN2F.EnforceNormalCase = False
        Me.qtxtBxSSN2F.EnforceUpperCase = False
        Me.qtxtBxSSN2F.HasAssociateLabel = False
        Me.qtxtBxSSN2F.Location = New System.Drawing.Point(281, 140)
        Me.qtxtBxSSN2F.MaxLength = 3
        Me.qtxtBxSSN2F.MoneyPrecision = 2
        Me.qtxtBxSSN2F.Name = "qtxtBxSSN2F"
        Me.qtxtBxSSN2F.Size = New System.Drawing.Size(29, 20)
        Me.qtxtBxSSN2F.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxSSN2F.StripTabsFromClipboardText = True
        Me.qtxtBxSSN2F.TabIndex = 41
        '
        'qtxtBxSSN1T
        '
        Me.qtxtBxSSN1T.AllowNegativeNumbers = False
        Me.qtxtBxSSN1T.AssociateLabel = Nothing
        Me.qtxtBxSSN1T.AssociateLabelAutoSize = False
        Me.qtxtBxSSN1T.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxSSN1T.AssociateLabelPadding = 0
        Me.qtxtBxSSN1T.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NotSet
        Me.qtxtBxSSN1T.AssociateLabelText = Nothing
        Me.qtxtBxSSN1T.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxSSN1T.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxSSN1T.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxSSN1T.ChangeBackColorOnFocus = True
        Me.qtxtBxSSN1T.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumbersOnly
        Me.qtxtBxSSN1T.Editable = True
        Me.qtxtBxSSN1T.EnforceLowerCase = False
        Me.qtxtBxSSN1T.EnforceNormalCase = False
        Me.qtxtBxSSN1T.EnforceUpperCase = False
        Me.qtxtBxSSN1T.HasAssociateLabel = False
        Me.qtxtBxSSN1T.Location = New System.Drawing.Point(186, 140)
        Me.qtxtBxSSN1T.MaxLength = 4
        Me.qtxtBxSSN1T.MoneyPrecision = 2
        Me.qtxtBxSSN1T.Name = "qtxtBxSSN1T"
        Me.qtxtBxSSN1T.Size = New System.Drawing.Size(38, 20)
        Me.qtxtBxSSN1T.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxSSN1T.StripTabsFromClipboardText = True
        Me.qtxtBxSSN1T.TabIndex = 40
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = True
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = 1.3!
        Me.TeltanorLabel2.Location = New System.Drawing.Point(175, 143)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel2.TabIndex = 39
        Me.TeltanorLabel2.Text = "-"
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(141, 143)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel1.TabIndex = 38
        Me.TeltanorLabel1.Text = "-"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'qtxtBxSSN1S
        '
        Me.qtxtBxSSN1S.AllowNegativeNumbers = False
        Me.qtxtBxSSN1S.AssociateLabel = Nothing
        Me.qtxtBxSSN1S.AssociateLabelAutoSize = False
        Me.qtxtBxSSN1S.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxSSN1S.AssociateLabelPadding = 0
        Me.qtxtBxSSN1S.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NotSet
        Me.qtxtBxSSN1S.AssociateLabelText = Nothing
        Me.qtxtBxSSN1S.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxSSN1S.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxSSN1S.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxSSN1S.ChangeBackColorOnFocus = True
        Me.qtxtBxSSN1S.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumbersOnly
        Me.qtxtBxSSN1S.Editable = True
        Me.qtxtBxSSN1S.EnforceLowerCase = False
        Me.qtxtBxSSN1S.EnforceNormalCase = False
        Me.qtxtBxSSN1S.EnforceUpperCase = False
        Me.qtxtBxSSN1S.HasAssociateLabel = False
        Me.qtxtBxSSN1S.Location = New System.Drawing.Point(152, 140)
        Me.qtxtBxSSN1S.MaxLength = 2
        Me.qtxtBxSSN1S.MoneyPrecision = 2
        Me.qtxtBxSSN1S.Name = "qtxtBxSSN1S"
        Me.qtxtBxSSN1S.Size = New System.Drawing.Size(22, 20)
        Me.qtxtBxSSN1S.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxSSN1S.StripTabsFromClipboardText = True
        Me.qtxtBxSSN1S.TabIndex = 37
        '
        'qtxtBxSSN1F
        '
        Me.qtxtBxSSN1F.AllowNegativeNumbers = False
        Me.qtxtBxSSN1F.AssociateLabel = Nothing
        Me.qtxtBxSSN1F.AssociateLabelAutoSize = False
        Me.qtxtBxSSN1F.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxSSN1F.AssociateLabelPadding = 0
        Me.qtxtBxSSN1F.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NotSet
        Me.qtxtBxSSN1F.AssociateLabelText = Nothing
        Me.qtxtBxSSN1F.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxSSN1F.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxSSN1F.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxSSN1F.ChangeBackColorOnFocus = True
        Me.qtxtBxSSN1F.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumbersOnly
        Me.qtxtBxSSN1F.Editable = True
        Me.qtxtBxSSN1F.EnforceLowerCase = False
        Me.qtxtBxSSN1F.EnforceNormalCase = False
        Me.qtxtBxSSN1F.EnforceUpperCase = False
        Me.qtxtBxSSN1F.HasAssociateLabel = False
        Me.qtxtBxSSN1F.Location = New System.Drawing.Point(112, 140)
        Me.qtxtBxSSN1F.MaxLength = 3
        Me.qtxtBxSSN1F.MoneyPrecision = 2
        Me.qtxtBxSSN1F.Name = "qtxtBxSSN1F"
        Me.qtxtBxSSN1F.Size = New System.Drawing.Size(29, 20)
        Me.qtxtBxSSN1F.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxSSN1F.StripTabsFromClipboardText = True
        Me.qtxtBxSSN1F.TabIndex = 36
        '
        'qlblSSN
        '
        Me.qlblSSN.AutoSize = True
        Me.qlblSSN.BorderColor = System.Drawing.Color.Blue
        Me.qlblSSN.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblSSN.BorderWidth = 1.3!
        Me.qlblSSN.Location = New System.Drawing.Point(72, 143)
        Me.qlblSSN.Name = "qlblSSN"
        Me.qlblSSN.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblSSN.Size = New System.Drawing.Size(34, 13)
        Me.qlblSSN.TabIndex = 35
        Me.qlblSSN.Text = "SSNs"
        Me.qlblSSN.WillDrawBorder = True
        '
        'qtxtBoxGrp
        '
        Me.qtxtBoxGrp.AllowNegativeNumbers = False
        Me.qtxtBoxGrp.AssociateLabel = Nothing
        Me.qtxtBoxGrp.AssociateLabelAutoSize = False
        Me.qtxtBoxGrp.AssociateLabelHighlightOnFocus = False
        Me.qtxtBoxGrp.AssociateLabelPadding = 0
        Me.qtxtBoxGrp.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NotSet
        Me.qtxtBoxGrp.AssociateLabelText = Nothing
        Me.qtxtBoxGrp.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxGrp.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxGrp.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBoxGrp.ChangeBackColorOnFocus = True
        Me.qtxtBoxGrp.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaAndNumbers
        Me.qtxtBoxGrp.Editable = True
        Me.qtxtBoxGrp.EnforceLowerCase = False
        Me.qtxtBoxGrp.EnforceNormalCase = False
        Me.qtxtBoxGrp.EnforceUpperCase = False
        Me.qtxtBoxGrp.HasAssociateLabel = False
        Me.qtxtBoxGrp.Location = New System.Drawing.Point(435, 116)
        Me.qtxtBoxGrp.MaxLength = 1
        Me.qtxtBoxGrp.MoneyPrecision = 2
        Me.qtxtBoxGrp.Name = "qtxtBoxGrp"
        Me.qtxtBoxGrp.Size = New System.Drawing.Size(15, 20)
        Me.qtxtBoxGrp.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBoxGrp.StripTabsFromClipboardText = True
        Me.qtxtBoxGrp.TabIndex = 34
        '
        'qlblGrp
        '
        Me.qlblGrp.AutoSize = True
        Me.qlblGrp.BorderColor = System.Drawing.Color.Blue
        Me.qlblGrp.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblGrp.BorderWidth = 1.3!
        Me.qlblGrp.Location = New System.Drawing.Point(393, 119)
        Me.qlblGrp.Name = "qlblGrp"
        Me.qlblGrp.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblGrp.Size = New System.Drawing.Size(36, 13)
        Me.qlblGrp.TabIndex = 33
        Me.qlblGrp.Text = "Group"
        Me.qlblGrp.WillDrawBorder = True
        '
        'qtxtBoxRet5
        '
        Me.qtxtBoxRet5.AllowNegativeNumbers = False
        Me.qtxtBoxRet5.AssociateLabel = Nothing
        Me.qtxtBoxRet5.AssociateLabelAutoSize = False
        Me.qtxtBoxRet5.AssociateLabelHighlightOnFocus = False
        Me.qtxtBoxRet5.AssociateLabelPadding = 0
        Me.qtxtBoxRet5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NotSet
        Me.qtxtBoxRet5.AssociateLabelText = Nothing
        Me.qtxtBoxRet5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxRet5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxRet5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBoxRet5.ChangeBackColorOnFocus = True
        Me.qtxtBoxRet5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaAndNumbers
        Me.qtxtBoxRet5.Editable = True
        Me.qtxtBoxRet5.EnforceLowerCase = False
        Me.qtxtBoxRet5.EnforceNormalCase = False
        Me.qtxtBoxRet5.EnforceUpperCase = False
        Me.qtxtBoxRet5.HasAssociateLabel = False
        Me.qtxtBoxRet5.Location = New System.Drawing.Point(537, 88)
        Me.qtxtBoxRet5.MaxLength = 2
        Me.qtxtBoxRet5.MoneyPrecision = 2
        Me.qtxtBoxRet5.Name = "qtxtBoxRet5"
        Me.qtxtBoxRet5.Size = New System.Drawing.Size(22, 20)
        Me.qtxtBoxRet5.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBoxRet5.StripTabsFromClipboardText = True
        Me.qtxtBoxRet5.TabIndex = 29
        '
        'qtxtBoxRet4
        '
        Me.qtxtBoxRet4.AllowNegativeNumbers = False
        Me.qtxtBoxRet4.AssociateLabel = Nothing
        Me.qtxtBoxRet4.AssociateLabelAutoSize = False
        Me.qtxtBoxRet4.AssociateLabelHighlightOnFocus = False
        Me.qtxtBoxRet4.AssociateLabelPadding = 0
        Me.qtxtBoxRet4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NotSet
        Me.qtxtBoxRet4.AssociateLabelText = Nothing
        Me.qtxtBoxRet4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxRet4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxRet4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBoxRet4.ChangeBackColorOnFocus = True
        Me.qtxtBoxRet4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaAndNumbers
        Me.qtxtBoxRet4.Editable = True
        Me.qtxtBoxRet4.EnforceLowerCase = False
        Me.qtxtBoxRet4.EnforceNormalCase = False
        Me.qtxtBoxRet4.EnforceUpperCase = False
        Me.qtxtBoxRet4.HasAssociateLabel = False
        Me.qtxtBoxRet4.Location = New System.Drawing.Point(512, 88)
        Me.qtxtBoxRet4.MaxLength = 2
        Me.qtxtBoxRet4.MoneyPrecision = 2
        Me.qtxtBoxRet4.Name = "qtxtBoxRet4"
        Me.qtxtBoxRet4.Size = New System.Drawing.Size(22, 20)
        Me.qtxtBoxRet4.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBoxRet4.StripTabsFromClipboardText = True
        Me.qtxtBoxRet4.TabIndex = 28
        '
        'qtxtBoxRet3
        '
        Me.qtxtBoxRet3.AllowNegativeNumbers = False
        Me.qtxtBoxRet3.AssociateLabel = Nothing
        Me.qtxtBoxRet3.AssociateLabelAutoSize = False
        Me.qtxtBoxRet3.AssociateLabelHighlightOnFocus = False
        Me.qtxtBoxRet3.AssociateLabelPadding = 0
        Me.qtxtBoxRet3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NotSet
        Me.qtxtBoxRet3.AssociateLabelText = Nothing
        Me.qtxtBoxRet3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxRet3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxRet3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBoxRet3.ChangeBackColorOnFocus = True
        Me.qtxtBoxRet3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaAndNumbers
        Me.qtxtBoxRet3.Editable = True
        Me.qtxtBoxRet3.EnforceLowerCase = False
        Me.qtxtBoxRet3.EnforceNormalCase = False
        Me.qtxtBoxRet3.EnforceUpperCase = False
        Me.qtxtBoxRet3.HasAssociateLabel = False
        Me.qtxtBoxRet3.Location = New System.Drawing.Point(487, 88)
        Me.qtxtBoxRet3.MaxLength = 2
        Me.qtxtBoxRet3.MoneyPrecision = 2
        Me.qtxtBoxRet3.Name = "qtxtBoxRet3"
        Me.qtxtBoxRet3.Size = New System.Drawing.Size(22, 20)
        Me.qtxtBoxRet3.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBoxRet3.StripTabsFromClipboardText = True
        Me.qtxtBoxRet3.TabIndex = 27
        '
        'qtxtBoxRet2
        '
        Me.qtxtBoxRet2.AllowNegativeNumbers = False
        Me.qtxtBoxRet2.AssociateLabel = Nothing
        Me.qtxtBoxRet2.AssociateLabelAutoSize = False
        Me.qtxtBoxRet2.AssociateLabelHighlightOnFocus = False
        Me.qtxtBoxRet2.AssociateLabelPadding = 0
        Me.qtxtBoxRet2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NotSet
        Me.qtxtBoxRet2.AssociateLabelText = Nothing
        Me.qtxtBoxRet2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxRet2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxRet2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBoxRet2.ChangeBackColorOnFocus = True
        Me.qtxtBoxRet2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaAndNumbers
        Me.qtxtBoxRet2.Editable = True
        Me.qtxtBoxRet2.EnforceLowerCase = False
        Me.qtxtBoxRet2.EnforceNormalCase = False
        Me.qtxtBoxRet2.EnforceUpperCase = False
        Me.qtxtBoxRet2.HasAssociateLabel = False
        Me.qtxtBoxRet2.Location = New System.Drawing.Point(462, 88)
        Me.qtxtBoxRet2.MaxLength = 2
        Me.qtxtBoxRet2.MoneyPrecision = 2
        Me.qtxtBoxRet2.Name = "qtxtBoxRet2"
        Me.qtxtBoxRet2.Size = New System.Drawing.Size(22, 20)
        Me.qtxtBoxRet2.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBoxRet2.StripTabsFromClipboardText = True
        Me.qtxtBoxRet2.TabIndex = 26
        '
        'qtxtBoxRet1
        '
        Me.qtxtBoxRet1.AllowNegativeNumbers = False
        Me.qtxtBoxRet1.AssociateLabel = Nothing
        Me.qtxtBoxRet1.AssociateLabelAutoSize = False
        Me.qtxtBoxRet1.AssociateLabelHighlightOnFocus = False
        Me.qtxtBoxRet1.AssociateLabelPadding = 0
        Me.qtxtBoxRet1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NotSet
        Me.qtxtBoxRet1.AssociateLabelText = Nothing
        Me.qtxtBoxRet1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxRet1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxRet1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBoxRet1.ChangeBackColorOnFocus = True
        Me.qtxtBoxRet1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaAndNumbers
        Me.qtxtBoxRet1.Editable = True
        Me.qtxtBoxRet1.EnforceLowerCase = False
        Me.qtxtBoxRet1.EnforceNormalCase = False
        Me.qtxtBoxRet1.EnforceUpperCase = False
        Me.qtxtBoxRet1.HasAssociateLabel = False
        Me.qtxtBoxRet1.Location = New System.Drawing.Point(436, 88)
        Me.qtxtBoxRet1.MaxLength = 2
        Me.qtxtBoxRet1.MoneyPrecision = 2
        Me.qtxtBoxRet1.Name = "qtxtBoxRet1"
        Me.qtxtBoxRet1.Size = New System.Drawing.Size(22, 20)
        Me.qtxtBoxRet1.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBoxRet1.StripTabsFromClipboardText = True
        Me.qtxtBoxRet1.TabIndex = 25
        '
        'qlblRetSystem
        '
        Me.qlblRetSystem.AutoSize = True
        Me.qlblRetSystem.BorderColor = System.Drawing.Color.Blue
        Me.qlblRetSystem.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblRetSystem.BorderWidth = 1.3!
        Me.qlblRetSystem.Location = New System.Drawing.Point(369, 91)
        Me.qlblRetSystem.Name = "qlblRetSystem"
        Me.qlblRetSystem.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblRetSystem.Size = New System.Drawing.Size(61, 13)
        Me.qlblRetSystem.TabIndex = 24
        Me.qlblRetSystem.Text = "Ret System"
        Me.qlblRetSystem.WillDrawBorder = True
        '
        'qtxtBoxPayLocation5
        '
        Me.qtxtBoxPayLocation5.AllowNegativeNumbers = False
        Me.qtxtBoxPayLocation5.AssociateLabel = Nothing
        Me.qtxtBoxPayLocation5.AssociateLabelAutoSize = False
        Me.qtxtBoxPayLocation5.AssociateLabelHighlightOnFocus = False
        Me.qtxtBoxPayLocation5.AssociateLabelPadding = 0
        Me.qtxtBoxPayLocation5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NotSet
        Me.qtxtBoxPayLocation5.AssociateLabelText = Nothing
        Me.qtxtBoxPayLocation5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxPayLocation5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxPayLocation5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBoxPayLocation5.ChangeBackColorOnFocus = True
        Me.qtxtBoxPayLocation5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaAndNumbers
        Me.qtxtBoxPayLocation5.Editable = True
        Me.qtxtBoxPayLocation5.EnforceLowerCase = False
        Me.qtxtBoxPayLocation5.EnforceNormalCase = False
        Me.qtxtBoxPayLocation5.EnforceUpperCase = False
        Me.qtxtBoxPayLocation5.HasAssociateLabel = False
        Me.qtxtBoxPayLocation5.Location = New System.Drawing.Point(288, 91)
        Me.qtxtBoxPayLocation5.MaxLength = 4
        Me.qtxtBoxPayLocation5.MoneyPrecision = 2
        Me.qtxtBoxPayLocation5.Name = "qtxtBoxPayLocation5"
        Me.qtxtBoxPayLocation5.Size = New System.Drawing.Size(38, 20)
        Me.qtxtBoxPayLocation5.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBoxPayLocation5.StripTabsFromClipboardText = True
        Me.qtxtBoxPayLocation5.TabIndex = 23
        '
        'qtxtBoxPayLocation4
        '
        Me.qtxtBoxPayLocation4.AllowNegativeNumbers = False
        Me.qtxtBoxPayLocation4.AssociateLabel = Nothing
        Me.qtxtBoxPayLocation4.AssociateLabelAutoSize = False
        Me.qtxtBoxPayLocation4.AssociateLabelHighlightOnFocus = False
        Me.qtxtBoxPayLocation4.AssociateLabelPadding = 0
        Me.qtxtBoxPayLocation4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NotSet
        Me.qtxtBoxPayLocation4.AssociateLabelText = Nothing
        Me.qtxtBoxPayLocation4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxPayLocation4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxPayLocation4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBoxPayLocation4.ChangeBackColorOnFocus = True
        Me.qtxtBoxPayLocation4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaAndNumbers
        Me.qtxtBoxPayLocation4.Editable = True
        Me.qtxtBoxPayLocation4.EnforceLowerCase = False
        Me.qtxtBoxPayLocation4.EnforceNormalCase = False
        Me.qtxtBoxPayLocation4.EnforceUpperCase = False
        Me.qtxtBoxPayLocation4.HasAssociateLabel = False
        Me.qtxtBoxPayLocation4.Location = New System.Drawing.Point(244, 91)
        Me.qtxtBoxPayLocation4.MaxLength = 4
        Me.qtxtBoxPayLocation4.MoneyPrecision = 2
        Me.qtxtBoxPayLocation4.Name = "qtxtBoxPayLocation4"
        Me.qtxtBoxPayLocation4.Size = New System.Drawing.Size(38, 20)
        Me.qtxtBoxPayLocation4.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBoxPayLocation4.StripTabsFromClipboardText = True
        Me.qtxtBoxPayLocation4.TabIndex = 22
        '
        'qtxtBoxPayLocation3
        '
        Me.qtxtBoxPayLocation3.AllowNegativeNumbers = False
        Me.qtxtBoxPayLocation3.AssociateLabel = Nothing
        Me.qtxtBoxPayLocation3.AssociateLabelAutoSize = False
        Me.qtxtBoxPayLocation3.AssociateLabelHighlightOnFocus = False
        Me.qtxtBoxPayLocation3.AssociateLabelPadding = 0
        Me.qtxtBoxPayLocation3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NotSet
        Me.qtxtBoxPayLocation3.AssociateLabelText = Nothing
        Me.qtxtBoxPayLocation3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxPayLocation3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxPayLocation3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBoxPayLocation3.ChangeBackColorOnFocus = True
        Me.qtxtBoxPayLocation3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaAndNumbers
        Me.qtxtBoxPayLocation3.Editable = True
        Me.qtxtBoxPayLocation3.EnforceLowerCase = False
        Me.qtxtBoxPayLocation3.EnforceNormalCase = False
        Me.qtxtBoxPayLocation3.EnforceUpperCase = False
        Me.qtxtBoxPayLocation3.HasAssociateLabel = False
        Me.qtxtBoxPayLocation3.Location = New System.Drawing.Point(200, 91)
        Me.qtxtBoxPayLocation3.MaxLength = 4
        Me.qtxtBoxPayLocation3.MoneyPrecision = 2
        Me.qtxtBoxPayLocation3.Name = "qtxtBoxPayLocation3"
        Me.qtxtBoxPayLocation3.Size = New System.Drawing.Size(38, 20)
        Me.qtxtBoxPayLocation3.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBoxPayLocation3.StripTabsFromClipboardText = True
        Me.qtxtBoxPayLocation3.TabIndex = 21
        '
        'qtxtBoxPayLocation2
        '
        Me.qtxtBoxPayLocation2.AllowNegativeNumbers = False
        Me.qtxtBoxPayLocation2.AssociateLabel = Nothing
        Me.qtxtBoxPayLocation2.AssociateLabelAutoSize = False
        Me.qtxtBoxPayLocation2.AssociateLabelHighlightOnFocus = False
        Me.qtxtBoxPayLocation2.AssociateLabelPadding = 0
        Me.qtxtBoxPayLocation2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NotSet
        Me.qtxtBoxPayLocation2.AssociateLabelText = Nothing
        Me.qtxtBoxPayLocation2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxPayLocation2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxPayLocation2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBoxPayLocation2.ChangeBackColorOnFocus = True
        Me.qtxtBoxPayLocation2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaAndNumbers
        Me.qtxtBoxPayLocation2.Editable = True
        Me.qtxtBoxPayLocation2.EnforceLowerCase = False
        Me.qtxtBoxPayLocation2.EnforceNormalCase = False
        Me.qtxtBoxPayLocation2.EnforceUpperCase = False
        Me.qtxtBoxPayLocation2.HasAssociateLabel = False
        Me.qtxtBoxPayLocation2.Location = New System.Drawing.Point(156, 91)
        Me.qtxtBoxPayLocation2.MaxLength = 4
        Me.qtxtBoxPayLocation2.MoneyPrecision = 2
        Me.qtxtBoxPayLocation2.Name = "qtxtBoxPayLocation2"
        Me.qtxtBoxPayLocation2.Size = New System.Drawing.Size(38, 20)
        Me.qtxtBoxPayLocation2.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBoxPayLocation2.StripTabsFromClipboardText = True
        Me.qtxtBoxPayLocation2.TabIndex = 20
        '
        'qtxtBoxPayLocation1
        '
        Me.qtxtBoxPayLocation1.AllowNegativeNumbers = False
        Me.qtxtBoxPayLocation1.AssociateLabel = Nothing
        Me.qtxtBoxPayLocation1.AssociateLabelAutoSize = False
        Me.qtxtBoxPayLocation1.AssociateLabelHighlightOnFocus = False
        Me.qtxtBoxPayLocation1.AssociateLabelPadding = 0
        Me.qtxtBoxPayLocation1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NotSet
        Me.qtxtBoxPayLocation1.AssociateLabelText = Nothing
        Me.qtxtBoxPayLocation1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxPayLocation1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxPayLocation1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBoxPayLocation1.ChangeBackColorOnFocus = True
        Me.qtxtBoxPayLocation1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaAndNumbers
        Me.qtxtBoxPayLocation1.Editable = True
        Me.qtxtBoxPayLocation1.EnforceLowerCase = False
        Me.qtxtBoxPayLocation1.EnforceNormalCase = False
        Me.qtxtBoxPayLocation1.EnforceUpperCase = False
        Me.qtxtBoxPayLocation1.HasAssociateLabel = False
        Me.qtxtBoxPayLocation1.Location = New System.Drawing.Point(112, 91)
        Me.qtxtBoxPayLocation1.MaxLength = 4
        Me.qtxtBoxPayLocation1.MoneyPrecision = 2
        Me.qtxtBoxPayLocation1.Name = "qtxtBoxPayLocation1"
        Me.qtxtBoxPayLocation1.Size = New System.Drawing.Size(38, 20)
        Me.qtxtBoxPayLocation1.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBoxPayLocation1.StripTabsFromClipboardText = True
        Me.qtxtBoxPayLocation1.TabIndex = 19
        '
        'qlblPayLocation
        '
        Me.qlblPayLocation.AutoSize = True
        Me.qlblPayLocation.BorderColor = System.Drawing.Color.Blue
        Me.qlblPayLocation.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblPayLocation.BorderWidth = 1.3!
        Me.qlblPayLocation.Location = New System.Drawing.Point(37, 94)
        Me.qlblPayLocation.Name = "qlblPayLocation"
        Me.qlblPayLocation.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblPayLocation.Size = New System.Drawing.Size(69, 13)
        Me.qlblPayLocation.TabIndex = 18
        Me.qlblPayLocation.Text = "Pay Location"
        Me.qlblPayLocation.WillDrawBorder = True
        '
        'qtxtBoxPayCode5
        '
        Me.qtxtBoxPayCode5.AllowNegativeNumbers = False
        Me.qtxtBoxPayCode5.AssociateLabel = Nothing
        Me.qtxtBoxPayCode5.AssociateLabelAutoSize = False
        Me.qtxtBoxPayCode5.AssociateLabelHighlightOnFocus = False
        Me.qtxtBoxPayCode5.AssociateLabelPadding = 0
        Me.qtxtBoxPayCode5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NotSet
        Me.qtxtBoxPayCode5.AssociateLabelText = Nothing
        Me.qtxtBoxPayCode5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxPayCode5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxPayCode5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBoxPayCode5.ChangeBackColorOnFocus = True
        Me.qtxtBoxPayCode5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaAndNumbers
        Me.qtxtBoxPayCode5.Editable = True
        Me.qtxtBoxPayCode5.EnforceLowerCase = False
        Me.qtxtBoxPayCode5.EnforceNormalCase = False
        Me.qtxtBoxPayCode5.EnforceUpperCase = False
        Me.qtxtBoxPayCode5.HasAssociateLabel = False
        Me.qtxtBoxPayCode5.Location = New System.Drawing.Point(537, 65)
        Me.qtxtBoxPayCode5.MaxLength = 2
        Me.qtxtBoxPayCode5.MoneyPrecision = 2
        Me.qtxtBoxPayCode5.Name = "qtxtBoxPayCode5"
        Me.qtxtBoxPayCode5.Size = New System.Drawing.Size(22, 20)
        Me.qtxtBoxPayCode5.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBoxPayCode5.StripTabsFromClipboardText = True
        Me.qtxtBoxPayCode5.TabIndex = 17
        '
        'qtxtBoxPayCode4
        '
        Me.qtxtBoxPayCode4.AllowNegativeNumbers = False
        Me.qtxtBoxPayCode4.AssociateLabel = Nothing
        Me.qtxtBoxPayCode4.AssociateLabelAutoSize = False
        Me.qtxtBoxPayCode4.AssociateLabelHighlightOnFocus = False
        Me.qtxtBoxPayCode4.AssociateLabelPadding = 0
        Me.qtxtBoxPayCode4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NotSet
        Me.qtxtBoxPayCode4.AssociateLabelText = Nothing
        Me.qtxtBoxPayCode4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxPayCode4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxPayCode4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBoxPayCode4.ChangeBackColorOnFocus = True
        Me.qtxtBoxPayCode4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaAndNumbers
        Me.qtxtBoxPayCode4.Editable = True
        Me.qtxtBoxPayCode4.EnforceLowerCase = False
        Me.qtxtBoxPayCode4.EnforceNormalCase = False
        Me.qtxtBoxPayCode4.EnforceUpperCase = False
        Me.qtxtBoxPayCode4.HasAssociateLabel = False
        Me.qtxtBoxPayCode4.Location = New System.Drawing.Point(512, 65)
        Me.qtxtBoxPayCode4.MaxLength = 2
        Me.qtxtBoxPayCode4.MoneyPrecision = 2
        Me.qtxtBoxPayCode4.Name = "qtxtBoxPayCode4"
        Me.qtxtBoxPayCode4.Size = New System.Drawing.Size(22, 20)
        Me.qtxtBoxPayCode4.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBoxPayCode4.StripTabsFromClipboardText = True
        Me.qtxtBoxPayCode4.TabIndex = 16
        '
        'qtxtBoxPayCode3
        '
        Me.qtxtBoxPayCode3.AllowNegativeNumbers = False
        Me.qtxtBoxPayCode3.AssociateLabel = Nothing
        Me.qtxtBoxPayCode3.AssociateLabelAutoSize = False
        Me.qtxtBoxPayCode3.AssociateLabelHighlightOnFocus = False
        Me.qtxtBoxPayCode3.AssociateLabelPadding = 0
        Me.qtxtBoxPayCode3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NotSet
        Me.qtxtBoxPayCode3.AssociateLabelText = Nothing
        Me.qtxtBoxPayCode3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxPayCode3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxPayCode3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBoxPayCode3.ChangeBackColorOnFocus = True
        Me.qtxtBoxPayCode3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaAndNumbers
        Me.qtxtBoxPayCode3.Editable = True
        Me.qtxtBoxPayCode3.EnforceLowerCase = False
        Me.qtxtBoxPayCode3.EnforceNormalCase = False
        Me.qtxtBoxPayCode3.EnforceUpperCase = False
        Me.qtxtBoxPayCode3.HasAssociateLabel = False
        Me.qtxtBoxPayCode3.Location = New System.Drawing.Point(487, 65)
        Me.qtxtBoxPayCode3.MaxLength = 2
        Me.qtxtBoxPayCode3.MoneyPrecision = 2
        Me.qtxtBoxPayCode3.Name = "qtxtBoxPayCode3"
        Me.qtxtBoxPayCode3.Size = New System.Drawing.Size(22, 20)
        Me.qtxtBoxPayCode3.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBoxPayCode3.StripTabsFromClipboardText = True
        Me.qtxtBoxPayCode3.TabIndex = 15
        '
        'qtxtBoxPayCode2
        '
        Me.qtxtBoxPayCode2.AllowNegativeNumbers = False
        Me.qtxtBoxPayCode2.AssociateLabel = Nothing
        Me.qtxtBoxPayCode2.AssociateLabelAutoSize = False
        Me.qtxtBoxPayCode2.AssociateLabelHighlightOnFocus = False
        Me.qtxtBoxPayCode2.AssociateLabelPadding = 0
        Me.qtxtBoxPayCode2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NotSet
        Me.qtxtBoxPayCode2.AssociateLabelText = Nothing
        Me.qtxtBoxPayCode2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxPayCode2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxPayCode2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBoxPayCode2.ChangeBackColorOnFocus = True
        Me.qtxtBoxPayCode2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaAndNumbers
        Me.qtxtBoxPayCode2.Editable = True
        Me.qtxtBoxPayCode2.EnforceLowerCase = False
        Me.qtxtBoxPayCode2.EnforceNormalCase = False
        Me.qtxtBoxPayCode2.EnforceUpperCase = False
        Me.qtxtBoxPayCode2.HasAssociateLabel = False
        Me.qtxtBoxPayCode2.Location = New System.Drawing.Point(462, 65)
        Me.qtxtBoxPayCode2.MaxLength = 2
        Me.qtxtBoxPayCode2.MoneyPrecision = 2
        Me.qtxtBoxPayCode2.Name = "qtxtBoxPayCode2"
        Me.qtxtBoxPayCode2.Size = New System.Drawing.Size(22, 20)
        Me.qtxtBoxPayCode2.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBoxPayCode2.StripTabsFromClipboardText = True
        Me.qtxtBoxPayCode2.TabIndex = 14
        '
        'qtxtBoxPayCode1
        '
        Me.qtxtBoxPayCode1.AllowNegativeNumbers = False
        Me.qtxtBoxPayCode1.AssociateLabel = Nothing
        Me.qtxtBoxPayCode1.AssociateLabelAutoSize = False
        Me.qtxtBoxPayCode1.AssociateLabelHighlightOnFocus = False
        Me.qtxtBoxPayCode1.AssociateLabelPadding = 0
        Me.qtxtBoxPayCode1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NotSet
        Me.qtxtBoxPayCode1.AssociateLabelText = Nothing
        Me.qtxtBoxPayCode1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxPayCode1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxPayCode1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBoxPayCode1.ChangeBackColorOnFocus = True
        Me.qtxtBoxPayCode1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaAndNumbers
        Me.qtxtBoxPayCode1.Editable = True
        Me.qtxtBoxPayCode1.EnforceLowerCase = False
        Me.qtxtBoxPayCode1.EnforceNormalCase = False
        Me.qtxtBoxPayCode1.EnforceUpperCase = False
        Me.qtxtBoxPayCode1.HasAssociateLabel = False
        Me.qtxtBoxPayCode1.Location = New System.Drawing.Point(436, 65)
        Me.qtxtBoxPayCode1.MaxLength = 2
        Me.qtxtBoxPayCode1.MoneyPrecision = 2
        Me.qtxtBoxPayCode1.Name = "qtxtBoxPayCode1"
        Me.qtxtBoxPayCode1.Size = New System.Drawing.Size(22, 20)
        Me.qtxtBoxPayCode1.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBoxPayCode1.StripTabsFromClipboardText = True
        Me.qtxtBoxPayCode1.TabIndex = 13
        '
        'qlblPayCode
        '
        Me.qlblPayCode.AutoSize = True
        Me.qlblPayCode.BorderColor = System.Drawing.Color.Blue
        Me.qlblPayCode.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblPayCode.BorderWidth = 1.3!
        Me.qlblPayCode.Location = New System.Drawing.Point(372, 68)
        Me.qlblPayCode.Name = "qlblPayCode"
        Me.qlblPayCode.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblPayCode.Size = New System.Drawing.Size(58, 13)
        Me.qlblPayCode.TabIndex = 12
        Me.qlblPayCode.Text = "Pay Codes"
        Me.qlblPayCode.WillDrawBorder = True
        '
        'qtxtBoxCtrlGrp5
        '
        Me.qtxtBoxCtrlGrp5.AllowNegativeNumbers = False
        Me.qtxtBoxCtrlGrp5.AssociateLabel = Nothing
        Me.qtxtBoxCtrlGrp5.AssociateLabelAutoSize = False
        Me.qtxtBoxCtrlGrp5.AssociateLabelHighlightOnFocus = False
        Me.qtxtBoxCtrlGrp5.AssociateLabelPadding = 0
        Me.qtxtBoxCtrlGrp5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NotSet
        Me.qtxtBoxCtrlGrp5.AssociateLabelText = Nothing
        Me.qtxtBoxCtrlGrp5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxCtrlGrp5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxCtrlGrp5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBoxCtrlGrp5.ChangeBackColorOnFocus = True
        Me.qtxtBoxCtrlGrp5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaAndNumbers
        Me.qtxtBoxCtrlGrp5.Editable = True
        Me.qtxtBoxCtrlGrp5.EnforceLowerCase = False
        Me.qtxtBoxCtrlGrp5.EnforceNormalCase = False
        Me.qtxtBoxCtrlGrp5.EnforceUpperCase = True
        Me.qtxtBoxCtrlGrp5.HasAssociateLabel = False
        Me.qtxtBoxCtrlGrp5.Location = New System.Drawing.Point(288, 65)
        Me.qtxtBoxCtrlGrp5.MaxLength = 4
        Me.qtxtBoxCtrlGrp5.MoneyPrecision = 2
        Me.qtxtBoxCtrlGrp5.Name = "qtxtBoxCtrlGrp5"
        Me.qtxtBoxCtrlGrp5.Size = New System.Drawing.Size(38, 20)
        Me.qtxtBoxCtrlGrp5.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBoxCtrlGrp5.StripTabsFromClipboardText = True
        Me.qtxtBoxCtrlGrp5.TabIndex = 11
        '
        'qtxtBoxCtrlGrp4
        '
        Me.qtxtBoxCtrlGrp4.AllowNegativeNumbers = False
        Me.qtxtBoxCtrlGrp4.AssociateLabel = Nothing
        Me.qtxtBoxCtrlGrp4.AssociateLabelAutoSize = False
        Me.qtxtBoxCtrlGrp4.AssociateLabelHighlightOnFocus = False
        Me.qtxtBoxCtrlGrp4.AssociateLabelPadding = 0
        Me.qtxtBoxCtrlGrp4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NotSet
        Me.qtxtBoxCtrlGrp4.AssociateLabelText = Nothing
        Me.qtxtBoxCtrlGrp4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxCtrlGrp4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxCtrlGrp4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBoxCtrlGrp4.ChangeBackColorOnFocus = True
        Me.qtxtBoxCtrlGrp4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaAndNumbers
        Me.qtxtBoxCtrlGrp4.Editable = True
        Me.qtxtBoxCtrlGrp4.EnforceLowerCase = False
        Me.qtxtBoxCtrlGrp4.EnforceNormalCase = False
        Me.qtxtBoxCtrlGrp4.EnforceUpperCase = True
        Me.qtxtBoxCtrlGrp4.HasAssociateLabel = False
        Me.qtxtBoxCtrlGrp4.Location = New System.Drawing.Point(244, 65)
        Me.qtxtBoxCtrlGrp4.MaxLength = 4
        Me.qtxtBoxCtrlGrp4.MoneyPrecision = 2
        Me.qtxtBoxCtrlGrp4.Name = "qtxtBoxCtrlGrp4"
        Me.qtxtBoxCtrlGrp4.Size = New System.Drawing.Size(38, 20)
        Me.qtxtBoxCtrlGrp4.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBoxCtrlGrp4.StripTabsFromClipboardText = True
        Me.qtxtBoxCtrlGrp4.TabIndex = 10
        '
        'qtxtBoxCtrlGrp3
        '
        Me.qtxtBoxCtrlGrp3.AllowNegativeNumbers = False
        Me.qtxtBoxCtrlGrp3.AssociateLabel = Nothing
        Me.qtxtBoxCtrlGrp3.AssociateLabelAutoSize = False
        Me.qtxtBoxCtrlGrp3.AssociateLabelHighlightOnFocus = False
        Me.qtxtBoxCtrlGrp3.AssociateLabelPadding = 0
        Me.qtxtBoxCtrlGrp3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NotSet
        Me.qtxtBoxCtrlGrp3.AssociateLabelText = Nothing
        Me.qtxtBoxCtrlGrp3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxCtrlGrp3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxCtrlGrp3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBoxCtrlGrp3.ChangeBackColorOnFocus = True
        Me.qtxtBoxCtrlGrp3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaAndNumbers
        Me.qtxtBoxCtrlGrp3.Editable = True
        Me.qtxtBoxCtrlGrp3.EnforceLowerCase = False
        Me.qtxtBoxCtrlGrp3.EnforceNormalCase = False
        Me.qtxtBoxCtrlGrp3.EnforceUpperCase = True
        Me.qtxtBoxCtrlGrp3.HasAssociateLabel = False
        Me.qtxtBoxCtrlGrp3.Location = New System.Drawing.Point(200, 65)
        Me.qtxtBoxCtrlGrp3.MaxLength = 4
        Me.qtxtBoxCtrlGrp3.MoneyPrecision = 2
        Me.qtxtBoxCtrlGrp3.Name = "qtxtBoxCtrlGrp3"
        Me.qtxtBoxCtrlGrp3.Size = New System.Drawing.Size(38, 20)
        Me.qtxtBoxCtrlGrp3.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBoxCtrlGrp3.StripTabsFromClipboardText = True
        Me.qtxtBoxCtrlGrp3.TabIndex = 9
        '
        'qtxtBoxCtrlGrp2
        '
        Me.qtxtBoxCtrlGrp2.AllowNegativeNumbers = False
        Me.qtxtBoxCtrlGrp2.AssociateLabel = Nothing
        Me.qtxtBoxCtrlGrp2.AssociateLabelAutoSize = False
        Me.qtxtBoxCtrlGrp2.AssociateLabelHighlightOnFocus = False
        Me.qtxtBoxCtrlGrp2.AssociateLabelPadding = 0
        Me.qtxtBoxCtrlGrp2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NotSet
        Me.qtxtBoxCtrlGrp2.AssociateLabelText = Nothing
        Me.qtxtBoxCtrlGrp2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxCtrlGrp2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxCtrlGrp2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBoxCtrlGrp2.ChangeBackColorOnFocus = True
        Me.qtxtBoxCtrlGrp2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaAndNumbers
        Me.qtxtBoxCtrlGrp2.Editable = True
        Me.qtxtBoxCtrlGrp2.EnforceLowerCase = False
        Me.qtxtBoxCtrlGrp2.EnforceNormalCase = False
        Me.qtxtBoxCtrlGrp2.EnforceUpperCase = True
        Me.qtxtBoxCtrlGrp2.HasAssociateLabel = False
        Me.qtxtBoxCtrlGrp2.Location = New System.Drawing.Point(156, 65)
        Me.qtxtBoxCtrlGrp2.MaxLength = 4
        Me.qtxtBoxCtrlGrp2.MoneyPrecision = 2
        Me.qtxtBoxCtrlGrp2.Name = "qtxtBoxCtrlGrp2"
        Me.qtxtBoxCtrlGrp2.Size = New System.Drawing.Size(38, 20)
        Me.qtxtBoxCtrlGrp2.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBoxCtrlGrp2.StripTabsFromClipboardText = True
        Me.qtxtBoxCtrlGrp2.TabIndex = 8
        '
        'qtxtBoxCtrlGrp1
        '
        Me.qtxtBoxCtrlGrp1.AllowNegativeNumbers = False
        Me.qtxtBoxCtrlGrp1.AssociateLabel = Nothing
        Me.qtxtBoxCtrlGrp1.AssociateLabelAutoSize = False
        Me.qtxtBoxCtrlGrp1.AssociateLabelHighlightOnFocus = False
        Me.qtxtBoxCtrlGrp1.AssociateLabelPadding = 0
        Me.qtxtBoxCtrlGrp1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NotSet
        Me.qtxtBoxCtrlGrp1.AssociateLabelText = Nothing
        Me.qtxtBoxCtrlGrp1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxCtrlGrp1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxCtrlGrp1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBoxCtrlGrp1.ChangeBackColorOnFocus = True
        Me.qtxtBoxCtrlGrp1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaAndNumbers
        Me.qtxtBoxCtrlGrp1.Editable = True
        Me.qtxtBoxCtrlGrp1.EnforceLowerCase = False
        Me.qtxtBoxCtrlGrp1.EnforceNormalCase = False
        Me.qtxtBoxCtrlGrp1.EnforceUpperCase = True
        Me.qtxtBoxCtrlGrp1.HasAssociateLabel = False
        Me.qtxtBoxCtrlGrp1.Location = New System.Drawing.Point(112, 65)
        Me.qtxtBoxCtrlGrp1.MaxLength = 4
        Me.qtxtBoxCtrlGrp1.MoneyPrecision = 2
        Me.qtxtBoxCtrlGrp1.Name = "qtxtBoxCtrlGrp1"
        Me.qtxtBoxCtrlGrp1.Size = New System.Drawing.Size(38, 20)
        Me.qtxtBoxCtrlGrp1.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBoxCtrlGrp1.StripTabsFromClipboardText = True
        Me.qtxtBoxCtrlGrp1.TabIndex = 7
        '
        'qlblCtrlGrp
        '
        Me.qlblCtrlGrp.AutoSize = True
    End Sub
#End Region
End Class
