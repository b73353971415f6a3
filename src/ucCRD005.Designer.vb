<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucCRD005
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
        Me.qtxtCredFile = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.qtxtSSNFile = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.qtxtSubsetFile = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.qcmbDistrict = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel34 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbUseSSNSEID = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel29 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbSSNFormat = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'qtxtCredFile
        '
        Me.qtxtCredFile.AllowNegativeNumbers = False
        Me.qtxtCredFile.AssociateLabel = Nothing
        Me.qtxtCredFile.AssociateLabelAutoSize = False
        Me.qtxtCredFile.AssociateLabelHighlightOnFocus = False
        Me.qtxtCredFile.AssociateLabelPadding = 0
        Me.qtxtCredFile.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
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
        Me.qtxtCredFile.Location = New System.Drawing.Point(234, 27)
        Me.qtxtCredFile.MaxLength = 18
        Me.qtxtCredFile.MoneyPrecision = 2
        Me.qtxtCredFile.Name = "qtxtCredFile"
        Me.qtxtCredFile.Size = New System.Drawing.Size(144, 20)
        Me.qtxtCredFile.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtCredFile.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(125, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(103, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "CTC Credential file : "
        '
        'qtxtSSNFile
        '
        Me.qtxtSSNFile.AllowNegativeNumbers = False
        Me.qtxtSSNFile.AssociateLabel = Nothing
        Me.qtxtSSNFile.AssociateLabelAutoSize = False
        Me.qtxtSSNFile.AssociateLabelHighlightOnFocus = False
        Me.qtxtSSNFile.AssociateLabelPadding = 0
        Me.qtxtSSNFile.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtSSNFile.AssociateLabelText = Nothing
        Me.qtxtSSNFile.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSNFile.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSNFile.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSSNFile.ChangeBackColorOnFocus = True
        Me.qtxtSSNFile.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtSSNFile.Editable = True
        Me.qtxtSSNFile.EnforceLowerCase = False
        Me.qtxtSSNFile.EnforceNormalCase = False
        Me.qtxtSSNFile.EnforceUpperCase = False
        Me.qtxtSSNFile.HasAssociateLabel = False
        Me.qtxtSSNFile.Location = New System.Drawing.Point(234, 53)
        Me.qtxtSSNFile.MaxLength = 18
        Me.qtxtSSNFile.MoneyPrecision = 2
        Me.qtxtSSNFile.Name = "qtxtSSNFile"
        Me.qtxtSSNFile.Size = New System.Drawing.Size(144, 20)
        Me.qtxtSSNFile.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtSSNFile.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(111, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(117, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "SSN/SEID Match File :"
        '
        'qtxtSubsetFile
        '
        Me.qtxtSubsetFile.AllowNegativeNumbers = False
        Me.qtxtSubsetFile.AssociateLabel = Nothing
        Me.qtxtSubsetFile.AssociateLabelAutoSize = False
        Me.qtxtSubsetFile.AssociateLabelHighlightOnFocus = False
        Me.qtxtSubsetFile.AssociateLabelPadding = 0
        Me.qtxtSubsetFile.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtSubsetFile.AssociateLabelText = Nothing
        Me.qtxtSubsetFile.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSubsetFile.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSubsetFile.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSubsetFile.ChangeBackColorOnFocus = True
        Me.qtxtSubsetFile.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtSubsetFile.Editable = True
        Me.qtxtSubsetFile.EnforceLowerCase = False
        Me.qtxtSubsetFile.EnforceNormalCase = False
        Me.qtxtSubsetFile.EnforceUpperCase = False
        Me.qtxtSubsetFile.HasAssociateLabel = False
        Me.qtxtSubsetFile.Location = New System.Drawing.Point(234, 79)
        Me.qtxtSubsetFile.MaxLength = 18
        Me.qtxtSubsetFile.MoneyPrecision = 2
        Me.qtxtSubsetFile.Name = "qtxtSubsetFile"
        Me.qtxtSubsetFile.Size = New System.Drawing.Size(144, 20)
        Me.qtxtSubsetFile.StripTabsAndNewlinesFromClipboardText = True
        Me.qtxtSubsetFile.TabIndex = 8
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(86, 82)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(142, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "CTC Credential Subset File : "
        '
        'qcmbDistrict
        '
        Me.qcmbDistrict.AssociateLabel = Nothing
        Me.qcmbDistrict.AssociateLabelAutoSize = False
        Me.qcmbDistrict.AssociateLabelHighlightOnFocus = False
        Me.qcmbDistrict.AssociateLabelPadding = 0
        Me.qcmbDistrict.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbDistrict.AssociateLabelText = Nothing
        Me.qcmbDistrict.BackColor = System.Drawing.Color.White
        Me.qcmbDistrict.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbDistrict.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbDistrict.Editable = True
        Me.qcmbDistrict.FormattingEnabled = True
        Me.qcmbDistrict.GrowOnGotFocus = False
        Me.qcmbDistrict.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.Both
        Me.qcmbDistrict.HasAssociateLabel = False
        Me.qcmbDistrict.IsMasterFile = False
        Me.qcmbDistrict.Location = New System.Drawing.Point(234, 116)
        Me.qcmbDistrict.Name = "qcmbDistrict"
        Me.qcmbDistrict.Size = New System.Drawing.Size(241, 21)
        Me.qcmbDistrict.TabIndex = 179
        '
        'TeltanorLabel34
        '
        Me.TeltanorLabel34.AutoSize = True
        Me.TeltanorLabel34.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel34.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel34.BorderWidth = 1.3!
        Me.TeltanorLabel34.Location = New System.Drawing.Point(90, 119)
        Me.TeltanorLabel34.Name = "TeltanorLabel34"
        Me.TeltanorLabel34.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel34.Size = New System.Drawing.Size(138, 13)
        Me.TeltanorLabel34.TabIndex = 180
        Me.TeltanorLabel34.Text = "District Number to Process :"
        Me.TeltanorLabel34.WillDrawBorder = True
        '
        'qcmbUseSSNSEID
        '
        Me.qcmbUseSSNSEID.AssociateLabel = Nothing
        Me.qcmbUseSSNSEID.AssociateLabelAutoSize = False
        Me.qcmbUseSSNSEID.AssociateLabelHighlightOnFocus = False
        Me.qcmbUseSSNSEID.AssociateLabelPadding = 0
        Me.qcmbUseSSNSEID.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbUseSSNSEID.AssociateLabelText = Nothing
        Me.qcmbUseSSNSEID.BackColor = System.Drawing.Color.White
        Me.qcmbUseSSNSEID.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbUseSSNSEID.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbUseSSNSEID.Editable = True
        Me.qcmbUseSSNSEID.FormattingEnabled = True
        Me.qcmbUseSSNSEID.GrowOnGotFocus = False
        Me.qcmbUseSSNSEID.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbUseSSNSEID.HasAssociateLabel = False
        Me.qcmbUseSSNSEID.IsMasterFile = False
        Me.qcmbUseSSNSEID.Location = New System.Drawing.Point(234, 154)
        Me.qcmbUseSSNSEID.Name = "qcmbUseSSNSEID"
        Me.qcmbUseSSNSEID.Size = New System.Drawing.Size(72, 21)
        Me.qcmbUseSSNSEID.TabIndex = 181
        '
        'TeltanorLabel29
        '
        Me.TeltanorLabel29.AutoSize = True
        Me.TeltanorLabel29.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel29.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel29.BorderWidth = 1.3!
        Me.TeltanorLabel29.Location = New System.Drawing.Point(74, 157)
        Me.TeltanorLabel29.Name = "TeltanorLabel29"
        Me.TeltanorLabel29.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel29.Size = New System.Drawing.Size(154, 13)
        Me.TeltanorLabel29.TabIndex = 182
        Me.TeltanorLabel29.Text = "Match File Uses SSN or SEID :"
        Me.TeltanorLabel29.WillDrawBorder = True
        '
        'qcmbSSNFormat
        '
        Me.qcmbSSNFormat.AssociateLabel = Nothing
        Me.qcmbSSNFormat.AssociateLabelAutoSize = False
        Me.qcmbSSNFormat.AssociateLabelHighlightOnFocus = False
        Me.qcmbSSNFormat.AssociateLabelPadding = 0
        Me.qcmbSSNFormat.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbSSNFormat.AssociateLabelText = Nothing
        Me.qcmbSSNFormat.BackColor = System.Drawing.Color.White
        Me.qcmbSSNFormat.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSSNFormat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSSNFormat.Editable = True
        Me.qcmbSSNFormat.FormattingEnabled = True
        Me.qcmbSSNFormat.GrowOnGotFocus = False
        Me.qcmbSSNFormat.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbSSNFormat.HasAssociateLabel = False
        Me.qcmbSSNFormat.IsMasterFile = False
        Me.qcmbSSNFormat.Location = New System.Drawing.Point(234, 194)
        Me.qcmbSSNFormat.Name = "qcmbSSNFormat"
        Me.qcmbSSNFormat.Size = New System.Drawing.Size(189, 21)
        Me.qcmbSSNFormat.TabIndex = 183
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(106, 197)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(122, 13)
        Me.TeltanorLabel1.TabIndex = 184
        Me.TeltanorLabel1.Text = "Match File SSN Format :"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(386, 30)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(37, 13)
        Me.Label4.TabIndex = 185
        Me.Label4.Text = "(Input)"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(386, 56)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(37, 13)
        Me.Label5.TabIndex = 186
        Me.Label5.Text = "(Input)"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(386, 82)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(45, 13)
        Me.Label6.TabIndex = 187
        Me.Label6.Text = "(Output)"
        '
        'ucCRD005
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.qcmbSSNFormat)
        Me.Controls.Add(Me.TeltanorLabel1)
        Me.Controls.Add(Me.qcmbUseSSNSEID)
        Me.Controls.Add(Me.TeltanorLabel29)
        Me.Controls.Add(Me.qcmbDistrict)
        Me.Controls.Add(Me.TeltanorLabel34)
        Me.Controls.Add(Me.qtxtSubsetFile)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.qtxtSSNFile)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.qtxtCredFile)
        Me.Controls.Add(Me.Label1)
        Me.Name = "ucCRD005"
        Me.Size = New System.Drawing.Size(649, 240)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents qtxtCredFile As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents qtxtSSNFile As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents qtxtSubsetFile As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents qcmbDistrict As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel34 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbUseSSNSEID As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel29 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbSSNFormat As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label

End Class
