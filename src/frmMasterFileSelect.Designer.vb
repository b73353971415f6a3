Partial Class frmMasterFileSelect
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMasterFileSelect))
        Me.tlStrpMnItmClear = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tlStrpBttnReturn = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpBttnCancel = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpBttnClear = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpBttnSortByAlpha = New System.Windows.Forms.ToolStripButton()
        Me.tsbSortbyDesc = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpBttnPrtScreen = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpMnItmReturn = New System.Windows.Forms.ToolStripMenuItem()
        Me.tlStrpMnItmSortByAlpha = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tlStrpMnItmPrtScreen = New System.Windows.Forms.ToolStripMenuItem()
        Me.tlStrpMnItmClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.qbttnRemove = New System.Windows.Forms.Button()
        Me.qbttnAdd = New System.Windows.Forms.Button()
        Me.qlstbx9 = New System.Windows.Forms.ListBox()
        Me.qlstbx8 = New System.Windows.Forms.ListBox()
        Me.qlstbx7 = New System.Windows.Forms.ListBox()
        Me.qlstbx6 = New System.Windows.Forms.ListBox()
        Me.qlstbx5 = New System.Windows.Forms.ListBox()
        Me.qlstbx4 = New System.Windows.Forms.ListBox()
        Me.qlstbx3 = New System.Windows.Forms.ListBox()
        Me.qlstbx2 = New System.Windows.Forms.ListBox()
        Me.qlstbx1 = New System.Windows.Forms.ListBox()
        Me.qlstbx0 = New System.Windows.Forms.ListBox()
        Me.qlstBxFrom = New System.Windows.Forms.ListBox()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.qTlStrpSttsLblLv = New System.Windows.Forms.ToolStripStatusLabel()
        Me.qlstbx14 = New System.Windows.Forms.ListBox()
        Me.qlstbx13 = New System.Windows.Forms.ListBox()
        Me.qlstbx12 = New System.Windows.Forms.ListBox()
        Me.qlstbx11 = New System.Windows.Forms.ListBox()
        Me.qlstbx10 = New System.Windows.Forms.ListBox()
        Me.qlstbx15 = New System.Windows.Forms.ListBox()
        Me.qlblLevel20 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblLevel19 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblLevel18 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblLevel17 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblLevel16 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblLevel15 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblLevel14 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblLevel13 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblLevel12 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblLevel11 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblLevel10 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblLevel9 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblLevel8 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblLevel7 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblLevel6 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblColHeading2 = New System.Windows.Forms.Label()
        Me.qlblLevel5 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblLevel4 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblLevel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblLevel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblLevel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlstbx19 = New System.Windows.Forms.ListBox()
        Me.qlstbx18 = New System.Windows.Forms.ListBox()
        Me.qlstbx17 = New System.Windows.Forms.ListBox()
        Me.qlstbx16 = New System.Windows.Forms.ListBox()
        Me.ToolStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'tlStrpMnItmClear
        '
        Me.tlStrpMnItmClear.Name = "tlStrpMnItmClear"
        Me.tlStrpMnItmClear.ShortcutKeys = CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.F1), System.Windows.Forms.Keys)
        Me.tlStrpMnItmClear.Size = New System.Drawing.Size(244, 22)
        Me.tlStrpMnItmClear.Text = "Clear"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tlStrpBttnReturn, Me.tlStrpBttnCancel, Me.tlStrpBttnClear, Me.tlStrpBttnSortByAlpha, Me.tsbSortbyDesc, Me.tlStrpBttnPrtScreen})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(905, 31)
        Me.ToolStrip1.TabIndex = 104
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tlStrpBttnReturn
        '
        Me.tlStrpBttnReturn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlStrpBttnReturn.Image = CType(resources.GetObject("tlStrpBttnReturn.Image"), System.Drawing.Image)
        Me.tlStrpBttnReturn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlStrpBttnReturn.Name = "tlStrpBttnReturn"
        Me.tlStrpBttnReturn.Size = New System.Drawing.Size(28, 28)
        Me.tlStrpBttnReturn.Text = "ToolStripButton1"
        '
        'tlStrpBttnCancel
        '
        Me.tlStrpBttnCancel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlStrpBttnCancel.Image = CType(resources.GetObject("tlStrpBttnCancel.Image"), System.Drawing.Image)
        Me.tlStrpBttnCancel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlStrpBttnCancel.Name = "tlStrpBttnCancel"
        Me.tlStrpBttnCancel.Size = New System.Drawing.Size(28, 28)
        Me.tlStrpBttnCancel.Text = "ToolStripButton1"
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
        'tlStrpBttnSortByAlpha
        '
        Me.tlStrpBttnSortByAlpha.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlStrpBttnSortByAlpha.Image = CType(resources.GetObject("tlStrpBttnSortByAlpha.Image"), System.Drawing.Image)
        Me.tlStrpBttnSortByAlpha.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlStrpBttnSortByAlpha.Name = "tlStrpBttnSortByAlpha"
        Me.tlStrpBttnSortByAlpha.Size = New System.Drawing.Size(28, 28)
        Me.tlStrpBttnSortByAlpha.Text = "ToolStripButton1"
        '
        'tsbSortbyDesc
        '
        Me.tsbSortbyDesc.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbSortbyDesc.Image = CType(resources.GetObject("tsbSortbyDesc.Image"), System.Drawing.Image)
        Me.tsbSortbyDesc.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSortbyDesc.Name = "tsbSortbyDesc"
        Me.tsbSortbyDesc.Size = New System.Drawing.Size(28, 28)
        Me.tsbSortbyDesc.Text = "ToolStripButton1"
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
        'tlStrpMnItmReturn
        '
        Me.tlStrpMnItmReturn.Name = "tlStrpMnItmReturn"
        Me.tlStrpMnItmReturn.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.tlStrpMnItmReturn.Size = New System.Drawing.Size(244, 22)
        Me.tlStrpMnItmReturn.Text = "Return"
        '
        'tlStrpMnItmSortByAlpha
        '
        Me.tlStrpMnItmSortByAlpha.Name = "tlStrpMnItmSortByAlpha"
        Me.tlStrpMnItmSortByAlpha.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.tlStrpMnItmSortByAlpha.Size = New System.Drawing.Size(244, 22)
        Me.tlStrpMnItmSortByAlpha.Text = "Sort By Code"
        '
        'OptionToolStripMenuItem
        '
        Me.OptionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tlStrpMnItmReturn, Me.tlStrpMnItmClear, Me.tlStrpMnItmSortByAlpha, Me.ToolStripMenuItem1, Me.tlStrpMnItmPrtScreen})
        Me.OptionToolStripMenuItem.Name = "OptionToolStripMenuItem"
        Me.OptionToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.OptionToolStripMenuItem.Text = "Options"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.B), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(244, 22)
        Me.ToolStripMenuItem1.Text = "Sort By Description"
        '
        'tlStrpMnItmPrtScreen
        '
        Me.tlStrpMnItmPrtScreen.Name = "tlStrpMnItmPrtScreen"
        Me.tlStrpMnItmPrtScreen.ShortcutKeys = System.Windows.Forms.Keys.F11
        Me.tlStrpMnItmPrtScreen.Size = New System.Drawing.Size(244, 22)
        Me.tlStrpMnItmPrtScreen.Text = "Print Screen"
        '
        'tlStrpMnItmClose
        '
        Me.tlStrpMnItmClose.Name = "tlStrpMnItmClose"
        Me.tlStrpMnItmClose.ShortcutKeys = System.Windows.Forms.Keys.F12
        Me.tlStrpMnItmClose.Size = New System.Drawing.Size(172, 22)
        Me.tlStrpMnItmClose.Text = "Cancel/Close"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tlStrpMnItmClose})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.OptionToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(905, 24)
        Me.MenuStrip1.TabIndex = 103
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'qbttnRemove
        '
        Me.qbttnRemove.Location = New System.Drawing.Point(356, 155)
        Me.qbttnRemove.Name = "qbttnRemove"
        Me.qbttnRemove.Size = New System.Drawing.Size(56, 23)
        Me.qbttnRemove.TabIndex = 102
        Me.qbttnRemove.Text = "Remove"
        Me.qbttnRemove.UseVisualStyleBackColor = True
        '
        'qbttnAdd
        '
        Me.qbttnAdd.Location = New System.Drawing.Point(356, 115)
        Me.qbttnAdd.Name = "qbttnAdd"
        Me.qbttnAdd.Size = New System.Drawing.Size(56, 23)
        Me.qbttnAdd.TabIndex = 101
        Me.qbttnAdd.Text = "Add"
        Me.qbttnAdd.UseVisualStyleBackColor = True
        '
        'qlstbx9
        '
        Me.qlstbx9.Font = New System.Drawing.Font("Courier New", 7.8!)
        Me.qlstbx9.FormattingEnabled = True
        Me.qlstbx9.ItemHeight = 12
        Me.qlstbx9.Location = New System.Drawing.Point(443, 295)
        Me.qlstbx9.Name = "qlstbx9"
        Me.qlstbx9.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.qlstbx9.Size = New System.Drawing.Size(292, 16)
        Me.qlstbx9.TabIndex = 100
        '
        'qlstbx8
        '
        Me.qlstbx8.Font = New System.Drawing.Font("Courier New", 7.8!)
        Me.qlstbx8.FormattingEnabled = True
        Me.qlstbx8.ItemHeight = 12
        Me.qlstbx8.Location = New System.Drawing.Point(443, 275)
        Me.qlstbx8.Name = "qlstbx8"
        Me.qlstbx8.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.qlstbx8.Size = New System.Drawing.Size(292, 16)
        Me.qlstbx8.TabIndex = 99
        '
        'qlstbx7
        '
        Me.qlstbx7.Font = New System.Drawing.Font("Courier New", 7.8!)
        Me.qlstbx7.FormattingEnabled = True
        Me.qlstbx7.ItemHeight = 12
        Me.qlstbx7.Location = New System.Drawing.Point(443, 255)
        Me.qlstbx7.Name = "qlstbx7"
        Me.qlstbx7.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.qlstbx7.Size = New System.Drawing.Size(292, 16)
        Me.qlstbx7.TabIndex = 98
        '
        'qlstbx6
        '
        Me.qlstbx6.Font = New System.Drawing.Font("Courier New", 7.8!)
        Me.qlstbx6.FormattingEnabled = True
        Me.qlstbx6.ItemHeight = 12
        Me.qlstbx6.Location = New System.Drawing.Point(443, 235)
        Me.qlstbx6.Name = "qlstbx6"
        Me.qlstbx6.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.qlstbx6.Size = New System.Drawing.Size(292, 16)
        Me.qlstbx6.TabIndex = 97
        '
        'qlstbx5
        '
        Me.qlstbx5.Font = New System.Drawing.Font("Courier New", 7.8!)
        Me.qlstbx5.FormattingEnabled = True
        Me.qlstbx5.ItemHeight = 12
        Me.qlstbx5.Location = New System.Drawing.Point(443, 215)
        Me.qlstbx5.Name = "qlstbx5"
        Me.qlstbx5.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.qlstbx5.Size = New System.Drawing.Size(292, 16)
        Me.qlstbx5.TabIndex = 96
        '
        'qlstbx4
        '
        Me.qlstbx4.Font = New System.Drawing.Font("Courier New", 7.8!)
        Me.qlstbx4.FormattingEnabled = True
        Me.qlstbx4.ItemHeight = 12
        Me.qlstbx4.Location = New System.Drawing.Point(443, 195)
        Me.qlstbx4.Name = "qlstbx4"
        Me.qlstbx4.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.qlstbx4.Size = New System.Drawing.Size(292, 16)
        Me.qlstbx4.TabIndex = 95
        '
        'qlstbx3
        '
        Me.qlstbx3.Font = New System.Drawing.Font("Courier New", 7.8!)
        Me.qlstbx3.FormattingEnabled = True
        Me.qlstbx3.ItemHeight = 12
        Me.qlstbx3.Location = New System.Drawing.Point(443, 175)
        Me.qlstbx3.Name = "qlstbx3"
        Me.qlstbx3.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.qlstbx3.Size = New System.Drawing.Size(292, 16)
        Me.qlstbx3.TabIndex = 94
        '
        'qlstbx2
        '
        Me.qlstbx2.Font = New System.Drawing.Font("Courier New", 7.8!)
        Me.qlstbx2.FormattingEnabled = True
        Me.qlstbx2.ItemHeight = 12
        Me.qlstbx2.Location = New System.Drawing.Point(443, 155)
        Me.qlstbx2.Name = "qlstbx2"
        Me.qlstbx2.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.qlstbx2.Size = New System.Drawing.Size(292, 16)
        Me.qlstbx2.TabIndex = 93
        '
        'qlstbx1
        '
        Me.qlstbx1.Font = New System.Drawing.Font("Courier New", 7.8!)
        Me.qlstbx1.FormattingEnabled = True
        Me.qlstbx1.ItemHeight = 12
        Me.qlstbx1.Location = New System.Drawing.Point(443, 135)
        Me.qlstbx1.Name = "qlstbx1"
        Me.qlstbx1.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.qlstbx1.Size = New System.Drawing.Size(292, 16)
        Me.qlstbx1.TabIndex = 92
        '
        'qlstbx0
        '
        Me.qlstbx0.Font = New System.Drawing.Font("Courier New", 7.8!)
        Me.qlstbx0.FormattingEnabled = True
        Me.qlstbx0.ItemHeight = 12
        Me.qlstbx0.Location = New System.Drawing.Point(443, 115)
        Me.qlstbx0.Name = "qlstbx0"
        Me.qlstbx0.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.qlstbx0.Size = New System.Drawing.Size(292, 16)
        Me.qlstbx0.TabIndex = 91
        '
        'qlstBxFrom
        '
        Me.qlstBxFrom.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.qlstBxFrom.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qlstBxFrom.FormattingEnabled = True
        Me.qlstBxFrom.ItemHeight = 14
        Me.qlstBxFrom.Location = New System.Drawing.Point(12, 115)
        Me.qlstBxFrom.Name = "qlstBxFrom"
        Me.qlstBxFrom.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.qlstBxFrom.Size = New System.Drawing.Size(292, 466)
        Me.qlstBxFrom.TabIndex = 90
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Dock = System.Windows.Forms.DockStyle.Top
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.qTlStrpSttsLblLv})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 55)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(905, 22)
        Me.StatusStrip1.TabIndex = 106
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'qTlStrpSttsLblLv
        '
        Me.qTlStrpSttsLblLv.ForeColor = System.Drawing.Color.Red
        Me.qTlStrpSttsLblLv.Name = "qTlStrpSttsLblLv"
        Me.qTlStrpSttsLblLv.Size = New System.Drawing.Size(16, 17)
        Me.qTlStrpSttsLblLv.Text = "   "
        '
        'qlstbx14
        '
        Me.qlstbx14.Font = New System.Drawing.Font("Courier New", 7.8!)
        Me.qlstbx14.FormattingEnabled = True
        Me.qlstbx14.ItemHeight = 12
        Me.qlstbx14.Location = New System.Drawing.Point(443, 397)
        Me.qlstbx14.Name = "qlstbx14"
        Me.qlstbx14.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.qlstbx14.Size = New System.Drawing.Size(292, 16)
        Me.qlstbx14.TabIndex = 111
        '
        'qlstbx13
        '
        Me.qlstbx13.Font = New System.Drawing.Font("Courier New", 7.8!)
        Me.qlstbx13.FormattingEnabled = True
        Me.qlstbx13.ItemHeight = 12
        Me.qlstbx13.Location = New System.Drawing.Point(443, 377)
        Me.qlstbx13.Name = "qlstbx13"
        Me.qlstbx13.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.qlstbx13.Size = New System.Drawing.Size(292, 16)
        Me.qlstbx13.TabIndex = 110
        '
        'qlstbx12
        '
        Me.qlstbx12.Font = New System.Drawing.Font("Courier New", 7.8!)
        Me.qlstbx12.FormattingEnabled = True
        Me.qlstbx12.ItemHeight = 12
        Me.qlstbx12.Location = New System.Drawing.Point(443, 357)
        Me.qlstbx12.Name = "qlstbx12"
        Me.qlstbx12.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.qlstbx12.Size = New System.Drawing.Size(292, 16)
        Me.qlstbx12.TabIndex = 109
        '
        'qlstbx11
        '
        Me.qlstbx11.Font = New System.Drawing.Font("Courier New", 7.8!)
        Me.qlstbx11.FormattingEnabled = True
        Me.qlstbx11.ItemHeight = 12
        Me.qlstbx11.Location = New System.Drawing.Point(443, 337)
        Me.qlstbx11.Name = "qlstbx11"
        Me.qlstbx11.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.qlstbx11.Size = New System.Drawing.Size(292, 16)
        Me.qlstbx11.TabIndex = 108
        '
        'qlstbx10
        '
        Me.qlstbx10.Font = New System.Drawing.Font("Courier New", 7.8!)
        Me.qlstbx10.FormattingEnabled = True
        Me.qlstbx10.ItemHeight = 12
        Me.qlstbx10.Location = New System.Drawing.Point(443, 317)
        Me.qlstbx10.Name = "qlstbx10"
        Me.qlstbx10.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.qlstbx10.Size = New System.Drawing.Size(292, 16)
        Me.qlstbx10.TabIndex = 107
        '
        'qlstbx15
        '
        Me.qlstbx15.Font = New System.Drawing.Font("Courier New", 7.8!)
        Me.qlstbx15.FormattingEnabled = True
        Me.qlstbx15.ItemHeight = 12
        Me.qlstbx15.Location = New System.Drawing.Point(443, 419)
        Me.qlstbx15.Name = "qlstbx15"
        Me.qlstbx15.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.qlstbx15.Size = New System.Drawing.Size(292, 16)
        Me.qlstbx15.TabIndex = 112
        '
        'qlblLevel20
        '
        Me.qlblLevel20.AutoSize = True
        Me.qlblLevel20.BorderColor = System.Drawing.Color.Blue
        Me.qlblLevel20.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblLevel20.BorderWidth = 1.3!
        Me.qlblLevel20.Location = New System.Drawing.Point(753, 501)
        Me.qlblLevel20.Name = "qlblLevel20"
        Me.qlblLevel20.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblLevel20.Size = New System.Drawing.Size(57, 13)
        Me.qlblLevel20.TabIndex = 200
        Me.qlblLevel20.Text = "TeltanorLabel5"
        Me.qlblLevel20.WillDrawBorder = True
        '
        'qlblLevel19
        '
        Me.qlblLevel19.AutoSize = True
        Me.qlblLevel19.BorderColor = System.Drawing.Color.Blue
        Me.qlblLevel19.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblLevel19.BorderWidth = 1.3!
        Me.qlblLevel19.Location = New System.Drawing.Point(754, 481)
        Me.qlblLevel19.Name = "qlblLevel19"
        Me.qlblLevel19.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblLevel19.Size = New System.Drawing.Size(57, 13)
        Me.qlblLevel19.TabIndex = 199
        Me.qlblLevel19.Text = "TeltanorLabel4"
        Me.qlblLevel19.WillDrawBorder = True
        '
        'qlblLevel18
        '
        Me.qlblLevel18.AutoSize = True
        Me.qlblLevel18.BorderColor = System.Drawing.Color.Blue
        Me.qlblLevel18.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblLevel18.BorderWidth = 1.3!
        Me.qlblLevel18.Location = New System.Drawing.Point(754, 461)
        Me.qlblLevel18.Name = "qlblLevel18"
        Me.qlblLevel18.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblLevel18.Size = New System.Drawing.Size(57, 13)
        Me.qlblLevel18.TabIndex = 198
        Me.qlblLevel18.Text = "TeltanorLabel3"
        Me.qlblLevel18.WillDrawBorder = True
        '
        'qlblLevel17
        '
        Me.qlblLevel17.AutoSize = True
        Me.qlblLevel17.BorderColor = System.Drawing.Color.Blue
        Me.qlblLevel17.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblLevel17.BorderWidth = 1.3!
        Me.qlblLevel17.Location = New System.Drawing.Point(753, 441)
        Me.qlblLevel17.Name = "qlblLevel17"
        Me.qlblLevel17.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblLevel17.Size = New System.Drawing.Size(57, 13)
        Me.qlblLevel17.TabIndex = 197
        Me.qlblLevel17.Text = "TeltanorLabel2"
        Me.qlblLevel17.WillDrawBorder = True
        '
        'qlblLevel16
        '
        Me.qlblLevel16.AutoSize = True
        Me.qlblLevel16.BorderColor = System.Drawing.Color.Blue
        Me.qlblLevel16.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblLevel16.BorderWidth = 1.3!
        Me.qlblLevel16.Location = New System.Drawing.Point(754, 419)
        Me.qlblLevel16.Name = "qlblLevel16"
        Me.qlblLevel16.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblLevel16.Size = New System.Drawing.Size(57, 13)
        Me.qlblLevel16.TabIndex = 196
        Me.qlblLevel16.Text = "TeltanorLabel1"
        Me.qlblLevel16.WillDrawBorder = True
        '
        'qlblLevel15
        '
        Me.qlblLevel15.AutoSize = True
        Me.qlblLevel15.BorderColor = System.Drawing.Color.Blue
        Me.qlblLevel15.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblLevel15.BorderWidth = 1.3!
        Me.qlblLevel15.Location = New System.Drawing.Point(754, 397)
        Me.qlblLevel15.Name = "qlblLevel15"
        Me.qlblLevel15.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblLevel15.Size = New System.Drawing.Size(57, 13)
        Me.qlblLevel15.TabIndex = 190
        Me.qlblLevel15.Text = "TeltanorLabel5"
        Me.qlblLevel15.WillDrawBorder = True
        '
        'qlblLevel14
        '
        Me.qlblLevel14.AutoSize = True
        Me.qlblLevel14.BorderColor = System.Drawing.Color.Blue
        Me.qlblLevel14.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblLevel14.BorderWidth = 1.3!
        Me.qlblLevel14.Location = New System.Drawing.Point(754, 377)
        Me.qlblLevel14.Name = "qlblLevel14"
        Me.qlblLevel14.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblLevel14.Size = New System.Drawing.Size(57, 13)
        Me.qlblLevel14.TabIndex = 189
        Me.qlblLevel14.Text = "TeltanorLabel4"
        Me.qlblLevel14.WillDrawBorder = True
        '
        'qlblLevel13
        '
        Me.qlblLevel13.AutoSize = True
        Me.qlblLevel13.BorderColor = System.Drawing.Color.Blue
        Me.qlblLevel13.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblLevel13.BorderWidth = 1.3!
        Me.qlblLevel13.Location = New System.Drawing.Point(754, 357)
        Me.qlblLevel13.Name = "qlblLevel13"
        Me.qlblLevel13.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblLevel13.Size = New System.Drawing.Size(57, 13)
        Me.qlblLevel13.TabIndex = 188
        Me.qlblLevel13.Text = "TeltanorLabel3"
        Me.qlblLevel13.WillDrawBorder = True
        '
        'qlblLevel12
        '
        Me.qlblLevel12.AutoSize = True
        Me.qlblLevel12.BorderColor = System.Drawing.Color.Blue
        Me.qlblLevel12.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblLevel12.BorderWidth = 1.3!
        Me.qlblLevel12.Location = New System.Drawing.Point(754, 337)
        Me.qlblLevel12.Name = "qlblLevel12"
        Me.qlblLevel12.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblLevel12.Size = New System.Drawing.Size(57, 13)
        Me.qlblLevel12.TabIndex = 187
        Me.qlblLevel12.Text = "TeltanorLabel2"
        Me.qlblLevel12.WillDrawBorder = True
        '
        'qlblLevel11
        '
        Me.qlblLevel11.AutoSize = True
        Me.qlblLevel11.BorderColor = System.Drawing.Color.Blue
        Me.qlblLevel11.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblLevel11.BorderWidth = 1.3!
        Me.qlblLevel11.Location = New System.Drawing.Point(754, 317)
        Me.qlblLevel11.Name = "qlblLevel11"
        Me.qlblLevel11.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblLevel11.Size = New System.Drawing.Size(57, 13)
        Me.qlblLevel11.TabIndex = 186
        Me.qlblLevel11.Text = "TeltanorLabel1"
        Me.qlblLevel11.WillDrawBorder = True
        '
        'qlblLevel10
        '
        Me.qlblLevel10.AutoSize = True
        Me.qlblLevel10.BorderColor = System.Drawing.Color.Blue
        Me.qlblLevel10.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblLevel10.BorderWidth = 1.3!
        Me.qlblLevel10.Location = New System.Drawing.Point(754, 295)
        Me.qlblLevel10.Name = "qlblLevel10"
        Me.qlblLevel10.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblLevel10.Size = New System.Drawing.Size(57, 13)
        Me.qlblLevel10.TabIndex = 170
        Me.qlblLevel10.Text = "TeltanorLabel5"
        Me.qlblLevel10.WillDrawBorder = True
        '
        'qlblLevel9
        '
        Me.qlblLevel9.AutoSize = True
        Me.qlblLevel9.BorderColor = System.Drawing.Color.Blue
        Me.qlblLevel9.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblLevel9.BorderWidth = 1.3!
        Me.qlblLevel9.Location = New System.Drawing.Point(754, 275)
        Me.qlblLevel9.Name = "qlblLevel9"
        Me.qlblLevel9.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblLevel9.Size = New System.Drawing.Size(57, 13)
        Me.qlblLevel9.TabIndex = 169
        Me.qlblLevel9.Text = "TeltanorLabel4"
        Me.qlblLevel9.WillDrawBorder = True
        '
        'qlblLevel8
        '
        Me.qlblLevel8.AutoSize = True
        Me.qlblLevel8.BorderColor = System.Drawing.Color.Blue
        Me.qlblLevel8.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblLevel8.BorderWidth = 1.3!
        Me.qlblLevel8.Location = New System.Drawing.Point(754, 255)
        Me.qlblLevel8.Name = "qlblLevel8"
        Me.qlblLevel8.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblLevel8.Size = New System.Drawing.Size(57, 13)
        Me.qlblLevel8.TabIndex = 168
        Me.qlblLevel8.Text = "TeltanorLabel3"
        Me.qlblLevel8.WillDrawBorder = True
        '
        'qlblLevel7
        '
        Me.qlblLevel7.AutoSize = True
        Me.qlblLevel7.BorderColor = System.Drawing.Color.Blue
        Me.qlblLevel7.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblLevel7.BorderWidth = 1.3!
        Me.qlblLevel7.Location = New System.Drawing.Point(754, 235)
        Me.qlblLevel7.Name = "qlblLevel7"
        Me.qlblLevel7.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblLevel7.Size = New System.Drawing.Size(57, 13)
        Me.qlblLevel7.TabIndex = 167
        Me.qlblLevel7.Text = "TeltanorLabel2"
        Me.qlblLevel7.WillDrawBorder = True
        '
        'qlblLevel6
        '
        Me.qlblLevel6.AutoSize = True
        Me.qlblLevel6.BorderColor = System.Drawing.Color.Blue
        Me.qlblLevel6.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblLevel6.BorderWidth = 1.3!
        Me.qlblLevel6.Location = New System.Drawing.Point(754, 215)
        Me.qlblLevel6.Name = "qlblLevel6"
        Me.qlblLevel6.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblLevel6.Size = New System.Drawing.Size(57, 13)
        Me.qlblLevel6.TabIndex = 166
        Me.qlblLevel6.Text = "TeltanorLabel1"
        Me.qlblLevel6.WillDrawBorder = True
        '
        'qlblColHeading2
        '
        Me.qlblColHeading2.AutoSize = True
        Me.qlblColHeading2.Location = New System.Drawing.Point(754, 97)
        Me.qlblColHeading2.Name = "qlblColHeading2"
        Me.qlblColHeading2.Size = New System.Drawing.Size(56, 13)
        Me.qlblColHeading2.TabIndex = 160
        Me.qlblColHeading2.Text = "Plan Code"
        '
        'qlblLevel5
        '
        Me.qlblLevel5.AutoSize = True
        Me.qlblLevel5.BorderColor = System.Drawing.Color.Blue
        Me.qlblLevel5.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblLevel5.BorderWidth = 1.3!
        Me.qlblLevel5.Location = New System.Drawing.Point(754, 195)
        Me.qlblLevel5.Name = "qlblLevel5"
        Me.qlblLevel5.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblLevel5.Size = New System.Drawing.Size(57, 13)
        Me.qlblLevel5.TabIndex = 159
        Me.qlblLevel5.Text = "TeltanorLabel5"
        Me.qlblLevel5.WillDrawBorder = True
        '
        'qlblLevel4
        '
        Me.qlblLevel4.AutoSize = True
        Me.qlblLevel4.BorderColor = System.Drawing.Color.Blue
        Me.qlblLevel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblLevel4.BorderWidth = 1.3!
        Me.qlblLevel4.Location = New System.Drawing.Point(753, 175)
        Me.qlblLevel4.Name = "qlblLevel4"
        Me.qlblLevel4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblLevel4.Size = New System.Drawing.Size(57, 13)
        Me.qlblLevel4.TabIndex = 158
        Me.qlblLevel4.Text = "TeltanorLabel4"
        Me.qlblLevel4.WillDrawBorder = True
        '
        'qlblLevel3
        '
        Me.qlblLevel3.AutoSize = True
        Me.qlblLevel3.BorderColor = System.Drawing.Color.Blue
        Me.qlblLevel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblLevel3.BorderWidth = 1.3!
        Me.qlblLevel3.Location = New System.Drawing.Point(754, 155)
        Me.qlblLevel3.Name = "qlblLevel3"
        Me.qlblLevel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblLevel3.Size = New System.Drawing.Size(57, 13)
        Me.qlblLevel3.TabIndex = 157
        Me.qlblLevel3.Text = "TeltanorLabel3"
        Me.qlblLevel3.WillDrawBorder = True
        '
        'qlblLevel2
        '
        Me.qlblLevel2.AutoSize = True
        Me.qlblLevel2.BorderColor = System.Drawing.Color.Blue
        Me.qlblLevel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblLevel2.BorderWidth = 1.3!
        Me.qlblLevel2.Location = New System.Drawing.Point(754, 135)
        Me.qlblLevel2.Name = "qlblLevel2"
        Me.qlblLevel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblLevel2.Size = New System.Drawing.Size(57, 13)
        Me.qlblLevel2.TabIndex = 156
        Me.qlblLevel2.Text = "TeltanorLabel2"
        Me.qlblLevel2.WillDrawBorder = True
        '
        'qlblLevel1
        '
        Me.qlblLevel1.AutoSize = True
        Me.qlblLevel1.BorderColor = System.Drawing.Color.Blue
        Me.qlblLevel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblLevel1.BorderWidth = 1.3!
        Me.qlblLevel1.Location = New System.Drawing.Point(754, 115)
        Me.qlblLevel1.Name = "qlblLevel1"
        Me.qlblLevel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblLevel1.Size = New System.Drawing.Size(57, 13)
        Me.qlblLevel1.TabIndex = 155
        Me.qlblLevel1.Text = "TeltanorLabel1"
        Me.qlblLevel1.WillDrawBorder = True
        '
        'qlstbx19
        '
        Me.qlstbx19.Font = New System.Drawing.Font("Courier New", 7.8!)
        Me.qlstbx19.FormattingEnabled = True
        Me.qlstbx19.ItemHeight = 12
        Me.qlstbx19.Location = New System.Drawing.Point(443, 501)
        Me.qlstbx19.Name = "qlstbx19"
        Me.qlstbx19.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.qlstbx19.Size = New System.Drawing.Size(292, 16)
        Me.qlstbx19.TabIndex = 204
        '
        'qlstbx18
        '
        Me.qlstbx18.Font = New System.Drawing.Font("Courier New", 7.8!)
        Me.qlstbx18.FormattingEnabled = True
        Me.qlstbx18.ItemHeight = 12
        Me.qlstbx18.Location = New System.Drawing.Point(443, 481)
        Me.qlstbx18.Name = "qlstbx18"
        Me.qlstbx18.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.qlstbx18.Size = New System.Drawing.Size(292, 16)
        Me.qlstbx18.TabIndex = 203
        '
        'qlstbx17
        '
        Me.qlstbx17.Font = New System.Drawing.Font("Courier New", 7.8!)
        Me.qlstbx17.FormattingEnabled = True
        Me.qlstbx17.ItemHeight = 12
        Me.qlstbx17.Location = New System.Drawing.Point(443, 461)
        Me.qlstbx17.Name = "qlstbx17"
        Me.qlstbx17.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.qlstbx17.Size = New System.Drawing.Size(292, 16)
        Me.qlstbx17.TabIndex = 202
        '
        'qlstbx16
        '
        Me.qlstbx16.Font = New System.Drawing.Font("Courier New", 7.8!)
        Me.qlstbx16.FormattingEnabled = True
        Me.qlstbx16.ItemHeight = 12
        Me.qlstbx16.Location = New System.Drawing.Point(443, 441)
        Me.qlstbx16.Name = "qlstbx16"
        Me.qlstbx16.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.qlstbx16.Size = New System.Drawing.Size(292, 16)
        Me.qlstbx16.TabIndex = 201
        '
        'frmMasterFileSelect
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(905, 641)
        Me.Controls.Add(Me.qlstbx19)
        Me.Controls.Add(Me.qlstbx18)
        Me.Controls.Add(Me.qlstbx17)
        Me.Controls.Add(Me.qlstbx16)
        Me.Controls.Add(Me.qlblLevel20)
        Me.Controls.Add(Me.qlblLevel19)
        Me.Controls.Add(Me.qlblLevel18)
        Me.Controls.Add(Me.qlblLevel17)
        Me.Controls.Add(Me.qlblLevel16)
        Me.Controls.Add(Me.qlblLevel15)
        Me.Controls.Add(Me.qlblLevel14)
        Me.Controls.Add(Me.qlblLevel13)
        Me.Controls.Add(Me.qlblLevel12)
        Me.Controls.Add(Me.qlblLevel11)
        Me.Controls.Add(Me.qlblLevel10)
        Me.Controls.Add(Me.qlblLevel9)
        Me.Controls.Add(Me.qlblLevel8)
        Me.Controls.Add(Me.qlblLevel7)
        Me.Controls.Add(Me.qlblLevel6)
        Me.Controls.Add(Me.qlblColHeading2)
        Me.Controls.Add(Me.qlblLevel5)
        Me.Controls.Add(Me.qlblLevel4)
        Me.Controls.Add(Me.qlblLevel3)
        Me.Controls.Add(Me.qlblLevel2)
        Me.Controls.Add(Me.qlblLevel1)
        Me.Controls.Add(Me.qlstbx15)
        Me.Controls.Add(Me.qlstbx14)
        Me.Controls.Add(Me.qlstbx13)
        Me.Controls.Add(Me.qlstbx12)
        Me.Controls.Add(Me.qlstbx11)
        Me.Controls.Add(Me.qlstbx10)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.qbttnRemove)
        Me.Controls.Add(Me.qbttnAdd)
        Me.Controls.Add(Me.qlstbx9)
        Me.Controls.Add(Me.qlstbx8)
        Me.Controls.Add(Me.qlstbx7)
        Me.Controls.Add(Me.qlstbx6)
        Me.Controls.Add(Me.qlstbx5)
        Me.Controls.Add(Me.qlstbx4)
        Me.Controls.Add(Me.qlstbx3)
        Me.Controls.Add(Me.qlstbx2)
        Me.Controls.Add(Me.qlstbx1)
        Me.Controls.Add(Me.qlstbx0)
        Me.Controls.Add(Me.qlstBxFrom)
        Me.Name = "frmMasterFileSelect"
        Me.Text = "frmMasterFileSelect"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
