<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPAY9SB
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
        Me.qtxtBxRpTitle = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.QssLabel22 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qcmbMode = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.QssLabel34 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qdateHistoryFrom = New QSSSystem.GUI.Controls.QSSDateTimePicker2()
        Me.QssLabel6 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qdateHistoryTo = New QSSSystem.GUI.Controls.QSSDateTimePicker2()
        Me.QssLabel1 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qchckBxTerm = New QSSSystem.GUI.Controls.QSSCheckBox()
        Me.qgrpBxLeave = New System.Windows.Forms.GroupBox()
        Me.qbttnStaDed = New System.Windows.Forms.Button()
        Me.qbttnPayType = New System.Windows.Forms.Button()
        Me.QssLabel4 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qacCreditAccount = New QSSSystem.GUI.Controls.QSSAccountClassEditingControl()
        Me.qtxtStaDed1 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.QssLabel13 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qtxtBxPayType1 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qlblPayType = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qlblActivate = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qtxtFiscalYear = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.BackgroundWorker2 = New System.ComponentModel.BackgroundWorker()
        Me.UcMFPaySchedules1 = New RalviDor.ucMFPaySchedules()
        Me.UcMFVolDed1 = New RalviDor.ucMFVolDed()
        Me.qgrpBxLeave.SuspendLayout()
        Me.SuspendLayout()
        '
        'qtxtBxRpTitle
        '
        Me.qtxtBxRpTitle.AllowNegativeNumbers = False
        Me.qtxtBxRpTitle.AssociateLabel = Nothing
        Me.qtxtBxRpTitle.AssociateLabelAutoSize = False
        Me.qtxtBxRpTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxRpTitle.AssociateLabelPadding = 0
        Me.qtxtBxRpTitle.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftOfControl
        Me.qtxtBxRpTitle.AssociateLabelText = Nothing
        Me.qtxtBxRpTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxRpTitle.ChangeBackColorOnFocus = True
        Me.qtxtBxRpTitle.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Alpha
        Me.qtxtBxRpTitle.Editable = True
        Me.qtxtBxRpTitle.EnforceLowerCase = False
        Me.qtxtBxRpTitle.EnforceNormalCase = False
        Me.qtxtBxRpTitle.EnforceUpperCase = False
        Me.qtxtBxRpTitle.HasAssociateLabel = False
        Me.qtxtBxRpTitle.Location = New System.Drawing.Point(224, 70)
        Me.qtxtBxRpTitle.MaxLength = 30
        Me.qtxtBxRpTitle.MoneyPrecision = 2
        Me.qtxtBxRpTitle.Name = "qtxtBxRpTitle"
        Me.qtxtBxRpTitle.Size = New System.Drawing.Size(348, 20)
        Me.qtxtBxRpTitle.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxRpTitle.StripTabsFromClipboardText = True
        Me.qtxtBxRpTitle.TabIndex = 0
        '
        'QssLabel22
        '
        Me.QssLabel22.AutoSize = True
        Me.QssLabel22.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel22.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel22.BorderWidth = 1.3!
        Me.QssLabel22.Location = New System.Drawing.Point(154, 73)
        Me.QssLabel22.Name = "QssLabel22"
        Me.QssLabel22.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel22.Size = New System.Drawing.Size(62, 13)
        Me.QssLabel22.TabIndex = 142
        Me.QssLabel22.Text = "Report Title"
        Me.QssLabel22.WillDrawBorder = True
        '
        'qcmbMode
        '
        Me.qcmbMode.AssociateLabel = Nothing
        Me.qcmbMode.AssociateLabelAutoSize = False
        Me.qcmbMode.AssociateLabelHighlightOnFocus = False
        Me.qcmbMode.AssociateLabelPadding = 0
        Me.qcmbMode.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftOfControl
        Me.qcmbMode.AssociateLabelText = Nothing
        Me.qcmbMode.BackColor = System.Drawing.Color.White
        Me.qcmbMode.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbMode.Editable = True
        Me.qcmbMode.FormattingEnabled = True
        Me.qcmbMode.GrowOnGotFocus = False
        Me.qcmbMode.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.GrowOnGotFocusGrowOnDropDown
        Me.qcmbMode.HasAssociateLabel = False
        Me.qcmbMode.IsMasterFile = False
        Me.qcmbMode.Location = New System.Drawing.Point(224, 96)
        Me.qcmbMode.Name = "qcmbMode"
        Me.qcmbMode.Size = New System.Drawing.Size(128, 21)
        Me.qcmbMode.TabIndex = 1
        '
        'QssLabel34
        '
        Me.QssLabel34.AutoSize = True
        Me.QssLabel34.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel34.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel34.BorderWidth = 1.3!
        Me.QssLabel34.Location = New System.Drawing.Point(153, 99)
        Me.QssLabel34.Name = "QssLabel34"
        Me.QssLabel34.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel34.Size = New System.Drawing.Size(64, 13)
        Me.QssLabel34.TabIndex = 196
        Me.QssLabel34.Text = "Run Option:"
        Me.QssLabel34.WillDrawBorder = True
        '
        'qdateHistoryFrom
        '
        Me.qdateHistoryFrom.AssociateLabel = Nothing
        Me.qdateHistoryFrom.AssociateLabelAutoSize = False
        Me.qdateHistoryFrom.AssociateLabelHighlightOnFocus = False
        Me.qdateHistoryFrom.AssociateLabelPadding = 0
        Me.qdateHistoryFrom.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftOfControl
        Me.qdateHistoryFrom.AssociateLabelText = Nothing
        Me.qdateHistoryFrom.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateHistoryFrom.ChangeBackColorOnFocus = True
        Me.qdateHistoryFrom.CustomFormat = "MM/dd/yyyy"
        Me.qdateHistoryFrom.DateOnError = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSDateOnErrorSpecs.ClearDateOnError
        Me.qdateHistoryFrom.DateOnScreen = New Date(2008, 11, 24, 0, 0, 0, 0)
        Me.qdateHistoryFrom.DateTimeFormat = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSDateTimeFormat.QSSDateFormatMMDDYYYY
        Me.qdateHistoryFrom.Editable = True
        Me.qdateHistoryFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateHistoryFrom.HasAssociateLabel = False
        Me.qdateHistoryFrom.Location = New System.Drawing.Point(224, 123)
        Me.qdateHistoryFrom.Name = "qdateHistoryFrom"
        Me.qdateHistoryFrom.Size = New System.Drawing.Size(98, 20)
        Me.qdateHistoryFrom.Style = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSDatePickerStyle.Spinner
        Me.qdateHistoryFrom.TabIndex = 2
        Me.qdateHistoryFrom.TabStop = False
        Me.qdateHistoryFrom.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'QssLabel6
        '
        Me.QssLabel6.AutoSize = True
        Me.QssLabel6.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel6.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel6.BorderWidth = 1.3!
        Me.QssLabel6.Location = New System.Drawing.Point(76, 127)
        Me.QssLabel6.Name = "QssLabel6"
        Me.QssLabel6.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel6.Size = New System.Drawing.Size(140, 13)
        Me.QssLabel6.TabIndex = 258
        Me.QssLabel6.Text = "Vol-Ded History Dates From:"
        Me.QssLabel6.WillDrawBorder = True
        '
        'qdateHistoryTo
        '
        Me.qdateHistoryTo.AssociateLabel = Nothing
        Me.qdateHistoryTo.AssociateLabelAutoSize = False
        Me.qdateHistoryTo.AssociateLabelHighlightOnFocus = False
        Me.qdateHistoryTo.AssociateLabelPadding = 0
        Me.qdateHistoryTo.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftOfControl
        Me.qdateHistoryTo.AssociateLabelText = Nothing
        Me.qdateHistoryTo.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateHistoryTo.ChangeBackColorOnFocus = True
        Me.qdateHistoryTo.CustomFormat = "MM/dd/yyyy"
        Me.qdateHistoryTo.DateOnError = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSDateOnErrorSpecs.ClearDateOnError
        Me.qdateHistoryTo.DateOnScreen = New Date(2008, 11, 24, 0, 0, 0, 0)
        Me.qdateHistoryTo.DateTimeFormat = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSDateTimeFormat.QSSDateFormatMMDDYYYY
        Me.qdateHistoryTo.Editable = True
        Me.qdateHistoryTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateHistoryTo.HasAssociateLabel = False
        Me.qdateHistoryTo.Location = New System.Drawing.Point(377, 123)
        Me.qdateHistoryTo.Name = "qdateHistoryTo"
        Me.qdateHistoryTo.Size = New System.Drawing.Size(98, 20)
        Me.qdateHistoryTo.Style = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSDatePickerStyle.Spinner
        Me.qdateHistoryTo.TabIndex = 3
        Me.qdateHistoryTo.TabStop = False
        Me.qdateHistoryTo.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'QssLabel1
        '
        Me.QssLabel1.AutoSize = True
        Me.QssLabel1.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel1.BorderWidth = 1.3!
        Me.QssLabel1.Location = New System.Drawing.Point(348, 129)
        Me.QssLabel1.Name = "QssLabel1"
        Me.QssLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel1.Size = New System.Drawing.Size(23, 13)
        Me.QssLabel1.TabIndex = 260
        Me.QssLabel1.Text = "To:"
        Me.QssLabel1.WillDrawBorder = True
        '
        'qchckBxTerm
        '
        Me.qchckBxTerm.AutoSize = True
        Me.qchckBxTerm.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchckBxTerm.Editable = True
        Me.qchckBxTerm.Location = New System.Drawing.Point(59, 181)
        Me.qchckBxTerm.Name = "qchckBxTerm"
        Me.qchckBxTerm.Size = New System.Drawing.Size(172, 17)
        Me.qchckBxTerm.TabIndex = 5
        Me.qchckBxTerm.Text = "Include terminated employees?"
        Me.qchckBxTerm.UseVisualStyleBackColor = True
        '
        'qgrpBxLeave
        '
        Me.qgrpBxLeave.Controls.Add(Me.qbttnStaDed)
        Me.qgrpBxLeave.Controls.Add(Me.qbttnPayType)
        Me.qgrpBxLeave.Controls.Add(Me.UcMFPaySchedules1)
        Me.qgrpBxLeave.Controls.Add(Me.QssLabel4)
        Me.qgrpBxLeave.Controls.Add(Me.qacCreditAccount)
        Me.qgrpBxLeave.Controls.Add(Me.qtxtStaDed1)
        Me.qgrpBxLeave.Controls.Add(Me.QssLabel13)
        Me.qgrpBxLeave.Controls.Add(Me.qtxtBxPayType1)
        Me.qgrpBxLeave.Controls.Add(Me.qlblPayType)
        Me.qgrpBxLeave.Controls.Add(Me.qlblActivate)
        Me.qgrpBxLeave.Controls.Add(Me.qtxtFiscalYear)
        Me.qgrpBxLeave.Location = New System.Drawing.Point(93, 204)
        Me.qgrpBxLeave.Name = "qgrpBxLeave"
        Me.qgrpBxLeave.Size = New System.Drawing.Size(514, 210)
        Me.qgrpBxLeave.TabIndex = 263
        Me.qgrpBxLeave.TabStop = False
        Me.qgrpBxLeave.Text = "Payline Default Values"
        '
        'qbttnStaDed
        '
        Me.qbttnStaDed.Location = New System.Drawing.Point(14, 67)
        Me.qbttnStaDed.Name = "qbttnStaDed"
        Me.qbttnStaDed.Size = New System.Drawing.Size(26, 26)
        Me.qbttnStaDed.TabIndex = 427
        Me.qbttnStaDed.TabStop = False
        Me.qbttnStaDed.UseVisualStyleBackColor = True
        '
        'qbttnPayType
        '
        Me.qbttnPayType.Location = New System.Drawing.Point(14, 41)
        Me.qbttnPayType.Name = "qbttnPayType"
        Me.qbttnPayType.Size = New System.Drawing.Size(26, 26)
        Me.qbttnPayType.TabIndex = 426
        Me.qbttnPayType.UseVisualStyleBackColor = True
        '
        'QssLabel4
        '
        Me.QssLabel4.AutoSize = True
        Me.QssLabel4.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel4.BorderWidth = 1.3!
        Me.QssLabel4.Location = New System.Drawing.Point(44, 155)
        Me.QssLabel4.Name = "QssLabel4"
        Me.QssLabel4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel4.Size = New System.Drawing.Size(80, 13)
        Me.QssLabel4.TabIndex = 423
        Me.QssLabel4.Text = "Credit Account:"
        Me.QssLabel4.WillDrawBorder = True
        '
        'qacCreditAccount
        '
        Me.qacCreditAccount.AcctTitle = "Set Fields"
        Me.qacCreditAccount.AllowDropList = False
        Me.qacCreditAccount.AllowLookUp = True
        Me.qacCreditAccount.AllowPseudo = False
        Me.qacCreditAccount.AllowQuestionMark = False
        Me.qacCreditAccount.AllowQuestionMarksHistory = False
        Me.qacCreditAccount.AssociateLabelAutoSize = False
        Me.qacCreditAccount.AssociateLabelHighlightOnFocus = True
        Me.qacCreditAccount.AssociateLabelPadding = 5
        Me.qacCreditAccount.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.TopLeftOfControl
        Me.qacCreditAccount.AssociateLabelText = "Set Fields"
        Me.qacCreditAccount.BackColor = System.Drawing.Color.White
        Me.qacCreditAccount.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qacCreditAccount.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qacCreditAccount.ChangeBackColorOnFocus = True
        Me.qacCreditAccount.ClipText = ""
        Me.qacCreditAccount.DataName = "Account"
        Me.qacCreditAccount.Editable = True
        Me.qacCreditAccount.EditingControlDataGridView = Nothing
        Me.qacCreditAccount.EditingControlFormattedValue = ""
        Me.qacCreditAccount.EditingControlRowIndex = 0
        Me.qacCreditAccount.EditingControlValueChanged = True
        Me.qacCreditAccount.FldCount = 0
        Me.qacCreditAccount.FldPresetAllFields = ""
        Me.qacCreditAccount.Font = New System.Drawing.Font("Courier New", 8.25!)
        Me.qacCreditAccount.FormattedText = ""
        Me.qacCreditAccount.FormattingEnabled = True
        Me.qacCreditAccount.GrowOnGotFocus = False
        Me.qacCreditAccount.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.None
        Me.qacCreditAccount.HasAssociateLabel = True
        Me.qacCreditAccount.HeaderToolTip = "([Shift]+F1 for Help)"
        Me.qacCreditAccount.IsMasterFile = False
        Me.qacCreditAccount.Location = New System.Drawing.Point(142, 152)
        Me.qacCreditAccount.Name = "qacCreditAccount"
        Me.qacCreditAccount.PromptChar = Global.Microsoft.VisualBasic.ChrW(95)
        Me.qacCreditAccount.PseudoMode = False
        Me.qacCreditAccount.SelLength = 0
        Me.qacCreditAccount.SelStart = 0
        Me.qacCreditAccount.Size = New System.Drawing.Size(350, 22)
        Me.qacCreditAccount.TabIndex = 4
        '
        'qtxtStaDed1
        '
        Me.qtxtStaDed1.AllowNegativeNumbers = False
        Me.qtxtStaDed1.AssociateLabel = Nothing
        Me.qtxtStaDed1.AssociateLabelAutoSize = False
        Me.qtxtStaDed1.AssociateLabelHighlightOnFocus = False
        Me.qtxtStaDed1.AssociateLabelPadding = 0
        Me.qtxtStaDed1.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftOfControl
        Me.qtxtStaDed1.AssociateLabelText = Nothing
        Me.qtxtStaDed1.BackColor = System.Drawing.Color.White
        Me.qtxtStaDed1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtStaDed1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtStaDed1.ChangeBackColorOnFocus = True
        Me.qtxtStaDed1.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Alpha
        Me.qtxtStaDed1.Editable = True
        Me.qtxtStaDed1.EnforceLowerCase = False
        Me.qtxtStaDed1.EnforceNormalCase = False
        Me.qtxtStaDed1.EnforceUpperCase = False
        Me.qtxtStaDed1.HasAssociateLabel = False
        Me.qtxtStaDed1.Location = New System.Drawing.Point(131, 71)
        Me.qtxtStaDed1.MaxLength = 6
        Me.qtxtStaDed1.MoneyPrecision = 2
        Me.qtxtStaDed1.Name = "qtxtStaDed1"
        Me.qtxtStaDed1.Size = New System.Drawing.Size(73, 20)
        Me.qtxtStaDed1.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtStaDed1.StripTabsFromClipboardText = True
        Me.qtxtStaDed1.TabIndex = 2
        '
        'QssLabel13
        '
        Me.QssLabel13.AutoSize = True
        Me.QssLabel13.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel13.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel13.BorderWidth = 1.3!
        Me.QssLabel13.Location = New System.Drawing.Point(42, 74)
        Me.QssLabel13.Name = "QssLabel13"
        Me.QssLabel13.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel13.Size = New System.Drawing.Size(86, 13)
        Me.QssLabel13.TabIndex = 418
        Me.QssLabel13.Text = "Sta Ded Profiles:"
        Me.QssLabel13.WillDrawBorder = True
        '
        'qtxtBxPayType1
        '
        Me.qtxtBxPayType1.AllowNegativeNumbers = False
        Me.qtxtBxPayType1.AssociateLabel = Nothing
        Me.qtxtBxPayType1.AssociateLabelAutoSize = False
        Me.qtxtBxPayType1.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxPayType1.AssociateLabelPadding = 0
        Me.qtxtBxPayType1.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftOfControl
        Me.qtxtBxPayType1.AssociateLabelText = Nothing
        Me.qtxtBxPayType1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxPayType1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxPayType1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxPayType1.ChangeBackColorOnFocus = True
        Me.qtxtBxPayType1.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Alpha
        Me.qtxtBxPayType1.Editable = True
        Me.qtxtBxPayType1.EnforceLowerCase = False
        Me.qtxtBxPayType1.EnforceNormalCase = False
        Me.qtxtBxPayType1.EnforceUpperCase = True
        Me.qtxtBxPayType1.HasAssociateLabel = False
        Me.qtxtBxPayType1.Location = New System.Drawing.Point(131, 45)
        Me.qtxtBxPayType1.MaxLength = 4
        Me.qtxtBxPayType1.MoneyPrecision = 2
        Me.qtxtBxPayType1.Name = "qtxtBxPayType1"
        Me.qtxtBxPayType1.Size = New System.Drawing.Size(38, 20)
        Me.qtxtBxPayType1.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxPayType1.StripTabsFromClipboardText = True
        Me.qtxtBxPayType1.TabIndex = 1
        '
        'qlblPayType
        '
        Me.qlblPayType.AutoSize = True
        Me.qlblPayType.BorderColor = System.Drawing.Color.Blue
        Me.qlblPayType.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblPayType.BorderWidth = 1.3!
        Me.qlblPayType.Location = New System.Drawing.Point(71, 48)
        Me.qlblPayType.Name = "qlblPayType"
        Me.qlblPayType.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblPayType.Size = New System.Drawing.Size(55, 13)
        Me.qlblPayType.TabIndex = 292
        Me.qlblPayType.Text = "Pay Type:"
        Me.qlblPayType.WillDrawBorder = True
        '
        'qlblActivate
        '
        Me.qlblActivate.AutoSize = True
        Me.qlblActivate.BorderColor = System.Drawing.Color.Blue
        Me.qlblActivate.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblActivate.BorderWidth = 1.3!
        Me.qlblActivate.Location = New System.Drawing.Point(64, 22)
        Me.qlblActivate.Name = "qlblActivate"
        Me.qlblActivate.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblActivate.Size = New System.Drawing.Size(62, 13)
        Me.qlblActivate.TabIndex = 290
        Me.qlblActivate.Text = "Fiscal Year:"
        Me.qlblActivate.WillDrawBorder = True
        '
        'qtxtFiscalYear
        '
        Me.qtxtFiscalYear.AllowNegativeNumbers = False
        Me.qtxtFiscalYear.AssociateLabel = Nothing
        Me.qtxtFiscalYear.AssociateLabelAutoSize = False
        Me.qtxtFiscalYear.AssociateLabelHighlightOnFocus = False
        Me.qtxtFiscalYear.AssociateLabelPadding = 0
        Me.qtxtFiscalYear.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftOfControl
        Me.qtxtFiscalYear.AssociateLabelText = Nothing
        Me.qtxtFiscalYear.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFiscalYear.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFiscalYear.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFiscalYear.ChangeBackColorOnFocus = True
        Me.qtxtFiscalYear.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.NumericWithNegative
        Me.qtxtFiscalYear.Editable = True
        Me.qtxtFiscalYear.EnforceLowerCase = False
        Me.qtxtFiscalYear.EnforceNormalCase = False
        Me.qtxtFiscalYear.EnforceUpperCase = False
        Me.qtxtFiscalYear.HasAssociateLabel = False
        Me.qtxtFiscalYear.Location = New System.Drawing.Point(131, 19)
        Me.qtxtFiscalYear.MaxLength = 2
        Me.qtxtFiscalYear.MoneyPrecision = 2
        Me.qtxtFiscalYear.Name = "qtxtFiscalYear"
        Me.qtxtFiscalYear.Size = New System.Drawing.Size(30, 20)
        Me.qtxtFiscalYear.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtFiscalYear.StripTabsFromClipboardText = True
        Me.qtxtFiscalYear.TabIndex = 0
        '
        'UcMFPaySchedules1
        '
        Me.UcMFPaySchedules1.Count = 1
        Me.UcMFPaySchedules1.Location = New System.Drawing.Point(13, 95)
        Me.UcMFPaySchedules1.Name = "UcMFPaySchedules1"
        Me.UcMFPaySchedules1.Size = New System.Drawing.Size(191, 28)
        Me.UcMFPaySchedules1.TabIndex = 3
        '
        'UcMFVolDed1
        '
        Me.UcMFVolDed1.Count = 5
        Me.UcMFVolDed1.Location = New System.Drawing.Point(108, 149)
        Me.UcMFVolDed1.Name = "UcMFVolDed1"
        Me.UcMFVolDed1.Size = New System.Drawing.Size(304, 26)
        Me.UcMFVolDed1.TabIndex = 4
        '
        'ucPAY9SB
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qgrpBxLeave)
        Me.Controls.Add(Me.qchckBxTerm)
        Me.Controls.Add(Me.UcMFVolDed1)
        Me.Controls.Add(Me.qdateHistoryTo)
        Me.Controls.Add(Me.QssLabel1)
        Me.Controls.Add(Me.qdateHistoryFrom)
        Me.Controls.Add(Me.QssLabel6)
        Me.Controls.Add(Me.qcmbMode)
        Me.Controls.Add(Me.QssLabel34)
        Me.Controls.Add(Me.qtxtBxRpTitle)
        Me.Controls.Add(Me.QssLabel22)
        Me.Name = "ucPAY9SB"
        Me.Size = New System.Drawing.Size(681, 430)
        Me.qgrpBxLeave.ResumeLayout(False)
        Me.qgrpBxLeave.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents qtxtBxRpTitle As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents QssLabel22 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents qcmbMode As QSSSystem.GUI.Controls.QSSComboBox
    Friend WithEvents QssLabel34 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents qdateHistoryFrom As QSSSystem.GUI.Controls.QSSDateTimePicker2
    Friend WithEvents QssLabel6 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents qdateHistoryTo As QSSSystem.GUI.Controls.QSSDateTimePicker2
    Friend WithEvents QssLabel1 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents UcMFVolDed1 As RalviDor.ucMFVolDed
    Friend WithEvents qchckBxTerm As QSSSystem.GUI.Controls.QSSCheckBox
    Friend WithEvents qgrpBxLeave As System.Windows.Forms.GroupBox
    Friend WithEvents qlblActivate As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents qtxtFiscalYear As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtBxPayType1 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qlblPayType As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents qtxtStaDed1 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents QssLabel13 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssLabel4 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents qacCreditAccount As QSSSystem.GUI.Controls.QSSAccountClassEditingControl
    Friend WithEvents BackgroundWorker2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents UcMFPaySchedules1 As RalviDor.ucMFPaySchedules
    Friend WithEvents qbttnPayType As System.Windows.Forms.Button
    Friend WithEvents qbttnStaDed As System.Windows.Forms.Button

End Class
