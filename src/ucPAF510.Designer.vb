<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPAF510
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
        Me.qcmbRunType = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.TeltanorLabel30 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.SuspendLayout()
        '
        'qcmbRunType
        '
        Me.qcmbRunType.AssociateLabel = Nothing
        Me.qcmbRunType.AssociateLabelAutoSize = False
        Me.qcmbRunType.AssociateLabelHighlightOnFocus = False
        Me.qcmbRunType.AssociateLabelPadding = 0
        Me.qcmbRunType.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbRunType.AssociateLabelText = Nothing
        Me.qcmbRunType.BackColor = System.Drawing.Color.White
        Me.qcmbRunType.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbRunType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbRunType.Editable = True
        Me.qcmbRunType.FormattingEnabled = True
        Me.qcmbRunType.GrowOnGotFocus = False
        Me.qcmbRunType.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.NoGrow
        Me.qcmbRunType.HasAssociateLabel = False
        Me.qcmbRunType.IsMasterFile = False
        Me.qcmbRunType.Location = New System.Drawing.Point(153, 56)
        Me.qcmbRunType.Name = "qcmbRunType"
        Me.qcmbRunType.Size = New System.Drawing.Size(282, 21)
        Me.qcmbRunType.TabIndex = 121
        '
        'TeltanorLabel30
        '
        Me.TeltanorLabel30.AutoSize = True
        Me.TeltanorLabel30.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel30.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel30.BorderWidth = 1.3!
        Me.TeltanorLabel30.Location = New System.Drawing.Point(87, 59)
        Me.TeltanorLabel30.Name = "TeltanorLabel30"
        Me.TeltanorLabel30.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel30.Size = New System.Drawing.Size(57, 13)
        Me.TeltanorLabel30.TabIndex = 122
        Me.TeltanorLabel30.Text = "Run Type:"
        Me.TeltanorLabel30.WillDrawBorder = True
        '
        'ucPAF510
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qcmbRunType)
        Me.Controls.Add(Me.TeltanorLabel30)
        Me.Name = "ucPAF510"
        Me.Size = New System.Drawing.Size(470, 161)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents qcmbRunType As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel30 As TELTANORSystem.GUI.Controls.TELTANORLabel

End Class
