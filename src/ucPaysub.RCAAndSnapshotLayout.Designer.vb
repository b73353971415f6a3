Partial Class ucPaysub
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        
        Me.qgrpBxSnapshot.Controls.Add(Me.TeltanorLabel24)
        Me.qgrpBxSnapshot.Controls.Add(Me.qtxtBxSnapName)
        Me.qgrpBxSnapshot.Controls.Add(Me.TeltanorLabel23)
        Me.qgrpBxSnapshot.Location = New System.Drawing.Point(58, 1111)
        Me.qgrpBxSnapshot.Name = "qgrpBxSnapshot"
        Me.qgrpBxSnapshot.Size = New System.Drawing.Size(638, 79)
        Me.qgrpBxSnapshot.TabIndex = 8
        Me.qgrpBxSnapshot.TabStop = False
        Me.qgrpBxSnapshot.Text = "Save Snapshot"
        '
        'qchkOverwrite
        '
        Me.qchkOverwrite.AutoSize = True
        Me.qchkOverwrite.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkOverwrite.Editable = True
        Me.qchkOverwrite.Location = New System.Drawing.Point(471, 22)
        Me.qchkOverwrite.Name = "qchkOverwrite"
        Me.qchkOverwrite.Size = New System.Drawing.Size(71, 17)
        Me.qchkOverwrite.TabIndex = 4
        Me.qchkOverwrite.Text = "Overwrite"
        Me.qchkOverwrite.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.qchkOverwrite.UseVisualStyleBackColor = True
        '
        'qbttnSnapshot
        '
        Me.qbttnSnapshot.Location = New System.Drawing.Point(204, 19)
        Me.qbttnSnapshot.Name = "qbttnSnapshot"
        Me.qbttnSnapshot.Size = New System.Drawing.Size(26, 26)
        Me.qbttnSnapshot.TabIndex = 3
        Me.qbttnSnapshot.UseVisualStyleBackColor = True
        '
        'qtxtBxSnapDesc
        '
        Me.qtxtBxSnapDesc.AllowNegativeNumbers = False
        Me.qtxtBxSnapDesc.AssociateLabel = Nothing
        Me.qtxtBxSnapDesc.AssociateLabelAutoSize = False
        Me.qtxtBxSnapDesc.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxSnapDesc.AssociateLabelPadding = 0
        Me.qtxtBxSnapDesc.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qtxtBxSnapDesc.AssociateLabelText = Nothing
        Me.qtxtBxSnapDesc.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxSnapDesc.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxSnapDesc.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxSnapDesc.ChangeBackColorOnFocus = True
        Me.qtxtBxSnapDesc.ContentSpec = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec)
        Me.qtxtBxSnapDesc.Editable = True
        Me.qtxtBxSnapDesc.EnforceLowerCase = False
        Me.qtxtBxSnapDesc.EnforceNormalCase = False
        Me.qtxtBxSnapDesc.EnforceUpperCase = False
        Me.qtxtBxSnapDesc.HasAssociateLabel = False
        Me.qtxtBxSnapDesc.Location = New System.Drawing.Point(112, 49)
        Me.qtxtBxSnapDesc.MaxLength = 30
        Me.qtxtBxSnapDesc.MoneyPrecision = 2
        Me.qtxtBxSnapDesc.Name = "qtxtBxSnapDesc"
        Me.qtxtBxSnapDesc.Size = New System.Drawing.Size(281, 20)
        Me.qtxtBxSnapDesc.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxSnapDesc.StripTabsFromClipboardText = True
        Me.qtxtBxSnapDesc.TabIndex = 5
        '
        'TeltanorLabel24
        '
        Me.TeltanorLabel24.AutoSize = True
        Me.TeltanorLabel24.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel24.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel24.BorderWidth = 1.3!
        Me.TeltanorLabel24.Location = New System.Drawing.Point(23, 52)
        Me.TeltanorLabel24.Name = "TeltanorLabel24"
        Me.TeltanorLabel24.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel24.Size = New System.Drawing.Size(83, 13)
        Me.TeltanorLabel24.TabIndex = 3
        Me.TeltanorLabel24.Text = "Snapshot Desc."
        Me.TeltanorLabel24.WillDrawBorder = True
        '
        'qtxtBxSnapName
        '
        Me.qtxtBxSnapName.AllowNegativeNumbers = False
        Me.qtxtBxSnapName.AssociateLabel = Nothing
        Me.qtxtBxSnapName.AssociateLabelAutoSize = False
        Me.qtxtBxSnapName.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxSnapName.AssociateLabelPadding = 0
        Me.qtxtBxSnapName.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qtxtBxSnapName.AssociateLabelText = Nothing
        Me.qtxtBxSnapName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxSnapName.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxSnapName.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxSnapName.ChangeBackColorOnFocus = True
        Me.qtxtBxSnapName.ContentSpec = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec)
        Me.qtxtBxSnapName.Editable = True
        Me.qtxtBxSnapName.EnforceLowerCase = False
        Me.qtxtBxSnapName.EnforceNormalCase = False
        Me.qtxtBxSnapName.EnforceUpperCase = False
        Me.qtxtBxSnapName.HasAssociateLabel = False
        Me.qtxtBxSnapName.Location = New System.Drawing.Point(112, 23)
        Me.qtxtBxSnapName.MaxLength = 7
        Me.qtxtBxSnapName.MoneyPrecision = 2
        Me.qtxtBxSnapName.Name = "qtxtBxSnapName"
        Me.qtxtBxSnapName.Size = New System.Drawing.Size(80, 20)
        Me.qtxtBxSnapName.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxSnapName.StripTabsFromClipboardText = True
        Me.qtxtBxSnapName.TabIndex = 2
        '
        'TeltanorLabel23
        '
        Me.TeltanorLabel23.AutoSize = True
        Me.TeltanorLabel23.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel23.BorderWidth = 1.3!
        Me.TeltanorLabel23.Location = New System.Drawing.Point(22, 26)
        Me.TeltanorLabel23.Name = "TeltanorLabel23"
        Me.TeltanorLabel23.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.Size = New System.Drawing.Size(83, 13)
        Me.TeltanorLabel23.TabIndex = 1
        Me.TeltanorLabel23.Text = "Snapshot Name"
        Me.TeltanorLabel23.WillDrawBorder = True
        '
        'qgrpBxPAY615
        '
        Me.qgrpBxPAY615.Controls.Add(Me.TeltanorLabel22)
        Me.qgrpBxPAY615.Controls.Add(Me.TeltanorLabel21)
        Me.qgrpBxPAY615.Controls.Add(Me.qtxtBxSer615T)
        Me.qgrpBxPAY615.Controls.Add(Me.TeltanorLabel20)
        Me.qgrpBxPAY615.Controls.Add(Me.qtxtBxSer615F)
        Me.qgrpBxPAY615.Controls.Add(Me.TeltanorLabel19)
        Me.qgrpBxPAY615.Controls.Add(Me.TeltanorLabel18)
        Me.qgrpBxPAY615.Location = New System.Drawing.Point(58, 857)
        Me.qgrpBxPAY615.Name = "qgrpBxPAY615"
        Me.qgrpBxPAY615.Size = New System.Drawing.Size(638, 57)
        Me.qgrpBxPAY615.TabIndex = 7
        Me.qgrpBxPAY615.TabStop = False
        Me.qgrpBxPAY615.Text = "PAY615"
        '
        'TeltanorLabel22
        '
        Me.TeltanorLabel22.AutoSize = True
        Me.TeltanorLabel22.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel22.BorderWidth = 1.3!
        Me.TeltanorLabel22.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.TeltanorLabel22.Location = New System.Drawing.Point(435, 25)
        Me.TeltanorLabel22.Name = "TeltanorLabel22"
        Me.TeltanorLabel22.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.Size = New System.Drawing.Size(75, 13)
        Me.TeltanorLabel22.TabIndex = 77
        Me.TeltanorLabel22.Text = "(0 - 9999 = All)"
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
        Me.qtxtBxSer615T.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qtxtBxSer615T.AssociateLabelText = Nothing
        Me.qtxtBxSer615T.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxSer615T.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxSer615T.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxSer615T.ChangeBackColorOnFocus = True
        Me.qtxtBxSer615T.ContentSpec = CType(1, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec)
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
        Me.qtxtBxSer615F.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qtxtBxSer615F.AssociateLabelText = Nothing
        Me.qtxtBxSer615F.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxSer615F.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxSer615F.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxSer615F.ChangeBackColorOnFocus = True
        Me.qtxtBxSer615F.ContentSpec = CType(1, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec)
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
        'TeltanorLabel18
        '
        Me.TeltanorLabel18.AutoSize = True
        Me.TeltanorLabel18.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel18.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel18.BorderWidth = 1.3!
        Me.TeltanorLabel18.Location = New System.Drawing.Point(15, 25)
        Me.TeltanorLabel18.Name = "TeltanorLabel18"
        Me.TeltanorLabel18.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel18.Size = New System.Drawing.Size(90, 13)
        Me.TeltanorLabel18.TabIndex = 0
        Me.TeltanorLabel18.Text = "Vol-Ded Numbers"
        Me.TeltanorLabel18.WillDrawBorder = True
        '
        'qgrpBxRCA320
        '
        Me.qgrpBxRCA320.Controls.Add(Me.qtxtRCA320File)
        Me.qgrpBxRCA320.Controls.Add(Me.TeltanorLabel30)
        Me.qgrpBxRCA320.Controls.Add(Me.TeltanorLabel17)
        Me.qgrpBxRCA320.Controls.Add(Me.TeltanorLabel16)
        Me.qgrpBxRCA320.Controls.Add(Me.qtxtBxArr320)
        Me.qgrpBxRCA320.Controls.Add(Me.qtxtBxSer320)
        Me.qgrpBxRCA320.Controls.Add(Me.TeltanorLabel15)
        Me.qgrpBxRCA320.Controls.Add(Me.TeltanorLabel13)
        Me.qgrpBxRCA320.Location = New System.Drawing.Point(58, 740)
        Me.qgrpBxRCA320.Name = "qgrpBxRCA320"
        Me.qgrpBxRCA320.Size = New System.Drawing.Size(638, 48)
        Me.qgrpBxRCA320.TabIndex = 5
        Me.qgrpBxRCA320.TabStop = False
        Me.qgrpBxRCA320.Text = "RCA320 (PERS/Data File)"
        '
        'qtxtRCA320File
        '
        Me.qtxtRCA320File.AllowNegativeNumbers = False
        Me.qtxtRCA320File.AssociateLabel = Nothing
        Me.qtxtRCA320File.AssociateLabelAutoSize = False
        Me.qtxtRCA320File.AssociateLabelHighlightOnFocus = False
        Me.qtxtRCA320File.AssociateLabelPadding = 0
        Me.qtxtRCA320File.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qtxtRCA320File.AssociateLabelText = Nothing
        Me.qtxtRCA320File.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRCA320File.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRCA320File.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRCA320File.ChangeBackColorOnFocus = True
        Me.qtxtRCA320File.ContentSpec = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec)
        Me.qtxtRCA320File.Editable = True
        Me.qtxtRCA320File.EnforceLowerCase = False
        Me.qtxtRCA320File.EnforceNormalCase = False
        Me.qtxtRCA320File.EnforceUpperCase = False
        Me.qtxtRCA320File.HasAssociateLabel = False
        Me.qtxtRCA320File.Location = New System.Drawing.Point(509, 19)
        Me.qtxtRCA320File.MaxLength = 1
        Me.qtxtRCA320File.MoneyPrecision = 2
        Me.qtxtRCA320File.Name = "qtxtRCA320File"
        Me.qtxtRCA320File.Size = New System.Drawing.Size(14, 20)
        Me.qtxtRCA320File.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtRCA320File.StripTabsFromClipboardText = True
        Me.qtxtRCA320File.TabIndex = 78
        '
        'TeltanorLabel30
        '
        Me.TeltanorLabel30.AutoSize = True
        Me.TeltanorLabel30.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel30.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel30.BorderWidth = 1.3!
        Me.TeltanorLabel30.Location = New System.Drawing.Point(477, 22)
        Me.TeltanorLabel30.Name = "TeltanorLabel30"
        Me.TeltanorLabel30.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel30.Size = New System.Drawing.Size(26, 13)
        Me.TeltanorLabel30.TabIndex = 77
        Me.TeltanorLabel30.Text = "File:"
        Me.TeltanorLabel30.WillDrawBorder = True
        '
        'TeltanorLabel17
        '
        Me.TeltanorLabel17.AutoSize = True
        Me.TeltanorLabel17.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel17.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel17.BorderWidth = 1.3!
        Me.TeltanorLabel17.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.TeltanorLabel17.Location = New System.Drawing.Point(364, 22)
        Me.TeltanorLabel17.Name = "TeltanorLabel17"
        Me.TeltanorLabel17.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel17.Size = New System.Drawing.Size(45, 13)
        Me.TeltanorLabel17.TabIndex = 75
        Me.TeltanorLabel17.Text = "(MMYY)"
        Me.TeltanorLabel17.WillDrawBorder = True
        '
        'TeltanorLabel16
        '
        Me.TeltanorLabel16.AutoSize = True
        Me.TeltanorLabel16.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel16.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel16.BorderWidth = 1.3!
        Me.TeltanorLabel16.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.TeltanorLabel16.Location = New System.Drawing.Point(216, 22)
        Me.TeltanorLabel16.Name = "TeltanorLabel16"
        Me.TeltanorLabel16.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel16.Size = New System.Drawing.Size(45, 13)
        Me.TeltanorLabel16.TabIndex = 74
        Me.TeltanorLabel16.Text = "(MMYY)"
        Me.TeltanorLabel16.WillDrawBorder = True
        '
        'qtxtBxArr320
        '
        Me.qtxtBxArr320.AllowNegativeNumbers = False
        Me.qtxtBxArr320.AssociateLabel = Nothing
        Me.qtxtBxArr320.AssociateLabelAutoSize = False
        Me.qtxtBxArr320.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxArr320.AssociateLabelPadding = 0
        Me.qtxtBxArr320.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qtxtBxArr320.AssociateLabelText = Nothing
        Me.qtxtBxArr320.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxArr320.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxArr320.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxArr320.ChangeBackColorOnFocus = True
        Me.qtxtBxArr320.ContentSpec = CType(1, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec)
        Me.qtxtBxArr320.Editable = True
        Me.qtxtBxArr320.EnforceLowerCase = False
        Me.qtxtBxArr320.EnforceNormalCase = False
        Me.qtxtBxArr320.EnforceUpperCase = False
        Me.qtxtBxArr320.HasAssociateLabel = False
        Me.qtxtBxArr320.Location = New System.Drawing.Point(319, 19)
        Me.qtxtBxArr320.MaxLength = 4
        Me.qtxtBxArr320.MoneyPrecision = 2
        Me.qtxtBxArr320.Name = "qtxtBxArr320"
        Me.qtxtBxArr320.Size = New System.Drawing.Size(39, 20)
        Me.qtxtBxArr320.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxArr320.StripTabsFromClipboardText = True
        Me.qtxtBxArr320.TabIndex = 73
        '
        'qtxtBxSer320
        '
        Me.qtxtBxSer320.AllowNegativeNumbers = False
        Me.qtxtBxSer320.AssociateLabel = Nothing
        Me.qtxtBxSer320.AssociateLabelAutoSize = False
        Me.qtxtBxSer320.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxSer320.AssociateLabelPadding = 0
        Me.qtxtBxSer320.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qtxtBxSer320.AssociateLabelText = Nothing
        Me.qtxtBxSer320.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxSer320.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxSer320.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxSer320.ChangeBackColorOnFocus = True
        Me.qtxtBxSer320.ContentSpec = CType(1, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec)
        Me.qtxtBxSer320.Editable = True
        Me.qtxtBxSer320.EnforceLowerCase = False
        Me.qtxtBxSer320.EnforceNormalCase = False
        Me.qtxtBxSer320.EnforceUpperCase = False
        Me.qtxtBxSer320.HasAssociateLabel = False
        Me.qtxtBxSer320.Location = New System.Drawing.Point(171, 19)
        Me.qtxtBxSer320.MaxLength = 4
        Me.qtxtBxSer320.MoneyPrecision = 2
        Me.qtxtBxSer320.Name = "qtxtBxSer320"
        Me.qtxtBxSer320.Size = New System.Drawing.Size(39, 20)
        Me.qtxtBxSer320.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxSer320.StripTabsFromClipboardText = True
        Me.qtxtBxSer320.TabIndex = 72
        '
        'TeltanorLabel15
        '
        Me.TeltanorLabel15.AutoSize = True
        Me.TeltanorLabel15.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel15.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel15.BorderWidth = 1.3!
        Me.TeltanorLabel15.Location = New System.Drawing.Point(276, 22)
        Me.TeltanorLabel15.Name = "TeltanorLabel15"
        Me.TeltanorLabel15.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel15.Size = New System.Drawing.Size(43, 13)
        Me.TeltanorLabel15.TabIndex = 71
        Me.TeltanorLabel15.Text = "Arrears:"
        Me.TeltanorLabel15.WillDrawBorder = True
        '
        'TeltanorLabel13
        '
        Me.TeltanorLabel13.AutoSize = True
        Me.TeltanorLabel13.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel13.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel13.BorderWidth = 1.3!
        Me.TeltanorLabel13.Location = New System.Drawing.Point(95, 22)
        Me.TeltanorLabel13.Name = "TeltanorLabel13"
        Me.TeltanorLabel13.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel13.Size = New System.Drawing.Size(76, 13)
        Me.TeltanorLabel13.TabIndex = 1
        Me.TeltanorLabel13.Text = "Service Period"
        Me.TeltanorLabel13.WillDrawBorder = True
        '
        'qgrpBxRCA310
        '
        Me.qgrpBxRCA310.Controls.Add(Me.qcboMonthID)
        Me.qgrpBxRCA310.Controls.Add(Me.qlMonthID)
        Me.qgrpBxRCA310.Controls.Add(Me.qcboMonth)
        Me.qgrpBxRCA310.Controls.Add(Me.qtxtYear)
        Me.qgrpBxRCA310.Controls.Add(Me.TeltanorLabel14)
        Me.qgrpBxRCA310.Controls.Add(Me.TeltanorLabel31)
        Me.qgrpBxRCA310.Controls.Add(Me.qtxtRCA310File)
        Me.qgrpBxRCA310.Controls.Add(Me.TeltanorLabel29)
        Me.qgrpBxRCA310.Controls.Add(Me.qdtTmPckrArFrom)
        Me.qgrpBxRCA310.Controls.Add(Me.TeltanorLabel27)
        Me.qgrpBxRCA310.Controls.Add(Me.TeltanorLabel26)
        Me.qgrpBxRCA310.Controls.Add(Me.qdtTmPckrSer310F)
        Me.qgrpBxRCA310.Controls.Add(Me.qdtTmPckrArTo)
        Me.qgrpBxRCA310.Controls.Add(Me.TeltanorLabel11)
        Me.qgrpBxRCA310.Controls.Add(Me.TeltanorLabel28)
        Me.qgrpBxRCA310.Controls.Add(Me.qlblRCA215SercF)
        Me.qgrpBxRCA310.Controls.Add(Me.qdtTmPckrSer310T)
        Me.qgrpBxRCA310.Controls.Add(Me.TeltanorLabel12)
        Me.qgrpBxRCA310.Location = New System.Drawing.Point(58, 634)
        Me.qgrpBxRCA310.Name = "qgrpBxRCA310"
        Me.qgrpBxRCA310.Size = New System.Drawing.Size(638, 100)
        Me.qgrpBxRCA310.TabIndex = 4
        Me.qgrpBxRCA310.TabStop = False
        Me.qgrpBxRCA310.Text = "RCA310 (STRS/F496 File)"
        '
        'qcboMonthID
        '
        Me.qcboMonthID.AssociateLabel = Nothing
        Me.qcboMonthID.AssociateLabelAutoSize = False
        Me.qcboMonthID.AssociateLabelHighlightOnFocus = False
        Me.qcboMonthID.AssociateLabelPadding = 0
        Me.qcboMonthID.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qcboMonthID.AssociateLabelText = Nothing
        Me.qcboMonthID.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.qcboMonthID.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcboMonthID.BackColor = System.Drawing.Color.White
        Me.qcboMonthID.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboMonthID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboMonthID.Editable = True
        Me.qcboMonthID.FormattingEnabled = True
        Me.qcboMonthID.GrowOnGotFocus = False
        Me.qcboMonthID.GrowToFit = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs)
        Me.qcboMonthID.HasAssociateLabel = False
        Me.qcboMonthID.IsMasterFile = False
        Me.qcboMonthID.Items.AddRange(New Object() {"Monthly", "Supplemental 1", "Supplemental 2", "Supplemental 3", "Supplemental 4"})
        Me.qcboMonthID.Location = New System.Drawing.Point(462, 72)
        Me.qcboMonthID.Name = "qcboMonthID"
        Me.qcboMonthID.Size = New System.Drawing.Size(165, 21)
        Me.qcboMonthID.TabIndex = 81
        '
        'qlMonthID
        '
        Me.qlMonthID.BorderColor = System.Drawing.Color.Blue
        Me.qlMonthID.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlMonthID.BorderWidth = 1.3!
        Me.qlMonthID.Location = New System.Drawing.Point(395, 76)
        Me.qlMonthID.Name = "qlMonthID"
        Me.qlMonthID.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlMonthID.Size = New System.Drawing.Size(64, 16)
        Me.qlMonthID.TabIndex = 80
        Me.qlMonthID.Text = "Month ID:"
        Me.qlMonthID.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.qlMonthID.WillDrawBorder = True
        '
        'qcboMonth
        '
        Me.qcboMonth.AssociateLabel = Nothing
        Me.qcboMonth.AssociateLabelAutoSize = False
        Me.qcboMonth.AssociateLabelHighlightOnFocus = False
        Me.qcboMonth.AssociateLabelPadding = 0
        Me.qcboMonth.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qcboMonth.AssociateLabelText = Nothing
        Me.qcboMonth.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.qcboMonth.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcboMonth.BackColor = System.Drawing.Color.White
        Me.qcboMonth.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboMonth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcboMonth.Editable = True
        Me.qcboMonth.FormattingEnabled = True
        Me.qcboMonth.GrowOnGotFocus = False
        Me.qcboMonth.GrowToFit = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs)
        Me.qcboMonth.HasAssociateLabel = False
        Me.qcboMonth.IsMasterFile = False
        Me.qcboMonth.Items.AddRange(New Object() {"July", "August", "September", "October", "November", "December", "January", "February", "March", "April", "May", "June", "EOY Supplemental"})
        Me.qcboMonth.Location = New System.Drawing.Point(274, 72)
        Me.qcboMonth.Name = "qcboMonth"
        Me.qcboMonth.Size = New System.Drawing.Size(117, 21)
        Me.qcboMonth.TabIndex = 79
        '
        'qtxtYear
        '
        Me.qtxtYear.AllowNegativeNumbers = False
        Me.qtxtYear.AssociateLabel = Nothing
        Me.qtxtYear.AssociateLabelAutoSize = False
        Me.qtxtYear.AssociateLabelHighlightOnFocus = False
        Me.qtxtYear.AssociateLabelPadding = 0
        Me.qtxtYear.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qtxtYear.AssociateLabelText = Nothing
        Me.qtxtYear.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYear.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYear.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtYear.ChangeBackColorOnFocus = True
        Me.qtxtYear.ContentSpec = CType(1, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec)
        Me.qtxtYear.Editable = True
        Me.qtxtYear.EnforceLowerCase = False
        Me.qtxtYear.EnforceNormalCase = False
        Me.qtxtYear.EnforceUpperCase = False
        Me.qtxtYear.HasAssociateLabel = False
        Me.qtxtYear.Location = New System.Drawing.Point(171, 73)
        Me.qtxtYear.MaxLength = 4
        Me.qtxtYear.MoneyPrecision = 0
        Me.qtxtYear.Name = "qtxtYear"
        Me.qtxtYear.Size = New System.Drawing.Size(50, 20)
        Me.qtxtYear.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtYear.StripTabsFromClipboardText = True
        Me.qtxtYear.TabIndex = 77
        '
        'TeltanorLabel14
        '
        Me.TeltanorLabel14.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel14.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel14.BorderWidth = 1.3!
        Me.TeltanorLabel14.Location = New System.Drawing.Point(223, 76)
        Me.TeltanorLabel14.Name = "TeltanorLabel14"
        Me.TeltanorLabel14.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel14.Size = New System.Drawing.Size(48, 16)
        Me.TeltanorLabel14.TabIndex = 78
        Me.TeltanorLabel14.Text = "Month:"
        Me.TeltanorLabel14.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.TeltanorLabel14.WillDrawBorder = True
        '
        'TeltanorLabel31
        '
        Me.TeltanorLabel31.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel31.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel31.BorderWidth = 1.3!
        Me.TeltanorLabel31.Location = New System.Drawing.Point(28, 76)
        Me.TeltanorLabel31.Name = "TeltanorLabel31"
        Me.TeltanorLabel31.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel31.Size = New System.Drawing.Size(141, 16)
        Me.TeltanorLabel31.TabIndex = 76
        Me.TeltanorLabel31.Text = "Reporting Period - Year:"
        Me.TeltanorLabel31.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.TeltanorLabel31.WillDrawBorder = True
        '
        'qtxtRCA310File
        '
        Me.qtxtRCA310File.AllowNegativeNumbers = False
        Me.qtxtRCA310File.AssociateLabel = Nothing
        Me.qtxtRCA310File.AssociateLabelAutoSize = False
        Me.qtxtRCA310File.AssociateLabelHighlightOnFocus = False
        Me.qtxtRCA310File.AssociateLabelPadding = 0
        Me.qtxtRCA310File.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qtxtRCA310File.AssociateLabelText = Nothing
        Me.qtxtRCA310File.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRCA310File.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRCA310File.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRCA310File.ChangeBackColorOnFocus = True
        Me.qtxtRCA310File.ContentSpec = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec)
        Me.qtxtRCA310File.Editable = True
        Me.qtxtRCA310File.EnforceLowerCase = False
        Me.qtxtRCA310File.EnforceNormalCase = False
        Me.qtxtRCA310File.EnforceUpperCase = False
        Me.qtxtRCA310File.HasAssociateLabel = False
        Me.qtxtRCA310File.Location = New System.Drawing.Point(505, 21)
        Me.qtxtRCA310File.MaxLength = 1
        Me.qtxtRCA310File.MoneyPrecision = 2
        Me.qtxtRCA310File.Name = "qtxtRCA310File"
        Me.qtxtRCA310File.Size = New System.Drawing.Size(18, 20)
        Me.qtxtRCA310File.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtRCA310File.StripTabsFromClipboardText = True
        Me.qtxtRCA310File.TabIndex = 70
        '
        'TeltanorLabel29
        '
        Me.TeltanorLabel29.AutoSize = True
        Me.TeltanorLabel29.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel29.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel29.BorderWidth = 1.3!
        Me.TeltanorLabel29.Location = New System.Drawing.Point(473, 24)
        Me.TeltanorLabel29.Name = "TeltanorLabel29"
        Me.TeltanorLabel29.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel29.Size = New System.Drawing.Size(26, 13)
        Me.TeltanorLabel29.TabIndex = 75
        Me.TeltanorLabel29.Text = "File:"
        Me.TeltanorLabel29.WillDrawBorder = True
        '
        'qdtTmPckrArFrom
        '
        Me.qdtTmPckrArFrom.AssociateLabel = Nothing
        Me.qdtTmPckrArFrom.AssociateLabelAutoSize = False
        Me.qdtTmPckrArFrom.AssociateLabelHighlightOnFocus = False
        Me.qdtTmPckrArFrom.AssociateLabelPadding = 0
        Me.qdtTmPckrArFrom.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qdtTmPckrArFrom.AssociateLabelText = Nothing
        Me.qdtTmPckrArFrom.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdtTmPckrArFrom.ChangeBackColorOnFocus = True
        Me.qdtTmPckrArFrom.CustomFormat = "MM/dd/yyyy"
        Me.qdtTmPckrArFrom.DateOnError = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs)
        Me.qdtTmPckrArFrom.DateOnScreen = New Date(2007, 6, 11, 0, 0, 0, 0)
        Me.qdtTmPckrArFrom.DateTimeFormat = CType(1, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat)
        Me.qdtTmPckrArFrom.Editable = True
        Me.qdtTmPckrArFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdtTmPckrArFrom.HasAssociateLabel = False
        Me.qdtTmPckrArFrom.Location = New System.Drawing.Point(171, 47)
        Me.qdtTmPckrArFrom.Name = "qdtTmPckrArFrom"
        Me.qdtTmPckrArFrom.Size = New System.Drawing.Size(104, 20)
        Me.qdtTmPckrArFrom.Style = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle)
        Me.qdtTmPckrArFrom.TabIndex = 73
        Me.qdtTmPckrArFrom.TabStop = False
        Me.qdtTmPckrArFrom.Value = New Date(2007, 6, 11, 0, 0, 0, 0)
        '
        'TeltanorLabel27
        '
        Me.TeltanorLabel27.AutoSize = True
        Me.TeltanorLabel27.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel27.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel27.BorderWidth = 1.3!
        Me.TeltanorLabel27.Location = New System.Drawing.Point(141, 51)
        Me.TeltanorLabel27.Name = "TeltanorLabel27"
        Me.TeltanorLabel27.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel27.Size = New System.Drawing.Size(30, 13)
        Me.TeltanorLabel27.TabIndex = 71
        Me.TeltanorLabel27.Text = "From"
        Me.TeltanorLabel27.WillDrawBorder = True
        '
        'TeltanorLabel26
        '
        Me.TeltanorLabel26.AutoSize = True
        Me.TeltanorLabel26.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel26.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel26.BorderWidth = 1.3!
        Me.TeltanorLabel26.Location = New System.Drawing.Point(62, 51)
        Me.TeltanorLabel26.Name = "TeltanorLabel26"
        Me.TeltanorLabel26.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel26.Size = New System.Drawing.Size(43, 13)
        Me.TeltanorLabel26.TabIndex = 70
        Me.TeltanorLabel26.Text = "Arrears "
        Me.TeltanorLabel26.WillDrawBorder = True
        '
        'qdtTmPckrSer310F
        '
        Me.qdtTmPckrSer310F.AssociateLabel = Nothing
        Me.qdtTmPckrSer310F.AssociateLabelAutoSize = False
        Me.qdtTmPckrSer310F.AssociateLabelHighlightOnFocus = False
        Me.qdtTmPckrSer310F.AssociateLabelPadding = 0
        Me.qdtTmPckrSer310F.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qdtTmPckrSer310F.AssociateLabelText = Nothing
        Me.qdtTmPckrSer310F.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdtTmPckrSer310F.ChangeBackColorOnFocus = True
        Me.qdtTmPckrSer310F.CustomFormat = "MM/dd/yyyy"
        Me.qdtTmPckrSer310F.DateOnError = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs)
        Me.qdtTmPckrSer310F.DateOnScreen = New Date(2007, 6, 11, 0, 0, 0, 0)
        Me.qdtTmPckrSer310F.DateTimeFormat = CType(1, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat)
        Me.qdtTmPckrSer310F.Editable = True
        Me.qdtTmPckrSer310F.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdtTmPckrSer310F.HasAssociateLabel = False
        Me.qdtTmPckrSer310F.Location = New System.Drawing.Point(171, 21)
        Me.qdtTmPckrSer310F.Name = "qdtTmPckrSer310F"
        Me.qdtTmPckrSer310F.Size = New System.Drawing.Size(104, 20)
        Me.qdtTmPckrSer310F.Style = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle)
        Me.qdtTmPckrSer310F.TabIndex = 65
        Me.qdtTmPckrSer310F.TabStop = False
        Me.qdtTmPckrSer310F.Value = New Date(2007, 6, 11, 0, 0, 0, 0)
        '
        'qdtTmPckrArTo
        '
        Me.qdtTmPckrArTo.AssociateLabel = Nothing
        Me.qdtTmPckrArTo.AssociateLabelAutoSize = False
        Me.qdtTmPckrArTo.AssociateLabelHighlightOnFocus = False
        Me.qdtTmPckrArTo.AssociateLabelPadding = 0
        Me.qdtTmPckrArTo.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qdtTmPckrArTo.AssociateLabelText = Nothing
        Me.qdtTmPckrArTo.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdtTmPckrArTo.ChangeBackColorOnFocus = True
        Me.qdtTmPckrArTo.CustomFormat = "MM/dd/yyyy"
        Me.qdtTmPckrArTo.DateOnError = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs)
        Me.qdtTmPckrArTo.DateOnScreen = New Date(2007, 6, 11, 0, 0, 0, 0)
        Me.qdtTmPckrArTo.DateTimeFormat = CType(1, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat)
        Me.qdtTmPckrArTo.Editable = True
        Me.qdtTmPckrArTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdtTmPckrArTo.HasAssociateLabel = False
        Me.qdtTmPckrArTo.Location = New System.Drawing.Point(336, 47)
        Me.qdtTmPckrArTo.Name = "qdtTmPckrArTo"
        Me.qdtTmPckrArTo.Size = New System.Drawing.Size(104, 20)
        Me.qdtTmPckrArTo.Style = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle)
        Me.qdtTmPckrArTo.TabIndex = 74
        Me.qdtTmPckrArTo.TabStop = False
        Me.qdtTmPckrArTo.Value = New Date(2007, 6, 11, 0, 0, 0, 0)
        '
        'TeltanorLabel11
        '
        Me.TeltanorLabel11.AutoSize = True
        Me.TeltanorLabel11.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel11.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel11.BorderWidth = 1.3!
        Me.TeltanorLabel11.Location = New System.Drawing.Point(141, 25)
        Me.TeltanorLabel11.Name = "TeltanorLabel11"
        Me.TeltanorLabel11.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel11.Size = New System.Drawing.Size(30, 13)
        Me.TeltanorLabel11.TabIndex = 1
        Me.TeltanorLabel11.Text = "From"
        Me.TeltanorLabel11.WillDrawBorder = True
        '
        'TeltanorLabel28
        '
        Me.TeltanorLabel28.AutoSize = True
        Me.TeltanorLabel28.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel28.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel28.BorderWidth = 1.3!
        Me.TeltanorLabel28.Location = New System.Drawing.Point(315, 51)
        Me.TeltanorLabel28.Name = "TeltanorLabel28"
        Me.TeltanorLabel28.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel28.Size = New System.Drawing.Size(20, 13)
        Me.TeltanorLabel28.TabIndex = 72
        Me.TeltanorLabel28.Text = "To"
        Me.TeltanorLabel28.WillDrawBorder = True
        '
        'qlblRCA215SercF
        '
        Me.qlblRCA215SercF.AutoSize = True
        Me.qlblRCA215SercF.BorderColor = System.Drawing.Color.Blue
        Me.qlblRCA215SercF.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblRCA215SercF.BorderWidth = 1.3!
        Me.qlblRCA215SercF.Location = New System.Drawing.Point(30, 25)
        Me.qlblRCA215SercF.Name = "qlblRCA215SercF"
        Me.qlblRCA215SercF.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblRCA215SercF.Size = New System.Drawing.Size(76, 13)
        Me.qlblRCA215SercF.TabIndex = 0
        Me.qlblRCA215SercF.Text = "Service Period"
        Me.qlblRCA215SercF.WillDrawBorder = True
        '
        'qdtTmPckrSer310T
        '
        Me.qdtTmPckrSer310T.AssociateLabel = Nothing
        Me.qdtTmPckrSer310T.AssociateLabelAutoSize = False
        Me.qdtTmPckrSer310T.AssociateLabelHighlightOnFocus = False
        Me.qdtTmPckrSer310T.AssociateLabelPadding = 0
        Me.qdtTmPckrSer310T.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qdtTmPckrSer310T.AssociateLabelText = Nothing
        Me.qdtTmPckrSer310T.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdtTmPckrSer310T.ChangeBackColorOnFocus = True
        Me.qdtTmPckrSer310T.CustomFormat = "MM/dd/yyyy"
        Me.qdtTmPckrSer310T.DateOnError = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs)
        Me.qdtTmPckrSer310T.DateOnScreen = New Date(2007, 6, 11, 0, 0, 0, 0)
        Me.qdtTmPckrSer310T.DateTimeFormat = CType(1, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat)
        Me.qdtTmPckrSer310T.Editable = True
        Me.qdtTmPckrSer310T.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdtTmPckrSer310T.HasAssociateLabel = False
        Me.qdtTmPckrSer310T.Location = New System.Drawing.Point(335, 21)
        Me.qdtTmPckrSer310T.Name = "qdtTmPckrSer310T"
        Me.qdtTmPckrSer310T.Size = New System.Drawing.Size(104, 20)
        Me.qdtTmPckrSer310T.Style = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle)
        Me.qdtTmPckrSer310T.TabIndex = 69
        Me.qdtTmPckrSer310T.TabStop = False
        Me.qdtTmPckrSer310T.Value = New Date(2007, 6, 11, 0, 0, 0, 0)
        '
        'TeltanorLabel12
        '
        Me.TeltanorLabel12.AutoSize = True
        Me.TeltanorLabel12.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel12.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel12.BorderWidth = 1.3!
        Me.TeltanorLabel12.Location = New System.Drawing.Point(314, 25)
        Me.TeltanorLabel12.Name = "TeltanorLabel12"
        Me.TeltanorLabel12.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel12.Size = New System.Drawing.Size(20, 13)
        Me.TeltanorLabel12.TabIndex = 68
        Me.TeltanorLabel12.Text = "To"
        Me.TeltanorLabel12.WillDrawBorder = True
        '
        'qgrpBxRCA500
        '
        Me.qgrpBxRCA500.Controls.Add(Me.qlblCmtDateFrom)
        Me.qgrpBxRCA500.Controls.Add(Me.qtxtBxError2)
        Me.qgrpBxRCA500.Controls.Add(Me.qdtTmPckrCmtTo)
        Me.qgrpBxRCA500.Controls.Add(Me.qlblCmtDateTo)
        Me.qgrpBxRCA500.Controls.Add(Me.qbttnCmnType)
        Me.qgrpBxRCA500.Controls.Add(Me.qlblCmtDate)
        Me.qgrpBxRCA500.Controls.Add(Me.qdtTmPckrCmtFrom)
        Me.qgrpBxRCA500.Controls.Add(Me.qtxtBxError10)
        Me.qgrpBxRCA500.Controls.Add(Me.qlblCmtType)
        Me.qgrpBxRCA500.Controls.Add(Me.qtxtBxError9)
        Me.qgrpBxRCA500.Controls.Add(Me.qtxtBxCmtType9)
        Me.qgrpBxRCA500.Controls.Add(Me.qtxtBxCmtType8)
        Me.qgrpBxRCA500.Controls.Add(Me.qtxtBxCmtType10)
        Me.qgrpBxRCA500.Controls.Add(Me.qtxtBxCmtType7)
        Me.qgrpBxRCA500.Controls.Add(Me.qtxtBxCmtType6)
        Me.qgrpBxRCA500.Controls.Add(Me.qtxtBxCmtType5)
        Me.qgrpBxRCA500.Controls.Add(Me.qtxtBxCmtType2)
        Me.qgrpBxRCA500.Controls.Add(Me.qtxtBxError8)
        Me.qgrpBxRCA500.Controls.Add(Me.qtxtBxCmtType4)
        Me.qgrpBxRCA500.Controls.Add(Me.qtxtBxCmtType3)
        Me.qgrpBxRCA500.Controls.Add(Me.qtxtBxError7)
        Me.qgrpBxRCA500.Controls.Add(Me.qtxtBxCmtType1)
        Me.qgrpBxRCA500.Controls.Add(Me.qcmbBxCom)
        Me.qgrpBxRCA500.Controls.Add(Me.qtxtBxError6)
        Me.qgrpBxRCA500.Controls.Add(Me.qtxtBxError5)
        Me.qgrpBxRCA500.Controls.Add(Me.qtxtBxError4)
        Me.qgrpBxRCA500.Controls.Add(Me.qtxtBxError3)
        Me.qgrpBxRCA500.Controls.Add(Me.qlblCom)
        Me.qgrpBxRCA500.Controls.Add(Me.qtxtBxError1)
        Me.qgrpBxRCA500.Controls.Add(Me.qlblErrorCode)
        Me.qgrpBxRCA500.Controls.Add(Me.qcmbBxRCA500Sort)
        Me.qgrpBxRCA500.Controls.Add(Me.qlblRCASort)
        Me.qgrpBxRCA500.Location = New System.Drawing.Point(58, 502)
        Me.qgrpBxRCA500.Name = "qgrpBxRCA500"
        Me.qgrpBxRCA500.Size = New System.Drawing.Size(638, 126)
        Me.qgrpBxRCA500.TabIndex = 3
        Me.qgrpBxRCA500.TabStop = False
        Me.qgrpBxRCA500.Text = "RCA500"
        '
        'qlblCmtDateFrom
        '
        Me.qlblCmtDateFrom.AutoSize = True
        Me.qlblCmtDateFrom.BorderColor = System.Drawing.Color.Blue
        Me.qlblCmtDateFrom.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblCmtDateFrom.BorderWidth = 1.3!
        Me.qlblCmtDateFrom.Location = New System.Drawing.Point(141, 101)
        Me.qlblCmtDateFrom.Name = "qlblCmtDateFrom"
        Me.qlblCmtDateFrom.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblCmtDateFrom.Size = New System.Drawing.Size(30, 13)
        Me.qlblCmtDateFrom.TabIndex = 66
        Me.qlblCmtDateFrom.Text = "From"
        Me.qlblCmtDateFrom.WillDrawBorder = True
        '
        'qtxtBxError2
        '
        Me.qtxtBxError2.AllowNegativeNumbers = False
        Me.qtxtBxError2.AssociateLabel = Nothing
        Me.qtxtBxError2.AssociateLabelAutoSize = False
        Me.qtxtBxError2.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxError2.AssociateLabelPadding = 0
        Me.qtxtBxError2.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qtxtBxError2.AssociateLabelText = Nothing
        Me.qtxtBxError2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxError2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxError2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxError2.ChangeBackColorOnFocus = True
        Me.qtxtBxError2.ContentSpec = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec)
        Me.qtxtBxError2.Editable = True
        Me.qtxtBxError2.EnforceLowerCase = False
        Me.qtxtBxError2.EnforceNormalCase = False
        Me.qtxtBxError2.EnforceUpperCase = False
        Me.qtxtBxError2.HasAssociateLabel = False
    End Sub


End Class
