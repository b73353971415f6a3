Partial Class ucPAY833
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.qcmbReportSummary.GrowOnGotFocus = False
        Me.qcmbReportSummary.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.[Default]
        Me.qcmbReportSummary.HasAssociateLabel = False
        Me.qcmbReportSummary.IsMasterFile = False
        Me.qcmbReportSummary.Location = New System.Drawing.Point(374, 91)
        Me.qcmbReportSummary.Name = "qcmbReportSummary"
        Me.qcmbReportSummary.Size = New System.Drawing.Size(54, 21)
        Me.qcmbReportSummary.TabIndex = 4
        '
        'TeltanorLabel42
        '
        Me.TeltanorLabel42.AutoSize = True
        Me.TeltanorLabel42.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel42.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel42.BorderWidth = 1.3!
        Me.TeltanorLabel42.Location = New System.Drawing.Point(397, 200)
        Me.TeltanorLabel42.Name = "TeltanorLabel42"
        Me.TeltanorLabel42.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel42.Size = New System.Drawing.Size(94, 13)
        Me.TeltanorLabel42.TabIndex = 202
        Me.TeltanorLabel42.Text = "Terminated Cutoff:"
        Me.TeltanorLabel42.WillDrawBorder = True
        '
        'qcmbDistSummary
        '
        Me.qcmbDistSummary.AssociateLabel = Nothing
        Me.qcmbDistSummary.AssociateLabelAutoSize = False
        Me.qcmbDistSummary.AssociateLabelHighlightOnFocus = False
        Me.qcmbDistSummary.AssociateLabelPadding = 0
        Me.qcmbDistSummary.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbDistSummary.AssociateLabelText = Nothing
        Me.qcmbDistSummary.BackColor = System.Drawing.Color.White
        Me.qcmbDistSummary.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbDistSummary.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbDistSummary.Editable = True
        Me.qcmbDistSummary.FormattingEnabled = True
        Me.qcmbDistSummary.GrowOnGotFocus = False
        Me.qcmbDistSummary.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.[Default]
        Me.qcmbDistSummary.HasAssociateLabel = False
        Me.qcmbDistSummary.IsMasterFile = False
        Me.qcmbDistSummary.Location = New System.Drawing.Point(152, 91)
        Me.qcmbDistSummary.Name = "qcmbDistSummary"
        Me.qcmbDistSummary.Size = New System.Drawing.Size(54, 21)
        Me.qcmbDistSummary.TabIndex = 3
        '
        'TeltanorLabel12
        '
        Me.TeltanorLabel12.AutoSize = True
        Me.TeltanorLabel12.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel12.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel12.BorderWidth = 1.3!
        Me.TeltanorLabel12.Location = New System.Drawing.Point(64, 67)
        Me.TeltanorLabel12.Name = "TeltanorLabel12"
        Me.TeltanorLabel12.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel12.Size = New System.Drawing.Size(82, 13)
        Me.TeltanorLabel12.TabIndex = 186
        Me.TeltanorLabel12.Text = "Summary Level:"
        Me.TeltanorLabel12.WillDrawBorder = True
        '
        'TeltanorLabel13
        '
        Me.TeltanorLabel13.AutoSize = True
        Me.TeltanorLabel13.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel13.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel13.BorderWidth = 1.3!
        Me.TeltanorLabel13.Location = New System.Drawing.Point(21, 121)
        Me.TeltanorLabel13.Name = "TeltanorLabel13"
        Me.TeltanorLabel13.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel13.Size = New System.Drawing.Size(125, 13)
        Me.TeltanorLabel13.TabIndex = 188
        Me.TeltanorLabel13.Text = "One Employee per Page:"
        Me.TeltanorLabel13.WillDrawBorder = True
        '
        'TeltanorLabel18
        '
        Me.TeltanorLabel18.AutoSize = True
        Me.TeltanorLabel18.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel18.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel18.BorderWidth = 1.3!
        Me.TeltanorLabel18.Location = New System.Drawing.Point(58, 94)
        Me.TeltanorLabel18.Name = "TeltanorLabel18"
        Me.TeltanorLabel18.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel18.Size = New System.Drawing.Size(88, 13)
        Me.TeltanorLabel18.TabIndex = 198
        Me.TeltanorLabel18.Text = "District Summary:"
        Me.TeltanorLabel18.WillDrawBorder = True
        '
        'qcmbNewPage
        '
        Me.qcmbNewPage.AssociateLabel = Nothing
        Me.qcmbNewPage.AssociateLabelAutoSize = False
        Me.qcmbNewPage.AssociateLabelHighlightOnFocus = False
        Me.qcmbNewPage.AssociateLabelPadding = 0
        Me.qcmbNewPage.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbNewPage.AssociateLabelText = Nothing
        Me.qcmbNewPage.BackColor = System.Drawing.Color.White
        Me.qcmbNewPage.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbNewPage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbNewPage.Editable = True
        Me.qcmbNewPage.FormattingEnabled = True
        Me.qcmbNewPage.GrowOnGotFocus = False
        Me.qcmbNewPage.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.[Default]
        Me.qcmbNewPage.HasAssociateLabel = False
        Me.qcmbNewPage.IsMasterFile = False
        Me.qcmbNewPage.Location = New System.Drawing.Point(152, 118)
        Me.qcmbNewPage.Name = "qcmbNewPage"
        Me.qcmbNewPage.Size = New System.Drawing.Size(54, 21)
        Me.qcmbNewPage.TabIndex = 5
        '
        'qcmbDistrict
        '
        Me.qcmbDistrict.AssociateLabel = Nothing
        Me.qcmbDistrict.AssociateLabelAutoSize = False
        Me.qcmbDistrict.AssociateLabelHighlightOnFocus = False
        Me.qcmbDistrict.AssociateLabelPadding = 0
        Me.qcmbDistrict.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbDistrict.AssociateLabelText = Nothing
        Me.qcmbDistrict.BackColor = System.Drawing.Color.White
        Me.qcmbDistrict.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbDistrict.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbDistrict.Editable = True
        Me.qcmbDistrict.FormattingEnabled = True
        Me.qcmbDistrict.GrowOnGotFocus = False
        Me.qcmbDistrict.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.Height
        Me.qcmbDistrict.HasAssociateLabel = False
        Me.qcmbDistrict.IsMasterFile = False
        Me.qcmbDistrict.Location = New System.Drawing.Point(152, 37)
        Me.qcmbDistrict.Name = "qcmbDistrict"
        Me.qcmbDistrict.Size = New System.Drawing.Size(241, 21)
        Me.qcmbDistrict.Sorted = True
        Me.qcmbDistrict.TabIndex = 1
        '
        'qcmbSummaryLevel
        '
        Me.qcmbSummaryLevel.AssociateLabel = Nothing
        Me.qcmbSummaryLevel.AssociateLabelAutoSize = False
        Me.qcmbSummaryLevel.AssociateLabelHighlightOnFocus = False
        Me.qcmbSummaryLevel.AssociateLabelPadding = 0
        Me.qcmbSummaryLevel.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbSummaryLevel.AssociateLabelText = Nothing
        Me.qcmbSummaryLevel.BackColor = System.Drawing.Color.White
        Me.qcmbSummaryLevel.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSummaryLevel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSummaryLevel.Editable = True
        Me.qcmbSummaryLevel.FormattingEnabled = True
        Me.qcmbSummaryLevel.GrowOnGotFocus = False
        Me.qcmbSummaryLevel.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.[Default]
        Me.qcmbSummaryLevel.HasAssociateLabel = False
        Me.qcmbSummaryLevel.IsMasterFile = False
        Me.qcmbSummaryLevel.Location = New System.Drawing.Point(152, 64)
        Me.qcmbSummaryLevel.Name = "qcmbSummaryLevel"
        Me.qcmbSummaryLevel.Size = New System.Drawing.Size(114, 21)
        Me.qcmbSummaryLevel.TabIndex = 2
        '
        'qtxtBxRpTitle
        '
        Me.qtxtBxRpTitle.AllowNegativeNumbers = False
        Me.qtxtBxRpTitle.AssociateLabel = Nothing
        Me.qtxtBxRpTitle.AssociateLabelAutoSize = False
        Me.qtxtBxRpTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxRpTitle.AssociateLabelPadding = 0
        Me.qtxtBxRpTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBxRpTitle.AssociateLabelText = Nothing
        Me.qtxtBxRpTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxRpTitle.ChangeBackColorOnFocus = True
        Me.qtxtBxRpTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtBxRpTitle.Editable = True
        Me.qtxtBxRpTitle.EnforceLowerCase = False
        Me.qtxtBxRpTitle.EnforceNormalCase = False
        Me.qtxtBxRpTitle.EnforceUpperCase = False
        Me.qtxtBxRpTitle.HasAssociateLabel = False
        Me.qtxtBxRpTitle.Location = New System.Drawing.Point(152, 11)
        Me.qtxtBxRpTitle.MaxLength = 30
        Me.qtxtBxRpTitle.MoneyPrecision = 2
        Me.qtxtBxRpTitle.Name = "qtxtBxRpTitle"
        Me.qtxtBxRpTitle.Size = New System.Drawing.Size(460, 20)
        Me.qtxtBxRpTitle.TabIndex = 0
        '
        'TeltanorLabel6
        '
        Me.TeltanorLabel6.AutoSize = True
        Me.TeltanorLabel6.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel6.BorderWidth = 1.3!
        Me.TeltanorLabel6.Location = New System.Drawing.Point(66, 175)
        Me.TeltanorLabel6.Name = "TeltanorLabel6"
        Me.TeltanorLabel6.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.Size = New System.Drawing.Size(83, 13)
        Me.TeltanorLabel6.TabIndex = 184
        Me.TeltanorLabel6.Text = "Cancelled Warr:"
        Me.TeltanorLabel6.WillDrawBorder = True
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.AutoSize = True
        Me.TeltanorLabel3.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel3.BorderWidth = 1.3!
        Me.TeltanorLabel3.Location = New System.Drawing.Point(86, 41)
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.Size = New System.Drawing.Size(60, 13)
        Me.TeltanorLabel3.TabIndex = 174
        Me.TeltanorLabel3.Text = "For District:"
        Me.TeltanorLabel3.WillDrawBorder = True
        '
        'qcmbCancelledWarr
        '
        Me.qcmbCancelledWarr.AssociateLabel = Nothing
        Me.qcmbCancelledWarr.AssociateLabelAutoSize = False
        Me.qcmbCancelledWarr.AssociateLabelHighlightOnFocus = False
        Me.qcmbCancelledWarr.AssociateLabelPadding = 0
        Me.qcmbCancelledWarr.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbCancelledWarr.AssociateLabelText = Nothing
        Me.qcmbCancelledWarr.BackColor = System.Drawing.Color.White
        Me.qcmbCancelledWarr.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbCancelledWarr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbCancelledWarr.Editable = True
        Me.qcmbCancelledWarr.FormattingEnabled = True
        Me.qcmbCancelledWarr.GrowOnGotFocus = False
        Me.qcmbCancelledWarr.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.[Default]
        Me.qcmbCancelledWarr.HasAssociateLabel = False
        Me.qcmbCancelledWarr.IsMasterFile = False
        Me.qcmbCancelledWarr.Location = New System.Drawing.Point(152, 172)
        Me.qcmbCancelledWarr.Name = "qcmbCancelledWarr"
        Me.qcmbCancelledWarr.Size = New System.Drawing.Size(129, 21)
        Me.qcmbCancelledWarr.TabIndex = 9
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = True
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = 1.3!
        Me.TeltanorLabel2.Location = New System.Drawing.Point(93, 322)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(53, 13)
        Me.TeltanorLabel2.TabIndex = 116
        Me.TeltanorLabel2.Text = "Pay Code"
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'TeltanorLabel10
        '
        Me.TeltanorLabel10.AutoSize = True
        Me.TeltanorLabel10.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel10.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel10.BorderWidth = 1.3!
        Me.TeltanorLabel10.Location = New System.Drawing.Point(311, 121)
        Me.TeltanorLabel10.Name = "TeltanorLabel10"
        Me.TeltanorLabel10.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel10.Size = New System.Drawing.Size(57, 13)
        Me.TeltanorLabel10.TabIndex = 74
        Me.TeltanorLabel10.Text = "Date Paid:"
        Me.TeltanorLabel10.WillDrawBorder = True
        '
        'qtxtPayCode5
        '
        Me.qtxtPayCode5.AllowNegativeNumbers = False
        Me.qtxtPayCode5.AssociateLabel = Nothing
        Me.qtxtPayCode5.AssociateLabelAutoSize = False
        Me.qtxtPayCode5.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode5.AssociateLabelPadding = 0
        Me.qtxtPayCode5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPayCode5.AssociateLabelText = Nothing
        Me.qtxtPayCode5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayCode5.ChangeBackColorOnFocus = True
        Me.qtxtPayCode5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPayCode5.Editable = True
        Me.qtxtPayCode5.EnforceLowerCase = False
        Me.qtxtPayCode5.EnforceNormalCase = False
        Me.qtxtPayCode5.EnforceUpperCase = False
        Me.qtxtPayCode5.HasAssociateLabel = False
        Me.qtxtPayCode5.Location = New System.Drawing.Point(296, 319)
        Me.qtxtPayCode5.MaxLength = 2
        Me.qtxtPayCode5.MoneyPrecision = 2
        Me.qtxtPayCode5.Name = "qtxtPayCode5"
        Me.qtxtPayCode5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPayCode5.TabIndex = 37
        '
        'TeltanorLabel22
        '
        Me.TeltanorLabel22.AutoSize = True
        Me.TeltanorLabel22.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel22.BorderWidth = 1.3!
        Me.TeltanorLabel22.Location = New System.Drawing.Point(81, 14)
        Me.TeltanorLabel22.Name = "TeltanorLabel22"
        Me.TeltanorLabel22.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.Size = New System.Drawing.Size(62, 13)
        Me.TeltanorLabel22.TabIndex = 57
        Me.TeltanorLabel22.Text = "Report Title"
        Me.TeltanorLabel22.WillDrawBorder = True
        '
        'qtxtPayCode4
        '
        Me.qtxtPayCode4.AllowNegativeNumbers = False
        Me.qtxtPayCode4.AssociateLabel = Nothing
        Me.qtxtPayCode4.AssociateLabelAutoSize = False
        Me.qtxtPayCode4.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode4.AssociateLabelPadding = 0
        Me.qtxtPayCode4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPayCode4.AssociateLabelText = Nothing
        Me.qtxtPayCode4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayCode4.ChangeBackColorOnFocus = True
        Me.qtxtPayCode4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPayCode4.Editable = True
        Me.qtxtPayCode4.EnforceLowerCase = False
        Me.qtxtPayCode4.EnforceNormalCase = False
        Me.qtxtPayCode4.EnforceUpperCase = False
        Me.qtxtPayCode4.HasAssociateLabel = False
        Me.qtxtPayCode4.Location = New System.Drawing.Point(260, 319)
        Me.qtxtPayCode4.MaxLength = 2
        Me.qtxtPayCode4.MoneyPrecision = 2
        Me.qtxtPayCode4.Name = "qtxtPayCode4"
        Me.qtxtPayCode4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPayCode4.TabIndex = 36
        '
        'qcmbInclTerminated
        '
        Me.qcmbInclTerminated.AssociateLabel = Nothing
        Me.qcmbInclTerminated.AssociateLabelAutoSize = False
        Me.qcmbInclTerminated.AssociateLabelHighlightOnFocus = False
        Me.qcmbInclTerminated.AssociateLabelPadding = 0
        Me.qcmbInclTerminated.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbInclTerminated.AssociateLabelText = Nothing
        Me.qcmbInclTerminated.BackColor = System.Drawing.Color.White
        Me.qcmbInclTerminated.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbInclTerminated.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbInclTerminated.Editable = True
        Me.qcmbInclTerminated.FormattingEnabled = True
        Me.qcmbInclTerminated.GrowOnGotFocus = False
        Me.qcmbInclTerminated.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.[Default]
        Me.qcmbInclTerminated.HasAssociateLabel = False
        Me.qcmbInclTerminated.IsMasterFile = False
        Me.qcmbInclTerminated.Location = New System.Drawing.Point(152, 199)
        Me.qcmbInclTerminated.Name = "qcmbInclTerminated"
        Me.qcmbInclTerminated.Size = New System.Drawing.Size(149, 21)
        Me.qcmbInclTerminated.TabIndex = 10
        '
        'qtxtPayCode3
        '
        Me.qtxtPayCode3.AcceptsReturn = True
        Me.qtxtPayCode3.AllowNegativeNumbers = False
        Me.qtxtPayCode3.AssociateLabel = Nothing
        Me.qtxtPayCode3.AssociateLabelAutoSize = False
        Me.qtxtPayCode3.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode3.AssociateLabelPadding = 0
        Me.qtxtPayCode3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPayCode3.AssociateLabelText = Nothing
        Me.qtxtPayCode3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayCode3.ChangeBackColorOnFocus = True
        Me.qtxtPayCode3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPayCode3.Editable = True
        Me.qtxtPayCode3.EnforceLowerCase = False
        Me.qtxtPayCode3.EnforceNormalCase = False
        Me.qtxtPayCode3.EnforceUpperCase = False
        Me.qtxtPayCode3.HasAssociateLabel = False
        Me.qtxtPayCode3.Location = New System.Drawing.Point(224, 319)
        Me.qtxtPayCode3.MaxLength = 2
        Me.qtxtPayCode3.MoneyPrecision = 2
        Me.qtxtPayCode3.Name = "qtxtPayCode3"
        Me.qtxtPayCode3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPayCode3.TabIndex = 35
        '
        'qtxtPayCode2
        '
        Me.qtxtPayCode2.AllowNegativeNumbers = False
        Me.qtxtPayCode2.AssociateLabel = Nothing
        Me.qtxtPayCode2.AssociateLabelAutoSize = False
        Me.qtxtPayCode2.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode2.AssociateLabelPadding = 0
        Me.qtxtPayCode2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPayCode2.AssociateLabelText = Nothing
        Me.qtxtPayCode2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayCode2.ChangeBackColorOnFocus = True
        Me.qtxtPayCode2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPayCode2.Editable = True
        Me.qtxtPayCode2.EnforceLowerCase = False
        Me.qtxtPayCode2.EnforceNormalCase = False
        Me.qtxtPayCode2.EnforceUpperCase = False
        Me.qtxtPayCode2.HasAssociateLabel = False
        Me.qtxtPayCode2.Location = New System.Drawing.Point(188, 319)
        Me.qtxtPayCode2.MaxLength = 2
        Me.qtxtPayCode2.MoneyPrecision = 2
        Me.qtxtPayCode2.Name = "qtxtPayCode2"
        Me.qtxtPayCode2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPayCode2.TabIndex = 34
        '
        'qtxtPayCode1
        '
        Me.qtxtPayCode1.AllowNegativeNumbers = False
        Me.qtxtPayCode1.AssociateLabel = Nothing
        Me.qtxtPayCode1.AssociateLabelAutoSize = False
        Me.qtxtPayCode1.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode1.AssociateLabelPadding = 0
        Me.qtxtPayCode1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPayCode1.AssociateLabelText = Nothing
        Me.qtxtPayCode1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayCode1.ChangeBackColorOnFocus = True
        Me.qtxtPayCode1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPayCode1.Editable = True
        Me.qtxtPayCode1.EnforceLowerCase = False
        Me.qtxtPayCode1.EnforceNormalCase = False
        Me.qtxtPayCode1.EnforceUpperCase = False
        Me.qtxtPayCode1.HasAssociateLabel = False
        Me.qtxtPayCode1.Location = New System.Drawing.Point(152, 319)
        Me.qtxtPayCode1.MaxLength = 2
        Me.qtxtPayCode1.MoneyPrecision = 2
        Me.qtxtPayCode1.Name = "qtxtPayCode1"
        Me.qtxtPayCode1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPayCode1.TabIndex = 33
        '
        'qtxtPayLocation1
        '
        Me.qtxtPayLocation1.AllowNegativeNumbers = False
        Me.qtxtPayLocation1.AssociateLabel = Nothing
        Me.qtxtPayLocation1.AssociateLabelAutoSize = False
        Me.qtxtPayLocation1.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayLocation1.AssociateLabelPadding = 0
        Me.qtxtPayLocation1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPayLocation1.AssociateLabelText = Nothing
        Me.qtxtPayLocation1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayLocation1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayLocation1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayLocation1.ChangeBackColorOnFocus = True
        Me.qtxtPayLocation1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPayLocation1.Editable = True
        Me.qtxtPayLocation1.EnforceLowerCase = False
        Me.qtxtPayLocation1.EnforceNormalCase = False
        Me.qtxtPayLocation1.EnforceUpperCase = False
        Me.qtxtPayLocation1.HasAssociateLabel = False
        Me.qtxtPayLocation1.Location = New System.Drawing.Point(152, 414)
        Me.qtxtPayLocation1.MaxLength = 4
        Me.qtxtPayLocation1.MoneyPrecision = 2
        Me.qtxtPayLocation1.Name = "qtxtPayLocation1"
        Me.qtxtPayLocation1.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayLocation1.TabIndex = 63
        '
        'qbttnPayCode
        '
        Me.qbttnPayCode.Location = New System.Drawing.Point(37, 314)
        Me.qbttnPayCode.Name = "qbttnPayCode"
        Me.qbttnPayCode.Size = New System.Drawing.Size(26, 26)
        Me.qbttnPayCode.TabIndex = 117
        Me.qbttnPayCode.TabStop = False
        Me.qbttnPayCode.UseVisualStyleBackColor = True
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(77, 418)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(69, 13)
        Me.TeltanorLabel1.TabIndex = 114
        Me.TeltanorLabel1.Text = "Pay Location"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'qtxtPayLocation2
        '
        Me.qtxtPayLocation2.AllowNegativeNumbers = False
        Me.qtxtPayLocation2.AssociateLabel = Nothing
        Me.qtxtPayLocation2.AssociateLabelAutoSize = False
        Me.qtxtPayLocation2.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayLocation2.AssociateLabelPadding = 0
        Me.qtxtPayLocation2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPayLocation2.AssociateLabelText = Nothing
        Me.qtxtPayLocation2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayLocation2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayLocation2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayLocation2.ChangeBackColorOnFocus = True
        Me.qtxtPayLocation2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPayLocation2.Editable = True
        Me.qtxtPayLocation2.EnforceLowerCase = False
        Me.qtxtPayLocation2.EnforceNormalCase = False
        Me.qtxtPayLocation2.EnforceUpperCase = False
        Me.qtxtPayLocation2.HasAssociateLabel = False
        Me.qtxtPayLocation2.Location = New System.Drawing.Point(196, 414)
        Me.qtxtPayLocation2.MaxLength = 4
        Me.qtxtPayLocation2.MoneyPrecision = 2
        Me.qtxtPayLocation2.Name = "qtxtPayLocation2"
        Me.qtxtPayLocation2.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayLocation2.TabIndex = 64
        '
        'qbttnPayLocation
        '
        Me.qbttnPayLocation.Location = New System.Drawing.Point(37, 410)
        Me.qbttnPayLocation.Name = "qbttnPayLocation"
        Me.qbttnPayLocation.Size = New System.Drawing.Size(26, 26)
        Me.qbttnPayLocation.TabIndex = 115
        Me.qbttnPayLocation.TabStop = False
        Me.qbttnPayLocation.UseVisualStyleBackColor = True
        '
        'qdateDatePaidFrom
        '
        Me.qdateDatePaidFrom.AssociateLabel = Nothing
        Me.qdateDatePaidFrom.AssociateLabelAutoSize = False
        Me.qdateDatePaidFrom.AssociateLabelHighlightOnFocus = False
        Me.qdateDatePaidFrom.AssociateLabelPadding = 0
        Me.qdateDatePaidFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qdateDatePaidFrom.AssociateLabelText = Nothing
        Me.qdateDatePaidFrom.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateDatePaidFrom.ChangeBackColorOnFocus = True
        Me.qdateDatePaidFrom.CustomFormat = "MM/dd/yyyy"
        Me.qdateDatePaidFrom.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.Restore
        Me.qdateDatePaidFrom.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.DateOnly
        Me.qdateDatePaidFrom.Editable = True
        Me.qdateDatePaidFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateDatePaidFrom.HasAssociateLabel = False
        Me.qdateDatePaidFrom.Location = New System.Drawing.Point(375, 119)
        Me.qdateDatePaidFrom.Name = "qdateDatePaidFrom"
        Me.qdateDatePaidFrom.Size = New System.Drawing.Size(98, 20)
        Me.qdateDatePaidFrom.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.NothingText
        Me.qdateDatePaidFrom.TabIndex = 6
        Me.qdateDatePaidFrom.TabStop = False
        Me.qdateDatePaidFrom.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'qtxtPayLocation3
        '
        Me.qtxtPayLocation3.AcceptsReturn = True
        Me.qtxtPayLocation3.AllowNegativeNumbers = False
        Me.qtxtPayLocation3.AssociateLabel = Nothing
        Me.qtxtPayLocation3.AssociateLabelAutoSize = False
        Me.qtxtPayLocation3.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayLocation3.AssociateLabelPadding = 0
        Me.qtxtPayLocation3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPayLocation3.AssociateLabelText = Nothing
        Me.qtxtPayLocation3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayLocation3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayLocation3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayLocation3.ChangeBackColorOnFocus = True
        Me.qtxtPayLocation3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPayLocation3.Editable = True
        Me.qtxtPayLocation3.EnforceLowerCase = False
        Me.qtxtPayLocation3.EnforceNormalCase = False
        Me.qtxtPayLocation3.EnforceUpperCase = False
        Me.qtxtPayLocation3.HasAssociateLabel = False
        Me.qtxtPayLocation3.Location = New System.Drawing.Point(240, 414)
        Me.qtxtPayLocation3.MaxLength = 4
        Me.qtxtPayLocation3.MoneyPrecision = 2
        Me.qtxtPayLocation3.Name = "qtxtPayLocation3"
        Me.qtxtPayLocation3.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayLocation3.TabIndex = 65
        '
        'qtxtPayLocation5
        '
        Me.qtxtPayLocation5.AllowNegativeNumbers = False
        Me.qtxtPayLocation5.AssociateLabel = Nothing
        Me.qtxtPayLocation5.AssociateLabelAutoSize = False
        Me.qtxtPayLocation5.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayLocation5.AssociateLabelPadding = 0
        Me.qtxtPayLocation5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPayLocation5.AssociateLabelText = Nothing
        Me.qtxtPayLocation5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayLocation5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayLocation5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayLocation5.ChangeBackColorOnFocus = True
        Me.qtxtPayLocation5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPayLocation5.Editable = True
        Me.qtxtPayLocation5.EnforceLowerCase = False
        Me.qtxtPayLocation5.EnforceNormalCase = False
        Me.qtxtPayLocation5.EnforceUpperCase = False
        Me.qtxtPayLocation5.HasAssociateLabel = False
        Me.qtxtPayLocation5.Location = New System.Drawing.Point(328, 414)
        Me.qtxtPayLocation5.MaxLength = 4
        Me.qtxtPayLocation5.MoneyPrecision = 2
        Me.qtxtPayLocation5.Name = "qtxtPayLocation5"
        Me.qtxtPayLocation5.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayLocation5.TabIndex = 67
        '
        'qdateDatePaidTo
        '
        Me.qdateDatePaidTo.AssociateLabel = Nothing
        Me.qdateDatePaidTo.AssociateLabelAutoSize = False
        Me.qdateDatePaidTo.AssociateLabelHighlightOnFocus = False
        Me.qdateDatePaidTo.AssociateLabelPadding = 0
        Me.qdateDatePaidTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qdateDatePaidTo.AssociateLabelText = Nothing
        Me.qdateDatePaidTo.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateDatePaidTo.ChangeBackColorOnFocus = True
        Me.qdateDatePaidTo.CustomFormat = "MM/dd/yyyy"
        Me.qdateDatePaidTo.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.Restore
        Me.qdateDatePaidTo.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.DateOnly
        Me.qdateDatePaidTo.Editable = True
        Me.qdateDatePaidTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateDatePaidTo.HasAssociateLabel = False
        Me.qdateDatePaidTo.Location = New System.Drawing.Point(497, 118)
        Me.qdateDatePaidTo.Name = "qdateDatePaidTo"
        Me.qdateDatePaidTo.Size = New System.Drawing.Size(94, 20)
        Me.qdateDatePaidTo.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.NothingText
        Me.qdateDatePaidTo.TabIndex = 7
        Me.qdateDatePaidTo.TabStop = False
        Me.qdateDatePaidTo.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'TeltanorLabel9
        '
        Me.TeltanorLabel9.AutoSize = True
        Me.TeltanorLabel9.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel9.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel9.BorderWidth = 1.3!
        Me.TeltanorLabel9.Location = New System.Drawing.Point(479, 122)
        Me.TeltanorLabel9.Name = "TeltanorLabel9"
        Me.TeltanorLabel9.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel9.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel9.TabIndex = 72
        Me.TeltanorLabel9.Text = "-"
        Me.TeltanorLabel9.WillDrawBorder = True
        '
        'qtxtPayLocation4
        '
        Me.qtxtPayLocation4.AllowNegativeNumbers = False
        Me.qtxtPayLocation4.AssociateLabel = Nothing
        Me.qtxtPayLocation4.AssociateLabelAutoSize = False
        Me.qtxtPayLocation4.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayLocation4.AssociateLabelPadding = 0
        Me.qtxtPayLocation4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPayLocation4.AssociateLabelText = Nothing
        Me.qtxtPayLocation4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayLocation4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayLocation4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayLocation4.ChangeBackColorOnFocus = True
        Me.qtxtPayLocation4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPayLocation4.Editable = True
        Me.qtxtPayLocation4.EnforceLowerCase = False
        Me.qtxtPayLocation4.EnforceNormalCase = False
        Me.qtxtPayLocation4.EnforceUpperCase = False
        Me.qtxtPayLocation4.HasAssociateLabel = False
        Me.qtxtPayLocation4.Location = New System.Drawing.Point(284, 414)
        Me.qtxtPayLocation4.MaxLength = 4
        Me.qtxtPayLocation4.MoneyPrecision = 2
        Me.qtxtPayLocation4.Name = "qtxtPayLocation4"
        Me.qtxtPayLocation4.Size = New System.Drawing.Size(38, 20)
        Me.qtxtPayLocation4.TabIndex = 66
        '
        'TeltanorLabel25
        '
        Me.TeltanorLabel25.AutoSize = True
        Me.TeltanorLabel25.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel25.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel25.BorderWidth = 1.3!
        Me.TeltanorLabel25.Location = New System.Drawing.Point(74, 148)
        Me.TeltanorLabel25.Name = "TeltanorLabel25"
        Me.TeltanorLabel25.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel25.Size = New System.Drawing.Size(72, 13)
        Me.TeltanorLabel25.TabIndex = 50
        Me.TeltanorLabel25.Text = "Record Type:"
        Me.TeltanorLabel25.WillDrawBorder = True
        '
        'qcmbRecordType
        '
        Me.qcmbRecordType.AssociateLabel = Nothing
        Me.qcmbRecordType.AssociateLabelAutoSize = False
        Me.qcmbRecordType.AssociateLabelHighlightOnFocus = False
        Me.qcmbRecordType.AssociateLabelPadding = 0
        Me.qcmbRecordType.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbRecordType.AssociateLabelText = Nothing
        Me.qcmbRecordType.BackColor = System.Drawing.Color.White
        Me.qcmbRecordType.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbRecordType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbRecordType.Editable = True
        Me.qcmbRecordType.FormattingEnabled = True
        Me.qcmbRecordType.GrowOnGotFocus = False
        Me.qcmbRecordType.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.[Default]
        Me.qcmbRecordType.HasAssociateLabel = False
        Me.qcmbRecordType.IsMasterFile = False
        Me.qcmbRecordType.Location = New System.Drawing.Point(152, 145)
        Me.qcmbRecordType.Name = "qcmbRecordType"
        Me.qcmbRecordType.Size = New System.Drawing.Size(114, 21)
        Me.qcmbRecordType.TabIndex = 8
        '
        'TeltanorLabel26
        '
        Me.TeltanorLabel26.AutoSize = True
        Me.TeltanorLabel26.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel26.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel26.BorderWidth = 1.3!
        Me.TeltanorLabel26.Location = New System.Drawing.Point(47, 202)
        Me.TeltanorLabel26.Name = "TeltanorLabel26"
        Me.TeltanorLabel26.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel26.Size = New System.Drawing.Size(98, 13)
        Me.TeltanorLabel26.TabIndex = 53
        Me.TeltanorLabel26.Text = "Include Terminated"
        Me.TeltanorLabel26.WillDrawBorder = True
        '
        'tabSSN
        '
        Me.tabSSN.Controls.Add(Me.lblBoiler)
        Me.tabSSN.Controls.Add(Me.QssLabel11)
        Me.tabSSN.Controls.Add(Me.qcmbSSNDi10)
        Me.tabSSN.Controls.Add(Me.qcmbSSNDi9)
        Me.tabSSN.Controls.Add(Me.qcmbSSNDi8)
        Me.tabSSN.Controls.Add(Me.qcmbSSNDi7)
        Me.tabSSN.Controls.Add(Me.qcmbSSNDi6)
        Me.tabSSN.Controls.Add(Me.qcmbSSNDi5)
        Me.tabSSN.Controls.Add(Me.qcmbSSNDi4)
        Me.tabSSN.Controls.Add(Me.qcmbSSNDi3)
        Me.tabSSN.Controls.Add(Me.qcmbSSNDi2)
        Me.tabSSN.Controls.Add(Me.qcmbSSNDi1)
        Me.tabSSN.Controls.Add(Me.TeltanorLabel8)
        Me.tabSSN.Controls.Add(Me.mskSSN10)
        Me.tabSSN.Controls.Add(Me.mskSSN9)
        Me.tabSSN.Controls.Add(Me.mskSSN8)
        Me.tabSSN.Controls.Add(Me.mskSSN7)
        Me.tabSSN.Controls.Add(Me.mskSSN6)
        Me.tabSSN.Controls.Add(Me.mskSSN5)
        Me.tabSSN.Controls.Add(Me.mskSSN4)
        Me.tabSSN.Controls.Add(Me.mskSSN3)
        Me.tabSSN.Controls.Add(Me.mskSSN2)
        Me.tabSSN.Controls.Add(Me.mskSSN1)
        Me.tabSSN.Location = New System.Drawing.Point(4, 22)
        Me.tabSSN.Name = "tabSSN"
        Me.tabSSN.Padding = New System.Windows.Forms.Padding(3)
        Me.tabSSN.Size = New System.Drawing.Size(727, 451)
        Me.tabSSN.TabIndex = 3
        Me.tabSSN.Text = "Select Employees"
        Me.tabSSN.UseVisualStyleBackColor = True
        '
        'qcmbSSNDi10
        '
        Me.qcmbSSNDi10.AssociateLabel = Nothing
        Me.qcmbSSNDi10.AssociateLabelAutoSize = False
        Me.qcmbSSNDi10.AssociateLabelHighlightOnFocus = False
        Me.qcmbSSNDi10.AssociateLabelPadding = 0
        Me.qcmbSSNDi10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbSSNDi10.AssociateLabelText = Nothing
        Me.qcmbSSNDi10.BackColor = System.Drawing.Color.White
        Me.qcmbSSNDi10.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSSNDi10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSSNDi10.Editable = True
        Me.qcmbSSNDi10.FormattingEnabled = True
        Me.qcmbSSNDi10.GrowOnGotFocus = False
        Me.qcmbSSNDi10.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.Height
        Me.qcmbSSNDi10.HasAssociateLabel = False
        Me.qcmbSSNDi10.IsMasterFile = False
        Me.qcmbSSNDi10.Location = New System.Drawing.Point(590, 70)
        Me.qcmbSSNDi10.Name = "qcmbSSNDi10"
        Me.qcmbSSNDi10.Size = New System.Drawing.Size(40, 21)
        Me.qcmbSSNDi10.Sorted = True
        Me.qcmbSSNDi10.TabIndex = 18
        '
        'qcmbSSNDi9
        '
        Me.qcmbSSNDi9.AssociateLabel = Nothing
        Me.qcmbSSNDi9.AssociateLabelAutoSize = False
        Me.qcmbSSNDi9.AssociateLabelHighlightOnFocus = False
        Me.qcmbSSNDi9.AssociateLabelPadding = 0
        Me.qcmbSSNDi9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbSSNDi9.AssociateLabelText = Nothing
        Me.qcmbSSNDi9.BackColor = System.Drawing.Color.White
        Me.qcmbSSNDi9.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSSNDi9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSSNDi9.Editable = True
        Me.qcmbSSNDi9.FormattingEnabled = True
        Me.qcmbSSNDi9.GrowOnGotFocus = False
        Me.qcmbSSNDi9.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.Height
        Me.qcmbSSNDi9.HasAssociateLabel = False
        Me.qcmbSSNDi9.IsMasterFile = False
        Me.qcmbSSNDi9.Location = New System.Drawing.Point(444, 70)
        Me.qcmbSSNDi9.Name = "qcmbSSNDi9"
        Me.qcmbSSNDi9.Size = New System.Drawing.Size(40, 21)
        Me.qcmbSSNDi9.Sorted = True
        Me.qcmbSSNDi9.TabIndex = 16
        '
        'qcmbSSNDi8
        '
        Me.qcmbSSNDi8.AssociateLabel = Nothing
        Me.qcmbSSNDi8.AssociateLabelAutoSize = False
        Me.qcmbSSNDi8.AssociateLabelHighlightOnFocus = False
        Me.qcmbSSNDi8.AssociateLabelPadding = 0
        Me.qcmbSSNDi8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbSSNDi8.AssociateLabelText = Nothing
        Me.qcmbSSNDi8.BackColor = System.Drawing.Color.White
        Me.qcmbSSNDi8.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSSNDi8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSSNDi8.Editable = True
        Me.qcmbSSNDi8.FormattingEnabled = True
        Me.qcmbSSNDi8.GrowOnGotFocus = False
        Me.qcmbSSNDi8.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.Height
        Me.qcmbSSNDi8.HasAssociateLabel = False
        Me.qcmbSSNDi8.IsMasterFile = False
        Me.qcmbSSNDi8.Location = New System.Drawing.Point(299, 70)
        Me.qcmbSSNDi8.Name = "qcmbSSNDi8"
        Me.qcmbSSNDi8.Size = New System.Drawing.Size(40, 21)
        Me.qcmbSSNDi8.Sorted = True
        Me.qcmbSSNDi8.TabIndex = 14
        '
        'qcmbSSNDi7
        '
        Me.qcmbSSNDi7.AssociateLabel = Nothing
        Me.qcmbSSNDi7.AssociateLabelAutoSize = False
        Me.qcmbSSNDi7.AssociateLabelHighlightOnFocus = False
        Me.qcmbSSNDi7.AssociateLabelPadding = 0
        Me.qcmbSSNDi7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbSSNDi7.AssociateLabelText = Nothing
        Me.qcmbSSNDi7.BackColor = System.Drawing.Color.White
        Me.qcmbSSNDi7.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSSNDi7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSSNDi7.Editable = True
        Me.qcmbSSNDi7.FormattingEnabled = True
        Me.qcmbSSNDi7.GrowOnGotFocus = False
        Me.qcmbSSNDi7.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.Height
        Me.qcmbSSNDi7.HasAssociateLabel = False
        Me.qcmbSSNDi7.IsMasterFile = False
        Me.qcmbSSNDi7.Location = New System.Drawing.Point(154, 70)
        Me.qcmbSSNDi7.Name = "qcmbSSNDi7"
        Me.qcmbSSNDi7.Size = New System.Drawing.Size(40, 21)
        Me.qcmbSSNDi7.Sorted = True
        Me.qcmbSSNDi7.TabIndex = 12
        '
        'qcmbSSNDi6
        '
        Me.qcmbSSNDi6.AssociateLabel = Nothing
        Me.qcmbSSNDi6.AssociateLabelAutoSize = False
        Me.qcmbSSNDi6.AssociateLabelHighlightOnFocus = False
        Me.qcmbSSNDi6.AssociateLabelPadding = 0
        Me.qcmbSSNDi6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbSSNDi6.AssociateLabelText = Nothing
        Me.qcmbSSNDi6.BackColor = System.Drawing.Color.White
        Me.qcmbSSNDi6.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSSNDi6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSSNDi6.Editable = True
        Me.qcmbSSNDi6.FormattingEnabled = True
        Me.qcmbSSNDi6.GrowOnGotFocus = False
        Me.qcmbSSNDi6.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.Height
        Me.qcmbSSNDi6.HasAssociateLabel = False
        Me.qcmbSSNDi6.IsMasterFile = False
        Me.qcmbSSNDi6.Location = New System.Drawing.Point(6, 70)
        Me.qcmbSSNDi6.Name = "qcmbSSNDi6"
        Me.qcmbSSNDi6.Size = New System.Drawing.Size(40, 21)
        Me.qcmbSSNDi6.Sorted = True
        Me.qcmbSSNDi6.TabIndex = 10
        '
        'qcmbSSNDi5
        '
        Me.qcmbSSNDi5.AssociateLabel = Nothing
        Me.qcmbSSNDi5.AssociateLabelAutoSize = False
        Me.qcmbSSNDi5.AssociateLabelHighlightOnFocus = False
        Me.qcmbSSNDi5.AssociateLabelPadding = 0
        Me.qcmbSSNDi5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbSSNDi5.AssociateLabelText = Nothing
        Me.qcmbSSNDi5.BackColor = System.Drawing.Color.White
        Me.qcmbSSNDi5.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSSNDi5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSSNDi5.Editable = True
        Me.qcmbSSNDi5.FormattingEnabled = True
        Me.qcmbSSNDi5.GrowOnGotFocus = False
        Me.qcmbSSNDi5.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.Height
        Me.qcmbSSNDi5.HasAssociateLabel = False
        Me.qcmbSSNDi5.IsMasterFile = False
        Me.qcmbSSNDi5.Location = New System.Drawing.Point(590, 43)
        Me.qcmbSSNDi5.Name = "qcmbSSNDi5"
        Me.qcmbSSNDi5.Size = New System.Drawing.Size(40, 21)
        Me.qcmbSSNDi5.Sorted = True
        Me.qcmbSSNDi5.TabIndex = 8
        '
        'qcmbSSNDi4
        '
        Me.qcmbSSNDi4.AssociateLabel = Nothing
        Me.qcmbSSNDi4.AssociateLabelAutoSize = False
        Me.qcmbSSNDi4.AssociateLabelHighlightOnFocus = False
        Me.qcmbSSNDi4.AssociateLabelPadding = 0
        Me.qcmbSSNDi4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbSSNDi4.AssociateLabelText = Nothing
        Me.qcmbSSNDi4.BackColor = System.Drawing.Color.White
        Me.qcmbSSNDi4.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSSNDi4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSSNDi4.Editable = True
        Me.qcmbSSNDi4.FormattingEnabled = True
        Me.qcmbSSNDi4.GrowOnGotFocus = False
    End Sub

End Class
