<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPYB010Copy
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
        Me.lblBatch = New System.Windows.Forms.Label()
        Me.cmbBatch = New System.Windows.Forms.ComboBox()
        Me.lblNewBatch = New System.Windows.Forms.Label()
        Me.txtNewBatch = New System.Windows.Forms.TextBox()
        Me.lblDesc = New System.Windows.Forms.Label()
        Me.txtDesc = New System.Windows.Forms.TextBox()
        Me.btnCopy = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblBatch
        '
        Me.lblBatch.AutoSize = True
        Me.lblBatch.Location = New System.Drawing.Point(12, 15)
        Me.lblBatch.Name = "lblBatch"
        Me.lblBatch.TabIndex = 0
        Me.lblBatch.Text = "Copy Batch:"
        '
        'cmbBatch
        '
        Me.cmbBatch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBatch.Location = New System.Drawing.Point(110, 12)
        Me.cmbBatch.Name = "cmbBatch"
        Me.cmbBatch.Size = New System.Drawing.Size(260, 21)
        Me.cmbBatch.TabIndex = 1
        '
        'lblNewBatch
        '
        Me.lblNewBatch.AutoSize = True
        Me.lblNewBatch.Location = New System.Drawing.Point(12, 44)
        Me.lblNewBatch.Name = "lblNewBatch"
        Me.lblNewBatch.TabIndex = 2
        Me.lblNewBatch.Text = "New Batch:"
        '
        'txtNewBatch
        '
        Me.txtNewBatch.Location = New System.Drawing.Point(110, 41)
        Me.txtNewBatch.MaxLength = 4
        Me.txtNewBatch.Name = "txtNewBatch"
        Me.txtNewBatch.Size = New System.Drawing.Size(50, 20)
        Me.txtNewBatch.TabIndex = 3
        '
        'lblDesc
        '
        Me.lblDesc.AutoSize = True
        Me.lblDesc.Location = New System.Drawing.Point(12, 70)
        Me.lblDesc.Name = "lblDesc"
        Me.lblDesc.TabIndex = 4
        Me.lblDesc.Text = "Description:"
        '
        'txtDesc
        '
        Me.txtDesc.Location = New System.Drawing.Point(110, 67)
        Me.txtDesc.MaxLength = 30
        Me.txtDesc.Name = "txtDesc"
        Me.txtDesc.Size = New System.Drawing.Size(260, 20)
        Me.txtDesc.TabIndex = 5
        '
        'btnCopy
        '
        Me.btnCopy.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCopy.Location = New System.Drawing.Point(214, 100)
        Me.btnCopy.Name = "btnCopy"
        Me.btnCopy.Size = New System.Drawing.Size(75, 23)
        Me.btnCopy.TabIndex = 6
        Me.btnCopy.Text = "Copy"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Location = New System.Drawing.Point(295, 100)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Text = "Cancel"
        '
        'frmPYB010Copy
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(382, 135)
        Me.Controls.Add(Me.lblBatch)
        Me.Controls.Add(Me.cmbBatch)
        Me.Controls.Add(Me.lblNewBatch)
        Me.Controls.Add(Me.txtNewBatch)
        Me.Controls.Add(Me.lblDesc)
        Me.Controls.Add(Me.txtDesc)
        Me.Controls.Add(Me.btnCopy)
        Me.Controls.Add(Me.btnCancel)
        Me.AcceptButton = Me.btnCopy
        Me.CancelButton = Me.btnCancel
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Name = "frmPYB010Copy"
        Me.Text = "Batch Copy"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblBatch As System.Windows.Forms.Label
    Friend WithEvents cmbBatch As System.Windows.Forms.ComboBox
    Friend WithEvents lblNewBatch As System.Windows.Forms.Label
    Friend WithEvents txtNewBatch As System.Windows.Forms.TextBox
    Friend WithEvents lblDesc As System.Windows.Forms.Label
    Friend WithEvents txtDesc As System.Windows.Forms.TextBox
    Friend WithEvents btnCopy As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button

End Class
