<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPTA400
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
        Me.QssLabel3 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qcmbOption = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.qtxtBxTitle = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qlblTitle = New QSSSystem.GUI.Controls.QSSLabel()
        Me.QssLabel2 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.txtBatch = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.QssLabel1 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qtxtYear = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.SuspendLayout()
        '
        'QssLabel3
        '
        Me.QssLabel3.AutoSize = True
        Me.QssLabel3.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel3.BorderWidth = 1.3!
        Me.QssLabel3.Location = New System.Drawing.Point(82, 141)
        Me.QssLabel3.Name = "QssLabel3"
        Me.QssLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel3.Size = New System.Drawing.Size(76, 13)
        Me.QssLabel3.TabIndex = 292
        Me.QssLabel3.Text = "Report Option:"
        Me.QssLabel3.WillDrawBorder = True
        '
        'qcmbOption
        '
        Me.qcmbOption.AssociateLabel = Nothing
        Me.qcmbOption.AssociateLabelAutoSize = False
        Me.qcmbOption.AssociateLabelHighlightOnFocus = False
        Me.qcmbOption.AssociateLabelPadding = 0
        Me.qcmbOption.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.North
        Me.qcmbOption.AssociateLabelText = Nothing
        Me.qcmbOption.BackColor = System.Drawing.Color.White
        Me.qcmbOption.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbOption.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbOption.Editable = True
        Me.qcmbOption.FormattingEnabled = True
        Me.qcmbOption.GrowOnGotFocus = False
        Me.qcmbOption.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.GrowToFitNone
        Me.qcmbOption.HasAssociateLabel = False
        Me.qcmbOption.IsMasterFile = False
        Me.qcmbOption.Location = New System.Drawing.Point(164, 138)
        Me.qcmbOption.Name = "qcmbOption"
        Me.qcmbOption.Size = New System.Drawing.Size(121, 21)
        Me.qcmbOption.TabIndex = 3
        '
        'qtxtBxTitle
        '
        Me.qtxtBxTitle.AllowNegativeNumbers = False
        Me.qtxtBxTitle.AssociateLabel = Nothing
        Me.qtxtBxTitle.AssociateLabelAutoSize = False
        Me.qtxtBxTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxTitle.AssociateLabelPadding = 0
        Me.qtxtBxTitle.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.North
        Me.qtxtBxTitle.AssociateLabelText = Nothing
        Me.qtxtBxTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxTitle.ChangeBackColorOnFocus = True
        Me.qtxtBxTitle.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.General
        Me.qtxtBxTitle.Editable = True
        Me.qtxtBxTitle.EnforceLowerCase = False
        Me.qtxtBxTitle.EnforceNormalCase = False
        Me.qtxtBxTitle.EnforceUpperCase = False
        Me.qtxtBxTitle.HasAssociateLabel = False
        Me.qtxtBxTitle.Location = New System.Drawing.Point(164, 112)
        Me.qtxtBxTitle.MaxLength = 30
        Me.qtxtBxTitle.MoneyPrecision = 2
        Me.qtxtBxTitle.Name = "qtxtBxTitle"
        Me.qtxtBxTitle.Size = New System.Drawing.Size(360, 20)
        Me.qtxtBxTitle.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxTitle.StripTabsFromClipboardText = True
        Me.qtxtBxTitle.TabIndex = 2
        '
        'qlblTitle
        '
        Me.qlblTitle.AutoSize = True
        Me.qlblTitle.BorderColor = System.Drawing.Color.Blue
        Me.qlblTitle.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblTitle.BorderWidth = 1.3!
        Me.qlblTitle.Location = New System.Drawing.Point(96, 115)
        Me.qlblTitle.Name = "qlblTitle"
        Me.qlblTitle.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblTitle.Size = New System.Drawing.Size(62, 13)
        Me.qlblTitle.TabIndex = 289
        Me.qlblTitle.Text = "Report Title"
        Me.qlblTitle.WillDrawBorder = True
        '
        'QssLabel2
        '
        Me.QssLabel2.AutoSize = True
        Me.QssLabel2.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel2.BorderWidth = 1.3!
        Me.QssLabel2.Location = New System.Drawing.Point(120, 62)
        Me.QssLabel2.Name = "QssLabel2"
        Me.QssLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel2.Size = New System.Drawing.Size(38, 13)
        Me.QssLabel2.TabIndex = 286
        Me.QssLabel2.Text = "Batch:"
        Me.QssLabel2.WillDrawBorder = True
        '
        'txtBatch
        '
        Me.txtBatch.AllowNegativeNumbers = False
        Me.txtBatch.AssociateLabel = Nothing
        Me.txtBatch.AssociateLabelAutoSize = False
        Me.txtBatch.AssociateLabelHighlightOnFocus = False
        Me.txtBatch.AssociateLabelPadding = 0
        Me.txtBatch.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.North
        Me.txtBatch.AssociateLabelText = Nothing
        Me.txtBatch.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtBatch.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtBatch.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtBatch.ChangeBackColorOnFocus = True
        Me.txtBatch.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Numerical
        Me.txtBatch.Editable = True
        Me.txtBatch.EnforceLowerCase = False
        Me.txtBatch.EnforceNormalCase = False
        Me.txtBatch.EnforceUpperCase = False
        Me.txtBatch.HasAssociateLabel = False
        Me.txtBatch.Location = New System.Drawing.Point(164, 59)
        Me.txtBatch.MaxLength = 4
        Me.txtBatch.MoneyPrecision = 2
        Me.txtBatch.Name = "txtBatch"
        Me.txtBatch.Size = New System.Drawing.Size(45, 20)
        Me.txtBatch.StripTabsAndNewlinesFromClipboardText = False
        Me.txtBatch.StripTabsFromClipboardText = True
        Me.txtBatch.TabIndex = 0
        '
        'QssLabel1
        '
        Me.QssLabel1.AutoSize = True
        Me.QssLabel1.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel1.BorderWidth = 1.3!
        Me.QssLabel1.Location = New System.Drawing.Point(96, 88)
        Me.QssLabel1.Name = "QssLabel1"
        Me.QssLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel1.Size = New System.Drawing.Size(62, 13)
        Me.QssLabel1.TabIndex = 294
        Me.QssLabel1.Text = "Fiscal Year:"
        Me.QssLabel1.WillDrawBorder = True
        '
        'qtxtYear
        '
        Me.qtxtYear.AllowNegativeNumbers = False
        Me.qtxtYear.AssociateLabel = Nothing
        Me.qtxtYear.AssociateLabelAutoSize = False
        Me.qtxtYear.AssociateLabelHighlightOnFocus = False
        Me.qtxtYear.AssociateLabelPadding = 0
        Me.qtxtYear.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.North
        Me.qtxtYear.AssociateLabelText = Nothing
        Me.qtxtYear.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYear.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYear.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtYear.ChangeBackColorOnFocus = True
        Me.qtxtYear.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Numerical
        Me.qtxtYear.Editable = True
        Me.qtxtYear.EnforceLowerCase = False
        Me.qtxtYear.EnforceNormalCase = False
        Me.qtxtYear.EnforceUpperCase = False
        Me.qtxtYear.HasAssociateLabel = False
        Me.qtxtYear.Location = New System.Drawing.Point(164, 85)
        Me.qtxtYear.MaxLength = 2
        Me.qtxtYear.MoneyPrecision = 2
        Me.qtxtYear.Name = "qtxtYear"
        Me.qtxtYear.Size = New System.Drawing.Size(29, 20)
        Me.qtxtYear.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtYear.StripTabsFromClipboardText = True
        Me.qtxtYear.TabIndex = 1
        '
        'ucPTA400
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.QssLabel1)
        Me.Controls.Add(Me.qtxtYear)
        Me.Controls.Add(Me.QssLabel3)
        Me.Controls.Add(Me.qcmbOption)
        Me.Controls.Add(Me.qtxtBxTitle)
        Me.Controls.Add(Me.qlblTitle)
        Me.Controls.Add(Me.QssLabel2)
        Me.Controls.Add(Me.txtBatch)
        Me.Name = "ucPTA400"
        Me.Size = New System.Drawing.Size(653, 272)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents QssLabel3 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents qcmbOption As QSSSystem.GUI.Controls.QSSComboBox
    Friend WithEvents qtxtBxTitle As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qlblTitle As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssLabel2 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents txtBatch As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents QssLabel1 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents qtxtYear As QSSSystem.GUI.Controls.QSSTextBox

End Class
