<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucCEAMAS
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
        Me.cboTimeOrAdmin = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.txtToPosition = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.txtFromPosition = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel22 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.cboUpdate = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.SuspendLayout()
        '
        'cboTimeOrAdmin
        '
        Me.cboTimeOrAdmin.AssociateLabel = Nothing
        Me.cboTimeOrAdmin.AssociateLabelAutoSize = False
        Me.cboTimeOrAdmin.AssociateLabelHighlightOnFocus = False
        Me.cboTimeOrAdmin.AssociateLabelPadding = 0
        Me.cboTimeOrAdmin.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.cboTimeOrAdmin.AssociateLabelText = Nothing
        Me.cboTimeOrAdmin.BackColor = System.Drawing.Color.White
        Me.cboTimeOrAdmin.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.cboTimeOrAdmin.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTimeOrAdmin.Editable = True
        Me.cboTimeOrAdmin.FormattingEnabled = True
        Me.cboTimeOrAdmin.GrowOnGotFocus = False
        Me.cboTimeOrAdmin.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.cboTimeOrAdmin.HasAssociateLabel = False
        Me.cboTimeOrAdmin.IsMasterFile = False
        Me.cboTimeOrAdmin.Location = New System.Drawing.Point(374, 128)
        Me.cboTimeOrAdmin.Name = "cboTimeOrAdmin"
        Me.cboTimeOrAdmin.Size = New System.Drawing.Size(120, 21)
        Me.cboTimeOrAdmin.TabIndex = 0
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.AutoSize = True
        Me.TeltanorLabel3.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel3.BorderWidth = 1.3!
        Me.TeltanorLabel3.Location = New System.Drawing.Point(237, 211)
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.Size = New System.Drawing.Size(131, 13)
        Me.TeltanorLabel3.TabIndex = 272
        Me.TeltanorLabel3.Text = "Position To Replace With:"
        Me.TeltanorLabel3.WillDrawBorder = True
        '
        'txtToPosition
        '
        Me.txtToPosition.AllowNegativeNumbers = False
        Me.txtToPosition.AssociateLabel = Nothing
        Me.txtToPosition.AssociateLabelAutoSize = False
        Me.txtToPosition.AssociateLabelHighlightOnFocus = False
        Me.txtToPosition.AssociateLabelPadding = 0
        Me.txtToPosition.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.txtToPosition.AssociateLabelText = Nothing
        Me.txtToPosition.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtToPosition.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtToPosition.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtToPosition.ChangeBackColorOnFocus = True
        Me.txtToPosition.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.txtToPosition.Editable = True
        Me.txtToPosition.EnforceLowerCase = False
        Me.txtToPosition.EnforceNormalCase = False
        Me.txtToPosition.EnforceUpperCase = False
        Me.txtToPosition.HasAssociateLabel = False
        Me.txtToPosition.Location = New System.Drawing.Point(374, 208)
        Me.txtToPosition.MaxLength = 6
        Me.txtToPosition.MoneyPrecision = 2
        Me.txtToPosition.Name = "txtToPosition"
        Me.txtToPosition.Size = New System.Drawing.Size(43, 20)
        Me.txtToPosition.StripTabsAndNewlinesFromClipboardText = False
        Me.txtToPosition.StripTabsFromClipboardText = True
        Me.txtToPosition.TabIndex = 3
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(254, 131)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(114, 13)
        Me.TeltanorLabel1.TabIndex = 271
        Me.TeltanorLabel1.Text = "Time Keeper or Admin:"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'txtFromPosition
        '
        Me.txtFromPosition.AllowNegativeNumbers = False
        Me.txtFromPosition.AssociateLabel = Nothing
        Me.txtFromPosition.AssociateLabelAutoSize = False
        Me.txtFromPosition.AssociateLabelHighlightOnFocus = False
        Me.txtFromPosition.AssociateLabelPadding = 0
        Me.txtFromPosition.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.txtFromPosition.AssociateLabelText = Nothing
        Me.txtFromPosition.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFromPosition.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFromPosition.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtFromPosition.ChangeBackColorOnFocus = True
        Me.txtFromPosition.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.txtFromPosition.Editable = True
        Me.txtFromPosition.EnforceLowerCase = False
        Me.txtFromPosition.EnforceNormalCase = False
        Me.txtFromPosition.EnforceUpperCase = False
        Me.txtFromPosition.HasAssociateLabel = False
        Me.txtFromPosition.Location = New System.Drawing.Point(374, 182)
        Me.txtFromPosition.MaxLength = 6
        Me.txtFromPosition.MoneyPrecision = 2
        Me.txtFromPosition.Name = "txtFromPosition"
        Me.txtFromPosition.Size = New System.Drawing.Size(43, 20)
        Me.txtFromPosition.StripTabsAndNewlinesFromClipboardText = False
        Me.txtFromPosition.StripTabsFromClipboardText = True
        Me.txtFromPosition.TabIndex = 2
        '
        'TeltanorLabel22
        '
        Me.TeltanorLabel22.AutoSize = True
        Me.TeltanorLabel22.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel22.BorderWidth = 1.3!
        Me.TeltanorLabel22.Location = New System.Drawing.Point(262, 185)
        Me.TeltanorLabel22.Name = "TeltanorLabel22"
        Me.TeltanorLabel22.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.Size = New System.Drawing.Size(106, 13)
        Me.TeltanorLabel22.TabIndex = 270
        Me.TeltanorLabel22.Text = "Position To Replace:"
        Me.TeltanorLabel22.WillDrawBorder = True
        '
        'cboUpdate
        '
        Me.cboUpdate.AssociateLabel = Nothing
        Me.cboUpdate.AssociateLabelAutoSize = False
        Me.cboUpdate.AssociateLabelHighlightOnFocus = False
        Me.cboUpdate.AssociateLabelPadding = 0
        Me.cboUpdate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.cboUpdate.AssociateLabelText = Nothing
        Me.cboUpdate.BackColor = System.Drawing.Color.White
        Me.cboUpdate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.cboUpdate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUpdate.Editable = True
        Me.cboUpdate.FormattingEnabled = True
        Me.cboUpdate.GrowOnGotFocus = False
        Me.cboUpdate.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.cboUpdate.HasAssociateLabel = False
        Me.cboUpdate.IsMasterFile = False
        Me.cboUpdate.Location = New System.Drawing.Point(374, 155)
        Me.cboUpdate.Name = "cboUpdate"
        Me.cboUpdate.Size = New System.Drawing.Size(120, 21)
        Me.cboUpdate.TabIndex = 1
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = True
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = 1.3!
        Me.TeltanorLabel2.Location = New System.Drawing.Point(280, 158)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(88, 13)
        Me.TeltanorLabel2.TabIndex = 274
        Me.TeltanorLabel2.Text = "Update Records:"
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'ucCEAMAS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.cboUpdate)
        Me.Controls.Add(Me.TeltanorLabel2)
        Me.Controls.Add(Me.cboTimeOrAdmin)
        Me.Controls.Add(Me.TeltanorLabel3)
        Me.Controls.Add(Me.txtToPosition)
        Me.Controls.Add(Me.TeltanorLabel1)
        Me.Controls.Add(Me.txtFromPosition)
        Me.Controls.Add(Me.TeltanorLabel22)
        Me.Name = "ucCEAMAS"
        Me.Size = New System.Drawing.Size(748, 382)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cboTimeOrAdmin As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel3 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents txtToPosition As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents txtFromPosition As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel22 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents cboUpdate As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel

End Class
