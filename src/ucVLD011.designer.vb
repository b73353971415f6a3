Partial Class ucVLD011
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.TeltanorLabel36 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel37 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtDedProcTo = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtDedProcFrom = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtBxRpTitle = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.TeltanorLabel23 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel35 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtYear5 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtMo5 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtCycle5 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.TeltanorLabel34 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtYear3 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtMo3 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtCycle3 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.TeltanorLabel33 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtYear7 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtMo7 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtCycle7 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.TeltanorLabel32 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtYear1 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtMo1 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtCycle1 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.TeltanorLabel31 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtYearB = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtMoB = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtCycleB = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.TeltanorLabel30 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtYear0 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtMo0 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtCycle0 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.TeltanorLabel29 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtYear2 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtMo2 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtCycle2 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.TeltanorLabel28 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtYear4 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtMo4 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtCycle4 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.TeltanorLabel27 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtYear6 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtMo6 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtCycle6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel25 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtYear8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtMo8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtCycle8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel24 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtYear9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtMo9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtCycle9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtCycleP = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel17 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel18 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel19 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel20 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel21 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel22 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel16 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel15 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel14 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel13 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel12 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel11 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel8 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel9 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel10 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel7 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel6 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlbl1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel5 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel4 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtProcYear = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtProcMonth = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbLoadEmployerVD = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel26 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbLoadEmployeeVD = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qtxtBenHistFile = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.SuspendLayout()
        '
        'TeltanorLabel36
        '
        Me.TeltanorLabel36.AutoSize = True
        Me.TeltanorLabel36.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel36.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel36.BorderWidth = 1.3!
        Me.TeltanorLabel36.Location = New System.Drawing.Point(49, 463)
        Me.TeltanorLabel36.Name = "TeltanorLabel36"
        Me.TeltanorLabel36.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel36.Size = New System.Drawing.Size(141, 13)
        Me.TeltanorLabel36.TabIndex = 238
        Me.TeltanorLabel36.Text = "Deduction processing cycle:"
        Me.TeltanorLabel36.WillDrawBorder = True
        '
        'TeltanorLabel37
        '
        Me.TeltanorLabel37.AutoSize = True
        Me.TeltanorLabel37.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel37.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel37.BorderWidth = 1.3!
        Me.TeltanorLabel37.Location = New System.Drawing.Point(232, 463)
        Me.TeltanorLabel37.Name = "TeltanorLabel37"
        Me.TeltanorLabel37.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel37.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel37.TabIndex = 237
        Me.TeltanorLabel37.Text = "-"
        Me.TeltanorLabel37.WillDrawBorder = True
        '
        'qtxtDedProcTo
        '
        Me.qtxtDedProcTo.AllowNegativeNumbers = False
        Me.qtxtDedProcTo.AssociateLabel = Nothing
        Me.qtxtDedProcTo.AssociateLabelAutoSize = False
        Me.qtxtDedProcTo.AssociateLabelHighlightOnFocus = False
        Me.qtxtDedProcTo.AssociateLabelPadding = 0
        Me.qtxtDedProcTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LEFT
        Me.qtxtDedProcTo.AssociateLabelText = Nothing
        Me.qtxtDedProcTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDedProcTo.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDedProcTo.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDedProcTo.ChangeBackColorOnFocus = True
        Me.qtxtDedProcTo.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtDedProcTo.Editable = True
        Me.qtxtDedProcTo.EnforceLowerCase = False
        Me.qtxtDedProcTo.EnforceNormalCase = False
        Me.qtxtDedProcTo.EnforceUpperCase = False
        Me.qtxtDedProcTo.HasAssociateLabel = False
        Me.qtxtDedProcTo.Location = New System.Drawing.Point(250, 460)
        Me.qtxtDedProcTo.MaxLength = 2
        Me.qtxtDedProcTo.MoneyPrecision = 2
        Me.qtxtDedProcTo.Name = "qtxtDedProcTo"
        Me.qtxtDedProcTo.Size = New System.Drawing.Size(30, 20)
        Me.qtxtDedProcTo.TabIndex = 199
        '
        'qtxtDedProcFrom
        '
        Me.qtxtDedProcFrom.AllowNegativeNumbers = False
        Me.qtxtDedProcFrom.AssociateLabel = Nothing
        Me.qtxtDedProcFrom.AssociateLabelAutoSize = False
        Me.qtxtDedProcFrom.AssociateLabelHighlightOnFocus = False
        Me.qtxtDedProcFrom.AssociateLabelPadding = 0
        Me.qtxtDedProcFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LEFT
        Me.qtxtDedProcFrom.AssociateLabelText = Nothing
        Me.qtxtDedProcFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDedProcFrom.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDedProcFrom.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDedProcFrom.ChangeBackColorOnFocus = True
        Me.qtxtDedProcFrom.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtDedProcFrom.Editable = True
        Me.qtxtDedProcFrom.EnforceLowerCase = False
        Me.qtxtDedProcFrom.EnforceNormalCase = False
        Me.qtxtDedProcFrom.EnforceUpperCase = False
        Me.qtxtDedProcFrom.HasAssociateLabel = False
        Me.qtxtDedProcFrom.Location = New System.Drawing.Point(196, 460)
        Me.qtxtDedProcFrom.MaxLength = 2
        Me.qtxtDedProcFrom.MoneyPrecision = 2
        Me.qtxtDedProcFrom.Name = "qtxtDedProcFrom"
        Me.qtxtDedProcFrom.Size = New System.Drawing.Size(30, 20)
        Me.qtxtDedProcFrom.TabIndex = 198
        '
        'qtxtBxRpTitle
        '
        Me.qtxtBxRpTitle.AllowNegativeNumbers = False
        Me.qtxtBxRpTitle.AssociateLabel = Nothing
        Me.qtxtBxRpTitle.AssociateLabelAutoSize = False
        Me.qtxtBxRpTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxRpTitle.AssociateLabelPadding = 0
        Me.qtxtBxRpTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LEFT
        Me.qtxtBxRpTitle.AssociateLabelText = Nothing
        Me.qtxtBxRpTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxRpTitle.ChangeBackColorOnFocus = True
        Me.qtxtBxRpTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtBxRpTitle.Editable = True
        Me.qtxtBxRpTitle.EnforceLowerCase = False
        Me.qtxtBxRpTitle.EnforceNormalCase = False
        Me.qtxtBxRpTitle.EnforceUpperCase = False
        Me.qtxtBxRpTitle.HasAssociateLabel = False
        Me.qtxtBxRpTitle.Location = New System.Drawing.Point(196, 434)
        Me.qtxtBxRpTitle.MaxLength = 30
        Me.qtxtBxRpTitle.MoneyPrecision = 2
        Me.qtxtBxRpTitle.Name = "qtxtBxRpTitle"
        Me.qtxtBxRpTitle.Size = New System.Drawing.Size(460, 20)
        Me.qtxtBxRpTitle.TabIndex = 197
        '
        'TeltanorLabel23
        '
        Me.TeltanorLabel23.AutoSize = True
        Me.TeltanorLabel23.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel23.BorderWidth = 1.3!
        Me.TeltanorLabel23.Location = New System.Drawing.Point(127, 437)
        Me.TeltanorLabel23.Name = "TeltanorLabel23"
        Me.TeltanorLabel23.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.Size = New System.Drawing.Size(62, 13)
        Me.TeltanorLabel23.TabIndex = 236
        Me.TeltanorLabel23.Text = "Report Title"
        Me.TeltanorLabel23.WillDrawBorder = True
        '
        'TeltanorLabel35
        '
        Me.TeltanorLabel35.AutoSize = True
        Me.TeltanorLabel35.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel35.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel35.BorderWidth = 1.3!
        Me.TeltanorLabel35.Location = New System.Drawing.Point(503, 298)
        Me.TeltanorLabel35.Name = "TeltanorLabel35"
        Me.TeltanorLabel35.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel35.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel35.TabIndex = 235
        Me.TeltanorLabel35.Text = "/"
        Me.TeltanorLabel35.WillDrawBorder = True
        '
        'qtxtYear5
        '
        Me.qtxtYear5.AllowNegativeNumbers = False
        Me.qtxtYear5.AssociateLabel = Nothing
        Me.qtxtYear5.AssociateLabelAutoSize = False
        Me.qtxtYear5.AssociateLabelHighlightOnFocus = False
        Me.qtxtYear5.AssociateLabelPadding = 0
        Me.qtxtYear5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LEFT
        Me.qtxtYear5.AssociateLabelText = Nothing
        Me.qtxtYear5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYear5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYear5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtYear5.ChangeBackColorOnFocus = True
        Me.qtxtYear5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtYear5.Editable = True
        Me.qtxtYear5.EnforceLowerCase = False
        Me.qtxtYear5.EnforceNormalCase = False
        Me.qtxtYear5.EnforceUpperCase = False
        Me.qtxtYear5.HasAssociateLabel = False
        Me.qtxtYear5.Location = New System.Drawing.Point(521, 295)
        Me.qtxtYear5.MaxLength = 2
        Me.qtxtYear5.MoneyPrecision = 2
        Me.qtxtYear5.Name = "qtxtYear5"
        Me.qtxtYear5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtYear5.TabIndex = 184
        '
        'qtxtMo5
        '
        Me.qtxtMo5.AllowNegativeNumbers = False
        Me.qtxtMo5.AssociateLabel = Nothing
        Me.qtxtMo5.AssociateLabelAutoSize = False
        Me.qtxtMo5.AssociateLabelHighlightOnFocus = False
        Me.qtxtMo5.AssociateLabelPadding = 0
        Me.qtxtMo5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LEFT
        Me.qtxtMo5.AssociateLabelText = Nothing
        Me.qtxtMo5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtMo5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtMo5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtMo5.ChangeBackColorOnFocus = True
        Me.qtxtMo5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtMo5.Editable = True
        Me.qtxtMo5.EnforceLowerCase = False
        Me.qtxtMo5.EnforceNormalCase = False
        Me.qtxtMo5.EnforceUpperCase = False
        Me.qtxtMo5.HasAssociateLabel = False
        Me.qtxtMo5.Location = New System.Drawing.Point(467, 295)
        Me.qtxtMo5.MaxLength = 2
        Me.qtxtMo5.MoneyPrecision = 2
        Me.qtxtMo5.Name = "qtxtMo5"
        Me.qtxtMo5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtMo5.TabIndex = 183
        '
        'qtxtCycle5
        '
        Me.qtxtCycle5.AllowNegativeNumbers = False
        Me.qtxtCycle5.AssociateLabel = Nothing
        Me.qtxtCycle5.AssociateLabelAutoSize = False
        Me.qtxtCycle5.AssociateLabelHighlightOnFocus = False
        Me.qtxtCycle5.AssociateLabelPadding = 0
        Me.qtxtCycle5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LEFT
        Me.qtxtCycle5.AssociateLabelText = Nothing
        Me.qtxtCycle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCycle5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCycle5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCycle5.ChangeBackColorOnFocus = True
        Me.qtxtCycle5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtCycle5.Editable = True
        Me.qtxtCycle5.EnforceLowerCase = False
        Me.qtxtCycle5.EnforceNormalCase = False
        Me.qtxtCycle5.EnforceUpperCase = False
        Me.qtxtCycle5.HasAssociateLabel = False
        Me.qtxtCycle5.Location = New System.Drawing.Point(427, 295)
        Me.qtxtCycle5.MaxLength = 2
        Me.qtxtCycle5.MoneyPrecision = 2
        Me.qtxtCycle5.Name = "qtxtCycle5"
        Me.qtxtCycle5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtCycle5.TabIndex = 182
        '
        'TeltanorLabel34
        '
        Me.TeltanorLabel34.AutoSize = True
        Me.TeltanorLabel34.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel34.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel34.BorderWidth = 1.3!
        Me.TeltanorLabel34.Location = New System.Drawing.Point(503, 272)
        Me.TeltanorLabel34.Name = "TeltanorLabel34"
        Me.TeltanorLabel34.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel34.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel34.TabIndex = 234
        Me.TeltanorLabel34.Text = "/"
        Me.TeltanorLabel34.WillDrawBorder = True
        '
        'qtxtYear3
        '
        Me.qtxtYear3.AllowNegativeNumbers = False
        Me.qtxtYear3.AssociateLabel = Nothing
        Me.qtxtYear3.AssociateLabelAutoSize = False
        Me.qtxtYear3.AssociateLabelHighlightOnFocus = False
        Me.qtxtYear3.AssociateLabelPadding = 0
        Me.qtxtYear3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LEFT
        Me.qtxtYear3.AssociateLabelText = Nothing
        Me.qtxtYear3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYear3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYear3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtYear3.ChangeBackColorOnFocus = True
        Me.qtxtYear3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtYear3.Editable = True
        Me.qtxtYear3.EnforceLowerCase = False
        Me.qtxtYear3.EnforceNormalCase = False
        Me.qtxtYear3.EnforceUpperCase = False
        Me.qtxtYear3.HasAssociateLabel = False
        Me.qtxtYear3.Location = New System.Drawing.Point(521, 269)
        Me.qtxtYear3.MaxLength = 2
        Me.qtxtYear3.MoneyPrecision = 2
        Me.qtxtYear3.Name = "qtxtYear3"
        Me.qtxtYear3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtYear3.TabIndex = 178
        '
        'qtxtMo3
        '
        Me.qtxtMo3.AllowNegativeNumbers = False
        Me.qtxtMo3.AssociateLabel = Nothing
        Me.qtxtMo3.AssociateLabelAutoSize = False
        Me.qtxtMo3.AssociateLabelHighlightOnFocus = False
        Me.qtxtMo3.AssociateLabelPadding = 0
        Me.qtxtMo3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LEFT
        Me.qtxtMo3.AssociateLabelText = Nothing
        Me.qtxtMo3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtMo3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtMo3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtMo3.ChangeBackColorOnFocus = True
        Me.qtxtMo3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtMo3.Editable = True
        Me.qtxtMo3.EnforceLowerCase = False
        Me.qtxtMo3.EnforceNormalCase = False
        Me.qtxtMo3.EnforceUpperCase = False
        Me.qtxtMo3.HasAssociateLabel = False
        Me.qtxtMo3.Location = New System.Drawing.Point(467, 269)
        Me.qtxtMo3.MaxLength = 2
        Me.qtxtMo3.MoneyPrecision = 2
        Me.qtxtMo3.Name = "qtxtMo3"
        Me.qtxtMo3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtMo3.TabIndex = 177
        '
        'qtxtCycle3
        '
        Me.qtxtCycle3.AllowNegativeNumbers = False
        Me.qtxtCycle3.AssociateLabel = Nothing
        Me.qtxtCycle3.AssociateLabelAutoSize = False
        Me.qtxtCycle3.AssociateLabelHighlightOnFocus = False
        Me.qtxtCycle3.AssociateLabelPadding = 0
        Me.qtxtCycle3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LEFT
        Me.qtxtCycle3.AssociateLabelText = Nothing
        Me.qtxtCycle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCycle3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCycle3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCycle3.ChangeBackColorOnFocus = True
        Me.qtxtCycle3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtCycle3.Editable = True
        Me.qtxtCycle3.EnforceLowerCase = False
        Me.qtxtCycle3.EnforceNormalCase = False
        Me.qtxtCycle3.EnforceUpperCase = False
        Me.qtxtCycle3.HasAssociateLabel = False
        Me.qtxtCycle3.Location = New System.Drawing.Point(427, 269)
        Me.qtxtCycle3.MaxLength = 2
        Me.qtxtCycle3.MoneyPrecision = 2
        Me.qtxtCycle3.Name = "qtxtCycle3"
        Me.qtxtCycle3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtCycle3.TabIndex = 176
        '
        'TeltanorLabel33
        '
        Me.TeltanorLabel33.AutoSize = True
        Me.TeltanorLabel33.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel33.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel33.BorderWidth = 1.3!
        Me.TeltanorLabel33.Location = New System.Drawing.Point(503, 324)
        Me.TeltanorLabel33.Name = "TeltanorLabel33"
        Me.TeltanorLabel33.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel33.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel33.TabIndex = 233
        Me.TeltanorLabel33.Text = "/"
        Me.TeltanorLabel33.WillDrawBorder = True
        '
        'qtxtYear7
        '
        Me.qtxtYear7.AllowNegativeNumbers = False
        Me.qtxtYear7.AssociateLabel = Nothing
        Me.qtxtYear7.AssociateLabelAutoSize = False
        Me.qtxtYear7.AssociateLabelHighlightOnFocus = False
        Me.qtxtYear7.AssociateLabelPadding = 0
        Me.qtxtYear7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LEFT
        Me.qtxtYear7.AssociateLabelText = Nothing
        Me.qtxtYear7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYear7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYear7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtYear7.ChangeBackColorOnFocus = True
        Me.qtxtYear7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtYear7.Editable = True
        Me.qtxtYear7.EnforceLowerCase = False
        Me.qtxtYear7.EnforceNormalCase = False
        Me.qtxtYear7.EnforceUpperCase = False
        Me.qtxtYear7.HasAssociateLabel = False
        Me.qtxtYear7.Location = New System.Drawing.Point(521, 321)
        Me.qtxtYear7.MaxLength = 2
        Me.qtxtYear7.MoneyPrecision = 2
        Me.qtxtYear7.Name = "qtxtYear7"
        Me.qtxtYear7.Size = New System.Drawing.Size(30, 20)
        Me.qtxtYear7.TabIndex = 190
        '
        'qtxtMo7
        '
        Me.qtxtMo7.AllowNegativeNumbers = False
        Me.qtxtMo7.AssociateLabel = Nothing
        Me.qtxtMo7.AssociateLabelAutoSize = False
        Me.qtxtMo7.AssociateLabelHighlightOnFocus = False
        Me.qtxtMo7.AssociateLabelPadding = 0
        Me.qtxtMo7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LEFT
        Me.qtxtMo7.AssociateLabelText = Nothing
        Me.qtxtMo7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtMo7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtMo7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtMo7.ChangeBackColorOnFocus = True
        Me.qtxtMo7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtMo7.Editable = True
        Me.qtxtMo7.EnforceLowerCase = False
        Me.qtxtMo7.EnforceNormalCase = False
        Me.qtxtMo7.EnforceUpperCase = False
        Me.qtxtMo7.HasAssociateLabel = False
        Me.qtxtMo7.Location = New System.Drawing.Point(467, 321)
        Me.qtxtMo7.MaxLength = 2
        Me.qtxtMo7.MoneyPrecision = 2
        Me.qtxtMo7.Name = "qtxtMo7"
        Me.qtxtMo7.Size = New System.Drawing.Size(30, 20)
        Me.qtxtMo7.TabIndex = 189
        '
        'qtxtCycle7
        '
        Me.qtxtCycle7.AllowNegativeNumbers = False
        Me.qtxtCycle7.AssociateLabel = Nothing
        Me.qtxtCycle7.AssociateLabelAutoSize = False
        Me.qtxtCycle7.AssociateLabelHighlightOnFocus = False
        Me.qtxtCycle7.AssociateLabelPadding = 0
        Me.qtxtCycle7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LEFT
        Me.qtxtCycle7.AssociateLabelText = Nothing
        Me.qtxtCycle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCycle7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCycle7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCycle7.ChangeBackColorOnFocus = True
        Me.qtxtCycle7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtCycle7.Editable = True
        Me.qtxtCycle7.EnforceLowerCase = False
        Me.qtxtCycle7.EnforceNormalCase = False
        Me.qtxtCycle7.EnforceUpperCase = False
        Me.qtxtCycle7.HasAssociateLabel = False
        Me.qtxtCycle7.Location = New System.Drawing.Point(427, 321)
        Me.qtxtCycle7.MaxLength = 2
        Me.qtxtCycle7.MoneyPrecision = 2
        Me.qtxtCycle7.Name = "qtxtCycle7"
        Me.qtxtCycle7.Size = New System.Drawing.Size(30, 20)
        Me.qtxtCycle7.TabIndex = 188
        '
        'TeltanorLabel32
        '
        Me.TeltanorLabel32.AutoSize = True
        Me.TeltanorLabel32.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel32.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel32.BorderWidth = 1.3!
        Me.TeltanorLabel32.Location = New System.Drawing.Point(503, 246)
        Me.TeltanorLabel32.Name = "TeltanorLabel32"
        Me.TeltanorLabel32.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel32.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel32.TabIndex = 232
        Me.TeltanorLabel32.Text = "/"
        Me.TeltanorLabel32.WillDrawBorder = True
        '
        'qtxtYear1
        '
        Me.qtxtYear1.AllowNegativeNumbers = False
        Me.qtxtYear1.AssociateLabel = Nothing
        Me.qtxtYear1.AssociateLabelAutoSize = False
        Me.qtxtYear1.AssociateLabelHighlightOnFocus = False
        Me.qtxtYear1.AssociateLabelPadding = 0
        Me.qtxtYear1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LEFT
        Me.qtxtYear1.AssociateLabelText = Nothing
        Me.qtxtYear1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYear1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYear1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtYear1.ChangeBackColorOnFocus = True
        Me.qtxtYear1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtYear1.Editable = True
        Me.qtxtYear1.EnforceLowerCase = False
        Me.qtxtYear1.EnforceNormalCase = False
        Me.qtxtYear1.EnforceUpperCase = False
        Me.qtxtYear1.HasAssociateLabel = False
        Me.qtxtYear1.Location = New System.Drawing.Point(521, 243)
        Me.qtxtYear1.MaxLength = 2
        Me.qtxtYear1.MoneyPrecision = 2
        Me.qtxtYear1.Name = "qtxtYear1"
        Me.qtxtYear1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtYear1.TabIndex = 172
        '
        'qtxtMo1
        '
        Me.qtxtMo1.AllowNegativeNumbers = False
        Me.qtxtMo1.AssociateLabel = Nothing
        Me.qtxtMo1.AssociateLabelAutoSize = False
        Me.qtxtMo1.AssociateLabelHighlightOnFocus = False
        Me.qtxtMo1.AssociateLabelPadding = 0
        Me.qtxtMo1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LEFT
        Me.qtxtMo1.AssociateLabelText = Nothing
        Me.qtxtMo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtMo1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtMo1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtMo1.ChangeBackColorOnFocus = True
        Me.qtxtMo1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtMo1.Editable = True
        Me.qtxtMo1.EnforceLowerCase = False
        Me.qtxtMo1.EnforceNormalCase = False
        Me.qtxtMo1.EnforceUpperCase = False
        Me.qtxtMo1.HasAssociateLabel = False
        Me.qtxtMo1.Location = New System.Drawing.Point(467, 243)
        Me.qtxtMo1.MaxLength = 2
        Me.qtxtMo1.MoneyPrecision = 2
        Me.qtxtMo1.Name = "qtxtMo1"
        Me.qtxtMo1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtMo1.TabIndex = 171
        '
        'qtxtCycle1
        '
        Me.qtxtCycle1.AllowNegativeNumbers = False
        Me.qtxtCycle1.AssociateLabel = Nothing
        Me.qtxtCycle1.AssociateLabelAutoSize = False
        Me.qtxtCycle1.AssociateLabelHighlightOnFocus = False
        Me.qtxtCycle1.AssociateLabelPadding = 0
        Me.qtxtCycle1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LEFT
        Me.qtxtCycle1.AssociateLabelText = Nothing
        Me.qtxtCycle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCycle1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCycle1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCycle1.ChangeBackColorOnFocus = True
        Me.qtxtCycle1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtCycle1.Editable = True
        Me.qtxtCycle1.EnforceLowerCase = False
        Me.qtxtCycle1.EnforceNormalCase = False
        Me.qtxtCycle1.EnforceUpperCase = False
        Me.qtxtCycle1.HasAssociateLabel = False
        Me.qtxtCycle1.Location = New System.Drawing.Point(427, 243)
        Me.qtxtCycle1.MaxLength = 2
        Me.qtxtCycle1.MoneyPrecision = 2
        Me.qtxtCycle1.Name = "qtxtCycle1"
        Me.qtxtCycle1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtCycle1.TabIndex = 170
        '
        'TeltanorLabel31
        '
        Me.TeltanorLabel31.AutoSize = True
        Me.TeltanorLabel31.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel31.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel31.BorderWidth = 1.3!
        Me.TeltanorLabel31.Location = New System.Drawing.Point(503, 220)
        Me.TeltanorLabel31.Name = "TeltanorLabel31"
        Me.TeltanorLabel31.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel31.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel31.TabIndex = 231
        Me.TeltanorLabel31.Text = "/"
        Me.TeltanorLabel31.WillDrawBorder = True
        '
        'qtxtYearB
        '
        Me.qtxtYearB.AllowNegativeNumbers = False
        Me.qtxtYearB.AssociateLabel = Nothing
        Me.qtxtYearB.AssociateLabelAutoSize = False
        Me.qtxtYearB.AssociateLabelHighlightOnFocus = False
        Me.qtxtYearB.AssociateLabelPadding = 0
        Me.qtxtYearB.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LEFT
        Me.qtxtYearB.AssociateLabelText = Nothing
        Me.qtxtYearB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYearB.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYearB.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtYearB.ChangeBackColorOnFocus = True
        Me.qtxtYearB.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtYearB.Editable = True
        Me.qtxtYearB.EnforceLowerCase = False
        Me.qtxtYearB.EnforceNormalCase = False
        Me.qtxtYearB.EnforceUpperCase = False
        Me.qtxtYearB.HasAssociateLabel = False
        Me.qtxtYearB.Location = New System.Drawing.Point(521, 217)
        Me.qtxtYearB.MaxLength = 2
        Me.qtxtYearB.MoneyPrecision = 2
        Me.qtxtYearB.Name = "qtxtYearB"
        Me.qtxtYearB.Size = New System.Drawing.Size(30, 20)
        Me.qtxtYearB.TabIndex = 166
        '
        'qtxtMoB
        '
        Me.qtxtMoB.AllowNegativeNumbers = False
        Me.qtxtMoB.AssociateLabel = Nothing
        Me.qtxtMoB.AssociateLabelAutoSize = False
        Me.qtxtMoB.AssociateLabelHighlightOnFocus = False
        Me.qtxtMoB.AssociateLabelPadding = 0
        Me.qtxtMoB.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LEFT
        Me.qtxtMoB.AssociateLabelText = Nothing
        Me.qtxtMoB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtMoB.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtMoB.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtMoB.ChangeBackColorOnFocus = True
        Me.qtxtMoB.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtMoB.Editable = True
        Me.qtxtMoB.EnforceLowerCase = False
        Me.qtxtMoB.EnforceNormalCase = False
        Me.qtxtMoB.EnforceUpperCase = False
        Me.qtxtMoB.HasAssociateLabel = False
        Me.qtxtMoB.Location = New System.Drawing.Point(467, 217)
        Me.qtxtMoB.MaxLength = 2
        Me.qtxtMoB.MoneyPrecision = 2
        Me.qtxtMoB.Name = "qtxtMoB"
        Me.qtxtMoB.Size = New System.Drawing.Size(30, 20)
        Me.qtxtMoB.TabIndex = 165
        '
        'qtxtCycleB
        '
        Me.qtxtCycleB.AllowNegativeNumbers = False
        Me.qtxtCycleB.AssociateLabel = Nothing
        Me.qtxtCycleB.AssociateLabelAutoSize = False
        Me.qtxtCycleB.AssociateLabelHighlightOnFocus = False
        Me.qtxtCycleB.AssociateLabelPadding = 0
        Me.qtxtCycleB.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LEFT
        Me.qtxtCycleB.AssociateLabelText = Nothing
        Me.qtxtCycleB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCycleB.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCycleB.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCycleB.ChangeBackColorOnFocus = True
        Me.qtxtCycleB.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtCycleB.Editable = True
        Me.qtxtCycleB.EnforceLowerCase = False
        Me.qtxtCycleB.EnforceNormalCase = False
        Me.qtxtCycleB.EnforceUpperCase = False
        Me.qtxtCycleB.HasAssociateLabel = False
        Me.qtxtCycleB.Location = New System.Drawing.Point(427, 217)
        Me.qtxtCycleB.MaxLength = 2
        Me.qtxtCycleB.MoneyPrecision = 2
        Me.qtxtCycleB.Name = "qtxtCycleB"
        Me.qtxtCycleB.Size = New System.Drawing.Size(30, 20)
        Me.qtxtCycleB.TabIndex = 164
        '
        'TeltanorLabel30
        '
        Me.TeltanorLabel30.AutoSize = True
        Me.TeltanorLabel30.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel30.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel30.BorderWidth = 1.3!
        Me.TeltanorLabel30.Location = New System.Drawing.Point(273, 246)
        Me.TeltanorLabel30.Name = "TeltanorLabel30"
        Me.TeltanorLabel30.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel30.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel30.TabIndex = 230
        Me.TeltanorLabel30.Text = "/"
        Me.TeltanorLabel30.WillDrawBorder = True
        '
        'qtxtYear0
        '
        Me.qtxtYear0.AllowNegativeNumbers = False
        Me.qtxtYear0.AssociateLabel = Nothing
        Me.qtxtYear0.AssociateLabelAutoSize = False
        Me.qtxtYear0.AssociateLabelHighlightOnFocus = False
        Me.qtxtYear0.AssociateLabelPadding = 0
        Me.qtxtYear0.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LEFT
        Me.qtxtYear0.AssociateLabelText = Nothing
        Me.qtxtYear0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYear0.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYear0.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtYear0.ChangeBackColorOnFocus = True
        Me.qtxtYear0.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtYear0.Editable = True
        Me.qtxtYear0.EnforceLowerCase = False
        Me.qtxtYear0.EnforceNormalCase = False
        Me.qtxtYear0.EnforceUpperCase = False
        Me.qtxtYear0.HasAssociateLabel = False
        Me.qtxtYear0.Location = New System.Drawing.Point(291, 243)
        Me.qtxtYear0.MaxLength = 2
        Me.qtxtYear0.MoneyPrecision = 2
        Me.qtxtYear0.Name = "qtxtYear0"
        Me.qtxtYear0.Size = New System.Drawing.Size(30, 20)
        Me.qtxtYear0.TabIndex = 169
        '
        'qtxtMo0
        '
        Me.qtxtMo0.AllowNegativeNumbers = False
        Me.qtxtMo0.AssociateLabel = Nothing
        Me.qtxtMo0.AssociateLabelAutoSize = False
        Me.qtxtMo0.AssociateLabelHighlightOnFocus = False
        Me.qtxtMo0.AssociateLabelPadding = 0
        Me.qtxtMo0.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LEFT
        Me.qtxtMo0.AssociateLabelText = Nothing
        Me.qtxtMo0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtMo0.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtMo0.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtMo0.ChangeBackColorOnFocus = True
        Me.qtxtMo0.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtMo0.Editable = True
        Me.qtxtMo0.EnforceLowerCase = False
        Me.qtxtMo0.EnforceNormalCase = False
        Me.qtxtMo0.EnforceUpperCase = False
        Me.qtxtMo0.HasAssociateLabel = False
        Me.qtxtMo0.Location = New System.Drawing.Point(237, 243)
        Me.qtxtMo0.MaxLength = 2
        Me.qtxtMo0.MoneyPrecision = 2
        Me.qtxtMo0.Name = "qtxtMo0"
        Me.qtxtMo0.Size = New System.Drawing.Size(30, 20)
        Me.qtxtMo0.TabIndex = 168
        '
        'qtxtCycle0
        '
        Me.qtxtCycle0.AllowNegativeNumbers = False
        Me.qtxtCycle0.AssociateLabel = Nothing
        Me.qtxtCycle0.AssociateLabelAutoSize = False
        Me.qtxtCycle0.AssociateLabelHighlightOnFocus = False
        Me.qtxtCycle0.AssociateLabelPadding = 0
        Me.qtxtCycle0.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LEFT
        Me.qtxtCycle0.AssociateLabelText = Nothing
        Me.qtxtCycle0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCycle0.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCycle0.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCycle0.ChangeBackColorOnFocus = True
        Me.qtxtCycle0.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtCycle0.Editable = True
        Me.qtxtCycle0.EnforceLowerCase = False
        Me.qtxtCycle0.EnforceNormalCase = False
        Me.qtxtCycle0.EnforceUpperCase = False
        Me.qtxtCycle0.HasAssociateLabel = False
        Me.qtxtCycle0.Location = New System.Drawing.Point(197, 243)
        Me.qtxtCycle0.MaxLength = 2
        Me.qtxtCycle0.MoneyPrecision = 2
        Me.qtxtCycle0.Name = "qtxtCycle0"
        Me.qtxtCycle0.Size = New System.Drawing.Size(30, 20)
        Me.qtxtCycle0.TabIndex = 167
        '
        'TeltanorLabel29
        '
        Me.TeltanorLabel29.AutoSize = True
        Me.TeltanorLabel29.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel29.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel29.BorderWidth = 1.3!
        Me.TeltanorLabel29.Location = New System.Drawing.Point(272, 272)
        Me.TeltanorLabel29.Name = "TeltanorLabel29"
        Me.TeltanorLabel29.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel29.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel29.TabIndex = 229
        Me.TeltanorLabel29.Text = "/"
        Me.TeltanorLabel29.WillDrawBorder = True
        '
        'qtxtYear2
        '
        Me.qtxtYear2.AllowNegativeNumbers = False
        Me.qtxtYear2.AssociateLabel = Nothing
        Me.qtxtYear2.AssociateLabelAutoSize = False
        Me.qtxtYear2.AssociateLabelHighlightOnFocus = False
        Me.qtxtYear2.AssociateLabelPadding = 0
        Me.qtxtYear2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LEFT
        Me.qtxtYear2.AssociateLabelText = Nothing
        Me.qtxtYear2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYear2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYear2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtYear2.ChangeBackColorOnFocus = True
        Me.qtxtYear2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtYear2.Editable = True
        Me.qtxtYear2.EnforceLowerCase = False
        Me.qtxtYear2.EnforceNormalCase = False
        Me.qtxtYear2.EnforceUpperCase = False
        Me.qtxtYear2.HasAssociateLabel = False
        Me.qtxtYear2.Location = New System.Drawing.Point(290, 269)
        Me.qtxtYear2.MaxLength = 2
        Me.qtxtYear2.MoneyPrecision = 2
        Me.qtxtYear2.Name = "qtxtYear2"
        Me.qtxtYear2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtYear2.TabIndex = 175
        '
        'qtxtMo2
        '
        Me.qtxtMo2.AllowNegativeNumbers = False
        Me.qtxtMo2.AssociateLabel = Nothing
        Me.qtxtMo2.AssociateLabelAutoSize = False
        Me.qtxtMo2.AssociateLabelHighlightOnFocus = False
        Me.qtxtMo2.AssociateLabelPadding = 0
        Me.qtxtMo2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LEFT
        Me.qtxtMo2.AssociateLabelText = Nothing
        Me.qtxtMo2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtMo2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtMo2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtMo2.ChangeBackColorOnFocus = True
        Me.qtxtMo2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtMo2.Editable = True
        Me.qtxtMo2.EnforceLowerCase = False
        Me.qtxtMo2.EnforceNormalCase = False
        Me.qtxtMo2.EnforceUpperCase = False
        Me.qtxtMo2.HasAssociateLabel = False
        Me.qtxtMo2.Location = New System.Drawing.Point(236, 269)
        Me.qtxtMo2.MaxLength = 2
        Me.qtxtMo2.MoneyPrecision = 2
        Me.qtxtMo2.Name = "qtxtMo2"
        Me.qtxtMo2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtMo2.TabIndex = 174
        '
        'qtxtCycle2
        '
        Me.qtxtCycle2.AllowNegativeNumbers = False
        Me.qtxtCycle2.AssociateLabel = Nothing
        Me.qtxtCycle2.AssociateLabelAutoSize = False
        Me.qtxtCycle2.AssociateLabelHighlightOnFocus = False
        Me.qtxtCycle2.AssociateLabelPadding = 0
        Me.qtxtCycle2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LEFT
        Me.qtxtCycle2.AssociateLabelText = Nothing
        Me.qtxtCycle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCycle2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCycle2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCycle2.ChangeBackColorOnFocus = True
        Me.qtxtCycle2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtCycle2.Editable = True
        Me.qtxtCycle2.EnforceLowerCase = False
        Me.qtxtCycle2.EnforceNormalCase = False
        Me.qtxtCycle2.EnforceUpperCase = False
        Me.qtxtCycle2.HasAssociateLabel = False
        Me.qtxtCycle2.Location = New System.Drawing.Point(196, 269)
        Me.qtxtCycle2.MaxLength = 2
        Me.qtxtCycle2.MoneyPrecision = 2
        Me.qtxtCycle2.Name = "qtxtCycle2"
        Me.qtxtCycle2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtCycle2.TabIndex = 173
        '
        'TeltanorLabel28
        '
        Me.TeltanorLabel28.AutoSize = True
        Me.TeltanorLabel28.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel28.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel28.BorderWidth = 1.3!
        Me.TeltanorLabel28.Location = New System.Drawing.Point(272, 298)
        Me.TeltanorLabel28.Name = "TeltanorLabel28"
        Me.TeltanorLabel28.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel28.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel28.TabIndex = 228
        Me.TeltanorLabel28.Text = "/"
        Me.TeltanorLabel28.WillDrawBorder = True
        '
        'qtxtYear4
        '
        Me.qtxtYear4.AllowNegativeNumbers = False
        Me.qtxtYear4.AssociateLabel = Nothing
        Me.qtxtYear4.AssociateLabelAutoSize = False
        Me.qtxtYear4.AssociateLabelHighlightOnFocus = False
        Me.qtxtYear4.AssociateLabelPadding = 0
        Me.qtxtYear4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LEFT
        Me.qtxtYear4.AssociateLabelText = Nothing
        Me.qtxtYear4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYear4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYear4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtYear4.ChangeBackColorOnFocus = True
        Me.qtxtYear4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtYear4.Editable = True
        Me.qtxtYear4.EnforceLowerCase = False
        Me.qtxtYear4.EnforceNormalCase = False
        Me.qtxtYear4.EnforceUpperCase = False
        Me.qtxtYear4.HasAssociateLabel = False
        Me.qtxtYear4.Location = New System.Drawing.Point(290, 295)
        Me.qtxtYear4.MaxLength = 2
        Me.qtxtYear4.MoneyPrecision = 2
        Me.qtxtYear4.Name = "qtxtYear4"
        Me.qtxtYear4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtYear4.TabIndex = 181
        '
        'qtxtMo4
        '
        Me.qtxtMo4.AllowNegativeNumbers = False
        Me.qtxtMo4.AssociateLabel = Nothing
        Me.qtxtMo4.AssociateLabelAutoSize = False
        Me.qtxtMo4.AssociateLabelHighlightOnFocus = False
        Me.qtxtMo4.AssociateLabelPadding = 0
        Me.qtxtMo4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LEFT
        Me.qtxtMo4.AssociateLabelText = Nothing
        Me.qtxtMo4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtMo4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtMo4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtMo4.ChangeBackColorOnFocus = True
        Me.qtxtMo4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtMo4.Editable = True
        Me.qtxtMo4.EnforceLowerCase = False
        Me.qtxtMo4.EnforceNormalCase = False
        Me.qtxtMo4.EnforceUpperCase = False
        Me.qtxtMo4.HasAssociateLabel = False
        Me.qtxtMo4.Location = New System.Drawing.Point(236, 295)
        Me.qtxtMo4.MaxLength = 2
        Me.qtxtMo4.MoneyPrecision = 2
        Me.qtxtMo4.Name = "qtxtMo4"
        Me.qtxtMo4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtMo4.TabIndex = 180
        '
        'qtxtCycle4
        '
        Me.qtxtCycle4.AllowNegativeNumbers = False
        Me.qtxtCycle4.AssociateLabel = Nothing
        Me.qtxtCycle4.AssociateLabelAutoSize = False
        Me.qtxtCycle4.AssociateLabelHighlightOnFocus = False
        Me.qtxtCycle4.AssociateLabelPadding = 0
        Me.qtxtCycle4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LEFT
        Me.qtxtCycle4.AssociateLabelText = Nothing
        Me.qtxtCycle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCycle4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCycle4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCycle4.ChangeBackColorOnFocus = True
        Me.qtxtCycle4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtCycle4.Editable = True
        Me.qtxtCycle4.EnforceLowerCase = False
        Me.qtxtCycle4.EnforceNormalCase = False
        Me.qtxtCycle4.EnforceUpperCase = False
        Me.qtxtCycle4.HasAssociateLabel = False
        Me.qtxtCycle4.Location = New System.Drawing.Point(196, 295)
        Me.qtxtCycle4.MaxLength = 2
        Me.qtxtCycle4.MoneyPrecision = 2
        Me.qtxtCycle4.Name = "qtxtCycle4"
        Me.qtxtCycle4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtCycle4.TabIndex = 179
        '
        'TeltanorLabel27
        '
        Me.TeltanorLabel27.AutoSize = True
        Me.TeltanorLabel27.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel27.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel27.BorderWidth = 1.3!
        Me.TeltanorLabel27.Location = New System.Drawing.Point(273, 324)
        Me.TeltanorLabel27.Name = "TeltanorLabel27"
        Me.TeltanorLabel27.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel27.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel27.TabIndex = 227
        Me.TeltanorLabel27.Text = "/"
        Me.TeltanorLabel27.WillDrawBorder = True
        '
        'qtxtYear6
        '
        Me.qtxtYear6.AllowNegativeNumbers = False
        Me.qtxtYear6.AssociateLabel = Nothing
        Me.qtxtYear6.AssociateLabelAutoSize = False
        Me.qtxtYear6.AssociateLabelHighlightOnFocus = False
        Me.qtxtYear6.AssociateLabelPadding = 0
        Me.qtxtYear6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LEFT
        Me.qtxtYear6.AssociateLabelText = Nothing
        Me.qtxtYear6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYear6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYear6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtYear6.ChangeBackColorOnFocus = True
        Me.qtxtYear6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtYear6.Editable = True
        Me.qtxtYear6.EnforceLowerCase = False
        Me.qtxtYear6.EnforceNormalCase = False
        Me.qtxtYear6.EnforceUpperCase = False
        Me.qtxtYear6.HasAssociateLabel = False
        Me.qtxtYear6.Location = New System.Drawing.Point(291, 321)
        Me.qtxtYear6.MaxLength = 2
        Me.qtxtYear6.MoneyPrecision = 2
        Me.qtxtYear6.Name = "qtxtYear6"
        Me.qtxtYear6.Size = New System.Drawing.Size(30, 20)
        Me.qtxtYear6.TabIndex = 187
        '
        'qtxtMo6
        '
        Me.qtxtMo6.AllowNegativeNumbers = False
        Me.qtxtMo6.AssociateLabel = Nothing
        Me.qtxtMo6.AssociateLabelAutoSize = False
        Me.qtxtMo6.AssociateLabelHighlightOnFocus = False
        Me.qtxtMo6.AssociateLabelPadding = 0
        Me.qtxtMo6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LEFT
        Me.qtxtMo6.AssociateLabelText = Nothing
        Me.qtxtMo6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtMo6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtMo6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtMo6.ChangeBackColorOnFocus = True
        Me.qtxtMo6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtMo6.Editable = True
        Me.qtxtMo6.EnforceLowerCase = False
        Me.qtxtMo6.EnforceNormalCase = False
        Me.qtxtMo6.EnforceUpperCase = False
        Me.qtxtMo6.HasAssociateLabel = False
        Me.qtxtMo6.Location = New System.Drawing.Point(237, 321)
        Me.qtxtMo6.MaxLength = 2
        Me.qtxtMo6.MoneyPrecision = 2
        Me.qtxtMo6.Name = "qtxtMo6"
        Me.qtxtMo6.Size = New System.Drawing.Size(30, 20)
        Me.qtxtMo6.TabIndex = 186
        '
        'qtxtCycle6
        '
        Me.qtxtCycle6.AllowNegativeNumbers = False
        Me.qtxtCycle6.AssociateLabel = Nothing
        Me.qtxtCycle6.AssociateLabelAutoSize = False
        Me.qtxtCycle6.AssociateLabelHighlightOnFocus = False
        Me.qtxtCycle6.AssociateLabelPadding = 0
        Me.qtxtCycle6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LEFT
        Me.qtxtCycle6.AssociateLabelText = Nothing
        Me.qtxtCycle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCycle6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCycle6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCycle6.ChangeBackColorOnFocus = True
        Me.qtxtCycle6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtCycle6.Editable = True
        Me.qtxtCycle6.EnforceLowerCase = False
        Me.qtxtCycle6.EnforceNormalCase = False
        Me.qtxtCycle6.EnforceUpperCase = False
        Me.qtxtCycle6.HasAssociateLabel = False
        Me.qtxtCycle6.Location = New System.Drawing.Point(197, 321)
        Me.qtxtCycle6.MaxLength = 2
        Me.qtxtCycle6.MoneyPrecision = 2
        Me.qtxtCycle6.Name = "qtxtCycle6"
        Me.qtxtCycle6.Size = New System.Drawing.Size(30, 20)
        Me.qtxtCycle6.TabIndex = 185
        '
        'TeltanorLabel25
        '
        Me.TeltanorLabel25.AutoSize = True
        Me.TeltanorLabel25.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel25.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel25.BorderWidth = 1.3!
        Me.TeltanorLabel25.Location = New System.Drawing.Point(273, 350)
        Me.TeltanorLabel25.Name = "TeltanorLabel25"
        Me.TeltanorLabel25.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel25.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel25.TabIndex = 226
        Me.TeltanorLabel25.Text = "/"
        Me.TeltanorLabel25.WillDrawBorder = True
        '
        'qtxtYear8
        '
        Me.qtxtYear8.AllowNegativeNumbers = False
        Me.qtxtYear8.AssociateLabel = Nothing
        Me.qtxtYear8.AssociateLabelAutoSize = False
        Me.qtxtYear8.AssociateLabelHighlightOnFocus = False
        Me.qtxtYear8.AssociateLabelPadding = 0
        Me.qtxtYear8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LEFT
        Me.qtxtYear8.AssociateLabelText = Nothing
        Me.qtxtYear8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYear8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYear8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtYear8.ChangeBackColorOnFocus = True
        Me.qtxtYear8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtYear8.Editable = True
        Me.qtxtYear8.EnforceLowerCase = False
        Me.qtxtYear8.EnforceNormalCase = False
        Me.qtxtYear8.EnforceUpperCase = False
        Me.qtxtYear8.HasAssociateLabel = False
        Me.qtxtYear8.Location = New System.Drawing.Point(291, 347)
        Me.qtxtYear8.MaxLength = 2
        Me.qtxtYear8.MoneyPrecision = 2
        Me.qtxtYear8.Name = "qtxtYear8"
        Me.qtxtYear8.Size = New System.Drawing.Size(30, 20)
        Me.qtxtYear8.TabIndex = 193
        '
        'qtxtMo8
        '
        Me.qtxtMo8.AllowNegativeNumbers = False
        Me.qtxtMo8.AssociateLabel = Nothing
        Me.qtxtMo8.AssociateLabelAutoSize = False
        Me.qtxtMo8.AssociateLabelHighlightOnFocus = False
        Me.qtxtMo8.AssociateLabelPadding = 0
        Me.qtxtMo8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LEFT
        Me.qtxtMo8.AssociateLabelText = Nothing
        Me.qtxtMo8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtMo8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtMo8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtMo8.ChangeBackColorOnFocus = True
        Me.qtxtMo8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtMo8.Editable = True
        Me.qtxtMo8.EnforceLowerCase = False
        Me.qtxtMo8.EnforceNormalCase = False
        Me.qtxtMo8.EnforceUpperCase = False
        Me.qtxtMo8.HasAssociateLabel = False
        Me.qtxtMo8.Location = New System.Drawing.Point(237, 347)
        Me.qtxtMo8.MaxLength = 2
        Me.qtxtMo8.MoneyPrecision = 2
        Me.qtxtMo8.Name = "qtxtMo8"
        Me.qtxtMo8.Size = New System.Drawing.Size(30, 20)
        Me.qtxtMo8.TabIndex = 192
        '
        'qtxtCycle8
        '
        Me.qtxtCycle8.AllowNegativeNumbers = False
        Me.qtxtCycle8.AssociateLabel = Nothing
        Me.qtxtCycle8.AssociateLabelAutoSize = False
        Me.qtxtCycle8.AssociateLabelHighlightOnFocus = False
        Me.qtxtCycle8.AssociateLabelPadding = 0
        Me.qtxtCycle8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LEFT
        Me.qtxtCycle8.AssociateLabelText = Nothing
        Me.qtxtCycle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCycle8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCycle8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCycle8.ChangeBackColorOnFocus = True
        Me.qtxtCycle8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtCycle8.Editable = True
        Me.qtxtCycle8.EnforceLowerCase = False
        Me.qtxtCycle8.EnforceNormalCase = False
        Me.qtxtCycle8.EnforceUpperCase = False
        Me.qtxtCycle8.HasAssociateLabel = False
        Me.qtxtCycle8.Location = New System.Drawing.Point(197, 347)
        Me.qtxtCycle8.MaxLength = 2
        Me.qtxtCycle8.MoneyPrecision = 2
        Me.qtxtCycle8.Name = "qtxtCycle8"
        Me.qtxtCycle8.Size = New System.Drawing.Size(30, 20)
        Me.qtxtCycle8.TabIndex = 191
        '
        'TeltanorLabel24
        '
        Me.TeltanorLabel24.AutoSize = True
        Me.TeltanorLabel24.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel24.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel24.BorderWidth = 1.3!
        Me.TeltanorLabel24.Location = New System.Drawing.Point(503, 350)
        Me.TeltanorLabel24.Name = "TeltanorLabel24"
        Me.TeltanorLabel24.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel24.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel24.TabIndex = 225
        Me.TeltanorLabel24.Text = "/"
        Me.TeltanorLabel24.WillDrawBorder = True
        '
        'qtxtYear9
        '
        Me.qtxtYear9.AllowNegativeNumbers = False
        Me.qtxtYear9.AssociateLabel = Nothing
        Me.qtxtYear9.AssociateLabelAutoSize = False
        Me.qtxtYear9.AssociateLabelHighlightOnFocus = False
        Me.qtxtYear9.AssociateLabelPadding = 0
        Me.qtxtYear9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LEFT
        Me.qtxtYear9.AssociateLabelText = Nothing
        Me.qtxtYear9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYear9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYear9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtYear9.ChangeBackColorOnFocus = True
        Me.qtxtYear9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtYear9.Editable = True
        Me.qtxtYear9.EnforceLowerCase = False
        Me.qtxtYear9.EnforceNormalCase = False
        Me.qtxtYear9.EnforceUpperCase = False
        Me.qtxtYear9.HasAssociateLabel = False
        Me.qtxtYear9.Location = New System.Drawing.Point(521, 347)
        Me.qtxtYear9.MaxLength = 2
        Me.qtxtYear9.MoneyPrecision = 2
        Me.qtxtYear9.Name = "qtxtYear9"
        Me.qtxtYear9.Size = New System.Drawing.Size(30, 20)
        Me.qtxtYear9.TabIndex = 196
        '
        'qtxtMo9
        '
        Me.qtxtMo9.AllowNegativeNumbers = False
        Me.qtxtMo9.AssociateLabel = Nothing
        Me.qtxtMo9.AssociateLabelAutoSize = False
        Me.qtxtMo9.AssociateLabelHighlightOnFocus = False
        Me.qtxtMo9.AssociateLabelPadding = 0
        Me.qtxtMo9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LEFT
        Me.qtxtMo9.AssociateLabelText = Nothing
        Me.qtxtMo9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtMo9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtMo9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtMo9.ChangeBackColorOnFocus = True
        Me.qtxtMo9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtMo9.Editable = True
        Me.qtxtMo9.EnforceLowerCase = False
        Me.qtxtMo9.EnforceNormalCase = False
        Me.qtxtMo9.EnforceUpperCase = False
        Me.qtxtMo9.HasAssociateLabel = False
        Me.qtxtMo9.Location = New System.Drawing.Point(467, 347)
        Me.qtxtMo9.MaxLength = 2
        Me.qtxtMo9.MoneyPrecision = 2
        Me.qtxtMo9.Name = "qtxtMo9"
        Me.qtxtMo9.Size = New System.Drawing.Size(30, 20)
        Me.qtxtMo9.TabIndex = 195
        '
        'qtxtCycle9
        '
        Me.qtxtCycle9.AllowNegativeNumbers = False
        Me.qtxtCycle9.AssociateLabel = Nothing
        Me.qtxtCycle9.AssociateLabelAutoSize = False
        Me.qtxtCycle9.AssociateLabelHighlightOnFocus = False
        Me.qtxtCycle9.AssociateLabelPadding = 0
        Me.qtxtCycle9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LEFT
        Me.qtxtCycle9.AssociateLabelText = Nothing
        Me.qtxtCycle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCycle9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCycle9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCycle9.ChangeBackColorOnFocus = True
        Me.qtxtCycle9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtCycle9.Editable = True
        Me.qtxtCycle9.EnforceLowerCase = False
        Me.qtxtCycle9.EnforceNormalCase = False
        Me.qtxtCycle9.EnforceUpperCase = False
        Me.qtxtCycle9.HasAssociateLabel = False
        Me.qtxtCycle9.Location = New System.Drawing.Point(427, 347)
        Me.qtxtCycle9.MaxLength = 2
        Me.qtxtCycle9.MoneyPrecision = 2
        Me.qtxtCycle9.Name = "qtxtCycle9"
        Me.qtxtCycle9.Size = New System.Drawing.Size(30, 20)
        Me.qtxtCycle9.TabIndex = 194
        '
        'qtxtCycleP
        '
        Me.qtxtCycleP.AllowNegativeNumbers = False
        Me.qtxtCycleP.AssociateLabel = Nothing
        Me.qtxtCycleP.AssociateLabelAutoSize = False
        Me.qtxtCycleP.AssociateLabelHighlightOnFocus = False
        Me.qtxtCycleP.AssociateLabelPadding = 0
        Me.qtxtCycleP.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LEFT
        Me.qtxtCycleP.AssociateLabelText = Nothing
        Me.qtxtCycleP.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCycleP.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCycleP.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCycleP.ChangeBackColorOnFocus = True
        Me.qtxtCycleP.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtCycleP.Editable = False
        Me.qtxtCycleP.Enabled = False
        Me.qtxtCycleP.EnforceLowerCase = False
        Me.qtxtCycleP.EnforceNormalCase = False
        Me.qtxtCycleP.EnforceUpperCase = False
        Me.qtxtCycleP.HasAssociateLabel = False
        Me.qtxtCycleP.Location = New System.Drawing.Point(196, 217)
        Me.qtxtCycleP.MaxLength = 1
        Me.qtxtCycleP.MoneyPrecision = 2
        Me.qtxtCycleP.Name = "qtxtCycleP"
        Me.qtxtCycleP.ReadOnly = True
        Me.qtxtCycleP.Size = New System.Drawing.Size(30, 20)
        Me.qtxtCycleP.TabIndex = 224
        '
        'TeltanorLabel17
        '
        Me.TeltanorLabel17.AutoSize = True
        Me.TeltanorLabel17.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel17.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel17.BorderWidth = 1.3!
        Me.TeltanorLabel17.Location = New System.Drawing.Point(394, 350)
        Me.TeltanorLabel17.Name = "TeltanorLabel17"
        Me.TeltanorLabel17.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel17.Size = New System.Drawing.Size(13, 13)
        Me.TeltanorLabel17.TabIndex = 223
        Me.TeltanorLabel17.Text = "9"
        Me.TeltanorLabel17.WillDrawBorder = True
        '
        'TeltanorLabel18
        '
        Me.TeltanorLabel18.AutoSize = True
        Me.TeltanorLabel18.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel18.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel18.BorderWidth = 1.3!
        Me.TeltanorLabel18.Location = New System.Drawing.Point(394, 324)
        Me.TeltanorLabel18.Name = "TeltanorLabel18"
        Me.TeltanorLabel18.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel18.Size = New System.Drawing.Size(13, 13)
        Me.TeltanorLabel18.TabIndex = 222
        Me.TeltanorLabel18.Text = "7"
        Me.TeltanorLabel18.WillDrawBorder = True
        '
        'TeltanorLabel19
        '
        Me.TeltanorLabel19.AutoSize = True
        Me.TeltanorLabel19.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel19.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel19.BorderWidth = 1.3!
        Me.TeltanorLabel19.Location = New System.Drawing.Point(395, 298)
        Me.TeltanorLabel19.Name = "TeltanorLabel19"
        Me.TeltanorLabel19.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel19.Size = New System.Drawing.Size(13, 13)
        Me.TeltanorLabel19.TabIndex = 221
        Me.TeltanorLabel19.Text = "5"
        Me.TeltanorLabel19.WillDrawBorder = True
        '
        'TeltanorLabel20
        '
        Me.TeltanorLabel20.AutoSize = True
        Me.TeltanorLabel20.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel20.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel20.BorderWidth = 1.3!
        Me.TeltanorLabel20.Location = New System.Drawing.Point(394, 272)
        Me.TeltanorLabel20.Name = "TeltanorLabel20"
        Me.TeltanorLabel20.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel20.Size = New System.Drawing.Size(13, 13)
        Me.TeltanorLabel20.TabIndex = 220
        Me.TeltanorLabel20.Text = "3"
        Me.TeltanorLabel20.WillDrawBorder = True
        '
        'TeltanorLabel21
        '
        Me.TeltanorLabel21.AutoSize = True
        Me.TeltanorLabel21.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel21.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel21.BorderWidth = 1.3!
        Me.TeltanorLabel21.Location = New System.Drawing.Point(394, 246)
        Me.TeltanorLabel21.Name = "TeltanorLabel21"
        Me.TeltanorLabel21.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel21.Size = New System.Drawing.Size(13, 13)
        Me.TeltanorLabel21.TabIndex = 219
        Me.TeltanorLabel21.Text = "1"
        Me.TeltanorLabel21.WillDrawBorder = True
        '
        'TeltanorLabel22
        '
        Me.TeltanorLabel22.AutoSize = True
        Me.TeltanorLabel22.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel22.BorderWidth = 1.3!
        Me.TeltanorLabel22.Location = New System.Drawing.Point(394, 220)
        Me.TeltanorLabel22.Name = "TeltanorLabel22"
        Me.TeltanorLabel22.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.Size = New System.Drawing.Size(14, 13)
        Me.TeltanorLabel22.TabIndex = 218
        Me.TeltanorLabel22.Text = "B"
        Me.TeltanorLabel22.WillDrawBorder = True
        '
        'TeltanorLabel16
        '
        Me.TeltanorLabel16.AutoSize = True
        Me.TeltanorLabel16.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel16.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel16.BorderWidth = 1.3!
        Me.TeltanorLabel16.Location = New System.Drawing.Point(162, 350)
        Me.TeltanorLabel16.Name = "TeltanorLabel16"
        Me.TeltanorLabel16.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel16.Size = New System.Drawing.Size(13, 13)
        Me.TeltanorLabel16.TabIndex = 217
        Me.TeltanorLabel16.Text = "8"
        Me.TeltanorLabel16.WillDrawBorder = True
        '
        'TeltanorLabel15
        '
        Me.TeltanorLabel15.AutoSize = True
        Me.TeltanorLabel15.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel15.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel15.BorderWidth = 1.3!
        Me.TeltanorLabel15.Location = New System.Drawing.Point(162, 324)
        Me.TeltanorLabel15.Name = "TeltanorLabel15"
        Me.TeltanorLabel15.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel15.Size = New System.Drawing.Size(13, 13)
        Me.TeltanorLabel15.TabIndex = 216
        Me.TeltanorLabel15.Text = "6"
        Me.TeltanorLabel15.WillDrawBorder = True
        '
        'TeltanorLabel14
        '
        Me.TeltanorLabel14.AutoSize = True
        Me.TeltanorLabel14.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel14.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel14.BorderWidth = 1.3!
        Me.TeltanorLabel14.Location = New System.Drawing.Point(162, 298)
        Me.TeltanorLabel14.Name = "TeltanorLabel14"
        Me.TeltanorLabel14.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel14.Size = New System.Drawing.Size(13, 13)
        Me.TeltanorLabel14.TabIndex = 215
        Me.TeltanorLabel14.Text = "4"
        Me.TeltanorLabel14.WillDrawBorder = True
        '
        'TeltanorLabel13
        '
        Me.TeltanorLabel13.AutoSize = True
        Me.TeltanorLabel13.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel13.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel13.BorderWidth = 1.3!
        Me.TeltanorLabel13.Location = New System.Drawing.Point(162, 272)
        Me.TeltanorLabel13.Name = "TeltanorLabel13"
        Me.TeltanorLabel13.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel13.Size = New System.Drawing.Size(13, 13)
        Me.TeltanorLabel13.TabIndex = 214
        Me.TeltanorLabel13.Text = "2"
        Me.TeltanorLabel13.WillDrawBorder = True
        '
        'TeltanorLabel12
        '
        Me.TeltanorLabel12.AutoSize = True
        Me.TeltanorLabel12.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel12.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel12.BorderWidth = 1.3!
        Me.TeltanorLabel12.Location = New System.Drawing.Point(162, 246)
        Me.TeltanorLabel12.Name = "TeltanorLabel12"
        Me.TeltanorLabel12.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel12.Size = New System.Drawing.Size(13, 13)
        Me.TeltanorLabel12.TabIndex = 213
        Me.TeltanorLabel12.Text = "0"
        Me.TeltanorLabel12.WillDrawBorder = True
        '
        'TeltanorLabel11
        '
        Me.TeltanorLabel11.AutoSize = True
        Me.TeltanorLabel11.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel11.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel11.BorderWidth = 1.3!
        Me.TeltanorLabel11.Location = New System.Drawing.Point(107, 220)
        Me.TeltanorLabel11.Name = "TeltanorLabel11"
        Me.TeltanorLabel11.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel11.Size = New System.Drawing.Size(83, 13)
        Me.TeltanorLabel11.TabIndex = 212
        Me.TeltanorLabel11.Text = "Pay Immediately"
        Me.TeltanorLabel11.WillDrawBorder = True
        '
        'TeltanorLabel8
        '
        Me.TeltanorLabel8.AutoSize = True
        Me.TeltanorLabel8.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel8.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel8.BorderWidth = 1.3!
        Me.TeltanorLabel8.Location = New System.Drawing.Point(463, 197)
        Me.TeltanorLabel8.Name = "TeltanorLabel8"
        Me.TeltanorLabel8.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel8.Size = New System.Drawing.Size(64, 13)
        Me.TeltanorLabel8.TabIndex = 211
        Me.TeltanorLabel8.Text = "Month/Year"
        Me.TeltanorLabel8.WillDrawBorder = True
        '
        'TeltanorLabel9
        '
        Me.TeltanorLabel9.AutoSize = True
        Me.TeltanorLabel9.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel9.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel9.BorderWidth = 1.3!
        Me.TeltanorLabel9.Location = New System.Drawing.Point(424, 197)
        Me.TeltanorLabel9.Name = "TeltanorLabel9"
        Me.TeltanorLabel9.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel9.Size = New System.Drawing.Size(33, 13)
        Me.TeltanorLabel9.TabIndex = 210
        Me.TeltanorLabel9.Text = "Cycle"
        Me.TeltanorLabel9.WillDrawBorder = True
        '
        'TeltanorLabel10
        '
        Me.TeltanorLabel10.AutoSize = True
        Me.TeltanorLabel10.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel10.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel10.BorderWidth = 1.3!
        Me.TeltanorLabel10.Location = New System.Drawing.Point(382, 197)
        Me.TeltanorLabel10.Name = "TeltanorLabel10"
        Me.TeltanorLabel10.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel10.Size = New System.Drawing.Size(36, 13)
        Me.TeltanorLabel10.TabIndex = 209
        Me.TeltanorLabel10.Text = "Group"
        Me.TeltanorLabel10.WillDrawBorder = True
        '
        'TeltanorLabel7
        '
        Me.TeltanorLabel7.AutoSize = True
        Me.TeltanorLabel7.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel7.BorderWidth = 1.3!
        Me.TeltanorLabel7.Location = New System.Drawing.Point(234, 197)
        Me.TeltanorLabel7.Name = "TeltanorLabel7"
        Me.TeltanorLabel7.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.Size = New System.Drawing.Size(64, 13)
        Me.TeltanorLabel7.TabIndex = 208
        Me.TeltanorLabel7.Text = "Month/Year"
        Me.TeltanorLabel7.WillDrawBorder = True
        '
        'TeltanorLabel6
        '
        Me.TeltanorLabel6.AutoSize = True
        Me.TeltanorLabel6.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel6.BorderWidth = 1.3!
        Me.TeltanorLabel6.Location = New System.Drawing.Point(194, 197)
        Me.TeltanorLabel6.Name = "TeltanorLabel6"
        Me.TeltanorLabel6.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.Size = New System.Drawing.Size(33, 13)
        Me.TeltanorLabel6.TabIndex = 207
        Me.TeltanorLabel6.Text = "Cycle"
        Me.TeltanorLabel6.WillDrawBorder = True
        '
        'qlbl1
        '
        Me.qlbl1.AutoSize = True
        Me.qlbl1.BorderColor = System.Drawing.Color.Blue
        Me.qlbl1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlbl1.BorderWidth = 1.3!
        Me.qlbl1.Location = New System.Drawing.Point(152, 197)
        Me.qlbl1.Name = "qlbl1"
        Me.qlbl1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlbl1.Size = New System.Drawing.Size(36, 13)
        Me.qlbl1.TabIndex = 206
        Me.qlbl1.Text = "Group"
        Me.qlbl1.WillDrawBorder = True
        '
        'TeltanorLabel5
        '
        Me.TeltanorLabel5.AutoSize = True
        Me.TeltanorLabel5.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel5.BorderWidth = 1.3!
        Me.TeltanorLabel5.Location = New System.Drawing.Point(19, 138)
        Me.TeltanorLabel5.Name = "TeltanorLabel5"
        Me.TeltanorLabel5.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.Size = New System.Drawing.Size(171, 13)
        Me.TeltanorLabel5.TabIndex = 205
        Me.TeltanorLabel5.Text = "Deduction Processing Month/Year"
        Me.TeltanorLabel5.WillDrawBorder = True
        '
        'TeltanorLabel4
        '
        Me.TeltanorLabel4.AutoSize = True
        Me.TeltanorLabel4.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel4.BorderWidth = 1.3!
        Me.TeltanorLabel4.Location = New System.Drawing.Point(232, 138)
        Me.TeltanorLabel4.Name = "TeltanorLabel4"
        Me.TeltanorLabel4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel4.TabIndex = 204
        Me.TeltanorLabel4.Text = "/"
        Me.TeltanorLabel4.WillDrawBorder = True
        '
        'qtxtProcYear
        '
        Me.qtxtProcYear.AllowNegativeNumbers = False
        Me.qtxtProcYear.AssociateLabel = Nothing
        Me.qtxtProcYear.AssociateLabelAutoSize = False
        Me.qtxtProcYear.AssociateLabelHighlightOnFocus = False
        Me.qtxtProcYear.AssociateLabelPadding = 0
        Me.qtxtProcYear.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LEFT
        Me.qtxtProcYear.AssociateLabelText = Nothing
        Me.qtxtProcYear.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtProcYear.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtProcYear.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtProcYear.ChangeBackColorOnFocus = True
        Me.qtxtProcYear.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtProcYear.Editable = True
        Me.qtxtProcYear.EnforceLowerCase = False
        Me.qtxtProcYear.EnforceNormalCase = False
        Me.qtxtProcYear.EnforceUpperCase = False
        Me.qtxtProcYear.HasAssociateLabel = False
        Me.qtxtProcYear.Location = New System.Drawing.Point(250, 135)
        Me.qtxtProcYear.MaxLength = 2
        Me.qtxtProcYear.MoneyPrecision = 2
        Me.qtxtProcYear.Name = "qtxtProcYear"
        Me.qtxtProcYear.Size = New System.Drawing.Size(30, 20)
        Me.qtxtProcYear.TabIndex = 163
        '
        'qtxtProcMonth
        '
        Me.qtxtProcMonth.AllowNegativeNumbers = False
        Me.qtxtProcMonth.AssociateLabel = Nothing
        Me.qtxtProcMonth.AssociateLabelAutoSize = False
        Me.qtxtProcMonth.AssociateLabelHighlightOnFocus = False
        Me.qtxtProcMonth.AssociateLabelPadding = 0
        Me.qtxtProcMonth.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LEFT
        Me.qtxtProcMonth.AssociateLabelText = Nothing
        Me.qtxtProcMonth.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtProcMonth.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtProcMonth.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtProcMonth.ChangeBackColorOnFocus = True
        Me.qtxtProcMonth.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtProcMonth.Editable = True
        Me.qtxtProcMonth.EnforceLowerCase = False
        Me.qtxtProcMonth.EnforceNormalCase = False
        Me.qtxtProcMonth.EnforceUpperCase = False
        Me.qtxtProcMonth.HasAssociateLabel = False
        Me.qtxtProcMonth.Location = New System.Drawing.Point(196, 135)
        Me.qtxtProcMonth.MaxLength = 2
        Me.qtxtProcMonth.MoneyPrecision = 2
        Me.qtxtProcMonth.Name = "qtxtProcMonth"
        Me.qtxtProcMonth.Size = New System.Drawing.Size(30, 20)
        Me.qtxtProcMonth.TabIndex = 162
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = True
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = 1.3!
        Me.TeltanorLabel2.Location = New System.Drawing.Point(70, 89)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(120, 13)
        Me.TeltanorLabel2.TabIndex = 202
        Me.TeltanorLabel2.Text = "Load Emplyer Vol-Deds:"
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'qcmbLoadEmployerVD
        '
        Me.qcmbLoadEmployerVD.AssociateLabel = Nothing
        Me.qcmbLoadEmployerVD.AssociateLabelAutoSize = False
        Me.qcmbLoadEmployerVD.AssociateLabelHighlightOnFocus = False
        Me.qcmbLoadEmployerVD.AssociateLabelPadding = 0
        Me.qcmbLoadEmployerVD.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LEFT
        Me.qcmbLoadEmployerVD.AssociateLabelText = Nothing
        Me.qcmbLoadEmployerVD.BackColor = System.Drawing.Color.White
        Me.qcmbLoadEmployerVD.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbLoadEmployerVD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbLoadEmployerVD.Editable = True
        Me.qcmbLoadEmployerVD.FormattingEnabled = True
        Me.qcmbLoadEmployerVD.GrowOnGotFocus = False
        Me.qcmbLoadEmployerVD.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbLoadEmployerVD.HasAssociateLabel = False
        Me.qcmbLoadEmployerVD.IsMasterFile = False
        Me.qcmbLoadEmployerVD.Location = New System.Drawing.Point(196, 86)
        Me.qcmbLoadEmployerVD.Name = "qcmbLoadEmployerVD"
        Me.qcmbLoadEmployerVD.Size = New System.Drawing.Size(53, 21)
        Me.qcmbLoadEmployerVD.TabIndex = 160
        '
        'TeltanorLabel26
        '
        Me.TeltanorLabel26.AutoSize = True
        Me.TeltanorLabel26.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel26.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel26.BorderWidth = 1.3!
        Me.TeltanorLabel26.Location = New System.Drawing.Point(67, 62)
        Me.TeltanorLabel26.Name = "TeltanorLabel26"
        Me.TeltanorLabel26.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel26.Size = New System.Drawing.Size(123, 13)
        Me.TeltanorLabel26.TabIndex = 201
        Me.TeltanorLabel26.Text = "Load Emplyee Vol-Deds:"
        Me.TeltanorLabel26.WillDrawBorder = True
        '
        'qcmbLoadEmployeeVD
        '
        Me.qcmbLoadEmployeeVD.AssociateLabel = Nothing
        Me.qcmbLoadEmployeeVD.AssociateLabelAutoSize = False
        Me.qcmbLoadEmployeeVD.AssociateLabelHighlightOnFocus = False
        Me.qcmbLoadEmployeeVD.AssociateLabelPadding = 0
        Me.qcmbLoadEmployeeVD.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LEFT
        Me.qcmbLoadEmployeeVD.AssociateLabelText = Nothing
        Me.qcmbLoadEmployeeVD.BackColor = System.Drawing.Color.White
        Me.qcmbLoadEmployeeVD.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbLoadEmployeeVD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbLoadEmployeeVD.Editable = True
        Me.qcmbLoadEmployeeVD.FormattingEnabled = True
        Me.qcmbLoadEmployeeVD.GrowOnGotFocus = False
        Me.qcmbLoadEmployeeVD.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbLoadEmployeeVD.HasAssociateLabel = False
        Me.qcmbLoadEmployeeVD.IsMasterFile = False
        Me.qcmbLoadEmployeeVD.Location = New System.Drawing.Point(196, 59)
        Me.qcmbLoadEmployeeVD.Name = "qcmbLoadEmployeeVD"
        Me.qcmbLoadEmployeeVD.Size = New System.Drawing.Size(53, 21)
        Me.qcmbLoadEmployeeVD.TabIndex = 159
        '
        'qtxtBenHistFile
        '
        Me.qtxtBenHistFile.AllowNegativeNumbers = False
        Me.qtxtBenHistFile.AssociateLabel = Nothing
        Me.qtxtBenHistFile.AssociateLabelAutoSize = False
        Me.qtxtBenHistFile.AssociateLabelHighlightOnFocus = False
        Me.qtxtBenHistFile.AssociateLabelPadding = 0
        Me.qtxtBenHistFile.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LEFT
        Me.qtxtBenHistFile.AssociateLabelText = Nothing
        Me.qtxtBenHistFile.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenHistFile.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenHistFile.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBenHistFile.ChangeBackColorOnFocus = True
        Me.qtxtBenHistFile.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtBenHistFile.Editable = True
        Me.qtxtBenHistFile.EnforceLowerCase = False
        Me.qtxtBenHistFile.EnforceNormalCase = False
        Me.qtxtBenHistFile.EnforceUpperCase = False
        Me.qtxtBenHistFile.HasAssociateLabel = False
        Me.qtxtBenHistFile.Location = New System.Drawing.Point(196, 33)
        Me.qtxtBenHistFile.MaxLength = 6
        Me.qtxtBenHistFile.MoneyPrecision = 2
        Me.qtxtBenHistFile.Name = "qtxtBenHistFile"
        Me.qtxtBenHistFile.Size = New System.Drawing.Size(66, 20)
        Me.qtxtBenHistFile.TabIndex = 158
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(95, 36)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(97, 13)
        Me.TeltanorLabel1.TabIndex = 200
        Me.TeltanorLabel1.Text = "Benefit History File:"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'ucVLD011
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TeltanorLabel36)
        Me.Controls.Add(Me.TeltanorLabel37)
        Me.Controls.Add(Me.qtxtDedProcTo)
        Me.Controls.Add(Me.qtxtDedProcFrom)
        Me.Controls.Add(Me.qtxtBxRpTitle)
        Me.Controls.Add(Me.TeltanorLabel23)
        Me.Controls.Add(Me.TeltanorLabel35)
        Me.Controls.Add(Me.qtxtYear5)
        Me.Controls.Add(Me.qtxtMo5)
        Me.Controls.Add(Me.qtxtCycle5)
        Me.Controls.Add(Me.TeltanorLabel34)
        Me.Controls.Add(Me.qtxtYear3)
        Me.Controls.Add(Me.qtxtMo3)
        Me.Controls.Add(Me.qtxtCycle3)
        Me.Controls.Add(Me.TeltanorLabel33)
        Me.Controls.Add(Me.qtxtYear7)
        Me.Controls.Add(Me.qtxtMo7)
        Me.Controls.Add(Me.qtxtCycle7)
        Me.Controls.Add(Me.TeltanorLabel32)
        Me.Controls.Add(Me.qtxtYear1)
        Me.Controls.Add(Me.qtxtMo1)
        Me.Controls.Add(Me.qtxtCycle1)
        Me.Controls.Add(Me.TeltanorLabel31)
        Me.Controls.Add(Me.qtxtYearB)
        Me.Controls.Add(Me.qtxtMoB)
        Me.Controls.Add(Me.qtxtCycleB)
        Me.Controls.Add(Me.TeltanorLabel30)
        Me.Controls.Add(Me.qtxtYear0)
        Me.Controls.Add(Me.qtxtMo0)
        Me.Controls.Add(Me.qtxtCycle0)
        Me.Controls.Add(Me.TeltanorLabel29)
        Me.Controls.Add(Me.qtxtYear2)
        Me.Controls.Add(Me.qtxtMo2)
        Me.Controls.Add(Me.qtxtCycle2)
        Me.Controls.Add(Me.TeltanorLabel28)
        Me.Controls.Add(Me.qtxtYear4)
        Me.Controls.Add(Me.qtxtMo4)
        Me.Controls.Add(Me.qtxtCycle4)
        Me.Controls.Add(Me.TeltanorLabel27)
        Me.Controls.Add(Me.qtxtYear6)
        Me.Controls.Add(Me.qtxtMo6)
        Me.Controls.Add(Me.qtxtCycle6)
        Me.Controls.Add(Me.TeltanorLabel25)
        Me.Controls.Add(Me.qtxtYear8)
        Me.Controls.Add(Me.qtxtMo8)
        Me.Controls.Add(Me.qtxtCycle8)
        Me.Controls.Add(Me.TeltanorLabel24)
        Me.Controls.Add(Me.qtxtYear9)
        Me.Controls.Add(Me.qtxtMo9)
        Me.Controls.Add(Me.qtxtCycle9)
        Me.Controls.Add(Me.qtxtCycleP)
        Me.Controls.Add(Me.TeltanorLabel17)
        Me.Controls.Add(Me.TeltanorLabel18)
        Me.Controls.Add(Me.TeltanorLabel19)
        Me.Controls.Add(Me.TeltanorLabel20)
        Me.Controls.Add(Me.TeltanorLabel21)
        Me.Controls.Add(Me.TeltanorLabel22)
        Me.Controls.Add(Me.TeltanorLabel16)
        Me.Controls.Add(Me.TeltanorLabel15)
        Me.Controls.Add(Me.TeltanorLabel14)
        Me.Controls.Add(Me.TeltanorLabel13)
        Me.Controls.Add(Me.TeltanorLabel12)
        Me.Controls.Add(Me.TeltanorLabel11)
        Me.Controls.Add(Me.TeltanorLabel8)
        Me.Controls.Add(Me.TeltanorLabel9)
        Me.Controls.Add(Me.TeltanorLabel10)
        Me.Controls.Add(Me.TeltanorLabel7)
        Me.Controls.Add(Me.TeltanorLabel6)
        Me.Controls.Add(Me.qlbl1)
        Me.Controls.Add(Me.TeltanorLabel5)
        Me.Controls.Add(Me.TeltanorLabel4)
        Me.Controls.Add(Me.qtxtProcYear)
        Me.Controls.Add(Me.qtxtProcMonth)
        Me.Controls.Add(Me.TeltanorLabel2)
        Me.Controls.Add(Me.qcmbLoadEmployerVD)
        Me.Controls.Add(Me.TeltanorLabel26)
        Me.Controls.Add(Me.qcmbLoadEmployeeVD)
        Me.Controls.Add(Me.qtxtBenHistFile)
        Me.Controls.Add(Me.TeltanorLabel1)
        Me.Name = "ucVLD011"
        Me.Size = New System.Drawing.Size(800, 656)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
