Partial Class ucABT500
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.qcmbSortOption = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbBxReport = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qlblReport = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtBxRpTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qlblRpTitle = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qdateDateFrom = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qdateDateTo = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.TeltanorLabel23 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qchkIncludeTerm = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.qtxtLeaveGrp20 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLeaveGrp19 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLeaveGrp18 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLeaveGrp17 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLeaveGrp16 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLeaveGrp15 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLeaveGrp14 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLeaveGrp13 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLeaveGrp12 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLeaveGrp11 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLeaveGrp10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLeaveGrp9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLeaveGrp8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLeaveGrp7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLeaveGrp6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLeaveGrp5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLeaveGrp4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLeaveGrp3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLeaveGrp2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLeaveGrp1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qcmbLGInclude = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblLV = New System.Windows.Forms.Label()
        Me.qbttnLvGp = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.qtxtAR20 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtAR19 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtAR18 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtAR17 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtAR16 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtAR15 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtAR14 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtAR13 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtAR12 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtAR11 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtAR10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtAR9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtAR8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtAR7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtAR6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtAR5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtAR4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtAR3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtAR2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtAR1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qcmbARInclude = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel4 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.qbttnAR = New System.Windows.Forms.Button()
        Me.qchkOrphanInclude = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.qchkMovedInclude = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.qlblSsnMaskExp = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbBxSsnMask = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qlblSsnMask = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'qcmbSortOption
        '
        Me.qcmbSortOption.AssociateLabel = Nothing
        Me.qcmbSortOption.AssociateLabelAutoSize = False
        Me.qcmbSortOption.AssociateLabelHighlightOnFocus = False
        Me.qcmbSortOption.AssociateLabelPadding = 0
        Me.qcmbSortOption.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbSortOption.AssociateLabelText = Nothing
        Me.qcmbSortOption.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbSortOption.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbSortOption.BackColor = System.Drawing.Color.White
        Me.qcmbSortOption.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSortOption.Editable = True
        Me.qcmbSortOption.FormattingEnabled = True
        Me.qcmbSortOption.GrowOnGotFocus = False
        Me.qcmbSortOption.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbSortOption.HasAssociateLabel = False
        Me.qcmbSortOption.IsMasterFile = False
        Me.qcmbSortOption.Items.AddRange(New Object() {"R - Report Only", "U - Update and report"})
        Me.qcmbSortOption.Location = New System.Drawing.Point(219, 368)
        Me.qcmbSortOption.Name = "qcmbSortOption"
        Me.qcmbSortOption.Size = New System.Drawing.Size(178, 21)
        Me.qcmbSortOption.TabIndex = 7
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(150, 371)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(63, 13)
        Me.TeltanorLabel1.TabIndex = 65
        Me.TeltanorLabel1.Text = "Sort Option:"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'qcmbBxReport
        '
        Me.qcmbBxReport.AssociateLabel = Nothing
        Me.qcmbBxReport.AssociateLabelAutoSize = False
        Me.qcmbBxReport.AssociateLabelHighlightOnFocus = False
        Me.qcmbBxReport.AssociateLabelPadding = 0
        Me.qcmbBxReport.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbBxReport.AssociateLabelText = Nothing
        Me.qcmbBxReport.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbBxReport.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbBxReport.BackColor = System.Drawing.Color.White
        Me.qcmbBxReport.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBxReport.Editable = True
        Me.qcmbBxReport.FormattingEnabled = True
        Me.qcmbBxReport.GrowOnGotFocus = False
        Me.qcmbBxReport.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbBxReport.HasAssociateLabel = False
        Me.qcmbBxReport.IsMasterFile = False
        Me.qcmbBxReport.Items.AddRange(New Object() {"R - Report Only", "U - Update and report"})
        Me.qcmbBxReport.Location = New System.Drawing.Point(219, 341)
        Me.qcmbBxReport.Name = "qcmbBxReport"
        Me.qcmbBxReport.Size = New System.Drawing.Size(214, 21)
        Me.qcmbBxReport.TabIndex = 6
        '
        'qlblReport
        '
        Me.qlblReport.AutoSize = True
        Me.qlblReport.BorderColor = System.Drawing.Color.Blue
        Me.qlblReport.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblReport.BorderWidth = 1.3!
        Me.qlblReport.Location = New System.Drawing.Point(150, 344)
        Me.qlblReport.Name = "qlblReport"
        Me.qlblReport.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblReport.Size = New System.Drawing.Size(42, 13)
        Me.qlblReport.TabIndex = 51
        Me.qlblReport.Text = "Report:"
        Me.qlblReport.WillDrawBorder = True
        '
        'qtxtBxRpTitle
        '
        Me.qtxtBxRpTitle.AllowNegativeNumbers = False
        Me.qtxtBxRpTitle.AssociateLabel = Nothing
        Me.qtxtBxRpTitle.AssociateLabelAutoSize = False
        Me.qtxtBxRpTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxRpTitle.AssociateLabelPadding = 0
        Me.qtxtBxRpTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBxRpTitle.AssociateLabelText = Nothing
        Me.qtxtBxRpTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxRpTitle.ChangeBackColorOnFocus = True
        Me.qtxtBxRpTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtBxRpTitle.Editable = True
        Me.qtxtBxRpTitle.EnforceLowerCase = False
        Me.qtxtBxRpTitle.EnforceNormalCase = False
        Me.qtxtBxRpTitle.EnforceUpperCase = False
        Me.qtxtBxRpTitle.HasAssociateLabel = False
        Me.qtxtBxRpTitle.Location = New System.Drawing.Point(219, 32)
        Me.qtxtBxRpTitle.MaxLength = 30
        Me.qtxtBxRpTitle.MoneyPrecision = 2
        Me.qtxtBxRpTitle.Name = "qtxtBxRpTitle"
        Me.qtxtBxRpTitle.Size = New System.Drawing.Size(417, 20)
        Me.qtxtBxRpTitle.TabIndex = 0
        '
        'qlblRpTitle
        '
        Me.qlblRpTitle.AutoSize = True
        Me.qlblRpTitle.BorderColor = System.Drawing.Color.Blue
        Me.qlblRpTitle.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblRpTitle.BorderWidth = 1.3!
        Me.qlblRpTitle.Location = New System.Drawing.Point(148, 35)
        Me.qlblRpTitle.Name = "qlblRpTitle"
        Me.qlblRpTitle.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblRpTitle.Size = New System.Drawing.Size(65, 13)
        Me.qlblRpTitle.TabIndex = 49
        Me.qlblRpTitle.Text = "Report Title:"
        Me.qlblRpTitle.WillDrawBorder = True
        '
        'qdateDateFrom
        '
        Me.qdateDateFrom.AssociateLabel = Nothing
        Me.qdateDateFrom.AssociateLabelAutoSize = False
        Me.qdateDateFrom.AssociateLabelHighlightOnFocus = False
        Me.qdateDateFrom.AssociateLabelPadding = 0
        Me.qdateDateFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qdateDateFrom.AssociateLabelText = Nothing
        Me.qdateDateFrom.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateDateFrom.CustomFormat = "MM/dd/yyyy"
        Me.qdateDateFrom.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.ReplaceInvalidWithBlank
        Me.qdateDateFrom.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.mmddyyyy
        Me.qdateDateFrom.Editable = True
        Me.qdateDateFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateDateFrom.HasAssociateLabel = False
        Me.qdateDateFrom.Location = New System.Drawing.Point(219, 58)
        Me.qdateDateFrom.Name = "qdateDateFrom"
        Me.qdateDateFrom.Size = New System.Drawing.Size(98, 20)
        Me.qdateDateFrom.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.teltanorSingleBorder
        Me.qdateDateFrom.TabIndex = 1
        Me.qdateDateFrom.TabStop = False
        Me.qdateDateFrom.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = True
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = 1.3!
        Me.TeltanorLabel2.Location = New System.Drawing.Point(338, 62)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(23, 13)
        Me.TeltanorLabel2.TabIndex = 102
        Me.TeltanorLabel2.Text = "To:"
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'qdateDateTo
        '
        Me.qdateDateTo.AssociateLabel = Nothing
        Me.qdateDateTo.AssociateLabelAutoSize = False
        Me.qdateDateTo.AssociateLabelHighlightOnFocus = False
        Me.qdateDateTo.AssociateLabelPadding = 0
        Me.qdateDateTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qdateDateTo.AssociateLabelText = Nothing
        Me.qdateDateTo.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateDateTo.CustomFormat = "MM/dd/yyyy"
        Me.qdateDateTo.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.ReplaceInvalidWithBlank
        Me.qdateDateTo.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.mmddyyyy
        Me.qdateDateTo.Editable = True
        Me.qdateDateTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateDateTo.HasAssociateLabel = False
        Me.qdateDateTo.Location = New System.Drawing.Point(367, 58)
        Me.qdateDateTo.Name = "qdateDateTo"
        Me.qdateDateTo.Size = New System.Drawing.Size(98, 20)
        Me.qdateDateTo.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.teltanorSingleBorder
        Me.qdateDateTo.TabIndex = 2
        Me.qdateDateTo.TabStop = False
        Me.qdateDateTo.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'TeltanorLabel23
        '
        Me.TeltanorLabel23.AutoSize = True
        Me.TeltanorLabel23.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel23.BorderWidth = 1.3!
        Me.TeltanorLabel23.Location = New System.Drawing.Point(112, 62)
        Me.TeltanorLabel23.Name = "TeltanorLabel23"
        Me.TeltanorLabel23.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.Size = New System.Drawing.Size(101, 13)
        Me.TeltanorLabel23.TabIndex = 101
        Me.TeltanorLabel23.Text = "Cutoff Dates:  From:"
        Me.TeltanorLabel23.WillDrawBorder = True
        '
        'qchkIncludeTerm
        '
        Me.qchkIncludeTerm.AutoSize = True
        Me.qchkIncludeTerm.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkIncludeTerm.Editable = True
        Me.qchkIncludeTerm.Location = New System.Drawing.Point(115, 84)
        Me.qchkIncludeTerm.Name = "qchkIncludeTerm"
        Me.qchkIncludeTerm.Size = New System.Drawing.Size(120, 17)
        Me.qchkIncludeTerm.TabIndex = 3
        Me.qchkIncludeTerm.Text = "Include Terminated:"
        Me.qchkIncludeTerm.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.qchkIncludeTerm.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.qtxtLeaveGrp20)
        Me.GroupBox1.Controls.Add(Me.qtxtLeaveGrp19)
        Me.GroupBox1.Controls.Add(Me.qtxtLeaveGrp18)
        Me.GroupBox1.Controls.Add(Me.qtxtLeaveGrp17)
        Me.GroupBox1.Controls.Add(Me.qtxtLeaveGrp16)
        Me.GroupBox1.Controls.Add(Me.qtxtLeaveGrp15)
        Me.GroupBox1.Controls.Add(Me.qtxtLeaveGrp14)
        Me.GroupBox1.Controls.Add(Me.qtxtLeaveGrp13)
        Me.GroupBox1.Controls.Add(Me.qtxtLeaveGrp12)
        Me.GroupBox1.Controls.Add(Me.qtxtLeaveGrp11)
        Me.GroupBox1.Controls.Add(Me.qtxtLeaveGrp10)
        Me.GroupBox1.Controls.Add(Me.qtxtLeaveGrp9)
        Me.GroupBox1.Controls.Add(Me.qtxtLeaveGrp8)
        Me.GroupBox1.Controls.Add(Me.qtxtLeaveGrp7)
        Me.GroupBox1.Controls.Add(Me.qtxtLeaveGrp6)
        Me.GroupBox1.Controls.Add(Me.qtxtLeaveGrp5)
        Me.GroupBox1.Controls.Add(Me.qtxtLeaveGrp4)
        Me.GroupBox1.Controls.Add(Me.qtxtLeaveGrp3)
        Me.GroupBox1.Controls.Add(Me.qtxtLeaveGrp2)
        Me.GroupBox1.Controls.Add(Me.qtxtLeaveGrp1)
        Me.GroupBox1.Controls.Add(Me.qcmbLGInclude)
        Me.GroupBox1.Controls.Add(Me.TeltanorLabel3)
        Me.GroupBox1.Controls.Add(Me.qlblLV)
        Me.GroupBox1.Controls.Add(Me.qbttnLvGp)
        Me.GroupBox1.Location = New System.Drawing.Point(60, 109)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(535, 110)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Leave Groups"
        '
        'qtxtLeaveGrp20
        '
        Me.qtxtLeaveGrp20.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp20.AssociateLabel = Nothing
        Me.qtxtLeaveGrp20.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp20.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp20.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp20.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtLeaveGrp20.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp20.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp20.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp20.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp20.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtLeaveGrp20.Editable = True
        Me.qtxtLeaveGrp20.EnforceLowerCase = False
        Me.qtxtLeaveGrp20.EnforceNormalCase = False
        Me.qtxtLeaveGrp20.EnforceUpperCase = False
        Me.qtxtLeaveGrp20.HasAssociateLabel = False
        Me.qtxtLeaveGrp20.Location = New System.Drawing.Point(484, 79)
        Me.qtxtLeaveGrp20.MaxLength = 2
        Me.qtxtLeaveGrp20.MoneyPrecision = 2
        Me.qtxtLeaveGrp20.Name = "qtxtLeaveGrp20"
        Me.qtxtLeaveGrp20.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp20.TabIndex = 20
        '
        'qtxtLeaveGrp19
        '
        Me.qtxtLeaveGrp19.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp19.AssociateLabel = Nothing
        Me.qtxtLeaveGrp19.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp19.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp19.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp19.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtLeaveGrp19.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp19.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp19.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp19.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp19.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtLeaveGrp19.Editable = True
        Me.qtxtLeaveGrp19.EnforceLowerCase = False
        Me.qtxtLeaveGrp19.EnforceNormalCase = False
        Me.qtxtLeaveGrp19.EnforceUpperCase = False
        Me.qtxtLeaveGrp19.HasAssociateLabel = False
        Me.qtxtLeaveGrp19.Location = New System.Drawing.Point(448, 79)
        Me.qtxtLeaveGrp19.MaxLength = 2
        Me.qtxtLeaveGrp19.MoneyPrecision = 2
        Me.qtxtLeaveGrp19.Name = "qtxtLeaveGrp19"
        Me.qtxtLeaveGrp19.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp19.TabIndex = 19
        '
        'qtxtLeaveGrp18
        '
        Me.qtxtLeaveGrp18.AcceptsReturn = True
        Me.qtxtLeaveGrp18.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp18.AssociateLabel = Nothing
        Me.qtxtLeaveGrp18.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp18.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp18.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp18.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtLeaveGrp18.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp18.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp18.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp18.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp18.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtLeaveGrp18.Editable = True
        Me.qtxtLeaveGrp18.EnforceLowerCase = False
        Me.qtxtLeaveGrp18.EnforceNormalCase = False
        Me.qtxtLeaveGrp18.EnforceUpperCase = False
        Me.qtxtLeaveGrp18.HasAssociateLabel = False
        Me.qtxtLeaveGrp18.Location = New System.Drawing.Point(412, 79)
        Me.qtxtLeaveGrp18.MaxLength = 2
        Me.qtxtLeaveGrp18.MoneyPrecision = 2
        Me.qtxtLeaveGrp18.Name = "qtxtLeaveGrp18"
        Me.qtxtLeaveGrp18.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp18.TabIndex = 18
        '
        'qtxtLeaveGrp17
        '
        Me.qtxtLeaveGrp17.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp17.AssociateLabel = Nothing
        Me.qtxtLeaveGrp17.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp17.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp17.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp17.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtLeaveGrp17.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp17.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp17.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp17.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp17.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtLeaveGrp17.Editable = True
        Me.qtxtLeaveGrp17.EnforceLowerCase = False
        Me.qtxtLeaveGrp17.EnforceNormalCase = False
        Me.qtxtLeaveGrp17.EnforceUpperCase = False
        Me.qtxtLeaveGrp17.HasAssociateLabel = False
        Me.qtxtLeaveGrp17.Location = New System.Drawing.Point(376, 79)
        Me.qtxtLeaveGrp17.MaxLength = 2
        Me.qtxtLeaveGrp17.MoneyPrecision = 2
        Me.qtxtLeaveGrp17.Name = "qtxtLeaveGrp17"
        Me.qtxtLeaveGrp17.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp17.TabIndex = 17
        '
        'qtxtLeaveGrp16
        '
        Me.qtxtLeaveGrp16.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp16.AssociateLabel = Nothing
        Me.qtxtLeaveGrp16.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp16.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp16.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp16.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtLeaveGrp16.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp16.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp16.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp16.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp16.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtLeaveGrp16.Editable = True
        Me.qtxtLeaveGrp16.EnforceLowerCase = False
        Me.qtxtLeaveGrp16.EnforceNormalCase = False
        Me.qtxtLeaveGrp16.EnforceUpperCase = False
        Me.qtxtLeaveGrp16.HasAssociateLabel = False
        Me.qtxtLeaveGrp16.Location = New System.Drawing.Point(340, 79)
        Me.qtxtLeaveGrp16.MaxLength = 2
        Me.qtxtLeaveGrp16.MoneyPrecision = 2
        Me.qtxtLeaveGrp16.Name = "qtxtLeaveGrp16"
        Me.qtxtLeaveGrp16.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp16.TabIndex = 16
        '
        'qtxtLeaveGrp15
        '
        Me.qtxtLeaveGrp15.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp15.AssociateLabel = Nothing
        Me.qtxtLeaveGrp15.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp15.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp15.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp15.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtLeaveGrp15.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp15.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp15.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp15.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp15.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtLeaveGrp15.Editable = True
        Me.qtxtLeaveGrp15.EnforceLowerCase = False
        Me.qtxtLeaveGrp15.EnforceNormalCase = False
        Me.qtxtLeaveGrp15.EnforceUpperCase = False
        Me.qtxtLeaveGrp15.HasAssociateLabel = False
        Me.qtxtLeaveGrp15.Location = New System.Drawing.Point(304, 79)
        Me.qtxtLeaveGrp15.MaxLength = 2
        Me.qtxtLeaveGrp15.MoneyPrecision = 2
        Me.qtxtLeaveGrp15.Name = "qtxtLeaveGrp15"
        Me.qtxtLeaveGrp15.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp15.TabIndex = 15
        '
        'qtxtLeaveGrp14
        '
        Me.qtxtLeaveGrp14.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp14.AssociateLabel = Nothing
        Me.qtxtLeaveGrp14.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp14.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp14.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp14.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtLeaveGrp14.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp14.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp14.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp14.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp14.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtLeaveGrp14.Editable = True
        Me.qtxtLeaveGrp14.EnforceLowerCase = False
        Me.qtxtLeaveGrp14.EnforceNormalCase = False
        Me.qtxtLeaveGrp14.EnforceUpperCase = False
        Me.qtxtLeaveGrp14.HasAssociateLabel = False
        Me.qtxtLeaveGrp14.Location = New System.Drawing.Point(268, 79)
        Me.qtxtLeaveGrp14.MaxLength = 2
        Me.qtxtLeaveGrp14.MoneyPrecision = 2
        Me.qtxtLeaveGrp14.Name = "qtxtLeaveGrp14"
        Me.qtxtLeaveGrp14.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp14.TabIndex = 14
        '
        'qtxtLeaveGrp13
        '
        Me.qtxtLeaveGrp13.AcceptsReturn = True
        Me.qtxtLeaveGrp13.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp13.AssociateLabel = Nothing
        Me.qtxtLeaveGrp13.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp13.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp13.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp13.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtLeaveGrp13.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp13.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp13.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp13.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp13.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtLeaveGrp13.Editable = True
        Me.qtxtLeaveGrp13.EnforceLowerCase = False
        Me.qtxtLeaveGrp13.EnforceNormalCase = False
        Me.qtxtLeaveGrp13.EnforceUpperCase = False
        Me.qtxtLeaveGrp13.HasAssociateLabel = False
        Me.qtxtLeaveGrp13.Location = New System.Drawing.Point(232, 79)
        Me.qtxtLeaveGrp13.MaxLength = 2
        Me.qtxtLeaveGrp13.MoneyPrecision = 2
        Me.qtxtLeaveGrp13.Name = "qtxtLeaveGrp13"
        Me.qtxtLeaveGrp13.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp13.TabIndex = 13
        '
        'qtxtLeaveGrp12
        '
        Me.qtxtLeaveGrp12.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp12.AssociateLabel = Nothing
        Me.qtxtLeaveGrp12.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp12.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp12.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp12.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtLeaveGrp12.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp12.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp12.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp12.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp12.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtLeaveGrp12.Editable = True
        Me.qtxtLeaveGrp12.EnforceLowerCase = False
        Me.qtxtLeaveGrp12.EnforceNormalCase = False
        Me.qtxtLeaveGrp12.EnforceUpperCase = False
        Me.qtxtLeaveGrp12.HasAssociateLabel = False
        Me.qtxtLeaveGrp12.Location = New System.Drawing.Point(196, 79)
        Me.qtxtLeaveGrp12.MaxLength = 2
        Me.qtxtLeaveGrp12.MoneyPrecision = 2
        Me.qtxtLeaveGrp12.Name = "qtxtLeaveGrp12"
        Me.qtxtLeaveGrp12.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp12.TabIndex = 12
        '
        'qtxtLeaveGrp11
        '
        Me.qtxtLeaveGrp11.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp11.AssociateLabel = Nothing
        Me.qtxtLeaveGrp11.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp11.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp11.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp11.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtLeaveGrp11.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp11.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp11.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp11.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp11.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtLeaveGrp11.Editable = True
        Me.qtxtLeaveGrp11.EnforceLowerCase = False
        Me.qtxtLeaveGrp11.EnforceNormalCase = False
        Me.qtxtLeaveGrp11.EnforceUpperCase = False
        Me.qtxtLeaveGrp11.HasAssociateLabel = False
        Me.qtxtLeaveGrp11.Location = New System.Drawing.Point(160, 79)
        Me.qtxtLeaveGrp11.MaxLength = 2
        Me.qtxtLeaveGrp11.MoneyPrecision = 2
        Me.qtxtLeaveGrp11.Name = "qtxtLeaveGrp11"
        Me.qtxtLeaveGrp11.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp11.TabIndex = 11
        '
        'qtxtLeaveGrp10
        '
        Me.qtxtLeaveGrp10.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp10.AssociateLabel = Nothing
        Me.qtxtLeaveGrp10.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp10.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp10.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtLeaveGrp10.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp10.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtLeaveGrp10.Editable = True
        Me.qtxtLeaveGrp10.EnforceLowerCase = False
        Me.qtxtLeaveGrp10.EnforceNormalCase = False
        Me.qtxtLeaveGrp10.EnforceUpperCase = False
        Me.qtxtLeaveGrp10.HasAssociateLabel = False
        Me.qtxtLeaveGrp10.Location = New System.Drawing.Point(484, 53)
        Me.qtxtLeaveGrp10.MaxLength = 2
        Me.qtxtLeaveGrp10.MoneyPrecision = 2
        Me.qtxtLeaveGrp10.Name = "qtxtLeaveGrp10"
        Me.qtxtLeaveGrp10.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp10.TabIndex = 10
        '
        'qtxtLeaveGrp9
        '
        Me.qtxtLeaveGrp9.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp9.AssociateLabel = Nothing
        Me.qtxtLeaveGrp9.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp9.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp9.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtLeaveGrp9.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp9.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtLeaveGrp9.Editable = True
        Me.qtxtLeaveGrp9.EnforceLowerCase = False
        Me.qtxtLeaveGrp9.EnforceNormalCase = False
        Me.qtxtLeaveGrp9.EnforceUpperCase = False
        Me.qtxtLeaveGrp9.HasAssociateLabel = False
        Me.qtxtLeaveGrp9.Location = New System.Drawing.Point(448, 53)
        Me.qtxtLeaveGrp9.MaxLength = 2
        Me.qtxtLeaveGrp9.MoneyPrecision = 2
        Me.qtxtLeaveGrp9.Name = "qtxtLeaveGrp9"
        Me.qtxtLeaveGrp9.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp9.TabIndex = 9
        '
        'qtxtLeaveGrp8
        '
        Me.qtxtLeaveGrp8.AcceptsReturn = True
        Me.qtxtLeaveGrp8.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp8.AssociateLabel = Nothing
        Me.qtxtLeaveGrp8.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp8.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp8.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtLeaveGrp8.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp8.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtLeaveGrp8.Editable = True
        Me.qtxtLeaveGrp8.EnforceLowerCase = False
        Me.qtxtLeaveGrp8.EnforceNormalCase = False
        Me.qtxtLeaveGrp8.EnforceUpperCase = False
        Me.qtxtLeaveGrp8.HasAssociateLabel = False
        Me.qtxtLeaveGrp8.Location = New System.Drawing.Point(412, 53)
        Me.qtxtLeaveGrp8.MaxLength = 2
        Me.qtxtLeaveGrp8.MoneyPrecision = 2
        Me.qtxtLeaveGrp8.Name = "qtxtLeaveGrp8"
        Me.qtxtLeaveGrp8.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp8.TabIndex = 8
        '
        'qtxtLeaveGrp7
        '
        Me.qtxtLeaveGrp7.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp7.AssociateLabel = Nothing
        Me.qtxtLeaveGrp7.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp7.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp7.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtLeaveGrp7.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp7.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtLeaveGrp7.Editable = True
        Me.qtxtLeaveGrp7.EnforceLowerCase = False
        Me.qtxtLeaveGrp7.EnforceNormalCase = False
        Me.qtxtLeaveGrp7.EnforceUpperCase = False
        Me.qtxtLeaveGrp7.HasAssociateLabel = False
        Me.qtxtLeaveGrp7.Location = New System.Drawing.Point(376, 53)
        Me.qtxtLeaveGrp7.MaxLength = 2
        Me.qtxtLeaveGrp7.MoneyPrecision = 2
        Me.qtxtLeaveGrp7.Name = "qtxtLeaveGrp7"
        Me.qtxtLeaveGrp7.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp7.TabIndex = 7
        '
        'qtxtLeaveGrp6
        '
        Me.qtxtLeaveGrp6.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp6.AssociateLabel = Nothing
        Me.qtxtLeaveGrp6.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp6.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp6.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtLeaveGrp6.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp6.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtLeaveGrp6.Editable = True
        Me.qtxtLeaveGrp6.EnforceLowerCase = False
        Me.qtxtLeaveGrp6.EnforceNormalCase = False
        Me.qtxtLeaveGrp6.EnforceUpperCase = False
        Me.qtxtLeaveGrp6.HasAssociateLabel = False
        Me.qtxtLeaveGrp6.Location = New System.Drawing.Point(340, 53)
        Me.qtxtLeaveGrp6.MaxLength = 2
        Me.qtxtLeaveGrp6.MoneyPrecision = 2
        Me.qtxtLeaveGrp6.Name = "qtxtLeaveGrp6"
        Me.qtxtLeaveGrp6.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp6.TabIndex = 6
        '
        'qtxtLeaveGrp5
        '
        Me.qtxtLeaveGrp5.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp5.AssociateLabel = Nothing
        Me.qtxtLeaveGrp5.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp5.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp5.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtLeaveGrp5.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp5.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtLeaveGrp5.Editable = True
        Me.qtxtLeaveGrp5.EnforceLowerCase = False
        Me.qtxtLeaveGrp5.EnforceNormalCase = False
        Me.qtxtLeaveGrp5.EnforceUpperCase = False
        Me.qtxtLeaveGrp5.HasAssociateLabel = False
        Me.qtxtLeaveGrp5.Location = New System.Drawing.Point(304, 53)
        Me.qtxtLeaveGrp5.MaxLength = 2
        Me.qtxtLeaveGrp5.MoneyPrecision = 2
        Me.qtxtLeaveGrp5.Name = "qtxtLeaveGrp5"
        Me.qtxtLeaveGrp5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp5.TabIndex = 5
        '
        'qtxtLeaveGrp4
        '
        Me.qtxtLeaveGrp4.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp4.AssociateLabel = Nothing
        Me.qtxtLeaveGrp4.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp4.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp4.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtLeaveGrp4.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp4.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtLeaveGrp4.Editable = True
        Me.qtxtLeaveGrp4.EnforceLowerCase = False
        Me.qtxtLeaveGrp4.EnforceNormalCase = False
        Me.qtxtLeaveGrp4.EnforceUpperCase = False
        Me.qtxtLeaveGrp4.HasAssociateLabel = False
        Me.qtxtLeaveGrp4.Location = New System.Drawing.Point(268, 53)
        Me.qtxtLeaveGrp4.MaxLength = 2
        Me.qtxtLeaveGrp4.MoneyPrecision = 2
        Me.qtxtLeaveGrp4.Name = "qtxtLeaveGrp4"
        Me.qtxtLeaveGrp4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp4.TabIndex = 4
        '
        'qtxtLeaveGrp3
        '
        Me.qtxtLeaveGrp3.AcceptsReturn = True
        Me.qtxtLeaveGrp3.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp3.AssociateLabel = Nothing
        Me.qtxtLeaveGrp3.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp3.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp3.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtLeaveGrp3.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp3.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtLeaveGrp3.Editable = True
        Me.qtxtLeaveGrp3.EnforceLowerCase = False
        Me.qtxtLeaveGrp3.EnforceNormalCase = False
        Me.qtxtLeaveGrp3.EnforceUpperCase = False
        Me.qtxtLeaveGrp3.HasAssociateLabel = False
        Me.qtxtLeaveGrp3.Location = New System.Drawing.Point(232, 53)
        Me.qtxtLeaveGrp3.MaxLength = 2
        Me.qtxtLeaveGrp3.MoneyPrecision = 2
        Me.qtxtLeaveGrp3.Name = "qtxtLeaveGrp3"
        Me.qtxtLeaveGrp3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp3.TabIndex = 3
        '
        'qtxtLeaveGrp2
        '
        Me.qtxtLeaveGrp2.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp2.AssociateLabel = Nothing
        Me.qtxtLeaveGrp2.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp2.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp2.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtLeaveGrp2.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp2.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtLeaveGrp2.Editable = True
        Me.qtxtLeaveGrp2.EnforceLowerCase = False
        Me.qtxtLeaveGrp2.EnforceNormalCase = False
        Me.qtxtLeaveGrp2.EnforceUpperCase = False
        Me.qtxtLeaveGrp2.HasAssociateLabel = False
        Me.qtxtLeaveGrp2.Location = New System.Drawing.Point(196, 53)
        Me.qtxtLeaveGrp2.MaxLength = 2
        Me.qtxtLeaveGrp2.MoneyPrecision = 2
        Me.qtxtLeaveGrp2.Name = "qtxtLeaveGrp2"
        Me.qtxtLeaveGrp2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp2.TabIndex = 2
        '
        'qtxtLeaveGrp1
        '
        Me.qtxtLeaveGrp1.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp1.AssociateLabel = Nothing
        Me.qtxtLeaveGrp1.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp1.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp1.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtLeaveGrp1.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp1.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtLeaveGrp1.Editable = True
        Me.qtxtLeaveGrp1.EnforceLowerCase = False
        Me.qtxtLeaveGrp1.EnforceNormalCase = False
        Me.qtxtLeaveGrp1.EnforceUpperCase = False
        Me.qtxtLeaveGrp1.HasAssociateLabel = False
        Me.qtxtLeaveGrp1.Location = New System.Drawing.Point(160, 53)
        Me.qtxtLeaveGrp1.MaxLength = 2
        Me.qtxtLeaveGrp1.MoneyPrecision = 2
        Me.qtxtLeaveGrp1.Name = "qtxtLeaveGrp1"
        Me.qtxtLeaveGrp1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp1.TabIndex = 1
        '
        'qcmbLGInclude
        '
        Me.qcmbLGInclude.AssociateLabel = Nothing
        Me.qcmbLGInclude.AssociateLabelAutoSize = False
        Me.qcmbLGInclude.AssociateLabelHighlightOnFocus = False
        Me.qcmbLGInclude.AssociateLabelPadding = 0
        Me.qcmbLGInclude.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbLGInclude.AssociateLabelText = Nothing
        Me.qcmbLGInclude.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbLGInclude.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbLGInclude.BackColor = System.Drawing.Color.White
        Me.qcmbLGInclude.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbLGInclude.Editable = True
        Me.qcmbLGInclude.FormattingEnabled = True
        Me.qcmbLGInclude.GrowOnGotFocus = False
        Me.qcmbLGInclude.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbLGInclude.HasAssociateLabel = False
        Me.qcmbLGInclude.IsMasterFile = False
        Me.qcmbLGInclude.Items.AddRange(New Object() {"R - Report Only", "U - Update and report"})
        Me.qcmbLGInclude.Location = New System.Drawing.Point(159, 26)
        Me.qcmbLGInclude.Name = "qcmbLGInclude"
        Me.qcmbLGInclude.Size = New System.Drawing.Size(96, 21)
        Me.qcmbLGInclude.TabIndex = 0
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.AutoSize = True
        Me.TeltanorLabel3.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel3.BorderWidth = 1.3!
        Me.TeltanorLabel3.Location = New System.Drawing.Point(66, 26)
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.Size = New System.Drawing.Size(88, 13)
        Me.TeltanorLabel3.TabIndex = 77
        Me.TeltanorLabel3.Text = "Include/Exclude:"
        Me.TeltanorLabel3.WillDrawBorder = True
        '
        'qlblLV
        '
        Me.qlblLV.AutoSize = True
        Me.qlblLV.Location = New System.Drawing.Point(77, 53)
        Me.qlblLV.Name = "qlblLV"
        Me.qlblLV.Size = New System.Drawing.Size(77, 13)
        Me.qlblLV.TabIndex = 76
        Me.qlblLV.Text = "Leave Groups:"
        '
        'qbttnLvGp
        '
        Me.qbttnLvGp.Location = New System.Drawing.Point(45, 46)
        Me.qbttnLvGp.Name = "qbttnLvGp"
        Me.qbttnLvGp.Size = New System.Drawing.Size(26, 26)
        Me.qbttnLvGp.TabIndex = 65
        Me.qbttnLvGp.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.qtxtAR20)
        Me.GroupBox2.Controls.Add(Me.qtxtAR19)
        Me.GroupBox2.Controls.Add(Me.qtxtAR18)
        Me.GroupBox2.Controls.Add(Me.qtxtAR17)
        Me.GroupBox2.Controls.Add(Me.qtxtAR16)
        Me.GroupBox2.Controls.Add(Me.qtxtAR15)
        Me.GroupBox2.Controls.Add(Me.qtxtAR14)
        Me.GroupBox2.Controls.Add(Me.qtxtAR13)
        Me.GroupBox2.Controls.Add(Me.qtxtAR12)
        Me.GroupBox2.Controls.Add(Me.qtxtAR11)
        Me.GroupBox2.Controls.Add(Me.qtxtAR10)
        Me.GroupBox2.Controls.Add(Me.qtxtAR9)
        Me.GroupBox2.Controls.Add(Me.qtxtAR8)
        Me.GroupBox2.Controls.Add(Me.qtxtAR7)
        Me.GroupBox2.Controls.Add(Me.qtxtAR6)
        Me.GroupBox2.Controls.Add(Me.qtxtAR5)
        Me.GroupBox2.Controls.Add(Me.qtxtAR4)
        Me.GroupBox2.Controls.Add(Me.qtxtAR3)
        Me.GroupBox2.Controls.Add(Me.qtxtAR2)
        Me.GroupBox2.Controls.Add(Me.qtxtAR1)
        Me.GroupBox2.Controls.Add(Me.qcmbARInclude)
        Me.GroupBox2.Controls.Add(Me.TeltanorLabel4)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.qbttnAR)
        Me.GroupBox2.Location = New System.Drawing.Point(60, 225)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(535, 110)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Absence Reasons"
        '
        'qtxtAR20
        '
        Me.qtxtAR20.AllowNegativeNumbers = False
        Me.qtxtAR20.AssociateLabel = Nothing
        Me.qtxtAR20.AssociateLabelAutoSize = False
        Me.qtxtAR20.AssociateLabelHighlightOnFocus = False
        Me.qtxtAR20.AssociateLabelPadding = 0
        Me.qtxtAR20.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtAR20.AssociateLabelText = Nothing
        Me.qtxtAR20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtAR20.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtAR20.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtAR20.ChangeBackColorOnFocus = True
        Me.qtxtAR20.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtAR20.Editable = True
        Me.qtxtAR20.EnforceLowerCase = False
        Me.qtxtAR20.EnforceNormalCase = False
        Me.qtxtAR20.EnforceUpperCase = False
        Me.qtxtAR20.HasAssociateLabel = False
        Me.qtxtAR20.Location = New System.Drawing.Point(483, 76)
        Me.qtxtAR20.MaxLength = 2
        Me.qtxtAR20.MoneyPrecision = 2
        Me.qtxtAR20.Name = "qtxtAR20"
        Me.qtxtAR20.Size = New System.Drawing.Size(30, 20)
        Me.qtxtAR20.TabIndex = 20
        '
        'qtxtAR19
        '
        Me.qtxtAR19.AllowNegativeNumbers = False
        Me.qtxtAR19.AssociateLabel = Nothing
        Me.qtxtAR19.AssociateLabelAutoSize = False
        Me.qtxtAR19.AssociateLabelHighlightOnFocus = False
        Me.qtxtAR19.AssociateLabelPadding = 0
        Me.qtxtAR19.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtAR19.AssociateLabelText = Nothing
        Me.qtxtAR19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtAR19.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtAR19.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtAR19.ChangeBackColorOnFocus = True
        Me.qtxtAR19.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtAR19.Editable = True
        Me.qtxtAR19.EnforceLowerCase = False
        Me.qtxtAR19.EnforceNormalCase = False
        Me.qtxtAR19.EnforceUpperCase = False
        Me.qtxtAR19.HasAssociateLabel = False
        Me.qtxtAR19.Location = New System.Drawing.Point(447, 76)
        Me.qtxtAR19.MaxLength = 2
        Me.qtxtAR19.MoneyPrecision = 2
        Me.qtxtAR19.Name = "qtxtAR19"
        Me.qtxtAR19.Size = New System.Drawing.Size(30, 20)
        Me.qtxtAR19.TabIndex = 19
        '
        'qtxtAR18
        '
        Me.qtxtAR18.AcceptsReturn = True
        Me.qtxtAR18.AllowNegativeNumbers = False
        Me.qtxtAR18.AssociateLabel = Nothing
        Me.qtxtAR18.AssociateLabelAutoSize = False
        Me.qtxtAR18.AssociateLabelHighlightOnFocus = False
        Me.qtxtAR18.AssociateLabelPadding = 0
        Me.qtxtAR18.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtAR18.AssociateLabelText = Nothing
        Me.qtxtAR18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtAR18.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtAR18.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtAR18.ChangeBackColorOnFocus = True
        Me.qtxtAR18.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtAR18.Editable = True
        Me.qtxtAR18.EnforceLowerCase = False
        Me.qtxtAR18.EnforceNormalCase = False
        Me.qtxtAR18.EnforceUpperCase = False
        Me.qtxtAR18.HasAssociateLabel = False
        Me.qtxtAR18.Location = New System.Drawing.Point(411, 76)
        Me.qtxtAR18.MaxLength = 2
        Me.qtxtAR18.MoneyPrecision = 2
        Me.qtxtAR18.Name = "qtxtAR18"
        Me.qtxtAR18.Size = New System.Drawing.Size(30, 20)
        Me.qtxtAR18.TabIndex = 18
        '
        'qtxtAR17
        '
        Me.qtxtAR17.AllowNegativeNumbers = False
        Me.qtxtAR17.AssociateLabel = Nothing
        Me.qtxtAR17.AssociateLabelAutoSize = False
        Me.qtxtAR17.AssociateLabelHighlightOnFocus = False
        Me.qtxtAR17.AssociateLabelPadding = 0
        Me.qtxtAR17.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtAR17.AssociateLabelText = Nothing
        Me.qtxtAR17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtAR17.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtAR17.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtAR17.ChangeBackColorOnFocus = True
        Me.qtxtAR17.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtAR17.Editable = True
        Me.qtxtAR17.EnforceLowerCase = False
        Me.qtxtAR17.EnforceNormalCase = False
        Me.qtxtAR17.EnforceUpperCase = False
        Me.qtxtAR17.HasAssociateLabel = False
        Me.qtxtAR17.Location = New System.Drawing.Point(375, 76)
        Me.qtxtAR17.MaxLength = 2
        Me.qtxtAR17.MoneyPrecision = 2
        Me.qtxtAR17.Name = "qtxtAR17"
        Me.qtxtAR17.Size = New System.Drawing.Size(30, 20)
        Me.qtxtAR17.TabIndex = 17
        '
        'qtxtAR16
        '
        Me.qtxtAR16.AllowNegativeNumbers = False
        Me.qtxtAR16.AssociateLabel = Nothing
        Me.qtxtAR16.AssociateLabelAutoSize = False
        Me.qtxtAR16.AssociateLabelHighlightOnFocus = False
        Me.qtxtAR16.AssociateLabelPadding = 0
        Me.qtxtAR16.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtAR16.AssociateLabelText = Nothing
        Me.qtxtAR16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtAR16.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtAR16.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtAR16.ChangeBackColorOnFocus = True
        Me.qtxtAR16.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtAR16.Editable = True
        Me.qtxtAR16.EnforceLowerCase = False
        Me.qtxtAR16.EnforceNormalCase = False
        Me.qtxtAR16.EnforceUpperCase = False
        Me.qtxtAR16.HasAssociateLabel = False
        Me.qtxtAR16.Location = New System.Drawing.Point(339, 76)
        Me.qtxtAR16.MaxLength = 2
        Me.qtxtAR16.MoneyPrecision = 2
        Me.qtxtAR16.Name = "qtxtAR16"
        Me.qtxtAR16.Size = New System.Drawing.Size(30, 20)
        Me.qtxtAR16.TabIndex = 16
        '
        'qtxtAR15
        '
        Me.qtxtAR15.AllowNegativeNumbers = False
        Me.qtxtAR15.AssociateLabel = Nothing
        Me.qtxtAR15.AssociateLabelAutoSize = False
        Me.qtxtAR15.AssociateLabelHighlightOnFocus = False
        Me.qtxtAR15.AssociateLabelPadding = 0
        Me.qtxtAR15.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtAR15.AssociateLabelText = Nothing
        Me.qtxtAR15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtAR15.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtAR15.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtAR15.ChangeBackColorOnFocus = True
        Me.qtxtAR15.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtAR15.Editable = True
        Me.qtxtAR15.EnforceLowerCase = False
        Me.qtxtAR15.EnforceNormalCase = False
        Me.qtxtAR15.EnforceUpperCase = False
        Me.qtxtAR15.HasAssociateLabel = False
        Me.qtxtAR15.Location = New System.Drawing.Point(303, 76)
        Me.qtxtAR15.MaxLength = 2
        Me.qtxtAR15.MoneyPrecision = 2
        Me.qtxtAR15.Name = "qtxtAR15"
        Me.qtxtAR15.Size = New System.Drawing.Size(30, 20)
        Me.qtxtAR15.TabIndex = 15
        '
        'qtxtAR14
        '
        Me.qtxtAR14.AllowNegativeNumbers = False
        Me.qtxtAR14.AssociateLabel = Nothing
        Me.qtxtAR14.AssociateLabelAutoSize = False
        Me.qtxtAR14.AssociateLabelHighlightOnFocus = False
        Me.qtxtAR14.AssociateLabelPadding = 0
        Me.qtxtAR14.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtAR14.AssociateLabelText = Nothing
        Me.qtxtAR14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtAR14.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtAR14.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtAR14.ChangeBackColorOnFocus = True
        Me.qtxtAR14.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtAR14.Editable = True
        Me.qtxtAR14.EnforceLowerCase = False
        Me.qtxtAR14.EnforceNormalCase = False
        Me.qtxtAR14.EnforceUpperCase = False
        Me.qtxtAR14.HasAssociateLabel = False
        Me.qtxtAR14.Location = New System.Drawing.Point(267, 76)
        Me.qtxtAR14.MaxLength = 2
        Me.qtxtAR14.MoneyPrecision = 2
        Me.qtxtAR14.Name = "qtxtAR14"
        Me.qtxtAR14.Size = New System.Drawing.Size(30, 20)
        Me.qtxtAR14.TabIndex = 14
        '
        'qtxtAR13
        '
        Me.qtxtAR13.AcceptsReturn = True
        Me.qtxtAR13.AllowNegativeNumbers = False
        Me.qtxtAR13.AssociateLabel = Nothing
        Me.qtxtAR13.AssociateLabelAutoSize = False
        Me.qtxtAR13.AssociateLabelHighlightOnFocus = False
        Me.qtxtAR13.AssociateLabelPadding = 0
        Me.qtxtAR13.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtAR13.AssociateLabelText = Nothing
        Me.qtxtAR13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtAR13.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtAR13.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtAR13.ChangeBackColorOnFocus = True
        Me.qtxtAR13.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtAR13.Editable = True
        Me.qtxtAR13.EnforceLowerCase = False
        Me.qtxtAR13.EnforceNormalCase = False
        Me.qtxtAR13.EnforceUpperCase = False
        Me.qtxtAR13.HasAssociateLabel = False
        Me.qtxtAR13.Location = New System.Drawing.Point(231, 76)
        Me.qtxtAR13.MaxLength = 2
        Me.qtxtAR13.MoneyPrecision = 2
        Me.qtxtAR13.Name = "qtxtAR13"
        Me.qtxtAR13.Size = New System.Drawing.Size(30, 20)
        Me.qtxtAR13.TabIndex = 13
        '
        'qtxtAR12
        '
        Me.qtxtAR12.AllowNegativeNumbers = False
        Me.qtxtAR12.AssociateLabel = Nothing
        Me.qtxtAR12.AssociateLabelAutoSize = False
        Me.qtxtAR12.AssociateLabelHighlightOnFocus = False
        Me.qtxtAR12.AssociateLabelPadding = 0
        Me.qtxtAR12.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtAR12.AssociateLabelText = Nothing
        Me.qtxtAR12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtAR12.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtAR12.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtAR12.ChangeBackColorOnFocus = True
        Me.qtxtAR12.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtAR12.Editable = True
        Me.qtxtAR12.EnforceLowerCase = False
        Me.qtxtAR12.EnforceNormalCase = False
        Me.qtxtAR12.EnforceUpperCase = False
        Me.qtxtAR12.HasAssociateLabel = False
        Me.qtxtAR12.Location = New System.Drawing.Point(195, 76)
        Me.qtxtAR12.MaxLength = 2
        Me.qtxtAR12.MoneyPrecision = 2
        Me.qtxtAR12.Name = "qtxtAR12"
        Me.qtxtAR12.Size = New System.Drawing.Size(30, 20)
        Me.qtxtAR12.TabIndex = 12
        '
        'qtxtAR11
        '
        Me.qtxtAR11.AllowNegativeNumbers = False
        Me.qtxtAR11.AssociateLabel = Nothing
        Me.qtxtAR11.AssociateLabelAutoSize = False
        Me.qtxtAR11.AssociateLabelHighlightOnFocus = False
        Me.qtxtAR11.AssociateLabelPadding = 0
        Me.qtxtAR11.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtAR11.AssociateLabelText = Nothing
        Me.qtxtAR11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtAR11.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtAR11.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtAR11.ChangeBackColorOnFocus = True
        Me.qtxtAR11.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtAR11.Editable = True
        Me.qtxtAR11.EnforceLowerCase = False
        Me.qtxtAR11.EnforceNormalCase = False
        Me.qtxtAR11.EnforceUpperCase = False
        Me.qtxtAR11.HasAssociateLabel = False
        Me.qtxtAR11.Location = New System.Drawing.Point(159, 76)
        Me.qtxtAR11.MaxLength = 2
        Me.qtxtAR11.MoneyPrecision = 2
        Me.qtxtAR11.Name = "qtxtAR11"
        Me.qtxtAR11.Size = New System.Drawing.Size(30, 20)
        Me.qtxtAR11.TabIndex = 11
        '
        'qtxtAR10
        '
        Me.qtxtAR10.AllowNegativeNumbers = False
        Me.qtxtAR10.AssociateLabel = Nothing
        Me.qtxtAR10.AssociateLabelAutoSize = False
        Me.qtxtAR10.AssociateLabelHighlightOnFocus = False
        Me.qtxtAR10.AssociateLabelPadding = 0
        Me.qtxtAR10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtAR10.AssociateLabelText = Nothing
        Me.qtxtAR10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtAR10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtAR10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtAR10.ChangeBackColorOnFocus = True
        Me.qtxtAR10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtAR10.Editable = True
        Me.qtxtAR10.EnforceLowerCase = False
        Me.qtxtAR10.EnforceNormalCase = False
        Me.qtxtAR10.EnforceUpperCase = False
        Me.qtxtAR10.HasAssociateLabel = False
        Me.qtxtAR10.Location = New System.Drawing.Point(483, 50)
        Me.qtxtAR10.MaxLength = 2
        Me.qtxtAR10.MoneyPrecision = 2
        Me.qtxtAR10.Name = "qtxtAR10"
        Me.qtxtAR10.Size = New System.Drawing.Size(30, 20)
        Me.qtxtAR10.TabIndex = 10
        '
        'qtxtAR9
        '
        Me.qtxtAR9.AllowNegativeNumbers = False
        Me.qtxtAR9.AssociateLabel = Nothing
        Me.qtxtAR9.AssociateLabelAutoSize = False
        Me.qtxtAR9.AssociateLabelHighlightOnFocus = False
        Me.qtxtAR9.AssociateLabelPadding = 0
        Me.qtxtAR9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtAR9.AssociateLabelText = Nothing
        Me.qtxtAR9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtAR9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtAR9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtAR9.ChangeBackColorOnFocus = True
        Me.qtxtAR9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtAR9.Editable = True
        Me.qtxtAR9.EnforceLowerCase = False
        Me.qtxtAR9.EnforceNormalCase = False
        Me.qtxtAR9.EnforceUpperCase = False
        Me.qtxtAR9.HasAssociateLabel = False
        Me.qtxtAR9.Location = New System.Drawing.Point(447, 50)
        Me.qtxtAR9.MaxLength = 2
        Me.qtxtAR9.MoneyPrecision = 2
        Me.qtxtAR9.Name = "qtxtAR9"
        Me.qtxtAR9.Size = New System.Drawing.Size(30, 20)
        Me.qtxtAR9.TabIndex = 9
        '
        'qtxtAR8
        '
        Me.qtxtAR8.AcceptsReturn = True
        Me.qtxtAR8.AllowNegativeNumbers = False
        Me.qtxtAR8.AssociateLabel = Nothing
        Me.qtxtAR8.AssociateLabelAutoSize = False
        Me.qtxtAR8.AssociateLabelHighlightOnFocus = False
        Me.qtxtAR8.AssociateLabelPadding = 0
        Me.qtxtAR8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtAR8.AssociateLabelText = Nothing
        Me.qtxtAR8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtAR8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtAR8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtAR8.ChangeBackColorOnFocus = True
        Me.qtxtAR8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtAR8.Editable = True
        Me.qtxtAR8.EnforceLowerCase = False
        Me.qtxtAR8.EnforceNormalCase = False
        Me.qtxtAR8.EnforceUpperCase = False
        Me.qtxtAR8.HasAssociateLabel = False
        Me.qtxtAR8.Location = New System.Drawing.Point(411, 50)
        Me.qtxtAR8.MaxLength = 2
        Me.qtxtAR8.MoneyPrecision = 2
        Me.qtxtAR8.Name = "qtxtAR8"
        Me.qtxtAR8.Size = New System.Drawing.Size(30, 20)
        Me.qtxtAR8.TabIndex = 8
        '
        'qtxtAR7
        '
        Me.qtxtAR7.AllowNegativeNumbers = False
        Me.qtxtAR7.AssociateLabel = Nothing
        Me.qtxtAR7.AssociateLabelAutoSize = False
        Me.qtxtAR7.AssociateLabelHighlightOnFocus = False
        Me.qtxtAR7.AssociateLabelPadding = 0
        Me.qtxtAR7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtAR7.AssociateLabelText = Nothing
        Me.qtxtAR7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtAR7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtAR7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtAR7.ChangeBackColorOnFocus = True
        Me.qtxtAR7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtAR7.Editable = True
        Me.qtxtAR7.EnforceLowerCase = False
        Me.qtxtAR7.EnforceNormalCase = False
        Me.qtxtAR7.EnforceUpperCase = False
        Me.qtxtAR7.HasAssociateLabel = False
        Me.qtxtAR7.Location = New System.Drawing.Point(375, 50)
        Me.qtxtAR7.MaxLength = 2
        Me.qtxtAR7.MoneyPrecision = 2
        Me.qtxtAR7.Name = "qtxtAR7"
        Me.qtxtAR7.Size = New System.Drawing.Size(30, 20)
        Me.qtxtAR7.TabIndex = 7
        '
        'qtxtAR6
        '
        Me.qtxtAR6.AllowNegativeNumbers = False
        Me.qtxtAR6.AssociateLabel = Nothing
        Me.qtxtAR6.AssociateLabelAutoSize = False
        Me.qtxtAR6.AssociateLabelHighlightOnFocus = False
        Me.qtxtAR6.AssociateLabelPadding = 0
        Me.qtxtAR6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtAR6.AssociateLabelText = Nothing
        Me.qtxtAR6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtAR6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtAR6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtAR6.ChangeBackColorOnFocus = True
        Me.qtxtAR6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtAR6.Editable = True
        Me.qtxtAR6.EnforceLowerCase = False
        Me.qtxtAR6.EnforceNormalCase = False
        Me.qtxtAR6.EnforceUpperCase = False
        Me.qtxtAR6.HasAssociateLabel = False
        Me.qtxtAR6.Location = New System.Drawing.Point(339, 50)
        Me.qtxtAR6.MaxLength = 2
        Me.qtxtAR6.MoneyPrecision = 2
        Me.qtxtAR6.Name = "qtxtAR6"
        Me.qtxtAR6.Size = New System.Drawing.Size(30, 20)
        Me.qtxtAR6.TabIndex = 6
        '
        'qtxtAR5
        '
        Me.qtxtAR5.AllowNegativeNumbers = False
        Me.qtxtAR5.AssociateLabel = Nothing
        Me.qtxtAR5.AssociateLabelAutoSize = False
        Me.qtxtAR5.AssociateLabelHighlightOnFocus = False
        Me.qtxtAR5.AssociateLabelPadding = 0
        Me.qtxtAR5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtAR5.AssociateLabelText = Nothing
        Me.qtxtAR5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtAR5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtAR5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtAR5.ChangeBackColorOnFocus = True
        Me.qtxtAR5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtAR5.Editable = True
        Me.qtxtAR5.EnforceLowerCase = False
        Me.qtxtAR5.EnforceNormalCase = False
        Me.qtxtAR5.EnforceUpperCase = False
        Me.qtxtAR5.HasAssociateLabel = False
        Me.qtxtAR5.Location = New System.Drawing.Point(303, 50)
        Me.qtxtAR5.MaxLength = 2
        Me.qtxtAR5.MoneyPrecision = 2
        Me.qtxtAR5.Name = "qtxtAR5"
        Me.qtxtAR5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtAR5.TabIndex = 5
        '
        'qtxtAR4
        '
        Me.qtxtAR4.AllowNegativeNumbers = False
        Me.qtxtAR4.AssociateLabel = Nothing
        Me.qtxtAR4.AssociateLabelAutoSize = False
        Me.qtxtAR4.AssociateLabelHighlightOnFocus = False
        Me.qtxtAR4.AssociateLabelPadding = 0
        Me.qtxtAR4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtAR4.AssociateLabelText = Nothing
        Me.qtxtAR4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtAR4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtAR4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtAR4.ChangeBackColorOnFocus = True
        Me.qtxtAR4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtAR4.Editable = True
        Me.qtxtAR4.EnforceLowerCase = False
        Me.qtxtAR4.EnforceNormalCase = False
        Me.qtxtAR4.EnforceUpperCase = False
        Me.qtxtAR4.HasAssociateLabel = False
        Me.qtxtAR4.Location = New System.Drawing.Point(267, 50)
        Me.qtxtAR4.MaxLength = 2
        Me.qtxtAR4.MoneyPrecision = 2
        Me.qtxtAR4.Name = "qtxtAR4"
        Me.qtxtAR4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtAR4.TabIndex = 4
        '
        'qtxtAR3
        '
        Me.qtxtAR3.AcceptsReturn = True
        Me.qtxtAR3.AllowNegativeNumbers = False
        Me.qtxtAR3.AssociateLabel = Nothing
        Me.qtxtAR3.AssociateLabelAutoSize = False
        Me.qtxtAR3.AssociateLabelHighlightOnFocus = False
        Me.qtxtAR3.AssociateLabelPadding = 0
        Me.qtxtAR3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtAR3.AssociateLabelText = Nothing
        Me.qtxtAR3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtAR3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtAR3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtAR3.ChangeBackColorOnFocus = True
        Me.qtxtAR3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtAR3.Editable = True
        Me.qtxtAR3.EnforceLowerCase = False
        Me.qtxtAR3.EnforceNormalCase = False
        Me.qtxtAR3.EnforceUpperCase = False
        Me.qtxtAR3.HasAssociateLabel = False
        Me.qtxtAR3.Location = New System.Drawing.Point(231, 50)
        Me.qtxtAR3.MaxLength = 2
        Me.qtxtAR3.MoneyPrecision = 2
        Me.qtxtAR3.Name = "qtxtAR3"
        Me.qtxtAR3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtAR3.TabIndex = 3
        '
        'qtxtAR2
        '
        Me.qtxtAR2.AllowNegativeNumbers = False
        Me.qtxtAR2.AssociateLabel = Nothing
        Me.qtxtAR2.AssociateLabelAutoSize = False
        Me.qtxtAR2.AssociateLabelHighlightOnFocus = False
        Me.qtxtAR2.AssociateLabelPadding = 0
        Me.qtxtAR2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtAR2.AssociateLabelText = Nothing
        Me.qtxtAR2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtAR2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtAR2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtAR2.ChangeBackColorOnFocus = True
        Me.qtxtAR2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtAR2.Editable = True
        Me.qtxtAR2.EnforceLowerCase = False
        Me.qtxtAR2.EnforceNormalCase = False
        Me.qtxtAR2.EnforceUpperCase = False
        Me.qtxtAR2.HasAssociateLabel = False
        Me.qtxtAR2.Location = New System.Drawing.Point(195, 50)
        Me.qtxtAR2.MaxLength = 2
        Me.qtxtAR2.MoneyPrecision = 2
        Me.qtxtAR2.Name = "qtxtAR2"
        Me.qtxtAR2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtAR2.TabIndex = 2
        '
        'qtxtAR1
        '
        Me.qtxtAR1.AllowNegativeNumbers = False
        Me.qtxtAR1.AssociateLabel = Nothing
        Me.qtxtAR1.AssociateLabelAutoSize = False
        Me.qtxtAR1.AssociateLabelHighlightOnFocus = False
        Me.qtxtAR1.AssociateLabelPadding = 0
        Me.qtxtAR1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtAR1.AssociateLabelText = Nothing
        Me.qtxtAR1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtAR1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtAR1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtAR1.ChangeBackColorOnFocus = True
        Me.qtxtAR1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtAR1.Editable = True
        Me.qtxtAR1.EnforceLowerCase = False
        Me.qtxtAR1.EnforceNormalCase = False
        Me.qtxtAR1.EnforceUpperCase = False
        Me.qtxtAR1.HasAssociateLabel = False
        Me.qtxtAR1.Location = New System.Drawing.Point(159, 50)
        Me.qtxtAR1.MaxLength = 2
        Me.qtxtAR1.MoneyPrecision = 2
        Me.qtxtAR1.Name = "qtxtAR1"
        Me.qtxtAR1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtAR1.TabIndex = 1
        '
        'qcmbARInclude
        '
        Me.qcmbARInclude.AssociateLabel = Nothing
        Me.qcmbARInclude.AssociateLabelAutoSize = False
        Me.qcmbARInclude.AssociateLabelHighlightOnFocus = False
        Me.qcmbARInclude.AssociateLabelPadding = 0
        Me.qcmbARInclude.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbARInclude.AssociateLabelText = Nothing
        Me.qcmbARInclude.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbARInclude.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbARInclude.BackColor = System.Drawing.Color.White
        Me.qcmbARInclude.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbARInclude.Editable = True
        Me.qcmbARInclude.FormattingEnabled = True
        Me.qcmbARInclude.GrowOnGotFocus = False
        Me.qcmbARInclude.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbARInclude.HasAssociateLabel = False
        Me.qcmbARInclude.IsMasterFile = False
        Me.qcmbARInclude.Items.AddRange(New Object() {"R - Report Only", "U - Update and report"})
        Me.qcmbARInclude.Location = New System.Drawing.Point(159, 23)
        Me.qcmbARInclude.Name = "qcmbARInclude"
        Me.qcmbARInclude.Size = New System.Drawing.Size(96, 21)
        Me.qcmbARInclude.TabIndex = 0
        '
        'TeltanorLabel4
        '
        Me.TeltanorLabel4.AutoSize = True
        Me.TeltanorLabel4.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel4.BorderWidth = 1.3!
        Me.TeltanorLabel4.Location = New System.Drawing.Point(66, 26)
        Me.TeltanorLabel4.Name = "TeltanorLabel4"
        Me.TeltanorLabel4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.Size = New System.Drawing.Size(88, 13)
        Me.TeltanorLabel4.TabIndex = 77
        Me.TeltanorLabel4.Text = "Include/Exclude:"
        Me.TeltanorLabel4.WillDrawBorder = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(57, 53)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(97, 13)
        Me.Label1.TabIndex = 76
        Me.Label1.Text = "Absence Reasons:"
        '
        'qbttnAR
        '
        Me.qbttnAR.Location = New System.Drawing.Point(25, 46)
        Me.qbttnAR.Name = "qbttnAR"
        Me.qbttnAR.Size = New System.Drawing.Size(26, 26)
        Me.qbttnAR.TabIndex = 65
        Me.qbttnAR.UseVisualStyleBackColor = True
        '
        'qchkOrphanInclude
        '
        Me.qchkOrphanInclude.AutoSize = True
        Me.qchkOrphanInclude.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkOrphanInclude.Editable = True
        Me.qchkOrphanInclude.Location = New System.Drawing.Point(56, 395)
        Me.qchkOrphanInclude.Name = "qchkOrphanInclude"
        Me.qchkOrphanInclude.Size = New System.Drawing.Size(178, 17)
        Me.qchkOrphanInclude.TabIndex = 8
        Me.qchkOrphanInclude.Text = "Include prior unmoved orphans?"
        Me.qchkOrphanInclude.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.qchkOrphanInclude.UseVisualStyleBackColor = True
        '
        'qchkMovedInclude
        '
        Me.qchkMovedInclude.AutoSize = True
        Me.qchkMovedInclude.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkMovedInclude.Editable = True
        Me.qchkMovedInclude.Location = New System.Drawing.Point(50, 418)
        Me.qchkMovedInclude.Name = "qchkMovedInclude"
        Me.qchkMovedInclude.Size = New System.Drawing.Size(184, 17)
        Me.qchkMovedInclude.TabIndex = 9
        Me.qchkMovedInclude.Text = "Include moved orphans in report?"
        Me.qchkMovedInclude.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.qchkMovedInclude.UseVisualStyleBackColor = True
        '
        'qlblSsnMaskExp
        '
        Me.qlblSsnMaskExp.AutoSize = True
        Me.qlblSsnMaskExp.BorderColor = System.Drawing.Color.Blue
        Me.qlblSsnMaskExp.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblSsnMaskExp.BorderWidth = 1.3!
        Me.qlblSsnMaskExp.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.qlblSsnMaskExp.Location = New System.Drawing.Point(340, 444)
        Me.qlblSsnMaskExp.Name = "qlblSsnMaskExp"
        Me.qlblSsnMaskExp.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblSsnMaskExp.Size = New System.Drawing.Size(176, 13)
        Me.qlblSsnMaskExp.TabIndex = 278
        Me.qlblSsnMaskExp.Text = "0 = none, 1-9 = mask, L/R = ExtRef"
        Me.qlblSsnMaskExp.WillDrawBorder = True
        '
        'qcmbBxSsnMask
        '
        Me.qcmbBxSsnMask.AssociateLabel = Nothing
        Me.qcmbBxSsnMask.AssociateLabelAutoSize = False
        Me.qcmbBxSsnMask.AssociateLabelHighlightOnFocus = False
        Me.qcmbBxSsnMask.AssociateLabelPadding = 0
        Me.qcmbBxSsnMask.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbBxSsnMask.AssociateLabelText = Nothing
        Me.qcmbBxSsnMask.BackColor = System.Drawing.Color.White
        Me.qcmbBxSsnMask.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBxSsnMask.Editable = True
        Me.qcmbBxSsnMask.FormattingEnabled = True
        Me.qcmbBxSsnMask.GrowOnGotFocus = False
        Me.qcmbBxSsnMask.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbBxSsnMask.HasAssociateLabel = False
        Me.qcmbBxSsnMask.IsMasterFile = False
        Me.qcmbBxSsnMask.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "L", "R"})
        Me.qcmbBxSsnMask.Location = New System.Drawing.Point(219, 441)
        Me.qcmbBxSsnMask.Name = "qcmbBxSsnMask"
        Me.qcmbBxSsnMask.Size = New System.Drawing.Size(115, 21)
        Me.qcmbBxSsnMask.TabIndex = 10
        '
        'qlblSsnMask
        '
        Me.qlblSsnMask.AutoSize = True
        Me.qlblSsnMask.BorderColor = System.Drawing.Color.Blue
        Me.qlblSsnMask.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblSsnMask.BorderWidth = 1.3!
        Me.qlblSsnMask.Location = New System.Drawing.Point(140, 444)
        Me.qlblSsnMask.Name = "qlblSsnMask"
        Me.qlblSsnMask.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblSsnMask.Size = New System.Drawing.Size(72, 13)
        Me.qlblSsnMask.TabIndex = 277
        Me.qlblSsnMask.Text = "SSN Masking"
        Me.qlblSsnMask.WillDrawBorder = True
        '
        'ucABT500
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qlblSsnMaskExp)
        Me.Controls.Add(Me.qcmbBxSsnMask)
        Me.Controls.Add(Me.qlblSsnMask)
        Me.Controls.Add(Me.qchkMovedInclude)
        Me.Controls.Add(Me.qchkOrphanInclude)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.qchkIncludeTerm)
        Me.Controls.Add(Me.TeltanorLabel2)
        Me.Controls.Add(Me.qdateDateFrom)
        Me.Controls.Add(Me.qdateDateTo)
        Me.Controls.Add(Me.TeltanorLabel23)
        Me.Controls.Add(Me.qtxtBxRpTitle)
        Me.Controls.Add(Me.qlblRpTitle)
        Me.Controls.Add(Me.qcmbBxReport)
        Me.Controls.Add(Me.qcmbSortOption)
        Me.Controls.Add(Me.TeltanorLabel1)
        Me.Controls.Add(Me.qlblReport)
        Me.Name = "ucABT500"
        Me.Size = New System.Drawing.Size(706, 496)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
