Partial Class frmPDR010
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPDR010))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CancelCloseF12ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuClearSettings = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmSaveAndNext = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmDelete = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmAddRow = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmDeleteRow = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmGetRules = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmCopyRules = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmPrintScreen = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmPrintGrid = New System.Windows.Forms.ToolStripMenuItem()
        Me.tlStrpAc = New System.Windows.Forms.ToolStrip()
        Me.tlStrpBttnSave = New System.Windows.Forms.ToolStripButton()
        Me.tsbSaveAndNext = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpBttnDelete = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpBttnAdd = New System.Windows.Forms.ToolStripButton()
        Me.tsbDeleteRow = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpBttnGetRules = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpBttnCopyRules = New System.Windows.Forms.ToolStripButton()
        Me.tlsbReport = New System.Windows.Forms.ToolStripButton()
        Me.tsbGridoutput = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpBttnPrtScreen = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpBttnClose = New System.Windows.Forms.ToolStripButton()
        Me.tabctrlReports = New System.Windows.Forms.TabControl()
        Me.tbSystemID = New System.Windows.Forms.TabPage()
        Me.qgrdID = New TELTANORSystem.GUI.Controls.TELTANORGridNET()
        Me.tbPrograms = New System.Windows.Forms.TabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.qcmbSystemID = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qgrdPrograms = New TELTANORSystem.GUI.Controls.TELTANORGridNET()
        Me.tbRules = New System.Windows.Forms.TabPage()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.qcmbRuleSet = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.qcmbProgramCopy = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.qcmbSystemIDRSCopy = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.qcmbProgram = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.qcmbSystemIDRS = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qgrdRules = New TELTANORSystem.GUI.Controls.TELTANORGridNET()
        Me.UcMFRuleSet1 = New RalviDor.ucMFRuleSet()
        Me.MenuStrip1.SuspendLayout()
        Me.tlStrpAc.SuspendLayout()
        Me.tabctrlReports.SuspendLayout()
        Me.tbSystemID.SuspendLayout()
        CType(Me.qgrdID, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbPrograms.SuspendLayout()
        CType(Me.qgrdPrograms, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tbRules.SuspendLayout()
        CType(Me.qgrdRules, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.OptionsToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(989, 24)
        Me.MenuStrip1.TabIndex = 12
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
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmSave, Me.tsmSaveAndNext, Me.tsmDelete, Me.tsmAddRow, Me.tsmDeleteRow, Me.tsmGetRules, Me.tsmCopyRules, Me.tsmPrintScreen, Me.tsmPrintGrid})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.OptionsToolStripMenuItem.Text = "Options"
        '
        'tsmSave
        '
        Me.tsmSave.Name = "tsmSave"
        Me.tsmSave.ShortcutKeys = System.Windows.Forms.Keys.F9
        Me.tsmSave.Size = New System.Drawing.Size(256, 22)
        Me.tsmSave.Text = "Save"
        '
        'tsmSaveAndNext
        '
        Me.tsmSaveAndNext.Name = "tsmSaveAndNext"
        Me.tsmSaveAndNext.ShortcutKeys = System.Windows.Forms.Keys.F10
        Me.tsmSaveAndNext.Size = New System.Drawing.Size(256, 22)
        Me.tsmSaveAndNext.Text = "Save and Next Rule Set"
        '
        'tsmDelete
        '
        Me.tsmDelete.Name = "tsmDelete"
        Me.tsmDelete.ShortcutKeys = System.Windows.Forms.Keys.None
        Me.tsmDelete.Size = New System.Drawing.Size(256, 22)
        Me.tsmDelete.Text = "Delete"
        '
        'tsmAddRow
        '
        Me.tsmAddRow.Name = "tsmAddRow"
        Me.tsmAddRow.Size = New System.Drawing.Size(256, 22)
        Me.tsmAddRow.Text = "Add Row"
        '
        'tsmDeleteRow
        '
        Me.tsmDeleteRow.Name = "tsmDeleteRow"
        Me.tsmDeleteRow.Size = New System.Drawing.Size(256, 22)
        Me.tsmDeleteRow.Text = "Delete Row"
        '
        'tsmGetRules
        '
        Me.tsmGetRules.Name = "tsmGetRules"
        Me.tsmGetRules.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.tsmGetRules.Size = New System.Drawing.Size(256, 22)
        Me.tsmGetRules.Text = "Retrieve Data"
        '
        'tsmCopyRules
        '
        Me.tsmCopyRules.Name = "tsmCopyRules"
        Me.tsmCopyRules.ShortcutKeys = CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.F2), System.Windows.Forms.Keys)
        Me.tsmCopyRules.Size = New System.Drawing.Size(256, 22)
        Me.tsmCopyRules.Text = "Retrieve Copy From Data"
        '
        'tsmPrintScreen
        '
        Me.tsmPrintScreen.Name = "tsmPrintScreen"
        Me.tsmPrintScreen.ShortcutKeys = System.Windows.Forms.Keys.F11
        Me.tsmPrintScreen.Size = New System.Drawing.Size(256, 22)
        Me.tsmPrintScreen.Text = "Print Screen"
        '
        'tsmPrintGrid
        '
        Me.tsmPrintGrid.Name = "tsmPrintGrid"
        Me.tsmPrintGrid.ShortcutKeys = CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.F11), System.Windows.Forms.Keys)
        Me.tsmPrintGrid.Size = New System.Drawing.Size(256, 22)
        Me.tsmPrintGrid.Text = "Grid Output"
        '
        'tlStrpAc
        '
        Me.tlStrpAc.AutoSize = False
        Me.tlStrpAc.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.tlStrpAc.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tlStrpBttnSave, Me.tsbSaveAndNext, Me.tlStrpBttnDelete, Me.tlStrpBttnAdd, Me.tsbDeleteRow, Me.tlStrpBttnGetRules, Me.tlStrpBttnCopyRules, Me.tlsbReport, Me.tsbGridoutput, Me.tlStrpBttnPrtScreen, Me.tlStrpBttnClose})
        Me.tlStrpAc.Location = New System.Drawing.Point(0, 24)
        Me.tlStrpAc.Name = "tlStrpAc"
        Me.tlStrpAc.Size = New System.Drawing.Size(989, 31)
        Me.tlStrpAc.Stretch = True
        Me.tlStrpAc.TabIndex = 13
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
        'tsbSaveAndNext
        '
        Me.tsbSaveAndNext.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbSaveAndNext.Image = CType(resources.GetObject("tsbSaveAndNext.Image"), System.Drawing.Image)
        Me.tsbSaveAndNext.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSaveAndNext.Name = "tsbSaveAndNext"
        Me.tsbSaveAndNext.Size = New System.Drawing.Size(28, 28)
        Me.tsbSaveAndNext.Text = "ToolStripButton1"
        '
        'tlStrpBttnDelete
        '
        Me.tlStrpBttnDelete.AutoSize = False
        Me.tlStrpBttnDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlStrpBttnDelete.Image = CType(resources.GetObject("tlStrpBttnDelete.Image"), System.Drawing.Image)
        Me.tlStrpBttnDelete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlStrpBttnDelete.Name = "tlStrpBttnDelete"
        Me.tlStrpBttnDelete.Size = New System.Drawing.Size(31, 31)
        Me.tlStrpBttnDelete.Text = "Save"
        '
        'tlStrpBttnAdd
        '
        Me.tlStrpBttnAdd.AutoSize = False
        Me.tlStrpBttnAdd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlStrpBttnAdd.Image = CType(resources.GetObject("tlStrpBttnAdd.Image"), System.Drawing.Image)
        Me.tlStrpBttnAdd.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlStrpBttnAdd.Name = "tlStrpBttnAdd"
        Me.tlStrpBttnAdd.Size = New System.Drawing.Size(31, 31)
        Me.tlStrpBttnAdd.Text = "Save"
        '
        'tsbDeleteRow
        '
        Me.tsbDeleteRow.AutoSize = False
        Me.tsbDeleteRow.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbDeleteRow.Image = CType(resources.GetObject("tsbDeleteRow.Image"), System.Drawing.Image)
        Me.tsbDeleteRow.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbDeleteRow.Name = "tsbDeleteRow"
        Me.tsbDeleteRow.Size = New System.Drawing.Size(31, 31)
        Me.tsbDeleteRow.Text = "Delete Row"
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
        'tlStrpBttnCopyRules
        '
        Me.tlStrpBttnCopyRules.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlStrpBttnCopyRules.Image = CType(resources.GetObject("tlStrpBttnCopyRules.Image"), System.Drawing.Image)
        Me.tlStrpBttnCopyRules.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlStrpBttnCopyRules.Name = "tlStrpBttnCopyRules"
        Me.tlStrpBttnCopyRules.Size = New System.Drawing.Size(28, 28)
        Me.tlStrpBttnCopyRules.Text = "Retrieve Copy From"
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
        'tsbGridoutput
        '
        Me.tsbGridoutput.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbGridoutput.Image = CType(resources.GetObject("tsbGridoutput.Image"), System.Drawing.Image)
        Me.tsbGridoutput.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbGridoutput.Name = "tsbGridoutput"
        Me.tsbGridoutput.Size = New System.Drawing.Size(28, 28)
        Me.tsbGridoutput.Text = "ToolStripButton1"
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
        'tabctrlReports
        '
        Me.tabctrlReports.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabctrlReports.Controls.Add(Me.tbSystemID)
        Me.tabctrlReports.Controls.Add(Me.tbPrograms)
        Me.tabctrlReports.Controls.Add(Me.tbRules)
        Me.tabctrlReports.Location = New System.Drawing.Point(12, 117)
        Me.tabctrlReports.Name = "tabctrlReports"
        Me.tabctrlReports.SelectedIndex = 0
        Me.tabctrlReports.Size = New System.Drawing.Size(965, 432)
        Me.tabctrlReports.TabIndex = 14
        '
        'tbSystemID
        '
        Me.tbSystemID.Controls.Add(Me.qgrdID)
        Me.tbSystemID.Location = New System.Drawing.Point(4, 22)
        Me.tbSystemID.Name = "tbSystemID"
        Me.tbSystemID.Padding = New System.Windows.Forms.Padding(3)
        Me.tbSystemID.Size = New System.Drawing.Size(957, 406)
        Me.tbSystemID.TabIndex = 1
        Me.tbSystemID.Text = "System ID"
        Me.tbSystemID.UseVisualStyleBackColor = True
        '
        'qgrdID
        '
        Me.qgrdID.AllowAddNew = False
        Me.qgrdID.AllowUserToAddRows = False
        Me.qgrdID.AllowUserToDeleteRows = False
        Me.qgrdID.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qgrdID.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.qgrdID.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.qgrdID.AutoTabInReadOnlyCell = False
        Me.qgrdID.BackgroundColor = System.Drawing.SystemColors.Control
        Me.qgrdID.ChangeCellOnRightClick = False
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.qgrdID.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.qgrdID.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.qgrdID.ColumnType = TELTANORSystem.GUI.Controls.TELTANORGridNET.GridColumnType.GeneralColumn
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.qgrdID.DefaultCellStyle = DataGridViewCellStyle3
        Me.qgrdID.Dock = System.Windows.Forms.DockStyle.Fill
        Me.qgrdID.Editable = True
        Me.qgrdID.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.qgrdID.FileSaveLocation = ""
        Me.qgrdID.GlobalGLDSYSDistrict = Nothing
        Me.qgrdID.GridBold = False
        Me.qgrdID.GridColor = System.Drawing.SystemColors.Control
        Me.qgrdID.GridFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qgrdID.GrowingCombo = False
        Me.qgrdID.HeaderBold = False
        Me.qgrdID.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qgrdID.ImportAppendData = True
        Me.qgrdID.ImportBypassRowsWithDuplicateData = False
        Me.qgrdID.ImportColumns = CType(0, Short)
        Me.qgrdID.ImportFileLocation = Nothing
        Me.qgrdID.ImportMaximumRows = 10000
        Me.qgrdID.ImportProcessEveryAcctLine = False
        Me.qgrdID.ImportRemoveHeader = True
        Me.qgrdID.InterceptTabs = True
        Me.qgrdID.JustCalculateNoOfPages = False
        Me.qgrdID.Location = New System.Drawing.Point(3, 3)
        Me.qgrdID.Name = "qgrdID"
        Me.qgrdID.Persistence = False
        Me.qgrdID.PresetNewAccountClassColumnWithWildCards = False
        Me.qgrdID.ProcessBackTabKeyPressed = False
        Me.qgrdID.RowHeadersVisible = False
        Me.qgrdID.RowHeadersWidth = 25
        Me.qgrdID.RowHeight = 22
        Me.qgrdID.Size = New System.Drawing.Size(951, 400)
        Me.qgrdID.SmartCombo = False
        Me.qgrdID.TabIndex = 9
        Me.qgrdID.WordWrap = True
        '
        'tbPrograms
        '
        Me.tbPrograms.Controls.Add(Me.Label1)
        Me.tbPrograms.Controls.Add(Me.qcmbSystemID)
        Me.tbPrograms.Controls.Add(Me.qgrdPrograms)
        Me.tbPrograms.Location = New System.Drawing.Point(4, 22)
        Me.tbPrograms.Name = "tbPrograms"
        Me.tbPrograms.Padding = New System.Windows.Forms.Padding(3)
        Me.tbPrograms.Size = New System.Drawing.Size(957, 406)
        Me.tbPrograms.TabIndex = 3
        Me.tbPrograms.Text = "Maintain Programs"
        Me.tbPrograms.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(34, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 13)
        Me.Label1.TabIndex = 130
        Me.Label1.Text = "System ID:"
        '
        'qcmbSystemID
        '
        Me.qcmbSystemID.AssociateLabel = Nothing
        Me.qcmbSystemID.AssociateLabelAutoSize = False
        Me.qcmbSystemID.AssociateLabelHighlightOnFocus = False
        Me.qcmbSystemID.AssociateLabelPadding = 0
        Me.qcmbSystemID.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Justified
        Me.qcmbSystemID.AssociateLabelText = Nothing
        Me.qcmbSystemID.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.qcmbSystemID.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbSystemID.BackColor = System.Drawing.Color.White
        Me.qcmbSystemID.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSystemID.Editable = True
        Me.qcmbSystemID.FormattingEnabled = True
        Me.qcmbSystemID.GrowOnGotFocus = False
        Me.qcmbSystemID.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbSystemID.HasAssociateLabel = False
        Me.qcmbSystemID.IsMasterFile = False
        Me.qcmbSystemID.Location = New System.Drawing.Point(98, 16)
        Me.qcmbSystemID.Name = "qcmbSystemID"
        Me.qcmbSystemID.Size = New System.Drawing.Size(195, 21)
        Me.qcmbSystemID.TabIndex = 129
        '
        'qgrdPrograms
        '
        Me.qgrdPrograms.AllowAddNew = False
        Me.qgrdPrograms.AllowUserToAddRows = False
        Me.qgrdPrograms.AllowUserToDeleteRows = False
        Me.qgrdPrograms.AllowUserToResizeRows = False
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qgrdPrograms.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.qgrdPrograms.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.qgrdPrograms.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.qgrdPrograms.AutoTabInReadOnlyCell = False
        Me.qgrdPrograms.BackgroundColor = System.Drawing.SystemColors.Control
        Me.qgrdPrograms.ChangeCellOnRightClick = False
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.qgrdPrograms.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.qgrdPrograms.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.qgrdPrograms.ColumnType = TELTANORSystem.GUI.Controls.TELTANORGridNET.GridColumnType.GeneralColumn
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.qgrdPrograms.DefaultCellStyle = DataGridViewCellStyle6
        Me.qgrdPrograms.Editable = True
        Me.qgrdPrograms.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.qgrdPrograms.FileSaveLocation = ""
        Me.qgrdPrograms.GlobalGLDSYSDistrict = Nothing
        Me.qgrdPrograms.GridBold = False
        Me.qgrdPrograms.GridColor = System.Drawing.SystemColors.Control
        Me.qgrdPrograms.GridFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qgrdPrograms.GrowingCombo = False
        Me.qgrdPrograms.HeaderBold = False
        Me.qgrdPrograms.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qgrdPrograms.ImportAppendData = True
        Me.qgrdPrograms.ImportBypassRowsWithDuplicateData = False
        Me.qgrdPrograms.ImportColumns = CType(0, Short)
        Me.qgrdPrograms.ImportFileLocation = Nothing
        Me.qgrdPrograms.ImportMaximumRows = 10000
        Me.qgrdPrograms.ImportProcessEveryAcctLine = False
        Me.qgrdPrograms.ImportRemoveHeader = True
        Me.qgrdPrograms.InterceptTabs = True
        Me.qgrdPrograms.JustCalculateNoOfPages = False
        Me.qgrdPrograms.Location = New System.Drawing.Point(3, 43)
        Me.qgrdPrograms.Name = "qgrdPrograms"
        Me.qgrdPrograms.Persistence = False
        Me.qgrdPrograms.PresetNewAccountClassColumnWithWildCards = False
        Me.qgrdPrograms.ProcessBackTabKeyPressed = False
        Me.qgrdPrograms.RowHeadersVisible = False
        Me.qgrdPrograms.RowHeadersWidth = 25
        Me.qgrdPrograms.RowHeight = 22
        Me.qgrdPrograms.Size = New System.Drawing.Size(948, 360)
        Me.qgrdPrograms.SmartCombo = False
        Me.qgrdPrograms.TabIndex = 9
        Me.qgrdPrograms.WordWrap = True
        '
        'tbRules
        '
        Me.tbRules.Controls.Add(Me.Label6)
        Me.tbRules.Controls.Add(Me.qcmbRuleSet)
        Me.tbRules.Controls.Add(Me.Label4)
        Me.tbRules.Controls.Add(Me.qcmbProgramCopy)
        Me.tbRules.Controls.Add(Me.Label5)
        Me.tbRules.Controls.Add(Me.qcmbSystemIDRSCopy)
        Me.tbRules.Controls.Add(Me.Label3)
        Me.tbRules.Controls.Add(Me.qcmbProgram)
        Me.tbRules.Controls.Add(Me.Label2)
        Me.tbRules.Controls.Add(Me.qcmbSystemIDRS)
        Me.tbRules.Controls.Add(Me.qgrdRules)
        Me.tbRules.Controls.Add(Me.UcMFRuleSet1)
        Me.tbRules.Location = New System.Drawing.Point(4, 22)
        Me.tbRules.Name = "tbRules"
        Me.tbRules.Padding = New System.Windows.Forms.Padding(3)
        Me.tbRules.Size = New System.Drawing.Size(957, 406)
        Me.tbRules.TabIndex = 4
        Me.tbRules.Text = "Maintain Rule Set"
        Me.tbRules.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(597, 36)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(51, 13)
        Me.Label6.TabIndex = 141
        Me.Label6.Text = "Rule Set:"
        '
        'qcmbRuleSet
        '
        Me.qcmbRuleSet.AssociateLabel = Nothing
        Me.qcmbRuleSet.AssociateLabelAutoSize = False
        Me.qcmbRuleSet.AssociateLabelHighlightOnFocus = False
        Me.qcmbRuleSet.AssociateLabelPadding = 0
        Me.qcmbRuleSet.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Justified
        Me.qcmbRuleSet.AssociateLabelText = Nothing
        Me.qcmbRuleSet.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.qcmbRuleSet.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbRuleSet.BackColor = System.Drawing.Color.White
        Me.qcmbRuleSet.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbRuleSet.Editable = True
        Me.qcmbRuleSet.FormattingEnabled = True
        Me.qcmbRuleSet.GrowOnGotFocus = False
        Me.qcmbRuleSet.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbRuleSet.HasAssociateLabel = False
        Me.qcmbRuleSet.IsMasterFile = False
        Me.qcmbRuleSet.Location = New System.Drawing.Point(652, 33)
        Me.qcmbRuleSet.Name = "qcmbRuleSet"
        Me.qcmbRuleSet.Size = New System.Drawing.Size(88, 21)
        Me.qcmbRuleSet.TabIndex = 140
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(375, 36)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(54, 13)
        Me.Label4.TabIndex = 139
        Me.Label4.Text = "Programs:"
        '
        'qcmbProgramCopy
        '
        Me.qcmbProgramCopy.AssociateLabel = Nothing
        Me.qcmbProgramCopy.AssociateLabelAutoSize = False
        Me.qcmbProgramCopy.AssociateLabelHighlightOnFocus = False
        Me.qcmbProgramCopy.AssociateLabelPadding = 0
        Me.qcmbProgramCopy.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Justified
        Me.qcmbProgramCopy.AssociateLabelText = Nothing
        Me.qcmbProgramCopy.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.qcmbProgramCopy.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbProgramCopy.BackColor = System.Drawing.Color.White
        Me.qcmbProgramCopy.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbProgramCopy.Editable = True
        Me.qcmbProgramCopy.FormattingEnabled = True
        Me.qcmbProgramCopy.GrowOnGotFocus = False
        Me.qcmbProgramCopy.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbProgramCopy.HasAssociateLabel = False
        Me.qcmbProgramCopy.IsMasterFile = False
        Me.qcmbProgramCopy.Location = New System.Drawing.Point(439, 33)
        Me.qcmbProgramCopy.Name = "qcmbProgramCopy"
        Me.qcmbProgramCopy.Size = New System.Drawing.Size(88, 21)
        Me.qcmbProgramCopy.TabIndex = 138
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(33, 36)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(111, 13)
        Me.Label5.TabIndex = 137
        Me.Label5.Text = "Copy From System ID:"
        '
        'qcmbSystemIDRSCopy
        '
        Me.qcmbSystemIDRSCopy.AssociateLabel = Nothing
        Me.qcmbSystemIDRSCopy.AssociateLabelAutoSize = False
        Me.qcmbSystemIDRSCopy.AssociateLabelHighlightOnFocus = False
        Me.qcmbSystemIDRSCopy.AssociateLabelPadding = 0
        Me.qcmbSystemIDRSCopy.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Justified
        Me.qcmbSystemIDRSCopy.AssociateLabelText = Nothing
        Me.qcmbSystemIDRSCopy.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.qcmbSystemIDRSCopy.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbSystemIDRSCopy.BackColor = System.Drawing.Color.White
        Me.qcmbSystemIDRSCopy.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSystemIDRSCopy.Editable = True
        Me.qcmbSystemIDRSCopy.FormattingEnabled = True
        Me.qcmbSystemIDRSCopy.GrowOnGotFocus = False
        Me.qcmbSystemIDRSCopy.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbSystemIDRSCopy.HasAssociateLabel = False
        Me.qcmbSystemIDRSCopy.IsMasterFile = False
        Me.qcmbSystemIDRSCopy.Location = New System.Drawing.Point(150, 33)
        Me.qcmbSystemIDRSCopy.Name = "qcmbSystemIDRSCopy"
        Me.qcmbSystemIDRSCopy.Size = New System.Drawing.Size(195, 21)
        Me.qcmbSystemIDRSCopy.TabIndex = 136
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(375, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(54, 13)
        Me.Label3.TabIndex = 134
        Me.Label3.Text = "Programs:"
        '
        'qcmbProgram
        '
        Me.qcmbProgram.AssociateLabel = Nothing
        Me.qcmbProgram.AssociateLabelAutoSize = False
        Me.qcmbProgram.AssociateLabelHighlightOnFocus = False
        Me.qcmbProgram.AssociateLabelPadding = 0
        Me.qcmbProgram.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Justified
        Me.qcmbProgram.AssociateLabelText = Nothing
        Me.qcmbProgram.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.qcmbProgram.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbProgram.BackColor = System.Drawing.Color.White
        Me.qcmbProgram.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbProgram.Editable = True
        Me.qcmbProgram.FormattingEnabled = True
        Me.qcmbProgram.GrowOnGotFocus = False
        Me.qcmbProgram.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbProgram.HasAssociateLabel = False
        Me.qcmbProgram.IsMasterFile = False
        Me.qcmbProgram.Location = New System.Drawing.Point(439, 6)
        Me.qcmbProgram.Name = "qcmbProgram"
        Me.qcmbProgram.Size = New System.Drawing.Size(88, 21)
        Me.qcmbProgram.TabIndex = 133
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(86, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 13)
        Me.Label2.TabIndex = 132
        Me.Label2.Text = "System ID:"
        '
        'qcmbSystemIDRS
        '
        Me.qcmbSystemIDRS.AssociateLabel = Nothing
        Me.qcmbSystemIDRS.AssociateLabelAutoSize = False
        Me.qcmbSystemIDRS.AssociateLabelHighlightOnFocus = False
        Me.qcmbSystemIDRS.AssociateLabelPadding = 0
        Me.qcmbSystemIDRS.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Justified
        Me.qcmbSystemIDRS.AssociateLabelText = Nothing
        Me.qcmbSystemIDRS.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.qcmbSystemIDRS.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbSystemIDRS.BackColor = System.Drawing.Color.White
        Me.qcmbSystemIDRS.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSystemIDRS.Editable = True
        Me.qcmbSystemIDRS.FormattingEnabled = True
        Me.qcmbSystemIDRS.GrowOnGotFocus = False
        Me.qcmbSystemIDRS.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbSystemIDRS.HasAssociateLabel = False
        Me.qcmbSystemIDRS.IsMasterFile = False
        Me.qcmbSystemIDRS.Location = New System.Drawing.Point(150, 6)
        Me.qcmbSystemIDRS.Name = "qcmbSystemIDRS"
        Me.qcmbSystemIDRS.Size = New System.Drawing.Size(195, 21)
        Me.qcmbSystemIDRS.TabIndex = 131
        '
        'qgrdRules
        '
        Me.qgrdRules.AllowAddNew = False
        Me.qgrdRules.AllowUserToAddRows = False
        Me.qgrdRules.AllowUserToDeleteRows = False
        Me.qgrdRules.AllowUserToResizeRows = False
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qgrdRules.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.qgrdRules.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.qgrdRules.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.qgrdRules.AutoTabInReadOnlyCell = False
        Me.qgrdRules.BackgroundColor = System.Drawing.SystemColors.Control
        Me.qgrdRules.ChangeCellOnRightClick = False
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.qgrdRules.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.qgrdRules.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.qgrdRules.ColumnType = TELTANORSystem.GUI.Controls.TELTANORGridNET.GridColumnType.GeneralColumn
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.qgrdRules.DefaultCellStyle = DataGridViewCellStyle9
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
        Me.qgrdRules.ImportColumns = CType(0, Short)
        Me.qgrdRules.ImportFileLocation = Nothing
        Me.qgrdRules.ImportMaximumRows = 10000
        Me.qgrdRules.ImportProcessEveryAcctLine = False
        Me.qgrdRules.ImportRemoveHeader = True
        Me.qgrdRules.InterceptTabs = True
        Me.qgrdRules.JustCalculateNoOfPages = False
        Me.qgrdRules.Location = New System.Drawing.Point(7, 63)
        Me.qgrdRules.Name = "qgrdRules"
        Me.qgrdRules.Persistence = False
        Me.qgrdRules.PresetNewAccountClassColumnWithWildCards = False
        Me.qgrdRules.ProcessBackTabKeyPressed = False
        Me.qgrdRules.RowHeadersVisible = False
        Me.qgrdRules.RowHeadersWidth = 25
        Me.qgrdRules.RowHeight = 22
        Me.qgrdRules.Size = New System.Drawing.Size(944, 337)
        Me.qgrdRules.SmartCombo = False
        Me.qgrdRules.TabIndex = 0
        Me.qgrdRules.WordWrap = True
        '
        'UcMFRuleSet1
        '
        Me.UcMFRuleSet1.Count = 1
        Me.UcMFRuleSet1.FieldChanged = False
        Me.UcMFRuleSet1.Location = New System.Drawing.Point(533, 4)
        Me.UcMFRuleSet1.Name = "UcMFRuleSet1"
        Me.UcMFRuleSet1.Size = New System.Drawing.Size(191, 26)
        Me.UcMFRuleSet1.TabIndex = 135
        '
        'frmPDR010
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(989, 603)
        Me.Controls.Add(Me.tabctrlReports)
        Me.Controls.Add(Me.tlStrpAc)
        Me.Controls.Add(Me.MenuStrip1)
        Me.KeyPreview = True
        Me.Name = "frmPDR010"
        Me.Text = "Maintain Production Report Distribution"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.tlStrpAc.ResumeLayout(False)
        Me.tlStrpAc.PerformLayout()
        Me.tabctrlReports.ResumeLayout(False)
        Me.tbSystemID.ResumeLayout(False)
        CType(Me.qgrdID, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbPrograms.ResumeLayout(False)
        Me.tbPrograms.PerformLayout()
        CType(Me.qgrdPrograms, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tbRules.ResumeLayout(False)
        Me.tbRules.PerformLayout()
        CType(Me.qgrdRules, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
