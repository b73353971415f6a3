<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPAYCCD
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
        Me.txtEffDate = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.QssLabel4 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.cboSort = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.QssLabel2 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.cboMode = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.QssLabel1 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.cboMasking = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.QssLabel3 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.SuspendLayout()
        '
        'txtEffDate
        '
        Me.txtEffDate.AllowNegativeNumbers = False
        Me.txtEffDate.AssociateLabel = Nothing
        Me.txtEffDate.AssociateLabelAutoSize = False
        Me.txtEffDate.AssociateLabelHighlightOnFocus = False
        Me.txtEffDate.AssociateLabelPadding = 0
        Me.txtEffDate.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.txtEffDate.AssociateLabelText = Nothing
        Me.txtEffDate.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtEffDate.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtEffDate.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtEffDate.ChangeBackColorOnFocus = True
        Me.txtEffDate.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Free
        Me.txtEffDate.Editable = True
        Me.txtEffDate.EnforceLowerCase = False
        Me.txtEffDate.EnforceNormalCase = False
        Me.txtEffDate.EnforceUpperCase = False
        Me.txtEffDate.HasAssociateLabel = False
        Me.txtEffDate.Location = New System.Drawing.Point(398, 193)
        Me.txtEffDate.MaxLength = 6
        Me.txtEffDate.MoneyPrecision = 2
        Me.txtEffDate.Name = "txtEffDate"
        Me.txtEffDate.Size = New System.Drawing.Size(69, 20)
        Me.txtEffDate.StripTabsAndNewlinesFromClipboardText = False
        Me.txtEffDate.StripTabsFromClipboardText = True
        Me.txtEffDate.TabIndex = 0
        '
        'QssLabel4
        '
        Me.QssLabel4.AutoSize = True
        Me.QssLabel4.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel4.BorderWidth = 1.3!
        Me.QssLabel4.Location = New System.Drawing.Point(199, 196)
        Me.QssLabel4.Name = "QssLabel4"
        Me.QssLabel4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel4.Size = New System.Drawing.Size(193, 13)
        Me.QssLabel4.TabIndex = 360
        Me.QssLabel4.Text = "Enter Position Effective Date (mmddyy):"
        Me.QssLabel4.WillDrawBorder = True
        '
        'cboSort
        '
        Me.cboSort.AssociateLabel = Nothing
        Me.cboSort.AssociateLabelAutoSize = False
        Me.cboSort.AssociateLabelHighlightOnFocus = False
        Me.cboSort.AssociateLabelPadding = 0
        Me.cboSort.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.cboSort.AssociateLabelText = Nothing
        Me.cboSort.BackColor = System.Drawing.Color.White
        Me.cboSort.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.cboSort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSort.Editable = True
        Me.cboSort.FormattingEnabled = True
        Me.cboSort.GrowOnGotFocus = False
        Me.cboSort.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.None
        Me.cboSort.HasAssociateLabel = False
        Me.cboSort.IsMasterFile = False
        Me.cboSort.Location = New System.Drawing.Point(398, 246)
        Me.cboSort.Name = "cboSort"
        Me.cboSort.Size = New System.Drawing.Size(152, 21)
        Me.cboSort.TabIndex = 2
        '
        'QssLabel2
        '
        Me.QssLabel2.AutoSize = True
        Me.QssLabel2.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel2.BorderWidth = 1.3!
        Me.QssLabel2.Location = New System.Drawing.Point(294, 249)
        Me.QssLabel2.Name = "QssLabel2"
        Me.QssLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel2.Size = New System.Drawing.Size(98, 13)
        Me.QssLabel2.TabIndex = 339
        Me.QssLabel2.Text = "Report Sort Option:"
        Me.QssLabel2.WillDrawBorder = True
        '
        'cboMode
        '
        Me.cboMode.AssociateLabel = Nothing
        Me.cboMode.AssociateLabelAutoSize = False
        Me.cboMode.AssociateLabelHighlightOnFocus = False
        Me.cboMode.AssociateLabelPadding = 0
        Me.cboMode.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.cboMode.AssociateLabelText = Nothing
        Me.cboMode.BackColor = System.Drawing.Color.White
        Me.cboMode.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.cboMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMode.Editable = True
        Me.cboMode.FormattingEnabled = True
        Me.cboMode.GrowOnGotFocus = False
        Me.cboMode.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.None
        Me.cboMode.HasAssociateLabel = False
        Me.cboMode.IsMasterFile = False
        Me.cboMode.Location = New System.Drawing.Point(398, 219)
        Me.cboMode.Name = "cboMode"
        Me.cboMode.Size = New System.Drawing.Size(152, 21)
        Me.cboMode.TabIndex = 1
        '
        'QssLabel1
        '
        Me.QssLabel1.AutoSize = True
        Me.QssLabel1.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel1.BorderWidth = 1.3!
        Me.QssLabel1.Location = New System.Drawing.Point(320, 222)
        Me.QssLabel1.Name = "QssLabel1"
        Me.QssLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel1.Size = New System.Drawing.Size(72, 13)
        Me.QssLabel1.TabIndex = 337
        Me.QssLabel1.Text = "Report Mode:"
        Me.QssLabel1.WillDrawBorder = True
        '
        'cboMasking
        '
        Me.cboMasking.AssociateLabel = Nothing
        Me.cboMasking.AssociateLabelAutoSize = False
        Me.cboMasking.AssociateLabelHighlightOnFocus = False
        Me.cboMasking.AssociateLabelPadding = 0
        Me.cboMasking.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.cboMasking.AssociateLabelText = Nothing
        Me.cboMasking.BackColor = System.Drawing.Color.White
        Me.cboMasking.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.cboMasking.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMasking.Editable = True
        Me.cboMasking.FormattingEnabled = True
        Me.cboMasking.GrowOnGotFocus = False
        Me.cboMasking.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.None
        Me.cboMasking.HasAssociateLabel = False
        Me.cboMasking.IsMasterFile = False
        Me.cboMasking.Location = New System.Drawing.Point(398, 273)
        Me.cboMasking.Name = "cboMasking"
        Me.cboMasking.Size = New System.Drawing.Size(152, 21)
        Me.cboMasking.TabIndex = 3
        '
        'QssLabel3
        '
        Me.QssLabel3.AutoSize = True
        Me.QssLabel3.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel3.BorderWidth = 1.3!
        Me.QssLabel3.Location = New System.Drawing.Point(317, 276)
        Me.QssLabel3.Name = "QssLabel3"
        Me.QssLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel3.Size = New System.Drawing.Size(75, 13)
        Me.QssLabel3.TabIndex = 363
        Me.QssLabel3.Text = "SSN Masking:"
        Me.QssLabel3.WillDrawBorder = True
        '
        'ucPAYCCD
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.cboMasking)
        Me.Controls.Add(Me.QssLabel3)
        Me.Controls.Add(Me.txtEffDate)
        Me.Controls.Add(Me.QssLabel4)
        Me.Controls.Add(Me.cboSort)
        Me.Controls.Add(Me.QssLabel2)
        Me.Controls.Add(Me.cboMode)
        Me.Controls.Add(Me.QssLabel1)
        Me.Name = "ucPAYCCD"
        Me.Size = New System.Drawing.Size(748, 486)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtEffDate As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents QssLabel4 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents cboSort As QSSSystem.GUI.Controls.QSSComboBox
    Friend WithEvents QssLabel2 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents cboMode As QSSSystem.GUI.Controls.QSSComboBox
    Friend WithEvents QssLabel1 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents cboMasking As QSSSystem.GUI.Controls.QSSComboBox
    Friend WithEvents QssLabel3 As QSSSystem.GUI.Controls.QSSLabel
End Class
