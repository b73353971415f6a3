Partial Class ucACA100
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.qtxtStaDed12 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.tabctrlReports = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.grpExclude = New System.Windows.Forms.GroupBox()
        Me.qtxtPayTypeExc20 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayTypeExc19 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayTypeExc10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayTypeExc9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayTypeExc18 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayTypeExc17 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayTypeExc16 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayTypeExc15 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayTypeExc14 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayTypeExc13 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayTypeExc12 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayTypeExc11 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayTypeExc8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayTypeExc7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel26 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtPayTypeExc6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayTypeExc5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayTypeExc4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayTypeExc3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayTypeExc1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qbttnPayTypeExclude = New System.Windows.Forms.Button()
        Me.qtxtPayTypeExc2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel24 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel25 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtPayTypeRangeTo10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayTypeRangeFrom10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayTypeRangeFrom5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayTypeRangeTo5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel21 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel22 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtPayTypeRangeTo9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayTypeRangeFrom9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayTypeRangeFrom4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayTypeRangeTo4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel18 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel19 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtPayTypeRangeTo8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayTypeRangeFrom8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayTypeRangeFrom3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayTypeRangeTo3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel11 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel16 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtPayTypeRangeTo7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayTypeRangeFrom7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayTypeRangeFrom2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayTypeRangeTo2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel10 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel9 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtPayTypeRangeTo6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayTypeRangeFrom6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel8 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtPayTypeRangeFrom1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qbttnExcludePayTypeFrom = New System.Windows.Forms.Button()
        Me.qtxtPayTypeRangeTo1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qcmbRangeType9 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qtxtClassFrom9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qcmbRangeType10 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qtxtClassFrom10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtClassTo10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtClassTo9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qcmbRangeType7 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qtxtClassFrom7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qcmbRangeType8 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qtxtClassFrom8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtClassTo8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtClassTo7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qcmbRangeType5 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qtxtClassFrom5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qcmbRangeType6 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qtxtClassFrom6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtClassTo6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtClassTo5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qcmbRangeType3 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qtxtClassFrom3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qcmbRangeType4 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qtxtClassFrom4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtClassTo4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtClassTo3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qcmbRangeType2 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbRangeType1 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qtxtClassFrom1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtClassFrom2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtClassTo2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtClassTo1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.QssLabel4 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.QssLabel3 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qdateDateTo = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.qdateDateFrom = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.QssLabel23 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qtxtBU1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qchkInclTerm = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.qtxtStaDed11 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtPaySched12 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtPaySched11 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtStaDed10 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtStaDed9 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtStaDed8 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtStaDed7 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtStaDed6 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtStaDed5 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtStaDed4 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qbttnStaDed = New System.Windows.Forms.Button()
        Me.qtxtStaDed3 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtStaDed2 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtStaDed1 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtPaySched10 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtPaySched9 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtPaySched8 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtPaySched7 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtPaySched6 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtPaySched5 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtPaySched4 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.QssLabel13 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qbttnPaySched = New System.Windows.Forms.Button()
        Me.qtxtPaySched3 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtPaySched2 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtPaySched1 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.QssLabel15 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qtxtPayType16 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtPayType15 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtPayType14 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtPayType13 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtPayType12 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtPayType11 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtPayCode15 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtPayCode14 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtPayCode13 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtPayCode12 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtPayCode11 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtEmpType15 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtEmpType14 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtEmpType13 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtEmpType12 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtEmpType11 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtEmpType10 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtEmpType9 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtEmpType8 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtEmpType7 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtEmpType6 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtEmpType5 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtEmpType4 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtEmpType3 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtEmpType2 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtEmpType1 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qbttnEmpType = New System.Windows.Forms.Button()
        Me.TeltanorLabel14 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtBU15 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtBU14 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU13 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU12 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU11 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qcmbDistrict = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qtxtPayType10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayType9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayType8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayType7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel12 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtPayType6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayType5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayType4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayType3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayType1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qbttnPayType = New System.Windows.Forms.Button()
        Me.qtxtPayType2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayCode10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayCode9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayCode8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayCode7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayCode6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel17 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qbttnBU = New System.Windows.Forms.Button()
        Me.TeltanorLabel44 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qbttnPayCode = New System.Windows.Forms.Button()
        Me.qtxtPayCode1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel20 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtPayCode5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayCode4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayCode3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayCode2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.UcMFAccountFields1 = New RalviDor.ucMFAccountFields()
        Me.TeltanorLabel6 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.cmbEmployeeList = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel5 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtSSN20 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSSN19 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSSN18 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSSN17 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSSN16 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSSN15 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSSN14 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSSN13 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSSN12 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSSN11 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSSN10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSSN9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSSN8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSSN7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSSN6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSSN5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSSN4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSSN3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSSN2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSSN1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qlstBxFields = New System.Windows.Forms.ListBox()
        Me.grdMain = New TELTANORSystem.GUI.Controls.TELTANORGridNET()
        Me.tabSSN = New System.Windows.Forms.TabPage()
        Me.qchkSeparate = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.qchkPayLineDate = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.qchkHonorClass = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.qcmbUseClass = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel7 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlstBxLump = New System.Windows.Forms.ListBox()
        Me.qgrdReport = New TELTANORSystem.GUI.Controls.TELTANORGridNET()
        Me.colRptName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colRptDesc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colRptCheck = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.colRptTitle = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colRptCSVFile = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colRptCSVDesc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.qtxtThreshold = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qgrdClass = New TELTANORSystem.GUI.Controls.TELTANORGridNET()
        Me.grdcolClass = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdcolHoursDay = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdcolLump = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BackgroundWorker2 = New System.ComponentModel.BackgroundWorker()
        Me.tabctrlReports.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.grpExclude.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.grdMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabSSN.SuspendLayout()
        CType(Me.qgrdReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.qgrdClass, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'qtxtStaDed12
        '
        Me.qtxtStaDed12.AllowNegativeNumbers = False
        Me.qtxtStaDed12.AssociateLabel = Nothing
        Me.qtxtStaDed12.AssociateLabelAutoSize = False
        Me.qtxtStaDed12.AssociateLabelHighlightOnFocus = False
        Me.qtxtStaDed12.AssociateLabelPadding = 0
        Me.qtxtStaDed12.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtStaDed12.AssociateLabelText = Nothing
        Me.qtxtStaDed12.BackColor = System.Drawing.Color.White
        Me.qtxtStaDed12.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtStaDed12.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtStaDed12.ChangeBackColorOnFocus = True
        Me.qtxtStaDed12.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtStaDed12.Editable = True
        Me.qtxtStaDed12.EnforceLowerCase = False
        Me.qtxtStaDed12.EnforceNormalCase = False
        Me.qtxtStaDed12.EnforceUpperCase = False
        Me.qtxtStaDed12.HasAssociateLabel = False
        Me.qtxtStaDed12.Location = New System.Drawing.Point(495, 468)
        Me.qtxtStaDed12.MaxLength = 6
        Me.qtxtStaDed12.MoneyPrecision = 2
        Me.qtxtStaDed12.Name = "qtxtStaDed12"
        Me.qtxtStaDed12.Size = New System.Drawing.Size(66, 20)
        Me.qtxtStaDed12.TabIndex = 124
        '
        'tabctrlReports
        '
        Me.tabctrlReports.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabctrlReports.Controls.Add(Me.TabPage1)
        Me.tabctrlReports.Controls.Add(Me.TabPage2)
        Me.tabctrlReports.Controls.Add(Me.tabSSN)
        Me.tabctrlReports.Location = New System.Drawing.Point(17, 16)
        Me.tabctrlReports.Name = "tabctrlReports"
        Me.tabctrlReports.SelectedIndex = 0
        Me.tabctrlReports.Size = New System.Drawing.Size(852, 687)
        Me.tabctrlReports.TabIndex = 3
        '
        'TabPage1
        '
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.grpExclude)
        Me.TabPage1.Controls.Add(Me.qcmbRangeType9)
        Me.TabPage1.Controls.Add(Me.qtxtClassFrom9)
        Me.TabPage1.Controls.Add(Me.qcmbRangeType10)
        Me.TabPage1.Controls.Add(Me.qtxtClassFrom10)
        Me.TabPage1.Controls.Add(Me.qtxtClassTo10)
        Me.TabPage1.Controls.Add(Me.qtxtClassTo9)
        Me.TabPage1.Controls.Add(Me.qcmbRangeType7)
        Me.TabPage1.Controls.Add(Me.qtxtClassFrom7)
        Me.TabPage1.Controls.Add(Me.qcmbRangeType8)
        Me.TabPage1.Controls.Add(Me.qtxtClassFrom8)
        Me.TabPage1.Controls.Add(Me.qtxtClassTo8)
        Me.TabPage1.Controls.Add(Me.qtxtClassTo7)
        Me.TabPage1.Controls.Add(Me.qcmbRangeType5)
        Me.TabPage1.Controls.Add(Me.qtxtClassFrom5)
        Me.TabPage1.Controls.Add(Me.qcmbRangeType6)
        Me.TabPage1.Controls.Add(Me.qtxtClassFrom6)
        Me.TabPage1.Controls.Add(Me.qtxtClassTo6)
        Me.TabPage1.Controls.Add(Me.qtxtClassTo5)
        Me.TabPage1.Controls.Add(Me.qcmbRangeType3)
        Me.TabPage1.Controls.Add(Me.qtxtClassFrom3)
        Me.TabPage1.Controls.Add(Me.qcmbRangeType4)
        Me.TabPage1.Controls.Add(Me.qtxtClassFrom4)
        Me.TabPage1.Controls.Add(Me.qtxtClassTo4)
        Me.TabPage1.Controls.Add(Me.qtxtClassTo3)
        Me.TabPage1.Controls.Add(Me.qcmbRangeType2)
        Me.TabPage1.Controls.Add(Me.qcmbRangeType1)
        Me.TabPage1.Controls.Add(Me.qtxtClassFrom1)
        Me.TabPage1.Controls.Add(Me.qtxtClassFrom2)
        Me.TabPage1.Controls.Add(Me.qtxtClassTo2)
        Me.TabPage1.Controls.Add(Me.qtxtClassTo1)
        Me.TabPage1.Controls.Add(Me.QssLabel4)
        Me.TabPage1.Controls.Add(Me.QssLabel3)
        Me.TabPage1.Controls.Add(Me.qdateDateTo)
        Me.TabPage1.Controls.Add(Me.qdateDateFrom)
        Me.TabPage1.Controls.Add(Me.QssLabel23)
        Me.TabPage1.Controls.Add(Me.qtxtBU1)
        Me.TabPage1.Controls.Add(Me.qtxtStaDed12)
        Me.TabPage1.Controls.Add(Me.qchkInclTerm)
        Me.TabPage1.Controls.Add(Me.qtxtStaDed11)
        Me.TabPage1.Controls.Add(Me.qtxtPaySched12)
        Me.TabPage1.Controls.Add(Me.qtxtPaySched11)
        Me.TabPage1.Controls.Add(Me.qtxtStaDed10)
        Me.TabPage1.Controls.Add(Me.qtxtStaDed9)
        Me.TabPage1.Controls.Add(Me.qtxtStaDed8)
        Me.TabPage1.Controls.Add(Me.qtxtStaDed7)
        Me.TabPage1.Controls.Add(Me.qtxtStaDed6)
        Me.TabPage1.Controls.Add(Me.qtxtStaDed5)
        Me.TabPage1.Controls.Add(Me.qtxtStaDed4)
        Me.TabPage1.Controls.Add(Me.qbttnStaDed)
        Me.TabPage1.Controls.Add(Me.qtxtStaDed3)
        Me.TabPage1.Controls.Add(Me.qtxtStaDed2)
        Me.TabPage1.Controls.Add(Me.qtxtStaDed1)
        Me.TabPage1.Controls.Add(Me.qtxtPaySched10)
        Me.TabPage1.Controls.Add(Me.qtxtPaySched9)
        Me.TabPage1.Controls.Add(Me.qtxtPaySched8)
        Me.TabPage1.Controls.Add(Me.qtxtPaySched7)
        Me.TabPage1.Controls.Add(Me.qtxtPaySched6)
        Me.TabPage1.Controls.Add(Me.qtxtPaySched5)
        Me.TabPage1.Controls.Add(Me.qtxtPaySched4)
        Me.TabPage1.Controls.Add(Me.QssLabel13)
        Me.TabPage1.Controls.Add(Me.qbttnPaySched)
        Me.TabPage1.Controls.Add(Me.qtxtPaySched3)
        Me.TabPage1.Controls.Add(Me.qtxtPaySched2)
        Me.TabPage1.Controls.Add(Me.qtxtPaySched1)
        Me.TabPage1.Controls.Add(Me.QssLabel15)
        Me.TabPage1.Controls.Add(Me.qtxtPayType16)
        Me.TabPage1.Controls.Add(Me.qtxtPayType15)
        Me.TabPage1.Controls.Add(Me.qtxtPayType14)
        Me.TabPage1.Controls.Add(Me.qtxtPayType13)
        Me.TabPage1.Controls.Add(Me.qtxtPayType12)
        Me.TabPage1.Controls.Add(Me.qtxtPayType11)
        Me.TabPage1.Controls.Add(Me.qtxtPayCode15)
        Me.TabPage1.Controls.Add(Me.qtxtPayCode14)
        Me.TabPage1.Controls.Add(Me.qtxtPayCode13)
        Me.TabPage1.Controls.Add(Me.qtxtPayCode12)
        Me.TabPage1.Controls.Add(Me.qtxtPayCode11)
        Me.TabPage1.Controls.Add(Me.qtxtEmpType15)
        Me.TabPage1.Controls.Add(Me.qtxtEmpType14)
        Me.TabPage1.Controls.Add(Me.qtxtEmpType13)
        Me.TabPage1.Controls.Add(Me.qtxtEmpType12)
        Me.TabPage1.Controls.Add(Me.qtxtEmpType11)
        Me.TabPage1.Controls.Add(Me.qtxtEmpType10)
        Me.TabPage1.Controls.Add(Me.qtxtEmpType9)
        Me.TabPage1.Controls.Add(Me.qtxtEmpType8)
        Me.TabPage1.Controls.Add(Me.qtxtEmpType7)
        Me.TabPage1.Controls.Add(Me.qtxtEmpType6)
        Me.TabPage1.Controls.Add(Me.qtxtEmpType5)
        Me.TabPage1.Controls.Add(Me.qtxtEmpType4)
        Me.TabPage1.Controls.Add(Me.qtxtEmpType3)
        Me.TabPage1.Controls.Add(Me.qtxtEmpType2)
        Me.TabPage1.Controls.Add(Me.qtxtEmpType1)
        Me.TabPage1.Controls.Add(Me.qbttnEmpType)
        Me.TabPage1.Controls.Add(Me.TeltanorLabel14)
        Me.TabPage1.Controls.Add(Me.qtxtBU15)
        Me.TabPage1.Controls.Add(Me.qtxtBU14)
        Me.TabPage1.Controls.Add(Me.qtxtBU13)
        Me.TabPage1.Controls.Add(Me.qtxtBU12)
        Me.TabPage1.Controls.Add(Me.qtxtBU11)
        Me.TabPage1.Controls.Add(Me.qcmbDistrict)
        Me.TabPage1.Controls.Add(Me.qtxtPayType10)
        Me.TabPage1.Controls.Add(Me.qtxtPayType9)
        Me.TabPage1.Controls.Add(Me.qtxtPayType8)
        Me.TabPage1.Controls.Add(Me.qtxtPayType7)
        Me.TabPage1.Controls.Add(Me.TeltanorLabel12)
        Me.TabPage1.Controls.Add(Me.qtxtPayType6)
        Me.TabPage1.Controls.Add(Me.qtxtPayType5)
        Me.TabPage1.Controls.Add(Me.qtxtPayType4)
        Me.TabPage1.Controls.Add(Me.qtxtPayType3)
        Me.TabPage1.Controls.Add(Me.qtxtPayType1)
        Me.TabPage1.Controls.Add(Me.qbttnPayType)
        Me.TabPage1.Controls.Add(Me.qtxtPayType2)
        Me.TabPage1.Controls.Add(Me.qtxtPayCode10)
        Me.TabPage1.Controls.Add(Me.qtxtPayCode9)
        Me.TabPage1.Controls.Add(Me.qtxtPayCode8)
        Me.TabPage1.Controls.Add(Me.qtxtPayCode7)
        Me.TabPage1.Controls.Add(Me.qtxtPayCode6)
        Me.TabPage1.Controls.Add(Me.qtxtBU10)
        Me.TabPage1.Controls.Add(Me.qtxtBU9)
        Me.TabPage1.Controls.Add(Me.qtxtBU8)
        Me.TabPage1.Controls.Add(Me.qtxtBU7)
        Me.TabPage1.Controls.Add(Me.qtxtBU6)
        Me.TabPage1.Controls.Add(Me.qtxtBU5)
        Me.TabPage1.Controls.Add(Me.qtxtBU4)
        Me.TabPage1.Controls.Add(Me.qtxtBU3)
        Me.TabPage1.Controls.Add(Me.qtxtBU2)
        Me.TabPage1.Controls.Add(Me.TeltanorLabel17)
        Me.TabPage1.Controls.Add(Me.qbttnBU)
        Me.TabPage1.Controls.Add(Me.TeltanorLabel44)
        Me.TabPage1.Controls.Add(Me.qbttnPayCode)
        Me.TabPage1.Controls.Add(Me.qtxtPayCode1)
        Me.TabPage1.Controls.Add(Me.TeltanorLabel20)
        Me.TabPage1.Controls.Add(Me.qtxtPayCode5)
        Me.TabPage1.Controls.Add(Me.qtxtPayCode4)
        Me.TabPage1.Controls.Add(Me.qtxtPayCode3)
        Me.TabPage1.Controls.Add(Me.qtxtPayCode2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(844, 661)
        Me.TabPage1.TabIndex = 4
        Me.TabPage1.Text = "Report Selections"
        '
        'grpExclude
        '
        Me.grpExclude.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpExclude.Controls.Add(Me.qtxtPayTypeExc20)
        Me.grpExclude.Controls.Add(Me.qtxtPayTypeExc19)
        Me.grpExclude.Controls.Add(Me.qtxtPayTypeExc10)
        Me.grpExclude.Controls.Add(Me.qtxtPayTypeExc9)
        Me.grpExclude.Controls.Add(Me.qtxtPayTypeExc18)
        Me.grpExclude.Controls.Add(Me.qtxtPayTypeExc17)
        Me.grpExclude.Controls.Add(Me.qtxtPayTypeExc16)
        Me.grpExclude.Controls.Add(Me.qtxtPayTypeExc15)
        Me.grpExclude.Controls.Add(Me.qtxtPayTypeExc14)
        Me.grpExclude.Controls.Add(Me.qtxtPayTypeExc13)
        Me.grpExclude.Controls.Add(Me.qtxtPayTypeExc12)
        Me.grpExclude.Controls.Add(Me.qtxtPayTypeExc11)
        Me.grpExclude.Controls.Add(Me.qtxtPayTypeExc8)
        Me.grpExclude.Controls.Add(Me.qtxtPayTypeExc7)
        Me.grpExclude.Controls.Add(Me.TeltanorLabel26)
        Me.grpExclude.Controls.Add(Me.qtxtPayTypeExc6)
        Me.grpExclude.Controls.Add(Me.qtxtPayTypeExc5)
        Me.grpExclude.Controls.Add(Me.qtxtPayTypeExc4)
        Me.grpExclude.Controls.Add(Me.qtxtPayTypeExc3)
        Me.grpExclude.Controls.Add(Me.qtxtPayTypeExc1)
        Me.grpExclude.Controls.Add(Me.qbttnPayTypeExclude)
        Me.grpExclude.Controls.Add(Me.qtxtPayTypeExc2)
        Me.grpExclude.Controls.Add(Me.TeltanorLabel24)
        Me.grpExclude.Controls.Add(Me.TeltanorLabel25)
        Me.grpExclude.Controls.Add(Me.qtxtPayTypeRangeTo10)
        Me.grpExclude.Controls.Add(Me.qtxtPayTypeRangeFrom10)
        Me.grpExclude.Controls.Add(Me.qtxtPayTypeRangeFrom5)
        Me.grpExclude.Controls.Add(Me.qtxtPayTypeRangeTo5)
        Me.grpExclude.Controls.Add(Me.TeltanorLabel21)
        Me.grpExclude.Controls.Add(Me.TeltanorLabel22)
        Me.grpExclude.Controls.Add(Me.qtxtPayTypeRangeTo9)
        Me.grpExclude.Controls.Add(Me.qtxtPayTypeRangeFrom9)
        Me.grpExclude.Controls.Add(Me.qtxtPayTypeRangeFrom4)
        Me.grpExclude.Controls.Add(Me.qtxtPayTypeRangeTo4)
        Me.grpExclude.Controls.Add(Me.TeltanorLabel18)
        Me.grpExclude.Controls.Add(Me.TeltanorLabel19)
        Me.grpExclude.Controls.Add(Me.qtxtPayTypeRangeTo8)
        Me.grpExclude.Controls.Add(Me.qtxtPayTypeRangeFrom8)
        Me.grpExclude.Controls.Add(Me.qtxtPayTypeRangeFrom3)
        Me.grpExclude.Controls.Add(Me.qtxtPayTypeRangeTo3)
        Me.grpExclude.Controls.Add(Me.TeltanorLabel11)
        Me.grpExclude.Controls.Add(Me.TeltanorLabel16)
        Me.grpExclude.Controls.Add(Me.qtxtPayTypeRangeTo7)
        Me.grpExclude.Controls.Add(Me.qtxtPayTypeRangeFrom7)
        Me.grpExclude.Controls.Add(Me.qtxtPayTypeRangeFrom2)
        Me.grpExclude.Controls.Add(Me.qtxtPayTypeRangeTo2)
        Me.grpExclude.Controls.Add(Me.TeltanorLabel10)
        Me.grpExclude.Controls.Add(Me.TeltanorLabel9)
        Me.grpExclude.Controls.Add(Me.qtxtPayTypeRangeTo6)
        Me.grpExclude.Controls.Add(Me.qtxtPayTypeRangeFrom6)
        Me.grpExclude.Controls.Add(Me.TeltanorLabel8)
        Me.grpExclude.Controls.Add(Me.qtxtPayTypeRangeFrom1)
        Me.grpExclude.Controls.Add(Me.qbttnExcludePayTypeFrom)
        Me.grpExclude.Controls.Add(Me.qtxtPayTypeRangeTo1)
        Me.grpExclude.Location = New System.Drawing.Point(6, 494)
        Me.grpExclude.Name = "grpExclude"
        Me.grpExclude.Size = New System.Drawing.Size(832, 149)
        Me.grpExclude.TabIndex = 433
        Me.grpExclude.TabStop = False
        Me.grpExclude.Text = "Exclude"
        '
        'qtxtPayTypeExc20
        '
        Me.qtxtPayTypeExc20.AcceptsReturn = True
        Me.qtxtPayTypeExc20.AllowNegativeNumbers = False
        Me.qtxtPayTypeExc20.AssociateLabel = Nothing
        Me.qtxtPayTypeExc20.AssociateLabelAutoSize = False
        Me.qtxtPayTypeExc20.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayTypeExc20.AssociateLabelPadding = 0
        Me.qtxtPayTypeExc20.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtPayTypeExc20.AssociateLabelText = Nothing
        Me.qtxtPayTypeExc20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeExc20.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeExc20.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayTypeExc20.ChangeBackColorOnFocus = True
        Me.qtxtPayTypeExc20.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtPayTypeExc20.Editable = True
        Me.qtxtPayTypeExc20.EnforceLowerCase = False
        Me.qtxtPayTypeExc20.EnforceNormalCase = False
        Me.qtxtPayTypeExc20.EnforceUpperCase = True
        Me.qtxtPayTypeExc20.HasAssociateLabel = False
        Me.qtxtPayTypeExc20.Location = New System.Drawing.Point(527, 100)
        Me.qtxtPayTypeExc20.MaxLength = 4
        Me.qtxtPayTypeExc20.MoneyPrecision = 2
        Me.qtxtPayTypeExc20.Name = "qtxtPayTypeExc20"
        Me.qtxtPayTypeExc20.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayTypeExc20.TabIndex = 42
        '
        'qtxtPayTypeExc19
        '
        Me.qtxtPayTypeExc19.AllowNegativeNumbers = False
        Me.qtxtPayTypeExc19.AssociateLabel = Nothing
        Me.qtxtPayTypeExc19.AssociateLabelAutoSize = False
        Me.qtxtPayTypeExc19.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayTypeExc19.AssociateLabelPadding = 0
        Me.qtxtPayTypeExc19.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtPayTypeExc19.AssociateLabelText = Nothing
        Me.qtxtPayTypeExc19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeExc19.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeExc19.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayTypeExc19.ChangeBackColorOnFocus = True
        Me.qtxtPayTypeExc19.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtPayTypeExc19.Editable = True
        Me.qtxtPayTypeExc19.EnforceLowerCase = False
        Me.qtxtPayTypeExc19.EnforceNormalCase = False
        Me.qtxtPayTypeExc19.EnforceUpperCase = True
        Me.qtxtPayTypeExc19.HasAssociateLabel = False
        Me.qtxtPayTypeExc19.Location = New System.Drawing.Point(483, 100)
        Me.qtxtPayTypeExc19.MaxLength = 4
        Me.qtxtPayTypeExc19.MoneyPrecision = 2
        Me.qtxtPayTypeExc19.Name = "qtxtPayTypeExc19"
        Me.qtxtPayTypeExc19.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayTypeExc19.TabIndex = 41
        '
        'qtxtPayTypeExc10
        '
        Me.qtxtPayTypeExc10.AcceptsReturn = True
        Me.qtxtPayTypeExc10.AllowNegativeNumbers = False
        Me.qtxtPayTypeExc10.AssociateLabel = Nothing
        Me.qtxtPayTypeExc10.AssociateLabelAutoSize = False
        Me.qtxtPayTypeExc10.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayTypeExc10.AssociateLabelPadding = 0
        Me.qtxtPayTypeExc10.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtPayTypeExc10.AssociateLabelText = Nothing
        Me.qtxtPayTypeExc10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeExc10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeExc10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayTypeExc10.ChangeBackColorOnFocus = True
        Me.qtxtPayTypeExc10.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtPayTypeExc10.Editable = True
        Me.qtxtPayTypeExc10.EnforceLowerCase = False
        Me.qtxtPayTypeExc10.EnforceNormalCase = False
        Me.qtxtPayTypeExc10.EnforceUpperCase = True
        Me.qtxtPayTypeExc10.HasAssociateLabel = False
        Me.qtxtPayTypeExc10.Location = New System.Drawing.Point(526, 74)
        Me.qtxtPayTypeExc10.MaxLength = 4
        Me.qtxtPayTypeExc10.MoneyPrecision = 2
        Me.qtxtPayTypeExc10.Name = "qtxtPayTypeExc10"
        Me.qtxtPayTypeExc10.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayTypeExc10.TabIndex = 32
        '
        'qtxtPayTypeExc9
        '
        Me.qtxtPayTypeExc9.AllowNegativeNumbers = False
        Me.qtxtPayTypeExc9.AssociateLabel = Nothing
        Me.qtxtPayTypeExc9.AssociateLabelAutoSize = False
        Me.qtxtPayTypeExc9.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayTypeExc9.AssociateLabelPadding = 0
        Me.qtxtPayTypeExc9.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtPayTypeExc9.AssociateLabelText = Nothing
        Me.qtxtPayTypeExc9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeExc9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeExc9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayTypeExc9.ChangeBackColorOnFocus = True
        Me.qtxtPayTypeExc9.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtPayTypeExc9.Editable = True
        Me.qtxtPayTypeExc9.EnforceLowerCase = False
        Me.qtxtPayTypeExc9.EnforceNormalCase = False
        Me.qtxtPayTypeExc9.EnforceUpperCase = True
        Me.qtxtPayTypeExc9.HasAssociateLabel = False
        Me.qtxtPayTypeExc9.Location = New System.Drawing.Point(482, 74)
        Me.qtxtPayTypeExc9.MaxLength = 4
        Me.qtxtPayTypeExc9.MoneyPrecision = 2
        Me.qtxtPayTypeExc9.Name = "qtxtPayTypeExc9"
        Me.qtxtPayTypeExc9.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayTypeExc9.TabIndex = 31
        '
        'qtxtPayTypeExc18
        '
        Me.qtxtPayTypeExc18.AcceptsReturn = True
        Me.qtxtPayTypeExc18.AllowNegativeNumbers = False
        Me.qtxtPayTypeExc18.AssociateLabel = Nothing
        Me.qtxtPayTypeExc18.AssociateLabelAutoSize = False
        Me.qtxtPayTypeExc18.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayTypeExc18.AssociateLabelPadding = 0
        Me.qtxtPayTypeExc18.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtPayTypeExc18.AssociateLabelText = Nothing
        Me.qtxtPayTypeExc18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeExc18.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeExc18.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayTypeExc18.ChangeBackColorOnFocus = True
        Me.qtxtPayTypeExc18.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtPayTypeExc18.Editable = True
        Me.qtxtPayTypeExc18.EnforceLowerCase = False
        Me.qtxtPayTypeExc18.EnforceNormalCase = False
        Me.qtxtPayTypeExc18.EnforceUpperCase = True
        Me.qtxtPayTypeExc18.HasAssociateLabel = False
        Me.qtxtPayTypeExc18.Location = New System.Drawing.Point(439, 100)
        Me.qtxtPayTypeExc18.MaxLength = 4
        Me.qtxtPayTypeExc18.MoneyPrecision = 2
        Me.qtxtPayTypeExc18.Name = "qtxtPayTypeExc18"
        Me.qtxtPayTypeExc18.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayTypeExc18.TabIndex = 40
        '
        'qtxtPayTypeExc17
        '
        Me.qtxtPayTypeExc17.AllowNegativeNumbers = False
        Me.qtxtPayTypeExc17.AssociateLabel = Nothing
        Me.qtxtPayTypeExc17.AssociateLabelAutoSize = False
        Me.qtxtPayTypeExc17.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayTypeExc17.AssociateLabelPadding = 0
        Me.qtxtPayTypeExc17.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtPayTypeExc17.AssociateLabelText = Nothing
        Me.qtxtPayTypeExc17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeExc17.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeExc17.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayTypeExc17.ChangeBackColorOnFocus = True
        Me.qtxtPayTypeExc17.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtPayTypeExc17.Editable = True
        Me.qtxtPayTypeExc17.EnforceLowerCase = False
        Me.qtxtPayTypeExc17.EnforceNormalCase = False
        Me.qtxtPayTypeExc17.EnforceUpperCase = True
        Me.qtxtPayTypeExc17.HasAssociateLabel = False
        Me.qtxtPayTypeExc17.Location = New System.Drawing.Point(395, 100)
        Me.qtxtPayTypeExc17.MaxLength = 4
        Me.qtxtPayTypeExc17.MoneyPrecision = 2
        Me.qtxtPayTypeExc17.Name = "qtxtPayTypeExc17"
        Me.qtxtPayTypeExc17.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayTypeExc17.TabIndex = 39
        '
        'qtxtPayTypeExc16
        '
        Me.qtxtPayTypeExc16.AllowNegativeNumbers = False
        Me.qtxtPayTypeExc16.AssociateLabel = Nothing
        Me.qtxtPayTypeExc16.AssociateLabelAutoSize = False
        Me.qtxtPayTypeExc16.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayTypeExc16.AssociateLabelPadding = 0
        Me.qtxtPayTypeExc16.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtPayTypeExc16.AssociateLabelText = Nothing
        Me.qtxtPayTypeExc16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeExc16.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeExc16.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayTypeExc16.ChangeBackColorOnFocus = True
        Me.qtxtPayTypeExc16.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtPayTypeExc16.Editable = True
        Me.qtxtPayTypeExc16.EnforceLowerCase = False
        Me.qtxtPayTypeExc16.EnforceNormalCase = False
        Me.qtxtPayTypeExc16.EnforceUpperCase = True
        Me.qtxtPayTypeExc16.HasAssociateLabel = False
        Me.qtxtPayTypeExc16.Location = New System.Drawing.Point(351, 100)
        Me.qtxtPayTypeExc16.MaxLength = 4
        Me.qtxtPayTypeExc16.MoneyPrecision = 2
        Me.qtxtPayTypeExc16.Name = "qtxtPayTypeExc16"
        Me.qtxtPayTypeExc16.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayTypeExc16.TabIndex = 38
        '
        'qtxtPayTypeExc15
        '
        Me.qtxtPayTypeExc15.AllowNegativeNumbers = False
        Me.qtxtPayTypeExc15.AssociateLabel = Nothing
        Me.qtxtPayTypeExc15.AssociateLabelAutoSize = False
        Me.qtxtPayTypeExc15.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayTypeExc15.AssociateLabelPadding = 0
        Me.qtxtPayTypeExc15.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtPayTypeExc15.AssociateLabelText = Nothing
        Me.qtxtPayTypeExc15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeExc15.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeExc15.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayTypeExc15.ChangeBackColorOnFocus = True
        Me.qtxtPayTypeExc15.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtPayTypeExc15.Editable = True
        Me.qtxtPayTypeExc15.EnforceLowerCase = False
        Me.qtxtPayTypeExc15.EnforceNormalCase = False
        Me.qtxtPayTypeExc15.EnforceUpperCase = True
        Me.qtxtPayTypeExc15.HasAssociateLabel = False
        Me.qtxtPayTypeExc15.Location = New System.Drawing.Point(307, 100)
        Me.qtxtPayTypeExc15.MaxLength = 4
        Me.qtxtPayTypeExc15.MoneyPrecision = 2
        Me.qtxtPayTypeExc15.Name = "qtxtPayTypeExc15"
        Me.qtxtPayTypeExc15.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayTypeExc15.TabIndex = 37
        '
        'qtxtPayTypeExc14
        '
        Me.qtxtPayTypeExc14.AllowNegativeNumbers = False
        Me.qtxtPayTypeExc14.AssociateLabel = Nothing
        Me.qtxtPayTypeExc14.AssociateLabelAutoSize = False
        Me.qtxtPayTypeExc14.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayTypeExc14.AssociateLabelPadding = 0
        Me.qtxtPayTypeExc14.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtPayTypeExc14.AssociateLabelText = Nothing
        Me.qtxtPayTypeExc14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeExc14.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeExc14.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayTypeExc14.ChangeBackColorOnFocus = True
        Me.qtxtPayTypeExc14.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtPayTypeExc14.Editable = True
        Me.qtxtPayTypeExc14.EnforceLowerCase = False
        Me.qtxtPayTypeExc14.EnforceNormalCase = False
        Me.qtxtPayTypeExc14.EnforceUpperCase = True
        Me.qtxtPayTypeExc14.HasAssociateLabel = False
        Me.qtxtPayTypeExc14.Location = New System.Drawing.Point(263, 100)
        Me.qtxtPayTypeExc14.MaxLength = 4
        Me.qtxtPayTypeExc14.MoneyPrecision = 2
        Me.qtxtPayTypeExc14.Name = "qtxtPayTypeExc14"
        Me.qtxtPayTypeExc14.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayTypeExc14.TabIndex = 36
        '
        'qtxtPayTypeExc13
        '
        Me.qtxtPayTypeExc13.AcceptsReturn = True
        Me.qtxtPayTypeExc13.AllowNegativeNumbers = False
        Me.qtxtPayTypeExc13.AssociateLabel = Nothing
        Me.qtxtPayTypeExc13.AssociateLabelAutoSize = False
        Me.qtxtPayTypeExc13.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayTypeExc13.AssociateLabelPadding = 0
        Me.qtxtPayTypeExc13.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtPayTypeExc13.AssociateLabelText = Nothing
        Me.qtxtPayTypeExc13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeExc13.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeExc13.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayTypeExc13.ChangeBackColorOnFocus = True
        Me.qtxtPayTypeExc13.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtPayTypeExc13.Editable = True
        Me.qtxtPayTypeExc13.EnforceLowerCase = False
        Me.qtxtPayTypeExc13.EnforceNormalCase = False
        Me.qtxtPayTypeExc13.EnforceUpperCase = True
        Me.qtxtPayTypeExc13.HasAssociateLabel = False
        Me.qtxtPayTypeExc13.Location = New System.Drawing.Point(219, 100)
        Me.qtxtPayTypeExc13.MaxLength = 4
        Me.qtxtPayTypeExc13.MoneyPrecision = 2
        Me.qtxtPayTypeExc13.Name = "qtxtPayTypeExc13"
        Me.qtxtPayTypeExc13.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayTypeExc13.TabIndex = 35
        '
        'qtxtPayTypeExc12
        '
        Me.qtxtPayTypeExc12.AllowNegativeNumbers = False
        Me.qtxtPayTypeExc12.AssociateLabel = Nothing
        Me.qtxtPayTypeExc12.AssociateLabelAutoSize = False
        Me.qtxtPayTypeExc12.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayTypeExc12.AssociateLabelPadding = 0
        Me.qtxtPayTypeExc12.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtPayTypeExc12.AssociateLabelText = Nothing
        Me.qtxtPayTypeExc12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeExc12.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeExc12.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayTypeExc12.ChangeBackColorOnFocus = True
        Me.qtxtPayTypeExc12.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtPayTypeExc12.Editable = True
        Me.qtxtPayTypeExc12.EnforceLowerCase = False
        Me.qtxtPayTypeExc12.EnforceNormalCase = False
        Me.qtxtPayTypeExc12.EnforceUpperCase = True
        Me.qtxtPayTypeExc12.HasAssociateLabel = False
        Me.qtxtPayTypeExc12.Location = New System.Drawing.Point(174, 100)
        Me.qtxtPayTypeExc12.MaxLength = 4
        Me.qtxtPayTypeExc12.MoneyPrecision = 2
        Me.qtxtPayTypeExc12.Name = "qtxtPayTypeExc12"
        Me.qtxtPayTypeExc12.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayTypeExc12.TabIndex = 34
        '
        'qtxtPayTypeExc11
        '
        Me.qtxtPayTypeExc11.AllowNegativeNumbers = False
        Me.qtxtPayTypeExc11.AssociateLabel = Nothing
        Me.qtxtPayTypeExc11.AssociateLabelAutoSize = False
        Me.qtxtPayTypeExc11.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayTypeExc11.AssociateLabelPadding = 0
        Me.qtxtPayTypeExc11.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtPayTypeExc11.AssociateLabelText = Nothing
        Me.qtxtPayTypeExc11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeExc11.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayTypeExc11.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayTypeExc11.ChangeBackColorOnFocus = True
        Me.qtxtPayTypeExc11.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtPayTypeExc11.Editable = True
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
    End Sub
End Class
