<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPRD100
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
        Me.qlblReport = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbSort = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qtxtBxRpTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel22 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.UcMFRuleSet1 = New RalviDor.ucMFRuleSet()
        Me.UcMFProgram1 = New RalviDor.ucMFProgram()
        Me.UcMFSystemID1 = New RalviDor.ucMFSystemID()
        Me.SuspendLayout()
        '
        'qlblReport
        '
        Me.qlblReport.AutoSize = True
        Me.qlblReport.BorderColor = System.Drawing.Color.Blue
        Me.qlblReport.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblReport.BorderWidth = 1.3!
        Me.qlblReport.Location = New System.Drawing.Point(81, 55)
        Me.qlblReport.Name = "qlblReport"
        Me.qlblReport.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblReport.Size = New System.Drawing.Size(44, 13)
        Me.qlblReport.TabIndex = 189
        Me.qlblReport.Text = "Sort By:"
        Me.qlblReport.WillDrawBorder = True
        '
        'qcmbSort
        '
        Me.qcmbSort.AssociateLabel = Nothing
        Me.qcmbSort.AssociateLabelAutoSize = False
        Me.qcmbSort.AssociateLabelHighlightOnFocus = False
        Me.qcmbSort.AssociateLabelPadding = 0
        Me.qcmbSort.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.BottomCenter
        Me.qcmbSort.AssociateLabelText = Nothing
        Me.qcmbSort.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbSort.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbSort.BackColor = System.Drawing.Color.White
        Me.qcmbSort.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSort.Editable = True
        Me.qcmbSort.FormattingEnabled = True
        Me.qcmbSort.GrowOnGotFocus = False
        Me.qcmbSort.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbSort.HasAssociateLabel = False
        Me.qcmbSort.IsMasterFile = False
        Me.qcmbSort.Items.AddRange(New Object() {"R - Report Only", "U - Update and report"})
        Me.qcmbSort.Location = New System.Drawing.Point(132, 52)
        Me.qcmbSort.Name = "qcmbSort"
        Me.qcmbSort.Size = New System.Drawing.Size(172, 21)
        Me.qcmbSort.TabIndex = 187
        '
        'qtxtBxRpTitle
        '
        Me.qtxtBxRpTitle.AllowNegativeNumbers = False
        Me.qtxtBxRpTitle.AssociateLabel = Nothing
        Me.qtxtBxRpTitle.AssociateLabelAutoSize = False
        Me.qtxtBxRpTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxRpTitle.AssociateLabelPadding = 0
        Me.qtxtBxRpTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.BottomCenter
        Me.qtxtBxRpTitle.AssociateLabelText = Nothing
        Me.qtxtBxRpTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxRpTitle.ChangeBackColorOnFocus = True
        Me.qtxtBxRpTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtBxRpTitle.Editable = True
        Me.qtxtBxRpTitle.EnforceLowerCase = False
        Me.qtxtBxRpTitle.EnforceNormalCase = False
        Me.qtxtBxRpTitle.EnforceUpperCase = False
        Me.qtxtBxRpTitle.HasAssociateLabel = False
        Me.qtxtBxRpTitle.Location = New System.Drawing.Point(132, 26)
        Me.qtxtBxRpTitle.MaxLength = 30
        Me.qtxtBxRpTitle.MoneyPrecision = CType(2, Short)
        Me.qtxtBxRpTitle.Name = "qtxtBxRpTitle"
        Me.qtxtBxRpTitle.Size = New System.Drawing.Size(460, 20)
        Me.qtxtBxRpTitle.TabIndex = 186
        '
        'TeltanorLabel22
        '
        Me.TeltanorLabel22.AutoSize = True
        Me.TeltanorLabel22.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel22.BorderWidth = 1.3!
        Me.TeltanorLabel22.Location = New System.Drawing.Point(63, 29)
        Me.TeltanorLabel22.Name = "TeltanorLabel22"
        Me.TeltanorLabel22.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.Size = New System.Drawing.Size(62, 13)
        Me.TeltanorLabel22.TabIndex = 188
        Me.TeltanorLabel22.Text = "Report Title"
        Me.TeltanorLabel22.WillDrawBorder = True
        '
        'UcMFRuleSet1
        '
        Me.UcMFRuleSet1.Count = 5
        Me.UcMFRuleSet1.FieldChanged = False
        Me.UcMFRuleSet1.Location = New System.Drawing.Point(16, 143)
        Me.UcMFRuleSet1.Name = "UcMFRuleSet1"
        Me.UcMFRuleSet1.Size = New System.Drawing.Size(527, 26)
        Me.UcMFRuleSet1.TabIndex = 192
        '
        'UcMFProgram1
        '
        Me.UcMFProgram1.Count = 5
        Me.UcMFProgram1.Location = New System.Drawing.Point(16, 111)
        Me.UcMFProgram1.Name = "UcMFProgram1"
        Me.UcMFProgram1.Size = New System.Drawing.Size(527, 26)
        Me.UcMFProgram1.TabIndex = 191
        '
        'UcMFSystemID1
        '
        Me.UcMFSystemID1.Count = 5
        Me.UcMFSystemID1.Location = New System.Drawing.Point(16, 79)
        Me.UcMFSystemID1.Name = "UcMFSystemID1"
        Me.UcMFSystemID1.Size = New System.Drawing.Size(288, 26)
        Me.UcMFSystemID1.TabIndex = 190
        '
        'ucPRD100
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.UcMFRuleSet1)
        Me.Controls.Add(Me.UcMFProgram1)
        Me.Controls.Add(Me.UcMFSystemID1)
        Me.Controls.Add(Me.qlblReport)
        Me.Controls.Add(Me.qcmbSort)
        Me.Controls.Add(Me.qtxtBxRpTitle)
        Me.Controls.Add(Me.TeltanorLabel22)
        Me.Name = "ucPRD100"
        Me.Size = New System.Drawing.Size(702, 391)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents qlblReport As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbSort As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qtxtBxRpTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel22 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents UcMFSystemID1 As ucMFSystemID
    Friend WithEvents UcMFProgram1 As ucMFProgram
    Friend WithEvents UcMFRuleSet1 As ucMFRuleSet

End Class
