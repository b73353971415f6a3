Partial Class ucpaf300
    Inherits System.Windows.Forms.UserControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()

        'qtxtSalSched5
        '
        Me.qtxtSalSched5.AllowNegativeNumbers = False
        Me.qtxtSalSched5.AssociateLabel = Nothing
        Me.qtxtSalSched5.AssociateLabelAutoSize = False
        Me.qtxtSalSched5.AssociateLabelHighlightOnFocus = False
        Me.qtxtSalSched5.AssociateLabelPadding = 0
        Me.qtxtSalSched5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtSalSched5.AssociateLabelText = Nothing
        Me.qtxtSalSched5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSalSched5.ChangeBackColorOnFocus = True
        Me.qtxtSalSched5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtSalSched5.Editable = True
        Me.qtxtSalSched5.EnforceLowerCase = False
        Me.qtxtSalSched5.EnforceNormalCase = False
        Me.qtxtSalSched5.EnforceUpperCase = False
        Me.qtxtSalSched5.HasAssociateLabel = False
        Me.qtxtSalSched5.Location = New System.Drawing.Point(298, 285)
        Me.qtxtSalSched5.MaxLength = 2
        Me.qtxtSalSched5.MoneyPrecision = CType(2, Short)
        Me.qtxtSalSched5.Name = "qtxtSalSched5"
        Me.qtxtSalSched5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSalSched5.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtSalSched5.StripTabsFromClipboardText = True
        Me.qtxtSalSched5.TabIndex = 10
        '
        'qbttnPaySchedule
        '
        Me.qbttnPaySchedule.Location = New System.Drawing.Point(31, 377)
        Me.qbttnPaySchedule.Name = "qbttnPaySchedule"
        Me.qbttnPaySchedule.Size = New System.Drawing.Size(26, 26)
        Me.qbttnPaySchedule.TabIndex = 302
        Me.qbttnPaySchedule.UseVisualStyleBackColor = True
        '
        'TeltanorLabel13
        '
        Me.TeltanorLabel13.AutoSize = True
        Me.TeltanorLabel13.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel13.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel13.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel13.Location = New System.Drawing.Point(63, 288)
        Me.TeltanorLabel13.Name = "TeltanorLabel13"
        Me.TeltanorLabel13.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel13.Size = New System.Drawing.Size(87, 13)
        Me.TeltanorLabel13.TabIndex = 265
        Me.TeltanorLabel13.Text = "Salary Schedule:"
        Me.TeltanorLabel13.WillDrawBorder = True
        '
        'qtxtSalSched4
        '
        Me.qtxtSalSched4.AllowNegativeNumbers = False
        Me.qtxtSalSched4.AssociateLabel = Nothing
        Me.qtxtSalSched4.AssociateLabelAutoSize = False
        Me.qtxtSalSched4.AssociateLabelHighlightOnFocus = False
        Me.qtxtSalSched4.AssociateLabelPadding = 0
        Me.qtxtSalSched4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtSalSched4.AssociateLabelText = Nothing
        Me.qtxtSalSched4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSalSched4.ChangeBackColorOnFocus = True
        Me.qtxtSalSched4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtSalSched4.Editable = True
        Me.qtxtSalSched4.EnforceLowerCase = False
        Me.qtxtSalSched4.EnforceNormalCase = False
        Me.qtxtSalSched4.EnforceUpperCase = False
        Me.qtxtSalSched4.HasAssociateLabel = False
        Me.qtxtSalSched4.Location = New System.Drawing.Point(262, 285)
        Me.qtxtSalSched4.MaxLength = 2
        Me.qtxtSalSched4.MoneyPrecision = CType(2, Short)
        Me.qtxtSalSched4.Name = "qtxtSalSched4"
        Me.qtxtSalSched4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSalSched4.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtSalSched4.StripTabsFromClipboardText = True
        Me.qtxtSalSched4.TabIndex = 9
        '
        'qtxtSalSched3
        '
        Me.qtxtSalSched3.AcceptsReturn = True
        Me.qtxtSalSched3.AllowNegativeNumbers = False
        Me.qtxtSalSched3.AssociateLabel = Nothing
        Me.qtxtSalSched3.AssociateLabelAutoSize = False
        Me.qtxtSalSched3.AssociateLabelHighlightOnFocus = False
        Me.qtxtSalSched3.AssociateLabelPadding = 0
        Me.qtxtSalSched3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtSalSched3.AssociateLabelText = Nothing
        Me.qtxtSalSched3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSalSched3.ChangeBackColorOnFocus = True
        Me.qtxtSalSched3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtSalSched3.Editable = True
        Me.qtxtSalSched3.EnforceLowerCase = False
        Me.qtxtSalSched3.EnforceNormalCase = False
        Me.qtxtSalSched3.EnforceUpperCase = False
        Me.qtxtSalSched3.HasAssociateLabel = False
        Me.qtxtSalSched3.Location = New System.Drawing.Point(226, 285)
        Me.qtxtSalSched3.MaxLength = 2
        Me.qtxtSalSched3.MoneyPrecision = CType(2, Short)
        Me.qtxtSalSched3.Name = "qtxtSalSched3"
        Me.qtxtSalSched3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSalSched3.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtSalSched3.StripTabsFromClipboardText = True
        Me.qtxtSalSched3.TabIndex = 8
        '
        'TeltanorLabel15
        '
        Me.TeltanorLabel15.AutoSize = True
        Me.TeltanorLabel15.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel15.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel15.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel15.Location = New System.Drawing.Point(75, 384)
        Me.TeltanorLabel15.Name = "TeltanorLabel15"
        Me.TeltanorLabel15.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel15.Size = New System.Drawing.Size(76, 13)
        Me.TeltanorLabel15.TabIndex = 301
        Me.TeltanorLabel15.Text = "Pay Schedule:"
        Me.TeltanorLabel15.WillDrawBorder = True
        '
        'qtxtSalSched2
        '
        Me.qtxtSalSched2.AllowNegativeNumbers = False
        Me.qtxtSalSched2.AssociateLabel = Nothing
        Me.qtxtSalSched2.AssociateLabelAutoSize = False
        Me.qtxtSalSched2.AssociateLabelHighlightOnFocus = False
        Me.qtxtSalSched2.AssociateLabelPadding = 0
        Me.qtxtSalSched2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtSalSched2.AssociateLabelText = Nothing
        Me.qtxtSalSched2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSalSched2.ChangeBackColorOnFocus = True
        Me.qtxtSalSched2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtSalSched2.Editable = True
        Me.qtxtSalSched2.EnforceLowerCase = False
        Me.qtxtSalSched2.EnforceNormalCase = False
        Me.qtxtSalSched2.EnforceUpperCase = False
        Me.qtxtSalSched2.HasAssociateLabel = False
        Me.qtxtSalSched2.Location = New System.Drawing.Point(190, 285)
        Me.qtxtSalSched2.MaxLength = 2
        Me.qtxtSalSched2.MoneyPrecision = CType(2, Short)
        Me.qtxtSalSched2.Name = "qtxtSalSched2"
        Me.qtxtSalSched2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSalSched2.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtSalSched2.StripTabsFromClipboardText = True
        Me.qtxtSalSched2.TabIndex = 7
        '
        'qtxtSalSched1
        '
        Me.qtxtSalSched1.AllowNegativeNumbers = False
        Me.qtxtSalSched1.AssociateLabel = Nothing
        Me.qtxtSalSched1.AssociateLabelAutoSize = False
        Me.qtxtSalSched1.AssociateLabelHighlightOnFocus = False
        Me.qtxtSalSched1.AssociateLabelPadding = 0
        Me.qtxtSalSched1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtSalSched1.AssociateLabelText = Nothing
        Me.qtxtSalSched1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSalSched1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSalSched1.ChangeBackColorOnFocus = True
        Me.qtxtSalSched1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtSalSched1.Editable = True
        Me.qtxtSalSched1.EnforceLowerCase = False
        Me.qtxtSalSched1.EnforceNormalCase = False
        Me.qtxtSalSched1.EnforceUpperCase = False
        Me.qtxtSalSched1.HasAssociateLabel = False
        Me.qtxtSalSched1.Location = New System.Drawing.Point(154, 285)
        Me.qtxtSalSched1.MaxLength = 2
        Me.qtxtSalSched1.MoneyPrecision = CType(2, Short)
        Me.qtxtSalSched1.Name = "qtxtSalSched1"
        Me.qtxtSalSched1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSalSched1.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtSalSched1.StripTabsFromClipboardText = True
        Me.qtxtSalSched1.TabIndex = 6
        '
        'qbttnSalarySchedule
        '
        Me.qbttnSalarySchedule.Location = New System.Drawing.Point(31, 279)
        Me.qbttnSalarySchedule.Name = "qbttnSalarySchedule"
        Me.qbttnSalarySchedule.Size = New System.Drawing.Size(26, 26)
        Me.qbttnSalarySchedule.TabIndex = 266
        Me.qbttnSalarySchedule.TabStop = False
        Me.qbttnSalarySchedule.UseVisualStyleBackColor = True
        '
        'qcbReport
        '
        Me.qcbReport.AutoSize = True
        Me.qcbReport.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qcbReport.Checked = True
        Me.qcbReport.CheckState = System.Windows.Forms.CheckState.Checked
        Me.qcbReport.Editable = True
        Me.qcbReport.Location = New System.Drawing.Point(60, 257)
        Me.qcbReport.Name = "qcbReport"
        Me.qcbReport.Size = New System.Drawing.Size(108, 17)
        Me.qcbReport.TabIndex = 5
        Me.qcbReport.Text = "Generate Report:"
        Me.qcbReport.UseVisualStyleBackColor = True
        '
        'qcbUpdatePositionRecords
        '
        Me.qcbUpdatePositionRecords.AutoSize = True
        Me.qcbUpdatePositionRecords.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qcbUpdatePositionRecords.Editable = True
        Me.qcbUpdatePositionRecords.Location = New System.Drawing.Point(21, 234)
        Me.qcbUpdatePositionRecords.Name = "qcbUpdatePositionRecords"
        Me.qcbUpdatePositionRecords.Size = New System.Drawing.Size(147, 17)
        Me.qcbUpdatePositionRecords.TabIndex = 4
        Me.qcbUpdatePositionRecords.Text = "Update Position Records:"
        Me.qcbUpdatePositionRecords.UseVisualStyleBackColor = True
        '
        'TeltanorDateTimePicker3
        '
        Me.TeltanorDateTimePicker3.AssociateLabel = Nothing
        Me.TeltanorDateTimePicker3.AssociateLabelAutoSize = False
        Me.TeltanorDateTimePicker3.AssociateLabelHighlightOnFocus = False
        Me.TeltanorDateTimePicker3.AssociateLabelPadding = 0
        Me.TeltanorDateTimePicker3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.TeltanorDateTimePicker3.AssociateLabelText = Nothing
        Me.TeltanorDateTimePicker3.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.TeltanorDateTimePicker3.ChangeBackColorOnFocus = True
        Me.TeltanorDateTimePicker3.CustomFormat = "MM/dd/yyyy"
        Me.TeltanorDateTimePicker3.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.UseCurrentDate
        Me.TeltanorDateTimePicker3.DateOnScreen = New Date(2008, 11, 24, 0, 0, 0, 0)
        Me.TeltanorDateTimePicker3.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.Standard
        Me.TeltanorDateTimePicker3.Editable = False
        Me.TeltanorDateTimePicker3.Enabled = False
        Me.TeltanorDateTimePicker3.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.TeltanorDateTimePicker3.HasAssociateLabel = False
        Me.TeltanorDateTimePicker3.Location = New System.Drawing.Point(476, 117)
        Me.TeltanorDateTimePicker3.Name = "TeltanorDateTimePicker3"
        Me.TeltanorDateTimePicker3.Size = New System.Drawing.Size(98, 20)
        Me.TeltanorDateTimePicker3.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Default
        Me.TeltanorDateTimePicker3.TabIndex = 1
        Me.TeltanorDateTimePicker3.TabStop = False
        Me.TeltanorDateTimePicker3.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'TeltanorDateTimePicker4
        '
        Me.TeltanorDateTimePicker4.AssociateLabel = Nothing
        Me.TeltanorDateTimePicker4.AssociateLabelAutoSize = False
        Me.TeltanorDateTimePicker4.AssociateLabelHighlightOnFocus = False
        Me.TeltanorDateTimePicker4.AssociateLabelPadding = 0
        Me.TeltanorDateTimePicker4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.TeltanorDateTimePicker4.AssociateLabelText = Nothing
        Me.TeltanorDateTimePicker4.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.TeltanorDateTimePicker4.ChangeBackColorOnFocus = True
        Me.TeltanorDateTimePicker4.CustomFormat = "MM/dd/yyyy"
        Me.TeltanorDateTimePicker4.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.UseCurrentDate
        Me.TeltanorDateTimePicker4.DateOnScreen = New Date(2008, 11, 24, 0, 0, 0, 0)
        Me.TeltanorDateTimePicker4.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.Standard
        Me.TeltanorDateTimePicker4.Editable = False
        Me.TeltanorDateTimePicker4.Enabled = False
        Me.TeltanorDateTimePicker4.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.TeltanorDateTimePicker4.HasAssociateLabel = False
        Me.TeltanorDateTimePicker4.Location = New System.Drawing.Point(611, 117)
        Me.TeltanorDateTimePicker4.Name = "TeltanorDateTimePicker4"
        Me.TeltanorDateTimePicker4.Size = New System.Drawing.Size(94, 20)
        Me.TeltanorDateTimePicker4.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Default
        Me.TeltanorDateTimePicker4.TabIndex = 2
        Me.TeltanorDateTimePicker4.TabStop = False
        Me.TeltanorDateTimePicker4.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = True
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel2.Location = New System.Drawing.Point(337, 120)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(133, 13)
        Me.TeltanorLabel2.TabIndex = 74
        Me.TeltanorLabel2.Text = "Long/Step Advance From:"
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'TeltanorTextBox14
        '
        Me.TeltanorTextBox14.AllowNegativeNumbers = False
        Me.TeltanorTextBox14.AssociateLabel = Nothing
        Me.TeltanorTextBox14.AssociateLabelAutoSize = False
        Me.TeltanorTextBox14.AssociateLabelHighlightOnFocus = False
        Me.TeltanorTextBox14.AssociateLabelPadding = 0
        Me.TeltanorTextBox14.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.TeltanorTextBox14.AssociateLabelText = Nothing
        Me.TeltanorTextBox14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox14.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox14.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox14.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox14.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.TeltanorTextBox14.Editable = True
        Me.TeltanorTextBox14.EnforceLowerCase = False
        Me.TeltanorTextBox14.EnforceNormalCase = False
        Me.TeltanorTextBox14.EnforceUpperCase = False
        Me.TeltanorTextBox14.HasAssociateLabel = False
        Me.TeltanorTextBox14.Location = New System.Drawing.Point(437, 310)
        Me.TeltanorTextBox14.MaxLength = 6
        Me.TeltanorTextBox14.MoneyPrecision = CType(2, Short)
        Me.TeltanorTextBox14.Name = "TeltanorTextBox14"
        Me.TeltanorTextBox14.Size = New System.Drawing.Size(66, 20)
        Me.TeltanorTextBox14.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox14.StripTabsFromClipboardText = True
        Me.TeltanorTextBox14.TabIndex = 35
        '
        'TeltanorTextBox15
        '
        Me.TeltanorTextBox15.AllowNegativeNumbers = False
        Me.TeltanorTextBox15.AssociateLabel = Nothing
        Me.TeltanorTextBox15.AssociateLabelAutoSize = False
        Me.TeltanorTextBox15.AssociateLabelHighlightOnFocus = False
        Me.TeltanorTextBox15.AssociateLabelPadding = 0
        Me.TeltanorTextBox15.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.TeltanorTextBox15.AssociateLabelText = Nothing
        Me.TeltanorTextBox15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox15.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox15.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox15.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox15.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.TeltanorTextBox15.Editable = True
        Me.TeltanorTextBox15.EnforceLowerCase = False
        Me.TeltanorTextBox15.EnforceNormalCase = False
        Me.TeltanorTextBox15.EnforceUpperCase = False
        Me.TeltanorTextBox15.HasAssociateLabel = False
        Me.TeltanorTextBox15.Location = New System.Drawing.Point(365, 310)
        Me.TeltanorTextBox15.MaxLength = 6
        Me.TeltanorTextBox15.MoneyPrecision = CType(2, Short)
        Me.TeltanorTextBox15.Name = "TeltanorTextBox15"
        Me.TeltanorTextBox15.Size = New System.Drawing.Size(66, 20)
        Me.TeltanorTextBox15.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox15.StripTabsFromClipboardText = True
        Me.TeltanorTextBox15.TabIndex = 34
        '
        'TeltanorTextBox16
        '
        Me.TeltanorTextBox16.AcceptsReturn = True
        Me.TeltanorTextBox16.AllowNegativeNumbers = False
        Me.TeltanorTextBox16.AssociateLabel = Nothing
        Me.TeltanorTextBox16.AssociateLabelAutoSize = False
        Me.TeltanorTextBox16.AssociateLabelHighlightOnFocus = False
        Me.TeltanorTextBox16.AssociateLabelPadding = 0
        Me.TeltanorTextBox16.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.TeltanorTextBox16.AssociateLabelText = Nothing
        Me.TeltanorTextBox16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox16.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox16.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox16.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox16.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.TeltanorTextBox16.Editable = True
        Me.TeltanorTextBox16.EnforceLowerCase = False
        Me.TeltanorTextBox16.EnforceNormalCase = False
        Me.TeltanorTextBox16.EnforceUpperCase = False
        Me.TeltanorTextBox16.HasAssociateLabel = False
        Me.TeltanorTextBox16.Location = New System.Drawing.Point(293, 310)
        Me.TeltanorTextBox16.MaxLength = 6
        Me.TeltanorTextBox16.MoneyPrecision = CType(2, Short)
        Me.TeltanorTextBox16.Name = "TeltanorTextBox16"
        Me.TeltanorTextBox16.Size = New System.Drawing.Size(66, 20)
        Me.TeltanorTextBox16.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox16.StripTabsFromClipboardText = True
        Me.TeltanorTextBox16.TabIndex = 33
        '
        'TeltanorTextBox17
        '
        Me.TeltanorTextBox17.AllowNegativeNumbers = False
        Me.TeltanorTextBox17.AssociateLabel = Nothing
        Me.TeltanorTextBox17.AssociateLabelAutoSize = False
        Me.TeltanorTextBox17.AssociateLabelHighlightOnFocus = False
        Me.TeltanorTextBox17.AssociateLabelPadding = 0
        Me.TeltanorTextBox17.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.TeltanorTextBox17.AssociateLabelText = Nothing
        Me.TeltanorTextBox17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox17.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox17.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox17.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox17.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.TeltanorTextBox17.Editable = True
        Me.TeltanorTextBox17.EnforceLowerCase = False
        Me.TeltanorTextBox17.EnforceNormalCase = False
        Me.TeltanorTextBox17.EnforceUpperCase = False
        Me.TeltanorTextBox17.HasAssociateLabel = False
        Me.TeltanorTextBox17.Location = New System.Drawing.Point(221, 310)
        Me.TeltanorTextBox17.MaxLength = 6
        Me.TeltanorTextBox17.MoneyPrecision = CType(2, Short)
        Me.TeltanorTextBox17.Name = "TeltanorTextBox17"
        Me.TeltanorTextBox17.Size = New System.Drawing.Size(66, 20)
        Me.TeltanorTextBox17.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox17.StripTabsFromClipboardText = True
        Me.TeltanorTextBox17.TabIndex = 32
        '
        'TeltanorTextBox18
        '
        Me.TeltanorTextBox18.AllowNegativeNumbers = False
        Me.TeltanorTextBox18.AssociateLabel = Nothing
        Me.TeltanorTextBox18.AssociateLabelAutoSize = False
        Me.TeltanorTextBox18.AssociateLabelHighlightOnFocus = False
        Me.TeltanorTextBox18.AssociateLabelPadding = 0
        Me.TeltanorTextBox18.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.TeltanorTextBox18.AssociateLabelText = Nothing
        Me.TeltanorTextBox18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox18.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox18.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox18.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox18.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.TeltanorTextBox18.Editable = True
        Me.TeltanorTextBox18.EnforceLowerCase = False
        Me.TeltanorTextBox18.EnforceNormalCase = False
        Me.TeltanorTextBox18.EnforceUpperCase = False
        Me.TeltanorTextBox18.HasAssociateLabel = False
        Me.TeltanorTextBox18.Location = New System.Drawing.Point(149, 310)
        Me.TeltanorTextBox18.MaxLength = 6
        Me.TeltanorTextBox18.MoneyPrecision = CType(2, Short)
        Me.TeltanorTextBox18.Name = "TeltanorTextBox18"
        Me.TeltanorTextBox18.Size = New System.Drawing.Size(66, 20)
        Me.TeltanorTextBox18.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox18.StripTabsFromClipboardText = True
        Me.TeltanorTextBox18.TabIndex = 31
        '
        'TeltanorTextBox19
        '
        Me.TeltanorTextBox19.AllowNegativeNumbers = False
        Me.TeltanorTextBox19.AssociateLabel = Nothing
        Me.TeltanorTextBox19.AssociateLabelAutoSize = False
        Me.TeltanorTextBox19.AssociateLabelHighlightOnFocus = False
        Me.TeltanorTextBox19.AssociateLabelPadding = 0
        Me.TeltanorTextBox19.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.TeltanorTextBox19.AssociateLabelText = Nothing
        Me.TeltanorTextBox19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox19.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox19.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox19.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox19.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.TeltanorTextBox19.Editable = True
        Me.TeltanorTextBox19.EnforceLowerCase = False
        Me.TeltanorTextBox19.EnforceNormalCase = False
        Me.TeltanorTextBox19.EnforceUpperCase = False
        Me.TeltanorTextBox19.HasAssociateLabel = False
        Me.TeltanorTextBox19.Location = New System.Drawing.Point(437, 284)
        Me.TeltanorTextBox19.MaxLength = 6
        Me.TeltanorTextBox19.MoneyPrecision = CType(2, Short)
        Me.TeltanorTextBox19.Name = "TeltanorTextBox19"
        Me.TeltanorTextBox19.Size = New System.Drawing.Size(66, 20)
        Me.TeltanorTextBox19.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox19.StripTabsFromClipboardText = True
        Me.TeltanorTextBox19.TabIndex = 30
        '
        'TeltanorTextBox20
        '
        Me.TeltanorTextBox20.AllowNegativeNumbers = False
        Me.TeltanorTextBox20.AssociateLabel = Nothing
        Me.TeltanorTextBox20.AssociateLabelAutoSize = False
        Me.TeltanorTextBox20.AssociateLabelHighlightOnFocus = False
        Me.TeltanorTextBox20.AssociateLabelPadding = 0
        Me.TeltanorTextBox20.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.TeltanorTextBox20.AssociateLabelText = Nothing
        Me.TeltanorTextBox20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox20.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox20.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox20.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox20.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.TeltanorTextBox20.Editable = True
        Me.TeltanorTextBox20.EnforceLowerCase = False
        Me.TeltanorTextBox20.EnforceNormalCase = False
        Me.TeltanorTextBox20.EnforceUpperCase = False
        Me.TeltanorTextBox20.HasAssociateLabel = False
        Me.TeltanorTextBox20.Location = New System.Drawing.Point(365, 284)
        Me.TeltanorTextBox20.MaxLength = 6
        Me.TeltanorTextBox20.MoneyPrecision = CType(2, Short)
        Me.TeltanorTextBox20.Name = "TeltanorTextBox20"
        Me.TeltanorTextBox20.Size = New System.Drawing.Size(66, 20)
        Me.TeltanorTextBox20.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox20.StripTabsFromClipboardText = True
        Me.TeltanorTextBox20.TabIndex = 29
        '
        'TeltanorTextBox21
        '
        Me.TeltanorTextBox21.AcceptsReturn = True
        Me.TeltanorTextBox21.AllowNegativeNumbers = False
        Me.TeltanorTextBox21.AssociateLabel = Nothing
        Me.TeltanorTextBox21.AssociateLabelAutoSize = False
        Me.TeltanorTextBox21.AssociateLabelHighlightOnFocus = False
        Me.TeltanorTextBox21.AssociateLabelPadding = 0
        Me.TeltanorTextBox21.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.TeltanorTextBox21.AssociateLabelText = Nothing
        Me.TeltanorTextBox21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox21.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox21.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox21.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox21.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.TeltanorTextBox21.Editable = True
        Me.TeltanorTextBox21.EnforceLowerCase = False
        Me.TeltanorTextBox21.EnforceNormalCase = False
        Me.TeltanorTextBox21.EnforceUpperCase = False
        Me.TeltanorTextBox21.HasAssociateLabel = False
        Me.TeltanorTextBox21.Location = New System.Drawing.Point(293, 284)
        Me.TeltanorTextBox21.MaxLength = 6
        Me.TeltanorTextBox21.MoneyPrecision = CType(2, Short)
        Me.TeltanorTextBox21.Name = "TeltanorTextBox21"
        Me.TeltanorTextBox21.Size = New System.Drawing.Size(66, 20)
        Me.TeltanorTextBox21.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox21.StripTabsFromClipboardText = True
        Me.TeltanorTextBox21.TabIndex = 28
        '
        'TeltanorTextBox22
        '
        Me.TeltanorTextBox22.AllowNegativeNumbers = False
        Me.TeltanorTextBox22.AssociateLabel = Nothing
        Me.TeltanorTextBox22.AssociateLabelAutoSize = False
        Me.TeltanorTextBox22.AssociateLabelHighlightOnFocus = False
        Me.TeltanorTextBox22.AssociateLabelPadding = 0
        Me.TeltanorTextBox22.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.TeltanorTextBox22.AssociateLabelText = Nothing
        Me.TeltanorTextBox22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox22.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox22.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox22.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox22.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.TeltanorTextBox22.Editable = True
        Me.TeltanorTextBox22.EnforceLowerCase = False
        Me.TeltanorTextBox22.EnforceNormalCase = False
        Me.TeltanorTextBox22.EnforceUpperCase = False
        Me.TeltanorTextBox22.HasAssociateLabel = False
        Me.TeltanorTextBox22.Location = New System.Drawing.Point(221, 284)
        Me.TeltanorTextBox22.MaxLength = 6
        Me.TeltanorTextBox22.MoneyPrecision = CType(2, Short)
        Me.TeltanorTextBox22.Name = "TeltanorTextBox22"
        Me.TeltanorTextBox22.Size = New System.Drawing.Size(66, 20)
        Me.TeltanorTextBox22.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox22.StripTabsFromClipboardText = True
        Me.TeltanorTextBox22.TabIndex = 27
        '
        'TeltanorTextBox23
        '
        Me.TeltanorTextBox23.AllowNegativeNumbers = False
        Me.TeltanorTextBox23.AssociateLabel = Nothing
        Me.TeltanorTextBox23.AssociateLabelAutoSize = False
        Me.TeltanorTextBox23.AssociateLabelHighlightOnFocus = False
        Me.TeltanorTextBox23.AssociateLabelPadding = 0
        Me.TeltanorTextBox23.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.TeltanorTextBox23.AssociateLabelText = Nothing
        Me.TeltanorTextBox23.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox23.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox23.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox23.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox23.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.TeltanorTextBox23.Editable = True
        Me.TeltanorTextBox23.EnforceLowerCase = False
        Me.TeltanorTextBox23.EnforceNormalCase = False
        Me.TeltanorTextBox23.EnforceUpperCase = False
        Me.TeltanorTextBox23.HasAssociateLabel = False
        Me.TeltanorTextBox23.Location = New System.Drawing.Point(149, 284)
        Me.TeltanorTextBox23.MaxLength = 6
        Me.TeltanorTextBox23.MoneyPrecision = CType(2, Short)
        Me.TeltanorTextBox23.Name = "TeltanorTextBox23"
        Me.TeltanorTextBox23.Size = New System.Drawing.Size(66, 20)
        Me.TeltanorTextBox23.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox23.StripTabsFromClipboardText = True
        Me.TeltanorTextBox23.TabIndex = 26
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(26, 280)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(26, 26)
        Me.Button3.TabIndex = 314
        Me.Button3.UseVisualStyleBackColor = True
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.AutoSize = True
        Me.TeltanorLabel3.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel3.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel3.Location = New System.Drawing.Point(90, 287)
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.Size = New System.Drawing.Size(55, 13)
        Me.TeltanorLabel3.TabIndex = 313
        Me.TeltanorLabel3.Text = "Job Code:"
        Me.TeltanorLabel3.WillDrawBorder = True
        '
        'TeltanorTextBox24
        '
        Me.TeltanorTextBox24.AllowNegativeNumbers = False
        Me.TeltanorTextBox24.AssociateLabel = Nothing
        Me.TeltanorTextBox24.AssociateLabelAutoSize = False
        Me.TeltanorTextBox24.AssociateLabelHighlightOnFocus = False
        Me.TeltanorTextBox24.AssociateLabelPadding = 0
        Me.TeltanorTextBox24.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.TeltanorTextBox24.AssociateLabelText = Nothing
        Me.TeltanorTextBox24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox24.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox24.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox24.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox24.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.TeltanorTextBox24.Editable = True
        Me.TeltanorTextBox24.EnforceLowerCase = False
        Me.TeltanorTextBox24.EnforceNormalCase = False
        Me.TeltanorTextBox24.EnforceUpperCase = False
        Me.TeltanorTextBox24.HasAssociateLabel = False
        Me.TeltanorTextBox24.Location = New System.Drawing.Point(437, 362)
        Me.TeltanorTextBox24.MaxLength = 6
        Me.TeltanorTextBox24.MoneyPrecision = CType(2, Short)
        Me.TeltanorTextBox24.Name = "TeltanorTextBox24"
        Me.TeltanorTextBox24.Size = New System.Drawing.Size(66, 20)
        Me.TeltanorTextBox24.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox24.StripTabsFromClipboardText = True
        Me.TeltanorTextBox24.TabIndex = 45
        '
        'TeltanorTextBox25
        '
        Me.TeltanorTextBox25.AllowNegativeNumbers = False
        Me.TeltanorTextBox25.AssociateLabel = Nothing
        Me.TeltanorTextBox25.AssociateLabelAutoSize = False
        Me.TeltanorTextBox25.AssociateLabelHighlightOnFocus = False
        Me.TeltanorTextBox25.AssociateLabelPadding = 0
        Me.TeltanorTextBox25.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.TeltanorTextBox25.AssociateLabelText = Nothing
        Me.TeltanorTextBox25.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox25.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox25.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox25.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox25.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.TeltanorTextBox25.Editable = True
        Me.TeltanorTextBox25.EnforceLowerCase = False
        Me.TeltanorTextBox25.EnforceNormalCase = False
        Me.TeltanorTextBox25.EnforceUpperCase = False
        Me.TeltanorTextBox25.HasAssociateLabel = False
        Me.TeltanorTextBox25.Location = New System.Drawing.Point(365, 362)
        Me.TeltanorTextBox25.MaxLength = 6
        Me.TeltanorTextBox25.MoneyPrecision = CType(2, Short)
        Me.TeltanorTextBox25.Name = "TeltanorTextBox25"
        Me.TeltanorTextBox25.Size = New System.Drawing.Size(66, 20)
        Me.TeltanorTextBox25.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox25.StripTabsFromClipboardText = True
        Me.TeltanorTextBox25.TabIndex = 44
        '
        'TeltanorTextBox26
        '
        Me.TeltanorTextBox26.AcceptsReturn = True
        Me.TeltanorTextBox26.AllowNegativeNumbers = False
        Me.TeltanorTextBox26.AssociateLabel = Nothing
        Me.TeltanorTextBox26.AssociateLabelAutoSize = False
        Me.TeltanorTextBox26.AssociateLabelHighlightOnFocus = False
        Me.TeltanorTextBox26.AssociateLabelPadding = 0
        Me.TeltanorTextBox26.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.TeltanorTextBox26.AssociateLabelText = Nothing
        Me.TeltanorTextBox26.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox26.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox26.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox26.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox26.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.TeltanorTextBox26.Editable = True
        Me.TeltanorTextBox26.EnforceLowerCase = False
        Me.TeltanorTextBox26.EnforceNormalCase = False
        Me.TeltanorTextBox26.EnforceUpperCase = False
        Me.TeltanorTextBox26.HasAssociateLabel = False
        Me.TeltanorTextBox26.Location = New System.Drawing.Point(293, 362)
        Me.TeltanorTextBox26.MaxLength = 6
        Me.TeltanorTextBox26.MoneyPrecision = CType(2, Short)
        Me.TeltanorTextBox26.Name = "TeltanorTextBox26"
        Me.TeltanorTextBox26.Size = New System.Drawing.Size(66, 20)
        Me.TeltanorTextBox26.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox26.StripTabsFromClipboardText = True
        Me.TeltanorTextBox26.TabIndex = 43
        '
        'TeltanorTextBox27
        '
        Me.TeltanorTextBox27.AllowNegativeNumbers = False
        Me.TeltanorTextBox27.AssociateLabel = Nothing
        Me.TeltanorTextBox27.AssociateLabelAutoSize = False
        Me.TeltanorTextBox27.AssociateLabelHighlightOnFocus = False
        Me.TeltanorTextBox27.AssociateLabelPadding = 0
        Me.TeltanorTextBox27.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.TeltanorTextBox27.AssociateLabelText = Nothing
        Me.TeltanorTextBox27.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox27.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox27.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox27.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox27.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.TeltanorTextBox27.Editable = True
        Me.TeltanorTextBox27.EnforceLowerCase = False
        Me.TeltanorTextBox27.EnforceNormalCase = False
        Me.TeltanorTextBox27.EnforceUpperCase = False
        Me.TeltanorTextBox27.HasAssociateLabel = False
        Me.TeltanorTextBox27.Location = New System.Drawing.Point(221, 362)
        Me.TeltanorTextBox27.MaxLength = 6
        Me.TeltanorTextBox27.MoneyPrecision = CType(2, Short)
        Me.TeltanorTextBox27.Name = "TeltanorTextBox27"
        Me.TeltanorTextBox27.Size = New System.Drawing.Size(66, 20)
        Me.TeltanorTextBox27.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox27.StripTabsFromClipboardText = True
        Me.TeltanorTextBox27.TabIndex = 42
        '
        'TeltanorTextBox28
        '
        Me.TeltanorTextBox28.AllowNegativeNumbers = False
        Me.TeltanorTextBox28.AssociateLabel = Nothing
        Me.TeltanorTextBox28.AssociateLabelAutoSize = False
        Me.TeltanorTextBox28.AssociateLabelHighlightOnFocus = False
        Me.TeltanorTextBox28.AssociateLabelPadding = 0
        Me.TeltanorTextBox28.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.TeltanorTextBox28.AssociateLabelText = Nothing
        Me.TeltanorTextBox28.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox28.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox28.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox28.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox28.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.TeltanorTextBox28.Editable = True
        Me.TeltanorTextBox28.EnforceLowerCase = False
        Me.TeltanorTextBox28.EnforceNormalCase = False
        Me.TeltanorTextBox28.EnforceUpperCase = False
        Me.TeltanorTextBox28.HasAssociateLabel = False
        Me.TeltanorTextBox28.Location = New System.Drawing.Point(149, 362)
        Me.TeltanorTextBox28.MaxLength = 6
        Me.TeltanorTextBox28.MoneyPrecision = CType(2, Short)
        Me.TeltanorTextBox28.Name = "TeltanorTextBox28"
        Me.TeltanorTextBox28.Size = New System.Drawing.Size(66, 20)
        Me.TeltanorTextBox28.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox28.StripTabsFromClipboardText = True
        Me.TeltanorTextBox28.TabIndex = 41
        '
        'TeltanorTextBox29
        '
        Me.TeltanorTextBox29.AllowNegativeNumbers = False
        Me.TeltanorTextBox29.AssociateLabel = Nothing
        Me.TeltanorTextBox29.AssociateLabelAutoSize = False
        Me.TeltanorTextBox29.AssociateLabelHighlightOnFocus = False
        Me.TeltanorTextBox29.AssociateLabelPadding = 0
        Me.TeltanorTextBox29.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.TeltanorTextBox29.AssociateLabelText = Nothing
        Me.TeltanorTextBox29.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox29.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox29.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox29.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox29.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.TeltanorTextBox29.Editable = True
        Me.TeltanorTextBox29.EnforceLowerCase = False
        Me.TeltanorTextBox29.EnforceNormalCase = False
        Me.TeltanorTextBox29.EnforceUpperCase = False
        Me.TeltanorTextBox29.HasAssociateLabel = False
        Me.TeltanorTextBox29.Location = New System.Drawing.Point(437, 336)
        Me.TeltanorTextBox29.MaxLength = 6
        Me.TeltanorTextBox29.MoneyPrecision = CType(2, Short)
        Me.TeltanorTextBox29.Name = "TeltanorTextBox29"
        Me.TeltanorTextBox29.Size = New System.Drawing.Size(66, 20)
        Me.TeltanorTextBox29.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox29.StripTabsFromClipboardText = True
        Me.TeltanorTextBox29.TabIndex = 40
        '
        'TeltanorTextBox30
        '
        Me.TeltanorTextBox30.AllowNegativeNumbers = False
        Me.TeltanorTextBox30.AssociateLabel = Nothing
        Me.TeltanorTextBox30.AssociateLabelAutoSize = False
        Me.TeltanorTextBox30.AssociateLabelHighlightOnFocus = False
        Me.TeltanorTextBox30.AssociateLabelPadding = 0
        Me.TeltanorTextBox30.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.TeltanorTextBox30.AssociateLabelText = Nothing
        Me.TeltanorTextBox30.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox30.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox30.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox30.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox30.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.TeltanorTextBox30.Editable = True
        Me.TeltanorTextBox30.EnforceLowerCase = False
        Me.TeltanorTextBox30.EnforceNormalCase = False
        Me.TeltanorTextBox30.EnforceUpperCase = False
        Me.TeltanorTextBox30.HasAssociateLabel = False
        Me.TeltanorTextBox30.Location = New System.Drawing.Point(365, 336)
        Me.TeltanorTextBox30.MaxLength = 6
        Me.TeltanorTextBox30.MoneyPrecision = CType(2, Short)
        Me.TeltanorTextBox30.Name = "TeltanorTextBox30"
        Me.TeltanorTextBox30.Size = New System.Drawing.Size(66, 20)
        Me.TeltanorTextBox30.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox30.StripTabsFromClipboardText = True
        Me.TeltanorTextBox30.TabIndex = 39
        '
        'TeltanorTextBox31
        '
        Me.TeltanorTextBox31.AcceptsReturn = True
        Me.TeltanorTextBox31.AllowNegativeNumbers = False
        Me.TeltanorTextBox31.AssociateLabel = Nothing
        Me.TeltanorTextBox31.AssociateLabelAutoSize = False
        Me.TeltanorTextBox31.AssociateLabelHighlightOnFocus = False
        Me.TeltanorTextBox31.AssociateLabelPadding = 0
        Me.TeltanorTextBox31.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.TeltanorTextBox31.AssociateLabelText = Nothing
        Me.TeltanorTextBox31.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox31.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox31.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox31.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox31.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.TeltanorTextBox31.Editable = True
        Me.TeltanorTextBox31.EnforceLowerCase = False
        Me.TeltanorTextBox31.EnforceNormalCase = False
        Me.TeltanorTextBox31.EnforceUpperCase = False
        Me.TeltanorTextBox31.HasAssociateLabel = False
        Me.TeltanorTextBox31.Location = New System.Drawing.Point(293, 336)
        Me.TeltanorTextBox31.MaxLength = 6
        Me.TeltanorTextBox31.MoneyPrecision = CType(2, Short)
        Me.TeltanorTextBox31.Name = "TeltanorTextBox31"
        Me.TeltanorTextBox31.Size = New System.Drawing.Size(66, 20)
        Me.TeltanorTextBox31.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox31.StripTabsFromClipboardText = True
        Me.TeltanorTextBox31.TabIndex = 38
        '
        'TeltanorTextBox32
        '
        Me.TeltanorTextBox32.AllowNegativeNumbers = False
        Me.TeltanorTextBox32.AssociateLabel = Nothing
        Me.TeltanorTextBox32.AssociateLabelAutoSize = False
        Me.TeltanorTextBox32.AssociateLabelHighlightOnFocus = False
        Me.TeltanorTextBox32.AssociateLabelPadding = 0
        Me.TeltanorTextBox32.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.TeltanorTextBox32.AssociateLabelText = Nothing
        Me.TeltanorTextBox32.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox32.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox32.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox32.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox32.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.TeltanorTextBox32.Editable = True
        Me.TeltanorTextBox32.EnforceLowerCase = False
        Me.TeltanorTextBox32.EnforceNormalCase = False
        Me.TeltanorTextBox32.EnforceUpperCase = False
        Me.TeltanorTextBox32.HasAssociateLabel = False
        Me.TeltanorTextBox32.Location = New System.Drawing.Point(221, 336)
        Me.TeltanorTextBox32.MaxLength = 6
        Me.TeltanorTextBox32.MoneyPrecision = CType(2, Short)
        Me.TeltanorTextBox32.Name = "TeltanorTextBox32"
        Me.TeltanorTextBox32.Size = New System.Drawing.Size(66, 20)
        Me.TeltanorTextBox32.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox32.StripTabsFromClipboardText = True
        Me.TeltanorTextBox32.TabIndex = 37
        '
        'TeltanorTextBox33
        '
        Me.TeltanorTextBox33.AllowNegativeNumbers = False
        Me.TeltanorTextBox33.AssociateLabel = Nothing
        Me.TeltanorTextBox33.AssociateLabelAutoSize = False
        Me.TeltanorTextBox33.AssociateLabelHighlightOnFocus = False
        Me.TeltanorTextBox33.AssociateLabelPadding = 0
        Me.TeltanorTextBox33.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.TeltanorTextBox33.AssociateLabelText = Nothing
        Me.TeltanorTextBox33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox33.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox33.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox33.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox33.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.TeltanorTextBox33.Editable = True
        Me.TeltanorTextBox33.EnforceLowerCase = False
        Me.TeltanorTextBox33.EnforceNormalCase = False
        Me.TeltanorTextBox33.EnforceUpperCase = False
        Me.TeltanorTextBox33.HasAssociateLabel = False
        Me.TeltanorTextBox33.Location = New System.Drawing.Point(149, 336)
        Me.TeltanorTextBox33.MaxLength = 6
        Me.TeltanorTextBox33.MoneyPrecision = CType(2, Short)
        Me.TeltanorTextBox33.Name = "TeltanorTextBox33"
        Me.TeltanorTextBox33.Size = New System.Drawing.Size(66, 20)
        Me.TeltanorTextBox33.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox33.StripTabsFromClipboardText = True
        Me.TeltanorTextBox33.TabIndex = 36
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(26, 332)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(26, 26)
        Me.Button4.TabIndex = 302
        Me.Button4.UseVisualStyleBackColor = True
        '
        'TeltanorTextBox34
        '
        Me.TeltanorTextBox34.AllowNegativeNumbers = False
        Me.TeltanorTextBox34.AssociateLabel = Nothing
        Me.TeltanorTextBox34.AssociateLabelAutoSize = False
        Me.TeltanorTextBox34.AssociateLabelHighlightOnFocus = False
        Me.TeltanorTextBox34.AssociateLabelPadding = 0
        Me.TeltanorTextBox34.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.TeltanorTextBox34.AssociateLabelText = Nothing
        Me.TeltanorTextBox34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox34.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox34.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox34.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox34.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.TeltanorTextBox34.Editable = True
        Me.TeltanorTextBox34.EnforceLowerCase = False
        Me.TeltanorTextBox34.EnforceNormalCase = False
        Me.TeltanorTextBox34.EnforceUpperCase = False
        Me.TeltanorTextBox34.HasAssociateLabel = False
        Me.TeltanorTextBox34.Location = New System.Drawing.Point(473, 220)
        Me.TeltanorTextBox34.MaxLength = 2
        Me.TeltanorTextBox34.MoneyPrecision = CType(2, Short)
        Me.TeltanorTextBox34.Name = "TeltanorTextBox34"
        Me.TeltanorTextBox34.Size = New System.Drawing.Size(30, 20)
        Me.TeltanorTextBox34.StripTabsAndNewlinesFromClipboardText = False
        Me.TeltanorTextBox34.StripTabsFromClipboardText = True
        Me.TeltanorTextBox34.TabIndex = 15
        '
        'TeltanorTextBox35
        '
        Me.TeltanorTextBox35.AllowNegativeNumbers = False
        Me.TeltanorTextBox35.AssociateLabel = Nothing
        Me.TeltanorTextBox35.AssociateLabelAutoSize = False
        Me.TeltanorTextBox35.AssociateLabelHighlightOnFocus = False
        Me.TeltanorTextBox35.AssociateLabelPadding = 0
        Me.TeltanorTextBox35.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.TeltanorTextBox35.AssociateLabelText = Nothing
        Me.TeltanorTextBox35.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox35.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TeltanorTextBox35.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TeltanorTextBox35.ChangeBackColorOnFocus = True
        Me.TeltanorTextBox35.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.TeltanorTextBox35.Editable = True
        Me.TeltanorTextBox35.EnforceLowerCase = False
        Me.TeltanorTextBox35.EnforceNormalCase = False
        Me.TeltanorTextBox35.EnforceUpperCase = False
        Me.TeltanorTextBox35.HasAssociateLabel = False
        Me.TeltanorTextBox35.Location = New System.Drawing.Point(437, 220)
        Me.TeltanorTextBox35.MaxLength = 2
    End Sub

End Class
