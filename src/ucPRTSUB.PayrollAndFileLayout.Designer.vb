Partial Class ucPRTSUB
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.qlstBxFields.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qlstBxFields.FormattingEnabled = True
        Me.qlstBxFields.ItemHeight = 14
        Me.qlstBxFields.Location = New System.Drawing.Point(89, 106)
        Me.qlstBxFields.Name = "qlstBxFields"
        Me.qlstBxFields.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.qlstBxFields.Size = New System.Drawing.Size(182, 242)
        Me.qlstBxFields.Sorted = True
        Me.qlstBxFields.TabIndex = 259
        '
        'grdMain
        '
        Me.grdMain.AllowAddNew = False
        Me.grdMain.AllowUserToAddRows = False
        Me.grdMain.AllowUserToOrderColumns = True
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.grdMain.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle11
        Me.grdMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdMain.AutoTabInReadOnlyCell = False
        Me.grdMain.BackgroundColor = System.Drawing.SystemColors.Control
        Me.grdMain.ChangeCellOnRightClick = False
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdMain.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.grdMain.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdMain.ColumnType = TELTANORSystem.GUI.Controls.TELTANORGridNET.GridColumnType.TextColumns
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdMain.DefaultCellStyle = DataGridViewCellStyle14
        Me.grdMain.Editable = False
        Me.grdMain.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.grdMain.FileSaveLocation = ""
        Me.grdMain.GlobalGLDSYSDistrict = Nothing
        Me.grdMain.GridBold = False
        Me.grdMain.GridFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdMain.GrowingCombo = False
        Me.grdMain.HeaderBold = False
        Me.grdMain.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdMain.ImportAllowFixedLengthFile = False
        Me.grdMain.ImportAppendData = True
        Me.grdMain.ImportBypassRowsWithDuplicateData = False
        Me.grdMain.ImportColumns = CType(0, Short)
        Me.grdMain.ImportFileLocation = Nothing
        Me.grdMain.ImportFixedLengthFileFilter = ""
        Me.grdMain.ImportFixedLengthFileFilterCol = -1
        Me.grdMain.ImportMaximumRows = 10000
        Me.grdMain.ImportProcessEveryAcctLine = False
        Me.grdMain.ImportRemoveHeader = True
        Me.grdMain.ImportReturnFixedLengthFileRow = False
        Me.grdMain.InterceptTabs = True
        Me.grdMain.JustCalculateNoOfPages = False
        Me.grdMain.Location = New System.Drawing.Point(310, 106)
        Me.grdMain.MultiSelect = False
        Me.grdMain.Name = "grdMain"
        Me.grdMain.Persistence = False
        Me.grdMain.PresetNewAccountClassColumnWithWildCards = False
        Me.grdMain.ProcessBackTabKeyPressed = False
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle18.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle18.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle18.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdMain.RowHeadersDefaultCellStyle = DataGridViewCellStyle18
        Me.grdMain.RowHeight = 22
        Me.grdMain.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grdMain.Size = New System.Drawing.Size(347, 245)
        Me.grdMain.SmartCombo = False
        Me.grdMain.TabIndex = 10
        Me.grdMain.WordWrap = True
        '
        'qtxtSSN10
        '
        Me.qtxtSSN10.Location = New System.Drawing.Point(412, 46)
        Me.qtxtSSN10.Mask = "000-00-0000"
        Me.qtxtSSN10.Name = "qtxtSSN10"
        Me.qtxtSSN10.Size = New System.Drawing.Size(74, 20)
        Me.qtxtSSN10.TabIndex = 9
        Me.qtxtSSN10.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qtxtSSN9
        '
        Me.qtxtSSN9.Location = New System.Drawing.Point(332, 46)
        Me.qtxtSSN9.Mask = "000-00-0000"
        Me.qtxtSSN9.Name = "qtxtSSN9"
        Me.qtxtSSN9.Size = New System.Drawing.Size(74, 20)
        Me.qtxtSSN9.TabIndex = 8
        Me.qtxtSSN9.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qtxtSSN8
        '
        Me.qtxtSSN8.Location = New System.Drawing.Point(252, 46)
        Me.qtxtSSN8.Mask = "000-00-0000"
        Me.qtxtSSN8.Name = "qtxtSSN8"
        Me.qtxtSSN8.Size = New System.Drawing.Size(74, 20)
        Me.qtxtSSN8.TabIndex = 7
        Me.qtxtSSN8.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qtxtSSN7
        '
        Me.qtxtSSN7.Location = New System.Drawing.Point(170, 46)
        Me.qtxtSSN7.Mask = "000-00-0000"
        Me.qtxtSSN7.Name = "qtxtSSN7"
        Me.qtxtSSN7.Size = New System.Drawing.Size(74, 20)
        Me.qtxtSSN7.TabIndex = 6
        Me.qtxtSSN7.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qtxtSSN6
        '
        Me.qtxtSSN6.Location = New System.Drawing.Point(90, 46)
        Me.qtxtSSN6.Mask = "000-00-0000"
        Me.qtxtSSN6.Name = "qtxtSSN6"
        Me.qtxtSSN6.Size = New System.Drawing.Size(74, 20)
        Me.qtxtSSN6.TabIndex = 5
        Me.qtxtSSN6.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qtxtSSN5
        '
        Me.qtxtSSN5.Location = New System.Drawing.Point(411, 20)
        Me.qtxtSSN5.Mask = "000-00-0000"
        Me.qtxtSSN5.Name = "qtxtSSN5"
        Me.qtxtSSN5.Size = New System.Drawing.Size(74, 20)
        Me.qtxtSSN5.TabIndex = 4
        Me.qtxtSSN5.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qtxtSSN4
        '
        Me.qtxtSSN4.Location = New System.Drawing.Point(331, 20)
        Me.qtxtSSN4.Mask = "000-00-0000"
        Me.qtxtSSN4.Name = "qtxtSSN4"
        Me.qtxtSSN4.Size = New System.Drawing.Size(74, 20)
        Me.qtxtSSN4.TabIndex = 3
        Me.qtxtSSN4.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qtxtSSN3
        '
        Me.qtxtSSN3.Location = New System.Drawing.Point(251, 20)
        Me.qtxtSSN3.Mask = "000-00-0000"
        Me.qtxtSSN3.Name = "qtxtSSN3"
        Me.qtxtSSN3.Size = New System.Drawing.Size(74, 20)
        Me.qtxtSSN3.TabIndex = 2
        Me.qtxtSSN3.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qtxtSSN2
        '
        Me.qtxtSSN2.Location = New System.Drawing.Point(169, 20)
        Me.qtxtSSN2.Mask = "000-00-0000"
        Me.qtxtSSN2.Name = "qtxtSSN2"
        Me.qtxtSSN2.Size = New System.Drawing.Size(74, 20)
        Me.qtxtSSN2.TabIndex = 1
        Me.qtxtSSN2.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qtxtSSN1
        '
        Me.qtxtSSN1.Location = New System.Drawing.Point(89, 20)
        Me.qtxtSSN1.Mask = "000-00-0000"
        Me.qtxtSSN1.Name = "qtxtSSN1"
        Me.qtxtSSN1.Size = New System.Drawing.Size(74, 20)
        Me.qtxtSSN1.TabIndex = 0
        Me.qtxtSSN1.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'tabReportSelections
        '
        Me.tabReportSelections.Controls.Add(Me.qdtpTo)
        Me.tabReportSelections.Controls.Add(Me.qdtpFrom)
        Me.tabReportSelections.Controls.Add(Me.qbttnListFiles)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel6)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel5)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel3)
        Me.tabReportSelections.Controls.Add(Me.qtxtFileMnemonic)
        Me.tabReportSelections.Controls.Add(Me.qgrdFiles)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel23)
        Me.tabReportSelections.Location = New System.Drawing.Point(4, 22)
        Me.tabReportSelections.Name = "tabReportSelections"
        Me.tabReportSelections.Padding = New System.Windows.Forms.Padding(3)
        Me.tabReportSelections.Size = New System.Drawing.Size(759, 599)
        Me.tabReportSelections.TabIndex = 1
        Me.tabReportSelections.Text = "File Selections"
        Me.tabReportSelections.UseVisualStyleBackColor = True
        '
        'qdtpTo
        '
        Me.qdtpTo.AssociateLabel = Nothing
        Me.qdtpTo.AssociateLabelAutoSize = False
        Me.qdtpTo.AssociateLabelHighlightOnFocus = False
        Me.qdtpTo.AssociateLabelPadding = 0
        Me.qdtpTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfControl
        Me.qdtpTo.AssociateLabelText = Nothing
        Me.qdtpTo.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdtpTo.ChangeBackColorOnFocus = True
        Me.qdtpTo.CustomFormat = "MM/dd/yyyy"
        Me.qdtpTo.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.Nothing
        Me.qdtpTo.DateOnScreen = New Date(2011, 6, 1, 0, 0, 0, 0)
        Me.qdtpTo.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.dateshort
        Me.qdtpTo.Editable = True
        Me.qdtpTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdtpTo.HasAssociateLabel = False
        Me.qdtpTo.Location = New System.Drawing.Point(232, 20)
        Me.qdtpTo.Name = "qdtpTo"
        Me.qdtpTo.Size = New System.Drawing.Size(105, 20)
        Me.qdtpTo.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.StandardASP
        Me.qdtpTo.TabIndex = 179
        Me.qdtpTo.TabStop = False
        Me.qdtpTo.Value = New Date(2011, 6, 1, 0, 0, 0, 0)
        '
        'qdtpFrom
        '
        Me.qdtpFrom.AssociateLabel = Nothing
        Me.qdtpFrom.AssociateLabelAutoSize = False
        Me.qdtpFrom.AssociateLabelHighlightOnFocus = False
        Me.qdtpFrom.AssociateLabelPadding = 0
        Me.qdtpFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfControl
        Me.qdtpFrom.AssociateLabelText = Nothing
        Me.qdtpFrom.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdtpFrom.ChangeBackColorOnFocus = True
        Me.qdtpFrom.CustomFormat = "MM/dd/yyyy"
        Me.qdtpFrom.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.Nothing
        Me.qdtpFrom.DateOnScreen = New Date(2011, 6, 1, 0, 0, 0, 0)
        Me.qdtpFrom.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.dateshort
        Me.qdtpFrom.Editable = True
        Me.qdtpFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdtpFrom.HasAssociateLabel = False
        Me.qdtpFrom.Location = New System.Drawing.Point(94, 20)
        Me.qdtpFrom.Name = "qdtpFrom"
        Me.qdtpFrom.Size = New System.Drawing.Size(105, 20)
        Me.qdtpFrom.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.StandardASP
        Me.qdtpFrom.TabIndex = 178
        Me.qdtpFrom.TabStop = False
        Me.qdtpFrom.Value = New Date(2011, 6, 1, 0, 0, 0, 0)
        '
        'qbttnListFiles
        '
        Me.qbttnListFiles.Location = New System.Drawing.Point(95, 43)
        Me.qbttnListFiles.Name = "qbttnListFiles"
        Me.qbttnListFiles.Size = New System.Drawing.Size(82, 23)
        Me.qbttnListFiles.TabIndex = 10
        Me.qbttnListFiles.Text = "&List Files"
        Me.qbttnListFiles.UseVisualStyleBackColor = True
        '
        'TeltanorLabel6
        '
        Me.TeltanorLabel6.AutoSize = True
        Me.TeltanorLabel6.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel6.BorderWidth = 1.3!
        Me.TeltanorLabel6.Location = New System.Drawing.Point(29, 47)
        Me.TeltanorLabel6.Name = "TeltanorLabel6"
        Me.TeltanorLabel6.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.Size = New System.Drawing.Size(31, 13)
        Me.TeltanorLabel6.TabIndex = 177
        Me.TeltanorLabel6.Text = "Files:"
        Me.TeltanorLabel6.WillDrawBorder = True
        '
        'TeltanorLabel5
        '
        Me.TeltanorLabel5.AutoSize = True
        Me.TeltanorLabel5.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel5.BorderWidth = 1.3!
        Me.TeltanorLabel5.Location = New System.Drawing.Point(371, 23)
        Me.TeltanorLabel5.Name = "TeltanorLabel5"
        Me.TeltanorLabel5.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.Size = New System.Drawing.Size(78, 13)
        Me.TeltanorLabel5.TabIndex = 69
        Me.TeltanorLabel5.Text = "File Mnemonic:"
        Me.TeltanorLabel5.WillDrawBorder = True
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.AutoSize = True
        Me.TeltanorLabel3.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel3.BorderWidth = 1.3!
        Me.TeltanorLabel3.Location = New System.Drawing.Point(210, 23)
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.Size = New System.Drawing.Size(16, 13)
        Me.TeltanorLabel3.TabIndex = 66
        Me.TeltanorLabel3.Text = "to"
        Me.TeltanorLabel3.WillDrawBorder = True
        '
        'qtxtFileMnemonic
        '
        Me.qtxtFileMnemonic.AllowNegativeNumbers = False
        Me.qtxtFileMnemonic.AssociateLabel = Nothing
        Me.qtxtFileMnemonic.AssociateLabelAutoSize = False
        Me.qtxtFileMnemonic.AssociateLabelHighlightOnFocus = False
        Me.qtxtFileMnemonic.AssociateLabelPadding = 0
        Me.qtxtFileMnemonic.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfControl
        Me.qtxtFileMnemonic.AssociateLabelText = Nothing
        Me.qtxtFileMnemonic.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFileMnemonic.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFileMnemonic.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFileMnemonic.ChangeBackColorOnFocus = True
        Me.qtxtFileMnemonic.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Unspecified
        Me.qtxtFileMnemonic.Editable = True
        Me.qtxtFileMnemonic.EnforceLowerCase = False
        Me.qtxtFileMnemonic.EnforceNormalCase = False
        Me.qtxtFileMnemonic.EnforceUpperCase = True
        Me.qtxtFileMnemonic.HasAssociateLabel = False
        Me.qtxtFileMnemonic.Location = New System.Drawing.Point(455, 20)
        Me.qtxtFileMnemonic.MaxLength = 2
        Me.qtxtFileMnemonic.MoneyPrecision = 2
        Me.qtxtFileMnemonic.Name = "qtxtFileMnemonic"
        Me.qtxtFileMnemonic.Size = New System.Drawing.Size(30, 20)
        Me.qtxtFileMnemonic.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtFileMnemonic.StripTabsFromClipboardText = True
        Me.qtxtFileMnemonic.TabIndex = 2
        '
        'qgrdFiles
        '
        Me.qgrdFiles.AllowAddNew = False
        Me.qgrdFiles.AllowUserToAddRows = False
        Me.qgrdFiles.AllowUserToDeleteRows = False
        Me.qgrdFiles.AllowUserToResizeColumns = False
        Me.qgrdFiles.AllowUserToResizeRows = False
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qgrdFiles.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle19
        Me.qgrdFiles.AutoTabInReadOnlyCell = False
        Me.qgrdFiles.BackgroundColor = System.Drawing.SystemColors.Control
        Me.qgrdFiles.ChangeCellOnRightClick = False
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle21.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle21.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle21.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle21.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.qgrdFiles.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle21
        Me.qgrdFiles.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.qgrdFiles.ColumnHeadersVisible = False
        Me.qgrdFiles.ColumnType = TELTANORSystem.GUI.Controls.TELTANORGridNET.GridColumnType.CheckBoxColumn
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle22.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle22.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle22.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle22.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.qgrdFiles.DefaultCellStyle = DataGridViewCellStyle22
        Me.qgrdFiles.Editable = True
        Me.qgrdFiles.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.qgrdFiles.FileSaveLocation = ""
        Me.qgrdFiles.GlobalGLDSYSDistrict = Nothing
        Me.qgrdFiles.GridBold = False
        Me.qgrdFiles.GridColor = System.Drawing.SystemColors.Control
        Me.qgrdFiles.GridFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qgrdFiles.GrowingCombo = False
        Me.qgrdFiles.HeaderBold = False
        Me.qgrdFiles.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qgrdFiles.ImportAllowFixedLengthFile = False
        Me.qgrdFiles.ImportAppendData = True
        Me.qgrdFiles.ImportBypassRowsWithDuplicateData = False
        Me.qgrdFiles.ImportColumns = CType(0, Short)
        Me.qgrdFiles.ImportFileLocation = Nothing
        Me.qgrdFiles.ImportFixedLengthFileFilter = ""
        Me.qgrdFiles.ImportFixedLengthFileFilterCol = -1
        Me.qgrdFiles.ImportMaximumRows = 10000
        Me.qgrdFiles.ImportProcessEveryAcctLine = False
        Me.qgrdFiles.ImportRemoveHeader = True
        Me.qgrdFiles.ImportReturnFixedLengthFileRow = False
        Me.qgrdFiles.InterceptTabs = True
        Me.qgrdFiles.JustCalculateNoOfPages = False
        Me.qgrdFiles.Location = New System.Drawing.Point(25, 72)
        Me.qgrdFiles.Name = "qgrdFiles"
        Me.qgrdFiles.Persistence = False
        Me.qgrdFiles.PresetNewAccountClassColumnWithWildCards = False
        Me.qgrdFiles.ProcessBackTabKeyPressed = False
        Me.qgrdFiles.RowHeadersVisible = False
        Me.qgrdFiles.RowHeadersWidth = 25
        Me.qgrdFiles.RowHeight = 22
        Me.qgrdFiles.Size = New System.Drawing.Size(705, 364)
        Me.qgrdFiles.SmartCombo = False
        Me.qgrdFiles.TabIndex = 3
        Me.qgrdFiles.WordWrap = True
        '
        'TeltanorLabel23
        '
        Me.TeltanorLabel23.AutoSize = True
        Me.TeltanorLabel23.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel23.BorderWidth = 1.3!
        Me.TeltanorLabel23.Location = New System.Drawing.Point(20, 23)
        Me.TeltanorLabel23.Name = "TeltanorLabel23"
        Me.TeltanorLabel23.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.Size = New System.Drawing.Size(68, 13)
        Me.TeltanorLabel23.TabIndex = 36
        Me.TeltanorLabel23.Text = "History From:"
        Me.TeltanorLabel23.WillDrawBorder = True
        '
        'tabSSN
        '
        Me.tabSSN.Controls.Add(Me.TeltanorLabel52)
        Me.tabSSN.Controls.Add(Me.qcmbBuildPayLines)
        Me.tabSSN.Controls.Add(Me.qbttnStaDed2)
        Me.tabSSN.Controls.Add(Me.qbttnPaySched2)
        Me.tabSSN.Controls.Add(Me.qbttnPayType2)
        Me.tabSSN.Controls.Add(Me.qtxtPLPayType)
        Me.tabSSN.Controls.Add(Me.qtxtEndPayrollNumber)
        Me.tabSSN.Controls.Add(Me.TeltanorLabel34)
        Me.tabSSN.Controls.Add(Me.qtxtStartPayrollNumber)
        Me.tabSSN.Controls.Add(Me.TeltanorLabel33)
        Me.tabSSN.Controls.Add(Me.qtxtStaDedProfile)
        Me.tabSSN.Controls.Add(Me.TeltanorLabel21)
        Me.tabSSN.Controls.Add(Me.qtxtPaySchedule)
        Me.tabSSN.Controls.Add(Me.TeltanorLabel11)
        Me.tabSSN.Controls.Add(Me.TeltanorLabel10)
        Me.tabSSN.Controls.Add(Me.qtxtTargetYear)
        Me.tabSSN.Controls.Add(Me.TeltanorLabel9)
        Me.tabSSN.Controls.Add(Me.TeltanorLabel8)
        Me.tabSSN.Controls.Add(Me.qchkPageBreak)
        Me.tabSSN.Controls.Add(Me.qchkIncludeTotals)
        Me.tabSSN.Controls.Add(Me.TeltanorLabel2)
        Me.tabSSN.Controls.Add(Me.qcmbRetroSign2)
        Me.tabSSN.Controls.Add(Me.qtxtRetroPct2)
        Me.tabSSN.Controls.Add(Me.TeltanorLabel4)
        Me.tabSSN.Controls.Add(Me.TeltanorLabel7)
        Me.tabSSN.Controls.Add(Me.qcmbRetroSign1)
        Me.tabSSN.Controls.Add(Me.qtxtRetroPct1)
        Me.tabSSN.Controls.Add(Me.TeltanorLabel1)
        Me.tabSSN.Controls.Add(Me.qtxtBxRpTitle)
        Me.tabSSN.Controls.Add(Me.TeltanorLabel22)
        Me.tabSSN.Location = New System.Drawing.Point(4, 22)
        Me.tabSSN.Name = "tabSSN"
        Me.tabSSN.Padding = New System.Windows.Forms.Padding(3)
        Me.tabSSN.Size = New System.Drawing.Size(759, 599)
        Me.tabSSN.TabIndex = 3
        Me.tabSSN.Text = "Payroll Selections"
        Me.tabSSN.UseVisualStyleBackColor = True
        '
        'qbttnStaDed2
        '
        Me.qbttnStaDed2.Location = New System.Drawing.Point(249, 160)
        Me.qbttnStaDed2.Name = "qbttnStaDed2"
        Me.qbttnStaDed2.Size = New System.Drawing.Size(26, 26)
        Me.qbttnStaDed2.TabIndex = 426
        Me.qbttnStaDed2.TabStop = False
        Me.qbttnStaDed2.UseVisualStyleBackColor = True
        '
        'qbttnPaySched2
        '
        Me.qbttnPaySched2.Location = New System.Drawing.Point(30, 154)
        Me.qbttnPaySched2.Name = "qbttnPaySched2"
        Me.qbttnPaySched2.Size = New System.Drawing.Size(26, 26)
        Me.qbttnPaySched2.TabIndex = 425
        Me.qbttnPaySched2.TabStop = False
        Me.qbttnPaySched2.UseVisualStyleBackColor = True
        '
        'qbttnPayType2
        '
        Me.qbttnPayType2.Location = New System.Drawing.Point(249, 130)
        Me.qbttnPayType2.Name = "qbttnPayType2"
        Me.qbttnPayType2.Size = New System.Drawing.Size(26, 26)
        Me.qbttnPayType2.TabIndex = 424
        Me.qbttnPayType2.TabStop = False
        Me.qbttnPayType2.UseVisualStyleBackColor = True
        '
        'qtxtPLPayType
        '
        Me.qtxtPLPayType.AllowNegativeNumbers = False
        Me.qtxtPLPayType.AssociateLabel = Nothing
        Me.qtxtPLPayType.AssociateLabelAutoSize = False
        Me.qtxtPLPayType.AssociateLabelHighlightOnFocus = False
        Me.qtxtPLPayType.AssociateLabelPadding = 0
        Me.qtxtPLPayType.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfControl
        Me.qtxtPLPayType.AssociateLabelText = Nothing
        Me.qtxtPLPayType.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPLPayType.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPLPayType.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPLPayType.ChangeBackColorOnFocus = True
        Me.qtxtPLPayType.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Unspecified
        Me.qtxtPLPayType.Editable = True
        Me.qtxtPLPayType.EnforceLowerCase = False
        Me.qtxtPLPayType.EnforceNormalCase = False
        Me.qtxtPLPayType.EnforceUpperCase = False
        Me.qtxtPLPayType.HasAssociateLabel = False
        Me.qtxtPLPayType.Location = New System.Drawing.Point(360, 133)
        Me.qtxtPLPayType.MaxLength = 4
        Me.qtxtPLPayType.MoneyPrecision = 2
        Me.qtxtPLPayType.Name = "qtxtPLPayType"
        Me.qtxtPLPayType.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPLPayType.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPLPayType.StripTabsFromClipboardText = True
        Me.qtxtPLPayType.TabIndex = 9
        '
        'qtxtEndPayrollNumber
        '
        Me.qtxtEndPayrollNumber.AllowNegativeNumbers = False
        Me.qtxtEndPayrollNumber.AssociateLabel = Nothing
        Me.qtxtEndPayrollNumber.AssociateLabelAutoSize = False
        Me.qtxtEndPayrollNumber.AssociateLabelHighlightOnFocus = False
        Me.qtxtEndPayrollNumber.AssociateLabelPadding = 0
        Me.qtxtEndPayrollNumber.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfControl
        Me.qtxtEndPayrollNumber.AssociateLabelText = Nothing
        Me.qtxtEndPayrollNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEndPayrollNumber.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEndPayrollNumber.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtEndPayrollNumber.ChangeBackColorOnFocus = True
        Me.qtxtEndPayrollNumber.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Unspecified
        Me.qtxtEndPayrollNumber.Editable = True
        Me.qtxtEndPayrollNumber.EnforceLowerCase = False
        Me.qtxtEndPayrollNumber.EnforceNormalCase = False
        Me.qtxtEndPayrollNumber.EnforceUpperCase = False
        Me.qtxtEndPayrollNumber.HasAssociateLabel = False
        Me.qtxtEndPayrollNumber.Location = New System.Drawing.Point(360, 186)
        Me.qtxtEndPayrollNumber.MaxLength = 2
        Me.qtxtEndPayrollNumber.MoneyPrecision = 2
        Me.qtxtEndPayrollNumber.Name = "qtxtEndPayrollNumber"
        Me.qtxtEndPayrollNumber.Size = New System.Drawing.Size(29, 20)
        Me.qtxtEndPayrollNumber.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtEndPayrollNumber.StripTabsFromClipboardText = True
        Me.qtxtEndPayrollNumber.TabIndex = 13
        '
        'TeltanorLabel34
        '
        Me.TeltanorLabel34.AutoSize = True
        Me.TeltanorLabel34.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel34.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel34.BorderWidth = 1.3!
        Me.TeltanorLabel34.Location = New System.Drawing.Point(233, 189)
        Me.TeltanorLabel34.Name = "TeltanorLabel34"
        Me.TeltanorLabel34.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel34.Size = New System.Drawing.Size(117, 13)
        Me.TeltanorLabel34.TabIndex = 422
        Me.TeltanorLabel34.Text = "Ending Payroll Number:"
        Me.TeltanorLabel34.WillDrawBorder = True
        '
        'qtxtStartPayrollNumber
        '
        Me.qtxtStartPayrollNumber.AllowNegativeNumbers = False
        Me.qtxtStartPayrollNumber.AssociateLabel = Nothing
        Me.qtxtStartPayrollNumber.AssociateLabelAutoSize = False
        Me.qtxtStartPayrollNumber.AssociateLabelHighlightOnFocus = False
        Me.qtxtStartPayrollNumber.AssociateLabelPadding = 0
        Me.qtxtStartPayrollNumber.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfControl
        Me.qtxtStartPayrollNumber.AssociateLabelText = Nothing
        Me.qtxtStartPayrollNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtStartPayrollNumber.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtStartPayrollNumber.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtStartPayrollNumber.ChangeBackColorOnFocus = True
        Me.qtxtStartPayrollNumber.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Unspecified
        Me.qtxtStartPayrollNumber.Editable = True
        Me.qtxtStartPayrollNumber.EnforceLowerCase = False
        Me.qtxtStartPayrollNumber.EnforceNormalCase = False
        Me.qtxtStartPayrollNumber.EnforceUpperCase = False
        Me.qtxtStartPayrollNumber.HasAssociateLabel = False
        Me.qtxtStartPayrollNumber.Location = New System.Drawing.Point(145, 186)
        Me.qtxtStartPayrollNumber.MaxLength = 2
        Me.qtxtStartPayrollNumber.MoneyPrecision = 2
        Me.qtxtStartPayrollNumber.Name = "qtxtStartPayrollNumber"
        Me.qtxtStartPayrollNumber.Size = New System.Drawing.Size(29, 20)
        Me.qtxtStartPayrollNumber.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtStartPayrollNumber.StripTabsFromClipboardText = True
        Me.qtxtStartPayrollNumber.TabIndex = 12
        '
        'TeltanorLabel33
        '
        Me.TeltanorLabel33.AutoSize = True
        Me.TeltanorLabel33.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel33.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel33.BorderWidth = 1.3!
        Me.TeltanorLabel33.Location = New System.Drawing.Point(18, 189)
        Me.TeltanorLabel33.Name = "TeltanorLabel33"
        Me.TeltanorLabel33.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel33.Size = New System.Drawing.Size(120, 13)
        Me.TeltanorLabel33.TabIndex = 420
        Me.TeltanorLabel33.Text = "Starting Payroll Number:"
        Me.TeltanorLabel33.WillDrawBorder = True
        '
        'qtxtStaDedProfile
        '
        Me.qtxtStaDedProfile.AllowNegativeNumbers = False
        Me.qtxtStaDedProfile.AssociateLabel = Nothing
        Me.qtxtStaDedProfile.AssociateLabelAutoSize = False
        Me.qtxtStaDedProfile.AssociateLabelHighlightOnFocus = False
        Me.qtxtStaDedProfile.AssociateLabelPadding = 0
        Me.qtxtStaDedProfile.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfControl
        Me.qtxtStaDedProfile.AssociateLabelText = Nothing
        Me.qtxtStaDedProfile.BackColor = System.Drawing.Color.White
        Me.qtxtStaDedProfile.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtStaDedProfile.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtStaDedProfile.ChangeBackColorOnFocus = True
        Me.qtxtStaDedProfile.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Unspecified
        Me.qtxtStaDedProfile.Editable = True
        Me.qtxtStaDedProfile.EnforceLowerCase = False
        Me.qtxtStaDedProfile.EnforceNormalCase = False
        Me.qtxtStaDedProfile.EnforceUpperCase = False
        Me.qtxtStaDedProfile.HasAssociateLabel = False
        Me.qtxtStaDedProfile.Location = New System.Drawing.Point(418, 163)
        Me.qtxtStaDedProfile.MaxLength = 6
        Me.qtxtStaDedProfile.MoneyPrecision = 2
        Me.qtxtStaDedProfile.Name = "qtxtStaDedProfile"
        Me.qtxtStaDedProfile.Size = New System.Drawing.Size(66, 20)
        Me.qtxtStaDedProfile.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtStaDedProfile.StripTabsFromClipboardText = True
        Me.qtxtStaDedProfile.TabIndex = 11
        '
        'TeltanorLabel21
        '
        Me.TeltanorLabel21.AutoSize = True
        Me.TeltanorLabel21.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel21.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel21.BorderWidth = 1.3!
        Me.TeltanorLabel21.Location = New System.Drawing.Point(281, 167)
        Me.TeltanorLabel21.Name = "TeltanorLabel21"
        Me.TeltanorLabel21.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel21.Size = New System.Drawing.Size(131, 13)
        Me.TeltanorLabel21.TabIndex = 418
        Me.TeltanorLabel21.Text = "Stat Ded Profile for PERS:"
        Me.TeltanorLabel21.WillDrawBorder = True
        '
        'qtxtPaySchedule
        '
        Me.qtxtPaySchedule.AllowNegativeNumbers = False
        Me.qtxtPaySchedule.AssociateLabel = Nothing
        Me.qtxtPaySchedule.AssociateLabelAutoSize = False
        Me.qtxtPaySchedule.AssociateLabelHighlightOnFocus = False
        Me.qtxtPaySchedule.AssociateLabelPadding = 0
        Me.qtxtPaySchedule.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfControl
        Me.qtxtPaySchedule.AssociateLabelText = Nothing
        Me.qtxtPaySchedule.BackColor = System.Drawing.Color.White
        Me.qtxtPaySchedule.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPaySchedule.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPaySchedule.ChangeBackColorOnFocus = True
        Me.qtxtPaySchedule.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Unspecified
        Me.qtxtPaySchedule.Editable = True
        Me.qtxtPaySchedule.EnforceLowerCase = False
        Me.qtxtPaySchedule.EnforceNormalCase = False
        Me.qtxtPaySchedule.EnforceUpperCase = False
        Me.qtxtPaySchedule.HasAssociateLabel = False
        Me.qtxtPaySchedule.Location = New System.Drawing.Point(145, 160)
        Me.qtxtPaySchedule.MaxLength = 6
        Me.qtxtPaySchedule.MoneyPrecision = 2
        Me.qtxtPaySchedule.Name = "qtxtPaySchedule"
        Me.qtxtPaySchedule.Size = New System.Drawing.Size(66, 20)
        Me.qtxtPaySchedule.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPaySchedule.StripTabsFromClipboardText = True
        Me.qtxtPaySchedule.TabIndex = 10
        '
        'TeltanorLabel11
        '
        Me.TeltanorLabel11.AutoSize = True
        Me.TeltanorLabel11.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel11.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel11.BorderWidth = 1.3!
        Me.TeltanorLabel11.Location = New System.Drawing.Point(62, 163)
        Me.TeltanorLabel11.Name = "TeltanorLabel11"
        Me.TeltanorLabel11.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel11.Size = New System.Drawing.Size(76, 13)
        Me.TeltanorLabel11.TabIndex = 416
        Me.TeltanorLabel11.Text = "Pay Schedule:"
        Me.TeltanorLabel11.WillDrawBorder = True
        '
        'TeltanorLabel10
        '
        Me.TeltanorLabel10.AutoSize = True
        Me.TeltanorLabel10.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel10.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel10.BorderWidth = 1.3!
        Me.TeltanorLabel10.Location = New System.Drawing.Point(295, 136)
        Me.TeltanorLabel10.Name = "TeltanorLabel10"
        Me.TeltanorLabel10.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel10.Size = New System.Drawing.Size(55, 13)
        Me.TeltanorLabel10.TabIndex = 365
        Me.TeltanorLabel10.Text = "Pay Type:"
        Me.TeltanorLabel10.WillDrawBorder = True
        '
        'qtxtTargetYear
        '
        Me.qtxtTargetYear.AllowNegativeNumbers = False
        Me.qtxtTargetYear.AssociateLabel = Nothing
        Me.qtxtTargetYear.AssociateLabelAutoSize = False
        Me.qtxtTargetYear.AssociateLabelHighlightOnFocus = False
        Me.qtxtTargetYear.AssociateLabelPadding = 0
        Me.qtxtTargetYear.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfControl
        Me.qtxtTargetYear.AssociateLabelText = Nothing
        Me.qtxtTargetYear.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtTargetYear.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtTargetYear.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtTargetYear.ChangeBackColorOnFocus = True
        Me.qtxtTargetYear.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Unspecified
        Me.qtxtTargetYear.Editable = True
        Me.qtxtTargetYear.EnforceLowerCase = False
        Me.qtxtTargetYear.EnforceNormalCase = False
        Me.qtxtTargetYear.EnforceUpperCase = False
        Me.qtxtTargetYear.HasAssociateLabel = False
        Me.qtxtTargetYear.Location = New System.Drawing.Point(145, 134)
        Me.qtxtTargetYear.MaxLength = 2
        Me.qtxtTargetYear.MoneyPrecision = 2
        Me.qtxtTargetYear.Name = "qtxtTargetYear"
        Me.qtxtTargetYear.Size = New System.Drawing.Size(29, 20)
        Me.qtxtTargetYear.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtTargetYear.StripTabsFromClipboardText = True
        Me.qtxtTargetYear.TabIndex = 8
        '
        'TeltanorLabel9
        '
        Me.TeltanorLabel9.AutoSize = True
        Me.TeltanorLabel9.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel9.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel9.BorderWidth = 1.3!
        Me.TeltanorLabel9.Location = New System.Drawing.Point(72, 137)
        Me.TeltanorLabel9.Name = "TeltanorLabel9"
        Me.TeltanorLabel9.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel9.Size = New System.Drawing.Size(66, 13)
        Me.TeltanorLabel9.TabIndex = 363
        Me.TeltanorLabel9.Text = "Target Year:"
        Me.TeltanorLabel9.WillDrawBorder = True
        '
        'TeltanorLabel8
        '
        Me.TeltanorLabel8.AutoSize = True
        Me.TeltanorLabel8.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel8.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel8.BorderWidth = 1.3!
        Me.TeltanorLabel8.Location = New System.Drawing.Point(599, 101)
        Me.TeltanorLabel8.Name = "TeltanorLabel8"
        Me.TeltanorLabel8.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel8.Size = New System.Drawing.Size(128, 13)
        Me.TeltanorLabel8.TabIndex = 361
        Me.TeltanorLabel8.Text = "(Will use Retro Percent 1)"
        Me.TeltanorLabel8.WillDrawBorder = True
        '
        'qchkPageBreak
        '
        Me.qchkPageBreak.AutoSize = True
        Me.qchkPageBreak.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkPageBreak.Editable = True
        Me.qchkPageBreak.Location = New System.Drawing.Point(335, 80)
        Me.qchkPageBreak.Name = "qchkPageBreak"
        Me.qchkPageBreak.Size = New System.Drawing.Size(149, 17)
        Me.qchkPageBreak.TabIndex = 6
        Me.qchkPageBreak.Text = "Page Break on Employee:"
        Me.qchkPageBreak.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.qchkPageBreak.UseVisualStyleBackColor = True
        '
        'qchkIncludeTotals
        '
        Me.qchkIncludeTotals.AutoSize = True
        Me.qchkIncludeTotals.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkIncludeTotals.Editable = True
        Me.qchkIncludeTotals.Location = New System.Drawing.Point(15, 77)
        Me.qchkIncludeTotals.Name = "qchkIncludeTotals"
        Me.qchkIncludeTotals.Size = New System.Drawing.Size(145, 17)
        Me.qchkIncludeTotals.TabIndex = 5
        Me.qchkIncludeTotals.Text = "Include Employee Totals:"
        Me.qchkIncludeTotals.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.qchkIncludeTotals.UseVisualStyleBackColor = True
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = True
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = 1.3!
        Me.TeltanorLabel2.Location = New System.Drawing.Point(543, 57)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(31, 13)
        Me.TeltanorLabel2.TabIndex = 109
        Me.TeltanorLabel2.Text = "Sign:"
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'qcmbRetroSign2
        '
        Me.qcmbRetroSign2.AssociateLabel = Nothing
        Me.qcmbRetroSign2.AssociateLabelAutoSize = False
        Me.qcmbRetroSign2.AssociateLabelHighlightOnFocus = False
        Me.qcmbRetroSign2.AssociateLabelPadding = 0
        Me.qcmbRetroSign2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfControl
        Me.qcmbRetroSign2.AssociateLabelText = Nothing
        Me.qcmbRetroSign2.BackColor = System.Drawing.Color.White
        Me.qcmbRetroSign2.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbRetroSign2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbRetroSign2.Editable = True
        Me.qcmbRetroSign2.FormattingEnabled = True
        Me.qcmbRetroSign2.GrowOnGotFocus = False
        Me.qcmbRetroSign2.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.Unspecified
        Me.qcmbRetroSign2.HasAssociateLabel = False
        Me.qcmbRetroSign2.IsMasterFile = False
        Me.qcmbRetroSign2.Location = New System.Drawing.Point(580, 54)
        Me.qcmbRetroSign2.Name = "qcmbRetroSign2"
        Me.qcmbRetroSign2.Size = New System.Drawing.Size(44, 21)
        Me.qcmbRetroSign2.TabIndex = 4
        '
        'qtxtRetroPct2
        '
        Me.qtxtRetroPct2.AllowNegativeNumbers = False
        Me.qtxtRetroPct2.AssociateLabel = Nothing
        Me.qtxtRetroPct2.AssociateLabelAutoSize = False
        Me.qtxtRetroPct2.AssociateLabelHighlightOnFocus = False
        Me.qtxtRetroPct2.AssociateLabelPadding = 0
        Me.qtxtRetroPct2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfControl
        Me.qtxtRetroPct2.AssociateLabelText = Nothing
        Me.qtxtRetroPct2.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRetroPct2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRetroPct2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRetroPct2.ChangeBackColorOnFocus = True
        Me.qtxtRetroPct2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Unspecified
        Me.qtxtRetroPct2.Editable = True
        Me.qtxtRetroPct2.EnforceLowerCase = False
        Me.qtxtRetroPct2.EnforceNormalCase = False
        Me.qtxtRetroPct2.EnforceUpperCase = False
        Me.qtxtRetroPct2.HasAssociateLabel = False
        Me.qtxtRetroPct2.Location = New System.Drawing.Point(469, 54)
        Me.qtxtRetroPct2.MaxLength = 5
        Me.qtxtRetroPct2.MoneyPrecision = 2
        Me.qtxtRetroPct2.Name = "qtxtRetroPct2"
        Me.qtxtRetroPct2.Size = New System.Drawing.Size(57, 20)
        Me.qtxtRetroPct2.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtRetroPct2.StripTabsFromClipboardText = True
        Me.qtxtRetroPct2.TabIndex = 3
        '
        'TeltanorLabel4
        '
        Me.TeltanorLabel4.AutoSize = True
        Me.TeltanorLabel4.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel4.BorderWidth = 1.3!
        Me.TeltanorLabel4.Location = New System.Drawing.Point(377, 57)
        Me.TeltanorLabel4.Name = "TeltanorLabel4"
        Me.TeltanorLabel4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.Size = New System.Drawing.Size(85, 13)
        Me.TeltanorLabel4.TabIndex = 107
        Me.TeltanorLabel4.Text = "Retro Percent 2:"
        Me.TeltanorLabel4.WillDrawBorder = True
        '
        'TeltanorLabel7
        '
        Me.TeltanorLabel7.AutoSize = True
        Me.TeltanorLabel7.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel7.BorderWidth = 1.3!
        Me.TeltanorLabel7.Location = New System.Drawing.Point(219, 54)
        Me.TeltanorLabel7.Name = "TeltanorLabel7"
        Me.TeltanorLabel7.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.Size = New System.Drawing.Size(31, 13)
        Me.TeltanorLabel7.TabIndex = 105
        Me.TeltanorLabel7.Text = "Sign:"
        Me.TeltanorLabel7.WillDrawBorder = True
        '
        'qcmbRetroSign1
        '
        Me.qcmbRetroSign1.AssociateLabel = Nothing
        Me.qcmbRetroSign1.AssociateLabelAutoSize = False
        Me.qcmbRetroSign1.AssociateLabelHighlightOnFocus = False
        Me.qcmbRetroSign1.AssociateLabelPadding = 0
        Me.qcmbRetroSign1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfControl
        Me.qcmbRetroSign1.AssociateLabelText = Nothing
        Me.qcmbRetroSign1.BackColor = System.Drawing.Color.White
        Me.qcmbRetroSign1.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbRetroSign1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbRetroSign1.Editable = True
        Me.qcmbRetroSign1.FormattingEnabled = True
        Me.qcmbRetroSign1.GrowOnGotFocus = False
        Me.qcmbRetroSign1.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.Unspecified
        Me.qcmbRetroSign1.HasAssociateLabel = False
        Me.qcmbRetroSign1.IsMasterFile = False
        Me.qcmbRetroSign1.Location = New System.Drawing.Point(256, 51)
        Me.qcmbRetroSign1.Name = "qcmbRetroSign1"
        Me.qcmbRetroSign1.Size = New System.Drawing.Size(48, 21)
        Me.qcmbRetroSign1.TabIndex = 2
        '
        'qtxtRetroPct1
        '
        Me.qtxtRetroPct1.AllowNegativeNumbers = False
        Me.qtxtRetroPct1.AssociateLabel = Nothing
        Me.qtxtRetroPct1.AssociateLabelAutoSize = False
        Me.qtxtRetroPct1.AssociateLabelHighlightOnFocus = False
        Me.qtxtRetroPct1.AssociateLabelPadding = 0
        Me.qtxtRetroPct1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftOfControl
        Me.qtxtRetroPct1.AssociateLabelText = Nothing
        Me.qtxtRetroPct1.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRetroPct1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRetroPct1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRetroPct1.ChangeBackColorOnFocus = True
        Me.qtxtRetroPct1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Unspecified
        Me.qtxtRetroPct1.Editable = True
        Me.qtxtRetroPct1.EnforceLowerCase = False
        Me.qtxtRetroPct1.EnforceNormalCase = False
        Me.qtxtRetroPct1.EnforceUpperCase = False
        Me.qtxtRetroPct1.HasAssociateLabel = False
        Me.qtxtRetroPct1.Location = New System.Drawing.Point(145, 51)
        Me.qtxtRetroPct1.MaxLength = 5
        Me.qtxtRetroPct1.MoneyPrecision = 2
        Me.qtxtRetroPct1.Name = "qtxtRetroPct1"
        Me.qtxtRetroPct1.Size = New System.Drawing.Size(57, 20)
        Me.qtxtRetroPct1.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtRetroPct1.StripTabsFromClipboardText = True
        Me.qtxtRetroPct1.TabIndex = 1
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(53, 54)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(85, 13)
        Me.TeltanorLabel1.TabIndex = 61
        Me.TeltanorLabel1.Text = "Retro Percent 1:"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'qtxtBxRpTitle
        '
        Me.qtxtBxRpTitle.AllowNegativeNumbers = False
        Me.qtxtBxRpTitle.AssociateLabel = Nothing
    End Sub
End Class
