<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPYB000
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
        Me.tsMain = New System.Windows.Forms.ToolStrip()
        Me.tlStrpBttnSave = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpBttnAdd = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpBttnDelete = New System.Windows.Forms.ToolStripButton()
        Me.tlsbReport = New System.Windows.Forms.ToolStripButton()
        Me.tlStrpBttnClose = New System.Windows.Forms.ToolStripButton()
        Me.qgrdDefs = New System.Windows.Forms.DataGridView()
        Me.lblFields = New System.Windows.Forms.Label()
        Me.qgrdFields = New System.Windows.Forms.DataGridView()
        Me.ssMain = New System.Windows.Forms.StatusStrip()
        Me.lblStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsMain.SuspendLayout()
        Me.ssMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'tsMain
        '
        Me.tsMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tlStrpBttnSave, Me.tlStrpBttnAdd, Me.tlStrpBttnDelete, Me.tlsbReport, Me.tlStrpBttnClose})
        Me.tsMain.Location = New System.Drawing.Point(0, 0)
        Me.tsMain.Name = "tsMain"
        Me.tsMain.Size = New System.Drawing.Size(884, 25)
        Me.tsMain.TabIndex = 0
        '
        'tlStrpBttnSave
        '
        Me.tlStrpBttnSave.Name = "tlStrpBttnSave"
        Me.tlStrpBttnSave.Text = "Save"
        Me.tlStrpBttnSave.ToolTipText = "Save [F9]"
        '
        'tlStrpBttnAdd
        '
        Me.tlStrpBttnAdd.Name = "tlStrpBttnAdd"
        Me.tlStrpBttnAdd.Text = "Add Row"
        '
        'tlStrpBttnDelete
        '
        Me.tlStrpBttnDelete.Name = "tlStrpBttnDelete"
        Me.tlStrpBttnDelete.Text = "Delete Row"
        '
        'tlsbReport
        '
        Me.tlsbReport.Name = "tlsbReport"
        Me.tlsbReport.Text = "Report"
        Me.tlsbReport.ToolTipText = "Create Report"
        '
        'tlStrpBttnClose
        '
        Me.tlStrpBttnClose.Name = "tlStrpBttnClose"
        Me.tlStrpBttnClose.Text = "Close"
        Me.tlStrpBttnClose.ToolTipText = "Close Form [F12]"
        '
        'qgrdDefs
        '
        Me.qgrdDefs.AllowUserToAddRows = False
        Me.qgrdDefs.AllowUserToDeleteRows = False
        Me.qgrdDefs.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.qgrdDefs.Location = New System.Drawing.Point(12, 32)
        Me.qgrdDefs.MultiSelect = False
        Me.qgrdDefs.Name = "qgrdDefs"
        Me.qgrdDefs.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.qgrdDefs.Size = New System.Drawing.Size(860, 300)
        Me.qgrdDefs.TabIndex = 1
        '
        'lblFields
        '
        Me.lblFields.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblFields.AutoSize = True
        Me.lblFields.Location = New System.Drawing.Point(12, 340)
        Me.lblFields.Name = "lblFields"
        Me.lblFields.Size = New System.Drawing.Size(150, 13)
        Me.lblFields.TabIndex = 2
        Me.lblFields.Text = "Account fields of the selected definition:"
        '
        'qgrdFields
        '
        Me.qgrdFields.AllowUserToAddRows = False
        Me.qgrdFields.AllowUserToDeleteRows = False
        Me.qgrdFields.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.qgrdFields.Location = New System.Drawing.Point(12, 358)
        Me.qgrdFields.Name = "qgrdFields"
        Me.qgrdFields.Size = New System.Drawing.Size(300, 250)
        Me.qgrdFields.TabIndex = 3
        '
        'ssMain
        '
        Me.ssMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblStatus})
        Me.ssMain.Location = New System.Drawing.Point(0, 618)
        Me.ssMain.Name = "ssMain"
        Me.ssMain.Size = New System.Drawing.Size(884, 22)
        Me.ssMain.TabIndex = 4
        '
        'lblStatus
        '
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(0, 17)
        '
        'frmPYB000
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 640)
        Me.Controls.Add(Me.qgrdFields)
        Me.Controls.Add(Me.lblFields)
        Me.Controls.Add(Me.qgrdDefs)
        Me.Controls.Add(Me.ssMain)
        Me.Controls.Add(Me.tsMain)
        Me.KeyPreview = True
        Me.Name = "frmPYB000"
        Me.Text = "Payroll Batching Definitions ( PYB000 )"
        Me.tsMain.ResumeLayout(False)
        Me.tsMain.PerformLayout()
        Me.ssMain.ResumeLayout(False)
        Me.ssMain.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents tsMain As System.Windows.Forms.ToolStrip
    Friend WithEvents tlStrpBttnSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlStrpBttnAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlStrpBttnDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlsbReport As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlStrpBttnClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents qgrdDefs As System.Windows.Forms.DataGridView
    Friend WithEvents lblFields As System.Windows.Forms.Label
    Friend WithEvents qgrdFields As System.Windows.Forms.DataGridView
    Friend WithEvents ssMain As System.Windows.Forms.StatusStrip
    Friend WithEvents lblStatus As System.Windows.Forms.ToolStripStatusLabel

End Class
