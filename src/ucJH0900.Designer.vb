<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucJH0900
    Inherits System.Windows.Forms.UserControl

    'UserControl1 overrides dispose to clean up the component list.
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
        Me.qtxtBxRpTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel22 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel7 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtSSN10 = New System.Windows.Forms.MaskedTextBox()
        Me.qtxtSSN9 = New System.Windows.Forms.MaskedTextBox()
        Me.qtxtSSN8 = New System.Windows.Forms.MaskedTextBox()
        Me.qtxtSSN7 = New System.Windows.Forms.MaskedTextBox()
        Me.qtxtSSN6 = New System.Windows.Forms.MaskedTextBox()
        Me.qtxtSSN5 = New System.Windows.Forms.MaskedTextBox()
        Me.qtxtSSN4 = New System.Windows.Forms.MaskedTextBox()
        Me.qtxtSSN3 = New System.Windows.Forms.MaskedTextBox()
        Me.qtxtSSN2 = New System.Windows.Forms.MaskedTextBox()
        Me.qtxtSSN1 = New System.Windows.Forms.MaskedTextBox()
        Me.qtxtSSN20 = New System.Windows.Forms.MaskedTextBox()
        Me.qtxtSSN19 = New System.Windows.Forms.MaskedTextBox()
        Me.qtxtSSN18 = New System.Windows.Forms.MaskedTextBox()
        Me.qtxtSSN17 = New System.Windows.Forms.MaskedTextBox()
        Me.qtxtSSN16 = New System.Windows.Forms.MaskedTextBox()
        Me.qtxtSSN15 = New System.Windows.Forms.MaskedTextBox()
        Me.qtxtSSN14 = New System.Windows.Forms.MaskedTextBox()
        Me.qtxtSSN13 = New System.Windows.Forms.MaskedTextBox()
        Me.qtxtSSN12 = New System.Windows.Forms.MaskedTextBox()
        Me.qtxtSSN11 = New System.Windows.Forms.MaskedTextBox()
        Me.qtxtFiscalYear = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbLoadType = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qlblActivate = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qchkPrintDetail = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.qlblSsnMaskExp = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbBxSsnMask = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qlblSsnMask = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.UcMFControlGroup1 = New RalviDor.ucMFControlGroup()
        Me.UcMFPayGroup1 = New RalviDor.ucMFPayGroup()
        Me.SuspendLayout()
        '
        'qtxtBxRpTitle
        '
        Me.qtxtBxRpTitle.AllowNegativeNumbers = False
        Me.qtxtBxRpTitle.AssociateLabel = Nothing
        Me.qtxtBxRpTitle.AssociateLabelAutoSize = False
        Me.qtxtBxRpTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxRpTitle.AssociateLabelPadding = 0
        Me.qtxtBxRpTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.North
        Me.qtxtBxRpTitle.AssociateLabelText = Nothing
        Me.qtxtBxRpTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxRpTitle.ChangeBackColorOnFocus = True
        Me.qtxtBxRpTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.String
        Me.qtxtBxRpTitle.Editable = True
        Me.qtxtBxRpTitle.EnforceLowerCase = False
        Me.qtxtBxRpTitle.EnforceNormalCase = False
        Me.qtxtBxRpTitle.EnforceUpperCase = False
        Me.qtxtBxRpTitle.HasAssociateLabel = False
        Me.qtxtBxRpTitle.Location = New System.Drawing.Point(130, 26)
        Me.qtxtBxRpTitle.MaxLength = 30
        Me.qtxtBxRpTitle.MoneyPrecision = 2
        Me.qtxtBxRpTitle.Name = "qtxtBxRpTitle"
        Me.qtxtBxRpTitle.Size = New System.Drawing.Size(460, 20)
        Me.qtxtBxRpTitle.TabIndex = 0
        '
        'TeltanorLabel22
        '
        Me.TeltanorLabel22.AutoSize = True
        Me.TeltanorLabel22.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel22.BorderWidth = 1.3!
        Me.TeltanorLabel22.Location = New System.Drawing.Point(61, 29)
        Me.TeltanorLabel22.Name = "TeltanorLabel22"
        Me.TeltanorLabel22.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.Size = New System.Drawing.Size(62, 13)
        Me.TeltanorLabel22.TabIndex = 189
        Me.TeltanorLabel22.Text = "Report Title"
        Me.TeltanorLabel22.WillDrawBorder = True
        '
        'TeltanorLabel7
        '
        Me.TeltanorLabel7.AutoSize = True
        Me.TeltanorLabel7.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel7.BorderWidth = 1.3!
        Me.TeltanorLabel7.Location = New System.Drawing.Point(92, 120)
        Me.TeltanorLabel7.Name = "TeltanorLabel7"
        Me.TeltanorLabel7.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.Size = New System.Drawing.Size(32, 13)
        Me.TeltanorLabel7.TabIndex = 272
        Me.TeltanorLabel7.Text = "SSN:"
        Me.TeltanorLabel7.WillDrawBorder = True
        '
        'qtxtSSN10
        '
        Me.qtxtSSN10.Location = New System.Drawing.Point(452, 143)
        Me.qtxtSSN10.Mask = "000-00-0000"
        Me.qtxtSSN10.Name = "qtxtSSN10"
        Me.qtxtSSN10.Size = New System.Drawing.Size(74, 20)
        Me.qtxtSSN10.TabIndex = 14
        Me.qtxtSSN10.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qtxtSSN9
        '
        Me.qtxtSSN9.Location = New System.Drawing.Point(372, 143)
        Me.qtxtSSN9.Mask = "000-00-0000"
        Me.qtxtSSN9.Name = "qtxtSSN9"
        Me.qtxtSSN9.Size = New System.Drawing.Size(74, 20)
        Me.qtxtSSN9.TabIndex = 13
        Me.qtxtSSN9.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qtxtSSN8
        '
        Me.qtxtSSN8.Location = New System.Drawing.Point(292, 143)
        Me.qtxtSSN8.Mask = "000-00-0000"
        Me.qtxtSSN8.Name = "qtxtSSN8"
        Me.qtxtSSN8.Size = New System.Drawing.Size(74, 20)
        Me.qtxtSSN8.TabIndex = 12
        Me.qtxtSSN8.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qtxtSSN7
        '
        Me.qtxtSSN7.Location = New System.Drawing.Point(210, 143)
        Me.qtxtSSN7.Mask = "000-00-0000"
        Me.qtxtSSN7.Name = "qtxtSSN7"
        Me.qtxtSSN7.Size = New System.Drawing.Size(74, 20)
        Me.qtxtSSN7.TabIndex = 11
        Me.qtxtSSN7.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qtxtSSN6
        '
        Me.qtxtSSN6.Location = New System.Drawing.Point(130, 143)
        Me.qtxtSSN6.Mask = "000-00-0000"
        Me.qtxtSSN6.Name = "qtxtSSN6"
        Me.qtxtSSN6.Size = New System.Drawing.Size(74, 20)
        Me.qtxtSSN6.TabIndex = 10
        Me.qtxtSSN6.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qtxtSSN5
        '
        Me.qtxtSSN5.Location = New System.Drawing.Point(452, 117)
        Me.qtxtSSN5.Mask = "000-00-0000"
        Me.qtxtSSN5.Name = "qtxtSSN5"
        Me.qtxtSSN5.Size = New System.Drawing.Size(74, 20)
        Me.qtxtSSN5.TabIndex = 9
        Me.qtxtSSN5.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qtxtSSN4
        '
        Me.qtxtSSN4.Location = New System.Drawing.Point(372, 117)
        Me.qtxtSSN4.Mask = "000-00-0000"
        Me.qtxtSSN4.Name = "qtxtSSN4"
        Me.qtxtSSN4.Size = New System.Drawing.Size(74, 20)
        Me.qtxtSSN4.TabIndex = 8
        Me.qtxtSSN4.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qtxtSSN3
        '
        Me.qtxtSSN3.Location = New System.Drawing.Point(292, 117)
        Me.qtxtSSN3.Mask = "000-00-0000"
        Me.qtxtSSN3.Name = "qtxtSSN3"
        Me.qtxtSSN3.Size = New System.Drawing.Size(74, 20)
        Me.qtxtSSN3.TabIndex = 7
        Me.qtxtSSN3.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qtxtSSN2
        '
        Me.qtxtSSN2.Location = New System.Drawing.Point(210, 117)
        Me.qtxtSSN2.Mask = "000-00-0000"
        Me.qtxtSSN2.Name = "qtxtSSN2"
        Me.qtxtSSN2.Size = New System.Drawing.Size(74, 20)
        Me.qtxtSSN2.TabIndex = 6
        Me.qtxtSSN2.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qtxtSSN1
        '
        Me.qtxtSSN1.Location = New System.Drawing.Point(130, 117)
        Me.qtxtSSN1.Mask = "000-00-0000"
        Me.qtxtSSN1.Name = "qtxtSSN1"
        Me.qtxtSSN1.Size = New System.Drawing.Size(74, 20)
        Me.qtxtSSN1.TabIndex = 5
        Me.qtxtSSN1.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qtxtSSN20
        '
        Me.qtxtSSN20.Location = New System.Drawing.Point(452, 195)
        Me.qtxtSSN20.Mask = "000-00-0000"
        Me.qtxtSSN20.Name = "qtxtSSN20"
        Me.qtxtSSN20.Size = New System.Drawing.Size(74, 20)
        Me.qtxtSSN20.TabIndex = 24
        Me.qtxtSSN20.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qtxtSSN19
        '
        Me.qtxtSSN19.Location = New System.Drawing.Point(372, 195)
        Me.qtxtSSN19.Mask = "000-00-0000"
        Me.qtxtSSN19.Name = "qtxtSSN19"
        Me.qtxtSSN19.Size = New System.Drawing.Size(74, 20)
        Me.qtxtSSN19.TabIndex = 23
        Me.qtxtSSN19.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qtxtSSN18
        '
        Me.qtxtSSN18.Location = New System.Drawing.Point(292, 195)
        Me.qtxtSSN18.Mask = "000-00-0000"
        Me.qtxtSSN18.Name = "qtxtSSN18"
        Me.qtxtSSN18.Size = New System.Drawing.Size(74, 20)
        Me.qtxtSSN18.TabIndex = 22
        Me.qtxtSSN18.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qtxtSSN17
        '
        Me.qtxtSSN17.Location = New System.Drawing.Point(210, 195)
        Me.qtxtSSN17.Mask = "000-00-0000"
        Me.qtxtSSN17.Name = "qtxtSSN17"
        Me.qtxtSSN17.Size = New System.Drawing.Size(74, 20)
        Me.qtxtSSN17.TabIndex = 21
        Me.qtxtSSN17.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qtxtSSN16
        '
        Me.qtxtSSN16.Location = New System.Drawing.Point(130, 195)
        Me.qtxtSSN16.Mask = "000-00-0000"
        Me.qtxtSSN16.Name = "qtxtSSN16"
        Me.qtxtSSN16.Size = New System.Drawing.Size(74, 20)
        Me.qtxtSSN16.TabIndex = 20
        Me.qtxtSSN16.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qtxtSSN15
        '
        Me.qtxtSSN15.Location = New System.Drawing.Point(452, 169)
        Me.qtxtSSN15.Mask = "000-00-0000"
        Me.qtxtSSN15.Name = "qtxtSSN15"
        Me.qtxtSSN15.Size = New System.Drawing.Size(74, 20)
        Me.qtxtSSN15.TabIndex = 19
        Me.qtxtSSN15.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qtxtSSN14
        '
        Me.qtxtSSN14.Location = New System.Drawing.Point(372, 169)
        Me.qtxtSSN14.Mask = "000-00-0000"
        Me.qtxtSSN14.Name = "qtxtSSN14"
        Me.qtxtSSN14.Size = New System.Drawing.Size(74, 20)
        Me.qtxtSSN14.TabIndex = 18
        Me.qtxtSSN14.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qtxtSSN13
        '
        Me.qtxtSSN13.Location = New System.Drawing.Point(292, 169)
        Me.qtxtSSN13.Mask = "000-00-0000"
        Me.qtxtSSN13.Name = "qtxtSSN13"
        Me.qtxtSSN13.Size = New System.Drawing.Size(74, 20)
        Me.qtxtSSN13.TabIndex = 17
        Me.qtxtSSN13.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qtxtSSN12
        '
        Me.qtxtSSN12.Location = New System.Drawing.Point(210, 169)
        Me.qtxtSSN12.Mask = "000-00-0000"
        Me.qtxtSSN12.Name = "qtxtSSN12"
        Me.qtxtSSN12.Size = New System.Drawing.Size(74, 20)
        Me.qtxtSSN12.TabIndex = 16
        Me.qtxtSSN12.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qtxtSSN11
        '
        Me.qtxtSSN11.Location = New System.Drawing.Point(130, 169)
        Me.qtxtSSN11.Mask = "000-00-0000"
        Me.qtxtSSN11.Name = "qtxtSSN11"
        Me.qtxtSSN11.Size = New System.Drawing.Size(74, 20)
        Me.qtxtSSN11.TabIndex = 15
        Me.qtxtSSN11.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qtxtFiscalYear
        '
        Me.qtxtFiscalYear.AllowNegativeNumbers = False
        Me.qtxtFiscalYear.AssociateLabel = Nothing
        Me.qtxtFiscalYear.AssociateLabelAutoSize = False
        Me.qtxtFiscalYear.AssociateLabelHighlightOnFocus = False
        Me.qtxtFiscalYear.AssociateLabelPadding = 0
        Me.qtxtFiscalYear.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.North
        Me.qtxtFiscalYear.AssociateLabelText = Nothing
        Me.qtxtFiscalYear.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFiscalYear.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFiscalYear.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFiscalYear.ChangeBackColorOnFocus = True
        Me.qtxtFiscalYear.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.String
        Me.qtxtFiscalYear.Editable = True
        Me.qtxtFiscalYear.EnforceLowerCase = False
        Me.qtxtFiscalYear.EnforceNormalCase = False
        Me.qtxtFiscalYear.EnforceUpperCase = False
        Me.qtxtFiscalYear.HasAssociateLabel = False
        Me.qtxtFiscalYear.Location = New System.Drawing.Point(317, 52)
        Me.qtxtFiscalYear.MaxLength = 2
        Me.qtxtFiscalYear.MoneyPrecision = 2
        Me.qtxtFiscalYear.Name = "qtxtFiscalYear"
        Me.qtxtFiscalYear.Size = New System.Drawing.Size(30, 20)
        Me.qtxtFiscalYear.TabIndex = 1
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = True
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = 1.3!
        Me.TeltanorLabel2.Location = New System.Drawing.Point(63, 55)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(248, 13)
        Me.TeltanorLabel2.TabIndex = 286
        Me.TeltanorLabel2.Text = "Load Data from Positions Active during Fiscal Year:"
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'qcmbLoadType
        '
        Me.qcmbLoadType.AssociateLabel = Nothing
        Me.qcmbLoadType.AssociateLabelAutoSize = False
        Me.qcmbLoadType.AssociateLabelHighlightOnFocus = False
        Me.qcmbLoadType.AssociateLabelPadding = 0
        Me.qcmbLoadType.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.North
        Me.qcmbLoadType.AssociateLabelText = Nothing
        Me.qcmbLoadType.BackColor = System.Drawing.Color.White
        Me.qcmbLoadType.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbLoadType.Editable = True
        Me.qcmbLoadType.FormattingEnabled = True
        Me.qcmbLoadType.GrowOnGotFocus = False
        Me.qcmbLoadType.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbLoadType.HasAssociateLabel = False
        Me.qcmbLoadType.IsMasterFile = False
        Me.qcmbLoadType.Location = New System.Drawing.Point(430, 52)
        Me.qcmbLoadType.Name = "qcmbLoadType"
        Me.qcmbLoadType.Size = New System.Drawing.Size(160, 21)
        Me.qcmbLoadType.TabIndex = 2
        '
        'qlblActivate
        '
        Me.qlblActivate.AutoSize = True
        Me.qlblActivate.BorderColor = System.Drawing.Color.Blue
        Me.qlblActivate.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblActivate.BorderWidth = 1.3!
        Me.qlblActivate.Location = New System.Drawing.Point(363, 55)
        Me.qlblActivate.Name = "qlblActivate"
        Me.qlblActivate.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblActivate.Size = New System.Drawing.Size(61, 13)
        Me.qlblActivate.TabIndex = 288
        Me.qlblActivate.Text = "Load Type:"
        Me.qlblActivate.WillDrawBorder = True
        '
        'qchkPrintDetail
        '
        Me.qchkPrintDetail.AutoSize = True
        Me.qchkPrintDetail.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkPrintDetail.Editable = True
        Me.qchkPrintDetail.Location = New System.Drawing.Point(95, 83)
        Me.qchkPrintDetail.Name = "qchkPrintDetail"
        Me.qchkPrintDetail.Size = New System.Drawing.Size(135, 17)
        Me.qchkPrintDetail.TabIndex = 3
        Me.qchkPrintDetail.Text = "Print Job History Detail:"
        Me.qchkPrintDetail.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.qchkPrintDetail.UseVisualStyleBackColor = True
        '
        'qlblSsnMaskExp
        '
        Me.qlblSsnMaskExp.AutoSize = True
        Me.qlblSsnMaskExp.BorderColor = System.Drawing.Color.Blue
        Me.qlblSsnMaskExp.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblSsnMaskExp.BorderWidth = 1.3!
        Me.qlblSsnMaskExp.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.qlblSsnMaskExp.Location = New System.Drawing.Point(471, 84)
        Me.qlblSsnMaskExp.Name = "qlblSsnMaskExp"
        Me.qlblSsnMaskExp.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblSsnMaskExp.Size = New System.Drawing.Size(176, 13)
        Me.qlblSsnMaskExp.TabIndex = 292
        Me.qlblSsnMaskExp.Text = "0 = none, 1-9 = mask, L/R = ExtRef"
        Me.qlblSsnMaskExp.WillDrawBorder = True
        '
        'qcmbBxSsnMask
        '
        Me.qcmbBxSsnMask.AssociateLabel = Nothing
        Me.qcmbBxSsnMask.AssociateLabelAutoSize = False
        Me.qcmbBxSsnMask.AssociateLabelHighlightOnFocus = False
        Me.qcmbBxSsnMask.AssociateLabelPadding = 0
        Me.qcmbBxSsnMask.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.North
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
        Me.qcmbBxSsnMask.Location = New System.Drawing.Point(350, 81)
        Me.qcmbBxSsnMask.MaxLength = 1
        Me.qcmbBxSsnMask.Name = "qcmbBxSsnMask"
        Me.qcmbBxSsnMask.Size = New System.Drawing.Size(115, 21)
        Me.qcmbBxSsnMask.TabIndex = 4
        '
        'qlblSsnMask
        '
        Me.qlblSsnMask.AutoSize = True
        Me.qlblSsnMask.BorderColor = System.Drawing.Color.Blue
        Me.qlblSsnMask.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblSsnMask.BorderWidth = 1.3!
        Me.qlblSsnMask.Location = New System.Drawing.Point(271, 84)
        Me.qlblSsnMask.Name = "qlblSsnMask"
        Me.qlblSsnMask.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblSsnMask.Size = New System.Drawing.Size(72, 13)
        Me.qlblSsnMask.TabIndex = 290
        Me.qlblSsnMask.Text = "SSN Masking"
        Me.qlblSsnMask.WillDrawBorder = True
        '
        'UcMFControlGroup1
        '
        Me.UcMFControlGroup1.Location = New System.Drawing.Point(13, 253)
        Me.UcMFControlGroup1.Name = "UcMFControlGroup1"
        Me.UcMFControlGroup1.Size = New System.Drawing.Size(700, 26)
        Me.UcMFControlGroup1.TabIndex = 26
        '
        'UcMFPayGroup1
        '
        Me.UcMFPayGroup1.Location = New System.Drawing.Point(13, 221)
        Me.UcMFPayGroup1.Name = "UcMFPayGroup1"
        Me.UcMFPayGroup1.Size = New System.Drawing.Size(409, 26)
        Me.UcMFPayGroup1.TabIndex = 25
        '
        'ucJH0900
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qlblSsnMaskExp)
        Me.Controls.Add(Me.qcmbBxSsnMask)
        Me.Controls.Add(Me.qlblSsnMask)
        Me.Controls.Add(Me.qchkPrintDetail)
        Me.Controls.Add(Me.qcmbLoadType)
        Me.Controls.Add(Me.qlblActivate)
        Me.Controls.Add(Me.qtxtFiscalYear)
        Me.Controls.Add(Me.TeltanorLabel2)
        Me.Controls.Add(Me.UcMFControlGroup1)
        Me.Controls.Add(Me.UcMFPayGroup1)
        Me.Controls.Add(Me.qtxtSSN20)
        Me.Controls.Add(Me.qtxtSSN19)
        Me.Controls.Add(Me.qtxtSSN18)
        Me.Controls.Add(Me.qtxtSSN17)
        Me.Controls.Add(Me.qtxtSSN16)
        Me.Controls.Add(Me.qtxtSSN15)
        Me.Controls.Add(Me.qtxtSSN14)
        Me.Controls.Add(Me.qtxtSSN13)
        Me.Controls.Add(Me.qtxtSSN12)
        Me.Controls.Add(Me.qtxtSSN11)
        Me.Controls.Add(Me.TeltanorLabel7)
        Me.Controls.Add(Me.qtxtSSN10)
        Me.Controls.Add(Me.qtxtSSN9)
        Me.Controls.Add(Me.qtxtSSN8)
        Me.Controls.Add(Me.qtxtSSN7)
        Me.Controls.Add(Me.qtxtSSN6)
        Me.Controls.Add(Me.qtxtSSN5)
        Me.Controls.Add(Me.qtxtSSN4)
        Me.Controls.Add(Me.qtxtSSN3)
        Me.Controls.Add(Me.qtxtSSN2)
        Me.Controls.Add(Me.qtxtSSN1)
        Me.Controls.Add(Me.qtxtBxRpTitle)
        Me.Controls.Add(Me.TeltanorLabel22)
        Me.Name = "ucJH0900"
        Me.Size = New System.Drawing.Size(800, 343)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents qtxtBxRpTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel22 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel7 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtSSN10 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents qtxtSSN9 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents qtxtSSN8 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents qtxtSSN7 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents qtxtSSN6 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents qtxtSSN5 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents qtxtSSN4 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents qtxtSSN3 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents qtxtSSN2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents qtxtSSN1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents qtxtSSN20 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents qtxtSSN19 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents qtxtSSN18 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents qtxtSSN17 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents qtxtSSN16 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents qtxtSSN15 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents qtxtSSN14 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents qtxtSSN13 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents qtxtSSN12 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents qtxtSSN11 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents UcMFPayGroup1 As RalviDor.ucMFPayGroup
    Friend WithEvents UcMFControlGroup1 As RalviDor.ucMFControlGroup
    Friend WithEvents qtxtFiscalYear As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbLoadType As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qlblActivate As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qchkPrintDetail As TELTANORSystem.GUI.Controls.TELTANORCheckBox
    Friend WithEvents qlblSsnMaskExp As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbBxSsnMask As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qlblSsnMask As TELTANORSystem.GUI.Controls.TELTANORLabel
End Class
