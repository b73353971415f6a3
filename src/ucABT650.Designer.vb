<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucABT650
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.qcmbSortOption = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblLV = New System.Windows.Forms.Label()
        Me.qtxtLeaveGrp10 = New System.Windows.Forms.TextBox()
        Me.qtxtLeaveGrp9 = New System.Windows.Forms.TextBox()
        Me.qtxtLeaveGrp8 = New System.Windows.Forms.TextBox()
        Me.qtxtLeaveGrp7 = New System.Windows.Forms.TextBox()
        Me.qtxtLeaveGrp6 = New System.Windows.Forms.TextBox()
        Me.qtxtLeaveGrp5 = New System.Windows.Forms.TextBox()
        Me.qtxtLeaveGrp4 = New System.Windows.Forms.TextBox()
        Me.qtxtLeaveGrp3 = New System.Windows.Forms.TextBox()
        Me.qtxtLeaveGrp2 = New System.Windows.Forms.TextBox()
        Me.qtxtLeaveGrp1 = New System.Windows.Forms.TextBox()
        Me.qbttnLvGp = New System.Windows.Forms.Button()
        Me.qcmbBxReport = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qlblReport = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtBxRpTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qlblRpTitle = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel5 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtFileMnemonic = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtHistory1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtHistory2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtHistory3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtHistory4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtHistory5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtHistory6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtHistory7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtHistory8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtHistory9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtHistory10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.SuspendLayout()
        '
        'qcmbSortOption
        '
        Me.qcmbSortOption.AssociateLabel = Nothing
        Me.qcmbSortOption.AssociateLabelAutoSize = False
        Me.qcmbSortOption.AssociateLabelHighlightOnFocus = False
        Me.qcmbSortOption.AssociateLabelPadding = 0
        Me.qcmbSortOption.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qpUnSpecified
        Me.qcmbSortOption.AssociateLabelText = Nothing
        Me.qcmbSortOption.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbSortOption.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbSortOption.BackColor = System.Drawing.Color.White
        Me.qcmbSortOption.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSortOption.Editable = True
        Me.qcmbSortOption.FormattingEnabled = True
        Me.qcmbSortOption.GrowOnGotFocus = False
        Me.qcmbSortOption.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.qpNone
        Me.qcmbSortOption.HasAssociateLabel = False
        Me.qcmbSortOption.IsMasterFile = False
        Me.qcmbSortOption.Items.AddRange(New Object() {"R - Report Only", "U - Update and report"})
        Me.qcmbSortOption.Location = New System.Drawing.Point(194, 95)
        Me.qcmbSortOption.Name = "qcmbSortOption"
        Me.qcmbSortOption.Size = New System.Drawing.Size(178, 21)
        Me.qcmbSortOption.TabIndex = 66
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(125, 98)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(63, 13)
        Me.TeltanorLabel1.TabIndex = 65
        Me.TeltanorLabel1.Text = "Sort Option:"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'qlblLV
        '
        Me.qlblLV.AutoSize = True
        Me.qlblLV.Location = New System.Drawing.Point(112, 125)
        Me.qlblLV.Name = "qlblLV"
        Me.qlblLV.Size = New System.Drawing.Size(77, 13)
        Me.qlblLV.TabIndex = 64
        Me.qlblLV.Text = "Leave Groups:"
        '
        'qtxtLeaveGrp10
        '
        Me.qtxtLeaveGrp10.Location = New System.Drawing.Point(503, 122)
        Me.qtxtLeaveGrp10.MaxLength = 2
        Me.qtxtLeaveGrp10.Name = "qtxtLeaveGrp10"
        Me.qtxtLeaveGrp10.Size = New System.Drawing.Size(28, 20)
        Me.qtxtLeaveGrp10.TabIndex = 63
        '
        'qtxtLeaveGrp9
        '
        Me.qtxtLeaveGrp9.Location = New System.Drawing.Point(469, 122)
        Me.qtxtLeaveGrp9.MaxLength = 2
        Me.qtxtLeaveGrp9.Name = "qtxtLeaveGrp9"
        Me.qtxtLeaveGrp9.Size = New System.Drawing.Size(28, 20)
        Me.qtxtLeaveGrp9.TabIndex = 62
        '
        'qtxtLeaveGrp8
        '
        Me.qtxtLeaveGrp8.Location = New System.Drawing.Point(435, 122)
        Me.qtxtLeaveGrp8.MaxLength = 2
        Me.qtxtLeaveGrp8.Name = "qtxtLeaveGrp8"
        Me.qtxtLeaveGrp8.Size = New System.Drawing.Size(28, 20)
        Me.qtxtLeaveGrp8.TabIndex = 61
        '
        'qtxtLeaveGrp7
        '
        Me.qtxtLeaveGrp7.Location = New System.Drawing.Point(401, 122)
        Me.qtxtLeaveGrp7.MaxLength = 2
        Me.qtxtLeaveGrp7.Name = "qtxtLeaveGrp7"
        Me.qtxtLeaveGrp7.Size = New System.Drawing.Size(28, 20)
        Me.qtxtLeaveGrp7.TabIndex = 60
        '
        'qtxtLeaveGrp6
        '
        Me.qtxtLeaveGrp6.Location = New System.Drawing.Point(365, 122)
        Me.qtxtLeaveGrp6.MaxLength = 2
        Me.qtxtLeaveGrp6.Name = "qtxtLeaveGrp6"
        Me.qtxtLeaveGrp6.Size = New System.Drawing.Size(28, 20)
        Me.qtxtLeaveGrp6.TabIndex = 59
        '
        'qtxtLeaveGrp5
        '
        Me.qtxtLeaveGrp5.Location = New System.Drawing.Point(331, 122)
        Me.qtxtLeaveGrp5.MaxLength = 2
        Me.qtxtLeaveGrp5.Name = "qtxtLeaveGrp5"
        Me.qtxtLeaveGrp5.Size = New System.Drawing.Size(28, 20)
        Me.qtxtLeaveGrp5.TabIndex = 58
        '
        'qtxtLeaveGrp4
        '
        Me.qtxtLeaveGrp4.Location = New System.Drawing.Point(297, 122)
        Me.qtxtLeaveGrp4.MaxLength = 2
        Me.qtxtLeaveGrp4.Name = "qtxtLeaveGrp4"
        Me.qtxtLeaveGrp4.Size = New System.Drawing.Size(28, 20)
        Me.qtxtLeaveGrp4.TabIndex = 57
        '
        'qtxtLeaveGrp3
        '
        Me.qtxtLeaveGrp3.Location = New System.Drawing.Point(262, 122)
        Me.qtxtLeaveGrp3.MaxLength = 2
        Me.qtxtLeaveGrp3.Name = "qtxtLeaveGrp3"
        Me.qtxtLeaveGrp3.Size = New System.Drawing.Size(28, 20)
        Me.qtxtLeaveGrp3.TabIndex = 56
        '
        'qtxtLeaveGrp2
        '
        Me.qtxtLeaveGrp2.Location = New System.Drawing.Point(228, 122)
        Me.qtxtLeaveGrp2.MaxLength = 2
        Me.qtxtLeaveGrp2.Name = "qtxtLeaveGrp2"
        Me.qtxtLeaveGrp2.Size = New System.Drawing.Size(28, 20)
        Me.qtxtLeaveGrp2.TabIndex = 55
        '
        'qtxtLeaveGrp1
        '
        Me.qtxtLeaveGrp1.Location = New System.Drawing.Point(194, 122)
        Me.qtxtLeaveGrp1.MaxLength = 2
        Me.qtxtLeaveGrp1.Name = "qtxtLeaveGrp1"
        Me.qtxtLeaveGrp1.Size = New System.Drawing.Size(28, 20)
        Me.qtxtLeaveGrp1.TabIndex = 54
        '
        'qbttnLvGp
        '
        Me.qbttnLvGp.Location = New System.Drawing.Point(80, 118)
        Me.qbttnLvGp.Name = "qbttnLvGp"
        Me.qbttnLvGp.Size = New System.Drawing.Size(26, 26)
        Me.qbttnLvGp.TabIndex = 53
        Me.qbttnLvGp.UseVisualStyleBackColor = True
        '
        'qcmbBxReport
        '
        Me.qcmbBxReport.AssociateLabel = Nothing
        Me.qcmbBxReport.AssociateLabelAutoSize = False
        Me.qcmbBxReport.AssociateLabelHighlightOnFocus = False
        Me.qcmbBxReport.AssociateLabelPadding = 0
        Me.qcmbBxReport.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qpUnSpecified
        Me.qcmbBxReport.AssociateLabelText = Nothing
        Me.qcmbBxReport.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbBxReport.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbBxReport.BackColor = System.Drawing.Color.White
        Me.qcmbBxReport.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBxReport.Editable = True
        Me.qcmbBxReport.FormattingEnabled = True
        Me.qcmbBxReport.GrowOnGotFocus = False
        Me.qcmbBxReport.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.qpNone
        Me.qcmbBxReport.HasAssociateLabel = False
        Me.qcmbBxReport.IsMasterFile = False
        Me.qcmbBxReport.Items.AddRange(New Object() {"R - Report Only", "U - Update and report"})
        Me.qcmbBxReport.Location = New System.Drawing.Point(194, 68)
        Me.qcmbBxReport.Name = "qcmbBxReport"
        Me.qcmbBxReport.Size = New System.Drawing.Size(214, 21)
        Me.qcmbBxReport.TabIndex = 52
        '
        'qlblReport
        '
        Me.qlblReport.AutoSize = True
        Me.qlblReport.BorderColor = System.Drawing.Color.Blue
        Me.qlblReport.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblReport.BorderWidth = 1.3!
        Me.qlblReport.Location = New System.Drawing.Point(125, 71)
        Me.qlblReport.Name = "qlblReport"
        Me.qlblReport.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblReport.Size = New System.Drawing.Size(64, 13)
        Me.qlblReport.TabIndex = 51
        Me.qlblReport.Text = "Run Option:"
        Me.qlblReport.WillDrawBorder = True
        '
        'qtxtBxRpTitle
        '
        Me.qtxtBxRpTitle.AllowNegativeNumbers = False
        Me.qtxtBxRpTitle.AssociateLabel = Nothing
        Me.qtxtBxRpTitle.AssociateLabelAutoSize = False
        Me.qtxtBxRpTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxRpTitle.AssociateLabelPadding = 0
        Me.qtxtBxRpTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qpUnSpecified
        Me.qtxtBxRpTitle.AssociateLabelText = Nothing
        Me.qtxtBxRpTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxRpTitle.ChangeBackColorOnFocus = True
        Me.qtxtBxRpTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qpAny
        Me.qtxtBxRpTitle.Editable = True
        Me.qtxtBxRpTitle.EnforceLowerCase = False
        Me.qtxtBxRpTitle.EnforceNormalCase = False
        Me.qtxtBxRpTitle.EnforceUpperCase = False
        Me.qtxtBxRpTitle.HasAssociateLabel = False
        Me.qtxtBxRpTitle.Location = New System.Drawing.Point(194, 42)
        Me.qtxtBxRpTitle.MaxLength = 30
        Me.qtxtBxRpTitle.MoneyPrecision = 2
        Me.qtxtBxRpTitle.Name = "qtxtBxRpTitle"
        Me.qtxtBxRpTitle.Size = New System.Drawing.Size(417, 20)
        Me.qtxtBxRpTitle.TabIndex = 50
        '
        'qlblRpTitle
        '
        Me.qlblRpTitle.AutoSize = True
        Me.qlblRpTitle.BorderColor = System.Drawing.Color.Blue
        Me.qlblRpTitle.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblRpTitle.BorderWidth = 1.3!
        Me.qlblRpTitle.Location = New System.Drawing.Point(123, 45)
        Me.qlblRpTitle.Name = "qlblRpTitle"
        Me.qlblRpTitle.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblRpTitle.Size = New System.Drawing.Size(65, 13)
        Me.qlblRpTitle.TabIndex = 49
        Me.qlblRpTitle.Text = "Report Title:"
        Me.qlblRpTitle.WillDrawBorder = True
        '
        'TeltanorLabel5
        '
        Me.TeltanorLabel5.AutoSize = True
        Me.TeltanorLabel5.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel5.BorderWidth = 1.3!
        Me.TeltanorLabel5.Location = New System.Drawing.Point(111, 167)
        Me.TeltanorLabel5.Name = "TeltanorLabel5"
        Me.TeltanorLabel5.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.Size = New System.Drawing.Size(78, 13)
        Me.TeltanorLabel5.TabIndex = 71
        Me.TeltanorLabel5.Text = "File Mnemonic:"
        Me.TeltanorLabel5.WillDrawBorder = True
        '
        'qtxtFileMnemonic
        '
        Me.qtxtFileMnemonic.AllowNegativeNumbers = False
        Me.qtxtFileMnemonic.AssociateLabel = Nothing
        Me.qtxtFileMnemonic.AssociateLabelAutoSize = False
        Me.qtxtFileMnemonic.AssociateLabelHighlightOnFocus = False
        Me.qtxtFileMnemonic.AssociateLabelPadding = 0
        Me.qtxtFileMnemonic.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qpUnSpecified
        Me.qtxtFileMnemonic.AssociateLabelText = Nothing
        Me.qtxtFileMnemonic.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFileMnemonic.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFileMnemonic.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFileMnemonic.ChangeBackColorOnFocus = True
        Me.qtxtFileMnemonic.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qpAny
        Me.qtxtFileMnemonic.Editable = False
        Me.qtxtFileMnemonic.Enabled = False
        Me.qtxtFileMnemonic.EnforceLowerCase = False
        Me.qtxtFileMnemonic.EnforceNormalCase = False
        Me.qtxtFileMnemonic.EnforceUpperCase = False
        Me.qtxtFileMnemonic.HasAssociateLabel = False
        Me.qtxtFileMnemonic.Location = New System.Drawing.Point(194, 164)
        Me.qtxtFileMnemonic.MaxLength = 2
        Me.qtxtFileMnemonic.MoneyPrecision = 2
        Me.qtxtFileMnemonic.Name = "qtxtFileMnemonic"
        Me.qtxtFileMnemonic.ReadOnly = True
        Me.qtxtFileMnemonic.Size = New System.Drawing.Size(28, 20)
        Me.qtxtFileMnemonic.TabIndex = 70
        Me.qtxtFileMnemonic.Text = "PA"
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = True
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = 1.3!
        Me.TeltanorLabel2.Location = New System.Drawing.Point(125, 193)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(63, 13)
        Me.TeltanorLabel2.TabIndex = 72
        Me.TeltanorLabel2.Text = "History Files"
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'qtxtHistory1
        '
        Me.qtxtHistory1.AllowNegativeNumbers = False
        Me.qtxtHistory1.AssociateLabel = Nothing
        Me.qtxtHistory1.AssociateLabelAutoSize = False
        Me.qtxtHistory1.AssociateLabelHighlightOnFocus = False
        Me.qtxtHistory1.AssociateLabelPadding = 0
        Me.qtxtHistory1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qpUnSpecified
        Me.qtxtHistory1.AssociateLabelText = Nothing
        Me.qtxtHistory1.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHistory1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHistory1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtHistory1.ChangeBackColorOnFocus = True
        Me.qtxtHistory1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qpAny
        Me.qtxtHistory1.Editable = True
        Me.qtxtHistory1.EnforceLowerCase = False
        Me.qtxtHistory1.EnforceNormalCase = False
        Me.qtxtHistory1.EnforceUpperCase = False
        Me.qtxtHistory1.HasAssociateLabel = False
        Me.qtxtHistory1.Location = New System.Drawing.Point(194, 190)
        Me.qtxtHistory1.MaxLength = 10
        Me.qtxtHistory1.MoneyPrecision = 2
        Me.qtxtHistory1.Name = "qtxtHistory1"
        Me.qtxtHistory1.Size = New System.Drawing.Size(62, 20)
        Me.qtxtHistory1.TabIndex = 73
        '
        'qtxtHistory2
        '
        Me.qtxtHistory2.AllowNegativeNumbers = False
        Me.qtxtHistory2.AssociateLabel = Nothing
        Me.qtxtHistory2.AssociateLabelAutoSize = False
        Me.qtxtHistory2.AssociateLabelHighlightOnFocus = False
        Me.qtxtHistory2.AssociateLabelPadding = 0
        Me.qtxtHistory2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qpUnSpecified
        Me.qtxtHistory2.AssociateLabelText = Nothing
        Me.qtxtHistory2.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHistory2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHistory2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtHistory2.ChangeBackColorOnFocus = True
        Me.qtxtHistory2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qpAny
        Me.qtxtHistory2.Editable = True
        Me.qtxtHistory2.EnforceLowerCase = False
        Me.qtxtHistory2.EnforceNormalCase = False
        Me.qtxtHistory2.EnforceUpperCase = False
        Me.qtxtHistory2.HasAssociateLabel = False
        Me.qtxtHistory2.Location = New System.Drawing.Point(261, 190)
        Me.qtxtHistory2.MaxLength = 10
        Me.qtxtHistory2.MoneyPrecision = 2
        Me.qtxtHistory2.Name = "qtxtHistory2"
        Me.qtxtHistory2.Size = New System.Drawing.Size(62, 20)
        Me.qtxtHistory2.TabIndex = 74
        '
        'qtxtHistory3
        '
        Me.qtxtHistory3.AllowNegativeNumbers = False
        Me.qtxtHistory3.AssociateLabel = Nothing
        Me.qtxtHistory3.AssociateLabelAutoSize = False
        Me.qtxtHistory3.AssociateLabelHighlightOnFocus = False
        Me.qtxtHistory3.AssociateLabelPadding = 0
        Me.qtxtHistory3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qpUnSpecified
        Me.qtxtHistory3.AssociateLabelText = Nothing
        Me.qtxtHistory3.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHistory3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHistory3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtHistory3.ChangeBackColorOnFocus = True
        Me.qtxtHistory3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qpAny
        Me.qtxtHistory3.Editable = True
        Me.qtxtHistory3.EnforceLowerCase = False
        Me.qtxtHistory3.EnforceNormalCase = False
        Me.qtxtHistory3.EnforceUpperCase = False
        Me.qtxtHistory3.HasAssociateLabel = False
        Me.qtxtHistory3.Location = New System.Drawing.Point(329, 190)
        Me.qtxtHistory3.MaxLength = 10
        Me.qtxtHistory3.MoneyPrecision = 2
        Me.qtxtHistory3.Name = "qtxtHistory3"
        Me.qtxtHistory3.Size = New System.Drawing.Size(62, 20)
        Me.qtxtHistory3.TabIndex = 75
        '
        'qtxtHistory4
        '
        Me.qtxtHistory4.AllowNegativeNumbers = False
        Me.qtxtHistory4.AssociateLabel = Nothing
        Me.qtxtHistory4.AssociateLabelAutoSize = False
        Me.qtxtHistory4.AssociateLabelHighlightOnFocus = False
        Me.qtxtHistory4.AssociateLabelPadding = 0
        Me.qtxtHistory4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qpUnSpecified
        Me.qtxtHistory4.AssociateLabelText = Nothing
        Me.qtxtHistory4.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHistory4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHistory4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtHistory4.ChangeBackColorOnFocus = True
        Me.qtxtHistory4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qpAny
        Me.qtxtHistory4.Editable = True
        Me.qtxtHistory4.EnforceLowerCase = False
        Me.qtxtHistory4.EnforceNormalCase = False
        Me.qtxtHistory4.EnforceUpperCase = False
        Me.qtxtHistory4.HasAssociateLabel = False
        Me.qtxtHistory4.Location = New System.Drawing.Point(398, 190)
        Me.qtxtHistory4.MaxLength = 10
        Me.qtxtHistory4.MoneyPrecision = 2
        Me.qtxtHistory4.Name = "qtxtHistory4"
        Me.qtxtHistory4.Size = New System.Drawing.Size(62, 20)
        Me.qtxtHistory4.TabIndex = 76
        '
        'qtxtHistory5
        '
        Me.qtxtHistory5.AllowNegativeNumbers = False
        Me.qtxtHistory5.AssociateLabel = Nothing
        Me.qtxtHistory5.AssociateLabelAutoSize = False
        Me.qtxtHistory5.AssociateLabelHighlightOnFocus = False
        Me.qtxtHistory5.AssociateLabelPadding = 0
        Me.qtxtHistory5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qpUnSpecified
        Me.qtxtHistory5.AssociateLabelText = Nothing
        Me.qtxtHistory5.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHistory5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHistory5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtHistory5.ChangeBackColorOnFocus = True
        Me.qtxtHistory5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qpAny
        Me.qtxtHistory5.Editable = True
        Me.qtxtHistory5.EnforceLowerCase = False
        Me.qtxtHistory5.EnforceNormalCase = False
        Me.qtxtHistory5.EnforceUpperCase = False
        Me.qtxtHistory5.HasAssociateLabel = False
        Me.qtxtHistory5.Location = New System.Drawing.Point(466, 190)
        Me.qtxtHistory5.MaxLength = 10
        Me.qtxtHistory5.MoneyPrecision = 2
        Me.qtxtHistory5.Name = "qtxtHistory5"
        Me.qtxtHistory5.Size = New System.Drawing.Size(62, 20)
        Me.qtxtHistory5.TabIndex = 77
        '
        'qtxtHistory6
        '
        Me.qtxtHistory6.AllowNegativeNumbers = False
        Me.qtxtHistory6.AssociateLabel = Nothing
        Me.qtxtHistory6.AssociateLabelAutoSize = False
        Me.qtxtHistory6.AssociateLabelHighlightOnFocus = False
        Me.qtxtHistory6.AssociateLabelPadding = 0
        Me.qtxtHistory6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qpUnSpecified
        Me.qtxtHistory6.AssociateLabelText = Nothing
        Me.qtxtHistory6.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHistory6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHistory6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtHistory6.ChangeBackColorOnFocus = True
        Me.qtxtHistory6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qpAny
        Me.qtxtHistory6.Editable = True
        Me.qtxtHistory6.EnforceLowerCase = False
        Me.qtxtHistory6.EnforceNormalCase = False
        Me.qtxtHistory6.EnforceUpperCase = False
        Me.qtxtHistory6.HasAssociateLabel = False
        Me.qtxtHistory6.Location = New System.Drawing.Point(193, 216)
        Me.qtxtHistory6.MaxLength = 10
        Me.qtxtHistory6.MoneyPrecision = 2
        Me.qtxtHistory6.Name = "qtxtHistory6"
        Me.qtxtHistory6.Size = New System.Drawing.Size(62, 20)
        Me.qtxtHistory6.TabIndex = 78
        '
        'qtxtHistory7
        '
        Me.qtxtHistory7.AllowNegativeNumbers = False
        Me.qtxtHistory7.AssociateLabel = Nothing
        Me.qtxtHistory7.AssociateLabelAutoSize = False
        Me.qtxtHistory7.AssociateLabelHighlightOnFocus = False
        Me.qtxtHistory7.AssociateLabelPadding = 0
        Me.qtxtHistory7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qpUnSpecified
        Me.qtxtHistory7.AssociateLabelText = Nothing
        Me.qtxtHistory7.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHistory7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHistory7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtHistory7.ChangeBackColorOnFocus = True
        Me.qtxtHistory7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qpAny
        Me.qtxtHistory7.Editable = True
        Me.qtxtHistory7.EnforceLowerCase = False
        Me.qtxtHistory7.EnforceNormalCase = False
        Me.qtxtHistory7.EnforceUpperCase = False
        Me.qtxtHistory7.HasAssociateLabel = False
        Me.qtxtHistory7.Location = New System.Drawing.Point(261, 216)
        Me.qtxtHistory7.MaxLength = 10
        Me.qtxtHistory7.MoneyPrecision = 2
        Me.qtxtHistory7.Name = "qtxtHistory7"
        Me.qtxtHistory7.Size = New System.Drawing.Size(62, 20)
        Me.qtxtHistory7.TabIndex = 79
        '
        'qtxtHistory8
        '
        Me.qtxtHistory8.AllowNegativeNumbers = False
        Me.qtxtHistory8.AssociateLabel = Nothing
        Me.qtxtHistory8.AssociateLabelAutoSize = False
        Me.qtxtHistory8.AssociateLabelHighlightOnFocus = False
        Me.qtxtHistory8.AssociateLabelPadding = 0
        Me.qtxtHistory8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qpUnSpecified
        Me.qtxtHistory8.AssociateLabelText = Nothing
        Me.qtxtHistory8.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHistory8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHistory8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtHistory8.ChangeBackColorOnFocus = True
        Me.qtxtHistory8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qpAny
        Me.qtxtHistory8.Editable = True
        Me.qtxtHistory8.EnforceLowerCase = False
        Me.qtxtHistory8.EnforceNormalCase = False
        Me.qtxtHistory8.EnforceUpperCase = False
        Me.qtxtHistory8.HasAssociateLabel = False
        Me.qtxtHistory8.Location = New System.Drawing.Point(329, 216)
        Me.qtxtHistory8.MaxLength = 10
        Me.qtxtHistory8.MoneyPrecision = 2
        Me.qtxtHistory8.Name = "qtxtHistory8"
        Me.qtxtHistory8.Size = New System.Drawing.Size(62, 20)
        Me.qtxtHistory8.TabIndex = 80
        '
        'qtxtHistory9
        '
        Me.qtxtHistory9.AllowNegativeNumbers = False
        Me.qtxtHistory9.AssociateLabel = Nothing
        Me.qtxtHistory9.AssociateLabelAutoSize = False
        Me.qtxtHistory9.AssociateLabelHighlightOnFocus = False
        Me.qtxtHistory9.AssociateLabelPadding = 0
        Me.qtxtHistory9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qpUnSpecified
        Me.qtxtHistory9.AssociateLabelText = Nothing
        Me.qtxtHistory9.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHistory9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHistory9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtHistory9.ChangeBackColorOnFocus = True
        Me.qtxtHistory9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qpAny
        Me.qtxtHistory9.Editable = True
        Me.qtxtHistory9.EnforceLowerCase = False
        Me.qtxtHistory9.EnforceNormalCase = False
        Me.qtxtHistory9.EnforceUpperCase = False
        Me.qtxtHistory9.HasAssociateLabel = False
        Me.qtxtHistory9.Location = New System.Drawing.Point(397, 216)
        Me.qtxtHistory9.MaxLength = 10
        Me.qtxtHistory9.MoneyPrecision = 2
        Me.qtxtHistory9.Name = "qtxtHistory9"
        Me.qtxtHistory9.Size = New System.Drawing.Size(62, 20)
        Me.qtxtHistory9.TabIndex = 81
        '
        'qtxtHistory10
        '
        Me.qtxtHistory10.AllowNegativeNumbers = False
        Me.qtxtHistory10.AssociateLabel = Nothing
        Me.qtxtHistory10.AssociateLabelAutoSize = False
        Me.qtxtHistory10.AssociateLabelHighlightOnFocus = False
        Me.qtxtHistory10.AssociateLabelPadding = 0
        Me.qtxtHistory10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qpUnSpecified
        Me.qtxtHistory10.AssociateLabelText = Nothing
        Me.qtxtHistory10.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHistory10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHistory10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtHistory10.ChangeBackColorOnFocus = True
        Me.qtxtHistory10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qpAny
        Me.qtxtHistory10.Editable = True
        Me.qtxtHistory10.EnforceLowerCase = False
        Me.qtxtHistory10.EnforceNormalCase = False
        Me.qtxtHistory10.EnforceUpperCase = False
        Me.qtxtHistory10.HasAssociateLabel = False
        Me.qtxtHistory10.Location = New System.Drawing.Point(466, 216)
        Me.qtxtHistory10.MaxLength = 10
        Me.qtxtHistory10.MoneyPrecision = 2
        Me.qtxtHistory10.Name = "qtxtHistory10"
        Me.qtxtHistory10.Size = New System.Drawing.Size(62, 20)
        Me.qtxtHistory10.TabIndex = 82
        '
        'ucABT650
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qtxtHistory10)
        Me.Controls.Add(Me.qtxtHistory9)
        Me.Controls.Add(Me.qtxtHistory8)
        Me.Controls.Add(Me.qtxtHistory7)
        Me.Controls.Add(Me.qtxtHistory6)
        Me.Controls.Add(Me.qtxtHistory5)
        Me.Controls.Add(Me.qtxtHistory4)
        Me.Controls.Add(Me.qtxtHistory3)
        Me.Controls.Add(Me.qtxtHistory2)
        Me.Controls.Add(Me.qtxtHistory1)
        Me.Controls.Add(Me.TeltanorLabel2)
        Me.Controls.Add(Me.TeltanorLabel5)
        Me.Controls.Add(Me.qtxtFileMnemonic)
        Me.Controls.Add(Me.qcmbSortOption)
        Me.Controls.Add(Me.TeltanorLabel1)
        Me.Controls.Add(Me.qlblLV)
        Me.Controls.Add(Me.qtxtLeaveGrp10)
        Me.Controls.Add(Me.qtxtLeaveGrp9)
        Me.Controls.Add(Me.qtxtLeaveGrp8)
        Me.Controls.Add(Me.qtxtLeaveGrp7)
        Me.Controls.Add(Me.qtxtLeaveGrp6)
        Me.Controls.Add(Me.qtxtLeaveGrp5)
        Me.Controls.Add(Me.qtxtLeaveGrp4)
        Me.Controls.Add(Me.qtxtLeaveGrp3)
        Me.Controls.Add(Me.qtxtLeaveGrp2)
        Me.Controls.Add(Me.qtxtLeaveGrp1)
        Me.Controls.Add(Me.qbttnLvGp)
        Me.Controls.Add(Me.qcmbBxReport)
        Me.Controls.Add(Me.qlblReport)
        Me.Controls.Add(Me.qtxtBxRpTitle)
        Me.Controls.Add(Me.qlblRpTitle)
        Me.Name = "ucABT650"
        Me.Size = New System.Drawing.Size(800, 656)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents qcmbSortOption As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qlblLV As System.Windows.Forms.Label
    Friend WithEvents qtxtLeaveGrp10 As System.Windows.Forms.TextBox
    Friend WithEvents qtxtLeaveGrp9 As System.Windows.Forms.TextBox
    Friend WithEvents qtxtLeaveGrp8 As System.Windows.Forms.TextBox
    Friend WithEvents qtxtLeaveGrp7 As System.Windows.Forms.TextBox
    Friend WithEvents qtxtLeaveGrp6 As System.Windows.Forms.TextBox
    Friend WithEvents qtxtLeaveGrp5 As System.Windows.Forms.TextBox
    Friend WithEvents qtxtLeaveGrp4 As System.Windows.Forms.TextBox
    Friend WithEvents qtxtLeaveGrp3 As System.Windows.Forms.TextBox
    Friend WithEvents qtxtLeaveGrp2 As System.Windows.Forms.TextBox
    Friend WithEvents qtxtLeaveGrp1 As System.Windows.Forms.TextBox
    Friend WithEvents qbttnLvGp As System.Windows.Forms.Button
    Friend WithEvents qcmbBxReport As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qlblReport As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtBxRpTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qlblRpTitle As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel5 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtFileMnemonic As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtHistory1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtHistory2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtHistory3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtHistory4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtHistory5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtHistory6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtHistory7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtHistory8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtHistory9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtHistory10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
End Class
