<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPay021
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.cboSSNMask = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.QssLabel11 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.txtReportTitle = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.QssLabel22 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.ToolTipManager = New System.Windows.Forms.ToolTip(Me.components)
        Me.cboSortOption = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.QssLabel3 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.QssLabel1 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.cboTerminated = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.QssLabel2 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.dtpTermDate = New QSSSystem.GUI.Controls.QSSDateTimePicker2()
        Me.QssLabel23 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.BtnBargUnit = New System.Windows.Forms.Button()
        Me.TxtBU10 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.TxtBU9 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.TxtBU8 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.TxtBU7 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.TxtBU6 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.TxtBU5 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.TxtBU4 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.TxtBU3 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.TxtBU2 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.TxtBU1 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.QssLabel4 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.BtnReportCode = New System.Windows.Forms.Button()
        Me.TxtRC10 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.TxtRC9 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.TxtRC8 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.TxtRC7 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.TxtRC6 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.TxtRC5 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.TxtRC4 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.TxtRC3 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.TxtRC2 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.TxtRC1 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.QssLabel6 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.BtnPayLocation = New System.Windows.Forms.Button()
        Me.qlblPayLocation = New QSSSystem.GUI.Controls.QSSLabel()
        Me.TxtPL1 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.TxtPL2 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.TxtPL3 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.TxtPL4 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.TxtPL5 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.TxtPL6 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.TxtPL7 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.TxtPL8 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.TxtPL9 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.TxtPL10 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.TxtCG6 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.TxtCG7 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.TxtCG8 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.TxtCG9 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.TxtCG10 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.BtnControlGroup = New System.Windows.Forms.Button()
        Me.QssLabel5 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.TxtCG1 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.TxtCG2 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.TxtCG3 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.TxtCG4 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.TxtCG5 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.cboPayrollType = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.QssLabel7 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.SuspendLayout()
        '
        'cboSSNMask
        '
        Me.cboSSNMask.AssociateLabel = Nothing
        Me.cboSSNMask.AssociateLabelAutoSize = False
        Me.cboSSNMask.AssociateLabelHighlightOnFocus = False
        Me.cboSSNMask.AssociateLabelPadding = 0
        Me.cboSSNMask.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.cboSSNMask.AssociateLabelText = Nothing
        Me.cboSSNMask.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cboSSNMask.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboSSNMask.BackColor = System.Drawing.Color.White
        Me.cboSSNMask.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.cboSSNMask.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSSNMask.Editable = True
        Me.cboSSNMask.FormattingEnabled = True
        Me.cboSSNMask.GrowOnGotFocus = False
        Me.cboSSNMask.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.None
        Me.cboSSNMask.HasAssociateLabel = False
        Me.cboSSNMask.IsMasterFile = False
        Me.cboSSNMask.Items.AddRange(New Object() {"L - Leave group", "A - Alpha"})
        Me.cboSSNMask.Location = New System.Drawing.Point(168, 113)
        Me.cboSSNMask.Name = "cboSSNMask"
        Me.cboSSNMask.Size = New System.Drawing.Size(138, 21)
        Me.cboSSNMask.TabIndex = 3
        '
        'QssLabel11
        '
        Me.QssLabel11.AutoSize = True
        Me.QssLabel11.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel11.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel11.BorderWidth = CType(1.3!, Single)
        Me.QssLabel11.Location = New System.Drawing.Point(101, 116)
        Me.QssLabel11.Name = "QssLabel11"
        Me.QssLabel11.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel11.Size = New System.Drawing.Size(61, 13)
        Me.QssLabel11.TabIndex = 183
        Me.QssLabel11.Text = "SSN Mask:"
        Me.QssLabel11.WillDrawBorder = True
        '
        'txtReportTitle
        '
        Me.txtReportTitle.AllowNegativeNumbers = False
        Me.txtReportTitle.AssociateLabel = Nothing
        Me.txtReportTitle.AssociateLabelAutoSize = False
        Me.txtReportTitle.AssociateLabelHighlightOnFocus = False
        Me.txtReportTitle.AssociateLabelPadding = 0
        Me.txtReportTitle.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.txtReportTitle.AssociateLabelText = Nothing
        Me.txtReportTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtReportTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtReportTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtReportTitle.ChangeBackColorOnFocus = True
        Me.txtReportTitle.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.AlphaNumeric
        Me.txtReportTitle.Editable = True
        Me.txtReportTitle.EnforceLowerCase = False
        Me.txtReportTitle.EnforceNormalCase = False
        Me.txtReportTitle.EnforceUpperCase = False
        Me.txtReportTitle.HasAssociateLabel = False
        Me.txtReportTitle.Location = New System.Drawing.Point(168, 33)
        Me.txtReportTitle.MaxLength = 30
        Me.txtReportTitle.MoneyPrecision = 2
        Me.txtReportTitle.Name = "txtReportTitle"
        Me.txtReportTitle.Size = New System.Drawing.Size(434, 20)
        Me.txtReportTitle.StripTabsAndNewlinesFromClipboardText = False
        Me.txtReportTitle.StripTabsFromClipboardText = True
        Me.txtReportTitle.TabIndex = 0
        '
        'QssLabel22
        '
        Me.QssLabel22.AutoSize = True
        Me.QssLabel22.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel22.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel22.BorderWidth = CType(1.3!, Single)
        Me.QssLabel22.Location = New System.Drawing.Point(97, 36)
        Me.QssLabel22.Name = "QssLabel22"
        Me.QssLabel22.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel22.Size = New System.Drawing.Size(62, 13)
        Me.QssLabel22.TabIndex = 57
        Me.QssLabel22.Text = "Report Title"
        Me.QssLabel22.WillDrawBorder = True
        '
        'cboSortOption
        '
        Me.cboSortOption.AssociateLabel = Nothing
        Me.cboSortOption.AssociateLabelAutoSize = False
        Me.cboSortOption.AssociateLabelHighlightOnFocus = False
        Me.cboSortOption.AssociateLabelPadding = 0
        Me.cboSortOption.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.cboSortOption.AssociateLabelText = Nothing
        Me.cboSortOption.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cboSortOption.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboSortOption.BackColor = System.Drawing.Color.White
        Me.cboSortOption.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.cboSortOption.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSortOption.Editable = True
        Me.cboSortOption.FormattingEnabled = True
        Me.cboSortOption.GrowOnGotFocus = False
        Me.cboSortOption.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.None
        Me.cboSortOption.HasAssociateLabel = False
        Me.cboSortOption.IsMasterFile = False
        Me.cboSortOption.Items.AddRange(New Object() {"L - Leave group", "A - Alpha"})
        Me.cboSortOption.Location = New System.Drawing.Point(168, 86)
        Me.cboSortOption.Name = "cboSortOption"
        Me.cboSortOption.Size = New System.Drawing.Size(138, 21)
        Me.cboSortOption.TabIndex = 2
        '
        'QssLabel3
        '
        Me.QssLabel3.AutoSize = True
        Me.QssLabel3.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel3.BorderWidth = CType(1.3!, Single)
        Me.QssLabel3.Location = New System.Drawing.Point(99, 89)
        Me.QssLabel3.Name = "QssLabel3"
        Me.QssLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel3.Size = New System.Drawing.Size(63, 13)
        Me.QssLabel3.TabIndex = 185
        Me.QssLabel3.Text = "Sort Option:"
        Me.QssLabel3.WillDrawBorder = True
        '
        'QssLabel1
        '
        Me.QssLabel1.AutoSize = True
        Me.QssLabel1.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel1.BorderWidth = CType(1.3!, Single)
        Me.QssLabel1.Location = New System.Drawing.Point(317, 116)
        Me.QssLabel1.Name = "QssLabel1"
        Me.QssLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel1.Size = New System.Drawing.Size(180, 13)
        Me.QssLabel1.TabIndex = 186
        Me.QssLabel1.Text = "(0=no mask, 1-9=mask, L/R=ExtRef)"
        Me.QssLabel1.WillDrawBorder = True
        '
        'cboTerminated
        '
        Me.cboTerminated.AssociateLabel = Nothing
        Me.cboTerminated.AssociateLabelAutoSize = False
        Me.cboTerminated.AssociateLabelHighlightOnFocus = False
        Me.cboTerminated.AssociateLabelPadding = 0
        Me.cboTerminated.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.cboTerminated.AssociateLabelText = Nothing
        Me.cboTerminated.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cboTerminated.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboTerminated.BackColor = System.Drawing.Color.White
        Me.cboTerminated.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.cboTerminated.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTerminated.Editable = True
        Me.cboTerminated.FormattingEnabled = True
        Me.cboTerminated.GrowOnGotFocus = False
        Me.cboTerminated.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.None
        Me.cboTerminated.HasAssociateLabel = False
        Me.cboTerminated.IsMasterFile = False
        Me.cboTerminated.Items.AddRange(New Object() {"L - Leave group", "A - Alpha"})
        Me.cboTerminated.Location = New System.Drawing.Point(168, 140)
        Me.cboTerminated.Name = "cboTerminated"
        Me.cboTerminated.Size = New System.Drawing.Size(138, 21)
        Me.cboTerminated.TabIndex = 4
        '
        'QssLabel2
        '
        Me.QssLabel2.AutoSize = True
        Me.QssLabel2.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel2.BorderWidth = CType(1.3!, Single)
        Me.QssLabel2.Location = New System.Drawing.Point(61, 143)
        Me.QssLabel2.Name = "QssLabel2"
        Me.QssLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel2.Size = New System.Drawing.Size(101, 13)
        Me.QssLabel2.TabIndex = 188
        Me.QssLabel2.Text = "Include Terminated:"
        Me.QssLabel2.WillDrawBorder = True
        '
        'dtpTermDate
        '
        Me.dtpTermDate.AssociateLabel = Nothing
        Me.dtpTermDate.AssociateLabelAutoSize = False
        Me.dtpTermDate.AssociateLabelHighlightOnFocus = False
        Me.dtpTermDate.AssociateLabelPadding = 0
        Me.dtpTermDate.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.dtpTermDate.AssociateLabelText = Nothing
        Me.dtpTermDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.dtpTermDate.ChangeBackColorOnFocus = True
        Me.dtpTermDate.CustomFormat = "MM/dd/yyyy"
        Me.dtpTermDate.DateOnError = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSDateOnErrorSpecs.CurrentDate
        Me.dtpTermDate.DateOnScreen = New Date(2008, 11, 24, 0, 0, 0, 0)
        Me.dtpTermDate.DateTimeFormat = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSDateTimeFormat.DateOnly
        Me.dtpTermDate.Editable = True
        Me.dtpTermDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTermDate.HasAssociateLabel = False
        Me.dtpTermDate.Location = New System.Drawing.Point(398, 141)
        Me.dtpTermDate.Name = "dtpTermDate"
        Me.dtpTermDate.Size = New System.Drawing.Size(94, 20)
        Me.dtpTermDate.Style = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSDatePickerStyle.Combo
        Me.dtpTermDate.TabIndex = 5
        Me.dtpTermDate.TabStop = False
        Me.dtpTermDate.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'QssLabel23
        '
        Me.QssLabel23.AutoSize = True
        Me.QssLabel23.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel23.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel23.BorderWidth = CType(1.3!, Single)
        Me.QssLabel23.Location = New System.Drawing.Point(317, 143)
        Me.QssLabel23.Name = "QssLabel23"
        Me.QssLabel23.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel23.Size = New System.Drawing.Size(75, 13)
        Me.QssLabel23.TabIndex = 247
        Me.QssLabel23.Text = "Termiate date:"
        Me.QssLabel23.WillDrawBorder = True
        '
        'BtnBargUnit
        '
        Me.BtnBargUnit.Location = New System.Drawing.Point(136, 163)
        Me.BtnBargUnit.Name = "BtnBargUnit"
        Me.BtnBargUnit.Size = New System.Drawing.Size(26, 26)
        Me.BtnBargUnit.TabIndex = 46
        Me.BtnBargUnit.TabStop = False
        Me.BtnBargUnit.UseVisualStyleBackColor = True
        '
        'TxtBU10
        '
        Me.TxtBU10.AllowNegativeNumbers = False
        Me.TxtBU10.AssociateLabel = Nothing
        Me.TxtBU10.AssociateLabelAutoSize = False
        Me.TxtBU10.AssociateLabelHighlightOnFocus = False
        Me.TxtBU10.AssociateLabelPadding = 0
        Me.TxtBU10.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.TxtBU10.AssociateLabelText = Nothing
        Me.TxtBU10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtBU10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtBU10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtBU10.ChangeBackColorOnFocus = True
        Me.TxtBU10.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Numeric
        Me.TxtBU10.Editable = True
        Me.TxtBU10.EnforceLowerCase = False
        Me.TxtBU10.EnforceNormalCase = False
        Me.TxtBU10.EnforceUpperCase = False
        Me.TxtBU10.HasAssociateLabel = False
        Me.TxtBU10.Location = New System.Drawing.Point(465, 167)
        Me.TxtBU10.MaxLength = 2
        Me.TxtBU10.MoneyPrecision = 2
        Me.TxtBU10.Name = "TxtBU10"
        Me.TxtBU10.Size = New System.Drawing.Size(27, 20)
        Me.TxtBU10.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtBU10.StripTabsFromClipboardText = True
        Me.TxtBU10.TabIndex = 15
        '
        'TxtBU9
        '
        Me.TxtBU9.AllowNegativeNumbers = False
        Me.TxtBU9.AssociateLabel = Nothing
        Me.TxtBU9.AssociateLabelAutoSize = False
        Me.TxtBU9.AssociateLabelHighlightOnFocus = False
        Me.TxtBU9.AssociateLabelPadding = 0
        Me.TxtBU9.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.TxtBU9.AssociateLabelText = Nothing
        Me.TxtBU9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtBU9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtBU9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtBU9.ChangeBackColorOnFocus = True
        Me.TxtBU9.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Numeric
        Me.TxtBU9.Editable = True
        Me.TxtBU9.EnforceLowerCase = False
        Me.TxtBU9.EnforceNormalCase = False
        Me.TxtBU9.EnforceUpperCase = False
        Me.TxtBU9.HasAssociateLabel = False
        Me.TxtBU9.Location = New System.Drawing.Point(432, 167)
        Me.TxtBU9.MaxLength = 2
        Me.TxtBU9.MoneyPrecision = 2
        Me.TxtBU9.Name = "TxtBU9"
        Me.TxtBU9.Size = New System.Drawing.Size(27, 20)
        Me.TxtBU9.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtBU9.StripTabsFromClipboardText = True
        Me.TxtBU9.TabIndex = 14
        '
        'TxtBU8
        '
        Me.TxtBU8.AllowNegativeNumbers = False
        Me.TxtBU8.AssociateLabel = Nothing
        Me.TxtBU8.AssociateLabelAutoSize = False
        Me.TxtBU8.AssociateLabelHighlightOnFocus = False
        Me.TxtBU8.AssociateLabelPadding = 0
        Me.TxtBU8.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.TxtBU8.AssociateLabelText = Nothing
        Me.TxtBU8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtBU8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtBU8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtBU8.ChangeBackColorOnFocus = True
        Me.TxtBU8.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Numeric
        Me.TxtBU8.Editable = True
        Me.TxtBU8.EnforceLowerCase = False
        Me.TxtBU8.EnforceNormalCase = False
        Me.TxtBU8.EnforceUpperCase = False
        Me.TxtBU8.HasAssociateLabel = False
        Me.TxtBU8.Location = New System.Drawing.Point(399, 167)
        Me.TxtBU8.MaxLength = 2
        Me.TxtBU8.MoneyPrecision = 2
        Me.TxtBU8.Name = "TxtBU8"
        Me.TxtBU8.Size = New System.Drawing.Size(27, 20)
        Me.TxtBU8.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtBU8.StripTabsFromClipboardText = True
        Me.TxtBU8.TabIndex = 13
        '
        'TxtBU7
        '
        Me.TxtBU7.AllowNegativeNumbers = False
        Me.TxtBU7.AssociateLabel = Nothing
        Me.TxtBU7.AssociateLabelAutoSize = False
        Me.TxtBU7.AssociateLabelHighlightOnFocus = False
        Me.TxtBU7.AssociateLabelPadding = 0
        Me.TxtBU7.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.TxtBU7.AssociateLabelText = Nothing
        Me.TxtBU7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtBU7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtBU7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtBU7.ChangeBackColorOnFocus = True
        Me.TxtBU7.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Numeric
        Me.TxtBU7.Editable = True
        Me.TxtBU7.EnforceLowerCase = False
        Me.TxtBU7.EnforceNormalCase = False
        Me.TxtBU7.EnforceUpperCase = False
        Me.TxtBU7.HasAssociateLabel = False
        Me.TxtBU7.Location = New System.Drawing.Point(366, 167)
        Me.TxtBU7.MaxLength = 2
        Me.TxtBU7.MoneyPrecision = 2
        Me.TxtBU7.Name = "TxtBU7"
        Me.TxtBU7.Size = New System.Drawing.Size(27, 20)
        Me.TxtBU7.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtBU7.StripTabsFromClipboardText = True
        Me.TxtBU7.TabIndex = 12
        '
        'TxtBU6
        '
        Me.TxtBU6.AllowNegativeNumbers = False
        Me.TxtBU6.AssociateLabel = Nothing
        Me.TxtBU6.AssociateLabelAutoSize = False
        Me.TxtBU6.AssociateLabelHighlightOnFocus = False
        Me.TxtBU6.AssociateLabelPadding = 0
        Me.TxtBU6.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.TxtBU6.AssociateLabelText = Nothing
        Me.TxtBU6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtBU6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtBU6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtBU6.ChangeBackColorOnFocus = True
        Me.TxtBU6.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Numeric
        Me.TxtBU6.Editable = True
        Me.TxtBU6.EnforceLowerCase = False
        Me.TxtBU6.EnforceNormalCase = False
        Me.TxtBU6.EnforceUpperCase = False
        Me.TxtBU6.HasAssociateLabel = False
        Me.TxtBU6.Location = New System.Drawing.Point(333, 167)
        Me.TxtBU6.MaxLength = 2
        Me.TxtBU6.MoneyPrecision = 2
        Me.TxtBU6.Name = "TxtBU6"
        Me.TxtBU6.Size = New System.Drawing.Size(27, 20)
        Me.TxtBU6.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtBU6.StripTabsFromClipboardText = True
        Me.TxtBU6.TabIndex = 11
        '
        'TxtBU5
        '
        Me.TxtBU5.AllowNegativeNumbers = False
        Me.TxtBU5.AssociateLabel = Nothing
        Me.TxtBU5.AssociateLabelAutoSize = False
        Me.TxtBU5.AssociateLabelHighlightOnFocus = False
        Me.TxtBU5.AssociateLabelPadding = 0
        Me.TxtBU5.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.TxtBU5.AssociateLabelText = Nothing
        Me.TxtBU5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtBU5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtBU5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtBU5.ChangeBackColorOnFocus = True
        Me.TxtBU5.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Numeric
        Me.TxtBU5.Editable = True
        Me.TxtBU5.EnforceLowerCase = False
        Me.TxtBU5.EnforceNormalCase = False
        Me.TxtBU5.EnforceUpperCase = False
        Me.TxtBU5.HasAssociateLabel = False
        Me.TxtBU5.Location = New System.Drawing.Point(300, 167)
        Me.TxtBU5.MaxLength = 2
        Me.TxtBU5.MoneyPrecision = 2
        Me.TxtBU5.Name = "TxtBU5"
        Me.TxtBU5.Size = New System.Drawing.Size(27, 20)
        Me.TxtBU5.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtBU5.StripTabsFromClipboardText = True
        Me.TxtBU5.TabIndex = 10
        '
        'TxtBU4
        '
        Me.TxtBU4.AllowNegativeNumbers = False
        Me.TxtBU4.AssociateLabel = Nothing
        Me.TxtBU4.AssociateLabelAutoSize = False
        Me.TxtBU4.AssociateLabelHighlightOnFocus = False
        Me.TxtBU4.AssociateLabelPadding = 0
        Me.TxtBU4.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.TxtBU4.AssociateLabelText = Nothing
        Me.TxtBU4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtBU4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtBU4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtBU4.ChangeBackColorOnFocus = True
        Me.TxtBU4.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Numeric
        Me.TxtBU4.Editable = True
        Me.TxtBU4.EnforceLowerCase = False
        Me.TxtBU4.EnforceNormalCase = False
        Me.TxtBU4.EnforceUpperCase = False
        Me.TxtBU4.HasAssociateLabel = False
        Me.TxtBU4.Location = New System.Drawing.Point(267, 167)
        Me.TxtBU4.MaxLength = 2
        Me.TxtBU4.MoneyPrecision = 2
        Me.TxtBU4.Name = "TxtBU4"
        Me.TxtBU4.Size = New System.Drawing.Size(27, 20)
        Me.TxtBU4.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtBU4.StripTabsFromClipboardText = True
        Me.TxtBU4.TabIndex = 9
        '
        'TxtBU3
        '
        Me.TxtBU3.AllowNegativeNumbers = False
        Me.TxtBU3.AssociateLabel = Nothing
        Me.TxtBU3.AssociateLabelAutoSize = False
        Me.TxtBU3.AssociateLabelHighlightOnFocus = False
        Me.TxtBU3.AssociateLabelPadding = 0
        Me.TxtBU3.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.TxtBU3.AssociateLabelText = Nothing
        Me.TxtBU3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtBU3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtBU3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtBU3.ChangeBackColorOnFocus = True
        Me.TxtBU3.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Numeric
        Me.TxtBU3.Editable = True
        Me.TxtBU3.EnforceLowerCase = False
        Me.TxtBU3.EnforceNormalCase = False
        Me.TxtBU3.EnforceUpperCase = False
        Me.TxtBU3.HasAssociateLabel = False
        Me.TxtBU3.Location = New System.Drawing.Point(234, 167)
        Me.TxtBU3.MaxLength = 2
        Me.TxtBU3.MoneyPrecision = 2
        Me.TxtBU3.Name = "TxtBU3"
        Me.TxtBU3.Size = New System.Drawing.Size(27, 20)
        Me.TxtBU3.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtBU3.StripTabsFromClipboardText = True
        Me.TxtBU3.TabIndex = 8
        '
        'TxtBU2
        '
        Me.TxtBU2.AllowNegativeNumbers = False
        Me.TxtBU2.AssociateLabel = Nothing
        Me.TxtBU2.AssociateLabelAutoSize = False
        Me.TxtBU2.AssociateLabelHighlightOnFocus = False
        Me.TxtBU2.AssociateLabelPadding = 0
        Me.TxtBU2.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.TxtBU2.AssociateLabelText = Nothing
        Me.TxtBU2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtBU2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtBU2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtBU2.ChangeBackColorOnFocus = True
        Me.TxtBU2.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Numeric
        Me.TxtBU2.Editable = True
        Me.TxtBU2.EnforceLowerCase = False
        Me.TxtBU2.EnforceNormalCase = False
        Me.TxtBU2.EnforceUpperCase = False
        Me.TxtBU2.HasAssociateLabel = False
        Me.TxtBU2.Location = New System.Drawing.Point(201, 167)
        Me.TxtBU2.MaxLength = 2
        Me.TxtBU2.MoneyPrecision = 2
        Me.TxtBU2.Name = "TxtBU2"
        Me.TxtBU2.Size = New System.Drawing.Size(27, 20)
        Me.TxtBU2.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtBU2.StripTabsFromClipboardText = True
        Me.TxtBU2.TabIndex = 7
        '
        'TxtBU1
        '
        Me.TxtBU1.AllowNegativeNumbers = False
        Me.TxtBU1.AssociateLabel = Nothing
        Me.TxtBU1.AssociateLabelAutoSize = False
        Me.TxtBU1.AssociateLabelHighlightOnFocus = False
        Me.TxtBU1.AssociateLabelPadding = 0
        Me.TxtBU1.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.TxtBU1.AssociateLabelText = Nothing
        Me.TxtBU1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtBU1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtBU1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtBU1.ChangeBackColorOnFocus = True
        Me.TxtBU1.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Numeric
        Me.TxtBU1.Editable = True
        Me.TxtBU1.EnforceLowerCase = False
        Me.TxtBU1.EnforceNormalCase = False
        Me.TxtBU1.EnforceUpperCase = False
        Me.TxtBU1.HasAssociateLabel = False
        Me.TxtBU1.Location = New System.Drawing.Point(168, 167)
        Me.TxtBU1.MaxLength = 2
        Me.TxtBU1.MoneyPrecision = 2
        Me.TxtBU1.Name = "TxtBU1"
        Me.TxtBU1.Size = New System.Drawing.Size(27, 20)
        Me.TxtBU1.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtBU1.StripTabsFromClipboardText = True
        Me.TxtBU1.TabIndex = 6
        '
        'QssLabel4
        '
        Me.QssLabel4.AutoSize = True
        Me.QssLabel4.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel4.BorderWidth = CType(1.3!, Single)
        Me.QssLabel4.Location = New System.Drawing.Point(48, 170)
        Me.QssLabel4.Name = "QssLabel4"
        Me.QssLabel4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel4.Size = New System.Drawing.Size(82, 13)
        Me.QssLabel4.TabIndex = 324
        Me.QssLabel4.Text = "Bargaining Unit:"
        Me.QssLabel4.WillDrawBorder = True
        '
        'BtnReportCode
        '
        Me.BtnReportCode.Location = New System.Drawing.Point(136, 189)
        Me.BtnReportCode.Name = "BtnReportCode"
        Me.BtnReportCode.Size = New System.Drawing.Size(26, 26)
        Me.BtnReportCode.TabIndex = 47
        Me.BtnReportCode.TabStop = False
        Me.BtnReportCode.UseVisualStyleBackColor = True
        '
        'TxtRC10
        '
        Me.TxtRC10.AllowNegativeNumbers = False
        Me.TxtRC10.AssociateLabel = Nothing
        Me.TxtRC10.AssociateLabelAutoSize = False
        Me.TxtRC10.AssociateLabelHighlightOnFocus = False
        Me.TxtRC10.AssociateLabelPadding = 0
        Me.TxtRC10.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.TxtRC10.AssociateLabelText = Nothing
        Me.TxtRC10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtRC10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtRC10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtRC10.ChangeBackColorOnFocus = True
        Me.TxtRC10.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Numeric
        Me.TxtRC10.Editable = True
        Me.TxtRC10.EnforceLowerCase = False
        Me.TxtRC10.EnforceNormalCase = False
        Me.TxtRC10.EnforceUpperCase = False
        Me.TxtRC10.HasAssociateLabel = False
        Me.TxtRC10.Location = New System.Drawing.Point(465, 193)
        Me.TxtRC10.MaxLength = 2
        Me.TxtRC10.MoneyPrecision = 2
        Me.TxtRC10.Name = "TxtRC10"
        Me.TxtRC10.Size = New System.Drawing.Size(27, 20)
        Me.TxtRC10.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtRC10.StripTabsFromClipboardText = True
        Me.TxtRC10.TabIndex = 25
        '
        'TxtRC9
        '
        Me.TxtRC9.AllowNegativeNumbers = False
        Me.TxtRC9.AssociateLabel = Nothing
        Me.TxtRC9.AssociateLabelAutoSize = False
        Me.TxtRC9.AssociateLabelHighlightOnFocus = False
        Me.TxtRC9.AssociateLabelPadding = 0
        Me.TxtRC9.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.TxtRC9.AssociateLabelText = Nothing
        Me.TxtRC9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtRC9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtRC9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtRC9.ChangeBackColorOnFocus = True
        Me.TxtRC9.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Numeric
        Me.TxtRC9.Editable = True
        Me.TxtRC9.EnforceLowerCase = False
        Me.TxtRC9.EnforceNormalCase = False
        Me.TxtRC9.EnforceUpperCase = False
        Me.TxtRC9.HasAssociateLabel = False
        Me.TxtRC9.Location = New System.Drawing.Point(432, 193)
        Me.TxtRC9.MaxLength = 2
        Me.TxtRC9.MoneyPrecision = 2
        Me.TxtRC9.Name = "TxtRC9"
        Me.TxtRC9.Size = New System.Drawing.Size(27, 20)
        Me.TxtRC9.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtRC9.StripTabsFromClipboardText = True
        Me.TxtRC9.TabIndex = 24
        '
        'TxtRC8
        '
        Me.TxtRC8.AllowNegativeNumbers = False
        Me.TxtRC8.AssociateLabel = Nothing
        Me.TxtRC8.AssociateLabelAutoSize = False
        Me.TxtRC8.AssociateLabelHighlightOnFocus = False
        Me.TxtRC8.AssociateLabelPadding = 0
        Me.TxtRC8.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.TxtRC8.AssociateLabelText = Nothing
        Me.TxtRC8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtRC8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtRC8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtRC8.ChangeBackColorOnFocus = True
        Me.TxtRC8.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Numeric
        Me.TxtRC8.Editable = True
        Me.TxtRC8.EnforceLowerCase = False
        Me.TxtRC8.EnforceNormalCase = False
        Me.TxtRC8.EnforceUpperCase = False
        Me.TxtRC8.HasAssociateLabel = False
        Me.TxtRC8.Location = New System.Drawing.Point(399, 193)
        Me.TxtRC8.MaxLength = 2
        Me.TxtRC8.MoneyPrecision = 2
        Me.TxtRC8.Name = "TxtRC8"
        Me.TxtRC8.Size = New System.Drawing.Size(27, 20)
        Me.TxtRC8.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtRC8.StripTabsFromClipboardText = True
        Me.TxtRC8.TabIndex = 23
        '
        'TxtRC7
        '
        Me.TxtRC7.AllowNegativeNumbers = False
        Me.TxtRC7.AssociateLabel = Nothing
        Me.TxtRC7.AssociateLabelAutoSize = False
        Me.TxtRC7.AssociateLabelHighlightOnFocus = False
        Me.TxtRC7.AssociateLabelPadding = 0
        Me.TxtRC7.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.TxtRC7.AssociateLabelText = Nothing
        Me.TxtRC7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtRC7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtRC7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtRC7.ChangeBackColorOnFocus = True
        Me.TxtRC7.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Numeric
        Me.TxtRC7.Editable = True
        Me.TxtRC7.EnforceLowerCase = False
        Me.TxtRC7.EnforceNormalCase = False
        Me.TxtRC7.EnforceUpperCase = False
        Me.TxtRC7.HasAssociateLabel = False
        Me.TxtRC7.Location = New System.Drawing.Point(366, 193)
        Me.TxtRC7.MaxLength = 2
        Me.TxtRC7.MoneyPrecision = 2
        Me.TxtRC7.Name = "TxtRC7"
        Me.TxtRC7.Size = New System.Drawing.Size(27, 20)
        Me.TxtRC7.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtRC7.StripTabsFromClipboardText = True
        Me.TxtRC7.TabIndex = 22
        '
        'TxtRC6
        '
        Me.TxtRC6.AllowNegativeNumbers = False
        Me.TxtRC6.AssociateLabel = Nothing
        Me.TxtRC6.AssociateLabelAutoSize = False
        Me.TxtRC6.AssociateLabelHighlightOnFocus = False
        Me.TxtRC6.AssociateLabelPadding = 0
        Me.TxtRC6.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.TxtRC6.AssociateLabelText = Nothing
        Me.TxtRC6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtRC6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtRC6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtRC6.ChangeBackColorOnFocus = True
        Me.TxtRC6.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Numeric
        Me.TxtRC6.Editable = True
        Me.TxtRC6.EnforceLowerCase = False
        Me.TxtRC6.EnforceNormalCase = False
        Me.TxtRC6.EnforceUpperCase = False
        Me.TxtRC6.HasAssociateLabel = False
        Me.TxtRC6.Location = New System.Drawing.Point(333, 193)
        Me.TxtRC6.MaxLength = 2
        Me.TxtRC6.MoneyPrecision = 2
        Me.TxtRC6.Name = "TxtRC6"
        Me.TxtRC6.Size = New System.Drawing.Size(27, 20)
        Me.TxtRC6.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtRC6.StripTabsFromClipboardText = True
        Me.TxtRC6.TabIndex = 21
        '
        'TxtRC5
        '
        Me.TxtRC5.AllowNegativeNumbers = False
        Me.TxtRC5.AssociateLabel = Nothing
        Me.TxtRC5.AssociateLabelAutoSize = False
        Me.TxtRC5.AssociateLabelHighlightOnFocus = False
        Me.TxtRC5.AssociateLabelPadding = 0
        Me.TxtRC5.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.TxtRC5.AssociateLabelText = Nothing
        Me.TxtRC5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtRC5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtRC5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtRC5.ChangeBackColorOnFocus = True
        Me.TxtRC5.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Numeric
        Me.TxtRC5.Editable = True
        Me.TxtRC5.EnforceLowerCase = False
        Me.TxtRC5.EnforceNormalCase = False
        Me.TxtRC5.EnforceUpperCase = False
        Me.TxtRC5.HasAssociateLabel = False
        Me.TxtRC5.Location = New System.Drawing.Point(300, 193)
        Me.TxtRC5.MaxLength = 2
        Me.TxtRC5.MoneyPrecision = 2
        Me.TxtRC5.Name = "TxtRC5"
        Me.TxtRC5.Size = New System.Drawing.Size(27, 20)
        Me.TxtRC5.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtRC5.StripTabsFromClipboardText = True
        Me.TxtRC5.TabIndex = 20
        '
        'TxtRC4
        '
        Me.TxtRC4.AllowNegativeNumbers = False
        Me.TxtRC4.AssociateLabel = Nothing
        Me.TxtRC4.AssociateLabelAutoSize = False
        Me.TxtRC4.AssociateLabelHighlightOnFocus = False
        Me.TxtRC4.AssociateLabelPadding = 0
        Me.TxtRC4.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.TxtRC4.AssociateLabelText = Nothing
        Me.TxtRC4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtRC4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtRC4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtRC4.ChangeBackColorOnFocus = True
        Me.TxtRC4.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Numeric
        Me.TxtRC4.Editable = True
        Me.TxtRC4.EnforceLowerCase = False
        Me.TxtRC4.EnforceNormalCase = False
        Me.TxtRC4.EnforceUpperCase = False
        Me.TxtRC4.HasAssociateLabel = False
        Me.TxtRC4.Location = New System.Drawing.Point(267, 193)
        Me.TxtRC4.MaxLength = 2
        Me.TxtRC4.MoneyPrecision = 2
        Me.TxtRC4.Name = "TxtRC4"
        Me.TxtRC4.Size = New System.Drawing.Size(27, 20)
        Me.TxtRC4.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtRC4.StripTabsFromClipboardText = True
        Me.TxtRC4.TabIndex = 19
        '
        'TxtRC3
        '
        Me.TxtRC3.AllowNegativeNumbers = False
        Me.TxtRC3.AssociateLabel = Nothing
        Me.TxtRC3.AssociateLabelAutoSize = False
        Me.TxtRC3.AssociateLabelHighlightOnFocus = False
        Me.TxtRC3.AssociateLabelPadding = 0
        Me.TxtRC3.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.TxtRC3.AssociateLabelText = Nothing
        Me.TxtRC3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtRC3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtRC3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtRC3.ChangeBackColorOnFocus = True
        Me.TxtRC3.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Numeric
        Me.TxtRC3.Editable = True
        Me.TxtRC3.EnforceLowerCase = False
        Me.TxtRC3.EnforceNormalCase = False
        Me.TxtRC3.EnforceUpperCase = False
        Me.TxtRC3.HasAssociateLabel = False
        Me.TxtRC3.Location = New System.Drawing.Point(234, 193)
        Me.TxtRC3.MaxLength = 2
        Me.TxtRC3.MoneyPrecision = 2
        Me.TxtRC3.Name = "TxtRC3"
        Me.TxtRC3.Size = New System.Drawing.Size(27, 20)
        Me.TxtRC3.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtRC3.StripTabsFromClipboardText = True
        Me.TxtRC3.TabIndex = 18
        '
        'TxtRC2
        '
        Me.TxtRC2.AllowNegativeNumbers = False
        Me.TxtRC2.AssociateLabel = Nothing
        Me.TxtRC2.AssociateLabelAutoSize = False
        Me.TxtRC2.AssociateLabelHighlightOnFocus = False
        Me.TxtRC2.AssociateLabelPadding = 0
        Me.TxtRC2.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.TxtRC2.AssociateLabelText = Nothing
        Me.TxtRC2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtRC2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtRC2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtRC2.ChangeBackColorOnFocus = True
        Me.TxtRC2.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Numeric
        Me.TxtRC2.Editable = True
        Me.TxtRC2.EnforceLowerCase = False
        Me.TxtRC2.EnforceNormalCase = False
        Me.TxtRC2.EnforceUpperCase = False
        Me.TxtRC2.HasAssociateLabel = False
        Me.TxtRC2.Location = New System.Drawing.Point(201, 193)
        Me.TxtRC2.MaxLength = 2
        Me.TxtRC2.MoneyPrecision = 2
        Me.TxtRC2.Name = "TxtRC2"
        Me.TxtRC2.Size = New System.Drawing.Size(27, 20)
        Me.TxtRC2.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtRC2.StripTabsFromClipboardText = True
        Me.TxtRC2.TabIndex = 17
        '
        'TxtRC1
        '
        Me.TxtRC1.AllowNegativeNumbers = False
        Me.TxtRC1.AssociateLabel = Nothing
        Me.TxtRC1.AssociateLabelAutoSize = False
        Me.TxtRC1.AssociateLabelHighlightOnFocus = False
        Me.TxtRC1.AssociateLabelPadding = 0
        Me.TxtRC1.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.TxtRC1.AssociateLabelText = Nothing
        Me.TxtRC1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtRC1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtRC1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtRC1.ChangeBackColorOnFocus = True
        Me.TxtRC1.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Numeric
        Me.TxtRC1.Editable = True
        Me.TxtRC1.EnforceLowerCase = False
        Me.TxtRC1.EnforceNormalCase = False
        Me.TxtRC1.EnforceUpperCase = False
        Me.TxtRC1.HasAssociateLabel = False
        Me.TxtRC1.Location = New System.Drawing.Point(168, 193)
        Me.TxtRC1.MaxLength = 2
        Me.TxtRC1.MoneyPrecision = 2
        Me.TxtRC1.Name = "TxtRC1"
        Me.TxtRC1.Size = New System.Drawing.Size(27, 20)
        Me.TxtRC1.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtRC1.StripTabsFromClipboardText = True
        Me.TxtRC1.TabIndex = 16
        '
        'QssLabel6
        '
        Me.QssLabel6.AutoSize = True
        Me.QssLabel6.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel6.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel6.BorderWidth = CType(1.3!, Single)
        Me.QssLabel6.Location = New System.Drawing.Point(55, 196)
        Me.QssLabel6.Name = "QssLabel6"
        Me.QssLabel6.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel6.Size = New System.Drawing.Size(75, 13)
        Me.QssLabel6.TabIndex = 336
        Me.QssLabel6.Text = "Report Codes:"
        Me.QssLabel6.WillDrawBorder = True
        '
        'BtnPayLocation
        '
        Me.BtnPayLocation.Location = New System.Drawing.Point(136, 241)
        Me.BtnPayLocation.Name = "BtnPayLocation"
        Me.BtnPayLocation.Size = New System.Drawing.Size(26, 26)
        Me.BtnPayLocation.TabIndex = 49
        Me.BtnPayLocation.UseVisualStyleBackColor = True
        '
        'qlblPayLocation
        '
        Me.qlblPayLocation.AutoSize = True
        Me.qlblPayLocation.BorderColor = System.Drawing.Color.Blue
        Me.qlblPayLocation.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblPayLocation.BorderWidth = CType(1.3!, Single)
        Me.qlblPayLocation.Location = New System.Drawing.Point(58, 248)
        Me.qlblPayLocation.Name = "qlblPayLocation"
        Me.qlblPayLocation.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblPayLocation.Size = New System.Drawing.Size(72, 13)
        Me.qlblPayLocation.TabIndex = 341
        Me.qlblPayLocation.Text = "Pay Location:"
        Me.qlblPayLocation.WillDrawBorder = True
        '
        'TxtPL1
        '
        Me.TxtPL1.AllowNegativeNumbers = False
        Me.TxtPL1.AssociateLabel = Nothing
        Me.TxtPL1.AssociateLabelAutoSize = False
        Me.TxtPL1.AssociateLabelHighlightOnFocus = False
        Me.TxtPL1.AssociateLabelPadding = 0
        Me.TxtPL1.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.TxtPL1.AssociateLabelText = Nothing
        Me.TxtPL1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtPL1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtPL1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtPL1.ChangeBackColorOnFocus = True
        Me.TxtPL1.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Numeric
        Me.TxtPL1.Editable = True
        Me.TxtPL1.EnforceLowerCase = False
        Me.TxtPL1.EnforceNormalCase = False
        Me.TxtPL1.EnforceUpperCase = False
        Me.TxtPL1.HasAssociateLabel = False
        Me.TxtPL1.Location = New System.Drawing.Point(168, 245)
        Me.TxtPL1.MaxLength = 4
        Me.TxtPL1.MoneyPrecision = 2
        Me.TxtPL1.Name = "TxtPL1"
        Me.TxtPL1.Size = New System.Drawing.Size(38, 20)
        Me.TxtPL1.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtPL1.StripTabsFromClipboardText = True
        Me.TxtPL1.TabIndex = 36
        '
        'TxtPL2
        '
        Me.TxtPL2.AllowNegativeNumbers = False
        Me.TxtPL2.AssociateLabel = Nothing
        Me.TxtPL2.AssociateLabelAutoSize = False
        Me.TxtPL2.AssociateLabelHighlightOnFocus = False
        Me.TxtPL2.AssociateLabelPadding = 0
        Me.TxtPL2.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.TxtPL2.AssociateLabelText = Nothing
        Me.TxtPL2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtPL2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtPL2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtPL2.ChangeBackColorOnFocus = True
        Me.TxtPL2.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Numeric
        Me.TxtPL2.Editable = True
        Me.TxtPL2.EnforceLowerCase = False
        Me.TxtPL2.EnforceNormalCase = False
        Me.TxtPL2.EnforceUpperCase = False
        Me.TxtPL2.HasAssociateLabel = False
        Me.TxtPL2.Location = New System.Drawing.Point(212, 245)
        Me.TxtPL2.MaxLength = 4
        Me.TxtPL2.MoneyPrecision = 2
        Me.TxtPL2.Name = "TxtPL2"
        Me.TxtPL2.Size = New System.Drawing.Size(38, 20)
        Me.TxtPL2.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtPL2.StripTabsFromClipboardText = True
        Me.TxtPL2.TabIndex = 37
        '
        'TxtPL3
        '
        Me.TxtPL3.AllowNegativeNumbers = False
        Me.TxtPL3.AssociateLabel = Nothing
        Me.TxtPL3.AssociateLabelAutoSize = False
        Me.TxtPL3.AssociateLabelHighlightOnFocus = False
        Me.TxtPL3.AssociateLabelPadding = 0
        Me.TxtPL3.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.TxtPL3.AssociateLabelText = Nothing
        Me.TxtPL3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtPL3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtPL3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtPL3.ChangeBackColorOnFocus = True
        Me.TxtPL3.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Numeric
        Me.TxtPL3.Editable = True
        Me.TxtPL3.EnforceLowerCase = False
        Me.TxtPL3.EnforceNormalCase = False
        Me.TxtPL3.EnforceUpperCase = False
        Me.TxtPL3.HasAssociateLabel = False
        Me.TxtPL3.Location = New System.Drawing.Point(256, 245)
        Me.TxtPL3.MaxLength = 4
        Me.TxtPL3.MoneyPrecision = 2
        Me.TxtPL3.Name = "TxtPL3"
        Me.TxtPL3.Size = New System.Drawing.Size(38, 20)
        Me.TxtPL3.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtPL3.StripTabsFromClipboardText = True
        Me.TxtPL3.TabIndex = 38
        '
        'TxtPL4
        '
        Me.TxtPL4.AllowNegativeNumbers = False
        Me.TxtPL4.AssociateLabel = Nothing
        Me.TxtPL4.AssociateLabelAutoSize = False
        Me.TxtPL4.AssociateLabelHighlightOnFocus = False
        Me.TxtPL4.AssociateLabelPadding = 0
        Me.TxtPL4.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.TxtPL4.AssociateLabelText = Nothing
        Me.TxtPL4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtPL4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtPL4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtPL4.ChangeBackColorOnFocus = True
        Me.TxtPL4.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Numeric
        Me.TxtPL4.Editable = True
        Me.TxtPL4.EnforceLowerCase = False
        Me.TxtPL4.EnforceNormalCase = False
        Me.TxtPL4.EnforceUpperCase = False
        Me.TxtPL4.HasAssociateLabel = False
        Me.TxtPL4.Location = New System.Drawing.Point(300, 245)
        Me.TxtPL4.MaxLength = 4
        Me.TxtPL4.MoneyPrecision = 2
        Me.TxtPL4.Name = "TxtPL4"
        Me.TxtPL4.Size = New System.Drawing.Size(38, 20)
        Me.TxtPL4.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtPL4.StripTabsFromClipboardText = True
        Me.TxtPL4.TabIndex = 39
        '
        'TxtPL5
        '
        Me.TxtPL5.AllowNegativeNumbers = False
        Me.TxtPL5.AssociateLabel = Nothing
        Me.TxtPL5.AssociateLabelAutoSize = False
        Me.TxtPL5.AssociateLabelHighlightOnFocus = False
        Me.TxtPL5.AssociateLabelPadding = 0
        Me.TxtPL5.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.TxtPL5.AssociateLabelText = Nothing
        Me.TxtPL5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtPL5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtPL5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtPL5.ChangeBackColorOnFocus = True
        Me.TxtPL5.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Numeric
        Me.TxtPL5.Editable = True
        Me.TxtPL5.EnforceLowerCase = False
        Me.TxtPL5.EnforceNormalCase = False
        Me.TxtPL5.EnforceUpperCase = False
        Me.TxtPL5.HasAssociateLabel = False
        Me.TxtPL5.Location = New System.Drawing.Point(344, 245)
        Me.TxtPL5.MaxLength = 4
        Me.TxtPL5.MoneyPrecision = 2
        Me.TxtPL5.Name = "TxtPL5"
        Me.TxtPL5.Size = New System.Drawing.Size(38, 20)
        Me.TxtPL5.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtPL5.StripTabsFromClipboardText = True
        Me.TxtPL5.TabIndex = 40
        '
        'TxtPL6
        '
        Me.TxtPL6.AllowNegativeNumbers = False
        Me.TxtPL6.AssociateLabel = Nothing
        Me.TxtPL6.AssociateLabelAutoSize = False
        Me.TxtPL6.AssociateLabelHighlightOnFocus = False
        Me.TxtPL6.AssociateLabelPadding = 0
        Me.TxtPL6.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.TxtPL6.AssociateLabelText = Nothing
        Me.TxtPL6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtPL6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtPL6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtPL6.ChangeBackColorOnFocus = True
        Me.TxtPL6.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Numeric
        Me.TxtPL6.Editable = True
        Me.TxtPL6.EnforceLowerCase = False
        Me.TxtPL6.EnforceNormalCase = False
        Me.TxtPL6.EnforceUpperCase = False
        Me.TxtPL6.HasAssociateLabel = False
        Me.TxtPL6.Location = New System.Drawing.Point(388, 245)
        Me.TxtPL6.MaxLength = 4
        Me.TxtPL6.MoneyPrecision = 2
        Me.TxtPL6.Name = "TxtPL6"
        Me.TxtPL6.Size = New System.Drawing.Size(38, 20)
        Me.TxtPL6.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtPL6.StripTabsFromClipboardText = True
        Me.TxtPL6.TabIndex = 41
        '
        'TxtPL7
        '
        Me.TxtPL7.AllowNegativeNumbers = False
        Me.TxtPL7.AssociateLabel = Nothing
        Me.TxtPL7.AssociateLabelAutoSize = False
        Me.TxtPL7.AssociateLabelHighlightOnFocus = False
        Me.TxtPL7.AssociateLabelPadding = 0
        Me.TxtPL7.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.TxtPL7.AssociateLabelText = Nothing
        Me.TxtPL7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtPL7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtPL7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtPL7.ChangeBackColorOnFocus = True
        Me.TxtPL7.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Numeric
        Me.TxtPL7.Editable = True
        Me.TxtPL7.EnforceLowerCase = False
        Me.TxtPL7.EnforceNormalCase = False
        Me.TxtPL7.EnforceUpperCase = False
        Me.TxtPL7.HasAssociateLabel = False
        Me.TxtPL7.Location = New System.Drawing.Point(432, 245)
        Me.TxtPL7.MaxLength = 4
        Me.TxtPL7.MoneyPrecision = 2
        Me.TxtPL7.Name = "TxtPL7"
        Me.TxtPL7.Size = New System.Drawing.Size(38, 20)
        Me.TxtPL7.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtPL7.StripTabsFromClipboardText = True
        Me.TxtPL7.TabIndex = 42
        '
        'TxtPL8
        '
        Me.TxtPL8.AllowNegativeNumbers = False
        Me.TxtPL8.AssociateLabel = Nothing
        Me.TxtPL8.AssociateLabelAutoSize = False
        Me.TxtPL8.AssociateLabelHighlightOnFocus = False
        Me.TxtPL8.AssociateLabelPadding = 0
        Me.TxtPL8.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.TxtPL8.AssociateLabelText = Nothing
        Me.TxtPL8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtPL8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtPL8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtPL8.ChangeBackColorOnFocus = True
        Me.TxtPL8.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Numeric
        Me.TxtPL8.Editable = True
        Me.TxtPL8.EnforceLowerCase = False
        Me.TxtPL8.EnforceNormalCase = False
        Me.TxtPL8.EnforceUpperCase = False
        Me.TxtPL8.HasAssociateLabel = False
        Me.TxtPL8.Location = New System.Drawing.Point(476, 245)
        Me.TxtPL8.MaxLength = 4
        Me.TxtPL8.MoneyPrecision = 2
        Me.TxtPL8.Name = "TxtPL8"
        Me.TxtPL8.Size = New System.Drawing.Size(38, 20)
        Me.TxtPL8.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtPL8.StripTabsFromClipboardText = True
        Me.TxtPL8.TabIndex = 43
        '
        'TxtPL9
        '
        Me.TxtPL9.AllowNegativeNumbers = False
        Me.TxtPL9.AssociateLabel = Nothing
        Me.TxtPL9.AssociateLabelAutoSize = False
        Me.TxtPL9.AssociateLabelHighlightOnFocus = False
        Me.TxtPL9.AssociateLabelPadding = 0
        Me.TxtPL9.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.TxtPL9.AssociateLabelText = Nothing
        Me.TxtPL9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtPL9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtPL9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtPL9.ChangeBackColorOnFocus = True
        Me.TxtPL9.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Numeric
        Me.TxtPL9.Editable = True
        Me.TxtPL9.EnforceLowerCase = False
        Me.TxtPL9.EnforceNormalCase = False
        Me.TxtPL9.EnforceUpperCase = False
        Me.TxtPL9.HasAssociateLabel = False
        Me.TxtPL9.Location = New System.Drawing.Point(520, 245)
        Me.TxtPL9.MaxLength = 4
        Me.TxtPL9.MoneyPrecision = 2
        Me.TxtPL9.Name = "TxtPL9"
        Me.TxtPL9.Size = New System.Drawing.Size(38, 20)
        Me.TxtPL9.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtPL9.StripTabsFromClipboardText = True
        Me.TxtPL9.TabIndex = 44
        '
        'TxtPL10
        '
        Me.TxtPL10.AllowNegativeNumbers = False
        Me.TxtPL10.AssociateLabel = Nothing
        Me.TxtPL10.AssociateLabelAutoSize = False
        Me.TxtPL10.AssociateLabelHighlightOnFocus = False
        Me.TxtPL10.AssociateLabelPadding = 0
        Me.TxtPL10.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.TxtPL10.AssociateLabelText = Nothing
        Me.TxtPL10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtPL10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtPL10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtPL10.ChangeBackColorOnFocus = True
        Me.TxtPL10.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Numeric
        Me.TxtPL10.Editable = True
        Me.TxtPL10.EnforceLowerCase = False
        Me.TxtPL10.EnforceNormalCase = False
        Me.TxtPL10.EnforceUpperCase = False
        Me.TxtPL10.HasAssociateLabel = False
        Me.TxtPL10.Location = New System.Drawing.Point(564, 245)
        Me.TxtPL10.MaxLength = 4
        Me.TxtPL10.MoneyPrecision = 2
        Me.TxtPL10.Name = "TxtPL10"
        Me.TxtPL10.Size = New System.Drawing.Size(38, 20)
        Me.TxtPL10.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtPL10.StripTabsFromClipboardText = True
        Me.TxtPL10.TabIndex = 45
        '
        'TxtCG6
        '
        Me.TxtCG6.AllowNegativeNumbers = False
        Me.TxtCG6.AssociateLabel = Nothing
        Me.TxtCG6.AssociateLabelAutoSize = False
        Me.TxtCG6.AssociateLabelHighlightOnFocus = False
        Me.TxtCG6.AssociateLabelPadding = 0
        Me.TxtCG6.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.TxtCG6.AssociateLabelText = Nothing
        Me.TxtCG6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtCG6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtCG6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtCG6.ChangeBackColorOnFocus = True
        Me.TxtCG6.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.AlphaNumeric
        Me.TxtCG6.Editable = True
        Me.TxtCG6.EnforceLowerCase = False
        Me.TxtCG6.EnforceNormalCase = False
        Me.TxtCG6.EnforceUpperCase = False
        Me.TxtCG6.HasAssociateLabel = False
        Me.TxtCG6.Location = New System.Drawing.Point(388, 219)
        Me.TxtCG6.MaxLength = 4
        Me.TxtCG6.MoneyPrecision = 2
        Me.TxtCG6.Name = "TxtCG6"
        Me.TxtCG6.Size = New System.Drawing.Size(38, 20)
        Me.TxtCG6.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtCG6.StripTabsFromClipboardText = True
        Me.TxtCG6.TabIndex = 31
        '
        'TxtCG7
        '
        Me.TxtCG7.AllowNegativeNumbers = False
        Me.TxtCG7.AssociateLabel = Nothing
        Me.TxtCG7.AssociateLabelAutoSize = False
        Me.TxtCG7.AssociateLabelHighlightOnFocus = False
        Me.TxtCG7.AssociateLabelPadding = 0
        Me.TxtCG7.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.TxtCG7.AssociateLabelText = Nothing
        Me.TxtCG7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtCG7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtCG7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtCG7.ChangeBackColorOnFocus = True
        Me.TxtCG7.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.AlphaNumeric
        Me.TxtCG7.Editable = True
        Me.TxtCG7.EnforceLowerCase = False
        Me.TxtCG7.EnforceNormalCase = False
        Me.TxtCG7.EnforceUpperCase = False
        Me.TxtCG7.HasAssociateLabel = False
        Me.TxtCG7.Location = New System.Drawing.Point(432, 219)
        Me.TxtCG7.MaxLength = 4
        Me.TxtCG7.MoneyPrecision = 2
        Me.TxtCG7.Name = "TxtCG7"
        Me.TxtCG7.Size = New System.Drawing.Size(38, 20)
        Me.TxtCG7.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtCG7.StripTabsFromClipboardText = True
        Me.TxtCG7.TabIndex = 32
        '
        'TxtCG8
        '
        Me.TxtCG8.AllowNegativeNumbers = False
        Me.TxtCG8.AssociateLabel = Nothing
        Me.TxtCG8.AssociateLabelAutoSize = False
        Me.TxtCG8.AssociateLabelHighlightOnFocus = False
        Me.TxtCG8.AssociateLabelPadding = 0
        Me.TxtCG8.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.TxtCG8.AssociateLabelText = Nothing
        Me.TxtCG8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtCG8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtCG8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtCG8.ChangeBackColorOnFocus = True
        Me.TxtCG8.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.AlphaNumeric
        Me.TxtCG8.Editable = True
        Me.TxtCG8.EnforceLowerCase = False
        Me.TxtCG8.EnforceNormalCase = False
        Me.TxtCG8.EnforceUpperCase = False
        Me.TxtCG8.HasAssociateLabel = False
        Me.TxtCG8.Location = New System.Drawing.Point(476, 219)
        Me.TxtCG8.MaxLength = 4
        Me.TxtCG8.MoneyPrecision = 2
        Me.TxtCG8.Name = "TxtCG8"
        Me.TxtCG8.Size = New System.Drawing.Size(38, 20)
        Me.TxtCG8.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtCG8.StripTabsFromClipboardText = True
        Me.TxtCG8.TabIndex = 33
        '
        'TxtCG9
        '
        Me.TxtCG9.AllowNegativeNumbers = False
        Me.TxtCG9.AssociateLabel = Nothing
        Me.TxtCG9.AssociateLabelAutoSize = False
        Me.TxtCG9.AssociateLabelHighlightOnFocus = False
        Me.TxtCG9.AssociateLabelPadding = 0
        Me.TxtCG9.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.TxtCG9.AssociateLabelText = Nothing
        Me.TxtCG9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtCG9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtCG9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtCG9.ChangeBackColorOnFocus = True
        Me.TxtCG9.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.AlphaNumeric
        Me.TxtCG9.Editable = True
        Me.TxtCG9.EnforceLowerCase = False
        Me.TxtCG9.EnforceNormalCase = False
        Me.TxtCG9.EnforceUpperCase = False
        Me.TxtCG9.HasAssociateLabel = False
        Me.TxtCG9.Location = New System.Drawing.Point(520, 219)
        Me.TxtCG9.MaxLength = 4
        Me.TxtCG9.MoneyPrecision = 2
        Me.TxtCG9.Name = "TxtCG9"
        Me.TxtCG9.Size = New System.Drawing.Size(38, 20)
        Me.TxtCG9.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtCG9.StripTabsFromClipboardText = True
        Me.TxtCG9.TabIndex = 34
        '
        'TxtCG10
        '
        Me.TxtCG10.AllowNegativeNumbers = False
        Me.TxtCG10.AssociateLabel = Nothing
        Me.TxtCG10.AssociateLabelAutoSize = False
        Me.TxtCG10.AssociateLabelHighlightOnFocus = False
        Me.TxtCG10.AssociateLabelPadding = 0
        Me.TxtCG10.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.TxtCG10.AssociateLabelText = Nothing
        Me.TxtCG10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtCG10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtCG10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtCG10.ChangeBackColorOnFocus = True
        Me.TxtCG10.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.AlphaNumeric
        Me.TxtCG10.Editable = True
        Me.TxtCG10.EnforceLowerCase = False
        Me.TxtCG10.EnforceNormalCase = False
        Me.TxtCG10.EnforceUpperCase = False
        Me.TxtCG10.HasAssociateLabel = False
        Me.TxtCG10.Location = New System.Drawing.Point(564, 219)
        Me.TxtCG10.MaxLength = 4
        Me.TxtCG10.MoneyPrecision = 2
        Me.TxtCG10.Name = "TxtCG10"
        Me.TxtCG10.Size = New System.Drawing.Size(38, 20)
        Me.TxtCG10.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtCG10.StripTabsFromClipboardText = True
        Me.TxtCG10.TabIndex = 35
        '
        'BtnControlGroup
        '
        Me.BtnControlGroup.Location = New System.Drawing.Point(136, 215)
        Me.BtnControlGroup.Name = "BtnControlGroup"
        Me.BtnControlGroup.Size = New System.Drawing.Size(26, 26)
        Me.BtnControlGroup.TabIndex = 48
        Me.BtnControlGroup.UseVisualStyleBackColor = True
        '
        'QssLabel5
        '
        Me.QssLabel5.AutoSize = True
        Me.QssLabel5.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel5.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel5.BorderWidth = CType(1.3!, Single)
        Me.QssLabel5.Location = New System.Drawing.Point(55, 222)
        Me.QssLabel5.Name = "QssLabel5"
        Me.QssLabel5.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel5.Size = New System.Drawing.Size(75, 13)
        Me.QssLabel5.TabIndex = 353
        Me.QssLabel5.Text = "Control Group:"
        Me.QssLabel5.WillDrawBorder = True
        '
        'TxtCG1
        '
        Me.TxtCG1.AllowNegativeNumbers = False
        Me.TxtCG1.AssociateLabel = Nothing
        Me.TxtCG1.AssociateLabelAutoSize = False
        Me.TxtCG1.AssociateLabelHighlightOnFocus = False
        Me.TxtCG1.AssociateLabelPadding = 0
        Me.TxtCG1.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.TxtCG1.AssociateLabelText = Nothing
        Me.TxtCG1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtCG1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtCG1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtCG1.ChangeBackColorOnFocus = True
        Me.TxtCG1.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.AlphaNumeric
        Me.TxtCG1.Editable = True
        Me.TxtCG1.EnforceLowerCase = False
        Me.TxtCG1.EnforceNormalCase = False
        Me.TxtCG1.EnforceUpperCase = False
        Me.TxtCG1.HasAssociateLabel = False
        Me.TxtCG1.Location = New System.Drawing.Point(168, 219)
        Me.TxtCG1.MaxLength = 4
        Me.TxtCG1.MoneyPrecision = 2
        Me.TxtCG1.Name = "TxtCG1"
        Me.TxtCG1.Size = New System.Drawing.Size(38, 20)
        Me.TxtCG1.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtCG1.StripTabsFromClipboardText = True
        Me.TxtCG1.TabIndex = 26
        '
        'TxtCG2
        '
        Me.TxtCG2.AllowNegativeNumbers = False
        Me.TxtCG2.AssociateLabel = Nothing
        Me.TxtCG2.AssociateLabelAutoSize = False
        Me.TxtCG2.AssociateLabelHighlightOnFocus = False
        Me.TxtCG2.AssociateLabelPadding = 0
        Me.TxtCG2.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.TxtCG2.AssociateLabelText = Nothing
        Me.TxtCG2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtCG2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtCG2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtCG2.ChangeBackColorOnFocus = True
        Me.TxtCG2.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.AlphaNumeric
        Me.TxtCG2.Editable = True
        Me.TxtCG2.EnforceLowerCase = False
        Me.TxtCG2.EnforceNormalCase = False
        Me.TxtCG2.EnforceUpperCase = False
        Me.TxtCG2.HasAssociateLabel = False
        Me.TxtCG2.Location = New System.Drawing.Point(212, 219)
        Me.TxtCG2.MaxLength = 4
        Me.TxtCG2.MoneyPrecision = 2
        Me.TxtCG2.Name = "TxtCG2"
        Me.TxtCG2.Size = New System.Drawing.Size(38, 20)
        Me.TxtCG2.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtCG2.StripTabsFromClipboardText = True
        Me.TxtCG2.TabIndex = 27
        '
        'TxtCG3
        '
        Me.TxtCG3.AllowNegativeNumbers = False
        Me.TxtCG3.AssociateLabel = Nothing
        Me.TxtCG3.AssociateLabelAutoSize = False
        Me.TxtCG3.AssociateLabelHighlightOnFocus = False
        Me.TxtCG3.AssociateLabelPadding = 0
        Me.TxtCG3.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.TxtCG3.AssociateLabelText = Nothing
        Me.TxtCG3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtCG3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtCG3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtCG3.ChangeBackColorOnFocus = True
        Me.TxtCG3.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.AlphaNumeric
        Me.TxtCG3.Editable = True
        Me.TxtCG3.EnforceLowerCase = False
        Me.TxtCG3.EnforceNormalCase = False
        Me.TxtCG3.EnforceUpperCase = False
        Me.TxtCG3.HasAssociateLabel = False
        Me.TxtCG3.Location = New System.Drawing.Point(256, 219)
        Me.TxtCG3.MaxLength = 4
        Me.TxtCG3.MoneyPrecision = 2
        Me.TxtCG3.Name = "TxtCG3"
        Me.TxtCG3.Size = New System.Drawing.Size(38, 20)
        Me.TxtCG3.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtCG3.StripTabsFromClipboardText = True
        Me.TxtCG3.TabIndex = 28
        '
        'TxtCG4
        '
        Me.TxtCG4.AllowNegativeNumbers = False
        Me.TxtCG4.AssociateLabel = Nothing
        Me.TxtCG4.AssociateLabelAutoSize = False
        Me.TxtCG4.AssociateLabelHighlightOnFocus = False
        Me.TxtCG4.AssociateLabelPadding = 0
        Me.TxtCG4.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.TxtCG4.AssociateLabelText = Nothing
        Me.TxtCG4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtCG4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtCG4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtCG4.ChangeBackColorOnFocus = True
        Me.TxtCG4.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.AlphaNumeric
        Me.TxtCG4.Editable = True
        Me.TxtCG4.EnforceLowerCase = False
        Me.TxtCG4.EnforceNormalCase = False
        Me.TxtCG4.EnforceUpperCase = False
        Me.TxtCG4.HasAssociateLabel = False
        Me.TxtCG4.Location = New System.Drawing.Point(300, 219)
        Me.TxtCG4.MaxLength = 4
        Me.TxtCG4.MoneyPrecision = 2
        Me.TxtCG4.Name = "TxtCG4"
        Me.TxtCG4.Size = New System.Drawing.Size(38, 20)
        Me.TxtCG4.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtCG4.StripTabsFromClipboardText = True
        Me.TxtCG4.TabIndex = 29
        '
        'TxtCG5
        '
        Me.TxtCG5.AllowNegativeNumbers = False
        Me.TxtCG5.AssociateLabel = Nothing
        Me.TxtCG5.AssociateLabelAutoSize = False
        Me.TxtCG5.AssociateLabelHighlightOnFocus = False
        Me.TxtCG5.AssociateLabelPadding = 0
        Me.TxtCG5.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.TxtCG5.AssociateLabelText = Nothing
        Me.TxtCG5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtCG5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtCG5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtCG5.ChangeBackColorOnFocus = True
        Me.TxtCG5.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.AlphaNumeric
        Me.TxtCG5.Editable = True
        Me.TxtCG5.EnforceLowerCase = False
        Me.TxtCG5.EnforceNormalCase = False
        Me.TxtCG5.EnforceUpperCase = False
        Me.TxtCG5.HasAssociateLabel = False
        Me.TxtCG5.Location = New System.Drawing.Point(344, 219)
        Me.TxtCG5.MaxLength = 4
        Me.TxtCG5.MoneyPrecision = 2
        Me.TxtCG5.Name = "TxtCG5"
        Me.TxtCG5.Size = New System.Drawing.Size(38, 20)
        Me.TxtCG5.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtCG5.StripTabsFromClipboardText = True
        Me.TxtCG5.TabIndex = 30
        '
        'cboPayrollType
        '
        Me.cboPayrollType.AssociateLabel = Nothing
        Me.cboPayrollType.AssociateLabelAutoSize = False
        Me.cboPayrollType.AssociateLabelHighlightOnFocus = False
        Me.cboPayrollType.AssociateLabelPadding = 0
        Me.cboPayrollType.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.cboPayrollType.AssociateLabelText = Nothing
        Me.cboPayrollType.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cboPayrollType.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboPayrollType.BackColor = System.Drawing.Color.White
        Me.cboPayrollType.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.cboPayrollType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPayrollType.Editable = True
        Me.cboPayrollType.FormattingEnabled = True
        Me.cboPayrollType.GrowOnGotFocus = False
        Me.cboPayrollType.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.None
        Me.cboPayrollType.HasAssociateLabel = False
        Me.cboPayrollType.IsMasterFile = False
        Me.cboPayrollType.Items.AddRange(New Object() {"L - Leave group", "A - Alpha"})
        Me.cboPayrollType.Location = New System.Drawing.Point(168, 59)
        Me.cboPayrollType.Name = "cboPayrollType"
        Me.cboPayrollType.Size = New System.Drawing.Size(138, 21)
        Me.cboPayrollType.TabIndex = 1
        '
        'QssLabel7
        '
        Me.QssLabel7.AutoSize = True
        Me.QssLabel7.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel7.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel7.BorderWidth = CType(1.3!, Single)
        Me.QssLabel7.Location = New System.Drawing.Point(94, 62)
        Me.QssLabel7.Name = "QssLabel7"
        Me.QssLabel7.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel7.Size = New System.Drawing.Size(68, 13)
        Me.QssLabel7.TabIndex = 355
        Me.QssLabel7.Text = "Payroll Type:"
        Me.QssLabel7.WillDrawBorder = True
        '
        'ucPay021
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.cboPayrollType)
        Me.Controls.Add(Me.QssLabel7)
        Me.Controls.Add(Me.TxtCG6)
        Me.Controls.Add(Me.TxtCG7)
        Me.Controls.Add(Me.TxtCG8)
        Me.Controls.Add(Me.TxtCG9)
        Me.Controls.Add(Me.TxtCG10)
        Me.Controls.Add(Me.BtnControlGroup)
        Me.Controls.Add(Me.QssLabel5)
        Me.Controls.Add(Me.TxtCG1)
        Me.Controls.Add(Me.TxtCG2)
        Me.Controls.Add(Me.TxtCG3)
        Me.Controls.Add(Me.TxtCG4)
        Me.Controls.Add(Me.TxtCG5)
        Me.Controls.Add(Me.TxtPL6)
        Me.Controls.Add(Me.TxtPL7)
        Me.Controls.Add(Me.TxtPL8)
        Me.Controls.Add(Me.TxtPL9)
        Me.Controls.Add(Me.TxtPL10)
        Me.Controls.Add(Me.BtnPayLocation)
        Me.Controls.Add(Me.qlblPayLocation)
        Me.Controls.Add(Me.TxtPL1)
        Me.Controls.Add(Me.TxtPL2)
        Me.Controls.Add(Me.TxtPL3)
        Me.Controls.Add(Me.TxtPL4)
        Me.Controls.Add(Me.TxtPL5)
        Me.Controls.Add(Me.BtnReportCode)
        Me.Controls.Add(Me.TxtRC10)
        Me.Controls.Add(Me.TxtRC9)
        Me.Controls.Add(Me.TxtRC8)
        Me.Controls.Add(Me.TxtRC7)
        Me.Controls.Add(Me.TxtRC6)
        Me.Controls.Add(Me.TxtRC5)
        Me.Controls.Add(Me.TxtRC4)
        Me.Controls.Add(Me.TxtRC3)
        Me.Controls.Add(Me.TxtRC2)
        Me.Controls.Add(Me.TxtRC1)
        Me.Controls.Add(Me.QssLabel6)
        Me.Controls.Add(Me.BtnBargUnit)
        Me.Controls.Add(Me.TxtBU10)
        Me.Controls.Add(Me.TxtBU9)
        Me.Controls.Add(Me.TxtBU8)
        Me.Controls.Add(Me.TxtBU7)
        Me.Controls.Add(Me.TxtBU6)
        Me.Controls.Add(Me.TxtBU5)
        Me.Controls.Add(Me.TxtBU4)
        Me.Controls.Add(Me.TxtBU3)
        Me.Controls.Add(Me.TxtBU2)
        Me.Controls.Add(Me.TxtBU1)
        Me.Controls.Add(Me.QssLabel4)
        Me.Controls.Add(Me.dtpTermDate)
        Me.Controls.Add(Me.QssLabel23)
        Me.Controls.Add(Me.cboTerminated)
        Me.Controls.Add(Me.QssLabel2)
        Me.Controls.Add(Me.QssLabel1)
        Me.Controls.Add(Me.cboSortOption)
        Me.Controls.Add(Me.QssLabel3)
        Me.Controls.Add(Me.cboSSNMask)
        Me.Controls.Add(Me.QssLabel11)
        Me.Controls.Add(Me.txtReportTitle)
        Me.Controls.Add(Me.QssLabel22)
        Me.Name = "ucPay021"
        Me.Size = New System.Drawing.Size(651, 300)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents QssLabel22 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents txtReportTitle As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents cboSSNMask As QSSSystem.GUI.Controls.QSSComboBox
    Friend WithEvents QssLabel11 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents ToolTipManager As System.Windows.Forms.ToolTip
    Friend WithEvents cboSortOption As QSSSystem.GUI.Controls.QSSComboBox
    Friend WithEvents QssLabel3 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssLabel1 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents cboTerminated As QSSSystem.GUI.Controls.QSSComboBox
    Friend WithEvents QssLabel2 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents dtpTermDate As QSSSystem.GUI.Controls.QSSDateTimePicker2
    Friend WithEvents QssLabel23 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents BtnBargUnit As System.Windows.Forms.Button
    Friend WithEvents TxtBU10 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents TxtBU9 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents TxtBU8 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents TxtBU7 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents TxtBU6 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents TxtBU5 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents TxtBU4 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents TxtBU3 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents TxtBU2 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents TxtBU1 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents QssLabel4 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents BtnReportCode As System.Windows.Forms.Button
    Friend WithEvents TxtRC10 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents TxtRC9 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents TxtRC8 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents TxtRC7 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents TxtRC6 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents TxtRC5 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents TxtRC4 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents TxtRC3 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents TxtRC2 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents TxtRC1 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents QssLabel6 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents BtnPayLocation As System.Windows.Forms.Button
    Friend WithEvents qlblPayLocation As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents TxtPL1 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents TxtPL2 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents TxtPL3 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents TxtPL4 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents TxtPL5 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents TxtPL6 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents TxtPL7 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents TxtPL8 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents TxtPL9 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents TxtPL10 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents TxtCG6 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents TxtCG7 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents TxtCG8 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents TxtCG9 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents TxtCG10 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents BtnControlGroup As System.Windows.Forms.Button
    Friend WithEvents QssLabel5 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents TxtCG1 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents TxtCG2 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents TxtCG3 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents TxtCG4 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents TxtCG5 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents cboPayrollType As QSSSystem.GUI.Controls.QSSComboBox
    Friend WithEvents QssLabel7 As QSSSystem.GUI.Controls.QSSLabel
End Class
