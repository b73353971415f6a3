<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPAY698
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
        Me.qlblPayDate = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qdtpFromDate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qdtpToDate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.qlblSsnMaskExp = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbSSNMask = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel11 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel4 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbMode = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.UcMFVolDed1 = New RalviDor.ucMFVolDed()
        Me.UcMFPayName1 = New RalviDor.ucMFPayName()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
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
        Me.qtxtBxRpTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Text
        Me.qtxtBxRpTitle.Editable = True
        Me.qtxtBxRpTitle.EnforceLowerCase = False
        Me.qtxtBxRpTitle.EnforceNormalCase = False
        Me.qtxtBxRpTitle.EnforceUpperCase = False
        Me.qtxtBxRpTitle.HasAssociateLabel = False
        Me.qtxtBxRpTitle.Location = New System.Drawing.Point(145, 66)
        Me.qtxtBxRpTitle.MaxLength = 30
        Me.qtxtBxRpTitle.MoneyPrecision = 2
        Me.qtxtBxRpTitle.Name = "qtxtBxRpTitle"
        Me.qtxtBxRpTitle.Size = New System.Drawing.Size(460, 20)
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
        Me.TeltanorLabel22.Location = New System.Drawing.Point(74, 69)
        Me.TeltanorLabel22.Name = "TeltanorLabel22"
        Me.TeltanorLabel22.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.Size = New System.Drawing.Size(62, 13)
        Me.TeltanorLabel22.TabIndex = 63
        Me.TeltanorLabel22.Text = "Report Title"
        Me.TeltanorLabel22.WillDrawBorder = True
        '
        'qlblPayDate
        '
        Me.qlblPayDate.AutoSize = True
        Me.qlblPayDate.BorderColor = System.Drawing.Color.Blue
        Me.qlblPayDate.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblPayDate.BorderWidth = 1.3!
        Me.qlblPayDate.Location = New System.Drawing.Point(77, 95)
        Me.qlblPayDate.Name = "qlblPayDate"
        Me.qlblPayDate.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblPayDate.Size = New System.Drawing.Size(59, 13)
        Me.qlblPayDate.TabIndex = 328
        Me.qlblPayDate.Text = "From Date:"
        Me.qlblPayDate.WillDrawBorder = True
        '
        'qdtpFromDate
        '
        Me.qdtpFromDate.AssociateLabel = Nothing
        Me.qdtpFromDate.AssociateLabelAutoSize = False
        Me.qdtpFromDate.AssociateLabelHighlightOnFocus = False
        Me.qdtpFromDate.AssociateLabelPadding = 0
        Me.qdtpFromDate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qdtpFromDate.AssociateLabelText = Nothing
        Me.qdtpFromDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdtpFromDate.ChangeBackColorOnFocus = True
        Me.qdtpFromDate.CustomFormat = "MM/dd/yyyy"
        Me.qdtpFromDate.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.leaveAsIs
        Me.qdtpFromDate.DateOnScreen = New Date(2007, 6, 11, 0, 0, 0, 0)
        Me.qdtpFromDate.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.FullDate
        Me.qdtpFromDate.Editable = True
        Me.qdtpFromDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdtpFromDate.HasAssociateLabel = False
        Me.qdtpFromDate.Location = New System.Drawing.Point(145, 92)
        Me.qdtpFromDate.Name = "qdtpFromDate"
        Me.qdtpFromDate.Size = New System.Drawing.Size(105, 20)
        Me.qdtpFromDate.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Normal
        Me.qdtpFromDate.TabIndex = 1
        Me.qdtpFromDate.TabStop = False
        Me.qdtpFromDate.Value = New Date(2007, 6, 11, 0, 0, 0, 0)
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(265, 95)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(49, 13)
        Me.TeltanorLabel1.TabIndex = 330
        Me.TeltanorLabel1.Text = "To Date:"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'qdtpToDate
        '
        Me.qdtpToDate.AssociateLabel = Nothing
        Me.qdtpToDate.AssociateLabelAutoSize = False
        Me.qdtpToDate.AssociateLabelHighlightOnFocus = False
        Me.qdtpToDate.AssociateLabelPadding = 0
        Me.qdtpToDate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qdtpToDate.AssociateLabelText = Nothing
        Me.qdtpToDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdtpToDate.ChangeBackColorOnFocus = True
        Me.qdtpToDate.CustomFormat = "MM/dd/yyyy"
        Me.qdtpToDate.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.leaveAsIs
        Me.qdtpToDate.DateOnScreen = New Date(2007, 6, 11, 0, 0, 0, 0)
        Me.qdtpToDate.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.FullDate
        Me.qdtpToDate.Editable = True
        Me.qdtpToDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdtpToDate.HasAssociateLabel = False
        Me.qdtpToDate.Location = New System.Drawing.Point(320, 92)
        Me.qdtpToDate.Name = "qdtpToDate"
        Me.qdtpToDate.Size = New System.Drawing.Size(105, 20)
        Me.qdtpToDate.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Normal
        Me.qdtpToDate.TabIndex = 2
        Me.qdtpToDate.TabStop = False
        Me.qdtpToDate.Value = New Date(2007, 6, 11, 0, 0, 0, 0)
        '
        'qlblSsnMaskExp
        '
        Me.qlblSsnMaskExp.AutoSize = True
        Me.qlblSsnMaskExp.BorderColor = System.Drawing.Color.Blue
        Me.qlblSsnMaskExp.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblSsnMaskExp.BorderWidth = 1.3!
        Me.qlblSsnMaskExp.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.qlblSsnMaskExp.Location = New System.Drawing.Point(248, 234)
        Me.qlblSsnMaskExp.Name = "qlblSsnMaskExp"
        Me.qlblSsnMaskExp.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblSsnMaskExp.Size = New System.Drawing.Size(107, 13)
        Me.qlblSsnMaskExp.TabIndex = 335
        Me.qlblSsnMaskExp.Text = "0 = none, 1-9 = mask"
        Me.qlblSsnMaskExp.WillDrawBorder = True
        '
        'qcmbSSNMask
        '
        Me.qcmbSSNMask.AssociateLabel = Nothing
        Me.qcmbSSNMask.AssociateLabelAutoSize = False
        Me.qcmbSSNMask.AssociateLabelHighlightOnFocus = False
        Me.qcmbSSNMask.AssociateLabelPadding = 0
        Me.qcmbSSNMask.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbSSNMask.AssociateLabelText = Nothing
        Me.qcmbSSNMask.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbSSNMask.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbSSNMask.BackColor = System.Drawing.Color.White
        Me.qcmbSSNMask.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSSNMask.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSSNMask.Editable = True
        Me.qcmbSSNMask.FormattingEnabled = True
        Me.qcmbSSNMask.GrowOnGotFocus = False
        Me.qcmbSSNMask.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.DoNotGrowDoNotShrink
        Me.qcmbSSNMask.HasAssociateLabel = False
        Me.qcmbSSNMask.IsMasterFile = False
        Me.qcmbSSNMask.Items.AddRange(New Object() {"Select One ...", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "L", "R"})
        Me.qcmbSSNMask.Location = New System.Drawing.Point(145, 231)
        Me.qcmbSSNMask.Name = "qcmbSSNMask"
        Me.qcmbSSNMask.Size = New System.Drawing.Size(97, 21)
        Me.qcmbSSNMask.TabIndex = 5
        '
        'TeltanorLabel11
        '
        Me.TeltanorLabel11.AutoSize = True
        Me.TeltanorLabel11.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel11.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel11.BorderWidth = 1.3!
        Me.TeltanorLabel11.Location = New System.Drawing.Point(78, 234)
        Me.TeltanorLabel11.Name = "TeltanorLabel11"
        Me.TeltanorLabel11.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel11.Size = New System.Drawing.Size(61, 13)
        Me.TeltanorLabel11.TabIndex = 334
        Me.TeltanorLabel11.Text = "SSN Mask:"
        Me.TeltanorLabel11.WillDrawBorder = True
        '
        'TeltanorLabel4
        '
        Me.TeltanorLabel4.AutoSize = True
        Me.TeltanorLabel4.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel4.BorderWidth = 1.3!
        Me.TeltanorLabel4.Location = New System.Drawing.Point(58, 261)
        Me.TeltanorLabel4.Name = "TeltanorLabel4"
        Me.TeltanorLabel4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.Size = New System.Drawing.Size(81, 13)
        Me.TeltanorLabel4.TabIndex = 337
        Me.TeltanorLabel4.Text = "Report Options:"
        Me.TeltanorLabel4.WillDrawBorder = True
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
        Me.qcmbMode.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.DoNotGrowDoNotShrink
        Me.qcmbMode.HasAssociateLabel = False
        Me.qcmbMode.IsMasterFile = False
        Me.qcmbMode.Location = New System.Drawing.Point(145, 258)
        Me.qcmbMode.Name = "qcmbMode"
        Me.qcmbMode.Size = New System.Drawing.Size(259, 21)
        Me.qcmbMode.TabIndex = 6
        '
        'UcMFVolDed1
        '
        Me.UcMFVolDed1.Count = 8
        Me.UcMFVolDed1.Location = New System.Drawing.Point(29, 199)
        Me.UcMFVolDed1.Name = "UcMFVolDed1"
        Me.UcMFVolDed1.Range = False
        Me.UcMFVolDed1.Size = New System.Drawing.Size(421, 26)
        Me.UcMFVolDed1.TabIndex = 4
        '
        'UcMFPayName1
        '
        Me.UcMFPayName1.Count = 8
        Me.UcMFPayName1.Location = New System.Drawing.Point(18, 141)
        Me.UcMFPayName1.Name = "UcMFPayName1"
        Me.UcMFPayName1.Size = New System.Drawing.Size(525, 52)
        Me.UcMFPayName1.TabIndex = 3
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = True
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = 1.3!
        Me.TeltanorLabel2.Location = New System.Drawing.Point(142, 125)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(135, 13)
        Me.TeltanorLabel2.TabIndex = 338
        Me.TeltanorLabel2.Text = "Enter '@' for all Pay Names"
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'ucPAY698
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TeltanorLabel2)
        Me.Controls.Add(Me.UcMFVolDed1)
        Me.Controls.Add(Me.TeltanorLabel4)
        Me.Controls.Add(Me.qcmbMode)
        Me.Controls.Add(Me.qlblSsnMaskExp)
        Me.Controls.Add(Me.qcmbSSNMask)
        Me.Controls.Add(Me.TeltanorLabel11)
        Me.Controls.Add(Me.UcMFPayName1)
        Me.Controls.Add(Me.TeltanorLabel1)
        Me.Controls.Add(Me.qdtpToDate)
        Me.Controls.Add(Me.qlblPayDate)
        Me.Controls.Add(Me.qdtpFromDate)
        Me.Controls.Add(Me.qtxtBxRpTitle)
        Me.Controls.Add(Me.TeltanorLabel22)
        Me.Name = "ucPAY698"
        Me.Size = New System.Drawing.Size(643, 338)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents qtxtBxRpTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel22 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qlblPayDate As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdtpFromDate As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdtpToDate As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents UcMFPayName1 As RalviDor.ucMFPayName
    Friend WithEvents qlblSsnMaskExp As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbSSNMask As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel11 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel4 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbMode As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents UcMFVolDed1 As RalviDor.ucMFVolDed
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel

End Class
