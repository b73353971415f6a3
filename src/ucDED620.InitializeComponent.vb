Partial Public Class ucDED620
    Inherits System.Windows.Forms.UserControl


#Region "Component Designer generated code"

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.qtxtBxRpTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.QssLabel22 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qcmbDistrict = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.QssLabel3 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qcmbInclTerminated = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.QssLabel26 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.QssLabel6 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qcmbCancelledWarr = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.QssLabel10 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qtxtEmployeeAmtFrom = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtEmployeeAmtTo = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.QssLabel1 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.QssLabel2 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.QssLabel4 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.QssLabel5 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qtxtEmployerAmtTo = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtEmployerAmtFrom = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayLocation1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.QssLabel7 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qbttnPayLocation = New System.Windows.Forms.Button()
        Me.QssLabel8 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qtxtPayCode5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayCode4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayCode3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayCode2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayCode1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qbttnPayCode = New System.Windows.Forms.Button()
        Me.qtxtBU5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qbttnBU = New System.Windows.Forms.Button()
        Me.QssLabel44 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qtxtPaySched5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPaySched4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPaySched3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPaySched2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPaySched1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qbttnPaySchedule = New System.Windows.Forms.Button()
        Me.QssLabel11 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qcmbSubj1 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.Subjectivity = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbSubj2 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbSubj3 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbSubj4 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qbttnDeductions = New System.Windows.Forms.Button()
        Me.qtxtDeduction20 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtDeduction19 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtDeduction18 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtDeduction17 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtDeduction16 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtDeduction15 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtDeduction14 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtDeduction13 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtDeduction12 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtDeduction11 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtDeduction10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtDeduction9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtDeduction8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtDeduction7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtDeduction6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtDeduction5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtDeduction4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtDeduction3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtDeduction2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtDeduction1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.QssLabel25 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.QssLabel12 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qtxtDeductionsTo = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtDeductionsFrom = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.QssLabel13 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qbttnDeductionsRange = New System.Windows.Forms.Button()
        Me.qcmbMonthFrom = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbMonthTo = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbYearFrom = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbYearTo = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.QssLabel9 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.SuspendLayout()
        '
        'qtxtBxRpTitle
        '
        Me.qtxtBxRpTitle.AllowNegativeNumbers = False
        Me.qtxtBxRpTitle.AssociateLabel = Nothing
        Me.qtxtBxRpTitle.AssociateLabelAutoSize = False
        Me.qtxtBxRpTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxRpTitle.AssociateLabelPadding = 0
        Me.qtxtBxRpTitle.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftJustify
        Me.qtxtBxRpTitle.AssociateLabelText = Nothing
        Me.qtxtBxRpTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxRpTitle.ChangeBackColorOnFocus = True
        Me.qtxtBxRpTitle.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.NoRestriction
        Me.qtxtBxRpTitle.Editable = True
        Me.qtxtBxRpTitle.EnforceLowerCase = False
        Me.qtxtBxRpTitle.EnforceNormalCase = False
        Me.qtxtBxRpTitle.EnforceUpperCase = False
        Me.qtxtBxRpTitle.HasAssociateLabel = False
        Me.qtxtBxRpTitle.Location = New System.Drawing.Point(186, 81)
        Me.qtxtBxRpTitle.MaxLength = 30
        Me.qtxtBxRpTitle.MoneyPrecision = 2
        Me.qtxtBxRpTitle.Name = "qtxtBxRpTitle"
        Me.qtxtBxRpTitle.Size = New System.Drawing.Size(348, 20)
        Me.qtxtBxRpTitle.TabIndex = 0
        '
        'QssLabel22
        '
        Me.QssLabel22.AutoSize = True
        Me.QssLabel22.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel22.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel22.BorderWidth = 1.3!
        Me.QssLabel22.Location = New System.Drawing.Point(118, 84)
        Me.QssLabel22.Name = "QssLabel22"
        Me.QssLabel22.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel22.Size = New System.Drawing.Size(65, 13)
        Me.QssLabel22.TabIndex = 142
        Me.QssLabel22.Text = "Report Title:"
        Me.QssLabel22.WillDrawBorder = True
        '
        'qcmbDistrict
        '
        Me.qcmbDistrict.AssociateLabel = Nothing
        Me.qcmbDistrict.AssociateLabelAutoSize = False
        Me.qcmbDistrict.AssociateLabelHighlightOnFocus = False
        Me.qcmbDistrict.AssociateLabelPadding = 0
        Me.qcmbDistrict.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftJustify
        Me.qcmbDistrict.AssociateLabelText = Nothing
        Me.qcmbDistrict.BackColor = System.Drawing.Color.White
        Me.qcmbDistrict.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbDistrict.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbDistrict.Editable = True
        Me.qcmbDistrict.FormattingEnabled = True
        Me.qcmbDistrict.GrowOnGotFocus = False
        Me.qcmbDistrict.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.ResizeOnBoth
        Me.qcmbDistrict.HasAssociateLabel = False
        Me.qcmbDistrict.IsMasterFile = False
        Me.qcmbDistrict.Location = New System.Drawing.Point(186, 107)
        Me.qcmbDistrict.Name = "qcmbDistrict"
        Me.qcmbDistrict.Size = New System.Drawing.Size(241, 21)
        Me.qcmbDistrict.Sorted = True
        Me.qcmbDistrict.TabIndex = 1
        '
        'QssLabel3
        '
        Me.QssLabel3.AutoSize = True
        Me.QssLabel3.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel3.BorderWidth = 1.3!
        Me.QssLabel3.Location = New System.Drawing.Point(120, 111)
        Me.QssLabel3.Name = "QssLabel3"
        Me.QssLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel3.Size = New System.Drawing.Size(60, 13)
        Me.QssLabel3.TabIndex = 176
        Me.QssLabel3.Text = "For District:"
        Me.QssLabel3.WillDrawBorder = True
        '
        'qcmbInclTerminated
        '
        Me.qcmbInclTerminated.AssociateLabel = Nothing
        Me.qcmbInclTerminated.AssociateLabelAutoSize = False
        Me.qcmbInclTerminated.AssociateLabelHighlightOnFocus = False
        Me.qcmbInclTerminated.AssociateLabelPadding = 0
        Me.qcmbInclTerminated.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftJustify
        Me.qcmbInclTerminated.AssociateLabelText = Nothing
        Me.qcmbInclTerminated.BackColor = System.Drawing.Color.White
        Me.qcmbInclTerminated.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbInclTerminated.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbInclTerminated.Editable = True
        Me.qcmbInclTerminated.FormattingEnabled = True
        Me.qcmbInclTerminated.GrowOnGotFocus = False
        Me.qcmbInclTerminated.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.DoNotResize
        Me.qcmbInclTerminated.HasAssociateLabel = False
        Me.qcmbInclTerminated.IsMasterFile = False
        Me.qcmbInclTerminated.Location = New System.Drawing.Point(186, 134)
        Me.qcmbInclTerminated.Name = "qcmbInclTerminated"
        Me.qcmbInclTerminated.Size = New System.Drawing.Size(60, 21)
        Me.qcmbInclTerminated.TabIndex = 2
        '
        'QssLabel26
        '
        Me.QssLabel26.AutoSize = True
        Me.QssLabel26.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel26.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel26.BorderWidth = 1.3!
        Me.QssLabel26.Location = New System.Drawing.Point(81, 137)
        Me.QssLabel26.Name = "QssLabel26"
        Me.QssLabel26.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel26.Size = New System.Drawing.Size(101, 13)
        Me.QssLabel26.TabIndex = 178
        Me.QssLabel26.Text = "Include Terminated:"
        Me.QssLabel26.WillDrawBorder = True
        '
        'QssLabel6
        '
        Me.QssLabel6.AutoSize = True
        Me.QssLabel6.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel6.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel6.BorderWidth = 1.3!
        Me.QssLabel6.Location = New System.Drawing.Point(36, 164)
        Me.QssLabel6.Name = "QssLabel6"
        Me.QssLabel6.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel6.Size = New System.Drawing.Size(144, 13)
        Me.QssLabel6.TabIndex = 186
        Me.QssLabel6.Text = "Exclude Cancelled Warrants:"
        Me.QssLabel6.WillDrawBorder = True
        '
        'qcmbCancelledWarr
        '
        Me.qcmbCancelledWarr.AssociateLabel = Nothing
        Me.qcmbCancelledWarr.AssociateLabelAutoSize = False
        Me.qcmbCancelledWarr.AssociateLabelHighlightOnFocus = False
        Me.qcmbCancelledWarr.AssociateLabelPadding = 0
        Me.qcmbCancelledWarr.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftJustify
        Me.qcmbCancelledWarr.AssociateLabelText = Nothing
        Me.qcmbCancelledWarr.BackColor = System.Drawing.Color.White
        Me.qcmbCancelledWarr.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbCancelledWarr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbCancelledWarr.Editable = True
        Me.qcmbCancelledWarr.FormattingEnabled = True
        Me.qcmbCancelledWarr.GrowOnGotFocus = False
        Me.qcmbCancelledWarr.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.DoNotResize
        Me.qcmbCancelledWarr.HasAssociateLabel = False
        Me.qcmbCancelledWarr.IsMasterFile = False
        Me.qcmbCancelledWarr.Location = New System.Drawing.Point(186, 161)
        Me.qcmbCancelledWarr.Name = "qcmbCancelledWarr"
        Me.qcmbCancelledWarr.Size = New System.Drawing.Size(60, 21)
        Me.qcmbCancelledWarr.TabIndex = 3
        '
        'QssLabel10
        '
        Me.QssLabel10.AutoSize = True
        Me.QssLabel10.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel10.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel10.BorderWidth = 1.3!
        Me.QssLabel10.Location = New System.Drawing.Point(16, 189)
        Me.QssLabel10.Name = "QssLabel10"
        Me.QssLabel10.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel10.Size = New System.Drawing.Size(162, 13)
        Me.QssLabel10.TabIndex = 190
        Me.QssLabel10.Text = "Comparison Dates (Year/Month):"
        Me.QssLabel10.WillDrawBorder = True
        '
        'qtxtEmployeeAmtFrom
        '
        Me.qtxtEmployeeAmtFrom.AllowNegativeNumbers = False
        Me.qtxtEmployeeAmtFrom.AssociateLabel = Nothing
        Me.qtxtEmployeeAmtFrom.AssociateLabelAutoSize = False
        Me.qtxtEmployeeAmtFrom.AssociateLabelHighlightOnFocus = False
        Me.qtxtEmployeeAmtFrom.AssociateLabelPadding = 0
        Me.qtxtEmployeeAmtFrom.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftJustify
        Me.qtxtEmployeeAmtFrom.AssociateLabelText = Nothing
        Me.qtxtEmployeeAmtFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEmployeeAmtFrom.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEmployeeAmtFrom.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtEmployeeAmtFrom.ChangeBackColorOnFocus = True
        Me.qtxtEmployeeAmtFrom.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.NoRestriction
        Me.qtxtEmployeeAmtFrom.Editable = True
        Me.qtxtEmployeeAmtFrom.EnforceLowerCase = False
        Me.qtxtEmployeeAmtFrom.EnforceNormalCase = False
        Me.qtxtEmployeeAmtFrom.EnforceUpperCase = False
        Me.qtxtEmployeeAmtFrom.HasAssociateLabel = False
        Me.qtxtEmployeeAmtFrom.Location = New System.Drawing.Point(186, 214)
        Me.qtxtEmployeeAmtFrom.MaxLength = 8
        Me.qtxtEmployeeAmtFrom.MoneyPrecision = 2
        Me.qtxtEmployeeAmtFrom.Name = "qtxtEmployeeAmtFrom"
        Me.qtxtEmployeeAmtFrom.Size = New System.Drawing.Size(98, 20)
        Me.qtxtEmployeeAmtFrom.TabIndex = 8
        '
        'qtxtEmployeeAmtTo
        '
        Me.qtxtEmployeeAmtTo.AllowNegativeNumbers = False
        Me.qtxtEmployeeAmtTo.AssociateLabel = Nothing
        Me.qtxtEmployeeAmtTo.AssociateLabelAutoSize = False
        Me.qtxtEmployeeAmtTo.AssociateLabelHighlightOnFocus = False
        Me.qtxtEmployeeAmtTo.AssociateLabelPadding = 0
        Me.qtxtEmployeeAmtTo.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftJustify
        Me.qtxtEmployeeAmtTo.AssociateLabelText = Nothing
        Me.qtxtEmployeeAmtTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEmployeeAmtTo.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEmployeeAmtTo.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtEmployeeAmtTo.ChangeBackColorOnFocus = True
        Me.qtxtEmployeeAmtTo.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.NoRestriction
        Me.qtxtEmployeeAmtTo.Editable = True
        Me.qtxtEmployeeAmtTo.EnforceLowerCase = False
        Me.qtxtEmployeeAmtTo.EnforceNormalCase = False
        Me.qtxtEmployeeAmtTo.EnforceUpperCase = False
        Me.qtxtEmployeeAmtTo.HasAssociateLabel = False
        Me.qtxtEmployeeAmtTo.Location = New System.Drawing.Point(308, 214)
        Me.qtxtEmployeeAmtTo.MaxLength = 8
        Me.qtxtEmployeeAmtTo.MoneyPrecision = 2
        Me.qtxtEmployeeAmtTo.Name = "qtxtEmployeeAmtTo"
        Me.qtxtEmployeeAmtTo.Size = New System.Drawing.Size(94, 20)
        Me.qtxtEmployeeAmtTo.TabIndex = 9
        '
        'QssLabel1
        '
        Me.QssLabel1.AutoSize = True
        Me.QssLabel1.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel1.BorderWidth = 1.3!
        Me.QssLabel1.Location = New System.Drawing.Point(292, 217)
        Me.QssLabel1.Name = "QssLabel1"
        Me.QssLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel1.Size = New System.Drawing.Size(10, 13)
        Me.QssLabel1.TabIndex = 193
        Me.QssLabel1.Text = "-"
        Me.QssLabel1.WillDrawBorder = True
        '
        'QssLabel2
        '
        Me.QssLabel2.AutoSize = True
        Me.QssLabel2.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel2.BorderWidth = 1.3!
        Me.QssLabel2.Location = New System.Drawing.Point(57, 217)
        Me.QssLabel2.Name = "QssLabel2"
        Me.QssLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel2.Size = New System.Drawing.Size(121, 13)
        Me.QssLabel2.TabIndex = 194
        Me.QssLabel2.Text = "Employee Dollar Range:"
        Me.QssLabel2.WillDrawBorder = True
        '
        'QssLabel4
        '
        Me.QssLabel4.AutoSize = True
        Me.QssLabel4.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel4.BorderWidth = 1.3!
        Me.QssLabel4.Location = New System.Drawing.Point(60, 243)
        Me.QssLabel4.Name = "QssLabel4"
        Me.QssLabel4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel4.Size = New System.Drawing.Size(118, 13)
        Me.QssLabel4.TabIndex = 198
        Me.QssLabel4.Text = "Employer Dollar Range:"
        Me.QssLabel4.WillDrawBorder = True
        '
        'QssLabel5
        '
        Me.QssLabel5.AutoSize = True
        Me.QssLabel5.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel5.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel5.BorderWidth = 1.3!
        Me.QssLabel5.Location = New System.Drawing.Point(292, 243)
        Me.QssLabel5.Name = "QssLabel5"
        Me.QssLabel5.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel5.Size = New System.Drawing.Size(10, 13)
        Me.QssLabel5.TabIndex = 197
        Me.QssLabel5.Text = "-"
        Me.QssLabel5.WillDrawBorder = True
        '
        'qtxtEmployerAmtTo
        '
        Me.qtxtEmployerAmtTo.AllowNegativeNumbers = False
        Me.qtxtEmployerAmtTo.AssociateLabel = Nothing
        Me.qtxtEmployerAmtTo.AssociateLabelAutoSize = False
        Me.qtxtEmployerAmtTo.AssociateLabelHighlightOnFocus = False
        Me.qtxtEmployerAmtTo.AssociateLabelPadding = 0
        Me.qtxtEmployerAmtTo.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftJustify
        Me.qtxtEmployerAmtTo.AssociateLabelText = Nothing
        Me.qtxtEmployerAmtTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEmployerAmtTo.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEmployerAmtTo.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtEmployerAmtTo.ChangeBackColorOnFocus = True
        Me.qtxtEmployerAmtTo.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.NoRestriction
        Me.qtxtEmployerAmtTo.Editable = True
        Me.qtxtEmployerAmtTo.EnforceLowerCase = False
        Me.qtxtEmployerAmtTo.EnforceNormalCase = False
        Me.qtxtEmployerAmtTo.EnforceUpperCase = False
        Me.qtxtEmployerAmtTo.HasAssociateLabel = False
        Me.qtxtEmployerAmtTo.Location = New System.Drawing.Point(308, 240)
        Me.qtxtEmployerAmtTo.MaxLength = 8
        Me.qtxtEmployerAmtTo.MoneyPrecision = 2
        Me.qtxtEmployerAmtTo.Name = "qtxtEmployerAmtTo"
        Me.qtxtEmployerAmtTo.Size = New System.Drawing.Size(94, 20)
        Me.qtxtEmployerAmtTo.TabIndex = 11
        '
        'qtxtEmployerAmtFrom
        '
        Me.qtxtEmployerAmtFrom.AllowNegativeNumbers = False
        Me.qtxtEmployerAmtFrom.AssociateLabel = Nothing
        Me.qtxtEmployerAmtFrom.AssociateLabelAutoSize = False
        Me.qtxtEmployerAmtFrom.AssociateLabelHighlightOnFocus = False
        Me.qtxtEmployerAmtFrom.AssociateLabelPadding = 0
        Me.qtxtEmployerAmtFrom.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftJustify
        Me.qtxtEmployerAmtFrom.AssociateLabelText = Nothing
        Me.qtxtEmployerAmtFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEmployerAmtFrom.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEmployerAmtFrom.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtEmployerAmtFrom.ChangeBackColorOnFocus = True
        Me.qtxtEmployerAmtFrom.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.NoRestriction
        Me.qtxtEmployerAmtFrom.Editable = True
        Me.qtxtEmployerAmtFrom.EnforceLowerCase = False
        Me.qtxtEmployerAmtFrom.EnforceNormalCase = False
        Me.qtxtEmployerAmtFrom.EnforceUpperCase = False
        Me.qtxtEmployerAmtFrom.HasAssociateLabel = False
        Me.qtxtEmployerAmtFrom.Location = New System.Drawing.Point(186, 240)
        Me.qtxtEmployerAmtFrom.MaxLength = 8
        Me.qtxtEmployerAmtFrom.MoneyPrecision = 2
        Me.qtxtEmployerAmtFrom.Name = "qtxtEmployerAmtFrom"
        Me.qtxtEmployerAmtFrom.Size = New System.Drawing.Size(98, 20)
        Me.qtxtEmployerAmtFrom.TabIndex = 10
        '
        'qtxtPayLocation1
        '
        Me.qtxtPayLocation1.AllowNegativeNumbers = False
        Me.qtxtPayLocation1.AssociateLabel = Nothing
        Me.qtxtPayLocation1.AssociateLabelAutoSize = False
        Me.qtxtPayLocation1.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayLocation1.AssociateLabelPadding = 0
        Me.qtxtPayLocation1.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftJustify
        Me.qtxtPayLocation1.AssociateLabelText = Nothing
        Me.qtxtPayLocation1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayLocation1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayLocation1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayLocation1.ChangeBackColorOnFocus = True
        Me.qtxtPayLocation1.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.NoRestriction
        Me.qtxtPayLocation1.Editable = True
        Me.qtxtPayLocation1.EnforceLowerCase = False
        Me.qtxtPayLocation1.EnforceNormalCase = False
        Me.qtxtPayLocation1.EnforceUpperCase = False
        Me.qtxtPayLocation1.HasAssociateLabel = False
        Me.qtxtPayLocation1.Location = New System.Drawing.Point(186, 269)
        Me.qtxtPayLocation1.MaxLength = 4
        Me.qtxtPayLocation1.MoneyPrecision = 2
        Me.qtxtPayLocation1.Name = "qtxtPayLocation1"
        Me.qtxtPayLocation1.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayLocation1.TabIndex = 12
        '
        'QssLabel7
        '
        Me.QssLabel7.AutoSize = True
        Me.QssLabel7.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel7.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel7.BorderWidth = 1.3!
        Me.QssLabel7.Location = New System.Drawing.Point(111, 273)
        Me.QssLabel7.Name = "QssLabel7"
        Me.QssLabel7.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel7.Size = New System.Drawing.Size(69, 13)
        Me.QssLabel7.TabIndex = 200
        Me.QssLabel7.Text = "Pay Location"
        Me.QssLabel7.WillDrawBorder = True
        '
        'qbttnPayLocation
        '
        Me.qbttnPayLocation.Location = New System.Drawing.Point(5, 268)
        Me.qbttnPayLocation.Name = "qbttnPayLocation"
        Me.qbttnPayLocation.Size = New System.Drawing.Size(26, 26)
        Me.qbttnPayLocation.TabIndex = 201
        Me.qbttnPayLocation.TabStop = False
        Me.qbttnPayLocation.UseVisualStyleBackColor = True
        '
        'QssLabel8
        '
        Me.QssLabel8.AutoSize = True
        Me.QssLabel8.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel8.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel8.BorderWidth = 1.3!
        Me.QssLabel8.Location = New System.Drawing.Point(432, 274)
        Me.QssLabel8.Name = "QssLabel8"
        Me.QssLabel8.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel8.Size = New System.Drawing.Size(53, 13)
        Me.QssLabel8.TabIndex = 207
        Me.QssLabel8.Text = "Pay Code"
        Me.QssLabel8.WillDrawBorder = True
        '
        'qtxtPayCode5
        '
        Me.qtxtPayCode5.AllowNegativeNumbers = False
        Me.qtxtPayCode5.AssociateLabel = Nothing
        Me.qtxtPayCode5.AssociateLabelAutoSize = False
        Me.qtxtPayCode5.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode5.AssociateLabelPadding = 0
        Me.qtxtPayCode5.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftJustify
        Me.qtxtPayCode5.AssociateLabelText = Nothing
        Me.qtxtPayCode5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayCode5.ChangeBackColorOnFocus = True
        Me.qtxtPayCode5.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.NoRestriction
        Me.qtxtPayCode5.Editable = True
        Me.qtxtPayCode5.EnforceLowerCase = False
        Me.qtxtPayCode5.EnforceNormalCase = False
        Me.qtxtPayCode5.EnforceUpperCase = False
        Me.qtxtPayCode5.HasAssociateLabel = False
        Me.qtxtPayCode5.Location = New System.Drawing.Point(635, 271)
        Me.qtxtPayCode5.MaxLength = 2
        Me.qtxtPayCode5.MoneyPrecision = 2
        Me.qtxtPayCode5.Name = "qtxtPayCode5"
        Me.qtxtPayCode5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPayCode5.TabIndex = 17
        '
        'qtxtPayCode4
        '
        Me.qtxtPayCode4.AllowNegativeNumbers = False
        Me.qtxtPayCode4.AssociateLabel = Nothing
        Me.qtxtPayCode4.AssociateLabelAutoSize = False
        Me.qtxtPayCode4.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode4.AssociateLabelPadding = 0
        Me.qtxtPayCode4.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftJustify
        Me.qtxtPayCode4.AssociateLabelText = Nothing
        Me.qtxtPayCode4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayCode4.ChangeBackColorOnFocus = True
        Me.qtxtPayCode4.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.NoRestriction
        Me.qtxtPayCode4.Editable = True
        Me.qtxtPayCode4.EnforceLowerCase = False
        Me.qtxtPayCode4.EnforceNormalCase = False
        Me.qtxtPayCode4.EnforceUpperCase = False
        Me.qtxtPayCode4.HasAssociateLabel = False
        Me.qtxtPayCode4.Location = New System.Drawing.Point(599, 271)
        Me.qtxtPayCode4.MaxLength = 2
        Me.qtxtPayCode4.MoneyPrecision = 2
        Me.qtxtPayCode4.Name = "qtxtPayCode4"
        Me.qtxtPayCode4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPayCode4.TabIndex = 16
        '
        'qtxtPayCode3
        '
        Me.qtxtPayCode3.AcceptsReturn = True
        Me.qtxtPayCode3.AllowNegativeNumbers = False
        Me.qtxtPayCode3.AssociateLabel = Nothing
        Me.qtxtPayCode3.AssociateLabelAutoSize = False
        Me.qtxtPayCode3.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode3.AssociateLabelPadding = 0
        Me.qtxtPayCode3.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftJustify
        Me.qtxtPayCode3.AssociateLabelText = Nothing
        Me.qtxtPayCode3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayCode3.ChangeBackColorOnFocus = True
        Me.qtxtPayCode3.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.NoRestriction
        Me.qtxtPayCode3.Editable = True
        Me.qtxtPayCode3.EnforceLowerCase = False
        Me.qtxtPayCode3.EnforceNormalCase = False
        Me.qtxtPayCode3.EnforceUpperCase = False
        Me.qtxtPayCode3.HasAssociateLabel = False
        Me.qtxtPayCode3.Location = New System.Drawing.Point(563, 271)
        Me.qtxtPayCode3.MaxLength = 2
        Me.qtxtPayCode3.MoneyPrecision = 2
        Me.qtxtPayCode3.Name = "qtxtPayCode3"
        Me.qtxtPayCode3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPayCode3.TabIndex = 15
        '
        'qtxtPayCode2
        '
        Me.qtxtPayCode2.AllowNegativeNumbers = False
        Me.qtxtPayCode2.AssociateLabel = Nothing
        Me.qtxtPayCode2.AssociateLabelAutoSize = False
        Me.qtxtPayCode2.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode2.AssociateLabelPadding = 0
        Me.qtxtPayCode2.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftJustify
        Me.qtxtPayCode2.AssociateLabelText = Nothing
        Me.qtxtPayCode2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayCode2.ChangeBackColorOnFocus = True
        Me.qtxtPayCode2.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.NoRestriction
        Me.qtxtPayCode2.Editable = True
        Me.qtxtPayCode2.EnforceLowerCase = False
        Me.qtxtPayCode2.EnforceNormalCase = False
        Me.qtxtPayCode2.EnforceUpperCase = False
        Me.qtxtPayCode2.HasAssociateLabel = False
        Me.qtxtPayCode2.Location = New System.Drawing.Point(527, 271)
        Me.qtxtPayCode2.MaxLength = 2
        Me.qtxtPayCode2.MoneyPrecision = 2
        Me.qtxtPayCode2.Name = "qtxtPayCode2"
        Me.qtxtPayCode2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPayCode2.TabIndex = 14
        '
        'qtxtPayCode1
        '
        Me.qtxtPayCode1.AllowNegativeNumbers = False
        Me.qtxtPayCode1.AssociateLabel = Nothing
        Me.qtxtPayCode1.AssociateLabelAutoSize = False
        Me.qtxtPayCode1.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode1.AssociateLabelPadding = 0
        Me.qtxtPayCode1.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftJustify
        Me.qtxtPayCode1.AssociateLabelText = Nothing
        Me.qtxtPayCode1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayCode1.ChangeBackColorOnFocus = True
        Me.qtxtPayCode1.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.NoRestriction
        Me.qtxtPayCode1.Editable = True
        Me.qtxtPayCode1.EnforceLowerCase = False
        Me.qtxtPayCode1.EnforceNormalCase = False
        Me.qtxtPayCode1.EnforceUpperCase = False
        Me.qtxtPayCode1.HasAssociateLabel = False
        Me.qtxtPayCode1.Location = New System.Drawing.Point(491, 271)
        Me.qtxtPayCode1.MaxLength = 2
        Me.qtxtPayCode1.MoneyPrecision = 2
        Me.qtxtPayCode1.Name = "qtxtPayCode1"
        Me.qtxtPayCode1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPayCode1.TabIndex = 13
        '
        'qbttnPayCode
        '
        Me.qbttnPayCode.Location = New System.Drawing.Point(376, 266)
        Me.qbttnPayCode.Name = "qbttnPayCode"
        Me.qbttnPayCode.Size = New System.Drawing.Size(26, 26)
        Me.qbttnPayCode.TabIndex = 208
        Me.qbttnPayCode.TabStop = False
        Me.qbttnPayCode.UseVisualStyleBackColor = True
        '
        'qtxtBU5
        '
        Me.qtxtBU5.AllowNegativeNumbers = False
        Me.qtxtBU5.AssociateLabel = Nothing
        Me.qtxtBU5.AssociateLabelAutoSize = False
        Me.qtxtBU5.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU5.AssociateLabelPadding = 0
        Me.qtxtBU5.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftJustify
        Me.qtxtBU5.AssociateLabelText = Nothing
        Me.qtxtBU5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU5.ChangeBackColorOnFocus = True
        Me.qtxtBU5.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.NoRestriction
        Me.qtxtBU5.Editable = True
        Me.qtxtBU5.EnforceLowerCase = False
        Me.qtxtBU5.EnforceNormalCase = False
        Me.qtxtBU5.EnforceUpperCase = False
        Me.qtxtBU5.HasAssociateLabel = False
        Me.qtxtBU5.Location = New System.Drawing.Point(330, 295)
        Me.qtxtBU5.MaxLength = 2
        Me.qtxtBU5.MoneyPrecision = 2
        Me.qtxtBU5.Name = "qtxtBU5"
        Me.qtxtBU5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU5.TabIndex = 22
        '
        'qtxtBU4
        '
        Me.qtxtBU4.AllowNegativeNumbers = False
        Me.qtxtBU4.AssociateLabel = Nothing
        Me.qtxtBU4.AssociateLabelAutoSize = False
        Me.qtxtBU4.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU4.AssociateLabelPadding = 0
        Me.qtxtBU4.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftJustify
        Me.qtxtBU4.AssociateLabelText = Nothing
        Me.qtxtBU4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU4.ChangeBackColorOnFocus = True
        Me.qtxtBU4.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.NoRestriction
        Me.qtxtBU4.Editable = True
        Me.qtxtBU4.EnforceLowerCase = False
        Me.qtxtBU4.EnforceNormalCase = False
        Me.qtxtBU4.EnforceUpperCase = False
        Me.qtxtBU4.HasAssociateLabel = False
        Me.qtxtBU4.Location = New System.Drawing.Point(294, 295)
        Me.qtxtBU4.MaxLength = 2
        Me.qtxtBU4.MoneyPrecision = 2
        Me.qtxtBU4.Name = "qtxtBU4"
        Me.qtxtBU4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU4.TabIndex = 21
        '
        'qtxtBU3
        '
        Me.qtxtBU3.AcceptsReturn = True
        Me.qtxtBU3.AllowNegativeNumbers = False
        Me.qtxtBU3.AssociateLabel = Nothing
        Me.qtxtBU3.AssociateLabelAutoSize = False
        Me.qtxtBU3.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU3.AssociateLabelPadding = 0
        Me.qtxtBU3.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftJustify
        Me.qtxtBU3.AssociateLabelText = Nothing
        Me.qtxtBU3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU3.ChangeBackColorOnFocus = True
        Me.qtxtBU3.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.NoRestriction
        Me.qtxtBU3.Editable = True
        Me.qtxtBU3.EnforceLowerCase = False
        Me.qtxtBU3.EnforceNormalCase = False
        Me.qtxtBU3.EnforceUpperCase = False
        Me.qtxtBU3.HasAssociateLabel = False
        Me.qtxtBU3.Location = New System.Drawing.Point(258, 295)
        Me.qtxtBU3.MaxLength = 2
        Me.qtxtBU3.MoneyPrecision = 2
        Me.qtxtBU3.Name = "qtxtBU3"
        Me.qtxtBU3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU3.TabIndex = 20
        '
        'qtxtBU2
        '
        Me.qtxtBU2.AllowNegativeNumbers = False
        Me.qtxtBU2.AssociateLabel = Nothing
        Me.qtxtBU2.AssociateLabelAutoSize = False
        Me.qtxtBU2.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU2.AssociateLabelPadding = 0
        Me.qtxtBU2.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftJustify
        Me.qtxtBU2.AssociateLabelText = Nothing
        Me.qtxtBU2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU2.ChangeBackColorOnFocus = True
        Me.qtxtBU2.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.NoRestriction
        Me.qtxtBU2.Editable = True
        Me.qtxtBU2.EnforceLowerCase = False
        Me.qtxtBU2.EnforceNormalCase = False
        Me.qtxtBU2.EnforceUpperCase = False
        Me.qtxtBU2.HasAssociateLabel = False
        Me.qtxtBU2.Location = New System.Drawing.Point(222, 295)
        Me.qtxtBU2.MaxLength = 2
        Me.qtxtBU2.MoneyPrecision = 2
        Me.qtxtBU2.Name = "qtxtBU2"
        Me.qtxtBU2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU2.TabIndex = 19
        '
        'qtxtBU1
        '
        Me.qtxtBU1.AllowNegativeNumbers = False
        Me.qtxtBU1.AssociateLabel = Nothing
        Me.qtxtBU1.AssociateLabelAutoSize = False
        Me.qtxtBU1.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU1.AssociateLabelPadding = 0
        Me.qtxtBU1.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftJustify
        Me.qtxtBU1.AssociateLabelText = Nothing
        Me.qtxtBU1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU1.ChangeBackColorOnFocus = True
        Me.qtxtBU1.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.NoRestriction
        Me.qtxtBU1.Editable = True
        Me.qtxtBU1.EnforceLowerCase = False
        Me.qtxtBU1.EnforceNormalCase = False
        Me.qtxtBU1.EnforceUpperCase = False
        Me.qtxtBU1.HasAssociateLabel = False
        Me.qtxtBU1.Location = New System.Drawing.Point(186, 295)
        Me.qtxtBU1.MaxLength = 2
        Me.qtxtBU1.MoneyPrecision = 2
        Me.qtxtBU1.Name = "qtxtBU1"
        Me.qtxtBU1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU1.TabIndex = 18
        '
        'qbttnBU
        '
        Me.qbttnBU.Location = New System.Drawing.Point(5, 295)
        Me.qbttnBU.Name = "qbttnBU"
        Me.qbttnBU.Size = New System.Drawing.Size(26, 26)
        Me.qbttnBU.TabIndex = 218
        Me.qbttnBU.UseVisualStyleBackColor = True
        '
        'QssLabel44
        '
        Me.QssLabel44.AutoSize = True
        Me.QssLabel44.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel44.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel44.BorderWidth = 1.3!
        Me.QssLabel44.Location = New System.Drawing.Point(99, 299)
        Me.QssLabel44.Name = "QssLabel44"
        Me.QssLabel44.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel44.Size = New System.Drawing.Size(79, 13)
        Me.QssLabel44.TabIndex = 217
        Me.QssLabel44.Text = "Bargaining Unit"
        Me.QssLabel44.WillDrawBorder = True
        '
        'qtxtPaySched5
        '
        Me.qtxtPaySched5.AllowNegativeNumbers = False
        Me.qtxtPaySched5.AssociateLabel = Nothing
        Me.qtxtPaySched5.AssociateLabelAutoSize = False
        Me.qtxtPaySched5.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched5.AssociateLabelPadding = 0
        Me.qtxtPaySched5.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftJustify
        Me.qtxtPaySched5.AssociateLabelText = Nothing
        Me.qtxtPaySched5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched5.ChangeBackColorOnFocus = True
        Me.qtxtPaySched5.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.NoRestriction
        Me.qtxtPaySched5.Editable = True
        Me.qtxtPaySched5.EnforceLowerCase = False
        Me.qtxtPaySched5.EnforceNormalCase = False
        Me.qtxtPaySched5.EnforceUpperCase = False
        Me.qtxtPaySched5.HasAssociateLabel = False
        Me.qtxtPaySched5.Location = New System.Drawing.Point(474, 326)
        Me.qtxtPaySched5.MaxLength = 6
        Me.qtxtPaySched5.MoneyPrecision = 2
        Me.qtxtPaySched5.Name = "qtxtPaySched5"
        Me.qtxtPaySched5.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched5.TabIndex = 27
        '
        'qtxtPaySched4
        '
        Me.qtxtPaySched4.AllowNegativeNumbers = False
        Me.qtxtPaySched4.AssociateLabel = Nothing
        Me.qtxtPaySched4.AssociateLabelAutoSize = False
        Me.qtxtPaySched4.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched4.AssociateLabelPadding = 0
        Me.qtxtPaySched4.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftJustify
        Me.qtxtPaySched4.AssociateLabelText = Nothing
        Me.qtxtPaySched4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched4.ChangeBackColorOnFocus = True
        Me.qtxtPaySched4.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.NoRestriction
        Me.qtxtPaySched4.Editable = True
        Me.qtxtPaySched4.EnforceLowerCase = False
        Me.qtxtPaySched4.EnforceNormalCase = False
        Me.qtxtPaySched4.EnforceUpperCase = False
        Me.qtxtPaySched4.HasAssociateLabel = False
        Me.qtxtPaySched4.Location = New System.Drawing.Point(402, 326)
        Me.qtxtPaySched4.MaxLength = 6
        Me.qtxtPaySched4.MoneyPrecision = 2
        Me.qtxtPaySched4.Name = "qtxtPaySched4"
        Me.qtxtPaySched4.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched4.TabIndex = 26
        '
        'qtxtPaySched3
        '
        Me.qtxtPaySched3.AcceptsReturn = True
        Me.qtxtPaySched3.AllowNegativeNumbers = False
        Me.qtxtPaySched3.AssociateLabel = Nothing
        Me.qtxtPaySched3.AssociateLabelAutoSize = False
        Me.qtxtPaySched3.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched3.AssociateLabelPadding = 0
        Me.qtxtPaySched3.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftJustify
        Me.qtxtPaySched3.AssociateLabelText = Nothing
        Me.qtxtPaySched3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched3.ChangeBackColorOnFocus = True
        Me.qtxtPaySched3.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.NoRestriction
        Me.qtxtPaySched3.Editable = True
        Me.qtxtPaySched3.EnforceLowerCase = False
        Me.qtxtPaySched3.EnforceNormalCase = False
        Me.qtxtPaySched3.EnforceUpperCase = False
        Me.qtxtPaySched3.HasAssociateLabel = False
        Me.qtxtPaySched3.Location = New System.Drawing.Point(330, 326)
        Me.qtxtPaySched3.MaxLength = 6
        Me.qtxtPaySched3.MoneyPrecision = 2
        Me.qtxtPaySched3.Name = "qtxtPaySched3"
        Me.qtxtPaySched3.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched3.TabIndex = 25
        '
        'qtxtPaySched2
        '
        Me.qtxtPaySched2.AllowNegativeNumbers = False
        Me.qtxtPaySched2.AssociateLabel = Nothing
        Me.qtxtPaySched2.AssociateLabelAutoSize = False
        Me.qtxtPaySched2.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched2.AssociateLabelPadding = 0
        Me.qtxtPaySched2.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftJustify
        Me.qtxtPaySched2.AssociateLabelText = Nothing
        Me.qtxtPaySched2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched2.ChangeBackColorOnFocus = True
        Me.qtxtPaySched2.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.NoRestriction
        Me.qtxtPaySched2.Editable = True
        Me.qtxtPaySched2.EnforceLowerCase = False
        Me.qtxtPaySched2.EnforceNormalCase = False
        Me.qtxtPaySched2.EnforceUpperCase = False
        Me.qtxtPaySched2.HasAssociateLabel = False
        Me.qtxtPaySched2.Location = New System.Drawing.Point(258, 326)
        Me.qtxtPaySched2.MaxLength = 6
        Me.qtxtPaySched2.MoneyPrecision = 2
        Me.qtxtPaySched2.Name = "qtxtPaySched2"
        Me.qtxtPaySched2.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched2.TabIndex = 24
        '
        'qtxtPaySched1
        '
        Me.qtxtPaySched1.AllowNegativeNumbers = False
        Me.qtxtPaySched1.AssociateLabel = Nothing
        Me.qtxtPaySched1.AssociateLabelAutoSize = False
        Me.qtxtPaySched1.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySched1.AssociateLabelPadding = 0
        Me.qtxtPaySched1.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftJustify
        Me.qtxtPaySched1.AssociateLabelText = Nothing
        Me.qtxtPaySched1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySched1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySched1.ChangeBackColorOnFocus = True
        Me.qtxtPaySched1.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.NoRestriction
        Me.qtxtPaySched1.Editable = True
        Me.qtxtPaySched1.EnforceLowerCase = False
        Me.qtxtPaySched1.EnforceNormalCase = False
        Me.qtxtPaySched1.EnforceUpperCase = False
        Me.qtxtPaySched1.HasAssociateLabel = False
        Me.qtxtPaySched1.Location = New System.Drawing.Point(186, 326)
        Me.qtxtPaySched1.MaxLength = 6
        Me.qtxtPaySched1.MoneyPrecision = 2
        Me.qtxtPaySched1.Name = "qtxtPaySched1"
        Me.qtxtPaySched1.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySched1.TabIndex = 23
        '
        'qbttnPaySchedule
        '
        Me.qbttnPaySchedule.Location = New System.Drawing.Point(5, 322)
        Me.qbttnPaySchedule.Name = "qbttnPaySchedule"
        Me.qbttnPaySchedule.Size = New System.Drawing.Size(26, 26)
        Me.qbttnPaySchedule.TabIndex = 225
        Me.qbttnPaySchedule.UseVisualStyleBackColor = True
        '
        'QssLabel11
        '
        Me.QssLabel11.AutoSize = True
        Me.QssLabel11.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel11.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel11.BorderWidth = 1.3!
        Me.QssLabel11.Location = New System.Drawing.Point(107, 329)
        Me.QssLabel11.Name = "QssLabel11"
        Me.QssLabel11.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel11.Size = New System.Drawing.Size(73, 13)
        Me.QssLabel11.TabIndex = 224
        Me.QssLabel11.Text = "Pay Schedule"
        Me.QssLabel11.WillDrawBorder = True
        '
        'qcmbSubj1
        '
        Me.qcmbSubj1.AssociateLabel = Nothing
        Me.qcmbSubj1.AssociateLabelAutoSize = False
        Me.qcmbSubj1.AssociateLabelHighlightOnFocus = False
        Me.qcmbSubj1.AssociateLabelPadding = 0
        Me.qcmbSubj1.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftJustify
        Me.qcmbSubj1.AssociateLabelText = Nothing
        Me.qcmbSubj1.BackColor = System.Drawing.Color.White
        Me.qcmbSubj1.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSubj1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSubj1.Editable = True
        Me.qcmbSubj1.FormattingEnabled = True
        Me.qcmbSubj1.GrowOnGotFocus = False
        Me.qcmbSubj1.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.ResizeOnBoth
        Me.qcmbSubj1.HasAssociateLabel = False
        Me.qcmbSubj1.IsMasterFile = False
        Me.qcmbSubj1.Location = New System.Drawing.Point(186, 352)
        Me.qcmbSubj1.Name = "qcmbSubj1"
        Me.qcmbSubj1.Size = New System.Drawing.Size(382, 21)
        Me.qcmbSubj1.TabIndex = 28
        '
        'Subjectivity
        '
        Me.Subjectivity.AutoSize = True
        Me.Subjectivity.BorderColor = System.Drawing.Color.Blue
        Me.Subjectivity.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.Subjectivity.BorderWidth = 1.3!
        Me.Subjectivity.Location = New System.Drawing.Point(116, 355)
        Me.Subjectivity.Name = "Subjectivity"
        Me.Subjectivity.OnFocusForeColor = System.Drawing.Color.Blue
        Me.Subjectivity.Size = New System.Drawing.Size(64, 13)
        Me.Subjectivity.TabIndex = 227
        Me.Subjectivity.Text = "Subjectivity:"
        Me.Subjectivity.WillDrawBorder = True
        '
        'qcmbSubj2
        '
        Me.qcmbSubj2.AssociateLabel = Nothing
        Me.qcmbSubj2.AssociateLabelAutoSize = False
        Me.qcmbSubj2.AssociateLabelHighlightOnFocus = False
        Me.qcmbSubj2.AssociateLabelPadding = 0
        Me.qcmbSubj2.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftJustify
        Me.qcmbSubj2.AssociateLabelText = Nothing
        Me.qcmbSubj2.BackColor = System.Drawing.Color.White
        Me.qcmbSubj2.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSubj2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSubj2.Editable = True
        Me.qcmbSubj2.FormattingEnabled = True
        Me.qcmbSubj2.GrowOnGotFocus = False
        Me.qcmbSubj2.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.ResizeOnBoth
        Me.qcmbSubj2.HasAssociateLabel = False
        Me.qcmbSubj2.IsMasterFile = False
        Me.qcmbSubj2.Location = New System.Drawing.Point(186, 379)
        Me.qcmbSubj2.Name = "qcmbSubj2"
        Me.qcmbSubj2.Size = New System.Drawing.Size(382, 21)
        Me.qcmbSubj2.TabIndex = 29
        '
        'qcmbSubj3
        '
        Me.qcmbSubj3.AssociateLabel = Nothing
        Me.qcmbSubj3.AssociateLabelAutoSize = False
        Me.qcmbSubj3.AssociateLabelHighlightOnFocus = False
        Me.qcmbSubj3.AssociateLabelPadding = 0
        Me.qcmbSubj3.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftJustify
        Me.qcmbSubj3.AssociateLabelText = Nothing
        Me.qcmbSubj3.BackColor = System.Drawing.Color.White
        Me.qcmbSubj3.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSubj3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSubj3.Editable = True
        Me.qcmbSubj3.FormattingEnabled = True
        Me.qcmbSubj3.GrowOnGotFocus = False
        Me.qcmbSubj3.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.ResizeOnBoth
        Me.qcmbSubj3.HasAssociateLabel = False
        Me.qcmbSubj3.IsMasterFile = False
        Me.qcmbSubj3.Location = New System.Drawing.Point(186, 406)
        Me.qcmbSubj3.Name = "qcmbSubj3"
        Me.qcmbSubj3.Size = New System.Drawing.Size(382, 21)
        Me.qcmbSubj3.TabIndex = 30
        '
        'qcmbSubj4
        '
        Me.qcmbSubj4.AssociateLabel = Nothing
        Me.qcmbSubj4.AssociateLabelAutoSize = False
        Me.qcmbSubj4.AssociateLabelHighlightOnFocus = False
        Me.qcmbSubj4.AssociateLabelPadding = 0
        Me.qcmbSubj4.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftJustify
        Me.qcmbSubj4.AssociateLabelText = Nothing
        Me.qcmbSubj4.BackColor = System.Drawing.Color.White
        Me.qcmbSubj4.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSubj4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSubj4.Editable = True
        Me.qcmbSubj4.FormattingEnabled = True
        Me.qcmbSubj4.GrowOnGotFocus = False
        Me.qcmbSubj4.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.ResizeOnBoth
        Me.qcmbSubj4.HasAssociateLabel = False
        Me.qcmbSubj4.IsMasterFile = False
        Me.qcmbSubj4.Location = New System.Drawing.Point(186, 433)
        Me.qcmbSubj4.Name = "qcmbSubj4"
        Me.qcmbSubj4.Size = New System.Drawing.Size(382, 21)
        Me.qcmbSubj4.TabIndex = 31
        '
        'qbttnDeductions
        '
        Me.qbttnDeductions.Location = New System.Drawing.Point(2, 459)
        Me.qbttnDeductions.Name = "qbttnDeductions"
        Me.qbttnDeductions.Size = New System.Drawing.Size(26, 26)
        Me.qbttnDeductions.TabIndex = 252
        Me.qbttnDeductions.UseVisualStyleBackColor = True
        '
        'qtxtDeduction20
        '
        Me.qtxtDeduction20.AllowNegativeNumbers = False
        Me.qtxtDeduction20.AssociateLabel = Nothing
        Me.qtxtDeduction20.AssociateLabelAutoSize = False
        Me.qtxtDeduction20.AssociateLabelHighlightOnFocus = False
        Me.qtxtDeduction20.AssociateLabelPadding = 0
        Me.qtxtDeduction20.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftJustify
        Me.qtxtDeduction20.AssociateLabelText = Nothing
        Me.qtxtDeduction20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction20.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction20.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDeduction20.ChangeBackColorOnFocus = True
        Me.qtxtDeduction20.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.NoRestriction
        Me.qtxtDeduction20.Editable = True
        Me.qtxtDeduction20.EnforceLowerCase = False
        Me.qtxtDeduction20.EnforceNormalCase = False
        Me.qtxtDeduction20.EnforceUpperCase = False
        Me.qtxtDeduction20.HasAssociateLabel = False
        Me.qtxtDeduction20.Location = New System.Drawing.Point(664, 486)
        Me.qtxtDeduction20.MaxLength = 4
        Me.qtxtDeduction20.MoneyPrecision = 2
        Me.qtxtDeduction20.Name = "qtxtDeduction20"
        Me.qtxtDeduction20.Size = New System.Drawing.Size(47, 20)
        Me.qtxtDeduction20.TabIndex = 51
        '
        'qtxtDeduction19
        '
        Me.qtxtDeduction19.AllowNegativeNumbers = False
        Me.qtxtDeduction19.AssociateLabel = Nothing
        Me.qtxtDeduction19.AssociateLabelAutoSize = False
        Me.qtxtDeduction19.AssociateLabelHighlightOnFocus = False
        Me.qtxtDeduction19.AssociateLabelPadding = 0
        Me.qtxtDeduction19.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftJustify
        Me.qtxtDeduction19.AssociateLabelText = Nothing
        Me.qtxtDeduction19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction19.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction19.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDeduction19.ChangeBackColorOnFocus = True
        Me.qtxtDeduction19.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.NoRestriction
        Me.qtxtDeduction19.Editable = True
        Me.qtxtDeduction19.EnforceLowerCase = False
        Me.qtxtDeduction19.EnforceNormalCase = False
        Me.qtxtDeduction19.EnforceUpperCase = False
        Me.qtxtDeduction19.HasAssociateLabel = False
        Me.qtxtDeduction19.Location = New System.Drawing.Point(611, 486)
        Me.qtxtDeduction19.MaxLength = 4
        Me.qtxtDeduction19.MoneyPrecision = 2
        Me.qtxtDeduction19.Name = "qtxtDeduction19"
        Me.qtxtDeduction19.Size = New System.Drawing.Size(47, 20)
        Me.qtxtDeduction19.TabIndex = 50
        '
        'qtxtDeduction18
        '
        Me.qtxtDeduction18.AllowNegativeNumbers = False
        Me.qtxtDeduction18.AssociateLabel = Nothing
        Me.qtxtDeduction18.AssociateLabelAutoSize = False
        Me.qtxtDeduction18.AssociateLabelHighlightOnFocus = False
        Me.qtxtDeduction18.AssociateLabelPadding = 0
        Me.qtxtDeduction18.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftJustify
        Me.qtxtDeduction18.AssociateLabelText = Nothing
        Me.qtxtDeduction18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction18.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction18.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDeduction18.ChangeBackColorOnFocus = True
        Me.qtxtDeduction18.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.NoRestriction
        Me.qtxtDeduction18.Editable = True
        Me.qtxtDeduction18.EnforceLowerCase = False
        Me.qtxtDeduction18.EnforceNormalCase = False
        Me.qtxtDeduction18.EnforceUpperCase = False
        Me.qtxtDeduction18.HasAssociateLabel = False
        Me.qtxtDeduction18.Location = New System.Drawing.Point(558, 486)
        Me.qtxtDeduction18.MaxLength = 4
        Me.qtxtDeduction18.MoneyPrecision = 2
        Me.qtxtDeduction18.Name = "qtxtDeduction18"
        Me.qtxtDeduction18.Size = New System.Drawing.Size(47, 20)
        Me.qtxtDeduction18.TabIndex = 49
        '
        'qtxtDeduction17
        '
        Me.qtxtDeduction17.AllowNegativeNumbers = False
        Me.qtxtDeduction17.AssociateLabel = Nothing
        Me.qtxtDeduction17.AssociateLabelAutoSize = False
        Me.qtxtDeduction17.AssociateLabelHighlightOnFocus = False
        Me.qtxtDeduction17.AssociateLabelPadding = 0
        Me.qtxtDeduction17.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftJustify
        Me.qtxtDeduction17.AssociateLabelText = Nothing
        Me.qtxtDeduction17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction17.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction17.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDeduction17.ChangeBackColorOnFocus = True
        Me.qtxtDeduction17.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.NoRestriction
        Me.qtxtDeduction17.Editable = True
        Me.qtxtDeduction17.EnforceLowerCase = False
        Me.qtxtDeduction17.EnforceNormalCase = False
        Me.qtxtDeduction17.EnforceUpperCase = False
        Me.qtxtDeduction17.HasAssociateLabel = False
        Me.qtxtDeduction17.Location = New System.Drawing.Point(505, 486)
        Me.qtxtDeduction17.MaxLength = 4
        Me.qtxtDeduction17.MoneyPrecision = 2
        Me.qtxtDeduction17.Name = "qtxtDeduction17"
        Me.qtxtDeduction17.Size = New System.Drawing.Size(47, 20)
        Me.qtxtDeduction17.TabIndex = 48
        '
        'qtxtDeduction16
        '
        Me.qtxtDeduction16.AllowNegativeNumbers = False
        Me.qtxtDeduction16.AssociateLabel = Nothing
        Me.qtxtDeduction16.AssociateLabelAutoSize = False
        Me.qtxtDeduction16.AssociateLabelHighlightOnFocus = False
        Me.qtxtDeduction16.AssociateLabelPadding = 0
        Me.qtxtDeduction16.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftJustify
        Me.qtxtDeduction16.AssociateLabelText = Nothing
        Me.qtxtDeduction16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction16.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction16.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDeduction16.ChangeBackColorOnFocus = True
        Me.qtxtDeduction16.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.NoRestriction
        Me.qtxtDeduction16.Editable = True
        Me.qtxtDeduction16.EnforceLowerCase = False
        Me.qtxtDeduction16.EnforceNormalCase = False
        Me.qtxtDeduction16.EnforceUpperCase = False
        Me.qtxtDeduction16.HasAssociateLabel = False
        Me.qtxtDeduction16.Location = New System.Drawing.Point(451, 486)
        Me.qtxtDeduction16.MaxLength = 4
        Me.qtxtDeduction16.MoneyPrecision = 2
        Me.qtxtDeduction16.Name = "qtxtDeduction16"
        Me.qtxtDeduction16.Size = New System.Drawing.Size(47, 20)
        Me.qtxtDeduction16.TabIndex = 47
        '
        'qtxtDeduction15
        '
        Me.qtxtDeduction15.AllowNegativeNumbers = False
        Me.qtxtDeduction15.AssociateLabel = Nothing
        Me.qtxtDeduction15.AssociateLabelAutoSize = False
        Me.qtxtDeduction15.AssociateLabelHighlightOnFocus = False
        Me.qtxtDeduction15.AssociateLabelPadding = 0
        Me.qtxtDeduction15.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftJustify
        Me.qtxtDeduction15.AssociateLabelText = Nothing
        Me.qtxtDeduction15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction15.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction15.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDeduction15.ChangeBackColorOnFocus = True
        Me.qtxtDeduction15.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.NoRestriction
        Me.qtxtDeduction15.Editable = True
        Me.qtxtDeduction15.EnforceLowerCase = False
        Me.qtxtDeduction15.EnforceNormalCase = False
        Me.qtxtDeduction15.EnforceUpperCase = False
        Me.qtxtDeduction15.HasAssociateLabel = False
        Me.qtxtDeduction15.Location = New System.Drawing.Point(398, 486)
        Me.qtxtDeduction15.MaxLength = 4
        Me.qtxtDeduction15.MoneyPrecision = 2
        Me.qtxtDeduction15.Name = "qtxtDeduction15"
        Me.qtxtDeduction15.Size = New System.Drawing.Size(47, 20)
        Me.qtxtDeduction15.TabIndex = 46
        '
        'qtxtDeduction14
        '
        Me.qtxtDeduction14.AllowNegativeNumbers = False
        Me.qtxtDeduction14.AssociateLabel = Nothing
        Me.qtxtDeduction14.AssociateLabelAutoSize = False
        Me.qtxtDeduction14.AssociateLabelHighlightOnFocus = False
        Me.qtxtDeduction14.AssociateLabelPadding = 0
        Me.qtxtDeduction14.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftJustify
        Me.qtxtDeduction14.AssociateLabelText = Nothing
        Me.qtxtDeduction14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction14.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction14.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDeduction14.ChangeBackColorOnFocus = True
        Me.qtxtDeduction14.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.NoRestriction
        Me.qtxtDeduction14.Editable = True
        Me.qtxtDeduction14.EnforceLowerCase = False
        Me.qtxtDeduction14.EnforceNormalCase = False
        Me.qtxtDeduction14.EnforceUpperCase = False
        Me.qtxtDeduction14.HasAssociateLabel = False
        Me.qtxtDeduction14.Location = New System.Drawing.Point(345, 486)
        Me.qtxtDeduction14.MaxLength = 4
        Me.qtxtDeduction14.MoneyPrecision = 2
        Me.qtxtDeduction14.Name = "qtxtDeduction14"
        Me.qtxtDeduction14.Size = New System.Drawing.Size(47, 20)
        Me.qtxtDeduction14.TabIndex = 45
        '
        'qtxtDeduction13
        '
        Me.qtxtDeduction13.AllowNegativeNumbers = False
        Me.qtxtDeduction13.AssociateLabel = Nothing
        Me.qtxtDeduction13.AssociateLabelAutoSize = False
        Me.qtxtDeduction13.AssociateLabelHighlightOnFocus = False
        Me.qtxtDeduction13.AssociateLabelPadding = 0
        Me.qtxtDeduction13.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftJustify
        Me.qtxtDeduction13.AssociateLabelText = Nothing
        Me.qtxtDeduction13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction13.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction13.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDeduction13.ChangeBackColorOnFocus = True
        Me.qtxtDeduction13.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.NoRestriction
        Me.qtxtDeduction13.Editable = True
        Me.qtxtDeduction13.EnforceLowerCase = False
        Me.qtxtDeduction13.EnforceNormalCase = False
        Me.qtxtDeduction13.EnforceUpperCase = False
        Me.qtxtDeduction13.HasAssociateLabel = False
        Me.qtxtDeduction13.Location = New System.Drawing.Point(292, 486)
        Me.qtxtDeduction13.MaxLength = 4
        Me.qtxtDeduction13.MoneyPrecision = 2
        Me.qtxtDeduction13.Name = "qtxtDeduction13"
        Me.qtxtDeduction13.Size = New System.Drawing.Size(47, 20)
        Me.qtxtDeduction13.TabIndex = 44
        '
        'qtxtDeduction12
        '
        Me.qtxtDeduction12.AllowNegativeNumbers = False
        Me.qtxtDeduction12.AssociateLabel = Nothing
        Me.qtxtDeduction12.AssociateLabelAutoSize = False
        Me.qtxtDeduction12.AssociateLabelHighlightOnFocus = False
        Me.qtxtDeduction12.AssociateLabelPadding = 0
        Me.qtxtDeduction12.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftJustify
        Me.qtxtDeduction12.AssociateLabelText = Nothing
        Me.qtxtDeduction12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction12.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction12.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDeduction12.ChangeBackColorOnFocus = True
        Me.qtxtDeduction12.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.NoRestriction
        Me.qtxtDeduction12.Editable = True
        Me.qtxtDeduction12.EnforceLowerCase = False
        Me.qtxtDeduction12.EnforceNormalCase = False
        Me.qtxtDeduction12.EnforceUpperCase = False
        Me.qtxtDeduction12.HasAssociateLabel = False
        Me.qtxtDeduction12.Location = New System.Drawing.Point(239, 486)
        Me.qtxtDeduction12.MaxLength = 4
        Me.qtxtDeduction12.MoneyPrecision = 2
        Me.qtxtDeduction12.Name = "qtxtDeduction12"
        Me.qtxtDeduction12.Size = New System.Drawing.Size(47, 20)
        Me.qtxtDeduction12.TabIndex = 43
        '
        'qtxtDeduction11
        '
        Me.qtxtDeduction11.AllowNegativeNumbers = False
        Me.qtxtDeduction11.AssociateLabel = Nothing
        Me.qtxtDeduction11.AssociateLabelAutoSize = False
        Me.qtxtDeduction11.AssociateLabelHighlightOnFocus = False
        Me.qtxtDeduction11.AssociateLabelPadding = 0
        Me.qtxtDeduction11.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftJustify
        Me.qtxtDeduction11.AssociateLabelText = Nothing
        Me.qtxtDeduction11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction11.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction11.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDeduction11.ChangeBackColorOnFocus = True
        Me.qtxtDeduction11.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.NoRestriction
        Me.qtxtDeduction11.Editable = True
        Me.qtxtDeduction11.EnforceLowerCase = False
        Me.qtxtDeduction11.EnforceNormalCase = False
        Me.qtxtDeduction11.EnforceUpperCase = False
        Me.qtxtDeduction11.HasAssociateLabel = False
        Me.qtxtDeduction11.Location = New System.Drawing.Point(186, 486)
        Me.qtxtDeduction11.MaxLength = 4
        Me.qtxtDeduction11.MoneyPrecision = 2
        Me.qtxtDeduction11.Name = "qtxtDeduction11"
        Me.qtxtDeduction11.Size = New System.Drawing.Size(47, 20)
        Me.qtxtDeduction11.TabIndex = 42
        '
        'qtxtDeduction10
        '
        Me.qtxtDeduction10.AllowNegativeNumbers = False
        Me.qtxtDeduction10.AssociateLabel = Nothing
        Me.qtxtDeduction10.AssociateLabelAutoSize = False
        Me.qtxtDeduction10.AssociateLabelHighlightOnFocus = False
        Me.qtxtDeduction10.AssociateLabelPadding = 0
        Me.qtxtDeduction10.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftJustify
        Me.qtxtDeduction10.AssociateLabelText = Nothing
        Me.qtxtDeduction10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDeduction10.ChangeBackColorOnFocus = True
        Me.qtxtDeduction10.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.NoRestriction
        Me.qtxtDeduction10.Editable = True
        Me.qtxtDeduction10.EnforceLowerCase = False
        Me.qtxtDeduction10.EnforceNormalCase = False
        Me.qtxtDeduction10.EnforceUpperCase = False
        Me.qtxtDeduction10.HasAssociateLabel = False
        Me.qtxtDeduction10.Location = New System.Drawing.Point(664, 460)
        Me.qtxtDeduction10.MaxLength = 4
        Me.qtxtDeduction10.MoneyPrecision = 2
        Me.qtxtDeduction10.Name = "qtxtDeduction10"
        Me.qtxtDeduction10.Size = New System.Drawing.Size(47, 20)
        Me.qtxtDeduction10.TabIndex = 41
        '
        'qtxtDeduction9
        '
        Me.qtxtDeduction9.AllowNegativeNumbers = False
        Me.qtxtDeduction9.AssociateLabel = Nothing
        Me.qtxtDeduction9.AssociateLabelAutoSize = False
        Me.qtxtDeduction9.AssociateLabelHighlightOnFocus = False
        Me.qtxtDeduction9.AssociateLabelPadding = 0
        Me.qtxtDeduction9.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftJustify
        Me.qtxtDeduction9.AssociateLabelText = Nothing
        Me.qtxtDeduction9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDeduction9.ChangeBackColorOnFocus = True
        Me.qtxtDeduction9.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.NoRestriction
        Me.qtxtDeduction9.Editable = True
        Me.qtxtDeduction9.EnforceLowerCase = False
        Me.qtxtDeduction9.EnforceNormalCase = False
        Me.qtxtDeduction9.EnforceUpperCase = False
        Me.qtxtDeduction9.HasAssociateLabel = False
        Me.qtxtDeduction9.Location = New System.Drawing.Point(611, 460)
        Me.qtxtDeduction9.MaxLength = 4
        Me.qtxtDeduction9.MoneyPrecision = 2
        Me.qtxtDeduction9.Name = "qtxtDeduction9"
        Me.qtxtDeduction9.Size = New System.Drawing.Size(47, 20)
        Me.qtxtDeduction9.TabIndex = 40
        '
        'qtxtDeduction8
        '
        Me.qtxtDeduction8.AllowNegativeNumbers = False
        Me.qtxtDeduction8.AssociateLabel = Nothing
        Me.qtxtDeduction8.AssociateLabelAutoSize = False
        Me.qtxtDeduction8.AssociateLabelHighlightOnFocus = False
        Me.qtxtDeduction8.AssociateLabelPadding = 0
        Me.qtxtDeduction8.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftJustify
        Me.qtxtDeduction8.AssociateLabelText = Nothing
        Me.qtxtDeduction8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDeduction8.ChangeBackColorOnFocus = True
        Me.qtxtDeduction8.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.NoRestriction
        Me.qtxtDeduction8.Editable = True
        Me.qtxtDeduction8.EnforceLowerCase = False
        Me.qtxtDeduction8.EnforceNormalCase = False
        Me.qtxtDeduction8.EnforceUpperCase = False
        Me.qtxtDeduction8.HasAssociateLabel = False
        Me.qtxtDeduction8.Location = New System.Drawing.Point(558, 460)
        Me.qtxtDeduction8.MaxLength = 4
        Me.qtxtDeduction8.MoneyPrecision = 2
        Me.qtxtDeduction8.Name = "qtxtDeduction8"
        Me.qtxtDeduction8.Size = New System.Drawing.Size(47, 20)
        Me.qtxtDeduction8.TabIndex = 39
        '
        'qtxtDeduction7
        '
        Me.qtxtDeduction7.AllowNegativeNumbers = False
        Me.qtxtDeduction7.AssociateLabel = Nothing
        Me.qtxtDeduction7.AssociateLabelAutoSize = False
        Me.qtxtDeduction7.AssociateLabelHighlightOnFocus = False
        Me.qtxtDeduction7.AssociateLabelPadding = 0
        Me.qtxtDeduction7.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftJustify
        Me.qtxtDeduction7.AssociateLabelText = Nothing
        Me.qtxtDeduction7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDeduction7.ChangeBackColorOnFocus = True
        Me.qtxtDeduction7.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.NoRestriction
        Me.qtxtDeduction7.Editable = True
        Me.qtxtDeduction7.EnforceLowerCase = False
        Me.qtxtDeduction7.EnforceNormalCase = False
        Me.qtxtDeduction7.EnforceUpperCase = False
        Me.qtxtDeduction7.HasAssociateLabel = False
        Me.qtxtDeduction7.Location = New System.Drawing.Point(505, 460)
        Me.qtxtDeduction7.MaxLength = 4
        Me.qtxtDeduction7.MoneyPrecision = 2
        Me.qtxtDeduction7.Name = "qtxtDeduction7"
        Me.qtxtDeduction7.Size = New System.Drawing.Size(47, 20)
        Me.qtxtDeduction7.TabIndex = 38
        '
        'qtxtDeduction6
        '
        Me.qtxtDeduction6.AllowNegativeNumbers = False
        Me.qtxtDeduction6.AssociateLabel = Nothing
        Me.qtxtDeduction6.AssociateLabelAutoSize = False
        Me.qtxtDeduction6.AssociateLabelHighlightOnFocus = False
        Me.qtxtDeduction6.AssociateLabelPadding = 0
        Me.qtxtDeduction6.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftJustify
        Me.qtxtDeduction6.AssociateLabelText = Nothing
        Me.qtxtDeduction6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDeduction6.ChangeBackColorOnFocus = True
        Me.qtxtDeduction6.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.NoRestriction
        Me.qtxtDeduction6.Editable = True
        Me.qtxtDeduction6.EnforceLowerCase = False
        Me.qtxtDeduction6.EnforceNormalCase = False
        Me.qtxtDeduction6.EnforceUpperCase = False
        Me.qtxtDeduction6.HasAssociateLabel = False
        Me.qtxtDeduction6.Location = New System.Drawing.Point(451, 460)
        Me.qtxtDeduction6.MaxLength = 4
        Me.qtxtDeduction6.MoneyPrecision = 2
        Me.qtxtDeduction6.Name = "qtxtDeduction6"
        Me.qtxtDeduction6.Size = New System.Drawing.Size(47, 20)
        Me.qtxtDeduction6.TabIndex = 37
        '
        'qtxtDeduction5
        '
        Me.qtxtDeduction5.AllowNegativeNumbers = False
        Me.qtxtDeduction5.AssociateLabel = Nothing
        Me.qtxtDeduction5.AssociateLabelAutoSize = False
        Me.qtxtDeduction5.AssociateLabelHighlightOnFocus = False
        Me.qtxtDeduction5.AssociateLabelPadding = 0
        Me.qtxtDeduction5.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftJustify
        Me.qtxtDeduction5.AssociateLabelText = Nothing
        Me.qtxtDeduction5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDeduction5.ChangeBackColorOnFocus = True
        Me.qtxtDeduction5.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.NoRestriction
        Me.qtxtDeduction5.Editable = True
        Me.qtxtDeduction5.EnforceLowerCase = False
        Me.qtxtDeduction5.EnforceNormalCase = False
        Me.qtxtDeduction5.EnforceUpperCase = False
        Me.qtxtDeduction5.HasAssociateLabel = False
        Me.qtxtDeduction5.Location = New System.Drawing.Point(398, 460)
        Me.qtxtDeduction5.MaxLength = 4
        Me.qtxtDeduction5.MoneyPrecision = 2
        Me.qtxtDeduction5.Name = "qtxtDeduction5"
        Me.qtxtDeduction5.Size = New System.Drawing.Size(47, 20)
        Me.qtxtDeduction5.TabIndex = 36
        '
        'qtxtDeduction4
        '
        Me.qtxtDeduction4.AllowNegativeNumbers = False
        Me.qtxtDeduction4.AssociateLabel = Nothing
        Me.qtxtDeduction4.AssociateLabelAutoSize = False
        Me.qtxtDeduction4.AssociateLabelHighlightOnFocus = False
        Me.qtxtDeduction4.AssociateLabelPadding = 0
        Me.qtxtDeduction4.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftJustify
        Me.qtxtDeduction4.AssociateLabelText = Nothing
        Me.qtxtDeduction4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDeduction4.ChangeBackColorOnFocus = True
        Me.qtxtDeduction4.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.NoRestriction
        Me.qtxtDeduction4.Editable = True
        Me.qtxtDeduction4.EnforceLowerCase = False
        Me.qtxtDeduction4.EnforceNormalCase = False
        Me.qtxtDeduction4.EnforceUpperCase = False
        Me.qtxtDeduction4.HasAssociateLabel = False
        Me.qtxtDeduction4.Location = New System.Drawing.Point(345, 460)
        Me.qtxtDeduction4.MaxLength = 4
        Me.qtxtDeduction4.MoneyPrecision = 2
        Me.qtxtDeduction4.Name = "qtxtDeduction4"
        Me.qtxtDeduction4.Size = New System.Drawing.Size(47, 20)
        Me.qtxtDeduction4.TabIndex = 35
        '
        'qtxtDeduction3
        '
        Me.qtxtDeduction3.AllowNegativeNumbers = False
        Me.qtxtDeduction3.AssociateLabel = Nothing
        Me.qtxtDeduction3.AssociateLabelAutoSize = False
        Me.qtxtDeduction3.AssociateLabelHighlightOnFocus = False
        Me.qtxtDeduction3.AssociateLabelPadding = 0
        Me.qtxtDeduction3.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftJustify
        Me.qtxtDeduction3.AssociateLabelText = Nothing
        Me.qtxtDeduction3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDeduction3.ChangeBackColorOnFocus = True
        Me.qtxtDeduction3.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.NoRestriction
        Me.qtxtDeduction3.Editable = True
        Me.qtxtDeduction3.EnforceLowerCase = False
        Me.qtxtDeduction3.EnforceNormalCase = False
        Me.qtxtDeduction3.EnforceUpperCase = False
        Me.qtxtDeduction3.HasAssociateLabel = False
        Me.qtxtDeduction3.Location = New System.Drawing.Point(292, 460)
        Me.qtxtDeduction3.MaxLength = 4
        Me.qtxtDeduction3.MoneyPrecision = 2
        Me.qtxtDeduction3.Name = "qtxtDeduction3"
        Me.qtxtDeduction3.Size = New System.Drawing.Size(47, 20)
        Me.qtxtDeduction3.TabIndex = 34
        '
        'qtxtDeduction2
        '
        Me.qtxtDeduction2.AllowNegativeNumbers = False
        Me.qtxtDeduction2.AssociateLabel = Nothing
        Me.qtxtDeduction2.AssociateLabelAutoSize = False
        Me.qtxtDeduction2.AssociateLabelHighlightOnFocus = False
        Me.qtxtDeduction2.AssociateLabelPadding = 0
        Me.qtxtDeduction2.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftJustify
        Me.qtxtDeduction2.AssociateLabelText = Nothing
        Me.qtxtDeduction2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDeduction2.ChangeBackColorOnFocus = True
        Me.qtxtDeduction2.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.NoRestriction
        Me.qtxtDeduction2.Editable = True
        Me.qtxtDeduction2.EnforceLowerCase = False
        Me.qtxtDeduction2.EnforceNormalCase = False
        Me.qtxtDeduction2.EnforceUpperCase = False
        Me.qtxtDeduction2.HasAssociateLabel = False
        Me.qtxtDeduction2.Location = New System.Drawing.Point(239, 460)
        Me.qtxtDeduction2.MaxLength = 4
        Me.qtxtDeduction2.MoneyPrecision = 2
        Me.qtxtDeduction2.Name = "qtxtDeduction2"
        Me.qtxtDeduction2.Size = New System.Drawing.Size(47, 20)
        Me.qtxtDeduction2.TabIndex = 33
        '
        'qtxtDeduction1
        '
        Me.qtxtDeduction1.AllowNegativeNumbers = False
        Me.qtxtDeduction1.AssociateLabel = Nothing
        Me.qtxtDeduction1.AssociateLabelAutoSize = False
        Me.qtxtDeduction1.AssociateLabelHighlightOnFocus = False
        Me.qtxtDeduction1.AssociateLabelPadding = 0
        Me.qtxtDeduction1.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftJustify
        Me.qtxtDeduction1.AssociateLabelText = Nothing
        Me.qtxtDeduction1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDeduction1.ChangeBackColorOnFocus = True
        Me.qtxtDeduction1.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.NoRestriction
        Me.qtxtDeduction1.Editable = True
        Me.qtxtDeduction1.EnforceLowerCase = False
        Me.qtxtDeduction1.EnforceNormalCase = False
        Me.qtxtDeduction1.EnforceUpperCase = False
        Me.qtxtDeduction1.HasAssociateLabel = False
        Me.qtxtDeduction1.Location = New System.Drawing.Point(186, 460)
        Me.qtxtDeduction1.MaxLength = 4
        Me.qtxtDeduction1.MoneyPrecision = 2
        Me.qtxtDeduction1.Name = "qtxtDeduction1"
        Me.qtxtDeduction1.Size = New System.Drawing.Size(47, 20)
        Me.qtxtDeduction1.TabIndex = 32
        '
        'QssLabel25
        '
        Me.QssLabel25.AutoSize = True
        Me.QssLabel25.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel25.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel25.BorderWidth = 1.3!
        Me.QssLabel25.Location = New System.Drawing.Point(69, 463)
        Me.QssLabel25.Name = "QssLabel25"
        Me.QssLabel25.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel25.Size = New System.Drawing.Size(111, 13)
        Me.QssLabel25.TabIndex = 251
        Me.QssLabel25.Text = "Voluntary Deductions:"
        Me.QssLabel25.WillDrawBorder = True
        '
        'QssLabel12
        '
        Me.QssLabel12.AutoSize = True
        Me.QssLabel12.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel12.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel12.BorderWidth = 1.3!
        Me.QssLabel12.Location = New System.Drawing.Point(34, 515)
        Me.QssLabel12.Name = "QssLabel12"
        Me.QssLabel12.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel12.Size = New System.Drawing.Size(146, 13)
        Me.QssLabel12.TabIndex = 253
        Me.QssLabel12.Text = "Voluntary Deductions Range:"
        Me.QssLabel12.WillDrawBorder = True
        '
        'qtxtDeductionsTo
        '
        Me.qtxtDeductionsTo.AllowNegativeNumbers = False
        Me.qtxtDeductionsTo.AssociateLabel = Nothing
        Me.qtxtDeductionsTo.AssociateLabelAutoSize = False
        Me.qtxtDeductionsTo.AssociateLabelHighlightOnFocus = False
        Me.qtxtDeductionsTo.AssociateLabelPadding = 0
        Me.qtxtDeductionsTo.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftJustify
        Me.qtxtDeductionsTo.AssociateLabelText = Nothing
        Me.qtxtDeductionsTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeductionsTo.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeductionsTo.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDeductionsTo.ChangeBackColorOnFocus = True
        Me.qtxtDeductionsTo.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.NoRestriction
        Me.qtxtDeductionsTo.Editable = True
        Me.qtxtDeductionsTo.EnforceLowerCase = False
        Me.qtxtDeductionsTo.EnforceNormalCase = False
        Me.qtxtDeductionsTo.EnforceUpperCase = False
        Me.qtxtDeductionsTo.HasAssociateLabel = False
        Me.qtxtDeductionsTo.Location = New System.Drawing.Point(254, 512)
        Me.qtxtDeductionsTo.MaxLength = 4
        Me.qtxtDeductionsTo.MoneyPrecision = 2
        Me.qtxtDeductionsTo.Name = "qtxtDeductionsTo"
        Me.qtxtDeductionsTo.Size = New System.Drawing.Size(47, 20)
        Me.qtxtDeductionsTo.TabIndex = 53
        '
        'qtxtDeductionsFrom
        '
        Me.qtxtDeductionsFrom.AllowNegativeNumbers = False
        Me.qtxtDeductionsFrom.AssociateLabel = Nothing
        Me.qtxtDeductionsFrom.AssociateLabelAutoSize = False
        Me.qtxtDeductionsFrom.AssociateLabelHighlightOnFocus = False
        Me.qtxtDeductionsFrom.AssociateLabelPadding = 0
        Me.qtxtDeductionsFrom.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftJustify
        Me.qtxtDeductionsFrom.AssociateLabelText = Nothing
        Me.qtxtDeductionsFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeductionsFrom.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeductionsFrom.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDeductionsFrom.ChangeBackColorOnFocus = True
        Me.qtxtDeductionsFrom.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.NoRestriction
        Me.qtxtDeductionsFrom.Editable = True
        Me.qtxtDeductionsFrom.EnforceLowerCase = False
        Me.qtxtDeductionsFrom.EnforceNormalCase = False
        Me.qtxtDeductionsFrom.EnforceUpperCase = False
        Me.qtxtDeductionsFrom.HasAssociateLabel = False
        Me.qtxtDeductionsFrom.Location = New System.Drawing.Point(186, 512)
        Me.qtxtDeductionsFrom.MaxLength = 4
        Me.qtxtDeductionsFrom.MoneyPrecision = 2
        Me.qtxtDeductionsFrom.Name = "qtxtDeductionsFrom"
        Me.qtxtDeductionsFrom.Size = New System.Drawing.Size(47, 20)
        Me.qtxtDeductionsFrom.TabIndex = 52
        '
        'QssLabel13
        '
        Me.QssLabel13.AutoSize = True
        Me.QssLabel13.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel13.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel13.BorderWidth = 1.3!
        Me.QssLabel13.Location = New System.Drawing.Point(238, 515)
        Me.QssLabel13.Name = "QssLabel13"
        Me.QssLabel13.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel13.Size = New System.Drawing.Size(10, 13)
        Me.QssLabel13.TabIndex = 256
        Me.QssLabel13.Text = "-"
        Me.QssLabel13.WillDrawBorder = True
        '
        'qbttnDeductionsRange
        '
        Me.qbttnDeductionsRange.Location = New System.Drawing.Point(2, 508)
        Me.qbttnDeductionsRange.Name = "qbttnDeductionsRange"
        Me.qbttnDeductionsRange.Size = New System.Drawing.Size(26, 26)
        Me.qbttnDeductionsRange.TabIndex = 257
        Me.qbttnDeductionsRange.UseVisualStyleBackColor = True
        '
        'qcmbMonthFrom
        '
        Me.qcmbMonthFrom.AssociateLabel = Nothing
        Me.qcmbMonthFrom.AssociateLabelAutoSize = False
        Me.qcmbMonthFrom.AssociateLabelHighlightOnFocus = False
        Me.qcmbMonthFrom.AssociateLabelPadding = 0
        Me.qcmbMonthFrom.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftJustify
        Me.qcmbMonthFrom.AssociateLabelText = Nothing
        Me.qcmbMonthFrom.BackColor = System.Drawing.Color.White
        Me.qcmbMonthFrom.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbMonthFrom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbMonthFrom.Editable = True
        Me.qcmbMonthFrom.FormattingEnabled = True
        Me.qcmbMonthFrom.GrowOnGotFocus = False
        Me.qcmbMonthFrom.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.DoNotResize
        Me.qcmbMonthFrom.HasAssociateLabel = False
        Me.qcmbMonthFrom.IsMasterFile = False
        Me.qcmbMonthFrom.Location = New System.Drawing.Point(252, 187)
        Me.qcmbMonthFrom.Name = "qcmbMonthFrom"
        Me.qcmbMonthFrom.Size = New System.Drawing.Size(60, 21)
        Me.qcmbMonthFrom.TabIndex = 5
        '
        'qcmbMonthTo
        '
        Me.qcmbMonthTo.AssociateLabel = Nothing
        Me.qcmbMonthTo.AssociateLabelAutoSize = False
        Me.qcmbMonthTo.AssociateLabelHighlightOnFocus = False
        Me.qcmbMonthTo.AssociateLabelPadding = 0
        Me.qcmbMonthTo.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftJustify
        Me.qcmbMonthTo.AssociateLabelText = Nothing
        Me.qcmbMonthTo.BackColor = System.Drawing.Color.White
        Me.qcmbMonthTo.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbMonthTo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbMonthTo.Editable = True
        Me.qcmbMonthTo.FormattingEnabled = True
        Me.qcmbMonthTo.GrowOnGotFocus = False
        Me.qcmbMonthTo.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.DoNotResize
        Me.qcmbMonthTo.HasAssociateLabel = False
        Me.qcmbMonthTo.IsMasterFile = False
        Me.qcmbMonthTo.Location = New System.Drawing.Point(411, 186)
        Me.qcmbMonthTo.Name = "qcmbMonthTo"
        Me.qcmbMonthTo.Size = New System.Drawing.Size(60, 21)
        Me.qcmbMonthTo.TabIndex = 7
        '
        'qcmbYearFrom
        '
        Me.qcmbYearFrom.AssociateLabel = Nothing
        Me.qcmbYearFrom.AssociateLabelAutoSize = False
        Me.qcmbYearFrom.AssociateLabelHighlightOnFocus = False
        Me.qcmbYearFrom.AssociateLabelPadding = 0
        Me.qcmbYearFrom.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftJustify
        Me.qcmbYearFrom.AssociateLabelText = Nothing
        Me.qcmbYearFrom.BackColor = System.Drawing.Color.White
        Me.qcmbYearFrom.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbYearFrom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbYearFrom.Editable = True
        Me.qcmbYearFrom.FormattingEnabled = True
        Me.qcmbYearFrom.GrowOnGotFocus = False
        Me.qcmbYearFrom.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.DoNotResize
        Me.qcmbYearFrom.HasAssociateLabel = False
        Me.qcmbYearFrom.IsMasterFile = False
        Me.qcmbYearFrom.Location = New System.Drawing.Point(186, 187)
        Me.qcmbYearFrom.Name = "qcmbYearFrom"
        Me.qcmbYearFrom.Size = New System.Drawing.Size(60, 21)
        Me.qcmbYearFrom.TabIndex = 4
        '
        'qcmbYearTo
        '
        Me.qcmbYearTo.AssociateLabel = Nothing
        Me.qcmbYearTo.AssociateLabelAutoSize = False
        Me.qcmbYearTo.AssociateLabelHighlightOnFocus = False
        Me.qcmbYearTo.AssociateLabelPadding = 0
        Me.qcmbYearTo.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftJustify
        Me.qcmbYearTo.AssociateLabelText = Nothing
        Me.qcmbYearTo.BackColor = System.Drawing.Color.White
        Me.qcmbYearTo.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbYearTo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbYearTo.Editable = True
        Me.qcmbYearTo.FormattingEnabled = True
        Me.qcmbYearTo.GrowOnGotFocus = False
        Me.qcmbYearTo.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.DoNotResize
        Me.qcmbYearTo.HasAssociateLabel = False
        Me.qcmbYearTo.IsMasterFile = False
        Me.qcmbYearTo.Location = New System.Drawing.Point(345, 186)
        Me.qcmbYearTo.Name = "qcmbYearTo"
        Me.qcmbYearTo.Size = New System.Drawing.Size(60, 21)
        Me.qcmbYearTo.TabIndex = 6
        '
        'QssLabel9
        '
        Me.QssLabel9.AutoSize = True
        Me.QssLabel9.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel9.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel9.BorderWidth = 1.3!
        Me.QssLabel9.Location = New System.Drawing.Point(327, 189)
        Me.QssLabel9.Name = "QssLabel9"
        Me.QssLabel9.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel9.Size = New System.Drawing.Size(10, 13)
        Me.QssLabel9.TabIndex = 189
        Me.QssLabel9.Text = "-"
        Me.QssLabel9.WillDrawBorder = True
        '
        'ucDED620
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qcmbYearTo)
        Me.Controls.Add(Me.qcmbYearFrom)
        Me.Controls.Add(Me.qcmbMonthTo)
        Me.Controls.Add(Me.qcmbMonthFrom)
        Me.Controls.Add(Me.qbttnDeductionsRange)
        Me.Controls.Add(Me.QssLabel13)
        Me.Controls.Add(Me.qtxtDeductionsTo)
        Me.Controls.Add(Me.qtxtDeductionsFrom)
        Me.Controls.Add(Me.QssLabel12)
        Me.Controls.Add(Me.qbttnDeductions)
        Me.Controls.Add(Me.qtxtDeduction20)
        Me.Controls.Add(Me.qtxtDeduction19)
        Me.Controls.Add(Me.qtxtDeduction18)
        Me.Controls.Add(Me.qtxtDeduction17)
        Me.Controls.Add(Me.qtxtDeduction16)
        Me.Controls.Add(Me.qtxtDeduction15)
        Me.Controls.Add(Me.qtxtDeduction14)
        Me.Controls.Add(Me.qtxtDeduction13)
        Me.Controls.Add(Me.qtxtDeduction12)
        Me.Controls.Add(Me.qtxtDeduction11)
        Me.Controls.Add(Me.qtxtDeduction10)
        Me.Controls.Add(Me.qtxtDeduction9)
        Me.Controls.Add(Me.qtxtDeduction8)
        Me.Controls.Add(Me.qtxtDeduction7)
        Me.Controls.Add(Me.qtxtDeduction6)
        Me.Controls.Add(Me.qtxtDeduction5)
        Me.Controls.Add(Me.qtxtDeduction4)
        Me.Controls.Add(Me.qtxtDeduction3)
        Me.Controls.Add(Me.qtxtDeduction2)
        Me.Controls.Add(Me.qtxtDeduction1)
        Me.Controls.Add(Me.QssLabel25)
        Me.Controls.Add(Me.qcmbSubj4)
        Me.Controls.Add(Me.qcmbSubj3)
        Me.Controls.Add(Me.qcmbSubj2)
        Me.Controls.Add(Me.qcmbSubj1)
        Me.Controls.Add(Me.Subjectivity)
        Me.Controls.Add(Me.qtxtPaySched5)
        Me.Controls.Add(Me.qtxtPaySched4)
        Me.Controls.Add(Me.qtxtPaySched3)
        Me.Controls.Add(Me.qtxtPaySched2)
        Me.Controls.Add(Me.qtxtPaySched1)
        Me.Controls.Add(Me.qbttnPaySchedule)
        Me.Controls.Add(Me.QssLabel11)
        Me.Controls.Add(Me.qtxtBU5)
        Me.Controls.Add(Me.qtxtBU4)
        Me.Controls.Add(Me.qtxtBU3)
        Me.Controls.Add(Me.qtxtBU2)
        Me.Controls.Add(Me.qtxtBU1)
        Me.Controls.Add(Me.qbttnBU)
        Me.Controls.Add(Me.QssLabel44)
        Me.Controls.Add(Me.QssLabel8)
        Me.Controls.Add(Me.qtxtPayCode5)
        Me.Controls.Add(Me.qtxtPayCode4)
        Me.Controls.Add(Me.qtxtPayCode3)
        Me.Controls.Add(Me.qtxtPayCode2)
        Me.Controls.Add(Me.qtxtPayCode1)
        Me.Controls.Add(Me.qbttnPayCode)
        Me.Controls.Add(Me.qtxtPayLocation1)
        Me.Controls.Add(Me.QssLabel7)
        Me.Controls.Add(Me.qbttnPayLocation)
        Me.Controls.Add(Me.QssLabel4)
        Me.Controls.Add(Me.QssLabel5)
        Me.Controls.Add(Me.qtxtEmployerAmtTo)
        Me.Controls.Add(Me.qtxtEmployerAmtFrom)
        Me.Controls.Add(Me.QssLabel2)
        Me.Controls.Add(Me.QssLabel1)
        Me.Controls.Add(Me.qtxtEmployeeAmtTo)
        Me.Controls.Add(Me.qtxtEmployeeAmtFrom)
        Me.Controls.Add(Me.QssLabel10)
        Me.Controls.Add(Me.QssLabel9)
        Me.Controls.Add(Me.QssLabel6)
        Me.Controls.Add(Me.qcmbCancelledWarr)
        Me.Controls.Add(Me.QssLabel26)
        Me.Controls.Add(Me.qcmbDistrict)
        Me.Controls.Add(Me.qcmbInclTerminated)
        Me.Controls.Add(Me.QssLabel3)
        Me.Controls.Add(Me.qtxtBxRpTitle)
        Me.Controls.Add(Me.QssLabel22)
        Me.Name = "ucDED620"
        Me.Size = New System.Drawing.Size(785, 552)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region


End Class
