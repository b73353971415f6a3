Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.imgToolbar = New System.Windows.Forms.ImageList(Me.components)
        Me.tmrStatus = New System.Windows.Forms.Timer(Me.components)
        Me.imgOther = New System.Windows.Forms.ImageList(Me.components)
        Me.stStatus = New System.Windows.Forms.StatusStrip()
        Me.tslUserSec = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tslInfo = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tslDate = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tslTime = New System.Windows.Forms.ToolStripStatusLabel()
        Me.mnuMain = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectFormToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsStatus = New System.Windows.Forms.StatusStrip()
        Me.tslStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tspStatus = New System.Windows.Forms.ToolStripProgressBar()
        Me.tspOption = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsMain = New System.Windows.Forms.ToolStrip()
        Me.tlStrpBttnSelect = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpBttnClose = New System.Windows.Forms.ToolStripButton()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TeltanorTextBox1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorTextBox2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TeltanorCheckBox1 = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.TeltanorCheckBox2 = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.TeltanorTextBox3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TeltanorTextBox4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorTextBox5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorDateTimePicker1 = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.TeltanorDateTimePicker2 = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TeltanorTextBox6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorDateTimePicker3 = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.TeltanorDateTimePicker4 = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.TeltanorAccountClassEditingControl1 = New TELTANORSystem.GUI.Controls.TELTANORAccountClassEditingControl()
        Me.TeltanorTextBox7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorTextBox8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorTextBox9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorTextBox10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TeltanorTextBox11 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorTextBox12 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorGridNET1 = New TELTANORSystem.GUI.Controls.TELTANORGridNET()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.TeltanorGridNET2 = New TELTANORSystem.GUI.Controls.TELTANORGridNET()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TeltanorTextBox13 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorTextBox14 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.TeltanorDateTimePicker5 = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.TeltanorAccountClassEditingControl2 = New TELTANORSystem.GUI.Controls.TELTANORAccountClassEditingControl()
        Me.TeltanorDateTimePicker6 = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.TeltanorCheckBox3 = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.TeltanorCheckBox4 = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.TeltanorTextBox15 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.TeltanorTextBox16 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.TeltanorTextBox17 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.TeltanorTextBox18 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.TeltanorDateTimePicker7 = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.TeltanorDateTimePicker8 = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.TeltanorTextBox19 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorTextBox20 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.TeltanorTextBox21 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorTextBox22 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorComboBox1 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorTextBox23 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorTextBox24 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.tvHRX = New System.Windows.Forms.TreeView()
        Me.imgTree = New System.Windows.Forms.ImageList(Me.components)
        Me.stStatus.SuspendLayout()
        Me.mnuMain.SuspendLayout()
        Me.tsStatus.SuspendLayout()
        Me.tsMain.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.TeltanorGridNET1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.TeltanorGridNET2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.SuspendLayout()
        '
        'imgToolbar
        '
        Me.imgToolbar.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.imgToolbar.ImageSize = New System.Drawing.Size(16, 16)
        Me.imgToolbar.TransparentColor = System.Drawing.Color.Transparent
        '
        'imgOther
        '
        Me.imgOther.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.imgOther.ImageSize = New System.Drawing.Size(16, 16)
        Me.imgOther.TransparentColor = System.Drawing.Color.Transparent
        '
        'stStatus
        '
        Me.stStatus.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.stStatus.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tslUserSec, Me.tslInfo, Me.tslDate, Me.tslTime})
        Me.stStatus.Location = New System.Drawing.Point(0, 548)
        Me.stStatus.Name = "stStatus"
        Me.stStatus.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.stStatus.ShowItemToolTips = True
        Me.stStatus.Size = New System.Drawing.Size(489, 22)
        Me.stStatus.SizingGrip = False
        Me.stStatus.TabIndex = 3
        Me.stStatus.Text = "StatusStrip1"
        '
        'tslUserSec
        '
        Me.tslUserSec.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.tslUserSec.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.tslUserSec.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tslUserSec.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tslUserSec.Name = "tslUserSec"
        Me.tslUserSec.Size = New System.Drawing.Size(66, 17)
        Me.tslUserSec.Spring = True
        Me.tslUserSec.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.tslUserSec.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'tslInfo
        '
        Me.tslInfo.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.tslInfo.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.tslInfo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tslInfo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tslInfo.Name = "tslInfo"
        Me.tslInfo.Size = New System.Drawing.Size(136, 17)
        Me.tslInfo.Text = "ToolStripStatusLabel2"
        '
        'tslDate
        '
        Me.tslDate.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.tslDate.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.tslDate.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tslDate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tslDate.Name = "tslDate"
        Me.tslDate.Size = New System.Drawing.Size(136, 17)
        Me.tslDate.Text = "ToolStripStatusLabel1"
        '
        'tslTime
        '
        Me.tslTime.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.tslTime.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.tslTime.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tslTime.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tslTime.Name = "tslTime"
        Me.tslTime.Size = New System.Drawing.Size(136, 17)
        Me.tslTime.Text = "ToolStripStatusLabel1"
        '
        'mnuMain
        '
        Me.mnuMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.mnuHelp})
        Me.mnuMain.Location = New System.Drawing.Point(0, 0)
        Me.mnuMain.Name = "mnuMain"
        Me.mnuMain.Size = New System.Drawing.Size(489, 24)
        Me.mnuMain.TabIndex = 2
        Me.mnuMain.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SelectFormToolStripMenuItem, Me.OpenToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'SelectFormToolStripMenuItem
        '
        Me.SelectFormToolStripMenuItem.Name = "SelectFormToolStripMenuItem"
        Me.SelectFormToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SelectFormToolStripMenuItem.Text = "Select Form"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F12
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.OpenToolStripMenuItem.Text = "Close"
        '
        'mnuHelp
        '
        Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmAbout})
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Size = New System.Drawing.Size(44, 20)
        Me.mnuHelp.Text = "Help"
        '
        'tsmAbout
        '
        Me.tsmAbout.Name = "tsmAbout"
        Me.tsmAbout.ShortcutKeys = CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.F12), System.Windows.Forms.Keys)
        Me.tsmAbout.Size = New System.Drawing.Size(164, 22)
        Me.tsmAbout.Text = "About"
        '
        'tsStatus
        '
        Me.tsStatus.Dock = System.Windows.Forms.DockStyle.Top
        Me.tsStatus.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tslStatus, Me.tspStatus, Me.tspOption})
        Me.tsStatus.Location = New System.Drawing.Point(0, 55)
        Me.tsStatus.Name = "tsStatus"
        Me.tsStatus.Size = New System.Drawing.Size(489, 22)
        Me.tsStatus.TabIndex = 2
        Me.tsStatus.Text = "StatusStrip1"
        '
        'tslStatus
        '
        Me.tslStatus.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.tslStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tslStatus.LinkColor = System.Drawing.Color.Blue
        Me.tslStatus.Name = "tslStatus"
        Me.tslStatus.Size = New System.Drawing.Size(474, 17)
        Me.tslStatus.Spring = True
        Me.tslStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tspStatus
        '
        Me.tspStatus.ForeColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.tspStatus.Name = "tspStatus"
        Me.tspStatus.Size = New System.Drawing.Size(100, 16)
        Me.tspStatus.Visible = False
        '
        'tspOption
        '
        Me.tspOption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.tspOption.Name = "tspOption"
        Me.tspOption.Size = New System.Drawing.Size(0, 17)
        '
        'tsMain
        '
        Me.tsMain.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.tsMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tlStrpBttnSelect, Me.tlStrpBttnClose})
        Me.tsMain.Location = New System.Drawing.Point(0, 24)
        Me.tsMain.Name = "tsMain"
        Me.tsMain.Size = New System.Drawing.Size(489, 31)
        Me.tsMain.TabIndex = 1
        Me.tsMain.Text = "ToolStrip1"
        '
        'tlStrpBttnSelect
        '
        Me.tlStrpBttnSelect.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlStrpBttnSelect.Image = CType(resources.GetObject("tlStrpBttnSelect.Image"), System.Drawing.Image)
        Me.tlStrpBttnSelect.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlStrpBttnSelect.Name = "tlStrpBttnSelect"
        Me.tlStrpBttnSelect.Size = New System.Drawing.Size(28, 28)
        Me.tlStrpBttnSelect.Text = "ToolStripButton1"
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
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(627, 45)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(70, 17)
        Me.CheckBox1.TabIndex = 11
        Me.CheckBox1.Text = "Revenue"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(627, 22)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(66, 17)
        Me.CheckBox2.TabIndex = 10
        Me.CheckBox2.Text = "Reserve"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(200, 100)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TabPage1.Controls.Add(Me.GroupBox6)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(192, 74)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Setup Receivables - AR/XR (ARS010/11)"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox6.Controls.Add(Me.Label24)
        Me.GroupBox6.Controls.Add(Me.Label25)
        Me.GroupBox6.Controls.Add(Me.TeltanorTextBox1)
        Me.GroupBox6.Controls.Add(Me.TeltanorTextBox2)
        Me.GroupBox6.Controls.Add(Me.GroupBox7)
        Me.GroupBox6.Controls.Add(Me.TeltanorGridNET1)
        Me.GroupBox6.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(181, 62)
        Me.GroupBox6.TabIndex = 25
        Me.GroupBox6.TabStop = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(327, 259)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(34, 13)
        Me.Label24.TabIndex = 49
        Me.Label24.Text = "Total:"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(23, 259)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(167, 13)
        Me.Label25.TabIndex = 48
        Me.Label25.Text = "Established Receivables (Cur FY):"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TeltanorTextBox1
        '
        Me.TeltanorTextBox1.AllowNegativeNumbers = False
        Me.TeltanorTextBox1.AssociateLabel = Nothing
        Me.TeltanorTextBox1.AssociateLabelAutoSize = True
        Me.TeltanorTextBox1.AssociateLabelHighlightOnFocus = True
        Me.TeltanorTextBox1.AssociateLabelPadding = 5
        Me.TeltanorTextBox1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorTextBox1.AssociateLabelText = "Total:"
        Me.TeltanorTextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox1.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Money
        Me.TeltanorTextBox1.Editable = False
        Me.TeltanorTextBox1.Enabled = False
        Me.TeltanorTextBox1.EnforceLowerCase = False
        Me.TeltanorTextBox1.EnforceNormalCase = False
        Me.TeltanorTextBox1.EnforceUpperCase = False
        Me.TeltanorTextBox1.HasAssociateLabel = False
        Me.TeltanorTextBox1.Location = New System.Drawing.Point(367, 256)
        Me.TeltanorTextBox1.MoneyPrecision = 2
        Me.TeltanorTextBox1.Name = "TeltanorTextBox1"
        Me.TeltanorTextBox1.ReadOnly = True
        Me.TeltanorTextBox1.Size = New System.Drawing.Size(107, 20)
        Me.TeltanorTextBox1.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox1.StripTabsFromClipboardText = True
        Me.TeltanorTextBox1.TabIndex = 46
        Me.TeltanorTextBox1.TabStop = False
        Me.TeltanorTextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TeltanorTextBox2
        '
        Me.TeltanorTextBox2.AllowNegativeNumbers = False
        Me.TeltanorTextBox2.AssociateLabel = Nothing
        Me.TeltanorTextBox2.AssociateLabelAutoSize = True
        Me.TeltanorTextBox2.AssociateLabelHighlightOnFocus = True
        Me.TeltanorTextBox2.AssociateLabelPadding = 5
        Me.TeltanorTextBox2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorTextBox2.AssociateLabelText = "Established Receivables (Cur FY):"
        Me.TeltanorTextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox2.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Integer
        Me.TeltanorTextBox2.Editable = False
        Me.TeltanorTextBox2.Enabled = False
        Me.TeltanorTextBox2.EnforceLowerCase = False
        Me.TeltanorTextBox2.EnforceNormalCase = False
        Me.TeltanorTextBox2.EnforceUpperCase = False
        Me.TeltanorTextBox2.HasAssociateLabel = False
        Me.TeltanorTextBox2.Location = New System.Drawing.Point(214, 256)
        Me.TeltanorTextBox2.MoneyPrecision = 2
        Me.TeltanorTextBox2.Name = "TeltanorTextBox2"
        Me.TeltanorTextBox2.ReadOnly = True
        Me.TeltanorTextBox2.Size = New System.Drawing.Size(107, 20)
        Me.TeltanorTextBox2.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox2.StripTabsFromClipboardText = True
        Me.TeltanorTextBox2.TabIndex = 5
        Me.TeltanorTextBox2.TabStop = False
        Me.TeltanorTextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox7
        '
        Me.GroupBox7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GroupBox7.Controls.Add(Me.Label26)
        Me.GroupBox7.Controls.Add(Me.Label27)
        Me.GroupBox7.Controls.Add(Me.Label28)
        Me.GroupBox7.Controls.Add(Me.Label29)
        Me.GroupBox7.Controls.Add(Me.TeltanorCheckBox1)
        Me.GroupBox7.Controls.Add(Me.TeltanorCheckBox2)
        Me.GroupBox7.Controls.Add(Me.TeltanorTextBox3)
        Me.GroupBox7.Controls.Add(Me.GroupBox8)
        Me.GroupBox7.Controls.Add(Me.Label32)
        Me.GroupBox7.Controls.Add(Me.Label33)
        Me.GroupBox7.Controls.Add(Me.Label34)
        Me.GroupBox7.Controls.Add(Me.TeltanorTextBox6)
        Me.GroupBox7.Controls.Add(Me.TeltanorDateTimePicker3)
        Me.GroupBox7.Controls.Add(Me.TeltanorDateTimePicker4)
        Me.GroupBox7.Controls.Add(Me.RadioButton1)
        Me.GroupBox7.Controls.Add(Me.RadioButton2)
        Me.GroupBox7.Controls.Add(Me.TeltanorAccountClassEditingControl1)
        Me.GroupBox7.Controls.Add(Me.TeltanorTextBox7)
        Me.GroupBox7.Controls.Add(Me.TeltanorTextBox8)
        Me.GroupBox7.Controls.Add(Me.TeltanorTextBox9)
        Me.GroupBox7.Controls.Add(Me.TeltanorTextBox10)
        Me.GroupBox7.Controls.Add(Me.Label35)
        Me.GroupBox7.Controls.Add(Me.TeltanorTextBox11)
        Me.GroupBox7.Controls.Add(Me.TeltanorTextBox12)
        Me.GroupBox7.Location = New System.Drawing.Point(6, 9)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(169, 236)
        Me.GroupBox7.TabIndex = 3
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Filter"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(70, 129)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(60, 13)
        Me.Label26.TabIndex = 65
        Me.Label26.Text = "Reference:"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(97, 103)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(33, 13)
        Me.Label27.TabIndex = 64
        Me.Label27.Text = "Date:"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(39, 22)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(91, 13)
        Me.Label28.TabIndex = 2
        Me.Label28.Text = "Receivable Type:"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(80, 200)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(50, 13)
        Me.Label29.TabIndex = 69
        Me.Label29.Text = "Account:"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TeltanorCheckBox1
        '
        Me.TeltanorCheckBox1.AutoSize = True
        Me.TeltanorCheckBox1.Editable = True
        Me.TeltanorCheckBox1.Location = New System.Drawing.Point(136, 22)
        Me.TeltanorCheckBox1.Name = "TeltanorCheckBox1"
        Me.TeltanorCheckBox1.Size = New System.Drawing.Size(220, 17)
        Me.TeltanorCheckBox1.TabIndex = 0
        Me.TeltanorCheckBox1.Text = "Accrual (AR to be Received in FY ####)"
        Me.TeltanorCheckBox1.UseVisualStyleBackColor = True
        '
        'TeltanorCheckBox2
        '
        Me.TeltanorCheckBox2.AutoSize = True
        Me.TeltanorCheckBox2.Editable = True
        Me.TeltanorCheckBox2.Location = New System.Drawing.Point(136, 45)
        Me.TeltanorCheckBox2.Name = "TeltanorCheckBox2"
        Me.TeltanorCheckBox2.Size = New System.Drawing.Size(109, 17)
        Me.TeltanorCheckBox2.TabIndex = 1
        Me.TeltanorCheckBox2.Text = "Current Year (XR)"
        Me.TeltanorCheckBox2.UseVisualStyleBackColor = True
        '
        'TeltanorTextBox3
        '
        Me.TeltanorTextBox3.AllowNegativeNumbers = False
        Me.TeltanorTextBox3.AssociateLabel = Nothing
        Me.TeltanorTextBox3.AssociateLabelAutoSize = True
        Me.TeltanorTextBox3.AssociateLabelHighlightOnFocus = True
        Me.TeltanorTextBox3.AssociateLabelPadding = 5
        Me.TeltanorTextBox3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorTextBox3.AssociateLabelText = "-"
        Me.TeltanorTextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox3.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Integer
        Me.TeltanorTextBox3.Editable = True
        Me.TeltanorTextBox3.EnforceLowerCase = False
        Me.TeltanorTextBox3.EnforceNormalCase = False
        Me.TeltanorTextBox3.EnforceUpperCase = False
        Me.TeltanorTextBox3.HasAssociateLabel = False
        Me.TeltanorTextBox3.Location = New System.Drawing.Point(265, 74)
        Me.TeltanorTextBox3.MaxLength = 6
        Me.TeltanorTextBox3.MoneyPrecision = 2
        Me.TeltanorTextBox3.Name = "TeltanorTextBox3"
        Me.TeltanorTextBox3.Size = New System.Drawing.Size(107, 20)
        Me.TeltanorTextBox3.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox3.StripTabsFromClipboardText = True
        Me.TeltanorTextBox3.TabIndex = 5
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label30)
        Me.GroupBox8.Controls.Add(Me.Label31)
        Me.GroupBox8.Controls.Add(Me.TeltanorTextBox4)
        Me.GroupBox8.Controls.Add(Me.TeltanorTextBox5)
        Me.GroupBox8.Controls.Add(Me.TeltanorDateTimePicker1)
        Me.GroupBox8.Controls.Add(Me.TeltanorDateTimePicker2)
        Me.GroupBox8.Location = New System.Drawing.Point(518, 146)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(360, 73)
        Me.GroupBox8.TabIndex = 15
        Me.GroupBox8.TabStop = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(64, 45)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(48, 13)
        Me.Label30.TabIndex = 58
        Me.Label30.Text = "Audit ID:"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(52, 19)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(60, 13)
        Me.Label31.TabIndex = 57
        Me.Label31.Text = "Audit Date:"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TeltanorTextBox4
        '
        Me.TeltanorTextBox4.AllowNegativeNumbers = False
        Me.TeltanorTextBox4.AssociateLabel = Nothing
        Me.TeltanorTextBox4.AssociateLabelAutoSize = True
        Me.TeltanorTextBox4.AssociateLabelHighlightOnFocus = True
        Me.TeltanorTextBox4.AssociateLabelPadding = 5
        Me.TeltanorTextBox4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorTextBox4.AssociateLabelText = "-"
        Me.TeltanorTextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox4.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumeric
        Me.TeltanorTextBox4.Editable = True
        Me.TeltanorTextBox4.EnforceLowerCase = False
        Me.TeltanorTextBox4.EnforceNormalCase = False
        Me.TeltanorTextBox4.EnforceUpperCase = False
        Me.TeltanorTextBox4.HasAssociateLabel = False
        Me.TeltanorTextBox4.Location = New System.Drawing.Point(247, 41)
        Me.TeltanorTextBox4.MaxLength = 4
        Me.TeltanorTextBox4.MoneyPrecision = 2
        Me.TeltanorTextBox4.Name = "TeltanorTextBox4"
        Me.TeltanorTextBox4.Size = New System.Drawing.Size(107, 20)
        Me.TeltanorTextBox4.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox4.StripTabsFromClipboardText = True
        Me.TeltanorTextBox4.TabIndex = 3
        '
        'TeltanorTextBox5
        '
        Me.TeltanorTextBox5.AllowNegativeNumbers = False
        Me.TeltanorTextBox5.AssociateLabel = Nothing
        Me.TeltanorTextBox5.AssociateLabelAutoSize = True
        Me.TeltanorTextBox5.AssociateLabelHighlightOnFocus = True
        Me.TeltanorTextBox5.AssociateLabelPadding = 5
        Me.TeltanorTextBox5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorTextBox5.AssociateLabelText = "Audit ID:"
        Me.TeltanorTextBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox5.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumeric
        Me.TeltanorTextBox5.Editable = True
        Me.TeltanorTextBox5.EnforceLowerCase = False
        Me.TeltanorTextBox5.EnforceNormalCase = False
        Me.TeltanorTextBox5.EnforceUpperCase = False
        Me.TeltanorTextBox5.HasAssociateLabel = False
        Me.TeltanorTextBox5.Location = New System.Drawing.Point(118, 41)
        Me.TeltanorTextBox5.MaxLength = 4
        Me.TeltanorTextBox5.MoneyPrecision = 2
        Me.TeltanorTextBox5.Name = "TeltanorTextBox5"
        Me.TeltanorTextBox5.Size = New System.Drawing.Size(107, 20)
        Me.TeltanorTextBox5.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox5.StripTabsFromClipboardText = True
        Me.TeltanorTextBox5.TabIndex = 2
        '
        'TeltanorDateTimePicker1
        '
        Me.TeltanorDateTimePicker1.AssociateLabel = Nothing
        Me.TeltanorDateTimePicker1.AssociateLabelAutoSize = False
        Me.TeltanorDateTimePicker1.AssociateLabelHighlightOnFocus = True
        Me.TeltanorDateTimePicker1.AssociateLabelPadding = 25
        Me.TeltanorDateTimePicker1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorDateTimePicker1.AssociateLabelText = "Audit Date:"
        Me.TeltanorDateTimePicker1.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.TeltanorDateTimePicker1.ChangeBackColorOnFocus = True
        Me.TeltanorDateTimePicker1.CustomFormat = "MM/dd/yyyy"
        Me.TeltanorDateTimePicker1.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.DateOnScreen
        Me.TeltanorDateTimePicker1.DateOnScreen = New Date(2007, 3, 29, 0, 0, 0, 0)
        Me.TeltanorDateTimePicker1.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.FlexibleDateEntry
        Me.TeltanorDateTimePicker1.Editable = True
        Me.TeltanorDateTimePicker1.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TeltanorDateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.TeltanorDateTimePicker1.HasAssociateLabel = False
        Me.TeltanorDateTimePicker1.Location = New System.Drawing.Point(118, 15)
        Me.TeltanorDateTimePicker1.MinDate = New Date(1899, 12, 31, 0, 0, 0, 0)
        Me.TeltanorDateTimePicker1.Name = "TeltanorDateTimePicker1"
        Me.TeltanorDateTimePicker1.Size = New System.Drawing.Size(107, 20)
        Me.TeltanorDateTimePicker1.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.DateTime
        Me.TeltanorDateTimePicker1.TabIndex = 0
        Me.TeltanorDateTimePicker1.TabStop = False
        Me.TeltanorDateTimePicker1.Value = New Date(2007, 3, 29, 0, 0, 0, 0)
        '
        'TeltanorDateTimePicker2
        '
        Me.TeltanorDateTimePicker2.AssociateLabel = Nothing
        Me.TeltanorDateTimePicker2.AssociateLabelAutoSize = False
        Me.TeltanorDateTimePicker2.AssociateLabelHighlightOnFocus = True
        Me.TeltanorDateTimePicker2.AssociateLabelPadding = 5
        Me.TeltanorDateTimePicker2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorDateTimePicker2.AssociateLabelText = "-"
        Me.TeltanorDateTimePicker2.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.TeltanorDateTimePicker2.ChangeBackColorOnFocus = True
        Me.TeltanorDateTimePicker2.CustomFormat = "MM/dd/yyyy"
        Me.TeltanorDateTimePicker2.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.DateOnScreen
        Me.TeltanorDateTimePicker2.DateOnScreen = New Date(2007, 3, 29, 0, 0, 0, 0)
        Me.TeltanorDateTimePicker2.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.FlexibleDateEntry
        Me.TeltanorDateTimePicker2.Editable = True
        Me.TeltanorDateTimePicker2.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TeltanorDateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.TeltanorDateTimePicker2.HasAssociateLabel = False
        Me.TeltanorDateTimePicker2.Location = New System.Drawing.Point(247, 15)
        Me.TeltanorDateTimePicker2.MinDate = New Date(1899, 12, 31, 0, 0, 0, 0)
        Me.TeltanorDateTimePicker2.Name = "TeltanorDateTimePicker2"
        Me.TeltanorDateTimePicker2.Size = New System.Drawing.Size(107, 20)
        Me.TeltanorDateTimePicker2.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.DateTime
        Me.TeltanorDateTimePicker2.TabIndex = 1
        Me.TeltanorDateTimePicker2.TabStop = False
        Me.TeltanorDateTimePicker2.Value = New Date(2007, 3, 29, 0, 0, 0, 0)
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(67, 155)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(63, 13)
        Me.Label32.TabIndex = 66
        Me.Label32.Text = "Description:"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(566, 129)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(64, 13)
        Me.Label33.TabIndex = 68
        Me.Label33.Text = "Rcv Object:"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(584, 103)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(46, 13)
        Me.Label34.TabIndex = 67
        Me.Label34.Text = "Amount:"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TeltanorTextBox6
        '
        Me.TeltanorTextBox6.AllowNegativeNumbers = False
        Me.TeltanorTextBox6.AssociateLabel = Nothing
        Me.TeltanorTextBox6.AssociateLabelAutoSize = True
        Me.TeltanorTextBox6.AssociateLabelHighlightOnFocus = True
        Me.TeltanorTextBox6.AssociateLabelPadding = 5
        Me.TeltanorTextBox6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorTextBox6.AssociateLabelText = "-"
        Me.TeltanorTextBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox6.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Integer
        Me.TeltanorTextBox6.Editable = True
        Me.TeltanorTextBox6.EnforceLowerCase = False
        Me.TeltanorTextBox6.EnforceNormalCase = False
        Me.TeltanorTextBox6.EnforceUpperCase = False
        Me.TeltanorTextBox6.HasAssociateLabel = False
        Me.TeltanorTextBox6.Location = New System.Drawing.Point(265, 126)
        Me.TeltanorTextBox6.MaxLength = 6
        Me.TeltanorTextBox6.MoneyPrecision = 2
        Me.TeltanorTextBox6.Name = "TeltanorTextBox6"
        Me.TeltanorTextBox6.Size = New System.Drawing.Size(107, 20)
        Me.TeltanorTextBox6.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox6.StripTabsFromClipboardText = True
        Me.TeltanorTextBox6.TabIndex = 9
        '
        'TeltanorDateTimePicker3
        '
        Me.TeltanorDateTimePicker3.AssociateLabel = Nothing
        Me.TeltanorDateTimePicker3.AssociateLabelAutoSize = False
        Me.TeltanorDateTimePicker3.AssociateLabelHighlightOnFocus = True
        Me.TeltanorDateTimePicker3.AssociateLabelPadding = 5
        Me.TeltanorDateTimePicker3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorDateTimePicker3.AssociateLabelText = "-"
        Me.TeltanorDateTimePicker3.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.TeltanorDateTimePicker3.ChangeBackColorOnFocus = True
        Me.TeltanorDateTimePicker3.CustomFormat = "MM/dd/yyyy"
        Me.TeltanorDateTimePicker3.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.DateOnScreen
        Me.TeltanorDateTimePicker3.DateOnScreen = New Date(2007, 3, 29, 0, 0, 0, 0)
        Me.TeltanorDateTimePicker3.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.FlexibleDateEntry
        Me.TeltanorDateTimePicker3.Editable = True
        Me.TeltanorDateTimePicker3.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TeltanorDateTimePicker3.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.TeltanorDateTimePicker3.HasAssociateLabel = False
        Me.TeltanorDateTimePicker3.Location = New System.Drawing.Point(265, 100)
        Me.TeltanorDateTimePicker3.MinDate = New Date(1899, 12, 31, 0, 0, 0, 0)
        Me.TeltanorDateTimePicker3.Name = "TeltanorDateTimePicker3"
        Me.TeltanorDateTimePicker3.Size = New System.Drawing.Size(107, 20)
        Me.TeltanorDateTimePicker3.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.DateTime
        Me.TeltanorDateTimePicker3.TabIndex = 7
        Me.TeltanorDateTimePicker3.TabStop = False
        Me.TeltanorDateTimePicker3.Value = New Date(2007, 3, 29, 0, 0, 0, 0)
        '
        'TeltanorDateTimePicker4
        '
        Me.TeltanorDateTimePicker4.AssociateLabel = Nothing
        Me.TeltanorDateTimePicker4.AssociateLabelAutoSize = False
        Me.TeltanorDateTimePicker4.AssociateLabelHighlightOnFocus = True
        Me.TeltanorDateTimePicker4.AssociateLabelPadding = 5
        Me.TeltanorDateTimePicker4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorDateTimePicker4.AssociateLabelText = "Date:"
        Me.TeltanorDateTimePicker4.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.TeltanorDateTimePicker4.ChangeBackColorOnFocus = True
        Me.TeltanorDateTimePicker4.CustomFormat = "MM/dd/yyyy"
        Me.TeltanorDateTimePicker4.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.DateOnScreen
        Me.TeltanorDateTimePicker4.DateOnScreen = New Date(2007, 3, 29, 0, 0, 0, 0)
        Me.TeltanorDateTimePicker4.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.FlexibleDateEntry
        Me.TeltanorDateTimePicker4.Editable = True
        Me.TeltanorDateTimePicker4.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TeltanorDateTimePicker4.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.TeltanorDateTimePicker4.HasAssociateLabel = False
        Me.TeltanorDateTimePicker4.Location = New System.Drawing.Point(136, 100)
        Me.TeltanorDateTimePicker4.MinDate = New Date(1899, 12, 31, 0, 0, 0, 0)
        Me.TeltanorDateTimePicker4.Name = "TeltanorDateTimePicker4"
        Me.TeltanorDateTimePicker4.Size = New System.Drawing.Size(107, 20)
        Me.TeltanorDateTimePicker4.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.DateTime
        Me.TeltanorDateTimePicker4.TabIndex = 6
        Me.TeltanorDateTimePicker4.TabStop = False
        Me.TeltanorDateTimePicker4.Value = New Date(2007, 3, 29, 0, 0, 0, 0)
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(22, -62)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(184, 17)
        Me.RadioButton1.TabIndex = 31
        Me.RadioButton1.Text = "Update Current Year Receivables"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(22, -85)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(180, 17)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "Setup Receivables for Next Year"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'TeltanorAccountClassEditingControl1
        '
        Me.TeltanorAccountClassEditingControl1.AcctTitle = "Set Fields"
        Me.TeltanorAccountClassEditingControl1.AllowDropList = True
        Me.TeltanorAccountClassEditingControl1.AllowLookUp = True
        Me.TeltanorAccountClassEditingControl1.AllowPseudo = True
        Me.TeltanorAccountClassEditingControl1.AllowQuestionMark = True
        Me.TeltanorAccountClassEditingControl1.AllowQuestionMarksHistory = False
        Me.TeltanorAccountClassEditingControl1.AssociateLabelAutoSize = False
        Me.TeltanorAccountClassEditingControl1.AssociateLabelHighlightOnFocus = True
        Me.TeltanorAccountClassEditingControl1.AssociateLabelPadding = 5
        Me.TeltanorAccountClassEditingControl1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.TeltanorAccountClassEditingControl1.AssociateLabelText = "Set Fields"
        Me.TeltanorAccountClassEditingControl1.BackColor = System.Drawing.Color.White
        Me.TeltanorAccountClassEditingControl1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorAccountClassEditingControl1.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.TeltanorAccountClassEditingControl1.ChangeBackColorOnFocus = True
        Me.TeltanorAccountClassEditingControl1.ClipText = ""
        Me.TeltanorAccountClassEditingControl1.DataName = "Account"
        Me.TeltanorAccountClassEditingControl1.Editable = True
        Me.TeltanorAccountClassEditingControl1.EditingControlDataGridView = Nothing
        Me.TeltanorAccountClassEditingControl1.EditingControlFormattedValue = CType("", Object)
        Me.TeltanorAccountClassEditingControl1.EditingControlRowIndex = 0
        Me.TeltanorAccountClassEditingControl1.EditingControlValueChanged = True
        Me.TeltanorAccountClassEditingControl1.FldCount = 0
        Me.TeltanorAccountClassEditingControl1.FldPresetAllFields = ""
        Me.TeltanorAccountClassEditingControl1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TeltanorAccountClassEditingControl1.FormattedText = ""
        Me.TeltanorAccountClassEditingControl1.FormattingEnabled = True
        Me.TeltanorAccountClassEditingControl1.GrowOnGotFocus = False
        Me.TeltanorAccountClassEditingControl1.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.Manual
        Me.TeltanorAccountClassEditingControl1.HasAssociateLabel = True
        Me.TeltanorAccountClassEditingControl1.HeaderToolTip = "([Shift]+F1 for Help)"
        Me.TeltanorAccountClassEditingControl1.IsMasterFile = False
        Me.TeltanorAccountClassEditingControl1.Location = New System.Drawing.Point(152, 196)
        Me.TeltanorAccountClassEditingControl1.Name = "TeltanorAccountClassEditingControl1"
        Me.TeltanorAccountClassEditingControl1.PromptChar = Global.Microsoft.VisualBasic.ChrW(95)
        Me.TeltanorAccountClassEditingControl1.PseudoMode = False
        Me.TeltanorAccountClassEditingControl1.SelLength = 0
        Me.TeltanorAccountClassEditingControl1.SelStart = 0
        Me.TeltanorAccountClassEditingControl1.Size = New System.Drawing.Size(338, 23)
        Me.TeltanorAccountClassEditingControl1.TabIndex = 42
        '
        'TeltanorTextBox7
        '
        Me.TeltanorTextBox7.AllowNegativeNumbers = False
        Me.TeltanorTextBox7.AssociateLabel = Nothing
        Me.TeltanorTextBox7.AssociateLabelAutoSize = True
        Me.TeltanorTextBox7.AssociateLabelHighlightOnFocus = True
        Me.TeltanorTextBox7.AssociateLabelPadding = 5
        Me.TeltanorTextBox7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorTextBox7.AssociateLabelText = "Description:"
        Me.TeltanorTextBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox7.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumeric
        Me.TeltanorTextBox7.Editable = True
        Me.TeltanorTextBox7.EnforceLowerCase = False
        Me.TeltanorTextBox7.EnforceNormalCase = False
        Me.TeltanorTextBox7.EnforceUpperCase = False
        Me.TeltanorTextBox7.HasAssociateLabel = False
        Me.TeltanorTextBox7.Location = New System.Drawing.Point(136, 152)
        Me.TeltanorTextBox7.MaxLength = 30
        Me.TeltanorTextBox7.MoneyPrecision = 2
        Me.TeltanorTextBox7.Name = "TeltanorTextBox7"
        Me.TeltanorTextBox7.Size = New System.Drawing.Size(236, 20)
        Me.TeltanorTextBox7.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox7.StripTabsFromClipboardText = True
        Me.TeltanorTextBox7.TabIndex = 10
        '
        'TeltanorTextBox8
        '
        Me.TeltanorTextBox8.AllowNegativeNumbers = False
        Me.TeltanorTextBox8.AssociateLabel = Nothing
        Me.TeltanorTextBox8.AssociateLabelAutoSize = False
        Me.TeltanorTextBox8.AssociateLabelHighlightOnFocus = True
        Me.TeltanorTextBox8.AssociateLabelPadding = 5
        Me.TeltanorTextBox8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorTextBox8.AssociateLabelText = "-"
        Me.TeltanorTextBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox8.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Money
        Me.TeltanorTextBox8.Editable = True
        Me.TeltanorTextBox8.EnforceLowerCase = False
        Me.TeltanorTextBox8.EnforceNormalCase = False
        Me.TeltanorTextBox8.EnforceUpperCase = False
        Me.TeltanorTextBox8.HasAssociateLabel = False
        Me.TeltanorTextBox8.Location = New System.Drawing.Point(765, 100)
        Me.TeltanorTextBox8.MaxLength = 14
        Me.TeltanorTextBox8.MoneyPrecision = 2
        Me.TeltanorTextBox8.Name = "TeltanorTextBox8"
        Me.TeltanorTextBox8.Size = New System.Drawing.Size(107, 20)
        Me.TeltanorTextBox8.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox8.StripTabsFromClipboardText = True
        Me.TeltanorTextBox8.TabIndex = 13
        Me.TeltanorTextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TeltanorTextBox9
        '
        Me.TeltanorTextBox9.AllowNegativeNumbers = False
        Me.TeltanorTextBox9.AssociateLabel = Nothing
        Me.TeltanorTextBox9.AssociateLabelAutoSize = True
        Me.TeltanorTextBox9.AssociateLabelHighlightOnFocus = True
        Me.TeltanorTextBox9.AssociateLabelPadding = 5
        Me.TeltanorTextBox9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorTextBox9.AssociateLabelText = "Reference:"
        Me.TeltanorTextBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox9.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Integer
        Me.TeltanorTextBox9.Editable = True
        Me.TeltanorTextBox9.EnforceLowerCase = False
        Me.TeltanorTextBox9.EnforceNormalCase = False
        Me.TeltanorTextBox9.EnforceUpperCase = False
        Me.TeltanorTextBox9.HasAssociateLabel = False
        Me.TeltanorTextBox9.Location = New System.Drawing.Point(136, 126)
        Me.TeltanorTextBox9.MaxLength = 6
        Me.TeltanorTextBox9.MoneyPrecision = 2
        Me.TeltanorTextBox9.Name = "TeltanorTextBox9"
        Me.TeltanorTextBox9.Size = New System.Drawing.Size(107, 20)
        Me.TeltanorTextBox9.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox9.StripTabsFromClipboardText = True
        Me.TeltanorTextBox9.TabIndex = 8
        '
        'TeltanorTextBox10
        '
        Me.TeltanorTextBox10.AllowNegativeNumbers = False
        Me.TeltanorTextBox10.AssociateLabel = Nothing
        Me.TeltanorTextBox10.AssociateLabelAutoSize = True
        Me.TeltanorTextBox10.AssociateLabelHighlightOnFocus = True
        Me.TeltanorTextBox10.AssociateLabelPadding = 5
        Me.TeltanorTextBox10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorTextBox10.AssociateLabelText = "Receivable Number:"
        Me.TeltanorTextBox10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox10.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Integer
        Me.TeltanorTextBox10.Editable = True
        Me.TeltanorTextBox10.EnforceLowerCase = False
        Me.TeltanorTextBox10.EnforceNormalCase = False
        Me.TeltanorTextBox10.EnforceUpperCase = False
        Me.TeltanorTextBox10.HasAssociateLabel = False
        Me.TeltanorTextBox10.Location = New System.Drawing.Point(136, 74)
        Me.TeltanorTextBox10.MaxLength = 6
        Me.TeltanorTextBox10.MoneyPrecision = 2
        Me.TeltanorTextBox10.Name = "TeltanorTextBox10"
        Me.TeltanorTextBox10.Size = New System.Drawing.Size(107, 20)
        Me.TeltanorTextBox10.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox10.StripTabsFromClipboardText = True
        Me.TeltanorTextBox10.TabIndex = 4
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(26, 77)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(104, 13)
        Me.Label35.TabIndex = 56
        Me.Label35.Text = "Receivable Number:"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TeltanorTextBox11
        '
        Me.TeltanorTextBox11.AllowNegativeNumbers = False
        Me.TeltanorTextBox11.AssociateLabel = Nothing
        Me.TeltanorTextBox11.AssociateLabelAutoSize = False
        Me.TeltanorTextBox11.AssociateLabelHighlightOnFocus = True
        Me.TeltanorTextBox11.AssociateLabelPadding = 5
        Me.TeltanorTextBox11.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorTextBox11.AssociateLabelText = "Amount:"
        Me.TeltanorTextBox11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox11.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox11.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox11.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox11.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Money
        Me.TeltanorTextBox11.Editable = True
        Me.TeltanorTextBox11.EnforceLowerCase = False
        Me.TeltanorTextBox11.EnforceNormalCase = False
        Me.TeltanorTextBox11.EnforceUpperCase = False
        Me.TeltanorTextBox11.HasAssociateLabel = False
        Me.TeltanorTextBox11.Location = New System.Drawing.Point(636, 100)
        Me.TeltanorTextBox11.MaxLength = 14
        Me.TeltanorTextBox11.MoneyPrecision = 2
        Me.TeltanorTextBox11.Name = "TeltanorTextBox11"
        Me.TeltanorTextBox11.Size = New System.Drawing.Size(107, 20)
        Me.TeltanorTextBox11.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox11.StripTabsFromClipboardText = True
        Me.TeltanorTextBox11.TabIndex = 12
        Me.TeltanorTextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TeltanorTextBox12
        '
        Me.TeltanorTextBox12.AllowNegativeNumbers = False
        Me.TeltanorTextBox12.AssociateLabel = Nothing
        Me.TeltanorTextBox12.AssociateLabelAutoSize = True
        Me.TeltanorTextBox12.AssociateLabelHighlightOnFocus = True
        Me.TeltanorTextBox12.AssociateLabelPadding = 5
        Me.TeltanorTextBox12.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorTextBox12.AssociateLabelText = "Rcv Object:"
        Me.TeltanorTextBox12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox12.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox12.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox12.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox12.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Integer
        Me.TeltanorTextBox12.Editable = True
        Me.TeltanorTextBox12.EnforceLowerCase = False
        Me.TeltanorTextBox12.EnforceNormalCase = False
        Me.TeltanorTextBox12.EnforceUpperCase = False
        Me.TeltanorTextBox12.HasAssociateLabel = False
        Me.TeltanorTextBox12.Location = New System.Drawing.Point(636, 126)
        Me.TeltanorTextBox12.MaxLength = 8
        Me.TeltanorTextBox12.MoneyPrecision = 2
        Me.TeltanorTextBox12.Name = "TeltanorTextBox12"
        Me.TeltanorTextBox12.Size = New System.Drawing.Size(107, 20)
        Me.TeltanorTextBox12.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox12.StripTabsFromClipboardText = True
        Me.TeltanorTextBox12.TabIndex = 14
        '
        'TeltanorGridNET1
        '
        Me.TeltanorGridNET1.AllowAddNew = False
        Me.TeltanorGridNET1.AllowUserToAddRows = False
        Me.TeltanorGridNET1.AllowUserToDeleteRows = False
        Me.TeltanorGridNET1.AllowUserToOrderColumns = True
        Me.TeltanorGridNET1.AllowUserToResizeColumns = False
        Me.TeltanorGridNET1.AllowUserToResizeRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Info
        Me.TeltanorGridNET1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.TeltanorGridNET1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TeltanorGridNET1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.TeltanorGridNET1.AutoTabInReadOnlyCell = False
        Me.TeltanorGridNET1.ChangeCellOnRightClick = False
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TeltanorGridNET1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.TeltanorGridNET1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TeltanorGridNET1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14})
        Me.TeltanorGridNET1.ColumnType = TELTANORSystem.GUI.Controls.TELTANORGridNET.GridColumnType.VariableColumns
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TeltanorGridNET1.DefaultCellStyle = DataGridViewCellStyle7
        Me.TeltanorGridNET1.Editable = False
        Me.TeltanorGridNET1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.TeltanorGridNET1.FileSaveLocation = Nothing
        Me.TeltanorGridNET1.GlobalGLDSYSDistrict = Nothing
        Me.TeltanorGridNET1.GridBold = False
        Me.TeltanorGridNET1.GridFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TeltanorGridNET1.GrowingCombo = False
        Me.TeltanorGridNET1.HeaderBold = False
        Me.TeltanorGridNET1.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TeltanorGridNET1.ImportAllowFixedLengthFile = False
        Me.TeltanorGridNET1.ImportAppendData = True
        Me.TeltanorGridNET1.ImportBypassRowsWithDuplicateData = False
        Me.TeltanorGridNET1.ImportColumns = 0
        Me.TeltanorGridNET1.ImportFileLocation = Nothing
        Me.TeltanorGridNET1.ImportFixedLengthFileFilter = ""
        Me.TeltanorGridNET1.ImportFixedLengthFileFilterCol = -1
        Me.TeltanorGridNET1.ImportMaximumRows = 10000
        Me.TeltanorGridNET1.ImportProcessEveryAcctLine = False
        Me.TeltanorGridNET1.ImportRemoveHeader = True
        Me.TeltanorGridNET1.ImportReturnFixedLengthFileRow = False
        Me.TeltanorGridNET1.InterceptTabs = True
        Me.TeltanorGridNET1.JustCalculateNoOfPages = False
        Me.TeltanorGridNET1.Location = New System.Drawing.Point(8, 288)
        Me.TeltanorGridNET1.Name = "TeltanorGridNET1"
        Me.TeltanorGridNET1.Persistence = False
        Me.TeltanorGridNET1.PresetNewAccountClassColumnWithWildCards = False
        Me.TeltanorGridNET1.ProcessBackTabKeyPressed = False
        Me.TeltanorGridNET1.RowHeadersWidth = 40
        Me.TeltanorGridNET1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.TeltanorGridNET1.RowHeight = 22
        Me.TeltanorGridNET1.Size = New System.Drawing.Size(154, 0)
        Me.TeltanorGridNET1.SmartCombo = False
        Me.TeltanorGridNET1.TabIndex = 0
        Me.TeltanorGridNET1.WordWrap = True
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "Type"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 56
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Number"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 69
        '
        'DataGridViewTextBoxColumn3
        '
        DataGridViewCellStyle8.Format = "U"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn3.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 55
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "Reference"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 82
        '
        'DataGridViewTextBoxColumn5
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn5.HeaderText = "Account Title"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn5.Width = 95
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn6.Width = 85
        '
        'DataGridViewTextBoxColumn7
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "N2"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn7.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.Width = 68
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "Rev"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 52
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "Rcv Objt"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 74
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.Width = 66
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.HeaderText = "PO Number"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Width = 87
        '
        'DataGridViewTextBoxColumn12
        '
        DataGridViewCellStyle11.Format = "d"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.DataGridViewTextBoxColumn12.DefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridViewTextBoxColumn12.HeaderText = "Audit Date"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Width = 82
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.HeaderText = "Audit ID"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.Width = 70
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.HeaderText = "ArrIndex"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Visible = False
        Me.DataGridViewTextBoxColumn14.Width = 71
        '
        'TabPage2
        '
        Me.TabPage2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TabPage2.Controls.Add(Me.GroupBox9)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(919, 445)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Post Receipts - AR/RR (ARS020/21)"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox9.Controls.Add(Me.TeltanorGridNET2)
        Me.GroupBox9.Controls.Add(Me.Label36)
        Me.GroupBox9.Controls.Add(Me.Label37)
        Me.GroupBox9.Controls.Add(Me.TeltanorTextBox13)
        Me.GroupBox9.Controls.Add(Me.TeltanorTextBox14)
        Me.GroupBox9.Controls.Add(Me.GroupBox10)
        Me.GroupBox9.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(910, 433)
        Me.GroupBox9.TabIndex = 26
        Me.GroupBox9.TabStop = False
        '
        'TeltanorGridNET2
        '
        Me.TeltanorGridNET2.AllowAddNew = False
        Me.TeltanorGridNET2.AllowUserToAddRows = False
        Me.TeltanorGridNET2.AllowUserToDeleteRows = False
        Me.TeltanorGridNET2.AllowUserToOrderColumns = True
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Info
        Me.TeltanorGridNET2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle12
        Me.TeltanorGridNET2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TeltanorGridNET2.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.TeltanorGridNET2.AutoTabInReadOnlyCell = False
        Me.TeltanorGridNET2.ChangeCellOnRightClick = False
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TeltanorGridNET2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.TeltanorGridNET2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TeltanorGridNET2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29})
        Me.TeltanorGridNET2.ColumnType = TELTANORSystem.GUI.Controls.TELTANORGridNET.GridColumnType.VariableColumns
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TeltanorGridNET2.DefaultCellStyle = DataGridViewCellStyle14
        Me.TeltanorGridNET2.Editable = False
        Me.TeltanorGridNET2.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.TeltanorGridNET2.FileSaveLocation = Nothing
        Me.TeltanorGridNET2.GlobalGLDSYSDistrict = Nothing
        Me.TeltanorGridNET2.GridBold = False
        Me.TeltanorGridNET2.GridFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TeltanorGridNET2.GrowingCombo = False
        Me.TeltanorGridNET2.HeaderBold = False
        Me.TeltanorGridNET2.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TeltanorGridNET2.ImportAllowFixedLengthFile = False
        Me.TeltanorGridNET2.ImportAppendData = True
        Me.TeltanorGridNET2.ImportBypassRowsWithDuplicateData = False
        Me.TeltanorGridNET2.ImportColumns = 0
        Me.TeltanorGridNET2.ImportFileLocation = Nothing
        Me.TeltanorGridNET2.ImportFixedLengthFileFilter = ""
        Me.TeltanorGridNET2.ImportFixedLengthFileFilterCol = -1
        Me.TeltanorGridNET2.ImportMaximumRows = 10000
        Me.TeltanorGridNET2.ImportProcessEveryAcctLine = False
        Me.TeltanorGridNET2.ImportRemoveHeader = True
        Me.TeltanorGridNET2.ImportReturnFixedLengthFileRow = False
        Me.TeltanorGridNET2.InterceptTabs = True
        Me.TeltanorGridNET2.JustCalculateNoOfPages = False
        Me.TeltanorGridNET2.Location = New System.Drawing.Point(8, 288)
        Me.TeltanorGridNET2.Name = "TeltanorGridNET2"
        Me.TeltanorGridNET2.Persistence = False
        Me.TeltanorGridNET2.PresetNewAccountClassColumnWithWildCards = False
        Me.TeltanorGridNET2.ProcessBackTabKeyPressed = False
        Me.TeltanorGridNET2.RowHeadersWidth = 40
        Me.TeltanorGridNET2.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.TeltanorGridNET2.RowHeight = 22
        Me.TeltanorGridNET2.Size = New System.Drawing.Size(881, 145)
        Me.TeltanorGridNET2.SmartCombo = False
        Me.TeltanorGridNET2.TabIndex = 0
        Me.TeltanorGridNET2.WordWrap = True
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.HeaderText = "Type"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Width = 56
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.HeaderText = "Number"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.Width = 69
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.HeaderText = "FY"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.Width = 45
        '
        'DataGridViewTextBoxColumn18
        '
        DataGridViewCellStyle15.Format = "U"
        DataGridViewCellStyle15.NullValue = Nothing
        Me.DataGridViewTextBoxColumn18.DefaultCellStyle = DataGridViewCellStyle15
        Me.DataGridViewTextBoxColumn18.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.Width = 55
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.HeaderText = "Reference"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.Width = 82
        '
        'DataGridViewTextBoxColumn20
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn20.DefaultCellStyle = DataGridViewCellStyle16
        Me.DataGridViewTextBoxColumn20.HeaderText = "Account Title"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn20.Width = 95
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.HeaderText = "Description"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn21.Width = 85
        '
        'DataGridViewTextBoxColumn22
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "N2"
        DataGridViewCellStyle17.NullValue = Nothing
        Me.DataGridViewTextBoxColumn22.DefaultCellStyle = DataGridViewCellStyle17
        Me.DataGridViewTextBoxColumn22.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.Width = 68
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.HeaderText = "Rev"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.Width = 52
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.HeaderText = "Rcv Objt"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.Width = 74
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.HeaderText = "Vendor"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.Width = 66
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.HeaderText = "PO Number"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.Width = 87
        '
        'DataGridViewTextBoxColumn27
        '
        DataGridViewCellStyle18.Format = "d"
        DataGridViewCellStyle18.NullValue = Nothing
        Me.DataGridViewTextBoxColumn27.DefaultCellStyle = DataGridViewCellStyle18
        Me.DataGridViewTextBoxColumn27.HeaderText = "Audit Date"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.Width = 82
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.HeaderText = "Audit ID"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.Width = 70
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.HeaderText = "ArrIndex"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.Visible = False
        Me.DataGridViewTextBoxColumn29.Width = 71
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(327, 259)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(34, 13)
        Me.Label36.TabIndex = 50
        Me.Label36.Text = "Total:"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(23, 259)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(167, 13)
        Me.Label37.TabIndex = 49
        Me.Label37.Text = "Established Receivables (Cur FY):"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TeltanorTextBox13
        '
        Me.TeltanorTextBox13.AllowNegativeNumbers = False
        Me.TeltanorTextBox13.AssociateLabelAutoSize = True
        Me.TeltanorTextBox13.AssociateLabelHighlightOnFocus = True
        Me.TeltanorTextBox13.AssociateLabelPadding = 5
        Me.TeltanorTextBox13.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorTextBox13.AssociateLabelText = ""
        Me.TeltanorTextBox13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox13.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox13.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox13.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox13.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Money
        Me.TeltanorTextBox13.Editable = False
        Me.TeltanorTextBox13.Enabled = False
        Me.TeltanorTextBox13.EnforceLowerCase = False
        Me.TeltanorTextBox13.EnforceNormalCase = False
        Me.TeltanorTextBox13.EnforceUpperCase = False
        Me.TeltanorTextBox13.HasAssociateLabel = True
        Me.TeltanorTextBox13.Location = New System.Drawing.Point(367, 256)
        Me.TeltanorTextBox13.MoneyPrecision = 2
        Me.TeltanorTextBox13.Name = "TeltanorTextBox13"
        Me.TeltanorTextBox13.ReadOnly = True
        Me.TeltanorTextBox13.Size = New System.Drawing.Size(107, 20)
        Me.TeltanorTextBox13.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox13.StripTabsFromClipboardText = True
        Me.TeltanorTextBox13.TabIndex = 46
        Me.TeltanorTextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TeltanorTextBox14
        '
        Me.TeltanorTextBox14.AllowNegativeNumbers = False
        Me.TeltanorTextBox14.AssociateLabelAutoSize = True
        Me.TeltanorTextBox14.AssociateLabelHighlightOnFocus = True
        Me.TeltanorTextBox14.AssociateLabelPadding = 5
        Me.TeltanorTextBox14.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorTextBox14.AssociateLabelText = ""
        Me.TeltanorTextBox14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox14.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox14.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox14.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox14.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumeric
        Me.TeltanorTextBox14.Editable = False
        Me.TeltanorTextBox14.Enabled = False
        Me.TeltanorTextBox14.EnforceLowerCase = False
        Me.TeltanorTextBox14.EnforceNormalCase = False
        Me.TeltanorTextBox14.EnforceUpperCase = False
        Me.TeltanorTextBox14.HasAssociateLabel = True
        Me.TeltanorTextBox14.Location = New System.Drawing.Point(214, 256)
        Me.TeltanorTextBox14.MoneyPrecision = 2
        Me.TeltanorTextBox14.Name = "TeltanorTextBox14"
        Me.TeltanorTextBox14.ReadOnly = True
        Me.TeltanorTextBox14.Size = New System.Drawing.Size(107, 20)
        Me.TeltanorTextBox14.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox14.StripTabsFromClipboardText = True
        Me.TeltanorTextBox14.TabIndex = 45
        Me.TeltanorTextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox10
        '
        Me.GroupBox10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.GroupBox10.Controls.Add(Me.CheckBox1)
        Me.GroupBox10.Controls.Add(Me.CheckBox2)
        Me.GroupBox10.Controls.Add(Me.Label38)
        Me.GroupBox10.Controls.Add(Me.TeltanorDateTimePicker5)
        Me.GroupBox10.Controls.Add(Me.TeltanorAccountClassEditingControl2)
        Me.GroupBox10.Controls.Add(Me.TeltanorDateTimePicker6)
        Me.GroupBox10.Controls.Add(Me.TeltanorCheckBox3)
        Me.GroupBox10.Controls.Add(Me.TeltanorCheckBox4)
        Me.GroupBox10.Controls.Add(Me.Label39)
        Me.GroupBox10.Controls.Add(Me.Label40)
        Me.GroupBox10.Controls.Add(Me.Label41)
        Me.GroupBox10.Controls.Add(Me.Label42)
        Me.GroupBox10.Controls.Add(Me.Label43)
        Me.GroupBox10.Controls.Add(Me.TeltanorTextBox15)
        Me.GroupBox10.Controls.Add(Me.Label44)
        Me.GroupBox10.Controls.Add(Me.Label45)
        Me.GroupBox10.Controls.Add(Me.TeltanorTextBox16)
        Me.GroupBox10.Controls.Add(Me.RadioButton5)
        Me.GroupBox10.Controls.Add(Me.RadioButton6)
        Me.GroupBox10.Controls.Add(Me.TeltanorTextBox17)
        Me.GroupBox10.Controls.Add(Me.Label46)
        Me.GroupBox10.Controls.Add(Me.TeltanorTextBox18)
        Me.GroupBox10.Controls.Add(Me.GroupBox11)
        Me.GroupBox10.Controls.Add(Me.Label49)
        Me.GroupBox10.Controls.Add(Me.TeltanorTextBox21)
        Me.GroupBox10.Controls.Add(Me.TeltanorTextBox22)
        Me.GroupBox10.Controls.Add(Me.TeltanorComboBox1)
        Me.GroupBox10.Controls.Add(Me.TeltanorTextBox23)
        Me.GroupBox10.Controls.Add(Me.TeltanorTextBox24)
        Me.GroupBox10.Location = New System.Drawing.Point(6, 9)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(898, 237)
        Me.GroupBox10.TabIndex = 41
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Filter"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(597, 23)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(25, 13)
        Me.Label38.TabIndex = 124
        Me.Label38.Text = "Via:"
        '
        'TeltanorDateTimePicker5
        '
        Me.TeltanorDateTimePicker5.AssociateLabel = Nothing
        Me.TeltanorDateTimePicker5.AssociateLabelAutoSize = False
        Me.TeltanorDateTimePicker5.AssociateLabelHighlightOnFocus = False
        Me.TeltanorDateTimePicker5.AssociateLabelPadding = 0
        Me.TeltanorDateTimePicker5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorDateTimePicker5.AssociateLabelText = Nothing
        Me.TeltanorDateTimePicker5.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.TeltanorDateTimePicker5.ChangeBackColorOnFocus = True
        Me.TeltanorDateTimePicker5.CustomFormat = "MM/dd/yyyy"
        Me.TeltanorDateTimePicker5.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.DateOnScreen
        Me.TeltanorDateTimePicker5.DateOnScreen = New Date(2007, 3, 28, 0, 0, 0, 0)
        Me.TeltanorDateTimePicker5.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.FlexibleDateEntry
        Me.TeltanorDateTimePicker5.Editable = True
        Me.TeltanorDateTimePicker5.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.TeltanorDateTimePicker5.HasAssociateLabel = False
        Me.TeltanorDateTimePicker5.Location = New System.Drawing.Point(136, 100)
        Me.TeltanorDateTimePicker5.Name = "TeltanorDateTimePicker5"
        Me.TeltanorDateTimePicker5.Size = New System.Drawing.Size(107, 20)
        Me.TeltanorDateTimePicker5.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.DateTime
        Me.TeltanorDateTimePicker5.TabIndex = 4
        Me.TeltanorDateTimePicker5.TabStop = False
        Me.TeltanorDateTimePicker5.Value = New Date(2007, 3, 28, 0, 0, 0, 0)
        '
        'TeltanorAccountClassEditingControl2
        '
        Me.TeltanorAccountClassEditingControl2.AcctTitle = "Set Fields"
        Me.TeltanorAccountClassEditingControl2.AllowDropList = True
        Me.TeltanorAccountClassEditingControl2.AllowLookUp = True
        Me.TeltanorAccountClassEditingControl2.AllowPseudo = True
        Me.TeltanorAccountClassEditingControl2.AllowQuestionMark = True
        Me.TeltanorAccountClassEditingControl2.AllowQuestionMarksHistory = False
        Me.TeltanorAccountClassEditingControl2.AssociateLabelAutoSize = False
        Me.TeltanorAccountClassEditingControl2.AssociateLabelHighlightOnFocus = True
        Me.TeltanorAccountClassEditingControl2.AssociateLabelPadding = 5
        Me.TeltanorAccountClassEditingControl2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.TeltanorAccountClassEditingControl2.AssociateLabelText = "Set Fields"
        Me.TeltanorAccountClassEditingControl2.BackColor = System.Drawing.Color.White
        Me.TeltanorAccountClassEditingControl2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorAccountClassEditingControl2.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.TeltanorAccountClassEditingControl2.ChangeBackColorOnFocus = True
        Me.TeltanorAccountClassEditingControl2.ClipText = ""
        Me.TeltanorAccountClassEditingControl2.DataName = "Account"
        Me.TeltanorAccountClassEditingControl2.Editable = True
        Me.TeltanorAccountClassEditingControl2.EditingControlDataGridView = Nothing
        Me.TeltanorAccountClassEditingControl2.EditingControlFormattedValue = CType("", Object)
        Me.TeltanorAccountClassEditingControl2.EditingControlRowIndex = 0
        Me.TeltanorAccountClassEditingControl2.EditingControlValueChanged = True
        Me.TeltanorAccountClassEditingControl2.FldCount = 0
        Me.TeltanorAccountClassEditingControl2.FldPresetAllFields = ""
        Me.TeltanorAccountClassEditingControl2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TeltanorAccountClassEditingControl2.FormattedText = ""
        Me.TeltanorAccountClassEditingControl2.FormattingEnabled = True
        Me.TeltanorAccountClassEditingControl2.GrowOnGotFocus = False
        Me.TeltanorAccountClassEditingControl2.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.Manual
        Me.TeltanorAccountClassEditingControl2.HasAssociateLabel = True
        Me.TeltanorAccountClassEditingControl2.HeaderToolTip = "([Shift]+F1 for Help)"
        Me.TeltanorAccountClassEditingControl2.IsMasterFile = False
        Me.TeltanorAccountClassEditingControl2.Location = New System.Drawing.Point(152, 196)
        Me.TeltanorAccountClassEditingControl2.Name = "TeltanorAccountClassEditingControl2"
        Me.TeltanorAccountClassEditingControl2.PromptChar = Global.Microsoft.VisualBasic.ChrW(95)
        Me.TeltanorAccountClassEditingControl2.PseudoMode = False
        Me.TeltanorAccountClassEditingControl2.SelLength = 0
        Me.TeltanorAccountClassEditingControl2.SelStart = 0
        Me.TeltanorAccountClassEditingControl2.Size = New System.Drawing.Size(338, 23)
        Me.TeltanorAccountClassEditingControl2.TabIndex = 40
        '
        'TeltanorDateTimePicker6
        '
        Me.TeltanorDateTimePicker6.AssociateLabel = Nothing
        Me.TeltanorDateTimePicker6.AssociateLabelAutoSize = False
        Me.TeltanorDateTimePicker6.AssociateLabelHighlightOnFocus = False
        Me.TeltanorDateTimePicker6.AssociateLabelPadding = 0
        Me.TeltanorDateTimePicker6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorDateTimePicker6.AssociateLabelText = Nothing
        Me.TeltanorDateTimePicker6.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.TeltanorDateTimePicker6.ChangeBackColorOnFocus = True
        Me.TeltanorDateTimePicker6.CustomFormat = "MM/dd/yyyy"
        Me.TeltanorDateTimePicker6.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.DateOnScreen
        Me.TeltanorDateTimePicker6.DateOnScreen = New Date(2007, 3, 28, 0, 0, 0, 0)
        Me.TeltanorDateTimePicker6.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.FlexibleDateEntry
        Me.TeltanorDateTimePicker6.Editable = True
        Me.TeltanorDateTimePicker6.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.TeltanorDateTimePicker6.HasAssociateLabel = False
        Me.TeltanorDateTimePicker6.Location = New System.Drawing.Point(265, 100)
        Me.TeltanorDateTimePicker6.Name = "TeltanorDateTimePicker6"
        Me.TeltanorDateTimePicker6.Size = New System.Drawing.Size(107, 20)
        Me.TeltanorDateTimePicker6.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.DateTime
        Me.TeltanorDateTimePicker6.TabIndex = 5
        Me.TeltanorDateTimePicker6.TabStop = False
        Me.TeltanorDateTimePicker6.Value = New Date(2007, 3, 28, 0, 0, 0, 0)
        '
        'TeltanorCheckBox3
        '
        Me.TeltanorCheckBox3.AutoSize = True
        Me.TeltanorCheckBox3.Editable = True
        Me.TeltanorCheckBox3.Location = New System.Drawing.Point(136, 22)
        Me.TeltanorCheckBox3.Name = "TeltanorCheckBox3"
        Me.TeltanorCheckBox3.Size = New System.Drawing.Size(187, 17)
        Me.TeltanorCheckBox3.TabIndex = 0
        Me.TeltanorCheckBox3.Text = "Accrual  (AR - Set up in FY ####)"
        Me.TeltanorCheckBox3.UseVisualStyleBackColor = True
        '
        'TeltanorCheckBox4
        '
        Me.TeltanorCheckBox4.AutoSize = True
        Me.TeltanorCheckBox4.Editable = True
        Me.TeltanorCheckBox4.Location = New System.Drawing.Point(136, 45)
        Me.TeltanorCheckBox4.Name = "TeltanorCheckBox4"
        Me.TeltanorCheckBox4.Size = New System.Drawing.Size(109, 17)
        Me.TeltanorCheckBox4.TabIndex = 1
        Me.TeltanorCheckBox4.Text = "Current Year (XR)"
        Me.TeltanorCheckBox4.UseVisualStyleBackColor = True
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(67, 155)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(63, 13)
        Me.Label39.TabIndex = 98
        Me.Label39.Text = "Description:"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(70, 129)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(60, 13)
        Me.Label40.TabIndex = 97
        Me.Label40.Text = "Reference:"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(26, 77)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(104, 13)
        Me.Label41.TabIndex = 95
        Me.Label41.Text = "Receivable Number:"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(576, 103)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(46, 13)
        Me.Label42.TabIndex = 99
        Me.Label42.Text = "Amount:"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(97, 103)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(33, 13)
        Me.Label43.TabIndex = 96
        Me.Label43.Text = "Date:"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TeltanorTextBox15
        '
        Me.TeltanorTextBox15.AllowNegativeNumbers = False
        Me.TeltanorTextBox15.AssociateLabelAutoSize = True
        Me.TeltanorTextBox15.AssociateLabelHighlightOnFocus = True
        Me.TeltanorTextBox15.AssociateLabelPadding = 5
        Me.TeltanorTextBox15.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorTextBox15.AssociateLabelText = ""
        Me.TeltanorTextBox15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox15.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox15.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox15.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox15.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Integer
        Me.TeltanorTextBox15.Editable = True
        Me.TeltanorTextBox15.EnforceLowerCase = False
        Me.TeltanorTextBox15.EnforceNormalCase = False
        Me.TeltanorTextBox15.EnforceUpperCase = False
        Me.TeltanorTextBox15.HasAssociateLabel = True
        Me.TeltanorTextBox15.Location = New System.Drawing.Point(136, 126)
        Me.TeltanorTextBox15.MaxLength = 6
        Me.TeltanorTextBox15.MoneyPrecision = 2
        Me.TeltanorTextBox15.Name = "TeltanorTextBox15"
        Me.TeltanorTextBox15.Size = New System.Drawing.Size(107, 20)
        Me.TeltanorTextBox15.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox15.StripTabsFromClipboardText = True
        Me.TeltanorTextBox15.TabIndex = 6
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(39, 22)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(91, 13)
        Me.Label44.TabIndex = 82
        Me.Label44.Text = "Receivable Type:"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(509, 77)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(113, 13)
        Me.Label45.TabIndex = 114
        Me.Label45.Text = "Years back to include:"
        '
        'TeltanorTextBox16
        '
        Me.TeltanorTextBox16.AllowNegativeNumbers = False
        Me.TeltanorTextBox16.AssociateLabelAutoSize = True
        Me.TeltanorTextBox16.AssociateLabelHighlightOnFocus = True
        Me.TeltanorTextBox16.AssociateLabelPadding = 5
        Me.TeltanorTextBox16.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorTextBox16.AssociateLabelText = ""
        Me.TeltanorTextBox16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox16.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox16.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox16.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox16.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Integer
        Me.TeltanorTextBox16.Editable = True
        Me.TeltanorTextBox16.EnforceLowerCase = False
        Me.TeltanorTextBox16.EnforceNormalCase = False
        Me.TeltanorTextBox16.EnforceUpperCase = False
        Me.TeltanorTextBox16.HasAssociateLabel = True
        Me.TeltanorTextBox16.Location = New System.Drawing.Point(265, 74)
        Me.TeltanorTextBox16.MaxLength = 6
        Me.TeltanorTextBox16.MoneyPrecision = 2
        Me.TeltanorTextBox16.Name = "TeltanorTextBox16"
        Me.TeltanorTextBox16.Size = New System.Drawing.Size(107, 20)
        Me.TeltanorTextBox16.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox16.StripTabsFromClipboardText = True
        Me.TeltanorTextBox16.TabIndex = 3
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(22, -62)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(184, 17)
        Me.RadioButton5.TabIndex = 31
        Me.RadioButton5.Text = "Update Current Year Receivables"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(22, -85)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(180, 17)
        Me.RadioButton6.TabIndex = 30
        Me.RadioButton6.Text = "Setup Receivables for Next Year"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'TeltanorTextBox17
        '
        Me.TeltanorTextBox17.AllowNegativeNumbers = False
        Me.TeltanorTextBox17.AssociateLabelAutoSize = True
        Me.TeltanorTextBox17.AssociateLabelHighlightOnFocus = True
        Me.TeltanorTextBox17.AssociateLabelPadding = 5
        Me.TeltanorTextBox17.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorTextBox17.AssociateLabelText = ""
        Me.TeltanorTextBox17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox17.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox17.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox17.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox17.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumeric
        Me.TeltanorTextBox17.Editable = True
        Me.TeltanorTextBox17.EnforceLowerCase = False
        Me.TeltanorTextBox17.EnforceNormalCase = False
        Me.TeltanorTextBox17.EnforceUpperCase = False
        Me.TeltanorTextBox17.HasAssociateLabel = True
        Me.TeltanorTextBox17.Location = New System.Drawing.Point(136, 152)
        Me.TeltanorTextBox17.MaxLength = 30
        Me.TeltanorTextBox17.MoneyPrecision = 2
        Me.TeltanorTextBox17.Name = "TeltanorTextBox17"
        Me.TeltanorTextBox17.Size = New System.Drawing.Size(236, 20)
        Me.TeltanorTextBox17.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox17.StripTabsFromClipboardText = True
        Me.TeltanorTextBox17.TabIndex = 8
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(558, 129)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(64, 13)
        Me.Label46.TabIndex = 103
        Me.Label46.Text = "Rcv Object:"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TeltanorTextBox18
        '
        Me.TeltanorTextBox18.AllowNegativeNumbers = False
        Me.TeltanorTextBox18.AssociateLabelAutoSize = True
        Me.TeltanorTextBox18.AssociateLabelHighlightOnFocus = True
        Me.TeltanorTextBox18.AssociateLabelPadding = 5
        Me.TeltanorTextBox18.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorTextBox18.AssociateLabelText = ""
        Me.TeltanorTextBox18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox18.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox18.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox18.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox18.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Integer
        Me.TeltanorTextBox18.Editable = True
        Me.TeltanorTextBox18.EnforceLowerCase = False
        Me.TeltanorTextBox18.EnforceNormalCase = False
        Me.TeltanorTextBox18.EnforceUpperCase = False
        Me.TeltanorTextBox18.HasAssociateLabel = True
        Me.TeltanorTextBox18.Location = New System.Drawing.Point(265, 126)
        Me.TeltanorTextBox18.MaxLength = 6
        Me.TeltanorTextBox18.MoneyPrecision = 2
        Me.TeltanorTextBox18.Name = "TeltanorTextBox18"
        Me.TeltanorTextBox18.Size = New System.Drawing.Size(107, 20)
        Me.TeltanorTextBox18.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox18.StripTabsFromClipboardText = True
        Me.TeltanorTextBox18.TabIndex = 7
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.TeltanorDateTimePicker7)
        Me.GroupBox11.Controls.Add(Me.Label47)
        Me.GroupBox11.Controls.Add(Me.TeltanorDateTimePicker8)
        Me.GroupBox11.Controls.Add(Me.Label48)
        Me.GroupBox11.Controls.Add(Me.TeltanorTextBox19)
        Me.GroupBox11.Controls.Add(Me.TeltanorTextBox20)
        Me.GroupBox11.Location = New System.Drawing.Point(510, 146)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(360, 73)
        Me.GroupBox11.TabIndex = 15
        Me.GroupBox11.TabStop = False
        '
        'TeltanorDateTimePicker7
        '
        Me.TeltanorDateTimePicker7.AssociateLabel = Nothing
        Me.TeltanorDateTimePicker7.AssociateLabelAutoSize = False
        Me.TeltanorDateTimePicker7.AssociateLabelHighlightOnFocus = False
        Me.TeltanorDateTimePicker7.AssociateLabelPadding = 0
        Me.TeltanorDateTimePicker7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorDateTimePicker7.AssociateLabelText = Nothing
        Me.TeltanorDateTimePicker7.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.TeltanorDateTimePicker7.ChangeBackColorOnFocus = True
        Me.TeltanorDateTimePicker7.CustomFormat = "MM/dd/yyyy"
        Me.TeltanorDateTimePicker7.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.DateOnScreen
        Me.TeltanorDateTimePicker7.DateOnScreen = New Date(2007, 3, 28, 0, 0, 0, 0)
        Me.TeltanorDateTimePicker7.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.FlexibleDateEntry
        Me.TeltanorDateTimePicker7.Editable = True
        Me.TeltanorDateTimePicker7.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.TeltanorDateTimePicker7.HasAssociateLabel = False
        Me.TeltanorDateTimePicker7.Location = New System.Drawing.Point(118, 15)
        Me.TeltanorDateTimePicker7.Name = "TeltanorDateTimePicker7"
        Me.TeltanorDateTimePicker7.Size = New System.Drawing.Size(106, 20)
        Me.TeltanorDateTimePicker7.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.DateTime
        Me.TeltanorDateTimePicker7.TabIndex = 0
        Me.TeltanorDateTimePicker7.TabStop = False
        Me.TeltanorDateTimePicker7.Value = New Date(2007, 3, 28, 0, 0, 0, 0)
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(64, 45)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(48, 13)
        Me.Label47.TabIndex = 59
        Me.Label47.Text = "Audit ID:"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TeltanorDateTimePicker8
        '
        Me.TeltanorDateTimePicker8.AssociateLabel = Nothing
        Me.TeltanorDateTimePicker8.AssociateLabelAutoSize = False
        Me.TeltanorDateTimePicker8.AssociateLabelHighlightOnFocus = False
        Me.TeltanorDateTimePicker8.AssociateLabelPadding = 0
        Me.TeltanorDateTimePicker8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorDateTimePicker8.AssociateLabelText = Nothing
        Me.TeltanorDateTimePicker8.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.TeltanorDateTimePicker8.ChangeBackColorOnFocus = True
        Me.TeltanorDateTimePicker8.CustomFormat = "MM/dd/yyyy"
        Me.TeltanorDateTimePicker8.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.DateOnScreen
        Me.TeltanorDateTimePicker8.DateOnScreen = New Date(2007, 3, 28, 0, 0, 0, 0)
        Me.TeltanorDateTimePicker8.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.FlexibleDateEntry
        Me.TeltanorDateTimePicker8.Editable = True
        Me.TeltanorDateTimePicker8.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.TeltanorDateTimePicker8.HasAssociateLabel = False
        Me.TeltanorDateTimePicker8.Location = New System.Drawing.Point(247, 15)
        Me.TeltanorDateTimePicker8.Name = "TeltanorDateTimePicker8"
        Me.TeltanorDateTimePicker8.Size = New System.Drawing.Size(107, 20)
        Me.TeltanorDateTimePicker8.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.DateTime
        Me.TeltanorDateTimePicker8.TabIndex = 1
        Me.TeltanorDateTimePicker8.TabStop = False
        Me.TeltanorDateTimePicker8.Value = New Date(2007, 3, 28, 0, 0, 0, 0)
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(52, 19)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(60, 13)
        Me.Label48.TabIndex = 58
        Me.Label48.Text = "Audit Date:"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TeltanorTextBox19
        '
        Me.TeltanorTextBox19.AllowNegativeNumbers = False
        Me.TeltanorTextBox19.AssociateLabelAutoSize = True
        Me.TeltanorTextBox19.AssociateLabelHighlightOnFocus = True
        Me.TeltanorTextBox19.AssociateLabelPadding = 5
        Me.TeltanorTextBox19.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorTextBox19.AssociateLabelText = ""
        Me.TeltanorTextBox19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox19.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox19.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox19.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox19.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumeric
        Me.TeltanorTextBox19.Editable = True
        Me.TeltanorTextBox19.EnforceLowerCase = False
        Me.TeltanorTextBox19.EnforceNormalCase = False
        Me.TeltanorTextBox19.EnforceUpperCase = False
        Me.TeltanorTextBox19.HasAssociateLabel = True
        Me.TeltanorTextBox19.Location = New System.Drawing.Point(247, 41)
        Me.TeltanorTextBox19.MaxLength = 4
        Me.TeltanorTextBox19.MoneyPrecision = 2
        Me.TeltanorTextBox19.Name = "TeltanorTextBox19"
        Me.TeltanorTextBox19.Size = New System.Drawing.Size(107, 20)
        Me.TeltanorTextBox19.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox19.StripTabsFromClipboardText = True
        Me.TeltanorTextBox19.TabIndex = 3
        '
        'TeltanorTextBox20
        '
        Me.TeltanorTextBox20.AllowNegativeNumbers = False
        Me.TeltanorTextBox20.AssociateLabelAutoSize = True
        Me.TeltanorTextBox20.AssociateLabelHighlightOnFocus = True
        Me.TeltanorTextBox20.AssociateLabelPadding = 5
        Me.TeltanorTextBox20.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorTextBox20.AssociateLabelText = ""
        Me.TeltanorTextBox20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox20.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox20.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox20.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox20.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumeric
        Me.TeltanorTextBox20.Editable = True
        Me.TeltanorTextBox20.EnforceLowerCase = False
        Me.TeltanorTextBox20.EnforceNormalCase = False
        Me.TeltanorTextBox20.EnforceUpperCase = False
        Me.TeltanorTextBox20.HasAssociateLabel = True
        Me.TeltanorTextBox20.Location = New System.Drawing.Point(118, 41)
        Me.TeltanorTextBox20.MaxLength = 4
        Me.TeltanorTextBox20.MoneyPrecision = 2
        Me.TeltanorTextBox20.Name = "TeltanorTextBox20"
        Me.TeltanorTextBox20.Size = New System.Drawing.Size(107, 20)
        Me.TeltanorTextBox20.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox20.StripTabsFromClipboardText = True
        Me.TeltanorTextBox20.TabIndex = 2
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(80, 200)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(50, 13)
        Me.Label49.TabIndex = 41
        Me.Label49.Text = "Account:"
        '
        'TeltanorTextBox21
        '
        Me.TeltanorTextBox21.AllowNegativeNumbers = False
        Me.TeltanorTextBox21.AssociateLabelAutoSize = True
        Me.TeltanorTextBox21.AssociateLabelHighlightOnFocus = True
        Me.TeltanorTextBox21.AssociateLabelPadding = 5
        Me.TeltanorTextBox21.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorTextBox21.AssociateLabelText = ""
        Me.TeltanorTextBox21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox21.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox21.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox21.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox21.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Integer
        Me.TeltanorTextBox21.Editable = True
        Me.TeltanorTextBox21.EnforceLowerCase = False
        Me.TeltanorTextBox21.EnforceNormalCase = False
        Me.TeltanorTextBox21.EnforceUpperCase = False
        Me.TeltanorTextBox21.HasAssociateLabel = True
        Me.TeltanorTextBox21.Location = New System.Drawing.Point(136, 74)
        Me.TeltanorTextBox21.MaxLength = 6
        Me.TeltanorTextBox21.MoneyPrecision = 2
        Me.TeltanorTextBox21.Name = "TeltanorTextBox21"
        Me.TeltanorTextBox21.Size = New System.Drawing.Size(107, 20)
        Me.TeltanorTextBox21.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox21.StripTabsFromClipboardText = True
        Me.TeltanorTextBox21.TabIndex = 2
        '
        'TeltanorTextBox22
        '
        Me.TeltanorTextBox22.AllowNegativeNumbers = False
        Me.TeltanorTextBox22.AssociateLabel = Nothing
        Me.TeltanorTextBox22.AssociateLabelAutoSize = True
        Me.TeltanorTextBox22.AssociateLabelHighlightOnFocus = True
        Me.TeltanorTextBox22.AssociateLabelPadding = 5
        Me.TeltanorTextBox22.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorTextBox22.AssociateLabelText = "Rcv Object:"
        Me.TeltanorTextBox22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox22.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox22.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox22.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox22.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Integer
        Me.TeltanorTextBox22.Editable = True
        Me.TeltanorTextBox22.EnforceLowerCase = False
        Me.TeltanorTextBox22.EnforceNormalCase = False
        Me.TeltanorTextBox22.EnforceUpperCase = False
        Me.TeltanorTextBox22.HasAssociateLabel = False
        Me.TeltanorTextBox22.Location = New System.Drawing.Point(627, 126)
        Me.TeltanorTextBox22.MaxLength = 8
        Me.TeltanorTextBox22.MoneyPrecision = 2
        Me.TeltanorTextBox22.Name = "TeltanorTextBox22"
        Me.TeltanorTextBox22.Size = New System.Drawing.Size(107, 20)
        Me.TeltanorTextBox22.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox22.StripTabsFromClipboardText = True
        Me.TeltanorTextBox22.TabIndex = 14
        '
        'TeltanorComboBox1
        '
        Me.TeltanorComboBox1.AssociateLabel = Nothing
        Me.TeltanorComboBox1.AssociateLabelAutoSize = False
        Me.TeltanorComboBox1.AssociateLabelHighlightOnFocus = False
        Me.TeltanorComboBox1.AssociateLabelPadding = 0
        Me.TeltanorComboBox1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorComboBox1.AssociateLabelText = Nothing
        Me.TeltanorComboBox1.BackColor = System.Drawing.Color.White
        Me.TeltanorComboBox1.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.TeltanorComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TeltanorComboBox1.Editable = True
        Me.TeltanorComboBox1.FormattingEnabled = True
        Me.TeltanorComboBox1.GrowOnGotFocus = False
        Me.TeltanorComboBox1.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.Manual
        Me.TeltanorComboBox1.HasAssociateLabel = False
        Me.TeltanorComboBox1.IsMasterFile = False
        Me.TeltanorComboBox1.Location = New System.Drawing.Point(627, 74)
        Me.TeltanorComboBox1.Name = "TeltanorComboBox1"
        Me.TeltanorComboBox1.Size = New System.Drawing.Size(119, 21)
        Me.TeltanorComboBox1.TabIndex = 12
        '
        'TeltanorTextBox23
        '
        Me.TeltanorTextBox23.AllowNegativeNumbers = False
        Me.TeltanorTextBox23.AssociateLabelAutoSize = False
        Me.TeltanorTextBox23.AssociateLabelHighlightOnFocus = True
        Me.TeltanorTextBox23.AssociateLabelPadding = 5
        Me.TeltanorTextBox23.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorTextBox23.AssociateLabelText = ""
        Me.TeltanorTextBox23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox23.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox23.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox23.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox23.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Money
        Me.TeltanorTextBox23.Editable = True
        Me.TeltanorTextBox23.EnforceLowerCase = False
        Me.TeltanorTextBox23.EnforceNormalCase = False
        Me.TeltanorTextBox23.EnforceUpperCase = False
        Me.TeltanorTextBox23.HasAssociateLabel = True
        Me.TeltanorTextBox23.Location = New System.Drawing.Point(628, 100)
        Me.TeltanorTextBox23.MaxLength = 14
        Me.TeltanorTextBox23.MoneyPrecision = 2
        Me.TeltanorTextBox23.Name = "TeltanorTextBox23"
        Me.TeltanorTextBox23.Size = New System.Drawing.Size(106, 20)
        Me.TeltanorTextBox23.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox23.StripTabsFromClipboardText = True
        Me.TeltanorTextBox23.TabIndex = 13
        Me.TeltanorTextBox23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TeltanorTextBox24
        '
        Me.TeltanorTextBox24.AllowNegativeNumbers = False
        Me.TeltanorTextBox24.AssociateLabelAutoSize = False
        Me.TeltanorTextBox24.AssociateLabelHighlightOnFocus = True
        Me.TeltanorTextBox24.AssociateLabelPadding = 5
        Me.TeltanorTextBox24.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.TeltanorTextBox24.AssociateLabelText = ""
        Me.TeltanorTextBox24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox24.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox24.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox24.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox24.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Money
        Me.TeltanorTextBox24.Editable = True
        Me.TeltanorTextBox24.EnforceLowerCase = False
        Me.TeltanorTextBox24.EnforceNormalCase = False
        Me.TeltanorTextBox24.EnforceUpperCase = False
        Me.TeltanorTextBox24.HasAssociateLabel = True
        Me.TeltanorTextBox24.Location = New System.Drawing.Point(757, 100)
        Me.TeltanorTextBox24.MaxLength = 14
        Me.TeltanorTextBox24.MoneyPrecision = 2
        Me.TeltanorTextBox24.Name = "TeltanorTextBox24"
        Me.TeltanorTextBox24.Size = New System.Drawing.Size(107, 20)
        Me.TeltanorTextBox24.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox24.StripTabsFromClipboardText = True
        Me.TeltanorTextBox24.TabIndex = 13
        Me.TeltanorTextBox24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tvHRX
        '
        Me.tvHRX.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvHRX.Location = New System.Drawing.Point(0, 77)
        Me.tvHRX.Name = "tvHRX"
        Me.tvHRX.Size = New System.Drawing.Size(489, 471)
        Me.tvHRX.TabIndex = 4
        '
        'imgTree
        '
        Me.imgTree.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.imgTree.ImageSize = New System.Drawing.Size(16, 16)
        Me.imgTree.TransparentColor = System.Drawing.Color.Transparent
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(489, 570)
        Me.Controls.Add(Me.tvHRX)
        Me.Controls.Add(Me.tsStatus)
        Me.Controls.Add(Me.tsMain)
        Me.Controls.Add(Me.stStatus)
        Me.Controls.Add(Me.mnuMain)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.MainMenuStrip = Me.mnuMain
        Me.Name = "frmMain"
        Me.Text = "HRX Report Launch"
        Me.stStatus.ResumeLayout(False)
        Me.stStatus.PerformLayout()
        Me.mnuMain.ResumeLayout(False)
        Me.mnuMain.PerformLayout()
        Me.tsStatus.ResumeLayout(False)
        Me.tsStatus.PerformLayout()
        Me.tsMain.ResumeLayout(False)
        Me.tsMain.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.TeltanorGridNET1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.TeltanorGridNET2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
