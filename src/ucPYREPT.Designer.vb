<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPYREPT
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
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.tabctrlReports = New System.Windows.Forms.TabControl
        Me.tabReportSelections = New System.Windows.Forms.TabPage
        Me.qcmbOptionalFormat = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtExtRefLength = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qcmbTotals = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.qtxtSort16 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtSort15 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.mskSSN5 = New System.Windows.Forms.MaskedTextBox
        Me.TeltanorLabel29 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.mskSSN4 = New System.Windows.Forms.MaskedTextBox
        Me.mskSSN3 = New System.Windows.Forms.MaskedTextBox
        Me.mskSSN2 = New System.Windows.Forms.MaskedTextBox
        Me.mskSSN1 = New System.Windows.Forms.MaskedTextBox
        Me.qtxtSort14 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtSort13 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtSort12 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtSort11 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtSort10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtSort9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtSort8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtSort7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtSort6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtSort5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtSort4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtSort3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtSort2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtSort1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qbttnSortSeq = New System.Windows.Forms.Button
        Me.TeltanorLabel33 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtBxRpTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.TeltanorLabel22 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel23 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qdateEnd = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
        Me.qdateStart = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
        Me.tabSort = New System.Windows.Forms.TabPage
        Me.UcMFAccountFields1 = New ucMFAccountFields
        Me.qlstBxFields = New System.Windows.Forms.ListBox
        Me.grdMain = New TELTANORSystem.GUI.Controls.TELTANORGridNET
        Me.BackgroundWorker2 = New System.ComponentModel.BackgroundWorker
        Me.TeltanorLabel4 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.tabctrlReports.SuspendLayout()
        Me.tabReportSelections.SuspendLayout()
        Me.tabSort.SuspendLayout()
        CType(Me.grdMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabctrlReports
        '
        Me.tabctrlReports.Controls.Add(Me.tabReportSelections)
        Me.tabctrlReports.Controls.Add(Me.tabSort)
        Me.tabctrlReports.Location = New System.Drawing.Point(3, 37)
        Me.tabctrlReports.Name = "tabctrlReports"
        Me.tabctrlReports.SelectedIndex = 0
        Me.tabctrlReports.Size = New System.Drawing.Size(706, 459)
        Me.tabctrlReports.TabIndex = 1
        '
        'tabReportSelections
        '
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel4)
        Me.tabReportSelections.Controls.Add(Me.qcmbOptionalFormat)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel3)
        Me.tabReportSelections.Controls.Add(Me.qtxtExtRefLength)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel2)
        Me.tabReportSelections.Controls.Add(Me.qcmbTotals)
        Me.tabReportSelections.Controls.Add(Me.qtxtSort16)
        Me.tabReportSelections.Controls.Add(Me.qtxtSort15)
        Me.tabReportSelections.Controls.Add(Me.mskSSN5)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel29)
        Me.tabReportSelections.Controls.Add(Me.mskSSN4)
        Me.tabReportSelections.Controls.Add(Me.mskSSN3)
        Me.tabReportSelections.Controls.Add(Me.mskSSN2)
        Me.tabReportSelections.Controls.Add(Me.mskSSN1)
        Me.tabReportSelections.Controls.Add(Me.qtxtSort14)
        Me.tabReportSelections.Controls.Add(Me.qtxtSort13)
        Me.tabReportSelections.Controls.Add(Me.qtxtSort12)
        Me.tabReportSelections.Controls.Add(Me.qtxtSort11)
        Me.tabReportSelections.Controls.Add(Me.qtxtSort10)
        Me.tabReportSelections.Controls.Add(Me.qtxtSort9)
        Me.tabReportSelections.Controls.Add(Me.qtxtSort8)
        Me.tabReportSelections.Controls.Add(Me.qtxtSort7)
        Me.tabReportSelections.Controls.Add(Me.qtxtSort6)
        Me.tabReportSelections.Controls.Add(Me.qtxtSort5)
        Me.tabReportSelections.Controls.Add(Me.qtxtSort4)
        Me.tabReportSelections.Controls.Add(Me.qtxtSort3)
        Me.tabReportSelections.Controls.Add(Me.qtxtSort2)
        Me.tabReportSelections.Controls.Add(Me.qtxtSort1)
        Me.tabReportSelections.Controls.Add(Me.qbttnSortSeq)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel33)
        Me.tabReportSelections.Controls.Add(Me.qtxtBxRpTitle)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel22)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel23)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel1)
        Me.tabReportSelections.Controls.Add(Me.qdateEnd)
        Me.tabReportSelections.Controls.Add(Me.qdateStart)
        Me.tabReportSelections.Location = New System.Drawing.Point(4, 22)
        Me.tabReportSelections.Name = "tabReportSelections"
        Me.tabReportSelections.Padding = New System.Windows.Forms.Padding(3)
        Me.tabReportSelections.Size = New System.Drawing.Size(698, 433)
        Me.tabReportSelections.TabIndex = 1
        Me.tabReportSelections.Text = "Report Selections"
        Me.tabReportSelections.UseVisualStyleBackColor = True
        '
        'qcmbOptionalFormat
        '
        Me.qcmbOptionalFormat.AssociateLabel = Nothing
        Me.qcmbOptionalFormat.AssociateLabelAutoSize = False
        Me.qcmbOptionalFormat.AssociateLabelHighlightOnFocus = False
        Me.qcmbOptionalFormat.AssociateLabelPadding = 0
        Me.qcmbOptionalFormat.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qCMLeft
        Me.qcmbOptionalFormat.AssociateLabelText = Nothing
        Me.qcmbOptionalFormat.BackColor = System.Drawing.Color.White
        Me.qcmbOptionalFormat.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbOptionalFormat.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbOptionalFormat.Editable = True
        Me.qcmbOptionalFormat.FormattingEnabled = True
        Me.qcmbOptionalFormat.GrowOnGotFocus = False
        Me.qcmbOptionalFormat.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.qFitNone
        Me.qcmbOptionalFormat.HasAssociateLabel = False
        Me.qcmbOptionalFormat.IsMasterFile = False
        Me.qcmbOptionalFormat.Location = New System.Drawing.Point(441, 162)
        Me.qcmbOptionalFormat.Name = "qcmbOptionalFormat"
        Me.qcmbOptionalFormat.Size = New System.Drawing.Size(154, 21)
        Me.qcmbOptionalFormat.TabIndex = 26
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.AutoSize = True
        Me.TeltanorLabel3.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel3.BorderWidth = 1.3!
        Me.TeltanorLabel3.Location = New System.Drawing.Point(351, 166)
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.Size = New System.Drawing.Size(84, 13)
        Me.TeltanorLabel3.TabIndex = 88
        Me.TeltanorLabel3.Text = "Optional Format:"
        Me.TeltanorLabel3.WillDrawBorder = True
        '
        'qtxtExtRefLength
        '
        Me.qtxtExtRefLength.AllowNegativeNumbers = False
        Me.qtxtExtRefLength.AssociateLabel = Nothing
        Me.qtxtExtRefLength.AssociateLabelAutoSize = False
        Me.qtxtExtRefLength.AssociateLabelHighlightOnFocus = False
        Me.qtxtExtRefLength.AssociateLabelPadding = 0
        Me.qtxtExtRefLength.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qCMLeft
        Me.qtxtExtRefLength.AssociateLabelText = Nothing
        Me.qtxtExtRefLength.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtExtRefLength.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtExtRefLength.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtExtRefLength.ChangeBackColorOnFocus = True
        Me.qtxtExtRefLength.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qTextNumerical
        Me.qtxtExtRefLength.Editable = True
        Me.qtxtExtRefLength.EnforceLowerCase = False
        Me.qtxtExtRefLength.EnforceNormalCase = False
        Me.qtxtExtRefLength.EnforceUpperCase = False
        Me.qtxtExtRefLength.HasAssociateLabel = False
        Me.qtxtExtRefLength.Location = New System.Drawing.Point(121, 163)
        Me.qtxtExtRefLength.MaxLength = 1
        Me.qtxtExtRefLength.MoneyPrecision = 2
        Me.qtxtExtRefLength.Name = "qtxtExtRefLength"
        Me.qtxtExtRefLength.Size = New System.Drawing.Size(30, 20)
        Me.qtxtExtRefLength.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtExtRefLength.StripTabsFromClipboardText = True
        Me.qtxtExtRefLength.TabIndex = 25
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = True
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = 1.3!
        Me.TeltanorLabel2.Location = New System.Drawing.Point(25, 165)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(90, 13)
        Me.TeltanorLabel2.TabIndex = 85
        Me.TeltanorLabel2.Text = "Length of ExtRef:"
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'qcmbTotals
        '
        Me.qcmbTotals.AssociateLabel = Nothing
        Me.qcmbTotals.AssociateLabelAutoSize = False
        Me.qcmbTotals.AssociateLabelHighlightOnFocus = False
        Me.qcmbTotals.AssociateLabelPadding = 0
        Me.qcmbTotals.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qCMLeft
        Me.qcmbTotals.AssociateLabelText = Nothing
        Me.qcmbTotals.BackColor = System.Drawing.Color.White
        Me.qcmbTotals.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbTotals.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbTotals.Editable = True
        Me.qcmbTotals.FormattingEnabled = True
        Me.qcmbTotals.GrowOnGotFocus = False
        Me.qcmbTotals.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.qFitNone
        Me.qcmbTotals.HasAssociateLabel = False
        Me.qcmbTotals.IsMasterFile = False
        Me.qcmbTotals.Location = New System.Drawing.Point(120, 84)
        Me.qcmbTotals.Name = "qcmbTotals"
        Me.qcmbTotals.Size = New System.Drawing.Size(53, 21)
        Me.qcmbTotals.TabIndex = 17
        '
        'qtxtSort16
        '
        Me.qtxtSort16.AllowNegativeNumbers = False
        Me.qtxtSort16.AssociateLabel = Nothing
        Me.qtxtSort16.AssociateLabelAutoSize = False
        Me.qtxtSort16.AssociateLabelHighlightOnFocus = False
        Me.qtxtSort16.AssociateLabelPadding = 0
        Me.qtxtSort16.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qCMLeft
        Me.qtxtSort16.AssociateLabelText = Nothing
        Me.qtxtSort16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSort16.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSort16.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSort16.ChangeBackColorOnFocus = True
        Me.qtxtSort16.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qTextAlphaNumeric
        Me.qtxtSort16.Editable = True
        Me.qtxtSort16.EnforceLowerCase = False
        Me.qtxtSort16.EnforceNormalCase = False
        Me.qtxtSort16.EnforceUpperCase = False
        Me.qtxtSort16.HasAssociateLabel = False
        Me.qtxtSort16.Location = New System.Drawing.Point(661, 59)
        Me.qtxtSort16.MaxLength = 2
        Me.qtxtSort16.MoneyPrecision = 2
        Me.qtxtSort16.Name = "qtxtSort16"
        Me.qtxtSort16.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSort16.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtSort16.StripTabsFromClipboardText = True
        Me.qtxtSort16.TabIndex = 16
        '
        'qtxtSort15
        '
        Me.qtxtSort15.AllowNegativeNumbers = False
        Me.qtxtSort15.AssociateLabel = Nothing
        Me.qtxtSort15.AssociateLabelAutoSize = False
        Me.qtxtSort15.AssociateLabelHighlightOnFocus = False
        Me.qtxtSort15.AssociateLabelPadding = 0
        Me.qtxtSort15.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qCMLeft
        Me.qtxtSort15.AssociateLabelText = Nothing
        Me.qtxtSort15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSort15.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSort15.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSort15.ChangeBackColorOnFocus = True
        Me.qtxtSort15.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qTextAlphaNumeric
        Me.qtxtSort15.Editable = True
        Me.qtxtSort15.EnforceLowerCase = False
        Me.qtxtSort15.EnforceNormalCase = False
        Me.qtxtSort15.EnforceUpperCase = False
        Me.qtxtSort15.HasAssociateLabel = False
        Me.qtxtSort15.Location = New System.Drawing.Point(625, 58)
        Me.qtxtSort15.MaxLength = 2
        Me.qtxtSort15.MoneyPrecision = 2
        Me.qtxtSort15.Name = "qtxtSort15"
        Me.qtxtSort15.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSort15.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtSort15.StripTabsFromClipboardText = True
        Me.qtxtSort15.TabIndex = 15
        '
        'mskSSN5
        '
        Me.mskSSN5.Location = New System.Drawing.Point(441, 137)
        Me.mskSSN5.Mask = "000-00-0000"
        Me.mskSSN5.Name = "mskSSN5"
        Me.mskSSN5.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN5.TabIndex = 24
        Me.mskSSN5.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'TeltanorLabel29
        '
        Me.TeltanorLabel29.AutoSize = True
        Me.TeltanorLabel29.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel29.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel29.BorderWidth = 1.3!
        Me.TeltanorLabel29.Location = New System.Drawing.Point(74, 87)
        Me.TeltanorLabel29.Name = "TeltanorLabel29"
        Me.TeltanorLabel29.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel29.Size = New System.Drawing.Size(39, 13)
        Me.TeltanorLabel29.TabIndex = 84
        Me.TeltanorLabel29.Text = "Totals:"
        Me.TeltanorLabel29.WillDrawBorder = True
        '
        'mskSSN4
        '
        Me.mskSSN4.Location = New System.Drawing.Point(361, 137)
        Me.mskSSN4.Mask = "000-00-0000"
        Me.mskSSN4.Name = "mskSSN4"
        Me.mskSSN4.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN4.TabIndex = 23
        Me.mskSSN4.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN3
        '
        Me.mskSSN3.Location = New System.Drawing.Point(281, 137)
        Me.mskSSN3.Mask = "000-00-0000"
        Me.mskSSN3.Name = "mskSSN3"
        Me.mskSSN3.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN3.TabIndex = 22
        Me.mskSSN3.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN2
        '
        Me.mskSSN2.Location = New System.Drawing.Point(201, 137)
        Me.mskSSN2.Mask = "000-00-0000"
        Me.mskSSN2.Name = "mskSSN2"
        Me.mskSSN2.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN2.TabIndex = 21
        Me.mskSSN2.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN1
        '
        Me.mskSSN1.Location = New System.Drawing.Point(121, 137)
        Me.mskSSN1.Mask = "000-00-0000"
        Me.mskSSN1.Name = "mskSSN1"
        Me.mskSSN1.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN1.TabIndex = 20
        Me.mskSSN1.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qtxtSort14
        '
        Me.qtxtSort14.AllowNegativeNumbers = False
        Me.qtxtSort14.AssociateLabel = Nothing
        Me.qtxtSort14.AssociateLabelAutoSize = False
        Me.qtxtSort14.AssociateLabelHighlightOnFocus = False
        Me.qtxtSort14.AssociateLabelPadding = 0
        Me.qtxtSort14.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qCMLeft
        Me.qtxtSort14.AssociateLabelText = Nothing
        Me.qtxtSort14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSort14.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSort14.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSort14.ChangeBackColorOnFocus = True
        Me.qtxtSort14.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qTextAlphaNumeric
        Me.qtxtSort14.Editable = True
        Me.qtxtSort14.EnforceLowerCase = False
        Me.qtxtSort14.EnforceNormalCase = False
        Me.qtxtSort14.EnforceUpperCase = False
        Me.qtxtSort14.HasAssociateLabel = False
        Me.qtxtSort14.Location = New System.Drawing.Point(589, 58)
        Me.qtxtSort14.MaxLength = 2
        Me.qtxtSort14.MoneyPrecision = 2
        Me.qtxtSort14.Name = "qtxtSort14"
        Me.qtxtSort14.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSort14.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtSort14.StripTabsFromClipboardText = True
        Me.qtxtSort14.TabIndex = 14
        '
        'qtxtSort13
        '
        Me.qtxtSort13.AcceptsReturn = True
        Me.qtxtSort13.AllowNegativeNumbers = False
        Me.qtxtSort13.AssociateLabel = Nothing
        Me.qtxtSort13.AssociateLabelAutoSize = False
        Me.qtxtSort13.AssociateLabelHighlightOnFocus = False
        Me.qtxtSort13.AssociateLabelPadding = 0
        Me.qtxtSort13.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qCMLeft
        Me.qtxtSort13.AssociateLabelText = Nothing
        Me.qtxtSort13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSort13.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSort13.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSort13.ChangeBackColorOnFocus = True
        Me.qtxtSort13.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qTextAlphaNumeric
        Me.qtxtSort13.Editable = True
        Me.qtxtSort13.EnforceLowerCase = False
        Me.qtxtSort13.EnforceNormalCase = False
        Me.qtxtSort13.EnforceUpperCase = False
        Me.qtxtSort13.HasAssociateLabel = False
        Me.qtxtSort13.Location = New System.Drawing.Point(553, 58)
        Me.qtxtSort13.MaxLength = 2
        Me.qtxtSort13.MoneyPrecision = 2
        Me.qtxtSort13.Name = "qtxtSort13"
        Me.qtxtSort13.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSort13.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtSort13.StripTabsFromClipboardText = True
        Me.qtxtSort13.TabIndex = 13
        '
        'qtxtSort12
        '
        Me.qtxtSort12.AllowNegativeNumbers = False
        Me.qtxtSort12.AssociateLabel = Nothing
        Me.qtxtSort12.AssociateLabelAutoSize = False
        Me.qtxtSort12.AssociateLabelHighlightOnFocus = False
        Me.qtxtSort12.AssociateLabelPadding = 0
        Me.qtxtSort12.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qCMLeft
        Me.qtxtSort12.AssociateLabelText = Nothing
        Me.qtxtSort12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSort12.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSort12.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSort12.ChangeBackColorOnFocus = True
        Me.qtxtSort12.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qTextAlphaNumeric
        Me.qtxtSort12.Editable = True
        Me.qtxtSort12.EnforceLowerCase = False
        Me.qtxtSort12.EnforceNormalCase = False
        Me.qtxtSort12.EnforceUpperCase = False
        Me.qtxtSort12.HasAssociateLabel = False
        Me.qtxtSort12.Location = New System.Drawing.Point(517, 58)
        Me.qtxtSort12.MaxLength = 2
        Me.qtxtSort12.MoneyPrecision = 2
        Me.qtxtSort12.Name = "qtxtSort12"
        Me.qtxtSort12.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSort12.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtSort12.StripTabsFromClipboardText = True
        Me.qtxtSort12.TabIndex = 12
        '
        'qtxtSort11
        '
        Me.qtxtSort11.AllowNegativeNumbers = False
        Me.qtxtSort11.AssociateLabel = Nothing
        Me.qtxtSort11.AssociateLabelAutoSize = False
        Me.qtxtSort11.AssociateLabelHighlightOnFocus = False
        Me.qtxtSort11.AssociateLabelPadding = 0
        Me.qtxtSort11.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qCMLeft
        Me.qtxtSort11.AssociateLabelText = Nothing
        Me.qtxtSort11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSort11.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSort11.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSort11.ChangeBackColorOnFocus = True
        Me.qtxtSort11.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qTextAlphaNumeric
        Me.qtxtSort11.Editable = True
        Me.qtxtSort11.EnforceLowerCase = False
        Me.qtxtSort11.EnforceNormalCase = False
        Me.qtxtSort11.EnforceUpperCase = False
        Me.qtxtSort11.HasAssociateLabel = False
        Me.qtxtSort11.Location = New System.Drawing.Point(481, 58)
        Me.qtxtSort11.MaxLength = 2
        Me.qtxtSort11.MoneyPrecision = 2
        Me.qtxtSort11.Name = "qtxtSort11"
        Me.qtxtSort11.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSort11.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtSort11.StripTabsFromClipboardText = True
        Me.qtxtSort11.TabIndex = 11
        '
        'qtxtSort10
        '
        Me.qtxtSort10.AllowNegativeNumbers = False
        Me.qtxtSort10.AssociateLabel = Nothing
        Me.qtxtSort10.AssociateLabelAutoSize = False
        Me.qtxtSort10.AssociateLabelHighlightOnFocus = False
        Me.qtxtSort10.AssociateLabelPadding = 0
        Me.qtxtSort10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qCMLeft
        Me.qtxtSort10.AssociateLabelText = Nothing
        Me.qtxtSort10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSort10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSort10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSort10.ChangeBackColorOnFocus = True
        Me.qtxtSort10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qTextAlphaNumeric
        Me.qtxtSort10.Editable = True
        Me.qtxtSort10.EnforceLowerCase = False
        Me.qtxtSort10.EnforceNormalCase = False
        Me.qtxtSort10.EnforceUpperCase = False
        Me.qtxtSort10.HasAssociateLabel = False
        Me.qtxtSort10.Location = New System.Drawing.Point(445, 58)
        Me.qtxtSort10.MaxLength = 2
        Me.qtxtSort10.MoneyPrecision = 2
        Me.qtxtSort10.Name = "qtxtSort10"
        Me.qtxtSort10.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSort10.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtSort10.StripTabsFromClipboardText = True
        Me.qtxtSort10.TabIndex = 10
        '
        'qtxtSort9
        '
        Me.qtxtSort9.AllowNegativeNumbers = False
        Me.qtxtSort9.AssociateLabel = Nothing
        Me.qtxtSort9.AssociateLabelAutoSize = False
        Me.qtxtSort9.AssociateLabelHighlightOnFocus = False
        Me.qtxtSort9.AssociateLabelPadding = 0
        Me.qtxtSort9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qCMLeft
        Me.qtxtSort9.AssociateLabelText = Nothing
        Me.qtxtSort9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSort9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSort9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSort9.ChangeBackColorOnFocus = True
        Me.qtxtSort9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qTextAlphaNumeric
        Me.qtxtSort9.Editable = True
        Me.qtxtSort9.EnforceLowerCase = False
        Me.qtxtSort9.EnforceNormalCase = False
        Me.qtxtSort9.EnforceUpperCase = False
        Me.qtxtSort9.HasAssociateLabel = False
        Me.qtxtSort9.Location = New System.Drawing.Point(409, 58)
        Me.qtxtSort9.MaxLength = 2
        Me.qtxtSort9.MoneyPrecision = 2
        Me.qtxtSort9.Name = "qtxtSort9"
        Me.qtxtSort9.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSort9.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtSort9.StripTabsFromClipboardText = True
        Me.qtxtSort9.TabIndex = 9
        '
        'qtxtSort8
        '
        Me.qtxtSort8.AcceptsReturn = True
        Me.qtxtSort8.AllowNegativeNumbers = False
        Me.qtxtSort8.AssociateLabel = Nothing
        Me.qtxtSort8.AssociateLabelAutoSize = False
        Me.qtxtSort8.AssociateLabelHighlightOnFocus = False
        Me.qtxtSort8.AssociateLabelPadding = 0
        Me.qtxtSort8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qCMLeft
        Me.qtxtSort8.AssociateLabelText = Nothing
        Me.qtxtSort8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSort8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSort8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSort8.ChangeBackColorOnFocus = True
        Me.qtxtSort8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qTextAlphaNumeric
        Me.qtxtSort8.Editable = True
        Me.qtxtSort8.EnforceLowerCase = False
        Me.qtxtSort8.EnforceNormalCase = False
        Me.qtxtSort8.EnforceUpperCase = False
        Me.qtxtSort8.HasAssociateLabel = False
        Me.qtxtSort8.Location = New System.Drawing.Point(373, 58)
        Me.qtxtSort8.MaxLength = 2
        Me.qtxtSort8.MoneyPrecision = 2
        Me.qtxtSort8.Name = "qtxtSort8"
        Me.qtxtSort8.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSort8.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtSort8.StripTabsFromClipboardText = True
        Me.qtxtSort8.TabIndex = 8
        '
        'qtxtSort7
        '
        Me.qtxtSort7.AllowNegativeNumbers = False
        Me.qtxtSort7.AssociateLabel = Nothing
        Me.qtxtSort7.AssociateLabelAutoSize = False
        Me.qtxtSort7.AssociateLabelHighlightOnFocus = False
        Me.qtxtSort7.AssociateLabelPadding = 0
        Me.qtxtSort7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qCMLeft
        Me.qtxtSort7.AssociateLabelText = Nothing
        Me.qtxtSort7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSort7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSort7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSort7.ChangeBackColorOnFocus = True
        Me.qtxtSort7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qTextAlphaNumeric
        Me.qtxtSort7.Editable = True
        Me.qtxtSort7.EnforceLowerCase = False
        Me.qtxtSort7.EnforceNormalCase = False
        Me.qtxtSort7.EnforceUpperCase = False
        Me.qtxtSort7.HasAssociateLabel = False
        Me.qtxtSort7.Location = New System.Drawing.Point(337, 58)
        Me.qtxtSort7.MaxLength = 2
        Me.qtxtSort7.MoneyPrecision = 2
        Me.qtxtSort7.Name = "qtxtSort7"
        Me.qtxtSort7.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSort7.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtSort7.StripTabsFromClipboardText = True
        Me.qtxtSort7.TabIndex = 7
        '
        'qtxtSort6
        '
        Me.qtxtSort6.AllowNegativeNumbers = False
        Me.qtxtSort6.AssociateLabel = Nothing
        Me.qtxtSort6.AssociateLabelAutoSize = False
        Me.qtxtSort6.AssociateLabelHighlightOnFocus = False
        Me.qtxtSort6.AssociateLabelPadding = 0
        Me.qtxtSort6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qCMLeft
        Me.qtxtSort6.AssociateLabelText = Nothing
        Me.qtxtSort6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSort6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSort6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSort6.ChangeBackColorOnFocus = True
        Me.qtxtSort6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qTextAlphaNumeric
        Me.qtxtSort6.Editable = True
        Me.qtxtSort6.EnforceLowerCase = False
        Me.qtxtSort6.EnforceNormalCase = False
        Me.qtxtSort6.EnforceUpperCase = False
        Me.qtxtSort6.HasAssociateLabel = False
        Me.qtxtSort6.Location = New System.Drawing.Point(301, 58)
        Me.qtxtSort6.MaxLength = 2
        Me.qtxtSort6.MoneyPrecision = 2
        Me.qtxtSort6.Name = "qtxtSort6"
        Me.qtxtSort6.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSort6.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtSort6.StripTabsFromClipboardText = True
        Me.qtxtSort6.TabIndex = 6
        '
        'qtxtSort5
        '
        Me.qtxtSort5.AllowNegativeNumbers = False
        Me.qtxtSort5.AssociateLabel = Nothing
        Me.qtxtSort5.AssociateLabelAutoSize = False
        Me.qtxtSort5.AssociateLabelHighlightOnFocus = False
        Me.qtxtSort5.AssociateLabelPadding = 0
        Me.qtxtSort5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qCMLeft
        Me.qtxtSort5.AssociateLabelText = Nothing
        Me.qtxtSort5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSort5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSort5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSort5.ChangeBackColorOnFocus = True
        Me.qtxtSort5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qTextAlphaNumeric
        Me.qtxtSort5.Editable = True
        Me.qtxtSort5.EnforceLowerCase = False
        Me.qtxtSort5.EnforceNormalCase = False
        Me.qtxtSort5.EnforceUpperCase = False
        Me.qtxtSort5.HasAssociateLabel = False
        Me.qtxtSort5.Location = New System.Drawing.Point(265, 58)
        Me.qtxtSort5.MaxLength = 2
        Me.qtxtSort5.MoneyPrecision = 2
        Me.qtxtSort5.Name = "qtxtSort5"
        Me.qtxtSort5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSort5.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtSort5.StripTabsFromClipboardText = True
        Me.qtxtSort5.TabIndex = 5
        '
        'qtxtSort4
        '
        Me.qtxtSort4.AllowNegativeNumbers = False
        Me.qtxtSort4.AssociateLabel = Nothing
        Me.qtxtSort4.AssociateLabelAutoSize = False
        Me.qtxtSort4.AssociateLabelHighlightOnFocus = False
        Me.qtxtSort4.AssociateLabelPadding = 0
        Me.qtxtSort4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qCMLeft
        Me.qtxtSort4.AssociateLabelText = Nothing
        Me.qtxtSort4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSort4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSort4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSort4.ChangeBackColorOnFocus = True
        Me.qtxtSort4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qTextAlphaNumeric
        Me.qtxtSort4.Editable = True
        Me.qtxtSort4.EnforceLowerCase = False
        Me.qtxtSort4.EnforceNormalCase = False
        Me.qtxtSort4.EnforceUpperCase = False
        Me.qtxtSort4.HasAssociateLabel = False
        Me.qtxtSort4.Location = New System.Drawing.Point(229, 58)
        Me.qtxtSort4.MaxLength = 2
        Me.qtxtSort4.MoneyPrecision = 2
        Me.qtxtSort4.Name = "qtxtSort4"
        Me.qtxtSort4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSort4.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtSort4.StripTabsFromClipboardText = True
        Me.qtxtSort4.TabIndex = 4
        '
        'qtxtSort3
        '
        Me.qtxtSort3.AcceptsReturn = True
        Me.qtxtSort3.AllowNegativeNumbers = False
        Me.qtxtSort3.AssociateLabel = Nothing
        Me.qtxtSort3.AssociateLabelAutoSize = False
        Me.qtxtSort3.AssociateLabelHighlightOnFocus = False
        Me.qtxtSort3.AssociateLabelPadding = 0
        Me.qtxtSort3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qCMLeft
        Me.qtxtSort3.AssociateLabelText = Nothing
        Me.qtxtSort3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSort3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSort3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSort3.ChangeBackColorOnFocus = True
        Me.qtxtSort3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qTextAlphaNumeric
        Me.qtxtSort3.Editable = True
        Me.qtxtSort3.EnforceLowerCase = False
        Me.qtxtSort3.EnforceNormalCase = False
        Me.qtxtSort3.EnforceUpperCase = False
        Me.qtxtSort3.HasAssociateLabel = False
        Me.qtxtSort3.Location = New System.Drawing.Point(193, 58)
        Me.qtxtSort3.MaxLength = 2
        Me.qtxtSort3.MoneyPrecision = 2
        Me.qtxtSort3.Name = "qtxtSort3"
        Me.qtxtSort3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSort3.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtSort3.StripTabsFromClipboardText = True
        Me.qtxtSort3.TabIndex = 3
        '
        'qtxtSort2
        '
        Me.qtxtSort2.AllowNegativeNumbers = False
        Me.qtxtSort2.AssociateLabel = Nothing
        Me.qtxtSort2.AssociateLabelAutoSize = False
        Me.qtxtSort2.AssociateLabelHighlightOnFocus = False
        Me.qtxtSort2.AssociateLabelPadding = 0
        Me.qtxtSort2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qCMLeft
        Me.qtxtSort2.AssociateLabelText = Nothing
        Me.qtxtSort2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSort2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSort2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSort2.ChangeBackColorOnFocus = True
        Me.qtxtSort2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qTextAlphaNumeric
        Me.qtxtSort2.Editable = True
        Me.qtxtSort2.EnforceLowerCase = False
        Me.qtxtSort2.EnforceNormalCase = False
        Me.qtxtSort2.EnforceUpperCase = False
        Me.qtxtSort2.HasAssociateLabel = False
        Me.qtxtSort2.Location = New System.Drawing.Point(157, 58)
        Me.qtxtSort2.MaxLength = 2
        Me.qtxtSort2.MoneyPrecision = 2
        Me.qtxtSort2.Name = "qtxtSort2"
        Me.qtxtSort2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSort2.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtSort2.StripTabsFromClipboardText = True
        Me.qtxtSort2.TabIndex = 2
        '
        'qtxtSort1
        '
        Me.qtxtSort1.AllowNegativeNumbers = False
        Me.qtxtSort1.AssociateLabel = Nothing
        Me.qtxtSort1.AssociateLabelAutoSize = False
        Me.qtxtSort1.AssociateLabelHighlightOnFocus = False
        Me.qtxtSort1.AssociateLabelPadding = 0
        Me.qtxtSort1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qCMLeft
        Me.qtxtSort1.AssociateLabelText = Nothing
        Me.qtxtSort1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSort1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSort1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSort1.ChangeBackColorOnFocus = True
        Me.qtxtSort1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qTextAlphaNumeric
        Me.qtxtSort1.Editable = True
        Me.qtxtSort1.EnforceLowerCase = False
        Me.qtxtSort1.EnforceNormalCase = False
        Me.qtxtSort1.EnforceUpperCase = False
        Me.qtxtSort1.HasAssociateLabel = False
        Me.qtxtSort1.Location = New System.Drawing.Point(121, 58)
        Me.qtxtSort1.MaxLength = 2
        Me.qtxtSort1.MoneyPrecision = 2
        Me.qtxtSort1.Name = "qtxtSort1"
        Me.qtxtSort1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtSort1.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtSort1.StripTabsFromClipboardText = True
        Me.qtxtSort1.TabIndex = 1
        '
        'qbttnSortSeq
        '
        Me.qbttnSortSeq.Location = New System.Drawing.Point(6, 55)
        Me.qbttnSortSeq.Name = "qbttnSortSeq"
        Me.qbttnSortSeq.Size = New System.Drawing.Size(26, 26)
        Me.qbttnSortSeq.TabIndex = 67
        Me.qbttnSortSeq.UseVisualStyleBackColor = True
        '
        'TeltanorLabel33
        '
        Me.TeltanorLabel33.AutoSize = True
        Me.TeltanorLabel33.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel33.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel33.BorderWidth = 1.3!
        Me.TeltanorLabel33.Location = New System.Drawing.Point(234, 115)
        Me.TeltanorLabel33.Name = "TeltanorLabel33"
        Me.TeltanorLabel33.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel33.Size = New System.Drawing.Size(10, 13)
        Me.TeltanorLabel33.TabIndex = 39
        Me.TeltanorLabel33.Text = "-"
        Me.TeltanorLabel33.WillDrawBorder = True
        '
        'qtxtBxRpTitle
        '
        Me.qtxtBxRpTitle.AllowNegativeNumbers = False
        Me.qtxtBxRpTitle.AssociateLabel = Nothing
        Me.qtxtBxRpTitle.AssociateLabelAutoSize = False
        Me.qtxtBxRpTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxRpTitle.AssociateLabelPadding = 0
        Me.qtxtBxRpTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qCMLeft
        Me.qtxtBxRpTitle.AssociateLabelText = Nothing
        Me.qtxtBxRpTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxRpTitle.ChangeBackColorOnFocus = True
        Me.qtxtBxRpTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.qTextAlphaNumeric
        Me.qtxtBxRpTitle.Editable = True
        Me.qtxtBxRpTitle.EnforceLowerCase = False
        Me.qtxtBxRpTitle.EnforceNormalCase = False
        Me.qtxtBxRpTitle.EnforceUpperCase = False
        Me.qtxtBxRpTitle.HasAssociateLabel = False
        Me.qtxtBxRpTitle.Location = New System.Drawing.Point(120, 4)
        Me.qtxtBxRpTitle.MaxLength = 30
        Me.qtxtBxRpTitle.MoneyPrecision = 2
        Me.qtxtBxRpTitle.Name = "qtxtBxRpTitle"
        Me.qtxtBxRpTitle.Size = New System.Drawing.Size(460, 20)
        Me.qtxtBxRpTitle.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxRpTitle.StripTabsFromClipboardText = True
        Me.qtxtBxRpTitle.TabIndex = 0
        '
        'TeltanorLabel22
        '
        Me.TeltanorLabel22.AutoSize = True
        Me.TeltanorLabel22.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel22.BorderWidth = 1.3!
        Me.TeltanorLabel22.Location = New System.Drawing.Point(51, 7)
        Me.TeltanorLabel22.Name = "TeltanorLabel22"
        Me.TeltanorLabel22.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.Size = New System.Drawing.Size(62, 13)
        Me.TeltanorLabel22.TabIndex = 57
        Me.TeltanorLabel22.Text = "Report Title"
        Me.TeltanorLabel22.WillDrawBorder = True
        '
        'TeltanorLabel23
        '
        Me.TeltanorLabel23.AutoSize = True
        Me.TeltanorLabel23.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel23.BorderWidth = 1.3!
        Me.TeltanorLabel23.Location = New System.Drawing.Point(44, 115)
        Me.TeltanorLabel23.Name = "TeltanorLabel23"
        Me.TeltanorLabel23.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.Size = New System.Drawing.Size(57, 13)
        Me.TeltanorLabel23.TabIndex = 36
        Me.TeltanorLabel23.Text = "Date Paid:"
        Me.TeltanorLabel23.WillDrawBorder = True
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(37, 61)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(78, 13)
        Me.TeltanorLabel1.TabIndex = 1
        Me.TeltanorLabel1.Text = "Sort Sequence"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'qdateEnd
        '
        Me.qdateEnd.AssociateLabel = Nothing
        Me.qdateEnd.AssociateLabelAutoSize = False
        Me.qdateEnd.AssociateLabelHighlightOnFocus = False
        Me.qdateEnd.AssociateLabelPadding = 0
        Me.qdateEnd.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qCMLeft
        Me.qdateEnd.AssociateLabelText = Nothing
        Me.qdateEnd.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateEnd.ChangeBackColorOnFocus = True
        Me.qdateEnd.CustomFormat = "MM/dd/yyyy"
        Me.qdateEnd.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.qDateOn01
        Me.qdateEnd.DateOnScreen = New Date(2008, 11, 24, 0, 0, 0, 0)
        Me.qdateEnd.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.q_MM_dd_yyyy
        Me.qdateEnd.Editable = True
        Me.qdateEnd.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateEnd.HasAssociateLabel = False
        Me.qdateEnd.Location = New System.Drawing.Point(261, 111)
        Me.qdateEnd.Name = "qdateEnd"
        Me.qdateEnd.Size = New System.Drawing.Size(94, 20)
        Me.qdateEnd.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.qDTPCustom
        Me.qdateEnd.TabIndex = 19
        Me.qdateEnd.TabStop = False
        Me.qdateEnd.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'qdateStart
        '
        Me.qdateStart.AssociateLabel = Nothing
        Me.qdateStart.AssociateLabelAutoSize = False
        Me.qdateStart.AssociateLabelHighlightOnFocus = False
        Me.qdateStart.AssociateLabelPadding = 0
        Me.qdateStart.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.qCMLeft
        Me.qdateStart.AssociateLabelText = Nothing
        Me.qdateStart.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateStart.ChangeBackColorOnFocus = True
        Me.qdateStart.CustomFormat = "MM/dd/yyyy"
        Me.qdateStart.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.qDateOn01
        Me.qdateStart.DateOnScreen = New Date(2008, 11, 24, 0, 0, 0, 0)
        Me.qdateStart.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.q_MM_dd_yyyy
        Me.qdateStart.Editable = True
        Me.qdateStart.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateStart.HasAssociateLabel = False
        Me.qdateStart.Location = New System.Drawing.Point(121, 111)
        Me.qdateStart.Name = "qdateStart"
        Me.qdateStart.Size = New System.Drawing.Size(98, 20)
        Me.qdateStart.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.qDTPCustom
        Me.qdateStart.TabIndex = 18
        Me.qdateStart.TabStop = False
        Me.qdateStart.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'tabSort
        '
        Me.tabSort.Controls.Add(Me.UcMFAccountFields1)
        Me.tabSort.Controls.Add(Me.qlstBxFields)
        Me.tabSort.Controls.Add(Me.grdMain)
        Me.tabSort.Location = New System.Drawing.Point(4, 22)
        Me.tabSort.Name = "tabSort"
        Me.tabSort.Padding = New System.Windows.Forms.Padding(3)
        Me.tabSort.Size = New System.Drawing.Size(698, 433)
        Me.tabSort.TabIndex = 3
        Me.tabSort.Text = "Field Sort/Selection Items"
        Me.tabSort.UseVisualStyleBackColor = True
        '
        'UcMFAccountFields1
        '
        Me.UcMFAccountFields1.CurrDataTable = Nothing
        Me.UcMFAccountFields1.Location = New System.Drawing.Point(17, 257)
        Me.UcMFAccountFields1.Name = "UcMFAccountFields1"
        Me.UcMFAccountFields1.Size = New System.Drawing.Size(597, 142)
        Me.UcMFAccountFields1.TabIndex = 144
        '
        'qlstBxFields
        '
        Me.qlstBxFields.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qlstBxFields.FormattingEnabled = True
        Me.qlstBxFields.ItemHeight = 14
        Me.qlstBxFields.Location = New System.Drawing.Point(35, 6)
        Me.qlstBxFields.Name = "qlstBxFields"
        Me.qlstBxFields.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.qlstBxFields.Size = New System.Drawing.Size(182, 242)
        Me.qlstBxFields.Sorted = True
        Me.qlstBxFields.TabIndex = 143
        '
        'grdMain
        '
        Me.grdMain.AllowAddNew = False
        Me.grdMain.AllowUserToAddRows = False
        Me.grdMain.AllowUserToOrderColumns = True
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.grdMain.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.grdMain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdMain.AutoTabInReadOnlyCell = False
        Me.grdMain.BackgroundColor = System.Drawing.SystemColors.Control
        Me.grdMain.ChangeCellOnRightClick = False
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdMain.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.grdMain.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdMain.ColumnType = TELTANORSystem.GUI.Controls.TELTANORGridNET.GridColumnType.qColumnAcctSeq
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdMain.DefaultCellStyle = DataGridViewCellStyle9
        Me.grdMain.Editable = False
        Me.grdMain.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.grdMain.FileSaveLocation = ""
        Me.grdMain.GlobalGLDSYSDistrict = Nothing
        Me.grdMain.GridBold = False
        Me.grdMain.GridFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdMain.GrowingCombo = False
        Me.grdMain.HeaderBold = False
        Me.grdMain.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdMain.ImportAllowFixedLengthFile = False
        Me.grdMain.ImportAppendData = True
        Me.grdMain.ImportBypassRowsWithDuplicateData = False
        Me.grdMain.ImportColumns = CType(0, Short)
        Me.grdMain.ImportFileLocation = Nothing
        Me.grdMain.ImportFixedLengthFileFilter = ""
        Me.grdMain.ImportFixedLengthFileFilterCol = -1
        Me.grdMain.ImportMaximumRows = 10000
        Me.grdMain.ImportProcessEveryAcctLine = False
        Me.grdMain.ImportRemoveHeader = True
        Me.grdMain.ImportReturnFixedLengthFileRow = False
        Me.grdMain.InterceptTabs = True
        Me.grdMain.JustCalculateNoOfPages = False
        Me.grdMain.Location = New System.Drawing.Point(256, 6)
        Me.grdMain.MultiSelect = False
        Me.grdMain.Name = "grdMain"
        Me.grdMain.Persistence = False
        Me.grdMain.PresetNewAccountClassColumnWithWildCards = False
        Me.grdMain.ProcessBackTabKeyPressed = False
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdMain.RowHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.grdMain.RowHeight = 22
        Me.grdMain.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grdMain.Size = New System.Drawing.Size(347, 245)
        Me.grdMain.SmartCombo = False
        Me.grdMain.TabIndex = 0
        Me.grdMain.WordWrap = True
        '
        'BackgroundWorker2
        '
        '
        'TeltanorLabel4
        '
        Me.TeltanorLabel4.AutoSize = True
        Me.TeltanorLabel4.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel4.BorderWidth = 1.3!
        Me.TeltanorLabel4.Location = New System.Drawing.Point(157, 165)
        Me.TeltanorLabel4.Name = "TeltanorLabel4"
        Me.TeltanorLabel4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.Size = New System.Drawing.Size(133, 13)
        Me.TeltanorLabel4.TabIndex = 89
        Me.TeltanorLabel4.Text = "Enter '0' to not print ExtRef"
        Me.TeltanorLabel4.WillDrawBorder = True
        '
        'ucPYREPT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tabctrlReports)
        Me.Name = "ucPYREPT"
        Me.Size = New System.Drawing.Size(751, 629)
        Me.tabctrlReports.ResumeLayout(False)
        Me.tabReportSelections.ResumeLayout(False)
        Me.tabReportSelections.PerformLayout()
        Me.tabSort.ResumeLayout(False)
        CType(Me.grdMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tabctrlReports As System.Windows.Forms.TabControl
    Friend WithEvents tabReportSelections As System.Windows.Forms.TabPage
    Friend WithEvents qtxtSort5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSort4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSort3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSort2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSort1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qbttnSortSeq As System.Windows.Forms.Button
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel33 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtBxRpTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel22 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel23 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdateEnd As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qdateStart As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents tabSort As System.Windows.Forms.TabPage
    Friend WithEvents qtxtSort16 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSort15 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSort14 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSort13 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSort12 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSort11 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSort10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSort9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSort8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSort7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSort6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents mskSSN5 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mskSSN4 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mskSSN3 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mskSSN2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mskSSN1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents TeltanorLabel29 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbTotals As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents BackgroundWorker2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents grdMain As TELTANORSystem.GUI.Controls.TELTANORGridNET
    Friend WithEvents qlstBxFields As System.Windows.Forms.ListBox
    Friend WithEvents UcMFAccountFields1 As RalviDor.ucMFAccountFields
    Friend WithEvents qcmbOptionalFormat As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel3 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtExtRefLength As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel4 As TELTANORSystem.GUI.Controls.TELTANORLabel

End Class
