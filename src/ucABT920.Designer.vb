<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucABT920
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
		Me.qgrpBxReport = New System.Windows.Forms.GroupBox()
		Me.qcmbBxDetail = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
		Me.qlblDetail = New TELTANORSystem.GUI.Controls.TELTANORLabel()
		Me.qcmbBxSort = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
		Me.qlblSort = New TELTANORSystem.GUI.Controls.TELTANORLabel()
		Me.qcmbBxReport = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
		Me.qlblReport = New TELTANORSystem.GUI.Controls.TELTANORLabel()
		Me.qtxtBxRpTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
		Me.qlblRpTitle = New TELTANORSystem.GUI.Controls.TELTANORLabel()
		Me.qgrpBxReset = New System.Windows.Forms.GroupBox()
		Me.qrdBttnResetCodeB = New System.Windows.Forms.RadioButton()
		Me.qrdBttnResetCodeE = New System.Windows.Forms.RadioButton()
		Me.qrdBttnResetCodeM = New System.Windows.Forms.RadioButton()
		Me.qlblResetCode = New System.Windows.Forms.Label()
		Me.qchckBxTerm = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
		Me.qdtpResetDate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
		Me.qlblResetThru = New System.Windows.Forms.Label()
		Me.qdtpControlDate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
		Me.qlblControlDate = New TELTANORSystem.GUI.Controls.TELTANORLabel()
		Me.qgrpBxTrans = New System.Windows.Forms.GroupBox()
		Me.qdtpDeleteDate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
		Me.qlblDelete = New System.Windows.Forms.Label()
		Me.qrdBttnCreateY = New System.Windows.Forms.RadioButton()
		Me.qrdBttnCreateN = New System.Windows.Forms.RadioButton()
		Me.qlblCreate = New System.Windows.Forms.Label()
		Me.qgrpBxLeave = New System.Windows.Forms.GroupBox()
		Me.qlblLV = New System.Windows.Forms.Label()
		Me.qrdBttnAll = New System.Windows.Forms.RadioButton()
		Me.qrdBttnExclude = New System.Windows.Forms.RadioButton()
		Me.qrdBttnInclude = New System.Windows.Forms.RadioButton()
		Me.qtxtBx19 = New System.Windows.Forms.TextBox()
		Me.qtxtBx18 = New System.Windows.Forms.TextBox()
		Me.qtxtBx17 = New System.Windows.Forms.TextBox()
		Me.qtxtBx16 = New System.Windows.Forms.TextBox()
		Me.qtxtBx15 = New System.Windows.Forms.TextBox()
		Me.qtxtBx14 = New System.Windows.Forms.TextBox()
		Me.qtxtBx13 = New System.Windows.Forms.TextBox()
		Me.qtxtBx12 = New System.Windows.Forms.TextBox()
		Me.qtxtBx11 = New System.Windows.Forms.TextBox()
		Me.qtxtBx10 = New System.Windows.Forms.TextBox()
		Me.qtxtBx9 = New System.Windows.Forms.TextBox()
		Me.qtxtBx8 = New System.Windows.Forms.TextBox()
		Me.qtxtBx7 = New System.Windows.Forms.TextBox()
		Me.qtxtBx6 = New System.Windows.Forms.TextBox()
		Me.qtxtBx5 = New System.Windows.Forms.TextBox()
		Me.qtxtBx4 = New System.Windows.Forms.TextBox()
		Me.qtxtBx3 = New System.Windows.Forms.TextBox()
		Me.qtxtBx2 = New System.Windows.Forms.TextBox()
		Me.qtxtBx1 = New System.Windows.Forms.TextBox()
		Me.qtxtBx0 = New System.Windows.Forms.TextBox()
		Me.qbttnLvGp = New System.Windows.Forms.Button()
		Me.qgrpBxReport.SuspendLayout()
		Me.qgrpBxReset.SuspendLayout()
		Me.qgrpBxTrans.SuspendLayout()
		Me.qgrpBxLeave.SuspendLayout()
		Me.SuspendLayout()
		'
		'qgrpBxReport
		'
		Me.qgrpBxReport.Controls.Add(Me.qcmbBxDetail)
		Me.qgrpBxReport.Controls.Add(Me.qlblDetail)
		Me.qgrpBxReport.Controls.Add(Me.qcmbBxSort)
		Me.qgrpBxReport.Controls.Add(Me.qlblSort)
		Me.qgrpBxReport.Controls.Add(Me.qcmbBxReport)
		Me.qgrpBxReport.Controls.Add(Me.qlblReport)
		Me.qgrpBxReport.Controls.Add(Me.qtxtBxRpTitle)
		Me.qgrpBxReport.Controls.Add(Me.qlblRpTitle)
		Me.qgrpBxReport.Location = New System.Drawing.Point(24, 51)
		Me.qgrpBxReport.Name = "qgrpBxReport"
		Me.qgrpBxReport.Size = New System.Drawing.Size(538, 128)
		Me.qgrpBxReport.TabIndex = 26
		Me.qgrpBxReport.TabStop = False
		Me.qgrpBxReport.Text = "Reporting Options"
		'
		'qcmbBxDetail
		'
		Me.qcmbBxDetail.AssociateLabel = Nothing
		Me.qcmbBxDetail.AssociateLabelAutoSize = False
		Me.qcmbBxDetail.AssociateLabelHighlightOnFocus = False
		Me.qcmbBxDetail.AssociateLabelPadding = 0
		Me.qcmbBxDetail.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NotDefined
		Me.qcmbBxDetail.AssociateLabelText = Nothing
		Me.qcmbBxDetail.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
		Me.qcmbBxDetail.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
		Me.qcmbBxDetail.BackColor = System.Drawing.Color.White
		Me.qcmbBxDetail.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
		Me.qcmbBxDetail.Editable = True
		Me.qcmbBxDetail.FormattingEnabled = True
		Me.qcmbBxDetail.GrowOnGotFocus = False
		Me.qcmbBxDetail.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrow
		Me.qcmbBxDetail.HasAssociateLabel = False
		Me.qcmbBxDetail.IsMasterFile = False
		Me.qcmbBxDetail.Items.AddRange(New Object() {"T - Totals only", "D - Detail and totals"})
		Me.qcmbBxDetail.Location = New System.Drawing.Point(377, 49)
		Me.qcmbBxDetail.Name = "qcmbBxDetail"
		Me.qcmbBxDetail.Size = New System.Drawing.Size(130, 21)
		Me.qcmbBxDetail.TabIndex = 7
		'
		'qlblDetail
		'
		Me.qlblDetail.AutoSize = True
		Me.qlblDetail.BorderColor = System.Drawing.Color.Blue
		Me.qlblDetail.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
		Me.qlblDetail.BorderWidth = 1.3!
		Me.qlblDetail.Location = New System.Drawing.Point(330, 56)
		Me.qlblDetail.Name = "qlblDetail"
		Me.qlblDetail.OnFocusForeColor = System.Drawing.Color.Blue
		Me.qlblDetail.Size = New System.Drawing.Size(34, 13)
		Me.qlblDetail.TabIndex = 6
		Me.qlblDetail.Text = "Detail"
		Me.qlblDetail.WillDrawBorder = True
		'
		'qcmbBxSort
		'
		Me.qcmbBxSort.AssociateLabel = Nothing
		Me.qcmbBxSort.AssociateLabelAutoSize = False
		Me.qcmbBxSort.AssociateLabelHighlightOnFocus = False
		Me.qcmbBxSort.AssociateLabelPadding = 0
		Me.qcmbBxSort.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NotDefined
		Me.qcmbBxSort.AssociateLabelText = Nothing
		Me.qcmbBxSort.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
		Me.qcmbBxSort.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
		Me.qcmbBxSort.BackColor = System.Drawing.Color.White
		Me.qcmbBxSort.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
		Me.qcmbBxSort.Editable = True
		Me.qcmbBxSort.FormattingEnabled = True
		Me.qcmbBxSort.GrowOnGotFocus = False
		Me.qcmbBxSort.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrow
		Me.qcmbBxSort.HasAssociateLabel = False
		Me.qcmbBxSort.IsMasterFile = False
		Me.qcmbBxSort.Items.AddRange(New Object() {"L - Leave group", "A - Alpha"})
		Me.qcmbBxSort.Location = New System.Drawing.Point(90, 85)
		Me.qcmbBxSort.Name = "qcmbBxSort"
		Me.qcmbBxSort.Size = New System.Drawing.Size(130, 21)
		Me.qcmbBxSort.TabIndex = 5
		'
		'qlblSort
		'
		Me.qlblSort.AutoSize = True
		Me.qlblSort.BorderColor = System.Drawing.Color.Blue
		Me.qlblSort.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
		Me.qlblSort.BorderWidth = 1.3!
		Me.qlblSort.Location = New System.Drawing.Point(42, 88)
		Me.qlblSort.Name = "qlblSort"
		Me.qlblSort.OnFocusForeColor = System.Drawing.Color.Blue
		Me.qlblSort.Size = New System.Drawing.Size(41, 13)
		Me.qlblSort.TabIndex = 4
		Me.qlblSort.Text = "Sort on"
		Me.qlblSort.WillDrawBorder = True
		'
		'qcmbBxReport
		'
		Me.qcmbBxReport.AssociateLabel = Nothing
		Me.qcmbBxReport.AssociateLabelAutoSize = False
		Me.qcmbBxReport.AssociateLabelHighlightOnFocus = False
		Me.qcmbBxReport.AssociateLabelPadding = 0
		Me.qcmbBxReport.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NotDefined
		Me.qcmbBxReport.AssociateLabelText = Nothing
		Me.qcmbBxReport.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
		Me.qcmbBxReport.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
		Me.qcmbBxReport.BackColor = System.Drawing.Color.White
		Me.qcmbBxReport.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
		Me.qcmbBxReport.Editable = True
		Me.qcmbBxReport.FormattingEnabled = True
		Me.qcmbBxReport.GrowOnGotFocus = False
		Me.qcmbBxReport.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrow
		Me.qcmbBxReport.HasAssociateLabel = False
		Me.qcmbBxReport.IsMasterFile = False
		Me.qcmbBxReport.Items.AddRange(New Object() {"R - Report Only", "U - Update and report"})
		Me.qcmbBxReport.Location = New System.Drawing.Point(90, 53)
		Me.qcmbBxReport.Name = "qcmbBxReport"
		Me.qcmbBxReport.Size = New System.Drawing.Size(130, 21)
		Me.qcmbBxReport.TabIndex = 3
		'
		'qlblReport
		'
		Me.qlblReport.AutoSize = True
		Me.qlblReport.BorderColor = System.Drawing.Color.Blue
		Me.qlblReport.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
		Me.qlblReport.BorderWidth = 1.3!
		Me.qlblReport.Location = New System.Drawing.Point(44, 56)
		Me.qlblReport.Name = "qlblReport"
		Me.qlblReport.OnFocusForeColor = System.Drawing.Color.Blue
		Me.qlblReport.Size = New System.Drawing.Size(39, 13)
		Me.qlblReport.TabIndex = 2
		Me.qlblReport.Text = "Report"
		Me.qlblReport.WillDrawBorder = True
		'
		'qtxtBxRpTitle
		'
		Me.qtxtBxRpTitle.AllowNegativeNumbers = False
		Me.qtxtBxRpTitle.AssociateLabel = Nothing
		Me.qtxtBxRpTitle.AssociateLabelAutoSize = False
		Me.qtxtBxRpTitle.AssociateLabelHighlightOnFocus = False
		Me.qtxtBxRpTitle.AssociateLabelPadding = 0
		Me.qtxtBxRpTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NotDefined
		Me.qtxtBxRpTitle.AssociateLabelText = Nothing
		Me.qtxtBxRpTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtBxRpTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtBxRpTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtBxRpTitle.ChangeBackColorOnFocus = True
		Me.qtxtBxRpTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NotDefined
		Me.qtxtBxRpTitle.Editable = True
		Me.qtxtBxRpTitle.EnforceLowerCase = False
		Me.qtxtBxRpTitle.EnforceNormalCase = False
		Me.qtxtBxRpTitle.EnforceUpperCase = False
		Me.qtxtBxRpTitle.HasAssociateLabel = False
		Me.qtxtBxRpTitle.Location = New System.Drawing.Point(90, 23)
		Me.qtxtBxRpTitle.MoneyPrecision = 2
		Me.qtxtBxRpTitle.Name = "qtxtBxRpTitle"
		Me.qtxtBxRpTitle.Size = New System.Drawing.Size(417, 20)
		Me.qtxtBxRpTitle.TabIndex = 1
		'
		'qlblRpTitle
		'
		Me.qlblRpTitle.AutoSize = True
		Me.qlblRpTitle.BorderColor = System.Drawing.Color.Blue
		Me.qlblRpTitle.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
		Me.qlblRpTitle.BorderWidth = 1.3!
		Me.qlblRpTitle.Location = New System.Drawing.Point(21, 26)
		Me.qlblRpTitle.Name = "qlblRpTitle"
		Me.qlblRpTitle.OnFocusForeColor = System.Drawing.Color.Blue
		Me.qlblRpTitle.Size = New System.Drawing.Size(62, 13)
		Me.qlblRpTitle.TabIndex = 0
		Me.qlblRpTitle.Text = "Report Title"
		Me.qlblRpTitle.WillDrawBorder = True
		'
		'qgrpBxReset
		'
		Me.qgrpBxReset.Controls.Add(Me.qrdBttnResetCodeB)
		Me.qgrpBxReset.Controls.Add(Me.qrdBttnResetCodeE)
		Me.qgrpBxReset.Controls.Add(Me.qrdBttnResetCodeM)
		Me.qgrpBxReset.Controls.Add(Me.qlblResetCode)
		Me.qgrpBxReset.Controls.Add(Me.qchckBxTerm)
		Me.qgrpBxReset.Controls.Add(Me.qdtpResetDate)
		Me.qgrpBxReset.Controls.Add(Me.qlblResetThru)
		Me.qgrpBxReset.Controls.Add(Me.qdtpControlDate)
		Me.qgrpBxReset.Controls.Add(Me.qlblControlDate)
		Me.qgrpBxReset.Location = New System.Drawing.Point(24, 194)
		Me.qgrpBxReset.Name = "qgrpBxReset"
		Me.qgrpBxReset.Size = New System.Drawing.Size(538, 150)
		Me.qgrpBxReset.TabIndex = 27
		Me.qgrpBxReset.TabStop = False
		Me.qgrpBxReset.Text = "Reset"
		'
		'qrdBttnResetCodeB
		'
		Me.qrdBttnResetCodeB.AutoSize = True
		Me.qrdBttnResetCodeB.Location = New System.Drawing.Point(86, 94)
		Me.qrdBttnResetCodeB.Name = "qrdBttnResetCodeB"
		Me.qrdBttnResetCodeB.Size = New System.Drawing.Size(268, 17)
		Me.qrdBttnResetCodeB.TabIndex = 36
		Me.qrdBttnResetCodeB.TabStop = True
		Me.qrdBttnResetCodeB.Text = "B = reset leave buckets with a ""B"" in their reset rule"
		Me.qrdBttnResetCodeB.UseVisualStyleBackColor = True
		'
		'qrdBttnResetCodeE
		'
		Me.qrdBttnResetCodeE.AutoSize = True
		Me.qrdBttnResetCodeE.Location = New System.Drawing.Point(86, 71)
		Me.qrdBttnResetCodeE.Name = "qrdBttnResetCodeE"
		Me.qrdBttnResetCodeE.Size = New System.Drawing.Size(274, 17)
		Me.qrdBttnResetCodeE.TabIndex = 35
		Me.qrdBttnResetCodeE.TabStop = True
		Me.qrdBttnResetCodeE.Text = "E = reset leave buckets with an ""E"" in their reset rule"
		Me.qrdBttnResetCodeE.UseVisualStyleBackColor = True
		'
		'qrdBttnResetCodeM
		'
		Me.qrdBttnResetCodeM.AutoSize = True
		Me.qrdBttnResetCodeM.Location = New System.Drawing.Point(86, 48)
		Me.qrdBttnResetCodeM.Name = "qrdBttnResetCodeM"
		Me.qrdBttnResetCodeM.Size = New System.Drawing.Size(278, 17)
		Me.qrdBttnResetCodeM.TabIndex = 34
		Me.qrdBttnResetCodeM.TabStop = True
		Me.qrdBttnResetCodeM.Text = "M = reset leave buckets with an ""M"" in their reset rule"
		Me.qrdBttnResetCodeM.UseVisualStyleBackColor = True
		'
		'qlblResetCode
		'
		Me.qlblResetCode.AutoSize = True
		Me.qlblResetCode.Location = New System.Drawing.Point(15, 48)
		Me.qlblResetCode.Name = "qlblResetCode"
		Me.qlblResetCode.Size = New System.Drawing.Size(62, 13)
		Me.qlblResetCode.TabIndex = 33
		Me.qlblResetCode.Text = "Reset code"
		'
		'qchckBxTerm
		'
		Me.qchckBxTerm.AutoSize = True
		Me.qchckBxTerm.Editable = True
		Me.qchckBxTerm.Location = New System.Drawing.Point(18, 117)
		Me.qchckBxTerm.Name = "qchckBxTerm"
		Me.qchckBxTerm.Size = New System.Drawing.Size(172, 17)
		Me.qchckBxTerm.TabIndex = 32
		Me.qchckBxTerm.Text = "Include terminated employees?"
		Me.qchckBxTerm.UseVisualStyleBackColor = True
		'
		'qdtpResetDate
		'
		Me.qdtpResetDate.AssociateLabel = Nothing
		Me.qdtpResetDate.AssociateLabelAutoSize = False
		Me.qdtpResetDate.AssociateLabelHighlightOnFocus = False
		Me.qdtpResetDate.AssociateLabelPadding = 0
		Me.qdtpResetDate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NotDefined
		Me.qdtpResetDate.AssociateLabelText = Nothing
		Me.qdtpResetDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
		Me.qdtpResetDate.ChangeBackColorOnFocus = True
		Me.qdtpResetDate.CustomFormat = "MM/dd/yyyy"
		Me.qdtpResetDate.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.NotDefined
		Me.qdtpResetDate.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.ShortDate
		Me.qdtpResetDate.Editable = True
		Me.qdtpResetDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
		Me.qdtpResetDate.HasAssociateLabel = False
		Me.qdtpResetDate.Location = New System.Drawing.Point(86, 19)
		Me.qdtpResetDate.Name = "qdtpResetDate"
		Me.qdtpResetDate.Size = New System.Drawing.Size(104, 20)
		Me.qdtpResetDate.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.None
		Me.qdtpResetDate.TabIndex = 31
		Me.qdtpResetDate.TabStop = False
		Me.qdtpResetDate.Value = New Date(2007, 6, 11, 0, 0, 0, 0)
		'
		'qlblResetThru
		'
		Me.qlblResetThru.AutoSize = True
		Me.qlblResetThru.Location = New System.Drawing.Point(21, 23)
		Me.qlblResetThru.Name = "qlblResetThru"
		Me.qlblResetThru.Size = New System.Drawing.Size(56, 13)
		Me.qlblResetThru.TabIndex = 30
		Me.qlblResetThru.Text = "Reset thru"
		'
		'qdtpControlDate
		'
		Me.qdtpControlDate.AssociateLabel = Nothing
		Me.qdtpControlDate.AssociateLabelAutoSize = False
		Me.qdtpControlDate.AssociateLabelHighlightOnFocus = False
		Me.qdtpControlDate.AssociateLabelPadding = 0
		Me.qdtpControlDate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NotDefined
		Me.qdtpControlDate.AssociateLabelText = Nothing
		Me.qdtpControlDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
		Me.qdtpControlDate.ChangeBackColorOnFocus = True
		Me.qdtpControlDate.CustomFormat = "MM/dd/yyyy"
		Me.qdtpControlDate.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.NotDefined
		Me.qdtpControlDate.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.ShortDate
		Me.qdtpControlDate.Editable = True
		Me.qdtpControlDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
		Me.qdtpControlDate.HasAssociateLabel = False
		Me.qdtpControlDate.Location = New System.Drawing.Point(403, 19)
		Me.qdtpControlDate.Name = "qdtpControlDate"
		Me.qdtpControlDate.Size = New System.Drawing.Size(104, 20)
		Me.qdtpControlDate.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.None
		Me.qdtpControlDate.TabIndex = 28
		Me.qdtpControlDate.TabStop = False
		Me.qdtpControlDate.Value = New Date(2007, 6, 11, 0, 0, 0, 0)
		'
		'qlblControlDate
		'
		Me.qlblControlDate.AutoSize = True
		Me.qlblControlDate.BorderColor = System.Drawing.Color.Blue
		Me.qlblControlDate.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
		Me.qlblControlDate.BorderWidth = 1.3!
		Me.qlblControlDate.Location = New System.Drawing.Point(330, 23)
		Me.qlblControlDate.Name = "qlblControlDate"
		Me.qlblControlDate.OnFocusForeColor = System.Drawing.Color.Blue
		Me.qlblControlDate.Size = New System.Drawing.Size(64, 13)
		Me.qlblControlDate.TabIndex = 29
		Me.qlblControlDate.Text = "Control date"
		Me.qlblControlDate.WillDrawBorder = True
		'
		'qgrpBxTrans
		'
		Me.qgrpBxTrans.Controls.Add(Me.qdtpDeleteDate)
		Me.qgrpBxTrans.Controls.Add(Me.qlblDelete)
		Me.qgrpBxTrans.Controls.Add(Me.qrdBttnCreateY)
		Me.qgrpBxTrans.Controls.Add(Me.qrdBttnCreateN)
		Me.qgrpBxTrans.Controls.Add(Me.qlblCreate)
		Me.qgrpBxTrans.Location = New System.Drawing.Point(24, 360)
		Me.qgrpBxTrans.Name = "qgrpBxTrans"
		Me.qgrpBxTrans.Size = New System.Drawing.Size(538, 78)
		Me.qgrpBxTrans.TabIndex = 28
		Me.qgrpBxTrans.TabStop = False
		Me.qgrpBxTrans.Text = "Transaction"
		'
		'qdtpDeleteDate
		'
		Me.qdtpDeleteDate.AssociateLabel = Nothing
		Me.qdtpDeleteDate.AssociateLabelAutoSize = False
		Me.qdtpDeleteDate.AssociateLabelHighlightOnFocus = False
		Me.qdtpDeleteDate.AssociateLabelPadding = 0
		Me.qdtpDeleteDate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NotDefined
		Me.qdtpDeleteDate.AssociateLabelText = Nothing
		Me.qdtpDeleteDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
		Me.qdtpDeleteDate.ChangeBackColorOnFocus = True
		Me.qdtpDeleteDate.CustomFormat = "MM/dd/yyyy"
		Me.qdtpDeleteDate.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.NotDefined
		Me.qdtpDeleteDate.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.ShortDate
		Me.qdtpDeleteDate.Editable = True
		Me.qdtpDeleteDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
		Me.qdtpDeleteDate.HasAssociateLabel = False
		Me.qdtpDeleteDate.Location = New System.Drawing.Point(216, 44)
		Me.qdtpDeleteDate.Name = "qdtpDeleteDate"
		Me.qdtpDeleteDate.Size = New System.Drawing.Size(104, 20)
		Me.qdtpDeleteDate.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.None
		Me.qdtpDeleteDate.TabIndex = 32
		Me.qdtpDeleteDate.TabStop = False
		Me.qdtpDeleteDate.Value = New Date(2007, 6, 11, 0, 0, 0, 0)
		'
		'qlblDelete
		'
		Me.qlblDelete.AutoSize = True
		Me.qlblDelete.Location = New System.Drawing.Point(15, 48)
		Me.qlblDelete.Name = "qlblDelete"
		Me.qlblDelete.Size = New System.Drawing.Size(177, 13)
		Me.qlblDelete.TabIndex = 3
		Me.qlblDelete.Text = "Delete absence transactions prior to"
		'
		'qrdBttnCreateY
		'
		Me.qrdBttnCreateY.AutoSize = True
		Me.qrdBttnCreateY.Location = New System.Drawing.Point(273, 18)
		Me.qrdBttnCreateY.Name = "qrdBttnCreateY"
		Me.qrdBttnCreateY.Size = New System.Drawing.Size(43, 17)
		Me.qrdBttnCreateY.TabIndex = 2
		Me.qrdBttnCreateY.TabStop = True
		Me.qrdBttnCreateY.Text = "Yes"
		Me.qrdBttnCreateY.UseVisualStyleBackColor = True
		'
		'qrdBttnCreateN
		'
		Me.qrdBttnCreateN.AutoSize = True
		Me.qrdBttnCreateN.Location = New System.Drawing.Point(217, 18)
		Me.qrdBttnCreateN.Name = "qrdBttnCreateN"
		Me.qrdBttnCreateN.Size = New System.Drawing.Size(39, 17)
		Me.qrdBttnCreateN.TabIndex = 1
		Me.qrdBttnCreateN.TabStop = True
		Me.qrdBttnCreateN.Text = "No"
		Me.qrdBttnCreateN.UseVisualStyleBackColor = True
		'
		'qlblCreate
		'
		Me.qlblCreate.AutoSize = True
		Me.qlblCreate.Location = New System.Drawing.Point(15, 20)
		Me.qlblCreate.Name = "qlblCreate"
		Me.qlblCreate.Size = New System.Drawing.Size(177, 13)
		Me.qlblCreate.TabIndex = 0
		Me.qlblCreate.Text = "Create balance forward transactions"
		'
		'qgrpBxLeave
		'
		Me.qgrpBxLeave.Controls.Add(Me.qlblLV)
		Me.qgrpBxLeave.Controls.Add(Me.qrdBttnAll)
		Me.qgrpBxLeave.Controls.Add(Me.qrdBttnExclude)
		Me.qgrpBxLeave.Controls.Add(Me.qrdBttnInclude)
		Me.qgrpBxLeave.Controls.Add(Me.qtxtBx19)
		Me.qgrpBxLeave.Controls.Add(Me.qtxtBx18)
		Me.qgrpBxLeave.Controls.Add(Me.qtxtBx17)
		Me.qgrpBxLeave.Controls.Add(Me.qtxtBx16)
		Me.qgrpBxLeave.Controls.Add(Me.qtxtBx15)
		Me.qgrpBxLeave.Controls.Add(Me.qtxtBx14)
		Me.qgrpBxLeave.Controls.Add(Me.qtxtBx13)
		Me.qgrpBxLeave.Controls.Add(Me.qtxtBx12)
		Me.qgrpBxLeave.Controls.Add(Me.qtxtBx11)
		Me.qgrpBxLeave.Controls.Add(Me.qtxtBx10)
		Me.qgrpBxLeave.Controls.Add(Me.qtxtBx9)
		Me.qgrpBxLeave.Controls.Add(Me.qtxtBx8)
		Me.qgrpBxLeave.Controls.Add(Me.qtxtBx7)
		Me.qgrpBxLeave.Controls.Add(Me.qtxtBx6)
		Me.qgrpBxLeave.Controls.Add(Me.qtxtBx5)
		Me.qgrpBxLeave.Controls.Add(Me.qtxtBx4)
		Me.qgrpBxLeave.Controls.Add(Me.qtxtBx3)
		Me.qgrpBxLeave.Controls.Add(Me.qtxtBx2)
		Me.qgrpBxLeave.Controls.Add(Me.qtxtBx1)
		Me.qgrpBxLeave.Controls.Add(Me.qtxtBx0)
		Me.qgrpBxLeave.Controls.Add(Me.qbttnLvGp)
		Me.qgrpBxLeave.Location = New System.Drawing.Point(24, 454)
		Me.qgrpBxLeave.Name = "qgrpBxLeave"
		Me.qgrpBxLeave.Size = New System.Drawing.Size(538, 133)
		Me.qgrpBxLeave.TabIndex = 29
		Me.qgrpBxLeave.TabStop = False
		Me.qgrpBxLeave.Text = "By Leave Group"
		'
		'qlblLV
		'
		Me.qlblLV.AutoSize = True
		Me.qlblLV.Location = New System.Drawing.Point(83, 65)
		Me.qlblLV.Name = "qlblLV"
		Me.qlblLV.Size = New System.Drawing.Size(74, 13)
		Me.qlblLV.TabIndex = 34
		Me.qlblLV.Text = "Leave Groups"
		'
		'qrdBttnAll
		'
		Me.qrdBttnAll.AutoSize = True
		Me.qrdBttnAll.Location = New System.Drawing.Point(273, 31)
		Me.qrdBttnAll.Name = "qrdBttnAll"
		Me.qrdBttnAll.Size = New System.Drawing.Size(36, 17)
		Me.qrdBttnAll.TabIndex = 33
		Me.qrdBttnAll.TabStop = True
		Me.qrdBttnAll.Text = "All"
		Me.qrdBttnAll.UseVisualStyleBackColor = True
		'
		'qrdBttnExclude
		'
		Me.qrdBttnExclude.AutoSize = True
		Me.qrdBttnExclude.Location = New System.Drawing.Point(157, 31)
		Me.qrdBttnExclude.Name = "qrdBttnExclude"
		Me.qrdBttnExclude.Size = New System.Drawing.Size(63, 17)
		Me.qrdBttnExclude.TabIndex = 32
		Me.qrdBttnExclude.TabStop = True
		Me.qrdBttnExclude.Text = "Exclude"
		Me.qrdBttnExclude.UseVisualStyleBackColor = True
		'
		'qrdBttnInclude
		'
		Me.qrdBttnInclude.AutoSize = True
		Me.qrdBttnInclude.Location = New System.Drawing.Point(47, 31)
		Me.qrdBttnInclude.Name = "qrdBttnInclude"
		Me.qrdBttnInclude.Size = New System.Drawing.Size(60, 17)
		Me.qrdBttnInclude.TabIndex = 31
		Me.qrdBttnInclude.TabStop = True
		Me.qrdBttnInclude.Text = "Include"
		Me.qrdBttnInclude.UseVisualStyleBackColor = True
		'
		'qtxtBx19
		'
		Me.qtxtBx19.Location = New System.Drawing.Point(499, 88)
		Me.qtxtBx19.MaxLength = 2
		Me.qtxtBx19.Name = "qtxtBx19"
		Me.qtxtBx19.Size = New System.Drawing.Size(28, 20)
		Me.qtxtBx19.TabIndex = 30
		'
		'qtxtBx18
		'
		Me.qtxtBx18.Location = New System.Drawing.Point(465, 88)
		Me.qtxtBx18.MaxLength = 2
		Me.qtxtBx18.Name = "qtxtBx18"
		Me.qtxtBx18.Size = New System.Drawing.Size(28, 20)
		Me.qtxtBx18.TabIndex = 29
		'
		'qtxtBx17
		'
		Me.qtxtBx17.Location = New System.Drawing.Point(431, 88)
		Me.qtxtBx17.MaxLength = 2
		Me.qtxtBx17.Name = "qtxtBx17"
		Me.qtxtBx17.Size = New System.Drawing.Size(28, 20)
		Me.qtxtBx17.TabIndex = 28
		'
		'qtxtBx16
		'
		Me.qtxtBx16.Location = New System.Drawing.Point(397, 88)
		Me.qtxtBx16.MaxLength = 2
		Me.qtxtBx16.Name = "qtxtBx16"
		Me.qtxtBx16.Size = New System.Drawing.Size(28, 20)
		Me.qtxtBx16.TabIndex = 27
		'
		'qtxtBx15
		'
		Me.qtxtBx15.Location = New System.Drawing.Point(361, 88)
		Me.qtxtBx15.MaxLength = 2
		Me.qtxtBx15.Name = "qtxtBx15"
		Me.qtxtBx15.Size = New System.Drawing.Size(28, 20)
		Me.qtxtBx15.TabIndex = 26
		'
		'qtxtBx14
		'
		Me.qtxtBx14.Location = New System.Drawing.Point(327, 88)
		Me.qtxtBx14.MaxLength = 2
		Me.qtxtBx14.Name = "qtxtBx14"
		Me.qtxtBx14.Size = New System.Drawing.Size(28, 20)
		Me.qtxtBx14.TabIndex = 25
		'
		'qtxtBx13
		'
		Me.qtxtBx13.Location = New System.Drawing.Point(293, 88)
		Me.qtxtBx13.MaxLength = 2
		Me.qtxtBx13.Name = "qtxtBx13"
		Me.qtxtBx13.Size = New System.Drawing.Size(28, 20)
		Me.qtxtBx13.TabIndex = 24
		'
		'qtxtBx12
		'
		Me.qtxtBx12.Location = New System.Drawing.Point(258, 88)
		Me.qtxtBx12.MaxLength = 2
		Me.qtxtBx12.Name = "qtxtBx12"
		Me.qtxtBx12.Size = New System.Drawing.Size(28, 20)
		Me.qtxtBx12.TabIndex = 23
		'
		'qtxtBx11
		'
		Me.qtxtBx11.Location = New System.Drawing.Point(224, 88)
		Me.qtxtBx11.MaxLength = 2
		Me.qtxtBx11.Name = "qtxtBx11"
		Me.qtxtBx11.Size = New System.Drawing.Size(28, 20)
		Me.qtxtBx11.TabIndex = 22
		'
		'qtxtBx10
		'
		Me.qtxtBx10.Location = New System.Drawing.Point(190, 88)
		Me.qtxtBx10.MaxLength = 2
		Me.qtxtBx10.Name = "qtxtBx10"
		Me.qtxtBx10.Size = New System.Drawing.Size(28, 20)
		Me.qtxtBx10.TabIndex = 21
		'
		'qtxtBx9
		'
		Me.qtxtBx9.Location = New System.Drawing.Point(499, 62)
		Me.qtxtBx9.MaxLength = 2
		Me.qtxtBx9.Name = "qtxtBx9"
		Me.qtxtBx9.Size = New System.Drawing.Size(28, 20)
		Me.qtxtBx9.TabIndex = 20
		'
		'qtxtBx8
		'
		Me.qtxtBx8.Location = New System.Drawing.Point(465, 62)
		Me.qtxtBx8.MaxLength = 2
		Me.qtxtBx8.Name = "qtxtBx8"
		Me.qtxtBx8.Size = New System.Drawing.Size(28, 20)
		Me.qtxtBx8.TabIndex = 19
		'
		'qtxtBx7
		'
		Me.qtxtBx7.Location = New System.Drawing.Point(431, 62)
		Me.qtxtBx7.MaxLength = 2
		Me.qtxtBx7.Name = "qtxtBx7"
		Me.qtxtBx7.Size = New System.Drawing.Size(28, 20)
		Me.qtxtBx7.TabIndex = 18
		'
		'qtxtBx6
		'
		Me.qtxtBx6.Location = New System.Drawing.Point(397, 62)
		Me.qtxtBx6.MaxLength = 2
		Me.qtxtBx6.Name = "qtxtBx6"
		Me.qtxtBx6.Size = New System.Drawing.Size(28, 20)
		Me.qtxtBx6.TabIndex = 17
		'
		'qtxtBx5
		'
		Me.qtxtBx5.Location = New System.Drawing.Point(361, 62)
		Me.qtxtBx5.MaxLength = 2
		Me.qtxtBx5.Name = "qtxtBx5"
		Me.qtxtBx5.Size = New System.Drawing.Size(28, 20)
		Me.qtxtBx5.TabIndex = 16
		'
		'qtxtBx4
		'
		Me.qtxtBx4.Location = New System.Drawing.Point(327, 62)
		Me.qtxtBx4.MaxLength = 2
		Me.qtxtBx4.Name = "qtxtBx4"
		Me.qtxtBx4.Size = New System.Drawing.Size(28, 20)
		Me.qtxtBx4.TabIndex = 15
		'
		'qtxtBx3
		'
		Me.qtxtBx3.Location = New System.Drawing.Point(293, 62)
		Me.qtxtBx3.MaxLength = 2
		Me.qtxtBx3.Name = "qtxtBx3"
		Me.qtxtBx3.Size = New System.Drawing.Size(28, 20)
		Me.qtxtBx3.TabIndex = 14
		'
		'qtxtBx2
		'
		Me.qtxtBx2.Location = New System.Drawing.Point(258, 62)
		Me.qtxtBx2.MaxLength = 2
		Me.qtxtBx2.Name = "qtxtBx2"
		Me.qtxtBx2.Size = New System.Drawing.Size(28, 20)
		Me.qtxtBx2.TabIndex = 13
		'
		'qtxtBx1
		'
		Me.qtxtBx1.Location = New System.Drawing.Point(224, 62)
		Me.qtxtBx1.MaxLength = 2
		Me.qtxtBx1.Name = "qtxtBx1"
		Me.qtxtBx1.Size = New System.Drawing.Size(28, 20)
		Me.qtxtBx1.TabIndex = 12
		'
		'qtxtBx0
		'
		Me.qtxtBx0.Location = New System.Drawing.Point(190, 62)
		Me.qtxtBx0.MaxLength = 2
		Me.qtxtBx0.Name = "qtxtBx0"
		Me.qtxtBx0.Size = New System.Drawing.Size(28, 20)
		Me.qtxtBx0.TabIndex = 11
		'
		'qbttnLvGp
		'
		Me.qbttnLvGp.Location = New System.Drawing.Point(38, 57)
		Me.qbttnLvGp.Name = "qbttnLvGp"
		Me.qbttnLvGp.Size = New System.Drawing.Size(26, 26)
		Me.qbttnLvGp.TabIndex = 9
		Me.qbttnLvGp.UseVisualStyleBackColor = True
		'
		'ucABT920
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.Controls.Add(Me.qgrpBxLeave)
		Me.Controls.Add(Me.qgrpBxTrans)
		Me.Controls.Add(Me.qgrpBxReset)
		Me.Controls.Add(Me.qgrpBxReport)
		Me.Name = "ucABT920"
		Me.Size = New System.Drawing.Size(622, 645)
		Me.qgrpBxReport.ResumeLayout(False)
		Me.qgrpBxReport.PerformLayout()
		Me.qgrpBxReset.ResumeLayout(False)
		Me.qgrpBxReset.PerformLayout()
		Me.qgrpBxTrans.ResumeLayout(False)
		Me.qgrpBxTrans.PerformLayout()
		Me.qgrpBxLeave.ResumeLayout(False)
		Me.qgrpBxLeave.PerformLayout()
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents qgrpBxReport As System.Windows.Forms.GroupBox
	Friend WithEvents qcmbBxDetail As TELTANORSystem.GUI.Controls.TELTANORComboBox
	Friend WithEvents qlblDetail As TELTANORSystem.GUI.Controls.TELTANORLabel
	Friend WithEvents qcmbBxSort As TELTANORSystem.GUI.Controls.TELTANORComboBox
	Friend WithEvents qlblSort As TELTANORSystem.GUI.Controls.TELTANORLabel
	Friend WithEvents qcmbBxReport As TELTANORSystem.GUI.Controls.TELTANORComboBox
	Friend WithEvents qlblReport As TELTANORSystem.GUI.Controls.TELTANORLabel
	Friend WithEvents qtxtBxRpTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
	Friend WithEvents qlblRpTitle As TELTANORSystem.GUI.Controls.TELTANORLabel
	Friend WithEvents qgrpBxReset As System.Windows.Forms.GroupBox
	Friend WithEvents qdtpControlDate As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
	Friend WithEvents qdtpResetDate As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
	Friend WithEvents qlblResetThru As System.Windows.Forms.Label
	Friend WithEvents qlblControlDate As TELTANORSystem.GUI.Controls.TELTANORLabel
	Friend WithEvents qrdBttnResetCodeM As System.Windows.Forms.RadioButton
	Friend WithEvents qlblResetCode As System.Windows.Forms.Label
	Friend WithEvents qchckBxTerm As TELTANORSystem.GUI.Controls.TELTANORCheckBox
	Friend WithEvents qrdBttnResetCodeB As System.Windows.Forms.RadioButton
	Friend WithEvents qrdBttnResetCodeE As System.Windows.Forms.RadioButton
	Friend WithEvents qgrpBxTrans As System.Windows.Forms.GroupBox
	Friend WithEvents qdtpDeleteDate As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
	Friend WithEvents qlblDelete As System.Windows.Forms.Label
	Friend WithEvents qrdBttnCreateY As System.Windows.Forms.RadioButton
	Friend WithEvents qrdBttnCreateN As System.Windows.Forms.RadioButton
	Friend WithEvents qlblCreate As System.Windows.Forms.Label
	Friend WithEvents qgrpBxLeave As System.Windows.Forms.GroupBox
	Friend WithEvents qlblLV As System.Windows.Forms.Label
	Friend WithEvents qrdBttnAll As System.Windows.Forms.RadioButton
	Friend WithEvents qrdBttnExclude As System.Windows.Forms.RadioButton
	Friend WithEvents qrdBttnInclude As System.Windows.Forms.RadioButton
	Friend WithEvents qtxtBx19 As System.Windows.Forms.TextBox
	Friend WithEvents qtxtBx18 As System.Windows.Forms.TextBox
	Friend WithEvents qtxtBx17 As System.Windows.Forms.TextBox
	Friend WithEvents qtxtBx16 As System.Windows.Forms.TextBox
	Friend WithEvents qtxtBx15 As System.Windows.Forms.TextBox
	Friend WithEvents qtxtBx14 As System.Windows.Forms.TextBox
	Friend WithEvents qtxtBx13 As System.Windows.Forms.TextBox
	Friend WithEvents qtxtBx12 As System.Windows.Forms.TextBox
	Friend WithEvents qtxtBx11 As System.Windows.Forms.TextBox
	Friend WithEvents qtxtBx10 As System.Windows.Forms.TextBox
	Friend WithEvents qtxtBx9 As System.Windows.Forms.TextBox
	Friend WithEvents qtxtBx8 As System.Windows.Forms.TextBox
	Friend WithEvents qtxtBx7 As System.Windows.Forms.TextBox
	Friend WithEvents qtxtBx6 As System.Windows.Forms.TextBox
	Friend WithEvents qtxtBx5 As System.Windows.Forms.TextBox
	Friend WithEvents qtxtBx4 As System.Windows.Forms.TextBox
	Friend WithEvents qtxtBx3 As System.Windows.Forms.TextBox
	Friend WithEvents qtxtBx2 As System.Windows.Forms.TextBox
	Friend WithEvents qtxtBx1 As System.Windows.Forms.TextBox
	Friend WithEvents qtxtBx0 As System.Windows.Forms.TextBox
	Friend WithEvents qbttnLvGp As System.Windows.Forms.Button
End Class
