<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPPTERM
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
        Me.CboTermCode = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.TeltanorLabel34 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TxtReportTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qlblRepTitle3 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.CboUpdate = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qlblPayDate = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.DtpActivityDate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.DtpTermDate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
        Me.UcMFEmpType1 = New RalviDor.ucMFEmpType
        Me.SuspendLayout()
        '
        'CboTermCode
        '
        Me.CboTermCode.AssociateLabel = Nothing
        Me.CboTermCode.AssociateLabelAutoSize = False
        Me.CboTermCode.AssociateLabelHighlightOnFocus = False
        Me.CboTermCode.AssociateLabelPadding = 0
        Me.CboTermCode.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLabelLeft
        Me.CboTermCode.AssociateLabelText = Nothing
        Me.CboTermCode.BackColor = System.Drawing.Color.White
        Me.CboTermCode.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.CboTermCode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboTermCode.Editable = True
        Me.CboTermCode.FormattingEnabled = True
        Me.CboTermCode.GrowOnGotFocus = False
        Me.CboTermCode.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.Both
        Me.CboTermCode.HasAssociateLabel = False
        Me.CboTermCode.IsMasterFile = False
        Me.CboTermCode.Location = New System.Drawing.Point(232, 110)
        Me.CboTermCode.Name = "CboTermCode"
        Me.CboTermCode.Size = New System.Drawing.Size(193, 21)
        Me.CboTermCode.TabIndex = 3
        '
        'TeltanorLabel34
        '
        Me.TeltanorLabel34.AutoSize = True
        Me.TeltanorLabel34.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel34.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel34.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel34.Location = New System.Drawing.Point(133, 113)
        Me.TeltanorLabel34.Name = "TeltanorLabel34"
        Me.TeltanorLabel34.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel34.Size = New System.Drawing.Size(93, 13)
        Me.TeltanorLabel34.TabIndex = 213
        Me.TeltanorLabel34.Text = "Termination Code:"
        Me.TeltanorLabel34.WillDrawBorder = True
        '
        'TxtReportTitle
        '
        Me.TxtReportTitle.AllowNegativeNumbers = False
        Me.TxtReportTitle.AssociateLabel = Nothing
        Me.TxtReportTitle.AssociateLabelAutoSize = False
        Me.TxtReportTitle.AssociateLabelHighlightOnFocus = False
        Me.TxtReportTitle.AssociateLabelPadding = 0
        Me.TxtReportTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLabelLeft
        Me.TxtReportTitle.AssociateLabelText = Nothing
        Me.TxtReportTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtReportTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TxtReportTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.TxtReportTitle.ChangeBackColorOnFocus = True
        Me.TxtReportTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.TxtReportTitle.Editable = True
        Me.TxtReportTitle.EnforceLowerCase = False
        Me.TxtReportTitle.EnforceNormalCase = False
        Me.TxtReportTitle.EnforceUpperCase = False
        Me.TxtReportTitle.HasAssociateLabel = False
        Me.TxtReportTitle.Location = New System.Drawing.Point(232, 32)
        Me.TxtReportTitle.MaxLength = 30
        Me.TxtReportTitle.MoneyPrecision = 2
        Me.TxtReportTitle.Name = "TxtReportTitle"
        Me.TxtReportTitle.Size = New System.Drawing.Size(332, 20)
        Me.TxtReportTitle.StripTabsAndNewlinesFromClipboardText = False
        Me.TxtReportTitle.StripTabsFromClipboardText = True
        Me.TxtReportTitle.TabIndex = 0
        '
        'qlblRepTitle3
        '
        Me.qlblRepTitle3.AutoSize = True
        Me.qlblRepTitle3.BorderColor = System.Drawing.Color.Blue
        Me.qlblRepTitle3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblRepTitle3.BorderWidth = CType(1.3!, Single)
        Me.qlblRepTitle3.Location = New System.Drawing.Point(164, 35)
        Me.qlblRepTitle3.Name = "qlblRepTitle3"
        Me.qlblRepTitle3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblRepTitle3.Size = New System.Drawing.Size(62, 13)
        Me.qlblRepTitle3.TabIndex = 212
        Me.qlblRepTitle3.Text = "Report Title"
        Me.qlblRepTitle3.WillDrawBorder = True
        '
        'CboUpdate
        '
        Me.CboUpdate.AssociateLabel = Nothing
        Me.CboUpdate.AssociateLabelAutoSize = False
        Me.CboUpdate.AssociateLabelHighlightOnFocus = False
        Me.CboUpdate.AssociateLabelPadding = 0
        Me.CboUpdate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLabelLeft
        Me.CboUpdate.AssociateLabelText = Nothing
        Me.CboUpdate.BackColor = System.Drawing.Color.White
        Me.CboUpdate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.CboUpdate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboUpdate.Editable = True
        Me.CboUpdate.FormattingEnabled = True
        Me.CboUpdate.GrowOnGotFocus = False
        Me.CboUpdate.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.Both
        Me.CboUpdate.HasAssociateLabel = False
        Me.CboUpdate.IsMasterFile = False
        Me.CboUpdate.Location = New System.Drawing.Point(232, 137)
        Me.CboUpdate.Name = "CboUpdate"
        Me.CboUpdate.Size = New System.Drawing.Size(193, 21)
        Me.CboUpdate.TabIndex = 4
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.AutoSize = True
        Me.TeltanorLabel3.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel3.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel3.Location = New System.Drawing.Point(89, 140)
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.Size = New System.Drawing.Size(137, 13)
        Me.TeltanorLabel3.TabIndex = 218
        Me.TeltanorLabel3.Text = "Update Employee Records:"
        Me.TeltanorLabel3.WillDrawBorder = True
        '
        'qlblPayDate
        '
        Me.qlblPayDate.AutoSize = True
        Me.qlblPayDate.BorderColor = System.Drawing.Color.Blue
        Me.qlblPayDate.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblPayDate.BorderWidth = CType(1.3!, Single)
        Me.qlblPayDate.Location = New System.Drawing.Point(64, 61)
        Me.qlblPayDate.Name = "qlblPayDate"
        Me.qlblPayDate.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblPayDate.Size = New System.Drawing.Size(162, 13)
        Me.qlblPayDate.TabIndex = 221
        Me.qlblPayDate.Text = "Search for activity after this date:"
        Me.qlblPayDate.WillDrawBorder = True
        '
        'DtpActivityDate
        '
        Me.DtpActivityDate.AssociateLabel = Nothing
        Me.DtpActivityDate.AssociateLabelAutoSize = False
        Me.DtpActivityDate.AssociateLabelHighlightOnFocus = False
        Me.DtpActivityDate.AssociateLabelPadding = 0
        Me.DtpActivityDate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLabelLeft
        Me.DtpActivityDate.AssociateLabelText = Nothing
        Me.DtpActivityDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.DtpActivityDate.ChangeBackColorOnFocus = True
        Me.DtpActivityDate.CustomFormat = "MM/dd/yyyy"
        Me.DtpActivityDate.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.Current
        Me.DtpActivityDate.DateOnScreen = New Date(2007, 6, 11, 0, 0, 0, 0)
        Me.DtpActivityDate.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.DateOnly
        Me.DtpActivityDate.Editable = True
        Me.DtpActivityDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtpActivityDate.HasAssociateLabel = False
        Me.DtpActivityDate.Location = New System.Drawing.Point(232, 58)
        Me.DtpActivityDate.Name = "DtpActivityDate"
        Me.DtpActivityDate.Size = New System.Drawing.Size(92, 20)
        Me.DtpActivityDate.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.NotMasterFile
        Me.DtpActivityDate.TabIndex = 1
        Me.DtpActivityDate.TabStop = False
        Me.DtpActivityDate.Value = New Date(2007, 6, 11, 0, 0, 0, 0)
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel1.Location = New System.Drawing.Point(330, 61)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(169, 13)
        Me.TeltanorLabel1.TabIndex = 222
        Me.TeltanorLabel1.Text = "(Defaults to today minus 6 months)"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = True
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel2.Location = New System.Drawing.Point(91, 87)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(135, 13)
        Me.TeltanorLabel2.TabIndex = 224
        Me.TeltanorLabel2.Text = "Set termination to this date:"
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'DtpTermDate
        '
        Me.DtpTermDate.AssociateLabel = Nothing
        Me.DtpTermDate.AssociateLabelAutoSize = False
        Me.DtpTermDate.AssociateLabelHighlightOnFocus = False
        Me.DtpTermDate.AssociateLabelPadding = 0
        Me.DtpTermDate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLabelLeft
        Me.DtpTermDate.AssociateLabelText = Nothing
        Me.DtpTermDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.DtpTermDate.ChangeBackColorOnFocus = True
        Me.DtpTermDate.CustomFormat = "MM/dd/yyyy"
        Me.DtpTermDate.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.Current
        Me.DtpTermDate.DateOnScreen = New Date(2007, 6, 11, 0, 0, 0, 0)
        Me.DtpTermDate.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.DateOnly
        Me.DtpTermDate.Editable = True
        Me.DtpTermDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtpTermDate.HasAssociateLabel = False
        Me.DtpTermDate.Location = New System.Drawing.Point(232, 84)
        Me.DtpTermDate.Name = "DtpTermDate"
        Me.DtpTermDate.Size = New System.Drawing.Size(92, 20)
        Me.DtpTermDate.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.NotMasterFile
        Me.DtpTermDate.TabIndex = 2
        Me.DtpTermDate.TabStop = False
        Me.DtpTermDate.Value = New Date(2007, 6, 11, 0, 0, 0, 0)
        '
        'UcMFEmpType1
        '
        Me.UcMFEmpType1.Count = 5
        Me.UcMFEmpType1.Location = New System.Drawing.Point(116, 164)
        Me.UcMFEmpType1.Name = "UcMFEmpType1"
        Me.UcMFEmpType1.Size = New System.Drawing.Size(258, 26)
        Me.UcMFEmpType1.TabIndex = 225
        '
        'ucPPTERM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.UcMFEmpType1)
        Me.Controls.Add(Me.TeltanorLabel2)
        Me.Controls.Add(Me.DtpTermDate)
        Me.Controls.Add(Me.TeltanorLabel1)
        Me.Controls.Add(Me.qlblPayDate)
        Me.Controls.Add(Me.DtpActivityDate)
        Me.Controls.Add(Me.CboTermCode)
        Me.Controls.Add(Me.TeltanorLabel34)
        Me.Controls.Add(Me.TxtReportTitle)
        Me.Controls.Add(Me.qlblRepTitle3)
        Me.Controls.Add(Me.CboUpdate)
        Me.Controls.Add(Me.TeltanorLabel3)
        Me.Name = "ucPPTERM"
        Me.Size = New System.Drawing.Size(662, 213)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CboTermCode As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel34 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TxtReportTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qlblRepTitle3 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents CboUpdate As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel3 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qlblPayDate As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents DtpActivityDate As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents DtpTermDate As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents UcMFEmpType1 As RalviDor.ucMFEmpType

End Class
