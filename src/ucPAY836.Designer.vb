<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPAY836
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
        Me.qtxtYear = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.QssLabel1 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qcmbDistrict = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.QssLabel3 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qtxtBxRepTitle3 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qlblRepTitle3 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.SuspendLayout()
        '
        'qtxtYear
        '
        Me.qtxtYear.AllowNegativeNumbers = False
        Me.qtxtYear.AssociateLabel = Nothing
        Me.qtxtYear.AssociateLabelAutoSize = False
        Me.qtxtYear.AssociateLabelHighlightOnFocus = False
        Me.qtxtYear.AssociateLabelPadding = 0
        Me.qtxtYear.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.ssCLPosSouthEast
        Me.qtxtYear.AssociateLabelText = Nothing
        Me.qtxtYear.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYear.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYear.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtYear.ChangeBackColorOnFocus = True
        Me.qtxtYear.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.ssOnlyNumbers
        Me.qtxtYear.Editable = True
        Me.qtxtYear.EnforceLowerCase = False
        Me.qtxtYear.EnforceNormalCase = False
        Me.qtxtYear.EnforceUpperCase = False
        Me.qtxtYear.HasAssociateLabel = False
        Me.qtxtYear.Location = New System.Drawing.Point(258, 243)
        Me.qtxtYear.MaxLength = 2
        Me.qtxtYear.MoneyPrecision = 2
        Me.qtxtYear.Name = "qtxtYear"
        Me.qtxtYear.Size = New System.Drawing.Size(28, 20)
        Me.qtxtYear.TabIndex = 2
        '
        'QssLabel1
        '
        Me.QssLabel1.AutoSize = True
        Me.QssLabel1.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel1.BorderWidth = 1.3!
        Me.QssLabel1.Location = New System.Drawing.Point(175, 246)
        Me.QssLabel1.Name = "QssLabel1"
        Me.QssLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel1.Size = New System.Drawing.Size(77, 13)
        Me.QssLabel1.TabIndex = 184
        Me.QssLabel1.Text = "Calendar Year:"
        Me.QssLabel1.WillDrawBorder = True
        '
        'qcmbDistrict
        '
        Me.qcmbDistrict.AssociateLabel = Nothing
        Me.qcmbDistrict.AssociateLabelAutoSize = False
        Me.qcmbDistrict.AssociateLabelHighlightOnFocus = False
        Me.qcmbDistrict.AssociateLabelPadding = 0
        Me.qcmbDistrict.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.ssCLPosSouthEast
        Me.qcmbDistrict.AssociateLabelText = Nothing
        Me.qcmbDistrict.BackColor = System.Drawing.Color.White
        Me.qcmbDistrict.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbDistrict.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbDistrict.Editable = True
        Me.qcmbDistrict.FormattingEnabled = True
        Me.qcmbDistrict.GrowOnGotFocus = False
        Me.qcmbDistrict.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.ssGrowToFit
        Me.qcmbDistrict.HasAssociateLabel = False
        Me.qcmbDistrict.IsMasterFile = False
        Me.qcmbDistrict.Location = New System.Drawing.Point(258, 190)
        Me.qcmbDistrict.Name = "qcmbDistrict"
        Me.qcmbDistrict.Size = New System.Drawing.Size(241, 21)
        Me.qcmbDistrict.Sorted = True
        Me.qcmbDistrict.TabIndex = 0
        '
        'QssLabel3
        '
        Me.QssLabel3.AutoSize = True
        Me.QssLabel3.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel3.BorderWidth = 1.3!
        Me.QssLabel3.Location = New System.Drawing.Point(192, 194)
        Me.QssLabel3.Name = "QssLabel3"
        Me.QssLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel3.Size = New System.Drawing.Size(60, 13)
        Me.QssLabel3.TabIndex = 182
        Me.QssLabel3.Text = "For District:"
        Me.QssLabel3.WillDrawBorder = True
        '
        'qtxtBxRepTitle3
        '
        Me.qtxtBxRepTitle3.AllowNegativeNumbers = False
        Me.qtxtBxRepTitle3.AssociateLabel = Nothing
        Me.qtxtBxRepTitle3.AssociateLabelAutoSize = False
        Me.qtxtBxRepTitle3.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxRepTitle3.AssociateLabelPadding = 0
        Me.qtxtBxRepTitle3.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.ssCLPosSouthEast
        Me.qtxtBxRepTitle3.AssociateLabelText = Nothing
        Me.qtxtBxRepTitle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRepTitle3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRepTitle3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxRepTitle3.ChangeBackColorOnFocus = True
        Me.qtxtBxRepTitle3.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtBxRepTitle3.Editable = True
        Me.qtxtBxRepTitle3.EnforceLowerCase = False
        Me.qtxtBxRepTitle3.EnforceNormalCase = False
        Me.qtxtBxRepTitle3.EnforceUpperCase = False
        Me.qtxtBxRepTitle3.HasAssociateLabel = False
        Me.qtxtBxRepTitle3.Location = New System.Drawing.Point(258, 217)
        Me.qtxtBxRepTitle3.MoneyPrecision = 2
        Me.qtxtBxRepTitle3.Name = "qtxtBxRepTitle3"
        Me.qtxtBxRepTitle3.Size = New System.Drawing.Size(332, 20)
        Me.qtxtBxRepTitle3.TabIndex = 1
        '
        'qlblRepTitle3
        '
        Me.qlblRepTitle3.AutoSize = True
        Me.qlblRepTitle3.BorderColor = System.Drawing.Color.Blue
        Me.qlblRepTitle3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblRepTitle3.BorderWidth = 1.3!
        Me.qlblRepTitle3.Location = New System.Drawing.Point(190, 220)
        Me.qlblRepTitle3.Name = "qlblRepTitle3"
        Me.qlblRepTitle3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblRepTitle3.Size = New System.Drawing.Size(62, 13)
        Me.qlblRepTitle3.TabIndex = 179
        Me.qlblRepTitle3.Text = "Report Title"
        Me.qlblRepTitle3.WillDrawBorder = True
        '
        'ucPAY836
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qtxtYear)
        Me.Controls.Add(Me.QssLabel1)
        Me.Controls.Add(Me.qcmbDistrict)
        Me.Controls.Add(Me.QssLabel3)
        Me.Controls.Add(Me.qtxtBxRepTitle3)
        Me.Controls.Add(Me.qlblRepTitle3)
        Me.Name = "ucPAY836"
        Me.Size = New System.Drawing.Size(800, 656)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents qtxtYear As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents QssLabel1 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents qcmbDistrict As QSSSystem.GUI.Controls.QSSComboBox
    Friend WithEvents QssLabel3 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents qtxtBxRepTitle3 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qlblRepTitle3 As QSSSystem.GUI.Controls.QSSLabel

End Class
