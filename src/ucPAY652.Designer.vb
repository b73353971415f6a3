<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPAY652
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
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbSelectEmp = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel23 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qdateTo = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.qdateFrom = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel4 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtHistoryIDDigit = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtMM = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtYY = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel5 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.SuspendLayout()
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(117, 41)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(94, 13)
        Me.TeltanorLabel1.TabIndex = 242
        Me.TeltanorLabel1.Text = "Select Employees:"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'qcmbSelectEmp
        '
        Me.qcmbSelectEmp.AssociateLabel = Nothing
        Me.qcmbSelectEmp.AssociateLabelAutoSize = False
        Me.qcmbSelectEmp.AssociateLabelHighlightOnFocus = False
        Me.qcmbSelectEmp.AssociateLabelPadding = 0
        Me.qcmbSelectEmp.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbSelectEmp.AssociateLabelText = Nothing
        Me.qcmbSelectEmp.BackColor = System.Drawing.Color.White
        Me.qcmbSelectEmp.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSelectEmp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSelectEmp.Editable = True
        Me.qcmbSelectEmp.FormattingEnabled = True
        Me.qcmbSelectEmp.GrowOnGotFocus = False
        Me.qcmbSelectEmp.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbSelectEmp.HasAssociateLabel = False
        Me.qcmbSelectEmp.IsMasterFile = False
        Me.qcmbSelectEmp.Location = New System.Drawing.Point(214, 38)
        Me.qcmbSelectEmp.Name = "qcmbSelectEmp"
        Me.qcmbSelectEmp.Size = New System.Drawing.Size(126, 21)
        Me.qcmbSelectEmp.TabIndex = 0
        '
        'TeltanorLabel23
        '
        Me.TeltanorLabel23.AutoSize = True
        Me.TeltanorLabel23.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel23.BorderWidth = 1.3!
        Me.TeltanorLabel23.Location = New System.Drawing.Point(178, 69)
        Me.TeltanorLabel23.Name = "TeltanorLabel23"
        Me.TeltanorLabel23.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.Size = New System.Drawing.Size(33, 13)
        Me.TeltanorLabel23.TabIndex = 245
        Me.TeltanorLabel23.Text = "From:"
        Me.TeltanorLabel23.WillDrawBorder = True
        '
        'qdateTo
        '
        Me.qdateTo.AssociateLabel = Nothing
        Me.qdateTo.AssociateLabelAutoSize = False
        Me.qdateTo.AssociateLabelHighlightOnFocus = False
        Me.qdateTo.AssociateLabelPadding = 0
        Me.qdateTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qdateTo.AssociateLabelText = Nothing
        Me.qdateTo.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateTo.ChangeBackColorOnFocus = True
        Me.qdateTo.CustomFormat = "MM/dd/yyyy"
        Me.qdateTo.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.Undefined
        Me.qdateTo.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.ShortDate
        Me.qdateTo.Editable = True
        Me.qdateTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateTo.HasAssociateLabel = False
        Me.qdateTo.Location = New System.Drawing.Point(214, 89)
        Me.qdateTo.Name = "qdateTo"
        Me.qdateTo.Size = New System.Drawing.Size(94, 20)
        Me.qdateTo.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.ShortDate
        Me.qdateTo.TabIndex = 2
        Me.qdateTo.TabStop = False
        Me.qdateTo.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'qdateFrom
        '
        Me.qdateFrom.AssociateLabel = Nothing
        Me.qdateFrom.AssociateLabelAutoSize = False
        Me.qdateFrom.AssociateLabelHighlightOnFocus = False
        Me.qdateFrom.AssociateLabelPadding = 0
        Me.qdateFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qdateFrom.AssociateLabelText = Nothing
        Me.qdateFrom.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateFrom.ChangeBackColorOnFocus = True
        Me.qdateFrom.CustomFormat = "MM/dd/yyyy"
        Me.qdateFrom.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.Undefined
        Me.qdateFrom.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.ShortDate
        Me.qdateFrom.Editable = True
        Me.qdateFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateFrom.HasAssociateLabel = False
        Me.qdateFrom.Location = New System.Drawing.Point(214, 65)
        Me.qdateFrom.Name = "qdateFrom"
        Me.qdateFrom.Size = New System.Drawing.Size(94, 20)
        Me.qdateFrom.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.ShortDate
        Me.qdateFrom.TabIndex = 1
        Me.qdateFrom.TabStop = False
        Me.qdateFrom.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = True
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = 1.3!
        Me.TeltanorLabel2.Location = New System.Drawing.Point(188, 95)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(23, 13)
        Me.TeltanorLabel2.TabIndex = 246
        Me.TeltanorLabel2.Text = "To:"
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.AutoSize = True
        Me.TeltanorLabel3.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel3.BorderWidth = 1.3!
        Me.TeltanorLabel3.Location = New System.Drawing.Point(213, 120)
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.Size = New System.Drawing.Size(48, 13)
        Me.TeltanorLabel3.TabIndex = 248
        Me.TeltanorLabel3.Text = "MM   YY"
        Me.TeltanorLabel3.WillDrawBorder = True
        '
        'TeltanorLabel4
        '
        Me.TeltanorLabel4.AutoSize = True
        Me.TeltanorLabel4.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel4.BorderWidth = 1.3!
        Me.TeltanorLabel4.Location = New System.Drawing.Point(266, 120)
        Me.TeltanorLabel4.Name = "TeltanorLabel4"
        Me.TeltanorLabel4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.Size = New System.Drawing.Size(18, 13)
        Me.TeltanorLabel4.TabIndex = 250
        Me.TeltanorLabel4.Text = "ID"
        Me.TeltanorLabel4.WillDrawBorder = True
        '
        'qtxtHistoryIDDigit
        '
        Me.qtxtHistoryIDDigit.AllowNegativeNumbers = False
        Me.qtxtHistoryIDDigit.AssociateLabel = Nothing
        Me.qtxtHistoryIDDigit.AssociateLabelAutoSize = False
        Me.qtxtHistoryIDDigit.AssociateLabelHighlightOnFocus = False
        Me.qtxtHistoryIDDigit.AssociateLabelPadding = 0
        Me.qtxtHistoryIDDigit.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtHistoryIDDigit.AssociateLabelText = Nothing
        Me.qtxtHistoryIDDigit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHistoryIDDigit.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHistoryIDDigit.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtHistoryIDDigit.ChangeBackColorOnFocus = True
        Me.qtxtHistoryIDDigit.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Any
        Me.qtxtHistoryIDDigit.Editable = True
        Me.qtxtHistoryIDDigit.EnforceLowerCase = False
        Me.qtxtHistoryIDDigit.EnforceNormalCase = False
        Me.qtxtHistoryIDDigit.EnforceUpperCase = False
        Me.qtxtHistoryIDDigit.HasAssociateLabel = False
        Me.qtxtHistoryIDDigit.Location = New System.Drawing.Point(267, 136)
        Me.qtxtHistoryIDDigit.MaxLength = 1
        Me.qtxtHistoryIDDigit.MoneyPrecision = 0
        Me.qtxtHistoryIDDigit.Name = "qtxtHistoryIDDigit"
        Me.qtxtHistoryIDDigit.Size = New System.Drawing.Size(14, 20)
        Me.qtxtHistoryIDDigit.TabIndex = 5
        '
        'qtxtMM
        '
        Me.qtxtMM.AllowNegativeNumbers = False
        Me.qtxtMM.AssociateLabel = Nothing
        Me.qtxtMM.AssociateLabelAutoSize = False
        Me.qtxtMM.AssociateLabelHighlightOnFocus = False
        Me.qtxtMM.AssociateLabelPadding = 0
        Me.qtxtMM.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtMM.AssociateLabelText = Nothing
        Me.qtxtMM.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtMM.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtMM.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtMM.ChangeBackColorOnFocus = True
        Me.qtxtMM.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Any
        Me.qtxtMM.Editable = True
        Me.qtxtMM.EnforceLowerCase = False
        Me.qtxtMM.EnforceNormalCase = False
        Me.qtxtMM.EnforceUpperCase = False
        Me.qtxtMM.HasAssociateLabel = False
        Me.qtxtMM.Location = New System.Drawing.Point(214, 136)
        Me.qtxtMM.MaxLength = 2
        Me.qtxtMM.MoneyPrecision = 0
        Me.qtxtMM.Name = "qtxtMM"
        Me.qtxtMM.Size = New System.Drawing.Size(22, 20)
        Me.qtxtMM.TabIndex = 3
        '
        'qtxtYY
        '
        Me.qtxtYY.AllowNegativeNumbers = False
        Me.qtxtYY.AssociateLabel = Nothing
        Me.qtxtYY.AssociateLabelAutoSize = False
        Me.qtxtYY.AssociateLabelHighlightOnFocus = False
        Me.qtxtYY.AssociateLabelPadding = 0
        Me.qtxtYY.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtYY.AssociateLabelText = Nothing
        Me.qtxtYY.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYY.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYY.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtYY.ChangeBackColorOnFocus = True
        Me.qtxtYY.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Any
        Me.qtxtYY.Editable = True
        Me.qtxtYY.EnforceLowerCase = False
        Me.qtxtYY.EnforceNormalCase = False
        Me.qtxtYY.EnforceUpperCase = False
        Me.qtxtYY.HasAssociateLabel = False
        Me.qtxtYY.Location = New System.Drawing.Point(239, 136)
        Me.qtxtYY.MaxLength = 2
        Me.qtxtYY.MoneyPrecision = 0
        Me.qtxtYY.Name = "qtxtYY"
        Me.qtxtYY.Size = New System.Drawing.Size(22, 20)
        Me.qtxtYY.TabIndex = 4
        '
        'TeltanorLabel5
        '
        Me.TeltanorLabel5.AutoSize = True
        Me.TeltanorLabel5.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel5.BorderWidth = 1.3!
        Me.TeltanorLabel5.Location = New System.Drawing.Point(150, 139)
        Me.TeltanorLabel5.Name = "TeltanorLabel5"
        Me.TeltanorLabel5.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.Size = New System.Drawing.Size(61, 13)
        Me.TeltanorLabel5.TabIndex = 251
        Me.TeltanorLabel5.Text = "History File:"
        Me.TeltanorLabel5.WillDrawBorder = True
        '
        'ucPAY652
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qcmbSelectEmp)
        Me.Controls.Add(Me.TeltanorLabel4)
        Me.Controls.Add(Me.TeltanorLabel5)
        Me.Controls.Add(Me.qtxtMM)
        Me.Controls.Add(Me.qdateTo)
        Me.Controls.Add(Me.qtxtYY)
        Me.Controls.Add(Me.qdateFrom)
        Me.Controls.Add(Me.TeltanorLabel2)
        Me.Controls.Add(Me.qtxtHistoryIDDigit)
        Me.Controls.Add(Me.TeltanorLabel1)
        Me.Controls.Add(Me.TeltanorLabel23)
        Me.Controls.Add(Me.TeltanorLabel3)
        Me.Name = "ucPAY652"
        Me.Size = New System.Drawing.Size(508, 253)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbSelectEmp As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel23 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdateTo As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qdateFrom As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel3 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel4 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtHistoryIDDigit As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtMM As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtYY As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel5 As TELTANORSystem.GUI.Controls.TELTANORLabel

End Class
