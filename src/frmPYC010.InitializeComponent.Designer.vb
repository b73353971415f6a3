Partial Class frmPYC010
    Inherits System.Windows.Forms.Form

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
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPYC010))
        Me.tabctrlReports = New System.Windows.Forms.TabControl()
        Me.tbCycle = New System.Windows.Forms.TabPage()
        Me.qgrdCycles = New TELTANORSystem.GUI.Controls.TELTANORGridNET()
        Me.tbRules = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.qcmbRepCycle1 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbPayName1 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.rdSelection1 = New System.Windows.Forms.RadioButton()
        Me.rdSelection2 = New System.Windows.Forms.RadioButton()
        Me.qgrdRules = New TELTANORSystem.GUI.Controls.TELTANORGridNET()
        Me.tbPayrollList = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.qcmbSaveID = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.rbSaveID = New System.Windows.Forms.RadioButton()
        Me.qcmbRepCycle2 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbPayName2 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.rbPayrollRepCycle = New System.Windows.Forms.RadioButton()
        Me.rbPayrollPayName = New System.Windows.Forms.RadioButton()
        Me.qgrdPayrolls = New TELTANORSystem.GUI.Controls.TELTANORGridNET()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CancelCloseF12ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuClearSettings = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmDelete = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmAddRow = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmDeleteRow = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmGetRules = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmPrintScreen = New System.Windows.Forms.ToolStripMenuItem()
        Me.tlStrpAc = New System.Windows.Forms.ToolStrip()
        Me.tlStrpBttnSave = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpBttnDelete = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpBttnAdd = New System.Windows.Forms.ToolStripButton()
        Me.tsbDeleteRow = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpBttnGetRules = New System.Windows.Forms.ToolStripButton()
        Me.tlsbReport = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpBttnPrtScreen = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpBttnClose = New System.Windows.Forms.ToolStripButton()
        Me.txtdummy = New System.Windows.Forms.TextBox()
        Me.tabctrlReports.SuspendLayout()
        Me.tbCycle.SuspendLayout()
        CType(Me.qgrdCycles, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbRules.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.qgrdRules, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbPayrollList.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.qgrdPayrolls, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.tlStrpAc.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabctrlReports
        '
        Me.tabctrlReports.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabctrlReports.Controls.Add(Me.tbCycle)
        Me.tabctrlReports.Controls.Add(Me.tbRules)
        Me.tabctrlReports.Controls.Add(Me.tbPayrollList)
        Me.tabctrlReports.Location = New System.Drawing.Point(12, 84)
        Me.tabctrlReports.Name = "tabctrlReports"
        Me.tabctrlReports.SelectedIndex = 0
        Me.tabctrlReports.Size = New System.Drawing.Size(778, 432)
        Me.tabctrlReports.TabIndex = 1
        '
        'tbCycle
        '
        Me.tbCycle.Controls.Add(Me.qgrdCycles)
        Me.tbCycle.Location = New System.Drawing.Point(4, 22)
        Me.tbCycle.Name = "tbCycle"
        Me.tbCycle.Padding = New System.Windows.Forms.Padding(3)
        Me.tbCycle.Size = New System.Drawing.Size(770, 406)
        Me.tbCycle.TabIndex = 1
        Me.tbCycle.Text = "Report Cycle"
        Me.tbCycle.UseVisualStyleBackColor = True
        '
        'qgrdCycles
        '
        Me.qgrdCycles.AllowAddNew = False
        Me.qgrdCycles.AllowUserToAddRows = False
        Me.qgrdCycles.AllowUserToDeleteRows = False
        Me.qgrdCycles.AllowUserToResizeRows = False
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qgrdCycles.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.qgrdCycles.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.qgrdCycles.AutoTabInReadOnlyCell = False
        Me.qgrdCycles.BackgroundColor = System.Drawing.SystemColors.Control
        Me.qgrdCycles.ChangeCellOnRightClick = False
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.qgrdCycles.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.qgrdCycles.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.qgrdCycles.ColumnType = TELTANORSystem.GUI.Controls.TELTANORGridNET.GridColumnType.none
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.qgrdCycles.DefaultCellStyle = DataGridViewCellStyle9
        Me.qgrdCycles.Editable = True
        Me.qgrdCycles.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.qgrdCycles.FileSaveLocation = ""
        Me.qgrdCycles.GlobalGLDSYSDistrict = Nothing
        Me.qgrdCycles.GridBold = False
        Me.qgrdCycles.GridColor = System.Drawing.SystemColors.Control
        Me.qgrdCycles.GridFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qgrdCycles.GrowingCombo = False
        Me.qgrdCycles.HeaderBold = False
        Me.qgrdCycles.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qgrdCycles.ImportAppendData = True
        Me.qgrdCycles.ImportBypassRowsWithDuplicateData = False
        Me.qgrdCycles.ImportColumns = CType(0, Long)
        Me.qgrdCycles.ImportFileLocation = Nothing
        Me.qgrdCycles.ImportMaximumRows = CType(10000, Long)
        Me.qgrdCycles.ImportProcessEveryAcctLine = False
        Me.qgrdCycles.ImportRemoveHeader = True
        Me.qgrdCycles.InterceptTabs = True
        Me.qgrdCycles.JustCalculateNoOfPages = False
        Me.qgrdCycles.Location = New System.Drawing.Point(9, 4)
        Me.qgrdCycles.Name = "qgrdCycles"
        Me.qgrdCycles.Persistence = False
        Me.qgrdCycles.PresetNewAccountClassColumnWithWildCards = False
        Me.qgrdCycles.ProcessBackTabKeyPressed = False
        Me.qgrdCycles.RowHeadersVisible = False
        Me.qgrdCycles.RowHeadersWidth = 25
        Me.qgrdCycles.RowHeight = 22
        Me.qgrdCycles.Size = New System.Drawing.Size(755, 397)
        Me.qgrdCycles.SmartCombo = False
        Me.qgrdCycles.TabIndex = 9
        Me.qgrdCycles.WordWrap = True
        '
        'tbRules
        '
        Me.tbRules.Controls.Add(Me.GroupBox1)
        Me.tbRules.Controls.Add(Me.qgrdRules)
        Me.tbRules.Location = New System.Drawing.Point(4, 22)
        Me.tbRules.Name = "tbRules"
        Me.tbRules.Padding = New System.Windows.Forms.Padding(3)
        Me.tbRules.Size = New System.Drawing.Size(770, 406)
        Me.tbRules.TabIndex = 3
        Me.tbRules.Text = "Maintain Rules"
        Me.tbRules.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.qcmbRepCycle1)
        Me.GroupBox1.Controls.Add(Me.qcmbPayName1)
        Me.GroupBox1.Controls.Add(Me.rdSelection1)
        Me.GroupBox1.Controls.Add(Me.rdSelection2)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(268, 75)
        Me.GroupBox1.TabIndex = 129
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Select By"
        '
        'qcmbRepCycle1
        '
        Me.qcmbRepCycle1.AssociateLabel = Nothing
        Me.qcmbRepCycle1.AssociateLabelAutoSize = False
        Me.qcmbRepCycle1.AssociateLabelHighlightOnFocus = False
        Me.qcmbRepCycle1.AssociateLabelPadding = CType(0, Short)
        Me.qcmbRepCycle1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftLabel
        Me.qcmbRepCycle1.AssociateLabelText = Nothing
        Me.qcmbRepCycle1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.qcmbRepCycle1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbRepCycle1.BackColor = System.Drawing.Color.White
        Me.qcmbRepCycle1.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbRepCycle1.Editable = True
        Me.qcmbRepCycle1.FormattingEnabled = True
        Me.qcmbRepCycle1.GrowOnGotFocus = False
        Me.qcmbRepCycle1.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbRepCycle1.HasAssociateLabel = False
        Me.qcmbRepCycle1.IsMasterFile = False
        Me.qcmbRepCycle1.Location = New System.Drawing.Point(98, 42)
        Me.qcmbRepCycle1.Name = "qcmbRepCycle1"
        Me.qcmbRepCycle1.Size = New System.Drawing.Size(151, 21)
        Me.qcmbRepCycle1.TabIndex = 129
        '
        'qcmbPayName1
        '
        Me.qcmbPayName1.AssociateLabel = Nothing
        Me.qcmbPayName1.AssociateLabelAutoSize = False
        Me.qcmbPayName1.AssociateLabelHighlightOnFocus = False
        Me.qcmbPayName1.AssociateLabelPadding = CType(0, Short)
        Me.qcmbPayName1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftLabel
        Me.qcmbPayName1.AssociateLabelText = Nothing
        Me.qcmbPayName1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.qcmbPayName1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbPayName1.BackColor = System.Drawing.Color.White
        Me.qcmbPayName1.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbPayName1.Editable = True
        Me.qcmbPayName1.FormattingEnabled = True
        Me.qcmbPayName1.GrowOnGotFocus = False
        Me.qcmbPayName1.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbPayName1.HasAssociateLabel = False
        Me.qcmbPayName1.IsMasterFile = False
        Me.qcmbPayName1.Location = New System.Drawing.Point(98, 15)
        Me.qcmbPayName1.Name = "qcmbPayName1"
        Me.qcmbPayName1.Size = New System.Drawing.Size(151, 21)
        Me.qcmbPayName1.TabIndex = 128
        '
        'rdSelection1
        '
        Me.rdSelection1.AutoSize = True
        Me.rdSelection1.Location = New System.Drawing.Point(6, 43)
        Me.rdSelection1.Name = "rdSelection1"
        Me.rdSelection1.Size = New System.Drawing.Size(86, 17)
        Me.rdSelection1.TabIndex = 124
        Me.rdSelection1.TabStop = True
        Me.rdSelection1.Text = "Report Cycle"
        Me.rdSelection1.UseVisualStyleBackColor = True
        '
        'rdSelection2
        '
        Me.rdSelection2.AutoSize = True
        Me.rdSelection2.Location = New System.Drawing.Point(6, 16)
        Me.rdSelection2.Name = "rdSelection2"
        Me.rdSelection2.Size = New System.Drawing.Size(74, 17)
        Me.rdSelection2.TabIndex = 123
        Me.rdSelection2.TabStop = True
        Me.rdSelection2.Text = "Pay Name"
        Me.rdSelection2.UseVisualStyleBackColor = True
        '
        'qgrdRules
        '
        Me.qgrdRules.AllowAddNew = False
        Me.qgrdRules.AllowUserToAddRows = False
        Me.qgrdRules.AllowUserToDeleteRows = False
        Me.qgrdRules.AllowUserToResizeRows = False
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qgrdRules.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle10
        Me.qgrdRules.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.qgrdRules.AutoTabInReadOnlyCell = False
        Me.qgrdRules.BackgroundColor = System.Drawing.SystemColors.Control
        Me.qgrdRules.ChangeCellOnRightClick = False
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.qgrdRules.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.qgrdRules.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.qgrdRules.ColumnType = TELTANORSystem.GUI.Controls.TELTANORGridNET.GridColumnType.none
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.qgrdRules.DefaultCellStyle = DataGridViewCellStyle12
        Me.qgrdRules.Editable = True
        Me.qgrdRules.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.qgrdRules.FileSaveLocation = ""
        Me.qgrdRules.GlobalGLDSYSDistrict = Nothing
        Me.qgrdRules.GridBold = False
        Me.qgrdRules.GridColor = System.Drawing.SystemColors.Control
        Me.qgrdRules.GridFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qgrdRules.GrowingCombo = False
        Me.qgrdRules.HeaderBold = False
        Me.qgrdRules.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qgrdRules.ImportAppendData = True
        Me.qgrdRules.ImportBypassRowsWithDuplicateData = False
        Me.qgrdRules.ImportColumns = CType(0, Long)
        Me.qgrdRules.ImportFileLocation = Nothing
        Me.qgrdRules.ImportMaximumRows = CType(10000, Long)
        Me.qgrdRules.ImportProcessEveryAcctLine = False
        Me.qgrdRules.ImportRemoveHeader = True
        Me.qgrdRules.InterceptTabs = True
        Me.qgrdRules.JustCalculateNoOfPages = False
        Me.qgrdRules.Location = New System.Drawing.Point(3, 87)
        Me.qgrdRules.Name = "qgrdRules"
        Me.qgrdRules.Persistence = False
        Me.qgrdRules.PresetNewAccountClassColumnWithWildCards = False
        Me.qgrdRules.ProcessBackTabKeyPressed = False
        Me.qgrdRules.RowHeadersVisible = False
        Me.qgrdRules.RowHeadersWidth = 25
        Me.qgrdRules.RowHeight = 22
        Me.qgrdRules.Size = New System.Drawing.Size(761, 316)
        Me.qgrdRules.SmartCombo = False
        Me.qgrdRules.TabIndex = 9
        Me.qgrdRules.WordWrap = True
        '
        'tbPayrollList
        '
        Me.tbPayrollList.Controls.Add(Me.GroupBox2)
        Me.tbPayrollList.Controls.Add(Me.qgrdPayrolls)
        Me.tbPayrollList.Location = New System.Drawing.Point(4, 22)
        Me.tbPayrollList.Name = "tbPayrollList"
        Me.tbPayrollList.Padding = New System.Windows.Forms.Padding(3)
        Me.tbPayrollList.Size = New System.Drawing.Size(770, 406)
        Me.tbPayrollList.TabIndex = 4
        Me.tbPayrollList.Text = "Maintain Payroll List"
        Me.tbPayrollList.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.qcmbSaveID)
        Me.GroupBox2.Controls.Add(Me.rbSaveID)
        Me.GroupBox2.Controls.Add(Me.qcmbRepCycle2)
        Me.GroupBox2.Controls.Add(Me.qcmbPayName2)
        Me.GroupBox2.Controls.Add(Me.rbPayrollRepCycle)
        Me.GroupBox2.Controls.Add(Me.rbPayrollPayName)
        Me.GroupBox2.Location = New System.Drawing.Point(7, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(268, 101)
        Me.GroupBox2.TabIndex = 134
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Select By"
        '
        'qcmbSaveID
        '
        Me.qcmbSaveID.AssociateLabel = Nothing
        Me.qcmbSaveID.AssociateLabelAutoSize = False
        Me.qcmbSaveID.AssociateLabelHighlightOnFocus = False
        Me.qcmbSaveID.AssociateLabelPadding = CType(0, Short)
        Me.qcmbSaveID.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftLabel
        Me.qcmbSaveID.AssociateLabelText = Nothing
        Me.qcmbSaveID.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.qcmbSaveID.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbSaveID.BackColor = System.Drawing.Color.White
        Me.qcmbSaveID.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSaveID.Editable = True
        Me.qcmbSaveID.FormattingEnabled = True
        Me.qcmbSaveID.GrowOnGotFocus = False
        Me.qcmbSaveID.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbSaveID.HasAssociateLabel = False
        Me.qcmbSaveID.IsMasterFile = False
        Me.qcmbSaveID.Location = New System.Drawing.Point(98, 71)
        Me.qcmbSaveID.Name = "qcmbSaveID"
        Me.qcmbSaveID.Size = New System.Drawing.Size(151, 21)
        Me.qcmbSaveID.Sorted = True
        Me.qcmbSaveID.TabIndex = 5
        '
        'rbSaveID
        '
        Me.rbSaveID.AutoSize = True
        Me.rbSaveID.Location = New System.Drawing.Point(6, 73)
        Me.rbSaveID.Name = "rbSaveID"
        Me.rbSaveID.Size = New System.Drawing.Size(64, 17)
        Me.rbSaveID.TabIndex = 4
        Me.rbSaveID.TabStop = True
        Me.rbSaveID.Text = "Save ID"
        Me.rbSaveID.UseVisualStyleBackColor = True
        '
        'qcmbRepCycle2
        '
        Me.qcmbRepCycle2.AssociateLabel = Nothing
        Me.qcmbRepCycle2.AssociateLabelAutoSize = False
        Me.qcmbRepCycle2.AssociateLabelHighlightOnFocus = False
        Me.qcmbRepCycle2.AssociateLabelPadding = CType(0, Short)
        Me.qcmbRepCycle2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftLabel
        Me.qcmbRepCycle2.AssociateLabelText = Nothing
        Me.qcmbRepCycle2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.qcmbRepCycle2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbRepCycle2.BackColor = System.Drawing.Color.White
        Me.qcmbRepCycle2.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbRepCycle2.Editable = True
        Me.qcmbRepCycle2.FormattingEnabled = True
        Me.qcmbRepCycle2.GrowOnGotFocus = False
        Me.qcmbRepCycle2.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbRepCycle2.HasAssociateLabel = False
        Me.qcmbRepCycle2.IsMasterFile = False
        Me.qcmbRepCycle2.Location = New System.Drawing.Point(98, 45)
        Me.qcmbRepCycle2.Name = "qcmbRepCycle2"
        Me.qcmbRepCycle2.Size = New System.Drawing.Size(151, 21)
        Me.qcmbRepCycle2.TabIndex = 3
        '
        'qcmbPayName2
        '
        Me.qcmbPayName2.AssociateLabel = Nothing
        Me.qcmbPayName2.AssociateLabelAutoSize = False
        Me.qcmbPayName2.AssociateLabelHighlightOnFocus = False
        Me.qcmbPayName2.AssociateLabelPadding = CType(0, Short)
        Me.qcmbPayName2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftLabel
        Me.qcmbPayName2.AssociateLabelText = Nothing
        Me.qcmbPayName2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.qcmbPayName2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbPayName2.BackColor = System.Drawing.Color.White
        Me.qcmbPayName2.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbPayName2.Editable = True
        Me.qcmbPayName2.FormattingEnabled = True
        Me.qcmbPayName2.GrowOnGotFocus = False
        Me.qcmbPayName2.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbPayName2.HasAssociateLabel = False
        Me.qcmbPayName2.IsMasterFile = False
        Me.qcmbPayName2.Location = New System.Drawing.Point(98, 18)
        Me.qcmbPayName2.Name = "qcmbPayName2"
        Me.qcmbPayName2.Size = New System.Drawing.Size(151, 21)
        Me.qcmbPayName2.TabIndex = 1
        '
        'rbPayrollRepCycle
        '
        Me.rbPayrollRepCycle.AutoSize = True
        Me.rbPayrollRepCycle.Location = New System.Drawing.Point(6, 46)
        Me.rbPayrollRepCycle.Name = "rbPayrollRepCycle"
        Me.rbPayrollRepCycle.Size = New System.Drawing.Size(86, 17)
        Me.rbPayrollRepCycle.TabIndex = 2
        Me.rbPayrollRepCycle.TabStop = True
        Me.rbPayrollRepCycle.Text = "Report Cycle"
        Me.rbPayrollRepCycle.UseVisualStyleBackColor = True
        '
        'rbPayrollPayName
        '
        Me.rbPayrollPayName.AutoSize = True
        Me.rbPayrollPayName.Location = New System.Drawing.Point(6, 19)
        Me.rbPayrollPayName.Name = "rbPayrollPayName"
        Me.rbPayrollPayName.Size = New System.Drawing.Size(74, 17)
        Me.rbPayrollPayName.TabIndex = 0
        Me.rbPayrollPayName.TabStop = True
        Me.rbPayrollPayName.Text = "Pay Name"
        Me.rbPayrollPayName.UseVisualStyleBackColor = True
        '
        'qgrdPayrolls
        '
        Me.qgrdPayrolls.AllowAddNew = False
        Me.qgrdPayrolls.AllowUserToAddRows = False
        Me.qgrdPayrolls.AllowUserToDeleteRows = False
        Me.qgrdPayrolls.AllowUserToResizeRows = False
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qgrdPayrolls.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle13
        Me.qgrdPayrolls.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.qgrdPayrolls.AutoTabInReadOnlyCell = False
        Me.qgrdPayrolls.BackgroundColor = System.Drawing.SystemColors.Control
        Me.qgrdPayrolls.ChangeCellOnRightClick = False
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.qgrdPayrolls.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.qgrdPayrolls.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.qgrdPayrolls.ColumnType = TELTANORSystem.GUI.Controls.TELTANORGridNET.GridColumnType.none
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.qgrdPayrolls.DefaultCellStyle = DataGridViewCellStyle15
        Me.qgrdPayrolls.Editable = True
        Me.qgrdPayrolls.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.qgrdPayrolls.FileSaveLocation = ""
        Me.qgrdPayrolls.GlobalGLDSYSDistrict = Nothing
        Me.qgrdPayrolls.GridBold = False
        Me.qgrdPayrolls.GridColor = System.Drawing.SystemColors.Control
        Me.qgrdPayrolls.GridFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qgrdPayrolls.GrowingCombo = False
        Me.qgrdPayrolls.HeaderBold = False
        Me.qgrdPayrolls.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qgrdPayrolls.ImportAppendData = True
        Me.qgrdPayrolls.ImportBypassRowsWithDuplicateData = False
        Me.qgrdPayrolls.ImportColumns = CType(0, Long)
        Me.qgrdPayrolls.ImportFileLocation = Nothing
        Me.qgrdPayrolls.ImportMaximumRows = CType(10000, Long)
        Me.qgrdPayrolls.ImportProcessEveryAcctLine = False
        Me.qgrdPayrolls.ImportRemoveHeader = True
        Me.qgrdPayrolls.InterceptTabs = True
        Me.qgrdPayrolls.JustCalculateNoOfPages = False
        Me.qgrdPayrolls.Location = New System.Drawing.Point(7, 110)
        Me.qgrdPayrolls.Name = "qgrdPayrolls"
        Me.qgrdPayrolls.Persistence = False
        Me.qgrdPayrolls.PresetNewAccountClassColumnWithWildCards = False
        Me.qgrdPayrolls.ProcessBackTabKeyPressed = False
        Me.qgrdPayrolls.RowHeadersVisible = False
        Me.qgrdPayrolls.RowHeadersWidth = 25
        Me.qgrdPayrolls.RowHeight = 22
        Me.qgrdPayrolls.Size = New System.Drawing.Size(757, 290)
        Me.qgrdPayrolls.SmartCombo = False
        Me.qgrdPayrolls.TabIndex = 0
        Me.qgrdPayrolls.WordWrap = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.OptionsToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(859, 24)
        Me.MenuStrip1.TabIndex = 11
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CancelCloseF12ToolStripMenuItem, Me.mnuClearSettings})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'CancelCloseF12ToolStripMenuItem
        '
        Me.CancelCloseF12ToolStripMenuItem.Name = "CancelCloseF12ToolStripMenuItem"
        Me.CancelCloseF12ToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F12
        Me.CancelCloseF12ToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.CancelCloseF12ToolStripMenuItem.Text = "Cancel/Close"
        '
        'mnuClearSettings
        '
        Me.mnuClearSettings.Name = "mnuClearSettings"
        Me.mnuClearSettings.Size = New System.Drawing.Size(184, 22)
        Me.mnuClearSettings.Text = "Clear Settings on Exit"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmSave, Me.tsmDelete, Me.tsmAddRow, Me.tsmDeleteRow, Me.tsmGetRules, Me.tsmPrintScreen})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.OptionsToolStripMenuItem.Text = "Options"
        '
        'tsmSave
        '
        Me.tsmSave.Name = "tsmSave"
        Me.tsmSave.ShortcutKeys = System.Windows.Forms.Keys.F9
        Me.tsmSave.Size = New System.Drawing.Size(188, 22)
        Me.tsmSave.Text = "Save"
        '
        'tsmDelete
        '
        Me.tsmDelete.Name = "tsmDelete"
        Me.tsmDelete.ShortcutKeys = CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.F2), System.Windows.Forms.Keys)
        Me.tsmDelete.Size = New System.Drawing.Size(188, 22)
        Me.tsmDelete.Text = "Delete"
        '
        'tsmAddRow
        '
        Me.tsmAddRow.Name = "tsmAddRow"
        Me.tsmAddRow.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F5), System.Windows.Forms.Keys)
        Me.tsmAddRow.Size = New System.Drawing.Size(188, 22)
        Me.tsmAddRow.Text = "Add Row"
        '
        'tsmDeleteRow
        '
        Me.tsmDeleteRow.Name = "tsmDeleteRow"
        Me.tsmDeleteRow.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F6), System.Windows.Forms.Keys)
        Me.tsmDeleteRow.Size = New System.Drawing.Size(188, 22)
        Me.tsmDeleteRow.Text = "Delete Row"
        '
        'tsmGetRules
        '
        Me.tsmGetRules.Name = "tsmGetRules"
        Me.tsmGetRules.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.tsmGetRules.Size = New System.Drawing.Size(188, 22)
        Me.tsmGetRules.Text = "Retrieve Data"
        '
        'tsmPrintScreen
        '
        Me.tsmPrintScreen.Name = "tsmPrintScreen"
        Me.tsmPrintScreen.ShortcutKeys = CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.F1), System.Windows.Forms.Keys)
        Me.tsmPrintScreen.Size = New System.Drawing.Size(188, 22)
        Me.tsmPrintScreen.Text = "Print Screen"
        '
        'tlStrpAc
        '
        Me.tlStrpAc.AutoSize = False
        Me.tlStrpAc.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.tlStrpAc.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tlStrpBttnSave, Me.tlStrpBttnDelete, Me.tlStrpBttnAdd, Me.tsbDeleteRow, Me.tlStrpBttnGetRules, Me.tlsbReport, Me.tlStrpBttnPrtScreen, Me.tlStrpBttnClose})
        Me.tlStrpAc.Location = New System.Drawing.Point(0, 24)
        Me.tlStrpAc.Name = "tlStrpAc"
        Me.tlStrpAc.Size = New System.Drawing.Size(859, 31)
        Me.tlStrpAc.Stretch = True
        Me.tlStrpAc.TabIndex = 12
        '
        'tlStrpBttnSave
        '
        Me.tlStrpBttnSave.AutoSize = False
        Me.tlStrpBttnSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlStrpBttnSave.Image = CType(resources.GetObject("tlStrpBttnSave.Image"), System.Drawing.Image)
        Me.tlStrpBttnSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlStrpBttnSave.Name = "tlStrpBttnSave"
        Me.tlStrpBttnSave.Size = New System.Drawing.Size(31, 31)
        Me.tlStrpBttnSave.Text = "Save"
        '
        'tlStrpBttnDelete
        '
        Me.tlStrpBttnDelete.AutoSize = False
        Me.tlStrpBttnDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlStrpBttnDelete.Image = CType(resources.GetObject("tlStrpBttnDelete.Image"), System.Drawing.Image)
        Me.tlStrpBttnDelete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlStrpBttnDelete.Name = "tlStrpBttnDelete"
        Me.tlStrpBttnDelete.Size = New System.Drawing.Size(31, 31)
        Me.tlStrpBttnDelete.Text = "Delete"
        '
        'tlStrpBttnAdd
        '
        Me.tlStrpBttnAdd.AutoSize = False
        Me.tlStrpBttnAdd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlStrpBttnAdd.Image = CType(resources.GetObject("tlStrpBttnAdd.Image"), System.Drawing.Image)
        Me.tlStrpBttnAdd.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlStrpBttnAdd.Name = "tlStrpBttnAdd"
        Me.tlStrpBttnAdd.Size = New System.Drawing.Size(31, 31)
        Me.tlStrpBttnAdd.Text = "Add [Ctrl + F5]"
        '
        'tsbDeleteRow
        '
        Me.tsbDeleteRow.AutoSize = False
        Me.tsbDeleteRow.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbDeleteRow.Image = CType(resources.GetObject("tsbDeleteRow.Image"), System.Drawing.Image)
        Me.tsbDeleteRow.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbDeleteRow.Name = "tsbDeleteRow"
        Me.tsbDeleteRow.Size = New System.Drawing.Size(31, 31)
        Me.tsbDeleteRow.Text = "Delete Row [Ctrl + F6]"
        '
        'tlStrpBttnGetRules
        '
        Me.tlStrpBttnGetRules.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlStrpBttnGetRules.Image = CType(resources.GetObject("tlStrpBttnGetRules.Image"), System.Drawing.Image)
        Me.tlStrpBttnGetRules.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlStrpBttnGetRules.Name = "tlStrpBttnGetRules"
        Me.tlStrpBttnGetRules.Size = New System.Drawing.Size(28, 28)
        Me.tlStrpBttnGetRules.Text = "Retrieve Copy From"
        '
        'tlsbReport
        '
        Me.tlsbReport.AutoSize = False
        Me.tlsbReport.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlsbReport.Image = CType(resources.GetObject("tlsbReport.Image"), System.Drawing.Image)
        Me.tlsbReport.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlsbReport.Name = "tlsbReport"
        Me.tlsbReport.Size = New System.Drawing.Size(31, 31)
        Me.tlsbReport.Text = "Delete Row"
        '
        'tlStrpBttnPrtScreen
        '
        Me.tlStrpBttnPrtScreen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlStrpBttnPrtScreen.Image = CType(resources.GetObject("tlStrpBttnPrtScreen.Image"), System.Drawing.Image)
        Me.tlStrpBttnPrtScreen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlStrpBttnPrtScreen.Name = "tlStrpBttnPrtScreen"
        Me.tlStrpBttnPrtScreen.Size = New System.Drawing.Size(28, 28)
        Me.tlStrpBttnPrtScreen.Text = "ToolStripButton1"
        '
        'tlStrpBttnClose
        '
        Me.tlStrpBttnClose.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlStrpBttnClose.Image = CType(resources.GetObject("tlStrpBttnClose.Image"), System.Drawing.Image)
        Me.tlStrpBttnClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlStrpBttnClose.Name = "tlStrpBttnClose"
        Me.tlStrpBttnClose.Size = New System.Drawing.Size(28, 28)
        Me.tlStrpBttnClose.Text = "ToolStripButton1"
        '
        'txtdummy
        '
        Me.txtdummy.Enabled = False
        Me.txtdummy.Location = New System.Drawing.Point(809, 327)
        Me.txtdummy.Name = "txtdummy"
        Me.txtdummy.Size = New System.Drawing.Size(38, 20)
        Me.txtdummy.TabIndex = 13
        Me.txtdummy.Visible = False
        '
        'frmPYC010
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(859, 599)
        Me.Controls.Add(Me.txtdummy)
        Me.Controls.Add(Me.tlStrpAc)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.tabctrlReports)
        Me.KeyPreview = True
        Me.Name = "frmPYC010"
        Me.Text = "Maintain Payroll Reporting Cycles"
        Me.tabctrlReports.ResumeLayout(False)
        Me.tbCycle.ResumeLayout(False)
        CType(Me.qgrdCycles, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbRules.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.qgrdRules, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbPayrollList.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.qgrdPayrolls, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.tlStrpAc.ResumeLayout(False)
        Me.tlStrpAc.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
