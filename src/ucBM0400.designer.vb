<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucBM0400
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.qlblSsnMaskExp = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qcmbBxSsnMask = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.qlblSsnMask = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtBxRpTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.TeltanorLabel22 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qcmbMode = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.TeltanorLabel34 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.TeltanorLabel4 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel32 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qcmbCobra = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qcmbSection125 = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.TeltanorLabel29 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel30 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qcmbAmountRule = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.qcmbPrimary = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qcmbRulesFlag = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qdtpPostDate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
        Me.UcMFPackageCode1 = New RalviDor.ucMFPackageCode
        Me.qdtpElectionDate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
        Me.qlblPayDate = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorComboBox1 = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.TeltanorLabel5 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qdtpDeactiveDate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
        Me.TeltanorLabel6 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.qlblSsnMaskExp)
        Me.GroupBox1.Controls.Add(Me.qcmbBxSsnMask)
        Me.GroupBox1.Controls.Add(Me.qlblSsnMask)
        Me.GroupBox1.Controls.Add(Me.qtxtBxRpTitle)
        Me.GroupBox1.Controls.Add(Me.TeltanorLabel22)
        Me.GroupBox1.Controls.Add(Me.qcmbMode)
        Me.GroupBox1.Controls.Add(Me.TeltanorLabel34)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 17)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(634, 106)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Report Parameters"
        '
        'qlblSsnMaskExp
        '
        Me.qlblSsnMaskExp.AutoSize = True
        Me.qlblSsnMaskExp.BorderColor = System.Drawing.Color.Blue
        Me.qlblSsnMaskExp.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblSsnMaskExp.BorderWidth = 1.3!
        Me.qlblSsnMaskExp.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.qlblSsnMaskExp.Location = New System.Drawing.Point(269, 75)
        Me.qlblSsnMaskExp.Name = "qlblSsnMaskExp"
        Me.qlblSsnMaskExp.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblSsnMaskExp.Size = New System.Drawing.Size(176, 13)
        Me.qlblSsnMaskExp.TabIndex = 203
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
        Me.qcmbBxSsnMask.Items.AddRange(New Object() {"Select One ...", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "L", "R"})
        Me.qcmbBxSsnMask.Location = New System.Drawing.Point(148, 72)
        Me.qcmbBxSsnMask.MaxLength = 1
        Me.qcmbBxSsnMask.Name = "qcmbBxSsnMask"
        Me.qcmbBxSsnMask.Size = New System.Drawing.Size(115, 21)
        Me.qcmbBxSsnMask.TabIndex = 2
        '
        'qlblSsnMask
        '
        Me.qlblSsnMask.AutoSize = True
        Me.qlblSsnMask.BorderColor = System.Drawing.Color.Blue
        Me.qlblSsnMask.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblSsnMask.BorderWidth = 1.3!
        Me.qlblSsnMask.Location = New System.Drawing.Point(69, 75)
        Me.qlblSsnMask.Name = "qlblSsnMask"
        Me.qlblSsnMask.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblSsnMask.Size = New System.Drawing.Size(72, 13)
        Me.qlblSsnMask.TabIndex = 201
        Me.qlblSsnMask.Text = "SSN Masking"
        Me.qlblSsnMask.WillDrawBorder = True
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
        Me.qtxtBxRpTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxRpTitle.ChangeBackColorOnFocus = True
        Me.qtxtBxRpTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtBxRpTitle.Editable = True
        Me.qtxtBxRpTitle.EnforceLowerCase = False
        Me.qtxtBxRpTitle.EnforceNormalCase = False
        Me.qtxtBxRpTitle.EnforceUpperCase = False
        Me.qtxtBxRpTitle.HasAssociateLabel = False
        Me.qtxtBxRpTitle.Location = New System.Drawing.Point(148, 19)
        Me.qtxtBxRpTitle.MaxLength = 30
        Me.qtxtBxRpTitle.MoneyPrecision = 2
        Me.qtxtBxRpTitle.Name = "qtxtBxRpTitle"
        Me.qtxtBxRpTitle.Size = New System.Drawing.Size(460, 20)
        Me.qtxtBxRpTitle.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxRpTitle.StripTabsFromClipboardText = True
        Me.qtxtBxRpTitle.TabIndex = 0
        '
        'TeltanorLabel22
        '
        Me.TeltanorLabel22.AutoSize = True
        Me.TeltanorLabel22.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel22.BorderWidth = 1.3!
        Me.TeltanorLabel22.Location = New System.Drawing.Point(79, 22)
        Me.TeltanorLabel22.Name = "TeltanorLabel22"
        Me.TeltanorLabel22.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.Size = New System.Drawing.Size(62, 13)
        Me.TeltanorLabel22.TabIndex = 200
        Me.TeltanorLabel22.Text = "Report Title"
        Me.TeltanorLabel22.WillDrawBorder = True
        '
        'qcmbMode
        '
        Me.qcmbMode.AssociateLabel = Nothing
        Me.qcmbMode.AssociateLabelAutoSize = False
        Me.qcmbMode.AssociateLabelHighlightOnFocus = False
        Me.qcmbMode.AssociateLabelPadding = 0
        Me.qcmbMode.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbMode.AssociateLabelText = Nothing
        Me.qcmbMode.BackColor = System.Drawing.Color.White
        Me.qcmbMode.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbMode.Editable = True
        Me.qcmbMode.FormattingEnabled = True
        Me.qcmbMode.GrowOnGotFocus = False
        Me.qcmbMode.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.BothAddNewOption
        Me.qcmbMode.HasAssociateLabel = False
        Me.qcmbMode.IsMasterFile = False
        Me.qcmbMode.Location = New System.Drawing.Point(148, 45)
        Me.qcmbMode.Name = "qcmbMode"
        Me.qcmbMode.Size = New System.Drawing.Size(300, 21)
        Me.qcmbMode.TabIndex = 1
        '
        'TeltanorLabel34
        '
        Me.TeltanorLabel34.AutoSize = True
        Me.TeltanorLabel34.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel34.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel34.BorderWidth = 1.3!
        Me.TeltanorLabel34.Location = New System.Drawing.Point(77, 48)
        Me.TeltanorLabel34.Name = "TeltanorLabel34"
        Me.TeltanorLabel34.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel34.Size = New System.Drawing.Size(64, 13)
        Me.TeltanorLabel34.TabIndex = 199
        Me.TeltanorLabel34.Text = "Run Option:"
        Me.TeltanorLabel34.WillDrawBorder = True
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.TeltanorLabel6)
        Me.GroupBox2.Controls.Add(Me.TeltanorLabel5)
        Me.GroupBox2.Controls.Add(Me.qdtpDeactiveDate)
        Me.GroupBox2.Controls.Add(Me.TeltanorLabel4)
        Me.GroupBox2.Controls.Add(Me.TeltanorLabel32)
        Me.GroupBox2.Controls.Add(Me.qcmbCobra)
        Me.GroupBox2.Controls.Add(Me.TeltanorLabel1)
        Me.GroupBox2.Controls.Add(Me.qcmbSection125)
        Me.GroupBox2.Controls.Add(Me.TeltanorLabel29)
        Me.GroupBox2.Controls.Add(Me.TeltanorLabel30)
        Me.GroupBox2.Controls.Add(Me.qcmbAmountRule)
        Me.GroupBox2.Controls.Add(Me.qcmbPrimary)
        Me.GroupBox2.Controls.Add(Me.TeltanorLabel3)
        Me.GroupBox2.Controls.Add(Me.qcmbRulesFlag)
        Me.GroupBox2.Controls.Add(Me.TeltanorLabel2)
        Me.GroupBox2.Controls.Add(Me.qdtpPostDate)
        Me.GroupBox2.Controls.Add(Me.UcMFPackageCode1)
        Me.GroupBox2.Controls.Add(Me.qdtpElectionDate)
        Me.GroupBox2.Controls.Add(Me.qlblPayDate)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 129)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(640, 291)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Benefit Information/Rules"
        '
        'TeltanorLabel4
        '
        Me.TeltanorLabel4.AutoSize = True
        Me.TeltanorLabel4.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel4.BorderWidth = 1.3!
        Me.TeltanorLabel4.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.TeltanorLabel4.Location = New System.Drawing.Point(187, 116)
        Me.TeltanorLabel4.Name = "TeltanorLabel4"
        Me.TeltanorLabel4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.Size = New System.Drawing.Size(236, 13)
        Me.TeltanorLabel4.TabIndex = 210
        Me.TeltanorLabel4.Text = "(default code for package with only $USR plans)"
        Me.TeltanorLabel4.WillDrawBorder = True
        '
        'TeltanorLabel32
        '
        Me.TeltanorLabel32.AutoSize = True
        Me.TeltanorLabel32.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel32.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel32.BorderWidth = 1.3!
        Me.TeltanorLabel32.Location = New System.Drawing.Point(107, 227)
        Me.TeltanorLabel32.Name = "TeltanorLabel32"
        Me.TeltanorLabel32.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel32.Size = New System.Drawing.Size(41, 13)
        Me.TeltanorLabel32.TabIndex = 207
        Me.TeltanorLabel32.Text = "Primary"
        Me.TeltanorLabel32.WillDrawBorder = True
        '
        'qcmbCobra
        '
        Me.qcmbCobra.AssociateLabel = Nothing
        Me.qcmbCobra.AssociateLabelAutoSize = False
        Me.qcmbCobra.AssociateLabelHighlightOnFocus = False
        Me.qcmbCobra.AssociateLabelPadding = 0
        Me.qcmbCobra.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbCobra.AssociateLabelText = Nothing
        Me.qcmbCobra.BackColor = System.Drawing.Color.White
        Me.qcmbCobra.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbCobra.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbCobra.Editable = True
        Me.qcmbCobra.FormattingEnabled = True
        Me.qcmbCobra.GrowOnGotFocus = False
        Me.qcmbCobra.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbCobra.HasAssociateLabel = False
        Me.qcmbCobra.IsMasterFile = False
        Me.qcmbCobra.Location = New System.Drawing.Point(154, 251)
        Me.qcmbCobra.Name = "qcmbCobra"
        Me.qcmbCobra.Size = New System.Drawing.Size(53, 21)
        Me.qcmbCobra.TabIndex = 8
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(68, 63)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(78, 13)
        Me.TeltanorLabel1.TabIndex = 10
        Me.TeltanorLabel1.Text = "Plan Post Date"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'qcmbSection125
        '
        Me.qcmbSection125.AssociateLabel = Nothing
        Me.qcmbSection125.AssociateLabelAutoSize = False
        Me.qcmbSection125.AssociateLabelHighlightOnFocus = False
        Me.qcmbSection125.AssociateLabelPadding = 0
        Me.qcmbSection125.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbSection125.AssociateLabelText = Nothing
        Me.qcmbSection125.BackColor = System.Drawing.Color.White
        Me.qcmbSection125.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSection125.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSection125.Editable = True
        Me.qcmbSection125.FormattingEnabled = True
        Me.qcmbSection125.GrowOnGotFocus = False
        Me.qcmbSection125.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbSection125.HasAssociateLabel = False
        Me.qcmbSection125.IsMasterFile = False
        Me.qcmbSection125.Location = New System.Drawing.Point(154, 197)
        Me.qcmbSection125.Name = "qcmbSection125"
        Me.qcmbSection125.Size = New System.Drawing.Size(53, 21)
        Me.qcmbSection125.TabIndex = 6
        '
        'TeltanorLabel29
        '
        Me.TeltanorLabel29.AutoSize = True
        Me.TeltanorLabel29.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel29.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel29.BorderWidth = 1.3!
        Me.TeltanorLabel29.Location = New System.Drawing.Point(78, 201)
        Me.TeltanorLabel29.Name = "TeltanorLabel29"
        Me.TeltanorLabel29.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel29.Size = New System.Drawing.Size(64, 13)
        Me.TeltanorLabel29.TabIndex = 204
        Me.TeltanorLabel29.Text = "Section 125"
        Me.TeltanorLabel29.WillDrawBorder = True
        '
        'TeltanorLabel30
        '
        Me.TeltanorLabel30.AutoSize = True
        Me.TeltanorLabel30.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel30.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel30.BorderWidth = 1.3!
        Me.TeltanorLabel30.Location = New System.Drawing.Point(113, 259)
        Me.TeltanorLabel30.Name = "TeltanorLabel30"
        Me.TeltanorLabel30.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel30.Size = New System.Drawing.Size(35, 13)
        Me.TeltanorLabel30.TabIndex = 209
        Me.TeltanorLabel30.Text = "Cobra"
        Me.TeltanorLabel30.WillDrawBorder = True
        '
        'qcmbAmountRule
        '
        Me.qcmbAmountRule.AssociateLabel = Nothing
        Me.qcmbAmountRule.AssociateLabelAutoSize = False
        Me.qcmbAmountRule.AssociateLabelHighlightOnFocus = False
        Me.qcmbAmountRule.AssociateLabelPadding = 0
        Me.qcmbAmountRule.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbAmountRule.AssociateLabelText = Nothing
        Me.qcmbAmountRule.BackColor = System.Drawing.Color.White
        Me.qcmbAmountRule.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbAmountRule.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbAmountRule.Editable = True
        Me.qcmbAmountRule.FormattingEnabled = True
        Me.qcmbAmountRule.GrowOnGotFocus = False
        Me.qcmbAmountRule.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.BothAddNewOption
        Me.qcmbAmountRule.HasAssociateLabel = False
        Me.qcmbAmountRule.IsMasterFile = False
        Me.qcmbAmountRule.Location = New System.Drawing.Point(154, 170)
        Me.qcmbAmountRule.Name = "qcmbAmountRule"
        Me.qcmbAmountRule.Size = New System.Drawing.Size(157, 21)
        Me.qcmbAmountRule.TabIndex = 5
        '
        'qcmbPrimary
        '
        Me.qcmbPrimary.AssociateLabel = Nothing
        Me.qcmbPrimary.AssociateLabelAutoSize = False
        Me.qcmbPrimary.AssociateLabelHighlightOnFocus = False
        Me.qcmbPrimary.AssociateLabelPadding = 0
        Me.qcmbPrimary.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbPrimary.AssociateLabelText = Nothing
        Me.qcmbPrimary.BackColor = System.Drawing.Color.White
        Me.qcmbPrimary.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbPrimary.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbPrimary.Editable = True
        Me.qcmbPrimary.FormattingEnabled = True
        Me.qcmbPrimary.GrowOnGotFocus = False
        Me.qcmbPrimary.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbPrimary.HasAssociateLabel = False
        Me.qcmbPrimary.IsMasterFile = False
        Me.qcmbPrimary.Location = New System.Drawing.Point(154, 224)
        Me.qcmbPrimary.Name = "qcmbPrimary"
        Me.qcmbPrimary.Size = New System.Drawing.Size(53, 21)
        Me.qcmbPrimary.TabIndex = 7
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.AutoSize = True
        Me.TeltanorLabel3.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel3.BorderWidth = 1.3!
        Me.TeltanorLabel3.Location = New System.Drawing.Point(72, 173)
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.Size = New System.Drawing.Size(76, 13)
        Me.TeltanorLabel3.TabIndex = 203
        Me.TeltanorLabel3.Text = "Amounts Rule:"
        Me.TeltanorLabel3.WillDrawBorder = True
        '
        'qcmbRulesFlag
        '
        Me.qcmbRulesFlag.AssociateLabel = Nothing
        Me.qcmbRulesFlag.AssociateLabelAutoSize = False
        Me.qcmbRulesFlag.AssociateLabelHighlightOnFocus = False
        Me.qcmbRulesFlag.AssociateLabelPadding = 0
        Me.qcmbRulesFlag.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbRulesFlag.AssociateLabelText = Nothing
        Me.qcmbRulesFlag.BackColor = System.Drawing.Color.White
        Me.qcmbRulesFlag.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbRulesFlag.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbRulesFlag.Editable = True
        Me.qcmbRulesFlag.FormattingEnabled = True
        Me.qcmbRulesFlag.GrowOnGotFocus = False
        Me.qcmbRulesFlag.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.BothAddNewOption
        Me.qcmbRulesFlag.HasAssociateLabel = False
        Me.qcmbRulesFlag.IsMasterFile = False
        Me.qcmbRulesFlag.Location = New System.Drawing.Point(154, 143)
        Me.qcmbRulesFlag.Name = "qcmbRulesFlag"
        Me.qcmbRulesFlag.Size = New System.Drawing.Size(157, 21)
        Me.qcmbRulesFlag.TabIndex = 4
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = True
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = 1.3!
        Me.TeltanorLabel2.Location = New System.Drawing.Point(42, 146)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(106, 13)
        Me.TeltanorLabel2.TabIndex = 201
        Me.TeltanorLabel2.Text = "Package Rules Flag:"
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'qdtpPostDate
        '
        Me.qdtpPostDate.AssociateLabel = Nothing
        Me.qdtpPostDate.AssociateLabelAutoSize = False
        Me.qdtpPostDate.AssociateLabelHighlightOnFocus = False
        Me.qdtpPostDate.AssociateLabelPadding = 0
        Me.qdtpPostDate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qdtpPostDate.AssociateLabelText = Nothing
        Me.qdtpPostDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdtpPostDate.ChangeBackColorOnFocus = True
        Me.qdtpPostDate.CustomFormat = "MM/dd/yyyy"
        Me.qdtpPostDate.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.ReturnCurrentDateTime
        Me.qdtpPostDate.DateOnScreen = New Date(2007, 6, 11, 0, 0, 0, 0)
        Me.qdtpPostDate.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.MDY
        Me.qdtpPostDate.Editable = True
        Me.qdtpPostDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdtpPostDate.HasAssociateLabel = False
        Me.qdtpPostDate.Location = New System.Drawing.Point(154, 59)
        Me.qdtpPostDate.Name = "qdtpPostDate"
        Me.qdtpPostDate.Size = New System.Drawing.Size(105, 20)
        Me.qdtpPostDate.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Standard
        Me.qdtpPostDate.TabIndex = 1
        Me.qdtpPostDate.TabStop = False
        Me.qdtpPostDate.Value = New Date(2007, 6, 11, 0, 0, 0, 0)
        '
        'UcMFPackageCode1
        '
        Me.UcMFPackageCode1.Count = 1
        Me.UcMFPackageCode1.Location = New System.Drawing.Point(6, 111)
        Me.UcMFPackageCode1.Name = "UcMFPackageCode1"
        Me.UcMFPackageCode1.Size = New System.Drawing.Size(175, 26)
        Me.UcMFPackageCode1.TabIndex = 3
        Me.UcMFPackageCode1.Title = "Package Code:"
        '
        'qdtpElectionDate
        '
        Me.qdtpElectionDate.AssociateLabel = Nothing
        Me.qdtpElectionDate.AssociateLabelAutoSize = False
        Me.qdtpElectionDate.AssociateLabelHighlightOnFocus = False
        Me.qdtpElectionDate.AssociateLabelPadding = 0
        Me.qdtpElectionDate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qdtpElectionDate.AssociateLabelText = Nothing
        Me.qdtpElectionDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdtpElectionDate.ChangeBackColorOnFocus = True
        Me.qdtpElectionDate.CustomFormat = "MM/dd/yyyy"
        Me.qdtpElectionDate.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.ReturnCurrentDateTime
        Me.qdtpElectionDate.DateOnScreen = New Date(2007, 6, 11, 0, 0, 0, 0)
        Me.qdtpElectionDate.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.MDY
        Me.qdtpElectionDate.Editable = True
        Me.qdtpElectionDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdtpElectionDate.HasAssociateLabel = False
        Me.qdtpElectionDate.Location = New System.Drawing.Point(154, 33)
        Me.qdtpElectionDate.Name = "qdtpElectionDate"
        Me.qdtpElectionDate.Size = New System.Drawing.Size(105, 20)
        Me.qdtpElectionDate.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Standard
        Me.qdtpElectionDate.TabIndex = 0
        Me.qdtpElectionDate.TabStop = False
        Me.qdtpElectionDate.Value = New Date(2007, 6, 11, 0, 0, 0, 0)
        '
        'qlblPayDate
        '
        Me.qlblPayDate.AutoSize = True
        Me.qlblPayDate.BorderColor = System.Drawing.Color.Blue
        Me.qlblPayDate.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblPayDate.BorderWidth = 1.3!
        Me.qlblPayDate.Location = New System.Drawing.Point(75, 37)
        Me.qlblPayDate.Name = "qlblPayDate"
        Me.qlblPayDate.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblPayDate.Size = New System.Drawing.Size(71, 13)
        Me.qlblPayDate.TabIndex = 8
        Me.qlblPayDate.Text = "Election Date"
        Me.qlblPayDate.WillDrawBorder = True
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
        Me.TeltanorComboBox1.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.BothAddNewOption
        Me.TeltanorComboBox1.HasAssociateLabel = False
        Me.TeltanorComboBox1.IsMasterFile = False
        Me.TeltanorComboBox1.Location = New System.Drawing.Point(118, 144)
        Me.TeltanorComboBox1.Name = "TeltanorComboBox1"
        Me.TeltanorComboBox1.Size = New System.Drawing.Size(300, 21)
        Me.TeltanorComboBox1.TabIndex = 202
        '
        'TeltanorLabel5
        '
        Me.TeltanorLabel5.AutoSize = True
        Me.TeltanorLabel5.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel5.BorderWidth = 1.3!
        Me.TeltanorLabel5.Location = New System.Drawing.Point(70, 89)
        Me.TeltanorLabel5.Name = "TeltanorLabel5"
        Me.TeltanorLabel5.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.Size = New System.Drawing.Size(76, 13)
        Me.TeltanorLabel5.TabIndex = 212
        Me.TeltanorLabel5.Text = "Deactive Date"
        Me.TeltanorLabel5.WillDrawBorder = True
        '
        'qdtpDeactiveDate
        '
        Me.qdtpDeactiveDate.AssociateLabel = Nothing
        Me.qdtpDeactiveDate.AssociateLabelAutoSize = False
        Me.qdtpDeactiveDate.AssociateLabelHighlightOnFocus = False
        Me.qdtpDeactiveDate.AssociateLabelPadding = 0
        Me.qdtpDeactiveDate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qdtpDeactiveDate.AssociateLabelText = Nothing
        Me.qdtpDeactiveDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdtpDeactiveDate.ChangeBackColorOnFocus = True
        Me.qdtpDeactiveDate.CustomFormat = "MM/dd/yyyy"
        Me.qdtpDeactiveDate.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.ReturnCurrentDateTime
        Me.qdtpDeactiveDate.DateOnScreen = New Date(2007, 6, 11, 0, 0, 0, 0)
        Me.qdtpDeactiveDate.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.MDY
        Me.qdtpDeactiveDate.Editable = True
        Me.qdtpDeactiveDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdtpDeactiveDate.HasAssociateLabel = False
        Me.qdtpDeactiveDate.Location = New System.Drawing.Point(154, 85)
        Me.qdtpDeactiveDate.Name = "qdtpDeactiveDate"
        Me.qdtpDeactiveDate.Size = New System.Drawing.Size(105, 20)
        Me.qdtpDeactiveDate.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Standard
        Me.qdtpDeactiveDate.TabIndex = 2
        Me.qdtpDeactiveDate.TabStop = False
        Me.qdtpDeactiveDate.Value = New Date(2007, 6, 11, 0, 0, 0, 0)
        '
        'TeltanorLabel6
        '
        Me.TeltanorLabel6.AutoSize = True
        Me.TeltanorLabel6.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel6.BorderWidth = 1.3!
        Me.TeltanorLabel6.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.TeltanorLabel6.Location = New System.Drawing.Point(275, 88)
        Me.TeltanorLabel6.Name = "TeltanorLabel6"
        Me.TeltanorLabel6.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.Size = New System.Drawing.Size(186, 13)
        Me.TeltanorLabel6.TabIndex = 213
        Me.TeltanorLabel6.Text = "(Only used if importing changed emps)"
        Me.TeltanorLabel6.WillDrawBorder = True
        '
        'ucBM0400
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "ucBM0400"
        Me.Size = New System.Drawing.Size(682, 449)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents qtxtBxRpTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel22 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbMode As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel34 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qlblSsnMaskExp As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbBxSsnMask As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qlblSsnMask As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qlblPayDate As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdtpElectionDate As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdtpPostDate As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qcmbAmountRule As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel3 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbRulesFlag As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents UcMFPackageCode1 As RalviDor.ucMFPackageCode
    Friend WithEvents TeltanorLabel32 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbCobra As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel29 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel30 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbSection125 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbPrimary As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorComboBox1 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel4 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel6 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel5 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdtpDeactiveDate As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2

End Class
