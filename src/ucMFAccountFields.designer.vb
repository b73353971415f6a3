<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucMFAccountFields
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
        Me.QssLabel16 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qbttnField = New System.Windows.Forms.Button()
        Me.QssLabel18 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.QssLabel19 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.QssLabel24 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.QssLabel26 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.QssLabel27 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.QssLabel28 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.QssLabel29 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.QssLabel31 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.QssLabel32 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.QssLabel35 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.QssLabel36 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.QssLabel37 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.QssLabel38 = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qtxtRangeFrom12 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtRangeTo12 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtRangeFrom9 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtRangeTo9 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtRangeFrom6 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtRangeTo6 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtRangeFrom3 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtRangeTo3 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtRangeFrom5 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtRangeTo5 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtRangeFrom8 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtRangeTo8 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtRangeFrom11 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtRangeTo11 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtRangeFrom2 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtRangeTo2 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtRangeFrom10 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtRangeTo10 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtRangeFrom7 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtRangeTo7 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtRangeTo1 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtRangeFrom4 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtRangeTo4 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtRangeFrom1 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtField9 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtField12 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtField6 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtField3 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtField11 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtField8 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtField5 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtField2 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtField10 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtField7 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtField4 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtField1 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.SuspendLayout()
        '
        'QssLabel16
        '
        Me.QssLabel16.AutoSize = True
        Me.QssLabel16.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel16.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel16.BorderWidth = 1.3!
        Me.QssLabel16.Location = New System.Drawing.Point(123, 10)
        Me.QssLabel16.Name = "QssLabel16"
        Me.QssLabel16.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel16.Size = New System.Drawing.Size(67, 13)
        Me.QssLabel16.TabIndex = 325
        Me.QssLabel16.Text = "Select Fields"
        Me.QssLabel16.WillDrawBorder = True
        '
        'qbttnField
        '
        Me.qbttnField.Location = New System.Drawing.Point(91, 3)
        Me.qbttnField.Name = "qbttnField"
        Me.qbttnField.Size = New System.Drawing.Size(26, 26)
        Me.qbttnField.TabIndex = 275
        Me.qbttnField.UseVisualStyleBackColor = True
        '
        'QssLabel18
        '
        Me.QssLabel18.AutoSize = True
        Me.QssLabel18.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel18.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel18.BorderWidth = 1.3!
        Me.QssLabel18.Location = New System.Drawing.Point(7, 10)
        Me.QssLabel18.Name = "QssLabel18"
        Me.QssLabel18.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel18.Size = New System.Drawing.Size(66, 13)
        Me.QssLabel18.TabIndex = 324
        Me.QssLabel18.Text = "Field/Range"
        Me.QssLabel18.WillDrawBorder = True
        '
        'QssLabel19
        '
        Me.QssLabel19.AutoSize = True
        Me.QssLabel19.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel19.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel19.BorderWidth = 1.3!
        Me.QssLabel19.Location = New System.Drawing.Point(514, 120)
        Me.QssLabel19.Name = "QssLabel19"
        Me.QssLabel19.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel19.Size = New System.Drawing.Size(12, 13)
        Me.QssLabel19.TabIndex = 323
        Me.QssLabel19.Text = "/"
        Me.QssLabel19.WillDrawBorder = True
        '
        'QssLabel24
        '
        Me.QssLabel24.AutoSize = True
        Me.QssLabel24.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel24.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel24.BorderWidth = 1.3!
        Me.QssLabel24.Location = New System.Drawing.Point(514, 94)
        Me.QssLabel24.Name = "QssLabel24"
        Me.QssLabel24.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel24.Size = New System.Drawing.Size(12, 13)
        Me.QssLabel24.TabIndex = 322
        Me.QssLabel24.Text = "/"
        Me.QssLabel24.WillDrawBorder = True
        '
        'QssLabel26
        '
        Me.QssLabel26.AutoSize = True
        Me.QssLabel26.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel26.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel26.BorderWidth = 1.3!
        Me.QssLabel26.Location = New System.Drawing.Point(514, 68)
        Me.QssLabel26.Name = "QssLabel26"
        Me.QssLabel26.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel26.Size = New System.Drawing.Size(12, 13)
        Me.QssLabel26.TabIndex = 321
        Me.QssLabel26.Text = "/"
        Me.QssLabel26.WillDrawBorder = True
        '
        'QssLabel27
        '
        Me.QssLabel27.AutoSize = True
        Me.QssLabel27.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel27.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel27.BorderWidth = 1.3!
        Me.QssLabel27.Location = New System.Drawing.Point(514, 42)
        Me.QssLabel27.Name = "QssLabel27"
        Me.QssLabel27.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel27.Size = New System.Drawing.Size(12, 13)
        Me.QssLabel27.TabIndex = 286
        Me.QssLabel27.Text = "/"
        Me.QssLabel27.WillDrawBorder = True
        '
        'QssLabel28
        '
        Me.QssLabel28.AutoSize = True
        Me.QssLabel28.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel28.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel28.BorderWidth = 1.3!
        Me.QssLabel28.Location = New System.Drawing.Point(313, 120)
        Me.QssLabel28.Name = "QssLabel28"
        Me.QssLabel28.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel28.Size = New System.Drawing.Size(12, 13)
        Me.QssLabel28.TabIndex = 320
        Me.QssLabel28.Text = "/"
        Me.QssLabel28.WillDrawBorder = True
        '
        'QssLabel29
        '
        Me.QssLabel29.AutoSize = True
        Me.QssLabel29.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel29.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel29.BorderWidth = 1.3!
        Me.QssLabel29.Location = New System.Drawing.Point(313, 94)
        Me.QssLabel29.Name = "QssLabel29"
        Me.QssLabel29.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel29.Size = New System.Drawing.Size(12, 13)
        Me.QssLabel29.TabIndex = 319
        Me.QssLabel29.Text = "/"
        Me.QssLabel29.WillDrawBorder = True
        '
        'QssLabel31
        '
        Me.QssLabel31.AutoSize = True
        Me.QssLabel31.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel31.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel31.BorderWidth = 1.3!
        Me.QssLabel31.Location = New System.Drawing.Point(313, 68)
        Me.QssLabel31.Name = "QssLabel31"
        Me.QssLabel31.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel31.Size = New System.Drawing.Size(12, 13)
        Me.QssLabel31.TabIndex = 318
        Me.QssLabel31.Text = "/"
        Me.QssLabel31.WillDrawBorder = True
        '
        'QssLabel32
        '
        Me.QssLabel32.AutoSize = True
        Me.QssLabel32.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel32.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel32.BorderWidth = 1.3!
        Me.QssLabel32.Location = New System.Drawing.Point(313, 42)
        Me.QssLabel32.Name = "QssLabel32"
        Me.QssLabel32.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel32.Size = New System.Drawing.Size(12, 13)
        Me.QssLabel32.TabIndex = 282
        Me.QssLabel32.Text = "/"
        Me.QssLabel32.WillDrawBorder = True
        '
        'QssLabel35
        '
        Me.QssLabel35.AutoSize = True
        Me.QssLabel35.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel35.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel35.BorderWidth = 1.3!
        Me.QssLabel35.Location = New System.Drawing.Point(110, 120)
        Me.QssLabel35.Name = "QssLabel35"
        Me.QssLabel35.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel35.Size = New System.Drawing.Size(12, 13)
        Me.QssLabel35.TabIndex = 317
        Me.QssLabel35.Text = "/"
        Me.QssLabel35.WillDrawBorder = True
        '
        'QssLabel36
        '
        Me.QssLabel36.AutoSize = True
        Me.QssLabel36.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel36.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel36.BorderWidth = 1.3!
        Me.QssLabel36.Location = New System.Drawing.Point(110, 94)
        Me.QssLabel36.Name = "QssLabel36"
        Me.QssLabel36.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel36.Size = New System.Drawing.Size(12, 13)
        Me.QssLabel36.TabIndex = 316
        Me.QssLabel36.Text = "/"
        Me.QssLabel36.WillDrawBorder = True
        '
        'QssLabel37
        '
        Me.QssLabel37.AutoSize = True
        Me.QssLabel37.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel37.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel37.BorderWidth = 1.3!
        Me.QssLabel37.Location = New System.Drawing.Point(110, 68)
        Me.QssLabel37.Name = "QssLabel37"
        Me.QssLabel37.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel37.Size = New System.Drawing.Size(12, 13)
        Me.QssLabel37.TabIndex = 315
        Me.QssLabel37.Text = "/"
        Me.QssLabel37.WillDrawBorder = True
        '
        'QssLabel38
        '
        Me.QssLabel38.AutoSize = True
        Me.QssLabel38.BorderColor = System.Drawing.Color.Blue
        Me.QssLabel38.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.QssLabel38.BorderWidth = 1.3!
        Me.QssLabel38.Location = New System.Drawing.Point(110, 42)
        Me.QssLabel38.Name = "QssLabel38"
        Me.QssLabel38.OnFocusForeColor = System.Drawing.Color.Blue
        Me.QssLabel38.Size = New System.Drawing.Size(12, 13)
        Me.QssLabel38.TabIndex = 278
        Me.QssLabel38.Text = "/"
        Me.QssLabel38.WillDrawBorder = True
        '
        'qtxtRangeFrom12
        '
        Me.qtxtRangeFrom12.AllowNegativeNumbers = False
        Me.qtxtRangeFrom12.AssociateLabel = Nothing
        Me.qtxtRangeFrom12.AssociateLabelAutoSize = False
        Me.qtxtRangeFrom12.AssociateLabelHighlightOnFocus = False
        Me.qtxtRangeFrom12.AssociateLabelPadding = 0
        Me.qtxtRangeFrom12.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftOfComponent
        Me.qtxtRangeFrom12.AssociateLabelText = Nothing
        Me.qtxtRangeFrom12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRangeFrom12.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRangeFrom12.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRangeFrom12.ChangeBackColorOnFocus = True
        Me.qtxtRangeFrom12.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.MultiLingual
        Me.qtxtRangeFrom12.Editable = True
        Me.qtxtRangeFrom12.EnforceLowerCase = False
        Me.qtxtRangeFrom12.EnforceNormalCase = False
        Me.qtxtRangeFrom12.EnforceUpperCase = False
        Me.qtxtRangeFrom12.HasAssociateLabel = False
        Me.qtxtRangeFrom12.Location = New System.Drawing.Point(447, 117)
        Me.qtxtRangeFrom12.MaxLength = 0
        Me.qtxtRangeFrom12.MoneyPrecision = 2
        Me.qtxtRangeFrom12.Name = "qtxtRangeFrom12"
        Me.qtxtRangeFrom12.Size = New System.Drawing.Size(61, 20)
        Me.qtxtRangeFrom12.TabIndex = 313
        '
        'qtxtRangeTo12
        '
        Me.qtxtRangeTo12.AllowNegativeNumbers = False
        Me.qtxtRangeTo12.AssociateLabel = Nothing
        Me.qtxtRangeTo12.AssociateLabelAutoSize = False
        Me.qtxtRangeTo12.AssociateLabelHighlightOnFocus = False
        Me.qtxtRangeTo12.AssociateLabelPadding = 0
        Me.qtxtRangeTo12.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftOfComponent
        Me.qtxtRangeTo12.AssociateLabelText = Nothing
        Me.qtxtRangeTo12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRangeTo12.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRangeTo12.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRangeTo12.ChangeBackColorOnFocus = True
        Me.qtxtRangeTo12.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.MultiLingual
        Me.qtxtRangeTo12.Editable = True
        Me.qtxtRangeTo12.EnforceLowerCase = False
        Me.qtxtRangeTo12.EnforceNormalCase = False
        Me.qtxtRangeTo12.EnforceUpperCase = False
        Me.qtxtRangeTo12.HasAssociateLabel = False
        Me.qtxtRangeTo12.Location = New System.Drawing.Point(532, 117)
        Me.qtxtRangeTo12.MaxLength = 0
        Me.qtxtRangeTo12.MoneyPrecision = 2
        Me.qtxtRangeTo12.Name = "qtxtRangeTo12"
        Me.qtxtRangeTo12.Size = New System.Drawing.Size(61, 20)
        Me.qtxtRangeTo12.TabIndex = 314
        '
        'qtxtRangeFrom9
        '
        Me.qtxtRangeFrom9.AllowNegativeNumbers = False
        Me.qtxtRangeFrom9.AssociateLabel = Nothing
        Me.qtxtRangeFrom9.AssociateLabelAutoSize = False
        Me.qtxtRangeFrom9.AssociateLabelHighlightOnFocus = False
        Me.qtxtRangeFrom9.AssociateLabelPadding = 0
        Me.qtxtRangeFrom9.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftOfComponent
        Me.qtxtRangeFrom9.AssociateLabelText = Nothing
        Me.qtxtRangeFrom9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRangeFrom9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRangeFrom9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRangeFrom9.ChangeBackColorOnFocus = True
        Me.qtxtRangeFrom9.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.MultiLingual
        Me.qtxtRangeFrom9.Editable = True
        Me.qtxtRangeFrom9.EnforceLowerCase = False
        Me.qtxtRangeFrom9.EnforceNormalCase = False
        Me.qtxtRangeFrom9.EnforceUpperCase = False
        Me.qtxtRangeFrom9.HasAssociateLabel = False
        Me.qtxtRangeFrom9.Location = New System.Drawing.Point(447, 91)
        Me.qtxtRangeFrom9.MaxLength = 0
        Me.qtxtRangeFrom9.MoneyPrecision = 2
        Me.qtxtRangeFrom9.Name = "qtxtRangeFrom9"
        Me.qtxtRangeFrom9.Size = New System.Drawing.Size(61, 20)
        Me.qtxtRangeFrom9.TabIndex = 304
        '
        'qtxtRangeTo9
        '
        Me.qtxtRangeTo9.AllowNegativeNumbers = False
        Me.qtxtRangeTo9.AssociateLabel = Nothing
        Me.qtxtRangeTo9.AssociateLabelAutoSize = False
        Me.qtxtRangeTo9.AssociateLabelHighlightOnFocus = False
        Me.qtxtRangeTo9.AssociateLabelPadding = 0
        Me.qtxtRangeTo9.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftOfComponent
        Me.qtxtRangeTo9.AssociateLabelText = Nothing
        Me.qtxtRangeTo9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRangeTo9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRangeTo9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRangeTo9.ChangeBackColorOnFocus = True
        Me.qtxtRangeTo9.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.MultiLingual
        Me.qtxtRangeTo9.Editable = True
        Me.qtxtRangeTo9.EnforceLowerCase = False
        Me.qtxtRangeTo9.EnforceNormalCase = False
        Me.qtxtRangeTo9.EnforceUpperCase = False
        Me.qtxtRangeTo9.HasAssociateLabel = False
        Me.qtxtRangeTo9.Location = New System.Drawing.Point(532, 91)
        Me.qtxtRangeTo9.MaxLength = 0
        Me.qtxtRangeTo9.MoneyPrecision = 2
        Me.qtxtRangeTo9.Name = "qtxtRangeTo9"
        Me.qtxtRangeTo9.Size = New System.Drawing.Size(61, 20)
        Me.qtxtRangeTo9.TabIndex = 305
        '
        'qtxtRangeFrom6
        '
        Me.qtxtRangeFrom6.AllowNegativeNumbers = False
        Me.qtxtRangeFrom6.AssociateLabel = Nothing
        Me.qtxtRangeFrom6.AssociateLabelAutoSize = False
        Me.qtxtRangeFrom6.AssociateLabelHighlightOnFocus = False
        Me.qtxtRangeFrom6.AssociateLabelPadding = 0
        Me.qtxtRangeFrom6.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftOfComponent
        Me.qtxtRangeFrom6.AssociateLabelText = Nothing
        Me.qtxtRangeFrom6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRangeFrom6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRangeFrom6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRangeFrom6.ChangeBackColorOnFocus = True
        Me.qtxtRangeFrom6.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.MultiLingual
        Me.qtxtRangeFrom6.Editable = True
        Me.qtxtRangeFrom6.EnforceLowerCase = False
        Me.qtxtRangeFrom6.EnforceNormalCase = False
        Me.qtxtRangeFrom6.EnforceUpperCase = False
        Me.qtxtRangeFrom6.HasAssociateLabel = False
        Me.qtxtRangeFrom6.Location = New System.Drawing.Point(447, 65)
        Me.qtxtRangeFrom6.MaxLength = 0
        Me.qtxtRangeFrom6.MoneyPrecision = 2
        Me.qtxtRangeFrom6.Name = "qtxtRangeFrom6"
        Me.qtxtRangeFrom6.Size = New System.Drawing.Size(61, 20)
        Me.qtxtRangeFrom6.TabIndex = 295
        '
        'qtxtRangeTo6
        '
        Me.qtxtRangeTo6.AllowNegativeNumbers = False
        Me.qtxtRangeTo6.AssociateLabel = Nothing
        Me.qtxtRangeTo6.AssociateLabelAutoSize = False
        Me.qtxtRangeTo6.AssociateLabelHighlightOnFocus = False
        Me.qtxtRangeTo6.AssociateLabelPadding = 0
        Me.qtxtRangeTo6.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftOfComponent
        Me.qtxtRangeTo6.AssociateLabelText = Nothing
        Me.qtxtRangeTo6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRangeTo6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRangeTo6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRangeTo6.ChangeBackColorOnFocus = True
        Me.qtxtRangeTo6.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.MultiLingual
        Me.qtxtRangeTo6.Editable = True
        Me.qtxtRangeTo6.EnforceLowerCase = False
        Me.qtxtRangeTo6.EnforceNormalCase = False
        Me.qtxtRangeTo6.EnforceUpperCase = False
        Me.qtxtRangeTo6.HasAssociateLabel = False
        Me.qtxtRangeTo6.Location = New System.Drawing.Point(532, 65)
        Me.qtxtRangeTo6.MaxLength = 0
        Me.qtxtRangeTo6.MoneyPrecision = 2
        Me.qtxtRangeTo6.Name = "qtxtRangeTo6"
        Me.qtxtRangeTo6.Size = New System.Drawing.Size(61, 20)
        Me.qtxtRangeTo6.TabIndex = 296
        '
        'qtxtRangeFrom3
        '
        Me.qtxtRangeFrom3.AllowNegativeNumbers = False
        Me.qtxtRangeFrom3.AssociateLabel = Nothing
        Me.qtxtRangeFrom3.AssociateLabelAutoSize = False
        Me.qtxtRangeFrom3.AssociateLabelHighlightOnFocus = False
        Me.qtxtRangeFrom3.AssociateLabelPadding = 0
        Me.qtxtRangeFrom3.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftOfComponent
        Me.qtxtRangeFrom3.AssociateLabelText = Nothing
        Me.qtxtRangeFrom3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRangeFrom3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRangeFrom3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRangeFrom3.ChangeBackColorOnFocus = True
        Me.qtxtRangeFrom3.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.MultiLingual
        Me.qtxtRangeFrom3.Editable = True
        Me.qtxtRangeFrom3.EnforceLowerCase = False
        Me.qtxtRangeFrom3.EnforceNormalCase = False
        Me.qtxtRangeFrom3.EnforceUpperCase = False
        Me.qtxtRangeFrom3.HasAssociateLabel = False
        Me.qtxtRangeFrom3.Location = New System.Drawing.Point(447, 39)
        Me.qtxtRangeFrom3.MaxLength = 0
        Me.qtxtRangeFrom3.MoneyPrecision = 2
        Me.qtxtRangeFrom3.Name = "qtxtRangeFrom3"
        Me.qtxtRangeFrom3.Size = New System.Drawing.Size(61, 20)
        Me.qtxtRangeFrom3.TabIndex = 285
        '
        'qtxtRangeTo3
        '
        Me.qtxtRangeTo3.AllowNegativeNumbers = False
        Me.qtxtRangeTo3.AssociateLabel = Nothing
        Me.qtxtRangeTo3.AssociateLabelAutoSize = False
        Me.qtxtRangeTo3.AssociateLabelHighlightOnFocus = False
        Me.qtxtRangeTo3.AssociateLabelPadding = 0
        Me.qtxtRangeTo3.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftOfComponent
        Me.qtxtRangeTo3.AssociateLabelText = Nothing
        Me.qtxtRangeTo3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRangeTo3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRangeTo3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRangeTo3.ChangeBackColorOnFocus = True
        Me.qtxtRangeTo3.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.MultiLingual
        Me.qtxtRangeTo3.Editable = True
        Me.qtxtRangeTo3.EnforceLowerCase = False
        Me.qtxtRangeTo3.EnforceNormalCase = False
        Me.qtxtRangeTo3.EnforceUpperCase = False
        Me.qtxtRangeTo3.HasAssociateLabel = False
        Me.qtxtRangeTo3.Location = New System.Drawing.Point(532, 39)
        Me.qtxtRangeTo3.MaxLength = 0
        Me.qtxtRangeTo3.MoneyPrecision = 2
        Me.qtxtRangeTo3.Name = "qtxtRangeTo3"
        Me.qtxtRangeTo3.Size = New System.Drawing.Size(61, 20)
        Me.qtxtRangeTo3.TabIndex = 287
        '
        'qtxtRangeFrom5
        '
        Me.qtxtRangeFrom5.AllowNegativeNumbers = False
        Me.qtxtRangeFrom5.AssociateLabel = Nothing
        Me.qtxtRangeFrom5.AssociateLabelAutoSize = False
        Me.qtxtRangeFrom5.AssociateLabelHighlightOnFocus = False
        Me.qtxtRangeFrom5.AssociateLabelPadding = 0
        Me.qtxtRangeFrom5.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftOfComponent
        Me.qtxtRangeFrom5.AssociateLabelText = Nothing
        Me.qtxtRangeFrom5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRangeFrom5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRangeFrom5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRangeFrom5.ChangeBackColorOnFocus = True
        Me.qtxtRangeFrom5.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.MultiLingual
        Me.qtxtRangeFrom5.Editable = True
        Me.qtxtRangeFrom5.EnforceLowerCase = False
        Me.qtxtRangeFrom5.EnforceNormalCase = False
        Me.qtxtRangeFrom5.EnforceUpperCase = False
        Me.qtxtRangeFrom5.HasAssociateLabel = False
        Me.qtxtRangeFrom5.Location = New System.Drawing.Point(246, 65)
        Me.qtxtRangeFrom5.MaxLength = 0
        Me.qtxtRangeFrom5.MoneyPrecision = 2
        Me.qtxtRangeFrom5.Name = "qtxtRangeFrom5"
        Me.qtxtRangeFrom5.Size = New System.Drawing.Size(61, 20)
        Me.qtxtRangeFrom5.TabIndex = 292
        '
        'qtxtRangeTo5
        '
        Me.qtxtRangeTo5.AllowNegativeNumbers = False
        Me.qtxtRangeTo5.AssociateLabel = Nothing
        Me.qtxtRangeTo5.AssociateLabelAutoSize = False
        Me.qtxtRangeTo5.AssociateLabelHighlightOnFocus = False
        Me.qtxtRangeTo5.AssociateLabelPadding = 0
        Me.qtxtRangeTo5.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftOfComponent
        Me.qtxtRangeTo5.AssociateLabelText = Nothing
        Me.qtxtRangeTo5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRangeTo5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRangeTo5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRangeTo5.ChangeBackColorOnFocus = True
        Me.qtxtRangeTo5.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.MultiLingual
        Me.qtxtRangeTo5.Editable = True
        Me.qtxtRangeTo5.EnforceLowerCase = False
        Me.qtxtRangeTo5.EnforceNormalCase = False
        Me.qtxtRangeTo5.EnforceUpperCase = False
        Me.qtxtRangeTo5.HasAssociateLabel = False
        Me.qtxtRangeTo5.Location = New System.Drawing.Point(331, 65)
        Me.qtxtRangeTo5.MaxLength = 0
        Me.qtxtRangeTo5.MoneyPrecision = 2
        Me.qtxtRangeTo5.Name = "qtxtRangeTo5"
        Me.qtxtRangeTo5.Size = New System.Drawing.Size(61, 20)
        Me.qtxtRangeTo5.TabIndex = 293
        '
        'qtxtRangeFrom8
        '
        Me.qtxtRangeFrom8.AllowNegativeNumbers = False
        Me.qtxtRangeFrom8.AssociateLabel = Nothing
        Me.qtxtRangeFrom8.AssociateLabelAutoSize = False
        Me.qtxtRangeFrom8.AssociateLabelHighlightOnFocus = False
        Me.qtxtRangeFrom8.AssociateLabelPadding = 0
        Me.qtxtRangeFrom8.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftOfComponent
        Me.qtxtRangeFrom8.AssociateLabelText = Nothing
        Me.qtxtRangeFrom8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRangeFrom8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRangeFrom8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRangeFrom8.ChangeBackColorOnFocus = True
        Me.qtxtRangeFrom8.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.MultiLingual
        Me.qtxtRangeFrom8.Editable = True
        Me.qtxtRangeFrom8.EnforceLowerCase = False
        Me.qtxtRangeFrom8.EnforceNormalCase = False
        Me.qtxtRangeFrom8.EnforceUpperCase = False
        Me.qtxtRangeFrom8.HasAssociateLabel = False
        Me.qtxtRangeFrom8.Location = New System.Drawing.Point(246, 91)
        Me.qtxtRangeFrom8.MaxLength = 0
        Me.qtxtRangeFrom8.MoneyPrecision = 2
        Me.qtxtRangeFrom8.Name = "qtxtRangeFrom8"
        Me.qtxtRangeFrom8.Size = New System.Drawing.Size(61, 20)
        Me.qtxtRangeFrom8.TabIndex = 301
        '
        'qtxtRangeTo8
        '
        Me.qtxtRangeTo8.AllowNegativeNumbers = False
        Me.qtxtRangeTo8.AssociateLabel = Nothing
        Me.qtxtRangeTo8.AssociateLabelAutoSize = False
        Me.qtxtRangeTo8.AssociateLabelHighlightOnFocus = False
        Me.qtxtRangeTo8.AssociateLabelPadding = 0
        Me.qtxtRangeTo8.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftOfComponent
        Me.qtxtRangeTo8.AssociateLabelText = Nothing
        Me.qtxtRangeTo8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRangeTo8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRangeTo8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRangeTo8.ChangeBackColorOnFocus = True
        Me.qtxtRangeTo8.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.MultiLingual
        Me.qtxtRangeTo8.Editable = True
        Me.qtxtRangeTo8.EnforceLowerCase = False
        Me.qtxtRangeTo8.EnforceNormalCase = False
        Me.qtxtRangeTo8.EnforceUpperCase = False
        Me.qtxtRangeTo8.HasAssociateLabel = False
        Me.qtxtRangeTo8.Location = New System.Drawing.Point(331, 91)
        Me.qtxtRangeTo8.MaxLength = 0
        Me.qtxtRangeTo8.MoneyPrecision = 2
        Me.qtxtRangeTo8.Name = "qtxtRangeTo8"
        Me.qtxtRangeTo8.Size = New System.Drawing.Size(61, 20)
        Me.qtxtRangeTo8.TabIndex = 302
        '
        'qtxtRangeFrom11
        '
        Me.qtxtRangeFrom11.AllowNegativeNumbers = False
        Me.qtxtRangeFrom11.AssociateLabel = Nothing
        Me.qtxtRangeFrom11.AssociateLabelAutoSize = False
        Me.qtxtRangeFrom11.AssociateLabelHighlightOnFocus = False
        Me.qtxtRangeFrom11.AssociateLabelPadding = 0
        Me.qtxtRangeFrom11.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftOfComponent
        Me.qtxtRangeFrom11.AssociateLabelText = Nothing
        Me.qtxtRangeFrom11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRangeFrom11.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRangeFrom11.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRangeFrom11.ChangeBackColorOnFocus = True
        Me.qtxtRangeFrom11.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.MultiLingual
        Me.qtxtRangeFrom11.Editable = True
        Me.qtxtRangeFrom11.EnforceLowerCase = False
        Me.qtxtRangeFrom11.EnforceNormalCase = False
        Me.qtxtRangeFrom11.EnforceUpperCase = False
        Me.qtxtRangeFrom11.HasAssociateLabel = False
        Me.qtxtRangeFrom11.Location = New System.Drawing.Point(246, 117)
        Me.qtxtRangeFrom11.MaxLength = 0
        Me.qtxtRangeFrom11.MoneyPrecision = 2
        Me.qtxtRangeFrom11.Name = "qtxtRangeFrom11"
        Me.qtxtRangeFrom11.Size = New System.Drawing.Size(61, 20)
        Me.qtxtRangeFrom11.TabIndex = 310
        '
        'qtxtRangeTo11
        '
        Me.qtxtRangeTo11.AllowNegativeNumbers = False
        Me.qtxtRangeTo11.AssociateLabel = Nothing
        Me.qtxtRangeTo11.AssociateLabelAutoSize = False
        Me.qtxtRangeTo11.AssociateLabelHighlightOnFocus = False
        Me.qtxtRangeTo11.AssociateLabelPadding = 0
        Me.qtxtRangeTo11.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftOfComponent
        Me.qtxtRangeTo11.AssociateLabelText = Nothing
        Me.qtxtRangeTo11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRangeTo11.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRangeTo11.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRangeTo11.ChangeBackColorOnFocus = True
        Me.qtxtRangeTo11.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.MultiLingual
        Me.qtxtRangeTo11.Editable = True
        Me.qtxtRangeTo11.EnforceLowerCase = False
        Me.qtxtRangeTo11.EnforceNormalCase = False
        Me.qtxtRangeTo11.EnforceUpperCase = False
        Me.qtxtRangeTo11.HasAssociateLabel = False
        Me.qtxtRangeTo11.Location = New System.Drawing.Point(331, 117)
        Me.qtxtRangeTo11.MaxLength = 0
        Me.qtxtRangeTo11.MoneyPrecision = 2
        Me.qtxtRangeTo11.Name = "qtxtRangeTo11"
        Me.qtxtRangeTo11.Size = New System.Drawing.Size(61, 20)
        Me.qtxtRangeTo11.TabIndex = 311
        '
        'qtxtRangeFrom2
        '
        Me.qtxtRangeFrom2.AllowNegativeNumbers = False
        Me.qtxtRangeFrom2.AssociateLabel = Nothing
        Me.qtxtRangeFrom2.AssociateLabelAutoSize = False
        Me.qtxtRangeFrom2.AssociateLabelHighlightOnFocus = False
        Me.qtxtRangeFrom2.AssociateLabelPadding = 0
        Me.qtxtRangeFrom2.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftOfComponent
        Me.qtxtRangeFrom2.AssociateLabelText = Nothing
        Me.qtxtRangeFrom2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRangeFrom2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRangeFrom2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRangeFrom2.ChangeBackColorOnFocus = True
        Me.qtxtRangeFrom2.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.MultiLingual
        Me.qtxtRangeFrom2.Editable = True
        Me.qtxtRangeFrom2.EnforceLowerCase = False
        Me.qtxtRangeFrom2.EnforceNormalCase = False
        Me.qtxtRangeFrom2.EnforceUpperCase = False
        Me.qtxtRangeFrom2.HasAssociateLabel = False
        Me.qtxtRangeFrom2.Location = New System.Drawing.Point(246, 39)
        Me.qtxtRangeFrom2.MaxLength = 0
        Me.qtxtRangeFrom2.MoneyPrecision = 2
        Me.qtxtRangeFrom2.Name = "qtxtRangeFrom2"
        Me.qtxtRangeFrom2.Size = New System.Drawing.Size(61, 20)
        Me.qtxtRangeFrom2.TabIndex = 281
        '
        'qtxtRangeTo2
        '
        Me.qtxtRangeTo2.AllowNegativeNumbers = False
        Me.qtxtRangeTo2.AssociateLabel = Nothing
        Me.qtxtRangeTo2.AssociateLabelAutoSize = False
        Me.qtxtRangeTo2.AssociateLabelHighlightOnFocus = False
        Me.qtxtRangeTo2.AssociateLabelPadding = 0
        Me.qtxtRangeTo2.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftOfComponent
        Me.qtxtRangeTo2.AssociateLabelText = Nothing
        Me.qtxtRangeTo2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRangeTo2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRangeTo2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRangeTo2.ChangeBackColorOnFocus = True
        Me.qtxtRangeTo2.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.MultiLingual
        Me.qtxtRangeTo2.Editable = True
        Me.qtxtRangeTo2.EnforceLowerCase = False
        Me.qtxtRangeTo2.EnforceNormalCase = False
        Me.qtxtRangeTo2.EnforceUpperCase = False
        Me.qtxtRangeTo2.HasAssociateLabel = False
        Me.qtxtRangeTo2.Location = New System.Drawing.Point(331, 39)
        Me.qtxtRangeTo2.MaxLength = 0
        Me.qtxtRangeTo2.MoneyPrecision = 2
        Me.qtxtRangeTo2.Name = "qtxtRangeTo2"
        Me.qtxtRangeTo2.Size = New System.Drawing.Size(61, 20)
        Me.qtxtRangeTo2.TabIndex = 283
        '
        'qtxtRangeFrom10
        '
        Me.qtxtRangeFrom10.AllowNegativeNumbers = False
        Me.qtxtRangeFrom10.AssociateLabel = Nothing
        Me.qtxtRangeFrom10.AssociateLabelAutoSize = False
        Me.qtxtRangeFrom10.AssociateLabelHighlightOnFocus = False
        Me.qtxtRangeFrom10.AssociateLabelPadding = 0
        Me.qtxtRangeFrom10.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftOfComponent
        Me.qtxtRangeFrom10.AssociateLabelText = Nothing
        Me.qtxtRangeFrom10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRangeFrom10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRangeFrom10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRangeFrom10.ChangeBackColorOnFocus = True
        Me.qtxtRangeFrom10.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.MultiLingual
        Me.qtxtRangeFrom10.Editable = True
        Me.qtxtRangeFrom10.EnforceLowerCase = False
        Me.qtxtRangeFrom10.EnforceNormalCase = False
        Me.qtxtRangeFrom10.EnforceUpperCase = False
        Me.qtxtRangeFrom10.HasAssociateLabel = False
        Me.qtxtRangeFrom10.Location = New System.Drawing.Point(46, 117)
        Me.qtxtRangeFrom10.MaxLength = 0
        Me.qtxtRangeFrom10.MoneyPrecision = 2
        Me.qtxtRangeFrom10.Name = "qtxtRangeFrom10"
        Me.qtxtRangeFrom10.Size = New System.Drawing.Size(61, 20)
        Me.qtxtRangeFrom10.TabIndex = 307
        '
        'qtxtRangeTo10
        '
        Me.qtxtRangeTo10.AllowNegativeNumbers = False
        Me.qtxtRangeTo10.AssociateLabel = Nothing
        Me.qtxtRangeTo10.AssociateLabelAutoSize = False
        Me.qtxtRangeTo10.AssociateLabelHighlightOnFocus = False
        Me.qtxtRangeTo10.AssociateLabelPadding = 0
        Me.qtxtRangeTo10.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftOfComponent
        Me.qtxtRangeTo10.AssociateLabelText = Nothing
        Me.qtxtRangeTo10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRangeTo10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRangeTo10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRangeTo10.ChangeBackColorOnFocus = True
        Me.qtxtRangeTo10.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.MultiLingual
        Me.qtxtRangeTo10.Editable = True
        Me.qtxtRangeTo10.EnforceLowerCase = False
        Me.qtxtRangeTo10.EnforceNormalCase = False
        Me.qtxtRangeTo10.EnforceUpperCase = False
        Me.qtxtRangeTo10.HasAssociateLabel = False
        Me.qtxtRangeTo10.Location = New System.Drawing.Point(128, 117)
        Me.qtxtRangeTo10.MaxLength = 0
        Me.qtxtRangeTo10.MoneyPrecision = 2
        Me.qtxtRangeTo10.Name = "qtxtRangeTo10"
        Me.qtxtRangeTo10.Size = New System.Drawing.Size(61, 20)
        Me.qtxtRangeTo10.TabIndex = 308
        '
        'qtxtRangeFrom7
        '
        Me.qtxtRangeFrom7.AllowNegativeNumbers = False
        Me.qtxtRangeFrom7.AssociateLabel = Nothing
        Me.qtxtRangeFrom7.AssociateLabelAutoSize = False
        Me.qtxtRangeFrom7.AssociateLabelHighlightOnFocus = False
        Me.qtxtRangeFrom7.AssociateLabelPadding = 0
        Me.qtxtRangeFrom7.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftOfComponent
        Me.qtxtRangeFrom7.AssociateLabelText = Nothing
        Me.qtxtRangeFrom7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRangeFrom7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRangeFrom7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRangeFrom7.ChangeBackColorOnFocus = True
        Me.qtxtRangeFrom7.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.MultiLingual
        Me.qtxtRangeFrom7.Editable = True
        Me.qtxtRangeFrom7.EnforceLowerCase = False
        Me.qtxtRangeFrom7.EnforceNormalCase = False
        Me.qtxtRangeFrom7.EnforceUpperCase = False
        Me.qtxtRangeFrom7.HasAssociateLabel = False
        Me.qtxtRangeFrom7.Location = New System.Drawing.Point(46, 91)
        Me.qtxtRangeFrom7.MaxLength = 0
        Me.qtxtRangeFrom7.MoneyPrecision = 2
        Me.qtxtRangeFrom7.Name = "qtxtRangeFrom7"
        Me.qtxtRangeFrom7.Size = New System.Drawing.Size(61, 20)
        Me.qtxtRangeFrom7.TabIndex = 298
        '
        'qtxtRangeTo7
        '
        Me.qtxtRangeTo7.AllowNegativeNumbers = False
        Me.qtxtRangeTo7.AssociateLabel = Nothing
        Me.qtxtRangeTo7.AssociateLabelAutoSize = False
        Me.qtxtRangeTo7.AssociateLabelHighlightOnFocus = False
        Me.qtxtRangeTo7.AssociateLabelPadding = 0
        Me.qtxtRangeTo7.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftOfComponent
        Me.qtxtRangeTo7.AssociateLabelText = Nothing
        Me.qtxtRangeTo7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRangeTo7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRangeTo7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRangeTo7.ChangeBackColorOnFocus = True
        Me.qtxtRangeTo7.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.MultiLingual
        Me.qtxtRangeTo7.Editable = True
        Me.qtxtRangeTo7.EnforceLowerCase = False
        Me.qtxtRangeTo7.EnforceNormalCase = False
        Me.qtxtRangeTo7.EnforceUpperCase = False
        Me.qtxtRangeTo7.HasAssociateLabel = False
        Me.qtxtRangeTo7.Location = New System.Drawing.Point(128, 91)
        Me.qtxtRangeTo7.MaxLength = 0
        Me.qtxtRangeTo7.MoneyPrecision = 2
        Me.qtxtRangeTo7.Name = "qtxtRangeTo7"
        Me.qtxtRangeTo7.Size = New System.Drawing.Size(61, 20)
        Me.qtxtRangeTo7.TabIndex = 299
        '
        'qtxtRangeTo1
        '
        Me.qtxtRangeTo1.AllowNegativeNumbers = False
        Me.qtxtRangeTo1.AssociateLabel = Nothing
        Me.qtxtRangeTo1.AssociateLabelAutoSize = False
        Me.qtxtRangeTo1.AssociateLabelHighlightOnFocus = False
        Me.qtxtRangeTo1.AssociateLabelPadding = 0
        Me.qtxtRangeTo1.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftOfComponent
        Me.qtxtRangeTo1.AssociateLabelText = Nothing
        Me.qtxtRangeTo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRangeTo1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRangeTo1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRangeTo1.ChangeBackColorOnFocus = True
        Me.qtxtRangeTo1.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.MultiLingual
        Me.qtxtRangeTo1.Editable = True
        Me.qtxtRangeTo1.EnforceLowerCase = False
        Me.qtxtRangeTo1.EnforceNormalCase = False
        Me.qtxtRangeTo1.EnforceUpperCase = False
        Me.qtxtRangeTo1.HasAssociateLabel = False
        Me.qtxtRangeTo1.Location = New System.Drawing.Point(128, 39)
        Me.qtxtRangeTo1.MaxLength = 0
        Me.qtxtRangeTo1.MoneyPrecision = 2
        Me.qtxtRangeTo1.Name = "qtxtRangeTo1"
        Me.qtxtRangeTo1.Size = New System.Drawing.Size(61, 20)
        Me.qtxtRangeTo1.TabIndex = 279
        '
        'qtxtRangeFrom4
        '
        Me.qtxtRangeFrom4.AllowNegativeNumbers = False
        Me.qtxtRangeFrom4.AssociateLabel = Nothing
        Me.qtxtRangeFrom4.AssociateLabelAutoSize = False
        Me.qtxtRangeFrom4.AssociateLabelHighlightOnFocus = False
        Me.qtxtRangeFrom4.AssociateLabelPadding = 0
        Me.qtxtRangeFrom4.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftOfComponent
        Me.qtxtRangeFrom4.AssociateLabelText = Nothing
        Me.qtxtRangeFrom4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRangeFrom4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRangeFrom4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRangeFrom4.ChangeBackColorOnFocus = True
        Me.qtxtRangeFrom4.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.MultiLingual
        Me.qtxtRangeFrom4.Editable = True
        Me.qtxtRangeFrom4.EnforceLowerCase = False
        Me.qtxtRangeFrom4.EnforceNormalCase = False
        Me.qtxtRangeFrom4.EnforceUpperCase = False
        Me.qtxtRangeFrom4.HasAssociateLabel = False
        Me.qtxtRangeFrom4.Location = New System.Drawing.Point(46, 65)
        Me.qtxtRangeFrom4.MaxLength = 0
        Me.qtxtRangeFrom4.MoneyPrecision = 2
        Me.qtxtRangeFrom4.Name = "qtxtRangeFrom4"
        Me.qtxtRangeFrom4.Size = New System.Drawing.Size(61, 20)
        Me.qtxtRangeFrom4.TabIndex = 289
        '
        'qtxtRangeTo4
        '
        Me.qtxtRangeTo4.AllowNegativeNumbers = False
        Me.qtxtRangeTo4.AssociateLabel = Nothing
        Me.qtxtRangeTo4.AssociateLabelAutoSize = False
        Me.qtxtRangeTo4.AssociateLabelHighlightOnFocus = False
        Me.qtxtRangeTo4.AssociateLabelPadding = 0
        Me.qtxtRangeTo4.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftOfComponent
        Me.qtxtRangeTo4.AssociateLabelText = Nothing
        Me.qtxtRangeTo4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRangeTo4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRangeTo4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRangeTo4.ChangeBackColorOnFocus = True
        Me.qtxtRangeTo4.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.MultiLingual
        Me.qtxtRangeTo4.Editable = True
        Me.qtxtRangeTo4.EnforceLowerCase = False
        Me.qtxtRangeTo4.EnforceNormalCase = False
        Me.qtxtRangeTo4.EnforceUpperCase = False
        Me.qtxtRangeTo4.HasAssociateLabel = False
        Me.qtxtRangeTo4.Location = New System.Drawing.Point(128, 65)
        Me.qtxtRangeTo4.MaxLength = 0
        Me.qtxtRangeTo4.MoneyPrecision = 2
        Me.qtxtRangeTo4.Name = "qtxtRangeTo4"
        Me.qtxtRangeTo4.Size = New System.Drawing.Size(61, 20)
        Me.qtxtRangeTo4.TabIndex = 290
        '
        'qtxtRangeFrom1
        '
        Me.qtxtRangeFrom1.AllowNegativeNumbers = False
        Me.qtxtRangeFrom1.AssociateLabel = Nothing
        Me.qtxtRangeFrom1.AssociateLabelAutoSize = False
        Me.qtxtRangeFrom1.AssociateLabelHighlightOnFocus = False
        Me.qtxtRangeFrom1.AssociateLabelPadding = 0
        Me.qtxtRangeFrom1.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftOfComponent
        Me.qtxtRangeFrom1.AssociateLabelText = Nothing
        Me.qtxtRangeFrom1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRangeFrom1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRangeFrom1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRangeFrom1.ChangeBackColorOnFocus = True
        Me.qtxtRangeFrom1.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.MultiLingual
        Me.qtxtRangeFrom1.Editable = True
        Me.qtxtRangeFrom1.EnforceLowerCase = False
        Me.qtxtRangeFrom1.EnforceNormalCase = False
        Me.qtxtRangeFrom1.EnforceUpperCase = False
        Me.qtxtRangeFrom1.HasAssociateLabel = False
        Me.qtxtRangeFrom1.Location = New System.Drawing.Point(46, 39)
        Me.qtxtRangeFrom1.MaxLength = 0
        Me.qtxtRangeFrom1.MoneyPrecision = 2
        Me.qtxtRangeFrom1.Name = "qtxtRangeFrom1"
        Me.qtxtRangeFrom1.Size = New System.Drawing.Size(61, 20)
        Me.qtxtRangeFrom1.TabIndex = 277
        '
        'qtxtField9
        '
        Me.qtxtField9.AllowNegativeNumbers = False
        Me.qtxtField9.AssociateLabel = Nothing
        Me.qtxtField9.AssociateLabelAutoSize = False
        Me.qtxtField9.AssociateLabelHighlightOnFocus = False
        Me.qtxtField9.AssociateLabelPadding = 0
        Me.qtxtField9.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftOfComponent
        Me.qtxtField9.AssociateLabelText = Nothing
        Me.qtxtField9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtField9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtField9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtField9.ChangeBackColorOnFocus = True
        Me.qtxtField9.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.UpperCaseAndNumbers
        Me.qtxtField9.Editable = True
        Me.qtxtField9.EnforceLowerCase = False
        Me.qtxtField9.EnforceNormalCase = False
        Me.qtxtField9.EnforceUpperCase = False
        Me.qtxtField9.HasAssociateLabel = False
        Me.qtxtField9.Location = New System.Drawing.Point(411, 91)
        Me.qtxtField9.MaxLength = 2
        Me.qtxtField9.MoneyPrecision = 2
        Me.qtxtField9.Name = "qtxtField9"
        Me.qtxtField9.Size = New System.Drawing.Size(30, 20)
        Me.qtxtField9.TabIndex = 303
        '
        'qtxtField12
        '
        Me.qtxtField12.AllowNegativeNumbers = False
        Me.qtxtField12.AssociateLabel = Nothing
        Me.qtxtField12.AssociateLabelAutoSize = False
        Me.qtxtField12.AssociateLabelHighlightOnFocus = False
        Me.qtxtField12.AssociateLabelPadding = 0
        Me.qtxtField12.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftOfComponent
        Me.qtxtField12.AssociateLabelText = Nothing
        Me.qtxtField12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtField12.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtField12.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtField12.ChangeBackColorOnFocus = True
        Me.qtxtField12.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.UpperCaseAndNumbers
        Me.qtxtField12.Editable = True
        Me.qtxtField12.EnforceLowerCase = False
        Me.qtxtField12.EnforceNormalCase = False
        Me.qtxtField12.EnforceUpperCase = False
        Me.qtxtField12.HasAssociateLabel = False
        Me.qtxtField12.Location = New System.Drawing.Point(411, 117)
        Me.qtxtField12.MaxLength = 2
        Me.qtxtField12.MoneyPrecision = 2
        Me.qtxtField12.Name = "qtxtField12"
        Me.qtxtField12.Size = New System.Drawing.Size(30, 20)
        Me.qtxtField12.TabIndex = 312
        '
        'qtxtField6
        '
        Me.qtxtField6.AllowNegativeNumbers = False
        Me.qtxtField6.AssociateLabel = Nothing
        Me.qtxtField6.AssociateLabelAutoSize = False
        Me.qtxtField6.AssociateLabelHighlightOnFocus = False
        Me.qtxtField6.AssociateLabelPadding = 0
        Me.qtxtField6.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftOfComponent
        Me.qtxtField6.AssociateLabelText = Nothing
        Me.qtxtField6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtField6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtField6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtField6.ChangeBackColorOnFocus = True
        Me.qtxtField6.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.UpperCaseAndNumbers
        Me.qtxtField6.Editable = True
        Me.qtxtField6.EnforceLowerCase = False
        Me.qtxtField6.EnforceNormalCase = False
        Me.qtxtField6.EnforceUpperCase = False
        Me.qtxtField6.HasAssociateLabel = False
        Me.qtxtField6.Location = New System.Drawing.Point(411, 65)
        Me.qtxtField6.MaxLength = 2
        Me.qtxtField6.MoneyPrecision = 2
        Me.qtxtField6.Name = "qtxtField6"
        Me.qtxtField6.Size = New System.Drawing.Size(30, 20)
        Me.qtxtField6.TabIndex = 294
        '
        'qtxtField3
        '
        Me.qtxtField3.AllowNegativeNumbers = False
        Me.qtxtField3.AssociateLabel = Nothing
        Me.qtxtField3.AssociateLabelAutoSize = False
        Me.qtxtField3.AssociateLabelHighlightOnFocus = False
        Me.qtxtField3.AssociateLabelPadding = 0
        Me.qtxtField3.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftOfComponent
        Me.qtxtField3.AssociateLabelText = Nothing
        Me.qtxtField3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtField3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtField3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtField3.ChangeBackColorOnFocus = True
        Me.qtxtField3.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.UpperCaseAndNumbers
        Me.qtxtField3.Editable = True
        Me.qtxtField3.EnforceLowerCase = False
        Me.qtxtField3.EnforceNormalCase = False
        Me.qtxtField3.EnforceUpperCase = False
        Me.qtxtField3.HasAssociateLabel = False
        Me.qtxtField3.Location = New System.Drawing.Point(411, 39)
        Me.qtxtField3.MaxLength = 2
        Me.qtxtField3.MoneyPrecision = 2
        Me.qtxtField3.Name = "qtxtField3"
        Me.qtxtField3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtField3.TabIndex = 284
        '
        'qtxtField11
        '
        Me.qtxtField11.AcceptsReturn = True
        Me.qtxtField11.AllowNegativeNumbers = False
        Me.qtxtField11.AssociateLabel = Nothing
        Me.qtxtField11.AssociateLabelAutoSize = False
        Me.qtxtField11.AssociateLabelHighlightOnFocus = False
        Me.qtxtField11.AssociateLabelPadding = 0
        Me.qtxtField11.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftOfComponent
        Me.qtxtField11.AssociateLabelText = Nothing
        Me.qtxtField11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtField11.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtField11.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtField11.ChangeBackColorOnFocus = True
        Me.qtxtField11.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.UpperCaseAndNumbers
        Me.qtxtField11.Editable = True
        Me.qtxtField11.EnforceLowerCase = False
        Me.qtxtField11.EnforceNormalCase = False
        Me.qtxtField11.EnforceUpperCase = False
        Me.qtxtField11.HasAssociateLabel = False
        Me.qtxtField11.Location = New System.Drawing.Point(210, 117)
        Me.qtxtField11.MaxLength = 2
        Me.qtxtField11.MoneyPrecision = 2
        Me.qtxtField11.Name = "qtxtField11"
        Me.qtxtField11.Size = New System.Drawing.Size(30, 20)
        Me.qtxtField11.TabIndex = 309
        '
        'qtxtField8
        '
        Me.qtxtField8.AllowNegativeNumbers = False
        Me.qtxtField8.AssociateLabel = Nothing
        Me.qtxtField8.AssociateLabelAutoSize = False
        Me.qtxtField8.AssociateLabelHighlightOnFocus = False
        Me.qtxtField8.AssociateLabelPadding = 0
        Me.qtxtField8.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftOfComponent
        Me.qtxtField8.AssociateLabelText = Nothing
        Me.qtxtField8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtField8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtField8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtField8.ChangeBackColorOnFocus = True
        Me.qtxtField8.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.UpperCaseAndNumbers
        Me.qtxtField8.Editable = True
        Me.qtxtField8.EnforceLowerCase = False
        Me.qtxtField8.EnforceNormalCase = False
        Me.qtxtField8.EnforceUpperCase = False
        Me.qtxtField8.HasAssociateLabel = False
        Me.qtxtField8.Location = New System.Drawing.Point(210, 91)
        Me.qtxtField8.MaxLength = 2
        Me.qtxtField8.MoneyPrecision = 2
        Me.qtxtField8.Name = "qtxtField8"
        Me.qtxtField8.Size = New System.Drawing.Size(30, 20)
        Me.qtxtField8.TabIndex = 300
        '
        'qtxtField5
        '
        Me.qtxtField5.AllowNegativeNumbers = False
        Me.qtxtField5.AssociateLabel = Nothing
        Me.qtxtField5.AssociateLabelAutoSize = False
        Me.qtxtField5.AssociateLabelHighlightOnFocus = False
        Me.qtxtField5.AssociateLabelPadding = 0
        Me.qtxtField5.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftOfComponent
        Me.qtxtField5.AssociateLabelText = Nothing
        Me.qtxtField5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtField5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtField5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtField5.ChangeBackColorOnFocus = True
        Me.qtxtField5.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.UpperCaseAndNumbers
        Me.qtxtField5.Editable = True
        Me.qtxtField5.EnforceLowerCase = False
        Me.qtxtField5.EnforceNormalCase = False
        Me.qtxtField5.EnforceUpperCase = False
        Me.qtxtField5.HasAssociateLabel = False
        Me.qtxtField5.Location = New System.Drawing.Point(210, 65)
        Me.qtxtField5.MaxLength = 2
        Me.qtxtField5.MoneyPrecision = 2
        Me.qtxtField5.Name = "qtxtField5"
        Me.qtxtField5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtField5.TabIndex = 291
        '
        'qtxtField2
        '
        Me.qtxtField2.AllowNegativeNumbers = False
        Me.qtxtField2.AssociateLabel = Nothing
        Me.qtxtField2.AssociateLabelAutoSize = False
        Me.qtxtField2.AssociateLabelHighlightOnFocus = False
        Me.qtxtField2.AssociateLabelPadding = 0
        Me.qtxtField2.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftOfComponent
        Me.qtxtField2.AssociateLabelText = Nothing
        Me.qtxtField2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtField2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtField2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtField2.ChangeBackColorOnFocus = True
        Me.qtxtField2.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.UpperCaseAndNumbers
        Me.qtxtField2.Editable = True
        Me.qtxtField2.EnforceLowerCase = False
        Me.qtxtField2.EnforceNormalCase = False
        Me.qtxtField2.EnforceUpperCase = False
        Me.qtxtField2.HasAssociateLabel = False
        Me.qtxtField2.Location = New System.Drawing.Point(210, 39)
        Me.qtxtField2.MaxLength = 2
        Me.qtxtField2.MoneyPrecision = 2
        Me.qtxtField2.Name = "qtxtField2"
        Me.qtxtField2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtField2.TabIndex = 280
        '
        'qtxtField10
        '
        Me.qtxtField10.AllowNegativeNumbers = False
        Me.qtxtField10.AssociateLabel = Nothing
        Me.qtxtField10.AssociateLabelAutoSize = False
        Me.qtxtField10.AssociateLabelHighlightOnFocus = False
        Me.qtxtField10.AssociateLabelPadding = 0
        Me.qtxtField10.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftOfComponent
        Me.qtxtField10.AssociateLabelText = Nothing
        Me.qtxtField10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtField10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtField10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtField10.ChangeBackColorOnFocus = True
        Me.qtxtField10.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.UpperCaseAndNumbers
        Me.qtxtField10.Editable = True
        Me.qtxtField10.EnforceLowerCase = False
        Me.qtxtField10.EnforceNormalCase = False
        Me.qtxtField10.EnforceUpperCase = False
        Me.qtxtField10.HasAssociateLabel = False
        Me.qtxtField10.Location = New System.Drawing.Point(10, 117)
        Me.qtxtField10.MaxLength = 2
        Me.qtxtField10.MoneyPrecision = 2
        Me.qtxtField10.Name = "qtxtField10"
        Me.qtxtField10.Size = New System.Drawing.Size(30, 20)
        Me.qtxtField10.TabIndex = 306
        '
        'qtxtField7
        '
        Me.qtxtField7.AcceptsReturn = True
        Me.qtxtField7.AllowNegativeNumbers = False
        Me.qtxtField7.AssociateLabel = Nothing
        Me.qtxtField7.AssociateLabelAutoSize = False
        Me.qtxtField7.AssociateLabelHighlightOnFocus = False
        Me.qtxtField7.AssociateLabelPadding = 0
        Me.qtxtField7.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftOfComponent
        Me.qtxtField7.AssociateLabelText = Nothing
        Me.qtxtField7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtField7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtField7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtField7.ChangeBackColorOnFocus = True
        Me.qtxtField7.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.UpperCaseAndNumbers
        Me.qtxtField7.Editable = True
        Me.qtxtField7.EnforceLowerCase = False
        Me.qtxtField7.EnforceNormalCase = False
        Me.qtxtField7.EnforceUpperCase = False
        Me.qtxtField7.HasAssociateLabel = False
        Me.qtxtField7.Location = New System.Drawing.Point(10, 91)
        Me.qtxtField7.MaxLength = 2
        Me.qtxtField7.MoneyPrecision = 2
        Me.qtxtField7.Name = "qtxtField7"
        Me.qtxtField7.Size = New System.Drawing.Size(30, 20)
        Me.qtxtField7.TabIndex = 297
        '
        'qtxtField4
        '
        Me.qtxtField4.AllowNegativeNumbers = False
        Me.qtxtField4.AssociateLabel = Nothing
        Me.qtxtField4.AssociateLabelAutoSize = False
        Me.qtxtField4.AssociateLabelHighlightOnFocus = False
        Me.qtxtField4.AssociateLabelPadding = 0
        Me.qtxtField4.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftOfComponent
        Me.qtxtField4.AssociateLabelText = Nothing
        Me.qtxtField4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtField4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtField4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtField4.ChangeBackColorOnFocus = True
        Me.qtxtField4.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.UpperCaseAndNumbers
        Me.qtxtField4.Editable = True
        Me.qtxtField4.EnforceLowerCase = False
        Me.qtxtField4.EnforceNormalCase = False
        Me.qtxtField4.EnforceUpperCase = False
        Me.qtxtField4.HasAssociateLabel = False
        Me.qtxtField4.Location = New System.Drawing.Point(10, 65)
        Me.qtxtField4.MaxLength = 2
        Me.qtxtField4.MoneyPrecision = 2
        Me.qtxtField4.Name = "qtxtField4"
        Me.qtxtField4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtField4.TabIndex = 288
        '
        'qtxtField1
        '
        Me.qtxtField1.AllowNegativeNumbers = False
        Me.qtxtField1.AssociateLabel = Nothing
        Me.qtxtField1.AssociateLabelAutoSize = False
        Me.qtxtField1.AssociateLabelHighlightOnFocus = False
        Me.qtxtField1.AssociateLabelPadding = 0
        Me.qtxtField1.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.LeftOfComponent
        Me.qtxtField1.AssociateLabelText = Nothing
        Me.qtxtField1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtField1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtField1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtField1.ChangeBackColorOnFocus = True
        Me.qtxtField1.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.UpperCaseAndNumbers
        Me.qtxtField1.Editable = True
        Me.qtxtField1.EnforceLowerCase = False
        Me.qtxtField1.EnforceNormalCase = False
        Me.qtxtField1.EnforceUpperCase = False
        Me.qtxtField1.HasAssociateLabel = False
        Me.qtxtField1.Location = New System.Drawing.Point(10, 39)
        Me.qtxtField1.MaxLength = 2
        Me.qtxtField1.MoneyPrecision = 2
        Me.qtxtField1.Name = "qtxtField1"
        Me.qtxtField1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtField1.TabIndex = 276
        '
        'ucMFAccountFields
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.QssLabel16)
        Me.Controls.Add(Me.qbttnField)
        Me.Controls.Add(Me.QssLabel18)
        Me.Controls.Add(Me.QssLabel19)
        Me.Controls.Add(Me.QssLabel24)
        Me.Controls.Add(Me.QssLabel26)
        Me.Controls.Add(Me.QssLabel27)
        Me.Controls.Add(Me.QssLabel28)
        Me.Controls.Add(Me.QssLabel29)
        Me.Controls.Add(Me.QssLabel31)
        Me.Controls.Add(Me.QssLabel32)
        Me.Controls.Add(Me.QssLabel35)
        Me.Controls.Add(Me.QssLabel36)
        Me.Controls.Add(Me.QssLabel37)
        Me.Controls.Add(Me.QssLabel38)
        Me.Controls.Add(Me.qtxtRangeFrom12)
        Me.Controls.Add(Me.qtxtRangeTo12)
        Me.Controls.Add(Me.qtxtRangeFrom9)
        Me.Controls.Add(Me.qtxtRangeTo9)
        Me.Controls.Add(Me.qtxtRangeFrom6)
        Me.Controls.Add(Me.qtxtRangeTo6)
        Me.Controls.Add(Me.qtxtRangeFrom3)
        Me.Controls.Add(Me.qtxtRangeTo3)
        Me.Controls.Add(Me.qtxtRangeFrom5)
        Me.Controls.Add(Me.qtxtRangeTo5)
        Me.Controls.Add(Me.qtxtRangeFrom8)
        Me.Controls.Add(Me.qtxtRangeTo8)
        Me.Controls.Add(Me.qtxtRangeFrom11)
        Me.Controls.Add(Me.qtxtRangeTo11)
        Me.Controls.Add(Me.qtxtRangeFrom2)
        Me.Controls.Add(Me.qtxtRangeTo2)
        Me.Controls.Add(Me.qtxtRangeFrom10)
        Me.Controls.Add(Me.qtxtRangeTo10)
        Me.Controls.Add(Me.qtxtRangeFrom7)
        Me.Controls.Add(Me.qtxtRangeTo7)
        Me.Controls.Add(Me.qtxtRangeTo1)
        Me.Controls.Add(Me.qtxtRangeFrom4)
        Me.Controls.Add(Me.qtxtRangeTo4)
        Me.Controls.Add(Me.qtxtRangeFrom1)
        Me.Controls.Add(Me.qtxtField9)
        Me.Controls.Add(Me.qtxtField12)
        Me.Controls.Add(Me.qtxtField6)
        Me.Controls.Add(Me.qtxtField3)
        Me.Controls.Add(Me.qtxtField11)
        Me.Controls.Add(Me.qtxtField8)
        Me.Controls.Add(Me.qtxtField5)
        Me.Controls.Add(Me.qtxtField2)
        Me.Controls.Add(Me.qtxtField10)
        Me.Controls.Add(Me.qtxtField7)
        Me.Controls.Add(Me.qtxtField4)
        Me.Controls.Add(Me.qtxtField1)
        Me.Name = "ucMFAccountFields"
        Me.Size = New System.Drawing.Size(597, 142)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents QssLabel16 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents qbttnField As System.Windows.Forms.Button
    Friend WithEvents QssLabel18 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssLabel19 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssLabel24 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssLabel26 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssLabel27 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssLabel28 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssLabel29 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssLabel31 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssLabel32 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssLabel35 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssLabel36 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssLabel37 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents QssLabel38 As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents qtxtRangeFrom12 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtRangeTo12 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtRangeFrom9 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtRangeTo9 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtRangeFrom6 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtRangeTo6 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtRangeFrom3 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtRangeTo3 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtRangeFrom5 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtRangeTo5 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtRangeFrom8 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtRangeTo8 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtRangeFrom11 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtRangeTo11 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtRangeFrom2 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtRangeTo2 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtRangeFrom10 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtRangeTo10 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtRangeFrom7 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtRangeTo7 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtRangeTo1 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtRangeFrom4 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtRangeTo4 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtRangeFrom1 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtField9 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtField12 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtField6 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtField3 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtField11 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtField8 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtField5 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtField2 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtField10 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtField7 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtField4 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtField1 As QSSSystem.GUI.Controls.QSSTextBox

End Class
