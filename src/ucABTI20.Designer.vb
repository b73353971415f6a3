<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucABTI20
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
        Me.qdateSkipDates = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
        Me.TeltanorLabel6 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel22 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtBxRpTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qcmbMode = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.TeltanorLabel34 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtDataFile = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TeltanorLabel12 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtExt9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtMain9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.TeltanorLabel13 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtExt8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtMain8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.TeltanorLabel14 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtExt7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtMain7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.TeltanorLabel9 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtExt6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtMain6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.TeltanorLabel10 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtExt5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtMain5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.TeltanorLabel11 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtExt4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtMain4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.TeltanorLabel7 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtExt3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtMain3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtExt2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtMain2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.TeltanorLabel16 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtExt1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtMain1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qbttnMain = New System.Windows.Forms.Button
        Me.TeltanorLabel8 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel43 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qchkDuplicates = New TELTANORSystem.GUI.Controls.TELTANORCheckBox
        Me.qdateArchive = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
        Me.TeltanorLabel4 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.UcMFLeaveGroup1 = New RalviDor.ucMFLeaveGroup
        Me.UcMFWorkLocation1 = New RalviDor.ucMFWorkLocation
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'qdateSkipDates
        '
        Me.qdateSkipDates.AssociateLabel = Nothing
        Me.qdateSkipDates.AssociateLabelAutoSize = False
        Me.qdateSkipDates.AssociateLabelHighlightOnFocus = False
        Me.qdateSkipDates.AssociateLabelPadding = 0
        Me.qdateSkipDates.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qdateSkipDates.AssociateLabelText = Nothing
        Me.qdateSkipDates.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateSkipDates.ChangeBackColorOnFocus = True
        Me.qdateSkipDates.CustomFormat = "MM/dd/yyyy"
        Me.qdateSkipDates.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.RunToSoon
        Me.qdateSkipDates.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.Western
        Me.qdateSkipDates.Editable = True
        Me.qdateSkipDates.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateSkipDates.HasAssociateLabel = False
        Me.qdateSkipDates.Location = New System.Drawing.Point(176, 66)
        Me.qdateSkipDates.Name = "qdateSkipDates"
        Me.qdateSkipDates.Size = New System.Drawing.Size(98, 20)
        Me.qdateSkipDates.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.qssdpsBasic
        Me.qdateSkipDates.TabIndex = 2
        Me.qdateSkipDates.TabStop = False
        Me.qdateSkipDates.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'TeltanorLabel6
        '
        Me.TeltanorLabel6.AutoSize = True
        Me.TeltanorLabel6.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel6.BorderWidth = 1.3!
        Me.TeltanorLabel6.Location = New System.Drawing.Point(65, 69)
        Me.TeltanorLabel6.Name = "TeltanorLabel6"
        Me.TeltanorLabel6.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.Size = New System.Drawing.Size(105, 13)
        Me.TeltanorLabel6.TabIndex = 270
        Me.TeltanorLabel6.Text = "Skip end dates after:"
        Me.TeltanorLabel6.WillDrawBorder = True
        '
        'TeltanorLabel22
        '
        Me.TeltanorLabel22.AutoSize = True
        Me.TeltanorLabel22.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel22.BorderWidth = 1.3!
        Me.TeltanorLabel22.Location = New System.Drawing.Point(107, 43)
        Me.TeltanorLabel22.Name = "TeltanorLabel22"
        Me.TeltanorLabel22.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.Size = New System.Drawing.Size(62, 13)
        Me.TeltanorLabel22.TabIndex = 263
        Me.TeltanorLabel22.Text = "Report Title"
        Me.TeltanorLabel22.WillDrawBorder = True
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
        Me.qtxtBxRpTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Language
        Me.qtxtBxRpTitle.Editable = True
        Me.qtxtBxRpTitle.EnforceLowerCase = False
        Me.qtxtBxRpTitle.EnforceNormalCase = False
        Me.qtxtBxRpTitle.EnforceUpperCase = False
        Me.qtxtBxRpTitle.HasAssociateLabel = False
        Me.qtxtBxRpTitle.Location = New System.Drawing.Point(176, 40)
        Me.qtxtBxRpTitle.MaxLength = 30
        Me.qtxtBxRpTitle.MoneyPrecision = CType(2, Short)
        Me.qtxtBxRpTitle.Name = "qtxtBxRpTitle"
        Me.qtxtBxRpTitle.Size = New System.Drawing.Size(393, 20)
        Me.qtxtBxRpTitle.TabIndex = 1
        '
        'qcmbMode
        '
        Me.qcmbMode.AssociateLabel = Nothing
        Me.qcmbMode.AssociateLabelAutoSize = False
        Me.qcmbMode.AssociateLabelHighlightOnFocus = False
        Me.qcmbMode.AssociateLabelPadding = 0
        Me.qcmbMode.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbMode.AssociateLabelText = Nothing
        Me.qcmbMode.BackColor = System.Drawing.Color.White
        Me.qcmbMode.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbMode.Editable = True
        Me.qcmbMode.FormattingEnabled = True
        Me.qcmbMode.GrowOnGotFocus = False
        Me.qcmbMode.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.CompleteDisplay
        Me.qcmbMode.HasAssociateLabel = False
        Me.qcmbMode.IsMasterFile = False
        Me.qcmbMode.Location = New System.Drawing.Point(176, 13)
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
        Me.TeltanorLabel34.Location = New System.Drawing.Point(105, 16)
        Me.TeltanorLabel34.Name = "TeltanorLabel34"
        Me.TeltanorLabel34.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel34.Size = New System.Drawing.Size(64, 13)
        Me.TeltanorLabel34.TabIndex = 261
        Me.TeltanorLabel34.Text = "Run Option:"
        Me.TeltanorLabel34.WillDrawBorder = True
        '
        'qtxtDataFile
        '
        Me.qtxtDataFile.AllowNegativeNumbers = False
        Me.qtxtDataFile.AssociateLabel = Nothing
        Me.qtxtDataFile.AssociateLabelAutoSize = False
        Me.qtxtDataFile.AssociateLabelHighlightOnFocus = False
        Me.qtxtDataFile.AssociateLabelPadding = 0
        Me.qtxtDataFile.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtDataFile.AssociateLabelText = Nothing
        Me.qtxtDataFile.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDataFile.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDataFile.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDataFile.ChangeBackColorOnFocus = True
        Me.qtxtDataFile.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Language
        Me.qtxtDataFile.Editable = True
        Me.qtxtDataFile.EnforceLowerCase = False
        Me.qtxtDataFile.EnforceNormalCase = False
        Me.qtxtDataFile.EnforceUpperCase = False
        Me.qtxtDataFile.HasAssociateLabel = False
        Me.qtxtDataFile.Location = New System.Drawing.Point(176, 92)
        Me.qtxtDataFile.MaxLength = 8
        Me.qtxtDataFile.MoneyPrecision = CType(2, Short)
        Me.qtxtDataFile.Name = "qtxtDataFile"
        Me.qtxtDataFile.Size = New System.Drawing.Size(84, 20)
        Me.qtxtDataFile.TabIndex = 3
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(71, 95)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(98, 13)
        Me.TeltanorLabel1.TabIndex = 274
        Me.TeltanorLabel1.Text = "Data file to Upload:"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TeltanorLabel12)
        Me.GroupBox1.Controls.Add(Me.qtxtExt9)
        Me.GroupBox1.Controls.Add(Me.qtxtMain9)
        Me.GroupBox1.Controls.Add(Me.TeltanorLabel13)
        Me.GroupBox1.Controls.Add(Me.qtxtExt8)
        Me.GroupBox1.Controls.Add(Me.qtxtMain8)
        Me.GroupBox1.Controls.Add(Me.TeltanorLabel14)
        Me.GroupBox1.Controls.Add(Me.qtxtExt7)
        Me.GroupBox1.Controls.Add(Me.qtxtMain7)
        Me.GroupBox1.Controls.Add(Me.TeltanorLabel9)
        Me.GroupBox1.Controls.Add(Me.qtxtExt6)
        Me.GroupBox1.Controls.Add(Me.qtxtMain6)
        Me.GroupBox1.Controls.Add(Me.TeltanorLabel10)
        Me.GroupBox1.Controls.Add(Me.qtxtExt5)
        Me.GroupBox1.Controls.Add(Me.qtxtMain5)
        Me.GroupBox1.Controls.Add(Me.TeltanorLabel11)
        Me.GroupBox1.Controls.Add(Me.qtxtExt4)
        Me.GroupBox1.Controls.Add(Me.qtxtMain4)
        Me.GroupBox1.Controls.Add(Me.TeltanorLabel7)
        Me.GroupBox1.Controls.Add(Me.qtxtExt3)
        Me.GroupBox1.Controls.Add(Me.qtxtMain3)
        Me.GroupBox1.Controls.Add(Me.TeltanorLabel2)
        Me.GroupBox1.Controls.Add(Me.qtxtExt2)
        Me.GroupBox1.Controls.Add(Me.qtxtMain2)
        Me.GroupBox1.Controls.Add(Me.TeltanorLabel16)
        Me.GroupBox1.Controls.Add(Me.qtxtExt1)
        Me.GroupBox1.Controls.Add(Me.qtxtMain1)
        Me.GroupBox1.Controls.Add(Me.qbttnMain)
        Me.GroupBox1.Controls.Add(Me.TeltanorLabel8)
        Me.GroupBox1.Controls.Add(Me.TeltanorLabel43)
        Me.GroupBox1.Location = New System.Drawing.Point(31, 143)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(394, 130)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Absence Reason Code Map"
        '
        'TeltanorLabel12
        '
        Me.TeltanorLabel12.AutoSize = True
        Me.TeltanorLabel12.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel12.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel12.BorderWidth = 1.3!
        Me.TeltanorLabel12.Location = New System.Drawing.Point(316, 74)
        Me.TeltanorLabel12.Name = "TeltanorLabel12"
        Me.TeltanorLabel12.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel12.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel12.TabIndex = 346
        Me.TeltanorLabel12.Text = "/"
        Me.TeltanorLabel12.WillDrawBorder = True
        '
        'qtxtExt9
        '
        Me.qtxtExt9.AllowNegativeNumbers = False
        Me.qtxtExt9.AssociateLabel = Nothing
        Me.qtxtExt9.AssociateLabelAutoSize = False
        Me.qtxtExt9.AssociateLabelHighlightOnFocus = False
        Me.qtxtExt9.AssociateLabelPadding = 0
        Me.qtxtExt9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtExt9.AssociateLabelText = Nothing
        Me.qtxtExt9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtExt9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtExt9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtExt9.ChangeBackColorOnFocus = True
        Me.qtxtExt9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Language
        Me.qtxtExt9.Editable = True
        Me.qtxtExt9.EnforceLowerCase = False
        Me.qtxtExt9.EnforceNormalCase = False
        Me.qtxtExt9.EnforceUpperCase = False
        Me.qtxtExt9.HasAssociateLabel = False
        Me.qtxtExt9.Location = New System.Drawing.Point(289, 71)
        Me.qtxtExt9.MaxLength = 2
        Me.qtxtExt9.MoneyPrecision = CType(2, Short)
        Me.qtxtExt9.Name = "qtxtExt9"
        Me.qtxtExt9.Size = New System.Drawing.Size(26, 20)
        Me.qtxtExt9.TabIndex = 16
        '
        'qtxtMain9
        '
        Me.qtxtMain9.AllowNegativeNumbers = False
        Me.qtxtMain9.AssociateLabel = Nothing
        Me.qtxtMain9.AssociateLabelAutoSize = False
        Me.qtxtMain9.AssociateLabelHighlightOnFocus = False
        Me.qtxtMain9.AssociateLabelPadding = 0
        Me.qtxtMain9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtMain9.AssociateLabelText = Nothing
        Me.qtxtMain9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtMain9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtMain9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtMain9.ChangeBackColorOnFocus = True
        Me.qtxtMain9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Language
        Me.qtxtMain9.Editable = True
        Me.qtxtMain9.EnforceLowerCase = False
        Me.qtxtMain9.EnforceNormalCase = False
        Me.qtxtMain9.EnforceUpperCase = False
        Me.qtxtMain9.HasAssociateLabel = False
        Me.qtxtMain9.Location = New System.Drawing.Point(328, 71)
        Me.qtxtMain9.MaxLength = 2
        Me.qtxtMain9.MoneyPrecision = CType(2, Short)
        Me.qtxtMain9.Name = "qtxtMain9"
        Me.qtxtMain9.Size = New System.Drawing.Size(26, 20)
        Me.qtxtMain9.TabIndex = 17
        '
        'TeltanorLabel13
        '
        Me.TeltanorLabel13.AutoSize = True
        Me.TeltanorLabel13.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel13.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel13.BorderWidth = 1.3!
        Me.TeltanorLabel13.Location = New System.Drawing.Point(245, 74)
        Me.TeltanorLabel13.Name = "TeltanorLabel13"
        Me.TeltanorLabel13.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel13.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel13.TabIndex = 343
        Me.TeltanorLabel13.Text = "/"
        Me.TeltanorLabel13.WillDrawBorder = True
        '
        'qtxtExt8
        '
        Me.qtxtExt8.AllowNegativeNumbers = False
        Me.qtxtExt8.AssociateLabel = Nothing
        Me.qtxtExt8.AssociateLabelAutoSize = False
        Me.qtxtExt8.AssociateLabelHighlightOnFocus = False
        Me.qtxtExt8.AssociateLabelPadding = 0
        Me.qtxtExt8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtExt8.AssociateLabelText = Nothing
        Me.qtxtExt8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtExt8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtExt8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtExt8.ChangeBackColorOnFocus = True
        Me.qtxtExt8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Language
        Me.qtxtExt8.Editable = True
        Me.qtxtExt8.EnforceLowerCase = False
        Me.qtxtExt8.EnforceNormalCase = False
        Me.qtxtExt8.EnforceUpperCase = False
        Me.qtxtExt8.HasAssociateLabel = False
        Me.qtxtExt8.Location = New System.Drawing.Point(218, 71)
        Me.qtxtExt8.MaxLength = 2
        Me.qtxtExt8.MoneyPrecision = CType(2, Short)
        Me.qtxtExt8.Name = "qtxtExt8"
        Me.qtxtExt8.Size = New System.Drawing.Size(26, 20)
        Me.qtxtExt8.TabIndex = 14
        '
        'qtxtMain8
        '
        Me.qtxtMain8.AllowNegativeNumbers = False
        Me.qtxtMain8.AssociateLabel = Nothing
        Me.qtxtMain8.AssociateLabelAutoSize = False
        Me.qtxtMain8.AssociateLabelHighlightOnFocus = False
        Me.qtxtMain8.AssociateLabelPadding = 0
        Me.qtxtMain8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtMain8.AssociateLabelText = Nothing
        Me.qtxtMain8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtMain8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtMain8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtMain8.ChangeBackColorOnFocus = True
        Me.qtxtMain8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Language
        Me.qtxtMain8.Editable = True
        Me.qtxtMain8.EnforceLowerCase = False
        Me.qtxtMain8.EnforceNormalCase = False
        Me.qtxtMain8.EnforceUpperCase = False
        Me.qtxtMain8.HasAssociateLabel = False
        Me.qtxtMain8.Location = New System.Drawing.Point(257, 71)
        Me.qtxtMain8.MaxLength = 2
        Me.qtxtMain8.MoneyPrecision = CType(2, Short)
        Me.qtxtMain8.Name = "qtxtMain8"
        Me.qtxtMain8.Size = New System.Drawing.Size(26, 20)
        Me.qtxtMain8.TabIndex = 15
        '
        'TeltanorLabel14
        '
        Me.TeltanorLabel14.AutoSize = True
        Me.TeltanorLabel14.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel14.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel14.BorderWidth = 1.3!
        Me.TeltanorLabel14.Location = New System.Drawing.Point(173, 74)
        Me.TeltanorLabel14.Name = "TeltanorLabel14"
        Me.TeltanorLabel14.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel14.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel14.TabIndex = 340
        Me.TeltanorLabel14.Text = "/"
        Me.TeltanorLabel14.WillDrawBorder = True
        '
        'qtxtExt7
        '
        Me.qtxtExt7.AllowNegativeNumbers = False
        Me.qtxtExt7.AssociateLabel = Nothing
        Me.qtxtExt7.AssociateLabelAutoSize = False
        Me.qtxtExt7.AssociateLabelHighlightOnFocus = False
        Me.qtxtExt7.AssociateLabelPadding = 0
        Me.qtxtExt7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtExt7.AssociateLabelText = Nothing
        Me.qtxtExt7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtExt7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtExt7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtExt7.ChangeBackColorOnFocus = True
        Me.qtxtExt7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Language
        Me.qtxtExt7.Editable = True
        Me.qtxtExt7.EnforceLowerCase = False
        Me.qtxtExt7.EnforceNormalCase = False
        Me.qtxtExt7.EnforceUpperCase = False
        Me.qtxtExt7.HasAssociateLabel = False
        Me.qtxtExt7.Location = New System.Drawing.Point(146, 71)
        Me.qtxtExt7.MaxLength = 2
        Me.qtxtExt7.MoneyPrecision = CType(2, Short)
        Me.qtxtExt7.Name = "qtxtExt7"
        Me.qtxtExt7.Size = New System.Drawing.Size(26, 20)
        Me.qtxtExt7.TabIndex = 12
        '
        'qtxtMain7
        '
        Me.qtxtMain7.AllowNegativeNumbers = False
        Me.qtxtMain7.AssociateLabel = Nothing
        Me.qtxtMain7.AssociateLabelAutoSize = False
        Me.qtxtMain7.AssociateLabelHighlightOnFocus = False
        Me.qtxtMain7.AssociateLabelPadding = 0
        Me.qtxtMain7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtMain7.AssociateLabelText = Nothing
        Me.qtxtMain7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtMain7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtMain7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtMain7.ChangeBackColorOnFocus = True
        Me.qtxtMain7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Language
        Me.qtxtMain7.Editable = True
        Me.qtxtMain7.EnforceLowerCase = False
        Me.qtxtMain7.EnforceNormalCase = False
        Me.qtxtMain7.EnforceUpperCase = False
        Me.qtxtMain7.HasAssociateLabel = False
        Me.qtxtMain7.Location = New System.Drawing.Point(185, 71)
        Me.qtxtMain7.MaxLength = 2
        Me.qtxtMain7.MoneyPrecision = CType(2, Short)
        Me.qtxtMain7.Name = "qtxtMain7"
        Me.qtxtMain7.Size = New System.Drawing.Size(26, 20)
        Me.qtxtMain7.TabIndex = 13
        '
        'TeltanorLabel9
        '
        Me.TeltanorLabel9.AutoSize = True
        Me.TeltanorLabel9.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel9.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel9.BorderWidth = 1.3!
        Me.TeltanorLabel9.Location = New System.Drawing.Point(316, 48)
        Me.TeltanorLabel9.Name = "TeltanorLabel9"
        Me.TeltanorLabel9.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel9.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel9.TabIndex = 337
        Me.TeltanorLabel9.Text = "/"
        Me.TeltanorLabel9.WillDrawBorder = True
        '
        'qtxtExt6
        '
        Me.qtxtExt6.AllowNegativeNumbers = False
        Me.qtxtExt6.AssociateLabel = Nothing
        Me.qtxtExt6.AssociateLabelAutoSize = False
        Me.qtxtExt6.AssociateLabelHighlightOnFocus = False
        Me.qtxtExt6.AssociateLabelPadding = 0
        Me.qtxtExt6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtExt6.AssociateLabelText = Nothing
        Me.qtxtExt6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtExt6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtExt6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtExt6.ChangeBackColorOnFocus = True
        Me.qtxtExt6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Language
        Me.qtxtExt6.Editable = True
        Me.qtxtExt6.EnforceLowerCase = False
        Me.qtxtExt6.EnforceNormalCase = False
        Me.qtxtExt6.EnforceUpperCase = False
        Me.qtxtExt6.HasAssociateLabel = False
        Me.qtxtExt6.Location = New System.Drawing.Point(289, 45)
        Me.qtxtExt6.MaxLength = 2
        Me.qtxtExt6.MoneyPrecision = CType(2, Short)
        Me.qtxtExt6.Name = "qtxtExt6"
        Me.qtxtExt6.Size = New System.Drawing.Size(26, 20)
        Me.qtxtExt6.TabIndex = 10
        '
        'qtxtMain6
        '
        Me.qtxtMain6.AllowNegativeNumbers = False
        Me.qtxtMain6.AssociateLabel = Nothing
        Me.qtxtMain6.AssociateLabelAutoSize = False
        Me.qtxtMain6.AssociateLabelHighlightOnFocus = False
        Me.qtxtMain6.AssociateLabelPadding = 0
        Me.qtxtMain6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtMain6.AssociateLabelText = Nothing
        Me.qtxtMain6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtMain6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtMain6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtMain6.ChangeBackColorOnFocus = True
        Me.qtxtMain6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Language
        Me.qtxtMain6.Editable = True
        Me.qtxtMain6.EnforceLowerCase = False
        Me.qtxtMain6.EnforceNormalCase = False
        Me.qtxtMain6.EnforceUpperCase = False
        Me.qtxtMain6.HasAssociateLabel = False
        Me.qtxtMain6.Location = New System.Drawing.Point(328, 45)
        Me.qtxtMain6.MaxLength = 2
        Me.qtxtMain6.MoneyPrecision = CType(2, Short)
        Me.qtxtMain6.Name = "qtxtMain6"
        Me.qtxtMain6.Size = New System.Drawing.Size(26, 20)
        Me.qtxtMain6.TabIndex = 11
        '
        'TeltanorLabel10
        '
        Me.TeltanorLabel10.AutoSize = True
        Me.TeltanorLabel10.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel10.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel10.BorderWidth = 1.3!
        Me.TeltanorLabel10.Location = New System.Drawing.Point(245, 48)
        Me.TeltanorLabel10.Name = "TeltanorLabel10"
        Me.TeltanorLabel10.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel10.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel10.TabIndex = 334
        Me.TeltanorLabel10.Text = "/"
        Me.TeltanorLabel10.WillDrawBorder = True
        '
        'qtxtExt5
        '
        Me.qtxtExt5.AllowNegativeNumbers = False
        Me.qtxtExt5.AssociateLabel = Nothing
        Me.qtxtExt5.AssociateLabelAutoSize = False
        Me.qtxtExt5.AssociateLabelHighlightOnFocus = False
        Me.qtxtExt5.AssociateLabelPadding = 0
        Me.qtxtExt5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtExt5.AssociateLabelText = Nothing
        Me.qtxtExt5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtExt5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtExt5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtExt5.ChangeBackColorOnFocus = True
        Me.qtxtExt5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Language
        Me.qtxtExt5.Editable = True
        Me.qtxtExt5.EnforceLowerCase = False
        Me.qtxtExt5.EnforceNormalCase = False
        Me.qtxtExt5.EnforceUpperCase = False
        Me.qtxtExt5.HasAssociateLabel = False
        Me.qtxtExt5.Location = New System.Drawing.Point(218, 45)
        Me.qtxtExt5.MaxLength = 2
        Me.qtxtExt5.MoneyPrecision = CType(2, Short)
        Me.qtxtExt5.Name = "qtxtExt5"
        Me.qtxtExt5.Size = New System.Drawing.Size(26, 20)
        Me.qtxtExt5.TabIndex = 8
        '
        'qtxtMain5
        '
        Me.qtxtMain5.AllowNegativeNumbers = False
        Me.qtxtMain5.AssociateLabel = Nothing
        Me.qtxtMain5.AssociateLabelAutoSize = False
        Me.qtxtMain5.AssociateLabelHighlightOnFocus = False
        Me.qtxtMain5.AssociateLabelPadding = 0
        Me.qtxtMain5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtMain5.AssociateLabelText = Nothing
        Me.qtxtMain5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtMain5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtMain5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtMain5.ChangeBackColorOnFocus = True
        Me.qtxtMain5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Language
        Me.qtxtMain5.Editable = True
        Me.qtxtMain5.EnforceLowerCase = False
        Me.qtxtMain5.EnforceNormalCase = False
        Me.qtxtMain5.EnforceUpperCase = False
        Me.qtxtMain5.HasAssociateLabel = False
        Me.qtxtMain5.Location = New System.Drawing.Point(257, 45)
        Me.qtxtMain5.MaxLength = 2
        Me.qtxtMain5.MoneyPrecision = CType(2, Short)
        Me.qtxtMain5.Name = "qtxtMain5"
        Me.qtxtMain5.Size = New System.Drawing.Size(26, 20)
        Me.qtxtMain5.TabIndex = 9
        '
        'TeltanorLabel11
        '
        Me.TeltanorLabel11.AutoSize = True
        Me.TeltanorLabel11.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel11.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel11.BorderWidth = 1.3!
        Me.TeltanorLabel11.Location = New System.Drawing.Point(173, 48)
        Me.TeltanorLabel11.Name = "TeltanorLabel11"
        Me.TeltanorLabel11.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel11.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel11.TabIndex = 331
        Me.TeltanorLabel11.Text = "/"
        Me.TeltanorLabel11.WillDrawBorder = True
        '
        'qtxtExt4
        '
        Me.qtxtExt4.AllowNegativeNumbers = False
        Me.qtxtExt4.AssociateLabel = Nothing
        Me.qtxtExt4.AssociateLabelAutoSize = False
        Me.qtxtExt4.AssociateLabelHighlightOnFocus = False
        Me.qtxtExt4.AssociateLabelPadding = 0
        Me.qtxtExt4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtExt4.AssociateLabelText = Nothing
        Me.qtxtExt4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtExt4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtExt4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtExt4.ChangeBackColorOnFocus = True
        Me.qtxtExt4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Language
        Me.qtxtExt4.Editable = True
        Me.qtxtExt4.EnforceLowerCase = False
        Me.qtxtExt4.EnforceNormalCase = False
        Me.qtxtExt4.EnforceUpperCase = False
        Me.qtxtExt4.HasAssociateLabel = False
        Me.qtxtExt4.Location = New System.Drawing.Point(146, 45)
        Me.qtxtExt4.MaxLength = 2
        Me.qtxtExt4.MoneyPrecision = CType(2, Short)
        Me.qtxtExt4.Name = "qtxtExt4"
        Me.qtxtExt4.Size = New System.Drawing.Size(26, 20)
        Me.qtxtExt4.TabIndex = 6
        '
        'qtxtMain4
        '
        Me.qtxtMain4.AllowNegativeNumbers = False
        Me.qtxtMain4.AssociateLabel = Nothing
        Me.qtxtMain4.AssociateLabelAutoSize = False
        Me.qtxtMain4.AssociateLabelHighlightOnFocus = False
        Me.qtxtMain4.AssociateLabelPadding = 0
        Me.qtxtMain4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtMain4.AssociateLabelText = Nothing
        Me.qtxtMain4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtMain4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtMain4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtMain4.ChangeBackColorOnFocus = True
        Me.qtxtMain4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Language
        Me.qtxtMain4.Editable = True
        Me.qtxtMain4.EnforceLowerCase = False
        Me.qtxtMain4.EnforceNormalCase = False
        Me.qtxtMain4.EnforceUpperCase = False
        Me.qtxtMain4.HasAssociateLabel = False
        Me.qtxtMain4.Location = New System.Drawing.Point(185, 45)
        Me.qtxtMain4.MaxLength = 2
        Me.qtxtMain4.MoneyPrecision = CType(2, Short)
        Me.qtxtMain4.Name = "qtxtMain4"
        Me.qtxtMain4.Size = New System.Drawing.Size(26, 20)
        Me.qtxtMain4.TabIndex = 7
        '
        'TeltanorLabel7
        '
        Me.TeltanorLabel7.AutoSize = True
        Me.TeltanorLabel7.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel7.BorderWidth = 1.3!
        Me.TeltanorLabel7.Location = New System.Drawing.Point(316, 22)
        Me.TeltanorLabel7.Name = "TeltanorLabel7"
        Me.TeltanorLabel7.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel7.TabIndex = 328
        Me.TeltanorLabel7.Text = "/"
        Me.TeltanorLabel7.WillDrawBorder = True
        '
        'qtxtExt3
        '
        Me.qtxtExt3.AllowNegativeNumbers = False
        Me.qtxtExt3.AssociateLabel = Nothing
        Me.qtxtExt3.AssociateLabelAutoSize = False
        Me.qtxtExt3.AssociateLabelHighlightOnFocus = False
        Me.qtxtExt3.AssociateLabelPadding = 0
        Me.qtxtExt3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtExt3.AssociateLabelText = Nothing
        Me.qtxtExt3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtExt3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtExt3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtExt3.ChangeBackColorOnFocus = True
        Me.qtxtExt3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Language
        Me.qtxtExt3.Editable = True
        Me.qtxtExt3.EnforceLowerCase = False
        Me.qtxtExt3.EnforceNormalCase = False
        Me.qtxtExt3.EnforceUpperCase = False
        Me.qtxtExt3.HasAssociateLabel = False
        Me.qtxtExt3.Location = New System.Drawing.Point(289, 19)
        Me.qtxtExt3.MaxLength = 2
        Me.qtxtExt3.MoneyPrecision = CType(2, Short)
        Me.qtxtExt3.Name = "qtxtExt3"
        Me.qtxtExt3.Size = New System.Drawing.Size(26, 20)
        Me.qtxtExt3.TabIndex = 4
        '
        'qtxtMain3
        '
        Me.qtxtMain3.AllowNegativeNumbers = False
        Me.qtxtMain3.AssociateLabel = Nothing
        Me.qtxtMain3.AssociateLabelAutoSize = False
        Me.qtxtMain3.AssociateLabelHighlightOnFocus = False
        Me.qtxtMain3.AssociateLabelPadding = 0
        Me.qtxtMain3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtMain3.AssociateLabelText = Nothing
        Me.qtxtMain3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtMain3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtMain3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtMain3.ChangeBackColorOnFocus = True
        Me.qtxtMain3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Language
        Me.qtxtMain3.Editable = True
        Me.qtxtMain3.EnforceLowerCase = False
        Me.qtxtMain3.EnforceNormalCase = False
        Me.qtxtMain3.EnforceUpperCase = False
        Me.qtxtMain3.HasAssociateLabel = False
        Me.qtxtMain3.Location = New System.Drawing.Point(328, 19)
        Me.qtxtMain3.MaxLength = 2
        Me.qtxtMain3.MoneyPrecision = CType(2, Short)
        Me.qtxtMain3.Name = "qtxtMain3"
        Me.qtxtMain3.Size = New System.Drawing.Size(26, 20)
        Me.qtxtMain3.TabIndex = 5
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = True
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = 1.3!
        Me.TeltanorLabel2.Location = New System.Drawing.Point(245, 22)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel2.TabIndex = 325
        Me.TeltanorLabel2.Text = "/"
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'qtxtExt2
        '
        Me.qtxtExt2.AllowNegativeNumbers = False
        Me.qtxtExt2.AssociateLabel = Nothing
        Me.qtxtExt2.AssociateLabelAutoSize = False
        Me.qtxtExt2.AssociateLabelHighlightOnFocus = False
        Me.qtxtExt2.AssociateLabelPadding = 0
        Me.qtxtExt2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtExt2.AssociateLabelText = Nothing
        Me.qtxtExt2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtExt2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtExt2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtExt2.ChangeBackColorOnFocus = True
        Me.qtxtExt2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Language
        Me.qtxtExt2.Editable = True
        Me.qtxtExt2.EnforceLowerCase = False
        Me.qtxtExt2.EnforceNormalCase = False
        Me.qtxtExt2.EnforceUpperCase = False
        Me.qtxtExt2.HasAssociateLabel = False
        Me.qtxtExt2.Location = New System.Drawing.Point(218, 19)
        Me.qtxtExt2.MaxLength = 2
        Me.qtxtExt2.MoneyPrecision = CType(2, Short)
        Me.qtxtExt2.Name = "qtxtExt2"
        Me.qtxtExt2.Size = New System.Drawing.Size(26, 20)
        Me.qtxtExt2.TabIndex = 2
        '
        'qtxtMain2
        '
        Me.qtxtMain2.AllowNegativeNumbers = False
        Me.qtxtMain2.AssociateLabel = Nothing
        Me.qtxtMain2.AssociateLabelAutoSize = False
        Me.qtxtMain2.AssociateLabelHighlightOnFocus = False
        Me.qtxtMain2.AssociateLabelPadding = 0
        Me.qtxtMain2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtMain2.AssociateLabelText = Nothing
        Me.qtxtMain2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtMain2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtMain2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtMain2.ChangeBackColorOnFocus = True
        Me.qtxtMain2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Language
        Me.qtxtMain2.Editable = True
        Me.qtxtMain2.EnforceLowerCase = False
        Me.qtxtMain2.EnforceNormalCase = False
        Me.qtxtMain2.EnforceUpperCase = False
        Me.qtxtMain2.HasAssociateLabel = False
        Me.qtxtMain2.Location = New System.Drawing.Point(257, 19)
        Me.qtxtMain2.MaxLength = 2
        Me.qtxtMain2.MoneyPrecision = CType(2, Short)
        Me.qtxtMain2.Name = "qtxtMain2"
        Me.qtxtMain2.Size = New System.Drawing.Size(26, 20)
        Me.qtxtMain2.TabIndex = 3
        '
        'TeltanorLabel16
        '
        Me.TeltanorLabel16.AutoSize = True
        Me.TeltanorLabel16.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel16.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel16.BorderWidth = 1.3!
        Me.TeltanorLabel16.Location = New System.Drawing.Point(173, 22)
        Me.TeltanorLabel16.Name = "TeltanorLabel16"
        Me.TeltanorLabel16.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel16.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel16.TabIndex = 322
        Me.TeltanorLabel16.Text = "/"
        Me.TeltanorLabel16.WillDrawBorder = True
        '
        'qtxtExt1
        '
        Me.qtxtExt1.AllowNegativeNumbers = False
        Me.qtxtExt1.AssociateLabel = Nothing
        Me.qtxtExt1.AssociateLabelAutoSize = False
        Me.qtxtExt1.AssociateLabelHighlightOnFocus = False
        Me.qtxtExt1.AssociateLabelPadding = 0
        Me.qtxtExt1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtExt1.AssociateLabelText = Nothing
        Me.qtxtExt1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtExt1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtExt1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtExt1.ChangeBackColorOnFocus = True
        Me.qtxtExt1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Language
        Me.qtxtExt1.Editable = True
        Me.qtxtExt1.EnforceLowerCase = False
        Me.qtxtExt1.EnforceNormalCase = False
        Me.qtxtExt1.EnforceUpperCase = False
        Me.qtxtExt1.HasAssociateLabel = False
        Me.qtxtExt1.Location = New System.Drawing.Point(146, 19)
        Me.qtxtExt1.MaxLength = 2
        Me.qtxtExt1.MoneyPrecision = CType(2, Short)
        Me.qtxtExt1.Name = "qtxtExt1"
        Me.qtxtExt1.Size = New System.Drawing.Size(26, 20)
        Me.qtxtExt1.TabIndex = 0
        '
        'qtxtMain1
        '
        Me.qtxtMain1.AllowNegativeNumbers = False
        Me.qtxtMain1.AssociateLabel = Nothing
        Me.qtxtMain1.AssociateLabelAutoSize = False
        Me.qtxtMain1.AssociateLabelHighlightOnFocus = False
        Me.qtxtMain1.AssociateLabelPadding = 0
        Me.qtxtMain1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtMain1.AssociateLabelText = Nothing
        Me.qtxtMain1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtMain1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtMain1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtMain1.ChangeBackColorOnFocus = True
        Me.qtxtMain1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Language
        Me.qtxtMain1.Editable = True
        Me.qtxtMain1.EnforceLowerCase = False
        Me.qtxtMain1.EnforceNormalCase = False
        Me.qtxtMain1.EnforceUpperCase = False
        Me.qtxtMain1.HasAssociateLabel = False
        Me.qtxtMain1.Location = New System.Drawing.Point(185, 19)
        Me.qtxtMain1.MaxLength = 2
        Me.qtxtMain1.MoneyPrecision = CType(2, Short)
        Me.qtxtMain1.Name = "qtxtMain1"
        Me.qtxtMain1.Size = New System.Drawing.Size(26, 20)
        Me.qtxtMain1.TabIndex = 1
        '
        'qbttnMain
        '
        Me.qbttnMain.Location = New System.Drawing.Point(146, 97)
        Me.qbttnMain.Name = "qbttnMain"
        Me.qbttnMain.Size = New System.Drawing.Size(26, 26)
        Me.qbttnMain.TabIndex = 19
        Me.qbttnMain.UseVisualStyleBackColor = True
        '
        'TeltanorLabel8
        '
        Me.TeltanorLabel8.AutoSize = True
        Me.TeltanorLabel8.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel8.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel8.BorderWidth = 1.3!
        Me.TeltanorLabel8.Location = New System.Drawing.Point(78, 104)
        Me.TeltanorLabel8.Name = "TeltanorLabel8"
        Me.TeltanorLabel8.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel8.Size = New System.Drawing.Size(63, 13)
        Me.TeltanorLabel8.TabIndex = 320
        Me.TeltanorLabel8.Text = "Select Main"
        Me.TeltanorLabel8.WillDrawBorder = True
        '
        'TeltanorLabel43
        '
        Me.TeltanorLabel43.AutoSize = True
        Me.TeltanorLabel43.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel43.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel43.BorderWidth = 1.3!
        Me.TeltanorLabel43.Location = New System.Drawing.Point(90, 22)
        Me.TeltanorLabel43.Name = "TeltanorLabel43"
        Me.TeltanorLabel43.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel43.Size = New System.Drawing.Size(50, 13)
        Me.TeltanorLabel43.TabIndex = 317
        Me.TeltanorLabel43.Text = "Ext/Main"
        Me.TeltanorLabel43.WillDrawBorder = True
        '
        'qchkDuplicates
        '
        Me.qchkDuplicates.AutoSize = True
        Me.qchkDuplicates.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkDuplicates.Editable = True
        Me.qchkDuplicates.Location = New System.Drawing.Point(37, 339)
        Me.qchkDuplicates.Name = "qchkDuplicates"
        Me.qchkDuplicates.Size = New System.Drawing.Size(151, 17)
        Me.qchkDuplicates.TabIndex = 7
        Me.qchkDuplicates.Text = "Discard Duplicate Posting:"
        Me.qchkDuplicates.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.qchkDuplicates.UseVisualStyleBackColor = True
        '
        'qdateArchive
        '
        Me.qdateArchive.AssociateLabel = Nothing
        Me.qdateArchive.AssociateLabelAutoSize = False
        Me.qdateArchive.AssociateLabelHighlightOnFocus = False
        Me.qdateArchive.AssociateLabelPadding = 0
        Me.qdateArchive.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qdateArchive.AssociateLabelText = Nothing
        Me.qdateArchive.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateArchive.ChangeBackColorOnFocus = True
        Me.qdateArchive.CustomFormat = "MM/dd/yyyy"
        Me.qdateArchive.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.RunToSoon
        Me.qdateArchive.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.Western
        Me.qdateArchive.Editable = True
        Me.qdateArchive.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateArchive.HasAssociateLabel = False
        Me.qdateArchive.Location = New System.Drawing.Point(176, 118)
        Me.qdateArchive.Name = "qdateArchive"
        Me.qdateArchive.Size = New System.Drawing.Size(98, 20)
        Me.qdateArchive.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.qssdpsBasic
        Me.qdateArchive.TabIndex = 4
        Me.qdateArchive.TabStop = False
        Me.qdateArchive.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'TeltanorLabel4
        '
        Me.TeltanorLabel4.AutoSize = True
        Me.TeltanorLabel4.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel4.BorderWidth = 1.3!
        Me.TeltanorLabel4.Location = New System.Drawing.Point(97, 124)
        Me.TeltanorLabel4.Name = "TeltanorLabel4"
        Me.TeltanorLabel4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.Size = New System.Drawing.Size(72, 13)
        Me.TeltanorLabel4.TabIndex = 319
        Me.TeltanorLabel4.Text = "Archive Date:"
        Me.TeltanorLabel4.WillDrawBorder = True
        '
        'UcMFLeaveGroup1
        '
        Me.UcMFLeaveGroup1.Location = New System.Drawing.Point(61, 362)
        Me.UcMFLeaveGroup1.Name = "UcMFLeaveGroup1"
        Me.UcMFLeaveGroup1.Size = New System.Drawing.Size(409, 26)
        Me.UcMFLeaveGroup1.TabIndex = 8
        '
        'UcMFWorkLocation1
        '
        Me.UcMFWorkLocation1.Count = 20
        Me.UcMFWorkLocation1.Location = New System.Drawing.Point(59, 279)
        Me.UcMFWorkLocation1.Name = "UcMFWorkLocation1"
        Me.UcMFWorkLocation1.Size = New System.Drawing.Size(510, 54)
        Me.UcMFWorkLocation1.TabIndex = 6
        '
        'ucABTI20
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qdateArchive)
        Me.Controls.Add(Me.TeltanorLabel4)
        Me.Controls.Add(Me.qtxtDataFile)
        Me.Controls.Add(Me.UcMFLeaveGroup1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.qchkDuplicates)
        Me.Controls.Add(Me.TeltanorLabel1)
        Me.Controls.Add(Me.qdateSkipDates)
        Me.Controls.Add(Me.TeltanorLabel22)
        Me.Controls.Add(Me.qtxtBxRpTitle)
        Me.Controls.Add(Me.qcmbMode)
        Me.Controls.Add(Me.UcMFWorkLocation1)
        Me.Controls.Add(Me.TeltanorLabel6)
        Me.Controls.Add(Me.TeltanorLabel34)
        Me.Name = "ucABTI20"
        Me.Size = New System.Drawing.Size(800, 656)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents qdateSkipDates As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorLabel6 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents UcMFWorkLocation1 As RalviDor.ucMFWorkLocation
    Friend WithEvents TeltanorLabel22 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtBxRpTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qcmbMode As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel34 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtDataFile As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TeltanorLabel12 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtExt9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtMain9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel13 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtExt8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtMain8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel14 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtExt7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtMain7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel9 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtExt6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtMain6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel10 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtExt5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtMain5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel11 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtExt4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtMain4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel7 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtExt3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtMain3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtExt2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtMain2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel16 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtExt1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtMain1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qbttnMain As System.Windows.Forms.Button
    Friend WithEvents TeltanorLabel8 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel43 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qchkDuplicates As TELTANORSystem.GUI.Controls.TELTANORCheckBox
    Friend WithEvents UcMFLeaveGroup1 As RalviDor.ucMFLeaveGroup
    Friend WithEvents qdateArchive As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorLabel4 As TELTANORSystem.GUI.Controls.TELTANORLabel

End Class
