<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHOURRATE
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
        Me.lblDistrict = New System.Windows.Forms.Label()
        Me.cmbDistrict = New System.Windows.Forms.ComboBox()
        Me.lblLocations = New System.Windows.Forms.Label()
        Me.lstLocations = New System.Windows.Forms.ListBox()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblDistrict
        '
        Me.lblDistrict.AutoSize = True
        Me.lblDistrict.Location = New System.Drawing.Point(12, 15)
        Me.lblDistrict.Name = "lblDistrict"
        Me.lblDistrict.TabIndex = 0
        Me.lblDistrict.Text = "District:"
        '
        'cmbDistrict
        '
        Me.cmbDistrict.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDistrict.Location = New System.Drawing.Point(80, 12)
        Me.cmbDistrict.Name = "cmbDistrict"
        Me.cmbDistrict.Size = New System.Drawing.Size(300, 21)
        Me.cmbDistrict.TabIndex = 1
        '
        'lblLocations
        '
        Me.lblLocations.AutoSize = True
        Me.lblLocations.Location = New System.Drawing.Point(12, 45)
        Me.lblLocations.Name = "lblLocations"
        Me.lblLocations.TabIndex = 2
        Me.lblLocations.Text = "Locations:"
        '
        'lstLocations
        '
        Me.lstLocations.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstLocations.Location = New System.Drawing.Point(80, 45)
        Me.lstLocations.Name = "lstLocations"
        Me.lstLocations.Size = New System.Drawing.Size(300, 300)
        Me.lstLocations.TabIndex = 3
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Location = New System.Drawing.Point(305, 355)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 4
        Me.btnClose.Text = "Close"
        '
        'frmHOURRATE
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(392, 390)
        Me.Controls.Add(Me.lblDistrict)
        Me.Controls.Add(Me.cmbDistrict)
        Me.Controls.Add(Me.lblLocations)
        Me.Controls.Add(Me.lstLocations)
        Me.Controls.Add(Me.btnClose)
        Me.CancelButton = Me.btnClose
        Me.Name = "frmHOURRATE"
        Me.Text = "Hourly Rates ( HOURRATE )"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblDistrict As System.Windows.Forms.Label
    Friend WithEvents cmbDistrict As System.Windows.Forms.ComboBox
    Friend WithEvents lblLocations As System.Windows.Forms.Label
    Friend WithEvents lstLocations As System.Windows.Forms.ListBox
    Friend WithEvents btnClose As System.Windows.Forms.Button

End Class
