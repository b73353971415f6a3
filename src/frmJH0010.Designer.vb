Partial Class frmJH0010
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmJH0010))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.tlStrpAc = New System.Windows.Forms.ToolStrip()
        Me.tlStrpBttnSave = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpBttnGetFormat = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpBttnRetrieve = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpBttnClear = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpBttnPrtScreen = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpBttnClose = New System.Windows.Forms.ToolStripButton()
        Me.tsmSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmClearScreen = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmGetFormat = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmRetrieve = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuMoveRowUp = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuMoveRowDown = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRowAdd = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRowRemove = New System.Windows.Forms.ToolStripMenuItem()
        Me.CancelCloseF12ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.txtfocusdummy = New System.Windows.Forms.TextBox()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuClearSettings = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.qbttnRemove = New System.Windows.Forms.Button()
        Me.qbttnAdd = New System.Windows.Forms.Button()
        Me.qlstBxFrom = New System.Windows.Forms.ListBox()
        Me.qbttnFormat = New System.Windows.Forms.Button()
        Me.qbttnCopyFrom = New System.Windows.Forms.Button()
        Me.TeltanorLabel6 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbInactive = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qtxtDescription = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel22 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbType = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel4 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtFormatID = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qlblActivate = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qgrdFields = New TELTANORSystem.GUI.Controls.TELTANORGridNET()
        Me.qddSize = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbDistrict = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtCopyFrom = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel23 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblInactive = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.btnMoveDown = New System.Windows.Forms.Button()
        Me.btnMoveUp = New System.Windows.Forms.Button()
        Me.TeltanorLabel5 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtDefaultLine = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.FieldNum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FieldName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Title = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Line = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FldSize = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateDivider = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Justification = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.RowChangedFlag = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StartCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LineLength = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tlStrpAc.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.qgrdFields, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tlStrpAc
        '
        Me.tlStrpAc.AutoSize = False
        Me.tlStrpAc.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.tlStrpAc.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tlStrpBttnSave, Me.tlStrpBttnGetFormat, Me.tlStrpBttnRetrieve, Me.tlStrpBttnClear, Me.tlStrpBttnPrtScreen, Me.tlStrpBttnClose})
        Me.tlStrpAc.Location = New System.Drawing.Point(0, 24)
        Me.tlStrpAc.Name = "tlStrpAc"
        Me.tlStrpAc.Size = New System.Drawing.Size(1024, 31)
        Me.tlStrpAc.Stretch = True
        Me.tlStrpAc.TabIndex = 9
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
        'tlStrpBttnGetFormat
        '
        Me.tlStrpBttnGetFormat.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlStrpBttnGetFormat.Image = CType(resources.GetObject("tlStrpBttnGetFormat.Image"), System.Drawing.Image)
        Me.tlStrpBttnGetFormat.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlStrpBttnGetFormat.Name = "tlStrpBttnGetFormat"
        Me.tlStrpBttnGetFormat.Size = New System.Drawing.Size(28, 28)
        Me.tlStrpBttnGetFormat.Text = "Retrieve Copy From"
        '
        'tlStrpBttnRetrieve
        '
        Me.tlStrpBttnRetrieve.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlStrpBttnRetrieve.Image = CType(resources.GetObject("tlStrpBttnRetrieve.Image"), System.Drawing.Image)
        Me.tlStrpBttnRetrieve.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlStrpBttnRetrieve.Name = "tlStrpBttnRetrieve"
        Me.tlStrpBttnRetrieve.Size = New System.Drawing.Size(28, 28)
        Me.tlStrpBttnRetrieve.Text = "Retrieve Copy From"
        '
        'tlStrpBttnClear
        '
        Me.tlStrpBttnClear.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tlStrpBttnClear.Image = CType(resources.GetObject("tlStrpBttnClear.Image"), System.Drawing.Image)
        Me.tlStrpBttnClear.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tlStrpBttnClear.Name = "tlStrpBttnClear"
        Me.tlStrpBttnClear.Size = New System.Drawing.Size(28, 28)
        Me.tlStrpBttnClear.Text = "Clear"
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
        'tsmSave
        '
        Me.tsmSave.Name = "tsmSave"
        Me.tsmSave.ShortcutKeys = System.Windows.Forms.Keys.F9
        Me.tsmSave.Size = New System.Drawing.Size(229, 22)
        Me.tsmSave.Text = "Save"
        '
        'tsmClearScreen
        '
        Me.tsmClearScreen.Name = "tsmClearScreen"
        Me.tsmClearScreen.ShortcutKeys = CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.F1), System.Windows.Forms.Keys)
        Me.tsmClearScreen.Size = New System.Drawing.Size(229, 22)
        Me.tsmClearScreen.Text = "Clear Screen"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmSave, Me.tsmGetFormat, Me.tsmRetrieve, Me.tsmClearScreen, Me.ToolStripMenuItem1, Me.mnuMoveRowUp, Me.mnuMoveRowDown, Me.mnuRowAdd, Me.mnuRowRemove})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.OptionsToolStripMenuItem.Text = "Options"
        '
        'tsmGetFormat
        '
        Me.tsmGetFormat.Name = "tsmGetFormat"
        Me.tsmGetFormat.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.tsmGetFormat.Size = New System.Drawing.Size(229, 22)
        Me.tsmGetFormat.Text = "Retrieve Format"
        '
        'tsmRetrieve
        '
        Me.tsmRetrieve.Name = "tsmRetrieve"
        Me.tsmRetrieve.ShortcutKeys = CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.F2), System.Windows.Forms.Keys)
        Me.tsmRetrieve.Size = New System.Drawing.Size(229, 22)
        Me.tsmRetrieve.Text = "Retrieve Copy From"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(226, 6)
        '
        'mnuMoveRowUp
        '
        Me.mnuMoveRowUp.Name = "mnuMoveRowUp"
        Me.mnuMoveRowUp.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.U), System.Windows.Forms.Keys)
        Me.mnuMoveRowUp.Size = New System.Drawing.Size(229, 22)
        Me.mnuMoveRowUp.Text = "Move Row Up"
        '
        'mnuMoveRowDown
        '
        Me.mnuMoveRowDown.Name = "mnuMoveRowDown"
        Me.mnuMoveRowDown.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.mnuMoveRowDown.Size = New System.Drawing.Size(229, 22)
        Me.mnuMoveRowDown.Text = "Move Row Down"
        '
        'mnuRowAdd
        '
        Me.mnuRowAdd.Name = "mnuRowAdd"
        Me.mnuRowAdd.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.mnuRowAdd.Size = New System.Drawing.Size(229, 22)
        Me.mnuRowAdd.Text = "Add Row"
        '
        'mnuRowRemove
        '
        Me.mnuRowRemove.Name = "mnuRowRemove"
        Me.mnuRowRemove.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F8), System.Windows.Forms.Keys)
        Me.mnuRowRemove.Size = New System.Drawing.Size(229, 22)
        Me.mnuRowRemove.Text = "Remove Row"
        '
        'CancelCloseF12ToolStripMenuItem
        '
        Me.CancelCloseF12ToolStripMenuItem.Name = "CancelCloseF12ToolStripMenuItem"
        Me.CancelCloseF12ToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F12
        Me.CancelCloseF12ToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.CancelCloseF12ToolStripMenuItem.Text = "Cancel/Close"
        '
        'txtfocusdummy
        '
        Me.txtfocusdummy.Location = New System.Drawing.Point(281, 334)
        Me.txtfocusdummy.Name = "txtfocusdummy"
        Me.txtfocusdummy.Size = New System.Drawing.Size(0, 20)
        Me.txtfocusdummy.TabIndex = 11
        Me.txtfocusdummy.TabStop = False
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CancelCloseF12ToolStripMenuItem, Me.mnuClearSettings})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'mnuClearSettings
        '
        Me.mnuClearSettings.Name = "mnuClearSettings"
        Me.mnuClearSettings.Size = New System.Drawing.Size(184, 22)
        Me.mnuClearSettings.Text = "Clear Settings on Exit"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.OptionsToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1024, 24)
        Me.MenuStrip1.TabIndex = 10
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'qbttnRemove
        '
        Me.qbttnRemove.Location = New System.Drawing.Point(318, 233)
        Me.qbttnRemove.Name = "qbttnRemove"
        Me.qbttnRemove.Size = New System.Drawing.Size(56, 23)
        Me.qbttnRemove.TabIndex = 123
        Me.qbttnRemove.Text = "Remove"
        Me.qbttnRemove.UseVisualStyleBackColor = True
        '
        'qbttnAdd
        '
        Me.qbttnAdd.Location = New System.Drawing.Point(318, 204)
        Me.qbttnAdd.Name = "qbttnAdd"
        Me.qbttnAdd.Size = New System.Drawing.Size(56, 23)
        Me.qbttnAdd.TabIndex = 122
        Me.qbttnAdd.Text = "Add"
        Me.qbttnAdd.UseVisualStyleBackColor = True
        '
        'qlstBxFrom
        '
        Me.qlstBxFrom.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.qlstBxFrom.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qlstBxFrom.FormattingEnabled = True
        Me.qlstBxFrom.ItemHeight = 14
        Me.qlstBxFrom.Location = New System.Drawing.Point(10, 204)
        Me.qlstBxFrom.Name = "qlstBxFrom"
        Me.qlstBxFrom.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.qlstBxFrom.Size = New System.Drawing.Size(292, 508)
        Me.qlstBxFrom.TabIndex = 7
        '
        'qbttnFormat
        '
        Me.qbttnFormat.Location = New System.Drawing.Point(100, 95)
        Me.qbttnFormat.Name = "qbttnFormat"
        Me.qbttnFormat.Size = New System.Drawing.Size(26, 26)
        Me.qbttnFormat.TabIndex = 232
        Me.qbttnFormat.UseVisualStyleBackColor = True
        '
        'qbttnCopyFrom
        '
        Me.qbttnCopyFrom.Location = New System.Drawing.Point(100, 123)
        Me.qbttnCopyFrom.Name = "qbttnCopyFrom"
        Me.qbttnCopyFrom.Size = New System.Drawing.Size(26, 26)
        Me.qbttnCopyFrom.TabIndex = 233
        Me.qbttnCopyFrom.UseVisualStyleBackColor = True
        '
        'TeltanorLabel6
        '
        Me.TeltanorLabel6.AutoSize = True
        Me.TeltanorLabel6.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel6.BorderWidth = 1.3!
        Me.TeltanorLabel6.Location = New System.Drawing.Point(36, 188)
        Me.TeltanorLabel6.Name = "TeltanorLabel6"
        Me.TeltanorLabel6.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.Size = New System.Drawing.Size(242, 13)
        Me.TeltanorLabel6.TabIndex = 132
        Me.TeltanorLabel6.Text = "Field Name                                         Size     Type"
        Me.TeltanorLabel6.WillDrawBorder = True
        '
        'qcmbInactive
        '
        Me.qcmbInactive.AssociateLabel = Nothing
        Me.qcmbInactive.AssociateLabelAutoSize = False
        Me.qcmbInactive.AssociateLabelHighlightOnFocus = False
        Me.qcmbInactive.AssociateLabelPadding = 0
        Me.qcmbInactive.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfControl
        Me.qcmbInactive.AssociateLabelText = Nothing
        Me.qcmbInactive.BackColor = System.Drawing.Color.White
        Me.qcmbInactive.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbInactive.Editable = True
        Me.qcmbInactive.FormattingEnabled = True
        Me.qcmbInactive.GrowOnGotFocus = False
        Me.qcmbInactive.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbInactive.HasAssociateLabel = False
        Me.qcmbInactive.IsMasterFile = False
        Me.qcmbInactive.Location = New System.Drawing.Point(629, 153)
        Me.qcmbInactive.Name = "qcmbInactive"
        Me.qcmbInactive.Size = New System.Drawing.Size(90, 21)
        Me.qcmbInactive.TabIndex = 6
        '
        'qtxtDescription
        '
        Me.qtxtDescription.AllowNegativeNumbers = False
        Me.qtxtDescription.AssociateLabel = Nothing
        Me.qtxtDescription.AssociateLabelAutoSize = False
        Me.qtxtDescription.AssociateLabelHighlightOnFocus = False
        Me.qtxtDescription.AssociateLabelPadding = 0
        Me.qtxtDescription.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfControl
        Me.qtxtDescription.AssociateLabelText = Nothing
        Me.qtxtDescription.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDescription.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDescription.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDescription.ChangeBackColorOnFocus = True
        Me.qtxtDescription.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtDescription.Editable = True
        Me.qtxtDescription.EnforceLowerCase = False
        Me.qtxtDescription.EnforceNormalCase = False
        Me.qtxtDescription.EnforceUpperCase = False
        Me.qtxtDescription.HasAssociateLabel = False
        Me.qtxtDescription.Location = New System.Drawing.Point(198, 153)
        Me.qtxtDescription.MaxLength = 30
        Me.qtxtDescription.MoneyPrecision = 2
        Me.qtxtDescription.Name = "qtxtDescription"
        Me.qtxtDescription.Size = New System.Drawing.Size(204, 20)
        Me.qtxtDescription.TabIndex = 5
        '
        'TeltanorLabel22
        '
        Me.TeltanorLabel22.AutoSize = True
        Me.TeltanorLabel22.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel22.BorderWidth = 1.3!
        Me.TeltanorLabel22.Location = New System.Drawing.Point(129, 156)
        Me.TeltanorLabel22.Name = "TeltanorLabel22"
        Me.TeltanorLabel22.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.Size = New System.Drawing.Size(63, 13)
        Me.TeltanorLabel22.TabIndex = 130
        Me.TeltanorLabel22.Text = "Description:"
        Me.TeltanorLabel22.WillDrawBorder = True
        '
        'qcmbType
        '
        Me.qcmbType.AssociateLabel = Nothing
        Me.qcmbType.AssociateLabelAutoSize = False
        Me.qcmbType.AssociateLabelHighlightOnFocus = False
        Me.qcmbType.AssociateLabelPadding = 0
        Me.qcmbType.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfControl
        Me.qcmbType.AssociateLabelText = Nothing
        Me.qcmbType.BackColor = System.Drawing.Color.White
        Me.qcmbType.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbType.Editable = True
        Me.qcmbType.FormattingEnabled = True
        Me.qcmbType.GrowOnGotFocus = False
        Me.qcmbType.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbType.HasAssociateLabel = False
        Me.qcmbType.IsMasterFile = False
        Me.qcmbType.Location = New System.Drawing.Point(629, 127)
        Me.qcmbType.Name = "qcmbType"
        Me.qcmbType.Size = New System.Drawing.Size(90, 21)
        Me.qcmbType.TabIndex = 4
        '
        'TeltanorLabel4
        '
        Me.TeltanorLabel4.AutoSize = True
        Me.TeltanorLabel4.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel4.BorderWidth = 1.3!
        Me.TeltanorLabel4.Location = New System.Drawing.Point(589, 130)
        Me.TeltanorLabel4.Name = "TeltanorLabel4"
        Me.TeltanorLabel4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.Size = New System.Drawing.Size(34, 13)
        Me.TeltanorLabel4.TabIndex = 127
        Me.TeltanorLabel4.Text = "Type:"
        Me.TeltanorLabel4.WillDrawBorder = True
        '
        'qtxtFormatID
        '
        Me.qtxtFormatID.AllowNegativeNumbers = False
        Me.qtxtFormatID.AssociateLabel = Nothing
        Me.qtxtFormatID.AssociateLabelAutoSize = False
        Me.qtxtFormatID.AssociateLabelHighlightOnFocus = False
        Me.qtxtFormatID.AssociateLabelPadding = 0
        Me.qtxtFormatID.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfControl
        Me.qtxtFormatID.AssociateLabelText = Nothing
        Me.qtxtFormatID.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFormatID.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFormatID.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFormatID.ChangeBackColorOnFocus = True
        Me.qtxtFormatID.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtFormatID.Editable = True
        Me.qtxtFormatID.EnforceLowerCase = False
        Me.qtxtFormatID.EnforceNormalCase = False
        Me.qtxtFormatID.EnforceUpperCase = False
        Me.qtxtFormatID.HasAssociateLabel = False
        Me.qtxtFormatID.Location = New System.Drawing.Point(198, 99)
        Me.qtxtFormatID.MaxLength = 6
        Me.qtxtFormatID.MoneyPrecision = 2
        Me.qtxtFormatID.Name = "qtxtFormatID"
        Me.qtxtFormatID.Size = New System.Drawing.Size(56, 20)
        Me.qtxtFormatID.TabIndex = 0
        '
        'qlblActivate
        '
        Me.qlblActivate.AutoSize = True
        Me.qlblActivate.BorderColor = System.Drawing.Color.Blue
        Me.qlblActivate.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblActivate.BorderWidth = 1.3!
        Me.qlblActivate.Location = New System.Drawing.Point(503, 156)
        Me.qlblActivate.Name = "qlblActivate"
        Me.qlblActivate.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblActivate.Size = New System.Drawing.Size(120, 13)
        Me.qlblActivate.TabIndex = 131
        Me.qlblActivate.Text = "Deactivate This Format:"
        Me.qlblActivate.WillDrawBorder = True
        '
        'qgrdFields
        '
        Me.qgrdFields.AllowAddNew = False
        Me.qgrdFields.AllowUserToAddRows = False
        Me.qgrdFields.AllowUserToDeleteRows = False
        Me.qgrdFields.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qgrdFields.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.qgrdFields.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.qgrdFields.AutoTabInReadOnlyCell = False
        Me.qgrdFields.BackgroundColor = System.Drawing.SystemColors.Control
        Me.qgrdFields.ChangeCellOnRightClick = False
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.qgrdFields.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.qgrdFields.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.qgrdFields.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FieldNum, Me.FieldName, Me.Title, Me.Line, Me.FldSize, Me.DateDivider, Me.Justification, Me.RowChangedFlag, Me.StartCol, Me.LineLength})
        Me.qgrdFields.ColumnType = TELTANORSystem.GUI.Controls.TELTANORGridNET.GridColumnType.FilterColumns
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.qgrdFields.DefaultCellStyle = DataGridViewCellStyle3
        Me.qgrdFields.Editable = True
        Me.qgrdFields.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.qgrdFields.FileSaveLocation = ""
        Me.qgrdFields.GlobalGLDSYSDistrict = Nothing
        Me.qgrdFields.GridBold = False
        Me.qgrdFields.GridColor = System.Drawing.SystemColors.Control
        Me.qgrdFields.GridFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qgrdFields.GrowingCombo = False
        Me.qgrdFields.HeaderBold = False
        Me.qgrdFields.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qgrdFields.ImportAppendData = True
        Me.qgrdFields.ImportBypassRowsWithDuplicateData = False
        Me.qgrdFields.ImportColumns = 0
        Me.qgrdFields.ImportFileLocation = Nothing
        Me.qgrdFields.ImportMaximumRows = 10000
        Me.qgrdFields.ImportProcessEveryAcctLine = False
        Me.qgrdFields.ImportRemoveHeader = True
        Me.qgrdFields.InterceptTabs = True
        Me.qgrdFields.JustCalculateNoOfPages = False
        Me.qgrdFields.Location = New System.Drawing.Point(390, 204)
        Me.qgrdFields.MultiSelect = False
        Me.qgrdFields.Name = "qgrdFields"
        Me.qgrdFields.Persistence = False
        Me.qgrdFields.PresetNewAccountClassColumnWithWildCards = False
        Me.qgrdFields.ProcessBackTabKeyPressed = False
        Me.qgrdFields.RowHeadersVisible = False
        Me.qgrdFields.RowHeadersWidth = 25
        Me.qgrdFields.RowHeight = 22
        Me.qgrdFields.Size = New System.Drawing.Size(622, 508)
        Me.qgrdFields.SmartCombo = False
        Me.qgrdFields.TabIndex = 127
        Me.qgrdFields.WordWrap = True
        '
        'qddSize
        '
        Me.qddSize.AssociateLabel = Nothing
        Me.qddSize.AssociateLabelAutoSize = False
        Me.qddSize.AssociateLabelHighlightOnFocus = False
        Me.qddSize.AssociateLabelPadding = 0
        Me.qddSize.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfControl
        Me.qddSize.AssociateLabelText = Nothing
        Me.qddSize.BackColor = System.Drawing.Color.White
        Me.qddSize.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qddSize.Editable = True
        Me.qddSize.FormattingEnabled = True
        Me.qddSize.GrowOnGotFocus = False
        Me.qddSize.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qddSize.HasAssociateLabel = False
        Me.qddSize.IsMasterFile = False
        Me.qddSize.Location = New System.Drawing.Point(629, 99)
        Me.qddSize.Name = "qddSize"
        Me.qddSize.Size = New System.Drawing.Size(90, 21)
        Me.qddSize.TabIndex = 1
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.AutoSize = True
        Me.TeltanorLabel3.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel3.BorderWidth = 1.3!
        Me.TeltanorLabel3.Location = New System.Drawing.Point(593, 103)
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.Size = New System.Drawing.Size(30, 13)
        Me.TeltanorLabel3.TabIndex = 124
        Me.TeltanorLabel3.Text = "Size:"
        Me.TeltanorLabel3.WillDrawBorder = True
        '
        'qcmbDistrict
        '
        Me.qcmbDistrict.AssociateLabel = Nothing
        Me.qcmbDistrict.AssociateLabelAutoSize = False
        Me.qcmbDistrict.AssociateLabelHighlightOnFocus = False
        Me.qcmbDistrict.AssociateLabelPadding = 0
        Me.qcmbDistrict.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfControl
        Me.qcmbDistrict.AssociateLabelText = Nothing
        Me.qcmbDistrict.BackColor = System.Drawing.Color.White
        Me.qcmbDistrict.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbDistrict.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbDistrict.Editable = True
        Me.qcmbDistrict.FormattingEnabled = True
        Me.qcmbDistrict.GrowOnGotFocus = False
        Me.qcmbDistrict.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.Width
        Me.qcmbDistrict.HasAssociateLabel = False
        Me.qcmbDistrict.IsMasterFile = False
        Me.qcmbDistrict.Location = New System.Drawing.Point(318, 127)
        Me.qcmbDistrict.Name = "qcmbDistrict"
        Me.qcmbDistrict.Size = New System.Drawing.Size(241, 21)
        Me.qcmbDistrict.Sorted = True
        Me.qcmbDistrict.TabIndex = 3
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = True
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = 1.3!
        Me.TeltanorLabel2.Location = New System.Drawing.Point(260, 130)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(52, 13)
        Me.TeltanorLabel2.TabIndex = 119
        Me.TeltanorLabel2.Text = "of district:"
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'qtxtCopyFrom
        '
        Me.qtxtCopyFrom.AllowNegativeNumbers = False
        Me.qtxtCopyFrom.AssociateLabel = Nothing
        Me.qtxtCopyFrom.AssociateLabelAutoSize = False
        Me.qtxtCopyFrom.AssociateLabelHighlightOnFocus = False
        Me.qtxtCopyFrom.AssociateLabelPadding = 0
        Me.qtxtCopyFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfControl
        Me.qtxtCopyFrom.AssociateLabelText = Nothing
        Me.qtxtCopyFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCopyFrom.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCopyFrom.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCopyFrom.ChangeBackColorOnFocus = True
        Me.qtxtCopyFrom.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtCopyFrom.Editable = True
        Me.qtxtCopyFrom.EnforceLowerCase = False
        Me.qtxtCopyFrom.EnforceNormalCase = False
        Me.qtxtCopyFrom.EnforceUpperCase = False
        Me.qtxtCopyFrom.HasAssociateLabel = False
        Me.qtxtCopyFrom.Location = New System.Drawing.Point(198, 127)
        Me.qtxtCopyFrom.MaxLength = 6
        Me.qtxtCopyFrom.MoneyPrecision = 2
        Me.qtxtCopyFrom.Name = "qtxtCopyFrom"
        Me.qtxtCopyFrom.Size = New System.Drawing.Size(56, 20)
        Me.qtxtCopyFrom.TabIndex = 2
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(132, 130)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(60, 13)
        Me.TeltanorLabel1.TabIndex = 118
        Me.TeltanorLabel1.Text = "Copy From:"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'TeltanorLabel23
        '
        Me.TeltanorLabel23.AutoSize = True
        Me.TeltanorLabel23.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel23.BorderWidth = 1.3!
        Me.TeltanorLabel23.Location = New System.Drawing.Point(136, 102)
        Me.TeltanorLabel23.Name = "TeltanorLabel23"
        Me.TeltanorLabel23.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.Size = New System.Drawing.Size(56, 13)
        Me.TeltanorLabel23.TabIndex = 116
        Me.TeltanorLabel23.Text = "Format ID:"
        Me.TeltanorLabel23.WillDrawBorder = True
        '
        'qlblInactive
        '
        Me.qlblInactive.AutoSize = True
        Me.qlblInactive.BorderColor = System.Drawing.Color.Blue
        Me.qlblInactive.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblInactive.BorderWidth = 1.3!
        Me.qlblInactive.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qlblInactive.Location = New System.Drawing.Point(355, 102)
        Me.qlblInactive.Name = "qlblInactive"
        Me.qlblInactive.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblInactive.Size = New System.Drawing.Size(175, 13)
        Me.qlblInactive.TabIndex = 234
        Me.qlblInactive.Text = "I N A C T I V E   F O R M A T"
        Me.qlblInactive.Visible = False
        Me.qlblInactive.WillDrawBorder = True
        '
        'btnMoveDown
        '
        Me.btnMoveDown.Font = New System.Drawing.Font("Wingdings 3", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.btnMoveDown.Location = New System.Drawing.Point(318, 359)
        Me.btnMoveDown.Name = "btnMoveDown"
        Me.btnMoveDown.Size = New System.Drawing.Size(56, 22)
        Me.btnMoveDown.TabIndex = 126
        Me.btnMoveDown.Text = "i"
        Me.btnMoveDown.UseVisualStyleBackColor = True
        '
        'btnMoveUp
        '
        Me.btnMoveUp.Font = New System.Drawing.Font("Wingdings 3", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.btnMoveUp.Location = New System.Drawing.Point(318, 331)
        Me.btnMoveUp.Name = "btnMoveUp"
        Me.btnMoveUp.Size = New System.Drawing.Size(56, 22)
        Me.btnMoveUp.TabIndex = 125
        Me.btnMoveUp.Text = "h"
        Me.btnMoveUp.UseVisualStyleBackColor = True
        '
        'TeltanorLabel5
        '
        Me.TeltanorLabel5.AutoSize = True
        Me.TeltanorLabel5.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel5.BorderWidth = 1.3!
        Me.TeltanorLabel5.Location = New System.Drawing.Point(315, 275)
        Me.TeltanorLabel5.Name = "TeltanorLabel5"
        Me.TeltanorLabel5.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.Size = New System.Drawing.Size(64, 13)
        Me.TeltanorLabel5.TabIndex = 237
        Me.TeltanorLabel5.Text = "Default Line"
        Me.TeltanorLabel5.WillDrawBorder = True
        '
        'qtxtDefaultLine
        '
        Me.qtxtDefaultLine.AllowNegativeNumbers = False
        Me.qtxtDefaultLine.AssociateLabel = Nothing
        Me.qtxtDefaultLine.AssociateLabelAutoSize = False
        Me.qtxtDefaultLine.AssociateLabelHighlightOnFocus = False
        Me.qtxtDefaultLine.AssociateLabelPadding = 0
        Me.qtxtDefaultLine.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfControl
        Me.qtxtDefaultLine.AssociateLabelText = Nothing
        Me.qtxtDefaultLine.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDefaultLine.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDefaultLine.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDefaultLine.ChangeBackColorOnFocus = True
        Me.qtxtDefaultLine.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtDefaultLine.Editable = True
        Me.qtxtDefaultLine.EnforceLowerCase = False
        Me.qtxtDefaultLine.EnforceNormalCase = False
        Me.qtxtDefaultLine.EnforceUpperCase = False
        Me.qtxtDefaultLine.HasAssociateLabel = False
        Me.qtxtDefaultLine.Location = New System.Drawing.Point(333, 291)
        Me.qtxtDefaultLine.MaxLength = 2
        Me.qtxtDefaultLine.MoneyPrecision = 2
        Me.qtxtDefaultLine.Name = "qtxtDefaultLine"
        Me.qtxtDefaultLine.Size = New System.Drawing.Size(27, 20)
        Me.qtxtDefaultLine.TabIndex = 124
        '
        'FieldNum
        '
        Me.FieldNum.HeaderText = "Field #"
        Me.FieldNum.Name = "FieldNum"
        Me.FieldNum.Width = 50
        '
        'FieldName
        '
        Me.FieldName.HeaderText = "Field Name"
        Me.FieldName.MaxInputLength = 40
        Me.FieldName.Name = "FieldName"
        Me.FieldName.ReadOnly = True
        Me.FieldName.Width = 138
        '
        'Title
        '
        Me.Title.HeaderText = "Title/Literal"
        Me.Title.Name = "Title"
        Me.Title.Width = 95
        '
        'Line
        '
        Me.Line.HeaderText = "Line"
        Me.Line.Name = "Line"
        Me.Line.Width = 30
        '
        'FldSize
        '
        Me.FldSize.HeaderText = "Size"
        Me.FldSize.Name = "FldSize"
        Me.FldSize.Width = 30
        '
        'DateDivider
        '
        Me.DateDivider.HeaderText = "Date Div"
        Me.DateDivider.Name = "DateDivider"
        Me.DateDivider.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DateDivider.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DateDivider.Width = 80
        '
        'Justification
        '
        Me.Justification.HeaderText = "Justification"
        Me.Justification.Name = "Justification"
        Me.Justification.Width = 80
        '
        'RowChangedFlag
        '
        Me.RowChangedFlag.HeaderText = "Column1"
        Me.RowChangedFlag.Name = "RowChangedFlag"
        Me.RowChangedFlag.Visible = False
        '
        'StartCol
        '
        Me.StartCol.HeaderText = "Starting Column"
        Me.StartCol.Name = "StartCol"
        Me.StartCol.ReadOnly = True
        Me.StartCol.Width = 50
        '
        'LineLength
        '
        Me.LineLength.HeaderText = "Line Length"
        Me.LineLength.Name = "LineLength"
        Me.LineLength.ReadOnly = True
        Me.LineLength.Width = 50
        '
        'frmJH0010
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1024, 750)
        Me.Controls.Add(Me.qtxtDefaultLine)
        Me.Controls.Add(Me.TeltanorLabel5)
        Me.Controls.Add(Me.btnMoveDown)
        Me.Controls.Add(Me.btnMoveUp)
        Me.Controls.Add(Me.qlblInactive)
        Me.Controls.Add(Me.qbttnCopyFrom)
        Me.Controls.Add(Me.qbttnFormat)
        Me.Controls.Add(Me.TeltanorLabel6)
        Me.Controls.Add(Me.qcmbInactive)
        Me.Controls.Add(Me.qtxtDescription)
        Me.Controls.Add(Me.TeltanorLabel22)
        Me.Controls.Add(Me.qcmbType)
        Me.Controls.Add(Me.TeltanorLabel4)
        Me.Controls.Add(Me.qtxtFormatID)
        Me.Controls.Add(Me.qlblActivate)
        Me.Controls.Add(Me.qgrdFields)
        Me.Controls.Add(Me.qddSize)
        Me.Controls.Add(Me.TeltanorLabel3)
        Me.Controls.Add(Me.qbttnRemove)
        Me.Controls.Add(Me.qbttnAdd)
        Me.Controls.Add(Me.qlstBxFrom)
        Me.Controls.Add(Me.qcmbDistrict)
        Me.Controls.Add(Me.TeltanorLabel2)
        Me.Controls.Add(Me.qtxtCopyFrom)
        Me.Controls.Add(Me.TeltanorLabel1)
        Me.Controls.Add(Me.TeltanorLabel23)
        Me.Controls.Add(Me.tlStrpAc)
        Me.Controls.Add(Me.txtfocusdummy)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Name = "frmJH0010"
        Me.Text = "Job History  - Define Report Formats"
        Me.tlStrpAc.ResumeLayout(False)
        Me.tlStrpAc.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.qgrdFields, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
