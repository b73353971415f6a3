Partial Class ucBM0900
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tabctrlReports = New System.Windows.Forms.TabControl()
        Me.tabReportSelections = New System.Windows.Forms.TabPage()
        Me.qcmbOrphanedDed = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qchkShowChangesOnly = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtFiscalYear = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qdateRecordDate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.qcmbBxRunMode = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel7 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel9 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbBxSort = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qchkInclNonBMDed = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.TeltanorLabel8 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel21 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtBxRpTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qchkWriteZeroAmts = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.TeltanorLabel22 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TabEmployeeSelection = New System.Windows.Forms.TabPage()
        Me.TeltanorLabel10 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.mskSSN5 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN4 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN3 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN2 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN1 = New System.Windows.Forms.MaskedTextBox()
        Me.qtxtBenefitStatus5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBenefitStatus4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBenefitStatus3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBenefitStatus2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBenefitStatus1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qbttnBenefitStatus = New System.Windows.Forms.Button()
        Me.TeltanorLabel6 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtBU5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qbttnBU = New System.Windows.Forms.Button()
        Me.TeltanorLabel5 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtControlGroup5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtControlGroup4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtControlGroup3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtControlGroup2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtControlGroup1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qbttnControlGroup = New System.Windows.Forms.Button()
        Me.TeltanorLabel4 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtPayLocation5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayLocation4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayLocation3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayLocation2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayLocation1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qbttnPayLocation = New System.Windows.Forms.Button()
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtPayCode5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayCode4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayCode3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayCode2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayCode1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qbttnPayCode = New System.Windows.Forms.Button()
        Me.TeltanorLabel24 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qbttnPaySched = New System.Windows.Forms.Button()
        Me.qtxtPaySched5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPaySched4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPaySched3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPaySched2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPaySched1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TabDedSel = New System.Windows.Forms.TabPage()
        Me.qbttnDeductions = New System.Windows.Forms.Button()
        Me.qtxtDeduction20 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtDeduction19 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtDeduction18 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtDeduction17 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtDeduction16 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtDeduction15 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtDeduction14 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtDeduction13 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtDeduction12 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtDeduction11 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtDeduction10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtDeduction9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtDeduction8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtDeduction7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtDeduction6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtDeduction5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtDeduction4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtDeduction3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtDeduction2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtDeduction1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel25 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbDeductionsAre = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel23 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qbttnLevelCode = New System.Windows.Forms.Button()
        Me.TeltanorLabel19 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qbttnPlanCode = New System.Windows.Forms.Button()
        Me.TeltanorLabel20 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtLevel10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPlan10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel13 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtLevel9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPlan9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel14 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtLevel8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPlan8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel15 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtLevel7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPlan7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel17 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtLevel6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPlan6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel18 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtLevel5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPlan5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel41 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtLevel4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPlan4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel40 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtLevel3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPlan3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel39 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtLevel2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPlan2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel38 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtLevel1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPlan1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel16 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel43 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtPackageCode20 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPackageCode19 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPackageCode18 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPackageCode17 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPackageCode16 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPackageCode15 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPackageCode14 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPackageCode13 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPackageCode12 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPackageCode11 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPackageCode10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPackageCode9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPackageCode8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPackageCode7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPackageCode6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qbttnPackageCode = New System.Windows.Forms.Button()
        Me.qtxtPackageCode5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPackageCode4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPackageCode3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPackageCode2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPackageCode1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel12 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbPackagesAre = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel11 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.tabctrlReports.SuspendLayout()
        Me.tabReportSelections.SuspendLayout()
        Me.TabEmployeeSelection.SuspendLayout()
        Me.TabDedSel.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabctrlReports
        '
        Me.tabctrlReports.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabctrlReports.Controls.Add(Me.tabReportSelections)
        Me.tabctrlReports.Controls.Add(Me.TabEmployeeSelection)
        Me.tabctrlReports.Controls.Add(Me.TabDedSel)
        Me.tabctrlReports.Location = New System.Drawing.Point(17, 26)
        Me.tabctrlReports.Name = "tabctrlReports"
        Me.tabctrlReports.SelectedIndex = 0
        Me.tabctrlReports.Size = New System.Drawing.Size(805, 563)
        Me.tabctrlReports.TabIndex = 35
        '
        'tabReportSelections
        '
        Me.tabReportSelections.AutoScroll = True
        Me.tabReportSelections.Controls.Add(Me.qcmbOrphanedDed)
        Me.tabReportSelections.Controls.Add(Me.qchkShowChangesOnly)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel1)
        Me.tabReportSelections.Controls.Add(Me.qtxtFiscalYear)
        Me.tabReportSelections.Controls.Add(Me.qdateRecordDate)
        Me.tabReportSelections.Controls.Add(Me.qcmbBxRunMode)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel7)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel9)
        Me.tabReportSelections.Controls.Add(Me.qcmbBxSort)
        Me.tabReportSelections.Controls.Add(Me.qchkInclNonBMDed)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel8)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel21)
        Me.tabReportSelections.Controls.Add(Me.qtxtBxRpTitle)
        Me.tabReportSelections.Controls.Add(Me.qchkWriteZeroAmts)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel22)
        Me.tabReportSelections.Location = New System.Drawing.Point(4, 22)
        Me.tabReportSelections.Name = "tabReportSelections"
        Me.tabReportSelections.Padding = New System.Windows.Forms.Padding(3)
        Me.tabReportSelections.Size = New System.Drawing.Size(797, 537)
        Me.tabReportSelections.TabIndex = 1
        Me.tabReportSelections.Text = "Report Selections"
        Me.tabReportSelections.UseVisualStyleBackColor = True
        '
        'qcmbOrphanedDed
        '
        Me.qcmbOrphanedDed.AssociateLabel = Nothing
        Me.qcmbOrphanedDed.AssociateLabelAutoSize = False
        Me.qcmbOrphanedDed.AssociateLabelHighlightOnFocus = False
        Me.qcmbOrphanedDed.AssociateLabelPadding = 0
        Me.qcmbOrphanedDed.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbOrphanedDed.AssociateLabelText = Nothing
        Me.qcmbOrphanedDed.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbOrphanedDed.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbOrphanedDed.BackColor = System.Drawing.Color.White
        Me.qcmbOrphanedDed.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbOrphanedDed.Editable = True
        Me.qcmbOrphanedDed.FormattingEnabled = True
        Me.qcmbOrphanedDed.GrowOnGotFocus = False
        Me.qcmbOrphanedDed.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.Bidirectional
        Me.qcmbOrphanedDed.HasAssociateLabel = False
        Me.qcmbOrphanedDed.IsMasterFile = False
        Me.qcmbOrphanedDed.Items.AddRange(New Object() {"L - Leave group", "A - Alpha"})
        Me.qcmbOrphanedDed.Location = New System.Drawing.Point(257, 188)
        Me.qcmbOrphanedDed.Name = "qcmbOrphanedDed"
        Me.qcmbOrphanedDed.Size = New System.Drawing.Size(244, 21)
        Me.qcmbOrphanedDed.TabIndex = 7
        '
        'qchkShowChangesOnly
        '
        Me.qchkShowChangesOnly.AutoSize = True
        Me.qchkShowChangesOnly.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkShowChangesOnly.Editable = True
        Me.qchkShowChangesOnly.Location = New System.Drawing.Point(145, 90)
        Me.qchkShowChangesOnly.Name = "qchkShowChangesOnly"
        Me.qchkShowChangesOnly.Size = New System.Drawing.Size(125, 17)
        Me.qchkShowChangesOnly.TabIndex = 3
        Me.qchkShowChangesOnly.Text = "Show Changes Only:"
        Me.qchkShowChangesOnly.UseVisualStyleBackColor = True
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(104, 191)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(148, 13)
        Me.TeltanorLabel1.TabIndex = 84
        Me.TeltanorLabel1.Text = "Orphaned Deductions Option:"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'qtxtFiscalYear
        '
        Me.qtxtFiscalYear.AllowNegativeNumbers = False
        Me.qtxtFiscalYear.AssociateLabel = Nothing
        Me.qtxtFiscalYear.AssociateLabelAutoSize = False
        Me.qtxtFiscalYear.AssociateLabelHighlightOnFocus = False
        Me.qtxtFiscalYear.AssociateLabelPadding = 0
        Me.qtxtFiscalYear.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtFiscalYear.AssociateLabelText = Nothing
        Me.qtxtFiscalYear.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFiscalYear.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFiscalYear.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFiscalYear.ChangeBackColorOnFocus = True
        Me.qtxtFiscalYear.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NoSpec
        Me.qtxtFiscalYear.Editable = True
        Me.qtxtFiscalYear.EnforceLowerCase = False
        Me.qtxtFiscalYear.EnforceNormalCase = False
        Me.qtxtFiscalYear.EnforceUpperCase = False
        Me.qtxtFiscalYear.HasAssociateLabel = False
        Me.qtxtFiscalYear.Location = New System.Drawing.Point(257, 136)
        Me.qtxtFiscalYear.MaxLength = 2
        Me.qtxtFiscalYear.MoneyPrecision = 2
        Me.qtxtFiscalYear.Name = "qtxtFiscalYear"
        Me.qtxtFiscalYear.Size = New System.Drawing.Size(24, 20)
        Me.qtxtFiscalYear.TabIndex = 5
        '
        'qdateRecordDate
        '
        Me.qdateRecordDate.AssociateLabel = Nothing
        Me.qdateRecordDate.AssociateLabelAutoSize = False
        Me.qdateRecordDate.AssociateLabelHighlightOnFocus = False
        Me.qdateRecordDate.AssociateLabelPadding = 0
        Me.qdateRecordDate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qdateRecordDate.AssociateLabelText = Nothing
        Me.qdateRecordDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateRecordDate.ChangeBackColorOnFocus = True
        Me.qdateRecordDate.CustomFormat = "MM/dd/yyyy"
        Me.qdateRecordDate.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.DefaultTo1_1_1754
        Me.qdateRecordDate.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.DateOnly
        Me.qdateRecordDate.Editable = True
        Me.qdateRecordDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateRecordDate.HasAssociateLabel = False
        Me.qdateRecordDate.Location = New System.Drawing.Point(257, 162)
        Me.qdateRecordDate.Name = "qdateRecordDate"
        Me.qdateRecordDate.Size = New System.Drawing.Size(98, 20)
        Me.qdateRecordDate.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.SingleDatePicker
        Me.qdateRecordDate.TabIndex = 6
        Me.qdateRecordDate.TabStop = False
        Me.qdateRecordDate.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'qcmbBxRunMode
        '
        Me.qcmbBxRunMode.AssociateLabel = Nothing
        Me.qcmbBxRunMode.AssociateLabelAutoSize = False
        Me.qcmbBxRunMode.AssociateLabelHighlightOnFocus = False
        Me.qcmbBxRunMode.AssociateLabelPadding = 0
        Me.qcmbBxRunMode.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbBxRunMode.AssociateLabelText = Nothing
        Me.qcmbBxRunMode.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbBxRunMode.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbBxRunMode.BackColor = System.Drawing.Color.White
        Me.qcmbBxRunMode.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBxRunMode.Editable = True
        Me.qcmbBxRunMode.FormattingEnabled = True
        Me.qcmbBxRunMode.GrowOnGotFocus = False
        Me.qcmbBxRunMode.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.Bidirectional
        Me.qcmbBxRunMode.HasAssociateLabel = False
        Me.qcmbBxRunMode.IsMasterFile = False
        Me.qcmbBxRunMode.Items.AddRange(New Object() {"L - Leave group", "A - Alpha"})
        Me.qcmbBxRunMode.Location = New System.Drawing.Point(257, 63)
        Me.qcmbBxRunMode.Name = "qcmbBxRunMode"
        Me.qcmbBxRunMode.Size = New System.Drawing.Size(285, 21)
        Me.qcmbBxRunMode.TabIndex = 2
        '
        'TeltanorLabel7
        '
        Me.TeltanorLabel7.AutoSize = True
        Me.TeltanorLabel7.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel7.BorderWidth = 1.3!
        Me.TeltanorLabel7.Location = New System.Drawing.Point(198, 66)
        Me.TeltanorLabel7.Name = "TeltanorLabel7"
        Me.TeltanorLabel7.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.Size = New System.Drawing.Size(60, 13)
        Me.TeltanorLabel7.TabIndex = 67
        Me.TeltanorLabel7.Text = "Run Mode:"
        Me.TeltanorLabel7.WillDrawBorder = True
        '
        'TeltanorLabel9
        '
        Me.TeltanorLabel9.AutoSize = True
        Me.TeltanorLabel9.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel9.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel9.BorderWidth = 1.3!
        Me.TeltanorLabel9.Location = New System.Drawing.Point(226, 139)
        Me.TeltanorLabel9.Name = "TeltanorLabel9"
        Me.TeltanorLabel9.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel9.Size = New System.Drawing.Size(32, 13)
        Me.TeltanorLabel9.TabIndex = 82
        Me.TeltanorLabel9.Text = "Year:"
        Me.TeltanorLabel9.WillDrawBorder = True
        '
        'qcmbBxSort
        '
        Me.qcmbBxSort.AssociateLabel = Nothing
        Me.qcmbBxSort.AssociateLabelAutoSize = False
        Me.qcmbBxSort.AssociateLabelHighlightOnFocus = False
        Me.qcmbBxSort.AssociateLabelPadding = 0
        Me.qcmbBxSort.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbBxSort.AssociateLabelText = Nothing
        Me.qcmbBxSort.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbBxSort.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbBxSort.BackColor = System.Drawing.Color.White
        Me.qcmbBxSort.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBxSort.Editable = True
        Me.qcmbBxSort.FormattingEnabled = True
        Me.qcmbBxSort.GrowOnGotFocus = False
        Me.qcmbBxSort.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.Bidirectional
        Me.qcmbBxSort.HasAssociateLabel = False
        Me.qcmbBxSort.IsMasterFile = False
        Me.qcmbBxSort.Items.AddRange(New Object() {"L - Leave group", "A - Alpha"})
        Me.qcmbBxSort.Location = New System.Drawing.Point(258, 36)
        Me.qcmbBxSort.Name = "qcmbBxSort"
        Me.qcmbBxSort.Size = New System.Drawing.Size(130, 21)
        Me.qcmbBxSort.TabIndex = 1
        '
        'qchkInclNonBMDed
        '
        Me.qchkInclNonBMDed.AutoSize = True
        Me.qchkInclNonBMDed.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkInclNonBMDed.Editable = True
        Me.qchkInclNonBMDed.Location = New System.Drawing.Point(107, 113)
        Me.qchkInclNonBMDed.Name = "qchkInclNonBMDed"
        Me.qchkInclNonBMDed.Size = New System.Drawing.Size(163, 17)
        Me.qchkInclNonBMDed.TabIndex = 4
        Me.qchkInclNonBMDed.Text = "Include Non-BM Deductions:"
        Me.qchkInclNonBMDed.UseVisualStyleBackColor = True
        '
        'TeltanorLabel8
        '
        Me.TeltanorLabel8.AutoSize = True
        Me.TeltanorLabel8.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel8.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel8.BorderWidth = 1.3!
        Me.TeltanorLabel8.Location = New System.Drawing.Point(218, 166)
        Me.TeltanorLabel8.Name = "TeltanorLabel8"
        Me.TeltanorLabel8.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel8.Size = New System.Drawing.Size(33, 13)
        Me.TeltanorLabel8.TabIndex = 79
        Me.TeltanorLabel8.Text = "Date:"
        Me.TeltanorLabel8.WillDrawBorder = True
        '
        'TeltanorLabel21
        '
        Me.TeltanorLabel21.AutoSize = True
        Me.TeltanorLabel21.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel21.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel21.BorderWidth = 1.3!
        Me.TeltanorLabel21.Location = New System.Drawing.Point(215, 39)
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
        Me.qtxtBxRpTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBxRpTitle.AssociateLabelText = Nothing
        Me.qtxtBxRpTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxRpTitle.ChangeBackColorOnFocus = True
        Me.qtxtBxRpTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NoSpec
        Me.qtxtBxRpTitle.Editable = True
        Me.qtxtBxRpTitle.EnforceLowerCase = False
        Me.qtxtBxRpTitle.EnforceNormalCase = False
        Me.qtxtBxRpTitle.EnforceUpperCase = False
        Me.qtxtBxRpTitle.HasAssociateLabel = False
        Me.qtxtBxRpTitle.Location = New System.Drawing.Point(258, 9)
        Me.qtxtBxRpTitle.MaxLength = 30
        Me.qtxtBxRpTitle.MoneyPrecision = 2
        Me.qtxtBxRpTitle.Name = "qtxtBxRpTitle"
        Me.qtxtBxRpTitle.Size = New System.Drawing.Size(284, 20)
        Me.qtxtBxRpTitle.TabIndex = 0
        '
        'qchkWriteZeroAmts
        '
        Me.qchkWriteZeroAmts.AutoSize = True
        Me.qchkWriteZeroAmts.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkWriteZeroAmts.Editable = True
        Me.qchkWriteZeroAmts.Location = New System.Drawing.Point(44, 215)
        Me.qchkWriteZeroAmts.Name = "qchkWriteZeroAmts"
        Me.qchkWriteZeroAmts.Size = New System.Drawing.Size(218, 17)
        Me.qchkWriteZeroAmts.TabIndex = 8
        Me.qchkWriteZeroAmts.Text = "Write Pay Deductions with Zero Amount:"
        Me.qchkWriteZeroAmts.UseVisualStyleBackColor = True
        '
        'TeltanorLabel22
        '
        Me.TeltanorLabel22.AutoSize = True
        Me.TeltanorLabel22.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel22.BorderWidth = 1.3!
        Me.TeltanorLabel22.Location = New System.Drawing.Point(193, 12)
        Me.TeltanorLabel22.Name = "TeltanorLabel22"
        Me.TeltanorLabel22.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.Size = New System.Drawing.Size(65, 13)
        Me.TeltanorLabel22.TabIndex = 57
        Me.TeltanorLabel22.Text = "Report Title:"
        Me.TeltanorLabel22.WillDrawBorder = True
        '
        'TabEmployeeSelection
        '
        Me.TabEmployeeSelection.AutoScroll = True
        Me.TabEmployeeSelection.Controls.Add(Me.TeltanorLabel10)
        Me.TabEmployeeSelection.Controls.Add(Me.mskSSN5)
        Me.TabEmployeeSelection.Controls.Add(Me.mskSSN4)
        Me.TabEmployeeSelection.Controls.Add(Me.mskSSN3)
        Me.TabEmployeeSelection.Controls.Add(Me.mskSSN2)
        Me.TabEmployeeSelection.Controls.Add(Me.mskSSN1)
        Me.TabEmployeeSelection.Controls.Add(Me.qtxtBenefitStatus5)
        Me.TabEmployeeSelection.Controls.Add(Me.qtxtBenefitStatus4)
        Me.TabEmployeeSelection.Controls.Add(Me.qtxtBenefitStatus3)
        Me.TabEmployeeSelection.Controls.Add(Me.qtxtBenefitStatus2)
        Me.TabEmployeeSelection.Controls.Add(Me.qtxtBenefitStatus1)
        Me.TabEmployeeSelection.Controls.Add(Me.qbttnBenefitStatus)
        Me.TabEmployeeSelection.Controls.Add(Me.TeltanorLabel6)
        Me.TabEmployeeSelection.Controls.Add(Me.qtxtBU5)
        Me.TabEmployeeSelection.Controls.Add(Me.qtxtBU4)
        Me.TabEmployeeSelection.Controls.Add(Me.qtxtBU3)
        Me.TabEmployeeSelection.Controls.Add(Me.qtxtBU2)
        Me.TabEmployeeSelection.Controls.Add(Me.qtxtBU1)
        Me.TabEmployeeSelection.Controls.Add(Me.qbttnBU)
        Me.TabEmployeeSelection.Controls.Add(Me.TeltanorLabel5)
        Me.TabEmployeeSelection.Controls.Add(Me.qtxtControlGroup5)
        Me.TabEmployeeSelection.Controls.Add(Me.qtxtControlGroup4)
        Me.TabEmployeeSelection.Controls.Add(Me.qtxtControlGroup3)
        Me.TabEmployeeSelection.Controls.Add(Me.qtxtControlGroup2)
        Me.TabEmployeeSelection.Controls.Add(Me.qtxtControlGroup1)
        Me.TabEmployeeSelection.Controls.Add(Me.qbttnControlGroup)
        Me.TabEmployeeSelection.Controls.Add(Me.TeltanorLabel4)
        Me.TabEmployeeSelection.Controls.Add(Me.qtxtPayLocation5)
        Me.TabEmployeeSelection.Controls.Add(Me.qtxtPayLocation4)
        Me.TabEmployeeSelection.Controls.Add(Me.qtxtPayLocation3)
        Me.TabEmployeeSelection.Controls.Add(Me.qtxtPayLocation2)
        Me.TabEmployeeSelection.Controls.Add(Me.qtxtPayLocation1)
        Me.TabEmployeeSelection.Controls.Add(Me.qbttnPayLocation)
        Me.TabEmployeeSelection.Controls.Add(Me.TeltanorLabel3)
        Me.TabEmployeeSelection.Controls.Add(Me.qtxtPayCode5)
        Me.TabEmployeeSelection.Controls.Add(Me.qtxtPayCode4)
        Me.TabEmployeeSelection.Controls.Add(Me.qtxtPayCode3)
        Me.TabEmployeeSelection.Controls.Add(Me.qtxtPayCode2)
        Me.TabEmployeeSelection.Controls.Add(Me.qtxtPayCode1)
        Me.TabEmployeeSelection.Controls.Add(Me.qbttnPayCode)
        Me.TabEmployeeSelection.Controls.Add(Me.TeltanorLabel24)
        Me.TabEmployeeSelection.Controls.Add(Me.qbttnPaySched)
        Me.TabEmployeeSelection.Controls.Add(Me.qtxtPaySched5)
        Me.TabEmployeeSelection.Controls.Add(Me.qtxtPaySched4)
        Me.TabEmployeeSelection.Controls.Add(Me.qtxtPaySched3)
        Me.TabEmployeeSelection.Controls.Add(Me.qtxtPaySched2)
        Me.TabEmployeeSelection.Controls.Add(Me.qtxtPaySched1)
        Me.TabEmployeeSelection.Controls.Add(Me.TeltanorLabel2)
        Me.TabEmployeeSelection.Location = New System.Drawing.Point(4, 22)
        Me.TabEmployeeSelection.Name = "TabEmployeeSelection"
        Me.TabEmployeeSelection.Padding = New System.Windows.Forms.Padding(3)
        Me.TabEmployeeSelection.Size = New System.Drawing.Size(797, 537)
        Me.TabEmployeeSelection.TabIndex = 2
        Me.TabEmployeeSelection.Text = "Employee Selection"
        Me.TabEmployeeSelection.UseVisualStyleBackColor = True
        '
        'TeltanorLabel10
        '
        Me.TeltanorLabel10.AutoSize = True
        Me.TeltanorLabel10.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel10.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel10.BorderWidth = 1.3!
        Me.TeltanorLabel10.Location = New System.Drawing.Point(173, 198)
        Me.TeltanorLabel10.Name = "TeltanorLabel10"
        Me.TeltanorLabel10.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel10.Size = New System.Drawing.Size(29, 13)
        Me.TeltanorLabel10.TabIndex = 330
        Me.TeltanorLabel10.Text = "SSN"
        Me.TeltanorLabel10.WillDrawBorder = True
        '
        'mskSSN5
        '
        Me.mskSSN5.Location = New System.Drawing.Point(532, 195)
        Me.mskSSN5.Mask = "000-00-0000"
        Me.mskSSN5.Name = "mskSSN5"
        Me.mskSSN5.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN5.TabIndex = 34
        Me.mskSSN5.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN4
        '
        Me.mskSSN4.Location = New System.Drawing.Point(452, 195)
        Me.mskSSN4.Mask = "000-00-0000"
        Me.mskSSN4.Name = "mskSSN4"
        Me.mskSSN4.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN4.TabIndex = 33
        Me.mskSSN4.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN3
        '
        Me.mskSSN3.Location = New System.Drawing.Point(372, 195)
        Me.mskSSN3.Mask = "000-00-0000"
        Me.mskSSN3.Name = "mskSSN3"
        Me.mskSSN3.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN3.TabIndex = 32
        Me.mskSSN3.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN2
        '
        Me.mskSSN2.Location = New System.Drawing.Point(292, 195)
        Me.mskSSN2.Mask = "000-00-0000"
        Me.mskSSN2.Name = "mskSSN2"
        Me.mskSSN2.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN2.TabIndex = 31
        Me.mskSSN2.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN1
        '
        Me.mskSSN1.Location = New System.Drawing.Point(212, 195)
        Me.mskSSN1.Mask = "000-00-0000"
        Me.mskSSN1.Name = "mskSSN1"
        Me.mskSSN1.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN1.TabIndex = 30
        Me.mskSSN1.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qtxtBenefitStatus5
        '
        Me.qtxtBenefitStatus5.AllowNegativeNumbers = False
        Me.qtxtBenefitStatus5.AssociateLabel = Nothing
        Me.qtxtBenefitStatus5.AssociateLabelAutoSize = False
        Me.qtxtBenefitStatus5.AssociateLabelHighlightOnFocus = False
        Me.qtxtBenefitStatus5.AssociateLabelPadding = 0
        Me.qtxtBenefitStatus5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBenefitStatus5.AssociateLabelText = Nothing
        Me.qtxtBenefitStatus5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBenefitStatus5.ChangeBackColorOnFocus = True
        Me.qtxtBenefitStatus5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NoSpec
        Me.qtxtBenefitStatus5.Editable = True
        Me.qtxtBenefitStatus5.EnforceLowerCase = False
        Me.qtxtBenefitStatus5.EnforceNormalCase = False
        Me.qtxtBenefitStatus5.EnforceUpperCase = False
        Me.qtxtBenefitStatus5.HasAssociateLabel = False
        Me.qtxtBenefitStatus5.Location = New System.Drawing.Point(356, 169)
        Me.qtxtBenefitStatus5.MaxLength = 2
        Me.qtxtBenefitStatus5.MoneyPrecision = 2
        Me.qtxtBenefitStatus5.Name = "qtxtBenefitStatus5"
        Me.qtxtBenefitStatus5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBenefitStatus5.TabIndex = 29
        '
        'qtxtBenefitStatus4
        '
        Me.qtxtBenefitStatus4.AllowNegativeNumbers = False
        Me.qtxtBenefitStatus4.AssociateLabel = Nothing
        Me.qtxtBenefitStatus4.AssociateLabelAutoSize = False
        Me.qtxtBenefitStatus4.AssociateLabelHighlightOnFocus = False
        Me.qtxtBenefitStatus4.AssociateLabelPadding = 0
        Me.qtxtBenefitStatus4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBenefitStatus4.AssociateLabelText = Nothing
        Me.qtxtBenefitStatus4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBenefitStatus4.ChangeBackColorOnFocus = True
        Me.qtxtBenefitStatus4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NoSpec
        Me.qtxtBenefitStatus4.Editable = True
        Me.qtxtBenefitStatus4.EnforceLowerCase = False
        Me.qtxtBenefitStatus4.EnforceNormalCase = False
        Me.qtxtBenefitStatus4.EnforceUpperCase = False
        Me.qtxtBenefitStatus4.HasAssociateLabel = False
        Me.qtxtBenefitStatus4.Location = New System.Drawing.Point(320, 169)
        Me.qtxtBenefitStatus4.MaxLength = 2
        Me.qtxtBenefitStatus4.MoneyPrecision = 2
        Me.qtxtBenefitStatus4.Name = "qtxtBenefitStatus4"
        Me.qtxtBenefitStatus4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBenefitStatus4.TabIndex = 28
        '
        'qtxtBenefitStatus3
        '
        Me.qtxtBenefitStatus3.AcceptsReturn = True
        Me.qtxtBenefitStatus3.AllowNegativeNumbers = False
        Me.qtxtBenefitStatus3.AssociateLabel = Nothing
        Me.qtxtBenefitStatus3.AssociateLabelAutoSize = False
        Me.qtxtBenefitStatus3.AssociateLabelHighlightOnFocus = False
        Me.qtxtBenefitStatus3.AssociateLabelPadding = 0
        Me.qtxtBenefitStatus3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBenefitStatus3.AssociateLabelText = Nothing
        Me.qtxtBenefitStatus3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBenefitStatus3.ChangeBackColorOnFocus = True
        Me.qtxtBenefitStatus3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NoSpec
        Me.qtxtBenefitStatus3.Editable = True
        Me.qtxtBenefitStatus3.EnforceLowerCase = False
        Me.qtxtBenefitStatus3.EnforceNormalCase = False
        Me.qtxtBenefitStatus3.EnforceUpperCase = False
        Me.qtxtBenefitStatus3.HasAssociateLabel = False
        Me.qtxtBenefitStatus3.Location = New System.Drawing.Point(284, 169)
        Me.qtxtBenefitStatus3.MaxLength = 2
        Me.qtxtBenefitStatus3.MoneyPrecision = 2
        Me.qtxtBenefitStatus3.Name = "qtxtBenefitStatus3"
        Me.qtxtBenefitStatus3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBenefitStatus3.TabIndex = 27
        '
        'qtxtBenefitStatus2
        '
        Me.qtxtBenefitStatus2.AllowNegativeNumbers = False
        Me.qtxtBenefitStatus2.AssociateLabel = Nothing
        Me.qtxtBenefitStatus2.AssociateLabelAutoSize = False
        Me.qtxtBenefitStatus2.AssociateLabelHighlightOnFocus = False
        Me.qtxtBenefitStatus2.AssociateLabelPadding = 0
        Me.qtxtBenefitStatus2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBenefitStatus2.AssociateLabelText = Nothing
        Me.qtxtBenefitStatus2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBenefitStatus2.ChangeBackColorOnFocus = True
        Me.qtxtBenefitStatus2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NoSpec
        Me.qtxtBenefitStatus2.Editable = True
        Me.qtxtBenefitStatus2.EnforceLowerCase = False
        Me.qtxtBenefitStatus2.EnforceNormalCase = False
        Me.qtxtBenefitStatus2.EnforceUpperCase = False
        Me.qtxtBenefitStatus2.HasAssociateLabel = False
        Me.qtxtBenefitStatus2.Location = New System.Drawing.Point(248, 169)
        Me.qtxtBenefitStatus2.MaxLength = 2
        Me.qtxtBenefitStatus2.MoneyPrecision = 2
        Me.qtxtBenefitStatus2.Name = "qtxtBenefitStatus2"
        Me.qtxtBenefitStatus2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBenefitStatus2.TabIndex = 26
        '
        'qtxtBenefitStatus1
        '
        Me.qtxtBenefitStatus1.AllowNegativeNumbers = False
        Me.qtxtBenefitStatus1.AssociateLabel = Nothing
        Me.qtxtBenefitStatus1.AssociateLabelAutoSize = False
        Me.qtxtBenefitStatus1.AssociateLabelHighlightOnFocus = False
        Me.qtxtBenefitStatus1.AssociateLabelPadding = 0
        Me.qtxtBenefitStatus1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBenefitStatus1.AssociateLabelText = Nothing
        Me.qtxtBenefitStatus1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBenefitStatus1.ChangeBackColorOnFocus = True
        Me.qtxtBenefitStatus1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NoSpec
        Me.qtxtBenefitStatus1.Editable = True
        Me.qtxtBenefitStatus1.EnforceLowerCase = False
        Me.qtxtBenefitStatus1.EnforceNormalCase = False
        Me.qtxtBenefitStatus1.EnforceUpperCase = False
        Me.qtxtBenefitStatus1.HasAssociateLabel = False
        Me.qtxtBenefitStatus1.Location = New System.Drawing.Point(212, 169)
        Me.qtxtBenefitStatus1.MaxLength = 2
        Me.qtxtBenefitStatus1.MoneyPrecision = 2
        Me.qtxtBenefitStatus1.Name = "qtxtBenefitStatus1"
        Me.qtxtBenefitStatus1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBenefitStatus1.TabIndex = 25
        '
        'qbttnBenefitStatus
        '
        Me.qbttnBenefitStatus.Location = New System.Drawing.Point(98, 165)
        Me.qbttnBenefitStatus.Name = "qbttnBenefitStatus"
        Me.qbttnBenefitStatus.Size = New System.Drawing.Size(26, 26)
        Me.qbttnBenefitStatus.TabIndex = 324
        Me.qbttnBenefitStatus.UseVisualStyleBackColor = True
        '
        'TeltanorLabel6
        '
        Me.TeltanorLabel6.AutoSize = True
        Me.TeltanorLabel6.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel6.BorderWidth = 1.3!
        Me.TeltanorLabel6.Location = New System.Drawing.Point(136, 172)
        Me.TeltanorLabel6.Name = "TeltanorLabel6"
        Me.TeltanorLabel6.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.Size = New System.Drawing.Size(73, 13)
        Me.TeltanorLabel6.TabIndex = 323
        Me.TeltanorLabel6.Text = "Benefit Status"
        Me.TeltanorLabel6.WillDrawBorder = True
        '
        'qtxtBU5
        '
        Me.qtxtBU5.AllowNegativeNumbers = False
        Me.qtxtBU5.AssociateLabel = Nothing
        Me.qtxtBU5.AssociateLabelAutoSize = False
        Me.qtxtBU5.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU5.AssociateLabelPadding = 0
        Me.qtxtBU5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBU5.AssociateLabelText = Nothing
        Me.qtxtBU5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU5.ChangeBackColorOnFocus = True
        Me.qtxtBU5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NoSpec
        Me.qtxtBU5.Editable = True
        Me.qtxtBU5.EnforceLowerCase = False
        Me.qtxtBU5.EnforceNormalCase = False
        Me.qtxtBU5.EnforceUpperCase = False
        Me.qtxtBU5.HasAssociateLabel = False
        Me.qtxtBU5.Location = New System.Drawing.Point(357, 136)
        Me.qtxtBU5.MaxLength = 2
        Me.qtxtBU5.MoneyPrecision = 2
        Me.qtxtBU5.Name = "qtxtBU5"
        Me.qtxtBU5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU5.TabIndex = 24
        '
        'qtxtBU4
        '
        Me.qtxtBU4.AllowNegativeNumbers = False
        Me.qtxtBU4.AssociateLabel = Nothing
        Me.qtxtBU4.AssociateLabelAutoSize = False
        Me.qtxtBU4.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU4.AssociateLabelPadding = 0
        Me.qtxtBU4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBU4.AssociateLabelText = Nothing
        Me.qtxtBU4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU4.ChangeBackColorOnFocus = True
        Me.qtxtBU4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NoSpec
        Me.qtxtBU4.Editable = True
        Me.qtxtBU4.EnforceLowerCase = False
        Me.qtxtBU4.EnforceNormalCase = False
        Me.qtxtBU4.EnforceUpperCase = False
        Me.qtxtBU4.HasAssociateLabel = False
        Me.qtxtBU4.Location = New System.Drawing.Point(321, 136)
        Me.qtxtBU4.MaxLength = 2
        Me.qtxtBU4.MoneyPrecision = 2
        Me.qtxtBU4.Name = "qtxtBU4"
        Me.qtxtBU4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU4.TabIndex = 23
        '
        'qtxtBU3
        '
        Me.qtxtBU3.AcceptsReturn = True
        Me.qtxtBU3.AllowNegativeNumbers = False
        Me.qtxtBU3.AssociateLabel = Nothing
        Me.qtxtBU3.AssociateLabelAutoSize = False
        Me.qtxtBU3.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU3.AssociateLabelPadding = 0
        Me.qtxtBU3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBU3.AssociateLabelText = Nothing
        Me.qtxtBU3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU3.ChangeBackColorOnFocus = True
        Me.qtxtBU3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NoSpec
        Me.qtxtBU3.Editable = True
        Me.qtxtBU3.EnforceLowerCase = False
        Me.qtxtBU3.EnforceNormalCase = False
        Me.qtxtBU3.EnforceUpperCase = False
        Me.qtxtBU3.HasAssociateLabel = False
        Me.qtxtBU3.Location = New System.Drawing.Point(285, 136)
        Me.qtxtBU3.MaxLength = 2
        Me.qtxtBU3.MoneyPrecision = 2
        Me.qtxtBU3.Name = "qtxtBU3"
        Me.qtxtBU3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU3.TabIndex = 22
        '
        'qtxtBU2
        '
        Me.qtxtBU2.AllowNegativeNumbers = False
        Me.qtxtBU2.AssociateLabel = Nothing
        Me.qtxtBU2.AssociateLabelAutoSize = False
        Me.qtxtBU2.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU2.AssociateLabelPadding = 0
        Me.qtxtBU2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBU2.AssociateLabelText = Nothing
        Me.qtxtBU2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU2.ChangeBackColorOnFocus = True
        Me.qtxtBU2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NoSpec
        Me.qtxtBU2.Editable = True
        Me.qtxtBU2.EnforceLowerCase = False
        Me.qtxtBU2.EnforceNormalCase = False
        Me.qtxtBU2.EnforceUpperCase = False
        Me.qtxtBU2.HasAssociateLabel = False
        Me.qtxtBU2.Location = New System.Drawing.Point(249, 136)
        Me.qtxtBU2.MaxLength = 2
        Me.qtxtBU2.MoneyPrecision = 2
        Me.qtxtBU2.Name = "qtxtBU2"
        Me.qtxtBU2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU2.TabIndex = 21
        '
        'qtxtBU1
        '
        Me.qtxtBU1.AllowNegativeNumbers = False
        Me.qtxtBU1.AssociateLabel = Nothing
        Me.qtxtBU1.AssociateLabelAutoSize = False
        Me.qtxtBU1.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU1.AssociateLabelPadding = 0
        Me.qtxtBU1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBU1.AssociateLabelText = Nothing
        Me.qtxtBU1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU1.ChangeBackColorOnFocus = True
        Me.qtxtBU1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NoSpec
        Me.qtxtBU1.Editable = True
        Me.qtxtBU1.EnforceLowerCase = False
        Me.qtxtBU1.EnforceNormalCase = False
        Me.qtxtBU1.EnforceUpperCase = False
        Me.qtxtBU1.HasAssociateLabel = False
        Me.qtxtBU1.Location = New System.Drawing.Point(213, 136)
        Me.qtxtBU1.MaxLength = 2
        Me.qtxtBU1.MoneyPrecision = 2
        Me.qtxtBU1.Name = "qtxtBU1"
        Me.qtxtBU1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU1.TabIndex = 20
        '
        'qbttnBU
        '
        Me.qbttnBU.Location = New System.Drawing.Point(98, 133)
        Me.qbttnBU.Name = "qbttnBU"
        Me.qbttnBU.Size = New System.Drawing.Size(26, 26)
        Me.qbttnBU.TabIndex = 317
        Me.qbttnBU.UseVisualStyleBackColor = True
        '
        'TeltanorLabel5
        '
        Me.TeltanorLabel5.AutoSize = True
        Me.TeltanorLabel5.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel5.BorderWidth = 1.3!
        Me.TeltanorLabel5.Location = New System.Drawing.Point(130, 140)
        Me.TeltanorLabel5.Name = "TeltanorLabel5"
        Me.TeltanorLabel5.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.Size = New System.Drawing.Size(79, 13)
        Me.TeltanorLabel5.TabIndex = 316
        Me.TeltanorLabel5.Text = "Bargaining Unit"
        Me.TeltanorLabel5.WillDrawBorder = True
        '
        'qtxtControlGroup5
        '
        Me.qtxtControlGroup5.AllowNegativeNumbers = False
        Me.qtxtControlGroup5.AssociateLabel = Nothing
        Me.qtxtControlGroup5.AssociateLabelAutoSize = False
        Me.qtxtControlGroup5.AssociateLabelHighlightOnFocus = False
        Me.qtxtControlGroup5.AssociateLabelPadding = 0
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub

End Class
