<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucDE6SUB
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
        Me.qlblSsnMask = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.mskSSN5 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN4 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN3 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN2 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN1 = New System.Windows.Forms.MaskedTextBox()
        Me.qcmbDistrict = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel34 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtBxRpTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel5 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbSelectEmp = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel22 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbWorkSite = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qbttnPayCode = New System.Windows.Forms.Button()
        Me.qtxtBoxPayCode1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qlblPayCode = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtBoxNameTo = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qlblNameTo = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtBoxNameFrom = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qlblNameFrom = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtCalendarYear = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtTaxYear = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel4 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel6 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel8 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtFiscalYear = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qlblPayDate = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qdtpControlDate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.qcmbQuarter = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.SuspendLayout()
        '
        'qlblSsnMask
        '
        Me.qlblSsnMask.AutoSize = True
        Me.qlblSsnMask.BorderColor = System.Drawing.Color.Blue
        Me.qlblSsnMask.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblSsnMask.BorderWidth = 1.3!
        Me.qlblSsnMask.Location = New System.Drawing.Point(53, 256)
        Me.qlblSsnMask.Name = "qlblSsnMask"
        Me.qlblSsnMask.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblSsnMask.Size = New System.Drawing.Size(76, 13)
        Me.qlblSsnMask.TabIndex = 260
        Me.qlblSsnMask.Text = "Select by SSN"
        Me.qlblSsnMask.WillDrawBorder = True
        '
        'mskSSN5
        '
        Me.mskSSN5.Location = New System.Drawing.Point(455, 253)
        Me.mskSSN5.Mask = "000-00-0000"
        Me.mskSSN5.Name = "mskSSN5"
        Me.mskSSN5.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN5.TabIndex = 12
        Me.mskSSN5.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN4
        '
        Me.mskSSN4.Location = New System.Drawing.Point(375, 253)
        Me.mskSSN4.Mask = "000-00-0000"
        Me.mskSSN4.Name = "mskSSN4"
        Me.mskSSN4.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN4.TabIndex = 11
        Me.mskSSN4.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN3
        '
        Me.mskSSN3.Location = New System.Drawing.Point(295, 253)
        Me.mskSSN3.Mask = "000-00-0000"
        Me.mskSSN3.Name = "mskSSN3"
        Me.mskSSN3.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN3.TabIndex = 10
        Me.mskSSN3.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN2
        '
        Me.mskSSN2.Location = New System.Drawing.Point(215, 253)
        Me.mskSSN2.Mask = "000-00-0000"
        Me.mskSSN2.Name = "mskSSN2"
        Me.mskSSN2.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN2.TabIndex = 9
        Me.mskSSN2.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN1
        '
        Me.mskSSN1.Location = New System.Drawing.Point(135, 253)
        Me.mskSSN1.Mask = "000-00-0000"
        Me.mskSSN1.Name = "mskSSN1"
        Me.mskSSN1.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN1.TabIndex = 8
        Me.mskSSN1.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qcmbDistrict
        '
        Me.qcmbDistrict.AssociateLabel = Nothing
        Me.qcmbDistrict.AssociateLabelAutoSize = False
        Me.qcmbDistrict.AssociateLabelHighlightOnFocus = False
        Me.qcmbDistrict.AssociateLabelPadding = 0
        Me.qcmbDistrict.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        Me.qcmbDistrict.AssociateLabelText = Nothing
        Me.qcmbDistrict.BackColor = System.Drawing.Color.White
        Me.qcmbDistrict.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbDistrict.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbDistrict.Editable = True
        Me.qcmbDistrict.FormattingEnabled = True
        Me.qcmbDistrict.GrowOnGotFocus = False
        Me.qcmbDistrict.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.All
        Me.qcmbDistrict.HasAssociateLabel = False
        Me.qcmbDistrict.IsMasterFile = False
        Me.qcmbDistrict.Location = New System.Drawing.Point(135, 41)
        Me.qcmbDistrict.Name = "qcmbDistrict"
        Me.qcmbDistrict.Size = New System.Drawing.Size(241, 21)
        Me.qcmbDistrict.Sorted = True
        Me.qcmbDistrict.TabIndex = 0
        '
        'TeltanorLabel34
        '
        Me.TeltanorLabel34.AutoSize = True
        Me.TeltanorLabel34.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel34.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel34.BorderWidth = 1.3!
        Me.TeltanorLabel34.Location = New System.Drawing.Point(69, 45)
        Me.TeltanorLabel34.Name = "TeltanorLabel34"
        Me.TeltanorLabel34.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel34.Size = New System.Drawing.Size(60, 13)
        Me.TeltanorLabel34.TabIndex = 245
        Me.TeltanorLabel34.Text = "For District:"
        Me.TeltanorLabel34.WillDrawBorder = True
        '
        'qtxtBxRpTitle
        '
        Me.qtxtBxRpTitle.AllowNegativeNumbers = False
        Me.qtxtBxRpTitle.AssociateLabel = Nothing
        Me.qtxtBxRpTitle.AssociateLabelAutoSize = False
        Me.qtxtBxRpTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxRpTitle.AssociateLabelPadding = 0
        Me.qtxtBxRpTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        Me.qtxtBxRpTitle.AssociateLabelText = Nothing
        Me.qtxtBxRpTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxRpTitle.ChangeBackColorOnFocus = True
        Me.qtxtBxRpTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Any
        Me.qtxtBxRpTitle.Editable = True
        Me.qtxtBxRpTitle.EnforceLowerCase = False
        Me.qtxtBxRpTitle.EnforceNormalCase = False
        Me.qtxtBxRpTitle.EnforceUpperCase = False
        Me.qtxtBxRpTitle.HasAssociateLabel = False
        Me.qtxtBxRpTitle.Location = New System.Drawing.Point(135, 68)
        Me.qtxtBxRpTitle.MaxLength = 30
        Me.qtxtBxRpTitle.MoneyPrecision = 2
        Me.qtxtBxRpTitle.Name = "qtxtBxRpTitle"
        Me.qtxtBxRpTitle.Size = New System.Drawing.Size(460, 20)
        Me.qtxtBxRpTitle.TabIndex = 1
        '
        'TeltanorLabel5
        '
        Me.TeltanorLabel5.AutoSize = True
        Me.TeltanorLabel5.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel5.BorderWidth = 1.3!
        Me.TeltanorLabel5.Location = New System.Drawing.Point(76, 97)
        Me.TeltanorLabel5.Name = "TeltanorLabel5"
        Me.TeltanorLabel5.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.Size = New System.Drawing.Size(52, 13)
        Me.TeltanorLabel5.TabIndex = 244
        Me.TeltanorLabel5.Text = "Quarter #"
        Me.TeltanorLabel5.WillDrawBorder = True
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = True
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = 1.3!
        Me.TeltanorLabel2.Location = New System.Drawing.Point(23, 282)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(205, 13)
        Me.TeltanorLabel2.TabIndex = 241
        Me.TeltanorLabel2.Text = "Tax year for the most current W2 software"
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(38, 177)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(91, 13)
        Me.TeltanorLabel1.TabIndex = 240
        Me.TeltanorLabel1.Text = "Select Employees"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'qcmbSelectEmp
        '
        Me.qcmbSelectEmp.AssociateLabel = Nothing
        Me.qcmbSelectEmp.AssociateLabelAutoSize = False
        Me.qcmbSelectEmp.AssociateLabelHighlightOnFocus = False
        Me.qcmbSelectEmp.AssociateLabelPadding = 0
        Me.qcmbSelectEmp.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        Me.qcmbSelectEmp.AssociateLabelText = Nothing
        Me.qcmbSelectEmp.BackColor = System.Drawing.Color.White
        Me.qcmbSelectEmp.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSelectEmp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSelectEmp.Editable = True
        Me.qcmbSelectEmp.FormattingEnabled = True
        Me.qcmbSelectEmp.GrowOnGotFocus = False
        Me.qcmbSelectEmp.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbSelectEmp.HasAssociateLabel = False
        Me.qcmbSelectEmp.IsMasterFile = False
        Me.qcmbSelectEmp.Location = New System.Drawing.Point(135, 174)
        Me.qcmbSelectEmp.Name = "qcmbSelectEmp"
        Me.qcmbSelectEmp.Size = New System.Drawing.Size(126, 21)
        Me.qcmbSelectEmp.TabIndex = 5
        '
        'TeltanorLabel22
        '
        Me.TeltanorLabel22.AutoSize = True
        Me.TeltanorLabel22.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel22.BorderWidth = 1.3!
        Me.TeltanorLabel22.Location = New System.Drawing.Point(66, 71)
        Me.TeltanorLabel22.Name = "TeltanorLabel22"
        Me.TeltanorLabel22.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.Size = New System.Drawing.Size(62, 13)
        Me.TeltanorLabel22.TabIndex = 239
        Me.TeltanorLabel22.Text = "Report Title"
        Me.TeltanorLabel22.WillDrawBorder = True
        '
        'qcmbWorkSite
        '
        Me.qcmbWorkSite.AssociateLabel = Nothing
        Me.qcmbWorkSite.AssociateLabelAutoSize = False
        Me.qcmbWorkSite.AssociateLabelHighlightOnFocus = False
        Me.qcmbWorkSite.AssociateLabelPadding = 0
        Me.qcmbWorkSite.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        Me.qcmbWorkSite.AssociateLabelText = Nothing
        Me.qcmbWorkSite.BackColor = System.Drawing.Color.White
        Me.qcmbWorkSite.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbWorkSite.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbWorkSite.Editable = True
        Me.qcmbWorkSite.FormattingEnabled = True
        Me.qcmbWorkSite.GrowOnGotFocus = False
        Me.qcmbWorkSite.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbWorkSite.HasAssociateLabel = False
        Me.qcmbWorkSite.IsMasterFile = False
        Me.qcmbWorkSite.Location = New System.Drawing.Point(135, 305)
        Me.qcmbWorkSite.Name = "qcmbWorkSite"
        Me.qcmbWorkSite.Size = New System.Drawing.Size(211, 21)
        Me.qcmbWorkSite.TabIndex = 14
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.AutoSize = True
        Me.TeltanorLabel3.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel3.BorderWidth = 1.3!
        Me.TeltanorLabel3.Location = New System.Drawing.Point(45, 123)
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.Size = New System.Drawing.Size(84, 13)
        Me.TeltanorLabel3.TabIndex = 264
        Me.TeltanorLabel3.Text = "Calendar Year #"
        Me.TeltanorLabel3.WillDrawBorder = True
        '
        'qbttnPayCode
        '
        Me.qbttnPayCode.Location = New System.Drawing.Point(39, 142)
        Me.qbttnPayCode.Name = "qbttnPayCode"
        Me.qbttnPayCode.Size = New System.Drawing.Size(26, 26)
        Me.qbttnPayCode.TabIndex = 267
        Me.qbttnPayCode.UseVisualStyleBackColor = True
        '
        'qtxtBoxPayCode1
        '
        Me.qtxtBoxPayCode1.AllowNegativeNumbers = False
        Me.qtxtBoxPayCode1.AssociateLabel = Nothing
        Me.qtxtBoxPayCode1.AssociateLabelAutoSize = False
        Me.qtxtBoxPayCode1.AssociateLabelHighlightOnFocus = False
        Me.qtxtBoxPayCode1.AssociateLabelPadding = 0
        Me.qtxtBoxPayCode1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        Me.qtxtBoxPayCode1.AssociateLabelText = Nothing
        Me.qtxtBoxPayCode1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxPayCode1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxPayCode1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBoxPayCode1.ChangeBackColorOnFocus = True
        Me.qtxtBoxPayCode1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Any
        Me.qtxtBoxPayCode1.Editable = True
        Me.qtxtBoxPayCode1.EnforceLowerCase = False
        Me.qtxtBoxPayCode1.EnforceNormalCase = False
        Me.qtxtBoxPayCode1.EnforceUpperCase = False
        Me.qtxtBoxPayCode1.HasAssociateLabel = False
        Me.qtxtBoxPayCode1.Location = New System.Drawing.Point(135, 146)
        Me.qtxtBoxPayCode1.MaxLength = 2
        Me.qtxtBoxPayCode1.MoneyPrecision = 2
        Me.qtxtBoxPayCode1.Name = "qtxtBoxPayCode1"
        Me.qtxtBoxPayCode1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBoxPayCode1.TabIndex = 4
        '
        'qlblPayCode
        '
        Me.qlblPayCode.AutoSize = True
        Me.qlblPayCode.BorderColor = System.Drawing.Color.Blue
        Me.qlblPayCode.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblPayCode.BorderWidth = 1.3!
        Me.qlblPayCode.Location = New System.Drawing.Point(76, 149)
        Me.qlblPayCode.Name = "qlblPayCode"
        Me.qlblPayCode.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblPayCode.Size = New System.Drawing.Size(53, 13)
        Me.qlblPayCode.TabIndex = 265
        Me.qlblPayCode.Text = "Pay Code"
        Me.qlblPayCode.WillDrawBorder = True
        '
        'qtxtBoxNameTo
        '
        Me.qtxtBoxNameTo.AllowNegativeNumbers = False
        Me.qtxtBoxNameTo.AssociateLabel = Nothing
        Me.qtxtBoxNameTo.AssociateLabelAutoSize = False
        Me.qtxtBoxNameTo.AssociateLabelHighlightOnFocus = False
        Me.qtxtBoxNameTo.AssociateLabelPadding = 0
        Me.qtxtBoxNameTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        Me.qtxtBoxNameTo.AssociateLabelText = Nothing
        Me.qtxtBoxNameTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxNameTo.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxNameTo.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBoxNameTo.ChangeBackColorOnFocus = True
        Me.qtxtBoxNameTo.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Any
        Me.qtxtBoxNameTo.Editable = True
        Me.qtxtBoxNameTo.EnforceLowerCase = False
        Me.qtxtBoxNameTo.EnforceNormalCase = False
        Me.qtxtBoxNameTo.EnforceUpperCase = True
        Me.qtxtBoxNameTo.HasAssociateLabel = False
        Me.qtxtBoxNameTo.Location = New System.Drawing.Point(135, 227)
        Me.qtxtBoxNameTo.MaxLength = 20
        Me.qtxtBoxNameTo.MoneyPrecision = 2
        Me.qtxtBoxNameTo.Name = "qtxtBoxNameTo"
        Me.qtxtBoxNameTo.Size = New System.Drawing.Size(126, 20)
        Me.qtxtBoxNameTo.TabIndex = 7
        '
        'qlblNameTo
        '
        Me.qlblNameTo.AutoSize = True
        Me.qlblNameTo.BorderColor = System.Drawing.Color.Blue
        Me.qlblNameTo.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblNameTo.BorderWidth = 1.3!
        Me.qlblNameTo.Location = New System.Drawing.Point(55, 230)
        Me.qlblNameTo.Name = "qlblNameTo"
        Me.qlblNameTo.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblNameTo.Size = New System.Drawing.Size(80, 13)
        Me.qlblNameTo.TabIndex = 270
        Me.qlblNameTo.Text = "End Last Name"
        Me.qlblNameTo.WillDrawBorder = True
        '
        'qtxtBoxNameFrom
        '
        Me.qtxtBoxNameFrom.AllowNegativeNumbers = False
        Me.qtxtBoxNameFrom.AssociateLabel = Nothing
        Me.qtxtBoxNameFrom.AssociateLabelAutoSize = False
        Me.qtxtBoxNameFrom.AssociateLabelHighlightOnFocus = False
        Me.qtxtBoxNameFrom.AssociateLabelPadding = 0
        Me.qtxtBoxNameFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        Me.qtxtBoxNameFrom.AssociateLabelText = Nothing
        Me.qtxtBoxNameFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxNameFrom.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBoxNameFrom.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBoxNameFrom.ChangeBackColorOnFocus = True
        Me.qtxtBoxNameFrom.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Any
        Me.qtxtBoxNameFrom.Editable = True
        Me.qtxtBoxNameFrom.EnforceLowerCase = False
        Me.qtxtBoxNameFrom.EnforceNormalCase = False
        Me.qtxtBoxNameFrom.EnforceUpperCase = True
        Me.qtxtBoxNameFrom.HasAssociateLabel = False
        Me.qtxtBoxNameFrom.Location = New System.Drawing.Point(135, 201)
        Me.qtxtBoxNameFrom.MaxLength = 20
        Me.qtxtBoxNameFrom.MoneyPrecision = 2
        Me.qtxtBoxNameFrom.Name = "qtxtBoxNameFrom"
        Me.qtxtBoxNameFrom.Size = New System.Drawing.Size(126, 20)
        Me.qtxtBoxNameFrom.TabIndex = 6
        '
        'qlblNameFrom
        '
        Me.qlblNameFrom.AutoSize = True
        Me.qlblNameFrom.BorderColor = System.Drawing.Color.Blue
        Me.qlblNameFrom.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblNameFrom.BorderWidth = 1.3!
        Me.qlblNameFrom.Location = New System.Drawing.Point(45, 204)
        Me.qlblNameFrom.Name = "qlblNameFrom"
        Me.qlblNameFrom.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblNameFrom.Size = New System.Drawing.Size(83, 13)
        Me.qlblNameFrom.TabIndex = 268
        Me.qlblNameFrom.Text = "Start Last Name"
        Me.qlblNameFrom.WillDrawBorder = True
        '
        'qtxtCalendarYear
        '
        Me.qtxtCalendarYear.AllowNegativeNumbers = False
        Me.qtxtCalendarYear.AssociateLabel = Nothing
        Me.qtxtCalendarYear.AssociateLabelAutoSize = False
        Me.qtxtCalendarYear.AssociateLabelHighlightOnFocus = False
        Me.qtxtCalendarYear.AssociateLabelPadding = 0
        Me.qtxtCalendarYear.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        Me.qtxtCalendarYear.AssociateLabelText = Nothing
        Me.qtxtCalendarYear.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCalendarYear.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCalendarYear.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCalendarYear.ChangeBackColorOnFocus = True
        Me.qtxtCalendarYear.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Any
        Me.qtxtCalendarYear.Editable = True
        Me.qtxtCalendarYear.EnforceLowerCase = False
        Me.qtxtCalendarYear.EnforceNormalCase = False
        Me.qtxtCalendarYear.EnforceUpperCase = False
        Me.qtxtCalendarYear.HasAssociateLabel = False
        Me.qtxtCalendarYear.Location = New System.Drawing.Point(135, 120)
        Me.qtxtCalendarYear.MaxLength = 2
        Me.qtxtCalendarYear.MoneyPrecision = 2
        Me.qtxtCalendarYear.Name = "qtxtCalendarYear"
        Me.qtxtCalendarYear.Size = New System.Drawing.Size(30, 20)
        Me.qtxtCalendarYear.TabIndex = 3
        '
        'qtxtTaxYear
        '
        Me.qtxtTaxYear.AllowNegativeNumbers = False
        Me.qtxtTaxYear.AssociateLabel = Nothing
        Me.qtxtTaxYear.AssociateLabelAutoSize = False
        Me.qtxtTaxYear.AssociateLabelHighlightOnFocus = False
        Me.qtxtTaxYear.AssociateLabelPadding = 0
        Me.qtxtTaxYear.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        Me.qtxtTaxYear.AssociateLabelText = Nothing
        Me.qtxtTaxYear.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtTaxYear.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtTaxYear.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtTaxYear.ChangeBackColorOnFocus = True
        Me.qtxtTaxYear.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Any
        Me.qtxtTaxYear.Editable = True
        Me.qtxtTaxYear.EnforceLowerCase = False
        Me.qtxtTaxYear.EnforceNormalCase = False
        Me.qtxtTaxYear.EnforceUpperCase = False
        Me.qtxtTaxYear.HasAssociateLabel = False
        Me.qtxtTaxYear.Location = New System.Drawing.Point(231, 279)
        Me.qtxtTaxYear.MaxLength = 2
        Me.qtxtTaxYear.MoneyPrecision = 2
        Me.qtxtTaxYear.Name = "qtxtTaxYear"
        Me.qtxtTaxYear.Size = New System.Drawing.Size(30, 20)
        Me.qtxtTaxYear.TabIndex = 13
        '
        'TeltanorLabel4
        '
        Me.TeltanorLabel4.AutoSize = True
        Me.TeltanorLabel4.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel4.BorderWidth = 1.3!
        Me.TeltanorLabel4.Location = New System.Drawing.Point(267, 282)
        Me.TeltanorLabel4.Name = "TeltanorLabel4"
        Me.TeltanorLabel4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.Size = New System.Drawing.Size(204, 13)
        Me.TeltanorLabel4.TabIndex = 273
        Me.TeltanorLabel4.Text = "Leave blank if same as the Calendar Year"
        Me.TeltanorLabel4.WillDrawBorder = True
        '
        'TeltanorLabel6
        '
        Me.TeltanorLabel6.AutoSize = True
        Me.TeltanorLabel6.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel6.BorderWidth = 1.3!
        Me.TeltanorLabel6.Location = New System.Drawing.Point(8, 308)
        Me.TeltanorLabel6.Name = "TeltanorLabel6"
        Me.TeltanorLabel6.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.Size = New System.Drawing.Size(118, 13)
        Me.TeltanorLabel6.TabIndex = 274
        Me.TeltanorLabel6.Text = "Multiple work site report"
        Me.TeltanorLabel6.WillDrawBorder = True
        '
        'TeltanorLabel8
        '
        Me.TeltanorLabel8.AutoSize = True
        Me.TeltanorLabel8.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel8.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel8.BorderWidth = 1.3!
        Me.TeltanorLabel8.Location = New System.Drawing.Point(70, 335)
        Me.TeltanorLabel8.Name = "TeltanorLabel8"
        Me.TeltanorLabel8.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel8.Size = New System.Drawing.Size(59, 13)
        Me.TeltanorLabel8.TabIndex = 276
        Me.TeltanorLabel8.Text = "Fiscal Year"
        Me.TeltanorLabel8.WillDrawBorder = True
        '
        'qtxtFiscalYear
        '
        Me.qtxtFiscalYear.AllowNegativeNumbers = False
        Me.qtxtFiscalYear.AssociateLabel = Nothing
        Me.qtxtFiscalYear.AssociateLabelAutoSize = False
        Me.qtxtFiscalYear.AssociateLabelHighlightOnFocus = False
        Me.qtxtFiscalYear.AssociateLabelPadding = 0
        Me.qtxtFiscalYear.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        Me.qtxtFiscalYear.AssociateLabelText = Nothing
        Me.qtxtFiscalYear.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFiscalYear.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFiscalYear.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFiscalYear.ChangeBackColorOnFocus = True
        Me.qtxtFiscalYear.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Any
        Me.qtxtFiscalYear.Editable = True
        Me.qtxtFiscalYear.EnforceLowerCase = False
        Me.qtxtFiscalYear.EnforceNormalCase = False
        Me.qtxtFiscalYear.EnforceUpperCase = False
        Me.qtxtFiscalYear.HasAssociateLabel = False
        Me.qtxtFiscalYear.Location = New System.Drawing.Point(135, 332)
        Me.qtxtFiscalYear.MaxLength = 2
        Me.qtxtFiscalYear.MoneyPrecision = 2
        Me.qtxtFiscalYear.Name = "qtxtFiscalYear"
        Me.qtxtFiscalYear.Size = New System.Drawing.Size(30, 20)
        Me.qtxtFiscalYear.TabIndex = 15
        '
        'qlblPayDate
        '
        Me.qlblPayDate.AutoSize = True
        Me.qlblPayDate.BorderColor = System.Drawing.Color.Blue
        Me.qlblPayDate.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblPayDate.BorderWidth = 1.3!
        Me.qlblPayDate.Location = New System.Drawing.Point(239, 336)
        Me.qlblPayDate.Name = "qlblPayDate"
        Me.qlblPayDate.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblPayDate.Size = New System.Drawing.Size(66, 13)
        Me.qlblPayDate.TabIndex = 278
        Me.qlblPayDate.Text = "Control Date"
        Me.qlblPayDate.WillDrawBorder = True
        '
        'qdtpControlDate
        '
        Me.qdtpControlDate.AssociateLabel = Nothing
        Me.qdtpControlDate.AssociateLabelAutoSize = False
        Me.qdtpControlDate.AssociateLabelHighlightOnFocus = False
        Me.qdtpControlDate.AssociateLabelPadding = 0
        Me.qdtpControlDate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        Me.qdtpControlDate.AssociateLabelText = Nothing
        Me.qdtpControlDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdtpControlDate.ChangeBackColorOnFocus = True
        Me.qdtpControlDate.CustomFormat = "MM/dd/yyyy"
        Me.qdtpControlDate.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.Empty
        Me.qdtpControlDate.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.DateAndTime
        Me.qdtpControlDate.Editable = True
        Me.qdtpControlDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdtpControlDate.HasAssociateLabel = False
        Me.qdtpControlDate.Location = New System.Drawing.Point(311, 332)
        Me.qdtpControlDate.Name = "qdtpControlDate"
        Me.qdtpControlDate.Size = New System.Drawing.Size(105, 20)
        Me.qdtpControlDate.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Both
        Me.qdtpControlDate.TabIndex = 16
        Me.qdtpControlDate.TabStop = False
        Me.qdtpControlDate.Value = New Date(2007, 6, 11, 0, 0, 0, 0)
        '
        'qcmbQuarter
        '
        Me.qcmbQuarter.AssociateLabel = Nothing
        Me.qcmbQuarter.AssociateLabelAutoSize = False
        Me.qcmbQuarter.AssociateLabelHighlightOnFocus = False
        Me.qcmbQuarter.AssociateLabelPadding = 0
        Me.qcmbQuarter.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        Me.qcmbQuarter.AssociateLabelText = Nothing
        Me.qcmbQuarter.BackColor = System.Drawing.Color.White
        Me.qcmbQuarter.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbQuarter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbQuarter.Editable = True
        Me.qcmbQuarter.FormattingEnabled = True
        Me.qcmbQuarter.GrowOnGotFocus = False
        Me.qcmbQuarter.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbQuarter.HasAssociateLabel = False
        Me.qcmbQuarter.IsMasterFile = False
        Me.qcmbQuarter.Location = New System.Drawing.Point(135, 93)
        Me.qcmbQuarter.Name = "qcmbQuarter"
        Me.qcmbQuarter.Size = New System.Drawing.Size(35, 21)
        Me.qcmbQuarter.TabIndex = 2
        '
        'ucDE6SUB
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qcmbQuarter)
        Me.Controls.Add(Me.qtxtFiscalYear)
        Me.Controls.Add(Me.TeltanorLabel8)
        Me.Controls.Add(Me.qdtpControlDate)
        Me.Controls.Add(Me.qlblPayDate)
        Me.Controls.Add(Me.TeltanorLabel6)
        Me.Controls.Add(Me.TeltanorLabel4)
        Me.Controls.Add(Me.qtxtTaxYear)
        Me.Controls.Add(Me.qtxtBoxNameTo)
        Me.Controls.Add(Me.qlblNameTo)
        Me.Controls.Add(Me.qtxtBoxNameFrom)
        Me.Controls.Add(Me.qlblNameFrom)
        Me.Controls.Add(Me.qbttnPayCode)
        Me.Controls.Add(Me.qtxtBoxPayCode1)
        Me.Controls.Add(Me.qlblPayCode)
        Me.Controls.Add(Me.TeltanorLabel3)
        Me.Controls.Add(Me.qtxtCalendarYear)
        Me.Controls.Add(Me.qlblSsnMask)
        Me.Controls.Add(Me.mskSSN5)
        Me.Controls.Add(Me.mskSSN4)
        Me.Controls.Add(Me.mskSSN3)
        Me.Controls.Add(Me.mskSSN2)
        Me.Controls.Add(Me.mskSSN1)
        Me.Controls.Add(Me.qcmbDistrict)
        Me.Controls.Add(Me.TeltanorLabel34)
        Me.Controls.Add(Me.qtxtBxRpTitle)
        Me.Controls.Add(Me.TeltanorLabel5)
        Me.Controls.Add(Me.TeltanorLabel2)
        Me.Controls.Add(Me.TeltanorLabel1)
        Me.Controls.Add(Me.qcmbSelectEmp)
        Me.Controls.Add(Me.TeltanorLabel22)
        Me.Controls.Add(Me.qcmbWorkSite)
        Me.Name = "ucDE6SUB"
        Me.Size = New System.Drawing.Size(800, 656)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents qlblSsnMask As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents mskSSN5 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mskSSN4 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mskSSN3 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mskSSN2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mskSSN1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents qcmbDistrict As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel34 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtBxRpTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel5 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbSelectEmp As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel22 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbWorkSite As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel3 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qbttnPayCode As System.Windows.Forms.Button
    Friend WithEvents qtxtBoxPayCode1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qlblPayCode As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtBoxNameTo As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qlblNameTo As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtBoxNameFrom As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qlblNameFrom As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtCalendarYear As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtTaxYear As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel4 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel6 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel8 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtFiscalYear As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qlblPayDate As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdtpControlDate As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qcmbQuarter As TELTANORSystem.GUI.Controls.TELTANORComboBox

End Class
