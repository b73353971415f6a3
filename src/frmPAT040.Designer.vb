<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPAT040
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPAT040))
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.qcmbCode = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbType = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qgrdCrossRef = New TELTANORSystem.GUI.Controls.TELTANORGridNET()
        Me.TeltanorLabel4 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.tmMain = New System.Windows.Forms.Timer(Me.components)
        Me.mnuMain = New System.Windows.Forms.MenuStrip()
        Me.tsmFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmNavigation = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmSaveClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmGetPreset = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmDelete = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsmReport = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmPrintGrid = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmPrint = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmAddRow = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmDeleteRow = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmUsersManual = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsbSave = New System.Windows.Forms.ToolStripButton()
        Me.tsbSaveClose = New System.Windows.Forms.ToolStripButton()
        Me.tsbGetPreset = New System.Windows.Forms.ToolStripButton()
        Me.tsbDelete = New System.Windows.Forms.ToolStripButton()
        Me.tsbClose = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbAdd = New System.Windows.Forms.ToolStripButton()
        Me.tsbDeleteRow = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tlsbReport = New System.Windows.Forms.ToolStripButton()
        Me.tsbGridoutput = New System.Windows.Forms.ToolStripButton()
        Me.tsbPrintForm = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ssStatus = New System.Windows.Forms.StatusStrip()
        Me.tslStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsbAudit = New System.Windows.Forms.ToolStripSplitButton()
        Me.qlblDummy = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.mnuClearSettings = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.qgrdCrossRef, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mnuMain.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.ssStatus.SuspendLayout()
        Me.SuspendLayout()
        '
        'qcmbCode
        '
        Me.qcmbCode.AssociateLabel = Nothing
        Me.qcmbCode.AssociateLabelAutoSize = False
        Me.qcmbCode.AssociateLabelHighlightOnFocus = False
        Me.qcmbCode.AssociateLabelPadding = 0
        Me.qcmbCode.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionLabelPosition_Top
        Me.qcmbCode.AssociateLabelText = Nothing
        Me.qcmbCode.BackColor = System.Drawing.Color.White
        Me.qcmbCode.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbCode.Editable = True
        Me.qcmbCode.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qcmbCode.FormattingEnabled = True
        Me.qcmbCode.GrowOnGotFocus = False
        Me.qcmbCode.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.gtf_ControlOnly
        Me.qcmbCode.HasAssociateLabel = False
        Me.qcmbCode.IsMasterFile = False
        Me.qcmbCode.Location = New System.Drawing.Point(255, 115)
        Me.qcmbCode.Name = "qcmbCode"
        Me.qcmbCode.Size = New System.Drawing.Size(296, 22)
        Me.qcmbCode.Sorted = True
        Me.qcmbCode.TabIndex = 129
        '
        'qcmbType
        '
        Me.qcmbType.AssociateLabel = Nothing
        Me.qcmbType.AssociateLabelAutoSize = False
        Me.qcmbType.AssociateLabelHighlightOnFocus = False
        Me.qcmbType.AssociateLabelPadding = 0
        Me.qcmbType.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.CaptionLabelPosition_Top
        Me.qcmbType.AssociateLabelText = Nothing
        Me.qcmbType.BackColor = System.Drawing.Color.White
        Me.qcmbType.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbType.Editable = True
        Me.qcmbType.FormattingEnabled = True
        Me.qcmbType.GrowOnGotFocus = False
        Me.qcmbType.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.gtf_ControlOnly
        Me.qcmbType.HasAssociateLabel = False
        Me.qcmbType.IsMasterFile = False
        Me.qcmbType.Location = New System.Drawing.Point(52, 115)
        Me.qcmbType.Name = "qcmbType"
        Me.qcmbType.Size = New System.Drawing.Size(125, 21)
        Me.qcmbType.TabIndex = 128
        '
        'qgrdCrossRef
        '
        Me.qgrdCrossRef.AllowAddNew = False
        Me.qgrdCrossRef.AllowUserToAddRows = False
        Me.qgrdCrossRef.AllowUserToDeleteRows = False
        Me.qgrdCrossRef.AllowUserToResizeRows = False
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qgrdCrossRef.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle4
        Me.qgrdCrossRef.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.qgrdCrossRef.AutoTabInReadOnlyCell = False
        Me.qgrdCrossRef.BackgroundColor = System.Drawing.SystemColors.Control
        Me.qgrdCrossRef.ChangeCellOnRightClick = False
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.qgrdCrossRef.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.qgrdCrossRef.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.qgrdCrossRef.ColumnType = TELTANORSystem.GUI.Controls.TELTANORGridNET.GridColumnType.GridColumnType_Combo
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.qgrdCrossRef.DefaultCellStyle = DataGridViewCellStyle6
        Me.qgrdCrossRef.Editable = True
        Me.qgrdCrossRef.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.qgrdCrossRef.FileSaveLocation = ""
        Me.qgrdCrossRef.GlobalGLDSYSDistrict = Nothing
        Me.qgrdCrossRef.GridBold = False
        Me.qgrdCrossRef.GridColor = System.Drawing.SystemColors.Control
        Me.qgrdCrossRef.GridFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qgrdCrossRef.GrowingCombo = False
        Me.qgrdCrossRef.HeaderBold = False
        Me.qgrdCrossRef.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qgrdCrossRef.ImportBypassRowsWithDuplicateData = False
        Me.qgrdCrossRef.ImportColumns = 0
        Me.qgrdCrossRef.ImportMaximumRows = 10000
        Me.qgrdCrossRef.InterceptTabs = True
        Me.qgrdCrossRef.JustCalculateNoOfPages = False
        Me.qgrdCrossRef.Location = New System.Drawing.Point(12, 143)
        Me.qgrdCrossRef.Name = "qgrdCrossRef"
        Me.qgrdCrossRef.Persistence = False
        Me.qgrdCrossRef.PresetNewAccountClassColumnWithWildCards = False
        Me.qgrdCrossRef.ProcessBackTabKeyPressed = False
        Me.qgrdCrossRef.RowHeadersVisible = False
        Me.qgrdCrossRef.RowHeadersWidth = 25
        Me.qgrdCrossRef.RowHeight = 22
        Me.qgrdCrossRef.Size = New System.Drawing.Size(539, 409)
        Me.qgrdCrossRef.SmartCombo = False
        Me.qgrdCrossRef.TabIndex = 243
        Me.qgrdCrossRef.WordWrap = True
        '
        'TeltanorLabel4
        '
        Me.TeltanorLabel4.AutoSize = True
        Me.TeltanorLabel4.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel4.BorderWidth = 1.3!
        Me.TeltanorLabel4.Location = New System.Drawing.Point(12, 118)
        Me.TeltanorLabel4.Name = "TeltanorLabel4"
        Me.TeltanorLabel4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.Size = New System.Drawing.Size(34, 13)
        Me.TeltanorLabel4.TabIndex = 244
        Me.TeltanorLabel4.Text = "Type:"
        Me.TeltanorLabel4.WillDrawBorder = True
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(214, 118)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(35, 13)
        Me.TeltanorLabel1.TabIndex = 245
        Me.TeltanorLabel1.Text = "Code:"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'mnuMain
        '
        Me.mnuMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmFile, Me.tsmNavigation, Me.mnuHelp})
        Me.mnuMain.Location = New System.Drawing.Point(0, 0)
        Me.mnuMain.Name = "mnuMain"
        Me.mnuMain.Size = New System.Drawing.Size(575, 24)
        Me.mnuMain.TabIndex = 246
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
        Me.tsmNavigation.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmSave, Me.tsmSaveClose, Me.tsmGetPreset, Me.tsmDelete, Me.ToolStripSeparator3, Me.tsmReport, Me.tsmPrintGrid, Me.tsmPrint, Me.tsmAddRow, Me.tsmDeleteRow})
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
        Me.tsmGetPreset.Text = "Retrieve Record"
        '
        'tsmDelete
        '
        Me.tsmDelete.Name = "tsmDelete"
        Me.tsmDelete.Size = New System.Drawing.Size(199, 22)
        Me.tsmDelete.Text = "Delete Record"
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
        'ToolStrip1
        '
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbSave, Me.tsbSaveClose, Me.tsbGetPreset, Me.tsbDelete, Me.tsbClose, Me.ToolStripSeparator4, Me.tsbAdd, Me.tsbDeleteRow, Me.ToolStripSeparator1, Me.ToolStripSeparator2, Me.tlsbReport, Me.tsbGridoutput, Me.tsbPrintForm, Me.ToolStripSeparator6})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(575, 34)
        Me.ToolStrip1.TabIndex = 247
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
        'tsbDelete
        '
        Me.tsbDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbDelete.Image = CType(resources.GetObject("tsbDelete.Image"), System.Drawing.Image)
        Me.tsbDelete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbDelete.Name = "tsbDelete"
        Me.tsbDelete.Size = New System.Drawing.Size(28, 31)
        Me.tsbDelete.Text = "Close"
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
        'tsbDeleteRow
        '
        Me.tsbDeleteRow.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbDeleteRow.Name = "tsbDeleteRow"
        Me.tsbDeleteRow.Size = New System.Drawing.Size(70, 31)
        Me.tsbDeleteRow.Text = "Delete Row"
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
        Me.ssStatus.Size = New System.Drawing.Size(575, 22)
        Me.ssStatus.TabIndex = 248
        Me.ssStatus.Text = "StatusStrip1"
        '
        'tslStatus
        '
        Me.tslStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tslStatus.Name = "tslStatus"
        Me.tslStatus.Size = New System.Drawing.Size(465, 17)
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
        'qlblDummy
        '
        Me.qlblDummy.AutoSize = True
        Me.qlblDummy.BorderColor = System.Drawing.Color.Blue
        Me.qlblDummy.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblDummy.BorderWidth = 1.3!
        Me.qlblDummy.Location = New System.Drawing.Point(287, 254)
        Me.qlblDummy.Name = "qlblDummy"
        Me.qlblDummy.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblDummy.Size = New System.Drawing.Size(0, 13)
        Me.qlblDummy.TabIndex = 249
        Me.qlblDummy.WillDrawBorder = True
        '
        'mnuClearSettings
        '
        Me.mnuClearSettings.Name = "mnuClearSettings"
        Me.mnuClearSettings.Size = New System.Drawing.Size(184, 22)
        Me.mnuClearSettings.Text = "Clear Settings on Exit"
        '
        'frmPAT040
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(575, 561)
        Me.Controls.Add(Me.qlblDummy)
        Me.Controls.Add(Me.ssStatus)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.mnuMain)
        Me.Controls.Add(Me.TeltanorLabel1)
        Me.Controls.Add(Me.TeltanorLabel4)
        Me.Controls.Add(Me.qgrdCrossRef)
        Me.Controls.Add(Me.qcmbCode)
        Me.Controls.Add(Me.qcmbType)
        Me.Name = "frmPAT040"
        Me.Text = "Maintain Assignment/Credential Cross Reference"
        CType(Me.qgrdCrossRef, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mnuMain.ResumeLayout(False)
        Me.mnuMain.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ssStatus.ResumeLayout(False)
        Me.ssStatus.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents qcmbCode As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbType As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qgrdCrossRef As TELTANORSystem.GUI.Controls.TELTANORGridNET
    Friend WithEvents TeltanorLabel4 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents tmMain As System.Windows.Forms.Timer
    Friend WithEvents mnuMain As System.Windows.Forms.MenuStrip
    Friend WithEvents tsmFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmNavigation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmSaveClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmGetPreset As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsmPrintGrid As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmPrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmAddRow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmDeleteRow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmUsersManual As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSaveClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbGetPreset As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbDeleteRow As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbGridoutput As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbPrintForm As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ssStatus As System.Windows.Forms.StatusStrip
    Friend WithEvents tslStatus As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsbAudit As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents qlblDummy As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents tsbDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsmDelete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tlsbReport As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsmReport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuClearSettings As System.Windows.Forms.ToolStripMenuItem
End Class
