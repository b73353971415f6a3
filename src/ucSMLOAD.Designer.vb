<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucSMLOAD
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
        Me.qtxtBxRpTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel23 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbBlankEmp = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbDeleteExisting = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qtxtBxFile = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qlblDate = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'qtxtBxRpTitle
        '
        Me.qtxtBxRpTitle.AllowNegativeNumbers = False
        Me.qtxtBxRpTitle.AssociateLabel = Nothing
        Me.qtxtBxRpTitle.AssociateLabelAutoSize = False
        Me.qtxtBxRpTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxRpTitle.AssociateLabelPadding = 0
        Me.qtxtBxRpTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TOP
        Me.qtxtBxRpTitle.AssociateLabelText = Nothing
        Me.qtxtBxRpTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxRpTitle.ChangeBackColorOnFocus = True
        Me.qtxtBxRpTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtBxRpTitle.Editable = True
        Me.qtxtBxRpTitle.EnforceLowerCase = False
        Me.qtxtBxRpTitle.EnforceNormalCase = False
        Me.qtxtBxRpTitle.EnforceUpperCase = False
        Me.qtxtBxRpTitle.HasAssociateLabel = False
        Me.qtxtBxRpTitle.Location = New System.Drawing.Point(287, 104)
        Me.qtxtBxRpTitle.MaxLength = 30
        Me.qtxtBxRpTitle.MoneyPrecision = 2
        Me.qtxtBxRpTitle.Name = "qtxtBxRpTitle"
        Me.qtxtBxRpTitle.Size = New System.Drawing.Size(460, 20)
        Me.qtxtBxRpTitle.TabIndex = 2
        '
        'TeltanorLabel23
        '
        Me.TeltanorLabel23.AutoSize = True
        Me.TeltanorLabel23.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel23.BorderWidth = 1.3!
        Me.TeltanorLabel23.Location = New System.Drawing.Point(218, 107)
        Me.TeltanorLabel23.Name = "TeltanorLabel23"
        Me.TeltanorLabel23.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.Size = New System.Drawing.Size(62, 13)
        Me.TeltanorLabel23.TabIndex = 321
        Me.TeltanorLabel23.Text = "Report Title"
        Me.TeltanorLabel23.WillDrawBorder = True
        '
        'qcmbBlankEmp
        '
        Me.qcmbBlankEmp.AssociateLabel = Nothing
        Me.qcmbBlankEmp.AssociateLabelAutoSize = False
        Me.qcmbBlankEmp.AssociateLabelHighlightOnFocus = False
        Me.qcmbBlankEmp.AssociateLabelPadding = 0
        Me.qcmbBlankEmp.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TOP
        Me.qcmbBlankEmp.AssociateLabelText = Nothing
        Me.qcmbBlankEmp.BackColor = System.Drawing.Color.White
        Me.qcmbBlankEmp.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBlankEmp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbBlankEmp.Editable = True
        Me.qcmbBlankEmp.FormattingEnabled = True
        Me.qcmbBlankEmp.GrowOnGotFocus = False
        Me.qcmbBlankEmp.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbBlankEmp.HasAssociateLabel = False
        Me.qcmbBlankEmp.IsMasterFile = False
        Me.qcmbBlankEmp.Location = New System.Drawing.Point(287, 130)
        Me.qcmbBlankEmp.Name = "qcmbBlankEmp"
        Me.qcmbBlankEmp.Size = New System.Drawing.Size(53, 21)
        Me.qcmbBlankEmp.TabIndex = 3
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(166, 57)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(115, 13)
        Me.TeltanorLabel1.TabIndex = 325
        Me.TeltanorLabel1.Text = "Delete Existing Entries:"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'qcmbDeleteExisting
        '
        Me.qcmbDeleteExisting.AssociateLabel = Nothing
        Me.qcmbDeleteExisting.AssociateLabelAutoSize = False
        Me.qcmbDeleteExisting.AssociateLabelHighlightOnFocus = False
        Me.qcmbDeleteExisting.AssociateLabelPadding = 0
        Me.qcmbDeleteExisting.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TOP
        Me.qcmbDeleteExisting.AssociateLabelText = Nothing
        Me.qcmbDeleteExisting.BackColor = System.Drawing.Color.White
        Me.qcmbDeleteExisting.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbDeleteExisting.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbDeleteExisting.Editable = True
        Me.qcmbDeleteExisting.FormattingEnabled = True
        Me.qcmbDeleteExisting.GrowOnGotFocus = False
        Me.qcmbDeleteExisting.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbDeleteExisting.HasAssociateLabel = False
        Me.qcmbDeleteExisting.IsMasterFile = False
        Me.qcmbDeleteExisting.Location = New System.Drawing.Point(287, 54)
        Me.qcmbDeleteExisting.Name = "qcmbDeleteExisting"
        Me.qcmbDeleteExisting.Size = New System.Drawing.Size(53, 21)
        Me.qcmbDeleteExisting.TabIndex = 1
        '
        'qtxtBxFile
        '
        Me.qtxtBxFile.AllowNegativeNumbers = False
        Me.qtxtBxFile.AssociateLabel = Nothing
        Me.qtxtBxFile.AssociateLabelAutoSize = False
        Me.qtxtBxFile.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxFile.AssociateLabelPadding = 0
        Me.qtxtBxFile.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TOP
        Me.qtxtBxFile.AssociateLabelText = Nothing
        Me.qtxtBxFile.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxFile.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxFile.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxFile.ChangeBackColorOnFocus = True
        Me.qtxtBxFile.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtBxFile.Editable = True
        Me.qtxtBxFile.EnforceLowerCase = False
        Me.qtxtBxFile.EnforceNormalCase = False
        Me.qtxtBxFile.EnforceUpperCase = False
        Me.qtxtBxFile.HasAssociateLabel = False
        Me.qtxtBxFile.Location = New System.Drawing.Point(287, 28)
        Me.qtxtBxFile.MaxLength = 30
        Me.qtxtBxFile.MoneyPrecision = 2
        Me.qtxtBxFile.Name = "qtxtBxFile"
        Me.qtxtBxFile.Size = New System.Drawing.Size(233, 20)
        Me.qtxtBxFile.TabIndex = 0
        '
        'qlblDate
        '
        Me.qlblDate.AutoSize = True
        Me.qlblDate.BorderColor = System.Drawing.Color.Blue
        Me.qlblDate.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblDate.BorderWidth = 1.3!
        Me.qlblDate.Location = New System.Drawing.Point(189, 31)
        Me.qlblDate.Name = "qlblDate"
        Me.qlblDate.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblDate.Size = New System.Drawing.Size(92, 13)
        Me.qlblDate.TabIndex = 326
        Me.qlblDate.Text = "Recon File Name:"
        Me.qlblDate.WillDrawBorder = True
        '
        'lblMessage
        '
        Me.lblMessage.Location = New System.Drawing.Point(18, 130)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(263, 45)
        Me.lblMessage.TabIndex = 328
        Me.lblMessage.Text = "Report updated emloyees whose STRS membership status code was previously blank (u" &
    "ncoded)?:"
        '
        'ucSMLOAD
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.qtxtBxFile)
        Me.Controls.Add(Me.qlblDate)
        Me.Controls.Add(Me.TeltanorLabel1)
        Me.Controls.Add(Me.qcmbDeleteExisting)
        Me.Controls.Add(Me.qcmbBlankEmp)
        Me.Controls.Add(Me.qtxtBxRpTitle)
        Me.Controls.Add(Me.TeltanorLabel23)
        Me.Name = "ucSMLOAD"
        Me.Size = New System.Drawing.Size(797, 209)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents qtxtBxRpTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel23 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbBlankEmp As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbDeleteExisting As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qtxtBxFile As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qlblDate As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents lblMessage As Label
End Class
