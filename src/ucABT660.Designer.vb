<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucABT660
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
        Me.qcmbBxReport = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.qlblReport = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtBxRpTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qlblRpTitle = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qcmbSortOption = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qdateDateFrom = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
        Me.qdateDateTo = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
        Me.TeltanorLabel23 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.SuspendLayout()
        '
        'qcmbBxReport
        '
        Me.qcmbBxReport.AssociateLabel = Nothing
        Me.qcmbBxReport.AssociateLabelAutoSize = False
        Me.qcmbBxReport.AssociateLabelHighlightOnFocus = False
        Me.qcmbBxReport.AssociateLabelPadding = 0
        Me.qcmbBxReport.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qCLP_Left
        Me.qcmbBxReport.AssociateLabelText = Nothing
        Me.qcmbBxReport.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbBxReport.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbBxReport.BackColor = System.Drawing.Color.White
        Me.qcmbBxReport.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBxReport.Editable = True
        Me.qcmbBxReport.FormattingEnabled = True
        Me.qcmbBxReport.GrowOnGotFocus = False
        Me.qcmbBxReport.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.qGRW_NO_GROW_TO_FIT
        Me.qcmbBxReport.HasAssociateLabel = False
        Me.qcmbBxReport.IsMasterFile = False
        Me.qcmbBxReport.Items.AddRange(New Object() {"R - Report Only", "U - Update and report"})
        Me.qcmbBxReport.Location = New System.Drawing.Point(189, 82)
        Me.qcmbBxReport.Name = "qcmbBxReport"
        Me.qcmbBxReport.Size = New System.Drawing.Size(214, 21)
        Me.qcmbBxReport.TabIndex = 9
        '
        'qlblReport
        '
        Me.qlblReport.AutoSize = True
        Me.qlblReport.BorderColor = System.Drawing.Color.Blue
        Me.qlblReport.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblReport.BorderWidth = 1.3!
        Me.qlblReport.Location = New System.Drawing.Point(120, 85)
        Me.qlblReport.Name = "qlblReport"
        Me.qlblReport.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblReport.Size = New System.Drawing.Size(64, 13)
        Me.qlblReport.TabIndex = 8
        Me.qlblReport.Text = "Run Option:"
        Me.qlblReport.WillDrawBorder = True
        '
        'qtxtBxRpTitle
        '
        Me.qtxtBxRpTitle.AllowNegativeNumbers = False
        Me.qtxtBxRpTitle.AssociateLabel = Nothing
        Me.qtxtBxRpTitle.AssociateLabelAutoSize = False
        Me.qtxtBxRpTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxRpTitle.AssociateLabelPadding = 0
        Me.qtxtBxRpTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qCLP_Left
        Me.qtxtBxRpTitle.AssociateLabelText = Nothing
        Me.qtxtBxRpTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxRpTitle.ChangeBackColorOnFocus = True
        Me.qtxtBxRpTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qTXT_none
        Me.qtxtBxRpTitle.Editable = True
        Me.qtxtBxRpTitle.EnforceLowerCase = False
        Me.qtxtBxRpTitle.EnforceNormalCase = False
        Me.qtxtBxRpTitle.EnforceUpperCase = False
        Me.qtxtBxRpTitle.HasAssociateLabel = False
        Me.qtxtBxRpTitle.Location = New System.Drawing.Point(189, 56)
        Me.qtxtBxRpTitle.MaxLength = 30
        Me.qtxtBxRpTitle.MoneyPrecision = 2
        Me.qtxtBxRpTitle.Name = "qtxtBxRpTitle"
        Me.qtxtBxRpTitle.Size = New System.Drawing.Size(417, 20)
        Me.qtxtBxRpTitle.TabIndex = 7
        '
        'qlblRpTitle
        '
        Me.qlblRpTitle.AutoSize = True
        Me.qlblRpTitle.BorderColor = System.Drawing.Color.Blue
        Me.qlblRpTitle.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblRpTitle.BorderWidth = 1.3!
        Me.qlblRpTitle.Location = New System.Drawing.Point(118, 59)
        Me.qlblRpTitle.Name = "qlblRpTitle"
        Me.qlblRpTitle.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblRpTitle.Size = New System.Drawing.Size(65, 13)
        Me.qlblRpTitle.TabIndex = 6
        Me.qlblRpTitle.Text = "Report Title:"
        Me.qlblRpTitle.WillDrawBorder = True
        '
        'qcmbSortOption
        '
        Me.qcmbSortOption.AssociateLabel = Nothing
        Me.qcmbSortOption.AssociateLabelAutoSize = False
        Me.qcmbSortOption.AssociateLabelHighlightOnFocus = False
        Me.qcmbSortOption.AssociateLabelPadding = 0
        Me.qcmbSortOption.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qCLP_Left
        Me.qcmbSortOption.AssociateLabelText = Nothing
        Me.qcmbSortOption.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbSortOption.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbSortOption.BackColor = System.Drawing.Color.White
        Me.qcmbSortOption.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSortOption.Editable = True
        Me.qcmbSortOption.FormattingEnabled = True
        Me.qcmbSortOption.GrowOnGotFocus = False
        Me.qcmbSortOption.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.qGRW_NO_GROW_TO_FIT
        Me.qcmbSortOption.HasAssociateLabel = False
        Me.qcmbSortOption.IsMasterFile = False
        Me.qcmbSortOption.Items.AddRange(New Object() {"R - Report Only", "U - Update and report"})
        Me.qcmbSortOption.Location = New System.Drawing.Point(189, 109)
        Me.qcmbSortOption.Name = "qcmbSortOption"
        Me.qcmbSortOption.Size = New System.Drawing.Size(178, 21)
        Me.qcmbSortOption.TabIndex = 68
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(120, 112)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(63, 13)
        Me.TeltanorLabel1.TabIndex = 67
        Me.TeltanorLabel1.Text = "Sort Option:"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = True
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = 1.3!
        Me.TeltanorLabel2.Location = New System.Drawing.Point(308, 140)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(23, 13)
        Me.TeltanorLabel2.TabIndex = 106
        Me.TeltanorLabel2.Text = "To:"
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'qdateDateFrom
        '
        Me.qdateDateFrom.AssociateLabel = Nothing
        Me.qdateDateFrom.AssociateLabelAutoSize = False
        Me.qdateDateFrom.AssociateLabelHighlightOnFocus = False
        Me.qdateDateFrom.AssociateLabelPadding = 0
        Me.qdateDateFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qCLP_Left
        Me.qdateDateFrom.AssociateLabelText = Nothing
        Me.qdateDateFrom.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateDateFrom.ChangeBackColorOnFocus = True
        Me.qdateDateFrom.CustomFormat = "MM/dd/yyyy"
        Me.qdateDateFrom.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.qDOE_todate
        Me.qdateDateFrom.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.qDTF_custom
        Me.qdateDateFrom.Editable = True
        Me.qdateDateFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateDateFrom.HasAssociateLabel = False
        Me.qdateDateFrom.Location = New System.Drawing.Point(189, 136)
        Me.qdateDateFrom.Name = "qdateDateFrom"
        Me.qdateDateFrom.Size = New System.Drawing.Size(98, 20)
        Me.qdateDateFrom.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.qDPS_none
        Me.qdateDateFrom.TabIndex = 103
        Me.qdateDateFrom.TabStop = False
        Me.qdateDateFrom.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'qdateDateTo
        '
        Me.qdateDateTo.AssociateLabel = Nothing
        Me.qdateDateTo.AssociateLabelAutoSize = False
        Me.qdateDateTo.AssociateLabelHighlightOnFocus = False
        Me.qdateDateTo.AssociateLabelPadding = 0
        Me.qdateDateTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qCLP_Left
        Me.qdateDateTo.AssociateLabelText = Nothing
        Me.qdateDateTo.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateDateTo.ChangeBackColorOnFocus = True
        Me.qdateDateTo.CustomFormat = "MM/dd/yyyy"
        Me.qdateDateTo.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.qDOE_todate
        Me.qdateDateTo.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.qDTF_custom
        Me.qdateDateTo.Editable = True
        Me.qdateDateTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateDateTo.HasAssociateLabel = False
        Me.qdateDateTo.Location = New System.Drawing.Point(337, 136)
        Me.qdateDateTo.Name = "qdateDateTo"
        Me.qdateDateTo.Size = New System.Drawing.Size(98, 20)
        Me.qdateDateTo.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.qDPS_none
        Me.qdateDateTo.TabIndex = 104
        Me.qdateDateTo.TabStop = False
        Me.qdateDateTo.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'TeltanorLabel23
        '
        Me.TeltanorLabel23.AutoSize = True
        Me.TeltanorLabel23.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel23.BorderWidth = 1.3!
        Me.TeltanorLabel23.Location = New System.Drawing.Point(115, 140)
        Me.TeltanorLabel23.Name = "TeltanorLabel23"
        Me.TeltanorLabel23.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.Size = New System.Drawing.Size(68, 13)
        Me.TeltanorLabel23.TabIndex = 105
        Me.TeltanorLabel23.Text = "Date Range:"
        Me.TeltanorLabel23.WillDrawBorder = True
        '
        'ucABT660
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qtxtBxRpTitle)
        Me.Controls.Add(Me.qlblRpTitle)
        Me.Controls.Add(Me.TeltanorLabel2)
        Me.Controls.Add(Me.qdateDateTo)
        Me.Controls.Add(Me.qdateDateFrom)
        Me.Controls.Add(Me.TeltanorLabel23)
        Me.Controls.Add(Me.qcmbSortOption)
        Me.Controls.Add(Me.TeltanorLabel1)
        Me.Controls.Add(Me.qcmbBxReport)
        Me.Controls.Add(Me.qlblReport)
        Me.Name = "ucABT660"
        Me.Size = New System.Drawing.Size(800, 656)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents qcmbBxReport As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qlblReport As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtBxRpTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qlblRpTitle As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbSortOption As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdateDateFrom As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qdateDateTo As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorLabel23 As TELTANORSystem.GUI.Controls.TELTANORLabel

End Class
