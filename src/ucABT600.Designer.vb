<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucABT600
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
        Me.qtxtBxRpTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qlblRpTitle = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qcmbBxReport = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.qlblReport = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qlblLV = New System.Windows.Forms.Label
        Me.qtxtLeaveGrp10 = New System.Windows.Forms.TextBox
        Me.qtxtLeaveGrp9 = New System.Windows.Forms.TextBox
        Me.qtxtLeaveGrp8 = New System.Windows.Forms.TextBox
        Me.qtxtLeaveGrp7 = New System.Windows.Forms.TextBox
        Me.qtxtLeaveGrp6 = New System.Windows.Forms.TextBox
        Me.qtxtLeaveGrp5 = New System.Windows.Forms.TextBox
        Me.qtxtLeaveGrp4 = New System.Windows.Forms.TextBox
        Me.qtxtLeaveGrp3 = New System.Windows.Forms.TextBox
        Me.qtxtLeaveGrp2 = New System.Windows.Forms.TextBox
        Me.qtxtLeaveGrp1 = New System.Windows.Forms.TextBox
        Me.qbttnLvGp = New System.Windows.Forms.Button
        Me.qcmbSortOption = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.SuspendLayout()
        '
        'qtxtBxRpTitle
        '
        Me.qtxtBxRpTitle.AllowNegativeNumbers = False
        Me.qtxtBxRpTitle.AssociateLabel = Nothing
        Me.qtxtBxRpTitle.AssociateLabelAutoSize = False
        Me.qtxtBxRpTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxRpTitle.AssociateLabelPadding = 0
        Me.qtxtBxRpTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default_value
        Me.qtxtBxRpTitle.AssociateLabelText = Nothing
        Me.qtxtBxRpTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxRpTitle.ChangeBackColorOnFocus = True
        Me.qtxtBxRpTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Default_value
        Me.qtxtBxRpTitle.Editable = True
        Me.qtxtBxRpTitle.EnforceLowerCase = False
        Me.qtxtBxRpTitle.EnforceNormalCase = False
        Me.qtxtBxRpTitle.EnforceUpperCase = False
        Me.qtxtBxRpTitle.HasAssociateLabel = False
        Me.qtxtBxRpTitle.Location = New System.Drawing.Point(217, 48)
        Me.qtxtBxRpTitle.MaxLength = 30
        Me.qtxtBxRpTitle.MoneyPrecision = 2
        Me.qtxtBxRpTitle.Name = "qtxtBxRpTitle"
        Me.qtxtBxRpTitle.Size = New System.Drawing.Size(417, 20)
        Me.qtxtBxRpTitle.TabIndex = 3
        '
        'qlblRpTitle
        '
        Me.qlblRpTitle.AutoSize = True
        Me.qlblRpTitle.BorderColor = System.Drawing.Color.Blue
        Me.qlblRpTitle.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblRpTitle.BorderWidth = 1.3!
        Me.qlblRpTitle.Location = New System.Drawing.Point(146, 51)
        Me.qlblRpTitle.Name = "qlblRpTitle"
        Me.qlblRpTitle.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblRpTitle.Size = New System.Drawing.Size(65, 13)
        Me.qlblRpTitle.TabIndex = 2
        Me.qlblRpTitle.Text = "Report Title:"
        Me.qlblRpTitle.WillDrawBorder = True
        '
        'qcmbBxReport
        '
        Me.qcmbBxReport.AssociateLabel = Nothing
        Me.qcmbBxReport.AssociateLabelAutoSize = False
        Me.qcmbBxReport.AssociateLabelHighlightOnFocus = False
        Me.qcmbBxReport.AssociateLabelPadding = 0
        Me.qcmbBxReport.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default_value
        Me.qcmbBxReport.AssociateLabelText = Nothing
        Me.qcmbBxReport.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbBxReport.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbBxReport.BackColor = System.Drawing.Color.White
        Me.qcmbBxReport.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBxReport.Editable = True
        Me.qcmbBxReport.FormattingEnabled = True
        Me.qcmbBxReport.GrowOnGotFocus = False
        Me.qcmbBxReport.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.Default_value
        Me.qcmbBxReport.HasAssociateLabel = False
        Me.qcmbBxReport.IsMasterFile = False
        Me.qcmbBxReport.Items.AddRange(New Object() {"R - Report Only", "U - Update and report"})
        Me.qcmbBxReport.Location = New System.Drawing.Point(217, 74)
        Me.qcmbBxReport.Name = "qcmbBxReport"
        Me.qcmbBxReport.Size = New System.Drawing.Size(214, 21)
        Me.qcmbBxReport.TabIndex = 5
        '
        'qlblReport
        '
        Me.qlblReport.AutoSize = True
        Me.qlblReport.BorderColor = System.Drawing.Color.Blue
        Me.qlblReport.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblReport.BorderWidth = 1.3!
        Me.qlblReport.Location = New System.Drawing.Point(148, 77)
        Me.qlblReport.Name = "qlblReport"
        Me.qlblReport.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblReport.Size = New System.Drawing.Size(64, 13)
        Me.qlblReport.TabIndex = 4
        Me.qlblReport.Text = "Run Option:"
        Me.qlblReport.WillDrawBorder = True
        '
        'qlblLV
        '
        Me.qlblLV.AutoSize = True
        Me.qlblLV.Location = New System.Drawing.Point(135, 131)
        Me.qlblLV.Name = "qlblLV"
        Me.qlblLV.Size = New System.Drawing.Size(77, 13)
        Me.qlblLV.TabIndex = 46
        Me.qlblLV.Text = "Leave Groups:"
        '
        'qtxtLeaveGrp10
        '
        Me.qtxtLeaveGrp10.Location = New System.Drawing.Point(526, 128)
        Me.qtxtLeaveGrp10.MaxLength = 2
        Me.qtxtLeaveGrp10.Name = "qtxtLeaveGrp10"
        Me.qtxtLeaveGrp10.Size = New System.Drawing.Size(28, 20)
        Me.qtxtLeaveGrp10.TabIndex = 45
        '
        'qtxtLeaveGrp9
        '
        Me.qtxtLeaveGrp9.Location = New System.Drawing.Point(492, 128)
        Me.qtxtLeaveGrp9.MaxLength = 2
        Me.qtxtLeaveGrp9.Name = "qtxtLeaveGrp9"
        Me.qtxtLeaveGrp9.Size = New System.Drawing.Size(28, 20)
        Me.qtxtLeaveGrp9.TabIndex = 44
        '
        'qtxtLeaveGrp8
        '
        Me.qtxtLeaveGrp8.Location = New System.Drawing.Point(458, 128)
        Me.qtxtLeaveGrp8.MaxLength = 2
        Me.qtxtLeaveGrp8.Name = "qtxtLeaveGrp8"
        Me.qtxtLeaveGrp8.Size = New System.Drawing.Size(28, 20)
        Me.qtxtLeaveGrp8.TabIndex = 43
        '
        'qtxtLeaveGrp7
        '
        Me.qtxtLeaveGrp7.Location = New System.Drawing.Point(424, 128)
        Me.qtxtLeaveGrp7.MaxLength = 2
        Me.qtxtLeaveGrp7.Name = "qtxtLeaveGrp7"
        Me.qtxtLeaveGrp7.Size = New System.Drawing.Size(28, 20)
        Me.qtxtLeaveGrp7.TabIndex = 42
        '
        'qtxtLeaveGrp6
        '
        Me.qtxtLeaveGrp6.Location = New System.Drawing.Point(388, 128)
        Me.qtxtLeaveGrp6.MaxLength = 2
        Me.qtxtLeaveGrp6.Name = "qtxtLeaveGrp6"
        Me.qtxtLeaveGrp6.Size = New System.Drawing.Size(28, 20)
        Me.qtxtLeaveGrp6.TabIndex = 41
        '
        'qtxtLeaveGrp5
        '
        Me.qtxtLeaveGrp5.Location = New System.Drawing.Point(354, 128)
        Me.qtxtLeaveGrp5.MaxLength = 2
        Me.qtxtLeaveGrp5.Name = "qtxtLeaveGrp5"
        Me.qtxtLeaveGrp5.Size = New System.Drawing.Size(28, 20)
        Me.qtxtLeaveGrp5.TabIndex = 40
        '
        'qtxtLeaveGrp4
        '
        Me.qtxtLeaveGrp4.Location = New System.Drawing.Point(320, 128)
        Me.qtxtLeaveGrp4.MaxLength = 2
        Me.qtxtLeaveGrp4.Name = "qtxtLeaveGrp4"
        Me.qtxtLeaveGrp4.Size = New System.Drawing.Size(28, 20)
        Me.qtxtLeaveGrp4.TabIndex = 39
        '
        'qtxtLeaveGrp3
        '
        Me.qtxtLeaveGrp3.Location = New System.Drawing.Point(285, 128)
        Me.qtxtLeaveGrp3.MaxLength = 2
        Me.qtxtLeaveGrp3.Name = "qtxtLeaveGrp3"
        Me.qtxtLeaveGrp3.Size = New System.Drawing.Size(28, 20)
        Me.qtxtLeaveGrp3.TabIndex = 38
        '
        'qtxtLeaveGrp2
        '
        Me.qtxtLeaveGrp2.Location = New System.Drawing.Point(251, 128)
        Me.qtxtLeaveGrp2.MaxLength = 2
        Me.qtxtLeaveGrp2.Name = "qtxtLeaveGrp2"
        Me.qtxtLeaveGrp2.Size = New System.Drawing.Size(28, 20)
        Me.qtxtLeaveGrp2.TabIndex = 37
        '
        'qtxtLeaveGrp1
        '
        Me.qtxtLeaveGrp1.Location = New System.Drawing.Point(217, 128)
        Me.qtxtLeaveGrp1.MaxLength = 2
        Me.qtxtLeaveGrp1.Name = "qtxtLeaveGrp1"
        Me.qtxtLeaveGrp1.Size = New System.Drawing.Size(28, 20)
        Me.qtxtLeaveGrp1.TabIndex = 36
        '
        'qbttnLvGp
        '
        Me.qbttnLvGp.Location = New System.Drawing.Point(103, 124)
        Me.qbttnLvGp.Name = "qbttnLvGp"
        Me.qbttnLvGp.Size = New System.Drawing.Size(26, 26)
        Me.qbttnLvGp.TabIndex = 35
        Me.qbttnLvGp.UseVisualStyleBackColor = True
        '
        'qcmbSortOption
        '
        Me.qcmbSortOption.AssociateLabel = Nothing
        Me.qcmbSortOption.AssociateLabelAutoSize = False
        Me.qcmbSortOption.AssociateLabelHighlightOnFocus = False
        Me.qcmbSortOption.AssociateLabelPadding = 0
        Me.qcmbSortOption.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Default_value
        Me.qcmbSortOption.AssociateLabelText = Nothing
        Me.qcmbSortOption.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbSortOption.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbSortOption.BackColor = System.Drawing.Color.White
        Me.qcmbSortOption.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSortOption.Editable = True
        Me.qcmbSortOption.FormattingEnabled = True
        Me.qcmbSortOption.GrowOnGotFocus = False
        Me.qcmbSortOption.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.Default_value
        Me.qcmbSortOption.HasAssociateLabel = False
        Me.qcmbSortOption.IsMasterFile = False
        Me.qcmbSortOption.Items.AddRange(New Object() {"R - Report Only", "U - Update and report"})
        Me.qcmbSortOption.Location = New System.Drawing.Point(217, 101)
        Me.qcmbSortOption.Name = "qcmbSortOption"
        Me.qcmbSortOption.Size = New System.Drawing.Size(178, 21)
        Me.qcmbSortOption.TabIndex = 48
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(148, 104)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(63, 13)
        Me.TeltanorLabel1.TabIndex = 47
        Me.TeltanorLabel1.Text = "Sort Option:"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'ucABT600
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qcmbSortOption)
        Me.Controls.Add(Me.TeltanorLabel1)
        Me.Controls.Add(Me.qlblLV)
        Me.Controls.Add(Me.qtxtLeaveGrp10)
        Me.Controls.Add(Me.qtxtLeaveGrp9)
        Me.Controls.Add(Me.qtxtLeaveGrp8)
        Me.Controls.Add(Me.qtxtLeaveGrp7)
        Me.Controls.Add(Me.qtxtLeaveGrp6)
        Me.Controls.Add(Me.qtxtLeaveGrp5)
        Me.Controls.Add(Me.qtxtLeaveGrp4)
        Me.Controls.Add(Me.qtxtLeaveGrp3)
        Me.Controls.Add(Me.qtxtLeaveGrp2)
        Me.Controls.Add(Me.qtxtLeaveGrp1)
        Me.Controls.Add(Me.qbttnLvGp)
        Me.Controls.Add(Me.qcmbBxReport)
        Me.Controls.Add(Me.qlblReport)
        Me.Controls.Add(Me.qtxtBxRpTitle)
        Me.Controls.Add(Me.qlblRpTitle)
        Me.Name = "ucABT600"
        Me.Size = New System.Drawing.Size(800, 656)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents qtxtBxRpTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qlblRpTitle As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbBxReport As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qlblReport As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qlblLV As System.Windows.Forms.Label
    Friend WithEvents qtxtLeaveGrp10 As System.Windows.Forms.TextBox
    Friend WithEvents qtxtLeaveGrp9 As System.Windows.Forms.TextBox
    Friend WithEvents qtxtLeaveGrp8 As System.Windows.Forms.TextBox
    Friend WithEvents qtxtLeaveGrp7 As System.Windows.Forms.TextBox
    Friend WithEvents qtxtLeaveGrp6 As System.Windows.Forms.TextBox
    Friend WithEvents qtxtLeaveGrp5 As System.Windows.Forms.TextBox
    Friend WithEvents qtxtLeaveGrp4 As System.Windows.Forms.TextBox
    Friend WithEvents qtxtLeaveGrp3 As System.Windows.Forms.TextBox
    Friend WithEvents qtxtLeaveGrp2 As System.Windows.Forms.TextBox
    Friend WithEvents qtxtLeaveGrp1 As System.Windows.Forms.TextBox
    Friend WithEvents qbttnLvGp As System.Windows.Forms.Button
    Friend WithEvents qcmbSortOption As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel

End Class
