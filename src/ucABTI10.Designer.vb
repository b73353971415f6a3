<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucABTI10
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
        Me.qcmbMode = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel34 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtBxRpTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel22 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtFY = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel4 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel6 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qdateControlDate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.qtxtFlag = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel5 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TeltanorLabel7 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtSubstitute = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtTeacher = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtSite = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.UcMFSalarySchedule1 = New RalviDor.ucMFSalarySchedule()
        Me.UcMFBargainingUnit1 = New RalviDor.ucMFBargainingUnit()
        Me.UcMFWorkLocation1 = New RalviDor.ucMFWorkLocation()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'qcmbMode
        '
        Me.qcmbMode.AssociateLabel = Nothing
        Me.qcmbMode.AssociateLabelAutoSize = False
        Me.qcmbMode.AssociateLabelHighlightOnFocus = False
        Me.qcmbMode.AssociateLabelPadding = 0
        Me.qcmbMode.AssociateLabelPosition = Nothing
        Me.qcmbMode.AssociateLabelText = Nothing
        Me.qcmbMode.BackColor = System.Drawing.Color.White
        Me.qcmbMode.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbMode.Editable = True
        Me.qcmbMode.FormattingEnabled = True
        Me.qcmbMode.GrowOnGotFocus = False
        Me.qcmbMode.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.AllowControlGrowButAlsoAutoShrink
        Me.qcmbMode.HasAssociateLabel = False
        Me.qcmbMode.IsMasterFile = False
        Me.qcmbMode.Location = New System.Drawing.Point(164, 19)
        Me.qcmbMode.Name = "qcmbMode"
        Me.qcmbMode.Size = New System.Drawing.Size(300, 21)
        Me.qcmbMode.TabIndex = 0
        '
        'TeltanorLabel34
        '
        Me.TeltanorLabel34.AutoSize = True
        Me.TeltanorLabel34.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel34.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel34.BorderWidth = 1.3!
        Me.TeltanorLabel34.Location = New System.Drawing.Point(93, 22)
        Me.TeltanorLabel34.Name = "TeltanorLabel34"
        Me.TeltanorLabel34.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel34.Size = New System.Drawing.Size(64, 13)
        Me.TeltanorLabel34.TabIndex = 194
        Me.TeltanorLabel34.Text = "Run Option:"
        Me.TeltanorLabel34.WillDrawBorder = True
        '
        'qtxtBxRpTitle
        '
        Me.qtxtBxRpTitle.AllowNegativeNumbers = False
        Me.qtxtBxRpTitle.AssociateLabel = Nothing
        Me.qtxtBxRpTitle.AssociateLabelAutoSize = False
        Me.qtxtBxRpTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxRpTitle.AssociateLabelPadding = 0
        Me.qtxtBxRpTitle.AssociateLabelPosition = Nothing
        Me.qtxtBxRpTitle.AssociateLabelText = Nothing
        Me.qtxtBxRpTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxRpTitle.ChangeBackColorOnFocus = True
        Me.qtxtBxRpTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TextAnyCase
        Me.qtxtBxRpTitle.Editable = True
        Me.qtxtBxRpTitle.EnforceLowerCase = False
        Me.qtxtBxRpTitle.EnforceNormalCase = False
        Me.qtxtBxRpTitle.EnforceUpperCase = False
        Me.qtxtBxRpTitle.HasAssociateLabel = False
        Me.qtxtBxRpTitle.Location = New System.Drawing.Point(164, 46)
        Me.qtxtBxRpTitle.MaxLength = 30
        Me.qtxtBxRpTitle.MoneyPrecision = 2
        Me.qtxtBxRpTitle.Name = "qtxtBxRpTitle"
        Me.qtxtBxRpTitle.Size = New System.Drawing.Size(460, 20)
        Me.qtxtBxRpTitle.TabIndex = 1
        '
        'TeltanorLabel22
        '
        Me.TeltanorLabel22.AutoSize = True
        Me.TeltanorLabel22.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel22.BorderWidth = 1.3!
        Me.TeltanorLabel22.Location = New System.Drawing.Point(95, 49)
        Me.TeltanorLabel22.Name = "TeltanorLabel22"
        Me.TeltanorLabel22.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.Size = New System.Drawing.Size(62, 13)
        Me.TeltanorLabel22.TabIndex = 196
        Me.TeltanorLabel22.Text = "Report Title"
        Me.TeltanorLabel22.WillDrawBorder = True
        '
        'qtxtFY
        '
        Me.qtxtFY.AllowNegativeNumbers = False
        Me.qtxtFY.AssociateLabel = Nothing
        Me.qtxtFY.AssociateLabelAutoSize = False
        Me.qtxtFY.AssociateLabelHighlightOnFocus = False
        Me.qtxtFY.AssociateLabelPadding = 0
        Me.qtxtFY.AssociateLabelPosition = Nothing
        Me.qtxtFY.AssociateLabelText = Nothing
        Me.qtxtFY.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFY.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFY.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFY.ChangeBackColorOnFocus = True
        Me.qtxtFY.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TextAnyCase
        Me.qtxtFY.Editable = True
        Me.qtxtFY.EnforceLowerCase = False
        Me.qtxtFY.EnforceNormalCase = False
        Me.qtxtFY.EnforceUpperCase = False
        Me.qtxtFY.HasAssociateLabel = False
        Me.qtxtFY.Location = New System.Drawing.Point(164, 314)
        Me.qtxtFY.MaxLength = 2
        Me.qtxtFY.MoneyPrecision = 2
        Me.qtxtFY.Name = "qtxtFY"
        Me.qtxtFY.Size = New System.Drawing.Size(33, 20)
        Me.qtxtFY.TabIndex = 7
        '
        'TeltanorLabel4
        '
        Me.TeltanorLabel4.AutoSize = True
        Me.TeltanorLabel4.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel4.BorderWidth = 1.3!
        Me.TeltanorLabel4.Location = New System.Drawing.Point(53, 317)
        Me.TeltanorLabel4.Name = "TeltanorLabel4"
        Me.TeltanorLabel4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.Size = New System.Drawing.Size(105, 13)
        Me.TeltanorLabel4.TabIndex = 207
        Me.TeltanorLabel4.Text = "Position Control - FY:"
        Me.TeltanorLabel4.WillDrawBorder = True
        '
        'TeltanorLabel6
        '
        Me.TeltanorLabel6.AutoSize = True
        Me.TeltanorLabel6.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel6.BorderWidth = 1.3!
        Me.TeltanorLabel6.Location = New System.Drawing.Point(219, 317)
        Me.TeltanorLabel6.Name = "TeltanorLabel6"
        Me.TeltanorLabel6.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.Size = New System.Drawing.Size(69, 13)
        Me.TeltanorLabel6.TabIndex = 256
        Me.TeltanorLabel6.Text = "Control Date:"
        Me.TeltanorLabel6.WillDrawBorder = True
        '
        'qdateControlDate
        '
        Me.qdateControlDate.AssociateLabel = Nothing
        Me.qdateControlDate.AssociateLabelAutoSize = False
        Me.qdateControlDate.AssociateLabelHighlightOnFocus = False
        Me.qdateControlDate.AssociateLabelPadding = 0
        Me.qdateControlDate.AssociateLabelPosition = Nothing
        Me.qdateControlDate.AssociateLabelText = Nothing
        Me.qdateControlDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateControlDate.ChangeBackColorOnFocus = True
        Me.qdateControlDate.CustomFormat = "MM/dd/yyyy"
        Me.qdateControlDate.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.Empty
        Me.qdateControlDate.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.MMDDCCYY
        Me.qdateControlDate.Editable = True
        Me.qdateControlDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateControlDate.HasAssociateLabel = False
        Me.qdateControlDate.Location = New System.Drawing.Point(294, 315)
        Me.qdateControlDate.Name = "qdateControlDate"
        Me.qdateControlDate.Size = New System.Drawing.Size(98, 20)
        Me.qdateControlDate.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.AllowEmptyDateError
        Me.qdateControlDate.TabIndex = 8
        Me.qdateControlDate.TabStop = False
        Me.qdateControlDate.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'qtxtFlag
        '
        Me.qtxtFlag.AllowNegativeNumbers = False
        Me.qtxtFlag.AssociateLabel = Nothing
        Me.qtxtFlag.AssociateLabelAutoSize = False
        Me.qtxtFlag.AssociateLabelHighlightOnFocus = False
        Me.qtxtFlag.AssociateLabelPadding = 0
        Me.qtxtFlag.AssociateLabelPosition = Nothing
        Me.qtxtFlag.AssociateLabelText = Nothing
        Me.qtxtFlag.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFlag.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFlag.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFlag.ChangeBackColorOnFocus = True
        Me.qtxtFlag.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TextAnyCase
        Me.qtxtFlag.Editable = True
        Me.qtxtFlag.EnforceLowerCase = False
        Me.qtxtFlag.EnforceNormalCase = False
        Me.qtxtFlag.EnforceUpperCase = False
        Me.qtxtFlag.HasAssociateLabel = False
        Me.qtxtFlag.Location = New System.Drawing.Point(164, 340)
        Me.qtxtFlag.MaxLength = 2
        Me.qtxtFlag.MoneyPrecision = 2
        Me.qtxtFlag.Name = "qtxtFlag"
        Me.qtxtFlag.Size = New System.Drawing.Size(33, 20)
        Me.qtxtFlag.TabIndex = 9
        '
        'TeltanorLabel5
        '
        Me.TeltanorLabel5.AutoSize = True
        Me.TeltanorLabel5.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel5.BorderWidth = 1.3!
        Me.TeltanorLabel5.Location = New System.Drawing.Point(19, 343)
        Me.TeltanorLabel5.Name = "TeltanorLabel5"
        Me.TeltanorLabel5.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.Size = New System.Drawing.Size(139, 13)
        Me.TeltanorLabel5.TabIndex = 258
        Me.TeltanorLabel5.Text = "Client Defined Flag Number:"
        Me.TeltanorLabel5.WillDrawBorder = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.TeltanorLabel7)
        Me.GroupBox1.Controls.Add(Me.qtxtSubstitute)
        Me.GroupBox1.Controls.Add(Me.TeltanorLabel3)
        Me.GroupBox1.Controls.Add(Me.qtxtTeacher)
        Me.GroupBox1.Controls.Add(Me.TeltanorLabel2)
        Me.GroupBox1.Controls.Add(Me.qtxtSite)
        Me.GroupBox1.Controls.Add(Me.TeltanorLabel1)
        Me.GroupBox1.Location = New System.Drawing.Point(100, 72)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(364, 95)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Data File Names"
        '
        'TeltanorLabel7
        '
        Me.TeltanorLabel7.AutoSize = True
        Me.TeltanorLabel7.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel7.BorderWidth = 1.3!
        Me.TeltanorLabel7.Location = New System.Drawing.Point(216, 48)
        Me.TeltanorLabel7.Name = "TeltanorLabel7"
        Me.TeltanorLabel7.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.Size = New System.Drawing.Size(138, 13)
        Me.TeltanorLabel7.TabIndex = 209
        Me.TeltanorLabel7.Text = "blank = don't download files"
        Me.TeltanorLabel7.WillDrawBorder = True
        '
        'qtxtSubstitute
        '
        Me.qtxtSubstitute.AllowNegativeNumbers = False
        Me.qtxtSubstitute.AssociateLabel = Nothing
        Me.qtxtSubstitute.AssociateLabelAutoSize = False
        Me.qtxtSubstitute.AssociateLabelHighlightOnFocus = False
        Me.qtxtSubstitute.AssociateLabelPadding = 0
        Me.qtxtSubstitute.AssociateLabelPosition = Nothing
        Me.qtxtSubstitute.AssociateLabelText = Nothing
        Me.qtxtSubstitute.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSubstitute.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSubstitute.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSubstitute.ChangeBackColorOnFocus = True
        Me.qtxtSubstitute.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TextAnyCase
        Me.qtxtSubstitute.Editable = True
        Me.qtxtSubstitute.EnforceLowerCase = False
        Me.qtxtSubstitute.EnforceNormalCase = False
        Me.qtxtSubstitute.EnforceUpperCase = False
        Me.qtxtSubstitute.HasAssociateLabel = False
        Me.qtxtSubstitute.Location = New System.Drawing.Point(64, 71)
        Me.qtxtSubstitute.MaxLength = 8
        Me.qtxtSubstitute.MoneyPrecision = 2
        Me.qtxtSubstitute.Name = "qtxtSubstitute"
        Me.qtxtSubstitute.Size = New System.Drawing.Size(80, 20)
        Me.qtxtSubstitute.TabIndex = 2
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.AutoSize = True
        Me.TeltanorLabel3.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel3.BorderWidth = 1.3!
        Me.TeltanorLabel3.Location = New System.Drawing.Point(1, 74)
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.Size = New System.Drawing.Size(57, 13)
        Me.TeltanorLabel3.TabIndex = 208
        Me.TeltanorLabel3.Text = "Substitute:"
        Me.TeltanorLabel3.WillDrawBorder = True
        '
        'qtxtTeacher
        '
        Me.qtxtTeacher.AllowNegativeNumbers = False
        Me.qtxtTeacher.AssociateLabel = Nothing
        Me.qtxtTeacher.AssociateLabelAutoSize = False
        Me.qtxtTeacher.AssociateLabelHighlightOnFocus = False
        Me.qtxtTeacher.AssociateLabelPadding = 0
        Me.qtxtTeacher.AssociateLabelPosition = Nothing
        Me.qtxtTeacher.AssociateLabelText = Nothing
        Me.qtxtTeacher.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtTeacher.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtTeacher.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtTeacher.ChangeBackColorOnFocus = True
        Me.qtxtTeacher.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TextAnyCase
        Me.qtxtTeacher.Editable = True
        Me.qtxtTeacher.EnforceLowerCase = False
        Me.qtxtTeacher.EnforceNormalCase = False
        Me.qtxtTeacher.EnforceUpperCase = False
        Me.qtxtTeacher.HasAssociateLabel = False
        Me.qtxtTeacher.Location = New System.Drawing.Point(64, 45)
        Me.qtxtTeacher.MaxLength = 8
        Me.qtxtTeacher.MoneyPrecision = 2
        Me.qtxtTeacher.Name = "qtxtTeacher"
        Me.qtxtTeacher.Size = New System.Drawing.Size(80, 20)
        Me.qtxtTeacher.TabIndex = 1
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = True
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = 1.3!
        Me.TeltanorLabel2.Location = New System.Drawing.Point(7, 48)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(50, 13)
        Me.TeltanorLabel2.TabIndex = 206
        Me.TeltanorLabel2.Text = "Teacher:"
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'qtxtSite
        '
        Me.qtxtSite.AllowNegativeNumbers = False
        Me.qtxtSite.AssociateLabel = Nothing
        Me.qtxtSite.AssociateLabelAutoSize = False
        Me.qtxtSite.AssociateLabelHighlightOnFocus = False
        Me.qtxtSite.AssociateLabelPadding = 0
        Me.qtxtSite.AssociateLabelPosition = Nothing
        Me.qtxtSite.AssociateLabelText = Nothing
        Me.qtxtSite.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSite.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSite.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSite.ChangeBackColorOnFocus = True
        Me.qtxtSite.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TextAnyCase
        Me.qtxtSite.Editable = True
        Me.qtxtSite.EnforceLowerCase = False
        Me.qtxtSite.EnforceNormalCase = False
        Me.qtxtSite.EnforceUpperCase = False
        Me.qtxtSite.HasAssociateLabel = False
        Me.qtxtSite.Location = New System.Drawing.Point(64, 19)
        Me.qtxtSite.MaxLength = 8
        Me.qtxtSite.MoneyPrecision = 2
        Me.qtxtSite.Name = "qtxtSite"
        Me.qtxtSite.Size = New System.Drawing.Size(80, 20)
        Me.qtxtSite.TabIndex = 0
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(29, 22)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(28, 13)
        Me.TeltanorLabel1.TabIndex = 204
        Me.TeltanorLabel1.Text = "Site:"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'UcMFSalarySchedule1
        '
        Me.UcMFSalarySchedule1.Location = New System.Drawing.Point(46, 279)
        Me.UcMFSalarySchedule1.Name = "UcMFSalarySchedule1"
        Me.UcMFSalarySchedule1.Size = New System.Drawing.Size(409, 26)
        Me.UcMFSalarySchedule1.TabIndex = 6
        '
        'UcMFBargainingUnit1
        '
        Me.UcMFBargainingUnit1.Location = New System.Drawing.Point(46, 247)
        Me.UcMFBargainingUnit1.Name = "UcMFBargainingUnit1"
        Me.UcMFBargainingUnit1.Size = New System.Drawing.Size(409, 26)
        Me.UcMFBargainingUnit1.TabIndex = 5
        '
        'UcMFWorkLocation1
        '
        Me.UcMFWorkLocation1.Count = 20
        Me.UcMFWorkLocation1.Location = New System.Drawing.Point(45, 187)
        Me.UcMFWorkLocation1.Name = "UcMFWorkLocation1"
        Me.UcMFWorkLocation1.Size = New System.Drawing.Size(500, 54)
        Me.UcMFWorkLocation1.TabIndex = 4
        '
        'ucABTI10
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.qtxtFlag)
        Me.Controls.Add(Me.TeltanorLabel5)
        Me.Controls.Add(Me.qtxtFY)
        Me.Controls.Add(Me.qdateControlDate)
        Me.Controls.Add(Me.UcMFSalarySchedule1)
        Me.Controls.Add(Me.TeltanorLabel6)
        Me.Controls.Add(Me.TeltanorLabel4)
        Me.Controls.Add(Me.UcMFWorkLocation1)
        Me.Controls.Add(Me.UcMFBargainingUnit1)
        Me.Controls.Add(Me.qtxtBxRpTitle)
        Me.Controls.Add(Me.TeltanorLabel22)
        Me.Controls.Add(Me.qcmbMode)
        Me.Controls.Add(Me.TeltanorLabel34)
        Me.Name = "ucABTI10"
        Me.Size = New System.Drawing.Size(800, 656)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents qcmbMode As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel34 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtBxRpTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel22 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents UcMFWorkLocation1 As ucMFWorkLocation
    Friend WithEvents UcMFBargainingUnit1 As ucMFBargainingUnit
    Friend WithEvents UcMFSalarySchedule1 As ucMFSalarySchedule
    Friend WithEvents qtxtFY As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel4 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel6 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdateControlDate As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qtxtFlag As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel5 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TeltanorLabel7 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtSubstitute As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel3 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtTeacher As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtSite As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
End Class
