Partial Public Class ucReprint
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.TeltanorLabel22.WillDrawBorder = True
        '
        'TeltanorLabel21
        '
        Me.TeltanorLabel21.AutoSize = True
        Me.TeltanorLabel21.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel21.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel21.BorderWidth = 1.3!
        Me.TeltanorLabel21.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.TeltanorLabel21.Location = New System.Drawing.Point(222, 25)
        Me.TeltanorLabel21.Name = "TeltanorLabel21"
        Me.TeltanorLabel21.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel21.Size = New System.Drawing.Size(75, 13)
        Me.TeltanorLabel21.TabIndex = 76
        Me.TeltanorLabel21.Text = "(0 - 9999 = All)"
        Me.TeltanorLabel21.WillDrawBorder = True
        '
        'qtxtBxSer615T
        '
        Me.qtxtBxSer615T.AllowNegativeNumbers = False
        Me.qtxtBxSer615T.AssociateLabel = Nothing
        Me.qtxtBxSer615T.AssociateLabelAutoSize = False
        Me.qtxtBxSer615T.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxSer615T.AssociateLabelPadding = 0
        Me.qtxtBxSer615T.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NotSet
        Me.qtxtBxSer615T.AssociateLabelText = Nothing
        Me.qtxtBxSer615T.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxSer615T.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxSer615T.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxSer615T.ChangeBackColorOnFocus = True
        Me.qtxtBxSer615T.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numbers
        Me.qtxtBxSer615T.Editable = True
        Me.qtxtBxSer615T.EnforceLowerCase = False
        Me.qtxtBxSer615T.EnforceNormalCase = False
        Me.qtxtBxSer615T.EnforceUpperCase = False
        Me.qtxtBxSer615T.HasAssociateLabel = False
        Me.qtxtBxSer615T.Location = New System.Drawing.Point(390, 22)
        Me.qtxtBxSer615T.MaxLength = 4
        Me.qtxtBxSer615T.MoneyPrecision = 2
        Me.qtxtBxSer615T.Name = "qtxtBxSer615T"
        Me.qtxtBxSer615T.Size = New System.Drawing.Size(39, 20)
        Me.qtxtBxSer615T.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxSer615T.StripTabsFromClipboardText = True
        Me.qtxtBxSer615T.TabIndex = 75
        '
        'TeltanorLabel20
        '
        Me.TeltanorLabel20.AutoSize = True
        Me.TeltanorLabel20.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel20.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel20.BorderWidth = 1.3!
        Me.TeltanorLabel20.Location = New System.Drawing.Point(369, 25)
        Me.TeltanorLabel20.Name = "TeltanorLabel20"
        Me.TeltanorLabel20.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel20.Size = New System.Drawing.Size(20, 13)
        Me.TeltanorLabel20.TabIndex = 74
        Me.TeltanorLabel20.Text = "To"
        Me.TeltanorLabel20.WillDrawBorder = True
        '
        'qtxtBxSer615F
        '
        Me.qtxtBxSer615F.AllowNegativeNumbers = False
        Me.qtxtBxSer615F.AssociateLabel = Nothing
        Me.qtxtBxSer615F.AssociateLabelAutoSize = False
        Me.qtxtBxSer615F.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxSer615F.AssociateLabelPadding = 0
        Me.qtxtBxSer615F.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NotSet
        Me.qtxtBxSer615F.AssociateLabelText = Nothing
        Me.qtxtBxSer615F.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxSer615F.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxSer615F.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxSer615F.ChangeBackColorOnFocus = True
        Me.qtxtBxSer615F.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numbers
        Me.qtxtBxSer615F.Editable = True
        Me.qtxtBxSer615F.EnforceLowerCase = False
        Me.qtxtBxSer615F.EnforceNormalCase = False
        Me.qtxtBxSer615F.EnforceUpperCase = False
        Me.qtxtBxSer615F.HasAssociateLabel = False
        Me.qtxtBxSer615F.Location = New System.Drawing.Point(171, 22)
        Me.qtxtBxSer615F.MaxLength = 4
        Me.qtxtBxSer615F.MoneyPrecision = 2
        Me.qtxtBxSer615F.Name = "qtxtBxSer615F"
        Me.qtxtBxSer615F.Size = New System.Drawing.Size(39, 20)
        Me.qtxtBxSer615F.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxSer615F.StripTabsFromClipboardText = True
        Me.qtxtBxSer615F.TabIndex = 73
        '
        'TeltanorLabel19
        '
        Me.TeltanorLabel19.AutoSize = True
        Me.TeltanorLabel19.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel19.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel19.BorderWidth = 1.3!
        Me.TeltanorLabel19.Location = New System.Drawing.Point(141, 25)
        Me.TeltanorLabel19.Name = "TeltanorLabel19"
        Me.TeltanorLabel19.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel19.Size = New System.Drawing.Size(30, 13)
        Me.TeltanorLabel19.TabIndex = 3
        Me.TeltanorLabel19.Text = "From"
        Me.TeltanorLabel19.WillDrawBorder = True
        '
        'TeltanorLabel13
        '
        Me.TeltanorLabel13.AutoSize = True
        Me.TeltanorLabel13.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel13.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel13.BorderWidth = 1.3!
        Me.TeltanorLabel13.Location = New System.Drawing.Point(15, 25)
        Me.TeltanorLabel13.Name = "TeltanorLabel13"
        Me.TeltanorLabel13.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel13.Size = New System.Drawing.Size(90, 13)
        Me.TeltanorLabel13.TabIndex = 0
        Me.TeltanorLabel13.Text = "Vol-Ded Numbers"
        Me.TeltanorLabel13.WillDrawBorder = True
        '
        'qcmbBx322_30
        '
        Me.qcmbBx322_30.AssociateLabel = Nothing
        Me.qcmbBx322_30.AssociateLabelAutoSize = False
        Me.qcmbBx322_30.AssociateLabelHighlightOnFocus = False
        Me.qcmbBx322_30.AssociateLabelPadding = 0
        Me.qcmbBx322_30.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NotSet
        Me.qcmbBx322_30.AssociateLabelText = Nothing
        Me.qcmbBx322_30.BackColor = System.Drawing.Color.White
        Me.qcmbBx322_30.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBx322_30.Editable = True
        Me.qcmbBx322_30.FormattingEnabled = True
        Me.qcmbBx322_30.GrowOnGotFocus = False
        Me.qcmbBx322_30.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrow
        Me.qcmbBx322_30.HasAssociateLabel = False
        Me.qcmbBx322_30.IsMasterFile = False
        Me.qcmbBx322_30.Items.AddRange(New Object() {"Select", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24"})
        Me.qcmbBx322_30.Location = New System.Drawing.Point(463, 303)
        Me.qcmbBx322_30.MaxDropDownItems = 25
        Me.qcmbBx322_30.Name = "qcmbBx322_30"
        Me.qcmbBx322_30.Size = New System.Drawing.Size(64, 21)
        Me.qcmbBx322_30.TabIndex = 61
        '
        'qcmbBx322_28
        '
        Me.qcmbBx322_28.AssociateLabel = Nothing
        Me.qcmbBx322_28.AssociateLabelAutoSize = False
        Me.qcmbBx322_28.AssociateLabelHighlightOnFocus = False
        Me.qcmbBx322_28.AssociateLabelPadding = 0
        Me.qcmbBx322_28.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NotSet
        Me.qcmbBx322_28.AssociateLabelText = Nothing
        Me.qcmbBx322_28.BackColor = System.Drawing.Color.White
        Me.qcmbBx322_28.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBx322_28.Editable = True
        Me.qcmbBx322_28.FormattingEnabled = True
        Me.qcmbBx322_28.GrowOnGotFocus = False
        Me.qcmbBx322_28.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrow
        Me.qcmbBx322_28.HasAssociateLabel = False
        Me.qcmbBx322_28.IsMasterFile = False
        Me.qcmbBx322_28.Items.AddRange(New Object() {"Select", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24"})
        Me.qcmbBx322_28.Location = New System.Drawing.Point(111, 303)
        Me.qcmbBx322_28.MaxDropDownItems = 25
        Me.qcmbBx322_28.Name = "qcmbBx322_28"
        Me.qcmbBx322_28.Size = New System.Drawing.Size(64, 21)
        Me.qcmbBx322_28.TabIndex = 59
        '
        'TeltanorLabel14
        '
        Me.TeltanorLabel14.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel14.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel14.BorderWidth = 1.3!
        Me.TeltanorLabel14.Location = New System.Drawing.Point(357, 306)
        Me.TeltanorLabel14.Name = "TeltanorLabel14"
        Me.TeltanorLabel14.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel14.Size = New System.Drawing.Size(100, 13)
        Me.TeltanorLabel14.TabIndex = 67
        Me.TeltanorLabel14.Text = "STRS (O)"
        Me.TeltanorLabel14.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.TeltanorLabel14.WillDrawBorder = True
        '
        'TeltanorLabel15
        '
        Me.TeltanorLabel15.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel15.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel15.BorderWidth = 1.3!
        Me.TeltanorLabel15.Location = New System.Drawing.Point(5, 306)
        Me.TeltanorLabel15.Name = "TeltanorLabel15"
        Me.TeltanorLabel15.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel15.Size = New System.Drawing.Size(100, 13)
        Me.TeltanorLabel15.TabIndex = 66
        Me.TeltanorLabel15.Text = "STRS (C)"
        Me.TeltanorLabel15.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.TeltanorLabel15.WillDrawBorder = True
        '
        'qcmbBx322_29
        '
        Me.qcmbBx322_29.AssociateLabel = Nothing
        Me.qcmbBx322_29.AssociateLabelAutoSize = False
        Me.qcmbBx322_29.AssociateLabelHighlightOnFocus = False
        Me.qcmbBx322_29.AssociateLabelPadding = 0
        Me.qcmbBx322_29.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NotSet
        Me.qcmbBx322_29.AssociateLabelText = Nothing
        Me.qcmbBx322_29.BackColor = System.Drawing.Color.White
        Me.qcmbBx322_29.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBx322_29.Editable = True
        Me.qcmbBx322_29.FormattingEnabled = True
        Me.qcmbBx322_29.GrowOnGotFocus = False
        Me.qcmbBx322_29.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrow
        Me.qcmbBx322_29.HasAssociateLabel = False
        Me.qcmbBx322_29.IsMasterFile = False
        Me.qcmbBx322_29.Items.AddRange(New Object() {"Select", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24"})
        Me.qcmbBx322_29.Location = New System.Drawing.Point(287, 303)
        Me.qcmbBx322_29.MaxDropDownItems = 25
        Me.qcmbBx322_29.Name = "qcmbBx322_29"
        Me.qcmbBx322_29.Size = New System.Drawing.Size(64, 21)
        Me.qcmbBx322_29.TabIndex = 60
        '
        'qcmbBx322_27
        '
        Me.qcmbBx322_27.AssociateLabel = Nothing
        Me.qcmbBx322_27.AssociateLabelAutoSize = False
        Me.qcmbBx322_27.AssociateLabelHighlightOnFocus = False
        Me.qcmbBx322_27.AssociateLabelPadding = 0
        Me.qcmbBx322_27.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NotSet
        Me.qcmbBx322_27.AssociateLabelText = Nothing
        Me.qcmbBx322_27.BackColor = System.Drawing.Color.White
        Me.qcmbBx322_27.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBx322_27.Editable = True
        Me.qcmbBx322_27.FormattingEnabled = True
        Me.qcmbBx322_27.GrowOnGotFocus = False
        Me.qcmbBx322_27.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrow
        Me.qcmbBx322_27.HasAssociateLabel = False
        Me.qcmbBx322_27.IsMasterFile = False
        Me.qcmbBx322_27.Items.AddRange(New Object() {"Select", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24"})
        Me.qcmbBx322_27.Location = New System.Drawing.Point(463, 276)
        Me.qcmbBx322_27.MaxDropDownItems = 25
        Me.qcmbBx322_27.Name = "qcmbBx322_27"
        Me.qcmbBx322_27.Size = New System.Drawing.Size(64, 21)
        Me.qcmbBx322_27.TabIndex = 58
        '
        'TeltanorLabel16
        '
        Me.TeltanorLabel16.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel16.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel16.BorderWidth = 1.3!
        Me.TeltanorLabel16.Location = New System.Drawing.Point(181, 306)
        Me.TeltanorLabel16.Name = "TeltanorLabel16"
        Me.TeltanorLabel16.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel16.Size = New System.Drawing.Size(100, 13)
        Me.TeltanorLabel16.TabIndex = 65
        Me.TeltanorLabel16.Text = "STRS (P)"
        Me.TeltanorLabel16.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.TeltanorLabel16.WillDrawBorder = True
        '
        'TeltanorLabel17
        '
        Me.TeltanorLabel17.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel17.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel17.BorderWidth = 1.3!
        Me.TeltanorLabel17.Location = New System.Drawing.Point(357, 279)
        Me.TeltanorLabel17.Name = "TeltanorLabel17"
        Me.TeltanorLabel17.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel17.Size = New System.Drawing.Size(100, 13)
        Me.TeltanorLabel17.TabIndex = 64
        Me.TeltanorLabel17.Text = "PERS (O)"
        Me.TeltanorLabel17.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.TeltanorLabel17.WillDrawBorder = True
        '
        'qcmbBx322_26
        '
        Me.qcmbBx322_26.AssociateLabel = Nothing
        Me.qcmbBx322_26.AssociateLabelAutoSize = False
        Me.qcmbBx322_26.AssociateLabelHighlightOnFocus = False
        Me.qcmbBx322_26.AssociateLabelPadding = 0
        Me.qcmbBx322_26.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NotSet
        Me.qcmbBx322_26.AssociateLabelText = Nothing
        Me.qcmbBx322_26.BackColor = System.Drawing.Color.White
        Me.qcmbBx322_26.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBx322_26.Editable = True
        Me.qcmbBx322_26.FormattingEnabled = True
        Me.qcmbBx322_26.GrowOnGotFocus = False
        Me.qcmbBx322_26.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrow
        Me.qcmbBx322_26.HasAssociateLabel = False
        Me.qcmbBx322_26.IsMasterFile = False
        Me.qcmbBx322_26.Items.AddRange(New Object() {"Select", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24"})
        Me.qcmbBx322_26.Location = New System.Drawing.Point(287, 276)
        Me.qcmbBx322_26.MaxDropDownItems = 25
        Me.qcmbBx322_26.Name = "qcmbBx322_26"
        Me.qcmbBx322_26.Size = New System.Drawing.Size(64, 21)
        Me.qcmbBx322_26.TabIndex = 57
        '
        'TeltanorLabel23
        '
        Me.TeltanorLabel23.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel23.BorderWidth = 1.3!
        Me.TeltanorLabel23.Location = New System.Drawing.Point(181, 279)
        Me.TeltanorLabel23.Name = "TeltanorLabel23"
        Me.TeltanorLabel23.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.Size = New System.Drawing.Size(100, 13)
        Me.TeltanorLabel23.TabIndex = 63
        Me.TeltanorLabel23.Text = "PERS (P)"
        Me.TeltanorLabel23.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.TeltanorLabel23.WillDrawBorder = True
        '
        'qcmbBx322_25
        '
        Me.qcmbBx322_25.AssociateLabel = Nothing
        Me.qcmbBx322_25.AssociateLabelAutoSize = False
        Me.qcmbBx322_25.AssociateLabelHighlightOnFocus = False
        Me.qcmbBx322_25.AssociateLabelPadding = 0
        Me.qcmbBx322_25.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NotSet
        Me.qcmbBx322_25.AssociateLabelText = Nothing
        Me.qcmbBx322_25.BackColor = System.Drawing.Color.White
        Me.qcmbBx322_25.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBx322_25.Editable = True
        Me.qcmbBx322_25.FormattingEnabled = True
        Me.qcmbBx322_25.GrowOnGotFocus = False
        Me.qcmbBx322_25.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrow
        Me.qcmbBx322_25.HasAssociateLabel = False
        Me.qcmbBx322_25.IsMasterFile = False
        Me.qcmbBx322_25.Items.AddRange(New Object() {"Select", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24"})
        Me.qcmbBx322_25.Location = New System.Drawing.Point(111, 276)
        Me.qcmbBx322_25.MaxDropDownItems = 25
        Me.qcmbBx322_25.Name = "qcmbBx322_25"
        Me.qcmbBx322_25.Size = New System.Drawing.Size(64, 21)
        Me.qcmbBx322_25.TabIndex = 56
        '
        'TeltanorLabel24
        '
        Me.TeltanorLabel24.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel24.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel24.BorderWidth = 1.3!
        Me.TeltanorLabel24.Location = New System.Drawing.Point(5, 279)
        Me.TeltanorLabel24.Name = "TeltanorLabel24"
        Me.TeltanorLabel24.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel24.Size = New System.Drawing.Size(100, 13)
        Me.TeltanorLabel24.TabIndex = 62
        Me.TeltanorLabel24.Text = " PERS (C)"
        Me.TeltanorLabel24.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.TeltanorLabel24.WillDrawBorder = True
        '
        'qcmbBx322_24
        '
        Me.qcmbBx322_24.AssociateLabel = Nothing
        Me.qcmbBx322_24.AssociateLabelAutoSize = False
        Me.qcmbBx322_24.AssociateLabelHighlightOnFocus = False
        Me.qcmbBx322_24.AssociateLabelPadding = 0
        Me.qcmbBx322_24.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NotSet
        Me.qcmbBx322_24.AssociateLabelText = Nothing
        Me.qcmbBx322_24.BackColor = System.Drawing.Color.White
        Me.qcmbBx322_24.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBx322_24.Editable = True
        Me.qcmbBx322_24.FormattingEnabled = True
        Me.qcmbBx322_24.GrowOnGotFocus = False
        Me.qcmbBx322_24.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrow
        Me.qcmbBx322_24.HasAssociateLabel = False
        Me.qcmbBx322_24.IsMasterFile = False
        Me.qcmbBx322_24.Items.AddRange(New Object() {"Select", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24"})
        Me.qcmbBx322_24.Location = New System.Drawing.Point(463, 249)
        Me.qcmbBx322_24.MaxDropDownItems = 25
        Me.qcmbBx322_24.Name = "qcmbBx322_24"
        Me.qcmbBx322_24.Size = New System.Drawing.Size(64, 21)
        Me.qcmbBx322_24.TabIndex = 25
        '
        'qcmbBx322_22
        '
        Me.qcmbBx322_22.AssociateLabel = Nothing
        Me.qcmbBx322_22.AssociateLabelAutoSize = False
        Me.qcmbBx322_22.AssociateLabelHighlightOnFocus = False
        Me.qcmbBx322_22.AssociateLabelPadding = 0
        Me.qcmbBx322_22.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NotSet
        Me.qcmbBx322_22.AssociateLabelText = Nothing
        Me.qcmbBx322_22.BackColor = System.Drawing.Color.White
        Me.qcmbBx322_22.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBx322_22.Editable = True
        Me.qcmbBx322_22.FormattingEnabled = True
        Me.qcmbBx322_22.GrowOnGotFocus = False
        Me.qcmbBx322_22.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrow
        Me.qcmbBx322_22.HasAssociateLabel = False
        Me.qcmbBx322_22.IsMasterFile = False
        Me.qcmbBx322_22.Items.AddRange(New Object() {"Select", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24"})
        Me.qcmbBx322_22.Location = New System.Drawing.Point(111, 249)
        Me.qcmbBx322_22.MaxDropDownItems = 25
        Me.qcmbBx322_22.Name = "qcmbBx322_22"
        Me.qcmbBx322_22.Size = New System.Drawing.Size(64, 21)
        Me.qcmbBx322_22.TabIndex = 23
        '
        'qlbl322_24
        '
        Me.qlbl322_24.BorderColor = System.Drawing.Color.Blue
        Me.qlbl322_24.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlbl322_24.BorderWidth = 1.3!
        Me.qlbl322_24.Location = New System.Drawing.Point(357, 252)
        Me.qlbl322_24.Name = "qlbl322_24"
        Me.qlbl322_24.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlbl322_24.Size = New System.Drawing.Size(100, 13)
        Me.qlbl322_24.TabIndex = 55
        Me.qlbl322_24.Text = "Label24"
        Me.qlbl322_24.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.qlbl322_24.WillDrawBorder = True
        '
        'qlbl322_22
        '
        Me.qlbl322_22.BorderColor = System.Drawing.Color.Blue
        Me.qlbl322_22.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlbl322_22.BorderWidth = 1.3!
        Me.qlbl322_22.Location = New System.Drawing.Point(5, 252)
        Me.qlbl322_22.Name = "qlbl322_22"
        Me.qlbl322_22.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlbl322_22.Size = New System.Drawing.Size(100, 13)
        Me.qlbl322_22.TabIndex = 54
        Me.qlbl322_22.Text = "Label22"
        Me.qlbl322_22.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.qlbl322_22.WillDrawBorder = True
        '
        'qcmbBx322_23
        '
        Me.qcmbBx322_23.AssociateLabel = Nothing
        Me.qcmbBx322_23.AssociateLabelAutoSize = False
        Me.qcmbBx322_23.AssociateLabelHighlightOnFocus = False
        Me.qcmbBx322_23.AssociateLabelPadding = 0
        Me.qcmbBx322_23.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NotSet
        Me.qcmbBx322_23.AssociateLabelText = Nothing
        Me.qcmbBx322_23.BackColor = System.Drawing.Color.White
        Me.qcmbBx322_23.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBx322_23.Editable = True
        Me.qcmbBx322_23.FormattingEnabled = True
        Me.qcmbBx322_23.GrowOnGotFocus = False
        Me.qcmbBx322_23.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrow
        Me.qcmbBx322_23.HasAssociateLabel = False
        Me.qcmbBx322_23.IsMasterFile = False
        Me.qcmbBx322_23.Items.AddRange(New Object() {"Select", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24"})
        Me.qcmbBx322_23.Location = New System.Drawing.Point(287, 249)
        Me.qcmbBx322_23.MaxDropDownItems = 25
        Me.qcmbBx322_23.Name = "qcmbBx322_23"
        Me.qcmbBx322_23.Size = New System.Drawing.Size(64, 21)
        Me.qcmbBx322_23.TabIndex = 24
        '
        'qcmbBx322_21
        '
        Me.qcmbBx322_21.AssociateLabel = Nothing
        Me.qcmbBx322_21.AssociateLabelAutoSize = False
        Me.qcmbBx322_21.AssociateLabelHighlightOnFocus = False
        Me.qcmbBx322_21.AssociateLabelPadding = 0
        Me.qcmbBx322_21.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NotSet
        Me.qcmbBx322_21.AssociateLabelText = Nothing
        Me.qcmbBx322_21.BackColor = System.Drawing.Color.White
        Me.qcmbBx322_21.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBx322_21.Editable = True
        Me.qcmbBx322_21.FormattingEnabled = True
        Me.qcmbBx322_21.GrowOnGotFocus = False
        Me.qcmbBx322_21.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrow
        Me.qcmbBx322_21.HasAssociateLabel = False
        Me.qcmbBx322_21.IsMasterFile = False
        Me.qcmbBx322_21.Items.AddRange(New Object() {"Select", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24"})
        Me.qcmbBx322_21.Location = New System.Drawing.Point(463, 222)
        Me.qcmbBx322_21.MaxDropDownItems = 25
        Me.qcmbBx322_21.Name = "qcmbBx322_21"
        Me.qcmbBx322_21.Size = New System.Drawing.Size(64, 21)
        Me.qcmbBx322_21.TabIndex = 22
        '
        'qlbl322_23
        '
        Me.qlbl322_23.BorderColor = System.Drawing.Color.Blue
        Me.qlbl322_23.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlbl322_23.BorderWidth = 1.3!
        Me.qlbl322_23.Location = New System.Drawing.Point(181, 252)
        Me.qlbl322_23.Name = "qlbl322_23"
        Me.qlbl322_23.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlbl322_23.Size = New System.Drawing.Size(100, 13)
        Me.qlbl322_23.TabIndex = 51
        Me.qlbl322_23.Text = "Label23"
        Me.qlbl322_23.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.qlbl322_23.WillDrawBorder = True
        '
        'qlbl322_21
        '
        Me.qlbl322_21.BorderColor = System.Drawing.Color.Blue
        Me.qlbl322_21.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlbl322_21.BorderWidth = 1.3!
        Me.qlbl322_21.Location = New System.Drawing.Point(357, 225)
        Me.qlbl322_21.Name = "qlbl322_21"
        Me.qlbl322_21.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlbl322_21.Size = New System.Drawing.Size(100, 13)
        Me.qlbl322_21.TabIndex = 50
        Me.qlbl322_21.Text = "Label21"
        Me.qlbl322_21.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.qlbl322_21.WillDrawBorder = True
        '
        'qcmbBx322_20
        '
        Me.qcmbBx322_20.AssociateLabel = Nothing
        Me.qcmbBx322_20.AssociateLabelAutoSize = False
        Me.qcmbBx322_20.AssociateLabelHighlightOnFocus = False
        Me.qcmbBx322_20.AssociateLabelPadding = 0
        Me.qcmbBx322_20.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NotSet
        Me.qcmbBx322_20.AssociateLabelText = Nothing
        Me.qcmbBx322_20.BackColor = System.Drawing.Color.White
        Me.qcmbBx322_20.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBx322_20.Editable = True
        Me.qcmbBx322_20.FormattingEnabled = True
        Me.qcmbBx322_20.GrowOnGotFocus = False
        Me.qcmbBx322_20.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrow
        Me.qcmbBx322_20.HasAssociateLabel = False
        Me.qcmbBx322_20.IsMasterFile = False
        Me.qcmbBx322_20.Items.AddRange(New Object() {"Select", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24"})
        Me.qcmbBx322_20.Location = New System.Drawing.Point(287, 222)
        Me.qcmbBx322_20.MaxDropDownItems = 25
        Me.qcmbBx322_20.Name = "qcmbBx322_20"
        Me.qcmbBx322_20.Size = New System.Drawing.Size(64, 21)
        Me.qcmbBx322_20.TabIndex = 21
        '
        'qcmbBx322_18
        '
        Me.qcmbBx322_18.AssociateLabel = Nothing
        Me.qcmbBx322_18.AssociateLabelAutoSize = False
        Me.qcmbBx322_18.AssociateLabelHighlightOnFocus = False
        Me.qcmbBx322_18.AssociateLabelPadding = 0
        Me.qcmbBx322_18.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NotSet
        Me.qcmbBx322_18.AssociateLabelText = Nothing
        Me.qcmbBx322_18.BackColor = System.Drawing.Color.White
        Me.qcmbBx322_18.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBx322_18.Editable = True
        Me.qcmbBx322_18.FormattingEnabled = True
        Me.qcmbBx322_18.GrowOnGotFocus = False
        Me.qcmbBx322_18.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrow
        Me.qcmbBx322_18.HasAssociateLabel = False
        Me.qcmbBx322_18.IsMasterFile = False
        Me.qcmbBx322_18.Items.AddRange(New Object() {"Select", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24"})
        Me.qcmbBx322_18.Location = New System.Drawing.Point(463, 195)
        Me.qcmbBx322_18.MaxDropDownItems = 25
        Me.qcmbBx322_18.Name = "qcmbBx322_18"
        Me.qcmbBx322_18.Size = New System.Drawing.Size(64, 21)
        Me.qcmbBx322_18.TabIndex = 19
        '
        'qcmbBx322_16
        '
        Me.qcmbBx322_16.AssociateLabel = Nothing
        Me.qcmbBx322_16.AssociateLabelAutoSize = False
        Me.qcmbBx322_16.AssociateLabelHighlightOnFocus = False
        Me.qcmbBx322_16.AssociateLabelPadding = 0
        Me.qcmbBx322_16.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NotSet
        Me.qcmbBx322_16.AssociateLabelText = Nothing
        Me.qcmbBx322_16.BackColor = System.Drawing.Color.White
        Me.qcmbBx322_16.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBx322_16.Editable = True
        Me.qcmbBx322_16.FormattingEnabled = True
        Me.qcmbBx322_16.GrowOnGotFocus = False
        Me.qcmbBx322_16.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrow
        Me.qcmbBx322_16.HasAssociateLabel = False
        Me.qcmbBx322_16.IsMasterFile = False
        Me.qcmbBx322_16.Items.AddRange(New Object() {"Select", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24"})
        Me.qcmbBx322_16.Location = New System.Drawing.Point(111, 195)
        Me.qcmbBx322_16.MaxDropDownItems = 25
        Me.qcmbBx322_16.Name = "qcmbBx322_16"
        Me.qcmbBx322_16.Size = New System.Drawing.Size(64, 21)
        Me.qcmbBx322_16.TabIndex = 17
        '
        'qcmbBx322_14
        '
        Me.qcmbBx322_14.AssociateLabel = Nothing
        Me.qcmbBx322_14.AssociateLabelAutoSize = False
        Me.qcmbBx322_14.AssociateLabelHighlightOnFocus = False
        Me.qcmbBx322_14.AssociateLabelPadding = 0
        Me.qcmbBx322_14.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NotSet
        Me.qcmbBx322_14.AssociateLabelText = Nothing
        Me.qcmbBx322_14.BackColor = System.Drawing.Color.White
        Me.qcmbBx322_14.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBx322_14.Editable = True
        Me.qcmbBx322_14.FormattingEnabled = True
        Me.qcmbBx322_14.GrowOnGotFocus = False
        Me.qcmbBx322_14.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrow
        Me.qcmbBx322_14.HasAssociateLabel = False
        Me.qcmbBx322_14.IsMasterFile = False
        Me.qcmbBx322_14.Items.AddRange(New Object() {"Select", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24"})
        Me.qcmbBx322_14.Location = New System.Drawing.Point(287, 168)
        Me.qcmbBx322_14.MaxDropDownItems = 25
        Me.qcmbBx322_14.Name = "qcmbBx322_14"
        Me.qcmbBx322_14.Size = New System.Drawing.Size(64, 21)
        Me.qcmbBx322_14.TabIndex = 15
        '
        'qcmbBx322_12
        '
        Me.qcmbBx322_12.AssociateLabel = Nothing
        Me.qcmbBx322_12.AssociateLabelAutoSize = False
        Me.qcmbBx322_12.AssociateLabelHighlightOnFocus = False
        Me.qcmbBx322_12.AssociateLabelPadding = 0
        Me.qcmbBx322_12.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NotSet
        Me.qcmbBx322_12.AssociateLabelText = Nothing
        Me.qcmbBx322_12.BackColor = System.Drawing.Color.White
        Me.qcmbBx322_12.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBx322_12.Editable = True
        Me.qcmbBx322_12.FormattingEnabled = True
        Me.qcmbBx322_12.GrowOnGotFocus = False
        Me.qcmbBx322_12.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrow
        Me.qcmbBx322_12.HasAssociateLabel = False
        Me.qcmbBx322_12.IsMasterFile = False
        Me.qcmbBx322_12.Items.AddRange(New Object() {"Select", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24"})
        Me.qcmbBx322_12.Location = New System.Drawing.Point(463, 141)
        Me.qcmbBx322_12.MaxDropDownItems = 25
        Me.qcmbBx322_12.Name = "qcmbBx322_12"
        Me.qcmbBx322_12.Size = New System.Drawing.Size(64, 21)
        Me.qcmbBx322_12.TabIndex = 13
        '
        'qlbl322_20
        '
        Me.qlbl322_20.BorderColor = System.Drawing.Color.Blue
        Me.qlbl322_20.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlbl322_20.BorderWidth = 1.3!
        Me.qlbl322_20.Location = New System.Drawing.Point(181, 225)
        Me.qlbl322_20.Name = "qlbl322_20"
        Me.qlbl322_20.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlbl322_20.Size = New System.Drawing.Size(100, 13)
        Me.qlbl322_20.TabIndex = 44
        Me.qlbl322_20.Text = "Label20"
        Me.qlbl322_20.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.qlbl322_20.WillDrawBorder = True
        '
        'qlbl322_18
        '
        Me.qlbl322_18.BorderColor = System.Drawing.Color.Blue
        Me.qlbl322_18.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlbl322_18.BorderWidth = 1.3!
        Me.qlbl322_18.Location = New System.Drawing.Point(357, 198)
        Me.qlbl322_18.Name = "qlbl322_18"
        Me.qlbl322_18.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlbl322_18.Size = New System.Drawing.Size(100, 13)
        Me.qlbl322_18.TabIndex = 43
        Me.qlbl322_18.Text = "Label18"
        Me.qlbl322_18.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.qlbl322_18.WillDrawBorder = True
        '
        'qlbl322_16
        '
        Me.qlbl322_16.BorderColor = System.Drawing.Color.Blue
        Me.qlbl322_16.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlbl322_16.BorderWidth = 1.3!
        Me.qlbl322_16.Location = New System.Drawing.Point(5, 198)
        Me.qlbl322_16.Name = "qlbl322_16"
        Me.qlbl322_16.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlbl322_16.Size = New System.Drawing.Size(100, 13)
        Me.qlbl322_16.TabIndex = 42
        Me.qlbl322_16.Text = "Label16"
        Me.qlbl322_16.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.qlbl322_16.WillDrawBorder = True
        '
        'qlbl322_14
        '
        Me.qlbl322_14.BorderColor = System.Drawing.Color.Blue
        Me.qlbl322_14.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlbl322_14.BorderWidth = 1.3!
        Me.qlbl322_14.Location = New System.Drawing.Point(181, 171)
        Me.qlbl322_14.Name = "qlbl322_14"
        Me.qlbl322_14.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlbl322_14.Size = New System.Drawing.Size(100, 13)
        Me.qlbl322_14.TabIndex = 41
        Me.qlbl322_14.Text = "Label14"
        Me.qlbl322_14.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.qlbl322_14.WillDrawBorder = True
        '
        'qlbl322_12
        '
        Me.qlbl322_12.BorderColor = System.Drawing.Color.Blue
        Me.qlbl322_12.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlbl322_12.BorderWidth = 1.3!
        Me.qlbl322_12.Location = New System.Drawing.Point(357, 144)
        Me.qlbl322_12.Name = "qlbl322_12"
        Me.qlbl322_12.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlbl322_12.Size = New System.Drawing.Size(100, 13)
        Me.qlbl322_12.TabIndex = 40
        Me.qlbl322_12.Text = "Label12"
        Me.qlbl322_12.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.qlbl322_12.WillDrawBorder = True
        '
        'qcmbBx322_19
        '
        Me.qcmbBx322_19.AssociateLabel = Nothing
        Me.qcmbBx322_19.AssociateLabelAutoSize = False
        Me.qcmbBx322_19.AssociateLabelHighlightOnFocus = False
        Me.qcmbBx322_19.AssociateLabelPadding = 0
        Me.qcmbBx322_19.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NotSet
        Me.qcmbBx322_19.AssociateLabelText = Nothing
        Me.qcmbBx322_19.BackColor = System.Drawing.Color.White
        Me.qcmbBx322_19.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBx322_19.Editable = True
        Me.qcmbBx322_19.FormattingEnabled = True
        Me.qcmbBx322_19.GrowOnGotFocus = False
        Me.qcmbBx322_19.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrow
        Me.qcmbBx322_19.HasAssociateLabel = False
        Me.qcmbBx322_19.IsMasterFile = False
        Me.qcmbBx322_19.Items.AddRange(New Object() {"Select", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24"})
        Me.qcmbBx322_19.Location = New System.Drawing.Point(111, 222)
        Me.qcmbBx322_19.MaxDropDownItems = 25
        Me.qcmbBx322_19.Name = "qcmbBx322_19"
        Me.qcmbBx322_19.Size = New System.Drawing.Size(64, 21)
        Me.qcmbBx322_19.TabIndex = 20
        '
        'qcmbBx322_17
        '
        Me.qcmbBx322_17.AssociateLabel = Nothing
        Me.qcmbBx322_17.AssociateLabelAutoSize = False
        Me.qcmbBx322_17.AssociateLabelHighlightOnFocus = False
        Me.qcmbBx322_17.AssociateLabelPadding = 0
        Me.qcmbBx322_17.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NotSet
        Me.qcmbBx322_17.AssociateLabelText = Nothing
        Me.qcmbBx322_17.BackColor = System.Drawing.Color.White
        Me.qcmbBx322_17.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBx322_17.Editable = True
        Me.qcmbBx322_17.FormattingEnabled = True
        Me.qcmbBx322_17.GrowOnGotFocus = False
        Me.qcmbBx322_17.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrow
        Me.qcmbBx322_17.HasAssociateLabel = False
        Me.qcmbBx322_17.IsMasterFile = False
        Me.qcmbBx322_17.Items.AddRange(New Object() {"Select", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24"})
        Me.qcmbBx322_17.Location = New System.Drawing.Point(287, 195)
        Me.qcmbBx322_17.MaxDropDownItems = 25
        Me.qcmbBx322_17.Name = "qcmbBx322_17"
        Me.qcmbBx322_17.Size = New System.Drawing.Size(64, 21)
        Me.qcmbBx322_17.TabIndex = 18
        '
        'qcmbBx322_15
        '
        Me.qcmbBx322_15.AssociateLabel = Nothing
        Me.qcmbBx322_15.AssociateLabelAutoSize = False
        Me.qcmbBx322_15.AssociateLabelHighlightOnFocus = False
        Me.qcmbBx322_15.AssociateLabelPadding = 0
        Me.qcmbBx322_15.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NotSet
        Me.qcmbBx322_15.AssociateLabelText = Nothing
        Me.qcmbBx322_15.BackColor = System.Drawing.Color.White
        Me.qcmbBx322_15.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBx322_15.Editable = True
        Me.qcmbBx322_15.FormattingEnabled = True
        Me.qcmbBx322_15.GrowOnGotFocus = False
        Me.qcmbBx322_15.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrow
        Me.qcmbBx322_15.HasAssociateLabel = False
        Me.qcmbBx322_15.IsMasterFile = False
        Me.qcmbBx322_15.Items.AddRange(New Object() {"Select", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24"})
        Me.qcmbBx322_15.Location = New System.Drawing.Point(463, 168)
        Me.qcmbBx322_15.MaxDropDownItems = 25
        Me.qcmbBx322_15.Name = "qcmbBx322_15"
        Me.qcmbBx322_15.Size = New System.Drawing.Size(64, 21)
        Me.qcmbBx322_15.TabIndex = 16
        '
        'qcmbBx322_13
        '
        Me.qcmbBx322_13.AssociateLabel = Nothing
        Me.qcmbBx322_13.AssociateLabelAutoSize = False
        Me.qcmbBx322_13.AssociateLabelHighlightOnFocus = False
        Me.qcmbBx322_13.AssociateLabelPadding = 0
        Me.qcmbBx322_13.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NotSet
        Me.qcmbBx322_13.AssociateLabelText = Nothing
        Me.qcmbBx322_13.BackColor = System.Drawing.Color.White
        Me.qcmbBx322_13.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBx322_13.Editable = True
        Me.qcmbBx322_13.FormattingEnabled = True
        Me.qcmbBx322_13.GrowOnGotFocus = False
        Me.qcmbBx322_13.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrow
        Me.qcmbBx322_13.HasAssociateLabel = False
        Me.qcmbBx322_13.IsMasterFile = False
        Me.qcmbBx322_13.Items.AddRange(New Object() {"Select", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24"})
        Me.qcmbBx322_13.Location = New System.Drawing.Point(111, 168)
        Me.qcmbBx322_13.MaxDropDownItems = 25
        Me.qcmbBx322_13.Name = "qcmbBx322_13"
        Me.qcmbBx322_13.Size = New System.Drawing.Size(64, 21)
        Me.qcmbBx322_13.TabIndex = 14
        '
        'qcmbBx322_11
        '
        Me.qcmbBx322_11.AssociateLabel = Nothing
        Me.qcmbBx322_11.AssociateLabelAutoSize = False
        Me.qcmbBx322_11.AssociateLabelHighlightOnFocus = False
        Me.qcmbBx322_11.AssociateLabelPadding = 0
        Me.qcmbBx322_11.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NotSet
        Me.qcmbBx322_11.AssociateLabelText = Nothing
        Me.qcmbBx322_11.BackColor = System.Drawing.Color.White
        Me.qcmbBx322_11.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBx322_11.Editable = True
        Me.qcmbBx322_11.FormattingEnabled = True
        Me.qcmbBx322_11.GrowOnGotFocus = False
        Me.qcmbBx322_11.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrow
        Me.qcmbBx322_11.HasAssociateLabel = False
        Me.qcmbBx322_11.IsMasterFile = False
        Me.qcmbBx322_11.Items.AddRange(New Object() {"Select", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24"})
        Me.qcmbBx322_11.Location = New System.Drawing.Point(287, 141)
        Me.qcmbBx322_11.MaxDropDownItems = 25
        Me.qcmbBx322_11.Name = "qcmbBx322_11"
        Me.qcmbBx322_11.Size = New System.Drawing.Size(64, 21)
        Me.qcmbBx322_11.TabIndex = 12
        '
        'qlbl322_19
        '
        Me.qlbl322_19.BorderColor = System.Drawing.Color.Blue
        Me.qlbl322_19.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlbl322_19.BorderWidth = 1.3!
        Me.qlbl322_19.Location = New System.Drawing.Point(5, 225)
        Me.qlbl322_19.Name = "qlbl322_19"
        Me.qlbl322_19.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlbl322_19.Size = New System.Drawing.Size(100, 13)
        Me.qlbl322_19.TabIndex = 34
        Me.qlbl322_19.Text = "Label19"
        Me.qlbl322_19.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.qlbl322_19.WillDrawBorder = True
        '
        'qlbl322_17
        '
        Me.qlbl322_17.BorderColor = System.Drawing.Color.Blue
        Me.qlbl322_17.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlbl322_17.BorderWidth = 1.3!
        Me.qlbl322_17.Location = New System.Drawing.Point(181, 198)
        Me.qlbl322_17.Name = "qlbl322_17"
        Me.qlbl322_17.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlbl322_17.Size = New System.Drawing.Size(100, 13)
        Me.qlbl322_17.TabIndex = 33
        Me.qlbl322_17.Text = "Label17"
        Me.qlbl322_17.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.qlbl322_17.WillDrawBorder = True
        '
        'qlbl322_15
        '
        Me.qlbl322_15.BorderColor = System.Drawing.Color.Blue
        Me.qlbl322_15.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlbl322_15.BorderWidth = 1.3!
        Me.qlbl322_15.Location = New System.Drawing.Point(357, 171)
        Me.qlbl322_15.Name = "qlbl322_15"
        Me.qlbl322_15.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlbl322_15.Size = New System.Drawing.Size(100, 13)
        Me.qlbl322_15.TabIndex = 32
        Me.qlbl322_15.Text = "Label15"
        Me.qlbl322_15.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.qlbl322_15.WillDrawBorder = True
        '
        'qlbl322_13
        '
        Me.qlbl322_13.BorderColor = System.Drawing.Color.Blue
        Me.qlbl322_13.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlbl322_13.BorderWidth = 1.3!
        Me.qlbl322_13.Location = New System.Drawing.Point(5, 171)
        Me.qlbl322_13.Name = "qlbl322_13"
        Me.qlbl322_13.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlbl322_13.Size = New System.Drawing.Size(100, 13)
        Me.qlbl322_13.TabIndex = 31
        Me.qlbl322_13.Text = "Label13"
        Me.qlbl322_13.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.qlbl322_13.WillDrawBorder = True
        '
        'qlbl322_11
        '
        Me.qlbl322_11.BorderColor = System.Drawing.Color.Blue
        Me.qlbl322_11.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlbl322_11.BorderWidth = 1.3!
        Me.qlbl322_11.Location = New System.Drawing.Point(181, 144)
        Me.qlbl322_11.Name = "qlbl322_11"
        Me.qlbl322_11.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlbl322_11.Size = New System.Drawing.Size(100, 13)
        Me.qlbl322_11.TabIndex = 30
        Me.qlbl322_11.Text = "Label11"
    End Sub

End Class
