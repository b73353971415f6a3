Partial Class ucPAY833
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.tabctrlReports = New System.Windows.Forms.TabControl()
        Me.tabReportSelections = New System.Windows.Forms.TabPage()
        Me.qtxtPayType10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayType9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayType8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayType7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.QssLabel7 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qtxtPayType6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayType5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayType4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayType3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayType1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qbttnPayType = New System.Windows.Forms.Button()
        Me.qtxtPayType2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayLocation6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.QssLabel5 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qtxtCtrlGrp10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtCtrlGrp9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtCtrlGrp8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtCtrlGrp4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayLocation7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtCtrlGrp7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtCtrlGrp5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtCtrlGrp6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayLocation8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtCtrlGrp1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtCtrlGrp3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qbttnControlGroup = New System.Windows.Forms.Button()
        Me.qtxtCtrlGrp2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayCode10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayCode9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayCode8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayLocation9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayCode7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayCode6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayLocation10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLG10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLG9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLG8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLG7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLG6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLG5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLG4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLG3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLG2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLG1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qbttnLG = New System.Windows.Forms.Button()
        Me.TeltanorLabel45 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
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
        Me.qcmbPortLand = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel43 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel19 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qdateTermCutoff = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.qcmbReportSummary = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel42 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbDistSummary = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel12 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel13 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel18 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbNewPage = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbDistrict = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbSummaryLevel = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qtxtBxRpTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel6 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbCancelledWarr = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel10 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtPayCode5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel22 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtPayCode4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qcmbInclTerminated = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qtxtPayCode3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayCode2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayCode1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayLocation1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qbttnPayCode = New System.Windows.Forms.Button()
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtPayLocation2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qbttnPayLocation = New System.Windows.Forms.Button()
        Me.qdateDatePaidFrom = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.qtxtPayLocation3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayLocation5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qdateDatePaidTo = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.TeltanorLabel9 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtPayLocation4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel25 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbRecordType = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel26 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.tabSSN = New System.Windows.Forms.TabPage()
        Me.qcmbSSNDi10 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbSSNDi9 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbSSNDi8 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbSSNDi7 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbSSNDi6 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbSSNDi5 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbSSNDi4 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbSSNDi3 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbSSNDi2 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbSSNDi1 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel8 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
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
        Me.lblBoiler = New System.Windows.Forms.Label()
        Me.QssLabel11 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.tabctrlReports.SuspendLayout()
        Me.tabReportSelections.SuspendLayout()
        Me.tabSSN.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabctrlReports
        '
        Me.tabctrlReports.Controls.Add(Me.tabReportSelections)
        Me.tabctrlReports.Controls.Add(Me.tabSSN)
        Me.tabctrlReports.Location = New System.Drawing.Point(42, 55)
        Me.tabctrlReports.Name = "tabctrlReports"
        Me.tabctrlReports.SelectedIndex = 0
        Me.tabctrlReports.Size = New System.Drawing.Size(735, 477)
        Me.tabctrlReports.TabIndex = 2
        '
        'tabReportSelections
        '
        Me.tabReportSelections.Controls.Add(Me.qtxtPayType10)
        Me.tabReportSelections.Controls.Add(Me.qtxtPayType9)
        Me.tabReportSelections.Controls.Add(Me.qtxtPayType8)
        Me.tabReportSelections.Controls.Add(Me.qtxtPayType7)
        Me.tabReportSelections.Controls.Add(Me.QssLabel7)
        Me.tabReportSelections.Controls.Add(Me.qtxtPayType6)
        Me.tabReportSelections.Controls.Add(Me.qtxtPayType5)
        Me.tabReportSelections.Controls.Add(Me.qtxtPayType4)
        Me.tabReportSelections.Controls.Add(Me.qtxtPayType3)
        Me.tabReportSelections.Controls.Add(Me.qtxtPayType1)
        Me.tabReportSelections.Controls.Add(Me.qbttnPayType)
        Me.tabReportSelections.Controls.Add(Me.qtxtPayType2)
        Me.tabReportSelections.Controls.Add(Me.qtxtPayLocation6)
        Me.tabReportSelections.Controls.Add(Me.QssLabel5)
        Me.tabReportSelections.Controls.Add(Me.qtxtCtrlGrp10)
        Me.tabReportSelections.Controls.Add(Me.qtxtCtrlGrp9)
        Me.tabReportSelections.Controls.Add(Me.qtxtCtrlGrp8)
        Me.tabReportSelections.Controls.Add(Me.qtxtCtrlGrp4)
        Me.tabReportSelections.Controls.Add(Me.qtxtPayLocation7)
        Me.tabReportSelections.Controls.Add(Me.qtxtCtrlGrp7)
        Me.tabReportSelections.Controls.Add(Me.qtxtCtrlGrp5)
        Me.tabReportSelections.Controls.Add(Me.qtxtCtrlGrp6)
        Me.tabReportSelections.Controls.Add(Me.qtxtPayLocation8)
        Me.tabReportSelections.Controls.Add(Me.qtxtCtrlGrp1)
        Me.tabReportSelections.Controls.Add(Me.qtxtCtrlGrp3)
        Me.tabReportSelections.Controls.Add(Me.qbttnControlGroup)
        Me.tabReportSelections.Controls.Add(Me.qtxtCtrlGrp2)
        Me.tabReportSelections.Controls.Add(Me.qtxtPayCode10)
        Me.tabReportSelections.Controls.Add(Me.qtxtPayCode9)
        Me.tabReportSelections.Controls.Add(Me.qtxtPayCode8)
        Me.tabReportSelections.Controls.Add(Me.qtxtPayLocation9)
        Me.tabReportSelections.Controls.Add(Me.qtxtPayCode7)
        Me.tabReportSelections.Controls.Add(Me.qtxtPayCode6)
        Me.tabReportSelections.Controls.Add(Me.qtxtPayLocation10)
        Me.tabReportSelections.Controls.Add(Me.qtxtLG10)
        Me.tabReportSelections.Controls.Add(Me.qtxtLG9)
        Me.tabReportSelections.Controls.Add(Me.qtxtLG8)
        Me.tabReportSelections.Controls.Add(Me.qtxtLG7)
        Me.tabReportSelections.Controls.Add(Me.qtxtLG6)
        Me.tabReportSelections.Controls.Add(Me.qtxtLG5)
        Me.tabReportSelections.Controls.Add(Me.qtxtLG4)
        Me.tabReportSelections.Controls.Add(Me.qtxtLG3)
        Me.tabReportSelections.Controls.Add(Me.qtxtLG2)
        Me.tabReportSelections.Controls.Add(Me.qtxtLG1)
        Me.tabReportSelections.Controls.Add(Me.qbttnLG)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel45)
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
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel44)
        Me.tabReportSelections.Controls.Add(Me.qcmbPortLand)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel43)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel19)
        Me.tabReportSelections.Controls.Add(Me.qdateTermCutoff)
        Me.tabReportSelections.Controls.Add(Me.qcmbReportSummary)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel42)
        Me.tabReportSelections.Controls.Add(Me.qcmbDistSummary)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel12)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel13)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel18)
        Me.tabReportSelections.Controls.Add(Me.qcmbNewPage)
        Me.tabReportSelections.Controls.Add(Me.qcmbDistrict)
        Me.tabReportSelections.Controls.Add(Me.qcmbSummaryLevel)
        Me.tabReportSelections.Controls.Add(Me.qtxtBxRpTitle)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel6)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel3)
        Me.tabReportSelections.Controls.Add(Me.qcmbCancelledWarr)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel2)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel10)
        Me.tabReportSelections.Controls.Add(Me.qtxtPayCode5)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel22)
        Me.tabReportSelections.Controls.Add(Me.qtxtPayCode4)
        Me.tabReportSelections.Controls.Add(Me.qcmbInclTerminated)
        Me.tabReportSelections.Controls.Add(Me.qtxtPayCode3)
        Me.tabReportSelections.Controls.Add(Me.qtxtPayCode2)
        Me.tabReportSelections.Controls.Add(Me.qtxtPayCode1)
        Me.tabReportSelections.Controls.Add(Me.qtxtPayLocation1)
        Me.tabReportSelections.Controls.Add(Me.qbttnPayCode)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel1)
        Me.tabReportSelections.Controls.Add(Me.qtxtPayLocation2)
        Me.tabReportSelections.Controls.Add(Me.qbttnPayLocation)
        Me.tabReportSelections.Controls.Add(Me.qdateDatePaidFrom)
        Me.tabReportSelections.Controls.Add(Me.qtxtPayLocation3)
        Me.tabReportSelections.Controls.Add(Me.qtxtPayLocation5)
        Me.tabReportSelections.Controls.Add(Me.qdateDatePaidTo)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel9)
        Me.tabReportSelections.Controls.Add(Me.qtxtPayLocation4)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel25)
        Me.tabReportSelections.Controls.Add(Me.qcmbRecordType)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel26)
        Me.tabReportSelections.Location = New System.Drawing.Point(4, 22)
        Me.tabReportSelections.Name = "tabReportSelections"
        Me.tabReportSelections.Padding = New System.Windows.Forms.Padding(3)
        Me.tabReportSelections.Size = New System.Drawing.Size(727, 451)
        Me.tabReportSelections.TabIndex = 1
        Me.tabReportSelections.Text = "Report Selections"
        Me.tabReportSelections.UseVisualStyleBackColor = True
        '
        'qtxtPayType10
        '
        Me.qtxtPayType10.AllowNegativeNumbers = False
        Me.qtxtPayType10.AssociateLabel = Nothing
        Me.qtxtPayType10.AssociateLabelAutoSize = False
        Me.qtxtPayType10.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayType10.AssociateLabelPadding = 0
        Me.qtxtPayType10.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftCenter
        Me.qtxtPayType10.AssociateLabelText = Nothing
        Me.qtxtPayType10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayType10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayType10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayType10.ChangeBackColorOnFocus = True
        Me.qtxtPayType10.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtPayType10.Editable = True
        Me.qtxtPayType10.EnforceLowerCase = False
        Me.qtxtPayType10.EnforceNormalCase = False
        Me.qtxtPayType10.EnforceUpperCase = False
        Me.qtxtPayType10.HasAssociateLabel = False
        Me.qtxtPayType10.Location = New System.Drawing.Point(548, 382)
        Me.qtxtPayType10.MaxLength = 4
        Me.qtxtPayType10.MoneyPrecision = 2
        Me.qtxtPayType10.Name = "qtxtPayType10"
        Me.qtxtPayType10.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayType10.TabIndex = 62
        '
        'qtxtPayType9
        '
        Me.qtxtPayType9.AllowNegativeNumbers = False
        Me.qtxtPayType9.AssociateLabel = Nothing
        Me.qtxtPayType9.AssociateLabelAutoSize = False
        Me.qtxtPayType9.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayType9.AssociateLabelPadding = 0
        Me.qtxtPayType9.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftCenter
        Me.qtxtPayType9.AssociateLabelText = Nothing
        Me.qtxtPayType9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayType9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayType9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayType9.ChangeBackColorOnFocus = True
        Me.qtxtPayType9.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtPayType9.Editable = True
        Me.qtxtPayType9.EnforceLowerCase = False
        Me.qtxtPayType9.EnforceNormalCase = False
        Me.qtxtPayType9.EnforceUpperCase = False
        Me.qtxtPayType9.HasAssociateLabel = False
        Me.qtxtPayType9.Location = New System.Drawing.Point(504, 382)
        Me.qtxtPayType9.MaxLength = 4
        Me.qtxtPayType9.MoneyPrecision = 2
        Me.qtxtPayType9.Name = "qtxtPayType9"
        Me.qtxtPayType9.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayType9.TabIndex = 61
        '
        'qtxtPayType8
        '
        Me.qtxtPayType8.AcceptsReturn = True
        Me.qtxtPayType8.AllowNegativeNumbers = False
        Me.qtxtPayType8.AssociateLabel = Nothing
        Me.qtxtPayType8.AssociateLabelAutoSize = False
        Me.qtxtPayType8.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayType8.AssociateLabelPadding = 0
        Me.qtxtPayType8.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftCenter
        Me.qtxtPayType8.AssociateLabelText = Nothing
        Me.qtxtPayType8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayType8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayType8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayType8.ChangeBackColorOnFocus = True
        Me.qtxtPayType8.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtPayType8.Editable = True
        Me.qtxtPayType8.EnforceLowerCase = False
        Me.qtxtPayType8.EnforceNormalCase = False
        Me.qtxtPayType8.EnforceUpperCase = False
        Me.qtxtPayType8.HasAssociateLabel = False
        Me.qtxtPayType8.Location = New System.Drawing.Point(460, 383)
        Me.qtxtPayType8.MaxLength = 4
        Me.qtxtPayType8.MoneyPrecision = 2
        Me.qtxtPayType8.Name = "qtxtPayType8"
        Me.qtxtPayType8.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayType8.TabIndex = 60
        '
        'qtxtPayType7
        '
        Me.qtxtPayType7.AllowNegativeNumbers = False
        Me.qtxtPayType7.AssociateLabel = Nothing
        Me.qtxtPayType7.AssociateLabelAutoSize = False
        Me.qtxtPayType7.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayType7.AssociateLabelPadding = 0
        Me.qtxtPayType7.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftCenter
        Me.qtxtPayType7.AssociateLabelText = Nothing
        Me.qtxtPayType7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayType7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayType7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayType7.ChangeBackColorOnFocus = True
        Me.qtxtPayType7.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtPayType7.Editable = True
        Me.qtxtPayType7.EnforceLowerCase = False
        Me.qtxtPayType7.EnforceNormalCase = False
        Me.qtxtPayType7.EnforceUpperCase = False
        Me.qtxtPayType7.HasAssociateLabel = False
        Me.qtxtPayType7.Location = New System.Drawing.Point(416, 383)
        Me.qtxtPayType7.MaxLength = 4
        Me.qtxtPayType7.MoneyPrecision = 2
        Me.qtxtPayType7.Name = "qtxtPayType7"
        Me.qtxtPayType7.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayType7.TabIndex = 59
        '
        'QssLabel7
        '
        Me.QssLabel7.AutoSize = True
        Me.QssLabel7.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel7.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel7.BorderWidth = 1.3!
        Me.QssLabel7.Location = New System.Drawing.Point(93, 386)
        Me.QssLabel7.Name = "QssLabel7"
        Me.QssLabel7.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel7.Size = New System.Drawing.Size(52, 13)
        Me.QssLabel7.TabIndex = 251
        Me.QssLabel7.Text = "Pay Type"
        Me.QssLabel7.WillDrawBorder = True
        '
        'qtxtPayType6
        '
        Me.qtxtPayType6.AllowNegativeNumbers = False
        Me.qtxtPayType6.AssociateLabel = Nothing
        Me.qtxtPayType6.AssociateLabelAutoSize = False
        Me.qtxtPayType6.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayType6.AssociateLabelPadding = 0
        Me.qtxtPayType6.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftCenter
        Me.qtxtPayType6.AssociateLabelText = Nothing
        Me.qtxtPayType6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayType6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayType6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayType6.ChangeBackColorOnFocus = True
        Me.qtxtPayType6.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtPayType6.Editable = True
        Me.qtxtPayType6.EnforceLowerCase = False
        Me.qtxtPayType6.EnforceNormalCase = False
        Me.qtxtPayType6.EnforceUpperCase = False
        Me.qtxtPayType6.HasAssociateLabel = False
        Me.qtxtPayType6.Location = New System.Drawing.Point(372, 383)
        Me.qtxtPayType6.MaxLength = 4
        Me.qtxtPayType6.MoneyPrecision = 2
        Me.qtxtPayType6.Name = "qtxtPayType6"
        Me.qtxtPayType6.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayType6.TabIndex = 58
        '
        'qtxtPayType5
        '
        Me.qtxtPayType5.AllowNegativeNumbers = False
        Me.qtxtPayType5.AssociateLabel = Nothing
        Me.qtxtPayType5.AssociateLabelAutoSize = False
        Me.qtxtPayType5.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayType5.AssociateLabelPadding = 0
        Me.qtxtPayType5.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftCenter
        Me.qtxtPayType5.AssociateLabelText = Nothing
        Me.qtxtPayType5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayType5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayType5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayType5.ChangeBackColorOnFocus = True
        Me.qtxtPayType5.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtPayType5.Editable = True
        Me.qtxtPayType5.EnforceLowerCase = False
        Me.qtxtPayType5.EnforceNormalCase = False
        Me.qtxtPayType5.EnforceUpperCase = False
        Me.qtxtPayType5.HasAssociateLabel = False
        Me.qtxtPayType5.Location = New System.Drawing.Point(328, 383)
        Me.qtxtPayType5.MaxLength = 4
        Me.qtxtPayType5.MoneyPrecision = 2
        Me.qtxtPayType5.Name = "qtxtPayType5"
        Me.qtxtPayType5.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayType5.TabIndex = 57
        '
        'qtxtPayType4
        '
        Me.qtxtPayType4.AllowNegativeNumbers = False
        Me.qtxtPayType4.AssociateLabel = Nothing
        Me.qtxtPayType4.AssociateLabelAutoSize = False
        Me.qtxtPayType4.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayType4.AssociateLabelPadding = 0
        Me.qtxtPayType4.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftCenter
        Me.qtxtPayType4.AssociateLabelText = Nothing
        Me.qtxtPayType4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayType4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayType4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayType4.ChangeBackColorOnFocus = True
        Me.qtxtPayType4.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtPayType4.Editable = True
        Me.qtxtPayType4.EnforceLowerCase = False
        Me.qtxtPayType4.EnforceNormalCase = False
        Me.qtxtPayType4.EnforceUpperCase = False
        Me.qtxtPayType4.HasAssociateLabel = False
        Me.qtxtPayType4.Location = New System.Drawing.Point(284, 383)
        Me.qtxtPayType4.MaxLength = 4
        Me.qtxtPayType4.MoneyPrecision = 2
        Me.qtxtPayType4.Name = "qtxtPayType4"
        Me.qtxtPayType4.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayType4.TabIndex = 56
        '
        'qtxtPayType3
        '
        Me.qtxtPayType3.AcceptsReturn = True
        Me.qtxtPayType3.AllowNegativeNumbers = False
        Me.qtxtPayType3.AssociateLabel = Nothing
        Me.qtxtPayType3.AssociateLabelAutoSize = False
        Me.qtxtPayType3.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayType3.AssociateLabelPadding = 0
        Me.qtxtPayType3.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftCenter
        Me.qtxtPayType3.AssociateLabelText = Nothing
        Me.qtxtPayType3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayType3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayType3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayType3.ChangeBackColorOnFocus = True
        Me.qtxtPayType3.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtPayType3.Editable = True
        Me.qtxtPayType3.EnforceLowerCase = False
        Me.qtxtPayType3.EnforceNormalCase = False
        Me.qtxtPayType3.EnforceUpperCase = False
        Me.qtxtPayType3.HasAssociateLabel = False
        Me.qtxtPayType3.Location = New System.Drawing.Point(240, 383)
        Me.qtxtPayType3.MaxLength = 4
        Me.qtxtPayType3.MoneyPrecision = 2
        Me.qtxtPayType3.Name = "qtxtPayType3"
        Me.qtxtPayType3.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayType3.TabIndex = 55
        '
        'qtxtPayType1
        '
        Me.qtxtPayType1.AllowNegativeNumbers = False
        Me.qtxtPayType1.AssociateLabel = Nothing
        Me.qtxtPayType1.AssociateLabelAutoSize = False
        Me.qtxtPayType1.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayType1.AssociateLabelPadding = 0
        Me.qtxtPayType1.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftCenter
        Me.qtxtPayType1.AssociateLabelText = Nothing
        Me.qtxtPayType1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayType1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayType1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayType1.ChangeBackColorOnFocus = True
        Me.qtxtPayType1.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtPayType1.Editable = True
        Me.qtxtPayType1.EnforceLowerCase = False
        Me.qtxtPayType1.EnforceNormalCase = False
        Me.qtxtPayType1.EnforceUpperCase = False
        Me.qtxtPayType1.HasAssociateLabel = False
        Me.qtxtPayType1.Location = New System.Drawing.Point(152, 383)
        Me.qtxtPayType1.MaxLength = 4
        Me.qtxtPayType1.MoneyPrecision = 2
        Me.qtxtPayType1.Name = "qtxtPayType1"
        Me.qtxtPayType1.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayType1.TabIndex = 53
        '
        'qbttnPayType
        '
        Me.qbttnPayType.Location = New System.Drawing.Point(37, 378)
        Me.qbttnPayType.Name = "qbttnPayType"
        Me.qbttnPayType.Size = New System.Drawing.Size(26, 26)
        Me.qbttnPayType.TabIndex = 252
        Me.qbttnPayType.TabStop = False
        Me.qbttnPayType.UseVisualStyleBackColor = True
        '
        'qtxtPayType2
        '
        Me.qtxtPayType2.AllowNegativeNumbers = False
        Me.qtxtPayType2.AssociateLabel = Nothing
        Me.qtxtPayType2.AssociateLabelAutoSize = False
        Me.qtxtPayType2.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayType2.AssociateLabelPadding = 0
        Me.qtxtPayType2.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftCenter
        Me.qtxtPayType2.AssociateLabelText = Nothing
        Me.qtxtPayType2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayType2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayType2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayType2.ChangeBackColorOnFocus = True
        Me.qtxtPayType2.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtPayType2.Editable = True
        Me.qtxtPayType2.EnforceLowerCase = False
        Me.qtxtPayType2.EnforceNormalCase = False
        Me.qtxtPayType2.EnforceUpperCase = False
        Me.qtxtPayType2.HasAssociateLabel = False
        Me.qtxtPayType2.Location = New System.Drawing.Point(196, 383)
        Me.qtxtPayType2.MaxLength = 4
        Me.qtxtPayType2.MoneyPrecision = 2
        Me.qtxtPayType2.Name = "qtxtPayType2"
        Me.qtxtPayType2.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayType2.TabIndex = 54
        '
        'qtxtPayLocation6
        '
        Me.qtxtPayLocation6.AllowNegativeNumbers = False
        Me.qtxtPayLocation6.AssociateLabel = Nothing
        Me.qtxtPayLocation6.AssociateLabelAutoSize = False
        Me.qtxtPayLocation6.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayLocation6.AssociateLabelPadding = 0
        Me.qtxtPayLocation6.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftCenter
        Me.qtxtPayLocation6.AssociateLabelText = Nothing
        Me.qtxtPayLocation6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayLocation6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayLocation6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayLocation6.ChangeBackColorOnFocus = True
        Me.qtxtPayLocation6.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtPayLocation6.Editable = True
        Me.qtxtPayLocation6.EnforceLowerCase = False
        Me.qtxtPayLocation6.EnforceNormalCase = False
        Me.qtxtPayLocation6.EnforceUpperCase = False
        Me.qtxtPayLocation6.HasAssociateLabel = False
        Me.qtxtPayLocation6.Location = New System.Drawing.Point(372, 414)
        Me.qtxtPayLocation6.MaxLength = 4
        Me.qtxtPayLocation6.MoneyPrecision = 2
        Me.qtxtPayLocation6.Name = "qtxtPayLocation6"
        Me.qtxtPayLocation6.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayLocation6.TabIndex = 68
        '
        'QssLabel5
        '
        Me.QssLabel5.AutoSize = True
        Me.QssLabel5.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel5.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel5.BorderWidth = 1.3!
        Me.QssLabel5.Location = New System.Drawing.Point(74, 354)
        Me.QssLabel5.Name = "QssLabel5"
        Me.QssLabel5.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel5.Size = New System.Drawing.Size(72, 13)
        Me.QssLabel5.TabIndex = 239
        Me.QssLabel5.Text = "Control Group"
        Me.QssLabel5.WillDrawBorder = True
        '
        'qtxtCtrlGrp10
        '
        Me.qtxtCtrlGrp10.AllowNegativeNumbers = False
        Me.qtxtCtrlGrp10.AssociateLabel = Nothing
        Me.qtxtCtrlGrp10.AssociateLabelAutoSize = False
        Me.qtxtCtrlGrp10.AssociateLabelHighlightOnFocus = False
        Me.qtxtCtrlGrp10.AssociateLabelPadding = 0
        Me.qtxtCtrlGrp10.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftCenter
        Me.qtxtCtrlGrp10.AssociateLabelText = Nothing
        Me.qtxtCtrlGrp10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCtrlGrp10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCtrlGrp10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCtrlGrp10.ChangeBackColorOnFocus = True
        Me.qtxtCtrlGrp10.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtCtrlGrp10.Editable = True
        Me.qtxtCtrlGrp10.EnforceLowerCase = False
        Me.qtxtCtrlGrp10.EnforceNormalCase = False
        Me.qtxtCtrlGrp10.EnforceUpperCase = False
        Me.qtxtCtrlGrp10.HasAssociateLabel = False
        Me.qtxtCtrlGrp10.Location = New System.Drawing.Point(548, 350)
        Me.qtxtCtrlGrp10.MaxLength = 2
        Me.qtxtCtrlGrp10.MoneyPrecision = 2
        Me.qtxtCtrlGrp10.Name = "qtxtCtrlGrp10"
        Me.qtxtCtrlGrp10.Size = New System.Drawing.Size(38, 20)
        Me.qtxtCtrlGrp10.TabIndex = 52
        '
        'qtxtCtrlGrp9
        '
        Me.qtxtCtrlGrp9.AllowNegativeNumbers = False
        Me.qtxtCtrlGrp9.AssociateLabel = Nothing
        Me.qtxtCtrlGrp9.AssociateLabelAutoSize = False
        Me.qtxtCtrlGrp9.AssociateLabelHighlightOnFocus = False
        Me.qtxtCtrlGrp9.AssociateLabelPadding = 0
        Me.qtxtCtrlGrp9.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftCenter
        Me.qtxtCtrlGrp9.AssociateLabelText = Nothing
        Me.qtxtCtrlGrp9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCtrlGrp9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCtrlGrp9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCtrlGrp9.ChangeBackColorOnFocus = True
        Me.qtxtCtrlGrp9.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtCtrlGrp9.Editable = True
        Me.qtxtCtrlGrp9.EnforceLowerCase = False
        Me.qtxtCtrlGrp9.EnforceNormalCase = False
        Me.qtxtCtrlGrp9.EnforceUpperCase = False
        Me.qtxtCtrlGrp9.HasAssociateLabel = False
        Me.qtxtCtrlGrp9.Location = New System.Drawing.Point(504, 350)
        Me.qtxtCtrlGrp9.MaxLength = 2
        Me.qtxtCtrlGrp9.MoneyPrecision = 2
        Me.qtxtCtrlGrp9.Name = "qtxtCtrlGrp9"
        Me.qtxtCtrlGrp9.Size = New System.Drawing.Size(38, 20)
        Me.qtxtCtrlGrp9.TabIndex = 51
        '
        'qtxtCtrlGrp8
        '
        Me.qtxtCtrlGrp8.AcceptsReturn = True
        Me.qtxtCtrlGrp8.AllowNegativeNumbers = False
        Me.qtxtCtrlGrp8.AssociateLabel = Nothing
        Me.qtxtCtrlGrp8.AssociateLabelAutoSize = False
        Me.qtxtCtrlGrp8.AssociateLabelHighlightOnFocus = False
        Me.qtxtCtrlGrp8.AssociateLabelPadding = 0
        Me.qtxtCtrlGrp8.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftCenter
        Me.qtxtCtrlGrp8.AssociateLabelText = Nothing
        Me.qtxtCtrlGrp8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCtrlGrp8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCtrlGrp8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCtrlGrp8.ChangeBackColorOnFocus = True
        Me.qtxtCtrlGrp8.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtCtrlGrp8.Editable = True
        Me.qtxtCtrlGrp8.EnforceLowerCase = False
        Me.qtxtCtrlGrp8.EnforceNormalCase = False
        Me.qtxtCtrlGrp8.EnforceUpperCase = False
        Me.qtxtCtrlGrp8.HasAssociateLabel = False
        Me.qtxtCtrlGrp8.Location = New System.Drawing.Point(460, 350)
        Me.qtxtCtrlGrp8.MaxLength = 2
        Me.qtxtCtrlGrp8.MoneyPrecision = 2
        Me.qtxtCtrlGrp8.Name = "qtxtCtrlGrp8"
        Me.qtxtCtrlGrp8.Size = New System.Drawing.Size(38, 20)
        Me.qtxtCtrlGrp8.TabIndex = 50
        '
        'qtxtCtrlGrp4
        '
        Me.qtxtCtrlGrp4.AllowNegativeNumbers = False
        Me.qtxtCtrlGrp4.AssociateLabel = Nothing
        Me.qtxtCtrlGrp4.AssociateLabelAutoSize = False
        Me.qtxtCtrlGrp4.AssociateLabelHighlightOnFocus = False
        Me.qtxtCtrlGrp4.AssociateLabelPadding = 0
        Me.qtxtCtrlGrp4.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftCenter
        Me.qtxtCtrlGrp4.AssociateLabelText = Nothing
        Me.qtxtCtrlGrp4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCtrlGrp4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCtrlGrp4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCtrlGrp4.ChangeBackColorOnFocus = True
        Me.qtxtCtrlGrp4.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtCtrlGrp4.Editable = True
        Me.qtxtCtrlGrp4.EnforceLowerCase = False
        Me.qtxtCtrlGrp4.EnforceNormalCase = False
        Me.qtxtCtrlGrp4.EnforceUpperCase = False
        Me.qtxtCtrlGrp4.HasAssociateLabel = False
        Me.qtxtCtrlGrp4.Location = New System.Drawing.Point(284, 351)
        Me.qtxtCtrlGrp4.MaxLength = 2
        Me.qtxtCtrlGrp4.MoneyPrecision = 2
        Me.qtxtCtrlGrp4.Name = "qtxtCtrlGrp4"
        Me.qtxtCtrlGrp4.Size = New System.Drawing.Size(38, 20)
        Me.qtxtCtrlGrp4.TabIndex = 46
        '
        'qtxtPayLocation7
        '
        Me.qtxtPayLocation7.AllowNegativeNumbers = False
        Me.qtxtPayLocation7.AssociateLabel = Nothing
        Me.qtxtPayLocation7.AssociateLabelAutoSize = False
        Me.qtxtPayLocation7.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayLocation7.AssociateLabelPadding = 0
        Me.qtxtPayLocation7.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftCenter
        Me.qtxtPayLocation7.AssociateLabelText = Nothing
        Me.qtxtPayLocation7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayLocation7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayLocation7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayLocation7.ChangeBackColorOnFocus = True
        Me.qtxtPayLocation7.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtPayLocation7.Editable = True
        Me.qtxtPayLocation7.EnforceLowerCase = False
        Me.qtxtPayLocation7.EnforceNormalCase = False
        Me.qtxtPayLocation7.EnforceUpperCase = False
        Me.qtxtPayLocation7.HasAssociateLabel = False
        Me.qtxtPayLocation7.Location = New System.Drawing.Point(416, 414)
        Me.qtxtPayLocation7.MaxLength = 4
        Me.qtxtPayLocation7.MoneyPrecision = 2
        Me.qtxtPayLocation7.Name = "qtxtPayLocation7"
        Me.qtxtPayLocation7.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayLocation7.TabIndex = 69
        '
        'qtxtCtrlGrp7
        '
        Me.qtxtCtrlGrp7.AllowNegativeNumbers = False
        Me.qtxtCtrlGrp7.AssociateLabel = Nothing
        Me.qtxtCtrlGrp7.AssociateLabelAutoSize = False
        Me.qtxtCtrlGrp7.AssociateLabelHighlightOnFocus = False
        Me.qtxtCtrlGrp7.AssociateLabelPadding = 0
        Me.qtxtCtrlGrp7.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftCenter
        Me.qtxtCtrlGrp7.AssociateLabelText = Nothing
        Me.qtxtCtrlGrp7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCtrlGrp7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCtrlGrp7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCtrlGrp7.ChangeBackColorOnFocus = True
        Me.qtxtCtrlGrp7.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtCtrlGrp7.Editable = True
        Me.qtxtCtrlGrp7.EnforceLowerCase = False
        Me.qtxtCtrlGrp7.EnforceNormalCase = False
        Me.qtxtCtrlGrp7.EnforceUpperCase = False
        Me.qtxtCtrlGrp7.HasAssociateLabel = False
        Me.qtxtCtrlGrp7.Location = New System.Drawing.Point(416, 351)
        Me.qtxtCtrlGrp7.MaxLength = 2
        Me.qtxtCtrlGrp7.MoneyPrecision = 2
        Me.qtxtCtrlGrp7.Name = "qtxtCtrlGrp7"
        Me.qtxtCtrlGrp7.Size = New System.Drawing.Size(38, 20)
        Me.qtxtCtrlGrp7.TabIndex = 49
        '
        'qtxtCtrlGrp5
        '
        Me.qtxtCtrlGrp5.AllowNegativeNumbers = False
        Me.qtxtCtrlGrp5.AssociateLabel = Nothing
        Me.qtxtCtrlGrp5.AssociateLabelAutoSize = False
        Me.qtxtCtrlGrp5.AssociateLabelHighlightOnFocus = False
        Me.qtxtCtrlGrp5.AssociateLabelPadding = 0
        Me.qtxtCtrlGrp5.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftCenter
        Me.qtxtCtrlGrp5.AssociateLabelText = Nothing
        Me.qtxtCtrlGrp5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCtrlGrp5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCtrlGrp5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCtrlGrp5.ChangeBackColorOnFocus = True
        Me.qtxtCtrlGrp5.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtCtrlGrp5.Editable = True
        Me.qtxtCtrlGrp5.EnforceLowerCase = False
        Me.qtxtCtrlGrp5.EnforceNormalCase = False
        Me.qtxtCtrlGrp5.EnforceUpperCase = False
        Me.qtxtCtrlGrp5.HasAssociateLabel = False
        Me.qtxtCtrlGrp5.Location = New System.Drawing.Point(328, 352)
        Me.qtxtCtrlGrp5.MaxLength = 2
        Me.qtxtCtrlGrp5.MoneyPrecision = 2
        Me.qtxtCtrlGrp5.Name = "qtxtCtrlGrp5"
        Me.qtxtCtrlGrp5.Size = New System.Drawing.Size(38, 20)
        Me.qtxtCtrlGrp5.TabIndex = 47
        '
        'qtxtCtrlGrp6
        '
        Me.qtxtCtrlGrp6.AllowNegativeNumbers = False
        Me.qtxtCtrlGrp6.AssociateLabel = Nothing
        Me.qtxtCtrlGrp6.AssociateLabelAutoSize = False
        Me.qtxtCtrlGrp6.AssociateLabelHighlightOnFocus = False
        Me.qtxtCtrlGrp6.AssociateLabelPadding = 0
        Me.qtxtCtrlGrp6.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftCenter
        Me.qtxtCtrlGrp6.AssociateLabelText = Nothing
        Me.qtxtCtrlGrp6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCtrlGrp6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCtrlGrp6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCtrlGrp6.ChangeBackColorOnFocus = True
        Me.qtxtCtrlGrp6.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtCtrlGrp6.Editable = True
        Me.qtxtCtrlGrp6.EnforceLowerCase = False
        Me.qtxtCtrlGrp6.EnforceNormalCase = False
        Me.qtxtCtrlGrp6.EnforceUpperCase = False
        Me.qtxtCtrlGrp6.HasAssociateLabel = False
        Me.qtxtCtrlGrp6.Location = New System.Drawing.Point(372, 351)
        Me.qtxtCtrlGrp6.MaxLength = 2
        Me.qtxtCtrlGrp6.MoneyPrecision = 2
        Me.qtxtCtrlGrp6.Name = "qtxtCtrlGrp6"
        Me.qtxtCtrlGrp6.Size = New System.Drawing.Size(38, 20)
        Me.qtxtCtrlGrp6.TabIndex = 48
        '
        'qtxtPayLocation8
        '
        Me.qtxtPayLocation8.AcceptsReturn = True
        Me.qtxtPayLocation8.AllowNegativeNumbers = False
        Me.qtxtPayLocation8.AssociateLabel = Nothing
        Me.qtxtPayLocation8.AssociateLabelAutoSize = False
        Me.qtxtPayLocation8.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayLocation8.AssociateLabelPadding = 0
        Me.qtxtPayLocation8.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftCenter
        Me.qtxtPayLocation8.AssociateLabelText = Nothing
        Me.qtxtPayLocation8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayLocation8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayLocation8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayLocation8.ChangeBackColorOnFocus = True
        Me.qtxtPayLocation8.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtPayLocation8.Editable = True
        Me.qtxtPayLocation8.EnforceLowerCase = False
        Me.qtxtPayLocation8.EnforceNormalCase = False
        Me.qtxtPayLocation8.EnforceUpperCase = False
        Me.qtxtPayLocation8.HasAssociateLabel = False
        Me.qtxtPayLocation8.Location = New System.Drawing.Point(460, 414)
        Me.qtxtPayLocation8.MaxLength = 4
        Me.qtxtPayLocation8.MoneyPrecision = 2
        Call Me.InitializeComponentPart2()
        Call Me.InitializeComponentPart3()
        Call Me.InitializeComponentPart4()
        Call Me.InitializeComponentPart5()
    End Sub

End Class
