Partial Class ucACA100
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()

        '
        'qtxtPayTypeRangeFrom6
        '
        Me.qtxtPayTypeRangeFrom6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayTypeRangeFrom6.ChangeBackColorOnFocus = True
        Me.qtxtPayTypeRangeFrom6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NUMERIC
        Me.qtxtPayTypeRangeFrom6.Editable = True
        Me.qtxtPayTypeRangeFrom6.EnforceLowerCase = False
        Me.qtxtPayTypeRangeFrom6.EnforceNormalCase = False
        Me.qtxtPayTypeRangeFrom6.EnforceUpperCase = True
        Me.qtxtPayTypeRangeFrom6.HasAssociateLabel = False
        Me.qtxtPayTypeRangeFrom6.Location = New System.Drawing.Point(129, 48)
        Me.qtxtPayTypeRangeFrom6.MaxLength = 4
        Me.qtxtPayTypeRangeFrom6.MoneyPrecision = 2
        Me.qtxtPayTypeRangeFrom6.Name = "qtxtPayTypeRangeFrom6"
        Me.qtxtPayTypeRangeFrom6.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayTypeRangeFrom6.TabIndex = 10
        '
        'TeltanorLabel8
        '
        Me.TeltanorLabel8.AutoSize = True
        Me.TeltanorLabel8.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel8.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel8.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel8.Location = New System.Drawing.Point(37, 25)
        Me.TeltanorLabel8.Name = "TeltanorLabel8"
        Me.TeltanorLabel8.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel8.Size = New System.Drawing.Size(90, 13)
        Me.TeltanorLabel8.TabIndex = 367
        Me.TeltanorLabel8.Text = "Pay Type Range:"
        Me.TeltanorLabel8.WillDrawBorder = True
        '
        'qtxtPayTypeRangeFrom1
        '
        Me.qtxtPayTypeRangeFrom1.AllowNegativeNumbers = False
        Me.qtxtPayTypeRangeFrom1.AssociateLabel = Nothing
        Me.qtxtPayTypeRangeFrom1.AssociateLabelAutoSize = False
        Me.qtxtPayTypeRangeFrom1.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayTypeRangeFrom1.AssociateLabelPadding = 0
        Me.qtxtPayTypeRangeFrom1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TOP_LEFT
        Me.qtxtPayTypeRangeFrom1.AssociateLabelText = Nothing
        Me.qtxtPayTypeRangeFrom1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeRangeFrom1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeRangeFrom1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayTypeRangeFrom1.ChangeBackColorOnFocus = True
        Me.qtxtPayTypeRangeFrom1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NUMERIC
        Me.qtxtPayTypeRangeFrom1.Editable = True
        Me.qtxtPayTypeRangeFrom1.EnforceLowerCase = False
        Me.qtxtPayTypeRangeFrom1.EnforceNormalCase = False
        Me.qtxtPayTypeRangeFrom1.EnforceUpperCase = True
        Me.qtxtPayTypeRangeFrom1.HasAssociateLabel = False
        Me.qtxtPayTypeRangeFrom1.Location = New System.Drawing.Point(129, 22)
        Me.qtxtPayTypeRangeFrom1.MaxLength = 4
        Me.qtxtPayTypeRangeFrom1.MoneyPrecision = 2
        Me.qtxtPayTypeRangeFrom1.Name = "qtxtPayTypeRangeFrom1"
        Me.qtxtPayTypeRangeFrom1.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayTypeRangeFrom1.TabIndex = 0
        '
        'qbttnExcludePayTypeFrom
        '
        Me.qbttnExcludePayTypeFrom.Location = New System.Drawing.Point(6, 16)
        Me.qbttnExcludePayTypeFrom.Name = "qbttnExcludePayTypeFrom"
        Me.qbttnExcludePayTypeFrom.Size = New System.Drawing.Size(26, 26)
        Me.qbttnExcludePayTypeFrom.TabIndex = 125
        Me.qbttnExcludePayTypeFrom.TabStop = False
        Me.qbttnExcludePayTypeFrom.UseVisualStyleBackColor = True
        '
        'qtxtPayTypeRangeTo1
        '
        Me.qtxtPayTypeRangeTo1.AllowNegativeNumbers = False
        Me.qtxtPayTypeRangeTo1.AssociateLabel = Nothing
        Me.qtxtPayTypeRangeTo1.AssociateLabelAutoSize = False
        Me.qtxtPayTypeRangeTo1.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayTypeRangeTo1.AssociateLabelPadding = 0
        Me.qtxtPayTypeRangeTo1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TOP_LEFT
        Me.qtxtPayTypeRangeTo1.AssociateLabelText = Nothing
        Me.qtxtPayTypeRangeTo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeRangeTo1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeRangeTo1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayTypeRangeTo1.ChangeBackColorOnFocus = True
        Me.qtxtPayTypeRangeTo1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NUMERIC
        Me.qtxtPayTypeRangeTo1.Editable = True
        Me.qtxtPayTypeRangeTo1.EnforceLowerCase = False
        Me.qtxtPayTypeRangeTo1.EnforceNormalCase = False
        Me.qtxtPayTypeRangeTo1.EnforceUpperCase = True
        Me.qtxtPayTypeRangeTo1.HasAssociateLabel = False
        Me.qtxtPayTypeRangeTo1.Location = New System.Drawing.Point(181, 22)
        Me.qtxtPayTypeRangeTo1.MaxLength = 4
        Me.qtxtPayTypeRangeTo1.MoneyPrecision = 2
        Me.qtxtPayTypeRangeTo1.Name = "qtxtPayTypeRangeTo1"
        Me.qtxtPayTypeRangeTo1.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayTypeRangeTo1.TabIndex = 1
        '
        'qcmbRangeType9
        '
        Me.qcmbRangeType9.AssociateLabel = Nothing
        Me.qcmbRangeType9.AssociateLabelAutoSize = False
        Me.qcmbRangeType9.AssociateLabelHighlightOnFocus = False
        Me.qcmbRangeType9.AssociateLabelPadding = 0
        Me.qcmbRangeType9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TOP_LEFT
        Me.qcmbRangeType9.AssociateLabelText = Nothing
        Me.qcmbRangeType9.BackColor = System.Drawing.Color.White
        Me.qcmbRangeType9.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbRangeType9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbRangeType9.Editable = True
        Me.qcmbRangeType9.FormattingEnabled = True
        Me.qcmbRangeType9.GrowOnGotFocus = False
        Me.qcmbRangeType9.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.AsNeeded
        Me.qcmbRangeType9.HasAssociateLabel = False
        Me.qcmbRangeType9.IsMasterFile = False
        Me.qcmbRangeType9.Location = New System.Drawing.Point(224, 203)
        Me.qcmbRangeType9.Name = "qcmbRangeType9"
        Me.qcmbRangeType9.Size = New System.Drawing.Size(121, 21)
        Me.qcmbRangeType9.Sorted = True
        Me.qcmbRangeType9.TabIndex = 30
        '
        'qtxtClassFrom9
        '
        Me.qtxtClassFrom9.AllowNegativeNumbers = False
        Me.qtxtClassFrom9.AssociateLabel = Nothing
        Me.qtxtClassFrom9.AssociateLabelAutoSize = False
        Me.qtxtClassFrom9.AssociateLabelHighlightOnFocus = False
        Me.qtxtClassFrom9.AssociateLabelPadding = 0
        Me.qtxtClassFrom9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TOP_LEFT
        Me.qtxtClassFrom9.AssociateLabelText = Nothing
        Me.qtxtClassFrom9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassFrom9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassFrom9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtClassFrom9.ChangeBackColorOnFocus = True
        Me.qtxtClassFrom9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NUMERIC
        Me.qtxtClassFrom9.Editable = True
        Me.qtxtClassFrom9.EnforceLowerCase = False
        Me.qtxtClassFrom9.EnforceNormalCase = False
        Me.qtxtClassFrom9.EnforceUpperCase = True
        Me.qtxtClassFrom9.HasAssociateLabel = False
        Me.qtxtClassFrom9.Location = New System.Drawing.Point(136, 203)
        Me.qtxtClassFrom9.MaxLength = 4
        Me.qtxtClassFrom9.MoneyPrecision = 2
        Me.qtxtClassFrom9.Name = "qtxtClassFrom9"
        Me.qtxtClassFrom9.Size = New System.Drawing.Size(38, 20)
        Me.qtxtClassFrom9.TabIndex = 28
        '
        'qcmbRangeType10
        '
        Me.qcmbRangeType10.AssociateLabel = Nothing
        Me.qcmbRangeType10.AssociateLabelAutoSize = False
        Me.qcmbRangeType10.AssociateLabelHighlightOnFocus = False
        Me.qcmbRangeType10.AssociateLabelPadding = 0
        Me.qcmbRangeType10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TOP_LEFT
        Me.qcmbRangeType10.AssociateLabelText = Nothing
        Me.qcmbRangeType10.BackColor = System.Drawing.Color.White
        Me.qcmbRangeType10.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbRangeType10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbRangeType10.Editable = True
        Me.qcmbRangeType10.FormattingEnabled = True
        Me.qcmbRangeType10.GrowOnGotFocus = False
        Me.qcmbRangeType10.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.AsNeeded
        Me.qcmbRangeType10.HasAssociateLabel = False
        Me.qcmbRangeType10.IsMasterFile = False
        Me.qcmbRangeType10.Location = New System.Drawing.Point(459, 203)
        Me.qcmbRangeType10.Name = "qcmbRangeType10"
        Me.qcmbRangeType10.Size = New System.Drawing.Size(121, 21)
        Me.qcmbRangeType10.Sorted = True
        Me.qcmbRangeType10.TabIndex = 33
        '
        'qtxtClassFrom10
        '
        Me.qtxtClassFrom10.AllowNegativeNumbers = False
        Me.qtxtClassFrom10.AssociateLabel = Nothing
        Me.qtxtClassFrom10.AssociateLabelAutoSize = False
        Me.qtxtClassFrom10.AssociateLabelHighlightOnFocus = False
        Me.qtxtClassFrom10.AssociateLabelPadding = 0
        Me.qtxtClassFrom10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TOP_LEFT
        Me.qtxtClassFrom10.AssociateLabelText = Nothing
        Me.qtxtClassFrom10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassFrom10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassFrom10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtClassFrom10.ChangeBackColorOnFocus = True
        Me.qtxtClassFrom10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NUMERIC
        Me.qtxtClassFrom10.Editable = True
        Me.qtxtClassFrom10.EnforceLowerCase = False
        Me.qtxtClassFrom10.EnforceNormalCase = False
        Me.qtxtClassFrom10.EnforceUpperCase = True
        Me.qtxtClassFrom10.HasAssociateLabel = False
        Me.qtxtClassFrom10.Location = New System.Drawing.Point(371, 203)
        Me.qtxtClassFrom10.MaxLength = 4
        Me.qtxtClassFrom10.MoneyPrecision = 2
        Me.qtxtClassFrom10.Name = "qtxtClassFrom10"
        Me.qtxtClassFrom10.Size = New System.Drawing.Size(38, 20)
        Me.qtxtClassFrom10.TabIndex = 31
        '
        'qtxtClassTo10
        '
        Me.qtxtClassTo10.AllowNegativeNumbers = False
        Me.qtxtClassTo10.AssociateLabel = Nothing
        Me.qtxtClassTo10.AssociateLabelAutoSize = False
        Me.qtxtClassTo10.AssociateLabelHighlightOnFocus = False
        Me.qtxtClassTo10.AssociateLabelPadding = 0
        Me.qtxtClassTo10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TOP_LEFT
        Me.qtxtClassTo10.AssociateLabelText = Nothing
        Me.qtxtClassTo10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassTo10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassTo10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtClassTo10.ChangeBackColorOnFocus = True
        Me.qtxtClassTo10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NUMERIC
        Me.qtxtClassTo10.Editable = True
        Me.qtxtClassTo10.EnforceLowerCase = False
        Me.qtxtClassTo10.EnforceNormalCase = False
        Me.qtxtClassTo10.EnforceUpperCase = True
        Me.qtxtClassTo10.HasAssociateLabel = False
        Me.qtxtClassTo10.Location = New System.Drawing.Point(415, 203)
        Me.qtxtClassTo10.MaxLength = 4
        Me.qtxtClassTo10.MoneyPrecision = 2
        Me.qtxtClassTo10.Name = "qtxtClassTo10"
        Me.qtxtClassTo10.Size = New System.Drawing.Size(38, 20)
        Me.qtxtClassTo10.TabIndex = 32
        '
        'qtxtClassTo9
        '
        Me.qtxtClassTo9.AllowNegativeNumbers = False
        Me.qtxtClassTo9.AssociateLabel = Nothing
        Me.qtxtClassTo9.AssociateLabelAutoSize = False
        Me.qtxtClassTo9.AssociateLabelHighlightOnFocus = False
        Me.qtxtClassTo9.AssociateLabelPadding = 0
        Me.qtxtClassTo9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TOP_LEFT
        Me.qtxtClassTo9.AssociateLabelText = Nothing
        Me.qtxtClassTo9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassTo9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassTo9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtClassTo9.ChangeBackColorOnFocus = True
        Me.qtxtClassTo9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NUMERIC
        Me.qtxtClassTo9.Editable = True
        Me.qtxtClassTo9.EnforceLowerCase = False
        Me.qtxtClassTo9.EnforceNormalCase = False
        Me.qtxtClassTo9.EnforceUpperCase = True
        Me.qtxtClassTo9.HasAssociateLabel = False
        Me.qtxtClassTo9.Location = New System.Drawing.Point(180, 203)
        Me.qtxtClassTo9.MaxLength = 4
        Me.qtxtClassTo9.MoneyPrecision = 2
        Me.qtxtClassTo9.Name = "qtxtClassTo9"
        Me.qtxtClassTo9.Size = New System.Drawing.Size(38, 20)
        Me.qtxtClassTo9.TabIndex = 29
        '
        'qcmbRangeType7
        '
        Me.qcmbRangeType7.AssociateLabel = Nothing
        Me.qcmbRangeType7.AssociateLabelAutoSize = False
        Me.qcmbRangeType7.AssociateLabelHighlightOnFocus = False
        Me.qcmbRangeType7.AssociateLabelPadding = 0
        Me.qcmbRangeType7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TOP_LEFT
        Me.qcmbRangeType7.AssociateLabelText = Nothing
        Me.qcmbRangeType7.BackColor = System.Drawing.Color.White
        Me.qcmbRangeType7.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbRangeType7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbRangeType7.Editable = True
        Me.qcmbRangeType7.FormattingEnabled = True
        Me.qcmbRangeType7.GrowOnGotFocus = False
        Me.qcmbRangeType7.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.AsNeeded
        Me.qcmbRangeType7.HasAssociateLabel = False
        Me.qcmbRangeType7.IsMasterFile = False
        Me.qcmbRangeType7.Location = New System.Drawing.Point(224, 176)
        Me.qcmbRangeType7.Name = "qcmbRangeType7"
        Me.qcmbRangeType7.Size = New System.Drawing.Size(121, 21)
        Me.qcmbRangeType7.Sorted = True
        Me.qcmbRangeType7.TabIndex = 24
        '
        'qtxtClassFrom7
        '
        Me.qtxtClassFrom7.AllowNegativeNumbers = False
        Me.qtxtClassFrom7.AssociateLabel = Nothing
        Me.qtxtClassFrom7.AssociateLabelAutoSize = False
        Me.qtxtClassFrom7.AssociateLabelHighlightOnFocus = False
        Me.qtxtClassFrom7.AssociateLabelPadding = 0
        Me.qtxtClassFrom7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TOP_LEFT
        Me.qtxtClassFrom7.AssociateLabelText = Nothing
        Me.qtxtClassFrom7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassFrom7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassFrom7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtClassFrom7.ChangeBackColorOnFocus = True
        Me.qtxtClassFrom7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NUMERIC
        Me.qtxtClassFrom7.Editable = True
        Me.qtxtClassFrom7.EnforceLowerCase = False
        Me.qtxtClassFrom7.EnforceNormalCase = False
        Me.qtxtClassFrom7.EnforceUpperCase = True
        Me.qtxtClassFrom7.HasAssociateLabel = False
        Me.qtxtClassFrom7.Location = New System.Drawing.Point(136, 176)
        Me.qtxtClassFrom7.MaxLength = 4
        Me.qtxtClassFrom7.MoneyPrecision = 2
        Me.qtxtClassFrom7.Name = "qtxtClassFrom7"
        Me.qtxtClassFrom7.Size = New System.Drawing.Size(38, 20)
        Me.qtxtClassFrom7.TabIndex = 22
        '
        'qcmbRangeType8
        '
        Me.qcmbRangeType8.AssociateLabel = Nothing
        Me.qcmbRangeType8.AssociateLabelAutoSize = False
        Me.qcmbRangeType8.AssociateLabelHighlightOnFocus = False
        Me.qcmbRangeType8.AssociateLabelPadding = 0
        Me.qcmbRangeType8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TOP_LEFT
        Me.qcmbRangeType8.AssociateLabelText = Nothing
        Me.qcmbRangeType8.BackColor = System.Drawing.Color.White
        Me.qcmbRangeType8.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbRangeType8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbRangeType8.Editable = True
        Me.qcmbRangeType8.FormattingEnabled = True
        Me.qcmbRangeType8.GrowOnGotFocus = False
        Me.qcmbRangeType8.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.AsNeeded
        Me.qcmbRangeType8.HasAssociateLabel = False
        Me.qcmbRangeType8.IsMasterFile = False
        Me.qcmbRangeType8.Location = New System.Drawing.Point(459, 176)
        Me.qcmbRangeType8.Name = "qcmbRangeType8"
        Me.qcmbRangeType8.Size = New System.Drawing.Size(121, 21)
        Me.qcmbRangeType8.Sorted = True
        Me.qcmbRangeType8.TabIndex = 27
        '
        'qtxtClassFrom8
        '
        Me.qtxtClassFrom8.AllowNegativeNumbers = False
        Me.qtxtClassFrom8.AssociateLabel = Nothing
        Me.qtxtClassFrom8.AssociateLabelAutoSize = False
        Me.qtxtClassFrom8.AssociateLabelHighlightOnFocus = False
        Me.qtxtClassFrom8.AssociateLabelPadding = 0
        Me.qtxtClassFrom8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TOP_LEFT
        Me.qtxtClassFrom8.AssociateLabelText = Nothing
        Me.qtxtClassFrom8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassFrom8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassFrom8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtClassFrom8.ChangeBackColorOnFocus = True
        Me.qtxtClassFrom8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NUMERIC
        Me.qtxtClassFrom8.Editable = True
        Me.qtxtClassFrom8.EnforceLowerCase = False
        Me.qtxtClassFrom8.EnforceNormalCase = False
        Me.qtxtClassFrom8.EnforceUpperCase = True
        Me.qtxtClassFrom8.HasAssociateLabel = False
        Me.qtxtClassFrom8.Location = New System.Drawing.Point(371, 176)
        Me.qtxtClassFrom8.MaxLength = 4
        Me.qtxtClassFrom8.MoneyPrecision = 2
        Me.qtxtClassFrom8.Name = "qtxtClassFrom8"
        Me.qtxtClassFrom8.Size = New System.Drawing.Size(38, 20)
        Me.qtxtClassFrom8.TabIndex = 25
        '
        'qtxtClassTo8
        '
        Me.qtxtClassTo8.AllowNegativeNumbers = False
        Me.qtxtClassTo8.AssociateLabel = Nothing
        Me.qtxtClassTo8.AssociateLabelAutoSize = False
        Me.qtxtClassTo8.AssociateLabelHighlightOnFocus = False
        Me.qtxtClassTo8.AssociateLabelPadding = 0
        Me.qtxtClassTo8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TOP_LEFT
        Me.qtxtClassTo8.AssociateLabelText = Nothing
        Me.qtxtClassTo8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassTo8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassTo8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtClassTo8.ChangeBackColorOnFocus = True
        Me.qtxtClassTo8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NUMERIC
        Me.qtxtClassTo8.Editable = True
        Me.qtxtClassTo8.EnforceLowerCase = False
        Me.qtxtClassTo8.EnforceNormalCase = False
        Me.qtxtClassTo8.EnforceUpperCase = True
        Me.qtxtClassTo8.HasAssociateLabel = False
        Me.qtxtClassTo8.Location = New System.Drawing.Point(415, 176)
        Me.qtxtClassTo8.MaxLength = 4
        Me.qtxtClassTo8.MoneyPrecision = 2
        Me.qtxtClassTo8.Name = "qtxtClassTo8"
        Me.qtxtClassTo8.Size = New System.Drawing.Size(38, 20)
        Me.qtxtClassTo8.TabIndex = 26
        '
        'qtxtClassTo7
        '
        Me.qtxtClassTo7.AllowNegativeNumbers = False
        Me.qtxtClassTo7.AssociateLabel = Nothing
        Me.qtxtClassTo7.AssociateLabelAutoSize = False
        Me.qtxtClassTo7.AssociateLabelHighlightOnFocus = False
        Me.qtxtClassTo7.AssociateLabelPadding = 0
        Me.qtxtClassTo7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TOP_LEFT
        Me.qtxtClassTo7.AssociateLabelText = Nothing
        Me.qtxtClassTo7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassTo7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassTo7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtClassTo7.ChangeBackColorOnFocus = True
        Me.qtxtClassTo7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NUMERIC
        Me.qtxtClassTo7.Editable = True
        Me.qtxtClassTo7.EnforceLowerCase = False
        Me.qtxtClassTo7.EnforceNormalCase = False
        Me.qtxtClassTo7.EnforceUpperCase = True
        Me.qtxtClassTo7.HasAssociateLabel = False
        Me.qtxtClassTo7.Location = New System.Drawing.Point(180, 176)
        Me.qtxtClassTo7.MaxLength = 4
        Me.qtxtClassTo7.MoneyPrecision = 2
        Me.qtxtClassTo7.Name = "qtxtClassTo7"
        Me.qtxtClassTo7.Size = New System.Drawing.Size(38, 20)
        Me.qtxtClassTo7.TabIndex = 23
        '
        'qcmbRangeType5
        '
        Me.qcmbRangeType5.AssociateLabel = Nothing
        Me.qcmbRangeType5.AssociateLabelAutoSize = False
        Me.qcmbRangeType5.AssociateLabelHighlightOnFocus = False
        Me.qcmbRangeType5.AssociateLabelPadding = 0
        Me.qcmbRangeType5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TOP_LEFT
        Me.qcmbRangeType5.AssociateLabelText = Nothing
        Me.qcmbRangeType5.BackColor = System.Drawing.Color.White
        Me.qcmbRangeType5.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbRangeType5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbRangeType5.Editable = True
        Me.qcmbRangeType5.FormattingEnabled = True
        Me.qcmbRangeType5.GrowOnGotFocus = False
        Me.qcmbRangeType5.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.AsNeeded
        Me.qcmbRangeType5.HasAssociateLabel = False
        Me.qcmbRangeType5.IsMasterFile = False
        Me.qcmbRangeType5.Location = New System.Drawing.Point(224, 149)
        Me.qcmbRangeType5.Name = "qcmbRangeType5"
        Me.qcmbRangeType5.Size = New System.Drawing.Size(121, 21)
        Me.qcmbRangeType5.Sorted = True
        Me.qcmbRangeType5.TabIndex = 18
        '
        'qtxtClassFrom5
        '
        Me.qtxtClassFrom5.AllowNegativeNumbers = False
        Me.qtxtClassFrom5.AssociateLabel = Nothing
        Me.qtxtClassFrom5.AssociateLabelAutoSize = False
        Me.qtxtClassFrom5.AssociateLabelHighlightOnFocus = False
        Me.qtxtClassFrom5.AssociateLabelPadding = 0
        Me.qtxtClassFrom5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TOP_LEFT
        Me.qtxtClassFrom5.AssociateLabelText = Nothing
        Me.qtxtClassFrom5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassFrom5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassFrom5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtClassFrom5.ChangeBackColorOnFocus = True
        Me.qtxtClassFrom5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NUMERIC
        Me.qtxtClassFrom5.Editable = True
        Me.qtxtClassFrom5.EnforceLowerCase = False
        Me.qtxtClassFrom5.EnforceNormalCase = False
        Me.qtxtClassFrom5.EnforceUpperCase = True
        Me.qtxtClassFrom5.HasAssociateLabel = False
        Me.qtxtClassFrom5.Location = New System.Drawing.Point(136, 149)
        Me.qtxtClassFrom5.MaxLength = 4
        Me.qtxtClassFrom5.MoneyPrecision = 2
        Me.qtxtClassFrom5.Name = "qtxtClassFrom5"
        Me.qtxtClassFrom5.Size = New System.Drawing.Size(38, 20)
        Me.qtxtClassFrom5.TabIndex = 16
        '
        'qcmbRangeType6
        '
        Me.qcmbRangeType6.AssociateLabel = Nothing
        Me.qcmbRangeType6.AssociateLabelAutoSize = False
        Me.qcmbRangeType6.AssociateLabelHighlightOnFocus = False
        Me.qcmbRangeType6.AssociateLabelPadding = 0
        Me.qcmbRangeType6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TOP_LEFT
        Me.qcmbRangeType6.AssociateLabelText = Nothing
        Me.qcmbRangeType6.BackColor = System.Drawing.Color.White
        Me.qcmbRangeType6.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbRangeType6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbRangeType6.Editable = True
        Me.qcmbRangeType6.FormattingEnabled = True
        Me.qcmbRangeType6.GrowOnGotFocus = False
        Me.qcmbRangeType6.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.AsNeeded
        Me.qcmbRangeType6.HasAssociateLabel = False
        Me.qcmbRangeType6.IsMasterFile = False
        Me.qcmbRangeType6.Location = New System.Drawing.Point(459, 149)
        Me.qcmbRangeType6.Name = "qcmbRangeType6"
        Me.qcmbRangeType6.Size = New System.Drawing.Size(121, 21)
        Me.qcmbRangeType6.Sorted = True
        Me.qcmbRangeType6.TabIndex = 21
        '
        'qtxtClassFrom6
        '
        Me.qtxtClassFrom6.AllowNegativeNumbers = False
        Me.qtxtClassFrom6.AssociateLabel = Nothing
        Me.qtxtClassFrom6.AssociateLabelAutoSize = False
        Me.qtxtClassFrom6.AssociateLabelHighlightOnFocus = False
        Me.qtxtClassFrom6.AssociateLabelPadding = 0
        Me.qtxtClassFrom6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TOP_LEFT
        Me.qtxtClassFrom6.AssociateLabelText = Nothing
        Me.qtxtClassFrom6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassFrom6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassFrom6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtClassFrom6.ChangeBackColorOnFocus = True
        Me.qtxtClassFrom6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NUMERIC
        Me.qtxtClassFrom6.Editable = True
        Me.qtxtClassFrom6.EnforceLowerCase = False
        Me.qtxtClassFrom6.EnforceNormalCase = False
        Me.qtxtClassFrom6.EnforceUpperCase = True
        Me.qtxtClassFrom6.HasAssociateLabel = False
        Me.qtxtClassFrom6.Location = New System.Drawing.Point(371, 149)
        Me.qtxtClassFrom6.MaxLength = 4
        Me.qtxtClassFrom6.MoneyPrecision = 2
        Me.qtxtClassFrom6.Name = "qtxtClassFrom6"
        Me.qtxtClassFrom6.Size = New System.Drawing.Size(38, 20)
        Me.qtxtClassFrom6.TabIndex = 19
        '
        'qtxtClassTo6
        '
        Me.qtxtClassTo6.AllowNegativeNumbers = False
        Me.qtxtClassTo6.AssociateLabel = Nothing
        Me.qtxtClassTo6.AssociateLabelAutoSize = False
        Me.qtxtClassTo6.AssociateLabelHighlightOnFocus = False
        Me.qtxtClassTo6.AssociateLabelPadding = 0
        Me.qtxtClassTo6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TOP_LEFT
        Me.qtxtClassTo6.AssociateLabelText = Nothing
        Me.qtxtClassTo6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassTo6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassTo6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtClassTo6.ChangeBackColorOnFocus = True
        Me.qtxtClassTo6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NUMERIC
        Me.qtxtClassTo6.Editable = True
        Me.qtxtClassTo6.EnforceLowerCase = False
        Me.qtxtClassTo6.EnforceNormalCase = False
        Me.qtxtClassTo6.EnforceUpperCase = True
        Me.qtxtClassTo6.HasAssociateLabel = False
        Me.qtxtClassTo6.Location = New System.Drawing.Point(415, 149)
        Me.qtxtClassTo6.MaxLength = 4
        Me.qtxtClassTo6.MoneyPrecision = 2
        Me.qtxtClassTo6.Name = "qtxtClassTo6"
        Me.qtxtClassTo6.Size = New System.Drawing.Size(38, 20)
        Me.qtxtClassTo6.TabIndex = 20
        '
        'qtxtClassTo5
        '
        Me.qtxtClassTo5.AllowNegativeNumbers = False
        Me.qtxtClassTo5.AssociateLabel = Nothing
        Me.qtxtClassTo5.AssociateLabelAutoSize = False
        Me.qtxtClassTo5.AssociateLabelHighlightOnFocus = False
        Me.qtxtClassTo5.AssociateLabelPadding = 0
        Me.qtxtClassTo5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TOP_LEFT
        Me.qtxtClassTo5.AssociateLabelText = Nothing
        Me.qtxtClassTo5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassTo5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassTo5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtClassTo5.ChangeBackColorOnFocus = True
        Me.qtxtClassTo5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NUMERIC
        Me.qtxtClassTo5.Editable = True
        Me.qtxtClassTo5.EnforceLowerCase = False
        Me.qtxtClassTo5.EnforceNormalCase = False
        Me.qtxtClassTo5.EnforceUpperCase = True
        Me.qtxtClassTo5.HasAssociateLabel = False
        Me.qtxtClassTo5.Location = New System.Drawing.Point(180, 149)
        Me.qtxtClassTo5.MaxLength = 4
        Me.qtxtClassTo5.MoneyPrecision = 2
        Me.qtxtClassTo5.Name = "qtxtClassTo5"
        Me.qtxtClassTo5.Size = New System.Drawing.Size(38, 20)
        Me.qtxtClassTo5.TabIndex = 17
        '
        'qcmbRangeType3
        '
        Me.qcmbRangeType3.AssociateLabel = Nothing
        Me.qcmbRangeType3.AssociateLabelAutoSize = False
        Me.qcmbRangeType3.AssociateLabelHighlightOnFocus = False
        Me.qcmbRangeType3.AssociateLabelPadding = 0
        Me.qcmbRangeType3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TOP_LEFT
        Me.qcmbRangeType3.AssociateLabelText = Nothing
        Me.qcmbRangeType3.BackColor = System.Drawing.Color.White
        Me.qcmbRangeType3.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbRangeType3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbRangeType3.Editable = True
        Me.qcmbRangeType3.FormattingEnabled = True
        Me.qcmbRangeType3.GrowOnGotFocus = False
        Me.qcmbRangeType3.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.AsNeeded
        Me.qcmbRangeType3.HasAssociateLabel = False
        Me.qcmbRangeType3.IsMasterFile = False
        Me.qcmbRangeType3.Location = New System.Drawing.Point(224, 121)
        Me.qcmbRangeType3.Name = "qcmbRangeType3"
        Me.qcmbRangeType3.Size = New System.Drawing.Size(121, 21)
        Me.qcmbRangeType3.Sorted = True
        Me.qcmbRangeType3.TabIndex = 12
        '
        'qtxtClassFrom3
        '
        Me.qtxtClassFrom3.AllowNegativeNumbers = False
        Me.qtxtClassFrom3.AssociateLabel = Nothing
        Me.qtxtClassFrom3.AssociateLabelAutoSize = False
        Me.qtxtClassFrom3.AssociateLabelHighlightOnFocus = False
        Me.qtxtClassFrom3.AssociateLabelPadding = 0
        Me.qtxtClassFrom3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TOP_LEFT
        Me.qtxtClassFrom3.AssociateLabelText = Nothing
        Me.qtxtClassFrom3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassFrom3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassFrom3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtClassFrom3.ChangeBackColorOnFocus = True
        Me.qtxtClassFrom3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NUMERIC
        Me.qtxtClassFrom3.Editable = True
        Me.qtxtClassFrom3.EnforceLowerCase = False
        Me.qtxtClassFrom3.EnforceNormalCase = False
        Me.qtxtClassFrom3.EnforceUpperCase = True
        Me.qtxtClassFrom3.HasAssociateLabel = False
        Me.qtxtClassFrom3.Location = New System.Drawing.Point(136, 121)
        Me.qtxtClassFrom3.MaxLength = 4
        Me.qtxtClassFrom3.MoneyPrecision = 2
        Me.qtxtClassFrom3.Name = "qtxtClassFrom3"
        Me.qtxtClassFrom3.Size = New System.Drawing.Size(38, 20)
        Me.qtxtClassFrom3.TabIndex = 10
        '
        'qcmbRangeType4
        '
        Me.qcmbRangeType4.AssociateLabel = Nothing
        Me.qcmbRangeType4.AssociateLabelAutoSize = False
        Me.qcmbRangeType4.AssociateLabelHighlightOnFocus = False
        Me.qcmbRangeType4.AssociateLabelPadding = 0
        Me.qcmbRangeType4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TOP_LEFT
        Me.qcmbRangeType4.AssociateLabelText = Nothing
        Me.qcmbRangeType4.BackColor = System.Drawing.Color.White
        Me.qcmbRangeType4.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbRangeType4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbRangeType4.Editable = True
        Me.qcmbRangeType4.FormattingEnabled = True
        Me.qcmbRangeType4.GrowOnGotFocus = False
        Me.qcmbRangeType4.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.AsNeeded
        Me.qcmbRangeType4.HasAssociateLabel = False
        Me.qcmbRangeType4.IsMasterFile = False
        Me.qcmbRangeType4.Location = New System.Drawing.Point(459, 122)
        Me.qcmbRangeType4.Name = "qcmbRangeType4"
        Me.qcmbRangeType4.Size = New System.Drawing.Size(121, 21)
        Me.qcmbRangeType4.Sorted = True
        Me.qcmbRangeType4.TabIndex = 15
        '
        'qtxtClassFrom4
        '
        Me.qtxtClassFrom4.AllowNegativeNumbers = False
        Me.qtxtClassFrom4.AssociateLabel = Nothing
        Me.qtxtClassFrom4.AssociateLabelAutoSize = False
        Me.qtxtClassFrom4.AssociateLabelHighlightOnFocus = False
        Me.qtxtClassFrom4.AssociateLabelPadding = 0
        Me.qtxtClassFrom4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TOP_LEFT
        Me.qtxtClassFrom4.AssociateLabelText = Nothing
        Me.qtxtClassFrom4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassFrom4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassFrom4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtClassFrom4.ChangeBackColorOnFocus = True
        Me.qtxtClassFrom4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NUMERIC
        Me.qtxtClassFrom4.Editable = True
        Me.qtxtClassFrom4.EnforceLowerCase = False
        Me.qtxtClassFrom4.EnforceNormalCase = False
        Me.qtxtClassFrom4.EnforceUpperCase = True
        Me.qtxtClassFrom4.HasAssociateLabel = False
        Me.qtxtClassFrom4.Location = New System.Drawing.Point(371, 122)
        Me.qtxtClassFrom4.MaxLength = 4
        Me.qtxtClassFrom4.MoneyPrecision = 2
        Me.qtxtClassFrom4.Name = "qtxtClassFrom4"
        Me.qtxtClassFrom4.Size = New System.Drawing.Size(38, 20)
        Me.qtxtClassFrom4.TabIndex = 13
        '
        'qtxtClassTo4
        '
        Me.qtxtClassTo4.AllowNegativeNumbers = False
        Me.qtxtClassTo4.AssociateLabel = Nothing
        Me.qtxtClassTo4.AssociateLabelAutoSize = False
        Me.qtxtClassTo4.AssociateLabelHighlightOnFocus = False
        Me.qtxtClassTo4.AssociateLabelPadding = 0
        Me.qtxtClassTo4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TOP_LEFT
        Me.qtxtClassTo4.AssociateLabelText = Nothing
        Me.qtxtClassTo4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassTo4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassTo4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtClassTo4.ChangeBackColorOnFocus = True
        Me.qtxtClassTo4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NUMERIC
        Me.qtxtClassTo4.Editable = True
        Me.qtxtClassTo4.EnforceLowerCase = False
        Me.qtxtClassTo4.EnforceNormalCase = False
        Me.qtxtClassTo4.EnforceUpperCase = True
        Me.qtxtClassTo4.HasAssociateLabel = False
        Me.qtxtClassTo4.Location = New System.Drawing.Point(415, 122)
        Me.qtxtClassTo4.MaxLength = 4
        Me.qtxtClassTo4.MoneyPrecision = 2
        Me.qtxtClassTo4.Name = "qtxtClassTo4"
        Me.qtxtClassTo4.Size = New System.Drawing.Size(38, 20)
        Me.qtxtClassTo4.TabIndex = 14
        '
        'qtxtClassTo3
        '
        Me.qtxtClassTo3.AllowNegativeNumbers = False
        Me.qtxtClassTo3.AssociateLabel = Nothing
        Me.qtxtClassTo3.AssociateLabelAutoSize = False
        Me.qtxtClassTo3.AssociateLabelHighlightOnFocus = False
        Me.qtxtClassTo3.AssociateLabelPadding = 0
        Me.qtxtClassTo3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TOP_LEFT
        Me.qtxtClassTo3.AssociateLabelText = Nothing
        Me.qtxtClassTo3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassTo3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassTo3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtClassTo3.ChangeBackColorOnFocus = True
        Me.qtxtClassTo3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NUMERIC
        Me.qtxtClassTo3.Editable = True
        Me.qtxtClassTo3.EnforceLowerCase = False
        Me.qtxtClassTo3.EnforceNormalCase = False
        Me.qtxtClassTo3.EnforceUpperCase = True
        Me.qtxtClassTo3.HasAssociateLabel = False
        Me.qtxtClassTo3.Location = New System.Drawing.Point(180, 121)
        Me.qtxtClassTo3.MaxLength = 4
        Me.qtxtClassTo3.MoneyPrecision = 2
        Me.qtxtClassTo3.Name = "qtxtClassTo3"
        Me.qtxtClassTo3.Size = New System.Drawing.Size(38, 20)
        Me.qtxtClassTo3.TabIndex = 11
        '
        'qcmbRangeType2
        '
        Me.qcmbRangeType2.AssociateLabel = Nothing
        Me.qcmbRangeType2.AssociateLabelAutoSize = False
        Me.qcmbRangeType2.AssociateLabelHighlightOnFocus = False
        Me.qcmbRangeType2.AssociateLabelPadding = 0
        Me.qcmbRangeType2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TOP_LEFT
        Me.qcmbRangeType2.AssociateLabelText = Nothing
        Me.qcmbRangeType2.BackColor = System.Drawing.Color.White
        Me.qcmbRangeType2.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbRangeType2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbRangeType2.Editable = True
        Me.qcmbRangeType2.FormattingEnabled = True
        Me.qcmbRangeType2.GrowOnGotFocus = False
        Me.qcmbRangeType2.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.AsNeeded
        Me.qcmbRangeType2.HasAssociateLabel = False
        Me.qcmbRangeType2.IsMasterFile = False
        Me.qcmbRangeType2.Location = New System.Drawing.Point(459, 94)
        Me.qcmbRangeType2.Name = "qcmbRangeType2"
        Me.qcmbRangeType2.Size = New System.Drawing.Size(121, 21)
        Me.qcmbRangeType2.Sorted = True
        Me.qcmbRangeType2.TabIndex = 9
        '
        'qcmbRangeType1
        '
        Me.qcmbRangeType1.AssociateLabel = Nothing
        Me.qcmbRangeType1.AssociateLabelAutoSize = False
        Me.qcmbRangeType1.AssociateLabelHighlightOnFocus = False
        Me.qcmbRangeType1.AssociateLabelPadding = 0
        Me.qcmbRangeType1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TOP_LEFT
        Me.qcmbRangeType1.AssociateLabelText = Nothing
        Me.qcmbRangeType1.BackColor = System.Drawing.Color.White
        Me.qcmbRangeType1.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbRangeType1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbRangeType1.Editable = True
        Me.qcmbRangeType1.FormattingEnabled = True
        Me.qcmbRangeType1.GrowOnGotFocus = False
        Me.qcmbRangeType1.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.AsNeeded
        Me.qcmbRangeType1.HasAssociateLabel = False
        Me.qcmbRangeType1.IsMasterFile = False
        Me.qcmbRangeType1.Location = New System.Drawing.Point(224, 94)
        Me.qcmbRangeType1.Name = "qcmbRangeType1"
        Me.qcmbRangeType1.Size = New System.Drawing.Size(121, 21)
        Me.qcmbRangeType1.Sorted = True
        Me.qcmbRangeType1.TabIndex = 6
        '
        'qtxtClassFrom1
        '
        Me.qtxtClassFrom1.AllowNegativeNumbers = False
        Me.qtxtClassFrom1.AssociateLabel = Nothing
        Me.qtxtClassFrom1.AssociateLabelAutoSize = False
        Me.qtxtClassFrom1.AssociateLabelHighlightOnFocus = False
        Me.qtxtClassFrom1.AssociateLabelPadding = 0
        Me.qtxtClassFrom1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TOP_LEFT
        Me.qtxtClassFrom1.AssociateLabelText = Nothing
        Me.qtxtClassFrom1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassFrom1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassFrom1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtClassFrom1.ChangeBackColorOnFocus = True
        Me.qtxtClassFrom1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NUMERIC
        Me.qtxtClassFrom1.Editable = True
        Me.qtxtClassFrom1.EnforceLowerCase = False
        Me.qtxtClassFrom1.EnforceNormalCase = False
        Me.qtxtClassFrom1.EnforceUpperCase = True
        Me.qtxtClassFrom1.HasAssociateLabel = False
        Me.qtxtClassFrom1.Location = New System.Drawing.Point(136, 94)
        Me.qtxtClassFrom1.MaxLength = 4
        Me.qtxtClassFrom1.MoneyPrecision = 2
        Me.qtxtClassFrom1.Name = "qtxtClassFrom1"
        Me.qtxtClassFrom1.Size = New System.Drawing.Size(38, 20)
        Me.qtxtClassFrom1.TabIndex = 4
        '
        'qtxtClassFrom2
        '
        Me.qtxtClassFrom2.AllowNegativeNumbers = False
        Me.qtxtClassFrom2.AssociateLabel = Nothing
        Me.qtxtClassFrom2.AssociateLabelAutoSize = False
        Me.qtxtClassFrom2.AssociateLabelHighlightOnFocus = False
        Me.qtxtClassFrom2.AssociateLabelPadding = 0
        Me.qtxtClassFrom2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TOP_LEFT
        Me.qtxtClassFrom2.AssociateLabelText = Nothing
        Me.qtxtClassFrom2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassFrom2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassFrom2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtClassFrom2.ChangeBackColorOnFocus = True
        Me.qtxtClassFrom2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NUMERIC
        Me.qtxtClassFrom2.Editable = True
        Me.qtxtClassFrom2.EnforceLowerCase = False
        Me.qtxtClassFrom2.EnforceNormalCase = False
        Me.qtxtClassFrom2.EnforceUpperCase = True
        Me.qtxtClassFrom2.HasAssociateLabel = False
        Me.qtxtClassFrom2.Location = New System.Drawing.Point(371, 94)
        Me.qtxtClassFrom2.MaxLength = 4
        Me.qtxtClassFrom2.MoneyPrecision = 2
        Me.qtxtClassFrom2.Name = "qtxtClassFrom2"
        Me.qtxtClassFrom2.Size = New System.Drawing.Size(38, 20)
        Me.qtxtClassFrom2.TabIndex = 7
        '
        'qtxtClassTo2
        '
        Me.qtxtClassTo2.AllowNegativeNumbers = False
        Me.qtxtClassTo2.AssociateLabel = Nothing
        Me.qtxtClassTo2.AssociateLabelAutoSize = False
        Me.qtxtClassTo2.AssociateLabelHighlightOnFocus = False
        Me.qtxtClassTo2.AssociateLabelPadding = 0
        Me.qtxtClassTo2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TOP_LEFT
        Me.qtxtClassTo2.AssociateLabelText = Nothing
        Me.qtxtClassTo2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassTo2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassTo2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtClassTo2.ChangeBackColorOnFocus = True
        Me.qtxtClassTo2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NUMERIC
        Me.qtxtClassTo2.Editable = True
        Me.qtxtClassTo2.EnforceLowerCase = False
        Me.qtxtClassTo2.EnforceNormalCase = False
        Me.qtxtClassTo2.EnforceUpperCase = True
        Me.qtxtClassTo2.HasAssociateLabel = False
        Me.qtxtClassTo2.Location = New System.Drawing.Point(415, 94)
        Me.qtxtClassTo2.MaxLength = 4
        Me.qtxtClassTo2.MoneyPrecision = 2
        Me.qtxtClassTo2.Name = "qtxtClassTo2"
        Me.qtxtClassTo2.Size = New System.Drawing.Size(38, 20)
        Me.qtxtClassTo2.TabIndex = 8
        '
        'qtxtClassTo1
        '
        Me.qtxtClassTo1.AllowNegativeNumbers = False
        Me.qtxtClassTo1.AssociateLabel = Nothing
        Me.qtxtClassTo1.AssociateLabelAutoSize = False
        Me.qtxtClassTo1.AssociateLabelHighlightOnFocus = False
        Me.qtxtClassTo1.AssociateLabelPadding = 0
        Me.qtxtClassTo1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TOP_LEFT
        Me.qtxtClassTo1.AssociateLabelText = Nothing
        Me.qtxtClassTo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassTo1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassTo1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtClassTo1.ChangeBackColorOnFocus = True
        Me.qtxtClassTo1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NUMERIC
        Me.qtxtClassTo1.Editable = True
        Me.qtxtClassTo1.EnforceLowerCase = False
        Me.qtxtClassTo1.EnforceNormalCase = False
        Me.qtxtClassTo1.EnforceUpperCase = True
        Me.qtxtClassTo1.HasAssociateLabel = False
        Me.qtxtClassTo1.Location = New System.Drawing.Point(180, 94)
        Me.qtxtClassTo1.MaxLength = 4
        Me.qtxtClassTo1.MoneyPrecision = 2
        Me.qtxtClassTo1.Name = "qtxtClassTo1"
        Me.qtxtClassTo1.Size = New System.Drawing.Size(38, 20)
        Me.qtxtClassTo1.TabIndex = 5
        '
        'TeltanorLabel4
        '
        Me.QssLabel4.AutoSize = True
        Me.QssLabel4.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash

    End Sub

End Class
