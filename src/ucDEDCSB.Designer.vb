Partial Class ucDEDCSB
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.grpGroupBox = New System.Windows.Forms.GroupBox()
        Me.qcboDistrict = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.grpSelection = New System.Windows.Forms.GroupBox()
        Me.qcurMaximumNew = New TELTANORSystem.GUI.Controls.TELTANORMoneyTextBoxControl()
        Me.qcurMaximumOld = New TELTANORSystem.GUI.Controls.TELTANORMoneyTextBoxControl()
        Me.qcboMaximumOpt = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.lblMaximum = New System.Windows.Forms.Label()
        Me.qcurMinimumNew = New TELTANORSystem.GUI.Controls.TELTANORMoneyTextBoxControl()
        Me.qcurMinimumOld = New TELTANORSystem.GUI.Controls.TELTANORMoneyTextBoxControl()
        Me.qcboMinimumOpt = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.lblMinimum = New System.Windows.Forms.Label()
        Me.qbttnPayCode = New System.Windows.Forms.Button()
        Me.qcurEmployeeOld = New TELTANORSystem.GUI.Controls.TELTANORMoneyTextBoxControl()
        Me.qcurBalanceNew = New TELTANORSystem.GUI.Controls.TELTANORMoneyTextBoxControl()
        Me.qcurLimitOld = New TELTANORSystem.GUI.Controls.TELTANORMoneyTextBoxControl()
        Me.qcurEmployeeNew = New TELTANORSystem.GUI.Controls.TELTANORMoneyTextBoxControl()
        Me.qcurEmployerOld = New TELTANORSystem.GUI.Controls.TELTANORMoneyTextBoxControl()
        Me.qcurEmployerNew = New TELTANORSystem.GUI.Controls.TELTANORMoneyTextBoxControl()
        Me.qcurBalanceOld = New TELTANORSystem.GUI.Controls.TELTANORMoneyTextBoxControl()
        Me.qcurLimitNew = New TELTANORSystem.GUI.Controls.TELTANORMoneyTextBoxControl()
        Me.lblPlanCode = New System.Windows.Forms.Label()
        Me.qtxtPlanCode = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.lblSkip19 = New System.Windows.Forms.Label()
        Me.lblSkipIH = New System.Windows.Forms.Label()
        Me.qcboFreqSchedOpt = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcboSubjectOpt = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcboLimitOpt = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcboBalanceOpt = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcboEmployerOpt = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcboEmployeeOpt = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qtxtVolDedName = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.lblFreqSched = New System.Windows.Forms.Label()
        Me.lblSubjectivity = New System.Windows.Forms.Label()
        Me.lblLimit = New System.Windows.Forms.Label()
        Me.lblBalance = New System.Windows.Forms.Label()
        Me.lblEmployer = New System.Windows.Forms.Label()
        Me.lblEmployee = New System.Windows.Forms.Label()
        Me.lblNew = New System.Windows.Forms.Label()
        Me.lblOld = New System.Windows.Forms.Label()
        Me.lblOption = New System.Windows.Forms.Label()
        Me.lblSelect = New System.Windows.Forms.Label()
        Me.lblVolDed = New System.Windows.Forms.Label()
        Me.qtxtFreqSchedNew = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtFreqSchedOld = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSubjectNew = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSubjectOld = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qchkSkipFreq = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.qchkSkipIH = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.qtxtCode10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtCode09 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtCode08 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtCode07 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtCode06 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtCode05 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtCode04 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtCode03 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtCode02 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtCode01 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtVolDed = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qcmdNext = New TELTANORSystem.GUI.Controls.TELTANORCommandButton()
        Me.qcmdPrevious = New TELTANORSystem.GUI.Controls.TELTANORCommandButton()
        Me.qtxtSelectionNo = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.lblSelNo = New System.Windows.Forms.Label()
        Me.lblDist = New System.Windows.Forms.Label()
        Me.lblRunOpt = New System.Windows.Forms.Label()
        Me.lblReptName = New System.Windows.Forms.Label()
        Me.qtxtReportName = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qcboRunOption = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.grpGroupBox.SuspendLayout()
        Me.grpSelection.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpGroupBox
        '
        Me.grpGroupBox.Controls.Add(Me.qcboDistrict)
        Me.grpGroupBox.Controls.Add(Me.grpSelection)
        Me.grpGroupBox.Controls.Add(Me.qcmdNext)
        Me.grpGroupBox.Controls.Add(Me.qcmdPrevious)
        Me.grpGroupBox.Controls.Add(Me.qtxtSelectionNo)
        Me.grpGroupBox.Controls.Add(Me.lblSelNo)
        Me.grpGroupBox.Controls.Add(Me.lblDist)
        Me.grpGroupBox.Controls.Add(Me.lblRunOpt)
        Me.grpGroupBox.Controls.Add(Me.lblReptName)
        Me.grpGroupBox.Controls.Add(Me.qtxtReportName)
        Me.grpGroupBox.Controls.Add(Me.qcboRunOption)
        Me.grpGroupBox.Location = New System.Drawing.Point(6, 9)
        Me.grpGroupBox.Name = "grpGroupBox"
        Me.grpGroupBox.Size = New System.Drawing.Size(642, 550)
        Me.grpGroupBox.TabIndex = 0
        Me.grpGroupBox.TabStop = False
        '
        'qcboDistrict
        '
        Me.qcboDistrict.AssociateLabel = Nothing
        Me.qcboDistrict.AssociateLabelAutoSize = False
        Me.qcboDistrict.AssociateLabelHighlightOnFocus = False
        Me.qcboDistrict.AssociateLabelPadding = 0
        Me.qcboDistrict.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftCenter
        Me.qcboDistrict.AssociateLabelText = Nothing
        Me.qcboDistrict.BackColor = System.Drawing.Color.White
        Me.qcboDistrict.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboDistrict.Editable = True
        Me.qcboDistrict.FormattingEnabled = True
        Me.qcboDistrict.GrowOnGotFocus = False
        Me.qcboDistrict.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboDistrict.HasAssociateLabel = False
        Me.qcboDistrict.IsMasterFile = False
        Me.qcboDistrict.Location = New System.Drawing.Point(185, 36)
        Me.qcboDistrict.Name = "qcboDistrict"
        Me.qcboDistrict.Size = New System.Drawing.Size(354, 21)
        Me.qcboDistrict.TabIndex = 169
        '
        'grpSelection
        '
        Me.grpSelection.Controls.Add(Me.qcurMaximumNew)
        Me.grpSelection.Controls.Add(Me.qcurMaximumOld)
        Me.grpSelection.Controls.Add(Me.qcboMaximumOpt)
        Me.grpSelection.Controls.Add(Me.lblMaximum)
        Me.grpSelection.Controls.Add(Me.qcurMinimumNew)
        Me.grpSelection.Controls.Add(Me.qcurMinimumOld)
        Me.grpSelection.Controls.Add(Me.qcboMinimumOpt)
        Me.grpSelection.Controls.Add(Me.lblMinimum)
        Me.grpSelection.Controls.Add(Me.qbttnPayCode)
        Me.grpSelection.Controls.Add(Me.qcurEmployeeOld)
        Me.grpSelection.Controls.Add(Me.qcurBalanceNew)
        Me.grpSelection.Controls.Add(Me.qcurLimitOld)
        Me.grpSelection.Controls.Add(Me.qcurEmployeeNew)
        Me.grpSelection.Controls.Add(Me.qcurEmployerOld)
        Me.grpSelection.Controls.Add(Me.qcurEmployerNew)
        Me.grpSelection.Controls.Add(Me.qcurBalanceOld)
        Me.grpSelection.Controls.Add(Me.qcurLimitNew)
        Me.grpSelection.Controls.Add(Me.lblPlanCode)
        Me.grpSelection.Controls.Add(Me.qtxtPlanCode)
        Me.grpSelection.Controls.Add(Me.lblSkip19)
        Me.grpSelection.Controls.Add(Me.lblSkipIH)
        Me.grpSelection.Controls.Add(Me.qcboFreqSchedOpt)
        Me.grpSelection.Controls.Add(Me.qcboSubjectOpt)
        Me.grpSelection.Controls.Add(Me.qcboLimitOpt)
        Me.grpSelection.Controls.Add(Me.qcboBalanceOpt)
        Me.grpSelection.Controls.Add(Me.qcboEmployerOpt)
        Me.grpSelection.Controls.Add(Me.qcboEmployeeOpt)
        Me.grpSelection.Controls.Add(Me.qtxtVolDedName)
        Me.grpSelection.Controls.Add(Me.lblFreqSched)
        Me.grpSelection.Controls.Add(Me.lblSubjectivity)
        Me.grpSelection.Controls.Add(Me.lblLimit)
        Me.grpSelection.Controls.Add(Me.lblBalance)
        Me.grpSelection.Controls.Add(Me.lblEmployer)
        Me.grpSelection.Controls.Add(Me.lblEmployee)
        Me.grpSelection.Controls.Add(Me.lblNew)
        Me.grpSelection.Controls.Add(Me.lblOld)
        Me.grpSelection.Controls.Add(Me.lblOption)
        Me.grpSelection.Controls.Add(Me.lblSelect)
        Me.grpSelection.Controls.Add(Me.lblVolDed)
        Me.grpSelection.Controls.Add(Me.qtxtFreqSchedNew)
        Me.grpSelection.Controls.Add(Me.qtxtFreqSchedOld)
        Me.grpSelection.Controls.Add(Me.qtxtSubjectNew)
        Me.grpSelection.Controls.Add(Me.qtxtSubjectOld)
        Me.grpSelection.Controls.Add(Me.qchkSkipFreq)
        Me.grpSelection.Controls.Add(Me.qchkSkipIH)
        Me.grpSelection.Controls.Add(Me.qtxtCode10)
        Me.grpSelection.Controls.Add(Me.qtxtCode09)
        Me.grpSelection.Controls.Add(Me.qtxtCode08)
        Me.grpSelection.Controls.Add(Me.qtxtCode07)
        Me.grpSelection.Controls.Add(Me.qtxtCode06)
        Me.grpSelection.Controls.Add(Me.qtxtCode05)
        Me.grpSelection.Controls.Add(Me.qtxtCode04)
        Me.grpSelection.Controls.Add(Me.qtxtCode03)
        Me.grpSelection.Controls.Add(Me.qtxtCode02)
        Me.grpSelection.Controls.Add(Me.qtxtCode01)
        Me.grpSelection.Controls.Add(Me.qtxtVolDed)
        Me.grpSelection.Location = New System.Drawing.Point(48, 128)
        Me.grpSelection.Name = "grpSelection"
        Me.grpSelection.Size = New System.Drawing.Size(553, 368)
        Me.grpSelection.TabIndex = 5
        Me.grpSelection.TabStop = False
        Me.grpSelection.Text = "Selections"
        '
        'qcurMaximumNew
        '
        Me.qcurMaximumNew.AllowNegativeNumbers = True
        Me.qcurMaximumNew.AutoCompleteCustomSource = False
        Me.qcurMaximumNew.AutoCompleteMode = False
        Me.qcurMaximumNew.AutoCompleteSource = False
        Me.qcurMaximumNew.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qcurMaximumNew.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qcurMaximumNew.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qcurMaximumNew.ChangeBackColorOnFocus = True
        Me.qcurMaximumNew.CharacterCasing = False
        Me.qcurMaximumNew.Editable = True
        Me.qcurMaximumNew.FormattedValue = ".00"
        Me.qcurMaximumNew.GridReturnUnformatted = False
        Me.qcurMaximumNew.HideSelection = False
        Me.qcurMaximumNew.Lines = False
        Me.qcurMaximumNew.Location = New System.Drawing.Point(405, 216)
        Me.qcurMaximumNew.Name = "qcurMaximumNew"
        Me.qcurMaximumNew.ScrollBars = False
        Me.qcurMaximumNew.Size = New System.Drawing.Size(117, 20)
        Me.qcurMaximumNew.TabIndex = 31
        Me.qcurMaximumNew.Text = ".00"
        Me.qcurMaximumNew.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.qcurMaximumNew.UnformattedValue = "0000000000"
        Me.qcurMaximumNew.WordWrap = False
        '
        'qcurMaximumOld
        '
        Me.qcurMaximumOld.AllowNegativeNumbers = True
        Me.qcurMaximumOld.AutoCompleteCustomSource = False
        Me.qcurMaximumOld.AutoCompleteMode = False
        Me.qcurMaximumOld.AutoCompleteSource = False
        Me.qcurMaximumOld.BackColor = System.Drawing.Color.White
        Me.qcurMaximumOld.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qcurMaximumOld.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcurMaximumOld.ChangeBackColorOnFocus = True
        Me.qcurMaximumOld.CharacterCasing = False
        Me.qcurMaximumOld.Editable = True
        Me.qcurMaximumOld.FormattedValue = ".00"
        Me.qcurMaximumOld.GridReturnUnformatted = False
        Me.qcurMaximumOld.HideSelection = False
        Me.qcurMaximumOld.Lines = False
        Me.qcurMaximumOld.Location = New System.Drawing.Point(283, 216)
        Me.qcurMaximumOld.Name = "qcurMaximumOld"
        Me.qcurMaximumOld.ScrollBars = False
        Me.qcurMaximumOld.Size = New System.Drawing.Size(117, 20)
        Me.qcurMaximumOld.TabIndex = 30
        Me.qcurMaximumOld.Text = ".00"
        Me.qcurMaximumOld.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.qcurMaximumOld.UnformattedValue = "0000000000"
        Me.qcurMaximumOld.WordWrap = False
        '
        'qcboMaximumOpt
        '
        Me.qcboMaximumOpt.AssociateLabel = Nothing
        Me.qcboMaximumOpt.AssociateLabelAutoSize = False
        Me.qcboMaximumOpt.AssociateLabelHighlightOnFocus = False
        Me.qcboMaximumOpt.AssociateLabelPadding = 0
        Me.qcboMaximumOpt.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftCenter
        Me.qcboMaximumOpt.AssociateLabelText = Nothing
        Me.qcboMaximumOpt.BackColor = System.Drawing.Color.White
        Me.qcboMaximumOpt.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboMaximumOpt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboMaximumOpt.Editable = True
        Me.qcboMaximumOpt.FormattingEnabled = True
        Me.qcboMaximumOpt.GrowOnGotFocus = False
        Me.qcboMaximumOpt.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboMaximumOpt.HasAssociateLabel = False
        Me.qcboMaximumOpt.IsMasterFile = False
        Me.qcboMaximumOpt.Items.AddRange(New Object() {"", "S - Set", "R - Replace"})
        Me.qcboMaximumOpt.Location = New System.Drawing.Point(188, 216)
        Me.qcboMaximumOpt.Name = "qcboMaximumOpt"
        Me.qcboMaximumOpt.Size = New System.Drawing.Size(89, 21)
        Me.qcboMaximumOpt.TabIndex = 29
        '
        'lblMaximum
        '
        Me.lblMaximum.AutoSize = True
        Me.lblMaximum.Location = New System.Drawing.Point(117, 220)
        Me.lblMaximum.Name = "lblMaximum"
        Me.lblMaximum.Size = New System.Drawing.Size(57, 13)
        Me.lblMaximum.TabIndex = 175
        Me.lblMaximum.Text = "Maximum :"
        '
        'qcurMinimumNew
        '
        Me.qcurMinimumNew.AllowNegativeNumbers = True
        Me.qcurMinimumNew.AutoCompleteCustomSource = False
        Me.qcurMinimumNew.AutoCompleteMode = False
        Me.qcurMinimumNew.AutoCompleteSource = False
        Me.qcurMinimumNew.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qcurMinimumNew.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qcurMinimumNew.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qcurMinimumNew.ChangeBackColorOnFocus = True
        Me.qcurMinimumNew.CharacterCasing = False
        Me.qcurMinimumNew.Editable = True
        Me.qcurMinimumNew.FormattedValue = ".00"
        Me.qcurMinimumNew.GridReturnUnformatted = False
        Me.qcurMinimumNew.HideSelection = False
        Me.qcurMinimumNew.Lines = False
        Me.qcurMinimumNew.Location = New System.Drawing.Point(405, 190)
        Me.qcurMinimumNew.Name = "qcurMinimumNew"
        Me.qcurMinimumNew.ScrollBars = False
        Me.qcurMinimumNew.Size = New System.Drawing.Size(117, 20)
        Me.qcurMinimumNew.TabIndex = 28
        Me.qcurMinimumNew.Text = ".00"
        Me.qcurMinimumNew.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.qcurMinimumNew.UnformattedValue = "0000000000"
        Me.qcurMinimumNew.WordWrap = False
        '
        'qcurMinimumOld
        '
        Me.qcurMinimumOld.AllowNegativeNumbers = True
        Me.qcurMinimumOld.AutoCompleteCustomSource = False
        Me.qcurMinimumOld.AutoCompleteMode = False
        Me.qcurMinimumOld.AutoCompleteSource = False
        Me.qcurMinimumOld.BackColor = System.Drawing.Color.White
        Me.qcurMinimumOld.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qcurMinimumOld.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcurMinimumOld.ChangeBackColorOnFocus = True
        Me.qcurMinimumOld.CharacterCasing = False
        Me.qcurMinimumOld.Editable = True
        Me.qcurMinimumOld.FormattedValue = ".00"
        Me.qcurMinimumOld.GridReturnUnformatted = False
        Me.qcurMinimumOld.HideSelection = False
        Me.qcurMinimumOld.Lines = False
        Me.qcurMinimumOld.Location = New System.Drawing.Point(283, 190)
        Me.qcurMinimumOld.Name = "qcurMinimumOld"
        Me.qcurMinimumOld.ScrollBars = False
        Me.qcurMinimumOld.Size = New System.Drawing.Size(117, 20)
        Me.qcurMinimumOld.TabIndex = 27
        Me.qcurMinimumOld.Text = ".00"
        Me.qcurMinimumOld.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.qcurMinimumOld.UnformattedValue = "0000000000"
        Me.qcurMinimumOld.WordWrap = False
        '
        'qcboMinimumOpt
        '
        Me.qcboMinimumOpt.AssociateLabel = Nothing
        Me.qcboMinimumOpt.AssociateLabelAutoSize = False
        Me.qcboMinimumOpt.AssociateLabelHighlightOnFocus = False
        Me.qcboMinimumOpt.AssociateLabelPadding = 0
        Me.qcboMinimumOpt.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftCenter
        Me.qcboMinimumOpt.AssociateLabelText = Nothing
        Me.qcboMinimumOpt.BackColor = System.Drawing.Color.White
        Me.qcboMinimumOpt.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboMinimumOpt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboMinimumOpt.Editable = True
        Me.qcboMinimumOpt.FormattingEnabled = True
        Me.qcboMinimumOpt.GrowOnGotFocus = False
        Me.qcboMinimumOpt.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboMinimumOpt.HasAssociateLabel = False
        Me.qcboMinimumOpt.IsMasterFile = False
        Me.qcboMinimumOpt.Items.AddRange(New Object() {"", "S - Set", "R - Replace"})
        Me.qcboMinimumOpt.Location = New System.Drawing.Point(188, 190)
        Me.qcboMinimumOpt.Name = "qcboMinimumOpt"
        Me.qcboMinimumOpt.Size = New System.Drawing.Size(89, 21)
        Me.qcboMinimumOpt.TabIndex = 26
        '
        'lblMinimum
        '
        Me.lblMinimum.AutoSize = True
        Me.lblMinimum.Location = New System.Drawing.Point(120, 194)
        Me.lblMinimum.Name = "lblMinimum"
        Me.lblMinimum.Size = New System.Drawing.Size(54, 13)
        Me.lblMinimum.TabIndex = 171
        Me.lblMinimum.Text = "Minimum :"
        '
        'qbttnPayCode
        '
        Me.qbttnPayCode.Location = New System.Drawing.Point(13, 72)
        Me.qbttnPayCode.Name = "qbttnPayCode"
        Me.qbttnPayCode.Size = New System.Drawing.Size(26, 26)
        Me.qbttnPayCode.TabIndex = 7
        Me.qbttnPayCode.UseVisualStyleBackColor = True
        '
        'qcurEmployeeOld
        '
        Me.qcurEmployeeOld.AllowNegativeNumbers = True
        Me.qcurEmployeeOld.AutoCompleteCustomSource = False
        Me.qcurEmployeeOld.AutoCompleteMode = False
        Me.qcurEmployeeOld.AutoCompleteSource = False
        Me.qcurEmployeeOld.BackColor = System.Drawing.Color.White
        Me.qcurEmployeeOld.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qcurEmployeeOld.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcurEmployeeOld.ChangeBackColorOnFocus = True
        Me.qcurEmployeeOld.CharacterCasing = False
        Me.qcurEmployeeOld.Editable = True
        Me.qcurEmployeeOld.FormattedValue = ".00"
        Me.qcurEmployeeOld.GridReturnUnformatted = False
        Me.qcurEmployeeOld.HideSelection = False
        Me.qcurEmployeeOld.Lines = False
        Me.qcurEmployeeOld.Location = New System.Drawing.Point(283, 138)
        Me.qcurEmployeeOld.Name = "qcurEmployeeOld"
        Me.qcurEmployeeOld.ScrollBars = False
        Me.qcurEmployeeOld.Size = New System.Drawing.Size(117, 20)
        Me.qcurEmployeeOld.TabIndex = 21
        Me.qcurEmployeeOld.Text = ".00"
        Me.qcurEmployeeOld.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.qcurEmployeeOld.UnformattedValue = "0000000000"
        Me.qcurEmployeeOld.WordWrap = False
        '
        'qcurBalanceNew
        '
        Me.qcurBalanceNew.AllowNegativeNumbers = True
        Me.qcurBalanceNew.AutoCompleteCustomSource = False
        Me.qcurBalanceNew.AutoCompleteMode = False
        Me.qcurBalanceNew.AutoCompleteSource = False
        Me.qcurBalanceNew.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qcurBalanceNew.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qcurBalanceNew.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qcurBalanceNew.ChangeBackColorOnFocus = True
        Me.qcurBalanceNew.CharacterCasing = False
        Me.qcurBalanceNew.Editable = True
        Me.qcurBalanceNew.FormattedValue = ".00"
        Me.qcurBalanceNew.GridReturnUnformatted = False
        Me.qcurBalanceNew.HideSelection = False
        Me.qcurBalanceNew.Lines = False
        Me.qcurBalanceNew.Location = New System.Drawing.Point(405, 242)
        Me.qcurBalanceNew.Name = "qcurBalanceNew"
        Me.qcurBalanceNew.ScrollBars = False
        Me.qcurBalanceNew.Size = New System.Drawing.Size(117, 20)
        Me.qcurBalanceNew.TabIndex = 34
        Me.qcurBalanceNew.Text = ".00"
        Me.qcurBalanceNew.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.qcurBalanceNew.UnformattedValue = "0000000000"
        Me.qcurBalanceNew.WordWrap = False
        '
        'qcurLimitOld
        '
        Me.qcurLimitOld.AllowNegativeNumbers = True
        Me.qcurLimitOld.AutoCompleteCustomSource = False
        Me.qcurLimitOld.AutoCompleteMode = False
        Me.qcurLimitOld.AutoCompleteSource = False
        Me.qcurLimitOld.BackColor = System.Drawing.Color.White
        Me.qcurLimitOld.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qcurLimitOld.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcurLimitOld.ChangeBackColorOnFocus = True
        Me.qcurLimitOld.CharacterCasing = False
        Me.qcurLimitOld.Editable = True
        Me.qcurLimitOld.FormattedValue = ".00"
        Me.qcurLimitOld.GridReturnUnformatted = False
        Me.qcurLimitOld.HideSelection = False
        Me.qcurLimitOld.Lines = False
        Me.qcurLimitOld.Location = New System.Drawing.Point(283, 268)
        Me.qcurLimitOld.Name = "qcurLimitOld"
        Me.qcurLimitOld.ScrollBars = False
        Me.qcurLimitOld.Size = New System.Drawing.Size(117, 20)
        Me.qcurLimitOld.TabIndex = 36
        Me.qcurLimitOld.Text = ".00"
        Me.qcurLimitOld.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.qcurLimitOld.UnformattedValue = "0000000000"
        Me.qcurLimitOld.WordWrap = False
        '
        'qcurEmployeeNew
        '
        Me.qcurEmployeeNew.AllowNegativeNumbers = True
        Me.qcurEmployeeNew.AutoCompleteCustomSource = False
        Me.qcurEmployeeNew.AutoCompleteMode = False
        Me.qcurEmployeeNew.AutoCompleteSource = False
        Me.qcurEmployeeNew.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qcurEmployeeNew.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qcurEmployeeNew.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qcurEmployeeNew.ChangeBackColorOnFocus = True
        Me.qcurEmployeeNew.CharacterCasing = False
        Me.qcurEmployeeNew.Editable = True
        Me.qcurEmployeeNew.FormattedValue = ".00"
        Me.qcurEmployeeNew.GridReturnUnformatted = False
        Me.qcurEmployeeNew.HideSelection = False
        Me.qcurEmployeeNew.Lines = False
        Me.qcurEmployeeNew.Location = New System.Drawing.Point(405, 138)
        Me.qcurEmployeeNew.Name = "qcurEmployeeNew"
        Me.qcurEmployeeNew.ScrollBars = False
        Me.qcurEmployeeNew.Size = New System.Drawing.Size(117, 20)
        Me.qcurEmployeeNew.TabIndex = 22
        Me.qcurEmployeeNew.Text = ".00"
        Me.qcurEmployeeNew.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.qcurEmployeeNew.UnformattedValue = "0000000000"
        Me.qcurEmployeeNew.WordWrap = False
        '
        'qcurEmployerOld
        '
        Me.qcurEmployerOld.AllowNegativeNumbers = True
        Me.qcurEmployerOld.AutoCompleteCustomSource = False
        Me.qcurEmployerOld.AutoCompleteMode = False
        Me.qcurEmployerOld.AutoCompleteSource = False
        Me.qcurEmployerOld.BackColor = System.Drawing.Color.White
        Me.qcurEmployerOld.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qcurEmployerOld.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcurEmployerOld.ChangeBackColorOnFocus = True
        Me.qcurEmployerOld.CharacterCasing = False
        Me.qcurEmployerOld.Editable = True
        Me.qcurEmployerOld.FormattedValue = ".00"
        Me.qcurEmployerOld.GridReturnUnformatted = False
        Me.qcurEmployerOld.HideSelection = False
        Me.qcurEmployerOld.Lines = False
        Me.qcurEmployerOld.Location = New System.Drawing.Point(283, 164)
        Me.qcurEmployerOld.Name = "qcurEmployerOld"
        Me.qcurEmployerOld.ScrollBars = False
        Me.qcurEmployerOld.Size = New System.Drawing.Size(117, 20)
        Me.qcurEmployerOld.TabIndex = 24
        Me.qcurEmployerOld.Text = ".00"
        Me.qcurEmployerOld.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.qcurEmployerOld.UnformattedValue = "0000000000"
        Me.qcurEmployerOld.WordWrap = False
        '
        'qcurEmployerNew
        '
        Me.qcurEmployerNew.AllowNegativeNumbers = True
        Me.qcurEmployerNew.AutoCompleteCustomSource = False
        Me.qcurEmployerNew.AutoCompleteMode = False
        Me.qcurEmployerNew.AutoCompleteSource = False
        Me.qcurEmployerNew.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qcurEmployerNew.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qcurEmployerNew.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qcurEmployerNew.ChangeBackColorOnFocus = True
        Me.qcurEmployerNew.CharacterCasing = False
        Me.qcurEmployerNew.Editable = True
        Me.qcurEmployerNew.FormattedValue = ".00"
        Me.qcurEmployerNew.GridReturnUnformatted = False
        Me.qcurEmployerNew.HideSelection = False
        Me.qcurEmployerNew.Lines = False
        Me.qcurEmployerNew.Location = New System.Drawing.Point(405, 164)
        Me.qcurEmployerNew.Name = "qcurEmployerNew"
        Me.qcurEmployerNew.ScrollBars = False
        Me.qcurEmployerNew.Size = New System.Drawing.Size(117, 20)
        Me.qcurEmployerNew.TabIndex = 25
        Me.qcurEmployerNew.Text = ".00"
        Me.qcurEmployerNew.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.qcurEmployerNew.UnformattedValue = "0000000000"
        Me.qcurEmployerNew.WordWrap = False
        '
        'qcurBalanceOld
        '
        Me.qcurBalanceOld.AllowNegativeNumbers = True
        Me.qcurBalanceOld.AutoCompleteCustomSource = False
        Me.qcurBalanceOld.AutoCompleteMode = False
        Me.qcurBalanceOld.AutoCompleteSource = False
        Me.qcurBalanceOld.BackColor = System.Drawing.Color.White
        Me.qcurBalanceOld.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qcurBalanceOld.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcurBalanceOld.ChangeBackColorOnFocus = True
        Me.qcurBalanceOld.CharacterCasing = False
        Me.qcurBalanceOld.Editable = True
        Me.qcurBalanceOld.FormattedValue = ".00"
        Me.qcurBalanceOld.GridReturnUnformatted = False
        Me.qcurBalanceOld.HideSelection = False
        Me.qcurBalanceOld.Lines = False
        Me.qcurBalanceOld.Location = New System.Drawing.Point(283, 242)
        Me.qcurBalanceOld.Name = "qcurBalanceOld"
        Me.qcurBalanceOld.ScrollBars = False
        Me.qcurBalanceOld.Size = New System.Drawing.Size(117, 20)
        Me.qcurBalanceOld.TabIndex = 33
        Me.qcurBalanceOld.Text = ".00"
        Me.qcurBalanceOld.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.qcurBalanceOld.UnformattedValue = "0000000000"
        Me.qcurBalanceOld.WordWrap = False
        '
        'qcurLimitNew
        '
        Me.qcurLimitNew.AllowNegativeNumbers = True
        Me.qcurLimitNew.AutoCompleteCustomSource = False
        Me.qcurLimitNew.AutoCompleteMode = False
        Me.qcurLimitNew.AutoCompleteSource = False
        Me.qcurLimitNew.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qcurLimitNew.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qcurLimitNew.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qcurLimitNew.ChangeBackColorOnFocus = True
        Me.qcurLimitNew.CharacterCasing = False
        Me.qcurLimitNew.Editable = True
        Me.qcurLimitNew.FormattedValue = ".00"
        Me.qcurLimitNew.GridReturnUnformatted = False
        Me.qcurLimitNew.HideSelection = False
        Me.qcurLimitNew.Lines = False
        Me.qcurLimitNew.Location = New System.Drawing.Point(405, 268)
        Me.qcurLimitNew.Name = "qcurLimitNew"
        Me.qcurLimitNew.ScrollBars = False
        Me.qcurLimitNew.Size = New System.Drawing.Size(117, 20)
        Me.qcurLimitNew.TabIndex = 37
        Me.qcurLimitNew.Text = ".00"
        Me.qcurLimitNew.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.qcurLimitNew.UnformattedValue = "0000000000"
        Me.qcurLimitNew.WordWrap = False
        '
        'lblPlanCode
        '
        Me.lblPlanCode.AutoSize = True
        Me.lblPlanCode.Location = New System.Drawing.Point(112, 53)
        Me.lblPlanCode.Name = "lblPlanCode"
        Me.lblPlanCode.Size = New System.Drawing.Size(62, 13)
        Me.lblPlanCode.TabIndex = 162
        Me.lblPlanCode.Text = "Plan Code :"
        '
        'qtxtPlanCode
        '
        Me.qtxtPlanCode.AllowNegativeNumbers = False
        Me.qtxtPlanCode.AssociateLabel = Nothing
        Me.qtxtPlanCode.AssociateLabelAutoSize = False
        Me.qtxtPlanCode.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlanCode.AssociateLabelPadding = 0
        Me.qtxtPlanCode.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftCenter
        Me.qtxtPlanCode.AssociateLabelText = Nothing
        Me.qtxtPlanCode.BackColor = System.Drawing.Color.White
        Me.qtxtPlanCode.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlanCode.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPlanCode.ChangeBackColorOnFocus = True
        Me.qtxtPlanCode.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPlanCode.Editable = True
        Me.qtxtPlanCode.Enabled = False
        Me.qtxtPlanCode.EnforceLowerCase = False
        Me.qtxtPlanCode.EnforceNormalCase = False
        Me.qtxtPlanCode.EnforceUpperCase = False
        Me.qtxtPlanCode.HasAssociateLabel = False
        Me.qtxtPlanCode.Location = New System.Drawing.Point(188, 51)
        Me.qtxtPlanCode.MaxLength = 3
        Me.qtxtPlanCode.MoneyPrecision = 2
        Me.qtxtPlanCode.Name = "qtxtPlanCode"
        Me.qtxtPlanCode.Size = New System.Drawing.Size(45, 20)
        Me.qtxtPlanCode.TabIndex = 6
        '
        'lblSkip19
        '
        Me.lblSkip19.AutoSize = True
        Me.lblSkip19.Location = New System.Drawing.Point(228, 102)
        Me.lblSkip19.Name = "lblSkip19"
        Me.lblSkip19.Size = New System.Drawing.Size(108, 13)
        Me.lblSkip19.TabIndex = 158
        Me.lblSkip19.Text = "Skip 1-9 Frequency : "
        '
        'lblSkipIH
        '
        Me.lblSkipIH.AutoSize = True
        Me.lblSkipIH.Location = New System.Drawing.Point(119, 102)
        Me.lblSkipIH.Name = "lblSkipIH"
        Me.lblSkipIH.Size = New System.Drawing.Size(53, 13)
        Me.lblSkipIH.TabIndex = 157
        Me.lblSkipIH.Text = "Skip I/H :"
        '
        'qcboFreqSchedOpt
        '
        Me.qcboFreqSchedOpt.AssociateLabel = Nothing
        Me.qcboFreqSchedOpt.AssociateLabelAutoSize = False
        Me.qcboFreqSchedOpt.AssociateLabelHighlightOnFocus = False
        Me.qcboFreqSchedOpt.AssociateLabelPadding = 0
        Me.qcboFreqSchedOpt.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftCenter
        Me.qcboFreqSchedOpt.AssociateLabelText = Nothing
        Me.qcboFreqSchedOpt.BackColor = System.Drawing.Color.White
        Me.qcboFreqSchedOpt.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboFreqSchedOpt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboFreqSchedOpt.Editable = True
        Me.qcboFreqSchedOpt.FormattingEnabled = True
        Me.qcboFreqSchedOpt.GrowOnGotFocus = False
        Me.qcboFreqSchedOpt.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboFreqSchedOpt.HasAssociateLabel = False
        Me.qcboFreqSchedOpt.IsMasterFile = False
        Me.qcboFreqSchedOpt.Items.AddRange(New Object() {"", "S - Set", "R - Replace"})
        Me.qcboFreqSchedOpt.Location = New System.Drawing.Point(188, 320)
        Me.qcboFreqSchedOpt.Name = "qcboFreqSchedOpt"
        Me.qcboFreqSchedOpt.Size = New System.Drawing.Size(89, 21)
        Me.qcboFreqSchedOpt.TabIndex = 41
        '
        'qcboSubjectOpt
        '
        Me.qcboSubjectOpt.AssociateLabel = Nothing
        Me.qcboSubjectOpt.AssociateLabelAutoSize = False
        Me.qcboSubjectOpt.AssociateLabelHighlightOnFocus = False
        Me.qcboSubjectOpt.AssociateLabelPadding = 0
        Me.qcboSubjectOpt.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftCenter
        Me.qcboSubjectOpt.AssociateLabelText = Nothing
        Me.qcboSubjectOpt.BackColor = System.Drawing.Color.White
        Me.qcboSubjectOpt.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboSubjectOpt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboSubjectOpt.Editable = True
        Me.qcboSubjectOpt.FormattingEnabled = True
        Me.qcboSubjectOpt.GrowOnGotFocus = False
        Me.qcboSubjectOpt.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboSubjectOpt.HasAssociateLabel = False
        Me.qcboSubjectOpt.IsMasterFile = False
        Me.qcboSubjectOpt.Items.AddRange(New Object() {"", "S - Set", "R - Replace"})
        Me.qcboSubjectOpt.Location = New System.Drawing.Point(188, 294)
        Me.qcboSubjectOpt.Name = "qcboSubjectOpt"
        Me.qcboSubjectOpt.Size = New System.Drawing.Size(89, 21)
        Me.qcboSubjectOpt.TabIndex = 38
        '
        'qcboLimitOpt
        '
        Me.qcboLimitOpt.AssociateLabel = Nothing
        Me.qcboLimitOpt.AssociateLabelAutoSize = False
        Me.qcboLimitOpt.AssociateLabelHighlightOnFocus = False
        Me.qcboLimitOpt.AssociateLabelPadding = 0
        Me.qcboLimitOpt.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftCenter
        Me.qcboLimitOpt.AssociateLabelText = Nothing
        Me.qcboLimitOpt.BackColor = System.Drawing.Color.White
        Me.qcboLimitOpt.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboLimitOpt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboLimitOpt.Editable = True
        Me.qcboLimitOpt.FormattingEnabled = True
        Me.qcboLimitOpt.GrowOnGotFocus = False
        Me.qcboLimitOpt.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboLimitOpt.HasAssociateLabel = False
        Me.qcboLimitOpt.IsMasterFile = False
        Me.qcboLimitOpt.Items.AddRange(New Object() {"", "S - Set", "R - Replace"})
        Me.qcboLimitOpt.Location = New System.Drawing.Point(188, 268)
        Me.qcboLimitOpt.Name = "qcboLimitOpt"
        Me.qcboLimitOpt.Size = New System.Drawing.Size(89, 21)
        Me.qcboLimitOpt.TabIndex = 35
        '
        'qcboBalanceOpt
        '
        Me.qcboBalanceOpt.AssociateLabel = Nothing
        Me.qcboBalanceOpt.AssociateLabelAutoSize = False
        Me.qcboBalanceOpt.AssociateLabelHighlightOnFocus = False
        Me.qcboBalanceOpt.AssociateLabelPadding = 0
        Me.qcboBalanceOpt.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftCenter
        Me.qcboBalanceOpt.AssociateLabelText = Nothing
        Me.qcboBalanceOpt.BackColor = System.Drawing.Color.White
        Me.qcboBalanceOpt.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboBalanceOpt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboBalanceOpt.Editable = True
        Me.qcboBalanceOpt.FormattingEnabled = True
        Me.qcboBalanceOpt.GrowOnGotFocus = False
        Me.qcboBalanceOpt.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboBalanceOpt.HasAssociateLabel = False
        Me.qcboBalanceOpt.IsMasterFile = False
        Me.qcboBalanceOpt.Items.AddRange(New Object() {"", "S - Set", "R - Replace"})
        Me.qcboBalanceOpt.Location = New System.Drawing.Point(188, 242)
        Me.qcboBalanceOpt.Name = "qcboBalanceOpt"
        Me.qcboBalanceOpt.Size = New System.Drawing.Size(89, 21)
        Me.qcboBalanceOpt.TabIndex = 32
        '
        'qcboEmployerOpt
        '
        Me.qcboEmployerOpt.AssociateLabel = Nothing
        Me.qcboEmployerOpt.AssociateLabelAutoSize = False
        Me.qcboEmployerOpt.AssociateLabelHighlightOnFocus = False
        Me.qcboEmployerOpt.AssociateLabelPadding = 0
        Me.qcboEmployerOpt.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftCenter
        Me.qcboEmployerOpt.AssociateLabelText = Nothing
        Me.qcboEmployerOpt.BackColor = System.Drawing.Color.White
        Me.qcboEmployerOpt.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboEmployerOpt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboEmployerOpt.Editable = True
        Me.qcboEmployerOpt.FormattingEnabled = True
        Me.qcboEmployerOpt.GrowOnGotFocus = False
        Me.qcboEmployerOpt.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboEmployerOpt.HasAssociateLabel = False
        Me.qcboEmployerOpt.IsMasterFile = False
        Me.qcboEmployerOpt.Items.AddRange(New Object() {"", "S - Set", "R - Replace"})
        Me.qcboEmployerOpt.Location = New System.Drawing.Point(188, 164)
        Me.qcboEmployerOpt.Name = "qcboEmployerOpt"
        Me.qcboEmployerOpt.Size = New System.Drawing.Size(89, 21)
        Me.qcboEmployerOpt.TabIndex = 23
        '
        'qcboEmployeeOpt
        '
        Me.qcboEmployeeOpt.AssociateLabel = Nothing
        Me.qcboEmployeeOpt.AssociateLabelAutoSize = False
        Me.qcboEmployeeOpt.AssociateLabelHighlightOnFocus = False
        Me.qcboEmployeeOpt.AssociateLabelPadding = 0
        Me.qcboEmployeeOpt.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftCenter
        Me.qcboEmployeeOpt.AssociateLabelText = Nothing
        Me.qcboEmployeeOpt.BackColor = System.Drawing.Color.White
        Me.qcboEmployeeOpt.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboEmployeeOpt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboEmployeeOpt.Editable = True
        Me.qcboEmployeeOpt.FormattingEnabled = True
        Me.qcboEmployeeOpt.GrowOnGotFocus = False
        Me.qcboEmployeeOpt.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboEmployeeOpt.HasAssociateLabel = False
        Me.qcboEmployeeOpt.IsMasterFile = False
        Me.qcboEmployeeOpt.Items.AddRange(New Object() {"", "S - Set", "R - Replace"})
        Me.qcboEmployeeOpt.Location = New System.Drawing.Point(188, 138)
        Me.qcboEmployeeOpt.Name = "qcboEmployeeOpt"
        Me.qcboEmployeeOpt.Size = New System.Drawing.Size(89, 21)
        Me.qcboEmployeeOpt.TabIndex = 20
        '
        'qtxtVolDedName
        '
        Me.qtxtVolDedName.AllowNegativeNumbers = False
        Me.qtxtVolDedName.AssociateLabel = Nothing
        Me.qtxtVolDedName.AssociateLabelAutoSize = False
        Me.qtxtVolDedName.AssociateLabelHighlightOnFocus = False
        Me.qtxtVolDedName.AssociateLabelPadding = 0
        Me.qtxtVolDedName.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftCenter
        Me.qtxtVolDedName.AssociateLabelText = Nothing
        Me.qtxtVolDedName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVolDedName.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVolDedName.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVolDedName.ChangeBackColorOnFocus = True
        Me.qtxtVolDedName.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtVolDedName.Editable = False
        Me.qtxtVolDedName.EnforceLowerCase = False
        Me.qtxtVolDedName.EnforceNormalCase = False
        Me.qtxtVolDedName.EnforceUpperCase = False
        Me.qtxtVolDedName.HasAssociateLabel = False
        Me.qtxtVolDedName.Location = New System.Drawing.Point(254, 26)
        Me.qtxtVolDedName.MoneyPrecision = 2
        Me.qtxtVolDedName.Name = "qtxtVolDedName"
        Me.qtxtVolDedName.ReadOnly = True
        Me.qtxtVolDedName.Size = New System.Drawing.Size(254, 20)
        Me.qtxtVolDedName.TabIndex = 199
        Me.qtxtVolDedName.TabStop = False
        '
        'lblFreqSched
        '
        Me.lblFreqSched.Location = New System.Drawing.Point(18, 323)
        Me.lblFreqSched.Name = "lblFreqSched"
        Me.lblFreqSched.Size = New System.Drawing.Size(153, 20)
        Me.lblFreqSched.TabIndex = 155
        Me.lblFreqSched.Text = "Schedule / Frequency :"
        Me.lblFreqSched.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblSubjectivity
        '
        Me.lblSubjectivity.AutoSize = True
        Me.lblSubjectivity.Location = New System.Drawing.Point(107, 298)
        Me.lblSubjectivity.Name = "lblSubjectivity"
        Me.lblSubjectivity.Size = New System.Drawing.Size(67, 13)
        Me.lblSubjectivity.TabIndex = 154
        Me.lblSubjectivity.Text = "Subjectivity :"
        '
        'lblLimit
        '
        Me.lblLimit.AutoSize = True
        Me.lblLimit.Location = New System.Drawing.Point(140, 272)
        Me.lblLimit.Name = "lblLimit"
        Me.lblLimit.Size = New System.Drawing.Size(34, 13)
        Me.lblLimit.TabIndex = 153
        Me.lblLimit.Text = "Limit :"
        '
        'lblBalance
        '
        Me.lblBalance.AutoSize = True
        Me.lblBalance.Location = New System.Drawing.Point(122, 246)
        Me.lblBalance.Name = "lblBalance"
        Me.lblBalance.Size = New System.Drawing.Size(52, 13)
        Me.lblBalance.TabIndex = 152
        Me.lblBalance.Text = "Balance :"
        '
        'lblEmployer
        '
        Me.lblEmployer.AutoSize = True
        Me.lblEmployer.Location = New System.Drawing.Point(118, 168)
        Me.lblEmployer.Name = "lblEmployer"
        Me.lblEmployer.Size = New System.Drawing.Size(56, 13)
        Me.lblEmployer.TabIndex = 151
        Me.lblEmployer.Text = "Employer :"
        '
        'lblEmployee
        '
        Me.lblEmployee.AutoSize = True
        Me.lblEmployee.Location = New System.Drawing.Point(115, 142)
        Me.lblEmployee.Name = "lblEmployee"
        Me.lblEmployee.Size = New System.Drawing.Size(59, 13)
        Me.lblEmployee.TabIndex = 150
        Me.lblEmployee.Text = "Employee :"
        '
        'lblNew
        '
        Me.lblNew.AutoSize = True
        Me.lblNew.Location = New System.Drawing.Point(443, 120)
        Me.lblNew.Name = "lblNew"
        Me.lblNew.Size = New System.Drawing.Size(29, 13)
        Me.lblNew.TabIndex = 149
        Me.lblNew.Text = "New"
        '
        'lblOld
        '
        Me.lblOld.AutoSize = True
        Me.lblOld.Location = New System.Drawing.Point(330, 120)
        Me.lblOld.Name = "lblOld"
        Me.lblOld.Size = New System.Drawing.Size(23, 13)
        Me.lblOld.TabIndex = 148
        Me.lblOld.Text = "Old"
        '
        'lblOption
        '
        Me.lblOption.AutoSize = True
        Me.lblOption.Location = New System.Drawing.Point(208, 120)
        Me.lblOption.Name = "lblOption"
        Me.lblOption.Size = New System.Drawing.Size(38, 13)
        Me.lblOption.TabIndex = 147
        Me.lblOption.Text = "Option"
        '
        'lblSelect
        '
        Me.lblSelect.AutoSize = True
        Me.lblSelect.Location = New System.Drawing.Point(45, 79)
        Me.lblSelect.Name = "lblSelect"
        Me.lblSelect.Size = New System.Drawing.Size(129, 13)
        Me.lblSelect.TabIndex = 146
        Me.lblSelect.Text = "Employees in Pay-Codes :"
        '
        'lblVolDed
        '
        Me.lblVolDed.AutoSize = True
        Me.lblVolDed.Location = New System.Drawing.Point(65, 29)
        Me.lblVolDed.Name = "lblVolDed"
        Me.lblVolDed.Size = New System.Drawing.Size(109, 13)
        Me.lblVolDed.TabIndex = 145
        Me.lblVolDed.Text = "Voluntary Deduction :"
        '
        'qtxtFreqSchedNew
        '
        Me.qtxtFreqSchedNew.AllowNegativeNumbers = False
        Me.qtxtFreqSchedNew.AssociateLabel = Nothing
        Me.qtxtFreqSchedNew.AssociateLabelAutoSize = False
        Me.qtxtFreqSchedNew.AssociateLabelHighlightOnFocus = False
        Me.qtxtFreqSchedNew.AssociateLabelPadding = 0
        Me.qtxtFreqSchedNew.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftCenter
        Me.qtxtFreqSchedNew.AssociateLabelText = Nothing
        Me.qtxtFreqSchedNew.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFreqSchedNew.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFreqSchedNew.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFreqSchedNew.ChangeBackColorOnFocus = True
        Me.qtxtFreqSchedNew.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtFreqSchedNew.Editable = True
        Me.qtxtFreqSchedNew.EnforceLowerCase = False
        Me.qtxtFreqSchedNew.EnforceNormalCase = False
        Me.qtxtFreqSchedNew.EnforceUpperCase = False
        Me.qtxtFreqSchedNew.HasAssociateLabel = False
        Me.qtxtFreqSchedNew.Location = New System.Drawing.Point(405, 320)
        Me.qtxtFreqSchedNew.MaxLength = 2
        Me.qtxtFreqSchedNew.MoneyPrecision = 2
        Me.qtxtFreqSchedNew.Name = "qtxtFreqSchedNew"
        Me.qtxtFreqSchedNew.Size = New System.Drawing.Size(31, 20)
        Me.qtxtFreqSchedNew.TabIndex = 43
        '
        'qtxtFreqSchedOld
        '
        Me.qtxtFreqSchedOld.AllowNegativeNumbers = False
        Me.qtxtFreqSchedOld.AssociateLabel = Nothing
        Me.qtxtFreqSchedOld.AssociateLabelAutoSize = False
        Me.qtxtFreqSchedOld.AssociateLabelHighlightOnFocus = False
        Me.qtxtFreqSchedOld.AssociateLabelPadding = 0
        Me.qtxtFreqSchedOld.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftCenter
        Me.qtxtFreqSchedOld.AssociateLabelText = Nothing
        Me.qtxtFreqSchedOld.BackColor = System.Drawing.Color.White
        Me.qtxtFreqSchedOld.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFreqSchedOld.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qtxtFreqSchedOld.ChangeBackColorOnFocus = True
        Me.qtxtFreqSchedOld.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtFreqSchedOld.Editable = True
        Me.qtxtFreqSchedOld.EnforceLowerCase = False
        Me.qtxtFreqSchedOld.EnforceNormalCase = False
        Me.qtxtFreqSchedOld.EnforceUpperCase = False
        Me.qtxtFreqSchedOld.HasAssociateLabel = False
        Me.qtxtFreqSchedOld.Location = New System.Drawing.Point(283, 320)
        Me.qtxtFreqSchedOld.MaxLength = 2
        Me.qtxtFreqSchedOld.MoneyPrecision = 2
        Me.qtxtFreqSchedOld.Name = "qtxtFreqSchedOld"
        Me.qtxtFreqSchedOld.Size = New System.Drawing.Size(31, 20)
        Me.qtxtFreqSchedOld.TabIndex = 42
        '
        'qtxtSubjectNew
        '
        Me.qtxtSubjectNew.AllowNegativeNumbers = False
        Me.qtxtSubjectNew.AssociateLabel = Nothing
        Me.qtxtSubjectNew.AssociateLabelAutoSize = False
        Me.qtxtSubjectNew.AssociateLabelHighlightOnFocus = False
        Me.qtxtSubjectNew.AssociateLabelPadding = 0
        Me.qtxtSubjectNew.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftCenter
        Me.qtxtSubjectNew.AssociateLabelText = Nothing
        Me.qtxtSubjectNew.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSubjectNew.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSubjectNew.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSubjectNew.ChangeBackColorOnFocus = True
        Me.qtxtSubjectNew.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtSubjectNew.Editable = True
        Me.qtxtSubjectNew.EnforceLowerCase = False
        Me.qtxtSubjectNew.EnforceNormalCase = False
        Me.qtxtSubjectNew.EnforceUpperCase = False
        Me.qtxtSubjectNew.HasAssociateLabel = False
        Me.qtxtSubjectNew.Location = New System.Drawing.Point(405, 294)
        Me.qtxtSubjectNew.MaxLength = 1
        Me.qtxtSubjectNew.MoneyPrecision = 2
        Me.qtxtSubjectNew.Name = "qtxtSubjectNew"
        Me.qtxtSubjectNew.Size = New System.Drawing.Size(21, 20)
        Me.qtxtSubjectNew.TabIndex = 40
        '
        'qtxtSubjectOld
        '
        Me.qtxtSubjectOld.AllowNegativeNumbers = False
        Me.qtxtSubjectOld.AssociateLabel = Nothing
        Me.qtxtSubjectOld.AssociateLabelAutoSize = False
        Me.qtxtSubjectOld.AssociateLabelHighlightOnFocus = False
        Me.qtxtSubjectOld.AssociateLabelPadding = 0
        Me.qtxtSubjectOld.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftCenter
        Me.qtxtSubjectOld.AssociateLabelText = Nothing
        Me.qtxtSubjectOld.BackColor = System.Drawing.Color.White
        Me.qtxtSubjectOld.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSubjectOld.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qtxtSubjectOld.ChangeBackColorOnFocus = True
        Me.qtxtSubjectOld.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtSubjectOld.Editable = True
        Me.qtxtSubjectOld.EnforceLowerCase = False
        Me.qtxtSubjectOld.EnforceNormalCase = False
        Me.qtxtSubjectOld.EnforceUpperCase = False
        Me.qtxtSubjectOld.HasAssociateLabel = False
        Me.qtxtSubjectOld.Location = New System.Drawing.Point(283, 294)
        Me.qtxtSubjectOld.MaxLength = 1
        Me.qtxtSubjectOld.MoneyPrecision = 2
        Me.qtxtSubjectOld.Name = "qtxtSubjectOld"
        Me.qtxtSubjectOld.Size = New System.Drawing.Size(21, 20)
        Me.qtxtSubjectOld.TabIndex = 39
        '
        'qchkSkipFreq
        '
        Me.qchkSkipFreq.AutoSize = True
        Me.qchkSkipFreq.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkSkipFreq.Editable = True
        Me.qchkSkipFreq.Location = New System.Drawing.Point(342, 101)
        Me.qchkSkipFreq.Name = "qchkSkipFreq"
        Me.qchkSkipFreq.Size = New System.Drawing.Size(15, 14)
        Me.qchkSkipFreq.TabIndex = 19
        Me.qchkSkipFreq.UseVisualStyleBackColor = True
        '
        'qchkSkipIH
        '
        Me.qchkSkipIH.AutoSize = True
        Me.qchkSkipIH.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkSkipIH.Editable = True
        Me.qchkSkipIH.Location = New System.Drawing.Point(189, 101)
        Me.qchkSkipIH.Name = "qchkSkipIH"
        Me.qchkSkipIH.Size = New System.Drawing.Size(15, 14)
        Me.qchkSkipIH.TabIndex = 18
        Me.qchkSkipIH.UseVisualStyleBackColor = True
        '
        'qtxtCode10
        '
        Me.qtxtCode10.AllowNegativeNumbers = False
        Me.qtxtCode10.AssociateLabel = Nothing
        Me.qtxtCode10.AssociateLabelAutoSize = False
        Me.qtxtCode10.AssociateLabelHighlightOnFocus = False
        Me.qtxtCode10.AssociateLabelPadding = 0
        Me.qtxtCode10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftCenter
        Me.qtxtCode10.AssociateLabelText = Nothing
        Me.qtxtCode10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCode10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCode10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCode10.ChangeBackColorOnFocus = True
        Me.qtxtCode10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtCode10.Editable = True
        Me.qtxtCode10.EnforceLowerCase = False
        Me.qtxtCode10.EnforceNormalCase = False
        Me.qtxtCode10.EnforceUpperCase = False
        Me.qtxtCode10.HasAssociateLabel = False
        Me.qtxtCode10.Location = New System.Drawing.Point(511, 76)
        Me.qtxtCode10.MaxLength = 2
        Me.qtxtCode10.MoneyPrecision = 2
        Me.qtxtCode10.Name = "qtxtCode10"
        Me.qtxtCode10.Size = New System.Drawing.Size(30, 20)
        Me.qtxtCode10.TabIndex = 17
        '
        'qtxtCode09
        '
        Me.qtxtCode09.AllowNegativeNumbers = False
        Me.qtxtCode09.AssociateLabel = Nothing
        Me.qtxtCode09.AssociateLabelAutoSize = False
        Me.qtxtCode09.AssociateLabelHighlightOnFocus = False
        Me.qtxtCode09.AssociateLabelPadding = 0
        Me.qtxtCode09.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftCenter
        Me.qtxtCode09.AssociateLabelText = Nothing
        Me.qtxtCode09.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCode09.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCode09.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCode09.ChangeBackColorOnFocus = True
        Me.qtxtCode09.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtCode09.Editable = True
        Me.qtxtCode09.EnforceLowerCase = False
        Me.qtxtCode09.EnforceNormalCase = False
        Me.qtxtCode09.EnforceUpperCase = False
        Me.qtxtCode09.HasAssociateLabel = False
        Me.qtxtCode09.Location = New System.Drawing.Point(475, 76)
        Me.qtxtCode09.MaxLength = 2
        Me.qtxtCode09.MoneyPrecision = 2
        Me.qtxtCode09.Name = "qtxtCode09"
        Me.qtxtCode09.Size = New System.Drawing.Size(30, 20)
        Me.qtxtCode09.TabIndex = 16
        '
        'qtxtCode08
        '
        Me.qtxtCode08.AllowNegativeNumbers = False
        Me.qtxtCode08.AssociateLabel = Nothing
        Me.qtxtCode08.AssociateLabelAutoSize = False
        Me.qtxtCode08.AssociateLabelHighlightOnFocus = False
        Me.qtxtCode08.AssociateLabelPadding = 0
        Me.qtxtCode08.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftCenter
        Me.qtxtCode08.AssociateLabelText = Nothing
        Me.qtxtCode08.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCode08.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCode08.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCode08.ChangeBackColorOnFocus = True
        Me.qtxtCode08.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtCode08.Editable = True
        Me.qtxtCode08.EnforceLowerCase = False
        Me.qtxtCode08.EnforceNormalCase = False
        Me.qtxtCode08.EnforceUpperCase = False
        Me.qtxtCode08.HasAssociateLabel = False
        Me.qtxtCode08.Location = New System.Drawing.Point(439, 76)
        Me.qtxtCode08.MaxLength = 2
        Me.qtxtCode08.MoneyPrecision = 2
        Me.qtxtCode08.Name = "qtxtCode08"
        Me.qtxtCode08.Size = New System.Drawing.Size(30, 20)
        Me.qtxtCode08.TabIndex = 15
        '
        'qtxtCode07
        '
        Me.qtxtCode07.AllowNegativeNumbers = False
        Me.qtxtCode07.AssociateLabel = Nothing
        Me.qtxtCode07.AssociateLabelAutoSize = False
        Me.qtxtCode07.AssociateLabelHighlightOnFocus = False
        Me.qtxtCode07.AssociateLabelPadding = 0
        Me.qtxtCode07.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftCenter
        Me.qtxtCode07.AssociateLabelText = Nothing
        Me.qtxtCode07.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCode07.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCode07.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCode07.ChangeBackColorOnFocus = True
        Me.qtxtCode07.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtCode07.Editable = True
        Me.qtxtCode07.EnforceLowerCase = False
        Me.qtxtCode07.EnforceNormalCase = False
        Me.qtxtCode07.EnforceUpperCase = False
        Me.qtxtCode07.HasAssociateLabel = False
        Me.qtxtCode07.Location = New System.Drawing.Point(403, 76)
        Me.qtxtCode07.MaxLength = 2
        Me.qtxtCode07.MoneyPrecision = 2
        Me.qtxtCode07.Name = "qtxtCode07"
        Me.qtxtCode07.Size = New System.Drawing.Size(30, 20)
        Me.qtxtCode07.TabIndex = 14
        '
        'qtxtCode06
        '
        Me.qtxtCode06.AllowNegativeNumbers = False
        Me.qtxtCode06.AssociateLabel = Nothing
        Me.qtxtCode06.AssociateLabelAutoSize = False
        Me.qtxtCode06.AssociateLabelHighlightOnFocus = False
        Me.qtxtCode06.AssociateLabelPadding = 0
        Me.qtxtCode06.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftCenter
        Me.qtxtCode06.AssociateLabelText = Nothing
        Me.qtxtCode06.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCode06.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCode06.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCode06.ChangeBackColorOnFocus = True
        Me.qtxtCode06.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtCode06.Editable = True
        Me.qtxtCode06.EnforceLowerCase = False
        Me.qtxtCode06.EnforceNormalCase = False
        Me.qtxtCode06.EnforceUpperCase = False
        Me.qtxtCode06.HasAssociateLabel = False
        Me.qtxtCode06.Location = New System.Drawing.Point(367, 76)
        Me.qtxtCode06.MaxLength = 2
        Me.qtxtCode06.MoneyPrecision = 2
        Me.qtxtCode06.Name = "qtxtCode06"
        Me.qtxtCode06.Size = New System.Drawing.Size(30, 20)
        Me.qtxtCode06.TabIndex = 13
        '
        'qtxtCode05
        '
        Me.qtxtCode05.AllowNegativeNumbers = False
        Me.qtxtCode05.AssociateLabel = Nothing
        Me.qtxtCode05.AssociateLabelAutoSize = False
        Me.qtxtCode05.AssociateLabelHighlightOnFocus = False
        Me.qtxtCode05.AssociateLabelPadding = 0
        Me.qtxtCode05.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftCenter
        Me.qtxtCode05.AssociateLabelText = Nothing
        Me.qtxtCode05.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCode05.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCode05.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCode05.ChangeBackColorOnFocus = True
        Me.qtxtCode05.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtCode05.Editable = True
        Me.qtxtCode05.EnforceLowerCase = False
        Me.qtxtCode05.EnforceNormalCase = False
        Me.qtxtCode05.EnforceUpperCase = False
        Me.qtxtCode05.HasAssociateLabel = False
        Me.qtxtCode05.Location = New System.Drawing.Point(331, 76)
        Me.qtxtCode05.MaxLength = 2
        Me.qtxtCode05.MoneyPrecision = 2
        Me.qtxtCode05.Name = "qtxtCode05"
        Me.qtxtCode05.Size = New System.Drawing.Size(30, 20)
        Me.qtxtCode05.TabIndex = 12
        '
        'qtxtCode04
        '
        Me.qtxtCode04.AllowNegativeNumbers = False
        Me.qtxtCode04.AssociateLabel = Nothing
        Me.qtxtCode04.AssociateLabelAutoSize = False
        Me.qtxtCode04.AssociateLabelHighlightOnFocus = False
        Me.qtxtCode04.AssociateLabelPadding = 0
        Me.qtxtCode04.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftCenter
        Me.qtxtCode04.AssociateLabelText = Nothing
        Me.qtxtCode04.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCode04.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCode04.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCode04.ChangeBackColorOnFocus = True
        Me.qtxtCode04.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtCode04.Editable = True
        Me.qtxtCode04.EnforceLowerCase = False
        Me.qtxtCode04.EnforceNormalCase = False
        Me.qtxtCode04.EnforceUpperCase = False
        Me.qtxtCode04.HasAssociateLabel = False
        Me.qtxtCode04.Location = New System.Drawing.Point(295, 76)
        Me.qtxtCode04.MaxLength = 2
        Me.qtxtCode04.MoneyPrecision = 2
        Me.qtxtCode04.Name = "qtxtCode04"
        Me.qtxtCode04.Size = New System.Drawing.Size(30, 20)
        Me.qtxtCode04.TabIndex = 11
        '
        'qtxtCode03
        '
        Me.qtxtCode03.AllowNegativeNumbers = False
        Me.qtxtCode03.AssociateLabel = Nothing
        Me.qtxtCode03.AssociateLabelAutoSize = False
        Me.qtxtCode03.AssociateLabelHighlightOnFocus = False
        Me.qtxtCode03.AssociateLabelPadding = 0
        Me.qtxtCode03.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftCenter
        Me.qtxtCode03.AssociateLabelText = Nothing
        Me.qtxtCode03.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCode03.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCode03.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCode03.ChangeBackColorOnFocus = True
        Me.qtxtCode03.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtCode03.Editable = True
        Me.qtxtCode03.EnforceLowerCase = False
        Me.qtxtCode03.EnforceNormalCase = False
        Me.qtxtCode03.EnforceUpperCase = False
        Me.qtxtCode03.HasAssociateLabel = False
        Me.qtxtCode03.Location = New System.Drawing.Point(259, 76)
        Me.qtxtCode03.MaxLength = 2
        Me.qtxtCode03.MoneyPrecision = 2
        Me.qtxtCode03.Name = "qtxtCode03"
        Me.qtxtCode03.Size = New System.Drawing.Size(30, 20)
        Me.qtxtCode03.TabIndex = 10
        '
        'qtxtCode02
        '
        Me.qtxtCode02.AllowNegativeNumbers = False
        Me.qtxtCode02.AssociateLabel = Nothing
        Me.qtxtCode02.AssociateLabelAutoSize = False
        Me.qtxtCode02.AssociateLabelHighlightOnFocus = False
        Me.qtxtCode02.AssociateLabelPadding = 0
        Me.qtxtCode02.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftCenter
        Me.qtxtCode02.AssociateLabelText = Nothing
        Me.qtxtCode02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCode02.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCode02.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCode02.ChangeBackColorOnFocus = True
        Me.qtxtCode02.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtCode02.Editable = True
        Me.qtxtCode02.EnforceLowerCase = False
        Me.qtxtCode02.EnforceNormalCase = False
        Me.qtxtCode02.EnforceUpperCase = False
        Me.qtxtCode02.HasAssociateLabel = False
        Me.qtxtCode02.Location = New System.Drawing.Point(223, 76)
        Me.qtxtCode02.MaxLength = 2
        Me.qtxtCode02.MoneyPrecision = 2
        Me.qtxtCode02.Name = "qtxtCode02"
        Me.qtxtCode02.Size = New System.Drawing.Size(30, 20)
        Me.qtxtCode02.TabIndex = 9
        '
        'qtxtCode01
        '
        Me.qtxtCode01.AllowNegativeNumbers = False
        Me.qtxtCode01.AssociateLabel = Nothing
        Me.qtxtCode01.AssociateLabelAutoSize = False
        Me.qtxtCode01.AssociateLabelHighlightOnFocus = False
        Me.qtxtCode01.AssociateLabelPadding = 0
        Me.qtxtCode01.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftCenter
        Me.qtxtCode01.AssociateLabelText = Nothing
        Me.qtxtCode01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCode01.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCode01.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCode01.ChangeBackColorOnFocus = True
        Me.qtxtCode01.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtCode01.Editable = True
        Me.qtxtCode01.EnforceLowerCase = False
        Me.qtxtCode01.EnforceNormalCase = False
        Me.qtxtCode01.EnforceUpperCase = False
        Me.qtxtCode01.HasAssociateLabel = False
        Me.qtxtCode01.Location = New System.Drawing.Point(188, 76)
        Me.qtxtCode01.MaxLength = 2
        Me.qtxtCode01.MoneyPrecision = 2
        Me.qtxtCode01.Name = "qtxtCode01"
        Me.qtxtCode01.Size = New System.Drawing.Size(30, 20)
        Me.qtxtCode01.TabIndex = 8
        '
        'qtxtVolDed
        '
        Me.qtxtVolDed.AllowNegativeNumbers = False
        Me.qtxtVolDed.AssociateLabel = Nothing
        Me.qtxtVolDed.AssociateLabelAutoSize = False
        Me.qtxtVolDed.AssociateLabelHighlightOnFocus = False
        Me.qtxtVolDed.AssociateLabelPadding = 0
        Me.qtxtVolDed.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftCenter
        Me.qtxtVolDed.AssociateLabelText = Nothing
        Me.qtxtVolDed.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVolDed.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVolDed.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVolDed.ChangeBackColorOnFocus = True
        Me.qtxtVolDed.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtVolDed.Editable = True
        Me.qtxtVolDed.EnforceLowerCase = False
        Me.qtxtVolDed.EnforceNormalCase = False
        Me.qtxtVolDed.EnforceUpperCase = False
        Me.qtxtVolDed.HasAssociateLabel = False
        Me.qtxtVolDed.Location = New System.Drawing.Point(188, 26)
        Me.qtxtVolDed.MaxLength = 4
        Me.qtxtVolDed.MoneyPrecision = 2
        Me.qtxtVolDed.Name = "qtxtVolDed"
        Me.qtxtVolDed.Size = New System.Drawing.Size(55, 20)
        Me.qtxtVolDed.TabIndex = 5
        '
        'qcmdNext
        '
        Me.qcmdNext.DisabledImage = Nothing
        Me.qcmdNext.DisabledImageFileName = Nothing
        Me.qcmdNext.EnabledImage = Nothing
        Me.qcmdNext.EnabledImageFileName = Nothing
        Me.qcmdNext.HighlightColor = System.Drawing.Color.Blue
        Me.qcmdNext.HighlightOnMouseHover = True
        Me.qcmdNext.HighlightPattern = System.Drawing.Drawing2D.DashStyle.DashDotDot
        Me.qcmdNext.HighlightRectOffset = 5
        Me.qcmdNext.HighlightWidth = 1.0!
        Me.qcmdNext.Location = New System.Drawing.Point(400, 502)
        Me.qcmdNext.Name = "qcmdNext"
        Me.qcmdNext.Size = New System.Drawing.Size(75, 23)
        Me.qcmdNext.TabIndex = 46
        Me.qcmdNext.Text = "&Next"
        Me.qcmdNext.UseVisualStyleBackColor = True
        '
        'qcmdPrevious
        '
        Me.qcmdPrevious.DisabledImage = Nothing
        Me.qcmdPrevious.DisabledImageFileName = Nothing
        Me.qcmdPrevious.EnabledImage = Nothing
        Me.qcmdPrevious.EnabledImageFileName = Nothing
        Me.qcmdPrevious.HighlightColor = System.Drawing.Color.Blue
        Me.qcmdPrevious.HighlightOnMouseHover = True
        Me.qcmdPrevious.HighlightPattern = System.Drawing.Drawing2D.DashStyle.DashDotDot
        Me.qcmdPrevious.HighlightRectOffset = 5
        Me.qcmdPrevious.HighlightWidth = 1.0!
        Me.qcmdPrevious.Location = New System.Drawing.Point(316, 502)
        Me.qcmdPrevious.Name = "qcmdPrevious"
        Me.qcmdPrevious.Size = New System.Drawing.Size(75, 23)
        Me.qcmdPrevious.TabIndex = 45
        Me.qcmdPrevious.Text = "&Previous"
        Me.qcmdPrevious.UseVisualStyleBackColor = True
        '
        'qtxtSelectionNo
        '
        Me.qtxtSelectionNo.AllowNegativeNumbers = False
        Me.qtxtSelectionNo.AssociateLabel = Nothing
        Me.qtxtSelectionNo.AssociateLabelAutoSize = False
        Me.qtxtSelectionNo.AssociateLabelHighlightOnFocus = False
        Me.qtxtSelectionNo.AssociateLabelPadding = 0
        Me.qtxtSelectionNo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftCenter
        Me.qtxtSelectionNo.AssociateLabelText = Nothing
        Me.qtxtSelectionNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSelectionNo.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSelectionNo.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSelectionNo.ChangeBackColorOnFocus = True
        Me.qtxtSelectionNo.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtSelectionNo.Editable = False
        Me.qtxtSelectionNo.EnforceLowerCase = False
        Me.qtxtSelectionNo.EnforceNormalCase = False
        Me.qtxtSelectionNo.EnforceUpperCase = False
        Me.qtxtSelectionNo.HasAssociateLabel = False
        Me.qtxtSelectionNo.Location = New System.Drawing.Point(277, 503)
        Me.qtxtSelectionNo.MoneyPrecision = 2
        Me.qtxtSelectionNo.Name = "qtxtSelectionNo"
        Me.qtxtSelectionNo.ReadOnly = True
        Me.qtxtSelectionNo.Size = New System.Drawing.Size(31, 20)
        Me.qtxtSelectionNo.TabIndex = 44
        Me.qtxtSelectionNo.TabStop = False
        '
        'lblSelNo
        '
        Me.lblSelNo.AutoSize = True
        Me.lblSelNo.Location = New System.Drawing.Point(174, 507)
        Me.lblSelNo.Name = "lblSelNo"
        Me.lblSelNo.Size = New System.Drawing.Size(97, 13)
        Me.lblSelNo.TabIndex = 166
        Me.lblSelNo.Text = "Selection Number :"
        '
        'lblDist
        '
        Me.lblDist.AutoSize = True
        Me.lblDist.Location = New System.Drawing.Point(126, 39)
        Me.lblDist.Name = "lblDist"
        Me.lblDist.Size = New System.Drawing.Size(45, 13)
        Me.lblDist.TabIndex = 64
        Me.lblDist.Text = "District :"
        '
        'lblRunOpt
        '
        Me.lblRunOpt.AutoSize = True
        Me.lblRunOpt.Location = New System.Drawing.Point(104, 91)
        Me.lblRunOpt.Name = "lblRunOpt"
        Me.lblRunOpt.Size = New System.Drawing.Size(67, 13)
        Me.lblRunOpt.TabIndex = 63
        Me.lblRunOpt.Text = "Run Option :"
        '
        'lblReptName
        '
        Me.lblReptName.AutoSize = True
        Me.lblReptName.Location = New System.Drawing.Point(103, 65)
        Me.lblReptName.Name = "lblReptName"
        Me.lblReptName.Size = New System.Drawing.Size(68, 13)
        Me.lblReptName.TabIndex = 62
        Me.lblReptName.Text = "Report Title :"
        '
        'qtxtReportName
        '
        Me.qtxtReportName.AllowNegativeNumbers = False
        Me.qtxtReportName.AssociateLabel = Nothing
        Me.qtxtReportName.AssociateLabelAutoSize = False
        Me.qtxtReportName.AssociateLabelHighlightOnFocus = False
        Me.qtxtReportName.AssociateLabelPadding = 0
        Me.qtxtReportName.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftCenter
        Me.qtxtReportName.AssociateLabelText = Nothing
        Me.qtxtReportName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportName.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportName.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtReportName.ChangeBackColorOnFocus = True
        Me.qtxtReportName.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtReportName.Editable = True
        Me.qtxtReportName.EnforceLowerCase = False
        Me.qtxtReportName.EnforceNormalCase = False
        Me.qtxtReportName.EnforceUpperCase = False
        Me.qtxtReportName.HasAssociateLabel = False
        Me.qtxtReportName.Location = New System.Drawing.Point(185, 62)
        Me.qtxtReportName.MaxLength = 30
        Me.qtxtReportName.MoneyPrecision = 2
        Me.qtxtReportName.Name = "qtxtReportName"
        Me.qtxtReportName.Size = New System.Drawing.Size(354, 20)
        Me.qtxtReportName.TabIndex = 3
        '
        'qcboRunOption
        '
        Me.qcboRunOption.AssociateLabel = Nothing
        Me.qcboRunOption.AssociateLabelAutoSize = False
        Me.qcboRunOption.AssociateLabelHighlightOnFocus = False
        Me.qcboRunOption.AssociateLabelPadding = 0
        Me.qcboRunOption.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftCenter
        Me.qcboRunOption.AssociateLabelText = Nothing
        Me.qcboRunOption.BackColor = System.Drawing.Color.White
        Me.qcboRunOption.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboRunOption.Editable = True
        Me.qcboRunOption.FormattingEnabled = True
        Me.qcboRunOption.GrowOnGotFocus = False
        Me.qcboRunOption.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboRunOption.HasAssociateLabel = False
        Me.qcboRunOption.IsMasterFile = False
        Me.qcboRunOption.Items.AddRange(New Object() {"1 - Report Only", "2 - Update and Report"})
        Me.qcboRunOption.Location = New System.Drawing.Point(185, 88)
        Me.qcboRunOption.Name = "qcboRunOption"
        Me.qcboRunOption.Size = New System.Drawing.Size(138, 21)
        Me.qcboRunOption.TabIndex = 4
        '
        'ucDEDCSB
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grpGroupBox)
        Me.Name = "ucDEDCSB"
        Me.Size = New System.Drawing.Size(659, 562)
        Me.grpGroupBox.ResumeLayout(False)
        Me.grpGroupBox.PerformLayout()
        Me.grpSelection.ResumeLayout(False)
        Me.grpSelection.PerformLayout()
        Me.ResumeLayout(False)

End Sub

End Class
