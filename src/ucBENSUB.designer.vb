Partial Class ucBENSUB
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.qtbCntrlPaySub1 = New System.Windows.Forms.TabControl()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.qchkPAY610 = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.qchkPAY320 = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.qchkPAY620 = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.qchkPAY600 = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.qlblScheduleDisplayed = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel25 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qgrdPaySchedules = New TELTANORSystem.GUI.Controls.TELTANORGridNET()
        Me.qbttnPaySchedules = New System.Windows.Forms.Button()
        Me.qbttnLoad = New System.Windows.Forms.Button()
        Me.qgrdNtPayroll = New TELTANORSystem.GUI.Controls.TELTANORGridNET()
        Me.qgrpBxReport = New System.Windows.Forms.GroupBox()
        Me.qlblYr = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtBxYr = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qlblPayDate = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbBxPayName = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qdtpPayDate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.qlblPayrollName = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblTitle2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.mskSSN5 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN4 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN3 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN2 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN1 = New System.Windows.Forms.MaskedTextBox()
        Me.qbttnRetSys = New System.Windows.Forms.Button()
        Me.qlblSsnMaskExp = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qbttnPayCode = New System.Windows.Forms.Button()
        Me.qcmbBx510Sort = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qbttnPayLocation = New System.Windows.Forms.Button()
        Me.qcmbBxSsnMask = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qbttnCtrlGp = New System.Windows.Forms.Button()
        Me.qlblPay500Sort = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblSsnMask = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtBxRepTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qlblRepTitle3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblTitle3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtBoxNameFrom = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qlblNameFrom = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblNameTo = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtBoxNameTo = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBoxCtrlGrp1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qlblCtrlGrp = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtBoxCtrlGrp2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBoxCtrlGrp3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBoxCtrlGrp4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBoxCtrlGrp5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qlblPayCode = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblSSN = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtBoxPayCode1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBoxPayCode2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBoxPayCode3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBoxPayCode4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBoxPayCode5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qlblPayLocation = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtBoxPayLocation1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBoxPayLocation2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBoxPayLocation3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBoxPayLocation4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBoxRet5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBoxPayLocation5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBoxRet4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qlblRetSystem = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtBoxRet3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBoxRet1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBoxRet2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtbCntrlPaySub1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.qgrdPaySchedules, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.qgrdNtPayroll, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.qgrpBxReport.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.SuspendLayout()
        '
        'qtbCntrlPaySub1
        '
        Me.qtbCntrlPaySub1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.qtbCntrlPaySub1.Controls.Add(Me.TabPage2)
        Me.qtbCntrlPaySub1.Controls.Add(Me.TabPage3)
        Me.qtbCntrlPaySub1.Location = New System.Drawing.Point(10, 25)
        Me.qtbCntrlPaySub1.Name = "qtbCntrlPaySub1"
        Me.qtbCntrlPaySub1.SelectedIndex = 0
        Me.qtbCntrlPaySub1.Size = New System.Drawing.Size(781, 606)
        Me.qtbCntrlPaySub1.TabIndex = 3
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox1)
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
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.qchkPAY610)
        Me.GroupBox1.Controls.Add(Me.qchkPAY320)
        Me.GroupBox1.Controls.Add(Me.qchkPAY620)
        Me.GroupBox1.Controls.Add(Me.qchkPAY600)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 456)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(669, 67)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Select Reports"
        '
        'qchkPAY610
        '
        Me.qchkPAY610.AutoSize = True
        Me.qchkPAY610.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkPAY610.Editable = True
        Me.qchkPAY610.Location = New System.Drawing.Point(324, 19)
        Me.qchkPAY610.Name = "qchkPAY610"
        Me.qchkPAY610.Size = New System.Drawing.Size(175, 17)
        Me.qchkPAY610.TabIndex = 76
        Me.qchkPAY610.Text = "Vol-ded by employee (PAY610):"
        Me.qchkPAY610.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.qchkPAY610.UseVisualStyleBackColor = True
        '
        'qchkPAY320
        '
        Me.qchkPAY320.AutoSize = True
        Me.qchkPAY320.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkPAY320.Editable = True
        Me.qchkPAY320.Location = New System.Drawing.Point(336, 42)
        Me.qchkPAY320.Name = "qchkPAY320"
        Me.qchkPAY320.Size = New System.Drawing.Size(163, 17)
        Me.qchkPAY320.TabIndex = 75
        Me.qchkPAY320.Text = "Benefit distribution (PAY320):"
        Me.qchkPAY320.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.qchkPAY320.UseVisualStyleBackColor = True
        '
        'qchkPAY620
        '
        Me.qchkPAY620.AutoSize = True
        Me.qchkPAY620.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkPAY620.Editable = True
        Me.qchkPAY620.Location = New System.Drawing.Point(46, 42)
        Me.qchkPAY620.Name = "qchkPAY620"
        Me.qchkPAY620.Size = New System.Drawing.Size(157, 17)
        Me.qchkPAY620.TabIndex = 74
        Me.qchkPAY620.Text = "Vol-ded summary (PAY620):"
        Me.qchkPAY620.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.qchkPAY620.UseVisualStyleBackColor = True
        '
        'qchkPAY600
        '
        Me.qchkPAY600.AutoSize = True
        Me.qchkPAY600.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkPAY600.Editable = True
        Me.qchkPAY600.Location = New System.Drawing.Point(33, 19)
        Me.qchkPAY600.Name = "qchkPAY600"
        Me.qchkPAY600.Size = New System.Drawing.Size(172, 17)
        Me.qchkPAY600.TabIndex = 73
        Me.qchkPAY600.Text = "Vol-ded by vol-ded# (PAY600):"
        Me.qchkPAY600.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.qchkPAY600.UseVisualStyleBackColor = True
        '
        'qlblScheduleDisplayed
        '
        Me.qlblScheduleDisplayed.AutoSize = True
        Me.qlblScheduleDisplayed.BorderColor = System.Drawing.Color.Blue
        Me.qlblScheduleDisplayed.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblScheduleDisplayed.BorderWidth = 1.3!
        Me.qlblScheduleDisplayed.Location = New System.Drawing.Point(681, 101)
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
        Me.TeltanorLabel25.Location = New System.Drawing.Point(599, 101)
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
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qgrdPaySchedules.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle17
        Me.qgrdPaySchedules.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.qgrdPaySchedules.AutoTabInReadOnlyCell = False
        Me.qgrdPaySchedules.BackgroundColor = System.Drawing.SystemColors.Control
        Me.qgrdPaySchedules.ChangeCellOnRightClick = False
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.qgrdPaySchedules.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.qgrdPaySchedules.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.qgrdPaySchedules.ColumnType = TELTANORSystem.GUI.Controls.TELTANORGridNET.GridColumnType.Standard
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle19.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.qgrdPaySchedules.DefaultCellStyle = DataGridViewCellStyle19
        Me.qgrdPaySchedules.Editable = False
        Me.qgrdPaySchedules.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.qgrdPaySchedules.FileSaveLocation = Nothing
        Me.qgrdPaySchedules.GlobalGLDSYSDistrict = Nothing
        Me.qgrdPaySchedules.GridBold = False
        Me.qgrdPaySchedules.GridFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qgrdPaySchedules.GrowingCombo = False
        Me.qgrdPaySchedules.HeaderBold = False
        Me.qgrdPaySchedules.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qgrdPaySchedules.ImportAppendData = True
        Me.qgrdPaySchedules.ImportBypassRowsWithDuplicateData = False
        Me.qgrdPaySchedules.ImportColumns = 0
        Me.qgrdPaySchedules.ImportFileLocation = Nothing
        Me.qgrdPaySchedules.ImportMaximumRows = 10000
        Me.qgrdPaySchedules.ImportProcessEveryAcctLine = False
        Me.qgrdPaySchedules.ImportRemoveHeader = True
        Me.qgrdPaySchedules.InterceptTabs = True
        Me.qgrdPaySchedules.JustCalculateNoOfPages = False
        Me.qgrdPaySchedules.Location = New System.Drawing.Point(542, 125)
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
        Me.qbttnPaySchedules.Location = New System.Drawing.Point(330, 96)
        Me.qbttnPaySchedules.Name = "qbttnPaySchedules"
        Me.qbttnPaySchedules.Size = New System.Drawing.Size(82, 23)
        Me.qbttnPaySchedules.TabIndex = 5
        Me.qbttnPaySchedules.Text = "&List Payrolls"
        Me.qbttnPaySchedules.UseVisualStyleBackColor = True
        '
        'qbttnLoad
        '
        Me.qbttnLoad.Location = New System.Drawing.Point(158, 96)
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
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qgrdNtPayroll.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle20
        Me.qgrdNtPayroll.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.qgrdNtPayroll.AutoTabInReadOnlyCell = False
        Me.qgrdNtPayroll.BackgroundColor = System.Drawing.SystemColors.Control
        Me.qgrdNtPayroll.ChangeCellOnRightClick = False
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.qgrdNtPayroll.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle21
        Me.qgrdNtPayroll.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.qgrdNtPayroll.ColumnType = TELTANORSystem.GUI.Controls.TELTANORGridNET.GridColumnType.Standard
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.qgrdNtPayroll.DefaultCellStyle = DataGridViewCellStyle22
        Me.qgrdNtPayroll.Editable = False
        Me.qgrdNtPayroll.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.qgrdNtPayroll.FileSaveLocation = Nothing
        Me.qgrdNtPayroll.GlobalGLDSYSDistrict = Nothing
        Me.qgrdNtPayroll.GridBold = False
        Me.qgrdNtPayroll.GridFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qgrdNtPayroll.GrowingCombo = False
        Me.qgrdNtPayroll.HeaderBold = False
        Me.qgrdNtPayroll.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qgrdNtPayroll.ImportAppendData = True
        Me.qgrdNtPayroll.ImportBypassRowsWithDuplicateData = False
        Me.qgrdNtPayroll.ImportColumns = 0
        Me.qgrdNtPayroll.ImportFileLocation = Nothing
        Me.qgrdNtPayroll.ImportMaximumRows = 10000
        Me.qgrdNtPayroll.ImportProcessEveryAcctLine = False
        Me.qgrdNtPayroll.ImportRemoveHeader = True
        Me.qgrdNtPayroll.InterceptTabs = True
        Me.qgrdNtPayroll.JustCalculateNoOfPages = False
        Me.qgrdNtPayroll.Location = New System.Drawing.Point(6, 125)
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
        Me.qgrpBxReport.Controls.Add(Me.qtxtBxYr)
        Me.qgrpBxReport.Controls.Add(Me.qlblPayDate)
        Me.qgrpBxReport.Controls.Add(Me.qcmbBxPayName)
        Me.qgrpBxReport.Controls.Add(Me.qdtpPayDate)
        Me.qgrpBxReport.Controls.Add(Me.qlblPayrollName)
        Me.qgrpBxReport.Location = New System.Drawing.Point(6, 25)
        Me.qgrpBxReport.Name = "qgrpBxReport"
        Me.qgrpBxReport.Size = New System.Drawing.Size(669, 65)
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
        'qtxtBxYr
        '
        Me.qtxtBxYr.AllowNegativeNumbers = False
        Me.qtxtBxYr.AssociateLabel = Nothing
        Me.qtxtBxYr.AssociateLabelAutoSize = False
        Me.qtxtBxYr.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxYr.AssociateLabelPadding = 0
        Me.qtxtBxYr.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBxYr.AssociateLabelText = Nothing
        Me.qtxtBxYr.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxYr.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxYr.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxYr.ChangeBackColorOnFocus = True
        Me.qtxtBxYr.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Standard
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
        Me.qtxtBxYr.TabIndex = 0
        '
        'qlblPayDate
        '
        Me.qlblPayDate.AutoSize = True
        Me.qlblPayDate.BorderColor = System.Drawing.Color.Blue
        Me.qlblPayDate.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblPayDate.BorderWidth = 1.3!
        Me.qlblPayDate.Location = New System.Drawing.Point(424, 24)
        Me.qlblPayDate.Name = "qlblPayDate"
        Me.qlblPayDate.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblPayDate.Size = New System.Drawing.Size(51, 13)
        Me.qlblPayDate.TabIndex = 6
        Me.qlblPayDate.Text = "Pay Date"
        Me.qlblPayDate.WillDrawBorder = True
        '
        'qcmbBxPayName
        '
        Me.qcmbBxPayName.AssociateLabel = Nothing
        Me.qcmbBxPayName.AssociateLabelAutoSize = False
        Me.qcmbBxPayName.AssociateLabelHighlightOnFocus = False
        Me.qcmbBxPayName.AssociateLabelPadding = 0
        Me.qcmbBxPayName.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbBxPayName.AssociateLabelText = Nothing
        Me.qcmbBxPayName.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.qcmbBxPayName.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbBxPayName.BackColor = System.Drawing.Color.White
        Me.qcmbBxPayName.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBxPayName.Editable = True
        Me.qcmbBxPayName.FormattingEnabled = True
        Me.qcmbBxPayName.GrowOnGotFocus = False
        Me.qcmbBxPayName.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbBxPayName.HasAssociateLabel = False
        Me.qcmbBxPayName.IsMasterFile = False
        Me.qcmbBxPayName.Location = New System.Drawing.Point(257, 21)
        Me.qcmbBxPayName.Name = "qcmbBxPayName"
        Me.qcmbBxPayName.Size = New System.Drawing.Size(104, 21)
        Me.qcmbBxPayName.TabIndex = 1
        '
        'qdtpPayDate
        '
        Me.qdtpPayDate.AssociateLabel = Nothing
        Me.qdtpPayDate.AssociateLabelAutoSize = False
        Me.qdtpPayDate.AssociateLabelHighlightOnFocus = False
        Me.qdtpPayDate.AssociateLabelPadding = 0
        Me.qdtpPayDate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qdtpPayDate.AssociateLabelText = Nothing
        Me.qdtpPayDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdtpPayDate.ChangeBackColorOnFocus = True
        Me.qdtpPayDate.CustomFormat = "MM/dd/yyyy"
        Me.qdtpPayDate.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.DisplayNull
        Me.qdtpPayDate.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.MMddyyyy
        Me.qdtpPayDate.Editable = True
        Me.qdtpPayDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdtpPayDate.HasAssociateLabel = False
        Me.qdtpPayDate.Location = New System.Drawing.Point(480, 20)
        Me.qdtpPayDate.Name = "qdtpPayDate"
        Me.qdtpPayDate.Size = New System.Drawing.Size(105, 20)
        Me.qdtpPayDate.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.General
        Me.qdtpPayDate.TabIndex = 2
        Me.qdtpPayDate.TabStop = False
        Me.qdtpPayDate.Value = New Date(2007, 6, 11, 0, 0, 0, 0)
        '
        'qlblPayrollName
        '
        Me.qlblPayrollName.AutoSize = True
        Me.qlblPayrollName.BorderColor = System.Drawing.Color.Blue
        Me.qlblPayrollName.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblPayrollName.BorderWidth = 1.3!
        Me.qlblPayrollName.Location = New System.Drawing.Point(183, 25)
        Me.qlblPayrollName.Name = "qlblPayrollName"
        Me.qlblPayrollName.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblPayrollName.Size = New System.Drawing.Size(69, 13)
        Me.qlblPayrollName.TabIndex = 4
        Me.qlblPayrollName.Text = "Payroll Name"
        Me.qlblPayrollName.WillDrawBorder = True
        '
        'qlblTitle2
        '
        Me.qlblTitle2.AutoSize = True
        Me.qlblTitle2.BorderColor = System.Drawing.Color.Blue
        Me.qlblTitle2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblTitle2.BorderWidth = 1.3!
        Me.qlblTitle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qlblTitle2.Location = New System.Drawing.Point(233, 9)
        Me.qlblTitle2.Name = "qlblTitle2"
        Me.qlblTitle2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblTitle2.Size = New System.Drawing.Size(241, 13)
        Me.qlblTitle2.TabIndex = 1
        Me.qlblTitle2.Text = "Request Non-Pay Benefit Pre-list Reports"
        Me.qlblTitle2.WillDrawBorder = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.mskSSN5)
        Me.TabPage3.Controls.Add(Me.mskSSN4)
        Me.TabPage3.Controls.Add(Me.mskSSN3)
        Me.TabPage3.Controls.Add(Me.mskSSN2)
        Me.TabPage3.Controls.Add(Me.mskSSN1)
        Me.TabPage3.Controls.Add(Me.qbttnRetSys)
        Me.TabPage3.Controls.Add(Me.qlblSsnMaskExp)
        Me.TabPage3.Controls.Add(Me.qbttnPayCode)
        Me.TabPage3.Controls.Add(Me.qcmbBx510Sort)
        Me.TabPage3.Controls.Add(Me.qbttnPayLocation)
        Me.TabPage3.Controls.Add(Me.qcmbBxSsnMask)
        Me.TabPage3.Controls.Add(Me.qbttnCtrlGp)
        Me.TabPage3.Controls.Add(Me.qlblPay500Sort)
        Me.TabPage3.Controls.Add(Me.qlblSsnMask)
        Me.TabPage3.Controls.Add(Me.qtxtBxRepTitle)
        Me.TabPage3.Controls.Add(Me.qlblRepTitle3)
        Me.TabPage3.Controls.Add(Me.qlblTitle3)
        Me.TabPage3.Controls.Add(Me.qtxtBoxNameFrom)
        Me.TabPage3.Controls.Add(Me.qlblNameFrom)
        Me.TabPage3.Controls.Add(Me.qlblNameTo)
        Me.TabPage3.Controls.Add(Me.qtxtBoxNameTo)
        Me.TabPage3.Controls.Add(Me.qtxtBoxCtrlGrp1)
        Me.TabPage3.Controls.Add(Me.qlblCtrlGrp)
        Me.TabPage3.Controls.Add(Me.qtxtBoxCtrlGrp2)
        Me.TabPage3.Controls.Add(Me.qtxtBoxCtrlGrp3)
        Me.TabPage3.Controls.Add(Me.qtxtBoxCtrlGrp4)
        Me.TabPage3.Controls.Add(Me.qtxtBoxCtrlGrp5)
        Me.TabPage3.Controls.Add(Me.qlblPayCode)
        Me.TabPage3.Controls.Add(Me.qlblSSN)
        Me.TabPage3.Controls.Add(Me.qtxtBoxPayCode1)
        Me.TabPage3.Controls.Add(Me.qtxtBoxPayCode2)
        Me.TabPage3.Controls.Add(Me.qtxtBoxPayCode3)
        Me.TabPage3.Controls.Add(Me.qtxtBoxPayCode4)
        Me.TabPage3.Controls.Add(Me.qtxtBoxPayCode5)
        Me.TabPage3.Controls.Add(Me.qlblPayLocation)
        Me.TabPage3.Controls.Add(Me.qtxtBoxPayLocation1)
        Me.TabPage3.Controls.Add(Me.qtxtBoxPayLocation2)
        Me.TabPage3.Controls.Add(Me.qtxtBoxPayLocation3)
        Me.TabPage3.Controls.Add(Me.qtxtBoxPayLocation4)
        Me.TabPage3.Controls.Add(Me.qtxtBoxRet5)
        Me.TabPage3.Controls.Add(Me.qtxtBoxPayLocation5)
        Me.TabPage3.Controls.Add(Me.qtxtBoxRet4)
        Me.TabPage3.Controls.Add(Me.qlblRetSystem)
        Me.TabPage3.Controls.Add(Me.qtxtBoxRet3)
        Me.TabPage3.Controls.Add(Me.qtxtBoxRet1)
        Me.TabPage3.Controls.Add(Me.qtxtBoxRet2)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(773, 580)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Options"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'mskSSN5
        '
        Me.mskSSN5.Location = New System.Drawing.Point(477, 201)
        Me.mskSSN5.Mask = "000-00-0000"
        Me.mskSSN5.Name = "mskSSN5"
        Me.mskSSN5.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN5.TabIndex = 29
        Me.mskSSN5.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN4
        '
        Me.mskSSN4.Location = New System.Drawing.Point(397, 201)
        Me.mskSSN4.Mask = "000-00-0000"
        Me.mskSSN4.Name = "mskSSN4"
        Me.mskSSN4.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN4.TabIndex = 28
        Me.mskSSN4.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN3
        '
        Me.mskSSN3.Location = New System.Drawing.Point(317, 201)
        Me.mskSSN3.Mask = "000-00-0000"
        Me.mskSSN3.Name = "mskSSN3"
        Me.mskSSN3.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN3.TabIndex = 27
        Me.mskSSN3.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN2
        '
        Me.mskSSN2.Location = New System.Drawing.Point(237, 201)
        Me.mskSSN2.Mask = "000-00-0000"
        Me.mskSSN2.Name = "mskSSN2"
        Me.mskSSN2.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN2.TabIndex = 26
        Me.mskSSN2.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN1
        '
        Me.mskSSN1.Location = New System.Drawing.Point(157, 201)
        Me.mskSSN1.Mask = "000-00-0000"
        Me.mskSSN1.Name = "mskSSN1"
        Me.mskSSN1.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN1.TabIndex = 25
        Me.mskSSN1.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qbttnRetSys
        '
        Me.qbttnRetSys.Location = New System.Drawing.Point(385, 171)
        Me.qbttnRetSys.Name = "qbttnRetSys"
        Me.qbttnRetSys.Size = New System.Drawing.Size(26, 26)
        Me.qbttnRetSys.TabIndex = 64
        Me.qbttnRetSys.UseVisualStyleBackColor = True
        '
        'qlblSsnMaskExp
        '
        Me.qlblSsnMaskExp.AutoSize = True
        Me.qlblSsnMaskExp.BorderColor = System.Drawing.Color.Blue
        Me.qlblSsnMaskExp.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblSsnMaskExp.BorderWidth = 1.3!
        Me.qlblSsnMaskExp.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.qlblSsnMaskExp.Location = New System.Drawing.Point(278, 99)
        Me.qlblSsnMaskExp.Name = "qlblSsnMaskExp"
        Me.qlblSsnMaskExp.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblSsnMaskExp.Size = New System.Drawing.Size(176, 13)
        Me.qlblSsnMaskExp.TabIndex = 4
        Me.qlblSsnMaskExp.Text = "0 = none, 1-9 = mask, L/R = ExtRef"
        Me.qlblSsnMaskExp.WillDrawBorder = True
        '
        'qbttnPayCode
        '
        Me.qbttnPayCode.Location = New System.Drawing.Point(385, 145)
        Me.qbttnPayCode.Name = "qbttnPayCode"
        Me.qbttnPayCode.Size = New System.Drawing.Size(26, 26)
        Me.qbttnPayCode.TabIndex = 63
        Me.qbttnPayCode.UseVisualStyleBackColor = True
        '
        'qcmbBx510Sort
        '
        Me.qcmbBx510Sort.AssociateLabel = Nothing
        Me.qcmbBx510Sort.AssociateLabelAutoSize = False
        Me.qcmbBx510Sort.AssociateLabelHighlightOnFocus = False
        Me.qcmbBx510Sort.AssociateLabelPadding = 0
        Me.qcmbBx510Sort.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbBx510Sort.AssociateLabelText = Nothing
        Me.qcmbBx510Sort.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbBx510Sort.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbBx510Sort.BackColor = System.Drawing.Color.White
        Me.qcmbBx510Sort.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBx510Sort.Editable = True
        Me.qcmbBx510Sort.FormattingEnabled = True
        Me.qcmbBx510Sort.GrowOnGotFocus = False
        Me.qcmbBx510Sort.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbBx510Sort.HasAssociateLabel = False
        Me.qcmbBx510Sort.IsMasterFile = False
        Me.qcmbBx510Sort.Items.AddRange(New Object() {"                   ", "1 - Last Name", "2 - Pay Code", "3 - Control Group", "4 - Pay Location"})
        Me.qcmbBx510Sort.Location = New System.Drawing.Point(157, 69)
        Me.qcmbBx510Sort.Name = "qcmbBx510Sort"
        Me.qcmbBx510Sort.Size = New System.Drawing.Size(152, 21)
        Me.qcmbBx510Sort.TabIndex = 1
        '
        'qbttnPayLocation
        '
        Me.qbttnPayLocation.Location = New System.Drawing.Point(52, 171)
        Me.qbttnPayLocation.Name = "qbttnPayLocation"
        Me.qbttnPayLocation.Size = New System.Drawing.Size(26, 26)
        Me.qbttnPayLocation.TabIndex = 62
        Me.qbttnPayLocation.UseVisualStyleBackColor = True
        '
        'qcmbBxSsnMask
        '
        Me.qcmbBxSsnMask.AssociateLabel = Nothing
        Me.qcmbBxSsnMask.AssociateLabelAutoSize = False
        Me.qcmbBxSsnMask.AssociateLabelHighlightOnFocus = False
        Me.qcmbBxSsnMask.AssociateLabelPadding = 0
        Me.qcmbBxSsnMask.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbBxSsnMask.AssociateLabelText = Nothing
        Me.qcmbBxSsnMask.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbBxSsnMask.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbBxSsnMask.BackColor = System.Drawing.Color.White
        Me.qcmbBxSsnMask.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBxSsnMask.Editable = True
        Me.qcmbBxSsnMask.FormattingEnabled = True
        Me.qcmbBxSsnMask.GrowOnGotFocus = False
        Me.qcmbBxSsnMask.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbBxSsnMask.HasAssociateLabel = False
        Me.qcmbBxSsnMask.IsMasterFile = False
        Me.qcmbBxSsnMask.Items.AddRange(New Object() {" ", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "L", "R"})
        Me.qcmbBxSsnMask.Location = New System.Drawing.Point(157, 96)
        Me.qcmbBxSsnMask.Name = "qcmbBxSsnMask"
        Me.qcmbBxSsnMask.Size = New System.Drawing.Size(115, 21)
        Me.qcmbBxSsnMask.TabIndex = 2
        '
        'qbttnCtrlGp
        '
        Me.qbttnCtrlGp.Location = New System.Drawing.Point(52, 145)
        Me.qbttnCtrlGp.Name = "qbttnCtrlGp"
        Me.qbttnCtrlGp.Size = New System.Drawing.Size(26, 26)
        Me.qbttnCtrlGp.TabIndex = 61
        Me.qbttnCtrlGp.UseVisualStyleBackColor = True
        '
        'qlblPay500Sort
        '
        Me.qlblPay500Sort.AutoSize = True
        Me.qlblPay500Sort.BorderColor = System.Drawing.Color.Blue
        Me.qlblPay500Sort.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblPay500Sort.BorderWidth = 1.3!
        Me.qlblPay500Sort.Location = New System.Drawing.Point(93, 72)
        Me.qlblPay500Sort.Name = "qlblPay500Sort"
        Me.qlblPay500Sort.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblPay500Sort.Size = New System.Drawing.Size(60, 13)
        Me.qlblPay500Sort.TabIndex = 38
        Me.qlblPay500Sort.Text = "Sort Option"
        Me.qlblPay500Sort.WillDrawBorder = True
        '
        'qlblSsnMask
        '
        Me.qlblSsnMask.AutoSize = True
        Me.qlblSsnMask.BorderColor = System.Drawing.Color.Blue
        Me.qlblSsnMask.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblSsnMask.BorderWidth = 1.3!
        Me.qlblSsnMask.Location = New System.Drawing.Point(78, 99)
        Me.qlblSsnMask.Name = "qlblSsnMask"
        Me.qlblSsnMask.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblSsnMask.Size = New System.Drawing.Size(72, 13)
        Me.qlblSsnMask.TabIndex = 2
        Me.qlblSsnMask.Text = "SSN Masking"
        Me.qlblSsnMask.WillDrawBorder = True
        '
        'qtxtBxRepTitle
        '
        Me.qtxtBxRepTitle.AllowNegativeNumbers = False
        Me.qtxtBxRepTitle.AssociateLabel = Nothing
        Me.qtxtBxRepTitle.AssociateLabelAutoSize = False
        Me.qtxtBxRepTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxRepTitle.AssociateLabelPadding = 0
        Me.qtxtBxRepTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBxRepTitle.AssociateLabelText = Nothing
        Me.qtxtBxRepTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRepTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRepTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxRepTitle.ChangeBackColorOnFocus = True
        Me.qtxtBxRepTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Standard
        Me.qtxtBxRepTitle.Editable = True
        Me.qtxtBxRepTitle.EnforceLowerCase = False
        Me.qtxtBxRepTitle.EnforceNormalCase = False
        Me.qtxtBxRepTitle.EnforceUpperCase = False
        Me.qtxtBxRepTitle.HasAssociateLabel = False
        Me.qtxtBxRepTitle.Location = New System.Drawing.Point(157, 43)
        Me.qtxtBxRepTitle.MoneyPrecision = 2
        Me.qtxtBxRepTitle.Name = "qtxtBxRepTitle"
        Me.qtxtBxRepTitle.Size = New System.Drawing.Size(332, 20)
        Me.qtxtBxRepTitle.TabIndex = 0
        '
        'qlblRepTitle3
        '
        Me.qlblRepTitle3.AutoSize = True
        Me.qlblRepTitle3.BorderColor = System.Drawing.Color.Blue
        Me.qlblRepTitle3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblRepTitle3.BorderWidth = 1.3!
        Me.qlblRepTitle3.Location = New System.Drawing.Point(91, 46)
        Me.qlblRepTitle3.Name = "qlblRepTitle3"
        Me.qlblRepTitle3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblRepTitle3.Size = New System.Drawing.Size(62, 13)
        Me.qlblRepTitle3.TabIndex = 0
        Me.qlblRepTitle3.Text = "Report Title"
        Me.qlblRepTitle3.WillDrawBorder = True
        '
        'qlblTitle3
        '
        Me.qlblTitle3.AutoSize = True
        Me.qlblTitle3.BorderColor = System.Drawing.Color.Blue
        Me.qlblTitle3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblTitle3.BorderWidth = 1.3!
        Me.qlblTitle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qlblTitle3.Location = New System.Drawing.Point(268, 9)
        Me.qlblTitle3.Name = "qlblTitle3"
        Me.qlblTitle3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblTitle3.Size = New System.Drawing.Size(241, 13)
        Me.qlblTitle3.TabIndex = 0
        Me.qlblTitle3.Text = "Request Non-Pay Benefit Pre-list Reports"
        Me.qlblTitle3.WillDrawBorder = True
        '
        'qtxtBoxNameFrom
        '
        Me.qtxtBoxNameFrom.AllowNegativeNumbers = False
        Me.qtxtBoxNameFrom.AssociateLabel = Nothing
        Me.qtxtBoxNameFrom.AssociateLabelAutoSize = False
        Me.qtxtBoxNameFrom.AssociateLabelHighlightOnFocus = False
        Me.qtxtBoxNameFrom.AssociateLabelPadding = 0
        Me.qtxtBoxNameFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBoxNameFrom.AssociateLabelText = Nothing
        Me.qtxtBoxNameFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxNameFrom.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxNameFrom.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBoxNameFrom.ChangeBackColorOnFocus = True
        Me.qtxtBoxNameFrom.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Standard
        Me.qtxtBoxNameFrom.Editable = True
        Me.qtxtBoxNameFrom.EnforceLowerCase = False
        Me.qtxtBoxNameFrom.EnforceNormalCase = False
        Me.qtxtBoxNameFrom.EnforceUpperCase = False
        Me.qtxtBoxNameFrom.HasAssociateLabel = False
        Me.qtxtBoxNameFrom.Location = New System.Drawing.Point(157, 123)
        Me.qtxtBoxNameFrom.MoneyPrecision = 2
        Me.qtxtBoxNameFrom.Name = "qtxtBoxNameFrom"
        Me.qtxtBoxNameFrom.Size = New System.Drawing.Size(118, 20)
        Me.qtxtBoxNameFrom.TabIndex = 3
        '
        'qlblNameFrom
        '
        Me.qlblNameFrom.AutoSize = True
        Me.qlblNameFrom.BorderColor = System.Drawing.Color.Blue
        Me.qlblNameFrom.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblNameFrom.BorderWidth = 1.3!
        Me.qlblNameFrom.Location = New System.Drawing.Point(67, 126)
        Me.qlblNameFrom.Name = "qlblNameFrom"
        Me.qlblNameFrom.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblNameFrom.Size = New System.Drawing.Size(84, 13)
        Me.qlblNameFrom.TabIndex = 2
        Me.qlblNameFrom.Text = "Last Name From"
        Me.qlblNameFrom.WillDrawBorder = True
        '
        'qlblNameTo
        '
        Me.qlblNameTo.AutoSize = True
        Me.qlblNameTo.BorderColor = System.Drawing.Color.Blue
        Me.qlblNameTo.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblNameTo.BorderWidth = 1.3!
        Me.qlblNameTo.Location = New System.Drawing.Point(401, 126)
        Me.qlblNameTo.Name = "qlblNameTo"
        Me.qlblNameTo.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblNameTo.Size = New System.Drawing.Size(74, 13)
        Me.qlblNameTo.TabIndex = 4
        Me.qlblNameTo.Text = "Last Name To"
        Me.qlblNameTo.WillDrawBorder = True
        '
        'qtxtBoxNameTo
        '
        Me.qtxtBoxNameTo.AllowNegativeNumbers = False
        Me.qtxtBoxNameTo.AssociateLabel = Nothing
        Me.qtxtBoxNameTo.AssociateLabelAutoSize = False
        Me.qtxtBoxNameTo.AssociateLabelHighlightOnFocus = False
        Me.qtxtBoxNameTo.AssociateLabelPadding = 0
        Me.qtxtBoxNameTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBoxNameTo.AssociateLabelText = Nothing
        Me.qtxtBoxNameTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxNameTo.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxNameTo.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBoxNameTo.ChangeBackColorOnFocus = True
        Me.qtxtBoxNameTo.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Standard
        Me.qtxtBoxNameTo.Editable = True
        Me.qtxtBoxNameTo.EnforceLowerCase = False
        Me.qtxtBoxNameTo.EnforceNormalCase = False
        Me.qtxtBoxNameTo.EnforceUpperCase = False
        Me.qtxtBoxNameTo.HasAssociateLabel = False
        Me.qtxtBoxNameTo.Location = New System.Drawing.Point(481, 123)
        Me.qtxtBoxNameTo.MoneyPrecision = 2
        Me.qtxtBoxNameTo.Name = "qtxtBoxNameTo"
        Me.qtxtBoxNameTo.Size = New System.Drawing.Size(126, 20)
        Me.qtxtBoxNameTo.TabIndex = 4
        '
        'qtxtBoxCtrlGrp1
        '
        Me.qtxtBoxCtrlGrp1.AllowNegativeNumbers = False
        Me.qtxtBoxCtrlGrp1.AssociateLabel = Nothing
        Me.qtxtBoxCtrlGrp1.AssociateLabelAutoSize = False
        Me.qtxtBoxCtrlGrp1.AssociateLabelHighlightOnFocus = False
        Me.qtxtBoxCtrlGrp1.AssociateLabelPadding = 0
        Me.qtxtBoxCtrlGrp1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBoxCtrlGrp1.AssociateLabelText = Nothing
        Me.qtxtBoxCtrlGrp1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxCtrlGrp1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxCtrlGrp1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBoxCtrlGrp1.ChangeBackColorOnFocus = True
        Me.qtxtBoxCtrlGrp1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Standard
        Me.qtxtBoxCtrlGrp1.Editable = True
        Me.qtxtBoxCtrlGrp1.EnforceLowerCase = False
        Me.qtxtBoxCtrlGrp1.EnforceNormalCase = False
        Me.qtxtBoxCtrlGrp1.EnforceUpperCase = True
        Me.qtxtBoxCtrlGrp1.HasAssociateLabel = False
        Me.qtxtBoxCtrlGrp1.Location = New System.Drawing.Point(157, 149)
        Me.qtxtBoxCtrlGrp1.MaxLength = 4
        Me.qtxtBoxCtrlGrp1.MoneyPrecision = 2
        Me.qtxtBoxCtrlGrp1.Name = "qtxtBoxCtrlGrp1"
        Me.qtxtBoxCtrlGrp1.Size = New System.Drawing.Size(38, 20)
        Me.qtxtBoxCtrlGrp1.TabIndex = 5
        '
        'qlblCtrlGrp
        '
        Me.qlblCtrlGrp.AutoSize = True
        Me.qlblCtrlGrp.BorderColor = System.Drawing.Color.Blue
        Me.qlblCtrlGrp.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblCtrlGrp.BorderWidth = 1.3!
        Me.qlblCtrlGrp.Location = New System.Drawing.Point(79, 152)
        Me.qlblCtrlGrp.Name = "qlblCtrlGrp"
        Me.qlblCtrlGrp.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblCtrlGrp.Size = New System.Drawing.Size(72, 13)
        Me.qlblCtrlGrp.TabIndex = 6
        Me.qlblCtrlGrp.Text = "Control Group"
        Me.qlblCtrlGrp.WillDrawBorder = True
        '
        'qtxtBoxCtrlGrp2
        '
        Me.qtxtBoxCtrlGrp2.AllowNegativeNumbers = False
        Me.qtxtBoxCtrlGrp2.AssociateLabel = Nothing
        Me.qtxtBoxCtrlGrp2.AssociateLabelAutoSize = False
        Me.qtxtBoxCtrlGrp2.AssociateLabelHighlightOnFocus = False
        Me.qtxtBoxCtrlGrp2.AssociateLabelPadding = 0
        Me.qtxtBoxCtrlGrp2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBoxCtrlGrp2.AssociateLabelText = Nothing
        Me.qtxtBoxCtrlGrp2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxCtrlGrp2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxCtrlGrp2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBoxCtrlGrp2.ChangeBackColorOnFocus = True
        Me.qtxtBoxCtrlGrp2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Standard
        Me.qtxtBoxCtrlGrp2.Editable = True
        Me.qtxtBoxCtrlGrp2.EnforceLowerCase = False
        Me.qtxtBoxCtrlGrp2.EnforceNormalCase = False
        Me.qtxtBoxCtrlGrp2.EnforceUpperCase = True
        Me.qtxtBoxCtrlGrp2.HasAssociateLabel = False
        Me.qtxtBoxCtrlGrp2.Location = New System.Drawing.Point(201, 149)
        Me.qtxtBoxCtrlGrp2.MaxLength = 4
        Me.qtxtBoxCtrlGrp2.MoneyPrecision = 2
        Me.qtxtBoxCtrlGrp2.Name = "qtxtBoxCtrlGrp2"
        Me.qtxtBoxCtrlGrp2.Size = New System.Drawing.Size(38, 20)
        Me.qtxtBoxCtrlGrp2.TabIndex = 6
        '
        'qtxtBoxCtrlGrp3
        '
        Me.qtxtBoxCtrlGrp3.AllowNegativeNumbers = False
        Me.qtxtBoxCtrlGrp3.AssociateLabel = Nothing
        Me.qtxtBoxCtrlGrp3.AssociateLabelAutoSize = False
        Me.qtxtBoxCtrlGrp3.AssociateLabelHighlightOnFocus = False
        Me.qtxtBoxCtrlGrp3.AssociateLabelPadding = 0
        Me.qtxtBoxCtrlGrp3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBoxCtrlGrp3.AssociateLabelText = Nothing
        Me.qtxtBoxCtrlGrp3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxCtrlGrp3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxCtrlGrp3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBoxCtrlGrp3.ChangeBackColorOnFocus = True
        Me.qtxtBoxCtrlGrp3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Standard
        Me.qtxtBoxCtrlGrp3.Editable = True
        Me.qtxtBoxCtrlGrp3.EnforceLowerCase = False
        Me.qtxtBoxCtrlGrp3.EnforceNormalCase = False
        Me.qtxtBoxCtrlGrp3.EnforceUpperCase = True
        Me.qtxtBoxCtrlGrp3.HasAssociateLabel = False
        Me.qtxtBoxCtrlGrp3.Location = New System.Drawing.Point(245, 149)
        Me.qtxtBoxCtrlGrp3.MaxLength = 4
        Me.qtxtBoxCtrlGrp3.MoneyPrecision = 2
        Me.qtxtBoxCtrlGrp3.Name = "qtxtBoxCtrlGrp3"
        Me.qtxtBoxCtrlGrp3.Size = New System.Drawing.Size(38, 20)
        Me.qtxtBoxCtrlGrp3.TabIndex = 7
        '
        'qtxtBoxCtrlGrp4
        '
        Me.qtxtBoxCtrlGrp4.AllowNegativeNumbers = False
        Me.qtxtBoxCtrlGrp4.AssociateLabel = Nothing
        Me.qtxtBoxCtrlGrp4.AssociateLabelAutoSize = False
        Me.qtxtBoxCtrlGrp4.AssociateLabelHighlightOnFocus = False
        Me.qtxtBoxCtrlGrp4.AssociateLabelPadding = 0
        Me.qtxtBoxCtrlGrp4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBoxCtrlGrp4.AssociateLabelText = Nothing
        Me.qtxtBoxCtrlGrp4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxCtrlGrp4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxCtrlGrp4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBoxCtrlGrp4.ChangeBackColorOnFocus = True
        Me.qtxtBoxCtrlGrp4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Standard
        Me.qtxtBoxCtrlGrp4.Editable = True
        Me.qtxtBoxCtrlGrp4.EnforceLowerCase = False
        Me.qtxtBoxCtrlGrp4.EnforceNormalCase = False
        Me.qtxtBoxCtrlGrp4.EnforceUpperCase = True
        Me.qtxtBoxCtrlGrp4.HasAssociateLabel = False
        Me.qtxtBoxCtrlGrp4.Location = New System.Drawing.Point(289, 149)
        Me.qtxtBoxCtrlGrp4.MaxLength = 4
        Me.qtxtBoxCtrlGrp4.MoneyPrecision = 2
        Me.qtxtBoxCtrlGrp4.Name = "qtxtBoxCtrlGrp4"
        Me.qtxtBoxCtrlGrp4.Size = New System.Drawing.Size(38, 20)
        Me.qtxtBoxCtrlGrp4.TabIndex = 8
        '
        'qtxtBoxCtrlGrp5
        '
        Me.qtxtBoxCtrlGrp5.AllowNegativeNumbers = False
        Me.qtxtBoxCtrlGrp5.AssociateLabel = Nothing
        Me.qtxtBoxCtrlGrp5.AssociateLabelAutoSize = False
        Me.qtxtBoxCtrlGrp5.AssociateLabelHighlightOnFocus = False
        Me.qtxtBoxCtrlGrp5.AssociateLabelPadding = 0
        Me.qtxtBoxCtrlGrp5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBoxCtrlGrp5.AssociateLabelText = Nothing
        Me.qtxtBoxCtrlGrp5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxCtrlGrp5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxCtrlGrp5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBoxCtrlGrp5.ChangeBackColorOnFocus = True
        Me.qtxtBoxCtrlGrp5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Standard
        Me.qtxtBoxCtrlGrp5.Editable = True
        Me.qtxtBoxCtrlGrp5.EnforceLowerCase = False
        Me.qtxtBoxCtrlGrp5.EnforceNormalCase = False
        Me.qtxtBoxCtrlGrp5.EnforceUpperCase = True
        Me.qtxtBoxCtrlGrp5.HasAssociateLabel = False
        Me.qtxtBoxCtrlGrp5.Location = New System.Drawing.Point(333, 149)
        Me.qtxtBoxCtrlGrp5.MaxLength = 4
        Me.qtxtBoxCtrlGrp5.MoneyPrecision = 2
        Me.qtxtBoxCtrlGrp5.Name = "qtxtBoxCtrlGrp5"
        Me.qtxtBoxCtrlGrp5.Size = New System.Drawing.Size(38, 20)
        Me.qtxtBoxCtrlGrp5.TabIndex = 9
        '
        'qlblPayCode
        '
        Me.qlblPayCode.AutoSize = True
        Me.qlblPayCode.BorderColor = System.Drawing.Color.Blue
        Me.qlblPayCode.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblPayCode.BorderWidth = 1.3!
        Me.qlblPayCode.Location = New System.Drawing.Point(417, 152)
        Me.qlblPayCode.Name = "qlblPayCode"
        Me.qlblPayCode.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblPayCode.Size = New System.Drawing.Size(58, 13)
        Me.qlblPayCode.TabIndex = 12
        Me.qlblPayCode.Text = "Pay Codes"
        Me.qlblPayCode.WillDrawBorder = True
        '
        'qlblSSN
        '
        Me.qlblSSN.AutoSize = True
        Me.qlblSSN.BorderColor = System.Drawing.Color.Blue
        Me.qlblSSN.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblSSN.BorderWidth = 1.3!
        Me.qlblSSN.Location = New System.Drawing.Point(117, 204)
        Me.qlblSSN.Name = "qlblSSN"
        Me.qlblSSN.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblSSN.Size = New System.Drawing.Size(34, 13)
        Me.qlblSSN.TabIndex = 35
        Me.qlblSSN.Text = "SSNs"
        Me.qlblSSN.WillDrawBorder = True
        '
        'qtxtBoxPayCode1
        '
        Me.qtxtBoxPayCode1.AllowNegativeNumbers = False
        Me.qtxtBoxPayCode1.AssociateLabel = Nothing
        Me.qtxtBoxPayCode1.AssociateLabelAutoSize = False
        Me.qtxtBoxPayCode1.AssociateLabelHighlightOnFocus = False
        Me.qtxtBoxPayCode1.AssociateLabelPadding = 0
        Me.qtxtBoxPayCode1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBoxPayCode1.AssociateLabelText = Nothing
        Me.qtxtBoxPayCode1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxPayCode1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxPayCode1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBoxPayCode1.ChangeBackColorOnFocus = True
        Me.qtxtBoxPayCode1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Standard
        Me.qtxtBoxPayCode1.Editable = True
        Me.qtxtBoxPayCode1.EnforceLowerCase = False
        Me.qtxtBoxPayCode1.EnforceNormalCase = False
        Me.qtxtBoxPayCode1.EnforceUpperCase = False
        Me.qtxtBoxPayCode1.HasAssociateLabel = False
        Me.qtxtBoxPayCode1.Location = New System.Drawing.Point(481, 149)
        Me.qtxtBoxPayCode1.MaxLength = 2
        Me.qtxtBoxPayCode1.MoneyPrecision = 2
        Me.qtxtBoxPayCode1.Name = "qtxtBoxPayCode1"
        Me.qtxtBoxPayCode1.Size = New System.Drawing.Size(22, 20)
        Me.qtxtBoxPayCode1.TabIndex = 10
        '
        'qtxtBoxPayCode2
        '
        Me.qtxtBoxPayCode2.AllowNegativeNumbers = False
        Me.qtxtBoxPayCode2.AssociateLabel = Nothing
        Me.qtxtBoxPayCode2.AssociateLabelAutoSize = False
        Me.qtxtBoxPayCode2.AssociateLabelHighlightOnFocus = False
        Me.qtxtBoxPayCode2.AssociateLabelPadding = 0
        Me.qtxtBoxPayCode2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBoxPayCode2.AssociateLabelText = Nothing
        Me.qtxtBoxPayCode2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxPayCode2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxPayCode2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBoxPayCode2.ChangeBackColorOnFocus = True
        Me.qtxtBoxPayCode2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Standard
        Me.qtxtBoxPayCode2.Editable = True
        Me.qtxtBoxPayCode2.EnforceLowerCase = False
        Me.qtxtBoxPayCode2.EnforceNormalCase = False
        Me.qtxtBoxPayCode2.EnforceUpperCase = False
        Me.qtxtBoxPayCode2.HasAssociateLabel = False
        Me.qtxtBoxPayCode2.Location = New System.Drawing.Point(507, 149)
        Me.qtxtBoxPayCode2.MaxLength = 2
        Me.qtxtBoxPayCode2.MoneyPrecision = 2
        Me.qtxtBoxPayCode2.Name = "qtxtBoxPayCode2"
        Me.qtxtBoxPayCode2.Size = New System.Drawing.Size(22, 20)
        Me.qtxtBoxPayCode2.TabIndex = 11
        '
        'qtxtBoxPayCode3
        '
        Me.qtxtBoxPayCode3.AllowNegativeNumbers = False
        Me.qtxtBoxPayCode3.AssociateLabel = Nothing
        Me.qtxtBoxPayCode3.AssociateLabelAutoSize = False
        Me.qtxtBoxPayCode3.AssociateLabelHighlightOnFocus = False
        Me.qtxtBoxPayCode3.AssociateLabelPadding = 0
        Me.qtxtBoxPayCode3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBoxPayCode3.AssociateLabelText = Nothing
        Me.qtxtBoxPayCode3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxPayCode3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxPayCode3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBoxPayCode3.ChangeBackColorOnFocus = True
        Me.qtxtBoxPayCode3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Standard
        Me.qtxtBoxPayCode3.Editable = True
        Me.qtxtBoxPayCode3.EnforceLowerCase = False
        Me.qtxtBoxPayCode3.EnforceNormalCase = False
        Me.qtxtBoxPayCode3.EnforceUpperCase = False
        Me.qtxtBoxPayCode3.HasAssociateLabel = False
        Me.qtxtBoxPayCode3.Location = New System.Drawing.Point(532, 149)
        Me.qtxtBoxPayCode3.MaxLength = 2
        Me.qtxtBoxPayCode3.MoneyPrecision = 2
        Me.qtxtBoxPayCode3.Name = "qtxtBoxPayCode3"
        Me.qtxtBoxPayCode3.Size = New System.Drawing.Size(22, 20)
        Me.qtxtBoxPayCode3.TabIndex = 12
        '
        'qtxtBoxPayCode4
        '
        Me.qtxtBoxPayCode4.AllowNegativeNumbers = False
        Me.qtxtBoxPayCode4.AssociateLabel = Nothing
        Me.qtxtBoxPayCode4.AssociateLabelAutoSize = False
        Me.qtxtBoxPayCode4.AssociateLabelHighlightOnFocus = False
        Me.qtxtBoxPayCode4.AssociateLabelPadding = 0
        Me.qtxtBoxPayCode4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBoxPayCode4.AssociateLabelText = Nothing
        Me.qtxtBoxPayCode4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxPayCode4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxPayCode4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBoxPayCode4.ChangeBackColorOnFocus = True
        Me.qtxtBoxPayCode4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Standard
        Me.qtxtBoxPayCode4.Editable = True
        Me.qtxtBoxPayCode4.EnforceLowerCase = False
        Me.qtxtBoxPayCode4.EnforceNormalCase = False
        Me.qtxtBoxPayCode4.EnforceUpperCase = False
        Me.qtxtBoxPayCode4.HasAssociateLabel = False
        Me.qtxtBoxPayCode4.Location = New System.Drawing.Point(557, 149)
        Me.qtxtBoxPayCode4.MaxLength = 2
        Me.qtxtBoxPayCode4.MoneyPrecision = 2
        Me.qtxtBoxPayCode4.Name = "qtxtBoxPayCode4"
        Me.qtxtBoxPayCode4.Size = New System.Drawing.Size(22, 20)
        Me.qtxtBoxPayCode4.TabIndex = 13
        '
        'qtxtBoxPayCode5
        '
        Me.qtxtBoxPayCode5.AllowNegativeNumbers = False
        Me.qtxtBoxPayCode5.AssociateLabel = Nothing
        Me.qtxtBoxPayCode5.AssociateLabelAutoSize = False
        Me.qtxtBoxPayCode5.AssociateLabelHighlightOnFocus = False
        Me.qtxtBoxPayCode5.AssociateLabelPadding = 0
        Me.qtxtBoxPayCode5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBoxPayCode5.AssociateLabelText = Nothing
        Me.qtxtBoxPayCode5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxPayCode5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxPayCode5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBoxPayCode5.ChangeBackColorOnFocus = True
        Me.qtxtBoxPayCode5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Standard
        Me.qtxtBoxPayCode5.Editable = True
        Me.qtxtBoxPayCode5.EnforceLowerCase = False
        Me.qtxtBoxPayCode5.EnforceNormalCase = False
        Me.qtxtBoxPayCode5.EnforceUpperCase = False
        Me.qtxtBoxPayCode5.HasAssociateLabel = False
        Me.qtxtBoxPayCode5.Location = New System.Drawing.Point(582, 149)
        Me.qtxtBoxPayCode5.MaxLength = 2
        Me.qtxtBoxPayCode5.MoneyPrecision = 2
        Me.qtxtBoxPayCode5.Name = "qtxtBoxPayCode5"
        Me.qtxtBoxPayCode5.Size = New System.Drawing.Size(22, 20)
        Me.qtxtBoxPayCode5.TabIndex = 14
        '
        'qlblPayLocation
        '
        Me.qlblPayLocation.AutoSize = True
        Me.qlblPayLocation.BorderColor = System.Drawing.Color.Blue
        Me.qlblPayLocation.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblPayLocation.BorderWidth = 1.3!
        Me.qlblPayLocation.Location = New System.Drawing.Point(82, 178)
        Me.qlblPayLocation.Name = "qlblPayLocation"
        Me.qlblPayLocation.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblPayLocation.Size = New System.Drawing.Size(69, 13)
        Me.qlblPayLocation.TabIndex = 18
        Me.qlblPayLocation.Text = "Pay Location"
        Me.qlblPayLocation.WillDrawBorder = True
        '
        'qtxtBoxPayLocation1
        '
        Me.qtxtBoxPayLocation1.AllowNegativeNumbers = False
        Me.qtxtBoxPayLocation1.AssociateLabel = Nothing
        Me.qtxtBoxPayLocation1.AssociateLabelAutoSize = False
        Me.qtxtBoxPayLocation1.AssociateLabelHighlightOnFocus = False
        Me.qtxtBoxPayLocation1.AssociateLabelPadding = 0
        Me.qtxtBoxPayLocation1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBoxPayLocation1.AssociateLabelText = Nothing
        Me.qtxtBoxPayLocation1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxPayLocation1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxPayLocation1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBoxPayLocation1.ChangeBackColorOnFocus = True
        Me.qtxtBoxPayLocation1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Standard
        Me.qtxtBoxPayLocation1.Editable = True
        Me.qtxtBoxPayLocation1.EnforceLowerCase = False
        Me.qtxtBoxPayLocation1.EnforceNormalCase = False
        Me.qtxtBoxPayLocation1.EnforceUpperCase = False
        Me.qtxtBoxPayLocation1.HasAssociateLabel = False
        Me.qtxtBoxPayLocation1.Location = New System.Drawing.Point(157, 175)
        Me.qtxtBoxPayLocation1.MaxLength = 4
        Me.qtxtBoxPayLocation1.MoneyPrecision = 2
        Me.qtxtBoxPayLocation1.Name = "qtxtBoxPayLocation1"
        Me.qtxtBoxPayLocation1.Size = New System.Drawing.Size(38, 20)
        Me.qtxtBoxPayLocation1.TabIndex = 15
        '
        'qtxtBoxPayLocation2
        '
        Me.qtxtBoxPayLocation2.AllowNegativeNumbers = False
        Me.qtxtBoxPayLocation2.AssociateLabel = Nothing
        Me.qtxtBoxPayLocation2.AssociateLabelAutoSize = False
        Me.qtxtBoxPayLocation2.AssociateLabelHighlightOnFocus = False
        Me.qtxtBoxPayLocation2.AssociateLabelPadding = 0
        Me.qtxtBoxPayLocation2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBoxPayLocation2.AssociateLabelText = Nothing
        Me.qtxtBoxPayLocation2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxPayLocation2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxPayLocation2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBoxPayLocation2.ChangeBackColorOnFocus = True
        Me.qtxtBoxPayLocation2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Standard
        Me.qtxtBoxPayLocation2.Editable = True
        Me.qtxtBoxPayLocation2.EnforceLowerCase = False
        Me.qtxtBoxPayLocation2.EnforceNormalCase = False
        Me.qtxtBoxPayLocation2.EnforceUpperCase = False
        Me.qtxtBoxPayLocation2.HasAssociateLabel = False
        Me.qtxtBoxPayLocation2.Location = New System.Drawing.Point(201, 175)
        Me.qtxtBoxPayLocation2.MaxLength = 4
        Me.qtxtBoxPayLocation2.MoneyPrecision = 2
        Me.qtxtBoxPayLocation2.Name = "qtxtBoxPayLocation2"
        Me.qtxtBoxPayLocation2.Size = New System.Drawing.Size(38, 20)
        Me.qtxtBoxPayLocation2.TabIndex = 16
        '
        'qtxtBoxPayLocation3
        '
        Me.qtxtBoxPayLocation3.AllowNegativeNumbers = False
        Me.qtxtBoxPayLocation3.AssociateLabel = Nothing
        Me.qtxtBoxPayLocation3.AssociateLabelAutoSize = False
        Me.qtxtBoxPayLocation3.AssociateLabelHighlightOnFocus = False
        Me.qtxtBoxPayLocation3.AssociateLabelPadding = 0
        Me.qtxtBoxPayLocation3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBoxPayLocation3.AssociateLabelText = Nothing
        Me.qtxtBoxPayLocation3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxPayLocation3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxPayLocation3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBoxPayLocation3.ChangeBackColorOnFocus = True
        Me.qtxtBoxPayLocation3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Standard
        Me.qtxtBoxPayLocation3.Editable = True
        Me.qtxtBoxPayLocation3.EnforceLowerCase = False
        Me.qtxtBoxPayLocation3.EnforceNormalCase = False
        Me.qtxtBoxPayLocation3.EnforceUpperCase = False
        Me.qtxtBoxPayLocation3.HasAssociateLabel = False
        Me.qtxtBoxPayLocation3.Location = New System.Drawing.Point(245, 175)
        Me.qtxtBoxPayLocation3.MaxLength = 4
        Me.qtxtBoxPayLocation3.MoneyPrecision = 2
        Me.qtxtBoxPayLocation3.Name = "qtxtBoxPayLocation3"
        Me.qtxtBoxPayLocation3.Size = New System.Drawing.Size(38, 20)
        Me.qtxtBoxPayLocation3.TabIndex = 17
        '
        'qtxtBoxPayLocation4
        '
        Me.qtxtBoxPayLocation4.AllowNegativeNumbers = False
        Me.qtxtBoxPayLocation4.AssociateLabel = Nothing
        Me.qtxtBoxPayLocation4.AssociateLabelAutoSize = False
        Me.qtxtBoxPayLocation4.AssociateLabelHighlightOnFocus = False
        Me.qtxtBoxPayLocation4.AssociateLabelPadding = 0
        Me.qtxtBoxPayLocation4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBoxPayLocation4.AssociateLabelText = Nothing
        Me.qtxtBoxPayLocation4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxPayLocation4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxPayLocation4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBoxPayLocation4.ChangeBackColorOnFocus = True
        Me.qtxtBoxPayLocation4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Standard
        Me.qtxtBoxPayLocation4.Editable = True
        Me.qtxtBoxPayLocation4.EnforceLowerCase = False
        Me.qtxtBoxPayLocation4.EnforceNormalCase = False
        Me.qtxtBoxPayLocation4.EnforceUpperCase = False
        Me.qtxtBoxPayLocation4.HasAssociateLabel = False
        Me.qtxtBoxPayLocation4.Location = New System.Drawing.Point(289, 175)
        Me.qtxtBoxPayLocation4.MaxLength = 4
        Me.qtxtBoxPayLocation4.MoneyPrecision = 2
        Me.qtxtBoxPayLocation4.Name = "qtxtBoxPayLocation4"
        Me.qtxtBoxPayLocation4.Size = New System.Drawing.Size(38, 20)
        Me.qtxtBoxPayLocation4.TabIndex = 18
        '
        'qtxtBoxRet5
        '
        Me.qtxtBoxRet5.AllowNegativeNumbers = False
        Me.qtxtBoxRet5.AssociateLabel = Nothing
        Me.qtxtBoxRet5.AssociateLabelAutoSize = False
        Me.qtxtBoxRet5.AssociateLabelHighlightOnFocus = False
        Me.qtxtBoxRet5.AssociateLabelPadding = 0
        Me.qtxtBoxRet5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBoxRet5.AssociateLabelText = Nothing
        Me.qtxtBoxRet5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxRet5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxRet5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBoxRet5.ChangeBackColorOnFocus = True
        Me.qtxtBoxRet5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Standard
        Me.qtxtBoxRet5.Editable = True
        Me.qtxtBoxRet5.EnforceLowerCase = False
        Me.qtxtBoxRet5.EnforceNormalCase = False
        Me.qtxtBoxRet5.EnforceUpperCase = False
        Me.qtxtBoxRet5.HasAssociateLabel = False
        Me.qtxtBoxRet5.Location = New System.Drawing.Point(582, 175)
        Me.qtxtBoxRet5.MaxLength = 2
        Me.qtxtBoxRet5.MoneyPrecision = 2
        Me.qtxtBoxRet5.Name = "qtxtBoxRet5"
        Me.qtxtBoxRet5.Size = New System.Drawing.Size(22, 20)
        Me.qtxtBoxRet5.TabIndex = 24
        '
        'qtxtBoxPayLocation5
        '
        Me.qtxtBoxPayLocation5.AllowNegativeNumbers = False
        Me.qtxtBoxPayLocation5.AssociateLabel = Nothing
        Me.qtxtBoxPayLocation5.AssociateLabelAutoSize = False
        Me.qtxtBoxPayLocation5.AssociateLabelHighlightOnFocus = False
        Me.qtxtBoxPayLocation5.AssociateLabelPadding = 0
        Me.qtxtBoxPayLocation5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBoxPayLocation5.AssociateLabelText = Nothing
        Me.qtxtBoxPayLocation5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxPayLocation5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxPayLocation5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBoxPayLocation5.ChangeBackColorOnFocus = True
        Me.qtxtBoxPayLocation5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Standard
        Me.qtxtBoxPayLocation5.Editable = True
        Me.qtxtBoxPayLocation5.EnforceLowerCase = False
        Me.qtxtBoxPayLocation5.EnforceNormalCase = False
        Me.qtxtBoxPayLocation5.EnforceUpperCase = False
        Me.qtxtBoxPayLocation5.HasAssociateLabel = False
        Me.qtxtBoxPayLocation5.Location = New System.Drawing.Point(333, 175)
        Me.qtxtBoxPayLocation5.MaxLength = 4
        Me.qtxtBoxPayLocation5.MoneyPrecision = 2
        Me.qtxtBoxPayLocation5.Name = "qtxtBoxPayLocation5"
        Me.qtxtBoxPayLocation5.Size = New System.Drawing.Size(38, 20)
        Me.qtxtBoxPayLocation5.TabIndex = 19
        '
        'qtxtBoxRet4
        '
        Me.qtxtBoxRet4.AllowNegativeNumbers = False
        Me.qtxtBoxRet4.AssociateLabel = Nothing
        Me.qtxtBoxRet4.AssociateLabelAutoSize = False
        Me.qtxtBoxRet4.AssociateLabelHighlightOnFocus = False
        Me.qtxtBoxRet4.AssociateLabelPadding = 0
        Me.qtxtBoxRet4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBoxRet4.AssociateLabelText = Nothing
        Me.qtxtBoxRet4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxRet4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxRet4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBoxRet4.ChangeBackColorOnFocus = True
        Me.qtxtBoxRet4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Standard
        Me.qtxtBoxRet4.Editable = True
        Me.qtxtBoxRet4.EnforceLowerCase = False
        Me.qtxtBoxRet4.EnforceNormalCase = False
        Me.qtxtBoxRet4.EnforceUpperCase = False
        Me.qtxtBoxRet4.HasAssociateLabel = False
        Me.qtxtBoxRet4.Location = New System.Drawing.Point(557, 175)
        Me.qtxtBoxRet4.MaxLength = 2
        Me.qtxtBoxRet4.MoneyPrecision = 2
        Me.qtxtBoxRet4.Name = "qtxtBoxRet4"
        Me.qtxtBoxRet4.Size = New System.Drawing.Size(22, 20)
        Me.qtxtBoxRet4.TabIndex = 23
        '
        'qlblRetSystem
        '
        Me.qlblRetSystem.AutoSize = True
        Me.qlblRetSystem.BorderColor = System.Drawing.Color.Blue
        Me.qlblRetSystem.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblRetSystem.BorderWidth = 1.3!
        Me.qlblRetSystem.Location = New System.Drawing.Point(412, 178)
        Me.qlblRetSystem.Name = "qlblRetSystem"
        Me.qlblRetSystem.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblRetSystem.Size = New System.Drawing.Size(61, 13)
        Me.qlblRetSystem.TabIndex = 24
        Me.qlblRetSystem.Text = "Ret System"
        Me.qlblRetSystem.WillDrawBorder = True
        '
        'qtxtBoxRet3
        '
        Me.qtxtBoxRet3.AllowNegativeNumbers = False
        Me.qtxtBoxRet3.AssociateLabel = Nothing
        Me.qtxtBoxRet3.AssociateLabelAutoSize = False
        Me.qtxtBoxRet3.AssociateLabelHighlightOnFocus = False
        Me.qtxtBoxRet3.AssociateLabelPadding = 0
        Me.qtxtBoxRet3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBoxRet3.AssociateLabelText = Nothing
        Me.qtxtBoxRet3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxRet3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxRet3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBoxRet3.ChangeBackColorOnFocus = True
        Me.qtxtBoxRet3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Standard
        Me.qtxtBoxRet3.Editable = True
        Me.qtxtBoxRet3.EnforceLowerCase = False
        Me.qtxtBoxRet3.EnforceNormalCase = False
        Me.qtxtBoxRet3.EnforceUpperCase = False
        Me.qtxtBoxRet3.HasAssociateLabel = False
        Me.qtxtBoxRet3.Location = New System.Drawing.Point(532, 175)
        Me.qtxtBoxRet3.MaxLength = 2
        Me.qtxtBoxRet3.MoneyPrecision = 2
        Me.qtxtBoxRet3.Name = "qtxtBoxRet3"
        Me.qtxtBoxRet3.Size = New System.Drawing.Size(22, 20)
        Me.qtxtBoxRet3.TabIndex = 22
        '
        'qtxtBoxRet1
        '
        Me.qtxtBoxRet1.AllowNegativeNumbers = False
        Me.qtxtBoxRet1.AssociateLabel = Nothing
        Me.qtxtBoxRet1.AssociateLabelAutoSize = False
        Me.qtxtBoxRet1.AssociateLabelHighlightOnFocus = False
        Me.qtxtBoxRet1.AssociateLabelPadding = 0
        Me.qtxtBoxRet1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBoxRet1.AssociateLabelText = Nothing
        Me.qtxtBoxRet1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxRet1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxRet1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBoxRet1.ChangeBackColorOnFocus = True
        Me.qtxtBoxRet1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Standard
        Me.qtxtBoxRet1.Editable = True
        Me.qtxtBoxRet1.EnforceLowerCase = False
        Me.qtxtBoxRet1.EnforceNormalCase = False
        Me.qtxtBoxRet1.EnforceUpperCase = False
        Me.qtxtBoxRet1.HasAssociateLabel = False
        Me.qtxtBoxRet1.Location = New System.Drawing.Point(479, 175)
        Me.qtxtBoxRet1.MaxLength = 2
        Me.qtxtBoxRet1.MoneyPrecision = 2
        Me.qtxtBoxRet1.Name = "qtxtBoxRet1"
        Me.qtxtBoxRet1.Size = New System.Drawing.Size(22, 20)
        Me.qtxtBoxRet1.TabIndex = 20
        '
        'qtxtBoxRet2
        '
        Me.qtxtBoxRet2.AllowNegativeNumbers = False
        Me.qtxtBoxRet2.AssociateLabel = Nothing
        Me.qtxtBoxRet2.AssociateLabelAutoSize = False
        Me.qtxtBoxRet2.AssociateLabelHighlightOnFocus = False
        Me.qtxtBoxRet2.AssociateLabelPadding = 0
        Me.qtxtBoxRet2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBoxRet2.AssociateLabelText = Nothing
        Me.qtxtBoxRet2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxRet2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxRet2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBoxRet2.ChangeBackColorOnFocus = True
        Me.qtxtBoxRet2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Standard
        Me.qtxtBoxRet2.Editable = True
        Me.qtxtBoxRet2.EnforceLowerCase = False
        Me.qtxtBoxRet2.EnforceNormalCase = False
        Me.qtxtBoxRet2.EnforceUpperCase = False
        Me.qtxtBoxRet2.HasAssociateLabel = False
        Me.qtxtBoxRet2.Location = New System.Drawing.Point(507, 175)
        Me.qtxtBoxRet2.MaxLength = 2
        Me.qtxtBoxRet2.MoneyPrecision = 2
        Me.qtxtBoxRet2.Name = "qtxtBoxRet2"
        Me.qtxtBoxRet2.Size = New System.Drawing.Size(22, 20)
        Me.qtxtBoxRet2.TabIndex = 21
        '
        'ucBENSUB
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qtbCntrlPaySub1)
        Me.Name = "ucBENSUB"
        Me.Size = New System.Drawing.Size(800, 656)
        Me.qtbCntrlPaySub1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.qgrdPaySchedules, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.qgrdNtPayroll, System.ComponentModel.ISupportInitialize).EndInit()
        Me.qgrpBxReport.ResumeLayout(False)
        Me.qgrpBxReport.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
