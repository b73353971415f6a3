Partial Class ucACA200
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.qtxtBxRpTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel23 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TeltanorLabel6 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel8 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel9 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel10 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel11 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel7 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel5 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtClassFrom9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtClassFrom10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtClassTo10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtClassTo9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtClassFrom7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtClassFrom8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtClassTo8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtClassTo7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtClassFrom5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtClassFrom6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtClassTo6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtClassTo5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtClassFrom3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtClassFrom4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtClassTo4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtClassTo3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtClassFrom1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtClassFrom2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtClassTo2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtClassTo1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.qtxtHeaderLine2Col10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtHeaderLine1Col10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtHeaderLine2Col9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtHeaderLine1Col9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtHeaderLine2Col8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtHeaderLine1Col8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtHeaderLine2Col7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtHeaderLine1Col7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtHeaderLine2Col6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtHeaderLine1Col6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel25 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtSubFromCol10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSubToCol10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel26 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtSubFromCol6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSubToCol6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel27 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtSubFromCol7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSubToCol7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel28 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtSubFromCol9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSubToCol9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel29 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtSubFromCol8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSubToCol8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel30 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel31 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel32 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel33 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel34 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel35 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel36 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel37 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtHeaderLine2Col5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtHeaderLine1Col5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtHeaderLine2Col4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtHeaderLine1Col4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtHeaderLine2Col3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtHeaderLine1Col3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtHeaderLine2Col2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtHeaderLine1Col2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtHeaderLine2Col1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtHeaderLine1Col1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel24 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtSubFromCol5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSubToCol5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel22 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtSubFromCol1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSubToCol1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel21 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtSubFromCol2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSubToCol2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel20 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtSubFromCol4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSubToCol4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel19 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtSubFromCol3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSubToCol3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel18 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel17 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel16 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel15 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel14 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel13 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel12 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel4 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbDistrict = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel38 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'qtxtBxRpTitle
        '
        Me.qtxtBxRpTitle.AllowNegativeNumbers = False
        Me.qtxtBxRpTitle.AssociateLabel = Nothing
        Me.qtxtBxRpTitle.AssociateLabelAutoSize = False
        Me.qtxtBxRpTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxRpTitle.AssociateLabelPadding = 0
        Me.qtxtBxRpTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtBxRpTitle.AssociateLabelText = Nothing
        Me.qtxtBxRpTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxRpTitle.ChangeBackColorOnFocus = True
        Me.qtxtBxRpTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.General
        Me.qtxtBxRpTitle.Editable = True
        Me.qtxtBxRpTitle.EnforceLowerCase = False
        Me.qtxtBxRpTitle.EnforceNormalCase = False
        Me.qtxtBxRpTitle.EnforceUpperCase = False
        Me.qtxtBxRpTitle.HasAssociateLabel = False
        Me.qtxtBxRpTitle.Location = New System.Drawing.Point(154, 34)
        Me.qtxtBxRpTitle.MaxLength = 30
        Me.qtxtBxRpTitle.MoneyPrecision = 2
        Me.qtxtBxRpTitle.Name = "qtxtBxRpTitle"
        Me.qtxtBxRpTitle.Size = New System.Drawing.Size(460, 20)
        Me.qtxtBxRpTitle.TabIndex = 0
        '
        'TeltanorLabel23
        '
        Me.TeltanorLabel23.AutoSize = True
        Me.TeltanorLabel23.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel23.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel23.Location = New System.Drawing.Point(85, 37)
        Me.TeltanorLabel23.Name = "TeltanorLabel23"
        Me.TeltanorLabel23.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.Size = New System.Drawing.Size(65, 13)
        Me.TeltanorLabel23.TabIndex = 155
        Me.TeltanorLabel23.Text = "Report Title:"
        Me.TeltanorLabel23.WillDrawBorder = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TeltanorLabel6)
        Me.GroupBox1.Controls.Add(Me.TeltanorLabel8)
        Me.GroupBox1.Controls.Add(Me.TeltanorLabel9)
        Me.GroupBox1.Controls.Add(Me.TeltanorLabel10)
        Me.GroupBox1.Controls.Add(Me.TeltanorLabel11)
        Me.GroupBox1.Controls.Add(Me.TeltanorLabel7)
        Me.GroupBox1.Controls.Add(Me.TeltanorLabel5)
        Me.GroupBox1.Controls.Add(Me.TeltanorLabel3)
        Me.GroupBox1.Controls.Add(Me.TeltanorLabel2)
        Me.GroupBox1.Controls.Add(Me.TeltanorLabel1)
        Me.GroupBox1.Controls.Add(Me.qtxtClassFrom9)
        Me.GroupBox1.Controls.Add(Me.qtxtClassFrom10)
        Me.GroupBox1.Controls.Add(Me.qtxtClassTo10)
        Me.GroupBox1.Controls.Add(Me.qtxtClassTo9)
        Me.GroupBox1.Controls.Add(Me.qtxtClassFrom7)
        Me.GroupBox1.Controls.Add(Me.qtxtClassFrom8)
        Me.GroupBox1.Controls.Add(Me.qtxtClassTo8)
        Me.GroupBox1.Controls.Add(Me.qtxtClassTo7)
        Me.GroupBox1.Controls.Add(Me.qtxtClassFrom5)
        Me.GroupBox1.Controls.Add(Me.qtxtClassFrom6)
        Me.GroupBox1.Controls.Add(Me.qtxtClassTo6)
        Me.GroupBox1.Controls.Add(Me.qtxtClassTo5)
        Me.GroupBox1.Controls.Add(Me.qtxtClassFrom3)
        Me.GroupBox1.Controls.Add(Me.qtxtClassFrom4)
        Me.GroupBox1.Controls.Add(Me.qtxtClassTo4)
        Me.GroupBox1.Controls.Add(Me.qtxtClassTo3)
        Me.GroupBox1.Controls.Add(Me.qtxtClassFrom1)
        Me.GroupBox1.Controls.Add(Me.qtxtClassFrom2)
        Me.GroupBox1.Controls.Add(Me.qtxtClassTo2)
        Me.GroupBox1.Controls.Add(Me.qtxtClassTo1)
        Me.GroupBox1.Location = New System.Drawing.Point(31, 87)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(676, 80)
        Me.GroupBox1.TabIndex = 465
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Major Class Ranges"
        '
        'TeltanorLabel6
        '
        Me.TeltanorLabel6.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel6.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel6.Location = New System.Drawing.Point(270, 22)
        Me.TeltanorLabel6.Name = "TeltanorLabel6"
        Me.TeltanorLabel6.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel6.TabIndex = 4
        Me.TeltanorLabel6.Text = "-"
        Me.TeltanorLabel6.WillDrawBorder = True
        '
        'TeltanorLabel8
        '
        Me.TeltanorLabel8.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel8.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel8.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel8.Location = New System.Drawing.Point(591, 50)
        Me.TeltanorLabel8.Name = "TeltanorLabel8"
        Me.TeltanorLabel8.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel8.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel8.TabIndex = 28
        Me.TeltanorLabel8.Text = "-"
        Me.TeltanorLabel8.WillDrawBorder = True
        '
        'TeltanorLabel9
        '
        Me.TeltanorLabel9.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel9.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel9.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel9.Location = New System.Drawing.Point(376, 48)
        Me.TeltanorLabel9.Name = "TeltanorLabel9"
        Me.TeltanorLabel9.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel9.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel9.TabIndex = 22
        Me.TeltanorLabel9.Text = "-"
        Me.TeltanorLabel9.WillDrawBorder = True
        '
        'TeltanorLabel10
        '
        Me.TeltanorLabel10.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel10.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel10.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel10.Location = New System.Drawing.Point(162, 48)
        Me.TeltanorLabel10.Name = "TeltanorLabel10"
        Me.TeltanorLabel10.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel10.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel10.TabIndex = 16
        Me.TeltanorLabel10.Text = "-"
        Me.TeltanorLabel10.WillDrawBorder = True
        '
        'TeltanorLabel11
        '
        Me.TeltanorLabel11.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel11.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel11.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel11.Location = New System.Drawing.Point(483, 22)
        Me.TeltanorLabel11.Name = "TeltanorLabel11"
        Me.TeltanorLabel11.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel11.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel11.TabIndex = 10
        Me.TeltanorLabel11.Text = "-"
        Me.TeltanorLabel11.WillDrawBorder = True
        '
        'TeltanorLabel7
        '
        Me.TeltanorLabel7.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel7.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel7.Location = New System.Drawing.Point(162, 23)
        Me.TeltanorLabel7.Name = "TeltanorLabel7"
        Me.TeltanorLabel7.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel7.TabIndex = 1
        Me.TeltanorLabel7.Text = "-"
        Me.TeltanorLabel7.WillDrawBorder = True
        '
        'TeltanorLabel5
        '
        Me.TeltanorLabel5.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel5.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel5.Location = New System.Drawing.Point(483, 50)
        Me.TeltanorLabel5.Name = "TeltanorLabel5"
        Me.TeltanorLabel5.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel5.TabIndex = 25
        Me.TeltanorLabel5.Text = "-"
        Me.TeltanorLabel5.WillDrawBorder = True
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel3.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel3.Location = New System.Drawing.Point(270, 48)
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel3.TabIndex = 19
        Me.TeltanorLabel3.Text = "-"
        Me.TeltanorLabel3.WillDrawBorder = True
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel2.Location = New System.Drawing.Point(591, 22)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel2.TabIndex = 13
        Me.TeltanorLabel2.Text = "-"
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel1.Location = New System.Drawing.Point(376, 23)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel1.TabIndex = 7
        Me.TeltanorLabel1.Text = "-"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'qtxtClassFrom9
        '
        Me.qtxtClassFrom9.AllowNegativeNumbers = False
        Me.qtxtClassFrom9.AssociateLabel = Nothing
        Me.qtxtClassFrom9.AssociateLabelAutoSize = False
        Me.qtxtClassFrom9.AssociateLabelHighlightOnFocus = False
        Me.qtxtClassFrom9.AssociateLabelPadding = 0
        Me.qtxtClassFrom9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtClassFrom9.AssociateLabelText = Nothing
        Me.qtxtClassFrom9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassFrom9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassFrom9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtClassFrom9.ChangeBackColorOnFocus = True
        Me.qtxtClassFrom9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits
        Me.qtxtClassFrom9.Editable = True
        Me.qtxtClassFrom9.EnforceLowerCase = False
        Me.qtxtClassFrom9.EnforceNormalCase = False
        Me.qtxtClassFrom9.EnforceUpperCase = True
        Me.qtxtClassFrom9.HasAssociateLabel = False
        Me.qtxtClassFrom9.Location = New System.Drawing.Point(444, 47)
        Me.qtxtClassFrom9.MaxLength = 2
        Me.qtxtClassFrom9.MoneyPrecision = 2
        Me.qtxtClassFrom9.Name = "qtxtClassFrom9"
        Me.qtxtClassFrom9.Size = New System.Drawing.Size(38, 20)
        Me.qtxtClassFrom9.TabIndex = 24
        '
        'qtxtClassFrom10
        '
        Me.qtxtClassFrom10.AllowNegativeNumbers = False
        Me.qtxtClassFrom10.AssociateLabel = Nothing
        Me.qtxtClassFrom10.AssociateLabelAutoSize = False
        Me.qtxtClassFrom10.AssociateLabelHighlightOnFocus = False
        Me.qtxtClassFrom10.AssociateLabelPadding = 0
        Me.qtxtClassFrom10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtClassFrom10.AssociateLabelText = Nothing
        Me.qtxtClassFrom10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassFrom10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassFrom10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtClassFrom10.ChangeBackColorOnFocus = True
        Me.qtxtClassFrom10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits
        Me.qtxtClassFrom10.Editable = True
        Me.qtxtClassFrom10.EnforceLowerCase = False
        Me.qtxtClassFrom10.EnforceNormalCase = False
        Me.qtxtClassFrom10.EnforceUpperCase = True
        Me.qtxtClassFrom10.HasAssociateLabel = False
        Me.qtxtClassFrom10.Location = New System.Drawing.Point(552, 47)
        Me.qtxtClassFrom10.MaxLength = 2
        Me.qtxtClassFrom10.MoneyPrecision = 2
        Me.qtxtClassFrom10.Name = "qtxtClassFrom10"
        Me.qtxtClassFrom10.Size = New System.Drawing.Size(38, 20)
        Me.qtxtClassFrom10.TabIndex = 27
        '
        'qtxtClassTo10
        '
        Me.qtxtClassTo10.AllowNegativeNumbers = False
        Me.qtxtClassTo10.AssociateLabel = Nothing
        Me.qtxtClassTo10.AssociateLabelAutoSize = False
        Me.qtxtClassTo10.AssociateLabelHighlightOnFocus = False
        Me.qtxtClassTo10.AssociateLabelPadding = 0
        Me.qtxtClassTo10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtClassTo10.AssociateLabelText = Nothing
        Me.qtxtClassTo10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassTo10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassTo10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtClassTo10.ChangeBackColorOnFocus = True
        Me.qtxtClassTo10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits
        Me.qtxtClassTo10.Editable = True
        Me.qtxtClassTo10.EnforceLowerCase = False
        Me.qtxtClassTo10.EnforceNormalCase = False
        Me.qtxtClassTo10.EnforceUpperCase = True
        Me.qtxtClassTo10.HasAssociateLabel = False
        Me.qtxtClassTo10.Location = New System.Drawing.Point(600, 47)
        Me.qtxtClassTo10.MaxLength = 2
        Me.qtxtClassTo10.MoneyPrecision = 2
        Me.qtxtClassTo10.Name = "qtxtClassTo10"
        Me.qtxtClassTo10.Size = New System.Drawing.Size(38, 20)
        Me.qtxtClassTo10.TabIndex = 29
        '
        'qtxtClassTo9
        '
        Me.qtxtClassTo9.AllowNegativeNumbers = False
        Me.qtxtClassTo9.AssociateLabel = Nothing
        Me.qtxtClassTo9.AssociateLabelAutoSize = False
        Me.qtxtClassTo9.AssociateLabelHighlightOnFocus = False
        Me.qtxtClassTo9.AssociateLabelPadding = 0
        Me.qtxtClassTo9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtClassTo9.AssociateLabelText = Nothing
        Me.qtxtClassTo9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassTo9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassTo9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtClassTo9.ChangeBackColorOnFocus = True
        Me.qtxtClassTo9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits
        Me.qtxtClassTo9.Editable = True
        Me.qtxtClassTo9.EnforceLowerCase = False
        Me.qtxtClassTo9.EnforceNormalCase = False
        Me.qtxtClassTo9.EnforceUpperCase = True
        Me.qtxtClassTo9.HasAssociateLabel = False
        Me.qtxtClassTo9.Location = New System.Drawing.Point(492, 47)
        Me.qtxtClassTo9.MaxLength = 2
        Me.qtxtClassTo9.MoneyPrecision = 2
        Me.qtxtClassTo9.Name = "qtxtClassTo9"
        Me.qtxtClassTo9.Size = New System.Drawing.Size(38, 20)
        Me.qtxtClassTo9.TabIndex = 26
        '
        'qtxtClassFrom7
        '
        Me.qtxtClassFrom7.AllowNegativeNumbers = False
        Me.qtxtClassFrom7.AssociateLabel = Nothing
        Me.qtxtClassFrom7.AssociateLabelAutoSize = False
        Me.qtxtClassFrom7.AssociateLabelHighlightOnFocus = False
        Me.qtxtClassFrom7.AssociateLabelPadding = 0
        Me.qtxtClassFrom7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtClassFrom7.AssociateLabelText = Nothing
        Me.qtxtClassFrom7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassFrom7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassFrom7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtClassFrom7.ChangeBackColorOnFocus = True
        Me.qtxtClassFrom7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits
        Me.qtxtClassFrom7.Editable = True
        Me.qtxtClassFrom7.EnforceLowerCase = False
        Me.qtxtClassFrom7.EnforceNormalCase = False
        Me.qtxtClassFrom7.EnforceUpperCase = True
        Me.qtxtClassFrom7.HasAssociateLabel = False
        Me.qtxtClassFrom7.Location = New System.Drawing.Point(230, 45)
        Me.qtxtClassFrom7.MaxLength = 2
        Me.qtxtClassFrom7.MoneyPrecision = 2
        Me.qtxtClassFrom7.Name = "qtxtClassFrom7"
        Me.qtxtClassFrom7.Size = New System.Drawing.Size(38, 20)
        Me.qtxtClassFrom7.TabIndex = 18
        '
        'qtxtClassFrom8
        '
        Me.qtxtClassFrom8.AllowNegativeNumbers = False
        Me.qtxtClassFrom8.AssociateLabel = Nothing
        Me.qtxtClassFrom8.AssociateLabelAutoSize = False
        Me.qtxtClassFrom8.AssociateLabelHighlightOnFocus = False
        Me.qtxtClassFrom8.AssociateLabelPadding = 0
        Me.qtxtClassFrom8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtClassFrom8.AssociateLabelText = Nothing
        Me.qtxtClassFrom8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassFrom8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassFrom8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtClassFrom8.ChangeBackColorOnFocus = True
        Me.qtxtClassFrom8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits
        Me.qtxtClassFrom8.Editable = True
        Me.qtxtClassFrom8.EnforceLowerCase = False
        Me.qtxtClassFrom8.EnforceNormalCase = False
        Me.qtxtClassFrom8.EnforceUpperCase = True
        Me.qtxtClassFrom8.HasAssociateLabel = False
        Me.qtxtClassFrom8.Location = New System.Drawing.Point(337, 45)
        Me.qtxtClassFrom8.MaxLength = 2
        Me.qtxtClassFrom8.MoneyPrecision = 2
        Me.qtxtClassFrom8.Name = "qtxtClassFrom8"
        Me.qtxtClassFrom8.Size = New System.Drawing.Size(38, 20)
        Me.qtxtClassFrom8.TabIndex = 21
        '
        'qtxtClassTo8
        '
        Me.qtxtClassTo8.AllowNegativeNumbers = False
        Me.qtxtClassTo8.AssociateLabel = Nothing
        Me.qtxtClassTo8.AssociateLabelAutoSize = False
        Me.qtxtClassTo8.AssociateLabelHighlightOnFocus = False
        Me.qtxtClassTo8.AssociateLabelPadding = 0
        Me.qtxtClassTo8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtClassTo8.AssociateLabelText = Nothing
        Me.qtxtClassTo8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassTo8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassTo8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtClassTo8.ChangeBackColorOnFocus = True
        Me.qtxtClassTo8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits
        Me.qtxtClassTo8.Editable = True
        Me.qtxtClassTo8.EnforceLowerCase = False
        Me.qtxtClassTo8.EnforceNormalCase = False
        Me.qtxtClassTo8.EnforceUpperCase = True
        Me.qtxtClassTo8.HasAssociateLabel = False
        Me.qtxtClassTo8.Location = New System.Drawing.Point(385, 45)
        Me.qtxtClassTo8.MaxLength = 2
        Me.qtxtClassTo8.MoneyPrecision = 2
        Me.qtxtClassTo8.Name = "qtxtClassTo8"
        Me.qtxtClassTo8.Size = New System.Drawing.Size(38, 20)
        Me.qtxtClassTo8.TabIndex = 23
        '
        'qtxtClassTo7
        '
        Me.qtxtClassTo7.AllowNegativeNumbers = False
        Me.qtxtClassTo7.AssociateLabel = Nothing
        Me.qtxtClassTo7.AssociateLabelAutoSize = False
        Me.qtxtClassTo7.AssociateLabelHighlightOnFocus = False
        Me.qtxtClassTo7.AssociateLabelPadding = 0
        Me.qtxtClassTo7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtClassTo7.AssociateLabelText = Nothing
        Me.qtxtClassTo7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassTo7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassTo7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtClassTo7.ChangeBackColorOnFocus = True
        Me.qtxtClassTo7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits
        Me.qtxtClassTo7.Editable = True
        Me.qtxtClassTo7.EnforceLowerCase = False
        Me.qtxtClassTo7.EnforceNormalCase = False
        Me.qtxtClassTo7.EnforceUpperCase = True
        Me.qtxtClassTo7.HasAssociateLabel = False
        Me.qtxtClassTo7.Location = New System.Drawing.Point(278, 45)
        Me.qtxtClassTo7.MaxLength = 2
        Me.qtxtClassTo7.MoneyPrecision = 2
        Me.qtxtClassTo7.Name = "qtxtClassTo7"
        Me.qtxtClassTo7.Size = New System.Drawing.Size(38, 20)
        Me.qtxtClassTo7.TabIndex = 20
        '
        'qtxtClassFrom5
        '
        Me.qtxtClassFrom5.AllowNegativeNumbers = False
        Me.qtxtClassFrom5.AssociateLabel = Nothing
        Me.qtxtClassFrom5.AssociateLabelAutoSize = False
        Me.qtxtClassFrom5.AssociateLabelHighlightOnFocus = False
        Me.qtxtClassFrom5.AssociateLabelPadding = 0
        Me.qtxtClassFrom5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtClassFrom5.AssociateLabelText = Nothing
        Me.qtxtClassFrom5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassFrom5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassFrom5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtClassFrom5.ChangeBackColorOnFocus = True
        Me.qtxtClassFrom5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits
        Me.qtxtClassFrom5.Editable = True
        Me.qtxtClassFrom5.EnforceLowerCase = False
        Me.qtxtClassFrom5.EnforceNormalCase = False
        Me.qtxtClassFrom5.EnforceUpperCase = True
        Me.qtxtClassFrom5.HasAssociateLabel = False
        Me.qtxtClassFrom5.Location = New System.Drawing.Point(552, 19)
        Me.qtxtClassFrom5.MaxLength = 2
        Me.qtxtClassFrom5.MoneyPrecision = 2
        Me.qtxtClassFrom5.Name = "qtxtClassFrom5"
        Me.qtxtClassFrom5.Size = New System.Drawing.Size(38, 20)
        Me.qtxtClassFrom5.TabIndex = 12
        '
        'qtxtClassFrom6
        '
        Me.qtxtClassFrom6.AllowNegativeNumbers = False
        Me.qtxtClassFrom6.AssociateLabel = Nothing
        Me.qtxtClassFrom6.AssociateLabelAutoSize = False
        Me.qtxtClassFrom6.AssociateLabelHighlightOnFocus = False
        Me.qtxtClassFrom6.AssociateLabelPadding = 0
        Me.qtxtClassFrom6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtClassFrom6.AssociateLabelText = Nothing
        Me.qtxtClassFrom6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassFrom6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassFrom6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtClassFrom6.ChangeBackColorOnFocus = True
        Me.qtxtClassFrom6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits
        Me.qtxtClassFrom6.Editable = True
        Me.qtxtClassFrom6.EnforceLowerCase = False
        Me.qtxtClassFrom6.EnforceNormalCase = False
        Me.qtxtClassFrom6.EnforceUpperCase = True
        Me.qtxtClassFrom6.HasAssociateLabel = False
        Me.qtxtClassFrom6.Location = New System.Drawing.Point(123, 45)
        Me.qtxtClassFrom6.MaxLength = 2
        Me.qtxtClassFrom6.MoneyPrecision = 2
        Me.qtxtClassFrom6.Name = "qtxtClassFrom6"
        Me.qtxtClassFrom6.Size = New System.Drawing.Size(38, 20)
        Me.qtxtClassFrom6.TabIndex = 15
        '
        'qtxtClassTo6
        '
        Me.qtxtClassTo6.AllowNegativeNumbers = False
        Me.qtxtClassTo6.AssociateLabel = Nothing
        Me.qtxtClassTo6.AssociateLabelAutoSize = False
        Me.qtxtClassTo6.AssociateLabelHighlightOnFocus = False
        Me.qtxtClassTo6.AssociateLabelPadding = 0
        Me.qtxtClassTo6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtClassTo6.AssociateLabelText = Nothing
        Me.qtxtClassTo6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassTo6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassTo6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtClassTo6.ChangeBackColorOnFocus = True
        Me.qtxtClassTo6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits
        Me.qtxtClassTo6.Editable = True
        Me.qtxtClassTo6.EnforceLowerCase = False
        Me.qtxtClassTo6.EnforceNormalCase = False
        Me.qtxtClassTo6.EnforceUpperCase = True
        Me.qtxtClassTo6.HasAssociateLabel = False
        Me.qtxtClassTo6.Location = New System.Drawing.Point(171, 45)
        Me.qtxtClassTo6.MaxLength = 2
        Me.qtxtClassTo6.MoneyPrecision = 2
        Me.qtxtClassTo6.Name = "qtxtClassTo6"
        Me.qtxtClassTo6.Size = New System.Drawing.Size(38, 20)
        Me.qtxtClassTo6.TabIndex = 17
        '
        'qtxtClassTo5
        '
        Me.qtxtClassTo5.AllowNegativeNumbers = False
        Me.qtxtClassTo5.AssociateLabel = Nothing
        Me.qtxtClassTo5.AssociateLabelAutoSize = False
        Me.qtxtClassTo5.AssociateLabelHighlightOnFocus = False
        Me.qtxtClassTo5.AssociateLabelPadding = 0
        Me.qtxtClassTo5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtClassTo5.AssociateLabelText = Nothing
        Me.qtxtClassTo5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassTo5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassTo5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtClassTo5.ChangeBackColorOnFocus = True
        Me.qtxtClassTo5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits
        Me.qtxtClassTo5.Editable = True
        Me.qtxtClassTo5.EnforceLowerCase = False
        Me.qtxtClassTo5.EnforceNormalCase = False
        Me.qtxtClassTo5.EnforceUpperCase = True
        Me.qtxtClassTo5.HasAssociateLabel = False
        Me.qtxtClassTo5.Location = New System.Drawing.Point(600, 19)
        Me.qtxtClassTo5.MaxLength = 2
        Me.qtxtClassTo5.MoneyPrecision = 2
        Me.qtxtClassTo5.Name = "qtxtClassTo5"
        Me.qtxtClassTo5.Size = New System.Drawing.Size(38, 20)
        Me.qtxtClassTo5.TabIndex = 14
        '
        'qtxtClassFrom3
        '
        Me.qtxtClassFrom3.AllowNegativeNumbers = False
        Me.qtxtClassFrom3.AssociateLabel = Nothing
        Me.qtxtClassFrom3.AssociateLabelAutoSize = False
        Me.qtxtClassFrom3.AssociateLabelHighlightOnFocus = False
        Me.qtxtClassFrom3.AssociateLabelPadding = 0
        Me.qtxtClassFrom3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtClassFrom3.AssociateLabelText = Nothing
        Me.qtxtClassFrom3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassFrom3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassFrom3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtClassFrom3.ChangeBackColorOnFocus = True
        Me.qtxtClassFrom3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits
        Me.qtxtClassFrom3.Editable = True
        Me.qtxtClassFrom3.EnforceLowerCase = False
        Me.qtxtClassFrom3.EnforceNormalCase = False
        Me.qtxtClassFrom3.EnforceUpperCase = True
        Me.qtxtClassFrom3.HasAssociateLabel = False
        Me.qtxtClassFrom3.Location = New System.Drawing.Point(337, 19)
        Me.qtxtClassFrom3.MaxLength = 2
        Me.qtxtClassFrom3.MoneyPrecision = 2
        Me.qtxtClassFrom3.Name = "qtxtClassFrom3"
        Me.qtxtClassFrom3.Size = New System.Drawing.Size(38, 20)
        Me.qtxtClassFrom3.TabIndex = 6
        '
        'qtxtClassFrom4
        '
        Me.qtxtClassFrom4.AllowNegativeNumbers = False
        Me.qtxtClassFrom4.AssociateLabel = Nothing
        Me.qtxtClassFrom4.AssociateLabelAutoSize = False
        Me.qtxtClassFrom4.AssociateLabelHighlightOnFocus = False
        Me.qtxtClassFrom4.AssociateLabelPadding = 0
        Me.qtxtClassFrom4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtClassFrom4.AssociateLabelText = Nothing
        Me.qtxtClassFrom4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassFrom4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassFrom4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtClassFrom4.ChangeBackColorOnFocus = True
        Me.qtxtClassFrom4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits
        Me.qtxtClassFrom4.Editable = True
        Me.qtxtClassFrom4.EnforceLowerCase = False
        Me.qtxtClassFrom4.EnforceNormalCase = False
        Me.qtxtClassFrom4.EnforceUpperCase = True
        Me.qtxtClassFrom4.HasAssociateLabel = False
        Me.qtxtClassFrom4.Location = New System.Drawing.Point(444, 19)
        Me.qtxtClassFrom4.MaxLength = 2
        Me.qtxtClassFrom4.MoneyPrecision = 2
        Me.qtxtClassFrom4.Name = "qtxtClassFrom4"
        Me.qtxtClassFrom4.Size = New System.Drawing.Size(38, 20)
        Me.qtxtClassFrom4.TabIndex = 9
        '
        'qtxtClassTo4
        '
        Me.qtxtClassTo4.AllowNegativeNumbers = False
        Me.qtxtClassTo4.AssociateLabel = Nothing
        Me.qtxtClassTo4.AssociateLabelAutoSize = False
        Me.qtxtClassTo4.AssociateLabelHighlightOnFocus = False
        Me.qtxtClassTo4.AssociateLabelPadding = 0
        Me.qtxtClassTo4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtClassTo4.AssociateLabelText = Nothing
        Me.qtxtClassTo4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassTo4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassTo4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtClassTo4.ChangeBackColorOnFocus = True
        Me.qtxtClassTo4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits
        Me.qtxtClassTo4.Editable = True
        Me.qtxtClassTo4.EnforceLowerCase = False
        Me.qtxtClassTo4.EnforceNormalCase = False
        Me.qtxtClassTo4.EnforceUpperCase = True
        Me.qtxtClassTo4.HasAssociateLabel = False
        Me.qtxtClassTo4.Location = New System.Drawing.Point(492, 19)
        Me.qtxtClassTo4.MaxLength = 2
        Me.qtxtClassTo4.MoneyPrecision = 2
        Me.qtxtClassTo4.Name = "qtxtClassTo4"
        Me.qtxtClassTo4.Size = New System.Drawing.Size(38, 20)
        Me.qtxtClassTo4.TabIndex = 11
        '
        'qtxtClassTo3
        '
        Me.qtxtClassTo3.AllowNegativeNumbers = False
        Me.qtxtClassTo3.AssociateLabel = Nothing
        Me.qtxtClassTo3.AssociateLabelAutoSize = False
        Me.qtxtClassTo3.AssociateLabelHighlightOnFocus = False
        Me.qtxtClassTo3.AssociateLabelPadding = 0
        Me.qtxtClassTo3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtClassTo3.AssociateLabelText = Nothing
        Me.qtxtClassTo3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassTo3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassTo3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtClassTo3.ChangeBackColorOnFocus = True
        Me.qtxtClassTo3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits
        Me.qtxtClassTo3.Editable = True
        Me.qtxtClassTo3.EnforceLowerCase = False
        Me.qtxtClassTo3.EnforceNormalCase = False
        Me.qtxtClassTo3.EnforceUpperCase = True
        Me.qtxtClassTo3.HasAssociateLabel = False
        Me.qtxtClassTo3.Location = New System.Drawing.Point(385, 19)
        Me.qtxtClassTo3.MaxLength = 2
        Me.qtxtClassTo3.MoneyPrecision = 2
        Me.qtxtClassTo3.Name = "qtxtClassTo3"
        Me.qtxtClassTo3.Size = New System.Drawing.Size(38, 20)
        Me.qtxtClassTo3.TabIndex = 8
        '
        'qtxtClassFrom1
        '
        Me.qtxtClassFrom1.AllowNegativeNumbers = False
        Me.qtxtClassFrom1.AssociateLabel = Nothing
        Me.qtxtClassFrom1.AssociateLabelAutoSize = False
        Me.qtxtClassFrom1.AssociateLabelHighlightOnFocus = False
        Me.qtxtClassFrom1.AssociateLabelPadding = 0
        Me.qtxtClassFrom1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtClassFrom1.AssociateLabelText = Nothing
        Me.qtxtClassFrom1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassFrom1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassFrom1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtClassFrom1.ChangeBackColorOnFocus = True
        Me.qtxtClassFrom1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits
        Me.qtxtClassFrom1.Editable = True
        Me.qtxtClassFrom1.EnforceLowerCase = False
        Me.qtxtClassFrom1.EnforceNormalCase = False
        Me.qtxtClassFrom1.EnforceUpperCase = True
        Me.qtxtClassFrom1.HasAssociateLabel = False
        Me.qtxtClassFrom1.Location = New System.Drawing.Point(123, 19)
        Me.qtxtClassFrom1.MaxLength = 2
        Me.qtxtClassFrom1.MoneyPrecision = 2
        Me.qtxtClassFrom1.Name = "qtxtClassFrom1"
        Me.qtxtClassFrom1.Size = New System.Drawing.Size(38, 20)
        Me.qtxtClassFrom1.TabIndex = 0
        '
        'qtxtClassFrom2
        '
        Me.qtxtClassFrom2.AllowNegativeNumbers = False
        Me.qtxtClassFrom2.AssociateLabel = Nothing
        Me.qtxtClassFrom2.AssociateLabelAutoSize = False
        Me.qtxtClassFrom2.AssociateLabelHighlightOnFocus = False
        Me.qtxtClassFrom2.AssociateLabelPadding = 0
        Me.qtxtClassFrom2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtClassFrom2.AssociateLabelText = Nothing
        Me.qtxtClassFrom2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassFrom2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassFrom2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtClassFrom2.ChangeBackColorOnFocus = True
        Me.qtxtClassFrom2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits
        Me.qtxtClassFrom2.Editable = True
        Me.qtxtClassFrom2.EnforceLowerCase = False
        Me.qtxtClassFrom2.EnforceNormalCase = False
        Me.qtxtClassFrom2.EnforceUpperCase = True
        Me.qtxtClassFrom2.HasAssociateLabel = False
        Me.qtxtClassFrom2.Location = New System.Drawing.Point(230, 19)
        Me.qtxtClassFrom2.MaxLength = 2
        Me.qtxtClassFrom2.MoneyPrecision = 2
        Me.qtxtClassFrom2.Name = "qtxtClassFrom2"
        Me.qtxtClassFrom2.Size = New System.Drawing.Size(38, 20)
        Me.qtxtClassFrom2.TabIndex = 3
        '
        'qtxtClassTo2
        '
        Me.qtxtClassTo2.AllowNegativeNumbers = False
        Me.qtxtClassTo2.AssociateLabel = Nothing
        Me.qtxtClassTo2.AssociateLabelAutoSize = False
        Me.qtxtClassTo2.AssociateLabelHighlightOnFocus = False
        Me.qtxtClassTo2.AssociateLabelPadding = 0
        Me.qtxtClassTo2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtClassTo2.AssociateLabelText = Nothing
        Me.qtxtClassTo2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassTo2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassTo2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtClassTo2.ChangeBackColorOnFocus = True
        Me.qtxtClassTo2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits
        Me.qtxtClassTo2.Editable = True
        Me.qtxtClassTo2.EnforceLowerCase = False
        Me.qtxtClassTo2.EnforceNormalCase = False
        Me.qtxtClassTo2.EnforceUpperCase = True
        Me.qtxtClassTo2.HasAssociateLabel = False
        Me.qtxtClassTo2.Location = New System.Drawing.Point(278, 19)
        Me.qtxtClassTo2.MaxLength = 2
        Me.qtxtClassTo2.MoneyPrecision = 2
        Me.qtxtClassTo2.Name = "qtxtClassTo2"
        Me.qtxtClassTo2.Size = New System.Drawing.Size(38, 20)
        Me.qtxtClassTo2.TabIndex = 5
        '
        'qtxtClassTo1
        '
        Me.qtxtClassTo1.AllowNegativeNumbers = False
        Me.qtxtClassTo1.AssociateLabel = Nothing
        Me.qtxtClassTo1.AssociateLabelAutoSize = False
        Me.qtxtClassTo1.AssociateLabelHighlightOnFocus = False
        Me.qtxtClassTo1.AssociateLabelPadding = 0
        Me.qtxtClassTo1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtClassTo1.AssociateLabelText = Nothing
        Me.qtxtClassTo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassTo1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtClassTo1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtClassTo1.ChangeBackColorOnFocus = True
        Me.qtxtClassTo1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits
        Me.qtxtClassTo1.Editable = True
        Me.qtxtClassTo1.EnforceLowerCase = False
        Me.qtxtClassTo1.EnforceNormalCase = False
        Me.qtxtClassTo1.EnforceUpperCase = True
        Me.qtxtClassTo1.HasAssociateLabel = False
        Me.qtxtClassTo1.Location = New System.Drawing.Point(171, 19)
        Me.qtxtClassTo1.MaxLength = 2
        Me.qtxtClassTo1.MoneyPrecision = 2
        Me.qtxtClassTo1.Name = "qtxtClassTo1"
        Me.qtxtClassTo1.Size = New System.Drawing.Size(38, 20)
        Me.qtxtClassTo1.TabIndex = 2
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.qtxtHeaderLine2Col10)
        Me.GroupBox2.Controls.Add(Me.qtxtHeaderLine1Col10)
        Me.GroupBox2.Controls.Add(Me.qtxtHeaderLine2Col9)
        Me.GroupBox2.Controls.Add(Me.qtxtHeaderLine1Col9)
        Me.GroupBox2.Controls.Add(Me.qtxtHeaderLine2Col8)
        Me.GroupBox2.Controls.Add(Me.qtxtHeaderLine1Col8)
        Me.GroupBox2.Controls.Add(Me.qtxtHeaderLine2Col7)
        Me.GroupBox2.Controls.Add(Me.qtxtHeaderLine1Col7)
        Me.GroupBox2.Controls.Add(Me.qtxtHeaderLine2Col6)
        Me.GroupBox2.Controls.Add(Me.qtxtHeaderLine1Col6)
        Me.GroupBox2.Controls.Add(Me.TeltanorLabel25)
        Me.GroupBox2.Controls.Add(Me.qtxtSubFromCol10)
        Me.GroupBox2.Controls.Add(Me.qtxtSubToCol10)
        Me.GroupBox2.Controls.Add(Me.TeltanorLabel26)
        Me.GroupBox2.Controls.Add(Me.qtxtSubFromCol6)
        Me.GroupBox2.Controls.Add(Me.qtxtSubToCol6)
        Me.GroupBox2.Controls.Add(Me.TeltanorLabel27)
        Me.GroupBox2.Controls.Add(Me.qtxtSubFromCol7)
        Me.GroupBox2.Controls.Add(Me.qtxtSubToCol7)
        Me.GroupBox2.Controls.Add(Me.TeltanorLabel28)
        Me.GroupBox2.Controls.Add(Me.qtxtSubFromCol9)
        Me.GroupBox2.Controls.Add(Me.qtxtSubToCol9)
        Me.GroupBox2.Controls.Add(Me.TeltanorLabel29)
        Me.GroupBox2.Controls.Add(Me.qtxtSubFromCol8)
        Me.GroupBox2.Controls.Add(Me.qtxtSubToCol8)
        Me.GroupBox2.Controls.Add(Me.TeltanorLabel30)
        Me.GroupBox2.Controls.Add(Me.TeltanorLabel31)
        Me.GroupBox2.Controls.Add(Me.TeltanorLabel32)
        Me.GroupBox2.Controls.Add(Me.TeltanorLabel33)
        Me.GroupBox2.Controls.Add(Me.TeltanorLabel34)
        Me.GroupBox2.Controls.Add(Me.TeltanorLabel35)
        Me.GroupBox2.Controls.Add(Me.TeltanorLabel36)
        Me.GroupBox2.Controls.Add(Me.TeltanorLabel37)
        Me.GroupBox2.Controls.Add(Me.qtxtHeaderLine2Col5)
        Me.GroupBox2.Controls.Add(Me.qtxtHeaderLine1Col5)
        Me.GroupBox2.Controls.Add(Me.qtxtHeaderLine2Col4)
        Me.GroupBox2.Controls.Add(Me.qtxtHeaderLine1Col4)
        Me.GroupBox2.Controls.Add(Me.qtxtHeaderLine2Col3)
        Me.GroupBox2.Controls.Add(Me.qtxtHeaderLine1Col3)
        Me.GroupBox2.Controls.Add(Me.qtxtHeaderLine2Col2)
        Me.GroupBox2.Controls.Add(Me.qtxtHeaderLine1Col2)
        Me.GroupBox2.Controls.Add(Me.qtxtHeaderLine2Col1)
        Me.GroupBox2.Controls.Add(Me.qtxtHeaderLine1Col1)
        Me.GroupBox2.Controls.Add(Me.TeltanorLabel24)
        Me.GroupBox2.Controls.Add(Me.qtxtSubFromCol5)
        Me.GroupBox2.Controls.Add(Me.qtxtSubToCol5)
        Me.GroupBox2.Controls.Add(Me.TeltanorLabel22)
        Me.GroupBox2.Controls.Add(Me.qtxtSubFromCol1)
        Me.GroupBox2.Controls.Add(Me.qtxtSubToCol1)
        Me.GroupBox2.Controls.Add(Me.TeltanorLabel21)
        Me.GroupBox2.Controls.Add(Me.qtxtSubFromCol2)
        Me.GroupBox2.Controls.Add(Me.qtxtSubToCol2)
        Me.GroupBox2.Controls.Add(Me.TeltanorLabel20)
        Me.GroupBox2.Controls.Add(Me.qtxtSubFromCol4)
        Me.GroupBox2.Controls.Add(Me.qtxtSubToCol4)
        Me.GroupBox2.Controls.Add(Me.TeltanorLabel19)
        Me.GroupBox2.Controls.Add(Me.qtxtSubFromCol3)
        Me.GroupBox2.Controls.Add(Me.qtxtSubToCol3)
        Me.GroupBox2.Controls.Add(Me.TeltanorLabel18)
        Me.GroupBox2.Controls.Add(Me.TeltanorLabel17)
        Me.GroupBox2.Controls.Add(Me.TeltanorLabel16)
        Me.GroupBox2.Controls.Add(Me.TeltanorLabel15)
        Me.GroupBox2.Controls.Add(Me.TeltanorLabel14)
        Me.GroupBox2.Controls.Add(Me.TeltanorLabel13)
        Me.GroupBox2.Controls.Add(Me.TeltanorLabel12)
        Me.GroupBox2.Controls.Add(Me.TeltanorLabel4)
        Me.GroupBox2.Location = New System.Drawing.Point(31, 173)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(676, 234)
        Me.GroupBox2.TabIndex = 466
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Column Definitions"
        '
        'qtxtHeaderLine2Col10
        '
        Me.qtxtHeaderLine2Col10.AllowNegativeNumbers = False
        Me.qtxtHeaderLine2Col10.AssociateLabel = Nothing
        Me.qtxtHeaderLine2Col10.AssociateLabelAutoSize = False
        Me.qtxtHeaderLine2Col10.AssociateLabelHighlightOnFocus = False
        Me.qtxtHeaderLine2Col10.AssociateLabelPadding = 0
        Me.qtxtHeaderLine2Col10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtHeaderLine2Col10.AssociateLabelText = Nothing
        Me.qtxtHeaderLine2Col10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHeaderLine2Col10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHeaderLine2Col10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtHeaderLine2Col10.ChangeBackColorOnFocus = True
        Me.qtxtHeaderLine2Col10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.General
        Me.qtxtHeaderLine2Col10.Editable = True
        Me.qtxtHeaderLine2Col10.EnforceLowerCase = False
        Me.qtxtHeaderLine2Col10.EnforceNormalCase = False
        Me.qtxtHeaderLine2Col10.EnforceUpperCase = False
        Me.qtxtHeaderLine2Col10.HasAssociateLabel = False
        Me.qtxtHeaderLine2Col10.Location = New System.Drawing.Point(551, 170)
        Me.qtxtHeaderLine2Col10.MaxLength = 8
        Me.qtxtHeaderLine2Col10.MoneyPrecision = 2
        Me.qtxtHeaderLine2Col10.Name = "qtxtHeaderLine2Col10"
        Me.qtxtHeaderLine2Col10.Size = New System.Drawing.Size(95, 20)
        Me.qtxtHeaderLine2Col10.TabIndex = 46
        '
        'qtxtHeaderLine1Col10
        '
        Me.qtxtHeaderLine1Col10.AllowNegativeNumbers = False
        Me.qtxtHeaderLine1Col10.AssociateLabel = Nothing
        Me.qtxtHeaderLine1Col10.AssociateLabelAutoSize = False
        Me.qtxtHeaderLine1Col10.AssociateLabelHighlightOnFocus = False
        Me.qtxtHeaderLine1Col10.AssociateLabelPadding = 0
        Me.qtxtHeaderLine1Col10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtHeaderLine1Col10.AssociateLabelText = Nothing
        Me.qtxtHeaderLine1Col10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHeaderLine1Col10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHeaderLine1Col10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtHeaderLine1Col10.ChangeBackColorOnFocus = True
        Me.qtxtHeaderLine1Col10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.General
        Me.qtxtHeaderLine1Col10.Editable = True
        Me.qtxtHeaderLine1Col10.EnforceLowerCase = False
        Me.qtxtHeaderLine1Col10.EnforceNormalCase = False
        Me.qtxtHeaderLine1Col10.EnforceUpperCase = False
        Me.qtxtHeaderLine1Col10.HasAssociateLabel = False
        Me.qtxtHeaderLine1Col10.Location = New System.Drawing.Point(551, 146)
        Me.qtxtHeaderLine1Col10.MaxLength = 8
        Me.qtxtHeaderLine1Col10.MoneyPrecision = 2
        Me.qtxtHeaderLine1Col10.Name = "qtxtHeaderLine1Col10"
        Me.qtxtHeaderLine1Col10.Size = New System.Drawing.Size(95, 20)
        Me.qtxtHeaderLine1Col10.TabIndex = 45
        '
        'qtxtHeaderLine2Col9
        '
        Me.qtxtHeaderLine2Col9.AllowNegativeNumbers = False
        Me.qtxtHeaderLine2Col9.AssociateLabel = Nothing
        Me.qtxtHeaderLine2Col9.AssociateLabelAutoSize = False
        Me.qtxtHeaderLine2Col9.AssociateLabelHighlightOnFocus = False
        Me.qtxtHeaderLine2Col9.AssociateLabelPadding = 0
        Me.qtxtHeaderLine2Col9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtHeaderLine2Col9.AssociateLabelText = Nothing
        Me.qtxtHeaderLine2Col9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHeaderLine2Col9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHeaderLine2Col9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtHeaderLine2Col9.ChangeBackColorOnFocus = True
        Me.qtxtHeaderLine2Col9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.General
        Me.qtxtHeaderLine2Col9.Editable = True
        Me.qtxtHeaderLine2Col9.EnforceLowerCase = False
        Me.qtxtHeaderLine2Col9.EnforceNormalCase = False
        Me.qtxtHeaderLine2Col9.EnforceUpperCase = False
        Me.qtxtHeaderLine2Col9.HasAssociateLabel = False
        Me.qtxtHeaderLine2Col9.Location = New System.Drawing.Point(444, 170)
        Me.qtxtHeaderLine2Col9.MaxLength = 8
        Me.qtxtHeaderLine2Col9.MoneyPrecision = 2
        Me.qtxtHeaderLine2Col9.Name = "qtxtHeaderLine2Col9"
        Me.qtxtHeaderLine2Col9.Size = New System.Drawing.Size(95, 20)
        Me.qtxtHeaderLine2Col9.TabIndex = 41
        '
        'qtxtHeaderLine1Col9
        '
        Me.qtxtHeaderLine1Col9.AllowNegativeNumbers = False
        Me.qtxtHeaderLine1Col9.AssociateLabel = Nothing
        Me.qtxtHeaderLine1Col9.AssociateLabelAutoSize = False
        Me.qtxtHeaderLine1Col9.AssociateLabelHighlightOnFocus = False
        Me.qtxtHeaderLine1Col9.AssociateLabelPadding = 0
        Me.qtxtHeaderLine1Col9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtHeaderLine1Col9.AssociateLabelText = Nothing
        Me.qtxtHeaderLine1Col9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHeaderLine1Col9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHeaderLine1Col9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtHeaderLine1Col9.ChangeBackColorOnFocus = True
        Me.qtxtHeaderLine1Col9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.General
        Me.qtxtHeaderLine1Col9.Editable = True
        Me.qtxtHeaderLine1Col9.EnforceLowerCase = False
        Me.qtxtHeaderLine1Col9.EnforceNormalCase = False
        Me.qtxtHeaderLine1Col9.EnforceUpperCase = False
        Me.qtxtHeaderLine1Col9.HasAssociateLabel = False
        Me.qtxtHeaderLine1Col9.Location = New System.Drawing.Point(444, 146)
        Me.qtxtHeaderLine1Col9.MaxLength = 8
        Me.qtxtHeaderLine1Col9.MoneyPrecision = 2
        Me.qtxtHeaderLine1Col9.Name = "qtxtHeaderLine1Col9"
        Me.qtxtHeaderLine1Col9.Size = New System.Drawing.Size(95, 20)
        Me.qtxtHeaderLine1Col9.TabIndex = 40
        '
        'qtxtHeaderLine2Col8
        '
        Me.qtxtHeaderLine2Col8.AllowNegativeNumbers = False
        Me.qtxtHeaderLine2Col8.AssociateLabel = Nothing
        Me.qtxtHeaderLine2Col8.AssociateLabelAutoSize = False
        Me.qtxtHeaderLine2Col8.AssociateLabelHighlightOnFocus = False
        Me.qtxtHeaderLine2Col8.AssociateLabelPadding = 0
        Me.qtxtHeaderLine2Col8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtHeaderLine2Col8.AssociateLabelText = Nothing
        Me.qtxtHeaderLine2Col8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHeaderLine2Col8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHeaderLine2Col8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtHeaderLine2Col8.ChangeBackColorOnFocus = True
        Me.qtxtHeaderLine2Col8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.General
        Me.qtxtHeaderLine2Col8.Editable = True
        Me.qtxtHeaderLine2Col8.EnforceLowerCase = False
        Me.qtxtHeaderLine2Col8.EnforceNormalCase = False
        Me.qtxtHeaderLine2Col8.EnforceUpperCase = False
        Me.qtxtHeaderLine2Col8.HasAssociateLabel = False
        Me.qtxtHeaderLine2Col8.Location = New System.Drawing.Point(337, 170)
        Me.qtxtHeaderLine2Col8.MaxLength = 8
        Me.qtxtHeaderLine2Col8.MoneyPrecision = 2
        Me.qtxtHeaderLine2Col8.Name = "qtxtHeaderLine2Col8"
        Me.qtxtHeaderLine2Col8.Size = New System.Drawing.Size(95, 20)
        Me.qtxtHeaderLine2Col8.TabIndex = 36
        '
        'qtxtHeaderLine1Col8
        '
        Me.qtxtHeaderLine1Col8.AllowNegativeNumbers = False
        Me.qtxtHeaderLine1Col8.AssociateLabel = Nothing
        Me.qtxtHeaderLine1Col8.AssociateLabelAutoSize = False
        Me.qtxtHeaderLine1Col8.AssociateLabelHighlightOnFocus = False
        Me.qtxtHeaderLine1Col8.AssociateLabelPadding = 0
        Me.qtxtHeaderLine1Col8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtHeaderLine1Col8.AssociateLabelText = Nothing
        Me.qtxtHeaderLine1Col8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHeaderLine1Col8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHeaderLine1Col8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtHeaderLine1Col8.ChangeBackColorOnFocus = True
        Me.qtxtHeaderLine1Col8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.General
        Me.qtxtHeaderLine1Col8.Editable = True
        Me.qtxtHeaderLine1Col8.EnforceLowerCase = False
        Me.qtxtHeaderLine1Col8.EnforceNormalCase = False
        Me.qtxtHeaderLine1Col8.EnforceUpperCase = False
        Me.qtxtHeaderLine1Col8.HasAssociateLabel = False
        Me.qtxtHeaderLine1Col8.Location = New System.Drawing.Point(337, 146)
        Me.qtxtHeaderLine1Col8.MaxLength = 8
        Me.qtxtHeaderLine1Col8.MoneyPrecision = 2
        Me.qtxtHeaderLine1Col8.Name = "qtxtHeaderLine1Col8"
        Me.qtxtHeaderLine1Col8.Size = New System.Drawing.Size(95, 20)
        Me.qtxtHeaderLine1Col8.TabIndex = 35
        '
        'qtxtHeaderLine2Col7
        '
        Me.qtxtHeaderLine2Col7.AllowNegativeNumbers = False
        Me.qtxtHeaderLine2Col7.AssociateLabel = Nothing
        Me.qtxtHeaderLine2Col7.AssociateLabelAutoSize = False
        Me.qtxtHeaderLine2Col7.AssociateLabelHighlightOnFocus = False
        Me.qtxtHeaderLine2Col7.AssociateLabelPadding = 0
        Me.qtxtHeaderLine2Col7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtHeaderLine2Col7.AssociateLabelText = Nothing
        Me.qtxtHeaderLine2Col7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHeaderLine2Col7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHeaderLine2Col7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtHeaderLine2Col7.ChangeBackColorOnFocus = True
        Me.qtxtHeaderLine2Col7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.General
        Me.qtxtHeaderLine2Col7.Editable = True
        Me.qtxtHeaderLine2Col7.EnforceLowerCase = False
        Me.qtxtHeaderLine2Col7.EnforceNormalCase = False
        Me.qtxtHeaderLine2Col7.EnforceUpperCase = False
        Me.qtxtHeaderLine2Col7.HasAssociateLabel = False
        Me.qtxtHeaderLine2Col7.Location = New System.Drawing.Point(230, 170)
        Me.qtxtHeaderLine2Col7.MaxLength = 8
        Me.qtxtHeaderLine2Col7.MoneyPrecision = 2
        Me.qtxtHeaderLine2Col7.Name = "qtxtHeaderLine2Col7"
        Me.qtxtHeaderLine2Col7.Size = New System.Drawing.Size(95, 20)
        Me.qtxtHeaderLine2Col7.TabIndex = 31
        '
        'qtxtHeaderLine1Col7
        '
        Me.qtxtHeaderLine1Col7.AllowNegativeNumbers = False
        Me.qtxtHeaderLine1Col7.AssociateLabel = Nothing
        Me.qtxtHeaderLine1Col7.AssociateLabelAutoSize = False
        Me.qtxtHeaderLine1Col7.AssociateLabelHighlightOnFocus = False
        Me.qtxtHeaderLine1Col7.AssociateLabelPadding = 0
        Me.qtxtHeaderLine1Col7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtHeaderLine1Col7.AssociateLabelText = Nothing
        Me.qtxtHeaderLine1Col7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHeaderLine1Col7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHeaderLine1Col7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtHeaderLine1Col7.ChangeBackColorOnFocus = True
        Me.qtxtHeaderLine1Col7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.General
        Me.qtxtHeaderLine1Col7.Editable = True
        Me.qtxtHeaderLine1Col7.EnforceLowerCase = False
        Me.qtxtHeaderLine1Col7.EnforceNormalCase = False
        Me.qtxtHeaderLine1Col7.EnforceUpperCase = False
        Me.qtxtHeaderLine1Col7.HasAssociateLabel = False
        Me.qtxtHeaderLine1Col7.Location = New System.Drawing.Point(230, 146)
        Me.qtxtHeaderLine1Col7.MaxLength = 8
        Me.qtxtHeaderLine1Col7.MoneyPrecision = 2
        Me.qtxtHeaderLine1Col7.Name = "qtxtHeaderLine1Col7"
        Me.qtxtHeaderLine1Col7.Size = New System.Drawing.Size(95, 20)
        Me.qtxtHeaderLine1Col7.TabIndex = 30
        '
        'qtxtHeaderLine2Col6
        '
        Me.qtxtHeaderLine2Col6.AllowNegativeNumbers = False
        Me.qtxtHeaderLine2Col6.AssociateLabel = Nothing
        Me.qtxtHeaderLine2Col6.AssociateLabelAutoSize = False
        Me.qtxtHeaderLine2Col6.AssociateLabelHighlightOnFocus = False
        Me.qtxtHeaderLine2Col6.AssociateLabelPadding = 0
        Me.qtxtHeaderLine2Col6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtHeaderLine2Col6.AssociateLabelText = Nothing
        Me.qtxtHeaderLine2Col6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHeaderLine2Col6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHeaderLine2Col6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtHeaderLine2Col6.ChangeBackColorOnFocus = True
        Me.qtxtHeaderLine2Col6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.General
        Me.qtxtHeaderLine2Col6.Editable = True
        Me.qtxtHeaderLine2Col6.EnforceLowerCase = False
        Me.qtxtHeaderLine2Col6.EnforceNormalCase = False
        Me.qtxtHeaderLine2Col6.EnforceUpperCase = False
        Me.qtxtHeaderLine2Col6.HasAssociateLabel = False
        Me.qtxtHeaderLine2Col6.Location = New System.Drawing.Point(123, 170)
        Me.qtxtHeaderLine2Col6.MaxLength = 8
        Me.qtxtHeaderLine2Col6.MoneyPrecision = 2
        Me.qtxtHeaderLine2Col6.Name = "qtxtHeaderLine2Col6"
        Me.qtxtHeaderLine2Col6.Size = New System.Drawing.Size(95, 20)
        Me.qtxtHeaderLine2Col6.TabIndex = 26
        '
        'qtxtHeaderLine1Col6
        '
        Me.qtxtHeaderLine1Col6.AllowNegativeNumbers = False
        Me.qtxtHeaderLine1Col6.AssociateLabel = Nothing
        Me.qtxtHeaderLine1Col6.AssociateLabelAutoSize = False
        Me.qtxtHeaderLine1Col6.AssociateLabelHighlightOnFocus = False
        Me.qtxtHeaderLine1Col6.AssociateLabelPadding = 0
        Me.qtxtHeaderLine1Col6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtHeaderLine1Col6.AssociateLabelText = Nothing
        Me.qtxtHeaderLine1Col6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHeaderLine1Col6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHeaderLine1Col6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtHeaderLine1Col6.ChangeBackColorOnFocus = True
        Me.qtxtHeaderLine1Col6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.General
        Me.qtxtHeaderLine1Col6.Editable = True
        Me.qtxtHeaderLine1Col6.EnforceLowerCase = False
        Me.qtxtHeaderLine1Col6.EnforceNormalCase = False
        Me.qtxtHeaderLine1Col6.EnforceUpperCase = False
        Me.qtxtHeaderLine1Col6.HasAssociateLabel = False
        Me.qtxtHeaderLine1Col6.Location = New System.Drawing.Point(123, 146)
        Me.qtxtHeaderLine1Col6.MaxLength = 8
        Me.qtxtHeaderLine1Col6.MoneyPrecision = 2
        Me.qtxtHeaderLine1Col6.Name = "qtxtHeaderLine1Col6"
        Me.qtxtHeaderLine1Col6.Size = New System.Drawing.Size(95, 20)
        Me.qtxtHeaderLine1Col6.TabIndex = 25
        '
        'TeltanorLabel25
        '
        Me.TeltanorLabel25.AutoSize = True
        Me.TeltanorLabel25.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel25.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel25.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel25.Location = New System.Drawing.Point(597, 198)
        Me.TeltanorLabel25.Name = "TeltanorLabel25"
        Me.TeltanorLabel25.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel25.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel25.TabIndex = 48
        Me.TeltanorLabel25.Text = "-"
        Me.TeltanorLabel25.WillDrawBorder = True
        '
        'qtxtSubFromCol10
        '
        Me.qtxtSubFromCol10.AllowNegativeNumbers = False
        Me.qtxtSubFromCol10.AssociateLabel = Nothing
        Me.qtxtSubFromCol10.AssociateLabelAutoSize = False
        Me.qtxtSubFromCol10.AssociateLabelHighlightOnFocus = False
        Me.qtxtSubFromCol10.AssociateLabelPadding = 0
        Me.qtxtSubFromCol10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtSubFromCol10.AssociateLabelText = Nothing
        Me.qtxtSubFromCol10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSubFromCol10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSubFromCol10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSubFromCol10.ChangeBackColorOnFocus = True
        Me.qtxtSubFromCol10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits
        Me.qtxtSubFromCol10.Editable = True
        Me.qtxtSubFromCol10.EnforceLowerCase = False
        Me.qtxtSubFromCol10.EnforceNormalCase = False
        Me.qtxtSubFromCol10.EnforceUpperCase = True
        Me.qtxtSubFromCol10.HasAssociateLabel = False
        Me.qtxtSubFromCol10.Location = New System.Drawing.Point(552, 195)
        Me.qtxtSubFromCol10.MaxLength = 2
        Me.qtxtSubFromCol10.MoneyPrecision = 2
        Me.qtxtSubFromCol10.Name = "qtxtSubFromCol10"
        Me.qtxtSubFromCol10.Size = New System.Drawing.Size(38, 20)
        Me.qtxtSubFromCol10.TabIndex = 47
        '
        'qtxtSubToCol10
        '
        Me.qtxtSubToCol10.AllowNegativeNumbers = False
        Me.qtxtSubToCol10.AssociateLabel = Nothing
        Me.qtxtSubToCol10.AssociateLabelAutoSize = False
        Me.qtxtSubToCol10.AssociateLabelHighlightOnFocus = False
        Me.qtxtSubToCol10.AssociateLabelPadding = 0
        Me.qtxtSubToCol10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtSubToCol10.AssociateLabelText = Nothing
        Me.qtxtSubToCol10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSubToCol10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSubToCol10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSubToCol10.ChangeBackColorOnFocus = True
        Me.qtxtSubToCol10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits
        Me.qtxtSubToCol10.Editable = True
        Me.qtxtSubToCol10.EnforceLowerCase = False
        Me.qtxtSubToCol10.EnforceNormalCase = False
        Me.qtxtSubToCol10.EnforceUpperCase = True
        Me.qtxtSubToCol10.HasAssociateLabel = False
        Me.qtxtSubToCol10.Location = New System.Drawing.Point(609, 195)
        Me.qtxtSubToCol10.MaxLength = 2
        Me.qtxtSubToCol10.MoneyPrecision = 2
        Me.qtxtSubToCol10.Name = "qtxtSubToCol10"
        Me.qtxtSubToCol10.Size = New System.Drawing.Size(38, 20)
        Me.qtxtSubToCol10.TabIndex = 49
        '
        'TeltanorLabel26
        '
        Me.TeltanorLabel26.AutoSize = True
        Me.TeltanorLabel26.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel26.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel26.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel26.Location = New System.Drawing.Point(168, 199)
        Me.TeltanorLabel26.Name = "TeltanorLabel26"
        Me.TeltanorLabel26.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel26.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel26.TabIndex = 28
        Me.TeltanorLabel26.Text = "-"
        Me.TeltanorLabel26.WillDrawBorder = True
        '
        'qtxtSubFromCol6
        '
        Me.qtxtSubFromCol6.AllowNegativeNumbers = False
        Me.qtxtSubFromCol6.AssociateLabel = Nothing
        Me.qtxtSubFromCol6.AssociateLabelAutoSize = False
        Me.qtxtSubFromCol6.AssociateLabelHighlightOnFocus = False
        Me.qtxtSubFromCol6.AssociateLabelPadding = 0
        Me.qtxtSubFromCol6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtSubFromCol6.AssociateLabelText = Nothing
        Me.qtxtSubFromCol6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSubFromCol6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSubFromCol6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSubFromCol6.ChangeBackColorOnFocus = True
        Me.qtxtSubFromCol6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits
        Me.qtxtSubFromCol6.Editable = True
        Me.qtxtSubFromCol6.EnforceLowerCase = False
        Me.qtxtSubFromCol6.EnforceNormalCase = False
        Me.qtxtSubFromCol6.EnforceUpperCase = True
        Me.qtxtSubFromCol6.HasAssociateLabel = False
        Me.qtxtSubFromCol6.Location = New System.Drawing.Point(123, 196)
        Me.qtxtSubFromCol6.MaxLength = 2
        Me.qtxtSubFromCol6.MoneyPrecision = 2
        Me.qtxtSubFromCol6.Name = "qtxtSubFromCol6"
        Me.qtxtSubFromCol6.Size = New System.Drawing.Size(38, 20)
        Me.qtxtSubFromCol6.TabIndex = 27
        '
        'qtxtSubToCol6
        '
        Me.qtxtSubToCol6.AllowNegativeNumbers = False
        Me.qtxtSubToCol6.AssociateLabel = Nothing
        Me.qtxtSubToCol6.AssociateLabelAutoSize = False
        Me.qtxtSubToCol6.AssociateLabelHighlightOnFocus = False
        Me.qtxtSubToCol6.AssociateLabelPadding = 0
        Me.qtxtSubToCol6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtSubToCol6.AssociateLabelText = Nothing
        Me.qtxtSubToCol6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSubToCol6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSubToCol6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSubToCol6.ChangeBackColorOnFocus = True
        Me.qtxtSubToCol6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits
        Me.qtxtSubToCol6.Editable = True
        Me.qtxtSubToCol6.EnforceLowerCase = False
        Me.qtxtSubToCol6.EnforceNormalCase = False
        Me.qtxtSubToCol6.EnforceUpperCase = True
        Me.qtxtSubToCol6.HasAssociateLabel = False
        Me.qtxtSubToCol6.Location = New System.Drawing.Point(180, 196)
        Me.qtxtSubToCol6.MaxLength = 2
        Me.qtxtSubToCol6.MoneyPrecision = 2
        Me.qtxtSubToCol6.Name = "qtxtSubToCol6"
        Me.qtxtSubToCol6.Size = New System.Drawing.Size(38, 20)
        Me.qtxtSubToCol6.TabIndex = 29
        '
        'TeltanorLabel27
        '
        Me.TeltanorLabel27.AutoSize = True
        Me.TeltanorLabel27.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel27.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel27.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel27.Location = New System.Drawing.Point(275, 198)
        Me.TeltanorLabel27.Name = "TeltanorLabel27"
        Me.TeltanorLabel27.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel27.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel27.TabIndex = 33
        Me.TeltanorLabel27.Text = "-"
        Me.TeltanorLabel27.WillDrawBorder = True
        '
        'qtxtSubFromCol7
        '
        Me.qtxtSubFromCol7.AllowNegativeNumbers = False
        Me.qtxtSubFromCol7.AssociateLabel = Nothing
        Me.qtxtSubFromCol7.AssociateLabelAutoSize = False
        Me.qtxtSubFromCol7.AssociateLabelHighlightOnFocus = False
        Me.qtxtSubFromCol7.AssociateLabelPadding = 0
        Me.qtxtSubFromCol7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtSubFromCol7.AssociateLabelText = Nothing
        Me.qtxtSubFromCol7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSubFromCol7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSubFromCol7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSubFromCol7.ChangeBackColorOnFocus = True
        Me.qtxtSubFromCol7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits
        Me.qtxtSubFromCol7.Editable = True
        Me.qtxtSubFromCol7.EnforceLowerCase = False
        Me.qtxtSubFromCol7.EnforceNormalCase = False
        Me.qtxtSubFromCol7.EnforceUpperCase = True
        Me.qtxtSubFromCol7.HasAssociateLabel = False
        Me.qtxtSubFromCol7.Location = New System.Drawing.Point(230, 195)
        Me.qtxtSubFromCol7.MaxLength = 2
        Me.qtxtSubFromCol7.MoneyPrecision = 2
        Me.qtxtSubFromCol7.Name = "qtxtSubFromCol7"
        Me.qtxtSubFromCol7.Size = New System.Drawing.Size(38, 20)
        Me.qtxtSubFromCol7.TabIndex = 32
        '
        'qtxtSubToCol7
        '
        Me.qtxtSubToCol7.AllowNegativeNumbers = False
        Me.qtxtSubToCol7.AssociateLabel = Nothing
        Me.qtxtSubToCol7.AssociateLabelAutoSize = False
        Me.qtxtSubToCol7.AssociateLabelHighlightOnFocus = False
        Me.qtxtSubToCol7.AssociateLabelPadding = 0
        Me.qtxtSubToCol7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtSubToCol7.AssociateLabelText = Nothing
        Me.qtxtSubToCol7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSubToCol7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSubToCol7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSubToCol7.ChangeBackColorOnFocus = True
        Me.qtxtSubToCol7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits
        Me.qtxtSubToCol7.Editable = True
        Me.qtxtSubToCol7.EnforceLowerCase = False
        Me.qtxtSubToCol7.EnforceNormalCase = False
        Me.qtxtSubToCol7.EnforceUpperCase = True
        Me.qtxtSubToCol7.HasAssociateLabel = False
        Me.qtxtSubToCol7.Location = New System.Drawing.Point(287, 195)
        Me.qtxtSubToCol7.MaxLength = 2
        Me.qtxtSubToCol7.MoneyPrecision = 2
        Me.qtxtSubToCol7.Name = "qtxtSubToCol7"
        Me.qtxtSubToCol7.Size = New System.Drawing.Size(38, 20)
        Me.qtxtSubToCol7.TabIndex = 34
        '
        'TeltanorLabel28
        '
        Me.TeltanorLabel28.AutoSize = True
        Me.TeltanorLabel28.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel28.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel28.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel28.Location = New System.Drawing.Point(489, 198)
        Me.TeltanorLabel28.Name = "TeltanorLabel28"
        Me.TeltanorLabel28.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel28.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel28.TabIndex = 43
        Me.TeltanorLabel28.Text = "-"
        Me.TeltanorLabel28.WillDrawBorder = True
        '
        'qtxtSubFromCol9
        '
        Me.qtxtSubFromCol9.AllowNegativeNumbers = False
        Me.qtxtSubFromCol9.AssociateLabel = Nothing
        Me.qtxtSubFromCol9.AssociateLabelAutoSize = False
        Me.qtxtSubFromCol9.AssociateLabelHighlightOnFocus = False
        Me.qtxtSubFromCol9.AssociateLabelPadding = 0
        Me.qtxtSubFromCol9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtSubFromCol9.AssociateLabelText = Nothing
        Me.qtxtSubFromCol9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSubFromCol9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSubFromCol9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSubFromCol9.ChangeBackColorOnFocus = True
        Me.qtxtSubFromCol9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits
        Me.qtxtSubFromCol9.Editable = True
        Me.qtxtSubFromCol9.EnforceLowerCase = False
        Me.qtxtSubFromCol9.EnforceNormalCase = False
        Me.qtxtSubFromCol9.EnforceUpperCase = True
        Me.qtxtSubFromCol9.HasAssociateLabel = False
        Me.qtxtSubFromCol9.Location = New System.Drawing.Point(444, 195)
        Me.qtxtSubFromCol9.MaxLength = 2
        Me.qtxtSubFromCol9.MoneyPrecision = 2
        Me.qtxtSubFromCol9.Name = "qtxtSubFromCol9"
        Me.qtxtSubFromCol9.Size = New System.Drawing.Size(38, 20)
        Me.qtxtSubFromCol9.TabIndex = 42
        '
        'qtxtSubToCol9
        '
        Me.qtxtSubToCol9.AllowNegativeNumbers = False
        Me.qtxtSubToCol9.AssociateLabel = Nothing
        Me.qtxtSubToCol9.AssociateLabelAutoSize = False
        Me.qtxtSubToCol9.AssociateLabelHighlightOnFocus = False
        Me.qtxtSubToCol9.AssociateLabelPadding = 0
        Me.qtxtSubToCol9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtSubToCol9.AssociateLabelText = Nothing
        Me.qtxtSubToCol9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSubToCol9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSubToCol9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSubToCol9.ChangeBackColorOnFocus = True
        Me.qtxtSubToCol9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits
        Me.qtxtSubToCol9.Editable = True
        Me.qtxtSubToCol9.EnforceLowerCase = False
        Me.qtxtSubToCol9.EnforceNormalCase = False
        Me.qtxtSubToCol9.EnforceUpperCase = True
        Me.qtxtSubToCol9.HasAssociateLabel = False
        Me.qtxtSubToCol9.Location = New System.Drawing.Point(501, 195)
        Me.qtxtSubToCol9.MaxLength = 2
        Me.qtxtSubToCol9.MoneyPrecision = 2
        Me.qtxtSubToCol9.Name = "qtxtSubToCol9"
        Me.qtxtSubToCol9.Size = New System.Drawing.Size(38, 20)
        Me.qtxtSubToCol9.TabIndex = 44
        '
        'TeltanorLabel29
        '
        Me.TeltanorLabel29.AutoSize = True
        Me.TeltanorLabel29.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel29.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel29.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel29.Location = New System.Drawing.Point(382, 199)
        Me.TeltanorLabel29.Name = "TeltanorLabel29"
        Me.TeltanorLabel29.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel29.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel29.TabIndex = 38
        Me.TeltanorLabel29.Text = "-"
        Me.TeltanorLabel29.WillDrawBorder = True
        '
        'qtxtSubFromCol8
        '
        Me.qtxtSubFromCol8.AllowNegativeNumbers = False
        Me.qtxtSubFromCol8.AssociateLabel = Nothing
        Me.qtxtSubFromCol8.AssociateLabelAutoSize = False
        Me.qtxtSubFromCol8.AssociateLabelHighlightOnFocus = False
        Me.qtxtSubFromCol8.AssociateLabelPadding = 0
        Me.qtxtSubFromCol8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtSubFromCol8.AssociateLabelText = Nothing
        Me.qtxtSubFromCol8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSubFromCol8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSubFromCol8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSubFromCol8.ChangeBackColorOnFocus = True
        Me.qtxtSubFromCol8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits
        Me.qtxtSubFromCol8.Editable = True
        Me.qtxtSubFromCol8.EnforceLowerCase = False
        Me.qtxtSubFromCol8.EnforceNormalCase = False
        Me.qtxtSubFromCol8.EnforceUpperCase = True
        Me.qtxtSubFromCol8.HasAssociateLabel = False
        Me.qtxtSubFromCol8.Location = New System.Drawing.Point(337, 196)
        Me.qtxtSubFromCol8.MaxLength = 2
        Me.qtxtSubFromCol8.MoneyPrecision = 2
        Me.qtxtSubFromCol8.Name = "qtxtSubFromCol8"
        Me.qtxtSubFromCol8.Size = New System.Drawing.Size(38, 20)
        Me.qtxtSubFromCol8.TabIndex = 37
        '
        'qtxtSubToCol8
        '
        Me.qtxtSubToCol8.AllowNegativeNumbers = False
        Me.qtxtSubToCol8.AssociateLabel = Nothing
        Me.qtxtSubToCol8.AssociateLabelAutoSize = False
        Me.qtxtSubToCol8.AssociateLabelHighlightOnFocus = False
        Me.qtxtSubToCol8.AssociateLabelPadding = 0
        Me.qtxtSubToCol8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtSubToCol8.AssociateLabelText = Nothing
        Me.qtxtSubToCol8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSubToCol8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSubToCol8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSubToCol8.ChangeBackColorOnFocus = True
        Me.qtxtSubToCol8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits
        Me.qtxtSubToCol8.Editable = True
        Me.qtxtSubToCol8.EnforceLowerCase = False
        Me.qtxtSubToCol8.EnforceNormalCase = False
        Me.qtxtSubToCol8.EnforceUpperCase = True
        Me.qtxtSubToCol8.HasAssociateLabel = False
        Me.qtxtSubToCol8.Location = New System.Drawing.Point(394, 196)
        Me.qtxtSubToCol8.MaxLength = 2
        Me.qtxtSubToCol8.MoneyPrecision = 2
        Me.qtxtSubToCol8.Name = "qtxtSubToCol8"
        Me.qtxtSubToCol8.Size = New System.Drawing.Size(38, 20)
        Me.qtxtSubToCol8.TabIndex = 39
        '
        'TeltanorLabel30
        '
        Me.TeltanorLabel30.AutoSize = True
        Me.TeltanorLabel30.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel30.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel30.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel30.Location = New System.Drawing.Point(6, 199)
        Me.TeltanorLabel30.Name = "TeltanorLabel30"
        Me.TeltanorLabel30.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel30.Size = New System.Drawing.Size(92, 13)
        Me.TeltanorLabel30.TabIndex = 526
        Me.TeltanorLabel30.Text = "Sub-Class Range:"
        Me.TeltanorLabel30.WillDrawBorder = True
        '
        'TeltanorLabel31
        '
        Me.TeltanorLabel31.AutoSize = True
        Me.TeltanorLabel31.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel31.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel31.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel31.Location = New System.Drawing.Point(25, 173)
        Me.TeltanorLabel31.Name = "TeltanorLabel31"
        Me.TeltanorLabel31.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel31.Size = New System.Drawing.Size(73, 13)
        Me.TeltanorLabel31.TabIndex = 525
        Me.TeltanorLabel31.Text = "Header line 2:"
        Me.TeltanorLabel31.WillDrawBorder = True
        '
        'TeltanorLabel32
        '
        Me.TeltanorLabel32.AutoSize = True
        Me.TeltanorLabel32.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel32.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel32.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel32.Location = New System.Drawing.Point(25, 149)
        Me.TeltanorLabel32.Name = "TeltanorLabel32"
        Me.TeltanorLabel32.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel32.Size = New System.Drawing.Size(73, 13)
        Me.TeltanorLabel32.TabIndex = 524
        Me.TeltanorLabel32.Text = "Header line 1:"
        Me.TeltanorLabel32.WillDrawBorder = True
        '
        'TeltanorLabel33
        '
        Me.TeltanorLabel33.AutoSize = True
        Me.TeltanorLabel33.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel33.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel33.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel33.Location = New System.Drawing.Point(361, 130)
        Me.TeltanorLabel33.Name = "TeltanorLabel33"
        Me.TeltanorLabel33.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel33.Size = New System.Drawing.Size(51, 13)
        Me.TeltanorLabel33.TabIndex = 523
        Me.TeltanorLabel33.Text = "Column 8"
        Me.TeltanorLabel33.WillDrawBorder = True
        '
        'TeltanorLabel34
        '
        Me.TeltanorLabel34.AutoSize = True
        Me.TeltanorLabel34.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel34.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel34.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel34.Location = New System.Drawing.Point(464, 130)
        Me.TeltanorLabel34.Name = "TeltanorLabel34"
        Me.TeltanorLabel34.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel34.Size = New System.Drawing.Size(51, 13)
        Me.TeltanorLabel34.TabIndex = 522
        Me.TeltanorLabel34.Text = "Column 9"
        Me.TeltanorLabel34.WillDrawBorder = True
        '
        'TeltanorLabel35
        '
        Me.TeltanorLabel35.AutoSize = True
        Me.TeltanorLabel35.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel35.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel35.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel35.Location = New System.Drawing.Point(574, 130)
        Me.TeltanorLabel35.Name = "TeltanorLabel35"
        Me.TeltanorLabel35.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel35.Size = New System.Drawing.Size(57, 13)
        Me.TeltanorLabel35.TabIndex = 521
        Me.TeltanorLabel35.Text = "Column 10"
        Me.TeltanorLabel35.WillDrawBorder = True
        '
        'TeltanorLabel36
        '
        Me.TeltanorLabel36.AutoSize = True
        Me.TeltanorLabel36.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel36.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel36.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel36.Location = New System.Drawing.Point(252, 130)
        Me.TeltanorLabel36.Name = "TeltanorLabel36"
        Me.TeltanorLabel36.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel36.Size = New System.Drawing.Size(51, 13)
        Me.TeltanorLabel36.TabIndex = 520
        Me.TeltanorLabel36.Text = "Column 7"
        Me.TeltanorLabel36.WillDrawBorder = True
        '
        'TeltanorLabel37
        '
        Me.TeltanorLabel37.AutoSize = True
        Me.TeltanorLabel37.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel37.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel37.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel37.Location = New System.Drawing.Point(144, 130)
        Me.TeltanorLabel37.Name = "TeltanorLabel37"
        Me.TeltanorLabel37.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel37.Size = New System.Drawing.Size(51, 13)
        Me.TeltanorLabel37.TabIndex = 519
        Me.TeltanorLabel37.Text = "Column 6"
        Me.TeltanorLabel37.WillDrawBorder = True
        '
        'qtxtHeaderLine2Col5
        '
        Me.qtxtHeaderLine2Col5.AllowNegativeNumbers = False
        Me.qtxtHeaderLine2Col5.AssociateLabel = Nothing
        Me.qtxtHeaderLine2Col5.AssociateLabelAutoSize = False
        Me.qtxtHeaderLine2Col5.AssociateLabelHighlightOnFocus = False
        Me.qtxtHeaderLine2Col5.AssociateLabelPadding = 0
        Me.qtxtHeaderLine2Col5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtHeaderLine2Col5.AssociateLabelText = Nothing
        Me.qtxtHeaderLine2Col5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHeaderLine2Col5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHeaderLine2Col5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtHeaderLine2Col5.ChangeBackColorOnFocus = True
        Me.qtxtHeaderLine2Col5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.General
        Me.qtxtHeaderLine2Col5.Editable = True
        Me.qtxtHeaderLine2Col5.EnforceLowerCase = False
        Me.qtxtHeaderLine2Col5.EnforceNormalCase = False
        Me.qtxtHeaderLine2Col5.EnforceUpperCase = False
        Me.qtxtHeaderLine2Col5.HasAssociateLabel = False
        Me.qtxtHeaderLine2Col5.Location = New System.Drawing.Point(551, 69)
        Me.qtxtHeaderLine2Col5.MaxLength = 8
        Me.qtxtHeaderLine2Col5.MoneyPrecision = 2
        Me.qtxtHeaderLine2Col5.Name = "qtxtHeaderLine2Col5"
        Me.qtxtHeaderLine2Col5.Size = New System.Drawing.Size(95, 20)
        Me.qtxtHeaderLine2Col5.TabIndex = 21
        '
        'qtxtHeaderLine1Col5
        '
        Me.qtxtHeaderLine1Col5.AllowNegativeNumbers = False
        Me.qtxtHeaderLine1Col5.AssociateLabel = Nothing
        Me.qtxtHeaderLine1Col5.AssociateLabelAutoSize = False
        Me.qtxtHeaderLine1Col5.AssociateLabelHighlightOnFocus = False
        Me.qtxtHeaderLine1Col5.AssociateLabelPadding = 0
        Me.qtxtHeaderLine1Col5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtHeaderLine1Col5.AssociateLabelText = Nothing
        Me.qtxtHeaderLine1Col5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHeaderLine1Col5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHeaderLine1Col5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtHeaderLine1Col5.ChangeBackColorOnFocus = True
        Me.qtxtHeaderLine1Col5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.General
        Me.qtxtHeaderLine1Col5.Editable = True
        Me.qtxtHeaderLine1Col5.EnforceLowerCase = False
        Me.qtxtHeaderLine1Col5.EnforceNormalCase = False
        Me.qtxtHeaderLine1Col5.EnforceUpperCase = False
        Me.qtxtHeaderLine1Col5.HasAssociateLabel = False
        Me.qtxtHeaderLine1Col5.Location = New System.Drawing.Point(551, 45)
        Me.qtxtHeaderLine1Col5.MaxLength = 8
        Me.qtxtHeaderLine1Col5.MoneyPrecision = 2
        Me.qtxtHeaderLine1Col5.Name = "qtxtHeaderLine1Col5"
        Me.qtxtHeaderLine1Col5.Size = New System.Drawing.Size(95, 20)
        Me.qtxtHeaderLine1Col5.TabIndex = 20
        '
        'qtxtHeaderLine2Col4
        '
        Me.qtxtHeaderLine2Col4.AllowNegativeNumbers = False
        Me.qtxtHeaderLine2Col4.AssociateLabel = Nothing
        Me.qtxtHeaderLine2Col4.AssociateLabelAutoSize = False
        Me.qtxtHeaderLine2Col4.AssociateLabelHighlightOnFocus = False
        Me.qtxtHeaderLine2Col4.AssociateLabelPadding = 0
        Me.qtxtHeaderLine2Col4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtHeaderLine2Col4.AssociateLabelText = Nothing
        Me.qtxtHeaderLine2Col4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHeaderLine2Col4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHeaderLine2Col4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtHeaderLine2Col4.ChangeBackColorOnFocus = True
        Me.qtxtHeaderLine2Col4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.General
        Me.qtxtHeaderLine2Col4.Editable = True
        Me.qtxtHeaderLine2Col4.EnforceLowerCase = False
        Me.qtxtHeaderLine2Col4.EnforceNormalCase = False
        Me.qtxtHeaderLine2Col4.EnforceUpperCase = False
        Me.qtxtHeaderLine2Col4.HasAssociateLabel = False
        Me.qtxtHeaderLine2Col4.Location = New System.Drawing.Point(444, 69)
        Me.qtxtHeaderLine2Col4.MaxLength = 8
        Me.qtxtHeaderLine2Col4.MoneyPrecision = 2
        Me.qtxtHeaderLine2Col4.Name = "qtxtHeaderLine2Col4"
        Me.qtxtHeaderLine2Col4.Size = New System.Drawing.Size(95, 20)
        Me.qtxtHeaderLine2Col4.TabIndex = 16
        '
        'qtxtHeaderLine1Col4
        '
        Me.qtxtHeaderLine1Col4.AllowNegativeNumbers = False
        Me.qtxtHeaderLine1Col4.AssociateLabel = Nothing
        Me.qtxtHeaderLine1Col4.AssociateLabelAutoSize = False
        Me.qtxtHeaderLine1Col4.AssociateLabelHighlightOnFocus = False
        Me.qtxtHeaderLine1Col4.AssociateLabelPadding = 0
        Me.qtxtHeaderLine1Col4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtHeaderLine1Col4.AssociateLabelText = Nothing
        Me.qtxtHeaderLine1Col4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHeaderLine1Col4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHeaderLine1Col4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtHeaderLine1Col4.ChangeBackColorOnFocus = True
        Me.qtxtHeaderLine1Col4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.General
        Me.qtxtHeaderLine1Col4.Editable = True
        Me.qtxtHeaderLine1Col4.EnforceLowerCase = False
        Me.qtxtHeaderLine1Col4.EnforceNormalCase = False
        Me.qtxtHeaderLine1Col4.EnforceUpperCase = False
        Me.qtxtHeaderLine1Col4.HasAssociateLabel = False
        Me.qtxtHeaderLine1Col4.Location = New System.Drawing.Point(444, 45)
        Me.qtxtHeaderLine1Col4.MaxLength = 8
        Me.qtxtHeaderLine1Col4.MoneyPrecision = 2
        Me.qtxtHeaderLine1Col4.Name = "qtxtHeaderLine1Col4"
        Me.qtxtHeaderLine1Col4.Size = New System.Drawing.Size(95, 20)
        Me.qtxtHeaderLine1Col4.TabIndex = 15
        '
        'qtxtHeaderLine2Col3
        '
        Me.qtxtHeaderLine2Col3.AllowNegativeNumbers = False
        Me.qtxtHeaderLine2Col3.AssociateLabel = Nothing
        Me.qtxtHeaderLine2Col3.AssociateLabelAutoSize = False
        Me.qtxtHeaderLine2Col3.AssociateLabelHighlightOnFocus = False
        Me.qtxtHeaderLine2Col3.AssociateLabelPadding = 0
        Me.qtxtHeaderLine2Col3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtHeaderLine2Col3.AssociateLabelText = Nothing
        Me.qtxtHeaderLine2Col3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHeaderLine2Col3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHeaderLine2Col3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtHeaderLine2Col3.ChangeBackColorOnFocus = True
        Me.qtxtHeaderLine2Col3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.General
        Me.qtxtHeaderLine2Col3.Editable = True
        Me.qtxtHeaderLine2Col3.EnforceLowerCase = False
        Me.qtxtHeaderLine2Col3.EnforceNormalCase = False
        Me.qtxtHeaderLine2Col3.EnforceUpperCase = False
        Me.qtxtHeaderLine2Col3.HasAssociateLabel = False
        Me.qtxtHeaderLine2Col3.Location = New System.Drawing.Point(337, 69)
        Me.qtxtHeaderLine2Col3.MaxLength = 8
        Me.qtxtHeaderLine2Col3.MoneyPrecision = 2
        Me.qtxtHeaderLine2Col3.Name = "qtxtHeaderLine2Col3"
        Me.qtxtHeaderLine2Col3.Size = New System.Drawing.Size(95, 20)
        Me.qtxtHeaderLine2Col3.TabIndex = 11
        '
        'qtxtHeaderLine1Col3
        '
        Me.qtxtHeaderLine1Col3.AllowNegativeNumbers = False
        Me.qtxtHeaderLine1Col3.AssociateLabel = Nothing
        Me.qtxtHeaderLine1Col3.AssociateLabelAutoSize = False
        Me.qtxtHeaderLine1Col3.AssociateLabelHighlightOnFocus = False
        Me.qtxtHeaderLine1Col3.AssociateLabelPadding = 0
        Me.qtxtHeaderLine1Col3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtHeaderLine1Col3.AssociateLabelText = Nothing
        Me.qtxtHeaderLine1Col3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHeaderLine1Col3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHeaderLine1Col3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtHeaderLine1Col3.ChangeBackColorOnFocus = True
        Me.qtxtHeaderLine1Col3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.General
        Me.qtxtHeaderLine1Col3.Editable = True
        Me.qtxtHeaderLine1Col3.EnforceLowerCase = False
        Me.qtxtHeaderLine1Col3.EnforceNormalCase = False
        Me.qtxtHeaderLine1Col3.EnforceUpperCase = False
        Me.qtxtHeaderLine1Col3.HasAssociateLabel = False
        Me.qtxtHeaderLine1Col3.Location = New System.Drawing.Point(337, 45)
        Me.qtxtHeaderLine1Col3.MaxLength = 8
        Me.qtxtHeaderLine1Col3.MoneyPrecision = 2
        Me.qtxtHeaderLine1Col3.Name = "qtxtHeaderLine1Col3"
        Me.qtxtHeaderLine1Col3.Size = New System.Drawing.Size(95, 20)
        Me.qtxtHeaderLine1Col3.TabIndex = 10
        '
        'qtxtHeaderLine2Col2
        '
        Me.qtxtHeaderLine2Col2.AllowNegativeNumbers = False
        Me.qtxtHeaderLine2Col2.AssociateLabel = Nothing
        Me.qtxtHeaderLine2Col2.AssociateLabelAutoSize = False
        Me.qtxtHeaderLine2Col2.AssociateLabelHighlightOnFocus = False
        Me.qtxtHeaderLine2Col2.AssociateLabelPadding = 0
        Me.qtxtHeaderLine2Col2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtHeaderLine2Col2.AssociateLabelText = Nothing
        Me.qtxtHeaderLine2Col2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHeaderLine2Col2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHeaderLine2Col2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtHeaderLine2Col2.ChangeBackColorOnFocus = True
        Me.qtxtHeaderLine2Col2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.General
        Me.qtxtHeaderLine2Col2.Editable = True
        Me.qtxtHeaderLine2Col2.EnforceLowerCase = False
        Me.qtxtHeaderLine2Col2.EnforceNormalCase = False
        Me.qtxtHeaderLine2Col2.EnforceUpperCase = False
        Me.qtxtHeaderLine2Col2.HasAssociateLabel = False
        Me.qtxtHeaderLine2Col2.Location = New System.Drawing.Point(230, 69)
        Me.qtxtHeaderLine2Col2.MaxLength = 8
        Me.qtxtHeaderLine2Col2.MoneyPrecision = 2
        Me.qtxtHeaderLine2Col2.Name = "qtxtHeaderLine2Col2"
        Me.qtxtHeaderLine2Col2.Size = New System.Drawing.Size(95, 20)
        Me.qtxtHeaderLine2Col2.TabIndex = 6
        '
        'qtxtHeaderLine1Col2
        '
        Me.qtxtHeaderLine1Col2.AllowNegativeNumbers = False
        Me.qtxtHeaderLine1Col2.AssociateLabel = Nothing
        Me.qtxtHeaderLine1Col2.AssociateLabelAutoSize = False
        Me.qtxtHeaderLine1Col2.AssociateLabelHighlightOnFocus = False
        Me.qtxtHeaderLine1Col2.AssociateLabelPadding = 0
        Me.qtxtHeaderLine1Col2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtHeaderLine1Col2.AssociateLabelText = Nothing
        Me.qtxtHeaderLine1Col2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHeaderLine1Col2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHeaderLine1Col2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtHeaderLine1Col2.ChangeBackColorOnFocus = True
        Me.qtxtHeaderLine1Col2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.General
        Me.qtxtHeaderLine1Col2.Editable = True
        Me.qtxtHeaderLine1Col2.EnforceLowerCase = False
        Me.qtxtHeaderLine1Col2.EnforceNormalCase = False
        Me.qtxtHeaderLine1Col2.EnforceUpperCase = False
        Me.qtxtHeaderLine1Col2.HasAssociateLabel = False
        Me.qtxtHeaderLine1Col2.Location = New System.Drawing.Point(230, 45)
        Me.qtxtHeaderLine1Col2.MaxLength = 8
        Me.qtxtHeaderLine1Col2.MoneyPrecision = 2
        Me.qtxtHeaderLine1Col2.Name = "qtxtHeaderLine1Col2"
        Me.qtxtHeaderLine1Col2.Size = New System.Drawing.Size(95, 20)
        Me.qtxtHeaderLine1Col2.TabIndex = 5
        '
        'qtxtHeaderLine2Col1
        '
        Me.qtxtHeaderLine2Col1.AllowNegativeNumbers = False
        Me.qtxtHeaderLine2Col1.AssociateLabel = Nothing
        Me.qtxtHeaderLine2Col1.AssociateLabelAutoSize = False
        Me.qtxtHeaderLine2Col1.AssociateLabelHighlightOnFocus = False
        Me.qtxtHeaderLine2Col1.AssociateLabelPadding = 0
        Me.qtxtHeaderLine2Col1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtHeaderLine2Col1.AssociateLabelText = Nothing
        Me.qtxtHeaderLine2Col1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHeaderLine2Col1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHeaderLine2Col1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtHeaderLine2Col1.ChangeBackColorOnFocus = True
        Me.qtxtHeaderLine2Col1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.General
        Me.qtxtHeaderLine2Col1.Editable = True
        Me.qtxtHeaderLine2Col1.EnforceLowerCase = False
        Me.qtxtHeaderLine2Col1.EnforceNormalCase = False
        Me.qtxtHeaderLine2Col1.EnforceUpperCase = False
        Me.qtxtHeaderLine2Col1.HasAssociateLabel = False
        Me.qtxtHeaderLine2Col1.Location = New System.Drawing.Point(123, 69)
        Me.qtxtHeaderLine2Col1.MaxLength = 8
        Me.qtxtHeaderLine2Col1.MoneyPrecision = 2
        Me.qtxtHeaderLine2Col1.Name = "qtxtHeaderLine2Col1"
        Me.qtxtHeaderLine2Col1.Size = New System.Drawing.Size(95, 20)
        Me.qtxtHeaderLine2Col1.TabIndex = 1
        '
        'qtxtHeaderLine1Col1
        '
        Me.qtxtHeaderLine1Col1.AllowNegativeNumbers = False
        Me.qtxtHeaderLine1Col1.AssociateLabel = Nothing
        Me.qtxtHeaderLine1Col1.AssociateLabelAutoSize = False
        Me.qtxtHeaderLine1Col1.AssociateLabelHighlightOnFocus = False
        Me.qtxtHeaderLine1Col1.AssociateLabelPadding = 0
        Me.qtxtHeaderLine1Col1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtHeaderLine1Col1.AssociateLabelText = Nothing
        Me.qtxtHeaderLine1Col1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHeaderLine1Col1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHeaderLine1Col1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtHeaderLine1Col1.ChangeBackColorOnFocus = True
        Me.qtxtHeaderLine1Col1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.General
        Me.qtxtHeaderLine1Col1.Editable = True
        Me.qtxtHeaderLine1Col1.EnforceLowerCase = False
        Me.qtxtHeaderLine1Col1.EnforceNormalCase = False
        Me.qtxtHeaderLine1Col1.EnforceUpperCase = False
        Me.qtxtHeaderLine1Col1.HasAssociateLabel = False
        Me.qtxtHeaderLine1Col1.Location = New System.Drawing.Point(123, 45)
        Me.qtxtHeaderLine1Col1.MaxLength = 8
        Me.qtxtHeaderLine1Col1.MoneyPrecision = 2
        Me.qtxtHeaderLine1Col1.Name = "qtxtHeaderLine1Col1"
        Me.qtxtHeaderLine1Col1.Size = New System.Drawing.Size(95, 20)
        Me.qtxtHeaderLine1Col1.TabIndex = 0
        '
        'TeltanorLabel24
        '
        Me.TeltanorLabel24.AutoSize = True
        Me.TeltanorLabel24.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel24.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel24.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel24.Location = New System.Drawing.Point(597, 97)
        Me.TeltanorLabel24.Name = "TeltanorLabel24"
        Me.TeltanorLabel24.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel24.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel24.TabIndex = 23
        Me.TeltanorLabel24.Text = "-"
        Me.TeltanorLabel24.WillDrawBorder = True
        '
        'qtxtSubFromCol5
        '
        Me.qtxtSubFromCol5.AllowNegativeNumbers = False
        Me.qtxtSubFromCol5.AssociateLabel = Nothing
        Me.qtxtSubFromCol5.AssociateLabelAutoSize = False
        Me.qtxtSubFromCol5.AssociateLabelHighlightOnFocus = False
        Me.qtxtSubFromCol5.AssociateLabelPadding = 0
        Me.qtxtSubFromCol5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtSubFromCol5.AssociateLabelText = Nothing
        Me.qtxtSubFromCol5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSubFromCol5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSubFromCol5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSubFromCol5.ChangeBackColorOnFocus = True
        Me.qtxtSubFromCol5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits
        Me.qtxtSubFromCol5.Editable = True
        Me.qtxtSubFromCol5.EnforceLowerCase = False
        Me.qtxtSubFromCol5.EnforceNormalCase = False
        Me.qtxtSubFromCol5.EnforceUpperCase = True
        Me.qtxtSubFromCol5.HasAssociateLabel = False
        Me.qtxtSubFromCol5.Location = New System.Drawing.Point(552, 94)
        Me.qtxtSubFromCol5.MaxLength = 2
        Me.qtxtSubFromCol5.MoneyPrecision = 2
        Me.qtxtSubFromCol5.Name = "qtxtSubFromCol5"
        Me.qtxtSubFromCol5.Size = New System.Drawing.Size(38, 20)
        Me.qtxtSubFromCol5.TabIndex = 22
        '
        'qtxtSubToCol5
        '
        Me.qtxtSubToCol5.AllowNegativeNumbers = False
        Me.qtxtSubToCol5.AssociateLabel = Nothing
        Me.qtxtSubToCol5.AssociateLabelAutoSize = False
        Me.qtxtSubToCol5.AssociateLabelHighlightOnFocus = False
        Me.qtxtSubToCol5.AssociateLabelPadding = 0
        Me.qtxtSubToCol5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtSubToCol5.AssociateLabelText = Nothing
        Me.qtxtSubToCol5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSubToCol5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSubToCol5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSubToCol5.ChangeBackColorOnFocus = True
        Me.qtxtSubToCol5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits
        Me.qtxtSubToCol5.Editable = True
        Me.qtxtSubToCol5.EnforceLowerCase = False
        Me.qtxtSubToCol5.EnforceNormalCase = False
        Me.qtxtSubToCol5.EnforceUpperCase = True
        Me.qtxtSubToCol5.HasAssociateLabel = False
        Me.qtxtSubToCol5.Location = New System.Drawing.Point(609, 94)
        Me.qtxtSubToCol5.MaxLength = 2
        Me.qtxtSubToCol5.MoneyPrecision = 2
        Me.qtxtSubToCol5.Name = "qtxtSubToCol5"
        Me.qtxtSubToCol5.Size = New System.Drawing.Size(38, 20)
        Me.qtxtSubToCol5.TabIndex = 24
        '
        'TeltanorLabel22
        '
        Me.TeltanorLabel22.AutoSize = True
        Me.TeltanorLabel22.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel22.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel22.Location = New System.Drawing.Point(168, 98)
        Me.TeltanorLabel22.Name = "TeltanorLabel22"
        Me.TeltanorLabel22.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel22.TabIndex = 3
        Me.TeltanorLabel22.Text = "-"
        Me.TeltanorLabel22.WillDrawBorder = True
        '
        'qtxtSubFromCol1
        '
        Me.qtxtSubFromCol1.AllowNegativeNumbers = False
        Me.qtxtSubFromCol1.AssociateLabel = Nothing
        Me.qtxtSubFromCol1.AssociateLabelAutoSize = False
        Me.qtxtSubFromCol1.AssociateLabelHighlightOnFocus = False
        Me.qtxtSubFromCol1.AssociateLabelPadding = 0
        Me.qtxtSubFromCol1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtSubFromCol1.AssociateLabelText = Nothing
        Me.qtxtSubFromCol1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSubFromCol1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSubFromCol1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSubFromCol1.ChangeBackColorOnFocus = True
        Me.qtxtSubFromCol1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits
        Me.qtxtSubFromCol1.Editable = True
        Me.qtxtSubFromCol1.EnforceLowerCase = False
        Me.qtxtSubFromCol1.EnforceNormalCase = False
        Me.qtxtSubFromCol1.EnforceUpperCase = True
        Me.qtxtSubFromCol1.HasAssociateLabel = False
        Me.qtxtSubFromCol1.Location = New System.Drawing.Point(123, 95)
        Me.qtxtSubFromCol1.MaxLength = 2
        Me.qtxtSubFromCol1.MoneyPrecision = 2
        Me.qtxtSubFromCol1.Name = "qtxtSubFromCol1"
        Me.qtxtSubFromCol1.Size = New System.Drawing.Size(38, 20)
        Me.qtxtSubFromCol1.TabIndex = 2
        '
        'qtxtSubToCol1
        '
        Me.qtxtSubToCol1.AllowNegativeNumbers = False
        Me.qtxtSubToCol1.AssociateLabel = Nothing
        Me.qtxtSubToCol1.AssociateLabelAutoSize = False
        Me.qtxtSubToCol1.AssociateLabelHighlightOnFocus = False
        Me.qtxtSubToCol1.AssociateLabelPadding = 0
        Me.qtxtSubToCol1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtSubToCol1.AssociateLabelText = Nothing
        Me.qtxtSubToCol1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSubToCol1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSubToCol1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSubToCol1.ChangeBackColorOnFocus = True
        Me.qtxtSubToCol1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits
        Me.qtxtSubToCol1.Editable = True
        Me.qtxtSubToCol1.EnforceLowerCase = False
        Me.qtxtSubToCol1.EnforceNormalCase = False
        Me.qtxtSubToCol1.EnforceUpperCase = True
        Me.qtxtSubToCol1.HasAssociateLabel = False
        Me.qtxtSubToCol1.Location = New System.Drawing.Point(180, 95)
        Me.qtxtSubToCol1.MaxLength = 2
        Me.qtxtSubToCol1.MoneyPrecision = 2
        Me.qtxtSubToCol1.Name = "qtxtSubToCol1"
        Me.qtxtSubToCol1.Size = New System.Drawing.Size(38, 20)
        Me.qtxtSubToCol1.TabIndex = 4
        '
        'TeltanorLabel21
        '
        Me.TeltanorLabel21.AutoSize = True
        Me.TeltanorLabel21.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel21.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel21.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel21.Location = New System.Drawing.Point(275, 97)
        Me.TeltanorLabel21.Name = "TeltanorLabel21"
        Me.TeltanorLabel21.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel21.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel21.TabIndex = 8
        Me.TeltanorLabel21.Text = "-"
        Me.TeltanorLabel21.WillDrawBorder = True
        '
        'qtxtSubFromCol2
        '
        Me.qtxtSubFromCol2.AllowNegativeNumbers = False
        Me.qtxtSubFromCol2.AssociateLabel = Nothing
        Me.qtxtSubFromCol2.AssociateLabelAutoSize = False
        Me.qtxtSubFromCol2.AssociateLabelHighlightOnFocus = False
        Me.qtxtSubFromCol2.AssociateLabelPadding = 0
        Me.qtxtSubFromCol2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtSubFromCol2.AssociateLabelText = Nothing
        Me.qtxtSubFromCol2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSubFromCol2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSubFromCol2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSubFromCol2.ChangeBackColorOnFocus = True
        Me.qtxtSubFromCol2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits
        Me.qtxtSubFromCol2.Editable = True
        Me.qtxtSubFromCol2.EnforceLowerCase = False
        Me.qtxtSubFromCol2.EnforceNormalCase = False
        Me.qtxtSubFromCol2.EnforceUpperCase = True
        Me.qtxtSubFromCol2.HasAssociateLabel = False
        Me.qtxtSubFromCol2.Location = New System.Drawing.Point(230, 94)
        Me.qtxtSubFromCol2.MaxLength = 2
        Me.qtxtSubFromCol2.MoneyPrecision = 2
        Me.qtxtSubFromCol2.Name = "qtxtSubFromCol2"
        Me.qtxtSubFromCol2.Size = New System.Drawing.Size(38, 20)
        Me.qtxtSubFromCol2.TabIndex = 7
        '
        'qtxtSubToCol2
        '
        Me.qtxtSubToCol2.AllowNegativeNumbers = False
        Me.qtxtSubToCol2.AssociateLabel = Nothing
        Me.qtxtSubToCol2.AssociateLabelAutoSize = False
        Me.qtxtSubToCol2.AssociateLabelHighlightOnFocus = False
        Me.qtxtSubToCol2.AssociateLabelPadding = 0
        Me.qtxtSubToCol2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtSubToCol2.AssociateLabelText = Nothing
        Me.qtxtSubToCol2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSubToCol2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSubToCol2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSubToCol2.ChangeBackColorOnFocus = True
        Me.qtxtSubToCol2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits
        Me.qtxtSubToCol2.Editable = True
        Me.qtxtSubToCol2.EnforceLowerCase = False
        Me.qtxtSubToCol2.EnforceNormalCase = False
        Me.qtxtSubToCol2.EnforceUpperCase = True
        Me.qtxtSubToCol2.HasAssociateLabel = False
        Me.qtxtSubToCol2.Location = New System.Drawing.Point(287, 94)
        Me.qtxtSubToCol2.MaxLength = 2
        Me.qtxtSubToCol2.MoneyPrecision = 2
        Me.qtxtSubToCol2.Name = "qtxtSubToCol2"
        Me.qtxtSubToCol2.Size = New System.Drawing.Size(38, 20)
        Me.qtxtSubToCol2.TabIndex = 9
        '
        'TeltanorLabel20
        '
        Me.TeltanorLabel20.AutoSize = True
        Me.TeltanorLabel20.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel20.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel20.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel20.Location = New System.Drawing.Point(489, 97)
        Me.TeltanorLabel20.Name = "TeltanorLabel20"
        Me.TeltanorLabel20.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel20.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel20.TabIndex = 18
        Me.TeltanorLabel20.Text = "-"
        Me.TeltanorLabel20.WillDrawBorder = True
        '
        'qtxtSubFromCol4
        '
        Me.qtxtSubFromCol4.AllowNegativeNumbers = False
        Me.qtxtSubFromCol4.AssociateLabel = Nothing
        Me.qtxtSubFromCol4.AssociateLabelAutoSize = False
        Me.qtxtSubFromCol4.AssociateLabelHighlightOnFocus = False
        Me.qtxtSubFromCol4.AssociateLabelPadding = 0
        Me.qtxtSubFromCol4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtSubFromCol4.AssociateLabelText = Nothing
        Me.qtxtSubFromCol4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSubFromCol4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSubFromCol4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSubFromCol4.ChangeBackColorOnFocus = True
        Me.qtxtSubFromCol4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits
        Me.qtxtSubFromCol4.Editable = True
        Me.qtxtSubFromCol4.EnforceLowerCase = False
        Me.qtxtSubFromCol4.EnforceNormalCase = False
        Me.qtxtSubFromCol4.EnforceUpperCase = True
        Me.qtxtSubFromCol4.HasAssociateLabel = False
        Me.qtxtSubFromCol4.Location = New System.Drawing.Point(444, 94)
        Me.qtxtSubFromCol4.MaxLength = 2
        Me.qtxtSubFromCol4.MoneyPrecision = 2
        Me.qtxtSubFromCol4.Name = "qtxtSubFromCol4"
        Me.qtxtSubFromCol4.Size = New System.Drawing.Size(38, 20)
        Me.qtxtSubFromCol4.TabIndex = 17
        '
        'qtxtSubToCol4
        '
        Me.qtxtSubToCol4.AllowNegativeNumbers = False
        Me.qtxtSubToCol4.AssociateLabel = Nothing
        Me.qtxtSubToCol4.AssociateLabelAutoSize = False
        Me.qtxtSubToCol4.AssociateLabelHighlightOnFocus = False
        Me.qtxtSubToCol4.AssociateLabelPadding = 0
        Me.qtxtSubToCol4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtSubToCol4.AssociateLabelText = Nothing
        Me.qtxtSubToCol4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSubToCol4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSubToCol4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSubToCol4.ChangeBackColorOnFocus = True
        Me.qtxtSubToCol4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits
        Me.qtxtSubToCol4.Editable = True
        Me.qtxtSubToCol4.EnforceLowerCase = False
        Me.qtxtSubToCol4.EnforceNormalCase = False
        Me.qtxtSubToCol4.EnforceUpperCase = True
        Me.qtxtSubToCol4.HasAssociateLabel = False
        Me.qtxtSubToCol4.Location = New System.Drawing.Point(501, 94)
        Me.qtxtSubToCol4.MaxLength = 2
        Me.qtxtSubToCol4.MoneyPrecision = 2
        Me.qtxtSubToCol4.Name = "qtxtSubToCol4"
        Me.qtxtSubToCol4.Size = New System.Drawing.Size(38, 20)
        Me.qtxtSubToCol4.TabIndex = 19
        '
        'TeltanorLabel19
        '
        Me.TeltanorLabel19.AutoSize = True
        Me.TeltanorLabel19.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel19.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel19.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel19.Location = New System.Drawing.Point(382, 98)
        Me.TeltanorLabel19.Name = "TeltanorLabel19"
        Me.TeltanorLabel19.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel19.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel19.TabIndex = 13
        Me.TeltanorLabel19.Text = "-"
        Me.TeltanorLabel19.WillDrawBorder = True
        '
        'qtxtSubFromCol3
        '
        Me.qtxtSubFromCol3.AllowNegativeNumbers = False
        Me.qtxtSubFromCol3.AssociateLabel = Nothing
        Me.qtxtSubFromCol3.AssociateLabelAutoSize = False
        Me.qtxtSubFromCol3.AssociateLabelHighlightOnFocus = False
        Me.qtxtSubFromCol3.AssociateLabelPadding = 0
        Me.qtxtSubFromCol3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtSubFromCol3.AssociateLabelText = Nothing
        Me.qtxtSubFromCol3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSubFromCol3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSubFromCol3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSubFromCol3.ChangeBackColorOnFocus = True
        Me.qtxtSubFromCol3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits
        Me.qtxtSubFromCol3.Editable = True
        Me.qtxtSubFromCol3.EnforceLowerCase = False
        Me.qtxtSubFromCol3.EnforceNormalCase = False
        Me.qtxtSubFromCol3.EnforceUpperCase = True
        Me.qtxtSubFromCol3.HasAssociateLabel = False
        Me.qtxtSubFromCol3.Location = New System.Drawing.Point(337, 95)
        Me.qtxtSubFromCol3.MaxLength = 2
        Me.qtxtSubFromCol3.MoneyPrecision = 2
        Me.qtxtSubFromCol3.Name = "qtxtSubFromCol3"
        Me.qtxtSubFromCol3.Size = New System.Drawing.Size(38, 20)
        Me.qtxtSubFromCol3.TabIndex = 12
        '
        'qtxtSubToCol3
        '
        Me.qtxtSubToCol3.AllowNegativeNumbers = False
        Me.qtxtSubToCol3.AssociateLabel = Nothing
        Me.qtxtSubToCol3.AssociateLabelAutoSize = False
        Me.qtxtSubToCol3.AssociateLabelHighlightOnFocus = False
        Me.qtxtSubToCol3.AssociateLabelPadding = 0
        Me.qtxtSubToCol3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qtxtSubToCol3.AssociateLabelText = Nothing
        Me.qtxtSubToCol3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSubToCol3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSubToCol3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSubToCol3.ChangeBackColorOnFocus = True
        Me.qtxtSubToCol3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits
        Me.qtxtSubToCol3.Editable = True
        Me.qtxtSubToCol3.EnforceLowerCase = False
        Me.qtxtSubToCol3.EnforceNormalCase = False
        Me.qtxtSubToCol3.EnforceUpperCase = True
        Me.qtxtSubToCol3.HasAssociateLabel = False
        Me.qtxtSubToCol3.Location = New System.Drawing.Point(394, 95)
        Me.qtxtSubToCol3.MaxLength = 2
        Me.qtxtSubToCol3.MoneyPrecision = 2
        Me.qtxtSubToCol3.Name = "qtxtSubToCol3"
        Me.qtxtSubToCol3.Size = New System.Drawing.Size(38, 20)
        Me.qtxtSubToCol3.TabIndex = 14
        '
        'TeltanorLabel18
        '
        Me.TeltanorLabel18.AutoSize = True
        Me.TeltanorLabel18.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel18.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel18.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel18.Location = New System.Drawing.Point(6, 98)
        Me.TeltanorLabel18.Name = "TeltanorLabel18"
        Me.TeltanorLabel18.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel18.Size = New System.Drawing.Size(92, 13)
        Me.TeltanorLabel18.TabIndex = 163
        Me.TeltanorLabel18.Text = "Sub-Class Range:"
        Me.TeltanorLabel18.WillDrawBorder = True
        '
        'TeltanorLabel17
        '
        Me.TeltanorLabel17.AutoSize = True
        Me.TeltanorLabel17.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel17.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel17.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel17.Location = New System.Drawing.Point(25, 72)
        Me.TeltanorLabel17.Name = "TeltanorLabel17"
        Me.TeltanorLabel17.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel17.Size = New System.Drawing.Size(73, 13)
        Me.TeltanorLabel17.TabIndex = 162
        Me.TeltanorLabel17.Text = "Header line 2:"
        Me.TeltanorLabel17.WillDrawBorder = True
        '
        'TeltanorLabel16
        '
        Me.TeltanorLabel16.AutoSize = True
        Me.TeltanorLabel16.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel16.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel16.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel16.Location = New System.Drawing.Point(25, 48)
        Me.TeltanorLabel16.Name = "TeltanorLabel16"
        Me.TeltanorLabel16.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel16.Size = New System.Drawing.Size(73, 13)
        Me.TeltanorLabel16.TabIndex = 161
        Me.TeltanorLabel16.Text = "Header line 1:"
        Me.TeltanorLabel16.WillDrawBorder = True
        '
        'TeltanorLabel15
        '
        Me.TeltanorLabel15.AutoSize = True
        Me.TeltanorLabel15.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel15.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel15.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel15.Location = New System.Drawing.Point(361, 29)
        Me.TeltanorLabel15.Name = "TeltanorLabel15"
        Me.TeltanorLabel15.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel15.Size = New System.Drawing.Size(51, 13)
        Me.TeltanorLabel15.TabIndex = 160
        Me.TeltanorLabel15.Text = "Column 3"
        Me.TeltanorLabel15.WillDrawBorder = True
        '
        'TeltanorLabel14
        '
        Me.TeltanorLabel14.AutoSize = True
        Me.TeltanorLabel14.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel14.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel14.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel14.Location = New System.Drawing.Point(464, 29)
        Me.TeltanorLabel14.Name = "TeltanorLabel14"
        Me.TeltanorLabel14.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel14.Size = New System.Drawing.Size(51, 13)
        Me.TeltanorLabel14.TabIndex = 159
        Me.TeltanorLabel14.Text = "Column 4"
        Me.TeltanorLabel14.WillDrawBorder = True
        '
        'TeltanorLabel13
        '
        Me.TeltanorLabel13.AutoSize = True
        Me.TeltanorLabel13.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel13.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel13.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel13.Location = New System.Drawing.Point(574, 29)
        Me.TeltanorLabel13.Name = "TeltanorLabel13"
        Me.TeltanorLabel13.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel13.Size = New System.Drawing.Size(51, 13)
        Me.TeltanorLabel13.TabIndex = 158
        Me.TeltanorLabel13.Text = "Column 5"
        Me.TeltanorLabel13.WillDrawBorder = True
        '
        'TeltanorLabel12
        '
        Me.TeltanorLabel12.AutoSize = True
        Me.TeltanorLabel12.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel12.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel12.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel12.Location = New System.Drawing.Point(252, 29)
        Me.TeltanorLabel12.Name = "TeltanorLabel12"
        Me.TeltanorLabel12.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel12.Size = New System.Drawing.Size(51, 13)
        Me.TeltanorLabel12.TabIndex = 157
        Me.TeltanorLabel12.Text = "Column 2"
        Me.TeltanorLabel12.WillDrawBorder = True
        '
        'TeltanorLabel4
        '
        Me.TeltanorLabel4.AutoSize = True
        Me.TeltanorLabel4.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel4.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel4.Location = New System.Drawing.Point(144, 29)
        Me.TeltanorLabel4.Name = "TeltanorLabel4"
        Me.TeltanorLabel4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.Size = New System.Drawing.Size(51, 13)
        Me.TeltanorLabel4.TabIndex = 156
        Me.TeltanorLabel4.Text = "Column 1"
        Me.TeltanorLabel4.WillDrawBorder = True
        '
        'qcmbDistrict
        '
        Me.qcmbDistrict.AssociateLabel = Nothing
        Me.qcmbDistrict.AssociateLabelAutoSize = False
        Me.qcmbDistrict.AssociateLabelHighlightOnFocus = False
        Me.qcmbDistrict.AssociateLabelPadding = 0
        Me.qcmbDistrict.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopLeft
        Me.qcmbDistrict.AssociateLabelText = Nothing
        Me.qcmbDistrict.BackColor = System.Drawing.Color.White
        Me.qcmbDistrict.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbDistrict.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbDistrict.Editable = True
        Me.qcmbDistrict.FormattingEnabled = True
        Me.qcmbDistrict.GrowOnGotFocus = False
        Me.qcmbDistrict.GrowToFit = CType(3, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs)
        Me.qcmbDistrict.HasAssociateLabel = False
        Me.qcmbDistrict.IsMasterFile = False
        Me.qcmbDistrict.Location = New System.Drawing.Point(154, 60)
        Me.qcmbDistrict.Name = "qcmbDistrict"
        Me.qcmbDistrict.Size = New System.Drawing.Size(241, 21)
        Me.qcmbDistrict.Sorted = True
        Me.qcmbDistrict.TabIndex = 1
        '
        'TeltanorLabel38
        '
        Me.TeltanorLabel38.AutoSize = True
        Me.TeltanorLabel38.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel38.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel38.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel38.Location = New System.Drawing.Point(88, 64)
        Me.TeltanorLabel38.Name = "TeltanorLabel38"
        Me.TeltanorLabel38.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel38.Size = New System.Drawing.Size(60, 13)
        Me.TeltanorLabel38.TabIndex = 468
        Me.TeltanorLabel38.Text = "For District:"
        Me.TeltanorLabel38.WillDrawBorder = True
        '
        'ucACA200
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.Controls.Add(Me.qcmbDistrict)
        Me.Controls.Add(Me.TeltanorLabel38)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.qtxtBxRpTitle)
        Me.Controls.Add(Me.TeltanorLabel23)
        Me.Name = "ucACA200"
        Me.Size = New System.Drawing.Size(736, 427)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
