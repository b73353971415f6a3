<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPAT010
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
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPAT010))
        Me.qgrdOtherAssignments = New TELTANORSystem.GUI.Controls.TELTANORGridNET()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CancelCloseF12ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmAddRow = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmDelete = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmReport = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmPrintGrid = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmPrintScreen = New System.Windows.Forms.ToolStripMenuItem()
        Me.tlStrpAc = New System.Windows.Forms.ToolStrip()
        Me.tlStrpBttnSave = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpBttnDelete = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpBttnAdd = New System.Windows.Forms.ToolStripButton()
        Me.tlsbReport = New System.Windows.Forms.ToolStripButton()
        Me.tsbGridoutput = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpBttnPrtScreen = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpBttnClose = New System.Windows.Forms.ToolStripButton()
        Me.txtdummy = New System.Windows.Forms.TextBox()
        Me.mnuClearSettings = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.qgrdOtherAssignments, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.tlStrpAc.SuspendLayout()
        Me.SuspendLayout()
        '
        'qgrdOtherAssignments
        '
        Me.qgrdOtherAssignments.AllowAddNew = False
        Me.qgrdOtherAssignments.AllowUserToAddRows = False
        Me.qgrdOtherAssignments.AllowUserToDeleteRows = False
        Me.qgrdOtherAssignments.AllowUserToResizeRows = False
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qgrdOtherAssignments.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle9
        Me.qgrdOtherAssignments.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.qgrdOtherAssignments.AutoTabInReadOnlyCell = False
        Me.qgrdOtherAssignments.BackgroundColor = System.Drawing.SystemColors.Control
        Me.qgrdOtherAssignments.ChangeCellOnRightClick = False
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.qgrdOtherAssignments.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.qgrdOtherAssignments.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.qgrdOtherAssignments.ColumnType = TELTANORSystem.GUI.Controls.TELTANORGridNET.GridColumnType.NotSet
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.qgrdOtherAssignments.DefaultCellStyle = DataGridViewCellStyle11
        Me.qgrdOtherAssignments.Editable = True
        Me.qgrdOtherAssignments.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.qgrdOtherAssignments.FileSaveLocation = ""
        Me.qgrdOtherAssignments.GlobalGLDSYSDistrict = Nothing
        Me.qgrdOtherAssignments.GridBold = False
        Me.qgrdOtherAssignments.GridColor = System.Drawing.SystemColors.Control
        Me.qgrdOtherAssignments.GridFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qgrdOtherAssignments.GrowingCombo = False
        Me.qgrdOtherAssignments.HeaderBold = False
        Me.qgrdOtherAssignments.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qgrdOtherAssignments.ImportBypassRowsWithDuplicateData = False
        Me.qgrdOtherAssignments.ImportColumns = 0
        Me.qgrdOtherAssignments.ImportMaximumRows = 10000
        Me.qgrdOtherAssignments.InterceptTabs = True
        Me.qgrdOtherAssignments.JustCalculateNoOfPages = False
        Me.qgrdOtherAssignments.Location = New System.Drawing.Point(12, 97)
        Me.qgrdOtherAssignments.Name = "qgrdOtherAssignments"
        Me.qgrdOtherAssignments.Persistence = False
        Me.qgrdOtherAssignments.PresetNewAccountClassColumnWithWildCards = False
        Me.qgrdOtherAssignments.ProcessBackTabKeyPressed = False
        Me.qgrdOtherAssignments.RowHeadersVisible = False
        Me.qgrdOtherAssignments.RowHeadersWidth = 25
        Me.qgrdOtherAssignments.RowHeight = 22
        Me.qgrdOtherAssignments.Size = New System.Drawing.Size(516, 345)
        Me.qgrdOtherAssignments.SmartCombo = False
        Me.qgrdOtherAssignments.TabIndex = 239
        Me.qgrdOtherAssignments.WordWrap = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.OptionsToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(540, 24)
        Me.MenuStrip1.TabIndex = 240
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
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmSave, Me.tsmAddRow, Me.tsmDelete, Me.tsmReport, Me.tsmPrintGrid, Me.tsmPrintScreen})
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
        Me.tsmAddRow.Text = "Add Row"
        '
        'tsmDelete
        '
        Me.tsmDelete.Name = "tsmDelete"
        Me.tsmDelete.ShortcutKeys = CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.F2), System.Windows.Forms.Keys)
        Me.tsmDelete.Size = New System.Drawing.Size(194, 22)
        Me.tsmDelete.Text = "Delete"
        '
        'tsmReport
        '
        Me.tsmReport.Name = "tsmReport"
        Me.tsmReport.Size = New System.Drawing.Size(194, 22)
        Me.tsmReport.Text = "Create Report"
        '
        'tsmPrintGrid
        '
        Me.tsmPrintGrid.Name = "tsmPrintGrid"
        Me.tsmPrintGrid.ShortcutKeys = CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.F11), System.Windows.Forms.Keys)
        Me.tsmPrintGrid.Size = New System.Drawing.Size(194, 22)
        Me.tsmPrintGrid.Text = "Grid Output"
        '
        'tsmPrintScreen
        '
        Me.tsmPrintScreen.Name = "tsmPrintScreen"
        Me.tsmPrintScreen.ShortcutKeys = CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.F1), System.Windows.Forms.Keys)
        Me.tsmPrintScreen.Size = New System.Drawing.Size(194, 22)
        Me.tsmPrintScreen.Text = "Print Screen"
        '
        'tlStrpAc
        '
        Me.tlStrpAc.AutoSize = False
        Me.tlStrpAc.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.tlStrpAc.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tlStrpBttnSave, Me.tlStrpBttnDelete, Me.tlStrpBttnAdd, Me.tlsbReport, Me.tsbGridoutput, Me.tlStrpBttnPrtScreen, Me.tlStrpBttnClose})
        Me.tlStrpAc.Location = New System.Drawing.Point(0, 24)
        Me.tlStrpAc.Name = "tlStrpAc"
        Me.tlStrpAc.Size = New System.Drawing.Size(540, 31)
        Me.tlStrpAc.Stretch = True
        Me.tlStrpAc.TabIndex = 241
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
        'txtdummy
        '
        Me.txtdummy.Enabled = False
        Me.txtdummy.Location = New System.Drawing.Point(251, 224)
        Me.txtdummy.Name = "txtdummy"
        Me.txtdummy.Size = New System.Drawing.Size(38, 20)
        Me.txtdummy.TabIndex = 242
        Me.txtdummy.Visible = False
        '
        'mnuClearSettings
        '
        Me.mnuClearSettings.Name = "mnuClearSettings"
        Me.mnuClearSettings.Size = New System.Drawing.Size(184, 22)
        Me.mnuClearSettings.Text = "Clear Settings on Exit"
        '
        'frmPAT010
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(540, 469)
        Me.Controls.Add(Me.txtdummy)
        Me.Controls.Add(Me.tlStrpAc)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.qgrdOtherAssignments)
        Me.Name = "frmPAT010"
        Me.Text = "Maintain Other Assignments"
        CType(Me.qgrdOtherAssignments, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.tlStrpAc.ResumeLayout(False)
        Me.tlStrpAc.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents qgrdOtherAssignments As TELTANORSystem.GUI.Controls.TELTANORGridNET
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CancelCloseF12ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmDelete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmAddRow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmPrintScreen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tlStrpAc As System.Windows.Forms.ToolStrip
    Friend WithEvents tlStrpBttnSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlStrpBttnDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlStrpBttnAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlsbReport As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlStrpBttnPrtScreen As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlStrpBttnClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents txtdummy As System.Windows.Forms.TextBox
    Friend WithEvents tsmPrintGrid As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbGridoutput As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsmReport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuClearSettings As System.Windows.Forms.ToolStripMenuItem
End Class
