<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPCN510EG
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
        Me.qtxtNameFrom = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtCtrlGrp6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtCtrlGrp7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtCtrlGrp8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qbtnContractType = New System.Windows.Forms.Button()
        Me.qtxtCtrlGrp9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qlblNameFrom = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtCtrlGrp10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayCode6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayCode7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayCode8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayCode9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayCode10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qlblNameTo = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.mskFirstSSN = New System.Windows.Forms.MaskedTextBox()
        Me.qtxtNameTo = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qlblPayCode = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtPayCode1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayCode2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qbttnPayCode = New System.Windows.Forms.Button()
        Me.qbttnControlGroup = New System.Windows.Forms.Button()
        Me.qtxtCtrlGrp1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayCode3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayCode4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPayCode5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qlblCtrlGrp = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.mskSSN5 = New System.Windows.Forms.MaskedTextBox()
        Me.qtxtCtrlGrp2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtCtrlGrp3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtCtrlGrp4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.mskSSN4 = New System.Windows.Forms.MaskedTextBox()
        Me.qtxtCtrlGrp5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.mskSSN3 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN2 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN1 = New System.Windows.Forms.MaskedTextBox()
        Me.qtxtContType10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtContType9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtContType8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtContType7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtContType6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtContType5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtContType4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtContType3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtContType2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtContType1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qcboLoadedSel = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qtxtYear = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qdatEffective = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.qcboLockedSel = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcboBalanceSel = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcboSort = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcboRequest = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.lblSSN = New System.Windows.Forms.Label()
        Me.lblContType = New System.Windows.Forms.Label()
        Me.lblLoaded = New System.Windows.Forms.Label()
        Me.lblLocked = New System.Windows.Forms.Label()
        Me.lblBalance = New System.Windows.Forms.Label()
        Me.lblSort = New System.Windows.Forms.Label()
        Me.lblEffective = New System.Windows.Forms.Label()
        Me.lblRequest = New System.Windows.Forms.Label()
        Me.lblFirstSSN = New System.Windows.Forms.Label()
        Me.lblYear = New System.Windows.Forms.Label()
        Me.qtxtReportTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.lblReportTitle = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'qtxtNameFrom
        '
        Me.qtxtNameFrom.AllowNegativeNumbers = False
        Me.qtxtNameFrom.AssociateLabel = Nothing
        Me.qtxtNameFrom.AssociateLabelAutoSize = False
        Me.qtxtNameFrom.AssociateLabelHighlightOnFocus = False
        Me.qtxtNameFrom.AssociateLabelPadding = 0
        Me.qtxtNameFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        Me.qtxtNameFrom.AssociateLabelText = Nothing
        Me.qtxtNameFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtNameFrom.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtNameFrom.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtNameFrom.ChangeBackColorOnFocus = True
        Me.qtxtNameFrom.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NormalKeyIn
        Me.qtxtNameFrom.Editable = True
        Me.qtxtNameFrom.EnforceLowerCase = False
        Me.qtxtNameFrom.EnforceNormalCase = False
        Me.qtxtNameFrom.EnforceUpperCase = False
        Me.qtxtNameFrom.HasAssociateLabel = False
        Me.qtxtNameFrom.Location = New System.Drawing.Point(168, 255)
        Me.qtxtNameFrom.MaxLength = 20
        Me.qtxtNameFrom.MoneyPrecision = 20
        Me.qtxtNameFrom.Name = "qtxtNameFrom"
        Me.qtxtNameFrom.Size = New System.Drawing.Size(118, 20)
        Me.qtxtNameFrom.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtNameFrom.StripTabsFromClipboardText = True
        Me.qtxtNameFrom.TabIndex = 10
        Me.qtxtNameFrom.TabStop = False
        '
        'qtxtCtrlGrp6
        '
        Me.qtxtCtrlGrp6.AllowNegativeNumbers = False
        Me.qtxtCtrlGrp6.AssociateLabel = Nothing
        Me.qtxtCtrlGrp6.AssociateLabelAutoSize = False
        Me.qtxtCtrlGrp6.AssociateLabelHighlightOnFocus = False
        Me.qtxtCtrlGrp6.AssociateLabelPadding = 0
        Me.qtxtCtrlGrp6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        Me.qtxtCtrlGrp6.AssociateLabelText = Nothing
        Me.qtxtCtrlGrp6.BackColor = System.Drawing.Color.White
        Me.qtxtCtrlGrp6.BackColorOnFocus = System.Drawing.Color.White
        Me.qtxtCtrlGrp6.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qtxtCtrlGrp6.ChangeBackColorOnFocus = True
        Me.qtxtCtrlGrp6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NormalKeyIn
        Me.qtxtCtrlGrp6.Editable = True
        Me.qtxtCtrlGrp6.EnforceLowerCase = False
        Me.qtxtCtrlGrp6.EnforceNormalCase = False
        Me.qtxtCtrlGrp6.EnforceUpperCase = False
        Me.qtxtCtrlGrp6.HasAssociateLabel = False
        Me.qtxtCtrlGrp6.Location = New System.Drawing.Point(378, 329)
        Me.qtxtCtrlGrp6.MaxLength = 4
        Me.qtxtCtrlGrp6.MoneyPrecision = 2
        Me.qtxtCtrlGrp6.Name = "qtxtCtrlGrp6"
        Me.qtxtCtrlGrp6.Size = New System.Drawing.Size(38, 20)
        Me.qtxtCtrlGrp6.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtCtrlGrp6.StripTabsFromClipboardText = True
        Me.qtxtCtrlGrp6.TabIndex = 148
        Me.qtxtCtrlGrp6.TabStop = False
        '
        'qtxtCtrlGrp7
        '
        Me.qtxtCtrlGrp7.AllowNegativeNumbers = False
        Me.qtxtCtrlGrp7.AssociateLabel = Nothing
        Me.qtxtCtrlGrp7.AssociateLabelAutoSize = False
        Me.qtxtCtrlGrp7.AssociateLabelHighlightOnFocus = False
        Me.qtxtCtrlGrp7.AssociateLabelPadding = 0
        Me.qtxtCtrlGrp7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        Me.qtxtCtrlGrp7.AssociateLabelText = Nothing
        Me.qtxtCtrlGrp7.BackColor = System.Drawing.Color.White
        Me.qtxtCtrlGrp7.BackColorOnFocus = System.Drawing.Color.White
        Me.qtxtCtrlGrp7.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qtxtCtrlGrp7.ChangeBackColorOnFocus = True
        Me.qtxtCtrlGrp7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NormalKeyIn
        Me.qtxtCtrlGrp7.Editable = True
        Me.qtxtCtrlGrp7.EnforceLowerCase = False
        Me.qtxtCtrlGrp7.EnforceNormalCase = False
        Me.qtxtCtrlGrp7.EnforceUpperCase = False
        Me.qtxtCtrlGrp7.HasAssociateLabel = False
        Me.qtxtCtrlGrp7.Location = New System.Drawing.Point(420, 329)
        Me.qtxtCtrlGrp7.MaxLength = 4
        Me.qtxtCtrlGrp7.MoneyPrecision = 2
        Me.qtxtCtrlGrp7.Name = "qtxtCtrlGrp7"
        Me.qtxtCtrlGrp7.Size = New System.Drawing.Size(38, 20)
        Me.qtxtCtrlGrp7.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtCtrlGrp7.StripTabsFromClipboardText = True
        Me.qtxtCtrlGrp7.TabIndex = 149
        Me.qtxtCtrlGrp7.TabStop = False
        '
        'qtxtCtrlGrp8
        '
        Me.qtxtCtrlGrp8.AllowNegativeNumbers = False
        Me.qtxtCtrlGrp8.AssociateLabel = Nothing
        Me.qtxtCtrlGrp8.AssociateLabelAutoSize = False
        Me.qtxtCtrlGrp8.AssociateLabelHighlightOnFocus = False
        Me.qtxtCtrlGrp8.AssociateLabelPadding = 0
        Me.qtxtCtrlGrp8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        Me.qtxtCtrlGrp8.AssociateLabelText = Nothing
        Me.qtxtCtrlGrp8.BackColor = System.Drawing.Color.White
        Me.qtxtCtrlGrp8.BackColorOnFocus = System.Drawing.Color.White
        Me.qtxtCtrlGrp8.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qtxtCtrlGrp8.ChangeBackColorOnFocus = True
        Me.qtxtCtrlGrp8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NormalKeyIn
        Me.qtxtCtrlGrp8.Editable = True
        Me.qtxtCtrlGrp8.EnforceLowerCase = False
        Me.qtxtCtrlGrp8.EnforceNormalCase = False
        Me.qtxtCtrlGrp8.EnforceUpperCase = False
        Me.qtxtCtrlGrp8.HasAssociateLabel = False
        Me.qtxtCtrlGrp8.Location = New System.Drawing.Point(462, 329)
        Me.qtxtCtrlGrp8.MaxLength = 4
        Me.qtxtCtrlGrp8.MoneyPrecision = 2
        Me.qtxtCtrlGrp8.Name = "qtxtCtrlGrp8"
        Me.qtxtCtrlGrp8.Size = New System.Drawing.Size(38, 20)
        Me.qtxtCtrlGrp8.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtCtrlGrp8.StripTabsFromClipboardText = True
        Me.qtxtCtrlGrp8.TabIndex = 150
        Me.qtxtCtrlGrp8.TabStop = False
        '
        'qbtnContractType
        '
        Me.qbtnContractType.Location = New System.Drawing.Point(48, 277)
        Me.qbtnContractType.Name = "qbtnContractType"
        Me.qbtnContractType.Size = New System.Drawing.Size(26, 26)
        Me.qbtnContractType.TabIndex = 12
        Me.qbtnContractType.UseVisualStyleBackColor = True
        '
        'qtxtCtrlGrp9
        '
        Me.qtxtCtrlGrp9.AllowNegativeNumbers = False
        Me.qtxtCtrlGrp9.AssociateLabel = Nothing
        Me.qtxtCtrlGrp9.AssociateLabelAutoSize = False
        Me.qtxtCtrlGrp9.AssociateLabelHighlightOnFocus = False
        Me.qtxtCtrlGrp9.AssociateLabelPadding = 0
        Me.qtxtCtrlGrp9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        Me.qtxtCtrlGrp9.AssociateLabelText = Nothing
        Me.qtxtCtrlGrp9.BackColor = System.Drawing.Color.White
        Me.qtxtCtrlGrp9.BackColorOnFocus = System.Drawing.Color.White
        Me.qtxtCtrlGrp9.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qtxtCtrlGrp9.ChangeBackColorOnFocus = True
        Me.qtxtCtrlGrp9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NormalKeyIn
        Me.qtxtCtrlGrp9.Editable = True
        Me.qtxtCtrlGrp9.EnforceLowerCase = False
        Me.qtxtCtrlGrp9.EnforceNormalCase = False
        Me.qtxtCtrlGrp9.EnforceUpperCase = False
        Me.qtxtCtrlGrp9.HasAssociateLabel = False
        Me.qtxtCtrlGrp9.Location = New System.Drawing.Point(504, 329)
        Me.qtxtCtrlGrp9.MaxLength = 4
        Me.qtxtCtrlGrp9.MoneyPrecision = 2
        Me.qtxtCtrlGrp9.Name = "qtxtCtrlGrp9"
        Me.qtxtCtrlGrp9.Size = New System.Drawing.Size(38, 20)
        Me.qtxtCtrlGrp9.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtCtrlGrp9.StripTabsFromClipboardText = True
        Me.qtxtCtrlGrp9.TabIndex = 151
        Me.qtxtCtrlGrp9.TabStop = False
        '
        'qlblNameFrom
        '
        Me.qlblNameFrom.AutoSize = True
        Me.qlblNameFrom.BorderColor = System.Drawing.Color.Blue
        Me.qlblNameFrom.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblNameFrom.BorderWidth = 1.3!
        Me.qlblNameFrom.Location = New System.Drawing.Point(68, 259)
        Me.qlblNameFrom.Name = "qlblNameFrom"
        Me.qlblNameFrom.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblNameFrom.Size = New System.Drawing.Size(90, 13)
        Me.qlblNameFrom.TabIndex = 139
        Me.qlblNameFrom.Text = "Last Name From :"
        Me.qlblNameFrom.WillDrawBorder = True
        '
        'qtxtCtrlGrp10
        '
        Me.qtxtCtrlGrp10.AllowNegativeNumbers = False
        Me.qtxtCtrlGrp10.AssociateLabel = Nothing
        Me.qtxtCtrlGrp10.AssociateLabelAutoSize = False
        Me.qtxtCtrlGrp10.AssociateLabelHighlightOnFocus = False
        Me.qtxtCtrlGrp10.AssociateLabelPadding = 0
        Me.qtxtCtrlGrp10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        Me.qtxtCtrlGrp10.AssociateLabelText = Nothing
        Me.qtxtCtrlGrp10.BackColor = System.Drawing.Color.White
        Me.qtxtCtrlGrp10.BackColorOnFocus = System.Drawing.Color.White
        Me.qtxtCtrlGrp10.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qtxtCtrlGrp10.ChangeBackColorOnFocus = True
        Me.qtxtCtrlGrp10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NormalKeyIn
        Me.qtxtCtrlGrp10.Editable = True
        Me.qtxtCtrlGrp10.EnforceLowerCase = False
        Me.qtxtCtrlGrp10.EnforceNormalCase = False
        Me.qtxtCtrlGrp10.EnforceUpperCase = False
        Me.qtxtCtrlGrp10.HasAssociateLabel = False
        Me.qtxtCtrlGrp10.Location = New System.Drawing.Point(546, 329)
        Me.qtxtCtrlGrp10.MaxLength = 4
        Me.qtxtCtrlGrp10.MoneyPrecision = 2
        Me.qtxtCtrlGrp10.Name = "qtxtCtrlGrp10"
        Me.qtxtCtrlGrp10.Size = New System.Drawing.Size(38, 20)
        Me.qtxtCtrlGrp10.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtCtrlGrp10.StripTabsFromClipboardText = True
        Me.qtxtCtrlGrp10.TabIndex = 152
        Me.qtxtCtrlGrp10.TabStop = False
        '
        'qtxtPayCode6
        '
        Me.qtxtPayCode6.AllowNegativeNumbers = False
        Me.qtxtPayCode6.AssociateLabel = Nothing
        Me.qtxtPayCode6.AssociateLabelAutoSize = False
        Me.qtxtPayCode6.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode6.AssociateLabelPadding = 0
        Me.qtxtPayCode6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        Me.qtxtPayCode6.AssociateLabelText = Nothing
        Me.qtxtPayCode6.BackColor = System.Drawing.Color.White
        Me.qtxtPayCode6.BackColorOnFocus = System.Drawing.Color.White
        Me.qtxtPayCode6.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qtxtPayCode6.ChangeBackColorOnFocus = True
        Me.qtxtPayCode6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numbers
        Me.qtxtPayCode6.Editable = True
        Me.qtxtPayCode6.EnforceLowerCase = False
        Me.qtxtPayCode6.EnforceNormalCase = False
        Me.qtxtPayCode6.EnforceUpperCase = False
        Me.qtxtPayCode6.HasAssociateLabel = False
        Me.qtxtPayCode6.Location = New System.Drawing.Point(298, 305)
        Me.qtxtPayCode6.MaxLength = 2
        Me.qtxtPayCode6.MoneyPrecision = 2
        Me.qtxtPayCode6.Name = "qtxtPayCode6"
        Me.qtxtPayCode6.Size = New System.Drawing.Size(22, 20)
        Me.qtxtPayCode6.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPayCode6.StripTabsFromClipboardText = True
        Me.qtxtPayCode6.TabIndex = 143
        Me.qtxtPayCode6.TabStop = False
        '
        'qtxtPayCode7
        '
        Me.qtxtPayCode7.AllowNegativeNumbers = False
        Me.qtxtPayCode7.AssociateLabel = Nothing
        Me.qtxtPayCode7.AssociateLabelAutoSize = False
        Me.qtxtPayCode7.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode7.AssociateLabelPadding = 0
        Me.qtxtPayCode7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        Me.qtxtPayCode7.AssociateLabelText = Nothing
        Me.qtxtPayCode7.BackColor = System.Drawing.Color.White
        Me.qtxtPayCode7.BackColorOnFocus = System.Drawing.Color.White
        Me.qtxtPayCode7.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qtxtPayCode7.ChangeBackColorOnFocus = True
        Me.qtxtPayCode7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numbers
        Me.qtxtPayCode7.Editable = True
        Me.qtxtPayCode7.EnforceLowerCase = False
        Me.qtxtPayCode7.EnforceNormalCase = False
        Me.qtxtPayCode7.EnforceUpperCase = False
        Me.qtxtPayCode7.HasAssociateLabel = False
        Me.qtxtPayCode7.Location = New System.Drawing.Point(324, 305)
        Me.qtxtPayCode7.MaxLength = 2
        Me.qtxtPayCode7.MoneyPrecision = 2
        Me.qtxtPayCode7.Name = "qtxtPayCode7"
        Me.qtxtPayCode7.Size = New System.Drawing.Size(22, 20)
        Me.qtxtPayCode7.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPayCode7.StripTabsFromClipboardText = True
        Me.qtxtPayCode7.TabIndex = 144
        Me.qtxtPayCode7.TabStop = False
        '
        'qtxtPayCode8
        '
        Me.qtxtPayCode8.AllowNegativeNumbers = False
        Me.qtxtPayCode8.AssociateLabel = Nothing
        Me.qtxtPayCode8.AssociateLabelAutoSize = False
        Me.qtxtPayCode8.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode8.AssociateLabelPadding = 0
        Me.qtxtPayCode8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        Me.qtxtPayCode8.AssociateLabelText = Nothing
        Me.qtxtPayCode8.BackColor = System.Drawing.Color.White
        Me.qtxtPayCode8.BackColorOnFocus = System.Drawing.Color.White
        Me.qtxtPayCode8.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qtxtPayCode8.ChangeBackColorOnFocus = True
        Me.qtxtPayCode8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numbers
        Me.qtxtPayCode8.Editable = True
        Me.qtxtPayCode8.EnforceLowerCase = False
        Me.qtxtPayCode8.EnforceNormalCase = False
        Me.qtxtPayCode8.EnforceUpperCase = False
        Me.qtxtPayCode8.HasAssociateLabel = False
        Me.qtxtPayCode8.Location = New System.Drawing.Point(350, 305)
        Me.qtxtPayCode8.MaxLength = 2
        Me.qtxtPayCode8.MoneyPrecision = 2
        Me.qtxtPayCode8.Name = "qtxtPayCode8"
        Me.qtxtPayCode8.Size = New System.Drawing.Size(22, 20)
        Me.qtxtPayCode8.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPayCode8.StripTabsFromClipboardText = True
        Me.qtxtPayCode8.TabIndex = 145
        Me.qtxtPayCode8.TabStop = False
        '
        'qtxtPayCode9
        '
        Me.qtxtPayCode9.AllowNegativeNumbers = False
        Me.qtxtPayCode9.AssociateLabel = Nothing
        Me.qtxtPayCode9.AssociateLabelAutoSize = False
        Me.qtxtPayCode9.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode9.AssociateLabelPadding = 0
        Me.qtxtPayCode9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        Me.qtxtPayCode9.AssociateLabelText = Nothing
        Me.qtxtPayCode9.BackColor = System.Drawing.Color.White
        Me.qtxtPayCode9.BackColorOnFocus = System.Drawing.Color.White
        Me.qtxtPayCode9.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qtxtPayCode9.ChangeBackColorOnFocus = True
        Me.qtxtPayCode9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numbers
        Me.qtxtPayCode9.Editable = True
        Me.qtxtPayCode9.EnforceLowerCase = False
        Me.qtxtPayCode9.EnforceNormalCase = False
        Me.qtxtPayCode9.EnforceUpperCase = False
        Me.qtxtPayCode9.HasAssociateLabel = False
        Me.qtxtPayCode9.Location = New System.Drawing.Point(376, 305)
        Me.qtxtPayCode9.MaxLength = 2
        Me.qtxtPayCode9.MoneyPrecision = 2
        Me.qtxtPayCode9.Name = "qtxtPayCode9"
        Me.qtxtPayCode9.Size = New System.Drawing.Size(22, 20)
        Me.qtxtPayCode9.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPayCode9.StripTabsFromClipboardText = True
        Me.qtxtPayCode9.TabIndex = 146
        Me.qtxtPayCode9.TabStop = False
        '
        'qtxtPayCode10
        '
        Me.qtxtPayCode10.AllowNegativeNumbers = False
        Me.qtxtPayCode10.AssociateLabel = Nothing
        Me.qtxtPayCode10.AssociateLabelAutoSize = False
        Me.qtxtPayCode10.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode10.AssociateLabelPadding = 0
        Me.qtxtPayCode10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        Me.qtxtPayCode10.AssociateLabelText = Nothing
        Me.qtxtPayCode10.BackColor = System.Drawing.Color.White
        Me.qtxtPayCode10.BackColorOnFocus = System.Drawing.Color.White
        Me.qtxtPayCode10.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qtxtPayCode10.ChangeBackColorOnFocus = True
        Me.qtxtPayCode10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numbers
        Me.qtxtPayCode10.Editable = True
        Me.qtxtPayCode10.EnforceLowerCase = False
        Me.qtxtPayCode10.EnforceNormalCase = False
        Me.qtxtPayCode10.EnforceUpperCase = False
        Me.qtxtPayCode10.HasAssociateLabel = False
        Me.qtxtPayCode10.Location = New System.Drawing.Point(402, 305)
        Me.qtxtPayCode10.MaxLength = 2
        Me.qtxtPayCode10.MoneyPrecision = 2
        Me.qtxtPayCode10.Name = "qtxtPayCode10"
        Me.qtxtPayCode10.Size = New System.Drawing.Size(22, 20)
        Me.qtxtPayCode10.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPayCode10.StripTabsFromClipboardText = True
        Me.qtxtPayCode10.TabIndex = 147
        Me.qtxtPayCode10.TabStop = False
        '
        'qlblNameTo
        '
        Me.qlblNameTo.AutoSize = True
        Me.qlblNameTo.BorderColor = System.Drawing.Color.Blue
        Me.qlblNameTo.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblNameTo.BorderWidth = 1.3!
        Me.qlblNameTo.Location = New System.Drawing.Point(291, 259)
        Me.qlblNameTo.Name = "qlblNameTo"
        Me.qlblNameTo.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblNameTo.Size = New System.Drawing.Size(80, 13)
        Me.qlblNameTo.TabIndex = 142
        Me.qlblNameTo.Text = "Last Name To :"
        Me.qlblNameTo.WillDrawBorder = True
        '
        'mskFirstSSN
        '
        Me.mskFirstSSN.Location = New System.Drawing.Point(168, 75)
        Me.mskFirstSSN.Mask = "000-00-0000"
        Me.mskFirstSSN.Name = "mskFirstSSN"
        Me.mskFirstSSN.Size = New System.Drawing.Size(74, 20)
        Me.mskFirstSSN.TabIndex = 3
        Me.mskFirstSSN.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qtxtNameTo
        '
        Me.qtxtNameTo.AllowNegativeNumbers = False
        Me.qtxtNameTo.AssociateLabel = Nothing
        Me.qtxtNameTo.AssociateLabelAutoSize = False
        Me.qtxtNameTo.AssociateLabelHighlightOnFocus = False
        Me.qtxtNameTo.AssociateLabelPadding = 0
        Me.qtxtNameTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        Me.qtxtNameTo.AssociateLabelText = Nothing
        Me.qtxtNameTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtNameTo.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtNameTo.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtNameTo.ChangeBackColorOnFocus = True
        Me.qtxtNameTo.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NormalKeyIn
        Me.qtxtNameTo.Editable = True
        Me.qtxtNameTo.EnforceLowerCase = False
        Me.qtxtNameTo.EnforceNormalCase = False
        Me.qtxtNameTo.EnforceUpperCase = False
        Me.qtxtNameTo.HasAssociateLabel = False
        Me.qtxtNameTo.Location = New System.Drawing.Point(374, 256)
        Me.qtxtNameTo.MaxLength = 20
        Me.qtxtNameTo.MoneyPrecision = 2
        Me.qtxtNameTo.Name = "qtxtNameTo"
        Me.qtxtNameTo.Size = New System.Drawing.Size(126, 20)
        Me.qtxtNameTo.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtNameTo.StripTabsFromClipboardText = True
        Me.qtxtNameTo.TabIndex = 11
        '
        'qlblPayCode
        '
        Me.qlblPayCode.AutoSize = True
        Me.qlblPayCode.BorderColor = System.Drawing.Color.Blue
        Me.qlblPayCode.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblPayCode.BorderWidth = 1.3!
        Me.qlblPayCode.Location = New System.Drawing.Point(94, 309)
        Me.qlblPayCode.Name = "qlblPayCode"
        Me.qlblPayCode.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblPayCode.Size = New System.Drawing.Size(64, 13)
        Me.qlblPayCode.TabIndex = 134
        Me.qlblPayCode.Text = "Pay Codes :"
        Me.qlblPayCode.WillDrawBorder = True
        '
        'qtxtPayCode1
        '
        Me.qtxtPayCode1.AllowNegativeNumbers = False
        Me.qtxtPayCode1.AssociateLabel = Nothing
        Me.qtxtPayCode1.AssociateLabelAutoSize = False
        Me.qtxtPayCode1.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode1.AssociateLabelPadding = 0
        Me.qtxtPayCode1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        Me.qtxtPayCode1.AssociateLabelText = Nothing
        Me.qtxtPayCode1.BackColor = System.Drawing.Color.White
        Me.qtxtPayCode1.BackColorOnFocus = System.Drawing.Color.White
        Me.qtxtPayCode1.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qtxtPayCode1.ChangeBackColorOnFocus = True
        Me.qtxtPayCode1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numbers
        Me.qtxtPayCode1.Editable = True
        Me.qtxtPayCode1.EnforceLowerCase = False
        Me.qtxtPayCode1.EnforceNormalCase = False
        Me.qtxtPayCode1.EnforceUpperCase = False
        Me.qtxtPayCode1.HasAssociateLabel = False
        Me.qtxtPayCode1.Location = New System.Drawing.Point(168, 305)
        Me.qtxtPayCode1.MaxLength = 2
        Me.qtxtPayCode1.MoneyPrecision = 2
        Me.qtxtPayCode1.Name = "qtxtPayCode1"
        Me.qtxtPayCode1.Size = New System.Drawing.Size(22, 20)
        Me.qtxtPayCode1.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPayCode1.StripTabsFromClipboardText = True
        Me.qtxtPayCode1.TabIndex = 131
        Me.qtxtPayCode1.TabStop = False
        '
        'qtxtPayCode2
        '
        Me.qtxtPayCode2.AllowNegativeNumbers = False
        Me.qtxtPayCode2.AssociateLabel = Nothing
        Me.qtxtPayCode2.AssociateLabelAutoSize = False
        Me.qtxtPayCode2.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode2.AssociateLabelPadding = 0
        Me.qtxtPayCode2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        Me.qtxtPayCode2.AssociateLabelText = Nothing
        Me.qtxtPayCode2.BackColor = System.Drawing.Color.White
        Me.qtxtPayCode2.BackColorOnFocus = System.Drawing.Color.White
        Me.qtxtPayCode2.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qtxtPayCode2.ChangeBackColorOnFocus = True
        Me.qtxtPayCode2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numbers
        Me.qtxtPayCode2.Editable = True
        Me.qtxtPayCode2.EnforceLowerCase = False
        Me.qtxtPayCode2.EnforceNormalCase = False
        Me.qtxtPayCode2.EnforceUpperCase = False
        Me.qtxtPayCode2.HasAssociateLabel = False
        Me.qtxtPayCode2.Location = New System.Drawing.Point(194, 305)
        Me.qtxtPayCode2.MaxLength = 2
        Me.qtxtPayCode2.MoneyPrecision = 2
        Me.qtxtPayCode2.Name = "qtxtPayCode2"
        Me.qtxtPayCode2.Size = New System.Drawing.Size(22, 20)
        Me.qtxtPayCode2.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPayCode2.StripTabsFromClipboardText = True
        Me.qtxtPayCode2.TabIndex = 132
        Me.qtxtPayCode2.TabStop = False
        '
        'qbttnPayCode
        '
        Me.qbttnPayCode.Location = New System.Drawing.Point(48, 303)
        Me.qbttnPayCode.Name = "qbttnPayCode"
        Me.qbttnPayCode.Size = New System.Drawing.Size(26, 26)
        Me.qbttnPayCode.TabIndex = 13
        Me.qbttnPayCode.UseVisualStyleBackColor = True
        '
        'qbttnControlGroup
        '
        Me.qbttnControlGroup.Location = New System.Drawing.Point(48, 329)
        Me.qbttnControlGroup.Name = "qbttnControlGroup"
        Me.qbttnControlGroup.Size = New System.Drawing.Size(26, 26)
        Me.qbttnControlGroup.TabIndex = 14
        Me.qbttnControlGroup.UseVisualStyleBackColor = True
        '
        'qtxtCtrlGrp1
        '
        Me.qtxtCtrlGrp1.AllowNegativeNumbers = False
        Me.qtxtCtrlGrp1.AssociateLabel = Nothing
        Me.qtxtCtrlGrp1.AssociateLabelAutoSize = False
        Me.qtxtCtrlGrp1.AssociateLabelHighlightOnFocus = False
        Me.qtxtCtrlGrp1.AssociateLabelPadding = 0
        Me.qtxtCtrlGrp1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        Me.qtxtCtrlGrp1.AssociateLabelText = Nothing
        Me.qtxtCtrlGrp1.BackColor = System.Drawing.Color.White
        Me.qtxtCtrlGrp1.BackColorOnFocus = System.Drawing.Color.White
        Me.qtxtCtrlGrp1.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qtxtCtrlGrp1.ChangeBackColorOnFocus = True
        Me.qtxtCtrlGrp1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NormalKeyIn
        Me.qtxtCtrlGrp1.Editable = True
        Me.qtxtCtrlGrp1.EnforceLowerCase = False
        Me.qtxtCtrlGrp1.EnforceNormalCase = False
        Me.qtxtCtrlGrp1.EnforceUpperCase = False
        Me.qtxtCtrlGrp1.HasAssociateLabel = False
        Me.qtxtCtrlGrp1.Location = New System.Drawing.Point(168, 329)
        Me.qtxtCtrlGrp1.MaxLength = 4
        Me.qtxtCtrlGrp1.MoneyPrecision = 2
        Me.qtxtCtrlGrp1.Name = "qtxtCtrlGrp1"
        Me.qtxtCtrlGrp1.Size = New System.Drawing.Size(38, 20)
        Me.qtxtCtrlGrp1.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtCtrlGrp1.StripTabsFromClipboardText = True
        Me.qtxtCtrlGrp1.TabIndex = 124
        Me.qtxtCtrlGrp1.TabStop = False
        '
        'qtxtPayCode3
        '
        Me.qtxtPayCode3.AllowNegativeNumbers = False
        Me.qtxtPayCode3.AssociateLabel = Nothing
        Me.qtxtPayCode3.AssociateLabelAutoSize = False
        Me.qtxtPayCode3.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode3.AssociateLabelPadding = 0
        Me.qtxtPayCode3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        Me.qtxtPayCode3.AssociateLabelText = Nothing
        Me.qtxtPayCode3.BackColor = System.Drawing.Color.White
        Me.qtxtPayCode3.BackColorOnFocus = System.Drawing.Color.White
        Me.qtxtPayCode3.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qtxtPayCode3.ChangeBackColorOnFocus = True
        Me.qtxtPayCode3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numbers
        Me.qtxtPayCode3.Editable = True
        Me.qtxtPayCode3.EnforceLowerCase = False
        Me.qtxtPayCode3.EnforceNormalCase = False
        Me.qtxtPayCode3.EnforceUpperCase = False
        Me.qtxtPayCode3.HasAssociateLabel = False
        Me.qtxtPayCode3.Location = New System.Drawing.Point(220, 305)
        Me.qtxtPayCode3.MaxLength = 2
        Me.qtxtPayCode3.MoneyPrecision = 2
        Me.qtxtPayCode3.Name = "qtxtPayCode3"
        Me.qtxtPayCode3.Size = New System.Drawing.Size(22, 20)
        Me.qtxtPayCode3.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPayCode3.StripTabsFromClipboardText = True
        Me.qtxtPayCode3.TabIndex = 133
        Me.qtxtPayCode3.TabStop = False
        '
        'qtxtPayCode4
        '
        Me.qtxtPayCode4.AllowNegativeNumbers = False
        Me.qtxtPayCode4.AssociateLabel = Nothing
        Me.qtxtPayCode4.AssociateLabelAutoSize = False
        Me.qtxtPayCode4.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode4.AssociateLabelPadding = 0
        Me.qtxtPayCode4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        Me.qtxtPayCode4.AssociateLabelText = Nothing
        Me.qtxtPayCode4.BackColor = System.Drawing.Color.White
        Me.qtxtPayCode4.BackColorOnFocus = System.Drawing.Color.White
        Me.qtxtPayCode4.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qtxtPayCode4.ChangeBackColorOnFocus = True
        Me.qtxtPayCode4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numbers
        Me.qtxtPayCode4.Editable = True
        Me.qtxtPayCode4.EnforceLowerCase = False
        Me.qtxtPayCode4.EnforceNormalCase = False
        Me.qtxtPayCode4.EnforceUpperCase = False
        Me.qtxtPayCode4.HasAssociateLabel = False
        Me.qtxtPayCode4.Location = New System.Drawing.Point(246, 305)
        Me.qtxtPayCode4.MaxLength = 2
        Me.qtxtPayCode4.MoneyPrecision = 2
        Me.qtxtPayCode4.Name = "qtxtPayCode4"
        Me.qtxtPayCode4.Size = New System.Drawing.Size(22, 20)
        Me.qtxtPayCode4.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPayCode4.StripTabsFromClipboardText = True
        Me.qtxtPayCode4.TabIndex = 135
        Me.qtxtPayCode4.TabStop = False
        '
        'qtxtPayCode5
        '
        Me.qtxtPayCode5.AllowNegativeNumbers = False
        Me.qtxtPayCode5.AssociateLabel = Nothing
        Me.qtxtPayCode5.AssociateLabelAutoSize = False
        Me.qtxtPayCode5.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode5.AssociateLabelPadding = 0
        Me.qtxtPayCode5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        Me.qtxtPayCode5.AssociateLabelText = Nothing
        Me.qtxtPayCode5.BackColor = System.Drawing.Color.White
        Me.qtxtPayCode5.BackColorOnFocus = System.Drawing.Color.White
        Me.qtxtPayCode5.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qtxtPayCode5.ChangeBackColorOnFocus = True
        Me.qtxtPayCode5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numbers
        Me.qtxtPayCode5.Editable = True
        Me.qtxtPayCode5.EnforceLowerCase = False
        Me.qtxtPayCode5.EnforceNormalCase = False
        Me.qtxtPayCode5.EnforceUpperCase = False
        Me.qtxtPayCode5.HasAssociateLabel = False
        Me.qtxtPayCode5.Location = New System.Drawing.Point(272, 305)
        Me.qtxtPayCode5.MaxLength = 2
        Me.qtxtPayCode5.MoneyPrecision = 2
        Me.qtxtPayCode5.Name = "qtxtPayCode5"
        Me.qtxtPayCode5.Size = New System.Drawing.Size(22, 20)
        Me.qtxtPayCode5.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPayCode5.StripTabsFromClipboardText = True
        Me.qtxtPayCode5.TabIndex = 136
        Me.qtxtPayCode5.TabStop = False
        '
        'qlblCtrlGrp
        '
        Me.qlblCtrlGrp.AutoSize = True
        Me.qlblCtrlGrp.BorderColor = System.Drawing.Color.Blue
        Me.qlblCtrlGrp.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblCtrlGrp.BorderWidth = 1.3!
        Me.qlblCtrlGrp.Location = New System.Drawing.Point(80, 334)
        Me.qlblCtrlGrp.Name = "qlblCtrlGrp"
        Me.qlblCtrlGrp.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblCtrlGrp.Size = New System.Drawing.Size(78, 13)
        Me.qlblCtrlGrp.TabIndex = 125
        Me.qlblCtrlGrp.Text = "Control Group :"
        Me.qlblCtrlGrp.WillDrawBorder = True
        '
        'mskSSN5
        '
        Me.mskSSN5.Location = New System.Drawing.Point(488, 355)
        Me.mskSSN5.Mask = "000-00-0000"
        Me.mskSSN5.Name = "mskSSN5"
        Me.mskSSN5.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN5.TabIndex = 19
        Me.mskSSN5.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qtxtCtrlGrp2
        '
        Me.qtxtCtrlGrp2.AllowNegativeNumbers = False
        Me.qtxtCtrlGrp2.AssociateLabel = Nothing
        Me.qtxtCtrlGrp2.AssociateLabelAutoSize = False
        Me.qtxtCtrlGrp2.AssociateLabelHighlightOnFocus = False
        Me.qtxtCtrlGrp2.AssociateLabelPadding = 0
        Me.qtxtCtrlGrp2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        Me.qtxtCtrlGrp2.AssociateLabelText = Nothing
        Me.qtxtCtrlGrp2.BackColor = System.Drawing.Color.White
        Me.qtxtCtrlGrp2.BackColorOnFocus = System.Drawing.Color.White
        Me.qtxtCtrlGrp2.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qtxtCtrlGrp2.ChangeBackColorOnFocus = True
        Me.qtxtCtrlGrp2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NormalKeyIn
        Me.qtxtCtrlGrp2.Editable = True
        Me.qtxtCtrlGrp2.EnforceLowerCase = False
        Me.qtxtCtrlGrp2.EnforceNormalCase = False
        Me.qtxtCtrlGrp2.EnforceUpperCase = False
        Me.qtxtCtrlGrp2.HasAssociateLabel = False
        Me.qtxtCtrlGrp2.Location = New System.Drawing.Point(210, 329)
        Me.qtxtCtrlGrp2.MaxLength = 4
        Me.qtxtCtrlGrp2.MoneyPrecision = 2
        Me.qtxtCtrlGrp2.Name = "qtxtCtrlGrp2"
        Me.qtxtCtrlGrp2.Size = New System.Drawing.Size(38, 20)
        Me.qtxtCtrlGrp2.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtCtrlGrp2.StripTabsFromClipboardText = True
        Me.qtxtCtrlGrp2.TabIndex = 126
        Me.qtxtCtrlGrp2.TabStop = False
        '
        'qtxtCtrlGrp3
        '
        Me.qtxtCtrlGrp3.AllowNegativeNumbers = False
        Me.qtxtCtrlGrp3.AssociateLabel = Nothing
        Me.qtxtCtrlGrp3.AssociateLabelAutoSize = False
        Me.qtxtCtrlGrp3.AssociateLabelHighlightOnFocus = False
        Me.qtxtCtrlGrp3.AssociateLabelPadding = 0
        Me.qtxtCtrlGrp3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        Me.qtxtCtrlGrp3.AssociateLabelText = Nothing
        Me.qtxtCtrlGrp3.BackColor = System.Drawing.Color.White
        Me.qtxtCtrlGrp3.BackColorOnFocus = System.Drawing.Color.White
        Me.qtxtCtrlGrp3.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qtxtCtrlGrp3.ChangeBackColorOnFocus = True
        Me.qtxtCtrlGrp3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NormalKeyIn
        Me.qtxtCtrlGrp3.Editable = True
        Me.qtxtCtrlGrp3.EnforceLowerCase = False
        Me.qtxtCtrlGrp3.EnforceNormalCase = False
        Me.qtxtCtrlGrp3.EnforceUpperCase = False
        Me.qtxtCtrlGrp3.HasAssociateLabel = False
        Me.qtxtCtrlGrp3.Location = New System.Drawing.Point(252, 329)
        Me.qtxtCtrlGrp3.MaxLength = 4
        Me.qtxtCtrlGrp3.MoneyPrecision = 2
        Me.qtxtCtrlGrp3.Name = "qtxtCtrlGrp3"
        Me.qtxtCtrlGrp3.Size = New System.Drawing.Size(38, 20)
        Me.qtxtCtrlGrp3.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtCtrlGrp3.StripTabsFromClipboardText = True
        Me.qtxtCtrlGrp3.TabIndex = 127
        Me.qtxtCtrlGrp3.TabStop = False
        '
        'qtxtCtrlGrp4
        '
        Me.qtxtCtrlGrp4.AllowNegativeNumbers = False
        Me.qtxtCtrlGrp4.AssociateLabel = Nothing
        Me.qtxtCtrlGrp4.AssociateLabelAutoSize = False
        Me.qtxtCtrlGrp4.AssociateLabelHighlightOnFocus = False
        Me.qtxtCtrlGrp4.AssociateLabelPadding = 0
        Me.qtxtCtrlGrp4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        Me.qtxtCtrlGrp4.AssociateLabelText = Nothing
        Me.qtxtCtrlGrp4.BackColor = System.Drawing.Color.White
        Me.qtxtCtrlGrp4.BackColorOnFocus = System.Drawing.Color.White
        Me.qtxtCtrlGrp4.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qtxtCtrlGrp4.ChangeBackColorOnFocus = True
        Me.qtxtCtrlGrp4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NormalKeyIn
        Me.qtxtCtrlGrp4.Editable = True
        Me.qtxtCtrlGrp4.EnforceLowerCase = False
        Me.qtxtCtrlGrp4.EnforceNormalCase = False
        Me.qtxtCtrlGrp4.EnforceUpperCase = False
        Me.qtxtCtrlGrp4.HasAssociateLabel = False
        Me.qtxtCtrlGrp4.Location = New System.Drawing.Point(294, 329)
        Me.qtxtCtrlGrp4.MaxLength = 4
        Me.qtxtCtrlGrp4.MoneyPrecision = 2
        Me.qtxtCtrlGrp4.Name = "qtxtCtrlGrp4"
        Me.qtxtCtrlGrp4.Size = New System.Drawing.Size(38, 20)
        Me.qtxtCtrlGrp4.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtCtrlGrp4.StripTabsFromClipboardText = True
        Me.qtxtCtrlGrp4.TabIndex = 128
        Me.qtxtCtrlGrp4.TabStop = False
        '
        'mskSSN4
        '
        Me.mskSSN4.Location = New System.Drawing.Point(408, 355)
        Me.mskSSN4.Mask = "000-00-0000"
        Me.mskSSN4.Name = "mskSSN4"
        Me.mskSSN4.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN4.TabIndex = 18
        Me.mskSSN4.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qtxtCtrlGrp5
        '
        Me.qtxtCtrlGrp5.AllowNegativeNumbers = False
        Me.qtxtCtrlGrp5.AssociateLabel = Nothing
        Me.qtxtCtrlGrp5.AssociateLabelAutoSize = False
        Me.qtxtCtrlGrp5.AssociateLabelHighlightOnFocus = False
        Me.qtxtCtrlGrp5.AssociateLabelPadding = 0
        Me.qtxtCtrlGrp5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        Me.qtxtCtrlGrp5.AssociateLabelText = Nothing
        Me.qtxtCtrlGrp5.BackColor = System.Drawing.Color.White
        Me.qtxtCtrlGrp5.BackColorOnFocus = System.Drawing.Color.White
        Me.qtxtCtrlGrp5.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qtxtCtrlGrp5.ChangeBackColorOnFocus = True
        Me.qtxtCtrlGrp5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NormalKeyIn
        Me.qtxtCtrlGrp5.Editable = True
        Me.qtxtCtrlGrp5.EnforceLowerCase = False
        Me.qtxtCtrlGrp5.EnforceNormalCase = False
        Me.qtxtCtrlGrp5.EnforceUpperCase = False
        Me.qtxtCtrlGrp5.HasAssociateLabel = False
        Me.qtxtCtrlGrp5.Location = New System.Drawing.Point(336, 329)
        Me.qtxtCtrlGrp5.MaxLength = 4
        Me.qtxtCtrlGrp5.MoneyPrecision = 2
        Me.qtxtCtrlGrp5.Name = "qtxtCtrlGrp5"
        Me.qtxtCtrlGrp5.Size = New System.Drawing.Size(38, 20)
        Me.qtxtCtrlGrp5.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtCtrlGrp5.StripTabsFromClipboardText = True
        Me.qtxtCtrlGrp5.TabIndex = 129
        Me.qtxtCtrlGrp5.TabStop = False
        '
        'mskSSN3
        '
        Me.mskSSN3.Location = New System.Drawing.Point(328, 355)
        Me.mskSSN3.Mask = "000-00-0000"
        Me.mskSSN3.Name = "mskSSN3"
        Me.mskSSN3.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN3.TabIndex = 17
        Me.mskSSN3.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN2
        '
        Me.mskSSN2.Location = New System.Drawing.Point(248, 355)
        Me.mskSSN2.Mask = "000-00-0000"
        Me.mskSSN2.Name = "mskSSN2"
        Me.mskSSN2.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN2.TabIndex = 16
        Me.mskSSN2.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN1
        '
        Me.mskSSN1.Location = New System.Drawing.Point(168, 355)
        Me.mskSSN1.Mask = "000-00-0000"
        Me.mskSSN1.Name = "mskSSN1"
        Me.mskSSN1.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN1.TabIndex = 15
        Me.mskSSN1.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qtxtContType10
        '
        Me.qtxtContType10.AllowNegativeNumbers = False
        Me.qtxtContType10.AssociateLabel = Nothing
        Me.qtxtContType10.AssociateLabelAutoSize = False
        Me.qtxtContType10.AssociateLabelHighlightOnFocus = False
        Me.qtxtContType10.AssociateLabelPadding = 0
        Me.qtxtContType10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        Me.qtxtContType10.AssociateLabelText = Nothing
        Me.qtxtContType10.BackColor = System.Drawing.Color.White
        Me.qtxtContType10.BackColorOnFocus = System.Drawing.Color.White
        Me.qtxtContType10.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qtxtContType10.ChangeBackColorOnFocus = True
        Me.qtxtContType10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NormalKeyIn
        Me.qtxtContType10.Editable = True
        Me.qtxtContType10.EnforceLowerCase = False
        Me.qtxtContType10.EnforceNormalCase = False
        Me.qtxtContType10.EnforceUpperCase = False
        Me.qtxtContType10.HasAssociateLabel = False
        Me.qtxtContType10.Location = New System.Drawing.Point(402, 281)
        Me.qtxtContType10.MaxLength = 2
        Me.qtxtContType10.MoneyPrecision = 2
        Me.qtxtContType10.Name = "qtxtContType10"
        Me.qtxtContType10.Size = New System.Drawing.Size(22, 20)
        Me.qtxtContType10.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtContType10.StripTabsFromClipboardText = True
        Me.qtxtContType10.TabIndex = 98
        Me.qtxtContType10.TabStop = False
        '
        'qtxtContType9
        '
        Me.qtxtContType9.AllowNegativeNumbers = False
        Me.qtxtContType9.AssociateLabel = Nothing
        Me.qtxtContType9.AssociateLabelAutoSize = False
        Me.qtxtContType9.AssociateLabelHighlightOnFocus = False
        Me.qtxtContType9.AssociateLabelPadding = 0
        Me.qtxtContType9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        Me.qtxtContType9.AssociateLabelText = Nothing
        Me.qtxtContType9.BackColor = System.Drawing.Color.White
        Me.qtxtContType9.BackColorOnFocus = System.Drawing.Color.White
        Me.qtxtContType9.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qtxtContType9.ChangeBackColorOnFocus = True
        Me.qtxtContType9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NormalKeyIn
        Me.qtxtContType9.Editable = True
        Me.qtxtContType9.EnforceLowerCase = False
        Me.qtxtContType9.EnforceNormalCase = False
        Me.qtxtContType9.EnforceUpperCase = False
        Me.qtxtContType9.HasAssociateLabel = False
        Me.qtxtContType9.Location = New System.Drawing.Point(376, 281)
        Me.qtxtContType9.MaxLength = 2
        Me.qtxtContType9.MoneyPrecision = 2
        Me.qtxtContType9.Name = "qtxtContType9"
        Me.qtxtContType9.Size = New System.Drawing.Size(22, 20)
        Me.qtxtContType9.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtContType9.StripTabsFromClipboardText = True
        Me.qtxtContType9.TabIndex = 97
        Me.qtxtContType9.TabStop = False
        '
        'qtxtContType8
        '
        Me.qtxtContType8.AllowNegativeNumbers = False
        Me.qtxtContType8.AssociateLabel = Nothing
        Me.qtxtContType8.AssociateLabelAutoSize = False
        Me.qtxtContType8.AssociateLabelHighlightOnFocus = False
        Me.qtxtContType8.AssociateLabelPadding = 0
        Me.qtxtContType8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        Me.qtxtContType8.AssociateLabelText = Nothing
        Me.qtxtContType8.BackColor = System.Drawing.Color.White
        Me.qtxtContType8.BackColorOnFocus = System.Drawing.Color.White
        Me.qtxtContType8.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qtxtContType8.ChangeBackColorOnFocus = True
        Me.qtxtContType8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NormalKeyIn
        Me.qtxtContType8.Editable = True
        Me.qtxtContType8.EnforceLowerCase = False
        Me.qtxtContType8.EnforceNormalCase = False
        Me.qtxtContType8.EnforceUpperCase = False
        Me.qtxtContType8.HasAssociateLabel = False
        Me.qtxtContType8.Location = New System.Drawing.Point(350, 281)
        Me.qtxtContType8.MaxLength = 2
        Me.qtxtContType8.MoneyPrecision = 2
        Me.qtxtContType8.Name = "qtxtContType8"
        Me.qtxtContType8.Size = New System.Drawing.Size(22, 20)
        Me.qtxtContType8.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtContType8.StripTabsFromClipboardText = True
        Me.qtxtContType8.TabIndex = 96
        Me.qtxtContType8.TabStop = False
        '
        'qtxtContType7
        '
        Me.qtxtContType7.AllowNegativeNumbers = False
        Me.qtxtContType7.AssociateLabel = Nothing
        Me.qtxtContType7.AssociateLabelAutoSize = False
        Me.qtxtContType7.AssociateLabelHighlightOnFocus = False
        Me.qtxtContType7.AssociateLabelPadding = 0
        Me.qtxtContType7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        Me.qtxtContType7.AssociateLabelText = Nothing
        Me.qtxtContType7.BackColor = System.Drawing.Color.White
        Me.qtxtContType7.BackColorOnFocus = System.Drawing.Color.White
        Me.qtxtContType7.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qtxtContType7.ChangeBackColorOnFocus = True
        Me.qtxtContType7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NormalKeyIn
        Me.qtxtContType7.Editable = True
        Me.qtxtContType7.EnforceLowerCase = False
        Me.qtxtContType7.EnforceNormalCase = False
        Me.qtxtContType7.EnforceUpperCase = False
        Me.qtxtContType7.HasAssociateLabel = False
        Me.qtxtContType7.Location = New System.Drawing.Point(324, 281)
        Me.qtxtContType7.MaxLength = 2
        Me.qtxtContType7.MoneyPrecision = 2
        Me.qtxtContType7.Name = "qtxtContType7"
        Me.qtxtContType7.Size = New System.Drawing.Size(22, 20)
        Me.qtxtContType7.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtContType7.StripTabsFromClipboardText = True
        Me.qtxtContType7.TabIndex = 95
        Me.qtxtContType7.TabStop = False
        '
        'qtxtContType6
        '
        Me.qtxtContType6.AllowNegativeNumbers = False
        Me.qtxtContType6.AssociateLabel = Nothing
        Me.qtxtContType6.AssociateLabelAutoSize = False
        Me.qtxtContType6.AssociateLabelHighlightOnFocus = False
        Me.qtxtContType6.AssociateLabelPadding = 0
        Me.qtxtContType6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        Me.qtxtContType6.AssociateLabelText = Nothing
        Me.qtxtContType6.BackColor = System.Drawing.Color.White
        Me.qtxtContType6.BackColorOnFocus = System.Drawing.Color.White
        Me.qtxtContType6.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qtxtContType6.ChangeBackColorOnFocus = True
        Me.qtxtContType6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NormalKeyIn
        Me.qtxtContType6.Editable = True
        Me.qtxtContType6.EnforceLowerCase = False
        Me.qtxtContType6.EnforceNormalCase = False
        Me.qtxtContType6.EnforceUpperCase = False
        Me.qtxtContType6.HasAssociateLabel = False
        Me.qtxtContType6.Location = New System.Drawing.Point(298, 281)
        Me.qtxtContType6.MaxLength = 2
        Me.qtxtContType6.MoneyPrecision = 2
        Me.qtxtContType6.Name = "qtxtContType6"
        Me.qtxtContType6.Size = New System.Drawing.Size(22, 20)
        Me.qtxtContType6.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtContType6.StripTabsFromClipboardText = True
        Me.qtxtContType6.TabIndex = 94
        Me.qtxtContType6.TabStop = False
        '
        'qtxtContType5
        '
        Me.qtxtContType5.AllowNegativeNumbers = False
        Me.qtxtContType5.AssociateLabel = Nothing
        Me.qtxtContType5.AssociateLabelAutoSize = False
        Me.qtxtContType5.AssociateLabelHighlightOnFocus = False
        Me.qtxtContType5.AssociateLabelPadding = 0
        Me.qtxtContType5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        Me.qtxtContType5.AssociateLabelText = Nothing
        Me.qtxtContType5.BackColor = System.Drawing.Color.White
        Me.qtxtContType5.BackColorOnFocus = System.Drawing.Color.White
        Me.qtxtContType5.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qtxtContType5.ChangeBackColorOnFocus = True
        Me.qtxtContType5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NormalKeyIn
        Me.qtxtContType5.Editable = True
        Me.qtxtContType5.EnforceLowerCase = False
        Me.qtxtContType5.EnforceNormalCase = False
        Me.qtxtContType5.EnforceUpperCase = False
        Me.qtxtContType5.HasAssociateLabel = False
        Me.qtxtContType5.Location = New System.Drawing.Point(272, 281)
        Me.qtxtContType5.MaxLength = 2
        Me.qtxtContType5.MoneyPrecision = 2
        Me.qtxtContType5.Name = "qtxtContType5"
        Me.qtxtContType5.Size = New System.Drawing.Size(22, 20)
        Me.qtxtContType5.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtContType5.StripTabsFromClipboardText = True
        Me.qtxtContType5.TabIndex = 93
        Me.qtxtContType5.TabStop = False
        '
        'qtxtContType4
        '
        Me.qtxtContType4.AllowNegativeNumbers = False
        Me.qtxtContType4.AssociateLabel = Nothing
        Me.qtxtContType4.AssociateLabelAutoSize = False
        Me.qtxtContType4.AssociateLabelHighlightOnFocus = False
        Me.qtxtContType4.AssociateLabelPadding = 0
        Me.qtxtContType4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        Me.qtxtContType4.AssociateLabelText = Nothing
        Me.qtxtContType4.BackColor = System.Drawing.Color.White
        Me.qtxtContType4.BackColorOnFocus = System.Drawing.Color.White
        Me.qtxtContType4.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qtxtContType4.ChangeBackColorOnFocus = True
        Me.qtxtContType4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NormalKeyIn
        Me.qtxtContType4.Editable = True
        Me.qtxtContType4.EnforceLowerCase = False
        Me.qtxtContType4.EnforceNormalCase = False
        Me.qtxtContType4.EnforceUpperCase = False
        Me.qtxtContType4.HasAssociateLabel = False
        Me.qtxtContType4.Location = New System.Drawing.Point(246, 281)
        Me.qtxtContType4.MaxLength = 2
        Me.qtxtContType4.MoneyPrecision = 2
        Me.qtxtContType4.Name = "qtxtContType4"
        Me.qtxtContType4.Size = New System.Drawing.Size(22, 20)
        Me.qtxtContType4.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtContType4.StripTabsFromClipboardText = True
        Me.qtxtContType4.TabIndex = 92
        Me.qtxtContType4.TabStop = False
        '
        'qtxtContType3
        '
        Me.qtxtContType3.AllowNegativeNumbers = False
        Me.qtxtContType3.AssociateLabel = Nothing
        Me.qtxtContType3.AssociateLabelAutoSize = False
        Me.qtxtContType3.AssociateLabelHighlightOnFocus = False
        Me.qtxtContType3.AssociateLabelPadding = 0
        Me.qtxtContType3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        Me.qtxtContType3.AssociateLabelText = Nothing
        Me.qtxtContType3.BackColor = System.Drawing.Color.White
        Me.qtxtContType3.BackColorOnFocus = System.Drawing.Color.White
        Me.qtxtContType3.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qtxtContType3.ChangeBackColorOnFocus = True
        Me.qtxtContType3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NormalKeyIn
        Me.qtxtContType3.Editable = True
        Me.qtxtContType3.EnforceLowerCase = False
        Me.qtxtContType3.EnforceNormalCase = False
        Me.qtxtContType3.EnforceUpperCase = False
        Me.qtxtContType3.HasAssociateLabel = False
        Me.qtxtContType3.Location = New System.Drawing.Point(220, 281)
        Me.qtxtContType3.MaxLength = 2
        Me.qtxtContType3.MoneyPrecision = 2
        Me.qtxtContType3.Name = "qtxtContType3"
        Me.qtxtContType3.Size = New System.Drawing.Size(22, 20)
        Me.qtxtContType3.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtContType3.StripTabsFromClipboardText = True
        Me.qtxtContType3.TabIndex = 91
        Me.qtxtContType3.TabStop = False
        '
        'qtxtContType2
        '
        Me.qtxtContType2.AllowNegativeNumbers = False
        Me.qtxtContType2.AssociateLabel = Nothing
        Me.qtxtContType2.AssociateLabelAutoSize = False
        Me.qtxtContType2.AssociateLabelHighlightOnFocus = False
        Me.qtxtContType2.AssociateLabelPadding = 0
        Me.qtxtContType2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        Me.qtxtContType2.AssociateLabelText = Nothing
        Me.qtxtContType2.BackColor = System.Drawing.Color.White
        Me.qtxtContType2.BackColorOnFocus = System.Drawing.Color.White
        Me.qtxtContType2.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qtxtContType2.ChangeBackColorOnFocus = True
        Me.qtxtContType2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NormalKeyIn
        Me.qtxtContType2.Editable = True
        Me.qtxtContType2.EnforceLowerCase = False
        Me.qtxtContType2.EnforceNormalCase = False
        Me.qtxtContType2.EnforceUpperCase = False
        Me.qtxtContType2.HasAssociateLabel = False
        Me.qtxtContType2.Location = New System.Drawing.Point(194, 281)
        Me.qtxtContType2.MaxLength = 2
        Me.qtxtContType2.MoneyPrecision = 2
        Me.qtxtContType2.Name = "qtxtContType2"
        Me.qtxtContType2.Size = New System.Drawing.Size(22, 20)
        Me.qtxtContType2.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtContType2.StripTabsFromClipboardText = True
        Me.qtxtContType2.TabIndex = 90
        Me.qtxtContType2.TabStop = False
        '
        'qtxtContType1
        '
        Me.qtxtContType1.AllowNegativeNumbers = False
        Me.qtxtContType1.AssociateLabel = Nothing
        Me.qtxtContType1.AssociateLabelAutoSize = False
        Me.qtxtContType1.AssociateLabelHighlightOnFocus = False
        Me.qtxtContType1.AssociateLabelPadding = 0
        Me.qtxtContType1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        Me.qtxtContType1.AssociateLabelText = Nothing
        Me.qtxtContType1.BackColor = System.Drawing.Color.White
        Me.qtxtContType1.BackColorOnFocus = System.Drawing.Color.White
        Me.qtxtContType1.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qtxtContType1.ChangeBackColorOnFocus = True
        Me.qtxtContType1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NormalKeyIn
        Me.qtxtContType1.Editable = True
        Me.qtxtContType1.EnforceLowerCase = False
        Me.qtxtContType1.EnforceNormalCase = False
        Me.qtxtContType1.EnforceUpperCase = False
        Me.qtxtContType1.HasAssociateLabel = False
        Me.qtxtContType1.Location = New System.Drawing.Point(168, 281)
        Me.qtxtContType1.MaxLength = 2
        Me.qtxtContType1.MoneyPrecision = 2
        Me.qtxtContType1.Name = "qtxtContType1"
        Me.qtxtContType1.Size = New System.Drawing.Size(22, 20)
        Me.qtxtContType1.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtContType1.StripTabsFromClipboardText = True
        Me.qtxtContType1.TabIndex = 89
        Me.qtxtContType1.TabStop = False
        '
        'qcboLoadedSel
        '
        Me.qcboLoadedSel.AssociateLabel = Nothing
        Me.qcboLoadedSel.AssociateLabelAutoSize = False
        Me.qcboLoadedSel.AssociateLabelHighlightOnFocus = False
        Me.qcboLoadedSel.AssociateLabelPadding = 0
        Me.qcboLoadedSel.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        Me.qcboLoadedSel.AssociateLabelText = Nothing
        Me.qcboLoadedSel.BackColor = System.Drawing.Color.White
        Me.qcboLoadedSel.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboLoadedSel.Editable = True
        Me.qcboLoadedSel.FormattingEnabled = True
        Me.qcboLoadedSel.GrowOnGotFocus = False
        Me.qcboLoadedSel.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboLoadedSel.HasAssociateLabel = False
        Me.qcboLoadedSel.IsMasterFile = False
        Me.qcboLoadedSel.Items.AddRange(New Object() {"Y - Loaded to payroll only", "N - Not loaded", "A - All (loaded and not loaded)"})
        Me.qcboLoadedSel.Location = New System.Drawing.Point(168, 229)
        Me.qcboLoadedSel.Name = "qcboLoadedSel"
        Me.qcboLoadedSel.Size = New System.Drawing.Size(154, 21)
        Me.qcboLoadedSel.TabIndex = 9
        Me.qcboLoadedSel.Text = "N - Not loaded"
        '
        'qtxtYear
        '
        Me.qtxtYear.AllowNegativeNumbers = False
        Me.qtxtYear.AssociateLabel = Nothing
        Me.qtxtYear.AssociateLabelAutoSize = False
        Me.qtxtYear.AssociateLabelHighlightOnFocus = False
        Me.qtxtYear.AssociateLabelPadding = 0
        Me.qtxtYear.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        Me.qtxtYear.AssociateLabelText = Nothing
        Me.qtxtYear.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYear.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYear.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtYear.ChangeBackColorOnFocus = True
        Me.qtxtYear.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Numbers
        Me.qtxtYear.Editable = True
        Me.qtxtYear.EnforceLowerCase = False
        Me.qtxtYear.EnforceNormalCase = False
        Me.qtxtYear.EnforceUpperCase = False
        Me.qtxtYear.HasAssociateLabel = False
        Me.qtxtYear.Location = New System.Drawing.Point(168, 50)
        Me.qtxtYear.MaxLength = 2
        Me.qtxtYear.MoneyPrecision = 2
        Me.qtxtYear.Name = "qtxtYear"
        Me.qtxtYear.Size = New System.Drawing.Size(38, 20)
        Me.qtxtYear.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtYear.StripTabsFromClipboardText = True
        Me.qtxtYear.TabIndex = 2
        '
        'qdatEffective
        '
        Me.qdatEffective.AssociateLabel = Nothing
        Me.qdatEffective.AssociateLabelAutoSize = False
        Me.qdatEffective.AssociateLabelHighlightOnFocus = False
        Me.qdatEffective.AssociateLabelPadding = 0
        Me.qdatEffective.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        Me.qdatEffective.AssociateLabelText = Nothing
        Me.qdatEffective.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdatEffective.ChangeBackColorOnFocus = True
        Me.qdatEffective.CustomFormat = "MM/dd/yyyy"
        Me.qdatEffective.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.Empty
        Me.qdatEffective.DateOnScreen = New Date(2009, 11, 16, 0, 0, 0, 0)
        Me.qdatEffective.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.British
        Me.qdatEffective.Editable = True
        Me.qdatEffective.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatEffective.HasAssociateLabel = False
        Me.qdatEffective.Location = New System.Drawing.Point(168, 126)
        Me.qdatEffective.Name = "qdatEffective"
        Me.qdatEffective.Size = New System.Drawing.Size(116, 20)
        Me.qdatEffective.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Normal
        Me.qdatEffective.TabIndex = 5
        Me.qdatEffective.TabStop = False
        Me.qdatEffective.Value = New Date(2009, 11, 16, 0, 0, 0, 0)
        '
        'qcboLockedSel
        '
        Me.qcboLockedSel.AssociateLabel = Nothing
        Me.qcboLockedSel.AssociateLabelAutoSize = False
        Me.qcboLockedSel.AssociateLabelHighlightOnFocus = False
        Me.qcboLockedSel.AssociateLabelPadding = 0
        Me.qcboLockedSel.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        Me.qcboLockedSel.AssociateLabelText = Nothing
        Me.qcboLockedSel.BackColor = System.Drawing.Color.White
        Me.qcboLockedSel.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboLockedSel.Editable = True
        Me.qcboLockedSel.FormattingEnabled = True
        Me.qcboLockedSel.GrowOnGotFocus = False
        Me.qcboLockedSel.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboLockedSel.HasAssociateLabel = False
        Me.qcboLockedSel.IsMasterFile = False
        Me.qcboLockedSel.Items.AddRange(New Object() {"Y - Locked only", "N - All"})
        Me.qcboLockedSel.Location = New System.Drawing.Point(168, 203)
        Me.qcboLockedSel.Name = "qcboLockedSel"
        Me.qcboLockedSel.Size = New System.Drawing.Size(100, 21)
        Me.qcboLockedSel.TabIndex = 8
        Me.qcboLockedSel.Text = "N - All"
        '
        'qcboBalanceSel
        '
        Me.qcboBalanceSel.AssociateLabel = Nothing
        Me.qcboBalanceSel.AssociateLabelAutoSize = False
        Me.qcboBalanceSel.AssociateLabelHighlightOnFocus = False
        Me.qcboBalanceSel.AssociateLabelPadding = 0
        Me.qcboBalanceSel.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        Me.qcboBalanceSel.AssociateLabelText = Nothing
        Me.qcboBalanceSel.BackColor = System.Drawing.Color.White
        Me.qcboBalanceSel.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboBalanceSel.Editable = True
        Me.qcboBalanceSel.FormattingEnabled = True
        Me.qcboBalanceSel.GrowOnGotFocus = False
        Me.qcboBalanceSel.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboBalanceSel.HasAssociateLabel = False
        Me.qcboBalanceSel.IsMasterFile = False
        Me.qcboBalanceSel.Items.AddRange(New Object() {"Y - Out of balance only", "N - All"})
        Me.qcboBalanceSel.Location = New System.Drawing.Point(168, 177)
        Me.qcboBalanceSel.Name = "qcboBalanceSel"
        Me.qcboBalanceSel.Size = New System.Drawing.Size(120, 21)
        Me.qcboBalanceSel.TabIndex = 7
        Me.qcboBalanceSel.Text = "N - All"
        '
        'qcboSort
        '
        Me.qcboSort.AssociateLabel = Nothing
        Me.qcboSort.AssociateLabelAutoSize = False
        Me.qcboSort.AssociateLabelHighlightOnFocus = False
        Me.qcboSort.AssociateLabelPadding = 0
        Me.qcboSort.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        Me.qcboSort.AssociateLabelText = Nothing
        Me.qcboSort.BackColor = System.Drawing.Color.White
        Me.qcboSort.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboSort.Editable = True
        Me.qcboSort.FormattingEnabled = True
        Me.qcboSort.GrowOnGotFocus = False
        Me.qcboSort.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboSort.HasAssociateLabel = False
        Me.qcboSort.IsMasterFile = False
        Me.qcboSort.Items.AddRange(New Object() {"1 - Pay Code/Name", "2 - Control Group/Name", "3 - Name"})
        Me.qcboSort.Location = New System.Drawing.Point(168, 151)
        Me.qcboSort.Name = "qcboSort"
        Me.qcboSort.Size = New System.Drawing.Size(120, 21)
        Me.qcboSort.TabIndex = 6
        Me.qcboSort.Text = "3 - Name"
        '
        'qcboRequest
        '
        Me.qcboRequest.AssociateLabel = Nothing
        Me.qcboRequest.AssociateLabelAutoSize = False
        Me.qcboRequest.AssociateLabelHighlightOnFocus = False
        Me.qcboRequest.AssociateLabelPadding = 0
        Me.qcboRequest.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        Me.qcboRequest.AssociateLabelText = Nothing
        Me.qcboRequest.BackColor = System.Drawing.Color.White
        Me.qcboRequest.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboRequest.Editable = True
        Me.qcboRequest.FormattingEnabled = True
        Me.qcboRequest.GrowOnGotFocus = False
        Me.qcboRequest.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcboRequest.HasAssociateLabel = False
        Me.qcboRequest.IsMasterFile = False
        Me.qcboRequest.Items.AddRange(New Object() {"1 - All", "2 - Changes only"})
        Me.qcboRequest.Location = New System.Drawing.Point(168, 100)
        Me.qcboRequest.Name = "qcboRequest"
        Me.qcboRequest.Size = New System.Drawing.Size(100, 21)
        Me.qcboRequest.TabIndex = 4
        Me.qcboRequest.Text = "1 - All"
        '
        'lblSSN
        '
        Me.lblSSN.AutoSize = True
        Me.lblSSN.Location = New System.Drawing.Point(123, 359)
        Me.lblSSN.Name = "lblSSN"
        Me.lblSSN.Size = New System.Drawing.Size(35, 13)
        Me.lblSSN.TabIndex = 78
        Me.lblSSN.Text = "SSN :"
        Me.lblSSN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblContType
        '
        Me.lblContType.AutoSize = True
        Me.lblContType.Location = New System.Drawing.Point(78, 284)
        Me.lblContType.Name = "lblContType"
        Me.lblContType.Size = New System.Drawing.Size(80, 13)
        Me.lblContType.TabIndex = 75
        Me.lblContType.Text = "Contract Type :"
        Me.lblContType.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLoaded
        '
        Me.lblLoaded.AutoSize = True
        Me.lblLoaded.Location = New System.Drawing.Point(16, 233)
        Me.lblLoaded.Name = "lblLoaded"
        Me.lblLoaded.Size = New System.Drawing.Size(142, 13)
        Me.lblLoaded.TabIndex = 73
        Me.lblLoaded.Text = "Loaded to Payroll Selection :"
        Me.lblLoaded.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLocked
        '
        Me.lblLocked.AutoSize = True
        Me.lblLocked.Location = New System.Drawing.Point(62, 207)
        Me.lblLocked.Name = "lblLocked"
        Me.lblLocked.Size = New System.Drawing.Size(96, 13)
        Me.lblLocked.TabIndex = 72
        Me.lblLocked.Text = "Locked Selection :"
        Me.lblLocked.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBalance
        '
        Me.lblBalance.AutoSize = True
        Me.lblBalance.Location = New System.Drawing.Point(59, 181)
        Me.lblBalance.Name = "lblBalance"
        Me.lblBalance.Size = New System.Drawing.Size(99, 13)
        Me.lblBalance.TabIndex = 71
        Me.lblBalance.Text = "Balance Selection :"
        Me.lblBalance.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSort
        '
        Me.lblSort.AutoSize = True
        Me.lblSort.Location = New System.Drawing.Point(92, 155)
        Me.lblSort.Name = "lblSort"
        Me.lblSort.Size = New System.Drawing.Size(66, 13)
        Me.lblSort.TabIndex = 70
        Me.lblSort.Text = "Sort Option :"
        Me.lblSort.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblEffective
        '
        Me.lblEffective.AutoSize = True
        Me.lblEffective.Location = New System.Drawing.Point(103, 130)
        Me.lblEffective.Name = "lblEffective"
        Me.lblEffective.Size = New System.Drawing.Size(55, 13)
        Me.lblEffective.TabIndex = 69
        Me.lblEffective.Text = "Effective :"
        Me.lblEffective.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRequest
        '
        Me.lblRequest.AutoSize = True
        Me.lblRequest.Location = New System.Drawing.Point(105, 104)
        Me.lblRequest.Name = "lblRequest"
        Me.lblRequest.Size = New System.Drawing.Size(53, 13)
        Me.lblRequest.TabIndex = 68
        Me.lblRequest.Text = "Request :"
        Me.lblRequest.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFirstSSN
        '
        Me.lblFirstSSN.AutoSize = True
        Me.lblFirstSSN.Location = New System.Drawing.Point(101, 79)
        Me.lblFirstSSN.Name = "lblFirstSSN"
        Me.lblFirstSSN.Size = New System.Drawing.Size(57, 13)
        Me.lblFirstSSN.TabIndex = 67
        Me.lblFirstSSN.Text = "First SSN :"
        Me.lblFirstSSN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblYear
        '
        Me.lblYear.AutoSize = True
        Me.lblYear.Location = New System.Drawing.Point(123, 54)
        Me.lblYear.Name = "lblYear"
        Me.lblYear.Size = New System.Drawing.Size(35, 13)
        Me.lblYear.TabIndex = 66
        Me.lblYear.Text = "Year :"
        Me.lblYear.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'qtxtReportTitle
        '
        Me.qtxtReportTitle.AllowNegativeNumbers = False
        Me.qtxtReportTitle.AssociateLabel = Nothing
        Me.qtxtReportTitle.AssociateLabelAutoSize = False
        Me.qtxtReportTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtReportTitle.AssociateLabelPadding = 0
        Me.qtxtReportTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Above
        Me.qtxtReportTitle.AssociateLabelText = Nothing
        Me.qtxtReportTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtReportTitle.ChangeBackColorOnFocus = True
        Me.qtxtReportTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NormalKeyIn
        Me.qtxtReportTitle.Editable = True
        Me.qtxtReportTitle.EnforceLowerCase = False
        Me.qtxtReportTitle.EnforceNormalCase = False
        Me.qtxtReportTitle.EnforceUpperCase = False
        Me.qtxtReportTitle.HasAssociateLabel = False
        Me.qtxtReportTitle.Location = New System.Drawing.Point(168, 25)
        Me.qtxtReportTitle.MaxLength = 30
        Me.qtxtReportTitle.MoneyPrecision = 2
        Me.qtxtReportTitle.Name = "qtxtReportTitle"
        Me.qtxtReportTitle.Size = New System.Drawing.Size(271, 20)
        Me.qtxtReportTitle.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtReportTitle.StripTabsFromClipboardText = True
        Me.qtxtReportTitle.TabIndex = 1
        '
        'lblReportTitle
        '
        Me.lblReportTitle.AutoSize = True
        Me.lblReportTitle.Location = New System.Drawing.Point(90, 29)
        Me.lblReportTitle.Name = "lblReportTitle"
        Me.lblReportTitle.Size = New System.Drawing.Size(68, 13)
        Me.lblReportTitle.TabIndex = 65
        Me.lblReportTitle.Text = "Report Title :"
        Me.lblReportTitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ucPCN510EG
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qtxtNameFrom)
        Me.Controls.Add(Me.qtxtCtrlGrp6)
        Me.Controls.Add(Me.qtxtReportTitle)
        Me.Controls.Add(Me.qtxtCtrlGrp7)
        Me.Controls.Add(Me.lblReportTitle)
        Me.Controls.Add(Me.qtxtCtrlGrp8)
        Me.Controls.Add(Me.lblYear)
        Me.Controls.Add(Me.qbtnContractType)
        Me.Controls.Add(Me.lblFirstSSN)
        Me.Controls.Add(Me.qtxtCtrlGrp9)
        Me.Controls.Add(Me.lblRequest)
        Me.Controls.Add(Me.qlblNameFrom)
        Me.Controls.Add(Me.lblEffective)
        Me.Controls.Add(Me.qtxtCtrlGrp10)
        Me.Controls.Add(Me.lblSort)
        Me.Controls.Add(Me.qtxtPayCode6)
        Me.Controls.Add(Me.lblBalance)
        Me.Controls.Add(Me.qtxtPayCode7)
        Me.Controls.Add(Me.lblLocked)
        Me.Controls.Add(Me.qtxtPayCode8)
        Me.Controls.Add(Me.lblLoaded)
        Me.Controls.Add(Me.qtxtPayCode9)
        Me.Controls.Add(Me.lblContType)
        Me.Controls.Add(Me.qtxtPayCode10)
        Me.Controls.Add(Me.lblSSN)
        Me.Controls.Add(Me.qlblNameTo)
        Me.Controls.Add(Me.qcboRequest)
        Me.Controls.Add(Me.mskFirstSSN)
        Me.Controls.Add(Me.qcboSort)
        Me.Controls.Add(Me.qtxtNameTo)
        Me.Controls.Add(Me.qcboBalanceSel)
        Me.Controls.Add(Me.qlblPayCode)
        Me.Controls.Add(Me.qcboLockedSel)
        Me.Controls.Add(Me.qtxtPayCode1)
        Me.Controls.Add(Me.qdatEffective)
        Me.Controls.Add(Me.qtxtPayCode2)
        Me.Controls.Add(Me.qtxtYear)
        Me.Controls.Add(Me.qbttnPayCode)
        Me.Controls.Add(Me.qcboLoadedSel)
        Me.Controls.Add(Me.qbttnControlGroup)
        Me.Controls.Add(Me.qtxtContType1)
        Me.Controls.Add(Me.qtxtCtrlGrp1)
        Me.Controls.Add(Me.qtxtContType2)
        Me.Controls.Add(Me.qtxtPayCode3)
        Me.Controls.Add(Me.qtxtContType3)
        Me.Controls.Add(Me.qtxtPayCode4)
        Me.Controls.Add(Me.qtxtContType4)
        Me.Controls.Add(Me.qtxtPayCode5)
        Me.Controls.Add(Me.qtxtContType5)
        Me.Controls.Add(Me.qlblCtrlGrp)
        Me.Controls.Add(Me.qtxtContType6)
        Me.Controls.Add(Me.mskSSN5)
        Me.Controls.Add(Me.qtxtContType7)
        Me.Controls.Add(Me.qtxtCtrlGrp2)
        Me.Controls.Add(Me.qtxtContType8)
        Me.Controls.Add(Me.qtxtCtrlGrp3)
        Me.Controls.Add(Me.qtxtContType9)
        Me.Controls.Add(Me.qtxtCtrlGrp4)
        Me.Controls.Add(Me.qtxtContType10)
        Me.Controls.Add(Me.mskSSN4)
        Me.Controls.Add(Me.mskSSN1)
        Me.Controls.Add(Me.qtxtCtrlGrp5)
        Me.Controls.Add(Me.mskSSN2)
        Me.Controls.Add(Me.mskSSN3)
        Me.Name = "ucPCN510EG"
        Me.Size = New System.Drawing.Size(600, 400)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents qtxtReportTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents lblReportTitle As System.Windows.Forms.Label
    Friend WithEvents lblSSN As System.Windows.Forms.Label
    Friend WithEvents lblContType As System.Windows.Forms.Label
    Friend WithEvents lblLoaded As System.Windows.Forms.Label
    Friend WithEvents lblLocked As System.Windows.Forms.Label
    Friend WithEvents lblBalance As System.Windows.Forms.Label
    Friend WithEvents lblSort As System.Windows.Forms.Label
    Friend WithEvents lblEffective As System.Windows.Forms.Label
    Friend WithEvents lblRequest As System.Windows.Forms.Label
    Friend WithEvents lblFirstSSN As System.Windows.Forms.Label
    Friend WithEvents lblYear As System.Windows.Forms.Label
    Friend WithEvents qcboLoadedSel As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcboLockedSel As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcboBalanceSel As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcboSort As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcboRequest As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qtxtContType10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtContType9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtContType8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtContType7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtContType6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtContType5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtContType4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtContType3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtContType2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtContType1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtYear As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qdatEffective As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qbttnControlGroup As System.Windows.Forms.Button
    Friend WithEvents qtxtCtrlGrp1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qlblCtrlGrp As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtCtrlGrp2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtCtrlGrp3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtCtrlGrp4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtCtrlGrp5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents mskSSN5 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mskSSN4 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mskSSN3 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mskSSN2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mskSSN1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents qtxtNameFrom As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qlblNameFrom As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qlblNameTo As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtNameTo As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents mskFirstSSN As System.Windows.Forms.MaskedTextBox
    Friend WithEvents qbttnPayCode As System.Windows.Forms.Button
    Friend WithEvents qlblPayCode As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtPayCode1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayCode2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayCode3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayCode4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayCode5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtCtrlGrp6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtCtrlGrp7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtCtrlGrp8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtCtrlGrp9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtCtrlGrp10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayCode6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayCode7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayCode8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayCode9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPayCode10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qbtnContractType As System.Windows.Forms.Button
End Class
