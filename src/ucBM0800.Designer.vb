<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucBM0800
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
        Me.tabctrlReports = New System.Windows.Forms.TabControl()
        Me.tabReportSelections = New System.Windows.Forms.TabPage()
        Me.qcmbUpdateOnAge = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel9 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbUpdateMode = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel12 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtPackageCode1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qbttnPackageLevel = New System.Windows.Forms.Button()
        Me.TeltanorLabel27 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qbttnPackageCode = New System.Windows.Forms.Button()
        Me.TeltanorLabel26 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtPackageLevel5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPackageLevel4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPackageLevel3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPackageLevel2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPackageLevel1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPackageCode5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPackageCode4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPackageCode3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPackageCode2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qbttnBenefitStatus = New System.Windows.Forms.Button()
        Me.TeltanorLabel11 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtBenefitStatus5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBenefitStatus4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBenefitStatus3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBenefitStatus2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBenefitStatus1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel24 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qbttnRC = New System.Windows.Forms.Button()
        Me.qtxtRC5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtRC4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtRC3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtRC2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtRC1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qbttnBU = New System.Windows.Forms.Button()
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbAllPlans = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbBxRunMode = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel23 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel20 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel19 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel18 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel17 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel10 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qdateExit = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.TeltanorLabel7 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbBxSort = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel8 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel21 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtBxRpTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel22 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel29 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel31 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbPrimary = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbSection125 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel32 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbCobra = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qtxtDFlag = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel28 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtMFlag = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel30 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qchkUpdatedAgesOnly = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.tabctrlReports.SuspendLayout()
        Me.tabReportSelections.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabctrlReports
        '
        Me.tabctrlReports.Controls.Add(Me.tabReportSelections)
        Me.tabctrlReports.Location = New System.Drawing.Point(15, 56)
        Me.tabctrlReports.Name = "tabctrlReports"
        Me.tabctrlReports.SelectedIndex = 0
        Me.tabctrlReports.Size = New System.Drawing.Size(805, 408)
        Me.tabctrlReports.TabIndex = 35
        '
        'tabReportSelections
        '
        Me.tabReportSelections.Controls.Add(Me.qchkUpdatedAgesOnly)
        Me.tabReportSelections.Controls.Add(Me.qcmbUpdateOnAge)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel9)
        Me.tabReportSelections.Controls.Add(Me.qcmbUpdateMode)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel12)
        Me.tabReportSelections.Controls.Add(Me.qtxtPackageCode1)
        Me.tabReportSelections.Controls.Add(Me.qbttnPackageLevel)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel27)
        Me.tabReportSelections.Controls.Add(Me.qbttnPackageCode)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel26)
        Me.tabReportSelections.Controls.Add(Me.qtxtPackageLevel5)
        Me.tabReportSelections.Controls.Add(Me.qtxtPackageLevel4)
        Me.tabReportSelections.Controls.Add(Me.qtxtPackageLevel3)
        Me.tabReportSelections.Controls.Add(Me.qtxtPackageLevel2)
        Me.tabReportSelections.Controls.Add(Me.qtxtPackageLevel1)
        Me.tabReportSelections.Controls.Add(Me.qtxtPackageCode5)
        Me.tabReportSelections.Controls.Add(Me.qtxtPackageCode4)
        Me.tabReportSelections.Controls.Add(Me.qtxtPackageCode3)
        Me.tabReportSelections.Controls.Add(Me.qtxtPackageCode2)
        Me.tabReportSelections.Controls.Add(Me.qbttnBenefitStatus)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel11)
        Me.tabReportSelections.Controls.Add(Me.qtxtBenefitStatus5)
        Me.tabReportSelections.Controls.Add(Me.qtxtBenefitStatus4)
        Me.tabReportSelections.Controls.Add(Me.qtxtBenefitStatus3)
        Me.tabReportSelections.Controls.Add(Me.qtxtBenefitStatus2)
        Me.tabReportSelections.Controls.Add(Me.qtxtBenefitStatus1)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel24)
        Me.tabReportSelections.Controls.Add(Me.qbttnRC)
        Me.tabReportSelections.Controls.Add(Me.qtxtRC5)
        Me.tabReportSelections.Controls.Add(Me.qtxtRC4)
        Me.tabReportSelections.Controls.Add(Me.qtxtRC3)
        Me.tabReportSelections.Controls.Add(Me.qtxtRC2)
        Me.tabReportSelections.Controls.Add(Me.qtxtRC1)
        Me.tabReportSelections.Controls.Add(Me.qtxtBU5)
        Me.tabReportSelections.Controls.Add(Me.qtxtBU4)
        Me.tabReportSelections.Controls.Add(Me.qtxtBU3)
        Me.tabReportSelections.Controls.Add(Me.qtxtBU2)
        Me.tabReportSelections.Controls.Add(Me.qtxtBU1)
        Me.tabReportSelections.Controls.Add(Me.qbttnBU)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel1)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel2)
        Me.tabReportSelections.Controls.Add(Me.qcmbBxRunMode)
        Me.tabReportSelections.Controls.Add(Me.qcmbAllPlans)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel20)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel23)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel19)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel18)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel17)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel10)
        Me.tabReportSelections.Controls.Add(Me.qdateExit)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel7)
        Me.tabReportSelections.Controls.Add(Me.qcmbBxSort)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel8)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel21)
        Me.tabReportSelections.Controls.Add(Me.qtxtBxRpTitle)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel22)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel31)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel29)
        Me.tabReportSelections.Controls.Add(Me.qcmbSection125)
        Me.tabReportSelections.Controls.Add(Me.qcmbPrimary)
        Me.tabReportSelections.Controls.Add(Me.qtxtDFlag)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel32)
        Me.tabReportSelections.Controls.Add(Me.qcmbCobra)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel28)
        Me.tabReportSelections.Controls.Add(Me.qtxtMFlag)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel30)
        Me.tabReportSelections.Location = New System.Drawing.Point(4, 22)
        Me.tabReportSelections.Name = "tabReportSelections"
        Me.tabReportSelections.Padding = New System.Windows.Forms.Padding(3)
        Me.tabReportSelections.Size = New System.Drawing.Size(797, 382)
        Me.tabReportSelections.TabIndex = 1
        Me.tabReportSelections.Text = "Report Selections"
        Me.tabReportSelections.UseVisualStyleBackColor = True
        '
        'qcmbUpdateOnAge
        '
        Me.qcmbUpdateOnAge.AssociateLabel = Nothing
        Me.qcmbUpdateOnAge.AssociateLabelAutoSize = False
        Me.qcmbUpdateOnAge.AssociateLabelHighlightOnFocus = False
        Me.qcmbUpdateOnAge.AssociateLabelPadding = 0
        Me.qcmbUpdateOnAge.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbUpdateOnAge.AssociateLabelText = Nothing
        Me.qcmbUpdateOnAge.BackColor = System.Drawing.Color.White
        Me.qcmbUpdateOnAge.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbUpdateOnAge.Editable = True
        Me.qcmbUpdateOnAge.FormattingEnabled = True
        Me.qcmbUpdateOnAge.GrowOnGotFocus = False
        Me.qcmbUpdateOnAge.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbUpdateOnAge.HasAssociateLabel = False
        Me.qcmbUpdateOnAge.IsMasterFile = False
        Me.qcmbUpdateOnAge.Location = New System.Drawing.Point(198, 143)
        Me.qcmbUpdateOnAge.Name = "qcmbUpdateOnAge"
        Me.qcmbUpdateOnAge.Size = New System.Drawing.Size(53, 21)
        Me.qcmbUpdateOnAge.TabIndex = 158
        '
        'TeltanorLabel9
        '
        Me.TeltanorLabel9.AutoSize = True
        Me.TeltanorLabel9.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel9.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel9.BorderWidth = 1.3!
        Me.TeltanorLabel9.Location = New System.Drawing.Point(47, 146)
        Me.TeltanorLabel9.Name = "TeltanorLabel9"
        Me.TeltanorLabel9.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel9.Size = New System.Drawing.Size(149, 13)
        Me.TeltanorLabel9.TabIndex = 159
        Me.TeltanorLabel9.Text = "Update Levels Based on Age:"
        Me.TeltanorLabel9.WillDrawBorder = True
        '
        'qcmbUpdateMode
        '
        Me.qcmbUpdateMode.AssociateLabel = Nothing
        Me.qcmbUpdateMode.AssociateLabelAutoSize = False
        Me.qcmbUpdateMode.AssociateLabelHighlightOnFocus = False
        Me.qcmbUpdateMode.AssociateLabelPadding = 0
        Me.qcmbUpdateMode.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbUpdateMode.AssociateLabelText = Nothing
        Me.qcmbUpdateMode.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbUpdateMode.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbUpdateMode.BackColor = System.Drawing.Color.White
        Me.qcmbUpdateMode.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbUpdateMode.Editable = True
        Me.qcmbUpdateMode.FormattingEnabled = True
        Me.qcmbUpdateMode.GrowOnGotFocus = False
        Me.qcmbUpdateMode.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbUpdateMode.HasAssociateLabel = False
        Me.qcmbUpdateMode.IsMasterFile = False
        Me.qcmbUpdateMode.Items.AddRange(New Object() {"L - Leave group", "A - Alpha"})
        Me.qcmbUpdateMode.Location = New System.Drawing.Point(198, 90)
        Me.qcmbUpdateMode.Name = "qcmbUpdateMode"
        Me.qcmbUpdateMode.Size = New System.Drawing.Size(130, 21)
        Me.qcmbUpdateMode.TabIndex = 156
        '
        'TeltanorLabel12
        '
        Me.TeltanorLabel12.AutoSize = True
        Me.TeltanorLabel12.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel12.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel12.BorderWidth = 1.3!
        Me.TeltanorLabel12.Location = New System.Drawing.Point(124, 93)
        Me.TeltanorLabel12.Name = "TeltanorLabel12"
        Me.TeltanorLabel12.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel12.Size = New System.Drawing.Size(75, 13)
        Me.TeltanorLabel12.TabIndex = 157
        Me.TeltanorLabel12.Text = "Update Mode:"
        Me.TeltanorLabel12.WillDrawBorder = True
        '
        'qtxtPackageCode1
        '
        Me.qtxtPackageCode1.AllowNegativeNumbers = False
        Me.qtxtPackageCode1.AssociateLabel = Nothing
        Me.qtxtPackageCode1.AssociateLabelAutoSize = False
        Me.qtxtPackageCode1.AssociateLabelHighlightOnFocus = False
        Me.qtxtPackageCode1.AssociateLabelPadding = 0
        Me.qtxtPackageCode1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPackageCode1.AssociateLabelText = Nothing
        Me.qtxtPackageCode1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageCode1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageCode1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPackageCode1.ChangeBackColorOnFocus = True
        Me.qtxtPackageCode1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPackageCode1.Editable = True
        Me.qtxtPackageCode1.EnforceLowerCase = False
        Me.qtxtPackageCode1.EnforceNormalCase = False
        Me.qtxtPackageCode1.EnforceUpperCase = False
        Me.qtxtPackageCode1.HasAssociateLabel = False
        Me.qtxtPackageCode1.Location = New System.Drawing.Point(198, 238)
        Me.qtxtPackageCode1.MaxLength = 2
        Me.qtxtPackageCode1.MoneyPrecision = 2
        Me.qtxtPackageCode1.Name = "qtxtPackageCode1"
        Me.qtxtPackageCode1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPackageCode1.TabIndex = 32
        '
        'qbttnPackageLevel
        '
        Me.qbttnPackageLevel.Location = New System.Drawing.Point(427, 264)
        Me.qbttnPackageLevel.Name = "qbttnPackageLevel"
        Me.qbttnPackageLevel.Size = New System.Drawing.Size(26, 26)
        Me.qbttnPackageLevel.TabIndex = 130
        Me.qbttnPackageLevel.TabStop = False
        Me.qbttnPackageLevel.UseVisualStyleBackColor = True
        '
        'TeltanorLabel27
        '
        Me.TeltanorLabel27.AutoSize = True
        Me.TeltanorLabel27.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel27.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel27.BorderWidth = 1.3!
        Me.TeltanorLabel27.Location = New System.Drawing.Point(273, 271)
        Me.TeltanorLabel27.Name = "TeltanorLabel27"
        Me.TeltanorLabel27.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel27.Size = New System.Drawing.Size(140, 13)
        Me.TeltanorLabel27.TabIndex = 129
        Me.TeltanorLabel27.Text = "Select Package Level Code"
        Me.TeltanorLabel27.WillDrawBorder = True
        '
        'qbttnPackageCode
        '
        Me.qbttnPackageCode.Location = New System.Drawing.Point(198, 264)
        Me.qbttnPackageCode.Name = "qbttnPackageCode"
        Me.qbttnPackageCode.Size = New System.Drawing.Size(26, 26)
        Me.qbttnPackageCode.TabIndex = 128
        Me.qbttnPackageCode.TabStop = False
        Me.qbttnPackageCode.UseVisualStyleBackColor = True
        '
        'TeltanorLabel26
        '
        Me.TeltanorLabel26.AutoSize = True
        Me.TeltanorLabel26.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel26.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel26.BorderWidth = 1.3!
        Me.TeltanorLabel26.Location = New System.Drawing.Point(79, 271)
        Me.TeltanorLabel26.Name = "TeltanorLabel26"
        Me.TeltanorLabel26.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel26.Size = New System.Drawing.Size(111, 13)
        Me.TeltanorLabel26.TabIndex = 127
        Me.TeltanorLabel26.Text = "Select Package Code"
        Me.TeltanorLabel26.WillDrawBorder = True
        '
        'qtxtPackageLevel5
        '
        Me.qtxtPackageLevel5.AllowNegativeNumbers = False
        Me.qtxtPackageLevel5.AssociateLabel = Nothing
        Me.qtxtPackageLevel5.AssociateLabelAutoSize = False
        Me.qtxtPackageLevel5.AssociateLabelHighlightOnFocus = False
        Me.qtxtPackageLevel5.AssociateLabelPadding = 0
        Me.qtxtPackageLevel5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPackageLevel5.AssociateLabelText = Nothing
        Me.qtxtPackageLevel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageLevel5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageLevel5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPackageLevel5.ChangeBackColorOnFocus = True
        Me.qtxtPackageLevel5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPackageLevel5.Editable = True
        Me.qtxtPackageLevel5.EnforceLowerCase = False
        Me.qtxtPackageLevel5.EnforceNormalCase = False
        Me.qtxtPackageLevel5.EnforceUpperCase = False
        Me.qtxtPackageLevel5.HasAssociateLabel = False
        Me.qtxtPackageLevel5.Location = New System.Drawing.Point(721, 237)
        Me.qtxtPackageLevel5.MaxLength = 4
        Me.qtxtPackageLevel5.MoneyPrecision = 2
        Me.qtxtPackageLevel5.Name = "qtxtPackageLevel5"
        Me.qtxtPackageLevel5.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPackageLevel5.TabIndex = 46
        '
        'qtxtPackageLevel4
        '
        Me.qtxtPackageLevel4.AllowNegativeNumbers = False
        Me.qtxtPackageLevel4.AssociateLabel = Nothing
        Me.qtxtPackageLevel4.AssociateLabelAutoSize = False
        Me.qtxtPackageLevel4.AssociateLabelHighlightOnFocus = False
        Me.qtxtPackageLevel4.AssociateLabelPadding = 0
        Me.qtxtPackageLevel4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPackageLevel4.AssociateLabelText = Nothing
        Me.qtxtPackageLevel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageLevel4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageLevel4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPackageLevel4.ChangeBackColorOnFocus = True
        Me.qtxtPackageLevel4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPackageLevel4.Editable = True
        Me.qtxtPackageLevel4.EnforceLowerCase = False
        Me.qtxtPackageLevel4.EnforceNormalCase = False
        Me.qtxtPackageLevel4.EnforceUpperCase = False
        Me.qtxtPackageLevel4.HasAssociateLabel = False
        Me.qtxtPackageLevel4.Location = New System.Drawing.Point(603, 237)
        Me.qtxtPackageLevel4.MaxLength = 4
        Me.qtxtPackageLevel4.MoneyPrecision = 2
        Me.qtxtPackageLevel4.Name = "qtxtPackageLevel4"
        Me.qtxtPackageLevel4.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPackageLevel4.TabIndex = 43
        '
        'qtxtPackageLevel3
        '
        Me.qtxtPackageLevel3.AllowNegativeNumbers = False
        Me.qtxtPackageLevel3.AssociateLabel = Nothing
        Me.qtxtPackageLevel3.AssociateLabelAutoSize = False
        Me.qtxtPackageLevel3.AssociateLabelHighlightOnFocus = False
        Me.qtxtPackageLevel3.AssociateLabelPadding = 0
        Me.qtxtPackageLevel3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPackageLevel3.AssociateLabelText = Nothing
        Me.qtxtPackageLevel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageLevel3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageLevel3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPackageLevel3.ChangeBackColorOnFocus = True
        Me.qtxtPackageLevel3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPackageLevel3.Editable = True
        Me.qtxtPackageLevel3.EnforceLowerCase = False
        Me.qtxtPackageLevel3.EnforceNormalCase = False
        Me.qtxtPackageLevel3.EnforceUpperCase = False
        Me.qtxtPackageLevel3.HasAssociateLabel = False
        Me.qtxtPackageLevel3.Location = New System.Drawing.Point(483, 238)
        Me.qtxtPackageLevel3.MaxLength = 4
        Me.qtxtPackageLevel3.MoneyPrecision = 2
        Me.qtxtPackageLevel3.Name = "qtxtPackageLevel3"
        Me.qtxtPackageLevel3.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPackageLevel3.TabIndex = 40
        '
        'qtxtPackageLevel2
        '
        Me.qtxtPackageLevel2.AllowNegativeNumbers = False
        Me.qtxtPackageLevel2.AssociateLabel = Nothing
        Me.qtxtPackageLevel2.AssociateLabelAutoSize = False
        Me.qtxtPackageLevel2.AssociateLabelHighlightOnFocus = False
        Me.qtxtPackageLevel2.AssociateLabelPadding = 0
        Me.qtxtPackageLevel2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPackageLevel2.AssociateLabelText = Nothing
        Me.qtxtPackageLevel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageLevel2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageLevel2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPackageLevel2.ChangeBackColorOnFocus = True
        Me.qtxtPackageLevel2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPackageLevel2.Editable = True
        Me.qtxtPackageLevel2.EnforceLowerCase = False
        Me.qtxtPackageLevel2.EnforceNormalCase = False
        Me.qtxtPackageLevel2.EnforceUpperCase = False
        Me.qtxtPackageLevel2.HasAssociateLabel = False
        Me.qtxtPackageLevel2.Location = New System.Drawing.Point(366, 238)
        Me.qtxtPackageLevel2.MaxLength = 4
        Me.qtxtPackageLevel2.MoneyPrecision = 2
        Me.qtxtPackageLevel2.Name = "qtxtPackageLevel2"
        Me.qtxtPackageLevel2.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPackageLevel2.TabIndex = 37
        '
        'qtxtPackageLevel1
        '
        Me.qtxtPackageLevel1.AllowNegativeNumbers = False
        Me.qtxtPackageLevel1.AssociateLabel = Nothing
        Me.qtxtPackageLevel1.AssociateLabelAutoSize = False
        Me.qtxtPackageLevel1.AssociateLabelHighlightOnFocus = False
        Me.qtxtPackageLevel1.AssociateLabelPadding = 0
        Me.qtxtPackageLevel1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPackageLevel1.AssociateLabelText = Nothing
        Me.qtxtPackageLevel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageLevel1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageLevel1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPackageLevel1.ChangeBackColorOnFocus = True
        Me.qtxtPackageLevel1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPackageLevel1.Editable = True
        Me.qtxtPackageLevel1.EnforceLowerCase = False
        Me.qtxtPackageLevel1.EnforceNormalCase = False
        Me.qtxtPackageLevel1.EnforceUpperCase = False
        Me.qtxtPackageLevel1.HasAssociateLabel = False
        Me.qtxtPackageLevel1.Location = New System.Drawing.Point(252, 238)
        Me.qtxtPackageLevel1.MaxLength = 4
        Me.qtxtPackageLevel1.MoneyPrecision = 2
        Me.qtxtPackageLevel1.Name = "qtxtPackageLevel1"
        Me.qtxtPackageLevel1.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPackageLevel1.TabIndex = 34
        '
        'qtxtPackageCode5
        '
        Me.qtxtPackageCode5.AllowNegativeNumbers = False
        Me.qtxtPackageCode5.AssociateLabel = Nothing
        Me.qtxtPackageCode5.AssociateLabelAutoSize = False
        Me.qtxtPackageCode5.AssociateLabelHighlightOnFocus = False
        Me.qtxtPackageCode5.AssociateLabelPadding = 0
        Me.qtxtPackageCode5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPackageCode5.AssociateLabelText = Nothing
        Me.qtxtPackageCode5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageCode5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageCode5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPackageCode5.ChangeBackColorOnFocus = True
        Me.qtxtPackageCode5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPackageCode5.Editable = True
        Me.qtxtPackageCode5.EnforceLowerCase = False
        Me.qtxtPackageCode5.EnforceNormalCase = False
        Me.qtxtPackageCode5.EnforceUpperCase = False
        Me.qtxtPackageCode5.HasAssociateLabel = False
        Me.qtxtPackageCode5.Location = New System.Drawing.Point(667, 238)
        Me.qtxtPackageCode5.MaxLength = 2
        Me.qtxtPackageCode5.MoneyPrecision = 2
        Me.qtxtPackageCode5.Name = "qtxtPackageCode5"
        Me.qtxtPackageCode5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPackageCode5.TabIndex = 44
        '
        'qtxtPackageCode4
        '
        Me.qtxtPackageCode4.AllowNegativeNumbers = False
        Me.qtxtPackageCode4.AssociateLabel = Nothing
        Me.qtxtPackageCode4.AssociateLabelAutoSize = False
        Me.qtxtPackageCode4.AssociateLabelHighlightOnFocus = False
        Me.qtxtPackageCode4.AssociateLabelPadding = 0
        Me.qtxtPackageCode4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPackageCode4.AssociateLabelText = Nothing
        Me.qtxtPackageCode4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageCode4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageCode4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPackageCode4.ChangeBackColorOnFocus = True
        Me.qtxtPackageCode4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPackageCode4.Editable = True
        Me.qtxtPackageCode4.EnforceLowerCase = False
        Me.qtxtPackageCode4.EnforceNormalCase = False
        Me.qtxtPackageCode4.EnforceUpperCase = False
        Me.qtxtPackageCode4.HasAssociateLabel = False
        Me.qtxtPackageCode4.Location = New System.Drawing.Point(546, 237)
        Me.qtxtPackageCode4.MaxLength = 2
        Me.qtxtPackageCode4.MoneyPrecision = 2
        Me.qtxtPackageCode4.Name = "qtxtPackageCode4"
        Me.qtxtPackageCode4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPackageCode4.TabIndex = 41
        '
        'qtxtPackageCode3
        '
        Me.qtxtPackageCode3.AcceptsReturn = True
        Me.qtxtPackageCode3.AllowNegativeNumbers = False
        Me.qtxtPackageCode3.AssociateLabel = Nothing
        Me.qtxtPackageCode3.AssociateLabelAutoSize = False
        Me.qtxtPackageCode3.AssociateLabelHighlightOnFocus = False
        Me.qtxtPackageCode3.AssociateLabelPadding = 0
        Me.qtxtPackageCode3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPackageCode3.AssociateLabelText = Nothing
        Me.qtxtPackageCode3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageCode3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageCode3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPackageCode3.ChangeBackColorOnFocus = True
        Me.qtxtPackageCode3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPackageCode3.Editable = True
        Me.qtxtPackageCode3.EnforceLowerCase = False
        Me.qtxtPackageCode3.EnforceNormalCase = False
        Me.qtxtPackageCode3.EnforceUpperCase = False
        Me.qtxtPackageCode3.HasAssociateLabel = False
        Me.qtxtPackageCode3.Location = New System.Drawing.Point(427, 237)
        Me.qtxtPackageCode3.MaxLength = 2
        Me.qtxtPackageCode3.MoneyPrecision = 2
        Me.qtxtPackageCode3.Name = "qtxtPackageCode3"
        Me.qtxtPackageCode3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPackageCode3.TabIndex = 38
        '
        'qtxtPackageCode2
        '
        Me.qtxtPackageCode2.AllowNegativeNumbers = False
        Me.qtxtPackageCode2.AssociateLabel = Nothing
        Me.qtxtPackageCode2.AssociateLabelAutoSize = False
        Me.qtxtPackageCode2.AssociateLabelHighlightOnFocus = False
        Me.qtxtPackageCode2.AssociateLabelPadding = 0
        Me.qtxtPackageCode2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPackageCode2.AssociateLabelText = Nothing
        Me.qtxtPackageCode2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageCode2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageCode2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPackageCode2.ChangeBackColorOnFocus = True
        Me.qtxtPackageCode2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtPackageCode2.Editable = True
        Me.qtxtPackageCode2.EnforceLowerCase = False
        Me.qtxtPackageCode2.EnforceNormalCase = False
        Me.qtxtPackageCode2.EnforceUpperCase = False
        Me.qtxtPackageCode2.HasAssociateLabel = False
        Me.qtxtPackageCode2.Location = New System.Drawing.Point(312, 238)
        Me.qtxtPackageCode2.MaxLength = 2
        Me.qtxtPackageCode2.MoneyPrecision = 2
        Me.qtxtPackageCode2.Name = "qtxtPackageCode2"
        Me.qtxtPackageCode2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPackageCode2.TabIndex = 35
        '
        'qbttnBenefitStatus
        '
        Me.qbttnBenefitStatus.Location = New System.Drawing.Point(83, 208)
        Me.qbttnBenefitStatus.Name = "qbttnBenefitStatus"
        Me.qbttnBenefitStatus.Size = New System.Drawing.Size(26, 26)
        Me.qbttnBenefitStatus.TabIndex = 114
        Me.qbttnBenefitStatus.TabStop = False
        Me.qbttnBenefitStatus.UseVisualStyleBackColor = True
        '
        'TeltanorLabel11
        '
        Me.TeltanorLabel11.AutoSize = True
        Me.TeltanorLabel11.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel11.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel11.BorderWidth = 1.3!
        Me.TeltanorLabel11.Location = New System.Drawing.Point(81, 240)
        Me.TeltanorLabel11.Name = "TeltanorLabel11"
        Me.TeltanorLabel11.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel11.Size = New System.Drawing.Size(109, 13)
        Me.TeltanorLabel11.TabIndex = 120
        Me.TeltanorLabel11.Text = "Package/Level Code"
        Me.TeltanorLabel11.WillDrawBorder = True
        '
        'qtxtBenefitStatus5
        '
        Me.qtxtBenefitStatus5.AllowNegativeNumbers = False
        Me.qtxtBenefitStatus5.AssociateLabel = Nothing
        Me.qtxtBenefitStatus5.AssociateLabelAutoSize = False
        Me.qtxtBenefitStatus5.AssociateLabelHighlightOnFocus = False
        Me.qtxtBenefitStatus5.AssociateLabelPadding = 0
        Me.qtxtBenefitStatus5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBenefitStatus5.AssociateLabelText = Nothing
        Me.qtxtBenefitStatus5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBenefitStatus5.ChangeBackColorOnFocus = True
        Me.qtxtBenefitStatus5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtBenefitStatus5.Editable = True
        Me.qtxtBenefitStatus5.EnforceLowerCase = False
        Me.qtxtBenefitStatus5.EnforceNormalCase = False
        Me.qtxtBenefitStatus5.EnforceUpperCase = False
        Me.qtxtBenefitStatus5.HasAssociateLabel = False
        Me.qtxtBenefitStatus5.Location = New System.Drawing.Point(342, 212)
        Me.qtxtBenefitStatus5.MaxLength = 2
        Me.qtxtBenefitStatus5.MoneyPrecision = 2
        Me.qtxtBenefitStatus5.Name = "qtxtBenefitStatus5"
        Me.qtxtBenefitStatus5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBenefitStatus5.TabIndex = 31
        '
        'qtxtBenefitStatus4
        '
        Me.qtxtBenefitStatus4.AllowNegativeNumbers = False
        Me.qtxtBenefitStatus4.AssociateLabel = Nothing
        Me.qtxtBenefitStatus4.AssociateLabelAutoSize = False
        Me.qtxtBenefitStatus4.AssociateLabelHighlightOnFocus = False
        Me.qtxtBenefitStatus4.AssociateLabelPadding = 0
        Me.qtxtBenefitStatus4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBenefitStatus4.AssociateLabelText = Nothing
        Me.qtxtBenefitStatus4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBenefitStatus4.ChangeBackColorOnFocus = True
        Me.qtxtBenefitStatus4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtBenefitStatus4.Editable = True
        Me.qtxtBenefitStatus4.EnforceLowerCase = False
        Me.qtxtBenefitStatus4.EnforceNormalCase = False
        Me.qtxtBenefitStatus4.EnforceUpperCase = False
        Me.qtxtBenefitStatus4.HasAssociateLabel = False
        Me.qtxtBenefitStatus4.Location = New System.Drawing.Point(306, 212)
        Me.qtxtBenefitStatus4.MaxLength = 2
        Me.qtxtBenefitStatus4.MoneyPrecision = 2
        Me.qtxtBenefitStatus4.Name = "qtxtBenefitStatus4"
        Me.qtxtBenefitStatus4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBenefitStatus4.TabIndex = 30
        '
        'qtxtBenefitStatus3
        '
        Me.qtxtBenefitStatus3.AcceptsReturn = True
        Me.qtxtBenefitStatus3.AllowNegativeNumbers = False
        Me.qtxtBenefitStatus3.AssociateLabel = Nothing
        Me.qtxtBenefitStatus3.AssociateLabelAutoSize = False
        Me.qtxtBenefitStatus3.AssociateLabelHighlightOnFocus = False
        Me.qtxtBenefitStatus3.AssociateLabelPadding = 0
        Me.qtxtBenefitStatus3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBenefitStatus3.AssociateLabelText = Nothing
        Me.qtxtBenefitStatus3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBenefitStatus3.ChangeBackColorOnFocus = True
        Me.qtxtBenefitStatus3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtBenefitStatus3.Editable = True
        Me.qtxtBenefitStatus3.EnforceLowerCase = False
        Me.qtxtBenefitStatus3.EnforceNormalCase = False
        Me.qtxtBenefitStatus3.EnforceUpperCase = False
        Me.qtxtBenefitStatus3.HasAssociateLabel = False
        Me.qtxtBenefitStatus3.Location = New System.Drawing.Point(270, 212)
        Me.qtxtBenefitStatus3.MaxLength = 2
        Me.qtxtBenefitStatus3.MoneyPrecision = 2
        Me.qtxtBenefitStatus3.Name = "qtxtBenefitStatus3"
        Me.qtxtBenefitStatus3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBenefitStatus3.TabIndex = 29
        '
        'qtxtBenefitStatus2
        '
        Me.qtxtBenefitStatus2.AllowNegativeNumbers = False
        Me.qtxtBenefitStatus2.AssociateLabel = Nothing
        Me.qtxtBenefitStatus2.AssociateLabelAutoSize = False
        Me.qtxtBenefitStatus2.AssociateLabelHighlightOnFocus = False
        Me.qtxtBenefitStatus2.AssociateLabelPadding = 0
        Me.qtxtBenefitStatus2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBenefitStatus2.AssociateLabelText = Nothing
        Me.qtxtBenefitStatus2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBenefitStatus2.ChangeBackColorOnFocus = True
        Me.qtxtBenefitStatus2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtBenefitStatus2.Editable = True
        Me.qtxtBenefitStatus2.EnforceLowerCase = False
        Me.qtxtBenefitStatus2.EnforceNormalCase = False
        Me.qtxtBenefitStatus2.EnforceUpperCase = False
        Me.qtxtBenefitStatus2.HasAssociateLabel = False
        Me.qtxtBenefitStatus2.Location = New System.Drawing.Point(234, 212)
        Me.qtxtBenefitStatus2.MaxLength = 2
        Me.qtxtBenefitStatus2.MoneyPrecision = 2
        Me.qtxtBenefitStatus2.Name = "qtxtBenefitStatus2"
        Me.qtxtBenefitStatus2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBenefitStatus2.TabIndex = 28
        '
        'qtxtBenefitStatus1
        '
        Me.qtxtBenefitStatus1.AllowNegativeNumbers = False
        Me.qtxtBenefitStatus1.AssociateLabel = Nothing
        Me.qtxtBenefitStatus1.AssociateLabelAutoSize = False
        Me.qtxtBenefitStatus1.AssociateLabelHighlightOnFocus = False
        Me.qtxtBenefitStatus1.AssociateLabelPadding = 0
        Me.qtxtBenefitStatus1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBenefitStatus1.AssociateLabelText = Nothing
        Me.qtxtBenefitStatus1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBenefitStatus1.ChangeBackColorOnFocus = True
        Me.qtxtBenefitStatus1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtBenefitStatus1.Editable = True
        Me.qtxtBenefitStatus1.EnforceLowerCase = False
        Me.qtxtBenefitStatus1.EnforceNormalCase = False
        Me.qtxtBenefitStatus1.EnforceUpperCase = False
        Me.qtxtBenefitStatus1.HasAssociateLabel = False
        Me.qtxtBenefitStatus1.Location = New System.Drawing.Point(198, 212)
        Me.qtxtBenefitStatus1.MaxLength = 2
        Me.qtxtBenefitStatus1.MoneyPrecision = 2
        Me.qtxtBenefitStatus1.Name = "qtxtBenefitStatus1"
        Me.qtxtBenefitStatus1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBenefitStatus1.TabIndex = 27
        '
        'TeltanorLabel24
        '
        Me.TeltanorLabel24.AutoSize = True
        Me.TeltanorLabel24.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel24.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel24.BorderWidth = 1.3!
        Me.TeltanorLabel24.Location = New System.Drawing.Point(117, 215)
        Me.TeltanorLabel24.Name = "TeltanorLabel24"
        Me.TeltanorLabel24.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel24.Size = New System.Drawing.Size(73, 13)
        Me.TeltanorLabel24.TabIndex = 113
        Me.TeltanorLabel24.Text = "Benefit Status"
        Me.TeltanorLabel24.WillDrawBorder = True
        '
        'qbttnRC
        '
        Me.qbttnRC.Location = New System.Drawing.Point(409, 175)
        Me.qbttnRC.Name = "qbttnRC"
        Me.qbttnRC.Size = New System.Drawing.Size(26, 26)
        Me.qbttnRC.TabIndex = 107
        Me.qbttnRC.TabStop = False
        Me.qbttnRC.UseVisualStyleBackColor = True
        '
        'qtxtRC5
        '
        Me.qtxtRC5.AllowNegativeNumbers = False
        Me.qtxtRC5.AssociateLabel = Nothing
        Me.qtxtRC5.AssociateLabelAutoSize = False
        Me.qtxtRC5.AssociateLabelHighlightOnFocus = False
        Me.qtxtRC5.AssociateLabelPadding = 0
        Me.qtxtRC5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtRC5.AssociateLabelText = Nothing
        Me.qtxtRC5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRC5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRC5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRC5.ChangeBackColorOnFocus = True
        Me.qtxtRC5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtRC5.Editable = True
        Me.qtxtRC5.EnforceLowerCase = False
        Me.qtxtRC5.EnforceNormalCase = False
        Me.qtxtRC5.EnforceUpperCase = False
        Me.qtxtRC5.HasAssociateLabel = False
        Me.qtxtRC5.Location = New System.Drawing.Point(658, 180)
        Me.qtxtRC5.MaxLength = 2
        Me.qtxtRC5.MoneyPrecision = 2
        Me.qtxtRC5.Name = "qtxtRC5"
        Me.qtxtRC5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtRC5.TabIndex = 26
        '
        'qtxtRC4
        '
        Me.qtxtRC4.AllowNegativeNumbers = False
        Me.qtxtRC4.AssociateLabel = Nothing
        Me.qtxtRC4.AssociateLabelAutoSize = False
        Me.qtxtRC4.AssociateLabelHighlightOnFocus = False
        Me.qtxtRC4.AssociateLabelPadding = 0
        Me.qtxtRC4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtRC4.AssociateLabelText = Nothing
        Me.qtxtRC4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRC4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRC4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRC4.ChangeBackColorOnFocus = True
        Me.qtxtRC4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtRC4.Editable = True
        Me.qtxtRC4.EnforceLowerCase = False
        Me.qtxtRC4.EnforceNormalCase = False
        Me.qtxtRC4.EnforceUpperCase = False
        Me.qtxtRC4.HasAssociateLabel = False
        Me.qtxtRC4.Location = New System.Drawing.Point(622, 180)
        Me.qtxtRC4.MaxLength = 2
        Me.qtxtRC4.MoneyPrecision = 2
        Me.qtxtRC4.Name = "qtxtRC4"
        Me.qtxtRC4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtRC4.TabIndex = 25
        '
        'qtxtRC3
        '
        Me.qtxtRC3.AcceptsReturn = True
        Me.qtxtRC3.AllowNegativeNumbers = False
        Me.qtxtRC3.AssociateLabel = Nothing
        Me.qtxtRC3.AssociateLabelAutoSize = False
        Me.qtxtRC3.AssociateLabelHighlightOnFocus = False
        Me.qtxtRC3.AssociateLabelPadding = 0
        Me.qtxtRC3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtRC3.AssociateLabelText = Nothing
        Me.qtxtRC3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRC3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRC3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRC3.ChangeBackColorOnFocus = True
        Me.qtxtRC3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtRC3.Editable = True
        Me.qtxtRC3.EnforceLowerCase = False
        Me.qtxtRC3.EnforceNormalCase = False
        Me.qtxtRC3.EnforceUpperCase = False
        Me.qtxtRC3.HasAssociateLabel = False
        Me.qtxtRC3.Location = New System.Drawing.Point(586, 180)
        Me.qtxtRC3.MaxLength = 2
        Me.qtxtRC3.MoneyPrecision = 2
        Me.qtxtRC3.Name = "qtxtRC3"
        Me.qtxtRC3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtRC3.TabIndex = 24
        '
        'qtxtRC2
        '
        Me.qtxtRC2.AllowNegativeNumbers = False
        Me.qtxtRC2.AssociateLabel = Nothing
        Me.qtxtRC2.AssociateLabelAutoSize = False
        Me.qtxtRC2.AssociateLabelHighlightOnFocus = False
        Me.qtxtRC2.AssociateLabelPadding = 0
        Me.qtxtRC2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtRC2.AssociateLabelText = Nothing
        Me.qtxtRC2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRC2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRC2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRC2.ChangeBackColorOnFocus = True
        Me.qtxtRC2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtRC2.Editable = True
        Me.qtxtRC2.EnforceLowerCase = False
        Me.qtxtRC2.EnforceNormalCase = False
        Me.qtxtRC2.EnforceUpperCase = False
        Me.qtxtRC2.HasAssociateLabel = False
        Me.qtxtRC2.Location = New System.Drawing.Point(550, 180)
        Me.qtxtRC2.MaxLength = 2
        Me.qtxtRC2.MoneyPrecision = 2
        Me.qtxtRC2.Name = "qtxtRC2"
        Me.qtxtRC2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtRC2.TabIndex = 23
        '
        'qtxtRC1
        '
        Me.qtxtRC1.AllowNegativeNumbers = False
        Me.qtxtRC1.AssociateLabel = Nothing
        Me.qtxtRC1.AssociateLabelAutoSize = False
        Me.qtxtRC1.AssociateLabelHighlightOnFocus = False
        Me.qtxtRC1.AssociateLabelPadding = 0
        Me.qtxtRC1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtRC1.AssociateLabelText = Nothing
        Me.qtxtRC1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRC1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRC1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRC1.ChangeBackColorOnFocus = True
        Me.qtxtRC1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtRC1.Editable = True
        Me.qtxtRC1.EnforceLowerCase = False
        Me.qtxtRC1.EnforceNormalCase = False
        Me.qtxtRC1.EnforceUpperCase = False
        Me.qtxtRC1.HasAssociateLabel = False
        Me.qtxtRC1.Location = New System.Drawing.Point(514, 180)
        Me.qtxtRC1.MaxLength = 2
        Me.qtxtRC1.MoneyPrecision = 2
        Me.qtxtRC1.Name = "qtxtRC1"
        Me.qtxtRC1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtRC1.TabIndex = 22
        '
        'qtxtBU5
        '
        Me.qtxtBU5.AllowNegativeNumbers = False
        Me.qtxtBU5.AssociateLabel = Nothing
        Me.qtxtBU5.AssociateLabelAutoSize = False
        Me.qtxtBU5.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU5.AssociateLabelPadding = 0
        Me.qtxtBU5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBU5.AssociateLabelText = Nothing
        Me.qtxtBU5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU5.ChangeBackColorOnFocus = True
        Me.qtxtBU5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtBU5.Editable = True
        Me.qtxtBU5.EnforceLowerCase = False
        Me.qtxtBU5.EnforceNormalCase = False
        Me.qtxtBU5.EnforceUpperCase = False
        Me.qtxtBU5.HasAssociateLabel = False
        Me.qtxtBU5.Location = New System.Drawing.Point(342, 179)
        Me.qtxtBU5.MaxLength = 2
        Me.qtxtBU5.MoneyPrecision = 2
        Me.qtxtBU5.Name = "qtxtBU5"
        Me.qtxtBU5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU5.TabIndex = 21
        '
        'qtxtBU4
        '
        Me.qtxtBU4.AllowNegativeNumbers = False
        Me.qtxtBU4.AssociateLabel = Nothing
        Me.qtxtBU4.AssociateLabelAutoSize = False
        Me.qtxtBU4.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU4.AssociateLabelPadding = 0
        Me.qtxtBU4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBU4.AssociateLabelText = Nothing
        Me.qtxtBU4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU4.ChangeBackColorOnFocus = True
        Me.qtxtBU4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtBU4.Editable = True
        Me.qtxtBU4.EnforceLowerCase = False
        Me.qtxtBU4.EnforceNormalCase = False
        Me.qtxtBU4.EnforceUpperCase = False
        Me.qtxtBU4.HasAssociateLabel = False
        Me.qtxtBU4.Location = New System.Drawing.Point(306, 179)
        Me.qtxtBU4.MaxLength = 2
        Me.qtxtBU4.MoneyPrecision = 2
        Me.qtxtBU4.Name = "qtxtBU4"
        Me.qtxtBU4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU4.TabIndex = 20
        '
        'qtxtBU3
        '
        Me.qtxtBU3.AcceptsReturn = True
        Me.qtxtBU3.AllowNegativeNumbers = False
        Me.qtxtBU3.AssociateLabel = Nothing
        Me.qtxtBU3.AssociateLabelAutoSize = False
        Me.qtxtBU3.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU3.AssociateLabelPadding = 0
        Me.qtxtBU3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBU3.AssociateLabelText = Nothing
        Me.qtxtBU3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU3.ChangeBackColorOnFocus = True
        Me.qtxtBU3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtBU3.Editable = True
        Me.qtxtBU3.EnforceLowerCase = False
        Me.qtxtBU3.EnforceNormalCase = False
        Me.qtxtBU3.EnforceUpperCase = False
        Me.qtxtBU3.HasAssociateLabel = False
        Me.qtxtBU3.Location = New System.Drawing.Point(270, 179)
        Me.qtxtBU3.MaxLength = 2
        Me.qtxtBU3.MoneyPrecision = 2
        Me.qtxtBU3.Name = "qtxtBU3"
        Me.qtxtBU3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU3.TabIndex = 19
        '
        'qtxtBU2
        '
        Me.qtxtBU2.AllowNegativeNumbers = False
        Me.qtxtBU2.AssociateLabel = Nothing
        Me.qtxtBU2.AssociateLabelAutoSize = False
        Me.qtxtBU2.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU2.AssociateLabelPadding = 0
        Me.qtxtBU2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBU2.AssociateLabelText = Nothing
        Me.qtxtBU2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU2.ChangeBackColorOnFocus = True
        Me.qtxtBU2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtBU2.Editable = True
        Me.qtxtBU2.EnforceLowerCase = False
        Me.qtxtBU2.EnforceNormalCase = False
        Me.qtxtBU2.EnforceUpperCase = False
        Me.qtxtBU2.HasAssociateLabel = False
        Me.qtxtBU2.Location = New System.Drawing.Point(234, 179)
        Me.qtxtBU2.MaxLength = 2
        Me.qtxtBU2.MoneyPrecision = 2
        Me.qtxtBU2.Name = "qtxtBU2"
        Me.qtxtBU2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU2.TabIndex = 18
        '
        'qtxtBU1
        '
        Me.qtxtBU1.AllowNegativeNumbers = False
        Me.qtxtBU1.AssociateLabel = Nothing
        Me.qtxtBU1.AssociateLabelAutoSize = False
        Me.qtxtBU1.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU1.AssociateLabelPadding = 0
        Me.qtxtBU1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBU1.AssociateLabelText = Nothing
        Me.qtxtBU1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU1.ChangeBackColorOnFocus = True
        Me.qtxtBU1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtBU1.Editable = True
        Me.qtxtBU1.EnforceLowerCase = False
        Me.qtxtBU1.EnforceNormalCase = False
        Me.qtxtBU1.EnforceUpperCase = False
        Me.qtxtBU1.HasAssociateLabel = False
        Me.qtxtBU1.Location = New System.Drawing.Point(198, 179)
        Me.qtxtBU1.MaxLength = 2
        Me.qtxtBU1.MoneyPrecision = 2
        Me.qtxtBU1.Name = "qtxtBU1"
        Me.qtxtBU1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU1.TabIndex = 17
        '
        'qbttnBU
        '
        Me.qbttnBU.Location = New System.Drawing.Point(83, 176)
        Me.qbttnBU.Name = "qbttnBU"
        Me.qbttnBU.Size = New System.Drawing.Size(26, 26)
        Me.qbttnBU.TabIndex = 106
        Me.qbttnBU.TabStop = False
        Me.qbttnBU.UseVisualStyleBackColor = True
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(111, 183)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(79, 13)
        Me.TeltanorLabel1.TabIndex = 94
        Me.TeltanorLabel1.Text = "Bargaining Unit"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = True
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = 1.3!
        Me.TeltanorLabel2.Location = New System.Drawing.Point(442, 183)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(67, 13)
        Me.TeltanorLabel2.TabIndex = 100
        Me.TeltanorLabel2.Text = "Report Code"
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'qcmbAllPlans
        '
        Me.qcmbAllPlans.AssociateLabel = Nothing
        Me.qcmbAllPlans.AssociateLabelAutoSize = False
        Me.qcmbAllPlans.AssociateLabelHighlightOnFocus = False
        Me.qcmbAllPlans.AssociateLabelPadding = 0
        Me.qcmbAllPlans.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbAllPlans.AssociateLabelText = Nothing
        Me.qcmbAllPlans.BackColor = System.Drawing.Color.White
        Me.qcmbAllPlans.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbAllPlans.Editable = True
        Me.qcmbAllPlans.FormattingEnabled = True
        Me.qcmbAllPlans.GrowOnGotFocus = False
        Me.qcmbAllPlans.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbAllPlans.HasAssociateLabel = False
        Me.qcmbAllPlans.IsMasterFile = False
        Me.qcmbAllPlans.Location = New System.Drawing.Point(199, 349)
        Me.qcmbAllPlans.Name = "qcmbAllPlans"
        Me.qcmbAllPlans.Size = New System.Drawing.Size(53, 21)
        Me.qcmbAllPlans.TabIndex = 69
        '
        'qcmbBxRunMode
        '
        Me.qcmbBxRunMode.AssociateLabel = Nothing
        Me.qcmbBxRunMode.AssociateLabelAutoSize = False
        Me.qcmbBxRunMode.AssociateLabelHighlightOnFocus = False
        Me.qcmbBxRunMode.AssociateLabelPadding = 0
        Me.qcmbBxRunMode.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbBxRunMode.AssociateLabelText = Nothing
        Me.qcmbBxRunMode.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbBxRunMode.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbBxRunMode.BackColor = System.Drawing.Color.White
        Me.qcmbBxRunMode.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBxRunMode.Editable = True
        Me.qcmbBxRunMode.FormattingEnabled = True
        Me.qcmbBxRunMode.GrowOnGotFocus = False
        Me.qcmbBxRunMode.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbBxRunMode.HasAssociateLabel = False
        Me.qcmbBxRunMode.IsMasterFile = False
        Me.qcmbBxRunMode.Items.AddRange(New Object() {"L - Leave group", "A - Alpha"})
        Me.qcmbBxRunMode.Location = New System.Drawing.Point(198, 63)
        Me.qcmbBxRunMode.Name = "qcmbBxRunMode"
        Me.qcmbBxRunMode.Size = New System.Drawing.Size(130, 21)
        Me.qcmbBxRunMode.TabIndex = 10
        '
        'TeltanorLabel23
        '
        Me.TeltanorLabel23.AutoSize = True
        Me.TeltanorLabel23.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel23.BorderWidth = 1.3!
        Me.TeltanorLabel23.Location = New System.Drawing.Point(111, 352)
        Me.TeltanorLabel23.Name = "TeltanorLabel23"
        Me.TeltanorLabel23.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.Size = New System.Drawing.Size(86, 13)
        Me.TeltanorLabel23.TabIndex = 93
        Me.TeltanorLabel23.Text = "All Plans Posted:"
        Me.TeltanorLabel23.WillDrawBorder = True
        '
        'TeltanorLabel20
        '
        Me.TeltanorLabel20.AutoSize = True
        Me.TeltanorLabel20.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel20.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel20.BorderWidth = 1.3!
        Me.TeltanorLabel20.Location = New System.Drawing.Point(703, 241)
        Me.TeltanorLabel20.Name = "TeltanorLabel20"
        Me.TeltanorLabel20.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel20.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel20.TabIndex = 45
        Me.TeltanorLabel20.Text = "/"
        Me.TeltanorLabel20.WillDrawBorder = True
        '
        'TeltanorLabel19
        '
        Me.TeltanorLabel19.AutoSize = True
        Me.TeltanorLabel19.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel19.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel19.BorderWidth = 1.3!
        Me.TeltanorLabel19.Location = New System.Drawing.Point(585, 240)
        Me.TeltanorLabel19.Name = "TeltanorLabel19"
        Me.TeltanorLabel19.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel19.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel19.TabIndex = 42
        Me.TeltanorLabel19.Text = "/"
        Me.TeltanorLabel19.WillDrawBorder = True
        '
        'TeltanorLabel18
        '
        Me.TeltanorLabel18.AutoSize = True
        Me.TeltanorLabel18.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel18.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel18.BorderWidth = 1.3!
        Me.TeltanorLabel18.Location = New System.Drawing.Point(465, 241)
        Me.TeltanorLabel18.Name = "TeltanorLabel18"
        Me.TeltanorLabel18.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel18.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel18.TabIndex = 39
        Me.TeltanorLabel18.Text = "/"
        Me.TeltanorLabel18.WillDrawBorder = True
        '
        'TeltanorLabel17
        '
        Me.TeltanorLabel17.AutoSize = True
        Me.TeltanorLabel17.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel17.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel17.BorderWidth = 1.3!
        Me.TeltanorLabel17.Location = New System.Drawing.Point(348, 241)
        Me.TeltanorLabel17.Name = "TeltanorLabel17"
        Me.TeltanorLabel17.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel17.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel17.TabIndex = 36
        Me.TeltanorLabel17.Text = "/"
        Me.TeltanorLabel17.WillDrawBorder = True
        '
        'TeltanorLabel10
        '
        Me.TeltanorLabel10.AutoSize = True
        Me.TeltanorLabel10.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel10.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel10.BorderWidth = 1.3!
        Me.TeltanorLabel10.Location = New System.Drawing.Point(234, 241)
        Me.TeltanorLabel10.Name = "TeltanorLabel10"
        Me.TeltanorLabel10.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel10.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel10.TabIndex = 33
        Me.TeltanorLabel10.Text = "/"
        Me.TeltanorLabel10.WillDrawBorder = True
        '
        'qdateExit
        '
        Me.qdateExit.AssociateLabel = Nothing
        Me.qdateExit.AssociateLabelAutoSize = False
        Me.qdateExit.AssociateLabelHighlightOnFocus = False
        Me.qdateExit.AssociateLabelPadding = 0
        Me.qdateExit.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qdateExit.AssociateLabelText = Nothing
        Me.qdateExit.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateExit.CustomFormat = "MM/dd/yyyy"
        Me.qdateExit.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.None
        Me.qdateExit.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.mmddyyyy
        Me.qdateExit.Editable = True
        Me.qdateExit.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateExit.HasAssociateLabel = False
        Me.qdateExit.Location = New System.Drawing.Point(198, 117)
        Me.qdateExit.Name = "qdateExit"
        Me.qdateExit.Size = New System.Drawing.Size(98, 20)
        Me.qdateExit.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Rounded
        Me.qdateExit.TabIndex = 16
        Me.qdateExit.TabStop = False
        Me.qdateExit.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'TeltanorLabel7
        '
        Me.TeltanorLabel7.AutoSize = True
        Me.TeltanorLabel7.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel7.BorderWidth = 1.3!
        Me.TeltanorLabel7.Location = New System.Drawing.Point(139, 66)
        Me.TeltanorLabel7.Name = "TeltanorLabel7"
        Me.TeltanorLabel7.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.Size = New System.Drawing.Size(60, 13)
        Me.TeltanorLabel7.TabIndex = 67
        Me.TeltanorLabel7.Text = "Run Mode:"
        Me.TeltanorLabel7.WillDrawBorder = True
        '
        'qcmbBxSort
        '
        Me.qcmbBxSort.AssociateLabel = Nothing
        Me.qcmbBxSort.AssociateLabelAutoSize = False
        Me.qcmbBxSort.AssociateLabelHighlightOnFocus = False
        Me.qcmbBxSort.AssociateLabelPadding = 0
        Me.qcmbBxSort.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbBxSort.AssociateLabelText = Nothing
        Me.qcmbBxSort.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbBxSort.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbBxSort.BackColor = System.Drawing.Color.White
        Me.qcmbBxSort.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBxSort.Editable = True
        Me.qcmbBxSort.FormattingEnabled = True
        Me.qcmbBxSort.GrowOnGotFocus = False
        Me.qcmbBxSort.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbBxSort.HasAssociateLabel = False
        Me.qcmbBxSort.IsMasterFile = False
        Me.qcmbBxSort.Items.AddRange(New Object() {"L - Leave group", "A - Alpha"})
        Me.qcmbBxSort.Location = New System.Drawing.Point(199, 36)
        Me.qcmbBxSort.Name = "qcmbBxSort"
        Me.qcmbBxSort.Size = New System.Drawing.Size(130, 21)
        Me.qcmbBxSort.TabIndex = 9
        '
        'TeltanorLabel8
        '
        Me.TeltanorLabel8.AutoSize = True
        Me.TeltanorLabel8.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel8.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel8.BorderWidth = 1.3!
        Me.TeltanorLabel8.Location = New System.Drawing.Point(146, 121)
        Me.TeltanorLabel8.Name = "TeltanorLabel8"
        Me.TeltanorLabel8.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel8.Size = New System.Drawing.Size(53, 13)
        Me.TeltanorLabel8.TabIndex = 79
        Me.TeltanorLabel8.Text = "Exit Date:"
        Me.TeltanorLabel8.WillDrawBorder = True
        '
        'TeltanorLabel21
        '
        Me.TeltanorLabel21.AutoSize = True
        Me.TeltanorLabel21.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel21.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel21.BorderWidth = 1.3!
        Me.TeltanorLabel21.Location = New System.Drawing.Point(156, 39)
        Me.TeltanorLabel21.Name = "TeltanorLabel21"
        Me.TeltanorLabel21.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel21.Size = New System.Drawing.Size(43, 13)
        Me.TeltanorLabel21.TabIndex = 59
        Me.TeltanorLabel21.Text = "Sort by:"
        Me.TeltanorLabel21.WillDrawBorder = True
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
        Me.qtxtBxRpTitle.Location = New System.Drawing.Point(199, 9)
        Me.qtxtBxRpTitle.MaxLength = 30
        Me.qtxtBxRpTitle.MoneyPrecision = 2
        Me.qtxtBxRpTitle.Name = "qtxtBxRpTitle"
        Me.qtxtBxRpTitle.Size = New System.Drawing.Size(284, 20)
        Me.qtxtBxRpTitle.TabIndex = 8
        '
        'TeltanorLabel22
        '
        Me.TeltanorLabel22.AutoSize = True
        Me.TeltanorLabel22.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel22.BorderWidth = 1.3!
        Me.TeltanorLabel22.Location = New System.Drawing.Point(134, 12)
        Me.TeltanorLabel22.Name = "TeltanorLabel22"
        Me.TeltanorLabel22.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.Size = New System.Drawing.Size(65, 13)
        Me.TeltanorLabel22.TabIndex = 57
        Me.TeltanorLabel22.Text = "Report Title:"
        Me.TeltanorLabel22.WillDrawBorder = True
        '
        'TeltanorLabel29
        '
        Me.TeltanorLabel29.AutoSize = True
        Me.TeltanorLabel29.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel29.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel29.BorderWidth = 1.3!
        Me.TeltanorLabel29.Location = New System.Drawing.Point(129, 300)
        Me.TeltanorLabel29.Name = "TeltanorLabel29"
        Me.TeltanorLabel29.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel29.Size = New System.Drawing.Size(67, 13)
        Me.TeltanorLabel29.TabIndex = 40
        Me.TeltanorLabel29.Text = "Section 125:"
        Me.TeltanorLabel29.WillDrawBorder = True
        '
        'TeltanorLabel31
        '
        Me.TeltanorLabel31.AutoSize = True
        Me.TeltanorLabel31.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel31.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel31.BorderWidth = 1.3!
        Me.TeltanorLabel31.Location = New System.Drawing.Point(315, 327)
        Me.TeltanorLabel31.Name = "TeltanorLabel31"
        Me.TeltanorLabel31.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel31.Size = New System.Drawing.Size(41, 13)
        Me.TeltanorLabel31.TabIndex = 48
        Me.TeltanorLabel31.Text = "D Flag:"
        Me.TeltanorLabel31.WillDrawBorder = True
        '
        'qcmbPrimary
        '
        Me.qcmbPrimary.AssociateLabel = Nothing
        Me.qcmbPrimary.AssociateLabelAutoSize = False
        Me.qcmbPrimary.AssociateLabelHighlightOnFocus = False
        Me.qcmbPrimary.AssociateLabelPadding = 0
        Me.qcmbPrimary.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbPrimary.AssociateLabelText = Nothing
        Me.qcmbPrimary.BackColor = System.Drawing.Color.White
        Me.qcmbPrimary.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbPrimary.Editable = True
        Me.qcmbPrimary.FormattingEnabled = True
        Me.qcmbPrimary.GrowOnGotFocus = False
        Me.qcmbPrimary.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbPrimary.HasAssociateLabel = False
        Me.qcmbPrimary.IsMasterFile = False
        Me.qcmbPrimary.Location = New System.Drawing.Point(318, 297)
        Me.qcmbPrimary.Name = "qcmbPrimary"
        Me.qcmbPrimary.Size = New System.Drawing.Size(53, 21)
        Me.qcmbPrimary.TabIndex = 71
        '
        'qcmbSection125
        '
        Me.qcmbSection125.AssociateLabel = Nothing
        Me.qcmbSection125.AssociateLabelAutoSize = False
        Me.qcmbSection125.AssociateLabelHighlightOnFocus = False
        Me.qcmbSection125.AssociateLabelPadding = 0
        Me.qcmbSection125.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbSection125.AssociateLabelText = Nothing
        Me.qcmbSection125.BackColor = System.Drawing.Color.White
        Me.qcmbSection125.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSection125.Editable = True
        Me.qcmbSection125.FormattingEnabled = True
        Me.qcmbSection125.GrowOnGotFocus = False
        Me.qcmbSection125.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbSection125.HasAssociateLabel = False
        Me.qcmbSection125.IsMasterFile = False
        Me.qcmbSection125.Location = New System.Drawing.Point(199, 296)
        Me.qcmbSection125.Name = "qcmbSection125"
        Me.qcmbSection125.Size = New System.Drawing.Size(53, 21)
        Me.qcmbSection125.TabIndex = 70
        '
        'TeltanorLabel32
        '
        Me.TeltanorLabel32.AutoSize = True
        Me.TeltanorLabel32.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel32.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel32.BorderWidth = 1.3!
        Me.TeltanorLabel32.Location = New System.Drawing.Point(271, 300)
        Me.TeltanorLabel32.Name = "TeltanorLabel32"
        Me.TeltanorLabel32.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel32.Size = New System.Drawing.Size(44, 13)
        Me.TeltanorLabel32.TabIndex = 42
        Me.TeltanorLabel32.Text = "Primary:"
        Me.TeltanorLabel32.WillDrawBorder = True
        '
        'qcmbCobra
        '
        Me.qcmbCobra.AssociateLabel = Nothing
        Me.qcmbCobra.AssociateLabelAutoSize = False
        Me.qcmbCobra.AssociateLabelHighlightOnFocus = False
        Me.qcmbCobra.AssociateLabelPadding = 0
        Me.qcmbCobra.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbCobra.AssociateLabelText = Nothing
        Me.qcmbCobra.BackColor = System.Drawing.Color.White
        Me.qcmbCobra.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbCobra.Editable = True
        Me.qcmbCobra.FormattingEnabled = True
        Me.qcmbCobra.GrowOnGotFocus = False
        Me.qcmbCobra.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbCobra.HasAssociateLabel = False
        Me.qcmbCobra.IsMasterFile = False
        Me.qcmbCobra.Location = New System.Drawing.Point(431, 297)
        Me.qcmbCobra.Name = "qcmbCobra"
        Me.qcmbCobra.Size = New System.Drawing.Size(53, 21)
        Me.qcmbCobra.TabIndex = 72
        '
        'qtxtDFlag
        '
        Me.qtxtDFlag.AllowNegativeNumbers = False
        Me.qtxtDFlag.AssociateLabel = Nothing
        Me.qtxtDFlag.AssociateLabelAutoSize = False
        Me.qtxtDFlag.AssociateLabelHighlightOnFocus = False
        Me.qtxtDFlag.AssociateLabelPadding = 0
        Me.qtxtDFlag.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtDFlag.AssociateLabelText = Nothing
        Me.qtxtDFlag.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDFlag.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDFlag.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDFlag.ChangeBackColorOnFocus = True
        Me.qtxtDFlag.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtDFlag.Editable = True
        Me.qtxtDFlag.EnforceLowerCase = False
        Me.qtxtDFlag.EnforceNormalCase = False
        Me.qtxtDFlag.EnforceUpperCase = False
        Me.qtxtDFlag.HasAssociateLabel = False
        Me.qtxtDFlag.Location = New System.Drawing.Point(362, 323)
        Me.qtxtDFlag.MaxLength = 1
        Me.qtxtDFlag.MoneyPrecision = 2
        Me.qtxtDFlag.Name = "qtxtDFlag"
        Me.qtxtDFlag.Size = New System.Drawing.Size(30, 20)
        Me.qtxtDFlag.TabIndex = 74
        '
        'TeltanorLabel28
        '
        Me.TeltanorLabel28.AutoSize = True
        Me.TeltanorLabel28.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel28.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel28.BorderWidth = 1.3!
        Me.TeltanorLabel28.Location = New System.Drawing.Point(154, 326)
        Me.TeltanorLabel28.Name = "TeltanorLabel28"
        Me.TeltanorLabel28.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel28.Size = New System.Drawing.Size(42, 13)
        Me.TeltanorLabel28.TabIndex = 46
        Me.TeltanorLabel28.Text = "M Flag:"
        Me.TeltanorLabel28.WillDrawBorder = True
        '
        'qtxtMFlag
        '
        Me.qtxtMFlag.AcceptsReturn = True
        Me.qtxtMFlag.AllowNegativeNumbers = False
        Me.qtxtMFlag.AssociateLabel = Nothing
        Me.qtxtMFlag.AssociateLabelAutoSize = False
        Me.qtxtMFlag.AssociateLabelHighlightOnFocus = False
        Me.qtxtMFlag.AssociateLabelPadding = 0
        Me.qtxtMFlag.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtMFlag.AssociateLabelText = Nothing
        Me.qtxtMFlag.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtMFlag.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtMFlag.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtMFlag.ChangeBackColorOnFocus = True
        Me.qtxtMFlag.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtMFlag.Editable = True
        Me.qtxtMFlag.EnforceLowerCase = False
        Me.qtxtMFlag.EnforceNormalCase = False
        Me.qtxtMFlag.EnforceUpperCase = False
        Me.qtxtMFlag.HasAssociateLabel = False
        Me.qtxtMFlag.Location = New System.Drawing.Point(199, 323)
        Me.qtxtMFlag.MaxLength = 2
        Me.qtxtMFlag.MoneyPrecision = 2
        Me.qtxtMFlag.Name = "qtxtMFlag"
        Me.qtxtMFlag.Size = New System.Drawing.Size(30, 20)
        Me.qtxtMFlag.TabIndex = 73
        '
        'TeltanorLabel30
        '
        Me.TeltanorLabel30.AutoSize = True
        Me.TeltanorLabel30.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel30.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel30.BorderWidth = 1.3!
        Me.TeltanorLabel30.Location = New System.Drawing.Point(390, 300)
        Me.TeltanorLabel30.Name = "TeltanorLabel30"
        Me.TeltanorLabel30.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel30.Size = New System.Drawing.Size(38, 13)
        Me.TeltanorLabel30.TabIndex = 44
        Me.TeltanorLabel30.Text = "Cobra:"
        Me.TeltanorLabel30.WillDrawBorder = True
        '
        'qchkUpdatedAgesOnly
        '
        Me.qchkUpdatedAgesOnly.AutoSize = True
        Me.qchkUpdatedAgesOnly.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkUpdatedAgesOnly.Checked = True
        Me.qchkUpdatedAgesOnly.CheckState = System.Windows.Forms.CheckState.Checked
        Me.qchkUpdatedAgesOnly.Editable = True
        Me.qchkUpdatedAgesOnly.Location = New System.Drawing.Point(274, 352)
        Me.qchkUpdatedAgesOnly.Name = "qchkUpdatedAgesOnly"
        Me.qchkUpdatedAgesOnly.Size = New System.Drawing.Size(188, 17)
        Me.qchkUpdatedAgesOnly.TabIndex = 160
        Me.qchkUpdatedAgesOnly.Text = "Include Updated Age Levels Only:"
        Me.qchkUpdatedAgesOnly.UseVisualStyleBackColor = True
        '
        'ucBM0800
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tabctrlReports)
        Me.Name = "ucBM0800"
        Me.Size = New System.Drawing.Size(835, 481)
        Me.tabctrlReports.ResumeLayout(False)
        Me.tabReportSelections.ResumeLayout(False)
        Me.tabReportSelections.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tabctrlReports As System.Windows.Forms.TabControl
    Friend WithEvents tabReportSelections As System.Windows.Forms.TabPage
    Friend WithEvents qbttnPackageLevel As System.Windows.Forms.Button
    Friend WithEvents TeltanorLabel27 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qbttnPackageCode As System.Windows.Forms.Button
    Friend WithEvents TeltanorLabel26 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtPackageLevel5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPackageLevel4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPackageLevel3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPackageLevel2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPackageLevel1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPackageCode5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPackageCode4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPackageCode3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPackageCode2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPackageCode1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel11 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qbttnBenefitStatus As System.Windows.Forms.Button
    Friend WithEvents qtxtBenefitStatus5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBenefitStatus4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBenefitStatus3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBenefitStatus2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBenefitStatus1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel24 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qbttnRC As System.Windows.Forms.Button
    Friend WithEvents qtxtRC5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtRC4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtRC3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtRC2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtRC1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qbttnBU As System.Windows.Forms.Button
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbAllPlans As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel23 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel20 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel19 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel18 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel17 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel10 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdateExit As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qcmbBxRunMode As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel7 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel8 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbBxSort As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel21 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtBxRpTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel22 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbPrimary As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbSection125 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel32 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel31 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtDFlag As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel28 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbCobra As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qtxtMFlag As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel30 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel29 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbUpdateMode As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel12 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbUpdateOnAge As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel9 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qchkUpdatedAgesOnly As TELTANORSystem.GUI.Controls.TELTANORCheckBox

End Class
