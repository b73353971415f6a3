<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucJH0100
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
        Me.qbttnFormat = New System.Windows.Forms.Button
        Me.qtxtSSN10 = New System.Windows.Forms.MaskedTextBox
        Me.qtxtSSN9 = New System.Windows.Forms.MaskedTextBox
        Me.qtxtSSN8 = New System.Windows.Forms.MaskedTextBox
        Me.qtxtSSN7 = New System.Windows.Forms.MaskedTextBox
        Me.qtxtSSN6 = New System.Windows.Forms.MaskedTextBox
        Me.qtxtSSN5 = New System.Windows.Forms.MaskedTextBox
        Me.qtxtSSN4 = New System.Windows.Forms.MaskedTextBox
        Me.qtxtSSN3 = New System.Windows.Forms.MaskedTextBox
        Me.qtxtSSN2 = New System.Windows.Forms.MaskedTextBox
        Me.qtxtSSN1 = New System.Windows.Forms.MaskedTextBox
        Me.TeltanorLabel7 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel5 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qchkInclTerm = New TELTANORSystem.GUI.Controls.TELTANORCheckBox
        Me.qdateDateFrom = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
        Me.qdateDateTo = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
        Me.TeltanorLabel6 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtToYear = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtFromYear = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qcmbSortOrder = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel4 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qcmbInactive = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.qlblActivate = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtFormatID = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.TeltanorLabel23 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtBxRpTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.TeltanorLabel22 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qlblReportType = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qcmbFormat = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.UcMFBargainingUnit1 = New ucMFBargainingUnit
        Me.UcMFWorkLocation1 = New ucMFWorkLocation
        Me.UcMFPayGroup1 = New ucMFPayGroup
        Me.UcMFControlGroup1 = New ucMFControlGroup
        Me.UcMFJobCode1 = New ucMFJobCode
        Me.UcMFPositions1 = New ucMFPositions
        Me.UcMFJobCategory1 = New ucMFJobCategory
        Me.SuspendLayout()
        '
        'qbttnFormat
        '
        Me.qbttnFormat.Location = New System.Drawing.Point(75, 60)
        Me.qbttnFormat.Name = "qbttnFormat"
        Me.qbttnFormat.Size = New System.Drawing.Size(26, 26)
        Me.qbttnFormat.TabIndex = 235
        Me.qbttnFormat.UseVisualStyleBackColor = True
        Me.qbttnFormat.Visible = False
        '
        'qtxtSSN10
        '
        Me.qtxtSSN10.Location = New System.Drawing.Point(855, 192)
        Me.qtxtSSN10.Mask = "000-00-0000"
        Me.qtxtSSN10.Name = "qtxtSSN10"
        Me.qtxtSSN10.Size = New System.Drawing.Size(74, 20)
        Me.qtxtSSN10.TabIndex = 18
        Me.qtxtSSN10.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qtxtSSN9
        '
        Me.qtxtSSN9.Location = New System.Drawing.Point(775, 192)
        Me.qtxtSSN9.Mask = "000-00-0000"
        Me.qtxtSSN9.Name = "qtxtSSN9"
        Me.qtxtSSN9.Size = New System.Drawing.Size(74, 20)
        Me.qtxtSSN9.TabIndex = 17
        Me.qtxtSSN9.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qtxtSSN8
        '
        Me.qtxtSSN8.Location = New System.Drawing.Point(695, 192)
        Me.qtxtSSN8.Mask = "000-00-0000"
        Me.qtxtSSN8.Name = "qtxtSSN8"
        Me.qtxtSSN8.Size = New System.Drawing.Size(74, 20)
        Me.qtxtSSN8.TabIndex = 16
        Me.qtxtSSN8.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qtxtSSN7
        '
        Me.qtxtSSN7.Location = New System.Drawing.Point(613, 192)
        Me.qtxtSSN7.Mask = "000-00-0000"
        Me.qtxtSSN7.Name = "qtxtSSN7"
        Me.qtxtSSN7.Size = New System.Drawing.Size(74, 20)
        Me.qtxtSSN7.TabIndex = 15
        Me.qtxtSSN7.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qtxtSSN6
        '
        Me.qtxtSSN6.Location = New System.Drawing.Point(533, 192)
        Me.qtxtSSN6.Mask = "000-00-0000"
        Me.qtxtSSN6.Name = "qtxtSSN6"
        Me.qtxtSSN6.Size = New System.Drawing.Size(74, 20)
        Me.qtxtSSN6.TabIndex = 14
        Me.qtxtSSN6.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qtxtSSN5
        '
        Me.qtxtSSN5.Location = New System.Drawing.Point(453, 192)
        Me.qtxtSSN5.Mask = "000-00-0000"
        Me.qtxtSSN5.Name = "qtxtSSN5"
        Me.qtxtSSN5.Size = New System.Drawing.Size(74, 20)
        Me.qtxtSSN5.TabIndex = 13
        Me.qtxtSSN5.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qtxtSSN4
        '
        Me.qtxtSSN4.Location = New System.Drawing.Point(373, 192)
        Me.qtxtSSN4.Mask = "000-00-0000"
        Me.qtxtSSN4.Name = "qtxtSSN4"
        Me.qtxtSSN4.Size = New System.Drawing.Size(74, 20)
        Me.qtxtSSN4.TabIndex = 12
        Me.qtxtSSN4.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qtxtSSN3
        '
        Me.qtxtSSN3.Location = New System.Drawing.Point(293, 192)
        Me.qtxtSSN3.Mask = "000-00-0000"
        Me.qtxtSSN3.Name = "qtxtSSN3"
        Me.qtxtSSN3.Size = New System.Drawing.Size(74, 20)
        Me.qtxtSSN3.TabIndex = 11
        Me.qtxtSSN3.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qtxtSSN2
        '
        Me.qtxtSSN2.Location = New System.Drawing.Point(211, 192)
        Me.qtxtSSN2.Mask = "000-00-0000"
        Me.qtxtSSN2.Name = "qtxtSSN2"
        Me.qtxtSSN2.Size = New System.Drawing.Size(74, 20)
        Me.qtxtSSN2.TabIndex = 10
        Me.qtxtSSN2.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qtxtSSN1
        '
        Me.qtxtSSN1.Location = New System.Drawing.Point(131, 192)
        Me.qtxtSSN1.Mask = "000-00-0000"
        Me.qtxtSSN1.Name = "qtxtSSN1"
        Me.qtxtSSN1.Size = New System.Drawing.Size(74, 20)
        Me.qtxtSSN1.TabIndex = 9
        Me.qtxtSSN1.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'TeltanorLabel7
        '
        Me.TeltanorLabel7.AutoSize = True
        Me.TeltanorLabel7.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel7.BorderWidth = 1.3!
        Me.TeltanorLabel7.Location = New System.Drawing.Point(93, 195)
        Me.TeltanorLabel7.Name = "TeltanorLabel7"
        Me.TeltanorLabel7.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.Size = New System.Drawing.Size(32, 13)
        Me.TeltanorLabel7.TabIndex = 261
        Me.TeltanorLabel7.Text = "SSN:"
        Me.TeltanorLabel7.WillDrawBorder = True
        '
        'TeltanorLabel5
        '
        Me.TeltanorLabel5.AutoSize = True
        Me.TeltanorLabel5.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel5.BorderWidth = 1.3!
        Me.TeltanorLabel5.Location = New System.Drawing.Point(520, 147)
        Me.TeltanorLabel5.Name = "TeltanorLabel5"
        Me.TeltanorLabel5.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.Size = New System.Drawing.Size(49, 13)
        Me.TeltanorLabel5.TabIndex = 249
        Me.TeltanorLabel5.Text = "Date To:"
        Me.TeltanorLabel5.WillDrawBorder = True
        '
        'qchkInclTerm
        '
        Me.qchkInclTerm.AutoSize = True
        Me.qchkInclTerm.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkInclTerm.Editable = True
        Me.qchkInclTerm.Location = New System.Drawing.Point(12, 169)
        Me.qchkInclTerm.Name = "qchkInclTerm"
        Me.qchkInclTerm.Size = New System.Drawing.Size(174, 17)
        Me.qchkInclTerm.TabIndex = 8
        Me.qchkInclTerm.Text = "Include Terminated Employees:"
        Me.qchkInclTerm.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.qchkInclTerm.UseVisualStyleBackColor = True
        '
        'qdateDateFrom
        '
        Me.qdateDateFrom.AssociateLabel = Nothing
        Me.qdateDateFrom.AssociateLabelAutoSize = False
        Me.qdateDateFrom.AssociateLabelHighlightOnFocus = False
        Me.qdateDateFrom.AssociateLabelPadding = 0
        Me.qdateDateFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qdateDateFrom.AssociateLabelText = Nothing
        Me.qdateDateFrom.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateDateFrom.ChangeBackColorOnFocus = True
        Me.qdateDateFrom.CustomFormat = "MM/dd/yyyy"
        Me.qdateDateFrom.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.ClearOut
        Me.qdateDateFrom.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.ddMMyyyy
        Me.qdateDateFrom.Editable = True
        Me.qdateDateFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateDateFrom.HasAssociateLabel = False
        Me.qdateDateFrom.Location = New System.Drawing.Point(172, 143)
        Me.qdateDateFrom.Name = "qdateDateFrom"
        Me.qdateDateFrom.Size = New System.Drawing.Size(98, 20)
        Me.qdateDateFrom.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Text
        Me.qdateDateFrom.TabIndex = 6
        Me.qdateDateFrom.TabStop = False
        Me.qdateDateFrom.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'qdateDateTo
        '
        Me.qdateDateTo.AssociateLabel = Nothing
        Me.qdateDateTo.AssociateLabelAutoSize = False
        Me.qdateDateTo.AssociateLabelHighlightOnFocus = False
        Me.qdateDateTo.AssociateLabelPadding = 0
        Me.qdateDateTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qdateDateTo.AssociateLabelText = Nothing
        Me.qdateDateTo.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateDateTo.ChangeBackColorOnFocus = True
        Me.qdateDateTo.CustomFormat = "MM/dd/yyyy"
        Me.qdateDateTo.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.ClearOut
        Me.qdateDateTo.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.ddMMyyyy
        Me.qdateDateTo.Editable = True
        Me.qdateDateTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateDateTo.HasAssociateLabel = False
        Me.qdateDateTo.Location = New System.Drawing.Point(575, 143)
        Me.qdateDateTo.Name = "qdateDateTo"
        Me.qdateDateTo.Size = New System.Drawing.Size(98, 20)
        Me.qdateDateTo.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Text
        Me.qdateDateTo.TabIndex = 7
        Me.qdateDateTo.TabStop = False
        Me.qdateDateTo.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'TeltanorLabel6
        '
        Me.TeltanorLabel6.AutoSize = True
        Me.TeltanorLabel6.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel6.BorderWidth = 1.3!
        Me.TeltanorLabel6.Location = New System.Drawing.Point(108, 147)
        Me.TeltanorLabel6.Name = "TeltanorLabel6"
        Me.TeltanorLabel6.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.Size = New System.Drawing.Size(59, 13)
        Me.TeltanorLabel6.TabIndex = 248
        Me.TeltanorLabel6.Text = "Date From:"
        Me.TeltanorLabel6.WillDrawBorder = True
        '
        'qtxtToYear
        '
        Me.qtxtToYear.AllowNegativeNumbers = False
        Me.qtxtToYear.AssociateLabel = Nothing
        Me.qtxtToYear.AssociateLabelAutoSize = False
        Me.qtxtToYear.AssociateLabelHighlightOnFocus = False
        Me.qtxtToYear.AssociateLabelPadding = 0
        Me.qtxtToYear.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtToYear.AssociateLabelText = Nothing
        Me.qtxtToYear.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtToYear.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtToYear.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtToYear.ChangeBackColorOnFocus = True
        Me.qtxtToYear.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Anything
        Me.qtxtToYear.Editable = True
        Me.qtxtToYear.EnforceLowerCase = False
        Me.qtxtToYear.EnforceNormalCase = False
        Me.qtxtToYear.EnforceUpperCase = False
        Me.qtxtToYear.HasAssociateLabel = False
        Me.qtxtToYear.Location = New System.Drawing.Point(575, 117)
        Me.qtxtToYear.MaxLength = 2
        Me.qtxtToYear.MoneyPrecision = 2
        Me.qtxtToYear.Name = "qtxtToYear"
        Me.qtxtToYear.Size = New System.Drawing.Size(30, 20)
        Me.qtxtToYear.TabIndex = 5
        '
        'qtxtFromYear
        '
        Me.qtxtFromYear.AllowNegativeNumbers = False
        Me.qtxtFromYear.AssociateLabel = Nothing
        Me.qtxtFromYear.AssociateLabelAutoSize = False
        Me.qtxtFromYear.AssociateLabelHighlightOnFocus = False
        Me.qtxtFromYear.AssociateLabelPadding = 0
        Me.qtxtFromYear.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtFromYear.AssociateLabelText = Nothing
        Me.qtxtFromYear.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFromYear.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFromYear.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFromYear.ChangeBackColorOnFocus = True
        Me.qtxtFromYear.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Anything
        Me.qtxtFromYear.Editable = True
        Me.qtxtFromYear.EnforceLowerCase = False
        Me.qtxtFromYear.EnforceNormalCase = False
        Me.qtxtFromYear.EnforceUpperCase = False
        Me.qtxtFromYear.HasAssociateLabel = False
        Me.qtxtFromYear.Location = New System.Drawing.Point(173, 117)
        Me.qtxtFromYear.MaxLength = 2
        Me.qtxtFromYear.MoneyPrecision = 2
        Me.qtxtFromYear.Name = "qtxtFromYear"
        Me.qtxtFromYear.Size = New System.Drawing.Size(30, 20)
        Me.qtxtFromYear.TabIndex = 4
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.AutoSize = True
        Me.TeltanorLabel3.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel3.BorderWidth = 1.3!
        Me.TeltanorLabel3.Location = New System.Drawing.Point(521, 120)
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.Size = New System.Drawing.Size(48, 13)
        Me.TeltanorLabel3.TabIndex = 245
        Me.TeltanorLabel3.Text = "To Year:"
        Me.TeltanorLabel3.WillDrawBorder = True
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = True
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = 1.3!
        Me.TeltanorLabel2.Location = New System.Drawing.Point(109, 120)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(58, 13)
        Me.TeltanorLabel2.TabIndex = 243
        Me.TeltanorLabel2.Text = "From Year:"
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'qcmbSortOrder
        '
        Me.qcmbSortOrder.AssociateLabel = Nothing
        Me.qcmbSortOrder.AssociateLabelAutoSize = False
        Me.qcmbSortOrder.AssociateLabelHighlightOnFocus = False
        Me.qcmbSortOrder.AssociateLabelPadding = 0
        Me.qcmbSortOrder.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbSortOrder.AssociateLabelText = Nothing
        Me.qcmbSortOrder.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.qcmbSortOrder.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbSortOrder.BackColor = System.Drawing.Color.White
        Me.qcmbSortOrder.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSortOrder.Editable = True
        Me.qcmbSortOrder.FormattingEnabled = True
        Me.qcmbSortOrder.GrowOnGotFocus = False
        Me.qcmbSortOrder.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbSortOrder.HasAssociateLabel = False
        Me.qcmbSortOrder.IsMasterFile = False
        Me.qcmbSortOrder.Location = New System.Drawing.Point(575, 90)
        Me.qcmbSortOrder.Name = "qcmbSortOrder"
        Me.qcmbSortOrder.Size = New System.Drawing.Size(90, 21)
        Me.qcmbSortOrder.TabIndex = 3
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(514, 93)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(58, 13)
        Me.TeltanorLabel1.TabIndex = 241
        Me.TeltanorLabel1.Text = "Sort Order:"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'TeltanorLabel4
        '
        Me.TeltanorLabel4.AutoSize = True
        Me.TeltanorLabel4.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel4.BorderWidth = 1.3!
        Me.TeltanorLabel4.Location = New System.Drawing.Point(106, 93)
        Me.TeltanorLabel4.Name = "TeltanorLabel4"
        Me.TeltanorLabel4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.Size = New System.Drawing.Size(60, 13)
        Me.TeltanorLabel4.TabIndex = 239
        Me.TeltanorLabel4.Text = "Report For:"
        Me.TeltanorLabel4.WillDrawBorder = True
        '
        'qcmbInactive
        '
        Me.qcmbInactive.AssociateLabel = Nothing
        Me.qcmbInactive.AssociateLabelAutoSize = False
        Me.qcmbInactive.AssociateLabelHighlightOnFocus = False
        Me.qcmbInactive.AssociateLabelPadding = 0
        Me.qcmbInactive.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbInactive.AssociateLabelText = Nothing
        Me.qcmbInactive.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.qcmbInactive.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbInactive.BackColor = System.Drawing.Color.White
        Me.qcmbInactive.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbInactive.Editable = True
        Me.qcmbInactive.FormattingEnabled = True
        Me.qcmbInactive.GrowOnGotFocus = False
        Me.qcmbInactive.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbInactive.HasAssociateLabel = False
        Me.qcmbInactive.IsMasterFile = False
        Me.qcmbInactive.Location = New System.Drawing.Point(575, 64)
        Me.qcmbInactive.Name = "qcmbInactive"
        Me.qcmbInactive.Size = New System.Drawing.Size(57, 21)
        Me.qcmbInactive.TabIndex = 2
        '
        'qlblActivate
        '
        Me.qlblActivate.AutoSize = True
        Me.qlblActivate.BorderColor = System.Drawing.Color.Blue
        Me.qlblActivate.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblActivate.BorderWidth = 1.3!
        Me.qlblActivate.Location = New System.Drawing.Point(449, 67)
        Me.qlblActivate.Name = "qlblActivate"
        Me.qlblActivate.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblActivate.Size = New System.Drawing.Size(123, 13)
        Me.qlblActivate.TabIndex = 237
        Me.qlblActivate.Text = "Report Inactive Formats:"
        Me.qlblActivate.WillDrawBorder = True
        '
        'qtxtFormatID
        '
        Me.qtxtFormatID.AllowNegativeNumbers = False
        Me.qtxtFormatID.AssociateLabel = Nothing
        Me.qtxtFormatID.AssociateLabelAutoSize = False
        Me.qtxtFormatID.AssociateLabelHighlightOnFocus = False
        Me.qtxtFormatID.AssociateLabelPadding = 0
        Me.qtxtFormatID.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtFormatID.AssociateLabelText = Nothing
        Me.qtxtFormatID.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFormatID.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFormatID.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFormatID.ChangeBackColorOnFocus = True
        Me.qtxtFormatID.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Anything
        Me.qtxtFormatID.Editable = True
        Me.qtxtFormatID.EnforceLowerCase = False
        Me.qtxtFormatID.EnforceNormalCase = False
        Me.qtxtFormatID.EnforceUpperCase = False
        Me.qtxtFormatID.HasAssociateLabel = False
        Me.qtxtFormatID.Location = New System.Drawing.Point(173, 64)
        Me.qtxtFormatID.MaxLength = 6
        Me.qtxtFormatID.MoneyPrecision = 2
        Me.qtxtFormatID.Name = "qtxtFormatID"
        Me.qtxtFormatID.Size = New System.Drawing.Size(56, 20)
        Me.qtxtFormatID.TabIndex = 233
        Me.qtxtFormatID.Visible = False
        '
        'TeltanorLabel23
        '
        Me.TeltanorLabel23.AutoSize = True
        Me.TeltanorLabel23.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel23.BorderWidth = 1.3!
        Me.TeltanorLabel23.Location = New System.Drawing.Point(111, 67)
        Me.TeltanorLabel23.Name = "TeltanorLabel23"
        Me.TeltanorLabel23.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.Size = New System.Drawing.Size(56, 13)
        Me.TeltanorLabel23.TabIndex = 234
        Me.TeltanorLabel23.Text = "Format ID:"
        Me.TeltanorLabel23.WillDrawBorder = True
        '
        'qtxtBxRpTitle
        '
        Me.qtxtBxRpTitle.AllowNegativeNumbers = False
        Me.qtxtBxRpTitle.AssociateLabel = Nothing
        Me.qtxtBxRpTitle.AssociateLabelAutoSize = False
        Me.qtxtBxRpTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxRpTitle.AssociateLabelPadding = 0
        Me.qtxtBxRpTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtBxRpTitle.AssociateLabelText = Nothing
        Me.qtxtBxRpTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxRpTitle.ChangeBackColorOnFocus = True
        Me.qtxtBxRpTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Anything
        Me.qtxtBxRpTitle.Editable = True
        Me.qtxtBxRpTitle.EnforceLowerCase = False
        Me.qtxtBxRpTitle.EnforceNormalCase = False
        Me.qtxtBxRpTitle.EnforceUpperCase = False
        Me.qtxtBxRpTitle.HasAssociateLabel = False
        Me.qtxtBxRpTitle.Location = New System.Drawing.Point(172, 35)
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
        Me.TeltanorLabel22.Location = New System.Drawing.Point(103, 38)
        Me.TeltanorLabel22.Name = "TeltanorLabel22"
        Me.TeltanorLabel22.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.Size = New System.Drawing.Size(62, 13)
        Me.TeltanorLabel22.TabIndex = 185
        Me.TeltanorLabel22.Text = "Report Title"
        Me.TeltanorLabel22.WillDrawBorder = True
        '
        'qlblReportType
        '
        Me.qlblReportType.AutoSize = True
        Me.qlblReportType.BorderColor = System.Drawing.Color.Blue
        Me.qlblReportType.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblReportType.BorderWidth = 1.3!
        Me.qlblReportType.Location = New System.Drawing.Point(170, 93)
        Me.qlblReportType.Name = "qlblReportType"
        Me.qlblReportType.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblReportType.Size = New System.Drawing.Size(60, 13)
        Me.qlblReportType.TabIndex = 267
        Me.qlblReportType.Text = "Report For:"
        Me.qlblReportType.WillDrawBorder = True
        '
        'qcmbFormat
        '
        Me.qcmbFormat.AssociateLabel = Nothing
        Me.qcmbFormat.AssociateLabelAutoSize = False
        Me.qcmbFormat.AssociateLabelHighlightOnFocus = False
        Me.qcmbFormat.AssociateLabelPadding = 0
        Me.qcmbFormat.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbFormat.AssociateLabelText = Nothing
        Me.qcmbFormat.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.qcmbFormat.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbFormat.BackColor = System.Drawing.Color.White
        Me.qcmbFormat.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbFormat.Editable = True
        Me.qcmbFormat.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qcmbFormat.FormattingEnabled = True
        Me.qcmbFormat.GrowOnGotFocus = False
        Me.qcmbFormat.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbFormat.HasAssociateLabel = False
        Me.qcmbFormat.IsMasterFile = False
        Me.qcmbFormat.Location = New System.Drawing.Point(173, 64)
        Me.qcmbFormat.Name = "qcmbFormat"
        Me.qcmbFormat.Size = New System.Drawing.Size(233, 22)
        Me.qcmbFormat.TabIndex = 1
        '
        'UcMFBargainingUnit1
        '
        Me.UcMFBargainingUnit1.Location = New System.Drawing.Point(15, 249)
        Me.UcMFBargainingUnit1.Name = "UcMFBargainingUnit1"
        Me.UcMFBargainingUnit1.Size = New System.Drawing.Size(409, 26)
        Me.UcMFBargainingUnit1.TabIndex = 20
        '
        'UcMFWorkLocation1
        '
        Me.UcMFWorkLocation1.Location = New System.Drawing.Point(15, 345)
        Me.UcMFWorkLocation1.Name = "UcMFWorkLocation1"
        Me.UcMFWorkLocation1.Size = New System.Drawing.Size(500, 26)
        Me.UcMFWorkLocation1.TabIndex = 23
        '
        'UcMFPayGroup1
        '
        Me.UcMFPayGroup1.Location = New System.Drawing.Point(15, 377)
        Me.UcMFPayGroup1.Name = "UcMFPayGroup1"
        Me.UcMFPayGroup1.Size = New System.Drawing.Size(409, 26)
        Me.UcMFPayGroup1.TabIndex = 24
        '
        'UcMFControlGroup1
        '
        Me.UcMFControlGroup1.Location = New System.Drawing.Point(15, 409)
        Me.UcMFControlGroup1.Name = "UcMFControlGroup1"
        Me.UcMFControlGroup1.Size = New System.Drawing.Size(700, 26)
        Me.UcMFControlGroup1.TabIndex = 25
        '
        'UcMFJobCode1
        '
        Me.UcMFJobCode1.Location = New System.Drawing.Point(15, 313)
        Me.UcMFJobCode1.Name = "UcMFJobCode1"
        Me.UcMFJobCode1.Size = New System.Drawing.Size(619, 26)
        Me.UcMFJobCode1.TabIndex = 22
        '
        'UcMFPositions1
        '
        Me.UcMFPositions1.Location = New System.Drawing.Point(12, 218)
        Me.UcMFPositions1.Name = "UcMFPositions1"
        Me.UcMFPositions1.Size = New System.Drawing.Size(921, 26)
        Me.UcMFPositions1.TabIndex = 19
        '
        'UcMFJobCategory1
        '
        Me.UcMFJobCategory1.Location = New System.Drawing.Point(15, 281)
        Me.UcMFJobCategory1.Name = "UcMFJobCategory1"
        Me.UcMFJobCategory1.Size = New System.Drawing.Size(500, 26)
        Me.UcMFJobCategory1.TabIndex = 21
        '
        'ucJH0100
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qtxtBxRpTitle)
        Me.Controls.Add(Me.UcMFBargainingUnit1)
        Me.Controls.Add(Me.qlblReportType)
        Me.Controls.Add(Me.UcMFWorkLocation1)
        Me.Controls.Add(Me.UcMFPayGroup1)
        Me.Controls.Add(Me.UcMFControlGroup1)
        Me.Controls.Add(Me.qcmbFormat)
        Me.Controls.Add(Me.UcMFJobCode1)
        Me.Controls.Add(Me.UcMFPositions1)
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
        Me.Controls.Add(Me.qchkInclTerm)
        Me.Controls.Add(Me.qdateDateFrom)
        Me.Controls.Add(Me.TeltanorLabel6)
        Me.Controls.Add(Me.qtxtFromYear)
        Me.Controls.Add(Me.TeltanorLabel5)
        Me.Controls.Add(Me.TeltanorLabel2)
        Me.Controls.Add(Me.TeltanorLabel4)
        Me.Controls.Add(Me.qdateDateTo)
        Me.Controls.Add(Me.qtxtToYear)
        Me.Controls.Add(Me.qbttnFormat)
        Me.Controls.Add(Me.qcmbSortOrder)
        Me.Controls.Add(Me.TeltanorLabel3)
        Me.Controls.Add(Me.TeltanorLabel1)
        Me.Controls.Add(Me.qcmbInactive)
        Me.Controls.Add(Me.qtxtFormatID)
        Me.Controls.Add(Me.qlblActivate)
        Me.Controls.Add(Me.TeltanorLabel23)
        Me.Controls.Add(Me.UcMFJobCategory1)
        Me.Controls.Add(Me.TeltanorLabel22)
        Me.Name = "ucJH0100"
        Me.Size = New System.Drawing.Size(949, 480)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents UcMFBargainingUnit1 As RalviDor.ucMFBargainingUnit
    Friend WithEvents UcMFJobCategory1 As RalviDor.ucMFJobCategory
    Friend WithEvents qtxtBxRpTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel22 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qbttnFormat As System.Windows.Forms.Button
    Friend WithEvents qtxtFormatID As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel23 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbInactive As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qlblActivate As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel4 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbSortOrder As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtFromYear As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtToYear As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel3 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdateDateFrom As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorLabel5 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdateDateTo As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorLabel6 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qchkInclTerm As TELTANORSystem.GUI.Controls.TELTANORCheckBox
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
    Friend WithEvents TeltanorLabel7 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents UcMFPositions1 As RalviDor.ucMFPositions
    Friend WithEvents UcMFJobCode1 As RalviDor.ucMFJobCode
    Friend WithEvents UcMFWorkLocation1 As RalviDor.ucMFWorkLocation
    Friend WithEvents UcMFControlGroup1 As RalviDor.ucMFControlGroup
    Friend WithEvents UcMFPayGroup1 As RalviDor.ucMFPayGroup
    Friend WithEvents qlblReportType As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbFormat As TELTANORSystem.GUI.Controls.TELTANORComboBox

End Class
