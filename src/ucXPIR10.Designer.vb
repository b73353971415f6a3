<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucXPIR10
    Inherits System.Windows.Forms.UserControl

    'Control overrides dispose to clean up the component list.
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

    'Required by the Control Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Control Designer
    'It can be modified using the Control Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.qtbCntrlPaySub1 = New System.Windows.Forms.TabControl()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.UcMFSSN1 = New RalviDor.ucMFSSN()
        Me.qlblSsnMaskExp = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbBxSsnMask = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qlblSsnMask = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbReportType = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qchkIncludePayroll = New System.Windows.Forms.CheckBox()
        Me.qchkCreateReport = New System.Windows.Forms.CheckBox()
        Me.qtxtFileName = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qchkCreateFile = New System.Windows.Forms.CheckBox()
        Me.qchkIncludeProcessed = New System.Windows.Forms.CheckBox()
        Me.qcmbSort = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qlblPay500Sort = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtBxRepTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qlblRepTitle3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qdtpPayDateTo = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.qlblPayDate = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qdtpPayDateFrom = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.grdResults = New TELTANORSystem.GUI.Controls.TELTANORGridNET()
        Me.colSelected = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.colDatePaid = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2Column()
        Me.colPayName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colProcessed = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2Column()
        Me.colId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colDistrict = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colYear = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.qtbCntrlPaySub1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.grdResults, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'qtbCntrlPaySub1
        '
        Me.qtbCntrlPaySub1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.qtbCntrlPaySub1.Controls.Add(Me.TabPage2)
        Me.qtbCntrlPaySub1.Controls.Add(Me.TabPage3)
        Me.qtbCntrlPaySub1.Location = New System.Drawing.Point(24, 20)
        Me.qtbCntrlPaySub1.Name = "qtbCntrlPaySub1"
        Me.qtbCntrlPaySub1.SelectedIndex = 0
        Me.qtbCntrlPaySub1.Size = New System.Drawing.Size(772, 489)
        Me.qtbCntrlPaySub1.TabIndex = 4
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.UcMFSSN1)
        Me.TabPage2.Controls.Add(Me.qlblSsnMaskExp)
        Me.TabPage2.Controls.Add(Me.qcmbBxSsnMask)
        Me.TabPage2.Controls.Add(Me.qlblSsnMask)
        Me.TabPage2.Controls.Add(Me.qcmbReportType)
        Me.TabPage2.Controls.Add(Me.TeltanorLabel3)
        Me.TabPage2.Controls.Add(Me.qchkIncludePayroll)
        Me.TabPage2.Controls.Add(Me.qchkCreateReport)
        Me.TabPage2.Controls.Add(Me.qtxtFileName)
        Me.TabPage2.Controls.Add(Me.TeltanorLabel2)
        Me.TabPage2.Controls.Add(Me.qchkCreateFile)
        Me.TabPage2.Controls.Add(Me.qchkIncludeProcessed)
        Me.TabPage2.Controls.Add(Me.qcmbSort)
        Me.TabPage2.Controls.Add(Me.qlblPay500Sort)
        Me.TabPage2.Controls.Add(Me.qtxtBxRepTitle)
        Me.TabPage2.Controls.Add(Me.qlblRepTitle3)
        Me.TabPage2.Controls.Add(Me.TeltanorLabel1)
        Me.TabPage2.Controls.Add(Me.qdtpPayDateTo)
        Me.TabPage2.Controls.Add(Me.qlblPayDate)
        Me.TabPage2.Controls.Add(Me.qdtpPayDateFrom)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(764, 463)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Options"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'UcMFSSN1
        '
        Me.UcMFSSN1.Count = 20
        Me.UcMFSSN1.Location = New System.Drawing.Point(164, 277)
        Me.UcMFSSN1.Name = "UcMFSSN1"
        Me.UcMFSSN1.Size = New System.Drawing.Size(584, 103)
        Me.UcMFSSN1.SSNType = 1
        Me.UcMFSSN1.TabIndex = 12
        '
        'qlblSsnMaskExp
        '
        Me.qlblSsnMaskExp.AutoSize = True
        Me.qlblSsnMaskExp.BorderColor = System.Drawing.Color.Blue
        Me.qlblSsnMaskExp.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblSsnMaskExp.BorderWidth = 1.3!
        Me.qlblSsnMaskExp.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.qlblSsnMaskExp.Location = New System.Drawing.Point(369, 253)
        Me.qlblSsnMaskExp.Name = "qlblSsnMaskExp"
        Me.qlblSsnMaskExp.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblSsnMaskExp.Size = New System.Drawing.Size(176, 13)
        Me.qlblSsnMaskExp.TabIndex = 51
        Me.qlblSsnMaskExp.Text = "0 = none, 1-9 = mask, L/R = ExtRef"
        Me.qlblSsnMaskExp.WillDrawBorder = True
        '
        'qcmbBxSsnMask
        '
        Me.qcmbBxSsnMask.AssociateLabel = Nothing
        Me.qcmbBxSsnMask.AssociateLabelAutoSize = False
        Me.qcmbBxSsnMask.AssociateLabelHighlightOnFocus = False
        Me.qcmbBxSsnMask.AssociateLabelPadding = 0
        Me.qcmbBxSsnMask.AssociateLabelPosition = Nothing
        Me.qcmbBxSsnMask.AssociateLabelText = Nothing
        Me.qcmbBxSsnMask.BackColor = System.Drawing.Color.White
        Me.qcmbBxSsnMask.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBxSsnMask.Editable = True
        Me.qcmbBxSsnMask.FormattingEnabled = True
        Me.qcmbBxSsnMask.GrowOnGotFocus = False
        Me.qcmbBxSsnMask.GrowToFit = Nothing
        Me.qcmbBxSsnMask.HasAssociateLabel = False
        Me.qcmbBxSsnMask.IsMasterFile = False
        Me.qcmbBxSsnMask.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "L", "R"})
        Me.qcmbBxSsnMask.Location = New System.Drawing.Point(248, 250)
        Me.qcmbBxSsnMask.Name = "qcmbBxSsnMask"
        Me.qcmbBxSsnMask.Size = New System.Drawing.Size(115, 21)
        Me.qcmbBxSsnMask.TabIndex = 10
        '
        'qlblSsnMask
        '
        Me.qlblSsnMask.AutoSize = True
        Me.qlblSsnMask.BorderColor = System.Drawing.Color.Blue
        Me.qlblSsnMask.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblSsnMask.BorderWidth = 1.3!
        Me.qlblSsnMask.Location = New System.Drawing.Point(169, 253)
        Me.qlblSsnMask.Name = "qlblSsnMask"
        Me.qlblSsnMask.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblSsnMask.Size = New System.Drawing.Size(72, 13)
        Me.qlblSsnMask.TabIndex = 50
        Me.qlblSsnMask.Text = "SSN Masking"
        Me.qlblSsnMask.WillDrawBorder = True
        '
        'qcmbReportType
        '
        Me.qcmbReportType.AssociateLabel = Nothing
        Me.qcmbReportType.AssociateLabelAutoSize = False
        Me.qcmbReportType.AssociateLabelHighlightOnFocus = False
        Me.qcmbReportType.AssociateLabelPadding = 0
        Me.qcmbReportType.AssociateLabelPosition = Nothing
        Me.qcmbReportType.AssociateLabelText = Nothing
        Me.qcmbReportType.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbReportType.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbReportType.BackColor = System.Drawing.Color.White
        Me.qcmbReportType.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbReportType.Editable = True
        Me.qcmbReportType.FormattingEnabled = True
        Me.qcmbReportType.GrowOnGotFocus = False
        Me.qcmbReportType.GrowToFit = Nothing
        Me.qcmbReportType.HasAssociateLabel = False
        Me.qcmbReportType.IsMasterFile = False
        Me.qcmbReportType.Items.AddRange(New Object() {"                   ", "1 - Last Name", "2 - Pay Code", "3 - Control Group", "4 - Pay Location"})
        Me.qcmbReportType.Location = New System.Drawing.Point(248, 196)
        Me.qcmbReportType.Name = "qcmbReportType"
        Me.qcmbReportType.Size = New System.Drawing.Size(152, 21)
        Me.qcmbReportType.TabIndex = 8
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.AutoSize = True
        Me.TeltanorLabel3.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel3.BorderWidth = 1.3!
        Me.TeltanorLabel3.Location = New System.Drawing.Point(175, 199)
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.Size = New System.Drawing.Size(69, 13)
        Me.TeltanorLabel3.TabIndex = 48
        Me.TeltanorLabel3.Text = "Report Type:"
        Me.TeltanorLabel3.WillDrawBorder = True
        '
        'qchkIncludePayroll
        '
        Me.qchkIncludePayroll.AutoSize = True
        Me.qchkIncludePayroll.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkIncludePayroll.Location = New System.Drawing.Point(134, 173)
        Me.qchkIncludePayroll.Name = "qchkIncludePayroll"
        Me.qchkIncludePayroll.Size = New System.Drawing.Size(124, 17)
        Me.qchkIncludePayroll.TabIndex = 7
        Me.qchkIncludePayroll.Text = "Include Payroll Data:"
        Me.qchkIncludePayroll.UseVisualStyleBackColor = True
        '
        'qchkCreateReport
        '
        Me.qchkCreateReport.AutoSize = True
        Me.qchkCreateReport.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkCreateReport.Location = New System.Drawing.Point(165, 124)
        Me.qchkCreateReport.Name = "qchkCreateReport"
        Me.qchkCreateReport.Size = New System.Drawing.Size(95, 17)
        Me.qchkCreateReport.TabIndex = 5
        Me.qchkCreateReport.Text = "Create Report:"
        Me.qchkCreateReport.UseVisualStyleBackColor = True
        '
        'qtxtFileName
        '
        Me.qtxtFileName.AllowNegativeNumbers = False
        Me.qtxtFileName.AssociateLabel = Nothing
        Me.qtxtFileName.AssociateLabelAutoSize = False
        Me.qtxtFileName.AssociateLabelHighlightOnFocus = False
        Me.qtxtFileName.AssociateLabelPadding = 0
        Me.qtxtFileName.AssociateLabelPosition = Nothing
        Me.qtxtFileName.AssociateLabelText = Nothing
        Me.qtxtFileName.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFileName.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFileName.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFileName.ChangeBackColorOnFocus = True
        Me.qtxtFileName.ContentSpec = Nothing
        Me.qtxtFileName.Editable = True
        Me.qtxtFileName.EnforceLowerCase = False
        Me.qtxtFileName.EnforceNormalCase = False
        Me.qtxtFileName.EnforceUpperCase = False
        Me.qtxtFileName.HasAssociateLabel = False
        Me.qtxtFileName.Location = New System.Drawing.Point(248, 98)
        Me.qtxtFileName.MaxLength = 8
        Me.qtxtFileName.MoneyPrecision = 2
        Me.qtxtFileName.Name = "qtxtFileName"
        Me.qtxtFileName.Size = New System.Drawing.Size(115, 20)
        Me.qtxtFileName.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtFileName.StripTabsFromClipboardText = True
        Me.qtxtFileName.TabIndex = 4
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = True
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = 1.3!
        Me.TeltanorLabel2.Location = New System.Drawing.Point(182, 101)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(57, 13)
        Me.TeltanorLabel2.TabIndex = 44
        Me.TeltanorLabel2.Text = "File Name:"
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'qchkCreateFile
        '
        Me.qchkCreateFile.AutoSize = True
        Me.qchkCreateFile.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkCreateFile.Location = New System.Drawing.Point(134, 75)
        Me.qchkCreateFile.Name = "qchkCreateFile"
        Me.qchkCreateFile.Size = New System.Drawing.Size(124, 17)
        Me.qchkCreateFile.TabIndex = 3
        Me.qchkCreateFile.Text = "Create Interface File:"
        Me.qchkCreateFile.UseVisualStyleBackColor = True
        '
        'qchkIncludeProcessed
        '
        Me.qchkIncludeProcessed.AutoSize = True
        Me.qchkIncludeProcessed.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkIncludeProcessed.Location = New System.Drawing.Point(64, 52)
        Me.qchkIncludeProcessed.Name = "qchkIncludeProcessed"
        Me.qchkIncludeProcessed.Size = New System.Drawing.Size(191, 17)
        Me.qchkIncludeProcessed.TabIndex = 2
        Me.qchkIncludeProcessed.Text = "Include already processed records:"
        Me.qchkIncludeProcessed.UseVisualStyleBackColor = True
        '
        'qcmbSort
        '
        Me.qcmbSort.AssociateLabel = Nothing
        Me.qcmbSort.AssociateLabelAutoSize = False
        Me.qcmbSort.AssociateLabelHighlightOnFocus = False
        Me.qcmbSort.AssociateLabelPadding = 0
        Me.qcmbSort.AssociateLabelPosition = Nothing
        Me.qcmbSort.AssociateLabelText = Nothing
        Me.qcmbSort.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbSort.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbSort.BackColor = System.Drawing.Color.White
        Me.qcmbSort.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSort.Editable = True
        Me.qcmbSort.FormattingEnabled = True
        Me.qcmbSort.GrowOnGotFocus = False
        Me.qcmbSort.GrowToFit = Nothing
        Me.qcmbSort.HasAssociateLabel = False
        Me.qcmbSort.IsMasterFile = False
        Me.qcmbSort.Items.AddRange(New Object() {"                   ", "1 - Last Name", "2 - Pay Code", "3 - Control Group", "4 - Pay Location"})
        Me.qcmbSort.Location = New System.Drawing.Point(248, 223)
        Me.qcmbSort.Name = "qcmbSort"
        Me.qcmbSort.Size = New System.Drawing.Size(152, 21)
        Me.qcmbSort.TabIndex = 9
        '
        'qlblPay500Sort
        '
        Me.qlblPay500Sort.AutoSize = True
        Me.qlblPay500Sort.BorderColor = System.Drawing.Color.Blue
        Me.qlblPay500Sort.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblPay500Sort.BorderWidth = 1.3!
        Me.qlblPay500Sort.Location = New System.Drawing.Point(184, 226)
        Me.qlblPay500Sort.Name = "qlblPay500Sort"
        Me.qlblPay500Sort.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblPay500Sort.Size = New System.Drawing.Size(44, 13)
        Me.qlblPay500Sort.TabIndex = 40
        Me.qlblPay500Sort.Text = "Sort By:"
        Me.qlblPay500Sort.WillDrawBorder = True
        '
        'qtxtBxRepTitle
        '
        Me.qtxtBxRepTitle.AllowNegativeNumbers = False
        Me.qtxtBxRepTitle.AssociateLabel = Nothing
        Me.qtxtBxRepTitle.AssociateLabelAutoSize = False
        Me.qtxtBxRepTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxRepTitle.AssociateLabelPadding = 0
        Me.qtxtBxRepTitle.AssociateLabelPosition = Nothing
        Me.qtxtBxRepTitle.AssociateLabelText = Nothing
        Me.qtxtBxRepTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRepTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRepTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxRepTitle.ChangeBackColorOnFocus = True
        Me.qtxtBxRepTitle.ContentSpec = Nothing
        Me.qtxtBxRepTitle.Editable = True
        Me.qtxtBxRepTitle.EnforceLowerCase = False
        Me.qtxtBxRepTitle.EnforceNormalCase = False
        Me.qtxtBxRepTitle.EnforceUpperCase = False
        Me.qtxtBxRepTitle.HasAssociateLabel = False
        Me.qtxtBxRepTitle.Location = New System.Drawing.Point(248, 147)
        Me.qtxtBxRepTitle.MaxLength = 30
        Me.qtxtBxRepTitle.MoneyPrecision = 2
        Me.qtxtBxRepTitle.Name = "qtxtBxRepTitle"
        Me.qtxtBxRepTitle.Size = New System.Drawing.Size(332, 20)
        Me.qtxtBxRepTitle.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxRepTitle.StripTabsFromClipboardText = True
        Me.qtxtBxRepTitle.TabIndex = 6
        '
        'qlblRepTitle3
        '
        Me.qlblRepTitle3.AutoSize = True
        Me.qlblRepTitle3.BorderColor = System.Drawing.Color.Blue
        Me.qlblRepTitle3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblRepTitle3.BorderWidth = 1.3!
        Me.qlblRepTitle3.Location = New System.Drawing.Point(182, 150)
        Me.qlblRepTitle3.Name = "qlblRepTitle3"
        Me.qlblRepTitle3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblRepTitle3.Size = New System.Drawing.Size(62, 13)
        Me.qlblRepTitle3.TabIndex = 15
        Me.qlblRepTitle3.Text = "Report Title"
        Me.qlblRepTitle3.WillDrawBorder = True
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(359, 28)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel1.TabIndex = 13
        Me.TeltanorLabel1.Text = "-"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'qdtpPayDateTo
        '
        Me.qdtpPayDateTo.AssociateLabel = Nothing
        Me.qdtpPayDateTo.AssociateLabelAutoSize = False
        Me.qdtpPayDateTo.AssociateLabelHighlightOnFocus = False
        Me.qdtpPayDateTo.AssociateLabelPadding = 0
        Me.qdtpPayDateTo.AssociateLabelPosition = Nothing
        Me.qdtpPayDateTo.AssociateLabelText = Nothing
        Me.qdtpPayDateTo.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdtpPayDateTo.ChangeBackColorOnFocus = True
        Me.qdtpPayDateTo.CustomFormat = "MM/dd/yyyy"
        Me.qdtpPayDateTo.DateOnError = Nothing
        Me.qdtpPayDateTo.DateOnScreen = New Date(2007, 6, 11, 0, 0, 0, 0)
        Me.qdtpPayDateTo.DateTimeFormat = CType(1, Short)
        Me.qdtpPayDateTo.Editable = True
        Me.qdtpPayDateTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdtpPayDateTo.HasAssociateLabel = False
        Me.qdtpPayDateTo.Location = New System.Drawing.Point(375, 26)
        Me.qdtpPayDateTo.Name = "qdtpPayDateTo"
        Me.qdtpPayDateTo.Size = New System.Drawing.Size(105, 20)
        Me.qdtpPayDateTo.Style = Nothing
        Me.qdtpPayDateTo.TabIndex = 1
        Me.qdtpPayDateTo.TabStop = False
        Me.qdtpPayDateTo.Value = New Date(2007, 6, 11, 0, 0, 0, 0)
        '
        'qlblPayDate
        '
        Me.qlblPayDate.AutoSize = True
        Me.qlblPayDate.BorderColor = System.Drawing.Color.Blue
        Me.qlblPayDate.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblPayDate.BorderWidth = 1.3!
        Me.qlblPayDate.Location = New System.Drawing.Point(155, 28)
        Me.qlblPayDate.Name = "qlblPayDate"
        Me.qlblPayDate.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblPayDate.Size = New System.Drawing.Size(89, 13)
        Me.qlblPayDate.TabIndex = 11
        Me.qlblPayDate.Text = "Date Paid Range"
        Me.qlblPayDate.WillDrawBorder = True
        '
        'qdtpPayDateFrom
        '
        Me.qdtpPayDateFrom.AssociateLabel = Nothing
        Me.qdtpPayDateFrom.AssociateLabelAutoSize = False
        Me.qdtpPayDateFrom.AssociateLabelHighlightOnFocus = False
        Me.qdtpPayDateFrom.AssociateLabelPadding = 0
        Me.qdtpPayDateFrom.AssociateLabelPosition = Nothing
        Me.qdtpPayDateFrom.AssociateLabelText = Nothing
        Me.qdtpPayDateFrom.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdtpPayDateFrom.ChangeBackColorOnFocus = True
        Me.qdtpPayDateFrom.CustomFormat = "MM/dd/yyyy"
        Me.qdtpPayDateFrom.DateOnError = Nothing
        Me.qdtpPayDateFrom.DateOnScreen = New Date(2007, 6, 11, 0, 0, 0, 0)
        Me.qdtpPayDateFrom.DateTimeFormat = CType(1, Short)
        Me.qdtpPayDateFrom.Editable = True
        Me.qdtpPayDateFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdtpPayDateFrom.HasAssociateLabel = False
        Me.qdtpPayDateFrom.Location = New System.Drawing.Point(248, 26)
        Me.qdtpPayDateFrom.Name = "qdtpPayDateFrom"
        Me.qdtpPayDateFrom.Size = New System.Drawing.Size(105, 20)
        Me.qdtpPayDateFrom.Style = Nothing
        Me.qdtpPayDateFrom.TabIndex = 0
        Me.qdtpPayDateFrom.TabStop = False
        Me.qdtpPayDateFrom.Value = New Date(2007, 6, 11, 0, 0, 0, 0)
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.grdResults)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(764, 463)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Select Records"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'grdResults
        '
        Me.grdResults.AllowAddNew = False
        Me.grdResults.AllowUserToAddRows = False
        Me.grdResults.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.grdResults.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.grdResults.AutoTabInReadOnlyCell = False
        Me.grdResults.BackgroundColor = System.Drawing.SystemColors.Control
        Me.grdResults.ChangeCellOnRightClick = False
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdResults.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.grdResults.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdResults.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colSelected, Me.colDatePaid, Me.colPayName, Me.colProcessed, Me.colId, Me.colDistrict, Me.colYear})
        Me.grdResults.ColumnType = TELTANORSystem.GUI.Controls.TELTANORGridNET.GridColumnType.Data
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdResults.DefaultCellStyle = DataGridViewCellStyle3
        Me.grdResults.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdResults.Editable = True
        Me.grdResults.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.grdResults.FileSaveLocation = ""
        Me.grdResults.GlobalGLDSYSDistrict = Nothing
        Me.grdResults.GridBold = False
        Me.grdResults.GridFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdResults.GrowingCombo = False
        Me.grdResults.HeaderBold = False
        Me.grdResults.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdResults.ImportAllowFixedLengthFile = False
        Me.grdResults.ImportAppendData = True
        Me.grdResults.ImportBypassRowsWithDuplicateData = False
        Me.grdResults.ImportColumns = 0
        Me.grdResults.ImportFileLocation = Nothing
        Me.grdResults.ImportFixedLengthFileFilter = ""
        Me.grdResults.ImportFixedLengthFileFilterCol = -1
        Me.grdResults.ImportMaximumRows = 10000
        Me.grdResults.ImportProcessEveryAcctLine = False
        Me.grdResults.ImportRemoveHeader = True
        Me.grdResults.ImportReturnFixedLengthFileRow = False
        Me.grdResults.InterceptTabs = True
        Me.grdResults.JustCalculateNoOfPages = False
        Me.grdResults.Location = New System.Drawing.Point(0, 0)
        Me.grdResults.Name = "grdResults"
        Me.grdResults.Persistence = False
        Me.grdResults.PresetNewAccountClassColumnWithWildCards = False
        Me.grdResults.ProcessBackTabKeyPressed = False
        Me.grdResults.RowHeadersWidth = 25
        Me.grdResults.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.grdResults.RowHeight = 22
        Me.grdResults.Size = New System.Drawing.Size(764, 463)
        Me.grdResults.SmartCombo = False
        Me.grdResults.TabIndex = 2
        Me.grdResults.WordWrap = True
        '
        'colSelected
        '
        Me.colSelected.HeaderText = "Selected"
        Me.colSelected.Name = "colSelected"
        '
        'colDatePaid
        '
        Me.colDatePaid.HeaderText = "Date Paid"
        Me.colDatePaid.MinimumWidth = 10
        Me.colDatePaid.Name = "colDatePaid"
        Me.colDatePaid.ReadOnly = True
        Me.colDatePaid.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.colDatePaid.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'colPayName
        '
        Me.colPayName.HeaderText = "Pay Name"
        Me.colPayName.Name = "colPayName"
        Me.colPayName.ReadOnly = True
        '
        'colProcessed
        '
        Me.colProcessed.HeaderText = "Date Processed"
        Me.colProcessed.Name = "colProcessed"
        Me.colProcessed.ReadOnly = True
        Me.colProcessed.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'colId
        '
        Me.colId.HeaderText = "Id"
        Me.colId.Name = "colId"
        Me.colId.ReadOnly = True
        Me.colId.Visible = False
        '
        'colDistrict
        '
        Me.colDistrict.HeaderText = "District"
        Me.colDistrict.Name = "colDistrict"
        Me.colDistrict.Visible = False
        '
        'colYear
        '
        Me.colYear.HeaderText = "Year"
        Me.colYear.Name = "colYear"
        Me.colYear.Visible = False
        '
        'ucXPIR10
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qtbCntrlPaySub1)
        Me.Name = "ucXPIR10"
        Me.Size = New System.Drawing.Size(829, 554)
        Me.qtbCntrlPaySub1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        CType(Me.grdResults, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents qtbCntrlPaySub1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents qlblPayDate As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdtpPayDateFrom As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdtpPayDateTo As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qtxtBxRepTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qlblRepTitle3 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbSort As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qlblPay500Sort As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qchkCreateReport As System.Windows.Forms.CheckBox
    Friend WithEvents qtxtFileName As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qchkCreateFile As System.Windows.Forms.CheckBox
    Friend WithEvents qchkIncludeProcessed As System.Windows.Forms.CheckBox
    Friend WithEvents qchkIncludePayroll As System.Windows.Forms.CheckBox
    Friend WithEvents qcmbReportType As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel3 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qlblSsnMaskExp As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbBxSsnMask As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qlblSsnMask As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents UcMFSSN1 As ucMFSSN
    Friend WithEvents grdResults As TELTANORSystem.GUI.Controls.TELTANORGridNET
    Friend WithEvents colSelected As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colDatePaid As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2Column
    Friend WithEvents colPayName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colProcessed As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2Column
    Friend WithEvents colId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDistrict As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colYear As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
