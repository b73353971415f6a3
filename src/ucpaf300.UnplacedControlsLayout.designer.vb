Partial Class ucpaf300
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    'Do Not Modify...use the InitializeComponent() procedure to modify the contents of this method.
    'Use the Visual Studio Usercontrol designer only.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'TeltanorTextBox35
        '
        Me.TeltanorTextBox35.MoneyPrecision = 2
        Me.TeltanorTextBox35.Name = "TeltanorTextBox35"
        Me.TeltanorTextBox35.Size = New System.Drawing.Size(30, 20)
        Me.TeltanorTextBox35.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox35.StripTabsFromClipboardText = True
        Me.TeltanorTextBox35.TabIndex = 14
        '
        'TeltanorTextBox36
        '
        Me.TeltanorTextBox36.AcceptsReturn = True
        Me.TeltanorTextBox36.AllowNegativeNumbers = False
        Me.TeltanorTextBox36.AssociateLabel = Nothing
        Me.TeltanorTextBox36.AssociateLabelAutoSize = False
        Me.TeltanorTextBox36.AssociateLabelHighlightOnFocus = False
        Me.TeltanorTextBox36.AssociateLabelPadding = 0
        Me.TeltanorTextBox36.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorTextBox36.AssociateLabelText = Nothing
        Me.TeltanorTextBox36.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox36.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox36.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox36.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox36.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Anytext
        Me.TeltanorTextBox36.Editable = True
        Me.TeltanorTextBox36.EnforceLowerCase = False
        Me.TeltanorTextBox36.EnforceNormalCase = False
        Me.TeltanorTextBox36.EnforceUpperCase = False
        Me.TeltanorTextBox36.HasAssociateLabel = False
        Me.TeltanorTextBox36.Location = New System.Drawing.Point(401, 220)
        Me.TeltanorTextBox36.MaxLength = 2
        Me.TeltanorTextBox36.MoneyPrecision = 2
        Me.TeltanorTextBox36.Name = "TeltanorTextBox36"
        Me.TeltanorTextBox36.Size = New System.Drawing.Size(30, 20)
        Me.TeltanorTextBox36.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox36.StripTabsFromClipboardText = True
        Me.TeltanorTextBox36.TabIndex = 13
        '
        'TeltanorLabel5
        '
        Me.TeltanorLabel5.AutoSize = True
        Me.TeltanorLabel5.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel5.BorderWidth = 1.3!
        Me.TeltanorLabel5.Location = New System.Drawing.Point(70, 339)
        Me.TeltanorLabel5.Name = "TeltanorLabel5"
        Me.TeltanorLabel5.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.Size = New System.Drawing.Size(76, 13)
        Me.TeltanorLabel5.TabIndex = 301
        Me.TeltanorLabel5.Text = "Pay Schedule:"
        Me.TeltanorLabel5.WillDrawBorder = True
        '
        'TeltanorTextBox37
        '
        Me.TeltanorTextBox37.AllowNegativeNumbers = False
        Me.TeltanorTextBox37.AssociateLabel = Nothing
        Me.TeltanorTextBox37.AssociateLabelAutoSize = False
        Me.TeltanorTextBox37.AssociateLabelHighlightOnFocus = False
        Me.TeltanorTextBox37.AssociateLabelPadding = 0
        Me.TeltanorTextBox37.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorTextBox37.AssociateLabelText = Nothing
        Me.TeltanorTextBox37.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox37.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox37.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox37.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox37.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Anytext
        Me.TeltanorTextBox37.Editable = True
        Me.TeltanorTextBox37.EnforceLowerCase = False
        Me.TeltanorTextBox37.EnforceNormalCase = False
        Me.TeltanorTextBox37.EnforceUpperCase = False
        Me.TeltanorTextBox37.HasAssociateLabel = False
        Me.TeltanorTextBox37.Location = New System.Drawing.Point(365, 220)
        Me.TeltanorTextBox37.MaxLength = 2
        Me.TeltanorTextBox37.MoneyPrecision = 2
        Me.TeltanorTextBox37.Name = "TeltanorTextBox37"
        Me.TeltanorTextBox37.Size = New System.Drawing.Size(30, 20)
        Me.TeltanorTextBox37.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox37.StripTabsFromClipboardText = True
        Me.TeltanorTextBox37.TabIndex = 12
        '
        'TeltanorTextBox38
        '
        Me.TeltanorTextBox38.AllowNegativeNumbers = False
        Me.TeltanorTextBox38.AssociateLabel = Nothing
        Me.TeltanorTextBox38.AssociateLabelAutoSize = False
        Me.TeltanorTextBox38.AssociateLabelHighlightOnFocus = False
        Me.TeltanorTextBox38.AssociateLabelPadding = 0
        Me.TeltanorTextBox38.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorTextBox38.AssociateLabelText = Nothing
        Me.TeltanorTextBox38.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox38.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox38.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox38.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox38.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Anytext
        Me.TeltanorTextBox38.Editable = True
        Me.TeltanorTextBox38.EnforceLowerCase = False
        Me.TeltanorTextBox38.EnforceNormalCase = False
        Me.TeltanorTextBox38.EnforceUpperCase = False
        Me.TeltanorTextBox38.HasAssociateLabel = False
        Me.TeltanorTextBox38.Location = New System.Drawing.Point(329, 220)
        Me.TeltanorTextBox38.MaxLength = 2
        Me.TeltanorTextBox38.MoneyPrecision = 2
        Me.TeltanorTextBox38.Name = "TeltanorTextBox38"
        Me.TeltanorTextBox38.Size = New System.Drawing.Size(30, 20)
        Me.TeltanorTextBox38.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox38.StripTabsFromClipboardText = True
        Me.TeltanorTextBox38.TabIndex = 11
        '
        'TeltanorTextBox39
        '
        Me.TeltanorTextBox39.AllowNegativeNumbers = False
        Me.TeltanorTextBox39.AssociateLabel = Nothing
        Me.TeltanorTextBox39.AssociateLabelAutoSize = False
        Me.TeltanorTextBox39.AssociateLabelHighlightOnFocus = False
        Me.TeltanorTextBox39.AssociateLabelPadding = 0
        Me.TeltanorTextBox39.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorTextBox39.AssociateLabelText = Nothing
        Me.TeltanorTextBox39.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox39.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox39.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox39.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox39.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Anytext
        Me.TeltanorTextBox39.Editable = True
        Me.TeltanorTextBox39.EnforceLowerCase = False
        Me.TeltanorTextBox39.EnforceNormalCase = False
        Me.TeltanorTextBox39.EnforceUpperCase = False
        Me.TeltanorTextBox39.HasAssociateLabel = False
        Me.TeltanorTextBox39.Location = New System.Drawing.Point(293, 220)
        Me.TeltanorTextBox39.MaxLength = 2
        Me.TeltanorTextBox39.MoneyPrecision = 2
        Me.TeltanorTextBox39.Name = "TeltanorTextBox39"
        Me.TeltanorTextBox39.Size = New System.Drawing.Size(30, 20)
        Me.TeltanorTextBox39.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox39.StripTabsFromClipboardText = True
        Me.TeltanorTextBox39.TabIndex = 10
        '
        'TeltanorLabel6
        '
        Me.TeltanorLabel6.AutoSize = True
        Me.TeltanorLabel6.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel6.BorderWidth = 1.3!
        Me.TeltanorLabel6.Location = New System.Drawing.Point(58, 223)
        Me.TeltanorLabel6.Name = "TeltanorLabel6"
        Me.TeltanorLabel6.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.Size = New System.Drawing.Size(87, 13)
        Me.TeltanorLabel6.TabIndex = 265
        Me.TeltanorLabel6.Text = "Salary Schedule:"
        Me.TeltanorLabel6.WillDrawBorder = True
        '
        'TeltanorTextBox40
        '
        Me.TeltanorTextBox40.AllowNegativeNumbers = False
        Me.TeltanorTextBox40.AssociateLabel = Nothing
        Me.TeltanorTextBox40.AssociateLabelAutoSize = False
        Me.TeltanorTextBox40.AssociateLabelHighlightOnFocus = False
        Me.TeltanorTextBox40.AssociateLabelPadding = 0
        Me.TeltanorTextBox40.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorTextBox40.AssociateLabelText = Nothing
        Me.TeltanorTextBox40.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox40.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox40.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox40.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox40.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Anytext
        Me.TeltanorTextBox40.Editable = True
        Me.TeltanorTextBox40.EnforceLowerCase = False
        Me.TeltanorTextBox40.EnforceNormalCase = False
        Me.TeltanorTextBox40.EnforceUpperCase = False
        Me.TeltanorTextBox40.HasAssociateLabel = False
        Me.TeltanorTextBox40.Location = New System.Drawing.Point(257, 220)
        Me.TeltanorTextBox40.MaxLength = 2
        Me.TeltanorTextBox40.MoneyPrecision = 2
        Me.TeltanorTextBox40.Name = "TeltanorTextBox40"
        Me.TeltanorTextBox40.Size = New System.Drawing.Size(30, 20)
        Me.TeltanorTextBox40.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox40.StripTabsFromClipboardText = True
        Me.TeltanorTextBox40.TabIndex = 9
        '
        'TeltanorTextBox41
        '
        Me.TeltanorTextBox41.AcceptsReturn = True
        Me.TeltanorTextBox41.AllowNegativeNumbers = False
        Me.TeltanorTextBox41.AssociateLabel = Nothing
        Me.TeltanorTextBox41.AssociateLabelAutoSize = False
        Me.TeltanorTextBox41.AssociateLabelHighlightOnFocus = False
        Me.TeltanorTextBox41.AssociateLabelPadding = 0
        Me.TeltanorTextBox41.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorTextBox41.AssociateLabelText = Nothing
        Me.TeltanorTextBox41.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox41.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox41.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox41.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox41.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Anytext
        Me.TeltanorTextBox41.Editable = True
        Me.TeltanorTextBox41.EnforceLowerCase = False
        Me.TeltanorTextBox41.EnforceNormalCase = False
        Me.TeltanorTextBox41.EnforceUpperCase = False
        Me.TeltanorTextBox41.HasAssociateLabel = False
        Me.TeltanorTextBox41.Location = New System.Drawing.Point(221, 220)
        Me.TeltanorTextBox41.MaxLength = 2
        Me.TeltanorTextBox41.MoneyPrecision = 2
        Me.TeltanorTextBox41.Name = "TeltanorTextBox41"
        Me.TeltanorTextBox41.Size = New System.Drawing.Size(30, 20)
        Me.TeltanorTextBox41.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox41.StripTabsFromClipboardText = True
        Me.TeltanorTextBox41.TabIndex = 8
        '
        'TeltanorTextBox42
        '
        Me.TeltanorTextBox42.AllowNegativeNumbers = False
        Me.TeltanorTextBox42.AssociateLabel = Nothing
        Me.TeltanorTextBox42.AssociateLabelAutoSize = False
        Me.TeltanorTextBox42.AssociateLabelHighlightOnFocus = False
        Me.TeltanorTextBox42.AssociateLabelPadding = 0
        Me.TeltanorTextBox42.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorTextBox42.AssociateLabelText = Nothing
        Me.TeltanorTextBox42.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox42.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox42.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox42.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox42.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Anytext
        Me.TeltanorTextBox42.Editable = True
        Me.TeltanorTextBox42.EnforceLowerCase = False
        Me.TeltanorTextBox42.EnforceNormalCase = False
        Me.TeltanorTextBox42.EnforceUpperCase = False
        Me.TeltanorTextBox42.HasAssociateLabel = False
        Me.TeltanorTextBox42.Location = New System.Drawing.Point(185, 220)
        Me.TeltanorTextBox42.MaxLength = 2
        Me.TeltanorTextBox42.MoneyPrecision = 2
        Me.TeltanorTextBox42.Name = "TeltanorTextBox42"
        Me.TeltanorTextBox42.Size = New System.Drawing.Size(30, 20)
        Me.TeltanorTextBox42.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox42.StripTabsFromClipboardText = True
        Me.TeltanorTextBox42.TabIndex = 7
        '
        'TeltanorTextBox43
        '
        Me.TeltanorTextBox43.AllowNegativeNumbers = False
        Me.TeltanorTextBox43.AssociateLabel = Nothing
        Me.TeltanorTextBox43.AssociateLabelAutoSize = False
        Me.TeltanorTextBox43.AssociateLabelHighlightOnFocus = False
        Me.TeltanorTextBox43.AssociateLabelPadding = 0
        Me.TeltanorTextBox43.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorTextBox43.AssociateLabelText = Nothing
        Me.TeltanorTextBox43.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox43.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox43.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox43.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox43.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Anytext
        Me.TeltanorTextBox43.Editable = True
        Me.TeltanorTextBox43.EnforceLowerCase = False
        Me.TeltanorTextBox43.EnforceNormalCase = False
        Me.TeltanorTextBox43.EnforceUpperCase = False
        Me.TeltanorTextBox43.HasAssociateLabel = False
        Me.TeltanorTextBox43.Location = New System.Drawing.Point(149, 220)
        Me.TeltanorTextBox43.MaxLength = 2
        Me.TeltanorTextBox43.MoneyPrecision = 2
        Me.TeltanorTextBox43.Name = "TeltanorTextBox43"
        Me.TeltanorTextBox43.Size = New System.Drawing.Size(30, 20)
        Me.TeltanorTextBox43.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox43.StripTabsFromClipboardText = True
        Me.TeltanorTextBox43.TabIndex = 6
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(26, 214)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(26, 26)
        Me.Button5.TabIndex = 266
        Me.Button5.TabStop = False
        Me.Button5.UseVisualStyleBackColor = True
        '
        'TeltanorCheckBox1
        '
        Me.TeltanorCheckBox1.AutoSize = True
        Me.TeltanorCheckBox1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorCheckBox1.Checked = True
        Me.TeltanorCheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TeltanorCheckBox1.Editable = True
        Me.TeltanorCheckBox1.Location = New System.Drawing.Point(55, 192)
        Me.TeltanorCheckBox1.Name = "TeltanorCheckBox1"
        Me.TeltanorCheckBox1.Size = New System.Drawing.Size(108, 17)
        Me.TeltanorCheckBox1.TabIndex = 5
        Me.TeltanorCheckBox1.Text = "Generate Report:"
        Me.TeltanorCheckBox1.UseVisualStyleBackColor = True
        '
        'TeltanorCheckBox2
        '
        Me.TeltanorCheckBox2.AutoSize = True
        Me.TeltanorCheckBox2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TeltanorCheckBox2.Editable = True
        Me.TeltanorCheckBox2.Location = New System.Drawing.Point(16, 169)
        Me.TeltanorCheckBox2.Name = "TeltanorCheckBox2"
        Me.TeltanorCheckBox2.Size = New System.Drawing.Size(147, 17)
        Me.TeltanorCheckBox2.TabIndex = 4
        Me.TeltanorCheckBox2.Text = "Update Position Records:"
        Me.TeltanorCheckBox2.UseVisualStyleBackColor = True
        '
        'TeltanorTextBox44
        '
        Me.TeltanorTextBox44.AllowNegativeNumbers = False
        Me.TeltanorTextBox44.AssociateLabel = Nothing
        Me.TeltanorTextBox44.AssociateLabelAutoSize = False
        Me.TeltanorTextBox44.AssociateLabelHighlightOnFocus = False
        Me.TeltanorTextBox44.AssociateLabelPadding = 0
        Me.TeltanorTextBox44.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorTextBox44.AssociateLabelText = Nothing
        Me.TeltanorTextBox44.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox44.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox44.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox44.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox44.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Anytext
        Me.TeltanorTextBox44.Editable = True
        Me.TeltanorTextBox44.EnforceLowerCase = False
        Me.TeltanorTextBox44.EnforceNormalCase = False
        Me.TeltanorTextBox44.EnforceUpperCase = False
        Me.TeltanorTextBox44.HasAssociateLabel = False
        Me.TeltanorTextBox44.Location = New System.Drawing.Point(473, 249)
        Me.TeltanorTextBox44.MaxLength = 2
        Me.TeltanorTextBox44.MoneyPrecision = 2
        Me.TeltanorTextBox44.Name = "TeltanorTextBox44"
        Me.TeltanorTextBox44.Size = New System.Drawing.Size(30, 20)
        Me.TeltanorTextBox44.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox44.StripTabsFromClipboardText = True
        Me.TeltanorTextBox44.TabIndex = 25
        '
        'TeltanorTextBox45
        '
        Me.TeltanorTextBox45.AllowNegativeNumbers = False
        Me.TeltanorTextBox45.AssociateLabel = Nothing
        Me.TeltanorTextBox45.AssociateLabelAutoSize = False
        Me.TeltanorTextBox45.AssociateLabelHighlightOnFocus = False
        Me.TeltanorTextBox45.AssociateLabelPadding = 0
        Me.TeltanorTextBox45.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorTextBox45.AssociateLabelText = Nothing
        Me.TeltanorTextBox45.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox45.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox45.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox45.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox45.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Anytext
        Me.TeltanorTextBox45.Editable = True
        Me.TeltanorTextBox45.EnforceLowerCase = False
        Me.TeltanorTextBox45.EnforceNormalCase = False
        Me.TeltanorTextBox45.EnforceUpperCase = False
        Me.TeltanorTextBox45.HasAssociateLabel = False
        Me.TeltanorTextBox45.Location = New System.Drawing.Point(437, 249)
        Me.TeltanorTextBox45.MaxLength = 2
        Me.TeltanorTextBox45.MoneyPrecision = 2
        Me.TeltanorTextBox45.Name = "TeltanorTextBox45"
        Me.TeltanorTextBox45.Size = New System.Drawing.Size(30, 20)
        Me.TeltanorTextBox45.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox45.StripTabsFromClipboardText = True
        Me.TeltanorTextBox45.TabIndex = 24
        '
        'TeltanorTextBox46
        '
        Me.TeltanorTextBox46.AcceptsReturn = True
        Me.TeltanorTextBox46.AllowNegativeNumbers = False
        Me.TeltanorTextBox46.AssociateLabel = Nothing
        Me.TeltanorTextBox46.AssociateLabelAutoSize = False
        Me.TeltanorTextBox46.AssociateLabelHighlightOnFocus = False
        Me.TeltanorTextBox46.AssociateLabelPadding = 0
        Me.TeltanorTextBox46.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorTextBox46.AssociateLabelText = Nothing
        Me.TeltanorTextBox46.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox46.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox46.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox46.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox46.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Anytext
        Me.TeltanorTextBox46.Editable = True
        Me.TeltanorTextBox46.EnforceLowerCase = False
        Me.TeltanorTextBox46.EnforceNormalCase = False
        Me.TeltanorTextBox46.EnforceUpperCase = False
        Me.TeltanorTextBox46.HasAssociateLabel = False
        Me.TeltanorTextBox46.Location = New System.Drawing.Point(401, 249)
        Me.TeltanorTextBox46.MaxLength = 2
        Me.TeltanorTextBox46.MoneyPrecision = 2
        Me.TeltanorTextBox46.Name = "TeltanorTextBox46"
        Me.TeltanorTextBox46.Size = New System.Drawing.Size(30, 20)
        Me.TeltanorTextBox46.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox46.StripTabsFromClipboardText = True
        Me.TeltanorTextBox46.TabIndex = 23
        '
        'TeltanorTextBox47
        '
        Me.TeltanorTextBox47.AllowNegativeNumbers = False
        Me.TeltanorTextBox47.AssociateLabel = Nothing
        Me.TeltanorTextBox47.AssociateLabelAutoSize = False
        Me.TeltanorTextBox47.AssociateLabelHighlightOnFocus = False
        Me.TeltanorTextBox47.AssociateLabelPadding = 0
        Me.TeltanorTextBox47.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorTextBox47.AssociateLabelText = Nothing
        Me.TeltanorTextBox47.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox47.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox47.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox47.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox47.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Anytext
        Me.TeltanorTextBox47.Editable = True
        Me.TeltanorTextBox47.EnforceLowerCase = False
        Me.TeltanorTextBox47.EnforceNormalCase = False
        Me.TeltanorTextBox47.EnforceUpperCase = False
        Me.TeltanorTextBox47.HasAssociateLabel = False
        Me.TeltanorTextBox47.Location = New System.Drawing.Point(365, 249)
        Me.TeltanorTextBox47.MaxLength = 2
        Me.TeltanorTextBox47.MoneyPrecision = 2
        Me.TeltanorTextBox47.Name = "TeltanorTextBox47"
        Me.TeltanorTextBox47.Size = New System.Drawing.Size(30, 20)
        Me.TeltanorTextBox47.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox47.StripTabsFromClipboardText = True
        Me.TeltanorTextBox47.TabIndex = 22
        '
        'TeltanorTextBox48
        '
        Me.TeltanorTextBox48.AllowNegativeNumbers = False
        Me.TeltanorTextBox48.AssociateLabel = Nothing
        Me.TeltanorTextBox48.AssociateLabelAutoSize = False
        Me.TeltanorTextBox48.AssociateLabelHighlightOnFocus = False
        Me.TeltanorTextBox48.AssociateLabelPadding = 0
        Me.TeltanorTextBox48.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorTextBox48.AssociateLabelText = Nothing
        Me.TeltanorTextBox48.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox48.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox48.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox48.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox48.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Anytext
        Me.TeltanorTextBox48.Editable = True
        Me.TeltanorTextBox48.EnforceLowerCase = False
        Me.TeltanorTextBox48.EnforceNormalCase = False
        Me.TeltanorTextBox48.EnforceUpperCase = False
        Me.TeltanorTextBox48.HasAssociateLabel = False
        Me.TeltanorTextBox48.Location = New System.Drawing.Point(329, 249)
        Me.TeltanorTextBox48.MaxLength = 2
        Me.TeltanorTextBox48.MoneyPrecision = 2
        Me.TeltanorTextBox48.Name = "TeltanorTextBox48"
        Me.TeltanorTextBox48.Size = New System.Drawing.Size(30, 20)
        Me.TeltanorTextBox48.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox48.StripTabsFromClipboardText = True
        Me.TeltanorTextBox48.TabIndex = 21
        '
        'TeltanorTextBox49
        '
        Me.TeltanorTextBox49.AllowNegativeNumbers = False
        Me.TeltanorTextBox49.AssociateLabel = Nothing
        Me.TeltanorTextBox49.AssociateLabelAutoSize = False
        Me.TeltanorTextBox49.AssociateLabelHighlightOnFocus = False
        Me.TeltanorTextBox49.AssociateLabelPadding = 0
        Me.TeltanorTextBox49.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorTextBox49.AssociateLabelText = Nothing
        Me.TeltanorTextBox49.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox49.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox49.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox49.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox49.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Anytext
        Me.TeltanorTextBox49.Editable = True
        Me.TeltanorTextBox49.EnforceLowerCase = False
        Me.TeltanorTextBox49.EnforceNormalCase = False
        Me.TeltanorTextBox49.EnforceUpperCase = False
        Me.TeltanorTextBox49.HasAssociateLabel = False
        Me.TeltanorTextBox49.Location = New System.Drawing.Point(293, 249)
        Me.TeltanorTextBox49.MaxLength = 2
        Me.TeltanorTextBox49.MoneyPrecision = 2
        Me.TeltanorTextBox49.Name = "TeltanorTextBox49"
        Me.TeltanorTextBox49.Size = New System.Drawing.Size(30, 20)
        Me.TeltanorTextBox49.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox49.StripTabsFromClipboardText = True
        Me.TeltanorTextBox49.TabIndex = 20
        '
        'TeltanorTextBox50
        '
        Me.TeltanorTextBox50.AllowNegativeNumbers = False
        Me.TeltanorTextBox50.AssociateLabel = Nothing
        Me.TeltanorTextBox50.AssociateLabelAutoSize = False
        Me.TeltanorTextBox50.AssociateLabelHighlightOnFocus = False
        Me.TeltanorTextBox50.AssociateLabelPadding = 0
        Me.TeltanorTextBox50.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorTextBox50.AssociateLabelText = Nothing
        Me.TeltanorTextBox50.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox50.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox50.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox50.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox50.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Anytext
        Me.TeltanorTextBox50.Editable = True
        Me.TeltanorTextBox50.EnforceLowerCase = False
        Me.TeltanorTextBox50.EnforceNormalCase = False
        Me.TeltanorTextBox50.EnforceUpperCase = False
        Me.TeltanorTextBox50.HasAssociateLabel = False
        Me.TeltanorTextBox50.Location = New System.Drawing.Point(257, 249)
        Me.TeltanorTextBox50.MaxLength = 2
        Me.TeltanorTextBox50.MoneyPrecision = 2
        Me.TeltanorTextBox50.Name = "TeltanorTextBox50"
        Me.TeltanorTextBox50.Size = New System.Drawing.Size(30, 20)
        Me.TeltanorTextBox50.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox50.StripTabsFromClipboardText = True
        Me.TeltanorTextBox50.TabIndex = 19
        '
        'TeltanorTextBox51
        '
        Me.TeltanorTextBox51.AcceptsReturn = True
        Me.TeltanorTextBox51.AllowNegativeNumbers = False
        Me.TeltanorTextBox51.AssociateLabel = Nothing
        Me.TeltanorTextBox51.AssociateLabelAutoSize = False
        Me.TeltanorTextBox51.AssociateLabelHighlightOnFocus = False
        Me.TeltanorTextBox51.AssociateLabelPadding = 0
        Me.TeltanorTextBox51.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorTextBox51.AssociateLabelText = Nothing
        Me.TeltanorTextBox51.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox51.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox51.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox51.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox51.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Anytext
        Me.TeltanorTextBox51.Editable = True
        Me.TeltanorTextBox51.EnforceLowerCase = False
        Me.TeltanorTextBox51.EnforceNormalCase = False
        Me.TeltanorTextBox51.EnforceUpperCase = False
        Me.TeltanorTextBox51.HasAssociateLabel = False
        Me.TeltanorTextBox51.Location = New System.Drawing.Point(221, 249)
        Me.TeltanorTextBox51.MaxLength = 2
        Me.TeltanorTextBox51.MoneyPrecision = 2
        Me.TeltanorTextBox51.Name = "TeltanorTextBox51"
        Me.TeltanorTextBox51.Size = New System.Drawing.Size(30, 20)
        Me.TeltanorTextBox51.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox51.StripTabsFromClipboardText = True
        Me.TeltanorTextBox51.TabIndex = 18
        '
        'TeltanorTextBox52
        '
        Me.TeltanorTextBox52.AllowNegativeNumbers = False
        Me.TeltanorTextBox52.AssociateLabel = Nothing
        Me.TeltanorTextBox52.AssociateLabelAutoSize = False
        Me.TeltanorTextBox52.AssociateLabelHighlightOnFocus = False
        Me.TeltanorTextBox52.AssociateLabelPadding = 0
        Me.TeltanorTextBox52.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorTextBox52.AssociateLabelText = Nothing
        Me.TeltanorTextBox52.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox52.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox52.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox52.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox52.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Anytext
        Me.TeltanorTextBox52.Editable = True
        Me.TeltanorTextBox52.EnforceLowerCase = False
        Me.TeltanorTextBox52.EnforceNormalCase = False
        Me.TeltanorTextBox52.EnforceUpperCase = False
        Me.TeltanorTextBox52.HasAssociateLabel = False
        Me.TeltanorTextBox52.Location = New System.Drawing.Point(185, 249)
        Me.TeltanorTextBox52.MaxLength = 2
        Me.TeltanorTextBox52.MoneyPrecision = 2
        Me.TeltanorTextBox52.Name = "TeltanorTextBox52"
        Me.TeltanorTextBox52.Size = New System.Drawing.Size(30, 20)
        Me.TeltanorTextBox52.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox52.StripTabsFromClipboardText = True
        Me.TeltanorTextBox52.TabIndex = 17
        '
        'TeltanorTextBox53
        '
        Me.TeltanorTextBox53.AllowNegativeNumbers = False
        Me.TeltanorTextBox53.AssociateLabel = Nothing
        Me.TeltanorTextBox53.AssociateLabelAutoSize = False
        Me.TeltanorTextBox53.AssociateLabelHighlightOnFocus = False
        Me.TeltanorTextBox53.AssociateLabelPadding = 0
        Me.TeltanorTextBox53.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorTextBox53.AssociateLabelText = Nothing
        Me.TeltanorTextBox53.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox53.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox53.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox53.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox53.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Anytext
        Me.TeltanorTextBox53.Editable = True
        Me.TeltanorTextBox53.EnforceLowerCase = False
        Me.TeltanorTextBox53.EnforceNormalCase = False
        Me.TeltanorTextBox53.EnforceUpperCase = False
        Me.TeltanorTextBox53.HasAssociateLabel = False
        Me.TeltanorTextBox53.Location = New System.Drawing.Point(149, 249)
        Me.TeltanorTextBox53.MaxLength = 2
        Me.TeltanorTextBox53.MoneyPrecision = 2
        Me.TeltanorTextBox53.Name = "TeltanorTextBox53"
        Me.TeltanorTextBox53.Size = New System.Drawing.Size(30, 20)
        Me.TeltanorTextBox53.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox53.StripTabsFromClipboardText = True
        Me.TeltanorTextBox53.TabIndex = 16
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(26, 246)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(26, 26)
        Me.Button6.TabIndex = 211
        Me.Button6.UseVisualStyleBackColor = True
        '
        'TeltanorComboBox14
        '
        Me.TeltanorComboBox14.AssociateLabel = Nothing
        Me.TeltanorComboBox14.AssociateLabelAutoSize = False
        Me.TeltanorComboBox14.AssociateLabelHighlightOnFocus = False
        Me.TeltanorComboBox14.AssociateLabelPadding = 0
        Me.TeltanorComboBox14.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorComboBox14.AssociateLabelText = Nothing
        Me.TeltanorComboBox14.BackColor = System.Drawing.Color.White
        Me.TeltanorComboBox14.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.TeltanorComboBox14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TeltanorComboBox14.Editable = True
        Me.TeltanorComboBox14.FormattingEnabled = True
        Me.TeltanorComboBox14.GrowOnGotFocus = False
        Me.TeltanorComboBox14.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.TeltanorComboBox14.HasAssociateLabel = False
        Me.TeltanorComboBox14.IsMasterFile = False
        Me.TeltanorComboBox14.Location = New System.Drawing.Point(149, 116)
        Me.TeltanorComboBox14.Name = "TeltanorComboBox14"
        Me.TeltanorComboBox14.Size = New System.Drawing.Size(174, 21)
        Me.TeltanorComboBox14.TabIndex = 0
        '
        'TeltanorDateTimePicker5
        '
        Me.TeltanorDateTimePicker5.AssociateLabel = Nothing
        Me.TeltanorDateTimePicker5.AssociateLabelAutoSize = False
        Me.TeltanorDateTimePicker5.AssociateLabelHighlightOnFocus = False
        Me.TeltanorDateTimePicker5.AssociateLabelPadding = 0
        Me.TeltanorDateTimePicker5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorDateTimePicker5.AssociateLabelText = Nothing
        Me.TeltanorDateTimePicker5.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.TeltanorDateTimePicker5.ChangeBackColorOnFocus = True
        Me.TeltanorDateTimePicker5.CustomFormat = "MM/dd/yyyy"
        Me.TeltanorDateTimePicker5.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.Return_Null_Represent_Null_Date_Value
        Me.TeltanorDateTimePicker5.DateOnScreen = New Date(2008, 11, 24, 0, 0, 0, 0)
        Me.TeltanorDateTimePicker5.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.YyyyMMdd
        Me.TeltanorDateTimePicker5.Editable = True
        Me.TeltanorDateTimePicker5.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.TeltanorDateTimePicker5.HasAssociateLabel = False
        Me.TeltanorDateTimePicker5.Location = New System.Drawing.Point(149, 143)
        Me.TeltanorDateTimePicker5.Name = "TeltanorDateTimePicker5"
        Me.TeltanorDateTimePicker5.Size = New System.Drawing.Size(98, 20)
        Me.TeltanorDateTimePicker5.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Textbox
        Me.TeltanorDateTimePicker5.TabIndex = 3
        Me.TeltanorDateTimePicker5.TabStop = False
        Me.TeltanorDateTimePicker5.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'TeltanorLabel7
        '
        Me.TeltanorLabel7.AutoSize = True
        Me.TeltanorLabel7.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel7.BorderWidth = 1.3!
        Me.TeltanorLabel7.Location = New System.Drawing.Point(88, 119)
        Me.TeltanorLabel7.Name = "TeltanorLabel7"
        Me.TeltanorLabel7.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.Size = New System.Drawing.Size(57, 13)
        Me.TeltanorLabel7.TabIndex = 186
        Me.TeltanorLabel7.Text = "Run Type:"
        Me.TeltanorLabel7.WillDrawBorder = True
        '
        'TeltanorLabel8
        '
        Me.TeltanorLabel8.AutoSize = True
        Me.TeltanorLabel8.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel8.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel8.BorderWidth = 1.3!
        Me.TeltanorLabel8.Location = New System.Drawing.Point(64, 253)
        Me.TeltanorLabel8.Name = "TeltanorLabel8"
        Me.TeltanorLabel8.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel8.Size = New System.Drawing.Size(82, 13)
        Me.TeltanorLabel8.TabIndex = 210
        Me.TeltanorLabel8.Text = "Bargaining Unit:"
        Me.TeltanorLabel8.WillDrawBorder = True
        '
        'TeltanorLabel11
        '
        Me.TeltanorLabel11.AutoSize = True
        Me.TeltanorLabel11.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel11.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel11.BorderWidth = 1.3!
        Me.TeltanorLabel11.Location = New System.Drawing.Point(68, 147)
        Me.TeltanorLabel11.Name = "TeltanorLabel11"
        Me.TeltanorLabel11.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel11.Size = New System.Drawing.Size(78, 13)
        Me.TeltanorLabel11.TabIndex = 202
        Me.TeltanorLabel11.Text = "Effective Date:"
        Me.TeltanorLabel11.WillDrawBorder = True
        '
        'TeltanorLabel14
        '
        Me.TeltanorLabel14.AutoSize = True
        Me.TeltanorLabel14.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel14.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel14.BorderWidth = 1.3!
        Me.TeltanorLabel14.Location = New System.Drawing.Point(582, 120)
        Me.TeltanorLabel14.Name = "TeltanorLabel14"
        Me.TeltanorLabel14.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel14.Size = New System.Drawing.Size(23, 13)
        Me.TeltanorLabel14.TabIndex = 72
        Me.TeltanorLabel14.Text = "To:"
        Me.TeltanorLabel14.WillDrawBorder = True
        '
        'ucpaf300
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tabctrlReports)
        Me.Name = "ucpaf300"
        Me.Size = New System.Drawing.Size(800, 656)
        Me.tabctrlReports.ResumeLayout(False)
        Me.tabReportSelections.ResumeLayout(False)
        Me.tabReportSelections.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
