Partial Class frmBenefitsMgmt
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBenefitsMgmt))
    Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
    Me.qTlStrpSttsLblLv = New System.Windows.Forms.ToolStripStatusLabel()
    Me.tlStrpBttnPrtScreen = New System.Windows.Forms.ToolStripButton()
    Me.qbttnRemove = New System.Windows.Forms.Button()
    Me.qbttnAdd = New System.Windows.Forms.Button()
    Me.qlstbx9 = New System.Windows.Forms.ListBox()
    Me.qlstbx8 = New System.Windows.Forms.ListBox()
    Me.qlstbx7 = New System.Windows.Forms.ListBox()
    Me.qlstbx6 = New System.Windows.Forms.ListBox()
    Me.qlstbx5 = New System.Windows.Forms.ListBox()
    Me.qlstbx4 = New System.Windows.Forms.ListBox()
    Me.tlStrpBttnSortByAlpha = New System.Windows.Forms.ToolStripButton()
    Me.qlstbx3 = New System.Windows.Forms.ListBox()
    Me.qlstbx2 = New System.Windows.Forms.ListBox()
    Me.qlstbx1 = New System.Windows.Forms.ListBox()
    Me.qlstbx0 = New System.Windows.Forms.ListBox()
    Me.qlstBxFrom = New System.Windows.Forms.ListBox()
    Me.stStatus = New System.Windows.Forms.StatusStrip()
    Me.tslUserSec = New System.Windows.Forms.ToolStripStatusLabel()
    Me.tslInfo = New System.Windows.Forms.ToolStripStatusLabel()
    Me.tslDate = New System.Windows.Forms.ToolStripStatusLabel()
    Me.tslTime = New System.Windows.Forms.ToolStripStatusLabel()
    Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
    Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.tlStrpMnItmClose = New System.Windows.Forms.ToolStripMenuItem()
    Me.OptionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
    Me.tlStrpMnItmReturn = New System.Windows.Forms.ToolStripMenuItem()
    Me.tlStrpMnItmClear = New System.Windows.Forms.ToolStripMenuItem()
    Me.tlStrpMnItmSortByAlpha = New System.Windows.Forms.ToolStripMenuItem()
    Me.tlStrpMnItmPrtScreen = New System.Windows.Forms.ToolStripMenuItem()
    Me.tlStrpBttnClear = New System.Windows.Forms.ToolStripButton()
    Me.tlStrpBttnReturn = New System.Windows.Forms.ToolStripButton()
    Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
    Me.tlStrpBttnCancel = New System.Windows.Forms.ToolStripButton()
    Me.qlblPlan1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
    Me.qlblPlan2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
    Me.qlblPlan3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
    Me.qlblPlan4 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
    Me.qlblPlan5 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
    Me.qlblColHeading = New System.Windows.Forms.Label()
    Me.qlblColHeading2 = New System.Windows.Forms.Label()
    Me.qlblLevel5 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
    Me.qlblLevel4 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
    Me.qlblLevel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
    Me.qlblLevel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
    Me.qlblLevel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
    Me.qlblPlan10 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
    Me.qlblPlan9 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
    Me.qlblPlan8 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
    Me.qlblPlan7 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
    Me.qlblPlan6 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
    Me.qlblLevel10 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
    Me.qlblLevel9 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
    Me.qlblLevel8 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
    Me.qlblLevel7 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
    Me.qlblLevel6 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
    Me.qlblLevel20 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
    Me.qlblLevel19 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
    Me.qlblLevel18 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
    Me.qlblLevel17 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
    Me.qlblLevel16 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
    Me.qlblPlan20 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
    Me.qlblPlan19 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
    Me.qlblPlan18 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
    Me.qlblPlan17 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
    Me.qlblPlan16 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
    Me.qlblLevel15 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
    Me.qlblLevel14 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
    Me.qlblLevel13 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
    Me.qlblLevel12 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
    Me.qlblLevel11 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
    Me.qlblPlan15 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
    Me.qlblPlan14 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
    Me.qlblPlan13 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
    Me.qlblPlan12 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
    Me.qlblPlan11 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
    Me.qlstbx19 = New System.Windows.Forms.ListBox()
    Me.qlstbx18 = New System.Windows.Forms.ListBox()
    Me.qlstbx17 = New System.Windows.Forms.ListBox()
    Me.qlstbx16 = New System.Windows.Forms.ListBox()
    Me.qlstbx15 = New System.Windows.Forms.ListBox()
    Me.qlstbx14 = New System.Windows.Forms.ListBox()
    Me.qlstbx13 = New System.Windows.Forms.ListBox()
    Me.qlstbx12 = New System.Windows.Forms.ListBox()
    Me.qlstbx11 = New System.Windows.Forms.ListBox()
    Me.qlstbx10 = New System.Windows.Forms.ListBox()
    Me.StatusStrip1.SuspendLayout
    Me.stStatus.SuspendLayout
    Me.MenuStrip1.SuspendLayout
    Me.ToolStrip1.SuspendLayout
    Me.SuspendLayout
    '
    'StatusStrip1
    '
    Me.StatusStrip1.Dock = System.Windows.Forms.DockStyle.Top
    Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.qTlStrpSttsLblLv})
    Me.StatusStrip1.Location = New System.Drawing.Point(0, 55)
    Me.StatusStrip1.Name = "StatusStrip1"
    Me.StatusStrip1.Size = New System.Drawing.Size(676, 22)
    Me.StatusStrip1.TabIndex = 86
    Me.StatusStrip1.Text = "StatusStrip1"
    '
    'qTlStrpSttsLblLv
    '
    Me.qTlStrpSttsLblLv.ForeColor = System.Drawing.Color.Red
    Me.qTlStrpSttsLblLv.Name = "qTlStrpSttsLblLv"
    Me.qTlStrpSttsLblLv.Size = New System.Drawing.Size(16, 17)
    Me.qTlStrpSttsLblLv.Text = "   "
    '
    'tlStrpBttnPrtScreen
    '
    Me.tlStrpBttnPrtScreen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.tlStrpBttnPrtScreen.Image = CType(resources.GetObject("tlStrpBttnPrtScreen.Image"),System.Drawing.Image)
    Me.tlStrpBttnPrtScreen.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.tlStrpBttnPrtScreen.Name = "tlStrpBttnPrtScreen"
    Me.tlStrpBttnPrtScreen.Size = New System.Drawing.Size(28, 28)
    Me.tlStrpBttnPrtScreen.Text = "ToolStripButton1"
    '
    'qbttnRemove
    '
    Me.qbttnRemove.Location = New System.Drawing.Point(272, 157)
    Me.qbttnRemove.Name = "qbttnRemove"
    Me.qbttnRemove.Size = New System.Drawing.Size(56, 23)
    Me.qbttnRemove.TabIndex = 85
    Me.qbttnRemove.Text = "Remove"
    Me.qbttnRemove.UseVisualStyleBackColor = true
    '
    'qbttnAdd
    '
    Me.qbttnAdd.Location = New System.Drawing.Point(272, 117)
    Me.qbttnAdd.Name = "qbttnAdd"
    Me.qbttnAdd.Size = New System.Drawing.Size(56, 23)
    Me.qbttnAdd.TabIndex = 84
    Me.qbttnAdd.Text = "Add"
    Me.qbttnAdd.UseVisualStyleBackColor = true
    '
    'qlstbx9
    '
    Me.qlstbx9.Font = New System.Drawing.Font("Courier New", 7.8!)
    Me.qlstbx9.FormattingEnabled = true
    Me.qlstbx9.ItemHeight = 12
    Me.qlstbx9.Location = New System.Drawing.Point(371, 297)
    Me.qlstbx9.Name = "qlstbx9"
    Me.qlstbx9.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
    Me.qlstbx9.Size = New System.Drawing.Size(182, 16)
    Me.qlstbx9.TabIndex = 83
    '
    'qlstbx8
    '
    Me.qlstbx8.Font = New System.Drawing.Font("Courier New", 7.8!)
    Me.qlstbx8.FormattingEnabled = true
    Me.qlstbx8.ItemHeight = 12
    Me.qlstbx8.Location = New System.Drawing.Point(371, 277)
    Me.qlstbx8.Name = "qlstbx8"
    Me.qlstbx8.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
    Me.qlstbx8.Size = New System.Drawing.Size(182, 16)
    Me.qlstbx8.TabIndex = 82
    '
    'qlstbx7
    '
    Me.qlstbx7.Font = New System.Drawing.Font("Courier New", 7.8!)
    Me.qlstbx7.FormattingEnabled = true
    Me.qlstbx7.ItemHeight = 12
    Me.qlstbx7.Location = New System.Drawing.Point(371, 257)
    Me.qlstbx7.Name = "qlstbx7"
    Me.qlstbx7.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
    Me.qlstbx7.Size = New System.Drawing.Size(182, 16)
    Me.qlstbx7.TabIndex = 81
    '
    'qlstbx6
    '
    Me.qlstbx6.Font = New System.Drawing.Font("Courier New", 7.8!)
    Me.qlstbx6.FormattingEnabled = true
    Me.qlstbx6.ItemHeight = 12
    Me.qlstbx6.Location = New System.Drawing.Point(371, 237)
    Me.qlstbx6.Name = "qlstbx6"
    Me.qlstbx6.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
    Me.qlstbx6.Size = New System.Drawing.Size(182, 16)
    Me.qlstbx6.TabIndex = 80
    '
    'qlstbx5
    '
    Me.qlstbx5.Font = New System.Drawing.Font("Courier New", 7.8!)
    Me.qlstbx5.FormattingEnabled = true
    Me.qlstbx5.ItemHeight = 12
    Me.qlstbx5.Location = New System.Drawing.Point(371, 217)
    Me.qlstbx5.Name = "qlstbx5"
    Me.qlstbx5.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
    Me.qlstbx5.Size = New System.Drawing.Size(182, 16)
    Me.qlstbx5.TabIndex = 79
    '
    'qlstbx4
    '
    Me.qlstbx4.Font = New System.Drawing.Font("Courier New", 7.8!)
    Me.qlstbx4.FormattingEnabled = true
    Me.qlstbx4.ItemHeight = 12
    Me.qlstbx4.Location = New System.Drawing.Point(371, 197)
    Me.qlstbx4.Name = "qlstbx4"
    Me.qlstbx4.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
    Me.qlstbx4.Size = New System.Drawing.Size(182, 16)
    Me.qlstbx4.TabIndex = 78
    '
    'tlStrpBttnSortByAlpha
    '
    Me.tlStrpBttnSortByAlpha.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.tlStrpBttnSortByAlpha.Image = CType(resources.GetObject("tlStrpBttnSortByAlpha.Image"),System.Drawing.Image)
    Me.tlStrpBttnSortByAlpha.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.tlStrpBttnSortByAlpha.Name = "tlStrpBttnSortByAlpha"
    Me.tlStrpBttnSortByAlpha.Size = New System.Drawing.Size(28, 28)
    Me.tlStrpBttnSortByAlpha.Text = "ToolStripButton1"
    '
    'qlstbx3
    '
    Me.qlstbx3.Font = New System.Drawing.Font("Courier New", 7.8!)
    Me.qlstbx3.FormattingEnabled = true
    Me.qlstbx3.ItemHeight = 12
    Me.qlstbx3.Location = New System.Drawing.Point(371, 177)
    Me.qlstbx3.Name = "qlstbx3"
    Me.qlstbx3.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
    Me.qlstbx3.Size = New System.Drawing.Size(182, 16)
    Me.qlstbx3.TabIndex = 77
    '
    'qlstbx2
    '
    Me.qlstbx2.Font = New System.Drawing.Font("Courier New", 7.8!)
    Me.qlstbx2.FormattingEnabled = true
    Me.qlstbx2.ItemHeight = 12
    Me.qlstbx2.Location = New System.Drawing.Point(371, 157)
    Me.qlstbx2.Name = "qlstbx2"
    Me.qlstbx2.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
    Me.qlstbx2.Size = New System.Drawing.Size(182, 16)
    Me.qlstbx2.TabIndex = 76
    '
    'qlstbx1
    '
    Me.qlstbx1.Font = New System.Drawing.Font("Courier New", 7.8!)
    Me.qlstbx1.FormattingEnabled = true
    Me.qlstbx1.ItemHeight = 12
    Me.qlstbx1.Location = New System.Drawing.Point(371, 137)
    Me.qlstbx1.Name = "qlstbx1"
    Me.qlstbx1.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
    Me.qlstbx1.Size = New System.Drawing.Size(182, 16)
    Me.qlstbx1.TabIndex = 75
    '
    'qlstbx0
    '
    Me.qlstbx0.Font = New System.Drawing.Font("Courier New", 7.8!)
    Me.qlstbx0.FormattingEnabled = true
    Me.qlstbx0.ItemHeight = 12
    Me.qlstbx0.Location = New System.Drawing.Point(371, 117)
    Me.qlstbx0.Name = "qlstbx0"
    Me.qlstbx0.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
    Me.qlstbx0.Size = New System.Drawing.Size(182, 16)
    Me.qlstbx0.TabIndex = 74
    '
    'qlstBxFrom
    '
    Me.qlstBxFrom.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    Me.qlstBxFrom.FormattingEnabled = true
    Me.qlstBxFrom.ItemHeight = 14
    Me.qlstBxFrom.Location = New System.Drawing.Point(40, 115)
    Me.qlstBxFrom.Name = "qlstBxFrom"
    Me.qlstBxFrom.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
    Me.qlstBxFrom.Size = New System.Drawing.Size(182, 382)
    Me.qlstBxFrom.Sorted = true
    Me.qlstBxFrom.TabIndex = 73
    '
    'stStatus
    '
    Me.stStatus.ImageScalingSize = New System.Drawing.Size(24, 24)
    Me.stStatus.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tslUserSec, Me.tslInfo, Me.tslDate, Me.tslTime})
    Me.stStatus.Location = New System.Drawing.Point(0, 619)
    Me.stStatus.Name = "stStatus"
    Me.stStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.stStatus.ShowItemToolTips = true
    Me.stStatus.Size = New System.Drawing.Size(676, 22)
    Me.stStatus.SizingGrip = false
    Me.stStatus.TabIndex = 70
    Me.stStatus.Text = "StatusStrip1"
    '
    'tslUserSec
    '
    Me.tslUserSec.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top)  _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right)  _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom),System.Windows.Forms.ToolStripStatusLabelBorderSides)
    Me.tslUserSec.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
    Me.tslUserSec.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
    Me.tslUserSec.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    Me.tslUserSec.Name = "tslUserSec"
    Me.tslUserSec.Size = New System.Drawing.Size(253, 17)
    Me.tslUserSec.Spring = true
    Me.tslUserSec.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.tslUserSec.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
    '
    'tslInfo
    '
    Me.tslInfo.BackColor = System.Drawing.Color.Red
    Me.tslInfo.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top)  _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right)  _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom),System.Windows.Forms.ToolStripStatusLabelBorderSides)
    Me.tslInfo.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
    Me.tslInfo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
    Me.tslInfo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    Me.tslInfo.Name = "tslInfo"
    Me.tslInfo.Size = New System.Drawing.Size(136, 17)
    Me.tslInfo.Text = "ToolStripStatusLabel2"
    '
    'tslDate
    '
    Me.tslDate.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top)  _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right)  _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom),System.Windows.Forms.ToolStripStatusLabelBorderSides)
    Me.tslDate.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
    Me.tslDate.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
    Me.tslDate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    Me.tslDate.Name = "tslDate"
    Me.tslDate.Size = New System.Drawing.Size(136, 17)
    Me.tslDate.Text = "ToolStripStatusLabel1"
    '
    'tslTime
    '
    Me.tslTime.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top)  _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right)  _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom),System.Windows.Forms.ToolStripStatusLabelBorderSides)
    Me.tslTime.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
    Me.tslTime.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
    Me.tslTime.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
    Me.tslTime.Name = "tslTime"
    Me.tslTime.Size = New System.Drawing.Size(136, 17)
    Me.tslTime.Text = "ToolStripStatusLabel1"
    '
    'MenuStrip1
    '
    Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.OptionToolStripMenuItem})
    Me.MenuStrip1.Location = New System.Drawing.Point(0, 31)
    Me.MenuStrip1.Name = "MenuStrip1"
    Me.MenuStrip1.Size = New System.Drawing.Size(676, 24)
    Me.MenuStrip1.TabIndex = 71
    Me.MenuStrip1.Text = "MenuStrip1"
    '
    'FileToolStripMenuItem
    '
    Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tlStrpMnItmClose})
    Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
    Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
    Me.FileToolStripMenuItem.Text = "File"
    '
    'tlStrpMnItmClose
    '
    Me.tlStrpMnItmClose.Name = "tlStrpMnItmClose"
    Me.tlStrpMnItmClose.ShortcutKeys = System.Windows.Forms.Keys.F12
    Me.tlStrpMnItmClose.Size = New System.Drawing.Size(172, 22)
    Me.tlStrpMnItmClose.Text = "Cancel/Close"
    '
    'OptionToolStripMenuItem
    '
    Me.OptionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tlStrpMnItmReturn, Me.tlStrpMnItmClear, Me.tlStrpMnItmSortByAlpha, Me.tlStrpMnItmPrtScreen})
    Me.OptionToolStripMenuItem.Name = "OptionToolStripMenuItem"
    Me.OptionToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
    Me.OptionToolStripMenuItem.Text = "Options"
    '
    'tlStrpMnItmReturn
    '
    Me.tlStrpMnItmReturn.Name = "tlStrpMnItmReturn"
    Me.tlStrpMnItmReturn.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R),System.Windows.Forms.Keys)
    Me.tlStrpMnItmReturn.Size = New System.Drawing.Size(214, 22)
    Me.tlStrpMnItmReturn.Text = "Return"
    '
    'tlStrpMnItmClear
    '
    Me.tlStrpMnItmClear.Name = "tlStrpMnItmClear"
    Me.tlStrpMnItmClear.ShortcutKeys = CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.F1),System.Windows.Forms.Keys)
    Me.tlStrpMnItmClear.Size = New System.Drawing.Size(214, 22)
    Me.tlStrpMnItmClear.Text = "Clear"
    '
    'tlStrpMnItmSortByAlpha
    '
    Me.tlStrpMnItmSortByAlpha.Name = "tlStrpMnItmSortByAlpha"
    Me.tlStrpMnItmSortByAlpha.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.B),System.Windows.Forms.Keys)
    Me.tlStrpMnItmSortByAlpha.Size = New System.Drawing.Size(214, 22)
    Me.tlStrpMnItmSortByAlpha.Text = "Sort By Alpha-Beta"
    '
    'tlStrpMnItmPrtScreen
    '
    Me.tlStrpMnItmPrtScreen.Name = "tlStrpMnItmPrtScreen"
    Me.tlStrpMnItmPrtScreen.ShortcutKeys = System.Windows.Forms.Keys.F11
    Me.tlStrpMnItmPrtScreen.Size = New System.Drawing.Size(214, 22)
    Me.tlStrpMnItmPrtScreen.Text = "Print Screen"
    '
    'tlStrpBttnClear
    '
    Me.tlStrpBttnClear.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.tlStrpBttnClear.Image = CType(resources.GetObject("tlStrpBttnClear.Image"),System.Drawing.Image)
    Me.tlStrpBttnClear.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.tlStrpBttnClear.Name = "tlStrpBttnClear"
    Me.tlStrpBttnClear.Size = New System.Drawing.Size(28, 28)
    Me.tlStrpBttnClear.Text = "ToolStripButton1"
    '
    'tlStrpBttnReturn
    '
    Me.tlStrpBttnReturn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.tlStrpBttnReturn.Image = CType(resources.GetObject("tlStrpBttnReturn.Image"),System.Drawing.Image)
    Me.tlStrpBttnReturn.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.tlStrpBttnReturn.Name = "tlStrpBttnReturn"
    Me.tlStrpBttnReturn.Size = New System.Drawing.Size(28, 28)
    Me.tlStrpBttnReturn.Text = "ToolStripButton1"
    '
    'ToolStrip1
    '
    Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(24, 24)
    Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tlStrpBttnReturn, Me.tlStrpBttnCancel, Me.tlStrpBttnClear, Me.tlStrpBttnSortByAlpha, Me.tlStrpBttnPrtScreen})
    Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
    Me.ToolStrip1.Name = "ToolStrip1"
    Me.ToolStrip1.Size = New System.Drawing.Size(676, 31)
    Me.ToolStrip1.TabIndex = 72
    Me.ToolStrip1.Text = "ToolStrip1"
    '
    'tlStrpBttnCancel
    '
    Me.tlStrpBttnCancel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
    Me.tlStrpBttnCancel.Image = CType(resources.GetObject("tlStrpBttnCancel.Image"),System.Drawing.Image)
    Me.tlStrpBttnCancel.ImageTransparentColor = System.Drawing.Color.Magenta
    Me.tlStrpBttnCancel.Name = "tlStrpBttnCancel"
    Me.tlStrpBttnCancel.Size = New System.Drawing.Size(28, 28)
    Me.tlStrpBttnCancel.Text = "ToolStripButton1"
    '
    'qlblPlan1
    '
    Me.qlblPlan1.AutoSize = true
    Me.qlblPlan1.BorderColor = System.Drawing.Color.Blue
    Me.qlblPlan1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
    Me.qlblPlan1.BorderWidth = 1.3!
    Me.qlblPlan1.Location = New System.Drawing.Point(373, 122)
    Me.qlblPlan1.Name = "qlblPlan1"
    Me.qlblPlan1.OnFocusForeColor = System.Drawing.Color.Blue
    Me.qlblPlan1.Size = New System.Drawing.Size(57, 13)
    Me.qlblPlan1.TabIndex = 87
    Me.qlblPlan1.Text = "QssLabel1"
    Me.qlblPlan1.WillDrawBorder = true
    '
    'qlblPlan2
    '
    Me.qlblPlan2.AutoSize = true
    Me.qlblPlan2.BorderColor = System.Drawing.Color.Blue
    Me.qlblPlan2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
    Me.qlblPlan2.BorderWidth = 1.3!
    Me.qlblPlan2.Location = New System.Drawing.Point(373, 141)
    Me.qlblPlan2.Name = "qlblPlan2"
    Me.qlblPlan2.OnFocusForeColor = System.Drawing.Color.Blue
    Me.qlblPlan2.Size = New System.Drawing.Size(57, 13)
    Me.qlblPlan2.TabIndex = 88
    Me.qlblPlan2.Text = "QssLabel2"
    Me.qlblPlan2.WillDrawBorder = true
    '
    'qlblPlan3
    '
    Me.qlblPlan3.AutoSize = true
    Me.qlblPlan3.BorderColor = System.Drawing.Color.Blue
    Me.qlblPlan3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
    Me.qlblPlan3.BorderWidth = 1.3!
    Me.qlblPlan3.Location = New System.Drawing.Point(373, 161)
    Me.qlblPlan3.Name = "qlblPlan3"
    Me.qlblPlan3.OnFocusForeColor = System.Drawing.Color.Blue
    Me.qlblPlan3.Size = New System.Drawing.Size(57, 13)
    Me.qlblPlan3.TabIndex = 89
    Me.qlblPlan3.Text = "QssLabel3"
    Me.qlblPlan3.WillDrawBorder = true
    '
    'qlblPlan4
    '
    Me.qlblPlan4.AutoSize = true
    Me.qlblPlan4.BorderColor = System.Drawing.Color.Blue
    Me.qlblPlan4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
    Me.qlblPlan4.BorderWidth = 1.3!
    Me.qlblPlan4.Location = New System.Drawing.Point(373, 181)
    Me.qlblPlan4.Name = "qlblPlan4"
    Me.qlblPlan4.OnFocusForeColor = System.Drawing.Color.Blue
    Me.qlblPlan4.Size = New System.Drawing.Size(57, 13)
    Me.qlblPlan4.TabIndex = 90
    Me.qlblPlan4.Text = "QssLabel4"
    Me.qlblPlan4.WillDrawBorder = true
    '
    'qlblPlan5
    '
    Me.qlblPlan5.AutoSize = true
    Me.qlblPlan5.BorderColor = System.Drawing.Color.Blue
    Me.qlblPlan5.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
    Me.qlblPlan5.BorderWidth = 1.3!
    Me.qlblPlan5.Location = New System.Drawing.Point(373, 201)
    Me.qlblPlan5.Name = "qlblPlan5"
    Me.qlblPlan5.OnFocusForeColor = System.Drawing.Color.Blue
    Me.qlblPlan5.Size = New System.Drawing.Size(57, 13)
    Me.qlblPlan5.TabIndex = 91
    Me.qlblPlan5.Text = "QssLabel5"
    Me.qlblPlan5.WillDrawBorder = true
    '
    'qlblColHeading
    '
    Me.qlblColHeading.AutoSize = true
    Me.qlblColHeading.Location = New System.Drawing.Point(373, 101)
    Me.qlblColHeading.Name = "qlblColHeading"
    Me.qlblColHeading.Size = New System.Drawing.Size(56, 13)
    Me.qlblColHeading.TabIndex = 92
    Me.qlblColHeading.Text = "Plan Code"
    '
    'qlblColHeading2
    '
    Me.qlblColHeading2.AutoSize = true
    Me.qlblColHeading2.Location = New System.Drawing.Point(573, 100)
    Me.qlblColHeading2.Name = "qlblColHeading2"
    Me.qlblColHeading2.Size = New System.Drawing.Size(56, 13)
    Me.qlblColHeading2.TabIndex = 98
    Me.qlblColHeading2.Text = "Plan Code"
    '
    'qlblLevel5
    '
    Me.qlblLevel5.AutoSize = true
    Me.qlblLevel5.BorderColor = System.Drawing.Color.Blue
    Me.qlblLevel5.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
    Me.qlblLevel5.BorderWidth = 1.3!
    Me.qlblLevel5.Location = New System.Drawing.Point(573, 200)
    Me.qlblLevel5.Name = "qlblLevel5"
    Me.qlblLevel5.OnFocusForeColor = System.Drawing.Color.Blue
    Me.qlblLevel5.Size = New System.Drawing.Size(57, 13)
    Me.qlblLevel5.TabIndex = 97
    Me.qlblLevel5.Text = "QssLabel5"
    Me.qlblLevel5.WillDrawBorder = true
    '
    'qlblLevel4
    '
    Me.qlblLevel4.AutoSize = true
    Me.qlblLevel4.BorderColor = System.Drawing.Color.Blue
    Me.qlblLevel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
    Me.qlblLevel4.BorderWidth = 1.3!
    Me.qlblLevel4.Location = New System.Drawing.Point(573, 180)
    Me.qlblLevel4.Name = "qlblLevel4"
    Me.qlblLevel4.OnFocusForeColor = System.Drawing.Color.Blue
    Me.qlblLevel4.Size = New System.Drawing.Size(57, 13)
    Me.qlblLevel4.TabIndex = 96
    Me.qlblLevel4.Text = "QssLabel4"
    Me.qlblLevel4.WillDrawBorder = true
    '
    'qlblLevel3
    '
    Me.qlblLevel3.AutoSize = true
    Me.qlblLevel3.BorderColor = System.Drawing.Color.Blue
    Me.qlblLevel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
    Me.qlblLevel3.BorderWidth = 1.3!
    Me.qlblLevel3.Location = New System.Drawing.Point(573, 160)
    Me.qlblLevel3.Name = "qlblLevel3"
    Me.qlblLevel3.OnFocusForeColor = System.Drawing.Color.Blue
    Me.qlblLevel3.Size = New System.Drawing.Size(57, 13)
    Me.qlblLevel3.TabIndex = 95
    Me.qlblLevel3.Text = "QssLabel3"
    Me.qlblLevel3.WillDrawBorder = true
    '
    'qlblLevel2
    '
    Me.qlblLevel2.AutoSize = true
    Me.qlblLevel2.BorderColor = System.Drawing.Color.Blue
    Me.qlblLevel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
    Me.qlblLevel2.BorderWidth = 1.3!
    Me.qlblLevel2.Location = New System.Drawing.Point(573, 140)
    Me.qlblLevel2.Name = "qlblLevel2"
    Me.qlblLevel2.OnFocusForeColor = System.Drawing.Color.Blue
    Me.qlblLevel2.Size = New System.Drawing.Size(57, 13)
    Me.qlblLevel2.TabIndex = 94
    Me.qlblLevel2.Text = "QssLabel2"
    Me.qlblLevel2.WillDrawBorder = true
    '
    'qlblLevel1
    '
    Me.qlblLevel1.AutoSize = true
    Me.qlblLevel1.BorderColor = System.Drawing.Color.Blue
    Me.qlblLevel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
    Me.qlblLevel1.BorderWidth = 1.3!
    Me.qlblLevel1.Location = New System.Drawing.Point(573, 121)
    Me.qlblLevel1.Name = "qlblLevel1"
    Me.qlblLevel1.OnFocusForeColor = System.Drawing.Color.Blue
    Me.qlblLevel1.Size = New System.Drawing.Size(57, 13)
    Me.qlblLevel1.TabIndex = 93
    Me.qlblLevel1.Text = "QssLabel1"
    Me.qlblLevel1.WillDrawBorder = true
    '
    'qlblPlan10
    '
    Me.qlblPlan10.AutoSize = true
    Me.qlblPlan10.BorderColor = System.Drawing.Color.Blue
    Me.qlblPlan10.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
    Me.qlblPlan10.BorderWidth = 1.3!
    Me.qlblPlan10.Location = New System.Drawing.Point(373, 300)
    Me.qlblPlan10.Name = "qlblPlan10"
    Me.qlblPlan10.OnFocusForeColor = System.Drawing.Color.Blue
    Me.qlblPlan10.Size = New System.Drawing.Size(57, 13)
    Me.qlblPlan10.TabIndex = 103
    Me.qlblPlan10.Text = "QssLabel5"
    Me.qlblPlan10.WillDrawBorder = true
    '
    'qlblPlan9
    '
    Me.qlblPlan9.AutoSize = true
    Me.qlblPlan9.BorderColor = System.Drawing.Color.Blue
    Me.qlblPlan9.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
    Me.qlblPlan9.BorderWidth = 1.3!
    Me.qlblPlan9.Location = New System.Drawing.Point(373, 280)
    Me.qlblPlan9.Name = "qlblPlan9"
    Me.qlblPlan9.OnFocusForeColor = System.Drawing.Color.Blue
    Me.qlblPlan9.Size = New System.Drawing.Size(57, 13)
    Me.qlblPlan9.TabIndex = 102
    Me.qlblPlan9.Text = "QssLabel4"
    Me.qlblPlan9.WillDrawBorder = true
    '
    'qlblPlan8
    '
    Me.qlblPlan8.AutoSize = true
    Me.qlblPlan8.BorderColor = System.Drawing.Color.Blue
    Me.qlblPlan8.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
    Me.qlblPlan8.BorderWidth = 1.3!
    Me.qlblPlan8.Location = New System.Drawing.Point(373, 260)
    Me.qlblPlan8.Name = "qlblPlan8"
    Me.qlblPlan8.OnFocusForeColor = System.Drawing.Color.Blue
    Me.qlblPlan8.Size = New System.Drawing.Size(57, 13)
    Me.qlblPlan8.TabIndex = 101
    Me.qlblPlan8.Text = "QssLabel3"
    Me.qlblPlan8.WillDrawBorder = true
    '
    'qlblPlan7
    '
    Me.qlblPlan7.AutoSize = true
    Me.qlblPlan7.BorderColor = System.Drawing.Color.Blue
    Me.qlblPlan7.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
    Me.qlblPlan7.BorderWidth = 1.3!
    Me.qlblPlan7.Location = New System.Drawing.Point(373, 240)
    Me.qlblPlan7.Name = "qlblPlan7"
    Me.qlblPlan7.OnFocusForeColor = System.Drawing.Color.Blue
    Me.qlblPlan7.Size = New System.Drawing.Size(57, 13)
    Me.qlblPlan7.TabIndex = 100
    Me.qlblPlan7.Text = "QssLabel2"
    Me.qlblPlan7.WillDrawBorder = true
    '
    'qlblPlan6
    '
    Me.qlblPlan6.AutoSize = true
    Me.qlblPlan6.BorderColor = System.Drawing.Color.Blue
    Me.qlblPlan6.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
    Me.qlblPlan6.BorderWidth = 1.3!
    Me.qlblPlan6.Location = New System.Drawing.Point(373, 221)
    Me.qlblPlan6.Name = "qlblPlan6"
    Me.qlblPlan6.OnFocusForeColor = System.Drawing.Color.Blue
    Me.qlblPlan6.Size = New System.Drawing.Size(57, 13)
    Me.qlblPlan6.TabIndex = 99
    Me.qlblPlan6.Text = "QssLabel1"
    Me.qlblPlan6.WillDrawBorder = true
    '
    'qlblLevel10
    '
    Me.qlblLevel10.AutoSize = true
    Me.qlblLevel10.BorderColor = System.Drawing.Color.Blue
    Me.qlblLevel10.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
    Me.qlblLevel10.BorderWidth = 1.3!
    Me.qlblLevel10.Location = New System.Drawing.Point(573, 300)
    Me.qlblLevel10.Name = "qlblLevel10"
    Me.qlblLevel10.OnFocusForeColor = System.Drawing.Color.Blue
    Me.qlblLevel10.Size = New System.Drawing.Size(57, 13)
    Me.qlblLevel10.TabIndex = 108
    Me.qlblLevel10.Text = "QssLabel5"
    Me.qlblLevel10.WillDrawBorder = true
    '
    'qlblLevel9
    '
    Me.qlblLevel9.AutoSize = true
    Me.qlblLevel9.BorderColor = System.Drawing.Color.Blue
    Me.qlblLevel9.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
    Me.qlblLevel9.BorderWidth = 1.3!
    Me.qlblLevel9.Location = New System.Drawing.Point(573, 280)
    Me.qlblLevel9.Name = "qlblLevel9"
    Me.qlblLevel9.OnFocusForeColor = System.Drawing.Color.Blue
    Me.qlblLevel9.Size = New System.Drawing.Size(57, 13)
    Me.qlblLevel9.TabIndex = 107
    Me.qlblLevel9.Text = "QssLabel4"
    Me.qlblLevel9.WillDrawBorder = true
    '
    'qlblLevel8
    '
    Me.qlblLevel8.AutoSize = true
    Me.qlblLevel8.BorderColor = System.Drawing.Color.Blue
    Me.qlblLevel8.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
    Me.qlblLevel8.BorderWidth = 1.3!
    Me.qlblLevel8.Location = New System.Drawing.Point(573, 260)
    Me.qlblLevel8.Name = "qlblLevel8"
    Me.qlblLevel8.OnFocusForeColor = System.Drawing.Color.Blue
    Me.qlblLevel8.Size = New System.Drawing.Size(57, 13)
    Me.qlblLevel8.TabIndex = 106
    Me.qlblLevel8.Text = "QssLabel3"
    Me.qlblLevel8.WillDrawBorder = true
    '
    'qlblLevel7
    '
    Me.qlblLevel7.AutoSize = true
    Me.qlblLevel7.BorderColor = System.Drawing.Color.Blue
    Me.qlblLevel7.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
    Me.qlblLevel7.BorderWidth = 1.3!
    Me.qlblLevel7.Location = New System.Drawing.Point(573, 240)
    Me.qlblLevel7.Name = "qlblLevel7"
    Me.qlblLevel7.OnFocusForeColor = System.Drawing.Color.Blue
    Me.qlblLevel7.Size = New System.Drawing.Size(57, 13)
    Me.qlblLevel7.TabIndex = 105
    Me.qlblLevel7.Text = "QssLabel2"
    Me.qlblLevel7.WillDrawBorder = true
    '
    'qlblLevel6
    '
    Me.qlblLevel6.AutoSize = true
    Me.qlblLevel6.BorderColor = System.Drawing.Color.Blue
    Me.qlblLevel6.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
    Me.qlblLevel6.BorderWidth = 1.3!
    Me.qlblLevel6.Location = New System.Drawing.Point(573, 221)
    Me.qlblLevel6.Name = "qlblLevel6"
    Me.qlblLevel6.OnFocusForeColor = System.Drawing.Color.Blue
    Me.qlblLevel6.Size = New System.Drawing.Size(57, 13)
    Me.qlblLevel6.TabIndex = 104
    Me.qlblLevel6.Text = "QssLabel1"
    Me.qlblLevel6.WillDrawBorder = true
    '
    'qlblLevel20
    '
    Me.qlblLevel20.AutoSize = true
    Me.qlblLevel20.BorderColor = System.Drawing.Color.Blue
    Me.qlblLevel20.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
    Me.qlblLevel20.BorderWidth = 1.3!
    Me.qlblLevel20.Location = New System.Drawing.Point(573, 499)
    Me.qlblLevel20.Name = "qlblLevel20"
    Me.qlblLevel20.OnFocusForeColor = System.Drawing.Color.Blue
    Me.qlblLevel20.Size = New System.Drawing.Size(57, 13)
    Me.qlblLevel20.TabIndex = 138
    Me.qlblLevel20.Text = "QssLabel5"
    Me.qlblLevel20.WillDrawBorder = true
    '
    'qlblLevel19
    '
    Me.qlblLevel19.AutoSize = true
    Me.qlblLevel19.BorderColor = System.Drawing.Color.Blue
    Me.qlblLevel19.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
    Me.qlblLevel19.BorderWidth = 1.3!
    Me.qlblLevel19.Location = New System.Drawing.Point(573, 479)
    Me.qlblLevel19.Name = "qlblLevel19"
    Me.qlblLevel19.OnFocusForeColor = System.Drawing.Color.Blue
    Me.qlblLevel19.Size = New System.Drawing.Size(57, 13)
    Me.qlblLevel19.TabIndex = 137
    Me.qlblLevel19.Text = "QssLabel4"
    Me.qlblLevel19.WillDrawBorder = true
    '
    'qlblLevel18
    '
    Me.qlblLevel18.AutoSize = true
    Me.qlblLevel18.BorderColor = System.Drawing.Color.Blue
    Me.qlblLevel18.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
    Me.qlblLevel18.BorderWidth = 1.3!
    Me.qlblLevel18.Location = New System.Drawing.Point(573, 459)
    Me.qlblLevel18.Name = "qlblLevel18"
    Me.qlblLevel18.OnFocusForeColor = System.Drawing.Color.Blue
    Me.qlblLevel18.Size = New System.Drawing.Size(57, 13)
    Me.qlblLevel18.TabIndex = 136
    Me.qlblLevel18.Text = "QssLabel3"
    Me.qlblLevel18.WillDrawBorder = true
    '
    'qlblLevel17
    '
    Me.qlblLevel17.AutoSize = true
    Me.qlblLevel17.BorderColor = System.Drawing.Color.Blue
    Me.qlblLevel17.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
    Me.qlblLevel17.BorderWidth = 1.3!
    Me.qlblLevel17.Location = New System.Drawing.Point(573, 439)
    Me.qlblLevel17.Name = "qlblLevel17"
    Me.qlblLevel17.OnFocusForeColor = System.Drawing.Color.Blue
    Me.qlblLevel17.Size = New System.Drawing.Size(57, 13)
    Me.qlblLevel17.TabIndex = 135
    Me.qlblLevel17.Text = "QssLabel2"
    Me.qlblLevel17.WillDrawBorder = true
    '
    'qlblLevel16
    '
    Me.qlblLevel16.AutoSize = true
    Me.qlblLevel16.BorderColor = System.Drawing.Color.Blue
    Me.qlblLevel16.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
    Me.qlblLevel16.BorderWidth = 1.3!
    Me.qlblLevel16.Location = New System.Drawing.Point(573, 420)
    Me.qlblLevel16.Name = "qlblLevel16"
    Me.qlblLevel16.OnFocusForeColor = System.Drawing.Color.Blue
    Me.qlblLevel16.Size = New System.Drawing.Size(57, 13)
    Me.qlblLevel16.TabIndex = 134
    Me.qlblLevel16.Text = "QssLabel1"
    Me.qlblLevel16.WillDrawBorder = true
    '
    'qlblPlan20
    '
    Me.qlblPlan20.AutoSize = true
    Me.qlblPlan20.BorderColor = System.Drawing.Color.Blue
    Me.qlblPlan20.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
    Me.qlblPlan20.BorderWidth = 1.3!
    Me.qlblPlan20.Location = New System.Drawing.Point(373, 499)
    Me.qlblPlan20.Name = "qlblPlan20"
    Me.qlblPlan20.OnFocusForeColor = System.Drawing.Color.Blue
    Me.qlblPlan20.Size = New System.Drawing.Size(57, 13)
    Me.qlblPlan20.TabIndex = 133
    Me.qlblPlan20.Text = "QssLabel5"
    Me.qlblPlan20.WillDrawBorder = true
    '
    'qlblPlan19
    '
    Me.qlblPlan19.AutoSize = true
    Me.qlblPlan19.BorderColor = System.Drawing.Color.Blue
    Me.qlblPlan19.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
    Me.qlblPlan19.BorderWidth = 1.3!
    Me.qlblPlan19.Location = New System.Drawing.Point(373, 479)
    Me.qlblPlan19.Name = "qlblPlan19"
    Me.qlblPlan19.OnFocusForeColor = System.Drawing.Color.Blue
    Me.qlblPlan19.Size = New System.Drawing.Size(57, 13)
    Me.qlblPlan19.TabIndex = 132
    Me.qlblPlan19.Text = "QssLabel4"
    Me.qlblPlan19.WillDrawBorder = true
    '
    'qlblPlan18
    '
    Me.qlblPlan18.AutoSize = true
    Me.qlblPlan18.BorderColor = System.Drawing.Color.Blue
    Me.qlblPlan18.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
    Me.qlblPlan18.BorderWidth = 1.3!
    Me.qlblPlan18.Location = New System.Drawing.Point(373, 459)
    Me.qlblPlan18.Name = "qlblPlan18"
    Me.qlblPlan18.OnFocusForeColor = System.Drawing.Color.Blue
    Me.qlblPlan18.Size = New System.Drawing.Size(57, 13)
    Me.qlblPlan18.TabIndex = 131
    Me.qlblPlan18.Text = "QssLabel3"
    Me.qlblPlan18.WillDrawBorder = true
    '
    'qlblPlan17
    '
    Me.qlblPlan17.AutoSize = true
    Me.qlblPlan17.BorderColor = System.Drawing.Color.Blue
    Me.qlblPlan17.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
    Me.qlblPlan17.BorderWidth = 1.3!
    Me.qlblPlan17.Location = New System.Drawing.Point(373, 439)
    Me.qlblPlan17.Name = "qlblPlan17"
    Me.qlblPlan17.OnFocusForeColor = System.Drawing.Color.Blue
    Me.qlblPlan17.Size = New System.Drawing.Size(57, 13)
    Me.qlblPlan17.TabIndex = 130
    Me.qlblPlan17.Text = "QssLabel2"
    Me.qlblPlan17.WillDrawBorder = true
    '
    'qlblPlan16
    '
    Me.qlblPlan16.AutoSize = true
    Me.qlblPlan16.BorderColor = System.Drawing.Color.Blue
    Me.qlblPlan16.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
    Me.qlblPlan16.BorderWidth = 1.3!
    Me.qlblPlan16.Location = New System.Drawing.Point(373, 420)
    Me.qlblPlan16.Name = "qlblPlan16"
    Me.qlblPlan16.OnFocusForeColor = System.Drawing.Color.Blue
    Me.qlblPlan16.Size = New System.Drawing.Size(57, 13)
    Me.qlblPlan16.TabIndex = 129
    Me.qlblPlan16.Text = "QssLabel1"
    Me.qlblPlan16.WillDrawBorder = true
    '
    'qlblLevel15
    '
    Me.qlblLevel15.AutoSize = true
    Me.qlblLevel15.BorderColor = System.Drawing.Color.Blue
    Me.qlblLevel15.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
    Me.qlblLevel15.BorderWidth = 1.3!
    Me.qlblLevel15.Location = New System.Drawing.Point(573, 399)
    Me.qlblLevel15.Name = "qlblLevel15"
    Me.qlblLevel15.OnFocusForeColor = System.Drawing.Color.Blue
    Me.qlblLevel15.Size = New System.Drawing.Size(57, 13)
    Me.qlblLevel15.TabIndex = 128
    Me.qlblLevel15.Text = "QssLabel5"
    Me.qlblLevel15.WillDrawBorder = true
    '
    'qlblLevel14
    '
    Me.qlblLevel14.AutoSize = true
    Me.qlblLevel14.BorderColor = System.Drawing.Color.Blue
    Me.qlblLevel14.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
    Me.qlblLevel14.BorderWidth = 1.3!
    Me.qlblLevel14.Location = New System.Drawing.Point(573, 379)
    Me.qlblLevel14.Name = "qlblLevel14"
    Me.qlblLevel14.OnFocusForeColor = System.Drawing.Color.Blue
    Me.qlblLevel14.Size = New System.Drawing.Size(57, 13)
    Me.qlblLevel14.TabIndex = 127
    Me.qlblLevel14.Text = "QssLabel4"
    Me.qlblLevel14.WillDrawBorder = true
    '
    'qlblLevel13
    '
    Me.qlblLevel13.AutoSize = true
    Me.qlblLevel13.BorderColor = System.Drawing.Color.Blue
    Me.qlblLevel13.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
    Me.qlblLevel13.BorderWidth = 1.3!
    Me.qlblLevel13.Location = New System.Drawing.Point(573, 359)
    Me.qlblLevel13.Name = "qlblLevel13"
    Me.qlblLevel13.OnFocusForeColor = System.Drawing.Color.Blue
    Me.qlblLevel13.Size = New System.Drawing.Size(57, 13)
    Me.qlblLevel13.TabIndex = 126
    Me.qlblLevel13.Text = "QssLabel3"
    Me.qlblLevel13.WillDrawBorder = true
    '
    'qlblLevel12
    '
    Me.qlblLevel12.AutoSize = true
    Me.qlblLevel12.BorderColor = System.Drawing.Color.Blue
    Me.qlblLevel12.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
    Me.qlblLevel12.BorderWidth = 1.3!
    Me.qlblLevel12.Location = New System.Drawing.Point(573, 339)
    Me.qlblLevel12.Name = "qlblLevel12"
    Me.qlblLevel12.OnFocusForeColor = System.Drawing.Color.Blue
    Me.qlblLevel12.Size = New System.Drawing.Size(57, 13)
    Me.qlblLevel12.TabIndex = 125
    Me.qlblLevel12.Text = "QssLabel2"
    Me.qlblLevel12.WillDrawBorder = true
    '
    'qlblLevel11
    '
    Me.qlblLevel11.AutoSize = true
    Me.qlblLevel11.BorderColor = System.Drawing.Color.Blue
    Me.qlblLevel11.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
    Me.qlblLevel11.BorderWidth = 1.3!
    Me.qlblLevel11.Location = New System.Drawing.Point(573, 320)
    Me.qlblLevel11.Name = "qlblLevel11"
    Me.qlblLevel11.OnFocusForeColor = System.Drawing.Color.Blue
    Me.qlblLevel11.Size = New System.Drawing.Size(57, 13)
    Me.qlblLevel11.TabIndex = 124
    Me.qlblLevel11.Text = "QssLabel1"
    Me.qlblLevel11.WillDrawBorder = true
    '
    'qlblPlan15
    '
    Me.qlblPlan15.AutoSize = true
    Me.qlblPlan15.BorderColor = System.Drawing.Color.Blue
    Me.qlblPlan15.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
    Me.qlblPlan15.BorderWidth = 1.3!
    Me.qlblPlan15.Location = New System.Drawing.Point(373, 400)
    Me.qlblPlan15.Name = "qlblPlan15"
    Me.qlblPlan15.OnFocusForeColor = System.Drawing.Color.Blue
    Me.qlblPlan15.Size = New System.Drawing.Size(57, 13)
    Me.qlblPlan15.TabIndex = 123
    Me.qlblPlan15.Text = "QssLabel5"
    Me.qlblPlan15.WillDrawBorder = true
    '
    'qlblPlan14
    '
    Me.qlblPlan14.AutoSize = true
    Me.qlblPlan14.BorderColor = System.Drawing.Color.Blue
    Me.qlblPlan14.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
    Me.qlblPlan14.BorderWidth = 1.3!
    Me.qlblPlan14.Location = New System.Drawing.Point(373, 380)
    Me.qlblPlan14.Name = "qlblPlan14"
    Me.qlblPlan14.OnFocusForeColor = System.Drawing.Color.Blue
    Me.qlblPlan14.Size = New System.Drawing.Size(57, 13)
    Me.qlblPlan14.TabIndex = 122
    Me.qlblPlan14.Text = "QssLabel4"
    Me.qlblPlan14.WillDrawBorder = true
    '
    'qlblPlan13
    '
    Me.qlblPlan13.AutoSize = true
    Me.qlblPlan13.BorderColor = System.Drawing.Color.Blue
    Me.qlblPlan13.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
    Me.qlblPlan13.BorderWidth = 1.3!
    Me.qlblPlan13.Location = New System.Drawing.Point(373, 360)
    Me.qlblPlan13.Name = "qlblPlan13"
    Me.qlblPlan13.OnFocusForeColor = System.Drawing.Color.Blue
    Me.qlblPlan13.Size = New System.Drawing.Size(57, 13)
    Me.qlblPlan13.TabIndex = 121
    Me.qlblPlan13.Text = "QssLabel3"
    Me.qlblPlan13.WillDrawBorder = true
    '
    'qlblPlan12
    '
    Me.qlblPlan12.AutoSize = true
    Me.qlblPlan12.BorderColor = System.Drawing.Color.Blue
    Me.qlblPlan12.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
    Me.qlblPlan12.BorderWidth = 1.3!
    Me.qlblPlan12.Location = New System.Drawing.Point(373, 340)
    Me.qlblPlan12.Name = "qlblPlan12"
    Me.qlblPlan12.OnFocusForeColor = System.Drawing.Color.Blue
    Me.qlblPlan12.Size = New System.Drawing.Size(57, 13)
    Me.qlblPlan12.TabIndex = 120
    Me.qlblPlan12.Text = "QssLabel2"
    Me.qlblPlan12.WillDrawBorder = true
    '
    'qlblPlan11
    '
    Me.qlblPlan11.AutoSize = true
    Me.qlblPlan11.BorderColor = System.Drawing.Color.Blue
    Me.qlblPlan11.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
    Me.qlblPlan11.BorderWidth = 1.3!
    Me.qlblPlan11.Location = New System.Drawing.Point(373, 321)
    Me.qlblPlan11.Name = "qlblPlan11"
    Me.qlblPlan11.OnFocusForeColor = System.Drawing.Color.Blue
    Me.qlblPlan11.Size = New System.Drawing.Size(57, 13)
    Me.qlblPlan11.TabIndex = 119
    Me.qlblPlan11.Text = "QssLabel1"
    Me.qlblPlan11.WillDrawBorder = true
    '
    'qlstbx19
    '
    Me.qlstbx19.Font = New System.Drawing.Font("Courier New", 7.8!)
    Me.qlstbx19.FormattingEnabled = true
    Me.qlstbx19.ItemHeight = 12
    Me.qlstbx19.Location = New System.Drawing.Point(371, 496)
    Me.qlstbx19.Name = "qlstbx19"
    Me.qlstbx19.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
    Me.qlstbx19.Size = New System.Drawing.Size(182, 16)
    Me.qlstbx19.TabIndex = 118
    '
    'qlstbx18
    '
    Me.qlstbx18.Font = New System.Drawing.Font("Courier New", 7.8!)
    Me.qlstbx18.FormattingEnabled = true
    Me.qlstbx18.ItemHeight = 12
    Me.qlstbx18.Location = New System.Drawing.Point(371, 476)
    Me.qlstbx18.Name = "qlstbx18"
    Me.qlstbx18.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
    Me.qlstbx18.Size = New System.Drawing.Size(182, 16)
    Me.qlstbx18.TabIndex = 117
    '
    'qlstbx17
    '
    Me.qlstbx17.Font = New System.Drawing.Font("Courier New", 7.8!)
    Me.qlstbx17.FormattingEnabled = true
    Me.qlstbx17.ItemHeight = 12
    Me.qlstbx17.Location = New System.Drawing.Point(371, 456)
    Me.qlstbx17.Name = "qlstbx17"
    Me.qlstbx17.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
    Me.qlstbx17.Size = New System.Drawing.Size(182, 16)
    Me.qlstbx17.TabIndex = 116
    '
    'qlstbx16
    '
    Me.qlstbx16.Font = New System.Drawing.Font("Courier New", 7.8!)
    Me.qlstbx16.FormattingEnabled = true
    Me.qlstbx16.ItemHeight = 12
    Me.qlstbx16.Location = New System.Drawing.Point(371, 436)
    Me.qlstbx16.Name = "qlstbx16"
    Me.qlstbx16.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
    Me.qlstbx16.Size = New System.Drawing.Size(182, 16)
    Me.qlstbx16.TabIndex = 115
    '
    'qlstbx15
    '
    Me.qlstbx15.Font = New System.Drawing.Font("Courier New", 7.8!)
    Me.qlstbx15.FormattingEnabled = true
    Me.qlstbx15.ItemHeight = 12
    Me.qlstbx15.Location = New System.Drawing.Point(371, 416)
    Me.qlstbx15.Name = "qlstbx15"
    Me.qlstbx15.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
    Me.qlstbx15.Size = New System.Drawing.Size(182, 16)
    Me.qlstbx15.TabIndex = 114
    '
    'qlstbx14
    '
    Me.qlstbx14.Font = New System.Drawing.Font("Courier New", 7.8!)
    Me.qlstbx14.FormattingEnabled = true
    Me.qlstbx14.ItemHeight = 12
    Me.qlstbx14.Location = New System.Drawing.Point(371, 396)
    Me.qlstbx14.Name = "qlstbx14"
    Me.qlstbx14.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
    Me.qlstbx14.Size = New System.Drawing.Size(182, 16)
    Me.qlstbx14.TabIndex = 113
    '
    'qlstbx13
    '
    Me.qlstbx13.Font = New System.Drawing.Font("Courier New", 7.8!)
    Me.qlstbx13.FormattingEnabled = true
    Me.qlstbx13.ItemHeight = 12
    Me.qlstbx13.Location = New System.Drawing.Point(371, 376)
    Me.qlstbx13.Name = "qlstbx13"
    Me.qlstbx13.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
    Me.qlstbx13.Size = New System.Drawing.Size(182, 16)
    Me.qlstbx13.TabIndex = 112
    '
    'qlstbx12
    '
    Me.qlstbx12.Font = New System.Drawing.Font("Courier New", 7.8!)
    Me.qlstbx12.FormattingEnabled = true
    Me.qlstbx12.ItemHeight = 12
    Me.qlstbx12.Location = New System.Drawing.Point(371, 356)
    Me.qlstbx12.Name = "qlstbx12"
    Me.qlstbx12.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
    Me.qlstbx12.Size = New System.Drawing.Size(182, 16)
    Me.qlstbx12.TabIndex = 111
    '
    'qlstbx11
    '
    Me.qlstbx11.Font = New System.Drawing.Font("Courier New", 7.8!)
    Me.qlstbx11.FormattingEnabled = true
    Me.qlstbx11.ItemHeight = 12
    Me.qlstbx11.Location = New System.Drawing.Point(371, 336)
    Me.qlstbx11.Name = "qlstbx11"
    Me.qlstbx11.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
    Me.qlstbx11.Size = New System.Drawing.Size(182, 16)
    Me.qlstbx11.TabIndex = 110
    '
    'qlstbx10
    '
    Me.qlstbx10.Font = New System.Drawing.Font("Courier New", 7.8!)
    Me.qlstbx10.FormattingEnabled = true
    Me.qlstbx10.ItemHeight = 12
    Me.qlstbx10.Location = New System.Drawing.Point(371, 316)
    Me.qlstbx10.Name = "qlstbx10"
    Me.qlstbx10.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
    Me.qlstbx10.Size = New System.Drawing.Size(182, 16)
    Me.qlstbx10.TabIndex = 109
    '
    'frmBenefitsMgmt
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(676, 641)
    Me.Controls.Add(Me.qlblLevel20)
    Me.Controls.Add(Me.qlblLevel19)
    Me.Controls.Add(Me.qlblLevel18)
    Me.Controls.Add(Me.qlblLevel17)
    Me.Controls.Add(Me.qlblLevel16)
    Me.Controls.Add(Me.qlblPlan20)
    Me.Controls.Add(Me.qlblPlan19)
    Me.Controls.Add(Me.qlblPlan18)
    Me.Controls.Add(Me.qlblPlan17)
    Me.Controls.Add(Me.qlblPlan16)
    Me.Controls.Add(Me.qlblLevel15)
    Me.Controls.Add(Me.qlblLevel14)
    Me.Controls.Add(Me.qlblLevel13)
    Me.Controls.Add(Me.qlblLevel12)
    Me.Controls.Add(Me.qlblLevel11)
    Me.Controls.Add(Me.qlblPlan15)
    Me.Controls.Add(Me.qlblPlan14)
    Me.Controls.Add(Me.qlblPlan13)
    Me.Controls.Add(Me.qlblPlan12)
    Me.Controls.Add(Me.qlblPlan11)
    Me.Controls.Add(Me.qlstbx19)
    Me.Controls.Add(Me.qlstbx18)
    Me.Controls.Add(Me.qlstbx17)
    Me.Controls.Add(Me.qlstbx16)
    Me.Controls.Add(Me.qlstbx15)
    Me.Controls.Add(Me.qlstbx14)
    Me.Controls.Add(Me.qlstbx13)
    Me.Controls.Add(Me.qlstbx12)
    Me.Controls.Add(Me.qlstbx11)
    Me.Controls.Add(Me.qlstbx10)
    Me.Controls.Add(Me.qlblLevel10)
    Me.Controls.Add(Me.qlblLevel9)
    Me.Controls.Add(Me.qlblLevel8)
    Me.Controls.Add(Me.qlblLevel7)
    Me.Controls.Add(Me.qlblLevel6)
    Me.Controls.Add(Me.qlblPlan10)
    Me.Controls.Add(Me.qlblPlan9)
    Me.Controls.Add(Me.qlblPlan8)
    Me.Controls.Add(Me.qlblPlan7)
    Me.Controls.Add(Me.qlblPlan6)
    Me.Controls.Add(Me.qlblColHeading2)
    Me.Controls.Add(Me.qlblLevel5)
    Me.Controls.Add(Me.qlblLevel4)
    Me.Controls.Add(Me.qlblLevel3)
    Me.Controls.Add(Me.qlblLevel2)
    Me.Controls.Add(Me.qlblLevel1)
    Me.Controls.Add(Me.qlblColHeading)
    Me.Controls.Add(Me.qlblPlan5)
    Me.Controls.Add(Me.qlblPlan4)
    Me.Controls.Add(Me.qlblPlan3)
    Me.Controls.Add(Me.qlblPlan2)
    Me.Controls.Add(Me.qlblPlan1)
    Me.Controls.Add(Me.StatusStrip1)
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
    Me.Controls.Add(Me.stStatus)
    Me.Controls.Add(Me.MenuStrip1)
    Me.Controls.Add(Me.ToolStrip1)
    Me.Name = "frmBenefitsMgmt"
    Me.Text = "frmBenefitsMgmt"
    Me.StatusStrip1.ResumeLayout(false)
    Me.StatusStrip1.PerformLayout
    Me.stStatus.ResumeLayout(false)
    Me.stStatus.PerformLayout
    Me.MenuStrip1.ResumeLayout(false)
    Me.MenuStrip1.PerformLayout
    Me.ToolStrip1.ResumeLayout(false)
    Me.ToolStrip1.PerformLayout
    Me.ResumeLayout(false)
    Me.PerformLayout

End Sub

End Class
