Partial Class ucPAF305
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tabctrlReports = New System.Windows.Forms.TabControl()
        Me.tabReportSelections = New System.Windows.Forms.TabPage()
        Me.qtxtJobCode10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtJobCode9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtJobCode8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtJobCode7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtJobCode6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtJobCode5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtJobCode4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtJobCode3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtJobCode2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtJobCode1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qbttnJobCode = New System.Windows.Forms.Button()
        Me.QssLabel1 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qtxtPaySched10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPaySched9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPaySched8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPaySched7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPaySched6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPaySched5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPaySched4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPaySched3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPaySched2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPaySched1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qbttnPaySchedule = New System.Windows.Forms.Button()
        Me.qtxtSalSched10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSalSched9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSalSched8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.QssLabel15 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qtxtSalSched7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSalSched6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSalSched5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.QssLabel13 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qtxtSalSched4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSalSched3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSalSched2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSalSched1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qbttnSalarySchedule = New System.Windows.Forms.Button()
        Me.qcbReport = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.qcbUpdatePositionRecords = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.qtxtBU10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qbttnBU = New System.Windows.Forms.Button()
        Me.qcmbRunType = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qdateEffectiveDate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.QssLabel12 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.QssLabel44 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.QssLabel42 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.QssLabel9 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qdateFrom = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.QssLabel10 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qdateTo = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.QssLabel4 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.QssLabel20 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.QssComboBox1 = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.QssLabel21 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.QssComboBox2 = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.QssComboBox3 = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.QssLabel23 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.QssTextBox1 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.QssLabel24 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.QssComboBox4 = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.QssComboBox5 = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.QssLabel27 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.QssLabel28 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.QssLabel29 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.QssComboBox6 = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.QssComboBox7 = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.QssLabel30 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.QssLabel31 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.QssComboBox8 = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.QssLabel32 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.QssComboBox9 = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.QssComboBox10 = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.QssLabel33 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.QssComboBox11 = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.QssLabel34 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.QssTextBox2 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.QssLabel35 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.QssTextBox3 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.QssLabel36 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.QssLabel37 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.QssTextBox4 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.QssTextBox5 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.QssTextBox6 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.QssComboBox12 = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.QssTextBox7 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.QssTextBox8 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.QssTextBox9 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.QssTextBox10 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.QssTextBox11 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.QssTextBox12 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.QssTextBox13 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.QssLabel38 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.QssDateTimePicker1 = New QSSSystem.GUI.Controls.QSSDateTimePicker2()
        Me.QssDateTimePicker2 = New QSSSystem.GUI.Controls.QSSDateTimePicker2()
        Me.QssLabel39 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.QssLabel40 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.QssComboBox13 = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.QssLabel41 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qtbCaption = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.tabctrlReports.SuspendLayout()
        Me.tabReportSelections.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabctrlReports
        '
        Me.tabctrlReports.Controls.Add(Me.tabReportSelections)
        Me.tabctrlReports.Location = New System.Drawing.Point(42, 55)
        Me.tabctrlReports.Name = "tabctrlReports"
        Me.tabctrlReports.SelectedIndex = 0
        Me.tabctrlReports.Size = New System.Drawing.Size(735, 494)
        Me.tabctrlReports.TabIndex = 0
        '
        'tabReportSelections
        '
        Me.tabReportSelections.Controls.Add(Me.qtbCaption)
        Me.tabReportSelections.Controls.Add(Me.qdateTo)
        Me.tabReportSelections.Controls.Add(Me.QssLabel10)
        Me.tabReportSelections.Controls.Add(Me.qdateFrom)
        Me.tabReportSelections.Controls.Add(Me.qtxtJobCode10)
        Me.tabReportSelections.Controls.Add(Me.qtxtJobCode9)
        Me.tabReportSelections.Controls.Add(Me.qtxtJobCode8)
        Me.tabReportSelections.Controls.Add(Me.qtxtJobCode7)
        Me.tabReportSelections.Controls.Add(Me.qtxtJobCode6)
        Me.tabReportSelections.Controls.Add(Me.qtxtJobCode5)
        Me.tabReportSelections.Controls.Add(Me.qtxtJobCode4)
        Me.tabReportSelections.Controls.Add(Me.qtxtJobCode3)
        Me.tabReportSelections.Controls.Add(Me.qtxtJobCode2)
        Me.tabReportSelections.Controls.Add(Me.qtxtJobCode1)
        Me.tabReportSelections.Controls.Add(Me.qbttnJobCode)
        Me.tabReportSelections.Controls.Add(Me.QssLabel1)
        Me.tabReportSelections.Controls.Add(Me.qtxtPaySched10)
        Me.tabReportSelections.Controls.Add(Me.qtxtPaySched9)
        Me.tabReportSelections.Controls.Add(Me.qtxtPaySched8)
        Me.tabReportSelections.Controls.Add(Me.qtxtPaySched7)
        Me.tabReportSelections.Controls.Add(Me.qtxtPaySched6)
        Me.tabReportSelections.Controls.Add(Me.qtxtPaySched5)
        Me.tabReportSelections.Controls.Add(Me.qtxtPaySched4)
        Me.tabReportSelections.Controls.Add(Me.qtxtPaySched3)
        Me.tabReportSelections.Controls.Add(Me.qtxtPaySched2)
        Me.tabReportSelections.Controls.Add(Me.qtxtPaySched1)
        Me.tabReportSelections.Controls.Add(Me.qbttnPaySchedule)
        Me.tabReportSelections.Controls.Add(Me.qtxtSalSched10)
        Me.tabReportSelections.Controls.Add(Me.qtxtSalSched9)
        Me.tabReportSelections.Controls.Add(Me.qtxtSalSched8)
        Me.tabReportSelections.Controls.Add(Me.QssLabel15)
        Me.tabReportSelections.Controls.Add(Me.qtxtSalSched7)
        Me.tabReportSelections.Controls.Add(Me.qtxtSalSched6)
        Me.tabReportSelections.Controls.Add(Me.qtxtSalSched5)
        Me.tabReportSelections.Controls.Add(Me.QssLabel13)
        Me.tabReportSelections.Controls.Add(Me.qtxtSalSched4)
        Me.tabReportSelections.Controls.Add(Me.qtxtSalSched3)
        Me.tabReportSelections.Controls.Add(Me.qtxtSalSched2)
        Me.tabReportSelections.Controls.Add(Me.qtxtSalSched1)
        Me.tabReportSelections.Controls.Add(Me.qbttnSalarySchedule)
        Me.tabReportSelections.Controls.Add(Me.qcbReport)
        Me.tabReportSelections.Controls.Add(Me.qcbUpdatePositionRecords)
        Me.tabReportSelections.Controls.Add(Me.qtxtBU10)
        Me.tabReportSelections.Controls.Add(Me.qtxtBU9)
        Me.tabReportSelections.Controls.Add(Me.qtxtBU8)
        Me.tabReportSelections.Controls.Add(Me.qtxtBU7)
        Me.tabReportSelections.Controls.Add(Me.qtxtBU6)
        Me.tabReportSelections.Controls.Add(Me.qtxtBU5)
        Me.tabReportSelections.Controls.Add(Me.qtxtBU4)
        Me.tabReportSelections.Controls.Add(Me.qtxtBU3)
        Me.tabReportSelections.Controls.Add(Me.qtxtBU2)
        Me.tabReportSelections.Controls.Add(Me.qtxtBU1)
        Me.tabReportSelections.Controls.Add(Me.qbttnBU)
        Me.tabReportSelections.Controls.Add(Me.qcmbRunType)
        Me.tabReportSelections.Controls.Add(Me.qdateEffectiveDate)
        Me.tabReportSelections.Controls.Add(Me.QssLabel12)
        Me.tabReportSelections.Controls.Add(Me.QssLabel44)
        Me.tabReportSelections.Controls.Add(Me.QssLabel42)
        Me.tabReportSelections.Controls.Add(Me.QssLabel9)
        Me.tabReportSelections.Location = New System.Drawing.Point(4, 22)
        Me.tabReportSelections.Name = "tabReportSelections"
        Me.tabReportSelections.Padding = New System.Windows.Forms.Padding(3)
        Me.tabReportSelections.Size = New System.Drawing.Size(727, 468)
        Me.tabReportSelections.TabIndex = 1
        Me.tabReportSelections.UseVisualStyleBackColor = True
        '
        'qtxtJobCode10
        '
        Me.qtxtJobCode10.AllowNegativeNumbers = False
        Me.qtxtJobCode10.AssociateLabel = Nothing
        Me.qtxtJobCode10.AssociateLabelAutoSize = False
        Me.qtxtJobCode10.AssociateLabelHighlightOnFocus = False
        Me.qtxtJobCode10.AssociateLabelPadding = 0
        Me.qtxtJobCode10.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.qtxtJobCode10.AssociateLabelText = Nothing
        Me.qtxtJobCode10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCode10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCode10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtJobCode10.ChangeBackColorOnFocus = True
        Me.qtxtJobCode10.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtJobCode10.Editable = True
        Me.qtxtJobCode10.EnforceLowerCase = False
        Me.qtxtJobCode10.EnforceNormalCase = False
        Me.qtxtJobCode10.EnforceUpperCase = False
        Me.qtxtJobCode10.HasAssociateLabel = False
        Me.qtxtJobCode10.Location = New System.Drawing.Point(437, 370)
        Me.qtxtJobCode10.MaxLength = 6
        Me.qtxtJobCode10.MoneyPrecision = 2
        Me.qtxtJobCode10.Name = "qtxtJobCode10"
        Me.qtxtJobCode10.Size = New System.Drawing.Size(66, 20)
        Me.qtxtJobCode10.TabIndex = 35
        '
        'qtxtJobCode9
        '
        Me.qtxtJobCode9.AllowNegativeNumbers = False
        Me.qtxtJobCode9.AssociateLabel = Nothing
        Me.qtxtJobCode9.AssociateLabelAutoSize = False
        Me.qtxtJobCode9.AssociateLabelHighlightOnFocus = False
        Me.qtxtJobCode9.AssociateLabelPadding = 0
        Me.qtxtJobCode9.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.qtxtJobCode9.AssociateLabelText = Nothing
        Me.qtxtJobCode9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCode9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCode9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtJobCode9.ChangeBackColorOnFocus = True
        Me.qtxtJobCode9.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtJobCode9.Editable = True
        Me.qtxtJobCode9.EnforceLowerCase = False
        Me.qtxtJobCode9.EnforceNormalCase = False
        Me.qtxtJobCode9.EnforceUpperCase = False
        Me.qtxtJobCode9.HasAssociateLabel = False
        Me.qtxtJobCode9.Location = New System.Drawing.Point(365, 370)
        Me.qtxtJobCode9.MaxLength = 6
        Me.qtxtJobCode9.MoneyPrecision = 2
        Me.qtxtJobCode9.Name = "qtxtJobCode9"
        Me.qtxtJobCode9.Size = New System.Drawing.Size(66, 20)
        Me.qtxtJobCode9.TabIndex = 34
        '
        'qtxtJobCode8
        '
        Me.qtxtJobCode8.AcceptsReturn = True
        Me.qtxtJobCode8.AllowNegativeNumbers = False
        Me.qtxtJobCode8.AssociateLabel = Nothing
        Me.qtxtJobCode8.AssociateLabelAutoSize = False
        Me.qtxtJobCode8.AssociateLabelHighlightOnFocus = False
        Me.qtxtJobCode8.AssociateLabelPadding = 0
        Me.qtxtJobCode8.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.qtxtJobCode8.AssociateLabelText = Nothing
        Me.qtxtJobCode8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCode8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCode8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtJobCode8.ChangeBackColorOnFocus = True
        Me.qtxtJobCode8.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtJobCode8.Editable = True
        Me.qtxtJobCode8.EnforceLowerCase = False
        Me.qtxtJobCode8.EnforceNormalCase = False
        Me.qtxtJobCode8.EnforceUpperCase = False
        Me.qtxtJobCode8.HasAssociateLabel = False
        Me.qtxtJobCode8.Location = New System.Drawing.Point(293, 370)
        Me.qtxtJobCode8.MaxLength = 6
        Me.qtxtJobCode8.MoneyPrecision = 2
        Me.qtxtJobCode8.Name = "qtxtJobCode8"
        Me.qtxtJobCode8.Size = New System.Drawing.Size(66, 20)
        Me.qtxtJobCode8.TabIndex = 33
        '
        'qtxtJobCode7
        '
        Me.qtxtJobCode7.AllowNegativeNumbers = False
        Me.qtxtJobCode7.AssociateLabel = Nothing
        Me.qtxtJobCode7.AssociateLabelAutoSize = False
        Me.qtxtJobCode7.AssociateLabelHighlightOnFocus = False
        Me.qtxtJobCode7.AssociateLabelPadding = 0
        Me.qtxtJobCode7.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.qtxtJobCode7.AssociateLabelText = Nothing
        Me.qtxtJobCode7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCode7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCode7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtJobCode7.ChangeBackColorOnFocus = True
        Me.qtxtJobCode7.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtJobCode7.Editable = True
        Me.qtxtJobCode7.EnforceLowerCase = False
        Me.qtxtJobCode7.EnforceNormalCase = False
        Me.qtxtJobCode7.EnforceUpperCase = False
        Me.qtxtJobCode7.HasAssociateLabel = False
        Me.qtxtJobCode7.Location = New System.Drawing.Point(221, 370)
        Me.qtxtJobCode7.MaxLength = 6
        Me.qtxtJobCode7.MoneyPrecision = 2
        Me.qtxtJobCode7.Name = "qtxtJobCode7"
        Me.qtxtJobCode7.Size = New System.Drawing.Size(66, 20)
        Me.qtxtJobCode7.TabIndex = 32
        '
        'qtxtJobCode6
        '
        Me.qtxtJobCode6.AllowNegativeNumbers = False
        Me.qtxtJobCode6.AssociateLabel = Nothing
        Me.qtxtJobCode6.AssociateLabelAutoSize = False
        Me.qtxtJobCode6.AssociateLabelHighlightOnFocus = False
        Me.qtxtJobCode6.AssociateLabelPadding = 0
        Me.qtxtJobCode6.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.qtxtJobCode6.AssociateLabelText = Nothing
        Me.qtxtJobCode6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCode6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCode6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtJobCode6.ChangeBackColorOnFocus = True
        Me.qtxtJobCode6.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtJobCode6.Editable = True
        Me.qtxtJobCode6.EnforceLowerCase = False
        Me.qtxtJobCode6.EnforceNormalCase = False
        Me.qtxtJobCode6.EnforceUpperCase = False
        Me.qtxtJobCode6.HasAssociateLabel = False
        Me.qtxtJobCode6.Location = New System.Drawing.Point(149, 370)
        Me.qtxtJobCode6.MaxLength = 6
        Me.qtxtJobCode6.MoneyPrecision = 2
        Me.qtxtJobCode6.Name = "qtxtJobCode6"
        Me.qtxtJobCode6.Size = New System.Drawing.Size(66, 20)
        Me.qtxtJobCode6.TabIndex = 31
        '
        'qtxtJobCode5
        '
        Me.qtxtJobCode5.AllowNegativeNumbers = False
        Me.qtxtJobCode5.AssociateLabel = Nothing
        Me.qtxtJobCode5.AssociateLabelAutoSize = False
        Me.qtxtJobCode5.AssociateLabelHighlightOnFocus = False
        Me.qtxtJobCode5.AssociateLabelPadding = 0
        Me.qtxtJobCode5.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.qtxtJobCode5.AssociateLabelText = Nothing
        Me.qtxtJobCode5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCode5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCode5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtJobCode5.ChangeBackColorOnFocus = True
        Me.qtxtJobCode5.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtJobCode5.Editable = True
        Me.qtxtJobCode5.EnforceLowerCase = False
        Me.qtxtJobCode5.EnforceNormalCase = False
        Me.qtxtJobCode5.EnforceUpperCase = False
        Me.qtxtJobCode5.HasAssociateLabel = False
        Me.qtxtJobCode5.Location = New System.Drawing.Point(437, 344)
        Me.qtxtJobCode5.MaxLength = 6
        Me.qtxtJobCode5.MoneyPrecision = 2
        Me.qtxtJobCode5.Name = "qtxtJobCode5"
        Me.qtxtJobCode5.Size = New System.Drawing.Size(66, 20)
        Me.qtxtJobCode5.TabIndex = 30
        '
        'qtxtJobCode4
        '
        Me.qtxtJobCode4.AllowNegativeNumbers = False
        Me.qtxtJobCode4.AssociateLabel = Nothing
        Me.qtxtJobCode4.AssociateLabelAutoSize = False
        Me.qtxtJobCode4.AssociateLabelHighlightOnFocus = False
        Me.qtxtJobCode4.AssociateLabelPadding = 0
        Me.qtxtJobCode4.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.qtxtJobCode4.AssociateLabelText = Nothing
        Me.qtxtJobCode4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCode4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCode4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtJobCode4.ChangeBackColorOnFocus = True
        Me.qtxtJobCode4.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtJobCode4.Editable = True
        Me.qtxtJobCode4.EnforceLowerCase = False
        Me.qtxtJobCode4.EnforceNormalCase = False
        Me.qtxtJobCode4.EnforceUpperCase = False
        Me.qtxtJobCode4.HasAssociateLabel = False
        Me.qtxtJobCode4.Location = New System.Drawing.Point(365, 344)
        Me.qtxtJobCode4.MaxLength = 6
        Me.qtxtJobCode4.MoneyPrecision = 2
        Me.qtxtJobCode4.Name = "qtxtJobCode4"
        Me.qtxtJobCode4.Size = New System.Drawing.Size(66, 20)
        Me.qtxtJobCode4.TabIndex = 29
        '
        'qtxtJobCode3
        '
        Me.qtxtJobCode3.AcceptsReturn = True
        Me.qtxtJobCode3.AllowNegativeNumbers = False
        Me.qtxtJobCode3.AssociateLabel = Nothing
        Me.qtxtJobCode3.AssociateLabelAutoSize = False
        Me.qtxtJobCode3.AssociateLabelHighlightOnFocus = False
        Me.qtxtJobCode3.AssociateLabelPadding = 0
        Me.qtxtJobCode3.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.qtxtJobCode3.AssociateLabelText = Nothing
        Me.qtxtJobCode3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCode3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCode3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtJobCode3.ChangeBackColorOnFocus = True
        Me.qtxtJobCode3.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtJobCode3.Editable = True
        Me.qtxtJobCode3.EnforceLowerCase = False
        Me.qtxtJobCode3.EnforceNormalCase = False
        Me.qtxtJobCode3.EnforceUpperCase = False
        Me.qtxtJobCode3.HasAssociateLabel = False
        Me.qtxtJobCode3.Location = New System.Drawing.Point(293, 344)
        Me.qtxtJobCode3.MaxLength = 6
        Me.qtxtJobCode3.MoneyPrecision = 2
        Me.qtxtJobCode3.Name = "qtxtJobCode3"
        Me.qtxtJobCode3.Size = New System.Drawing.Size(66, 20)
        Me.qtxtJobCode3.TabIndex = 28
        '
        'qtxtJobCode2
        '
        Me.qtxtJobCode2.AllowNegativeNumbers = False
        Me.qtxtJobCode2.AssociateLabel = Nothing
        Me.qtxtJobCode2.AssociateLabelAutoSize = False
        Me.qtxtJobCode2.AssociateLabelHighlightOnFocus = False
        Me.qtxtJobCode2.AssociateLabelPadding = 0
        Me.qtxtJobCode2.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.qtxtJobCode2.AssociateLabelText = Nothing
        Me.qtxtJobCode2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCode2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCode2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtJobCode2.ChangeBackColorOnFocus = True
        Me.qtxtJobCode2.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtJobCode2.Editable = True
        Me.qtxtJobCode2.EnforceLowerCase = False
        Me.qtxtJobCode2.EnforceNormalCase = False
        Me.qtxtJobCode2.EnforceUpperCase = False
        Me.qtxtJobCode2.HasAssociateLabel = False
        Me.qtxtJobCode2.Location = New System.Drawing.Point(221, 344)
        Me.qtxtJobCode2.MaxLength = 6
        Me.qtxtJobCode2.MoneyPrecision = 2
        Me.qtxtJobCode2.Name = "qtxtJobCode2"
        Me.qtxtJobCode2.Size = New System.Drawing.Size(66, 20)
        Me.qtxtJobCode2.TabIndex = 27
        '
        'qtxtJobCode1
        '
        Me.qtxtJobCode1.AllowNegativeNumbers = False
        Me.qtxtJobCode1.AssociateLabel = Nothing
        Me.qtxtJobCode1.AssociateLabelAutoSize = False
        Me.qtxtJobCode1.AssociateLabelHighlightOnFocus = False
        Me.qtxtJobCode1.AssociateLabelPadding = 0
        Me.qtxtJobCode1.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.qtxtJobCode1.AssociateLabelText = Nothing
        Me.qtxtJobCode1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCode1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCode1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtJobCode1.ChangeBackColorOnFocus = True
        Me.qtxtJobCode1.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtJobCode1.Editable = True
        Me.qtxtJobCode1.EnforceLowerCase = False
        Me.qtxtJobCode1.EnforceNormalCase = False
        Me.qtxtJobCode1.EnforceUpperCase = False
        Me.qtxtJobCode1.HasAssociateLabel = False
        Me.qtxtJobCode1.Location = New System.Drawing.Point(149, 344)
        Me.qtxtJobCode1.MaxLength = 6
        Me.qtxtJobCode1.MoneyPrecision = 2
        Me.qtxtJobCode1.Name = "qtxtJobCode1"
        Me.qtxtJobCode1.Size = New System.Drawing.Size(66, 20)
        Me.qtxtJobCode1.TabIndex = 26
        '
        'qbttnJobCode
        '
        Me.qbttnJobCode.Location = New System.Drawing.Point(26, 340)
        Me.qbttnJobCode.Name = "qbttnJobCode"
        Me.qbttnJobCode.Size = New System.Drawing.Size(26, 26)
        Me.qbttnJobCode.TabIndex = 314
        Me.qbttnJobCode.UseVisualStyleBackColor = True
        '
        'QssLabel1
        '
        Me.QssLabel1.AutoSize = True
        Me.QssLabel1.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel1.BorderWidth = 1.3!
        Me.QssLabel1.Location = New System.Drawing.Point(90, 347)
        Me.QssLabel1.Name = "QssLabel1"
        Me.QssLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel1.Size = New System.Drawing.Size(55, 13)
        Me.QssLabel1.TabIndex = 313
        Me.QssLabel1.Text = "Job Code:"
        Me.QssLabel1.WillDrawBorder = True
        '
        'qtxtPaySched10
        '
        Me.qtxtPaySched10.AllowNegativeNumbers = False
        Me.qtxtPaySched10.AssociateLabel = Nothing
        Me.qtxtPaySched10.AssociateLabelAutoSize = False
        Me.qtxtPaySched10.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched10.AssociateLabelPadding = 0
        Me.qtxtPaySched10.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.qtxtPaySched10.AssociateLabelText = Nothing
        Me.qtxtPaySched10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched10.ChangeBackColorOnFocus = True
        Me.qtxtPaySched10.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtPaySched10.Editable = True
        Me.qtxtPaySched10.EnforceLowerCase = False
        Me.qtxtPaySched10.EnforceNormalCase = False
        Me.qtxtPaySched10.EnforceUpperCase = False
        Me.qtxtPaySched10.HasAssociateLabel = False
        Me.qtxtPaySched10.Location = New System.Drawing.Point(437, 422)
        Me.qtxtPaySched10.MaxLength = 6
        Me.qtxtPaySched10.MoneyPrecision = 2
        Me.qtxtPaySched10.Name = "qtxtPaySched10"
        Me.qtxtPaySched10.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched10.TabIndex = 45
        '
        'qtxtPaySched9
        '
        Me.qtxtPaySched9.AllowNegativeNumbers = False
        Me.qtxtPaySched9.AssociateLabel = Nothing
        Me.qtxtPaySched9.AssociateLabelAutoSize = False
        Me.qtxtPaySched9.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched9.AssociateLabelPadding = 0
        Me.qtxtPaySched9.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.qtxtPaySched9.AssociateLabelText = Nothing
        Me.qtxtPaySched9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched9.ChangeBackColorOnFocus = True
        Me.qtxtPaySched9.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtPaySched9.Editable = True
        Me.qtxtPaySched9.EnforceLowerCase = False
        Me.qtxtPaySched9.EnforceNormalCase = False
        Me.qtxtPaySched9.EnforceUpperCase = False
        Me.qtxtPaySched9.HasAssociateLabel = False
        Me.qtxtPaySched9.Location = New System.Drawing.Point(365, 422)
        Me.qtxtPaySched9.MaxLength = 6
        Me.qtxtPaySched9.MoneyPrecision = 2
        Me.qtxtPaySched9.Name = "qtxtPaySched9"
        Me.qtxtPaySched9.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched9.TabIndex = 44
        '
        'qtxtPaySched8
        '
        Me.qtxtPaySched8.AcceptsReturn = True
        Me.qtxtPaySched8.AllowNegativeNumbers = False
        Me.qtxtPaySched8.AssociateLabel = Nothing
        Me.qtxtPaySched8.AssociateLabelAutoSize = False
        Me.qtxtPaySched8.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched8.AssociateLabelPadding = 0
        Me.qtxtPaySched8.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.qtxtPaySched8.AssociateLabelText = Nothing
        Me.qtxtPaySched8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched8.ChangeBackColorOnFocus = True
        Me.qtxtPaySched8.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtPaySched8.Editable = True
        Me.qtxtPaySched8.EnforceLowerCase = False
        Me.qtxtPaySched8.EnforceNormalCase = False
        Me.qtxtPaySched8.EnforceUpperCase = False
        Me.qtxtPaySched8.HasAssociateLabel = False
        Me.qtxtPaySched8.Location = New System.Drawing.Point(293, 422)
        Me.qtxtPaySched8.MaxLength = 6
        Me.qtxtPaySched8.MoneyPrecision = 2
        Me.qtxtPaySched8.Name = "qtxtPaySched8"
        Me.qtxtPaySched8.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched8.TabIndex = 43
        '
        'qtxtPaySched7
        '
        Me.qtxtPaySched7.AllowNegativeNumbers = False
        Me.qtxtPaySched7.AssociateLabel = Nothing
        Me.qtxtPaySched7.AssociateLabelAutoSize = False
        Me.qtxtPaySched7.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched7.AssociateLabelPadding = 0
        Me.qtxtPaySched7.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.qtxtPaySched7.AssociateLabelText = Nothing
        Me.qtxtPaySched7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched7.ChangeBackColorOnFocus = True
        Me.qtxtPaySched7.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtPaySched7.Editable = True
        Me.qtxtPaySched7.EnforceLowerCase = False
        Me.qtxtPaySched7.EnforceNormalCase = False
        Me.qtxtPaySched7.EnforceUpperCase = False
        Me.qtxtPaySched7.HasAssociateLabel = False
        Me.qtxtPaySched7.Location = New System.Drawing.Point(221, 422)
        Me.qtxtPaySched7.MaxLength = 6
        Me.qtxtPaySched7.MoneyPrecision = 2
        Me.qtxtPaySched7.Name = "qtxtPaySched7"
        Me.qtxtPaySched7.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched7.TabIndex = 42
        '
        'qtxtPaySched6
        '
        Me.qtxtPaySched6.AllowNegativeNumbers = False
        Me.qtxtPaySched6.AssociateLabel = Nothing
        Me.qtxtPaySched6.AssociateLabelAutoSize = False
        Me.qtxtPaySched6.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched6.AssociateLabelPadding = 0
        Me.qtxtPaySched6.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.qtxtPaySched6.AssociateLabelText = Nothing
        Me.qtxtPaySched6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched6.ChangeBackColorOnFocus = True
        Me.qtxtPaySched6.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtPaySched6.Editable = True
        Me.qtxtPaySched6.EnforceLowerCase = False
        Me.qtxtPaySched6.EnforceNormalCase = False
        Me.qtxtPaySched6.EnforceUpperCase = False
        Me.qtxtPaySched6.HasAssociateLabel = False
        Me.qtxtPaySched6.Location = New System.Drawing.Point(149, 422)
        Me.qtxtPaySched6.MaxLength = 6
        Me.qtxtPaySched6.MoneyPrecision = 2
        Me.qtxtPaySched6.Name = "qtxtPaySched6"
        Me.qtxtPaySched6.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched6.TabIndex = 41
        '
        'qtxtPaySched5
        '
        Me.qtxtPaySched5.AllowNegativeNumbers = False
        Me.qtxtPaySched5.AssociateLabel = Nothing
        Me.qtxtPaySched5.AssociateLabelAutoSize = False
        Me.qtxtPaySched5.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched5.AssociateLabelPadding = 0
        Me.qtxtPaySched5.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.qtxtPaySched5.AssociateLabelText = Nothing
        Me.qtxtPaySched5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched5.ChangeBackColorOnFocus = True
        Me.qtxtPaySched5.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtPaySched5.Editable = True
        Me.qtxtPaySched5.EnforceLowerCase = False
        Me.qtxtPaySched5.EnforceNormalCase = False
        Me.qtxtPaySched5.EnforceUpperCase = False
        Me.qtxtPaySched5.HasAssociateLabel = False
        Me.qtxtPaySched5.Location = New System.Drawing.Point(437, 396)
        Me.qtxtPaySched5.MaxLength = 6
        Me.qtxtPaySched5.MoneyPrecision = 2
        Me.qtxtPaySched5.Name = "qtxtPaySched5"
        Me.qtxtPaySched5.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched5.TabIndex = 40
        '
        'qtxtPaySched4
        '
        Me.qtxtPaySched4.AllowNegativeNumbers = False
        Me.qtxtPaySched4.AssociateLabel = Nothing
        Me.qtxtPaySched4.AssociateLabelAutoSize = False
        Me.qtxtPaySched4.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched4.AssociateLabelPadding = 0
        Me.qtxtPaySched4.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.qtxtPaySched4.AssociateLabelText = Nothing
        Me.qtxtPaySched4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched4.ChangeBackColorOnFocus = True
        Me.qtxtPaySched4.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtPaySched4.Editable = True
        Me.qtxtPaySched4.EnforceLowerCase = False
        Me.qtxtPaySched4.EnforceNormalCase = False
        Me.qtxtPaySched4.EnforceUpperCase = False
        Me.qtxtPaySched4.HasAssociateLabel = False
        Me.qtxtPaySched4.Location = New System.Drawing.Point(365, 396)
        Me.qtxtPaySched4.MaxLength = 6
        Me.qtxtPaySched4.MoneyPrecision = 2
        Me.qtxtPaySched4.Name = "qtxtPaySched4"
        Me.qtxtPaySched4.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched4.TabIndex = 39
        '
        'qtxtPaySched3
        '
        Me.qtxtPaySched3.AcceptsReturn = True
        Me.qtxtPaySched3.AllowNegativeNumbers = False
        Me.qtxtPaySched3.AssociateLabel = Nothing
        Me.qtxtPaySched3.AssociateLabelAutoSize = False
        Me.qtxtPaySched3.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched3.AssociateLabelPadding = 0
        Me.qtxtPaySched3.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.qtxtPaySched3.AssociateLabelText = Nothing
        Me.qtxtPaySched3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched3.ChangeBackColorOnFocus = True
        Me.qtxtPaySched3.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtPaySched3.Editable = True
        Me.qtxtPaySched3.EnforceLowerCase = False
        Me.qtxtPaySched3.EnforceNormalCase = False
        Me.qtxtPaySched3.EnforceUpperCase = False
        Me.qtxtPaySched3.HasAssociateLabel = False
        Me.qtxtPaySched3.Location = New System.Drawing.Point(293, 396)
        Me.qtxtPaySched3.MaxLength = 6
        Me.qtxtPaySched3.MoneyPrecision = 2
        Me.qtxtPaySched3.Name = "qtxtPaySched3"
        Me.qtxtPaySched3.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched3.TabIndex = 38
        '
        'qtxtPaySched2
        '
        Me.qtxtPaySched2.AllowNegativeNumbers = False
        Me.qtxtPaySched2.AssociateLabel = Nothing
        Me.qtxtPaySched2.AssociateLabelAutoSize = False
        Me.qtxtPaySched2.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched2.AssociateLabelPadding = 0
        Me.qtxtPaySched2.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.qtxtPaySched2.AssociateLabelText = Nothing
        Me.qtxtPaySched2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched2.ChangeBackColorOnFocus = True
        Me.qtxtPaySched2.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtPaySched2.Editable = True
        Me.qtxtPaySched2.EnforceLowerCase = False
        Me.qtxtPaySched2.EnforceNormalCase = False
        Me.qtxtPaySched2.EnforceUpperCase = False
        Me.qtxtPaySched2.HasAssociateLabel = False
        Me.qtxtPaySched2.Location = New System.Drawing.Point(221, 396)
        Me.qtxtPaySched2.MaxLength = 6
        Me.qtxtPaySched2.MoneyPrecision = 2
        Me.qtxtPaySched2.Name = "qtxtPaySched2"
        Me.qtxtPaySched2.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched2.TabIndex = 37
        '
        'qtxtPaySched1
        '
        Me.qtxtPaySched1.AllowNegativeNumbers = False
        Me.qtxtPaySched1.AssociateLabel = Nothing
        Me.qtxtPaySched1.AssociateLabelAutoSize = False
        Me.qtxtPaySched1.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched1.AssociateLabelPadding = 0
        Me.qtxtPaySched1.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.qtxtPaySched1.AssociateLabelText = Nothing
        Me.qtxtPaySched1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched1.ChangeBackColorOnFocus = True
        Me.qtxtPaySched1.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtPaySched1.Editable = True
        Me.qtxtPaySched1.EnforceLowerCase = False
        Me.qtxtPaySched1.EnforceNormalCase = False
        Me.qtxtPaySched1.EnforceUpperCase = False
        Me.qtxtPaySched1.HasAssociateLabel = False
        Me.qtxtPaySched1.Location = New System.Drawing.Point(149, 396)
        Me.qtxtPaySched1.MaxLength = 6
        Me.qtxtPaySched1.MoneyPrecision = 2
        Me.qtxtPaySched1.Name = "qtxtPaySched1"
        Me.qtxtPaySched1.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched1.TabIndex = 36
        '
        'qbttnPaySchedule
        '
        Me.qbttnPaySchedule.Location = New System.Drawing.Point(26, 392)
        Me.qbttnPaySchedule.Name = "qbttnPaySchedule"
        Me.qbttnPaySchedule.Size = New System.Drawing.Size(26, 26)
        Me.qbttnPaySchedule.TabIndex = 302
        Me.qbttnPaySchedule.UseVisualStyleBackColor = True
        '
        'qtxtSalSched10
        '
        Me.qtxtSalSched10.AllowNegativeNumbers = False
        Me.qtxtSalSched10.AssociateLabel = Nothing
        Me.qtxtSalSched10.AssociateLabelAutoSize = False
        Me.qtxtSalSched10.AssociateLabelHighlightOnFocus = False
        Me.qtxtSalSched10.AssociateLabelPadding = 0
        Me.qtxtSalSched10.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.qtxtSalSched10.AssociateLabelText = Nothing
        Me.qtxtSalSched10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSalSched10.ChangeBackColorOnFocus = True
        Me.qtxtSalSched10.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtSalSched10.Editable = True
        Me.qtxtSalSched10.EnforceLowerCase = False
        Me.qtxtSalSched10.EnforceNormalCase = False
        Me.qtxtSalSched10.EnforceUpperCase = False
        Me.qtxtSalSched10.HasAssociateLabel = False
        Me.qtxtSalSched10.Location = New System.Drawing.Point(473, 280)
        Me.qtxtSalSched10.MaxLength = 2
        Me.qtxtSalSched10.MoneyPrecision = 2
        Me.qtxtSalSched10.Name = "qtxtSalSched10"
        Me.qtxtSalSched10.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSalSched10.TabIndex = 15
        '
        'qtxtSalSched9
        '
        Me.qtxtSalSched9.AllowNegativeNumbers = False
        Me.qtxtSalSched9.AssociateLabel = Nothing
        Me.qtxtSalSched9.AssociateLabelAutoSize = False
        Me.qtxtSalSched9.AssociateLabelHighlightOnFocus = False
        Me.qtxtSalSched9.AssociateLabelPadding = 0
        Me.qtxtSalSched9.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.qtxtSalSched9.AssociateLabelText = Nothing
        Me.qtxtSalSched9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSalSched9.ChangeBackColorOnFocus = True
        Me.qtxtSalSched9.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtSalSched9.Editable = True
        Me.qtxtSalSched9.EnforceLowerCase = False
        Me.qtxtSalSched9.EnforceNormalCase = False
        Me.qtxtSalSched9.EnforceUpperCase = False
        Me.qtxtSalSched9.HasAssociateLabel = False
        Me.qtxtSalSched9.Location = New System.Drawing.Point(437, 280)
        Me.qtxtSalSched9.MaxLength = 2
        Me.qtxtSalSched9.MoneyPrecision = 2
        Me.qtxtSalSched9.Name = "qtxtSalSched9"
        Me.qtxtSalSched9.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSalSched9.TabIndex = 14
        '
        'qtxtSalSched8
        '
        Me.qtxtSalSched8.AcceptsReturn = True
        Me.qtxtSalSched8.AllowNegativeNumbers = False
        Me.qtxtSalSched8.AssociateLabel = Nothing
        Me.qtxtSalSched8.AssociateLabelAutoSize = False
        Me.qtxtSalSched8.AssociateLabelHighlightOnFocus = False
        Me.qtxtSalSched8.AssociateLabelPadding = 0
        Me.qtxtSalSched8.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.qtxtSalSched8.AssociateLabelText = Nothing
        Me.qtxtSalSched8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSalSched8.ChangeBackColorOnFocus = True
        Me.qtxtSalSched8.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtSalSched8.Editable = True
        Me.qtxtSalSched8.EnforceLowerCase = False
        Me.qtxtSalSched8.EnforceNormalCase = False
        Me.qtxtSalSched8.EnforceUpperCase = False
        Me.qtxtSalSched8.HasAssociateLabel = False
        Me.qtxtSalSched8.Location = New System.Drawing.Point(401, 280)
        Me.qtxtSalSched8.MaxLength = 2
        Me.qtxtSalSched8.MoneyPrecision = 2
        Me.qtxtSalSched8.Name = "qtxtSalSched8"
        Me.qtxtSalSched8.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSalSched8.TabIndex = 13
        '
        'QssLabel15
        '
        Me.QssLabel15.AutoSize = True
        Me.QssLabel15.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel15.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel15.BorderWidth = 1.3!
        Me.QssLabel15.Location = New System.Drawing.Point(70, 399)
        Me.QssLabel15.Name = "QssLabel15"
        Me.QssLabel15.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel15.Size = New System.Drawing.Size(76, 13)
        Me.QssLabel15.TabIndex = 301
        Me.QssLabel15.Text = "Pay Schedule:"
        Me.QssLabel15.WillDrawBorder = True
        '
        'qtxtSalSched7
        '
        Me.qtxtSalSched7.AllowNegativeNumbers = False
        Me.qtxtSalSched7.AssociateLabel = Nothing
        Me.qtxtSalSched7.AssociateLabelAutoSize = False
        Me.qtxtSalSched7.AssociateLabelHighlightOnFocus = False
        Me.qtxtSalSched7.AssociateLabelPadding = 0
        Me.qtxtSalSched7.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.qtxtSalSched7.AssociateLabelText = Nothing
        Me.qtxtSalSched7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSalSched7.ChangeBackColorOnFocus = True
        Me.qtxtSalSched7.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtSalSched7.Editable = True
        Me.qtxtSalSched7.EnforceLowerCase = False
        Me.qtxtSalSched7.EnforceNormalCase = False
        Me.qtxtSalSched7.EnforceUpperCase = False
        Me.qtxtSalSched7.HasAssociateLabel = False
        Me.qtxtSalSched7.Location = New System.Drawing.Point(365, 280)
        Me.qtxtSalSched7.MaxLength = 2
        Me.qtxtSalSched7.MoneyPrecision = 2
        Me.qtxtSalSched7.Name = "qtxtSalSched7"
        Me.qtxtSalSched7.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSalSched7.TabIndex = 12
        '
        'qtxtSalSched6
        '
        Me.qtxtSalSched6.AllowNegativeNumbers = False
        Me.qtxtSalSched6.AssociateLabel = Nothing
        Me.qtxtSalSched6.AssociateLabelAutoSize = False
        Me.qtxtSalSched6.AssociateLabelHighlightOnFocus = False
        Me.qtxtSalSched6.AssociateLabelPadding = 0
        Me.qtxtSalSched6.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.qtxtSalSched6.AssociateLabelText = Nothing
        Me.qtxtSalSched6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSalSched6.ChangeBackColorOnFocus = True
        Me.qtxtSalSched6.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtSalSched6.Editable = True
        Me.qtxtSalSched6.EnforceLowerCase = False
        Me.qtxtSalSched6.EnforceNormalCase = False
        Me.qtxtSalSched6.EnforceUpperCase = False
        Me.qtxtSalSched6.HasAssociateLabel = False
        Me.qtxtSalSched6.Location = New System.Drawing.Point(329, 280)
        Me.qtxtSalSched6.MaxLength = 2
        Me.qtxtSalSched6.MoneyPrecision = 2
        Me.qtxtSalSched6.Name = "qtxtSalSched6"
        Me.qtxtSalSched6.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSalSched6.TabIndex = 11
        '
        'qtxtSalSched5
        '
        Me.qtxtSalSched5.AllowNegativeNumbers = False
        Me.qtxtSalSched5.AssociateLabel = Nothing
        Me.qtxtSalSched5.AssociateLabelAutoSize = False
        Me.qtxtSalSched5.AssociateLabelHighlightOnFocus = False
        Me.qtxtSalSched5.AssociateLabelPadding = 0
        Me.qtxtSalSched5.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.qtxtSalSched5.AssociateLabelText = Nothing
        Me.qtxtSalSched5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSalSched5.ChangeBackColorOnFocus = True
        Me.qtxtSalSched5.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtSalSched5.Editable = True
        Me.qtxtSalSched5.EnforceLowerCase = False
        Me.qtxtSalSched5.EnforceNormalCase = False
        Me.qtxtSalSched5.EnforceUpperCase = False
        Me.qtxtSalSched5.HasAssociateLabel = False
        Me.qtxtSalSched5.Location = New System.Drawing.Point(293, 280)
        Me.qtxtSalSched5.MaxLength = 2
        Me.qtxtSalSched5.MoneyPrecision = 2
        Me.qtxtSalSched5.Name = "qtxtSalSched5"
        Me.qtxtSalSched5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSalSched5.TabIndex = 10
        '
        'QssLabel13
        '
        Me.QssLabel13.AutoSize = True
        Me.QssLabel13.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel13.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel13.BorderWidth = 1.3!
        Me.QssLabel13.Location = New System.Drawing.Point(58, 283)
        Me.QssLabel13.Name = "QssLabel13"
        Me.QssLabel13.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel13.Size = New System.Drawing.Size(87, 13)
        Me.QssLabel13.TabIndex = 265
        Me.QssLabel13.Text = "Salary Schedule:"
        Me.QssLabel13.WillDrawBorder = True
        '
        'qtxtSalSched4
        '
        Me.qtxtSalSched4.AllowNegativeNumbers = False
        Me.qtxtSalSched4.AssociateLabel = Nothing
        Me.qtxtSalSched4.AssociateLabelAutoSize = False
        Me.qtxtSalSched4.AssociateLabelHighlightOnFocus = False
        Me.qtxtSalSched4.AssociateLabelPadding = 0
        Me.qtxtSalSched4.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.qtxtSalSched4.AssociateLabelText = Nothing
        Me.qtxtSalSched4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSalSched4.ChangeBackColorOnFocus = True
        Me.qtxtSalSched4.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtSalSched4.Editable = True
        Me.qtxtSalSched4.EnforceLowerCase = False
        Me.qtxtSalSched4.EnforceNormalCase = False
        Me.qtxtSalSched4.EnforceUpperCase = False
        Me.qtxtSalSched4.HasAssociateLabel = False
        Me.qtxtSalSched4.Location = New System.Drawing.Point(257, 280)
        Me.qtxtSalSched4.MaxLength = 2
        Me.qtxtSalSched4.MoneyPrecision = 2
        Me.qtxtSalSched4.Name = "qtxtSalSched4"
        Me.qtxtSalSched4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSalSched4.TabIndex = 9
        '
        'qtxtSalSched3
        '
        Me.qtxtSalSched3.AcceptsReturn = True
        Me.qtxtSalSched3.AllowNegativeNumbers = False
        Me.qtxtSalSched3.AssociateLabel = Nothing
        Me.qtxtSalSched3.AssociateLabelAutoSize = False
        Me.qtxtSalSched3.AssociateLabelHighlightOnFocus = False
        Me.qtxtSalSched3.AssociateLabelPadding = 0
        Me.qtxtSalSched3.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.qtxtSalSched3.AssociateLabelText = Nothing
        Me.qtxtSalSched3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSalSched3.ChangeBackColorOnFocus = True
        Me.qtxtSalSched3.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtSalSched3.Editable = True
        Me.qtxtSalSched3.EnforceLowerCase = False
        Me.qtxtSalSched3.EnforceNormalCase = False
        Me.qtxtSalSched3.EnforceUpperCase = False
        Me.qtxtSalSched3.HasAssociateLabel = False
        Me.qtxtSalSched3.Location = New System.Drawing.Point(221, 280)
        Me.qtxtSalSched3.MaxLength = 2
        Me.qtxtSalSched3.MoneyPrecision = 2
        Me.qtxtSalSched3.Name = "qtxtSalSched3"
        Me.qtxtSalSched3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSalSched3.TabIndex = 8
        '
        'qtxtSalSched2
        '
        Me.qtxtSalSched2.AllowNegativeNumbers = False
        Me.qtxtSalSched2.AssociateLabel = Nothing
        Me.qtxtSalSched2.AssociateLabelAutoSize = False
        Me.qtxtSalSched2.AssociateLabelHighlightOnFocus = False
        Me.qtxtSalSched2.AssociateLabelPadding = 0
        Me.qtxtSalSched2.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.qtxtSalSched2.AssociateLabelText = Nothing
        Me.qtxtSalSched2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSalSched2.ChangeBackColorOnFocus = True
        Me.qtxtSalSched2.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtSalSched2.Editable = True
        Me.qtxtSalSched2.EnforceLowerCase = False
        Me.qtxtSalSched2.EnforceNormalCase = False
        Me.qtxtSalSched2.EnforceUpperCase = False
        Me.qtxtSalSched2.HasAssociateLabel = False
        Me.qtxtSalSched2.Location = New System.Drawing.Point(185, 280)
        Me.qtxtSalSched2.MaxLength = 2
        Me.qtxtSalSched2.MoneyPrecision = 2
        Me.qtxtSalSched2.Name = "qtxtSalSched2"
        Me.qtxtSalSched2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSalSched2.TabIndex = 7
        '
        'qtxtSalSched1
        '
        Me.qtxtSalSched1.AllowNegativeNumbers = False
        Me.qtxtSalSched1.AssociateLabel = Nothing
        Me.qtxtSalSched1.AssociateLabelAutoSize = False
        Me.qtxtSalSched1.AssociateLabelHighlightOnFocus = False
        Me.qtxtSalSched1.AssociateLabelPadding = 0
        Me.qtxtSalSched1.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.qtxtSalSched1.AssociateLabelText = Nothing
        Me.qtxtSalSched1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSalSched1.ChangeBackColorOnFocus = True
        Me.qtxtSalSched1.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtSalSched1.Editable = True
        Me.qtxtSalSched1.EnforceLowerCase = False
        Me.qtxtSalSched1.EnforceNormalCase = False
        Me.qtxtSalSched1.EnforceUpperCase = False
        Me.qtxtSalSched1.HasAssociateLabel = False
        Me.qtxtSalSched1.Location = New System.Drawing.Point(149, 280)
        Me.qtxtSalSched1.MaxLength = 2
        Me.qtxtSalSched1.MoneyPrecision = 2
        Me.qtxtSalSched1.Name = "qtxtSalSched1"
        Me.qtxtSalSched1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSalSched1.TabIndex = 6
        '
        'qbttnSalarySchedule
        '
        Me.qbttnSalarySchedule.Location = New System.Drawing.Point(26, 274)
        Me.qbttnSalarySchedule.Name = "qbttnSalarySchedule"
        Me.qbttnSalarySchedule.Size = New System.Drawing.Size(26, 26)
        Me.qbttnSalarySchedule.TabIndex = 266
        Me.qbttnSalarySchedule.TabStop = False
        Me.qbttnSalarySchedule.UseVisualStyleBackColor = True
        '
        'qcbReport
        '
        Me.qcbReport.AutoSize = True
        Me.qcbReport.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qcbReport.Checked = True
        Me.qcbReport.CheckState = System.Windows.Forms.CheckState.Checked
        Me.qcbReport.Editable = True
        Me.qcbReport.Location = New System.Drawing.Point(55, 252)
        Me.qcbReport.Name = "qcbReport"
        Me.qcbReport.Size = New System.Drawing.Size(108, 17)
        Me.qcbReport.TabIndex = 5
        Me.qcbReport.Text = "Generate Report:"
        Me.qcbReport.UseVisualStyleBackColor = True
        '
        'qcbUpdatePositionRecords
        '
        Me.qcbUpdatePositionRecords.AutoSize = True
        Me.qcbUpdatePositionRecords.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qcbUpdatePositionRecords.Editable = True
        Me.qcbUpdatePositionRecords.Location = New System.Drawing.Point(16, 229)
        Me.qcbUpdatePositionRecords.Name = "qcbUpdatePositionRecords"
        Me.qcbUpdatePositionRecords.Size = New System.Drawing.Size(147, 17)
        Me.qcbUpdatePositionRecords.TabIndex = 4
        Me.qcbUpdatePositionRecords.Text = "Update Position Records:"
        Me.qcbUpdatePositionRecords.UseVisualStyleBackColor = True
        '
        'qtxtBU10
        '
        Me.qtxtBU10.AllowNegativeNumbers = False
        Me.qtxtBU10.AssociateLabel = Nothing
        Me.qtxtBU10.AssociateLabelAutoSize = False
        Me.qtxtBU10.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU10.AssociateLabelPadding = 0
        Me.qtxtBU10.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.qtxtBU10.AssociateLabelText = Nothing
        Me.qtxtBU10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU10.ChangeBackColorOnFocus = True
        Me.qtxtBU10.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtBU10.Editable = True
        Me.qtxtBU10.EnforceLowerCase = False
        Me.qtxtBU10.EnforceNormalCase = False
        Me.qtxtBU10.EnforceUpperCase = False
        Me.qtxtBU10.HasAssociateLabel = False
        Me.qtxtBU10.Location = New System.Drawing.Point(473, 309)
        Me.qtxtBU10.MaxLength = 2
        Me.qtxtBU10.MoneyPrecision = 2
        Me.qtxtBU10.Name = "qtxtBU10"
        Me.qtxtBU10.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU10.TabIndex = 25
        '
        'qtxtBU9
        '
        Me.qtxtBU9.AllowNegativeNumbers = False
        Me.qtxtBU9.AssociateLabel = Nothing
        Me.qtxtBU9.AssociateLabelAutoSize = False
        Me.qtxtBU9.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU9.AssociateLabelPadding = 0
        Me.qtxtBU9.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.qtxtBU9.AssociateLabelText = Nothing
        Me.qtxtBU9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU9.ChangeBackColorOnFocus = True
        Me.qtxtBU9.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtBU9.Editable = True
        Me.qtxtBU9.EnforceLowerCase = False
        Me.qtxtBU9.EnforceNormalCase = False
        Me.qtxtBU9.EnforceUpperCase = False
        Me.qtxtBU9.HasAssociateLabel = False
        Me.qtxtBU9.Location = New System.Drawing.Point(437, 309)
        Me.qtxtBU9.MaxLength = 2
        Me.qtxtBU9.MoneyPrecision = 2
        Me.qtxtBU9.Name = "qtxtBU9"
        Me.qtxtBU9.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU9.TabIndex = 24
        '
        'qtxtBU8
        '
        Me.qtxtBU8.AcceptsReturn = True
        Me.qtxtBU8.AllowNegativeNumbers = False
        Me.qtxtBU8.AssociateLabel = Nothing
        Me.qtxtBU8.AssociateLabelAutoSize = False
        Me.qtxtBU8.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU8.AssociateLabelPadding = 0
        Me.qtxtBU8.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.qtxtBU8.AssociateLabelText = Nothing
        Me.qtxtBU8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU8.ChangeBackColorOnFocus = True
        Me.qtxtBU8.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtBU8.Editable = True
        Me.qtxtBU8.EnforceLowerCase = False
        Me.qtxtBU8.EnforceNormalCase = False
        Me.qtxtBU8.EnforceUpperCase = False
        Me.qtxtBU8.HasAssociateLabel = False
        Me.qtxtBU8.Location = New System.Drawing.Point(401, 309)
        Me.qtxtBU8.MaxLength = 2
        Me.qtxtBU8.MoneyPrecision = 2
        Me.qtxtBU8.Name = "qtxtBU8"
        Me.qtxtBU8.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU8.TabIndex = 23
        '
        'qtxtBU7
        '
        Me.qtxtBU7.AllowNegativeNumbers = False
        Me.qtxtBU7.AssociateLabel = Nothing
        Me.qtxtBU7.AssociateLabelAutoSize = False
        Me.qtxtBU7.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU7.AssociateLabelPadding = 0
        Me.qtxtBU7.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.qtxtBU7.AssociateLabelText = Nothing
        Me.qtxtBU7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU7.ChangeBackColorOnFocus = True
        Me.qtxtBU7.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtBU7.Editable = True
        Me.qtxtBU7.EnforceLowerCase = False
        Me.qtxtBU7.EnforceNormalCase = False
        Me.qtxtBU7.EnforceUpperCase = False
        Me.qtxtBU7.HasAssociateLabel = False
        Me.qtxtBU7.Location = New System.Drawing.Point(365, 309)
        Me.qtxtBU7.MaxLength = 2
        Me.qtxtBU7.MoneyPrecision = 2
        Me.qtxtBU7.Name = "qtxtBU7"
        Me.qtxtBU7.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU7.TabIndex = 22
        '
        'qtxtBU6
        '
        Me.qtxtBU6.AllowNegativeNumbers = False
        Me.qtxtBU6.AssociateLabel = Nothing
        Me.qtxtBU6.AssociateLabelAutoSize = False
        Me.qtxtBU6.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU6.AssociateLabelPadding = 0
        Me.qtxtBU6.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.qtxtBU6.AssociateLabelText = Nothing
        Me.qtxtBU6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU6.ChangeBackColorOnFocus = True
        Me.qtxtBU6.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtBU6.Editable = True
        Me.qtxtBU6.EnforceLowerCase = False
        Me.qtxtBU6.EnforceNormalCase = False
        Me.qtxtBU6.EnforceUpperCase = False
        Me.qtxtBU6.HasAssociateLabel = False
        Me.qtxtBU6.Location = New System.Drawing.Point(329, 309)
        Me.qtxtBU6.MaxLength = 2
        Me.qtxtBU6.MoneyPrecision = 2
        Me.qtxtBU6.Name = "qtxtBU6"
        Me.qtxtBU6.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU6.TabIndex = 21
        '
        'qtxtBU5
        '
        Me.qtxtBU5.AllowNegativeNumbers = False
        Me.qtxtBU5.AssociateLabel = Nothing
        Me.qtxtBU5.AssociateLabelAutoSize = False
        Me.qtxtBU5.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU5.AssociateLabelPadding = 0
        Me.qtxtBU5.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.qtxtBU5.AssociateLabelText = Nothing
        Me.qtxtBU5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU5.ChangeBackColorOnFocus = True
        Me.qtxtBU5.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtBU5.Editable = True
        Me.qtxtBU5.EnforceLowerCase = False
        Me.qtxtBU5.EnforceNormalCase = False
        Me.qtxtBU5.EnforceUpperCase = False
        Me.qtxtBU5.HasAssociateLabel = False
        Me.qtxtBU5.Location = New System.Drawing.Point(293, 309)
        Me.qtxtBU5.MaxLength = 2
        Me.qtxtBU5.MoneyPrecision = 2
        Me.qtxtBU5.Name = "qtxtBU5"
        Me.qtxtBU5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU5.TabIndex = 20
        '
        'qtxtBU4
        '
        Me.qtxtBU4.AllowNegativeNumbers = False
        Me.qtxtBU4.AssociateLabel = Nothing
        Me.qtxtBU4.AssociateLabelAutoSize = False
        Me.qtxtBU4.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU4.AssociateLabelPadding = 0
        Me.qtxtBU4.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.qtxtBU4.AssociateLabelText = Nothing
        Me.qtxtBU4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU4.ChangeBackColorOnFocus = True
        Me.qtxtBU4.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtBU4.Editable = True
        Me.qtxtBU4.EnforceLowerCase = False
        Me.qtxtBU4.EnforceNormalCase = False
        Me.qtxtBU4.EnforceUpperCase = False
        Me.qtxtBU4.HasAssociateLabel = False
        Me.qtxtBU4.Location = New System.Drawing.Point(257, 309)
        Me.qtxtBU4.MaxLength = 2
        Me.qtxtBU4.MoneyPrecision = 2
        Me.qtxtBU4.Name = "qtxtBU4"
        Me.qtxtBU4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU4.TabIndex = 19
        '
        'qtxtBU3
        '
        Me.qtxtBU3.AcceptsReturn = True
        Me.qtxtBU3.AllowNegativeNumbers = False
        Me.qtxtBU3.AssociateLabel = Nothing
        Me.qtxtBU3.AssociateLabelAutoSize = False
        Me.qtxtBU3.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU3.AssociateLabelPadding = 0
        Me.qtxtBU3.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.qtxtBU3.AssociateLabelText = Nothing
        Me.qtxtBU3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU3.ChangeBackColorOnFocus = True
        Me.qtxtBU3.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtBU3.Editable = True
        Me.qtxtBU3.EnforceLowerCase = False
        Me.qtxtBU3.EnforceNormalCase = False
        Me.qtxtBU3.EnforceUpperCase = False
        Me.qtxtBU3.HasAssociateLabel = False
        Me.qtxtBU3.Location = New System.Drawing.Point(221, 309)
        Me.qtxtBU3.MaxLength = 2
        Me.qtxtBU3.MoneyPrecision = 2
        Me.qtxtBU3.Name = "qtxtBU3"
        Me.qtxtBU3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU3.TabIndex = 18
        '
        'qtxtBU2
        '
        Me.qtxtBU2.AllowNegativeNumbers = False
        Me.qtxtBU2.AssociateLabel = Nothing
        Me.qtxtBU2.AssociateLabelAutoSize = False
        Me.qtxtBU2.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU2.AssociateLabelPadding = 0
        Me.qtxtBU2.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.qtxtBU2.AssociateLabelText = Nothing
        Me.qtxtBU2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU2.ChangeBackColorOnFocus = True
        Me.qtxtBU2.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtBU2.Editable = True
        Me.qtxtBU2.EnforceLowerCase = False
        Me.qtxtBU2.EnforceNormalCase = False
        Me.qtxtBU2.EnforceUpperCase = False
        Me.qtxtBU2.HasAssociateLabel = False
        Me.qtxtBU2.Location = New System.Drawing.Point(185, 309)
        Me.qtxtBU2.MaxLength = 2
        Me.qtxtBU2.MoneyPrecision = 2
        Me.qtxtBU2.Name = "qtxtBU2"
        Me.qtxtBU2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU2.TabIndex = 17
        '
        'qtxtBU1
        '
        Me.qtxtBU1.AllowNegativeNumbers = False
        Me.qtxtBU1.AssociateLabel = Nothing
        Me.qtxtBU1.AssociateLabelAutoSize = False
        Me.qtxtBU1.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU1.AssociateLabelPadding = 0
        Me.qtxtBU1.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.qtxtBU1.AssociateLabelText = Nothing
        Me.qtxtBU1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU1.ChangeBackColorOnFocus = True
        Me.qtxtBU1.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtBU1.Editable = True
        Me.qtxtBU1.EnforceLowerCase = False
        Me.qtxtBU1.EnforceNormalCase = False
        Me.qtxtBU1.EnforceUpperCase = False
        Me.qtxtBU1.HasAssociateLabel = False
        Me.qtxtBU1.Location = New System.Drawing.Point(149, 309)
        Me.qtxtBU1.MaxLength = 2
        Me.qtxtBU1.MoneyPrecision = 2
        Me.qtxtBU1.Name = "qtxtBU1"
        Me.qtxtBU1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU1.TabIndex = 16
        '
        'qbttnBU
        '
        Me.qbttnBU.Location = New System.Drawing.Point(26, 306)
        Me.qbttnBU.Name = "qbttnBU"
        Me.qbttnBU.Size = New System.Drawing.Size(26, 26)
        Me.qbttnBU.TabIndex = 211
        Me.qbttnBU.UseVisualStyleBackColor = True
        '
        'qcmbRunType
        '
        Me.qcmbRunType.AssociateLabel = Nothing
        Me.qcmbRunType.AssociateLabelAutoSize = False
        Me.qcmbRunType.AssociateLabelHighlightOnFocus = False
        Me.qcmbRunType.AssociateLabelPadding = 0
        Me.qcmbRunType.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.qcmbRunType.AssociateLabelText = Nothing
        Me.qcmbRunType.BackColor = System.Drawing.Color.White
        Me.qcmbRunType.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbRunType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbRunType.Editable = True
        Me.qcmbRunType.FormattingEnabled = True
        Me.qcmbRunType.GrowOnGotFocus = False
        Me.qcmbRunType.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.None
        Me.qcmbRunType.HasAssociateLabel = False
        Me.qcmbRunType.IsMasterFile = False
        Me.qcmbRunType.Location = New System.Drawing.Point(149, 176)
        Me.qcmbRunType.Name = "qcmbRunType"
        Me.qcmbRunType.Size = New System.Drawing.Size(174, 21)
        Me.qcmbRunType.TabIndex = 0
        '
        'qdateEffectiveDate
        '
        Me.qdateEffectiveDate.AssociateLabel = Nothing
        Me.qdateEffectiveDate.AssociateLabelAutoSize = False
        Me.qdateEffectiveDate.AssociateLabelHighlightOnFocus = False
        Me.qdateEffectiveDate.AssociateLabelPadding = 0
        Me.qdateEffectiveDate.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.qdateEffectiveDate.AssociateLabelText = Nothing
        Me.qdateEffectiveDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateEffectiveDate.CustomFormat = "MM/dd/yyyy"
        Me.qdateEffectiveDate.DateOnError = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSDateOnErrorSpecs.PromptAndEndEdit
        Me.qdateEffectiveDate.DateTimeFormat = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSDateTimeFormat.DateOnly_MMddyyyy
        Me.qdateEffectiveDate.Editable = True
        Me.qdateEffectiveDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateEffectiveDate.HasAssociateLabel = False
        Me.qdateEffectiveDate.Location = New System.Drawing.Point(149, 203)
        Me.qdateEffectiveDate.Name = "qdateEffectiveDate"
        Me.qdateEffectiveDate.Size = New System.Drawing.Size(98, 20)
        Me.qdateEffectiveDate.Style = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSDatePickerStyle.Normal
        Me.qdateEffectiveDate.TabIndex = 3
        Me.qdateEffectiveDate.TabStop = False
        Me.qdateEffectiveDate.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'QssLabel12
        '
        Me.QssLabel12.AutoSize = True
        Me.QssLabel12.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel12.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel12.BorderWidth = 1.3!
        Me.QssLabel12.Location = New System.Drawing.Point(88, 179)
        Me.QssLabel12.Name = "QssLabel12"
        Me.QssLabel12.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel12.Size = New System.Drawing.Size(57, 13)
        Me.QssLabel12.TabIndex = 186
        Me.QssLabel12.Text = "Run Type:"
        Me.QssLabel12.WillDrawBorder = True
        '
        'QssLabel44
        '
        Me.QssLabel44.AutoSize = True
        Me.QssLabel44.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel44.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel44.BorderWidth = 1.3!
        Me.QssLabel44.Location = New System.Drawing.Point(64, 313)
        Me.QssLabel44.Name = "QssLabel44"
        Me.QssLabel44.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel44.Size = New System.Drawing.Size(82, 13)
        Me.QssLabel44.TabIndex = 210
        Me.QssLabel44.Text = "Bargaining Unit:"
        Me.QssLabel44.WillDrawBorder = True
        '
        'QssLabel42
        '
        Me.QssLabel42.AutoSize = True
        Me.QssLabel42.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel42.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel42.BorderWidth = 1.3!
        Me.QssLabel42.Location = New System.Drawing.Point(68, 207)
        Me.QssLabel42.Name = "QssLabel42"
        Me.QssLabel42.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel42.Size = New System.Drawing.Size(78, 13)
        Me.QssLabel42.TabIndex = 202
        Me.QssLabel42.Text = "Effective Date:"
        Me.QssLabel42.WillDrawBorder = True
        '
        'QssLabel9
        '
        Me.QssLabel9.AutoSize = True
        Me.QssLabel9.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel9.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel9.BorderWidth = 1.3!
        Me.QssLabel9.Location = New System.Drawing.Point(582, 180)
        Me.QssLabel9.Name = "QssLabel9"
        Me.QssLabel9.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel9.Size = New System.Drawing.Size(23, 13)
        Me.QssLabel9.TabIndex = 72
        Me.QssLabel9.Text = "To:"
        Me.QssLabel9.WillDrawBorder = True
        '
        'qdateFrom
        '
        Me.qdateFrom.AssociateLabel = Nothing
        Me.qdateFrom.AssociateLabelAutoSize = False
        Me.qdateFrom.AssociateLabelHighlightOnFocus = False
        Me.qdateFrom.AssociateLabelPadding = 0
        Me.qdateFrom.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.qdateFrom.AssociateLabelText = Nothing
        Me.qdateFrom.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateFrom.CustomFormat = "MM/dd/yyyy"
        Me.qdateFrom.DateOnError = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSDateOnErrorSpecs.PromptAndEndEdit
        Me.qdateFrom.DateTimeFormat = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSDateTimeFormat.DateOnly_MMddyyyy
        Me.qdateFrom.Editable = False
        Me.qdateFrom.Enabled = False
        Me.qdateFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateFrom.HasAssociateLabel = False
        Me.qdateFrom.Location = New System.Drawing.Point(476, 177)
        Me.qdateFrom.Name = "qdateFrom"
        Me.qdateFrom.Size = New System.Drawing.Size(98, 20)
        Me.qdateFrom.Style = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSDatePickerStyle.Normal
        Me.qdateFrom.TabIndex = 1
        Me.qdateFrom.TabStop = False
        Me.qdateFrom.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'QssLabel10
        '
        Me.QssLabel10.AutoSize = True
        Me.QssLabel10.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel10.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel10.BorderWidth = 1.3!
        Me.QssLabel10.Location = New System.Drawing.Point(337, 180)
        Me.QssLabel10.Name = "QssLabel10"
        Me.QssLabel10.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel10.Size = New System.Drawing.Size(133, 13)
        Me.QssLabel10.TabIndex = 74
        Me.QssLabel10.Text = "Long/Step Advance From:"
        Me.QssLabel10.WillDrawBorder = True
        '
        'qdateTo
        '
        Me.qdateTo.AssociateLabel = Nothing
        Me.qdateTo.AssociateLabelAutoSize = False
        Me.qdateTo.AssociateLabelHighlightOnFocus = False
        Me.qdateTo.AssociateLabelPadding = 0
        Me.qdateTo.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.qdateTo.AssociateLabelText = Nothing
        Me.qdateTo.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateTo.CustomFormat = "MM/dd/yyyy"
        Me.qdateTo.DateOnError = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSDateOnErrorSpecs.PromptAndEndEdit
        Me.qdateTo.DateTimeFormat = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSDateTimeFormat.DateOnly_MMddyyyy
        Me.qdateTo.Editable = False
        Me.qdateTo.Enabled = False
        Me.qdateTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateTo.HasAssociateLabel = False
        Me.qdateTo.Location = New System.Drawing.Point(611, 177)
        Me.qdateTo.Name = "qdateTo"
        Me.qdateTo.Size = New System.Drawing.Size(94, 20)
        Me.qdateTo.Style = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSDatePickerStyle.Normal
        Me.qdateTo.TabIndex = 2
        Me.qdateTo.TabStop = False
        Me.qdateTo.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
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
        'QssLabel4
        '
        Me.QssLabel4.AutoSize = True
        Me.QssLabel4.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel4.BorderWidth = 1.3!
        Me.QssLabel4.Location = New System.Drawing.Point(311, 121)
        Me.QssLabel4.Name = "QssLabel4"
        Me.QssLabel4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel4.Size = New System.Drawing.Size(57, 13)
        Me.QssLabel4.TabIndex = 74
        Me.QssLabel4.Text = "Date Paid:"
        Me.QssLabel4.WillDrawBorder = True
        '
        'QssLabel20
        '
        Me.QssLabel20.AutoSize = True
        Me.QssLabel20.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel20.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel20.BorderWidth = 1.3!
        Me.QssLabel20.Location = New System.Drawing.Point(280, 94)
        Me.QssLabel20.Name = "QssLabel20"
        Me.QssLabel20.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel20.Size = New System.Drawing.Size(88, 13)
        Me.QssLabel20.TabIndex = 200
        Me.QssLabel20.Text = "Report Summary:"
        Me.QssLabel20.WillDrawBorder = True
        '
        'QssComboBox1
        '
        Me.QssComboBox1.AssociateLabel = Nothing
        Me.QssComboBox1.AssociateLabelAutoSize = False
        Me.QssComboBox1.AssociateLabelHighlightOnFocus = False
        Me.QssComboBox1.AssociateLabelPadding = 0
        Me.QssComboBox1.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.QssComboBox1.AssociateLabelText = Nothing
        Me.QssComboBox1.BackColor = System.Drawing.Color.White
        Me.QssComboBox1.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.QssComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.QssComboBox1.Editable = True
        Me.QssComboBox1.FormattingEnabled = True
        Me.QssComboBox1.GrowOnGotFocus = False
        Me.QssComboBox1.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.None
        Me.QssComboBox1.HasAssociateLabel = False
        Me.QssComboBox1.IsMasterFile = False
        Me.QssComboBox1.Location = New System.Drawing.Point(374, 91)
        Me.QssComboBox1.Name = "QssComboBox1"
        Me.QssComboBox1.Size = New System.Drawing.Size(114, 21)
        Me.QssComboBox1.TabIndex = 199
        '
        'QssLabel21
        '
        Me.QssLabel21.AutoSize = True
        Me.QssLabel21.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel21.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel21.BorderWidth = 1.3!
        Me.QssLabel21.Location = New System.Drawing.Point(64, 94)
        Me.QssLabel21.Name = "QssLabel21"
        Me.QssLabel21.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel21.Size = New System.Drawing.Size(88, 13)
        Me.QssLabel21.TabIndex = 198
        Me.QssLabel21.Text = "District Summary:"
        Me.QssLabel21.WillDrawBorder = True
        '
        'QssComboBox2
        '
        Me.QssComboBox2.AssociateLabel = Nothing
        Me.QssComboBox2.AssociateLabelAutoSize = False
        Me.QssComboBox2.AssociateLabelHighlightOnFocus = False
        Me.QssComboBox2.AssociateLabelPadding = 0
        Me.QssComboBox2.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.QssComboBox2.AssociateLabelText = Nothing
        Me.QssComboBox2.BackColor = System.Drawing.Color.White
        Me.QssComboBox2.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.QssComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.QssComboBox2.Editable = True
        Me.QssComboBox2.FormattingEnabled = True
        Me.QssComboBox2.GrowOnGotFocus = False
        Me.QssComboBox2.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.None
        Me.QssComboBox2.HasAssociateLabel = False
        Me.QssComboBox2.IsMasterFile = False
        Me.QssComboBox2.Location = New System.Drawing.Point(152, 91)
        Me.QssComboBox2.Name = "QssComboBox2"
        Me.QssComboBox2.Size = New System.Drawing.Size(114, 21)
        Me.QssComboBox2.TabIndex = 197
        '
        'QssComboBox3
        '
        Me.QssComboBox3.AssociateLabel = Nothing
        Me.QssComboBox3.AssociateLabelAutoSize = False
        Me.QssComboBox3.AssociateLabelHighlightOnFocus = False
        Me.QssComboBox3.AssociateLabelPadding = 0
        Me.QssComboBox3.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.QssComboBox3.AssociateLabelText = Nothing
        Me.QssComboBox3.BackColor = System.Drawing.Color.White
        Me.QssComboBox3.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.QssComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.QssComboBox3.Editable = True
        Me.QssComboBox3.FormattingEnabled = True
        Me.QssComboBox3.GrowOnGotFocus = False
        Me.QssComboBox3.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.[Double]
        Me.QssComboBox3.HasAssociateLabel = False
        Me.QssComboBox3.IsMasterFile = False
        Me.QssComboBox3.Location = New System.Drawing.Point(152, 11)
        Me.QssComboBox3.Name = "QssComboBox3"
        Me.QssComboBox3.Size = New System.Drawing.Size(40, 21)
        Me.QssComboBox3.Sorted = True
        Me.QssComboBox3.TabIndex = 0
        '
        'QssLabel23
        '
        Me.QssLabel23.AutoSize = True
        Me.QssLabel23.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel23.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel23.BorderWidth = 1.3!
        Me.QssLabel23.Location = New System.Drawing.Point(86, 15)
        Me.QssLabel23.Name = "QssLabel23"
        Me.QssLabel23.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel23.Size = New System.Drawing.Size(60, 13)
        Me.QssLabel23.TabIndex = 174
        Me.QssLabel23.Text = "For District:"
        Me.QssLabel23.WillDrawBorder = True
        '
        'QssTextBox1
        '
        Me.QssTextBox1.AllowNegativeNumbers = False
        Me.QssTextBox1.AssociateLabel = Nothing
        Me.QssTextBox1.AssociateLabelAutoSize = False
        Me.QssTextBox1.AssociateLabelHighlightOnFocus = False
        Me.QssTextBox1.AssociateLabelPadding = 0
        Me.QssTextBox1.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.QssTextBox1.AssociateLabelText = Nothing
        Me.QssTextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.QssTextBox1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.QssTextBox1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.QssTextBox1.ChangeBackColorOnFocus = True
        Me.QssTextBox1.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.QssTextBox1.Editable = True
        Me.QssTextBox1.EnforceLowerCase = False
        Me.QssTextBox1.EnforceNormalCase = False
        Me.QssTextBox1.EnforceUpperCase = False
        Me.QssTextBox1.HasAssociateLabel = False
        Me.QssTextBox1.Location = New System.Drawing.Point(152, 38)
        Me.QssTextBox1.MaxLength = 30
        Me.QssTextBox1.MoneyPrecision = 2
        Me.QssTextBox1.Name = "QssTextBox1"
        Me.QssTextBox1.Size = New System.Drawing.Size(460, 20)
        Me.QssTextBox1.TabIndex = 1
        '
        'QssLabel24
        '
        Me.QssLabel24.AutoSize = True
        Me.QssLabel24.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel24.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel24.BorderWidth = 1.3!
        Me.QssLabel24.Location = New System.Drawing.Point(386, 460)
        Me.QssLabel24.Name = "QssLabel24"
        Me.QssLabel24.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel24.Size = New System.Drawing.Size(80, 13)
        Me.QssLabel24.TabIndex = 196
        Me.QssLabel24.Text = "Account Detail:"
        Me.QssLabel24.WillDrawBorder = True
        '
        'QssComboBox4
        '
        Me.QssComboBox4.AssociateLabel = Nothing
        Me.QssComboBox4.AssociateLabelAutoSize = False
        Me.QssComboBox4.AssociateLabelHighlightOnFocus = False
        Me.QssComboBox4.AssociateLabelPadding = 0
        Me.QssComboBox4.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.QssComboBox4.AssociateLabelText = Nothing
        Me.QssComboBox4.BackColor = System.Drawing.Color.White
        Me.QssComboBox4.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.QssComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.QssComboBox4.Editable = True
        Me.QssComboBox4.FormattingEnabled = True
        Me.QssComboBox4.GrowOnGotFocus = False
        Me.QssComboBox4.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.None
        Me.QssComboBox4.HasAssociateLabel = False
        Me.QssComboBox4.IsMasterFile = False
        Me.QssComboBox4.Location = New System.Drawing.Point(470, 457)
        Me.QssComboBox4.Name = "QssComboBox4"
        Me.QssComboBox4.Size = New System.Drawing.Size(129, 21)
        Me.QssComboBox4.TabIndex = 28
        '
        'QssComboBox5
        '
        Me.QssComboBox5.AssociateLabel = Nothing
        Me.QssComboBox5.AssociateLabelAutoSize = False
        Me.QssComboBox5.AssociateLabelHighlightOnFocus = False
        Me.QssComboBox5.AssociateLabelPadding = 0
        Me.QssComboBox5.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.QssComboBox5.AssociateLabelText = Nothing
        Me.QssComboBox5.BackColor = System.Drawing.Color.White
        Me.QssComboBox5.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.QssComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.QssComboBox5.Editable = True
        Me.QssComboBox5.FormattingEnabled = True
        Me.QssComboBox5.GrowOnGotFocus = False
        Me.QssComboBox5.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.None
        Me.QssComboBox5.HasAssociateLabel = False
        Me.QssComboBox5.IsMasterFile = False
        Me.QssComboBox5.Location = New System.Drawing.Point(149, 454)
        Me.QssComboBox5.Name = "QssComboBox5"
        Me.QssComboBox5.Size = New System.Drawing.Size(138, 21)
        Me.QssComboBox5.TabIndex = 27
        '
        'QssLabel27
        '
        Me.QssLabel27.AutoSize = True
        Me.QssLabel27.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel27.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel27.BorderWidth = 1.3!
        Me.QssLabel27.Location = New System.Drawing.Point(371, 430)
        Me.QssLabel27.Name = "QssLabel27"
        Me.QssLabel27.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel27.Size = New System.Drawing.Size(93, 13)
        Me.QssLabel27.TabIndex = 192
        Me.QssLabel27.Text = "Position Summary:"
        Me.QssLabel27.WillDrawBorder = True
        '
        'QssLabel28
        '
        Me.QssLabel28.AutoSize = True
        Me.QssLabel28.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel28.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel28.BorderWidth = 1.3!
        Me.QssLabel28.Location = New System.Drawing.Point(54, 454)
        Me.QssLabel28.Name = "QssLabel28"
        Me.QssLabel28.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel28.Size = New System.Drawing.Size(89, 13)
        Me.QssLabel28.TabIndex = 194
        Me.QssLabel28.Text = "Deduction Detail:"
        Me.QssLabel28.WillDrawBorder = True
        '
        'QssLabel29
        '
        Me.QssLabel29.AutoSize = True
        Me.QssLabel29.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel29.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel29.BorderWidth = 1.3!
        Me.QssLabel29.Location = New System.Drawing.Point(62, 430)
        Me.QssLabel29.Name = "QssLabel29"
        Me.QssLabel29.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel29.Size = New System.Drawing.Size(81, 13)
        Me.QssLabel29.TabIndex = 190
        Me.QssLabel29.Text = "Pay-Line Detail:"
        Me.QssLabel29.WillDrawBorder = True
        '
        'QssComboBox6
        '
        Me.QssComboBox6.AssociateLabel = Nothing
        Me.QssComboBox6.AssociateLabelAutoSize = False
        Me.QssComboBox6.AssociateLabelHighlightOnFocus = False
        Me.QssComboBox6.AssociateLabelPadding = 0
        Me.QssComboBox6.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.QssComboBox6.AssociateLabelText = Nothing
        Me.QssComboBox6.BackColor = System.Drawing.Color.White
        Me.QssComboBox6.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.QssComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.QssComboBox6.Editable = True
        Me.QssComboBox6.FormattingEnabled = True
        Me.QssComboBox6.GrowOnGotFocus = False
        Me.QssComboBox6.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.None
        Me.QssComboBox6.HasAssociateLabel = False
        Me.QssComboBox6.IsMasterFile = False
        Me.QssComboBox6.Location = New System.Drawing.Point(470, 427)
        Me.QssComboBox6.Name = "QssComboBox6"
        Me.QssComboBox6.Size = New System.Drawing.Size(54, 21)
        Me.QssComboBox6.TabIndex = 26
        '
        'QssComboBox7
        '
        Me.QssComboBox7.AssociateLabel = Nothing
        Me.QssComboBox7.AssociateLabelAutoSize = False
        Me.QssComboBox7.AssociateLabelHighlightOnFocus = False
        Me.QssComboBox7.AssociateLabelPadding = 0
        Me.QssComboBox7.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.QssComboBox7.AssociateLabelText = Nothing
        Me.QssComboBox7.BackColor = System.Drawing.Color.White
        Me.QssComboBox7.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.QssComboBox7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.QssComboBox7.Editable = True
        Me.QssComboBox7.FormattingEnabled = True
        Me.QssComboBox7.GrowOnGotFocus = False
        Me.QssComboBox7.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.None
        Me.QssComboBox7.HasAssociateLabel = False
        Me.QssComboBox7.IsMasterFile = False
        Me.QssComboBox7.Location = New System.Drawing.Point(149, 427)
        Me.QssComboBox7.Name = "QssComboBox7"
        Me.QssComboBox7.Size = New System.Drawing.Size(138, 21)
        Me.QssComboBox7.TabIndex = 25
        '
        'QssLabel30
        '
        Me.QssLabel30.AutoSize = True
        Me.QssLabel30.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel30.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel30.BorderWidth = 1.3!
        Me.QssLabel30.Location = New System.Drawing.Point(64, 67)
        Me.QssLabel30.Name = "QssLabel30"
        Me.QssLabel30.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel30.Size = New System.Drawing.Size(82, 13)
        Me.QssLabel30.TabIndex = 186
        Me.QssLabel30.Text = "Summary Level:"
        Me.QssLabel30.WillDrawBorder = True
        '
        'QssLabel31
        '
        Me.QssLabel31.AutoSize = True
        Me.QssLabel31.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel31.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel31.BorderWidth = 1.3!
        Me.QssLabel31.Location = New System.Drawing.Point(21, 121)
        Me.QssLabel31.Name = "QssLabel31"
        Me.QssLabel31.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel31.Size = New System.Drawing.Size(125, 13)
        Me.QssLabel31.TabIndex = 188
        Me.QssLabel31.Text = "One Employee per Page:"
        Me.QssLabel31.WillDrawBorder = True
        '
        'QssComboBox8
        '
        Me.QssComboBox8.AssociateLabel = Nothing
        Me.QssComboBox8.AssociateLabelAutoSize = False
        Me.QssComboBox8.AssociateLabelHighlightOnFocus = False
        Me.QssComboBox8.AssociateLabelPadding = 0
        Me.QssComboBox8.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.QssComboBox8.AssociateLabelText = Nothing
        Me.QssComboBox8.BackColor = System.Drawing.Color.White
        Me.QssComboBox8.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.QssComboBox8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.QssComboBox8.Editable = True
        Me.QssComboBox8.FormattingEnabled = True
        Me.QssComboBox8.GrowOnGotFocus = False
        Me.QssComboBox8.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.None
        Me.QssComboBox8.HasAssociateLabel = False
        Me.QssComboBox8.IsMasterFile = False
        Me.QssComboBox8.Location = New System.Drawing.Point(152, 118)
        Me.QssComboBox8.Name = "QssComboBox8"
        Me.QssComboBox8.Size = New System.Drawing.Size(54, 21)
        Me.QssComboBox8.TabIndex = 24
        '
        'QssLabel32
        '
        Me.QssLabel32.AutoSize = True
        Me.QssLabel32.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel32.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel32.BorderWidth = 1.3!
        Me.QssLabel32.Location = New System.Drawing.Point(81, 41)
        Me.QssLabel32.Name = "QssLabel32"
        Me.QssLabel32.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel32.Size = New System.Drawing.Size(62, 13)
        Me.QssLabel32.TabIndex = 57
        Me.QssLabel32.Text = "Report Title"
        Me.QssLabel32.WillDrawBorder = True
        '
        'QssComboBox9
        '
        Me.QssComboBox9.AssociateLabel = Nothing
        Me.QssComboBox9.AssociateLabelAutoSize = False
        Me.QssComboBox9.AssociateLabelHighlightOnFocus = False
        Me.QssComboBox9.AssociateLabelPadding = 0
        Me.QssComboBox9.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.QssComboBox9.AssociateLabelText = Nothing
        Me.QssComboBox9.BackColor = System.Drawing.Color.White
        Me.QssComboBox9.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.QssComboBox9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.QssComboBox9.Editable = True
        Me.QssComboBox9.FormattingEnabled = True
        Me.QssComboBox9.GrowOnGotFocus = False
        Me.QssComboBox9.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.None
        Me.QssComboBox9.HasAssociateLabel = False
        Me.QssComboBox9.IsMasterFile = False
        Me.QssComboBox9.Location = New System.Drawing.Point(152, 64)
        Me.QssComboBox9.Name = "QssComboBox9"
        Me.QssComboBox9.Size = New System.Drawing.Size(114, 21)
        Me.QssComboBox9.TabIndex = 23
        '
        'QssComboBox10
        '
        Me.QssComboBox10.AssociateLabel = Nothing
        Me.QssComboBox10.AssociateLabelAutoSize = False
        Me.QssComboBox10.AssociateLabelHighlightOnFocus = False
        Me.QssComboBox10.AssociateLabelPadding = 0
        Me.QssComboBox10.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.QssComboBox10.AssociateLabelText = Nothing
        Me.QssComboBox10.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.QssComboBox10.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.QssComboBox10.BackColor = System.Drawing.Color.White
        Me.QssComboBox10.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.QssComboBox10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.QssComboBox10.Editable = True
        Me.QssComboBox10.FormattingEnabled = True
        Me.QssComboBox10.GrowOnGotFocus = False
        Me.QssComboBox10.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.None
        Me.QssComboBox10.HasAssociateLabel = False
        Me.QssComboBox10.IsMasterFile = False
        Me.QssComboBox10.Items.AddRange(New Object() {"L - Leave group", "A - Alpha"})
        Me.QssComboBox10.Location = New System.Drawing.Point(149, 345)
        Me.QssComboBox10.Name = "QssComboBox10"
        Me.QssComboBox10.Size = New System.Drawing.Size(238, 21)
        Me.QssComboBox10.TabIndex = 20
        '
        'QssLabel33
        '
        Me.QssLabel33.AutoSize = True
        Me.QssLabel33.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel33.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel33.BorderWidth = 1.3!
        Me.QssLabel33.Location = New System.Drawing.Point(66, 175)
        Me.QssLabel33.Name = "QssLabel33"
        Me.QssLabel33.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel33.Size = New System.Drawing.Size(83, 13)
        Me.QssLabel33.TabIndex = 184
        Me.QssLabel33.Text = "Cancelled Warr:"
        Me.QssLabel33.WillDrawBorder = True
        '
        'QssComboBox11
        '
        Me.QssComboBox11.AssociateLabel = Nothing
        Me.QssComboBox11.AssociateLabelAutoSize = False
        Me.QssComboBox11.AssociateLabelHighlightOnFocus = False
        Me.QssComboBox11.AssociateLabelPadding = 0
        Me.QssComboBox11.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.QssComboBox11.AssociateLabelText = Nothing
        Me.QssComboBox11.BackColor = System.Drawing.Color.White
        Me.QssComboBox11.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.QssComboBox11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.QssComboBox11.Editable = True
        Me.QssComboBox11.FormattingEnabled = True
        Me.QssComboBox11.GrowOnGotFocus = False
        Me.QssComboBox11.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.None
        Me.QssComboBox11.HasAssociateLabel = False
        Me.QssComboBox11.IsMasterFile = False
        Me.QssComboBox11.Location = New System.Drawing.Point(152, 172)
        Me.QssComboBox11.Name = "QssComboBox11"
        Me.QssComboBox11.Size = New System.Drawing.Size(129, 21)
        Me.QssComboBox11.TabIndex = 22
        '
        'QssLabel34
        '
        Me.QssLabel34.AutoSize = True
        Me.QssLabel34.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel34.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel34.BorderWidth = 1.3!
        Me.QssLabel34.Location = New System.Drawing.Point(82, 348)
        Me.QssLabel34.Name = "QssLabel34"
        Me.QssLabel34.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel34.Size = New System.Drawing.Size(61, 13)
        Me.QssLabel34.TabIndex = 183
        Me.QssLabel34.Text = "SSN Mask:"
        Me.QssLabel34.WillDrawBorder = True
        '
        'QssTextBox2
        '
        Me.QssTextBox2.AllowNegativeNumbers = False
        Me.QssTextBox2.AssociateLabel = Nothing
        Me.QssTextBox2.AssociateLabelAutoSize = False
        Me.QssTextBox2.AssociateLabelHighlightOnFocus = False
        Me.QssTextBox2.AssociateLabelPadding = 0
        Me.QssTextBox2.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.QssTextBox2.AssociateLabelText = Nothing
        Me.QssTextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.QssTextBox2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.QssTextBox2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.QssTextBox2.ChangeBackColorOnFocus = True
        Me.QssTextBox2.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.QssTextBox2.Editable = True
        Me.QssTextBox2.EnforceLowerCase = False
        Me.QssTextBox2.EnforceNormalCase = False
        Me.QssTextBox2.EnforceUpperCase = False
        Me.QssTextBox2.HasAssociateLabel = False
        Me.QssTextBox2.Location = New System.Drawing.Point(357, 319)
        Me.QssTextBox2.MaxLength = 20
        Me.QssTextBox2.MoneyPrecision = 2
        Me.QssTextBox2.Name = "QssTextBox2"
        Me.QssTextBox2.Size = New System.Drawing.Size(177, 20)
        Me.QssTextBox2.TabIndex = 19
        '
        'QssLabel35
        '
        Me.QssLabel35.AutoSize = True
        Me.QssLabel35.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel35.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel35.BorderWidth = 1.3!
        Me.QssLabel35.Location = New System.Drawing.Point(338, 322)
        Me.QssLabel35.Name = "QssLabel35"
        Me.QssLabel35.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel35.Size = New System.Drawing.Size(10, 13)
        Me.QssLabel35.TabIndex = 180
        Me.QssLabel35.Text = "-"
        Me.QssLabel35.WillDrawBorder = True
        '
        'QssTextBox3
        '
        Me.QssTextBox3.AllowNegativeNumbers = False
        Me.QssTextBox3.AssociateLabel = Nothing
        Me.QssTextBox3.AssociateLabelAutoSize = False
        Me.QssTextBox3.AssociateLabelHighlightOnFocus = False
        Me.QssTextBox3.AssociateLabelPadding = 0
        Me.QssTextBox3.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.QssTextBox3.AssociateLabelText = Nothing
        Me.QssTextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.QssTextBox3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.QssTextBox3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.QssTextBox3.ChangeBackColorOnFocus = True
        Me.QssTextBox3.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.QssTextBox3.Editable = True
        Me.QssTextBox3.EnforceLowerCase = False
        Me.QssTextBox3.EnforceNormalCase = False
        Me.QssTextBox3.EnforceUpperCase = False
        Me.QssTextBox3.HasAssociateLabel = False
        Me.QssTextBox3.Location = New System.Drawing.Point(149, 319)
        Me.QssTextBox3.MaxLength = 20
        Me.QssTextBox3.MoneyPrecision = 2
        Me.QssTextBox3.Name = "QssTextBox3"
        Me.QssTextBox3.Size = New System.Drawing.Size(177, 20)
        Me.QssTextBox3.TabIndex = 18
        '
        'QssLabel36
        '
        Me.QssLabel36.AutoSize = True
        Me.QssLabel36.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel36.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel36.BorderWidth = 1.3!
        Me.QssLabel36.Location = New System.Drawing.Point(90, 291)
        Me.QssLabel36.Name = "QssLabel36"
        Me.QssLabel36.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel36.Size = New System.Drawing.Size(53, 13)
        Me.QssLabel36.TabIndex = 116
        Me.QssLabel36.Text = "Pay Code"
        Me.QssLabel36.WillDrawBorder = True
        '
        'QssLabel37
        '
        Me.QssLabel37.AutoSize = True
        Me.QssLabel37.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel37.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel37.BorderWidth = 1.3!
        Me.QssLabel37.Location = New System.Drawing.Point(3, 322)
        Me.QssLabel37.Name = "QssLabel37"
        Me.QssLabel37.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel37.Size = New System.Drawing.Size(140, 13)
        Me.QssLabel37.TabIndex = 67
        Me.QssLabel37.Text = "Select by Last Name Range"
        Me.QssLabel37.WillDrawBorder = True
        '
        'QssTextBox4
        '
        Me.QssTextBox4.AllowNegativeNumbers = False
        Me.QssTextBox4.AssociateLabel = Nothing
        Me.QssTextBox4.AssociateLabelAutoSize = False
        Me.QssTextBox4.AssociateLabelHighlightOnFocus = False
        Me.QssTextBox4.AssociateLabelPadding = 0
        Me.QssTextBox4.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.QssTextBox4.AssociateLabelText = Nothing
        Me.QssTextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.QssTextBox4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.QssTextBox4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.QssTextBox4.ChangeBackColorOnFocus = True
        Me.QssTextBox4.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.QssTextBox4.Editable = True
        Me.QssTextBox4.EnforceLowerCase = False
        Me.QssTextBox4.EnforceNormalCase = False
        Me.QssTextBox4.EnforceUpperCase = False
        Me.QssTextBox4.HasAssociateLabel = False
        Me.QssTextBox4.Location = New System.Drawing.Point(293, 288)
        Me.QssTextBox4.MaxLength = 2
        Me.QssTextBox4.MoneyPrecision = 2
        Me.QssTextBox4.Name = "QssTextBox4"
        Me.QssTextBox4.Size = New System.Drawing.Size(30, 20)
        Me.QssTextBox4.TabIndex = 12
        '
        'QssTextBox5
        '
        Me.QssTextBox5.AllowNegativeNumbers = False
        Me.QssTextBox5.AssociateLabel = Nothing
        Me.QssTextBox5.AssociateLabelAutoSize = False
        Me.QssTextBox5.AssociateLabelHighlightOnFocus = False
        Me.QssTextBox5.AssociateLabelPadding = 0
        Me.QssTextBox5.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.QssTextBox5.AssociateLabelText = Nothing
        Me.QssTextBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.QssTextBox5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.QssTextBox5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.QssTextBox5.ChangeBackColorOnFocus = True
        Me.QssTextBox5.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.QssTextBox5.Editable = True
        Me.QssTextBox5.EnforceLowerCase = False
        Me.QssTextBox5.EnforceNormalCase = False
        Me.QssTextBox5.EnforceUpperCase = False
        Me.QssTextBox5.HasAssociateLabel = False
        Me.QssTextBox5.Location = New System.Drawing.Point(614, 287)
        Me.QssTextBox5.MaxLength = 4
        Me.QssTextBox5.MoneyPrecision = 2
        Me.QssTextBox5.Name = "QssTextBox5"
        Me.QssTextBox5.Size = New System.Drawing.Size(30, 20)
        Me.QssTextBox5.TabIndex = 17
        '
        'QssTextBox6
        '
        Me.QssTextBox6.AllowNegativeNumbers = False
        Me.QssTextBox6.AssociateLabel = Nothing
        Me.QssTextBox6.AssociateLabelAutoSize = False
        Me.QssTextBox6.AssociateLabelHighlightOnFocus = False
        Me.QssTextBox6.AssociateLabelPadding = 0
        Me.QssTextBox6.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.QssTextBox6.AssociateLabelText = Nothing
        Me.QssTextBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.QssTextBox6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.QssTextBox6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.QssTextBox6.ChangeBackColorOnFocus = True
        Me.QssTextBox6.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.QssTextBox6.Editable = True
        Me.QssTextBox6.EnforceLowerCase = False
        Me.QssTextBox6.EnforceNormalCase = False
        Me.QssTextBox6.EnforceUpperCase = False
        Me.QssTextBox6.HasAssociateLabel = False
        Me.QssTextBox6.Location = New System.Drawing.Point(257, 288)
        Me.QssTextBox6.MaxLength = 2
        Me.QssTextBox6.MoneyPrecision = 2
        Me.QssTextBox6.Name = "QssTextBox6"
        Me.QssTextBox6.Size = New System.Drawing.Size(30, 20)
        Me.QssTextBox6.TabIndex = 11
        '
        'QssComboBox12
        '
        Me.QssComboBox12.AssociateLabel = Nothing
        Me.QssComboBox12.AssociateLabelAutoSize = False
        Me.QssComboBox12.AssociateLabelHighlightOnFocus = False
        Me.QssComboBox12.AssociateLabelPadding = 0
        Me.QssComboBox12.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.QssComboBox12.AssociateLabelText = Nothing
        Me.QssComboBox12.BackColor = System.Drawing.Color.White
        Me.QssComboBox12.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.QssComboBox12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.QssComboBox12.Editable = True
        Me.QssComboBox12.FormattingEnabled = True
        Me.QssComboBox12.GrowOnGotFocus = False
        Me.QssComboBox12.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.None
        Me.QssComboBox12.HasAssociateLabel = False
        Me.QssComboBox12.IsMasterFile = False
        Me.QssComboBox12.Location = New System.Drawing.Point(152, 199)
        Me.QssComboBox12.Name = "QssComboBox12"
        Me.QssComboBox12.Size = New System.Drawing.Size(53, 21)
        Me.QssComboBox12.TabIndex = 7
        '
        'QssTextBox7
        '
        Me.QssTextBox7.AcceptsReturn = True
        Me.QssTextBox7.AllowNegativeNumbers = False
        Me.QssTextBox7.AssociateLabel = Nothing
        Me.QssTextBox7.AssociateLabelAutoSize = False
        Me.QssTextBox7.AssociateLabelHighlightOnFocus = False
        Me.QssTextBox7.AssociateLabelPadding = 0
        Me.QssTextBox7.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.QssTextBox7.AssociateLabelText = Nothing
        Me.QssTextBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.QssTextBox7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.QssTextBox7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.QssTextBox7.ChangeBackColorOnFocus = True
        Me.QssTextBox7.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.QssTextBox7.Editable = True
        Me.QssTextBox7.EnforceLowerCase = False
        Me.QssTextBox7.EnforceNormalCase = False
        Me.QssTextBox7.EnforceUpperCase = False
        Me.QssTextBox7.HasAssociateLabel = False
        Me.QssTextBox7.Location = New System.Drawing.Point(221, 288)
        Me.QssTextBox7.MaxLength = 2
        Me.QssTextBox7.MoneyPrecision = 2
        Me.QssTextBox7.Name = "QssTextBox7"
        Me.QssTextBox7.Size = New System.Drawing.Size(30, 20)
        Me.QssTextBox7.TabIndex = 10
        '
        'QssTextBox8
        '
        Me.QssTextBox8.AllowNegativeNumbers = False
        Me.QssTextBox8.AssociateLabel = Nothing
        Me.QssTextBox8.AssociateLabelAutoSize = False
        Me.QssTextBox8.AssociateLabelHighlightOnFocus = False
        Me.QssTextBox8.AssociateLabelPadding = 0
        Me.QssTextBox8.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.QssTextBox8.AssociateLabelText = Nothing
        Me.QssTextBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.QssTextBox8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.QssTextBox8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.QssTextBox8.ChangeBackColorOnFocus = True
        Me.QssTextBox8.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.QssTextBox8.Editable = True
        Me.QssTextBox8.EnforceLowerCase = False
        Me.QssTextBox8.EnforceNormalCase = False
        Me.QssTextBox8.EnforceUpperCase = False
        Me.QssTextBox8.HasAssociateLabel = False
        Me.QssTextBox8.Location = New System.Drawing.Point(185, 288)
        Me.QssTextBox8.MaxLength = 2
        Me.QssTextBox8.MoneyPrecision = 2
        Me.QssTextBox8.Name = "QssTextBox8"
        Me.QssTextBox8.Size = New System.Drawing.Size(30, 20)
        Me.QssTextBox8.TabIndex = 9
        '
        'QssTextBox9
        '
        Me.QssTextBox9.AllowNegativeNumbers = False
        Me.QssTextBox9.AssociateLabel = Nothing
        Me.QssTextBox9.AssociateLabelAutoSize = False
        Me.QssTextBox9.AssociateLabelHighlightOnFocus = False
        Me.QssTextBox9.AssociateLabelPadding = 0
        Me.QssTextBox9.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.QssTextBox9.AssociateLabelText = Nothing
        Me.QssTextBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.QssTextBox9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.QssTextBox9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.QssTextBox9.ChangeBackColorOnFocus = True
        Me.QssTextBox9.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.QssTextBox9.Editable = True
        Me.QssTextBox9.EnforceLowerCase = False
        Me.QssTextBox9.EnforceNormalCase = False
        Me.QssTextBox9.EnforceUpperCase = False
        Me.QssTextBox9.HasAssociateLabel = False
        Me.QssTextBox9.Location = New System.Drawing.Point(149, 288)
        Me.QssTextBox9.MaxLength = 2
        Me.QssTextBox9.MoneyPrecision = 2
        Me.QssTextBox9.Name = "QssTextBox9"
        Me.QssTextBox9.Size = New System.Drawing.Size(30, 20)
        Me.QssTextBox9.TabIndex = 8
        '
        'QssTextBox10
        '
        Me.QssTextBox10.AllowNegativeNumbers = False
        Me.QssTextBox10.AssociateLabel = Nothing
        Me.QssTextBox10.AssociateLabelAutoSize = False
        Me.QssTextBox10.AssociateLabelHighlightOnFocus = False
        Me.QssTextBox10.AssociateLabelPadding = 0
        Me.QssTextBox10.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.QssTextBox10.AssociateLabelText = Nothing
        Me.QssTextBox10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.QssTextBox10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.QssTextBox10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.QssTextBox10.ChangeBackColorOnFocus = True
        Me.QssTextBox10.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.QssTextBox10.Editable = True
        Me.QssTextBox10.EnforceLowerCase = False
        Me.QssTextBox10.EnforceNormalCase = False
        Me.QssTextBox10.EnforceUpperCase = False
        Me.QssTextBox10.HasAssociateLabel = False
        Me.QssTextBox10.Location = New System.Drawing.Point(578, 287)
        Me.QssTextBox10.MaxLength = 4
        Me.QssTextBox10.MoneyPrecision = 2
        Me.QssTextBox10.Name = "QssTextBox10"
        Me.QssTextBox10.Size = New System.Drawing.Size(30, 20)
        Me.QssTextBox10.TabIndex = 16
        '
        'QssTextBox11
        '
        Me.QssTextBox11.AcceptsReturn = True
        Me.QssTextBox11.AllowNegativeNumbers = False
        Me.QssTextBox11.AssociateLabel = Nothing
        Me.QssTextBox11.AssociateLabelAutoSize = False
        Me.QssTextBox11.AssociateLabelHighlightOnFocus = False
        Me.QssTextBox11.AssociateLabelPadding = 0
        Me.QssTextBox11.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.QssTextBox11.AssociateLabelText = Nothing
        Me.QssTextBox11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.QssTextBox11.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.QssTextBox11.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.QssTextBox11.ChangeBackColorOnFocus = True
        Me.QssTextBox11.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.QssTextBox11.Editable = True
        Me.QssTextBox11.EnforceLowerCase = False
        Me.QssTextBox11.EnforceNormalCase = False
        Me.QssTextBox11.EnforceUpperCase = False
        Me.QssTextBox11.HasAssociateLabel = False
        Me.QssTextBox11.Location = New System.Drawing.Point(542, 287)
        Me.QssTextBox11.MaxLength = 4
        Me.QssTextBox11.MoneyPrecision = 2
        Me.QssTextBox11.Name = "QssTextBox11"
        Me.QssTextBox11.Size = New System.Drawing.Size(30, 20)
        Me.QssTextBox11.TabIndex = 15
        '
        'QssTextBox12
        '
        Me.QssTextBox12.AllowNegativeNumbers = False
        Me.QssTextBox12.AssociateLabel = Nothing
        Me.QssTextBox12.AssociateLabelAutoSize = False
        Me.QssTextBox12.AssociateLabelHighlightOnFocus = False
        Me.QssTextBox12.AssociateLabelPadding = 0
        Me.QssTextBox12.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.QssTextBox12.AssociateLabelText = Nothing
        Me.QssTextBox12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.QssTextBox12.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.QssTextBox12.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.QssTextBox12.ChangeBackColorOnFocus = True
        Me.QssTextBox12.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.QssTextBox12.Editable = True
        Me.QssTextBox12.EnforceLowerCase = False
        Me.QssTextBox12.EnforceNormalCase = False
        Me.QssTextBox12.EnforceUpperCase = False
        Me.QssTextBox12.HasAssociateLabel = False
        Me.QssTextBox12.Location = New System.Drawing.Point(506, 287)
        Me.QssTextBox12.MaxLength = 4
        Me.QssTextBox12.MoneyPrecision = 2
        Me.QssTextBox12.Name = "QssTextBox12"
        Me.QssTextBox12.Size = New System.Drawing.Size(30, 20)
        Me.QssTextBox12.TabIndex = 14
        '
        'QssTextBox13
        '
        Me.QssTextBox13.AllowNegativeNumbers = False
        Me.QssTextBox13.AssociateLabel = Nothing
        Me.QssTextBox13.AssociateLabelAutoSize = False
        Me.QssTextBox13.AssociateLabelHighlightOnFocus = False
        Me.QssTextBox13.AssociateLabelPadding = 0
        Me.QssTextBox13.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.QssTextBox13.AssociateLabelText = Nothing
        Me.QssTextBox13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.QssTextBox13.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.QssTextBox13.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.QssTextBox13.ChangeBackColorOnFocus = True
        Me.QssTextBox13.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.QssTextBox13.Editable = True
        Me.QssTextBox13.EnforceLowerCase = False
        Me.QssTextBox13.EnforceNormalCase = False
        Me.QssTextBox13.EnforceUpperCase = False
        Me.QssTextBox13.HasAssociateLabel = False
        Me.QssTextBox13.Location = New System.Drawing.Point(470, 287)
        Me.QssTextBox13.MaxLength = 4
        Me.QssTextBox13.MoneyPrecision = 2
        Me.QssTextBox13.Name = "QssTextBox13"
        Me.QssTextBox13.Size = New System.Drawing.Size(30, 20)
        Me.QssTextBox13.TabIndex = 13
        '
        'QssLabel38
        '
        Me.QssLabel38.AutoSize = True
        Me.QssLabel38.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel38.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel38.BorderWidth = 1.3!
        Me.QssLabel38.Location = New System.Drawing.Point(395, 291)
        Me.QssLabel38.Name = "QssLabel38"
        Me.QssLabel38.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel38.Size = New System.Drawing.Size(69, 13)
        Me.QssLabel38.TabIndex = 114
        Me.QssLabel38.Text = "Pay Location"
        Me.QssLabel38.WillDrawBorder = True
        '
        'QssDateTimePicker1
        '
        Me.QssDateTimePicker1.AssociateLabel = Nothing
        Me.QssDateTimePicker1.AssociateLabelAutoSize = False
        Me.QssDateTimePicker1.AssociateLabelHighlightOnFocus = False
        Me.QssDateTimePicker1.AssociateLabelPadding = 0
        Me.QssDateTimePicker1.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.QssDateTimePicker1.AssociateLabelText = Nothing
        Me.QssDateTimePicker1.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.QssDateTimePicker1.CustomFormat = "MM/dd/yyyy"
        Me.QssDateTimePicker1.DateOnError = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSDateOnErrorSpecs.PromptAndEndEdit
        Me.QssDateTimePicker1.DateTimeFormat = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSDateTimeFormat.DateOnly_MMddyyyy
        Me.QssDateTimePicker1.Editable = True
        Me.QssDateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.QssDateTimePicker1.HasAssociateLabel = False
        Me.QssDateTimePicker1.Location = New System.Drawing.Point(375, 119)
        Me.QssDateTimePicker1.Name = "QssDateTimePicker1"
        Me.QssDateTimePicker1.Size = New System.Drawing.Size(98, 20)
        Me.QssDateTimePicker1.Style = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSDatePickerStyle.Normal
        Me.QssDateTimePicker1.TabIndex = 2
        Me.QssDateTimePicker1.TabStop = False
        Me.QssDateTimePicker1.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'QssDateTimePicker2
        '
        Me.QssDateTimePicker2.AssociateLabel = Nothing
        Me.QssDateTimePicker2.AssociateLabelAutoSize = False
        Me.QssDateTimePicker2.AssociateLabelHighlightOnFocus = False
        Me.QssDateTimePicker2.AssociateLabelPadding = 0
        Me.QssDateTimePicker2.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.QssDateTimePicker2.AssociateLabelText = Nothing
        Me.QssDateTimePicker2.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.QssDateTimePicker2.CustomFormat = "MM/dd/yyyy"
        Me.QssDateTimePicker2.DateOnError = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSDateOnErrorSpecs.PromptAndEndEdit
        Me.QssDateTimePicker2.DateTimeFormat = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSDateTimeFormat.DateOnly_MMddyyyy
        Me.QssDateTimePicker2.Editable = True
        Me.QssDateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.QssDateTimePicker2.HasAssociateLabel = False
        Me.QssDateTimePicker2.Location = New System.Drawing.Point(497, 118)
        Me.QssDateTimePicker2.Name = "QssDateTimePicker2"
        Me.QssDateTimePicker2.Size = New System.Drawing.Size(94, 20)
        Me.QssDateTimePicker2.Style = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSDatePickerStyle.Normal
        Me.QssDateTimePicker2.TabIndex = 3
        Me.QssDateTimePicker2.TabStop = False
        Me.QssDateTimePicker2.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'QssLabel39
        '
        Me.QssLabel39.AutoSize = True
        Me.QssLabel39.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel39.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel39.BorderWidth = 1.3!
        Me.QssLabel39.Location = New System.Drawing.Point(479, 122)
        Me.QssLabel39.Name = "QssLabel39"
        Me.QssLabel39.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel39.Size = New System.Drawing.Size(10, 13)
        Me.QssLabel39.TabIndex = 72
        Me.QssLabel39.Text = "-"
        Me.QssLabel39.WillDrawBorder = True
        '
        'QssLabel40
        '
        Me.QssLabel40.AutoSize = True
        Me.QssLabel40.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel40.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel40.BorderWidth = 1.3!
        Me.QssLabel40.Location = New System.Drawing.Point(74, 148)
        Me.QssLabel40.Name = "QssLabel40"
        Me.QssLabel40.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel40.Size = New System.Drawing.Size(72, 13)
        Me.QssLabel40.TabIndex = 50
        Me.QssLabel40.Text = "Record Type:"
        Me.QssLabel40.WillDrawBorder = True
        '
        'QssComboBox13
        '
        Me.QssComboBox13.AssociateLabel = Nothing
        Me.QssComboBox13.AssociateLabelAutoSize = False
        Me.QssComboBox13.AssociateLabelHighlightOnFocus = False
        Me.QssComboBox13.AssociateLabelPadding = 0
        Me.QssComboBox13.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.QssComboBox13.AssociateLabelText = Nothing
        Me.QssComboBox13.BackColor = System.Drawing.Color.White
        Me.QssComboBox13.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.QssComboBox13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.QssComboBox13.Editable = True
        Me.QssComboBox13.FormattingEnabled = True
        Me.QssComboBox13.GrowOnGotFocus = False
        Me.QssComboBox13.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.None
        Me.QssComboBox13.HasAssociateLabel = False
        Me.QssComboBox13.IsMasterFile = False
        Me.QssComboBox13.Location = New System.Drawing.Point(152, 145)
        Me.QssComboBox13.Name = "QssComboBox13"
        Me.QssComboBox13.Size = New System.Drawing.Size(114, 21)
        Me.QssComboBox13.TabIndex = 21
        '
        'QssLabel41
        '
        Me.QssLabel41.AutoSize = True
        Me.QssLabel41.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel41.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel41.BorderWidth = 1.3!
        Me.QssLabel41.Location = New System.Drawing.Point(47, 202)
        Me.QssLabel41.Name = "QssLabel41"
        Me.QssLabel41.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel41.Size = New System.Drawing.Size(98, 13)
        Me.QssLabel41.TabIndex = 53
        Me.QssLabel41.Text = "Include Terminated"
        Me.QssLabel41.WillDrawBorder = True
        '
        'qtbCaption
        '
        Me.qtbCaption.AllowNegativeNumbers = False
        Me.qtbCaption.AssociateLabel = Nothing
        Me.qtbCaption.AssociateLabelAutoSize = False
        Me.qtbCaption.AssociateLabelHighlightOnFocus = False
        Me.qtbCaption.AssociateLabelPadding = 0
        Me.qtbCaption.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.CtlTopLeft
        Me.qtbCaption.AssociateLabelText = Nothing
        Me.qtbCaption.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbCaption.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbCaption.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbCaption.ChangeBackColorOnFocus = True
        Me.qtbCaption.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtbCaption.Editable = False
        Me.qtbCaption.EnforceLowerCase = False
        Me.qtbCaption.EnforceNormalCase = False
        Me.qtbCaption.EnforceUpperCase = False
        Me.qtbCaption.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qtbCaption.HasAssociateLabel = False
        Me.qtbCaption.Location = New System.Drawing.Point(6, 6)
        Me.qtbCaption.MaxLength = 6
        Me.qtbCaption.MoneyPrecision = 2
        Me.qtbCaption.Multiline = True
        Me.qtbCaption.Name = "qtbCaption"
        Me.qtbCaption.ReadOnly = True
        Me.qtbCaption.Size = New System.Drawing.Size(715, 164)
        Me.qtbCaption.TabIndex = 317
        '
        'ucPAF305
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tabctrlReports)
        Me.Name = "ucPAF305"
        Me.Size = New System.Drawing.Size(800, 656)
        Me.tabctrlReports.ResumeLayout(False)
        Me.tabReportSelections.ResumeLayout(False)
        Me.tabReportSelections.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
