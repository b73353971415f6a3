Partial Class ucPaysub
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.qcmbBxPayName.FormattingEnabled = True
        Me.qcmbBxPayName.GrowOnGotFocus = False
        Me.qcmbBxPayName.GrowToFit = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs)
        Me.qcmbBxPayName.HasAssociateLabel = False
        Me.qcmbBxPayName.IsMasterFile = False
        Me.qcmbBxPayName.Location = New System.Drawing.Point(324, 25)
        Me.qcmbBxPayName.Name = "qcmbBxPayName"
        Me.qcmbBxPayName.Size = New System.Drawing.Size(104, 21)
        Me.qcmbBxPayName.TabIndex = 1
        Me.qlblPeriodEnd.AutoSize = True
        Me.qlblPeriodEnd.BorderColor = System.Drawing.Color.Blue
        Me.qlblPeriodEnd.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblPeriodEnd.BorderWidth = 1.3!
        Me.qlblPeriodEnd.Location = New System.Drawing.Point(260, 56)
        Me.qlblPeriodEnd.Name = "qlblPeriodEnd"
        Me.qlblPeriodEnd.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblPeriodEnd.Size = New System.Drawing.Size(59, 13)
        Me.qlblPeriodEnd.TabIndex = 29
        Me.qlblPeriodEnd.Text = "Period End"
        Me.qlblPeriodEnd.WillDrawBorder = True
        Me.qlblPayrollName.AutoSize = True
        Me.qlblPayrollName.BorderColor = System.Drawing.Color.Blue
        Me.qlblPayrollName.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblPayrollName.BorderWidth = 1.3!
        Me.qlblPayrollName.Location = New System.Drawing.Point(250, 29)
        Me.qlblPayrollName.Name = "qlblPayrollName"
        Me.qlblPayrollName.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblPayrollName.Size = New System.Drawing.Size(69, 13)
        Me.qlblPayrollName.TabIndex = 4
        Me.qlblPayrollName.Text = "Payroll Name"
        Me.qlblPayrollName.WillDrawBorder = True
        Me.qlblTitle2.AutoSize = True
        Me.qlblTitle2.BorderColor = System.Drawing.Color.Blue
        Me.qlblTitle2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblTitle2.BorderWidth = 1.3!
        Me.qlblTitle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qlblTitle2.Location = New System.Drawing.Point(212, 19)
        Me.qlblTitle2.Name = "qlblTitle2"
        Me.qlblTitle2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblTitle2.Size = New System.Drawing.Size(187, 13)
        Me.qlblTitle2.TabIndex = 1
        Me.qlblTitle2.Text = "Request Payroll Pre-list Reports"
        Me.qlblTitle2.WillDrawBorder = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.qgrpBxReport3)
        Me.TabPage3.Controls.Add(Me.qgrdNtLstRpt)
        Me.TabPage3.Controls.Add(Me.qlblTitle3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(773, 580)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Report Selection"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'qgrpBxReport3
        '
        Me.qgrpBxReport3.Controls.Add(Me.qlblSsnMaskExp)
        Me.qgrpBxReport3.Controls.Add(Me.qcmbBxSsnMask)
        Me.qgrpBxReport3.Controls.Add(Me.qlblSsnMask)
        Me.qgrpBxReport3.Controls.Add(Me.qtxtBxRepTitle3)
        Me.qgrpBxReport3.Controls.Add(Me.qlblRepTitle3)
        Me.qgrpBxReport3.Location = New System.Drawing.Point(60, 27)
        Me.qgrpBxReport3.Name = "qgrpBxReport3"
        Me.qgrpBxReport3.Size = New System.Drawing.Size(502, 75)
        Me.qgrpBxReport3.TabIndex = 6
        Me.qgrpBxReport3.TabStop = False
        Me.qgrpBxReport3.Text = "Reporting Options"
        '
        'qlblSsnMaskExp
        '
        Me.qlblSsnMaskExp.AutoSize = True
        Me.qlblSsnMaskExp.BorderColor = System.Drawing.Color.Blue
        Me.qlblSsnMaskExp.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblSsnMaskExp.BorderWidth = 1.3!
        Me.qlblSsnMaskExp.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.qlblSsnMaskExp.Location = New System.Drawing.Point(206, 50)
        Me.qlblSsnMaskExp.Name = "qlblSsnMaskExp"
        Me.qlblSsnMaskExp.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblSsnMaskExp.Size = New System.Drawing.Size(176, 13)
        Me.qlblSsnMaskExp.TabIndex = 4
        Me.qlblSsnMaskExp.Text = "0 = none, 1-9 = mask, L/R = ExtRef"
        Me.qlblSsnMaskExp.WillDrawBorder = True
        '
        'qcmbBxSsnMask
        '
        Me.qcmbBxSsnMask.AssociateLabel = Nothing
        Me.qcmbBxSsnMask.AssociateLabelAutoSize = False
        Me.qcmbBxSsnMask.AssociateLabelHighlightOnFocus = False
        Me.qcmbBxSsnMask.AssociateLabelPadding = 0
        Me.qcmbBxSsnMask.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qcmbBxSsnMask.AssociateLabelText = Nothing
        Me.qcmbBxSsnMask.BackColor = System.Drawing.Color.White
        Me.qcmbBxSsnMask.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBxSsnMask.Editable = True
        Me.qcmbBxSsnMask.FormattingEnabled = True
        Me.qcmbBxSsnMask.GrowOnGotFocus = False
        Me.qcmbBxSsnMask.GrowToFit = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs)
        Me.qcmbBxSsnMask.HasAssociateLabel = False
        Me.qcmbBxSsnMask.IsMasterFile = False
        Me.qcmbBxSsnMask.Items.AddRange(New Object() {"Select One ...", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "L", "R"})
        Me.qcmbBxSsnMask.Location = New System.Drawing.Point(85, 47)
        Me.qcmbBxSsnMask.MaxLength = 1
        Me.qcmbBxSsnMask.Name = "qcmbBxSsnMask"
        Me.qcmbBxSsnMask.Size = New System.Drawing.Size(115, 21)
        Me.qcmbBxSsnMask.TabIndex = 3
        '
        'qlblSsnMask
        '
        Me.qlblSsnMask.AutoSize = True
        Me.qlblSsnMask.BorderColor = System.Drawing.Color.Blue
        Me.qlblSsnMask.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblSsnMask.BorderWidth = 1.3!
        Me.qlblSsnMask.Location = New System.Drawing.Point(6, 50)
        Me.qlblSsnMask.Name = "qlblSsnMask"
        Me.qlblSsnMask.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblSsnMask.Size = New System.Drawing.Size(72, 13)
        Me.qlblSsnMask.TabIndex = 2
        Me.qlblSsnMask.Text = "SSN Masking"
        Me.qlblSsnMask.WillDrawBorder = True
        '
        'qtxtBxRepTitle3
        '
        Me.qtxtBxRepTitle3.AllowNegativeNumbers = False
        Me.qtxtBxRepTitle3.AssociateLabel = Nothing
        Me.qtxtBxRepTitle3.AssociateLabelAutoSize = False
        Me.qtxtBxRepTitle3.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxRepTitle3.AssociateLabelPadding = 0
        Me.qtxtBxRepTitle3.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qtxtBxRepTitle3.AssociateLabelText = Nothing
        Me.qtxtBxRepTitle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRepTitle3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRepTitle3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxRepTitle3.ChangeBackColorOnFocus = True
        Me.qtxtBxRepTitle3.ContentSpec = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec)
        Me.qtxtBxRepTitle3.Editable = True
        Me.qtxtBxRepTitle3.EnforceLowerCase = False
        Me.qtxtBxRepTitle3.EnforceNormalCase = False
        Me.qtxtBxRepTitle3.EnforceUpperCase = False
        Me.qtxtBxRepTitle3.HasAssociateLabel = False
        Me.qtxtBxRepTitle3.Location = New System.Drawing.Point(84, 17)
        Me.qtxtBxRepTitle3.MaxLength = 30
        Me.qtxtBxRepTitle3.MoneyPrecision = 2
        Me.qtxtBxRepTitle3.Name = "qtxtBxRepTitle3"
        Me.qtxtBxRepTitle3.Size = New System.Drawing.Size(332, 20)
        Me.qtxtBxRepTitle3.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxRepTitle3.StripTabsFromClipboardText = True
        Me.qtxtBxRepTitle3.TabIndex = 1
        '
        'qlblRepTitle3
        '
        Me.qlblRepTitle3.AutoSize = True
        Me.qlblRepTitle3.BorderColor = System.Drawing.Color.Blue
        Me.qlblRepTitle3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblRepTitle3.BorderWidth = 1.3!
        Me.qlblRepTitle3.Location = New System.Drawing.Point(16, 20)
        Me.qlblRepTitle3.Name = "qlblRepTitle3"
        Me.qlblRepTitle3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblRepTitle3.Size = New System.Drawing.Size(62, 13)
        Me.qlblRepTitle3.TabIndex = 0
        Me.qlblRepTitle3.Text = "Report Title"
        Me.qlblRepTitle3.WillDrawBorder = True
        '
        'qgrdNtLstRpt
        '
        Me.qgrdNtLstRpt.AllowAddNew = False
        Me.qgrdNtLstRpt.AllowUserToAddRows = False
        Me.qgrdNtLstRpt.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qgrdNtLstRpt.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.qgrdNtLstRpt.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.qgrdNtLstRpt.AutoTabInReadOnlyCell = False
        Me.qgrdNtLstRpt.BackgroundColor = System.Drawing.SystemColors.Control
        Me.qgrdNtLstRpt.ChangeCellOnRightClick = False
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.qgrdNtLstRpt.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.qgrdNtLstRpt.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.qgrdNtLstRpt.ColumnType = CType(0, TELTANORSystem.GUI.Controls.TELTANORGridNET.GridColumnType)
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.qgrdNtLstRpt.DefaultCellStyle = DataGridViewCellStyle3
        Me.qgrdNtLstRpt.Editable = True
        Me.qgrdNtLstRpt.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.qgrdNtLstRpt.FileSaveLocation = ""
        Me.qgrdNtLstRpt.GlobalGLDSYSDistrict = Nothing
        Me.qgrdNtLstRpt.GridBold = False
        Me.qgrdNtLstRpt.GridFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qgrdNtLstRpt.GrowingCombo = False
        Me.qgrdNtLstRpt.HeaderBold = False
        Me.qgrdNtLstRpt.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qgrdNtLstRpt.ImportAllowFixedLengthFile = False
        Me.qgrdNtLstRpt.ImportAppendData = True
        Me.qgrdNtLstRpt.ImportBypassRowsWithDuplicateData = False
        Me.qgrdNtLstRpt.ImportColumns = 0
        Me.qgrdNtLstRpt.ImportFileLocation = Nothing
        Me.qgrdNtLstRpt.ImportFixedLengthFileFilter = ""
        Me.qgrdNtLstRpt.ImportFixedLengthFileFilterCol = -1
        Me.qgrdNtLstRpt.ImportMaximumRows = 10000
        Me.qgrdNtLstRpt.ImportProcessEveryAcctLine = False
        Me.qgrdNtLstRpt.ImportRemoveHeader = True
        Me.qgrdNtLstRpt.ImportReturnFixedLengthFileRow = False
        Me.qgrdNtLstRpt.InterceptTabs = True
        Me.qgrdNtLstRpt.JustCalculateNoOfPages = False
        Me.qgrdNtLstRpt.Location = New System.Drawing.Point(60, 117)
        Me.qgrdNtLstRpt.Name = "qgrdNtLstRpt"
        Me.qgrdNtLstRpt.Persistence = False
        Me.qgrdNtLstRpt.PresetNewAccountClassColumnWithWildCards = False
        Me.qgrdNtLstRpt.ProcessBackTabKeyPressed = False
        Me.qgrdNtLstRpt.RowHeight = 22
        Me.qgrdNtLstRpt.Size = New System.Drawing.Size(502, 427)
        Me.qgrdNtLstRpt.SmartCombo = False
        Me.qgrdNtLstRpt.TabIndex = 4
        Me.qgrdNtLstRpt.WordWrap = True
        '
        'qlblTitle3
        '
        Me.qlblTitle3.AutoSize = True
        Me.qlblTitle3.BorderColor = System.Drawing.Color.Blue
        Me.qlblTitle3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblTitle3.BorderWidth = 1.3!
        Me.qlblTitle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qlblTitle3.Location = New System.Drawing.Point(211, 11)
        Me.qlblTitle3.Name = "qlblTitle3"
        Me.qlblTitle3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblTitle3.Size = New System.Drawing.Size(187, 13)
        Me.qlblTitle3.TabIndex = 0
        Me.qlblTitle3.Text = "Request Payroll Pre-list Reports"
        Me.qlblTitle3.WillDrawBorder = True
        '
        'TabPage4
        '
        Me.TabPage4.AutoScroll = True
        Me.TabPage4.Controls.Add(Me.qgrpBxPAY520)
        Me.TabPage4.Controls.Add(Me.qgrpBxPAY232)
        Me.TabPage4.Controls.Add(Me.qgrpBxPAY600)
        Me.TabPage4.Controls.Add(Me.qgrpBxPAY500)
        Me.TabPage4.Controls.Add(Me.qgrpBxSnapshot)
        Me.TabPage4.Controls.Add(Me.qgrpBxPAY615)
        Me.TabPage4.Controls.Add(Me.qgrpBxRCA320)
        Me.TabPage4.Controls.Add(Me.qgrpBxRCA310)
        Me.TabPage4.Controls.Add(Me.qgrpBxRCA500)
        Me.TabPage4.Controls.Add(Me.qgrpBxPAY510)
        Me.TabPage4.Controls.Add(Me.qgrpBoxOption)
        Me.TabPage4.Controls.Add(Me.qlblTitle4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(773, 580)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Optional Selection"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'qgrpBxPAY520
        '
        Me.qgrpBxPAY520.Controls.Add(Me.qcmbBx520CreateFIle)
        Me.qgrpBxPAY520.Controls.Add(Me.TeltanorLabel49)
        Me.qgrpBxPAY520.Controls.Add(Me.qcmbBx520Unbalanced)
        Me.qgrpBxPAY520.Controls.Add(Me.TeltanorLabel48)
        Me.qgrpBxPAY520.Controls.Add(Me.qcmbBx520Print)
        Me.qgrpBxPAY520.Controls.Add(Me.TeltanorLabel47)
        Me.qgrpBxPAY520.Controls.Add(Me.qcmbBx520Detail)
        Me.qgrpBxPAY520.Controls.Add(Me.TeltanorLabel46)
        Me.qgrpBxPAY520.Controls.Add(Me.TeltanorLabel45)
        Me.qgrpBxPAY520.Controls.Add(Me.qdtCompareDate)
        Me.qgrpBxPAY520.Controls.Add(Me.qcmbBx520Sort)
        Me.qgrpBxPAY520.Controls.Add(Me.TeltanorLabel44)
        Me.qgrpBxPAY520.Location = New System.Drawing.Point(58, 1000)
        Me.qgrpBxPAY520.Name = "qgrpBxPAY520"
        Me.qgrpBxPAY520.Size = New System.Drawing.Size(638, 105)
        Me.qgrpBxPAY520.TabIndex = 10
        Me.qgrpBxPAY520.TabStop = False
        Me.qgrpBxPAY520.Text = "PAY520"
        '
        'TeltanorLabel45
        '
        Me.TeltanorLabel45.AutoSize = True
        Me.TeltanorLabel45.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel45.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel45.BorderWidth = 1.3!
        Me.TeltanorLabel45.Location = New System.Drawing.Point(370, 22)
        Me.TeltanorLabel45.Name = "TeltanorLabel45"
        Me.TeltanorLabel45.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel45.Size = New System.Drawing.Size(114, 13)
        Me.TeltanorLabel45.TabIndex = 70
        Me.TeltanorLabel45.Text = "Compare to Date Paid:"
        Me.TeltanorLabel45.WillDrawBorder = True
        '
        'qdtCompareDate
        '
        Me.qdtCompareDate.AssociateLabel = Nothing
        Me.qdtCompareDate.AssociateLabelAutoSize = False
        Me.qdtCompareDate.AssociateLabelHighlightOnFocus = False
        Me.qdtCompareDate.AssociateLabelPadding = 0
        Me.qdtCompareDate.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qdtCompareDate.AssociateLabelText = Nothing
        Me.qdtCompareDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdtCompareDate.ChangeBackColorOnFocus = True
        Me.qdtCompareDate.CustomFormat = "MM/dd/yyyy"
        Me.qdtCompareDate.DateOnError = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs)
        Me.qdtCompareDate.DateOnScreen = New Date(2007, 6, 11, 0, 0, 0, 0)
        Me.qdtCompareDate.DateTimeFormat = CType(1, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat)
        Me.qdtCompareDate.Editable = True
        Me.qdtCompareDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdtCompareDate.HasAssociateLabel = False
        Me.qdtCompareDate.Location = New System.Drawing.Point(487, 20)
        Me.qdtCompareDate.Name = "qdtCompareDate"
        Me.qdtCompareDate.Size = New System.Drawing.Size(104, 20)
        Me.qdtCompareDate.Style = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle)
        Me.qdtCompareDate.TabIndex = 69
        Me.qdtCompareDate.TabStop = False
        Me.qdtCompareDate.Value = New Date(2007, 6, 11, 0, 0, 0, 0)
        '
        'qcmbBx520Sort
        '
        Me.qcmbBx520Sort.AssociateLabel = Nothing
        Me.qcmbBx520Sort.AssociateLabelAutoSize = False
        Me.qcmbBx520Sort.AssociateLabelHighlightOnFocus = False
        Me.qcmbBx520Sort.AssociateLabelPadding = 0
        Me.qcmbBx520Sort.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qcmbBx520Sort.AssociateLabelText = Nothing
        Me.qcmbBx520Sort.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbBx520Sort.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbBx520Sort.BackColor = System.Drawing.Color.White
        Me.qcmbBx520Sort.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBx520Sort.Editable = True
        Me.qcmbBx520Sort.FormattingEnabled = True
        Me.qcmbBx520Sort.GrowOnGotFocus = False
        Me.qcmbBx520Sort.GrowToFit = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs)
        Me.qcmbBx520Sort.HasAssociateLabel = False
        Me.qcmbBx520Sort.IsMasterFile = False
        Me.qcmbBx520Sort.Items.AddRange(New Object() {"Select One ...", "1 - Name", "2 - Pay Code", "3 - Control Group", "4 - Pay Location", "5 - Acct-site / Name", "6 - Acct-site / Pay Code"})
        Me.qcmbBx520Sort.Location = New System.Drawing.Point(119, 19)
        Me.qcmbBx520Sort.Name = "qcmbBx520Sort"
        Me.qcmbBx520Sort.Size = New System.Drawing.Size(216, 21)
        Me.qcmbBx520Sort.TabIndex = 38
        '
        'TeltanorLabel44
        '
        Me.TeltanorLabel44.AutoSize = True
        Me.TeltanorLabel44.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel44.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel44.BorderWidth = 1.3!
        Me.TeltanorLabel44.Location = New System.Drawing.Point(12, 24)
        Me.TeltanorLabel44.Name = "TeltanorLabel44"
        Me.TeltanorLabel44.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel44.Size = New System.Drawing.Size(105, 13)
        Me.TeltanorLabel44.TabIndex = 37
        Me.TeltanorLabel44.Text = "PAY520 Sort Option:"
        Me.TeltanorLabel44.WillDrawBorder = True
        '
        'qgrpBxPAY232
        '
        Me.qgrpBxPAY232.Controls.Add(Me.cboBankInfo)
        Me.qgrpBxPAY232.Controls.Add(Me.cboSuppression)
        Me.qgrpBxPAY232.Controls.Add(Me.TeltanorLabel42)
        Me.qgrpBxPAY232.Controls.Add(Me.TeltanorLabel43)
        Me.qgrpBxPAY232.Controls.Add(Me.cboStubSelection)
        Me.qgrpBxPAY232.Controls.Add(Me.TeltanorLabel41)
        Me.qgrpBxPAY232.Controls.Add(Me.cboLocationBreak)
        Me.qgrpBxPAY232.Controls.Add(Me.TeltanorLabel40)
        Me.qgrpBxPAY232.Location = New System.Drawing.Point(58, 920)
        Me.qgrpBxPAY232.Name = "qgrpBxPAY232"
        Me.qgrpBxPAY232.Size = New System.Drawing.Size(638, 74)
        Me.qgrpBxPAY232.TabIndex = 9
        Me.qgrpBxPAY232.TabStop = False
        Me.qgrpBxPAY232.Text = "PAY232"
        '
        'cboBankInfo
        '
        Me.cboBankInfo.AssociateLabel = Nothing
        Me.cboBankInfo.AssociateLabelAutoSize = False
        Me.cboBankInfo.AssociateLabelHighlightOnFocus = False
        Me.cboBankInfo.AssociateLabelPadding = 0
        Me.cboBankInfo.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.cboBankInfo.AssociateLabelText = Nothing
        Me.cboBankInfo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboBankInfo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboBankInfo.BackColor = System.Drawing.Color.White
        Me.cboBankInfo.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.cboBankInfo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBankInfo.Editable = True
        Me.cboBankInfo.FormattingEnabled = True
        Me.cboBankInfo.GrowOnGotFocus = False
        Me.cboBankInfo.GrowToFit = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs)
        Me.cboBankInfo.HasAssociateLabel = False
        Me.cboBankInfo.IsMasterFile = False
        Me.cboBankInfo.Location = New System.Drawing.Point(485, 18)
        Me.cboBankInfo.Name = "cboBankInfo"
        Me.cboBankInfo.Size = New System.Drawing.Size(142, 21)
        Me.cboBankInfo.TabIndex = 87
        '
        'cboSuppression
        '
        Me.cboSuppression.AssociateLabel = Nothing
        Me.cboSuppression.AssociateLabelAutoSize = False
        Me.cboSuppression.AssociateLabelHighlightOnFocus = False
        Me.cboSuppression.AssociateLabelPadding = 0
        Me.cboSuppression.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.cboSuppression.AssociateLabelText = Nothing
        Me.cboSuppression.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboSuppression.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboSuppression.BackColor = System.Drawing.Color.White
        Me.cboSuppression.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.cboSuppression.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSuppression.Editable = True
        Me.cboSuppression.FormattingEnabled = True
        Me.cboSuppression.GrowOnGotFocus = False
        Me.cboSuppression.GrowToFit = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs)
        Me.cboSuppression.HasAssociateLabel = False
        Me.cboSuppression.IsMasterFile = False
        Me.cboSuppression.Location = New System.Drawing.Point(485, 45)
        Me.cboSuppression.Name = "cboSuppression"
        Me.cboSuppression.Size = New System.Drawing.Size(142, 21)
        Me.cboSuppression.TabIndex = 89
        '
        'TeltanorLabel42
        '
        Me.TeltanorLabel42.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel42.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel42.BorderWidth = 1.3!
        Me.TeltanorLabel42.Location = New System.Drawing.Point(401, 21)
        Me.TeltanorLabel42.Name = "TeltanorLabel42"
        Me.TeltanorLabel42.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel42.Size = New System.Drawing.Size(78, 18)
        Me.TeltanorLabel42.TabIndex = 86
        Me.TeltanorLabel42.Text = "Banking Info:"
        Me.TeltanorLabel42.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.TeltanorLabel42.WillDrawBorder = True
        '
        'TeltanorLabel43
        '
        Me.TeltanorLabel43.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel43.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel43.BorderWidth = 1.3!
        Me.TeltanorLabel43.Location = New System.Drawing.Point(396, 45)
        Me.TeltanorLabel43.Name = "TeltanorLabel43"
        Me.TeltanorLabel43.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel43.Size = New System.Drawing.Size(83, 18)
        Me.TeltanorLabel43.TabIndex = 88
        Me.TeltanorLabel43.Text = "Suppression:"
        Me.TeltanorLabel43.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.TeltanorLabel43.WillDrawBorder = True
        '
        'cboStubSelection
        '
        Me.cboStubSelection.AssociateLabel = Nothing
        Me.cboStubSelection.AssociateLabelAutoSize = False
        Me.cboStubSelection.AssociateLabelHighlightOnFocus = False
        Me.cboStubSelection.AssociateLabelPadding = 0
        Me.cboStubSelection.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.cboStubSelection.AssociateLabelText = Nothing
        Me.cboStubSelection.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboStubSelection.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboStubSelection.BackColor = System.Drawing.Color.White
        Me.cboStubSelection.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.cboStubSelection.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStubSelection.Editable = True
        Me.cboStubSelection.FormattingEnabled = True
        Me.cboStubSelection.GrowOnGotFocus = False
        Me.cboStubSelection.GrowToFit = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs)
        Me.cboStubSelection.HasAssociateLabel = False
        Me.cboStubSelection.IsMasterFile = False
        Me.cboStubSelection.Location = New System.Drawing.Point(99, 45)
        Me.cboStubSelection.Name = "cboStubSelection"
        Me.cboStubSelection.Size = New System.Drawing.Size(289, 21)
        Me.cboStubSelection.TabIndex = 85
        '
        'TeltanorLabel41
        '
        Me.TeltanorLabel41.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel41.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel41.BorderWidth = 1.3!
        Me.TeltanorLabel41.Location = New System.Drawing.Point(10, 48)
        Me.TeltanorLabel41.Name = "TeltanorLabel41"
        Me.TeltanorLabel41.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel41.Size = New System.Drawing.Size(83, 18)
        Me.TeltanorLabel41.TabIndex = 84
        Me.TeltanorLabel41.Text = "Stub Selection:"
        Me.TeltanorLabel41.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.TeltanorLabel41.WillDrawBorder = True
        '
        'cboLocationBreak
        '
        Me.cboLocationBreak.AssociateLabel = Nothing
        Me.cboLocationBreak.AssociateLabelAutoSize = False
        Me.cboLocationBreak.AssociateLabelHighlightOnFocus = False
        Me.cboLocationBreak.AssociateLabelPadding = 0
        Me.cboLocationBreak.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.cboLocationBreak.AssociateLabelText = Nothing
        Me.cboLocationBreak.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboLocationBreak.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboLocationBreak.BackColor = System.Drawing.Color.White
        Me.cboLocationBreak.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.cboLocationBreak.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLocationBreak.Editable = True
        Me.cboLocationBreak.FormattingEnabled = True
        Me.cboLocationBreak.GrowOnGotFocus = False
        Me.cboLocationBreak.GrowToFit = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs)
        Me.cboLocationBreak.HasAssociateLabel = False
        Me.cboLocationBreak.IsMasterFile = False
        Me.cboLocationBreak.Location = New System.Drawing.Point(99, 18)
        Me.cboLocationBreak.Name = "cboLocationBreak"
        Me.cboLocationBreak.Size = New System.Drawing.Size(289, 21)
        Me.cboLocationBreak.TabIndex = 83
        '
        'TeltanorLabel40
        '
        Me.TeltanorLabel40.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel40.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel40.BorderWidth = 1.3!
        Me.TeltanorLabel40.Location = New System.Drawing.Point(10, 21)
        Me.TeltanorLabel40.Name = "TeltanorLabel40"
        Me.TeltanorLabel40.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel40.Size = New System.Drawing.Size(83, 18)
        Me.TeltanorLabel40.TabIndex = 82
        Me.TeltanorLabel40.Text = "Location Break:"
        Me.TeltanorLabel40.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.TeltanorLabel40.WillDrawBorder = True
        '
        'qgrpBxPAY600
        '
        Me.qgrpBxPAY600.Controls.Add(Me.TeltanorLabel32)
        Me.qgrpBxPAY600.Controls.Add(Me.TeltanorLabel33)
        Me.qgrpBxPAY600.Controls.Add(Me.qtxtBxSer600T)
        Me.qgrpBxPAY600.Controls.Add(Me.TeltanorLabel34)
        Me.qgrpBxPAY600.Controls.Add(Me.qtxtBxSer600F)
        Me.qgrpBxPAY600.Controls.Add(Me.TeltanorLabel35)
        Me.qgrpBxPAY600.Controls.Add(Me.TeltanorLabel36)
        Me.qgrpBxPAY600.Location = New System.Drawing.Point(58, 794)
        Me.qgrpBxPAY600.Name = "qgrpBxPAY600"
        Me.qgrpBxPAY600.Size = New System.Drawing.Size(638, 57)
        Me.qgrpBxPAY600.TabIndex = 6
        Me.qgrpBxPAY600.TabStop = False
        Me.qgrpBxPAY600.Text = "PAY600"
        '
        'TeltanorLabel32
        '
        Me.TeltanorLabel32.AutoSize = True
        Me.TeltanorLabel32.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel32.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel32.BorderWidth = 1.3!
        Me.TeltanorLabel32.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.TeltanorLabel32.Location = New System.Drawing.Point(435, 25)
        Me.TeltanorLabel32.Name = "TeltanorLabel32"
        Me.TeltanorLabel32.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel32.Size = New System.Drawing.Size(75, 13)
        Me.TeltanorLabel32.TabIndex = 77
        Me.TeltanorLabel32.Text = "(0 - 9999 = All)"
        Me.TeltanorLabel32.WillDrawBorder = True
        '
        'TeltanorLabel33
        '
        Me.TeltanorLabel33.AutoSize = True
        Me.TeltanorLabel33.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel33.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel33.BorderWidth = 1.3!
        Me.TeltanorLabel33.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.TeltanorLabel33.Location = New System.Drawing.Point(222, 25)
        Me.TeltanorLabel33.Name = "TeltanorLabel33"
        Me.TeltanorLabel33.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel33.Size = New System.Drawing.Size(75, 13)
        Me.TeltanorLabel33.TabIndex = 76
        Me.TeltanorLabel33.Text = "(0 - 9999 = All)"
        Me.TeltanorLabel33.WillDrawBorder = True
        '
        'qtxtBxSer600T
        '
        Me.qtxtBxSer600T.AllowNegativeNumbers = False
        Me.qtxtBxSer600T.AssociateLabel = Nothing
        Me.qtxtBxSer600T.AssociateLabelAutoSize = False
        Me.qtxtBxSer600T.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxSer600T.AssociateLabelPadding = 0
        Me.qtxtBxSer600T.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qtxtBxSer600T.AssociateLabelText = Nothing
        Me.qtxtBxSer600T.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxSer600T.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxSer600T.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxSer600T.ChangeBackColorOnFocus = True
        Me.qtxtBxSer600T.ContentSpec = CType(1, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec)
        Me.qtxtBxSer600T.Editable = True
        Me.qtxtBxSer600T.EnforceLowerCase = False
        Me.qtxtBxSer600T.EnforceNormalCase = False
        Me.qtxtBxSer600T.EnforceUpperCase = False
        Me.qtxtBxSer600T.HasAssociateLabel = False
        Me.qtxtBxSer600T.Location = New System.Drawing.Point(390, 22)
        Me.qtxtBxSer600T.MaxLength = 4
        Me.qtxtBxSer600T.MoneyPrecision = 2
        Me.qtxtBxSer600T.Name = "qtxtBxSer600T"
        Me.qtxtBxSer600T.Size = New System.Drawing.Size(39, 20)
        Me.qtxtBxSer600T.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxSer600T.StripTabsFromClipboardText = True
        Me.qtxtBxSer600T.TabIndex = 75
        '
        'TeltanorLabel34
        '
        Me.TeltanorLabel34.AutoSize = True
        Me.TeltanorLabel34.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel34.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel34.BorderWidth = 1.3!
        Me.TeltanorLabel34.Location = New System.Drawing.Point(369, 25)
        Me.TeltanorLabel34.Name = "TeltanorLabel34"
        Me.TeltanorLabel34.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel34.Size = New System.Drawing.Size(20, 13)
        Me.TeltanorLabel34.TabIndex = 74
        Me.TeltanorLabel34.Text = "To"
        Me.TeltanorLabel34.WillDrawBorder = True
        '
        'qtxtBxSer600F
        '
        Me.qtxtBxSer600F.AllowNegativeNumbers = False
        Me.qtxtBxSer600F.AssociateLabel = Nothing
        Me.qtxtBxSer600F.AssociateLabelAutoSize = False
        Me.qtxtBxSer600F.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxSer600F.AssociateLabelPadding = 0
        Me.qtxtBxSer600F.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qtxtBxSer600F.AssociateLabelText = Nothing
        Me.qtxtBxSer600F.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxSer600F.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxSer600F.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxSer600F.ChangeBackColorOnFocus = True
        Me.qtxtBxSer600F.ContentSpec = CType(1, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec)
        Me.qtxtBxSer600F.Editable = True
        Me.qtxtBxSer600F.EnforceLowerCase = False
        Me.qtxtBxSer600F.EnforceNormalCase = False
        Me.qtxtBxSer600F.EnforceUpperCase = False
        Me.qtxtBxSer600F.HasAssociateLabel = False
        Me.qtxtBxSer600F.Location = New System.Drawing.Point(171, 22)
        Me.qtxtBxSer600F.MaxLength = 4
        Me.qtxtBxSer600F.MoneyPrecision = 2
        Me.qtxtBxSer600F.Name = "qtxtBxSer600F"
        Me.qtxtBxSer600F.Size = New System.Drawing.Size(39, 20)
        Me.qtxtBxSer600F.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxSer600F.StripTabsFromClipboardText = True
        Me.qtxtBxSer600F.TabIndex = 73
        '
        'TeltanorLabel35
        '
        Me.TeltanorLabel35.AutoSize = True
        Me.TeltanorLabel35.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel35.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel35.BorderWidth = 1.3!
        Me.TeltanorLabel35.Location = New System.Drawing.Point(141, 25)
        Me.TeltanorLabel35.Name = "TeltanorLabel35"
        Me.TeltanorLabel35.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel35.Size = New System.Drawing.Size(30, 13)
        Me.TeltanorLabel35.TabIndex = 3
        Me.TeltanorLabel35.Text = "From"
        Me.TeltanorLabel35.WillDrawBorder = True
        '
        'TeltanorLabel36
        '
        Me.TeltanorLabel36.AutoSize = True
        Me.TeltanorLabel36.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel36.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel36.BorderWidth = 1.3!
        Me.TeltanorLabel36.Location = New System.Drawing.Point(15, 25)
        Me.TeltanorLabel36.Name = "TeltanorLabel36"
        Me.TeltanorLabel36.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel36.Size = New System.Drawing.Size(90, 13)
        Me.TeltanorLabel36.TabIndex = 0
        Me.TeltanorLabel36.Text = "Vol-Ded Numbers"
        Me.TeltanorLabel36.WillDrawBorder = True
        '
        'qgrpBxPAY500
        '
        Me.qgrpBxPAY500.Controls.Add(Me.TeltanorLabel38)
        Me.qgrpBxPAY500.Controls.Add(Me.qcmbPAY500SSNMask)
        Me.qgrpBxPAY500.Controls.Add(Me.TeltanorLabel39)
        Me.qgrpBxPAY500.Controls.Add(Me.qchkReportZero)
        Me.qgrpBxPAY500.Controls.Add(Me.qcmbBx500Sort)
        Me.qgrpBxPAY500.Controls.Add(Me.qlblPay500Sort)
        Me.qgrpBxPAY500.Controls.Add(Me.qlblPay500RpTitle)
        Me.qgrpBxPAY500.Controls.Add(Me.qtxtBxRpTitle500)
        Me.qgrpBxPAY500.Location = New System.Drawing.Point(58, 279)
        Me.qgrpBxPAY500.Name = "qgrpBxPAY500"
        Me.qgrpBxPAY500.Size = New System.Drawing.Size(638, 74)
        Me.qgrpBxPAY500.TabIndex = 8
        Me.qgrpBxPAY500.TabStop = False
        Me.qgrpBxPAY500.Text = "PAY500"
        '
        'TeltanorLabel38
        '
        Me.TeltanorLabel38.AutoSize = True
        Me.TeltanorLabel38.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel38.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel38.BorderWidth = 1.3!
        Me.TeltanorLabel38.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.TeltanorLabel38.Location = New System.Drawing.Point(230, 69)
        Me.TeltanorLabel38.Name = "TeltanorLabel38"
        Me.TeltanorLabel38.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel38.Size = New System.Drawing.Size(176, 13)
        Me.TeltanorLabel38.TabIndex = 43
        Me.TeltanorLabel38.Text = "0 = none, 1-9 = mask, L/R = ExtRef"
        Me.TeltanorLabel38.Visible = False
        Me.TeltanorLabel38.WillDrawBorder = True
        '
        'qcmbPAY500SSNMask
        '
        Me.qcmbPAY500SSNMask.AssociateLabel = Nothing
        Me.qcmbPAY500SSNMask.AssociateLabelAutoSize = False
        Me.qcmbPAY500SSNMask.AssociateLabelHighlightOnFocus = False
        Me.qcmbPAY500SSNMask.AssociateLabelPadding = 0
        Me.qcmbPAY500SSNMask.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qcmbPAY500SSNMask.AssociateLabelText = Nothing
        Me.qcmbPAY500SSNMask.BackColor = System.Drawing.Color.White
        Me.qcmbPAY500SSNMask.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbPAY500SSNMask.Editable = True
        Me.qcmbPAY500SSNMask.FormattingEnabled = True
        Me.qcmbPAY500SSNMask.GrowOnGotFocus = False
        Me.qcmbPAY500SSNMask.GrowToFit = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs)
        Me.qcmbPAY500SSNMask.HasAssociateLabel = False
        Me.qcmbPAY500SSNMask.IsMasterFile = False
        Me.qcmbPAY500SSNMask.Items.AddRange(New Object() {"Select One ...", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "L", "R"})
        Me.qcmbPAY500SSNMask.Location = New System.Drawing.Point(109, 66)
        Me.qcmbPAY500SSNMask.MaxLength = 1
        Me.qcmbPAY500SSNMask.Name = "qcmbPAY500SSNMask"
        Me.qcmbPAY500SSNMask.Size = New System.Drawing.Size(115, 21)
        Me.qcmbPAY500SSNMask.TabIndex = 42
        Me.qcmbPAY500SSNMask.Visible = False
        '
        'TeltanorLabel39
        '
        Me.TeltanorLabel39.AutoSize = True
        Me.TeltanorLabel39.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel39.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel39.BorderWidth = 1.3!
        Me.TeltanorLabel39.Location = New System.Drawing.Point(30, 69)
        Me.TeltanorLabel39.Name = "TeltanorLabel39"
        Me.TeltanorLabel39.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel39.Size = New System.Drawing.Size(72, 13)
        Me.TeltanorLabel39.TabIndex = 41
        Me.TeltanorLabel39.Text = "SSN Masking"
        Me.TeltanorLabel39.Visible = False
        Me.TeltanorLabel39.WillDrawBorder = True
        '
        'qchkReportZero
        '
        Me.qchkReportZero.AutoSize = True
        Me.qchkReportZero.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkReportZero.Editable = True
        Me.qchkReportZero.Location = New System.Drawing.Point(432, 40)
        Me.qchkReportZero.Name = "qchkReportZero"
        Me.qchkReportZero.Size = New System.Drawing.Size(110, 17)
        Me.qchkReportZero.TabIndex = 40
        Me.qchkReportZero.Text = "Report Zero Units"
        Me.qchkReportZero.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.qchkReportZero.UseVisualStyleBackColor = True
        '
        'qcmbBx500Sort
        '
        Me.qcmbBx500Sort.AssociateLabel = Nothing
        Me.qcmbBx500Sort.AssociateLabelAutoSize = False
        Me.qcmbBx500Sort.AssociateLabelHighlightOnFocus = False
        Me.qcmbBx500Sort.AssociateLabelPadding = 0
        Me.qcmbBx500Sort.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qcmbBx500Sort.AssociateLabelText = Nothing
        Me.qcmbBx500Sort.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbBx500Sort.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbBx500Sort.BackColor = System.Drawing.Color.White
        Me.qcmbBx500Sort.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBx500Sort.Editable = True
        Me.qcmbBx500Sort.FormattingEnabled = True
        Me.qcmbBx500Sort.GrowOnGotFocus = False
        Me.qcmbBx500Sort.GrowToFit = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs)
        Me.qcmbBx500Sort.HasAssociateLabel = False
        Me.qcmbBx500Sort.IsMasterFile = False
        Me.qcmbBx500Sort.Items.AddRange(New Object() {"Select One ...", "1 - Name", "2 - Pay Code", "3 - Control Group", "4 - Pay Location", "5 - Acct-site / Name", "6 - Acct-site / Pay Code"})
        Me.qcmbBx500Sort.Location = New System.Drawing.Point(110, 39)
        Me.qcmbBx500Sort.Name = "qcmbBx500Sort"
        Me.qcmbBx500Sort.Size = New System.Drawing.Size(152, 21)
        Me.qcmbBx500Sort.TabIndex = 36
        '
        'qlblPay500Sort
        '
        Me.qlblPay500Sort.AutoSize = True
        Me.qlblPay500Sort.BorderColor = System.Drawing.Color.Blue
        Me.qlblPay500Sort.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblPay500Sort.BorderWidth = 1.3!
        Me.qlblPay500Sort.Location = New System.Drawing.Point(3, 44)
        Me.qlblPay500Sort.Name = "qlblPay500Sort"
        Me.qlblPay500Sort.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblPay500Sort.Size = New System.Drawing.Size(102, 13)
        Me.qlblPay500Sort.TabIndex = 35
        Me.qlblPay500Sort.Text = "PAY500 Sort Option"
        Me.qlblPay500Sort.WillDrawBorder = True
        '
        'qlblPay500RpTitle
        '
        Me.qlblPay500RpTitle.AutoSize = True
        Me.qlblPay500RpTitle.BorderColor = System.Drawing.Color.Blue
        Me.qlblPay500RpTitle.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblPay500RpTitle.BorderWidth = 1.3!
        Me.qlblPay500RpTitle.Location = New System.Drawing.Point(43, 17)
        Me.qlblPay500RpTitle.Name = "qlblPay500RpTitle"
        Me.qlblPay500RpTitle.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblPay500RpTitle.Size = New System.Drawing.Size(62, 13)
        Me.qlblPay500RpTitle.TabIndex = 20
        Me.qlblPay500RpTitle.Text = "Report Title"
        Me.qlblPay500RpTitle.WillDrawBorder = True
        '
        'qtxtBxRpTitle500
        '
        Me.qtxtBxRpTitle500.AllowNegativeNumbers = False
        Me.qtxtBxRpTitle500.AssociateLabel = Nothing
        Me.qtxtBxRpTitle500.AssociateLabelAutoSize = False
        Me.qtxtBxRpTitle500.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxRpTitle500.AssociateLabelPadding = 0
        Me.qtxtBxRpTitle500.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qtxtBxRpTitle500.AssociateLabelText = Nothing
        Me.qtxtBxRpTitle500.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle500.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle500.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxRpTitle500.ChangeBackColorOnFocus = True
        Me.qtxtBxRpTitle500.ContentSpec = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec)
        Me.qtxtBxRpTitle500.Editable = True
        Me.qtxtBxRpTitle500.EnforceLowerCase = False
        Me.qtxtBxRpTitle500.EnforceNormalCase = False
        Me.qtxtBxRpTitle500.EnforceUpperCase = False
        Me.qtxtBxRpTitle500.HasAssociateLabel = False
        Me.qtxtBxRpTitle500.Location = New System.Drawing.Point(110, 14)
        Me.qtxtBxRpTitle500.MoneyPrecision = 2
        Me.qtxtBxRpTitle500.Name = "qtxtBxRpTitle500"
        Me.qtxtBxRpTitle500.Size = New System.Drawing.Size(329, 20)
        Me.qtxtBxRpTitle500.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxRpTitle500.StripTabsFromClipboardText = True
        Me.qtxtBxRpTitle500.TabIndex = 0
        '
        'qgrpBxSnapshot
        '
        Me.qgrpBxSnapshot.Controls.Add(Me.qchkOverwrite)
        Me.qgrpBxSnapshot.Controls.Add(Me.qbttnSnapshot)
        Me.qgrpBxSnapshot.Controls.Add(Me.qtxtBxSnapDesc)
    End Sub

End Class
