<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucSEN200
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
        Me.TeltanorLabel22 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblYr = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtBxYr = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qdateEffectiveDate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.TeltanorLabel10 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblSsnMaskExp = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbBxSsnMask = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qlblSsnMask = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qchkIncludeTerm = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.qdateTermDate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbAdjusted = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qchkPageBreak = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.qchkShowActive = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.qtxtJobCodeFrom10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtJobCodeFrom9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtJobCodeFrom8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtJobCodeFrom7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtJobCodeFrom6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtJobCodeFrom5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtJobCodeFrom4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtJobCodeFrom3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtJobCodeFrom2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtJobCodeFrom1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qbttnJobCodeFrom = New System.Windows.Forms.Button()
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel4 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel5 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel6 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel7 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel8 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtJobCodeTo9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtJobCodeTo7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtJobCodeTo5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtJobCodeTo3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtJobCodeTo1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtJobCodeTo10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtJobCodeTo8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtJobCodeTo6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtJobCodeTo4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtJobCodeTo2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel9 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel11 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel12 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel13 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel14 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qbttnJobCodeTo = New System.Windows.Forms.Button()
        Me.TeltanorLabel15 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel16 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qchkPrintAddress = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.UcMFJobCategory1 = New RalviDor.ucMFJobCategory()
        Me.SuspendLayout()
        '
        'qtxtBxRpTitle
        '
        Me.qtxtBxRpTitle.AllowNegativeNumbers = False
        Me.qtxtBxRpTitle.AssociateLabel = Nothing
        Me.qtxtBxRpTitle.AssociateLabelAutoSize = False
        Me.qtxtBxRpTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxRpTitle.AssociateLabelPadding = 0
        Me.qtxtBxRpTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftBottomOf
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
        Me.qtxtBxRpTitle.Location = New System.Drawing.Point(254, 20)
        Me.qtxtBxRpTitle.MaxLength = 30
        Me.qtxtBxRpTitle.MoneyPrecision = 2
        Me.qtxtBxRpTitle.Name = "qtxtBxRpTitle"
        Me.qtxtBxRpTitle.Size = New System.Drawing.Size(460, 20)
        Me.qtxtBxRpTitle.TabIndex = 0
        '
        'TeltanorLabel22
        '
        Me.TeltanorLabel22.AutoSize = True
        Me.TeltanorLabel22.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel22.BorderWidth = 1.3!
        Me.TeltanorLabel22.Location = New System.Drawing.Point(184, 23)
        Me.TeltanorLabel22.Name = "TeltanorLabel22"
        Me.TeltanorLabel22.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.Size = New System.Drawing.Size(65, 13)
        Me.TeltanorLabel22.TabIndex = 59
        Me.TeltanorLabel22.Text = "Report Title:"
        Me.TeltanorLabel22.WillDrawBorder = True
        '
        'qlblYr
        '
        Me.qlblYr.AutoSize = True
        Me.qlblYr.BorderColor = System.Drawing.Color.Blue
        Me.qlblYr.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblYr.BorderWidth = 1.3!
        Me.qlblYr.Location = New System.Drawing.Point(217, 49)
        Me.qlblYr.Name = "qlblYr"
        Me.qlblYr.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblYr.Size = New System.Drawing.Size(32, 13)
        Me.qlblYr.TabIndex = 61
        Me.qlblYr.Text = "Year:"
        Me.qlblYr.WillDrawBorder = True
        '
        'qtxtBxYr
        '
        Me.qtxtBxYr.AllowNegativeNumbers = False
        Me.qtxtBxYr.AssociateLabel = Nothing
        Me.qtxtBxYr.AssociateLabelAutoSize = False
        Me.qtxtBxYr.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxYr.AssociateLabelPadding = 0
        Me.qtxtBxYr.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftBottomOf
        Me.qtxtBxYr.AssociateLabelText = Nothing
        Me.qtxtBxYr.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxYr.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxYr.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxYr.ChangeBackColorOnFocus = True
        Me.qtxtBxYr.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.[Integer]
        Me.qtxtBxYr.Editable = True
        Me.qtxtBxYr.EnforceLowerCase = False
        Me.qtxtBxYr.EnforceNormalCase = False
        Me.qtxtBxYr.EnforceUpperCase = False
        Me.qtxtBxYr.HasAssociateLabel = False
        Me.qtxtBxYr.Location = New System.Drawing.Point(254, 46)
        Me.qtxtBxYr.MaxLength = 2
        Me.qtxtBxYr.MoneyPrecision = 2
        Me.qtxtBxYr.Name = "qtxtBxYr"
        Me.qtxtBxYr.Size = New System.Drawing.Size(34, 20)
        Me.qtxtBxYr.TabIndex = 1
        '
        'qdateEffectiveDate
        '
        Me.qdateEffectiveDate.AssociateLabel = Nothing
        Me.qdateEffectiveDate.AssociateLabelAutoSize = False
        Me.qdateEffectiveDate.AssociateLabelHighlightOnFocus = False
        Me.qdateEffectiveDate.AssociateLabelPadding = 0
        Me.qdateEffectiveDate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftBottomOf
        Me.qdateEffectiveDate.AssociateLabelText = Nothing
        Me.qdateEffectiveDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateEffectiveDate.ChangeBackColorOnFocus = True
        Me.qdateEffectiveDate.CustomFormat = "MM/dd/yyyy"
        Me.qdateEffectiveDate.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.CheckNow
        Me.qdateEffectiveDate.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.D8
        Me.qdateEffectiveDate.Editable = True
        Me.qdateEffectiveDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateEffectiveDate.HasAssociateLabel = False
        Me.qdateEffectiveDate.Location = New System.Drawing.Point(254, 72)
        Me.qdateEffectiveDate.Name = "qdateEffectiveDate"
        Me.qdateEffectiveDate.Size = New System.Drawing.Size(98, 20)
        Me.qdateEffectiveDate.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Editable
        Me.qdateEffectiveDate.TabIndex = 2
        Me.qdateEffectiveDate.TabStop = False
        Me.qdateEffectiveDate.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'TeltanorLabel10
        '
        Me.TeltanorLabel10.AutoSize = True
        Me.TeltanorLabel10.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel10.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel10.BorderWidth = 1.3!
        Me.TeltanorLabel10.Location = New System.Drawing.Point(171, 78)
        Me.TeltanorLabel10.Name = "TeltanorLabel10"
        Me.TeltanorLabel10.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel10.Size = New System.Drawing.Size(78, 13)
        Me.TeltanorLabel10.TabIndex = 76
        Me.TeltanorLabel10.Text = "Effective Date:"
        Me.TeltanorLabel10.WillDrawBorder = True
        '
        'qlblSsnMaskExp
        '
        Me.qlblSsnMaskExp.AutoSize = True
        Me.qlblSsnMaskExp.BorderColor = System.Drawing.Color.Blue
        Me.qlblSsnMaskExp.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblSsnMaskExp.BorderWidth = 1.3!
        Me.qlblSsnMaskExp.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.qlblSsnMaskExp.Location = New System.Drawing.Point(375, 99)
        Me.qlblSsnMaskExp.Name = "qlblSsnMaskExp"
        Me.qlblSsnMaskExp.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblSsnMaskExp.Size = New System.Drawing.Size(176, 13)
        Me.qlblSsnMaskExp.TabIndex = 79
        Me.qlblSsnMaskExp.Text = "0 = none, 1-9 = mask, L/R = ExtRef"
        Me.qlblSsnMaskExp.WillDrawBorder = True
        '
        'qcmbBxSsnMask
        '
        Me.qcmbBxSsnMask.AssociateLabel = Nothing
        Me.qcmbBxSsnMask.AssociateLabelAutoSize = False
        Me.qcmbBxSsnMask.AssociateLabelHighlightOnFocus = False
        Me.qcmbBxSsnMask.AssociateLabelPadding = 0
        Me.qcmbBxSsnMask.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftBottomOf
        Me.qcmbBxSsnMask.AssociateLabelText = Nothing
        Me.qcmbBxSsnMask.BackColor = System.Drawing.Color.White
        Me.qcmbBxSsnMask.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBxSsnMask.Editable = True
        Me.qcmbBxSsnMask.FormattingEnabled = True
        Me.qcmbBxSsnMask.GrowOnGotFocus = False
        Me.qcmbBxSsnMask.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbBxSsnMask.HasAssociateLabel = False
        Me.qcmbBxSsnMask.IsMasterFile = False
        Me.qcmbBxSsnMask.Items.AddRange(New Object() {"Select One ...", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "L", "R"})
        Me.qcmbBxSsnMask.Location = New System.Drawing.Point(254, 96)
        Me.qcmbBxSsnMask.MaxLength = 1
        Me.qcmbBxSsnMask.Name = "qcmbBxSsnMask"
        Me.qcmbBxSsnMask.Size = New System.Drawing.Size(115, 21)
        Me.qcmbBxSsnMask.TabIndex = 3
        '
        'qlblSsnMask
        '
        Me.qlblSsnMask.AutoSize = True
        Me.qlblSsnMask.BorderColor = System.Drawing.Color.Blue
        Me.qlblSsnMask.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblSsnMask.BorderWidth = 1.3!
        Me.qlblSsnMask.Location = New System.Drawing.Point(34, 99)
        Me.qlblSsnMask.Name = "qlblSsnMask"
        Me.qlblSsnMask.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblSsnMask.Size = New System.Drawing.Size(215, 13)
        Me.qlblSsnMask.TabIndex = 77
        Me.qlblSsnMask.Text = "SSN Masking (# of digits to replace with '0'):"
        Me.qlblSsnMask.WillDrawBorder = True
        '
        'qchkIncludeTerm
        '
        Me.qchkIncludeTerm.AutoSize = True
        Me.qchkIncludeTerm.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkIncludeTerm.Editable = True
        Me.qchkIncludeTerm.Location = New System.Drawing.Point(146, 123)
        Me.qchkIncludeTerm.Name = "qchkIncludeTerm"
        Me.qchkIncludeTerm.Size = New System.Drawing.Size(120, 17)
        Me.qchkIncludeTerm.TabIndex = 4
        Me.qchkIncludeTerm.Text = "Include Terminated:"
        Me.qchkIncludeTerm.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.qchkIncludeTerm.UseVisualStyleBackColor = True
        '
        'qdateTermDate
        '
        Me.qdateTermDate.AssociateLabel = Nothing
        Me.qdateTermDate.AssociateLabelAutoSize = False
        Me.qdateTermDate.AssociateLabelHighlightOnFocus = False
        Me.qdateTermDate.AssociateLabelPadding = 0
        Me.qdateTermDate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftBottomOf
        Me.qdateTermDate.AssociateLabelText = Nothing
        Me.qdateTermDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateTermDate.ChangeBackColorOnFocus = True
        Me.qdateTermDate.CustomFormat = "MM/dd/yyyy"
        Me.qdateTermDate.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.CheckNow
        Me.qdateTermDate.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.D8
        Me.qdateTermDate.Editable = True
        Me.qdateTermDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateTermDate.HasAssociateLabel = False
        Me.qdateTermDate.Location = New System.Drawing.Point(376, 120)
        Me.qdateTermDate.Name = "qdateTermDate"
        Me.qdateTermDate.Size = New System.Drawing.Size(98, 20)
        Me.qdateTermDate.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Editable
        Me.qdateTermDate.TabIndex = 5
        Me.qdateTermDate.TabStop = False
        Me.qdateTermDate.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(284, 124)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(83, 13)
        Me.TeltanorLabel1.TabIndex = 82
        Me.TeltanorLabel1.Text = "Terminate Date:"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'qcmbAdjusted
        '
        Me.qcmbAdjusted.AssociateLabel = Nothing
        Me.qcmbAdjusted.AssociateLabelAutoSize = False
        Me.qcmbAdjusted.AssociateLabelHighlightOnFocus = False
        Me.qcmbAdjusted.AssociateLabelPadding = 0
        Me.qcmbAdjusted.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftBottomOf
        Me.qcmbAdjusted.AssociateLabelText = Nothing
        Me.qcmbAdjusted.BackColor = System.Drawing.Color.White
        Me.qcmbAdjusted.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbAdjusted.Editable = True
        Me.qcmbAdjusted.FormattingEnabled = True
        Me.qcmbAdjusted.GrowOnGotFocus = False
        Me.qcmbAdjusted.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbAdjusted.HasAssociateLabel = False
        Me.qcmbAdjusted.IsMasterFile = False
        Me.qcmbAdjusted.Items.AddRange(New Object() {"Select One ...", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "L", "R"})
        Me.qcmbAdjusted.Location = New System.Drawing.Point(254, 146)
        Me.qcmbAdjusted.MaxLength = 1
        Me.qcmbAdjusted.Name = "qcmbAdjusted"
        Me.qcmbAdjusted.Size = New System.Drawing.Size(115, 21)
        Me.qcmbAdjusted.TabIndex = 6
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = True
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = 1.3!
        Me.TeltanorLabel2.Location = New System.Drawing.Point(112, 149)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(134, 13)
        Me.TeltanorLabel2.TabIndex = 83
        Me.TeltanorLabel2.Text = "Adjusted District Hire Date:"
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'qchkPageBreak
        '
        Me.qchkPageBreak.AutoSize = True
        Me.qchkPageBreak.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkPageBreak.Editable = True
        Me.qchkPageBreak.Location = New System.Drawing.Point(86, 173)
        Me.qchkPageBreak.Name = "qchkPageBreak"
        Me.qchkPageBreak.Size = New System.Drawing.Size(179, 17)
        Me.qchkPageBreak.TabIndex = 7
        Me.qchkPageBreak.Text = "Page break at job code change:"
        Me.qchkPageBreak.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.qchkPageBreak.UseVisualStyleBackColor = True
        '
        'qchkShowActive
        '
        Me.qchkShowActive.AutoSize = True
        Me.qchkShowActive.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkShowActive.Editable = True
        Me.qchkShowActive.Location = New System.Drawing.Point(18, 196)
        Me.qchkShowActive.Name = "qchkShowActive"
        Me.qchkShowActive.Size = New System.Drawing.Size(239, 17)
        Me.qchkShowActive.TabIndex = 8
        Me.qchkShowActive.Text = "Show active employees in reported pos. only:"
        Me.qchkShowActive.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.qchkShowActive.UseVisualStyleBackColor = True
        '
        'qtxtJobCodeFrom10
        '
        Me.qtxtJobCodeFrom10.AllowNegativeNumbers = False
        Me.qtxtJobCodeFrom10.AssociateLabel = Nothing
        Me.qtxtJobCodeFrom10.AssociateLabelAutoSize = False
        Me.qtxtJobCodeFrom10.AssociateLabelHighlightOnFocus = False
        Me.qtxtJobCodeFrom10.AssociateLabelPadding = 0
        Me.qtxtJobCodeFrom10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftBottomOf
        Me.qtxtJobCodeFrom10.AssociateLabelText = Nothing
        Me.qtxtJobCodeFrom10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCodeFrom10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCodeFrom10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtJobCodeFrom10.ChangeBackColorOnFocus = True
        Me.qtxtJobCodeFrom10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.[Integer]
        Me.qtxtJobCodeFrom10.Editable = True
        Me.qtxtJobCodeFrom10.EnforceLowerCase = False
        Me.qtxtJobCodeFrom10.EnforceNormalCase = False
        Me.qtxtJobCodeFrom10.EnforceUpperCase = False
        Me.qtxtJobCodeFrom10.HasAssociateLabel = False
        Me.qtxtJobCodeFrom10.Location = New System.Drawing.Point(485, 379)
        Me.qtxtJobCodeFrom10.MaxLength = 6
        Me.qtxtJobCodeFrom10.MoneyPrecision = 2
        Me.qtxtJobCodeFrom10.Name = "qtxtJobCodeFrom10"
        Me.qtxtJobCodeFrom10.Size = New System.Drawing.Size(66, 20)
        Me.qtxtJobCodeFrom10.TabIndex = 29
        '
        'qtxtJobCodeFrom9
        '
        Me.qtxtJobCodeFrom9.AllowNegativeNumbers = False
        Me.qtxtJobCodeFrom9.AssociateLabel = Nothing
        Me.qtxtJobCodeFrom9.AssociateLabelAutoSize = False
        Me.qtxtJobCodeFrom9.AssociateLabelHighlightOnFocus = False
        Me.qtxtJobCodeFrom9.AssociateLabelPadding = 0
        Me.qtxtJobCodeFrom9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftBottomOf
        Me.qtxtJobCodeFrom9.AssociateLabelText = Nothing
        Me.qtxtJobCodeFrom9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCodeFrom9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCodeFrom9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtJobCodeFrom9.ChangeBackColorOnFocus = True
        Me.qtxtJobCodeFrom9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.[Integer]
        Me.qtxtJobCodeFrom9.Editable = True
        Me.qtxtJobCodeFrom9.EnforceLowerCase = False
        Me.qtxtJobCodeFrom9.EnforceNormalCase = False
        Me.qtxtJobCodeFrom9.EnforceUpperCase = False
        Me.qtxtJobCodeFrom9.HasAssociateLabel = False
        Me.qtxtJobCodeFrom9.Location = New System.Drawing.Point(254, 379)
        Me.qtxtJobCodeFrom9.MaxLength = 6
        Me.qtxtJobCodeFrom9.MoneyPrecision = 2
        Me.qtxtJobCodeFrom9.Name = "qtxtJobCodeFrom9"
        Me.qtxtJobCodeFrom9.Size = New System.Drawing.Size(66, 20)
        Me.qtxtJobCodeFrom9.TabIndex = 27
        '
        'qtxtJobCodeFrom8
        '
        Me.qtxtJobCodeFrom8.AcceptsReturn = True
        Me.qtxtJobCodeFrom8.AllowNegativeNumbers = False
        Me.qtxtJobCodeFrom8.AssociateLabel = Nothing
        Me.qtxtJobCodeFrom8.AssociateLabelAutoSize = False
        Me.qtxtJobCodeFrom8.AssociateLabelHighlightOnFocus = False
        Me.qtxtJobCodeFrom8.AssociateLabelPadding = 0
        Me.qtxtJobCodeFrom8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftBottomOf
        Me.qtxtJobCodeFrom8.AssociateLabelText = Nothing
        Me.qtxtJobCodeFrom8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCodeFrom8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCodeFrom8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtJobCodeFrom8.ChangeBackColorOnFocus = True
        Me.qtxtJobCodeFrom8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.[Integer]
        Me.qtxtJobCodeFrom8.Editable = True
        Me.qtxtJobCodeFrom8.EnforceLowerCase = False
        Me.qtxtJobCodeFrom8.EnforceNormalCase = False
        Me.qtxtJobCodeFrom8.EnforceUpperCase = False
        Me.qtxtJobCodeFrom8.HasAssociateLabel = False
        Me.qtxtJobCodeFrom8.Location = New System.Drawing.Point(485, 353)
        Me.qtxtJobCodeFrom8.MaxLength = 6
        Me.qtxtJobCodeFrom8.MoneyPrecision = 2
        Me.qtxtJobCodeFrom8.Name = "qtxtJobCodeFrom8"
        Me.qtxtJobCodeFrom8.Size = New System.Drawing.Size(66, 20)
        Me.qtxtJobCodeFrom8.TabIndex = 25
        '
        'qtxtJobCodeFrom7
        '
        Me.qtxtJobCodeFrom7.AllowNegativeNumbers = False
        Me.qtxtJobCodeFrom7.AssociateLabel = Nothing
        Me.qtxtJobCodeFrom7.AssociateLabelAutoSize = False
        Me.qtxtJobCodeFrom7.AssociateLabelHighlightOnFocus = False
        Me.qtxtJobCodeFrom7.AssociateLabelPadding = 0
        Me.qtxtJobCodeFrom7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftBottomOf
        Me.qtxtJobCodeFrom7.AssociateLabelText = Nothing
        Me.qtxtJobCodeFrom7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCodeFrom7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCodeFrom7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtJobCodeFrom7.ChangeBackColorOnFocus = True
        Me.qtxtJobCodeFrom7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.[Integer]
        Me.qtxtJobCodeFrom7.Editable = True
        Me.qtxtJobCodeFrom7.EnforceLowerCase = False
        Me.qtxtJobCodeFrom7.EnforceNormalCase = False
        Me.qtxtJobCodeFrom7.EnforceUpperCase = False
        Me.qtxtJobCodeFrom7.HasAssociateLabel = False
        Me.qtxtJobCodeFrom7.Location = New System.Drawing.Point(254, 353)
        Me.qtxtJobCodeFrom7.MaxLength = 6
        Me.qtxtJobCodeFrom7.MoneyPrecision = 2
        Me.qtxtJobCodeFrom7.Name = "qtxtJobCodeFrom7"
        Me.qtxtJobCodeFrom7.Size = New System.Drawing.Size(66, 20)
        Me.qtxtJobCodeFrom7.TabIndex = 23
        '
        'qtxtJobCodeFrom6
        '
        Me.qtxtJobCodeFrom6.AllowNegativeNumbers = False
        Me.qtxtJobCodeFrom6.AssociateLabel = Nothing
        Me.qtxtJobCodeFrom6.AssociateLabelAutoSize = False
        Me.qtxtJobCodeFrom6.AssociateLabelHighlightOnFocus = False
        Me.qtxtJobCodeFrom6.AssociateLabelPadding = 0
        Me.qtxtJobCodeFrom6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftBottomOf
        Me.qtxtJobCodeFrom6.AssociateLabelText = Nothing
        Me.qtxtJobCodeFrom6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCodeFrom6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCodeFrom6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtJobCodeFrom6.ChangeBackColorOnFocus = True
        Me.qtxtJobCodeFrom6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.[Integer]
        Me.qtxtJobCodeFrom6.Editable = True
        Me.qtxtJobCodeFrom6.EnforceLowerCase = False
        Me.qtxtJobCodeFrom6.EnforceNormalCase = False
        Me.qtxtJobCodeFrom6.EnforceUpperCase = False
        Me.qtxtJobCodeFrom6.HasAssociateLabel = False
        Me.qtxtJobCodeFrom6.Location = New System.Drawing.Point(485, 327)
        Me.qtxtJobCodeFrom6.MaxLength = 6
        Me.qtxtJobCodeFrom6.MoneyPrecision = 2
        Me.qtxtJobCodeFrom6.Name = "qtxtJobCodeFrom6"
        Me.qtxtJobCodeFrom6.Size = New System.Drawing.Size(66, 20)
        Me.qtxtJobCodeFrom6.TabIndex = 21
        '
        'qtxtJobCodeFrom5
        '
        Me.qtxtJobCodeFrom5.AllowNegativeNumbers = False
        Me.qtxtJobCodeFrom5.AssociateLabel = Nothing
        Me.qtxtJobCodeFrom5.AssociateLabelAutoSize = False
        Me.qtxtJobCodeFrom5.AssociateLabelHighlightOnFocus = False
        Me.qtxtJobCodeFrom5.AssociateLabelPadding = 0
        Me.qtxtJobCodeFrom5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftBottomOf
        Me.qtxtJobCodeFrom5.AssociateLabelText = Nothing
        Me.qtxtJobCodeFrom5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCodeFrom5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCodeFrom5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtJobCodeFrom5.ChangeBackColorOnFocus = True
        Me.qtxtJobCodeFrom5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.[Integer]
        Me.qtxtJobCodeFrom5.Editable = True
        Me.qtxtJobCodeFrom5.EnforceLowerCase = False
        Me.qtxtJobCodeFrom5.EnforceNormalCase = False
        Me.qtxtJobCodeFrom5.EnforceUpperCase = False
        Me.qtxtJobCodeFrom5.HasAssociateLabel = False
        Me.qtxtJobCodeFrom5.Location = New System.Drawing.Point(254, 327)
        Me.qtxtJobCodeFrom5.MaxLength = 6
        Me.qtxtJobCodeFrom5.MoneyPrecision = 2
        Me.qtxtJobCodeFrom5.Name = "qtxtJobCodeFrom5"
        Me.qtxtJobCodeFrom5.Size = New System.Drawing.Size(66, 20)
        Me.qtxtJobCodeFrom5.TabIndex = 19
        '
        'qtxtJobCodeFrom4
        '
        Me.qtxtJobCodeFrom4.AllowNegativeNumbers = False
        Me.qtxtJobCodeFrom4.AssociateLabel = Nothing
        Me.qtxtJobCodeFrom4.AssociateLabelAutoSize = False
        Me.qtxtJobCodeFrom4.AssociateLabelHighlightOnFocus = False
        Me.qtxtJobCodeFrom4.AssociateLabelPadding = 0
        Me.qtxtJobCodeFrom4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftBottomOf
        Me.qtxtJobCodeFrom4.AssociateLabelText = Nothing
        Me.qtxtJobCodeFrom4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCodeFrom4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCodeFrom4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtJobCodeFrom4.ChangeBackColorOnFocus = True
        Me.qtxtJobCodeFrom4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.[Integer]
        Me.qtxtJobCodeFrom4.Editable = True
        Me.qtxtJobCodeFrom4.EnforceLowerCase = False
        Me.qtxtJobCodeFrom4.EnforceNormalCase = False
        Me.qtxtJobCodeFrom4.EnforceUpperCase = False
        Me.qtxtJobCodeFrom4.HasAssociateLabel = False
        Me.qtxtJobCodeFrom4.Location = New System.Drawing.Point(485, 301)
        Me.qtxtJobCodeFrom4.MaxLength = 6
        Me.qtxtJobCodeFrom4.MoneyPrecision = 2
        Me.qtxtJobCodeFrom4.Name = "qtxtJobCodeFrom4"
        Me.qtxtJobCodeFrom4.Size = New System.Drawing.Size(66, 20)
        Me.qtxtJobCodeFrom4.TabIndex = 17
        '
        'qtxtJobCodeFrom3
        '
        Me.qtxtJobCodeFrom3.AcceptsReturn = True
        Me.qtxtJobCodeFrom3.AllowNegativeNumbers = False
        Me.qtxtJobCodeFrom3.AssociateLabel = Nothing
        Me.qtxtJobCodeFrom3.AssociateLabelAutoSize = False
        Me.qtxtJobCodeFrom3.AssociateLabelHighlightOnFocus = False
        Me.qtxtJobCodeFrom3.AssociateLabelPadding = 0
        Me.qtxtJobCodeFrom3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftBottomOf
        Me.qtxtJobCodeFrom3.AssociateLabelText = Nothing
        Me.qtxtJobCodeFrom3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCodeFrom3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCodeFrom3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtJobCodeFrom3.ChangeBackColorOnFocus = True
        Me.qtxtJobCodeFrom3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.[Integer]
        Me.qtxtJobCodeFrom3.Editable = True
        Me.qtxtJobCodeFrom3.EnforceLowerCase = False
        Me.qtxtJobCodeFrom3.EnforceNormalCase = False
        Me.qtxtJobCodeFrom3.EnforceUpperCase = False
        Me.qtxtJobCodeFrom3.HasAssociateLabel = False
        Me.qtxtJobCodeFrom3.Location = New System.Drawing.Point(254, 301)
        Me.qtxtJobCodeFrom3.MaxLength = 6
        Me.qtxtJobCodeFrom3.MoneyPrecision = 2
        Me.qtxtJobCodeFrom3.Name = "qtxtJobCodeFrom3"
        Me.qtxtJobCodeFrom3.Size = New System.Drawing.Size(66, 20)
        Me.qtxtJobCodeFrom3.TabIndex = 15
        '
        'qtxtJobCodeFrom2
        '
        Me.qtxtJobCodeFrom2.AllowNegativeNumbers = False
        Me.qtxtJobCodeFrom2.AssociateLabel = Nothing
        Me.qtxtJobCodeFrom2.AssociateLabelAutoSize = False
        Me.qtxtJobCodeFrom2.AssociateLabelHighlightOnFocus = False
        Me.qtxtJobCodeFrom2.AssociateLabelPadding = 0
        Me.qtxtJobCodeFrom2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftBottomOf
        Me.qtxtJobCodeFrom2.AssociateLabelText = Nothing
        Me.qtxtJobCodeFrom2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCodeFrom2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCodeFrom2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtJobCodeFrom2.ChangeBackColorOnFocus = True
        Me.qtxtJobCodeFrom2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.[Integer]
        Me.qtxtJobCodeFrom2.Editable = True
        Me.qtxtJobCodeFrom2.EnforceLowerCase = False
        Me.qtxtJobCodeFrom2.EnforceNormalCase = False
        Me.qtxtJobCodeFrom2.EnforceUpperCase = False
        Me.qtxtJobCodeFrom2.HasAssociateLabel = False
        Me.qtxtJobCodeFrom2.Location = New System.Drawing.Point(485, 275)
        Me.qtxtJobCodeFrom2.MaxLength = 6
        Me.qtxtJobCodeFrom2.MoneyPrecision = 2
        Me.qtxtJobCodeFrom2.Name = "qtxtJobCodeFrom2"
        Me.qtxtJobCodeFrom2.Size = New System.Drawing.Size(66, 20)
        Me.qtxtJobCodeFrom2.TabIndex = 13
        '
        'qtxtJobCodeFrom1
        '
        Me.qtxtJobCodeFrom1.AllowNegativeNumbers = False
        Me.qtxtJobCodeFrom1.AssociateLabel = Nothing
        Me.qtxtJobCodeFrom1.AssociateLabelAutoSize = False
        Me.qtxtJobCodeFrom1.AssociateLabelHighlightOnFocus = False
        Me.qtxtJobCodeFrom1.AssociateLabelPadding = 0
        Me.qtxtJobCodeFrom1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftBottomOf
        Me.qtxtJobCodeFrom1.AssociateLabelText = Nothing
        Me.qtxtJobCodeFrom1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCodeFrom1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCodeFrom1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtJobCodeFrom1.ChangeBackColorOnFocus = True
        Me.qtxtJobCodeFrom1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.[Integer]
        Me.qtxtJobCodeFrom1.Editable = True
        Me.qtxtJobCodeFrom1.EnforceLowerCase = False
        Me.qtxtJobCodeFrom1.EnforceNormalCase = False
        Me.qtxtJobCodeFrom1.EnforceUpperCase = False
        Me.qtxtJobCodeFrom1.HasAssociateLabel = False
        Me.qtxtJobCodeFrom1.Location = New System.Drawing.Point(254, 275)
        Me.qtxtJobCodeFrom1.MaxLength = 6
        Me.qtxtJobCodeFrom1.MoneyPrecision = 2
        Me.qtxtJobCodeFrom1.Name = "qtxtJobCodeFrom1"
        Me.qtxtJobCodeFrom1.Size = New System.Drawing.Size(66, 20)
        Me.qtxtJobCodeFrom1.TabIndex = 11
        '
        'qbttnJobCodeFrom
        '
        Me.qbttnJobCodeFrom.Location = New System.Drawing.Point(137, 275)
        Me.qbttnJobCodeFrom.Name = "qbttnJobCodeFrom"
        Me.qbttnJobCodeFrom.Size = New System.Drawing.Size(26, 26)
        Me.qbttnJobCodeFrom.TabIndex = 31
        Me.qbttnJobCodeFrom.UseVisualStyleBackColor = True
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.AutoSize = True
        Me.TeltanorLabel3.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel3.BorderWidth = 1.3!
        Me.TeltanorLabel3.Location = New System.Drawing.Point(193, 278)
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.Size = New System.Drawing.Size(55, 13)
        Me.TeltanorLabel3.TabIndex = 325
        Me.TeltanorLabel3.Text = "Job Code:"
        Me.TeltanorLabel3.WillDrawBorder = True
        '
        'TeltanorLabel4
        '
        Me.TeltanorLabel4.AutoSize = True
        Me.TeltanorLabel4.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel4.BorderWidth = 1.3!
        Me.TeltanorLabel4.Location = New System.Drawing.Point(326, 278)
        Me.TeltanorLabel4.Name = "TeltanorLabel4"
        Me.TeltanorLabel4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel4.TabIndex = 327
        Me.TeltanorLabel4.Text = "-"
        Me.TeltanorLabel4.WillDrawBorder = True
        '
        'TeltanorLabel5
        '
        Me.TeltanorLabel5.AutoSize = True
        Me.TeltanorLabel5.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel5.BorderWidth = 1.3!
        Me.TeltanorLabel5.Location = New System.Drawing.Point(326, 304)
        Me.TeltanorLabel5.Name = "TeltanorLabel5"
        Me.TeltanorLabel5.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel5.TabIndex = 328
        Me.TeltanorLabel5.Text = "-"
        Me.TeltanorLabel5.WillDrawBorder = True
        '
        'TeltanorLabel6
        '
        Me.TeltanorLabel6.AutoSize = True
        Me.TeltanorLabel6.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel6.BorderWidth = 1.3!
        Me.TeltanorLabel6.Location = New System.Drawing.Point(326, 330)
        Me.TeltanorLabel6.Name = "TeltanorLabel6"
        Me.TeltanorLabel6.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel6.TabIndex = 329
        Me.TeltanorLabel6.Text = "-"
        Me.TeltanorLabel6.WillDrawBorder = True
        '
        'TeltanorLabel7
        '
        Me.TeltanorLabel7.AutoSize = True
        Me.TeltanorLabel7.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel7.BorderWidth = 1.3!
        Me.TeltanorLabel7.Location = New System.Drawing.Point(326, 356)
        Me.TeltanorLabel7.Name = "TeltanorLabel7"
        Me.TeltanorLabel7.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel7.TabIndex = 330
        Me.TeltanorLabel7.Text = "-"
        Me.TeltanorLabel7.WillDrawBorder = True
        '
        'TeltanorLabel8
        '
        Me.TeltanorLabel8.AutoSize = True
        Me.TeltanorLabel8.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel8.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel8.BorderWidth = 1.3!
        Me.TeltanorLabel8.Location = New System.Drawing.Point(326, 382)
        Me.TeltanorLabel8.Name = "TeltanorLabel8"
        Me.TeltanorLabel8.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel8.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel8.TabIndex = 331
        Me.TeltanorLabel8.Text = "-"
        Me.TeltanorLabel8.WillDrawBorder = True
        '
        'qtxtJobCodeTo9
        '
        Me.qtxtJobCodeTo9.AllowNegativeNumbers = False
        Me.qtxtJobCodeTo9.AssociateLabel = Nothing
        Me.qtxtJobCodeTo9.AssociateLabelAutoSize = False
        Me.qtxtJobCodeTo9.AssociateLabelHighlightOnFocus = False
        Me.qtxtJobCodeTo9.AssociateLabelPadding = 0
        Me.qtxtJobCodeTo9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftBottomOf
        Me.qtxtJobCodeTo9.AssociateLabelText = Nothing
        Me.qtxtJobCodeTo9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCodeTo9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCodeTo9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtJobCodeTo9.ChangeBackColorOnFocus = True
        Me.qtxtJobCodeTo9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.[Integer]
        Me.qtxtJobCodeTo9.Editable = True
        Me.qtxtJobCodeTo9.EnforceLowerCase = False
        Me.qtxtJobCodeTo9.EnforceNormalCase = False
        Me.qtxtJobCodeTo9.EnforceUpperCase = False
        Me.qtxtJobCodeTo9.HasAssociateLabel = False
        Me.qtxtJobCodeTo9.Location = New System.Drawing.Point(342, 379)
        Me.qtxtJobCodeTo9.MaxLength = 6
        Me.qtxtJobCodeTo9.MoneyPrecision = 2
        Me.qtxtJobCodeTo9.Name = "qtxtJobCodeTo9"
        Me.qtxtJobCodeTo9.Size = New System.Drawing.Size(66, 20)
        Me.qtxtJobCodeTo9.TabIndex = 28
        '
        'qtxtJobCodeTo7
        '
        Me.qtxtJobCodeTo7.AcceptsReturn = True
        Me.qtxtJobCodeTo7.AllowNegativeNumbers = False
        Me.qtxtJobCodeTo7.AssociateLabel = Nothing
        Me.qtxtJobCodeTo7.AssociateLabelAutoSize = False
        Me.qtxtJobCodeTo7.AssociateLabelHighlightOnFocus = False
        Me.qtxtJobCodeTo7.AssociateLabelPadding = 0
        Me.qtxtJobCodeTo7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftBottomOf
        Me.qtxtJobCodeTo7.AssociateLabelText = Nothing
        Me.qtxtJobCodeTo7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCodeTo7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCodeTo7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtJobCodeTo7.ChangeBackColorOnFocus = True
        Me.qtxtJobCodeTo7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.[Integer]
        Me.qtxtJobCodeTo7.Editable = True
        Me.qtxtJobCodeTo7.EnforceLowerCase = False
        Me.qtxtJobCodeTo7.EnforceNormalCase = False
        Me.qtxtJobCodeTo7.EnforceUpperCase = False
        Me.qtxtJobCodeTo7.HasAssociateLabel = False
        Me.qtxtJobCodeTo7.Location = New System.Drawing.Point(342, 353)
        Me.qtxtJobCodeTo7.MaxLength = 6
        Me.qtxtJobCodeTo7.MoneyPrecision = 2
        Me.qtxtJobCodeTo7.Name = "qtxtJobCodeTo7"
        Me.qtxtJobCodeTo7.Size = New System.Drawing.Size(66, 20)
        Me.qtxtJobCodeTo7.TabIndex = 24
        '
        'qtxtJobCodeTo5
        '
        Me.qtxtJobCodeTo5.AllowNegativeNumbers = False
        Me.qtxtJobCodeTo5.AssociateLabel = Nothing
        Me.qtxtJobCodeTo5.AssociateLabelAutoSize = False
        Me.qtxtJobCodeTo5.AssociateLabelHighlightOnFocus = False
        Me.qtxtJobCodeTo5.AssociateLabelPadding = 0
        Me.qtxtJobCodeTo5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftBottomOf
        Me.qtxtJobCodeTo5.AssociateLabelText = Nothing
        Me.qtxtJobCodeTo5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCodeTo5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCodeTo5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtJobCodeTo5.ChangeBackColorOnFocus = True
        Me.qtxtJobCodeTo5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.[Integer]
        Me.qtxtJobCodeTo5.Editable = True
        Me.qtxtJobCodeTo5.EnforceLowerCase = False
        Me.qtxtJobCodeTo5.EnforceNormalCase = False
        Me.qtxtJobCodeTo5.EnforceUpperCase = False
        Me.qtxtJobCodeTo5.HasAssociateLabel = False
        Me.qtxtJobCodeTo5.Location = New System.Drawing.Point(342, 327)
        Me.qtxtJobCodeTo5.MaxLength = 6
        Me.qtxtJobCodeTo5.MoneyPrecision = 2
        Me.qtxtJobCodeTo5.Name = "qtxtJobCodeTo5"
        Me.qtxtJobCodeTo5.Size = New System.Drawing.Size(66, 20)
        Me.qtxtJobCodeTo5.TabIndex = 20
        '
        'qtxtJobCodeTo3
        '
        Me.qtxtJobCodeTo3.AllowNegativeNumbers = False
        Me.qtxtJobCodeTo3.AssociateLabel = Nothing
        Me.qtxtJobCodeTo3.AssociateLabelAutoSize = False
        Me.qtxtJobCodeTo3.AssociateLabelHighlightOnFocus = False
        Me.qtxtJobCodeTo3.AssociateLabelPadding = 0
        Me.qtxtJobCodeTo3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftBottomOf
        Me.qtxtJobCodeTo3.AssociateLabelText = Nothing
        Me.qtxtJobCodeTo3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCodeTo3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCodeTo3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtJobCodeTo3.ChangeBackColorOnFocus = True
        Me.qtxtJobCodeTo3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.[Integer]
        Me.qtxtJobCodeTo3.Editable = True
        Me.qtxtJobCodeTo3.EnforceLowerCase = False
        Me.qtxtJobCodeTo3.EnforceNormalCase = False
        Me.qtxtJobCodeTo3.EnforceUpperCase = False
        Me.qtxtJobCodeTo3.HasAssociateLabel = False
        Me.qtxtJobCodeTo3.Location = New System.Drawing.Point(342, 301)
        Me.qtxtJobCodeTo3.MaxLength = 6
        Me.qtxtJobCodeTo3.MoneyPrecision = 2
        Me.qtxtJobCodeTo3.Name = "qtxtJobCodeTo3"
        Me.qtxtJobCodeTo3.Size = New System.Drawing.Size(66, 20)
        Me.qtxtJobCodeTo3.TabIndex = 16
        '
        'qtxtJobCodeTo1
        '
        Me.qtxtJobCodeTo1.AllowNegativeNumbers = False
        Me.qtxtJobCodeTo1.AssociateLabel = Nothing
        Me.qtxtJobCodeTo1.AssociateLabelAutoSize = False
        Me.qtxtJobCodeTo1.AssociateLabelHighlightOnFocus = False
        Me.qtxtJobCodeTo1.AssociateLabelPadding = 0
        Me.qtxtJobCodeTo1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftBottomOf
        Me.qtxtJobCodeTo1.AssociateLabelText = Nothing
        Me.qtxtJobCodeTo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCodeTo1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCodeTo1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtJobCodeTo1.ChangeBackColorOnFocus = True
        Me.qtxtJobCodeTo1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.[Integer]
        Me.qtxtJobCodeTo1.Editable = True
        Me.qtxtJobCodeTo1.EnforceLowerCase = False
        Me.qtxtJobCodeTo1.EnforceNormalCase = False
        Me.qtxtJobCodeTo1.EnforceUpperCase = False
        Me.qtxtJobCodeTo1.HasAssociateLabel = False
        Me.qtxtJobCodeTo1.Location = New System.Drawing.Point(342, 275)
        Me.qtxtJobCodeTo1.MaxLength = 6
        Me.qtxtJobCodeTo1.MoneyPrecision = 2
        Me.qtxtJobCodeTo1.Name = "qtxtJobCodeTo1"
        Me.qtxtJobCodeTo1.Size = New System.Drawing.Size(66, 20)
        Me.qtxtJobCodeTo1.TabIndex = 12
        '
        'qtxtJobCodeTo10
        '
        Me.qtxtJobCodeTo10.AllowNegativeNumbers = False
        Me.qtxtJobCodeTo10.AssociateLabel = Nothing
        Me.qtxtJobCodeTo10.AssociateLabelAutoSize = False
        Me.qtxtJobCodeTo10.AssociateLabelHighlightOnFocus = False
        Me.qtxtJobCodeTo10.AssociateLabelPadding = 0
        Me.qtxtJobCodeTo10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftBottomOf
        Me.qtxtJobCodeTo10.AssociateLabelText = Nothing
        Me.qtxtJobCodeTo10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCodeTo10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCodeTo10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtJobCodeTo10.ChangeBackColorOnFocus = True
        Me.qtxtJobCodeTo10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.[Integer]
        Me.qtxtJobCodeTo10.Editable = True
        Me.qtxtJobCodeTo10.EnforceLowerCase = False
        Me.qtxtJobCodeTo10.EnforceNormalCase = False
        Me.qtxtJobCodeTo10.EnforceUpperCase = False
        Me.qtxtJobCodeTo10.HasAssociateLabel = False
        Me.qtxtJobCodeTo10.Location = New System.Drawing.Point(573, 379)
        Me.qtxtJobCodeTo10.MaxLength = 6
        Me.qtxtJobCodeTo10.MoneyPrecision = 2
        Me.qtxtJobCodeTo10.Name = "qtxtJobCodeTo10"
        Me.qtxtJobCodeTo10.Size = New System.Drawing.Size(66, 20)
        Me.qtxtJobCodeTo10.TabIndex = 30
        '
        'qtxtJobCodeTo8
        '
        Me.qtxtJobCodeTo8.AcceptsReturn = True
        Me.qtxtJobCodeTo8.AllowNegativeNumbers = False
        Me.qtxtJobCodeTo8.AssociateLabel = Nothing
        Me.qtxtJobCodeTo8.AssociateLabelAutoSize = False
        Me.qtxtJobCodeTo8.AssociateLabelHighlightOnFocus = False
        Me.qtxtJobCodeTo8.AssociateLabelPadding = 0
        Me.qtxtJobCodeTo8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftBottomOf
        Me.qtxtJobCodeTo8.AssociateLabelText = Nothing
        Me.qtxtJobCodeTo8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCodeTo8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCodeTo8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtJobCodeTo8.ChangeBackColorOnFocus = True
        Me.qtxtJobCodeTo8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.[Integer]
        Me.qtxtJobCodeTo8.Editable = True
        Me.qtxtJobCodeTo8.EnforceLowerCase = False
        Me.qtxtJobCodeTo8.EnforceNormalCase = False
        Me.qtxtJobCodeTo8.EnforceUpperCase = False
        Me.qtxtJobCodeTo8.HasAssociateLabel = False
        Me.qtxtJobCodeTo8.Location = New System.Drawing.Point(573, 353)
        Me.qtxtJobCodeTo8.MaxLength = 6
        Me.qtxtJobCodeTo8.MoneyPrecision = 2
        Me.qtxtJobCodeTo8.Name = "qtxtJobCodeTo8"
        Me.qtxtJobCodeTo8.Size = New System.Drawing.Size(66, 20)
        Me.qtxtJobCodeTo8.TabIndex = 26
        '
        'qtxtJobCodeTo6
        '
        Me.qtxtJobCodeTo6.AllowNegativeNumbers = False
        Me.qtxtJobCodeTo6.AssociateLabel = Nothing
        Me.qtxtJobCodeTo6.AssociateLabelAutoSize = False
        Me.qtxtJobCodeTo6.AssociateLabelHighlightOnFocus = False
        Me.qtxtJobCodeTo6.AssociateLabelPadding = 0
        Me.qtxtJobCodeTo6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftBottomOf
        Me.qtxtJobCodeTo6.AssociateLabelText = Nothing
        Me.qtxtJobCodeTo6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCodeTo6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCodeTo6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtJobCodeTo6.ChangeBackColorOnFocus = True
        Me.qtxtJobCodeTo6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.[Integer]
        Me.qtxtJobCodeTo6.Editable = True
        Me.qtxtJobCodeTo6.EnforceLowerCase = False
        Me.qtxtJobCodeTo6.EnforceNormalCase = False
        Me.qtxtJobCodeTo6.EnforceUpperCase = False
        Me.qtxtJobCodeTo6.HasAssociateLabel = False
        Me.qtxtJobCodeTo6.Location = New System.Drawing.Point(573, 327)
        Me.qtxtJobCodeTo6.MaxLength = 6
        Me.qtxtJobCodeTo6.MoneyPrecision = 2
        Me.qtxtJobCodeTo6.Name = "qtxtJobCodeTo6"
        Me.qtxtJobCodeTo6.Size = New System.Drawing.Size(66, 20)
        Me.qtxtJobCodeTo6.TabIndex = 22
        '
        'qtxtJobCodeTo4
        '
        Me.qtxtJobCodeTo4.AllowNegativeNumbers = False
        Me.qtxtJobCodeTo4.AssociateLabel = Nothing
        Me.qtxtJobCodeTo4.AssociateLabelAutoSize = False
        Me.qtxtJobCodeTo4.AssociateLabelHighlightOnFocus = False
        Me.qtxtJobCodeTo4.AssociateLabelPadding = 0
        Me.qtxtJobCodeTo4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftBottomOf
        Me.qtxtJobCodeTo4.AssociateLabelText = Nothing
        Me.qtxtJobCodeTo4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCodeTo4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCodeTo4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtJobCodeTo4.ChangeBackColorOnFocus = True
        Me.qtxtJobCodeTo4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.[Integer]
        Me.qtxtJobCodeTo4.Editable = True
        Me.qtxtJobCodeTo4.EnforceLowerCase = False
        Me.qtxtJobCodeTo4.EnforceNormalCase = False
        Me.qtxtJobCodeTo4.EnforceUpperCase = False
        Me.qtxtJobCodeTo4.HasAssociateLabel = False
        Me.qtxtJobCodeTo4.Location = New System.Drawing.Point(573, 301)
        Me.qtxtJobCodeTo4.MaxLength = 6
        Me.qtxtJobCodeTo4.MoneyPrecision = 2
        Me.qtxtJobCodeTo4.Name = "qtxtJobCodeTo4"
        Me.qtxtJobCodeTo4.Size = New System.Drawing.Size(66, 20)
        Me.qtxtJobCodeTo4.TabIndex = 18
        '
        'qtxtJobCodeTo2
        '
        Me.qtxtJobCodeTo2.AllowNegativeNumbers = False
        Me.qtxtJobCodeTo2.AssociateLabel = Nothing
        Me.qtxtJobCodeTo2.AssociateLabelAutoSize = False
        Me.qtxtJobCodeTo2.AssociateLabelHighlightOnFocus = False
        Me.qtxtJobCodeTo2.AssociateLabelPadding = 0
        Me.qtxtJobCodeTo2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftBottomOf
        Me.qtxtJobCodeTo2.AssociateLabelText = Nothing
        Me.qtxtJobCodeTo2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCodeTo2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtJobCodeTo2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtJobCodeTo2.ChangeBackColorOnFocus = True
        Me.qtxtJobCodeTo2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.[Integer]
        Me.qtxtJobCodeTo2.Editable = True
        Me.qtxtJobCodeTo2.EnforceLowerCase = False
        Me.qtxtJobCodeTo2.EnforceNormalCase = False
        Me.qtxtJobCodeTo2.EnforceUpperCase = False
        Me.qtxtJobCodeTo2.HasAssociateLabel = False
        Me.qtxtJobCodeTo2.Location = New System.Drawing.Point(573, 275)
        Me.qtxtJobCodeTo2.MaxLength = 6
        Me.qtxtJobCodeTo2.MoneyPrecision = 2
        Me.qtxtJobCodeTo2.Name = "qtxtJobCodeTo2"
        Me.qtxtJobCodeTo2.Size = New System.Drawing.Size(66, 20)
        Me.qtxtJobCodeTo2.TabIndex = 14
        '
        'TeltanorLabel9
        '
        Me.TeltanorLabel9.AutoSize = True
        Me.TeltanorLabel9.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel9.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel9.BorderWidth = 1.3!
        Me.TeltanorLabel9.Location = New System.Drawing.Point(557, 382)
        Me.TeltanorLabel9.Name = "TeltanorLabel9"
        Me.TeltanorLabel9.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel9.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel9.TabIndex = 341
        Me.TeltanorLabel9.Text = "-"
        Me.TeltanorLabel9.WillDrawBorder = True
        '
        'TeltanorLabel11
        '
        Me.TeltanorLabel11.AutoSize = True
        Me.TeltanorLabel11.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel11.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel11.BorderWidth = 1.3!
        Me.TeltanorLabel11.Location = New System.Drawing.Point(557, 356)
        Me.TeltanorLabel11.Name = "TeltanorLabel11"
        Me.TeltanorLabel11.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel11.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel11.TabIndex = 340
        Me.TeltanorLabel11.Text = "-"
        Me.TeltanorLabel11.WillDrawBorder = True
        '
        'TeltanorLabel12
        '
        Me.TeltanorLabel12.AutoSize = True
        Me.TeltanorLabel12.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel12.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel12.BorderWidth = 1.3!
        Me.TeltanorLabel12.Location = New System.Drawing.Point(557, 330)
        Me.TeltanorLabel12.Name = "TeltanorLabel12"
        Me.TeltanorLabel12.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel12.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel12.TabIndex = 339
        Me.TeltanorLabel12.Text = "-"
        Me.TeltanorLabel12.WillDrawBorder = True
        '
        'TeltanorLabel13
        '
        Me.TeltanorLabel13.AutoSize = True
        Me.TeltanorLabel13.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel13.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel13.BorderWidth = 1.3!
        Me.TeltanorLabel13.Location = New System.Drawing.Point(557, 304)
        Me.TeltanorLabel13.Name = "TeltanorLabel13"
        Me.TeltanorLabel13.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel13.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel13.TabIndex = 338
        Me.TeltanorLabel13.Text = "-"
        Me.TeltanorLabel13.WillDrawBorder = True
        '
        'TeltanorLabel14
        '
        Me.TeltanorLabel14.AutoSize = True
        Me.TeltanorLabel14.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel14.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel14.BorderWidth = 1.3!
        Me.TeltanorLabel14.Location = New System.Drawing.Point(557, 278)
        Me.TeltanorLabel14.Name = "TeltanorLabel14"
        Me.TeltanorLabel14.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel14.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel14.TabIndex = 337
        Me.TeltanorLabel14.Text = "-"
        Me.TeltanorLabel14.WillDrawBorder = True
        '
        'qbttnJobCodeTo
        '
        Me.qbttnJobCodeTo.Location = New System.Drawing.Point(137, 305)
        Me.qbttnJobCodeTo.Name = "qbttnJobCodeTo"
        Me.qbttnJobCodeTo.Size = New System.Drawing.Size(26, 26)
        Me.qbttnJobCodeTo.TabIndex = 32
        Me.qbttnJobCodeTo.UseVisualStyleBackColor = True
        '
        'TeltanorLabel15
        '
        Me.TeltanorLabel15.AutoSize = True
        Me.TeltanorLabel15.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel15.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel15.BorderWidth = 1.3!
        Me.TeltanorLabel15.Location = New System.Drawing.Point(78, 312)
        Me.TeltanorLabel15.Name = "TeltanorLabel15"
        Me.TeltanorLabel15.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel15.Size = New System.Drawing.Size(53, 13)
        Me.TeltanorLabel15.TabIndex = 348
        Me.TeltanorLabel15.Text = "Select To"
        Me.TeltanorLabel15.WillDrawBorder = True
        '
        'TeltanorLabel16
        '
        Me.TeltanorLabel16.AutoSize = True
        Me.TeltanorLabel16.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel16.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel16.BorderWidth = 1.3!
        Me.TeltanorLabel16.Location = New System.Drawing.Point(68, 281)
        Me.TeltanorLabel16.Name = "TeltanorLabel16"
        Me.TeltanorLabel16.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel16.Size = New System.Drawing.Size(63, 13)
        Me.TeltanorLabel16.TabIndex = 349
        Me.TeltanorLabel16.Text = "Select From"
        Me.TeltanorLabel16.WillDrawBorder = True
        '
        'qchkPrintAddress
        '
        Me.qchkPrintAddress.AutoSize = True
        Me.qchkPrintAddress.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkPrintAddress.Editable = True
        Me.qchkPrintAddress.Location = New System.Drawing.Point(125, 219)
        Me.qchkPrintAddress.Name = "qchkPrintAddress"
        Me.qchkPrintAddress.Size = New System.Drawing.Size(138, 17)
        Me.qchkPrintAddress.TabIndex = 9
        Me.qchkPrintAddress.Text = "Print employee address:"
        Me.qchkPrintAddress.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.qchkPrintAddress.UseVisualStyleBackColor = True
        '
        'UcMFJobCategory1
        '
        Me.UcMFJobCategory1.Location = New System.Drawing.Point(136, 243)
        Me.UcMFJobCategory1.Name = "UcMFJobCategory1"
        Me.UcMFJobCategory1.Size = New System.Drawing.Size(500, 26)
        Me.UcMFJobCategory1.TabIndex = 10
        '
        'ucSEN200
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qchkPrintAddress)
        Me.Controls.Add(Me.TeltanorLabel16)
        Me.Controls.Add(Me.qbttnJobCodeTo)
        Me.Controls.Add(Me.TeltanorLabel15)
        Me.Controls.Add(Me.qtxtJobCodeTo10)
        Me.Controls.Add(Me.qtxtJobCodeTo8)
        Me.Controls.Add(Me.qtxtJobCodeTo6)
        Me.Controls.Add(Me.qtxtJobCodeTo4)
        Me.Controls.Add(Me.qtxtJobCodeTo2)
        Me.Controls.Add(Me.TeltanorLabel9)
        Me.Controls.Add(Me.TeltanorLabel11)
        Me.Controls.Add(Me.TeltanorLabel12)
        Me.Controls.Add(Me.TeltanorLabel13)
        Me.Controls.Add(Me.TeltanorLabel14)
        Me.Controls.Add(Me.qtxtJobCodeTo9)
        Me.Controls.Add(Me.qtxtJobCodeTo7)
        Me.Controls.Add(Me.qtxtJobCodeTo5)
        Me.Controls.Add(Me.qtxtJobCodeTo3)
        Me.Controls.Add(Me.qtxtJobCodeTo1)
        Me.Controls.Add(Me.TeltanorLabel8)
        Me.Controls.Add(Me.TeltanorLabel7)
        Me.Controls.Add(Me.TeltanorLabel6)
        Me.Controls.Add(Me.TeltanorLabel5)
        Me.Controls.Add(Me.TeltanorLabel4)
        Me.Controls.Add(Me.qtxtJobCodeFrom10)
        Me.Controls.Add(Me.qtxtJobCodeFrom9)
        Me.Controls.Add(Me.qtxtJobCodeFrom8)
        Me.Controls.Add(Me.qtxtJobCodeFrom7)
        Me.Controls.Add(Me.qtxtJobCodeFrom6)
        Me.Controls.Add(Me.qtxtJobCodeFrom5)
        Me.Controls.Add(Me.qtxtJobCodeFrom4)
        Me.Controls.Add(Me.qtxtJobCodeFrom3)
        Me.Controls.Add(Me.qtxtJobCodeFrom2)
        Me.Controls.Add(Me.qtxtJobCodeFrom1)
        Me.Controls.Add(Me.qbttnJobCodeFrom)
        Me.Controls.Add(Me.TeltanorLabel3)
        Me.Controls.Add(Me.UcMFJobCategory1)
        Me.Controls.Add(Me.qchkShowActive)
        Me.Controls.Add(Me.qchkPageBreak)
        Me.Controls.Add(Me.qcmbAdjusted)
        Me.Controls.Add(Me.TeltanorLabel2)
        Me.Controls.Add(Me.qdateTermDate)
        Me.Controls.Add(Me.TeltanorLabel1)
        Me.Controls.Add(Me.qchkIncludeTerm)
        Me.Controls.Add(Me.qlblSsnMaskExp)
        Me.Controls.Add(Me.qcmbBxSsnMask)
        Me.Controls.Add(Me.qdateEffectiveDate)
        Me.Controls.Add(Me.qlblSsnMask)
        Me.Controls.Add(Me.TeltanorLabel10)
        Me.Controls.Add(Me.qlblYr)
        Me.Controls.Add(Me.qtxtBxYr)
        Me.Controls.Add(Me.qtxtBxRpTitle)
        Me.Controls.Add(Me.TeltanorLabel22)
        Me.Name = "ucSEN200"
        Me.Size = New System.Drawing.Size(726, 438)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents qtxtBxRpTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel22 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qlblYr As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtBxYr As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qdateEffectiveDate As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorLabel10 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qlblSsnMaskExp As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbBxSsnMask As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qlblSsnMask As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qchkIncludeTerm As TELTANORSystem.GUI.Controls.TELTANORCheckBox
    Friend WithEvents qdateTermDate As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbAdjusted As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qchkPageBreak As TELTANORSystem.GUI.Controls.TELTANORCheckBox
    Friend WithEvents qchkShowActive As TELTANORSystem.GUI.Controls.TELTANORCheckBox
    Friend WithEvents UcMFJobCategory1 As RalviDor.ucMFJobCategory
    Friend WithEvents qtxtJobCodeFrom10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtJobCodeFrom9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtJobCodeFrom8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtJobCodeFrom7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtJobCodeFrom6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtJobCodeFrom5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtJobCodeFrom4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtJobCodeFrom3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtJobCodeFrom2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtJobCodeFrom1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qbttnJobCodeFrom As System.Windows.Forms.Button
    Friend WithEvents TeltanorLabel3 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel4 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel5 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel6 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel7 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel8 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtJobCodeTo9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtJobCodeTo7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtJobCodeTo5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtJobCodeTo3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtJobCodeTo1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtJobCodeTo10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtJobCodeTo8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtJobCodeTo6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtJobCodeTo4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtJobCodeTo2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel9 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel11 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel12 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel13 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel14 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qbttnJobCodeTo As System.Windows.Forms.Button
    Friend WithEvents TeltanorLabel15 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel16 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qchkPrintAddress As TELTANORSystem.GUI.Controls.TELTANORCheckBox

End Class
