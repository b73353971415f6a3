<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPER770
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.qtxtSSNMaskChar = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.TeltanorLabel4 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qlblSsnMaskExp = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qcmbBxSsnMask = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.qlblSsnMask = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qcmbSortOption = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qcmbReportType = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qdateTo = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qdateFrom = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
        Me.TeltanorLabel10 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.UcMFSSN1 = New RalviDor.ucMFSSN
        Me.UcMFLeaveGroup1 = New RalviDor.ucMFLeaveGroup
        Me.UcMFWorkLocation1 = New RalviDor.ucMFWorkLocation
        Me.UcMFBargainingUnit1 = New RalviDor.ucMFBargainingUnit
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.qtxtSSNMaskChar)
        Me.GroupBox1.Controls.Add(Me.TeltanorLabel4)
        Me.GroupBox1.Controls.Add(Me.qlblSsnMaskExp)
        Me.GroupBox1.Controls.Add(Me.qcmbBxSsnMask)
        Me.GroupBox1.Controls.Add(Me.qlblSsnMask)
        Me.GroupBox1.Controls.Add(Me.qcmbSortOption)
        Me.GroupBox1.Controls.Add(Me.TeltanorLabel3)
        Me.GroupBox1.Controls.Add(Me.qcmbReportType)
        Me.GroupBox1.Controls.Add(Me.TeltanorLabel2)
        Me.GroupBox1.Controls.Add(Me.qdateTo)
        Me.GroupBox1.Controls.Add(Me.TeltanorLabel1)
        Me.GroupBox1.Controls.Add(Me.qdateFrom)
        Me.GroupBox1.Controls.Add(Me.TeltanorLabel10)
        Me.GroupBox1.Location = New System.Drawing.Point(25, 13)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(659, 168)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'qtxtSSNMaskChar
        '
        Me.qtxtSSNMaskChar.AllowNegativeNumbers = False
        Me.qtxtSSNMaskChar.AssociateLabel = Nothing
        Me.qtxtSSNMaskChar.AssociateLabelAutoSize = False
        Me.qtxtSSNMaskChar.AssociateLabelHighlightOnFocus = False
        Me.qtxtSSNMaskChar.AssociateLabelPadding = 0
        Me.qtxtSSNMaskChar.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtSSNMaskChar.AssociateLabelText = Nothing
        Me.qtxtSSNMaskChar.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSNMaskChar.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSNMaskChar.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSSNMaskChar.ChangeBackColorOnFocus = True
        Me.qtxtSSNMaskChar.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtSSNMaskChar.Editable = True
        Me.qtxtSSNMaskChar.EnforceLowerCase = False
        Me.qtxtSSNMaskChar.EnforceNormalCase = False
        Me.qtxtSSNMaskChar.EnforceUpperCase = False
        Me.qtxtSSNMaskChar.HasAssociateLabel = False
        Me.qtxtSSNMaskChar.Location = New System.Drawing.Point(135, 140)
        Me.qtxtSSNMaskChar.MaxLength = 2
        Me.qtxtSSNMaskChar.MoneyPrecision = 2
        Me.qtxtSSNMaskChar.Name = "qtxtSSNMaskChar"
        Me.qtxtSSNMaskChar.Size = New System.Drawing.Size(21, 20)
        Me.qtxtSSNMaskChar.TabIndex = 5
        '
        'TeltanorLabel4
        '
        Me.TeltanorLabel4.AutoSize = True
        Me.TeltanorLabel4.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel4.BorderWidth = 1.3!
        Me.TeltanorLabel4.Location = New System.Drawing.Point(19, 143)
        Me.TeltanorLabel4.Name = "TeltanorLabel4"
        Me.TeltanorLabel4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.Size = New System.Drawing.Size(110, 13)
        Me.TeltanorLabel4.TabIndex = 91
        Me.TeltanorLabel4.Text = "SSN Mask Character:"
        Me.TeltanorLabel4.WillDrawBorder = True
        '
        'qlblSsnMaskExp
        '
        Me.qlblSsnMaskExp.AutoSize = True
        Me.qlblSsnMaskExp.BorderColor = System.Drawing.Color.Blue
        Me.qlblSsnMaskExp.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblSsnMaskExp.BorderWidth = 1.3!
        Me.qlblSsnMaskExp.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.qlblSsnMaskExp.Location = New System.Drawing.Point(256, 116)
        Me.qlblSsnMaskExp.Name = "qlblSsnMaskExp"
        Me.qlblSsnMaskExp.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblSsnMaskExp.Size = New System.Drawing.Size(107, 13)
        Me.qlblSsnMaskExp.TabIndex = 90
        Me.qlblSsnMaskExp.Text = "0 = none, 1-9 = mask"
        Me.qlblSsnMaskExp.WillDrawBorder = True
        '
        'qcmbBxSsnMask
        '
        Me.qcmbBxSsnMask.AssociateLabel = Nothing
        Me.qcmbBxSsnMask.AssociateLabelAutoSize = False
        Me.qcmbBxSsnMask.AssociateLabelHighlightOnFocus = False
        Me.qcmbBxSsnMask.AssociateLabelPadding = 0
        Me.qcmbBxSsnMask.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbBxSsnMask.AssociateLabelText = Nothing
        Me.qcmbBxSsnMask.BackColor = System.Drawing.Color.White
        Me.qcmbBxSsnMask.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBxSsnMask.Editable = True
        Me.qcmbBxSsnMask.FormattingEnabled = True
        Me.qcmbBxSsnMask.GrowOnGotFocus = False
        Me.qcmbBxSsnMask.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbBxSsnMask.HasAssociateLabel = False
        Me.qcmbBxSsnMask.IsMasterFile = False
        Me.qcmbBxSsnMask.Items.AddRange(New Object() {"Select One ...", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "L", "R"})
        Me.qcmbBxSsnMask.Location = New System.Drawing.Point(135, 113)
        Me.qcmbBxSsnMask.MaxLength = 1
        Me.qcmbBxSsnMask.Name = "qcmbBxSsnMask"
        Me.qcmbBxSsnMask.Size = New System.Drawing.Size(115, 21)
        Me.qcmbBxSsnMask.TabIndex = 4
        '
        'qlblSsnMask
        '
        Me.qlblSsnMask.AutoSize = True
        Me.qlblSsnMask.BorderColor = System.Drawing.Color.Blue
        Me.qlblSsnMask.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblSsnMask.BorderWidth = 1.3!
        Me.qlblSsnMask.Location = New System.Drawing.Point(19, 116)
        Me.qlblSsnMask.Name = "qlblSsnMask"
        Me.qlblSsnMask.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblSsnMask.Size = New System.Drawing.Size(110, 13)
        Me.qlblSsnMask.TabIndex = 89
        Me.qlblSsnMask.Text = "SSN Mask # of digits:"
        Me.qlblSsnMask.WillDrawBorder = True
        '
        'qcmbSortOption
        '
        Me.qcmbSortOption.AssociateLabel = Nothing
        Me.qcmbSortOption.AssociateLabelAutoSize = False
        Me.qcmbSortOption.AssociateLabelHighlightOnFocus = False
        Me.qcmbSortOption.AssociateLabelPadding = 0
        Me.qcmbSortOption.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbSortOption.AssociateLabelText = Nothing
        Me.qcmbSortOption.BackColor = System.Drawing.Color.White
        Me.qcmbSortOption.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSortOption.Editable = True
        Me.qcmbSortOption.FormattingEnabled = True
        Me.qcmbSortOption.GrowOnGotFocus = False
        Me.qcmbSortOption.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbSortOption.HasAssociateLabel = False
        Me.qcmbSortOption.IsMasterFile = False
        Me.qcmbSortOption.Items.AddRange(New Object() {"Select One ...", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "L", "R"})
        Me.qcmbSortOption.Location = New System.Drawing.Point(135, 86)
        Me.qcmbSortOption.MaxLength = 1
        Me.qcmbSortOption.Name = "qcmbSortOption"
        Me.qcmbSortOption.Size = New System.Drawing.Size(162, 21)
        Me.qcmbSortOption.TabIndex = 3
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.AutoSize = True
        Me.TeltanorLabel3.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel3.BorderWidth = 1.3!
        Me.TeltanorLabel3.Location = New System.Drawing.Point(66, 94)
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.Size = New System.Drawing.Size(63, 13)
        Me.TeltanorLabel3.TabIndex = 87
        Me.TeltanorLabel3.Text = "Sort Option:"
        Me.TeltanorLabel3.WillDrawBorder = True
        '
        'qcmbReportType
        '
        Me.qcmbReportType.AssociateLabel = Nothing
        Me.qcmbReportType.AssociateLabelAutoSize = False
        Me.qcmbReportType.AssociateLabelHighlightOnFocus = False
        Me.qcmbReportType.AssociateLabelPadding = 0
        Me.qcmbReportType.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbReportType.AssociateLabelText = Nothing
        Me.qcmbReportType.BackColor = System.Drawing.Color.White
        Me.qcmbReportType.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbReportType.Editable = True
        Me.qcmbReportType.FormattingEnabled = True
        Me.qcmbReportType.GrowOnGotFocus = False
        Me.qcmbReportType.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbReportType.HasAssociateLabel = False
        Me.qcmbReportType.IsMasterFile = False
        Me.qcmbReportType.Items.AddRange(New Object() {"Select One ...", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "L", "R"})
        Me.qcmbReportType.Location = New System.Drawing.Point(135, 59)
        Me.qcmbReportType.MaxLength = 1
        Me.qcmbReportType.Name = "qcmbReportType"
        Me.qcmbReportType.Size = New System.Drawing.Size(115, 21)
        Me.qcmbReportType.TabIndex = 2
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = True
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = 1.3!
        Me.TeltanorLabel2.Location = New System.Drawing.Point(60, 67)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(69, 13)
        Me.TeltanorLabel2.TabIndex = 85
        Me.TeltanorLabel2.Text = "Report Type:"
        Me.TeltanorLabel2.WillDrawBorder = True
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
        Me.qdateTo.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.Today
        Me.qdateTo.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.ShortDate
        Me.qdateTo.Editable = True
        Me.qdateTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateTo.HasAssociateLabel = False
        Me.qdateTo.Location = New System.Drawing.Point(277, 33)
        Me.qdateTo.Name = "qdateTo"
        Me.qdateTo.Size = New System.Drawing.Size(98, 20)
        Me.qdateTo.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Button
        Me.qdateTo.TabIndex = 1
        Me.qdateTo.TabStop = False
        Me.qdateTo.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(248, 38)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(23, 13)
        Me.TeltanorLabel1.TabIndex = 80
        Me.TeltanorLabel1.Text = "To:"
        Me.TeltanorLabel1.WillDrawBorder = True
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
        Me.qdateFrom.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.Today
        Me.qdateFrom.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.ShortDate
        Me.qdateFrom.Editable = True
        Me.qdateFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateFrom.HasAssociateLabel = False
        Me.qdateFrom.Location = New System.Drawing.Point(135, 33)
        Me.qdateFrom.Name = "qdateFrom"
        Me.qdateFrom.Size = New System.Drawing.Size(98, 20)
        Me.qdateFrom.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Button
        Me.qdateFrom.TabIndex = 0
        Me.qdateFrom.TabStop = False
        Me.qdateFrom.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'TeltanorLabel10
        '
        Me.TeltanorLabel10.AutoSize = True
        Me.TeltanorLabel10.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel10.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel10.BorderWidth = 1.3!
        Me.TeltanorLabel10.Location = New System.Drawing.Point(45, 39)
        Me.TeltanorLabel10.Name = "TeltanorLabel10"
        Me.TeltanorLabel10.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel10.Size = New System.Drawing.Size(84, 13)
        Me.TeltanorLabel10.TabIndex = 78
        Me.TeltanorLabel10.Text = "For the week of:"
        Me.TeltanorLabel10.WillDrawBorder = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.UcMFSSN1)
        Me.GroupBox2.Controls.Add(Me.UcMFLeaveGroup1)
        Me.GroupBox2.Controls.Add(Me.UcMFWorkLocation1)
        Me.GroupBox2.Controls.Add(Me.UcMFBargainingUnit1)
        Me.GroupBox2.Location = New System.Drawing.Point(25, 187)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(659, 228)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Optional Selection Criteria"
        '
        'UcMFSSN1
        '
        Me.UcMFSSN1.Count = 15
        Me.UcMFSSN1.Location = New System.Drawing.Point(48, 116)
        Me.UcMFSSN1.Name = "UcMFSSN1"
        Me.UcMFSSN1.Size = New System.Drawing.Size(584, 76)
        Me.UcMFSSN1.SSNType = 1
        Me.UcMFSSN1.TabIndex = 3
        '
        'UcMFLeaveGroup1
        '
        Me.UcMFLeaveGroup1.Location = New System.Drawing.Point(18, 84)
        Me.UcMFLeaveGroup1.Name = "UcMFLeaveGroup1"
        Me.UcMFLeaveGroup1.Size = New System.Drawing.Size(409, 26)
        Me.UcMFLeaveGroup1.TabIndex = 2
        '
        'UcMFWorkLocation1
        '
        Me.UcMFWorkLocation1.Location = New System.Drawing.Point(18, 52)
        Me.UcMFWorkLocation1.Name = "UcMFWorkLocation1"
        Me.UcMFWorkLocation1.Size = New System.Drawing.Size(509, 26)
        Me.UcMFWorkLocation1.TabIndex = 1
        '
        'UcMFBargainingUnit1
        '
        Me.UcMFBargainingUnit1.Location = New System.Drawing.Point(18, 20)
        Me.UcMFBargainingUnit1.Name = "UcMFBargainingUnit1"
        Me.UcMFBargainingUnit1.Size = New System.Drawing.Size(409, 26)
        Me.UcMFBargainingUnit1.TabIndex = 0
        '
        'ucPER770
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "ucPER770"
        Me.Size = New System.Drawing.Size(716, 470)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents qdateFrom As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorLabel10 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdateTo As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbReportType As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbSortOption As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel3 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel4 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qlblSsnMaskExp As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbBxSsnMask As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qlblSsnMask As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtSSNMaskChar As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents UcMFLeaveGroup1 As RalviDor.ucMFLeaveGroup
    Friend WithEvents UcMFWorkLocation1 As RalviDor.ucMFWorkLocation
    Friend WithEvents UcMFBargainingUnit1 As RalviDor.ucMFBargainingUnit
    Friend WithEvents UcMFSSN1 As RalviDor.ucMFSSN
End Class
