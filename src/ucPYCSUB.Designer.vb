<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPYCSUB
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.qtbCntrlPaySub1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.qgrdReports = New TELTANORSystem.GUI.Controls.TELTANORGridNET()
        Me.qgrpBxReport3 = New System.Windows.Forms.GroupBox()
        Me.qcmbRepCycle = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel14 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtBxRepTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qlblRepTitle3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.qlblPayDate = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qdtpProcessingDate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.qgrpBxPYC625 = New System.Windows.Forms.GroupBox()
        Me.qcmbSummary = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.UcMFVDClass1 = New RalviDor.ucMFVDClass()
        Me.UcMFVolDed1 = New RalviDor.ucMFVolDed()
        Me.qchkSummaryOnly = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.qcmb625Select = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qlblPay500Sort = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtbCntrlPaySub1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.qgrdReports, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.qgrpBxReport3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.qgrpBxPYC625.SuspendLayout()
        Me.SuspendLayout()
        '
        'qtbCntrlPaySub1
        '
        Me.qtbCntrlPaySub1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.qtbCntrlPaySub1.Controls.Add(Me.TabPage1)
        Me.qtbCntrlPaySub1.Controls.Add(Me.TabPage4)
        Me.qtbCntrlPaySub1.Location = New System.Drawing.Point(19, 24)
        Me.qtbCntrlPaySub1.Name = "qtbCntrlPaySub1"
        Me.qtbCntrlPaySub1.SelectedIndex = 0
        Me.qtbCntrlPaySub1.Size = New System.Drawing.Size(629, 503)
        Me.qtbCntrlPaySub1.TabIndex = 3
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.qgrdReports)
        Me.TabPage1.Controls.Add(Me.qgrpBxReport3)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(621, 477)
        Me.TabPage1.TabIndex = 2
        Me.TabPage1.Text = "Report Selection"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'qgrdReports
        '
        Me.qgrdReports.AllowAddNew = False
        Me.qgrdReports.AllowUserToAddRows = False
        Me.qgrdReports.AllowUserToDeleteRows = False
        Me.qgrdReports.AllowUserToResizeRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qgrdReports.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.qgrdReports.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.qgrdReports.AutoTabInReadOnlyCell = False
        Me.qgrdReports.BackgroundColor = System.Drawing.SystemColors.Control
        Me.qgrdReports.ChangeCellOnRightClick = False
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.qgrdReports.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.qgrdReports.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.qgrdReports.ColumnType = TELTANORSystem.GUI.Controls.TELTANORGridNET.GridColumnType.DataGridViewTextBox
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.qgrdReports.DefaultCellStyle = DataGridViewCellStyle1
        Me.qgrdReports.Editable = True
        Me.qgrdReports.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.qgrdReports.FileSaveLocation = ""
        Me.qgrdReports.GlobalGLDSYSDistrict = Nothing
        Me.qgrdReports.GridBold = False
        Me.qgrdReports.GridColor = System.Drawing.SystemColors.Control
        Me.qgrdReports.GridFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qgrdReports.GrowingCombo = False
        Me.qgrdReports.HeaderBold = False
        Me.qgrdReports.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qgrdReports.ImportAllowFixedLengthFile = False
        Me.qgrdReports.ImportAppendData = True
        Me.qgrdReports.ImportBypassRowsWithDuplicateData = False
        Me.qgrdReports.ImportColumns = 0
        Me.qgrdReports.ImportFileLocation = Nothing
        Me.qgrdReports.ImportFixedLengthFileFilter = ""
        Me.qgrdReports.ImportFixedLengthFileFilterCol = -1
        Me.qgrdReports.ImportMaximumRows = 10000
        Me.qgrdReports.ImportProcessEveryAcctLine = False
        Me.qgrdReports.ImportRemoveHeader = True
        Me.qgrdReports.ImportReturnFixedLengthFileRow = False
        Me.qgrdReports.InterceptTabs = True
        Me.qgrdReports.JustCalculateNoOfPages = False
        Me.qgrdReports.Location = New System.Drawing.Point(60, 108)
        Me.qgrdReports.Name = "qgrdReports"
        Me.qgrdReports.Persistence = False
        Me.qgrdReports.PresetNewAccountClassColumnWithWildCards = False
        Me.qgrdReports.ProcessBackTabKeyPressed = False
        Me.qgrdReports.RowHeadersVisible = False
        Me.qgrdReports.RowHeadersWidth = 25
        Me.qgrdReports.RowHeight = 22
        Me.qgrdReports.Size = New System.Drawing.Size(502, 354)
        Me.qgrdReports.SmartCombo = False
        Me.qgrdReports.TabIndex = 0
        Me.qgrdReports.WordWrap = True
        '
        'qgrpBxReport3
        '
        Me.qgrpBxReport3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.qgrpBxReport3.Controls.Add(Me.qcmbRepCycle)
        Me.qgrpBxReport3.Controls.Add(Me.TeltanorLabel14)
        Me.qgrpBxReport3.Controls.Add(Me.qtxtBxRepTitle)
        Me.qgrpBxReport3.Controls.Add(Me.qlblRepTitle3)
        Me.qgrpBxReport3.Location = New System.Drawing.Point(60, 27)
        Me.qgrpBxReport3.Name = "qgrpBxReport3"
        Me.qgrpBxReport3.Size = New System.Drawing.Size(502, 75)
        Me.qgrpBxReport3.TabIndex = 6
        Me.qgrpBxReport3.TabStop = False
        Me.qgrpBxReport3.Text = "Reporting Options"
        '
        'qcmbRepCycle
        '
        Me.qcmbRepCycle.AssociateLabel = Nothing
        Me.qcmbRepCycle.AssociateLabelAutoSize = False
        Me.qcmbRepCycle.AssociateLabelHighlightOnFocus = False
        Me.qcmbRepCycle.AssociateLabelPadding = 0
        Me.qcmbRepCycle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbRepCycle.AssociateLabelText = Nothing
        Me.qcmbRepCycle.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.qcmbRepCycle.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbRepCycle.BackColor = System.Drawing.Color.White
        Me.qcmbRepCycle.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbRepCycle.Editable = True
        Me.qcmbRepCycle.FormattingEnabled = True
        Me.qcmbRepCycle.GrowOnGotFocus = False
        Me.qcmbRepCycle.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbRepCycle.HasAssociateLabel = False
        Me.qcmbRepCycle.IsMasterFile = False
        Me.qcmbRepCycle.Location = New System.Drawing.Point(104, 43)
        Me.qcmbRepCycle.Name = "qcmbRepCycle"
        Me.qcmbRepCycle.Size = New System.Drawing.Size(151, 21)
        Me.qcmbRepCycle.Sorted = True
        Me.qcmbRepCycle.TabIndex = 1
        '
        'TeltanorLabel14
        '
        Me.TeltanorLabel14.AutoSize = True
        Me.TeltanorLabel14.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel14.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel14.BorderWidth = 1.3!
        Me.TeltanorLabel14.Location = New System.Drawing.Point(16, 46)
        Me.TeltanorLabel14.Name = "TeltanorLabel14"
        Me.TeltanorLabel14.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel14.Size = New System.Drawing.Size(85, 13)
        Me.TeltanorLabel14.TabIndex = 2
        Me.TeltanorLabel14.Text = "Reporting Cycle:"
        Me.TeltanorLabel14.WillDrawBorder = True
        '
        'qtxtBxRepTitle
        '
        Me.qtxtBxRepTitle.AllowNegativeNumbers = False
        Me.qtxtBxRepTitle.AssociateLabel = Nothing
        Me.qtxtBxRepTitle.AssociateLabelAutoSize = False
        Me.qtxtBxRepTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxRepTitle.AssociateLabelPadding = 0
        Me.qtxtBxRepTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBxRepTitle.AssociateLabelText = Nothing
        Me.qtxtBxRepTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRepTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRepTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxRepTitle.ChangeBackColorOnFocus = True
        Me.qtxtBxRepTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtBxRepTitle.Editable = True
        Me.qtxtBxRepTitle.EnforceLowerCase = False
        Me.qtxtBxRepTitle.EnforceNormalCase = False
        Me.qtxtBxRepTitle.EnforceUpperCase = False
        Me.qtxtBxRepTitle.HasAssociateLabel = False
        Me.qtxtBxRepTitle.Location = New System.Drawing.Point(104, 17)
        Me.qtxtBxRepTitle.MaxLength = 30
        Me.qtxtBxRepTitle.MoneyPrecision = 2
        Me.qtxtBxRepTitle.Name = "qtxtBxRepTitle"
        Me.qtxtBxRepTitle.Size = New System.Drawing.Size(332, 20)
        Me.qtxtBxRepTitle.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxRepTitle.StripTabsFromClipboardText = True
        Me.qtxtBxRepTitle.TabIndex = 0
        '
        'qlblRepTitle3
        '
        Me.qlblRepTitle3.AutoSize = True
        Me.qlblRepTitle3.BorderColor = System.Drawing.Color.Blue
        Me.qlblRepTitle3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblRepTitle3.BorderWidth = 1.3!
        Me.qlblRepTitle3.Location = New System.Drawing.Point(36, 20)
        Me.qlblRepTitle3.Name = "qlblRepTitle3"
        Me.qlblRepTitle3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblRepTitle3.Size = New System.Drawing.Size(62, 13)
        Me.qlblRepTitle3.TabIndex = 0
        Me.qlblRepTitle3.Text = "Report Title"
        Me.qlblRepTitle3.WillDrawBorder = True
        '
        'TabPage4
        '
        Me.TabPage4.AutoScroll = True
        Me.TabPage4.Controls.Add(Me.GroupBox1)
        Me.TabPage4.Controls.Add(Me.qgrpBxPYC625)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(621, 477)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Optional Selection"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.qlblPayDate)
        Me.GroupBox1.Controls.Add(Me.qdtpProcessingDate)
        Me.GroupBox1.Location = New System.Drawing.Point(33, 200)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(566, 55)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "PAY640"
        '
        'qlblPayDate
        '
        Me.qlblPayDate.AutoSize = True
        Me.qlblPayDate.BorderColor = System.Drawing.Color.Blue
        Me.qlblPayDate.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblPayDate.BorderWidth = 1.3!
        Me.qlblPayDate.Location = New System.Drawing.Point(40, 22)
        Me.qlblPayDate.Name = "qlblPayDate"
        Me.qlblPayDate.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblPayDate.Size = New System.Drawing.Size(85, 13)
        Me.qlblPayDate.TabIndex = 8
        Me.qlblPayDate.Text = "Processing Date"
        Me.qlblPayDate.WillDrawBorder = True
        '
        'qdtpProcessingDate
        '
        Me.qdtpProcessingDate.AssociateLabel = Nothing
        Me.qdtpProcessingDate.AssociateLabelAutoSize = False
        Me.qdtpProcessingDate.AssociateLabelHighlightOnFocus = False
        Me.qdtpProcessingDate.AssociateLabelPadding = 0
        Me.qdtpProcessingDate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qdtpProcessingDate.AssociateLabelText = Nothing
        Me.qdtpProcessingDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdtpProcessingDate.ChangeBackColorOnFocus = True
        Me.qdtpProcessingDate.CustomFormat = "MM/dd/yyyy"
        Me.qdtpProcessingDate.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.NullDate
        Me.qdtpProcessingDate.DateOnScreen = New Date(2007, 6, 11, 0, 0, 0, 0)
        Me.qdtpProcessingDate.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.CCYYMMDDDate
        Me.qdtpProcessingDate.Editable = True
        Me.qdtpProcessingDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdtpProcessingDate.HasAssociateLabel = False
        Me.qdtpProcessingDate.Location = New System.Drawing.Point(131, 19)
        Me.qdtpProcessingDate.Name = "qdtpProcessingDate"
        Me.qdtpProcessingDate.Size = New System.Drawing.Size(105, 20)
        Me.qdtpProcessingDate.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.FullDate
        Me.qdtpProcessingDate.TabIndex = 7
        Me.qdtpProcessingDate.TabStop = False
        Me.qdtpProcessingDate.Value = New Date(2007, 6, 11, 0, 0, 0, 0)
        '
        'qgrpBxPYC625
        '
        Me.qgrpBxPYC625.Controls.Add(Me.qcmbSummary)
        Me.qgrpBxPYC625.Controls.Add(Me.TeltanorLabel1)
        Me.qgrpBxPYC625.Controls.Add(Me.UcMFVDClass1)
        Me.qgrpBxPYC625.Controls.Add(Me.UcMFVolDed1)
        Me.qgrpBxPYC625.Controls.Add(Me.qchkSummaryOnly)
        Me.qgrpBxPYC625.Controls.Add(Me.qcmb625Select)
        Me.qgrpBxPYC625.Controls.Add(Me.qlblPay500Sort)
        Me.qgrpBxPYC625.Location = New System.Drawing.Point(27, 25)
        Me.qgrpBxPYC625.Name = "qgrpBxPYC625"
        Me.qgrpBxPYC625.Size = New System.Drawing.Size(566, 169)
        Me.qgrpBxPYC625.TabIndex = 8
        Me.qgrpBxPYC625.TabStop = False
        Me.qgrpBxPYC625.Text = "PYC625"
        '
        'qcmbSummary
        '
        Me.qcmbSummary.AssociateLabel = Nothing
        Me.qcmbSummary.AssociateLabelAutoSize = False
        Me.qcmbSummary.AssociateLabelHighlightOnFocus = False
        Me.qcmbSummary.AssociateLabelPadding = 0
        Me.qcmbSummary.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbSummary.AssociateLabelText = Nothing
        Me.qcmbSummary.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbSummary.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbSummary.BackColor = System.Drawing.Color.White
        Me.qcmbSummary.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSummary.Editable = True
        Me.qcmbSummary.FormattingEnabled = True
        Me.qcmbSummary.GrowOnGotFocus = False
        Me.qcmbSummary.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbSummary.HasAssociateLabel = False
        Me.qcmbSummary.IsMasterFile = False
        Me.qcmbSummary.Items.AddRange(New Object() {"Select One ...", "1 - Name", "2 - Pay Code", "3 - Control Group", "4 - Pay Location", "5 - Acct-site / Name", "6 - Acct-site / Pay Code"})
        Me.qcmbSummary.Location = New System.Drawing.Point(137, 66)
        Me.qcmbSummary.Name = "qcmbSummary"
        Me.qcmbSummary.Size = New System.Drawing.Size(152, 21)
        Me.qcmbSummary.TabIndex = 2
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(64, 69)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(68, 13)
        Me.TeltanorLabel1.TabIndex = 43
        Me.TeltanorLabel1.Text = "Summary By:"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'UcMFVDClass1
        '
        Me.UcMFVDClass1.Location = New System.Drawing.Point(18, 125)
        Me.UcMFVDClass1.Name = "UcMFVDClass1"
        Me.UcMFVDClass1.Size = New System.Drawing.Size(409, 26)
        Me.UcMFVDClass1.TabIndex = 4
        '
        'UcMFVolDed1
        '
        Me.UcMFVolDed1.lblEmp = "       Ded-Num :"
        Me.UcMFVolDed1.Location = New System.Drawing.Point(18, 93)
        Me.UcMFVolDed1.Name = "UcMFVolDed1"
        Me.UcMFVolDed1.Range = False
        Me.UcMFVolDed1.Size = New System.Drawing.Size(500, 26)
        Me.UcMFVolDed1.TabIndex = 3
        '
        'qchkSummaryOnly
        '
        Me.qchkSummaryOnly.AutoSize = True
        Me.qchkSummaryOnly.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkSummaryOnly.Editable = True
        Me.qchkSummaryOnly.Location = New System.Drawing.Point(6, 16)
        Me.qchkSummaryOnly.Name = "qchkSummaryOnly"
        Me.qchkSummaryOnly.Size = New System.Drawing.Size(145, 17)
        Me.qchkSummaryOnly.TabIndex = 0
        Me.qchkSummaryOnly.Text = "Summary Only by District:"
        Me.qchkSummaryOnly.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.qchkSummaryOnly.UseVisualStyleBackColor = True
        '
        'qcmb625Select
        '
        Me.qcmb625Select.AssociateLabel = Nothing
        Me.qcmb625Select.AssociateLabelAutoSize = False
        Me.qcmb625Select.AssociateLabelHighlightOnFocus = False
        Me.qcmb625Select.AssociateLabelPadding = 0
        Me.qcmb625Select.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmb625Select.AssociateLabelText = Nothing
        Me.qcmb625Select.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmb625Select.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmb625Select.BackColor = System.Drawing.Color.White
        Me.qcmb625Select.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmb625Select.Editable = True
        Me.qcmb625Select.FormattingEnabled = True
        Me.qcmb625Select.GrowOnGotFocus = False
        Me.qcmb625Select.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmb625Select.HasAssociateLabel = False
        Me.qcmb625Select.IsMasterFile = False
        Me.qcmb625Select.Items.AddRange(New Object() {"Select One ...", "1 - Name", "2 - Pay Code", "3 - Control Group", "4 - Pay Location", "5 - Acct-site / Name", "6 - Acct-site / Pay Code"})
        Me.qcmb625Select.Location = New System.Drawing.Point(137, 39)
        Me.qcmb625Select.Name = "qcmb625Select"
        Me.qcmb625Select.Size = New System.Drawing.Size(152, 21)
        Me.qcmb625Select.TabIndex = 1
        '
        'qlblPay500Sort
        '
        Me.qlblPay500Sort.AutoSize = True
        Me.qlblPay500Sort.BorderColor = System.Drawing.Color.Blue
        Me.qlblPay500Sort.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblPay500Sort.BorderWidth = 1.3!
        Me.qlblPay500Sort.Location = New System.Drawing.Point(77, 42)
        Me.qlblPay500Sort.Name = "qlblPay500Sort"
        Me.qlblPay500Sort.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblPay500Sort.Size = New System.Drawing.Size(55, 13)
        Me.qlblPay500Sort.TabIndex = 35
        Me.qlblPay500Sort.Text = "Select By:"
        Me.qlblPay500Sort.WillDrawBorder = True
        '
        'ucPYCSUB
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qtbCntrlPaySub1)
        Me.Name = "ucPYCSUB"
        Me.Size = New System.Drawing.Size(676, 561)
        Me.qtbCntrlPaySub1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.qgrdReports, System.ComponentModel.ISupportInitialize).EndInit()
        Me.qgrpBxReport3.ResumeLayout(False)
        Me.qgrpBxReport3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.qgrpBxPYC625.ResumeLayout(False)
        Me.qgrpBxPYC625.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents qtbCntrlPaySub1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents qgrpBxReport3 As System.Windows.Forms.GroupBox
    Friend WithEvents qtxtBxRepTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qlblRepTitle3 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents qgrpBxPYC625 As System.Windows.Forms.GroupBox
    Friend WithEvents qcmb625Select As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qlblPay500Sort As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel14 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qchkSummaryOnly As TELTANORSystem.GUI.Controls.TELTANORCheckBox
    Friend WithEvents UcMFVDClass1 As ucMFVDClass
    Friend WithEvents UcMFVolDed1 As ucMFVolDed
    Friend WithEvents qgrdReports As TELTANORSystem.GUI.Controls.TELTANORGridNET
    Friend WithEvents qcmbSummary As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbRepCycle As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents qlblPayDate As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdtpProcessingDate As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
End Class
