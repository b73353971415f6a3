<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucCRDCAI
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblInfo = New System.Windows.Forms.Label()
        Me.qtxtCredFile = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(204, 53)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(103, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "CTC Credential file : "
        '
        'lblInfo
        '
        Me.lblInfo.AutoSize = True
        Me.lblInfo.Location = New System.Drawing.Point(9, 92)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.Size = New System.Drawing.Size(600, 13)
        Me.lblInfo.TabIndex = 3
        Me.lblInfo.Text = "This version of CRDCAI is intended only for COE's and districts that process the " &
    "CTC INTERIM format employee credential file."
        '
        'qtxtCredFile
        '
        Me.qtxtCredFile.AllowNegativeNumbers = False
        Me.qtxtCredFile.AssociateLabel = Nothing
        Me.qtxtCredFile.AssociateLabelAutoSize = False
        Me.qtxtCredFile.AssociateLabelHighlightOnFocus = False
        Me.qtxtCredFile.AssociateLabelPadding = 0
        Me.qtxtCredFile.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.NoSet
        Me.qtxtCredFile.AssociateLabelText = Nothing
        Me.qtxtCredFile.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCredFile.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCredFile.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCredFile.ChangeBackColorOnFocus = True
        Me.qtxtCredFile.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtCredFile.Editable = True
        Me.qtxtCredFile.EnforceLowerCase = False
        Me.qtxtCredFile.EnforceNormalCase = False
        Me.qtxtCredFile.EnforceUpperCase = False
        Me.qtxtCredFile.HasAssociateLabel = False
        Me.qtxtCredFile.Location = New System.Drawing.Point(313, 50)
        Me.qtxtCredFile.MaxLength = 18
        Me.qtxtCredFile.MoneyPrecision = 2
        Me.qtxtCredFile.Name = "qtxtCredFile"
        Me.qtxtCredFile.Size = New System.Drawing.Size(103, 20)
        Me.qtxtCredFile.TabIndex = 2
        '
        'ucCRDCAI
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblInfo)
        Me.Controls.Add(Me.qtxtCredFile)
        Me.Controls.Add(Me.Label1)
        Me.Name = "ucCRDCAI"
        Me.Size = New System.Drawing.Size(800, 656)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents qtxtCredFile As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents lblInfo As Label
End Class
