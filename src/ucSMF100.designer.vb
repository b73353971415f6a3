<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucSMF100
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
        Me.qtxtBxRpTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.TeltanorLabel23 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qcmbRunMode = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.qlblRunMode = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.SuspendLayout()
        '
        'qtxtBxRpTitle
        '
        Me.qtxtBxRpTitle.AllowNegativeNumbers = False
        Me.qtxtBxRpTitle.AssociateLabel = Nothing
        Me.qtxtBxRpTitle.AssociateLabelAutoSize = False
        Me.qtxtBxRpTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxRpTitle.AssociateLabelPadding = 0
        Me.qtxtBxRpTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Off
        Me.qtxtBxRpTitle.AssociateLabelText = Nothing
        Me.qtxtBxRpTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxRpTitle.ChangeBackColorOnFocus = True
        Me.qtxtBxRpTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.General
        Me.qtxtBxRpTitle.Editable = True
        Me.qtxtBxRpTitle.EnforceLowerCase = False
        Me.qtxtBxRpTitle.EnforceNormalCase = False
        Me.qtxtBxRpTitle.EnforceUpperCase = False
        Me.qtxtBxRpTitle.HasAssociateLabel = False
        Me.qtxtBxRpTitle.Location = New System.Drawing.Point(189, 32)
        Me.qtxtBxRpTitle.MaxLength = 30
        Me.qtxtBxRpTitle.MoneyPrecision = 2
        Me.qtxtBxRpTitle.Name = "qtxtBxRpTitle"
        Me.qtxtBxRpTitle.Size = New System.Drawing.Size(460, 20)
        Me.qtxtBxRpTitle.TabIndex = 318
        '
        'TeltanorLabel23
        '
        Me.TeltanorLabel23.AutoSize = True
        Me.TeltanorLabel23.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel23.BorderWidth = 1.3!
        Me.TeltanorLabel23.Location = New System.Drawing.Point(120, 35)
        Me.TeltanorLabel23.Name = "TeltanorLabel23"
        Me.TeltanorLabel23.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.Size = New System.Drawing.Size(62, 13)
        Me.TeltanorLabel23.TabIndex = 319
        Me.TeltanorLabel23.Text = "Report Title"
        Me.TeltanorLabel23.WillDrawBorder = True
        '
        'qcmbRunMode
        '
        Me.qcmbRunMode.AssociateLabel = Nothing
        Me.qcmbRunMode.AssociateLabelAutoSize = False
        Me.qcmbRunMode.AssociateLabelHighlightOnFocus = False
        Me.qcmbRunMode.AssociateLabelPadding = 0
        Me.qcmbRunMode.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Off
        Me.qcmbRunMode.AssociateLabelText = Nothing
        Me.qcmbRunMode.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.qcmbRunMode.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbRunMode.BackColor = System.Drawing.Color.White
        Me.qcmbRunMode.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbRunMode.Editable = True
        Me.qcmbRunMode.FormattingEnabled = True
        Me.qcmbRunMode.GrowOnGotFocus = False
        Me.qcmbRunMode.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbRunMode.HasAssociateLabel = False
        Me.qcmbRunMode.IsMasterFile = False
        Me.qcmbRunMode.Location = New System.Drawing.Point(189, 58)
        Me.qcmbRunMode.Name = "qcmbRunMode"
        Me.qcmbRunMode.Size = New System.Drawing.Size(160, 21)
        Me.qcmbRunMode.TabIndex = 320
        '
        'qlblRunMode
        '
        Me.qlblRunMode.AutoSize = True
        Me.qlblRunMode.BorderColor = System.Drawing.Color.Blue
        Me.qlblRunMode.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblRunMode.BorderWidth = 1.3!
        Me.qlblRunMode.Location = New System.Drawing.Point(122, 61)
        Me.qlblRunMode.Name = "qlblRunMode"
        Me.qlblRunMode.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblRunMode.Size = New System.Drawing.Size(60, 13)
        Me.qlblRunMode.TabIndex = 321
        Me.qlblRunMode.Text = "Run Mode:"
        Me.qlblRunMode.WillDrawBorder = True
        '
        'ucSMF100
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qcmbRunMode)
        Me.Controls.Add(Me.qlblRunMode)
        Me.Controls.Add(Me.qtxtBxRpTitle)
        Me.Controls.Add(Me.TeltanorLabel23)
        Me.Name = "ucSMF100"
        Me.Size = New System.Drawing.Size(800, 185)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents qtxtBxRpTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel23 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbRunMode As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qlblRunMode As TELTANORSystem.GUI.Controls.TELTANORLabel

End Class
