<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucXPI200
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
        Me.qtxtBxTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qlblTitle = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.txtPayrollID = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.SuspendLayout()
        '
        'qtxtBxTitle
        '
        Me.qtxtBxTitle.AllowNegativeNumbers = False
        Me.qtxtBxTitle.AssociateLabel = Nothing
        Me.qtxtBxTitle.AssociateLabelAutoSize = False
        Me.qtxtBxTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxTitle.AssociateLabelPadding = 0
        Me.qtxtBxTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NotSet
        Me.qtxtBxTitle.AssociateLabelText = Nothing
        Me.qtxtBxTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxTitle.ChangeBackColorOnFocus = True
        Me.qtxtBxTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NotSet
        Me.qtxtBxTitle.Editable = True
        Me.qtxtBxTitle.EnforceLowerCase = False
        Me.qtxtBxTitle.EnforceNormalCase = False
        Me.qtxtBxTitle.EnforceUpperCase = False
        Me.qtxtBxTitle.HasAssociateLabel = False
        Me.qtxtBxTitle.Location = New System.Drawing.Point(170, 58)
        Me.qtxtBxTitle.MaxLength = 30
        Me.qtxtBxTitle.MoneyPrecision = 2
        Me.qtxtBxTitle.Name = "qtxtBxTitle"
        Me.qtxtBxTitle.Size = New System.Drawing.Size(360, 20)
        Me.qtxtBxTitle.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxTitle.StripTabsFromClipboardText = True
        Me.qtxtBxTitle.TabIndex = 0
        '
        'qlblTitle
        '
        Me.qlblTitle.AutoSize = True
        Me.qlblTitle.BorderColor = System.Drawing.Color.Blue
        Me.qlblTitle.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblTitle.BorderWidth = 1.3!
        Me.qlblTitle.Location = New System.Drawing.Point(99, 61)
        Me.qlblTitle.Name = "qlblTitle"
        Me.qlblTitle.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblTitle.Size = New System.Drawing.Size(65, 13)
        Me.qlblTitle.TabIndex = 293
        Me.qlblTitle.Text = "Report Title:"
        Me.qlblTitle.WillDrawBorder = True
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = True
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = 1.3!
        Me.TeltanorLabel2.Location = New System.Drawing.Point(109, 87)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(55, 13)
        Me.TeltanorLabel2.TabIndex = 292
        Me.TeltanorLabel2.Text = "Payroll ID:"
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'txtPayrollID
        '
        Me.txtPayrollID.AllowNegativeNumbers = False
        Me.txtPayrollID.AssociateLabel = Nothing
        Me.txtPayrollID.AssociateLabelAutoSize = False
        Me.txtPayrollID.AssociateLabelHighlightOnFocus = False
        Me.txtPayrollID.AssociateLabelPadding = 0
        Me.txtPayrollID.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NotSet
        Me.txtPayrollID.AssociateLabelText = Nothing
        Me.txtPayrollID.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtPayrollID.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtPayrollID.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtPayrollID.ChangeBackColorOnFocus = True
        Me.txtPayrollID.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NotSet
        Me.txtPayrollID.Editable = True
        Me.txtPayrollID.EnforceLowerCase = False
        Me.txtPayrollID.EnforceNormalCase = False
        Me.txtPayrollID.EnforceUpperCase = False
        Me.txtPayrollID.HasAssociateLabel = False
        Me.txtPayrollID.Location = New System.Drawing.Point(170, 84)
        Me.txtPayrollID.MaxLength = 4
        Me.txtPayrollID.MoneyPrecision = 2
        Me.txtPayrollID.Name = "txtPayrollID"
        Me.txtPayrollID.Size = New System.Drawing.Size(45, 20)
        Me.txtPayrollID.StripTabsAndNewlinesFromClipboardText = False
        Me.txtPayrollID.StripTabsFromClipboardText = True
        Me.txtPayrollID.TabIndex = 1
        '
        'ucXPI200
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qtxtBxTitle)
        Me.Controls.Add(Me.qlblTitle)
        Me.Controls.Add(Me.TeltanorLabel2)
        Me.Controls.Add(Me.txtPayrollID)
        Me.Name = "ucXPI200"
        Me.Size = New System.Drawing.Size(715, 171)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents qtxtBxTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qlblTitle As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents txtPayrollID As TELTANORSystem.GUI.Controls.TELTANORTextBox

End Class
