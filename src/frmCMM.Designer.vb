<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCMM
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.qgrdJobCodes = New System.Windows.Forms.DataGridView()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'qgrdJobCodes
        '
        Me.qgrdJobCodes.AllowUserToAddRows = False
        Me.qgrdJobCodes.AllowUserToDeleteRows = False
        Me.qgrdJobCodes.ReadOnly = True
        Me.qgrdJobCodes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.qgrdJobCodes.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.qgrdJobCodes.Location = New System.Drawing.Point(12, 12)
        Me.qgrdJobCodes.Name = "qgrdJobCodes"
        Me.qgrdJobCodes.RowHeadersVisible = False
        Me.qgrdJobCodes.Size = New System.Drawing.Size(560, 420)
        Me.qgrdJobCodes.TabIndex = 0
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Location = New System.Drawing.Point(497, 442)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "Close"
        '
        'frmCMM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(584, 477)
        Me.Controls.Add(Me.qgrdJobCodes)
        Me.Controls.Add(Me.btnClose)
        Me.CancelButton = Me.btnClose
        Me.Name = "frmCMM"
        Me.Text = "Job Codes ( HRCMMAP )"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents qgrdJobCodes As System.Windows.Forms.DataGridView
    Friend WithEvents btnClose As System.Windows.Forms.Button

End Class
