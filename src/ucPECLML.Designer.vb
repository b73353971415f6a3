<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPECLML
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
        Me.txtFY = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel7 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qbtnControlGroup = New System.Windows.Forms.Button()
        Me.cboPayCode = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtControlGroup = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel22 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.SuspendLayout()
        '
        'txtFY
        '
        Me.txtFY.AllowNegativeNumbers = False
        Me.txtFY.AssociateLabel = Nothing
        Me.txtFY.AssociateLabelAutoSize = False
        Me.txtFY.AssociateLabelHighlightOnFocus = False
        Me.txtFY.AssociateLabelPadding = 0
        Me.txtFY.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.txtFY.AssociateLabelText = Nothing
        Me.txtFY.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFY.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFY.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtFY.ChangeBackColorOnFocus = True
        Me.txtFY.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllNumeric
        Me.txtFY.Editable = True
        Me.txtFY.EnforceLowerCase = False
        Me.txtFY.EnforceNormalCase = False
        Me.txtFY.EnforceUpperCase = False
        Me.txtFY.HasAssociateLabel = False
        Me.txtFY.Location = New System.Drawing.Point(296, 205)
        Me.txtFY.MaxLength = 2
        Me.txtFY.MoneyPrecision = 2
        Me.txtFY.Name = "txtFY"
        Me.txtFY.Size = New System.Drawing.Size(31, 20)
        Me.txtFY.StripTabsAndNewlinesFromClipboardText = False
        Me.txtFY.StripTabsFromClipboardText = True
        Me.txtFY.TabIndex = 0
        '
        'TeltanorLabel7
        '
        Me.TeltanorLabel7.AutoSize = True
        Me.TeltanorLabel7.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel7.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel7.Location = New System.Drawing.Point(228, 208)
        Me.TeltanorLabel7.Name = "TeltanorLabel7"
        Me.TeltanorLabel7.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.Size = New System.Drawing.Size(62, 13)
        Me.TeltanorLabel7.TabIndex = 387
        Me.TeltanorLabel7.Text = "Fiscal Year:"
        Me.TeltanorLabel7.WillDrawBorder = True
        '
        'qbtnControlGroup
        '
        Me.qbtnControlGroup.Location = New System.Drawing.Point(183, 231)
        Me.qbtnControlGroup.Name = "qbtnControlGroup"
        Me.qbtnControlGroup.Size = New System.Drawing.Size(26, 26)
        Me.qbtnControlGroup.TabIndex = 1
        Me.qbtnControlGroup.UseVisualStyleBackColor = True
        '
        'cboPayCode
        '
        Me.cboPayCode.AssociateLabel = Nothing
        Me.cboPayCode.AssociateLabelAutoSize = False
        Me.cboPayCode.AssociateLabelHighlightOnFocus = False
        Me.cboPayCode.AssociateLabelPadding = 0
        Me.cboPayCode.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.cboPayCode.AssociateLabelText = Nothing
        Me.cboPayCode.BackColor = System.Drawing.Color.White
        Me.cboPayCode.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.cboPayCode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPayCode.Editable = True
        Me.cboPayCode.FormattingEnabled = True
        Me.cboPayCode.GrowOnGotFocus = False
        Me.cboPayCode.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.cboPayCode.HasAssociateLabel = False
        Me.cboPayCode.IsMasterFile = False
        Me.cboPayCode.Location = New System.Drawing.Point(296, 261)
        Me.cboPayCode.Name = "cboPayCode"
        Me.cboPayCode.Size = New System.Drawing.Size(120, 21)
        Me.cboPayCode.TabIndex = 3
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel1.Location = New System.Drawing.Point(207, 264)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(83, 13)
        Me.TeltanorLabel1.TabIndex = 337
        Me.TeltanorLabel1.Text = "Pay Code Type:"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'qtxtControlGroup
        '
        Me.qtxtControlGroup.AllowNegativeNumbers = False
        Me.qtxtControlGroup.AssociateLabel = Nothing
        Me.qtxtControlGroup.AssociateLabelAutoSize = False
        Me.qtxtControlGroup.AssociateLabelHighlightOnFocus = False
        Me.qtxtControlGroup.AssociateLabelPadding = 0
        Me.qtxtControlGroup.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtControlGroup.AssociateLabelText = Nothing
        Me.qtxtControlGroup.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtControlGroup.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtControlGroup.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtControlGroup.ChangeBackColorOnFocus = True
        Me.qtxtControlGroup.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharacters
        Me.qtxtControlGroup.Editable = True
        Me.qtxtControlGroup.EnforceLowerCase = False
        Me.qtxtControlGroup.EnforceNormalCase = False
        Me.qtxtControlGroup.EnforceUpperCase = False
        Me.qtxtControlGroup.HasAssociateLabel = False
        Me.qtxtControlGroup.Location = New System.Drawing.Point(296, 235)
        Me.qtxtControlGroup.MaxLength = 6
        Me.qtxtControlGroup.MoneyPrecision = 2
        Me.qtxtControlGroup.Name = "qtxtControlGroup"
        Me.qtxtControlGroup.Size = New System.Drawing.Size(69, 20)
        Me.qtxtControlGroup.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtControlGroup.StripTabsFromClipboardText = True
        Me.qtxtControlGroup.TabIndex = 2
        '
        'TeltanorLabel22
        '
        Me.TeltanorLabel22.AutoSize = True
        Me.TeltanorLabel22.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel22.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel22.Location = New System.Drawing.Point(215, 238)
        Me.TeltanorLabel22.Name = "TeltanorLabel22"
        Me.TeltanorLabel22.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.Size = New System.Drawing.Size(75, 13)
        Me.TeltanorLabel22.TabIndex = 336
        Me.TeltanorLabel22.Text = "Control Group:"
        Me.TeltanorLabel22.WillDrawBorder = True
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.AutoSize = True
        Me.TeltanorLabel3.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel3.BorderWidth = CType(1.3!, Single)
        Me.TeltanorLabel3.Location = New System.Drawing.Point(371, 238)
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.Size = New System.Drawing.Size(195, 13)
        Me.TeltanorLabel3.TabIndex = 389
        Me.TeltanorLabel3.Text = "(enter desired control group blanks = all)"
        Me.TeltanorLabel3.WillDrawBorder = True
        '
        'ucPECLML
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TeltanorLabel3)
        Me.Controls.Add(Me.txtFY)
        Me.Controls.Add(Me.TeltanorLabel7)
        Me.Controls.Add(Me.qbtnControlGroup)
        Me.Controls.Add(Me.cboPayCode)
        Me.Controls.Add(Me.TeltanorLabel1)
        Me.Controls.Add(Me.qtxtControlGroup)
        Me.Controls.Add(Me.TeltanorLabel22)
        Me.Name = "ucPECLML"
        Me.Size = New System.Drawing.Size(748, 486)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txtFY As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel7 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qbtnControlGroup As System.Windows.Forms.Button
    Friend WithEvents cboPayCode As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtControlGroup As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel22 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel3 As TELTANORSystem.GUI.Controls.TELTANORLabel

End Class
