<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucDED622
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
        Me.qcmbSubj4 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbSubj3 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbSubj2 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbSubj1 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.Subjectivity = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel4 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel5 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtEmployerAmtTo = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtEmployerAmtFrom = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtEmployeeAmtTo = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtEmployeeAmtFrom = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel10 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel9 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel6 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbCancelledWarr = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel26 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbDistrict = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbInclTerminated = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtBxRpTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel22 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.dtpCompDate1From = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.dtpCompDate1To = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.dtpCompDate2To = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.dtpCompDate2From = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.TeltanorLabel14 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel7 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel8 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel11 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.UcMFVolDed2 = New RalviDor.ucMFVolDed()
        Me.UcMFVolDed1 = New RalviDor.ucMFVolDed()
        Me.UcMFPayCode1 = New RalviDor.ucMFPayCode()
        Me.UcMFWorkLocation1 = New RalviDor.ucMFWorkLocation()
        Me.UcMFBargainingUnit1 = New RalviDor.ucMFBargainingUnit()
        Me.UcMFPaySchedules1 = New RalviDor.ucMFPaySchedules()
        Me.SuspendLayout()
        '
        'qcmbSubj4
        '
        Me.qcmbSubj4.AssociateLabel = Nothing
        Me.qcmbSubj4.AssociateLabelAutoSize = False
        Me.qcmbSubj4.AssociateLabelHighlightOnFocus = False
        Me.qcmbSubj4.AssociateLabelPadding = 0
        Me.qcmbSubj4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbSubj4.AssociateLabelText = Nothing
        Me.qcmbSubj4.BackColor = System.Drawing.Color.White
        Me.qcmbSubj4.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSubj4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSubj4.Editable = True
        Me.qcmbSubj4.FormattingEnabled = True
        Me.qcmbSubj4.GrowOnGotFocus = False
        Me.qcmbSubj4.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.BothIfAllowed
        Me.qcmbSubj4.HasAssociateLabel = False
        Me.qcmbSubj4.IsMasterFile = False
        Me.qcmbSubj4.Location = New System.Drawing.Point(197, 437)
        Me.qcmbSubj4.Name = "qcmbSubj4"
        Me.qcmbSubj4.Size = New System.Drawing.Size(382, 21)
        Me.qcmbSubj4.TabIndex = 19
        '
        'qcmbSubj3
        '
        Me.qcmbSubj3.AssociateLabel = Nothing
        Me.qcmbSubj3.AssociateLabelAutoSize = False
        Me.qcmbSubj3.AssociateLabelHighlightOnFocus = False
        Me.qcmbSubj3.AssociateLabelPadding = 0
        Me.qcmbSubj3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbSubj3.AssociateLabelText = Nothing
        Me.qcmbSubj3.BackColor = System.Drawing.Color.White
        Me.qcmbSubj3.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSubj3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSubj3.Editable = True
        Me.qcmbSubj3.FormattingEnabled = True
        Me.qcmbSubj3.GrowOnGotFocus = False
        Me.qcmbSubj3.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.BothIfAllowed
        Me.qcmbSubj3.HasAssociateLabel = False
        Me.qcmbSubj3.IsMasterFile = False
        Me.qcmbSubj3.Location = New System.Drawing.Point(197, 410)
        Me.qcmbSubj3.Name = "qcmbSubj3"
        Me.qcmbSubj3.Size = New System.Drawing.Size(382, 21)
        Me.qcmbSubj3.TabIndex = 18
        '
        'qcmbSubj2
        '
        Me.qcmbSubj2.AssociateLabel = Nothing
        Me.qcmbSubj2.AssociateLabelAutoSize = False
        Me.qcmbSubj2.AssociateLabelHighlightOnFocus = False
        Me.qcmbSubj2.AssociateLabelPadding = 0
        Me.qcmbSubj2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbSubj2.AssociateLabelText = Nothing
        Me.qcmbSubj2.BackColor = System.Drawing.Color.White
        Me.qcmbSubj2.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSubj2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSubj2.Editable = True
        Me.qcmbSubj2.FormattingEnabled = True
        Me.qcmbSubj2.GrowOnGotFocus = False
        Me.qcmbSubj2.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.BothIfAllowed
        Me.qcmbSubj2.HasAssociateLabel = False
        Me.qcmbSubj2.IsMasterFile = False
        Me.qcmbSubj2.Location = New System.Drawing.Point(197, 383)
        Me.qcmbSubj2.Name = "qcmbSubj2"
        Me.qcmbSubj2.Size = New System.Drawing.Size(382, 21)
        Me.qcmbSubj2.TabIndex = 17
        '
        'qcmbSubj1
        '
        Me.qcmbSubj1.AssociateLabel = Nothing
        Me.qcmbSubj1.AssociateLabelAutoSize = False
        Me.qcmbSubj1.AssociateLabelHighlightOnFocus = False
        Me.qcmbSubj1.AssociateLabelPadding = 0
        Me.qcmbSubj1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbSubj1.AssociateLabelText = Nothing
        Me.qcmbSubj1.BackColor = System.Drawing.Color.White
        Me.qcmbSubj1.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSubj1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSubj1.Editable = True
        Me.qcmbSubj1.FormattingEnabled = True
        Me.qcmbSubj1.GrowOnGotFocus = False
        Me.qcmbSubj1.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.BothIfAllowed
        Me.qcmbSubj1.HasAssociateLabel = False
        Me.qcmbSubj1.IsMasterFile = False
        Me.qcmbSubj1.Location = New System.Drawing.Point(197, 356)
        Me.qcmbSubj1.Name = "qcmbSubj1"
        Me.qcmbSubj1.Size = New System.Drawing.Size(382, 21)
        Me.qcmbSubj1.TabIndex = 16
        '
        'Subjectivity
        '
        Me.Subjectivity.AutoSize = True
        Me.Subjectivity.BorderColor = System.Drawing.Color.Blue
        Me.Subjectivity.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.Subjectivity.BorderWidth = 1.3!
        Me.Subjectivity.Location = New System.Drawing.Point(127, 359)
        Me.Subjectivity.Name = "Subjectivity"
        Me.Subjectivity.OnFocusForeColor = System.Drawing.Color.Blue
        Me.Subjectivity.Size = New System.Drawing.Size(64, 13)
        Me.Subjectivity.TabIndex = 330
        Me.Subjectivity.Text = "Subjectivity:"
        Me.Subjectivity.WillDrawBorder = True
        '
        'TeltanorLabel4
        '
        Me.TeltanorLabel4.AutoSize = True
        Me.TeltanorLabel4.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel4.BorderWidth = 1.3!
        Me.TeltanorLabel4.Location = New System.Drawing.Point(71, 247)
        Me.TeltanorLabel4.Name = "TeltanorLabel4"
        Me.TeltanorLabel4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.Size = New System.Drawing.Size(118, 13)
        Me.TeltanorLabel4.TabIndex = 321
        Me.TeltanorLabel4.Text = "Employer Dollar Range:"
        Me.TeltanorLabel4.WillDrawBorder = True
        '
        'TeltanorLabel5
        '
        Me.TeltanorLabel5.AutoSize = True
        Me.TeltanorLabel5.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel5.BorderWidth = 1.3!
        Me.TeltanorLabel5.Location = New System.Drawing.Point(303, 247)
        Me.TeltanorLabel5.Name = "TeltanorLabel5"
        Me.TeltanorLabel5.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel5.TabIndex = 320
        Me.TeltanorLabel5.Text = "-"
        Me.TeltanorLabel5.WillDrawBorder = True
        '
        'qtxtEmployerAmtTo
        '
        Me.qtxtEmployerAmtTo.AllowNegativeNumbers = False
        Me.qtxtEmployerAmtTo.AssociateLabel = Nothing
        Me.qtxtEmployerAmtTo.AssociateLabelAutoSize = False
        Me.qtxtEmployerAmtTo.AssociateLabelHighlightOnFocus = False
        Me.qtxtEmployerAmtTo.AssociateLabelPadding = 0
        Me.qtxtEmployerAmtTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtEmployerAmtTo.AssociateLabelText = Nothing
        Me.qtxtEmployerAmtTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEmployerAmtTo.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEmployerAmtTo.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtEmployerAmtTo.ChangeBackColorOnFocus = True
        Me.qtxtEmployerAmtTo.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtEmployerAmtTo.Editable = True
        Me.qtxtEmployerAmtTo.EnforceLowerCase = False
        Me.qtxtEmployerAmtTo.EnforceNormalCase = False
        Me.qtxtEmployerAmtTo.EnforceUpperCase = False
        Me.qtxtEmployerAmtTo.HasAssociateLabel = False
        Me.qtxtEmployerAmtTo.Location = New System.Drawing.Point(319, 244)
        Me.qtxtEmployerAmtTo.MaxLength = 8
        Me.qtxtEmployerAmtTo.MoneyPrecision = CType(2, Short)
        Me.qtxtEmployerAmtTo.Name = "qtxtEmployerAmtTo"
        Me.qtxtEmployerAmtTo.Size = New System.Drawing.Size(94, 20)
        Me.qtxtEmployerAmtTo.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtEmployerAmtTo.StripTabsFromClipboardText = True
        Me.qtxtEmployerAmtTo.TabIndex = 11
        '
        'qtxtEmployerAmtFrom
        '
        Me.qtxtEmployerAmtFrom.AllowNegativeNumbers = False
        Me.qtxtEmployerAmtFrom.AssociateLabel = Nothing
        Me.qtxtEmployerAmtFrom.AssociateLabelAutoSize = False
        Me.qtxtEmployerAmtFrom.AssociateLabelHighlightOnFocus = False
        Me.qtxtEmployerAmtFrom.AssociateLabelPadding = 0
        Me.qtxtEmployerAmtFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtEmployerAmtFrom.AssociateLabelText = Nothing
        Me.qtxtEmployerAmtFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEmployerAmtFrom.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEmployerAmtFrom.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtEmployerAmtFrom.ChangeBackColorOnFocus = True
        Me.qtxtEmployerAmtFrom.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtEmployerAmtFrom.Editable = True
        Me.qtxtEmployerAmtFrom.EnforceLowerCase = False
        Me.qtxtEmployerAmtFrom.EnforceNormalCase = False
        Me.qtxtEmployerAmtFrom.EnforceUpperCase = False
        Me.qtxtEmployerAmtFrom.HasAssociateLabel = False
        Me.qtxtEmployerAmtFrom.Location = New System.Drawing.Point(197, 244)
        Me.qtxtEmployerAmtFrom.MaxLength = 8
        Me.qtxtEmployerAmtFrom.MoneyPrecision = CType(2, Short)
        Me.qtxtEmployerAmtFrom.Name = "qtxtEmployerAmtFrom"
        Me.qtxtEmployerAmtFrom.Size = New System.Drawing.Size(98, 20)
        Me.qtxtEmployerAmtFrom.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtEmployerAmtFrom.StripTabsFromClipboardText = True
        Me.qtxtEmployerAmtFrom.TabIndex = 10
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = True
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = 1.3!
        Me.TeltanorLabel2.Location = New System.Drawing.Point(68, 221)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(121, 13)
        Me.TeltanorLabel2.TabIndex = 319
        Me.TeltanorLabel2.Text = "Employee Dollar Range:"
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(303, 221)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel1.TabIndex = 318
        Me.TeltanorLabel1.Text = "-"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'qtxtEmployeeAmtTo
        '
        Me.qtxtEmployeeAmtTo.AllowNegativeNumbers = False
        Me.qtxtEmployeeAmtTo.AssociateLabel = Nothing
        Me.qtxtEmployeeAmtTo.AssociateLabelAutoSize = False
        Me.qtxtEmployeeAmtTo.AssociateLabelHighlightOnFocus = False
        Me.qtxtEmployeeAmtTo.AssociateLabelPadding = 0
        Me.qtxtEmployeeAmtTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtEmployeeAmtTo.AssociateLabelText = Nothing
        Me.qtxtEmployeeAmtTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEmployeeAmtTo.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEmployeeAmtTo.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtEmployeeAmtTo.ChangeBackColorOnFocus = True
        Me.qtxtEmployeeAmtTo.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtEmployeeAmtTo.Editable = True
        Me.qtxtEmployeeAmtTo.EnforceLowerCase = False
        Me.qtxtEmployeeAmtTo.EnforceNormalCase = False
        Me.qtxtEmployeeAmtTo.EnforceUpperCase = False
        Me.qtxtEmployeeAmtTo.HasAssociateLabel = False
        Me.qtxtEmployeeAmtTo.Location = New System.Drawing.Point(319, 218)
        Me.qtxtEmployeeAmtTo.MaxLength = 8
        Me.qtxtEmployeeAmtTo.MoneyPrecision = CType(2, Short)
        Me.qtxtEmployeeAmtTo.Name = "qtxtEmployeeAmtTo"
        Me.qtxtEmployeeAmtTo.Size = New System.Drawing.Size(94, 20)
        Me.qtxtEmployeeAmtTo.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtEmployeeAmtTo.StripTabsFromClipboardText = True
        Me.qtxtEmployeeAmtTo.TabIndex = 9
        '
        'qtxtEmployeeAmtFrom
        '
        Me.qtxtEmployeeAmtFrom.AllowNegativeNumbers = False
        Me.qtxtEmployeeAmtFrom.AssociateLabel = Nothing
        Me.qtxtEmployeeAmtFrom.AssociateLabelAutoSize = False
        Me.qtxtEmployeeAmtFrom.AssociateLabelHighlightOnFocus = False
        Me.qtxtEmployeeAmtFrom.AssociateLabelPadding = 0
        Me.qtxtEmployeeAmtFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtEmployeeAmtFrom.AssociateLabelText = Nothing
        Me.qtxtEmployeeAmtFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEmployeeAmtFrom.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtEmployeeAmtFrom.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtEmployeeAmtFrom.ChangeBackColorOnFocus = True
        Me.qtxtEmployeeAmtFrom.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtEmployeeAmtFrom.Editable = True
        Me.qtxtEmployeeAmtFrom.EnforceLowerCase = False
        Me.qtxtEmployeeAmtFrom.EnforceNormalCase = False
        Me.qtxtEmployeeAmtFrom.EnforceUpperCase = False
        Me.qtxtEmployeeAmtFrom.HasAssociateLabel = False
        Me.qtxtEmployeeAmtFrom.Location = New System.Drawing.Point(197, 218)
        Me.qtxtEmployeeAmtFrom.MaxLength = 8
        Me.qtxtEmployeeAmtFrom.MoneyPrecision = CType(2, Short)
        Me.qtxtEmployeeAmtFrom.Name = "qtxtEmployeeAmtFrom"
        Me.qtxtEmployeeAmtFrom.Size = New System.Drawing.Size(98, 20)
        Me.qtxtEmployeeAmtFrom.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtEmployeeAmtFrom.StripTabsFromClipboardText = True
        Me.qtxtEmployeeAmtFrom.TabIndex = 8
        '
        'TeltanorLabel10
        '
        Me.TeltanorLabel10.AutoSize = True
        Me.TeltanorLabel10.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel10.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel10.BorderWidth = 1.3!
        Me.TeltanorLabel10.Location = New System.Drawing.Point(80, 166)
        Me.TeltanorLabel10.Name = "TeltanorLabel10"
        Me.TeltanorLabel10.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel10.Size = New System.Drawing.Size(113, 13)
        Me.TeltanorLabel10.TabIndex = 317
        Me.TeltanorLabel10.Text = "Compare payrolls paid:"
        Me.TeltanorLabel10.WillDrawBorder = True
        '
        'TeltanorLabel9
        '
        Me.TeltanorLabel9.AutoSize = True
        Me.TeltanorLabel9.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel9.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel9.BorderWidth = 1.3!
        Me.TeltanorLabel9.Location = New System.Drawing.Point(303, 166)
        Me.TeltanorLabel9.Name = "TeltanorLabel9"
        Me.TeltanorLabel9.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel9.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel9.TabIndex = 316
        Me.TeltanorLabel9.Text = "-"
        Me.TeltanorLabel9.WillDrawBorder = True
        '
        'TeltanorLabel6
        '
        Me.TeltanorLabel6.AutoSize = True
        Me.TeltanorLabel6.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel6.BorderWidth = 1.3!
        Me.TeltanorLabel6.Location = New System.Drawing.Point(47, 125)
        Me.TeltanorLabel6.Name = "TeltanorLabel6"
        Me.TeltanorLabel6.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.Size = New System.Drawing.Size(144, 13)
        Me.TeltanorLabel6.TabIndex = 315
        Me.TeltanorLabel6.Text = "Exclude Cancelled Warrants:"
        Me.TeltanorLabel6.WillDrawBorder = True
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
        Me.qcmbCancelledWarr.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbCancelledWarr.HasAssociateLabel = False
        Me.qcmbCancelledWarr.IsMasterFile = False
        Me.qcmbCancelledWarr.Location = New System.Drawing.Point(197, 122)
        Me.qcmbCancelledWarr.Name = "qcmbCancelledWarr"
        Me.qcmbCancelledWarr.Size = New System.Drawing.Size(60, 21)
        Me.qcmbCancelledWarr.TabIndex = 3
        '
        'TeltanorLabel26
        '
        Me.TeltanorLabel26.AutoSize = True
        Me.TeltanorLabel26.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel26.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel26.BorderWidth = 1.3!
        Me.TeltanorLabel26.Location = New System.Drawing.Point(92, 98)
        Me.TeltanorLabel26.Name = "TeltanorLabel26"
        Me.TeltanorLabel26.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel26.Size = New System.Drawing.Size(101, 13)
        Me.TeltanorLabel26.TabIndex = 314
        Me.TeltanorLabel26.Text = "Include Terminated:"
        Me.TeltanorLabel26.WillDrawBorder = True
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
        Me.qcmbDistrict.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.BothIfAllowed
        Me.qcmbDistrict.HasAssociateLabel = False
        Me.qcmbDistrict.IsMasterFile = False
        Me.qcmbDistrict.Location = New System.Drawing.Point(197, 68)
        Me.qcmbDistrict.Name = "qcmbDistrict"
        Me.qcmbDistrict.Size = New System.Drawing.Size(241, 21)
        Me.qcmbDistrict.Sorted = True
        Me.qcmbDistrict.TabIndex = 1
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
        Me.qcmbInclTerminated.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbInclTerminated.HasAssociateLabel = False
        Me.qcmbInclTerminated.IsMasterFile = False
        Me.qcmbInclTerminated.Location = New System.Drawing.Point(197, 95)
        Me.qcmbInclTerminated.Name = "qcmbInclTerminated"
        Me.qcmbInclTerminated.Size = New System.Drawing.Size(60, 21)
        Me.qcmbInclTerminated.TabIndex = 2
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.AutoSize = True
        Me.TeltanorLabel3.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel3.BorderWidth = 1.3!
        Me.TeltanorLabel3.Location = New System.Drawing.Point(131, 72)
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.Size = New System.Drawing.Size(60, 13)
        Me.TeltanorLabel3.TabIndex = 313
        Me.TeltanorLabel3.Text = "For District:"
        Me.TeltanorLabel3.WillDrawBorder = True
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
        Me.qtxtBxRpTitle.Location = New System.Drawing.Point(197, 42)
        Me.qtxtBxRpTitle.MaxLength = 30
        Me.qtxtBxRpTitle.MoneyPrecision = CType(2, Short)
        Me.qtxtBxRpTitle.Name = "qtxtBxRpTitle"
        Me.qtxtBxRpTitle.Size = New System.Drawing.Size(348, 20)
        Me.qtxtBxRpTitle.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxRpTitle.StripTabsFromClipboardText = True
        Me.qtxtBxRpTitle.TabIndex = 0
        '
        'TeltanorLabel22
        '
        Me.TeltanorLabel22.AutoSize = True
        Me.TeltanorLabel22.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel22.BorderWidth = 1.3!
        Me.TeltanorLabel22.Location = New System.Drawing.Point(129, 45)
        Me.TeltanorLabel22.Name = "TeltanorLabel22"
        Me.TeltanorLabel22.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.Size = New System.Drawing.Size(65, 13)
        Me.TeltanorLabel22.TabIndex = 312
        Me.TeltanorLabel22.Text = "Report Title:"
        Me.TeltanorLabel22.WillDrawBorder = True
        '
        'dtpCompDate1From
        '
        Me.dtpCompDate1From.AssociateLabel = Nothing
        Me.dtpCompDate1From.AssociateLabelAutoSize = False
        Me.dtpCompDate1From.AssociateLabelHighlightOnFocus = False
        Me.dtpCompDate1From.AssociateLabelPadding = 0
        Me.dtpCompDate1From.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.dtpCompDate1From.AssociateLabelText = Nothing
        Me.dtpCompDate1From.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.dtpCompDate1From.ChangeBackColorOnFocus = True
        Me.dtpCompDate1From.CustomFormat = "MM/dd/yyyy"
        Me.dtpCompDate1From.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.ZeroDate
        Me.dtpCompDate1From.DateOnScreen = New Date(2007, 4, 6, 0, 0, 0, 0)
        Me.dtpCompDate1From.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.MMddyyyy
        Me.dtpCompDate1From.Editable = True
        Me.dtpCompDate1From.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpCompDate1From.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpCompDate1From.HasAssociateLabel = False
        Me.dtpCompDate1From.Location = New System.Drawing.Point(197, 164)
        Me.dtpCompDate1From.Name = "dtpCompDate1From"
        Me.dtpCompDate1From.Size = New System.Drawing.Size(97, 21)
        Me.dtpCompDate1From.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.ComboBox
        Me.dtpCompDate1From.TabIndex = 4
        Me.dtpCompDate1From.TabStop = False
        Me.dtpCompDate1From.Tag = "HIREDT  "
        Me.dtpCompDate1From.Value = New Date(2007, 4, 6, 0, 0, 0, 0)
        '
        'dtpCompDate1To
        '
        Me.dtpCompDate1To.AssociateLabel = Nothing
        Me.dtpCompDate1To.AssociateLabelAutoSize = False
        Me.dtpCompDate1To.AssociateLabelHighlightOnFocus = False
        Me.dtpCompDate1To.AssociateLabelPadding = 0
        Me.dtpCompDate1To.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.dtpCompDate1To.AssociateLabelText = Nothing
        Me.dtpCompDate1To.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.dtpCompDate1To.ChangeBackColorOnFocus = True
        Me.dtpCompDate1To.CustomFormat = "MM/dd/yyyy"
        Me.dtpCompDate1To.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.ZeroDate
        Me.dtpCompDate1To.DateOnScreen = New Date(2007, 4, 6, 0, 0, 0, 0)
        Me.dtpCompDate1To.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.MMddyyyy
        Me.dtpCompDate1To.Editable = True
        Me.dtpCompDate1To.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpCompDate1To.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpCompDate1To.HasAssociateLabel = False
        Me.dtpCompDate1To.Location = New System.Drawing.Point(319, 164)
        Me.dtpCompDate1To.Name = "dtpCompDate1To"
        Me.dtpCompDate1To.Size = New System.Drawing.Size(97, 21)
        Me.dtpCompDate1To.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.ComboBox
        Me.dtpCompDate1To.TabIndex = 5
        Me.dtpCompDate1To.TabStop = False
        Me.dtpCompDate1To.Tag = "HIREDT  "
        Me.dtpCompDate1To.Value = New Date(2007, 4, 6, 0, 0, 0, 0)
        '
        'dtpCompDate2To
        '
        Me.dtpCompDate2To.AssociateLabel = Nothing
        Me.dtpCompDate2To.AssociateLabelAutoSize = False
        Me.dtpCompDate2To.AssociateLabelHighlightOnFocus = False
        Me.dtpCompDate2To.AssociateLabelPadding = 0
        Me.dtpCompDate2To.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.dtpCompDate2To.AssociateLabelText = Nothing
        Me.dtpCompDate2To.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.dtpCompDate2To.ChangeBackColorOnFocus = True
        Me.dtpCompDate2To.CustomFormat = "MM/dd/yyyy"
        Me.dtpCompDate2To.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.ZeroDate
        Me.dtpCompDate2To.DateOnScreen = New Date(2007, 4, 6, 0, 0, 0, 0)
        Me.dtpCompDate2To.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.MMddyyyy
        Me.dtpCompDate2To.Editable = True
        Me.dtpCompDate2To.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpCompDate2To.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpCompDate2To.HasAssociateLabel = False
        Me.dtpCompDate2To.Location = New System.Drawing.Point(319, 191)
        Me.dtpCompDate2To.Name = "dtpCompDate2To"
        Me.dtpCompDate2To.Size = New System.Drawing.Size(97, 21)
        Me.dtpCompDate2To.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.ComboBox
        Me.dtpCompDate2To.TabIndex = 7
        Me.dtpCompDate2To.TabStop = False
        Me.dtpCompDate2To.Tag = "HIREDT  "
        Me.dtpCompDate2To.Value = New Date(2007, 4, 6, 0, 0, 0, 0)
        '
        'dtpCompDate2From
        '
        Me.dtpCompDate2From.AssociateLabel = Nothing
        Me.dtpCompDate2From.AssociateLabelAutoSize = False
        Me.dtpCompDate2From.AssociateLabelHighlightOnFocus = False
        Me.dtpCompDate2From.AssociateLabelPadding = 0
        Me.dtpCompDate2From.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.dtpCompDate2From.AssociateLabelText = Nothing
        Me.dtpCompDate2From.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.dtpCompDate2From.ChangeBackColorOnFocus = True
        Me.dtpCompDate2From.CustomFormat = "MM/dd/yyyy"
        Me.dtpCompDate2From.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.ZeroDate
        Me.dtpCompDate2From.DateOnScreen = New Date(2007, 4, 6, 0, 0, 0, 0)
        Me.dtpCompDate2From.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.MMddyyyy
        Me.dtpCompDate2From.Editable = True
        Me.dtpCompDate2From.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpCompDate2From.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpCompDate2From.HasAssociateLabel = False
        Me.dtpCompDate2From.Location = New System.Drawing.Point(197, 191)
        Me.dtpCompDate2From.Name = "dtpCompDate2From"
        Me.dtpCompDate2From.Size = New System.Drawing.Size(97, 21)
        Me.dtpCompDate2From.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.ComboBox
        Me.dtpCompDate2From.TabIndex = 6
        Me.dtpCompDate2From.TabStop = False
        Me.dtpCompDate2From.Tag = "HIREDT  "
        Me.dtpCompDate2From.Value = New Date(2007, 4, 6, 0, 0, 0, 0)
        '
        'TeltanorLabel14
        '
        Me.TeltanorLabel14.AutoSize = True
        Me.TeltanorLabel14.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel14.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel14.BorderWidth = 1.3!
        Me.TeltanorLabel14.Location = New System.Drawing.Point(303, 193)
        Me.TeltanorLabel14.Name = "TeltanorLabel14"
        Me.TeltanorLabel14.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel14.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel14.TabIndex = 338
        Me.TeltanorLabel14.Text = "-"
        Me.TeltanorLabel14.WillDrawBorder = True
        '
        'TeltanorLabel7
        '
        Me.TeltanorLabel7.AutoSize = True
        Me.TeltanorLabel7.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel7.BorderWidth = 1.3!
        Me.TeltanorLabel7.Location = New System.Drawing.Point(227, 148)
        Me.TeltanorLabel7.Name = "TeltanorLabel7"
        Me.TeltanorLabel7.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.Size = New System.Drawing.Size(30, 13)
        Me.TeltanorLabel7.TabIndex = 339
        Me.TeltanorLabel7.Text = "From"
        Me.TeltanorLabel7.WillDrawBorder = True
        '
        'TeltanorLabel8
        '
        Me.TeltanorLabel8.AutoSize = True
        Me.TeltanorLabel8.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel8.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel8.BorderWidth = 1.3!
        Me.TeltanorLabel8.Location = New System.Drawing.Point(353, 148)
        Me.TeltanorLabel8.Name = "TeltanorLabel8"
        Me.TeltanorLabel8.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel8.Size = New System.Drawing.Size(20, 13)
        Me.TeltanorLabel8.TabIndex = 340
        Me.TeltanorLabel8.Text = "To"
        Me.TeltanorLabel8.WillDrawBorder = True
        '
        'TeltanorLabel11
        '
        Me.TeltanorLabel11.AutoSize = True
        Me.TeltanorLabel11.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel11.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel11.BorderWidth = 1.3!
        Me.TeltanorLabel11.Location = New System.Drawing.Point(101, 195)
        Me.TeltanorLabel11.Name = "TeltanorLabel11"
        Me.TeltanorLabel11.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel11.Size = New System.Drawing.Size(93, 13)
        Me.TeltanorLabel11.TabIndex = 341
        Me.TeltanorLabel11.Text = "With payrolls paid:"
        Me.TeltanorLabel11.WillDrawBorder = True
        '
        'UcMFVolDed2
        '
        Me.UcMFVolDed2.Count = 2
        Me.UcMFVolDed2.lblEmp = "Voluntary Deductions Range"
        Me.UcMFVolDed2.Location = New System.Drawing.Point(18, 522)
        Me.UcMFVolDed2.Name = "UcMFVolDed2"
        Me.UcMFVolDed2.Range = True
        Me.UcMFVolDed2.Size = New System.Drawing.Size(550, 26)
        Me.UcMFVolDed2.TabIndex = 21
        '
        'UcMFVolDed1
        '
        Me.UcMFVolDed1.Count = 20
        Me.UcMFVolDed1.lblEmp = "Voluntary Deductions:"
        Me.UcMFVolDed1.Location = New System.Drawing.Point(50, 464)
        Me.UcMFVolDed1.Name = "UcMFVolDed1"
        Me.UcMFVolDed1.Range = False
        Me.UcMFVolDed1.Size = New System.Drawing.Size(499, 52)
        Me.UcMFVolDed1.TabIndex = 20
        '
        'UcMFPayCode1
        '
        Me.UcMFPayCode1.Count = 5
        Me.UcMFPayCode1.Location = New System.Drawing.Point(356, 269)
        Me.UcMFPayCode1.Name = "UcMFPayCode1"
        Me.UcMFPayCode1.Size = New System.Drawing.Size(257, 26)
        Me.UcMFPayCode1.TabIndex = 13
        '
        'UcMFWorkLocation1
        '
        Me.UcMFWorkLocation1.Count = 1
        Me.UcMFWorkLocation1.lblEmp = "Pay location :"
        Me.UcMFWorkLocation1.Location = New System.Drawing.Point(79, 269)
        Me.UcMFWorkLocation1.Name = "UcMFWorkLocation1"
        Me.UcMFWorkLocation1.Size = New System.Drawing.Size(149, 26)
        Me.UcMFWorkLocation1.TabIndex = 12
        '
        'UcMFBargainingUnit1
        '
        Me.UcMFBargainingUnit1.Count = 5
        Me.UcMFBargainingUnit1.Location = New System.Drawing.Point(79, 299)
        Me.UcMFBargainingUnit1.Name = "UcMFBargainingUnit1"
        Me.UcMFBargainingUnit1.Size = New System.Drawing.Size(259, 26)
        Me.UcMFBargainingUnit1.TabIndex = 14
        '
        'UcMFPaySchedules1
        '
        Me.UcMFPaySchedules1.Count = 5
        Me.UcMFPaySchedules1.Location = New System.Drawing.Point(79, 328)
        Me.UcMFPaySchedules1.Name = "UcMFPaySchedules1"
        Me.UcMFPaySchedules1.Size = New System.Drawing.Size(523, 28)
        Me.UcMFPaySchedules1.TabIndex = 15
        '
        'ucDED622
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TeltanorLabel11)
        Me.Controls.Add(Me.TeltanorLabel8)
        Me.Controls.Add(Me.TeltanorLabel7)
        Me.Controls.Add(Me.UcMFVolDed2)
        Me.Controls.Add(Me.UcMFVolDed1)
        Me.Controls.Add(Me.UcMFPayCode1)
        Me.Controls.Add(Me.UcMFWorkLocation1)
        Me.Controls.Add(Me.UcMFBargainingUnit1)
        Me.Controls.Add(Me.UcMFPaySchedules1)
        Me.Controls.Add(Me.dtpCompDate2To)
        Me.Controls.Add(Me.dtpCompDate2From)
        Me.Controls.Add(Me.TeltanorLabel14)
        Me.Controls.Add(Me.dtpCompDate1To)
        Me.Controls.Add(Me.dtpCompDate1From)
        Me.Controls.Add(Me.qcmbSubj4)
        Me.Controls.Add(Me.qcmbSubj3)
        Me.Controls.Add(Me.qcmbSubj2)
        Me.Controls.Add(Me.qcmbSubj1)
        Me.Controls.Add(Me.Subjectivity)
        Me.Controls.Add(Me.TeltanorLabel4)
        Me.Controls.Add(Me.TeltanorLabel5)
        Me.Controls.Add(Me.qtxtEmployerAmtTo)
        Me.Controls.Add(Me.qtxtEmployerAmtFrom)
        Me.Controls.Add(Me.TeltanorLabel2)
        Me.Controls.Add(Me.TeltanorLabel1)
        Me.Controls.Add(Me.qtxtEmployeeAmtTo)
        Me.Controls.Add(Me.qtxtEmployeeAmtFrom)
        Me.Controls.Add(Me.TeltanorLabel10)
        Me.Controls.Add(Me.TeltanorLabel9)
        Me.Controls.Add(Me.TeltanorLabel6)
        Me.Controls.Add(Me.qcmbCancelledWarr)
        Me.Controls.Add(Me.TeltanorLabel26)
        Me.Controls.Add(Me.qcmbDistrict)
        Me.Controls.Add(Me.qcmbInclTerminated)
        Me.Controls.Add(Me.TeltanorLabel3)
        Me.Controls.Add(Me.qtxtBxRpTitle)
        Me.Controls.Add(Me.TeltanorLabel22)
        Me.Name = "ucDED622"
        Me.Size = New System.Drawing.Size(713, 582)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents qcmbSubj4 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbSubj3 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbSubj2 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbSubj1 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents Subjectivity As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel4 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel5 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtEmployerAmtTo As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtEmployerAmtFrom As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtEmployeeAmtTo As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtEmployeeAmtFrom As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel10 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel9 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel6 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbCancelledWarr As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel26 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbDistrict As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbInclTerminated As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel3 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtBxRpTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel22 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents dtpCompDate1From As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents dtpCompDate1To As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents dtpCompDate2To As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents dtpCompDate2From As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorLabel14 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents UcMFPaySchedules1 As ucMFPaySchedules
    Friend WithEvents UcMFBargainingUnit1 As ucMFBargainingUnit
    Friend WithEvents UcMFWorkLocation1 As ucMFWorkLocation
    Friend WithEvents UcMFPayCode1 As ucMFPayCode
    Friend WithEvents UcMFVolDed1 As ucMFVolDed
    Friend WithEvents UcMFVolDed2 As ucMFVolDed
    Friend WithEvents TeltanorLabel7 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel8 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel11 As TELTANORSystem.GUI.Controls.TELTANORLabel

End Class
