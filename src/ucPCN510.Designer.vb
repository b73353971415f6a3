<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPCN510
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
		Me.tabSelections = New System.Windows.Forms.TabControl()
		Me.pageMain = New System.Windows.Forms.TabPage()
		Me.GroupBox1 = New System.Windows.Forms.GroupBox()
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
		Me.tabSelections.SuspendLayout()
		Me.pageMain.SuspendLayout()
		Me.GroupBox1.SuspendLayout()
		Me.SuspendLayout()
		'
		'tabSelections
		'
		Me.tabSelections.Controls.Add(Me.pageMain)
		Me.tabSelections.Location = New System.Drawing.Point(15, 13)
		Me.tabSelections.Name = "tabSelections"
		Me.tabSelections.SelectedIndex = 0
		Me.tabSelections.Size = New System.Drawing.Size(759, 453)
		Me.tabSelections.TabIndex = 1
		'
		'pageMain
		'
		Me.pageMain.BackColor = System.Drawing.Color.Transparent
		Me.pageMain.Controls.Add(Me.GroupBox1)
		Me.pageMain.Location = New System.Drawing.Point(4, 22)
		Me.pageMain.Name = "pageMain"
		Me.pageMain.Padding = New System.Windows.Forms.Padding(3)
		Me.pageMain.Size = New System.Drawing.Size(751, 427)
		Me.pageMain.TabIndex = 0
		Me.pageMain.Text = "Main Selection"
		Me.pageMain.UseVisualStyleBackColor = True
		'
		'GroupBox1
		'
		Me.GroupBox1.Controls.Add(Me.qtxtNameFrom)
		Me.GroupBox1.Controls.Add(Me.qtxtCtrlGrp6)
		Me.GroupBox1.Controls.Add(Me.qtxtCtrlGrp7)
		Me.GroupBox1.Controls.Add(Me.qtxtCtrlGrp8)
		Me.GroupBox1.Controls.Add(Me.qbtnContractType)
		Me.GroupBox1.Controls.Add(Me.qtxtCtrlGrp9)
		Me.GroupBox1.Controls.Add(Me.qlblNameFrom)
		Me.GroupBox1.Controls.Add(Me.qtxtCtrlGrp10)
		Me.GroupBox1.Controls.Add(Me.qtxtPayCode6)
		Me.GroupBox1.Controls.Add(Me.qtxtPayCode7)
		Me.GroupBox1.Controls.Add(Me.qtxtPayCode8)
		Me.GroupBox1.Controls.Add(Me.qtxtPayCode9)
		Me.GroupBox1.Controls.Add(Me.qtxtPayCode10)
		Me.GroupBox1.Controls.Add(Me.qlblNameTo)
		Me.GroupBox1.Controls.Add(Me.mskFirstSSN)
		Me.GroupBox1.Controls.Add(Me.qtxtNameTo)
		Me.GroupBox1.Controls.Add(Me.qlblPayCode)
		Me.GroupBox1.Controls.Add(Me.qtxtPayCode1)
		Me.GroupBox1.Controls.Add(Me.qtxtPayCode2)
		Me.GroupBox1.Controls.Add(Me.qbttnPayCode)
		Me.GroupBox1.Controls.Add(Me.qbttnControlGroup)
		Me.GroupBox1.Controls.Add(Me.qtxtCtrlGrp1)
		Me.GroupBox1.Controls.Add(Me.qtxtPayCode3)
		Me.GroupBox1.Controls.Add(Me.qtxtPayCode4)
		Me.GroupBox1.Controls.Add(Me.qtxtPayCode5)
		Me.GroupBox1.Controls.Add(Me.qlblCtrlGrp)
		Me.GroupBox1.Controls.Add(Me.mskSSN5)
		Me.GroupBox1.Controls.Add(Me.qtxtCtrlGrp2)
		Me.GroupBox1.Controls.Add(Me.qtxtCtrlGrp3)
		Me.GroupBox1.Controls.Add(Me.qtxtCtrlGrp4)
		Me.GroupBox1.Controls.Add(Me.mskSSN4)
		Me.GroupBox1.Controls.Add(Me.qtxtCtrlGrp5)
		Me.GroupBox1.Controls.Add(Me.mskSSN3)
		Me.GroupBox1.Controls.Add(Me.mskSSN2)
		Me.GroupBox1.Controls.Add(Me.mskSSN1)
		Me.GroupBox1.Controls.Add(Me.qtxtContType10)
		Me.GroupBox1.Controls.Add(Me.qtxtContType9)
		Me.GroupBox1.Controls.Add(Me.qtxtContType8)
		Me.GroupBox1.Controls.Add(Me.qtxtContType7)
		Me.GroupBox1.Controls.Add(Me.qtxtContType6)
		Me.GroupBox1.Controls.Add(Me.qtxtContType5)
		Me.GroupBox1.Controls.Add(Me.qtxtContType4)
		Me.GroupBox1.Controls.Add(Me.qtxtContType3)
		Me.GroupBox1.Controls.Add(Me.qtxtContType2)
		Me.GroupBox1.Controls.Add(Me.qtxtContType1)
		Me.GroupBox1.Controls.Add(Me.qcboLoadedSel)
		Me.GroupBox1.Controls.Add(Me.qtxtYear)
		Me.GroupBox1.Controls.Add(Me.qdatEffective)
		Me.GroupBox1.Controls.Add(Me.qcboLockedSel)
		Me.GroupBox1.Controls.Add(Me.qcboBalanceSel)
		Me.GroupBox1.Controls.Add(Me.qcboSort)
		Me.GroupBox1.Controls.Add(Me.qcboRequest)
		Me.GroupBox1.Controls.Add(Me.lblSSN)
		Me.GroupBox1.Controls.Add(Me.lblContType)
		Me.GroupBox1.Controls.Add(Me.lblLoaded)
		Me.GroupBox1.Controls.Add(Me.lblLocked)
		Me.GroupBox1.Controls.Add(Me.lblBalance)
		Me.GroupBox1.Controls.Add(Me.lblSort)
		Me.GroupBox1.Controls.Add(Me.lblEffective)
		Me.GroupBox1.Controls.Add(Me.lblRequest)
		Me.GroupBox1.Controls.Add(Me.lblFirstSSN)
		Me.GroupBox1.Controls.Add(Me.lblYear)
		Me.GroupBox1.Controls.Add(Me.qtxtReportTitle)
		Me.GroupBox1.Controls.Add(Me.lblReportTitle)
		Me.GroupBox1.Location = New System.Drawing.Point(17, 6)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(717, 406)
		Me.GroupBox1.TabIndex = 3
		Me.GroupBox1.TabStop = False
		'
		'qtxtNameFrom
		'
		Me.qtxtNameFrom.AllowNegativeNumbers = False
		Me.qtxtNameFrom.AssociateLabel = Nothing
		Me.qtxtNameFrom.AssociateLabelAutoSize = False
		Me.qtxtNameFrom.AssociateLabelHighlightOnFocus = False
		Me.qtxtNameFrom.AssociateLabelPadding = 0
		Me.qtxtNameFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
		Me.qtxtNameFrom.AssociateLabelText = Nothing
		Me.qtxtNameFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtNameFrom.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtNameFrom.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtNameFrom.ChangeBackColorOnFocus = True
		Me.qtxtNameFrom.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Alpha
		Me.qtxtNameFrom.Editable = True
		Me.qtxtNameFrom.EnforceLowerCase = False
		Me.qtxtNameFrom.EnforceNormalCase = False
		Me.qtxtNameFrom.EnforceUpperCase = False
		Me.qtxtNameFrom.HasAssociateLabel = False
		Me.qtxtNameFrom.Location = New System.Drawing.Point(210, 252)
		Me.qtxtNameFrom.MaxLength = 20
		Me.qtxtNameFrom.MoneyPrecision = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextMoneyPrecision.TZero
		Me.qtxtNameFrom.Name = "qtxtNameFrom"
		Me.qtxtNameFrom.Size = New System.Drawing.Size(118, 20)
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
		Me.qtxtCtrlGrp6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
		Me.qtxtCtrlGrp6.AssociateLabelText = Nothing
		Me.qtxtCtrlGrp6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtCtrlGrp6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtCtrlGrp6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtCtrlGrp6.ChangeBackColorOnFocus = True
		Me.qtxtCtrlGrp6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Alpha
		Me.qtxtCtrlGrp6.Editable = False
		Me.qtxtCtrlGrp6.EnforceLowerCase = False
		Me.qtxtCtrlGrp6.EnforceNormalCase = False
		Me.qtxtCtrlGrp6.EnforceUpperCase = True
		Me.qtxtCtrlGrp6.HasAssociateLabel = False
		Me.qtxtCtrlGrp6.Location = New System.Drawing.Point(420, 326)
		Me.qtxtCtrlGrp6.MaxLength = 4
		Me.qtxtCtrlGrp6.MoneyPrecision = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextMoneyPrecision.Two
		Me.qtxtCtrlGrp6.Name = "qtxtCtrlGrp6"
		Me.qtxtCtrlGrp6.ReadOnly = True
		Me.qtxtCtrlGrp6.Size = New System.Drawing.Size(38, 20)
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
		Me.qtxtCtrlGrp7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
		Me.qtxtCtrlGrp7.AssociateLabelText = Nothing
		Me.qtxtCtrlGrp7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtCtrlGrp7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtCtrlGrp7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtCtrlGrp7.ChangeBackColorOnFocus = True
		Me.qtxtCtrlGrp7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Alpha
		Me.qtxtCtrlGrp7.Editable = False
		Me.qtxtCtrlGrp7.EnforceLowerCase = False
		Me.qtxtCtrlGrp7.EnforceNormalCase = False
		Me.qtxtCtrlGrp7.EnforceUpperCase = True
		Me.qtxtCtrlGrp7.HasAssociateLabel = False
		Me.qtxtCtrlGrp7.Location = New System.Drawing.Point(462, 326)
		Me.qtxtCtrlGrp7.MaxLength = 4
		Me.qtxtCtrlGrp7.MoneyPrecision = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextMoneyPrecision.Two
		Me.qtxtCtrlGrp7.Name = "qtxtCtrlGrp7"
		Me.qtxtCtrlGrp7.ReadOnly = True
		Me.qtxtCtrlGrp7.Size = New System.Drawing.Size(38, 20)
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
		Me.qtxtCtrlGrp8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
		Me.qtxtCtrlGrp8.AssociateLabelText = Nothing
		Me.qtxtCtrlGrp8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtCtrlGrp8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtCtrlGrp8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtCtrlGrp8.ChangeBackColorOnFocus = True
		Me.qtxtCtrlGrp8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Alpha
		Me.qtxtCtrlGrp8.Editable = False
		Me.qtxtCtrlGrp8.EnforceLowerCase = False
		Me.qtxtCtrlGrp8.EnforceNormalCase = False
		Me.qtxtCtrlGrp8.EnforceUpperCase = True
		Me.qtxtCtrlGrp8.HasAssociateLabel = False
		Me.qtxtCtrlGrp8.Location = New System.Drawing.Point(504, 326)
		Me.qtxtCtrlGrp8.MaxLength = 4
		Me.qtxtCtrlGrp8.MoneyPrecision = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextMoneyPrecision.Two
		Me.qtxtCtrlGrp8.Name = "qtxtCtrlGrp8"
		Me.qtxtCtrlGrp8.ReadOnly = True
		Me.qtxtCtrlGrp8.Size = New System.Drawing.Size(38, 20)
		Me.qtxtCtrlGrp8.TabIndex = 150
		Me.qtxtCtrlGrp8.TabStop = False
		'
		'qbtnContractType
		'
		Me.qbtnContractType.Location = New System.Drawing.Point(90, 274)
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
		Me.qtxtCtrlGrp9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
		Me.qtxtCtrlGrp9.AssociateLabelText = Nothing
		Me.qtxtCtrlGrp9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtCtrlGrp9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtCtrlGrp9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtCtrlGrp9.ChangeBackColorOnFocus = True
		Me.qtxtCtrlGrp9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Alpha
		Me.qtxtCtrlGrp9.Editable = False
		Me.qtxtCtrlGrp9.EnforceLowerCase = False
		Me.qtxtCtrlGrp9.EnforceNormalCase = False
		Me.qtxtCtrlGrp9.EnforceUpperCase = True
		Me.qtxtCtrlGrp9.HasAssociateLabel = False
		Me.qtxtCtrlGrp9.Location = New System.Drawing.Point(546, 326)
		Me.qtxtCtrlGrp9.MaxLength = 4
		Me.qtxtCtrlGrp9.MoneyPrecision = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextMoneyPrecision.Two
		Me.qtxtCtrlGrp9.Name = "qtxtCtrlGrp9"
		Me.qtxtCtrlGrp9.ReadOnly = True
		Me.qtxtCtrlGrp9.Size = New System.Drawing.Size(38, 20)
		Me.qtxtCtrlGrp9.TabIndex = 151
		Me.qtxtCtrlGrp9.TabStop = False
		'
		'qlblNameFrom
		'
		Me.qlblNameFrom.AutoSize = True
		Me.qlblNameFrom.BorderColor = System.Drawing.Color.Blue
		Me.qlblNameFrom.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
		Me.qlblNameFrom.BorderWidth = CType(1.3!, Single)
		Me.qlblNameFrom.Location = New System.Drawing.Point(110, 256)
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
		Me.qtxtCtrlGrp10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
		Me.qtxtCtrlGrp10.AssociateLabelText = Nothing
		Me.qtxtCtrlGrp10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtCtrlGrp10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtCtrlGrp10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtCtrlGrp10.ChangeBackColorOnFocus = True
		Me.qtxtCtrlGrp10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Alpha
		Me.qtxtCtrlGrp10.Editable = False
		Me.qtxtCtrlGrp10.EnforceLowerCase = False
		Me.qtxtCtrlGrp10.EnforceNormalCase = False
		Me.qtxtCtrlGrp10.EnforceUpperCase = True
		Me.qtxtCtrlGrp10.HasAssociateLabel = False
		Me.qtxtCtrlGrp10.Location = New System.Drawing.Point(588, 326)
		Me.qtxtCtrlGrp10.MaxLength = 4
		Me.qtxtCtrlGrp10.MoneyPrecision = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextMoneyPrecision.Two
		Me.qtxtCtrlGrp10.Name = "qtxtCtrlGrp10"
		Me.qtxtCtrlGrp10.ReadOnly = True
		Me.qtxtCtrlGrp10.Size = New System.Drawing.Size(38, 20)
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
		Me.qtxtPayCode6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
		Me.qtxtPayCode6.AssociateLabelText = Nothing
		Me.qtxtPayCode6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtPayCode6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtPayCode6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtPayCode6.ChangeBackColorOnFocus = True
		Me.qtxtPayCode6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Alpha
		Me.qtxtPayCode6.Editable = False
		Me.qtxtPayCode6.EnforceLowerCase = False
		Me.qtxtPayCode6.EnforceNormalCase = False
		Me.qtxtPayCode6.EnforceUpperCase = False
		Me.qtxtPayCode6.HasAssociateLabel = False
		Me.qtxtPayCode6.Location = New System.Drawing.Point(340, 302)
		Me.qtxtPayCode6.MaxLength = 2
		Me.qtxtPayCode6.MoneyPrecision = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextMoneyPrecision.Two
		Me.qtxtPayCode6.Name = "qtxtPayCode6"
		Me.qtxtPayCode6.ReadOnly = True
		Me.qtxtPayCode6.Size = New System.Drawing.Size(22, 20)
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
		Me.qtxtPayCode7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
		Me.qtxtPayCode7.AssociateLabelText = Nothing
		Me.qtxtPayCode7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtPayCode7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtPayCode7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtPayCode7.ChangeBackColorOnFocus = True
		Me.qtxtPayCode7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Alpha
		Me.qtxtPayCode7.Editable = False
		Me.qtxtPayCode7.EnforceLowerCase = False
		Me.qtxtPayCode7.EnforceNormalCase = False
		Me.qtxtPayCode7.EnforceUpperCase = False
		Me.qtxtPayCode7.HasAssociateLabel = False
		Me.qtxtPayCode7.Location = New System.Drawing.Point(366, 302)
		Me.qtxtPayCode7.MaxLength = 2
		Me.qtxtPayCode7.MoneyPrecision = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextMoneyPrecision.Two
		Me.qtxtPayCode7.Name = "qtxtPayCode7"
		Me.qtxtPayCode7.ReadOnly = True
		Me.qtxtPayCode7.Size = New System.Drawing.Size(22, 20)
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
		Me.qtxtPayCode8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
		Me.qtxtPayCode8.AssociateLabelText = Nothing
		Me.qtxtPayCode8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtPayCode8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtPayCode8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtPayCode8.ChangeBackColorOnFocus = True
		Me.qtxtPayCode8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Alpha
		Me.qtxtPayCode8.Editable = False
		Me.qtxtPayCode8.EnforceLowerCase = False
		Me.qtxtPayCode8.EnforceNormalCase = False
		Me.qtxtPayCode8.EnforceUpperCase = False
		Me.qtxtPayCode8.HasAssociateLabel = False
		Me.qtxtPayCode8.Location = New System.Drawing.Point(392, 302)
		Me.qtxtPayCode8.MaxLength = 2
		Me.qtxtPayCode8.MoneyPrecision = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextMoneyPrecision.Two
		Me.qtxtPayCode8.Name = "qtxtPayCode8"
		Me.qtxtPayCode8.ReadOnly = True
		Me.qtxtPayCode8.Size = New System.Drawing.Size(22, 20)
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
		Me.qtxtPayCode9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
		Me.qtxtPayCode9.AssociateLabelText = Nothing
		Me.qtxtPayCode9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtPayCode9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtPayCode9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtPayCode9.ChangeBackColorOnFocus = True
		Me.qtxtPayCode9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Alpha
		Me.qtxtPayCode9.Editable = False
		Me.qtxtPayCode9.EnforceLowerCase = False
		Me.qtxtPayCode9.EnforceNormalCase = False
		Me.qtxtPayCode9.EnforceUpperCase = False
		Me.qtxtPayCode9.HasAssociateLabel = False
		Me.qtxtPayCode9.Location = New System.Drawing.Point(418, 302)
		Me.qtxtPayCode9.MaxLength = 2
		Me.qtxtPayCode9.MoneyPrecision = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextMoneyPrecision.Two
		Me.qtxtPayCode9.Name = "qtxtPayCode9"
		Me.qtxtPayCode9.ReadOnly = True
		Me.qtxtPayCode9.Size = New System.Drawing.Size(22, 20)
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
		Me.qtxtPayCode10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
		Me.qtxtPayCode10.AssociateLabelText = Nothing
		Me.qtxtPayCode10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtPayCode10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtPayCode10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtPayCode10.ChangeBackColorOnFocus = True
		Me.qtxtPayCode10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Alpha
		Me.qtxtPayCode10.Editable = False
		Me.qtxtPayCode10.EnforceLowerCase = False
		Me.qtxtPayCode10.EnforceNormalCase = False
		Me.qtxtPayCode10.EnforceUpperCase = False
		Me.qtxtPayCode10.HasAssociateLabel = False
		Me.qtxtPayCode10.Location = New System.Drawing.Point(444, 302)
		Me.qtxtPayCode10.MaxLength = 2
		Me.qtxtPayCode10.MoneyPrecision = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextMoneyPrecision.Two
		Me.qtxtPayCode10.Name = "qtxtPayCode10"
		Me.qtxtPayCode10.ReadOnly = True
		Me.qtxtPayCode10.Size = New System.Drawing.Size(22, 20)
		Me.qtxtPayCode10.TabIndex = 147
		Me.qtxtPayCode10.TabStop = False
		'
		'qlblNameTo
		'
		Me.qlblNameTo.AutoSize = True
		Me.qlblNameTo.BorderColor = System.Drawing.Color.Blue
		Me.qlblNameTo.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
		Me.qlblNameTo.BorderWidth = CType(1.3!, Single)
		Me.qlblNameTo.Location = New System.Drawing.Point(333, 256)
		Me.qlblNameTo.Name = "qlblNameTo"
		Me.qlblNameTo.OnFocusForeColor = System.Drawing.Color.Blue
		Me.qlblNameTo.Size = New System.Drawing.Size(80, 13)
		Me.qlblNameTo.TabIndex = 142
		Me.qlblNameTo.Text = "Last Name To :"
		Me.qlblNameTo.WillDrawBorder = True
		'
		'mskFirstSSN
		'
		Me.mskFirstSSN.Location = New System.Drawing.Point(210, 72)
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
		Me.qtxtNameTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
		Me.qtxtNameTo.AssociateLabelText = Nothing
		Me.qtxtNameTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtNameTo.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtNameTo.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtNameTo.ChangeBackColorOnFocus = True
		Me.qtxtNameTo.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Alpha
		Me.qtxtNameTo.Editable = True
		Me.qtxtNameTo.EnforceLowerCase = False
		Me.qtxtNameTo.EnforceNormalCase = False
		Me.qtxtNameTo.EnforceUpperCase = False
		Me.qtxtNameTo.HasAssociateLabel = False
		Me.qtxtNameTo.Location = New System.Drawing.Point(416, 253)
		Me.qtxtNameTo.MaxLength = 20
		Me.qtxtNameTo.MoneyPrecision = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextMoneyPrecision.Two
		Me.qtxtNameTo.Name = "qtxtNameTo"
		Me.qtxtNameTo.Size = New System.Drawing.Size(126, 20)
		Me.qtxtNameTo.TabIndex = 11
		'
		'qlblPayCode
		'
		Me.qlblPayCode.AutoSize = True
		Me.qlblPayCode.BorderColor = System.Drawing.Color.Blue
		Me.qlblPayCode.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
		Me.qlblPayCode.BorderWidth = CType(1.3!, Single)
		Me.qlblPayCode.Location = New System.Drawing.Point(136, 306)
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
		Me.qtxtPayCode1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
		Me.qtxtPayCode1.AssociateLabelText = Nothing
		Me.qtxtPayCode1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtPayCode1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtPayCode1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtPayCode1.ChangeBackColorOnFocus = True
		Me.qtxtPayCode1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Alpha
		Me.qtxtPayCode1.Editable = False
		Me.qtxtPayCode1.EnforceLowerCase = False
		Me.qtxtPayCode1.EnforceNormalCase = False
		Me.qtxtPayCode1.EnforceUpperCase = False
		Me.qtxtPayCode1.HasAssociateLabel = False
		Me.qtxtPayCode1.Location = New System.Drawing.Point(210, 302)
		Me.qtxtPayCode1.MaxLength = 2
		Me.qtxtPayCode1.MoneyPrecision = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextMoneyPrecision.Two
		Me.qtxtPayCode1.Name = "qtxtPayCode1"
		Me.qtxtPayCode1.ReadOnly = True
		Me.qtxtPayCode1.Size = New System.Drawing.Size(22, 20)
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
		Me.qtxtPayCode2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
		Me.qtxtPayCode2.AssociateLabelText = Nothing
		Me.qtxtPayCode2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtPayCode2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtPayCode2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtPayCode2.ChangeBackColorOnFocus = True
		Me.qtxtPayCode2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Alpha
		Me.qtxtPayCode2.Editable = False
		Me.qtxtPayCode2.EnforceLowerCase = False
		Me.qtxtPayCode2.EnforceNormalCase = False
		Me.qtxtPayCode2.EnforceUpperCase = False
		Me.qtxtPayCode2.HasAssociateLabel = False
		Me.qtxtPayCode2.Location = New System.Drawing.Point(236, 302)
		Me.qtxtPayCode2.MaxLength = 2
		Me.qtxtPayCode2.MoneyPrecision = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextMoneyPrecision.Two
		Me.qtxtPayCode2.Name = "qtxtPayCode2"
		Me.qtxtPayCode2.ReadOnly = True
		Me.qtxtPayCode2.Size = New System.Drawing.Size(22, 20)
		Me.qtxtPayCode2.TabIndex = 132
		Me.qtxtPayCode2.TabStop = False
		'
		'qbttnPayCode
		'
		Me.qbttnPayCode.Location = New System.Drawing.Point(90, 300)
		Me.qbttnPayCode.Name = "qbttnPayCode"
		Me.qbttnPayCode.Size = New System.Drawing.Size(26, 26)
		Me.qbttnPayCode.TabIndex = 13
		Me.qbttnPayCode.UseVisualStyleBackColor = True
		'
		'qbttnControlGroup
		'
		Me.qbttnControlGroup.Location = New System.Drawing.Point(90, 326)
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
		Me.qtxtCtrlGrp1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
		Me.qtxtCtrlGrp1.AssociateLabelText = Nothing
		Me.qtxtCtrlGrp1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtCtrlGrp1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtCtrlGrp1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtCtrlGrp1.ChangeBackColorOnFocus = True
		Me.qtxtCtrlGrp1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Alpha
		Me.qtxtCtrlGrp1.Editable = False
		Me.qtxtCtrlGrp1.EnforceLowerCase = False
		Me.qtxtCtrlGrp1.EnforceNormalCase = False
		Me.qtxtCtrlGrp1.EnforceUpperCase = True
		Me.qtxtCtrlGrp1.HasAssociateLabel = False
		Me.qtxtCtrlGrp1.Location = New System.Drawing.Point(210, 326)
		Me.qtxtCtrlGrp1.MaxLength = 4
		Me.qtxtCtrlGrp1.MoneyPrecision = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextMoneyPrecision.Two
		Me.qtxtCtrlGrp1.Name = "qtxtCtrlGrp1"
		Me.qtxtCtrlGrp1.ReadOnly = True
		Me.qtxtCtrlGrp1.Size = New System.Drawing.Size(38, 20)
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
		Me.qtxtPayCode3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
		Me.qtxtPayCode3.AssociateLabelText = Nothing
		Me.qtxtPayCode3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtPayCode3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtPayCode3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtPayCode3.ChangeBackColorOnFocus = True
		Me.qtxtPayCode3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Alpha
		Me.qtxtPayCode3.Editable = False
		Me.qtxtPayCode3.EnforceLowerCase = False
		Me.qtxtPayCode3.EnforceNormalCase = False
		Me.qtxtPayCode3.EnforceUpperCase = False
		Me.qtxtPayCode3.HasAssociateLabel = False
		Me.qtxtPayCode3.Location = New System.Drawing.Point(262, 302)
		Me.qtxtPayCode3.MaxLength = 2
		Me.qtxtPayCode3.MoneyPrecision = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextMoneyPrecision.Two
		Me.qtxtPayCode3.Name = "qtxtPayCode3"
		Me.qtxtPayCode3.ReadOnly = True
		Me.qtxtPayCode3.Size = New System.Drawing.Size(22, 20)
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
		Me.qtxtPayCode4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
		Me.qtxtPayCode4.AssociateLabelText = Nothing
		Me.qtxtPayCode4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtPayCode4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtPayCode4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtPayCode4.ChangeBackColorOnFocus = True
		Me.qtxtPayCode4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Alpha
		Me.qtxtPayCode4.Editable = False
		Me.qtxtPayCode4.EnforceLowerCase = False
		Me.qtxtPayCode4.EnforceNormalCase = False
		Me.qtxtPayCode4.EnforceUpperCase = False
		Me.qtxtPayCode4.HasAssociateLabel = False
		Me.qtxtPayCode4.Location = New System.Drawing.Point(288, 302)
		Me.qtxtPayCode4.MaxLength = 2
		Me.qtxtPayCode4.MoneyPrecision = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextMoneyPrecision.Two
		Me.qtxtPayCode4.Name = "qtxtPayCode4"
		Me.qtxtPayCode4.ReadOnly = True
		Me.qtxtPayCode4.Size = New System.Drawing.Size(22, 20)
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
		Me.qtxtPayCode5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
		Me.qtxtPayCode5.AssociateLabelText = Nothing
		Me.qtxtPayCode5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtPayCode5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtPayCode5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtPayCode5.ChangeBackColorOnFocus = True
		Me.qtxtPayCode5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Alpha
		Me.qtxtPayCode5.Editable = False
		Me.qtxtPayCode5.EnforceLowerCase = False
		Me.qtxtPayCode5.EnforceNormalCase = False
		Me.qtxtPayCode5.EnforceUpperCase = False
		Me.qtxtPayCode5.HasAssociateLabel = False
		Me.qtxtPayCode5.Location = New System.Drawing.Point(314, 302)
		Me.qtxtPayCode5.MaxLength = 2
		Me.qtxtPayCode5.MoneyPrecision = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextMoneyPrecision.Two
		Me.qtxtPayCode5.Name = "qtxtPayCode5"
		Me.qtxtPayCode5.ReadOnly = True
		Me.qtxtPayCode5.Size = New System.Drawing.Size(22, 20)
		Me.qtxtPayCode5.TabIndex = 136
		Me.qtxtPayCode5.TabStop = False
		'
		'qlblCtrlGrp
		'
		Me.qlblCtrlGrp.AutoSize = True
		Me.qlblCtrlGrp.BorderColor = System.Drawing.Color.Blue
		Me.qlblCtrlGrp.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
		Me.qlblCtrlGrp.BorderWidth = CType(1.3!, Single)
		Me.qlblCtrlGrp.Location = New System.Drawing.Point(122, 331)
		Me.qlblCtrlGrp.Name = "qlblCtrlGrp"
		Me.qlblCtrlGrp.OnFocusForeColor = System.Drawing.Color.Blue
		Me.qlblCtrlGrp.Size = New System.Drawing.Size(78, 13)
		Me.qlblCtrlGrp.TabIndex = 125
		Me.qlblCtrlGrp.Text = "Control Group :"
		Me.qlblCtrlGrp.WillDrawBorder = True
		'
		'mskSSN5
		'
		Me.mskSSN5.Location = New System.Drawing.Point(530, 352)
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
		Me.qtxtCtrlGrp2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
		Me.qtxtCtrlGrp2.AssociateLabelText = Nothing
		Me.qtxtCtrlGrp2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtCtrlGrp2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtCtrlGrp2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtCtrlGrp2.ChangeBackColorOnFocus = True
		Me.qtxtCtrlGrp2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Alpha
		Me.qtxtCtrlGrp2.Editable = False
		Me.qtxtCtrlGrp2.EnforceLowerCase = False
		Me.qtxtCtrlGrp2.EnforceNormalCase = False
		Me.qtxtCtrlGrp2.EnforceUpperCase = True
		Me.qtxtCtrlGrp2.HasAssociateLabel = False
		Me.qtxtCtrlGrp2.Location = New System.Drawing.Point(252, 326)
		Me.qtxtCtrlGrp2.MaxLength = 4
		Me.qtxtCtrlGrp2.MoneyPrecision = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextMoneyPrecision.Two
		Me.qtxtCtrlGrp2.Name = "qtxtCtrlGrp2"
		Me.qtxtCtrlGrp2.ReadOnly = True
		Me.qtxtCtrlGrp2.Size = New System.Drawing.Size(38, 20)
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
		Me.qtxtCtrlGrp3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
		Me.qtxtCtrlGrp3.AssociateLabelText = Nothing
		Me.qtxtCtrlGrp3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtCtrlGrp3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtCtrlGrp3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtCtrlGrp3.ChangeBackColorOnFocus = True
		Me.qtxtCtrlGrp3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Alpha
		Me.qtxtCtrlGrp3.Editable = False
		Me.qtxtCtrlGrp3.EnforceLowerCase = False
		Me.qtxtCtrlGrp3.EnforceNormalCase = False
		Me.qtxtCtrlGrp3.EnforceUpperCase = True
		Me.qtxtCtrlGrp3.HasAssociateLabel = False
		Me.qtxtCtrlGrp3.Location = New System.Drawing.Point(294, 326)
		Me.qtxtCtrlGrp3.MaxLength = 4
		Me.qtxtCtrlGrp3.MoneyPrecision = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextMoneyPrecision.Two
		Me.qtxtCtrlGrp3.Name = "qtxtCtrlGrp3"
		Me.qtxtCtrlGrp3.ReadOnly = True
		Me.qtxtCtrlGrp3.Size = New System.Drawing.Size(38, 20)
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
		Me.qtxtCtrlGrp4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
		Me.qtxtCtrlGrp4.AssociateLabelText = Nothing
		Me.qtxtCtrlGrp4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtCtrlGrp4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtCtrlGrp4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtCtrlGrp4.ChangeBackColorOnFocus = True
		Me.qtxtCtrlGrp4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Alpha
		Me.qtxtCtrlGrp4.Editable = False
		Me.qtxtCtrlGrp4.EnforceLowerCase = False
		Me.qtxtCtrlGrp4.EnforceNormalCase = False
		Me.qtxtCtrlGrp4.EnforceUpperCase = True
		Me.qtxtCtrlGrp4.HasAssociateLabel = False
		Me.qtxtCtrlGrp4.Location = New System.Drawing.Point(336, 326)
		Me.qtxtCtrlGrp4.MaxLength = 4
		Me.qtxtCtrlGrp4.MoneyPrecision = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextMoneyPrecision.Two
		Me.qtxtCtrlGrp4.Name = "qtxtCtrlGrp4"
		Me.qtxtCtrlGrp4.ReadOnly = True
		Me.qtxtCtrlGrp4.Size = New System.Drawing.Size(38, 20)
		Me.qtxtCtrlGrp4.TabIndex = 128
		Me.qtxtCtrlGrp4.TabStop = False
		'
		'mskSSN4
		'
		Me.mskSSN4.Location = New System.Drawing.Point(450, 352)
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
		Me.qtxtCtrlGrp5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
		Me.qtxtCtrlGrp5.AssociateLabelText = Nothing
		Me.qtxtCtrlGrp5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtCtrlGrp5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtCtrlGrp5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtCtrlGrp5.ChangeBackColorOnFocus = True
		Me.qtxtCtrlGrp5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Alpha
		Me.qtxtCtrlGrp5.Editable = False
		Me.qtxtCtrlGrp5.EnforceLowerCase = False
		Me.qtxtCtrlGrp5.EnforceNormalCase = False
		Me.qtxtCtrlGrp5.EnforceUpperCase = True
		Me.qtxtCtrlGrp5.HasAssociateLabel = False
		Me.qtxtCtrlGrp5.Location = New System.Drawing.Point(378, 326)
		Me.qtxtCtrlGrp5.MaxLength = 4
		Me.qtxtCtrlGrp5.MoneyPrecision = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextMoneyPrecision.Two
		Me.qtxtCtrlGrp5.Name = "qtxtCtrlGrp5"
		Me.qtxtCtrlGrp5.ReadOnly = True
		Me.qtxtCtrlGrp5.Size = New System.Drawing.Size(38, 20)
		Me.qtxtCtrlGrp5.TabIndex = 129
		Me.qtxtCtrlGrp5.TabStop = False
		'
		'mskSSN3
		'
		Me.mskSSN3.Location = New System.Drawing.Point(370, 352)
		Me.mskSSN3.Mask = "000-00-0000"
		Me.mskSSN3.Name = "mskSSN3"
		Me.mskSSN3.Size = New System.Drawing.Size(74, 20)
		Me.mskSSN3.TabIndex = 17
		Me.mskSSN3.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
		'
		'mskSSN2
		'
		Me.mskSSN2.Location = New System.Drawing.Point(290, 352)
		Me.mskSSN2.Mask = "000-00-0000"
		Me.mskSSN2.Name = "mskSSN2"
		Me.mskSSN2.Size = New System.Drawing.Size(74, 20)
		Me.mskSSN2.TabIndex = 16
		Me.mskSSN2.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
		'
		'mskSSN1
		'
		Me.mskSSN1.Location = New System.Drawing.Point(210, 352)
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
		Me.qtxtContType10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
		Me.qtxtContType10.AssociateLabelText = Nothing
		Me.qtxtContType10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtContType10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtContType10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtContType10.ChangeBackColorOnFocus = True
		Me.qtxtContType10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Alpha
		Me.qtxtContType10.Editable = False
		Me.qtxtContType10.EnforceLowerCase = False
		Me.qtxtContType10.EnforceNormalCase = False
		Me.qtxtContType10.EnforceUpperCase = False
		Me.qtxtContType10.HasAssociateLabel = False
		Me.qtxtContType10.Location = New System.Drawing.Point(444, 278)
		Me.qtxtContType10.MaxLength = 2
		Me.qtxtContType10.MoneyPrecision = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextMoneyPrecision.Two
		Me.qtxtContType10.Name = "qtxtContType10"
		Me.qtxtContType10.ReadOnly = True
		Me.qtxtContType10.Size = New System.Drawing.Size(22, 20)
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
		Me.qtxtContType9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
		Me.qtxtContType9.AssociateLabelText = Nothing
		Me.qtxtContType9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtContType9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtContType9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtContType9.ChangeBackColorOnFocus = True
		Me.qtxtContType9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Alpha
		Me.qtxtContType9.Editable = False
		Me.qtxtContType9.EnforceLowerCase = False
		Me.qtxtContType9.EnforceNormalCase = False
		Me.qtxtContType9.EnforceUpperCase = False
		Me.qtxtContType9.HasAssociateLabel = False
		Me.qtxtContType9.Location = New System.Drawing.Point(418, 278)
		Me.qtxtContType9.MaxLength = 2
		Me.qtxtContType9.MoneyPrecision = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextMoneyPrecision.Two
		Me.qtxtContType9.Name = "qtxtContType9"
		Me.qtxtContType9.ReadOnly = True
		Me.qtxtContType9.Size = New System.Drawing.Size(22, 20)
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
		Me.qtxtContType8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
		Me.qtxtContType8.AssociateLabelText = Nothing
		Me.qtxtContType8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtContType8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtContType8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtContType8.ChangeBackColorOnFocus = True
		Me.qtxtContType8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Alpha
		Me.qtxtContType8.Editable = False
		Me.qtxtContType8.EnforceLowerCase = False
		Me.qtxtContType8.EnforceNormalCase = False
		Me.qtxtContType8.EnforceUpperCase = False
		Me.qtxtContType8.HasAssociateLabel = False
		Me.qtxtContType8.Location = New System.Drawing.Point(392, 278)
		Me.qtxtContType8.MaxLength = 2
		Me.qtxtContType8.MoneyPrecision = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextMoneyPrecision.Two
		Me.qtxtContType8.Name = "qtxtContType8"
		Me.qtxtContType8.ReadOnly = True
		Me.qtxtContType8.Size = New System.Drawing.Size(22, 20)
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
		Me.qtxtContType7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
		Me.qtxtContType7.AssociateLabelText = Nothing
		Me.qtxtContType7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtContType7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtContType7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtContType7.ChangeBackColorOnFocus = True
		Me.qtxtContType7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Alpha
		Me.qtxtContType7.Editable = False
		Me.qtxtContType7.EnforceLowerCase = False
		Me.qtxtContType7.EnforceNormalCase = False
		Me.qtxtContType7.EnforceUpperCase = False
		Me.qtxtContType7.HasAssociateLabel = False
		Me.qtxtContType7.Location = New System.Drawing.Point(366, 278)
		Me.qtxtContType7.MaxLength = 2
		Me.qtxtContType7.MoneyPrecision = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextMoneyPrecision.Two
		Me.qtxtContType7.Name = "qtxtContType7"
		Me.qtxtContType7.ReadOnly = True
		Me.qtxtContType7.Size = New System.Drawing.Size(22, 20)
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
		Me.qtxtContType6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
		Me.qtxtContType6.AssociateLabelText = Nothing
		Me.qtxtContType6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtContType6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtContType6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtContType6.ChangeBackColorOnFocus = True
		Me.qtxtContType6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Alpha
		Me.qtxtContType6.Editable = False
		Me.qtxtContType6.EnforceLowerCase = False
		Me.qtxtContType6.EnforceNormalCase = False
		Me.qtxtContType6.EnforceUpperCase = False
		Me.qtxtContType6.HasAssociateLabel = False
		Me.qtxtContType6.Location = New System.Drawing.Point(340, 278)
		Me.qtxtContType6.MaxLength = 2
		Me.qtxtContType6.MoneyPrecision = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextMoneyPrecision.Two
		Me.qtxtContType6.Name = "qtxtContType6"
		Me.qtxtContType6.ReadOnly = True
		Me.qtxtContType6.Size = New System.Drawing.Size(22, 20)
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
		Me.qtxtContType5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
		Me.qtxtContType5.AssociateLabelText = Nothing
		Me.qtxtContType5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtContType5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtContType5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtContType5.ChangeBackColorOnFocus = True
		Me.qtxtContType5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Alpha
		Me.qtxtContType5.Editable = False
		Me.qtxtContType5.EnforceLowerCase = False
		Me.qtxtContType5.EnforceNormalCase = False
		Me.qtxtContType5.EnforceUpperCase = False
		Me.qtxtContType5.HasAssociateLabel = False
		Me.qtxtContType5.Location = New System.Drawing.Point(314, 278)
		Me.qtxtContType5.MaxLength = 2
		Me.qtxtContType5.MoneyPrecision = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextMoneyPrecision.Two
		Me.qtxtContType5.Name = "qtxtContType5"
		Me.qtxtContType5.ReadOnly = True
		Me.qtxtContType5.Size = New System.Drawing.Size(22, 20)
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
		Me.qtxtContType4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
		Me.qtxtContType4.AssociateLabelText = Nothing
		Me.qtxtContType4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtContType4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtContType4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtContType4.ChangeBackColorOnFocus = True
		Me.qtxtContType4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Alpha
		Me.qtxtContType4.Editable = False
		Me.qtxtContType4.EnforceLowerCase = False
		Me.qtxtContType4.EnforceNormalCase = False
		Me.qtxtContType4.EnforceUpperCase = False
		Me.qtxtContType4.HasAssociateLabel = False
		Me.qtxtContType4.Location = New System.Drawing.Point(288, 278)
		Me.qtxtContType4.MaxLength = 2
		Me.qtxtContType4.MoneyPrecision = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextMoneyPrecision.Two
		Me.qtxtContType4.Name = "qtxtContType4"
		Me.qtxtContType4.ReadOnly = True
		Me.qtxtContType4.Size = New System.Drawing.Size(22, 20)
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
		Me.qtxtContType3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
		Me.qtxtContType3.AssociateLabelText = Nothing
		Me.qtxtContType3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtContType3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtContType3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtContType3.ChangeBackColorOnFocus = True
		Me.qtxtContType3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Alpha
		Me.qtxtContType3.Editable = False
		Me.qtxtContType3.EnforceLowerCase = False
		Me.qtxtContType3.EnforceNormalCase = False
		Me.qtxtContType3.EnforceUpperCase = False
		Me.qtxtContType3.HasAssociateLabel = False
		Me.qtxtContType3.Location = New System.Drawing.Point(262, 278)
		Me.qtxtContType3.MaxLength = 2
		Me.qtxtContType3.MoneyPrecision = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextMoneyPrecision.Two
		Me.qtxtContType3.Name = "qtxtContType3"
		Me.qtxtContType3.ReadOnly = True
		Me.qtxtContType3.Size = New System.Drawing.Size(22, 20)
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
		Me.qtxtContType2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
		Me.qtxtContType2.AssociateLabelText = Nothing
		Me.qtxtContType2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtContType2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtContType2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtContType2.ChangeBackColorOnFocus = True
		Me.qtxtContType2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Alpha
		Me.qtxtContType2.Editable = False
		Me.qtxtContType2.EnforceLowerCase = False
		Me.qtxtContType2.EnforceNormalCase = False
		Me.qtxtContType2.EnforceUpperCase = False
		Me.qtxtContType2.HasAssociateLabel = False
		Me.qtxtContType2.Location = New System.Drawing.Point(236, 278)
		Me.qtxtContType2.MaxLength = 2
		Me.qtxtContType2.MoneyPrecision = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextMoneyPrecision.Two
		Me.qtxtContType2.Name = "qtxtContType2"
		Me.qtxtContType2.ReadOnly = True
		Me.qtxtContType2.Size = New System.Drawing.Size(22, 20)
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
		Me.qtxtContType1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
		Me.qtxtContType1.AssociateLabelText = Nothing
		Me.qtxtContType1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtContType1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtContType1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtContType1.ChangeBackColorOnFocus = True
		Me.qtxtContType1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Alpha
		Me.qtxtContType1.Editable = False
		Me.qtxtContType1.EnforceLowerCase = False
		Me.qtxtContType1.EnforceNormalCase = False
		Me.qtxtContType1.EnforceUpperCase = False
		Me.qtxtContType1.HasAssociateLabel = False
		Me.qtxtContType1.Location = New System.Drawing.Point(210, 278)
		Me.qtxtContType1.MaxLength = 2
		Me.qtxtContType1.MoneyPrecision = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextMoneyPrecision.Two
		Me.qtxtContType1.Name = "qtxtContType1"
		Me.qtxtContType1.ReadOnly = True
		Me.qtxtContType1.Size = New System.Drawing.Size(22, 20)
		Me.qtxtContType1.TabIndex = 89
		Me.qtxtContType1.TabStop = False
		'
		'qcboLoadedSel
		'
		Me.qcboLoadedSel.AssociateLabel = Nothing
		Me.qcboLoadedSel.AssociateLabelAutoSize = False
		Me.qcboLoadedSel.AssociateLabelHighlightOnFocus = False
		Me.qcboLoadedSel.AssociateLabelPadding = 0
		Me.qcboLoadedSel.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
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
		Me.qcboLoadedSel.Location = New System.Drawing.Point(210, 226)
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
		Me.qtxtYear.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
		Me.qtxtYear.AssociateLabelText = Nothing
		Me.qtxtYear.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtYear.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtYear.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtYear.ChangeBackColorOnFocus = True
		Me.qtxtYear.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Alpha
		Me.qtxtYear.Editable = True
		Me.qtxtYear.EnforceLowerCase = False
		Me.qtxtYear.EnforceNormalCase = False
		Me.qtxtYear.EnforceUpperCase = False
		Me.qtxtYear.HasAssociateLabel = False
		Me.qtxtYear.Location = New System.Drawing.Point(210, 47)
		Me.qtxtYear.MaxLength = 2
		Me.qtxtYear.MoneyPrecision = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextMoneyPrecision.Two
		Me.qtxtYear.Name = "qtxtYear"
		Me.qtxtYear.Size = New System.Drawing.Size(38, 20)
		Me.qtxtYear.TabIndex = 2
		'
		'qdatEffective
		'
		Me.qdatEffective.AssociateLabel = Nothing
		Me.qdatEffective.AssociateLabelAutoSize = False
		Me.qdatEffective.AssociateLabelHighlightOnFocus = False
		Me.qdatEffective.AssociateLabelPadding = 0
		Me.qdatEffective.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
		Me.qdatEffective.AssociateLabelText = Nothing
		Me.qdatEffective.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
		Me.qdatEffective.CustomFormat = "MM/dd/yyyy"
		Me.qdatEffective.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.None
		Me.qdatEffective.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.TELTANORDateFormatStyle_2
		Me.qdatEffective.Editable = True
		Me.qdatEffective.Format = System.Windows.Forms.DateTimePickerFormat.Custom
		Me.qdatEffective.HasAssociateLabel = False
		Me.qdatEffective.Location = New System.Drawing.Point(210, 123)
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
		Me.qcboLockedSel.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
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
		Me.qcboLockedSel.Location = New System.Drawing.Point(210, 200)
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
		Me.qcboBalanceSel.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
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
		Me.qcboBalanceSel.Location = New System.Drawing.Point(210, 174)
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
		Me.qcboSort.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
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
		Me.qcboSort.Location = New System.Drawing.Point(210, 148)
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
		Me.qcboRequest.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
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
		Me.qcboRequest.Location = New System.Drawing.Point(210, 97)
		Me.qcboRequest.Name = "qcboRequest"
		Me.qcboRequest.Size = New System.Drawing.Size(100, 21)
		Me.qcboRequest.TabIndex = 4
		Me.qcboRequest.Text = "1 - All"
		'
		'lblSSN
		'
		Me.lblSSN.AutoSize = True
		Me.lblSSN.Location = New System.Drawing.Point(165, 356)
		Me.lblSSN.Name = "lblSSN"
		Me.lblSSN.Size = New System.Drawing.Size(35, 13)
		Me.lblSSN.TabIndex = 78
		Me.lblSSN.Text = "SSN :"
		Me.lblSSN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'lblContType
		'
		Me.lblContType.AutoSize = True
		Me.lblContType.Location = New System.Drawing.Point(120, 281)
		Me.lblContType.Name = "lblContType"
		Me.lblContType.Size = New System.Drawing.Size(80, 13)
		Me.lblContType.TabIndex = 75
		Me.lblContType.Text = "Contract Type :"
		Me.lblContType.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'lblLoaded
		'
		Me.lblLoaded.AutoSize = True
		Me.lblLoaded.Location = New System.Drawing.Point(58, 230)
		Me.lblLoaded.Name = "lblLoaded"
		Me.lblLoaded.Size = New System.Drawing.Size(142, 13)
		Me.lblLoaded.TabIndex = 73
		Me.lblLoaded.Text = "Loaded to Payroll Selection :"
		Me.lblLoaded.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'lblLocked
		'
		Me.lblLocked.AutoSize = True
		Me.lblLocked.Location = New System.Drawing.Point(104, 204)
		Me.lblLocked.Name = "lblLocked"
		Me.lblLocked.Size = New System.Drawing.Size(96, 13)
		Me.lblLocked.TabIndex = 72
		Me.lblLocked.Text = "Locked Selection :"
		Me.lblLocked.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'lblBalance
		'
		Me.lblBalance.AutoSize = True
		Me.lblBalance.Location = New System.Drawing.Point(101, 178)
		Me.lblBalance.Name = "lblBalance"
		Me.lblBalance.Size = New System.Drawing.Size(99, 13)
		Me.lblBalance.TabIndex = 71
		Me.lblBalance.Text = "Balance Selection :"
		Me.lblBalance.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'lblSort
		'
		Me.lblSort.AutoSize = True
		Me.lblSort.Location = New System.Drawing.Point(134, 152)
		Me.lblSort.Name = "lblSort"
		Me.lblSort.Size = New System.Drawing.Size(66, 13)
		Me.lblSort.TabIndex = 70
		Me.lblSort.Text = "Sort Option :"
		Me.lblSort.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'lblEffective
		'
		Me.lblEffective.AutoSize = True
		Me.lblEffective.Location = New System.Drawing.Point(145, 127)
		Me.lblEffective.Name = "lblEffective"
		Me.lblEffective.Size = New System.Drawing.Size(55, 13)
		Me.lblEffective.TabIndex = 69
		Me.lblEffective.Text = "Effective :"
		Me.lblEffective.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'lblRequest
		'
		Me.lblRequest.AutoSize = True
		Me.lblRequest.Location = New System.Drawing.Point(147, 101)
		Me.lblRequest.Name = "lblRequest"
		Me.lblRequest.Size = New System.Drawing.Size(53, 13)
		Me.lblRequest.TabIndex = 68
		Me.lblRequest.Text = "Request :"
		Me.lblRequest.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'lblFirstSSN
		'
		Me.lblFirstSSN.AutoSize = True
		Me.lblFirstSSN.Location = New System.Drawing.Point(143, 76)
		Me.lblFirstSSN.Name = "lblFirstSSN"
		Me.lblFirstSSN.Size = New System.Drawing.Size(57, 13)
		Me.lblFirstSSN.TabIndex = 67
		Me.lblFirstSSN.Text = "First SSN :"
		Me.lblFirstSSN.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'lblYear
		'
		Me.lblYear.AutoSize = True
		Me.lblYear.Location = New System.Drawing.Point(165, 51)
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
		Me.qtxtReportTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
		Me.qtxtReportTitle.AssociateLabelText = Nothing
		Me.qtxtReportTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtReportTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtReportTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtReportTitle.ChangeBackColorOnFocus = True
		Me.qtxtReportTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Alpha
		Me.qtxtReportTitle.Editable = True
		Me.qtxtReportTitle.EnforceLowerCase = False
		Me.qtxtReportTitle.EnforceNormalCase = False
		Me.qtxtReportTitle.EnforceUpperCase = False
		Me.qtxtReportTitle.HasAssociateLabel = False
		Me.qtxtReportTitle.Location = New System.Drawing.Point(210, 22)
		Me.qtxtReportTitle.MaxLength = 30
		Me.qtxtReportTitle.MoneyPrecision = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextMoneyPrecision.Two
		Me.qtxtReportTitle.Name = "qtxtReportTitle"
		Me.qtxtReportTitle.Size = New System.Drawing.Size(271, 20)
		Me.qtxtReportTitle.TabIndex = 1
		'
		'lblReportTitle
		'
		Me.lblReportTitle.AutoSize = True
		Me.lblReportTitle.Location = New System.Drawing.Point(132, 26)
		Me.lblReportTitle.Name = "lblReportTitle"
		Me.lblReportTitle.Size = New System.Drawing.Size(68, 13)
		Me.lblReportTitle.TabIndex = 65
		Me.lblReportTitle.Text = "Report Title :"
		Me.lblReportTitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'ucPCN510
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.Controls.Add(Me.tabSelections)
		Me.Name = "ucPCN510"
		Me.Size = New System.Drawing.Size(785, 488)
		Me.tabSelections.ResumeLayout(False)
		Me.pageMain.ResumeLayout(False)
		Me.GroupBox1.ResumeLayout(False)
		Me.GroupBox1.PerformLayout()
		Me.ResumeLayout(False)

	End Sub

	Friend WithEvents tabSelections As System.Windows.Forms.TabControl
	Friend WithEvents pageMain As System.Windows.Forms.TabPage
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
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
