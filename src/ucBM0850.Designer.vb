Partial Class ucBM0850
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tabctrlReports = New System.Windows.Forms.TabControl
        Me.tabReportSelections = New System.Windows.Forms.TabPage
        Me.qtxtPlanTo = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtPlanFrom = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.TeltanorLabel42 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qbttnPlanRange = New System.Windows.Forms.Button
        Me.qtxtLevel5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtPlan5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.TeltanorLabel41 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtLevel4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtPlan4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.TeltanorLabel40 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtLevel3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtPlan3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.TeltanorLabel39 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtLevel2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtPlan2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.TeltanorLabel38 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtLevel1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qbttnLevelCode = New System.Windows.Forms.Button
        Me.qtxtPlan1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.TeltanorLabel4 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qbttnPlanCode = New System.Windows.Forms.Button
        Me.TeltanorLabel5 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel16 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel43 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qbttnPackageLevel = New System.Windows.Forms.Button
        Me.TeltanorLabel27 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qbttnPackageCode = New System.Windows.Forms.Button
        Me.TeltanorLabel26 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtPackageLevel5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtPackageLevel4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtPackageLevel3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtPackageLevel2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtPackageLevel1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtPackageCode5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtPackageCode4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtPackageCode3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtPackageCode2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtPackageCode1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.TeltanorLabel11 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qbttnBenefitStatus = New System.Windows.Forms.Button
        Me.qtxtBenefitStatus5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBenefitStatus4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBenefitStatus3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBenefitStatus2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBenefitStatus1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.TeltanorLabel24 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qbttnRC = New System.Windows.Forms.Button
        Me.qtxtRC5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtRC4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtRC3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtRC2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtRC1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBU5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBU4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBU3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBU2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBU1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qbttnBU = New System.Windows.Forms.Button
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qcmbAllPlans = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.TeltanorLabel23 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel20 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel19 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel18 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel17 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel10 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtPosCtlYear = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.TeltanorLabel9 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qdateStart = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
        Me.qchkUpdLockedEmployer = New TELTANORSystem.GUI.Controls.TELTANORCheckBox
        Me.qcmbBxRunMode = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.TeltanorLabel7 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qchkUpdLockedEmployee = New TELTANORSystem.GUI.Controls.TELTANORCheckBox
        Me.TeltanorLabel8 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qchkUpdLockedSalary = New TELTANORSystem.GUI.Controls.TELTANORCheckBox
        Me.qcmbBxSort = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.TeltanorLabel21 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtBxRpTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.TeltanorLabel22 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qchkUpdLockedFTE = New TELTANORSystem.GUI.Controls.TELTANORCheckBox
        Me.TeltanorLabel6 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qcmbPrimary = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.qtxtVendor5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtVendor4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtVendor3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtVendor2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtVendor1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qcmbSection125 = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.TeltanorLabel32 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel31 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtDFlag = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.TeltanorLabel28 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qcmbCobra = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.qtxtMFlag = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.TeltanorLabel30 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel29 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.tabctrlReports.SuspendLayout()
        Me.tabReportSelections.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabctrlReports
        '
        Me.tabctrlReports.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabctrlReports.Controls.Add(Me.tabReportSelections)
        Me.tabctrlReports.Location = New System.Drawing.Point(3, 37)
        Me.tabctrlReports.Name = "tabctrlReports"
        Me.tabctrlReports.SelectedIndex = 0
        Me.tabctrlReports.Size = New System.Drawing.Size(805, 597)
        Me.tabctrlReports.TabIndex = 34
        '
        'tabReportSelections
        '
        Me.tabReportSelections.AutoScroll = True
        Me.tabReportSelections.Controls.Add(Me.qtxtPlanTo)
        Me.tabReportSelections.Controls.Add(Me.qtxtPlanFrom)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel42)
        Me.tabReportSelections.Controls.Add(Me.qbttnPlanRange)
        Me.tabReportSelections.Controls.Add(Me.qtxtLevel5)
        Me.tabReportSelections.Controls.Add(Me.qtxtPlan5)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel41)
        Me.tabReportSelections.Controls.Add(Me.qtxtLevel4)
        Me.tabReportSelections.Controls.Add(Me.qtxtPlan4)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel40)
        Me.tabReportSelections.Controls.Add(Me.qtxtLevel3)
        Me.tabReportSelections.Controls.Add(Me.qtxtPlan3)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel39)
        Me.tabReportSelections.Controls.Add(Me.qtxtLevel2)
        Me.tabReportSelections.Controls.Add(Me.qtxtPlan2)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel38)
        Me.tabReportSelections.Controls.Add(Me.qtxtLevel1)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel3)
        Me.tabReportSelections.Controls.Add(Me.qbttnLevelCode)
        Me.tabReportSelections.Controls.Add(Me.qtxtPlan1)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel4)
        Me.tabReportSelections.Controls.Add(Me.qbttnPlanCode)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel5)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel16)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel43)
        Me.tabReportSelections.Controls.Add(Me.qbttnPackageLevel)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel27)
        Me.tabReportSelections.Controls.Add(Me.qbttnPackageCode)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel26)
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
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel11)
        Me.tabReportSelections.Controls.Add(Me.qbttnBenefitStatus)
        Me.tabReportSelections.Controls.Add(Me.qtxtBenefitStatus5)
        Me.tabReportSelections.Controls.Add(Me.qtxtBenefitStatus4)
        Me.tabReportSelections.Controls.Add(Me.qtxtBenefitStatus3)
        Me.tabReportSelections.Controls.Add(Me.qtxtBenefitStatus2)
        Me.tabReportSelections.Controls.Add(Me.qtxtBenefitStatus1)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel24)
        Me.tabReportSelections.Controls.Add(Me.qbttnRC)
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
        Me.tabReportSelections.Controls.Add(Me.qbttnBU)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel1)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel2)
        Me.tabReportSelections.Controls.Add(Me.qcmbAllPlans)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel23)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel20)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel19)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel18)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel17)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel10)
        Me.tabReportSelections.Controls.Add(Me.qtxtPosCtlYear)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel9)
        Me.tabReportSelections.Controls.Add(Me.qdateStart)
        Me.tabReportSelections.Controls.Add(Me.qchkUpdLockedEmployer)
        Me.tabReportSelections.Controls.Add(Me.qcmbBxRunMode)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel7)
        Me.tabReportSelections.Controls.Add(Me.qchkUpdLockedEmployee)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel8)
        Me.tabReportSelections.Controls.Add(Me.qchkUpdLockedSalary)
        Me.tabReportSelections.Controls.Add(Me.qcmbBxSort)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel21)
        Me.tabReportSelections.Controls.Add(Me.qtxtBxRpTitle)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel22)
        Me.tabReportSelections.Controls.Add(Me.qchkUpdLockedFTE)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel6)
        Me.tabReportSelections.Controls.Add(Me.qcmbPrimary)
        Me.tabReportSelections.Controls.Add(Me.qtxtVendor5)
        Me.tabReportSelections.Controls.Add(Me.qtxtVendor4)
        Me.tabReportSelections.Controls.Add(Me.qtxtVendor3)
        Me.tabReportSelections.Controls.Add(Me.qtxtVendor2)
        Me.tabReportSelections.Controls.Add(Me.qtxtVendor1)
        Me.tabReportSelections.Controls.Add(Me.qcmbSection125)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel32)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel31)
        Me.tabReportSelections.Controls.Add(Me.qtxtDFlag)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel28)
        Me.tabReportSelections.Controls.Add(Me.qcmbCobra)
        Me.tabReportSelections.Controls.Add(Me.qtxtMFlag)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel30)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel29)
        Me.tabReportSelections.Location = New System.Drawing.Point(4, 22)
        Me.tabReportSelections.Name = "tabReportSelections"
        Me.tabReportSelections.Padding = New System.Windows.Forms.Padding(3)
        Me.tabReportSelections.Size = New System.Drawing.Size(797, 571)
        Me.tabReportSelections.TabIndex = 1
        Me.tabReportSelections.Text = "Report Selections"
        Me.tabReportSelections.UseVisualStyleBackColor = True
        '
        'qtxtPlanTo
        '
        Me.qtxtPlanTo.AllowNegativeNumbers = False
        Me.qtxtPlanTo.AssociateLabel = Nothing
        Me.qtxtPlanTo.AssociateLabelAutoSize = False
        Me.qtxtPlanTo.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlanTo.AssociateLabelPadding = 0
        Me.qtxtPlanTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtPlanTo.AssociateLabelText = Nothing
        Me.qtxtPlanTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlanTo.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlanTo.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPlanTo.ChangeBackColorOnFocus = True
        Me.qtxtPlanTo.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtPlanTo.Editable = True
        Me.qtxtPlanTo.EnforceLowerCase = False
        Me.qtxtPlanTo.EnforceNormalCase = False
        Me.qtxtPlanTo.EnforceUpperCase = False
        Me.qtxtPlanTo.HasAssociateLabel = False
        Me.qtxtPlanTo.Location = New System.Drawing.Point(252, 357)
        Me.qtxtPlanTo.MaxLength = 4
        Me.qtxtPlanTo.MoneyPrecision = 2
        Me.qtxtPlanTo.Name = "qtxtPlanTo"
        Me.qtxtPlanTo.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlanTo.TabIndex = 63
        '
        'qtxtPlanFrom
        '
        Me.qtxtPlanFrom.AllowNegativeNumbers = False
        Me.qtxtPlanFrom.AssociateLabel = Nothing
        Me.qtxtPlanFrom.AssociateLabelAutoSize = False
        Me.qtxtPlanFrom.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlanFrom.AssociateLabelPadding = 0
        Me.qtxtPlanFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtPlanFrom.AssociateLabelText = Nothing
        Me.qtxtPlanFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlanFrom.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlanFrom.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPlanFrom.ChangeBackColorOnFocus = True
        Me.qtxtPlanFrom.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtPlanFrom.Editable = True
        Me.qtxtPlanFrom.EnforceLowerCase = False
        Me.qtxtPlanFrom.EnforceNormalCase = False
        Me.qtxtPlanFrom.EnforceUpperCase = False
        Me.qtxtPlanFrom.HasAssociateLabel = False
        Me.qtxtPlanFrom.Location = New System.Drawing.Point(199, 357)
        Me.qtxtPlanFrom.MaxLength = 4
        Me.qtxtPlanFrom.MoneyPrecision = 2
        Me.qtxtPlanFrom.Name = "qtxtPlanFrom"
        Me.qtxtPlanFrom.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlanFrom.TabIndex = 62
        '
        'TeltanorLabel42
        '
        Me.TeltanorLabel42.AutoSize = True
        Me.TeltanorLabel42.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel42.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel42.BorderWidth = 1.3!
        Me.TeltanorLabel42.Location = New System.Drawing.Point(243, 360)
        Me.TeltanorLabel42.Name = "TeltanorLabel42"
        Me.TeltanorLabel42.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel42.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel42.TabIndex = 155
        Me.TeltanorLabel42.Text = "-"
        Me.TeltanorLabel42.WillDrawBorder = True
        '
        'qbttnPlanRange
        '
        Me.qbttnPlanRange.Location = New System.Drawing.Point(100, 353)
        Me.qbttnPlanRange.Name = "qbttnPlanRange"
        Me.qbttnPlanRange.Size = New System.Drawing.Size(26, 26)
        Me.qbttnPlanRange.TabIndex = 154
        Me.qbttnPlanRange.TabStop = False
        Me.qbttnPlanRange.UseVisualStyleBackColor = True
        '
        'qtxtLevel5
        '
        Me.qtxtLevel5.AllowNegativeNumbers = False
        Me.qtxtLevel5.AssociateLabel = Nothing
        Me.qtxtLevel5.AssociateLabelAutoSize = False
        Me.qtxtLevel5.AssociateLabelHighlightOnFocus = False
        Me.qtxtLevel5.AssociateLabelPadding = 0
        Me.qtxtLevel5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtLevel5.AssociateLabelText = Nothing
        Me.qtxtLevel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLevel5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLevel5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLevel5.ChangeBackColorOnFocus = True
        Me.qtxtLevel5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtLevel5.Editable = True
        Me.qtxtLevel5.EnforceLowerCase = False
        Me.qtxtLevel5.EnforceNormalCase = False
        Me.qtxtLevel5.EnforceUpperCase = False
        Me.qtxtLevel5.HasAssociateLabel = False
        Me.qtxtLevel5.Location = New System.Drawing.Point(677, 298)
        Me.qtxtLevel5.MaxLength = 4
        Me.qtxtLevel5.MoneyPrecision = 2
        Me.qtxtLevel5.Name = "qtxtLevel5"
        Me.qtxtLevel5.Size = New System.Drawing.Size(47, 20)
        Me.qtxtLevel5.TabIndex = 61
        '
        'qtxtPlan5
        '
        Me.qtxtPlan5.AllowNegativeNumbers = False
        Me.qtxtPlan5.AssociateLabel = Nothing
        Me.qtxtPlan5.AssociateLabelAutoSize = False
        Me.qtxtPlan5.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlan5.AssociateLabelPadding = 0
        Me.qtxtPlan5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtPlan5.AssociateLabelText = Nothing
        Me.qtxtPlan5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPlan5.ChangeBackColorOnFocus = True
        Me.qtxtPlan5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtPlan5.Editable = True
        Me.qtxtPlan5.EnforceLowerCase = False
        Me.qtxtPlan5.EnforceNormalCase = False
        Me.qtxtPlan5.EnforceUpperCase = False
        Me.qtxtPlan5.HasAssociateLabel = False
        Me.qtxtPlan5.Location = New System.Drawing.Point(624, 298)
        Me.qtxtPlan5.MaxLength = 4
        Me.qtxtPlan5.MoneyPrecision = 2
        Me.qtxtPlan5.Name = "qtxtPlan5"
        Me.qtxtPlan5.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlan5.TabIndex = 59
        '
        'TeltanorLabel41
        '
        Me.TeltanorLabel41.AutoSize = True
        Me.TeltanorLabel41.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel41.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel41.BorderWidth = 1.3!
        Me.TeltanorLabel41.Location = New System.Drawing.Point(668, 301)
        Me.TeltanorLabel41.Name = "TeltanorLabel41"
        Me.TeltanorLabel41.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel41.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel41.TabIndex = 60
        Me.TeltanorLabel41.Text = "/"
        Me.TeltanorLabel41.WillDrawBorder = True
        '
        'qtxtLevel4
        '
        Me.qtxtLevel4.AllowNegativeNumbers = False
        Me.qtxtLevel4.AssociateLabel = Nothing
        Me.qtxtLevel4.AssociateLabelAutoSize = False
        Me.qtxtLevel4.AssociateLabelHighlightOnFocus = False
        Me.qtxtLevel4.AssociateLabelPadding = 0
        Me.qtxtLevel4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtLevel4.AssociateLabelText = Nothing
        Me.qtxtLevel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLevel4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLevel4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLevel4.ChangeBackColorOnFocus = True
        Me.qtxtLevel4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtLevel4.Editable = True
        Me.qtxtLevel4.EnforceLowerCase = False
        Me.qtxtLevel4.EnforceNormalCase = False
        Me.qtxtLevel4.EnforceUpperCase = False
        Me.qtxtLevel4.HasAssociateLabel = False
        Me.qtxtLevel4.Location = New System.Drawing.Point(571, 298)
        Me.qtxtLevel4.MaxLength = 4
        Me.qtxtLevel4.MoneyPrecision = 2
        Me.qtxtLevel4.Name = "qtxtLevel4"
        Me.qtxtLevel4.Size = New System.Drawing.Size(47, 20)
        Me.qtxtLevel4.TabIndex = 58
        '
        'qtxtPlan4
        '
        Me.qtxtPlan4.AllowNegativeNumbers = False
        Me.qtxtPlan4.AssociateLabel = Nothing
        Me.qtxtPlan4.AssociateLabelAutoSize = False
        Me.qtxtPlan4.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlan4.AssociateLabelPadding = 0
        Me.qtxtPlan4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtPlan4.AssociateLabelText = Nothing
        Me.qtxtPlan4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPlan4.ChangeBackColorOnFocus = True
        Me.qtxtPlan4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtPlan4.Editable = True
        Me.qtxtPlan4.EnforceLowerCase = False
        Me.qtxtPlan4.EnforceNormalCase = False
        Me.qtxtPlan4.EnforceUpperCase = False
        Me.qtxtPlan4.HasAssociateLabel = False
        Me.qtxtPlan4.Location = New System.Drawing.Point(518, 298)
        Me.qtxtPlan4.MaxLength = 4
        Me.qtxtPlan4.MoneyPrecision = 2
        Me.qtxtPlan4.Name = "qtxtPlan4"
        Me.qtxtPlan4.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlan4.TabIndex = 56
        '
        'TeltanorLabel40
        '
        Me.TeltanorLabel40.AutoSize = True
        Me.TeltanorLabel40.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel40.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel40.BorderWidth = 1.3!
        Me.TeltanorLabel40.Location = New System.Drawing.Point(562, 301)
        Me.TeltanorLabel40.Name = "TeltanorLabel40"
        Me.TeltanorLabel40.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel40.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel40.TabIndex = 57
        Me.TeltanorLabel40.Text = "/"
        Me.TeltanorLabel40.WillDrawBorder = True
        '
        'qtxtLevel3
        '
        Me.qtxtLevel3.AllowNegativeNumbers = False
        Me.qtxtLevel3.AssociateLabel = Nothing
        Me.qtxtLevel3.AssociateLabelAutoSize = False
        Me.qtxtLevel3.AssociateLabelHighlightOnFocus = False
        Me.qtxtLevel3.AssociateLabelPadding = 0
        Me.qtxtLevel3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtLevel3.AssociateLabelText = Nothing
        Me.qtxtLevel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLevel3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLevel3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLevel3.ChangeBackColorOnFocus = True
        Me.qtxtLevel3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtLevel3.Editable = True
        Me.qtxtLevel3.EnforceLowerCase = False
        Me.qtxtLevel3.EnforceNormalCase = False
        Me.qtxtLevel3.EnforceUpperCase = False
        Me.qtxtLevel3.HasAssociateLabel = False
        Me.qtxtLevel3.Location = New System.Drawing.Point(464, 298)
        Me.qtxtLevel3.MaxLength = 4
        Me.qtxtLevel3.MoneyPrecision = 2
        Me.qtxtLevel3.Name = "qtxtLevel3"
        Me.qtxtLevel3.Size = New System.Drawing.Size(47, 20)
        Me.qtxtLevel3.TabIndex = 55
        '
        'qtxtPlan3
        '
        Me.qtxtPlan3.AllowNegativeNumbers = False
        Me.qtxtPlan3.AssociateLabel = Nothing
        Me.qtxtPlan3.AssociateLabelAutoSize = False
        Me.qtxtPlan3.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlan3.AssociateLabelPadding = 0
        Me.qtxtPlan3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtPlan3.AssociateLabelText = Nothing
        Me.qtxtPlan3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPlan3.ChangeBackColorOnFocus = True
        Me.qtxtPlan3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtPlan3.Editable = True
        Me.qtxtPlan3.EnforceLowerCase = False
        Me.qtxtPlan3.EnforceNormalCase = False
        Me.qtxtPlan3.EnforceUpperCase = False
        Me.qtxtPlan3.HasAssociateLabel = False
        Me.qtxtPlan3.Location = New System.Drawing.Point(411, 298)
        Me.qtxtPlan3.MaxLength = 4
        Me.qtxtPlan3.MoneyPrecision = 2
        Me.qtxtPlan3.Name = "qtxtPlan3"
        Me.qtxtPlan3.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlan3.TabIndex = 53
        '
        'TeltanorLabel39
        '
        Me.TeltanorLabel39.AutoSize = True
        Me.TeltanorLabel39.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel39.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel39.BorderWidth = 1.3!
        Me.TeltanorLabel39.Location = New System.Drawing.Point(455, 301)
        Me.TeltanorLabel39.Name = "TeltanorLabel39"
        Me.TeltanorLabel39.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel39.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel39.TabIndex = 54
        Me.TeltanorLabel39.Text = "/"
        Me.TeltanorLabel39.WillDrawBorder = True
        '
        'qtxtLevel2
        '
        Me.qtxtLevel2.AllowNegativeNumbers = False
        Me.qtxtLevel2.AssociateLabel = Nothing
        Me.qtxtLevel2.AssociateLabelAutoSize = False
        Me.qtxtLevel2.AssociateLabelHighlightOnFocus = False
        Me.qtxtLevel2.AssociateLabelPadding = 0
        Me.qtxtLevel2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtLevel2.AssociateLabelText = Nothing
        Me.qtxtLevel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLevel2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLevel2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLevel2.ChangeBackColorOnFocus = True
        Me.qtxtLevel2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtLevel2.Editable = True
        Me.qtxtLevel2.EnforceLowerCase = False
        Me.qtxtLevel2.EnforceNormalCase = False
        Me.qtxtLevel2.EnforceUpperCase = False
        Me.qtxtLevel2.HasAssociateLabel = False
        Me.qtxtLevel2.Location = New System.Drawing.Point(358, 298)
        Me.qtxtLevel2.MaxLength = 4
        Me.qtxtLevel2.MoneyPrecision = 2
        Me.qtxtLevel2.Name = "qtxtLevel2"
        Me.qtxtLevel2.Size = New System.Drawing.Size(47, 20)
        Me.qtxtLevel2.TabIndex = 52
        '
        'qtxtPlan2
        '
        Me.qtxtPlan2.AllowNegativeNumbers = False
        Me.qtxtPlan2.AssociateLabel = Nothing
        Me.qtxtPlan2.AssociateLabelAutoSize = False
        Me.qtxtPlan2.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlan2.AssociateLabelPadding = 0
        Me.qtxtPlan2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtPlan2.AssociateLabelText = Nothing
        Me.qtxtPlan2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPlan2.ChangeBackColorOnFocus = True
        Me.qtxtPlan2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtPlan2.Editable = True
        Me.qtxtPlan2.EnforceLowerCase = False
        Me.qtxtPlan2.EnforceNormalCase = False
        Me.qtxtPlan2.EnforceUpperCase = False
        Me.qtxtPlan2.HasAssociateLabel = False
        Me.qtxtPlan2.Location = New System.Drawing.Point(305, 298)
        Me.qtxtPlan2.MaxLength = 4
        Me.qtxtPlan2.MoneyPrecision = 2
        Me.qtxtPlan2.Name = "qtxtPlan2"
        Me.qtxtPlan2.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlan2.TabIndex = 50
        '
        'TeltanorLabel38
        '
        Me.TeltanorLabel38.AutoSize = True
        Me.TeltanorLabel38.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel38.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel38.BorderWidth = 1.3!
        Me.TeltanorLabel38.Location = New System.Drawing.Point(349, 301)
        Me.TeltanorLabel38.Name = "TeltanorLabel38"
        Me.TeltanorLabel38.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel38.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel38.TabIndex = 51
        Me.TeltanorLabel38.Text = "/"
        Me.TeltanorLabel38.WillDrawBorder = True
        '
        'qtxtLevel1
        '
        Me.qtxtLevel1.AllowNegativeNumbers = False
        Me.qtxtLevel1.AssociateLabel = Nothing
        Me.qtxtLevel1.AssociateLabelAutoSize = False
        Me.qtxtLevel1.AssociateLabelHighlightOnFocus = False
        Me.qtxtLevel1.AssociateLabelPadding = 0
        Me.qtxtLevel1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtLevel1.AssociateLabelText = Nothing
        Me.qtxtLevel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLevel1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLevel1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLevel1.ChangeBackColorOnFocus = True
        Me.qtxtLevel1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtLevel1.Editable = True
        Me.qtxtLevel1.EnforceLowerCase = False
        Me.qtxtLevel1.EnforceNormalCase = False
        Me.qtxtLevel1.EnforceUpperCase = False
        Me.qtxtLevel1.HasAssociateLabel = False
        Me.qtxtLevel1.Location = New System.Drawing.Point(252, 298)
        Me.qtxtLevel1.MaxLength = 4
        Me.qtxtLevel1.MoneyPrecision = 2
        Me.qtxtLevel1.Name = "qtxtLevel1"
        Me.qtxtLevel1.Size = New System.Drawing.Size(47, 20)
        Me.qtxtLevel1.TabIndex = 49
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.AutoSize = True
        Me.TeltanorLabel3.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel3.BorderWidth = 1.3!
        Me.TeltanorLabel3.Location = New System.Drawing.Point(250, 332)
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.Size = New System.Drawing.Size(118, 13)
        Me.TeltanorLabel3.TabIndex = 148
        Me.TeltanorLabel3.Text = "Select Plan Level Code"
        Me.TeltanorLabel3.WillDrawBorder = True
        '
        'qbttnLevelCode
        '
        Me.qbttnLevelCode.Location = New System.Drawing.Point(374, 325)
        Me.qbttnLevelCode.Name = "qbttnLevelCode"
        Me.qbttnLevelCode.Size = New System.Drawing.Size(26, 26)
        Me.qbttnLevelCode.TabIndex = 149
        Me.qbttnLevelCode.TabStop = False
        Me.qbttnLevelCode.UseVisualStyleBackColor = True
        '
        'qtxtPlan1
        '
        Me.qtxtPlan1.AllowNegativeNumbers = False
        Me.qtxtPlan1.AssociateLabel = Nothing
        Me.qtxtPlan1.AssociateLabelAutoSize = False
        Me.qtxtPlan1.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlan1.AssociateLabelPadding = 0
        Me.qtxtPlan1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtPlan1.AssociateLabelText = Nothing
        Me.qtxtPlan1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPlan1.ChangeBackColorOnFocus = True
        Me.qtxtPlan1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtPlan1.Editable = True
        Me.qtxtPlan1.EnforceLowerCase = False
        Me.qtxtPlan1.EnforceNormalCase = False
        Me.qtxtPlan1.EnforceUpperCase = False
        Me.qtxtPlan1.HasAssociateLabel = False
        Me.qtxtPlan1.Location = New System.Drawing.Point(199, 298)
        Me.qtxtPlan1.MaxLength = 4
        Me.qtxtPlan1.MoneyPrecision = 2
        Me.qtxtPlan1.Name = "qtxtPlan1"
        Me.qtxtPlan1.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlan1.TabIndex = 47
        '
        'TeltanorLabel4
        '
        Me.TeltanorLabel4.AutoSize = True
        Me.TeltanorLabel4.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel4.BorderWidth = 1.3!
        Me.TeltanorLabel4.Location = New System.Drawing.Point(103, 332)
        Me.TeltanorLabel4.Name = "TeltanorLabel4"
        Me.TeltanorLabel4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.Size = New System.Drawing.Size(89, 13)
        Me.TeltanorLabel4.TabIndex = 146
        Me.TeltanorLabel4.Text = "Select Plan Code"
        Me.TeltanorLabel4.WillDrawBorder = True
        '
        'qbttnPlanCode
        '
        Me.qbttnPlanCode.Location = New System.Drawing.Point(198, 325)
        Me.qbttnPlanCode.Name = "qbttnPlanCode"
        Me.qbttnPlanCode.Size = New System.Drawing.Size(26, 26)
        Me.qbttnPlanCode.TabIndex = 147
        Me.qbttnPlanCode.TabStop = False
        Me.qbttnPlanCode.UseVisualStyleBackColor = True
        '
        'TeltanorLabel5
        '
        Me.TeltanorLabel5.AutoSize = True
        Me.TeltanorLabel5.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel5.BorderWidth = 1.3!
        Me.TeltanorLabel5.Location = New System.Drawing.Point(132, 360)
        Me.TeltanorLabel5.Name = "TeltanorLabel5"
        Me.TeltanorLabel5.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.Size = New System.Drawing.Size(63, 13)
        Me.TeltanorLabel5.TabIndex = 145
        Me.TeltanorLabel5.Text = "Plan Range"
        Me.TeltanorLabel5.WillDrawBorder = True
        '
        'TeltanorLabel16
        '
        Me.TeltanorLabel16.AutoSize = True
        Me.TeltanorLabel16.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel16.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel16.BorderWidth = 1.3!
        Me.TeltanorLabel16.Location = New System.Drawing.Point(243, 301)
        Me.TeltanorLabel16.Name = "TeltanorLabel16"
        Me.TeltanorLabel16.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel16.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel16.TabIndex = 48
        Me.TeltanorLabel16.Text = "/"
        Me.TeltanorLabel16.WillDrawBorder = True
        '
        'TeltanorLabel43
        '
        Me.TeltanorLabel43.AutoSize = True
        Me.TeltanorLabel43.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel43.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel43.BorderWidth = 1.3!
        Me.TeltanorLabel43.Location = New System.Drawing.Point(105, 301)
        Me.TeltanorLabel43.Name = "TeltanorLabel43"
        Me.TeltanorLabel43.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel43.Size = New System.Drawing.Size(87, 13)
        Me.TeltanorLabel43.TabIndex = 143
        Me.TeltanorLabel43.Text = "Plan Code/Level"
        Me.TeltanorLabel43.WillDrawBorder = True
        '
        'qbttnPackageLevel
        '
        Me.qbttnPackageLevel.Location = New System.Drawing.Point(428, 266)
        Me.qbttnPackageLevel.Name = "qbttnPackageLevel"
        Me.qbttnPackageLevel.Size = New System.Drawing.Size(26, 26)
        Me.qbttnPackageLevel.TabIndex = 130
        Me.qbttnPackageLevel.TabStop = False
        Me.qbttnPackageLevel.UseVisualStyleBackColor = True
        '
        'TeltanorLabel27
        '
        Me.TeltanorLabel27.AutoSize = True
        Me.TeltanorLabel27.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel27.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel27.BorderWidth = 1.3!
        Me.TeltanorLabel27.Location = New System.Drawing.Point(274, 273)
        Me.TeltanorLabel27.Name = "TeltanorLabel27"
        Me.TeltanorLabel27.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel27.Size = New System.Drawing.Size(140, 13)
        Me.TeltanorLabel27.TabIndex = 129
        Me.TeltanorLabel27.Text = "Select Package Level Code"
        Me.TeltanorLabel27.WillDrawBorder = True
        '
        'qbttnPackageCode
        '
        Me.qbttnPackageCode.Location = New System.Drawing.Point(199, 266)
        Me.qbttnPackageCode.Name = "qbttnPackageCode"
        Me.qbttnPackageCode.Size = New System.Drawing.Size(26, 26)
        Me.qbttnPackageCode.TabIndex = 128
        Me.qbttnPackageCode.TabStop = False
        Me.qbttnPackageCode.UseVisualStyleBackColor = True
        '
        'TeltanorLabel26
        '
        Me.TeltanorLabel26.AutoSize = True
        Me.TeltanorLabel26.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel26.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel26.BorderWidth = 1.3!
        Me.TeltanorLabel26.Location = New System.Drawing.Point(80, 273)
        Me.TeltanorLabel26.Name = "TeltanorLabel26"
        Me.TeltanorLabel26.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel26.Size = New System.Drawing.Size(111, 13)
        Me.TeltanorLabel26.TabIndex = 127
        Me.TeltanorLabel26.Text = "Select Package Code"
        Me.TeltanorLabel26.WillDrawBorder = True
        '
        'qtxtPackageLevel5
        '
        Me.qtxtPackageLevel5.AllowNegativeNumbers = False
        Me.qtxtPackageLevel5.AssociateLabel = Nothing
        Me.qtxtPackageLevel5.AssociateLabelAutoSize = False
        Me.qtxtPackageLevel5.AssociateLabelHighlightOnFocus = False
        Me.qtxtPackageLevel5.AssociateLabelPadding = 0
        Me.qtxtPackageLevel5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtPackageLevel5.AssociateLabelText = Nothing
        Me.qtxtPackageLevel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageLevel5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageLevel5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPackageLevel5.ChangeBackColorOnFocus = True
        Me.qtxtPackageLevel5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtPackageLevel5.Editable = True
        Me.qtxtPackageLevel5.EnforceLowerCase = False
        Me.qtxtPackageLevel5.EnforceNormalCase = False
        Me.qtxtPackageLevel5.EnforceUpperCase = False
        Me.qtxtPackageLevel5.HasAssociateLabel = False
        Me.qtxtPackageLevel5.Location = New System.Drawing.Point(722, 239)
        Me.qtxtPackageLevel5.MaxLength = 4
        Me.qtxtPackageLevel5.MoneyPrecision = 2
        Me.qtxtPackageLevel5.Name = "qtxtPackageLevel5"
        Me.qtxtPackageLevel5.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPackageLevel5.TabIndex = 46
        '
        'qtxtPackageLevel4
        '
        Me.qtxtPackageLevel4.AllowNegativeNumbers = False
        Me.qtxtPackageLevel4.AssociateLabel = Nothing
        Me.qtxtPackageLevel4.AssociateLabelAutoSize = False
        Me.qtxtPackageLevel4.AssociateLabelHighlightOnFocus = False
        Me.qtxtPackageLevel4.AssociateLabelPadding = 0
        Me.qtxtPackageLevel4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtPackageLevel4.AssociateLabelText = Nothing
        Me.qtxtPackageLevel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageLevel4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageLevel4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPackageLevel4.ChangeBackColorOnFocus = True
        Me.qtxtPackageLevel4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtPackageLevel4.Editable = True
        Me.qtxtPackageLevel4.EnforceLowerCase = False
        Me.qtxtPackageLevel4.EnforceNormalCase = False
        Me.qtxtPackageLevel4.EnforceUpperCase = False
        Me.qtxtPackageLevel4.HasAssociateLabel = False
        Me.qtxtPackageLevel4.Location = New System.Drawing.Point(604, 239)
        Me.qtxtPackageLevel4.MaxLength = 4
        Me.qtxtPackageLevel4.MoneyPrecision = 2
        Me.qtxtPackageLevel4.Name = "qtxtPackageLevel4"
        Me.qtxtPackageLevel4.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPackageLevel4.TabIndex = 43
        '
        'qtxtPackageLevel3
        '
        Me.qtxtPackageLevel3.AllowNegativeNumbers = False
        Me.qtxtPackageLevel3.AssociateLabel = Nothing
        Me.qtxtPackageLevel3.AssociateLabelAutoSize = False
        Me.qtxtPackageLevel3.AssociateLabelHighlightOnFocus = False
        Me.qtxtPackageLevel3.AssociateLabelPadding = 0
        Me.qtxtPackageLevel3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtPackageLevel3.AssociateLabelText = Nothing
        Me.qtxtPackageLevel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageLevel3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageLevel3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPackageLevel3.ChangeBackColorOnFocus = True
        Me.qtxtPackageLevel3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtPackageLevel3.Editable = True
        Me.qtxtPackageLevel3.EnforceLowerCase = False
        Me.qtxtPackageLevel3.EnforceNormalCase = False
        Me.qtxtPackageLevel3.EnforceUpperCase = False
        Me.qtxtPackageLevel3.HasAssociateLabel = False
        Me.qtxtPackageLevel3.Location = New System.Drawing.Point(484, 240)
        Me.qtxtPackageLevel3.MaxLength = 4
        Me.qtxtPackageLevel3.MoneyPrecision = 2
        Me.qtxtPackageLevel3.Name = "qtxtPackageLevel3"
        Me.qtxtPackageLevel3.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPackageLevel3.TabIndex = 40
        '
        'qtxtPackageLevel2
        '
        Me.qtxtPackageLevel2.AllowNegativeNumbers = False
        Me.qtxtPackageLevel2.AssociateLabel = Nothing
        Me.qtxtPackageLevel2.AssociateLabelAutoSize = False
        Me.qtxtPackageLevel2.AssociateLabelHighlightOnFocus = False
        Me.qtxtPackageLevel2.AssociateLabelPadding = 0
        Me.qtxtPackageLevel2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtPackageLevel2.AssociateLabelText = Nothing
        Me.qtxtPackageLevel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageLevel2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageLevel2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPackageLevel2.ChangeBackColorOnFocus = True
        Me.qtxtPackageLevel2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtPackageLevel2.Editable = True
        Me.qtxtPackageLevel2.EnforceLowerCase = False
        Me.qtxtPackageLevel2.EnforceNormalCase = False
        Me.qtxtPackageLevel2.EnforceUpperCase = False
        Me.qtxtPackageLevel2.HasAssociateLabel = False
        Me.qtxtPackageLevel2.Location = New System.Drawing.Point(367, 240)
        Me.qtxtPackageLevel2.MaxLength = 4
        Me.qtxtPackageLevel2.MoneyPrecision = 2
        Me.qtxtPackageLevel2.Name = "qtxtPackageLevel2"
        Me.qtxtPackageLevel2.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPackageLevel2.TabIndex = 37
        '
        'qtxtPackageLevel1
        '
        Me.qtxtPackageLevel1.AllowNegativeNumbers = False
        Me.qtxtPackageLevel1.AssociateLabel = Nothing
        Me.qtxtPackageLevel1.AssociateLabelAutoSize = False
        Me.qtxtPackageLevel1.AssociateLabelHighlightOnFocus = False
        Me.qtxtPackageLevel1.AssociateLabelPadding = 0
        Me.qtxtPackageLevel1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtPackageLevel1.AssociateLabelText = Nothing
        Me.qtxtPackageLevel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageLevel1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageLevel1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPackageLevel1.ChangeBackColorOnFocus = True
        Me.qtxtPackageLevel1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtPackageLevel1.Editable = True
        Me.qtxtPackageLevel1.EnforceLowerCase = False
        Me.qtxtPackageLevel1.EnforceNormalCase = False
        Me.qtxtPackageLevel1.EnforceUpperCase = False
        Me.qtxtPackageLevel1.HasAssociateLabel = False
        Me.qtxtPackageLevel1.Location = New System.Drawing.Point(253, 240)
        Me.qtxtPackageLevel1.MaxLength = 4
        Me.qtxtPackageLevel1.MoneyPrecision = 2
        Me.qtxtPackageLevel1.Name = "qtxtPackageLevel1"
        Me.qtxtPackageLevel1.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPackageLevel1.TabIndex = 34
        '
        'qtxtPackageCode5
        '
        Me.qtxtPackageCode5.AllowNegativeNumbers = False
        Me.qtxtPackageCode5.AssociateLabel = Nothing
        Me.qtxtPackageCode5.AssociateLabelAutoSize = False
        Me.qtxtPackageCode5.AssociateLabelHighlightOnFocus = False
        Me.qtxtPackageCode5.AssociateLabelPadding = 0
        Me.qtxtPackageCode5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtPackageCode5.AssociateLabelText = Nothing
        Me.qtxtPackageCode5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageCode5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageCode5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPackageCode5.ChangeBackColorOnFocus = True
        Me.qtxtPackageCode5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtPackageCode5.Editable = True
        Me.qtxtPackageCode5.EnforceLowerCase = False
        Me.qtxtPackageCode5.EnforceNormalCase = False
        Me.qtxtPackageCode5.EnforceUpperCase = False
        Me.qtxtPackageCode5.HasAssociateLabel = False
        Me.qtxtPackageCode5.Location = New System.Drawing.Point(668, 240)
        Me.qtxtPackageCode5.MaxLength = 2
        Me.qtxtPackageCode5.MoneyPrecision = 2
        Me.qtxtPackageCode5.Name = "qtxtPackageCode5"
        Me.qtxtPackageCode5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPackageCode5.TabIndex = 44
        '
        'qtxtPackageCode4
        '
        Me.qtxtPackageCode4.AllowNegativeNumbers = False
        Me.qtxtPackageCode4.AssociateLabel = Nothing
        Me.qtxtPackageCode4.AssociateLabelAutoSize = False
        Me.qtxtPackageCode4.AssociateLabelHighlightOnFocus = False
        Me.qtxtPackageCode4.AssociateLabelPadding = 0
        Me.qtxtPackageCode4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtPackageCode4.AssociateLabelText = Nothing
        Me.qtxtPackageCode4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageCode4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageCode4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPackageCode4.ChangeBackColorOnFocus = True
        Me.qtxtPackageCode4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtPackageCode4.Editable = True
        Me.qtxtPackageCode4.EnforceLowerCase = False
        Me.qtxtPackageCode4.EnforceNormalCase = False
        Me.qtxtPackageCode4.EnforceUpperCase = False
        Me.qtxtPackageCode4.HasAssociateLabel = False
        Me.qtxtPackageCode4.Location = New System.Drawing.Point(547, 239)
        Me.qtxtPackageCode4.MaxLength = 2
        Me.qtxtPackageCode4.MoneyPrecision = 2
        Me.qtxtPackageCode4.Name = "qtxtPackageCode4"
        Me.qtxtPackageCode4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPackageCode4.TabIndex = 41
        '
        'qtxtPackageCode3
        '
        Me.qtxtPackageCode3.AcceptsReturn = True
        Me.qtxtPackageCode3.AllowNegativeNumbers = False
        Me.qtxtPackageCode3.AssociateLabel = Nothing
        Me.qtxtPackageCode3.AssociateLabelAutoSize = False
        Me.qtxtPackageCode3.AssociateLabelHighlightOnFocus = False
        Me.qtxtPackageCode3.AssociateLabelPadding = 0
        Me.qtxtPackageCode3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtPackageCode3.AssociateLabelText = Nothing
        Me.qtxtPackageCode3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageCode3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageCode3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPackageCode3.ChangeBackColorOnFocus = True
        Me.qtxtPackageCode3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtPackageCode3.Editable = True
        Me.qtxtPackageCode3.EnforceLowerCase = False
        Me.qtxtPackageCode3.EnforceNormalCase = False
        Me.qtxtPackageCode3.EnforceUpperCase = False
        Me.qtxtPackageCode3.HasAssociateLabel = False
        Me.qtxtPackageCode3.Location = New System.Drawing.Point(428, 239)
        Me.qtxtPackageCode3.MaxLength = 2
        Me.qtxtPackageCode3.MoneyPrecision = 2
        Me.qtxtPackageCode3.Name = "qtxtPackageCode3"
        Me.qtxtPackageCode3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPackageCode3.TabIndex = 38
        '
        'qtxtPackageCode2
        '
        Me.qtxtPackageCode2.AllowNegativeNumbers = False
        Me.qtxtPackageCode2.AssociateLabel = Nothing
        Me.qtxtPackageCode2.AssociateLabelAutoSize = False
        Me.qtxtPackageCode2.AssociateLabelHighlightOnFocus = False
        Me.qtxtPackageCode2.AssociateLabelPadding = 0
        Me.qtxtPackageCode2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtPackageCode2.AssociateLabelText = Nothing
        Me.qtxtPackageCode2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageCode2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageCode2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPackageCode2.ChangeBackColorOnFocus = True
        Me.qtxtPackageCode2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtPackageCode2.Editable = True
        Me.qtxtPackageCode2.EnforceLowerCase = False
        Me.qtxtPackageCode2.EnforceNormalCase = False
        Me.qtxtPackageCode2.EnforceUpperCase = False
        Me.qtxtPackageCode2.HasAssociateLabel = False
        Me.qtxtPackageCode2.Location = New System.Drawing.Point(313, 240)
        Me.qtxtPackageCode2.MaxLength = 2
        Me.qtxtPackageCode2.MoneyPrecision = 2
        Me.qtxtPackageCode2.Name = "qtxtPackageCode2"
        Me.qtxtPackageCode2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPackageCode2.TabIndex = 35
        '
        'qtxtPackageCode1
        '
        Me.qtxtPackageCode1.AllowNegativeNumbers = False
        Me.qtxtPackageCode1.AssociateLabel = Nothing
        Me.qtxtPackageCode1.AssociateLabelAutoSize = False
        Me.qtxtPackageCode1.AssociateLabelHighlightOnFocus = False
        Me.qtxtPackageCode1.AssociateLabelPadding = 0
        Me.qtxtPackageCode1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtPackageCode1.AssociateLabelText = Nothing
        Me.qtxtPackageCode1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageCode1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageCode1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPackageCode1.ChangeBackColorOnFocus = True
        Me.qtxtPackageCode1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtPackageCode1.Editable = True
        Me.qtxtPackageCode1.EnforceLowerCase = False
        Me.qtxtPackageCode1.EnforceNormalCase = False
        Me.qtxtPackageCode1.EnforceUpperCase = False
        Me.qtxtPackageCode1.HasAssociateLabel = False
        Me.qtxtPackageCode1.Location = New System.Drawing.Point(199, 240)
        Me.qtxtPackageCode1.MaxLength = 2
        Me.qtxtPackageCode1.MoneyPrecision = 2
        Me.qtxtPackageCode1.Name = "qtxtPackageCode1"
        Me.qtxtPackageCode1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPackageCode1.TabIndex = 32
        '
        'TeltanorLabel11
        '
        Me.TeltanorLabel11.AutoSize = True
        Me.TeltanorLabel11.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel11.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel11.BorderWidth = 1.3!
        Me.TeltanorLabel11.Location = New System.Drawing.Point(82, 242)
        Me.TeltanorLabel11.Name = "TeltanorLabel11"
        Me.TeltanorLabel11.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel11.Size = New System.Drawing.Size(109, 13)
        Me.TeltanorLabel11.TabIndex = 120
        Me.TeltanorLabel11.Text = "Package/Level Code"
        Me.TeltanorLabel11.WillDrawBorder = True
        '
        'qbttnBenefitStatus
        '
        Me.qbttnBenefitStatus.Location = New System.Drawing.Point(84, 204)
        Me.qbttnBenefitStatus.Name = "qbttnBenefitStatus"
        Me.qbttnBenefitStatus.Size = New System.Drawing.Size(26, 26)
        Me.qbttnBenefitStatus.TabIndex = 114
        Me.qbttnBenefitStatus.TabStop = False
        Me.qbttnBenefitStatus.UseVisualStyleBackColor = True
        '
        'qtxtBenefitStatus5
        '
        Me.qtxtBenefitStatus5.AllowNegativeNumbers = False
        Me.qtxtBenefitStatus5.AssociateLabel = Nothing
        Me.qtxtBenefitStatus5.AssociateLabelAutoSize = False
        Me.qtxtBenefitStatus5.AssociateLabelHighlightOnFocus = False
        Me.qtxtBenefitStatus5.AssociateLabelPadding = 0
        Me.qtxtBenefitStatus5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtBenefitStatus5.AssociateLabelText = Nothing
        Me.qtxtBenefitStatus5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBenefitStatus5.ChangeBackColorOnFocus = True
        Me.qtxtBenefitStatus5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtBenefitStatus5.Editable = True
        Me.qtxtBenefitStatus5.EnforceLowerCase = False
        Me.qtxtBenefitStatus5.EnforceNormalCase = False
        Me.qtxtBenefitStatus5.EnforceUpperCase = False
        Me.qtxtBenefitStatus5.HasAssociateLabel = False
        Me.qtxtBenefitStatus5.Location = New System.Drawing.Point(343, 208)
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
        Me.qtxtBenefitStatus4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtBenefitStatus4.AssociateLabelText = Nothing
        Me.qtxtBenefitStatus4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBenefitStatus4.ChangeBackColorOnFocus = True
        Me.qtxtBenefitStatus4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtBenefitStatus4.Editable = True
        Me.qtxtBenefitStatus4.EnforceLowerCase = False
        Me.qtxtBenefitStatus4.EnforceNormalCase = False
        Me.qtxtBenefitStatus4.EnforceUpperCase = False
        Me.qtxtBenefitStatus4.HasAssociateLabel = False
        Me.qtxtBenefitStatus4.Location = New System.Drawing.Point(307, 208)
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
        Me.qtxtBenefitStatus3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtBenefitStatus3.AssociateLabelText = Nothing
        Me.qtxtBenefitStatus3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBenefitStatus3.ChangeBackColorOnFocus = True
        Me.qtxtBenefitStatus3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtBenefitStatus3.Editable = True
        Me.qtxtBenefitStatus3.EnforceLowerCase = False
        Me.qtxtBenefitStatus3.EnforceNormalCase = False
        Me.qtxtBenefitStatus3.EnforceUpperCase = False
        Me.qtxtBenefitStatus3.HasAssociateLabel = False
        Me.qtxtBenefitStatus3.Location = New System.Drawing.Point(271, 208)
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
        Me.qtxtBenefitStatus2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtBenefitStatus2.AssociateLabelText = Nothing
        Me.qtxtBenefitStatus2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBenefitStatus2.ChangeBackColorOnFocus = True
        Me.qtxtBenefitStatus2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtBenefitStatus2.Editable = True
        Me.qtxtBenefitStatus2.EnforceLowerCase = False
        Me.qtxtBenefitStatus2.EnforceNormalCase = False
        Me.qtxtBenefitStatus2.EnforceUpperCase = False
        Me.qtxtBenefitStatus2.HasAssociateLabel = False
        Me.qtxtBenefitStatus2.Location = New System.Drawing.Point(235, 208)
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
        Me.qtxtBenefitStatus1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtBenefitStatus1.AssociateLabelText = Nothing
        Me.qtxtBenefitStatus1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBenefitStatus1.ChangeBackColorOnFocus = True
        Me.qtxtBenefitStatus1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtBenefitStatus1.Editable = True
        Me.qtxtBenefitStatus1.EnforceLowerCase = False
        Me.qtxtBenefitStatus1.EnforceNormalCase = False
        Me.qtxtBenefitStatus1.EnforceUpperCase = False
        Me.qtxtBenefitStatus1.HasAssociateLabel = False
        Me.qtxtBenefitStatus1.Location = New System.Drawing.Point(199, 208)
        Me.qtxtBenefitStatus1.MaxLength = 2
        Me.qtxtBenefitStatus1.MoneyPrecision = 2
        Me.qtxtBenefitStatus1.Name = "qtxtBenefitStatus1"
        Me.qtxtBenefitStatus1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBenefitStatus1.TabIndex = 27
        '
        'TeltanorLabel24
        '
        Me.TeltanorLabel24.AutoSize = True
        Me.TeltanorLabel24.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel24.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel24.BorderWidth = 1.3!
        Me.TeltanorLabel24.Location = New System.Drawing.Point(118, 211)
        Me.TeltanorLabel24.Name = "TeltanorLabel24"
        Me.TeltanorLabel24.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel24.Size = New System.Drawing.Size(73, 13)
        Me.TeltanorLabel24.TabIndex = 113
        Me.TeltanorLabel24.Text = "Benefit Status"
        Me.TeltanorLabel24.WillDrawBorder = True
        '
        'qbttnRC
        '
        Me.qbttnRC.Location = New System.Drawing.Point(410, 171)
        Me.qbttnRC.Name = "qbttnRC"
        Me.qbttnRC.Size = New System.Drawing.Size(26, 26)
        Me.qbttnRC.TabIndex = 107
        Me.qbttnRC.TabStop = False
        Me.qbttnRC.UseVisualStyleBackColor = True
        '
        'qtxtRC5
        '
        Me.qtxtRC5.AllowNegativeNumbers = False
        Me.qtxtRC5.AssociateLabel = Nothing
        Me.qtxtRC5.AssociateLabelAutoSize = False
        Me.qtxtRC5.AssociateLabelHighlightOnFocus = False
        Me.qtxtRC5.AssociateLabelPadding = 0
        Me.qtxtRC5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtRC5.AssociateLabelText = Nothing
        Me.qtxtRC5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRC5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRC5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRC5.ChangeBackColorOnFocus = True
        Me.qtxtRC5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtRC5.Editable = True
        Me.qtxtRC5.EnforceLowerCase = False
        Me.qtxtRC5.EnforceNormalCase = False
        Me.qtxtRC5.EnforceUpperCase = False
        Me.qtxtRC5.HasAssociateLabel = False
        Me.qtxtRC5.Location = New System.Drawing.Point(659, 176)
        Me.qtxtRC5.MaxLength = 2
        Me.qtxtRC5.MoneyPrecision = 2
        Me.qtxtRC5.Name = "qtxtRC5"
        Me.qtxtRC5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtRC5.TabIndex = 26
        '
        'qtxtRC4
        '
        Me.qtxtRC4.AllowNegativeNumbers = False
        Me.qtxtRC4.AssociateLabel = Nothing
        Me.qtxtRC4.AssociateLabelAutoSize = False
        Me.qtxtRC4.AssociateLabelHighlightOnFocus = False
        Me.qtxtRC4.AssociateLabelPadding = 0
        Me.qtxtRC4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtRC4.AssociateLabelText = Nothing
        Me.qtxtRC4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRC4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRC4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRC4.ChangeBackColorOnFocus = True
        Me.qtxtRC4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtRC4.Editable = True
        Me.qtxtRC4.EnforceLowerCase = False
        Me.qtxtRC4.EnforceNormalCase = False
        Me.qtxtRC4.EnforceUpperCase = False
        Me.qtxtRC4.HasAssociateLabel = False
        Me.qtxtRC4.Location = New System.Drawing.Point(623, 176)
        Me.qtxtRC4.MaxLength = 2
        Me.qtxtRC4.MoneyPrecision = 2
        Me.qtxtRC4.Name = "qtxtRC4"
        Me.qtxtRC4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtRC4.TabIndex = 25
        '
        'qtxtRC3
        '
        Me.qtxtRC3.AcceptsReturn = True
        Me.qtxtRC3.AllowNegativeNumbers = False
        Me.qtxtRC3.AssociateLabel = Nothing
        Me.qtxtRC3.AssociateLabelAutoSize = False
        Me.qtxtRC3.AssociateLabelHighlightOnFocus = False
        Me.qtxtRC3.AssociateLabelPadding = 0
        Me.qtxtRC3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtRC3.AssociateLabelText = Nothing
        Me.qtxtRC3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRC3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRC3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRC3.ChangeBackColorOnFocus = True
        Me.qtxtRC3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtRC3.Editable = True
        Me.qtxtRC3.EnforceLowerCase = False
        Me.qtxtRC3.EnforceNormalCase = False
        Me.qtxtRC3.EnforceUpperCase = False
        Me.qtxtRC3.HasAssociateLabel = False
        Me.qtxtRC3.Location = New System.Drawing.Point(587, 176)
        Me.qtxtRC3.MaxLength = 2
        Me.qtxtRC3.MoneyPrecision = 2
        Me.qtxtRC3.Name = "qtxtRC3"
        Me.qtxtRC3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtRC3.TabIndex = 24
        '
        'qtxtRC2
        '
        Me.qtxtRC2.AllowNegativeNumbers = False
        Me.qtxtRC2.AssociateLabel = Nothing
        Me.qtxtRC2.AssociateLabelAutoSize = False
        Me.qtxtRC2.AssociateLabelHighlightOnFocus = False
        Me.qtxtRC2.AssociateLabelPadding = 0
        Me.qtxtRC2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtRC2.AssociateLabelText = Nothing
        Me.qtxtRC2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRC2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRC2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRC2.ChangeBackColorOnFocus = True
        Me.qtxtRC2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtRC2.Editable = True
        Me.qtxtRC2.EnforceLowerCase = False
        Me.qtxtRC2.EnforceNormalCase = False
        Me.qtxtRC2.EnforceUpperCase = False
        Me.qtxtRC2.HasAssociateLabel = False
        Me.qtxtRC2.Location = New System.Drawing.Point(551, 176)
        Me.qtxtRC2.MaxLength = 2
        Me.qtxtRC2.MoneyPrecision = 2
        Me.qtxtRC2.Name = "qtxtRC2"
        Me.qtxtRC2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtRC2.TabIndex = 23
        '
        'qtxtRC1
        '
        Me.qtxtRC1.AllowNegativeNumbers = False
        Me.qtxtRC1.AssociateLabel = Nothing
        Me.qtxtRC1.AssociateLabelAutoSize = False
        Me.qtxtRC1.AssociateLabelHighlightOnFocus = False
        Me.qtxtRC1.AssociateLabelPadding = 0
        Me.qtxtRC1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtRC1.AssociateLabelText = Nothing
        Me.qtxtRC1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRC1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRC1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRC1.ChangeBackColorOnFocus = True
        Me.qtxtRC1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtRC1.Editable = True
        Me.qtxtRC1.EnforceLowerCase = False
        Me.qtxtRC1.EnforceNormalCase = False
        Me.qtxtRC1.EnforceUpperCase = False
        Me.qtxtRC1.HasAssociateLabel = False
        Me.qtxtRC1.Location = New System.Drawing.Point(515, 176)
        Me.qtxtRC1.MaxLength = 2
        Me.qtxtRC1.MoneyPrecision = 2
        Me.qtxtRC1.Name = "qtxtRC1"
        Me.qtxtRC1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtRC1.TabIndex = 22
        '
        'qtxtBU5
        '
        Me.qtxtBU5.AllowNegativeNumbers = False
        Me.qtxtBU5.AssociateLabel = Nothing
        Me.qtxtBU5.AssociateLabelAutoSize = False
        Me.qtxtBU5.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU5.AssociateLabelPadding = 0
        Me.qtxtBU5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtBU5.AssociateLabelText = Nothing
        Me.qtxtBU5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU5.ChangeBackColorOnFocus = True
        Me.qtxtBU5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtBU5.Editable = True
        Me.qtxtBU5.EnforceLowerCase = False
        Me.qtxtBU5.EnforceNormalCase = False
        Me.qtxtBU5.EnforceUpperCase = False
        Me.qtxtBU5.HasAssociateLabel = False
        Me.qtxtBU5.Location = New System.Drawing.Point(343, 175)
        Me.qtxtBU5.MaxLength = 2
        Me.qtxtBU5.MoneyPrecision = 2
        Me.qtxtBU5.Name = "qtxtBU5"
        Me.qtxtBU5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU5.TabIndex = 21
        '
        'qtxtBU4
        '
        Me.qtxtBU4.AllowNegativeNumbers = False
        Me.qtxtBU4.AssociateLabel = Nothing
        Me.qtxtBU4.AssociateLabelAutoSize = False
        Me.qtxtBU4.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU4.AssociateLabelPadding = 0
        Me.qtxtBU4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtBU4.AssociateLabelText = Nothing
        Me.qtxtBU4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU4.ChangeBackColorOnFocus = True
        Me.qtxtBU4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtBU4.Editable = True
        Me.qtxtBU4.EnforceLowerCase = False
        Me.qtxtBU4.EnforceNormalCase = False
        Me.qtxtBU4.EnforceUpperCase = False
        Me.qtxtBU4.HasAssociateLabel = False
        Me.qtxtBU4.Location = New System.Drawing.Point(307, 175)
        Me.qtxtBU4.MaxLength = 2
        Me.qtxtBU4.MoneyPrecision = 2
        Me.qtxtBU4.Name = "qtxtBU4"
        Me.qtxtBU4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU4.TabIndex = 20
        '
        'qtxtBU3
        '
        Me.qtxtBU3.AcceptsReturn = True
        Me.qtxtBU3.AllowNegativeNumbers = False
        Me.qtxtBU3.AssociateLabel = Nothing
        Me.qtxtBU3.AssociateLabelAutoSize = False
        Me.qtxtBU3.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU3.AssociateLabelPadding = 0
        Me.qtxtBU3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtBU3.AssociateLabelText = Nothing
        Me.qtxtBU3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU3.ChangeBackColorOnFocus = True
        Me.qtxtBU3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtBU3.Editable = True
        Me.qtxtBU3.EnforceLowerCase = False
        Me.qtxtBU3.EnforceNormalCase = False
        Me.qtxtBU3.EnforceUpperCase = False
        Me.qtxtBU3.HasAssociateLabel = False
        Me.qtxtBU3.Location = New System.Drawing.Point(271, 175)
        Me.qtxtBU3.MaxLength = 2
        Me.qtxtBU3.MoneyPrecision = 2
        Me.qtxtBU3.Name = "qtxtBU3"
        Me.qtxtBU3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU3.TabIndex = 19
        '
        'qtxtBU2
        '
        Me.qtxtBU2.AllowNegativeNumbers = False
        Me.qtxtBU2.AssociateLabel = Nothing
        Me.qtxtBU2.AssociateLabelAutoSize = False
        Me.qtxtBU2.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU2.AssociateLabelPadding = 0
        Me.qtxtBU2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtBU2.AssociateLabelText = Nothing
        Me.qtxtBU2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU2.ChangeBackColorOnFocus = True
        Me.qtxtBU2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtBU2.Editable = True
        Me.qtxtBU2.EnforceLowerCase = False
        Me.qtxtBU2.EnforceNormalCase = False
        Me.qtxtBU2.EnforceUpperCase = False
        Me.qtxtBU2.HasAssociateLabel = False
        Me.qtxtBU2.Location = New System.Drawing.Point(235, 175)
        Me.qtxtBU2.MaxLength = 2
        Me.qtxtBU2.MoneyPrecision = 2
        Me.qtxtBU2.Name = "qtxtBU2"
        Me.qtxtBU2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU2.TabIndex = 18
        '
        'qtxtBU1
        '
        Me.qtxtBU1.AllowNegativeNumbers = False
        Me.qtxtBU1.AssociateLabel = Nothing
        Me.qtxtBU1.AssociateLabelAutoSize = False
        Me.qtxtBU1.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU1.AssociateLabelPadding = 0
        Me.qtxtBU1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtBU1.AssociateLabelText = Nothing
        Me.qtxtBU1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU1.ChangeBackColorOnFocus = True
        Me.qtxtBU1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtBU1.Editable = True
        Me.qtxtBU1.EnforceLowerCase = False
        Me.qtxtBU1.EnforceNormalCase = False
        Me.qtxtBU1.EnforceUpperCase = False
        Me.qtxtBU1.HasAssociateLabel = False
        Me.qtxtBU1.Location = New System.Drawing.Point(199, 175)
        Me.qtxtBU1.MaxLength = 2
        Me.qtxtBU1.MoneyPrecision = 2
        Me.qtxtBU1.Name = "qtxtBU1"
        Me.qtxtBU1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU1.TabIndex = 17
        '
        'qbttnBU
        '
        Me.qbttnBU.Location = New System.Drawing.Point(84, 172)
        Me.qbttnBU.Name = "qbttnBU"
        Me.qbttnBU.Size = New System.Drawing.Size(26, 26)
        Me.qbttnBU.TabIndex = 106
        Me.qbttnBU.TabStop = False
        Me.qbttnBU.UseVisualStyleBackColor = True
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(112, 179)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(79, 13)
        Me.TeltanorLabel1.TabIndex = 94
        Me.TeltanorLabel1.Text = "Bargaining Unit"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = True
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = 1.3!
        Me.TeltanorLabel2.Location = New System.Drawing.Point(443, 179)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(67, 13)
        Me.TeltanorLabel2.TabIndex = 100
        Me.TeltanorLabel2.Text = "Report Code"
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'qcmbAllPlans
        '
        Me.qcmbAllPlans.AssociateLabel = Nothing
        Me.qcmbAllPlans.AssociateLabelAutoSize = False
        Me.qcmbAllPlans.AssociateLabelHighlightOnFocus = False
        Me.qcmbAllPlans.AssociateLabelPadding = 0
        Me.qcmbAllPlans.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbAllPlans.AssociateLabelText = Nothing
        Me.qcmbAllPlans.BackColor = System.Drawing.Color.White
        Me.qcmbAllPlans.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbAllPlans.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbAllPlans.Editable = True
        Me.qcmbAllPlans.FormattingEnabled = True
        Me.qcmbAllPlans.GrowOnGotFocus = False
        Me.qcmbAllPlans.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbAllPlans.HasAssociateLabel = False
        Me.qcmbAllPlans.IsMasterFile = False
        Me.qcmbAllPlans.Location = New System.Drawing.Point(198, 408)
        Me.qcmbAllPlans.Name = "qcmbAllPlans"
        Me.qcmbAllPlans.Size = New System.Drawing.Size(53, 21)
        Me.qcmbAllPlans.TabIndex = 69
        '
        'TeltanorLabel23
        '
        Me.TeltanorLabel23.AutoSize = True
        Me.TeltanorLabel23.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel23.BorderWidth = 1.3!
        Me.TeltanorLabel23.Location = New System.Drawing.Point(110, 411)
        Me.TeltanorLabel23.Name = "TeltanorLabel23"
        Me.TeltanorLabel23.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.Size = New System.Drawing.Size(86, 13)
        Me.TeltanorLabel23.TabIndex = 93
        Me.TeltanorLabel23.Text = "All Plans Posted:"
        Me.TeltanorLabel23.WillDrawBorder = True
        '
        'TeltanorLabel20
        '
        Me.TeltanorLabel20.AutoSize = True
        Me.TeltanorLabel20.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel20.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel20.BorderWidth = 1.3!
        Me.TeltanorLabel20.Location = New System.Drawing.Point(704, 243)
        Me.TeltanorLabel20.Name = "TeltanorLabel20"
        Me.TeltanorLabel20.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel20.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel20.TabIndex = 45
        Me.TeltanorLabel20.Text = "/"
        Me.TeltanorLabel20.WillDrawBorder = True
        '
        'TeltanorLabel19
        '
        Me.TeltanorLabel19.AutoSize = True
        Me.TeltanorLabel19.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel19.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel19.BorderWidth = 1.3!
        Me.TeltanorLabel19.Location = New System.Drawing.Point(586, 242)
        Me.TeltanorLabel19.Name = "TeltanorLabel19"
        Me.TeltanorLabel19.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel19.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel19.TabIndex = 42
        Me.TeltanorLabel19.Text = "/"
        Me.TeltanorLabel19.WillDrawBorder = True
        '
        'TeltanorLabel18
        '
        Me.TeltanorLabel18.AutoSize = True
        Me.TeltanorLabel18.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel18.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel18.BorderWidth = 1.3!
        Me.TeltanorLabel18.Location = New System.Drawing.Point(466, 243)
        Me.TeltanorLabel18.Name = "TeltanorLabel18"
        Me.TeltanorLabel18.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel18.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel18.TabIndex = 39
        Me.TeltanorLabel18.Text = "/"
        Me.TeltanorLabel18.WillDrawBorder = True
        '
        'TeltanorLabel17
        '
        Me.TeltanorLabel17.AutoSize = True
        Me.TeltanorLabel17.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel17.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel17.BorderWidth = 1.3!
        Me.TeltanorLabel17.Location = New System.Drawing.Point(349, 243)
        Me.TeltanorLabel17.Name = "TeltanorLabel17"
        Me.TeltanorLabel17.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel17.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel17.TabIndex = 36
        Me.TeltanorLabel17.Text = "/"
        Me.TeltanorLabel17.WillDrawBorder = True
        '
        'TeltanorLabel10
        '
        Me.TeltanorLabel10.AutoSize = True
        Me.TeltanorLabel10.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel10.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel10.BorderWidth = 1.3!
        Me.TeltanorLabel10.Location = New System.Drawing.Point(235, 243)
        Me.TeltanorLabel10.Name = "TeltanorLabel10"
        Me.TeltanorLabel10.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel10.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel10.TabIndex = 33
        Me.TeltanorLabel10.Text = "/"
        Me.TeltanorLabel10.WillDrawBorder = True
        '
        'qtxtPosCtlYear
        '
        Me.qtxtPosCtlYear.AllowNegativeNumbers = False
        Me.qtxtPosCtlYear.AssociateLabel = Nothing
        Me.qtxtPosCtlYear.AssociateLabelAutoSize = False
        Me.qtxtPosCtlYear.AssociateLabelHighlightOnFocus = False
        Me.qtxtPosCtlYear.AssociateLabelPadding = 0
        Me.qtxtPosCtlYear.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtPosCtlYear.AssociateLabelText = Nothing
        Me.qtxtPosCtlYear.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPosCtlYear.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPosCtlYear.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPosCtlYear.ChangeBackColorOnFocus = True
        Me.qtxtPosCtlYear.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtPosCtlYear.Editable = True
        Me.qtxtPosCtlYear.EnforceLowerCase = False
        Me.qtxtPosCtlYear.EnforceNormalCase = False
        Me.qtxtPosCtlYear.EnforceUpperCase = False
        Me.qtxtPosCtlYear.HasAssociateLabel = False
        Me.qtxtPosCtlYear.Location = New System.Drawing.Point(454, 89)
        Me.qtxtPosCtlYear.MaxLength = 2
        Me.qtxtPosCtlYear.MoneyPrecision = 2
        Me.qtxtPosCtlYear.Name = "qtxtPosCtlYear"
        Me.qtxtPosCtlYear.Size = New System.Drawing.Size(24, 20)
        Me.qtxtPosCtlYear.TabIndex = 13
        '
        'TeltanorLabel9
        '
        Me.TeltanorLabel9.AutoSize = True
        Me.TeltanorLabel9.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel9.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel9.BorderWidth = 1.3!
        Me.TeltanorLabel9.Location = New System.Drawing.Point(340, 92)
        Me.TeltanorLabel9.Name = "TeltanorLabel9"
        Me.TeltanorLabel9.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel9.Size = New System.Drawing.Size(108, 13)
        Me.TeltanorLabel9.TabIndex = 82
        Me.TeltanorLabel9.Text = "Position Control Year:"
        Me.TeltanorLabel9.WillDrawBorder = True
        '
        'qdateStart
        '
        Me.qdateStart.AssociateLabel = Nothing
        Me.qdateStart.AssociateLabelAutoSize = False
        Me.qdateStart.AssociateLabelHighlightOnFocus = False
        Me.qdateStart.AssociateLabelPadding = 0
        Me.qdateStart.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qdateStart.AssociateLabelText = Nothing
        Me.qdateStart.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateStart.ChangeBackColorOnFocus = True
        Me.qdateStart.CustomFormat = "MM/dd/yyyy"
        Me.qdateStart.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.CurrentDate
        Me.qdateStart.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.ShortDate
        Me.qdateStart.Editable = True
        Me.qdateStart.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateStart.HasAssociateLabel = False
        Me.qdateStart.Location = New System.Drawing.Point(199, 136)
        Me.qdateStart.Name = "qdateStart"
        Me.qdateStart.Size = New System.Drawing.Size(98, 20)
        Me.qdateStart.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Standard
        Me.qdateStart.TabIndex = 16
        Me.qdateStart.TabStop = False
        Me.qdateStart.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'qchkUpdLockedEmployer
        '
        Me.qchkUpdLockedEmployer.AutoSize = True
        Me.qchkUpdLockedEmployer.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkUpdLockedEmployer.Checked = True
        Me.qchkUpdLockedEmployer.CheckState = System.Windows.Forms.CheckState.Checked
        Me.qchkUpdLockedEmployer.Editable = True
        Me.qchkUpdLockedEmployer.Location = New System.Drawing.Point(247, 113)
        Me.qchkUpdLockedEmployer.Name = "qchkUpdLockedEmployer"
        Me.qchkUpdLockedEmployer.Size = New System.Drawing.Size(75, 17)
        Me.qchkUpdLockedEmployer.TabIndex = 15
        Me.qchkUpdLockedEmployer.Text = "Employer :"
        Me.qchkUpdLockedEmployer.UseVisualStyleBackColor = True
        '
        'qcmbBxRunMode
        '
        Me.qcmbBxRunMode.AssociateLabel = Nothing
        Me.qcmbBxRunMode.AssociateLabelAutoSize = False
        Me.qcmbBxRunMode.AssociateLabelHighlightOnFocus = False
        Me.qcmbBxRunMode.AssociateLabelPadding = 0
        Me.qcmbBxRunMode.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbBxRunMode.AssociateLabelText = Nothing
        Me.qcmbBxRunMode.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbBxRunMode.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbBxRunMode.BackColor = System.Drawing.Color.White
        Me.qcmbBxRunMode.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBxRunMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbBxRunMode.Editable = True
        Me.qcmbBxRunMode.FormattingEnabled = True
        Me.qcmbBxRunMode.GrowOnGotFocus = False
        Me.qcmbBxRunMode.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbBxRunMode.HasAssociateLabel = False
        Me.qcmbBxRunMode.IsMasterFile = False
        Me.qcmbBxRunMode.Items.AddRange(New Object() {"L - Leave group", "A - Alpha"})
        Me.qcmbBxRunMode.Location = New System.Drawing.Point(198, 63)
        Me.qcmbBxRunMode.Name = "qcmbBxRunMode"
        Me.qcmbBxRunMode.Size = New System.Drawing.Size(130, 21)
        Me.qcmbBxRunMode.TabIndex = 10
        '
        'TeltanorLabel7
        '
        Me.TeltanorLabel7.AutoSize = True
        Me.TeltanorLabel7.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel7.BorderWidth = 1.3!
        Me.TeltanorLabel7.Location = New System.Drawing.Point(139, 66)
        Me.TeltanorLabel7.Name = "TeltanorLabel7"
        Me.TeltanorLabel7.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.Size = New System.Drawing.Size(60, 13)
        Me.TeltanorLabel7.TabIndex = 67
        Me.TeltanorLabel7.Text = "Run Mode:"
        Me.TeltanorLabel7.WillDrawBorder = True
        '
        'qchkUpdLockedEmployee
        '
        Me.qchkUpdLockedEmployee.AutoSize = True
        Me.qchkUpdLockedEmployee.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkUpdLockedEmployee.Checked = True
        Me.qchkUpdLockedEmployee.CheckState = System.Windows.Forms.CheckState.Checked
        Me.qchkUpdLockedEmployee.Editable = True
        Me.qchkUpdLockedEmployee.Location = New System.Drawing.Point(10, 112)
        Me.qchkUpdLockedEmployee.Name = "qchkUpdLockedEmployee"
        Me.qchkUpdLockedEmployee.Size = New System.Drawing.Size(202, 17)
        Me.qchkUpdLockedEmployee.TabIndex = 14
        Me.qchkUpdLockedEmployee.Text = "Update Locked Amounts - Employee:"
        Me.qchkUpdLockedEmployee.UseVisualStyleBackColor = True
        '
        'TeltanorLabel8
        '
        Me.TeltanorLabel8.AutoSize = True
        Me.TeltanorLabel8.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel8.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel8.BorderWidth = 1.3!
        Me.TeltanorLabel8.Location = New System.Drawing.Point(141, 140)
        Me.TeltanorLabel8.Name = "TeltanorLabel8"
        Me.TeltanorLabel8.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel8.Size = New System.Drawing.Size(58, 13)
        Me.TeltanorLabel8.TabIndex = 79
        Me.TeltanorLabel8.Text = "Start Date:"
        Me.TeltanorLabel8.WillDrawBorder = True
        '
        'qchkUpdLockedSalary
        '
        Me.qchkUpdLockedSalary.AutoSize = True
        Me.qchkUpdLockedSalary.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkUpdLockedSalary.Checked = True
        Me.qchkUpdLockedSalary.CheckState = System.Windows.Forms.CheckState.Checked
        Me.qchkUpdLockedSalary.Editable = True
        Me.qchkUpdLockedSalary.Location = New System.Drawing.Point(225, 89)
        Me.qchkUpdLockedSalary.Name = "qchkUpdLockedSalary"
        Me.qchkUpdLockedSalary.Size = New System.Drawing.Size(97, 17)
        Me.qchkUpdLockedSalary.TabIndex = 12
        Me.qchkUpdLockedSalary.Text = "Locked Salary:"
        Me.qchkUpdLockedSalary.UseVisualStyleBackColor = True
        '
        'qcmbBxSort
        '
        Me.qcmbBxSort.AssociateLabel = Nothing
        Me.qcmbBxSort.AssociateLabelAutoSize = False
        Me.qcmbBxSort.AssociateLabelHighlightOnFocus = False
        Me.qcmbBxSort.AssociateLabelPadding = 0
        Me.qcmbBxSort.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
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
        Me.qcmbBxSort.Location = New System.Drawing.Point(199, 36)
        Me.qcmbBxSort.Name = "qcmbBxSort"
        Me.qcmbBxSort.Size = New System.Drawing.Size(130, 21)
        Me.qcmbBxSort.TabIndex = 9
        '
        'TeltanorLabel21
        '
        Me.TeltanorLabel21.AutoSize = True
        Me.TeltanorLabel21.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel21.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel21.BorderWidth = 1.3!
        Me.TeltanorLabel21.Location = New System.Drawing.Point(156, 39)
        Me.TeltanorLabel21.Name = "TeltanorLabel21"
        Me.TeltanorLabel21.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel21.Size = New System.Drawing.Size(43, 13)
        Me.TeltanorLabel21.TabIndex = 59
        Me.TeltanorLabel21.Text = "Sort by:"
        Me.TeltanorLabel21.WillDrawBorder = True
        '
        'qtxtBxRpTitle
        '
        Me.qtxtBxRpTitle.AllowNegativeNumbers = False
        Me.qtxtBxRpTitle.AssociateLabel = Nothing
        Me.qtxtBxRpTitle.AssociateLabelAutoSize = False
        Me.qtxtBxRpTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxRpTitle.AssociateLabelPadding = 0
        Me.qtxtBxRpTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtBxRpTitle.AssociateLabelText = Nothing
        Me.qtxtBxRpTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxRpTitle.ChangeBackColorOnFocus = True
        Me.qtxtBxRpTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtBxRpTitle.Editable = True
        Me.qtxtBxRpTitle.EnforceLowerCase = False
        Me.qtxtBxRpTitle.EnforceNormalCase = False
        Me.qtxtBxRpTitle.EnforceUpperCase = False
        Me.qtxtBxRpTitle.HasAssociateLabel = False
        Me.qtxtBxRpTitle.Location = New System.Drawing.Point(199, 9)
        Me.qtxtBxRpTitle.MaxLength = 30
        Me.qtxtBxRpTitle.MoneyPrecision = 2
        Me.qtxtBxRpTitle.Name = "qtxtBxRpTitle"
        Me.qtxtBxRpTitle.Size = New System.Drawing.Size(284, 20)
        Me.qtxtBxRpTitle.TabIndex = 8
        '
        'TeltanorLabel22
        '
        Me.TeltanorLabel22.AutoSize = True
        Me.TeltanorLabel22.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel22.BorderWidth = 1.3!
        Me.TeltanorLabel22.Location = New System.Drawing.Point(134, 12)
        Me.TeltanorLabel22.Name = "TeltanorLabel22"
        Me.TeltanorLabel22.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.Size = New System.Drawing.Size(65, 13)
        Me.TeltanorLabel22.TabIndex = 57
        Me.TeltanorLabel22.Text = "Report Title:"
        Me.TeltanorLabel22.WillDrawBorder = True
        '
        'qchkUpdLockedFTE
        '
        Me.qchkUpdLockedFTE.AutoSize = True
        Me.qchkUpdLockedFTE.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkUpdLockedFTE.Checked = True
        Me.qchkUpdLockedFTE.CheckState = System.Windows.Forms.CheckState.Checked
        Me.qchkUpdLockedFTE.Editable = True
        Me.qchkUpdLockedFTE.Location = New System.Drawing.Point(79, 89)
        Me.qchkUpdLockedFTE.Name = "qchkUpdLockedFTE"
        Me.qchkUpdLockedFTE.Size = New System.Drawing.Size(133, 17)
        Me.qchkUpdLockedFTE.TabIndex = 11
        Me.qchkUpdLockedFTE.Text = "Update Locked FTE's:"
        Me.qchkUpdLockedFTE.UseVisualStyleBackColor = True
        '
        'TeltanorLabel6
        '
        Me.TeltanorLabel6.AutoSize = True
        Me.TeltanorLabel6.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel6.BorderWidth = 1.3!
        Me.TeltanorLabel6.Location = New System.Drawing.Point(102, 386)
        Me.TeltanorLabel6.Name = "TeltanorLabel6"
        Me.TeltanorLabel6.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.Size = New System.Drawing.Size(89, 13)
        Me.TeltanorLabel6.TabIndex = 66
        Me.TeltanorLabel6.Text = "Vendor Numbers:"
        Me.TeltanorLabel6.WillDrawBorder = True
        '
        'qcmbPrimary
        '
        Me.qcmbPrimary.AssociateLabel = Nothing
        Me.qcmbPrimary.AssociateLabelAutoSize = False
        Me.qcmbPrimary.AssociateLabelHighlightOnFocus = False
        Me.qcmbPrimary.AssociateLabelPadding = 0
        Me.qcmbPrimary.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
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
        Me.qcmbPrimary.Location = New System.Drawing.Point(480, 409)
        Me.qcmbPrimary.Name = "qcmbPrimary"
        Me.qcmbPrimary.Size = New System.Drawing.Size(53, 21)
        Me.qcmbPrimary.TabIndex = 71
        '
        'qtxtVendor5
        '
        Me.qtxtVendor5.AllowNegativeNumbers = False
        Me.qtxtVendor5.AssociateLabel = Nothing
        Me.qtxtVendor5.AssociateLabelAutoSize = False
        Me.qtxtVendor5.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendor5.AssociateLabelPadding = 0
        Me.qtxtVendor5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtVendor5.AssociateLabelText = Nothing
        Me.qtxtVendor5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendor5.ChangeBackColorOnFocus = True
        Me.qtxtVendor5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtVendor5.Editable = True
        Me.qtxtVendor5.EnforceLowerCase = False
        Me.qtxtVendor5.EnforceNormalCase = False
        Me.qtxtVendor5.EnforceUpperCase = False
        Me.qtxtVendor5.HasAssociateLabel = False
        Me.qtxtVendor5.Location = New System.Drawing.Point(528, 383)
        Me.qtxtVendor5.MaxLength = 6
        Me.qtxtVendor5.MoneyPrecision = 2
        Me.qtxtVendor5.Name = "qtxtVendor5"
        Me.qtxtVendor5.Size = New System.Drawing.Size(62, 20)
        Me.qtxtVendor5.TabIndex = 68
        '
        'qtxtVendor4
        '
        Me.qtxtVendor4.AllowNegativeNumbers = False
        Me.qtxtVendor4.AssociateLabel = Nothing
        Me.qtxtVendor4.AssociateLabelAutoSize = False
        Me.qtxtVendor4.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendor4.AssociateLabelPadding = 0
        Me.qtxtVendor4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtVendor4.AssociateLabelText = Nothing
        Me.qtxtVendor4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendor4.ChangeBackColorOnFocus = True
        Me.qtxtVendor4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtVendor4.Editable = True
        Me.qtxtVendor4.EnforceLowerCase = False
        Me.qtxtVendor4.EnforceNormalCase = False
        Me.qtxtVendor4.EnforceUpperCase = False
        Me.qtxtVendor4.HasAssociateLabel = False
        Me.qtxtVendor4.Location = New System.Drawing.Point(445, 383)
        Me.qtxtVendor4.MaxLength = 6
        Me.qtxtVendor4.MoneyPrecision = 2
        Me.qtxtVendor4.Name = "qtxtVendor4"
        Me.qtxtVendor4.Size = New System.Drawing.Size(62, 20)
        Me.qtxtVendor4.TabIndex = 67
        '
        'qtxtVendor3
        '
        Me.qtxtVendor3.AllowNegativeNumbers = False
        Me.qtxtVendor3.AssociateLabel = Nothing
        Me.qtxtVendor3.AssociateLabelAutoSize = False
        Me.qtxtVendor3.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendor3.AssociateLabelPadding = 0
        Me.qtxtVendor3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtVendor3.AssociateLabelText = Nothing
        Me.qtxtVendor3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendor3.ChangeBackColorOnFocus = True
        Me.qtxtVendor3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtVendor3.Editable = True
        Me.qtxtVendor3.EnforceLowerCase = False
        Me.qtxtVendor3.EnforceNormalCase = False
        Me.qtxtVendor3.EnforceUpperCase = False
        Me.qtxtVendor3.HasAssociateLabel = False
        Me.qtxtVendor3.Location = New System.Drawing.Point(362, 383)
        Me.qtxtVendor3.MaxLength = 6
        Me.qtxtVendor3.MoneyPrecision = 2
        Me.qtxtVendor3.Name = "qtxtVendor3"
        Me.qtxtVendor3.Size = New System.Drawing.Size(62, 20)
        Me.qtxtVendor3.TabIndex = 66
        '
        'qtxtVendor2
        '
        Me.qtxtVendor2.AllowNegativeNumbers = False
        Me.qtxtVendor2.AssociateLabel = Nothing
        Me.qtxtVendor2.AssociateLabelAutoSize = False
        Me.qtxtVendor2.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendor2.AssociateLabelPadding = 0
        Me.qtxtVendor2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtVendor2.AssociateLabelText = Nothing
        Me.qtxtVendor2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendor2.ChangeBackColorOnFocus = True
        Me.qtxtVendor2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtVendor2.Editable = True
        Me.qtxtVendor2.EnforceLowerCase = False
        Me.qtxtVendor2.EnforceNormalCase = False
        Me.qtxtVendor2.EnforceUpperCase = False
        Me.qtxtVendor2.HasAssociateLabel = False
        Me.qtxtVendor2.Location = New System.Drawing.Point(279, 383)
        Me.qtxtVendor2.MaxLength = 6
        Me.qtxtVendor2.MoneyPrecision = 2
        Me.qtxtVendor2.Name = "qtxtVendor2"
        Me.qtxtVendor2.Size = New System.Drawing.Size(62, 20)
        Me.qtxtVendor2.TabIndex = 65
        '
        'qtxtVendor1
        '
        Me.qtxtVendor1.AllowNegativeNumbers = False
        Me.qtxtVendor1.AssociateLabel = Nothing
        Me.qtxtVendor1.AssociateLabelAutoSize = False
        Me.qtxtVendor1.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendor1.AssociateLabelPadding = 0
        Me.qtxtVendor1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtVendor1.AssociateLabelText = Nothing
        Me.qtxtVendor1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendor1.ChangeBackColorOnFocus = True
        Me.qtxtVendor1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtVendor1.Editable = True
        Me.qtxtVendor1.EnforceLowerCase = False
        Me.qtxtVendor1.EnforceNormalCase = False
        Me.qtxtVendor1.EnforceUpperCase = False
        Me.qtxtVendor1.HasAssociateLabel = False
        Me.qtxtVendor1.Location = New System.Drawing.Point(199, 383)
        Me.qtxtVendor1.MaxLength = 6
        Me.qtxtVendor1.MoneyPrecision = 2
        Me.qtxtVendor1.Name = "qtxtVendor1"
        Me.qtxtVendor1.Size = New System.Drawing.Size(62, 20)
        Me.qtxtVendor1.TabIndex = 64
        '
        'qcmbSection125
        '
        Me.qcmbSection125.AssociateLabel = Nothing
        Me.qcmbSection125.AssociateLabelAutoSize = False
        Me.qcmbSection125.AssociateLabelHighlightOnFocus = False
        Me.qcmbSection125.AssociateLabelPadding = 0
        Me.qcmbSection125.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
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
        Me.qcmbSection125.Location = New System.Drawing.Point(361, 408)
        Me.qcmbSection125.Name = "qcmbSection125"
        Me.qcmbSection125.Size = New System.Drawing.Size(53, 21)
        Me.qcmbSection125.TabIndex = 70
        '
        'TeltanorLabel32
        '
        Me.TeltanorLabel32.AutoSize = True
        Me.TeltanorLabel32.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel32.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel32.BorderWidth = 1.3!
        Me.TeltanorLabel32.Location = New System.Drawing.Point(433, 412)
        Me.TeltanorLabel32.Name = "TeltanorLabel32"
        Me.TeltanorLabel32.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel32.Size = New System.Drawing.Size(44, 13)
        Me.TeltanorLabel32.TabIndex = 42
        Me.TeltanorLabel32.Text = "Primary:"
        Me.TeltanorLabel32.WillDrawBorder = True
        '
        'TeltanorLabel31
        '
        Me.TeltanorLabel31.AutoSize = True
        Me.TeltanorLabel31.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel31.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel31.BorderWidth = 1.3!
        Me.TeltanorLabel31.Location = New System.Drawing.Point(314, 439)
        Me.TeltanorLabel31.Name = "TeltanorLabel31"
        Me.TeltanorLabel31.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel31.Size = New System.Drawing.Size(41, 13)
        Me.TeltanorLabel31.TabIndex = 48
        Me.TeltanorLabel31.Text = "D Flag:"
        Me.TeltanorLabel31.WillDrawBorder = True
        '
        'qtxtDFlag
        '
        Me.qtxtDFlag.AllowNegativeNumbers = False
        Me.qtxtDFlag.AssociateLabel = Nothing
        Me.qtxtDFlag.AssociateLabelAutoSize = False
        Me.qtxtDFlag.AssociateLabelHighlightOnFocus = False
        Me.qtxtDFlag.AssociateLabelPadding = 0
        Me.qtxtDFlag.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtDFlag.AssociateLabelText = Nothing
        Me.qtxtDFlag.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDFlag.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDFlag.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDFlag.ChangeBackColorOnFocus = True
        Me.qtxtDFlag.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtDFlag.Editable = True
        Me.qtxtDFlag.EnforceLowerCase = False
        Me.qtxtDFlag.EnforceNormalCase = False
        Me.qtxtDFlag.EnforceUpperCase = False
        Me.qtxtDFlag.HasAssociateLabel = False
        Me.qtxtDFlag.Location = New System.Drawing.Point(361, 435)
        Me.qtxtDFlag.MaxLength = 1
        Me.qtxtDFlag.MoneyPrecision = 2
        Me.qtxtDFlag.Name = "qtxtDFlag"
        Me.qtxtDFlag.Size = New System.Drawing.Size(30, 20)
        Me.qtxtDFlag.TabIndex = 74
        '
        'TeltanorLabel28
        '
        Me.TeltanorLabel28.AutoSize = True
        Me.TeltanorLabel28.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel28.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel28.BorderWidth = 1.3!
        Me.TeltanorLabel28.Location = New System.Drawing.Point(153, 438)
        Me.TeltanorLabel28.Name = "TeltanorLabel28"
        Me.TeltanorLabel28.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel28.Size = New System.Drawing.Size(42, 13)
        Me.TeltanorLabel28.TabIndex = 46
        Me.TeltanorLabel28.Text = "M Flag:"
        Me.TeltanorLabel28.WillDrawBorder = True
        '
        'qcmbCobra
        '
        Me.qcmbCobra.AssociateLabel = Nothing
        Me.qcmbCobra.AssociateLabelAutoSize = False
        Me.qcmbCobra.AssociateLabelHighlightOnFocus = False
        Me.qcmbCobra.AssociateLabelPadding = 0
        Me.qcmbCobra.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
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
        Me.qcmbCobra.Location = New System.Drawing.Point(593, 409)
        Me.qcmbCobra.Name = "qcmbCobra"
        Me.qcmbCobra.Size = New System.Drawing.Size(53, 21)
        Me.qcmbCobra.TabIndex = 72
        '
        'qtxtMFlag
        '
        Me.qtxtMFlag.AcceptsReturn = True
        Me.qtxtMFlag.AllowNegativeNumbers = False
        Me.qtxtMFlag.AssociateLabel = Nothing
        Me.qtxtMFlag.AssociateLabelAutoSize = False
        Me.qtxtMFlag.AssociateLabelHighlightOnFocus = False
        Me.qtxtMFlag.AssociateLabelPadding = 0
        Me.qtxtMFlag.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtMFlag.AssociateLabelText = Nothing
        Me.qtxtMFlag.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtMFlag.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtMFlag.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtMFlag.ChangeBackColorOnFocus = True
        Me.qtxtMFlag.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtMFlag.Editable = True
        Me.qtxtMFlag.EnforceLowerCase = False
        Me.qtxtMFlag.EnforceNormalCase = False
        Me.qtxtMFlag.EnforceUpperCase = False
        Me.qtxtMFlag.HasAssociateLabel = False
        Me.qtxtMFlag.Location = New System.Drawing.Point(198, 435)
        Me.qtxtMFlag.MaxLength = 2
        Me.qtxtMFlag.MoneyPrecision = 2
        Me.qtxtMFlag.Name = "qtxtMFlag"
        Me.qtxtMFlag.Size = New System.Drawing.Size(30, 20)
        Me.qtxtMFlag.TabIndex = 73
        '
        'TeltanorLabel30
        '
        Me.TeltanorLabel30.AutoSize = True
        Me.TeltanorLabel30.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel30.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel30.BorderWidth = 1.3!
        Me.TeltanorLabel30.Location = New System.Drawing.Point(552, 412)
        Me.TeltanorLabel30.Name = "TeltanorLabel30"
        Me.TeltanorLabel30.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel30.Size = New System.Drawing.Size(38, 13)
        Me.TeltanorLabel30.TabIndex = 44
        Me.TeltanorLabel30.Text = "Cobra:"
        Me.TeltanorLabel30.WillDrawBorder = True
        '
        'TeltanorLabel29
        '
        Me.TeltanorLabel29.AutoSize = True
        Me.TeltanorLabel29.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel29.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel29.BorderWidth = 1.3!
        Me.TeltanorLabel29.Location = New System.Drawing.Point(291, 412)
        Me.TeltanorLabel29.Name = "TeltanorLabel29"
        Me.TeltanorLabel29.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel29.Size = New System.Drawing.Size(67, 13)
        Me.TeltanorLabel29.TabIndex = 40
        Me.TeltanorLabel29.Text = "Section 125:"
        Me.TeltanorLabel29.WillDrawBorder = True
        '
        'ucBM0850
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tabctrlReports)
        Me.Name = "ucBM0850"
        Me.Size = New System.Drawing.Size(830, 656)
        Me.tabctrlReports.ResumeLayout(False)
        Me.tabReportSelections.ResumeLayout(False)
        Me.tabReportSelections.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
