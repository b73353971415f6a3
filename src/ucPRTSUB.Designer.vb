Partial Class ucPRTSUB
    Inherits System.Windows.Forms.UserControl


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.tabctrlReports = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.qtxtControlGroup12 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtControlGroup11 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtControlGroup10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtControlGroup9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtControlGroup8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtControlGroup7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel19 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtControlGroup6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtControlGroup5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtControlGroup4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtControlGroup3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtControlGroup1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qbttnControlGroup = New System.Windows.Forms.Button()
        Me.qtxtControlGroup2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSalSched15 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSalSched14 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSalSched13 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSalSched12 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSalSched11 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSalSched10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSalSched9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSalSched8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSalSched7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSalSched6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSalSched5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSalSched4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSalSched3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSalSched2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSalSched1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qbttnSalarySchedule = New System.Windows.Forms.Button()
        Me.TeltanorLabel18 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtRetSys15 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtRetSys14 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtRetSys13 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtRetSys12 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtRetSys11 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtRetSys10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtRetSys9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtRetSys8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtRetSys7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtRetSys6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtRetSys5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtRetSys4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtRetSys3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtRetSys2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtRetSys1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qbttnRetSystem = New System.Windows.Forms.Button()
        Me.TeltanorLabel16 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtStaDed12 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtStaDed11 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPaySched12 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPaySched11 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtStaDed10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtStaDed9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtStaDed8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtStaDed7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtStaDed6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtStaDed5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtStaDed4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qbttnStaDed = New System.Windows.Forms.Button()
        Me.qtxtStaDed3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtStaDed2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtStaDed1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPaySched10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPaySched9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPaySched8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPaySched7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPaySched6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPaySched5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPaySched4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel13 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qbttnPaySched = New System.Windows.Forms.Button()
        Me.qtxtPaySched3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPaySched2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPaySched1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel15 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtPayType16 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayType15 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayType14 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayType13 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayType12 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayType11 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayCode15 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayCode14 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayCode13 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayCode12 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayCode11 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtEmpType15 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtEmpType14 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtEmpType13 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtEmpType12 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtEmpType11 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtEmpType10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtEmpType9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtEmpType8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtEmpType7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtEmpType6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtEmpType5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtEmpType4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtEmpType3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtEmpType2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtEmpType1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qbttnEmpType = New System.Windows.Forms.Button()
        Me.TeltanorLabel14 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtBU15 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU14 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU13 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU12 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU11 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qchkInclPayTransfers = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.qchkInclCancelled = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.qchkInclStartEndDates = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.qchkInclTerm = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.TeltanorLabel30 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtPositionTo = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPositionFrom = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel25 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtSourceYear = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qlblSourceYear = New TELTANORSystem.GUI.Controls.TELTANORLabel()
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
        Me.qtxtBU1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qbttnBU = New System.Windows.Forms.Button()
        Me.TeltanorLabel44 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbDistrict = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel17 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel20 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtPayCode5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayCode4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayCode3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayCode2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayCode1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qbttnPayCode = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.qlstBxFields = New System.Windows.Forms.ListBox()
        Me.grdMain = New TELTANORSystem.GUI.Controls.TELTANORGridNET()
        Me.qtxtSSN10 = New System.Windows.Forms.MaskedTextBox()
        Me.qtxtSSN9 = New System.Windows.Forms.MaskedTextBox()
        Me.qtxtSSN8 = New System.Windows.Forms.MaskedTextBox()
        Me.qtxtSSN7 = New System.Windows.Forms.MaskedTextBox()
        Me.qtxtSSN6 = New System.Windows.Forms.MaskedTextBox()
        Me.qtxtSSN5 = New System.Windows.Forms.MaskedTextBox()
        Me.qtxtSSN4 = New System.Windows.Forms.MaskedTextBox()
        Me.qtxtSSN3 = New System.Windows.Forms.MaskedTextBox()
        Me.qtxtSSN2 = New System.Windows.Forms.MaskedTextBox()
        Me.qtxtSSN1 = New System.Windows.Forms.MaskedTextBox()
        Me.tabReportSelections = New System.Windows.Forms.TabPage()
        Me.qdtpTo = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.qdtpFrom = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.qbttnListFiles = New System.Windows.Forms.Button()
        Me.TeltanorLabel6 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel5 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtFileMnemonic = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qgrdFiles = New TELTANORSystem.GUI.Controls.TELTANORGridNET()
        Me.TeltanorLabel23 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.tabSSN = New System.Windows.Forms.TabPage()
        Me.qbttnStaDed2 = New System.Windows.Forms.Button()
        Me.qbttnPaySched2 = New System.Windows.Forms.Button()
        Me.qbttnPayType2 = New System.Windows.Forms.Button()
        Me.qtxtPLPayType = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtEndPayrollNumber = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel34 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtStartPayrollNumber = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel33 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtStaDedProfile = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel21 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtPaySchedule = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel11 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel10 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtTargetYear = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel9 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel8 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qchkPageBreak = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.qchkIncludeTotals = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbRetroSign2 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qtxtRetroPct2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel4 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel7 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbRetroSign1 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qtxtRetroPct1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtBxRpTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel22 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.tabSecurity = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TeltanorLabel51 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel50 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel41 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel42 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel43 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel45 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel46 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel47 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel48 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel49 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel37 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel38 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel39 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel40 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel35 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel36 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel32 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel28 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.grpboxChangeUsersec = New System.Windows.Forms.GroupBox()
        Me.txtChangePRT300 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtChangePRT030 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel29 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel31 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtPRT300 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtPRT030 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtPRTSUB = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel27 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel26 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel24 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.BackgroundWorker2 = New System.ComponentModel.BackgroundWorker()
        Me.qcmbBuildPayLines = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel52 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.UcMFAccountFields1 = New ucMFAccountFields()
        Me.tabctrlReports.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.grdMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabReportSelections.SuspendLayout()
        CType(Me.qgrdFiles, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabSSN.SuspendLayout()
        Me.tabSecurity.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.grpboxChangeUsersec.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabctrlReports
        '
        Me.tabctrlReports.Controls.Add(Me.TabPage1)
        Me.tabctrlReports.Controls.Add(Me.TabPage2)
        Me.tabctrlReports.Controls.Add(Me.tabReportSelections)
        Me.tabctrlReports.Controls.Add(Me.tabSSN)
        Me.tabctrlReports.Controls.Add(Me.tabSecurity)
        Me.tabctrlReports.Location = New System.Drawing.Point(17, 16)
        Me.tabctrlReports.Name = "tabctrlReports"
        Me.tabctrlReports.SelectedIndex = 0
        Me.tabctrlReports.Size = New System.Drawing.Size(767, 625)
        Me.tabctrlReports.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.qtxtControlGroup12)
        Me.TabPage1.Controls.Add(Me.qtxtControlGroup11)
        Me.TabPage1.Controls.Add(Me.qtxtControlGroup10)
        Me.TabPage1.Controls.Add(Me.qtxtControlGroup9)
        Me.TabPage1.Controls.Add(Me.qtxtControlGroup8)
        Me.TabPage1.Controls.Add(Me.qtxtControlGroup7)
        Me.TabPage1.Controls.Add(Me.TeltanorLabel19)
        Me.TabPage1.Controls.Add(Me.qtxtControlGroup6)
        Me.TabPage1.Controls.Add(Me.qtxtControlGroup5)
        Me.TabPage1.Controls.Add(Me.qtxtControlGroup4)
        Me.TabPage1.Controls.Add(Me.qtxtControlGroup3)
        Me.TabPage1.Controls.Add(Me.qtxtControlGroup1)
        Me.TabPage1.Controls.Add(Me.qbttnControlGroup)
        Me.TabPage1.Controls.Add(Me.qtxtControlGroup2)
        Me.TabPage1.Controls.Add(Me.qtxtSalSched15)
        Me.TabPage1.Controls.Add(Me.qtxtSalSched14)
        Me.TabPage1.Controls.Add(Me.qtxtSalSched13)
        Me.TabPage1.Controls.Add(Me.qtxtSalSched12)
        Me.TabPage1.Controls.Add(Me.qtxtSalSched11)
        Me.TabPage1.Controls.Add(Me.qtxtSalSched10)
        Me.TabPage1.Controls.Add(Me.qtxtSalSched9)
        Me.TabPage1.Controls.Add(Me.qtxtSalSched8)
        Me.TabPage1.Controls.Add(Me.qtxtSalSched7)
        Me.TabPage1.Controls.Add(Me.qtxtSalSched6)
        Me.TabPage1.Controls.Add(Me.qtxtSalSched5)
        Me.TabPage1.Controls.Add(Me.qtxtSalSched4)
        Me.TabPage1.Controls.Add(Me.qtxtSalSched3)
        Me.TabPage1.Controls.Add(Me.qtxtSalSched2)
        Me.TabPage1.Controls.Add(Me.qtxtSalSched1)
        Me.TabPage1.Controls.Add(Me.qbttnSalarySchedule)
        Me.TabPage1.Controls.Add(Me.TeltanorLabel18)
        Me.TabPage1.Controls.Add(Me.qtxtRetSys15)
        Me.TabPage1.Controls.Add(Me.qtxtRetSys14)
        Me.TabPage1.Controls.Add(Me.qtxtRetSys13)
        Me.TabPage1.Controls.Add(Me.qtxtRetSys12)
        Me.TabPage1.Controls.Add(Me.qtxtRetSys11)
        Me.TabPage1.Controls.Add(Me.qtxtRetSys10)
        Me.TabPage1.Controls.Add(Me.qtxtRetSys9)
        Me.TabPage1.Controls.Add(Me.qtxtRetSys8)
        Me.TabPage1.Controls.Add(Me.qtxtRetSys7)
        Me.TabPage1.Controls.Add(Me.qtxtRetSys6)
        Me.TabPage1.Controls.Add(Me.qtxtRetSys5)
        Me.TabPage1.Controls.Add(Me.qtxtRetSys4)
        Me.TabPage1.Controls.Add(Me.qtxtRetSys3)
        Me.TabPage1.Controls.Add(Me.qtxtRetSys2)
        Me.TabPage1.Controls.Add(Me.qtxtRetSys1)
        Me.TabPage1.Controls.Add(Me.qbttnRetSystem)
        Me.TabPage1.Controls.Add(Me.TeltanorLabel16)
        Me.TabPage1.Controls.Add(Me.qtxtStaDed12)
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
        Me.TabPage1.Controls.Add(Me.TeltanorLabel13)
        Me.TabPage1.Controls.Add(Me.qbttnPaySched)
        Me.TabPage1.Controls.Add(Me.qtxtPaySched3)
        Me.TabPage1.Controls.Add(Me.qtxtPaySched2)
        Me.TabPage1.Controls.Add(Me.qtxtPaySched1)
        Me.TabPage1.Controls.Add(Me.TeltanorLabel15)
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
        Me.TabPage1.Controls.Add(Me.qchkInclPayTransfers)
        Me.TabPage1.Controls.Add(Me.qchkInclCancelled)
        Me.TabPage1.Controls.Add(Me.qchkInclStartEndDates)
        Me.TabPage1.Controls.Add(Me.qchkInclTerm)
        Me.TabPage1.Controls.Add(Me.TeltanorLabel30)
        Me.TabPage1.Controls.Add(Me.qtxtPositionTo)
        Me.TabPage1.Controls.Add(Me.qtxtPositionFrom)
        Me.TabPage1.Controls.Add(Me.TeltanorLabel25)
        Me.TabPage1.Controls.Add(Me.qtxtSourceYear)
        Me.TabPage1.Controls.Add(Me.qlblSourceYear)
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
        Me.TabPage1.Controls.Add(Me.qtxtBU1)
        Me.TabPage1.Controls.Add(Me.qbttnBU)
        Me.TabPage1.Controls.Add(Me.TeltanorLabel44)
        Me.TabPage1.Controls.Add(Me.qcmbDistrict)
        Me.TabPage1.Controls.Add(Me.TeltanorLabel17)
        Me.TabPage1.Controls.Add(Me.TeltanorLabel20)
        Me.TabPage1.Controls.Add(Me.qtxtPayCode5)
        Me.TabPage1.Controls.Add(Me.qtxtPayCode4)
        Me.TabPage1.Controls.Add(Me.qtxtPayCode3)
        Me.TabPage1.Controls.Add(Me.qtxtPayCode2)
        Me.TabPage1.Controls.Add(Me.qtxtPayCode1)
        Me.TabPage1.Controls.Add(Me.qbttnPayCode)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(759, 599)
        Me.TabPage1.TabIndex = 4
        Me.TabPage1.Text = "Report Selections"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'qtxtControlGroup12
        '
        Me.qtxtControlGroup12.AcceptsReturn = True
        Me.qtxtControlGroup12.AllowNegativeNumbers = False
        Me.qtxtControlGroup12.AssociateLabel = Nothing
        Me.qtxtControlGroup12.AssociateLabelAutoSize = False
        Me.qtxtControlGroup12.AssociateLabelHighlightOnFocus = False
        Me.qtxtControlGroup12.AssociateLabelPadding = 0
        Me.qtxtControlGroup12.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtControlGroup12.AssociateLabelText = Nothing
        Me.qtxtControlGroup12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtControlGroup12.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtControlGroup12.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtControlGroup12.ChangeBackColorOnFocus = True
        Me.qtxtControlGroup12.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtControlGroup12.Editable = True
        Me.qtxtControlGroup12.EnforceLowerCase = False
        Me.qtxtControlGroup12.EnforceNormalCase = False
        Me.qtxtControlGroup12.EnforceUpperCase = True
        Me.qtxtControlGroup12.HasAssociateLabel = False
        Me.qtxtControlGroup12.Location = New System.Drawing.Point(658, 466)
        Me.qtxtControlGroup12.MaxLength = 4
        Me.qtxtControlGroup12.MoneyPrecision = 2
        Me.qtxtControlGroup12.Name = "qtxtControlGroup12"
        Me.qtxtControlGroup12.Size = New System.Drawing.Size(38, 20)
        Me.qtxtControlGroup12.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtControlGroup12.StripTabsFromClipboardText = True
        Me.qtxtControlGroup12.TabIndex = 134
        '
        'qtxtControlGroup11
        '
        Me.qtxtControlGroup11.AllowNegativeNumbers = False
        Me.qtxtControlGroup11.AssociateLabel = Nothing
        Me.qtxtControlGroup11.AssociateLabelAutoSize = False
        Me.qtxtControlGroup11.AssociateLabelHighlightOnFocus = False
        Me.qtxtControlGroup11.AssociateLabelPadding = 0
        Me.qtxtControlGroup11.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtControlGroup11.AssociateLabelText = Nothing
        Me.qtxtControlGroup11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtControlGroup11.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtControlGroup11.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtControlGroup11.ChangeBackColorOnFocus = True
        Me.qtxtControlGroup11.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtControlGroup11.Editable = True
        Me.qtxtControlGroup11.EnforceLowerCase = False
        Me.qtxtControlGroup11.EnforceNormalCase = False
        Me.qtxtControlGroup11.EnforceUpperCase = True
        Me.qtxtControlGroup11.HasAssociateLabel = False
        Me.qtxtControlGroup11.Location = New System.Drawing.Point(614, 466)
        Me.qtxtControlGroup11.MaxLength = 4
        Me.qtxtControlGroup11.MoneyPrecision = 2
        Me.qtxtControlGroup11.Name = "qtxtControlGroup11"
        Me.qtxtControlGroup11.Size = New System.Drawing.Size(38, 20)
        Me.qtxtControlGroup11.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtControlGroup11.StripTabsFromClipboardText = True
        Me.qtxtControlGroup11.TabIndex = 133
        '
        'qtxtControlGroup10
        '
        Me.qtxtControlGroup10.AllowNegativeNumbers = False
        Me.qtxtControlGroup10.AssociateLabel = Nothing
        Me.qtxtControlGroup10.AssociateLabelAutoSize = False
        Me.qtxtControlGroup10.AssociateLabelHighlightOnFocus = False
        Me.qtxtControlGroup10.AssociateLabelPadding = 0
        Me.qtxtControlGroup10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtControlGroup10.AssociateLabelText = Nothing
        Me.qtxtControlGroup10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtControlGroup10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtControlGroup10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtControlGroup10.ChangeBackColorOnFocus = True
        Me.qtxtControlGroup10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtControlGroup10.Editable = True
        Me.qtxtControlGroup10.EnforceLowerCase = False
        Me.qtxtControlGroup10.EnforceNormalCase = False
        Me.qtxtControlGroup10.EnforceUpperCase = True
        Me.qtxtControlGroup10.HasAssociateLabel = False
        Me.qtxtControlGroup10.Location = New System.Drawing.Point(570, 466)
        Me.qtxtControlGroup10.MaxLength = 4
        Me.qtxtControlGroup10.MoneyPrecision = 2
        Me.qtxtControlGroup10.Name = "qtxtControlGroup10"
        Me.qtxtControlGroup10.Size = New System.Drawing.Size(38, 20)
        Me.qtxtControlGroup10.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtControlGroup10.StripTabsFromClipboardText = True
        Me.qtxtControlGroup10.TabIndex = 132
        '
        'qtxtControlGroup9
        '
        Me.qtxtControlGroup9.AllowNegativeNumbers = False
        Me.qtxtControlGroup9.AssociateLabel = Nothing
        Me.qtxtControlGroup9.AssociateLabelAutoSize = False
        Me.qtxtControlGroup9.AssociateLabelHighlightOnFocus = False
        Me.qtxtControlGroup9.AssociateLabelPadding = 0
        Me.qtxtControlGroup9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtControlGroup9.AssociateLabelText = Nothing
        Me.qtxtControlGroup9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtControlGroup9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtControlGroup9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtControlGroup9.ChangeBackColorOnFocus = True
        Me.qtxtControlGroup9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtControlGroup9.Editable = True
        Me.qtxtControlGroup9.EnforceLowerCase = False
        Me.qtxtControlGroup9.EnforceNormalCase = False
        Me.qtxtControlGroup9.EnforceUpperCase = True
        Me.qtxtControlGroup9.HasAssociateLabel = False
        Me.qtxtControlGroup9.Location = New System.Drawing.Point(526, 466)
        Me.qtxtControlGroup9.MaxLength = 4
        Me.qtxtControlGroup9.MoneyPrecision = 2
        Me.qtxtControlGroup9.Name = "qtxtControlGroup9"
        Me.qtxtControlGroup9.Size = New System.Drawing.Size(38, 20)
        Me.qtxtControlGroup9.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtControlGroup9.StripTabsFromClipboardText = True
        Me.qtxtControlGroup9.TabIndex = 131
        '
        'qtxtControlGroup8
        '
        Me.qtxtControlGroup8.AcceptsReturn = True
        Me.qtxtControlGroup8.AllowNegativeNumbers = False
        Me.qtxtControlGroup8.AssociateLabel = Nothing
        Me.qtxtControlGroup8.AssociateLabelAutoSize = False
        Me.qtxtControlGroup8.AssociateLabelHighlightOnFocus = False
        Me.qtxtControlGroup8.AssociateLabelPadding = 0
        Me.qtxtControlGroup8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtControlGroup8.AssociateLabelText = Nothing
        Me.qtxtControlGroup8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtControlGroup8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtControlGroup8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtControlGroup8.ChangeBackColorOnFocus = True
        Me.qtxtControlGroup8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtControlGroup8.Editable = True
        Me.qtxtControlGroup8.EnforceLowerCase = False
        Me.qtxtControlGroup8.EnforceNormalCase = False
        Me.qtxtControlGroup8.EnforceUpperCase = True
        Me.qtxtControlGroup8.HasAssociateLabel = False
        Me.qtxtControlGroup8.Location = New System.Drawing.Point(482, 466)
        Me.qtxtControlGroup8.MaxLength = 4
        Me.qtxtControlGroup8.MoneyPrecision = 2
        Me.qtxtControlGroup8.Name = "qtxtControlGroup8"
        Me.qtxtControlGroup8.Size = New System.Drawing.Size(38, 20)
        Me.qtxtControlGroup8.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtControlGroup8.StripTabsFromClipboardText = True
        Me.qtxtControlGroup8.TabIndex = 130
        '
        'qtxtControlGroup7
        '
        Me.qtxtControlGroup7.AllowNegativeNumbers = False
        Me.qtxtControlGroup7.AssociateLabel = Nothing
        Me.qtxtControlGroup7.AssociateLabelAutoSize = False
        Me.qtxtControlGroup7.AssociateLabelHighlightOnFocus = False
        Me.qtxtControlGroup7.AssociateLabelPadding = 0
        Me.qtxtControlGroup7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtControlGroup7.AssociateLabelText = Nothing
        Me.qtxtControlGroup7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtControlGroup7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtControlGroup7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtControlGroup7.ChangeBackColorOnFocus = True
        Me.qtxtControlGroup7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtControlGroup7.Editable = True
        Me.qtxtControlGroup7.EnforceLowerCase = False
        Me.qtxtControlGroup7.EnforceNormalCase = False
        Me.qtxtControlGroup7.EnforceUpperCase = True
        Me.qtxtControlGroup7.HasAssociateLabel = False
        Me.qtxtControlGroup7.Location = New System.Drawing.Point(438, 466)
        Me.qtxtControlGroup7.MaxLength = 4
        Me.qtxtControlGroup7.MoneyPrecision = 2
        Me.qtxtControlGroup7.Name = "qtxtControlGroup7"
        Me.qtxtControlGroup7.Size = New System.Drawing.Size(38, 20)
        Me.qtxtControlGroup7.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtControlGroup7.StripTabsFromClipboardText = True
        Me.qtxtControlGroup7.TabIndex = 129
        '
        'TeltanorLabel19
        '
        Me.TeltanorLabel19.AutoSize = True
        Me.TeltanorLabel19.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel19.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel19.BorderWidth = 1.3!
        Me.TeltanorLabel19.Location = New System.Drawing.Point(94, 469)
        Me.TeltanorLabel19.Name = "TeltanorLabel19"
        Me.TeltanorLabel19.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel19.Size = New System.Drawing.Size(75, 13)
        Me.TeltanorLabel19.TabIndex = 460
        Me.TeltanorLabel19.Text = "Control Group:"
        Me.TeltanorLabel19.WillDrawBorder = True
        '
        'qtxtControlGroup6
        '
        Me.qtxtControlGroup6.AllowNegativeNumbers = False
        Me.qtxtControlGroup6.AssociateLabel = Nothing
        Me.qtxtControlGroup6.AssociateLabelAutoSize = False
        Me.qtxtControlGroup6.AssociateLabelHighlightOnFocus = False
        Me.qtxtControlGroup6.AssociateLabelPadding = 0
        Me.qtxtControlGroup6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtControlGroup6.AssociateLabelText = Nothing
        Me.qtxtControlGroup6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtControlGroup6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtControlGroup6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtControlGroup6.ChangeBackColorOnFocus = True
        Me.qtxtControlGroup6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtControlGroup6.Editable = True
        Me.qtxtControlGroup6.EnforceLowerCase = False
        Me.qtxtControlGroup6.EnforceNormalCase = False
        Me.qtxtControlGroup6.EnforceUpperCase = True
        Me.qtxtControlGroup6.HasAssociateLabel = False
        Me.qtxtControlGroup6.Location = New System.Drawing.Point(394, 466)
        Me.qtxtControlGroup6.MaxLength = 4
        Me.qtxtControlGroup6.MoneyPrecision = 2
        Me.qtxtControlGroup6.Name = "qtxtControlGroup6"
        Me.qtxtControlGroup6.Size = New System.Drawing.Size(38, 20)
        Me.qtxtControlGroup6.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtControlGroup6.StripTabsFromClipboardText = True
        Me.qtxtControlGroup6.TabIndex = 128
        '
        'qtxtControlGroup5
        '
        Me.qtxtControlGroup5.AllowNegativeNumbers = False
        Me.qtxtControlGroup5.AssociateLabel = Nothing
        Me.qtxtControlGroup5.AssociateLabelAutoSize = False
        Me.qtxtControlGroup5.AssociateLabelHighlightOnFocus = False
        Me.qtxtControlGroup5.AssociateLabelPadding = 0
        Me.qtxtControlGroup5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtControlGroup5.AssociateLabelText = Nothing
        Me.qtxtControlGroup5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtControlGroup5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtControlGroup5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtControlGroup5.ChangeBackColorOnFocus = True
        Me.qtxtControlGroup5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtControlGroup5.Editable = True
        Me.qtxtControlGroup5.EnforceLowerCase = False
        Me.qtxtControlGroup5.EnforceNormalCase = False
        Me.qtxtControlGroup5.EnforceUpperCase = True
        Me.qtxtControlGroup5.HasAssociateLabel = False
        Me.qtxtControlGroup5.Location = New System.Drawing.Point(350, 466)
        Me.qtxtControlGroup5.MaxLength = 4
        Me.qtxtControlGroup5.MoneyPrecision = 2
        Me.qtxtControlGroup5.Name = "qtxtControlGroup5"
        Me.qtxtControlGroup5.Size = New System.Drawing.Size(38, 20)
        Me.qtxtControlGroup5.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtControlGroup5.StripTabsFromClipboardText = True
        Me.qtxtControlGroup5.TabIndex = 127
        '
        'qtxtControlGroup4
        '
        Me.qtxtControlGroup4.AllowNegativeNumbers = False
        Me.qtxtControlGroup4.AssociateLabel = Nothing
        Me.qtxtControlGroup4.AssociateLabelAutoSize = False
        Me.qtxtControlGroup4.AssociateLabelHighlightOnFocus = False
        Me.qtxtControlGroup4.AssociateLabelPadding = 0
        Me.qtxtControlGroup4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtControlGroup4.AssociateLabelText = Nothing
        Me.qtxtControlGroup4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtControlGroup4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtControlGroup4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtControlGroup4.ChangeBackColorOnFocus = True
        Me.qtxtControlGroup4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtControlGroup4.Editable = True
        Me.qtxtControlGroup4.EnforceLowerCase = False
        Me.qtxtControlGroup4.EnforceNormalCase = False
        Me.qtxtControlGroup4.EnforceUpperCase = True
        Me.qtxtControlGroup4.HasAssociateLabel = False
        Me.qtxtControlGroup4.Location = New System.Drawing.Point(306, 466)
        Me.qtxtControlGroup4.MaxLength = 4
        Me.qtxtControlGroup4.MoneyPrecision = 2
        Me.qtxtControlGroup4.Name = "qtxtControlGroup4"
        Me.qtxtControlGroup4.Size = New System.Drawing.Size(38, 20)
        Me.qtxtControlGroup4.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtControlGroup4.StripTabsFromClipboardText = True
        Me.qtxtControlGroup4.TabIndex = 126
        '
        'qtxtControlGroup3
        '
        Me.qtxtControlGroup3.AcceptsReturn = True
        Me.qtxtControlGroup3.AllowNegativeNumbers = False
        Me.qtxtControlGroup3.AssociateLabel = Nothing
        Me.qtxtControlGroup3.AssociateLabelAutoSize = False
        Me.qtxtControlGroup3.AssociateLabelHighlightOnFocus = False
        Me.qtxtControlGroup3.AssociateLabelPadding = 0
        Me.qtxtControlGroup3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtControlGroup3.AssociateLabelText = Nothing
        Me.qtxtControlGroup3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtControlGroup3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtControlGroup3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtControlGroup3.ChangeBackColorOnFocus = True
        Me.qtxtControlGroup3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtControlGroup3.Editable = True
        Me.qtxtControlGroup3.EnforceLowerCase = False
        Me.qtxtControlGroup3.EnforceNormalCase = False
        Me.qtxtControlGroup3.EnforceUpperCase = True
        Me.qtxtControlGroup3.HasAssociateLabel = False
        Me.qtxtControlGroup3.Location = New System.Drawing.Point(262, 466)
        Me.qtxtControlGroup3.MaxLength = 4
        Me.qtxtControlGroup3.MoneyPrecision = 2
        Me.qtxtControlGroup3.Name = "qtxtControlGroup3"
        Me.qtxtControlGroup3.Size = New System.Drawing.Size(38, 20)
        Me.qtxtControlGroup3.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtControlGroup3.StripTabsFromClipboardText = True
        Me.qtxtControlGroup3.TabIndex = 125
        '
        'qtxtControlGroup1
        '
        Me.qtxtControlGroup1.AllowNegativeNumbers = False
        Me.qtxtControlGroup1.AssociateLabel = Nothing
        Me.qtxtControlGroup1.AssociateLabelAutoSize = False
        Me.qtxtControlGroup1.AssociateLabelHighlightOnFocus = False
        Me.qtxtControlGroup1.AssociateLabelPadding = 0
        Me.qtxtControlGroup1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtControlGroup1.AssociateLabelText = Nothing
        Me.qtxtControlGroup1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtControlGroup1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtControlGroup1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtControlGroup1.ChangeBackColorOnFocus = True
        Me.qtxtControlGroup1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtControlGroup1.Editable = True
        Me.qtxtControlGroup1.EnforceLowerCase = False
        Me.qtxtControlGroup1.EnforceNormalCase = False
        Me.qtxtControlGroup1.EnforceUpperCase = True
        Me.qtxtControlGroup1.HasAssociateLabel = False
        Me.qtxtControlGroup1.Location = New System.Drawing.Point(174, 466)
        Me.qtxtControlGroup1.MaxLength = 4
        Me.qtxtControlGroup1.MoneyPrecision = 2
        Me.qtxtControlGroup1.Name = "qtxtControlGroup1"
        Me.qtxtControlGroup1.Size = New System.Drawing.Size(38, 20)
        Me.qtxtControlGroup1.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtControlGroup1.StripTabsFromClipboardText = True
        Me.qtxtControlGroup1.TabIndex = 123
        '
        'qbttnControlGroup
        '
        Me.qbttnControlGroup.Location = New System.Drawing.Point(55, 462)
        Me.qbttnControlGroup.Name = "qbttnControlGroup"
        Me.qbttnControlGroup.Size = New System.Drawing.Size(26, 26)
        Me.qbttnControlGroup.TabIndex = 461
        Me.qbttnControlGroup.TabStop = False
        Me.qbttnControlGroup.UseVisualStyleBackColor = True
        '
        'qtxtControlGroup2
        '
        Me.qtxtControlGroup2.AllowNegativeNumbers = False
        Me.qtxtControlGroup2.AssociateLabel = Nothing
        Me.qtxtControlGroup2.AssociateLabelAutoSize = False
        Me.qtxtControlGroup2.AssociateLabelHighlightOnFocus = False
        Me.qtxtControlGroup2.AssociateLabelPadding = 0
        Me.qtxtControlGroup2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtControlGroup2.AssociateLabelText = Nothing
        Me.qtxtControlGroup2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtControlGroup2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtControlGroup2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtControlGroup2.ChangeBackColorOnFocus = True
        Me.qtxtControlGroup2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtControlGroup2.Editable = True
        Me.qtxtControlGroup2.EnforceLowerCase = False
        Me.qtxtControlGroup2.EnforceNormalCase = False
        Me.qtxtControlGroup2.EnforceUpperCase = True
        Me.qtxtControlGroup2.HasAssociateLabel = False
        Me.qtxtControlGroup2.Location = New System.Drawing.Point(218, 466)
        Me.qtxtControlGroup2.MaxLength = 4
        Me.qtxtControlGroup2.MoneyPrecision = 2
        Me.qtxtControlGroup2.Name = "qtxtControlGroup2"
        Me.qtxtControlGroup2.Size = New System.Drawing.Size(38, 20)
        Me.qtxtControlGroup2.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtControlGroup2.StripTabsFromClipboardText = True
        Me.qtxtControlGroup2.TabIndex = 124
        '
        'qtxtSalSched15
        '
        Me.qtxtSalSched15.AllowNegativeNumbers = False
        Me.qtxtSalSched15.AssociateLabel = Nothing
        Me.qtxtSalSched15.AssociateLabelAutoSize = False
        Me.qtxtSalSched15.AssociateLabelHighlightOnFocus = False
        Me.qtxtSalSched15.AssociateLabelPadding = 0
        Me.qtxtSalSched15.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtSalSched15.AssociateLabelText = Nothing
        Me.qtxtSalSched15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched15.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched15.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSalSched15.ChangeBackColorOnFocus = True
        Me.qtxtSalSched15.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtSalSched15.Editable = True
        Me.qtxtSalSched15.EnforceLowerCase = False
        Me.qtxtSalSched15.EnforceNormalCase = False
        Me.qtxtSalSched15.EnforceUpperCase = False
        Me.qtxtSalSched15.HasAssociateLabel = False
        Me.qtxtSalSched15.Location = New System.Drawing.Point(678, 432)
        Me.qtxtSalSched15.MaxLength = 2
        Me.qtxtSalSched15.MoneyPrecision = 2
        Me.qtxtSalSched15.Name = "qtxtSalSched15"
        Me.qtxtSalSched15.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSalSched15.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtSalSched15.StripTabsFromClipboardText = True
        Me.qtxtSalSched15.TabIndex = 122
        '
        'qtxtSalSched14
        '
        Me.qtxtSalSched14.AllowNegativeNumbers = False
        Me.qtxtSalSched14.AssociateLabel = Nothing
        Me.qtxtSalSched14.AssociateLabelAutoSize = False
        Me.qtxtSalSched14.AssociateLabelHighlightOnFocus = False
        Me.qtxtSalSched14.AssociateLabelPadding = 0
        Me.qtxtSalSched14.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub

End Class
