Partial Class ucReprint
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.qtbCntrlReprint = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.qbttnLoad = New System.Windows.Forms.Button()
        Me.qgrpBxOption = New System.Windows.Forms.GroupBox()
        Me.qchkInterpretDate = New System.Windows.Forms.CheckBox()
        Me.qlblTitle1 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.qgrpBxPAY615 = New System.Windows.Forms.GroupBox()
        Me.qgrpBxPay322 = New System.Windows.Forms.GroupBox()
        Me.qrdBttn322N = New System.Windows.Forms.RadioButton()
        Me.qrdBttn322Y = New System.Windows.Forms.RadioButton()
        Me.qgrpBxPay510 = New System.Windows.Forms.GroupBox()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.qrdBttnTotalY = New System.Windows.Forms.RadioButton()
        Me.qrdBttnTotalN = New System.Windows.Forms.RadioButton()
        Me.qrdBttnDetailN = New System.Windows.Forms.RadioButton()
        Me.qrdBttnDetailY = New System.Windows.Forms.RadioButton()
        Me.qgrpBxPay320 = New System.Windows.Forms.GroupBox()
        Me.qrdBttn320N = New System.Windows.Forms.RadioButton()
        Me.qrdBttn320Y = New System.Windows.Forms.RadioButton()
        Me.qgrpBxPay282 = New System.Windows.Forms.GroupBox()
        Me.qgrpBxPay280 = New System.Windows.Forms.GroupBox()
        Me.qgrpBxPay270 = New System.Windows.Forms.GroupBox()
        Me.qrdBttnSumN = New System.Windows.Forms.RadioButton()
        Me.qrdBttnSumY = New System.Windows.Forms.RadioButton()
        Me.qgrdNtPayrollList = New TELTANORSystem.GUI.Controls.TELTANORGridNET()
        Me.Column1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.qlblSsnMaskExp = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbBxSsnMask = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qlblSsnMask = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtBxId = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qlblDate = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbBxDis = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qlblDis = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtBxYear = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qlblYear = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtBxTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qlblTitle = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel22 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel21 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtBxSer615T = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel20 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtBxSer615F = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel19 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel13 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbBx322_30 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbBx322_28 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel14 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel15 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbBx322_29 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbBx322_27 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel16 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel17 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbBx322_26 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel23 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbBx322_25 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel24 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbBx322_24 = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.qcmbBx322_22 = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.qlbl322_24 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qlbl322_22 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qcmbBx322_23 = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.qcmbBx322_21 = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.qlbl322_23 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qlbl322_21 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qcmbBx322_20 = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.qcmbBx322_18 = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.qcmbBx322_16 = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.qcmbBx322_14 = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.qcmbBx322_12 = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.qlbl322_20 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qlbl322_18 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qlbl322_16 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qlbl322_14 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qlbl322_12 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbBx322_19 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbBx322_17 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbBx322_15 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbBx322_13 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbBx322_11 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qlbl322_19 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlbl322_17 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlbl322_15 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlbl322_13 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlbl322_11 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbBx322_10 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qlbl322_10 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlbl322_8 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlbl322_6 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlbl322_4 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlbl322_2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbBx322_8 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbBx322_6 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbBx322_4 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbBx322_2 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qlbl322_9 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlbl322_7 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlbl322_5 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlbl322_3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbBx322_9 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbBx322_7 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbBx322_5 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbBx322_3 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbBx322_1 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qlbl322_1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel34 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel35 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel11 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel12 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbBxSort = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel10 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtBxRptTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel9 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel18 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbBx320_30 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbBx320_28 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel25 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel26 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbBx320_29 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbBx320_27 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel27 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel28 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbBx320_26 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel29 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbBx320_25 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel30 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbBx320_24 = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.qcmbBx320_22 = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.qlbl320_24 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qlbl320_22 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qcmbBx320_23 = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.qcmbBx320_21 = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.qlbl320_23 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qlbl320_21 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qcmbBx320_20 = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.qcmbBx320_18 = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.qcmbBx320_16 = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.qcmbBx320_14 = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.qcmbBx320_12 = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.qlbl320_20 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qlbl320_18 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qlbl320_16 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qlbl320_14 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qlbl320_12 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qcmbBx320_19 = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.qcmbBx320_17 = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.qcmbBx320_15 = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.qcmbBx320_13 = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.qcmbBx320_11 = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.qlbl320_19 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qlbl320_17 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qlbl320_15 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qlbl320_13 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qlbl320_11 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qcmbBx320_10 = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.qlbl320_10 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlbl320_8 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlbl320_6 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlbl320_4 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlbl320_2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbBx320_8 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbBx320_6 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbBx320_4 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbBx320_2 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qlbl320_9 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlbl320_7 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlbl320_5 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlbl320_3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbBx320_9 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbBx320_7 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbBx320_5 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbBx320_3 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbBx320_1 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qlbl320_1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel8 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel7 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel6 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbBx282 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel5 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbBx280 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel4 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblTitle4 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtbCntrlReprint.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.qgrpBxOption.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.qgrpBxPAY615.SuspendLayout()
        Me.qgrpBxPay322.SuspendLayout()
        Me.qgrpBxPay510.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.qgrpBxPay320.SuspendLayout()
        Me.qgrpBxPay282.SuspendLayout()
        Me.qgrpBxPay280.SuspendLayout()
        Me.qgrpBxPay270.SuspendLayout()
        CType(Me.qgrdNtPayrollList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'qtbCntrlReprint
        '
        Me.qtbCntrlReprint.Controls.Add(Me.TabPage1)
        Me.qtbCntrlReprint.Controls.Add(Me.TabPage2)
        Me.qtbCntrlReprint.Location = New System.Drawing.Point(3, 31)
        Me.qtbCntrlReprint.Name = "qtbCntrlReprint"
        Me.qtbCntrlReprint.SelectedIndex = 0
        Me.qtbCntrlReprint.Size = New System.Drawing.Size(619, 598)
        Me.qtbCntrlReprint.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.qgrdNtPayrollList)
        Me.TabPage1.Controls.Add(Me.qbttnLoad)
        Me.TabPage1.Controls.Add(Me.qgrpBxOption)
        Me.TabPage1.Controls.Add(Me.qlblTitle1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(611, 572)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Report Selection"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'qbttnLoad
        '
        Me.qbttnLoad.Location = New System.Drawing.Point(258, 226)
        Me.qbttnLoad.Name = "qbttnLoad"
        Me.qbttnLoad.Size = New System.Drawing.Size(75, 23)
        Me.qbttnLoad.TabIndex = 0
        Me.qbttnLoad.Text = "Load"
        Me.qbttnLoad.UseVisualStyleBackColor = True
        '
        'qgrpBxOption
        '
        Me.qgrpBxOption.Controls.Add(Me.qchkInterpretDate)
        Me.qgrpBxOption.Controls.Add(Me.qlblSsnMaskExp)
        Me.qgrpBxOption.Controls.Add(Me.qcmbBxSsnMask)
        Me.qgrpBxOption.Controls.Add(Me.qlblSsnMask)
        Me.qgrpBxOption.Controls.Add(Me.qtxtBxId)
        Me.qgrpBxOption.Controls.Add(Me.qlblDate)
        Me.qgrpBxOption.Controls.Add(Me.qcmbBxDis)
        Me.qgrpBxOption.Controls.Add(Me.qlblDis)
        Me.qgrpBxOption.Controls.Add(Me.qtxtBxYear)
        Me.qgrpBxOption.Controls.Add(Me.qlblYear)
        Me.qgrpBxOption.Controls.Add(Me.qtxtBxTitle)
        Me.qgrpBxOption.Controls.Add(Me.qlblTitle)
        Me.qgrpBxOption.Location = New System.Drawing.Point(16, 38)
        Me.qgrpBxOption.Name = "qgrpBxOption"
        Me.qgrpBxOption.Size = New System.Drawing.Size(574, 182)
        Me.qgrpBxOption.TabIndex = 1
        Me.qgrpBxOption.TabStop = False
        Me.qgrpBxOption.Text = "Reporting Options"
        '
        'qchkInterpretDate
        '
        Me.qchkInterpretDate.AutoSize = True
        Me.qchkInterpretDate.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkInterpretDate.Location = New System.Drawing.Point(171, 123)
        Me.qchkInterpretDate.Name = "qchkInterpretDate"
        Me.qchkInterpretDate.Size = New System.Drawing.Size(108, 17)
        Me.qchkInterpretDate.TabIndex = 4
        Me.qchkInterpretDate.Text = "Interpret as Date:"
        Me.qchkInterpretDate.UseVisualStyleBackColor = True
        '
        'qlblTitle1
        '
        Me.qlblTitle1.AutoSize = True
        Me.qlblTitle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qlblTitle1.Location = New System.Drawing.Point(220, 12)
        Me.qlblTitle1.Name = "qlblTitle1"
        Me.qlblTitle1.Size = New System.Drawing.Size(138, 13)
        Me.qlblTitle1.TabIndex = 0
        Me.qlblTitle1.Text = "Reprint Payroll Reports"
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.Add(Me.qgrpBxPAY615)
        Me.TabPage2.Controls.Add(Me.qgrpBxPay322)
        Me.TabPage2.Controls.Add(Me.qgrpBxPay510)
        Me.TabPage2.Controls.Add(Me.qgrpBxPay320)
        Me.TabPage2.Controls.Add(Me.qgrpBxPay282)
        Me.TabPage2.Controls.Add(Me.qgrpBxPay280)
        Me.TabPage2.Controls.Add(Me.qgrpBxPay270)
        Me.TabPage2.Controls.Add(Me.qlblTitle4)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(611, 572)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Optional Selection"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'qgrpBxPAY615
        '
        Me.qgrpBxPAY615.Controls.Add(Me.TeltanorLabel22)
        Me.qgrpBxPAY615.Controls.Add(Me.TeltanorLabel21)
        Me.qgrpBxPAY615.Controls.Add(Me.qtxtBxSer615T)
        Me.qgrpBxPAY615.Controls.Add(Me.TeltanorLabel20)
        Me.qgrpBxPAY615.Controls.Add(Me.qtxtBxSer615F)
        Me.qgrpBxPAY615.Controls.Add(Me.TeltanorLabel19)
        Me.qgrpBxPAY615.Controls.Add(Me.TeltanorLabel13)
        Me.qgrpBxPAY615.Enabled = False
        Me.qgrpBxPAY615.Location = New System.Drawing.Point(11, 1138)
        Me.qgrpBxPAY615.Name = "qgrpBxPAY615"
        Me.qgrpBxPAY615.Size = New System.Drawing.Size(577, 57)
        Me.qgrpBxPAY615.TabIndex = 8
        Me.qgrpBxPAY615.TabStop = False
        Me.qgrpBxPAY615.Text = "PAY615"
        Me.qgrpBxPAY615.Visible = False
        '
        'qgrpBxPay322
        '
        Me.qgrpBxPay322.Controls.Add(Me.qcmbBx322_30)
        Me.qgrpBxPay322.Controls.Add(Me.qcmbBx322_28)
        Me.qgrpBxPay322.Controls.Add(Me.TeltanorLabel14)
        Me.qgrpBxPay322.Controls.Add(Me.TeltanorLabel15)
        Me.qgrpBxPay322.Controls.Add(Me.qcmbBx322_29)
        Me.qgrpBxPay322.Controls.Add(Me.qcmbBx322_27)
        Me.qgrpBxPay322.Controls.Add(Me.TeltanorLabel16)
        Me.qgrpBxPay322.Controls.Add(Me.TeltanorLabel17)
        Me.qgrpBxPay322.Controls.Add(Me.qcmbBx322_26)
        Me.qgrpBxPay322.Controls.Add(Me.TeltanorLabel23)
        Me.qgrpBxPay322.Controls.Add(Me.qcmbBx322_25)
        Me.qgrpBxPay322.Controls.Add(Me.TeltanorLabel24)
        Me.qgrpBxPay322.Controls.Add(Me.qcmbBx322_24)
        Me.qgrpBxPay322.Controls.Add(Me.qcmbBx322_22)
        Me.qgrpBxPay322.Controls.Add(Me.qlbl322_24)
        Me.qgrpBxPay322.Controls.Add(Me.qlbl322_22)
        Me.qgrpBxPay322.Controls.Add(Me.qcmbBx322_23)
        Me.qgrpBxPay322.Controls.Add(Me.qcmbBx322_21)
        Me.qgrpBxPay322.Controls.Add(Me.qlbl322_23)
        Me.qgrpBxPay322.Controls.Add(Me.qlbl322_21)
        Me.qgrpBxPay322.Controls.Add(Me.qcmbBx322_20)
        Me.qgrpBxPay322.Controls.Add(Me.qcmbBx322_18)
        Me.qgrpBxPay322.Controls.Add(Me.qcmbBx322_16)
        Me.qgrpBxPay322.Controls.Add(Me.qcmbBx322_14)
        Me.qgrpBxPay322.Controls.Add(Me.qcmbBx322_12)
        Me.qgrpBxPay322.Controls.Add(Me.qlbl322_20)
        Me.qgrpBxPay322.Controls.Add(Me.qlbl322_18)
        Me.qgrpBxPay322.Controls.Add(Me.qlbl322_16)
        Me.qgrpBxPay322.Controls.Add(Me.qlbl322_14)
        Me.qgrpBxPay322.Controls.Add(Me.qlbl322_12)
        Me.qgrpBxPay322.Controls.Add(Me.qcmbBx322_19)
        Me.qgrpBxPay322.Controls.Add(Me.qcmbBx322_17)
        Me.qgrpBxPay322.Controls.Add(Me.qcmbBx322_15)
        Me.qgrpBxPay322.Controls.Add(Me.qcmbBx322_13)
        Me.qgrpBxPay322.Controls.Add(Me.qcmbBx322_11)
        Me.qgrpBxPay322.Controls.Add(Me.qlbl322_19)
        Me.qgrpBxPay322.Controls.Add(Me.qlbl322_17)
        Me.qgrpBxPay322.Controls.Add(Me.qlbl322_15)
        Me.qgrpBxPay322.Controls.Add(Me.qlbl322_13)
        Me.qgrpBxPay322.Controls.Add(Me.qlbl322_11)
        Me.qgrpBxPay322.Controls.Add(Me.qcmbBx322_10)
        Me.qgrpBxPay322.Controls.Add(Me.qlbl322_10)
        Me.qgrpBxPay322.Controls.Add(Me.qlbl322_8)
        Me.qgrpBxPay322.Controls.Add(Me.qlbl322_6)
        Me.qgrpBxPay322.Controls.Add(Me.qlbl322_4)
        Me.qgrpBxPay322.Controls.Add(Me.qlbl322_2)
        Me.qgrpBxPay322.Controls.Add(Me.qcmbBx322_8)
        Me.qgrpBxPay322.Controls.Add(Me.qcmbBx322_6)
        Me.qgrpBxPay322.Controls.Add(Me.qcmbBx322_4)
        Me.qgrpBxPay322.Controls.Add(Me.qcmbBx322_2)
        Me.qgrpBxPay322.Controls.Add(Me.qlbl322_9)
        Me.qgrpBxPay322.Controls.Add(Me.qlbl322_7)
        Me.qgrpBxPay322.Controls.Add(Me.qlbl322_5)
        Me.qgrpBxPay322.Controls.Add(Me.qlbl322_3)
        Me.qgrpBxPay322.Controls.Add(Me.qcmbBx322_9)
        Me.qgrpBxPay322.Controls.Add(Me.qcmbBx322_7)
        Me.qgrpBxPay322.Controls.Add(Me.qcmbBx322_5)
        Me.qgrpBxPay322.Controls.Add(Me.qcmbBx322_3)
        Me.qgrpBxPay322.Controls.Add(Me.qcmbBx322_1)
        Me.qgrpBxPay322.Controls.Add(Me.qlbl322_1)
        Me.qgrpBxPay322.Controls.Add(Me.qrdBttn322N)
        Me.qgrpBxPay322.Controls.Add(Me.qrdBttn322Y)
        Me.qgrpBxPay322.Controls.Add(Me.TeltanorLabel34)
        Me.qgrpBxPay322.Controls.Add(Me.TeltanorLabel35)
        Me.qgrpBxPay322.Location = New System.Drawing.Point(11, 627)
        Me.qgrpBxPay322.Name = "qgrpBxPay322"
        Me.qgrpBxPay322.Size = New System.Drawing.Size(577, 335)
        Me.qgrpBxPay322.TabIndex = 7
        Me.qgrpBxPay322.TabStop = False
        Me.qgrpBxPay322.Text = "PAY322"
        '
        'qrdBttn322N
        '
        Me.qrdBttn322N.AutoSize = True
        Me.qrdBttn322N.Location = New System.Drawing.Point(192, 37)
        Me.qrdBttn322N.Name = "qrdBttn322N"
        Me.qrdBttn322N.Size = New System.Drawing.Size(39, 17)
        Me.qrdBttn322N.TabIndex = 1
        Me.qrdBttn322N.TabStop = True
        Me.qrdBttn322N.Text = "No"
        Me.qrdBttn322N.UseVisualStyleBackColor = True
        '
        'qrdBttn322Y
        '
        Me.qrdBttn322Y.AutoSize = True
        Me.qrdBttn322Y.Location = New System.Drawing.Point(143, 37)
        Me.qrdBttn322Y.Name = "qrdBttn322Y"
        Me.qrdBttn322Y.Size = New System.Drawing.Size(43, 17)
        Me.qrdBttn322Y.TabIndex = 0
        Me.qrdBttn322Y.TabStop = True
        Me.qrdBttn322Y.Text = "Yes"
        Me.qrdBttn322Y.UseVisualStyleBackColor = True
        '
        'qgrpBxPay510
        '
        Me.qgrpBxPay510.Controls.Add(Me.SplitContainer1)
        Me.qgrpBxPay510.Controls.Add(Me.qcmbBxSort)
        Me.qgrpBxPay510.Controls.Add(Me.TeltanorLabel10)
        Me.qgrpBxPay510.Controls.Add(Me.qtxtBxRptTitle)
        Me.qgrpBxPay510.Controls.Add(Me.TeltanorLabel9)
        Me.qgrpBxPay510.Controls.Add(Me.TeltanorLabel18)
        Me.qgrpBxPay510.Location = New System.Drawing.Point(11, 968)
        Me.qgrpBxPay510.Name = "qgrpBxPay510"
        Me.qgrpBxPay510.Size = New System.Drawing.Size(577, 164)
        Me.qgrpBxPay510.TabIndex = 6
        Me.qgrpBxPay510.TabStop = False
        Me.qgrpBxPay510.Text = "PAY510"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Location = New System.Drawing.Point(8, 92)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.TeltanorLabel11)
        Me.SplitContainer1.Panel1.Controls.Add(Me.qrdBttnTotalY)
        Me.SplitContainer1.Panel1.Controls.Add(Me.qrdBttnTotalN)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.qrdBttnDetailN)
        Me.SplitContainer1.Panel2.Controls.Add(Me.TeltanorLabel12)
        Me.SplitContainer1.Panel2.Controls.Add(Me.qrdBttnDetailY)
        Me.SplitContainer1.Size = New System.Drawing.Size(546, 56)
        Me.SplitContainer1.SplitterDistance = 25
        Me.SplitContainer1.TabIndex = 18
        '
        'qrdBttnTotalY
        '
        Me.qrdBttnTotalY.AutoSize = True
        Me.qrdBttnTotalY.Location = New System.Drawing.Point(135, 3)
        Me.qrdBttnTotalY.Name = "qrdBttnTotalY"
        Me.qrdBttnTotalY.Size = New System.Drawing.Size(43, 17)
        Me.qrdBttnTotalY.TabIndex = 13
        Me.qrdBttnTotalY.Text = "Yes"
        Me.qrdBttnTotalY.UseVisualStyleBackColor = True
        '
        'qrdBttnTotalN
        '
        Me.qrdBttnTotalN.AutoSize = True
        Me.qrdBttnTotalN.Location = New System.Drawing.Point(194, 3)
        Me.qrdBttnTotalN.Name = "qrdBttnTotalN"
        Me.qrdBttnTotalN.Size = New System.Drawing.Size(39, 17)
        Me.qrdBttnTotalN.TabIndex = 14
        Me.qrdBttnTotalN.Text = "No"
        Me.qrdBttnTotalN.UseVisualStyleBackColor = True
        '
        'qrdBttnDetailN
        '
        Me.qrdBttnDetailN.AutoSize = True
        Me.qrdBttnDetailN.Location = New System.Drawing.Point(194, 3)
        Me.qrdBttnDetailN.Name = "qrdBttnDetailN"
        Me.qrdBttnDetailN.Size = New System.Drawing.Size(39, 17)
        Me.qrdBttnDetailN.TabIndex = 17
        Me.qrdBttnDetailN.Text = "No"
        Me.qrdBttnDetailN.UseVisualStyleBackColor = True
        '
        'qrdBttnDetailY
        '
        Me.qrdBttnDetailY.AutoSize = True
        Me.qrdBttnDetailY.Location = New System.Drawing.Point(135, 3)
        Me.qrdBttnDetailY.Name = "qrdBttnDetailY"
        Me.qrdBttnDetailY.Size = New System.Drawing.Size(43, 17)
        Me.qrdBttnDetailY.TabIndex = 16
        Me.qrdBttnDetailY.Text = "Yes"
        Me.qrdBttnDetailY.UseVisualStyleBackColor = True
        '
        'qgrpBxPay320
        '
        Me.qgrpBxPay320.Controls.Add(Me.qcmbBx320_30)
        Me.qgrpBxPay320.Controls.Add(Me.qcmbBx320_28)
        Me.qgrpBxPay320.Controls.Add(Me.TeltanorLabel25)
        Me.qgrpBxPay320.Controls.Add(Me.TeltanorLabel26)
        Me.qgrpBxPay320.Controls.Add(Me.qcmbBx320_29)
        Me.qgrpBxPay320.Controls.Add(Me.qcmbBx320_27)
        Me.qgrpBxPay320.Controls.Add(Me.TeltanorLabel27)
        Me.qgrpBxPay320.Controls.Add(Me.TeltanorLabel28)
        Me.qgrpBxPay320.Controls.Add(Me.qcmbBx320_26)
        Me.qgrpBxPay320.Controls.Add(Me.TeltanorLabel29)
        Me.qgrpBxPay320.Controls.Add(Me.qcmbBx320_25)
        Me.qgrpBxPay320.Controls.Add(Me.TeltanorLabel30)
        Me.qgrpBxPay320.Controls.Add(Me.qcmbBx320_24)
        Me.qgrpBxPay320.Controls.Add(Me.qcmbBx320_22)
        Me.qgrpBxPay320.Controls.Add(Me.qlbl320_24)
        Me.qgrpBxPay320.Controls.Add(Me.qlbl320_22)
        Me.qgrpBxPay320.Controls.Add(Me.qcmbBx320_23)
        Me.qgrpBxPay320.Controls.Add(Me.qcmbBx320_21)
        Me.qgrpBxPay320.Controls.Add(Me.qlbl320_23)
        Me.qgrpBxPay320.Controls.Add(Me.qlbl320_21)
        Me.qgrpBxPay320.Controls.Add(Me.qcmbBx320_20)
        Me.qgrpBxPay320.Controls.Add(Me.qcmbBx320_18)
        Me.qgrpBxPay320.Controls.Add(Me.qcmbBx320_16)
        Me.qgrpBxPay320.Controls.Add(Me.qcmbBx320_14)
        Me.qgrpBxPay320.Controls.Add(Me.qcmbBx320_12)
        Me.qgrpBxPay320.Controls.Add(Me.qlbl320_20)
        Me.qgrpBxPay320.Controls.Add(Me.qlbl320_18)
        Me.qgrpBxPay320.Controls.Add(Me.qlbl320_16)
        Me.qgrpBxPay320.Controls.Add(Me.qlbl320_14)
        Me.qgrpBxPay320.Controls.Add(Me.qlbl320_12)
        Me.qgrpBxPay320.Controls.Add(Me.qcmbBx320_19)
        Me.qgrpBxPay320.Controls.Add(Me.qcmbBx320_17)
        Me.qgrpBxPay320.Controls.Add(Me.qcmbBx320_15)
        Me.qgrpBxPay320.Controls.Add(Me.qcmbBx320_13)
        Me.qgrpBxPay320.Controls.Add(Me.qcmbBx320_11)
        Me.qgrpBxPay320.Controls.Add(Me.qlbl320_19)
        Me.qgrpBxPay320.Controls.Add(Me.qlbl320_17)
        Me.qgrpBxPay320.Controls.Add(Me.qlbl320_15)
        Me.qgrpBxPay320.Controls.Add(Me.qlbl320_13)
        Me.qgrpBxPay320.Controls.Add(Me.qlbl320_11)
        Me.qgrpBxPay320.Controls.Add(Me.qcmbBx320_10)
        Me.qgrpBxPay320.Controls.Add(Me.qlbl320_10)
        Me.qgrpBxPay320.Controls.Add(Me.qlbl320_8)
        Me.qgrpBxPay320.Controls.Add(Me.qlbl320_6)
        Me.qgrpBxPay320.Controls.Add(Me.qlbl320_4)
        Me.qgrpBxPay320.Controls.Add(Me.qlbl320_2)
        Me.qgrpBxPay320.Controls.Add(Me.qcmbBx320_8)
        Me.qgrpBxPay320.Controls.Add(Me.qcmbBx320_6)
        Me.qgrpBxPay320.Controls.Add(Me.qcmbBx320_4)
        Me.qgrpBxPay320.Controls.Add(Me.qcmbBx320_2)
        Me.qgrpBxPay320.Controls.Add(Me.qlbl320_9)
        Me.qgrpBxPay320.Controls.Add(Me.qlbl320_7)
        Me.qgrpBxPay320.Controls.Add(Me.qlbl320_5)
        Me.qgrpBxPay320.Controls.Add(Me.qlbl320_3)
        Me.qgrpBxPay320.Controls.Add(Me.qcmbBx320_9)
        Me.qgrpBxPay320.Controls.Add(Me.qcmbBx320_7)
        Me.qgrpBxPay320.Controls.Add(Me.qcmbBx320_5)
        Me.qgrpBxPay320.Controls.Add(Me.qcmbBx320_3)
        Me.qgrpBxPay320.Controls.Add(Me.qcmbBx320_1)
        Me.qgrpBxPay320.Controls.Add(Me.qlbl320_1)
        Me.qgrpBxPay320.Controls.Add(Me.qrdBttn320N)
        Me.qgrpBxPay320.Controls.Add(Me.qrdBttn320Y)
        Me.qgrpBxPay320.Controls.Add(Me.TeltanorLabel8)
        Me.qgrpBxPay320.Controls.Add(Me.TeltanorLabel7)
        Me.qgrpBxPay320.Location = New System.Drawing.Point(11, 274)
        Me.qgrpBxPay320.Name = "qgrpBxPay320"
        Me.qgrpBxPay320.Size = New System.Drawing.Size(577, 336)
        Me.qgrpBxPay320.TabIndex = 5
        Me.qgrpBxPay320.TabStop = False
        Me.qgrpBxPay320.Text = "PAY320"
        '
        'qrdBttn320N
        '
        Me.qrdBttn320N.AutoSize = True
        Me.qrdBttn320N.Location = New System.Drawing.Point(192, 37)
        Me.qrdBttn320N.Name = "qrdBttn320N"
        Me.qrdBttn320N.Size = New System.Drawing.Size(39, 17)
        Me.qrdBttn320N.TabIndex = 1
        Me.qrdBttn320N.TabStop = True
        Me.qrdBttn320N.Text = "No"
        Me.qrdBttn320N.UseVisualStyleBackColor = True
        '
        'qrdBttn320Y
        '
        Me.qrdBttn320Y.AutoSize = True
        Me.qrdBttn320Y.Location = New System.Drawing.Point(143, 37)
        Me.qrdBttn320Y.Name = "qrdBttn320Y"
        Me.qrdBttn320Y.Size = New System.Drawing.Size(43, 17)
        Me.qrdBttn320Y.TabIndex = 0
        Me.qrdBttn320Y.TabStop = True
        Me.qrdBttn320Y.Text = "Yes"
        Me.qrdBttn320Y.UseVisualStyleBackColor = True
        '
        'qgrpBxPay282
        '
        Me.qgrpBxPay282.Controls.Add(Me.TeltanorLabel6)
        Me.qgrpBxPay282.Controls.Add(Me.qcmbBx282)
        Me.qgrpBxPay282.Controls.Add(Me.TeltanorLabel3)
        Me.qgrpBxPay282.Location = New System.Drawing.Point(11, 194)
        Me.qgrpBxPay282.Name = "qgrpBxPay282"
        Me.qgrpBxPay282.Size = New System.Drawing.Size(577, 74)
        Me.qgrpBxPay282.TabIndex = 4
        Me.qgrpBxPay282.TabStop = False
        Me.qgrpBxPay282.Text = "PAY282"
        '
        'qgrpBxPay280
        '
        Me.qgrpBxPay280.Controls.Add(Me.TeltanorLabel5)
        Me.qgrpBxPay280.Controls.Add(Me.qcmbBx280)
        Me.qgrpBxPay280.Controls.Add(Me.TeltanorLabel2)
        Me.qgrpBxPay280.Location = New System.Drawing.Point(11, 113)
        Me.qgrpBxPay280.Name = "qgrpBxPay280"
        Me.qgrpBxPay280.Size = New System.Drawing.Size(577, 75)
        Me.qgrpBxPay280.TabIndex = 3
        Me.qgrpBxPay280.TabStop = False
        Me.qgrpBxPay280.Text = "PAY280"
        '
        'qgrpBxPay270
        '
        Me.qgrpBxPay270.Controls.Add(Me.TeltanorLabel4)
        Me.qgrpBxPay270.Controls.Add(Me.qrdBttnSumN)
        Me.qgrpBxPay270.Controls.Add(Me.qrdBttnSumY)
        Me.qgrpBxPay270.Controls.Add(Me.TeltanorLabel1)
        Me.qgrpBxPay270.Location = New System.Drawing.Point(11, 39)
        Me.qgrpBxPay270.Name = "qgrpBxPay270"
        Me.qgrpBxPay270.Size = New System.Drawing.Size(577, 68)
        Me.qgrpBxPay270.TabIndex = 2
        Me.qgrpBxPay270.TabStop = False
        Me.qgrpBxPay270.Text = "PAY270"
        '
        'qrdBttnSumN
        '
        Me.qrdBttnSumN.AutoSize = True
        Me.qrdBttnSumN.Location = New System.Drawing.Point(192, 41)
        Me.qrdBttnSumN.Name = "qrdBttnSumN"
        Me.qrdBttnSumN.Size = New System.Drawing.Size(39, 17)
        Me.qrdBttnSumN.TabIndex = 1
        Me.qrdBttnSumN.TabStop = True
        Me.qrdBttnSumN.Text = "No"
        Me.qrdBttnSumN.UseVisualStyleBackColor = True
        '
        'qrdBttnSumY
        '
        Me.qrdBttnSumY.AutoSize = True
        Me.qrdBttnSumY.Location = New System.Drawing.Point(143, 41)
        Me.qrdBttnSumY.Name = "qrdBttnSumY"
        Me.qrdBttnSumY.Size = New System.Drawing.Size(43, 17)
        Me.qrdBttnSumY.TabIndex = 0
        Me.qrdBttnSumY.TabStop = True
        Me.qrdBttnSumY.Text = "Yes"
        Me.qrdBttnSumY.UseVisualStyleBackColor = True
        '
        'qgrdNtPayrollList
        '
        Me.qgrdNtPayrollList.AllowAddNew = False
        Me.qgrdNtPayrollList.AllowUserToAddRows = False
        Me.qgrdNtPayrollList.AllowUserToDeleteRows = False
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qgrdNtPayrollList.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.qgrdNtPayrollList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.qgrdNtPayrollList.AutoTabInReadOnlyCell = False
        Me.qgrdNtPayrollList.BackgroundColor = System.Drawing.SystemColors.Control
        Me.qgrdNtPayrollList.ChangeCellOnRightClick = False
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.qgrdNtPayrollList.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.qgrdNtPayrollList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.qgrdNtPayrollList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3})
        Me.qgrdNtPayrollList.ColumnType = TELTANORSystem.GUI.Controls.TELTANORGridNET.GridColumnType.Number
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.qgrdNtPayrollList.DefaultCellStyle = DataGridViewCellStyle6
        Me.qgrdNtPayrollList.Editable = True
        Me.qgrdNtPayrollList.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.qgrdNtPayrollList.FileSaveLocation = ""
        Me.qgrdNtPayrollList.GlobalGLDSYSDistrict = Nothing
        Me.qgrdNtPayrollList.GridBold = False
        Me.qgrdNtPayrollList.GridFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qgrdNtPayrollList.GrowingCombo = False
        Me.qgrdNtPayrollList.HeaderBold = False
        Me.qgrdNtPayrollList.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qgrdNtPayrollList.ImportAllowFixedLengthFile = False
        Me.qgrdNtPayrollList.ImportAppendData = True
        Me.qgrdNtPayrollList.ImportBypassRowsWithDuplicateData = False
        Me.qgrdNtPayrollList.ImportColumns = CType(0, Short)
        Me.qgrdNtPayrollList.ImportFileLocation = Nothing
        Me.qgrdNtPayrollList.ImportFixedLengthFileFilter = ""
        Me.qgrdNtPayrollList.ImportFixedLengthFileFilterCol = -1
        Me.qgrdNtPayrollList.ImportMaximumRows = 10000
        Me.qgrdNtPayrollList.ImportProcessEveryAcctLine = False
        Me.qgrdNtPayrollList.ImportRemoveHeader = True
        Me.qgrdNtPayrollList.ImportReturnFixedLengthFileRow = False
        Me.qgrdNtPayrollList.InterceptTabs = True
        Me.qgrdNtPayrollList.JustCalculateNoOfPages = False
        Me.qgrdNtPayrollList.Location = New System.Drawing.Point(16, 255)
        Me.qgrdNtPayrollList.Name = "qgrdNtPayrollList"
        Me.qgrdNtPayrollList.Persistence = False
        Me.qgrdNtPayrollList.PresetNewAccountClassColumnWithWildCards = False
        Me.qgrdNtPayrollList.ProcessBackTabKeyPressed = False
        Me.qgrdNtPayrollList.RowHeight = 22
        Me.qgrdNtPayrollList.Size = New System.Drawing.Size(574, 300)
        Me.qgrdNtPayrollList.SmartCombo = False
        Me.qgrdNtPayrollList.TabIndex = 1
        Me.qgrdNtPayrollList.WordWrap = True
        '
        'Column1
        '
        Me.Column1.HeaderText = "Select"
        Me.Column1.Name = "Column1"
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column1.Width = 50
        '
        'Column2
        '
        Me.Column2.HeaderText = " District"
        Me.Column2.Name = "Column2"
        Me.Column2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column2.Width = 130
        '
        'Column3
        '
        Me.Column3.HeaderText = "Report"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Column3.Width = 320
        '
        'qlblSsnMaskExp
        '
        Me.qlblSsnMaskExp.AutoSize = True
        Me.qlblSsnMaskExp.BorderColor = System.Drawing.Color.Blue
        Me.qlblSsnMaskExp.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblSsnMaskExp.BorderWidth = 1.3!
        Me.qlblSsnMaskExp.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.qlblSsnMaskExp.Location = New System.Drawing.Point(239, 158)
        Me.qlblSsnMaskExp.Name = "qlblSsnMaskExp"
        Me.qlblSsnMaskExp.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblSsnMaskExp.Size = New System.Drawing.Size(176, 13)
        Me.qlblSsnMaskExp.TabIndex = 34
        Me.qlblSsnMaskExp.Text = "0 = none, 1-9 = mask, L/R = ExtRef"
        Me.qlblSsnMaskExp.WillDrawBorder = True
        '
        'qcmbBxSsnMask
        '
        Me.qcmbBxSsnMask.AssociateLabel = Nothing
        Me.qcmbBxSsnMask.AssociateLabelAutoSize = False
        Me.qcmbBxSsnMask.AssociateLabelHighlightOnFocus = False
        Me.qcmbBxSsnMask.AssociateLabelPadding = 0
        Me.qcmbBxSsnMask.AssociateLabelPosition = Nothing
        Me.qcmbBxSsnMask.AssociateLabelText = Nothing
        Me.qcmbBxSsnMask.BackColor = System.Drawing.Color.White
        Me.qcmbBxSsnMask.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBxSsnMask.Editable = True
        Me.qcmbBxSsnMask.FormattingEnabled = True
        Me.qcmbBxSsnMask.GrowOnGotFocus = False
        Me.qcmbBxSsnMask.GrowToFit = Nothing
        Me.qcmbBxSsnMask.HasAssociateLabel = False
        Me.qcmbBxSsnMask.IsMasterFile = False
        Me.qcmbBxSsnMask.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "L", "R"})
        Me.qcmbBxSsnMask.Location = New System.Drawing.Point(118, 155)
        Me.qcmbBxSsnMask.Name = "qcmbBxSsnMask"
        Me.qcmbBxSsnMask.Size = New System.Drawing.Size(115, 21)
        Me.qcmbBxSsnMask.TabIndex = 5
        '
        'qlblSsnMask
        '
        Me.qlblSsnMask.AutoSize = True
        Me.qlblSsnMask.BorderColor = System.Drawing.Color.Blue
        Me.qlblSsnMask.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblSsnMask.BorderWidth = 1.3!
        Me.qlblSsnMask.Location = New System.Drawing.Point(39, 158)
        Me.qlblSsnMask.Name = "qlblSsnMask"
        Me.qlblSsnMask.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblSsnMask.Size = New System.Drawing.Size(72, 13)
        Me.qlblSsnMask.TabIndex = 32
        Me.qlblSsnMask.Text = "SSN Masking"
        Me.qlblSsnMask.WillDrawBorder = True
        '
        'qtxtBxId
        '
        Me.qtxtBxId.AllowNegativeNumbers = False
        Me.qtxtBxId.AssociateLabel = Nothing
        Me.qtxtBxId.AssociateLabelAutoSize = False
        Me.qtxtBxId.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxId.AssociateLabelPadding = 0
        Me.qtxtBxId.AssociateLabelPosition = Nothing
        Me.qtxtBxId.AssociateLabelText = Nothing
        Me.qtxtBxId.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxId.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxId.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxId.ChangeBackColorOnFocus = True
        Me.qtxtBxId.ContentSpec = Nothing
        Me.qtxtBxId.Editable = True
        Me.qtxtBxId.EnforceLowerCase = False
        Me.qtxtBxId.EnforceNormalCase = False
        Me.qtxtBxId.EnforceUpperCase = False
        Me.qtxtBxId.HasAssociateLabel = False
        Me.qtxtBxId.Location = New System.Drawing.Point(118, 120)
        Me.qtxtBxId.MaxLength = 6
        Me.qtxtBxId.MoneyPrecision = 2
        Me.qtxtBxId.Name = "qtxtBxId"
        Me.qtxtBxId.Size = New System.Drawing.Size(47, 20)
        Me.qtxtBxId.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxId.StripTabsFromClipboardText = True
        Me.qtxtBxId.TabIndex = 3
        '
        'qlblDate
        '
        Me.qlblDate.AutoSize = True
        Me.qlblDate.BorderColor = System.Drawing.Color.Blue
        Me.qlblDate.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblDate.BorderWidth = 1.3!
        Me.qlblDate.Location = New System.Drawing.Point(4, 123)
        Me.qlblDate.Name = "qlblDate"
        Me.qlblDate.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblDate.Size = New System.Drawing.Size(108, 26)
        Me.qlblDate.TabIndex = 6
        Me.qlblDate.Text = "Payroll Save Date/ID" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    (6 digits)"
        Me.qlblDate.WillDrawBorder = True
        '
        'qcmbBxDis
        '
        Me.qcmbBxDis.AssociateLabel = Nothing
        Me.qcmbBxDis.AssociateLabelAutoSize = False
        Me.qcmbBxDis.AssociateLabelHighlightOnFocus = False
        Me.qcmbBxDis.AssociateLabelPadding = 0
        Me.qcmbBxDis.AssociateLabelPosition = Nothing
        Me.qcmbBxDis.AssociateLabelText = Nothing
        Me.qcmbBxDis.BackColor = System.Drawing.Color.White
        Me.qcmbBxDis.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBxDis.Editable = True
        Me.qcmbBxDis.FormattingEnabled = True
        Me.qcmbBxDis.GrowOnGotFocus = False
        Me.qcmbBxDis.GrowToFit = Nothing
        Me.qcmbBxDis.HasAssociateLabel = False
        Me.qcmbBxDis.IsMasterFile = False
        Me.qcmbBxDis.Location = New System.Drawing.Point(118, 85)
        Me.qcmbBxDis.Name = "qcmbBxDis"
        Me.qcmbBxDis.Size = New System.Drawing.Size(234, 21)
        Me.qcmbBxDis.TabIndex = 2
        '
        'qlblDis
        '
        Me.qlblDis.AutoSize = True
        Me.qlblDis.BorderColor = System.Drawing.Color.Blue
        Me.qlblDis.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblDis.BorderWidth = 1.3!
        Me.qlblDis.Location = New System.Drawing.Point(73, 88)
        Me.qlblDis.Name = "qlblDis"
        Me.qlblDis.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblDis.Size = New System.Drawing.Size(39, 13)
        Me.qlblDis.TabIndex = 4
        Me.qlblDis.Text = "District"
        Me.qlblDis.WillDrawBorder = True
        '
        'qtxtBxYear
        '
        Me.qtxtBxYear.AllowNegativeNumbers = False
        Me.qtxtBxYear.AssociateLabel = Nothing
        Me.qtxtBxYear.AssociateLabelAutoSize = False
        Me.qtxtBxYear.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxYear.AssociateLabelPadding = 0
        Me.qtxtBxYear.AssociateLabelPosition = Nothing
        Me.qtxtBxYear.AssociateLabelText = Nothing
        Me.qtxtBxYear.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxYear.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxYear.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxYear.ChangeBackColorOnFocus = True
        Me.qtxtBxYear.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numeric
        Me.qtxtBxYear.Editable = True
        Me.qtxtBxYear.EnforceLowerCase = False
        Me.qtxtBxYear.EnforceNormalCase = False
        Me.qtxtBxYear.EnforceUpperCase = False
        Me.qtxtBxYear.HasAssociateLabel = False
        Me.qtxtBxYear.Location = New System.Drawing.Point(118, 53)
        Me.qtxtBxYear.MaxLength = 2
        Me.qtxtBxYear.MoneyPrecision = 2
        Me.qtxtBxYear.Name = "qtxtBxYear"
        Me.qtxtBxYear.Size = New System.Drawing.Size(29, 20)
        Me.qtxtBxYear.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxYear.StripTabsFromClipboardText = True
        Me.qtxtBxYear.TabIndex = 1
        '
        'qlblYear
        '
        Me.qlblYear.AutoSize = True
        Me.qlblYear.BorderColor = System.Drawing.Color.Blue
        Me.qlblYear.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblYear.BorderWidth = 1.3!
        Me.qlblYear.Location = New System.Drawing.Point(53, 56)
        Me.qlblYear.Name = "qlblYear"
        Me.qlblYear.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblYear.Size = New System.Drawing.Size(59, 13)
        Me.qlblYear.TabIndex = 2
        Me.qlblYear.Text = "Fiscal Year"
        Me.qlblYear.WillDrawBorder = True
        '
        'qtxtBxTitle
        '
        Me.qtxtBxTitle.AllowNegativeNumbers = False
        Me.qtxtBxTitle.AssociateLabel = Nothing
        Me.qtxtBxTitle.AssociateLabelAutoSize = False
        Me.qtxtBxTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxTitle.AssociateLabelPadding = 0
        Me.qtxtBxTitle.AssociateLabelPosition = Nothing
        Me.qtxtBxTitle.AssociateLabelText = Nothing
        Me.qtxtBxTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxTitle.ChangeBackColorOnFocus = True
        Me.qtxtBxTitle.ContentSpec = Nothing
        Me.qtxtBxTitle.Editable = True
        Me.qtxtBxTitle.EnforceLowerCase = False
        Me.qtxtBxTitle.EnforceNormalCase = False
        Me.qtxtBxTitle.EnforceUpperCase = False
        Me.qtxtBxTitle.HasAssociateLabel = False
        Me.qtxtBxTitle.Location = New System.Drawing.Point(118, 22)
        Me.qtxtBxTitle.MaxLength = 30
        Me.qtxtBxTitle.MoneyPrecision = 2
        Me.qtxtBxTitle.Name = "qtxtBxTitle"
        Me.qtxtBxTitle.Size = New System.Drawing.Size(360, 20)
        Me.qtxtBxTitle.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxTitle.StripTabsFromClipboardText = True
        Me.qtxtBxTitle.TabIndex = 0
        '
        'qlblTitle
        '
        Me.qlblTitle.AutoSize = True
        Me.qlblTitle.BorderColor = System.Drawing.Color.Blue
        Me.qlblTitle.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblTitle.BorderWidth = 1.3!
        Me.qlblTitle.Location = New System.Drawing.Point(50, 25)
        Me.qlblTitle.Name = "qlblTitle"
        Me.qlblTitle.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblTitle.Size = New System.Drawing.Size(62, 13)
        Me.qlblTitle.TabIndex = 0
        Me.qlblTitle.Text = "Report Title"
        Me.qlblTitle.WillDrawBorder = True
        '
        'TeltanorLabel22
        '
        Me.TeltanorLabel22.AutoSize = True
        Me.TeltanorLabel22.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel22.BorderWidth = 1.3!
        Me.TeltanorLabel22.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.TeltanorLabel22.Location = New System.Drawing.Point(435, 25)
        Me.TeltanorLabel22.Name = "TeltanorLabel22"
        Me.TeltanorLabel22.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.Size = New System.Drawing.Size(75, 13)
        Me.TeltanorLabel22.TabIndex = 77
        Me.TeltanorLabel22.Text = "(0 - 9999 = All)"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
