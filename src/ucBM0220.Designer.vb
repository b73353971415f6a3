Partial Class ucBM0220
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.qtxtVendor5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtVendor4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtVendor3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtVendor2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtVendor1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.tabctrlReports = New System.Windows.Forms.TabControl()
        Me.tabReportSelections = New System.Windows.Forms.TabPage()
        Me.qtxtDependentCode10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtDependentCode9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtDependentCode8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtDependentCode7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtDependentCode6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtDependentCode5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtDependentCode4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtDependentCode3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtDependentCode2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtDependentCode1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPlan1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPlanTo = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPlanFrom = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLevel5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPlan5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLevel4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qbttnDependentCode = New System.Windows.Forms.Button()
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
        Me.qbttnPlanCode = New System.Windows.Forms.Button()
        Me.TeltanorLabel43 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qbttnLevelCode = New System.Windows.Forms.Button()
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
        Me.TeltanorLabel24 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qbttnRC = New System.Windows.Forms.Button()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qbttnBenefitStatus = New System.Windows.Forms.Button()
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbDependentCodeInclude = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel10 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qbttnBU = New System.Windows.Forms.Button()
        Me.TeltanorLabel22 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbBxDependentSort = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qdateBirthStart = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.qtbAge = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qdateBirthEnd = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.TeltanorLabel7 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qdtpPlanDate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.TeltanorLabel9 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbBxSort = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel21 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtBxRpTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel8 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbPrintAddressPhone = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel6 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel32 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel5 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbCobra = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel23 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel25 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbActive = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel30 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel26 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel31 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbComments = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qtxtDFlag = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qcmbOther = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbSection125 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel27 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtMFlag = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel29 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel28 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.tabSSN = New System.Windows.Forms.TabPage()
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
        'qtxtVendor5
        '
        Me.qtxtVendor5.AllowNegativeNumbers = False
        Me.qtxtVendor5.AssociateLabel = Nothing
        Me.qtxtVendor5.AssociateLabelAutoSize = False
        Me.qtxtVendor5.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendor5.AssociateLabelPadding = 0
        Me.qtxtVendor5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.nocaption
        Me.qtxtVendor5.AssociateLabelText = Nothing
        Me.qtxtVendor5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendor5.ChangeBackColorOnFocus = True
        Me.qtxtVendor5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.any
        Me.qtxtVendor5.Editable = True
        Me.qtxtVendor5.EnforceLowerCase = False
        Me.qtxtVendor5.EnforceNormalCase = False
        Me.qtxtVendor5.EnforceUpperCase = False
        Me.qtxtVendor5.HasAssociateLabel = False
        Me.qtxtVendor5.Location = New System.Drawing.Point(462, 244)
        Me.qtxtVendor5.MaxLength = 6
        Me.qtxtVendor5.MoneyPrecision = 2
        Me.qtxtVendor5.Name = "qtxtVendor5"
        Me.qtxtVendor5.Size = New System.Drawing.Size(62, 20)
        Me.qtxtVendor5.TabIndex = 51
        '
        'qtxtVendor4
        '
        Me.qtxtVendor4.AllowNegativeNumbers = False
        Me.qtxtVendor4.AssociateLabel = Nothing
        Me.qtxtVendor4.AssociateLabelAutoSize = False
        Me.qtxtVendor4.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendor4.AssociateLabelPadding = 0
        Me.qtxtVendor4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.nocaption
        Me.qtxtVendor4.AssociateLabelText = Nothing
        Me.qtxtVendor4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendor4.ChangeBackColorOnFocus = True
        Me.qtxtVendor4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.any
        Me.qtxtVendor4.Editable = True
        Me.qtxtVendor4.EnforceLowerCase = False
        Me.qtxtVendor4.EnforceNormalCase = False
        Me.qtxtVendor4.EnforceUpperCase = False
        Me.qtxtVendor4.HasAssociateLabel = False
        Me.qtxtVendor4.Location = New System.Drawing.Point(379, 244)
        Me.qtxtVendor4.MaxLength = 6
        Me.qtxtVendor4.MoneyPrecision = 2
        Me.qtxtVendor4.Name = "qtxtVendor4"
        Me.qtxtVendor4.Size = New System.Drawing.Size(62, 20)
        Me.qtxtVendor4.TabIndex = 50
        '
        'qtxtVendor3
        '
        Me.qtxtVendor3.AllowNegativeNumbers = False
        Me.qtxtVendor3.AssociateLabel = Nothing
        Me.qtxtVendor3.AssociateLabelAutoSize = False
        Me.qtxtVendor3.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendor3.AssociateLabelPadding = 0
        Me.qtxtVendor3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.nocaption
        Me.qtxtVendor3.AssociateLabelText = Nothing
        Me.qtxtVendor3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendor3.ChangeBackColorOnFocus = True
        Me.qtxtVendor3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.any
        Me.qtxtVendor3.Editable = True
        Me.qtxtVendor3.EnforceLowerCase = False
        Me.qtxtVendor3.EnforceNormalCase = False
        Me.qtxtVendor3.EnforceUpperCase = False
        Me.qtxtVendor3.HasAssociateLabel = False
        Me.qtxtVendor3.Location = New System.Drawing.Point(296, 244)
        Me.qtxtVendor3.MaxLength = 6
        Me.qtxtVendor3.MoneyPrecision = 2
        Me.qtxtVendor3.Name = "qtxtVendor3"
        Me.qtxtVendor3.Size = New System.Drawing.Size(62, 20)
        Me.qtxtVendor3.TabIndex = 49
        '
        'qtxtVendor2
        '
        Me.qtxtVendor2.AllowNegativeNumbers = False
        Me.qtxtVendor2.AssociateLabel = Nothing
        Me.qtxtVendor2.AssociateLabelAutoSize = False
        Me.qtxtVendor2.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendor2.AssociateLabelPadding = 0
        Me.qtxtVendor2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.nocaption
        Me.qtxtVendor2.AssociateLabelText = Nothing
        Me.qtxtVendor2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendor2.ChangeBackColorOnFocus = True
        Me.qtxtVendor2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.any
        Me.qtxtVendor2.Editable = True
        Me.qtxtVendor2.EnforceLowerCase = False
        Me.qtxtVendor2.EnforceNormalCase = False
        Me.qtxtVendor2.EnforceUpperCase = False
        Me.qtxtVendor2.HasAssociateLabel = False
        Me.qtxtVendor2.Location = New System.Drawing.Point(213, 244)
        Me.qtxtVendor2.MaxLength = 6
        Me.qtxtVendor2.MoneyPrecision = 2
        Me.qtxtVendor2.Name = "qtxtVendor2"
        Me.qtxtVendor2.Size = New System.Drawing.Size(62, 20)
        Me.qtxtVendor2.TabIndex = 48
        '
        'qtxtVendor1
        '
        Me.qtxtVendor1.AllowNegativeNumbers = False
        Me.qtxtVendor1.AssociateLabel = Nothing
        Me.qtxtVendor1.AssociateLabelAutoSize = False
        Me.qtxtVendor1.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendor1.AssociateLabelPadding = 0
        Me.qtxtVendor1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.nocaption
        Me.qtxtVendor1.AssociateLabelText = Nothing
        Me.qtxtVendor1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendor1.ChangeBackColorOnFocus = True
        Me.qtxtVendor1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.any
        Me.qtxtVendor1.Editable = True
        Me.qtxtVendor1.EnforceLowerCase = False
        Me.qtxtVendor1.EnforceNormalCase = False
        Me.qtxtVendor1.EnforceUpperCase = False
        Me.qtxtVendor1.HasAssociateLabel = False
        Me.qtxtVendor1.Location = New System.Drawing.Point(134, 247)
        Me.qtxtVendor1.MaxLength = 6
        Me.qtxtVendor1.MoneyPrecision = 2
        Me.qtxtVendor1.Name = "qtxtVendor1"
        Me.qtxtVendor1.Size = New System.Drawing.Size(62, 20)
        Me.qtxtVendor1.TabIndex = 47
        '
        'tabctrlReports
        '
        Me.tabctrlReports.Controls.Add(Me.tabReportSelections)
        Me.tabctrlReports.Controls.Add(Me.tabSSN)
        Me.tabctrlReports.Location = New System.Drawing.Point(3, 37)
        Me.tabctrlReports.Name = "tabctrlReports"
        Me.tabctrlReports.SelectedIndex = 0
        Me.tabctrlReports.Size = New System.Drawing.Size(716, 546)
        Me.tabctrlReports.TabIndex = 0
        '
        'tabReportSelections
        '
        Me.tabReportSelections.Controls.Add(Me.qtxtDependentCode10)
        Me.tabReportSelections.Controls.Add(Me.qtxtDependentCode9)
        Me.tabReportSelections.Controls.Add(Me.qtxtDependentCode8)
        Me.tabReportSelections.Controls.Add(Me.qtxtDependentCode7)
        Me.tabReportSelections.Controls.Add(Me.qtxtDependentCode6)
        Me.tabReportSelections.Controls.Add(Me.qtxtDependentCode5)
        Me.tabReportSelections.Controls.Add(Me.qtxtDependentCode4)
        Me.tabReportSelections.Controls.Add(Me.qtxtDependentCode3)
        Me.tabReportSelections.Controls.Add(Me.qtxtDependentCode2)
        Me.tabReportSelections.Controls.Add(Me.qtxtDependentCode1)
        Me.tabReportSelections.Controls.Add(Me.qtxtPlan1)
        Me.tabReportSelections.Controls.Add(Me.qtxtPlanTo)
        Me.tabReportSelections.Controls.Add(Me.qtxtPlanFrom)
        Me.tabReportSelections.Controls.Add(Me.qtxtLevel5)
        Me.tabReportSelections.Controls.Add(Me.qtxtPlan5)
        Me.tabReportSelections.Controls.Add(Me.qtxtLevel4)
        Me.tabReportSelections.Controls.Add(Me.qbttnDependentCode)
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
        Me.tabReportSelections.Controls.Add(Me.qbttnPlanCode)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel43)
        Me.tabReportSelections.Controls.Add(Me.qbttnLevelCode)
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
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel24)
        Me.tabReportSelections.Controls.Add(Me.qbttnRC)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel2)
        Me.tabReportSelections.Controls.Add(Me.qbttnBenefitStatus)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel1)
        Me.tabReportSelections.Controls.Add(Me.qcmbDependentCodeInclude)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel10)
        Me.tabReportSelections.Controls.Add(Me.qbttnBU)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel22)
        Me.tabReportSelections.Controls.Add(Me.qcmbBxDependentSort)
        Me.tabReportSelections.Controls.Add(Me.qdateBirthStart)
        Me.tabReportSelections.Controls.Add(Me.qtbAge)
        Me.tabReportSelections.Controls.Add(Me.qdateBirthEnd)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel7)
        Me.tabReportSelections.Controls.Add(Me.qdtpPlanDate)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel9)
        Me.tabReportSelections.Controls.Add(Me.qcmbBxSort)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel21)
        Me.tabReportSelections.Controls.Add(Me.qtxtBxRpTitle)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel8)
        Me.tabReportSelections.Controls.Add(Me.qcmbPrintAddressPhone)
        Me.tabReportSelections.Controls.Add(Me.qtxtVendor5)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel6)
        Me.tabReportSelections.Controls.Add(Me.qtxtVendor4)
        Me.tabReportSelections.Controls.Add(Me.qtxtVendor3)
        Me.tabReportSelections.Controls.Add(Me.qtxtVendor2)
        Me.tabReportSelections.Controls.Add(Me.qtxtVendor1)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel32)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel5)
        Me.tabReportSelections.Controls.Add(Me.qcmbCobra)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel23)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel25)
        Me.tabReportSelections.Controls.Add(Me.qcmbActive)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel30)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel26)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel31)
        Me.tabReportSelections.Controls.Add(Me.qcmbComments)
        Me.tabReportSelections.Controls.Add(Me.qtxtDFlag)
        Me.tabReportSelections.Controls.Add(Me.qcmbOther)
        Me.tabReportSelections.Controls.Add(Me.qcmbSection125)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel27)
        Me.tabReportSelections.Controls.Add(Me.qtxtMFlag)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel29)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel28)
        Me.tabReportSelections.Location = New System.Drawing.Point(4, 22)
        Me.tabReportSelections.Name = "tabReportSelections"
        Me.tabReportSelections.Padding = New System.Windows.Forms.Padding(3)
        Me.tabReportSelections.Size = New System.Drawing.Size(708, 520)
        Me.tabReportSelections.TabIndex = 1
        Me.tabReportSelections.Text = "Report Selections"
        Me.tabReportSelections.UseVisualStyleBackColor = True
        '
        'qtxtDependentCode10
        '
        Me.qtxtDependentCode10.AllowNegativeNumbers = False
        Me.qtxtDependentCode10.AssociateLabel = Nothing
        Me.qtxtDependentCode10.AssociateLabelAutoSize = False
        Me.qtxtDependentCode10.AssociateLabelHighlightOnFocus = False
        Me.qtxtDependentCode10.AssociateLabelPadding = 0
        Me.qtxtDependentCode10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.nocaption
        Me.qtxtDependentCode10.AssociateLabelText = Nothing
        Me.qtxtDependentCode10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDependentCode10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDependentCode10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDependentCode10.ChangeBackColorOnFocus = True
        Me.qtxtDependentCode10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.any
        Me.qtxtDependentCode10.Editable = True
        Me.qtxtDependentCode10.EnforceLowerCase = False
        Me.qtxtDependentCode10.EnforceNormalCase = False
        Me.qtxtDependentCode10.EnforceUpperCase = False
        Me.qtxtDependentCode10.HasAssociateLabel = False
        Me.qtxtDependentCode10.Location = New System.Drawing.Point(457, 415)
        Me.qtxtDependentCode10.MaxLength = 2
        Me.qtxtDependentCode10.MoneyPrecision = 2
        Me.qtxtDependentCode10.Name = "qtxtDependentCode10"
        Me.qtxtDependentCode10.Size = New System.Drawing.Size(30, 20)
        Me.qtxtDependentCode10.TabIndex = 71
        '
        'qtxtDependentCode9
        '
        Me.qtxtDependentCode9.AllowNegativeNumbers = False
        Me.qtxtDependentCode9.AssociateLabel = Nothing
        Me.qtxtDependentCode9.AssociateLabelAutoSize = False
        Me.qtxtDependentCode9.AssociateLabelHighlightOnFocus = False
        Me.qtxtDependentCode9.AssociateLabelPadding = 0
        Me.qtxtDependentCode9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.nocaption
        Me.qtxtDependentCode9.AssociateLabelText = Nothing
        Me.qtxtDependentCode9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDependentCode9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDependentCode9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDependentCode9.ChangeBackColorOnFocus = True
        Me.qtxtDependentCode9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.any
        Me.qtxtDependentCode9.Editable = True
        Me.qtxtDependentCode9.EnforceLowerCase = False
        Me.qtxtDependentCode9.EnforceNormalCase = False
        Me.qtxtDependentCode9.EnforceUpperCase = False
        Me.qtxtDependentCode9.HasAssociateLabel = False
        Me.qtxtDependentCode9.Location = New System.Drawing.Point(421, 415)
        Me.qtxtDependentCode9.MaxLength = 2
        Me.qtxtDependentCode9.MoneyPrecision = 2
        Me.qtxtDependentCode9.Name = "qtxtDependentCode9"
        Me.qtxtDependentCode9.Size = New System.Drawing.Size(30, 20)
        Me.qtxtDependentCode9.TabIndex = 70
        '
        'qtxtDependentCode8
        '
        Me.qtxtDependentCode8.AcceptsReturn = True
        Me.qtxtDependentCode8.AllowNegativeNumbers = False
        Me.qtxtDependentCode8.AssociateLabel = Nothing
        Me.qtxtDependentCode8.AssociateLabelAutoSize = False
        Me.qtxtDependentCode8.AssociateLabelHighlightOnFocus = False
        Me.qtxtDependentCode8.AssociateLabelPadding = 0
        Me.qtxtDependentCode8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.nocaption
        Me.qtxtDependentCode8.AssociateLabelText = Nothing
        Me.qtxtDependentCode8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDependentCode8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDependentCode8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDependentCode8.ChangeBackColorOnFocus = True
        Me.qtxtDependentCode8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.any
        Me.qtxtDependentCode8.Editable = True
        Me.qtxtDependentCode8.EnforceLowerCase = False
        Me.qtxtDependentCode8.EnforceNormalCase = False
        Me.qtxtDependentCode8.EnforceUpperCase = False
        Me.qtxtDependentCode8.HasAssociateLabel = False
        Me.qtxtDependentCode8.Location = New System.Drawing.Point(385, 415)
        Me.qtxtDependentCode8.MaxLength = 2
        Me.qtxtDependentCode8.MoneyPrecision = 2
        Me.qtxtDependentCode8.Name = "qtxtDependentCode8"
        Me.qtxtDependentCode8.Size = New System.Drawing.Size(30, 20)
        Me.qtxtDependentCode8.TabIndex = 69
        '
        'qtxtDependentCode7
        '
        Me.qtxtDependentCode7.AllowNegativeNumbers = False
        Me.qtxtDependentCode7.AssociateLabel = Nothing
        Me.qtxtDependentCode7.AssociateLabelAutoSize = False
        Me.qtxtDependentCode7.AssociateLabelHighlightOnFocus = False
        Me.qtxtDependentCode7.AssociateLabelPadding = 0
        Me.qtxtDependentCode7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.nocaption
        Me.qtxtDependentCode7.AssociateLabelText = Nothing
        Me.qtxtDependentCode7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDependentCode7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDependentCode7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDependentCode7.ChangeBackColorOnFocus = True
        Me.qtxtDependentCode7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.any
        Me.qtxtDependentCode7.Editable = True
        Me.qtxtDependentCode7.EnforceLowerCase = False
        Me.qtxtDependentCode7.EnforceNormalCase = False
        Me.qtxtDependentCode7.EnforceUpperCase = False
        Me.qtxtDependentCode7.HasAssociateLabel = False
        Me.qtxtDependentCode7.Location = New System.Drawing.Point(349, 415)
        Me.qtxtDependentCode7.MaxLength = 2
        Me.qtxtDependentCode7.MoneyPrecision = 2
        Me.qtxtDependentCode7.Name = "qtxtDependentCode7"
        Me.qtxtDependentCode7.Size = New System.Drawing.Size(30, 20)
        Me.qtxtDependentCode7.TabIndex = 68
        '
        'qtxtDependentCode6
        '
        Me.qtxtDependentCode6.AllowNegativeNumbers = False
        Me.qtxtDependentCode6.AssociateLabel = Nothing
        Me.qtxtDependentCode6.AssociateLabelAutoSize = False
        Me.qtxtDependentCode6.AssociateLabelHighlightOnFocus = False
        Me.qtxtDependentCode6.AssociateLabelPadding = 0
        Me.qtxtDependentCode6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.nocaption
        Me.qtxtDependentCode6.AssociateLabelText = Nothing
        Me.qtxtDependentCode6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDependentCode6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDependentCode6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDependentCode6.ChangeBackColorOnFocus = True
        Me.qtxtDependentCode6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.any
        Me.qtxtDependentCode6.Editable = True
        Me.qtxtDependentCode6.EnforceLowerCase = False
        Me.qtxtDependentCode6.EnforceNormalCase = False
        Me.qtxtDependentCode6.EnforceUpperCase = False
        Me.qtxtDependentCode6.HasAssociateLabel = False
        Me.qtxtDependentCode6.Location = New System.Drawing.Point(313, 415)
        Me.qtxtDependentCode6.MaxLength = 2
        Me.qtxtDependentCode6.MoneyPrecision = 2
        Me.qtxtDependentCode6.Name = "qtxtDependentCode6"
        Me.qtxtDependentCode6.Size = New System.Drawing.Size(30, 20)
        Me.qtxtDependentCode6.TabIndex = 67
        '
        'qtxtDependentCode5
        '
        Me.qtxtDependentCode5.AllowNegativeNumbers = False
        Me.qtxtDependentCode5.AssociateLabel = Nothing
        Me.qtxtDependentCode5.AssociateLabelAutoSize = False
        Me.qtxtDependentCode5.AssociateLabelHighlightOnFocus = False
        Me.qtxtDependentCode5.AssociateLabelPadding = 0
        Me.qtxtDependentCode5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.nocaption
        Me.qtxtDependentCode5.AssociateLabelText = Nothing
        Me.qtxtDependentCode5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDependentCode5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDependentCode5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDependentCode5.ChangeBackColorOnFocus = True
        Me.qtxtDependentCode5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.any
        Me.qtxtDependentCode5.Editable = True
        Me.qtxtDependentCode5.EnforceLowerCase = False
        Me.qtxtDependentCode5.EnforceNormalCase = False
        Me.qtxtDependentCode5.EnforceUpperCase = False
        Me.qtxtDependentCode5.HasAssociateLabel = False
        Me.qtxtDependentCode5.Location = New System.Drawing.Point(277, 415)
        Me.qtxtDependentCode5.MaxLength = 2
        Me.qtxtDependentCode5.MoneyPrecision = 2
        Me.qtxtDependentCode5.Name = "qtxtDependentCode5"
        Me.qtxtDependentCode5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtDependentCode5.TabIndex = 66
        '
        'qtxtDependentCode4
        '
        Me.qtxtDependentCode4.AllowNegativeNumbers = False
        Me.qtxtDependentCode4.AssociateLabel = Nothing
        Me.qtxtDependentCode4.AssociateLabelAutoSize = False
        Me.qtxtDependentCode4.AssociateLabelHighlightOnFocus = False
        Me.qtxtDependentCode4.AssociateLabelPadding = 0
        Me.qtxtDependentCode4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.nocaption
        Me.qtxtDependentCode4.AssociateLabelText = Nothing
        Me.qtxtDependentCode4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDependentCode4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDependentCode4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDependentCode4.ChangeBackColorOnFocus = True
        Me.qtxtDependentCode4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.any
        Me.qtxtDependentCode4.Editable = True
        Me.qtxtDependentCode4.EnforceLowerCase = False
        Me.qtxtDependentCode4.EnforceNormalCase = False
        Me.qtxtDependentCode4.EnforceUpperCase = False
        Me.qtxtDependentCode4.HasAssociateLabel = False
        Me.qtxtDependentCode4.Location = New System.Drawing.Point(241, 415)
        Me.qtxtDependentCode4.MaxLength = 2
        Me.qtxtDependentCode4.MoneyPrecision = 2
        Me.qtxtDependentCode4.Name = "qtxtDependentCode4"
        Me.qtxtDependentCode4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtDependentCode4.TabIndex = 65
        '
        'qtxtDependentCode3
        '
        Me.qtxtDependentCode3.AcceptsReturn = True
        Me.qtxtDependentCode3.AllowNegativeNumbers = False
        Me.qtxtDependentCode3.AssociateLabel = Nothing
        Me.qtxtDependentCode3.AssociateLabelAutoSize = False
        Me.qtxtDependentCode3.AssociateLabelHighlightOnFocus = False
        Me.qtxtDependentCode3.AssociateLabelPadding = 0
        Me.qtxtDependentCode3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.nocaption
        Me.qtxtDependentCode3.AssociateLabelText = Nothing
        Me.qtxtDependentCode3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDependentCode3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDependentCode3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDependentCode3.ChangeBackColorOnFocus = True
        Me.qtxtDependentCode3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.any
        Me.qtxtDependentCode3.Editable = True
        Me.qtxtDependentCode3.EnforceLowerCase = False
        Me.qtxtDependentCode3.EnforceNormalCase = False
        Me.qtxtDependentCode3.EnforceUpperCase = False
        Me.qtxtDependentCode3.HasAssociateLabel = False
        Me.qtxtDependentCode3.Location = New System.Drawing.Point(205, 415)
        Me.qtxtDependentCode3.MaxLength = 2
        Me.qtxtDependentCode3.MoneyPrecision = 2
        Me.qtxtDependentCode3.Name = "qtxtDependentCode3"
        Me.qtxtDependentCode3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtDependentCode3.TabIndex = 64
        '
        'qtxtDependentCode2
        '
        Me.qtxtDependentCode2.AllowNegativeNumbers = False
        Me.qtxtDependentCode2.AssociateLabel = Nothing
        Me.qtxtDependentCode2.AssociateLabelAutoSize = False
        Me.qtxtDependentCode2.AssociateLabelHighlightOnFocus = False
        Me.qtxtDependentCode2.AssociateLabelPadding = 0
        Me.qtxtDependentCode2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.nocaption
        Me.qtxtDependentCode2.AssociateLabelText = Nothing
        Me.qtxtDependentCode2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDependentCode2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDependentCode2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDependentCode2.ChangeBackColorOnFocus = True
        Me.qtxtDependentCode2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.any
        Me.qtxtDependentCode2.Editable = True
        Me.qtxtDependentCode2.EnforceLowerCase = False
        Me.qtxtDependentCode2.EnforceNormalCase = False
        Me.qtxtDependentCode2.EnforceUpperCase = False
        Me.qtxtDependentCode2.HasAssociateLabel = False
        Me.qtxtDependentCode2.Location = New System.Drawing.Point(169, 415)
        Me.qtxtDependentCode2.MaxLength = 2
        Me.qtxtDependentCode2.MoneyPrecision = 2
        Me.qtxtDependentCode2.Name = "qtxtDependentCode2"
        Me.qtxtDependentCode2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtDependentCode2.TabIndex = 63
        '
        'qtxtDependentCode1
        '
        Me.qtxtDependentCode1.AllowNegativeNumbers = False
        Me.qtxtDependentCode1.AssociateLabel = Nothing
        Me.qtxtDependentCode1.AssociateLabelAutoSize = False
        Me.qtxtDependentCode1.AssociateLabelHighlightOnFocus = False
        Me.qtxtDependentCode1.AssociateLabelPadding = 0
        Me.qtxtDependentCode1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.nocaption
        Me.qtxtDependentCode1.AssociateLabelText = Nothing
        Me.qtxtDependentCode1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDependentCode1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDependentCode1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDependentCode1.ChangeBackColorOnFocus = True
        Me.qtxtDependentCode1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.any
        Me.qtxtDependentCode1.Editable = True
        Me.qtxtDependentCode1.EnforceLowerCase = False
        Me.qtxtDependentCode1.EnforceNormalCase = False
        Me.qtxtDependentCode1.EnforceUpperCase = False
        Me.qtxtDependentCode1.HasAssociateLabel = False
        Me.qtxtDependentCode1.Location = New System.Drawing.Point(133, 415)
        Me.qtxtDependentCode1.MaxLength = 2
        Me.qtxtDependentCode1.MoneyPrecision = 2
        Me.qtxtDependentCode1.Name = "qtxtDependentCode1"
        Me.qtxtDependentCode1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtDependentCode1.TabIndex = 62
        '
        'qtxtPlan1
        '
        Me.qtxtPlan1.AllowNegativeNumbers = False
        Me.qtxtPlan1.AssociateLabel = Nothing
        Me.qtxtPlan1.AssociateLabelAutoSize = False
        Me.qtxtPlan1.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlan1.AssociateLabelPadding = 0
        Me.qtxtPlan1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.nocaption
        Me.qtxtPlan1.AssociateLabelText = Nothing
        Me.qtxtPlan1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPlan1.ChangeBackColorOnFocus = True
        Me.qtxtPlan1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.any
        Me.qtxtPlan1.Editable = True
        Me.qtxtPlan1.EnforceLowerCase = False
        Me.qtxtPlan1.EnforceNormalCase = False
        Me.qtxtPlan1.EnforceUpperCase = False
        Me.qtxtPlan1.HasAssociateLabel = False
        Me.qtxtPlan1.Location = New System.Drawing.Point(133, 162)
        Me.qtxtPlan1.MaxLength = 4
        Me.qtxtPlan1.MoneyPrecision = 2
        Me.qtxtPlan1.Name = "qtxtPlan1"
        Me.qtxtPlan1.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlan1.TabIndex = 30
        '
        'qtxtPlanTo
        '
        Me.qtxtPlanTo.AllowNegativeNumbers = False
        Me.qtxtPlanTo.AssociateLabel = Nothing
        Me.qtxtPlanTo.AssociateLabelAutoSize = False
        Me.qtxtPlanTo.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlanTo.AssociateLabelPadding = 0
        Me.qtxtPlanTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.nocaption
        Me.qtxtPlanTo.AssociateLabelText = Nothing
        Me.qtxtPlanTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlanTo.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlanTo.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPlanTo.ChangeBackColorOnFocus = True
        Me.qtxtPlanTo.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.any
        Me.qtxtPlanTo.Editable = True
        Me.qtxtPlanTo.EnforceLowerCase = False
        Me.qtxtPlanTo.EnforceNormalCase = False
        Me.qtxtPlanTo.EnforceUpperCase = False
        Me.qtxtPlanTo.HasAssociateLabel = False
        Me.qtxtPlanTo.Location = New System.Drawing.Point(186, 221)
        Me.qtxtPlanTo.MaxLength = 4
        Me.qtxtPlanTo.MoneyPrecision = 2
        Me.qtxtPlanTo.Name = "qtxtPlanTo"
        Me.qtxtPlanTo.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlanTo.TabIndex = 46
        '
        'qtxtPlanFrom
        '
        Me.qtxtPlanFrom.AllowNegativeNumbers = False
        Me.qtxtPlanFrom.AssociateLabel = Nothing
        Me.qtxtPlanFrom.AssociateLabelAutoSize = False
        Me.qtxtPlanFrom.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlanFrom.AssociateLabelPadding = 0
        Me.qtxtPlanFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.nocaption
        Me.qtxtPlanFrom.AssociateLabelText = Nothing
        Me.qtxtPlanFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlanFrom.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlanFrom.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPlanFrom.ChangeBackColorOnFocus = True
        Me.qtxtPlanFrom.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.any
        Me.qtxtPlanFrom.Editable = True
        Me.qtxtPlanFrom.EnforceLowerCase = False
        Me.qtxtPlanFrom.EnforceNormalCase = False
        Me.qtxtPlanFrom.EnforceUpperCase = False
        Me.qtxtPlanFrom.HasAssociateLabel = False
        Me.qtxtPlanFrom.Location = New System.Drawing.Point(133, 221)
        Me.qtxtPlanFrom.MaxLength = 4
        Me.qtxtPlanFrom.MoneyPrecision = 2
        Me.qtxtPlanFrom.Name = "qtxtPlanFrom"
        Me.qtxtPlanFrom.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlanFrom.TabIndex = 45
        '
        'qtxtLevel5
        '
        Me.qtxtLevel5.AllowNegativeNumbers = False
        Me.qtxtLevel5.AssociateLabel = Nothing
        Me.qtxtLevel5.AssociateLabelAutoSize = False
        Me.qtxtLevel5.AssociateLabelHighlightOnFocus = False
        Me.qtxtLevel5.AssociateLabelPadding = 0
        Me.qtxtLevel5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.nocaption
        Me.qtxtLevel5.AssociateLabelText = Nothing
        Me.qtxtLevel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLevel5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLevel5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLevel5.ChangeBackColorOnFocus = True
        Me.qtxtLevel5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.any
        Me.qtxtLevel5.Editable = True
        Me.qtxtLevel5.EnforceLowerCase = False
        Me.qtxtLevel5.EnforceNormalCase = False
        Me.qtxtLevel5.EnforceUpperCase = False
        Me.qtxtLevel5.HasAssociateLabel = False
        Me.qtxtLevel5.Location = New System.Drawing.Point(611, 162)
        Me.qtxtLevel5.MaxLength = 4
        Me.qtxtLevel5.MoneyPrecision = 2
        Me.qtxtLevel5.Name = "qtxtLevel5"
        Me.qtxtLevel5.Size = New System.Drawing.Size(47, 20)
        Me.qtxtLevel5.TabIndex = 44
        '
        'qtxtPlan5
        '
        Me.qtxtPlan5.AllowNegativeNumbers = False
        Me.qtxtPlan5.AssociateLabel = Nothing
        Me.qtxtPlan5.AssociateLabelAutoSize = False
        Me.qtxtPlan5.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlan5.AssociateLabelPadding = 0
        Me.qtxtPlan5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.nocaption
        Me.qtxtPlan5.AssociateLabelText = Nothing
        Me.qtxtPlan5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPlan5.ChangeBackColorOnFocus = True
        Me.qtxtPlan5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.any
        Me.qtxtPlan5.Editable = True
        Me.qtxtPlan5.EnforceLowerCase = False
        Me.qtxtPlan5.EnforceNormalCase = False
        Me.qtxtPlan5.EnforceUpperCase = False
        Me.qtxtPlan5.HasAssociateLabel = False
        Me.qtxtPlan5.Location = New System.Drawing.Point(558, 162)
        Me.qtxtPlan5.MaxLength = 4
        Me.qtxtPlan5.MoneyPrecision = 2
        Me.qtxtPlan5.Name = "qtxtPlan5"
        Me.qtxtPlan5.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlan5.TabIndex = 42
        '
        'qtxtLevel4
        '
        Me.qtxtLevel4.AllowNegativeNumbers = False
        Me.qtxtLevel4.AssociateLabel = Nothing
        Me.qtxtLevel4.AssociateLabelAutoSize = False
        Me.qtxtLevel4.AssociateLabelHighlightOnFocus = False
        Me.qtxtLevel4.AssociateLabelPadding = 0
        Me.qtxtLevel4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.nocaption
        Me.qtxtLevel4.AssociateLabelText = Nothing
        Me.qtxtLevel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLevel4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLevel4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLevel4.ChangeBackColorOnFocus = True
        Me.qtxtLevel4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.any
        Me.qtxtLevel4.Editable = True
        Me.qtxtLevel4.EnforceLowerCase = False
        Me.qtxtLevel4.EnforceNormalCase = False
        Me.qtxtLevel4.EnforceUpperCase = False
        Me.qtxtLevel4.HasAssociateLabel = False
        Me.qtxtLevel4.Location = New System.Drawing.Point(505, 162)
        Me.qtxtLevel4.MaxLength = 4
        Me.qtxtLevel4.MoneyPrecision = 2
        Me.qtxtLevel4.Name = "qtxtLevel4"
        Me.qtxtLevel4.Size = New System.Drawing.Size(47, 20)
        Me.qtxtLevel4.TabIndex = 41
        '
        'qbttnDependentCode
        '
        Me.qbttnDependentCode.Location = New System.Drawing.Point(6, 411)
        Me.qbttnDependentCode.Name = "qbttnDependentCode"
        Me.qbttnDependentCode.Size = New System.Drawing.Size(26, 26)
        Me.qbttnDependentCode.TabIndex = 174
        Me.qbttnDependentCode.TabStop = False
        Me.qbttnDependentCode.UseVisualStyleBackColor = True
        '
        'qtxtPlan4
        '
        Me.qtxtPlan4.AllowNegativeNumbers = False
        Me.qtxtPlan4.AssociateLabel = Nothing
        Me.qtxtPlan4.AssociateLabelAutoSize = False
        Me.qtxtPlan4.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlan4.AssociateLabelPadding = 0
        Me.qtxtPlan4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.nocaption
        Me.qtxtPlan4.AssociateLabelText = Nothing
        Me.qtxtPlan4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPlan4.ChangeBackColorOnFocus = True
        Me.qtxtPlan4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.any
        Me.qtxtPlan4.Editable = True
        Me.qtxtPlan4.EnforceLowerCase = False
        Me.qtxtPlan4.EnforceNormalCase = False
        Me.qtxtPlan4.EnforceUpperCase = False
        Me.qtxtPlan4.HasAssociateLabel = False
        Me.qtxtPlan4.Location = New System.Drawing.Point(452, 162)
        Me.qtxtPlan4.MaxLength = 4
        Me.qtxtPlan4.MoneyPrecision = 2
        Me.qtxtPlan4.Name = "qtxtPlan4"
        Me.qtxtPlan4.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlan4.TabIndex = 39
        '
        'qtxtLevel3
        '
        Me.qtxtLevel3.AllowNegativeNumbers = False
        Me.qtxtLevel3.AssociateLabel = Nothing
        Me.qtxtLevel3.AssociateLabelAutoSize = False
        Me.qtxtLevel3.AssociateLabelHighlightOnFocus = False
        Me.qtxtLevel3.AssociateLabelPadding = 0
        Me.qtxtLevel3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.nocaption
        Me.qtxtLevel3.AssociateLabelText = Nothing
        Me.qtxtLevel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLevel3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLevel3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLevel3.ChangeBackColorOnFocus = True
        Me.qtxtLevel3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.any
        Me.qtxtLevel3.Editable = True
        Me.qtxtLevel3.EnforceLowerCase = False
        Me.qtxtLevel3.EnforceNormalCase = False
        Me.qtxtLevel3.EnforceUpperCase = False
        Me.qtxtLevel3.HasAssociateLabel = False
        Me.qtxtLevel3.Location = New System.Drawing.Point(398, 162)
        Me.qtxtLevel3.MaxLength = 4
        Me.qtxtLevel3.MoneyPrecision = 2
        Me.qtxtLevel3.Name = "qtxtLevel3"
        Me.qtxtLevel3.Size = New System.Drawing.Size(47, 20)
        Me.qtxtLevel3.TabIndex = 38
        '
        'qtxtPlan3
        '
        Me.qtxtPlan3.AllowNegativeNumbers = False
        Me.qtxtPlan3.AssociateLabel = Nothing
        Me.qtxtPlan3.AssociateLabelAutoSize = False
        Me.qtxtPlan3.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlan3.AssociateLabelPadding = 0
        Me.qtxtPlan3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.nocaption
        Me.qtxtPlan3.AssociateLabelText = Nothing
        Me.qtxtPlan3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPlan3.ChangeBackColorOnFocus = True
        Me.qtxtPlan3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.any
        Me.qtxtPlan3.Editable = True
        Me.qtxtPlan3.EnforceLowerCase = False
        Me.qtxtPlan3.EnforceNormalCase = False
        Me.qtxtPlan3.EnforceUpperCase = False
        Me.qtxtPlan3.HasAssociateLabel = False
        Me.qtxtPlan3.Location = New System.Drawing.Point(345, 162)
        Me.qtxtPlan3.MaxLength = 4
        Me.qtxtPlan3.MoneyPrecision = 2
        Me.qtxtPlan3.Name = "qtxtPlan3"
        Me.qtxtPlan3.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlan3.TabIndex = 36
        '
        'qtxtLevel2
        '
        Me.qtxtLevel2.AllowNegativeNumbers = False
        Me.qtxtLevel2.AssociateLabel = Nothing
        Me.qtxtLevel2.AssociateLabelAutoSize = False
        Me.qtxtLevel2.AssociateLabelHighlightOnFocus = False
        Me.qtxtLevel2.AssociateLabelPadding = 0
        Me.qtxtLevel2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.nocaption
        Me.qtxtLevel2.AssociateLabelText = Nothing
        Me.qtxtLevel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLevel2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLevel2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLevel2.ChangeBackColorOnFocus = True
        Me.qtxtLevel2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.any
        Me.qtxtLevel2.Editable = True
        Me.qtxtLevel2.EnforceLowerCase = False
        Me.qtxtLevel2.EnforceNormalCase = False
        Me.qtxtLevel2.EnforceUpperCase = False
        Me.qtxtLevel2.HasAssociateLabel = False
        Me.qtxtLevel2.Location = New System.Drawing.Point(292, 162)
        Me.qtxtLevel2.MaxLength = 4
        Me.qtxtLevel2.MoneyPrecision = 2
        Me.qtxtLevel2.Name = "qtxtLevel2"
        Me.qtxtLevel2.Size = New System.Drawing.Size(47, 20)
        Me.qtxtLevel2.TabIndex = 35
        '
        'qtxtPlan2
        '
        Me.qtxtPlan2.AllowNegativeNumbers = False
        Me.qtxtPlan2.AssociateLabel = Nothing
        Me.qtxtPlan2.AssociateLabelAutoSize = False
        Me.qtxtPlan2.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlan2.AssociateLabelPadding = 0
        Me.qtxtPlan2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.nocaption
        Me.qtxtPlan2.AssociateLabelText = Nothing
        Me.qtxtPlan2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPlan2.ChangeBackColorOnFocus = True
        Me.qtxtPlan2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.any
        Me.qtxtPlan2.Editable = True
        Me.qtxtPlan2.EnforceLowerCase = False
        Me.qtxtPlan2.EnforceNormalCase = False
        Me.qtxtPlan2.EnforceUpperCase = False
        Me.qtxtPlan2.HasAssociateLabel = False
        Me.qtxtPlan2.Location = New System.Drawing.Point(239, 162)
        Me.qtxtPlan2.MaxLength = 4
        Me.qtxtPlan2.MoneyPrecision = 2
        Me.qtxtPlan2.Name = "qtxtPlan2"
        Me.qtxtPlan2.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlan2.TabIndex = 33
        '
        'qtxtLevel1
        '
        Me.qtxtLevel1.AllowNegativeNumbers = False
        Me.qtxtLevel1.AssociateLabel = Nothing
        Me.qtxtLevel1.AssociateLabelAutoSize = False
        Me.qtxtLevel1.AssociateLabelHighlightOnFocus = False
        Me.qtxtLevel1.AssociateLabelPadding = 0
        Me.qtxtLevel1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.nocaption
        Me.qtxtLevel1.AssociateLabelText = Nothing
        Me.qtxtLevel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLevel1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLevel1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLevel1.ChangeBackColorOnFocus = True
        Me.qtxtLevel1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.any
        Me.qtxtLevel1.Editable = True
        Me.qtxtLevel1.EnforceLowerCase = False
        Me.qtxtLevel1.EnforceNormalCase = False
        Me.qtxtLevel1.EnforceUpperCase = False
        Me.qtxtLevel1.HasAssociateLabel = False
        Me.qtxtLevel1.Location = New System.Drawing.Point(186, 162)
        Me.qtxtLevel1.MaxLength = 4
        Me.qtxtLevel1.MoneyPrecision = 2
        Me.qtxtLevel1.Name = "qtxtLevel1"
        Me.qtxtLevel1.Size = New System.Drawing.Size(47, 20)
        Me.qtxtLevel1.TabIndex = 32
        '
        'TeltanorLabel42
        '
        Me.TeltanorLabel42.AutoSize = True
        Me.TeltanorLabel42.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel42.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel42.BorderWidth = 1.3!
        Me.TeltanorLabel42.Location = New System.Drawing.Point(177, 224)
        Me.TeltanorLabel42.Name = "TeltanorLabel42"
        Me.TeltanorLabel42.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel42.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel42.TabIndex = 173
        Me.TeltanorLabel42.Text = "/"
        Me.TeltanorLabel42.WillDrawBorder = True
        '
        'qbttnPlanRange
        '
        Me.qbttnPlanRange.Location = New System.Drawing.Point(34, 217)
        Me.qbttnPlanRange.Name = "qbttnPlanRange"
        Me.qbttnPlanRange.Size = New System.Drawing.Size(26, 26)
        Me.qbttnPlanRange.TabIndex = 172
        Me.qbttnPlanRange.TabStop = False
        Me.qbttnPlanRange.UseVisualStyleBackColor = True
        '
        'TeltanorLabel41
        '
        Me.TeltanorLabel41.AutoSize = True
        Me.TeltanorLabel41.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel41.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel41.BorderWidth = 1.3!
        Me.TeltanorLabel41.Location = New System.Drawing.Point(602, 165)
        Me.TeltanorLabel41.Name = "TeltanorLabel41"
        Me.TeltanorLabel41.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel41.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel41.TabIndex = 43
        Me.TeltanorLabel41.Text = "/"
        Me.TeltanorLabel41.WillDrawBorder = True
        '
        'TeltanorLabel40
        '
        Me.TeltanorLabel40.AutoSize = True
        Me.TeltanorLabel40.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel40.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel40.BorderWidth = 1.3!
        Me.TeltanorLabel40.Location = New System.Drawing.Point(496, 165)
        Me.TeltanorLabel40.Name = "TeltanorLabel40"
        Me.TeltanorLabel40.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel40.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel40.TabIndex = 40
        Me.TeltanorLabel40.Text = "/"
        Me.TeltanorLabel40.WillDrawBorder = True
        '
        'TeltanorLabel39
        '
        Me.TeltanorLabel39.AutoSize = True
        Me.TeltanorLabel39.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel39.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel39.BorderWidth = 1.3!
        Me.TeltanorLabel39.Location = New System.Drawing.Point(389, 165)
        Me.TeltanorLabel39.Name = "TeltanorLabel39"
        Me.TeltanorLabel39.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel39.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel39.TabIndex = 37
        Me.TeltanorLabel39.Text = "/"
        Me.TeltanorLabel39.WillDrawBorder = True
        '
        'TeltanorLabel38
        '
        Me.TeltanorLabel38.AutoSize = True
        Me.TeltanorLabel38.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel38.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel38.BorderWidth = 1.3!
        Me.TeltanorLabel38.Location = New System.Drawing.Point(283, 165)
        Me.TeltanorLabel38.Name = "TeltanorLabel38"
        Me.TeltanorLabel38.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel38.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel38.TabIndex = 34
        Me.TeltanorLabel38.Text = "/"
        Me.TeltanorLabel38.WillDrawBorder = True
        '
        'TeltanorLabel17
        '
        Me.TeltanorLabel17.AutoSize = True
        Me.TeltanorLabel17.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel17.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel17.BorderWidth = 1.3!
        Me.TeltanorLabel17.Location = New System.Drawing.Point(184, 196)
        Me.TeltanorLabel17.Name = "TeltanorLabel17"
        Me.TeltanorLabel17.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel17.Size = New System.Drawing.Size(118, 13)
        Me.TeltanorLabel17.TabIndex = 166
        Me.TeltanorLabel17.Text = "Select Plan Level Code"
        Me.TeltanorLabel17.WillDrawBorder = True
        '
        'TeltanorLabel18
        '
        Me.TeltanorLabel18.AutoSize = True
        Me.TeltanorLabel18.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel18.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel18.BorderWidth = 1.3!
        Me.TeltanorLabel18.Location = New System.Drawing.Point(37, 196)
        Me.TeltanorLabel18.Name = "TeltanorLabel18"
        Me.TeltanorLabel18.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel18.Size = New System.Drawing.Size(89, 13)
        Me.TeltanorLabel18.TabIndex = 164
        Me.TeltanorLabel18.Text = "Select Plan Code"
        Me.TeltanorLabel18.WillDrawBorder = True
        '
        'TeltanorLabel19
        '
        Me.TeltanorLabel19.AutoSize = True
        Me.TeltanorLabel19.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel19.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel19.BorderWidth = 1.3!
        Me.TeltanorLabel19.Location = New System.Drawing.Point(66, 224)
        Me.TeltanorLabel19.Name = "TeltanorLabel19"
        Me.TeltanorLabel19.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel19.Size = New System.Drawing.Size(63, 13)
        Me.TeltanorLabel19.TabIndex = 163
        Me.TeltanorLabel19.Text = "Plan Range"
        Me.TeltanorLabel19.WillDrawBorder = True
        '
        'TeltanorLabel20
        '
        Me.TeltanorLabel20.AutoSize = True
        Me.TeltanorLabel20.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel20.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel20.BorderWidth = 1.3!
        Me.TeltanorLabel20.Location = New System.Drawing.Point(177, 165)
        Me.TeltanorLabel20.Name = "TeltanorLabel20"
        Me.TeltanorLabel20.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel20.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel20.TabIndex = 31
        Me.TeltanorLabel20.Text = "/"
        Me.TeltanorLabel20.WillDrawBorder = True
        '
        'qbttnPlanCode
        '
        Me.qbttnPlanCode.Location = New System.Drawing.Point(133, 189)
        Me.qbttnPlanCode.Name = "qbttnPlanCode"
        Me.qbttnPlanCode.Size = New System.Drawing.Size(26, 26)
        Me.qbttnPlanCode.TabIndex = 165
        Me.qbttnPlanCode.TabStop = False
        Me.qbttnPlanCode.UseVisualStyleBackColor = True
        '
        'TeltanorLabel43
        '
        Me.TeltanorLabel43.AutoSize = True
        Me.TeltanorLabel43.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel43.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel43.BorderWidth = 1.3!
        Me.TeltanorLabel43.Location = New System.Drawing.Point(39, 165)
        Me.TeltanorLabel43.Name = "TeltanorLabel43"
        Me.TeltanorLabel43.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel43.Size = New System.Drawing.Size(87, 13)
        Me.TeltanorLabel43.TabIndex = 161
        Me.TeltanorLabel43.Text = "Plan Code/Level"
        Me.TeltanorLabel43.WillDrawBorder = True
        '
        'qbttnLevelCode
        '
        Me.qbttnLevelCode.Location = New System.Drawing.Point(308, 189)
        Me.qbttnLevelCode.Name = "qbttnLevelCode"
        Me.qbttnLevelCode.Size = New System.Drawing.Size(26, 26)
        Me.qbttnLevelCode.TabIndex = 167
        Me.qbttnLevelCode.TabStop = False
        Me.qbttnLevelCode.UseVisualStyleBackColor = True
        '
        'qtxtBenefitStatus5
        '
        Me.qtxtBenefitStatus5.AllowNegativeNumbers = False
        Me.qtxtBenefitStatus5.AssociateLabel = Nothing
        Me.qtxtBenefitStatus5.AssociateLabelAutoSize = False
        Me.qtxtBenefitStatus5.AssociateLabelHighlightOnFocus = False
        Me.qtxtBenefitStatus5.AssociateLabelPadding = 0
        Me.qtxtBenefitStatus5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.nocaption
        Me.qtxtBenefitStatus5.AssociateLabelText = Nothing
        Me.qtxtBenefitStatus5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBenefitStatus5.ChangeBackColorOnFocus = True
        Me.qtxtBenefitStatus5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.any
        Me.qtxtBenefitStatus5.Editable = True
        Me.qtxtBenefitStatus5.EnforceLowerCase = False
        Me.qtxtBenefitStatus5.EnforceNormalCase = False
        Me.qtxtBenefitStatus5.EnforceUpperCase = False
        Me.qtxtBenefitStatus5.HasAssociateLabel = False
        Me.qtxtBenefitStatus5.Location = New System.Drawing.Point(277, 136)
        Me.qtxtBenefitStatus5.MaxLength = 2
        Me.qtxtBenefitStatus5.MoneyPrecision = 2
        Me.qtxtBenefitStatus5.Name = "qtxtBenefitStatus5"
        Me.qtxtBenefitStatus5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBenefitStatus5.TabIndex = 19
        '
        'qtxtBenefitStatus4
        '
        Me.qtxtBenefitStatus4.AllowNegativeNumbers = False
        Me.qtxtBenefitStatus4.AssociateLabel = Nothing
        Me.qtxtBenefitStatus4.AssociateLabelAutoSize = False
        Me.qtxtBenefitStatus4.AssociateLabelHighlightOnFocus = False
        Me.qtxtBenefitStatus4.AssociateLabelPadding = 0
        Me.qtxtBenefitStatus4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.nocaption
        Me.qtxtBenefitStatus4.AssociateLabelText = Nothing
        Me.qtxtBenefitStatus4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBenefitStatus4.ChangeBackColorOnFocus = True
        Me.qtxtBenefitStatus4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.any
        Me.qtxtBenefitStatus4.Editable = True
        Me.qtxtBenefitStatus4.EnforceLowerCase = False
        Me.qtxtBenefitStatus4.EnforceNormalCase = False
        Me.qtxtBenefitStatus4.EnforceUpperCase = False
        Me.qtxtBenefitStatus4.HasAssociateLabel = False
        Me.qtxtBenefitStatus4.Location = New System.Drawing.Point(241, 136)
        Me.qtxtBenefitStatus4.MaxLength = 2
        Me.qtxtBenefitStatus4.MoneyPrecision = 2
        Me.qtxtBenefitStatus4.Name = "qtxtBenefitStatus4"
        Me.qtxtBenefitStatus4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBenefitStatus4.TabIndex = 18
        '
        'qtxtBenefitStatus3
        '
        Me.qtxtBenefitStatus3.AcceptsReturn = True
        Me.qtxtBenefitStatus3.AllowNegativeNumbers = False
        Me.qtxtBenefitStatus3.AssociateLabel = Nothing
        Me.qtxtBenefitStatus3.AssociateLabelAutoSize = False
        Me.qtxtBenefitStatus3.AssociateLabelHighlightOnFocus = False
        Me.qtxtBenefitStatus3.AssociateLabelPadding = 0
        Me.qtxtBenefitStatus3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.nocaption
        Me.qtxtBenefitStatus3.AssociateLabelText = Nothing
        Me.qtxtBenefitStatus3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBenefitStatus3.ChangeBackColorOnFocus = True
        Me.qtxtBenefitStatus3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.any
        Me.qtxtBenefitStatus3.Editable = True
        Me.qtxtBenefitStatus3.EnforceLowerCase = False
        Me.qtxtBenefitStatus3.EnforceNormalCase = False
        Me.qtxtBenefitStatus3.EnforceUpperCase = False
        Me.qtxtBenefitStatus3.HasAssociateLabel = False
        Me.qtxtBenefitStatus3.Location = New System.Drawing.Point(205, 136)
        Me.qtxtBenefitStatus3.MaxLength = 2
        Me.qtxtBenefitStatus3.MoneyPrecision = 2
        Me.qtxtBenefitStatus3.Name = "qtxtBenefitStatus3"
        Me.qtxtBenefitStatus3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBenefitStatus3.TabIndex = 17
        '
        'qtxtBenefitStatus2
        '
        Me.qtxtBenefitStatus2.AllowNegativeNumbers = False
        Me.qtxtBenefitStatus2.AssociateLabel = Nothing
        Me.qtxtBenefitStatus2.AssociateLabelAutoSize = False
        Me.qtxtBenefitStatus2.AssociateLabelHighlightOnFocus = False
        Me.qtxtBenefitStatus2.AssociateLabelPadding = 0
        Me.qtxtBenefitStatus2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.nocaption
        Me.qtxtBenefitStatus2.AssociateLabelText = Nothing
        Me.qtxtBenefitStatus2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBenefitStatus2.ChangeBackColorOnFocus = True
        Me.qtxtBenefitStatus2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.any
        Me.qtxtBenefitStatus2.Editable = True
        Me.qtxtBenefitStatus2.EnforceLowerCase = False
        Me.qtxtBenefitStatus2.EnforceNormalCase = False
        Me.qtxtBenefitStatus2.EnforceUpperCase = False
        Me.qtxtBenefitStatus2.HasAssociateLabel = False
        Me.qtxtBenefitStatus2.Location = New System.Drawing.Point(169, 136)
        Me.qtxtBenefitStatus2.MaxLength = 2
        Me.qtxtBenefitStatus2.MoneyPrecision = 2
        Me.qtxtBenefitStatus2.Name = "qtxtBenefitStatus2"
        Me.qtxtBenefitStatus2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBenefitStatus2.TabIndex = 16
        '
        'qtxtBenefitStatus1
        '
        Me.qtxtBenefitStatus1.AllowNegativeNumbers = False
        Me.qtxtBenefitStatus1.AssociateLabel = Nothing
        Me.qtxtBenefitStatus1.AssociateLabelAutoSize = False
        Me.qtxtBenefitStatus1.AssociateLabelHighlightOnFocus = False
        Me.qtxtBenefitStatus1.AssociateLabelPadding = 0
        Me.qtxtBenefitStatus1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.nocaption
        Me.qtxtBenefitStatus1.AssociateLabelText = Nothing
        Me.qtxtBenefitStatus1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBenefitStatus1.ChangeBackColorOnFocus = True
        Me.qtxtBenefitStatus1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.any
        Me.qtxtBenefitStatus1.Editable = True
        Me.qtxtBenefitStatus1.EnforceLowerCase = False
        Me.qtxtBenefitStatus1.EnforceNormalCase = False
        Me.qtxtBenefitStatus1.EnforceUpperCase = False
        Me.qtxtBenefitStatus1.HasAssociateLabel = False
        Me.qtxtBenefitStatus1.Location = New System.Drawing.Point(133, 136)
        Me.qtxtBenefitStatus1.MaxLength = 2
        Me.qtxtBenefitStatus1.MoneyPrecision = 2
        Me.qtxtBenefitStatus1.Name = "qtxtBenefitStatus1"
        Me.qtxtBenefitStatus1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBenefitStatus1.TabIndex = 15
        '
        'qtxtRC5
        '
        Me.qtxtRC5.AllowNegativeNumbers = False
        Me.qtxtRC5.AssociateLabel = Nothing
        Me.qtxtRC5.AssociateLabelAutoSize = False
        Me.qtxtRC5.AssociateLabelHighlightOnFocus = False
        Me.qtxtRC5.AssociateLabelPadding = 0
        Me.qtxtRC5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.nocaption
        Me.qtxtRC5.AssociateLabelText = Nothing
        Me.qtxtRC5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRC5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRC5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRC5.ChangeBackColorOnFocus = True
        Me.qtxtRC5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.any
        Me.qtxtRC5.Editable = True
        Me.qtxtRC5.EnforceLowerCase = False
        Me.qtxtRC5.EnforceNormalCase = False
        Me.qtxtRC5.EnforceUpperCase = False
        Me.qtxtRC5.HasAssociateLabel = False
        Me.qtxtRC5.Location = New System.Drawing.Point(580, 104)
        Me.qtxtRC5.MaxLength = 2
        Me.qtxtRC5.MoneyPrecision = 2
        Me.qtxtRC5.Name = "qtxtRC5"
        Me.qtxtRC5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtRC5.TabIndex = 14
        '
        'qtxtRC4
        '
        Me.qtxtRC4.AllowNegativeNumbers = False
        Me.qtxtRC4.AssociateLabel = Nothing
        Me.qtxtRC4.AssociateLabelAutoSize = False
        Me.qtxtRC4.AssociateLabelHighlightOnFocus = False
        Me.qtxtRC4.AssociateLabelPadding = 0
        Me.qtxtRC4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.nocaption
        Me.qtxtRC4.AssociateLabelText = Nothing
        Me.qtxtRC4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRC4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRC4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRC4.ChangeBackColorOnFocus = True
        Me.qtxtRC4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.any
        Me.qtxtRC4.Editable = True
        Me.qtxtRC4.EnforceLowerCase = False
        Me.qtxtRC4.EnforceNormalCase = False
        Me.qtxtRC4.EnforceUpperCase = False
        Me.qtxtRC4.HasAssociateLabel = False
        Me.qtxtRC4.Location = New System.Drawing.Point(544, 104)
        Me.qtxtRC4.MaxLength = 2
        Me.qtxtRC4.MoneyPrecision = 2
        Me.qtxtRC4.Name = "qtxtRC4"
        Me.qtxtRC4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtRC4.TabIndex = 13
        '
        'qtxtRC3
        '
        Me.qtxtRC3.AcceptsReturn = True
        Me.qtxtRC3.AllowNegativeNumbers = False
        Me.qtxtRC3.AssociateLabel = Nothing
        Me.qtxtRC3.AssociateLabelAutoSize = False
        Me.qtxtRC3.AssociateLabelHighlightOnFocus = False
        Me.qtxtRC3.AssociateLabelPadding = 0
        Me.qtxtRC3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.nocaption
        Me.qtxtRC3.AssociateLabelText = Nothing
        Me.qtxtRC3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRC3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRC3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRC3.ChangeBackColorOnFocus = True
        Me.qtxtRC3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.any
        Me.qtxtRC3.Editable = True
        Me.qtxtRC3.EnforceLowerCase = False
        Me.qtxtRC3.EnforceNormalCase = False
        Me.qtxtRC3.EnforceUpperCase = False
        Me.qtxtRC3.HasAssociateLabel = False
        Me.qtxtRC3.Location = New System.Drawing.Point(508, 104)
        Me.qtxtRC3.MaxLength = 2
        Me.qtxtRC3.MoneyPrecision = 2
        Me.qtxtRC3.Name = "qtxtRC3"
        Me.qtxtRC3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtRC3.TabIndex = 12
        '
        'qtxtRC2
        '
        Me.qtxtRC2.AllowNegativeNumbers = False
        Me.qtxtRC2.AssociateLabel = Nothing
        Me.qtxtRC2.AssociateLabelAutoSize = False
        Me.qtxtRC2.AssociateLabelHighlightOnFocus = False
        Me.qtxtRC2.AssociateLabelPadding = 0
        Me.qtxtRC2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.nocaption
        Me.qtxtRC2.AssociateLabelText = Nothing
        Me.qtxtRC2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRC2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRC2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRC2.ChangeBackColorOnFocus = True
        Me.qtxtRC2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.any
        Me.qtxtRC2.Editable = True
        Me.qtxtRC2.EnforceLowerCase = False
        Me.qtxtRC2.EnforceNormalCase = False
        Me.qtxtRC2.EnforceUpperCase = False
        Me.qtxtRC2.HasAssociateLabel = False
        Me.qtxtRC2.Location = New System.Drawing.Point(472, 104)
        Me.qtxtRC2.MaxLength = 2
        Me.qtxtRC2.MoneyPrecision = 2
        Me.qtxtRC2.Name = "qtxtRC2"
        Me.qtxtRC2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtRC2.TabIndex = 11
        '
        'qtxtRC1
        '
        Me.qtxtRC1.AllowNegativeNumbers = False
        Me.qtxtRC1.AssociateLabel = Nothing
        Me.qtxtRC1.AssociateLabelAutoSize = False
        Me.qtxtRC1.AssociateLabelHighlightOnFocus = False
        Me.qtxtRC1.AssociateLabelPadding = 0
        Me.qtxtRC1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.nocaption
        Me.qtxtRC1.AssociateLabelText = Nothing
        Me.qtxtRC1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRC1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRC1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRC1.ChangeBackColorOnFocus = True
        Me.qtxtRC1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.any
        Me.qtxtRC1.Editable = True
        Me.qtxtRC1.EnforceLowerCase = False
        Me.qtxtRC1.EnforceNormalCase = False
        Me.qtxtRC1.EnforceUpperCase = False
        Me.qtxtRC1.HasAssociateLabel = False
        Me.qtxtRC1.Location = New System.Drawing.Point(436, 104)
        Me.qtxtRC1.MaxLength = 2
        Me.qtxtRC1.MoneyPrecision = 2
        Me.qtxtRC1.Name = "qtxtRC1"
        Me.qtxtRC1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtRC1.TabIndex = 10
        '
        'qtxtBU5
        '
        Me.qtxtBU5.AllowNegativeNumbers = False
        Me.qtxtBU5.AssociateLabel = Nothing
        Me.qtxtBU5.AssociateLabelAutoSize = False
        Me.qtxtBU5.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU5.AssociateLabelPadding = 0
        Me.qtxtBU5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.nocaption
        Me.qtxtBU5.AssociateLabelText = Nothing
        Me.qtxtBU5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU5.ChangeBackColorOnFocus = True
        Me.qtxtBU5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.any
        Me.qtxtBU5.Editable = True
        Me.qtxtBU5.EnforceLowerCase = False
        Me.qtxtBU5.EnforceNormalCase = False
        Me.qtxtBU5.EnforceUpperCase = False
        Me.qtxtBU5.HasAssociateLabel = False
        Me.qtxtBU5.Location = New System.Drawing.Point(278, 103)
        Me.qtxtBU5.MaxLength = 2
        Me.qtxtBU5.MoneyPrecision = 2
        Me.qtxtBU5.Name = "qtxtBU5"
        Me.qtxtBU5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU5.TabIndex = 9
        '
        'qtxtBU4
        '
        Me.qtxtBU4.AllowNegativeNumbers = False
        Me.qtxtBU4.AssociateLabel = Nothing
        Me.qtxtBU4.AssociateLabelAutoSize = False
        Me.qtxtBU4.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU4.AssociateLabelPadding = 0
        Me.qtxtBU4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.nocaption
        Me.qtxtBU4.AssociateLabelText = Nothing
        Me.qtxtBU4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU4.ChangeBackColorOnFocus = True
        Me.qtxtBU4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.any
        Me.qtxtBU4.Editable = True
        Me.qtxtBU4.EnforceLowerCase = False
        Me.qtxtBU4.EnforceNormalCase = False
        Me.qtxtBU4.EnforceUpperCase = False
        Me.qtxtBU4.HasAssociateLabel = False
        Me.qtxtBU4.Location = New System.Drawing.Point(242, 103)
        Me.qtxtBU4.MaxLength = 2
        Me.qtxtBU4.MoneyPrecision = 2
        Me.qtxtBU4.Name = "qtxtBU4"
        Me.qtxtBU4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU4.TabIndex = 8
        '
        'qtxtBU3
        '
        Me.qtxtBU3.AcceptsReturn = True
        Me.qtxtBU3.AllowNegativeNumbers = False
        Me.qtxtBU3.AssociateLabel = Nothing
        Me.qtxtBU3.AssociateLabelAutoSize = False
        Me.qtxtBU3.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU3.AssociateLabelPadding = 0
        Me.qtxtBU3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.nocaption
        Me.qtxtBU3.AssociateLabelText = Nothing
        Me.qtxtBU3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU3.ChangeBackColorOnFocus = True
        Me.qtxtBU3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.any
        Me.qtxtBU3.Editable = True
        Me.qtxtBU3.EnforceLowerCase = False
        Me.qtxtBU3.EnforceNormalCase = False
        Me.qtxtBU3.EnforceUpperCase = False
        Me.qtxtBU3.HasAssociateLabel = False
        Me.qtxtBU3.Location = New System.Drawing.Point(206, 103)
        Me.qtxtBU3.MaxLength = 2
        Me.qtxtBU3.MoneyPrecision = 2
        Me.qtxtBU3.Name = "qtxtBU3"
        Me.qtxtBU3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU3.TabIndex = 7
        '
        'qtxtBU2
        '
        Me.qtxtBU2.AllowNegativeNumbers = False
        Me.qtxtBU2.AssociateLabel = Nothing
        Me.qtxtBU2.AssociateLabelAutoSize = False
        Me.qtxtBU2.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU2.AssociateLabelPadding = 0
        Me.qtxtBU2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.nocaption
        Me.qtxtBU2.AssociateLabelText = Nothing
        Me.qtxtBU2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU2.ChangeBackColorOnFocus = True
        Me.qtxtBU2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.any
        Me.qtxtBU2.Editable = True
        Me.qtxtBU2.EnforceLowerCase = False
        Me.qtxtBU2.EnforceNormalCase = False
        Me.qtxtBU2.EnforceUpperCase = False
        Me.qtxtBU2.HasAssociateLabel = False
        Me.qtxtBU2.Location = New System.Drawing.Point(170, 103)
        Me.qtxtBU2.MaxLength = 2
        Me.qtxtBU2.MoneyPrecision = 2
        Me.qtxtBU2.Name = "qtxtBU2"
        Me.qtxtBU2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU2.TabIndex = 6
        '
        'qtxtBU1
        '
        Me.qtxtBU1.AllowNegativeNumbers = False
        Me.qtxtBU1.AssociateLabel = Nothing
        Me.qtxtBU1.AssociateLabelAutoSize = False
        Me.qtxtBU1.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU1.AssociateLabelPadding = 0
        Me.qtxtBU1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.nocaption
        Me.qtxtBU1.AssociateLabelText = Nothing
        Me.qtxtBU1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU1.ChangeBackColorOnFocus = True
        Me.qtxtBU1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.any
        Me.qtxtBU1.Editable = True
        Me.qtxtBU1.EnforceLowerCase = False
        Me.qtxtBU1.EnforceNormalCase = False
        Me.qtxtBU1.EnforceUpperCase = False
        Me.qtxtBU1.HasAssociateLabel = False
        Me.qtxtBU1.Location = New System.Drawing.Point(134, 103)
        Me.qtxtBU1.MaxLength = 2
        Me.qtxtBU1.MoneyPrecision = 2
        Me.qtxtBU1.Name = "qtxtBU1"
        Me.qtxtBU1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU1.TabIndex = 5
        '
        'TeltanorLabel24
        '
        Me.TeltanorLabel24.AutoSize = True
        Me.TeltanorLabel24.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel24.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel24.BorderWidth = 1.3!
        Me.TeltanorLabel24.Location = New System.Drawing.Point(57, 139)
        Me.TeltanorLabel24.Name = "TeltanorLabel24"
        Me.TeltanorLabel24.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel24.Size = New System.Drawing.Size(73, 13)
        Me.TeltanorLabel24.TabIndex = 118
        Me.TeltanorLabel24.Text = "Benefit Status"
        Me.TeltanorLabel24.WillDrawBorder = True
        '
        'qbttnRC
        '
        Me.qbttnRC.Location = New System.Drawing.Point(332, 100)
        Me.qbttnRC.Name = "qbttnRC"
        Me.qbttnRC.Size = New System.Drawing.Size(26, 26)
        Me.qbttnRC.TabIndex = 117
        Me.qbttnRC.TabStop = False
        Me.qbttnRC.UseVisualStyleBackColor = True
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = True
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = 1.3!
        Me.TeltanorLabel2.Location = New System.Drawing.Point(364, 107)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(67, 13)
        Me.TeltanorLabel2.TabIndex = 116
        Me.TeltanorLabel2.Text = "Report Code"
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'qbttnBenefitStatus
        '
        Me.qbttnBenefitStatus.Location = New System.Drawing.Point(6, 132)
        Me.qbttnBenefitStatus.Name = "qbttnBenefitStatus"
        Me.qbttnBenefitStatus.Size = New System.Drawing.Size(26, 26)
        Me.qbttnBenefitStatus.TabIndex = 119
        Me.qbttnBenefitStatus.TabStop = False
        Me.qbttnBenefitStatus.UseVisualStyleBackColor = True
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(47, 107)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(79, 13)
        Me.TeltanorLabel1.TabIndex = 114
        Me.TeltanorLabel1.Text = "Bargaining Unit"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'qcmbDependentCodeInclude
        '
        Me.qcmbDependentCodeInclude.AssociateLabel = Nothing
        Me.qcmbDependentCodeInclude.AssociateLabelAutoSize = False
        Me.qcmbDependentCodeInclude.AssociateLabelHighlightOnFocus = False
        Me.qcmbDependentCodeInclude.AssociateLabelPadding = 0
        Me.qcmbDependentCodeInclude.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.nocaption
        Me.qcmbDependentCodeInclude.AssociateLabelText = Nothing
        Me.qcmbDependentCodeInclude.BackColor = System.Drawing.Color.White
        Me.qcmbDependentCodeInclude.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbDependentCodeInclude.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbDependentCodeInclude.Editable = True
        Me.qcmbDependentCodeInclude.FormattingEnabled = True
        Me.qcmbDependentCodeInclude.GrowOnGotFocus = False
        Me.qcmbDependentCodeInclude.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.grows
        Me.qcmbDependentCodeInclude.HasAssociateLabel = False
        Me.qcmbDependentCodeInclude.IsMasterFile = False
        Me.qcmbDependentCodeInclude.Location = New System.Drawing.Point(134, 441)
        Me.qcmbDependentCodeInclude.Name = "qcmbDependentCodeInclude"
        Me.qcmbDependentCodeInclude.Size = New System.Drawing.Size(119, 21)
        Me.qcmbDependentCodeInclude.TabIndex = 72
        '
        'TeltanorLabel10
        '
        Me.TeltanorLabel10.AutoSize = True
        Me.TeltanorLabel10.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel10.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel10.BorderWidth = 1.3!
        Me.TeltanorLabel10.Location = New System.Drawing.Point(169, 385)
        Me.TeltanorLabel10.Name = "TeltanorLabel10"
        Me.TeltanorLabel10.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel10.Size = New System.Drawing.Size(84, 13)
        Me.TeltanorLabel10.TabIndex = 74
        Me.TeltanorLabel10.Text = "as of date range"
        Me.TeltanorLabel10.WillDrawBorder = True
        '
        'qbttnBU
        '
        Me.qbttnBU.Location = New System.Drawing.Point(6, 100)
        Me.qbttnBU.Name = "qbttnBU"
        Me.qbttnBU.Size = New System.Drawing.Size(26, 26)
        Me.qbttnBU.TabIndex = 115
        Me.qbttnBU.TabStop = False
        Me.qbttnBU.UseVisualStyleBackColor = True
        '
        'TeltanorLabel22
        '
        Me.TeltanorLabel22.AutoSize = True
        Me.TeltanorLabel22.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel22.BorderWidth = 1.3!
        Me.TeltanorLabel22.Location = New System.Drawing.Point(65, 14)
        Me.TeltanorLabel22.Name = "TeltanorLabel22"
        Me.TeltanorLabel22.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.Size = New System.Drawing.Size(62, 13)
        Me.TeltanorLabel22.TabIndex = 57
        Me.TeltanorLabel22.Text = "Report Title"
        Me.TeltanorLabel22.WillDrawBorder = True
        '
        'qcmbBxDependentSort
        '
        Me.qcmbBxDependentSort.AssociateLabel = Nothing
        Me.qcmbBxDependentSort.AssociateLabelAutoSize = False
        Me.qcmbBxDependentSort.AssociateLabelHighlightOnFocus = False
        Me.qcmbBxDependentSort.AssociateLabelPadding = 0
        Me.qcmbBxDependentSort.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.nocaption
        Me.qcmbBxDependentSort.AssociateLabelText = Nothing
        Me.qcmbBxDependentSort.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbBxDependentSort.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbBxDependentSort.BackColor = System.Drawing.Color.White
        Me.qcmbBxDependentSort.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBxDependentSort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbBxDependentSort.Editable = True
        Me.qcmbBxDependentSort.FormattingEnabled = True
        Me.qcmbBxDependentSort.GrowOnGotFocus = False
        Me.qcmbBxDependentSort.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.doesnotgrow
        Me.qcmbBxDependentSort.HasAssociateLabel = False
        Me.qcmbBxDependentSort.IsMasterFile = False
        Me.qcmbBxDependentSort.Items.AddRange(New Object() {"L - Leave group", "A - Alpha"})
        Me.qcmbBxDependentSort.Location = New System.Drawing.Point(135, 65)
        Me.qcmbBxDependentSort.Name = "qcmbBxDependentSort"
        Me.qcmbBxDependentSort.Size = New System.Drawing.Size(238, 21)
        Me.qcmbBxDependentSort.TabIndex = 4
        '
        'qdateBirthStart
        '
        Me.qdateBirthStart.AssociateLabel = Nothing
        Me.qdateBirthStart.AssociateLabelAutoSize = False
        Me.qdateBirthStart.AssociateLabelHighlightOnFocus = False
        Me.qdateBirthStart.AssociateLabelPadding = 0
        Me.qdateBirthStart.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.nocaption
        Me.qdateBirthStart.AssociateLabelText = Nothing
        Me.qdateBirthStart.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateBirthStart.CustomFormat = "MM/dd/yyyy"
        Me.qdateBirthStart.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.usecurrentdate
        Me.qdateBirthStart.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.mmddyyyy
        Me.qdateBirthStart.Editable = True
        Me.qdateBirthStart.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateBirthStart.HasAssociateLabel = False
        Me.qdateBirthStart.Location = New System.Drawing.Point(258, 382)
        Me.qdateBirthStart.Name = "qdateBirthStart"
        Me.qdateBirthStart.Size = New System.Drawing.Size(98, 20)
        Me.qdateBirthStart.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.blank
        Me.qdateBirthStart.TabIndex = 60
        Me.qdateBirthStart.TabStop = False
        Me.qdateBirthStart.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'qtbAge
        '
        Me.qtbAge.AcceptsReturn = True
        Me.qtbAge.AllowNegativeNumbers = False
        Me.qtbAge.AssociateLabel = Nothing
        Me.qtbAge.AssociateLabelAutoSize = False
        Me.qtbAge.AssociateLabelHighlightOnFocus = False
        Me.qtbAge.AssociateLabelPadding = 0
        Me.qtbAge.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.nocaption
        Me.qtbAge.AssociateLabelText = Nothing
        Me.qtbAge.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbAge.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtbAge.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtbAge.ChangeBackColorOnFocus = True
        Me.qtbAge.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.any
        Me.qtbAge.Editable = True
        Me.qtbAge.EnforceLowerCase = False
        Me.qtbAge.EnforceNormalCase = False
        Me.qtbAge.EnforceUpperCase = False
        Me.qtbAge.HasAssociateLabel = False
        Me.qtbAge.Location = New System.Drawing.Point(133, 382)
        Me.qtbAge.MaxLength = 2
        Me.qtbAge.MoneyPrecision = 2
        Me.qtbAge.Name = "qtbAge"
        Me.qtbAge.Size = New System.Drawing.Size(30, 20)
        Me.qtbAge.TabIndex = 59
        '
        'qdateBirthEnd
        '
        Me.qdateBirthEnd.AssociateLabel = Nothing
        Me.qdateBirthEnd.AssociateLabelAutoSize = False
        Me.qdateBirthEnd.AssociateLabelHighlightOnFocus = False
        Me.qdateBirthEnd.AssociateLabelPadding = 0
        Me.qdateBirthEnd.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.nocaption
        Me.qdateBirthEnd.AssociateLabelText = Nothing
        Me.qdateBirthEnd.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateBirthEnd.CustomFormat = "MM/dd/yyyy"
        Me.qdateBirthEnd.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.usecurrentdate
        Me.qdateBirthEnd.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.mmddyyyy
        Me.qdateBirthEnd.Editable = True
        Me.qdateBirthEnd.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateBirthEnd.HasAssociateLabel = False
        Me.qdateBirthEnd.Location = New System.Drawing.Point(380, 381)
        Me.qdateBirthEnd.Name = "qdateBirthEnd"
        Me.qdateBirthEnd.Size = New System.Drawing.Size(94, 20)
        Me.qdateBirthEnd.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.blank
        Me.qdateBirthEnd.TabIndex = 61
        Me.qdateBirthEnd.TabStop = False
        Me.qdateBirthEnd.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'TeltanorLabel7
        '
        Me.TeltanorLabel7.AutoSize = True
        Me.TeltanorLabel7.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel7.BorderWidth = 1.3!
        Me.TeltanorLabel7.Location = New System.Drawing.Point(44, 68)
        Me.TeltanorLabel7.Name = "TeltanorLabel7"
        Me.TeltanorLabel7.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.Size = New System.Drawing.Size(82, 13)
        Me.TeltanorLabel7.TabIndex = 67
        Me.TeltanorLabel7.Text = "Dependent Sort"
        Me.TeltanorLabel7.WillDrawBorder = True
        '
        'qdtpPlanDate
        '
        Me.qdtpPlanDate.AssociateLabel = Nothing
        Me.qdtpPlanDate.AssociateLabelAutoSize = False
        Me.qdtpPlanDate.AssociateLabelHighlightOnFocus = False
        Me.qdtpPlanDate.AssociateLabelPadding = 0
        Me.qdtpPlanDate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.nocaption
        Me.qdtpPlanDate.AssociateLabelText = Nothing
        Me.qdtpPlanDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdtpPlanDate.CustomFormat = "MM/dd/yyyy"
        Me.qdtpPlanDate.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.usecurrentdate
        Me.qdtpPlanDate.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.mmddyyyy
        Me.qdtpPlanDate.Editable = True
        Me.qdtpPlanDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdtpPlanDate.HasAssociateLabel = False
        Me.qdtpPlanDate.Location = New System.Drawing.Point(133, 273)
        Me.qdtpPlanDate.Name = "qdtpPlanDate"
        Me.qdtpPlanDate.Size = New System.Drawing.Size(98, 20)
        Me.qdtpPlanDate.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.blank
        Me.qdtpPlanDate.TabIndex = 52
        Me.qdtpPlanDate.TabStop = False
        Me.qdtpPlanDate.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'TeltanorLabel9
        '
        Me.TeltanorLabel9.AutoSize = True
        Me.TeltanorLabel9.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel9.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel9.BorderWidth = 1.3!
        Me.TeltanorLabel9.Location = New System.Drawing.Point(362, 385)
        Me.TeltanorLabel9.Name = "TeltanorLabel9"
        Me.TeltanorLabel9.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel9.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel9.TabIndex = 72
        Me.TeltanorLabel9.Text = "-"
        Me.TeltanorLabel9.WillDrawBorder = True
        '
        'qcmbBxSort
        '
        Me.qcmbBxSort.AssociateLabel = Nothing
        Me.qcmbBxSort.AssociateLabelAutoSize = False
        Me.qcmbBxSort.AssociateLabelHighlightOnFocus = False
        Me.qcmbBxSort.AssociateLabelPadding = 0
        Me.qcmbBxSort.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.nocaption
        Me.qcmbBxSort.AssociateLabelText = Nothing
        Me.qcmbBxSort.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbBxSort.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbBxSort.BackColor = System.Drawing.Color.White
        Me.qcmbBxSort.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBxSort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbBxSort.Editable = True
        Me.qcmbBxSort.FormattingEnabled = True
        Me.qcmbBxSort.GrowOnGotFocus = False
        Me.qcmbBxSort.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.doesnotgrow
        Me.qcmbBxSort.HasAssociateLabel = False
        Me.qcmbBxSort.IsMasterFile = False
        Me.qcmbBxSort.Items.AddRange(New Object() {"L - Leave group", "A - Alpha"})
        Me.qcmbBxSort.Location = New System.Drawing.Point(135, 38)
        Me.qcmbBxSort.Name = "qcmbBxSort"
        Me.qcmbBxSort.Size = New System.Drawing.Size(238, 21)
        Me.qcmbBxSort.TabIndex = 3
        '
        'TeltanorLabel21
        '
        Me.TeltanorLabel21.AutoSize = True
        Me.TeltanorLabel21.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel21.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel21.BorderWidth = 1.3!
        Me.TeltanorLabel21.Location = New System.Drawing.Point(87, 41)
        Me.TeltanorLabel21.Name = "TeltanorLabel21"
        Me.TeltanorLabel21.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel21.Size = New System.Drawing.Size(40, 13)
        Me.TeltanorLabel21.TabIndex = 59
        Me.TeltanorLabel21.Text = "Sort by"
        Me.TeltanorLabel21.WillDrawBorder = True
        '
        'qtxtBxRpTitle
        '
        Me.qtxtBxRpTitle.AllowNegativeNumbers = False
        Me.qtxtBxRpTitle.AssociateLabel = Nothing
        Me.qtxtBxRpTitle.AssociateLabelAutoSize = False
        Me.qtxtBxRpTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxRpTitle.AssociateLabelPadding = 0
        Me.qtxtBxRpTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.nocaption
        Me.qtxtBxRpTitle.AssociateLabelText = Nothing
        Me.qtxtBxRpTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxRpTitle.ChangeBackColorOnFocus = True
        Me.qtxtBxRpTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.any
        Me.qtxtBxRpTitle.Editable = True
        Me.qtxtBxRpTitle.EnforceLowerCase = False
        Me.qtxtBxRpTitle.EnforceNormalCase = False
        Me.qtxtBxRpTitle.EnforceUpperCase = False
        Me.qtxtBxRpTitle.HasAssociateLabel = False
        Me.qtxtBxRpTitle.Location = New System.Drawing.Point(134, 11)
        Me.qtxtBxRpTitle.MaxLength = 30
        Me.qtxtBxRpTitle.MoneyPrecision = 2
        Me.qtxtBxRpTitle.Name = "qtxtBxRpTitle"
        Me.qtxtBxRpTitle.Size = New System.Drawing.Size(460, 20)
        Me.qtxtBxRpTitle.TabIndex = 2
        '
        'TeltanorLabel8
        '
        Me.TeltanorLabel8.AutoSize = True
        Me.TeltanorLabel8.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel8.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel8.BorderWidth = 1.3!
        Me.TeltanorLabel8.Location = New System.Drawing.Point(33, 385)
        Me.TeltanorLabel8.Name = "TeltanorLabel8"
        Me.TeltanorLabel8.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel8.Size = New System.Drawing.Size(92, 13)
        Me.TeltanorLabel8.TabIndex = 69
        Me.TeltanorLabel8.Text = "Age Greater Than"
        Me.TeltanorLabel8.WillDrawBorder = True
        '
        'qcmbPrintAddressPhone
        '
        Me.qcmbPrintAddressPhone.AssociateLabel = Nothing
        Me.qcmbPrintAddressPhone.AssociateLabelAutoSize = False
        Me.qcmbPrintAddressPhone.AssociateLabelHighlightOnFocus = False
        Me.qcmbPrintAddressPhone.AssociateLabelPadding = 0
        Me.qcmbPrintAddressPhone.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.nocaption
        Me.qcmbPrintAddressPhone.AssociateLabelText = Nothing
        Me.qcmbPrintAddressPhone.BackColor = System.Drawing.Color.White
        Me.qcmbPrintAddressPhone.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbPrintAddressPhone.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbPrintAddressPhone.Editable = True
        Me.qcmbPrintAddressPhone.FormattingEnabled = True
        Me.qcmbPrintAddressPhone.GrowOnGotFocus = False
        Me.qcmbPrintAddressPhone.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.doesnotgrow
        Me.qcmbPrintAddressPhone.HasAssociateLabel = False
        Me.qcmbPrintAddressPhone.IsMasterFile = False
        Me.qcmbPrintAddressPhone.Location = New System.Drawing.Point(133, 495)
        Me.qcmbPrintAddressPhone.Name = "qcmbPrintAddressPhone"
        Me.qcmbPrintAddressPhone.Size = New System.Drawing.Size(53, 21)
        Me.qcmbPrintAddressPhone.TabIndex = 74
        '
        'TeltanorLabel6
        '
        Me.TeltanorLabel6.AutoSize = True
        Me.TeltanorLabel6.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel6.BorderWidth = 1.3!
        Me.TeltanorLabel6.Location = New System.Drawing.Point(39, 247)
        Me.TeltanorLabel6.Name = "TeltanorLabel6"
        Me.TeltanorLabel6.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.Size = New System.Drawing.Size(86, 13)
        Me.TeltanorLabel6.TabIndex = 66
        Me.TeltanorLabel6.Text = "Vendor Numbers"
        Me.TeltanorLabel6.WillDrawBorder = True
        '
        'TeltanorLabel32
        '
        Me.TeltanorLabel32.AutoSize = True
        Me.TeltanorLabel32.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel32.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel32.BorderWidth = 1.3!
        Me.TeltanorLabel32.Location = New System.Drawing.Point(309, 302)
        Me.TeltanorLabel32.Name = "TeltanorLabel32"
        Me.TeltanorLabel32.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel32.Size = New System.Drawing.Size(33, 13)
        Me.TeltanorLabel32.TabIndex = 42
        Me.TeltanorLabel32.Text = "Other"
        Me.TeltanorLabel32.WillDrawBorder = True
        '
        'TeltanorLabel5
        '
        Me.TeltanorLabel5.AutoSize = True
        Me.TeltanorLabel5.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel5.BorderWidth = 1.3!
        Me.TeltanorLabel5.Location = New System.Drawing.Point(33, 418)
        Me.TeltanorLabel5.Name = "TeltanorLabel5"
        Me.TeltanorLabel5.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.Size = New System.Drawing.Size(93, 13)
        Me.TeltanorLabel5.TabIndex = 56
        Me.TeltanorLabel5.Text = "Dependent Codes"
        Me.TeltanorLabel5.WillDrawBorder = True
        '
        'qcmbCobra
        '
        Me.qcmbCobra.AssociateLabel = Nothing
        Me.qcmbCobra.AssociateLabelAutoSize = False
        Me.qcmbCobra.AssociateLabelHighlightOnFocus = False
        Me.qcmbCobra.AssociateLabelPadding = 0
        Me.qcmbCobra.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.nocaption
        Me.qcmbCobra.AssociateLabelText = Nothing
        Me.qcmbCobra.BackColor = System.Drawing.Color.White
        Me.qcmbCobra.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbCobra.Editable = True
        Me.qcmbCobra.FormattingEnabled = True
        Me.qcmbCobra.GrowOnGotFocus = False
        Me.qcmbCobra.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.doesnotgrow
        Me.qcmbCobra.HasAssociateLabel = False
        Me.qcmbCobra.IsMasterFile = False
        Me.qcmbCobra.Location = New System.Drawing.Point(240, 299)
        Me.qcmbCobra.Name = "qcmbCobra"
        Me.qcmbCobra.Size = New System.Drawing.Size(53, 21)
        Me.qcmbCobra.TabIndex = 54
        '
        'TeltanorLabel23
        '
        Me.TeltanorLabel23.AutoSize = True
        Me.TeltanorLabel23.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel23.BorderWidth = 1.3!
        Me.TeltanorLabel23.Location = New System.Drawing.Point(39, 277)
        Me.TeltanorLabel23.Name = "TeltanorLabel23"
        Me.TeltanorLabel23.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.Size = New System.Drawing.Size(88, 13)
        Me.TeltanorLabel23.TabIndex = 36
        Me.TeltanorLabel23.Text = "Plan Cutoff  Date"
        Me.TeltanorLabel23.WillDrawBorder = True
        '
        'TeltanorLabel25
        '
        Me.TeltanorLabel25.AutoSize = True
        Me.TeltanorLabel25.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel25.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel25.BorderWidth = 1.3!
        Me.TeltanorLabel25.Location = New System.Drawing.Point(45, 357)
        Me.TeltanorLabel25.Name = "TeltanorLabel25"
        Me.TeltanorLabel25.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel25.Size = New System.Drawing.Size(80, 13)
        Me.TeltanorLabel25.TabIndex = 50
        Me.TeltanorLabel25.Text = "Active/Inactive"
        Me.TeltanorLabel25.WillDrawBorder = True
        '
        'qcmbActive
        '
        Me.qcmbActive.AssociateLabel = Nothing
        Me.qcmbActive.AssociateLabelAutoSize = False
        Me.qcmbActive.AssociateLabelHighlightOnFocus = False
        Me.qcmbActive.AssociateLabelPadding = 0
        Me.qcmbActive.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.nocaption
        Me.qcmbActive.AssociateLabelText = Nothing
        Me.qcmbActive.BackColor = System.Drawing.Color.White
        Me.qcmbActive.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbActive.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbActive.Editable = True
        Me.qcmbActive.FormattingEnabled = True
        Me.qcmbActive.GrowOnGotFocus = False
        Me.qcmbActive.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.doesnotgrow
        Me.qcmbActive.HasAssociateLabel = False
        Me.qcmbActive.IsMasterFile = False
        Me.qcmbActive.Location = New System.Drawing.Point(134, 354)
        Me.qcmbActive.Name = "qcmbActive"
        Me.qcmbActive.Size = New System.Drawing.Size(88, 21)
        Me.qcmbActive.TabIndex = 58
        '
        'TeltanorLabel30
        '
        Me.TeltanorLabel30.AutoSize = True
        Me.TeltanorLabel30.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel30.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel30.BorderWidth = 1.3!
        Me.TeltanorLabel30.Location = New System.Drawing.Point(199, 302)
        Me.TeltanorLabel30.Name = "TeltanorLabel30"
        Me.TeltanorLabel30.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel30.Size = New System.Drawing.Size(35, 13)
        Me.TeltanorLabel30.TabIndex = 44
        Me.TeltanorLabel30.Text = "Cobra"
        Me.TeltanorLabel30.WillDrawBorder = True
        '
        'TeltanorLabel26
        '
        Me.TeltanorLabel26.AutoSize = True
        Me.TeltanorLabel26.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel26.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel26.BorderWidth = 1.3!
        Me.TeltanorLabel26.Location = New System.Drawing.Point(45, 471)
        Me.TeltanorLabel26.Name = "TeltanorLabel26"
        Me.TeltanorLabel26.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel26.Size = New System.Drawing.Size(80, 13)
        Me.TeltanorLabel26.TabIndex = 53
        Me.TeltanorLabel26.Text = "Print Comments"
        Me.TeltanorLabel26.WillDrawBorder = True
        '
        'TeltanorLabel31
        '
        Me.TeltanorLabel31.AutoSize = True
        Me.TeltanorLabel31.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel31.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel31.BorderWidth = 1.3!
        Me.TeltanorLabel31.Location = New System.Drawing.Point(192, 331)
        Me.TeltanorLabel31.Name = "TeltanorLabel31"
        Me.TeltanorLabel31.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel31.Size = New System.Drawing.Size(38, 13)
        Me.TeltanorLabel31.TabIndex = 48
        Me.TeltanorLabel31.Text = "D Flag"
        Me.TeltanorLabel31.WillDrawBorder = True
        '
        'qcmbComments
        '
        Me.qcmbComments.AssociateLabel = Nothing
        Me.qcmbComments.AssociateLabelAutoSize = False
        Me.qcmbComments.AssociateLabelHighlightOnFocus = False
        Me.qcmbComments.AssociateLabelPadding = 0
        Me.qcmbComments.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.nocaption
        Me.qcmbComments.AssociateLabelText = Nothing
        Me.qcmbComments.BackColor = System.Drawing.Color.White
        Me.qcmbComments.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbComments.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbComments.Editable = True
        Me.qcmbComments.FormattingEnabled = True
        Me.qcmbComments.GrowOnGotFocus = False
        Me.qcmbComments.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.doesnotgrow
        Me.qcmbComments.HasAssociateLabel = False
        Me.qcmbComments.IsMasterFile = False
        Me.qcmbComments.Location = New System.Drawing.Point(133, 468)
        Me.qcmbComments.Name = "qcmbComments"
        Me.qcmbComments.Size = New System.Drawing.Size(53, 21)
        Me.qcmbComments.TabIndex = 73
        '
        'qtxtDFlag
        '
        Me.qtxtDFlag.AllowNegativeNumbers = False
        Me.qtxtDFlag.AssociateLabel = Nothing
        Me.qtxtDFlag.AssociateLabelAutoSize = False
        Me.qtxtDFlag.AssociateLabelHighlightOnFocus = False
        Me.qtxtDFlag.AssociateLabelPadding = 0
        Me.qtxtDFlag.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.nocaption
        Me.qtxtDFlag.AssociateLabelText = Nothing
        Me.qtxtDFlag.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDFlag.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDFlag.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDFlag.ChangeBackColorOnFocus = True
        Me.qtxtDFlag.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.any
        Me.qtxtDFlag.Editable = True
        Me.qtxtDFlag.EnforceLowerCase = False
        Me.qtxtDFlag.EnforceNormalCase = False
        Me.qtxtDFlag.EnforceUpperCase = False
        Me.qtxtDFlag.HasAssociateLabel = False
        Me.qtxtDFlag.Location = New System.Drawing.Point(239, 328)
        Me.qtxtDFlag.MaxLength = 1
        Me.qtxtDFlag.MoneyPrecision = 2
        Me.qtxtDFlag.Name = "qtxtDFlag"
        Me.qtxtDFlag.Size = New System.Drawing.Size(30, 20)
        Me.qtxtDFlag.TabIndex = 57
        '
        'qcmbOther
        '
        Me.qcmbOther.AssociateLabel = Nothing
        Me.qcmbOther.AssociateLabelAutoSize = False
        Me.qcmbOther.AssociateLabelHighlightOnFocus = False
        Me.qcmbOther.AssociateLabelPadding = 0
        Me.qcmbOther.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.nocaption
        Me.qcmbOther.AssociateLabelText = Nothing
        Me.qcmbOther.BackColor = System.Drawing.Color.White
        Me.qcmbOther.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbOther.Editable = True
        Me.qcmbOther.FormattingEnabled = True
        Me.qcmbOther.GrowOnGotFocus = False
        Me.qcmbOther.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.doesnotgrow
        Me.qcmbOther.HasAssociateLabel = False
        Me.qcmbOther.IsMasterFile = False
        Me.qcmbOther.Location = New System.Drawing.Point(356, 299)
        Me.qcmbOther.Name = "qcmbOther"
        Me.qcmbOther.Size = New System.Drawing.Size(53, 21)
        Me.qcmbOther.TabIndex = 55
        '
        'qcmbSection125
        '
        Me.qcmbSection125.AssociateLabel = Nothing
        Me.qcmbSection125.AssociateLabelAutoSize = False
        Me.qcmbSection125.AssociateLabelHighlightOnFocus = False
        Me.qcmbSection125.AssociateLabelPadding = 0
        Me.qcmbSection125.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.nocaption
        Me.qcmbSection125.AssociateLabelText = Nothing
        Me.qcmbSection125.BackColor = System.Drawing.Color.White
        Me.qcmbSection125.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSection125.Editable = True
        Me.qcmbSection125.FormattingEnabled = True
        Me.qcmbSection125.GrowOnGotFocus = False
        Me.qcmbSection125.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.doesnotgrow
        Me.qcmbSection125.HasAssociateLabel = False
        Me.qcmbSection125.IsMasterFile = False
        Me.qcmbSection125.Location = New System.Drawing.Point(134, 299)
        Me.qcmbSection125.Name = "qcmbSection125"
        Me.qcmbSection125.Size = New System.Drawing.Size(53, 21)
        Me.qcmbSection125.TabIndex = 53
        '
        'TeltanorLabel27
        '
        Me.TeltanorLabel27.AutoSize = True
        Me.TeltanorLabel27.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel27.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel27.BorderWidth = 1.3!
        Me.TeltanorLabel27.Location = New System.Drawing.Point(1, 498)
        Me.TeltanorLabel27.Name = "TeltanorLabel27"
        Me.TeltanorLabel27.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel27.Size = New System.Drawing.Size(124, 13)
        Me.TeltanorLabel27.TabIndex = 52
        Me.TeltanorLabel27.Text = "Print Address and Phone"
        Me.TeltanorLabel27.WillDrawBorder = True
        '
        'qtxtMFlag
        '
        Me.qtxtMFlag.AcceptsReturn = True
        Me.qtxtMFlag.AllowNegativeNumbers = False
        Me.qtxtMFlag.AssociateLabel = Nothing
        Me.qtxtMFlag.AssociateLabelAutoSize = False
        Me.qtxtMFlag.AssociateLabelHighlightOnFocus = False
        Me.qtxtMFlag.AssociateLabelPadding = 0
        Me.qtxtMFlag.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.nocaption
        Me.qtxtMFlag.AssociateLabelText = Nothing
        Me.qtxtMFlag.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtMFlag.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtMFlag.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtMFlag.ChangeBackColorOnFocus = True
        Me.qtxtMFlag.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.any
        Me.qtxtMFlag.Editable = True
        Me.qtxtMFlag.EnforceLowerCase = False
        Me.qtxtMFlag.EnforceNormalCase = False
        Me.qtxtMFlag.EnforceUpperCase = False
        Me.qtxtMFlag.HasAssociateLabel = False
        Me.qtxtMFlag.Location = New System.Drawing.Point(134, 328)
        Me.qtxtMFlag.MaxLength = 2
        Me.qtxtMFlag.MoneyPrecision = 2
        Me.qtxtMFlag.Name = "qtxtMFlag"
        Me.qtxtMFlag.Size = New System.Drawing.Size(30, 20)
        Me.qtxtMFlag.TabIndex = 56
        '
        'TeltanorLabel29
        '
        Me.TeltanorLabel29.AutoSize = True
        Me.TeltanorLabel29.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel29.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel29.BorderWidth = 1.3!
        Me.TeltanorLabel29.Location = New System.Drawing.Point(62, 303)
        Me.TeltanorLabel29.Name = "TeltanorLabel29"
        Me.TeltanorLabel29.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel29.Size = New System.Drawing.Size(64, 13)
        Me.TeltanorLabel29.TabIndex = 40
        Me.TeltanorLabel29.Text = "Section 125"
        Me.TeltanorLabel29.WillDrawBorder = True
        '
        'TeltanorLabel28
        '
        Me.TeltanorLabel28.AutoSize = True
        Me.TeltanorLabel28.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel28.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel28.BorderWidth = 1.3!
        Me.TeltanorLabel28.Location = New System.Drawing.Point(87, 331)
        Me.TeltanorLabel28.Name = "TeltanorLabel28"
        Me.TeltanorLabel28.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel28.Size = New System.Drawing.Size(39, 13)
        Me.TeltanorLabel28.TabIndex = 46
        Me.TeltanorLabel28.Text = "M Flag"
        Me.TeltanorLabel28.WillDrawBorder = True
        '
        'tabSSN
        '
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
        Me.tabSSN.Size = New System.Drawing.Size(708, 520)
        Me.tabSSN.TabIndex = 3
        Me.tabSSN.Text = "Select Employees"
        Me.tabSSN.UseVisualStyleBackColor = True
        '
        'mskSSN20
        '
        Me.mskSSN20.Location = New System.Drawing.Point(352, 98)
        Me.mskSSN20.Mask = "000-00-0000"
        Me.mskSSN20.Name = "mskSSN20"
        Me.mskSSN20.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN20.TabIndex = 59
        Me.mskSSN20.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN19
        '
        Me.mskSSN19.Location = New System.Drawing.Point(272, 98)
        Me.mskSSN19.Mask = "000-00-0000"
        Me.mskSSN19.Name = "mskSSN19"
        Me.mskSSN19.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN19.TabIndex = 58
        Me.mskSSN19.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN18
        '
        Me.mskSSN18.Location = New System.Drawing.Point(192, 98)
        Me.mskSSN18.Mask = "000-00-0000"
        Me.mskSSN18.Name = "mskSSN18"
        Me.mskSSN18.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN18.TabIndex = 57
        Me.mskSSN18.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN17
        '
        Me.mskSSN17.Location = New System.Drawing.Point(112, 98)
        Me.mskSSN17.Mask = "000-00-0000"
        Me.mskSSN17.Name = "mskSSN17"
        Me.mskSSN17.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN17.TabIndex = 56
        Me.mskSSN17.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN16
        '
        Me.mskSSN16.Location = New System.Drawing.Point(32, 98)
        Me.mskSSN16.Mask = "000-00-0000"
        Me.mskSSN16.Name = "mskSSN16"
        Me.mskSSN16.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN16.TabIndex = 55
        Me.mskSSN16.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN15
        '
        Me.mskSSN15.Location = New System.Drawing.Point(352, 72)
        Me.mskSSN15.Mask = "000-00-0000"
        Me.mskSSN15.Name = "mskSSN15"
        Me.mskSSN15.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN15.TabIndex = 54
        Me.mskSSN15.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN14
        '
        Me.mskSSN14.Location = New System.Drawing.Point(272, 72)
        Me.mskSSN14.Mask = "000-00-0000"
        Me.mskSSN14.Name = "mskSSN14"
        Me.mskSSN14.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN14.TabIndex = 53
        Me.mskSSN14.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN13
        '
        Me.mskSSN13.Location = New System.Drawing.Point(192, 72)
        Me.mskSSN13.Mask = "000-00-0000"
        Me.mskSSN13.Name = "mskSSN13"
        Me.mskSSN13.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN13.TabIndex = 52
        Me.mskSSN13.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN12
        '
        Me.mskSSN12.Location = New System.Drawing.Point(112, 72)
        Me.mskSSN12.Mask = "000-00-0000"
        Me.mskSSN12.Name = "mskSSN12"
        Me.mskSSN12.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN12.TabIndex = 51
        Me.mskSSN12.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN11
        '
        Me.mskSSN11.Location = New System.Drawing.Point(32, 72)
        Me.mskSSN11.Mask = "000-00-0000"
        Me.mskSSN11.Name = "mskSSN11"
        Me.mskSSN11.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN11.TabIndex = 50
        Me.mskSSN11.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN10
        '
        Me.mskSSN10.Location = New System.Drawing.Point(352, 46)
        Me.mskSSN10.Mask = "000-00-0000"
        Me.mskSSN10.Name = "mskSSN10"
        Me.mskSSN10.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN10.TabIndex = 49
        Me.mskSSN10.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN9
        '
        Me.mskSSN9.Location = New System.Drawing.Point(272, 46)
        Me.mskSSN9.Mask = "000-00-0000"
        Me.mskSSN9.Name = "mskSSN9"
        Me.mskSSN9.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN9.TabIndex = 48
        Me.mskSSN9.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN8
        '
        Me.mskSSN8.Location = New System.Drawing.Point(192, 46)
        Me.mskSSN8.Mask = "000-00-0000"
        Me.mskSSN8.Name = "mskSSN8"
        Me.mskSSN8.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN8.TabIndex = 47
        Me.mskSSN8.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN7
        '
        Me.mskSSN7.Location = New System.Drawing.Point(112, 46)
        Me.mskSSN7.Mask = "000-00-0000"
        Me.mskSSN7.Name = "mskSSN7"
        Me.mskSSN7.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN7.TabIndex = 46
        Me.mskSSN7.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN6
        '
        Me.mskSSN6.Location = New System.Drawing.Point(32, 46)
        Me.mskSSN6.Mask = "000-00-0000"
        Me.mskSSN6.Name = "mskSSN6"
        Me.mskSSN6.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN6.TabIndex = 45
        Me.mskSSN6.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN5
        '
        Me.mskSSN5.Location = New System.Drawing.Point(352, 20)
        Me.mskSSN5.Mask = "000-00-0000"
        Me.mskSSN5.Name = "mskSSN5"
        Me.mskSSN5.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN5.TabIndex = 44
        Me.mskSSN5.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN4
        '
        Me.mskSSN4.Location = New System.Drawing.Point(272, 20)
        Me.mskSSN4.Mask = "000-00-0000"
        Me.mskSSN4.Name = "mskSSN4"
        Me.mskSSN4.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN4.TabIndex = 43
        Me.mskSSN4.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN3
        '
        Me.mskSSN3.Location = New System.Drawing.Point(192, 20)
        Me.mskSSN3.Mask = "000-00-0000"
        Me.mskSSN3.Name = "mskSSN3"
        Me.mskSSN3.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN3.TabIndex = 42
        Me.mskSSN3.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN2
        '
        Me.mskSSN2.Location = New System.Drawing.Point(112, 20)
        Me.mskSSN2.Mask = "000-00-0000"
        Me.mskSSN2.Name = "mskSSN2"
        Me.mskSSN2.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN2.TabIndex = 41
        Me.mskSSN2.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN1
        '
        Me.mskSSN1.Location = New System.Drawing.Point(32, 20)
        Me.mskSSN1.Mask = "000-00-0000"
        Me.mskSSN1.Name = "mskSSN1"
        Me.mskSSN1.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN1.TabIndex = 40
        Me.mskSSN1.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'ucBM0220
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tabctrlReports)
        Me.Name = "ucBM0220"
        Me.Size = New System.Drawing.Size(775, 591)
        Me.tabctrlReports.ResumeLayout(False)
        Me.tabReportSelections.ResumeLayout(False)
        Me.tabReportSelections.PerformLayout()
        Me.tabSSN.ResumeLayout(False)
        Me.tabSSN.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
