Partial Class ucABT910
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.qgrpBxReport = New System.Windows.Forms.GroupBox
        Me.qrdBttnY = New System.Windows.Forms.RadioButton
        Me.qrdBttnN = New System.Windows.Forms.RadioButton
        Me.qlblConvertBal = New System.Windows.Forms.Label
        Me.qtxtBxRpTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qlblRpTitle = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qgrpBxTransfer = New System.Windows.Forms.GroupBox
        Me.qtxtBxN9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxN8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxN7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxN6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxN5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxN4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxN3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxN2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxN1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxN0 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxC9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxC8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxC7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxC6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxC5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxC4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxC3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxC2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxC1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxC0 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qlblNew = New System.Windows.Forms.Label
        Me.qlblCurrent = New System.Windows.Forms.Label
        Me.qlblMsg = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtBxMap9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxMap8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxMap7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxMap6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxMap5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxMap4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxMap3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxMap2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.qtxtBxMap1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxMap0 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.qspltCntnrACcrual = New System.Windows.Forms.SplitContainer
        Me.qtxtBxHrDayC = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qcmbBxCurrent = New System.Windows.Forms.ComboBox
        Me.qlblInCurrent = New System.Windows.Forms.Label
        Me.qlblCLG = New System.Windows.Forms.Label
        Me.qtxtBxHrDayN = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qcmbBxNew = New System.Windows.Forms.ComboBox
        Me.qlblInNew = New System.Windows.Forms.Label
        Me.qlblNLG = New System.Windows.Forms.Label
        Me.TeltanorLabel23 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qdateEnd = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qdateStart = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
        Me.lblABTTFR = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qcmbMode = New System.Windows.Forms.ComboBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.qgrpBxReport.SuspendLayout()
        Me.qgrpBxTransfer.SuspendLayout()
        CType(Me.qspltCntnrACcrual, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.qspltCntnrACcrual.Panel1.SuspendLayout()
        Me.qspltCntnrACcrual.Panel2.SuspendLayout()
        Me.qspltCntnrACcrual.SuspendLayout()
        Me.SuspendLayout()
        '
        'qgrpBxReport
        '
        Me.qgrpBxReport.Controls.Add(Me.qcmbMode)
        Me.qgrpBxReport.Controls.Add(Me.Label34)
        Me.qgrpBxReport.Controls.Add(Me.qrdBttnY)
        Me.qgrpBxReport.Controls.Add(Me.qrdBttnN)
        Me.qgrpBxReport.Controls.Add(Me.qlblConvertBal)
        Me.qgrpBxReport.Controls.Add(Me.qtxtBxRpTitle)
        Me.qgrpBxReport.Controls.Add(Me.qlblRpTitle)
        Me.qgrpBxReport.Location = New System.Drawing.Point(37, 20)
        Me.qgrpBxReport.Name = "qgrpBxReport"
        Me.qgrpBxReport.Size = New System.Drawing.Size(567, 121)
        Me.qgrpBxReport.TabIndex = 26
        Me.qgrpBxReport.TabStop = False
        Me.qgrpBxReport.Text = "Reporting Options"
        '
        'qrdBttnY
        '
        Me.qrdBttnY.AutoSize = True
        Me.qrdBttnY.Location = New System.Drawing.Point(187, 58)
        Me.qrdBttnY.Name = "qrdBttnY"
        Me.qrdBttnY.Size = New System.Drawing.Size(43, 17)
        Me.qrdBttnY.TabIndex = 2
        Me.qrdBttnY.TabStop = True
        Me.qrdBttnY.Text = "Yes"
        Me.qrdBttnY.UseVisualStyleBackColor = True
        '
        'qrdBttnN
        '
        Me.qrdBttnN.AutoSize = True
        Me.qrdBttnN.Location = New System.Drawing.Point(129, 58)
        Me.qrdBttnN.Name = "qrdBttnN"
        Me.qrdBttnN.Size = New System.Drawing.Size(39, 17)
        Me.qrdBttnN.TabIndex = 1
        Me.qrdBttnN.TabStop = True
        Me.qrdBttnN.Text = "No"
        Me.qrdBttnN.UseVisualStyleBackColor = True
        '
        'qlblConvertBal
        '
        Me.qlblConvertBal.AutoSize = True
        Me.qlblConvertBal.Location = New System.Drawing.Point(25, 58)
        Me.qlblConvertBal.Name = "qlblConvertBal"
        Me.qlblConvertBal.Size = New System.Drawing.Size(86, 13)
        Me.qlblConvertBal.TabIndex = 2
        Me.qlblConvertBal.Text = "Convert Balance"
        '
        'qtxtBxRpTitle
        '
        Me.qtxtBxRpTitle.AllowNegativeNumbers = False
        Me.qtxtBxRpTitle.AssociateLabel = Nothing
        Me.qtxtBxRpTitle.AssociateLabelAutoSize = False
        Me.qtxtBxRpTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxRpTitle.AssociateLabelPadding = 0
        Me.qtxtBxRpTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default_Position
        Me.qtxtBxRpTitle.AssociateLabelText = Nothing
        Me.qtxtBxRpTitle.BackColor = System.Drawing.Color.White
        Me.qtxtBxRpTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxRpTitle.ChangeBackColorOnFocus = True
        Me.qtxtBxRpTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtBxRpTitle.Editable = True
        Me.qtxtBxRpTitle.EnforceLowerCase = False
        Me.qtxtBxRpTitle.EnforceNormalCase = False
        Me.qtxtBxRpTitle.EnforceUpperCase = False
        Me.qtxtBxRpTitle.HasAssociateLabel = False
        Me.qtxtBxRpTitle.Location = New System.Drawing.Point(129, 23)
        Me.qtxtBxRpTitle.MoneyPrecision = 2
        Me.qtxtBxRpTitle.Name = "qtxtBxRpTitle"
        Me.qtxtBxRpTitle.Size = New System.Drawing.Size(411, 20)
        Me.qtxtBxRpTitle.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxRpTitle.StripTabsFromClipboardText = True
        Me.qtxtBxRpTitle.TabIndex = 0
        '
        'qlblRpTitle
        '
        Me.qlblRpTitle.AutoSize = True
        Me.qlblRpTitle.BorderColor = System.Drawing.Color.Blue
        Me.qlblRpTitle.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblRpTitle.BorderWidth = 1.3!
        Me.qlblRpTitle.Location = New System.Drawing.Point(49, 26)
        Me.qlblRpTitle.Name = "qlblRpTitle"
        Me.qlblRpTitle.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblRpTitle.Size = New System.Drawing.Size(62, 13)
        Me.qlblRpTitle.TabIndex = 0
        Me.qlblRpTitle.Text = "Report Title"
        Me.qlblRpTitle.WillDrawBorder = True
        '
        'qgrpBxTransfer
        '
        Me.qgrpBxTransfer.Controls.Add(Me.lblABTTFR)
        Me.qgrpBxTransfer.Controls.Add(Me.qtxtBxN9)
        Me.qgrpBxTransfer.Controls.Add(Me.qtxtBxN8)
        Me.qgrpBxTransfer.Controls.Add(Me.qtxtBxN7)
        Me.qgrpBxTransfer.Controls.Add(Me.qtxtBxN6)
        Me.qgrpBxTransfer.Controls.Add(Me.qtxtBxN5)
        Me.qgrpBxTransfer.Controls.Add(Me.qtxtBxN4)
        Me.qgrpBxTransfer.Controls.Add(Me.qtxtBxN3)
        Me.qgrpBxTransfer.Controls.Add(Me.qtxtBxN2)
        Me.qgrpBxTransfer.Controls.Add(Me.qtxtBxN1)
        Me.qgrpBxTransfer.Controls.Add(Me.qtxtBxN0)
        Me.qgrpBxTransfer.Controls.Add(Me.qtxtBxC9)
        Me.qgrpBxTransfer.Controls.Add(Me.qtxtBxC8)
        Me.qgrpBxTransfer.Controls.Add(Me.qtxtBxC7)
        Me.qgrpBxTransfer.Controls.Add(Me.qtxtBxC6)
        Me.qgrpBxTransfer.Controls.Add(Me.qtxtBxC5)
        Me.qgrpBxTransfer.Controls.Add(Me.qtxtBxC4)
        Me.qgrpBxTransfer.Controls.Add(Me.qtxtBxC3)
        Me.qgrpBxTransfer.Controls.Add(Me.qtxtBxC2)
        Me.qgrpBxTransfer.Controls.Add(Me.qtxtBxC1)
        Me.qgrpBxTransfer.Controls.Add(Me.qtxtBxC0)
        Me.qgrpBxTransfer.Controls.Add(Me.qlblNew)
        Me.qgrpBxTransfer.Controls.Add(Me.qlblCurrent)
        Me.qgrpBxTransfer.Controls.Add(Me.qlblMsg)
        Me.qgrpBxTransfer.Controls.Add(Me.qtxtBxMap9)
        Me.qgrpBxTransfer.Controls.Add(Me.qtxtBxMap8)
        Me.qgrpBxTransfer.Controls.Add(Me.qtxtBxMap7)
        Me.qgrpBxTransfer.Controls.Add(Me.qtxtBxMap6)
        Me.qgrpBxTransfer.Controls.Add(Me.qtxtBxMap5)
        Me.qgrpBxTransfer.Controls.Add(Me.qtxtBxMap4)
        Me.qgrpBxTransfer.Controls.Add(Me.qtxtBxMap3)
        Me.qgrpBxTransfer.Controls.Add(Me.qtxtBxMap2)
        Me.qgrpBxTransfer.Controls.Add(Me.Label1)
        Me.qgrpBxTransfer.Controls.Add(Me.Label2)
        Me.qgrpBxTransfer.Controls.Add(Me.Label3)
        Me.qgrpBxTransfer.Controls.Add(Me.Label4)
        Me.qgrpBxTransfer.Controls.Add(Me.Label5)
        Me.qgrpBxTransfer.Controls.Add(Me.Label6)
        Me.qgrpBxTransfer.Controls.Add(Me.Label7)
        Me.qgrpBxTransfer.Controls.Add(Me.Label8)
        Me.qgrpBxTransfer.Controls.Add(Me.Label9)
        Me.qgrpBxTransfer.Controls.Add(Me.Label10)
        Me.qgrpBxTransfer.Controls.Add(Me.qtxtBxMap1)
        Me.qgrpBxTransfer.Controls.Add(Me.qtxtBxMap0)
        Me.qgrpBxTransfer.Controls.Add(Me.Label24)
        Me.qgrpBxTransfer.Controls.Add(Me.Label25)
        Me.qgrpBxTransfer.Controls.Add(Me.Label26)
        Me.qgrpBxTransfer.Controls.Add(Me.Label27)
        Me.qgrpBxTransfer.Controls.Add(Me.Label28)
        Me.qgrpBxTransfer.Controls.Add(Me.Label29)
        Me.qgrpBxTransfer.Controls.Add(Me.Label30)
        Me.qgrpBxTransfer.Controls.Add(Me.Label31)
        Me.qgrpBxTransfer.Controls.Add(Me.Label32)
        Me.qgrpBxTransfer.Controls.Add(Me.Label33)
        Me.qgrpBxTransfer.Controls.Add(Me.Label23)
        Me.qgrpBxTransfer.Controls.Add(Me.Label22)
        Me.qgrpBxTransfer.Controls.Add(Me.Label21)
        Me.qgrpBxTransfer.Controls.Add(Me.Label11)
        Me.qgrpBxTransfer.Controls.Add(Me.Label12)
        Me.qgrpBxTransfer.Controls.Add(Me.Label13)
        Me.qgrpBxTransfer.Controls.Add(Me.Label14)
        Me.qgrpBxTransfer.Controls.Add(Me.Label15)
        Me.qgrpBxTransfer.Controls.Add(Me.Label16)
        Me.qgrpBxTransfer.Controls.Add(Me.Label17)
        Me.qgrpBxTransfer.Controls.Add(Me.Label18)
        Me.qgrpBxTransfer.Controls.Add(Me.Label19)
        Me.qgrpBxTransfer.Controls.Add(Me.Label20)
        Me.qgrpBxTransfer.Controls.Add(Me.qspltCntnrACcrual)
        Me.qgrpBxTransfer.Location = New System.Drawing.Point(37, 161)
        Me.qgrpBxTransfer.Name = "qgrpBxTransfer"
        Me.qgrpBxTransfer.Size = New System.Drawing.Size(567, 437)
        Me.qgrpBxTransfer.TabIndex = 27
        Me.qgrpBxTransfer.TabStop = False
        Me.qgrpBxTransfer.Text = "Transfer"
        '
        'qtxtBxN9
        '
        Me.qtxtBxN9.AllowNegativeNumbers = False
        Me.qtxtBxN9.AssociateLabel = Nothing
        Me.qtxtBxN9.AssociateLabelAutoSize = False
        Me.qtxtBxN9.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxN9.AssociateLabelPadding = 0
        Me.qtxtBxN9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default_Position
        Me.qtxtBxN9.AssociateLabelText = Nothing
        Me.qtxtBxN9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxN9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxN9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxN9.ChangeBackColorOnFocus = True
        Me.qtxtBxN9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtBxN9.Editable = True
        Me.qtxtBxN9.EnforceLowerCase = False
        Me.qtxtBxN9.EnforceNormalCase = False
        Me.qtxtBxN9.EnforceUpperCase = False
        Me.qtxtBxN9.HasAssociateLabel = False
        Me.qtxtBxN9.Location = New System.Drawing.Point(392, 378)
        Me.qtxtBxN9.MoneyPrecision = 2
        Me.qtxtBxN9.Name = "qtxtBxN9"
        Me.qtxtBxN9.Size = New System.Drawing.Size(152, 20)
        Me.qtxtBxN9.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxN9.StripTabsFromClipboardText = True
        Me.qtxtBxN9.TabIndex = 128
        '
        'qtxtBxN8
        '
        Me.qtxtBxN8.AllowNegativeNumbers = False
        Me.qtxtBxN8.AssociateLabel = Nothing
        Me.qtxtBxN8.AssociateLabelAutoSize = False
        Me.qtxtBxN8.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxN8.AssociateLabelPadding = 0
        Me.qtxtBxN8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default_Position
        Me.qtxtBxN8.AssociateLabelText = Nothing
        Me.qtxtBxN8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxN8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxN8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxN8.ChangeBackColorOnFocus = True
        Me.qtxtBxN8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtBxN8.Editable = True
        Me.qtxtBxN8.EnforceLowerCase = False
        Me.qtxtBxN8.EnforceNormalCase = False
        Me.qtxtBxN8.EnforceUpperCase = False
        Me.qtxtBxN8.HasAssociateLabel = False
        Me.qtxtBxN8.Location = New System.Drawing.Point(392, 355)
        Me.qtxtBxN8.MoneyPrecision = 2
        Me.qtxtBxN8.Name = "qtxtBxN8"
        Me.qtxtBxN8.Size = New System.Drawing.Size(152, 20)
        Me.qtxtBxN8.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxN8.StripTabsFromClipboardText = True
        Me.qtxtBxN8.TabIndex = 127
        '
        'qtxtBxN7
        '
        Me.qtxtBxN7.AllowNegativeNumbers = False
        Me.qtxtBxN7.AssociateLabel = Nothing
        Me.qtxtBxN7.AssociateLabelAutoSize = False
        Me.qtxtBxN7.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxN7.AssociateLabelPadding = 0
        Me.qtxtBxN7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default_Position
        Me.qtxtBxN7.AssociateLabelText = Nothing
        Me.qtxtBxN7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxN7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxN7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxN7.ChangeBackColorOnFocus = True
        Me.qtxtBxN7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtBxN7.Editable = True
        Me.qtxtBxN7.EnforceLowerCase = False
        Me.qtxtBxN7.EnforceNormalCase = False
        Me.qtxtBxN7.EnforceUpperCase = False
        Me.qtxtBxN7.HasAssociateLabel = False
        Me.qtxtBxN7.Location = New System.Drawing.Point(392, 332)
        Me.qtxtBxN7.MoneyPrecision = 2
        Me.qtxtBxN7.Name = "qtxtBxN7"
        Me.qtxtBxN7.Size = New System.Drawing.Size(152, 20)
        Me.qtxtBxN7.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxN7.StripTabsFromClipboardText = True
        Me.qtxtBxN7.TabIndex = 126
        '
        'qtxtBxN6
        '
        Me.qtxtBxN6.AllowNegativeNumbers = False
        Me.qtxtBxN6.AssociateLabel = Nothing
        Me.qtxtBxN6.AssociateLabelAutoSize = False
        Me.qtxtBxN6.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxN6.AssociateLabelPadding = 0
        Me.qtxtBxN6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default_Position
        Me.qtxtBxN6.AssociateLabelText = Nothing
        Me.qtxtBxN6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxN6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxN6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxN6.ChangeBackColorOnFocus = True
        Me.qtxtBxN6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtBxN6.Editable = True
        Me.qtxtBxN6.EnforceLowerCase = False
        Me.qtxtBxN6.EnforceNormalCase = False
        Me.qtxtBxN6.EnforceUpperCase = False
        Me.qtxtBxN6.HasAssociateLabel = False
        Me.qtxtBxN6.Location = New System.Drawing.Point(392, 309)
        Me.qtxtBxN6.MoneyPrecision = 2
        Me.qtxtBxN6.Name = "qtxtBxN6"
        Me.qtxtBxN6.Size = New System.Drawing.Size(152, 20)
        Me.qtxtBxN6.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxN6.StripTabsFromClipboardText = True
        Me.qtxtBxN6.TabIndex = 125
        '
        'qtxtBxN5
        '
        Me.qtxtBxN5.AllowNegativeNumbers = False
        Me.qtxtBxN5.AssociateLabel = Nothing
        Me.qtxtBxN5.AssociateLabelAutoSize = False
        Me.qtxtBxN5.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxN5.AssociateLabelPadding = 0
        Me.qtxtBxN5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default_Position
        Me.qtxtBxN5.AssociateLabelText = Nothing
        Me.qtxtBxN5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxN5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxN5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxN5.ChangeBackColorOnFocus = True
        Me.qtxtBxN5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtBxN5.Editable = True
        Me.qtxtBxN5.EnforceLowerCase = False
        Me.qtxtBxN5.EnforceNormalCase = False
        Me.qtxtBxN5.EnforceUpperCase = False
        Me.qtxtBxN5.HasAssociateLabel = False
        Me.qtxtBxN5.Location = New System.Drawing.Point(392, 286)
        Me.qtxtBxN5.MoneyPrecision = 2
        Me.qtxtBxN5.Name = "qtxtBxN5"
        Me.qtxtBxN5.Size = New System.Drawing.Size(152, 20)
        Me.qtxtBxN5.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxN5.StripTabsFromClipboardText = True
        Me.qtxtBxN5.TabIndex = 124
        '
        'qtxtBxN4
        '
        Me.qtxtBxN4.AllowNegativeNumbers = False
        Me.qtxtBxN4.AssociateLabel = Nothing
        Me.qtxtBxN4.AssociateLabelAutoSize = False
        Me.qtxtBxN4.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxN4.AssociateLabelPadding = 0
        Me.qtxtBxN4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default_Position
        Me.qtxtBxN4.AssociateLabelText = Nothing
        Me.qtxtBxN4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxN4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxN4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxN4.ChangeBackColorOnFocus = True
        Me.qtxtBxN4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtBxN4.Editable = True
        Me.qtxtBxN4.EnforceLowerCase = False
        Me.qtxtBxN4.EnforceNormalCase = False
        Me.qtxtBxN4.EnforceUpperCase = False
        Me.qtxtBxN4.HasAssociateLabel = False
        Me.qtxtBxN4.Location = New System.Drawing.Point(392, 263)
        Me.qtxtBxN4.MoneyPrecision = 2
        Me.qtxtBxN4.Name = "qtxtBxN4"
        Me.qtxtBxN4.Size = New System.Drawing.Size(152, 20)
        Me.qtxtBxN4.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxN4.StripTabsFromClipboardText = True
        Me.qtxtBxN4.TabIndex = 123
        '
        'qtxtBxN3
        '
        Me.qtxtBxN3.AllowNegativeNumbers = False
        Me.qtxtBxN3.AssociateLabel = Nothing
        Me.qtxtBxN3.AssociateLabelAutoSize = False
        Me.qtxtBxN3.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxN3.AssociateLabelPadding = 0
        Me.qtxtBxN3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default_Position
        Me.qtxtBxN3.AssociateLabelText = Nothing
        Me.qtxtBxN3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxN3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxN3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxN3.ChangeBackColorOnFocus = True
        Me.qtxtBxN3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtBxN3.Editable = True
        Me.qtxtBxN3.EnforceLowerCase = False
        Me.qtxtBxN3.EnforceNormalCase = False
        Me.qtxtBxN3.EnforceUpperCase = False
        Me.qtxtBxN3.HasAssociateLabel = False
        Me.qtxtBxN3.Location = New System.Drawing.Point(392, 240)
        Me.qtxtBxN3.MoneyPrecision = 2
        Me.qtxtBxN3.Name = "qtxtBxN3"
        Me.qtxtBxN3.Size = New System.Drawing.Size(152, 20)
        Me.qtxtBxN3.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxN3.StripTabsFromClipboardText = True
        Me.qtxtBxN3.TabIndex = 122
        '
        'qtxtBxN2
        '
        Me.qtxtBxN2.AllowNegativeNumbers = False
        Me.qtxtBxN2.AssociateLabel = Nothing
        Me.qtxtBxN2.AssociateLabelAutoSize = False
        Me.qtxtBxN2.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxN2.AssociateLabelPadding = 0
        Me.qtxtBxN2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default_Position
        Me.qtxtBxN2.AssociateLabelText = Nothing
        Me.qtxtBxN2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxN2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxN2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxN2.ChangeBackColorOnFocus = True
        Me.qtxtBxN2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtBxN2.Editable = True
        Me.qtxtBxN2.EnforceLowerCase = False
        Me.qtxtBxN2.EnforceNormalCase = False
        Me.qtxtBxN2.EnforceUpperCase = False
        Me.qtxtBxN2.HasAssociateLabel = False
        Me.qtxtBxN2.Location = New System.Drawing.Point(392, 217)
        Me.qtxtBxN2.MoneyPrecision = 2
        Me.qtxtBxN2.Name = "qtxtBxN2"
        Me.qtxtBxN2.Size = New System.Drawing.Size(152, 20)
        Me.qtxtBxN2.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxN2.StripTabsFromClipboardText = True
        Me.qtxtBxN2.TabIndex = 121
        '
        'qtxtBxN1
        '
        Me.qtxtBxN1.AllowNegativeNumbers = False
        Me.qtxtBxN1.AssociateLabel = Nothing
        Me.qtxtBxN1.AssociateLabelAutoSize = False
        Me.qtxtBxN1.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxN1.AssociateLabelPadding = 0
        Me.qtxtBxN1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default_Position
        Me.qtxtBxN1.AssociateLabelText = Nothing
        Me.qtxtBxN1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxN1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxN1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxN1.ChangeBackColorOnFocus = True
        Me.qtxtBxN1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtBxN1.Editable = True
        Me.qtxtBxN1.EnforceLowerCase = False
        Me.qtxtBxN1.EnforceNormalCase = False
        Me.qtxtBxN1.EnforceUpperCase = False
        Me.qtxtBxN1.HasAssociateLabel = False
        Me.qtxtBxN1.Location = New System.Drawing.Point(392, 194)
        Me.qtxtBxN1.MoneyPrecision = 2
        Me.qtxtBxN1.Name = "qtxtBxN1"
        Me.qtxtBxN1.Size = New System.Drawing.Size(152, 20)
        Me.qtxtBxN1.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxN1.StripTabsFromClipboardText = True
        Me.qtxtBxN1.TabIndex = 120
        '
        'qtxtBxN0
        '
        Me.qtxtBxN0.AllowNegativeNumbers = False
        Me.qtxtBxN0.AssociateLabel = Nothing
        Me.qtxtBxN0.AssociateLabelAutoSize = False
        Me.qtxtBxN0.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxN0.AssociateLabelPadding = 0
        Me.qtxtBxN0.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default_Position
        Me.qtxtBxN0.AssociateLabelText = Nothing
        Me.qtxtBxN0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxN0.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxN0.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxN0.ChangeBackColorOnFocus = True
        Me.qtxtBxN0.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtBxN0.Editable = True
        Me.qtxtBxN0.EnforceLowerCase = False
        Me.qtxtBxN0.EnforceNormalCase = False
        Me.qtxtBxN0.EnforceUpperCase = False
        Me.qtxtBxN0.HasAssociateLabel = False
        Me.qtxtBxN0.Location = New System.Drawing.Point(392, 171)
        Me.qtxtBxN0.MoneyPrecision = 2
        Me.qtxtBxN0.Name = "qtxtBxN0"
        Me.qtxtBxN0.Size = New System.Drawing.Size(152, 20)
        Me.qtxtBxN0.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxN0.StripTabsFromClipboardText = True
        Me.qtxtBxN0.TabIndex = 119
        '
        'qtxtBxC9
        '
        Me.qtxtBxC9.AllowNegativeNumbers = False
        Me.qtxtBxC9.AssociateLabel = Nothing
        Me.qtxtBxC9.AssociateLabelAutoSize = False
        Me.qtxtBxC9.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxC9.AssociateLabelPadding = 0
        Me.qtxtBxC9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default_Position
        Me.qtxtBxC9.AssociateLabelText = Nothing
        Me.qtxtBxC9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxC9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxC9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxC9.ChangeBackColorOnFocus = True
        Me.qtxtBxC9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtBxC9.Editable = True
        Me.qtxtBxC9.EnforceLowerCase = False
        Me.qtxtBxC9.EnforceNormalCase = False
        Me.qtxtBxC9.EnforceUpperCase = False
        Me.qtxtBxC9.HasAssociateLabel = False
        Me.qtxtBxC9.Location = New System.Drawing.Point(52, 378)
        Me.qtxtBxC9.MoneyPrecision = 2
        Me.qtxtBxC9.Name = "qtxtBxC9"
        Me.qtxtBxC9.Size = New System.Drawing.Size(152, 20)
        Me.qtxtBxC9.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxC9.StripTabsFromClipboardText = True
        Me.qtxtBxC9.TabIndex = 118
        '
        'qtxtBxC8
        '
        Me.qtxtBxC8.AllowNegativeNumbers = False
        Me.qtxtBxC8.AssociateLabel = Nothing
        Me.qtxtBxC8.AssociateLabelAutoSize = False
        Me.qtxtBxC8.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxC8.AssociateLabelPadding = 0
        Me.qtxtBxC8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default_Position
        Me.qtxtBxC8.AssociateLabelText = Nothing
        Me.qtxtBxC8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxC8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxC8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxC8.ChangeBackColorOnFocus = True
        Me.qtxtBxC8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtBxC8.Editable = True
        Me.qtxtBxC8.EnforceLowerCase = False
        Me.qtxtBxC8.EnforceNormalCase = False
        Me.qtxtBxC8.EnforceUpperCase = False
        Me.qtxtBxC8.HasAssociateLabel = False
        Me.qtxtBxC8.Location = New System.Drawing.Point(52, 355)
        Me.qtxtBxC8.MoneyPrecision = 2
        Me.qtxtBxC8.Name = "qtxtBxC8"
        Me.qtxtBxC8.Size = New System.Drawing.Size(152, 20)
        Me.qtxtBxC8.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxC8.StripTabsFromClipboardText = True
        Me.qtxtBxC8.TabIndex = 117
        '
        'qtxtBxC7
        '
        Me.qtxtBxC7.AllowNegativeNumbers = False
        Me.qtxtBxC7.AssociateLabel = Nothing
        Me.qtxtBxC7.AssociateLabelAutoSize = False
        Me.qtxtBxC7.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxC7.AssociateLabelPadding = 0
        Me.qtxtBxC7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default_Position
        Me.qtxtBxC7.AssociateLabelText = Nothing
        Me.qtxtBxC7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxC7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxC7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxC7.ChangeBackColorOnFocus = True
        Me.qtxtBxC7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtBxC7.Editable = True
        Me.qtxtBxC7.EnforceLowerCase = False
        Me.qtxtBxC7.EnforceNormalCase = False
        Me.qtxtBxC7.EnforceUpperCase = False
        Me.qtxtBxC7.HasAssociateLabel = False
        Me.qtxtBxC7.Location = New System.Drawing.Point(52, 332)
        Me.qtxtBxC7.MoneyPrecision = 2
        Me.qtxtBxC7.Name = "qtxtBxC7"
        Me.qtxtBxC7.Size = New System.Drawing.Size(152, 20)
        Me.qtxtBxC7.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxC7.StripTabsFromClipboardText = True
        Me.qtxtBxC7.TabIndex = 116
        '
        'qtxtBxC6
        '
        Me.qtxtBxC6.AllowNegativeNumbers = False
        Me.qtxtBxC6.AssociateLabel = Nothing
        Me.qtxtBxC6.AssociateLabelAutoSize = False
        Me.qtxtBxC6.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxC6.AssociateLabelPadding = 0
        Me.qtxtBxC6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default_Position
        Me.qtxtBxC6.AssociateLabelText = Nothing
        Me.qtxtBxC6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxC6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxC6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxC6.ChangeBackColorOnFocus = True
        Me.qtxtBxC6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtBxC6.Editable = True
        Me.qtxtBxC6.EnforceLowerCase = False
        Me.qtxtBxC6.EnforceNormalCase = False
        Me.qtxtBxC6.EnforceUpperCase = False
        Me.qtxtBxC6.HasAssociateLabel = False
        Me.qtxtBxC6.Location = New System.Drawing.Point(52, 309)
        Me.qtxtBxC6.MoneyPrecision = 2
        Me.qtxtBxC6.Name = "qtxtBxC6"
        Me.qtxtBxC6.Size = New System.Drawing.Size(152, 20)
        Me.qtxtBxC6.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxC6.StripTabsFromClipboardText = True
        Me.qtxtBxC6.TabIndex = 115
        '
        'qtxtBxC5
        '
        Me.qtxtBxC5.AllowNegativeNumbers = False
        Me.qtxtBxC5.AssociateLabel = Nothing
        Me.qtxtBxC5.AssociateLabelAutoSize = False
        Me.qtxtBxC5.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxC5.AssociateLabelPadding = 0
        Me.qtxtBxC5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default_Position
        Me.qtxtBxC5.AssociateLabelText = Nothing
        Me.qtxtBxC5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxC5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxC5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxC5.ChangeBackColorOnFocus = True
        Me.qtxtBxC5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtBxC5.Editable = True
        Me.qtxtBxC5.EnforceLowerCase = False
        Me.qtxtBxC5.EnforceNormalCase = False
        Me.qtxtBxC5.EnforceUpperCase = False
        Me.qtxtBxC5.HasAssociateLabel = False
        Me.qtxtBxC5.Location = New System.Drawing.Point(52, 286)
        Me.qtxtBxC5.MoneyPrecision = 2
        Me.qtxtBxC5.Name = "qtxtBxC5"
        Me.qtxtBxC5.Size = New System.Drawing.Size(152, 20)
        Me.qtxtBxC5.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxC5.StripTabsFromClipboardText = True
        Me.qtxtBxC5.TabIndex = 114
        '
        'qtxtBxC4
        '
        Me.qtxtBxC4.AllowNegativeNumbers = False
        Me.qtxtBxC4.AssociateLabel = Nothing
        Me.qtxtBxC4.AssociateLabelAutoSize = False
        Me.qtxtBxC4.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxC4.AssociateLabelPadding = 0
        Me.qtxtBxC4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default_Position
        Me.qtxtBxC4.AssociateLabelText = Nothing
        Me.qtxtBxC4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxC4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxC4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxC4.ChangeBackColorOnFocus = True
        Me.qtxtBxC4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtBxC4.Editable = True
        Me.qtxtBxC4.EnforceLowerCase = False
        Me.qtxtBxC4.EnforceNormalCase = False
        Me.qtxtBxC4.EnforceUpperCase = False
        Me.qtxtBxC4.HasAssociateLabel = False
        Me.qtxtBxC4.Location = New System.Drawing.Point(52, 263)
        Me.qtxtBxC4.MoneyPrecision = 2
        Me.qtxtBxC4.Name = "qtxtBxC4"
        Me.qtxtBxC4.Size = New System.Drawing.Size(152, 20)
        Me.qtxtBxC4.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxC4.StripTabsFromClipboardText = True
        Me.qtxtBxC4.TabIndex = 113
        '
        'qtxtBxC3
        '
        Me.qtxtBxC3.AllowNegativeNumbers = False
        Me.qtxtBxC3.AssociateLabel = Nothing
        Me.qtxtBxC3.AssociateLabelAutoSize = False
        Me.qtxtBxC3.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxC3.AssociateLabelPadding = 0
        Me.qtxtBxC3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default_Position
        Me.qtxtBxC3.AssociateLabelText = Nothing
        Me.qtxtBxC3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxC3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxC3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxC3.ChangeBackColorOnFocus = True
        Me.qtxtBxC3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtBxC3.Editable = True
        Me.qtxtBxC3.EnforceLowerCase = False
        Me.qtxtBxC3.EnforceNormalCase = False
        Me.qtxtBxC3.EnforceUpperCase = False
        Me.qtxtBxC3.HasAssociateLabel = False
        Me.qtxtBxC3.Location = New System.Drawing.Point(52, 240)
        Me.qtxtBxC3.MoneyPrecision = 2
        Me.qtxtBxC3.Name = "qtxtBxC3"
        Me.qtxtBxC3.Size = New System.Drawing.Size(152, 20)
        Me.qtxtBxC3.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxC3.StripTabsFromClipboardText = True
        Me.qtxtBxC3.TabIndex = 112
        '
        'qtxtBxC2
        '
        Me.qtxtBxC2.AllowNegativeNumbers = False
        Me.qtxtBxC2.AssociateLabel = Nothing
        Me.qtxtBxC2.AssociateLabelAutoSize = False
        Me.qtxtBxC2.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxC2.AssociateLabelPadding = 0
        Me.qtxtBxC2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default_Position
        Me.qtxtBxC2.AssociateLabelText = Nothing
        Me.qtxtBxC2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxC2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxC2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxC2.ChangeBackColorOnFocus = True
        Me.qtxtBxC2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtBxC2.Editable = True
        Me.qtxtBxC2.EnforceLowerCase = False
        Me.qtxtBxC2.EnforceNormalCase = False
        Me.qtxtBxC2.EnforceUpperCase = False
        Me.qtxtBxC2.HasAssociateLabel = False
        Me.qtxtBxC2.Location = New System.Drawing.Point(52, 217)
        Me.qtxtBxC2.MoneyPrecision = 2
        Me.qtxtBxC2.Name = "qtxtBxC2"
        Me.qtxtBxC2.Size = New System.Drawing.Size(152, 20)
        Me.qtxtBxC2.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxC2.StripTabsFromClipboardText = True
        Me.qtxtBxC2.TabIndex = 111
        '
        'qtxtBxC1
        '
        Me.qtxtBxC1.AllowNegativeNumbers = False
        Me.qtxtBxC1.AssociateLabel = Nothing
        Me.qtxtBxC1.AssociateLabelAutoSize = False
        Me.qtxtBxC1.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxC1.AssociateLabelPadding = 0
        Me.qtxtBxC1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default_Position
        Me.qtxtBxC1.AssociateLabelText = Nothing
        Me.qtxtBxC1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxC1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxC1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxC1.ChangeBackColorOnFocus = True
        Me.qtxtBxC1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtBxC1.Editable = True
        Me.qtxtBxC1.EnforceLowerCase = False
        Me.qtxtBxC1.EnforceNormalCase = False
        Me.qtxtBxC1.EnforceUpperCase = False
        Me.qtxtBxC1.HasAssociateLabel = False
        Me.qtxtBxC1.Location = New System.Drawing.Point(52, 194)
        Me.qtxtBxC1.MoneyPrecision = 2
        Me.qtxtBxC1.Name = "qtxtBxC1"
        Me.qtxtBxC1.Size = New System.Drawing.Size(152, 20)
        Me.qtxtBxC1.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxC1.StripTabsFromClipboardText = True
        Me.qtxtBxC1.TabIndex = 110
        '
        'qtxtBxC0
        '
        Me.qtxtBxC0.AllowNegativeNumbers = False
        Me.qtxtBxC0.AssociateLabel = Nothing
        Me.qtxtBxC0.AssociateLabelAutoSize = False
        Me.qtxtBxC0.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxC0.AssociateLabelPadding = 0
        Me.qtxtBxC0.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default_Position
        Me.qtxtBxC0.AssociateLabelText = Nothing
        Me.qtxtBxC0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxC0.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxC0.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxC0.ChangeBackColorOnFocus = True
        Me.qtxtBxC0.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtBxC0.Editable = True
        Me.qtxtBxC0.EnforceLowerCase = False
        Me.qtxtBxC0.EnforceNormalCase = False
        Me.qtxtBxC0.EnforceUpperCase = False
        Me.qtxtBxC0.HasAssociateLabel = False
        Me.qtxtBxC0.Location = New System.Drawing.Point(52, 171)
        Me.qtxtBxC0.MoneyPrecision = 2
        Me.qtxtBxC0.Name = "qtxtBxC0"
        Me.qtxtBxC0.Size = New System.Drawing.Size(152, 20)
        Me.qtxtBxC0.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxC0.StripTabsFromClipboardText = True
        Me.qtxtBxC0.TabIndex = 109
        '
        'qlblNew
        '
        Me.qlblNew.AutoSize = True
        Me.qlblNew.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qlblNew.ForeColor = System.Drawing.Color.Teal
        Me.qlblNew.Location = New System.Drawing.Point(398, 16)
        Me.qlblNew.Name = "qlblNew"
        Me.qlblNew.Size = New System.Drawing.Size(32, 13)
        Me.qlblNew.TabIndex = 108
        Me.qlblNew.Text = "New"
        '
        'qlblCurrent
        '
        Me.qlblCurrent.AutoSize = True
        Me.qlblCurrent.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qlblCurrent.ForeColor = System.Drawing.Color.Teal
        Me.qlblCurrent.Location = New System.Drawing.Point(141, 16)
        Me.qlblCurrent.Name = "qlblCurrent"
        Me.qlblCurrent.Size = New System.Drawing.Size(48, 13)
        Me.qlblCurrent.TabIndex = 107
        Me.qlblCurrent.Text = "Current"
        '
        'qlblMsg
        '
        Me.qlblMsg.AutoSize = True
        Me.qlblMsg.BorderColor = System.Drawing.Color.Blue
        Me.qlblMsg.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblMsg.BorderWidth = 1.3!
        Me.qlblMsg.ForeColor = System.Drawing.Color.DarkGreen
        Me.qlblMsg.Location = New System.Drawing.Point(51, 408)
        Me.qlblMsg.Name = "qlblMsg"
        Me.qlblMsg.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblMsg.Size = New System.Drawing.Size(493, 13)
        Me.qlblMsg.TabIndex = 106
        Me.qlblMsg.Text = "*Put the number of the current bucket on the line of the new leave group bucket i" & _
            "t will be transferred to."
        Me.qlblMsg.WillDrawBorder = True
        '
        'qtxtBxMap9
        '
        Me.qtxtBxMap9.AllowNegativeNumbers = False
        Me.qtxtBxMap9.AssociateLabel = Nothing
        Me.qtxtBxMap9.AssociateLabelAutoSize = False
        Me.qtxtBxMap9.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxMap9.AssociateLabelPadding = 0
        Me.qtxtBxMap9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default_Position
        Me.qtxtBxMap9.AssociateLabelText = Nothing
        Me.qtxtBxMap9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxMap9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxMap9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxMap9.ChangeBackColorOnFocus = True
        Me.qtxtBxMap9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numeric
        Me.qtxtBxMap9.Editable = True
        Me.qtxtBxMap9.EnforceLowerCase = False
        Me.qtxtBxMap9.EnforceNormalCase = False
        Me.qtxtBxMap9.EnforceUpperCase = False
        Me.qtxtBxMap9.HasAssociateLabel = False
        Me.qtxtBxMap9.Location = New System.Drawing.Point(283, 378)
        Me.qtxtBxMap9.MaxLength = 2
        Me.qtxtBxMap9.MoneyPrecision = 2
        Me.qtxtBxMap9.Name = "qtxtBxMap9"
        Me.qtxtBxMap9.Size = New System.Drawing.Size(26, 20)
        Me.qtxtBxMap9.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxMap9.StripTabsFromClipboardText = True
        Me.qtxtBxMap9.TabIndex = 105
        '
        'qtxtBxMap8
        '
        Me.qtxtBxMap8.AllowNegativeNumbers = False
        Me.qtxtBxMap8.AssociateLabel = Nothing
        Me.qtxtBxMap8.AssociateLabelAutoSize = False
        Me.qtxtBxMap8.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxMap8.AssociateLabelPadding = 0
        Me.qtxtBxMap8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default_Position
        Me.qtxtBxMap8.AssociateLabelText = Nothing
        Me.qtxtBxMap8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxMap8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxMap8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxMap8.ChangeBackColorOnFocus = True
        Me.qtxtBxMap8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numeric
        Me.qtxtBxMap8.Editable = True
        Me.qtxtBxMap8.EnforceLowerCase = False
        Me.qtxtBxMap8.EnforceNormalCase = False
        Me.qtxtBxMap8.EnforceUpperCase = False
        Me.qtxtBxMap8.HasAssociateLabel = False
        Me.qtxtBxMap8.Location = New System.Drawing.Point(283, 355)
        Me.qtxtBxMap8.MaxLength = 2
        Me.qtxtBxMap8.MoneyPrecision = 2
        Me.qtxtBxMap8.Name = "qtxtBxMap8"
        Me.qtxtBxMap8.Size = New System.Drawing.Size(26, 20)
        Me.qtxtBxMap8.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxMap8.StripTabsFromClipboardText = True
        Me.qtxtBxMap8.TabIndex = 104
        '
        'qtxtBxMap7
        '
        Me.qtxtBxMap7.AllowNegativeNumbers = False
        Me.qtxtBxMap7.AssociateLabel = Nothing
        Me.qtxtBxMap7.AssociateLabelAutoSize = False
        Me.qtxtBxMap7.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxMap7.AssociateLabelPadding = 0
        Me.qtxtBxMap7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default_Position
        Me.qtxtBxMap7.AssociateLabelText = Nothing
        Me.qtxtBxMap7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxMap7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxMap7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxMap7.ChangeBackColorOnFocus = True
        Me.qtxtBxMap7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numeric
        Me.qtxtBxMap7.Editable = True
        Me.qtxtBxMap7.EnforceLowerCase = False
        Me.qtxtBxMap7.EnforceNormalCase = False
        Me.qtxtBxMap7.EnforceUpperCase = False
        Me.qtxtBxMap7.HasAssociateLabel = False
        Me.qtxtBxMap7.Location = New System.Drawing.Point(283, 332)
        Me.qtxtBxMap7.MaxLength = 2
        Me.qtxtBxMap7.MoneyPrecision = 2
        Me.qtxtBxMap7.Name = "qtxtBxMap7"
        Me.qtxtBxMap7.Size = New System.Drawing.Size(26, 20)
        Me.qtxtBxMap7.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxMap7.StripTabsFromClipboardText = True
        Me.qtxtBxMap7.TabIndex = 103
        '
        'qtxtBxMap6
        '
        Me.qtxtBxMap6.AllowNegativeNumbers = False
        Me.qtxtBxMap6.AssociateLabel = Nothing
        Me.qtxtBxMap6.AssociateLabelAutoSize = False
        Me.qtxtBxMap6.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxMap6.AssociateLabelPadding = 0
        Me.qtxtBxMap6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default_Position
        Me.qtxtBxMap6.AssociateLabelText = Nothing
        Me.qtxtBxMap6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxMap6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxMap6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxMap6.ChangeBackColorOnFocus = True
        Me.qtxtBxMap6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numeric
        Me.qtxtBxMap6.Editable = True
        Me.qtxtBxMap6.EnforceLowerCase = False
        Me.qtxtBxMap6.EnforceNormalCase = False
        Me.qtxtBxMap6.EnforceUpperCase = False
        Me.qtxtBxMap6.HasAssociateLabel = False
        Me.qtxtBxMap6.Location = New System.Drawing.Point(283, 309)
        Me.qtxtBxMap6.MaxLength = 2
        Me.qtxtBxMap6.MoneyPrecision = 2
        Me.qtxtBxMap6.Name = "qtxtBxMap6"
        Me.qtxtBxMap6.Size = New System.Drawing.Size(26, 20)
        Me.qtxtBxMap6.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxMap6.StripTabsFromClipboardText = True
        Me.qtxtBxMap6.TabIndex = 102
        '
        'qtxtBxMap5
        '
        Me.qtxtBxMap5.AllowNegativeNumbers = False
        Me.qtxtBxMap5.AssociateLabel = Nothing
        Me.qtxtBxMap5.AssociateLabelAutoSize = False
        Me.qtxtBxMap5.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxMap5.AssociateLabelPadding = 0
        Me.qtxtBxMap5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default_Position
        Me.qtxtBxMap5.AssociateLabelText = Nothing
        Me.qtxtBxMap5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxMap5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxMap5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxMap5.ChangeBackColorOnFocus = True
        Me.qtxtBxMap5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numeric
        Me.qtxtBxMap5.Editable = True
        Me.qtxtBxMap5.EnforceLowerCase = False
        Me.qtxtBxMap5.EnforceNormalCase = False
        Me.qtxtBxMap5.EnforceUpperCase = False
        Me.qtxtBxMap5.HasAssociateLabel = False
        Me.qtxtBxMap5.Location = New System.Drawing.Point(283, 286)
        Me.qtxtBxMap5.MaxLength = 2
        Me.qtxtBxMap5.MoneyPrecision = 2
        Me.qtxtBxMap5.Name = "qtxtBxMap5"
        Me.qtxtBxMap5.Size = New System.Drawing.Size(26, 20)
        Me.qtxtBxMap5.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxMap5.StripTabsFromClipboardText = True
        Me.qtxtBxMap5.TabIndex = 101
        '
        'qtxtBxMap4
        '
        Me.qtxtBxMap4.AllowNegativeNumbers = False
        Me.qtxtBxMap4.AssociateLabel = Nothing
        Me.qtxtBxMap4.AssociateLabelAutoSize = False
        Me.qtxtBxMap4.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxMap4.AssociateLabelPadding = 0
        Me.qtxtBxMap4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default_Position
        Me.qtxtBxMap4.AssociateLabelText = Nothing
        Me.qtxtBxMap4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxMap4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxMap4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxMap4.ChangeBackColorOnFocus = True
        Me.qtxtBxMap4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numeric
        Me.qtxtBxMap4.Editable = True
        Me.qtxtBxMap4.EnforceLowerCase = False
        Me.qtxtBxMap4.EnforceNormalCase = False
        Me.qtxtBxMap4.EnforceUpperCase = False
        Me.qtxtBxMap4.HasAssociateLabel = False
        Me.qtxtBxMap4.Location = New System.Drawing.Point(283, 263)
        Me.qtxtBxMap4.MaxLength = 2
        Me.qtxtBxMap4.MoneyPrecision = 2
        Me.qtxtBxMap4.Name = "qtxtBxMap4"
        Me.qtxtBxMap4.Size = New System.Drawing.Size(26, 20)
        Me.qtxtBxMap4.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxMap4.StripTabsFromClipboardText = True
        Me.qtxtBxMap4.TabIndex = 100
        '
        'qtxtBxMap3
        '
        Me.qtxtBxMap3.AllowNegativeNumbers = False
        Me.qtxtBxMap3.AssociateLabel = Nothing
        Me.qtxtBxMap3.AssociateLabelAutoSize = False
        Me.qtxtBxMap3.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxMap3.AssociateLabelPadding = 0
        Me.qtxtBxMap3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default_Position
        Me.qtxtBxMap3.AssociateLabelText = Nothing
        Me.qtxtBxMap3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxMap3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxMap3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxMap3.ChangeBackColorOnFocus = True
        Me.qtxtBxMap3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numeric
        Me.qtxtBxMap3.Editable = True
        Me.qtxtBxMap3.EnforceLowerCase = False
        Me.qtxtBxMap3.EnforceNormalCase = False
        Me.qtxtBxMap3.EnforceUpperCase = False
        Me.qtxtBxMap3.HasAssociateLabel = False
        Me.qtxtBxMap3.Location = New System.Drawing.Point(283, 240)
        Me.qtxtBxMap3.MaxLength = 2
        Me.qtxtBxMap3.MoneyPrecision = 2
        Me.qtxtBxMap3.Name = "qtxtBxMap3"
        Me.qtxtBxMap3.Size = New System.Drawing.Size(26, 20)
        Me.qtxtBxMap3.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxMap3.StripTabsFromClipboardText = True
        Me.qtxtBxMap3.TabIndex = 99
        '
        'qtxtBxMap2
        '
        Me.qtxtBxMap2.AllowNegativeNumbers = False
        Me.qtxtBxMap2.AssociateLabel = Nothing
        Me.qtxtBxMap2.AssociateLabelAutoSize = False
        Me.qtxtBxMap2.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxMap2.AssociateLabelPadding = 0
        Me.qtxtBxMap2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default_Position
        Me.qtxtBxMap2.AssociateLabelText = Nothing
        Me.qtxtBxMap2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxMap2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxMap2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxMap2.ChangeBackColorOnFocus = True
        Me.qtxtBxMap2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numeric
        Me.qtxtBxMap2.Editable = True
        Me.qtxtBxMap2.EnforceLowerCase = False
        Me.qtxtBxMap2.EnforceNormalCase = False
        Me.qtxtBxMap2.EnforceUpperCase = False
        Me.qtxtBxMap2.HasAssociateLabel = False
        Me.qtxtBxMap2.Location = New System.Drawing.Point(283, 217)
        Me.qtxtBxMap2.MaxLength = 2
        Me.qtxtBxMap2.MoneyPrecision = 2
        Me.qtxtBxMap2.Name = "qtxtBxMap2"
        Me.qtxtBxMap2.Size = New System.Drawing.Size(26, 20)
        Me.qtxtBxMap2.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxMap2.StripTabsFromClipboardText = True
        Me.qtxtBxMap2.TabIndex = 98
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(27, 381)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(19, 13)
        Me.Label1.TabIndex = 97
        Me.Label1.Text = "10"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(33, 358)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(13, 13)
        Me.Label2.TabIndex = 96
        Me.Label2.Text = "9"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(33, 335)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(13, 13)
        Me.Label3.TabIndex = 95
        Me.Label3.Text = "8"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(33, 312)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(13, 13)
        Me.Label4.TabIndex = 94
        Me.Label4.Text = "7"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(33, 289)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(13, 13)
        Me.Label5.TabIndex = 93
        Me.Label5.Text = "6"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(33, 266)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(13, 13)
        Me.Label6.TabIndex = 92
        Me.Label6.Text = "5"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(33, 243)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(13, 13)
        Me.Label7.TabIndex = 91
        Me.Label7.Text = "4"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(33, 220)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(13, 13)
        Me.Label8.TabIndex = 90
        Me.Label8.Text = "3"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(33, 197)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(13, 13)
        Me.Label9.TabIndex = 89
        Me.Label9.Text = "2"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(33, 174)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(13, 13)
        Me.Label10.TabIndex = 88
        Me.Label10.Text = "1"
        '
        'qtxtBxMap1
        '
        Me.qtxtBxMap1.AllowNegativeNumbers = False
        Me.qtxtBxMap1.AssociateLabel = Nothing
        Me.qtxtBxMap1.AssociateLabelAutoSize = False
        Me.qtxtBxMap1.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxMap1.AssociateLabelPadding = 0
        Me.qtxtBxMap1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default_Position
        Me.qtxtBxMap1.AssociateLabelText = Nothing
        Me.qtxtBxMap1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxMap1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxMap1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxMap1.ChangeBackColorOnFocus = True
        Me.qtxtBxMap1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numeric
        Me.qtxtBxMap1.Editable = True
        Me.qtxtBxMap1.EnforceLowerCase = False
        Me.qtxtBxMap1.EnforceNormalCase = False
        Me.qtxtBxMap1.EnforceUpperCase = False
        Me.qtxtBxMap1.HasAssociateLabel = False
        Me.qtxtBxMap1.Location = New System.Drawing.Point(283, 194)
        Me.qtxtBxMap1.MaxLength = 2
        Me.qtxtBxMap1.MoneyPrecision = 2
        Me.qtxtBxMap1.Name = "qtxtBxMap1"
        Me.qtxtBxMap1.Size = New System.Drawing.Size(26, 20)
        Me.qtxtBxMap1.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxMap1.StripTabsFromClipboardText = True
        Me.qtxtBxMap1.TabIndex = 87
        '
        'qtxtBxMap0
        '
        Me.qtxtBxMap0.AllowNegativeNumbers = False
        Me.qtxtBxMap0.AssociateLabel = Nothing
        Me.qtxtBxMap0.AssociateLabelAutoSize = False
        Me.qtxtBxMap0.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxMap0.AssociateLabelPadding = 0
        Me.qtxtBxMap0.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default_Position
        Me.qtxtBxMap0.AssociateLabelText = Nothing
        Me.qtxtBxMap0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxMap0.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxMap0.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxMap0.ChangeBackColorOnFocus = True
        Me.qtxtBxMap0.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numeric
        Me.qtxtBxMap0.Editable = True
        Me.qtxtBxMap0.EnforceLowerCase = False
        Me.qtxtBxMap0.EnforceNormalCase = False
        Me.qtxtBxMap0.EnforceUpperCase = False
        Me.qtxtBxMap0.HasAssociateLabel = False
        Me.qtxtBxMap0.Location = New System.Drawing.Point(283, 171)
        Me.qtxtBxMap0.MaxLength = 2
        Me.qtxtBxMap0.MoneyPrecision = 2
        Me.qtxtBxMap0.Name = "qtxtBxMap0"
        Me.qtxtBxMap0.Size = New System.Drawing.Size(26, 20)
        Me.qtxtBxMap0.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxMap0.StripTabsFromClipboardText = True
        Me.qtxtBxMap0.TabIndex = 86
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(336, 381)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(19, 13)
        Me.Label24.TabIndex = 84
        Me.Label24.Text = "=>"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(336, 358)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(19, 13)
        Me.Label25.TabIndex = 83
        Me.Label25.Text = "=>"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(336, 335)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(19, 13)
        Me.Label26.TabIndex = 82
        Me.Label26.Text = "=>"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(336, 312)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(19, 13)
        Me.Label27.TabIndex = 81
        Me.Label27.Text = "=>"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(336, 289)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(19, 13)
        Me.Label28.TabIndex = 80
        Me.Label28.Text = "=>"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(336, 266)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(19, 13)
        Me.Label29.TabIndex = 79
        Me.Label29.Text = "=>"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(336, 243)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(19, 13)
        Me.Label30.TabIndex = 78
        Me.Label30.Text = "=>"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(336, 220)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(19, 13)
        Me.Label31.TabIndex = 77
        Me.Label31.Text = "=>"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(336, 197)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(19, 13)
        Me.Label32.TabIndex = 76
        Me.Label32.Text = "=>"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(336, 174)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(19, 13)
        Me.Label33.TabIndex = 75
        Me.Label33.Text = "=>"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(276, 148)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(36, 13)
        Me.Label23.TabIndex = 74
        Me.Label23.Text = "*Map"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(434, 148)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(53, 13)
        Me.Label22.TabIndex = 73
        Me.Label22.Text = "Buckets"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(98, 148)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(53, 13)
        Me.Label21.TabIndex = 72
        Me.Label21.Text = "Buckets"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(367, 381)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(19, 13)
        Me.Label11.TabIndex = 71
        Me.Label11.Text = "10"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(373, 358)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(13, 13)
        Me.Label12.TabIndex = 70
        Me.Label12.Text = "9"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(373, 335)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(13, 13)
        Me.Label13.TabIndex = 69
        Me.Label13.Text = "8"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(373, 312)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(13, 13)
        Me.Label14.TabIndex = 68
        Me.Label14.Text = "7"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(373, 289)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(13, 13)
        Me.Label15.TabIndex = 67
        Me.Label15.Text = "6"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(373, 266)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(13, 13)
        Me.Label16.TabIndex = 66
        Me.Label16.Text = "5"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(373, 243)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(13, 13)
        Me.Label17.TabIndex = 65
        Me.Label17.Text = "4"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(373, 220)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(13, 13)
        Me.Label18.TabIndex = 64
        Me.Label18.Text = "3"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(373, 197)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(13, 13)
        Me.Label19.TabIndex = 63
        Me.Label19.Text = "2"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(373, 174)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(13, 13)
        Me.Label20.TabIndex = 62
        Me.Label20.Text = "1"
        '
        'qspltCntnrACcrual
        '
        Me.qspltCntnrACcrual.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.qspltCntnrACcrual.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.qspltCntnrACcrual.Location = New System.Drawing.Point(28, 36)
        Me.qspltCntnrACcrual.Name = "qspltCntnrACcrual"
        '
        'qspltCntnrACcrual.Panel1
        '
        Me.qspltCntnrACcrual.Panel1.Controls.Add(Me.TeltanorLabel23)
        Me.qspltCntnrACcrual.Panel1.Controls.Add(Me.qdateEnd)
        Me.qspltCntnrACcrual.Panel1.Controls.Add(Me.qtxtBxHrDayC)
        Me.qspltCntnrACcrual.Panel1.Controls.Add(Me.qcmbBxCurrent)
        Me.qspltCntnrACcrual.Panel1.Controls.Add(Me.qlblInCurrent)
        Me.qspltCntnrACcrual.Panel1.Controls.Add(Me.qlblCLG)
        '
        'qspltCntnrACcrual.Panel2
        '
        Me.qspltCntnrACcrual.Panel2.Controls.Add(Me.TeltanorLabel1)
        Me.qspltCntnrACcrual.Panel2.Controls.Add(Me.qdateStart)
        Me.qspltCntnrACcrual.Panel2.Controls.Add(Me.qtxtBxHrDayN)
        Me.qspltCntnrACcrual.Panel2.Controls.Add(Me.qcmbBxNew)
        Me.qspltCntnrACcrual.Panel2.Controls.Add(Me.qlblInNew)
        Me.qspltCntnrACcrual.Panel2.Controls.Add(Me.qlblNLG)
        Me.qspltCntnrACcrual.Size = New System.Drawing.Size(512, 85)
        Me.qspltCntnrACcrual.SplitterDistance = 256
        Me.qspltCntnrACcrual.TabIndex = 2
        '
        'qtxtBxHrDayC
        '
        Me.qtxtBxHrDayC.AllowNegativeNumbers = False
        Me.qtxtBxHrDayC.AssociateLabel = Nothing
        Me.qtxtBxHrDayC.AssociateLabelAutoSize = False
        Me.qtxtBxHrDayC.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxHrDayC.AssociateLabelPadding = 0
        Me.qtxtBxHrDayC.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default_Position
        Me.qtxtBxHrDayC.AssociateLabelText = Nothing
        Me.qtxtBxHrDayC.BackColor = System.Drawing.Color.LemonChiffon
        Me.qtxtBxHrDayC.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxHrDayC.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qtxtBxHrDayC.ChangeBackColorOnFocus = True
        Me.qtxtBxHrDayC.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtBxHrDayC.Editable = False
        Me.qtxtBxHrDayC.EnforceLowerCase = False
        Me.qtxtBxHrDayC.EnforceNormalCase = False
        Me.qtxtBxHrDayC.EnforceUpperCase = False
        Me.qtxtBxHrDayC.HasAssociateLabel = False
        Me.qtxtBxHrDayC.Location = New System.Drawing.Point(115, 32)
        Me.qtxtBxHrDayC.MoneyPrecision = 2
        Me.qtxtBxHrDayC.Name = "qtxtBxHrDayC"
        Me.qtxtBxHrDayC.ReadOnly = True
        Me.qtxtBxHrDayC.Size = New System.Drawing.Size(121, 20)
        Me.qtxtBxHrDayC.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxHrDayC.StripTabsFromClipboardText = True
        Me.qtxtBxHrDayC.TabIndex = 1
        '
        'qcmbBxCurrent
        '
        Me.qcmbBxCurrent.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbBxCurrent.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbBxCurrent.FormattingEnabled = True
        Me.qcmbBxCurrent.Items.AddRange(New Object() {"Select One..."})
        Me.qcmbBxCurrent.Location = New System.Drawing.Point(115, 6)
        Me.qcmbBxCurrent.MaxDropDownItems = 11
        Me.qcmbBxCurrent.Name = "qcmbBxCurrent"
        Me.qcmbBxCurrent.Size = New System.Drawing.Size(121, 21)
        Me.qcmbBxCurrent.TabIndex = 0
        '
        'qlblInCurrent
        '
        Me.qlblInCurrent.AutoSize = True
        Me.qlblInCurrent.Location = New System.Drawing.Point(43, 35)
        Me.qlblInCurrent.Name = "qlblInCurrent"
        Me.qlblInCurrent.Size = New System.Drawing.Size(66, 13)
        Me.qlblInCurrent.TabIndex = 2
        Me.qlblInCurrent.Text = "Accrual Is In"
        '
        'qlblCLG
        '
        Me.qlblCLG.AutoSize = True
        Me.qlblCLG.Location = New System.Drawing.Point(3, 9)
        Me.qlblCLG.Name = "qlblCLG"
        Me.qlblCLG.Size = New System.Drawing.Size(106, 13)
        Me.qlblCLG.TabIndex = 5
        Me.qlblCLG.Text = "Current Leave Group"
        '
        'qtxtBxHrDayN
        '
        Me.qtxtBxHrDayN.AllowNegativeNumbers = False
        Me.qtxtBxHrDayN.AssociateLabel = Nothing
        Me.qtxtBxHrDayN.AssociateLabelAutoSize = False
        Me.qtxtBxHrDayN.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxHrDayN.AssociateLabelPadding = 0
        Me.qtxtBxHrDayN.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default_Position
        Me.qtxtBxHrDayN.AssociateLabelText = Nothing
        Me.qtxtBxHrDayN.BackColor = System.Drawing.Color.LemonChiffon
        Me.qtxtBxHrDayN.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxHrDayN.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qtxtBxHrDayN.ChangeBackColorOnFocus = True
        Me.qtxtBxHrDayN.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtBxHrDayN.Editable = False
        Me.qtxtBxHrDayN.EnforceLowerCase = False
        Me.qtxtBxHrDayN.EnforceNormalCase = False
        Me.qtxtBxHrDayN.EnforceUpperCase = False
        Me.qtxtBxHrDayN.HasAssociateLabel = False
        Me.qtxtBxHrDayN.Location = New System.Drawing.Point(112, 32)
        Me.qtxtBxHrDayN.MoneyPrecision = 2
        Me.qtxtBxHrDayN.Name = "qtxtBxHrDayN"
        Me.qtxtBxHrDayN.ReadOnly = True
        Me.qtxtBxHrDayN.Size = New System.Drawing.Size(121, 20)
        Me.qtxtBxHrDayN.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxHrDayN.StripTabsFromClipboardText = True
        Me.qtxtBxHrDayN.TabIndex = 1
        '
        'qcmbBxNew
        '
        Me.qcmbBxNew.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbBxNew.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbBxNew.FormattingEnabled = True
        Me.qcmbBxNew.Items.AddRange(New Object() {"Select One..."})
        Me.qcmbBxNew.Location = New System.Drawing.Point(112, 6)
        Me.qcmbBxNew.MaxDropDownItems = 11
        Me.qcmbBxNew.Name = "qcmbBxNew"
        Me.qcmbBxNew.Size = New System.Drawing.Size(121, 21)
        Me.qcmbBxNew.TabIndex = 0
        '
        'qlblInNew
        '
        Me.qlblInNew.AutoSize = True
        Me.qlblInNew.Location = New System.Drawing.Point(40, 35)
        Me.qlblInNew.Name = "qlblInNew"
        Me.qlblInNew.Size = New System.Drawing.Size(66, 13)
        Me.qlblInNew.TabIndex = 3
        Me.qlblInNew.Text = "Accrual Is In"
        '
        'qlblNLG
        '
        Me.qlblNLG.AutoSize = True
        Me.qlblNLG.Location = New System.Drawing.Point(12, 9)
        Me.qlblNLG.Name = "qlblNLG"
        Me.qlblNLG.Size = New System.Drawing.Size(94, 13)
        Me.qlblNLG.TabIndex = 6
        Me.qlblNLG.Text = "New Leave Group"
        '
        'TeltanorLabel23
        '
        Me.TeltanorLabel23.AutoSize = True
        Me.TeltanorLabel23.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel23.BorderWidth = 1.3!
        Me.TeltanorLabel23.Location = New System.Drawing.Point(54, 61)
        Me.TeltanorLabel23.Name = "TeltanorLabel23"
        Me.TeltanorLabel23.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.Size = New System.Drawing.Size(55, 13)
        Me.TeltanorLabel23.TabIndex = 110
        Me.TeltanorLabel23.Text = "Date End:"
        Me.TeltanorLabel23.WillDrawBorder = True
        '
        'qdateEnd
        '
        Me.qdateEnd.AssociateLabel = Nothing
        Me.qdateEnd.AssociateLabelAutoSize = False
        Me.qdateEnd.AssociateLabelHighlightOnFocus = False
        Me.qdateEnd.AssociateLabelPadding = 0
        Me.qdateEnd.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default_Position
        Me.qdateEnd.AssociateLabelText = Nothing
        Me.qdateEnd.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateEnd.ChangeBackColorOnFocus = True
        Me.qdateEnd.CustomFormat = "MM/dd/yyyy"
        Me.qdateEnd.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.Show_MinDate
        Me.qdateEnd.DateOnScreen = New Date(2008, 11, 24, 0, 0, 0, 0)
        Me.qdateEnd.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.MMDDYYYY
        Me.qdateEnd.Editable = True
        Me.qdateEnd.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateEnd.HasAssociateLabel = False
        Me.qdateEnd.Location = New System.Drawing.Point(115, 58)
        Me.qdateEnd.Name = "qdateEnd"
        Me.qdateEnd.Size = New System.Drawing.Size(98, 20)
        Me.qdateEnd.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Default_Style
        Me.qdateEnd.TabIndex = 2
        Me.qdateEnd.TabStop = False
        Me.qdateEnd.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(48, 61)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(58, 13)
        Me.TeltanorLabel1.TabIndex = 111
        Me.TeltanorLabel1.Text = "Date Start:"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'qdateStart
        '
        Me.qdateStart.AssociateLabel = Nothing
        Me.qdateStart.AssociateLabelAutoSize = False
        Me.qdateStart.AssociateLabelHighlightOnFocus = False
        Me.qdateStart.AssociateLabelPadding = 0
        Me.qdateStart.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default_Position
        Me.qdateStart.AssociateLabelText = Nothing
        Me.qdateStart.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateStart.ChangeBackColorOnFocus = True
        Me.qdateStart.CustomFormat = "MM/dd/yyyy"
        Me.qdateStart.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.Show_MinDate
        Me.qdateStart.DateOnScreen = New Date(2008, 11, 24, 0, 0, 0, 0)
        Me.qdateStart.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.MMDDYYYY
        Me.qdateStart.Editable = True
        Me.qdateStart.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateStart.HasAssociateLabel = False
        Me.qdateStart.Location = New System.Drawing.Point(112, 57)
        Me.qdateStart.Name = "qdateStart"
        Me.qdateStart.Size = New System.Drawing.Size(98, 20)
        Me.qdateStart.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Default_Style
        Me.qdateStart.TabIndex = 2
        Me.qdateStart.TabStop = False
        Me.qdateStart.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'lblABTTFR
        '
        Me.lblABTTFR.AutoSize = True
        Me.lblABTTFR.BorderColor = System.Drawing.Color.Blue
        Me.lblABTTFR.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.lblABTTFR.BorderWidth = 1.3!
        Me.lblABTTFR.ForeColor = System.Drawing.Color.DarkGreen
        Me.lblABTTFR.Location = New System.Drawing.Point(51, 124)
        Me.lblABTTFR.Name = "lblABTTFR"
        Me.lblABTTFR.OnFocusForeColor = System.Drawing.Color.Blue
        Me.lblABTTFR.Size = New System.Drawing.Size(232, 13)
        Me.lblABTTFR.TabIndex = 129
        Me.lblABTTFR.Text = "*ABTTFR support is only available on version L."
        Me.lblABTTFR.WillDrawBorder = True
        '
        'qcmbMode
        '
        Me.qcmbMode.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbMode.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbMode.FormattingEnabled = True
        Me.qcmbMode.Items.AddRange(New Object() {"Select One..."})
        Me.qcmbMode.Location = New System.Drawing.Point(129, 94)
        Me.qcmbMode.MaxDropDownItems = 11
        Me.qcmbMode.Name = "qcmbMode"
        Me.qcmbMode.Size = New System.Drawing.Size(154, 21)
        Me.qcmbMode.TabIndex = 3
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(39, 97)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(72, 13)
        Me.Label34.TabIndex = 7
        Me.Label34.Text = "Report Mode:"
        '
        'ucABT910
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qgrpBxTransfer)
        Me.Controls.Add(Me.qgrpBxReport)
        Me.Name = "ucABT910"
        Me.Size = New System.Drawing.Size(652, 632)
        Me.qgrpBxReport.ResumeLayout(False)
        Me.qgrpBxReport.PerformLayout()
        Me.qgrpBxTransfer.ResumeLayout(False)
        Me.qgrpBxTransfer.PerformLayout()
        Me.qspltCntnrACcrual.Panel1.ResumeLayout(False)
        Me.qspltCntnrACcrual.Panel1.PerformLayout()
        Me.qspltCntnrACcrual.Panel2.ResumeLayout(False)
        Me.qspltCntnrACcrual.Panel2.PerformLayout()
        CType(Me.qspltCntnrACcrual, System.ComponentModel.ISupportInitialize).EndInit()
        Me.qspltCntnrACcrual.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
