Imports TELTANORSystem.GUI.Controls
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucABT998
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
        Me.qcmbDistrict = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel34 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.UcMFLeaveGroup1 = New RalviDor.ucMFLeaveGroup()
        Me.TeltanorLabel7 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbUpdate = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel23 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qdateCutoff = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.qtxtBxRpTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qlblRpTitle = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblSsnMaskExp = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.cboSSNMask = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel11 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.SuspendLayout
        '
        'qcmbDistrict
        '
        Me.qcmbDistrict.AssociateLabel = Nothing
        Me.qcmbDistrict.AssociateLabelAutoSize = false
        Me.qcmbDistrict.AssociateLabelHighlightOnFocus = false
        Me.qcmbDistrict.AssociateLabelPadding = 0
        Me.qcmbDistrict.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbDistrict.AssociateLabelText = Nothing
        Me.qcmbDistrict.BackColor = System.Drawing.Color.White
        Me.qcmbDistrict.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbDistrict.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbDistrict.Editable = true
        Me.qcmbDistrict.FormattingEnabled = true
        Me.qcmbDistrict.GrowOnGotFocus = false
        Me.qcmbDistrict.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.[Shared]
        Me.qcmbDistrict.HasAssociateLabel = false
        Me.qcmbDistrict.IsMasterFile = false
        Me.qcmbDistrict.Location = New System.Drawing.Point(222, 84)
        Me.qcmbDistrict.Name = "qcmbDistrict"
        Me.qcmbDistrict.Size = New System.Drawing.Size(241, 21)
        Me.qcmbDistrict.Sorted = true
        Me.qcmbDistrict.TabIndex = 213
        '
        'TeltanorLabel34
        '
        Me.TeltanorLabel34.AutoSize = true
        Me.TeltanorLabel34.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel34.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel34.BorderWidth = 1.3!
        Me.TeltanorLabel34.Location = New System.Drawing.Point(177, 87)
        Me.TeltanorLabel34.Name = "TeltanorLabel34"
        Me.TeltanorLabel34.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel34.Size = New System.Drawing.Size(42, 13)
        Me.TeltanorLabel34.TabIndex = 214
        Me.TeltanorLabel34.Text = "District:"
        Me.TeltanorLabel34.WillDrawBorder = true
        '
        'UcMFLeaveGroup1
        '
        Me.UcMFLeaveGroup1.Count = 1
        Me.UcMFLeaveGroup1.Location = New System.Drawing.Point(106, 111)
        Me.UcMFLeaveGroup1.Name = "UcMFLeaveGroup1"
        Me.UcMFLeaveGroup1.Size = New System.Drawing.Size(138, 26)
        Me.UcMFLeaveGroup1.TabIndex = 215
        '
        'TeltanorLabel7
        '
        Me.TeltanorLabel7.AutoSize = true
        Me.TeltanorLabel7.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel7.BorderWidth = 1.3!
        Me.TeltanorLabel7.Location = New System.Drawing.Point(174, 146)
        Me.TeltanorLabel7.Name = "TeltanorLabel7"
        Me.TeltanorLabel7.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.Size = New System.Drawing.Size(45, 13)
        Me.TeltanorLabel7.TabIndex = 231
        Me.TeltanorLabel7.Text = "Update:"
        Me.TeltanorLabel7.WillDrawBorder = true
        '
        'qcmbUpdate
        '
        Me.qcmbUpdate.AssociateLabel = Nothing
        Me.qcmbUpdate.AssociateLabelAutoSize = false
        Me.qcmbUpdate.AssociateLabelHighlightOnFocus = false
        Me.qcmbUpdate.AssociateLabelPadding = 0
        Me.qcmbUpdate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbUpdate.AssociateLabelText = Nothing
        Me.qcmbUpdate.BackColor = System.Drawing.Color.White
        Me.qcmbUpdate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbUpdate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbUpdate.Editable = true
        Me.qcmbUpdate.FormattingEnabled = true
        Me.qcmbUpdate.GrowOnGotFocus = false
        Me.qcmbUpdate.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbUpdate.HasAssociateLabel = false
        Me.qcmbUpdate.IsMasterFile = false
        Me.qcmbUpdate.Location = New System.Drawing.Point(222, 143)
        Me.qcmbUpdate.Name = "qcmbUpdate"
        Me.qcmbUpdate.Size = New System.Drawing.Size(221, 21)
        Me.qcmbUpdate.TabIndex = 230
        '
        'TeltanorLabel23
        '
        Me.TeltanorLabel23.AutoSize = true
        Me.TeltanorLabel23.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel23.BorderWidth = 1.3!
        Me.TeltanorLabel23.Location = New System.Drawing.Point(155, 174)
        Me.TeltanorLabel23.Name = "TeltanorLabel23"
        Me.TeltanorLabel23.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.Size = New System.Drawing.Size(64, 13)
        Me.TeltanorLabel23.TabIndex = 301
        Me.TeltanorLabel23.Text = "Cutoff Date:"
        Me.TeltanorLabel23.WillDrawBorder = true
        '
        'qdateCutoff
        '
        Me.qdateCutoff.AssociateLabel = Nothing
        Me.qdateCutoff.AssociateLabelAutoSize = false
        Me.qdateCutoff.AssociateLabelHighlightOnFocus = false
        Me.qdateCutoff.AssociateLabelPadding = 0
        Me.qdateCutoff.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qdateCutoff.AssociateLabelText = Nothing
        Me.qdateCutoff.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateCutoff.ChangeBackColorOnFocus = true
        Me.qdateCutoff.CustomFormat = "MM/dd/yyyy"
        Me.qdateCutoff.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.DefaultDate
        Me.qdateCutoff.DateOnScreen = New Date(2008, 11, 24, 0, 0, 0, 0)
        Me.qdateCutoff.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.MMDDCCYY
        Me.qdateCutoff.Editable = true
        Me.qdateCutoff.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateCutoff.HasAssociateLabel = false
        Me.qdateCutoff.Location = New System.Drawing.Point(222, 170)
        Me.qdateCutoff.Name = "qdateCutoff"
        Me.qdateCutoff.Size = New System.Drawing.Size(98, 20)
        Me.qdateCutoff.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Manual
        Me.qdateCutoff.TabIndex = 300
        Me.qdateCutoff.TabStop = false
        Me.qdateCutoff.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'qtxtBxRpTitle
        '
        Me.qtxtBxRpTitle.AllowNegativeNumbers = false
        Me.qtxtBxRpTitle.AssociateLabel = Nothing
        Me.qtxtBxRpTitle.AssociateLabelAutoSize = false
        Me.qtxtBxRpTitle.AssociateLabelHighlightOnFocus = false
        Me.qtxtBxRpTitle.AssociateLabelPadding = 0
        Me.qtxtBxRpTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBxRpTitle.AssociateLabelText = Nothing
        Me.qtxtBxRpTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.qtxtBxRpTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240,Byte),Integer), CType(CType(248,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.qtxtBxRpTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(250,Byte),Integer), CType(CType(205,Byte),Integer))
        Me.qtxtBxRpTitle.ChangeBackColorOnFocus = true
        Me.qtxtBxRpTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.ValidText
        Me.qtxtBxRpTitle.Editable = true
        Me.qtxtBxRpTitle.EnforceLowerCase = false
        Me.qtxtBxRpTitle.EnforceNormalCase = false
        Me.qtxtBxRpTitle.EnforceUpperCase = false
        Me.qtxtBxRpTitle.HasAssociateLabel = false
        Me.qtxtBxRpTitle.Location = New System.Drawing.Point(222, 196)
        Me.qtxtBxRpTitle.MaxLength = 30
        Me.qtxtBxRpTitle.MoneyPrecision = 2
        Me.qtxtBxRpTitle.Name = "qtxtBxRpTitle"
        Me.qtxtBxRpTitle.Size = New System.Drawing.Size(417, 20)
        Me.qtxtBxRpTitle.StripTabsAndNewlinesFromClipboardText = false
        Me.qtxtBxRpTitle.StripTabsFromClipboardText = true
        Me.qtxtBxRpTitle.TabIndex = 302
        '
        'qlblRpTitle
        '
        Me.qlblRpTitle.AutoSize = true
        Me.qlblRpTitle.BorderColor = System.Drawing.Color.Blue
        Me.qlblRpTitle.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblRpTitle.BorderWidth = 1.3!
        Me.qlblRpTitle.Location = New System.Drawing.Point(154, 199)
        Me.qlblRpTitle.Name = "qlblRpTitle"
        Me.qlblRpTitle.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblRpTitle.Size = New System.Drawing.Size(65, 13)
        Me.qlblRpTitle.TabIndex = 303
        Me.qlblRpTitle.Text = "Report Title:"
        Me.qlblRpTitle.WillDrawBorder = true
        '
        'qlblSsnMaskExp
        '
        Me.qlblSsnMaskExp.AutoSize = true
        Me.qlblSsnMaskExp.BorderColor = System.Drawing.Color.Blue
        Me.qlblSsnMaskExp.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblSsnMaskExp.BorderWidth = 1.3!
        Me.qlblSsnMaskExp.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.qlblSsnMaskExp.Location = New System.Drawing.Point(332, 225)
        Me.qlblSsnMaskExp.Name = "qlblSsnMaskExp"
        Me.qlblSsnMaskExp.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblSsnMaskExp.Size = New System.Drawing.Size(107, 13)
        Me.qlblSsnMaskExp.TabIndex = 341
        Me.qlblSsnMaskExp.Text = "0 = none, 1-9 = mask"
        Me.qlblSsnMaskExp.WillDrawBorder = true
        '
        'cboSSNMask
        '
        Me.cboSSNMask.AssociateLabel = Nothing
        Me.cboSSNMask.AssociateLabelAutoSize = false
        Me.cboSSNMask.AssociateLabelHighlightOnFocus = false
        Me.cboSSNMask.AssociateLabelPadding = 0
        Me.cboSSNMask.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.cboSSNMask.AssociateLabelText = Nothing
        Me.cboSSNMask.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.cboSSNMask.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboSSNMask.BackColor = System.Drawing.Color.White
        Me.cboSSNMask.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.cboSSNMask.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSSNMask.Editable = true
        Me.cboSSNMask.FormattingEnabled = true
        Me.cboSSNMask.GrowOnGotFocus = false
        Me.cboSSNMask.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.cboSSNMask.HasAssociateLabel = false
        Me.cboSSNMask.IsMasterFile = false
        Me.cboSSNMask.Location = New System.Drawing.Point(222, 222)
        Me.cboSSNMask.Name = "cboSSNMask"
        Me.cboSSNMask.Size = New System.Drawing.Size(104, 21)
        Me.cboSSNMask.TabIndex = 339
        '
        'TeltanorLabel11
        '
        Me.TeltanorLabel11.AutoSize = true
        Me.TeltanorLabel11.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel11.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel11.BorderWidth = 1.3!
        Me.TeltanorLabel11.Location = New System.Drawing.Point(158, 225)
        Me.TeltanorLabel11.Name = "TeltanorLabel11"
        Me.TeltanorLabel11.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel11.Size = New System.Drawing.Size(61, 13)
        Me.TeltanorLabel11.TabIndex = 340
        Me.TeltanorLabel11.Text = "SSN Mask:"
        Me.TeltanorLabel11.WillDrawBorder = true
        '
        'ucABT998
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qlblSsnMaskExp)
        Me.Controls.Add(Me.cboSSNMask)
        Me.Controls.Add(Me.TeltanorLabel11)
        Me.Controls.Add(Me.qtxtBxRpTitle)
        Me.Controls.Add(Me.qlblRpTitle)
        Me.Controls.Add(Me.TeltanorLabel23)
        Me.Controls.Add(Me.qdateCutoff)
        Me.Controls.Add(Me.TeltanorLabel7)
        Me.Controls.Add(Me.qcmbUpdate)
        Me.Controls.Add(Me.UcMFLeaveGroup1)
        Me.Controls.Add(Me.qcmbDistrict)
        Me.Controls.Add(Me.TeltanorLabel34)
        Me.Name = "ucABT998"
        Me.Size = New System.Drawing.Size(823, 270)
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents qcmbDistrict As TELTANORComboBox
    Friend WithEvents TeltanorLabel34 As TELTANORLabel
    Friend WithEvents UcMFLeaveGroup1 As ucMFLeaveGroup
    Friend WithEvents TeltanorLabel7 As TELTANORLabel
    Friend WithEvents qcmbUpdate As TELTANORComboBox
    Friend WithEvents TeltanorLabel23 As TELTANORLabel
    Friend WithEvents qdateCutoff As TELTANORDateTimePicker2
    Friend WithEvents qtxtBxRpTitle As TELTANORTextBox
    Friend WithEvents qlblRpTitle As TELTANORLabel
    Friend WithEvents qlblSsnMaskExp As TELTANORLabel
    Friend WithEvents cboSSNMask As TELTANORComboBox
    Friend WithEvents TeltanorLabel11 As TELTANORLabel

End Class
