<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPTA210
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
        Me.TeltanorLabel6 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbSite = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.txtBatch = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBxTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qlblTitle = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbTransactionType = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.SuspendLayout()
        '
        'TeltanorLabel6
        '
        Me.TeltanorLabel6.AutoSize = True
        Me.TeltanorLabel6.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel6.BorderWidth = 1.3!
        Me.TeltanorLabel6.Location = New System.Drawing.Point(129, 70)
        Me.TeltanorLabel6.Name = "TeltanorLabel6"
        Me.TeltanorLabel6.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.Size = New System.Drawing.Size(28, 13)
        Me.TeltanorLabel6.TabIndex = 280
        Me.TeltanorLabel6.Text = "Site:"
        Me.TeltanorLabel6.WillDrawBorder = True
        '
        'qcmbSite
        '
        Me.qcmbSite.AssociateLabel = Nothing
        Me.qcmbSite.AssociateLabelAutoSize = False
        Me.qcmbSite.AssociateLabelHighlightOnFocus = False
        Me.qcmbSite.AssociateLabelPadding = 0
        Me.qcmbSite.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbSite.AssociateLabelText = Nothing
        Me.qcmbSite.BackColor = System.Drawing.Color.White
        Me.qcmbSite.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSite.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSite.Editable = True
        Me.qcmbSite.FormattingEnabled = True
        Me.qcmbSite.GrowOnGotFocus = False
        Me.qcmbSite.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbSite.HasAssociateLabel = False
        Me.qcmbSite.IsMasterFile = False
        Me.qcmbSite.Location = New System.Drawing.Point(163, 67)
        Me.qcmbSite.Name = "qcmbSite"
        Me.qcmbSite.Size = New System.Drawing.Size(282, 21)
        Me.qcmbSite.TabIndex = 279
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = True
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = 1.3!
        Me.TeltanorLabel2.Location = New System.Drawing.Point(119, 44)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(38, 13)
        Me.TeltanorLabel2.TabIndex = 278
        Me.TeltanorLabel2.Text = "Batch:"
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'txtBatch
        '
        Me.txtBatch.AllowNegativeNumbers = False
        Me.txtBatch.AssociateLabel = Nothing
        Me.txtBatch.AssociateLabelAutoSize = False
        Me.txtBatch.AssociateLabelHighlightOnFocus = False
        Me.txtBatch.AssociateLabelPadding = 0
        Me.txtBatch.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.txtBatch.AssociateLabelText = Nothing
        Me.txtBatch.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtBatch.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtBatch.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtBatch.ChangeBackColorOnFocus = True
        Me.txtBatch.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AlphaNumeric
        Me.txtBatch.Editable = True
        Me.txtBatch.EnforceLowerCase = False
        Me.txtBatch.EnforceNormalCase = False
        Me.txtBatch.EnforceUpperCase = False
        Me.txtBatch.HasAssociateLabel = False
        Me.txtBatch.Location = New System.Drawing.Point(163, 41)
        Me.txtBatch.MaxLength = 4
        Me.txtBatch.MoneyPrecision = 2
        Me.txtBatch.Name = "txtBatch"
        Me.txtBatch.Size = New System.Drawing.Size(45, 20)
        Me.txtBatch.StripTabsAndNewlinesFromClipboardText = False
        Me.txtBatch.StripTabsFromClipboardText = True
        Me.txtBatch.TabIndex = 277
        '
        'qtxtBxTitle
        '
        Me.qtxtBxTitle.AllowNegativeNumbers = False
        Me.qtxtBxTitle.AssociateLabel = Nothing
        Me.qtxtBxTitle.AssociateLabelAutoSize = False
        Me.qtxtBxTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxTitle.AssociateLabelPadding = 0
        Me.qtxtBxTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBxTitle.AssociateLabelText = Nothing
        Me.qtxtBxTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxTitle.ChangeBackColorOnFocus = True
        Me.qtxtBxTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Any
        Me.qtxtBxTitle.Editable = True
        Me.qtxtBxTitle.EnforceLowerCase = False
        Me.qtxtBxTitle.EnforceNormalCase = False
        Me.qtxtBxTitle.EnforceUpperCase = False
        Me.qtxtBxTitle.HasAssociateLabel = False
        Me.qtxtBxTitle.Location = New System.Drawing.Point(163, 94)
        Me.qtxtBxTitle.MaxLength = 30
        Me.qtxtBxTitle.MoneyPrecision = 2
        Me.qtxtBxTitle.Name = "qtxtBxTitle"
        Me.qtxtBxTitle.Size = New System.Drawing.Size(360, 20)
        Me.qtxtBxTitle.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxTitle.StripTabsFromClipboardText = True
        Me.qtxtBxTitle.TabIndex = 282
        '
        'qlblTitle
        '
        Me.qlblTitle.AutoSize = True
        Me.qlblTitle.BorderColor = System.Drawing.Color.Blue
        Me.qlblTitle.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblTitle.BorderWidth = 1.3!
        Me.qlblTitle.Location = New System.Drawing.Point(95, 97)
        Me.qlblTitle.Name = "qlblTitle"
        Me.qlblTitle.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblTitle.Size = New System.Drawing.Size(62, 13)
        Me.qlblTitle.TabIndex = 281
        Me.qlblTitle.Text = "Report Title"
        Me.qlblTitle.WillDrawBorder = True
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.AutoSize = True
        Me.TeltanorLabel3.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel3.BorderWidth = 1.3!
        Me.TeltanorLabel3.Location = New System.Drawing.Point(64, 123)
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.Size = New System.Drawing.Size(93, 13)
        Me.TeltanorLabel3.TabIndex = 284
        Me.TeltanorLabel3.Text = "Transaction Type:"
        Me.TeltanorLabel3.WillDrawBorder = True
        '
        'qcmbTransactionType
        '
        Me.qcmbTransactionType.AssociateLabel = Nothing
        Me.qcmbTransactionType.AssociateLabelAutoSize = False
        Me.qcmbTransactionType.AssociateLabelHighlightOnFocus = False
        Me.qcmbTransactionType.AssociateLabelPadding = 0
        Me.qcmbTransactionType.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbTransactionType.AssociateLabelText = Nothing
        Me.qcmbTransactionType.BackColor = System.Drawing.Color.White
        Me.qcmbTransactionType.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbTransactionType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbTransactionType.Editable = True
        Me.qcmbTransactionType.FormattingEnabled = True
        Me.qcmbTransactionType.GrowOnGotFocus = False
        Me.qcmbTransactionType.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbTransactionType.HasAssociateLabel = False
        Me.qcmbTransactionType.IsMasterFile = False
        Me.qcmbTransactionType.Location = New System.Drawing.Point(163, 120)
        Me.qcmbTransactionType.Name = "qcmbTransactionType"
        Me.qcmbTransactionType.Size = New System.Drawing.Size(121, 21)
        Me.qcmbTransactionType.TabIndex = 283
        '
        'ucPTA210
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TeltanorLabel3)
        Me.Controls.Add(Me.qcmbTransactionType)
        Me.Controls.Add(Me.qtxtBxTitle)
        Me.Controls.Add(Me.qlblTitle)
        Me.Controls.Add(Me.TeltanorLabel6)
        Me.Controls.Add(Me.qcmbSite)
        Me.Controls.Add(Me.TeltanorLabel2)
        Me.Controls.Add(Me.txtBatch)
        Me.Name = "ucPTA210"
        Me.Size = New System.Drawing.Size(701, 259)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TeltanorLabel6 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbSite As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents txtBatch As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBxTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qlblTitle As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel3 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbTransactionType As TELTANORSystem.GUI.Controls.TELTANORComboBox
End Class
