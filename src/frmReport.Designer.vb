Partial Class frmReport
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReport))
        Me.tlStrpAc = New System.Windows.Forms.ToolStrip()
        Me.tlStrpBttnSave = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpBttnRetrieve = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpBttnClear = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpBttnSubmit = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpBttnPrtScreen = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpBttnClose = New System.Windows.Forms.ToolStripButton()
        Me.tsddClear = New System.Windows.Forms.ToolStripDropDownButton()
        Me.tsbClearTab = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsbClearFiles = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsbClearBenefits = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsbClearOtherAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsbClearOtherSSN = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsbClearOtherAccounts = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsbClearReports = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CancelCloseF12ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewJobScriptToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SavePresetsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RetrievePresetsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearScreenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuClearMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuClearTab = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuClearFiles = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuClearBenefits = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuClearOtherAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuClearOtherSSN = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuClearOtherAccounts = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuClearReports = New System.Windows.Forms.ToolStripMenuItem()
        Me.SubmitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintScreenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowActivePaySchedulesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListPayrollsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.txtfocusdummy = New System.Windows.Forms.TextBox()
        Me.tlStrpAc.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'tlStrpAc
        '
        Me.tlStrpAc.AutoSize = False
        Me.tlStrpAc.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.tlStrpAc.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tlStrpBttnSave, Me.tlStrpBttnRetrieve, Me.tlStrpBttnClear, Me.tlStrpBttnSubmit, Me.tlStrpBttnPrtScreen, Me.tlStrpBttnClose, Me.tsddClear})
        Me.tlStrpAc.Location = New System.Drawing.Point(0, 24)
        Me.tlStrpAc.Name = "tlStrpAc"
        Me.tlStrpAc.Size = New System.Drawing.Size(890, 31)
        Me.tlStrpAc.Stretch = True
        Me.tlStrpAc.TabIndex = 0
        '
        'tlStrpBttnSave
        '
        Me.tlStrpBttnSave.AutoSize = False
        Me.tlStrpBttnSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlStrpBttnSave.Image = CType(resources.GetObject("tlStrpBttnSave.Image"), System.Drawing.Image)
        Me.tlStrpBttnSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlStrpBttnSave.Name = "tlStrpBttnSave"
        Me.tlStrpBttnSave.Size = New System.Drawing.Size(31, 31)
        Me.tlStrpBttnSave.Text = "Save Preset"
        '
        'tlStrpBttnRetrieve
        '
        Me.tlStrpBttnRetrieve.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlStrpBttnRetrieve.Image = CType(resources.GetObject("tlStrpBttnRetrieve.Image"), System.Drawing.Image)
        Me.tlStrpBttnRetrieve.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlStrpBttnRetrieve.Name = "tlStrpBttnRetrieve"
        Me.tlStrpBttnRetrieve.Size = New System.Drawing.Size(28, 28)
        Me.tlStrpBttnRetrieve.Text = "Retrieve Preset"
        '
        'tlStrpBttnClear
        '
        Me.tlStrpBttnClear.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlStrpBttnClear.Image = CType(resources.GetObject("tlStrpBttnClear.Image"), System.Drawing.Image)
        Me.tlStrpBttnClear.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlStrpBttnClear.Name = "tlStrpBttnClear"
        Me.tlStrpBttnClear.Size = New System.Drawing.Size(28, 28)
        Me.tlStrpBttnClear.Text = "ToolStripButton1"
        '
        'tlStrpBttnSubmit
        '
        Me.tlStrpBttnSubmit.AutoSize = False
        Me.tlStrpBttnSubmit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlStrpBttnSubmit.Image = CType(resources.GetObject("tlStrpBttnSubmit.Image"), System.Drawing.Image)
        Me.tlStrpBttnSubmit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlStrpBttnSubmit.Name = "tlStrpBttnSubmit"
        Me.tlStrpBttnSubmit.Size = New System.Drawing.Size(28, 28)
        Me.tlStrpBttnSubmit.Text = "Submit"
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
        'tsddClear
        '
        Me.tsddClear.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbClearTab, Me.tsbClearFiles, Me.tsbClearBenefits, Me.tsbClearOtherAll, Me.tsbClearOtherSSN, Me.tsbClearOtherAccounts, Me.tsbClearReports})
        Me.tsddClear.Image = CType(resources.GetObject("tsddClear.Image"), System.Drawing.Image)
        Me.tsddClear.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsddClear.Name = "tsddClear"
        Me.tsddClear.Size = New System.Drawing.Size(74, 28)
        Me.tsddClear.Text = "Clear:"
        '
        'tsbClearTab
        '
        Me.tsbClearTab.Name = "tsbClearTab"
        Me.tsbClearTab.Size = New System.Drawing.Size(308, 22)
        Me.tsbClearTab.Text = "Clear Tab"
        '
        'tsbClearFiles
        '
        Me.tsbClearFiles.Name = "tsbClearFiles"
        Me.tsbClearFiles.Size = New System.Drawing.Size(308, 22)
        Me.tsbClearFiles.Text = "Clear Files"
        '
        'tsbClearBenefits
        '
        Me.tsbClearBenefits.Name = "tsbClearBenefits"
        Me.tsbClearBenefits.Size = New System.Drawing.Size(308, 22)
        Me.tsbClearBenefits.Text = "Clear Benefits Selection"
        '
        'tsbClearOtherAll
        '
        Me.tsbClearOtherAll.Name = "tsbClearOtherAll"
        Me.tsbClearOtherAll.Size = New System.Drawing.Size(308, 22)
        Me.tsbClearOtherAll.Text = "Clear Other Selections - All"
        '
        'tsbClearOtherSSN
        '
        Me.tsbClearOtherSSN.Name = "tsbClearOtherSSN"
        Me.tsbClearOtherSSN.Size = New System.Drawing.Size(308, 22)
        Me.tsbClearOtherSSN.Text = "Clear Other Selections - District/SSN/EXTREF"
        '
        'tsbClearOtherAccounts
        '
        Me.tsbClearOtherAccounts.Name = "tsbClearOtherAccounts"
        Me.tsbClearOtherAccounts.Size = New System.Drawing.Size(308, 22)
        Me.tsbClearOtherAccounts.Text = "Clear Other Selections - Accounts"
        '
        'tsbClearReports
        '
        Me.tsbClearReports.Name = "tsbClearReports"
        Me.tsbClearReports.Size = New System.Drawing.Size(308, 22)
        Me.tsbClearReports.Text = "Clear Reports"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.OptionsToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(890, 24)
        Me.MenuStrip1.TabIndex = 7
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CancelCloseF12ToolStripMenuItem, Me.ViewJobScriptToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'CancelCloseF12ToolStripMenuItem
        '
        Me.CancelCloseF12ToolStripMenuItem.Name = "CancelCloseF12ToolStripMenuItem"
        Me.CancelCloseF12ToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F12
        Me.CancelCloseF12ToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.CancelCloseF12ToolStripMenuItem.Text = "Cancel/Close"
        '
        'ViewJobScriptToolStripMenuItem
        '
        Me.ViewJobScriptToolStripMenuItem.Name = "ViewJobScriptToolStripMenuItem"
        Me.ViewJobScriptToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.J), System.Windows.Forms.Keys)
        Me.ViewJobScriptToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.ViewJobScriptToolStripMenuItem.Text = "View Job Script "
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SavePresetsToolStripMenuItem, Me.RetrievePresetsToolStripMenuItem, Me.ClearScreenToolStripMenuItem, Me.mnuClearMenu, Me.SubmitToolStripMenuItem, Me.PrintScreenToolStripMenuItem, Me.ShowActivePaySchedulesToolStripMenuItem, Me.ListPayrollsToolStripMenuItem})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.OptionsToolStripMenuItem.Text = "Options"
        '
        'SavePresetsToolStripMenuItem
        '
        Me.SavePresetsToolStripMenuItem.Name = "SavePresetsToolStripMenuItem"
        Me.SavePresetsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.SavePresetsToolStripMenuItem.Size = New System.Drawing.Size(256, 22)
        Me.SavePresetsToolStripMenuItem.Text = "Save Preset"
        '
        'RetrievePresetsToolStripMenuItem
        '
        Me.RetrievePresetsToolStripMenuItem.Name = "RetrievePresetsToolStripMenuItem"
        Me.RetrievePresetsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.RetrievePresetsToolStripMenuItem.Size = New System.Drawing.Size(256, 22)
        Me.RetrievePresetsToolStripMenuItem.Text = "Retrieve Preset"
        '
        'ClearScreenToolStripMenuItem
        '
        Me.ClearScreenToolStripMenuItem.Name = "ClearScreenToolStripMenuItem"
        Me.ClearScreenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.F1), System.Windows.Forms.Keys)
        Me.ClearScreenToolStripMenuItem.Size = New System.Drawing.Size(256, 22)
        Me.ClearScreenToolStripMenuItem.Text = "Clear Screen"
        '
        'mnuClearMenu
        '
        Me.mnuClearMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuClearTab, Me.mnuClearFiles, Me.mnuClearBenefits, Me.mnuClearOtherAll, Me.mnuClearOtherSSN, Me.mnuClearOtherAccounts, Me.mnuClearReports})
        Me.mnuClearMenu.Name = "mnuClearMenu"
        Me.mnuClearMenu.Size = New System.Drawing.Size(256, 22)
        Me.mnuClearMenu.Text = "Clear"
        '
        'mnuClearTab
        '
        Me.mnuClearTab.Name = "mnuClearTab"
        Me.mnuClearTab.Size = New System.Drawing.Size(308, 22)
        Me.mnuClearTab.Text = "Clear Tab"
        '
        'mnuClearFiles
        '
        Me.mnuClearFiles.Name = "mnuClearFiles"
        Me.mnuClearFiles.Size = New System.Drawing.Size(308, 22)
        Me.mnuClearFiles.Text = "Clear Files"
        '
        'mnuClearBenefits
        '
        Me.mnuClearBenefits.Name = "mnuClearBenefits"
        Me.mnuClearBenefits.Size = New System.Drawing.Size(308, 22)
        Me.mnuClearBenefits.Text = "Clear Benefits Selection"
        '
        'mnuClearOtherAll
        '
        Me.mnuClearOtherAll.Name = "mnuClearOtherAll"
        Me.mnuClearOtherAll.Size = New System.Drawing.Size(308, 22)
        Me.mnuClearOtherAll.Text = "Clear Other Selections - All"
        '
        'mnuClearOtherSSN
        '
        Me.mnuClearOtherSSN.Name = "mnuClearOtherSSN"
        Me.mnuClearOtherSSN.Size = New System.Drawing.Size(308, 22)
        Me.mnuClearOtherSSN.Text = "Clear Other Selections - District/SSN/EXTREF"
        '
        'mnuClearOtherAccounts
        '
        Me.mnuClearOtherAccounts.Name = "mnuClearOtherAccounts"
        Me.mnuClearOtherAccounts.Size = New System.Drawing.Size(308, 22)
        Me.mnuClearOtherAccounts.Text = "Clear Other Selections - Accounts"
        '
        'mnuClearReports
        '
        Me.mnuClearReports.Name = "mnuClearReports"
        Me.mnuClearReports.Size = New System.Drawing.Size(308, 22)
        Me.mnuClearReports.Text = "Clear Reports"
        '
        'SubmitToolStripMenuItem
        '
        Me.SubmitToolStripMenuItem.Name = "SubmitToolStripMenuItem"
        Me.SubmitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SubmitToolStripMenuItem.Size = New System.Drawing.Size(256, 22)
        Me.SubmitToolStripMenuItem.Text = "Submit"
        '
        'PrintScreenToolStripMenuItem
        '
        Me.PrintScreenToolStripMenuItem.Name = "PrintScreenToolStripMenuItem"
        Me.PrintScreenToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F11
        Me.PrintScreenToolStripMenuItem.Size = New System.Drawing.Size(256, 22)
        Me.PrintScreenToolStripMenuItem.Text = "Print Screen"
        '
        'ShowActivePaySchedulesToolStripMenuItem
        '
        Me.ShowActivePaySchedulesToolStripMenuItem.Name = "ShowActivePaySchedulesToolStripMenuItem"
        Me.ShowActivePaySchedulesToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.H), System.Windows.Forms.Keys)
        Me.ShowActivePaySchedulesToolStripMenuItem.Size = New System.Drawing.Size(256, 22)
        Me.ShowActivePaySchedulesToolStripMenuItem.Text = "Show Active Pay Schedules"
        Me.ShowActivePaySchedulesToolStripMenuItem.Visible = False
        '
        'ListPayrollsToolStripMenuItem
        '
        Me.ListPayrollsToolStripMenuItem.Name = "ListPayrollsToolStripMenuItem"
        Me.ListPayrollsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.ListPayrollsToolStripMenuItem.Size = New System.Drawing.Size(256, 22)
        Me.ListPayrollsToolStripMenuItem.Text = "List Payrolls"
        Me.ListPayrollsToolStripMenuItem.Visible = False
        '
        'txtfocusdummy
        '
        Me.txtfocusdummy.Location = New System.Drawing.Point(283, 213)
        Me.txtfocusdummy.Name = "txtfocusdummy"
        Me.txtfocusdummy.Size = New System.Drawing.Size(0, 20)
        Me.txtfocusdummy.TabIndex = 8
        Me.txtfocusdummy.TabStop = False
        '
        'frmReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(890, 750)
        Me.Controls.Add(Me.txtfocusdummy)
        Me.Controls.Add(Me.tlStrpAc)
        Me.Controls.Add(Me.MenuStrip1)
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MinimumSize = New System.Drawing.Size(720, 300)
        Me.Name = "frmReport"
        Me.tlStrpAc.ResumeLayout(False)
        Me.tlStrpAc.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tlStrpAc As ToolStrip
    Friend WithEvents tlStrpBttnSave As ToolStripButton
    Friend WithEvents tlStrpBttnSubmit As ToolStripButton
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents tlStrpBttnRetrieve As ToolStripButton
    Friend WithEvents tlStrpBttnClear As ToolStripButton
    Friend WithEvents tlStrpBttnPrtScreen As ToolStripButton
    Friend WithEvents CancelCloseF12ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SavePresetsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RetrievePresetsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ClearScreenToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SubmitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PrintScreenToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents tlStrpBttnClose As ToolStripButton
    Friend WithEvents ViewJobScriptToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ShowActivePaySchedulesToolStripMenuItem As ToolStripMenuItem
End Class
