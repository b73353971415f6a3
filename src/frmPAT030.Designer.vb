<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPAT030
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim dataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPAT030))
        Me.mnuMain = New System.Windows.Forms.MenuStrip
        Me.tsmFile = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmClose = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmNavigation = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmSave = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmSaveClose = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmGetPreset = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmReport = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmPrintGrid = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmPrint = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmAddRow = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmDeleteRow = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmUsersManual = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmAbout = New System.Windows.Forms.ToolStripMenuItem
        Me.tmMain = New System.Windows.Forms.Timer(Me.components)
        Me.qbttnPreset = New System.Windows.Forms.Button
        Me.qtxtPresetCode = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.TeltanorLabel23 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qgrdPresets = New TELTANORSystem.GUI.Controls.TELTANORGridNET
        Me.qlblDummy = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.tsbSave = New System.Windows.Forms.ToolStripButton
        Me.tsbSaveClose = New System.Windows.Forms.ToolStripButton
        Me.tsbGetPreset = New System.Windows.Forms.ToolStripButton
        Me.tsbClose = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbAdd = New System.Windows.Forms.ToolStripButton
        Me.tsbDelete = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.tlsbReport = New System.Windows.Forms.ToolStripButton
        Me.tsbGridoutput = New System.Windows.Forms.ToolStripButton
        Me.tsbPrintForm = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.ssStatus = New System.Windows.Forms.StatusStrip
        Me.tslStatus = New System.Windows.Forms.ToolStripStatusLabel
        Me.tsbAudit = New System.Windows.Forms.ToolStripSplitButton
        Me.mnuClearSettings = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuMain.SuspendLayout()
        CType(Me.qgrdPresets, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.ssStatus.SuspendLayout()
        Me.SuspendLayout()
        '
        'mnuMain
        '
        Me.mnuMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmFile, Me.tsmNavigation, Me.mnuHelp})
        Me.mnuMain.Location = New System.Drawing.Point(0, 0)
        Me.mnuMain.Name = "mnuMain"
        Me.mnuMain.Size = New System.Drawing.Size(562, 24)
        Me.mnuMain.TabIndex = 77
        Me.mnuMain.Text = "MenuStrip1"
        '
        'tsmFile
        '
        Me.tsmFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmClose, Me.mnuClearSettings})
        Me.tsmFile.Name = "tsmFile"
        Me.tsmFile.Size = New System.Drawing.Size(37, 20)
        Me.tsmFile.Text = "&File"
        '
        'tsmClose
        '
        Me.tsmClose.Name = "tsmClose"
        Me.tsmClose.ShortcutKeys = System.Windows.Forms.Keys.F12
        Me.tsmClose.Size = New System.Drawing.Size(184, 22)
        Me.tsmClose.Text = "Close"
        Me.tsmClose.ToolTipText = "Close this Form"
        '
        'tsmNavigation
        '
        Me.tsmNavigation.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmSave, Me.tsmSaveClose, Me.tsmGetPreset, Me.ToolStripSeparator3, Me.tsmReport, Me.tsmPrintGrid, Me.tsmPrint, Me.tsmAddRow, Me.tsmDeleteRow})
        Me.tsmNavigation.Name = "tsmNavigation"
        Me.tsmNavigation.Size = New System.Drawing.Size(61, 20)
        Me.tsmNavigation.Text = "&Options"
        '
        'tsmSave
        '
        Me.tsmSave.Name = "tsmSave"
        Me.tsmSave.ShortcutKeys = System.Windows.Forms.Keys.F9
        Me.tsmSave.Size = New System.Drawing.Size(199, 22)
        Me.tsmSave.Text = "Save"
        Me.tsmSave.ToolTipText = "Save this Form"
        '
        'tsmSaveClose
        '
        Me.tsmSaveClose.Name = "tsmSaveClose"
        Me.tsmSaveClose.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F9), System.Windows.Forms.Keys)
        Me.tsmSaveClose.Size = New System.Drawing.Size(199, 22)
        Me.tsmSaveClose.Text = "Save and Close"
        Me.tsmSaveClose.ToolTipText = "Save and Close this Form"
        '
        'tsmGetPreset
        '
        Me.tsmGetPreset.Name = "tsmGetPreset"
        Me.tsmGetPreset.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.tsmGetPreset.Size = New System.Drawing.Size(199, 22)
        Me.tsmGetPreset.Text = "Retrieve Preset"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(196, 6)
        '
        'tsmReport
        '
        Me.tsmReport.Name = "tsmReport"
        Me.tsmReport.Size = New System.Drawing.Size(199, 22)
        Me.tsmReport.Text = "Create Report"
        '
        'tsmPrintGrid
        '
        Me.tsmPrintGrid.Name = "tsmPrintGrid"
        Me.tsmPrintGrid.ShortcutKeys = CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.F11), System.Windows.Forms.Keys)
        Me.tsmPrintGrid.Size = New System.Drawing.Size(199, 22)
        Me.tsmPrintGrid.Text = "Grid Output"
        '
        'tsmPrint
        '
        Me.tsmPrint.Name = "tsmPrint"
        Me.tsmPrint.ShortcutKeys = System.Windows.Forms.Keys.F11
        Me.tsmPrint.Size = New System.Drawing.Size(199, 22)
        Me.tsmPrint.Text = "Print.."
        Me.tsmPrint.ToolTipText = "Print this Form"
        '
        'tsmAddRow
        '
        Me.tsmAddRow.Name = "tsmAddRow"
        Me.tsmAddRow.Size = New System.Drawing.Size(199, 22)
        Me.tsmAddRow.Text = "Add Row"
        '
        'tsmDeleteRow
        '
        Me.tsmDeleteRow.Name = "tsmDeleteRow"
        Me.tsmDeleteRow.Size = New System.Drawing.Size(199, 22)
        Me.tsmDeleteRow.Text = "Delete Row"
        '
        'mnuHelp
        '
        Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmUsersManual, Me.tsmAbout})
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Size = New System.Drawing.Size(44, 20)
        Me.mnuHelp.Text = "&Help"
        '
        'tsmUsersManual
        '
        Me.tsmUsersManual.Name = "tsmUsersManual"
        Me.tsmUsersManual.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.tsmUsersManual.Size = New System.Drawing.Size(167, 22)
        Me.tsmUsersManual.Text = "Users' Manual"
        '
        'tsmAbout
        '
        Me.tsmAbout.Name = "tsmAbout"
        Me.tsmAbout.ShortcutKeys = CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.F12), System.Windows.Forms.Keys)
        Me.tsmAbout.Size = New System.Drawing.Size(167, 22)
        Me.tsmAbout.Text = "About"
        '
        'qbttnPreset
        '
        Me.qbttnPreset.Location = New System.Drawing.Point(12, 117)
        Me.qbttnPreset.Name = "qbttnPreset"
        Me.qbttnPreset.Size = New System.Drawing.Size(26, 26)
        Me.qbttnPreset.TabIndex = 235
        Me.qbttnPreset.UseVisualStyleBackColor = True
        '
        'qtxtPresetCode
        '
        Me.qtxtPresetCode.AllowNegativeNumbers = False
        Me.qtxtPresetCode.AssociateLabel = Nothing
        Me.qtxtPresetCode.AssociateLabelAutoSize = False
        Me.qtxtPresetCode.AssociateLabelHighlightOnFocus = False
        Me.qtxtPresetCode.AssociateLabelPadding = 0
        Me.qtxtPresetCode.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPresetCode.AssociateLabelText = Nothing
        Me.qtxtPresetCode.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPresetCode.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPresetCode.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPresetCode.ChangeBackColorOnFocus = True
        Me.qtxtPresetCode.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.qtxtPresetCode.Editable = True
        Me.qtxtPresetCode.EnforceLowerCase = False
        Me.qtxtPresetCode.EnforceNormalCase = False
        Me.qtxtPresetCode.EnforceUpperCase = False
        Me.qtxtPresetCode.HasAssociateLabel = False
        Me.qtxtPresetCode.Location = New System.Drawing.Point(122, 121)
        Me.qtxtPresetCode.MaxLength = 8
        Me.qtxtPresetCode.MoneyPrecision = 2
        Me.qtxtPresetCode.Name = "qtxtPresetCode"
        Me.qtxtPresetCode.Size = New System.Drawing.Size(56, 20)
        Me.qtxtPresetCode.TabIndex = 233
        '
        'TeltanorLabel23
        '
        Me.TeltanorLabel23.AutoSize = True
        Me.TeltanorLabel23.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel23.BorderWidth = 1.3!
        Me.TeltanorLabel23.Location = New System.Drawing.Point(48, 124)
        Me.TeltanorLabel23.Name = "TeltanorLabel23"
        Me.TeltanorLabel23.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.Size = New System.Drawing.Size(68, 13)
        Me.TeltanorLabel23.TabIndex = 234
        Me.TeltanorLabel23.Text = "Preset Code:"
        Me.TeltanorLabel23.WillDrawBorder = True
        '
        'qgrdPresets
        '
        Me.qgrdPresets.AllowAddNew = False
        Me.qgrdPresets.AllowUserToAddRows = False
        Me.qgrdPresets.AllowUserToDeleteRows = False
        Me.qgrdPresets.AllowUserToOrderColumns = True
        dataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qgrdPresets.AlternatingRowsDefaultCellStyle = dataGridViewCellStyle4
        Me.qgrdPresets.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.qgrdPresets.AutoTabInReadOnlyCell = False
        Me.qgrdPresets.BackgroundColor = System.Drawing.SystemColors.Control
        Me.qgrdPresets.ChangeCellOnRightClick = False
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.qgrdPresets.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.qgrdPresets.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.qgrdPresets.ColumnType = TELTANORSystem.GUI.Controls.TELTANORGridNET.GridColumnType.All
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.qgrdPresets.DefaultCellStyle = DataGridViewCellStyle1
        Me.qgrdPresets.Editable = True
        Me.qgrdPresets.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.qgrdPresets.FileSaveLocation = Nothing
        Me.qgrdPresets.GlobalGLDSYSDistrict = Nothing
        Me.qgrdPresets.GridBold = False
        Me.qgrdPresets.GridFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qgrdPresets.GrowingCombo = False
        Me.qgrdPresets.HeaderBold = False
        Me.qgrdPresets.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qgrdPresets.ImportBypassRowsWithDuplicateData = False
        Me.qgrdPresets.ImportColumns = 0
        Me.qgrdPresets.ImportMaximumRows = 10000
        Me.qgrdPresets.InterceptTabs = True
        Me.qgrdPresets.JustCalculateNoOfPages = False
        Me.qgrdPresets.Location = New System.Drawing.Point(12, 149)
        Me.qgrdPresets.Name = "qgrdPresets"
        Me.qgrdPresets.Persistence = False
        Me.qgrdPresets.PresetNewAccountClassColumnWithWildCards = False
        Me.qgrdPresets.ProcessBackTabKeyPressed = False
        Me.qgrdPresets.RowHeight = 22
        Me.qgrdPresets.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.qgrdPresets.Size = New System.Drawing.Size(538, 275)
        Me.qgrdPresets.SmartCombo = False
        Me.qgrdPresets.TabIndex = 80
        Me.qgrdPresets.WordWrap = True
        '
        'qlblDummy
        '
        Me.qlblDummy.AutoSize = True
        Me.qlblDummy.BorderColor = System.Drawing.Color.Blue
        Me.qlblDummy.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblDummy.BorderWidth = 1.3!
        Me.qlblDummy.Location = New System.Drawing.Point(407, 304)
        Me.qlblDummy.Name = "qlblDummy"
        Me.qlblDummy.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblDummy.Size = New System.Drawing.Size(0, 13)
        Me.qlblDummy.TabIndex = 81
        Me.qlblDummy.WillDrawBorder = True
        '
        'ToolStrip1
        '
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbSave, Me.tsbSaveClose, Me.tsbGetPreset, Me.tsbClose, Me.ToolStripSeparator4, Me.tsbAdd, Me.tsbDelete, Me.ToolStripSeparator1, Me.ToolStripSeparator2, Me.tlsbReport, Me.tsbGridoutput, Me.tsbPrintForm, Me.ToolStripSeparator6})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(562, 34)
        Me.ToolStrip1.TabIndex = 236
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tsbSave
        '
        Me.tsbSave.AccessibleRole = System.Windows.Forms.AccessibleRole.ToolBar
        Me.tsbSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbSave.Image = CType(resources.GetObject("tsbSave.Image"), System.Drawing.Image)
        Me.tsbSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSave.Name = "tsbSave"
        Me.tsbSave.Size = New System.Drawing.Size(28, 31)
        Me.tsbSave.Text = "Save"
        Me.tsbSave.ToolTipText = "Close this Form"
        '
        'tsbSaveClose
        '
        Me.tsbSaveClose.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbSaveClose.Image = CType(resources.GetObject("tsbSaveClose.Image"), System.Drawing.Image)
        Me.tsbSaveClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSaveClose.Name = "tsbSaveClose"
        Me.tsbSaveClose.Size = New System.Drawing.Size(28, 31)
        Me.tsbSaveClose.Text = "Save and Close"
        '
        'tsbGetPreset
        '
        Me.tsbGetPreset.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbGetPreset.Image = CType(resources.GetObject("tsbGetPreset.Image"), System.Drawing.Image)
        Me.tsbGetPreset.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbGetPreset.Name = "tsbGetPreset"
        Me.tsbGetPreset.Size = New System.Drawing.Size(28, 31)
        Me.tsbGetPreset.Text = "Retrieve Copy From"
        '
        'tsbClose
        '
        Me.tsbClose.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbClose.Image = CType(resources.GetObject("tsbClose.Image"), System.Drawing.Image)
        Me.tsbClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbClose.Name = "tsbClose"
        Me.tsbClose.Size = New System.Drawing.Size(28, 31)
        Me.tsbClose.Text = "Close"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 34)
        '
        'tsbAdd
        '
        Me.tsbAdd.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbAdd.Name = "tsbAdd"
        Me.tsbAdd.Size = New System.Drawing.Size(59, 31)
        Me.tsbAdd.Text = "Add Row"
        '
        'tsbDelete
        '
        Me.tsbDelete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbDelete.Name = "tsbDelete"
        Me.tsbDelete.Size = New System.Drawing.Size(70, 31)
        Me.tsbDelete.Text = "Delete Row"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 34)
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 34)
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
        Me.tsbGridoutput.Size = New System.Drawing.Size(28, 31)
        Me.tsbGridoutput.Text = "ToolStripButton1"
        '
        'tsbPrintForm
        '
        Me.tsbPrintForm.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbPrintForm.Image = CType(resources.GetObject("tsbPrintForm.Image"), System.Drawing.Image)
        Me.tsbPrintForm.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbPrintForm.Name = "tsbPrintForm"
        Me.tsbPrintForm.Size = New System.Drawing.Size(28, 31)
        Me.tsbPrintForm.Text = "Print this Form"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(6, 34)
        '
        'ssStatus
        '
        Me.ssStatus.Dock = System.Windows.Forms.DockStyle.Top
        Me.ssStatus.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tslStatus, Me.tsbAudit})
        Me.ssStatus.Location = New System.Drawing.Point(0, 58)
        Me.ssStatus.Name = "ssStatus"
        Me.ssStatus.Size = New System.Drawing.Size(562, 22)
        Me.ssStatus.TabIndex = 237
        Me.ssStatus.Text = "StatusStrip1"
        '
        'tslStatus
        '
        Me.tslStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tslStatus.Name = "tslStatus"
        Me.tslStatus.Size = New System.Drawing.Size(452, 17)
        Me.tslStatus.Spring = True
        Me.tslStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tsbAudit
        '
        Me.tsbAudit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tsbAudit.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tsbAudit.ForeColor = System.Drawing.Color.Blue
        Me.tsbAudit.Image = CType(resources.GetObject("tsbAudit.Image"), System.Drawing.Image)
        Me.tsbAudit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbAudit.Name = "tsbAudit"
        Me.tsbAudit.Size = New System.Drawing.Size(95, 20)
        Me.tsbAudit.Text = "Audit Info"
        '
        'mnuClearSettings
        '
        Me.mnuClearSettings.Name = "mnuClearSettings"
        Me.mnuClearSettings.Size = New System.Drawing.Size(184, 22)
        Me.mnuClearSettings.Text = "Clear Settings on Exit"
        '
        'frmPAT030
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(562, 491)
        Me.Controls.Add(Me.ssStatus)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.qbttnPreset)
        Me.Controls.Add(Me.qtxtPresetCode)
        Me.Controls.Add(Me.TeltanorLabel23)
        Me.Controls.Add(Me.mnuMain)
        Me.Controls.Add(Me.qgrdPresets)
        Me.Controls.Add(Me.qlblDummy)
        Me.Name = "frmPAT030"
        Me.Text = "Maintain Requirements Preset"
        Me.mnuMain.ResumeLayout(False)
        Me.mnuMain.PerformLayout()
        CType(Me.qgrdPresets, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ssStatus.ResumeLayout(False)
        Me.ssStatus.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents mnuMain As System.Windows.Forms.MenuStrip
    Friend WithEvents tsmFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmNavigation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmSaveClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmPrintGrid As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmPrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmAddRow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmDeleteRow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmUsersManual As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tmMain As System.Windows.Forms.Timer
    Friend WithEvents qgrdPresets As TELTANORSystem.GUI.Controls.TELTANORGridNET
    Friend WithEvents qlblDummy As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qbttnPreset As System.Windows.Forms.Button
    Friend WithEvents qtxtPresetCode As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel23 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSaveClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbGetPreset As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbGridoutput As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbPrintForm As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ssStatus As System.Windows.Forms.StatusStrip
    Friend WithEvents tslStatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsbAudit As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents tsmGetPreset As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tlsbReport As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsmReport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuClearSettings As System.Windows.Forms.ToolStripMenuItem
End Class
