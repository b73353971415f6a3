Partial Class ucPAY328
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.tabctrlReports = New System.Windows.Forms.TabControl()
        Me.tabReportSelections = New System.Windows.Forms.TabPage()
        Me.qchkRepeatEmpName = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.qbttnListFiles = New System.Windows.Forms.Button()
        Me.qtxtHistoryTo = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtHistoryFrom = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel6 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbDistrict = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel34 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtBxRpTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel5 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel4 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbInterpretDate = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbIncludeCancelled = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qtxtFileMnemonic = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qcmbBxSort = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel22 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qgrdFiles = New TELTANORSystem.GUI.Controls.TELTANORGridNET()
        Me.TeltanorLabel21 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel23 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbDetailLevel = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.tabSSN = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.qcmbCLSlot = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbCLSize = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel11 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbCaseSense = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qtxtSearchOn = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel10 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel9 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel8 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel7 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbIncludeTransfers = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.grdMain = New TELTANORSystem.GUI.Controls.TELTANORGridNET()
        Me.qcmbSSNDi5 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbSSNDi4 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbSSNDi3 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbSSNDi2 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbSSNDi1 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel36 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.mskSSN5 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN4 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN3 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN2 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN1 = New System.Windows.Forms.MaskedTextBox()
        Me.qlblSsnMaskExp = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbBxSsnMask = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qlblSsnMask = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qgrpBxAction = New System.Windows.Forms.GroupBox()
        Me.qlblBenefit18 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblBenefit14 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblBenefit15 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblBenefit17 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblBenefit21 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblBenefit16 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblBenefit13 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblBenefit9 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblBenefit8 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblBenefit6 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblBenefit3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblBenefit5 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblBenefit24 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblBenefit23 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblBenefit22 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblBenefit20 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblBenefit19 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblBenefit12 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblBenefit11 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblBenefit10 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblBenefit7 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblBenefit2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblBenefit1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblBenefit4 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbBenefit3 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbBenefit6 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbBenefit8 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbBenefit9 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbBenefit13 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbBenefit16 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbBenefit21 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbBenefit17 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbBenefit15 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbBenefit14 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbBenefit18 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbBenefit5 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbBenefit1 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbBenefit2 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbBenefit7 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbBenefit10 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbBenefit11 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbBenefit12 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbBenefit19 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbBenefit20 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbBenefit22 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbBenefit23 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbBenefit24 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbBenefit4 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel35 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel33 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.BackgroundWorker2 = New System.ComponentModel.BackgroundWorker()
        Me.qcmbSSNDi10 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbSSNDi9 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbSSNDi8 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbSSNDi7 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbSSNDi6 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.mskSSN10 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN9 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN8 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN7 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN6 = New System.Windows.Forms.MaskedTextBox()
        Me.tabctrlReports.SuspendLayout()
        Me.tabReportSelections.SuspendLayout()
        CType(Me.qgrdFiles, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabSSN.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.grdMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.qgrpBxAction.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabctrlReports
        '
        Me.tabctrlReports.Controls.Add(Me.tabReportSelections)
        Me.tabctrlReports.Controls.Add(Me.tabSSN)
        Me.tabctrlReports.Location = New System.Drawing.Point(20, 21)
        Me.tabctrlReports.Name = "tabctrlReports"
        Me.tabctrlReports.SelectedIndex = 0
        Me.tabctrlReports.Size = New System.Drawing.Size(781, 655)
        Me.tabctrlReports.TabIndex = 1
        '
        'tabReportSelections
        '
        Me.tabReportSelections.Controls.Add(Me.qchkRepeatEmpName)
        Me.tabReportSelections.Controls.Add(Me.qbttnListFiles)
        Me.tabReportSelections.Controls.Add(Me.qtxtHistoryTo)
        Me.tabReportSelections.Controls.Add(Me.qtxtHistoryFrom)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel6)
        Me.tabReportSelections.Controls.Add(Me.qcmbDistrict)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel34)
        Me.tabReportSelections.Controls.Add(Me.qtxtBxRpTitle)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel5)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel4)
        Me.tabReportSelections.Controls.Add(Me.qcmbInterpretDate)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel3)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel2)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel1)
        Me.tabReportSelections.Controls.Add(Me.qcmbIncludeCancelled)
        Me.tabReportSelections.Controls.Add(Me.qtxtFileMnemonic)
        Me.tabReportSelections.Controls.Add(Me.qcmbBxSort)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel22)
        Me.tabReportSelections.Controls.Add(Me.qgrdFiles)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel21)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel23)
        Me.tabReportSelections.Controls.Add(Me.qcmbDetailLevel)
        Me.tabReportSelections.Location = New System.Drawing.Point(4, 22)
        Me.tabReportSelections.Name = "tabReportSelections"
        Me.tabReportSelections.Padding = New System.Windows.Forms.Padding(3)
        Me.tabReportSelections.Size = New System.Drawing.Size(773, 629)
        Me.tabReportSelections.TabIndex = 1
        Me.tabReportSelections.Text = "Report Selections"
        Me.tabReportSelections.UseVisualStyleBackColor = True
        '
        'qchkRepeatEmpName
        '
        Me.qchkRepeatEmpName.AutoSize = True
        Me.qchkRepeatEmpName.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkRepeatEmpName.Editable = True
        Me.qchkRepeatEmpName.Location = New System.Drawing.Point(324, 89)
        Me.qchkRepeatEmpName.Name = "qchkRepeatEmpName"
        Me.qchkRepeatEmpName.Size = New System.Drawing.Size(144, 17)
        Me.qchkRepeatEmpName.TabIndex = 5
        Me.qchkRepeatEmpName.Text = "Repeat Employee Name:"
        Me.qchkRepeatEmpName.UseVisualStyleBackColor = True
        '
        'qbttnListFiles
        '
        Me.qbttnListFiles.Location = New System.Drawing.Point(102, 137)
        Me.qbttnListFiles.Name = "qbttnListFiles"
        Me.qbttnListFiles.Size = New System.Drawing.Size(82, 23)
        Me.qbttnListFiles.TabIndex = 10
        Me.qbttnListFiles.Text = "&List Files"
        Me.qbttnListFiles.UseVisualStyleBackColor = True
        '
        'qtxtHistoryTo
        '
        Me.qtxtHistoryTo.AllowNegativeNumbers = False
        Me.qtxtHistoryTo.AssociateLabel = Nothing
        Me.qtxtHistoryTo.AssociateLabelAutoSize = False
        Me.qtxtHistoryTo.AssociateLabelHighlightOnFocus = False
        Me.qtxtHistoryTo.AssociateLabelPadding = 0
        Me.qtxtHistoryTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtHistoryTo.AssociateLabelText = Nothing
        Me.qtxtHistoryTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHistoryTo.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHistoryTo.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtHistoryTo.ChangeBackColorOnFocus = True
        Me.qtxtHistoryTo.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.UnSpecified
        Me.qtxtHistoryTo.Editable = True
        Me.qtxtHistoryTo.EnforceLowerCase = False
        Me.qtxtHistoryTo.EnforceNormalCase = False
        Me.qtxtHistoryTo.EnforceUpperCase = False
        Me.qtxtHistoryTo.HasAssociateLabel = False
        Me.qtxtHistoryTo.Location = New System.Drawing.Point(245, 114)
        Me.qtxtHistoryTo.MaxLength = 10
        Me.qtxtHistoryTo.MoneyPrecision = 2
        Me.qtxtHistoryTo.Name = "qtxtHistoryTo"
        Me.qtxtHistoryTo.Size = New System.Drawing.Size(98, 20)
        Me.qtxtHistoryTo.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtHistoryTo.StripTabsFromClipboardText = True
        Me.qtxtHistoryTo.TabIndex = 7
        '
        'qtxtHistoryFrom
        '
        Me.qtxtHistoryFrom.AllowNegativeNumbers = False
        Me.qtxtHistoryFrom.AssociateLabel = Nothing
        Me.qtxtHistoryFrom.AssociateLabelAutoSize = False
        Me.qtxtHistoryFrom.AssociateLabelHighlightOnFocus = False
        Me.qtxtHistoryFrom.AssociateLabelPadding = 0
        Me.qtxtHistoryFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtHistoryFrom.AssociateLabelText = Nothing
        Me.qtxtHistoryFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHistoryFrom.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHistoryFrom.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtHistoryFrom.ChangeBackColorOnFocus = True
        Me.qtxtHistoryFrom.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.UnSpecified
        Me.qtxtHistoryFrom.Editable = True
        Me.qtxtHistoryFrom.EnforceLowerCase = False
        Me.qtxtHistoryFrom.EnforceNormalCase = False
        Me.qtxtHistoryFrom.EnforceUpperCase = False
        Me.qtxtHistoryFrom.HasAssociateLabel = False
        Me.qtxtHistoryFrom.Location = New System.Drawing.Point(103, 114)
        Me.qtxtHistoryFrom.MaxLength = 10
        Me.qtxtHistoryFrom.MoneyPrecision = 2
        Me.qtxtHistoryFrom.Name = "qtxtHistoryFrom"
        Me.qtxtHistoryFrom.Size = New System.Drawing.Size(98, 20)
        Me.qtxtHistoryFrom.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtHistoryFrom.StripTabsFromClipboardText = True
        Me.qtxtHistoryFrom.TabIndex = 6
        '
        'TeltanorLabel6
        '
        Me.TeltanorLabel6.AutoSize = True
        Me.TeltanorLabel6.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel6.BorderWidth = 1.3!
        Me.TeltanorLabel6.Location = New System.Drawing.Point(36, 141)
        Me.TeltanorLabel6.Name = "TeltanorLabel6"
        Me.TeltanorLabel6.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.Size = New System.Drawing.Size(31, 13)
        Me.TeltanorLabel6.TabIndex = 177
        Me.TeltanorLabel6.Text = "Files:"
        Me.TeltanorLabel6.WillDrawBorder = True
        '
        'qcmbDistrict
        '
        Me.qcmbDistrict.AssociateLabel = Nothing
        Me.qcmbDistrict.AssociateLabelAutoSize = False
        Me.qcmbDistrict.AssociateLabelHighlightOnFocus = False
        Me.qcmbDistrict.AssociateLabelPadding = 0
        Me.qcmbDistrict.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbDistrict.AssociateLabelText = Nothing
        Me.qcmbDistrict.BackColor = System.Drawing.Color.White
        Me.qcmbDistrict.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbDistrict.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbDistrict.Editable = True
        Me.qcmbDistrict.FormattingEnabled = True
        Me.qcmbDistrict.GrowOnGotFocus = False
        Me.qcmbDistrict.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.Both
        Me.qcmbDistrict.HasAssociateLabel = False
        Me.qcmbDistrict.IsMasterFile = False
        Me.qcmbDistrict.Location = New System.Drawing.Point(102, 32)
        Me.qcmbDistrict.Name = "qcmbDistrict"
        Me.qcmbDistrict.Size = New System.Drawing.Size(241, 21)
        Me.qcmbDistrict.Sorted = True
        Me.qcmbDistrict.TabIndex = 1
        '
        'TeltanorLabel34
        '
        Me.TeltanorLabel34.AutoSize = True
        Me.TeltanorLabel34.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel34.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel34.BorderWidth = 1.3!
        Me.TeltanorLabel34.Location = New System.Drawing.Point(36, 36)
        Me.TeltanorLabel34.Name = "TeltanorLabel34"
        Me.TeltanorLabel34.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel34.Size = New System.Drawing.Size(60, 13)
        Me.TeltanorLabel34.TabIndex = 176
        Me.TeltanorLabel34.Text = "For District:"
        Me.TeltanorLabel34.WillDrawBorder = True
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
        Me.qtxtBxRpTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.UnSpecified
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
        Me.qtxtBxRpTitle.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxRpTitle.StripTabsFromClipboardText = True
        Me.qtxtBxRpTitle.TabIndex = 0
        '
        'TeltanorLabel5
        '
        Me.TeltanorLabel5.AutoSize = True
        Me.TeltanorLabel5.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel5.BorderWidth = 1.3!
        Me.TeltanorLabel5.Location = New System.Drawing.Point(540, 117)
        Me.TeltanorLabel5.Name = "TeltanorLabel5"
        Me.TeltanorLabel5.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.Size = New System.Drawing.Size(78, 13)
        Me.TeltanorLabel5.TabIndex = 69
        Me.TeltanorLabel5.Text = "File Mnemonic:"
        Me.TeltanorLabel5.WillDrawBorder = True
        '
        'TeltanorLabel4
        '
        Me.TeltanorLabel4.AutoSize = True
        Me.TeltanorLabel4.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel4.BorderWidth = 1.3!
        Me.TeltanorLabel4.Location = New System.Drawing.Point(365, 117)
        Me.TeltanorLabel4.Name = "TeltanorLabel4"
        Me.TeltanorLabel4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.Size = New System.Drawing.Size(89, 13)
        Me.TeltanorLabel4.TabIndex = 68
        Me.TeltanorLabel4.Text = "Interpret as Date:"
        Me.TeltanorLabel4.WillDrawBorder = True
        '
        'qcmbInterpretDate
        '
        Me.qcmbInterpretDate.AssociateLabel = Nothing
        Me.qcmbInterpretDate.AssociateLabelAutoSize = False
        Me.qcmbInterpretDate.AssociateLabelHighlightOnFocus = False
        Me.qcmbInterpretDate.AssociateLabelPadding = 0
        Me.qcmbInterpretDate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbInterpretDate.AssociateLabelText = Nothing
        Me.qcmbInterpretDate.BackColor = System.Drawing.Color.White
        Me.qcmbInterpretDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbInterpretDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbInterpretDate.Editable = True
        Me.qcmbInterpretDate.FormattingEnabled = True
        Me.qcmbInterpretDate.GrowOnGotFocus = False
        Me.qcmbInterpretDate.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbInterpretDate.HasAssociateLabel = False
        Me.qcmbInterpretDate.IsMasterFile = False
        Me.qcmbInterpretDate.Location = New System.Drawing.Point(460, 114)
        Me.qcmbInterpretDate.Name = "qcmbInterpretDate"
        Me.qcmbInterpretDate.Size = New System.Drawing.Size(53, 21)
        Me.qcmbInterpretDate.TabIndex = 8
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.AutoSize = True
        Me.TeltanorLabel3.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel3.BorderWidth = 1.3!
        Me.TeltanorLabel3.Location = New System.Drawing.Point(217, 117)
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.Size = New System.Drawing.Size(16, 13)
        Me.TeltanorLabel3.TabIndex = 66
        Me.TeltanorLabel3.Text = "to"
        Me.TeltanorLabel3.WillDrawBorder = True
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = True
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = 1.3!
        Me.TeltanorLabel2.Location = New System.Drawing.Point(29, 90)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(66, 13)
        Me.TeltanorLabel2.TabIndex = 64
        Me.TeltanorLabel2.Text = "Detail Level:"
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(290, 65)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(164, 13)
        Me.TeltanorLabel1.TabIndex = 63
        Me.TeltanorLabel1.Text = "Include Cancelled Warr in Totals:"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'qcmbIncludeCancelled
        '
        Me.qcmbIncludeCancelled.AssociateLabel = Nothing
        Me.qcmbIncludeCancelled.AssociateLabelAutoSize = False
        Me.qcmbIncludeCancelled.AssociateLabelHighlightOnFocus = False
        Me.qcmbIncludeCancelled.AssociateLabelPadding = 0
        Me.qcmbIncludeCancelled.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbIncludeCancelled.AssociateLabelText = Nothing
        Me.qcmbIncludeCancelled.BackColor = System.Drawing.Color.White
        Me.qcmbIncludeCancelled.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbIncludeCancelled.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbIncludeCancelled.Editable = True
        Me.qcmbIncludeCancelled.FormattingEnabled = True
        Me.qcmbIncludeCancelled.GrowOnGotFocus = False
        Me.qcmbIncludeCancelled.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbIncludeCancelled.HasAssociateLabel = False
        Me.qcmbIncludeCancelled.IsMasterFile = False
        Me.qcmbIncludeCancelled.Location = New System.Drawing.Point(460, 62)
        Me.qcmbIncludeCancelled.Name = "qcmbIncludeCancelled"
        Me.qcmbIncludeCancelled.Size = New System.Drawing.Size(53, 21)
        Me.qcmbIncludeCancelled.TabIndex = 3
        '
        'qtxtFileMnemonic
        '
        Me.qtxtFileMnemonic.AllowNegativeNumbers = False
        Me.qtxtFileMnemonic.AssociateLabel = Nothing
        Me.qtxtFileMnemonic.AssociateLabelAutoSize = False
        Me.qtxtFileMnemonic.AssociateLabelHighlightOnFocus = False
        Me.qtxtFileMnemonic.AssociateLabelPadding = 0
        Me.qtxtFileMnemonic.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtFileMnemonic.AssociateLabelText = Nothing
        Me.qtxtFileMnemonic.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFileMnemonic.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFileMnemonic.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFileMnemonic.ChangeBackColorOnFocus = True
        Me.qtxtFileMnemonic.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.UnSpecified
        Me.qtxtFileMnemonic.Editable = True
        Me.qtxtFileMnemonic.EnforceLowerCase = False
        Me.qtxtFileMnemonic.EnforceNormalCase = False
        Me.qtxtFileMnemonic.EnforceUpperCase = False
        Me.qtxtFileMnemonic.HasAssociateLabel = False
        Me.qtxtFileMnemonic.Location = New System.Drawing.Point(624, 114)
        Me.qtxtFileMnemonic.MaxLength = 2
        Me.qtxtFileMnemonic.MoneyPrecision = 2
        Me.qtxtFileMnemonic.Name = "qtxtFileMnemonic"
        Me.qtxtFileMnemonic.Size = New System.Drawing.Size(30, 20)
        Me.qtxtFileMnemonic.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtFileMnemonic.StripTabsFromClipboardText = True
        Me.qtxtFileMnemonic.TabIndex = 9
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
        Me.qcmbBxSort.Location = New System.Drawing.Point(103, 59)
        Me.qcmbBxSort.Name = "qcmbBxSort"
        Me.qcmbBxSort.Size = New System.Drawing.Size(181, 21)
        Me.qcmbBxSort.TabIndex = 2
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
        'qgrdFiles
        '
        Me.qgrdFiles.AllowAddNew = False
        Me.qgrdFiles.AllowUserToAddRows = False
        Me.qgrdFiles.AllowUserToDeleteRows = False
        Me.qgrdFiles.AllowUserToResizeColumns = False
        Me.qgrdFiles.AllowUserToResizeRows = False
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qgrdFiles.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.qgrdFiles.AutoTabInReadOnlyCell = False
        Me.qgrdFiles.BackgroundColor = System.Drawing.SystemColors.Control
        Me.qgrdFiles.ChangeCellOnRightClick = False
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.qgrdFiles.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.qgrdFiles.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.qgrdFiles.ColumnHeadersVisible = False
        Me.qgrdFiles.ColumnType = TELTANORSystem.GUI.Controls.TELTANORGridNET.GridColumnType.List_Boxes
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.qgrdFiles.DefaultCellStyle = DataGridViewCellStyle9
        Me.qgrdFiles.Editable = True
        Me.qgrdFiles.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.qgrdFiles.FileSaveLocation = Nothing
        Me.qgrdFiles.GlobalGLDSYSDistrict = Nothing
        Me.qgrdFiles.GridBold = False
        Me.qgrdFiles.GridColor = System.Drawing.SystemColors.Control
        Me.qgrdFiles.GridFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qgrdFiles.GrowingCombo = False
        Me.qgrdFiles.HeaderBold = False
        Me.qgrdFiles.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qgrdFiles.ImportAllowFixedLengthFile = False
        Me.qgrdFiles.ImportAppendData = True
        Me.qgrdFiles.ImportBypassRowsWithDuplicateData = False
        Me.qgrdFiles.ImportColumns = CType(0, Long)
        Me.qgrdFiles.ImportFileLocation = Nothing
        Me.qgrdFiles.ImportFixedLengthFileFilter = ""
        Me.qgrdFiles.ImportFixedLengthFileFilterCol = -1
        Me.qgrdFiles.ImportMaximumRows = 10000
        Me.qgrdFiles.ImportProcessEveryAcctLine = False
        Me.qgrdFiles.ImportRemoveHeader = True
        Me.qgrdFiles.ImportReturnFixedLengthFileRow = False
        Me.qgrdFiles.InterceptTabs = True
        Me.qgrdFiles.JustCalculateNoOfPages = False
        Me.qgrdFiles.Location = New System.Drawing.Point(32, 166)
        Me.qgrdFiles.Name = "qgrdFiles"
        Me.qgrdFiles.Persistence = False
        Me.qgrdFiles.PresetNewAccountClassColumnWithWildCards = False
        Me.qgrdFiles.ProcessBackTabKeyPressed = False
        Me.qgrdFiles.RowHeadersVisible = False
        Me.qgrdFiles.RowHeadersWidth = 25
        Me.qgrdFiles.RowHeight = 22
        Me.qgrdFiles.Size = New System.Drawing.Size(705, 364)
        Me.qgrdFiles.SmartCombo = False
        Me.qgrdFiles.TabIndex = 11
        Me.qgrdFiles.WordWrap = True
        '
        'TeltanorLabel21
        '
        Me.TeltanorLabel21.AutoSize = True
        Me.TeltanorLabel21.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel21.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel21.BorderWidth = 1.3!
        Me.TeltanorLabel21.Location = New System.Drawing.Point(55, 62)
        Me.TeltanorLabel21.Name = "TeltanorLabel21"
        Me.TeltanorLabel21.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel21.Size = New System.Drawing.Size(40, 13)
        Me.TeltanorLabel21.TabIndex = 59
        Me.TeltanorLabel21.Text = "Sort by"
        Me.TeltanorLabel21.WillDrawBorder = True
        '
        'TeltanorLabel23
        '
        Me.TeltanorLabel23.AutoSize = True
        Me.TeltanorLabel23.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel23.BorderWidth = 1.3!
        Me.TeltanorLabel23.Location = New System.Drawing.Point(27, 117)
        Me.TeltanorLabel23.Name = "TeltanorLabel23"
        Me.TeltanorLabel23.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.Size = New System.Drawing.Size(68, 13)
        Me.TeltanorLabel23.TabIndex = 36
        Me.TeltanorLabel23.Text = "History From:"
        Me.TeltanorLabel23.WillDrawBorder = True
        '
        'qcmbDetailLevel
        '
        Me.qcmbDetailLevel.AssociateLabel = Nothing
        Me.qcmbDetailLevel.AssociateLabelAutoSize = False
        Me.qcmbDetailLevel.AssociateLabelHighlightOnFocus = False
        Me.qcmbDetailLevel.AssociateLabelPadding = 0
        Me.qcmbDetailLevel.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbDetailLevel.AssociateLabelText = Nothing
        Me.qcmbDetailLevel.BackColor = System.Drawing.Color.White
        Me.qcmbDetailLevel.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbDetailLevel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbDetailLevel.Editable = True
        Me.qcmbDetailLevel.FormattingEnabled = True
        Me.qcmbDetailLevel.GrowOnGotFocus = False
        Me.qcmbDetailLevel.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbDetailLevel.HasAssociateLabel = False
        Me.qcmbDetailLevel.IsMasterFile = False
        Me.qcmbDetailLevel.Location = New System.Drawing.Point(102, 86)
        Me.qcmbDetailLevel.Name = "qcmbDetailLevel"
        Me.qcmbDetailLevel.Size = New System.Drawing.Size(182, 21)
        Me.qcmbDetailLevel.TabIndex = 4
        '
        'tabSSN
        '
        Me.tabSSN.Controls.Add(Me.GroupBox1)
        Me.tabSSN.Controls.Add(Me.qgrpBxAction)
        Me.tabSSN.Location = New System.Drawing.Point(4, 22)
        Me.tabSSN.Name = "tabSSN"
        Me.tabSSN.Padding = New System.Windows.Forms.Padding(3)
        Me.tabSSN.Size = New System.Drawing.Size(773, 629)
        Me.tabSSN.TabIndex = 3
        Me.tabSSN.Text = "Select Benefits/SSN/Accounts"
        Me.tabSSN.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.qcmbSSNDi10)
        Me.GroupBox1.Controls.Add(Me.qcmbSSNDi9)
        Me.GroupBox1.Controls.Add(Me.qcmbSSNDi8)
        Me.GroupBox1.Controls.Add(Me.qcmbSSNDi7)
        Me.GroupBox1.Controls.Add(Me.qcmbSSNDi6)
        Me.GroupBox1.Controls.Add(Me.mskSSN10)
        Me.GroupBox1.Controls.Add(Me.mskSSN9)
        Me.GroupBox1.Controls.Add(Me.mskSSN8)
        Me.GroupBox1.Controls.Add(Me.mskSSN7)
        Me.GroupBox1.Controls.Add(Me.mskSSN6)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.qcmbCLSlot)
        Me.GroupBox1.Controls.Add(Me.qcmbCLSize)
        Me.GroupBox1.Controls.Add(Me.TeltanorLabel11)
        Me.GroupBox1.Controls.Add(Me.qcmbCaseSense)
        Me.GroupBox1.Controls.Add(Me.qtxtSearchOn)
        Me.GroupBox1.Controls.Add(Me.TeltanorLabel10)
        Me.GroupBox1.Controls.Add(Me.TeltanorLabel9)
        Me.GroupBox1.Controls.Add(Me.TeltanorLabel8)
        Me.GroupBox1.Controls.Add(Me.TeltanorLabel7)
        Me.GroupBox1.Controls.Add(Me.qcmbIncludeTransfers)
        Me.GroupBox1.Controls.Add(Me.grdMain)
        Me.GroupBox1.Controls.Add(Me.qcmbSSNDi5)
        Me.GroupBox1.Controls.Add(Me.qcmbSSNDi4)
        Me.GroupBox1.Controls.Add(Me.qcmbSSNDi3)
        Me.GroupBox1.Controls.Add(Me.qcmbSSNDi2)
        Me.GroupBox1.Controls.Add(Me.qcmbSSNDi1)
        Me.GroupBox1.Controls.Add(Me.TeltanorLabel36)
        Me.GroupBox1.Controls.Add(Me.mskSSN5)
        Me.GroupBox1.Controls.Add(Me.mskSSN4)
        Me.GroupBox1.Controls.Add(Me.mskSSN3)
        Me.GroupBox1.Controls.Add(Me.mskSSN2)
        Me.GroupBox1.Controls.Add(Me.mskSSN1)
        Me.GroupBox1.Controls.Add(Me.qlblSsnMaskExp)
        Me.GroupBox1.Controls.Add(Me.qcmbBxSsnMask)
        Me.GroupBox1.Controls.Add(Me.qlblSsnMask)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 203)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(761, 421)
        Me.GroupBox1.TabIndex = 90
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Other Selections"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(197, 82)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 23)
        Me.Button1.TabIndex = 183
        Me.Button1.Text = "SSN/EXTREF Help"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'qcmbCLSlot
        '
        Me.qcmbCLSlot.AssociateLabel = Nothing
        Me.qcmbCLSlot.AssociateLabelAutoSize = False
        Me.qcmbCLSlot.AssociateLabelHighlightOnFocus = False
        Me.qcmbCLSlot.AssociateLabelPadding = 0
        Me.qcmbCLSlot.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbCLSlot.AssociateLabelText = Nothing
        Me.qcmbCLSlot.BackColor = System.Drawing.Color.White
        Me.qcmbCLSlot.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbCLSlot.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbCLSlot.Editable = True
        Me.qcmbCLSlot.FormattingEnabled = True
        Me.qcmbCLSlot.GrowOnGotFocus = False
        Me.qcmbCLSlot.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbCLSlot.HasAssociateLabel = False
        Me.qcmbCLSlot.IsMasterFile = False
        Me.qcmbCLSlot.Location = New System.Drawing.Point(197, 46)
        Me.qcmbCLSlot.Name = "qcmbCLSlot"
        Me.qcmbCLSlot.Size = New System.Drawing.Size(38, 21)
        Me.qcmbCLSlot.TabIndex = 2
        '
        'qcmbCLSize
        '
        Me.qcmbCLSize.AssociateLabel = Nothing
        Me.qcmbCLSize.AssociateLabelAutoSize = False
        Me.qcmbCLSize.AssociateLabelHighlightOnFocus = False
        Me.qcmbCLSize.AssociateLabelPadding = 0
        Me.qcmbCLSize.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbCLSize.AssociateLabelText = Nothing
        Me.qcmbCLSize.BackColor = System.Drawing.Color.White
        Me.qcmbCLSize.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbCLSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbCLSize.Editable = True
        Me.qcmbCLSize.FormattingEnabled = True
        Me.qcmbCLSize.GrowOnGotFocus = False
        Me.qcmbCLSize.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbCLSize.HasAssociateLabel = False
        Me.qcmbCLSize.IsMasterFile = False
        Me.qcmbCLSize.Location = New System.Drawing.Point(113, 46)
        Me.qcmbCLSize.Name = "qcmbCLSize"
        Me.qcmbCLSize.Size = New System.Drawing.Size(53, 21)
        Me.qcmbCLSize.TabIndex = 1
        '
        'TeltanorLabel11
        '
        Me.TeltanorLabel11.AutoSize = True
        Me.TeltanorLabel11.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel11.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel11.BorderWidth = 1.3!
        Me.TeltanorLabel11.Location = New System.Drawing.Point(455, 49)
        Me.TeltanorLabel11.Name = "TeltanorLabel11"
        Me.TeltanorLabel11.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel11.Size = New System.Drawing.Size(117, 13)
        Me.TeltanorLabel11.TabIndex = 182
        Me.TeltanorLabel11.Text = "Case Sensitive Search:"
        Me.TeltanorLabel11.WillDrawBorder = True
        '
        'qcmbCaseSense
        '
        Me.qcmbCaseSense.AssociateLabel = Nothing
        Me.qcmbCaseSense.AssociateLabelAutoSize = False
        Me.qcmbCaseSense.AssociateLabelHighlightOnFocus = False
        Me.qcmbCaseSense.AssociateLabelPadding = 0
        Me.qcmbCaseSense.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbCaseSense.AssociateLabelText = Nothing
        Me.qcmbCaseSense.BackColor = System.Drawing.Color.White
        Me.qcmbCaseSense.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbCaseSense.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbCaseSense.Editable = True
        Me.qcmbCaseSense.FormattingEnabled = True
        Me.qcmbCaseSense.GrowOnGotFocus = False
        Me.qcmbCaseSense.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbCaseSense.HasAssociateLabel = False
        Me.qcmbCaseSense.IsMasterFile = False
        Me.qcmbCaseSense.Location = New System.Drawing.Point(574, 46)
        Me.qcmbCaseSense.Name = "qcmbCaseSense"
        Me.qcmbCaseSense.Size = New System.Drawing.Size(53, 21)
        Me.qcmbCaseSense.TabIndex = 4
        '
        'qtxtSearchOn
        '
        Me.qtxtSearchOn.AllowNegativeNumbers = False
        Me.qtxtSearchOn.AssociateLabel = Nothing
        Me.qtxtSearchOn.AssociateLabelAutoSize = False
        Me.qtxtSearchOn.AssociateLabelHighlightOnFocus = False
        Me.qtxtSearchOn.AssociateLabelPadding = 0
        Me.qtxtSearchOn.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtSearchOn.AssociateLabelText = Nothing
        Me.qtxtSearchOn.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSearchOn.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSearchOn.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSearchOn.ChangeBackColorOnFocus = True
        Me.qtxtSearchOn.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.UnSpecified
        Me.qtxtSearchOn.Editable = True
        Me.qtxtSearchOn.EnforceLowerCase = False
        Me.qtxtSearchOn.EnforceNormalCase = False
        Me.qtxtSearchOn.EnforceUpperCase = False
        Me.qtxtSearchOn.HasAssociateLabel = False
        Me.qtxtSearchOn.Location = New System.Drawing.Point(324, 46)
        Me.qtxtSearchOn.MaxLength = 10
        Me.qtxtSearchOn.MoneyPrecision = 2
        Me.qtxtSearchOn.Name = "qtxtSearchOn"
        Me.qtxtSearchOn.Size = New System.Drawing.Size(98, 20)
        Me.qtxtSearchOn.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtSearchOn.StripTabsFromClipboardText = True
        Me.qtxtSearchOn.TabIndex = 3
        '
        'TeltanorLabel10
        '
        Me.TeltanorLabel10.AutoSize = True
        Me.TeltanorLabel10.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel10.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel10.BorderWidth = 1.3!
        Me.TeltanorLabel10.Location = New System.Drawing.Point(264, 49)
        Me.TeltanorLabel10.Name = "TeltanorLabel10"
        Me.TeltanorLabel10.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel10.Size = New System.Drawing.Size(61, 13)
        Me.TeltanorLabel10.TabIndex = 179
        Me.TeltanorLabel10.Text = "Search On:"
        Me.TeltanorLabel10.WillDrawBorder = True
        '
        'TeltanorLabel9
        '
        Me.TeltanorLabel9.AutoSize = True
        Me.TeltanorLabel9.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel9.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel9.BorderWidth = 1.3!
        Me.TeltanorLabel9.Location = New System.Drawing.Point(178, 49)
        Me.TeltanorLabel9.Name = "TeltanorLabel9"
        Me.TeltanorLabel9.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel9.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel9.TabIndex = 107
        Me.TeltanorLabel9.Text = "-"
        Me.TeltanorLabel9.WillDrawBorder = True
        '
        'TeltanorLabel8
        '
        Me.TeltanorLabel8.AutoSize = True
        Me.TeltanorLabel8.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel8.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel8.BorderWidth = 1.3!
        Me.TeltanorLabel8.Location = New System.Drawing.Point(40, 49)
        Me.TeltanorLabel8.Name = "TeltanorLabel8"
        Me.TeltanorLabel8.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel8.Size = New System.Drawing.Size(66, 13)
        Me.TeltanorLabel8.TabIndex = 105
        Me.TeltanorLabel8.Text = "CL Size/Slot"
        Me.TeltanorLabel8.WillDrawBorder = True
        '
        'TeltanorLabel7
        '
        Me.TeltanorLabel7.AutoSize = True
        Me.TeltanorLabel7.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel7.BorderWidth = 1.3!
        Me.TeltanorLabel7.Location = New System.Drawing.Point(460, 22)
        Me.TeltanorLabel7.Name = "TeltanorLabel7"
        Me.TeltanorLabel7.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.Size = New System.Drawing.Size(110, 13)
        Me.TeltanorLabel7.TabIndex = 103
        Me.TeltanorLabel7.Text = "Include PR Transfers:"
        Me.TeltanorLabel7.WillDrawBorder = True
        '
        'qcmbIncludeTransfers
        '
        Me.qcmbIncludeTransfers.AssociateLabel = Nothing
        Me.qcmbIncludeTransfers.AssociateLabelAutoSize = False
        Me.qcmbIncludeTransfers.AssociateLabelHighlightOnFocus = False
        Me.qcmbIncludeTransfers.AssociateLabelPadding = 0
        Me.qcmbIncludeTransfers.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbIncludeTransfers.AssociateLabelText = Nothing
        Me.qcmbIncludeTransfers.BackColor = System.Drawing.Color.White
        Me.qcmbIncludeTransfers.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbIncludeTransfers.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbIncludeTransfers.Editable = True
        Me.qcmbIncludeTransfers.FormattingEnabled = True
        Me.qcmbIncludeTransfers.GrowOnGotFocus = False
        Me.qcmbIncludeTransfers.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbIncludeTransfers.HasAssociateLabel = False
        Me.qcmbIncludeTransfers.IsMasterFile = False
        Me.qcmbIncludeTransfers.Location = New System.Drawing.Point(574, 19)
        Me.qcmbIncludeTransfers.Name = "qcmbIncludeTransfers"
        Me.qcmbIncludeTransfers.Size = New System.Drawing.Size(53, 21)
        Me.qcmbIncludeTransfers.TabIndex = 102
        '
        'grdMain
        '
        Me.grdMain.AllowAddNew = False
        Me.grdMain.AllowUserToAddRows = False
        Me.grdMain.AllowUserToOrderColumns = True
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.grdMain.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle10
        Me.grdMain.AutoTabInReadOnlyCell = False
        Me.grdMain.BackgroundColor = System.Drawing.SystemColors.Control
        Me.grdMain.ChangeCellOnRightClick = False
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdMain.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.grdMain.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdMain.ColumnType = TELTANORSystem.GUI.Controls.TELTANORGridNET.GridColumnType.Text_Fields
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdMain.DefaultCellStyle = DataGridViewCellStyle12
        Me.grdMain.Editable = False
        Me.grdMain.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.grdMain.FileSaveLocation = Nothing
        Me.grdMain.GlobalGLDSYSDistrict = Nothing
        Me.grdMain.GridBold = False
        Me.grdMain.GridFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdMain.GrowingCombo = False
        Me.grdMain.HeaderBold = False
        Me.grdMain.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdMain.ImportAllowFixedLengthFile = False
        Me.grdMain.ImportAppendData = True
        Me.grdMain.ImportBypassRowsWithDuplicateData = False
        Me.grdMain.ImportColumns = CType(0, Long)
        Me.grdMain.ImportFileLocation = Nothing
        Me.grdMain.ImportFixedLengthFileFilter = ""
        Me.grdMain.ImportFixedLengthFileFilterCol = -1
        Me.grdMain.ImportMaximumRows = 10000
        Me.grdMain.ImportProcessEveryAcctLine = False
        Me.grdMain.ImportRemoveHeader = True
        Me.grdMain.ImportReturnFixedLengthFileRow = False
        Me.grdMain.InterceptTabs = True
        Me.grdMain.JustCalculateNoOfPages = False
        Me.grdMain.Location = New System.Drawing.Point(216, 167)
        Me.grdMain.MultiSelect = False
        Me.grdMain.Name = "grdMain"
        Me.grdMain.Persistence = False
        Me.grdMain.PresetNewAccountClassColumnWithWildCards = False
        Me.grdMain.ProcessBackTabKeyPressed = False
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdMain.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.grdMain.RowHeight = 22
        Me.grdMain.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grdMain.Size = New System.Drawing.Size(347, 245)
        Me.grdMain.SmartCombo = False
        Me.grdMain.TabIndex = 25
        Me.grdMain.WordWrap = True
        '
        'qcmbSSNDi5
        '
        Me.qcmbSSNDi5.AssociateLabel = Nothing
        Me.qcmbSSNDi5.AssociateLabelAutoSize = False
        Me.qcmbSSNDi5.AssociateLabelHighlightOnFocus = False
        Me.qcmbSSNDi5.AssociateLabelPadding = 0
        Me.qcmbSSNDi5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbSSNDi5.AssociateLabelText = Nothing
        Me.qcmbSSNDi5.BackColor = System.Drawing.Color.White
        Me.qcmbSSNDi5.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSSNDi5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSSNDi5.Editable = True
        Me.qcmbSSNDi5.FormattingEnabled = True
        Me.qcmbSSNDi5.GrowOnGotFocus = False
        Me.qcmbSSNDi5.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.Both
        Me.qcmbSSNDi5.HasAssociateLabel = False
        Me.qcmbSSNDi5.IsMasterFile = False
        Me.qcmbSSNDi5.Location = New System.Drawing.Point(606, 109)
        Me.qcmbSSNDi5.Name = "qcmbSSNDi5"
        Me.qcmbSSNDi5.Size = New System.Drawing.Size(40, 21)
        Me.qcmbSSNDi5.Sorted = True
        Me.qcmbSSNDi5.TabIndex = 13
        '
        'qcmbSSNDi4
        '
        Me.qcmbSSNDi4.AssociateLabel = Nothing
        Me.qcmbSSNDi4.AssociateLabelAutoSize = False
        Me.qcmbSSNDi4.AssociateLabelHighlightOnFocus = False
        Me.qcmbSSNDi4.AssociateLabelPadding = 0
        Me.qcmbSSNDi4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbSSNDi4.AssociateLabelText = Nothing
        Me.qcmbSSNDi4.BackColor = System.Drawing.Color.White
        Me.qcmbSSNDi4.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSSNDi4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSSNDi4.Editable = True
        Me.qcmbSSNDi4.FormattingEnabled = True
        Me.qcmbSSNDi4.GrowOnGotFocus = False
        Me.qcmbSSNDi4.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.Both
        Me.qcmbSSNDi4.HasAssociateLabel = False
        Me.qcmbSSNDi4.IsMasterFile = False
        Me.qcmbSSNDi4.Location = New System.Drawing.Point(458, 109)
        Me.qcmbSSNDi4.Name = "qcmbSSNDi4"
        Me.qcmbSSNDi4.Size = New System.Drawing.Size(40, 21)
        Me.qcmbSSNDi4.Sorted = True
        Me.qcmbSSNDi4.TabIndex = 11
        '
        'qcmbSSNDi3
        '
        Me.qcmbSSNDi3.AssociateLabel = Nothing
        Me.qcmbSSNDi3.AssociateLabelAutoSize = False
        Me.qcmbSSNDi3.AssociateLabelHighlightOnFocus = False
        Me.qcmbSSNDi3.AssociateLabelPadding = 0
        Me.qcmbSSNDi3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbSSNDi3.AssociateLabelText = Nothing
        Me.qcmbSSNDi3.BackColor = System.Drawing.Color.White
        Me.qcmbSSNDi3.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSSNDi3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSSNDi3.Editable = True
        Me.qcmbSSNDi3.FormattingEnabled = True
        Me.qcmbSSNDi3.GrowOnGotFocus = False
        Me.qcmbSSNDi3.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.Both
        Me.qcmbSSNDi3.HasAssociateLabel = False
        Me.qcmbSSNDi3.IsMasterFile = False
        Me.qcmbSSNDi3.Location = New System.Drawing.Point(313, 110)
        Me.qcmbSSNDi3.Name = "qcmbSSNDi3"
        Me.qcmbSSNDi3.Size = New System.Drawing.Size(40, 21)
        Me.qcmbSSNDi3.Sorted = True
        Me.qcmbSSNDi3.TabIndex = 9
        '
        'qcmbSSNDi2
        '
        Me.qcmbSSNDi2.AssociateLabel = Nothing
        Me.qcmbSSNDi2.AssociateLabelAutoSize = False
        Me.qcmbSSNDi2.AssociateLabelHighlightOnFocus = False
        Me.qcmbSSNDi2.AssociateLabelPadding = 0
        Me.qcmbSSNDi2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbSSNDi2.AssociateLabelText = Nothing
        Me.qcmbSSNDi2.BackColor = System.Drawing.Color.White
        Me.qcmbSSNDi2.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSSNDi2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSSNDi2.Editable = True
        Me.qcmbSSNDi2.FormattingEnabled = True
        Me.qcmbSSNDi2.GrowOnGotFocus = False
        Me.qcmbSSNDi2.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.Both
        Me.qcmbSSNDi2.HasAssociateLabel = False
        Me.qcmbSSNDi2.IsMasterFile = False
        Me.qcmbSSNDi2.Location = New System.Drawing.Point(168, 111)
        Me.qcmbSSNDi2.Name = "qcmbSSNDi2"
        Me.qcmbSSNDi2.Size = New System.Drawing.Size(40, 21)
        Me.qcmbSSNDi2.Sorted = True
        Me.qcmbSSNDi2.TabIndex = 7
        '
        'qcmbSSNDi1
        '
        Me.qcmbSSNDi1.AssociateLabel = Nothing
        Me.qcmbSSNDi1.AssociateLabelAutoSize = False
        Me.qcmbSSNDi1.AssociateLabelHighlightOnFocus = False
        Me.qcmbSSNDi1.AssociateLabelPadding = 0
        Me.qcmbSSNDi1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbSSNDi1.AssociateLabelText = Nothing
        Me.qcmbSSNDi1.BackColor = System.Drawing.Color.White
        Me.qcmbSSNDi1.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSSNDi1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSSNDi1.Editable = True
        Me.qcmbSSNDi1.FormattingEnabled = True
        Me.qcmbSSNDi1.GrowOnGotFocus = False
        Me.qcmbSSNDi1.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.Both
        Me.qcmbSSNDi1.HasAssociateLabel = False
        Me.qcmbSSNDi1.IsMasterFile = False
        Me.qcmbSSNDi1.Location = New System.Drawing.Point(20, 112)
        Me.qcmbSSNDi1.Name = "qcmbSSNDi1"
        Me.qcmbSSNDi1.Size = New System.Drawing.Size(40, 21)
        Me.qcmbSSNDi1.Sorted = True
        Me.qcmbSSNDi1.TabIndex = 5
        '
        'TeltanorLabel36
        '
        Me.TeltanorLabel36.AutoSize = True
        Me.TeltanorLabel36.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel36.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel36.BorderWidth = 1.3!
        Me.TeltanorLabel36.Location = New System.Drawing.Point(26, 87)
        Me.TeltanorLabel36.Name = "TeltanorLabel36"
        Me.TeltanorLabel36.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel36.Size = New System.Drawing.Size(165, 13)
        Me.TeltanorLabel36.TabIndex = 101
        Me.TeltanorLabel36.Text = "District/SSN/EXTREF Selections"
        Me.TeltanorLabel36.WillDrawBorder = True
        '
        'mskSSN5
        '
        Me.mskSSN5.Location = New System.Drawing.Point(652, 109)
        Me.mskSSN5.Mask = "000-00-0000"
        Me.mskSSN5.Name = "mskSSN5"
        Me.mskSSN5.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN5.TabIndex = 14
        Me.mskSSN5.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN4
        '
        Me.mskSSN4.Location = New System.Drawing.Point(504, 109)
        Me.mskSSN4.Mask = "000-00-0000"
        Me.mskSSN4.Name = "mskSSN4"
        Me.mskSSN4.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN4.TabIndex = 12
        Me.mskSSN4.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN3
        '
        Me.mskSSN3.Location = New System.Drawing.Point(359, 110)
        Me.mskSSN3.Mask = "000-00-0000"
        Me.mskSSN3.Name = "mskSSN3"
        Me.mskSSN3.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN3.TabIndex = 10
        Me.mskSSN3.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN2
        '
        Me.mskSSN2.Location = New System.Drawing.Point(214, 111)
        Me.mskSSN2.Mask = "000-00-0000"
        Me.mskSSN2.Name = "mskSSN2"
        Me.mskSSN2.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN2.TabIndex = 8
        Me.mskSSN2.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN1
        '
        Me.mskSSN1.Location = New System.Drawing.Point(66, 112)
        Me.mskSSN1.Mask = "000-00-0000"
        Me.mskSSN1.Name = "mskSSN1"
        Me.mskSSN1.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN1.TabIndex = 6
        Me.mskSSN1.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qlblSsnMaskExp
        '
        Me.qlblSsnMaskExp.AutoSize = True
        Me.qlblSsnMaskExp.BorderColor = System.Drawing.Color.Blue
        Me.qlblSsnMaskExp.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblSsnMaskExp.BorderWidth = 1.3!
        Me.qlblSsnMaskExp.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.qlblSsnMaskExp.Location = New System.Drawing.Point(234, 22)
        Me.qlblSsnMaskExp.Name = "qlblSsnMaskExp"
        Me.qlblSsnMaskExp.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblSsnMaskExp.Size = New System.Drawing.Size(176, 13)
        Me.qlblSsnMaskExp.TabIndex = 90
        Me.qlblSsnMaskExp.Text = "0 = none, 1-9 = mask, L/R = ExtRef"
        Me.qlblSsnMaskExp.WillDrawBorder = True
        '
        'qcmbBxSsnMask
        '
        Me.qcmbBxSsnMask.AssociateLabel = Nothing
        Me.qcmbBxSsnMask.AssociateLabelAutoSize = False
        Me.qcmbBxSsnMask.AssociateLabelHighlightOnFocus = False
        Me.qcmbBxSsnMask.AssociateLabelPadding = 0
        Me.qcmbBxSsnMask.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbBxSsnMask.AssociateLabelText = Nothing
        Me.qcmbBxSsnMask.BackColor = System.Drawing.Color.White
        Me.qcmbBxSsnMask.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBxSsnMask.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbBxSsnMask.Editable = True
        Me.qcmbBxSsnMask.FormattingEnabled = True
        Me.qcmbBxSsnMask.GrowOnGotFocus = False
        Me.qcmbBxSsnMask.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbBxSsnMask.HasAssociateLabel = False
        Me.qcmbBxSsnMask.IsMasterFile = False
        Me.qcmbBxSsnMask.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "L", "R"})
        Me.qcmbBxSsnMask.Location = New System.Drawing.Point(113, 19)
        Me.qcmbBxSsnMask.Name = "qcmbBxSsnMask"
        Me.qcmbBxSsnMask.Size = New System.Drawing.Size(115, 21)
        Me.qcmbBxSsnMask.TabIndex = 0
        '
        'qlblSsnMask
        '
        Me.qlblSsnMask.AutoSize = True
        Me.qlblSsnMask.BorderColor = System.Drawing.Color.Blue
        Me.qlblSsnMask.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblSsnMask.BorderWidth = 1.3!
        Me.qlblSsnMask.Location = New System.Drawing.Point(34, 22)
        Me.qlblSsnMask.Name = "qlblSsnMask"
        Me.qlblSsnMask.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblSsnMask.Size = New System.Drawing.Size(72, 13)
        Me.qlblSsnMask.TabIndex = 88
        Me.qlblSsnMask.Text = "SSN Masking"
        Me.qlblSsnMask.WillDrawBorder = True
        '
        'qgrpBxAction
        '
        Me.qgrpBxAction.Controls.Add(Me.qlblBenefit18)
        Me.qgrpBxAction.Controls.Add(Me.qlblBenefit14)
        Me.qgrpBxAction.Controls.Add(Me.qlblBenefit15)
        Me.qgrpBxAction.Controls.Add(Me.qlblBenefit17)
        Me.qgrpBxAction.Controls.Add(Me.qlblBenefit21)
        Me.qgrpBxAction.Controls.Add(Me.qlblBenefit16)
        Me.qgrpBxAction.Controls.Add(Me.qlblBenefit13)
        Me.qgrpBxAction.Controls.Add(Me.qlblBenefit9)
        Me.qgrpBxAction.Controls.Add(Me.qlblBenefit8)
        Me.qgrpBxAction.Controls.Add(Me.qlblBenefit6)
        Me.qgrpBxAction.Controls.Add(Me.qlblBenefit3)
        Me.qgrpBxAction.Controls.Add(Me.qlblBenefit5)
        Me.qgrpBxAction.Controls.Add(Me.qlblBenefit24)
        Me.qgrpBxAction.Controls.Add(Me.qlblBenefit23)
        Me.qgrpBxAction.Controls.Add(Me.qlblBenefit22)
        Me.qgrpBxAction.Controls.Add(Me.qlblBenefit20)
        Me.qgrpBxAction.Controls.Add(Me.qlblBenefit19)
        Me.qgrpBxAction.Controls.Add(Me.qlblBenefit12)
        Me.qgrpBxAction.Controls.Add(Me.qlblBenefit11)
        Me.qgrpBxAction.Controls.Add(Me.qlblBenefit10)
        Me.qgrpBxAction.Controls.Add(Me.qlblBenefit7)
        Me.qgrpBxAction.Controls.Add(Me.qlblBenefit2)
        Me.qgrpBxAction.Controls.Add(Me.qlblBenefit1)
        Me.qgrpBxAction.Controls.Add(Me.qlblBenefit4)
        Me.qgrpBxAction.Controls.Add(Me.qcmbBenefit3)
        Me.qgrpBxAction.Controls.Add(Me.qcmbBenefit6)
        Me.qgrpBxAction.Controls.Add(Me.qcmbBenefit8)
        Me.qgrpBxAction.Controls.Add(Me.qcmbBenefit9)
        Me.qgrpBxAction.Controls.Add(Me.qcmbBenefit13)
        Me.qgrpBxAction.Controls.Add(Me.qcmbBenefit16)
        Me.qgrpBxAction.Controls.Add(Me.qcmbBenefit21)
        Me.qgrpBxAction.Controls.Add(Me.qcmbBenefit17)
        Me.qgrpBxAction.Controls.Add(Me.qcmbBenefit15)
        Me.qgrpBxAction.Controls.Add(Me.qcmbBenefit14)
        Me.qgrpBxAction.Controls.Add(Me.qcmbBenefit18)
        Me.qgrpBxAction.Controls.Add(Me.qcmbBenefit5)
        Me.qgrpBxAction.Controls.Add(Me.qcmbBenefit1)
        Me.qgrpBxAction.Controls.Add(Me.qcmbBenefit2)
        Me.qgrpBxAction.Controls.Add(Me.qcmbBenefit7)
        Me.qgrpBxAction.Controls.Add(Me.qcmbBenefit10)
        Me.qgrpBxAction.Controls.Add(Me.qcmbBenefit11)
        Me.qgrpBxAction.Controls.Add(Me.qcmbBenefit12)
        Me.qgrpBxAction.Controls.Add(Me.qcmbBenefit19)
        Me.qgrpBxAction.Controls.Add(Me.qcmbBenefit20)
        Me.qgrpBxAction.Controls.Add(Me.qcmbBenefit22)
        Me.qgrpBxAction.Controls.Add(Me.qcmbBenefit23)
        Me.qgrpBxAction.Controls.Add(Me.qcmbBenefit24)
        Me.qgrpBxAction.Controls.Add(Me.qcmbBenefit4)
        Me.qgrpBxAction.Controls.Add(Me.TeltanorLabel35)
        Me.qgrpBxAction.Controls.Add(Me.TeltanorLabel33)
        Me.qgrpBxAction.Location = New System.Drawing.Point(6, 7)
        Me.qgrpBxAction.Name = "qgrpBxAction"
        Me.qgrpBxAction.Size = New System.Drawing.Size(761, 190)
        Me.qgrpBxAction.TabIndex = 89
        Me.qgrpBxAction.TabStop = False
        Me.qgrpBxAction.Text = "Benefits Selection"
        '
        'qlblBenefit18
        '
        Me.qlblBenefit18.AutoSize = True
        Me.qlblBenefit18.BorderColor = System.Drawing.Color.Blue
        Me.qlblBenefit18.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblBenefit18.BorderWidth = 1.3!
        Me.qlblBenefit18.Location = New System.Drawing.Point(288, 133)
        Me.qlblBenefit18.Name = "qlblBenefit18"
        Me.qlblBenefit18.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblBenefit18.Size = New System.Drawing.Size(0, 13)
        Me.qlblBenefit18.TabIndex = 136
        Me.qlblBenefit18.WillDrawBorder = True
        '
        'qlblBenefit14
        '
        Me.qlblBenefit14.AutoSize = True
        Me.qlblBenefit14.BorderColor = System.Drawing.Color.Blue
        Me.qlblBenefit14.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblBenefit14.BorderWidth = 1.3!
        Me.qlblBenefit14.Location = New System.Drawing.Point(431, 106)
        Me.qlblBenefit14.Name = "qlblBenefit14"
        Me.qlblBenefit14.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblBenefit14.Size = New System.Drawing.Size(0, 13)
        Me.qlblBenefit14.TabIndex = 135
        Me.qlblBenefit14.WillDrawBorder = True
        '
        'qlblBenefit15
        '
        Me.qlblBenefit15.AutoSize = True
        Me.qlblBenefit15.BorderColor = System.Drawing.Color.Blue
        Me.qlblBenefit15.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblBenefit15.BorderWidth = 1.3!
        Me.qlblBenefit15.Location = New System.Drawing.Point(571, 106)
        Me.qlblBenefit15.Name = "qlblBenefit15"
        Me.qlblBenefit15.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblBenefit15.Size = New System.Drawing.Size(0, 13)
        Me.qlblBenefit15.TabIndex = 134
        Me.qlblBenefit15.WillDrawBorder = True
        '
        'qlblBenefit17
        '
        Me.qlblBenefit17.AutoSize = True
        Me.qlblBenefit17.BorderColor = System.Drawing.Color.Blue
        Me.qlblBenefit17.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblBenefit17.BorderWidth = 1.3!
        Me.qlblBenefit17.Location = New System.Drawing.Point(148, 133)
        Me.qlblBenefit17.Name = "qlblBenefit17"
        Me.qlblBenefit17.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblBenefit17.Size = New System.Drawing.Size(0, 13)
        Me.qlblBenefit17.TabIndex = 133
        Me.qlblBenefit17.WillDrawBorder = True
        '
        'qlblBenefit21
        '
        Me.qlblBenefit21.AutoSize = True
        Me.qlblBenefit21.BorderColor = System.Drawing.Color.Blue
        Me.qlblBenefit21.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblBenefit21.BorderWidth = 1.3!
        Me.qlblBenefit21.Location = New System.Drawing.Point(6, 160)
        Me.qlblBenefit21.Name = "qlblBenefit21"
        Me.qlblBenefit21.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblBenefit21.Size = New System.Drawing.Size(0, 13)
        Me.qlblBenefit21.TabIndex = 132
        Me.qlblBenefit21.WillDrawBorder = True
        '
        'qlblBenefit16
        '
        Me.qlblBenefit16.AutoSize = True
        Me.qlblBenefit16.BorderColor = System.Drawing.Color.Blue
        Me.qlblBenefit16.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblBenefit16.BorderWidth = 1.3!
        Me.qlblBenefit16.Location = New System.Drawing.Point(6, 133)
        Me.qlblBenefit16.Name = "qlblBenefit16"
        Me.qlblBenefit16.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblBenefit16.Size = New System.Drawing.Size(0, 13)
        Me.qlblBenefit16.TabIndex = 131
        Me.qlblBenefit16.WillDrawBorder = True
        '
        'qlblBenefit13
        '
        Me.qlblBenefit13.AutoSize = True
        Me.qlblBenefit13.BorderColor = System.Drawing.Color.Blue
        Me.qlblBenefit13.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblBenefit13.BorderWidth = 1.3!
        Me.qlblBenefit13.Location = New System.Drawing.Point(288, 106)
        Me.qlblBenefit13.Name = "qlblBenefit13"
        Me.qlblBenefit13.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblBenefit13.Size = New System.Drawing.Size(0, 13)
        Me.qlblBenefit13.TabIndex = 130
        Me.qlblBenefit13.WillDrawBorder = True
        '
        'qlblBenefit9
        '
        Me.qlblBenefit9.AutoSize = True
        Me.qlblBenefit9.BorderColor = System.Drawing.Color.Blue
        Me.qlblBenefit9.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblBenefit9.BorderWidth = 1.3!
        Me.qlblBenefit9.Location = New System.Drawing.Point(431, 79)
        Me.qlblBenefit9.Name = "qlblBenefit9"
        Me.qlblBenefit9.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblBenefit9.Size = New System.Drawing.Size(0, 13)
        Me.qlblBenefit9.TabIndex = 129
        Me.qlblBenefit9.WillDrawBorder = True
        '
        'qlblBenefit8
        '
        Me.qlblBenefit8.AutoSize = True
        Me.qlblBenefit8.BorderColor = System.Drawing.Color.Blue
        Me.qlblBenefit8.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblBenefit8.BorderWidth = 1.3!
        Me.qlblBenefit8.Location = New System.Drawing.Point(290, 79)
        Me.qlblBenefit8.Name = "qlblBenefit8"
        Me.qlblBenefit8.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblBenefit8.Size = New System.Drawing.Size(0, 13)
        Me.qlblBenefit8.TabIndex = 128
        Me.qlblBenefit8.WillDrawBorder = True
        '
        'qlblBenefit6
        '
        Me.qlblBenefit6.AutoSize = True
        Me.qlblBenefit6.BorderColor = System.Drawing.Color.Blue
        Me.qlblBenefit6.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblBenefit6.BorderWidth = 1.3!
        Me.qlblBenefit6.Location = New System.Drawing.Point(6, 79)
        Me.qlblBenefit6.Name = "qlblBenefit6"
        Me.qlblBenefit6.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblBenefit6.Size = New System.Drawing.Size(0, 13)
        Me.qlblBenefit6.TabIndex = 127
        Me.qlblBenefit6.WillDrawBorder = True
        '
        'qlblBenefit3
        '
        Me.qlblBenefit3.AutoSize = True
        Me.qlblBenefit3.BorderColor = System.Drawing.Color.Blue
        Me.qlblBenefit3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblBenefit3.BorderWidth = 1.3!
        Me.qlblBenefit3.Location = New System.Drawing.Point(290, 52)
        Me.qlblBenefit3.Name = "qlblBenefit3"
        Me.qlblBenefit3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblBenefit3.Size = New System.Drawing.Size(0, 13)
        Me.qlblBenefit3.TabIndex = 126
        Me.qlblBenefit3.WillDrawBorder = True
        '
        'qlblBenefit5
        '
        Me.qlblBenefit5.AutoSize = True
        Me.qlblBenefit5.BorderColor = System.Drawing.Color.Blue
        Me.qlblBenefit5.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblBenefit5.BorderWidth = 1.3!
        Me.qlblBenefit5.Location = New System.Drawing.Point(571, 52)
        Me.qlblBenefit5.Name = "qlblBenefit5"
        Me.qlblBenefit5.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblBenefit5.Size = New System.Drawing.Size(0, 13)
        Me.qlblBenefit5.TabIndex = 125
        Me.qlblBenefit5.WillDrawBorder = True
        '
        'qlblBenefit24
        '
        Me.qlblBenefit24.AutoSize = True
        Me.qlblBenefit24.BorderColor = System.Drawing.Color.Blue
        Me.qlblBenefit24.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblBenefit24.BorderWidth = 1.3!
        Me.qlblBenefit24.Location = New System.Drawing.Point(431, 160)
        Me.qlblBenefit24.Name = "qlblBenefit24"
        Me.qlblBenefit24.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblBenefit24.Size = New System.Drawing.Size(0, 13)
        Me.qlblBenefit24.TabIndex = 124
        Me.qlblBenefit24.WillDrawBorder = True
        '
        'qlblBenefit23
        '
        Me.qlblBenefit23.AutoSize = True
        Me.qlblBenefit23.BorderColor = System.Drawing.Color.Blue
        Me.qlblBenefit23.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblBenefit23.BorderWidth = 1.3!
        Me.qlblBenefit23.Location = New System.Drawing.Point(288, 160)
        Me.qlblBenefit23.Name = "qlblBenefit23"
        Me.qlblBenefit23.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblBenefit23.Size = New System.Drawing.Size(0, 13)
        Me.qlblBenefit23.TabIndex = 123
        Me.qlblBenefit23.WillDrawBorder = True
        '
        'qlblBenefit22
        '
        Me.qlblBenefit22.AutoSize = True
        Me.qlblBenefit22.BorderColor = System.Drawing.Color.Blue
        Me.qlblBenefit22.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblBenefit22.BorderWidth = 1.3!
        Me.qlblBenefit22.Location = New System.Drawing.Point(148, 160)
        Me.qlblBenefit22.Name = "qlblBenefit22"
        Me.qlblBenefit22.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblBenefit22.Size = New System.Drawing.Size(0, 13)
        Me.qlblBenefit22.TabIndex = 122
        Me.qlblBenefit22.WillDrawBorder = True
        '
        'qlblBenefit20
        '
        Me.qlblBenefit20.AutoSize = True
        Me.qlblBenefit20.BorderColor = System.Drawing.Color.Blue
        Me.qlblBenefit20.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblBenefit20.BorderWidth = 1.3!
        Me.qlblBenefit20.Location = New System.Drawing.Point(571, 133)
        Me.qlblBenefit20.Name = "qlblBenefit20"
        Me.qlblBenefit20.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblBenefit20.Size = New System.Drawing.Size(0, 13)
        Me.qlblBenefit20.TabIndex = 121
        Me.qlblBenefit20.WillDrawBorder = True
        '
        'qlblBenefit19
        '
        Me.qlblBenefit19.AutoSize = True
        Me.qlblBenefit19.BorderColor = System.Drawing.Color.Blue
        Me.qlblBenefit19.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblBenefit19.BorderWidth = 1.3!
        Me.qlblBenefit19.Location = New System.Drawing.Point(431, 133)
        Me.qlblBenefit19.Name = "qlblBenefit19"
        Me.qlblBenefit19.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblBenefit19.Size = New System.Drawing.Size(0, 13)
        Me.qlblBenefit19.TabIndex = 120
        Me.qlblBenefit19.WillDrawBorder = True
        '
        'qlblBenefit12
        '
        Me.qlblBenefit12.AutoSize = True
        Me.qlblBenefit12.BorderColor = System.Drawing.Color.Blue
        Me.qlblBenefit12.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblBenefit12.BorderWidth = 1.3!
        Me.qlblBenefit12.Location = New System.Drawing.Point(148, 106)
        Me.qlblBenefit12.Name = "qlblBenefit12"
        Me.qlblBenefit12.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblBenefit12.Size = New System.Drawing.Size(0, 13)
        Me.qlblBenefit12.TabIndex = 119
        Me.qlblBenefit12.WillDrawBorder = True
        '
        'qlblBenefit11
        '
        Me.qlblBenefit11.AutoSize = True
        Me.qlblBenefit11.BorderColor = System.Drawing.Color.Blue
        Me.qlblBenefit11.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblBenefit11.BorderWidth = 1.3!
        Me.qlblBenefit11.Location = New System.Drawing.Point(6, 106)
        Me.qlblBenefit11.Name = "qlblBenefit11"
        Me.qlblBenefit11.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblBenefit11.Size = New System.Drawing.Size(0, 13)
        Me.qlblBenefit11.TabIndex = 118
        Me.qlblBenefit11.WillDrawBorder = True
        '
        'qlblBenefit10
        '
        Me.qlblBenefit10.AutoSize = True
        Me.qlblBenefit10.BorderColor = System.Drawing.Color.Blue
        Me.qlblBenefit10.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblBenefit10.BorderWidth = 1.3!
        Me.qlblBenefit10.Location = New System.Drawing.Point(571, 79)
        Me.qlblBenefit10.Name = "qlblBenefit10"
        Me.qlblBenefit10.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblBenefit10.Size = New System.Drawing.Size(0, 13)
        Me.qlblBenefit10.TabIndex = 117
        Me.qlblBenefit10.WillDrawBorder = True
        '
        'qlblBenefit7
        '
        Me.qlblBenefit7.AutoSize = True
        Me.qlblBenefit7.BorderColor = System.Drawing.Color.Blue
        Me.qlblBenefit7.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblBenefit7.BorderWidth = 1.3!
        Me.qlblBenefit7.Location = New System.Drawing.Point(148, 79)
        Me.qlblBenefit7.Name = "qlblBenefit7"
        Me.qlblBenefit7.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblBenefit7.Size = New System.Drawing.Size(0, 13)
        Me.qlblBenefit7.TabIndex = 116
        Me.qlblBenefit7.WillDrawBorder = True
        '
        'qlblBenefit2
        '
        Me.qlblBenefit2.AutoSize = True
        Me.qlblBenefit2.BorderColor = System.Drawing.Color.Blue
        Me.qlblBenefit2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblBenefit2.BorderWidth = 1.3!
        Me.qlblBenefit2.Location = New System.Drawing.Point(148, 52)
        Me.qlblBenefit2.Name = "qlblBenefit2"
        Me.qlblBenefit2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblBenefit2.Size = New System.Drawing.Size(0, 13)
        Me.qlblBenefit2.TabIndex = 115
        Me.qlblBenefit2.WillDrawBorder = True
        '
        'qlblBenefit1
        '
        Me.qlblBenefit1.AutoSize = True
        Me.qlblBenefit1.BorderColor = System.Drawing.Color.Blue
        Me.qlblBenefit1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblBenefit1.BorderWidth = 1.3!
        Me.qlblBenefit1.Location = New System.Drawing.Point(6, 52)
        Me.qlblBenefit1.Name = "qlblBenefit1"
        Me.qlblBenefit1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblBenefit1.Size = New System.Drawing.Size(0, 13)
        Me.qlblBenefit1.TabIndex = 114
        Me.qlblBenefit1.WillDrawBorder = True
        '
        'qlblBenefit4
        '
        Me.qlblBenefit4.AutoSize = True
        Me.qlblBenefit4.BorderColor = System.Drawing.Color.Blue
        Me.qlblBenefit4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblBenefit4.BorderWidth = 1.3!
        Me.qlblBenefit4.Location = New System.Drawing.Point(431, 52)
        Me.qlblBenefit4.Name = "qlblBenefit4"
        Me.qlblBenefit4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblBenefit4.Size = New System.Drawing.Size(0, 13)
        Me.qlblBenefit4.TabIndex = 113
        Me.qlblBenefit4.WillDrawBorder = True
        '
        'qcmbBenefit3
        '
        Me.qcmbBenefit3.AssociateLabel = Nothing
        Me.qcmbBenefit3.AssociateLabelAutoSize = False
        Me.qcmbBenefit3.AssociateLabelHighlightOnFocus = False
        Me.qcmbBenefit3.AssociateLabelPadding = 0
        Me.qcmbBenefit3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbBenefit3.AssociateLabelText = Nothing
        Me.qcmbBenefit3.BackColor = System.Drawing.Color.White
        Me.qcmbBenefit3.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBenefit3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbBenefit3.Editable = True
        Me.qcmbBenefit3.FormattingEnabled = True
        Me.qcmbBenefit3.GrowOnGotFocus = False
        Me.qcmbBenefit3.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbBenefit3.HasAssociateLabel = False
        Me.qcmbBenefit3.IsMasterFile = False
        Me.qcmbBenefit3.Location = New System.Drawing.Point(358, 49)
        Me.qcmbBenefit3.Name = "qcmbBenefit3"
        Me.qcmbBenefit3.Size = New System.Drawing.Size(56, 21)
        Me.qcmbBenefit3.TabIndex = 2
        '
        'qcmbBenefit6
        '
        Me.qcmbBenefit6.AssociateLabel = Nothing
        Me.qcmbBenefit6.AssociateLabelAutoSize = False
        Me.qcmbBenefit6.AssociateLabelHighlightOnFocus = False
        Me.qcmbBenefit6.AssociateLabelPadding = 0
        Me.qcmbBenefit6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbBenefit6.AssociateLabelText = Nothing
        Me.qcmbBenefit6.BackColor = System.Drawing.Color.White
        Me.qcmbBenefit6.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBenefit6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbBenefit6.Editable = True
        Me.qcmbBenefit6.FormattingEnabled = True
        Me.qcmbBenefit6.GrowOnGotFocus = False
        Me.qcmbBenefit6.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbBenefit6.HasAssociateLabel = False
        Me.qcmbBenefit6.IsMasterFile = False
        Me.qcmbBenefit6.Location = New System.Drawing.Point(74, 76)
        Me.qcmbBenefit6.Name = "qcmbBenefit6"
        Me.qcmbBenefit6.Size = New System.Drawing.Size(56, 21)
        Me.qcmbBenefit6.TabIndex = 5
        '
        'qcmbBenefit8
        '
        Me.qcmbBenefit8.AssociateLabel = Nothing
        Me.qcmbBenefit8.AssociateLabelAutoSize = False
        Me.qcmbBenefit8.AssociateLabelHighlightOnFocus = False
        Me.qcmbBenefit8.AssociateLabelPadding = 0
        Me.qcmbBenefit8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbBenefit8.AssociateLabelText = Nothing
        Me.qcmbBenefit8.BackColor = System.Drawing.Color.White
        Me.qcmbBenefit8.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBenefit8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbBenefit8.Editable = True
        Me.qcmbBenefit8.FormattingEnabled = True
        Me.qcmbBenefit8.GrowOnGotFocus = False
        Me.qcmbBenefit8.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbBenefit8.HasAssociateLabel = False
        Me.qcmbBenefit8.IsMasterFile = False
        Me.qcmbBenefit8.Location = New System.Drawing.Point(358, 76)
        Me.qcmbBenefit8.Name = "qcmbBenefit8"
        Me.qcmbBenefit8.Size = New System.Drawing.Size(56, 21)
        Me.qcmbBenefit8.TabIndex = 7
        '
        'qcmbBenefit9
        '
        Me.qcmbBenefit9.AssociateLabel = Nothing
        Me.qcmbBenefit9.AssociateLabelAutoSize = False
        Me.qcmbBenefit9.AssociateLabelHighlightOnFocus = False
        Me.qcmbBenefit9.AssociateLabelPadding = 0
        Me.qcmbBenefit9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbBenefit9.AssociateLabelText = Nothing
        Me.qcmbBenefit9.BackColor = System.Drawing.Color.White
        Me.qcmbBenefit9.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBenefit9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbBenefit9.Editable = True
        Me.qcmbBenefit9.FormattingEnabled = True
        Me.qcmbBenefit9.GrowOnGotFocus = False
        Me.qcmbBenefit9.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbBenefit9.HasAssociateLabel = False
        Me.qcmbBenefit9.IsMasterFile = False
        Me.qcmbBenefit9.Location = New System.Drawing.Point(499, 76)
        Me.qcmbBenefit9.Name = "qcmbBenefit9"
        Me.qcmbBenefit9.Size = New System.Drawing.Size(56, 21)
        Me.qcmbBenefit9.TabIndex = 8
        '
        'qcmbBenefit13
        '
        Me.qcmbBenefit13.AssociateLabel = Nothing
        Me.qcmbBenefit13.AssociateLabelAutoSize = False
        Me.qcmbBenefit13.AssociateLabelHighlightOnFocus = False
        Me.qcmbBenefit13.AssociateLabelPadding = 0
        Me.qcmbBenefit13.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbBenefit13.AssociateLabelText = Nothing
        Me.qcmbBenefit13.BackColor = System.Drawing.Color.White
        Me.qcmbBenefit13.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBenefit13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbBenefit13.Editable = True
        Me.qcmbBenefit13.FormattingEnabled = True
        Me.qcmbBenefit13.GrowOnGotFocus = False
        Me.qcmbBenefit13.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbBenefit13.HasAssociateLabel = False
        Me.qcmbBenefit13.IsMasterFile = False
        Me.qcmbBenefit13.Location = New System.Drawing.Point(356, 103)
        Me.qcmbBenefit13.Name = "qcmbBenefit13"
        Me.qcmbBenefit13.Size = New System.Drawing.Size(56, 21)
        Me.qcmbBenefit13.TabIndex = 12
        '
        'qcmbBenefit16
        '
        Me.qcmbBenefit16.AssociateLabel = Nothing
        Me.qcmbBenefit16.AssociateLabelAutoSize = False
        Me.qcmbBenefit16.AssociateLabelHighlightOnFocus = False
        Me.qcmbBenefit16.AssociateLabelPadding = 0
        Me.qcmbBenefit16.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbBenefit16.AssociateLabelText = Nothing
        Me.qcmbBenefit16.BackColor = System.Drawing.Color.White
        Me.qcmbBenefit16.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBenefit16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbBenefit16.Editable = True
        Me.qcmbBenefit16.FormattingEnabled = True
        Me.qcmbBenefit16.GrowOnGotFocus = False
        Me.qcmbBenefit16.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbBenefit16.HasAssociateLabel = False
        Me.qcmbBenefit16.IsMasterFile = False
        Me.qcmbBenefit16.Location = New System.Drawing.Point(74, 130)
        Me.qcmbBenefit16.Name = "qcmbBenefit16"
        Me.qcmbBenefit16.Size = New System.Drawing.Size(56, 21)
        Me.qcmbBenefit16.TabIndex = 15
        '
        'qcmbBenefit21
        '
        Me.qcmbBenefit21.AssociateLabel = Nothing
        Me.qcmbBenefit21.AssociateLabelAutoSize = False
        Me.qcmbBenefit21.AssociateLabelHighlightOnFocus = False
        Me.qcmbBenefit21.AssociateLabelPadding = 0
        Me.qcmbBenefit21.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbBenefit21.AssociateLabelText = Nothing
        Me.qcmbBenefit21.BackColor = System.Drawing.Color.White
        Me.qcmbBenefit21.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBenefit21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbBenefit21.Editable = True
        Me.qcmbBenefit21.FormattingEnabled = True
        Me.qcmbBenefit21.GrowOnGotFocus = False
        Me.qcmbBenefit21.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbBenefit21.HasAssociateLabel = False
        Me.qcmbBenefit21.IsMasterFile = False
        Me.qcmbBenefit21.Location = New System.Drawing.Point(74, 157)
        Me.qcmbBenefit21.Name = "qcmbBenefit21"
        Me.qcmbBenefit21.Size = New System.Drawing.Size(56, 21)
        Me.qcmbBenefit21.TabIndex = 20
        '
        'qcmbBenefit17
        '
        Me.qcmbBenefit17.AssociateLabel = Nothing
        Me.qcmbBenefit17.AssociateLabelAutoSize = False
        Me.qcmbBenefit17.AssociateLabelHighlightOnFocus = False
        Me.qcmbBenefit17.AssociateLabelPadding = 0
        Me.qcmbBenefit17.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbBenefit17.AssociateLabelText = Nothing
        Me.qcmbBenefit17.BackColor = System.Drawing.Color.White
        Me.qcmbBenefit17.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBenefit17.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbBenefit17.Editable = True
        Me.qcmbBenefit17.FormattingEnabled = True
        Me.qcmbBenefit17.GrowOnGotFocus = False
        Me.qcmbBenefit17.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbBenefit17.HasAssociateLabel = False
        Me.qcmbBenefit17.IsMasterFile = False
        Me.qcmbBenefit17.Location = New System.Drawing.Point(216, 130)
        Me.qcmbBenefit17.Name = "qcmbBenefit17"
        Me.qcmbBenefit17.Size = New System.Drawing.Size(56, 21)
        Me.qcmbBenefit17.TabIndex = 16
        '
        'qcmbBenefit15
        '
        Me.qcmbBenefit15.AssociateLabel = Nothing
        Me.qcmbBenefit15.AssociateLabelAutoSize = False
        Me.qcmbBenefit15.AssociateLabelHighlightOnFocus = False
        Me.qcmbBenefit15.AssociateLabelPadding = 0
        Me.qcmbBenefit15.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbBenefit15.AssociateLabelText = Nothing
        Me.qcmbBenefit15.BackColor = System.Drawing.Color.White
        Me.qcmbBenefit15.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBenefit15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbBenefit15.Editable = True
        Me.qcmbBenefit15.FormattingEnabled = True
        Me.qcmbBenefit15.GrowOnGotFocus = False
        Me.qcmbBenefit15.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbBenefit15.HasAssociateLabel = False
        Me.qcmbBenefit15.IsMasterFile = False
        Me.qcmbBenefit15.Location = New System.Drawing.Point(639, 103)
        Me.qcmbBenefit15.Name = "qcmbBenefit15"
        Me.qcmbBenefit15.Size = New System.Drawing.Size(56, 21)
        Me.qcmbBenefit15.TabIndex = 14
        '
        'qcmbBenefit14
        '
        Me.qcmbBenefit14.AssociateLabel = Nothing
        Me.qcmbBenefit14.AssociateLabelAutoSize = False
        Me.qcmbBenefit14.AssociateLabelHighlightOnFocus = False
        Me.qcmbBenefit14.AssociateLabelPadding = 0
        Me.qcmbBenefit14.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbBenefit14.AssociateLabelText = Nothing
        Me.qcmbBenefit14.BackColor = System.Drawing.Color.White
        Me.qcmbBenefit14.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBenefit14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbBenefit14.Editable = True
        Me.qcmbBenefit14.FormattingEnabled = True
        Me.qcmbBenefit14.GrowOnGotFocus = False
        Me.qcmbBenefit14.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbBenefit14.HasAssociateLabel = False
        Me.qcmbBenefit14.IsMasterFile = False
        Me.qcmbBenefit14.Location = New System.Drawing.Point(499, 103)
        Me.qcmbBenefit14.Name = "qcmbBenefit14"
        Me.qcmbBenefit14.Size = New System.Drawing.Size(56, 21)
        Me.qcmbBenefit14.TabIndex = 13
        '
        'qcmbBenefit18
        '
        Me.qcmbBenefit18.AssociateLabel = Nothing
        Me.qcmbBenefit18.AssociateLabelAutoSize = False
        Me.qcmbBenefit18.AssociateLabelHighlightOnFocus = False
        Me.qcmbBenefit18.AssociateLabelPadding = 0
        Me.qcmbBenefit18.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbBenefit18.AssociateLabelText = Nothing
        Me.qcmbBenefit18.BackColor = System.Drawing.Color.White
        Me.qcmbBenefit18.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBenefit18.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbBenefit18.Editable = True
        Me.qcmbBenefit18.FormattingEnabled = True
        Me.qcmbBenefit18.GrowOnGotFocus = False
        Me.qcmbBenefit18.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbBenefit18.HasAssociateLabel = False
        Me.qcmbBenefit18.IsMasterFile = False
        Me.qcmbBenefit18.Location = New System.Drawing.Point(356, 130)
        Me.qcmbBenefit18.Name = "qcmbBenefit18"
        Me.qcmbBenefit18.Size = New System.Drawing.Size(56, 21)
        Me.qcmbBenefit18.TabIndex = 17
        '
        'qcmbBenefit5
        '
        Me.qcmbBenefit5.AssociateLabel = Nothing
        Me.qcmbBenefit5.AssociateLabelAutoSize = False
        Me.qcmbBenefit5.AssociateLabelHighlightOnFocus = False
        Me.qcmbBenefit5.AssociateLabelPadding = 0
        Me.qcmbBenefit5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbBenefit5.AssociateLabelText = Nothing
        Me.qcmbBenefit5.BackColor = System.Drawing.Color.White
        Me.qcmbBenefit5.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBenefit5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbBenefit5.Editable = True
        Me.qcmbBenefit5.FormattingEnabled = True
        Me.qcmbBenefit5.GrowOnGotFocus = False
        Me.qcmbBenefit5.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbBenefit5.HasAssociateLabel = False
        Me.qcmbBenefit5.IsMasterFile = False
        Me.qcmbBenefit5.Location = New System.Drawing.Point(639, 49)
        Me.qcmbBenefit5.Name = "qcmbBenefit5"
        Me.qcmbBenefit5.Size = New System.Drawing.Size(56, 21)
        Me.qcmbBenefit5.TabIndex = 4
        '
        'qcmbBenefit1
        '
        Me.qcmbBenefit1.AssociateLabel = Nothing
        Me.qcmbBenefit1.AssociateLabelAutoSize = False
        Me.qcmbBenefit1.AssociateLabelHighlightOnFocus = False
        Me.qcmbBenefit1.AssociateLabelPadding = 0
        Me.qcmbBenefit1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbBenefit1.AssociateLabelText = Nothing
        Me.qcmbBenefit1.BackColor = System.Drawing.Color.White
        Me.qcmbBenefit1.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBenefit1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbBenefit1.Editable = True
        Me.qcmbBenefit1.FormattingEnabled = True
        Me.qcmbBenefit1.GrowOnGotFocus = False
        Me.qcmbBenefit1.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbBenefit1.HasAssociateLabel = False
        Me.qcmbBenefit1.IsMasterFile = False
        Me.qcmbBenefit1.Location = New System.Drawing.Point(74, 49)
        Me.qcmbBenefit1.Name = "qcmbBenefit1"
        Me.qcmbBenefit1.Size = New System.Drawing.Size(56, 21)
        Me.qcmbBenefit1.TabIndex = 0
        '
        'qcmbBenefit2
        '
        Me.qcmbBenefit2.AssociateLabel = Nothing
        Me.qcmbBenefit2.AssociateLabelAutoSize = False
        Me.qcmbBenefit2.AssociateLabelHighlightOnFocus = False
        Me.qcmbBenefit2.AssociateLabelPadding = 0
        Me.qcmbBenefit2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbBenefit2.AssociateLabelText = Nothing
        Me.qcmbBenefit2.BackColor = System.Drawing.Color.White
        Me.qcmbBenefit2.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBenefit2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbBenefit2.Editable = True
        Me.qcmbBenefit2.FormattingEnabled = True
        Me.qcmbBenefit2.GrowOnGotFocus = False
        Me.qcmbBenefit2.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbBenefit2.HasAssociateLabel = False
        Me.qcmbBenefit2.IsMasterFile = False
        Me.qcmbBenefit2.Location = New System.Drawing.Point(216, 49)
        Me.qcmbBenefit2.Name = "qcmbBenefit2"
        Me.qcmbBenefit2.Size = New System.Drawing.Size(56, 21)
        Me.qcmbBenefit2.TabIndex = 1
        '
        'qcmbBenefit7
        '
        Me.qcmbBenefit7.AssociateLabel = Nothing
        Me.qcmbBenefit7.AssociateLabelAutoSize = False
        Me.qcmbBenefit7.AssociateLabelHighlightOnFocus = False
        Me.qcmbBenefit7.AssociateLabelPadding = 0
        Me.qcmbBenefit7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbBenefit7.AssociateLabelText = Nothing
        Me.qcmbBenefit7.BackColor = System.Drawing.Color.White
        Me.qcmbBenefit7.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBenefit7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbBenefit7.Editable = True
        Me.qcmbBenefit7.FormattingEnabled = True
        Me.qcmbBenefit7.GrowOnGotFocus = False
        Me.qcmbBenefit7.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbBenefit7.HasAssociateLabel = False
        Me.qcmbBenefit7.IsMasterFile = False
        Me.qcmbBenefit7.Location = New System.Drawing.Point(216, 76)
        Me.qcmbBenefit7.Name = "qcmbBenefit7"
        Me.qcmbBenefit7.Size = New System.Drawing.Size(56, 21)
        Me.qcmbBenefit7.TabIndex = 6
        '
        'qcmbBenefit10
        '
        Me.qcmbBenefit10.AssociateLabel = Nothing
        Me.qcmbBenefit10.AssociateLabelAutoSize = False
        Me.qcmbBenefit10.AssociateLabelHighlightOnFocus = False
        Me.qcmbBenefit10.AssociateLabelPadding = 0
        Me.qcmbBenefit10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbBenefit10.AssociateLabelText = Nothing
        Me.qcmbBenefit10.BackColor = System.Drawing.Color.White
        Me.qcmbBenefit10.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBenefit10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbBenefit10.Editable = True
        Me.qcmbBenefit10.FormattingEnabled = True
        Me.qcmbBenefit10.GrowOnGotFocus = False
        Me.qcmbBenefit10.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbBenefit10.HasAssociateLabel = False
        Me.qcmbBenefit10.IsMasterFile = False
        Me.qcmbBenefit10.Location = New System.Drawing.Point(639, 76)
        Me.qcmbBenefit10.Name = "qcmbBenefit10"
        Me.qcmbBenefit10.Size = New System.Drawing.Size(56, 21)
        Me.qcmbBenefit10.TabIndex = 9
        '
        'qcmbBenefit11
        '
        Me.qcmbBenefit11.AssociateLabel = Nothing
        Me.qcmbBenefit11.AssociateLabelAutoSize = False
        Me.qcmbBenefit11.AssociateLabelHighlightOnFocus = False
        Me.qcmbBenefit11.AssociateLabelPadding = 0
        Me.qcmbBenefit11.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbBenefit11.AssociateLabelText = Nothing
        Me.qcmbBenefit11.BackColor = System.Drawing.Color.White
        Me.qcmbBenefit11.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBenefit11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbBenefit11.Editable = True
        Me.qcmbBenefit11.FormattingEnabled = True
        Me.qcmbBenefit11.GrowOnGotFocus = False
        Me.qcmbBenefit11.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbBenefit11.HasAssociateLabel = False
        Me.qcmbBenefit11.IsMasterFile = False
        Me.qcmbBenefit11.Location = New System.Drawing.Point(74, 103)
        Me.qcmbBenefit11.Name = "qcmbBenefit11"
        Me.qcmbBenefit11.Size = New System.Drawing.Size(56, 21)
        Me.qcmbBenefit11.TabIndex = 10
        '
        'qcmbBenefit12
        '
        Me.qcmbBenefit12.AssociateLabel = Nothing
        Me.qcmbBenefit12.AssociateLabelAutoSize = False
        Me.qcmbBenefit12.AssociateLabelHighlightOnFocus = False
        Me.qcmbBenefit12.AssociateLabelPadding = 0
        Me.qcmbBenefit12.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbBenefit12.AssociateLabelText = Nothing
        Me.qcmbBenefit12.BackColor = System.Drawing.Color.White
        Me.qcmbBenefit12.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBenefit12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbBenefit12.Editable = True
        Me.qcmbBenefit12.FormattingEnabled = True
        Me.qcmbBenefit12.GrowOnGotFocus = False
        Me.qcmbBenefit12.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbBenefit12.HasAssociateLabel = False
        Me.qcmbBenefit12.IsMasterFile = False
        Me.qcmbBenefit12.Location = New System.Drawing.Point(216, 103)
        Me.qcmbBenefit12.Name = "qcmbBenefit12"
        Me.qcmbBenefit12.Size = New System.Drawing.Size(56, 21)
        Me.qcmbBenefit12.TabIndex = 11
        '
        'qcmbBenefit19
        '
        Me.qcmbBenefit19.AssociateLabel = Nothing
        Me.qcmbBenefit19.AssociateLabelAutoSize = False
        Me.qcmbBenefit19.AssociateLabelHighlightOnFocus = False
        Me.qcmbBenefit19.AssociateLabelPadding = 0
        Me.qcmbBenefit19.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbBenefit19.AssociateLabelText = Nothing
        Me.qcmbBenefit19.BackColor = System.Drawing.Color.White
        Me.qcmbBenefit19.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBenefit19.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbBenefit19.Editable = True
        Me.qcmbBenefit19.FormattingEnabled = True
        Me.qcmbBenefit19.GrowOnGotFocus = False
        Me.qcmbBenefit19.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbBenefit19.HasAssociateLabel = False
        Me.qcmbBenefit19.IsMasterFile = False
        Me.qcmbBenefit19.Location = New System.Drawing.Point(499, 130)
        Me.qcmbBenefit19.Name = "qcmbBenefit19"
        Me.qcmbBenefit19.Size = New System.Drawing.Size(56, 21)
        Me.qcmbBenefit19.TabIndex = 18
        '
        'qcmbBenefit20
        '
        Me.qcmbBenefit20.AssociateLabel = Nothing
        Me.qcmbBenefit20.AssociateLabelAutoSize = False
        Me.qcmbBenefit20.AssociateLabelHighlightOnFocus = False
        Me.qcmbBenefit20.AssociateLabelPadding = 0
        Me.qcmbBenefit20.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbBenefit20.AssociateLabelText = Nothing
        Me.qcmbBenefit20.BackColor = System.Drawing.Color.White
        Me.qcmbBenefit20.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBenefit20.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbBenefit20.Editable = True
        Me.qcmbBenefit20.FormattingEnabled = True
        Me.qcmbBenefit20.GrowOnGotFocus = False
        Me.qcmbBenefit20.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbBenefit20.HasAssociateLabel = False
        Me.qcmbBenefit20.IsMasterFile = False
        Me.qcmbBenefit20.Location = New System.Drawing.Point(639, 130)
        Me.qcmbBenefit20.Name = "qcmbBenefit20"
        Me.qcmbBenefit20.Size = New System.Drawing.Size(56, 21)
        Me.qcmbBenefit20.TabIndex = 19
        '
        'qcmbBenefit22
        '
        Me.qcmbBenefit22.AssociateLabel = Nothing
        Me.qcmbBenefit22.AssociateLabelAutoSize = False
        Me.qcmbBenefit22.AssociateLabelHighlightOnFocus = False
        Me.qcmbBenefit22.AssociateLabelPadding = 0
        Me.qcmbBenefit22.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbBenefit22.AssociateLabelText = Nothing
        Me.qcmbBenefit22.BackColor = System.Drawing.Color.White
        Me.qcmbBenefit22.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBenefit22.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbBenefit22.Editable = True
        Me.qcmbBenefit22.FormattingEnabled = True
        Me.qcmbBenefit22.GrowOnGotFocus = False
        Me.qcmbBenefit22.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbBenefit22.HasAssociateLabel = False
        Me.qcmbBenefit22.IsMasterFile = False
        Me.qcmbBenefit22.Location = New System.Drawing.Point(216, 157)
        Me.qcmbBenefit22.Name = "qcmbBenefit22"
        Me.qcmbBenefit22.Size = New System.Drawing.Size(56, 21)
        Me.qcmbBenefit22.TabIndex = 21
        '
        'qcmbBenefit23
        '
        Me.qcmbBenefit23.AssociateLabel = Nothing
        Me.qcmbBenefit23.AssociateLabelAutoSize = False
        Me.qcmbBenefit23.AssociateLabelHighlightOnFocus = False
        Me.qcmbBenefit23.AssociateLabelPadding = 0
        Me.qcmbBenefit23.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbBenefit23.AssociateLabelText = Nothing
        Me.qcmbBenefit23.BackColor = System.Drawing.Color.White
        Me.qcmbBenefit23.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBenefit23.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbBenefit23.Editable = True
        Me.qcmbBenefit23.FormattingEnabled = True
        Me.qcmbBenefit23.GrowOnGotFocus = False
        Me.qcmbBenefit23.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbBenefit23.HasAssociateLabel = False
        Me.qcmbBenefit23.IsMasterFile = False
        Me.qcmbBenefit23.Location = New System.Drawing.Point(356, 157)
        Me.qcmbBenefit23.Name = "qcmbBenefit23"
        Me.qcmbBenefit23.Size = New System.Drawing.Size(56, 21)
        Me.qcmbBenefit23.TabIndex = 22
        '
        'qcmbBenefit24
        '
        Me.qcmbBenefit24.AssociateLabel = Nothing
        Me.qcmbBenefit24.AssociateLabelAutoSize = False
        Me.qcmbBenefit24.AssociateLabelHighlightOnFocus = False
        Me.qcmbBenefit24.AssociateLabelPadding = 0
        Me.qcmbBenefit24.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbBenefit24.AssociateLabelText = Nothing
        Me.qcmbBenefit24.BackColor = System.Drawing.Color.White
        Me.qcmbBenefit24.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBenefit24.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbBenefit24.Editable = True
        Me.qcmbBenefit24.FormattingEnabled = True
        Me.qcmbBenefit24.GrowOnGotFocus = False
        Me.qcmbBenefit24.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbBenefit24.HasAssociateLabel = False
        Me.qcmbBenefit24.IsMasterFile = False
        Me.qcmbBenefit24.Location = New System.Drawing.Point(499, 157)
        Me.qcmbBenefit24.Name = "qcmbBenefit24"
        Me.qcmbBenefit24.Size = New System.Drawing.Size(56, 21)
        Me.qcmbBenefit24.TabIndex = 23
        '
        'qcmbBenefit4
        '
        Me.qcmbBenefit4.AssociateLabel = Nothing
        Me.qcmbBenefit4.AssociateLabelAutoSize = False
        Me.qcmbBenefit4.AssociateLabelHighlightOnFocus = False
        Me.qcmbBenefit4.AssociateLabelPadding = 0
        Me.qcmbBenefit4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbBenefit4.AssociateLabelText = Nothing
        Me.qcmbBenefit4.BackColor = System.Drawing.Color.White
        Me.qcmbBenefit4.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBenefit4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbBenefit4.Editable = True
        Me.qcmbBenefit4.FormattingEnabled = True
        Me.qcmbBenefit4.GrowOnGotFocus = False
        Me.qcmbBenefit4.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbBenefit4.HasAssociateLabel = False
        Me.qcmbBenefit4.IsMasterFile = False
        Me.qcmbBenefit4.Location = New System.Drawing.Point(499, 49)
        Me.qcmbBenefit4.Name = "qcmbBenefit4"
        Me.qcmbBenefit4.Size = New System.Drawing.Size(56, 21)
        Me.qcmbBenefit4.TabIndex = 3
        '
        'TeltanorLabel35
        '
        Me.TeltanorLabel35.AutoSize = True
        Me.TeltanorLabel35.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel35.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel35.BorderWidth = 1.3!
        Me.TeltanorLabel35.Location = New System.Drawing.Point(76, 29)
        Me.TeltanorLabel35.Name = "TeltanorLabel35"
        Me.TeltanorLabel35.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel35.Size = New System.Drawing.Size(437, 13)
        Me.TeltanorLabel35.TabIndex = 88
        Me.TeltanorLabel35.Text = "the benefit to print.  Leave the column blank for any benefit you wish to omit fro" & _
            "m the report."
        Me.TeltanorLabel35.WillDrawBorder = True
        '
        'TeltanorLabel33
        '
        Me.TeltanorLabel33.AutoSize = True
        Me.TeltanorLabel33.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel33.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel33.BorderWidth = 1.3!
        Me.TeltanorLabel33.Location = New System.Drawing.Point(73, 16)
        Me.TeltanorLabel33.Name = "TeltanorLabel33"
        Me.TeltanorLabel33.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel33.Size = New System.Drawing.Size(441, 13)
        Me.TeltanorLabel33.TabIndex = 87
        Me.TeltanorLabel33.Text = "Select the benefits you want computed by indicating the column (01 - 24) in which" & _
            " you want "
        Me.TeltanorLabel33.WillDrawBorder = True
        '
        'qcmbSSNDi10
        '
        Me.qcmbSSNDi10.AssociateLabel = Nothing
        Me.qcmbSSNDi10.AssociateLabelAutoSize = False
        Me.qcmbSSNDi10.AssociateLabelHighlightOnFocus = False
        Me.qcmbSSNDi10.AssociateLabelPadding = 0
        Me.qcmbSSNDi10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbSSNDi10.AssociateLabelText = Nothing
        Me.qcmbSSNDi10.BackColor = System.Drawing.Color.White
        Me.qcmbSSNDi10.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSSNDi10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSSNDi10.Editable = True
        Me.qcmbSSNDi10.FormattingEnabled = True
        Me.qcmbSSNDi10.GrowOnGotFocus = False
        Me.qcmbSSNDi10.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.Both
        Me.qcmbSSNDi10.HasAssociateLabel = False
        Me.qcmbSSNDi10.IsMasterFile = False
        Me.qcmbSSNDi10.Location = New System.Drawing.Point(606, 140)
        Me.qcmbSSNDi10.Name = "qcmbSSNDi10"
        Me.qcmbSSNDi10.Size = New System.Drawing.Size(40, 21)
        Me.qcmbSSNDi10.Sorted = True
        Me.qcmbSSNDi10.TabIndex = 23
        '
        'qcmbSSNDi9
        '
        Me.qcmbSSNDi9.AssociateLabel = Nothing
        Me.qcmbSSNDi9.AssociateLabelAutoSize = False
        Me.qcmbSSNDi9.AssociateLabelHighlightOnFocus = False
        Me.qcmbSSNDi9.AssociateLabelPadding = 0
        Me.qcmbSSNDi9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbSSNDi9.AssociateLabelText = Nothing
        Me.qcmbSSNDi9.BackColor = System.Drawing.Color.White
        Me.qcmbSSNDi9.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSSNDi9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSSNDi9.Editable = True
        Me.qcmbSSNDi9.FormattingEnabled = True
        Me.qcmbSSNDi9.GrowOnGotFocus = False
        Me.qcmbSSNDi9.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.Both
        Me.qcmbSSNDi9.HasAssociateLabel = False
        Me.qcmbSSNDi9.IsMasterFile = False
        Me.qcmbSSNDi9.Location = New System.Drawing.Point(458, 140)
        Me.qcmbSSNDi9.Name = "qcmbSSNDi9"
        Me.qcmbSSNDi9.Size = New System.Drawing.Size(40, 21)
        Me.qcmbSSNDi9.Sorted = True
        Me.qcmbSSNDi9.TabIndex = 21
        '
        'qcmbSSNDi8
        '
        Me.qcmbSSNDi8.AssociateLabel = Nothing
        Me.qcmbSSNDi8.AssociateLabelAutoSize = False
        Me.qcmbSSNDi8.AssociateLabelHighlightOnFocus = False
        Me.qcmbSSNDi8.AssociateLabelPadding = 0
        Me.qcmbSSNDi8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbSSNDi8.AssociateLabelText = Nothing
        Me.qcmbSSNDi8.BackColor = System.Drawing.Color.White
        Me.qcmbSSNDi8.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSSNDi8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSSNDi8.Editable = True
        Me.qcmbSSNDi8.FormattingEnabled = True
        Me.qcmbSSNDi8.GrowOnGotFocus = False
        Me.qcmbSSNDi8.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.Both
        Me.qcmbSSNDi8.HasAssociateLabel = False
        Me.qcmbSSNDi8.IsMasterFile = False
        Me.qcmbSSNDi8.Location = New System.Drawing.Point(313, 141)
        Me.qcmbSSNDi8.Name = "qcmbSSNDi8"
        Me.qcmbSSNDi8.Size = New System.Drawing.Size(40, 21)
        Me.qcmbSSNDi8.Sorted = True
        Me.qcmbSSNDi8.TabIndex = 19
        '
        'qcmbSSNDi7
        '
        Me.qcmbSSNDi7.AssociateLabel = Nothing
        Me.qcmbSSNDi7.AssociateLabelAutoSize = False
        Me.qcmbSSNDi7.AssociateLabelHighlightOnFocus = False
        Me.qcmbSSNDi7.AssociateLabelPadding = 0
        Me.qcmbSSNDi7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbSSNDi7.AssociateLabelText = Nothing
        Me.qcmbSSNDi7.BackColor = System.Drawing.Color.White
        Me.qcmbSSNDi7.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSSNDi7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSSNDi7.Editable = True
        Me.qcmbSSNDi7.FormattingEnabled = True
        Me.qcmbSSNDi7.GrowOnGotFocus = False
        Me.qcmbSSNDi7.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.Both
        Me.qcmbSSNDi7.HasAssociateLabel = False
        Me.qcmbSSNDi7.IsMasterFile = False
        Me.qcmbSSNDi7.Location = New System.Drawing.Point(168, 142)
        Me.qcmbSSNDi7.Name = "qcmbSSNDi7"
        Me.qcmbSSNDi7.Size = New System.Drawing.Size(40, 21)
        Me.qcmbSSNDi7.Sorted = True
        Me.qcmbSSNDi7.TabIndex = 17
        '
        'qcmbSSNDi6
        '
        Me.qcmbSSNDi6.AssociateLabel = Nothing
        Me.qcmbSSNDi6.AssociateLabelAutoSize = False
        Me.qcmbSSNDi6.AssociateLabelHighlightOnFocus = False
        Me.qcmbSSNDi6.AssociateLabelPadding = 0
        Me.qcmbSSNDi6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbSSNDi6.AssociateLabelText = Nothing
        Me.qcmbSSNDi6.BackColor = System.Drawing.Color.White
        Me.qcmbSSNDi6.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSSNDi6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSSNDi6.Editable = True
        Me.qcmbSSNDi6.FormattingEnabled = True
        Me.qcmbSSNDi6.GrowOnGotFocus = False
        Me.qcmbSSNDi6.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.Both
        Me.qcmbSSNDi6.HasAssociateLabel = False
        Me.qcmbSSNDi6.IsMasterFile = False
        Me.qcmbSSNDi6.Location = New System.Drawing.Point(20, 143)
        Me.qcmbSSNDi6.Name = "qcmbSSNDi6"
        Me.qcmbSSNDi6.Size = New System.Drawing.Size(40, 21)
        Me.qcmbSSNDi6.Sorted = True
        Me.qcmbSSNDi6.TabIndex = 15
        '
        'mskSSN10
        '
        Me.mskSSN10.Location = New System.Drawing.Point(652, 140)
        Me.mskSSN10.Mask = "000-00-0000"
        Me.mskSSN10.Name = "mskSSN10"
        Me.mskSSN10.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN10.TabIndex = 24
        Me.mskSSN10.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN9
        '
        Me.mskSSN9.Location = New System.Drawing.Point(504, 140)
        Me.mskSSN9.Mask = "000-00-0000"
        Me.mskSSN9.Name = "mskSSN9"
        Me.mskSSN9.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN9.TabIndex = 22
        Me.mskSSN9.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN8
        '
        Me.mskSSN8.Location = New System.Drawing.Point(359, 141)
        Me.mskSSN8.Mask = "000-00-0000"
        Me.mskSSN8.Name = "mskSSN8"
        Me.mskSSN8.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN8.TabIndex = 20
        Me.mskSSN8.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN7
        '
        Me.mskSSN7.Location = New System.Drawing.Point(214, 142)
        Me.mskSSN7.Mask = "000-00-0000"
        Me.mskSSN7.Name = "mskSSN7"
        Me.mskSSN7.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN7.TabIndex = 18
        Me.mskSSN7.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN6
        '
        Me.mskSSN6.Location = New System.Drawing.Point(66, 143)
        Me.mskSSN6.Mask = "000-00-0000"
        Me.mskSSN6.Name = "mskSSN6"
        Me.mskSSN6.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN6.TabIndex = 16
        Me.mskSSN6.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'ucPAY328
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tabctrlReports)
        Me.Name = "ucPAY328"
        Me.Size = New System.Drawing.Size(817, 688)
        Me.tabctrlReports.ResumeLayout(False)
        Me.tabReportSelections.ResumeLayout(False)
        Me.tabReportSelections.PerformLayout()
        CType(Me.qgrdFiles, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabSSN.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.grdMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.qgrpBxAction.ResumeLayout(False)
        Me.qgrpBxAction.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
