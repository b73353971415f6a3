<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPSN030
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
        Me.qtxtYear = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qdateStartDate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.TeltanorLabel6 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel7 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtSSN10 = New System.Windows.Forms.MaskedTextBox()
        Me.qtxtSSN9 = New System.Windows.Forms.MaskedTextBox()
        Me.qtxtSSN8 = New System.Windows.Forms.MaskedTextBox()
        Me.qtxtSSN7 = New System.Windows.Forms.MaskedTextBox()
        Me.qtxtSSN6 = New System.Windows.Forms.MaskedTextBox()
        Me.qtxtSSN5 = New System.Windows.Forms.MaskedTextBox()
        Me.qtxtSSN4 = New System.Windows.Forms.MaskedTextBox()
        Me.qtxtSSN3 = New System.Windows.Forms.MaskedTextBox()
        Me.qtxtSSN2 = New System.Windows.Forms.MaskedTextBox()
        Me.qtxtSSN1 = New System.Windows.Forms.MaskedTextBox()
        Me.chkAlphaByLastName = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.chkJobClassHireDate = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.chkParameterForSpreadsheet = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.txtJobCode = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.ucBU = New ucMFBargainingUnit()
        Me.qlblSsnMaskExp = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel4 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel5 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.SuspendLayout()
        '
        'qtxtYear
        '
        Me.qtxtYear.AllowNegativeNumbers = False
        Me.qtxtYear.AssociateLabel = Nothing
        Me.qtxtYear.AssociateLabelAutoSize = False
        Me.qtxtYear.AssociateLabelHighlightOnFocus = False
        Me.qtxtYear.AssociateLabelPadding = 0
        Me.qtxtYear.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtYear.AssociateLabelText = Nothing
        Me.qtxtYear.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYear.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYear.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtYear.ChangeBackColorOnFocus = True
        Me.qtxtYear.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.[Integer]
        Me.qtxtYear.Editable = True
        Me.qtxtYear.EnforceLowerCase = False
        Me.qtxtYear.EnforceNormalCase = False
        Me.qtxtYear.EnforceUpperCase = False
        Me.qtxtYear.HasAssociateLabel = False
        Me.qtxtYear.Location = New System.Drawing.Point(136, 61)
        Me.qtxtYear.MaxLength = 2
        Me.qtxtYear.MoneyPrecision = 2
        Me.qtxtYear.Name = "qtxtYear"
        Me.qtxtYear.Size = New System.Drawing.Size(30, 20)
        Me.qtxtYear.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtYear.StripTabsFromClipboardText = True
        Me.qtxtYear.TabIndex = 0
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(98, 65)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(32, 13)
        Me.TeltanorLabel1.TabIndex = 65
        Me.TeltanorLabel1.Text = "Year:"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'qdateStartDate
        '
        Me.qdateStartDate.AssociateLabel = Nothing
        Me.qdateStartDate.AssociateLabelAutoSize = False
        Me.qdateStartDate.AssociateLabelHighlightOnFocus = False
        Me.qdateStartDate.AssociateLabelPadding = 0
        Me.qdateStartDate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qdateStartDate.AssociateLabelText = Nothing
        Me.qdateStartDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateStartDate.ChangeBackColorOnFocus = True
        Me.qdateStartDate.CustomFormat = "MM/dd/yyyy"
        Me.qdateStartDate.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.CurrentDate
        Me.qdateStartDate.DateOnScreen = New Date(2008, 11, 24, 0, 0, 0, 0)
        Me.qdateStartDate.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.ddMMyyyy
        Me.qdateStartDate.Editable = True
        Me.qdateStartDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateStartDate.HasAssociateLabel = False
        Me.qdateStartDate.Location = New System.Drawing.Point(136, 100)
        Me.qdateStartDate.Name = "qdateStartDate"
        Me.qdateStartDate.Size = New System.Drawing.Size(98, 20)
        Me.qdateStartDate.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Classic
        Me.qdateStartDate.TabIndex = 1
        Me.qdateStartDate.TabStop = False
        Me.qdateStartDate.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'TeltanorLabel6
        '
        Me.TeltanorLabel6.AutoSize = True
        Me.TeltanorLabel6.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel6.BorderWidth = 1.3!
        Me.TeltanorLabel6.Location = New System.Drawing.Point(56, 104)
        Me.TeltanorLabel6.Name = "TeltanorLabel6"
        Me.TeltanorLabel6.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.Size = New System.Drawing.Size(74, 13)
        Me.TeltanorLabel6.TabIndex = 258
        Me.TeltanorLabel6.Text = "FY Start Date:"
        Me.TeltanorLabel6.WillDrawBorder = True
        '
        'TeltanorLabel7
        '
        Me.TeltanorLabel7.AutoSize = True
        Me.TeltanorLabel7.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel7.BorderWidth = 1.3!
        Me.TeltanorLabel7.Location = New System.Drawing.Point(-56, 202)
        Me.TeltanorLabel7.Name = "TeltanorLabel7"
        Me.TeltanorLabel7.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.Size = New System.Drawing.Size(32, 13)
        Me.TeltanorLabel7.TabIndex = 272
        Me.TeltanorLabel7.Text = "SSN:"
        Me.TeltanorLabel7.WillDrawBorder = True
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = True
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = 1.3!
        Me.TeltanorLabel2.Location = New System.Drawing.Point(92, 335)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(32, 13)
        Me.TeltanorLabel2.TabIndex = 283
        Me.TeltanorLabel2.Text = "SSN:"
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'qtxtSSN10
        '
        Me.qtxtSSN10.Location = New System.Drawing.Point(847, 331)
        Me.qtxtSSN10.Mask = "000-00-0000"
        Me.qtxtSSN10.Name = "qtxtSSN10"
        Me.qtxtSSN10.Size = New System.Drawing.Size(74, 20)
        Me.qtxtSSN10.TabIndex = 16
        Me.qtxtSSN10.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qtxtSSN9
        '
        Me.qtxtSSN9.Location = New System.Drawing.Point(768, 331)
        Me.qtxtSSN9.Mask = "000-00-0000"
        Me.qtxtSSN9.Name = "qtxtSSN9"
        Me.qtxtSSN9.Size = New System.Drawing.Size(74, 20)
        Me.qtxtSSN9.TabIndex = 15
        Me.qtxtSSN9.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qtxtSSN8
        '
        Me.qtxtSSN8.Location = New System.Drawing.Point(689, 331)
        Me.qtxtSSN8.Mask = "000-00-0000"
        Me.qtxtSSN8.Name = "qtxtSSN8"
        Me.qtxtSSN8.Size = New System.Drawing.Size(74, 20)
        Me.qtxtSSN8.TabIndex = 14
        Me.qtxtSSN8.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qtxtSSN7
        '
        Me.qtxtSSN7.Location = New System.Drawing.Point(610, 331)
        Me.qtxtSSN7.Mask = "000-00-0000"
        Me.qtxtSSN7.Name = "qtxtSSN7"
        Me.qtxtSSN7.Size = New System.Drawing.Size(74, 20)
        Me.qtxtSSN7.TabIndex = 13
        Me.qtxtSSN7.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qtxtSSN6
        '
        Me.qtxtSSN6.Location = New System.Drawing.Point(531, 331)
        Me.qtxtSSN6.Mask = "000-00-0000"
        Me.qtxtSSN6.Name = "qtxtSSN6"
        Me.qtxtSSN6.Size = New System.Drawing.Size(74, 20)
        Me.qtxtSSN6.TabIndex = 12
        Me.qtxtSSN6.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qtxtSSN5
        '
        Me.qtxtSSN5.Location = New System.Drawing.Point(452, 331)
        Me.qtxtSSN5.Mask = "000-00-0000"
        Me.qtxtSSN5.Name = "qtxtSSN5"
        Me.qtxtSSN5.Size = New System.Drawing.Size(74, 20)
        Me.qtxtSSN5.TabIndex = 11
        Me.qtxtSSN5.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qtxtSSN4
        '
        Me.qtxtSSN4.Location = New System.Drawing.Point(373, 331)
        Me.qtxtSSN4.Mask = "000-00-0000"
        Me.qtxtSSN4.Name = "qtxtSSN4"
        Me.qtxtSSN4.Size = New System.Drawing.Size(74, 20)
        Me.qtxtSSN4.TabIndex = 10
        Me.qtxtSSN4.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qtxtSSN3
        '
        Me.qtxtSSN3.Location = New System.Drawing.Point(294, 331)
        Me.qtxtSSN3.Mask = "000-00-0000"
        Me.qtxtSSN3.Name = "qtxtSSN3"
        Me.qtxtSSN3.Size = New System.Drawing.Size(74, 20)
        Me.qtxtSSN3.TabIndex = 9
        Me.qtxtSSN3.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qtxtSSN2
        '
        Me.qtxtSSN2.Location = New System.Drawing.Point(215, 331)
        Me.qtxtSSN2.Mask = "000-00-0000"
        Me.qtxtSSN2.Name = "qtxtSSN2"
        Me.qtxtSSN2.Size = New System.Drawing.Size(74, 20)
        Me.qtxtSSN2.TabIndex = 8
        Me.qtxtSSN2.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qtxtSSN1
        '
        Me.qtxtSSN1.Location = New System.Drawing.Point(136, 331)
        Me.qtxtSSN1.Mask = "000-00-0000"
        Me.qtxtSSN1.Name = "qtxtSSN1"
        Me.qtxtSSN1.Size = New System.Drawing.Size(74, 20)
        Me.qtxtSSN1.TabIndex = 7
        Me.qtxtSSN1.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'chkAlphaByLastName
        '
        Me.chkAlphaByLastName.AutoSize = True
        Me.chkAlphaByLastName.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkAlphaByLastName.Editable = True
        Me.chkAlphaByLastName.Location = New System.Drawing.Point(136, 223)
        Me.chkAlphaByLastName.Name = "chkAlphaByLastName"
        Me.chkAlphaByLastName.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkAlphaByLastName.Size = New System.Drawing.Size(121, 17)
        Me.chkAlphaByLastName.TabIndex = 4
        Me.chkAlphaByLastName.Text = "Alpha by Last Name"
        Me.chkAlphaByLastName.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.chkAlphaByLastName.UseVisualStyleBackColor = True
        '
        'chkJobClassHireDate
        '
        Me.chkJobClassHireDate.AutoSize = True
        Me.chkJobClassHireDate.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkJobClassHireDate.Editable = True
        Me.chkJobClassHireDate.Location = New System.Drawing.Point(136, 259)
        Me.chkJobClassHireDate.Name = "chkJobClassHireDate"
        Me.chkJobClassHireDate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkJobClassHireDate.Size = New System.Drawing.Size(119, 17)
        Me.chkJobClassHireDate.TabIndex = 5
        Me.chkJobClassHireDate.Text = "Job Class Hire Date"
        Me.chkJobClassHireDate.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.chkJobClassHireDate.UseVisualStyleBackColor = True
        '
        'chkParameterForSpreadsheet
        '
        Me.chkParameterForSpreadsheet.AutoSize = True
        Me.chkParameterForSpreadsheet.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkParameterForSpreadsheet.Editable = True
        Me.chkParameterForSpreadsheet.Location = New System.Drawing.Point(136, 295)
        Me.chkParameterForSpreadsheet.Name = "chkParameterForSpreadsheet"
        Me.chkParameterForSpreadsheet.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkParameterForSpreadsheet.Size = New System.Drawing.Size(152, 17)
        Me.chkParameterForSpreadsheet.TabIndex = 6
        Me.chkParameterForSpreadsheet.Text = "Parameter for Spreadsheet"
        Me.chkParameterForSpreadsheet.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.chkParameterForSpreadsheet.UseVisualStyleBackColor = True
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.AutoSize = True
        Me.TeltanorLabel3.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel3.BorderWidth = 1.3!
        Me.TeltanorLabel3.Location = New System.Drawing.Point(39, 143)
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.Size = New System.Drawing.Size(91, 13)
        Me.TeltanorLabel3.TabIndex = 289
        Me.TeltanorLabel3.Text = "Job Classification:"
        Me.TeltanorLabel3.WillDrawBorder = True
        '
        'txtJobCode
        '
        Me.txtJobCode.AllowNegativeNumbers = False
        Me.txtJobCode.AssociateLabel = Nothing
        Me.txtJobCode.AssociateLabelAutoSize = False
        Me.txtJobCode.AssociateLabelHighlightOnFocus = False
        Me.txtJobCode.AssociateLabelPadding = 0
        Me.txtJobCode.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.txtJobCode.AssociateLabelText = Nothing
        Me.txtJobCode.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJobCode.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJobCode.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtJobCode.ChangeBackColorOnFocus = True
        Me.txtJobCode.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.txtJobCode.Editable = True
        Me.txtJobCode.EnforceLowerCase = False
        Me.txtJobCode.EnforceNormalCase = False
        Me.txtJobCode.EnforceUpperCase = False
        Me.txtJobCode.HasAssociateLabel = False
        Me.txtJobCode.Location = New System.Drawing.Point(136, 139)
        Me.txtJobCode.MaxLength = 6
        Me.txtJobCode.MoneyPrecision = 2
        Me.txtJobCode.Name = "txtJobCode"
        Me.txtJobCode.Size = New System.Drawing.Size(42, 20)
        Me.txtJobCode.StripTabsAndNewlinesFromClipboardText = False
        Me.txtJobCode.StripTabsFromClipboardText = True
        Me.txtJobCode.TabIndex = 2
        '
        'ucBU
        '
        Me.ucBU.Count = 5
        Me.ucBU.Location = New System.Drawing.Point(16, 177)
        Me.ucBU.Name = "ucBU"
        Me.ucBU.Size = New System.Drawing.Size(259, 26)
        Me.ucBU.TabIndex = 3
        '
        'qlblSsnMaskExp
        '
        Me.qlblSsnMaskExp.AutoSize = True
        Me.qlblSsnMaskExp.BorderColor = System.Drawing.Color.Blue
        Me.qlblSsnMaskExp.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblSsnMaskExp.BorderWidth = 1.3!
        Me.qlblSsnMaskExp.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.qlblSsnMaskExp.Location = New System.Drawing.Point(172, 65)
        Me.qlblSsnMaskExp.Name = "qlblSsnMaskExp"
        Me.qlblSsnMaskExp.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblSsnMaskExp.Size = New System.Drawing.Size(56, 13)
        Me.qlblSsnMaskExp.TabIndex = 290
        Me.qlblSsnMaskExp.Text = "(Required)"
        Me.qlblSsnMaskExp.WillDrawBorder = True
        '
        'TeltanorLabel4
        '
        Me.TeltanorLabel4.AutoSize = True
        Me.TeltanorLabel4.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel4.BorderWidth = 1.3!
        Me.TeltanorLabel4.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.TeltanorLabel4.Location = New System.Drawing.Point(240, 104)
        Me.TeltanorLabel4.Name = "TeltanorLabel4"
        Me.TeltanorLabel4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.Size = New System.Drawing.Size(56, 13)
        Me.TeltanorLabel4.TabIndex = 291
        Me.TeltanorLabel4.Text = "(Required)"
        Me.TeltanorLabel4.WillDrawBorder = True
        '
        'TeltanorLabel5
        '
        Me.TeltanorLabel5.AutoSize = True
        Me.TeltanorLabel5.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel5.BorderWidth = 1.3!
        Me.TeltanorLabel5.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.TeltanorLabel5.Location = New System.Drawing.Point(184, 143)
        Me.TeltanorLabel5.Name = "TeltanorLabel5"
        Me.TeltanorLabel5.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.Size = New System.Drawing.Size(56, 13)
        Me.TeltanorLabel5.TabIndex = 292
        Me.TeltanorLabel5.Text = "(Required)"
        Me.TeltanorLabel5.WillDrawBorder = True
        '
        'ucPSN030
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TeltanorLabel5)
        Me.Controls.Add(Me.TeltanorLabel4)
        Me.Controls.Add(Me.qlblSsnMaskExp)
        Me.Controls.Add(Me.txtJobCode)
        Me.Controls.Add(Me.TeltanorLabel3)
        Me.Controls.Add(Me.chkParameterForSpreadsheet)
        Me.Controls.Add(Me.chkJobClassHireDate)
        Me.Controls.Add(Me.chkAlphaByLastName)
        Me.Controls.Add(Me.ucBU)
        Me.Controls.Add(Me.TeltanorLabel2)
        Me.Controls.Add(Me.qtxtSSN10)
        Me.Controls.Add(Me.qtxtSSN9)
        Me.Controls.Add(Me.qtxtSSN8)
        Me.Controls.Add(Me.qtxtSSN7)
        Me.Controls.Add(Me.qtxtSSN6)
        Me.Controls.Add(Me.qtxtSSN5)
        Me.Controls.Add(Me.qtxtSSN4)
        Me.Controls.Add(Me.qtxtSSN3)
        Me.Controls.Add(Me.qtxtSSN2)
        Me.Controls.Add(Me.qtxtSSN1)
        Me.Controls.Add(Me.TeltanorLabel7)
        Me.Controls.Add(Me.qdateStartDate)
        Me.Controls.Add(Me.TeltanorLabel6)
        Me.Controls.Add(Me.qtxtYear)
        Me.Controls.Add(Me.TeltanorLabel1)
        Me.Name = "ucPSN030"
        Me.Size = New System.Drawing.Size(952, 419)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents qtxtYear As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdateStartDate As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorLabel6 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel7 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtSSN10 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents qtxtSSN9 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents qtxtSSN8 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents qtxtSSN7 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents qtxtSSN6 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents qtxtSSN5 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents qtxtSSN4 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents qtxtSSN3 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents qtxtSSN2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents qtxtSSN1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents ucBU As ucMFBargainingUnit
    Friend WithEvents chkAlphaByLastName As TELTANORSystem.GUI.Controls.TELTANORCheckBox
    Friend WithEvents chkJobClassHireDate As TELTANORSystem.GUI.Controls.TELTANORCheckBox
    Friend WithEvents chkParameterForSpreadsheet As TELTANORSystem.GUI.Controls.TELTANORCheckBox
    Friend WithEvents TeltanorLabel3 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents txtJobCode As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qlblSsnMaskExp As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel4 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel5 As TELTANORSystem.GUI.Controls.TELTANORLabel

End Class
