Partial Class ucBMI010
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tabctrlReports = New System.Windows.Forms.TabControl()
        Me.tabReportSelections = New System.Windows.Forms.TabPage()
        Me.qlcMonthStart = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qbttnPackageLevel = New System.Windows.Forms.Button()
        Me.TeltanorLabel27 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qbttnPackageCode = New System.Windows.Forms.Button()
        Me.TeltanorLabel4 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtPackageLevel5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPackageLevel4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPackageLevel3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPackageLevel2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPackageLevel1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPackageCode5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPackageCode4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPackageCode3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPackageCode2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPackageCode1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel5 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel7 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel11 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel16 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel23 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel25 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel43 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtPlan1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPlanTo = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPlanFrom = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLevel5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPlan5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLevel4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPlan4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLevel3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPlan3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLevel2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPlan2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLevel1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel42 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qbttnPlanRange = New System.Windows.Forms.Button()
        Me.TeltanorLabel41 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel40 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel39 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel38 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel17 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel18 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel19 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel20 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qbttnLevelCode = New System.Windows.Forms.Button()
        Me.qbttnPlanCode = New System.Windows.Forms.Button()
        Me.qtxtVendor5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtVendor4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtVendor3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtVendor2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtVendor1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel6 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcbProcessOption = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel14 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel15 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcbDept = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel13 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtbMonthYear3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbMonthYear2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel12 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcbInvCycle5 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qtbMonthYear1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qcbInvCycle4 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qdateBirthStart = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.TeltanorLabel9 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel10 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel8 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcbInvCycle1 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcbMode = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcbInvCycle3 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcbInvCycle2 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtBenefitStatus5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBenefitStatus4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBenefitStatus3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBenefitStatus2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBenefitStatus1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtRC5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtRC4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtRC3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtRC2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtRC1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBxRpTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qbttnBenefitStatus = New System.Windows.Forms.Button()
        Me.TeltanorLabel24 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qbttnRC = New System.Windows.Forms.Button()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qbttnBU = New System.Windows.Forms.Button()
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbBxSort = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel21 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel22 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbPrimary = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbCobra = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel30 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel34 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel35 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbSection125 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.tabSSN = New System.Windows.Forms.TabPage()
        Me.TeltanorLabel26 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcbSelect = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.mskSSN20 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN19 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN18 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN17 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN16 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN15 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN14 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN13 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN12 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN11 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN10 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN9 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN8 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN7 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN6 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN5 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN4 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN3 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN2 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN1 = New System.Windows.Forms.MaskedTextBox()
        Me.tabctrlReports.SuspendLayout()
        Me.tabReportSelections.SuspendLayout()
        Me.tabSSN.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabctrlReports
        '
        Me.tabctrlReports.Controls.Add(Me.tabReportSelections)
        Me.tabctrlReports.Controls.Add(Me.tabSSN)
        Me.tabctrlReports.Location = New System.Drawing.Point(14, 19)
        Me.tabctrlReports.Name = "tabctrlReports"
        Me.tabctrlReports.SelectedIndex = 0
        Me.tabctrlReports.Size = New System.Drawing.Size(772, 520)
        Me.tabctrlReports.TabIndex = 0
        '
        'tabReportSelections
        '
        Me.tabReportSelections.Controls.Add(Me.qlcMonthStart)
        Me.tabReportSelections.Controls.Add(Me.qbttnPackageLevel)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel27)
        Me.tabReportSelections.Controls.Add(Me.qbttnPackageCode)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel4)
        Me.tabReportSelections.Controls.Add(Me.qtxtPackageLevel5)
        Me.tabReportSelections.Controls.Add(Me.qtxtPackageLevel4)
        Me.tabReportSelections.Controls.Add(Me.qtxtPackageLevel3)
        Me.tabReportSelections.Controls.Add(Me.qtxtPackageLevel2)
        Me.tabReportSelections.Controls.Add(Me.qtxtPackageLevel1)
        Me.tabReportSelections.Controls.Add(Me.qtxtPackageCode5)
        Me.tabReportSelections.Controls.Add(Me.qtxtPackageCode4)
        Me.tabReportSelections.Controls.Add(Me.qtxtPackageCode3)
        Me.tabReportSelections.Controls.Add(Me.qtxtPackageCode2)
        Me.tabReportSelections.Controls.Add(Me.qtxtPackageCode1)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel5)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel7)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel11)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel16)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel23)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel25)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel43)
        Me.tabReportSelections.Controls.Add(Me.qtxtPlan1)
        Me.tabReportSelections.Controls.Add(Me.qtxtPlanTo)
        Me.tabReportSelections.Controls.Add(Me.qtxtPlanFrom)
        Me.tabReportSelections.Controls.Add(Me.qtxtLevel5)
        Me.tabReportSelections.Controls.Add(Me.qtxtPlan5)
        Me.tabReportSelections.Controls.Add(Me.qtxtLevel4)
        Me.tabReportSelections.Controls.Add(Me.qtxtPlan4)
        Me.tabReportSelections.Controls.Add(Me.qtxtLevel3)
        Me.tabReportSelections.Controls.Add(Me.qtxtPlan3)
        Me.tabReportSelections.Controls.Add(Me.qtxtLevel2)
        Me.tabReportSelections.Controls.Add(Me.qtxtPlan2)
        Me.tabReportSelections.Controls.Add(Me.qtxtLevel1)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel42)
        Me.tabReportSelections.Controls.Add(Me.qbttnPlanRange)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel41)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel40)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel39)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel38)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel17)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel18)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel19)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel20)
        Me.tabReportSelections.Controls.Add(Me.qbttnLevelCode)
        Me.tabReportSelections.Controls.Add(Me.qbttnPlanCode)
        Me.tabReportSelections.Controls.Add(Me.qtxtVendor5)
        Me.tabReportSelections.Controls.Add(Me.qtxtVendor4)
        Me.tabReportSelections.Controls.Add(Me.qtxtVendor3)
        Me.tabReportSelections.Controls.Add(Me.qtxtVendor2)
        Me.tabReportSelections.Controls.Add(Me.qtxtVendor1)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel6)
        Me.tabReportSelections.Controls.Add(Me.qcbProcessOption)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel14)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel15)
        Me.tabReportSelections.Controls.Add(Me.qcbDept)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel13)
        Me.tabReportSelections.Controls.Add(Me.qtbMonthYear3)
        Me.tabReportSelections.Controls.Add(Me.qtbMonthYear2)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel12)
        Me.tabReportSelections.Controls.Add(Me.qcbInvCycle5)
        Me.tabReportSelections.Controls.Add(Me.qtbMonthYear1)
        Me.tabReportSelections.Controls.Add(Me.qcbInvCycle4)
        Me.tabReportSelections.Controls.Add(Me.qdateBirthStart)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel9)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel10)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel8)
        Me.tabReportSelections.Controls.Add(Me.qcbInvCycle1)
        Me.tabReportSelections.Controls.Add(Me.qcbMode)
        Me.tabReportSelections.Controls.Add(Me.qcbInvCycle3)
        Me.tabReportSelections.Controls.Add(Me.qcbInvCycle2)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel3)
        Me.tabReportSelections.Controls.Add(Me.qtxtBenefitStatus5)
        Me.tabReportSelections.Controls.Add(Me.qtxtBenefitStatus4)
        Me.tabReportSelections.Controls.Add(Me.qtxtBenefitStatus3)
        Me.tabReportSelections.Controls.Add(Me.qtxtBenefitStatus2)
        Me.tabReportSelections.Controls.Add(Me.qtxtBenefitStatus1)
        Me.tabReportSelections.Controls.Add(Me.qtxtRC5)
        Me.tabReportSelections.Controls.Add(Me.qtxtRC4)
        Me.tabReportSelections.Controls.Add(Me.qtxtRC3)
        Me.tabReportSelections.Controls.Add(Me.qtxtRC2)
        Me.tabReportSelections.Controls.Add(Me.qtxtRC1)
        Me.tabReportSelections.Controls.Add(Me.qtxtBU5)
        Me.tabReportSelections.Controls.Add(Me.qtxtBU4)
        Me.tabReportSelections.Controls.Add(Me.qtxtBU3)
        Me.tabReportSelections.Controls.Add(Me.qtxtBU2)
        Me.tabReportSelections.Controls.Add(Me.qtxtBU1)
        Me.tabReportSelections.Controls.Add(Me.qtxtBxRpTitle)
        Me.tabReportSelections.Controls.Add(Me.qbttnBenefitStatus)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel24)
        Me.tabReportSelections.Controls.Add(Me.qbttnRC)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel2)
        Me.tabReportSelections.Controls.Add(Me.qbttnBU)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel1)
        Me.tabReportSelections.Controls.Add(Me.qcmbBxSort)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel21)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel22)
        Me.tabReportSelections.Controls.Add(Me.qcmbPrimary)
        Me.tabReportSelections.Controls.Add(Me.qcmbCobra)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel30)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel34)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel35)
        Me.tabReportSelections.Controls.Add(Me.qcmbSection125)
        Me.tabReportSelections.Location = New System.Drawing.Point(4, 22)
        Me.tabReportSelections.Name = "tabReportSelections"
        Me.tabReportSelections.Padding = New System.Windows.Forms.Padding(3)
        Me.tabReportSelections.Size = New System.Drawing.Size(764, 494)
        Me.tabReportSelections.TabIndex = 1
        Me.tabReportSelections.Text = "Report Selections"
        Me.tabReportSelections.UseVisualStyleBackColor = True
        '
        'qlcMonthStart
        '
        Me.qlcMonthStart.AutoSize = True
        Me.qlcMonthStart.BorderColor = System.Drawing.Color.Blue
        Me.qlcMonthStart.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlcMonthStart.BorderWidth = 1.3!
        Me.qlcMonthStart.Location = New System.Drawing.Point(388, 133)
        Me.qlcMonthStart.Name = "qlcMonthStart"
        Me.qlcMonthStart.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlcMonthStart.Size = New System.Drawing.Size(110, 13)
        Me.qlcMonthStart.TabIndex = 268
        Me.qlcMonthStart.Text = "Year Starts on Month:"
        Me.qlcMonthStart.WillDrawBorder = True
        '
        'qbttnPackageLevel
        '
        Me.qbttnPackageLevel.Location = New System.Drawing.Point(392, 293)
        Me.qbttnPackageLevel.Name = "qbttnPackageLevel"
        Me.qbttnPackageLevel.Size = New System.Drawing.Size(26, 26)
        Me.qbttnPackageLevel.TabIndex = 43
        Me.qbttnPackageLevel.UseVisualStyleBackColor = True
        '
        'TeltanorLabel27
        '
        Me.TeltanorLabel27.AutoSize = True
        Me.TeltanorLabel27.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel27.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel27.BorderWidth = 1.3!
        Me.TeltanorLabel27.Location = New System.Drawing.Point(238, 300)
        Me.TeltanorLabel27.Name = "TeltanorLabel27"
        Me.TeltanorLabel27.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel27.Size = New System.Drawing.Size(140, 13)
        Me.TeltanorLabel27.TabIndex = 267
        Me.TeltanorLabel27.Text = "Select Package Level Code"
        Me.TeltanorLabel27.WillDrawBorder = True
        '
        'qbttnPackageCode
        '
        Me.qbttnPackageCode.Location = New System.Drawing.Point(163, 293)
        Me.qbttnPackageCode.Name = "qbttnPackageCode"
        Me.qbttnPackageCode.Size = New System.Drawing.Size(26, 26)
        Me.qbttnPackageCode.TabIndex = 42
        Me.qbttnPackageCode.UseVisualStyleBackColor = True
        '
        'TeltanorLabel4
        '
        Me.TeltanorLabel4.AutoSize = True
        Me.TeltanorLabel4.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel4.BorderWidth = 1.3!
        Me.TeltanorLabel4.Location = New System.Drawing.Point(44, 300)
        Me.TeltanorLabel4.Name = "TeltanorLabel4"
        Me.TeltanorLabel4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.Size = New System.Drawing.Size(111, 13)
        Me.TeltanorLabel4.TabIndex = 265
        Me.TeltanorLabel4.Text = "Select Package Code"
        Me.TeltanorLabel4.WillDrawBorder = True
        '
        'qtxtPackageLevel5
        '
        Me.qtxtPackageLevel5.AllowNegativeNumbers = False
        Me.qtxtPackageLevel5.AssociateLabel = Nothing
        Me.qtxtPackageLevel5.AssociateLabelAutoSize = False
        Me.qtxtPackageLevel5.AssociateLabelHighlightOnFocus = False
        Me.qtxtPackageLevel5.AssociateLabelPadding = 0
        Me.qtxtPackageLevel5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qtxtPackageLevel5.AssociateLabelText = Nothing
        Me.qtxtPackageLevel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageLevel5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageLevel5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPackageLevel5.ChangeBackColorOnFocus = True
        Me.qtxtPackageLevel5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPackageLevel5.Editable = True
        Me.qtxtPackageLevel5.EnforceLowerCase = False
        Me.qtxtPackageLevel5.EnforceNormalCase = False
        Me.qtxtPackageLevel5.EnforceUpperCase = False
        Me.qtxtPackageLevel5.HasAssociateLabel = False
        Me.qtxtPackageLevel5.Location = New System.Drawing.Point(686, 266)
        Me.qtxtPackageLevel5.MaxLength = 4
        Me.qtxtPackageLevel5.MoneyPrecision = 2
        Me.qtxtPackageLevel5.Name = "qtxtPackageLevel5"
        Me.qtxtPackageLevel5.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPackageLevel5.TabIndex = 41
        '
        'qtxtPackageLevel4
        '
        Me.qtxtPackageLevel4.AllowNegativeNumbers = False
        Me.qtxtPackageLevel4.AssociateLabel = Nothing
        Me.qtxtPackageLevel4.AssociateLabelAutoSize = False
        Me.qtxtPackageLevel4.AssociateLabelHighlightOnFocus = False
        Me.qtxtPackageLevel4.AssociateLabelPadding = 0
        Me.qtxtPackageLevel4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qtxtPackageLevel4.AssociateLabelText = Nothing
        Me.qtxtPackageLevel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageLevel4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageLevel4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPackageLevel4.ChangeBackColorOnFocus = True
        Me.qtxtPackageLevel4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPackageLevel4.Editable = True
        Me.qtxtPackageLevel4.EnforceLowerCase = False
        Me.qtxtPackageLevel4.EnforceNormalCase = False
        Me.qtxtPackageLevel4.EnforceUpperCase = False
        Me.qtxtPackageLevel4.HasAssociateLabel = False
        Me.qtxtPackageLevel4.Location = New System.Drawing.Point(568, 266)
        Me.qtxtPackageLevel4.MaxLength = 4
        Me.qtxtPackageLevel4.MoneyPrecision = 2
        Me.qtxtPackageLevel4.Name = "qtxtPackageLevel4"
        Me.qtxtPackageLevel4.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPackageLevel4.TabIndex = 39
        '
        'qtxtPackageLevel3
        '
        Me.qtxtPackageLevel3.AllowNegativeNumbers = False
        Me.qtxtPackageLevel3.AssociateLabel = Nothing
        Me.qtxtPackageLevel3.AssociateLabelAutoSize = False
        Me.qtxtPackageLevel3.AssociateLabelHighlightOnFocus = False
        Me.qtxtPackageLevel3.AssociateLabelPadding = 0
        Me.qtxtPackageLevel3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qtxtPackageLevel3.AssociateLabelText = Nothing
        Me.qtxtPackageLevel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageLevel3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageLevel3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPackageLevel3.ChangeBackColorOnFocus = True
        Me.qtxtPackageLevel3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPackageLevel3.Editable = True
        Me.qtxtPackageLevel3.EnforceLowerCase = False
        Me.qtxtPackageLevel3.EnforceNormalCase = False
        Me.qtxtPackageLevel3.EnforceUpperCase = False
        Me.qtxtPackageLevel3.HasAssociateLabel = False
        Me.qtxtPackageLevel3.Location = New System.Drawing.Point(448, 267)
        Me.qtxtPackageLevel3.MaxLength = 4
        Me.qtxtPackageLevel3.MoneyPrecision = 2
        Me.qtxtPackageLevel3.Name = "qtxtPackageLevel3"
        Me.qtxtPackageLevel3.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPackageLevel3.TabIndex = 37
        '
        'qtxtPackageLevel2
        '
        Me.qtxtPackageLevel2.AllowNegativeNumbers = False
        Me.qtxtPackageLevel2.AssociateLabel = Nothing
        Me.qtxtPackageLevel2.AssociateLabelAutoSize = False
        Me.qtxtPackageLevel2.AssociateLabelHighlightOnFocus = False
        Me.qtxtPackageLevel2.AssociateLabelPadding = 0
        Me.qtxtPackageLevel2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qtxtPackageLevel2.AssociateLabelText = Nothing
        Me.qtxtPackageLevel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageLevel2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageLevel2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPackageLevel2.ChangeBackColorOnFocus = True
        Me.qtxtPackageLevel2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPackageLevel2.Editable = True
        Me.qtxtPackageLevel2.EnforceLowerCase = False
        Me.qtxtPackageLevel2.EnforceNormalCase = False
        Me.qtxtPackageLevel2.EnforceUpperCase = False
        Me.qtxtPackageLevel2.HasAssociateLabel = False
        Me.qtxtPackageLevel2.Location = New System.Drawing.Point(331, 267)
        Me.qtxtPackageLevel2.MaxLength = 4
        Me.qtxtPackageLevel2.MoneyPrecision = 2
        Me.qtxtPackageLevel2.Name = "qtxtPackageLevel2"
        Me.qtxtPackageLevel2.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPackageLevel2.TabIndex = 35
        '
        'qtxtPackageLevel1
        '
        Me.qtxtPackageLevel1.AllowNegativeNumbers = False
        Me.qtxtPackageLevel1.AssociateLabel = Nothing
        Me.qtxtPackageLevel1.AssociateLabelAutoSize = False
        Me.qtxtPackageLevel1.AssociateLabelHighlightOnFocus = False
        Me.qtxtPackageLevel1.AssociateLabelPadding = 0
        Me.qtxtPackageLevel1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qtxtPackageLevel1.AssociateLabelText = Nothing
        Me.qtxtPackageLevel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageLevel1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageLevel1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPackageLevel1.ChangeBackColorOnFocus = True
        Me.qtxtPackageLevel1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPackageLevel1.Editable = True
        Me.qtxtPackageLevel1.EnforceLowerCase = False
        Me.qtxtPackageLevel1.EnforceNormalCase = False
        Me.qtxtPackageLevel1.EnforceUpperCase = False
        Me.qtxtPackageLevel1.HasAssociateLabel = False
        Me.qtxtPackageLevel1.Location = New System.Drawing.Point(217, 267)
        Me.qtxtPackageLevel1.MaxLength = 4
        Me.qtxtPackageLevel1.MoneyPrecision = 2
        Me.qtxtPackageLevel1.Name = "qtxtPackageLevel1"
        Me.qtxtPackageLevel1.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPackageLevel1.TabIndex = 33
        '
        'qtxtPackageCode5
        '
        Me.qtxtPackageCode5.AllowNegativeNumbers = False
        Me.qtxtPackageCode5.AssociateLabel = Nothing
        Me.qtxtPackageCode5.AssociateLabelAutoSize = False
        Me.qtxtPackageCode5.AssociateLabelHighlightOnFocus = False
        Me.qtxtPackageCode5.AssociateLabelPadding = 0
        Me.qtxtPackageCode5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qtxtPackageCode5.AssociateLabelText = Nothing
        Me.qtxtPackageCode5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageCode5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageCode5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPackageCode5.ChangeBackColorOnFocus = True
        Me.qtxtPackageCode5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPackageCode5.Editable = True
        Me.qtxtPackageCode5.EnforceLowerCase = False
        Me.qtxtPackageCode5.EnforceNormalCase = False
        Me.qtxtPackageCode5.EnforceUpperCase = False
        Me.qtxtPackageCode5.HasAssociateLabel = False
        Me.qtxtPackageCode5.Location = New System.Drawing.Point(632, 267)
        Me.qtxtPackageCode5.MaxLength = 2
        Me.qtxtPackageCode5.MoneyPrecision = 2
        Me.qtxtPackageCode5.Name = "qtxtPackageCode5"
        Me.qtxtPackageCode5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPackageCode5.TabIndex = 40
        '
        'qtxtPackageCode4
        '
        Me.qtxtPackageCode4.AllowNegativeNumbers = False
        Me.qtxtPackageCode4.AssociateLabel = Nothing
        Me.qtxtPackageCode4.AssociateLabelAutoSize = False
        Me.qtxtPackageCode4.AssociateLabelHighlightOnFocus = False
        Me.qtxtPackageCode4.AssociateLabelPadding = 0
        Me.qtxtPackageCode4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qtxtPackageCode4.AssociateLabelText = Nothing
        Me.qtxtPackageCode4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageCode4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageCode4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPackageCode4.ChangeBackColorOnFocus = True
        Me.qtxtPackageCode4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPackageCode4.Editable = True
        Me.qtxtPackageCode4.EnforceLowerCase = False
        Me.qtxtPackageCode4.EnforceNormalCase = False
        Me.qtxtPackageCode4.EnforceUpperCase = False
        Me.qtxtPackageCode4.HasAssociateLabel = False
        Me.qtxtPackageCode4.Location = New System.Drawing.Point(511, 266)
        Me.qtxtPackageCode4.MaxLength = 2
        Me.qtxtPackageCode4.MoneyPrecision = 2
        Me.qtxtPackageCode4.Name = "qtxtPackageCode4"
        Me.qtxtPackageCode4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPackageCode4.TabIndex = 38
        '
        'qtxtPackageCode3
        '
        Me.qtxtPackageCode3.AcceptsReturn = True
        Me.qtxtPackageCode3.AllowNegativeNumbers = False
        Me.qtxtPackageCode3.AssociateLabel = Nothing
        Me.qtxtPackageCode3.AssociateLabelAutoSize = False
        Me.qtxtPackageCode3.AssociateLabelHighlightOnFocus = False
        Me.qtxtPackageCode3.AssociateLabelPadding = 0
        Me.qtxtPackageCode3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qtxtPackageCode3.AssociateLabelText = Nothing
        Me.qtxtPackageCode3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageCode3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageCode3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPackageCode3.ChangeBackColorOnFocus = True
        Me.qtxtPackageCode3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPackageCode3.Editable = True
        Me.qtxtPackageCode3.EnforceLowerCase = False
        Me.qtxtPackageCode3.EnforceNormalCase = False
        Me.qtxtPackageCode3.EnforceUpperCase = False
        Me.qtxtPackageCode3.HasAssociateLabel = False
        Me.qtxtPackageCode3.Location = New System.Drawing.Point(392, 266)
        Me.qtxtPackageCode3.MaxLength = 2
        Me.qtxtPackageCode3.MoneyPrecision = 2
        Me.qtxtPackageCode3.Name = "qtxtPackageCode3"
        Me.qtxtPackageCode3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPackageCode3.TabIndex = 36
        '
        'qtxtPackageCode2
        '
        Me.qtxtPackageCode2.AllowNegativeNumbers = False
        Me.qtxtPackageCode2.AssociateLabel = Nothing
        Me.qtxtPackageCode2.AssociateLabelAutoSize = False
        Me.qtxtPackageCode2.AssociateLabelHighlightOnFocus = False
        Me.qtxtPackageCode2.AssociateLabelPadding = 0
        Me.qtxtPackageCode2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qtxtPackageCode2.AssociateLabelText = Nothing
        Me.qtxtPackageCode2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageCode2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageCode2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPackageCode2.ChangeBackColorOnFocus = True
        Me.qtxtPackageCode2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPackageCode2.Editable = True
        Me.qtxtPackageCode2.EnforceLowerCase = False
        Me.qtxtPackageCode2.EnforceNormalCase = False
        Me.qtxtPackageCode2.EnforceUpperCase = False
        Me.qtxtPackageCode2.HasAssociateLabel = False
        Me.qtxtPackageCode2.Location = New System.Drawing.Point(277, 267)
        Me.qtxtPackageCode2.MaxLength = 2
        Me.qtxtPackageCode2.MoneyPrecision = 2
        Me.qtxtPackageCode2.Name = "qtxtPackageCode2"
        Me.qtxtPackageCode2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPackageCode2.TabIndex = 34
        '
        'qtxtPackageCode1
        '
        Me.qtxtPackageCode1.AllowNegativeNumbers = False
        Me.qtxtPackageCode1.AssociateLabel = Nothing
        Me.qtxtPackageCode1.AssociateLabelAutoSize = False
        Me.qtxtPackageCode1.AssociateLabelHighlightOnFocus = False
        Me.qtxtPackageCode1.AssociateLabelPadding = 0
        Me.qtxtPackageCode1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qtxtPackageCode1.AssociateLabelText = Nothing
        Me.qtxtPackageCode1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageCode1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageCode1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPackageCode1.ChangeBackColorOnFocus = True
        Me.qtxtPackageCode1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPackageCode1.Editable = True
        Me.qtxtPackageCode1.EnforceLowerCase = False
        Me.qtxtPackageCode1.EnforceNormalCase = False
        Me.qtxtPackageCode1.EnforceUpperCase = False
        Me.qtxtPackageCode1.HasAssociateLabel = False
        Me.qtxtPackageCode1.Location = New System.Drawing.Point(163, 267)
        Me.qtxtPackageCode1.MaxLength = 2
        Me.qtxtPackageCode1.MoneyPrecision = 2
        Me.qtxtPackageCode1.Name = "qtxtPackageCode1"
        Me.qtxtPackageCode1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPackageCode1.TabIndex = 32
        '
        'TeltanorLabel5
        '
        Me.TeltanorLabel5.AutoSize = True
        Me.TeltanorLabel5.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel5.BorderWidth = 1.3!
        Me.TeltanorLabel5.Location = New System.Drawing.Point(46, 269)
        Me.TeltanorLabel5.Name = "TeltanorLabel5"
        Me.TeltanorLabel5.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.Size = New System.Drawing.Size(109, 13)
        Me.TeltanorLabel5.TabIndex = 264
        Me.TeltanorLabel5.Text = "Package/Level Code"
        Me.TeltanorLabel5.WillDrawBorder = True
        '
        'TeltanorLabel7
        '
        Me.TeltanorLabel7.AutoSize = True
        Me.TeltanorLabel7.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel7.BorderWidth = 1.3!
        Me.TeltanorLabel7.Location = New System.Drawing.Point(668, 270)
        Me.TeltanorLabel7.Name = "TeltanorLabel7"
        Me.TeltanorLabel7.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel7.TabIndex = 45
        Me.TeltanorLabel7.Text = "/"
        Me.TeltanorLabel7.WillDrawBorder = True
        '
        'TeltanorLabel11
        '
        Me.TeltanorLabel11.AutoSize = True
        Me.TeltanorLabel11.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel11.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel11.BorderWidth = 1.3!
        Me.TeltanorLabel11.Location = New System.Drawing.Point(550, 269)
        Me.TeltanorLabel11.Name = "TeltanorLabel11"
        Me.TeltanorLabel11.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel11.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel11.TabIndex = 42
        Me.TeltanorLabel11.Text = "/"
        Me.TeltanorLabel11.WillDrawBorder = True
        '
        'TeltanorLabel16
        '
        Me.TeltanorLabel16.AutoSize = True
        Me.TeltanorLabel16.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel16.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel16.BorderWidth = 1.3!
        Me.TeltanorLabel16.Location = New System.Drawing.Point(430, 270)
        Me.TeltanorLabel16.Name = "TeltanorLabel16"
        Me.TeltanorLabel16.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel16.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel16.TabIndex = 39
        Me.TeltanorLabel16.Text = "/"
        Me.TeltanorLabel16.WillDrawBorder = True
        '
        'TeltanorLabel23
        '
        Me.TeltanorLabel23.AutoSize = True
        Me.TeltanorLabel23.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel23.BorderWidth = 1.3!
        Me.TeltanorLabel23.Location = New System.Drawing.Point(313, 270)
        Me.TeltanorLabel23.Name = "TeltanorLabel23"
        Me.TeltanorLabel23.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel23.TabIndex = 36
        Me.TeltanorLabel23.Text = "/"
        Me.TeltanorLabel23.WillDrawBorder = True
        '
        'TeltanorLabel25
        '
        Me.TeltanorLabel25.AutoSize = True
        Me.TeltanorLabel25.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel25.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel25.BorderWidth = 1.3!
        Me.TeltanorLabel25.Location = New System.Drawing.Point(199, 270)
        Me.TeltanorLabel25.Name = "TeltanorLabel25"
        Me.TeltanorLabel25.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel25.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel25.TabIndex = 33
        Me.TeltanorLabel25.Text = "/"
        Me.TeltanorLabel25.WillDrawBorder = True
        '
        'TeltanorLabel43
        '
        Me.TeltanorLabel43.AutoSize = True
        Me.TeltanorLabel43.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel43.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel43.BorderWidth = 1.3!
        Me.TeltanorLabel43.Location = New System.Drawing.Point(68, 328)
        Me.TeltanorLabel43.Name = "TeltanorLabel43"
        Me.TeltanorLabel43.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel43.Size = New System.Drawing.Size(87, 13)
        Me.TeltanorLabel43.TabIndex = 241
        Me.TeltanorLabel43.Text = "Plan Code/Level"
        Me.TeltanorLabel43.WillDrawBorder = True
        '
        'qtxtPlan1
        '
        Me.qtxtPlan1.AllowNegativeNumbers = False
        Me.qtxtPlan1.AssociateLabel = Nothing
        Me.qtxtPlan1.AssociateLabelAutoSize = False
        Me.qtxtPlan1.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlan1.AssociateLabelPadding = 0
        Me.qtxtPlan1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qtxtPlan1.AssociateLabelText = Nothing
        Me.qtxtPlan1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPlan1.ChangeBackColorOnFocus = True
        Me.qtxtPlan1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPlan1.Editable = True
        Me.qtxtPlan1.EnforceLowerCase = False
        Me.qtxtPlan1.EnforceNormalCase = False
        Me.qtxtPlan1.EnforceUpperCase = False
        Me.qtxtPlan1.HasAssociateLabel = False
        Me.qtxtPlan1.Location = New System.Drawing.Point(162, 325)
        Me.qtxtPlan1.MaxLength = 4
        Me.qtxtPlan1.MoneyPrecision = 2
        Me.qtxtPlan1.Name = "qtxtPlan1"
        Me.qtxtPlan1.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlan1.TabIndex = 44
        '
        'qtxtPlanTo
        '
        Me.qtxtPlanTo.AllowNegativeNumbers = False
        Me.qtxtPlanTo.AssociateLabel = Nothing
        Me.qtxtPlanTo.AssociateLabelAutoSize = False
        Me.qtxtPlanTo.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlanTo.AssociateLabelPadding = 0
        Me.qtxtPlanTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qtxtPlanTo.AssociateLabelText = Nothing
        Me.qtxtPlanTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlanTo.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlanTo.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPlanTo.ChangeBackColorOnFocus = True
        Me.qtxtPlanTo.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPlanTo.Editable = True
        Me.qtxtPlanTo.EnforceLowerCase = False
        Me.qtxtPlanTo.EnforceNormalCase = False
        Me.qtxtPlanTo.EnforceUpperCase = False
        Me.qtxtPlanTo.HasAssociateLabel = False
        Me.qtxtPlanTo.Location = New System.Drawing.Point(215, 384)
        Me.qtxtPlanTo.MaxLength = 4
        Me.qtxtPlanTo.MoneyPrecision = 2
        Me.qtxtPlanTo.Name = "qtxtPlanTo"
        Me.qtxtPlanTo.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlanTo.TabIndex = 58
        '
        'qtxtPlanFrom
        '
        Me.qtxtPlanFrom.AllowNegativeNumbers = False
        Me.qtxtPlanFrom.AssociateLabel = Nothing
        Me.qtxtPlanFrom.AssociateLabelAutoSize = False
        Me.qtxtPlanFrom.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlanFrom.AssociateLabelPadding = 0
        Me.qtxtPlanFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qtxtPlanFrom.AssociateLabelText = Nothing
        Me.qtxtPlanFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlanFrom.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlanFrom.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPlanFrom.ChangeBackColorOnFocus = True
        Me.qtxtPlanFrom.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPlanFrom.Editable = True
        Me.qtxtPlanFrom.EnforceLowerCase = False
        Me.qtxtPlanFrom.EnforceNormalCase = False
        Me.qtxtPlanFrom.EnforceUpperCase = False
        Me.qtxtPlanFrom.HasAssociateLabel = False
        Me.qtxtPlanFrom.Location = New System.Drawing.Point(162, 384)
        Me.qtxtPlanFrom.MaxLength = 4
        Me.qtxtPlanFrom.MoneyPrecision = 2
        Me.qtxtPlanFrom.Name = "qtxtPlanFrom"
        Me.qtxtPlanFrom.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlanFrom.TabIndex = 57
        '
        'qtxtLevel5
        '
        Me.qtxtLevel5.AllowNegativeNumbers = False
        Me.qtxtLevel5.AssociateLabel = Nothing
        Me.qtxtLevel5.AssociateLabelAutoSize = False
        Me.qtxtLevel5.AssociateLabelHighlightOnFocus = False
        Me.qtxtLevel5.AssociateLabelPadding = 0
        Me.qtxtLevel5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qtxtLevel5.AssociateLabelText = Nothing
        Me.qtxtLevel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLevel5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLevel5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLevel5.ChangeBackColorOnFocus = True
        Me.qtxtLevel5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtLevel5.Editable = True
        Me.qtxtLevel5.EnforceLowerCase = False
        Me.qtxtLevel5.EnforceNormalCase = False
        Me.qtxtLevel5.EnforceUpperCase = False
        Me.qtxtLevel5.HasAssociateLabel = False
        Me.qtxtLevel5.Location = New System.Drawing.Point(640, 325)
        Me.qtxtLevel5.MaxLength = 4
        Me.qtxtLevel5.MoneyPrecision = 2
        Me.qtxtLevel5.Name = "qtxtLevel5"
        Me.qtxtLevel5.Size = New System.Drawing.Size(47, 20)
        Me.qtxtLevel5.TabIndex = 53
        '
        'qtxtPlan5
        '
        Me.qtxtPlan5.AllowNegativeNumbers = False
        Me.qtxtPlan5.AssociateLabel = Nothing
        Me.qtxtPlan5.AssociateLabelAutoSize = False
        Me.qtxtPlan5.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlan5.AssociateLabelPadding = 0
        Me.qtxtPlan5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qtxtPlan5.AssociateLabelText = Nothing
        Me.qtxtPlan5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPlan5.ChangeBackColorOnFocus = True
        Me.qtxtPlan5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPlan5.Editable = True
        Me.qtxtPlan5.EnforceLowerCase = False
        Me.qtxtPlan5.EnforceNormalCase = False
        Me.qtxtPlan5.EnforceUpperCase = False
        Me.qtxtPlan5.HasAssociateLabel = False
        Me.qtxtPlan5.Location = New System.Drawing.Point(587, 325)
        Me.qtxtPlan5.MaxLength = 4
        Me.qtxtPlan5.MoneyPrecision = 2
        Me.qtxtPlan5.Name = "qtxtPlan5"
        Me.qtxtPlan5.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlan5.TabIndex = 52
        '
        'qtxtLevel4
        '
        Me.qtxtLevel4.AllowNegativeNumbers = False
        Me.qtxtLevel4.AssociateLabel = Nothing
        Me.qtxtLevel4.AssociateLabelAutoSize = False
        Me.qtxtLevel4.AssociateLabelHighlightOnFocus = False
        Me.qtxtLevel4.AssociateLabelPadding = 0
        Me.qtxtLevel4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qtxtLevel4.AssociateLabelText = Nothing
        Me.qtxtLevel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLevel4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLevel4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLevel4.ChangeBackColorOnFocus = True
        Me.qtxtLevel4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtLevel4.Editable = True
        Me.qtxtLevel4.EnforceLowerCase = False
        Me.qtxtLevel4.EnforceNormalCase = False
        Me.qtxtLevel4.EnforceUpperCase = False
        Me.qtxtLevel4.HasAssociateLabel = False
        Me.qtxtLevel4.Location = New System.Drawing.Point(534, 325)
        Me.qtxtLevel4.MaxLength = 4
        Me.qtxtLevel4.MoneyPrecision = 2
        Me.qtxtLevel4.Name = "qtxtLevel4"
        Me.qtxtLevel4.Size = New System.Drawing.Size(47, 20)
        Me.qtxtLevel4.TabIndex = 51
        '
        'qtxtPlan4
        '
        Me.qtxtPlan4.AllowNegativeNumbers = False
        Me.qtxtPlan4.AssociateLabel = Nothing
        Me.qtxtPlan4.AssociateLabelAutoSize = False
        Me.qtxtPlan4.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlan4.AssociateLabelPadding = 0
        Me.qtxtPlan4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qtxtPlan4.AssociateLabelText = Nothing
        Me.qtxtPlan4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPlan4.ChangeBackColorOnFocus = True
        Me.qtxtPlan4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPlan4.Editable = True
        Me.qtxtPlan4.EnforceLowerCase = False
        Me.qtxtPlan4.EnforceNormalCase = False
        Me.qtxtPlan4.EnforceUpperCase = False
        Me.qtxtPlan4.HasAssociateLabel = False
        Me.qtxtPlan4.Location = New System.Drawing.Point(481, 325)
        Me.qtxtPlan4.MaxLength = 4
        Me.qtxtPlan4.MoneyPrecision = 2
        Me.qtxtPlan4.Name = "qtxtPlan4"
        Me.qtxtPlan4.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlan4.TabIndex = 50
        '
        'qtxtLevel3
        '
        Me.qtxtLevel3.AllowNegativeNumbers = False
        Me.qtxtLevel3.AssociateLabel = Nothing
        Me.qtxtLevel3.AssociateLabelAutoSize = False
        Me.qtxtLevel3.AssociateLabelHighlightOnFocus = False
        Me.qtxtLevel3.AssociateLabelPadding = 0
        Me.qtxtLevel3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qtxtLevel3.AssociateLabelText = Nothing
        Me.qtxtLevel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLevel3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLevel3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLevel3.ChangeBackColorOnFocus = True
        Me.qtxtLevel3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtLevel3.Editable = True
        Me.qtxtLevel3.EnforceLowerCase = False
        Me.qtxtLevel3.EnforceNormalCase = False
        Me.qtxtLevel3.EnforceUpperCase = False
        Me.qtxtLevel3.HasAssociateLabel = False
        Me.qtxtLevel3.Location = New System.Drawing.Point(427, 325)
        Me.qtxtLevel3.MaxLength = 4
        Me.qtxtLevel3.MoneyPrecision = 2
        Me.qtxtLevel3.Name = "qtxtLevel3"
        Me.qtxtLevel3.Size = New System.Drawing.Size(47, 20)
        Me.qtxtLevel3.TabIndex = 49
        '
        'qtxtPlan3
        '
        Me.qtxtPlan3.AllowNegativeNumbers = False
        Me.qtxtPlan3.AssociateLabel = Nothing
        Me.qtxtPlan3.AssociateLabelAutoSize = False
        Me.qtxtPlan3.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlan3.AssociateLabelPadding = 0
        Me.qtxtPlan3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qtxtPlan3.AssociateLabelText = Nothing
        Me.qtxtPlan3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPlan3.ChangeBackColorOnFocus = True
        Me.qtxtPlan3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPlan3.Editable = True
        Me.qtxtPlan3.EnforceLowerCase = False
        Me.qtxtPlan3.EnforceNormalCase = False
        Me.qtxtPlan3.EnforceUpperCase = False
        Me.qtxtPlan3.HasAssociateLabel = False
        Me.qtxtPlan3.Location = New System.Drawing.Point(374, 325)
        Me.qtxtPlan3.MaxLength = 4
        Me.qtxtPlan3.MoneyPrecision = 2
        Me.qtxtPlan3.Name = "qtxtPlan3"
        Me.qtxtPlan3.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlan3.TabIndex = 48
        '
        'qtxtLevel2
        '
        Me.qtxtLevel2.AllowNegativeNumbers = False
        Me.qtxtLevel2.AssociateLabel = Nothing
        Me.qtxtLevel2.AssociateLabelAutoSize = False
        Me.qtxtLevel2.AssociateLabelHighlightOnFocus = False
        Me.qtxtLevel2.AssociateLabelPadding = 0
        Me.qtxtLevel2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qtxtLevel2.AssociateLabelText = Nothing
        Me.qtxtLevel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLevel2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLevel2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLevel2.ChangeBackColorOnFocus = True
        Me.qtxtLevel2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtLevel2.Editable = True
        Me.qtxtLevel2.EnforceLowerCase = False
        Me.qtxtLevel2.EnforceNormalCase = False
        Me.qtxtLevel2.EnforceUpperCase = False
        Me.qtxtLevel2.HasAssociateLabel = False
        Me.qtxtLevel2.Location = New System.Drawing.Point(321, 325)
        Me.qtxtLevel2.MaxLength = 4
        Me.qtxtLevel2.MoneyPrecision = 2
        Me.qtxtLevel2.Name = "qtxtLevel2"
        Me.qtxtLevel2.Size = New System.Drawing.Size(47, 20)
        Me.qtxtLevel2.TabIndex = 47
        '
        'qtxtPlan2
        '
        Me.qtxtPlan2.AllowNegativeNumbers = False
        Me.qtxtPlan2.AssociateLabel = Nothing
        Me.qtxtPlan2.AssociateLabelAutoSize = False
        Me.qtxtPlan2.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlan2.AssociateLabelPadding = 0
        Me.qtxtPlan2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qtxtPlan2.AssociateLabelText = Nothing
        Me.qtxtPlan2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPlan2.ChangeBackColorOnFocus = True
        Me.qtxtPlan2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPlan2.Editable = True
        Me.qtxtPlan2.EnforceLowerCase = False
        Me.qtxtPlan2.EnforceNormalCase = False
        Me.qtxtPlan2.EnforceUpperCase = False
        Me.qtxtPlan2.HasAssociateLabel = False
        Me.qtxtPlan2.Location = New System.Drawing.Point(268, 325)
        Me.qtxtPlan2.MaxLength = 4
        Me.qtxtPlan2.MoneyPrecision = 2
        Me.qtxtPlan2.Name = "qtxtPlan2"
        Me.qtxtPlan2.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlan2.TabIndex = 46
        '
        'qtxtLevel1
        '
        Me.qtxtLevel1.AllowNegativeNumbers = False
        Me.qtxtLevel1.AssociateLabel = Nothing
        Me.qtxtLevel1.AssociateLabelAutoSize = False
        Me.qtxtLevel1.AssociateLabelHighlightOnFocus = False
        Me.qtxtLevel1.AssociateLabelPadding = 0
        Me.qtxtLevel1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qtxtLevel1.AssociateLabelText = Nothing
        Me.qtxtLevel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLevel1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLevel1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLevel1.ChangeBackColorOnFocus = True
        Me.qtxtLevel1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtLevel1.Editable = True
        Me.qtxtLevel1.EnforceLowerCase = False
        Me.qtxtLevel1.EnforceNormalCase = False
        Me.qtxtLevel1.EnforceUpperCase = False
        Me.qtxtLevel1.HasAssociateLabel = False
        Me.qtxtLevel1.Location = New System.Drawing.Point(215, 325)
        Me.qtxtLevel1.MaxLength = 4
        Me.qtxtLevel1.MoneyPrecision = 2
        Me.qtxtLevel1.Name = "qtxtLevel1"
        Me.qtxtLevel1.Size = New System.Drawing.Size(47, 20)
        Me.qtxtLevel1.TabIndex = 45
        '
        'TeltanorLabel42
        '
        Me.TeltanorLabel42.AutoSize = True
        Me.TeltanorLabel42.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel42.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel42.BorderWidth = 1.3!
        Me.TeltanorLabel42.Location = New System.Drawing.Point(206, 387)
        Me.TeltanorLabel42.Name = "TeltanorLabel42"
        Me.TeltanorLabel42.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel42.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel42.TabIndex = 67
        Me.TeltanorLabel42.Text = "/"
        Me.TeltanorLabel42.WillDrawBorder = True
        '
        'qbttnPlanRange
        '
        Me.qbttnPlanRange.Location = New System.Drawing.Point(63, 380)
        Me.qbttnPlanRange.Name = "qbttnPlanRange"
        Me.qbttnPlanRange.Size = New System.Drawing.Size(26, 26)
        Me.qbttnPlanRange.TabIndex = 56
        Me.qbttnPlanRange.TabStop = False
        Me.qbttnPlanRange.UseVisualStyleBackColor = True
        '
        'TeltanorLabel41
        '
        Me.TeltanorLabel41.AutoSize = True
        Me.TeltanorLabel41.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel41.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel41.BorderWidth = 1.3!
        Me.TeltanorLabel41.Location = New System.Drawing.Point(631, 328)
        Me.TeltanorLabel41.Name = "TeltanorLabel41"
        Me.TeltanorLabel41.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel41.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel41.TabIndex = 62
        Me.TeltanorLabel41.Text = "/"
        Me.TeltanorLabel41.WillDrawBorder = True
        '
        'TeltanorLabel40
        '
        Me.TeltanorLabel40.AutoSize = True
        Me.TeltanorLabel40.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel40.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel40.BorderWidth = 1.3!
        Me.TeltanorLabel40.Location = New System.Drawing.Point(525, 328)
        Me.TeltanorLabel40.Name = "TeltanorLabel40"
        Me.TeltanorLabel40.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel40.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel40.TabIndex = 59
        Me.TeltanorLabel40.Text = "/"
        Me.TeltanorLabel40.WillDrawBorder = True
        '
        'TeltanorLabel39
        '
        Me.TeltanorLabel39.AutoSize = True
        Me.TeltanorLabel39.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel39.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel39.BorderWidth = 1.3!
        Me.TeltanorLabel39.Location = New System.Drawing.Point(418, 328)
        Me.TeltanorLabel39.Name = "TeltanorLabel39"
        Me.TeltanorLabel39.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel39.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel39.TabIndex = 56
        Me.TeltanorLabel39.Text = "/"
        Me.TeltanorLabel39.WillDrawBorder = True
        '
        'TeltanorLabel38
        '
        Me.TeltanorLabel38.AutoSize = True
        Me.TeltanorLabel38.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel38.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel38.BorderWidth = 1.3!
        Me.TeltanorLabel38.Location = New System.Drawing.Point(312, 328)
        Me.TeltanorLabel38.Name = "TeltanorLabel38"
        Me.TeltanorLabel38.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel38.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel38.TabIndex = 53
        Me.TeltanorLabel38.Text = "/"
        Me.TeltanorLabel38.WillDrawBorder = True
        '
        'TeltanorLabel17
        '
        Me.TeltanorLabel17.AutoSize = True
        Me.TeltanorLabel17.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel17.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel17.BorderWidth = 1.3!
        Me.TeltanorLabel17.Location = New System.Drawing.Point(213, 359)
        Me.TeltanorLabel17.Name = "TeltanorLabel17"
        Me.TeltanorLabel17.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel17.Size = New System.Drawing.Size(118, 13)
        Me.TeltanorLabel17.TabIndex = 245
        Me.TeltanorLabel17.Text = "Select Plan Level Code"
        Me.TeltanorLabel17.WillDrawBorder = True
        '
        'TeltanorLabel18
        '
        Me.TeltanorLabel18.AutoSize = True
        Me.TeltanorLabel18.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel18.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel18.BorderWidth = 1.3!
        Me.TeltanorLabel18.Location = New System.Drawing.Point(66, 359)
        Me.TeltanorLabel18.Name = "TeltanorLabel18"
        Me.TeltanorLabel18.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel18.Size = New System.Drawing.Size(89, 13)
        Me.TeltanorLabel18.TabIndex = 243
        Me.TeltanorLabel18.Text = "Select Plan Code"
        Me.TeltanorLabel18.WillDrawBorder = True
        '
        'TeltanorLabel19
        '
        Me.TeltanorLabel19.AutoSize = True
        Me.TeltanorLabel19.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel19.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel19.BorderWidth = 1.3!
        Me.TeltanorLabel19.Location = New System.Drawing.Point(95, 387)
        Me.TeltanorLabel19.Name = "TeltanorLabel19"
        Me.TeltanorLabel19.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel19.Size = New System.Drawing.Size(63, 13)
        Me.TeltanorLabel19.TabIndex = 242
        Me.TeltanorLabel19.Text = "Plan Range"
        Me.TeltanorLabel19.WillDrawBorder = True
        '
        'TeltanorLabel20
        '
        Me.TeltanorLabel20.AutoSize = True
        Me.TeltanorLabel20.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel20.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel20.BorderWidth = 1.3!
        Me.TeltanorLabel20.Location = New System.Drawing.Point(206, 328)
        Me.TeltanorLabel20.Name = "TeltanorLabel20"
        Me.TeltanorLabel20.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel20.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel20.TabIndex = 50
        Me.TeltanorLabel20.Text = "/"
        Me.TeltanorLabel20.WillDrawBorder = True
        '
        'qbttnLevelCode
        '
        Me.qbttnLevelCode.Location = New System.Drawing.Point(337, 352)
        Me.qbttnLevelCode.Name = "qbttnLevelCode"
        Me.qbttnLevelCode.Size = New System.Drawing.Size(26, 26)
        Me.qbttnLevelCode.TabIndex = 55
        Me.qbttnLevelCode.UseVisualStyleBackColor = True
        '
        'qbttnPlanCode
        '
        Me.qbttnPlanCode.Location = New System.Drawing.Point(162, 352)
        Me.qbttnPlanCode.Name = "qbttnPlanCode"
        Me.qbttnPlanCode.Size = New System.Drawing.Size(26, 26)
        Me.qbttnPlanCode.TabIndex = 54
        Me.qbttnPlanCode.UseVisualStyleBackColor = True
        '
        'qtxtVendor5
        '
        Me.qtxtVendor5.AllowNegativeNumbers = False
        Me.qtxtVendor5.AssociateLabel = Nothing
        Me.qtxtVendor5.AssociateLabelAutoSize = False
        Me.qtxtVendor5.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendor5.AssociateLabelPadding = 0
        Me.qtxtVendor5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qtxtVendor5.AssociateLabelText = Nothing
        Me.qtxtVendor5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendor5.ChangeBackColorOnFocus = True
        Me.qtxtVendor5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtVendor5.Editable = True
        Me.qtxtVendor5.EnforceLowerCase = False
        Me.qtxtVendor5.EnforceNormalCase = False
        Me.qtxtVendor5.EnforceUpperCase = False
        Me.qtxtVendor5.HasAssociateLabel = False
        Me.qtxtVendor5.Location = New System.Drawing.Point(491, 407)
        Me.qtxtVendor5.MaxLength = 6
        Me.qtxtVendor5.MoneyPrecision = 2
        Me.qtxtVendor5.Name = "qtxtVendor5"
        Me.qtxtVendor5.Size = New System.Drawing.Size(62, 20)
        Me.qtxtVendor5.TabIndex = 63
        '
        'qtxtVendor4
        '
        Me.qtxtVendor4.AllowNegativeNumbers = False
        Me.qtxtVendor4.AssociateLabel = Nothing
        Me.qtxtVendor4.AssociateLabelAutoSize = False
        Me.qtxtVendor4.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendor4.AssociateLabelPadding = 0
        Me.qtxtVendor4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qtxtVendor4.AssociateLabelText = Nothing
        Me.qtxtVendor4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendor4.ChangeBackColorOnFocus = True
        Me.qtxtVendor4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtVendor4.Editable = True
        Me.qtxtVendor4.EnforceLowerCase = False
        Me.qtxtVendor4.EnforceNormalCase = False
        Me.qtxtVendor4.EnforceUpperCase = False
        Me.qtxtVendor4.HasAssociateLabel = False
        Me.qtxtVendor4.Location = New System.Drawing.Point(408, 407)
        Me.qtxtVendor4.MaxLength = 6
        Me.qtxtVendor4.MoneyPrecision = 2
        Me.qtxtVendor4.Name = "qtxtVendor4"
        Me.qtxtVendor4.Size = New System.Drawing.Size(62, 20)
        Me.qtxtVendor4.TabIndex = 62
        '
        'qtxtVendor3
        '
        Me.qtxtVendor3.AllowNegativeNumbers = False
        Me.qtxtVendor3.AssociateLabel = Nothing
        Me.qtxtVendor3.AssociateLabelAutoSize = False
        Me.qtxtVendor3.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendor3.AssociateLabelPadding = 0
        Me.qtxtVendor3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qtxtVendor3.AssociateLabelText = Nothing
        Me.qtxtVendor3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendor3.ChangeBackColorOnFocus = True
        Me.qtxtVendor3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtVendor3.Editable = True
        Me.qtxtVendor3.EnforceLowerCase = False
        Me.qtxtVendor3.EnforceNormalCase = False
        Me.qtxtVendor3.EnforceUpperCase = False
        Me.qtxtVendor3.HasAssociateLabel = False
        Me.qtxtVendor3.Location = New System.Drawing.Point(325, 407)
        Me.qtxtVendor3.MaxLength = 6
        Me.qtxtVendor3.MoneyPrecision = 2
        Me.qtxtVendor3.Name = "qtxtVendor3"
        Me.qtxtVendor3.Size = New System.Drawing.Size(62, 20)
        Me.qtxtVendor3.TabIndex = 61
        '
        'qtxtVendor2
        '
        Me.qtxtVendor2.AllowNegativeNumbers = False
        Me.qtxtVendor2.AssociateLabel = Nothing
        Me.qtxtVendor2.AssociateLabelAutoSize = False
        Me.qtxtVendor2.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendor2.AssociateLabelPadding = 0
        Me.qtxtVendor2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qtxtVendor2.AssociateLabelText = Nothing
        Me.qtxtVendor2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendor2.ChangeBackColorOnFocus = True
        Me.qtxtVendor2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtVendor2.Editable = True
        Me.qtxtVendor2.EnforceLowerCase = False
        Me.qtxtVendor2.EnforceNormalCase = False
        Me.qtxtVendor2.EnforceUpperCase = False
        Me.qtxtVendor2.HasAssociateLabel = False
        Me.qtxtVendor2.Location = New System.Drawing.Point(242, 407)
        Me.qtxtVendor2.MaxLength = 6
        Me.qtxtVendor2.MoneyPrecision = 2
        Me.qtxtVendor2.Name = "qtxtVendor2"
        Me.qtxtVendor2.Size = New System.Drawing.Size(62, 20)
        Me.qtxtVendor2.TabIndex = 60
        '
        'qtxtVendor1
        '
        Me.qtxtVendor1.AllowNegativeNumbers = False
        Me.qtxtVendor1.AssociateLabel = Nothing
        Me.qtxtVendor1.AssociateLabelAutoSize = False
        Me.qtxtVendor1.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendor1.AssociateLabelPadding = 0
        Me.qtxtVendor1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qtxtVendor1.AssociateLabelText = Nothing
        Me.qtxtVendor1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendor1.ChangeBackColorOnFocus = True
        Me.qtxtVendor1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtVendor1.Editable = True
        Me.qtxtVendor1.EnforceLowerCase = False
        Me.qtxtVendor1.EnforceNormalCase = False
        Me.qtxtVendor1.EnforceUpperCase = False
        Me.qtxtVendor1.HasAssociateLabel = False
        Me.qtxtVendor1.Location = New System.Drawing.Point(163, 410)
        Me.qtxtVendor1.MaxLength = 6
        Me.qtxtVendor1.MoneyPrecision = 2
        Me.qtxtVendor1.Name = "qtxtVendor1"
        Me.qtxtVendor1.Size = New System.Drawing.Size(62, 20)
        Me.qtxtVendor1.TabIndex = 59
        '
        'TeltanorLabel6
        '
        Me.TeltanorLabel6.AutoSize = True
        Me.TeltanorLabel6.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel6.BorderWidth = 1.3!
        Me.TeltanorLabel6.Location = New System.Drawing.Point(69, 413)
        Me.TeltanorLabel6.Name = "TeltanorLabel6"
        Me.TeltanorLabel6.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.Size = New System.Drawing.Size(86, 13)
        Me.TeltanorLabel6.TabIndex = 240
        Me.TeltanorLabel6.Text = "Vendor Numbers"
        Me.TeltanorLabel6.WillDrawBorder = True
        '
        'qcbProcessOption
        '
        Me.qcbProcessOption.AssociateLabel = Nothing
        Me.qcbProcessOption.AssociateLabelAutoSize = False
        Me.qcbProcessOption.AssociateLabelHighlightOnFocus = False
        Me.qcbProcessOption.AssociateLabelPadding = 0
        Me.qcbProcessOption.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qcbProcessOption.AssociateLabelText = Nothing
        Me.qcbProcessOption.BackColor = System.Drawing.Color.White
        Me.qcbProcessOption.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcbProcessOption.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcbProcessOption.Editable = True
        Me.qcbProcessOption.FormattingEnabled = True
        Me.qcbProcessOption.GrowOnGotFocus = False
        Me.qcbProcessOption.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcbProcessOption.HasAssociateLabel = False
        Me.qcbProcessOption.IsMasterFile = False
        Me.qcbProcessOption.Location = New System.Drawing.Point(465, 181)
        Me.qcbProcessOption.Name = "qcbProcessOption"
        Me.qcbProcessOption.Size = New System.Drawing.Size(174, 21)
        Me.qcbProcessOption.TabIndex = 13
        '
        'TeltanorLabel14
        '
        Me.TeltanorLabel14.AutoSize = True
        Me.TeltanorLabel14.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel14.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel14.BorderWidth = 1.3!
        Me.TeltanorLabel14.Location = New System.Drawing.Point(93, 185)
        Me.TeltanorLabel14.Name = "TeltanorLabel14"
        Me.TeltanorLabel14.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel14.Size = New System.Drawing.Size(62, 13)
        Me.TeltanorLabel14.TabIndex = 216
        Me.TeltanorLabel14.Text = "Department"
        Me.TeltanorLabel14.WillDrawBorder = True
        '
        'TeltanorLabel15
        '
        Me.TeltanorLabel15.AutoSize = True
        Me.TeltanorLabel15.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel15.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel15.BorderWidth = 1.3!
        Me.TeltanorLabel15.Location = New System.Drawing.Point(367, 184)
        Me.TeltanorLabel15.Name = "TeltanorLabel15"
        Me.TeltanorLabel15.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel15.Size = New System.Drawing.Size(93, 13)
        Me.TeltanorLabel15.TabIndex = 217
        Me.TeltanorLabel15.Text = "Processing Option"
        Me.TeltanorLabel15.WillDrawBorder = True
        '
        'qcbDept
        '
        Me.qcbDept.AssociateLabel = Nothing
        Me.qcbDept.AssociateLabelAutoSize = False
        Me.qcbDept.AssociateLabelHighlightOnFocus = False
        Me.qcbDept.AssociateLabelPadding = 0
        Me.qcbDept.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qcbDept.AssociateLabelText = Nothing
        Me.qcbDept.BackColor = System.Drawing.Color.White
        Me.qcbDept.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcbDept.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcbDept.Editable = True
        Me.qcbDept.FormattingEnabled = True
        Me.qcbDept.GrowOnGotFocus = False
        Me.qcbDept.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcbDept.HasAssociateLabel = False
        Me.qcbDept.IsMasterFile = False
        Me.qcbDept.Location = New System.Drawing.Point(164, 181)
        Me.qcbDept.Name = "qcbDept"
        Me.qcbDept.Size = New System.Drawing.Size(197, 21)
        Me.qcbDept.TabIndex = 12
        '
        'TeltanorLabel13
        '
        Me.TeltanorLabel13.AutoSize = True
        Me.TeltanorLabel13.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel13.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel13.BorderWidth = 1.3!
        Me.TeltanorLabel13.Location = New System.Drawing.Point(268, 133)
        Me.TeltanorLabel13.Name = "TeltanorLabel13"
        Me.TeltanorLabel13.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel13.Size = New System.Drawing.Size(59, 13)
        Me.TeltanorLabel13.TabIndex = 12
        Me.TeltanorLabel13.Text = "End Month"
        Me.TeltanorLabel13.WillDrawBorder = True
        '
        'qtbMonthYear3
        '
        Me.qtbMonthYear3.AllowNegativeNumbers = False
        Me.qtbMonthYear3.AssociateLabel = Nothing
        Me.qtbMonthYear3.AssociateLabelAutoSize = False
        Me.qtbMonthYear3.AssociateLabelHighlightOnFocus = False
        Me.qtbMonthYear3.AssociateLabelPadding = 0
        Me.qtbMonthYear3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qtbMonthYear3.AssociateLabelText = Nothing
        Me.qtbMonthYear3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbMonthYear3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbMonthYear3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbMonthYear3.ChangeBackColorOnFocus = True
        Me.qtbMonthYear3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtbMonthYear3.Editable = True
        Me.qtbMonthYear3.EnforceLowerCase = False
        Me.qtbMonthYear3.EnforceNormalCase = False
        Me.qtbMonthYear3.EnforceUpperCase = False
        Me.qtbMonthYear3.HasAssociateLabel = False
        Me.qtbMonthYear3.Location = New System.Drawing.Point(335, 130)
        Me.qtbMonthYear3.MaxLength = 2
        Me.qtbMonthYear3.MoneyPrecision = 2
        Me.qtbMonthYear3.Name = "qtbMonthYear3"
        Me.qtbMonthYear3.Size = New System.Drawing.Size(30, 20)
        Me.qtbMonthYear3.TabIndex = 10
        '
        'qtbMonthYear2
        '
        Me.qtbMonthYear2.AllowNegativeNumbers = False
        Me.qtbMonthYear2.AssociateLabel = Nothing
        Me.qtbMonthYear2.AssociateLabelAutoSize = False
        Me.qtbMonthYear2.AssociateLabelHighlightOnFocus = False
        Me.qtbMonthYear2.AssociateLabelPadding = 0
        Me.qtbMonthYear2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qtbMonthYear2.AssociateLabelText = Nothing
        Me.qtbMonthYear2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbMonthYear2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbMonthYear2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbMonthYear2.ChangeBackColorOnFocus = True
        Me.qtbMonthYear2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtbMonthYear2.Editable = True
        Me.qtbMonthYear2.EnforceLowerCase = False
        Me.qtbMonthYear2.EnforceNormalCase = False
        Me.qtbMonthYear2.EnforceUpperCase = False
        Me.qtbMonthYear2.HasAssociateLabel = False
        Me.qtbMonthYear2.Location = New System.Drawing.Point(214, 129)
        Me.qtbMonthYear2.MaxLength = 2
        Me.qtbMonthYear2.MoneyPrecision = 2
        Me.qtbMonthYear2.Name = "qtbMonthYear2"
        Me.qtbMonthYear2.Size = New System.Drawing.Size(30, 20)
        Me.qtbMonthYear2.TabIndex = 9
        '
        'TeltanorLabel12
        '
        Me.TeltanorLabel12.AutoSize = True
        Me.TeltanorLabel12.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel12.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel12.BorderWidth = 1.3!
        Me.TeltanorLabel12.Location = New System.Drawing.Point(195, 132)
        Me.TeltanorLabel12.Name = "TeltanorLabel12"
        Me.TeltanorLabel12.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel12.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel12.TabIndex = 10
        Me.TeltanorLabel12.Text = "/"
        Me.TeltanorLabel12.WillDrawBorder = True
        '
        'qcbInvCycle5
        '
        Me.qcbInvCycle5.AssociateLabel = Nothing
        Me.qcbInvCycle5.AssociateLabelAutoSize = False
        Me.qcbInvCycle5.AssociateLabelHighlightOnFocus = False
        Me.qcbInvCycle5.AssociateLabelPadding = 0
        Me.qcbInvCycle5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qcbInvCycle5.AssociateLabelText = Nothing
        Me.qcbInvCycle5.BackColor = System.Drawing.Color.White
        Me.qcbInvCycle5.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcbInvCycle5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcbInvCycle5.Editable = True
        Me.qcbInvCycle5.FormattingEnabled = True
        Me.qcbInvCycle5.GrowOnGotFocus = False
        Me.qcbInvCycle5.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcbInvCycle5.HasAssociateLabel = False
        Me.qcbInvCycle5.IsMasterFile = False
        Me.qcbInvCycle5.Location = New System.Drawing.Point(634, 102)
        Me.qcbInvCycle5.Name = "qcbInvCycle5"
        Me.qcbInvCycle5.Size = New System.Drawing.Size(112, 21)
        Me.qcbInvCycle5.TabIndex = 7
        '
        'qtbMonthYear1
        '
        Me.qtbMonthYear1.AllowNegativeNumbers = False
        Me.qtbMonthYear1.AssociateLabel = Nothing
        Me.qtbMonthYear1.AssociateLabelAutoSize = False
        Me.qtbMonthYear1.AssociateLabelHighlightOnFocus = False
        Me.qtbMonthYear1.AssociateLabelPadding = 0
        Me.qtbMonthYear1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qtbMonthYear1.AssociateLabelText = Nothing
        Me.qtbMonthYear1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbMonthYear1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbMonthYear1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbMonthYear1.ChangeBackColorOnFocus = True
        Me.qtbMonthYear1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtbMonthYear1.Editable = True
        Me.qtbMonthYear1.EnforceLowerCase = False
        Me.qtbMonthYear1.EnforceNormalCase = False
        Me.qtbMonthYear1.EnforceUpperCase = False
        Me.qtbMonthYear1.HasAssociateLabel = False
        Me.qtbMonthYear1.Location = New System.Drawing.Point(163, 129)
        Me.qtbMonthYear1.MaxLength = 2
        Me.qtbMonthYear1.MoneyPrecision = 2
        Me.qtbMonthYear1.Name = "qtbMonthYear1"
        Me.qtbMonthYear1.Size = New System.Drawing.Size(30, 20)
        Me.qtbMonthYear1.TabIndex = 8
        '
        'qcbInvCycle4
        '
        Me.qcbInvCycle4.AssociateLabel = Nothing
        Me.qcbInvCycle4.AssociateLabelAutoSize = False
        Me.qcbInvCycle4.AssociateLabelHighlightOnFocus = False
        Me.qcbInvCycle4.AssociateLabelPadding = 0
        Me.qcbInvCycle4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qcbInvCycle4.AssociateLabelText = Nothing
        Me.qcbInvCycle4.BackColor = System.Drawing.Color.White
        Me.qcbInvCycle4.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcbInvCycle4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcbInvCycle4.Editable = True
        Me.qcbInvCycle4.FormattingEnabled = True
        Me.qcbInvCycle4.GrowOnGotFocus = False
        Me.qcbInvCycle4.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcbInvCycle4.HasAssociateLabel = False
        Me.qcbInvCycle4.IsMasterFile = False
        Me.qcbInvCycle4.Location = New System.Drawing.Point(517, 102)
        Me.qcbInvCycle4.Name = "qcbInvCycle4"
        Me.qcbInvCycle4.Size = New System.Drawing.Size(112, 21)
        Me.qcbInvCycle4.TabIndex = 6
        '
        'qdateBirthStart
        '
        Me.qdateBirthStart.AssociateLabel = Nothing
        Me.qdateBirthStart.AssociateLabelAutoSize = False
        Me.qdateBirthStart.AssociateLabelHighlightOnFocus = False
        Me.qdateBirthStart.AssociateLabelPadding = 0
        Me.qdateBirthStart.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qdateBirthStart.AssociateLabelText = Nothing
        Me.qdateBirthStart.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateBirthStart.CustomFormat = "MM/dd/yyyy"
        Me.qdateBirthStart.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.None
        Me.qdateBirthStart.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.DateField
        Me.qdateBirthStart.Editable = True
        Me.qdateBirthStart.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateBirthStart.HasAssociateLabel = False
        Me.qdateBirthStart.Location = New System.Drawing.Point(164, 155)
        Me.qdateBirthStart.Name = "qdateBirthStart"
        Me.qdateBirthStart.Size = New System.Drawing.Size(98, 20)
        Me.qdateBirthStart.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.None
        Me.qdateBirthStart.TabIndex = 11
        Me.qdateBirthStart.TabStop = False
        Me.qdateBirthStart.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'TeltanorLabel9
        '
        Me.TeltanorLabel9.AutoSize = True
        Me.TeltanorLabel9.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel9.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel9.BorderWidth = 1.3!
        Me.TeltanorLabel9.Location = New System.Drawing.Point(66, 133)
        Me.TeltanorLabel9.Name = "TeltanorLabel9"
        Me.TeltanorLabel9.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel9.Size = New System.Drawing.Size(89, 13)
        Me.TeltanorLabel9.TabIndex = 207
        Me.TeltanorLabel9.Text = "Start Month/Year"
        Me.TeltanorLabel9.WillDrawBorder = True
        '
        'TeltanorLabel10
        '
        Me.TeltanorLabel10.AutoSize = True
        Me.TeltanorLabel10.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel10.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel10.BorderWidth = 1.3!
        Me.TeltanorLabel10.Location = New System.Drawing.Point(85, 159)
        Me.TeltanorLabel10.Name = "TeltanorLabel10"
        Me.TeltanorLabel10.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel10.Size = New System.Drawing.Size(68, 13)
        Me.TeltanorLabel10.TabIndex = 205
        Me.TeltanorLabel10.Text = "Invoice Date"
        Me.TeltanorLabel10.WillDrawBorder = True
        '
        'TeltanorLabel8
        '
        Me.TeltanorLabel8.AutoSize = True
        Me.TeltanorLabel8.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel8.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel8.BorderWidth = 1.3!
        Me.TeltanorLabel8.Location = New System.Drawing.Point(85, 106)
        Me.TeltanorLabel8.Name = "TeltanorLabel8"
        Me.TeltanorLabel8.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel8.Size = New System.Drawing.Size(71, 13)
        Me.TeltanorLabel8.TabIndex = 203
        Me.TeltanorLabel8.Text = "Invoice Cycle"
        Me.TeltanorLabel8.WillDrawBorder = True
        '
        'qcbInvCycle1
        '
        Me.qcbInvCycle1.AssociateLabel = Nothing
        Me.qcbInvCycle1.AssociateLabelAutoSize = False
        Me.qcbInvCycle1.AssociateLabelHighlightOnFocus = False
        Me.qcbInvCycle1.AssociateLabelPadding = 0
        Me.qcbInvCycle1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qcbInvCycle1.AssociateLabelText = Nothing
        Me.qcbInvCycle1.BackColor = System.Drawing.Color.White
        Me.qcbInvCycle1.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcbInvCycle1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcbInvCycle1.Editable = True
        Me.qcbInvCycle1.FormattingEnabled = True
        Me.qcbInvCycle1.GrowOnGotFocus = False
        Me.qcbInvCycle1.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcbInvCycle1.HasAssociateLabel = False
        Me.qcbInvCycle1.IsMasterFile = False
        Me.qcbInvCycle1.Location = New System.Drawing.Point(163, 102)
        Me.qcbInvCycle1.Name = "qcbInvCycle1"
        Me.qcbInvCycle1.Size = New System.Drawing.Size(112, 21)
        Me.qcbInvCycle1.TabIndex = 3
        '
        'qcbMode
        '
        Me.qcbMode.AssociateLabel = Nothing
        Me.qcbMode.AssociateLabelAutoSize = False
        Me.qcbMode.AssociateLabelHighlightOnFocus = False
        Me.qcbMode.AssociateLabelPadding = 0
        Me.qcbMode.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qcbMode.AssociateLabelText = Nothing
        Me.qcbMode.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcbMode.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcbMode.BackColor = System.Drawing.Color.White
        Me.qcbMode.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcbMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcbMode.Editable = True
        Me.qcbMode.FormattingEnabled = True
        Me.qcbMode.GrowOnGotFocus = False
        Me.qcbMode.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcbMode.HasAssociateLabel = False
        Me.qcbMode.IsMasterFile = False
        Me.qcbMode.Items.AddRange(New Object() {"L - Leave group", "A - Alpha"})
        Me.qcbMode.Location = New System.Drawing.Point(163, 75)
        Me.qcbMode.Name = "qcbMode"
        Me.qcbMode.Size = New System.Drawing.Size(130, 21)
        Me.qcbMode.TabIndex = 2
        '
        'qcbInvCycle3
        '
        Me.qcbInvCycle3.AssociateLabel = Nothing
        Me.qcbInvCycle3.AssociateLabelAutoSize = False
        Me.qcbInvCycle3.AssociateLabelHighlightOnFocus = False
        Me.qcbInvCycle3.AssociateLabelPadding = 0
        Me.qcbInvCycle3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qcbInvCycle3.AssociateLabelText = Nothing
        Me.qcbInvCycle3.BackColor = System.Drawing.Color.White
        Me.qcbInvCycle3.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcbInvCycle3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcbInvCycle3.Editable = True
        Me.qcbInvCycle3.FormattingEnabled = True
        Me.qcbInvCycle3.GrowOnGotFocus = False
        Me.qcbInvCycle3.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcbInvCycle3.HasAssociateLabel = False
        Me.qcbInvCycle3.IsMasterFile = False
        Me.qcbInvCycle3.Location = New System.Drawing.Point(399, 102)
        Me.qcbInvCycle3.Name = "qcbInvCycle3"
        Me.qcbInvCycle3.Size = New System.Drawing.Size(112, 21)
        Me.qcbInvCycle3.TabIndex = 5
        '
        'qcbInvCycle2
        '
        Me.qcbInvCycle2.AssociateLabel = Nothing
        Me.qcbInvCycle2.AssociateLabelAutoSize = False
        Me.qcbInvCycle2.AssociateLabelHighlightOnFocus = False
        Me.qcbInvCycle2.AssociateLabelPadding = 0
        Me.qcbInvCycle2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qcbInvCycle2.AssociateLabelText = Nothing
        Me.qcbInvCycle2.BackColor = System.Drawing.Color.White
        Me.qcbInvCycle2.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcbInvCycle2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcbInvCycle2.Editable = True
        Me.qcbInvCycle2.FormattingEnabled = True
        Me.qcbInvCycle2.GrowOnGotFocus = False
        Me.qcbInvCycle2.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcbInvCycle2.HasAssociateLabel = False
        Me.qcbInvCycle2.IsMasterFile = False
        Me.qcbInvCycle2.Location = New System.Drawing.Point(281, 102)
        Me.qcbInvCycle2.Name = "qcbInvCycle2"
        Me.qcbInvCycle2.Size = New System.Drawing.Size(112, 21)
        Me.qcbInvCycle2.TabIndex = 4
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.AutoSize = True
        Me.TeltanorLabel3.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel3.BorderWidth = 1.3!
        Me.TeltanorLabel3.Location = New System.Drawing.Point(119, 78)
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.Size = New System.Drawing.Size(34, 13)
        Me.TeltanorLabel3.TabIndex = 100
        Me.TeltanorLabel3.Text = "Mode"
        Me.TeltanorLabel3.WillDrawBorder = True
        '
        'qtxtBenefitStatus5
        '
        Me.qtxtBenefitStatus5.AllowNegativeNumbers = False
        Me.qtxtBenefitStatus5.AssociateLabel = Nothing
        Me.qtxtBenefitStatus5.AssociateLabelAutoSize = False
        Me.qtxtBenefitStatus5.AssociateLabelHighlightOnFocus = False
        Me.qtxtBenefitStatus5.AssociateLabelPadding = 0
        Me.qtxtBenefitStatus5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qtxtBenefitStatus5.AssociateLabelText = Nothing
        Me.qtxtBenefitStatus5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBenefitStatus5.ChangeBackColorOnFocus = True
        Me.qtxtBenefitStatus5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtBenefitStatus5.Editable = True
        Me.qtxtBenefitStatus5.EnforceLowerCase = False
        Me.qtxtBenefitStatus5.EnforceNormalCase = False
        Me.qtxtBenefitStatus5.EnforceUpperCase = False
        Me.qtxtBenefitStatus5.HasAssociateLabel = False
        Me.qtxtBenefitStatus5.Location = New System.Drawing.Point(306, 241)
        Me.qtxtBenefitStatus5.MaxLength = 2
        Me.qtxtBenefitStatus5.MoneyPrecision = 2
        Me.qtxtBenefitStatus5.Name = "qtxtBenefitStatus5"
        Me.qtxtBenefitStatus5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBenefitStatus5.TabIndex = 31
        '
        'qtxtBenefitStatus4
        '
        Me.qtxtBenefitStatus4.AllowNegativeNumbers = False
        Me.qtxtBenefitStatus4.AssociateLabel = Nothing
        Me.qtxtBenefitStatus4.AssociateLabelAutoSize = False
        Me.qtxtBenefitStatus4.AssociateLabelHighlightOnFocus = False
        Me.qtxtBenefitStatus4.AssociateLabelPadding = 0
        Me.qtxtBenefitStatus4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qtxtBenefitStatus4.AssociateLabelText = Nothing
        Me.qtxtBenefitStatus4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBenefitStatus4.ChangeBackColorOnFocus = True
        Me.qtxtBenefitStatus4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtBenefitStatus4.Editable = True
        Me.qtxtBenefitStatus4.EnforceLowerCase = False
        Me.qtxtBenefitStatus4.EnforceNormalCase = False
        Me.qtxtBenefitStatus4.EnforceUpperCase = False
        Me.qtxtBenefitStatus4.HasAssociateLabel = False
        Me.qtxtBenefitStatus4.Location = New System.Drawing.Point(270, 241)
        Me.qtxtBenefitStatus4.MaxLength = 2
        Me.qtxtBenefitStatus4.MoneyPrecision = 2
        Me.qtxtBenefitStatus4.Name = "qtxtBenefitStatus4"
        Me.qtxtBenefitStatus4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBenefitStatus4.TabIndex = 30
        '
        'qtxtBenefitStatus3
        '
        Me.qtxtBenefitStatus3.AcceptsReturn = True
        Me.qtxtBenefitStatus3.AllowNegativeNumbers = False
        Me.qtxtBenefitStatus3.AssociateLabel = Nothing
        Me.qtxtBenefitStatus3.AssociateLabelAutoSize = False
        Me.qtxtBenefitStatus3.AssociateLabelHighlightOnFocus = False
        Me.qtxtBenefitStatus3.AssociateLabelPadding = 0
        Me.qtxtBenefitStatus3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qtxtBenefitStatus3.AssociateLabelText = Nothing
        Me.qtxtBenefitStatus3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBenefitStatus3.ChangeBackColorOnFocus = True
        Me.qtxtBenefitStatus3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtBenefitStatus3.Editable = True
        Me.qtxtBenefitStatus3.EnforceLowerCase = False
        Me.qtxtBenefitStatus3.EnforceNormalCase = False
        Me.qtxtBenefitStatus3.EnforceUpperCase = False
        Me.qtxtBenefitStatus3.HasAssociateLabel = False
        Me.qtxtBenefitStatus3.Location = New System.Drawing.Point(234, 241)
        Me.qtxtBenefitStatus3.MaxLength = 2
        Me.qtxtBenefitStatus3.MoneyPrecision = 2
        Me.qtxtBenefitStatus3.Name = "qtxtBenefitStatus3"
        Me.qtxtBenefitStatus3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBenefitStatus3.TabIndex = 29
        '
        'qtxtBenefitStatus2
        '
        Me.qtxtBenefitStatus2.AllowNegativeNumbers = False
        Me.qtxtBenefitStatus2.AssociateLabel = Nothing
        Me.qtxtBenefitStatus2.AssociateLabelAutoSize = False
        Me.qtxtBenefitStatus2.AssociateLabelHighlightOnFocus = False
        Me.qtxtBenefitStatus2.AssociateLabelPadding = 0
        Me.qtxtBenefitStatus2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qtxtBenefitStatus2.AssociateLabelText = Nothing
        Me.qtxtBenefitStatus2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBenefitStatus2.ChangeBackColorOnFocus = True
        Me.qtxtBenefitStatus2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtBenefitStatus2.Editable = True
        Me.qtxtBenefitStatus2.EnforceLowerCase = False
        Me.qtxtBenefitStatus2.EnforceNormalCase = False
        Me.qtxtBenefitStatus2.EnforceUpperCase = False
        Me.qtxtBenefitStatus2.HasAssociateLabel = False
        Me.qtxtBenefitStatus2.Location = New System.Drawing.Point(198, 241)
        Me.qtxtBenefitStatus2.MaxLength = 2
        Me.qtxtBenefitStatus2.MoneyPrecision = 2
        Me.qtxtBenefitStatus2.Name = "qtxtBenefitStatus2"
        Me.qtxtBenefitStatus2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBenefitStatus2.TabIndex = 28
        '
        'qtxtBenefitStatus1
        '
        Me.qtxtBenefitStatus1.AllowNegativeNumbers = False
        Me.qtxtBenefitStatus1.AssociateLabel = Nothing
        Me.qtxtBenefitStatus1.AssociateLabelAutoSize = False
        Me.qtxtBenefitStatus1.AssociateLabelHighlightOnFocus = False
        Me.qtxtBenefitStatus1.AssociateLabelPadding = 0
        Me.qtxtBenefitStatus1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qtxtBenefitStatus1.AssociateLabelText = Nothing
        Me.qtxtBenefitStatus1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBenefitStatus1.ChangeBackColorOnFocus = True
        Me.qtxtBenefitStatus1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtBenefitStatus1.Editable = True
        Me.qtxtBenefitStatus1.EnforceLowerCase = False
        Me.qtxtBenefitStatus1.EnforceNormalCase = False
        Me.qtxtBenefitStatus1.EnforceUpperCase = False
        Me.qtxtBenefitStatus1.HasAssociateLabel = False
        Me.qtxtBenefitStatus1.Location = New System.Drawing.Point(162, 241)
        Me.qtxtBenefitStatus1.MaxLength = 2
        Me.qtxtBenefitStatus1.MoneyPrecision = 2
        Me.qtxtBenefitStatus1.Name = "qtxtBenefitStatus1"
        Me.qtxtBenefitStatus1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBenefitStatus1.TabIndex = 27
        '
        'qtxtRC5
        '
        Me.qtxtRC5.AllowNegativeNumbers = False
        Me.qtxtRC5.AssociateLabel = Nothing
        Me.qtxtRC5.AssociateLabelAutoSize = False
        Me.qtxtRC5.AssociateLabelHighlightOnFocus = False
        Me.qtxtRC5.AssociateLabelPadding = 0
        Me.qtxtRC5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qtxtRC5.AssociateLabelText = Nothing
        Me.qtxtRC5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRC5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRC5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRC5.ChangeBackColorOnFocus = True
        Me.qtxtRC5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtRC5.Editable = True
        Me.qtxtRC5.EnforceLowerCase = False
        Me.qtxtRC5.EnforceNormalCase = False
        Me.qtxtRC5.EnforceUpperCase = False
        Me.qtxtRC5.HasAssociateLabel = False
        Me.qtxtRC5.Location = New System.Drawing.Point(609, 209)
        Me.qtxtRC5.MaxLength = 2
        Me.qtxtRC5.MoneyPrecision = 2
        Me.qtxtRC5.Name = "qtxtRC5"
        Me.qtxtRC5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtRC5.TabIndex = 25
        '
        'qtxtRC4
        '
        Me.qtxtRC4.AllowNegativeNumbers = False
        Me.qtxtRC4.AssociateLabel = Nothing
        Me.qtxtRC4.AssociateLabelAutoSize = False
        Me.qtxtRC4.AssociateLabelHighlightOnFocus = False
        Me.qtxtRC4.AssociateLabelPadding = 0
        Me.qtxtRC4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qtxtRC4.AssociateLabelText = Nothing
        Me.qtxtRC4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRC4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRC4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRC4.ChangeBackColorOnFocus = True
        Me.qtxtRC4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtRC4.Editable = True
        Me.qtxtRC4.EnforceLowerCase = False
        Me.qtxtRC4.EnforceNormalCase = False
        Me.qtxtRC4.EnforceUpperCase = False
        Me.qtxtRC4.HasAssociateLabel = False
        Me.qtxtRC4.Location = New System.Drawing.Point(573, 209)
        Me.qtxtRC4.MaxLength = 2
        Me.qtxtRC4.MoneyPrecision = 2
        Me.qtxtRC4.Name = "qtxtRC4"
        Me.qtxtRC4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtRC4.TabIndex = 24
        '
        'qtxtRC3
        '
        Me.qtxtRC3.AcceptsReturn = True
        Me.qtxtRC3.AllowNegativeNumbers = False
        Me.qtxtRC3.AssociateLabel = Nothing
        Me.qtxtRC3.AssociateLabelAutoSize = False
        Me.qtxtRC3.AssociateLabelHighlightOnFocus = False
        Me.qtxtRC3.AssociateLabelPadding = 0
        Me.qtxtRC3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qtxtRC3.AssociateLabelText = Nothing
        Me.qtxtRC3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRC3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRC3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRC3.ChangeBackColorOnFocus = True
        Me.qtxtRC3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtRC3.Editable = True
        Me.qtxtRC3.EnforceLowerCase = False
        Me.qtxtRC3.EnforceNormalCase = False
        Me.qtxtRC3.EnforceUpperCase = False
        Me.qtxtRC3.HasAssociateLabel = False
        Me.qtxtRC3.Location = New System.Drawing.Point(537, 209)
        Me.qtxtRC3.MaxLength = 2
        Me.qtxtRC3.MoneyPrecision = 2
        Me.qtxtRC3.Name = "qtxtRC3"
        Me.qtxtRC3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtRC3.TabIndex = 23
        '
        'qtxtRC2
        '
        Me.qtxtRC2.AllowNegativeNumbers = False
        Me.qtxtRC2.AssociateLabel = Nothing
        Me.qtxtRC2.AssociateLabelAutoSize = False
        Me.qtxtRC2.AssociateLabelHighlightOnFocus = False
        Me.qtxtRC2.AssociateLabelPadding = 0
        Me.qtxtRC2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qtxtRC2.AssociateLabelText = Nothing
        Me.qtxtRC2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRC2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRC2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRC2.ChangeBackColorOnFocus = True
        Me.qtxtRC2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtRC2.Editable = True
        Me.qtxtRC2.EnforceLowerCase = False
        Me.qtxtRC2.EnforceNormalCase = False
        Me.qtxtRC2.EnforceUpperCase = False
        Me.qtxtRC2.HasAssociateLabel = False
        Me.qtxtRC2.Location = New System.Drawing.Point(501, 209)
        Me.qtxtRC2.MaxLength = 2
        Me.qtxtRC2.MoneyPrecision = 2
        Me.qtxtRC2.Name = "qtxtRC2"
        Me.qtxtRC2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtRC2.TabIndex = 22
        '
        'qtxtRC1
        '
        Me.qtxtRC1.AllowNegativeNumbers = False
        Me.qtxtRC1.AssociateLabel = Nothing
        Me.qtxtRC1.AssociateLabelAutoSize = False
        Me.qtxtRC1.AssociateLabelHighlightOnFocus = False
        Me.qtxtRC1.AssociateLabelPadding = 0
        Me.qtxtRC1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qtxtRC1.AssociateLabelText = Nothing
        Me.qtxtRC1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRC1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRC1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRC1.ChangeBackColorOnFocus = True
        Me.qtxtRC1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtRC1.Editable = True
        Me.qtxtRC1.EnforceLowerCase = False
        Me.qtxtRC1.EnforceNormalCase = False
        Me.qtxtRC1.EnforceUpperCase = False
        Me.qtxtRC1.HasAssociateLabel = False
        Me.qtxtRC1.Location = New System.Drawing.Point(465, 209)
        Me.qtxtRC1.MaxLength = 2
        Me.qtxtRC1.MoneyPrecision = 2
        Me.qtxtRC1.Name = "qtxtRC1"
        Me.qtxtRC1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtRC1.TabIndex = 21
        '
        'qtxtBU5
        '
        Me.qtxtBU5.AllowNegativeNumbers = False
        Me.qtxtBU5.AssociateLabel = Nothing
        Me.qtxtBU5.AssociateLabelAutoSize = False
        Me.qtxtBU5.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU5.AssociateLabelPadding = 0
        Me.qtxtBU5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qtxtBU5.AssociateLabelText = Nothing
        Me.qtxtBU5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU5.ChangeBackColorOnFocus = True
        Me.qtxtBU5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtBU5.Editable = True
        Me.qtxtBU5.EnforceLowerCase = False
        Me.qtxtBU5.EnforceNormalCase = False
        Me.qtxtBU5.EnforceUpperCase = False
        Me.qtxtBU5.HasAssociateLabel = False
        Me.qtxtBU5.Location = New System.Drawing.Point(307, 208)
        Me.qtxtBU5.MaxLength = 2
        Me.qtxtBU5.MoneyPrecision = 2
        Me.qtxtBU5.Name = "qtxtBU5"
        Me.qtxtBU5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU5.TabIndex = 19
        '
        'qtxtBU4
        '
        Me.qtxtBU4.AllowNegativeNumbers = False
        Me.qtxtBU4.AssociateLabel = Nothing
        Me.qtxtBU4.AssociateLabelAutoSize = False
        Me.qtxtBU4.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU4.AssociateLabelPadding = 0
        Me.qtxtBU4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qtxtBU4.AssociateLabelText = Nothing
        Me.qtxtBU4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU4.ChangeBackColorOnFocus = True
        Me.qtxtBU4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtBU4.Editable = True
        Me.qtxtBU4.EnforceLowerCase = False
        Me.qtxtBU4.EnforceNormalCase = False
        Me.qtxtBU4.EnforceUpperCase = False
        Me.qtxtBU4.HasAssociateLabel = False
        Me.qtxtBU4.Location = New System.Drawing.Point(271, 208)
        Me.qtxtBU4.MaxLength = 2
        Me.qtxtBU4.MoneyPrecision = 2
        Me.qtxtBU4.Name = "qtxtBU4"
        Me.qtxtBU4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU4.TabIndex = 18
        '
        'qtxtBU3
        '
        Me.qtxtBU3.AcceptsReturn = True
        Me.qtxtBU3.AllowNegativeNumbers = False
        Me.qtxtBU3.AssociateLabel = Nothing
        Me.qtxtBU3.AssociateLabelAutoSize = False
        Me.qtxtBU3.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU3.AssociateLabelPadding = 0
        Me.qtxtBU3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qtxtBU3.AssociateLabelText = Nothing
        Me.qtxtBU3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU3.ChangeBackColorOnFocus = True
        Me.qtxtBU3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtBU3.Editable = True
        Me.qtxtBU3.EnforceLowerCase = False
        Me.qtxtBU3.EnforceNormalCase = False
        Me.qtxtBU3.EnforceUpperCase = False
        Me.qtxtBU3.HasAssociateLabel = False
        Me.qtxtBU3.Location = New System.Drawing.Point(235, 208)
        Me.qtxtBU3.MaxLength = 2
        Me.qtxtBU3.MoneyPrecision = 2
        Me.qtxtBU3.Name = "qtxtBU3"
        Me.qtxtBU3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU3.TabIndex = 17
        '
        'qtxtBU2
        '
        Me.qtxtBU2.AllowNegativeNumbers = False
        Me.qtxtBU2.AssociateLabel = Nothing
        Me.qtxtBU2.AssociateLabelAutoSize = False
        Me.qtxtBU2.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU2.AssociateLabelPadding = 0
        Me.qtxtBU2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qtxtBU2.AssociateLabelText = Nothing
        Me.qtxtBU2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU2.ChangeBackColorOnFocus = True
        Me.qtxtBU2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtBU2.Editable = True
        Me.qtxtBU2.EnforceLowerCase = False
        Me.qtxtBU2.EnforceNormalCase = False
        Me.qtxtBU2.EnforceUpperCase = False
        Me.qtxtBU2.HasAssociateLabel = False
        Me.qtxtBU2.Location = New System.Drawing.Point(199, 208)
        Me.qtxtBU2.MaxLength = 2
        Me.qtxtBU2.MoneyPrecision = 2
        Me.qtxtBU2.Name = "qtxtBU2"
        Me.qtxtBU2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU2.TabIndex = 16
        '
        'qtxtBU1
        '
        Me.qtxtBU1.AllowNegativeNumbers = False
        Me.qtxtBU1.AssociateLabel = Nothing
        Me.qtxtBU1.AssociateLabelAutoSize = False
        Me.qtxtBU1.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU1.AssociateLabelPadding = 0
        Me.qtxtBU1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qtxtBU1.AssociateLabelText = Nothing
        Me.qtxtBU1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU1.ChangeBackColorOnFocus = True
        Me.qtxtBU1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtBU1.Editable = True
        Me.qtxtBU1.EnforceLowerCase = False
        Me.qtxtBU1.EnforceNormalCase = False
        Me.qtxtBU1.EnforceUpperCase = False
        Me.qtxtBU1.HasAssociateLabel = False
        Me.qtxtBU1.Location = New System.Drawing.Point(163, 208)
        Me.qtxtBU1.MaxLength = 2
        Me.qtxtBU1.MoneyPrecision = 2
        Me.qtxtBU1.Name = "qtxtBU1"
        Me.qtxtBU1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU1.TabIndex = 15
        '
        'qtxtBxRpTitle
        '
        Me.qtxtBxRpTitle.AllowNegativeNumbers = False
        Me.qtxtBxRpTitle.AssociateLabel = Nothing
        Me.qtxtBxRpTitle.AssociateLabelAutoSize = False
        Me.qtxtBxRpTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxRpTitle.AssociateLabelPadding = 0
        Me.qtxtBxRpTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qtxtBxRpTitle.AssociateLabelText = Nothing
        Me.qtxtBxRpTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxRpTitle.ChangeBackColorOnFocus = True
        Me.qtxtBxRpTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtBxRpTitle.Editable = True
        Me.qtxtBxRpTitle.EnforceLowerCase = False
        Me.qtxtBxRpTitle.EnforceNormalCase = False
        Me.qtxtBxRpTitle.EnforceUpperCase = False
        Me.qtxtBxRpTitle.HasAssociateLabel = False
        Me.qtxtBxRpTitle.Location = New System.Drawing.Point(164, 21)
        Me.qtxtBxRpTitle.MaxLength = 30
        Me.qtxtBxRpTitle.MoneyPrecision = 2
        Me.qtxtBxRpTitle.Name = "qtxtBxRpTitle"
        Me.qtxtBxRpTitle.Size = New System.Drawing.Size(460, 20)
        Me.qtxtBxRpTitle.TabIndex = 0
        '
        'qbttnBenefitStatus
        '
        Me.qbttnBenefitStatus.Location = New System.Drawing.Point(48, 237)
        Me.qbttnBenefitStatus.Name = "qbttnBenefitStatus"
        Me.qbttnBenefitStatus.Size = New System.Drawing.Size(26, 26)
        Me.qbttnBenefitStatus.TabIndex = 26
        Me.qbttnBenefitStatus.UseVisualStyleBackColor = True
        '
        'TeltanorLabel24
        '
        Me.TeltanorLabel24.AutoSize = True
        Me.TeltanorLabel24.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel24.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel24.BorderWidth = 1.3!
        Me.TeltanorLabel24.Location = New System.Drawing.Point(82, 244)
        Me.TeltanorLabel24.Name = "TeltanorLabel24"
        Me.TeltanorLabel24.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel24.Size = New System.Drawing.Size(73, 13)
        Me.TeltanorLabel24.TabIndex = 92
        Me.TeltanorLabel24.Text = "Benefit Status"
        Me.TeltanorLabel24.WillDrawBorder = True
        '
        'qbttnRC
        '
        Me.qbttnRC.Location = New System.Drawing.Point(361, 205)
        Me.qbttnRC.Name = "qbttnRC"
        Me.qbttnRC.Size = New System.Drawing.Size(26, 26)
        Me.qbttnRC.TabIndex = 20
        Me.qbttnRC.UseVisualStyleBackColor = True
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = True
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = 1.3!
        Me.TeltanorLabel2.Location = New System.Drawing.Point(393, 212)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(67, 13)
        Me.TeltanorLabel2.TabIndex = 80
        Me.TeltanorLabel2.Text = "Report Code"
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'qbttnBU
        '
        Me.qbttnBU.Location = New System.Drawing.Point(48, 205)
        Me.qbttnBU.Name = "qbttnBU"
        Me.qbttnBU.Size = New System.Drawing.Size(26, 26)
        Me.qbttnBU.TabIndex = 14
        Me.qbttnBU.UseVisualStyleBackColor = True
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(76, 212)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(79, 13)
        Me.TeltanorLabel1.TabIndex = 73
        Me.TeltanorLabel1.Text = "Bargaining Unit"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'qcmbBxSort
        '
        Me.qcmbBxSort.AssociateLabel = Nothing
        Me.qcmbBxSort.AssociateLabelAutoSize = False
        Me.qcmbBxSort.AssociateLabelHighlightOnFocus = False
        Me.qcmbBxSort.AssociateLabelPadding = 0
        Me.qcmbBxSort.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qcmbBxSort.AssociateLabelText = Nothing
        Me.qcmbBxSort.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbBxSort.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbBxSort.BackColor = System.Drawing.Color.White
        Me.qcmbBxSort.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBxSort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbBxSort.Editable = True
        Me.qcmbBxSort.FormattingEnabled = True
        Me.qcmbBxSort.GrowOnGotFocus = False
        Me.qcmbBxSort.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbBxSort.HasAssociateLabel = False
        Me.qcmbBxSort.IsMasterFile = False
        Me.qcmbBxSort.Items.AddRange(New Object() {"L - Leave group", "A - Alpha"})
        Me.qcmbBxSort.Location = New System.Drawing.Point(164, 48)
        Me.qcmbBxSort.Name = "qcmbBxSort"
        Me.qcmbBxSort.Size = New System.Drawing.Size(130, 21)
        Me.qcmbBxSort.TabIndex = 1
        '
        'TeltanorLabel21
        '
        Me.TeltanorLabel21.AutoSize = True
        Me.TeltanorLabel21.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel21.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel21.BorderWidth = 1.3!
        Me.TeltanorLabel21.Location = New System.Drawing.Point(116, 51)
        Me.TeltanorLabel21.Name = "TeltanorLabel21"
        Me.TeltanorLabel21.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel21.Size = New System.Drawing.Size(40, 13)
        Me.TeltanorLabel21.TabIndex = 59
        Me.TeltanorLabel21.Text = "Sort by"
        Me.TeltanorLabel21.WillDrawBorder = True
        '
        'TeltanorLabel22
        '
        Me.TeltanorLabel22.AutoSize = True
        Me.TeltanorLabel22.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel22.BorderWidth = 1.3!
        Me.TeltanorLabel22.Location = New System.Drawing.Point(94, 24)
        Me.TeltanorLabel22.Name = "TeltanorLabel22"
        Me.TeltanorLabel22.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.Size = New System.Drawing.Size(62, 13)
        Me.TeltanorLabel22.TabIndex = 57
        Me.TeltanorLabel22.Text = "Report Title"
        Me.TeltanorLabel22.WillDrawBorder = True
        '
        'qcmbPrimary
        '
        Me.qcmbPrimary.AssociateLabel = Nothing
        Me.qcmbPrimary.AssociateLabelAutoSize = False
        Me.qcmbPrimary.AssociateLabelHighlightOnFocus = False
        Me.qcmbPrimary.AssociateLabelPadding = 0
        Me.qcmbPrimary.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qcmbPrimary.AssociateLabelText = Nothing
        Me.qcmbPrimary.BackColor = System.Drawing.Color.White
        Me.qcmbPrimary.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbPrimary.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbPrimary.Editable = True
        Me.qcmbPrimary.FormattingEnabled = True
        Me.qcmbPrimary.GrowOnGotFocus = False
        Me.qcmbPrimary.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbPrimary.HasAssociateLabel = False
        Me.qcmbPrimary.IsMasterFile = False
        Me.qcmbPrimary.Location = New System.Drawing.Point(281, 437)
        Me.qcmbPrimary.Name = "qcmbPrimary"
        Me.qcmbPrimary.Size = New System.Drawing.Size(53, 21)
        Me.qcmbPrimary.TabIndex = 65
        '
        'qcmbCobra
        '
        Me.qcmbCobra.AssociateLabel = Nothing
        Me.qcmbCobra.AssociateLabelAutoSize = False
        Me.qcmbCobra.AssociateLabelHighlightOnFocus = False
        Me.qcmbCobra.AssociateLabelPadding = 0
        Me.qcmbCobra.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qcmbCobra.AssociateLabelText = Nothing
        Me.qcmbCobra.BackColor = System.Drawing.Color.White
        Me.qcmbCobra.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbCobra.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbCobra.Editable = True
        Me.qcmbCobra.FormattingEnabled = True
        Me.qcmbCobra.GrowOnGotFocus = False
        Me.qcmbCobra.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbCobra.HasAssociateLabel = False
        Me.qcmbCobra.IsMasterFile = False
        Me.qcmbCobra.Location = New System.Drawing.Point(394, 437)
        Me.qcmbCobra.Name = "qcmbCobra"
        Me.qcmbCobra.Size = New System.Drawing.Size(53, 21)
        Me.qcmbCobra.TabIndex = 66
        '
        'TeltanorLabel30
        '
        Me.TeltanorLabel30.AutoSize = True
        Me.TeltanorLabel30.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel30.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel30.BorderWidth = 1.3!
        Me.TeltanorLabel30.Location = New System.Drawing.Point(91, 440)
        Me.TeltanorLabel30.Name = "TeltanorLabel30"
        Me.TeltanorLabel30.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel30.Size = New System.Drawing.Size(64, 13)
        Me.TeltanorLabel30.TabIndex = 40
        Me.TeltanorLabel30.Text = "Section 125"
        Me.TeltanorLabel30.WillDrawBorder = True
        '
        'TeltanorLabel34
        '
        Me.TeltanorLabel34.AutoSize = True
        Me.TeltanorLabel34.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel34.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel34.BorderWidth = 1.3!
        Me.TeltanorLabel34.Location = New System.Drawing.Point(353, 440)
        Me.TeltanorLabel34.Name = "TeltanorLabel34"
        Me.TeltanorLabel34.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel34.Size = New System.Drawing.Size(35, 13)
        Me.TeltanorLabel34.TabIndex = 44
        Me.TeltanorLabel34.Text = "Cobra"
        Me.TeltanorLabel34.WillDrawBorder = True
        '
        'TeltanorLabel35
        '
        Me.TeltanorLabel35.AutoSize = True
        Me.TeltanorLabel35.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel35.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel35.BorderWidth = 1.3!
        Me.TeltanorLabel35.Location = New System.Drawing.Point(234, 440)
        Me.TeltanorLabel35.Name = "TeltanorLabel35"
        Me.TeltanorLabel35.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel35.Size = New System.Drawing.Size(41, 13)
        Me.TeltanorLabel35.TabIndex = 42
        Me.TeltanorLabel35.Text = "Primary"
        Me.TeltanorLabel35.WillDrawBorder = True
        '
        'qcmbSection125
        '
        Me.qcmbSection125.AssociateLabel = Nothing
        Me.qcmbSection125.AssociateLabelAutoSize = False
        Me.qcmbSection125.AssociateLabelHighlightOnFocus = False
        Me.qcmbSection125.AssociateLabelPadding = 0
        Me.qcmbSection125.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qcmbSection125.AssociateLabelText = Nothing
        Me.qcmbSection125.BackColor = System.Drawing.Color.White
        Me.qcmbSection125.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSection125.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSection125.Editable = True
        Me.qcmbSection125.FormattingEnabled = True
        Me.qcmbSection125.GrowOnGotFocus = False
        Me.qcmbSection125.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbSection125.HasAssociateLabel = False
        Me.qcmbSection125.IsMasterFile = False
        Me.qcmbSection125.Location = New System.Drawing.Point(162, 436)
        Me.qcmbSection125.Name = "qcmbSection125"
        Me.qcmbSection125.Size = New System.Drawing.Size(53, 21)
        Me.qcmbSection125.TabIndex = 64
        '
        'tabSSN
        '
        Me.tabSSN.Controls.Add(Me.TeltanorLabel26)
        Me.tabSSN.Controls.Add(Me.qcbSelect)
        Me.tabSSN.Controls.Add(Me.mskSSN20)
        Me.tabSSN.Controls.Add(Me.mskSSN19)
        Me.tabSSN.Controls.Add(Me.mskSSN18)
        Me.tabSSN.Controls.Add(Me.mskSSN17)
        Me.tabSSN.Controls.Add(Me.mskSSN16)
        Me.tabSSN.Controls.Add(Me.mskSSN15)
        Me.tabSSN.Controls.Add(Me.mskSSN14)
        Me.tabSSN.Controls.Add(Me.mskSSN13)
        Me.tabSSN.Controls.Add(Me.mskSSN12)
        Me.tabSSN.Controls.Add(Me.mskSSN11)
        Me.tabSSN.Controls.Add(Me.mskSSN10)
        Me.tabSSN.Controls.Add(Me.mskSSN9)
        Me.tabSSN.Controls.Add(Me.mskSSN8)
        Me.tabSSN.Controls.Add(Me.mskSSN7)
        Me.tabSSN.Controls.Add(Me.mskSSN6)
        Me.tabSSN.Controls.Add(Me.mskSSN5)
        Me.tabSSN.Controls.Add(Me.mskSSN4)
        Me.tabSSN.Controls.Add(Me.mskSSN3)
        Me.tabSSN.Controls.Add(Me.mskSSN2)
        Me.tabSSN.Controls.Add(Me.mskSSN1)
        Me.tabSSN.Location = New System.Drawing.Point(4, 22)
        Me.tabSSN.Name = "tabSSN"
        Me.tabSSN.Padding = New System.Windows.Forms.Padding(3)
        Me.tabSSN.Size = New System.Drawing.Size(764, 494)
        Me.tabSSN.TabIndex = 3
        Me.tabSSN.Text = "Select Employees"
        Me.tabSSN.UseVisualStyleBackColor = True
        '
        'TeltanorLabel26
        '
        Me.TeltanorLabel26.AutoSize = True
        Me.TeltanorLabel26.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel26.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel26.BorderWidth = 1.3!
        Me.TeltanorLabel26.Location = New System.Drawing.Point(43, 41)
        Me.TeltanorLabel26.Name = "TeltanorLabel26"
        Me.TeltanorLabel26.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel26.Size = New System.Drawing.Size(76, 13)
        Me.TeltanorLabel26.TabIndex = 42
        Me.TeltanorLabel26.Text = "Selection Rule"
        Me.TeltanorLabel26.WillDrawBorder = True
        '
        'qcbSelect
        '
        Me.qcbSelect.AssociateLabel = Nothing
        Me.qcbSelect.AssociateLabelAutoSize = False
        Me.qcbSelect.AssociateLabelHighlightOnFocus = False
        Me.qcbSelect.AssociateLabelPadding = 0
        Me.qcbSelect.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qcbSelect.AssociateLabelText = Nothing
        Me.qcbSelect.BackColor = System.Drawing.Color.White
        Me.qcbSelect.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcbSelect.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcbSelect.Editable = True
        Me.qcbSelect.FormattingEnabled = True
        Me.qcbSelect.GrowOnGotFocus = False
        Me.qcbSelect.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcbSelect.HasAssociateLabel = False
        Me.qcbSelect.IsMasterFile = False
        Me.qcbSelect.Location = New System.Drawing.Point(125, 38)
        Me.qcbSelect.Name = "qcbSelect"
        Me.qcbSelect.Size = New System.Drawing.Size(154, 21)
        Me.qcbSelect.TabIndex = 0
        '
        'mskSSN20
        '
        Me.mskSSN20.Location = New System.Drawing.Point(365, 158)
        Me.mskSSN20.Mask = "000-00-0000"
        Me.mskSSN20.Name = "mskSSN20"
        Me.mskSSN20.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN20.TabIndex = 19
        Me.mskSSN20.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN19
        '
        Me.mskSSN19.Location = New System.Drawing.Point(285, 158)
        Me.mskSSN19.Mask = "000-00-0000"
        Me.mskSSN19.Name = "mskSSN19"
        Me.mskSSN19.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN19.TabIndex = 18
        Me.mskSSN19.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN18
        '
        Me.mskSSN18.Location = New System.Drawing.Point(205, 158)
        Me.mskSSN18.Mask = "000-00-0000"
        Me.mskSSN18.Name = "mskSSN18"
        Me.mskSSN18.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN18.TabIndex = 17
        Me.mskSSN18.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN17
        '
        Me.mskSSN17.Location = New System.Drawing.Point(125, 158)
        Me.mskSSN17.Mask = "000-00-0000"
        Me.mskSSN17.Name = "mskSSN17"
        Me.mskSSN17.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN17.TabIndex = 16
        Me.mskSSN17.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN16
        '
        Me.mskSSN16.Location = New System.Drawing.Point(45, 158)
        Me.mskSSN16.Mask = "000-00-0000"
        Me.mskSSN16.Name = "mskSSN16"
        Me.mskSSN16.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN16.TabIndex = 15
        Me.mskSSN16.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN15
        '
        Me.mskSSN15.Location = New System.Drawing.Point(365, 132)
        Me.mskSSN15.Mask = "000-00-0000"
        Me.mskSSN15.Name = "mskSSN15"
        Me.mskSSN15.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN15.TabIndex = 14
        Me.mskSSN15.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN14
        '
        Me.mskSSN14.Location = New System.Drawing.Point(285, 132)
        Me.mskSSN14.Mask = "000-00-0000"
        Me.mskSSN14.Name = "mskSSN14"
        Me.mskSSN14.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN14.TabIndex = 13
        Me.mskSSN14.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN13
        '
        Me.mskSSN13.Location = New System.Drawing.Point(205, 132)
        Me.mskSSN13.Mask = "000-00-0000"
        Me.mskSSN13.Name = "mskSSN13"
        Me.mskSSN13.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN13.TabIndex = 12
        Me.mskSSN13.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN12
        '
        Me.mskSSN12.Location = New System.Drawing.Point(125, 132)
        Me.mskSSN12.Mask = "000-00-0000"
        Me.mskSSN12.Name = "mskSSN12"
        Me.mskSSN12.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN12.TabIndex = 11
        Me.mskSSN12.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN11
        '
        Me.mskSSN11.Location = New System.Drawing.Point(45, 132)
        Me.mskSSN11.Mask = "000-00-0000"
        Me.mskSSN11.Name = "mskSSN11"
        Me.mskSSN11.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN11.TabIndex = 10
        Me.mskSSN11.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN10
        '
        Me.mskSSN10.Location = New System.Drawing.Point(365, 106)
        Me.mskSSN10.Mask = "000-00-0000"
        Me.mskSSN10.Name = "mskSSN10"
        Me.mskSSN10.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN10.TabIndex = 9
        Me.mskSSN10.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN9
        '
        Me.mskSSN9.Location = New System.Drawing.Point(285, 106)
        Me.mskSSN9.Mask = "000-00-0000"
        Me.mskSSN9.Name = "mskSSN9"
        Me.mskSSN9.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN9.TabIndex = 8
        Me.mskSSN9.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN8
        '
        Me.mskSSN8.Location = New System.Drawing.Point(205, 106)
        Me.mskSSN8.Mask = "000-00-0000"
        Me.mskSSN8.Name = "mskSSN8"
        Me.mskSSN8.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN8.TabIndex = 7
        Me.mskSSN8.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN7
        '
        Me.mskSSN7.Location = New System.Drawing.Point(125, 106)
        Me.mskSSN7.Mask = "000-00-0000"
        Me.mskSSN7.Name = "mskSSN7"
        Me.mskSSN7.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN7.TabIndex = 6
        Me.mskSSN7.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN6
        '
        Me.mskSSN6.Location = New System.Drawing.Point(45, 106)
        Me.mskSSN6.Mask = "000-00-0000"
        Me.mskSSN6.Name = "mskSSN6"
        Me.mskSSN6.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN6.TabIndex = 5
        Me.mskSSN6.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN5
        '
        Me.mskSSN5.Location = New System.Drawing.Point(365, 80)
        Me.mskSSN5.Mask = "000-00-0000"
        Me.mskSSN5.Name = "mskSSN5"
        Me.mskSSN5.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN5.TabIndex = 4
        Me.mskSSN5.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN4
        '
        Me.mskSSN4.Location = New System.Drawing.Point(285, 80)
        Me.mskSSN4.Mask = "000-00-0000"
        Me.mskSSN4.Name = "mskSSN4"
        Me.mskSSN4.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN4.TabIndex = 3
        Me.mskSSN4.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN3
        '
        Me.mskSSN3.Location = New System.Drawing.Point(205, 80)
        Me.mskSSN3.Mask = "000-00-0000"
        Me.mskSSN3.Name = "mskSSN3"
        Me.mskSSN3.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN3.TabIndex = 2
        Me.mskSSN3.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN2
        '
        Me.mskSSN2.Location = New System.Drawing.Point(125, 80)
        Me.mskSSN2.Mask = "000-00-0000"
        Me.mskSSN2.Name = "mskSSN2"
        Me.mskSSN2.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN2.TabIndex = 1
        Me.mskSSN2.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN1
        '
        Me.mskSSN1.Location = New System.Drawing.Point(45, 80)
        Me.mskSSN1.Mask = "000-00-0000"
        Me.mskSSN1.Name = "mskSSN1"
        Me.mskSSN1.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN1.TabIndex = 0
        Me.mskSSN1.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'ucBMI010
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tabctrlReports)
        Me.Name = "ucBMI010"
        Me.Size = New System.Drawing.Size(813, 562)
        Me.tabctrlReports.ResumeLayout(False)
        Me.tabReportSelections.ResumeLayout(False)
        Me.tabReportSelections.PerformLayout()
        Me.tabSSN.ResumeLayout(False)
        Me.tabSSN.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
