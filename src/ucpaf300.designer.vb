Partial Class ucpaf300
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TeltanorLabel4 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel20 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorComboBox1 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel21 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorComboBox2 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorComboBox3 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel23 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorTextBox1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel24 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorComboBox4 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorComboBox5 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel27 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel28 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel29 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorComboBox6 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorComboBox7 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel30 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel31 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorComboBox8 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel32 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorComboBox9 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorComboBox10 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel33 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorComboBox11 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel34 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorTextBox2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel35 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorTextBox3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel36 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel37 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorTextBox4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorTextBox5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorTextBox6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorComboBox12 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorTextBox7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorTextBox8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorTextBox9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorTextBox10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorTextBox11 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorTextBox12 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorTextBox13 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel38 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorDateTimePicker1 = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.TeltanorDateTimePicker2 = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.TeltanorLabel39 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel40 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorComboBox13 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel41 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.tabctrlReports = New System.Windows.Forms.TabControl()
        Me.tabReportSelections = New System.Windows.Forms.TabPage()
        Me.qtbCaption = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qdateTo = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.TeltanorLabel12 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.UcMFBargainingUnit1 = New RalviDor.ucMFBargainingUnit()
        Me.qdateFrom = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.qdateEffectiveDate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.UcMFJobCode1 = New RalviDor.ucMFJobCode()
        Me.TeltanorLabel9 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel42 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbRunType = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel10 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtSalSched10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSalSched9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSalSched8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSalSched7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSalSched6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPaySched1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPaySched10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPaySched9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPaySched8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPaySched7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPaySched6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPaySched5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPaySched4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPaySched3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPaySched2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSalSched5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qbttnPaySchedule = New System.Windows.Forms.Button()
        Me.TeltanorLabel13 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtSalSched4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSalSched3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel15 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtSalSched2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSalSched1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qbttnSalarySchedule = New System.Windows.Forms.Button()
        Me.qcbReport = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.qcbUpdatePositionRecords = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.TeltanorDateTimePicker3 = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.TeltanorDateTimePicker4 = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorTextBox14 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorTextBox15 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorTextBox16 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorTextBox17 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorTextBox18 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorTextBox19 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorTextBox20 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorTextBox21 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorTextBox22 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorTextBox23 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorTextBox24 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorTextBox25 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorTextBox26 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorTextBox27 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorTextBox28 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorTextBox29 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorTextBox30 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorTextBox31 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorTextBox32 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorTextBox33 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.TeltanorTextBox34 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorTextBox35 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorTextBox36 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel5 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorTextBox37 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorTextBox38 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorTextBox39 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel6 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorTextBox40 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorTextBox41 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorTextBox42 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorTextBox43 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.TeltanorCheckBox1 = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.TeltanorCheckBox2 = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.TeltanorTextBox44 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorTextBox45 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorTextBox46 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorTextBox47 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorTextBox48 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorTextBox49 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorTextBox50 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorTextBox51 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorTextBox52 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorTextBox53 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.TeltanorComboBox14 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorDateTimePicker5 = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.TeltanorLabel7 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel8 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel11 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel14 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.tabctrlReports.SuspendLayout()
        Me.tabReportSelections.SuspendLayout()
        Me.SuspendLayout()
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
        Me.TeltanorLabel4.BorderWidth = CType(1.3!, Single)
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
        Me.TeltanorLabel20.BorderWidth = CType(1.3!, Single)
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
        Me.TeltanorComboBox1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.TeltanorComboBox1.AssociateLabelText = Nothing
        Me.TeltanorComboBox1.BackColor = System.Drawing.Color.White
        Me.TeltanorComboBox1.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.TeltanorComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TeltanorComboBox1.Editable = True
        Me.TeltanorComboBox1.FormattingEnabled = True
        Me.TeltanorComboBox1.GrowOnGotFocus = False
        Me.TeltanorComboBox1.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrowth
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
        Me.TeltanorLabel21.BorderWidth = CType(1.3!, Single)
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
        Me.TeltanorComboBox2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.TeltanorComboBox2.AssociateLabelText = Nothing
        Me.TeltanorComboBox2.BackColor = System.Drawing.Color.White
        Me.TeltanorComboBox2.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.TeltanorComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TeltanorComboBox2.Editable = True
        Me.TeltanorComboBox2.FormattingEnabled = True
        Me.TeltanorComboBox2.GrowOnGotFocus = False
        Me.TeltanorComboBox2.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrowth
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
        Me.TeltanorComboBox3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.TeltanorComboBox3.AssociateLabelText = Nothing
        Me.TeltanorComboBox3.BackColor = System.Drawing.Color.White
        Me.TeltanorComboBox3.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.TeltanorComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TeltanorComboBox3.Editable = True
        Me.TeltanorComboBox3.FormattingEnabled = True
        Me.TeltanorComboBox3.GrowOnGotFocus = False
        Me.TeltanorComboBox3.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.ResizeControl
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
        Me.TeltanorLabel23.BorderWidth = CType(1.3!, Single)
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
        Me.TeltanorTextBox1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.TeltanorTextBox1.AssociateLabelText = Nothing
        Me.TeltanorTextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox1.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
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
        Me.TeltanorTextBox1.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox1.StripTabsFromClipboardText = True
        Me.TeltanorTextBox1.TabIndex = 1
        '
        'TeltanorLabel24
        '
        Me.TeltanorLabel24.AutoSize = True
        Me.TeltanorLabel24.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel24.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel24.BorderWidth = CType(1.3!, Single)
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
        Me.TeltanorComboBox4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.TeltanorComboBox4.AssociateLabelText = Nothing
        Me.TeltanorComboBox4.BackColor = System.Drawing.Color.White
        Me.TeltanorComboBox4.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.TeltanorComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TeltanorComboBox4.Editable = True
        Me.TeltanorComboBox4.FormattingEnabled = True
        Me.TeltanorComboBox4.GrowOnGotFocus = False
        Me.TeltanorComboBox4.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrowth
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
        Me.TeltanorComboBox5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.TeltanorComboBox5.AssociateLabelText = Nothing
        Me.TeltanorComboBox5.BackColor = System.Drawing.Color.White
        Me.TeltanorComboBox5.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.TeltanorComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TeltanorComboBox5.Editable = True
        Me.TeltanorComboBox5.FormattingEnabled = True
        Me.TeltanorComboBox5.GrowOnGotFocus = False
        Me.TeltanorComboBox5.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrowth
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
        Me.TeltanorLabel27.BorderWidth = CType(1.3!, Single)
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
        Me.TeltanorLabel28.BorderWidth = CType(1.3!, Single)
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
        Me.TeltanorLabel29.BorderWidth = CType(1.3!, Single)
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
        Me.TeltanorComboBox6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.TeltanorComboBox6.AssociateLabelText = Nothing
        Me.TeltanorComboBox6.BackColor = System.Drawing.Color.White
        Me.TeltanorComboBox6.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.TeltanorComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TeltanorComboBox6.Editable = True
        Me.TeltanorComboBox6.FormattingEnabled = True
        Me.TeltanorComboBox6.GrowOnGotFocus = False
        Me.TeltanorComboBox6.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrowth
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
        Me.TeltanorComboBox7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.TeltanorComboBox7.AssociateLabelText = Nothing
        Me.TeltanorComboBox7.BackColor = System.Drawing.Color.White
        Me.TeltanorComboBox7.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.TeltanorComboBox7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TeltanorComboBox7.Editable = True
        Me.TeltanorComboBox7.FormattingEnabled = True
        Me.TeltanorComboBox7.GrowOnGotFocus = False
        Me.TeltanorComboBox7.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrowth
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
        Me.TeltanorLabel30.BorderWidth = CType(1.3!, Single)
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
        Me.TeltanorLabel31.BorderWidth = CType(1.3!, Single)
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
        Me.TeltanorComboBox8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.TeltanorComboBox8.AssociateLabelText = Nothing
        Me.TeltanorComboBox8.BackColor = System.Drawing.Color.White
        Me.TeltanorComboBox8.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.TeltanorComboBox8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TeltanorComboBox8.Editable = True
        Me.TeltanorComboBox8.FormattingEnabled = True
        Me.TeltanorComboBox8.GrowOnGotFocus = False
        Me.TeltanorComboBox8.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrowth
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
        Me.TeltanorLabel32.BorderWidth = CType(1.3!, Single)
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
        Me.TeltanorComboBox9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.TeltanorComboBox9.AssociateLabelText = Nothing
        Me.TeltanorComboBox9.BackColor = System.Drawing.Color.White
        Me.TeltanorComboBox9.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.TeltanorComboBox9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TeltanorComboBox9.Editable = True
        Me.TeltanorComboBox9.FormattingEnabled = True
        Me.TeltanorComboBox9.GrowOnGotFocus = False
        Me.TeltanorComboBox9.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrowth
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
        Me.TeltanorComboBox10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.TeltanorComboBox10.AssociateLabelText = Nothing
        Me.TeltanorComboBox10.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.TeltanorComboBox10.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.TeltanorComboBox10.BackColor = System.Drawing.Color.White
        Me.TeltanorComboBox10.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.TeltanorComboBox10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TeltanorComboBox10.Editable = True
        Me.TeltanorComboBox10.FormattingEnabled = True
        Me.TeltanorComboBox10.GrowOnGotFocus = False
        Me.TeltanorComboBox10.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrowth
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
        Me.TeltanorLabel33.BorderWidth = CType(1.3!, Single)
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
        Me.TeltanorComboBox11.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.TeltanorComboBox11.AssociateLabelText = Nothing
        Me.TeltanorComboBox11.BackColor = System.Drawing.Color.White
        Me.TeltanorComboBox11.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.TeltanorComboBox11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TeltanorComboBox11.Editable = True
        Me.TeltanorComboBox11.FormattingEnabled = True
        Me.TeltanorComboBox11.GrowOnGotFocus = False
        Me.TeltanorComboBox11.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrowth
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
        Me.TeltanorLabel34.BorderWidth = CType(1.3!, Single)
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
        Me.TeltanorTextBox2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.TeltanorTextBox2.AssociateLabelText = Nothing
        Me.TeltanorTextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox2.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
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
        Me.TeltanorTextBox2.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox2.StripTabsFromClipboardText = True
        Me.TeltanorTextBox2.TabIndex = 19
        '
        'TeltanorLabel35
        '
        Me.TeltanorLabel35.AutoSize = True
        Me.TeltanorLabel35.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel35.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel35.BorderWidth = CType(1.3!, Single)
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
        Me.TeltanorTextBox3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.TeltanorTextBox3.AssociateLabelText = Nothing
        Me.TeltanorTextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox3.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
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
        Me.TeltanorTextBox3.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox3.StripTabsFromClipboardText = True
        Me.TeltanorTextBox3.TabIndex = 18
        '
        'TeltanorLabel36
        '
        Me.TeltanorLabel36.AutoSize = True
        Me.TeltanorLabel36.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel36.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel36.BorderWidth = CType(1.3!, Single)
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
        Me.TeltanorLabel37.BorderWidth = CType(1.3!, Single)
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
        Me.TeltanorTextBox4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.TeltanorTextBox4.AssociateLabelText = Nothing
        Me.TeltanorTextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox4.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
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
        Me.TeltanorTextBox4.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox4.StripTabsFromClipboardText = True
        Me.TeltanorTextBox4.TabIndex = 12
        '
        'TeltanorTextBox5
        '
        Me.TeltanorTextBox5.AllowNegativeNumbers = False
        Me.TeltanorTextBox5.AssociateLabel = Nothing
        Me.TeltanorTextBox5.AssociateLabelAutoSize = False
        Me.TeltanorTextBox5.AssociateLabelHighlightOnFocus = False
        Me.TeltanorTextBox5.AssociateLabelPadding = 0
        Me.TeltanorTextBox5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.TeltanorTextBox5.AssociateLabelText = Nothing
        Me.TeltanorTextBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox5.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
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
        Me.TeltanorTextBox5.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox5.StripTabsFromClipboardText = True
        Me.TeltanorTextBox5.TabIndex = 17
        '
        'TeltanorTextBox6
        '
        Me.TeltanorTextBox6.AllowNegativeNumbers = False
        Me.TeltanorTextBox6.AssociateLabel = Nothing
        Me.TeltanorTextBox6.AssociateLabelAutoSize = False
        Me.TeltanorTextBox6.AssociateLabelHighlightOnFocus = False
        Me.TeltanorTextBox6.AssociateLabelPadding = 0
        Me.TeltanorTextBox6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.TeltanorTextBox6.AssociateLabelText = Nothing
        Me.TeltanorTextBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox6.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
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
        Me.TeltanorTextBox6.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox6.StripTabsFromClipboardText = True
        Me.TeltanorTextBox6.TabIndex = 11
        '
        'TeltanorComboBox12
        '
        Me.TeltanorComboBox12.AssociateLabel = Nothing
        Me.TeltanorComboBox12.AssociateLabelAutoSize = False
        Me.TeltanorComboBox12.AssociateLabelHighlightOnFocus = False
        Me.TeltanorComboBox12.AssociateLabelPadding = 0
        Me.TeltanorComboBox12.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.TeltanorComboBox12.AssociateLabelText = Nothing
        Me.TeltanorComboBox12.BackColor = System.Drawing.Color.White
        Me.TeltanorComboBox12.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.TeltanorComboBox12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TeltanorComboBox12.Editable = True
        Me.TeltanorComboBox12.FormattingEnabled = True
        Me.TeltanorComboBox12.GrowOnGotFocus = False
        Me.TeltanorComboBox12.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrowth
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
        Me.TeltanorTextBox7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.TeltanorTextBox7.AssociateLabelText = Nothing
        Me.TeltanorTextBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox7.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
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
        Me.TeltanorTextBox7.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox7.StripTabsFromClipboardText = True
        Me.TeltanorTextBox7.TabIndex = 10
        '
        'TeltanorTextBox8
        '
        Me.TeltanorTextBox8.AllowNegativeNumbers = False
        Me.TeltanorTextBox8.AssociateLabel = Nothing
        Me.TeltanorTextBox8.AssociateLabelAutoSize = False
        Me.TeltanorTextBox8.AssociateLabelHighlightOnFocus = False
        Me.TeltanorTextBox8.AssociateLabelPadding = 0
        Me.TeltanorTextBox8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.TeltanorTextBox8.AssociateLabelText = Nothing
        Me.TeltanorTextBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox8.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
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
        Me.TeltanorTextBox8.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox8.StripTabsFromClipboardText = True
        Me.TeltanorTextBox8.TabIndex = 9
        '
        'TeltanorTextBox9
        '
        Me.TeltanorTextBox9.AllowNegativeNumbers = False
        Me.TeltanorTextBox9.AssociateLabel = Nothing
        Me.TeltanorTextBox9.AssociateLabelAutoSize = False
        Me.TeltanorTextBox9.AssociateLabelHighlightOnFocus = False
        Me.TeltanorTextBox9.AssociateLabelPadding = 0
        Me.TeltanorTextBox9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.TeltanorTextBox9.AssociateLabelText = Nothing
        Me.TeltanorTextBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox9.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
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
        Me.TeltanorTextBox9.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox9.StripTabsFromClipboardText = True
        Me.TeltanorTextBox9.TabIndex = 8
        '
        'TeltanorTextBox10
        '
        Me.TeltanorTextBox10.AllowNegativeNumbers = False
        Me.TeltanorTextBox10.AssociateLabel = Nothing
        Me.TeltanorTextBox10.AssociateLabelAutoSize = False
        Me.TeltanorTextBox10.AssociateLabelHighlightOnFocus = False
        Me.TeltanorTextBox10.AssociateLabelPadding = 0
        Me.TeltanorTextBox10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.TeltanorTextBox10.AssociateLabelText = Nothing
        Me.TeltanorTextBox10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox10.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.TeltanorTextBox10.Editable = True
        Me.TeltanorTextBox10.EnforceLowerCase = False
        Me.TeltanorTextBox10.EnforceNormalCase = False
        Me.TeltanorTextBox10.EnforceUpperCase = False
        Me.TeltanorTextBox10.HasAssociateLabel = False
        Me.TeltanorTextBox10.Location = New System.Drawing.Point(578, 287)
        Me.TeltanorTextBox10.MaxLength = 4
        Me.TeltanorTextBox10.MoneyPrecision = 2
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub

End Class
