<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPYB010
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPYB010))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CancelCloseF12ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuClearSettings = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmAddRow = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmCopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmPrintScreen = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmPrintGrid = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuProfile1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuProfile2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuProfile3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tlStrpAc = New System.Windows.Forms.ToolStrip()
        Me.tlStrpBttnSave = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpBttnAdd = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpBttnCopy = New System.Windows.Forms.ToolStripButton()
        Me.tlsbReport = New System.Windows.Forms.ToolStripButton()
        Me.tsbGridoutput = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpBttnPrtScreen = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpBttnClose = New System.Windows.Forms.ToolStripButton()
        Me.qgrdBatches = New TELTANORSystem.GUI.Controls.TELTANORGridNET()
        Me.mnuActionContextMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuActionOpen = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuActionOpenAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuActionClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuActionReleaseAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuActionRelease = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuActionReOpen = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuActionSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.tlStrpAc.SuspendLayout()
        CType(Me.qgrdBatches, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mnuActionContextMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.OptionsToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(753, 24)
        Me.MenuStrip1.TabIndex = 14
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
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmSave, Me.tsmAddRow, Me.tsmCopy, Me.tsmPrintScreen, Me.tsmPrintGrid, Me.ToolStripMenuItem3})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.OptionsToolStripMenuItem.Text = "Options"
        '
        'tsmSave
        '
        Me.tsmSave.Name = "tsmSave"
        Me.tsmSave.ShortcutKeys = System.Windows.Forms.Keys.F9
        Me.tsmSave.Size = New System.Drawing.Size(194, 22)
        Me.tsmSave.Text = "Save"
        '
        'tsmAddRow
        '
        Me.tsmAddRow.Name = "tsmAddRow"
        Me.tsmAddRow.Size = New System.Drawing.Size(194, 22)
        Me.tsmAddRow.Text = "Add"
        '
        'tsmCopy
        '
        Me.tsmCopy.Name = "tsmCopy"
        Me.tsmCopy.Size = New System.Drawing.Size(194, 22)
        Me.tsmCopy.Text = "Batch Copy"
        '
        'tsmPrintScreen
        '
        Me.tsmPrintScreen.Name = "tsmPrintScreen"
        Me.tsmPrintScreen.ShortcutKeys = System.Windows.Forms.Keys.F11
        Me.tsmPrintScreen.Size = New System.Drawing.Size(194, 22)
        Me.tsmPrintScreen.Text = "Print Screen"
        '
        'tsmPrintGrid
        '
        Me.tsmPrintGrid.Name = "tsmPrintGrid"
        Me.tsmPrintGrid.ShortcutKeys = CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.F11), System.Windows.Forms.Keys)
        Me.tsmPrintGrid.Size = New System.Drawing.Size(194, 22)
        Me.tsmPrintGrid.Text = "Grid Output"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuProfile1, Me.mnuProfile2, Me.mnuProfile3})
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(194, 22)
        Me.ToolStripMenuItem3.Text = "Select User Profile"
        '
        'mnuProfile1
        '
        Me.mnuProfile1.Name = "mnuProfile1"
        Me.mnuProfile1.Size = New System.Drawing.Size(243, 22)
        Me.mnuProfile1.Text = "0 - Site batches - logon site only"
        '
        'mnuProfile2
        '
        Me.mnuProfile2.Name = "mnuProfile2"
        Me.mnuProfile2.Size = New System.Drawing.Size(243, 22)
        Me.mnuProfile2.Text = "1 - Site batches - multiple sites"
        '
        'mnuProfile3
        '
        Me.mnuProfile3.Name = "mnuProfile3"
        Me.mnuProfile3.Size = New System.Drawing.Size(243, 22)
        Me.mnuProfile3.Text = "2 - District batches"
        '
        'tlStrpAc
        '
        Me.tlStrpAc.AutoSize = False
        Me.tlStrpAc.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.tlStrpAc.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tlStrpBttnSave, Me.tlStrpBttnAdd, Me.tlStrpBttnCopy, Me.tlsbReport, Me.tsbGridoutput, Me.tlStrpBttnPrtScreen, Me.tlStrpBttnClose})
        Me.tlStrpAc.Location = New System.Drawing.Point(0, 24)
        Me.tlStrpAc.Name = "tlStrpAc"
        Me.tlStrpAc.Size = New System.Drawing.Size(753, 31)
        Me.tlStrpAc.Stretch = True
        Me.tlStrpAc.TabIndex = 15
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
        'tlStrpBttnAdd
        '
        Me.tlStrpBttnAdd.AutoSize = False
        Me.tlStrpBttnAdd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlStrpBttnAdd.Image = CType(resources.GetObject("tlStrpBttnAdd.Image"), System.Drawing.Image)
        Me.tlStrpBttnAdd.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlStrpBttnAdd.Name = "tlStrpBttnAdd"
        Me.tlStrpBttnAdd.Size = New System.Drawing.Size(31, 31)
        Me.tlStrpBttnAdd.Text = "Add"
        '
        'tlStrpBttnCopy
        '
        Me.tlStrpBttnCopy.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlStrpBttnCopy.Image = CType(resources.GetObject("tlStrpBttnCopy.Image"), System.Drawing.Image)
        Me.tlStrpBttnCopy.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlStrpBttnCopy.Name = "tlStrpBttnCopy"
        Me.tlStrpBttnCopy.Size = New System.Drawing.Size(28, 28)
        Me.tlStrpBttnCopy.Text = "Add from"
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
        'qgrdBatches
        '
        Me.qgrdBatches.AllowAddNew = False
        Me.qgrdBatches.AllowUserToAddRows = False
        Me.qgrdBatches.AllowUserToDeleteRows = False
        Me.qgrdBatches.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qgrdBatches.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.qgrdBatches.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.qgrdBatches.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.qgrdBatches.AutoTabInReadOnlyCell = False
        Me.qgrdBatches.BackgroundColor = System.Drawing.SystemColors.Control
        Me.qgrdBatches.ChangeCellOnRightClick = False
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.qgrdBatches.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.qgrdBatches.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.qgrdBatches.ColumnType = TELTANORSystem.GUI.Controls.TELTANORGridNET.GridColumnType.MultiColumnControl
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.qgrdBatches.DefaultCellStyle = DataGridViewCellStyle3
        Me.qgrdBatches.Editable = True
        Me.qgrdBatches.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.qgrdBatches.FileSaveLocation = ""
        Me.qgrdBatches.GlobalGLDSYSDistrict = Nothing
        Me.qgrdBatches.GridBold = False
        Me.qgrdBatches.GridColor = System.Drawing.SystemColors.Control
        Me.qgrdBatches.GridFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qgrdBatches.GrowingCombo = False
        Me.qgrdBatches.HeaderBold = False
        Me.qgrdBatches.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qgrdBatches.ImportAllowFixedLengthFile = False
        Me.qgrdBatches.ImportAppendData = True
        Me.qgrdBatches.ImportBypassRowsWithDuplicateData = False
        Me.qgrdBatches.ImportColumns = 0
        Me.qgrdBatches.ImportFileLocation = Nothing
        Me.qgrdBatches.ImportFixedLengthFileFilter = ""
        Me.qgrdBatches.ImportFixedLengthFileFilterCol = -1
        Me.qgrdBatches.ImportMaximumRows = 10000
        Me.qgrdBatches.ImportProcessEveryAcctLine = False
        Me.qgrdBatches.ImportRemoveHeader = True
        Me.qgrdBatches.ImportReturnFixedLengthFileRow = False
        Me.qgrdBatches.InterceptTabs = True
        Me.qgrdBatches.JustCalculateNoOfPages = False
        Me.qgrdBatches.Location = New System.Drawing.Point(9, 79)
        Me.qgrdBatches.MultiSelect = False
        Me.qgrdBatches.Name = "qgrdBatches"
        Me.qgrdBatches.Persistence = False
        Me.qgrdBatches.PresetNewAccountClassColumnWithWildCards = False
        Me.qgrdBatches.ProcessBackTabKeyPressed = False
        Me.qgrdBatches.RowHeadersVisible = False
        Me.qgrdBatches.RowHeadersWidth = 25
        Me.qgrdBatches.RowHeight = 22
        Me.qgrdBatches.Size = New System.Drawing.Size(729, 369)
        Me.qgrdBatches.SmartCombo = False
        Me.qgrdBatches.TabIndex = 16
        Me.qgrdBatches.WordWrap = True
        '
        'mnuActionContextMenu
        '
        Me.mnuActionContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuActionOpen, Me.mnuActionOpenAll, Me.mnuActionClose, Me.mnuActionReleaseAll, Me.mnuActionRelease, Me.mnuActionReOpen, Me.mnuActionSave})
        Me.mnuActionContextMenu.Name = "CTDViewContextMenu"
        Me.mnuActionContextMenu.Size = New System.Drawing.Size(273, 158)
        '
        'mnuActionOpen
        '
        Me.mnuActionOpen.Name = "mnuActionOpen"
        Me.mnuActionOpen.Size = New System.Drawing.Size(272, 22)
        Me.mnuActionOpen.Text = "Open"
        '
        'mnuActionOpenAll
        '
        Me.mnuActionOpenAll.Name = "mnuActionOpenAll"
        Me.mnuActionOpenAll.Size = New System.Drawing.Size(272, 22)
        Me.mnuActionOpenAll.Text = "Batch Copy (Open batch and all sites)"
        '
        'mnuActionClose
        '
        Me.mnuActionClose.Name = "mnuActionClose"
        Me.mnuActionClose.Size = New System.Drawing.Size(272, 22)
        Me.mnuActionClose.Text = "Close"
        '
        'mnuActionReleaseAll
        '
        Me.mnuActionReleaseAll.Name = "mnuActionReleaseAll"
        Me.mnuActionReleaseAll.Size = New System.Drawing.Size(272, 22)
        Me.mnuActionReleaseAll.Text = "Release batch and all sites"
        '
        'mnuActionRelease
        '
        Me.mnuActionRelease.Name = "mnuActionRelease"
        Me.mnuActionRelease.Size = New System.Drawing.Size(272, 22)
        Me.mnuActionRelease.Text = "Release"
        '
        'mnuActionReOpen
        '
        Me.mnuActionReOpen.Name = "mnuActionReOpen"
        Me.mnuActionReOpen.Size = New System.Drawing.Size(272, 22)
        Me.mnuActionReOpen.Text = "Re-open"
        '
        'mnuActionSave
        '
        Me.mnuActionSave.Name = "mnuActionSave"
        Me.mnuActionSave.Size = New System.Drawing.Size(272, 22)
        Me.mnuActionSave.Text = "Save batch parameters"
        '
        'frmPYB010
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(753, 471)
        Me.Controls.Add(Me.qgrdBatches)
        Me.Controls.Add(Me.tlStrpAc)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Name = "frmPYB010"
        Me.Text = "Update Payroll Batch Control"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.tlStrpAc.ResumeLayout(False)
        Me.tlStrpAc.PerformLayout()
        CType(Me.qgrdBatches, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mnuActionContextMenu.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CancelCloseF12ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuClearSettings As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmAddRow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmPrintScreen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmPrintGrid As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tlStrpAc As System.Windows.Forms.ToolStrip
    Friend WithEvents tlStrpBttnSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlStrpBttnAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlsbReport As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbGridoutput As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlStrpBttnPrtScreen As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlStrpBttnClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents qgrdBatches As TELTANORSystem.GUI.Controls.TELTANORGridNET
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuProfile1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuProfile2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuProfile3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuActionContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuActionOpen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuActionOpenAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuActionClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuActionReleaseAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuActionRelease As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuActionReOpen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuActionSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tlStrpBttnCopy As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsmCopy As System.Windows.Forms.ToolStripMenuItem
End Class
