Partial Class ucBM0210
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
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
        Me.tabReportSelections = New System.Windows.Forms.TabPage()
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
        Me.qtxtVendor5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtVendor4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtVendor3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtVendor2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtVendor1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBxRpTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtMFlag = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtDFlag = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel42 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qbttnPlanRange = New System.Windows.Forms.Button()
        Me.TeltanorLabel41 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel40 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel39 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel38 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qbttnLevelCode = New System.Windows.Forms.Button()
        Me.TeltanorLabel8 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qbttnBenefitStatus = New System.Windows.Forms.Button()
        Me.qbttnPlanCode = New System.Windows.Forms.Button()
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel10 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel16 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel43 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel24 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qbttnRC = New System.Windows.Forms.Button()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel11 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel19 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbPrintDependents = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qbttnBU = New System.Windows.Forms.Button()
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbPosted = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbBxSort = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel6 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel21 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel22 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbCobra = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel23 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel26 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbPrintTotals = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel29 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qdatePlanCutoff = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.TeltanorLabel30 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel34 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel35 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel32 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbSection125 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbPrimary = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.tabctrlReports = New System.Windows.Forms.TabControl()
        Me.tabSSN.SuspendLayout()
        Me.tabReportSelections.SuspendLayout()
        Me.tabctrlReports.SuspendLayout()
        Me.SuspendLayout()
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
        Me.tabSSN.Size = New System.Drawing.Size(708, 406)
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
        Me.mskSSN20.TabIndex = 19
        Me.mskSSN20.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN19
        '
        Me.mskSSN19.Location = New System.Drawing.Point(272, 98)
        Me.mskSSN19.Mask = "000-00-0000"
        Me.mskSSN19.Name = "mskSSN19"
        Me.mskSSN19.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN19.TabIndex = 18
        Me.mskSSN19.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN18
        '
        Me.mskSSN18.Location = New System.Drawing.Point(192, 98)
        Me.mskSSN18.Mask = "000-00-0000"
        Me.mskSSN18.Name = "mskSSN18"
        Me.mskSSN18.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN18.TabIndex = 17
        Me.mskSSN18.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN17
        '
        Me.mskSSN17.Location = New System.Drawing.Point(112, 98)
        Me.mskSSN17.Mask = "000-00-0000"
        Me.mskSSN17.Name = "mskSSN17"
        Me.mskSSN17.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN17.TabIndex = 16
        Me.mskSSN17.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN16
        '
        Me.mskSSN16.Location = New System.Drawing.Point(32, 98)
        Me.mskSSN16.Mask = "000-00-0000"
        Me.mskSSN16.Name = "mskSSN16"
        Me.mskSSN16.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN16.TabIndex = 15
        Me.mskSSN16.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN15
        '
        Me.mskSSN15.Location = New System.Drawing.Point(352, 72)
        Me.mskSSN15.Mask = "000-00-0000"
        Me.mskSSN15.Name = "mskSSN15"
        Me.mskSSN15.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN15.TabIndex = 14
        Me.mskSSN15.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN14
        '
        Me.mskSSN14.Location = New System.Drawing.Point(272, 72)
        Me.mskSSN14.Mask = "000-00-0000"
        Me.mskSSN14.Name = "mskSSN14"
        Me.mskSSN14.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN14.TabIndex = 13
        Me.mskSSN14.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN13
        '
        Me.mskSSN13.Location = New System.Drawing.Point(192, 72)
        Me.mskSSN13.Mask = "000-00-0000"
        Me.mskSSN13.Name = "mskSSN13"
        Me.mskSSN13.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN13.TabIndex = 12
        Me.mskSSN13.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN12
        '
        Me.mskSSN12.Location = New System.Drawing.Point(112, 72)
        Me.mskSSN12.Mask = "000-00-0000"
        Me.mskSSN12.Name = "mskSSN12"
        Me.mskSSN12.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN12.TabIndex = 11
        Me.mskSSN12.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN11
        '
        Me.mskSSN11.Location = New System.Drawing.Point(32, 72)
        Me.mskSSN11.Mask = "000-00-0000"
        Me.mskSSN11.Name = "mskSSN11"
        Me.mskSSN11.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN11.TabIndex = 10
        Me.mskSSN11.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN10
        '
        Me.mskSSN10.Location = New System.Drawing.Point(352, 46)
        Me.mskSSN10.Mask = "000-00-0000"
        Me.mskSSN10.Name = "mskSSN10"
        Me.mskSSN10.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN10.TabIndex = 9
        Me.mskSSN10.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN9
        '
        Me.mskSSN9.Location = New System.Drawing.Point(272, 46)
        Me.mskSSN9.Mask = "000-00-0000"
        Me.mskSSN9.Name = "mskSSN9"
        Me.mskSSN9.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN9.TabIndex = 8
        Me.mskSSN9.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN8
        '
        Me.mskSSN8.Location = New System.Drawing.Point(192, 46)
        Me.mskSSN8.Mask = "000-00-0000"
        Me.mskSSN8.Name = "mskSSN8"
        Me.mskSSN8.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN8.TabIndex = 7
        Me.mskSSN8.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN7
        '
        Me.mskSSN7.Location = New System.Drawing.Point(112, 46)
        Me.mskSSN7.Mask = "000-00-0000"
        Me.mskSSN7.Name = "mskSSN7"
        Me.mskSSN7.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN7.TabIndex = 6
        Me.mskSSN7.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN6
        '
        Me.mskSSN6.Location = New System.Drawing.Point(32, 46)
        Me.mskSSN6.Mask = "000-00-0000"
        Me.mskSSN6.Name = "mskSSN6"
        Me.mskSSN6.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN6.TabIndex = 5
        Me.mskSSN6.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN5
        '
        Me.mskSSN5.Location = New System.Drawing.Point(352, 20)
        Me.mskSSN5.Mask = "000-00-0000"
        Me.mskSSN5.Name = "mskSSN5"
        Me.mskSSN5.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN5.TabIndex = 4
        Me.mskSSN5.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN4
        '
        Me.mskSSN4.Location = New System.Drawing.Point(272, 20)
        Me.mskSSN4.Mask = "000-00-0000"
        Me.mskSSN4.Name = "mskSSN4"
        Me.mskSSN4.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN4.TabIndex = 3
        Me.mskSSN4.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN3
        '
        Me.mskSSN3.Location = New System.Drawing.Point(192, 20)
        Me.mskSSN3.Mask = "000-00-0000"
        Me.mskSSN3.Name = "mskSSN3"
        Me.mskSSN3.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN3.TabIndex = 2
        Me.mskSSN3.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN2
        '
        Me.mskSSN2.Location = New System.Drawing.Point(112, 20)
        Me.mskSSN2.Mask = "000-00-0000"
        Me.mskSSN2.Name = "mskSSN2"
        Me.mskSSN2.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN2.TabIndex = 1
        Me.mskSSN2.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN1
        '
        Me.mskSSN1.Location = New System.Drawing.Point(32, 20)
        Me.mskSSN1.Mask = "000-00-0000"
        Me.mskSSN1.Name = "mskSSN1"
        Me.mskSSN1.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN1.TabIndex = 0
        Me.mskSSN1.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'tabReportSelections
        '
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
        Me.tabReportSelections.Controls.Add(Me.qtxtVendor5)
        Me.tabReportSelections.Controls.Add(Me.qtxtVendor4)
        Me.tabReportSelections.Controls.Add(Me.qtxtVendor3)
        Me.tabReportSelections.Controls.Add(Me.qtxtVendor2)
        Me.tabReportSelections.Controls.Add(Me.qtxtVendor1)
        Me.tabReportSelections.Controls.Add(Me.qtxtBxRpTitle)
        Me.tabReportSelections.Controls.Add(Me.qtxtMFlag)
        Me.tabReportSelections.Controls.Add(Me.qtxtDFlag)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel42)
        Me.tabReportSelections.Controls.Add(Me.qbttnPlanRange)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel41)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel40)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel39)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel38)
        Me.tabReportSelections.Controls.Add(Me.qbttnLevelCode)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel8)
        Me.tabReportSelections.Controls.Add(Me.qbttnBenefitStatus)
        Me.tabReportSelections.Controls.Add(Me.qbttnPlanCode)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel3)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel10)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel16)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel43)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel24)
        Me.tabReportSelections.Controls.Add(Me.qbttnRC)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel2)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel11)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel19)
        Me.tabReportSelections.Controls.Add(Me.qcmbPrintDependents)
        Me.tabReportSelections.Controls.Add(Me.qbttnBU)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel1)
        Me.tabReportSelections.Controls.Add(Me.qcmbPosted)
        Me.tabReportSelections.Controls.Add(Me.qcmbBxSort)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel6)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel21)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel22)
        Me.tabReportSelections.Controls.Add(Me.qcmbCobra)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel23)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel26)
        Me.tabReportSelections.Controls.Add(Me.qcmbPrintTotals)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel29)
        Me.tabReportSelections.Controls.Add(Me.qdatePlanCutoff)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel30)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel34)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel35)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel32)
        Me.tabReportSelections.Controls.Add(Me.qcmbSection125)
        Me.tabReportSelections.Controls.Add(Me.qcmbPrimary)
        Me.tabReportSelections.Location = New System.Drawing.Point(4, 22)
        Me.tabReportSelections.Name = "tabReportSelections"
        Me.tabReportSelections.Padding = New System.Windows.Forms.Padding(3)
        Me.tabReportSelections.Size = New System.Drawing.Size(708, 406)
        Me.tabReportSelections.TabIndex = 1
        Me.tabReportSelections.Text = "Report Selections"
        Me.tabReportSelections.UseVisualStyleBackColor = True
        '
        'qtxtPlan1
        '
        Me.qtxtPlan1.AllowNegativeNumbers = False
        Me.qtxtPlan1.AssociateLabel = Nothing
        Me.qtxtPlan1.AssociateLabelAutoSize = False
        Me.qtxtPlan1.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlan1.AssociateLabelPadding = 0
        Me.qtxtPlan1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopCenter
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
        Me.qtxtPlan1.Location = New System.Drawing.Point(125, 120)
        Me.qtxtPlan1.MaxLength = 4
        Me.qtxtPlan1.MoneyPrecision = 2
        Me.qtxtPlan1.Name = "qtxtPlan1"
        Me.qtxtPlan1.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlan1.TabIndex = 17
        '
        'qtxtPlanTo
        '
        Me.qtxtPlanTo.AllowNegativeNumbers = False
        Me.qtxtPlanTo.AssociateLabel = Nothing
        Me.qtxtPlanTo.AssociateLabelAutoSize = False
        Me.qtxtPlanTo.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlanTo.AssociateLabelPadding = 0
        Me.qtxtPlanTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopCenter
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
        Me.qtxtPlanTo.Location = New System.Drawing.Point(178, 179)
        Me.qtxtPlanTo.MaxLength = 4
        Me.qtxtPlanTo.MoneyPrecision = 2
        Me.qtxtPlanTo.Name = "qtxtPlanTo"
        Me.qtxtPlanTo.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlanTo.TabIndex = 28
        '
        'qtxtPlanFrom
        '
        Me.qtxtPlanFrom.AllowNegativeNumbers = False
        Me.qtxtPlanFrom.AssociateLabel = Nothing
        Me.qtxtPlanFrom.AssociateLabelAutoSize = False
        Me.qtxtPlanFrom.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlanFrom.AssociateLabelPadding = 0
        Me.qtxtPlanFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopCenter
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
        Me.qtxtPlanFrom.Location = New System.Drawing.Point(125, 179)
        Me.qtxtPlanFrom.MaxLength = 4
        Me.qtxtPlanFrom.MoneyPrecision = 2
        Me.qtxtPlanFrom.Name = "qtxtPlanFrom"
        Me.qtxtPlanFrom.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlanFrom.TabIndex = 27
        '
        'qtxtLevel5
        '
        Me.qtxtLevel5.AllowNegativeNumbers = False
        Me.qtxtLevel5.AssociateLabel = Nothing
        Me.qtxtLevel5.AssociateLabelAutoSize = False
        Me.qtxtLevel5.AssociateLabelHighlightOnFocus = False
        Me.qtxtLevel5.AssociateLabelPadding = 0
        Me.qtxtLevel5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopCenter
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
        Me.qtxtLevel5.Location = New System.Drawing.Point(603, 120)
        Me.qtxtLevel5.MaxLength = 4
        Me.qtxtLevel5.MoneyPrecision = 2
        Me.qtxtLevel5.Name = "qtxtLevel5"
        Me.qtxtLevel5.Size = New System.Drawing.Size(47, 20)
        Me.qtxtLevel5.TabIndex = 26
        '
        'qtxtPlan5
        '
        Me.qtxtPlan5.AllowNegativeNumbers = False
        Me.qtxtPlan5.AssociateLabel = Nothing
        Me.qtxtPlan5.AssociateLabelAutoSize = False
        Me.qtxtPlan5.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlan5.AssociateLabelPadding = 0
        Me.qtxtPlan5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopCenter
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
        Me.qtxtPlan5.Location = New System.Drawing.Point(550, 120)
        Me.qtxtPlan5.MaxLength = 4
        Me.qtxtPlan5.MoneyPrecision = 2
        Me.qtxtPlan5.Name = "qtxtPlan5"
        Me.qtxtPlan5.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlan5.TabIndex = 25
        '
        'qtxtLevel4
        '
        Me.qtxtLevel4.AllowNegativeNumbers = False
        Me.qtxtLevel4.AssociateLabel = Nothing
        Me.qtxtLevel4.AssociateLabelAutoSize = False
        Me.qtxtLevel4.AssociateLabelHighlightOnFocus = False
        Me.qtxtLevel4.AssociateLabelPadding = 0
        Me.qtxtLevel4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopCenter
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
        Me.qtxtLevel4.Location = New System.Drawing.Point(497, 120)
        Me.qtxtLevel4.MaxLength = 4
        Me.qtxtLevel4.MoneyPrecision = 2
        Me.qtxtLevel4.Name = "qtxtLevel4"
        Me.qtxtLevel4.Size = New System.Drawing.Size(47, 20)
        Me.qtxtLevel4.TabIndex = 24
        '
        'qtxtPlan4
        '
        Me.qtxtPlan4.AllowNegativeNumbers = False
        Me.qtxtPlan4.AssociateLabel = Nothing
        Me.qtxtPlan4.AssociateLabelAutoSize = False
        Me.qtxtPlan4.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlan4.AssociateLabelPadding = 0
        Me.qtxtPlan4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopCenter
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
        Me.qtxtPlan4.Location = New System.Drawing.Point(444, 120)
        Me.qtxtPlan4.MaxLength = 4
        Me.qtxtPlan4.MoneyPrecision = 2
        Me.qtxtPlan4.Name = "qtxtPlan4"
        Me.qtxtPlan4.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlan4.TabIndex = 23
        '
        'qtxtLevel3
        '
        Me.qtxtLevel3.AllowNegativeNumbers = False
        Me.qtxtLevel3.AssociateLabel = Nothing
        Me.qtxtLevel3.AssociateLabelAutoSize = False
        Me.qtxtLevel3.AssociateLabelHighlightOnFocus = False
        Me.qtxtLevel3.AssociateLabelPadding = 0
        Me.qtxtLevel3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopCenter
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
        Me.qtxtLevel3.Location = New System.Drawing.Point(390, 120)
        Me.qtxtLevel3.MaxLength = 4
        Me.qtxtLevel3.MoneyPrecision = 2
        Me.qtxtLevel3.Name = "qtxtLevel3"
        Me.qtxtLevel3.Size = New System.Drawing.Size(47, 20)
        Me.qtxtLevel3.TabIndex = 22
        '
        'qtxtPlan3
        '
        Me.qtxtPlan3.AllowNegativeNumbers = False
        Me.qtxtPlan3.AssociateLabel = Nothing
        Me.qtxtPlan3.AssociateLabelAutoSize = False
        Me.qtxtPlan3.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlan3.AssociateLabelPadding = 0
        Me.qtxtPlan3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopCenter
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
        Me.qtxtPlan3.Location = New System.Drawing.Point(337, 120)
        Me.qtxtPlan3.MaxLength = 4
        Me.qtxtPlan3.MoneyPrecision = 2
        Me.qtxtPlan3.Name = "qtxtPlan3"
        Me.qtxtPlan3.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlan3.TabIndex = 21
        '
        'qtxtLevel2
        '
        Me.qtxtLevel2.AllowNegativeNumbers = False
        Me.qtxtLevel2.AssociateLabel = Nothing
        Me.qtxtLevel2.AssociateLabelAutoSize = False
        Me.qtxtLevel2.AssociateLabelHighlightOnFocus = False
        Me.qtxtLevel2.AssociateLabelPadding = 0
        Me.qtxtLevel2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopCenter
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
        Me.qtxtLevel2.Location = New System.Drawing.Point(284, 120)
        Me.qtxtLevel2.MaxLength = 4
        Me.qtxtLevel2.MoneyPrecision = 2
        Me.qtxtLevel2.Name = "qtxtLevel2"
        Me.qtxtLevel2.Size = New System.Drawing.Size(47, 20)
        Me.qtxtLevel2.TabIndex = 20
        '
        'qtxtPlan2
        '
        Me.qtxtPlan2.AllowNegativeNumbers = False
        Me.qtxtPlan2.AssociateLabel = Nothing
        Me.qtxtPlan2.AssociateLabelAutoSize = False
        Me.qtxtPlan2.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlan2.AssociateLabelPadding = 0
        Me.qtxtPlan2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopCenter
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
        Me.qtxtPlan2.Location = New System.Drawing.Point(231, 120)
        Me.qtxtPlan2.MaxLength = 4
        Me.qtxtPlan2.MoneyPrecision = 2
        Me.qtxtPlan2.Name = "qtxtPlan2"
        Me.qtxtPlan2.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlan2.TabIndex = 19
        '
        'qtxtLevel1
        '
        Me.qtxtLevel1.AllowNegativeNumbers = False
        Me.qtxtLevel1.AssociateLabel = Nothing
        Me.qtxtLevel1.AssociateLabelAutoSize = False
        Me.qtxtLevel1.AssociateLabelHighlightOnFocus = False
        Me.qtxtLevel1.AssociateLabelPadding = 0
        Me.qtxtLevel1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopCenter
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
        Me.qtxtLevel1.Location = New System.Drawing.Point(178, 120)
        Me.qtxtLevel1.MaxLength = 4
        Me.qtxtLevel1.MoneyPrecision = 2
        Me.qtxtLevel1.Name = "qtxtLevel1"
        Me.qtxtLevel1.Size = New System.Drawing.Size(47, 20)
        Me.qtxtLevel1.TabIndex = 18
        '
        'qtxtBenefitStatus5
        '
        Me.qtxtBenefitStatus5.AllowNegativeNumbers = False
        Me.qtxtBenefitStatus5.AssociateLabel = Nothing
        Me.qtxtBenefitStatus5.AssociateLabelAutoSize = False
        Me.qtxtBenefitStatus5.AssociateLabelHighlightOnFocus = False
        Me.qtxtBenefitStatus5.AssociateLabelPadding = 0
        Me.qtxtBenefitStatus5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopCenter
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
        Me.qtxtBenefitStatus5.Location = New System.Drawing.Point(269, 94)
        Me.qtxtBenefitStatus5.MaxLength = 2
        Me.qtxtBenefitStatus5.MoneyPrecision = 2
        Me.qtxtBenefitStatus5.Name = "qtxtBenefitStatus5"
        Me.qtxtBenefitStatus5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBenefitStatus5.TabIndex = 16
        '
        'qtxtBenefitStatus4
        '
        Me.qtxtBenefitStatus4.AllowNegativeNumbers = False
        Me.qtxtBenefitStatus4.AssociateLabel = Nothing
        Me.qtxtBenefitStatus4.AssociateLabelAutoSize = False
        Me.qtxtBenefitStatus4.AssociateLabelHighlightOnFocus = False
        Me.qtxtBenefitStatus4.AssociateLabelPadding = 0
        Me.qtxtBenefitStatus4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopCenter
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
        Me.qtxtBenefitStatus4.Location = New System.Drawing.Point(233, 94)
        Me.qtxtBenefitStatus4.MaxLength = 2
        Me.qtxtBenefitStatus4.MoneyPrecision = 2
        Me.qtxtBenefitStatus4.Name = "qtxtBenefitStatus4"
        Me.qtxtBenefitStatus4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBenefitStatus4.TabIndex = 15
        '
        'qtxtBenefitStatus3
        '
        Me.qtxtBenefitStatus3.AcceptsReturn = True
        Me.qtxtBenefitStatus3.AllowNegativeNumbers = False
        Me.qtxtBenefitStatus3.AssociateLabel = Nothing
        Me.qtxtBenefitStatus3.AssociateLabelAutoSize = False
        Me.qtxtBenefitStatus3.AssociateLabelHighlightOnFocus = False
        Me.qtxtBenefitStatus3.AssociateLabelPadding = 0
        Me.qtxtBenefitStatus3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopCenter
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
        Me.qtxtBenefitStatus3.Location = New System.Drawing.Point(197, 94)
        Me.qtxtBenefitStatus3.MaxLength = 2
        Me.qtxtBenefitStatus3.MoneyPrecision = 2
        Me.qtxtBenefitStatus3.Name = "qtxtBenefitStatus3"
        Me.qtxtBenefitStatus3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBenefitStatus3.TabIndex = 14
        '
        'qtxtBenefitStatus2
        '
        Me.qtxtBenefitStatus2.AllowNegativeNumbers = False
        Me.qtxtBenefitStatus2.AssociateLabel = Nothing
        Me.qtxtBenefitStatus2.AssociateLabelAutoSize = False
        Me.qtxtBenefitStatus2.AssociateLabelHighlightOnFocus = False
        Me.qtxtBenefitStatus2.AssociateLabelPadding = 0
        Me.qtxtBenefitStatus2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopCenter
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
        Me.qtxtBenefitStatus2.Location = New System.Drawing.Point(161, 94)
        Me.qtxtBenefitStatus2.MaxLength = 2
        Me.qtxtBenefitStatus2.MoneyPrecision = 2
        Me.qtxtBenefitStatus2.Name = "qtxtBenefitStatus2"
        Me.qtxtBenefitStatus2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBenefitStatus2.TabIndex = 13
        '
        'qtxtBenefitStatus1
        '
        Me.qtxtBenefitStatus1.AllowNegativeNumbers = False
        Me.qtxtBenefitStatus1.AssociateLabel = Nothing
        Me.qtxtBenefitStatus1.AssociateLabelAutoSize = False
        Me.qtxtBenefitStatus1.AssociateLabelHighlightOnFocus = False
        Me.qtxtBenefitStatus1.AssociateLabelPadding = 0
        Me.qtxtBenefitStatus1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopCenter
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
        Me.qtxtBenefitStatus1.Location = New System.Drawing.Point(125, 94)
        Me.qtxtBenefitStatus1.MaxLength = 2
        Me.qtxtBenefitStatus1.MoneyPrecision = 2
        Me.qtxtBenefitStatus1.Name = "qtxtBenefitStatus1"
        Me.qtxtBenefitStatus1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBenefitStatus1.TabIndex = 12
        '
        'qtxtRC5
        '
        Me.qtxtRC5.AllowNegativeNumbers = False
        Me.qtxtRC5.AssociateLabel = Nothing
        Me.qtxtRC5.AssociateLabelAutoSize = False
        Me.qtxtRC5.AssociateLabelHighlightOnFocus = False
        Me.qtxtRC5.AssociateLabelPadding = 0
        Me.qtxtRC5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopCenter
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
        Me.qtxtRC5.Location = New System.Drawing.Point(572, 62)
        Me.qtxtRC5.MaxLength = 2
        Me.qtxtRC5.MoneyPrecision = 2
        Me.qtxtRC5.Name = "qtxtRC5"
        Me.qtxtRC5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtRC5.TabIndex = 11
        '
        'qtxtRC4
        '
        Me.qtxtRC4.AllowNegativeNumbers = False
        Me.qtxtRC4.AssociateLabel = Nothing
        Me.qtxtRC4.AssociateLabelAutoSize = False
        Me.qtxtRC4.AssociateLabelHighlightOnFocus = False
        Me.qtxtRC4.AssociateLabelPadding = 0
        Me.qtxtRC4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopCenter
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
        Me.qtxtRC4.Location = New System.Drawing.Point(536, 62)
        Me.qtxtRC4.MaxLength = 2
        Me.qtxtRC4.MoneyPrecision = 2
        Me.qtxtRC4.Name = "qtxtRC4"
        Me.qtxtRC4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtRC4.TabIndex = 10
        '
        'qtxtRC3
        '
        Me.qtxtRC3.AcceptsReturn = True
        Me.qtxtRC3.AllowNegativeNumbers = False
        Me.qtxtRC3.AssociateLabel = Nothing
        Me.qtxtRC3.AssociateLabelAutoSize = False
        Me.qtxtRC3.AssociateLabelHighlightOnFocus = False
        Me.qtxtRC3.AssociateLabelPadding = 0
        Me.qtxtRC3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopCenter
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
        Me.qtxtRC3.Location = New System.Drawing.Point(500, 62)
        Me.qtxtRC3.MaxLength = 2
        Me.qtxtRC3.MoneyPrecision = 2
        Me.qtxtRC3.Name = "qtxtRC3"
        Me.qtxtRC3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtRC3.TabIndex = 9
        '
        'qtxtRC2
        '
        Me.qtxtRC2.AllowNegativeNumbers = False
        Me.qtxtRC2.AssociateLabel = Nothing
        Me.qtxtRC2.AssociateLabelAutoSize = False
        Me.qtxtRC2.AssociateLabelHighlightOnFocus = False
        Me.qtxtRC2.AssociateLabelPadding = 0
        Me.qtxtRC2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopCenter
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
        Me.qtxtRC2.Location = New System.Drawing.Point(464, 62)
        Me.qtxtRC2.MaxLength = 2
        Me.qtxtRC2.MoneyPrecision = 2
        Me.qtxtRC2.Name = "qtxtRC2"
        Me.qtxtRC2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtRC2.TabIndex = 8
        '
        'qtxtRC1
        '
        Me.qtxtRC1.AllowNegativeNumbers = False
        Me.qtxtRC1.AssociateLabel = Nothing
        Me.qtxtRC1.AssociateLabelAutoSize = False
        Me.qtxtRC1.AssociateLabelHighlightOnFocus = False
        Me.qtxtRC1.AssociateLabelPadding = 0
        Me.qtxtRC1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopCenter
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
        Me.qtxtRC1.Location = New System.Drawing.Point(428, 62)
        Me.qtxtRC1.MaxLength = 2
        Me.qtxtRC1.MoneyPrecision = 2
        Me.qtxtRC1.Name = "qtxtRC1"
        Me.qtxtRC1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtRC1.TabIndex = 7
        '
        'qtxtBU5
        '
        Me.qtxtBU5.AllowNegativeNumbers = False
        Me.qtxtBU5.AssociateLabel = Nothing
        Me.qtxtBU5.AssociateLabelAutoSize = False
        Me.qtxtBU5.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU5.AssociateLabelPadding = 0
        Me.qtxtBU5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopCenter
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
        Me.qtxtBU5.Location = New System.Drawing.Point(270, 61)
        Me.qtxtBU5.MaxLength = 2
        Me.qtxtBU5.MoneyPrecision = 2
        Me.qtxtBU5.Name = "qtxtBU5"
        Me.qtxtBU5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU5.TabIndex = 6
        '
        'qtxtBU4
        '
        Me.qtxtBU4.AllowNegativeNumbers = False
        Me.qtxtBU4.AssociateLabel = Nothing
        Me.qtxtBU4.AssociateLabelAutoSize = False
        Me.qtxtBU4.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU4.AssociateLabelPadding = 0
        Me.qtxtBU4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopCenter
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
        Me.qtxtBU4.Location = New System.Drawing.Point(234, 61)
        Me.qtxtBU4.MaxLength = 2
        Me.qtxtBU4.MoneyPrecision = 2
        Me.qtxtBU4.Name = "qtxtBU4"
        Me.qtxtBU4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU4.TabIndex = 5
        '
        'qtxtBU3
        '
        Me.qtxtBU3.AcceptsReturn = True
        Me.qtxtBU3.AllowNegativeNumbers = False
        Me.qtxtBU3.AssociateLabel = Nothing
        Me.qtxtBU3.AssociateLabelAutoSize = False
        Me.qtxtBU3.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU3.AssociateLabelPadding = 0
        Me.qtxtBU3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopCenter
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
        Me.qtxtBU3.Location = New System.Drawing.Point(198, 61)
        Me.qtxtBU3.MaxLength = 2
        Me.qtxtBU3.MoneyPrecision = 2
        Me.qtxtBU3.Name = "qtxtBU3"
        Me.qtxtBU3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU3.TabIndex = 4
        '
        'qtxtBU2
        '
        Me.qtxtBU2.AllowNegativeNumbers = False
        Me.qtxtBU2.AssociateLabel = Nothing
        Me.qtxtBU2.AssociateLabelAutoSize = False
        Me.qtxtBU2.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU2.AssociateLabelPadding = 0
        Me.qtxtBU2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopCenter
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
        Me.qtxtBU2.Location = New System.Drawing.Point(162, 61)
        Me.qtxtBU2.MaxLength = 2
        Me.qtxtBU2.MoneyPrecision = 2
        Me.qtxtBU2.Name = "qtxtBU2"
        Me.qtxtBU2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU2.TabIndex = 3
        '
        'qtxtBU1
        '
        Me.qtxtBU1.AllowNegativeNumbers = False
        Me.qtxtBU1.AssociateLabel = Nothing
        Me.qtxtBU1.AssociateLabelAutoSize = False
        Me.qtxtBU1.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU1.AssociateLabelPadding = 0
        Me.qtxtBU1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopCenter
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
        Me.qtxtBU1.Location = New System.Drawing.Point(126, 61)
        Me.qtxtBU1.MaxLength = 2
        Me.qtxtBU1.MoneyPrecision = 2
        Me.qtxtBU1.Name = "qtxtBU1"
        Me.qtxtBU1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU1.TabIndex = 2
        '
        'qtxtVendor5
        '
        Me.qtxtVendor5.AllowNegativeNumbers = False
        Me.qtxtVendor5.AssociateLabel = Nothing
        Me.qtxtVendor5.AssociateLabelAutoSize = False
        Me.qtxtVendor5.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendor5.AssociateLabelPadding = 0
        Me.qtxtVendor5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopCenter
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
        Me.qtxtVendor5.Location = New System.Drawing.Point(433, 205)
        Me.qtxtVendor5.MaxLength = 6
        Me.qtxtVendor5.MoneyPrecision = 2
        Me.qtxtVendor5.Name = "qtxtVendor5"
        Me.qtxtVendor5.Size = New System.Drawing.Size(62, 20)
        Me.qtxtVendor5.TabIndex = 33
        '
        'qtxtVendor4
        '
        Me.qtxtVendor4.AllowNegativeNumbers = False
        Me.qtxtVendor4.AssociateLabel = Nothing
        Me.qtxtVendor4.AssociateLabelAutoSize = False
        Me.qtxtVendor4.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendor4.AssociateLabelPadding = 0
        Me.qtxtVendor4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopCenter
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
        Me.qtxtVendor4.Location = New System.Drawing.Point(350, 205)
        Me.qtxtVendor4.MaxLength = 6
        Me.qtxtVendor4.MoneyPrecision = 2
        Me.qtxtVendor4.Name = "qtxtVendor4"
        Me.qtxtVendor4.Size = New System.Drawing.Size(62, 20)
        Me.qtxtVendor4.TabIndex = 32
        '
        'qtxtVendor3
        '
        Me.qtxtVendor3.AllowNegativeNumbers = False
        Me.qtxtVendor3.AssociateLabel = Nothing
        Me.qtxtVendor3.AssociateLabelAutoSize = False
        Me.qtxtVendor3.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendor3.AssociateLabelPadding = 0
        Me.qtxtVendor3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopCenter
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
        Me.qtxtVendor3.Location = New System.Drawing.Point(267, 205)
        Me.qtxtVendor3.MaxLength = 6
        Me.qtxtVendor3.MoneyPrecision = 2
        Me.qtxtVendor3.Name = "qtxtVendor3"
        Me.qtxtVendor3.Size = New System.Drawing.Size(62, 20)
        Me.qtxtVendor3.TabIndex = 31
        '
        'qtxtVendor2
        '
        Me.qtxtVendor2.AllowNegativeNumbers = False
        Me.qtxtVendor2.AssociateLabel = Nothing
        Me.qtxtVendor2.AssociateLabelAutoSize = False
        Me.qtxtVendor2.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendor2.AssociateLabelPadding = 0
        Me.qtxtVendor2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopCenter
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
        Me.qtxtVendor2.Location = New System.Drawing.Point(184, 205)
        Me.qtxtVendor2.MaxLength = 6
        Me.qtxtVendor2.MoneyPrecision = 2
        Me.qtxtVendor2.Name = "qtxtVendor2"
        Me.qtxtVendor2.Size = New System.Drawing.Size(62, 20)
        Me.qtxtVendor2.TabIndex = 30
        '
        'qtxtVendor1
        '
        Me.qtxtVendor1.AllowNegativeNumbers = False
        Me.qtxtVendor1.AssociateLabel = Nothing
        Me.qtxtVendor1.AssociateLabelAutoSize = False
        Me.qtxtVendor1.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendor1.AssociateLabelPadding = 0
        Me.qtxtVendor1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopCenter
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
        Me.qtxtVendor1.Location = New System.Drawing.Point(104, 205)
        Me.qtxtVendor1.MaxLength = 6
        Me.qtxtVendor1.MoneyPrecision = 2
        Me.qtxtVendor1.Name = "qtxtVendor1"
        Me.qtxtVendor1.Size = New System.Drawing.Size(62, 20)
        Me.qtxtVendor1.TabIndex = 29
        '
        'qtxtBxRpTitle
        '
        Me.qtxtBxRpTitle.AllowNegativeNumbers = False
        Me.qtxtBxRpTitle.AssociateLabel = Nothing
        Me.qtxtBxRpTitle.AssociateLabelAutoSize = False
        Me.qtxtBxRpTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxRpTitle.AssociateLabelPadding = 0
        Me.qtxtBxRpTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopCenter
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
        Me.qtxtBxRpTitle.Location = New System.Drawing.Point(103, 6)
        Me.qtxtBxRpTitle.MaxLength = 30
        Me.qtxtBxRpTitle.MoneyPrecision = 2
        Me.qtxtBxRpTitle.Name = "qtxtBxRpTitle"
        Me.qtxtBxRpTitle.Size = New System.Drawing.Size(460, 20)
        Me.qtxtBxRpTitle.TabIndex = 0
        '
        'qtxtMFlag
        '
        Me.qtxtMFlag.AcceptsReturn = True
        Me.qtxtMFlag.AllowNegativeNumbers = False
        Me.qtxtMFlag.AssociateLabel = Nothing
        Me.qtxtMFlag.AssociateLabelAutoSize = False
        Me.qtxtMFlag.AssociateLabelHighlightOnFocus = False
        Me.qtxtMFlag.AssociateLabelPadding = 0
        Me.qtxtMFlag.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopCenter
        Me.qtxtMFlag.AssociateLabelText = Nothing
        Me.qtxtMFlag.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtMFlag.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtMFlag.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtMFlag.ChangeBackColorOnFocus = True
        Me.qtxtMFlag.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtMFlag.Editable = True
        Me.qtxtMFlag.EnforceLowerCase = False
        Me.qtxtMFlag.EnforceNormalCase = False
        Me.qtxtMFlag.EnforceUpperCase = False
        Me.qtxtMFlag.HasAssociateLabel = False
        Me.qtxtMFlag.Location = New System.Drawing.Point(105, 289)
        Me.qtxtMFlag.MaxLength = 2
        Me.qtxtMFlag.MoneyPrecision = 2
        Me.qtxtMFlag.Name = "qtxtMFlag"
        Me.qtxtMFlag.Size = New System.Drawing.Size(30, 20)
        Me.qtxtMFlag.TabIndex = 38
        '
        'qtxtDFlag
        '
        Me.qtxtDFlag.AcceptsReturn = True
        Me.qtxtDFlag.AllowNegativeNumbers = False
        Me.qtxtDFlag.AssociateLabel = Nothing
        Me.qtxtDFlag.AssociateLabelAutoSize = False
        Me.qtxtDFlag.AssociateLabelHighlightOnFocus = False
        Me.qtxtDFlag.AssociateLabelPadding = 0
        Me.qtxtDFlag.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopCenter
        Me.qtxtDFlag.AssociateLabelText = Nothing
        Me.qtxtDFlag.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDFlag.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDFlag.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDFlag.ChangeBackColorOnFocus = True
        Me.qtxtDFlag.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtDFlag.Editable = True
        Me.qtxtDFlag.EnforceLowerCase = False
        Me.qtxtDFlag.EnforceNormalCase = False
        Me.qtxtDFlag.EnforceUpperCase = False
        Me.qtxtDFlag.HasAssociateLabel = False
        Me.qtxtDFlag.Location = New System.Drawing.Point(202, 289)
        Me.qtxtDFlag.MaxLength = 1
        Me.qtxtDFlag.MoneyPrecision = 2
        Me.qtxtDFlag.Name = "qtxtDFlag"
        Me.qtxtDFlag.Size = New System.Drawing.Size(30, 20)
        Me.qtxtDFlag.TabIndex = 39
        '
        'TeltanorLabel42
        '
        Me.TeltanorLabel42.AutoSize = True
        Me.TeltanorLabel42.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel42.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel42.BorderWidth = 1.3!
        Me.TeltanorLabel42.Location = New System.Drawing.Point(169, 182)
        Me.TeltanorLabel42.Name = "TeltanorLabel42"
        Me.TeltanorLabel42.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel42.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel42.TabIndex = 148
        Me.TeltanorLabel42.Text = "/"
        Me.TeltanorLabel42.WillDrawBorder = True
        '
        'qbttnPlanRange
        '
        Me.qbttnPlanRange.Location = New System.Drawing.Point(26, 175)
        Me.qbttnPlanRange.Name = "qbttnPlanRange"
        Me.qbttnPlanRange.Size = New System.Drawing.Size(26, 26)
        Me.qbttnPlanRange.TabIndex = 147
        Me.qbttnPlanRange.UseVisualStyleBackColor = True
        '
        'TeltanorLabel41
        '
        Me.TeltanorLabel41.AutoSize = True
        Me.TeltanorLabel41.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel41.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel41.BorderWidth = 1.3!
        Me.TeltanorLabel41.Location = New System.Drawing.Point(594, 123)
        Me.TeltanorLabel41.Name = "TeltanorLabel41"
        Me.TeltanorLabel41.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel41.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel41.TabIndex = 144
        Me.TeltanorLabel41.Text = "/"
        Me.TeltanorLabel41.WillDrawBorder = True
        '
        'TeltanorLabel40
        '
        Me.TeltanorLabel40.AutoSize = True
        Me.TeltanorLabel40.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel40.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel40.BorderWidth = 1.3!
        Me.TeltanorLabel40.Location = New System.Drawing.Point(488, 123)
        Me.TeltanorLabel40.Name = "TeltanorLabel40"
        Me.TeltanorLabel40.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel40.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel40.TabIndex = 141
        Me.TeltanorLabel40.Text = "/"
        Me.TeltanorLabel40.WillDrawBorder = True
        '
        'TeltanorLabel39
        '
        Me.TeltanorLabel39.AutoSize = True
        Me.TeltanorLabel39.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel39.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel39.BorderWidth = 1.3!
        Me.TeltanorLabel39.Location = New System.Drawing.Point(381, 123)
        Me.TeltanorLabel39.Name = "TeltanorLabel39"
        Me.TeltanorLabel39.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel39.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel39.TabIndex = 138
        Me.TeltanorLabel39.Text = "/"
        Me.TeltanorLabel39.WillDrawBorder = True
        '
        'TeltanorLabel38
        '
        Me.TeltanorLabel38.AutoSize = True
        Me.TeltanorLabel38.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel38.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel38.BorderWidth = 1.3!
        Me.TeltanorLabel38.Location = New System.Drawing.Point(275, 123)
        Me.TeltanorLabel38.Name = "TeltanorLabel38"
        Me.TeltanorLabel38.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel38.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel38.TabIndex = 135
        Me.TeltanorLabel38.Text = "/"
        Me.TeltanorLabel38.WillDrawBorder = True
        '
        'qbttnLevelCode
        '
        Me.qbttnLevelCode.Location = New System.Drawing.Point(276, 147)
        Me.qbttnLevelCode.Name = "qbttnLevelCode"
        Me.qbttnLevelCode.Size = New System.Drawing.Size(26, 26)
        Me.qbttnLevelCode.TabIndex = 133
        Me.qbttnLevelCode.UseVisualStyleBackColor = True
        '
        'TeltanorLabel8
        '
        Me.TeltanorLabel8.AutoSize = True
        Me.TeltanorLabel8.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel8.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel8.BorderWidth = 1.3!
        Me.TeltanorLabel8.Location = New System.Drawing.Point(176, 154)
        Me.TeltanorLabel8.Name = "TeltanorLabel8"
        Me.TeltanorLabel8.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel8.Size = New System.Drawing.Size(94, 13)
        Me.TeltanorLabel8.TabIndex = 132
        Me.TeltanorLabel8.Text = "Select Level Code"
        Me.TeltanorLabel8.WillDrawBorder = True
        '
        'qbttnBenefitStatus
        '
        Me.qbttnBenefitStatus.Location = New System.Drawing.Point(11, 90)
        Me.qbttnBenefitStatus.Name = "qbttnBenefitStatus"
        Me.qbttnBenefitStatus.Size = New System.Drawing.Size(26, 26)
        Me.qbttnBenefitStatus.TabIndex = 98
        Me.qbttnBenefitStatus.UseVisualStyleBackColor = True
        '
        'qbttnPlanCode
        '
        Me.qbttnPlanCode.Location = New System.Drawing.Point(134, 147)
        Me.qbttnPlanCode.Name = "qbttnPlanCode"
        Me.qbttnPlanCode.Size = New System.Drawing.Size(26, 26)
        Me.qbttnPlanCode.TabIndex = 130
        Me.qbttnPlanCode.UseVisualStyleBackColor = True
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.AutoSize = True
        Me.TeltanorLabel3.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel3.BorderWidth = 1.3!
        Me.TeltanorLabel3.Location = New System.Drawing.Point(29, 154)
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.Size = New System.Drawing.Size(89, 13)
        Me.TeltanorLabel3.TabIndex = 129
        Me.TeltanorLabel3.Text = "Select Plan Code"
        Me.TeltanorLabel3.WillDrawBorder = True
        '
        'TeltanorLabel10
        '
        Me.TeltanorLabel10.AutoSize = True
        Me.TeltanorLabel10.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel10.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel10.BorderWidth = 1.3!
        Me.TeltanorLabel10.Location = New System.Drawing.Point(58, 182)
        Me.TeltanorLabel10.Name = "TeltanorLabel10"
        Me.TeltanorLabel10.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel10.Size = New System.Drawing.Size(63, 13)
        Me.TeltanorLabel10.TabIndex = 128
        Me.TeltanorLabel10.Text = "Plan Range"
        Me.TeltanorLabel10.WillDrawBorder = True
        '
        'TeltanorLabel16
        '
        Me.TeltanorLabel16.AutoSize = True
        Me.TeltanorLabel16.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel16.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel16.BorderWidth = 1.3!
        Me.TeltanorLabel16.Location = New System.Drawing.Point(169, 123)
        Me.TeltanorLabel16.Name = "TeltanorLabel16"
        Me.TeltanorLabel16.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel16.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel16.TabIndex = 127
        Me.TeltanorLabel16.Text = "/"
        Me.TeltanorLabel16.WillDrawBorder = True
        '
        'TeltanorLabel43
        '
        Me.TeltanorLabel43.AutoSize = True
        Me.TeltanorLabel43.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel43.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel43.BorderWidth = 1.3!
        Me.TeltanorLabel43.Location = New System.Drawing.Point(31, 123)
        Me.TeltanorLabel43.Name = "TeltanorLabel43"
        Me.TeltanorLabel43.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel43.Size = New System.Drawing.Size(87, 13)
        Me.TeltanorLabel43.TabIndex = 126
        Me.TeltanorLabel43.Text = "Plan Code/Level"
        Me.TeltanorLabel43.WillDrawBorder = True
        '
        'TeltanorLabel24
        '
        Me.TeltanorLabel24.AutoSize = True
        Me.TeltanorLabel24.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel24.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel24.BorderWidth = 1.3!
        Me.TeltanorLabel24.Location = New System.Drawing.Point(49, 97)
        Me.TeltanorLabel24.Name = "TeltanorLabel24"
        Me.TeltanorLabel24.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel24.Size = New System.Drawing.Size(73, 13)
        Me.TeltanorLabel24.TabIndex = 92
        Me.TeltanorLabel24.Text = "Benefit Status"
        Me.TeltanorLabel24.WillDrawBorder = True
        '
        'qbttnRC
        '
        Me.qbttnRC.Location = New System.Drawing.Point(324, 58)
        Me.qbttnRC.Name = "qbttnRC"
        Me.qbttnRC.Size = New System.Drawing.Size(26, 26)
        Me.qbttnRC.TabIndex = 86
        Me.qbttnRC.UseVisualStyleBackColor = True
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = True
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = 1.3!
        Me.TeltanorLabel2.Location = New System.Drawing.Point(356, 65)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(67, 13)
        Me.TeltanorLabel2.TabIndex = 80
        Me.TeltanorLabel2.Text = "Report Code"
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'TeltanorLabel11
        '
        Me.TeltanorLabel11.AutoSize = True
        Me.TeltanorLabel11.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel11.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel11.BorderWidth = 1.3!
        Me.TeltanorLabel11.Location = New System.Drawing.Point(11, 345)
        Me.TeltanorLabel11.Name = "TeltanorLabel11"
        Me.TeltanorLabel11.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel11.Size = New System.Drawing.Size(89, 13)
        Me.TeltanorLabel11.TabIndex = 34
        Me.TeltanorLabel11.Text = "Print Dependents"
        Me.TeltanorLabel11.WillDrawBorder = True
        '
        'TeltanorLabel19
        '
        Me.TeltanorLabel19.AutoSize = True
        Me.TeltanorLabel19.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel19.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel19.BorderWidth = 1.3!
        Me.TeltanorLabel19.Location = New System.Drawing.Point(34, 372)
        Me.TeltanorLabel19.Name = "TeltanorLabel19"
        Me.TeltanorLabel19.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel19.Size = New System.Drawing.Size(60, 13)
        Me.TeltanorLabel19.TabIndex = 30
        Me.TeltanorLabel19.Text = "Not Posted"
        Me.TeltanorLabel19.WillDrawBorder = True
        '
        'qcmbPrintDependents
        '
        Me.qcmbPrintDependents.AssociateLabel = Nothing
        Me.qcmbPrintDependents.AssociateLabelAutoSize = False
        Me.qcmbPrintDependents.AssociateLabelHighlightOnFocus = False
        Me.qcmbPrintDependents.AssociateLabelPadding = 0
        Me.qcmbPrintDependents.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopCenter
        Me.qcmbPrintDependents.AssociateLabelText = Nothing
        Me.qcmbPrintDependents.BackColor = System.Drawing.Color.White
        Me.qcmbPrintDependents.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbPrintDependents.Editable = True
        Me.qcmbPrintDependents.FormattingEnabled = True
        Me.qcmbPrintDependents.GrowOnGotFocus = False
        Me.qcmbPrintDependents.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbPrintDependents.HasAssociateLabel = False
        Me.qcmbPrintDependents.IsMasterFile = False
        Me.qcmbPrintDependents.Location = New System.Drawing.Point(103, 342)
        Me.qcmbPrintDependents.Name = "qcmbPrintDependents"
        Me.qcmbPrintDependents.Size = New System.Drawing.Size(53, 21)
        Me.qcmbPrintDependents.TabIndex = 41
        '
        'qbttnBU
        '
        Me.qbttnBU.Location = New System.Drawing.Point(11, 58)
        Me.qbttnBU.Name = "qbttnBU"
        Me.qbttnBU.Size = New System.Drawing.Size(26, 26)
        Me.qbttnBU.TabIndex = 74
        Me.qbttnBU.UseVisualStyleBackColor = True
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(39, 65)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(79, 13)
        Me.TeltanorLabel1.TabIndex = 73
        Me.TeltanorLabel1.Text = "Bargaining Unit"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'qcmbPosted
        '
        Me.qcmbPosted.AssociateLabel = Nothing
        Me.qcmbPosted.AssociateLabelAutoSize = False
        Me.qcmbPosted.AssociateLabelHighlightOnFocus = False
        Me.qcmbPosted.AssociateLabelPadding = 0
        Me.qcmbPosted.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopCenter
        Me.qcmbPosted.AssociateLabelText = Nothing
        Me.qcmbPosted.BackColor = System.Drawing.Color.White
        Me.qcmbPosted.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbPosted.Editable = True
        Me.qcmbPosted.FormattingEnabled = True
        Me.qcmbPosted.GrowOnGotFocus = False
        Me.qcmbPosted.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbPosted.HasAssociateLabel = False
        Me.qcmbPosted.IsMasterFile = False
        Me.qcmbPosted.Location = New System.Drawing.Point(103, 369)
        Me.qcmbPosted.Name = "qcmbPosted"
        Me.qcmbPosted.Size = New System.Drawing.Size(53, 21)
        Me.qcmbPosted.TabIndex = 42
        '
        'qcmbBxSort
        '
        Me.qcmbBxSort.AssociateLabel = Nothing
        Me.qcmbBxSort.AssociateLabelAutoSize = False
        Me.qcmbBxSort.AssociateLabelHighlightOnFocus = False
        Me.qcmbBxSort.AssociateLabelPadding = 0
        Me.qcmbBxSort.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopCenter
        Me.qcmbBxSort.AssociateLabelText = Nothing
        Me.qcmbBxSort.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbBxSort.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbBxSort.BackColor = System.Drawing.Color.White
        Me.qcmbBxSort.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBxSort.Editable = True
        Me.qcmbBxSort.FormattingEnabled = True
        Me.qcmbBxSort.GrowOnGotFocus = False
        Me.qcmbBxSort.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbBxSort.HasAssociateLabel = False
        Me.qcmbBxSort.IsMasterFile = False
        Me.qcmbBxSort.Items.AddRange(New Object() {"L - Leave group", "A - Alpha"})
        Me.qcmbBxSort.Location = New System.Drawing.Point(104, 33)
        Me.qcmbBxSort.Name = "qcmbBxSort"
        Me.qcmbBxSort.Size = New System.Drawing.Size(130, 21)
        Me.qcmbBxSort.TabIndex = 1
        '
        'TeltanorLabel6
        '
        Me.TeltanorLabel6.AutoSize = True
        Me.TeltanorLabel6.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel6.BorderWidth = 1.3!
        Me.TeltanorLabel6.Location = New System.Drawing.Point(11, 208)
        Me.TeltanorLabel6.Name = "TeltanorLabel6"
        Me.TeltanorLabel6.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.Size = New System.Drawing.Size(86, 13)
        Me.TeltanorLabel6.TabIndex = 66
        Me.TeltanorLabel6.Text = "Vendor Numbers"
        Me.TeltanorLabel6.WillDrawBorder = True
        '
        'TeltanorLabel21
        '
        Me.TeltanorLabel21.AutoSize = True
        Me.TeltanorLabel21.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel21.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel21.BorderWidth = 1.3!
        Me.TeltanorLabel21.Location = New System.Drawing.Point(56, 36)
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
        Me.TeltanorLabel22.Location = New System.Drawing.Point(34, 9)
        Me.TeltanorLabel22.Name = "TeltanorLabel22"
        Me.TeltanorLabel22.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.Size = New System.Drawing.Size(62, 13)
        Me.TeltanorLabel22.TabIndex = 57
        Me.TeltanorLabel22.Text = "Report Title"
        Me.TeltanorLabel22.WillDrawBorder = True
        '
        'qcmbCobra
        '
        Me.qcmbCobra.AssociateLabel = Nothing
        Me.qcmbCobra.AssociateLabelAutoSize = False
        Me.qcmbCobra.AssociateLabelHighlightOnFocus = False
        Me.qcmbCobra.AssociateLabelPadding = 0
        Me.qcmbCobra.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopCenter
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
        Me.qcmbCobra.Location = New System.Drawing.Point(337, 261)
        Me.qcmbCobra.Name = "qcmbCobra"
        Me.qcmbCobra.Size = New System.Drawing.Size(53, 21)
        Me.qcmbCobra.TabIndex = 37
        '
        'TeltanorLabel23
        '
        Me.TeltanorLabel23.AutoSize = True
        Me.TeltanorLabel23.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel23.BorderWidth = 1.3!
        Me.TeltanorLabel23.Location = New System.Drawing.Point(12, 235)
        Me.TeltanorLabel23.Name = "TeltanorLabel23"
        Me.TeltanorLabel23.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.Size = New System.Drawing.Size(85, 13)
        Me.TeltanorLabel23.TabIndex = 36
        Me.TeltanorLabel23.Text = "Plan Cutoff Date"
        Me.TeltanorLabel23.WillDrawBorder = True
        '
        'TeltanorLabel26
        '
        Me.TeltanorLabel26.AutoSize = True
        Me.TeltanorLabel26.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel26.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel26.BorderWidth = 1.3!
        Me.TeltanorLabel26.Location = New System.Drawing.Point(32, 318)
        Me.TeltanorLabel26.Name = "TeltanorLabel26"
        Me.TeltanorLabel26.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel26.Size = New System.Drawing.Size(60, 13)
        Me.TeltanorLabel26.TabIndex = 53
        Me.TeltanorLabel26.Text = "Print Totals"
        Me.TeltanorLabel26.WillDrawBorder = True
        '
        'qcmbPrintTotals
        '
        Me.qcmbPrintTotals.AssociateLabel = Nothing
        Me.qcmbPrintTotals.AssociateLabelAutoSize = False
        Me.qcmbPrintTotals.AssociateLabelHighlightOnFocus = False
        Me.qcmbPrintTotals.AssociateLabelPadding = 0
        Me.qcmbPrintTotals.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopCenter
        Me.qcmbPrintTotals.AssociateLabelText = Nothing
        Me.qcmbPrintTotals.BackColor = System.Drawing.Color.White
        Me.qcmbPrintTotals.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbPrintTotals.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbPrintTotals.Editable = True
        Me.qcmbPrintTotals.FormattingEnabled = True
        Me.qcmbPrintTotals.GrowOnGotFocus = False
        Me.qcmbPrintTotals.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbPrintTotals.HasAssociateLabel = False
        Me.qcmbPrintTotals.IsMasterFile = False
        Me.qcmbPrintTotals.Location = New System.Drawing.Point(103, 315)
        Me.qcmbPrintTotals.Name = "qcmbPrintTotals"
        Me.qcmbPrintTotals.Size = New System.Drawing.Size(53, 21)
        Me.qcmbPrintTotals.TabIndex = 40
        '
        'TeltanorLabel29
        '
        Me.TeltanorLabel29.AutoSize = True
        Me.TeltanorLabel29.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel29.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel29.BorderWidth = 1.3!
        Me.TeltanorLabel29.Location = New System.Drawing.Point(54, 292)
        Me.TeltanorLabel29.Name = "TeltanorLabel29"
        Me.TeltanorLabel29.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel29.Size = New System.Drawing.Size(39, 13)
        Me.TeltanorLabel29.TabIndex = 46
        Me.TeltanorLabel29.Text = "M Flag"
        Me.TeltanorLabel29.WillDrawBorder = True
        '
        'qdatePlanCutoff
        '
        Me.qdatePlanCutoff.AssociateLabel = Nothing
        Me.qdatePlanCutoff.AssociateLabelAutoSize = False
        Me.qdatePlanCutoff.AssociateLabelHighlightOnFocus = False
        Me.qdatePlanCutoff.AssociateLabelPadding = 0
        Me.qdatePlanCutoff.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopCenter
        Me.qdatePlanCutoff.AssociateLabelText = Nothing
        Me.qdatePlanCutoff.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdatePlanCutoff.CustomFormat = "MM/dd/yyyy"
        Me.qdatePlanCutoff.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.None
        Me.qdatePlanCutoff.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.ShortDate
        Me.qdatePlanCutoff.Editable = True
        Me.qdatePlanCutoff.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatePlanCutoff.HasAssociateLabel = False
        Me.qdatePlanCutoff.Location = New System.Drawing.Point(104, 231)
        Me.qdatePlanCutoff.Name = "qdatePlanCutoff"
        Me.qdatePlanCutoff.Size = New System.Drawing.Size(98, 20)
        Me.qdatePlanCutoff.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.LongDate
        Me.qdatePlanCutoff.TabIndex = 34
        Me.qdatePlanCutoff.TabStop = False
        Me.qdatePlanCutoff.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'TeltanorLabel30
        '
        Me.TeltanorLabel30.AutoSize = True
        Me.TeltanorLabel30.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel30.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel30.BorderWidth = 1.3!
        Me.TeltanorLabel30.Location = New System.Drawing.Point(29, 264)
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
        Me.TeltanorLabel34.Location = New System.Drawing.Point(296, 264)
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
        Me.TeltanorLabel35.Location = New System.Drawing.Point(177, 264)
        Me.TeltanorLabel35.Name = "TeltanorLabel35"
        Me.TeltanorLabel35.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel35.Size = New System.Drawing.Size(41, 13)
        Me.TeltanorLabel35.TabIndex = 42
        Me.TeltanorLabel35.Text = "Primary"
        Me.TeltanorLabel35.WillDrawBorder = True
        '
        'TeltanorLabel32
        '
        Me.TeltanorLabel32.AutoSize = True
        Me.TeltanorLabel32.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel32.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel32.BorderWidth = 1.3!
        Me.TeltanorLabel32.Location = New System.Drawing.Point(155, 292)
        Me.TeltanorLabel32.Name = "TeltanorLabel32"
        Me.TeltanorLabel32.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel32.Size = New System.Drawing.Size(38, 13)
        Me.TeltanorLabel32.TabIndex = 48
        Me.TeltanorLabel32.Text = "D Flag"
        Me.TeltanorLabel32.WillDrawBorder = True
        '
        'qcmbSection125
        '
        Me.qcmbSection125.AssociateLabel = Nothing
        Me.qcmbSection125.AssociateLabelAutoSize = False
        Me.qcmbSection125.AssociateLabelHighlightOnFocus = False
        Me.qcmbSection125.AssociateLabelPadding = 0
        Me.qcmbSection125.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopCenter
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
        Me.qcmbSection125.Location = New System.Drawing.Point(105, 260)
        Me.qcmbSection125.Name = "qcmbSection125"
        Me.qcmbSection125.Size = New System.Drawing.Size(53, 21)
        Me.qcmbSection125.TabIndex = 35
        '
        'qcmbPrimary
        '
        Me.qcmbPrimary.AssociateLabel = Nothing
        Me.qcmbPrimary.AssociateLabelAutoSize = False
        Me.qcmbPrimary.AssociateLabelHighlightOnFocus = False
        Me.qcmbPrimary.AssociateLabelPadding = 0
        Me.qcmbPrimary.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TopCenter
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
        Me.qcmbPrimary.Location = New System.Drawing.Point(224, 261)
        Me.qcmbPrimary.Name = "qcmbPrimary"
        Me.qcmbPrimary.Size = New System.Drawing.Size(53, 21)
        Me.qcmbPrimary.TabIndex = 36
        '
        'tabctrlReports
        '
        Me.tabctrlReports.Controls.Add(Me.tabReportSelections)
        Me.tabctrlReports.Controls.Add(Me.tabSSN)
        Me.tabctrlReports.Location = New System.Drawing.Point(3, 37)
        Me.tabctrlReports.Name = "tabctrlReports"
        Me.tabctrlReports.SelectedIndex = 0
        Me.tabctrlReports.Size = New System.Drawing.Size(716, 432)
        Me.tabctrlReports.TabIndex = 0
        '
        'ucBM0210
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tabctrlReports)
        Me.Name = "ucBM0210"
        Me.Size = New System.Drawing.Size(735, 483)
        Me.tabSSN.ResumeLayout(False)
        Me.tabSSN.PerformLayout()
        Me.tabReportSelections.ResumeLayout(False)
        Me.tabReportSelections.PerformLayout()
        Me.tabctrlReports.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
