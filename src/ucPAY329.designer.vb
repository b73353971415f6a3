<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPAY329
    Inherits System.Windows.Forms.UserControl

#Region " Component Designer generated code "

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing Then
                If Not (components Is Nothing) Then
                    components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Control Designer
    Private components As System.ComponentModel.IContainer

    ' NOTE: The following procedure is required by the Component Designer
    ' It can be modified using the Component Designer.  
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.qcmbIncludeTransfers = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.qcmbSSNDi5 = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.qcmbSSNDi4 = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.qcmbSSNDi3 = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.qcmbSSNDi2 = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.qcmbSSNDi1 = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.TeltanorLabel36 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.mskSSN5 = New System.Windows.Forms.MaskedTextBox
        Me.mskSSN4 = New System.Windows.Forms.MaskedTextBox
        Me.mskSSN3 = New System.Windows.Forms.MaskedTextBox
        Me.mskSSN2 = New System.Windows.Forms.MaskedTextBox
        Me.mskSSN1 = New System.Windows.Forms.MaskedTextBox
        Me.qcmbBxSsnMask = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.qbttnListFiles = New System.Windows.Forms.Button
        Me.qtxtHistoryTo = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtHistoryFrom = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.TeltanorLabel6 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qcmbDistrict = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.TeltanorLabel34 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtBxRpTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.TeltanorLabel5 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel4 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qcmbInterpretDate = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qcmbIncludeCancelled = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.qtxtFileMnemonic = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.TeltanorLabel22 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qgrdFiles = New TELTANORSystem.GUI.Controls.TELTANORGridNET
        Me.TeltanorLabel23 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qcmbDetailLevel = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.TeltanorLabel7 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qlblSsnMaskExp = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qlblSsnMask = New TELTANORSystem.GUI.Controls.TELTANORLabel
        CType(Me.qgrdFiles, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'qcmbIncludeTransfers
        '
        Me.qcmbIncludeTransfers.AssociateLabel = Nothing
        Me.qcmbIncludeTransfers.AssociateLabelAutoSize = False
        Me.qcmbIncludeTransfers.AssociateLabelHighlightOnFocus = False
        Me.qcmbIncludeTransfers.AssociateLabelPadding = 0
        Me.qcmbIncludeTransfers.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qAudomatic
        Me.qcmbIncludeTransfers.AssociateLabelText = Nothing
        Me.qcmbIncludeTransfers.BackColor = System.Drawing.Color.White
        Me.qcmbIncludeTransfers.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbIncludeTransfers.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbIncludeTransfers.Editable = True
        Me.qcmbIncludeTransfers.FormattingEnabled = True
        Me.qcmbIncludeTransfers.GrowOnGotFocus = False
        Me.qcmbIncludeTransfers.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.qAuto
        Me.qcmbIncludeTransfers.HasAssociateLabel = False
        Me.qcmbIncludeTransfers.IsMasterFile = False
        Me.qcmbIncludeTransfers.Location = New System.Drawing.Point(554, 543)
        Me.qcmbIncludeTransfers.Name = "qcmbIncludeTransfers"
        Me.qcmbIncludeTransfers.Size = New System.Drawing.Size(53, 21)
        Me.qcmbIncludeTransfers.TabIndex = 213
        '
        'qcmbSSNDi5
        '
        Me.qcmbSSNDi5.AssociateLabel = Nothing
        Me.qcmbSSNDi5.AssociateLabelAutoSize = False
        Me.qcmbSSNDi5.AssociateLabelHighlightOnFocus = False
        Me.qcmbSSNDi5.AssociateLabelPadding = 0
        Me.qcmbSSNDi5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qAudomatic
        Me.qcmbSSNDi5.AssociateLabelText = Nothing
        Me.qcmbSSNDi5.BackColor = System.Drawing.Color.White
        Me.qcmbSSNDi5.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSSNDi5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSSNDi5.Editable = True
        Me.qcmbSSNDi5.FormattingEnabled = True
        Me.qcmbSSNDi5.GrowOnGotFocus = False
        Me.qcmbSSNDi5.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.qGrowToRightOnly
        Me.qcmbSSNDi5.HasAssociateLabel = False
        Me.qcmbSSNDi5.IsMasterFile = False
        Me.qcmbSSNDi5.Location = New System.Drawing.Point(601, 592)
        Me.qcmbSSNDi5.Name = "qcmbSSNDi5"
        Me.qcmbSSNDi5.Size = New System.Drawing.Size(40, 21)
        Me.qcmbSSNDi5.Sorted = True
        Me.qcmbSSNDi5.TabIndex = 222
        '
        'qcmbSSNDi4
        '
        Me.qcmbSSNDi4.AssociateLabel = Nothing
        Me.qcmbSSNDi4.AssociateLabelAutoSize = False
        Me.qcmbSSNDi4.AssociateLabelHighlightOnFocus = False
        Me.qcmbSSNDi4.AssociateLabelPadding = 0
        Me.qcmbSSNDi4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qAudomatic
        Me.qcmbSSNDi4.AssociateLabelText = Nothing
        Me.qcmbSSNDi4.BackColor = System.Drawing.Color.White
        Me.qcmbSSNDi4.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSSNDi4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSSNDi4.Editable = True
        Me.qcmbSSNDi4.FormattingEnabled = True
        Me.qcmbSSNDi4.GrowOnGotFocus = False
        Me.qcmbSSNDi4.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.qGrowToRightOnly
        Me.qcmbSSNDi4.HasAssociateLabel = False
        Me.qcmbSSNDi4.IsMasterFile = False
        Me.qcmbSSNDi4.Location = New System.Drawing.Point(455, 593)
        Me.qcmbSSNDi4.Name = "qcmbSSNDi4"
        Me.qcmbSSNDi4.Size = New System.Drawing.Size(40, 21)
        Me.qcmbSSNDi4.Sorted = True
        Me.qcmbSSNDi4.TabIndex = 220
        '
        'qcmbSSNDi3
        '
        Me.qcmbSSNDi3.AssociateLabel = Nothing
        Me.qcmbSSNDi3.AssociateLabelAutoSize = False
        Me.qcmbSSNDi3.AssociateLabelHighlightOnFocus = False
        Me.qcmbSSNDi3.AssociateLabelPadding = 0
        Me.qcmbSSNDi3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qAudomatic
        Me.qcmbSSNDi3.AssociateLabelText = Nothing
        Me.qcmbSSNDi3.BackColor = System.Drawing.Color.White
        Me.qcmbSSNDi3.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSSNDi3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSSNDi3.Editable = True
        Me.qcmbSSNDi3.FormattingEnabled = True
        Me.qcmbSSNDi3.GrowOnGotFocus = False
        Me.qcmbSSNDi3.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.qGrowToRightOnly
        Me.qcmbSSNDi3.HasAssociateLabel = False
        Me.qcmbSSNDi3.IsMasterFile = False
        Me.qcmbSSNDi3.Location = New System.Drawing.Point(310, 593)
        Me.qcmbSSNDi3.Name = "qcmbSSNDi3"
        Me.qcmbSSNDi3.Size = New System.Drawing.Size(40, 21)
        Me.qcmbSSNDi3.Sorted = True
        Me.qcmbSSNDi3.TabIndex = 218
        '
        'qcmbSSNDi2
        '
        Me.qcmbSSNDi2.AssociateLabel = Nothing
        Me.qcmbSSNDi2.AssociateLabelAutoSize = False
        Me.qcmbSSNDi2.AssociateLabelHighlightOnFocus = False
        Me.qcmbSSNDi2.AssociateLabelPadding = 0
        Me.qcmbSSNDi2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qAudomatic
        Me.qcmbSSNDi2.AssociateLabelText = Nothing
        Me.qcmbSSNDi2.BackColor = System.Drawing.Color.White
        Me.qcmbSSNDi2.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSSNDi2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSSNDi2.Editable = True
        Me.qcmbSSNDi2.FormattingEnabled = True
        Me.qcmbSSNDi2.GrowOnGotFocus = False
        Me.qcmbSSNDi2.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.qGrowToRightOnly
        Me.qcmbSSNDi2.HasAssociateLabel = False
        Me.qcmbSSNDi2.IsMasterFile = False
        Me.qcmbSSNDi2.Location = New System.Drawing.Point(165, 594)
        Me.qcmbSSNDi2.Name = "qcmbSSNDi2"
        Me.qcmbSSNDi2.Size = New System.Drawing.Size(40, 21)
        Me.qcmbSSNDi2.Sorted = True
        Me.qcmbSSNDi2.TabIndex = 216
        '
        'qcmbSSNDi1
        '
        Me.qcmbSSNDi1.AssociateLabel = Nothing
        Me.qcmbSSNDi1.AssociateLabelAutoSize = False
        Me.qcmbSSNDi1.AssociateLabelHighlightOnFocus = False
        Me.qcmbSSNDi1.AssociateLabelPadding = 0
        Me.qcmbSSNDi1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qAudomatic
        Me.qcmbSSNDi1.AssociateLabelText = Nothing
        Me.qcmbSSNDi1.BackColor = System.Drawing.Color.White
        Me.qcmbSSNDi1.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSSNDi1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSSNDi1.Editable = True
        Me.qcmbSSNDi1.FormattingEnabled = True
        Me.qcmbSSNDi1.GrowOnGotFocus = False
        Me.qcmbSSNDi1.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.qGrowToRightOnly
        Me.qcmbSSNDi1.HasAssociateLabel = False
        Me.qcmbSSNDi1.IsMasterFile = False
        Me.qcmbSSNDi1.Location = New System.Drawing.Point(17, 595)
        Me.qcmbSSNDi1.Name = "qcmbSSNDi1"
        Me.qcmbSSNDi1.Size = New System.Drawing.Size(40, 21)
        Me.qcmbSSNDi1.Sorted = True
        Me.qcmbSSNDi1.TabIndex = 214
        '
        'TeltanorLabel36
        '
        Me.TeltanorLabel36.AutoSize = True
        Me.TeltanorLabel36.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel36.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel36.BorderWidth = 1.3!
        Me.TeltanorLabel36.Location = New System.Drawing.Point(18, 569)
        Me.TeltanorLabel36.Name = "TeltanorLabel36"
        Me.TeltanorLabel36.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel36.Size = New System.Drawing.Size(66, 13)
        Me.TeltanorLabel36.TabIndex = 223
        Me.TeltanorLabel36.Text = "District/SSN"
        Me.TeltanorLabel36.WillDrawBorder = True
        '
        'mskSSN5
        '
        Me.mskSSN5.Location = New System.Drawing.Point(647, 592)
        Me.mskSSN5.Mask = "000-00-0000"
        Me.mskSSN5.Name = "mskSSN5"
        Me.mskSSN5.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN5.TabIndex = 223
        Me.mskSSN5.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN4
        '
        Me.mskSSN4.Location = New System.Drawing.Point(501, 593)
        Me.mskSSN4.Mask = "000-00-0000"
        Me.mskSSN4.Name = "mskSSN4"
        Me.mskSSN4.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN4.TabIndex = 221
        Me.mskSSN4.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN3
        '
        Me.mskSSN3.Location = New System.Drawing.Point(356, 593)
        Me.mskSSN3.Mask = "000-00-0000"
        Me.mskSSN3.Name = "mskSSN3"
        Me.mskSSN3.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN3.TabIndex = 219
        Me.mskSSN3.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN2
        '
        Me.mskSSN2.Location = New System.Drawing.Point(211, 594)
        Me.mskSSN2.Mask = "000-00-0000"
        Me.mskSSN2.Name = "mskSSN2"
        Me.mskSSN2.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN2.TabIndex = 217
        Me.mskSSN2.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN1
        '
        Me.mskSSN1.Location = New System.Drawing.Point(63, 595)
        Me.mskSSN1.Mask = "000-00-0000"
        Me.mskSSN1.Name = "mskSSN1"
        Me.mskSSN1.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN1.TabIndex = 215
        Me.mskSSN1.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qcmbBxSsnMask
        '
        Me.qcmbBxSsnMask.AssociateLabel = Nothing
        Me.qcmbBxSsnMask.AssociateLabelAutoSize = False
        Me.qcmbBxSsnMask.AssociateLabelHighlightOnFocus = False
        Me.qcmbBxSsnMask.AssociateLabelPadding = 0
        Me.qcmbBxSsnMask.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qAudomatic
        Me.qcmbBxSsnMask.AssociateLabelText = Nothing
        Me.qcmbBxSsnMask.BackColor = System.Drawing.Color.White
        Me.qcmbBxSsnMask.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBxSsnMask.Editable = True
        Me.qcmbBxSsnMask.FormattingEnabled = True
        Me.qcmbBxSsnMask.GrowOnGotFocus = False
        Me.qcmbBxSsnMask.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.qAuto
        Me.qcmbBxSsnMask.HasAssociateLabel = False
        Me.qcmbBxSsnMask.IsMasterFile = False
        Me.qcmbBxSsnMask.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "L", "R"})
        Me.qcmbBxSsnMask.Location = New System.Drawing.Point(93, 543)
        Me.qcmbBxSsnMask.Name = "qcmbBxSsnMask"
        Me.qcmbBxSsnMask.Size = New System.Drawing.Size(115, 21)
        Me.qcmbBxSsnMask.TabIndex = 212
        '
        'qbttnListFiles
        '
        Me.qbttnListFiles.Location = New System.Drawing.Point(109, 133)
        Me.qbttnListFiles.Name = "qbttnListFiles"
        Me.qbttnListFiles.Size = New System.Drawing.Size(82, 23)
        Me.qbttnListFiles.TabIndex = 202
        Me.qbttnListFiles.Text = "&List Files"
        Me.qbttnListFiles.UseVisualStyleBackColor = True
        '
        'qtxtHistoryTo
        '
        Me.qtxtHistoryTo.AllowNegativeNumbers = False
        Me.qtxtHistoryTo.AssociateLabel = Nothing
        Me.qtxtHistoryTo.AssociateLabelAutoSize = False
        Me.qtxtHistoryTo.AssociateLabelHighlightOnFocus = False
        Me.qtxtHistoryTo.AssociateLabelPadding = 0
        Me.qtxtHistoryTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qAudomatic
        Me.qtxtHistoryTo.AssociateLabelText = Nothing
        Me.qtxtHistoryTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHistoryTo.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHistoryTo.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtHistoryTo.ChangeBackColorOnFocus = True
        Me.qtxtHistoryTo.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qNormal
        Me.qtxtHistoryTo.Editable = True
        Me.qtxtHistoryTo.EnforceLowerCase = False
        Me.qtxtHistoryTo.EnforceNormalCase = False
        Me.qtxtHistoryTo.EnforceUpperCase = False
        Me.qtxtHistoryTo.HasAssociateLabel = False
        Me.qtxtHistoryTo.Location = New System.Drawing.Point(252, 110)
        Me.qtxtHistoryTo.MaxLength = 10
        Me.qtxtHistoryTo.MoneyPrecision = CType(2, Short)
        Me.qtxtHistoryTo.Name = "qtxtHistoryTo"
        Me.qtxtHistoryTo.Size = New System.Drawing.Size(98, 20)
        Me.qtxtHistoryTo.TabIndex = 198
        '
        'qtxtHistoryFrom
        '
        Me.qtxtHistoryFrom.AllowNegativeNumbers = False
        Me.qtxtHistoryFrom.AssociateLabel = Nothing
        Me.qtxtHistoryFrom.AssociateLabelAutoSize = False
        Me.qtxtHistoryFrom.AssociateLabelHighlightOnFocus = False
        Me.qtxtHistoryFrom.AssociateLabelPadding = 0
        Me.qtxtHistoryFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qAudomatic
        Me.qtxtHistoryFrom.AssociateLabelText = Nothing
        Me.qtxtHistoryFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHistoryFrom.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtHistoryFrom.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtHistoryFrom.ChangeBackColorOnFocus = True
        Me.qtxtHistoryFrom.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qNormal
        Me.qtxtHistoryFrom.Editable = True
        Me.qtxtHistoryFrom.EnforceLowerCase = False
        Me.qtxtHistoryFrom.EnforceNormalCase = False
        Me.qtxtHistoryFrom.EnforceUpperCase = False
        Me.qtxtHistoryFrom.HasAssociateLabel = False
        Me.qtxtHistoryFrom.Location = New System.Drawing.Point(110, 110)
        Me.qtxtHistoryFrom.MaxLength = 10
        Me.qtxtHistoryFrom.MoneyPrecision = CType(2, Short)
        Me.qtxtHistoryFrom.Name = "qtxtHistoryFrom"
        Me.qtxtHistoryFrom.Size = New System.Drawing.Size(98, 20)
        Me.qtxtHistoryFrom.TabIndex = 197
        '
        'TeltanorLabel6
        '
        Me.TeltanorLabel6.AutoSize = True
        Me.TeltanorLabel6.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel6.BorderWidth = 1.3!
        Me.TeltanorLabel6.Location = New System.Drawing.Point(43, 137)
        Me.TeltanorLabel6.Name = "TeltanorLabel6"
        Me.TeltanorLabel6.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.Size = New System.Drawing.Size(31, 13)
        Me.TeltanorLabel6.TabIndex = 211
        Me.TeltanorLabel6.Text = "Files:"
        Me.TeltanorLabel6.WillDrawBorder = True
        '
        'qcmbDistrict
        '
        Me.qcmbDistrict.AssociateLabel = Nothing
        Me.qcmbDistrict.AssociateLabelAutoSize = False
        Me.qcmbDistrict.AssociateLabelHighlightOnFocus = False
        Me.qcmbDistrict.AssociateLabelPadding = 0
        Me.qcmbDistrict.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qAudomatic
        Me.qcmbDistrict.AssociateLabelText = Nothing
        Me.qcmbDistrict.BackColor = System.Drawing.Color.White
        Me.qcmbDistrict.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbDistrict.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbDistrict.Editable = True
        Me.qcmbDistrict.FormattingEnabled = True
        Me.qcmbDistrict.GrowOnGotFocus = False
        Me.qcmbDistrict.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.qGrowToRightOnly
        Me.qcmbDistrict.HasAssociateLabel = False
        Me.qcmbDistrict.IsMasterFile = False
        Me.qcmbDistrict.Location = New System.Drawing.Point(109, 53)
        Me.qcmbDistrict.Name = "qcmbDistrict"
        Me.qcmbDistrict.Size = New System.Drawing.Size(241, 21)
        Me.qcmbDistrict.Sorted = True
        Me.qcmbDistrict.TabIndex = 194
        '
        'TeltanorLabel34
        '
        Me.TeltanorLabel34.AutoSize = True
        Me.TeltanorLabel34.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel34.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel34.BorderWidth = 1.3!
        Me.TeltanorLabel34.Location = New System.Drawing.Point(43, 57)
        Me.TeltanorLabel34.Name = "TeltanorLabel34"
        Me.TeltanorLabel34.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel34.Size = New System.Drawing.Size(60, 13)
        Me.TeltanorLabel34.TabIndex = 210
        Me.TeltanorLabel34.Text = "For District:"
        Me.TeltanorLabel34.WillDrawBorder = True
        '
        'qtxtBxRpTitle
        '
        Me.qtxtBxRpTitle.AllowNegativeNumbers = False
        Me.qtxtBxRpTitle.AssociateLabel = Nothing
        Me.qtxtBxRpTitle.AssociateLabelAutoSize = False
        Me.qtxtBxRpTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxRpTitle.AssociateLabelPadding = 0
        Me.qtxtBxRpTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qAudomatic
        Me.qtxtBxRpTitle.AssociateLabelText = Nothing
        Me.qtxtBxRpTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxRpTitle.ChangeBackColorOnFocus = True
        Me.qtxtBxRpTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qNormal
        Me.qtxtBxRpTitle.Editable = True
        Me.qtxtBxRpTitle.EnforceLowerCase = False
        Me.qtxtBxRpTitle.EnforceNormalCase = False
        Me.qtxtBxRpTitle.EnforceUpperCase = False
        Me.qtxtBxRpTitle.HasAssociateLabel = False
        Me.qtxtBxRpTitle.Location = New System.Drawing.Point(110, 27)
        Me.qtxtBxRpTitle.MaxLength = 30
        Me.qtxtBxRpTitle.MoneyPrecision = CType(2, Short)
        Me.qtxtBxRpTitle.Name = "qtxtBxRpTitle"
        Me.qtxtBxRpTitle.Size = New System.Drawing.Size(460, 20)
        Me.qtxtBxRpTitle.TabIndex = 193
        '
        'TeltanorLabel5
        '
        Me.TeltanorLabel5.AutoSize = True
        Me.TeltanorLabel5.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel5.BorderWidth = 1.3!
        Me.TeltanorLabel5.Location = New System.Drawing.Point(547, 113)
        Me.TeltanorLabel5.Name = "TeltanorLabel5"
        Me.TeltanorLabel5.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.Size = New System.Drawing.Size(78, 13)
        Me.TeltanorLabel5.TabIndex = 209
        Me.TeltanorLabel5.Text = "File Mnemonic:"
        Me.TeltanorLabel5.WillDrawBorder = True
        '
        'TeltanorLabel4
        '
        Me.TeltanorLabel4.AutoSize = True
        Me.TeltanorLabel4.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel4.BorderWidth = 1.3!
        Me.TeltanorLabel4.Location = New System.Drawing.Point(372, 113)
        Me.TeltanorLabel4.Name = "TeltanorLabel4"
        Me.TeltanorLabel4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.Size = New System.Drawing.Size(89, 13)
        Me.TeltanorLabel4.TabIndex = 208
        Me.TeltanorLabel4.Text = "Interpret as Date:"
        Me.TeltanorLabel4.WillDrawBorder = True
        '
        'qcmbInterpretDate
        '
        Me.qcmbInterpretDate.AssociateLabel = Nothing
        Me.qcmbInterpretDate.AssociateLabelAutoSize = False
        Me.qcmbInterpretDate.AssociateLabelHighlightOnFocus = False
        Me.qcmbInterpretDate.AssociateLabelPadding = 0
        Me.qcmbInterpretDate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qAudomatic
        Me.qcmbInterpretDate.AssociateLabelText = Nothing
        Me.qcmbInterpretDate.BackColor = System.Drawing.Color.White
        Me.qcmbInterpretDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbInterpretDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbInterpretDate.Editable = True
        Me.qcmbInterpretDate.FormattingEnabled = True
        Me.qcmbInterpretDate.GrowOnGotFocus = False
        Me.qcmbInterpretDate.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.qAuto
        Me.qcmbInterpretDate.HasAssociateLabel = False
        Me.qcmbInterpretDate.IsMasterFile = False
        Me.qcmbInterpretDate.Location = New System.Drawing.Point(467, 110)
        Me.qcmbInterpretDate.Name = "qcmbInterpretDate"
        Me.qcmbInterpretDate.Size = New System.Drawing.Size(53, 21)
        Me.qcmbInterpretDate.TabIndex = 199
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.AutoSize = True
        Me.TeltanorLabel3.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel3.BorderWidth = 1.3!
        Me.TeltanorLabel3.Location = New System.Drawing.Point(224, 113)
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.Size = New System.Drawing.Size(16, 13)
        Me.TeltanorLabel3.TabIndex = 207
        Me.TeltanorLabel3.Text = "to"
        Me.TeltanorLabel3.WillDrawBorder = True
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = True
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = 1.3!
        Me.TeltanorLabel2.Location = New System.Drawing.Point(37, 87)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(66, 13)
        Me.TeltanorLabel2.TabIndex = 206
        Me.TeltanorLabel2.Text = "Detail Level:"
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(297, 86)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(164, 13)
        Me.TeltanorLabel1.TabIndex = 205
        Me.TeltanorLabel1.Text = "Include Cancelled Warr in Totals:"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'qcmbIncludeCancelled
        '
        Me.qcmbIncludeCancelled.AssociateLabel = Nothing
        Me.qcmbIncludeCancelled.AssociateLabelAutoSize = False
        Me.qcmbIncludeCancelled.AssociateLabelHighlightOnFocus = False
        Me.qcmbIncludeCancelled.AssociateLabelPadding = 0
        Me.qcmbIncludeCancelled.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qAudomatic
        Me.qcmbIncludeCancelled.AssociateLabelText = Nothing
        Me.qcmbIncludeCancelled.BackColor = System.Drawing.Color.White
        Me.qcmbIncludeCancelled.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbIncludeCancelled.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbIncludeCancelled.Editable = True
        Me.qcmbIncludeCancelled.FormattingEnabled = True
        Me.qcmbIncludeCancelled.GrowOnGotFocus = False
        Me.qcmbIncludeCancelled.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.qAuto
        Me.qcmbIncludeCancelled.HasAssociateLabel = False
        Me.qcmbIncludeCancelled.IsMasterFile = False
        Me.qcmbIncludeCancelled.Location = New System.Drawing.Point(467, 83)
        Me.qcmbIncludeCancelled.Name = "qcmbIncludeCancelled"
        Me.qcmbIncludeCancelled.Size = New System.Drawing.Size(53, 21)
        Me.qcmbIncludeCancelled.TabIndex = 196
        '
        'qtxtFileMnemonic
        '
        Me.qtxtFileMnemonic.AllowNegativeNumbers = False
        Me.qtxtFileMnemonic.AssociateLabel = Nothing
        Me.qtxtFileMnemonic.AssociateLabelAutoSize = False
        Me.qtxtFileMnemonic.AssociateLabelHighlightOnFocus = False
        Me.qtxtFileMnemonic.AssociateLabelPadding = 0
        Me.qtxtFileMnemonic.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qAudomatic
        Me.qtxtFileMnemonic.AssociateLabelText = Nothing
        Me.qtxtFileMnemonic.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFileMnemonic.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFileMnemonic.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFileMnemonic.ChangeBackColorOnFocus = True
        Me.qtxtFileMnemonic.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qNormal
        Me.qtxtFileMnemonic.Editable = True
        Me.qtxtFileMnemonic.EnforceLowerCase = False
        Me.qtxtFileMnemonic.EnforceNormalCase = False
        Me.qtxtFileMnemonic.EnforceUpperCase = False
        Me.qtxtFileMnemonic.HasAssociateLabel = False
        Me.qtxtFileMnemonic.Location = New System.Drawing.Point(631, 110)
        Me.qtxtFileMnemonic.MaxLength = 2
        Me.qtxtFileMnemonic.MoneyPrecision = CType(2, Short)
        Me.qtxtFileMnemonic.Name = "qtxtFileMnemonic"
        Me.qtxtFileMnemonic.Size = New System.Drawing.Size(30, 20)
        Me.qtxtFileMnemonic.TabIndex = 200
        '
        'TeltanorLabel22
        '
        Me.TeltanorLabel22.AutoSize = True
        Me.TeltanorLabel22.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel22.BorderWidth = 1.3!
        Me.TeltanorLabel22.Location = New System.Drawing.Point(41, 30)
        Me.TeltanorLabel22.Name = "TeltanorLabel22"
        Me.TeltanorLabel22.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.Size = New System.Drawing.Size(62, 13)
        Me.TeltanorLabel22.TabIndex = 204
        Me.TeltanorLabel22.Text = "Report Title"
        Me.TeltanorLabel22.WillDrawBorder = True
        '
        'qgrdFiles
        '
        Me.qgrdFiles.AllowAddNew = False
        Me.qgrdFiles.AllowUserToAddRows = False
        Me.qgrdFiles.AllowUserToDeleteRows = False
        Me.qgrdFiles.AllowUserToResizeColumns = False
        Me.qgrdFiles.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qgrdFiles.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.qgrdFiles.AutoTabInReadOnlyCell = False
        Me.qgrdFiles.BackgroundColor = System.Drawing.SystemColors.Control
        Me.qgrdFiles.ChangeCellOnRightClick = False
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.qgrdFiles.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.qgrdFiles.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.qgrdFiles.ColumnHeadersVisible = False
        Me.qgrdFiles.ColumnType = TELTANORSystem.GUI.Controls.TELTANORGridNET.GridColumnType.qText
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.qgrdFiles.DefaultCellStyle = DataGridViewCellStyle3
        Me.qgrdFiles.Editable = True
        Me.qgrdFiles.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.qgrdFiles.FileSaveLocation = Nothing
        Me.qgrdFiles.GlobalGLDSYSDistrict = Nothing
        Me.qgrdFiles.GridBold = False
        Me.qgrdFiles.GridColor = System.Drawing.SystemColors.Control
        Me.qgrdFiles.GridFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qgrdFiles.GrowingCombo = False
        Me.qgrdFiles.HeaderBold = False
        Me.qgrdFiles.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qgrdFiles.ImportBypassRowsWithDuplicateData = False
        Me.qgrdFiles.ImportColumns = 0
        Me.qgrdFiles.ImportMaximumRows = 10000
        Me.qgrdFiles.InterceptTabs = True
        Me.qgrdFiles.JustCalculateNoOfPages = False
        Me.qgrdFiles.Location = New System.Drawing.Point(39, 162)
        Me.qgrdFiles.Name = "qgrdFiles"
        Me.qgrdFiles.Persistence = False
        Me.qgrdFiles.PresetNewAccountClassColumnWithWildCards = False
        Me.qgrdFiles.ProcessBackTabKeyPressed = False
        Me.qgrdFiles.RowHeadersVisible = False
        Me.qgrdFiles.RowHeadersWidth = 25
        Me.qgrdFiles.RowHeight = 22
        Me.qgrdFiles.Size = New System.Drawing.Size(705, 364)
        Me.qgrdFiles.SmartCombo = False
        Me.qgrdFiles.TabIndex = 201
        Me.qgrdFiles.WordWrap = True
        '
        'TeltanorLabel23
        '
        Me.TeltanorLabel23.AutoSize = True
        Me.TeltanorLabel23.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel23.BorderWidth = 1.3!
        Me.TeltanorLabel23.Location = New System.Drawing.Point(34, 113)
        Me.TeltanorLabel23.Name = "TeltanorLabel23"
        Me.TeltanorLabel23.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.Size = New System.Drawing.Size(68, 13)
        Me.TeltanorLabel23.TabIndex = 203
        Me.TeltanorLabel23.Text = "History From:"
        Me.TeltanorLabel23.WillDrawBorder = True
        '
        'qcmbDetailLevel
        '
        Me.qcmbDetailLevel.AssociateLabel = Nothing
        Me.qcmbDetailLevel.AssociateLabelAutoSize = False
        Me.qcmbDetailLevel.AssociateLabelHighlightOnFocus = False
        Me.qcmbDetailLevel.AssociateLabelPadding = 0
        Me.qcmbDetailLevel.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qAudomatic
        Me.qcmbDetailLevel.AssociateLabelText = Nothing
        Me.qcmbDetailLevel.BackColor = System.Drawing.Color.White
        Me.qcmbDetailLevel.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbDetailLevel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbDetailLevel.Editable = True
        Me.qcmbDetailLevel.FormattingEnabled = True
        Me.qcmbDetailLevel.GrowOnGotFocus = False
        Me.qcmbDetailLevel.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.qAuto
        Me.qcmbDetailLevel.HasAssociateLabel = False
        Me.qcmbDetailLevel.IsMasterFile = False
        Me.qcmbDetailLevel.Location = New System.Drawing.Point(110, 83)
        Me.qcmbDetailLevel.Name = "qcmbDetailLevel"
        Me.qcmbDetailLevel.Size = New System.Drawing.Size(175, 21)
        Me.qcmbDetailLevel.TabIndex = 195
        '
        'TeltanorLabel7
        '
        Me.TeltanorLabel7.AutoSize = True
        Me.TeltanorLabel7.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel7.BorderWidth = 1.3!
        Me.TeltanorLabel7.Location = New System.Drawing.Point(440, 546)
        Me.TeltanorLabel7.Name = "TeltanorLabel7"
        Me.TeltanorLabel7.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.Size = New System.Drawing.Size(110, 13)
        Me.TeltanorLabel7.TabIndex = 227
        Me.TeltanorLabel7.Text = "Include PR Transfers:"
        Me.TeltanorLabel7.WillDrawBorder = True
        '
        'qlblSsnMaskExp
        '
        Me.qlblSsnMaskExp.AutoSize = True
        Me.qlblSsnMaskExp.BorderColor = System.Drawing.Color.Blue
        Me.qlblSsnMaskExp.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblSsnMaskExp.BorderWidth = 1.3!
        Me.qlblSsnMaskExp.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.qlblSsnMaskExp.Location = New System.Drawing.Point(214, 546)
        Me.qlblSsnMaskExp.Name = "qlblSsnMaskExp"
        Me.qlblSsnMaskExp.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblSsnMaskExp.Size = New System.Drawing.Size(176, 13)
        Me.qlblSsnMaskExp.TabIndex = 226
        Me.qlblSsnMaskExp.Text = "0 = none, 1-9 = mask, L/R = ExtRef"
        Me.qlblSsnMaskExp.WillDrawBorder = True
        '
        'qlblSsnMask
        '
        Me.qlblSsnMask.AutoSize = True
        Me.qlblSsnMask.BorderColor = System.Drawing.Color.Blue
        Me.qlblSsnMask.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblSsnMask.BorderWidth = 1.3!
        Me.qlblSsnMask.Location = New System.Drawing.Point(14, 546)
        Me.qlblSsnMask.Name = "qlblSsnMask"
        Me.qlblSsnMask.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblSsnMask.Size = New System.Drawing.Size(72, 13)
        Me.qlblSsnMask.TabIndex = 225
        Me.qlblSsnMask.Text = "SSN Masking"
        Me.qlblSsnMask.WillDrawBorder = True
        '
        'ucPAY329
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TeltanorLabel7)
        Me.Controls.Add(Me.qlblSsnMaskExp)
        Me.Controls.Add(Me.qlblSsnMask)
        Me.Controls.Add(Me.qcmbIncludeTransfers)
        Me.Controls.Add(Me.qcmbSSNDi5)
        Me.Controls.Add(Me.qcmbSSNDi4)
        Me.Controls.Add(Me.qcmbSSNDi3)
        Me.Controls.Add(Me.qcmbSSNDi2)
        Me.Controls.Add(Me.qcmbSSNDi1)
        Me.Controls.Add(Me.TeltanorLabel36)
        Me.Controls.Add(Me.mskSSN5)
        Me.Controls.Add(Me.mskSSN4)
        Me.Controls.Add(Me.mskSSN3)
        Me.Controls.Add(Me.mskSSN2)
        Me.Controls.Add(Me.mskSSN1)
        Me.Controls.Add(Me.qcmbBxSsnMask)
        Me.Controls.Add(Me.qbttnListFiles)
        Me.Controls.Add(Me.qtxtHistoryTo)
        Me.Controls.Add(Me.qtxtHistoryFrom)
        Me.Controls.Add(Me.TeltanorLabel6)
        Me.Controls.Add(Me.qcmbDistrict)
        Me.Controls.Add(Me.TeltanorLabel34)
        Me.Controls.Add(Me.qtxtBxRpTitle)
        Me.Controls.Add(Me.TeltanorLabel5)
        Me.Controls.Add(Me.TeltanorLabel4)
        Me.Controls.Add(Me.qcmbInterpretDate)
        Me.Controls.Add(Me.TeltanorLabel3)
        Me.Controls.Add(Me.TeltanorLabel2)
        Me.Controls.Add(Me.TeltanorLabel1)
        Me.Controls.Add(Me.qcmbIncludeCancelled)
        Me.Controls.Add(Me.qtxtFileMnemonic)
        Me.Controls.Add(Me.TeltanorLabel22)
        Me.Controls.Add(Me.qgrdFiles)
        Me.Controls.Add(Me.TeltanorLabel23)
        Me.Controls.Add(Me.qcmbDetailLevel)
        Me.Name = "ucPAY329"
        Me.Size = New System.Drawing.Size(800, 656)
        CType(Me.qgrdFiles, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents qcmbIncludeTransfers As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbSSNDi5 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbSSNDi4 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbSSNDi3 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbSSNDi2 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbSSNDi1 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel36 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents mskSSN5 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mskSSN4 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mskSSN3 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mskSSN2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mskSSN1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents qcmbBxSsnMask As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qbttnListFiles As System.Windows.Forms.Button
    Friend WithEvents qtxtHistoryTo As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtHistoryFrom As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel6 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbDistrict As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel34 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtBxRpTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel5 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel4 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbInterpretDate As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel3 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbIncludeCancelled As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qtxtFileMnemonic As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel22 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qgrdFiles As TELTANORSystem.GUI.Controls.TELTANORGridNET
    Friend WithEvents TeltanorLabel23 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbDetailLevel As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel7 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qlblSsnMaskExp As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qlblSsnMask As TELTANORSystem.GUI.Controls.TELTANORLabel

#End Region

End Class
