<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPERCECN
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
        Me.TeltanorLabel4 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbMode = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtFY = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qcmbSSNMask = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel11 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblSsnMaskExp = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.UcMFSSN1 = New RalviDor.ucMFSSN()
        Me.UcMFPaySchedules1 = New RalviDor.ucMFPaySchedules()
        Me.SuspendLayout()
        '
        'TeltanorLabel4
        '
        Me.TeltanorLabel4.AutoSize = True
        Me.TeltanorLabel4.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel4.BorderWidth = 1.3!
        Me.TeltanorLabel4.Location = New System.Drawing.Point(98, 110)
        Me.TeltanorLabel4.Name = "TeltanorLabel4"
        Me.TeltanorLabel4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.Size = New System.Drawing.Size(29, 13)
        Me.TeltanorLabel4.TabIndex = 74
        Me.TeltanorLabel4.Text = "Sort:"
        Me.TeltanorLabel4.WillDrawBorder = True
        '
        'qcmbMode
        '
        Me.qcmbMode.AssociateLabel = Nothing
        Me.qcmbMode.AssociateLabelAutoSize = False
        Me.qcmbMode.AssociateLabelHighlightOnFocus = False
        Me.qcmbMode.AssociateLabelPadding = 0
        Me.qcmbMode.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qQCPcaptionLabelLeftOfControl
        Me.qcmbMode.AssociateLabelText = Nothing
        Me.qcmbMode.BackColor = System.Drawing.Color.White
        Me.qcmbMode.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbMode.Editable = True
        Me.qcmbMode.FormattingEnabled = True
        Me.qcmbMode.GrowOnGotFocus = False
        Me.qcmbMode.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.qGTFSno
        Me.qcmbMode.HasAssociateLabel = False
        Me.qcmbMode.IsMasterFile = False
        Me.qcmbMode.Location = New System.Drawing.Point(133, 107)
        Me.qcmbMode.Name = "qcmbMode"
        Me.qcmbMode.Size = New System.Drawing.Size(259, 21)
        Me.qcmbMode.TabIndex = 1
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.AutoSize = True
        Me.TeltanorLabel3.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel3.BorderWidth = 1.3!
        Me.TeltanorLabel3.Location = New System.Drawing.Point(67, 84)
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.Size = New System.Drawing.Size(62, 13)
        Me.TeltanorLabel3.TabIndex = 268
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
        Me.qtxtFY.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qQCPcaptionLabelLeftOfControl
        Me.qtxtFY.AssociateLabelText = Nothing
        Me.qtxtFY.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFY.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFY.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFY.ChangeBackColorOnFocus = True
        Me.qtxtFY.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qQTSintegers
        Me.qtxtFY.Editable = True
        Me.qtxtFY.EnforceLowerCase = False
        Me.qtxtFY.EnforceNormalCase = False
        Me.qtxtFY.EnforceUpperCase = False
        Me.qtxtFY.HasAssociateLabel = False
        Me.qtxtFY.Location = New System.Drawing.Point(133, 81)
        Me.qtxtFY.MaxLength = 2
        Me.qtxtFY.MoneyPrecision = 2
        Me.qtxtFY.Name = "qtxtFY"
        Me.qtxtFY.Size = New System.Drawing.Size(37, 20)
        Me.qtxtFY.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtFY.StripTabsFromClipboardText = True
        Me.qtxtFY.TabIndex = 0
        '
        'qcmbSSNMask
        '
        Me.qcmbSSNMask.AssociateLabel = Nothing
        Me.qcmbSSNMask.AssociateLabelAutoSize = False
        Me.qcmbSSNMask.AssociateLabelHighlightOnFocus = False
        Me.qcmbSSNMask.AssociateLabelPadding = 0
        Me.qcmbSSNMask.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qQCPcaptionLabelLeftOfControl
        Me.qcmbSSNMask.AssociateLabelText = Nothing
        Me.qcmbSSNMask.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbSSNMask.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbSSNMask.BackColor = System.Drawing.Color.White
        Me.qcmbSSNMask.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSSNMask.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSSNMask.Editable = True
        Me.qcmbSSNMask.FormattingEnabled = True
        Me.qcmbSSNMask.GrowOnGotFocus = False
        Me.qcmbSSNMask.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.qGTFSno
        Me.qcmbSSNMask.HasAssociateLabel = False
        Me.qcmbSSNMask.IsMasterFile = False
        Me.qcmbSSNMask.Items.AddRange(New Object() {"Select One ...", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "L", "R"})
        Me.qcmbSSNMask.Location = New System.Drawing.Point(133, 134)
        Me.qcmbSSNMask.Name = "qcmbSSNMask"
        Me.qcmbSSNMask.Size = New System.Drawing.Size(97, 21)
        Me.qcmbSSNMask.TabIndex = 2
        '
        'TeltanorLabel11
        '
        Me.TeltanorLabel11.AutoSize = True
        Me.TeltanorLabel11.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel11.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel11.BorderWidth = 1.3!
        Me.TeltanorLabel11.Location = New System.Drawing.Point(66, 137)
        Me.TeltanorLabel11.Name = "TeltanorLabel11"
        Me.TeltanorLabel11.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel11.Size = New System.Drawing.Size(61, 13)
        Me.TeltanorLabel11.TabIndex = 270
        Me.TeltanorLabel11.Text = "SSN Mask:"
        Me.TeltanorLabel11.WillDrawBorder = True
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(130, 174)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(168, 13)
        Me.TeltanorLabel1.TabIndex = 272
        Me.TeltanorLabel1.Text = "Leave Pay Schedules blank for all"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'qlblSsnMaskExp
        '
        Me.qlblSsnMaskExp.AutoSize = True
        Me.qlblSsnMaskExp.BorderColor = System.Drawing.Color.Blue
        Me.qlblSsnMaskExp.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblSsnMaskExp.BorderWidth = 1.3!
        Me.qlblSsnMaskExp.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.qlblSsnMaskExp.Location = New System.Drawing.Point(236, 137)
        Me.qlblSsnMaskExp.Name = "qlblSsnMaskExp"
        Me.qlblSsnMaskExp.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblSsnMaskExp.Size = New System.Drawing.Size(107, 13)
        Me.qlblSsnMaskExp.TabIndex = 273
        Me.qlblSsnMaskExp.Text = "0 = none, 1-9 = mask"
        Me.qlblSsnMaskExp.WillDrawBorder = True
        '
        'UcMFSSN1
        '
        Me.UcMFSSN1.Count = 5
        Me.UcMFSSN1.Location = New System.Drawing.Point(49, 229)
        Me.UcMFSSN1.Name = "UcMFSSN1"
        Me.UcMFSSN1.Size = New System.Drawing.Size(584, 54)
        Me.UcMFSSN1.SSNType = 1
        Me.UcMFSSN1.TabIndex = 4
        '
        'UcMFPaySchedules1
        '
        Me.UcMFPaySchedules1.Count = 5
        Me.UcMFPaySchedules1.Location = New System.Drawing.Point(16, 190)
        Me.UcMFPaySchedules1.Name = "UcMFPaySchedules1"
        Me.UcMFPaySchedules1.Size = New System.Drawing.Size(515, 33)
        Me.UcMFPaySchedules1.TabIndex = 3
        '
        'ucPERCECN
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qlblSsnMaskExp)
        Me.Controls.Add(Me.UcMFSSN1)
        Me.Controls.Add(Me.TeltanorLabel1)
        Me.Controls.Add(Me.UcMFPaySchedules1)
        Me.Controls.Add(Me.qcmbSSNMask)
        Me.Controls.Add(Me.TeltanorLabel11)
        Me.Controls.Add(Me.TeltanorLabel3)
        Me.Controls.Add(Me.qtxtFY)
        Me.Controls.Add(Me.TeltanorLabel4)
        Me.Controls.Add(Me.qcmbMode)
        Me.Name = "ucPERCECN"
        Me.Size = New System.Drawing.Size(670, 349)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TeltanorLabel4 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbMode As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel3 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtFY As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qcmbSSNMask As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel11 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents UcMFPaySchedules1 As RalviDor.ucMFPaySchedules
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents UcMFSSN1 As RalviDor.ucMFSSN
    Friend WithEvents qlblSsnMaskExp As TELTANORSystem.GUI.Controls.TELTANORLabel

End Class
