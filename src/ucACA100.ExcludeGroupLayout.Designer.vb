Partial Class ucACA100
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()

        '
        'qtxtPayTypeExc11
        '
        Me.qtxtPayTypeExc11.EnforceLowerCase = False
        Me.qtxtPayTypeExc11.EnforceNormalCase = False
        Me.qtxtPayTypeExc11.EnforceUpperCase = True
        Me.qtxtPayTypeExc11.HasAssociateLabel = False
        Me.qtxtPayTypeExc11.Location = New System.Drawing.Point(130, 100)
        Me.qtxtPayTypeExc11.MaxLength = 4
        Me.qtxtPayTypeExc11.MoneyPrecision = 2
        Me.qtxtPayTypeExc11.Name = "qtxtPayTypeExc11"
        Me.qtxtPayTypeExc11.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayTypeExc11.TabIndex = 33
        '
        'qtxtPayTypeExc8
        '
        Me.qtxtPayTypeExc8.AcceptsReturn = True
        Me.qtxtPayTypeExc8.AllowNegativeNumbers = False
        Me.qtxtPayTypeExc8.AssociateLabel = Nothing
        Me.qtxtPayTypeExc8.AssociateLabelAutoSize = False
        Me.qtxtPayTypeExc8.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayTypeExc8.AssociateLabelPadding = 0
        Me.qtxtPayTypeExc8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPayTypeExc8.AssociateLabelText = Nothing
        Me.qtxtPayTypeExc8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeExc8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeExc8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayTypeExc8.ChangeBackColorOnFocus = True
        Me.qtxtPayTypeExc8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtPayTypeExc8.Editable = True
        Me.qtxtPayTypeExc8.EnforceLowerCase = False
        Me.qtxtPayTypeExc8.EnforceNormalCase = False
        Me.qtxtPayTypeExc8.EnforceUpperCase = True
        Me.qtxtPayTypeExc8.HasAssociateLabel = False
        Me.qtxtPayTypeExc8.Location = New System.Drawing.Point(438, 74)
        Me.qtxtPayTypeExc8.MaxLength = 4
        Me.qtxtPayTypeExc8.MoneyPrecision = 2
        Me.qtxtPayTypeExc8.Name = "qtxtPayTypeExc8"
        Me.qtxtPayTypeExc8.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayTypeExc8.TabIndex = 30
        '
        'qtxtPayTypeExc7
        '
        Me.qtxtPayTypeExc7.AllowNegativeNumbers = False
        Me.qtxtPayTypeExc7.AssociateLabel = Nothing
        Me.qtxtPayTypeExc7.AssociateLabelAutoSize = False
        Me.qtxtPayTypeExc7.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayTypeExc7.AssociateLabelPadding = 0
        Me.qtxtPayTypeExc7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPayTypeExc7.AssociateLabelText = Nothing
        Me.qtxtPayTypeExc7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeExc7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeExc7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayTypeExc7.ChangeBackColorOnFocus = True
        Me.qtxtPayTypeExc7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtPayTypeExc7.Editable = True
        Me.qtxtPayTypeExc7.EnforceLowerCase = False
        Me.qtxtPayTypeExc7.EnforceNormalCase = False
        Me.qtxtPayTypeExc7.EnforceUpperCase = True
        Me.qtxtPayTypeExc7.HasAssociateLabel = False
        Me.qtxtPayTypeExc7.Location = New System.Drawing.Point(394, 74)
        Me.qtxtPayTypeExc7.MaxLength = 4
        Me.qtxtPayTypeExc7.MoneyPrecision = 2
        Me.qtxtPayTypeExc7.Name = "qtxtPayTypeExc7"
        Me.qtxtPayTypeExc7.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayTypeExc7.TabIndex = 29
        '
        'TeltanorLabel26
        '
        Me.TeltanorLabel26.AutoSize = True
        Me.TeltanorLabel26.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel26.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel26.BorderWidth = 1.3!
        Me.TeltanorLabel26.Location = New System.Drawing.Point(68, 77)
        Me.TeltanorLabel26.Name = "TeltanorLabel26"
        Me.TeltanorLabel26.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel26.Size = New System.Drawing.Size(55, 13)
        Me.TeltanorLabel26.TabIndex = 411
        Me.TeltanorLabel26.Text = "Pay Type:"
        Me.TeltanorLabel26.WillDrawBorder = True
        '
        'qtxtPayTypeExc6
        '
        Me.qtxtPayTypeExc6.AllowNegativeNumbers = False
        Me.qtxtPayTypeExc6.AssociateLabel = Nothing
        Me.qtxtPayTypeExc6.AssociateLabelAutoSize = False
        Me.qtxtPayTypeExc6.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayTypeExc6.AssociateLabelPadding = 0
        Me.qtxtPayTypeExc6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPayTypeExc6.AssociateLabelText = Nothing
        Me.qtxtPayTypeExc6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeExc6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeExc6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayTypeExc6.ChangeBackColorOnFocus = True
        Me.qtxtPayTypeExc6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtPayTypeExc6.Editable = True
        Me.qtxtPayTypeExc6.EnforceLowerCase = False
        Me.qtxtPayTypeExc6.EnforceNormalCase = False
        Me.qtxtPayTypeExc6.EnforceUpperCase = True
        Me.qtxtPayTypeExc6.HasAssociateLabel = False
        Me.qtxtPayTypeExc6.Location = New System.Drawing.Point(350, 74)
        Me.qtxtPayTypeExc6.MaxLength = 4
        Me.qtxtPayTypeExc6.MoneyPrecision = 2
        Me.qtxtPayTypeExc6.Name = "qtxtPayTypeExc6"
        Me.qtxtPayTypeExc6.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayTypeExc6.TabIndex = 28
        '
        'qtxtPayTypeExc5
        '
        Me.qtxtPayTypeExc5.AllowNegativeNumbers = False
        Me.qtxtPayTypeExc5.AssociateLabel = Nothing
        Me.qtxtPayTypeExc5.AssociateLabelAutoSize = False
        Me.qtxtPayTypeExc5.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayTypeExc5.AssociateLabelPadding = 0
        Me.qtxtPayTypeExc5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPayTypeExc5.AssociateLabelText = Nothing
        Me.qtxtPayTypeExc5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeExc5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeExc5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayTypeExc5.ChangeBackColorOnFocus = True
        Me.qtxtPayTypeExc5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtPayTypeExc5.Editable = True
        Me.qtxtPayTypeExc5.EnforceLowerCase = False
        Me.qtxtPayTypeExc5.EnforceNormalCase = False
        Me.qtxtPayTypeExc5.EnforceUpperCase = True
        Me.qtxtPayTypeExc5.HasAssociateLabel = False
        Me.qtxtPayTypeExc5.Location = New System.Drawing.Point(306, 74)
        Me.qtxtPayTypeExc5.MaxLength = 4
        Me.qtxtPayTypeExc5.MoneyPrecision = 2
        Me.qtxtPayTypeExc5.Name = "qtxtPayTypeExc5"
        Me.qtxtPayTypeExc5.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayTypeExc5.TabIndex = 27
        '
        'qtxtPayTypeExc4
        '
        Me.qtxtPayTypeExc4.AllowNegativeNumbers = False
        Me.qtxtPayTypeExc4.AssociateLabel = Nothing
        Me.qtxtPayTypeExc4.AssociateLabelAutoSize = False
        Me.qtxtPayTypeExc4.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayTypeExc4.AssociateLabelPadding = 0
        Me.qtxtPayTypeExc4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPayTypeExc4.AssociateLabelText = Nothing
        Me.qtxtPayTypeExc4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeExc4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeExc4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayTypeExc4.ChangeBackColorOnFocus = True
        Me.qtxtPayTypeExc4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtPayTypeExc4.Editable = True
        Me.qtxtPayTypeExc4.EnforceLowerCase = False
        Me.qtxtPayTypeExc4.EnforceNormalCase = False
        Me.qtxtPayTypeExc4.EnforceUpperCase = True
        Me.qtxtPayTypeExc4.HasAssociateLabel = False
        Me.qtxtPayTypeExc4.Location = New System.Drawing.Point(262, 74)
        Me.qtxtPayTypeExc4.MaxLength = 4
        Me.qtxtPayTypeExc4.MoneyPrecision = 2
        Me.qtxtPayTypeExc4.Name = "qtxtPayTypeExc4"
        Me.qtxtPayTypeExc4.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayTypeExc4.TabIndex = 26
        '
        'qtxtPayTypeExc3
        '
        Me.qtxtPayTypeExc3.AcceptsReturn = True
        Me.qtxtPayTypeExc3.AllowNegativeNumbers = False
        Me.qtxtPayTypeExc3.AssociateLabel = Nothing
        Me.qtxtPayTypeExc3.AssociateLabelAutoSize = False
        Me.qtxtPayTypeExc3.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayTypeExc3.AssociateLabelPadding = 0
        Me.qtxtPayTypeExc3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPayTypeExc3.AssociateLabelText = Nothing
        Me.qtxtPayTypeExc3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeExc3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeExc3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayTypeExc3.ChangeBackColorOnFocus = True
        Me.qtxtPayTypeExc3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtPayTypeExc3.Editable = True
        Me.qtxtPayTypeExc3.EnforceLowerCase = False
        Me.qtxtPayTypeExc3.EnforceNormalCase = False
        Me.qtxtPayTypeExc3.EnforceUpperCase = True
        Me.qtxtPayTypeExc3.HasAssociateLabel = False
        Me.qtxtPayTypeExc3.Location = New System.Drawing.Point(218, 74)
        Me.qtxtPayTypeExc3.MaxLength = 4
        Me.qtxtPayTypeExc3.MoneyPrecision = 2
        Me.qtxtPayTypeExc3.Name = "qtxtPayTypeExc3"
        Me.qtxtPayTypeExc3.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayTypeExc3.TabIndex = 25
        '
        'qtxtPayTypeExc1
        '
        Me.qtxtPayTypeExc1.AllowNegativeNumbers = False
        Me.qtxtPayTypeExc1.AssociateLabel = Nothing
        Me.qtxtPayTypeExc1.AssociateLabelAutoSize = False
        Me.qtxtPayTypeExc1.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayTypeExc1.AssociateLabelPadding = 0
        Me.qtxtPayTypeExc1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPayTypeExc1.AssociateLabelText = Nothing
        Me.qtxtPayTypeExc1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeExc1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeExc1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayTypeExc1.ChangeBackColorOnFocus = True
        Me.qtxtPayTypeExc1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtPayTypeExc1.Editable = True
        Me.qtxtPayTypeExc1.EnforceLowerCase = False
        Me.qtxtPayTypeExc1.EnforceNormalCase = False
        Me.qtxtPayTypeExc1.EnforceUpperCase = True
        Me.qtxtPayTypeExc1.HasAssociateLabel = False
        Me.qtxtPayTypeExc1.Location = New System.Drawing.Point(130, 74)
        Me.qtxtPayTypeExc1.MaxLength = 4
        Me.qtxtPayTypeExc1.MoneyPrecision = 2
        Me.qtxtPayTypeExc1.Name = "qtxtPayTypeExc1"
        Me.qtxtPayTypeExc1.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayTypeExc1.TabIndex = 23
        '
        'qbttnPayTypeExclude
        '
        Me.qbttnPayTypeExclude.Location = New System.Drawing.Point(6, 70)
        Me.qbttnPayTypeExclude.Name = "qbttnPayTypeExclude"
        Me.qbttnPayTypeExclude.Size = New System.Drawing.Size(26, 26)
        Me.qbttnPayTypeExclude.TabIndex = 394
        Me.qbttnPayTypeExclude.TabStop = False
        Me.qbttnPayTypeExclude.UseVisualStyleBackColor = True
        '
        'qtxtPayTypeExc2
        '
        Me.qtxtPayTypeExc2.AllowNegativeNumbers = False
        Me.qtxtPayTypeExc2.AssociateLabel = Nothing
        Me.qtxtPayTypeExc2.AssociateLabelAutoSize = False
        Me.qtxtPayTypeExc2.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayTypeExc2.AssociateLabelPadding = 0
        Me.qtxtPayTypeExc2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPayTypeExc2.AssociateLabelText = Nothing
        Me.qtxtPayTypeExc2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeExc2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeExc2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayTypeExc2.ChangeBackColorOnFocus = True
        Me.qtxtPayTypeExc2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtPayTypeExc2.Editable = True
        Me.qtxtPayTypeExc2.EnforceLowerCase = False
        Me.qtxtPayTypeExc2.EnforceNormalCase = False
        Me.qtxtPayTypeExc2.EnforceUpperCase = True
        Me.qtxtPayTypeExc2.HasAssociateLabel = False
        Me.qtxtPayTypeExc2.Location = New System.Drawing.Point(174, 74)
        Me.qtxtPayTypeExc2.MaxLength = 4
        Me.qtxtPayTypeExc2.MoneyPrecision = 2
        Me.qtxtPayTypeExc2.Name = "qtxtPayTypeExc2"
        Me.qtxtPayTypeExc2.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayTypeExc2.TabIndex = 24
        '
        'TeltanorLabel24
        '
        Me.TeltanorLabel24.AutoSize = True
        Me.TeltanorLabel24.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel24.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel24.BorderWidth = 1.3!
        Me.TeltanorLabel24.Location = New System.Drawing.Point(602, 51)
        Me.TeltanorLabel24.Name = "TeltanorLabel24"
        Me.TeltanorLabel24.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel24.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel24.TabIndex = 21
        Me.TeltanorLabel24.Text = "-"
        Me.TeltanorLabel24.WillDrawBorder = True
        '
        'TeltanorLabel25
        '
        Me.TeltanorLabel25.AutoSize = True
        Me.TeltanorLabel25.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel25.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel25.BorderWidth = 1.3!
        Me.TeltanorLabel25.Location = New System.Drawing.Point(602, 25)
        Me.TeltanorLabel25.Name = "TeltanorLabel25"
        Me.TeltanorLabel25.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel25.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel25.TabIndex = 9
        Me.TeltanorLabel25.Text = "-"
        Me.TeltanorLabel25.WillDrawBorder = True
        '
        'qtxtPayTypeRangeTo10
        '
        Me.qtxtPayTypeRangeTo10.AllowNegativeNumbers = False
        Me.qtxtPayTypeRangeTo10.AssociateLabel = Nothing
        Me.qtxtPayTypeRangeTo10.AssociateLabelAutoSize = False
        Me.qtxtPayTypeRangeTo10.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayTypeRangeTo10.AssociateLabelPadding = 0
        Me.qtxtPayTypeRangeTo10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPayTypeRangeTo10.AssociateLabelText = Nothing
        Me.qtxtPayTypeRangeTo10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeRangeTo10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeRangeTo10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayTypeRangeTo10.ChangeBackColorOnFocus = True
        Me.qtxtPayTypeRangeTo10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtPayTypeRangeTo10.Editable = True
        Me.qtxtPayTypeRangeTo10.EnforceLowerCase = False
        Me.qtxtPayTypeRangeTo10.EnforceNormalCase = False
        Me.qtxtPayTypeRangeTo10.EnforceUpperCase = True
        Me.qtxtPayTypeRangeTo10.HasAssociateLabel = False
        Me.qtxtPayTypeRangeTo10.Location = New System.Drawing.Point(613, 48)
        Me.qtxtPayTypeRangeTo10.MaxLength = 4
        Me.qtxtPayTypeRangeTo10.MoneyPrecision = 2
        Me.qtxtPayTypeRangeTo10.Name = "qtxtPayTypeRangeTo10"
        Me.qtxtPayTypeRangeTo10.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayTypeRangeTo10.TabIndex = 22
        '
        'qtxtPayTypeRangeFrom10
        '
        Me.qtxtPayTypeRangeFrom10.AllowNegativeNumbers = False
        Me.qtxtPayTypeRangeFrom10.AssociateLabel = Nothing
        Me.qtxtPayTypeRangeFrom10.AssociateLabelAutoSize = False
        Me.qtxtPayTypeRangeFrom10.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayTypeRangeFrom10.AssociateLabelPadding = 0
        Me.qtxtPayTypeRangeFrom10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPayTypeRangeFrom10.AssociateLabelText = Nothing
        Me.qtxtPayTypeRangeFrom10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeRangeFrom10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeRangeFrom10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayTypeRangeFrom10.ChangeBackColorOnFocus = True
        Me.qtxtPayTypeRangeFrom10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtPayTypeRangeFrom10.Editable = True
        Me.qtxtPayTypeRangeFrom10.EnforceLowerCase = False
        Me.qtxtPayTypeRangeFrom10.EnforceNormalCase = False
        Me.qtxtPayTypeRangeFrom10.EnforceUpperCase = True
        Me.qtxtPayTypeRangeFrom10.HasAssociateLabel = False
        Me.qtxtPayTypeRangeFrom10.Location = New System.Drawing.Point(561, 48)
        Me.qtxtPayTypeRangeFrom10.MaxLength = 4
        Me.qtxtPayTypeRangeFrom10.MoneyPrecision = 2
        Me.qtxtPayTypeRangeFrom10.Name = "qtxtPayTypeRangeFrom10"
        Me.qtxtPayTypeRangeFrom10.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayTypeRangeFrom10.TabIndex = 21
        '
        'qtxtPayTypeRangeFrom5
        '
        Me.qtxtPayTypeRangeFrom5.AllowNegativeNumbers = False
        Me.qtxtPayTypeRangeFrom5.AssociateLabel = Nothing
        Me.qtxtPayTypeRangeFrom5.AssociateLabelAutoSize = False
        Me.qtxtPayTypeRangeFrom5.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayTypeRangeFrom5.AssociateLabelPadding = 0
        Me.qtxtPayTypeRangeFrom5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPayTypeRangeFrom5.AssociateLabelText = Nothing
        Me.qtxtPayTypeRangeFrom5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeRangeFrom5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeRangeFrom5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayTypeRangeFrom5.ChangeBackColorOnFocus = True
        Me.qtxtPayTypeRangeFrom5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtPayTypeRangeFrom5.Editable = True
        Me.qtxtPayTypeRangeFrom5.EnforceLowerCase = False
        Me.qtxtPayTypeRangeFrom5.EnforceNormalCase = False
        Me.qtxtPayTypeRangeFrom5.EnforceUpperCase = True
        Me.qtxtPayTypeRangeFrom5.HasAssociateLabel = False
        Me.qtxtPayTypeRangeFrom5.Location = New System.Drawing.Point(561, 22)
        Me.qtxtPayTypeRangeFrom5.MaxLength = 4
        Me.qtxtPayTypeRangeFrom5.MoneyPrecision = 2
        Me.qtxtPayTypeRangeFrom5.Name = "qtxtPayTypeRangeFrom5"
        Me.qtxtPayTypeRangeFrom5.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayTypeRangeFrom5.TabIndex = 8
        '
        'qtxtPayTypeRangeTo5
        '
        Me.qtxtPayTypeRangeTo5.AllowNegativeNumbers = False
        Me.qtxtPayTypeRangeTo5.AssociateLabel = Nothing
        Me.qtxtPayTypeRangeTo5.AssociateLabelAutoSize = False
        Me.qtxtPayTypeRangeTo5.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayTypeRangeTo5.AssociateLabelPadding = 0
        Me.qtxtPayTypeRangeTo5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPayTypeRangeTo5.AssociateLabelText = Nothing
        Me.qtxtPayTypeRangeTo5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeRangeTo5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeRangeTo5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayTypeRangeTo5.ChangeBackColorOnFocus = True
        Me.qtxtPayTypeRangeTo5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtPayTypeRangeTo5.Editable = True
        Me.qtxtPayTypeRangeTo5.EnforceLowerCase = False
        Me.qtxtPayTypeRangeTo5.EnforceNormalCase = False
        Me.qtxtPayTypeRangeTo5.EnforceUpperCase = True
        Me.qtxtPayTypeRangeTo5.HasAssociateLabel = False
        Me.qtxtPayTypeRangeTo5.Location = New System.Drawing.Point(613, 22)
        Me.qtxtPayTypeRangeTo5.MaxLength = 4
        Me.qtxtPayTypeRangeTo5.MoneyPrecision = 2
        Me.qtxtPayTypeRangeTo5.Name = "qtxtPayTypeRangeTo5"
        Me.qtxtPayTypeRangeTo5.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayTypeRangeTo5.TabIndex = 9
        '
        'TeltanorLabel21
        '
        Me.TeltanorLabel21.AutoSize = True
        Me.TeltanorLabel21.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel21.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel21.BorderWidth = 1.3!
        Me.TeltanorLabel21.Location = New System.Drawing.Point(494, 51)
        Me.TeltanorLabel21.Name = "TeltanorLabel21"
        Me.TeltanorLabel21.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel21.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel21.TabIndex = 19
        Me.TeltanorLabel21.Text = "-"
        Me.TeltanorLabel21.WillDrawBorder = True
        '
        'TeltanorLabel22
        '
        Me.TeltanorLabel22.AutoSize = True
        Me.TeltanorLabel22.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel22.BorderWidth = 1.3!
        Me.TeltanorLabel22.Location = New System.Drawing.Point(494, 25)
        Me.TeltanorLabel22.Name = "TeltanorLabel22"
        Me.TeltanorLabel22.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel22.TabIndex = 7
        Me.TeltanorLabel22.Text = "-"
        Me.TeltanorLabel22.WillDrawBorder = True
        '
        'qtxtPayTypeRangeTo9
        '
        Me.qtxtPayTypeRangeTo9.AllowNegativeNumbers = False
        Me.qtxtPayTypeRangeTo9.AssociateLabel = Nothing
        Me.qtxtPayTypeRangeTo9.AssociateLabelAutoSize = False
        Me.qtxtPayTypeRangeTo9.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayTypeRangeTo9.AssociateLabelPadding = 0
        Me.qtxtPayTypeRangeTo9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPayTypeRangeTo9.AssociateLabelText = Nothing
        Me.qtxtPayTypeRangeTo9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeRangeTo9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeRangeTo9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayTypeRangeTo9.ChangeBackColorOnFocus = True
        Me.qtxtPayTypeRangeTo9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtPayTypeRangeTo9.Editable = True
        Me.qtxtPayTypeRangeTo9.EnforceLowerCase = False
        Me.qtxtPayTypeRangeTo9.EnforceNormalCase = False
        Me.qtxtPayTypeRangeTo9.EnforceUpperCase = True
        Me.qtxtPayTypeRangeTo9.HasAssociateLabel = False
        Me.qtxtPayTypeRangeTo9.Location = New System.Drawing.Point(505, 48)
        Me.qtxtPayTypeRangeTo9.MaxLength = 4
        Me.qtxtPayTypeRangeTo9.MoneyPrecision = 2
        Me.qtxtPayTypeRangeTo9.Name = "qtxtPayTypeRangeTo9"
        Me.qtxtPayTypeRangeTo9.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayTypeRangeTo9.TabIndex = 20
        '
        'qtxtPayTypeRangeFrom9
        '
        Me.qtxtPayTypeRangeFrom9.AllowNegativeNumbers = False
        Me.qtxtPayTypeRangeFrom9.AssociateLabel = Nothing
        Me.qtxtPayTypeRangeFrom9.AssociateLabelAutoSize = False
        Me.qtxtPayTypeRangeFrom9.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayTypeRangeFrom9.AssociateLabelPadding = 0
        Me.qtxtPayTypeRangeFrom9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPayTypeRangeFrom9.AssociateLabelText = Nothing
        Me.qtxtPayTypeRangeFrom9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeRangeFrom9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeRangeFrom9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayTypeRangeFrom9.ChangeBackColorOnFocus = True
        Me.qtxtPayTypeRangeFrom9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtPayTypeRangeFrom9.Editable = True
        Me.qtxtPayTypeRangeFrom9.EnforceLowerCase = False
        Me.qtxtPayTypeRangeFrom9.EnforceNormalCase = False
        Me.qtxtPayTypeRangeFrom9.EnforceUpperCase = True
        Me.qtxtPayTypeRangeFrom9.HasAssociateLabel = False
        Me.qtxtPayTypeRangeFrom9.Location = New System.Drawing.Point(453, 48)
        Me.qtxtPayTypeRangeFrom9.MaxLength = 4
        Me.qtxtPayTypeRangeFrom9.MoneyPrecision = 2
        Me.qtxtPayTypeRangeFrom9.Name = "qtxtPayTypeRangeFrom9"
        Me.qtxtPayTypeRangeFrom9.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayTypeRangeFrom9.TabIndex = 19
        '
        'qtxtPayTypeRangeFrom4
        '
        Me.qtxtPayTypeRangeFrom4.AllowNegativeNumbers = False
        Me.qtxtPayTypeRangeFrom4.AssociateLabel = Nothing
        Me.qtxtPayTypeRangeFrom4.AssociateLabelAutoSize = False
        Me.qtxtPayTypeRangeFrom4.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayTypeRangeFrom4.AssociateLabelPadding = 0
        Me.qtxtPayTypeRangeFrom4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPayTypeRangeFrom4.AssociateLabelText = Nothing
        Me.qtxtPayTypeRangeFrom4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeRangeFrom4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeRangeFrom4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayTypeRangeFrom4.ChangeBackColorOnFocus = True
        Me.qtxtPayTypeRangeFrom4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtPayTypeRangeFrom4.Editable = True
        Me.qtxtPayTypeRangeFrom4.EnforceLowerCase = False
        Me.qtxtPayTypeRangeFrom4.EnforceNormalCase = False
        Me.qtxtPayTypeRangeFrom4.EnforceUpperCase = True
        Me.qtxtPayTypeRangeFrom4.HasAssociateLabel = False
        Me.qtxtPayTypeRangeFrom4.Location = New System.Drawing.Point(453, 22)
        Me.qtxtPayTypeRangeFrom4.MaxLength = 4
        Me.qtxtPayTypeRangeFrom4.MoneyPrecision = 2
        Me.qtxtPayTypeRangeFrom4.Name = "qtxtPayTypeRangeFrom4"
        Me.qtxtPayTypeRangeFrom4.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayTypeRangeFrom4.TabIndex = 6
        '
        'qtxtPayTypeRangeTo4
        '
        Me.qtxtPayTypeRangeTo4.AllowNegativeNumbers = False
        Me.qtxtPayTypeRangeTo4.AssociateLabel = Nothing
        Me.qtxtPayTypeRangeTo4.AssociateLabelAutoSize = False
        Me.qtxtPayTypeRangeTo4.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayTypeRangeTo4.AssociateLabelPadding = 0
        Me.qtxtPayTypeRangeTo4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPayTypeRangeTo4.AssociateLabelText = Nothing
        Me.qtxtPayTypeRangeTo4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeRangeTo4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeRangeTo4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayTypeRangeTo4.ChangeBackColorOnFocus = True
        Me.qtxtPayTypeRangeTo4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtPayTypeRangeTo4.Editable = True
        Me.qtxtPayTypeRangeTo4.EnforceLowerCase = False
        Me.qtxtPayTypeRangeTo4.EnforceNormalCase = False
        Me.qtxtPayTypeRangeTo4.EnforceUpperCase = True
        Me.qtxtPayTypeRangeTo4.HasAssociateLabel = False
        Me.qtxtPayTypeRangeTo4.Location = New System.Drawing.Point(505, 22)
        Me.qtxtPayTypeRangeTo4.MaxLength = 4
        Me.qtxtPayTypeRangeTo4.MoneyPrecision = 2
        Me.qtxtPayTypeRangeTo4.Name = "qtxtPayTypeRangeTo4"
        Me.qtxtPayTypeRangeTo4.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayTypeRangeTo4.TabIndex = 7
        '
        'TeltanorLabel18
        '
        Me.TeltanorLabel18.AutoSize = True
        Me.TeltanorLabel18.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel18.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel18.BorderWidth = 1.3!
        Me.TeltanorLabel18.Location = New System.Drawing.Point(387, 51)
        Me.TeltanorLabel18.Name = "TeltanorLabel18"
        Me.TeltanorLabel18.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel18.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel18.TabIndex = 17
        Me.TeltanorLabel18.Text = "-"
        Me.TeltanorLabel18.WillDrawBorder = True
        '
        'TeltanorLabel19
        '
        Me.TeltanorLabel19.AutoSize = True
        Me.TeltanorLabel19.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel19.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel19.BorderWidth = 1.3!
        Me.TeltanorLabel19.Location = New System.Drawing.Point(387, 25)
        Me.TeltanorLabel19.Name = "TeltanorLabel19"
        Me.TeltanorLabel19.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel19.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel19.TabIndex = 5
        Me.TeltanorLabel19.Text = "-"
        Me.TeltanorLabel19.WillDrawBorder = True
        '
        'qtxtPayTypeRangeTo8
        '
        Me.qtxtPayTypeRangeTo8.AllowNegativeNumbers = False
        Me.qtxtPayTypeRangeTo8.AssociateLabel = Nothing
        Me.qtxtPayTypeRangeTo8.AssociateLabelAutoSize = False
        Me.qtxtPayTypeRangeTo8.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayTypeRangeTo8.AssociateLabelPadding = 0
        Me.qtxtPayTypeRangeTo8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPayTypeRangeTo8.AssociateLabelText = Nothing
        Me.qtxtPayTypeRangeTo8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeRangeTo8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeRangeTo8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayTypeRangeTo8.ChangeBackColorOnFocus = True
        Me.qtxtPayTypeRangeTo8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtPayTypeRangeTo8.Editable = True
        Me.qtxtPayTypeRangeTo8.EnforceLowerCase = False
        Me.qtxtPayTypeRangeTo8.EnforceNormalCase = False
        Me.qtxtPayTypeRangeTo8.EnforceUpperCase = True
        Me.qtxtPayTypeRangeTo8.HasAssociateLabel = False
        Me.qtxtPayTypeRangeTo8.Location = New System.Drawing.Point(398, 48)
        Me.qtxtPayTypeRangeTo8.MaxLength = 4
        Me.qtxtPayTypeRangeTo8.MoneyPrecision = 2
        Me.qtxtPayTypeRangeTo8.Name = "qtxtPayTypeRangeTo8"
        Me.qtxtPayTypeRangeTo8.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayTypeRangeTo8.TabIndex = 18
        '
        'qtxtPayTypeRangeFrom8
        '
        Me.qtxtPayTypeRangeFrom8.AllowNegativeNumbers = False
        Me.qtxtPayTypeRangeFrom8.AssociateLabel = Nothing
        Me.qtxtPayTypeRangeFrom8.AssociateLabelAutoSize = False
        Me.qtxtPayTypeRangeFrom8.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayTypeRangeFrom8.AssociateLabelPadding = 0
        Me.qtxtPayTypeRangeFrom8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPayTypeRangeFrom8.AssociateLabelText = Nothing
        Me.qtxtPayTypeRangeFrom8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeRangeFrom8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeRangeFrom8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayTypeRangeFrom8.ChangeBackColorOnFocus = True
        Me.qtxtPayTypeRangeFrom8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtPayTypeRangeFrom8.Editable = True
        Me.qtxtPayTypeRangeFrom8.EnforceLowerCase = False
        Me.qtxtPayTypeRangeFrom8.EnforceNormalCase = False
        Me.qtxtPayTypeRangeFrom8.EnforceUpperCase = True
        Me.qtxtPayTypeRangeFrom8.HasAssociateLabel = False
        Me.qtxtPayTypeRangeFrom8.Location = New System.Drawing.Point(346, 48)
        Me.qtxtPayTypeRangeFrom8.MaxLength = 4
        Me.qtxtPayTypeRangeFrom8.MoneyPrecision = 2
        Me.qtxtPayTypeRangeFrom8.Name = "qtxtPayTypeRangeFrom8"
        Me.qtxtPayTypeRangeFrom8.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayTypeRangeFrom8.TabIndex = 17
        '
        'qtxtPayTypeRangeFrom3
        '
        Me.qtxtPayTypeRangeFrom3.AllowNegativeNumbers = False
        Me.qtxtPayTypeRangeFrom3.AssociateLabel = Nothing
        Me.qtxtPayTypeRangeFrom3.AssociateLabelAutoSize = False
        Me.qtxtPayTypeRangeFrom3.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayTypeRangeFrom3.AssociateLabelPadding = 0
        Me.qtxtPayTypeRangeFrom3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPayTypeRangeFrom3.AssociateLabelText = Nothing
        Me.qtxtPayTypeRangeFrom3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeRangeFrom3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeRangeFrom3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayTypeRangeFrom3.ChangeBackColorOnFocus = True
        Me.qtxtPayTypeRangeFrom3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtPayTypeRangeFrom3.Editable = True
        Me.qtxtPayTypeRangeFrom3.EnforceLowerCase = False
        Me.qtxtPayTypeRangeFrom3.EnforceNormalCase = False
        Me.qtxtPayTypeRangeFrom3.EnforceUpperCase = True
        Me.qtxtPayTypeRangeFrom3.HasAssociateLabel = False
        Me.qtxtPayTypeRangeFrom3.Location = New System.Drawing.Point(346, 22)
        Me.qtxtPayTypeRangeFrom3.MaxLength = 4
        Me.qtxtPayTypeRangeFrom3.MoneyPrecision = 2
        Me.qtxtPayTypeRangeFrom3.Name = "qtxtPayTypeRangeFrom3"
        Me.qtxtPayTypeRangeFrom3.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayTypeRangeFrom3.TabIndex = 4
        '
        'qtxtPayTypeRangeTo3
        '
        Me.qtxtPayTypeRangeTo3.AllowNegativeNumbers = False
        Me.qtxtPayTypeRangeTo3.AssociateLabel = Nothing
        Me.qtxtPayTypeRangeTo3.AssociateLabelAutoSize = False
        Me.qtxtPayTypeRangeTo3.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayTypeRangeTo3.AssociateLabelPadding = 0
        Me.qtxtPayTypeRangeTo3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPayTypeRangeTo3.AssociateLabelText = Nothing
        Me.qtxtPayTypeRangeTo3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeRangeTo3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeRangeTo3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayTypeRangeTo3.ChangeBackColorOnFocus = True
        Me.qtxtPayTypeRangeTo3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtPayTypeRangeTo3.Editable = True
        Me.qtxtPayTypeRangeTo3.EnforceLowerCase = False
        Me.qtxtPayTypeRangeTo3.EnforceNormalCase = False
        Me.qtxtPayTypeRangeTo3.EnforceUpperCase = True
        Me.qtxtPayTypeRangeTo3.HasAssociateLabel = False
        Me.qtxtPayTypeRangeTo3.Location = New System.Drawing.Point(398, 22)
        Me.qtxtPayTypeRangeTo3.MaxLength = 4
        Me.qtxtPayTypeRangeTo3.MoneyPrecision = 2
        Me.qtxtPayTypeRangeTo3.Name = "qtxtPayTypeRangeTo3"
        Me.qtxtPayTypeRangeTo3.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayTypeRangeTo3.TabIndex = 5
        '
        'TeltanorLabel11
        '
        Me.TeltanorLabel11.AutoSize = True
        Me.TeltanorLabel11.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel11.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel11.BorderWidth = 1.3!
        Me.TeltanorLabel11.Location = New System.Drawing.Point(278, 51)
        Me.TeltanorLabel11.Name = "TeltanorLabel11"
        Me.TeltanorLabel11.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel11.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel11.TabIndex = 15
        Me.TeltanorLabel11.Text = "-"
        Me.TeltanorLabel11.WillDrawBorder = True
        '
        'TeltanorLabel16
        '
        Me.TeltanorLabel16.AutoSize = True
        Me.TeltanorLabel16.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel16.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel16.BorderWidth = 1.3!
        Me.TeltanorLabel16.Location = New System.Drawing.Point(278, 25)
        Me.TeltanorLabel16.Name = "TeltanorLabel16"
        Me.TeltanorLabel16.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel16.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel16.TabIndex = 3
        Me.TeltanorLabel16.Text = "-"
        Me.TeltanorLabel16.WillDrawBorder = True
        '
        'qtxtPayTypeRangeTo7
        '
        Me.qtxtPayTypeRangeTo7.AllowNegativeNumbers = False
        Me.qtxtPayTypeRangeTo7.AssociateLabel = Nothing
        Me.qtxtPayTypeRangeTo7.AssociateLabelAutoSize = False
        Me.qtxtPayTypeRangeTo7.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayTypeRangeTo7.AssociateLabelPadding = 0
        Me.qtxtPayTypeRangeTo7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPayTypeRangeTo7.AssociateLabelText = Nothing
        Me.qtxtPayTypeRangeTo7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeRangeTo7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeRangeTo7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayTypeRangeTo7.ChangeBackColorOnFocus = True
        Me.qtxtPayTypeRangeTo7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtPayTypeRangeTo7.Editable = True
        Me.qtxtPayTypeRangeTo7.EnforceLowerCase = False
        Me.qtxtPayTypeRangeTo7.EnforceNormalCase = False
        Me.qtxtPayTypeRangeTo7.EnforceUpperCase = True
        Me.qtxtPayTypeRangeTo7.HasAssociateLabel = False
        Me.qtxtPayTypeRangeTo7.Location = New System.Drawing.Point(289, 48)
        Me.qtxtPayTypeRangeTo7.MaxLength = 4
        Me.qtxtPayTypeRangeTo7.MoneyPrecision = 2
        Me.qtxtPayTypeRangeTo7.Name = "qtxtPayTypeRangeTo7"
        Me.qtxtPayTypeRangeTo7.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayTypeRangeTo7.TabIndex = 16
        '
        'qtxtPayTypeRangeFrom7
        '
        Me.qtxtPayTypeRangeFrom7.AllowNegativeNumbers = False
        Me.qtxtPayTypeRangeFrom7.AssociateLabel = Nothing
        Me.qtxtPayTypeRangeFrom7.AssociateLabelAutoSize = False
        Me.qtxtPayTypeRangeFrom7.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayTypeRangeFrom7.AssociateLabelPadding = 0
        Me.qtxtPayTypeRangeFrom7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPayTypeRangeFrom7.AssociateLabelText = Nothing
        Me.qtxtPayTypeRangeFrom7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeRangeFrom7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeRangeFrom7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayTypeRangeFrom7.ChangeBackColorOnFocus = True
        Me.qtxtPayTypeRangeFrom7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtPayTypeRangeFrom7.Editable = True
        Me.qtxtPayTypeRangeFrom7.EnforceLowerCase = False
        Me.qtxtPayTypeRangeFrom7.EnforceNormalCase = False
        Me.qtxtPayTypeRangeFrom7.EnforceUpperCase = True
        Me.qtxtPayTypeRangeFrom7.HasAssociateLabel = False
        Me.qtxtPayTypeRangeFrom7.Location = New System.Drawing.Point(237, 48)
        Me.qtxtPayTypeRangeFrom7.MaxLength = 4
        Me.qtxtPayTypeRangeFrom7.MoneyPrecision = 2
        Me.qtxtPayTypeRangeFrom7.Name = "qtxtPayTypeRangeFrom7"
        Me.qtxtPayTypeRangeFrom7.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayTypeRangeFrom7.TabIndex = 12
        '
        'qtxtPayTypeRangeFrom2
        '
        Me.qtxtPayTypeRangeFrom2.AllowNegativeNumbers = False
        Me.qtxtPayTypeRangeFrom2.AssociateLabel = Nothing
        Me.qtxtPayTypeRangeFrom2.AssociateLabelAutoSize = False
        Me.qtxtPayTypeRangeFrom2.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayTypeRangeFrom2.AssociateLabelPadding = 0
        Me.qtxtPayTypeRangeFrom2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPayTypeRangeFrom2.AssociateLabelText = Nothing
        Me.qtxtPayTypeRangeFrom2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeRangeFrom2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeRangeFrom2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayTypeRangeFrom2.ChangeBackColorOnFocus = True
        Me.qtxtPayTypeRangeFrom2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtPayTypeRangeFrom2.Editable = True
        Me.qtxtPayTypeRangeFrom2.EnforceLowerCase = False
        Me.qtxtPayTypeRangeFrom2.EnforceNormalCase = False
        Me.qtxtPayTypeRangeFrom2.EnforceUpperCase = True
        Me.qtxtPayTypeRangeFrom2.HasAssociateLabel = False
        Me.qtxtPayTypeRangeFrom2.Location = New System.Drawing.Point(237, 22)
        Me.qtxtPayTypeRangeFrom2.MaxLength = 4
        Me.qtxtPayTypeRangeFrom2.MoneyPrecision = 2
        Me.qtxtPayTypeRangeFrom2.Name = "qtxtPayTypeRangeFrom2"
        Me.qtxtPayTypeRangeFrom2.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayTypeRangeFrom2.TabIndex = 2
        '
        'qtxtPayTypeRangeTo2
        '
        Me.qtxtPayTypeRangeTo2.AllowNegativeNumbers = False
        Me.qtxtPayTypeRangeTo2.AssociateLabel = Nothing
        Me.qtxtPayTypeRangeTo2.AssociateLabelAutoSize = False
        Me.qtxtPayTypeRangeTo2.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayTypeRangeTo2.AssociateLabelPadding = 0
        Me.qtxtPayTypeRangeTo2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPayTypeRangeTo2.AssociateLabelText = Nothing
        Me.qtxtPayTypeRangeTo2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeRangeTo2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeRangeTo2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayTypeRangeTo2.ChangeBackColorOnFocus = True
        Me.qtxtPayTypeRangeTo2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtPayTypeRangeTo2.Editable = True
        Me.qtxtPayTypeRangeTo2.EnforceLowerCase = False
        Me.qtxtPayTypeRangeTo2.EnforceNormalCase = False
        Me.qtxtPayTypeRangeTo2.EnforceUpperCase = True
        Me.qtxtPayTypeRangeTo2.HasAssociateLabel = False
        Me.qtxtPayTypeRangeTo2.Location = New System.Drawing.Point(289, 22)
        Me.qtxtPayTypeRangeTo2.MaxLength = 4
        Me.qtxtPayTypeRangeTo2.MoneyPrecision = 2
        Me.qtxtPayTypeRangeTo2.Name = "qtxtPayTypeRangeTo2"
        Me.qtxtPayTypeRangeTo2.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayTypeRangeTo2.TabIndex = 3
        '
        'TeltanorLabel10
        '
        Me.TeltanorLabel10.AutoSize = True
        Me.TeltanorLabel10.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel10.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel10.BorderWidth = 1.3!
        Me.TeltanorLabel10.Location = New System.Drawing.Point(170, 51)
        Me.TeltanorLabel10.Name = "TeltanorLabel10"
        Me.TeltanorLabel10.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel10.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel10.TabIndex = 13
        Me.TeltanorLabel10.Text = "-"
        Me.TeltanorLabel10.WillDrawBorder = True
        '
        'TeltanorLabel9
        '
        Me.TeltanorLabel9.AutoSize = True
        Me.TeltanorLabel9.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel9.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel9.BorderWidth = 1.3!
        Me.TeltanorLabel9.Location = New System.Drawing.Point(170, 25)
        Me.TeltanorLabel9.Name = "TeltanorLabel9"
        Me.TeltanorLabel9.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel9.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel9.TabIndex = 1
        Me.TeltanorLabel9.Text = "-"
        Me.TeltanorLabel9.WillDrawBorder = True
        '
        'qtxtPayTypeRangeTo6
        '
        Me.qtxtPayTypeRangeTo6.AllowNegativeNumbers = False
        Me.qtxtPayTypeRangeTo6.AssociateLabel = Nothing
        Me.qtxtPayTypeRangeTo6.AssociateLabelAutoSize = False
        Me.qtxtPayTypeRangeTo6.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayTypeRangeTo6.AssociateLabelPadding = 0
        Me.qtxtPayTypeRangeTo6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPayTypeRangeTo6.AssociateLabelText = Nothing
        Me.qtxtPayTypeRangeTo6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeRangeTo6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeRangeTo6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayTypeRangeTo6.ChangeBackColorOnFocus = True
        Me.qtxtPayTypeRangeTo6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtPayTypeRangeTo6.Editable = True
        Me.qtxtPayTypeRangeTo6.EnforceLowerCase = False
        Me.qtxtPayTypeRangeTo6.EnforceNormalCase = False
        Me.qtxtPayTypeRangeTo6.EnforceUpperCase = True
        Me.qtxtPayTypeRangeTo6.HasAssociateLabel = False
        Me.qtxtPayTypeRangeTo6.Location = New System.Drawing.Point(181, 48)
        Me.qtxtPayTypeRangeTo6.MaxLength = 4
        Me.qtxtPayTypeRangeTo6.MoneyPrecision = 2
        Me.qtxtPayTypeRangeTo6.Name = "qtxtPayTypeRangeTo6"
        Me.qtxtPayTypeRangeTo6.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayTypeRangeTo6.TabIndex = 11
        '
        'qtxtPayTypeRangeFrom6
        '
        Me.qtxtPayTypeRangeFrom6.AllowNegativeNumbers = False
        Me.qtxtPayTypeRangeFrom6.AssociateLabel = Nothing
        Me.qtxtPayTypeRangeFrom6.AssociateLabelAutoSize = False
        Me.qtxtPayTypeRangeFrom6.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayTypeRangeFrom6.AssociateLabelPadding = 0
        Me.qtxtPayTypeRangeFrom6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPayTypeRangeFrom6.AssociateLabelText = Nothing
        Me.qtxtPayTypeRangeFrom6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeRangeFrom6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
    End Sub

End Class
