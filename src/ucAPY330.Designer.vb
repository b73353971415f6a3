<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucAPY330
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
        Me.qdatePostingDate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.TeltanorLabel11 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtBxFile = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qlblDate = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.SuspendLayout
        '
        'qtxtBxTitle
        '
        Me.qtxtBxTitle.AllowNegativeNumbers = false
        Me.qtxtBxTitle.AssociateLabel = Nothing
        Me.qtxtBxTitle.AssociateLabelAutoSize = false
        Me.qtxtBxTitle.AssociateLabelHighlightOnFocus = false
        Me.qtxtBxTitle.AssociateLabelPadding = 0
        Me.qtxtBxTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBxTitle.AssociateLabelText = Nothing
        Me.qtxtBxTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.qtxtBxTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240,Byte),Integer), CType(CType(248,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.qtxtBxTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(250,Byte),Integer), CType(CType(205,Byte),Integer))
        Me.qtxtBxTitle.ChangeBackColorOnFocus = true
        Me.qtxtBxTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Any
        Me.qtxtBxTitle.Editable = true
        Me.qtxtBxTitle.EnforceLowerCase = false
        Me.qtxtBxTitle.EnforceNormalCase = false
        Me.qtxtBxTitle.EnforceUpperCase = false
        Me.qtxtBxTitle.HasAssociateLabel = false
        Me.qtxtBxTitle.Location = New System.Drawing.Point(162, 43)
        Me.qtxtBxTitle.MaxLength = 30
        Me.qtxtBxTitle.MoneyPrecision = 2
        Me.qtxtBxTitle.Name = "qtxtBxTitle"
        Me.qtxtBxTitle.Size = New System.Drawing.Size(360, 20)
        Me.qtxtBxTitle.TabIndex = 3
        '
        'qlblTitle
        '
        Me.qlblTitle.AutoSize = true
        Me.qlblTitle.BorderColor = System.Drawing.Color.Blue
        Me.qlblTitle.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblTitle.BorderWidth = 1.3!
        Me.qlblTitle.Location = New System.Drawing.Point(94, 46)
        Me.qlblTitle.Name = "qlblTitle"
        Me.qlblTitle.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblTitle.Size = New System.Drawing.Size(62, 13)
        Me.qlblTitle.TabIndex = 2
        Me.qlblTitle.Text = "Report Title"
        Me.qlblTitle.WillDrawBorder = true
        '
        'qdatePostingDate
        '
        Me.qdatePostingDate.AssociateLabel = Nothing
        Me.qdatePostingDate.AssociateLabelAutoSize = false
        Me.qdatePostingDate.AssociateLabelHighlightOnFocus = false
        Me.qdatePostingDate.AssociateLabelPadding = 0
        Me.qdatePostingDate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qdatePostingDate.AssociateLabelText = Nothing
        Me.qdatePostingDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdatePostingDate.ChangeBackColorOnFocus = true
        Me.qdatePostingDate.CustomFormat = "MM/dd/yyyy"
        Me.qdatePostingDate.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.DateOnError_No
        Me.qdatePostingDate.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.MMDDCCYY
        Me.qdatePostingDate.Editable = true
        Me.qdatePostingDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatePostingDate.HasAssociateLabel = false
        Me.qdatePostingDate.Location = New System.Drawing.Point(162, 69)
        Me.qdatePostingDate.Name = "qdatePostingDate"
        Me.qdatePostingDate.Size = New System.Drawing.Size(104, 20)
        Me.qdatePostingDate.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.FillCurrentDate
        Me.qdatePostingDate.TabIndex = 67
        Me.qdatePostingDate.TabStop = false
        Me.qdatePostingDate.Value = New Date(2012, 11, 26, 0, 0, 0, 0)
        '
        'TeltanorLabel11
        '
        Me.TeltanorLabel11.AutoSize = true
        Me.TeltanorLabel11.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel11.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel11.BorderWidth = 1.3!
        Me.TeltanorLabel11.Location = New System.Drawing.Point(85, 72)
        Me.TeltanorLabel11.Name = "TeltanorLabel11"
        Me.TeltanorLabel11.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel11.Size = New System.Drawing.Size(71, 13)
        Me.TeltanorLabel11.TabIndex = 66
        Me.TeltanorLabel11.Text = "Posting Date:"
        Me.TeltanorLabel11.WillDrawBorder = true
        '
        'qtxtBxFile
        '
        Me.qtxtBxFile.AllowNegativeNumbers = false
        Me.qtxtBxFile.AssociateLabel = Nothing
        Me.qtxtBxFile.AssociateLabelAutoSize = false
        Me.qtxtBxFile.AssociateLabelHighlightOnFocus = false
        Me.qtxtBxFile.AssociateLabelPadding = 0
        Me.qtxtBxFile.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBxFile.AssociateLabelText = Nothing
        Me.qtxtBxFile.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.qtxtBxFile.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240,Byte),Integer), CType(CType(248,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.qtxtBxFile.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(250,Byte),Integer), CType(CType(205,Byte),Integer))
        Me.qtxtBxFile.ChangeBackColorOnFocus = true
        Me.qtxtBxFile.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Any
        Me.qtxtBxFile.Editable = true
        Me.qtxtBxFile.EnforceLowerCase = false
        Me.qtxtBxFile.EnforceNormalCase = false
        Me.qtxtBxFile.EnforceUpperCase = false
        Me.qtxtBxFile.HasAssociateLabel = false
        Me.qtxtBxFile.Location = New System.Drawing.Point(162, 95)
        Me.qtxtBxFile.MaxLength = 17
        Me.qtxtBxFile.MoneyPrecision = 2
        Me.qtxtBxFile.Name = "qtxtBxFile"
        Me.qtxtBxFile.Size = New System.Drawing.Size(167, 20)
        Me.qtxtBxFile.TabIndex = 69
        '
        'qlblDate
        '
        Me.qlblDate.AutoSize = true
        Me.qlblDate.BorderColor = System.Drawing.Color.Blue
        Me.qlblDate.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblDate.BorderWidth = 1.3!
        Me.qlblDate.Location = New System.Drawing.Point(64, 98)
        Me.qlblDate.Name = "qlblDate"
        Me.qlblDate.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblDate.Size = New System.Drawing.Size(92, 13)
        Me.qlblDate.TabIndex = 68
        Me.qlblDate.Text = "Recon File Name:"
        Me.qlblDate.WillDrawBorder = true
        '
        'ucAPY330
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qtxtBxFile)
        Me.Controls.Add(Me.qlblDate)
        Me.Controls.Add(Me.qdatePostingDate)
        Me.Controls.Add(Me.TeltanorLabel11)
        Me.Controls.Add(Me.qtxtBxTitle)
        Me.Controls.Add(Me.qlblTitle)
        Me.Name = "ucAPY330"
        Me.Size = New System.Drawing.Size(596, 282)
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub

    Friend WithEvents qtxtBxTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qlblTitle As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdatePostingDate As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorLabel11 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtBxFile As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qlblDate As TELTANORSystem.GUI.Controls.TELTANORLabel

End Class
