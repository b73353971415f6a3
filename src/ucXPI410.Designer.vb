<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucXPI410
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
        Me.qtxtBxTitle = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qlblTitle = New QSSSystem.GUI.Controls.QSSLabel()
        Me.QssLabel2 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.txtPayrollID = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.QssLabel4 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qcmbSort = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.QssLabel1 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qcmbDetailOption = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.QssLabel3 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qcmbRollup = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.QssLabel5 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.SuspendLayout()
        '
        'qtxtBxTitle
        '
        Me.qtxtBxTitle.AllowNegativeNumbers = False
        Me.qtxtBxTitle.AssociateLabel = Nothing
        Me.qtxtBxTitle.AssociateLabelAutoSize = False
        Me.qtxtBxTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxTitle.AssociateLabelPadding = 0
        Me.qtxtBxTitle.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left_Top
        Me.qtxtBxTitle.AssociateLabelText = Nothing
        Me.qtxtBxTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxTitle.ChangeBackColorOnFocus = True
        Me.qtxtBxTitle.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.qtxtBxTitle.Editable = True
        Me.qtxtBxTitle.EnforceLowerCase = False
        Me.qtxtBxTitle.EnforceNormalCase = False
        Me.qtxtBxTitle.EnforceUpperCase = False
        Me.qtxtBxTitle.HasAssociateLabel = False
        Me.qtxtBxTitle.Location = New System.Drawing.Point(193, 118)
        Me.qtxtBxTitle.MaxLength = 30
        Me.qtxtBxTitle.MoneyPrecision = 2
        Me.qtxtBxTitle.Name = "qtxtBxTitle"
        Me.qtxtBxTitle.Size = New System.Drawing.Size(360, 20)
        Me.qtxtBxTitle.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxTitle.StripTabsFromClipboardText = True
        Me.qtxtBxTitle.TabIndex = 0
        '
        'qlblTitle
        '
        Me.qlblTitle.AutoSize = True
        Me.qlblTitle.BorderColor = System.Drawing.Color.Blue
        Me.qlblTitle.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblTitle.BorderWidth = 1.3!
        Me.qlblTitle.Location = New System.Drawing.Point(122, 121)
        Me.qlblTitle.Name = "qlblTitle"
        Me.qlblTitle.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblTitle.Size = New System.Drawing.Size(65, 13)
        Me.qlblTitle.TabIndex = 297
        Me.qlblTitle.Text = "Report Title:"
        Me.qlblTitle.WillDrawBorder = True
        '
        'QssLabel2
        '
        Me.QssLabel2.AutoSize = True
        Me.QssLabel2.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel2.BorderWidth = 1.3!
        Me.QssLabel2.Location = New System.Drawing.Point(132, 147)
        Me.QssLabel2.Name = "QssLabel2"
        Me.QssLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel2.Size = New System.Drawing.Size(55, 13)
        Me.QssLabel2.TabIndex = 296
        Me.QssLabel2.Text = "Payroll ID:"
        Me.QssLabel2.WillDrawBorder = True
        '
        'txtPayrollID
        '
        Me.txtPayrollID.AllowNegativeNumbers = False
        Me.txtPayrollID.AssociateLabel = Nothing
        Me.txtPayrollID.AssociateLabelAutoSize = False
        Me.txtPayrollID.AssociateLabelHighlightOnFocus = False
        Me.txtPayrollID.AssociateLabelPadding = 0
        Me.txtPayrollID.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left_Top
        Me.txtPayrollID.AssociateLabelText = Nothing
        Me.txtPayrollID.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtPayrollID.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtPayrollID.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.txtPayrollID.ChangeBackColorOnFocus = True
        Me.txtPayrollID.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.None
        Me.txtPayrollID.Editable = True
        Me.txtPayrollID.EnforceLowerCase = False
        Me.txtPayrollID.EnforceNormalCase = False
        Me.txtPayrollID.EnforceUpperCase = False
        Me.txtPayrollID.HasAssociateLabel = False
        Me.txtPayrollID.Location = New System.Drawing.Point(193, 144)
        Me.txtPayrollID.MaxLength = 4
        Me.txtPayrollID.MoneyPrecision = 2
        Me.txtPayrollID.Name = "txtPayrollID"
        Me.txtPayrollID.Size = New System.Drawing.Size(45, 20)
        Me.txtPayrollID.StripTabsAndNewlinesFromClipboardText = False
        Me.txtPayrollID.StripTabsFromClipboardText = True
        Me.txtPayrollID.TabIndex = 1
        '
        'QssLabel4
        '
        Me.QssLabel4.AutoSize = True
        Me.QssLabel4.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel4.BorderWidth = 1.3!
        Me.QssLabel4.Location = New System.Drawing.Point(106, 173)
        Me.QssLabel4.Name = "QssLabel4"
        Me.QssLabel4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel4.Size = New System.Drawing.Size(81, 13)
        Me.QssLabel4.TabIndex = 299
        Me.QssLabel4.Text = "Sort Sequence:"
        Me.QssLabel4.WillDrawBorder = True
        '
        'qcmbSort
        '
        Me.qcmbSort.AssociateLabel = Nothing
        Me.qcmbSort.AssociateLabelAutoSize = False
        Me.qcmbSort.AssociateLabelHighlightOnFocus = False
        Me.qcmbSort.AssociateLabelPadding = 0
        Me.qcmbSort.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left_Top
        Me.qcmbSort.AssociateLabelText = Nothing
        Me.qcmbSort.BackColor = System.Drawing.Color.White
        Me.qcmbSort.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSort.Editable = True
        Me.qcmbSort.FormattingEnabled = True
        Me.qcmbSort.GrowOnGotFocus = False
        Me.qcmbSort.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.None
        Me.qcmbSort.HasAssociateLabel = False
        Me.qcmbSort.IsMasterFile = False
        Me.qcmbSort.Location = New System.Drawing.Point(193, 170)
        Me.qcmbSort.Name = "qcmbSort"
        Me.qcmbSort.Size = New System.Drawing.Size(259, 21)
        Me.qcmbSort.TabIndex = 2
        '
        'QssLabel1
        '
        Me.QssLabel1.AutoSize = True
        Me.QssLabel1.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel1.BorderWidth = 1.3!
        Me.QssLabel1.Location = New System.Drawing.Point(111, 247)
        Me.QssLabel1.Name = "QssLabel1"
        Me.QssLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel1.Size = New System.Drawing.Size(76, 13)
        Me.QssLabel1.TabIndex = 301
        Me.QssLabel1.Text = "Detail Options:"
        Me.QssLabel1.WillDrawBorder = True
        '
        'qcmbDetailOption
        '
        Me.qcmbDetailOption.AssociateLabel = Nothing
        Me.qcmbDetailOption.AssociateLabelAutoSize = False
        Me.qcmbDetailOption.AssociateLabelHighlightOnFocus = False
        Me.qcmbDetailOption.AssociateLabelPadding = 0
        Me.qcmbDetailOption.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left_Top
        Me.qcmbDetailOption.AssociateLabelText = Nothing
        Me.qcmbDetailOption.BackColor = System.Drawing.Color.White
        Me.qcmbDetailOption.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbDetailOption.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbDetailOption.Editable = True
        Me.qcmbDetailOption.FormattingEnabled = True
        Me.qcmbDetailOption.GrowOnGotFocus = False
        Me.qcmbDetailOption.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.None
        Me.qcmbDetailOption.HasAssociateLabel = False
        Me.qcmbDetailOption.IsMasterFile = False
        Me.qcmbDetailOption.Location = New System.Drawing.Point(193, 244)
        Me.qcmbDetailOption.Name = "qcmbDetailOption"
        Me.qcmbDetailOption.Size = New System.Drawing.Size(259, 21)
        Me.qcmbDetailOption.TabIndex = 4
        '
        'QssLabel3
        '
        Me.QssLabel3.AutoSize = True
        Me.QssLabel3.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel3.BorderWidth = 1.3!
        Me.QssLabel3.Location = New System.Drawing.Point(108, 210)
        Me.QssLabel3.Name = "QssLabel3"
        Me.QssLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel3.Size = New System.Drawing.Size(79, 13)
        Me.QssLabel3.TabIndex = 303
        Me.QssLabel3.Text = "Roll Up Option:"
        Me.QssLabel3.WillDrawBorder = True
        '
        'qcmbRollup
        '
        Me.qcmbRollup.AssociateLabel = Nothing
        Me.qcmbRollup.AssociateLabelAutoSize = False
        Me.qcmbRollup.AssociateLabelHighlightOnFocus = False
        Me.qcmbRollup.AssociateLabelPadding = 0
        Me.qcmbRollup.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left_Top
        Me.qcmbRollup.AssociateLabelText = Nothing
        Me.qcmbRollup.BackColor = System.Drawing.Color.White
        Me.qcmbRollup.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbRollup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbRollup.Editable = True
        Me.qcmbRollup.FormattingEnabled = True
        Me.qcmbRollup.GrowOnGotFocus = False
        Me.qcmbRollup.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.None
        Me.qcmbRollup.HasAssociateLabel = False
        Me.qcmbRollup.IsMasterFile = False
        Me.qcmbRollup.Location = New System.Drawing.Point(193, 207)
        Me.qcmbRollup.Name = "qcmbRollup"
        Me.qcmbRollup.Size = New System.Drawing.Size(45, 21)
        Me.qcmbRollup.TabIndex = 3
        '
        'QssLabel5
        '
        Me.QssLabel5.AutoSize = True
        Me.QssLabel5.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel5.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel5.BorderWidth = 1.3!
        Me.QssLabel5.Location = New System.Drawing.Point(106, 186)
        Me.QssLabel5.Name = "QssLabel5"
        Me.QssLabel5.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel5.Size = New System.Drawing.Size(70, 13)
        Me.QssLabel5.TabIndex = 304
        Me.QssLabel5.Text = "(County data)"
        Me.QssLabel5.WillDrawBorder = True
        '
        'ucXPI410
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.QssLabel5)
        Me.Controls.Add(Me.QssLabel3)
        Me.Controls.Add(Me.qcmbRollup)
        Me.Controls.Add(Me.QssLabel1)
        Me.Controls.Add(Me.qcmbDetailOption)
        Me.Controls.Add(Me.QssLabel4)
        Me.Controls.Add(Me.qcmbSort)
        Me.Controls.Add(Me.qtxtBxTitle)
        Me.Controls.Add(Me.qlblTitle)
        Me.Controls.Add(Me.QssLabel2)
        Me.Controls.Add(Me.txtPayrollID)
        Me.Name = "ucXPI410"
        Me.Size = New System.Drawing.Size(710, 387)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents qtxtBxTitle As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qlblTitle As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssLabel2 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents txtPayrollID As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents QssLabel4 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents qcmbSort As QSSSystem.GUI.Controls.QSSComboBox
    Friend WithEvents QssLabel1 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents qcmbDetailOption As QSSSystem.GUI.Controls.QSSComboBox
    Friend WithEvents QssLabel3 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents qcmbRollup As QSSSystem.GUI.Controls.QSSComboBox
    Friend WithEvents QssLabel5 As QSSSystem.GUI.Controls.QSSLabel

End Class
