<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPPS810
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
        Me.qlblRepTitle3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.txtReportTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qlblSsnMaskExp = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.cboSSNMask = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel11 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.txtFiscalYear = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.cboReportType = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.cboVerifiyOption = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtSalSched10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSalSched9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSalSched8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSalSched7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSalSched6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSalSched5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel13 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtSalSched4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSalSched3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSalSched2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSalSched1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qbttnSalarySchedule = New System.Windows.Forms.Button()
        Me.qtxtJobCat10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtJobCat9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtJobCat8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtJobCat7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtJobCat6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtJobCat5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel4 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtJobCat4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtJobCat3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtJobCat2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtJobCat1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qbttnJobCat = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'qlblRepTitle3
        '
        Me.qlblRepTitle3.AutoSize = True
        Me.qlblRepTitle3.BorderColor = System.Drawing.Color.Blue
        Me.qlblRepTitle3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblRepTitle3.BorderWidth = 1.3!
        Me.qlblRepTitle3.Location = New System.Drawing.Point(158, 82)
        Me.qlblRepTitle3.Name = "qlblRepTitle3"
        Me.qlblRepTitle3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblRepTitle3.Size = New System.Drawing.Size(65, 13)
        Me.qlblRepTitle3.TabIndex = 92
        Me.qlblRepTitle3.Text = "Report Title:"
        Me.qlblRepTitle3.WillDrawBorder = True
        '
        'txtReportTitle
        '
        Me.txtReportTitle.AllowNegativeNumbers = False
        Me.txtReportTitle.AssociateLabel = Nothing
        Me.txtReportTitle.AssociateLabelAutoSize = False
        Me.txtReportTitle.AssociateLabelHighlightOnFocus = False
        Me.txtReportTitle.AssociateLabelPadding = 0
        Me.txtReportTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANOR_CAPTION_POSITION_LEFT
        Me.txtReportTitle.AssociateLabelText = Nothing
        Me.txtReportTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtReportTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtReportTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtReportTitle.ChangeBackColorOnFocus = True
        Me.txtReportTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANOR_TEXT_ALLCHARS_ALLOWED
        Me.txtReportTitle.Editable = True
        Me.txtReportTitle.EnforceLowerCase = False
        Me.txtReportTitle.EnforceNormalCase = False
        Me.txtReportTitle.EnforceUpperCase = False
        Me.txtReportTitle.HasAssociateLabel = False
        Me.txtReportTitle.Location = New System.Drawing.Point(229, 79)
        Me.txtReportTitle.MaxLength = 30
        Me.txtReportTitle.MoneyPrecision = 2
        Me.txtReportTitle.Name = "txtReportTitle"
        Me.txtReportTitle.Size = New System.Drawing.Size(332, 20)
        Me.txtReportTitle.StripTabsAndNewlinesFromClipboardText = False
        Me.txtReportTitle.StripTabsFromClipboardText = True
        Me.txtReportTitle.TabIndex = 91
        '
        'qlblSsnMaskExp
        '
        Me.qlblSsnMaskExp.AutoSize = True
        Me.qlblSsnMaskExp.BorderColor = System.Drawing.Color.Blue
        Me.qlblSsnMaskExp.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblSsnMaskExp.BorderWidth = 1.3!
        Me.qlblSsnMaskExp.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.qlblSsnMaskExp.Location = New System.Drawing.Point(339, 108)
        Me.qlblSsnMaskExp.Name = "qlblSsnMaskExp"
        Me.qlblSsnMaskExp.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblSsnMaskExp.Size = New System.Drawing.Size(107, 13)
        Me.qlblSsnMaskExp.TabIndex = 338
        Me.qlblSsnMaskExp.Text = "0 = none, 1-9 = mask"
        Me.qlblSsnMaskExp.WillDrawBorder = True
        '
        'cboSSNMask
        '
        Me.cboSSNMask.AssociateLabel = Nothing
        Me.cboSSNMask.AssociateLabelAutoSize = False
        Me.cboSSNMask.AssociateLabelHighlightOnFocus = False
        Me.cboSSNMask.AssociateLabelPadding = 0
        Me.cboSSNMask.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANOR_CAPTION_POSITION_LEFT
        Me.cboSSNMask.AssociateLabelText = Nothing
        Me.cboSSNMask.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cboSSNMask.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboSSNMask.BackColor = System.Drawing.Color.White
        Me.cboSSNMask.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.cboSSNMask.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSSNMask.Editable = True
        Me.cboSSNMask.FormattingEnabled = True
        Me.cboSSNMask.GrowOnGotFocus = False
        Me.cboSSNMask.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.TELTANOR_CONTROL_GROWTOFIT_NONE
        Me.cboSSNMask.HasAssociateLabel = False
        Me.cboSSNMask.IsMasterFile = False
        Me.cboSSNMask.Location = New System.Drawing.Point(229, 105)
        Me.cboSSNMask.Name = "cboSSNMask"
        Me.cboSSNMask.Size = New System.Drawing.Size(104, 21)
        Me.cboSSNMask.TabIndex = 336
        '
        'TeltanorLabel11
        '
        Me.TeltanorLabel11.AutoSize = True
        Me.TeltanorLabel11.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel11.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel11.BorderWidth = 1.3!
        Me.TeltanorLabel11.Location = New System.Drawing.Point(162, 108)
        Me.TeltanorLabel11.Name = "TeltanorLabel11"
        Me.TeltanorLabel11.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel11.Size = New System.Drawing.Size(61, 13)
        Me.TeltanorLabel11.TabIndex = 337
        Me.TeltanorLabel11.Text = "SSN Mask:"
        Me.TeltanorLabel11.WillDrawBorder = True
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(161, 135)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(62, 13)
        Me.TeltanorLabel1.TabIndex = 340
        Me.TeltanorLabel1.Text = "Fiscal Year:"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'txtFiscalYear
        '
        Me.txtFiscalYear.AllowNegativeNumbers = False
        Me.txtFiscalYear.AssociateLabel = Nothing
        Me.txtFiscalYear.AssociateLabelAutoSize = False
        Me.txtFiscalYear.AssociateLabelHighlightOnFocus = False
        Me.txtFiscalYear.AssociateLabelPadding = 0
        Me.txtFiscalYear.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANOR_CAPTION_POSITION_LEFT
        Me.txtFiscalYear.AssociateLabelText = Nothing
        Me.txtFiscalYear.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFiscalYear.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFiscalYear.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtFiscalYear.ChangeBackColorOnFocus = True
        Me.txtFiscalYear.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANOR_TEXT_NUMBERS_ONLY_ALLOWED
        Me.txtFiscalYear.Editable = True
        Me.txtFiscalYear.EnforceLowerCase = False
        Me.txtFiscalYear.EnforceNormalCase = False
        Me.txtFiscalYear.EnforceUpperCase = False
        Me.txtFiscalYear.HasAssociateLabel = False
        Me.txtFiscalYear.Location = New System.Drawing.Point(229, 132)
        Me.txtFiscalYear.MaxLength = 30
        Me.txtFiscalYear.MoneyPrecision = 2
        Me.txtFiscalYear.Name = "txtFiscalYear"
        Me.txtFiscalYear.Size = New System.Drawing.Size(49, 20)
        Me.txtFiscalYear.StripTabsAndNewlinesFromClipboardText = False
        Me.txtFiscalYear.StripTabsFromClipboardText = True
        Me.txtFiscalYear.TabIndex = 339
        '
        'cboReportType
        '
        Me.cboReportType.AssociateLabel = Nothing
        Me.cboReportType.AssociateLabelAutoSize = False
        Me.cboReportType.AssociateLabelHighlightOnFocus = False
        Me.cboReportType.AssociateLabelPadding = 0
        Me.cboReportType.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANOR_CAPTION_POSITION_LEFT
        Me.cboReportType.AssociateLabelText = Nothing
        Me.cboReportType.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cboReportType.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboReportType.BackColor = System.Drawing.Color.White
        Me.cboReportType.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.cboReportType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReportType.Editable = True
        Me.cboReportType.FormattingEnabled = True
        Me.cboReportType.GrowOnGotFocus = False
        Me.cboReportType.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.TELTANOR_CONTROL_GROWTOFIT_NONE
        Me.cboReportType.HasAssociateLabel = False
        Me.cboReportType.IsMasterFile = False
        Me.cboReportType.Location = New System.Drawing.Point(229, 158)
        Me.cboReportType.Name = "cboReportType"
        Me.cboReportType.Size = New System.Drawing.Size(104, 21)
        Me.cboReportType.TabIndex = 341
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = True
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = 1.3!
        Me.TeltanorLabel2.Location = New System.Drawing.Point(154, 161)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(69, 13)
        Me.TeltanorLabel2.TabIndex = 342
        Me.TeltanorLabel2.Text = "Report Type:"
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'cboVerifiyOption
        '
        Me.cboVerifiyOption.AssociateLabel = Nothing
        Me.cboVerifiyOption.AssociateLabelAutoSize = False
        Me.cboVerifiyOption.AssociateLabelHighlightOnFocus = False
        Me.cboVerifiyOption.AssociateLabelPadding = 0
        Me.cboVerifiyOption.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANOR_CAPTION_POSITION_LEFT
        Me.cboVerifiyOption.AssociateLabelText = Nothing
        Me.cboVerifiyOption.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cboVerifiyOption.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboVerifiyOption.BackColor = System.Drawing.Color.White
        Me.cboVerifiyOption.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.cboVerifiyOption.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboVerifiyOption.Editable = True
        Me.cboVerifiyOption.FormattingEnabled = True
        Me.cboVerifiyOption.GrowOnGotFocus = False
        Me.cboVerifiyOption.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.TELTANOR_CONTROL_GROWTOFIT_NONE
        Me.cboVerifiyOption.HasAssociateLabel = False
        Me.cboVerifiyOption.IsMasterFile = False
        Me.cboVerifiyOption.Location = New System.Drawing.Point(229, 185)
        Me.cboVerifiyOption.Name = "cboVerifiyOption"
        Me.cboVerifiyOption.Size = New System.Drawing.Size(159, 21)
        Me.cboVerifiyOption.TabIndex = 343
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.AutoSize = True
        Me.TeltanorLabel3.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel3.BorderWidth = 1.3!
        Me.TeltanorLabel3.Location = New System.Drawing.Point(151, 188)
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.Size = New System.Drawing.Size(72, 13)
        Me.TeltanorLabel3.TabIndex = 344
        Me.TeltanorLabel3.Text = "Verifiy Option:"
        Me.TeltanorLabel3.WillDrawBorder = True
        '
        'qtxtSalSched10
        '
        Me.qtxtSalSched10.AllowNegativeNumbers = False
        Me.qtxtSalSched10.AssociateLabel = Nothing
        Me.qtxtSalSched10.AssociateLabelAutoSize = False
        Me.qtxtSalSched10.AssociateLabelHighlightOnFocus = False
        Me.qtxtSalSched10.AssociateLabelPadding = 0
        Me.qtxtSalSched10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANOR_CAPTION_POSITION_LEFT
        Me.qtxtSalSched10.AssociateLabelText = Nothing
        Me.qtxtSalSched10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSalSched10.ChangeBackColorOnFocus = True
        Me.qtxtSalSched10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANOR_TEXT_ALLCHARS_ALLOWED
        Me.qtxtSalSched10.Editable = True
        Me.qtxtSalSched10.EnforceLowerCase = False
        Me.qtxtSalSched10.EnforceNormalCase = False
        Me.qtxtSalSched10.EnforceUpperCase = False
        Me.qtxtSalSched10.HasAssociateLabel = False
        Me.qtxtSalSched10.Location = New System.Drawing.Point(553, 212)
        Me.qtxtSalSched10.MaxLength = 2
        Me.qtxtSalSched10.MoneyPrecision = 2
        Me.qtxtSalSched10.Name = "qtxtSalSched10"
        Me.qtxtSalSched10.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSalSched10.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtSalSched10.StripTabsFromClipboardText = True
        Me.qtxtSalSched10.TabIndex = 354
        '
        'qtxtSalSched9
        '
        Me.qtxtSalSched9.AllowNegativeNumbers = False
        Me.qtxtSalSched9.AssociateLabel = Nothing
        Me.qtxtSalSched9.AssociateLabelAutoSize = False
        Me.qtxtSalSched9.AssociateLabelHighlightOnFocus = False
        Me.qtxtSalSched9.AssociateLabelPadding = 0
        Me.qtxtSalSched9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANOR_CAPTION_POSITION_LEFT
        Me.qtxtSalSched9.AssociateLabelText = Nothing
        Me.qtxtSalSched9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSalSched9.ChangeBackColorOnFocus = True
        Me.qtxtSalSched9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANOR_TEXT_ALLCHARS_ALLOWED
        Me.qtxtSalSched9.Editable = True
        Me.qtxtSalSched9.EnforceLowerCase = False
        Me.qtxtSalSched9.EnforceNormalCase = False
        Me.qtxtSalSched9.EnforceUpperCase = False
        Me.qtxtSalSched9.HasAssociateLabel = False
        Me.qtxtSalSched9.Location = New System.Drawing.Point(517, 212)
        Me.qtxtSalSched9.MaxLength = 2
        Me.qtxtSalSched9.MoneyPrecision = 2
        Me.qtxtSalSched9.Name = "qtxtSalSched9"
        Me.qtxtSalSched9.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSalSched9.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtSalSched9.StripTabsFromClipboardText = True
        Me.qtxtSalSched9.TabIndex = 353
        '
        'qtxtSalSched8
        '
        Me.qtxtSalSched8.AcceptsReturn = True
        Me.qtxtSalSched8.AllowNegativeNumbers = False
        Me.qtxtSalSched8.AssociateLabel = Nothing
        Me.qtxtSalSched8.AssociateLabelAutoSize = False
        Me.qtxtSalSched8.AssociateLabelHighlightOnFocus = False
        Me.qtxtSalSched8.AssociateLabelPadding = 0
        Me.qtxtSalSched8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANOR_CAPTION_POSITION_LEFT
        Me.qtxtSalSched8.AssociateLabelText = Nothing
        Me.qtxtSalSched8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSalSched8.ChangeBackColorOnFocus = True
        Me.qtxtSalSched8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANOR_TEXT_ALLCHARS_ALLOWED
        Me.qtxtSalSched8.Editable = True
        Me.qtxtSalSched8.EnforceLowerCase = False
        Me.qtxtSalSched8.EnforceNormalCase = False
        Me.qtxtSalSched8.EnforceUpperCase = False
        Me.qtxtSalSched8.HasAssociateLabel = False
        Me.qtxtSalSched8.Location = New System.Drawing.Point(481, 212)
        Me.qtxtSalSched8.MaxLength = 2
        Me.qtxtSalSched8.MoneyPrecision = 2
        Me.qtxtSalSched8.Name = "qtxtSalSched8"
        Me.qtxtSalSched8.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSalSched8.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtSalSched8.StripTabsFromClipboardText = True
        Me.qtxtSalSched8.TabIndex = 352
        '
        'qtxtSalSched7
        '
        Me.qtxtSalSched7.AllowNegativeNumbers = False
        Me.qtxtSalSched7.AssociateLabel = Nothing
        Me.qtxtSalSched7.AssociateLabelAutoSize = False
        Me.qtxtSalSched7.AssociateLabelHighlightOnFocus = False
        Me.qtxtSalSched7.AssociateLabelPadding = 0
        Me.qtxtSalSched7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANOR_CAPTION_POSITION_LEFT
        Me.qtxtSalSched7.AssociateLabelText = Nothing
        Me.qtxtSalSched7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSalSched7.ChangeBackColorOnFocus = True
        Me.qtxtSalSched7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANOR_TEXT_ALLCHARS_ALLOWED
        Me.qtxtSalSched7.Editable = True
        Me.qtxtSalSched7.EnforceLowerCase = False
        Me.qtxtSalSched7.EnforceNormalCase = False
        Me.qtxtSalSched7.EnforceUpperCase = False
        Me.qtxtSalSched7.HasAssociateLabel = False
        Me.qtxtSalSched7.Location = New System.Drawing.Point(445, 212)
        Me.qtxtSalSched7.MaxLength = 2
        Me.qtxtSalSched7.MoneyPrecision = 2
        Me.qtxtSalSched7.Name = "qtxtSalSched7"
        Me.qtxtSalSched7.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSalSched7.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtSalSched7.StripTabsFromClipboardText = True
        Me.qtxtSalSched7.TabIndex = 351
        '
        'qtxtSalSched6
        '
        Me.qtxtSalSched6.AllowNegativeNumbers = False
        Me.qtxtSalSched6.AssociateLabel = Nothing
        Me.qtxtSalSched6.AssociateLabelAutoSize = False
        Me.qtxtSalSched6.AssociateLabelHighlightOnFocus = False
        Me.qtxtSalSched6.AssociateLabelPadding = 0
        Me.qtxtSalSched6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANOR_CAPTION_POSITION_LEFT
        Me.qtxtSalSched6.AssociateLabelText = Nothing
        Me.qtxtSalSched6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSalSched6.ChangeBackColorOnFocus = True
        Me.qtxtSalSched6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANOR_TEXT_ALLCHARS_ALLOWED
        Me.qtxtSalSched6.Editable = True
        Me.qtxtSalSched6.EnforceLowerCase = False
        Me.qtxtSalSched6.EnforceNormalCase = False
        Me.qtxtSalSched6.EnforceUpperCase = False
        Me.qtxtSalSched6.HasAssociateLabel = False
        Me.qtxtSalSched6.Location = New System.Drawing.Point(409, 212)
        Me.qtxtSalSched6.MaxLength = 2
        Me.qtxtSalSched6.MoneyPrecision = 2
        Me.qtxtSalSched6.Name = "qtxtSalSched6"
        Me.qtxtSalSched6.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSalSched6.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtSalSched6.StripTabsFromClipboardText = True
        Me.qtxtSalSched6.TabIndex = 350
        '
        'qtxtSalSched5
        '
        Me.qtxtSalSched5.AllowNegativeNumbers = False
        Me.qtxtSalSched5.AssociateLabel = Nothing
        Me.qtxtSalSched5.AssociateLabelAutoSize = False
        Me.qtxtSalSched5.AssociateLabelHighlightOnFocus = False
        Me.qtxtSalSched5.AssociateLabelPadding = 0
        Me.qtxtSalSched5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANOR_CAPTION_POSITION_LEFT
        Me.qtxtSalSched5.AssociateLabelText = Nothing
        Me.qtxtSalSched5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSalSched5.ChangeBackColorOnFocus = True
        Me.qtxtSalSched5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANOR_TEXT_ALLCHARS_ALLOWED
        Me.qtxtSalSched5.Editable = True
        Me.qtxtSalSched5.EnforceLowerCase = False
        Me.qtxtSalSched5.EnforceNormalCase = False
        Me.qtxtSalSched5.EnforceUpperCase = False
        Me.qtxtSalSched5.HasAssociateLabel = False
        Me.qtxtSalSched5.Location = New System.Drawing.Point(373, 212)
        Me.qtxtSalSched5.MaxLength = 2
        Me.qtxtSalSched5.MoneyPrecision = 2
        Me.qtxtSalSched5.Name = "qtxtSalSched5"
        Me.qtxtSalSched5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSalSched5.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtSalSched5.StripTabsFromClipboardText = True
        Me.qtxtSalSched5.TabIndex = 349
        '
        'TeltanorLabel13
        '
        Me.TeltanorLabel13.AutoSize = True
        Me.TeltanorLabel13.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel13.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel13.BorderWidth = 1.3!
        Me.TeltanorLabel13.Location = New System.Drawing.Point(138, 215)
        Me.TeltanorLabel13.Name = "TeltanorLabel13"
        Me.TeltanorLabel13.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel13.Size = New System.Drawing.Size(87, 13)
        Me.TeltanorLabel13.TabIndex = 355
        Me.TeltanorLabel13.Text = "Salary Schedule:"
        Me.TeltanorLabel13.WillDrawBorder = True
        '
        'qtxtSalSched4
        '
        Me.qtxtSalSched4.AllowNegativeNumbers = False
        Me.qtxtSalSched4.AssociateLabel = Nothing
        Me.qtxtSalSched4.AssociateLabelAutoSize = False
        Me.qtxtSalSched4.AssociateLabelHighlightOnFocus = False
        Me.qtxtSalSched4.AssociateLabelPadding = 0
        Me.qtxtSalSched4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANOR_CAPTION_POSITION_LEFT
        Me.qtxtSalSched4.AssociateLabelText = Nothing
        Me.qtxtSalSched4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSalSched4.ChangeBackColorOnFocus = True
        Me.qtxtSalSched4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANOR_TEXT_ALLCHARS_ALLOWED
        Me.qtxtSalSched4.Editable = True
        Me.qtxtSalSched4.EnforceLowerCase = False
        Me.qtxtSalSched4.EnforceNormalCase = False
        Me.qtxtSalSched4.EnforceUpperCase = False
        Me.qtxtSalSched4.HasAssociateLabel = False
        Me.qtxtSalSched4.Location = New System.Drawing.Point(337, 212)
        Me.qtxtSalSched4.MaxLength = 2
        Me.qtxtSalSched4.MoneyPrecision = 2
        Me.qtxtSalSched4.Name = "qtxtSalSched4"
        Me.qtxtSalSched4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSalSched4.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtSalSched4.StripTabsFromClipboardText = True
        Me.qtxtSalSched4.TabIndex = 348
        '
        'qtxtSalSched3
        '
        Me.qtxtSalSched3.AcceptsReturn = True
        Me.qtxtSalSched3.AllowNegativeNumbers = False
        Me.qtxtSalSched3.AssociateLabel = Nothing
        Me.qtxtSalSched3.AssociateLabelAutoSize = False
        Me.qtxtSalSched3.AssociateLabelHighlightOnFocus = False
        Me.qtxtSalSched3.AssociateLabelPadding = 0
        Me.qtxtSalSched3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANOR_CAPTION_POSITION_LEFT
        Me.qtxtSalSched3.AssociateLabelText = Nothing
        Me.qtxtSalSched3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSalSched3.ChangeBackColorOnFocus = True
        Me.qtxtSalSched3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANOR_TEXT_ALLCHARS_ALLOWED
        Me.qtxtSalSched3.Editable = True
        Me.qtxtSalSched3.EnforceLowerCase = False
        Me.qtxtSalSched3.EnforceNormalCase = False
        Me.qtxtSalSched3.EnforceUpperCase = False
        Me.qtxtSalSched3.HasAssociateLabel = False
        Me.qtxtSalSched3.Location = New System.Drawing.Point(301, 212)
        Me.qtxtSalSched3.MaxLength = 2
        Me.qtxtSalSched3.MoneyPrecision = 2
        Me.qtxtSalSched3.Name = "qtxtSalSched3"
        Me.qtxtSalSched3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSalSched3.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtSalSched3.StripTabsFromClipboardText = True
        Me.qtxtSalSched3.TabIndex = 347
        '
        'qtxtSalSched2
        '
        Me.qtxtSalSched2.AllowNegativeNumbers = False
        Me.qtxtSalSched2.AssociateLabel = Nothing
        Me.qtxtSalSched2.AssociateLabelAutoSize = False
        Me.qtxtSalSched2.AssociateLabelHighlightOnFocus = False
        Me.qtxtSalSched2.AssociateLabelPadding = 0
        Me.qtxtSalSched2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANOR_CAPTION_POSITION_LEFT
        Me.qtxtSalSched2.AssociateLabelText = Nothing
        Me.qtxtSalSched2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSalSched2.ChangeBackColorOnFocus = True
        Me.qtxtSalSched2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANOR_TEXT_ALLCHARS_ALLOWED
        Me.qtxtSalSched2.Editable = True
        Me.qtxtSalSched2.EnforceLowerCase = False
        Me.qtxtSalSched2.EnforceNormalCase = False
        Me.qtxtSalSched2.EnforceUpperCase = False
        Me.qtxtSalSched2.HasAssociateLabel = False
        Me.qtxtSalSched2.Location = New System.Drawing.Point(265, 212)
        Me.qtxtSalSched2.MaxLength = 2
        Me.qtxtSalSched2.MoneyPrecision = 2
        Me.qtxtSalSched2.Name = "qtxtSalSched2"
        Me.qtxtSalSched2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSalSched2.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtSalSched2.StripTabsFromClipboardText = True
        Me.qtxtSalSched2.TabIndex = 346
        '
        'qtxtSalSched1
        '
        Me.qtxtSalSched1.AllowNegativeNumbers = False
        Me.qtxtSalSched1.AssociateLabel = Nothing
        Me.qtxtSalSched1.AssociateLabelAutoSize = False
        Me.qtxtSalSched1.AssociateLabelHighlightOnFocus = False
        Me.qtxtSalSched1.AssociateLabelPadding = 0
        Me.qtxtSalSched1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANOR_CAPTION_POSITION_LEFT
        Me.qtxtSalSched1.AssociateLabelText = Nothing
        Me.qtxtSalSched1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSalSched1.ChangeBackColorOnFocus = True
        Me.qtxtSalSched1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANOR_TEXT_ALLCHARS_ALLOWED
        Me.qtxtSalSched1.Editable = True
        Me.qtxtSalSched1.EnforceLowerCase = False
        Me.qtxtSalSched1.EnforceNormalCase = False
        Me.qtxtSalSched1.EnforceUpperCase = False
        Me.qtxtSalSched1.HasAssociateLabel = False
        Me.qtxtSalSched1.Location = New System.Drawing.Point(229, 212)
        Me.qtxtSalSched1.MaxLength = 2
        Me.qtxtSalSched1.MoneyPrecision = 2
        Me.qtxtSalSched1.Name = "qtxtSalSched1"
        Me.qtxtSalSched1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSalSched1.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtSalSched1.StripTabsFromClipboardText = True
        Me.qtxtSalSched1.TabIndex = 345
        '
        'qbttnSalarySchedule
        '
        Me.qbttnSalarySchedule.Location = New System.Drawing.Point(106, 206)
        Me.qbttnSalarySchedule.Name = "qbttnSalarySchedule"
        Me.qbttnSalarySchedule.Size = New System.Drawing.Size(26, 26)
        Me.qbttnSalarySchedule.TabIndex = 356
        Me.qbttnSalarySchedule.TabStop = False
        Me.qbttnSalarySchedule.UseVisualStyleBackColor = True
        '
        'qtxtJobCat10
        '
        Me.qtxtJobCat10.AllowNegativeNumbers = False
        Me.qtxtJobCat10.AssociateLabel = Nothing
        Me.qtxtJobCat10.AssociateLabelAutoSize = False
        Me.qtxtJobCat10.AssociateLabelHighlightOnFocus = False
        Me.qtxtJobCat10.AssociateLabelPadding = 0
        Me.qtxtJobCat10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANOR_CAPTION_POSITION_LEFT
        Me.qtxtJobCat10.AssociateLabelText = Nothing
        Me.qtxtJobCat10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCat10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCat10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtJobCat10.ChangeBackColorOnFocus = True
        Me.qtxtJobCat10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANOR_TEXT_ALLCHARS_ALLOWED
        Me.qtxtJobCat10.Editable = True
        Me.qtxtJobCat10.EnforceLowerCase = False
        Me.qtxtJobCat10.EnforceNormalCase = False
        Me.qtxtJobCat10.EnforceUpperCase = False
        Me.qtxtJobCat10.HasAssociateLabel = False
        Me.qtxtJobCat10.Location = New System.Drawing.Point(553, 238)
        Me.qtxtJobCat10.MaxLength = 4
        Me.qtxtJobCat10.MoneyPrecision = 2
        Me.qtxtJobCat10.Name = "qtxtJobCat10"
        Me.qtxtJobCat10.Size = New System.Drawing.Size(30, 20)
        Me.qtxtJobCat10.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtJobCat10.StripTabsFromClipboardText = True
        Me.qtxtJobCat10.TabIndex = 366
        '
        'qtxtJobCat9
        '
        Me.qtxtJobCat9.AllowNegativeNumbers = False
        Me.qtxtJobCat9.AssociateLabel = Nothing
        Me.qtxtJobCat9.AssociateLabelAutoSize = False
        Me.qtxtJobCat9.AssociateLabelHighlightOnFocus = False
        Me.qtxtJobCat9.AssociateLabelPadding = 0
        Me.qtxtJobCat9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANOR_CAPTION_POSITION_LEFT
        Me.qtxtJobCat9.AssociateLabelText = Nothing
        Me.qtxtJobCat9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCat9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCat9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtJobCat9.ChangeBackColorOnFocus = True
        Me.qtxtJobCat9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANOR_TEXT_ALLCHARS_ALLOWED
        Me.qtxtJobCat9.Editable = True
        Me.qtxtJobCat9.EnforceLowerCase = False
        Me.qtxtJobCat9.EnforceNormalCase = False
        Me.qtxtJobCat9.EnforceUpperCase = False
        Me.qtxtJobCat9.HasAssociateLabel = False
        Me.qtxtJobCat9.Location = New System.Drawing.Point(517, 238)
        Me.qtxtJobCat9.MaxLength = 4
        Me.qtxtJobCat9.MoneyPrecision = 2
        Me.qtxtJobCat9.Name = "qtxtJobCat9"
        Me.qtxtJobCat9.Size = New System.Drawing.Size(30, 20)
        Me.qtxtJobCat9.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtJobCat9.StripTabsFromClipboardText = True
        Me.qtxtJobCat9.TabIndex = 365
        '
        'qtxtJobCat8
        '
        Me.qtxtJobCat8.AcceptsReturn = True
        Me.qtxtJobCat8.AllowNegativeNumbers = False
        Me.qtxtJobCat8.AssociateLabel = Nothing
        Me.qtxtJobCat8.AssociateLabelAutoSize = False
        Me.qtxtJobCat8.AssociateLabelHighlightOnFocus = False
        Me.qtxtJobCat8.AssociateLabelPadding = 0
        Me.qtxtJobCat8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANOR_CAPTION_POSITION_LEFT
        Me.qtxtJobCat8.AssociateLabelText = Nothing
        Me.qtxtJobCat8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCat8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCat8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtJobCat8.ChangeBackColorOnFocus = True
        Me.qtxtJobCat8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANOR_TEXT_ALLCHARS_ALLOWED
        Me.qtxtJobCat8.Editable = True
        Me.qtxtJobCat8.EnforceLowerCase = False
        Me.qtxtJobCat8.EnforceNormalCase = False
        Me.qtxtJobCat8.EnforceUpperCase = False
        Me.qtxtJobCat8.HasAssociateLabel = False
        Me.qtxtJobCat8.Location = New System.Drawing.Point(481, 238)
        Me.qtxtJobCat8.MaxLength = 4
        Me.qtxtJobCat8.MoneyPrecision = 2
        Me.qtxtJobCat8.Name = "qtxtJobCat8"
        Me.qtxtJobCat8.Size = New System.Drawing.Size(30, 20)
        Me.qtxtJobCat8.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtJobCat8.StripTabsFromClipboardText = True
        Me.qtxtJobCat8.TabIndex = 364
        '
        'qtxtJobCat7
        '
        Me.qtxtJobCat7.AllowNegativeNumbers = False
        Me.qtxtJobCat7.AssociateLabel = Nothing
        Me.qtxtJobCat7.AssociateLabelAutoSize = False
        Me.qtxtJobCat7.AssociateLabelHighlightOnFocus = False
        Me.qtxtJobCat7.AssociateLabelPadding = 0
        Me.qtxtJobCat7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANOR_CAPTION_POSITION_LEFT
        Me.qtxtJobCat7.AssociateLabelText = Nothing
        Me.qtxtJobCat7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCat7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCat7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtJobCat7.ChangeBackColorOnFocus = True
        Me.qtxtJobCat7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANOR_TEXT_ALLCHARS_ALLOWED
        Me.qtxtJobCat7.Editable = True
        Me.qtxtJobCat7.EnforceLowerCase = False
        Me.qtxtJobCat7.EnforceNormalCase = False
        Me.qtxtJobCat7.EnforceUpperCase = False
        Me.qtxtJobCat7.HasAssociateLabel = False
        Me.qtxtJobCat7.Location = New System.Drawing.Point(445, 238)
        Me.qtxtJobCat7.MaxLength = 4
        Me.qtxtJobCat7.MoneyPrecision = 2
        Me.qtxtJobCat7.Name = "qtxtJobCat7"
        Me.qtxtJobCat7.Size = New System.Drawing.Size(30, 20)
        Me.qtxtJobCat7.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtJobCat7.StripTabsFromClipboardText = True
        Me.qtxtJobCat7.TabIndex = 363
        '
        'qtxtJobCat6
        '
        Me.qtxtJobCat6.AllowNegativeNumbers = False
        Me.qtxtJobCat6.AssociateLabel = Nothing
        Me.qtxtJobCat6.AssociateLabelAutoSize = False
        Me.qtxtJobCat6.AssociateLabelHighlightOnFocus = False
        Me.qtxtJobCat6.AssociateLabelPadding = 0
        Me.qtxtJobCat6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANOR_CAPTION_POSITION_LEFT
        Me.qtxtJobCat6.AssociateLabelText = Nothing
        Me.qtxtJobCat6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCat6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCat6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtJobCat6.ChangeBackColorOnFocus = True
        Me.qtxtJobCat6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANOR_TEXT_ALLCHARS_ALLOWED
        Me.qtxtJobCat6.Editable = True
        Me.qtxtJobCat6.EnforceLowerCase = False
        Me.qtxtJobCat6.EnforceNormalCase = False
        Me.qtxtJobCat6.EnforceUpperCase = False
        Me.qtxtJobCat6.HasAssociateLabel = False
        Me.qtxtJobCat6.Location = New System.Drawing.Point(409, 238)
        Me.qtxtJobCat6.MaxLength = 4
        Me.qtxtJobCat6.MoneyPrecision = 2
        Me.qtxtJobCat6.Name = "qtxtJobCat6"
        Me.qtxtJobCat6.Size = New System.Drawing.Size(30, 20)
        Me.qtxtJobCat6.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtJobCat6.StripTabsFromClipboardText = True
        Me.qtxtJobCat6.TabIndex = 362
        '
        'qtxtJobCat5
        '
        Me.qtxtJobCat5.AllowNegativeNumbers = False
        Me.qtxtJobCat5.AssociateLabel = Nothing
        Me.qtxtJobCat5.AssociateLabelAutoSize = False
        Me.qtxtJobCat5.AssociateLabelHighlightOnFocus = False
        Me.qtxtJobCat5.AssociateLabelPadding = 0
        Me.qtxtJobCat5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANOR_CAPTION_POSITION_LEFT
        Me.qtxtJobCat5.AssociateLabelText = Nothing
        Me.qtxtJobCat5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCat5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCat5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtJobCat5.ChangeBackColorOnFocus = True
        Me.qtxtJobCat5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANOR_TEXT_ALLCHARS_ALLOWED
        Me.qtxtJobCat5.Editable = True
        Me.qtxtJobCat5.EnforceLowerCase = False
        Me.qtxtJobCat5.EnforceNormalCase = False
        Me.qtxtJobCat5.EnforceUpperCase = False
        Me.qtxtJobCat5.HasAssociateLabel = False
        Me.qtxtJobCat5.Location = New System.Drawing.Point(373, 238)
        Me.qtxtJobCat5.MaxLength = 4
        Me.qtxtJobCat5.MoneyPrecision = 2
        Me.qtxtJobCat5.Name = "qtxtJobCat5"
        Me.qtxtJobCat5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtJobCat5.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtJobCat5.StripTabsFromClipboardText = True
        Me.qtxtJobCat5.TabIndex = 361
        '
        'TeltanorLabel4
        '
        Me.TeltanorLabel4.AutoSize = True
        Me.TeltanorLabel4.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel4.BorderWidth = 1.3!
        Me.TeltanorLabel4.Location = New System.Drawing.Point(138, 241)
        Me.TeltanorLabel4.Name = "TeltanorLabel4"
        Me.TeltanorLabel4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.Size = New System.Drawing.Size(72, 13)
        Me.TeltanorLabel4.TabIndex = 367
        Me.TeltanorLabel4.Text = "Job Category:"
        Me.TeltanorLabel4.WillDrawBorder = True
        '
        'qtxtJobCat4
        '
        Me.qtxtJobCat4.AllowNegativeNumbers = False
        Me.qtxtJobCat4.AssociateLabel = Nothing
        Me.qtxtJobCat4.AssociateLabelAutoSize = False
        Me.qtxtJobCat4.AssociateLabelHighlightOnFocus = False
        Me.qtxtJobCat4.AssociateLabelPadding = 0
        Me.qtxtJobCat4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANOR_CAPTION_POSITION_LEFT
        Me.qtxtJobCat4.AssociateLabelText = Nothing
        Me.qtxtJobCat4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCat4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCat4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtJobCat4.ChangeBackColorOnFocus = True
        Me.qtxtJobCat4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANOR_TEXT_ALLCHARS_ALLOWED
        Me.qtxtJobCat4.Editable = True
        Me.qtxtJobCat4.EnforceLowerCase = False
        Me.qtxtJobCat4.EnforceNormalCase = False
        Me.qtxtJobCat4.EnforceUpperCase = False
        Me.qtxtJobCat4.HasAssociateLabel = False
        Me.qtxtJobCat4.Location = New System.Drawing.Point(337, 238)
        Me.qtxtJobCat4.MaxLength = 4
        Me.qtxtJobCat4.MoneyPrecision = 2
        Me.qtxtJobCat4.Name = "qtxtJobCat4"
        Me.qtxtJobCat4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtJobCat4.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtJobCat4.StripTabsFromClipboardText = True
        Me.qtxtJobCat4.TabIndex = 360
        '
        'qtxtJobCat3
        '
        Me.qtxtJobCat3.AcceptsReturn = True
        Me.qtxtJobCat3.AllowNegativeNumbers = False
        Me.qtxtJobCat3.AssociateLabel = Nothing
        Me.qtxtJobCat3.AssociateLabelAutoSize = False
        Me.qtxtJobCat3.AssociateLabelHighlightOnFocus = False
        Me.qtxtJobCat3.AssociateLabelPadding = 0
        Me.qtxtJobCat3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANOR_CAPTION_POSITION_LEFT
        Me.qtxtJobCat3.AssociateLabelText = Nothing
        Me.qtxtJobCat3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCat3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCat3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtJobCat3.ChangeBackColorOnFocus = True
        Me.qtxtJobCat3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANOR_TEXT_ALLCHARS_ALLOWED
        Me.qtxtJobCat3.Editable = True
        Me.qtxtJobCat3.EnforceLowerCase = False
        Me.qtxtJobCat3.EnforceNormalCase = False
        Me.qtxtJobCat3.EnforceUpperCase = False
        Me.qtxtJobCat3.HasAssociateLabel = False
        Me.qtxtJobCat3.Location = New System.Drawing.Point(301, 238)
        Me.qtxtJobCat3.MaxLength = 4
        Me.qtxtJobCat3.MoneyPrecision = 2
        Me.qtxtJobCat3.Name = "qtxtJobCat3"
        Me.qtxtJobCat3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtJobCat3.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtJobCat3.StripTabsFromClipboardText = True
        Me.qtxtJobCat3.TabIndex = 359
        '
        'qtxtJobCat2
        '
        Me.qtxtJobCat2.AllowNegativeNumbers = False
        Me.qtxtJobCat2.AssociateLabel = Nothing
        Me.qtxtJobCat2.AssociateLabelAutoSize = False
        Me.qtxtJobCat2.AssociateLabelHighlightOnFocus = False
        Me.qtxtJobCat2.AssociateLabelPadding = 0
        Me.qtxtJobCat2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANOR_CAPTION_POSITION_LEFT
        Me.qtxtJobCat2.AssociateLabelText = Nothing
        Me.qtxtJobCat2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCat2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCat2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtJobCat2.ChangeBackColorOnFocus = True
        Me.qtxtJobCat2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANOR_TEXT_ALLCHARS_ALLOWED
        Me.qtxtJobCat2.Editable = True
        Me.qtxtJobCat2.EnforceLowerCase = False
        Me.qtxtJobCat2.EnforceNormalCase = False
        Me.qtxtJobCat2.EnforceUpperCase = False
        Me.qtxtJobCat2.HasAssociateLabel = False
        Me.qtxtJobCat2.Location = New System.Drawing.Point(265, 238)
        Me.qtxtJobCat2.MaxLength = 4
        Me.qtxtJobCat2.MoneyPrecision = 2
        Me.qtxtJobCat2.Name = "qtxtJobCat2"
        Me.qtxtJobCat2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtJobCat2.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtJobCat2.StripTabsFromClipboardText = True
        Me.qtxtJobCat2.TabIndex = 358
        '
        'qtxtJobCat1
        '
        Me.qtxtJobCat1.AllowNegativeNumbers = False
        Me.qtxtJobCat1.AssociateLabel = Nothing
        Me.qtxtJobCat1.AssociateLabelAutoSize = False
        Me.qtxtJobCat1.AssociateLabelHighlightOnFocus = False
        Me.qtxtJobCat1.AssociateLabelPadding = 0
        Me.qtxtJobCat1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANOR_CAPTION_POSITION_LEFT
        Me.qtxtJobCat1.AssociateLabelText = Nothing
        Me.qtxtJobCat1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCat1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCat1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtJobCat1.ChangeBackColorOnFocus = True
        Me.qtxtJobCat1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANOR_TEXT_ALLCHARS_ALLOWED
        Me.qtxtJobCat1.Editable = True
        Me.qtxtJobCat1.EnforceLowerCase = False
        Me.qtxtJobCat1.EnforceNormalCase = False
        Me.qtxtJobCat1.EnforceUpperCase = False
        Me.qtxtJobCat1.HasAssociateLabel = False
        Me.qtxtJobCat1.Location = New System.Drawing.Point(229, 238)
        Me.qtxtJobCat1.MaxLength = 4
        Me.qtxtJobCat1.MoneyPrecision = 2
        Me.qtxtJobCat1.Name = "qtxtJobCat1"
        Me.qtxtJobCat1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtJobCat1.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtJobCat1.StripTabsFromClipboardText = True
        Me.qtxtJobCat1.TabIndex = 357
        '
        'qbttnJobCat
        '
        Me.qbttnJobCat.Location = New System.Drawing.Point(106, 232)
        Me.qbttnJobCat.Name = "qbttnJobCat"
        Me.qbttnJobCat.Size = New System.Drawing.Size(26, 26)
        Me.qbttnJobCat.TabIndex = 368
        Me.qbttnJobCat.TabStop = False
        Me.qbttnJobCat.UseVisualStyleBackColor = True
        '
        'ucPPS810
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qtxtJobCat10)
        Me.Controls.Add(Me.qtxtJobCat9)
        Me.Controls.Add(Me.qtxtJobCat8)
        Me.Controls.Add(Me.qtxtJobCat7)
        Me.Controls.Add(Me.qtxtJobCat6)
        Me.Controls.Add(Me.qtxtJobCat5)
        Me.Controls.Add(Me.TeltanorLabel4)
        Me.Controls.Add(Me.qtxtJobCat4)
        Me.Controls.Add(Me.qtxtJobCat3)
        Me.Controls.Add(Me.qtxtJobCat2)
        Me.Controls.Add(Me.qtxtJobCat1)
        Me.Controls.Add(Me.qbttnJobCat)
        Me.Controls.Add(Me.qtxtSalSched10)
        Me.Controls.Add(Me.qtxtSalSched9)
        Me.Controls.Add(Me.qtxtSalSched8)
        Me.Controls.Add(Me.qtxtSalSched7)
        Me.Controls.Add(Me.qtxtSalSched6)
        Me.Controls.Add(Me.qtxtSalSched5)
        Me.Controls.Add(Me.TeltanorLabel13)
        Me.Controls.Add(Me.qtxtSalSched4)
        Me.Controls.Add(Me.qtxtSalSched3)
        Me.Controls.Add(Me.qtxtSalSched2)
        Me.Controls.Add(Me.qtxtSalSched1)
        Me.Controls.Add(Me.qbttnSalarySchedule)
        Me.Controls.Add(Me.cboVerifiyOption)
        Me.Controls.Add(Me.TeltanorLabel3)
        Me.Controls.Add(Me.cboReportType)
        Me.Controls.Add(Me.TeltanorLabel2)
        Me.Controls.Add(Me.TeltanorLabel1)
        Me.Controls.Add(Me.txtFiscalYear)
        Me.Controls.Add(Me.qlblSsnMaskExp)
        Me.Controls.Add(Me.cboSSNMask)
        Me.Controls.Add(Me.TeltanorLabel11)
        Me.Controls.Add(Me.qlblRepTitle3)
        Me.Controls.Add(Me.txtReportTitle)
        Me.Name = "ucPPS810"
        Me.Size = New System.Drawing.Size(748, 486)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents qlblRepTitle3 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents txtReportTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qlblSsnMaskExp As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents cboSSNMask As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel11 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents txtFiscalYear As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents cboReportType As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents cboVerifiyOption As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel3 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtSalSched10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSalSched9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSalSched8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSalSched7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSalSched6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSalSched5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel13 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtSalSched4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSalSched3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSalSched2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSalSched1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qbttnSalarySchedule As System.Windows.Forms.Button
    Friend WithEvents qtxtJobCat10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtJobCat9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtJobCat8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtJobCat7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtJobCat6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtJobCat5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel4 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtJobCat4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtJobCat3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtJobCat2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtJobCat1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qbttnJobCat As System.Windows.Forms.Button

End Class
