Partial Class ucPRTSUB
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'qtxtBxRpTitle
        '
        qtxtBxRpTitle.AssociateLabelAutoSize = False
        qtxtBxRpTitle.AssociateLabelHighlightOnFocus = False
        qtxtBxRpTitle.AssociateLabelPadding = 0
        qtxtBxRpTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NextToLeft
        qtxtBxRpTitle.AssociateLabelText = Nothing
        qtxtBxRpTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtBxRpTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtBxRpTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        qtxtBxRpTitle.ChangeBackColorOnFocus = True
        qtxtBxRpTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Normal
        qtxtBxRpTitle.Editable = True
        qtxtBxRpTitle.EnforceLowerCase = False
        qtxtBxRpTitle.EnforceNormalCase = False
        qtxtBxRpTitle.EnforceUpperCase = False
        qtxtBxRpTitle.HasAssociateLabel = False
        qtxtBxRpTitle.Location = New System.Drawing.Point(145, 15)
        qtxtBxRpTitle.MaxLength = 30
        qtxtBxRpTitle.MoneyPrecision = 2
        qtxtBxRpTitle.Name = "qtxtBxRpTitle"
        qtxtBxRpTitle.Size = New System.Drawing.Size(460, 20)
        qtxtBxRpTitle.StripTabsAndNewlinesFromClipboardText = False
        qtxtBxRpTitle.StripTabsFromClipboardText = True
        qtxtBxRpTitle.TabIndex = 0
        '
        'TeltanorLabel22
        '
        TeltanorLabel22.AutoSize = True
        TeltanorLabel22.BorderColor = System.Drawing.Color.Blue
        TeltanorLabel22.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        TeltanorLabel22.BorderWidth = 1.3!
        TeltanorLabel22.Location = New System.Drawing.Point(76, 18)
        TeltanorLabel22.Name = "TeltanorLabel22"
        TeltanorLabel22.OnFocusForeColor = System.Drawing.Color.Blue
        TeltanorLabel22.Size = New System.Drawing.Size(62, 13)
        TeltanorLabel22.TabIndex = 59
        TeltanorLabel22.Text = "Report Title"
        TeltanorLabel22.WillDrawBorder = True
        '
        'tabSecurity
        '
        Me.tabSecurity.Controls.Add(Me.GroupBox3)
        Me.tabSecurity.Controls.Add(Me.grpboxChangeUsersec)
        Me.tabSecurity.Controls.Add(Me.GroupBox1)
        Me.tabSecurity.Location = New System.Drawing.Point(4, 22)
        Me.tabSecurity.Name = "tabSecurity"
        Me.tabSecurity.Padding = New System.Windows.Forms.Padding(3)
        Me.tabSecurity.Size = New System.Drawing.Size(759, 599)
        Me.tabSecurity.TabIndex = 6
        Me.tabSecurity.Text = "Security"
        Me.tabSecurity.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.TeltanorLabel51)
        Me.GroupBox3.Controls.Add(Me.TeltanorLabel50)
        Me.GroupBox3.Controls.Add(Me.TeltanorLabel41)
        Me.GroupBox3.Controls.Add(Me.TeltanorLabel42)
        Me.GroupBox3.Controls.Add(Me.TeltanorLabel43)
        Me.GroupBox3.Controls.Add(Me.TeltanorLabel45)
        Me.GroupBox3.Controls.Add(Me.TeltanorLabel46)
        Me.GroupBox3.Controls.Add(Me.TeltanorLabel47)
        Me.GroupBox3.Controls.Add(Me.TeltanorLabel48)
        Me.GroupBox3.Controls.Add(Me.TeltanorLabel49)
        Me.GroupBox3.Controls.Add(Me.TeltanorLabel37)
        Me.GroupBox3.Controls.Add(Me.TeltanorLabel38)
        Me.GroupBox3.Controls.Add(Me.TeltanorLabel39)
        Me.GroupBox3.Controls.Add(Me.TeltanorLabel40)
        Me.GroupBox3.Controls.Add(Me.TeltanorLabel35)
        Me.GroupBox3.Controls.Add(Me.TeltanorLabel36)
        Me.GroupBox3.Controls.Add(Me.TeltanorLabel32)
        Me.GroupBox3.Controls.Add(Me.TeltanorLabel28)
        Me.GroupBox3.Location = New System.Drawing.Point(0, 121)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(721, 179)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "PRT030 Values"
        '
        'TeltanorLabel51
        '
        Me.TeltanorLabel51.AutoSize = True
        Me.TeltanorLabel51.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel51.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel51.BorderWidth = 1.3!
        Me.TeltanorLabel51.Location = New System.Drawing.Point(35, 154)
        Me.TeltanorLabel51.Name = "TeltanorLabel51"
        Me.TeltanorLabel51.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel51.Size = New System.Drawing.Size(292, 13)
        Me.TeltanorLabel51.TabIndex = 82
        Me.TeltanorLabel51.Text = "BU, JC, FT, PL, SS, WC, WL are only used in ENH paylines."
        Me.TeltanorLabel51.WillDrawBorder = True
        '
        'TeltanorLabel50
        '
        Me.TeltanorLabel50.AutoSize = True
        Me.TeltanorLabel50.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel50.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel50.BorderWidth = 1.3!
        Me.TeltanorLabel50.Location = New System.Drawing.Point(6, 141)
        Me.TeltanorLabel50.Name = "TeltanorLabel50"
        Me.TeltanorLabel50.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel50.Size = New System.Drawing.Size(407, 13)
        Me.TeltanorLabel50.TabIndex = 81
        Me.TeltanorLabel50.Text = "Note: PO, PS, PT, RB, RC, AC, PC, CC, SD can be used for STD and ENH paylines."
        Me.TeltanorLabel50.WillDrawBorder = True
        '
        'TeltanorLabel41
        '
        Me.TeltanorLabel41.AutoSize = True
        Me.TeltanorLabel41.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel41.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel41.BorderWidth = 1.3!
        Me.TeltanorLabel41.Location = New System.Drawing.Point(187, 116)
        Me.TeltanorLabel41.Name = "TeltanorLabel41"
        Me.TeltanorLabel41.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel41.Size = New System.Drawing.Size(103, 13)
        Me.TeltanorLabel41.TabIndex = 80
        Me.TeltanorLabel41.Text = "WL - Work Location"
        Me.TeltanorLabel41.WillDrawBorder = True
        '
        'TeltanorLabel42
        '
        Me.TeltanorLabel42.AutoSize = True
        Me.TeltanorLabel42.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel42.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel42.BorderWidth = 1.3!
        Me.TeltanorLabel42.Location = New System.Drawing.Point(187, 103)
        Me.TeltanorLabel42.Name = "TeltanorLabel42"
        Me.TeltanorLabel42.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel42.Size = New System.Drawing.Size(105, 13)
        Me.TeltanorLabel42.TabIndex = 79
        Me.TeltanorLabel42.Text = "WC - Work Calendar"
        Me.TeltanorLabel42.WillDrawBorder = True
        '
        'TeltanorLabel43
        '
        Me.TeltanorLabel43.AutoSize = True
        Me.TeltanorLabel43.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel43.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel43.BorderWidth = 1.3!
        Me.TeltanorLabel43.Location = New System.Drawing.Point(187, 90)
        Me.TeltanorLabel43.Name = "TeltanorLabel43"
        Me.TeltanorLabel43.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel43.Size = New System.Drawing.Size(105, 13)
        Me.TeltanorLabel43.TabIndex = 78
        Me.TeltanorLabel43.Text = "SD - Stat Ded Profile"
        Me.TeltanorLabel43.WillDrawBorder = True
        '
        'TeltanorLabel45
        '
        Me.TeltanorLabel45.AutoSize = True
        Me.TeltanorLabel45.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel45.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel45.BorderWidth = 1.3!
        Me.TeltanorLabel45.Location = New System.Drawing.Point(187, 77)
        Me.TeltanorLabel45.Name = "TeltanorLabel45"
        Me.TeltanorLabel45.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel45.Size = New System.Drawing.Size(102, 13)
        Me.TeltanorLabel45.TabIndex = 77
        Me.TeltanorLabel45.Text = "CC - C of Ret Codes"
        Me.TeltanorLabel45.WillDrawBorder = True
        '
        'TeltanorLabel46
        '
        Me.TeltanorLabel46.AutoSize = True
        Me.TeltanorLabel46.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel46.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel46.BorderWidth = 1.3!
        Me.TeltanorLabel46.Location = New System.Drawing.Point(187, 64)
        Me.TeltanorLabel46.Name = "TeltanorLabel46"
        Me.TeltanorLabel46.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel46.Size = New System.Drawing.Size(90, 13)
        Me.TeltanorLabel46.TabIndex = 76
        Me.TeltanorLabel46.Text = "PC - P Ret Codes"
        Me.TeltanorLabel46.WillDrawBorder = True
        '
        'TeltanorLabel47
        '
        Me.TeltanorLabel47.AutoSize = True
        Me.TeltanorLabel47.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel47.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel47.BorderWidth = 1.3!
        Me.TeltanorLabel47.Location = New System.Drawing.Point(187, 51)
        Me.TeltanorLabel47.Name = "TeltanorLabel47"
        Me.TeltanorLabel47.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel47.Size = New System.Drawing.Size(109, 13)
        Me.TeltanorLabel47.TabIndex = 75
        Me.TeltanorLabel47.Text = "AC - AC of Ret Codes"
        Me.TeltanorLabel47.WillDrawBorder = True
        '
        'TeltanorLabel48
        '
        Me.TeltanorLabel48.AutoSize = True
        Me.TeltanorLabel48.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel48.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel48.BorderWidth = 1.3!
        Me.TeltanorLabel48.Location = New System.Drawing.Point(187, 38)
        Me.TeltanorLabel48.Name = "TeltanorLabel48"
        Me.TeltanorLabel48.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel48.Size = New System.Drawing.Size(124, 13)
        Me.TeltanorLabel48.TabIndex = 74
        Me.TeltanorLabel48.Text = "RC - Ret Codes (AC-P-C)"
        Me.TeltanorLabel48.WillDrawBorder = True
        '
        'TeltanorLabel49
        '
        Me.TeltanorLabel49.AutoSize = True
        Me.TeltanorLabel49.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel49.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel49.BorderWidth = 1.3!
        Me.TeltanorLabel49.Location = New System.Drawing.Point(187, 25)
        Me.TeltanorLabel49.Name = "TeltanorLabel49"
        Me.TeltanorLabel49.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel49.Size = New System.Drawing.Size(75, 13)
        Me.TeltanorLabel49.TabIndex = 73
        Me.TeltanorLabel49.Text = "RB - Ret Base"
        Me.TeltanorLabel49.WillDrawBorder = True
        '
        'TeltanorLabel37
        '
        Me.TeltanorLabel37.AutoSize = True
        Me.TeltanorLabel37.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel37.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel37.BorderWidth = 1.3!
        Me.TeltanorLabel37.Location = New System.Drawing.Point(23, 116)
        Me.TeltanorLabel37.Name = "TeltanorLabel37"
        Me.TeltanorLabel37.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel37.Size = New System.Drawing.Size(75, 13)
        Me.TeltanorLabel37.TabIndex = 72
        Me.TeltanorLabel37.Text = "PT - Pay Type"
        Me.TeltanorLabel37.WillDrawBorder = True
        '
        'TeltanorLabel38
        '
        Me.TeltanorLabel38.AutoSize = True
        Me.TeltanorLabel38.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel38.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel38.BorderWidth = 1.3!
        Me.TeltanorLabel38.Location = New System.Drawing.Point(23, 103)
        Me.TeltanorLabel38.Name = "TeltanorLabel38"
        Me.TeltanorLabel38.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel38.Size = New System.Drawing.Size(96, 13)
        Me.TeltanorLabel38.TabIndex = 71
        Me.TeltanorLabel38.Text = "PS - Pay Schedule"
        Me.TeltanorLabel38.WillDrawBorder = True
        '
        'TeltanorLabel39
        '
        Me.TeltanorLabel39.AutoSize = True
        Me.TeltanorLabel39.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel39.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel39.BorderWidth = 1.3!
        Me.TeltanorLabel39.Location = New System.Drawing.Point(23, 90)
        Me.TeltanorLabel39.Name = "TeltanorLabel39"
        Me.TeltanorLabel39.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel39.Size = New System.Drawing.Size(108, 13)
        Me.TeltanorLabel39.TabIndex = 70
        Me.TeltanorLabel39.Text = "PO - Position Number"
        Me.TeltanorLabel39.WillDrawBorder = True
        '
        'TeltanorLabel40
        '
        Me.TeltanorLabel40.AutoSize = True
        Me.TeltanorLabel40.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel40.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel40.BorderWidth = 1.3!
        Me.TeltanorLabel40.Location = New System.Drawing.Point(23, 77)
        Me.TeltanorLabel40.Name = "TeltanorLabel40"
        Me.TeltanorLabel40.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel40.Size = New System.Drawing.Size(107, 13)
        Me.TeltanorLabel40.TabIndex = 69
        Me.TeltanorLabel40.Text = "SS - Salary Schedule"
        Me.TeltanorLabel40.WillDrawBorder = True
        '
        'TeltanorLabel35
        '
        Me.TeltanorLabel35.AutoSize = True
        Me.TeltanorLabel35.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel35.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel35.BorderWidth = 1.3!
        Me.TeltanorLabel35.Location = New System.Drawing.Point(23, 64)
        Me.TeltanorLabel35.Name = "TeltanorLabel35"
        Me.TeltanorLabel35.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel35.Size = New System.Drawing.Size(79, 13)
        Me.TeltanorLabel35.TabIndex = 68
        Me.TeltanorLabel35.Text = "PL - Placement"
        Me.TeltanorLabel35.WillDrawBorder = True
        '
        'TeltanorLabel36
        '
        Me.TeltanorLabel36.AutoSize = True
        Me.TeltanorLabel36.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel36.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel36.BorderWidth = 1.3!
        Me.TeltanorLabel36.Location = New System.Drawing.Point(23, 51)
        Me.TeltanorLabel36.Name = "TeltanorLabel36"
        Me.TeltanorLabel36.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel36.Size = New System.Drawing.Size(49, 13)
        Me.TeltanorLabel36.TabIndex = 67
        Me.TeltanorLabel36.Text = "FT - FTE"
        Me.TeltanorLabel36.WillDrawBorder = True
        '
        'TeltanorLabel32
        '
        Me.TeltanorLabel32.AutoSize = True
        Me.TeltanorLabel32.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel32.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel32.BorderWidth = 1.3!
        Me.TeltanorLabel32.Location = New System.Drawing.Point(23, 38)
        Me.TeltanorLabel32.Name = "TeltanorLabel32"
        Me.TeltanorLabel32.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel32.Size = New System.Drawing.Size(72, 13)
        Me.TeltanorLabel32.TabIndex = 66
        Me.TeltanorLabel32.Text = "JC - Job code"
        Me.TeltanorLabel32.WillDrawBorder = True
        '
        'TeltanorLabel28
        '
        Me.TeltanorLabel28.AutoSize = True
        Me.TeltanorLabel28.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel28.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel28.BorderWidth = 1.3!
        Me.TeltanorLabel28.Location = New System.Drawing.Point(23, 25)
        Me.TeltanorLabel28.Name = "TeltanorLabel28"
        Me.TeltanorLabel28.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel28.Size = New System.Drawing.Size(101, 13)
        Me.TeltanorLabel28.TabIndex = 65
        Me.TeltanorLabel28.Text = "BU - Bargaining unit"
        Me.TeltanorLabel28.WillDrawBorder = True
        '
        'grpboxChangeUsersec
        '
        Me.grpboxChangeUsersec.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpboxChangeUsersec.Controls.Add(Me.txtChangePRT300)
        Me.grpboxChangeUsersec.Controls.Add(Me.txtChangePRT030)
        Me.grpboxChangeUsersec.Controls.Add(Me.TeltanorLabel29)
        Me.grpboxChangeUsersec.Controls.Add(Me.TeltanorLabel31)
        Me.grpboxChangeUsersec.Location = New System.Drawing.Point(0, 306)
        Me.grpboxChangeUsersec.Name = "grpboxChangeUsersec"
        Me.grpboxChangeUsersec.Size = New System.Drawing.Size(721, 83)
        Me.grpboxChangeUsersec.TabIndex = 4
        Me.grpboxChangeUsersec.TabStop = False
        Me.grpboxChangeUsersec.Text = "Security parameters passed to job"
        '
        'txtChangePRT300
        '
        Me.txtChangePRT300.AllowNegativeNumbers = False
        Me.txtChangePRT300.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtChangePRT300.AssociateLabel = Nothing
        Me.txtChangePRT300.AssociateLabelAutoSize = False
        Me.txtChangePRT300.AssociateLabelHighlightOnFocus = False
        Me.txtChangePRT300.AssociateLabelPadding = 0
        Me.txtChangePRT300.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NextToLeft
        Me.txtChangePRT300.AssociateLabelText = Nothing
        Me.txtChangePRT300.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtChangePRT300.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChangePRT300.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtChangePRT300.ChangeBackColorOnFocus = True
        Me.txtChangePRT300.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Normal
        Me.txtChangePRT300.Editable = False
        Me.txtChangePRT300.EnforceLowerCase = False
        Me.txtChangePRT300.EnforceNormalCase = False
        Me.txtChangePRT300.EnforceUpperCase = False
        Me.txtChangePRT300.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChangePRT300.HasAssociateLabel = False
        Me.txtChangePRT300.Location = New System.Drawing.Point(68, 45)
        Me.txtChangePRT300.MaxLength = 70
        Me.txtChangePRT300.MoneyPrecision = 2
        Me.txtChangePRT300.Name = "txtChangePRT300"
        Me.txtChangePRT300.ReadOnly = True
        Me.txtChangePRT300.Size = New System.Drawing.Size(641, 20)
        Me.txtChangePRT300.StripTabsAndNewlinesFromClipboardText = False
        Me.txtChangePRT300.StripTabsFromClipboardText = True
        Me.txtChangePRT300.TabIndex = 67
        '
        'txtChangePRT030
        '
        Me.txtChangePRT030.AllowNegativeNumbers = False
        Me.txtChangePRT030.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtChangePRT030.AssociateLabel = Nothing
        Me.txtChangePRT030.AssociateLabelAutoSize = False
        Me.txtChangePRT030.AssociateLabelHighlightOnFocus = False
        Me.txtChangePRT030.AssociateLabelPadding = 0
        Me.txtChangePRT030.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NextToLeft
        Me.txtChangePRT030.AssociateLabelText = Nothing
        Me.txtChangePRT030.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtChangePRT030.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChangePRT030.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtChangePRT030.ChangeBackColorOnFocus = True
        Me.txtChangePRT030.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Normal
        Me.txtChangePRT030.Editable = False
        Me.txtChangePRT030.EnforceLowerCase = False
        Me.txtChangePRT030.EnforceNormalCase = False
        Me.txtChangePRT030.EnforceUpperCase = False
        Me.txtChangePRT030.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChangePRT030.HasAssociateLabel = False
        Me.txtChangePRT030.Location = New System.Drawing.Point(68, 19)
        Me.txtChangePRT030.MaxLength = 70
        Me.txtChangePRT030.MoneyPrecision = 2
        Me.txtChangePRT030.Name = "txtChangePRT030"
        Me.txtChangePRT030.ReadOnly = True
        Me.txtChangePRT030.Size = New System.Drawing.Size(641, 20)
        Me.txtChangePRT030.StripTabsAndNewlinesFromClipboardText = False
        Me.txtChangePRT030.StripTabsFromClipboardText = True
        Me.txtChangePRT030.TabIndex = 66
        '
        'TeltanorLabel29
        '
        Me.TeltanorLabel29.AutoSize = True
        Me.TeltanorLabel29.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel29.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel29.BorderWidth = 1.3!
        Me.TeltanorLabel29.Location = New System.Drawing.Point(15, 22)
        Me.TeltanorLabel29.Name = "TeltanorLabel29"
        Me.TeltanorLabel29.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel29.Size = New System.Drawing.Size(47, 13)
        Me.TeltanorLabel29.TabIndex = 63
        Me.TeltanorLabel29.Text = "PRT030"
        Me.TeltanorLabel29.WillDrawBorder = True
        '
        'TeltanorLabel31
        '
        Me.TeltanorLabel31.AutoSize = True
        Me.TeltanorLabel31.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel31.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel31.BorderWidth = 1.3!
        Me.TeltanorLabel31.Location = New System.Drawing.Point(15, 48)
        Me.TeltanorLabel31.Name = "TeltanorLabel31"
        Me.TeltanorLabel31.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel31.Size = New System.Drawing.Size(47, 13)
        Me.TeltanorLabel31.TabIndex = 62
        Me.TeltanorLabel31.Text = "PRT300"
        Me.TeltanorLabel31.WillDrawBorder = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.txtPRT300)
        Me.GroupBox1.Controls.Add(Me.txtPRT030)
        Me.GroupBox1.Controls.Add(Me.txtPRTSUB)
        Me.GroupBox1.Controls.Add(Me.TeltanorLabel27)
        Me.GroupBox1.Controls.Add(Me.TeltanorLabel26)
        Me.GroupBox1.Controls.Add(Me.TeltanorLabel24)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(721, 109)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Usersec Values"
        '
        'txtPRT300
        '
        Me.txtPRT300.AllowNegativeNumbers = False
        Me.txtPRT300.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPRT300.AssociateLabel = Nothing
        Me.txtPRT300.AssociateLabelAutoSize = False
        Me.txtPRT300.AssociateLabelHighlightOnFocus = False
        Me.txtPRT300.AssociateLabelPadding = 0
        Me.txtPRT300.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NextToLeft
        Me.txtPRT300.AssociateLabelText = Nothing
        Me.txtPRT300.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtPRT300.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtPRT300.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtPRT300.ChangeBackColorOnFocus = True
        Me.txtPRT300.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Normal
        Me.txtPRT300.Editable = False
        Me.txtPRT300.EnforceLowerCase = False
        Me.txtPRT300.EnforceNormalCase = False
        Me.txtPRT300.EnforceUpperCase = False
        Me.txtPRT300.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPRT300.HasAssociateLabel = False
        Me.txtPRT300.Location = New System.Drawing.Point(74, 71)
        Me.txtPRT300.MaxLength = 70
        Me.txtPRT300.MoneyPrecision = 2
        Me.txtPRT300.Name = "txtPRT300"
        Me.txtPRT300.ReadOnly = True
        Me.txtPRT300.Size = New System.Drawing.Size(641, 20)
        Me.txtPRT300.StripTabsAndNewlinesFromClipboardText = False
        Me.txtPRT300.StripTabsFromClipboardText = True
        Me.txtPRT300.TabIndex = 67
        '
        'txtPRT030
        '
        Me.txtPRT030.AllowNegativeNumbers = False
        Me.txtPRT030.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPRT030.AssociateLabel = Nothing
        Me.txtPRT030.AssociateLabelAutoSize = False
        Me.txtPRT030.AssociateLabelHighlightOnFocus = False
        Me.txtPRT030.AssociateLabelPadding = 0
        Me.txtPRT030.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NextToLeft
        Me.txtPRT030.AssociateLabelText = Nothing
        Me.txtPRT030.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtPRT030.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtPRT030.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtPRT030.ChangeBackColorOnFocus = True
        Me.txtPRT030.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Normal
        Me.txtPRT030.Editable = False
        Me.txtPRT030.EnforceLowerCase = False
        Me.txtPRT030.EnforceNormalCase = False
        Me.txtPRT030.EnforceUpperCase = False
        Me.txtPRT030.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPRT030.HasAssociateLabel = False
        Me.txtPRT030.Location = New System.Drawing.Point(74, 45)
        Me.txtPRT030.MaxLength = 70
        Me.txtPRT030.MoneyPrecision = 2
        Me.txtPRT030.Name = "txtPRT030"
        Me.txtPRT030.ReadOnly = True
        Me.txtPRT030.Size = New System.Drawing.Size(641, 20)
        Me.txtPRT030.StripTabsAndNewlinesFromClipboardText = False
        Me.txtPRT030.StripTabsFromClipboardText = True
        Me.txtPRT030.TabIndex = 66
        '
        'txtPRTSUB
        '
        Me.txtPRTSUB.AllowNegativeNumbers = False
        Me.txtPRTSUB.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPRTSUB.AssociateLabel = Nothing
        Me.txtPRTSUB.AssociateLabelAutoSize = False
        Me.txtPRTSUB.AssociateLabelHighlightOnFocus = False
        Me.txtPRTSUB.AssociateLabelPadding = 0
        Me.txtPRTSUB.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NextToLeft
        Me.txtPRTSUB.AssociateLabelText = Nothing
        Me.txtPRTSUB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtPRTSUB.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtPRTSUB.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtPRTSUB.ChangeBackColorOnFocus = True
        Me.txtPRTSUB.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Normal
        Me.txtPRTSUB.Editable = False
        Me.txtPRTSUB.EnforceLowerCase = False
        Me.txtPRTSUB.EnforceNormalCase = False
        Me.txtPRTSUB.EnforceUpperCase = False
        Me.txtPRTSUB.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPRTSUB.HasAssociateLabel = False
        Me.txtPRTSUB.Location = New System.Drawing.Point(74, 19)
        Me.txtPRTSUB.MaxLength = 70
        Me.txtPRTSUB.MoneyPrecision = 2
        Me.txtPRTSUB.Name = "txtPRTSUB"
        Me.txtPRTSUB.ReadOnly = True
        Me.txtPRTSUB.Size = New System.Drawing.Size(641, 20)
        Me.txtPRTSUB.StripTabsAndNewlinesFromClipboardText = False
        Me.txtPRTSUB.StripTabsFromClipboardText = True
        Me.txtPRTSUB.TabIndex = 65
        '
        'TeltanorLabel27
        '
        Me.TeltanorLabel27.AutoSize = True
        Me.TeltanorLabel27.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel27.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel27.BorderWidth = 1.3!
        Me.TeltanorLabel27.Location = New System.Drawing.Point(17, 22)
        Me.TeltanorLabel27.Name = "TeltanorLabel27"
        Me.TeltanorLabel27.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel27.Size = New System.Drawing.Size(51, 13)
        Me.TeltanorLabel27.TabIndex = 64
        Me.TeltanorLabel27.Text = "PRTSUB"
        Me.TeltanorLabel27.WillDrawBorder = True
        '
        'TeltanorLabel26
        '
        Me.TeltanorLabel26.AutoSize = True
        Me.TeltanorLabel26.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel26.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel26.BorderWidth = 1.3!
        Me.TeltanorLabel26.Location = New System.Drawing.Point(21, 48)
        Me.TeltanorLabel26.Name = "TeltanorLabel26"
        Me.TeltanorLabel26.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel26.Size = New System.Drawing.Size(47, 13)
        Me.TeltanorLabel26.TabIndex = 63
        Me.TeltanorLabel26.Text = "PRT030"
        Me.TeltanorLabel26.WillDrawBorder = True
        '
        'TeltanorLabel24
        '
        Me.TeltanorLabel24.AutoSize = True
        Me.TeltanorLabel24.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel24.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel24.BorderWidth = 1.3!
        Me.TeltanorLabel24.Location = New System.Drawing.Point(21, 74)
        Me.TeltanorLabel24.Name = "TeltanorLabel24"
        Me.TeltanorLabel24.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel24.Size = New System.Drawing.Size(47, 13)
        Me.TeltanorLabel24.TabIndex = 62
        Me.TeltanorLabel24.Text = "PRT300"
        Me.TeltanorLabel24.WillDrawBorder = True
        '
        'qcmbBuildPayLines
        '
        Me.qcmbBuildPayLines.AssociateLabel = Nothing
        Me.qcmbBuildPayLines.AssociateLabelAutoSize = False
        Me.qcmbBuildPayLines.AssociateLabelHighlightOnFocus = False
        Me.qcmbBuildPayLines.AssociateLabelPadding = 0
        Me.qcmbBuildPayLines.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NextToLeft
        Me.qcmbBuildPayLines.AssociateLabelText = Nothing
        Me.qcmbBuildPayLines.BackColor = System.Drawing.Color.White
        Me.qcmbBuildPayLines.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBuildPayLines.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbBuildPayLines.Editable = True
        Me.qcmbBuildPayLines.FormattingEnabled = True
        Me.qcmbBuildPayLines.GrowOnGotFocus = False
        Me.qcmbBuildPayLines.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.Off
        Me.qcmbBuildPayLines.HasAssociateLabel = False
        Me.qcmbBuildPayLines.IsMasterFile = False
        Me.qcmbBuildPayLines.Location = New System.Drawing.Point(145, 98)
        Me.qcmbBuildPayLines.Name = "qcmbBuildPayLines"
        Me.qcmbBuildPayLines.Size = New System.Drawing.Size(448, 21)
        Me.qcmbBuildPayLines.TabIndex = 427
        '
        'TeltanorLabel52
        '
        Me.TeltanorLabel52.AutoSize = True
        Me.TeltanorLabel52.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel52.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel52.BorderWidth = 1.3!
        Me.TeltanorLabel52.Location = New System.Drawing.Point(19, 101)
        Me.TeltanorLabel52.Name = "TeltanorLabel52"
        Me.TeltanorLabel52.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel52.Size = New System.Drawing.Size(119, 13)
        Me.TeltanorLabel52.TabIndex = 428
        Me.TeltanorLabel52.Text = "Create Pay Line Option:"
        Me.TeltanorLabel52.WillDrawBorder = True
        '
        'UcMFAccountFields1
        '
        Me.UcMFAccountFields1.CurrDataTable = Nothing
        Me.UcMFAccountFields1.Location = New System.Drawing.Point(72, 354)
        Me.UcMFAccountFields1.Name = "UcMFAccountFields1"
        Me.UcMFAccountFields1.Size = New System.Drawing.Size(597, 142)
        Me.UcMFAccountFields1.TabIndex = 260
        '
        'ucPRTSUB
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tabctrlReports)
        Me.Name = "ucPRTSUB"
        Me.Size = New System.Drawing.Size(800, 656)
        Me.tabctrlReports.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.grdMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabReportSelections.ResumeLayout(False)
        Me.tabReportSelections.PerformLayout()
        CType(Me.qgrdFiles, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabSSN.ResumeLayout(False)
        Me.tabSSN.PerformLayout()
        Me.tabSecurity.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.grpboxChangeUsersec.ResumeLayout(False)
        Me.grpboxChangeUsersec.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
    End Sub
End Class
