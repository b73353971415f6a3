<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPAT500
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
        Me.qlblRepTitle3 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtBxRepTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qdtpCutoffDate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
        Me.qlblPeriodEnd = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qcmbSort = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.TeltanorLabel29 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qchkPrintMismatches = New TELTANORSystem.GUI.Controls.TELTANORCheckBox
        Me.UcMFWorkLocation1 = New RalviDor.ucMFWorkLocation
        Me.UcMFReportCode1 = New RalviDor.ucMFReportCode
        Me.SuspendLayout()
        '
        'qlblRepTitle3
        '
        Me.qlblRepTitle3.AutoSize = True
        Me.qlblRepTitle3.BorderColor = System.Drawing.Color.Blue
        Me.qlblRepTitle3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblRepTitle3.BorderWidth = 1.3!
        Me.qlblRepTitle3.Location = New System.Drawing.Point(133, 20)
        Me.qlblRepTitle3.Name = "qlblRepTitle3"
        Me.qlblRepTitle3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblRepTitle3.Size = New System.Drawing.Size(54, 13)
        Me.qlblRepTitle3.TabIndex = 6
        Me.qlblRepTitle3.Text = "Comment:"
        Me.qlblRepTitle3.WillDrawBorder = True
        '
        'qtxtBxRepTitle
        '
        Me.qtxtBxRepTitle.AllowNegativeNumbers = False
        Me.qtxtBxRepTitle.AssociateLabel = Nothing
        Me.qtxtBxRepTitle.AssociateLabelAutoSize = False
        Me.qtxtBxRepTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxRepTitle.AssociateLabelPadding = 0
        Me.qtxtBxRepTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qtxtBxRepTitle.AssociateLabelText = Nothing
        Me.qtxtBxRepTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRepTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRepTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxRepTitle.ChangeBackColorOnFocus = True
        Me.qtxtBxRepTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtBxRepTitle.Editable = True
        Me.qtxtBxRepTitle.EnforceLowerCase = False
        Me.qtxtBxRepTitle.EnforceNormalCase = False
        Me.qtxtBxRepTitle.EnforceUpperCase = False
        Me.qtxtBxRepTitle.HasAssociateLabel = False
        Me.qtxtBxRepTitle.Location = New System.Drawing.Point(193, 17)
        Me.qtxtBxRepTitle.MaxLength = 30
        Me.qtxtBxRepTitle.MoneyPrecision = CType(2, Short)
        Me.qtxtBxRepTitle.Name = "qtxtBxRepTitle"
        Me.qtxtBxRepTitle.Size = New System.Drawing.Size(332, 20)
        Me.qtxtBxRepTitle.TabIndex = 0
        '
        'qdtpCutoffDate
        '
        Me.qdtpCutoffDate.AssociateLabel = Nothing
        Me.qdtpCutoffDate.AssociateLabelAutoSize = False
        Me.qdtpCutoffDate.AssociateLabelHighlightOnFocus = False
        Me.qdtpCutoffDate.AssociateLabelPadding = 0
        Me.qdtpCutoffDate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qdtpCutoffDate.AssociateLabelText = Nothing
        Me.qdtpCutoffDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdtpCutoffDate.ChangeBackColorOnFocus = True
        Me.qdtpCutoffDate.CustomFormat = "MM/dd/yyyy"
        Me.qdtpCutoffDate.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.None
        Me.qdtpCutoffDate.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.Date_Only
        Me.qdtpCutoffDate.Editable = True
        Me.qdtpCutoffDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdtpCutoffDate.HasAssociateLabel = False
        Me.qdtpCutoffDate.Location = New System.Drawing.Point(193, 43)
        Me.qdtpCutoffDate.Name = "qdtpCutoffDate"
        Me.qdtpCutoffDate.Size = New System.Drawing.Size(105, 20)
        Me.qdtpCutoffDate.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Classic
        Me.qdtpCutoffDate.TabIndex = 1
        Me.qdtpCutoffDate.TabStop = False
        Me.qdtpCutoffDate.Value = New Date(2007, 6, 11, 0, 0, 0, 0)
        '
        'qlblPeriodEnd
        '
        Me.qlblPeriodEnd.AutoSize = True
        Me.qlblPeriodEnd.BorderColor = System.Drawing.Color.Blue
        Me.qlblPeriodEnd.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblPeriodEnd.BorderWidth = 1.3!
        Me.qlblPeriodEnd.Location = New System.Drawing.Point(123, 49)
        Me.qlblPeriodEnd.Name = "qlblPeriodEnd"
        Me.qlblPeriodEnd.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblPeriodEnd.Size = New System.Drawing.Size(64, 13)
        Me.qlblPeriodEnd.TabIndex = 31
        Me.qlblPeriodEnd.Text = "Cutoff Date:"
        Me.qlblPeriodEnd.WillDrawBorder = True
        '
        'qcmbSort
        '
        Me.qcmbSort.AssociateLabel = Nothing
        Me.qcmbSort.AssociateLabelAutoSize = False
        Me.qcmbSort.AssociateLabelHighlightOnFocus = False
        Me.qcmbSort.AssociateLabelPadding = 0
        Me.qcmbSort.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qcmbSort.AssociateLabelText = Nothing
        Me.qcmbSort.BackColor = System.Drawing.Color.White
        Me.qcmbSort.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSort.Editable = True
        Me.qcmbSort.FormattingEnabled = True
        Me.qcmbSort.GrowOnGotFocus = False
        Me.qcmbSort.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbSort.HasAssociateLabel = False
        Me.qcmbSort.IsMasterFile = False
        Me.qcmbSort.Location = New System.Drawing.Point(193, 133)
        Me.qcmbSort.Name = "qcmbSort"
        Me.qcmbSort.Size = New System.Drawing.Size(251, 21)
        Me.qcmbSort.TabIndex = 4
        '
        'TeltanorLabel29
        '
        Me.TeltanorLabel29.AutoSize = True
        Me.TeltanorLabel29.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel29.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel29.BorderWidth = 1.3!
        Me.TeltanorLabel29.Location = New System.Drawing.Point(158, 136)
        Me.TeltanorLabel29.Name = "TeltanorLabel29"
        Me.TeltanorLabel29.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel29.Size = New System.Drawing.Size(29, 13)
        Me.TeltanorLabel29.TabIndex = 92
        Me.TeltanorLabel29.Text = "Sort:"
        Me.TeltanorLabel29.WillDrawBorder = True
        '
        'qchkPrintMismatches
        '
        Me.qchkPrintMismatches.AutoSize = True
        Me.qchkPrintMismatches.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkPrintMismatches.Editable = True
        Me.qchkPrintMismatches.Location = New System.Drawing.Point(67, 160)
        Me.qchkPrintMismatches.Name = "qchkPrintMismatches"
        Me.qchkPrintMismatches.Size = New System.Drawing.Size(133, 17)
        Me.qchkPrintMismatches.TabIndex = 5
        Me.qchkPrintMismatches.Text = "Print Mismatches Only:"
        Me.qchkPrintMismatches.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.qchkPrintMismatches.UseVisualStyleBackColor = True
        '
        'UcMFWorkLocation1
        '
        Me.UcMFWorkLocation1.Location = New System.Drawing.Point(75, 101)
        Me.UcMFWorkLocation1.Name = "UcMFWorkLocation1"
        Me.UcMFWorkLocation1.Size = New System.Drawing.Size(500, 26)
        Me.UcMFWorkLocation1.TabIndex = 3
        '
        'UcMFReportCode1
        '
        Me.UcMFReportCode1.Location = New System.Drawing.Point(75, 69)
        Me.UcMFReportCode1.Name = "UcMFReportCode1"
        Me.UcMFReportCode1.Size = New System.Drawing.Size(409, 26)
        Me.UcMFReportCode1.TabIndex = 2
        '
        'ucPAT500
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qtxtBxRepTitle)
        Me.Controls.Add(Me.qlblRepTitle3)
        Me.Controls.Add(Me.UcMFWorkLocation1)
        Me.Controls.Add(Me.qcmbSort)
        Me.Controls.Add(Me.qdtpCutoffDate)
        Me.Controls.Add(Me.qchkPrintMismatches)
        Me.Controls.Add(Me.TeltanorLabel29)
        Me.Controls.Add(Me.UcMFReportCode1)
        Me.Controls.Add(Me.qlblPeriodEnd)
        Me.Name = "ucPAT500"
        Me.Size = New System.Drawing.Size(719, 477)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents qlblRepTitle3 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtBxRepTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qdtpCutoffDate As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qlblPeriodEnd As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents UcMFWorkLocation1 As RalviDor.ucMFWorkLocation
    Friend WithEvents UcMFReportCode1 As RalviDor.ucMFReportCode
    Friend WithEvents qcmbSort As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel29 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qchkPrintMismatches As TELTANORSystem.GUI.Controls.TELTANORCheckBox

End Class
