Partial Class ucPAY833
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.qcmbSSNDi4.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowToMaxWidth
        Me.qcmbSSNDi4.HasAssociateLabel = False
        Me.qcmbSSNDi4.IsMasterFile = False
        Me.qcmbSSNDi4.Location = New System.Drawing.Point(444, 44)
        Me.qcmbSSNDi4.Name = "qcmbSSNDi4"
        Me.qcmbSSNDi4.Size = New System.Drawing.Size(40, 21)
        Me.qcmbSSNDi4.Sorted = True
        Me.qcmbSSNDi4.TabIndex = 6
        '
        'qcmbSSNDi3
        '
        Me.qcmbSSNDi3.AssociateLabel = Nothing
        Me.qcmbSSNDi3.AssociateLabelAutoSize = False
        Me.qcmbSSNDi3.AssociateLabelHighlightOnFocus = False
        Me.qcmbSSNDi3.AssociateLabelPadding = 0
        Me.qcmbSSNDi3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbSSNDi3.AssociateLabelText = Nothing
        Me.qcmbSSNDi3.BackColor = System.Drawing.Color.White
        Me.qcmbSSNDi3.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSSNDi3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSSNDi3.Editable = True
        Me.qcmbSSNDi3.FormattingEnabled = True
        Me.qcmbSSNDi3.GrowOnGotFocus = False
        Me.qcmbSSNDi3.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowToMaxWidth
        Me.qcmbSSNDi3.HasAssociateLabel = False
        Me.qcmbSSNDi3.IsMasterFile = False
        Me.qcmbSSNDi3.Location = New System.Drawing.Point(299, 44)
        Me.qcmbSSNDi3.Name = "qcmbSSNDi3"
        Me.qcmbSSNDi3.Size = New System.Drawing.Size(40, 21)
        Me.qcmbSSNDi3.Sorted = True
        Me.qcmbSSNDi3.TabIndex = 4
        '
        'qcmbSSNDi2
        '
        Me.qcmbSSNDi2.AssociateLabel = Nothing
        Me.qcmbSSNDi2.AssociateLabelAutoSize = False
        Me.qcmbSSNDi2.AssociateLabelHighlightOnFocus = False
        Me.qcmbSSNDi2.AssociateLabelPadding = 0
        Me.qcmbSSNDi2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbSSNDi2.AssociateLabelText = Nothing
        Me.qcmbSSNDi2.BackColor = System.Drawing.Color.White
        Me.qcmbSSNDi2.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSSNDi2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSSNDi2.Editable = True
        Me.qcmbSSNDi2.FormattingEnabled = True
        Me.qcmbSSNDi2.GrowOnGotFocus = False
        Me.qcmbSSNDi2.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowToMaxWidth
        Me.qcmbSSNDi2.HasAssociateLabel = False
        Me.qcmbSSNDi2.IsMasterFile = False
        Me.qcmbSSNDi2.Location = New System.Drawing.Point(154, 45)
        Me.qcmbSSNDi2.Name = "qcmbSSNDi2"
        Me.qcmbSSNDi2.Size = New System.Drawing.Size(40, 21)
        Me.qcmbSSNDi2.Sorted = True
        Me.qcmbSSNDi2.TabIndex = 2
        '
        'qcmbSSNDi1
        '
        Me.qcmbSSNDi1.AssociateLabel = Nothing
        Me.qcmbSSNDi1.AssociateLabelAutoSize = False
        Me.qcmbSSNDi1.AssociateLabelHighlightOnFocus = False
        Me.qcmbSSNDi1.AssociateLabelPadding = 0
        Me.qcmbSSNDi1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbSSNDi1.AssociateLabelText = Nothing
        Me.qcmbSSNDi1.BackColor = System.Drawing.Color.White
        Me.qcmbSSNDi1.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSSNDi1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSSNDi1.Editable = True
        Me.qcmbSSNDi1.FormattingEnabled = True
        Me.qcmbSSNDi1.GrowOnGotFocus = False
        Me.qcmbSSNDi1.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowToMaxWidth
        Me.qcmbSSNDi1.HasAssociateLabel = False
        Me.qcmbSSNDi1.IsMasterFile = False
        Me.qcmbSSNDi1.Location = New System.Drawing.Point(6, 46)
        Me.qcmbSSNDi1.Name = "qcmbSSNDi1"
        Me.qcmbSSNDi1.Size = New System.Drawing.Size(40, 21)
        Me.qcmbSSNDi1.Sorted = True
        Me.qcmbSSNDi1.TabIndex = 0
        '
        'TeltanorLabel8
        '
        Me.TeltanorLabel8.AutoSize = True
        Me.TeltanorLabel8.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel8.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel8.BorderWidth = 1.3!
        Me.TeltanorLabel8.Location = New System.Drawing.Point(7, 20)
        Me.TeltanorLabel8.Name = "TeltanorLabel8"
        Me.TeltanorLabel8.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel8.Size = New System.Drawing.Size(66, 13)
        Me.TeltanorLabel8.TabIndex = 76
        Me.TeltanorLabel8.Text = "District/SSN"
        Me.TeltanorLabel8.WillDrawBorder = True
        '
        'mskSSN10
        '
        Me.mskSSN10.Location = New System.Drawing.Point(636, 70)
        Me.mskSSN10.Mask = "000-00-0000"
        Me.mskSSN10.Name = "mskSSN10"
        Me.mskSSN10.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN10.TabIndex = 19
        Me.mskSSN10.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN9
        '
        Me.mskSSN9.Location = New System.Drawing.Point(490, 70)
        Me.mskSSN9.Mask = "000-00-0000"
        Me.mskSSN9.Name = "mskSSN9"
        Me.mskSSN9.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN9.TabIndex = 17
        Me.mskSSN9.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN8
        '
        Me.mskSSN8.Location = New System.Drawing.Point(52, 70)
        Me.mskSSN8.Mask = "000-00-0000"
        Me.mskSSN8.Name = "mskSSN8"
        Me.mskSSN8.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN8.TabIndex = 11
        Me.mskSSN8.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN7
        '
        Me.mskSSN7.Location = New System.Drawing.Point(636, 43)
        Me.mskSSN7.Mask = "000-00-0000"
        Me.mskSSN7.Name = "mskSSN7"
        Me.mskSSN7.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN7.TabIndex = 9
        Me.mskSSN7.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN6
        '
        Me.mskSSN6.Location = New System.Drawing.Point(490, 44)
        Me.mskSSN6.Mask = "000-00-0000"
        Me.mskSSN6.Name = "mskSSN6"
        Me.mskSSN6.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN6.TabIndex = 7
        Me.mskSSN6.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN5
        '
        Me.mskSSN5.Location = New System.Drawing.Point(345, 70)
        Me.mskSSN5.Mask = "000-00-0000"
        Me.mskSSN5.Name = "mskSSN5"
        Me.mskSSN5.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN5.TabIndex = 15
        Me.mskSSN5.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN4
        '
        Me.mskSSN4.Location = New System.Drawing.Point(200, 70)
        Me.mskSSN4.Mask = "000-00-0000"
        Me.mskSSN4.Name = "mskSSN4"
        Me.mskSSN4.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN4.TabIndex = 13
        Me.mskSSN4.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN3
        '
        Me.mskSSN3.Location = New System.Drawing.Point(345, 44)
        Me.mskSSN3.Mask = "000-00-0000"
        Me.mskSSN3.Name = "mskSSN3"
        Me.mskSSN3.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN3.TabIndex = 5
        Me.mskSSN3.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN2
        '
        Me.mskSSN2.Location = New System.Drawing.Point(200, 45)
        Me.mskSSN2.Mask = "000-00-0000"
        Me.mskSSN2.Name = "mskSSN2"
        Me.mskSSN2.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN2.TabIndex = 3
        Me.mskSSN2.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN1
        '
        Me.mskSSN1.Location = New System.Drawing.Point(52, 46)
        Me.mskSSN1.Mask = "000-00-0000"
        Me.mskSSN1.Name = "mskSSN1"
        Me.mskSSN1.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN1.TabIndex = 1
        Me.mskSSN1.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(58, 284)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(26, 26)
        Me.Button1.TabIndex = 117
        Me.Button1.TabStop = False
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(364, 284)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(26, 26)
        Me.Button2.TabIndex = 115
        Me.Button2.TabStop = False
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TeltanorLabel4
        '
        Me.TeltanorLabel4.AutoSize = True
        Me.TeltanorLabel4.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel4.BorderWidth = 1.3!
        Me.TeltanorLabel4.Location = New System.Drawing.Point(311, 121)
        Me.TeltanorLabel4.Name = "TeltanorLabel4"
        Me.TeltanorLabel4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.Size = New System.Drawing.Size(57, 13)
        Me.TeltanorLabel4.TabIndex = 74
        Me.TeltanorLabel4.Text = "Date Paid:"
        Me.TeltanorLabel4.WillDrawBorder = True
        '
        'TeltanorLabel20
        '
        Me.TeltanorLabel20.AutoSize = True
        Me.TeltanorLabel20.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel20.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel20.BorderWidth = 1.3!
        Me.TeltanorLabel20.Location = New System.Drawing.Point(280, 94)
        Me.TeltanorLabel20.Name = "TeltanorLabel20"
        Me.TeltanorLabel20.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel20.Size = New System.Drawing.Size(88, 13)
        Me.TeltanorLabel20.TabIndex = 200
        Me.TeltanorLabel20.Text = "Report Summary:"
        Me.TeltanorLabel20.WillDrawBorder = True
        '
        'TeltanorComboBox1
        '
        Me.TeltanorComboBox1.AssociateLabel = Nothing
        Me.TeltanorComboBox1.AssociateLabelAutoSize = False
        Me.TeltanorComboBox1.AssociateLabelHighlightOnFocus = False
        Me.TeltanorComboBox1.AssociateLabelPadding = 0
        Me.TeltanorComboBox1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorComboBox1.AssociateLabelText = Nothing
        Me.TeltanorComboBox1.BackColor = System.Drawing.Color.White
        Me.TeltanorComboBox1.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.TeltanorComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TeltanorComboBox1.Editable = True
        Me.TeltanorComboBox1.FormattingEnabled = True
        Me.TeltanorComboBox1.GrowOnGotFocus = False
        Me.TeltanorComboBox1.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.DontGrow
        Me.TeltanorComboBox1.HasAssociateLabel = False
        Me.TeltanorComboBox1.IsMasterFile = False
        Me.TeltanorComboBox1.Location = New System.Drawing.Point(374, 91)
        Me.TeltanorComboBox1.Name = "TeltanorComboBox1"
        Me.TeltanorComboBox1.Size = New System.Drawing.Size(114, 21)
        Me.TeltanorComboBox1.TabIndex = 199
        '
        'TeltanorLabel21
        '
        Me.TeltanorLabel21.AutoSize = True
        Me.TeltanorLabel21.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel21.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel21.BorderWidth = 1.3!
        Me.TeltanorLabel21.Location = New System.Drawing.Point(64, 94)
        Me.TeltanorLabel21.Name = "TeltanorLabel21"
        Me.TeltanorLabel21.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel21.Size = New System.Drawing.Size(88, 13)
        Me.TeltanorLabel21.TabIndex = 198
        Me.TeltanorLabel21.Text = "District Summary:"
        Me.TeltanorLabel21.WillDrawBorder = True
        '
        'TeltanorComboBox2
        '
        Me.TeltanorComboBox2.AssociateLabel = Nothing
        Me.TeltanorComboBox2.AssociateLabelAutoSize = False
        Me.TeltanorComboBox2.AssociateLabelHighlightOnFocus = False
        Me.TeltanorComboBox2.AssociateLabelPadding = 0
        Me.TeltanorComboBox2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorComboBox2.AssociateLabelText = Nothing
        Me.TeltanorComboBox2.BackColor = System.Drawing.Color.White
        Me.TeltanorComboBox2.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.TeltanorComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TeltanorComboBox2.Editable = True
        Me.TeltanorComboBox2.FormattingEnabled = True
        Me.TeltanorComboBox2.GrowOnGotFocus = False
        Me.TeltanorComboBox2.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.DontGrow
        Me.TeltanorComboBox2.HasAssociateLabel = False
        Me.TeltanorComboBox2.IsMasterFile = False
        Me.TeltanorComboBox2.Location = New System.Drawing.Point(152, 91)
        Me.TeltanorComboBox2.Name = "TeltanorComboBox2"
        Me.TeltanorComboBox2.Size = New System.Drawing.Size(114, 21)
        Me.TeltanorComboBox2.TabIndex = 197
        '
        'TeltanorComboBox3
        '
        Me.TeltanorComboBox3.AssociateLabel = Nothing
        Me.TeltanorComboBox3.AssociateLabelAutoSize = False
        Me.TeltanorComboBox3.AssociateLabelHighlightOnFocus = False
        Me.TeltanorComboBox3.AssociateLabelPadding = 0
        Me.TeltanorComboBox3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorComboBox3.AssociateLabelText = Nothing
        Me.TeltanorComboBox3.BackColor = System.Drawing.Color.White
        Me.TeltanorComboBox3.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.TeltanorComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TeltanorComboBox3.Editable = True
        Me.TeltanorComboBox3.FormattingEnabled = True
        Me.TeltanorComboBox3.GrowOnGotFocus = False
        Me.TeltanorComboBox3.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowToMaxWidth
        Me.TeltanorComboBox3.HasAssociateLabel = False
        Me.TeltanorComboBox3.IsMasterFile = False
        Me.TeltanorComboBox3.Location = New System.Drawing.Point(152, 11)
        Me.TeltanorComboBox3.Name = "TeltanorComboBox3"
        Me.TeltanorComboBox3.Size = New System.Drawing.Size(40, 21)
        Me.TeltanorComboBox3.Sorted = True
        Me.TeltanorComboBox3.TabIndex = 0
        '
        'TeltanorLabel23
        '
        Me.TeltanorLabel23.AutoSize = True
        Me.TeltanorLabel23.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel23.BorderWidth = 1.3!
        Me.TeltanorLabel23.Location = New System.Drawing.Point(86, 15)
        Me.TeltanorLabel23.Name = "TeltanorLabel23"
        Me.TeltanorLabel23.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.Size = New System.Drawing.Size(60, 13)
        Me.TeltanorLabel23.TabIndex = 174
        Me.TeltanorLabel23.Text = "For District:"
        Me.TeltanorLabel23.WillDrawBorder = True
        '
        'TeltanorTextBox1
        '
        Me.TeltanorTextBox1.AllowNegativeNumbers = False
        Me.TeltanorTextBox1.AssociateLabel = Nothing
        Me.TeltanorTextBox1.AssociateLabelAutoSize = False
        Me.TeltanorTextBox1.AssociateLabelHighlightOnFocus = False
        Me.TeltanorTextBox1.AssociateLabelPadding = 0
        Me.TeltanorTextBox1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorTextBox1.AssociateLabelText = Nothing
        Me.TeltanorTextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox1.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Generic
        Me.TeltanorTextBox1.Editable = True
        Me.TeltanorTextBox1.EnforceLowerCase = False
        Me.TeltanorTextBox1.EnforceNormalCase = False
        Me.TeltanorTextBox1.EnforceUpperCase = False
        Me.TeltanorTextBox1.HasAssociateLabel = False
        Me.TeltanorTextBox1.Location = New System.Drawing.Point(152, 38)
        Me.TeltanorTextBox1.MaxLength = 30
        Me.TeltanorTextBox1.MoneyPrecision = 2
        Me.TeltanorTextBox1.Name = "TeltanorTextBox1"
        Me.TeltanorTextBox1.Size = New System.Drawing.Size(460, 20)
        Me.TeltanorTextBox1.TabIndex = 1
        '
        'TeltanorLabel24
        '
        Me.TeltanorLabel24.AutoSize = True
        Me.TeltanorLabel24.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel24.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel24.BorderWidth = 1.3!
        Me.TeltanorLabel24.Location = New System.Drawing.Point(386, 460)
        Me.TeltanorLabel24.Name = "TeltanorLabel24"
        Me.TeltanorLabel24.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel24.Size = New System.Drawing.Size(80, 13)
        Me.TeltanorLabel24.TabIndex = 196
        Me.TeltanorLabel24.Text = "Account Detail:"
        Me.TeltanorLabel24.WillDrawBorder = True
        '
        'TeltanorComboBox4
        '
        Me.TeltanorComboBox4.AssociateLabel = Nothing
        Me.TeltanorComboBox4.AssociateLabelAutoSize = False
        Me.TeltanorComboBox4.AssociateLabelHighlightOnFocus = False
        Me.TeltanorComboBox4.AssociateLabelPadding = 0
        Me.TeltanorComboBox4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorComboBox4.AssociateLabelText = Nothing
        Me.TeltanorComboBox4.BackColor = System.Drawing.Color.White
        Me.TeltanorComboBox4.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.TeltanorComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TeltanorComboBox4.Editable = True
        Me.TeltanorComboBox4.FormattingEnabled = True
        Me.TeltanorComboBox4.GrowOnGotFocus = False
        Me.TeltanorComboBox4.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.DontGrow
        Me.TeltanorComboBox4.HasAssociateLabel = False
        Me.TeltanorComboBox4.IsMasterFile = False
        Me.TeltanorComboBox4.Location = New System.Drawing.Point(470, 457)
        Me.TeltanorComboBox4.Name = "TeltanorComboBox4"
        Me.TeltanorComboBox4.Size = New System.Drawing.Size(129, 21)
        Me.TeltanorComboBox4.TabIndex = 28
        '
        'TeltanorComboBox5
        '
        Me.TeltanorComboBox5.AssociateLabel = Nothing
        Me.TeltanorComboBox5.AssociateLabelAutoSize = False
        Me.TeltanorComboBox5.AssociateLabelHighlightOnFocus = False
        Me.TeltanorComboBox5.AssociateLabelPadding = 0
        Me.TeltanorComboBox5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorComboBox5.AssociateLabelText = Nothing
        Me.TeltanorComboBox5.BackColor = System.Drawing.Color.White
        Me.TeltanorComboBox5.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.TeltanorComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TeltanorComboBox5.Editable = True
        Me.TeltanorComboBox5.FormattingEnabled = True
        Me.TeltanorComboBox5.GrowOnGotFocus = False
        Me.TeltanorComboBox5.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.DontGrow
        Me.TeltanorComboBox5.HasAssociateLabel = False
        Me.TeltanorComboBox5.IsMasterFile = False
        Me.TeltanorComboBox5.Location = New System.Drawing.Point(149, 454)
        Me.TeltanorComboBox5.Name = "TeltanorComboBox5"
        Me.TeltanorComboBox5.Size = New System.Drawing.Size(138, 21)
        Me.TeltanorComboBox5.TabIndex = 27
        '
        'TeltanorLabel27
        '
        Me.TeltanorLabel27.AutoSize = True
        Me.TeltanorLabel27.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel27.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel27.BorderWidth = 1.3!
        Me.TeltanorLabel27.Location = New System.Drawing.Point(371, 430)
        Me.TeltanorLabel27.Name = "TeltanorLabel27"
        Me.TeltanorLabel27.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel27.Size = New System.Drawing.Size(93, 13)
        Me.TeltanorLabel27.TabIndex = 192
        Me.TeltanorLabel27.Text = "Position Summary:"
        Me.TeltanorLabel27.WillDrawBorder = True
        '
        'TeltanorLabel28
        '
        Me.TeltanorLabel28.AutoSize = True
        Me.TeltanorLabel28.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel28.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel28.BorderWidth = 1.3!
        Me.TeltanorLabel28.Location = New System.Drawing.Point(54, 454)
        Me.TeltanorLabel28.Name = "TeltanorLabel28"
        Me.TeltanorLabel28.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel28.Size = New System.Drawing.Size(89, 13)
        Me.TeltanorLabel28.TabIndex = 194
        Me.TeltanorLabel28.Text = "Deduction Detail:"
        Me.TeltanorLabel28.WillDrawBorder = True
        '
        'TeltanorLabel29
        '
        Me.TeltanorLabel29.AutoSize = True
        Me.TeltanorLabel29.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel29.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel29.BorderWidth = 1.3!
        Me.TeltanorLabel29.Location = New System.Drawing.Point(62, 430)
        Me.TeltanorLabel29.Name = "TeltanorLabel29"
        Me.TeltanorLabel29.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel29.Size = New System.Drawing.Size(81, 13)
        Me.TeltanorLabel29.TabIndex = 190
        Me.TeltanorLabel29.Text = "Pay-Line Detail:"
        Me.TeltanorLabel29.WillDrawBorder = True
        '
        'TeltanorComboBox6
        '
        Me.TeltanorComboBox6.AssociateLabel = Nothing
        Me.TeltanorComboBox6.AssociateLabelAutoSize = False
        Me.TeltanorComboBox6.AssociateLabelHighlightOnFocus = False
        Me.TeltanorComboBox6.AssociateLabelPadding = 0
        Me.TeltanorComboBox6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorComboBox6.AssociateLabelText = Nothing
        Me.TeltanorComboBox6.BackColor = System.Drawing.Color.White
        Me.TeltanorComboBox6.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.TeltanorComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TeltanorComboBox6.Editable = True
        Me.TeltanorComboBox6.FormattingEnabled = True
        Me.TeltanorComboBox6.GrowOnGotFocus = False
        Me.TeltanorComboBox6.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.DontGrow
        Me.TeltanorComboBox6.HasAssociateLabel = False
        Me.TeltanorComboBox6.IsMasterFile = False
        Me.TeltanorComboBox6.Location = New System.Drawing.Point(470, 427)
        Me.TeltanorComboBox6.Name = "TeltanorComboBox6"
        Me.TeltanorComboBox6.Size = New System.Drawing.Size(54, 21)
        Me.TeltanorComboBox6.TabIndex = 26
        '
        'TeltanorComboBox7
        '
        Me.TeltanorComboBox7.AssociateLabel = Nothing
        Me.TeltanorComboBox7.AssociateLabelAutoSize = False
        Me.TeltanorComboBox7.AssociateLabelHighlightOnFocus = False
        Me.TeltanorComboBox7.AssociateLabelPadding = 0
        Me.TeltanorComboBox7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorComboBox7.AssociateLabelText = Nothing
        Me.TeltanorComboBox7.BackColor = System.Drawing.Color.White
        Me.TeltanorComboBox7.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.TeltanorComboBox7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TeltanorComboBox7.Editable = True
        Me.TeltanorComboBox7.FormattingEnabled = True
        Me.TeltanorComboBox7.GrowOnGotFocus = False
        Me.TeltanorComboBox7.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.DontGrow
        Me.TeltanorComboBox7.HasAssociateLabel = False
        Me.TeltanorComboBox7.IsMasterFile = False
        Me.TeltanorComboBox7.Location = New System.Drawing.Point(149, 427)
        Me.TeltanorComboBox7.Name = "TeltanorComboBox7"
        Me.TeltanorComboBox7.Size = New System.Drawing.Size(138, 21)
        Me.TeltanorComboBox7.TabIndex = 25
        '
        'TeltanorLabel30
        '
        Me.TeltanorLabel30.AutoSize = True
        Me.TeltanorLabel30.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel30.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel30.BorderWidth = 1.3!
        Me.TeltanorLabel30.Location = New System.Drawing.Point(64, 67)
        Me.TeltanorLabel30.Name = "TeltanorLabel30"
        Me.TeltanorLabel30.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel30.Size = New System.Drawing.Size(82, 13)
        Me.TeltanorLabel30.TabIndex = 186
        Me.TeltanorLabel30.Text = "Summary Level:"
        Me.TeltanorLabel30.WillDrawBorder = True
        '
        'TeltanorLabel31
        '
        Me.TeltanorLabel31.AutoSize = True
        Me.TeltanorLabel31.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel31.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel31.BorderWidth = 1.3!
        Me.TeltanorLabel31.Location = New System.Drawing.Point(21, 121)
        Me.TeltanorLabel31.Name = "TeltanorLabel31"
        Me.TeltanorLabel31.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel31.Size = New System.Drawing.Size(125, 13)
        Me.TeltanorLabel31.TabIndex = 188
        Me.TeltanorLabel31.Text = "One Employee per Page:"
        Me.TeltanorLabel31.WillDrawBorder = True
        '
        'TeltanorComboBox8
        '
        Me.TeltanorComboBox8.AssociateLabel = Nothing
        Me.TeltanorComboBox8.AssociateLabelAutoSize = False
        Me.TeltanorComboBox8.AssociateLabelHighlightOnFocus = False
        Me.TeltanorComboBox8.AssociateLabelPadding = 0
        Me.TeltanorComboBox8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorComboBox8.AssociateLabelText = Nothing
        Me.TeltanorComboBox8.BackColor = System.Drawing.Color.White
        Me.TeltanorComboBox8.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.TeltanorComboBox8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TeltanorComboBox8.Editable = True
        Me.TeltanorComboBox8.FormattingEnabled = True
        Me.TeltanorComboBox8.GrowOnGotFocus = False
        Me.TeltanorComboBox8.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.DontGrow
        Me.TeltanorComboBox8.HasAssociateLabel = False
        Me.TeltanorComboBox8.IsMasterFile = False
        Me.TeltanorComboBox8.Location = New System.Drawing.Point(152, 118)
        Me.TeltanorComboBox8.Name = "TeltanorComboBox8"
        Me.TeltanorComboBox8.Size = New System.Drawing.Size(54, 21)
        Me.TeltanorComboBox8.TabIndex = 24
        '
        'TeltanorLabel32
        '
        Me.TeltanorLabel32.AutoSize = True
        Me.TeltanorLabel32.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel32.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel32.BorderWidth = 1.3!
        Me.TeltanorLabel32.Location = New System.Drawing.Point(81, 41)
        Me.TeltanorLabel32.Name = "TeltanorLabel32"
        Me.TeltanorLabel32.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel32.Size = New System.Drawing.Size(62, 13)
        Me.TeltanorLabel32.TabIndex = 57
        Me.TeltanorLabel32.Text = "Report Title"
        Me.TeltanorLabel32.WillDrawBorder = True
        '
        'TeltanorComboBox9
        '
        Me.TeltanorComboBox9.AssociateLabel = Nothing
        Me.TeltanorComboBox9.AssociateLabelAutoSize = False
        Me.TeltanorComboBox9.AssociateLabelHighlightOnFocus = False
        Me.TeltanorComboBox9.AssociateLabelPadding = 0
        Me.TeltanorComboBox9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorComboBox9.AssociateLabelText = Nothing
        Me.TeltanorComboBox9.BackColor = System.Drawing.Color.White
        Me.TeltanorComboBox9.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.TeltanorComboBox9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TeltanorComboBox9.Editable = True
        Me.TeltanorComboBox9.FormattingEnabled = True
        Me.TeltanorComboBox9.GrowOnGotFocus = False
        Me.TeltanorComboBox9.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.DontGrow
        Me.TeltanorComboBox9.HasAssociateLabel = False
        Me.TeltanorComboBox9.IsMasterFile = False
        Me.TeltanorComboBox9.Location = New System.Drawing.Point(152, 64)
        Me.TeltanorComboBox9.Name = "TeltanorComboBox9"
        Me.TeltanorComboBox9.Size = New System.Drawing.Size(114, 21)
        Me.TeltanorComboBox9.TabIndex = 23
        '
        'TeltanorComboBox10
        '
        Me.TeltanorComboBox10.AssociateLabel = Nothing
        Me.TeltanorComboBox10.AssociateLabelAutoSize = False
        Me.TeltanorComboBox10.AssociateLabelHighlightOnFocus = False
        Me.TeltanorComboBox10.AssociateLabelPadding = 0
        Me.TeltanorComboBox10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorComboBox10.AssociateLabelText = Nothing
        Me.TeltanorComboBox10.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.TeltanorComboBox10.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.TeltanorComboBox10.BackColor = System.Drawing.Color.White
        Me.TeltanorComboBox10.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.TeltanorComboBox10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TeltanorComboBox10.Editable = True
        Me.TeltanorComboBox10.FormattingEnabled = True
        Me.TeltanorComboBox10.GrowOnGotFocus = False
        Me.TeltanorComboBox10.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.DontGrow
        Me.TeltanorComboBox10.HasAssociateLabel = False
        Me.TeltanorComboBox10.IsMasterFile = False
        Me.TeltanorComboBox10.Items.AddRange(New Object() {"L - Leave group", "A - Alpha"})
        Me.TeltanorComboBox10.Location = New System.Drawing.Point(149, 345)
        Me.TeltanorComboBox10.Name = "TeltanorComboBox10"
        Me.TeltanorComboBox10.Size = New System.Drawing.Size(238, 21)
        Me.TeltanorComboBox10.TabIndex = 20
        '
        'TeltanorLabel33
        '
        Me.TeltanorLabel33.AutoSize = True
        Me.TeltanorLabel33.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel33.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel33.BorderWidth = 1.3!
        Me.TeltanorLabel33.Location = New System.Drawing.Point(66, 175)
        Me.TeltanorLabel33.Name = "TeltanorLabel33"
        Me.TeltanorLabel33.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel33.Size = New System.Drawing.Size(83, 13)
        Me.TeltanorLabel33.TabIndex = 184
        Me.TeltanorLabel33.Text = "Cancelled Warr:"
        Me.TeltanorLabel33.WillDrawBorder = True
        '
        'TeltanorComboBox11
        '
        Me.TeltanorComboBox11.AssociateLabel = Nothing
        Me.TeltanorComboBox11.AssociateLabelAutoSize = False
        Me.TeltanorComboBox11.AssociateLabelHighlightOnFocus = False
        Me.TeltanorComboBox11.AssociateLabelPadding = 0
        Me.TeltanorComboBox11.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorComboBox11.AssociateLabelText = Nothing
        Me.TeltanorComboBox11.BackColor = System.Drawing.Color.White
        Me.TeltanorComboBox11.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.TeltanorComboBox11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TeltanorComboBox11.Editable = True
        Me.TeltanorComboBox11.FormattingEnabled = True
        Me.TeltanorComboBox11.GrowOnGotFocus = False
        Me.TeltanorComboBox11.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.DontGrow
        Me.TeltanorComboBox11.HasAssociateLabel = False
        Me.TeltanorComboBox11.IsMasterFile = False
        Me.TeltanorComboBox11.Location = New System.Drawing.Point(152, 172)
        Me.TeltanorComboBox11.Name = "TeltanorComboBox11"
        Me.TeltanorComboBox11.Size = New System.Drawing.Size(129, 21)
        Me.TeltanorComboBox11.TabIndex = 22
        '
        'TeltanorLabel34
        '
        Me.TeltanorLabel34.AutoSize = True
        Me.TeltanorLabel34.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel34.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel34.BorderWidth = 1.3!
        Me.TeltanorLabel34.Location = New System.Drawing.Point(82, 348)
        Me.TeltanorLabel34.Name = "TeltanorLabel34"
        Me.TeltanorLabel34.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel34.Size = New System.Drawing.Size(61, 13)
        Me.TeltanorLabel34.TabIndex = 183
        Me.TeltanorLabel34.Text = "SSN Mask:"
        Me.TeltanorLabel34.WillDrawBorder = True
        '
        'TeltanorTextBox2
        '
        Me.TeltanorTextBox2.AllowNegativeNumbers = False
        Me.TeltanorTextBox2.AssociateLabel = Nothing
        Me.TeltanorTextBox2.AssociateLabelAutoSize = False
        Me.TeltanorTextBox2.AssociateLabelHighlightOnFocus = False
        Me.TeltanorTextBox2.AssociateLabelPadding = 0
        Me.TeltanorTextBox2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorTextBox2.AssociateLabelText = Nothing
        Me.TeltanorTextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox2.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Generic
        Me.TeltanorTextBox2.Editable = True
        Me.TeltanorTextBox2.EnforceLowerCase = False
        Me.TeltanorTextBox2.EnforceNormalCase = False
        Me.TeltanorTextBox2.EnforceUpperCase = False
        Me.TeltanorTextBox2.HasAssociateLabel = False
        Me.TeltanorTextBox2.Location = New System.Drawing.Point(357, 319)
        Me.TeltanorTextBox2.MaxLength = 20
        Me.TeltanorTextBox2.MoneyPrecision = 2
        Me.TeltanorTextBox2.Name = "TeltanorTextBox2"
        Me.TeltanorTextBox2.Size = New System.Drawing.Size(177, 20)
        Me.TeltanorTextBox2.TabIndex = 19
        '
        'TeltanorLabel35
        '
        Me.TeltanorLabel35.AutoSize = True
        Me.TeltanorLabel35.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel35.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel35.BorderWidth = 1.3!
        Me.TeltanorLabel35.Location = New System.Drawing.Point(338, 322)
        Me.TeltanorLabel35.Name = "TeltanorLabel35"
        Me.TeltanorLabel35.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel35.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel35.TabIndex = 180
        Me.TeltanorLabel35.Text = "-"
        Me.TeltanorLabel35.WillDrawBorder = True
        '
        'TeltanorTextBox3
        '
        Me.TeltanorTextBox3.AllowNegativeNumbers = False
        Me.TeltanorTextBox3.AssociateLabel = Nothing
        Me.TeltanorTextBox3.AssociateLabelAutoSize = False
        Me.TeltanorTextBox3.AssociateLabelHighlightOnFocus = False
        Me.TeltanorTextBox3.AssociateLabelPadding = 0
        Me.TeltanorTextBox3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorTextBox3.AssociateLabelText = Nothing
        Me.TeltanorTextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox3.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Generic
        Me.TeltanorTextBox3.Editable = True
        Me.TeltanorTextBox3.EnforceLowerCase = False
        Me.TeltanorTextBox3.EnforceNormalCase = False
        Me.TeltanorTextBox3.EnforceUpperCase = False
        Me.TeltanorTextBox3.HasAssociateLabel = False
        Me.TeltanorTextBox3.Location = New System.Drawing.Point(149, 319)
        Me.TeltanorTextBox3.MaxLength = 20
        Me.TeltanorTextBox3.MoneyPrecision = 2
        Me.TeltanorTextBox3.Name = "TeltanorTextBox3"
        Me.TeltanorTextBox3.Size = New System.Drawing.Size(177, 20)
        Me.TeltanorTextBox3.TabIndex = 18
        '
        'TeltanorLabel36
        '
        Me.TeltanorLabel36.AutoSize = True
        Me.TeltanorLabel36.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel36.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel36.BorderWidth = 1.3!
        Me.TeltanorLabel36.Location = New System.Drawing.Point(90, 291)
        Me.TeltanorLabel36.Name = "TeltanorLabel36"
        Me.TeltanorLabel36.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel36.Size = New System.Drawing.Size(53, 13)
        Me.TeltanorLabel36.TabIndex = 116
        Me.TeltanorLabel36.Text = "Pay Code"
        Me.TeltanorLabel36.WillDrawBorder = True
        '
        'TeltanorLabel37
        '
        Me.TeltanorLabel37.AutoSize = True
        Me.TeltanorLabel37.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel37.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel37.BorderWidth = 1.3!
        Me.TeltanorLabel37.Location = New System.Drawing.Point(3, 322)
        Me.TeltanorLabel37.Name = "TeltanorLabel37"
        Me.TeltanorLabel37.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel37.Size = New System.Drawing.Size(140, 13)
        Me.TeltanorLabel37.TabIndex = 67
        Me.TeltanorLabel37.Text = "Select by Last Name Range"
        Me.TeltanorLabel37.WillDrawBorder = True
        '
        'TeltanorTextBox4
        '
        Me.TeltanorTextBox4.AllowNegativeNumbers = False
        Me.TeltanorTextBox4.AssociateLabel = Nothing
        Me.TeltanorTextBox4.AssociateLabelAutoSize = False
        Me.TeltanorTextBox4.AssociateLabelHighlightOnFocus = False
        Me.TeltanorTextBox4.AssociateLabelPadding = 0
        Me.TeltanorTextBox4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorTextBox4.AssociateLabelText = Nothing
        Me.TeltanorTextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox4.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Generic
        Me.TeltanorTextBox4.Editable = True
        Me.TeltanorTextBox4.EnforceLowerCase = False
        Me.TeltanorTextBox4.EnforceNormalCase = False
        Me.TeltanorTextBox4.EnforceUpperCase = False
        Me.TeltanorTextBox4.HasAssociateLabel = False
        Me.TeltanorTextBox4.Location = New System.Drawing.Point(293, 288)
        Me.TeltanorTextBox4.MaxLength = 2
        Me.TeltanorTextBox4.MoneyPrecision = 2
        Me.TeltanorTextBox4.Name = "TeltanorTextBox4"
        Me.TeltanorTextBox4.Size = New System.Drawing.Size(30, 20)
        Me.TeltanorTextBox4.TabIndex = 12
        '
        'TeltanorTextBox5
        '
        Me.TeltanorTextBox5.AllowNegativeNumbers = False
        Me.TeltanorTextBox5.AssociateLabel = Nothing
        Me.TeltanorTextBox5.AssociateLabelAutoSize = False
        Me.TeltanorTextBox5.AssociateLabelHighlightOnFocus = False
        Me.TeltanorTextBox5.AssociateLabelPadding = 0
        Me.TeltanorTextBox5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorTextBox5.AssociateLabelText = Nothing
        Me.TeltanorTextBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox5.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Generic
        Me.TeltanorTextBox5.Editable = True
        Me.TeltanorTextBox5.EnforceLowerCase = False
        Me.TeltanorTextBox5.EnforceNormalCase = False
        Me.TeltanorTextBox5.EnforceUpperCase = False
        Me.TeltanorTextBox5.HasAssociateLabel = False
        Me.TeltanorTextBox5.Location = New System.Drawing.Point(614, 287)
        Me.TeltanorTextBox5.MaxLength = 4
        Me.TeltanorTextBox5.MoneyPrecision = 2
        Me.TeltanorTextBox5.Name = "TeltanorTextBox5"
        Me.TeltanorTextBox5.Size = New System.Drawing.Size(30, 20)
        Me.TeltanorTextBox5.TabIndex = 17
        '
        'TeltanorTextBox6
        '
        Me.TeltanorTextBox6.AllowNegativeNumbers = False
        Me.TeltanorTextBox6.AssociateLabel = Nothing
        Me.TeltanorTextBox6.AssociateLabelAutoSize = False
        Me.TeltanorTextBox6.AssociateLabelHighlightOnFocus = False
        Me.TeltanorTextBox6.AssociateLabelPadding = 0
        Me.TeltanorTextBox6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorTextBox6.AssociateLabelText = Nothing
        Me.TeltanorTextBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox6.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Generic
        Me.TeltanorTextBox6.Editable = True
        Me.TeltanorTextBox6.EnforceLowerCase = False
        Me.TeltanorTextBox6.EnforceNormalCase = False
        Me.TeltanorTextBox6.EnforceUpperCase = False
        Me.TeltanorTextBox6.HasAssociateLabel = False
        Me.TeltanorTextBox6.Location = New System.Drawing.Point(257, 288)
        Me.TeltanorTextBox6.MaxLength = 2
        Me.TeltanorTextBox6.MoneyPrecision = 2
        Me.TeltanorTextBox6.Name = "TeltanorTextBox6"
        Me.TeltanorTextBox6.Size = New System.Drawing.Size(30, 20)
        Me.TeltanorTextBox6.TabIndex = 11
        '
        'TeltanorComboBox12
        '
        Me.TeltanorComboBox12.AssociateLabel = Nothing
        Me.TeltanorComboBox12.AssociateLabelAutoSize = False
        Me.TeltanorComboBox12.AssociateLabelHighlightOnFocus = False
        Me.TeltanorComboBox12.AssociateLabelPadding = 0
        Me.TeltanorComboBox12.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorComboBox12.AssociateLabelText = Nothing
        Me.TeltanorComboBox12.BackColor = System.Drawing.Color.White
        Me.TeltanorComboBox12.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.TeltanorComboBox12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TeltanorComboBox12.Editable = True
        Me.TeltanorComboBox12.FormattingEnabled = True
        Me.TeltanorComboBox12.GrowOnGotFocus = False
        Me.TeltanorComboBox12.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.DontGrow
        Me.TeltanorComboBox12.HasAssociateLabel = False
        Me.TeltanorComboBox12.IsMasterFile = False
        Me.TeltanorComboBox12.Location = New System.Drawing.Point(152, 199)
        Me.TeltanorComboBox12.Name = "TeltanorComboBox12"
        Me.TeltanorComboBox12.Size = New System.Drawing.Size(53, 21)
        Me.TeltanorComboBox12.TabIndex = 7
        '
        'TeltanorTextBox7
        '
        Me.TeltanorTextBox7.AcceptsReturn = True
        Me.TeltanorTextBox7.AllowNegativeNumbers = False
        Me.TeltanorTextBox7.AssociateLabel = Nothing
        Me.TeltanorTextBox7.AssociateLabelAutoSize = False
        Me.TeltanorTextBox7.AssociateLabelHighlightOnFocus = False
        Me.TeltanorTextBox7.AssociateLabelPadding = 0
        Me.TeltanorTextBox7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorTextBox7.AssociateLabelText = Nothing
        Me.TeltanorTextBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox7.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Generic
        Me.TeltanorTextBox7.Editable = True
        Me.TeltanorTextBox7.EnforceLowerCase = False
        Me.TeltanorTextBox7.EnforceNormalCase = False
        Me.TeltanorTextBox7.EnforceUpperCase = False
        Me.TeltanorTextBox7.HasAssociateLabel = False
        Me.TeltanorTextBox7.Location = New System.Drawing.Point(221, 288)
        Me.TeltanorTextBox7.MaxLength = 2
        Me.TeltanorTextBox7.MoneyPrecision = 2
        Me.TeltanorTextBox7.Name = "TeltanorTextBox7"
        Me.TeltanorTextBox7.Size = New System.Drawing.Size(30, 20)
        Me.TeltanorTextBox7.TabIndex = 10
        '
        'TeltanorTextBox8
        '
        Me.TeltanorTextBox8.AllowNegativeNumbers = False
        Me.TeltanorTextBox8.AssociateLabel = Nothing
        Me.TeltanorTextBox8.AssociateLabelAutoSize = False
        Me.TeltanorTextBox8.AssociateLabelHighlightOnFocus = False
        Me.TeltanorTextBox8.AssociateLabelPadding = 0
        Me.TeltanorTextBox8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorTextBox8.AssociateLabelText = Nothing
        Me.TeltanorTextBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox8.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Generic
        Me.TeltanorTextBox8.Editable = True
        Me.TeltanorTextBox8.EnforceLowerCase = False
        Me.TeltanorTextBox8.EnforceNormalCase = False
        Me.TeltanorTextBox8.EnforceUpperCase = False
        Me.TeltanorTextBox8.HasAssociateLabel = False
        Me.TeltanorTextBox8.Location = New System.Drawing.Point(185, 288)
        Me.TeltanorTextBox8.MaxLength = 2
        Me.TeltanorTextBox8.MoneyPrecision = 2
        Me.TeltanorTextBox8.Name = "TeltanorTextBox8"
        Me.TeltanorTextBox8.Size = New System.Drawing.Size(30, 20)
        Me.TeltanorTextBox8.TabIndex = 9
        '
        'TeltanorTextBox9
        '
        Me.TeltanorTextBox9.AllowNegativeNumbers = False
        Me.TeltanorTextBox9.AssociateLabel = Nothing
        Me.TeltanorTextBox9.AssociateLabelAutoSize = False
        Me.TeltanorTextBox9.AssociateLabelHighlightOnFocus = False
        Me.TeltanorTextBox9.AssociateLabelPadding = 0
        Me.TeltanorTextBox9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorTextBox9.AssociateLabelText = Nothing
        Me.TeltanorTextBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox9.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Generic
        Me.TeltanorTextBox9.Editable = True
        Me.TeltanorTextBox9.EnforceLowerCase = False
        Me.TeltanorTextBox9.EnforceNormalCase = False
        Me.TeltanorTextBox9.EnforceUpperCase = False
        Me.TeltanorTextBox9.HasAssociateLabel = False
        Me.TeltanorTextBox9.Location = New System.Drawing.Point(149, 288)
        Me.TeltanorTextBox9.MaxLength = 2
        Me.TeltanorTextBox9.MoneyPrecision = 2
        Me.TeltanorTextBox9.Name = "TeltanorTextBox9"
        Me.TeltanorTextBox9.Size = New System.Drawing.Size(30, 20)
        Me.TeltanorTextBox9.TabIndex = 8
        '
        'TeltanorTextBox10
        '
        Me.TeltanorTextBox10.AllowNegativeNumbers = False
        Me.TeltanorTextBox10.AssociateLabel = Nothing
        Me.TeltanorTextBox10.AssociateLabelAutoSize = False
        Me.TeltanorTextBox10.AssociateLabelHighlightOnFocus = False
        Me.TeltanorTextBox10.AssociateLabelPadding = 0
        Me.TeltanorTextBox10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorTextBox10.AssociateLabelText = Nothing
        Me.TeltanorTextBox10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox10.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Generic
        Me.TeltanorTextBox10.Editable = True
        Me.TeltanorTextBox10.EnforceLowerCase = False
        Me.TeltanorTextBox10.EnforceNormalCase = False
        Me.TeltanorTextBox10.EnforceUpperCase = False
        Me.TeltanorTextBox10.HasAssociateLabel = False
        Me.TeltanorTextBox10.Location = New System.Drawing.Point(578, 287)
    End Sub

End Class
