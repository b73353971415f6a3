<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucBM0410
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.qlblSsnMaskExp = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qcmbBxSsnMask = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.qlblSsnMask = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qtxtBxRpTitle = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.QssLabel22 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qcmbMode = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.QssLabel34 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qdtpEndDate = New QSSSystem.GUI.Controls.QSSDateTimePicker2()
        Me.qlblPayDate = New QSSSystem.GUI.Controls.QSSLabel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.QssLabel1 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qtxtBxYr = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qlblYr = New QSSSystem.GUI.Controls.QSSLabel()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.qlblSsnMaskExp)
        Me.GroupBox1.Controls.Add(Me.qcmbBxSsnMask)
        Me.GroupBox1.Controls.Add(Me.qlblSsnMask)
        Me.GroupBox1.Controls.Add(Me.qtxtBxRpTitle)
        Me.GroupBox1.Controls.Add(Me.QssLabel22)
        Me.GroupBox1.Controls.Add(Me.qcmbMode)
        Me.GroupBox1.Controls.Add(Me.QssLabel34)
        Me.GroupBox1.Location = New System.Drawing.Point(21, 23)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(640, 106)
        Me.GroupBox1.TabIndex = 203
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Report Parameters"
        '
        'qlblSsnMaskExp
        '
        Me.qlblSsnMaskExp.AutoSize = True
        Me.qlblSsnMaskExp.BorderColor = System.Drawing.Color.Blue
        Me.qlblSsnMaskExp.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblSsnMaskExp.BorderWidth = 1.3!
        Me.qlblSsnMaskExp.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.qlblSsnMaskExp.Location = New System.Drawing.Point(253, 73)
        Me.qlblSsnMaskExp.Name = "qlblSsnMaskExp"
        Me.qlblSsnMaskExp.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblSsnMaskExp.Size = New System.Drawing.Size(176, 13)
        Me.qlblSsnMaskExp.TabIndex = 203
        Me.qlblSsnMaskExp.Text = "0 = none, 1-9 = mask, L/R = ExtRef"
        Me.qlblSsnMaskExp.WillDrawBorder = True
        '
        'qcmbBxSsnMask
        '
        Me.qcmbBxSsnMask.AssociateLabel = Nothing
        Me.qcmbBxSsnMask.AssociateLabelAutoSize = False
        Me.qcmbBxSsnMask.AssociateLabelHighlightOnFocus = False
        Me.qcmbBxSsnMask.AssociateLabelPadding = 0
        Me.qcmbBxSsnMask.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.AboveControlLeft
        Me.qcmbBxSsnMask.AssociateLabelText = Nothing
        Me.qcmbBxSsnMask.BackColor = System.Drawing.Color.White
        Me.qcmbBxSsnMask.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBxSsnMask.Editable = True
        Me.qcmbBxSsnMask.FormattingEnabled = True
        Me.qcmbBxSsnMask.GrowOnGotFocus = False
        Me.qcmbBxSsnMask.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.None
        Me.qcmbBxSsnMask.HasAssociateLabel = False
        Me.qcmbBxSsnMask.IsMasterFile = False
        Me.qcmbBxSsnMask.Items.AddRange(New Object() {"Select One ...", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "L", "R"})
        Me.qcmbBxSsnMask.Location = New System.Drawing.Point(132, 70)
        Me.qcmbBxSsnMask.MaxLength = 1
        Me.qcmbBxSsnMask.Name = "qcmbBxSsnMask"
        Me.qcmbBxSsnMask.Size = New System.Drawing.Size(115, 21)
        Me.qcmbBxSsnMask.TabIndex = 2
        '
        'qlblSsnMask
        '
        Me.qlblSsnMask.AutoSize = True
        Me.qlblSsnMask.BorderColor = System.Drawing.Color.Blue
        Me.qlblSsnMask.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblSsnMask.BorderWidth = 1.3!
        Me.qlblSsnMask.Location = New System.Drawing.Point(53, 73)
        Me.qlblSsnMask.Name = "qlblSsnMask"
        Me.qlblSsnMask.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblSsnMask.Size = New System.Drawing.Size(72, 13)
        Me.qlblSsnMask.TabIndex = 201
        Me.qlblSsnMask.Text = "SSN Masking"
        Me.qlblSsnMask.WillDrawBorder = True
        '
        'qtxtBxRpTitle
        '
        Me.qtxtBxRpTitle.AllowNegativeNumbers = False
        Me.qtxtBxRpTitle.AssociateLabel = Nothing
        Me.qtxtBxRpTitle.AssociateLabelAutoSize = False
        Me.qtxtBxRpTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxRpTitle.AssociateLabelPadding = 0
        Me.qtxtBxRpTitle.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.AboveControlLeft
        Me.qtxtBxRpTitle.AssociateLabelText = Nothing
        Me.qtxtBxRpTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxRpTitle.ChangeBackColorOnFocus = True
        Me.qtxtBxRpTitle.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtBxRpTitle.Editable = True
        Me.qtxtBxRpTitle.EnforceLowerCase = False
        Me.qtxtBxRpTitle.EnforceNormalCase = False
        Me.qtxtBxRpTitle.EnforceUpperCase = False
        Me.qtxtBxRpTitle.HasAssociateLabel = False
        Me.qtxtBxRpTitle.Location = New System.Drawing.Point(132, 17)
        Me.qtxtBxRpTitle.MaxLength = 30
        Me.qtxtBxRpTitle.MoneyPrecision = 2
        Me.qtxtBxRpTitle.Name = "qtxtBxRpTitle"
        Me.qtxtBxRpTitle.Size = New System.Drawing.Size(460, 20)
        Me.qtxtBxRpTitle.TabIndex = 0
        '
        'QssLabel22
        '
        Me.QssLabel22.AutoSize = True
        Me.QssLabel22.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel22.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel22.BorderWidth = 1.3!
        Me.QssLabel22.Location = New System.Drawing.Point(63, 20)
        Me.QssLabel22.Name = "QssLabel22"
        Me.QssLabel22.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel22.Size = New System.Drawing.Size(62, 13)
        Me.QssLabel22.TabIndex = 200
        Me.QssLabel22.Text = "Report Title"
        Me.QssLabel22.WillDrawBorder = True
        '
        'qcmbMode
        '
        Me.qcmbMode.AssociateLabel = Nothing
        Me.qcmbMode.AssociateLabelAutoSize = False
        Me.qcmbMode.AssociateLabelHighlightOnFocus = False
        Me.qcmbMode.AssociateLabelPadding = 0
        Me.qcmbMode.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.AboveControlLeft
        Me.qcmbMode.AssociateLabelText = Nothing
        Me.qcmbMode.BackColor = System.Drawing.Color.White
        Me.qcmbMode.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbMode.Editable = True
        Me.qcmbMode.FormattingEnabled = True
        Me.qcmbMode.GrowOnGotFocus = False
        Me.qcmbMode.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.Right
        Me.qcmbMode.HasAssociateLabel = False
        Me.qcmbMode.IsMasterFile = False
        Me.qcmbMode.Location = New System.Drawing.Point(132, 43)
        Me.qcmbMode.Name = "qcmbMode"
        Me.qcmbMode.Size = New System.Drawing.Size(300, 21)
        Me.qcmbMode.TabIndex = 1
        '
        'QssLabel34
        '
        Me.QssLabel34.AutoSize = True
        Me.QssLabel34.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel34.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel34.BorderWidth = 1.3!
        Me.QssLabel34.Location = New System.Drawing.Point(61, 46)
        Me.QssLabel34.Name = "QssLabel34"
        Me.QssLabel34.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel34.Size = New System.Drawing.Size(64, 13)
        Me.QssLabel34.TabIndex = 199
        Me.QssLabel34.Text = "Run Option:"
        Me.QssLabel34.WillDrawBorder = True
        '
        'qdtpEndDate
        '
        Me.qdtpEndDate.AssociateLabel = Nothing
        Me.qdtpEndDate.AssociateLabelAutoSize = False
        Me.qdtpEndDate.AssociateLabelHighlightOnFocus = False
        Me.qdtpEndDate.AssociateLabelPadding = 0
        Me.qdtpEndDate.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.AboveControlLeft
        Me.qdtpEndDate.AssociateLabelText = Nothing
        Me.qdtpEndDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdtpEndDate.ChangeBackColorOnFocus = True
        Me.qdtpEndDate.CustomFormat = "MM/dd/yyyy"
        Me.qdtpEndDate.DateOnError = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSDateOnErrorSpecs.ErrNull
        Me.qdtpEndDate.DateTimeFormat = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSDateTimeFormat.FourDigitYear
        Me.qdtpEndDate.Editable = True
        Me.qdtpEndDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdtpEndDate.HasAssociateLabel = False
        Me.qdtpEndDate.Location = New System.Drawing.Point(132, 45)
        Me.qdtpEndDate.Name = "qdtpEndDate"
        Me.qdtpEndDate.Size = New System.Drawing.Size(105, 20)
        Me.qdtpEndDate.Style = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSDatePickerStyle.ComboCalendar
        Me.qdtpEndDate.TabIndex = 1
        Me.qdtpEndDate.TabStop = False
        Me.qdtpEndDate.Value = New Date(2007, 6, 11, 0, 0, 0, 0)
        '
        'qlblPayDate
        '
        Me.qlblPayDate.AutoSize = True
        Me.qlblPayDate.BorderColor = System.Drawing.Color.Blue
        Me.qlblPayDate.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblPayDate.BorderWidth = 1.3!
        Me.qlblPayDate.Location = New System.Drawing.Point(19, 49)
        Me.qlblPayDate.Name = "qlblPayDate"
        Me.qlblPayDate.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblPayDate.Size = New System.Drawing.Size(108, 13)
        Me.qlblPayDate.TabIndex = 8
        Me.qlblPayDate.Text = "Dependent End Date"
        Me.qlblPayDate.WillDrawBorder = True
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.QssLabel1)
        Me.GroupBox2.Controls.Add(Me.qtxtBxYr)
        Me.GroupBox2.Controls.Add(Me.qlblYr)
        Me.GroupBox2.Controls.Add(Me.qdtpEndDate)
        Me.GroupBox2.Controls.Add(Me.qlblPayDate)
        Me.GroupBox2.Location = New System.Drawing.Point(21, 135)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(640, 95)
        Me.GroupBox2.TabIndex = 204
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Benefits Information"
        '
        'QssLabel1
        '
        Me.QssLabel1.AutoSize = True
        Me.QssLabel1.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel1.BorderWidth = 1.3!
        Me.QssLabel1.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.QssLabel1.Location = New System.Drawing.Point(243, 49)
        Me.QssLabel1.Name = "QssLabel1"
        Me.QssLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel1.Size = New System.Drawing.Size(374, 13)
        Me.QssLabel1.TabIndex = 204
        Me.QssLabel1.Text = "(used if 'Run Mode' is 3 to terminate dependents no longer being downloaded)"
        Me.QssLabel1.WillDrawBorder = True
        '
        'qtxtBxYr
        '
        Me.qtxtBxYr.AllowNegativeNumbers = False
        Me.qtxtBxYr.AssociateLabel = Nothing
        Me.qtxtBxYr.AssociateLabelAutoSize = False
        Me.qtxtBxYr.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxYr.AssociateLabelPadding = 0
        Me.qtxtBxYr.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.AboveControlLeft
        Me.qtxtBxYr.AssociateLabelText = Nothing
        Me.qtxtBxYr.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxYr.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxYr.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxYr.ChangeBackColorOnFocus = True
        Me.qtxtBxYr.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Numeric
        Me.qtxtBxYr.Editable = True
        Me.qtxtBxYr.EnforceLowerCase = False
        Me.qtxtBxYr.EnforceNormalCase = False
        Me.qtxtBxYr.EnforceUpperCase = False
        Me.qtxtBxYr.HasAssociateLabel = False
        Me.qtxtBxYr.Location = New System.Drawing.Point(132, 19)
        Me.qtxtBxYr.MaxLength = 2
        Me.qtxtBxYr.MoneyPrecision = 2
        Me.qtxtBxYr.Name = "qtxtBxYr"
        Me.qtxtBxYr.Size = New System.Drawing.Size(34, 20)
        Me.qtxtBxYr.TabIndex = 0
        '
        'qlblYr
        '
        Me.qlblYr.AutoSize = True
        Me.qlblYr.BorderColor = System.Drawing.Color.Blue
        Me.qlblYr.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblYr.BorderWidth = 1.3!
        Me.qlblYr.Location = New System.Drawing.Point(59, 22)
        Me.qlblYr.Name = "qlblYr"
        Me.qlblYr.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblYr.Size = New System.Drawing.Size(68, 13)
        Me.qlblYr.TabIndex = 10
        Me.qlblYr.Text = "Benefit Year:"
        Me.qlblYr.WillDrawBorder = True
        '
        'ucBM0410
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "ucBM0410"
        Me.Size = New System.Drawing.Size(682, 257)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents qlblSsnMaskExp As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents qcmbBxSsnMask As QSSSystem.GUI.Controls.QSSComboBox
    Friend WithEvents qlblSsnMask As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents qtxtBxRpTitle As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents QssLabel22 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents qcmbMode As QSSSystem.GUI.Controls.QSSComboBox
    Friend WithEvents QssLabel34 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents qdtpEndDate As QSSSystem.GUI.Controls.QSSDateTimePicker2
    Friend WithEvents qlblPayDate As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents QssLabel1 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents qtxtBxYr As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qlblYr As QSSSystem.GUI.Controls.QSSLabel

End Class
