<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPTA200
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
        Me.QssLabel2 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.txtBatch = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.QssLabel6 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qcmbSite = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.QssLabel23 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.QssLabel1 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qdateStart = New QSSSystem.GUI.Controls.QSSDateTimePicker2()
        Me.qdateEnd = New QSSSystem.GUI.Controls.QSSDateTimePicker2()
        Me.QssLabel3 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qcmbTransactionType = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.qtxtPaySched12 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtPaySched11 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtPaySched10 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtPaySched9 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtPaySched8 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtPaySched7 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtPaySched6 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtPaySched5 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtPaySched4 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qbttnPaySched = New System.Windows.Forms.Button()
        Me.qtxtPaySched3 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtPaySched2 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtPaySched1 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.QssLabel15 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.UcMFPayType2 = New RalviDor.ucMFPayType()
        Me.UcMFPayType1 = New RalviDor.ucMFPayType()
        Me.SuspendLayout()
        '
        'QssLabel2
        '
        Me.QssLabel2.AutoSize = True
        Me.QssLabel2.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel2.BorderWidth = 1.3!
        Me.QssLabel2.Location = New System.Drawing.Point(152, 53)
        Me.QssLabel2.Name = "QssLabel2"
        Me.QssLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel2.Size = New System.Drawing.Size(38, 13)
        Me.QssLabel2.TabIndex = 204
        Me.QssLabel2.Text = "Batch:"
        Me.QssLabel2.WillDrawBorder = True
        '
        'txtBatch
        '
        Me.txtBatch.AllowNegativeNumbers = False
        Me.txtBatch.AssociateLabel = Nothing
        Me.txtBatch.AssociateLabelAutoSize = False
        Me.txtBatch.AssociateLabelHighlightOnFocus = False
        Me.txtBatch.AssociateLabelPadding = 0
        Me.txtBatch.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Hidden
        Me.txtBatch.AssociateLabelText = Nothing
        Me.txtBatch.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtBatch.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtBatch.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtBatch.ChangeBackColorOnFocus = True
        Me.txtBatch.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Numeric
        Me.txtBatch.Editable = True
        Me.txtBatch.EnforceLowerCase = False
        Me.txtBatch.EnforceNormalCase = False
        Me.txtBatch.EnforceUpperCase = False
        Me.txtBatch.HasAssociateLabel = False
        Me.txtBatch.Location = New System.Drawing.Point(196, 50)
        Me.txtBatch.MaxLength = 4
        Me.txtBatch.MoneyPrecision = 2
        Me.txtBatch.Name = "txtBatch"
        Me.txtBatch.Size = New System.Drawing.Size(45, 20)
        Me.txtBatch.StripTabsAndNewlinesFromClipboardText = False
        Me.txtBatch.StripTabsFromClipboardText = True
        Me.txtBatch.TabIndex = 203
        '
        'QssLabel6
        '
        Me.QssLabel6.AutoSize = True
        Me.QssLabel6.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel6.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel6.BorderWidth = 1.3!
        Me.QssLabel6.Location = New System.Drawing.Point(162, 79)
        Me.QssLabel6.Name = "QssLabel6"
        Me.QssLabel6.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel6.Size = New System.Drawing.Size(28, 13)
        Me.QssLabel6.TabIndex = 276
        Me.QssLabel6.Text = "Site:"
        Me.QssLabel6.WillDrawBorder = True
        '
        'qcmbSite
        '
        Me.qcmbSite.AssociateLabel = Nothing
        Me.qcmbSite.AssociateLabelAutoSize = False
        Me.qcmbSite.AssociateLabelHighlightOnFocus = False
        Me.qcmbSite.AssociateLabelPadding = 0
        Me.qcmbSite.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Hidden
        Me.qcmbSite.AssociateLabelText = Nothing
        Me.qcmbSite.BackColor = System.Drawing.Color.White
        Me.qcmbSite.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSite.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSite.Editable = True
        Me.qcmbSite.FormattingEnabled = True
        Me.qcmbSite.GrowOnGotFocus = False
        Me.qcmbSite.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.NoGrowth
        Me.qcmbSite.HasAssociateLabel = False
        Me.qcmbSite.IsMasterFile = False
        Me.qcmbSite.Location = New System.Drawing.Point(196, 76)
        Me.qcmbSite.Name = "qcmbSite"
        Me.qcmbSite.Size = New System.Drawing.Size(282, 21)
        Me.qcmbSite.TabIndex = 275
        '
        'QssLabel23
        '
        Me.QssLabel23.AutoSize = True
        Me.QssLabel23.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel23.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel23.BorderWidth = 1.3!
        Me.QssLabel23.Location = New System.Drawing.Point(135, 133)
        Me.QssLabel23.Name = "QssLabel23"
        Me.QssLabel23.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel23.Size = New System.Drawing.Size(55, 13)
        Me.QssLabel23.TabIndex = 279
        Me.QssLabel23.Text = "End Date:"
        Me.QssLabel23.WillDrawBorder = True
        '
        'QssLabel1
        '
        Me.QssLabel1.AutoSize = True
        Me.QssLabel1.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel1.BorderWidth = 1.3!
        Me.QssLabel1.Location = New System.Drawing.Point(132, 107)
        Me.QssLabel1.Name = "QssLabel1"
        Me.QssLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel1.Size = New System.Drawing.Size(58, 13)
        Me.QssLabel1.TabIndex = 280
        Me.QssLabel1.Text = "Start Date:"
        Me.QssLabel1.WillDrawBorder = True
        '
        'qdateStart
        '
        Me.qdateStart.AssociateLabel = Nothing
        Me.qdateStart.AssociateLabelAutoSize = False
        Me.qdateStart.AssociateLabelHighlightOnFocus = False
        Me.qdateStart.AssociateLabelPadding = 0
        Me.qdateStart.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Hidden
        Me.qdateStart.AssociateLabelText = Nothing
        Me.qdateStart.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateStart.ChangeBackColorOnFocus = True
        Me.qdateStart.CustomFormat = "MM/dd/yyyy"
        Me.qdateStart.DateOnError = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSDateOnErrorSpecs.NoValue
        Me.qdateStart.DateOnScreen = New Date(2008, 11, 24, 0, 0, 0, 0)
        Me.qdateStart.DateTimeFormat = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSDateTimeFormat.MMDDCCYY
        Me.qdateStart.Editable = True
        Me.qdateStart.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateStart.HasAssociateLabel = False
        Me.qdateStart.Location = New System.Drawing.Point(196, 103)
        Me.qdateStart.Name = "qdateStart"
        Me.qdateStart.Size = New System.Drawing.Size(98, 20)
        Me.qdateStart.Style = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSDatePickerStyle.Standard
        Me.qdateStart.TabIndex = 277
        Me.qdateStart.TabStop = False
        Me.qdateStart.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'qdateEnd
        '
        Me.qdateEnd.AssociateLabel = Nothing
        Me.qdateEnd.AssociateLabelAutoSize = False
        Me.qdateEnd.AssociateLabelHighlightOnFocus = False
        Me.qdateEnd.AssociateLabelPadding = 0
        Me.qdateEnd.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Hidden
        Me.qdateEnd.AssociateLabelText = Nothing
        Me.qdateEnd.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateEnd.ChangeBackColorOnFocus = True
        Me.qdateEnd.CustomFormat = "MM/dd/yyyy"
        Me.qdateEnd.DateOnError = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSDateOnErrorSpecs.NoValue
        Me.qdateEnd.DateOnScreen = New Date(2008, 11, 24, 0, 0, 0, 0)
        Me.qdateEnd.DateTimeFormat = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSDateTimeFormat.MMDDCCYY
        Me.qdateEnd.Editable = True
        Me.qdateEnd.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateEnd.HasAssociateLabel = False
        Me.qdateEnd.Location = New System.Drawing.Point(196, 129)
        Me.qdateEnd.Name = "qdateEnd"
        Me.qdateEnd.Size = New System.Drawing.Size(98, 20)
        Me.qdateEnd.Style = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSDatePickerStyle.Standard
        Me.qdateEnd.TabIndex = 278
        Me.qdateEnd.TabStop = False
        Me.qdateEnd.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'QssLabel3
        '
        Me.QssLabel3.AutoSize = True
        Me.QssLabel3.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel3.BorderWidth = 1.3!
        Me.QssLabel3.Location = New System.Drawing.Point(97, 158)
        Me.QssLabel3.Name = "QssLabel3"
        Me.QssLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel3.Size = New System.Drawing.Size(93, 13)
        Me.QssLabel3.TabIndex = 282
        Me.QssLabel3.Text = "Transaction Type:"
        Me.QssLabel3.WillDrawBorder = True
        '
        'qcmbTransactionType
        '
        Me.qcmbTransactionType.AssociateLabel = Nothing
        Me.qcmbTransactionType.AssociateLabelAutoSize = False
        Me.qcmbTransactionType.AssociateLabelHighlightOnFocus = False
        Me.qcmbTransactionType.AssociateLabelPadding = 0
        Me.qcmbTransactionType.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Hidden
        Me.qcmbTransactionType.AssociateLabelText = Nothing
        Me.qcmbTransactionType.BackColor = System.Drawing.Color.White
        Me.qcmbTransactionType.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbTransactionType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbTransactionType.Editable = True
        Me.qcmbTransactionType.FormattingEnabled = True
        Me.qcmbTransactionType.GrowOnGotFocus = False
        Me.qcmbTransactionType.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.NoGrowth
        Me.qcmbTransactionType.HasAssociateLabel = False
        Me.qcmbTransactionType.IsMasterFile = False
        Me.qcmbTransactionType.Location = New System.Drawing.Point(196, 155)
        Me.qcmbTransactionType.Name = "qcmbTransactionType"
        Me.qcmbTransactionType.Size = New System.Drawing.Size(138, 21)
        Me.qcmbTransactionType.TabIndex = 281
        '
        'qtxtPaySched12
        '
        Me.qtxtPaySched12.AllowNegativeNumbers = False
        Me.qtxtPaySched12.AssociateLabel = Nothing
        Me.qtxtPaySched12.AssociateLabelAutoSize = False
        Me.qtxtPaySched12.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched12.AssociateLabelPadding = 0
        Me.qtxtPaySched12.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Hidden
        Me.qtxtPaySched12.AssociateLabelText = Nothing
        Me.qtxtPaySched12.BackColor = System.Drawing.Color.White
        Me.qtxtPaySched12.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched12.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched12.ChangeBackColorOnFocus = True
        Me.qtxtPaySched12.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Free_Form
        Me.qtxtPaySched12.Editable = True
        Me.qtxtPaySched12.EnforceLowerCase = False
        Me.qtxtPaySched12.EnforceNormalCase = False
        Me.qtxtPaySched12.EnforceUpperCase = False
        Me.qtxtPaySched12.HasAssociateLabel = False
        Me.qtxtPaySched12.Location = New System.Drawing.Point(556, 272)
        Me.qtxtPaySched12.MaxLength = 6
        Me.qtxtPaySched12.MoneyPrecision = 2
        Me.qtxtPaySched12.Name = "qtxtPaySched12"
        Me.qtxtPaySched12.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched12.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPaySched12.StripTabsFromClipboardText = True
        Me.qtxtPaySched12.TabIndex = 427
        '
        'qtxtPaySched11
        '
        Me.qtxtPaySched11.AllowNegativeNumbers = False
        Me.qtxtPaySched11.AssociateLabel = Nothing
        Me.qtxtPaySched11.AssociateLabelAutoSize = False
        Me.qtxtPaySched11.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched11.AssociateLabelPadding = 0
        Me.qtxtPaySched11.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Hidden
        Me.qtxtPaySched11.AssociateLabelText = Nothing
        Me.qtxtPaySched11.BackColor = System.Drawing.Color.White
        Me.qtxtPaySched11.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched11.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched11.ChangeBackColorOnFocus = True
        Me.qtxtPaySched11.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Free_Form
        Me.qtxtPaySched11.Editable = True
        Me.qtxtPaySched11.EnforceLowerCase = False
        Me.qtxtPaySched11.EnforceNormalCase = False
        Me.qtxtPaySched11.EnforceUpperCase = False
        Me.qtxtPaySched11.HasAssociateLabel = False
        Me.qtxtPaySched11.Location = New System.Drawing.Point(484, 272)
        Me.qtxtPaySched11.MaxLength = 6
        Me.qtxtPaySched11.MoneyPrecision = 2
        Me.qtxtPaySched11.Name = "qtxtPaySched11"
        Me.qtxtPaySched11.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched11.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPaySched11.StripTabsFromClipboardText = True
        Me.qtxtPaySched11.TabIndex = 426
        '
        'qtxtPaySched10
        '
        Me.qtxtPaySched10.AllowNegativeNumbers = False
        Me.qtxtPaySched10.AssociateLabel = Nothing
        Me.qtxtPaySched10.AssociateLabelAutoSize = False
        Me.qtxtPaySched10.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched10.AssociateLabelPadding = 0
        Me.qtxtPaySched10.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Hidden
        Me.qtxtPaySched10.AssociateLabelText = Nothing
        Me.qtxtPaySched10.BackColor = System.Drawing.Color.White
        Me.qtxtPaySched10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched10.ChangeBackColorOnFocus = True
        Me.qtxtPaySched10.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Free_Form
        Me.qtxtPaySched10.Editable = True
        Me.qtxtPaySched10.EnforceLowerCase = False
        Me.qtxtPaySched10.EnforceNormalCase = False
        Me.qtxtPaySched10.EnforceUpperCase = False
        Me.qtxtPaySched10.HasAssociateLabel = False
        Me.qtxtPaySched10.Location = New System.Drawing.Point(412, 272)
        Me.qtxtPaySched10.MaxLength = 6
        Me.qtxtPaySched10.MoneyPrecision = 2
        Me.qtxtPaySched10.Name = "qtxtPaySched10"
        Me.qtxtPaySched10.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched10.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPaySched10.StripTabsFromClipboardText = True
        Me.qtxtPaySched10.TabIndex = 425
        '
        'qtxtPaySched9
        '
        Me.qtxtPaySched9.AllowNegativeNumbers = False
        Me.qtxtPaySched9.AssociateLabel = Nothing
        Me.qtxtPaySched9.AssociateLabelAutoSize = False
        Me.qtxtPaySched9.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched9.AssociateLabelPadding = 0
        Me.qtxtPaySched9.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Hidden
        Me.qtxtPaySched9.AssociateLabelText = Nothing
        Me.qtxtPaySched9.BackColor = System.Drawing.Color.White
        Me.qtxtPaySched9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched9.ChangeBackColorOnFocus = True
        Me.qtxtPaySched9.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Free_Form
        Me.qtxtPaySched9.Editable = True
        Me.qtxtPaySched9.EnforceLowerCase = False
        Me.qtxtPaySched9.EnforceNormalCase = False
        Me.qtxtPaySched9.EnforceUpperCase = False
        Me.qtxtPaySched9.HasAssociateLabel = False
        Me.qtxtPaySched9.Location = New System.Drawing.Point(340, 272)
        Me.qtxtPaySched9.MaxLength = 6
        Me.qtxtPaySched9.MoneyPrecision = 2
        Me.qtxtPaySched9.Name = "qtxtPaySched9"
        Me.qtxtPaySched9.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched9.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPaySched9.StripTabsFromClipboardText = True
        Me.qtxtPaySched9.TabIndex = 424
        '
        'qtxtPaySched8
        '
        Me.qtxtPaySched8.AllowNegativeNumbers = False
        Me.qtxtPaySched8.AssociateLabel = Nothing
        Me.qtxtPaySched8.AssociateLabelAutoSize = False
        Me.qtxtPaySched8.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched8.AssociateLabelPadding = 0
        Me.qtxtPaySched8.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Hidden
        Me.qtxtPaySched8.AssociateLabelText = Nothing
        Me.qtxtPaySched8.BackColor = System.Drawing.Color.White
        Me.qtxtPaySched8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched8.ChangeBackColorOnFocus = True
        Me.qtxtPaySched8.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Free_Form
        Me.qtxtPaySched8.Editable = True
        Me.qtxtPaySched8.EnforceLowerCase = False
        Me.qtxtPaySched8.EnforceNormalCase = False
        Me.qtxtPaySched8.EnforceUpperCase = False
        Me.qtxtPaySched8.HasAssociateLabel = False
        Me.qtxtPaySched8.Location = New System.Drawing.Point(268, 272)
        Me.qtxtPaySched8.MaxLength = 6
        Me.qtxtPaySched8.MoneyPrecision = 2
        Me.qtxtPaySched8.Name = "qtxtPaySched8"
        Me.qtxtPaySched8.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched8.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPaySched8.StripTabsFromClipboardText = True
        Me.qtxtPaySched8.TabIndex = 423
        '
        'qtxtPaySched7
        '
        Me.qtxtPaySched7.AllowNegativeNumbers = False
        Me.qtxtPaySched7.AssociateLabel = Nothing
        Me.qtxtPaySched7.AssociateLabelAutoSize = False
        Me.qtxtPaySched7.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched7.AssociateLabelPadding = 0
        Me.qtxtPaySched7.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Hidden
        Me.qtxtPaySched7.AssociateLabelText = Nothing
        Me.qtxtPaySched7.BackColor = System.Drawing.Color.White
        Me.qtxtPaySched7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched7.ChangeBackColorOnFocus = True
        Me.qtxtPaySched7.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Free_Form
        Me.qtxtPaySched7.Editable = True
        Me.qtxtPaySched7.EnforceLowerCase = False
        Me.qtxtPaySched7.EnforceNormalCase = False
        Me.qtxtPaySched7.EnforceUpperCase = False
        Me.qtxtPaySched7.HasAssociateLabel = False
        Me.qtxtPaySched7.Location = New System.Drawing.Point(196, 272)
        Me.qtxtPaySched7.MaxLength = 6
        Me.qtxtPaySched7.MoneyPrecision = 2
        Me.qtxtPaySched7.Name = "qtxtPaySched7"
        Me.qtxtPaySched7.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched7.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPaySched7.StripTabsFromClipboardText = True
        Me.qtxtPaySched7.TabIndex = 422
        '
        'qtxtPaySched6
        '
        Me.qtxtPaySched6.AllowNegativeNumbers = False
        Me.qtxtPaySched6.AssociateLabel = Nothing
        Me.qtxtPaySched6.AssociateLabelAutoSize = False
        Me.qtxtPaySched6.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched6.AssociateLabelPadding = 0
        Me.qtxtPaySched6.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Hidden
        Me.qtxtPaySched6.AssociateLabelText = Nothing
        Me.qtxtPaySched6.BackColor = System.Drawing.Color.White
        Me.qtxtPaySched6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched6.ChangeBackColorOnFocus = True
        Me.qtxtPaySched6.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Free_Form
        Me.qtxtPaySched6.Editable = True
        Me.qtxtPaySched6.EnforceLowerCase = False
        Me.qtxtPaySched6.EnforceNormalCase = False
        Me.qtxtPaySched6.EnforceUpperCase = False
        Me.qtxtPaySched6.HasAssociateLabel = False
        Me.qtxtPaySched6.Location = New System.Drawing.Point(556, 246)
        Me.qtxtPaySched6.MaxLength = 6
        Me.qtxtPaySched6.MoneyPrecision = 2
        Me.qtxtPaySched6.Name = "qtxtPaySched6"
        Me.qtxtPaySched6.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched6.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPaySched6.StripTabsFromClipboardText = True
        Me.qtxtPaySched6.TabIndex = 421
        '
        'qtxtPaySched5
        '
        Me.qtxtPaySched5.AllowNegativeNumbers = False
        Me.qtxtPaySched5.AssociateLabel = Nothing
        Me.qtxtPaySched5.AssociateLabelAutoSize = False
        Me.qtxtPaySched5.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched5.AssociateLabelPadding = 0
        Me.qtxtPaySched5.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Hidden
        Me.qtxtPaySched5.AssociateLabelText = Nothing
        Me.qtxtPaySched5.BackColor = System.Drawing.Color.White
        Me.qtxtPaySched5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched5.ChangeBackColorOnFocus = True
        Me.qtxtPaySched5.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Free_Form
        Me.qtxtPaySched5.Editable = True
        Me.qtxtPaySched5.EnforceLowerCase = False
        Me.qtxtPaySched5.EnforceNormalCase = False
        Me.qtxtPaySched5.EnforceUpperCase = False
        Me.qtxtPaySched5.HasAssociateLabel = False
        Me.qtxtPaySched5.Location = New System.Drawing.Point(484, 246)
        Me.qtxtPaySched5.MaxLength = 6
        Me.qtxtPaySched5.MoneyPrecision = 2
        Me.qtxtPaySched5.Name = "qtxtPaySched5"
        Me.qtxtPaySched5.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched5.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPaySched5.StripTabsFromClipboardText = True
        Me.qtxtPaySched5.TabIndex = 420
        '
        'qtxtPaySched4
        '
        Me.qtxtPaySched4.AllowNegativeNumbers = False
        Me.qtxtPaySched4.AssociateLabel = Nothing
        Me.qtxtPaySched4.AssociateLabelAutoSize = False
        Me.qtxtPaySched4.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched4.AssociateLabelPadding = 0
        Me.qtxtPaySched4.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Hidden
        Me.qtxtPaySched4.AssociateLabelText = Nothing
        Me.qtxtPaySched4.BackColor = System.Drawing.Color.White
        Me.qtxtPaySched4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched4.ChangeBackColorOnFocus = True
        Me.qtxtPaySched4.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Free_Form
        Me.qtxtPaySched4.Editable = True
        Me.qtxtPaySched4.EnforceLowerCase = False
        Me.qtxtPaySched4.EnforceNormalCase = False
        Me.qtxtPaySched4.EnforceUpperCase = False
        Me.qtxtPaySched4.HasAssociateLabel = False
        Me.qtxtPaySched4.Location = New System.Drawing.Point(412, 246)
        Me.qtxtPaySched4.MaxLength = 6
        Me.qtxtPaySched4.MoneyPrecision = 2
        Me.qtxtPaySched4.Name = "qtxtPaySched4"
        Me.qtxtPaySched4.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched4.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPaySched4.StripTabsFromClipboardText = True
        Me.qtxtPaySched4.TabIndex = 419
        '
        'qbttnPaySched
        '
        Me.qbttnPaySched.Location = New System.Drawing.Point(43, 242)
        Me.qbttnPaySched.Name = "qbttnPaySched"
        Me.qbttnPaySched.Size = New System.Drawing.Size(26, 26)
        Me.qbttnPaySched.TabIndex = 429
        Me.qbttnPaySched.TabStop = False
        Me.qbttnPaySched.UseVisualStyleBackColor = True
        '
        'qtxtPaySched3
        '
        Me.qtxtPaySched3.AllowNegativeNumbers = False
        Me.qtxtPaySched3.AssociateLabel = Nothing
        Me.qtxtPaySched3.AssociateLabelAutoSize = False
        Me.qtxtPaySched3.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched3.AssociateLabelPadding = 0
        Me.qtxtPaySched3.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Hidden
        Me.qtxtPaySched3.AssociateLabelText = Nothing
        Me.qtxtPaySched3.BackColor = System.Drawing.Color.White
        Me.qtxtPaySched3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched3.ChangeBackColorOnFocus = True
        Me.qtxtPaySched3.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Free_Form
        Me.qtxtPaySched3.Editable = True
        Me.qtxtPaySched3.EnforceLowerCase = False
        Me.qtxtPaySched3.EnforceNormalCase = False
        Me.qtxtPaySched3.EnforceUpperCase = False
        Me.qtxtPaySched3.HasAssociateLabel = False
        Me.qtxtPaySched3.Location = New System.Drawing.Point(340, 246)
        Me.qtxtPaySched3.MaxLength = 6
        Me.qtxtPaySched3.MoneyPrecision = 2
        Me.qtxtPaySched3.Name = "qtxtPaySched3"
        Me.qtxtPaySched3.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched3.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPaySched3.StripTabsFromClipboardText = True
        Me.qtxtPaySched3.TabIndex = 418
        '
        'qtxtPaySched2
        '
        Me.qtxtPaySched2.AllowNegativeNumbers = False
        Me.qtxtPaySched2.AssociateLabel = Nothing
        Me.qtxtPaySched2.AssociateLabelAutoSize = False
        Me.qtxtPaySched2.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched2.AssociateLabelPadding = 0
        Me.qtxtPaySched2.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Hidden
        Me.qtxtPaySched2.AssociateLabelText = Nothing
        Me.qtxtPaySched2.BackColor = System.Drawing.Color.White
        Me.qtxtPaySched2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched2.ChangeBackColorOnFocus = True
        Me.qtxtPaySched2.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Free_Form
        Me.qtxtPaySched2.Editable = True
        Me.qtxtPaySched2.EnforceLowerCase = False
        Me.qtxtPaySched2.EnforceNormalCase = False
        Me.qtxtPaySched2.EnforceUpperCase = False
        Me.qtxtPaySched2.HasAssociateLabel = False
        Me.qtxtPaySched2.Location = New System.Drawing.Point(268, 246)
        Me.qtxtPaySched2.MaxLength = 6
        Me.qtxtPaySched2.MoneyPrecision = 2
        Me.qtxtPaySched2.Name = "qtxtPaySched2"
        Me.qtxtPaySched2.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched2.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPaySched2.StripTabsFromClipboardText = True
        Me.qtxtPaySched2.TabIndex = 417
        '
        'qtxtPaySched1
        '
        Me.qtxtPaySched1.AllowNegativeNumbers = False
        Me.qtxtPaySched1.AssociateLabel = Nothing
        Me.qtxtPaySched1.AssociateLabelAutoSize = False
        Me.qtxtPaySched1.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched1.AssociateLabelPadding = 0
        Me.qtxtPaySched1.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Hidden
        Me.qtxtPaySched1.AssociateLabelText = Nothing
        Me.qtxtPaySched1.BackColor = System.Drawing.Color.White
        Me.qtxtPaySched1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched1.ChangeBackColorOnFocus = True
        Me.qtxtPaySched1.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Free_Form
        Me.qtxtPaySched1.Editable = True
        Me.qtxtPaySched1.EnforceLowerCase = False
        Me.qtxtPaySched1.EnforceNormalCase = False
        Me.qtxtPaySched1.EnforceUpperCase = False
        Me.qtxtPaySched1.HasAssociateLabel = False
        Me.qtxtPaySched1.Location = New System.Drawing.Point(196, 246)
        Me.qtxtPaySched1.MaxLength = 6
        Me.qtxtPaySched1.MoneyPrecision = 2
        Me.qtxtPaySched1.Name = "qtxtPaySched1"
        Me.qtxtPaySched1.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched1.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPaySched1.StripTabsFromClipboardText = True
        Me.qtxtPaySched1.TabIndex = 416
        '
        'QssLabel15
        '
        Me.QssLabel15.AutoSize = True
        Me.QssLabel15.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel15.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel15.BorderWidth = 1.3!
        Me.QssLabel15.Location = New System.Drawing.Point(111, 249)
        Me.QssLabel15.Name = "QssLabel15"
        Me.QssLabel15.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel15.Size = New System.Drawing.Size(81, 13)
        Me.QssLabel15.TabIndex = 428
        Me.QssLabel15.Text = "Pay Schedules:"
        Me.QssLabel15.WillDrawBorder = True
        '
        'UcMFPayType2
        '
        Me.UcMFPayType2.Count = 5
        Me.UcMFPayType2.lblPayType = "Attendance Pay Type :"
        Me.UcMFPayType2.Location = New System.Drawing.Point(43, 214)
        Me.UcMFPayType2.Name = "UcMFPayType2"
        Me.UcMFPayType2.Size = New System.Drawing.Size(443, 26)
        Me.UcMFPayType2.TabIndex = 284
        '
        'UcMFPayType1
        '
        Me.UcMFPayType1.Count = 5
        Me.UcMFPayType1.lblPayType = "Time Card Pay Type :"
        Me.UcMFPayType1.Location = New System.Drawing.Point(43, 182)
        Me.UcMFPayType1.Name = "UcMFPayType1"
        Me.UcMFPayType1.Size = New System.Drawing.Size(443, 26)
        Me.UcMFPayType1.TabIndex = 283
        '
        'ucPTA200
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qtxtPaySched12)
        Me.Controls.Add(Me.qtxtPaySched11)
        Me.Controls.Add(Me.qtxtPaySched10)
        Me.Controls.Add(Me.qtxtPaySched9)
        Me.Controls.Add(Me.qtxtPaySched8)
        Me.Controls.Add(Me.qtxtPaySched7)
        Me.Controls.Add(Me.qtxtPaySched6)
        Me.Controls.Add(Me.qtxtPaySched5)
        Me.Controls.Add(Me.qtxtPaySched4)
        Me.Controls.Add(Me.qbttnPaySched)
        Me.Controls.Add(Me.qtxtPaySched3)
        Me.Controls.Add(Me.qtxtPaySched2)
        Me.Controls.Add(Me.qtxtPaySched1)
        Me.Controls.Add(Me.QssLabel15)
        Me.Controls.Add(Me.UcMFPayType2)
        Me.Controls.Add(Me.UcMFPayType1)
        Me.Controls.Add(Me.QssLabel3)
        Me.Controls.Add(Me.qcmbTransactionType)
        Me.Controls.Add(Me.QssLabel1)
        Me.Controls.Add(Me.QssLabel23)
        Me.Controls.Add(Me.qdateEnd)
        Me.Controls.Add(Me.qdateStart)
        Me.Controls.Add(Me.QssLabel6)
        Me.Controls.Add(Me.qcmbSite)
        Me.Controls.Add(Me.QssLabel2)
        Me.Controls.Add(Me.txtBatch)
        Me.Name = "ucPTA200"
        Me.Size = New System.Drawing.Size(680, 354)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents QssLabel2 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents txtBatch As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents QssLabel6 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents qcmbSite As QSSSystem.GUI.Controls.QSSComboBox
    Friend WithEvents QssLabel23 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssLabel1 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents qdateStart As QSSSystem.GUI.Controls.QSSDateTimePicker2
    Friend WithEvents qdateEnd As QSSSystem.GUI.Controls.QSSDateTimePicker2
    Friend WithEvents QssLabel3 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents qcmbTransactionType As QSSSystem.GUI.Controls.QSSComboBox
    Friend WithEvents UcMFPayType1 As RalviDor.ucMFPayType
    Friend WithEvents UcMFPayType2 As RalviDor.ucMFPayType
    Friend WithEvents qtxtPaySched12 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtPaySched11 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtPaySched10 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtPaySched9 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtPaySched8 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtPaySched7 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtPaySched6 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtPaySched5 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtPaySched4 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qbttnPaySched As System.Windows.Forms.Button
    Friend WithEvents qtxtPaySched3 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtPaySched2 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtPaySched1 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents QssLabel15 As QSSSystem.GUI.Controls.QSSLabel

End Class
