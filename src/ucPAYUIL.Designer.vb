<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPAYUIL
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
        Me.cboFrequency = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.cboIDType = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtBU1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel22 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtBU2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU20 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU19 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU18 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU17 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU16 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU15 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU14 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU13 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU12 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU11 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qbtnBargainingUnit = New System.Windows.Forms.Button()
        Me.TeltanorLabel4 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtDeduction1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtDeduction2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtDeduction3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtDeduction4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtDeduction5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtDeduction6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtDeduction7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtDeduction8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtEmprMonPd8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtEmprMonPd7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtEmprMonPd6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtEmprMonPd5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtEmprMonPd4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtEmprMonPd3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtEmprMonPd2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtEmprMonPd1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel5 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.txtNumOver8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtNumOver7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtNumOver6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtNumOver5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtNumOver4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtNumOver3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtNumOver2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.txtNumOver1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel6 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel7 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.txtEmail = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qbtnVolDed = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'cboFrequency
        '
        Me.cboFrequency.AssociateLabel = Nothing
        Me.cboFrequency.AssociateLabelAutoSize = False
        Me.cboFrequency.AssociateLabelHighlightOnFocus = False
        Me.cboFrequency.AssociateLabelPadding = 0
        Me.cboFrequency.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpFarWest
        Me.cboFrequency.AssociateLabelText = Nothing
        Me.cboFrequency.BackColor = System.Drawing.Color.White
        Me.cboFrequency.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.cboFrequency.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFrequency.Editable = True
        Me.cboFrequency.FormattingEnabled = True
        Me.cboFrequency.GrowOnGotFocus = False
        Me.cboFrequency.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.qstgtfGrowToRight
        Me.cboFrequency.HasAssociateLabel = False
        Me.cboFrequency.IsMasterFile = False
        Me.cboFrequency.Location = New System.Drawing.Point(368, 91)
        Me.cboFrequency.Name = "cboFrequency"
        Me.cboFrequency.Size = New System.Drawing.Size(120, 21)
        Me.cboFrequency.TabIndex = 1
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = True
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = 1.3!
        Me.TeltanorLabel2.Location = New System.Drawing.Point(274, 94)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(88, 13)
        Me.TeltanorLabel2.TabIndex = 282
        Me.TeltanorLabel2.Text = "Enter Frequency:"
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'cboIDType
        '
        Me.cboIDType.AssociateLabel = Nothing
        Me.cboIDType.AssociateLabelAutoSize = False
        Me.cboIDType.AssociateLabelHighlightOnFocus = False
        Me.cboIDType.AssociateLabelPadding = 0
        Me.cboIDType.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpFarWest
        Me.cboIDType.AssociateLabelText = Nothing
        Me.cboIDType.BackColor = System.Drawing.Color.White
        Me.cboIDType.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.cboIDType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboIDType.Editable = True
        Me.cboIDType.FormattingEnabled = True
        Me.cboIDType.GrowOnGotFocus = False
        Me.cboIDType.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.qstgtfGrowToRight
        Me.cboIDType.HasAssociateLabel = False
        Me.cboIDType.IsMasterFile = False
        Me.cboIDType.Location = New System.Drawing.Point(368, 64)
        Me.cboIDType.Name = "cboIDType"
        Me.cboIDType.Size = New System.Drawing.Size(120, 21)
        Me.cboIDType.TabIndex = 0
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.AutoSize = True
        Me.TeltanorLabel3.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel3.BorderWidth = 1.3!
        Me.TeltanorLabel3.Location = New System.Drawing.Point(598, 121)
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.Size = New System.Drawing.Size(82, 13)
        Me.TeltanorLabel3.TabIndex = 281
        Me.TeltanorLabel3.Text = "@@ for all BU's"
        Me.TeltanorLabel3.WillDrawBorder = True
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(261, 67)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(101, 13)
        Me.TeltanorLabel1.TabIndex = 280
        Me.TeltanorLabel1.Text = "Use SSN or EmpID:"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'qtxtBU1
        '
        Me.qtxtBU1.AllowNegativeNumbers = False
        Me.qtxtBU1.AssociateLabel = Nothing
        Me.qtxtBU1.AssociateLabelAutoSize = False
        Me.qtxtBU1.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU1.AssociateLabelPadding = 0
        Me.qtxtBU1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpFarWest
        Me.qtxtBU1.AssociateLabelText = Nothing
        Me.qtxtBU1.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU1.ChangeBackColorOnFocus = True
        Me.qtxtBU1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qstsNone
        Me.qtxtBU1.Editable = True
        Me.qtxtBU1.EnforceLowerCase = False
        Me.qtxtBU1.EnforceNormalCase = False
        Me.qtxtBU1.EnforceUpperCase = False
        Me.qtxtBU1.HasAssociateLabel = False
        Me.qtxtBU1.Location = New System.Drawing.Point(228, 118)
        Me.qtxtBU1.MaxLength = 2
        Me.qtxtBU1.MoneyPrecision = 2
        Me.qtxtBU1.Name = "qtxtBU1"
        Me.qtxtBU1.Size = New System.Drawing.Size(31, 20)
        Me.qtxtBU1.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBU1.StripTabsFromClipboardText = True
        Me.qtxtBU1.TabIndex = 3
        '
        'TeltanorLabel22
        '
        Me.TeltanorLabel22.AutoSize = True
        Me.TeltanorLabel22.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel22.BorderWidth = 1.3!
        Me.TeltanorLabel22.Location = New System.Drawing.Point(101, 121)
        Me.TeltanorLabel22.Name = "TeltanorLabel22"
        Me.TeltanorLabel22.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.Size = New System.Drawing.Size(120, 13)
        Me.TeltanorLabel22.TabIndex = 279
        Me.TeltanorLabel22.Text = "Select Bargaining Units:"
        Me.TeltanorLabel22.WillDrawBorder = True
        '
        'qtxtBU2
        '
        Me.qtxtBU2.AllowNegativeNumbers = False
        Me.qtxtBU2.AssociateLabel = Nothing
        Me.qtxtBU2.AssociateLabelAutoSize = False
        Me.qtxtBU2.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU2.AssociateLabelPadding = 0
        Me.qtxtBU2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpFarWest
        Me.qtxtBU2.AssociateLabelText = Nothing
        Me.qtxtBU2.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU2.ChangeBackColorOnFocus = True
        Me.qtxtBU2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qstsNone
        Me.qtxtBU2.Editable = True
        Me.qtxtBU2.EnforceLowerCase = False
        Me.qtxtBU2.EnforceNormalCase = False
        Me.qtxtBU2.EnforceUpperCase = False
        Me.qtxtBU2.HasAssociateLabel = False
        Me.qtxtBU2.Location = New System.Drawing.Point(265, 118)
        Me.qtxtBU2.MaxLength = 2
        Me.qtxtBU2.MoneyPrecision = 2
        Me.qtxtBU2.Name = "qtxtBU2"
        Me.qtxtBU2.Size = New System.Drawing.Size(31, 20)
        Me.qtxtBU2.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBU2.StripTabsFromClipboardText = True
        Me.qtxtBU2.TabIndex = 4
        '
        'qtxtBU3
        '
        Me.qtxtBU3.AllowNegativeNumbers = False
        Me.qtxtBU3.AssociateLabel = Nothing
        Me.qtxtBU3.AssociateLabelAutoSize = False
        Me.qtxtBU3.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU3.AssociateLabelPadding = 0
        Me.qtxtBU3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpFarWest
        Me.qtxtBU3.AssociateLabelText = Nothing
        Me.qtxtBU3.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU3.ChangeBackColorOnFocus = True
        Me.qtxtBU3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qstsNone
        Me.qtxtBU3.Editable = True
        Me.qtxtBU3.EnforceLowerCase = False
        Me.qtxtBU3.EnforceNormalCase = False
        Me.qtxtBU3.EnforceUpperCase = False
        Me.qtxtBU3.HasAssociateLabel = False
        Me.qtxtBU3.Location = New System.Drawing.Point(302, 118)
        Me.qtxtBU3.MaxLength = 2
        Me.qtxtBU3.MoneyPrecision = 2
        Me.qtxtBU3.Name = "qtxtBU3"
        Me.qtxtBU3.Size = New System.Drawing.Size(31, 20)
        Me.qtxtBU3.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBU3.StripTabsFromClipboardText = True
        Me.qtxtBU3.TabIndex = 5
        '
        'qtxtBU4
        '
        Me.qtxtBU4.AllowNegativeNumbers = False
        Me.qtxtBU4.AssociateLabel = Nothing
        Me.qtxtBU4.AssociateLabelAutoSize = False
        Me.qtxtBU4.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU4.AssociateLabelPadding = 0
        Me.qtxtBU4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpFarWest
        Me.qtxtBU4.AssociateLabelText = Nothing
        Me.qtxtBU4.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU4.ChangeBackColorOnFocus = True
        Me.qtxtBU4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qstsNone
        Me.qtxtBU4.Editable = True
        Me.qtxtBU4.EnforceLowerCase = False
        Me.qtxtBU4.EnforceNormalCase = False
        Me.qtxtBU4.EnforceUpperCase = False
        Me.qtxtBU4.HasAssociateLabel = False
        Me.qtxtBU4.Location = New System.Drawing.Point(339, 118)
        Me.qtxtBU4.MaxLength = 2
        Me.qtxtBU4.MoneyPrecision = 2
        Me.qtxtBU4.Name = "qtxtBU4"
        Me.qtxtBU4.Size = New System.Drawing.Size(31, 20)
        Me.qtxtBU4.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBU4.StripTabsFromClipboardText = True
        Me.qtxtBU4.TabIndex = 6
        '
        'qtxtBU5
        '
        Me.qtxtBU5.AllowNegativeNumbers = False
        Me.qtxtBU5.AssociateLabel = Nothing
        Me.qtxtBU5.AssociateLabelAutoSize = False
        Me.qtxtBU5.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU5.AssociateLabelPadding = 0
        Me.qtxtBU5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpFarWest
        Me.qtxtBU5.AssociateLabelText = Nothing
        Me.qtxtBU5.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU5.ChangeBackColorOnFocus = True
        Me.qtxtBU5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qstsNone
        Me.qtxtBU5.Editable = True
        Me.qtxtBU5.EnforceLowerCase = False
        Me.qtxtBU5.EnforceNormalCase = False
        Me.qtxtBU5.EnforceUpperCase = False
        Me.qtxtBU5.HasAssociateLabel = False
        Me.qtxtBU5.Location = New System.Drawing.Point(376, 118)
        Me.qtxtBU5.MaxLength = 2
        Me.qtxtBU5.MoneyPrecision = 2
        Me.qtxtBU5.Name = "qtxtBU5"
        Me.qtxtBU5.Size = New System.Drawing.Size(31, 20)
        Me.qtxtBU5.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBU5.StripTabsFromClipboardText = True
        Me.qtxtBU5.TabIndex = 7
        '
        'qtxtBU6
        '
        Me.qtxtBU6.AllowNegativeNumbers = False
        Me.qtxtBU6.AssociateLabel = Nothing
        Me.qtxtBU6.AssociateLabelAutoSize = False
        Me.qtxtBU6.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU6.AssociateLabelPadding = 0
        Me.qtxtBU6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpFarWest
        Me.qtxtBU6.AssociateLabelText = Nothing
        Me.qtxtBU6.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU6.ChangeBackColorOnFocus = True
        Me.qtxtBU6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qstsNone
        Me.qtxtBU6.Editable = True
        Me.qtxtBU6.EnforceLowerCase = False
        Me.qtxtBU6.EnforceNormalCase = False
        Me.qtxtBU6.EnforceUpperCase = False
        Me.qtxtBU6.HasAssociateLabel = False
        Me.qtxtBU6.Location = New System.Drawing.Point(413, 118)
        Me.qtxtBU6.MaxLength = 2
        Me.qtxtBU6.MoneyPrecision = 2
        Me.qtxtBU6.Name = "qtxtBU6"
        Me.qtxtBU6.Size = New System.Drawing.Size(31, 20)
        Me.qtxtBU6.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBU6.StripTabsFromClipboardText = True
        Me.qtxtBU6.TabIndex = 8
        '
        'qtxtBU7
        '
        Me.qtxtBU7.AllowNegativeNumbers = False
        Me.qtxtBU7.AssociateLabel = Nothing
        Me.qtxtBU7.AssociateLabelAutoSize = False
        Me.qtxtBU7.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU7.AssociateLabelPadding = 0
        Me.qtxtBU7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpFarWest
        Me.qtxtBU7.AssociateLabelText = Nothing
        Me.qtxtBU7.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU7.ChangeBackColorOnFocus = True
        Me.qtxtBU7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qstsNone
        Me.qtxtBU7.Editable = True
        Me.qtxtBU7.EnforceLowerCase = False
        Me.qtxtBU7.EnforceNormalCase = False
        Me.qtxtBU7.EnforceUpperCase = False
        Me.qtxtBU7.HasAssociateLabel = False
        Me.qtxtBU7.Location = New System.Drawing.Point(450, 118)
        Me.qtxtBU7.MaxLength = 2
        Me.qtxtBU7.MoneyPrecision = 2
        Me.qtxtBU7.Name = "qtxtBU7"
        Me.qtxtBU7.Size = New System.Drawing.Size(31, 20)
        Me.qtxtBU7.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBU7.StripTabsFromClipboardText = True
        Me.qtxtBU7.TabIndex = 9
        '
        'qtxtBU8
        '
        Me.qtxtBU8.AllowNegativeNumbers = False
        Me.qtxtBU8.AssociateLabel = Nothing
        Me.qtxtBU8.AssociateLabelAutoSize = False
        Me.qtxtBU8.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU8.AssociateLabelPadding = 0
        Me.qtxtBU8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpFarWest
        Me.qtxtBU8.AssociateLabelText = Nothing
        Me.qtxtBU8.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU8.ChangeBackColorOnFocus = True
        Me.qtxtBU8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qstsNone
        Me.qtxtBU8.Editable = True
        Me.qtxtBU8.EnforceLowerCase = False
        Me.qtxtBU8.EnforceNormalCase = False
        Me.qtxtBU8.EnforceUpperCase = False
        Me.qtxtBU8.HasAssociateLabel = False
        Me.qtxtBU8.Location = New System.Drawing.Point(487, 118)
        Me.qtxtBU8.MaxLength = 2
        Me.qtxtBU8.MoneyPrecision = 2
        Me.qtxtBU8.Name = "qtxtBU8"
        Me.qtxtBU8.Size = New System.Drawing.Size(31, 20)
        Me.qtxtBU8.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBU8.StripTabsFromClipboardText = True
        Me.qtxtBU8.TabIndex = 10
        '
        'qtxtBU9
        '
        Me.qtxtBU9.AllowNegativeNumbers = False
        Me.qtxtBU9.AssociateLabel = Nothing
        Me.qtxtBU9.AssociateLabelAutoSize = False
        Me.qtxtBU9.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU9.AssociateLabelPadding = 0
        Me.qtxtBU9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpFarWest
        Me.qtxtBU9.AssociateLabelText = Nothing
        Me.qtxtBU9.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU9.ChangeBackColorOnFocus = True
        Me.qtxtBU9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qstsNone
        Me.qtxtBU9.Editable = True
        Me.qtxtBU9.EnforceLowerCase = False
        Me.qtxtBU9.EnforceNormalCase = False
        Me.qtxtBU9.EnforceUpperCase = False
        Me.qtxtBU9.HasAssociateLabel = False
        Me.qtxtBU9.Location = New System.Drawing.Point(524, 118)
        Me.qtxtBU9.MaxLength = 2
        Me.qtxtBU9.MoneyPrecision = 2
        Me.qtxtBU9.Name = "qtxtBU9"
        Me.qtxtBU9.Size = New System.Drawing.Size(31, 20)
        Me.qtxtBU9.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBU9.StripTabsFromClipboardText = True
        Me.qtxtBU9.TabIndex = 11
        '
        'qtxtBU10
        '
        Me.qtxtBU10.AllowNegativeNumbers = False
        Me.qtxtBU10.AssociateLabel = Nothing
        Me.qtxtBU10.AssociateLabelAutoSize = False
        Me.qtxtBU10.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU10.AssociateLabelPadding = 0
        Me.qtxtBU10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpFarWest
        Me.qtxtBU10.AssociateLabelText = Nothing
        Me.qtxtBU10.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU10.ChangeBackColorOnFocus = True
        Me.qtxtBU10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qstsNone
        Me.qtxtBU10.Editable = True
        Me.qtxtBU10.EnforceLowerCase = False
        Me.qtxtBU10.EnforceNormalCase = False
        Me.qtxtBU10.EnforceUpperCase = False
        Me.qtxtBU10.HasAssociateLabel = False
        Me.qtxtBU10.Location = New System.Drawing.Point(561, 118)
        Me.qtxtBU10.MaxLength = 2
        Me.qtxtBU10.MoneyPrecision = 2
        Me.qtxtBU10.Name = "qtxtBU10"
        Me.qtxtBU10.Size = New System.Drawing.Size(31, 20)
        Me.qtxtBU10.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBU10.StripTabsFromClipboardText = True
        Me.qtxtBU10.TabIndex = 12
        '
        'qtxtBU20
        '
        Me.qtxtBU20.AllowNegativeNumbers = False
        Me.qtxtBU20.AssociateLabel = Nothing
        Me.qtxtBU20.AssociateLabelAutoSize = False
        Me.qtxtBU20.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU20.AssociateLabelPadding = 0
        Me.qtxtBU20.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpFarWest
        Me.qtxtBU20.AssociateLabelText = Nothing
        Me.qtxtBU20.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU20.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU20.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU20.ChangeBackColorOnFocus = True
        Me.qtxtBU20.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qstsNone
        Me.qtxtBU20.Editable = True
        Me.qtxtBU20.EnforceLowerCase = False
        Me.qtxtBU20.EnforceNormalCase = False
        Me.qtxtBU20.EnforceUpperCase = False
        Me.qtxtBU20.HasAssociateLabel = False
        Me.qtxtBU20.Location = New System.Drawing.Point(561, 144)
        Me.qtxtBU20.MaxLength = 2
        Me.qtxtBU20.MoneyPrecision = 2
        Me.qtxtBU20.Name = "qtxtBU20"
        Me.qtxtBU20.Size = New System.Drawing.Size(31, 20)
        Me.qtxtBU20.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBU20.StripTabsFromClipboardText = True
        Me.qtxtBU20.TabIndex = 22
        '
        'qtxtBU19
        '
        Me.qtxtBU19.AllowNegativeNumbers = False
        Me.qtxtBU19.AssociateLabel = Nothing
        Me.qtxtBU19.AssociateLabelAutoSize = False
        Me.qtxtBU19.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU19.AssociateLabelPadding = 0
        Me.qtxtBU19.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpFarWest
        Me.qtxtBU19.AssociateLabelText = Nothing
        Me.qtxtBU19.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU19.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU19.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU19.ChangeBackColorOnFocus = True
        Me.qtxtBU19.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qstsNone
        Me.qtxtBU19.Editable = True
        Me.qtxtBU19.EnforceLowerCase = False
        Me.qtxtBU19.EnforceNormalCase = False
        Me.qtxtBU19.EnforceUpperCase = False
        Me.qtxtBU19.HasAssociateLabel = False
        Me.qtxtBU19.Location = New System.Drawing.Point(524, 144)
        Me.qtxtBU19.MaxLength = 2
        Me.qtxtBU19.MoneyPrecision = 2
        Me.qtxtBU19.Name = "qtxtBU19"
        Me.qtxtBU19.Size = New System.Drawing.Size(31, 20)
        Me.qtxtBU19.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBU19.StripTabsFromClipboardText = True
        Me.qtxtBU19.TabIndex = 21
        '
        'qtxtBU18
        '
        Me.qtxtBU18.AllowNegativeNumbers = False
        Me.qtxtBU18.AssociateLabel = Nothing
        Me.qtxtBU18.AssociateLabelAutoSize = False
        Me.qtxtBU18.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU18.AssociateLabelPadding = 0
        Me.qtxtBU18.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpFarWest
        Me.qtxtBU18.AssociateLabelText = Nothing
        Me.qtxtBU18.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU18.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU18.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU18.ChangeBackColorOnFocus = True
        Me.qtxtBU18.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qstsNone
        Me.qtxtBU18.Editable = True
        Me.qtxtBU18.EnforceLowerCase = False
        Me.qtxtBU18.EnforceNormalCase = False
        Me.qtxtBU18.EnforceUpperCase = False
        Me.qtxtBU18.HasAssociateLabel = False
        Me.qtxtBU18.Location = New System.Drawing.Point(487, 144)
        Me.qtxtBU18.MaxLength = 2
        Me.qtxtBU18.MoneyPrecision = 2
        Me.qtxtBU18.Name = "qtxtBU18"
        Me.qtxtBU18.Size = New System.Drawing.Size(31, 20)
        Me.qtxtBU18.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBU18.StripTabsFromClipboardText = True
        Me.qtxtBU18.TabIndex = 20
        '
        'qtxtBU17
        '
        Me.qtxtBU17.AllowNegativeNumbers = False
        Me.qtxtBU17.AssociateLabel = Nothing
        Me.qtxtBU17.AssociateLabelAutoSize = False
        Me.qtxtBU17.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU17.AssociateLabelPadding = 0
        Me.qtxtBU17.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpFarWest
        Me.qtxtBU17.AssociateLabelText = Nothing
        Me.qtxtBU17.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU17.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU17.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU17.ChangeBackColorOnFocus = True
        Me.qtxtBU17.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qstsNone
        Me.qtxtBU17.Editable = True
        Me.qtxtBU17.EnforceLowerCase = False
        Me.qtxtBU17.EnforceNormalCase = False
        Me.qtxtBU17.EnforceUpperCase = False
        Me.qtxtBU17.HasAssociateLabel = False
        Me.qtxtBU17.Location = New System.Drawing.Point(450, 144)
        Me.qtxtBU17.MaxLength = 2
        Me.qtxtBU17.MoneyPrecision = 2
        Me.qtxtBU17.Name = "qtxtBU17"
        Me.qtxtBU17.Size = New System.Drawing.Size(31, 20)
        Me.qtxtBU17.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBU17.StripTabsFromClipboardText = True
        Me.qtxtBU17.TabIndex = 19
        '
        'qtxtBU16
        '
        Me.qtxtBU16.AllowNegativeNumbers = False
        Me.qtxtBU16.AssociateLabel = Nothing
        Me.qtxtBU16.AssociateLabelAutoSize = False
        Me.qtxtBU16.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU16.AssociateLabelPadding = 0
        Me.qtxtBU16.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpFarWest
        Me.qtxtBU16.AssociateLabelText = Nothing
        Me.qtxtBU16.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU16.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU16.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU16.ChangeBackColorOnFocus = True
        Me.qtxtBU16.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qstsNone
        Me.qtxtBU16.Editable = True
        Me.qtxtBU16.EnforceLowerCase = False
        Me.qtxtBU16.EnforceNormalCase = False
        Me.qtxtBU16.EnforceUpperCase = False
        Me.qtxtBU16.HasAssociateLabel = False
        Me.qtxtBU16.Location = New System.Drawing.Point(413, 144)
        Me.qtxtBU16.MaxLength = 2
        Me.qtxtBU16.MoneyPrecision = 2
        Me.qtxtBU16.Name = "qtxtBU16"
        Me.qtxtBU16.Size = New System.Drawing.Size(31, 20)
        Me.qtxtBU16.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBU16.StripTabsFromClipboardText = True
        Me.qtxtBU16.TabIndex = 18
        '
        'qtxtBU15
        '
        Me.qtxtBU15.AllowNegativeNumbers = False
        Me.qtxtBU15.AssociateLabel = Nothing
        Me.qtxtBU15.AssociateLabelAutoSize = False
        Me.qtxtBU15.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU15.AssociateLabelPadding = 0
        Me.qtxtBU15.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpFarWest
        Me.qtxtBU15.AssociateLabelText = Nothing
        Me.qtxtBU15.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU15.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU15.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU15.ChangeBackColorOnFocus = True
        Me.qtxtBU15.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qstsNone
        Me.qtxtBU15.Editable = True
        Me.qtxtBU15.EnforceLowerCase = False
        Me.qtxtBU15.EnforceNormalCase = False
        Me.qtxtBU15.EnforceUpperCase = False
        Me.qtxtBU15.HasAssociateLabel = False
        Me.qtxtBU15.Location = New System.Drawing.Point(376, 144)
        Me.qtxtBU15.MaxLength = 2
        Me.qtxtBU15.MoneyPrecision = 2
        Me.qtxtBU15.Name = "qtxtBU15"
        Me.qtxtBU15.Size = New System.Drawing.Size(31, 20)
        Me.qtxtBU15.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBU15.StripTabsFromClipboardText = True
        Me.qtxtBU15.TabIndex = 17
        '
        'qtxtBU14
        '
        Me.qtxtBU14.AllowNegativeNumbers = False
        Me.qtxtBU14.AssociateLabel = Nothing
        Me.qtxtBU14.AssociateLabelAutoSize = False
        Me.qtxtBU14.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU14.AssociateLabelPadding = 0
        Me.qtxtBU14.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpFarWest
        Me.qtxtBU14.AssociateLabelText = Nothing
        Me.qtxtBU14.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU14.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU14.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU14.ChangeBackColorOnFocus = True
        Me.qtxtBU14.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qstsNone
        Me.qtxtBU14.Editable = True
        Me.qtxtBU14.EnforceLowerCase = False
        Me.qtxtBU14.EnforceNormalCase = False
        Me.qtxtBU14.EnforceUpperCase = False
        Me.qtxtBU14.HasAssociateLabel = False
        Me.qtxtBU14.Location = New System.Drawing.Point(339, 144)
        Me.qtxtBU14.MaxLength = 2
        Me.qtxtBU14.MoneyPrecision = 2
        Me.qtxtBU14.Name = "qtxtBU14"
        Me.qtxtBU14.Size = New System.Drawing.Size(31, 20)
        Me.qtxtBU14.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBU14.StripTabsFromClipboardText = True
        Me.qtxtBU14.TabIndex = 16
        '
        'qtxtBU13
        '
        Me.qtxtBU13.AllowNegativeNumbers = False
        Me.qtxtBU13.AssociateLabel = Nothing
        Me.qtxtBU13.AssociateLabelAutoSize = False
        Me.qtxtBU13.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU13.AssociateLabelPadding = 0
        Me.qtxtBU13.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpFarWest
        Me.qtxtBU13.AssociateLabelText = Nothing
        Me.qtxtBU13.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU13.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU13.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU13.ChangeBackColorOnFocus = True
        Me.qtxtBU13.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qstsNone
        Me.qtxtBU13.Editable = True
        Me.qtxtBU13.EnforceLowerCase = False
        Me.qtxtBU13.EnforceNormalCase = False
        Me.qtxtBU13.EnforceUpperCase = False
        Me.qtxtBU13.HasAssociateLabel = False
        Me.qtxtBU13.Location = New System.Drawing.Point(302, 144)
        Me.qtxtBU13.MaxLength = 2
        Me.qtxtBU13.MoneyPrecision = 2
        Me.qtxtBU13.Name = "qtxtBU13"
        Me.qtxtBU13.Size = New System.Drawing.Size(31, 20)
        Me.qtxtBU13.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBU13.StripTabsFromClipboardText = True
        Me.qtxtBU13.TabIndex = 15
        '
        'qtxtBU12
        '
        Me.qtxtBU12.AllowNegativeNumbers = False
        Me.qtxtBU12.AssociateLabel = Nothing
        Me.qtxtBU12.AssociateLabelAutoSize = False
        Me.qtxtBU12.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU12.AssociateLabelPadding = 0
        Me.qtxtBU12.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpFarWest
        Me.qtxtBU12.AssociateLabelText = Nothing
        Me.qtxtBU12.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU12.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU12.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU12.ChangeBackColorOnFocus = True
        Me.qtxtBU12.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qstsNone
        Me.qtxtBU12.Editable = True
        Me.qtxtBU12.EnforceLowerCase = False
        Me.qtxtBU12.EnforceNormalCase = False
        Me.qtxtBU12.EnforceUpperCase = False
        Me.qtxtBU12.HasAssociateLabel = False
        Me.qtxtBU12.Location = New System.Drawing.Point(265, 144)
        Me.qtxtBU12.MaxLength = 2
        Me.qtxtBU12.MoneyPrecision = 2
        Me.qtxtBU12.Name = "qtxtBU12"
        Me.qtxtBU12.Size = New System.Drawing.Size(31, 20)
        Me.qtxtBU12.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBU12.StripTabsFromClipboardText = True
        Me.qtxtBU12.TabIndex = 14
        '
        'qtxtBU11
        '
        Me.qtxtBU11.AllowNegativeNumbers = False
        Me.qtxtBU11.AssociateLabel = Nothing
        Me.qtxtBU11.AssociateLabelAutoSize = False
        Me.qtxtBU11.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU11.AssociateLabelPadding = 0
        Me.qtxtBU11.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpFarWest
        Me.qtxtBU11.AssociateLabelText = Nothing
        Me.qtxtBU11.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU11.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU11.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU11.ChangeBackColorOnFocus = True
        Me.qtxtBU11.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qstsNone
        Me.qtxtBU11.Editable = True
        Me.qtxtBU11.EnforceLowerCase = False
        Me.qtxtBU11.EnforceNormalCase = False
        Me.qtxtBU11.EnforceUpperCase = False
        Me.qtxtBU11.HasAssociateLabel = False
        Me.qtxtBU11.Location = New System.Drawing.Point(228, 144)
        Me.qtxtBU11.MaxLength = 2
        Me.qtxtBU11.MoneyPrecision = 2
        Me.qtxtBU11.Name = "qtxtBU11"
        Me.qtxtBU11.Size = New System.Drawing.Size(31, 20)
        Me.qtxtBU11.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBU11.StripTabsFromClipboardText = True
        Me.qtxtBU11.TabIndex = 13
        '
        'qbtnBargainingUnit
        '
        Me.qbtnBargainingUnit.Location = New System.Drawing.Point(69, 114)
        Me.qbtnBargainingUnit.Name = "qbtnBargainingUnit"
        Me.qbtnBargainingUnit.Size = New System.Drawing.Size(26, 26)
        Me.qbtnBargainingUnit.TabIndex = 2
        Me.qbtnBargainingUnit.UseVisualStyleBackColor = True
        '
        'TeltanorLabel4
        '
        Me.TeltanorLabel4.AutoSize = True
        Me.TeltanorLabel4.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel4.BorderWidth = 1.3!
        Me.TeltanorLabel4.Location = New System.Drawing.Point(182, 175)
        Me.TeltanorLabel4.Name = "TeltanorLabel4"
        Me.TeltanorLabel4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.Size = New System.Drawing.Size(52, 13)
        Me.TeltanorLabel4.TabIndex = 303
        Me.TeltanorLabel4.Text = "VolDed-#"
        Me.TeltanorLabel4.WillDrawBorder = True
        '
        'qtxtDeduction1
        '
        Me.qtxtDeduction1.AllowNegativeNumbers = False
        Me.qtxtDeduction1.AssociateLabel = Nothing
        Me.qtxtDeduction1.AssociateLabelAutoSize = False
        Me.qtxtDeduction1.AssociateLabelHighlightOnFocus = False
        Me.qtxtDeduction1.AssociateLabelPadding = 0
        Me.qtxtDeduction1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpFarWest
        Me.qtxtDeduction1.AssociateLabelText = Nothing
        Me.qtxtDeduction1.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDeduction1.ChangeBackColorOnFocus = True
        Me.qtxtDeduction1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qstsNone
        Me.qtxtDeduction1.Editable = True
        Me.qtxtDeduction1.EnforceLowerCase = False
        Me.qtxtDeduction1.EnforceNormalCase = False
        Me.qtxtDeduction1.EnforceUpperCase = False
        Me.qtxtDeduction1.HasAssociateLabel = False
        Me.qtxtDeduction1.Location = New System.Drawing.Point(184, 191)
        Me.qtxtDeduction1.MaxLength = 4
        Me.qtxtDeduction1.MoneyPrecision = 2
        Me.qtxtDeduction1.Name = "qtxtDeduction1"
        Me.qtxtDeduction1.Size = New System.Drawing.Size(50, 20)
        Me.qtxtDeduction1.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtDeduction1.StripTabsFromClipboardText = True
        Me.qtxtDeduction1.TabIndex = 24
        '
        'qtxtDeduction2
        '
        Me.qtxtDeduction2.AllowNegativeNumbers = False
        Me.qtxtDeduction2.AssociateLabel = Nothing
        Me.qtxtDeduction2.AssociateLabelAutoSize = False
        Me.qtxtDeduction2.AssociateLabelHighlightOnFocus = False
        Me.qtxtDeduction2.AssociateLabelPadding = 0
        Me.qtxtDeduction2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpFarWest
        Me.qtxtDeduction2.AssociateLabelText = Nothing
        Me.qtxtDeduction2.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDeduction2.ChangeBackColorOnFocus = True
        Me.qtxtDeduction2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qstsNone
        Me.qtxtDeduction2.Editable = True
        Me.qtxtDeduction2.EnforceLowerCase = False
        Me.qtxtDeduction2.EnforceNormalCase = False
        Me.qtxtDeduction2.EnforceUpperCase = False
        Me.qtxtDeduction2.HasAssociateLabel = False
        Me.qtxtDeduction2.Location = New System.Drawing.Point(184, 217)
        Me.qtxtDeduction2.MaxLength = 4
        Me.qtxtDeduction2.MoneyPrecision = 2
        Me.qtxtDeduction2.Name = "qtxtDeduction2"
        Me.qtxtDeduction2.Size = New System.Drawing.Size(50, 20)
        Me.qtxtDeduction2.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtDeduction2.StripTabsFromClipboardText = True
        Me.qtxtDeduction2.TabIndex = 27
        '
        'qtxtDeduction3
        '
        Me.qtxtDeduction3.AllowNegativeNumbers = False
        Me.qtxtDeduction3.AssociateLabel = Nothing
        Me.qtxtDeduction3.AssociateLabelAutoSize = False
        Me.qtxtDeduction3.AssociateLabelHighlightOnFocus = False
        Me.qtxtDeduction3.AssociateLabelPadding = 0
        Me.qtxtDeduction3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpFarWest
        Me.qtxtDeduction3.AssociateLabelText = Nothing
        Me.qtxtDeduction3.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDeduction3.ChangeBackColorOnFocus = True
        Me.qtxtDeduction3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qstsNone
        Me.qtxtDeduction3.Editable = True
        Me.qtxtDeduction3.EnforceLowerCase = False
        Me.qtxtDeduction3.EnforceNormalCase = False
        Me.qtxtDeduction3.EnforceUpperCase = False
        Me.qtxtDeduction3.HasAssociateLabel = False
        Me.qtxtDeduction3.Location = New System.Drawing.Point(184, 243)
        Me.qtxtDeduction3.MaxLength = 4
        Me.qtxtDeduction3.MoneyPrecision = 2
        Me.qtxtDeduction3.Name = "qtxtDeduction3"
        Me.qtxtDeduction3.Size = New System.Drawing.Size(50, 20)
        Me.qtxtDeduction3.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtDeduction3.StripTabsFromClipboardText = True
        Me.qtxtDeduction3.TabIndex = 30
        '
        'qtxtDeduction4
        '
        Me.qtxtDeduction4.AllowNegativeNumbers = False
        Me.qtxtDeduction4.AssociateLabel = Nothing
        Me.qtxtDeduction4.AssociateLabelAutoSize = False
        Me.qtxtDeduction4.AssociateLabelHighlightOnFocus = False
        Me.qtxtDeduction4.AssociateLabelPadding = 0
        Me.qtxtDeduction4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpFarWest
        Me.qtxtDeduction4.AssociateLabelText = Nothing
        Me.qtxtDeduction4.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDeduction4.ChangeBackColorOnFocus = True
        Me.qtxtDeduction4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qstsNone
        Me.qtxtDeduction4.Editable = True
        Me.qtxtDeduction4.EnforceLowerCase = False
        Me.qtxtDeduction4.EnforceNormalCase = False
        Me.qtxtDeduction4.EnforceUpperCase = False
        Me.qtxtDeduction4.HasAssociateLabel = False
        Me.qtxtDeduction4.Location = New System.Drawing.Point(184, 269)
        Me.qtxtDeduction4.MaxLength = 4
        Me.qtxtDeduction4.MoneyPrecision = 2
        Me.qtxtDeduction4.Name = "qtxtDeduction4"
        Me.qtxtDeduction4.Size = New System.Drawing.Size(50, 20)
        Me.qtxtDeduction4.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtDeduction4.StripTabsFromClipboardText = True
        Me.qtxtDeduction4.TabIndex = 33
        '
        'qtxtDeduction5
        '
        Me.qtxtDeduction5.AllowNegativeNumbers = False
        Me.qtxtDeduction5.AssociateLabel = Nothing
        Me.qtxtDeduction5.AssociateLabelAutoSize = False
        Me.qtxtDeduction5.AssociateLabelHighlightOnFocus = False
        Me.qtxtDeduction5.AssociateLabelPadding = 0
        Me.qtxtDeduction5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpFarWest
        Me.qtxtDeduction5.AssociateLabelText = Nothing
        Me.qtxtDeduction5.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDeduction5.ChangeBackColorOnFocus = True
        Me.qtxtDeduction5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qstsNone
        Me.qtxtDeduction5.Editable = True
        Me.qtxtDeduction5.EnforceLowerCase = False
        Me.qtxtDeduction5.EnforceNormalCase = False
        Me.qtxtDeduction5.EnforceUpperCase = False
        Me.qtxtDeduction5.HasAssociateLabel = False
        Me.qtxtDeduction5.Location = New System.Drawing.Point(184, 295)
        Me.qtxtDeduction5.MaxLength = 4
        Me.qtxtDeduction5.MoneyPrecision = 2
        Me.qtxtDeduction5.Name = "qtxtDeduction5"
        Me.qtxtDeduction5.Size = New System.Drawing.Size(50, 20)
        Me.qtxtDeduction5.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtDeduction5.StripTabsFromClipboardText = True
        Me.qtxtDeduction5.TabIndex = 36
        '
        'qtxtDeduction6
        '
        Me.qtxtDeduction6.AllowNegativeNumbers = False
        Me.qtxtDeduction6.AssociateLabel = Nothing
        Me.qtxtDeduction6.AssociateLabelAutoSize = False
        Me.qtxtDeduction6.AssociateLabelHighlightOnFocus = False
        Me.qtxtDeduction6.AssociateLabelPadding = 0
        Me.qtxtDeduction6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpFarWest
        Me.qtxtDeduction6.AssociateLabelText = Nothing
        Me.qtxtDeduction6.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDeduction6.ChangeBackColorOnFocus = True
        Me.qtxtDeduction6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qstsNone
        Me.qtxtDeduction6.Editable = True
        Me.qtxtDeduction6.EnforceLowerCase = False
        Me.qtxtDeduction6.EnforceNormalCase = False
        Me.qtxtDeduction6.EnforceUpperCase = False
        Me.qtxtDeduction6.HasAssociateLabel = False
        Me.qtxtDeduction6.Location = New System.Drawing.Point(184, 321)
        Me.qtxtDeduction6.MaxLength = 4
        Me.qtxtDeduction6.MoneyPrecision = 2
        Me.qtxtDeduction6.Name = "qtxtDeduction6"
        Me.qtxtDeduction6.Size = New System.Drawing.Size(50, 20)
        Me.qtxtDeduction6.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtDeduction6.StripTabsFromClipboardText = True
        Me.qtxtDeduction6.TabIndex = 39
        '
        'qtxtDeduction7
        '
        Me.qtxtDeduction7.AllowNegativeNumbers = False
        Me.qtxtDeduction7.AssociateLabel = Nothing
        Me.qtxtDeduction7.AssociateLabelAutoSize = False
        Me.qtxtDeduction7.AssociateLabelHighlightOnFocus = False
        Me.qtxtDeduction7.AssociateLabelPadding = 0
        Me.qtxtDeduction7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpFarWest
        Me.qtxtDeduction7.AssociateLabelText = Nothing
        Me.qtxtDeduction7.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDeduction7.ChangeBackColorOnFocus = True
        Me.qtxtDeduction7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qstsNone
        Me.qtxtDeduction7.Editable = True
        Me.qtxtDeduction7.EnforceLowerCase = False
        Me.qtxtDeduction7.EnforceNormalCase = False
        Me.qtxtDeduction7.EnforceUpperCase = False
        Me.qtxtDeduction7.HasAssociateLabel = False
        Me.qtxtDeduction7.Location = New System.Drawing.Point(184, 347)
        Me.qtxtDeduction7.MaxLength = 4
        Me.qtxtDeduction7.MoneyPrecision = 2
        Me.qtxtDeduction7.Name = "qtxtDeduction7"
        Me.qtxtDeduction7.Size = New System.Drawing.Size(50, 20)
        Me.qtxtDeduction7.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtDeduction7.StripTabsFromClipboardText = True
        Me.qtxtDeduction7.TabIndex = 42
        '
        'qtxtDeduction8
        '
        Me.qtxtDeduction8.AllowNegativeNumbers = False
        Me.qtxtDeduction8.AssociateLabel = Nothing
        Me.qtxtDeduction8.AssociateLabelAutoSize = False
        Me.qtxtDeduction8.AssociateLabelHighlightOnFocus = False
        Me.qtxtDeduction8.AssociateLabelPadding = 0
        Me.qtxtDeduction8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpFarWest
        Me.qtxtDeduction8.AssociateLabelText = Nothing
        Me.qtxtDeduction8.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDeduction8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDeduction8.ChangeBackColorOnFocus = True
        Me.qtxtDeduction8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qstsNone
        Me.qtxtDeduction8.Editable = True
        Me.qtxtDeduction8.EnforceLowerCase = False
        Me.qtxtDeduction8.EnforceNormalCase = False
        Me.qtxtDeduction8.EnforceUpperCase = False
        Me.qtxtDeduction8.HasAssociateLabel = False
        Me.qtxtDeduction8.Location = New System.Drawing.Point(184, 373)
        Me.qtxtDeduction8.MaxLength = 4
        Me.qtxtDeduction8.MoneyPrecision = 2
        Me.qtxtDeduction8.Name = "qtxtDeduction8"
        Me.qtxtDeduction8.Size = New System.Drawing.Size(50, 20)
        Me.qtxtDeduction8.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtDeduction8.StripTabsFromClipboardText = True
        Me.qtxtDeduction8.TabIndex = 45
        '
        'txtEmprMonPd8
        '
        Me.txtEmprMonPd8.AllowNegativeNumbers = False
        Me.txtEmprMonPd8.AssociateLabel = Nothing
        Me.txtEmprMonPd8.AssociateLabelAutoSize = False
        Me.txtEmprMonPd8.AssociateLabelHighlightOnFocus = False
        Me.txtEmprMonPd8.AssociateLabelPadding = 0
        Me.txtEmprMonPd8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpFarWest
        Me.txtEmprMonPd8.AssociateLabelText = Nothing
        Me.txtEmprMonPd8.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtEmprMonPd8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtEmprMonPd8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtEmprMonPd8.ChangeBackColorOnFocus = True
        Me.txtEmprMonPd8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qstsNone
        Me.txtEmprMonPd8.Editable = True
        Me.txtEmprMonPd8.EnforceLowerCase = False
        Me.txtEmprMonPd8.EnforceNormalCase = False
        Me.txtEmprMonPd8.EnforceUpperCase = False
        Me.txtEmprMonPd8.HasAssociateLabel = False
        Me.txtEmprMonPd8.Location = New System.Drawing.Point(332, 373)
        Me.txtEmprMonPd8.MaxLength = 2
        Me.txtEmprMonPd8.MoneyPrecision = 2
        Me.txtEmprMonPd8.Name = "txtEmprMonPd8"
        Me.txtEmprMonPd8.Size = New System.Drawing.Size(31, 20)
        Me.txtEmprMonPd8.StripTabsAndNewlinesFromClipboardText = False
        Me.txtEmprMonPd8.StripTabsFromClipboardText = True
        Me.txtEmprMonPd8.TabIndex = 46
        '
        'txtEmprMonPd7
        '
        Me.txtEmprMonPd7.AllowNegativeNumbers = False
        Me.txtEmprMonPd7.AssociateLabel = Nothing
        Me.txtEmprMonPd7.AssociateLabelAutoSize = False
        Me.txtEmprMonPd7.AssociateLabelHighlightOnFocus = False
        Me.txtEmprMonPd7.AssociateLabelPadding = 0
        Me.txtEmprMonPd7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpFarWest
        Me.txtEmprMonPd7.AssociateLabelText = Nothing
        Me.txtEmprMonPd7.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtEmprMonPd7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtEmprMonPd7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtEmprMonPd7.ChangeBackColorOnFocus = True
        Me.txtEmprMonPd7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qstsNone
        Me.txtEmprMonPd7.Editable = True
        Me.txtEmprMonPd7.EnforceLowerCase = False
        Me.txtEmprMonPd7.EnforceNormalCase = False
        Me.txtEmprMonPd7.EnforceUpperCase = False
        Me.txtEmprMonPd7.HasAssociateLabel = False
        Me.txtEmprMonPd7.Location = New System.Drawing.Point(332, 347)
        Me.txtEmprMonPd7.MaxLength = 2
        Me.txtEmprMonPd7.MoneyPrecision = 2
        Me.txtEmprMonPd7.Name = "txtEmprMonPd7"
        Me.txtEmprMonPd7.Size = New System.Drawing.Size(31, 20)
        Me.txtEmprMonPd7.StripTabsAndNewlinesFromClipboardText = False
        Me.txtEmprMonPd7.StripTabsFromClipboardText = True
        Me.txtEmprMonPd7.TabIndex = 43
        '
        'txtEmprMonPd6
        '
        Me.txtEmprMonPd6.AllowNegativeNumbers = False
        Me.txtEmprMonPd6.AssociateLabel = Nothing
        Me.txtEmprMonPd6.AssociateLabelAutoSize = False
        Me.txtEmprMonPd6.AssociateLabelHighlightOnFocus = False
        Me.txtEmprMonPd6.AssociateLabelPadding = 0
        Me.txtEmprMonPd6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpFarWest
        Me.txtEmprMonPd6.AssociateLabelText = Nothing
        Me.txtEmprMonPd6.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtEmprMonPd6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtEmprMonPd6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtEmprMonPd6.ChangeBackColorOnFocus = True
        Me.txtEmprMonPd6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qstsNone
        Me.txtEmprMonPd6.Editable = True
        Me.txtEmprMonPd6.EnforceLowerCase = False
        Me.txtEmprMonPd6.EnforceNormalCase = False
        Me.txtEmprMonPd6.EnforceUpperCase = False
        Me.txtEmprMonPd6.HasAssociateLabel = False
        Me.txtEmprMonPd6.Location = New System.Drawing.Point(332, 321)
        Me.txtEmprMonPd6.MaxLength = 2
        Me.txtEmprMonPd6.MoneyPrecision = 2
        Me.txtEmprMonPd6.Name = "txtEmprMonPd6"
        Me.txtEmprMonPd6.Size = New System.Drawing.Size(31, 20)
        Me.txtEmprMonPd6.StripTabsAndNewlinesFromClipboardText = False
        Me.txtEmprMonPd6.StripTabsFromClipboardText = True
        Me.txtEmprMonPd6.TabIndex = 40
        '
        'txtEmprMonPd5
        '
        Me.txtEmprMonPd5.AllowNegativeNumbers = False
        Me.txtEmprMonPd5.AssociateLabel = Nothing
        Me.txtEmprMonPd5.AssociateLabelAutoSize = False
        Me.txtEmprMonPd5.AssociateLabelHighlightOnFocus = False
        Me.txtEmprMonPd5.AssociateLabelPadding = 0
        Me.txtEmprMonPd5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpFarWest
        Me.txtEmprMonPd5.AssociateLabelText = Nothing
        Me.txtEmprMonPd5.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtEmprMonPd5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtEmprMonPd5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtEmprMonPd5.ChangeBackColorOnFocus = True
        Me.txtEmprMonPd5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qstsNone
        Me.txtEmprMonPd5.Editable = True
        Me.txtEmprMonPd5.EnforceLowerCase = False
        Me.txtEmprMonPd5.EnforceNormalCase = False
        Me.txtEmprMonPd5.EnforceUpperCase = False
        Me.txtEmprMonPd5.HasAssociateLabel = False
        Me.txtEmprMonPd5.Location = New System.Drawing.Point(332, 295)
        Me.txtEmprMonPd5.MaxLength = 2
        Me.txtEmprMonPd5.MoneyPrecision = 2
        Me.txtEmprMonPd5.Name = "txtEmprMonPd5"
        Me.txtEmprMonPd5.Size = New System.Drawing.Size(31, 20)
        Me.txtEmprMonPd5.StripTabsAndNewlinesFromClipboardText = False
        Me.txtEmprMonPd5.StripTabsFromClipboardText = True
        Me.txtEmprMonPd5.TabIndex = 37
        '
        'txtEmprMonPd4
        '
        Me.txtEmprMonPd4.AllowNegativeNumbers = False
        Me.txtEmprMonPd4.AssociateLabel = Nothing
        Me.txtEmprMonPd4.AssociateLabelAutoSize = False
        Me.txtEmprMonPd4.AssociateLabelHighlightOnFocus = False
        Me.txtEmprMonPd4.AssociateLabelPadding = 0
        Me.txtEmprMonPd4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpFarWest
        Me.txtEmprMonPd4.AssociateLabelText = Nothing
        Me.txtEmprMonPd4.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtEmprMonPd4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtEmprMonPd4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtEmprMonPd4.ChangeBackColorOnFocus = True
        Me.txtEmprMonPd4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qstsNone
        Me.txtEmprMonPd4.Editable = True
        Me.txtEmprMonPd4.EnforceLowerCase = False
        Me.txtEmprMonPd4.EnforceNormalCase = False
        Me.txtEmprMonPd4.EnforceUpperCase = False
        Me.txtEmprMonPd4.HasAssociateLabel = False
        Me.txtEmprMonPd4.Location = New System.Drawing.Point(332, 269)
        Me.txtEmprMonPd4.MaxLength = 2
        Me.txtEmprMonPd4.MoneyPrecision = 2
        Me.txtEmprMonPd4.Name = "txtEmprMonPd4"
        Me.txtEmprMonPd4.Size = New System.Drawing.Size(31, 20)
        Me.txtEmprMonPd4.StripTabsAndNewlinesFromClipboardText = False
        Me.txtEmprMonPd4.StripTabsFromClipboardText = True
        Me.txtEmprMonPd4.TabIndex = 34
        '
        'txtEmprMonPd3
        '
        Me.txtEmprMonPd3.AllowNegativeNumbers = False
        Me.txtEmprMonPd3.AssociateLabel = Nothing
        Me.txtEmprMonPd3.AssociateLabelAutoSize = False
        Me.txtEmprMonPd3.AssociateLabelHighlightOnFocus = False
        Me.txtEmprMonPd3.AssociateLabelPadding = 0
        Me.txtEmprMonPd3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpFarWest
        Me.txtEmprMonPd3.AssociateLabelText = Nothing
        Me.txtEmprMonPd3.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtEmprMonPd3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtEmprMonPd3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtEmprMonPd3.ChangeBackColorOnFocus = True
        Me.txtEmprMonPd3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qstsNone
        Me.txtEmprMonPd3.Editable = True
        Me.txtEmprMonPd3.EnforceLowerCase = False
        Me.txtEmprMonPd3.EnforceNormalCase = False
        Me.txtEmprMonPd3.EnforceUpperCase = False
        Me.txtEmprMonPd3.HasAssociateLabel = False
        Me.txtEmprMonPd3.Location = New System.Drawing.Point(332, 243)
        Me.txtEmprMonPd3.MaxLength = 2
        Me.txtEmprMonPd3.MoneyPrecision = 2
        Me.txtEmprMonPd3.Name = "txtEmprMonPd3"
        Me.txtEmprMonPd3.Size = New System.Drawing.Size(31, 20)
        Me.txtEmprMonPd3.StripTabsAndNewlinesFromClipboardText = False
        Me.txtEmprMonPd3.StripTabsFromClipboardText = True
        Me.txtEmprMonPd3.TabIndex = 31
        '
        'txtEmprMonPd2
        '
        Me.txtEmprMonPd2.AllowNegativeNumbers = False
        Me.txtEmprMonPd2.AssociateLabel = Nothing
        Me.txtEmprMonPd2.AssociateLabelAutoSize = False
        Me.txtEmprMonPd2.AssociateLabelHighlightOnFocus = False
        Me.txtEmprMonPd2.AssociateLabelPadding = 0
        Me.txtEmprMonPd2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpFarWest
        Me.txtEmprMonPd2.AssociateLabelText = Nothing
        Me.txtEmprMonPd2.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtEmprMonPd2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtEmprMonPd2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtEmprMonPd2.ChangeBackColorOnFocus = True
        Me.txtEmprMonPd2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qstsNone
        Me.txtEmprMonPd2.Editable = True
        Me.txtEmprMonPd2.EnforceLowerCase = False
        Me.txtEmprMonPd2.EnforceNormalCase = False
        Me.txtEmprMonPd2.EnforceUpperCase = False
        Me.txtEmprMonPd2.HasAssociateLabel = False
        Me.txtEmprMonPd2.Location = New System.Drawing.Point(332, 217)
        Me.txtEmprMonPd2.MaxLength = 2
        Me.txtEmprMonPd2.MoneyPrecision = 2
        Me.txtEmprMonPd2.Name = "txtEmprMonPd2"
        Me.txtEmprMonPd2.Size = New System.Drawing.Size(31, 20)
        Me.txtEmprMonPd2.StripTabsAndNewlinesFromClipboardText = False
        Me.txtEmprMonPd2.StripTabsFromClipboardText = True
        Me.txtEmprMonPd2.TabIndex = 28
        '
        'txtEmprMonPd1
        '
        Me.txtEmprMonPd1.AllowNegativeNumbers = False
        Me.txtEmprMonPd1.AssociateLabel = Nothing
        Me.txtEmprMonPd1.AssociateLabelAutoSize = False
        Me.txtEmprMonPd1.AssociateLabelHighlightOnFocus = False
        Me.txtEmprMonPd1.AssociateLabelPadding = 0
        Me.txtEmprMonPd1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpFarWest
        Me.txtEmprMonPd1.AssociateLabelText = Nothing
        Me.txtEmprMonPd1.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtEmprMonPd1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtEmprMonPd1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtEmprMonPd1.ChangeBackColorOnFocus = True
        Me.txtEmprMonPd1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qstsNone
        Me.txtEmprMonPd1.Editable = True
        Me.txtEmprMonPd1.EnforceLowerCase = False
        Me.txtEmprMonPd1.EnforceNormalCase = False
        Me.txtEmprMonPd1.EnforceUpperCase = False
        Me.txtEmprMonPd1.HasAssociateLabel = False
        Me.txtEmprMonPd1.Location = New System.Drawing.Point(332, 191)
        Me.txtEmprMonPd1.MaxLength = 2
        Me.txtEmprMonPd1.MoneyPrecision = 2
        Me.txtEmprMonPd1.Name = "txtEmprMonPd1"
        Me.txtEmprMonPd1.Size = New System.Drawing.Size(31, 20)
        Me.txtEmprMonPd1.StripTabsAndNewlinesFromClipboardText = False
        Me.txtEmprMonPd1.StripTabsFromClipboardText = True
        Me.txtEmprMonPd1.TabIndex = 25
        '
        'TeltanorLabel5
        '
        Me.TeltanorLabel5.AutoSize = True
        Me.TeltanorLabel5.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel5.BorderWidth = 1.3!
        Me.TeltanorLabel5.Location = New System.Drawing.Point(304, 175)
        Me.TeltanorLabel5.Name = "TeltanorLabel5"
        Me.TeltanorLabel5.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.Size = New System.Drawing.Size(101, 13)
        Me.TeltanorLabel5.TabIndex = 312
        Me.TeltanorLabel5.Text = "Empr-Mon-Pd (1-12)"
        Me.TeltanorLabel5.WillDrawBorder = True
        '
        'txtNumOver8
        '
        Me.txtNumOver8.AllowNegativeNumbers = False
        Me.txtNumOver8.AssociateLabel = Nothing
        Me.txtNumOver8.AssociateLabelAutoSize = False
        Me.txtNumOver8.AssociateLabelHighlightOnFocus = False
        Me.txtNumOver8.AssociateLabelPadding = 0
        Me.txtNumOver8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpFarWest
        Me.txtNumOver8.AssociateLabelText = Nothing
        Me.txtNumOver8.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNumOver8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNumOver8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtNumOver8.ChangeBackColorOnFocus = True
        Me.txtNumOver8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qstsNone
        Me.txtNumOver8.Editable = True
        Me.txtNumOver8.EnforceLowerCase = False
        Me.txtNumOver8.EnforceNormalCase = False
        Me.txtNumOver8.EnforceUpperCase = False
        Me.txtNumOver8.HasAssociateLabel = False
        Me.txtNumOver8.Location = New System.Drawing.Point(494, 373)
        Me.txtNumOver8.MaxLength = 3
        Me.txtNumOver8.MoneyPrecision = 2
        Me.txtNumOver8.Name = "txtNumOver8"
        Me.txtNumOver8.Size = New System.Drawing.Size(37, 20)
        Me.txtNumOver8.StripTabsAndNewlinesFromClipboardText = False
        Me.txtNumOver8.StripTabsFromClipboardText = True
        Me.txtNumOver8.TabIndex = 47
        '
        'txtNumOver7
        '
        Me.txtNumOver7.AllowNegativeNumbers = False
        Me.txtNumOver7.AssociateLabel = Nothing
        Me.txtNumOver7.AssociateLabelAutoSize = False
        Me.txtNumOver7.AssociateLabelHighlightOnFocus = False
        Me.txtNumOver7.AssociateLabelPadding = 0
        Me.txtNumOver7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpFarWest
        Me.txtNumOver7.AssociateLabelText = Nothing
        Me.txtNumOver7.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNumOver7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNumOver7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtNumOver7.ChangeBackColorOnFocus = True
        Me.txtNumOver7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qstsNone
        Me.txtNumOver7.Editable = True
        Me.txtNumOver7.EnforceLowerCase = False
        Me.txtNumOver7.EnforceNormalCase = False
        Me.txtNumOver7.EnforceUpperCase = False
        Me.txtNumOver7.HasAssociateLabel = False
        Me.txtNumOver7.Location = New System.Drawing.Point(494, 347)
        Me.txtNumOver7.MaxLength = 3
        Me.txtNumOver7.MoneyPrecision = 2
        Me.txtNumOver7.Name = "txtNumOver7"
        Me.txtNumOver7.Size = New System.Drawing.Size(37, 20)
        Me.txtNumOver7.StripTabsAndNewlinesFromClipboardText = False
        Me.txtNumOver7.StripTabsFromClipboardText = True
        Me.txtNumOver7.TabIndex = 44
        '
        'txtNumOver6
        '
        Me.txtNumOver6.AllowNegativeNumbers = False
        Me.txtNumOver6.AssociateLabel = Nothing
        Me.txtNumOver6.AssociateLabelAutoSize = False
        Me.txtNumOver6.AssociateLabelHighlightOnFocus = False
        Me.txtNumOver6.AssociateLabelPadding = 0
        Me.txtNumOver6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpFarWest
        Me.txtNumOver6.AssociateLabelText = Nothing
        Me.txtNumOver6.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNumOver6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNumOver6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtNumOver6.ChangeBackColorOnFocus = True
        Me.txtNumOver6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qstsNone
        Me.txtNumOver6.Editable = True
        Me.txtNumOver6.EnforceLowerCase = False
        Me.txtNumOver6.EnforceNormalCase = False
        Me.txtNumOver6.EnforceUpperCase = False
        Me.txtNumOver6.HasAssociateLabel = False
        Me.txtNumOver6.Location = New System.Drawing.Point(494, 321)
        Me.txtNumOver6.MaxLength = 3
        Me.txtNumOver6.MoneyPrecision = 2
        Me.txtNumOver6.Name = "txtNumOver6"
        Me.txtNumOver6.Size = New System.Drawing.Size(37, 20)
        Me.txtNumOver6.StripTabsAndNewlinesFromClipboardText = False
        Me.txtNumOver6.StripTabsFromClipboardText = True
        Me.txtNumOver6.TabIndex = 41
        '
        'txtNumOver5
        '
        Me.txtNumOver5.AllowNegativeNumbers = False
        Me.txtNumOver5.AssociateLabel = Nothing
        Me.txtNumOver5.AssociateLabelAutoSize = False
        Me.txtNumOver5.AssociateLabelHighlightOnFocus = False
        Me.txtNumOver5.AssociateLabelPadding = 0
        Me.txtNumOver5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpFarWest
        Me.txtNumOver5.AssociateLabelText = Nothing
        Me.txtNumOver5.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNumOver5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNumOver5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtNumOver5.ChangeBackColorOnFocus = True
        Me.txtNumOver5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qstsNone
        Me.txtNumOver5.Editable = True
        Me.txtNumOver5.EnforceLowerCase = False
        Me.txtNumOver5.EnforceNormalCase = False
        Me.txtNumOver5.EnforceUpperCase = False
        Me.txtNumOver5.HasAssociateLabel = False
        Me.txtNumOver5.Location = New System.Drawing.Point(494, 295)
        Me.txtNumOver5.MaxLength = 3
        Me.txtNumOver5.MoneyPrecision = 2
        Me.txtNumOver5.Name = "txtNumOver5"
        Me.txtNumOver5.Size = New System.Drawing.Size(37, 20)
        Me.txtNumOver5.StripTabsAndNewlinesFromClipboardText = False
        Me.txtNumOver5.StripTabsFromClipboardText = True
        Me.txtNumOver5.TabIndex = 38
        '
        'txtNumOver4
        '
        Me.txtNumOver4.AllowNegativeNumbers = False
        Me.txtNumOver4.AssociateLabel = Nothing
        Me.txtNumOver4.AssociateLabelAutoSize = False
        Me.txtNumOver4.AssociateLabelHighlightOnFocus = False
        Me.txtNumOver4.AssociateLabelPadding = 0
        Me.txtNumOver4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpFarWest
        Me.txtNumOver4.AssociateLabelText = Nothing
        Me.txtNumOver4.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNumOver4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNumOver4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtNumOver4.ChangeBackColorOnFocus = True
        Me.txtNumOver4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qstsNone
        Me.txtNumOver4.Editable = True
        Me.txtNumOver4.EnforceLowerCase = False
        Me.txtNumOver4.EnforceNormalCase = False
        Me.txtNumOver4.EnforceUpperCase = False
        Me.txtNumOver4.HasAssociateLabel = False
        Me.txtNumOver4.Location = New System.Drawing.Point(494, 269)
        Me.txtNumOver4.MaxLength = 3
        Me.txtNumOver4.MoneyPrecision = 2
        Me.txtNumOver4.Name = "txtNumOver4"
        Me.txtNumOver4.Size = New System.Drawing.Size(37, 20)
        Me.txtNumOver4.StripTabsAndNewlinesFromClipboardText = False
        Me.txtNumOver4.StripTabsFromClipboardText = True
        Me.txtNumOver4.TabIndex = 35
        '
        'txtNumOver3
        '
        Me.txtNumOver3.AllowNegativeNumbers = False
        Me.txtNumOver3.AssociateLabel = Nothing
        Me.txtNumOver3.AssociateLabelAutoSize = False
        Me.txtNumOver3.AssociateLabelHighlightOnFocus = False
        Me.txtNumOver3.AssociateLabelPadding = 0
        Me.txtNumOver3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpFarWest
        Me.txtNumOver3.AssociateLabelText = Nothing
        Me.txtNumOver3.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNumOver3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNumOver3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtNumOver3.ChangeBackColorOnFocus = True
        Me.txtNumOver3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qstsNone
        Me.txtNumOver3.Editable = True
        Me.txtNumOver3.EnforceLowerCase = False
        Me.txtNumOver3.EnforceNormalCase = False
        Me.txtNumOver3.EnforceUpperCase = False
        Me.txtNumOver3.HasAssociateLabel = False
        Me.txtNumOver3.Location = New System.Drawing.Point(494, 243)
        Me.txtNumOver3.MaxLength = 3
        Me.txtNumOver3.MoneyPrecision = 2
        Me.txtNumOver3.Name = "txtNumOver3"
        Me.txtNumOver3.Size = New System.Drawing.Size(37, 20)
        Me.txtNumOver3.StripTabsAndNewlinesFromClipboardText = False
        Me.txtNumOver3.StripTabsFromClipboardText = True
        Me.txtNumOver3.TabIndex = 32
        '
        'txtNumOver2
        '
        Me.txtNumOver2.AllowNegativeNumbers = False
        Me.txtNumOver2.AssociateLabel = Nothing
        Me.txtNumOver2.AssociateLabelAutoSize = False
        Me.txtNumOver2.AssociateLabelHighlightOnFocus = False
        Me.txtNumOver2.AssociateLabelPadding = 0
        Me.txtNumOver2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpFarWest
        Me.txtNumOver2.AssociateLabelText = Nothing
        Me.txtNumOver2.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNumOver2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNumOver2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtNumOver2.ChangeBackColorOnFocus = True
        Me.txtNumOver2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qstsNone
        Me.txtNumOver2.Editable = True
        Me.txtNumOver2.EnforceLowerCase = False
        Me.txtNumOver2.EnforceNormalCase = False
        Me.txtNumOver2.EnforceUpperCase = False
        Me.txtNumOver2.HasAssociateLabel = False
        Me.txtNumOver2.Location = New System.Drawing.Point(494, 217)
        Me.txtNumOver2.MaxLength = 3
        Me.txtNumOver2.MoneyPrecision = 2
        Me.txtNumOver2.Name = "txtNumOver2"
        Me.txtNumOver2.Size = New System.Drawing.Size(37, 20)
        Me.txtNumOver2.StripTabsAndNewlinesFromClipboardText = False
        Me.txtNumOver2.StripTabsFromClipboardText = True
        Me.txtNumOver2.TabIndex = 29
        '
        'txtNumOver1
        '
        Me.txtNumOver1.AllowNegativeNumbers = False
        Me.txtNumOver1.AssociateLabel = Nothing
        Me.txtNumOver1.AssociateLabelAutoSize = False
        Me.txtNumOver1.AssociateLabelHighlightOnFocus = False
        Me.txtNumOver1.AssociateLabelPadding = 0
        Me.txtNumOver1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpFarWest
        Me.txtNumOver1.AssociateLabelText = Nothing
        Me.txtNumOver1.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNumOver1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNumOver1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtNumOver1.ChangeBackColorOnFocus = True
        Me.txtNumOver1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qstsNone
        Me.txtNumOver1.Editable = True
        Me.txtNumOver1.EnforceLowerCase = False
        Me.txtNumOver1.EnforceNormalCase = False
        Me.txtNumOver1.EnforceUpperCase = False
        Me.txtNumOver1.HasAssociateLabel = False
        Me.txtNumOver1.Location = New System.Drawing.Point(494, 191)
        Me.txtNumOver1.MaxLength = 3
        Me.txtNumOver1.MoneyPrecision = 2
        Me.txtNumOver1.Name = "txtNumOver1"
        Me.txtNumOver1.Size = New System.Drawing.Size(37, 20)
        Me.txtNumOver1.StripTabsAndNewlinesFromClipboardText = False
        Me.txtNumOver1.StripTabsFromClipboardText = True
        Me.txtNumOver1.TabIndex = 26
        '
        'TeltanorLabel6
        '
        Me.TeltanorLabel6.AutoSize = True
        Me.TeltanorLabel6.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel6.BorderWidth = 1.3!
        Me.TeltanorLabel6.Location = New System.Drawing.Point(466, 175)
        Me.TeltanorLabel6.Name = "TeltanorLabel6"
        Me.TeltanorLabel6.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.Size = New System.Drawing.Size(100, 13)
        Me.TeltanorLabel6.TabIndex = 321
        Me.TeltanorLabel6.Text = "#of $1ks over $50k"
        Me.TeltanorLabel6.WillDrawBorder = True
        '
        'TeltanorLabel7
        '
        Me.TeltanorLabel7.AutoSize = True
        Me.TeltanorLabel7.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel7.BorderWidth = 1.3!
        Me.TeltanorLabel7.Location = New System.Drawing.Point(134, 405)
        Me.TeltanorLabel7.Name = "TeltanorLabel7"
        Me.TeltanorLabel7.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.Size = New System.Drawing.Size(104, 13)
        Me.TeltanorLabel7.TabIndex = 330
        Me.TeltanorLabel7.Text = "Enter Email Address:"
        Me.TeltanorLabel7.WillDrawBorder = True
        '
        'txtEmail
        '
        Me.txtEmail.AllowNegativeNumbers = False
        Me.txtEmail.AssociateLabel = Nothing
        Me.txtEmail.AssociateLabelAutoSize = False
        Me.txtEmail.AssociateLabelHighlightOnFocus = False
        Me.txtEmail.AssociateLabelPadding = 0
        Me.txtEmail.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qcpFarWest
        Me.txtEmail.AssociateLabelText = Nothing
        Me.txtEmail.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtEmail.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtEmail.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtEmail.ChangeBackColorOnFocus = True
        Me.txtEmail.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qstsNone
        Me.txtEmail.Editable = True
        Me.txtEmail.EnforceLowerCase = False
        Me.txtEmail.EnforceNormalCase = False
        Me.txtEmail.EnforceUpperCase = False
        Me.txtEmail.HasAssociateLabel = False
        Me.txtEmail.Location = New System.Drawing.Point(244, 402)
        Me.txtEmail.MaxLength = 60
        Me.txtEmail.MoneyPrecision = 2
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(307, 20)
        Me.txtEmail.StripTabsAndNewlinesFromClipboardText = False
        Me.txtEmail.StripTabsFromClipboardText = True
        Me.txtEmail.TabIndex = 48
        '
        'qbtnVolDed
        '
        Me.qbtnVolDed.Location = New System.Drawing.Point(150, 185)
        Me.qbtnVolDed.Name = "qbtnVolDed"
        Me.qbtnVolDed.Size = New System.Drawing.Size(26, 26)
        Me.qbtnVolDed.TabIndex = 23
        Me.qbtnVolDed.UseVisualStyleBackColor = True
        '
        'ucPAYUIL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qbtnVolDed)
        Me.Controls.Add(Me.txtEmail)
        Me.Controls.Add(Me.TeltanorLabel7)
        Me.Controls.Add(Me.txtNumOver8)
        Me.Controls.Add(Me.txtNumOver7)
        Me.Controls.Add(Me.txtNumOver6)
        Me.Controls.Add(Me.txtNumOver5)
        Me.Controls.Add(Me.txtNumOver4)
        Me.Controls.Add(Me.txtNumOver3)
        Me.Controls.Add(Me.txtNumOver2)
        Me.Controls.Add(Me.txtNumOver1)
        Me.Controls.Add(Me.TeltanorLabel6)
        Me.Controls.Add(Me.txtEmprMonPd8)
        Me.Controls.Add(Me.txtEmprMonPd7)
        Me.Controls.Add(Me.txtEmprMonPd6)
        Me.Controls.Add(Me.txtEmprMonPd5)
        Me.Controls.Add(Me.txtEmprMonPd4)
        Me.Controls.Add(Me.txtEmprMonPd3)
        Me.Controls.Add(Me.txtEmprMonPd2)
        Me.Controls.Add(Me.txtEmprMonPd1)
        Me.Controls.Add(Me.TeltanorLabel5)
        Me.Controls.Add(Me.qtxtDeduction8)
        Me.Controls.Add(Me.qtxtDeduction7)
        Me.Controls.Add(Me.qtxtDeduction6)
        Me.Controls.Add(Me.qtxtDeduction5)
        Me.Controls.Add(Me.qtxtDeduction4)
        Me.Controls.Add(Me.qtxtDeduction3)
        Me.Controls.Add(Me.qtxtDeduction2)
        Me.Controls.Add(Me.qtxtDeduction1)
        Me.Controls.Add(Me.TeltanorLabel4)
        Me.Controls.Add(Me.qbtnBargainingUnit)
        Me.Controls.Add(Me.qtxtBU20)
        Me.Controls.Add(Me.qtxtBU19)
        Me.Controls.Add(Me.qtxtBU18)
        Me.Controls.Add(Me.qtxtBU17)
        Me.Controls.Add(Me.qtxtBU16)
        Me.Controls.Add(Me.qtxtBU15)
        Me.Controls.Add(Me.qtxtBU14)
        Me.Controls.Add(Me.qtxtBU13)
        Me.Controls.Add(Me.qtxtBU12)
        Me.Controls.Add(Me.qtxtBU11)
        Me.Controls.Add(Me.qtxtBU10)
        Me.Controls.Add(Me.qtxtBU9)
        Me.Controls.Add(Me.qtxtBU8)
        Me.Controls.Add(Me.qtxtBU7)
        Me.Controls.Add(Me.qtxtBU6)
        Me.Controls.Add(Me.qtxtBU5)
        Me.Controls.Add(Me.qtxtBU4)
        Me.Controls.Add(Me.qtxtBU3)
        Me.Controls.Add(Me.qtxtBU2)
        Me.Controls.Add(Me.cboFrequency)
        Me.Controls.Add(Me.TeltanorLabel2)
        Me.Controls.Add(Me.cboIDType)
        Me.Controls.Add(Me.TeltanorLabel3)
        Me.Controls.Add(Me.TeltanorLabel1)
        Me.Controls.Add(Me.qtxtBU1)
        Me.Controls.Add(Me.TeltanorLabel22)
        Me.Name = "ucPAYUIL"
        Me.Size = New System.Drawing.Size(748, 486)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cboFrequency As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents cboIDType As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel3 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtBU1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel22 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtBU2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU20 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU19 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU18 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU17 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU16 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU15 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU14 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU13 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU12 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU11 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qbtnBargainingUnit As System.Windows.Forms.Button
    Friend WithEvents TeltanorLabel4 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtDeduction1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtDeduction2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtDeduction3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtDeduction4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtDeduction5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtDeduction6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtDeduction7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtDeduction8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtEmprMonPd8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtEmprMonPd7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtEmprMonPd6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtEmprMonPd5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtEmprMonPd4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtEmprMonPd3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtEmprMonPd2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtEmprMonPd1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel5 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents txtNumOver8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtNumOver7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtNumOver6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtNumOver5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtNumOver4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtNumOver3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtNumOver2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents txtNumOver1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel6 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel7 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents txtEmail As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qbtnVolDed As System.Windows.Forms.Button

End Class
