<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPPR901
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
        Me.qtxtBxRpTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel22 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.UcMFBargainingUnit1 = New RalviDor.ucMFBargainingUnit()
        Me.qcmbMode = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel34 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbSelect = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtFY = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qlblPayDate = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qdtpEffectiveDate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.SuspendLayout()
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
        Me.qtxtBxRpTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.alphanumeric
        Me.qtxtBxRpTitle.Editable = True
        Me.qtxtBxRpTitle.EnforceLowerCase = False
        Me.qtxtBxRpTitle.EnforceNormalCase = False
        Me.qtxtBxRpTitle.EnforceUpperCase = False
        Me.qtxtBxRpTitle.HasAssociateLabel = False
        Me.qtxtBxRpTitle.Location = New System.Drawing.Point(174, 73)
        Me.qtxtBxRpTitle.MaxLength = 30
        Me.qtxtBxRpTitle.MoneyPrecision = 2
        Me.qtxtBxRpTitle.Name = "qtxtBxRpTitle"
        Me.qtxtBxRpTitle.Size = New System.Drawing.Size(460, 20)
        Me.qtxtBxRpTitle.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxRpTitle.StripTabsFromClipboardText = True
        Me.qtxtBxRpTitle.TabIndex = 60
        '
        'TeltanorLabel22
        '
        Me.TeltanorLabel22.AutoSize = True
        Me.TeltanorLabel22.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel22.BorderWidth = 1.3!
        Me.TeltanorLabel22.Location = New System.Drawing.Point(103, 76)
        Me.TeltanorLabel22.Name = "TeltanorLabel22"
        Me.TeltanorLabel22.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.Size = New System.Drawing.Size(62, 13)
        Me.TeltanorLabel22.TabIndex = 61
        Me.TeltanorLabel22.Text = "Report Title"
        Me.TeltanorLabel22.WillDrawBorder = True
        '
        'UcMFBargainingUnit1
        '
        Me.UcMFBargainingUnit1.Count = 1
        Me.UcMFBargainingUnit1.Location = New System.Drawing.Point(57, 99)
        Me.UcMFBargainingUnit1.Name = "UcMFBargainingUnit1"
        Me.UcMFBargainingUnit1.Size = New System.Drawing.Size(139, 26)
        Me.UcMFBargainingUnit1.TabIndex = 318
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
        Me.qcmbMode.GrowToFit = CType((TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowOnRight Or TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.ShrinkToFit), TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs)
        Me.qcmbMode.HasAssociateLabel = False
        Me.qcmbMode.IsMasterFile = False
        Me.qcmbMode.Location = New System.Drawing.Point(174, 131)
        Me.qcmbMode.Name = "qcmbMode"
        Me.qcmbMode.Size = New System.Drawing.Size(300, 21)
        Me.qcmbMode.TabIndex = 319
        '
        'TeltanorLabel34
        '
        Me.TeltanorLabel34.AutoSize = True
        Me.TeltanorLabel34.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel34.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel34.BorderWidth = 1.3!
        Me.TeltanorLabel34.Location = New System.Drawing.Point(103, 134)
        Me.TeltanorLabel34.Name = "TeltanorLabel34"
        Me.TeltanorLabel34.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel34.Size = New System.Drawing.Size(64, 13)
        Me.TeltanorLabel34.TabIndex = 320
        Me.TeltanorLabel34.Text = "Run Option:"
        Me.TeltanorLabel34.WillDrawBorder = True
        '
        'qcmbSelect
        '
        Me.qcmbSelect.AssociateLabel = Nothing
        Me.qcmbSelect.AssociateLabelAutoSize = False
        Me.qcmbSelect.AssociateLabelHighlightOnFocus = False
        Me.qcmbSelect.AssociateLabelPadding = 0
        Me.qcmbSelect.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbSelect.AssociateLabelText = Nothing
        Me.qcmbSelect.BackColor = System.Drawing.Color.White
        Me.qcmbSelect.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSelect.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSelect.Editable = True
        Me.qcmbSelect.FormattingEnabled = True
        Me.qcmbSelect.GrowOnGotFocus = False
        Me.qcmbSelect.GrowToFit = CType((TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowOnRight Or TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.ShrinkToFit), TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs)
        Me.qcmbSelect.HasAssociateLabel = False
        Me.qcmbSelect.IsMasterFile = False
        Me.qcmbSelect.Location = New System.Drawing.Point(174, 158)
        Me.qcmbSelect.Name = "qcmbSelect"
        Me.qcmbSelect.Size = New System.Drawing.Size(300, 21)
        Me.qcmbSelect.TabIndex = 321
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(37, 161)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(128, 13)
        Me.TeltanorLabel1.TabIndex = 322
        Me.TeltanorLabel1.Text = "Select Employees Option:"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.AutoSize = True
        Me.TeltanorLabel3.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel3.BorderWidth = 1.3!
        Me.TeltanorLabel3.Location = New System.Drawing.Point(108, 188)
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.Size = New System.Drawing.Size(62, 13)
        Me.TeltanorLabel3.TabIndex = 324
        Me.TeltanorLabel3.Text = "Fiscal Year:"
        Me.TeltanorLabel3.WillDrawBorder = True
        '
        'qtxtFY
        '
        Me.qtxtFY.AllowNegativeNumbers = False
        Me.qtxtFY.AssociateLabel = Nothing
        Me.qtxtFY.AssociateLabelAutoSize = False
        Me.qtxtFY.AssociateLabelHighlightOnFocus = False
        Me.qtxtFY.AssociateLabelPadding = 0
        Me.qtxtFY.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtFY.AssociateLabelText = Nothing
        Me.qtxtFY.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFY.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFY.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFY.ChangeBackColorOnFocus = True
        Me.qtxtFY.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.wholenumber
        Me.qtxtFY.Editable = True
        Me.qtxtFY.EnforceLowerCase = False
        Me.qtxtFY.EnforceNormalCase = False
        Me.qtxtFY.EnforceUpperCase = False
        Me.qtxtFY.HasAssociateLabel = False
        Me.qtxtFY.Location = New System.Drawing.Point(174, 185)
        Me.qtxtFY.MaxLength = 2
        Me.qtxtFY.MoneyPrecision = 2
        Me.qtxtFY.Name = "qtxtFY"
        Me.qtxtFY.Size = New System.Drawing.Size(22, 20)
        Me.qtxtFY.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtFY.StripTabsFromClipboardText = True
        Me.qtxtFY.TabIndex = 323
        '
        'qlblPayDate
        '
        Me.qlblPayDate.AutoSize = True
        Me.qlblPayDate.BorderColor = System.Drawing.Color.Blue
        Me.qlblPayDate.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblPayDate.BorderWidth = 1.3!
        Me.qlblPayDate.Location = New System.Drawing.Point(87, 214)
        Me.qlblPayDate.Name = "qlblPayDate"
        Me.qlblPayDate.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblPayDate.Size = New System.Drawing.Size(78, 13)
        Me.qlblPayDate.TabIndex = 326
        Me.qlblPayDate.Text = "Effective Date:"
        Me.qlblPayDate.WillDrawBorder = True
        '
        'qdtpEffectiveDate
        '
        Me.qdtpEffectiveDate.AssociateLabel = Nothing
        Me.qdtpEffectiveDate.AssociateLabelAutoSize = False
        Me.qdtpEffectiveDate.AssociateLabelHighlightOnFocus = False
        Me.qdtpEffectiveDate.AssociateLabelPadding = 0
        Me.qdtpEffectiveDate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qdtpEffectiveDate.AssociateLabelText = Nothing
        Me.qdtpEffectiveDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdtpEffectiveDate.ChangeBackColorOnFocus = True
        Me.qdtpEffectiveDate.CustomFormat = "MM/dd/yyyy"
        Me.qdtpEffectiveDate.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.EmptyField
        Me.qdtpEffectiveDate.DateOnScreen = New Date(2007, 6, 11, 0, 0, 0, 0)
        Me.qdtpEffectiveDate.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.MMDDYY
        Me.qdtpEffectiveDate.Editable = True
        Me.qdtpEffectiveDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdtpEffectiveDate.HasAssociateLabel = False
        Me.qdtpEffectiveDate.Location = New System.Drawing.Point(174, 211)
        Me.qdtpEffectiveDate.Name = "qdtpEffectiveDate"
        Me.qdtpEffectiveDate.Size = New System.Drawing.Size(105, 20)
        Me.qdtpEffectiveDate.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Calendar
        Me.qdtpEffectiveDate.TabIndex = 325
        Me.qdtpEffectiveDate.TabStop = False
        Me.qdtpEffectiveDate.Value = New Date(2007, 6, 11, 0, 0, 0, 0)
        '
        'ucPPR901
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qlblPayDate)
        Me.Controls.Add(Me.qdtpEffectiveDate)
        Me.Controls.Add(Me.TeltanorLabel3)
        Me.Controls.Add(Me.qtxtFY)
        Me.Controls.Add(Me.qcmbSelect)
        Me.Controls.Add(Me.TeltanorLabel1)
        Me.Controls.Add(Me.qcmbMode)
        Me.Controls.Add(Me.TeltanorLabel34)
        Me.Controls.Add(Me.UcMFBargainingUnit1)
        Me.Controls.Add(Me.qtxtBxRpTitle)
        Me.Controls.Add(Me.TeltanorLabel22)
        Me.Name = "ucPPR901"
        Me.Size = New System.Drawing.Size(680, 297)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents qtxtBxRpTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel22 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents UcMFBargainingUnit1 As RalviDor.ucMFBargainingUnit
    Friend WithEvents qcmbMode As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel34 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbSelect As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel3 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtFY As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qlblPayDate As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdtpEffectiveDate As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2

End Class
