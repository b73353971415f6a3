Partial Class ucPaysub
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle137 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle138 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle139 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle140 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle141 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle142 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle143 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle144 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle145 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.qtbCntrlPaySub1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.qckSaveDistricts = New TELTANORSystem.GUI.Controls.TELTANORCheckBox
        Me.qgrdNtDistrict = New TELTANORSystem.GUI.Controls.TELTANORGridNET
        Me.qgrpBxAction = New System.Windows.Forms.GroupBox
        Me.qcmbBxAction = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.qcmbBxTo = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.qlblAction = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qcmbBxFrom = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.qlblRange = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qlblTitle1 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.qlblScheduleDisplayed = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel25 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qgrdPaySchedules = New TELTANORSystem.GUI.Controls.TELTANORGridNET
        Me.qbttnPaySchedules = New System.Windows.Forms.Button
        Me.qbttnLoad = New System.Windows.Forms.Button
        Me.qgrdNtPayroll = New TELTANORSystem.GUI.Controls.TELTANORGridNET
        Me.qgrpBxReport = New System.Windows.Forms.GroupBox
        Me.qlblYr = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qlblPayDate = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtBxYr = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qdtpEndDate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
        Me.qdtpPayDate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
        Me.qcmbBxPayName = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.qlblPeriodEnd = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qlblPayrollName = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qlblTitle2 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.qgrpBxReport3 = New System.Windows.Forms.GroupBox
        Me.qlblSsnMaskExp = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qcmbBxSsnMask = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.qlblSsnMask = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtBxRepTitle3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qlblRepTitle3 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qgrdNtLstRpt = New TELTANORSystem.GUI.Controls.TELTANORGridNET
        Me.qlblTitle3 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.qgrpBxPAY520 = New System.Windows.Forms.GroupBox
        Me.TeltanorLabel45 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qdtCompareDate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
        Me.qcmbBx520Sort = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.TeltanorLabel44 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qgrpBxPAY232 = New System.Windows.Forms.GroupBox
        Me.cboBankInfo = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.cboSuppression = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.TeltanorLabel42 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel43 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.cboStubSelection = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.TeltanorLabel41 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.cboLocationBreak = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.TeltanorLabel40 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qgrpBxPAY600 = New System.Windows.Forms.GroupBox
        Me.TeltanorLabel32 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel33 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtBxSer600T = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.TeltanorLabel34 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtBxSer600F = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.TeltanorLabel35 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel36 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qgrpBxPAY500 = New System.Windows.Forms.GroupBox
        Me.TeltanorLabel38 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qcmbPAY500SSNMask = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.TeltanorLabel39 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qchkReportZero = New TELTANORSystem.GUI.Controls.TELTANORCheckBox
        Me.qcmbBx500Sort = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.qlblPay500Sort = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qlblPay500RpTitle = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtBxRpTitle500 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qgrpBxSnapshot = New System.Windows.Forms.GroupBox
        Me.qchkOverwrite = New TELTANORSystem.GUI.Controls.TELTANORCheckBox
        Me.qbttnSnapshot = New System.Windows.Forms.Button
        Me.qtxtBxSnapDesc = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.TeltanorLabel24 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtBxSnapName = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.TeltanorLabel23 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qgrpBxPAY615 = New System.Windows.Forms.GroupBox
        Me.TeltanorLabel22 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel21 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtBxSer615T = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.TeltanorLabel20 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtBxSer615F = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.TeltanorLabel19 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel18 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qgrpBxRCA320 = New System.Windows.Forms.GroupBox
        Me.qtxtRCA320File = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.TeltanorLabel30 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel17 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel16 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtBxArr320 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxSer320 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.TeltanorLabel15 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel13 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qgrpBxRCA310 = New System.Windows.Forms.GroupBox
        Me.qcboMonthID = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.qlMonthID = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qcboMonth = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.qtxtYear = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.TeltanorLabel14 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel31 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtRCA310File = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.TeltanorLabel29 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qdtTmPckrArFrom = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
        Me.TeltanorLabel27 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel26 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qdtTmPckrSer310F = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
        Me.qdtTmPckrArTo = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
        Me.TeltanorLabel11 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel28 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qlblRCA215SercF = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qdtTmPckrSer310T = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
        Me.TeltanorLabel12 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qgrpBxRCA500 = New System.Windows.Forms.GroupBox
        Me.qlblCmtDateFrom = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtBxError2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qdtTmPckrCmtTo = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
        Me.qlblCmtDateTo = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qbttnCmnType = New System.Windows.Forms.Button
        Me.qlblCmtDate = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qdtTmPckrCmtFrom = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
        Me.qtxtBxError10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qlblCmtType = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtBxError9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxCmtType9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxCmtType8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxCmtType10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxCmtType7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxCmtType6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxCmtType5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxCmtType2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxError8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxCmtType4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxCmtType3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxError7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxCmtType1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qcmbBxCom = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.qtxtBxError6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxError5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxError4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxError3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qlblCom = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtBxError1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qlblErrorCode = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qcmbBxRCA500Sort = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.qlblRCASort = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qgrpBxPAY510 = New System.Windows.Forms.GroupBox
        Me.qchkSuppressPPO = New TELTANORSystem.GUI.Controls.TELTANORCheckBox
        Me.qcbxPrintDeduction = New TELTANORSystem.GUI.Controls.TELTANORCheckBox
        Me.qbttnPayType = New System.Windows.Forms.Button
        Me.qcmbBx250Sort = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.qlblPay250Sort = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtBxPayType10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxPayType9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxPayType8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxPayType7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxPayType6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxPayType5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxPayType4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxPayType3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxPayType2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxPayType1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qlblPayType = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qcmbBx512Sort = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.qcmbBx510Sort = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.qlbl512Sort = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qlbl510Sort = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qgrpBoxOption = New System.Windows.Forms.GroupBox
        Me.TeltanorLabel37 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qdtScreenAudit = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
        Me.btnClearSSN = New System.Windows.Forms.Button
        Me.qchkBalContract = New TELTANORSystem.GUI.Controls.TELTANORCheckBox
        Me.qbttnRetSys = New System.Windows.Forms.Button
        Me.qbttnPayCode = New System.Windows.Forms.Button
        Me.qbttnPayLocation = New System.Windows.Forms.Button
        Me.qbttnCtrlGp = New System.Windows.Forms.Button
        Me.qtxtBxSSN5T = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.TeltanorLabel9 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel10 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtBxSSN5S = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxSSN5F = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxSSN4T = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.TeltanorLabel7 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel8 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtBxSSN4S = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxSSN4F = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxSSN3T = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.TeltanorLabel5 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel6 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtBxSSN3S = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxSSN3F = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxSSN2T = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel4 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtBxSSN2S = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxSSN2F = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxSSN1T = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtBxSSN1S = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxSSN1F = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qlblSSN = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtBoxGrp = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qlblGrp = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtBoxRet5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBoxRet4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBoxRet3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBoxRet2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBoxRet1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qlblRetSystem = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtBoxPayLocation5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBoxPayLocation4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBoxPayLocation3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBoxPayLocation2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBoxPayLocation1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qlblPayLocation = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtBoxPayCode5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBoxPayCode4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBoxPayCode3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBoxPayCode2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBoxPayCode1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qlblPayCode = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtBoxCtrlGrp5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBoxCtrlGrp4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBoxCtrlGrp3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBoxCtrlGrp2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBoxCtrlGrp1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qlblCtrlGrp = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtBoxNameTo = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qlblNameTo = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtBoxNameFrom = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qlblNameFrom = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qlblMaxPay = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtBoxMaxPay = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qlblTitle4 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.UcMFScreens1 = New ucMFScreens
        Me.qcmbBx520Detail = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.TeltanorLabel46 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qcmbBx520Print = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.TeltanorLabel47 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qcmbBx520Unbalanced = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.TeltanorLabel48 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qcmbBx520CreateFIle = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.TeltanorLabel49 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtbCntrlPaySub1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.qgrdNtDistrict, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.qgrpBxAction.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.qgrdPaySchedules, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.qgrdNtPayroll, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.qgrpBxReport.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.qgrpBxReport3.SuspendLayout()
        CType(Me.qgrdNtLstRpt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.qgrpBxPAY520.SuspendLayout()
        Me.qgrpBxPAY232.SuspendLayout()
        Me.qgrpBxPAY600.SuspendLayout()
        Me.qgrpBxPAY500.SuspendLayout()
        Me.qgrpBxSnapshot.SuspendLayout()
        Me.qgrpBxPAY615.SuspendLayout()
        Me.qgrpBxRCA320.SuspendLayout()
        Me.qgrpBxRCA310.SuspendLayout()
        Me.qgrpBxRCA500.SuspendLayout()
        Me.qgrpBxPAY510.SuspendLayout()
        Me.qgrpBoxOption.SuspendLayout()
        Me.SuspendLayout()
        '
        'qtbCntrlPaySub1
        '
        Me.qtbCntrlPaySub1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.qtbCntrlPaySub1.Controls.Add(Me.TabPage1)
        Me.qtbCntrlPaySub1.Controls.Add(Me.TabPage2)
        Me.qtbCntrlPaySub1.Controls.Add(Me.TabPage3)
        Me.qtbCntrlPaySub1.Controls.Add(Me.TabPage4)
        Me.qtbCntrlPaySub1.Location = New System.Drawing.Point(3, 37)
        Me.qtbCntrlPaySub1.Name = "qtbCntrlPaySub1"
        Me.qtbCntrlPaySub1.SelectedIndex = 0
        Me.qtbCntrlPaySub1.Size = New System.Drawing.Size(781, 606)
        Me.qtbCntrlPaySub1.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.qckSaveDistricts)
        Me.TabPage1.Controls.Add(Me.qgrdNtDistrict)
        Me.TabPage1.Controls.Add(Me.qgrpBxAction)
        Me.TabPage1.Controls.Add(Me.qlblTitle1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(773, 580)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "District Selection"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'qckSaveDistricts
        '
        Me.qckSaveDistricts.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.qckSaveDistricts.AutoSize = True
        Me.qckSaveDistricts.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qckSaveDistricts.Editable = True
        Me.qckSaveDistricts.Location = New System.Drawing.Point(376, 185)
        Me.qckSaveDistricts.Name = "qckSaveDistricts"
        Me.qckSaveDistricts.Size = New System.Drawing.Size(135, 17)
        Me.qckSaveDistricts.TabIndex = 31
        Me.qckSaveDistricts.Text = "Save District in Presets"
        Me.qckSaveDistricts.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.qckSaveDistricts.UseVisualStyleBackColor = True
        '
        'qgrdNtDistrict
        '
        Me.qgrdNtDistrict.AllowAddNew = False
        Me.qgrdNtDistrict.AllowUserToAddRows = False
        Me.qgrdNtDistrict.AllowUserToDeleteRows = False
        DataGridViewCellStyle137.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qgrdNtDistrict.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle137
        Me.qgrdNtDistrict.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.qgrdNtDistrict.AutoTabInReadOnlyCell = False
        Me.qgrdNtDistrict.BackgroundColor = System.Drawing.SystemColors.Control
        Me.qgrdNtDistrict.ChangeCellOnRightClick = False
        DataGridViewCellStyle138.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle138.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle138.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle138.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle138.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle138.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle138.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.qgrdNtDistrict.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle138
        Me.qgrdNtDistrict.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.qgrdNtDistrict.ColumnType = TELTANORSystem.GUI.Controls.TELTANORGridNET.GridColumnType.Display
        DataGridViewCellStyle139.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle139.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle139.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle139.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle139.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle139.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle139.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.qgrdNtDistrict.DefaultCellStyle = DataGridViewCellStyle139
        Me.qgrdNtDistrict.Editable = False
        Me.qgrdNtDistrict.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.qgrdNtDistrict.FileSaveLocation = ""
        Me.qgrdNtDistrict.GlobalGLDSYSDistrict = Nothing
        Me.qgrdNtDistrict.GridBold = False
        Me.qgrdNtDistrict.GridColor = System.Drawing.SystemColors.Control
        Me.qgrdNtDistrict.GridFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qgrdNtDistrict.GrowingCombo = False
        Me.qgrdNtDistrict.HeaderBold = False
        Me.qgrdNtDistrict.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qgrdNtDistrict.ImportAllowFixedLengthFile = False
        Me.qgrdNtDistrict.ImportAppendData = True
        Me.qgrdNtDistrict.ImportBypassRowsWithDuplicateData = False
        Me.qgrdNtDistrict.ImportColumns = 0
        Me.qgrdNtDistrict.ImportFileLocation = Nothing
        Me.qgrdNtDistrict.ImportFixedLengthFileFilter = ""
        Me.qgrdNtDistrict.ImportFixedLengthFileFilterCol = -1
        Me.qgrdNtDistrict.ImportMaximumRows = 10000
        Me.qgrdNtDistrict.ImportProcessEveryAcctLine = False
        Me.qgrdNtDistrict.ImportRemoveHeader = True
        Me.qgrdNtDistrict.ImportReturnFixedLengthFileRow = False
        Me.qgrdNtDistrict.InterceptTabs = True
        Me.qgrdNtDistrict.JustCalculateNoOfPages = False
        Me.qgrdNtDistrict.Location = New System.Drawing.Point(30, 185)
        Me.qgrdNtDistrict.Name = "qgrdNtDistrict"
        Me.qgrdNtDistrict.Persistence = False
        Me.qgrdNtDistrict.PresetNewAccountClassColumnWithWildCards = False
        Me.qgrdNtDistrict.ProcessBackTabKeyPressed = False
        Me.qgrdNtDistrict.RowHeadersWidth = 25
        Me.qgrdNtDistrict.RowHeight = 22
        Me.qgrdNtDistrict.Size = New System.Drawing.Size(321, 319)
        Me.qgrdNtDistrict.SmartCombo = False
        Me.qgrdNtDistrict.TabIndex = 8
        Me.qgrdNtDistrict.WordWrap = True
        '
        'qgrpBxAction
        '
        Me.qgrpBxAction.Controls.Add(Me.qcmbBxAction)
        Me.qgrpBxAction.Controls.Add(Me.qcmbBxTo)
        Me.qgrpBxAction.Controls.Add(Me.qlblAction)
        Me.qgrpBxAction.Controls.Add(Me.qcmbBxFrom)
        Me.qgrpBxAction.Controls.Add(Me.qlblRange)
        Me.qgrpBxAction.Location = New System.Drawing.Point(30, 51)
        Me.qgrpBxAction.Name = "qgrpBxAction"
        Me.qgrpBxAction.Size = New System.Drawing.Size(565, 113)
        Me.qgrpBxAction.TabIndex = 7
        Me.qgrpBxAction.TabStop = False
        Me.qgrpBxAction.Text = "Action"
        '
        'qcmbBxAction
        '
        Me.qcmbBxAction.AssociateLabel = Nothing
        Me.qcmbBxAction.AssociateLabelAutoSize = False
        Me.qcmbBxAction.AssociateLabelHighlightOnFocus = False
        Me.qcmbBxAction.AssociateLabelPadding = 0
        Me.qcmbBxAction.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.AutoSizeDefined
        Me.qcmbBxAction.AssociateLabelText = Nothing
        Me.qcmbBxAction.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbBxAction.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbBxAction.BackColor = System.Drawing.Color.White
        Me.qcmbBxAction.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBxAction.Editable = True
        Me.qcmbBxAction.FormattingEnabled = True
        Me.qcmbBxAction.GrowOnGotFocus = False
        Me.qcmbBxAction.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrow
        Me.qcmbBxAction.HasAssociateLabel = False
        Me.qcmbBxAction.IsMasterFile = False
        Me.qcmbBxAction.Items.AddRange(New Object() {"Select ...", "All Districts", "Include", "Exclude", "Select Logon District", "Restart"})
        Me.qcmbBxAction.Location = New System.Drawing.Point(101, 29)
        Me.qcmbBxAction.Name = "qcmbBxAction"
        Me.qcmbBxAction.Size = New System.Drawing.Size(182, 21)
        Me.qcmbBxAction.TabIndex = 1
        '
        'qcmbBxTo
        '
        Me.qcmbBxTo.AssociateLabel = Nothing
        Me.qcmbBxTo.AssociateLabelAutoSize = False
        Me.qcmbBxTo.AssociateLabelHighlightOnFocus = False
        Me.qcmbBxTo.AssociateLabelPadding = 0
        Me.qcmbBxTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.AutoSizeDefined
        Me.qcmbBxTo.AssociateLabelText = Nothing
        Me.qcmbBxTo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbBxTo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbBxTo.BackColor = System.Drawing.Color.White
        Me.qcmbBxTo.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBxTo.Editable = True
        Me.qcmbBxTo.FormattingEnabled = True
        Me.qcmbBxTo.GrowOnGotFocus = False
        Me.qcmbBxTo.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrow
        Me.qcmbBxTo.HasAssociateLabel = False
        Me.qcmbBxTo.IsMasterFile = False
        Me.qcmbBxTo.Items.AddRange(New Object() {"To ..."})
        Me.qcmbBxTo.Location = New System.Drawing.Point(219, 66)
        Me.qcmbBxTo.Name = "qcmbBxTo"
        Me.qcmbBxTo.Size = New System.Drawing.Size(64, 21)
        Me.qcmbBxTo.TabIndex = 6
        '
        'qlblAction
        '
        Me.qlblAction.AutoSize = True
        Me.qlblAction.BorderColor = System.Drawing.Color.Blue
        Me.qlblAction.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblAction.BorderWidth = 1.3!
        Me.qlblAction.Location = New System.Drawing.Point(32, 32)
        Me.qlblAction.Name = "qlblAction"
        Me.qlblAction.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblAction.Size = New System.Drawing.Size(37, 13)
        Me.qlblAction.TabIndex = 2
        Me.qlblAction.Text = "Action"
        Me.qlblAction.WillDrawBorder = True
        '
        'qcmbBxFrom
        '
        Me.qcmbBxFrom.AssociateLabel = Nothing
        Me.qcmbBxFrom.AssociateLabelAutoSize = False
        Me.qcmbBxFrom.AssociateLabelHighlightOnFocus = False
        Me.qcmbBxFrom.AssociateLabelPadding = 0
        Me.qcmbBxFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.AutoSizeDefined
        Me.qcmbBxFrom.AssociateLabelText = Nothing
        Me.qcmbBxFrom.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbBxFrom.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbBxFrom.BackColor = System.Drawing.Color.White
        Me.qcmbBxFrom.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBxFrom.Editable = True
        Me.qcmbBxFrom.FormattingEnabled = True
        Me.qcmbBxFrom.GrowOnGotFocus = False
        Me.qcmbBxFrom.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrow
        Me.qcmbBxFrom.HasAssociateLabel = False
        Me.qcmbBxFrom.IsMasterFile = False
        Me.qcmbBxFrom.Items.AddRange(New Object() {"From ..."})
        Me.qcmbBxFrom.Location = New System.Drawing.Point(101, 66)
        Me.qcmbBxFrom.Name = "qcmbBxFrom"
        Me.qcmbBxFrom.Size = New System.Drawing.Size(64, 21)
        Me.qcmbBxFrom.TabIndex = 5
        '
        'qlblRange
        '
        Me.qlblRange.AutoSize = True
        Me.qlblRange.BorderColor = System.Drawing.Color.Blue
        Me.qlblRange.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblRange.BorderWidth = 1.3!
        Me.qlblRange.Location = New System.Drawing.Point(30, 69)
        Me.qlblRange.Name = "qlblRange"
        Me.qlblRange.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblRange.Size = New System.Drawing.Size(39, 13)
        Me.qlblRange.TabIndex = 4
        Me.qlblRange.Text = "Range"
        Me.qlblRange.WillDrawBorder = True
        '
        'qlblTitle1
        '
        Me.qlblTitle1.AutoSize = True
        Me.qlblTitle1.BorderColor = System.Drawing.Color.Blue
        Me.qlblTitle1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblTitle1.BorderWidth = 1.3!
        Me.qlblTitle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qlblTitle1.Location = New System.Drawing.Point(200, 13)
        Me.qlblTitle1.Name = "qlblTitle1"
        Me.qlblTitle1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblTitle1.Size = New System.Drawing.Size(194, 13)
        Me.qlblTitle1.TabIndex = 3
        Me.qlblTitle1.Text = "Select Districts To Be Processed"
        Me.qlblTitle1.WillDrawBorder = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.qlblScheduleDisplayed)
        Me.TabPage2.Controls.Add(Me.TeltanorLabel25)
        Me.TabPage2.Controls.Add(Me.qgrdPaySchedules)
        Me.TabPage2.Controls.Add(Me.qbttnPaySchedules)
        Me.TabPage2.Controls.Add(Me.qbttnLoad)
        Me.TabPage2.Controls.Add(Me.qgrdNtPayroll)
        Me.TabPage2.Controls.Add(Me.qgrpBxReport)
        Me.TabPage2.Controls.Add(Me.qlblTitle2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(773, 580)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Payroll Selection"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'qlblScheduleDisplayed
        '
        Me.qlblScheduleDisplayed.AutoSize = True
        Me.qlblScheduleDisplayed.BorderColor = System.Drawing.Color.Blue
        Me.qlblScheduleDisplayed.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblScheduleDisplayed.BorderWidth = 1.3!
        Me.qlblScheduleDisplayed.Location = New System.Drawing.Point(681, 163)
        Me.qlblScheduleDisplayed.Name = "qlblScheduleDisplayed"
        Me.qlblScheduleDisplayed.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblScheduleDisplayed.Size = New System.Drawing.Size(27, 13)
        Me.qlblScheduleDisplayed.TabIndex = 8
        Me.qlblScheduleDisplayed.Text = "N/A"
        Me.qlblScheduleDisplayed.WillDrawBorder = True
        '
        'TeltanorLabel25
        '
        Me.TeltanorLabel25.AutoSize = True
        Me.TeltanorLabel25.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel25.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel25.BorderWidth = 1.3!
        Me.TeltanorLabel25.Location = New System.Drawing.Point(599, 163)
        Me.TeltanorLabel25.Name = "TeltanorLabel25"
        Me.TeltanorLabel25.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel25.Size = New System.Drawing.Size(76, 13)
        Me.TeltanorLabel25.TabIndex = 7
        Me.TeltanorLabel25.Text = "Pay Schedule:"
        Me.TeltanorLabel25.WillDrawBorder = True
        '
        'qgrdPaySchedules
        '
        Me.qgrdPaySchedules.AllowAddNew = True
        DataGridViewCellStyle140.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qgrdPaySchedules.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle140
        Me.qgrdPaySchedules.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.qgrdPaySchedules.AutoTabInReadOnlyCell = False
        Me.qgrdPaySchedules.BackgroundColor = System.Drawing.SystemColors.Control
        Me.qgrdPaySchedules.ChangeCellOnRightClick = False
        DataGridViewCellStyle141.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle141.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle141.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle141.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle141.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle141.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle141.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.qgrdPaySchedules.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle141
        Me.qgrdPaySchedules.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.qgrdPaySchedules.ColumnType = TELTANORSystem.GUI.Controls.TELTANORGridNET.GridColumnType.Check
        DataGridViewCellStyle142.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle142.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle142.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle142.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle142.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle142.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle142.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.qgrdPaySchedules.DefaultCellStyle = DataGridViewCellStyle142
        Me.qgrdPaySchedules.Editable = False
        Me.qgrdPaySchedules.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.qgrdPaySchedules.FileSaveLocation = ""
        Me.qgrdPaySchedules.GlobalGLDSYSDistrict = Nothing
        Me.qgrdPaySchedules.GridBold = False
        Me.qgrdPaySchedules.GridFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qgrdPaySchedules.GrowingCombo = False
        Me.qgrdPaySchedules.HeaderBold = False
        Me.qgrdPaySchedules.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qgrdPaySchedules.ImportAllowFixedLengthFile = False
        Me.qgrdPaySchedules.ImportAppendData = True
        Me.qgrdPaySchedules.ImportBypassRowsWithDuplicateData = False
        Me.qgrdPaySchedules.ImportColumns = 0
        Me.qgrdPaySchedules.ImportFileLocation = Nothing
        Me.qgrdPaySchedules.ImportFixedLengthFileFilter = ""
        Me.qgrdPaySchedules.ImportFixedLengthFileFilterCol = -1
        Me.qgrdPaySchedules.ImportMaximumRows = 10000
        Me.qgrdPaySchedules.ImportProcessEveryAcctLine = False
        Me.qgrdPaySchedules.ImportRemoveHeader = True
        Me.qgrdPaySchedules.ImportReturnFixedLengthFileRow = False
        Me.qgrdPaySchedules.InterceptTabs = True
        Me.qgrdPaySchedules.JustCalculateNoOfPages = False
        Me.qgrdPaySchedules.Location = New System.Drawing.Point(542, 187)
        Me.qgrdPaySchedules.Name = "qgrdPaySchedules"
        Me.qgrdPaySchedules.Persistence = False
        Me.qgrdPaySchedules.PresetNewAccountClassColumnWithWildCards = False
        Me.qgrdPaySchedules.ProcessBackTabKeyPressed = False
        Me.qgrdPaySchedules.RowHeadersVisible = False
        Me.qgrdPaySchedules.RowHeight = 22
        Me.qgrdPaySchedules.Size = New System.Drawing.Size(225, 325)
        Me.qgrdPaySchedules.SmartCombo = False
        Me.qgrdPaySchedules.TabIndex = 6
        Me.qgrdPaySchedules.WordWrap = True
        '
        'qbttnPaySchedules
        '
        Me.qbttnPaySchedules.Location = New System.Drawing.Point(330, 158)
        Me.qbttnPaySchedules.Name = "qbttnPaySchedules"
        Me.qbttnPaySchedules.Size = New System.Drawing.Size(82, 23)
        Me.qbttnPaySchedules.TabIndex = 5
        Me.qbttnPaySchedules.Text = "&List Payrolls"
        Me.qbttnPaySchedules.UseVisualStyleBackColor = True
        '
        'qbttnLoad
        '
        Me.qbttnLoad.Location = New System.Drawing.Point(158, 158)
        Me.qbttnLoad.Name = "qbttnLoad"
        Me.qbttnLoad.Size = New System.Drawing.Size(159, 23)
        Me.qbttnLoad.TabIndex = 4
        Me.qbttnLoad.Text = "S&how Active Pay Schedules"
        Me.qbttnLoad.UseVisualStyleBackColor = True
        '
        'qgrdNtPayroll
        '
        Me.qgrdNtPayroll.AllowAddNew = False
        Me.qgrdNtPayroll.AllowUserToAddRows = False
        Me.qgrdNtPayroll.AllowUserToDeleteRows = False
        DataGridViewCellStyle143.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qgrdNtPayroll.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle143
        Me.qgrdNtPayroll.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.qgrdNtPayroll.AutoTabInReadOnlyCell = False
        Me.qgrdNtPayroll.BackgroundColor = System.Drawing.SystemColors.Control
        Me.qgrdNtPayroll.ChangeCellOnRightClick = False
        DataGridViewCellStyle144.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle144.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle144.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle144.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle144.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle144.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle144.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.qgrdNtPayroll.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle144
        Me.qgrdNtPayroll.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.qgrdNtPayroll.ColumnType = TELTANORSystem.GUI.Controls.TELTANORGridNET.GridColumnType.Check
        DataGridViewCellStyle145.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle145.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle145.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle145.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle145.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle145.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle145.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.qgrdNtPayroll.DefaultCellStyle = DataGridViewCellStyle145
        Me.qgrdNtPayroll.Editable = False
        Me.qgrdNtPayroll.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.qgrdNtPayroll.FileSaveLocation = ""
        Me.qgrdNtPayroll.GlobalGLDSYSDistrict = Nothing
        Me.qgrdNtPayroll.GridBold = False
        Me.qgrdNtPayroll.GridFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qgrdNtPayroll.GrowingCombo = False
        Me.qgrdNtPayroll.HeaderBold = False
        Me.qgrdNtPayroll.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qgrdNtPayroll.ImportAllowFixedLengthFile = False
        Me.qgrdNtPayroll.ImportAppendData = True
        Me.qgrdNtPayroll.ImportBypassRowsWithDuplicateData = False
        Me.qgrdNtPayroll.ImportColumns = 0
        Me.qgrdNtPayroll.ImportFileLocation = Nothing
        Me.qgrdNtPayroll.ImportFixedLengthFileFilter = ""
        Me.qgrdNtPayroll.ImportFixedLengthFileFilterCol = -1
        Me.qgrdNtPayroll.ImportMaximumRows = 10000
        Me.qgrdNtPayroll.ImportProcessEveryAcctLine = False
        Me.qgrdNtPayroll.ImportRemoveHeader = True
        Me.qgrdNtPayroll.ImportReturnFixedLengthFileRow = False
        Me.qgrdNtPayroll.InterceptTabs = True
        Me.qgrdNtPayroll.JustCalculateNoOfPages = False
        Me.qgrdNtPayroll.Location = New System.Drawing.Point(6, 187)
        Me.qgrdNtPayroll.Name = "qgrdNtPayroll"
        Me.qgrdNtPayroll.Persistence = False
        Me.qgrdNtPayroll.PresetNewAccountClassColumnWithWildCards = False
        Me.qgrdNtPayroll.ProcessBackTabKeyPressed = False
        Me.qgrdNtPayroll.RowHeadersVisible = False
        Me.qgrdNtPayroll.RowHeadersWidth = 25
        Me.qgrdNtPayroll.RowHeight = 22
        Me.qgrdNtPayroll.Size = New System.Drawing.Size(530, 325)
        Me.qgrdNtPayroll.SmartCombo = False
        Me.qgrdNtPayroll.TabIndex = 3
        Me.qgrdNtPayroll.WordWrap = True
        '
        'qgrpBxReport
        '
        Me.qgrpBxReport.Controls.Add(Me.qlblYr)
        Me.qgrpBxReport.Controls.Add(Me.qlblPayDate)
        Me.qgrpBxReport.Controls.Add(Me.qtxtBxYr)
        Me.qgrpBxReport.Controls.Add(Me.qdtpEndDate)
        Me.qgrpBxReport.Controls.Add(Me.qdtpPayDate)
        Me.qgrpBxReport.Controls.Add(Me.qcmbBxPayName)
        Me.qgrpBxReport.Controls.Add(Me.qlblPeriodEnd)
        Me.qgrpBxReport.Controls.Add(Me.qlblPayrollName)
        Me.qgrpBxReport.Location = New System.Drawing.Point(6, 58)
        Me.qgrpBxReport.Name = "qgrpBxReport"
        Me.qgrpBxReport.Size = New System.Drawing.Size(560, 93)
        Me.qgrpBxReport.TabIndex = 0
        Me.qgrpBxReport.TabStop = False
        Me.qgrpBxReport.Text = "Reporting Options"
        '
        'qlblYr
        '
        Me.qlblYr.AutoSize = True
        Me.qlblYr.BorderColor = System.Drawing.Color.Blue
        Me.qlblYr.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblYr.BorderWidth = 1.3!
        Me.qlblYr.Location = New System.Drawing.Point(48, 29)
        Me.qlblYr.Name = "qlblYr"
        Me.qlblYr.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblYr.Size = New System.Drawing.Size(29, 13)
        Me.qlblYr.TabIndex = 2
        Me.qlblYr.Text = "Year"
        Me.qlblYr.WillDrawBorder = True
        '
        'qlblPayDate
        '
        Me.qlblPayDate.AutoSize = True
        Me.qlblPayDate.BorderColor = System.Drawing.Color.Blue
        Me.qlblPayDate.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblPayDate.BorderWidth = 1.3!
        Me.qlblPayDate.Location = New System.Drawing.Point(26, 56)
        Me.qlblPayDate.Name = "qlblPayDate"
        Me.qlblPayDate.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblPayDate.Size = New System.Drawing.Size(51, 13)
        Me.qlblPayDate.TabIndex = 6
        Me.qlblPayDate.Text = "Pay Date"
        Me.qlblPayDate.WillDrawBorder = True
        '
        'qtxtBxYr
        '
        Me.qtxtBxYr.AllowNegativeNumbers = False
        Me.qtxtBxYr.AssociateLabel = Nothing
        Me.qtxtBxYr.AssociateLabelAutoSize = False
        Me.qtxtBxYr.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxYr.AssociateLabelPadding = 0
        Me.qtxtBxYr.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.AutoSizeDefined
        Me.qtxtBxYr.AssociateLabelText = Nothing
        Me.qtxtBxYr.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxYr.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxYr.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxYr.ChangeBackColorOnFocus = True
        Me.qtxtBxYr.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Both
        Me.qtxtBxYr.Editable = True
        Me.qtxtBxYr.EnforceLowerCase = False
        Me.qtxtBxYr.EnforceNormalCase = False
        Me.qtxtBxYr.EnforceUpperCase = False
        Me.qtxtBxYr.HasAssociateLabel = False
        Me.qtxtBxYr.Location = New System.Drawing.Point(82, 26)
        Me.qtxtBxYr.MaxLength = 2
        Me.qtxtBxYr.MoneyPrecision = 2
        Me.qtxtBxYr.Name = "qtxtBxYr"
        Me.qtxtBxYr.Size = New System.Drawing.Size(34, 20)
        Me.qtxtBxYr.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxYr.StripTabsFromClipboardText = True
        Me.qtxtBxYr.TabIndex = 0
        '
        'qdtpEndDate
        '
        Me.qdtpEndDate.AssociateLabel = Nothing
        Me.qdtpEndDate.AssociateLabelAutoSize = False
        Me.qdtpEndDate.AssociateLabelHighlightOnFocus = False
        Me.qdtpEndDate.AssociateLabelPadding = 0
        Me.qdtpEndDate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.AutoSizeDefined
        Me.qdtpEndDate.AssociateLabelText = Nothing
        Me.qdtpEndDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdtpEndDate.ChangeBackColorOnFocus = True
        Me.qdtpEndDate.CustomFormat = "MM/dd/yyyy"
        Me.qdtpEndDate.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.MinDateOnScreen
        Me.qdtpEndDate.DateOnScreen = New Date(2007, 6, 11, 0, 0, 0, 0)
        Me.qdtpEndDate.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.DayMonthYear
        Me.qdtpEndDate.Editable = True
        Me.qdtpEndDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdtpEndDate.HasAssociateLabel = False
        Me.qdtpEndDate.Location = New System.Drawing.Point(324, 52)
        Me.qdtpEndDate.Name = "qdtpEndDate"
        Me.qdtpEndDate.Size = New System.Drawing.Size(105, 20)
        Me.qdtpEndDate.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Short
        Me.qdtpEndDate.TabIndex = 3
        Me.qdtpEndDate.TabStop = False
        Me.qdtpEndDate.Value = New Date(2007, 6, 11, 0, 0, 0, 0)
        '
        'qdtpPayDate
        '
        Me.qdtpPayDate.AssociateLabel = Nothing
        Me.qdtpPayDate.AssociateLabelAutoSize = False
        Me.qdtpPayDate.AssociateLabelHighlightOnFocus = False
        Me.qdtpPayDate.AssociateLabelPadding = 0
        Me.qdtpPayDate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.AutoSizeDefined
        Me.qdtpPayDate.AssociateLabelText = Nothing
        Me.qdtpPayDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdtpPayDate.ChangeBackColorOnFocus = True
        Me.qdtpPayDate.CustomFormat = "MM/dd/yyyy"
        Me.qdtpPayDate.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.MinDateOnScreen
        Me.qdtpPayDate.DateOnScreen = New Date(2007, 6, 11, 0, 0, 0, 0)
        Me.qdtpPayDate.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.DayMonthYear
        Me.qdtpPayDate.Editable = True
        Me.qdtpPayDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdtpPayDate.HasAssociateLabel = False
        Me.qdtpPayDate.Location = New System.Drawing.Point(82, 52)
        Me.qdtpPayDate.Name = "qdtpPayDate"
        Me.qdtpPayDate.Size = New System.Drawing.Size(105, 20)
        Me.qdtpPayDate.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Short
        Me.qdtpPayDate.TabIndex = 2
        Me.qdtpPayDate.TabStop = False
        Me.qdtpPayDate.Value = New Date(2007, 6, 11, 0, 0, 0, 0)
        '
        'qcmbBxPayName
        '
        Me.qcmbBxPayName.AssociateLabel = Nothing
        Me.qcmbBxPayName.AssociateLabelAutoSize = False
        Me.qcmbBxPayName.AssociateLabelHighlightOnFocus = False
        Me.qcmbBxPayName.AssociateLabelPadding = 0
        Me.qcmbBxPayName.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.AutoSizeDefined
        Me.qcmbBxPayName.AssociateLabelText = Nothing
        Me.qcmbBxPayName.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbBxPayName.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbBxPayName.BackColor = System.Drawing.Color.White
        Me.qcmbBxPayName.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBxPayName.Editable = True
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub

End Class
