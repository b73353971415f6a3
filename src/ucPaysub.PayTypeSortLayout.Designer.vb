Partial Class ucPaysub
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
		Me.qtxtBxPayType10.MaxLength = 4
		Me.qtxtBxPayType10.MoneyPrecision = 2
		Me.qtxtBxPayType10.Name = "qtxtBxPayType10"
		Me.qtxtBxPayType10.Size = New System.Drawing.Size(38, 20)
		Me.qtxtBxPayType10.StripTabsAndNewlinesFromClipboardText = False
		Me.qtxtBxPayType10.StripTabsFromClipboardText = True
		Me.qtxtBxPayType10.TabIndex = 13
		'
		'qtxtBxPayType9
		'
		Me.qtxtBxPayType9.AllowNegativeNumbers = False
		Me.qtxtBxPayType9.AssociateLabel = Nothing
		Me.qtxtBxPayType9.AssociateLabelAutoSize = False
		Me.qtxtBxPayType9.AssociateLabelHighlightOnFocus = False
		Me.qtxtBxPayType9.AssociateLabelPadding = 0
		Me.qtxtBxPayType9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
		Me.qtxtBxPayType9.AssociateLabelText = Nothing
		Me.qtxtBxPayType9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtBxPayType9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtBxPayType9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtBxPayType9.ChangeBackColorOnFocus = True
		Me.qtxtBxPayType9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AcceptsAnyText
		Me.qtxtBxPayType9.Editable = True
		Me.qtxtBxPayType9.EnforceLowerCase = False
		Me.qtxtBxPayType9.EnforceNormalCase = False
		Me.qtxtBxPayType9.EnforceUpperCase = True
		Me.qtxtBxPayType9.HasAssociateLabel = False
		Me.qtxtBxPayType9.Location = New System.Drawing.Point(465, 81)
		Me.qtxtBxPayType9.MaxLength = 4
		Me.qtxtBxPayType9.MoneyPrecision = 2
		Me.qtxtBxPayType9.Name = "qtxtBxPayType9"
		Me.qtxtBxPayType9.Size = New System.Drawing.Size(38, 20)
		Me.qtxtBxPayType9.StripTabsAndNewlinesFromClipboardText = False
		Me.qtxtBxPayType9.StripTabsFromClipboardText = True
		Me.qtxtBxPayType9.TabIndex = 12
		'
		'qtxtBxPayType8
		'
		Me.qtxtBxPayType8.AllowNegativeNumbers = False
		Me.qtxtBxPayType8.AssociateLabel = Nothing
		Me.qtxtBxPayType8.AssociateLabelAutoSize = False
		Me.qtxtBxPayType8.AssociateLabelHighlightOnFocus = False
		Me.qtxtBxPayType8.AssociateLabelPadding = 0
		Me.qtxtBxPayType8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
		Me.qtxtBxPayType8.AssociateLabelText = Nothing
		Me.qtxtBxPayType8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtBxPayType8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtBxPayType8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtBxPayType8.ChangeBackColorOnFocus = True
		Me.qtxtBxPayType8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AcceptsAnyText
		Me.qtxtBxPayType8.Editable = True
		Me.qtxtBxPayType8.EnforceLowerCase = False
		Me.qtxtBxPayType8.EnforceNormalCase = False
		Me.qtxtBxPayType8.EnforceUpperCase = True
		Me.qtxtBxPayType8.HasAssociateLabel = False
		Me.qtxtBxPayType8.Location = New System.Drawing.Point(421, 81)
		Me.qtxtBxPayType8.MaxLength = 4
		Me.qtxtBxPayType8.MoneyPrecision = 2
		Me.qtxtBxPayType8.Name = "qtxtBxPayType8"
		Me.qtxtBxPayType8.Size = New System.Drawing.Size(38, 20)
		Me.qtxtBxPayType8.StripTabsAndNewlinesFromClipboardText = False
		Me.qtxtBxPayType8.StripTabsFromClipboardText = True
		Me.qtxtBxPayType8.TabIndex = 11
		'
		'qtxtBxPayType7
		'
		Me.qtxtBxPayType7.AllowNegativeNumbers = False
		Me.qtxtBxPayType7.AssociateLabel = Nothing
		Me.qtxtBxPayType7.AssociateLabelAutoSize = False
		Me.qtxtBxPayType7.AssociateLabelHighlightOnFocus = False
		Me.qtxtBxPayType7.AssociateLabelPadding = 0
		Me.qtxtBxPayType7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
		Me.qtxtBxPayType7.AssociateLabelText = Nothing
		Me.qtxtBxPayType7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtBxPayType7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtBxPayType7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtBxPayType7.ChangeBackColorOnFocus = True
		Me.qtxtBxPayType7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AcceptsAnyText
		Me.qtxtBxPayType7.Editable = True
		Me.qtxtBxPayType7.EnforceLowerCase = False
		Me.qtxtBxPayType7.EnforceNormalCase = False
		Me.qtxtBxPayType7.EnforceUpperCase = True
		Me.qtxtBxPayType7.HasAssociateLabel = False
		Me.qtxtBxPayType7.Location = New System.Drawing.Point(377, 81)
		Me.qtxtBxPayType7.MaxLength = 4
		Me.qtxtBxPayType7.MoneyPrecision = 2
		Me.qtxtBxPayType7.Name = "qtxtBxPayType7"
		Me.qtxtBxPayType7.Size = New System.Drawing.Size(38, 20)
		Me.qtxtBxPayType7.StripTabsAndNewlinesFromClipboardText = False
		Me.qtxtBxPayType7.StripTabsFromClipboardText = True
		Me.qtxtBxPayType7.TabIndex = 10
		'
		'qtxtBxPayType6
		'
		Me.qtxtBxPayType6.AllowNegativeNumbers = False
		Me.qtxtBxPayType6.AssociateLabel = Nothing
		Me.qtxtBxPayType6.AssociateLabelAutoSize = False
		Me.qtxtBxPayType6.AssociateLabelHighlightOnFocus = False
		Me.qtxtBxPayType6.AssociateLabelPadding = 0
		Me.qtxtBxPayType6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
		Me.qtxtBxPayType6.AssociateLabelText = Nothing
		Me.qtxtBxPayType6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtBxPayType6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtBxPayType6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtBxPayType6.ChangeBackColorOnFocus = True
		Me.qtxtBxPayType6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AcceptsAnyText
		Me.qtxtBxPayType6.Editable = True
		Me.qtxtBxPayType6.EnforceLowerCase = False
		Me.qtxtBxPayType6.EnforceNormalCase = False
		Me.qtxtBxPayType6.EnforceUpperCase = True
		Me.qtxtBxPayType6.HasAssociateLabel = False
		Me.qtxtBxPayType6.Location = New System.Drawing.Point(333, 81)
		Me.qtxtBxPayType6.MaxLength = 4
		Me.qtxtBxPayType6.MoneyPrecision = 2
		Me.qtxtBxPayType6.Name = "qtxtBxPayType6"
		Me.qtxtBxPayType6.Size = New System.Drawing.Size(38, 20)
		Me.qtxtBxPayType6.StripTabsAndNewlinesFromClipboardText = False
		Me.qtxtBxPayType6.StripTabsFromClipboardText = True
		Me.qtxtBxPayType6.TabIndex = 9
		'
		'qtxtBxPayType5
		'
		Me.qtxtBxPayType5.AllowNegativeNumbers = False
		Me.qtxtBxPayType5.AssociateLabel = Nothing
		Me.qtxtBxPayType5.AssociateLabelAutoSize = False
		Me.qtxtBxPayType5.AssociateLabelHighlightOnFocus = False
		Me.qtxtBxPayType5.AssociateLabelPadding = 0
		Me.qtxtBxPayType5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
		Me.qtxtBxPayType5.AssociateLabelText = Nothing
		Me.qtxtBxPayType5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtBxPayType5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtBxPayType5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtBxPayType5.ChangeBackColorOnFocus = True
		Me.qtxtBxPayType5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AcceptsAnyText
		Me.qtxtBxPayType5.Editable = True
		Me.qtxtBxPayType5.EnforceLowerCase = False
		Me.qtxtBxPayType5.EnforceNormalCase = False
		Me.qtxtBxPayType5.EnforceUpperCase = True
		Me.qtxtBxPayType5.HasAssociateLabel = False
		Me.qtxtBxPayType5.Location = New System.Drawing.Point(289, 81)
		Me.qtxtBxPayType5.MaxLength = 4
		Me.qtxtBxPayType5.MoneyPrecision = 2
		Me.qtxtBxPayType5.Name = "qtxtBxPayType5"
		Me.qtxtBxPayType5.Size = New System.Drawing.Size(38, 20)
		Me.qtxtBxPayType5.StripTabsAndNewlinesFromClipboardText = False
		Me.qtxtBxPayType5.StripTabsFromClipboardText = True
		Me.qtxtBxPayType5.TabIndex = 8
		'
		'qtxtBxPayType4
		'
		Me.qtxtBxPayType4.AllowNegativeNumbers = False
		Me.qtxtBxPayType4.AssociateLabel = Nothing
		Me.qtxtBxPayType4.AssociateLabelAutoSize = False
		Me.qtxtBxPayType4.AssociateLabelHighlightOnFocus = False
		Me.qtxtBxPayType4.AssociateLabelPadding = 0
		Me.qtxtBxPayType4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
		Me.qtxtBxPayType4.AssociateLabelText = Nothing
		Me.qtxtBxPayType4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtBxPayType4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtBxPayType4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtBxPayType4.ChangeBackColorOnFocus = True
		Me.qtxtBxPayType4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AcceptsAnyText
		Me.qtxtBxPayType4.Editable = True
		Me.qtxtBxPayType4.EnforceLowerCase = False
		Me.qtxtBxPayType4.EnforceNormalCase = False
		Me.qtxtBxPayType4.EnforceUpperCase = True
		Me.qtxtBxPayType4.HasAssociateLabel = False
		Me.qtxtBxPayType4.Location = New System.Drawing.Point(245, 81)
		Me.qtxtBxPayType4.MaxLength = 4
		Me.qtxtBxPayType4.MoneyPrecision = 2
		Me.qtxtBxPayType4.Name = "qtxtBxPayType4"
		Me.qtxtBxPayType4.Size = New System.Drawing.Size(38, 20)
		Me.qtxtBxPayType4.StripTabsAndNewlinesFromClipboardText = False
		Me.qtxtBxPayType4.StripTabsFromClipboardText = True
		Me.qtxtBxPayType4.TabIndex = 7
		'
		'qtxtBxPayType3
		'
		Me.qtxtBxPayType3.AllowNegativeNumbers = False
		Me.qtxtBxPayType3.AssociateLabel = Nothing
		Me.qtxtBxPayType3.AssociateLabelAutoSize = False
		Me.qtxtBxPayType3.AssociateLabelHighlightOnFocus = False
		Me.qtxtBxPayType3.AssociateLabelPadding = 0
		Me.qtxtBxPayType3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
		Me.qtxtBxPayType3.AssociateLabelText = Nothing
		Me.qtxtBxPayType3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtBxPayType3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtBxPayType3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtBxPayType3.ChangeBackColorOnFocus = True
		Me.qtxtBxPayType3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AcceptsAnyText
		Me.qtxtBxPayType3.Editable = True
		Me.qtxtBxPayType3.EnforceLowerCase = False
		Me.qtxtBxPayType3.EnforceNormalCase = False
		Me.qtxtBxPayType3.EnforceUpperCase = True
		Me.qtxtBxPayType3.HasAssociateLabel = False
		Me.qtxtBxPayType3.Location = New System.Drawing.Point(201, 81)
		Me.qtxtBxPayType3.MaxLength = 4
		Me.qtxtBxPayType3.MoneyPrecision = 2
		Me.qtxtBxPayType3.Name = "qtxtBxPayType3"
		Me.qtxtBxPayType3.Size = New System.Drawing.Size(38, 20)
		Me.qtxtBxPayType3.StripTabsAndNewlinesFromClipboardText = False
		Me.qtxtBxPayType3.StripTabsFromClipboardText = True
		Me.qtxtBxPayType3.TabIndex = 6
		'
		'qtxtBxPayType2
		'
		Me.qtxtBxPayType2.AllowNegativeNumbers = False
		Me.qtxtBxPayType2.AssociateLabel = Nothing
		Me.qtxtBxPayType2.AssociateLabelAutoSize = False
		Me.qtxtBxPayType2.AssociateLabelHighlightOnFocus = False
		Me.qtxtBxPayType2.AssociateLabelPadding = 0
		Me.qtxtBxPayType2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
		Me.qtxtBxPayType2.AssociateLabelText = Nothing
		Me.qtxtBxPayType2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtBxPayType2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtBxPayType2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtBxPayType2.ChangeBackColorOnFocus = True
		Me.qtxtBxPayType2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AcceptsAnyText
		Me.qtxtBxPayType2.Editable = True
		Me.qtxtBxPayType2.EnforceLowerCase = False
		Me.qtxtBxPayType2.EnforceNormalCase = False
		Me.qtxtBxPayType2.EnforceUpperCase = True
		Me.qtxtBxPayType2.HasAssociateLabel = False
		Me.qtxtBxPayType2.Location = New System.Drawing.Point(157, 81)
		Me.qtxtBxPayType2.MaxLength = 4
		Me.qtxtBxPayType2.MoneyPrecision = 2
		Me.qtxtBxPayType2.Name = "qtxtBxPayType2"
		Me.qtxtBxPayType2.Size = New System.Drawing.Size(38, 20)
		Me.qtxtBxPayType2.StripTabsAndNewlinesFromClipboardText = False
		Me.qtxtBxPayType2.StripTabsFromClipboardText = True
		Me.qtxtBxPayType2.TabIndex = 5
		'
		'qtxtBxPayType1
		'
		Me.qtxtBxPayType1.AllowNegativeNumbers = False
		Me.qtxtBxPayType1.AssociateLabel = Nothing
		Me.qtxtBxPayType1.AssociateLabelAutoSize = False
		Me.qtxtBxPayType1.AssociateLabelHighlightOnFocus = False
		Me.qtxtBxPayType1.AssociateLabelPadding = 0
		Me.qtxtBxPayType1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
		Me.qtxtBxPayType1.AssociateLabelText = Nothing
		Me.qtxtBxPayType1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtBxPayType1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtBxPayType1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtBxPayType1.ChangeBackColorOnFocus = True
		Me.qtxtBxPayType1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AcceptsAnyText
		Me.qtxtBxPayType1.Editable = True
		Me.qtxtBxPayType1.EnforceLowerCase = False
		Me.qtxtBxPayType1.EnforceNormalCase = False
		Me.qtxtBxPayType1.EnforceUpperCase = True
		Me.qtxtBxPayType1.HasAssociateLabel = False
		Me.qtxtBxPayType1.Location = New System.Drawing.Point(113, 81)
		Me.qtxtBxPayType1.MaxLength = 4
		Me.qtxtBxPayType1.MoneyPrecision = 2
		Me.qtxtBxPayType1.Name = "qtxtBxPayType1"
		Me.qtxtBxPayType1.Size = New System.Drawing.Size(38, 20)
		Me.qtxtBxPayType1.StripTabsAndNewlinesFromClipboardText = False
		Me.qtxtBxPayType1.StripTabsFromClipboardText = True
		Me.qtxtBxPayType1.TabIndex = 4
		'
		'qlblPayType
		'
		Me.qlblPayType.AutoSize = True
		Me.qlblPayType.BorderColor = System.Drawing.Color.Blue
		Me.qlblPayType.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
		Me.qlblPayType.BorderWidth = CType(1.3!, Single)
		Me.qlblPayType.Location = New System.Drawing.Point(55, 84)
		Me.qlblPayType.Name = "qlblPayType"
		Me.qlblPayType.OnFocusForeColor = System.Drawing.Color.Blue
		Me.qlblPayType.Size = New System.Drawing.Size(52, 13)
		Me.qlblPayType.TabIndex = 23
		Me.qlblPayType.Text = "Pay Type"
		Me.qlblPayType.WillDrawBorder = True
		'
		'qcmbBx512Sort
		'
		Me.qcmbBx512Sort.AssociateLabel = Nothing
		Me.qcmbBx512Sort.AssociateLabelAutoSize = False
		Me.qcmbBx512Sort.AssociateLabelHighlightOnFocus = False
		Me.qcmbBx512Sort.AssociateLabelPadding = 0
		Me.qcmbBx512Sort.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
		Me.qcmbBx512Sort.AssociateLabelText = Nothing
		Me.qcmbBx512Sort.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
		Me.qcmbBx512Sort.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
		Me.qcmbBx512Sort.BackColor = System.Drawing.Color.White
		Me.qcmbBx512Sort.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
		Me.qcmbBx512Sort.Editable = True
		Me.qcmbBx512Sort.FormattingEnabled = True
		Me.qcmbBx512Sort.GrowOnGotFocus = False
		Me.qcmbBx512Sort.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
		Me.qcmbBx512Sort.HasAssociateLabel = False
		Me.qcmbBx512Sort.IsMasterFile = False
		Me.qcmbBx512Sort.Items.AddRange(New Object() {"Select One ...", "1 - Use PAY510 Sorts", "2 - By Exception"})
		Me.qcmbBx512Sort.Location = New System.Drawing.Point(113, 51)
		Me.qcmbBx512Sort.Name = "qcmbBx512Sort"
		Me.qcmbBx512Sort.Size = New System.Drawing.Size(148, 21)
		Me.qcmbBx512Sort.TabIndex = 2
		'
		'qcmbBx510Sort
		'
		Me.qcmbBx510Sort.AssociateLabel = Nothing
		Me.qcmbBx510Sort.AssociateLabelAutoSize = False
		Me.qcmbBx510Sort.AssociateLabelHighlightOnFocus = False
		Me.qcmbBx510Sort.AssociateLabelPadding = 0
		Me.qcmbBx510Sort.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
		Me.qcmbBx510Sort.AssociateLabelText = Nothing
		Me.qcmbBx510Sort.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
		Me.qcmbBx510Sort.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
		Me.qcmbBx510Sort.BackColor = System.Drawing.Color.White
		Me.qcmbBx510Sort.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
		Me.qcmbBx510Sort.Editable = True
		Me.qcmbBx510Sort.FormattingEnabled = True
		Me.qcmbBx510Sort.GrowOnGotFocus = False
		Me.qcmbBx510Sort.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
		Me.qcmbBx510Sort.HasAssociateLabel = False
		Me.qcmbBx510Sort.IsMasterFile = False
		Me.qcmbBx510Sort.Items.AddRange(New Object() {"Select One ...", "1 - Name", "2 - Pay Code", "3 - Control Group", "4 - Pay Location"})
		Me.qcmbBx510Sort.Location = New System.Drawing.Point(112, 21)
		Me.qcmbBx510Sort.Name = "qcmbBx510Sort"
		Me.qcmbBx510Sort.Size = New System.Drawing.Size(149, 21)
		Me.qcmbBx510Sort.TabIndex = 0
		'
		'qlbl512Sort
		'
		Me.qlbl512Sort.AutoSize = True
		Me.qlbl512Sort.BorderColor = System.Drawing.Color.Blue
		Me.qlbl512Sort.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
		Me.qlbl512Sort.BorderWidth = CType(1.3!, Single)
		Me.qlbl512Sort.Location = New System.Drawing.Point(3, 54)
		Me.qlbl512Sort.Name = "qlbl512Sort"
		Me.qlbl512Sort.OnFocusForeColor = System.Drawing.Color.Blue
		Me.qlbl512Sort.Size = New System.Drawing.Size(102, 13)
		Me.qlbl512Sort.TabIndex = 20
		Me.qlbl512Sort.Text = "PAY512 Sort Option"
		Me.qlbl512Sort.WillDrawBorder = True
		'
		'qlbl510Sort
		'
		Me.qlbl510Sort.AutoSize = True
		Me.qlbl510Sort.BorderColor = System.Drawing.Color.Blue
		Me.qlbl510Sort.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
		Me.qlbl510Sort.BorderWidth = CType(1.3!, Single)
		Me.qlbl510Sort.Location = New System.Drawing.Point(4, 24)
		Me.qlbl510Sort.Name = "qlbl510Sort"
		Me.qlbl510Sort.OnFocusForeColor = System.Drawing.Color.Blue
		Me.qlbl510Sort.Size = New System.Drawing.Size(102, 13)
		Me.qlbl510Sort.TabIndex = 19
		Me.qlbl510Sort.Text = "PAY510 Sort Option"
		Me.qlbl510Sort.WillDrawBorder = True
		'
		'qgrpBoxOption
		'
		Me.qgrpBoxOption.Controls.Add(Me.UcMFScreens1)
		Me.qgrpBoxOption.Controls.Add(Me.TeltanorLabel37)
		Me.qgrpBoxOption.Controls.Add(Me.qdtScreenAudit)
		Me.qgrpBoxOption.Controls.Add(Me.btnClearSSN)
		Me.qgrpBoxOption.Controls.Add(Me.qchkBalContract)
		Me.qgrpBoxOption.Controls.Add(Me.qbttnRetSys)
		Me.qgrpBoxOption.Controls.Add(Me.qbttnPayCode)
		Me.qgrpBoxOption.Controls.Add(Me.qbttnPayLocation)
		Me.qgrpBoxOption.Controls.Add(Me.qbttnCtrlGp)
		Me.qgrpBoxOption.Controls.Add(Me.qtxtBxSSN5T)
		Me.qgrpBoxOption.Controls.Add(Me.TeltanorLabel9)
		Me.qgrpBoxOption.Controls.Add(Me.TeltanorLabel10)
		Me.qgrpBoxOption.Controls.Add(Me.qtxtBxSSN5S)
		Me.qgrpBoxOption.Controls.Add(Me.qtxtBxSSN5F)
		Me.qgrpBoxOption.Controls.Add(Me.qtxtBxSSN4T)
		Me.qgrpBoxOption.Controls.Add(Me.TeltanorLabel7)
		Me.qgrpBoxOption.Controls.Add(Me.TeltanorLabel8)
		Me.qgrpBoxOption.Controls.Add(Me.qtxtBxSSN4S)
		Me.qgrpBoxOption.Controls.Add(Me.qtxtBxSSN4F)
		Me.qgrpBoxOption.Controls.Add(Me.qtxtBxSSN3T)
		Me.qgrpBoxOption.Controls.Add(Me.TeltanorLabel5)
		Me.qgrpBoxOption.Controls.Add(Me.TeltanorLabel6)
		Me.qgrpBoxOption.Controls.Add(Me.qtxtBxSSN3S)
		Me.qgrpBoxOption.Controls.Add(Me.qtxtBxSSN3F)
		Me.qgrpBoxOption.Controls.Add(Me.qtxtBxSSN2T)
		Me.qgrpBoxOption.Controls.Add(Me.TeltanorLabel3)
		Me.qgrpBoxOption.Controls.Add(Me.TeltanorLabel4)
		Me.qgrpBoxOption.Controls.Add(Me.qtxtBxSSN2S)
		Me.qgrpBoxOption.Controls.Add(Me.qtxtBxSSN2F)
		Me.qgrpBoxOption.Controls.Add(Me.qtxtBxSSN1T)
		Me.qgrpBoxOption.Controls.Add(Me.TeltanorLabel2)
		Me.qgrpBoxOption.Controls.Add(Me.TeltanorLabel1)
		Me.qgrpBoxOption.Controls.Add(Me.qtxtBxSSN1S)
		Me.qgrpBoxOption.Controls.Add(Me.qtxtBxSSN1F)
		Me.qgrpBoxOption.Controls.Add(Me.qlblSSN)
		Me.qgrpBoxOption.Controls.Add(Me.qtxtBoxGrp)
		Me.qgrpBoxOption.Controls.Add(Me.qlblGrp)
		Me.qgrpBoxOption.Controls.Add(Me.qtxtBoxRet5)
		Me.qgrpBoxOption.Controls.Add(Me.qtxtBoxRet4)
		Me.qgrpBoxOption.Controls.Add(Me.qtxtBoxRet3)
		Me.qgrpBoxOption.Controls.Add(Me.qtxtBoxRet2)
		Me.qgrpBoxOption.Controls.Add(Me.qtxtBoxRet1)
		Me.qgrpBoxOption.Controls.Add(Me.qlblRetSystem)
		Me.qgrpBoxOption.Controls.Add(Me.qtxtBoxPayLocation5)
		Me.qgrpBoxOption.Controls.Add(Me.qtxtBoxPayLocation4)
		Me.qgrpBoxOption.Controls.Add(Me.qtxtBoxPayLocation3)
		Me.qgrpBoxOption.Controls.Add(Me.qtxtBoxPayLocation2)
		Me.qgrpBoxOption.Controls.Add(Me.qtxtBoxPayLocation1)
		Me.qgrpBoxOption.Controls.Add(Me.qlblPayLocation)
		Me.qgrpBoxOption.Controls.Add(Me.qtxtBoxPayCode5)
		Me.qgrpBoxOption.Controls.Add(Me.qtxtBoxPayCode4)
		Me.qgrpBoxOption.Controls.Add(Me.qtxtBoxPayCode3)
		Me.qgrpBoxOption.Controls.Add(Me.qtxtBoxPayCode2)
		Me.qgrpBoxOption.Controls.Add(Me.qtxtBoxPayCode1)
		Me.qgrpBoxOption.Controls.Add(Me.qlblPayCode)
		Me.qgrpBoxOption.Controls.Add(Me.qtxtBoxCtrlGrp5)
		Me.qgrpBoxOption.Controls.Add(Me.qtxtBoxCtrlGrp4)
		Me.qgrpBoxOption.Controls.Add(Me.qtxtBoxCtrlGrp3)
		Me.qgrpBoxOption.Controls.Add(Me.qtxtBoxCtrlGrp2)
		Me.qgrpBoxOption.Controls.Add(Me.qtxtBoxCtrlGrp1)
		Me.qgrpBoxOption.Controls.Add(Me.qlblCtrlGrp)
		Me.qgrpBoxOption.Controls.Add(Me.qtxtBoxNameTo)
		Me.qgrpBoxOption.Controls.Add(Me.qlblNameTo)
		Me.qgrpBoxOption.Controls.Add(Me.qtxtBoxNameFrom)
		Me.qgrpBoxOption.Controls.Add(Me.qlblNameFrom)
		Me.qgrpBoxOption.Controls.Add(Me.qlblMaxPay)
		Me.qgrpBoxOption.Controls.Add(Me.qtxtBoxMaxPay)
		Me.qgrpBoxOption.Location = New System.Drawing.Point(58, 49)
		Me.qgrpBoxOption.Name = "qgrpBoxOption"
		Me.qgrpBoxOption.Size = New System.Drawing.Size(638, 224)
		Me.qgrpBoxOption.TabIndex = 1
		Me.qgrpBoxOption.TabStop = False
		Me.qgrpBoxOption.Text = "Optional Selection Criteria"
		'
		'TeltanorLabel37
		'
		Me.TeltanorLabel37.AutoSize = True
		Me.TeltanorLabel37.BorderColor = System.Drawing.Color.Blue
		Me.TeltanorLabel37.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
		Me.TeltanorLabel37.BorderWidth = CType(1.3!, Single)
		Me.TeltanorLabel37.Location = New System.Drawing.Point(39, 194)
		Me.TeltanorLabel37.Name = "TeltanorLabel37"
		Me.TeltanorLabel37.OnFocusForeColor = System.Drawing.Color.Blue
		Me.TeltanorLabel37.Size = New System.Drawing.Size(68, 13)
		Me.TeltanorLabel37.TabIndex = 68
		Me.TeltanorLabel37.Text = "Screen Audit"
		Me.TeltanorLabel37.WillDrawBorder = True
		'
		'qdtScreenAudit
		'
		Me.qdtScreenAudit.AssociateLabel = Nothing
		Me.qdtScreenAudit.AssociateLabelAutoSize = False
		Me.qdtScreenAudit.AssociateLabelHighlightOnFocus = False
		Me.qdtScreenAudit.AssociateLabelPadding = 0
		Me.qdtScreenAudit.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
		Me.qdtScreenAudit.AssociateLabelText = Nothing
		Me.qdtScreenAudit.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
		Me.qdtScreenAudit.ChangeBackColorOnFocus = True
		Me.qdtScreenAudit.CustomFormat = "MM/dd/yyyy"
		Me.qdtScreenAudit.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.DoNothing
		Me.qdtScreenAudit.DateOnScreen = New Date(2007, 6, 11, 0, 0, 0, 0)
		Me.qdtScreenAudit.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.MM_dd_yyyy
		Me.qdtScreenAudit.Editable = True
		Me.qdtScreenAudit.Format = System.Windows.Forms.DateTimePickerFormat.Custom
		Me.qdtScreenAudit.HasAssociateLabel = False
		Me.qdtScreenAudit.Location = New System.Drawing.Point(112, 191)
		Me.qdtScreenAudit.Name = "qdtScreenAudit"
		Me.qdtScreenAudit.Size = New System.Drawing.Size(104, 20)
		Me.qdtScreenAudit.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.TELTANORMonthCalendar
		Me.qdtScreenAudit.TabIndex = 61
		Me.qdtScreenAudit.TabStop = False
		Me.qdtScreenAudit.Value = New Date(2007, 6, 11, 0, 0, 0, 0)
		'
		'btnClearSSN
		'
		Me.btnClearSSN.Location = New System.Drawing.Point(7, 137)
		Me.btnClearSSN.Name = "btnClearSSN"
		Me.btnClearSSN.Size = New System.Drawing.Size(39, 23)
		Me.btnClearSSN.TabIndex = 35
		Me.btnClearSSN.Text = "Clear"
		Me.btnClearSSN.UseVisualStyleBackColor = True
		'
		'qchkBalContract
		'
		Me.qchkBalContract.AutoSize = True
		Me.qchkBalContract.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
		Me.qchkBalContract.Editable = True
		Me.qchkBalContract.Location = New System.Drawing.Point(37, 116)
		Me.qchkBalContract.Name = "qchkBalContract"
		Me.qchkBalContract.Size = New System.Drawing.Size(96, 17)
		Me.qchkBalContract.TabIndex = 30
		Me.qchkBalContract.Text = "Bal of Contract"
		Me.qchkBalContract.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
		Me.qchkBalContract.UseVisualStyleBackColor = True
		'
		'qbttnRetSys
		'
		Me.qbttnRetSys.Location = New System.Drawing.Point(340, 87)
		Me.qbttnRetSys.Name = "qbttnRetSys"
		Me.qbttnRetSys.Size = New System.Drawing.Size(26, 26)
		Me.qbttnRetSys.TabIndex = 24
		Me.qbttnRetSys.UseVisualStyleBackColor = True
		'
		'qbttnPayCode
		'
		Me.qbttnPayCode.Location = New System.Drawing.Point(340, 61)
		Me.qbttnPayCode.Name = "qbttnPayCode"
		Me.qbttnPayCode.Size = New System.Drawing.Size(26, 26)
		Me.qbttnPayCode.TabIndex = 12
		Me.qbttnPayCode.UseVisualStyleBackColor = True
		'
		'qbttnPayLocation
		'
		Me.qbttnPayLocation.Location = New System.Drawing.Point(7, 87)
		Me.qbttnPayLocation.Name = "qbttnPayLocation"
		Me.qbttnPayLocation.Size = New System.Drawing.Size(26, 26)
		Me.qbttnPayLocation.TabIndex = 18
		Me.qbttnPayLocation.UseVisualStyleBackColor = True
		'
		'qbttnCtrlGp
		'
		Me.qbttnCtrlGp.Location = New System.Drawing.Point(7, 61)
		Me.qbttnCtrlGp.Name = "qbttnCtrlGp"
		Me.qbttnCtrlGp.Size = New System.Drawing.Size(26, 26)
		Me.qbttnCtrlGp.TabIndex = 6
		Me.qbttnCtrlGp.UseVisualStyleBackColor = True
		'
		'qtxtBxSSN5T
		'
		Me.qtxtBxSSN5T.AllowNegativeNumbers = False
		Me.qtxtBxSSN5T.AssociateLabel = Nothing
		Me.qtxtBxSSN5T.AssociateLabelAutoSize = False
		Me.qtxtBxSSN5T.AssociateLabelHighlightOnFocus = False
		Me.qtxtBxSSN5T.AssociateLabelPadding = 0
		Me.qtxtBxSSN5T.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
		Me.qtxtBxSSN5T.AssociateLabelText = Nothing
		Me.qtxtBxSSN5T.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtBxSSN5T.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtBxSSN5T.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtBxSSN5T.ChangeBackColorOnFocus = True
		Me.qtxtBxSSN5T.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.PositiveNaturalNumbers
		Me.qtxtBxSSN5T.Editable = True
		Me.qtxtBxSSN5T.EnforceLowerCase = False
		Me.qtxtBxSSN5T.EnforceNormalCase = False
		Me.qtxtBxSSN5T.EnforceUpperCase = False
		Me.qtxtBxSSN5T.HasAssociateLabel = False
		Me.qtxtBxSSN5T.Location = New System.Drawing.Point(355, 166)
		Me.qtxtBxSSN5T.MaxLength = 4
		Me.qtxtBxSSN5T.MoneyPrecision = 2
		Me.qtxtBxSSN5T.Name = "qtxtBxSSN5T"
		Me.qtxtBxSSN5T.Size = New System.Drawing.Size(38, 20)
		Me.qtxtBxSSN5T.StripTabsAndNewlinesFromClipboardText = False
		Me.qtxtBxSSN5T.StripTabsFromClipboardText = True
		Me.qtxtBxSSN5T.TabIndex = 60
		'
		'TeltanorLabel9
		'
		Me.TeltanorLabel9.AutoSize = True
		Me.TeltanorLabel9.BorderColor = System.Drawing.Color.Blue
		Me.TeltanorLabel9.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
		Me.TeltanorLabel9.BorderWidth = CType(1.3!, Single)
		Me.TeltanorLabel9.Location = New System.Drawing.Point(344, 169)
		Me.TeltanorLabel9.Name = "TeltanorLabel9"
		Me.TeltanorLabel9.OnFocusForeColor = System.Drawing.Color.Blue
		Me.TeltanorLabel9.Size = New System.Drawing.Size(10, 13)
		Me.TeltanorLabel9.TabIndex = 59
		Me.TeltanorLabel9.Text = "-"
		Me.TeltanorLabel9.WillDrawBorder = True
		'
		'TeltanorLabel10
		'
		Me.TeltanorLabel10.AutoSize = True
		Me.TeltanorLabel10.BorderColor = System.Drawing.Color.Blue
		Me.TeltanorLabel10.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
		Me.TeltanorLabel10.BorderWidth = CType(1.3!, Single)
		Me.TeltanorLabel10.Location = New System.Drawing.Point(310, 169)
		Me.TeltanorLabel10.Name = "TeltanorLabel10"
		Me.TeltanorLabel10.OnFocusForeColor = System.Drawing.Color.Blue
		Me.TeltanorLabel10.Size = New System.Drawing.Size(10, 13)
		Me.TeltanorLabel10.TabIndex = 58
		Me.TeltanorLabel10.Text = "-"
		Me.TeltanorLabel10.WillDrawBorder = True
		'
		'qtxtBxSSN5S
		'
		Me.qtxtBxSSN5S.AllowNegativeNumbers = False
		Me.qtxtBxSSN5S.AssociateLabel = Nothing
		Me.qtxtBxSSN5S.AssociateLabelAutoSize = False
		Me.qtxtBxSSN5S.AssociateLabelHighlightOnFocus = False
		Me.qtxtBxSSN5S.AssociateLabelPadding = 0
		Me.qtxtBxSSN5S.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
		Me.qtxtBxSSN5S.AssociateLabelText = Nothing
		Me.qtxtBxSSN5S.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtBxSSN5S.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtBxSSN5S.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtBxSSN5S.ChangeBackColorOnFocus = True
		Me.qtxtBxSSN5S.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.PositiveNaturalNumbers
		Me.qtxtBxSSN5S.Editable = True
		Me.qtxtBxSSN5S.EnforceLowerCase = False
		Me.qtxtBxSSN5S.EnforceNormalCase = False
		Me.qtxtBxSSN5S.EnforceUpperCase = False
		Me.qtxtBxSSN5S.HasAssociateLabel = False
		Me.qtxtBxSSN5S.Location = New System.Drawing.Point(321, 166)
		Me.qtxtBxSSN5S.MaxLength = 2
		Me.qtxtBxSSN5S.MoneyPrecision = 2
		Me.qtxtBxSSN5S.Name = "qtxtBxSSN5S"
		Me.qtxtBxSSN5S.Size = New System.Drawing.Size(22, 20)
		Me.qtxtBxSSN5S.StripTabsAndNewlinesFromClipboardText = False
		Me.qtxtBxSSN5S.StripTabsFromClipboardText = True
		Me.qtxtBxSSN5S.TabIndex = 57
		'
		'qtxtBxSSN5F
		'
		Me.qtxtBxSSN5F.AllowNegativeNumbers = False
		Me.qtxtBxSSN5F.AssociateLabel = Nothing
		Me.qtxtBxSSN5F.AssociateLabelAutoSize = False
		Me.qtxtBxSSN5F.AssociateLabelHighlightOnFocus = False
		Me.qtxtBxSSN5F.AssociateLabelPadding = 0
		Me.qtxtBxSSN5F.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
		Me.qtxtBxSSN5F.AssociateLabelText = Nothing
		Me.qtxtBxSSN5F.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtBxSSN5F.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtBxSSN5F.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtBxSSN5F.ChangeBackColorOnFocus = True
		Me.qtxtBxSSN5F.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.PositiveNaturalNumbers
		Me.qtxtBxSSN5F.Editable = True
		Me.qtxtBxSSN5F.EnforceLowerCase = False
		Me.qtxtBxSSN5F.EnforceNormalCase = False
		Me.qtxtBxSSN5F.EnforceUpperCase = False
		Me.qtxtBxSSN5F.HasAssociateLabel = False
		Me.qtxtBxSSN5F.Location = New System.Drawing.Point(281, 166)
		Me.qtxtBxSSN5F.MaxLength = 3
		Me.qtxtBxSSN5F.MoneyPrecision = 2
		Me.qtxtBxSSN5F.Name = "qtxtBxSSN5F"
		Me.qtxtBxSSN5F.Size = New System.Drawing.Size(29, 20)
		Me.qtxtBxSSN5F.StripTabsAndNewlinesFromClipboardText = False
		Me.qtxtBxSSN5F.StripTabsFromClipboardText = True
		Me.qtxtBxSSN5F.TabIndex = 56
		'
		'qtxtBxSSN4T
		'
		Me.qtxtBxSSN4T.AllowNegativeNumbers = False
		Me.qtxtBxSSN4T.AssociateLabel = Nothing
		Me.qtxtBxSSN4T.AssociateLabelAutoSize = False
		Me.qtxtBxSSN4T.AssociateLabelHighlightOnFocus = False
		Me.qtxtBxSSN4T.AssociateLabelPadding = 0
		Me.qtxtBxSSN4T.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
		Me.qtxtBxSSN4T.AssociateLabelText = Nothing
		Me.qtxtBxSSN4T.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtBxSSN4T.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtBxSSN4T.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtBxSSN4T.ChangeBackColorOnFocus = True
		Me.qtxtBxSSN4T.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.PositiveNaturalNumbers
		Me.qtxtBxSSN4T.Editable = True
		Me.qtxtBxSSN4T.EnforceLowerCase = False
		Me.qtxtBxSSN4T.EnforceNormalCase = False
		Me.qtxtBxSSN4T.EnforceUpperCase = False
		Me.qtxtBxSSN4T.HasAssociateLabel = False
		Me.qtxtBxSSN4T.Location = New System.Drawing.Point(186, 166)
		Me.qtxtBxSSN4T.MaxLength = 4
		Me.qtxtBxSSN4T.MoneyPrecision = 2
		Me.qtxtBxSSN4T.Name = "qtxtBxSSN4T"
		Me.qtxtBxSSN4T.Size = New System.Drawing.Size(38, 20)
		Me.qtxtBxSSN4T.StripTabsAndNewlinesFromClipboardText = False
		Me.qtxtBxSSN4T.StripTabsFromClipboardText = True
		Me.qtxtBxSSN4T.TabIndex = 55
		'
		'TeltanorLabel7
		'
		Me.TeltanorLabel7.AutoSize = True
		Me.TeltanorLabel7.BorderColor = System.Drawing.Color.Blue
		Me.TeltanorLabel7.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
		Me.TeltanorLabel7.BorderWidth = CType(1.3!, Single)
		Me.TeltanorLabel7.Location = New System.Drawing.Point(175, 169)
		Me.TeltanorLabel7.Name = "TeltanorLabel7"
		Me.TeltanorLabel7.OnFocusForeColor = System.Drawing.Color.Blue
		Me.TeltanorLabel7.Size = New System.Drawing.Size(10, 13)
		Me.TeltanorLabel7.TabIndex = 54
		Me.TeltanorLabel7.Text = "-"
		Me.TeltanorLabel7.WillDrawBorder = True
		'
		'TeltanorLabel8
		'
		Me.TeltanorLabel8.AutoSize = True
		Me.TeltanorLabel8.BorderColor = System.Drawing.Color.Blue
		Me.TeltanorLabel8.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
		Me.TeltanorLabel8.BorderWidth = CType(1.3!, Single)
		Me.TeltanorLabel8.Location = New System.Drawing.Point(141, 169)
		Me.TeltanorLabel8.Name = "TeltanorLabel8"
		Me.TeltanorLabel8.OnFocusForeColor = System.Drawing.Color.Blue
		Me.TeltanorLabel8.Size = New System.Drawing.Size(10, 13)
		Me.TeltanorLabel8.TabIndex = 53
		Me.TeltanorLabel8.Text = "-"
		Me.TeltanorLabel8.WillDrawBorder = True
		'
		'qtxtBxSSN4S
		'
		Me.qtxtBxSSN4S.AllowNegativeNumbers = False
		Me.qtxtBxSSN4S.AssociateLabel = Nothing
		Me.qtxtBxSSN4S.AssociateLabelAutoSize = False
		Me.qtxtBxSSN4S.AssociateLabelHighlightOnFocus = False
		Me.qtxtBxSSN4S.AssociateLabelPadding = 0
		Me.qtxtBxSSN4S.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
		Me.qtxtBxSSN4S.AssociateLabelText = Nothing
		Me.qtxtBxSSN4S.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtBxSSN4S.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtBxSSN4S.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtBxSSN4S.ChangeBackColorOnFocus = True
		Me.qtxtBxSSN4S.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.PositiveNaturalNumbers
		Me.qtxtBxSSN4S.Editable = True
		Me.qtxtBxSSN4S.EnforceLowerCase = False
		Me.qtxtBxSSN4S.EnforceNormalCase = False
		Me.qtxtBxSSN4S.EnforceUpperCase = False
		Me.qtxtBxSSN4S.HasAssociateLabel = False
		Me.qtxtBxSSN4S.Location = New System.Drawing.Point(152, 166)
		Me.qtxtBxSSN4S.MaxLength = 2
		Me.qtxtBxSSN4S.MoneyPrecision = 2
		Me.qtxtBxSSN4S.Name = "qtxtBxSSN4S"
		Me.qtxtBxSSN4S.Size = New System.Drawing.Size(22, 20)
		Me.qtxtBxSSN4S.StripTabsAndNewlinesFromClipboardText = False
		Me.qtxtBxSSN4S.StripTabsFromClipboardText = True
		Me.qtxtBxSSN4S.TabIndex = 52
		'
		'qtxtBxSSN4F
		'
		Me.qtxtBxSSN4F.AllowNegativeNumbers = False
		Me.qtxtBxSSN4F.AssociateLabel = Nothing
		Me.qtxtBxSSN4F.AssociateLabelAutoSize = False
		Me.qtxtBxSSN4F.AssociateLabelHighlightOnFocus = False
		Me.qtxtBxSSN4F.AssociateLabelPadding = 0
		Me.qtxtBxSSN4F.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
		Me.qtxtBxSSN4F.AssociateLabelText = Nothing
		Me.qtxtBxSSN4F.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtBxSSN4F.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtBxSSN4F.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtBxSSN4F.ChangeBackColorOnFocus = True
		Me.qtxtBxSSN4F.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.PositiveNaturalNumbers
		Me.qtxtBxSSN4F.Editable = True
		Me.qtxtBxSSN4F.EnforceLowerCase = False
		Me.qtxtBxSSN4F.EnforceNormalCase = False
		Me.qtxtBxSSN4F.EnforceUpperCase = False
		Me.qtxtBxSSN4F.HasAssociateLabel = False
		Me.qtxtBxSSN4F.Location = New System.Drawing.Point(112, 166)
		Me.qtxtBxSSN4F.MaxLength = 3
		Me.qtxtBxSSN4F.MoneyPrecision = 2
		Me.qtxtBxSSN4F.Name = "qtxtBxSSN4F"
		Me.qtxtBxSSN4F.Size = New System.Drawing.Size(29, 20)
		Me.qtxtBxSSN4F.StripTabsAndNewlinesFromClipboardText = False
		Me.qtxtBxSSN4F.StripTabsFromClipboardText = True
		Me.qtxtBxSSN4F.TabIndex = 51
		'
		'qtxtBxSSN3T
		'
		Me.qtxtBxSSN3T.AllowNegativeNumbers = False
		Me.qtxtBxSSN3T.AssociateLabel = Nothing
		Me.qtxtBxSSN3T.AssociateLabelAutoSize = False
		Me.qtxtBxSSN3T.AssociateLabelHighlightOnFocus = False
		Me.qtxtBxSSN3T.AssociateLabelPadding = 0
		Me.qtxtBxSSN3T.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
		Me.qtxtBxSSN3T.AssociateLabelText = Nothing
		Me.qtxtBxSSN3T.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtBxSSN3T.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtBxSSN3T.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtBxSSN3T.ChangeBackColorOnFocus = True
		Me.qtxtBxSSN3T.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.PositiveNaturalNumbers
		Me.qtxtBxSSN3T.Editable = True
		Me.qtxtBxSSN3T.EnforceLowerCase = False
		Me.qtxtBxSSN3T.EnforceNormalCase = False
		Me.qtxtBxSSN3T.EnforceUpperCase = False
		Me.qtxtBxSSN3T.HasAssociateLabel = False
		Me.qtxtBxSSN3T.Location = New System.Drawing.Point(524, 140)
		Me.qtxtBxSSN3T.MaxLength = 4
		Me.qtxtBxSSN3T.MoneyPrecision = 2
		Me.qtxtBxSSN3T.Name = "qtxtBxSSN3T"
		Me.qtxtBxSSN3T.Size = New System.Drawing.Size(38, 20)
		Me.qtxtBxSSN3T.StripTabsAndNewlinesFromClipboardText = False
		Me.qtxtBxSSN3T.StripTabsFromClipboardText = True
		Me.qtxtBxSSN3T.TabIndex = 50
		'
		'TeltanorLabel5
		'
		Me.TeltanorLabel5.AutoSize = True
		Me.TeltanorLabel5.BorderColor = System.Drawing.Color.Blue
		Me.TeltanorLabel5.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
		Me.TeltanorLabel5.BorderWidth = CType(1.3!, Single)
		Me.TeltanorLabel5.Location = New System.Drawing.Point(513, 143)
		Me.TeltanorLabel5.Name = "TeltanorLabel5"
		Me.TeltanorLabel5.OnFocusForeColor = System.Drawing.Color.Blue
		Me.TeltanorLabel5.Size = New System.Drawing.Size(10, 13)
		Me.TeltanorLabel5.TabIndex = 49
		Me.TeltanorLabel5.Text = "-"
		Me.TeltanorLabel5.WillDrawBorder = True
		'
		'TeltanorLabel6
		'
		Me.TeltanorLabel6.AutoSize = True
		Me.TeltanorLabel6.BorderColor = System.Drawing.Color.Blue
		Me.TeltanorLabel6.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
		Me.TeltanorLabel6.BorderWidth = CType(1.3!, Single)
		Me.TeltanorLabel6.Location = New System.Drawing.Point(479, 143)
		Me.TeltanorLabel6.Name = "TeltanorLabel6"
		Me.TeltanorLabel6.OnFocusForeColor = System.Drawing.Color.Blue
		Me.TeltanorLabel6.Size = New System.Drawing.Size(10, 13)
		Me.TeltanorLabel6.TabIndex = 48
		Me.TeltanorLabel6.Text = "-"
		Me.TeltanorLabel6.WillDrawBorder = True
		'
		'qtxtBxSSN3S
		'
		Me.qtxtBxSSN3S.AllowNegativeNumbers = False
		Me.qtxtBxSSN3S.AssociateLabel = Nothing
		Me.qtxtBxSSN3S.AssociateLabelAutoSize = False
		Me.qtxtBxSSN3S.AssociateLabelHighlightOnFocus = False
		Me.qtxtBxSSN3S.AssociateLabelPadding = 0
		Me.qtxtBxSSN3S.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
		Me.qtxtBxSSN3S.AssociateLabelText = Nothing
		Me.qtxtBxSSN3S.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtBxSSN3S.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtBxSSN3S.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtBxSSN3S.ChangeBackColorOnFocus = True
		Me.qtxtBxSSN3S.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.PositiveNaturalNumbers
		Me.qtxtBxSSN3S.Editable = True
		Me.qtxtBxSSN3S.EnforceLowerCase = False
		Me.qtxtBxSSN3S.EnforceNormalCase = False
		Me.qtxtBxSSN3S.EnforceUpperCase = False
		Me.qtxtBxSSN3S.HasAssociateLabel = False
		Me.qtxtBxSSN3S.Location = New System.Drawing.Point(490, 140)
		Me.qtxtBxSSN3S.MaxLength = 2
		Me.qtxtBxSSN3S.MoneyPrecision = 2
		Me.qtxtBxSSN3S.Name = "qtxtBxSSN3S"
		Me.qtxtBxSSN3S.Size = New System.Drawing.Size(22, 20)
		Me.qtxtBxSSN3S.StripTabsAndNewlinesFromClipboardText = False
		Me.qtxtBxSSN3S.StripTabsFromClipboardText = True
		Me.qtxtBxSSN3S.TabIndex = 47
		'
		'qtxtBxSSN3F
		'
		Me.qtxtBxSSN3F.AllowNegativeNumbers = False
		Me.qtxtBxSSN3F.AssociateLabel = Nothing
		Me.qtxtBxSSN3F.AssociateLabelAutoSize = False
		Me.qtxtBxSSN3F.AssociateLabelHighlightOnFocus = False
		Me.qtxtBxSSN3F.AssociateLabelPadding = 0
		Me.qtxtBxSSN3F.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
		Me.qtxtBxSSN3F.AssociateLabelText = Nothing
		Me.qtxtBxSSN3F.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtBxSSN3F.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtBxSSN3F.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtBxSSN3F.ChangeBackColorOnFocus = True
		Me.qtxtBxSSN3F.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.PositiveNaturalNumbers
		Me.qtxtBxSSN3F.Editable = True
		Me.qtxtBxSSN3F.EnforceLowerCase = False
		Me.qtxtBxSSN3F.EnforceNormalCase = False
		Me.qtxtBxSSN3F.EnforceUpperCase = False
		Me.qtxtBxSSN3F.HasAssociateLabel = False
		Me.qtxtBxSSN3F.Location = New System.Drawing.Point(450, 140)
		Me.qtxtBxSSN3F.MaxLength = 3
		Me.qtxtBxSSN3F.MoneyPrecision = 2
		Me.qtxtBxSSN3F.Name = "qtxtBxSSN3F"
		Me.qtxtBxSSN3F.Size = New System.Drawing.Size(29, 20)
		Me.qtxtBxSSN3F.StripTabsAndNewlinesFromClipboardText = False
		Me.qtxtBxSSN3F.StripTabsFromClipboardText = True
		Me.qtxtBxSSN3F.TabIndex = 46
		'
		'qtxtBxSSN2T
		'
		Me.qtxtBxSSN2T.AllowNegativeNumbers = False
		Me.qtxtBxSSN2T.AssociateLabel = Nothing
		Me.qtxtBxSSN2T.AssociateLabelAutoSize = False
		Me.qtxtBxSSN2T.AssociateLabelHighlightOnFocus = False
		Me.qtxtBxSSN2T.AssociateLabelPadding = 0
		Me.qtxtBxSSN2T.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
		Me.qtxtBxSSN2T.AssociateLabelText = Nothing
		Me.qtxtBxSSN2T.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtBxSSN2T.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtBxSSN2T.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtBxSSN2T.ChangeBackColorOnFocus = True
		Me.qtxtBxSSN2T.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.PositiveNaturalNumbers
		Me.qtxtBxSSN2T.Editable = True
		Me.qtxtBxSSN2T.EnforceLowerCase = False
		Me.qtxtBxSSN2T.EnforceNormalCase = False
		Me.qtxtBxSSN2T.EnforceUpperCase = False
		Me.qtxtBxSSN2T.HasAssociateLabel = False
    End Sub

End Class
