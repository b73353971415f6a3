<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucBM0830
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TeltanorLabel18 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qbttnPlanFrom = New System.Windows.Forms.Button()
        Me.TeltanorLabel12 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtPlanTo10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel11 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtPlanTo9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel10 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtPlanTo8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel9 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtPlanTo7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel8 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtPlanTo5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel6 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtPlanTo4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel4 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtPlanTo3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtPlanTo2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtPlanTo6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel20 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtPlanTo1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPlan10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPlan9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPlan8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPlan7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPlan6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPlan5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPlan4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPlan3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPlan2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPlan1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel43 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbBxRunMode = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel7 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbBxSort = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel21 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtBxRpTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel22 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qbttnBenefitStatus = New System.Windows.Forms.Button()
        Me.qtxtBenefitStatus5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBenefitStatus4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBenefitStatus3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBenefitStatus2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBenefitStatus1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qbttnPackageCode = New System.Windows.Forms.Button()
        Me.qtxtPackageCode5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPackageCode4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPackageCode3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPackageCode2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPackageCode1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qbttnBU = New System.Windows.Forms.Button()
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel5 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel24 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel13 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qbttnPlanAdd = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'TeltanorLabel18
        '
        Me.TeltanorLabel18.AutoSize = True
        Me.TeltanorLabel18.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel18.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel18.BorderWidth = 1.3!
        Me.TeltanorLabel18.Location = New System.Drawing.Point(91, 195)
        Me.TeltanorLabel18.Name = "TeltanorLabel18"
        Me.TeltanorLabel18.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel18.Size = New System.Drawing.Size(90, 13)
        Me.TeltanorLabel18.TabIndex = 287
        Me.TeltanorLabel18.Text = "Select Plan Have"
        Me.TeltanorLabel18.WillDrawBorder = True
        '
        'qbttnPlanFrom
        '
        Me.qbttnPlanFrom.Location = New System.Drawing.Point(184, 188)
        Me.qbttnPlanFrom.Name = "qbttnPlanFrom"
        Me.qbttnPlanFrom.Size = New System.Drawing.Size(26, 26)
        Me.qbttnPlanFrom.TabIndex = 288
        Me.qbttnPlanFrom.TabStop = False
        Me.qbttnPlanFrom.UseVisualStyleBackColor = True
        '
        'TeltanorLabel12
        '
        Me.TeltanorLabel12.AutoSize = True
        Me.TeltanorLabel12.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel12.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel12.BorderWidth = 1.3!
        Me.TeltanorLabel12.Location = New System.Drawing.Point(774, 165)
        Me.TeltanorLabel12.Name = "TeltanorLabel12"
        Me.TeltanorLabel12.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel12.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel12.TabIndex = 286
        Me.TeltanorLabel12.Text = "/"
        Me.TeltanorLabel12.WillDrawBorder = True
        '
        'qtxtPlanTo10
        '
        Me.qtxtPlanTo10.AllowNegativeNumbers = False
        Me.qtxtPlanTo10.AssociateLabel = Nothing
        Me.qtxtPlanTo10.AssociateLabelAutoSize = False
        Me.qtxtPlanTo10.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlanTo10.AssociateLabelPadding = 0
        Me.qtxtPlanTo10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPlanTo10.AssociateLabelText = Nothing
        Me.qtxtPlanTo10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlanTo10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlanTo10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPlanTo10.ChangeBackColorOnFocus = True
        Me.qtxtPlanTo10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Generic
        Me.qtxtPlanTo10.Editable = True
        Me.qtxtPlanTo10.EnforceLowerCase = False
        Me.qtxtPlanTo10.EnforceNormalCase = False
        Me.qtxtPlanTo10.EnforceUpperCase = False
        Me.qtxtPlanTo10.HasAssociateLabel = False
        Me.qtxtPlanTo10.Location = New System.Drawing.Point(792, 162)
        Me.qtxtPlanTo10.MaxLength = 4
        Me.qtxtPlanTo10.MoneyPrecision = 2
        Me.qtxtPlanTo10.Name = "qtxtPlanTo10"
        Me.qtxtPlanTo10.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlanTo10.TabIndex = 22
        '
        'TeltanorLabel11
        '
        Me.TeltanorLabel11.AutoSize = True
        Me.TeltanorLabel11.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel11.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel11.BorderWidth = 1.3!
        Me.TeltanorLabel11.Location = New System.Drawing.Point(639, 165)
        Me.TeltanorLabel11.Name = "TeltanorLabel11"
        Me.TeltanorLabel11.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel11.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel11.TabIndex = 284
        Me.TeltanorLabel11.Text = "/"
        Me.TeltanorLabel11.WillDrawBorder = True
        '
        'qtxtPlanTo9
        '
        Me.qtxtPlanTo9.AllowNegativeNumbers = False
        Me.qtxtPlanTo9.AssociateLabel = Nothing
        Me.qtxtPlanTo9.AssociateLabelAutoSize = False
        Me.qtxtPlanTo9.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlanTo9.AssociateLabelPadding = 0
        Me.qtxtPlanTo9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPlanTo9.AssociateLabelText = Nothing
        Me.qtxtPlanTo9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlanTo9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlanTo9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPlanTo9.ChangeBackColorOnFocus = True
        Me.qtxtPlanTo9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Generic
        Me.qtxtPlanTo9.Editable = True
        Me.qtxtPlanTo9.EnforceLowerCase = False
        Me.qtxtPlanTo9.EnforceNormalCase = False
        Me.qtxtPlanTo9.EnforceUpperCase = False
        Me.qtxtPlanTo9.HasAssociateLabel = False
        Me.qtxtPlanTo9.Location = New System.Drawing.Point(657, 162)
        Me.qtxtPlanTo9.MaxLength = 4
        Me.qtxtPlanTo9.MoneyPrecision = 2
        Me.qtxtPlanTo9.Name = "qtxtPlanTo9"
        Me.qtxtPlanTo9.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlanTo9.TabIndex = 20
        '
        'TeltanorLabel10
        '
        Me.TeltanorLabel10.AutoSize = True
        Me.TeltanorLabel10.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel10.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel10.BorderWidth = 1.3!
        Me.TeltanorLabel10.Location = New System.Drawing.Point(504, 163)
        Me.TeltanorLabel10.Name = "TeltanorLabel10"
        Me.TeltanorLabel10.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel10.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel10.TabIndex = 282
        Me.TeltanorLabel10.Text = "/"
        Me.TeltanorLabel10.WillDrawBorder = True
        '
        'qtxtPlanTo8
        '
        Me.qtxtPlanTo8.AllowNegativeNumbers = False
        Me.qtxtPlanTo8.AssociateLabel = Nothing
        Me.qtxtPlanTo8.AssociateLabelAutoSize = False
        Me.qtxtPlanTo8.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlanTo8.AssociateLabelPadding = 0
        Me.qtxtPlanTo8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPlanTo8.AssociateLabelText = Nothing
        Me.qtxtPlanTo8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlanTo8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlanTo8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPlanTo8.ChangeBackColorOnFocus = True
        Me.qtxtPlanTo8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Generic
        Me.qtxtPlanTo8.Editable = True
        Me.qtxtPlanTo8.EnforceLowerCase = False
        Me.qtxtPlanTo8.EnforceNormalCase = False
        Me.qtxtPlanTo8.EnforceUpperCase = False
        Me.qtxtPlanTo8.HasAssociateLabel = False
        Me.qtxtPlanTo8.Location = New System.Drawing.Point(522, 162)
        Me.qtxtPlanTo8.MaxLength = 4
        Me.qtxtPlanTo8.MoneyPrecision = 2
        Me.qtxtPlanTo8.Name = "qtxtPlanTo8"
        Me.qtxtPlanTo8.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlanTo8.TabIndex = 18
        '
        'TeltanorLabel9
        '
        Me.TeltanorLabel9.AutoSize = True
        Me.TeltanorLabel9.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel9.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel9.BorderWidth = 1.3!
        Me.TeltanorLabel9.Location = New System.Drawing.Point(370, 165)
        Me.TeltanorLabel9.Name = "TeltanorLabel9"
        Me.TeltanorLabel9.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel9.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel9.TabIndex = 280
        Me.TeltanorLabel9.Text = "/"
        Me.TeltanorLabel9.WillDrawBorder = True
        '
        'qtxtPlanTo7
        '
        Me.qtxtPlanTo7.AllowNegativeNumbers = False
        Me.qtxtPlanTo7.AssociateLabel = Nothing
        Me.qtxtPlanTo7.AssociateLabelAutoSize = False
        Me.qtxtPlanTo7.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlanTo7.AssociateLabelPadding = 0
        Me.qtxtPlanTo7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPlanTo7.AssociateLabelText = Nothing
        Me.qtxtPlanTo7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlanTo7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlanTo7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPlanTo7.ChangeBackColorOnFocus = True
        Me.qtxtPlanTo7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Generic
        Me.qtxtPlanTo7.Editable = True
        Me.qtxtPlanTo7.EnforceLowerCase = False
        Me.qtxtPlanTo7.EnforceNormalCase = False
        Me.qtxtPlanTo7.EnforceUpperCase = False
        Me.qtxtPlanTo7.HasAssociateLabel = False
        Me.qtxtPlanTo7.Location = New System.Drawing.Point(388, 162)
        Me.qtxtPlanTo7.MaxLength = 4
        Me.qtxtPlanTo7.MoneyPrecision = 2
        Me.qtxtPlanTo7.Name = "qtxtPlanTo7"
        Me.qtxtPlanTo7.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlanTo7.TabIndex = 16
        '
        'TeltanorLabel8
        '
        Me.TeltanorLabel8.AutoSize = True
        Me.TeltanorLabel8.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel8.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel8.BorderWidth = 1.3!
        Me.TeltanorLabel8.Location = New System.Drawing.Point(774, 139)
        Me.TeltanorLabel8.Name = "TeltanorLabel8"
        Me.TeltanorLabel8.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel8.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel8.TabIndex = 278
        Me.TeltanorLabel8.Text = "/"
        Me.TeltanorLabel8.WillDrawBorder = True
        '
        'qtxtPlanTo5
        '
        Me.qtxtPlanTo5.AllowNegativeNumbers = False
        Me.qtxtPlanTo5.AssociateLabel = Nothing
        Me.qtxtPlanTo5.AssociateLabelAutoSize = False
        Me.qtxtPlanTo5.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlanTo5.AssociateLabelPadding = 0
        Me.qtxtPlanTo5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPlanTo5.AssociateLabelText = Nothing
        Me.qtxtPlanTo5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlanTo5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlanTo5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPlanTo5.ChangeBackColorOnFocus = True
        Me.qtxtPlanTo5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Generic
        Me.qtxtPlanTo5.Editable = True
        Me.qtxtPlanTo5.EnforceLowerCase = False
        Me.qtxtPlanTo5.EnforceNormalCase = False
        Me.qtxtPlanTo5.EnforceUpperCase = False
        Me.qtxtPlanTo5.HasAssociateLabel = False
        Me.qtxtPlanTo5.Location = New System.Drawing.Point(792, 136)
        Me.qtxtPlanTo5.MaxLength = 4
        Me.qtxtPlanTo5.MoneyPrecision = 2
        Me.qtxtPlanTo5.Name = "qtxtPlanTo5"
        Me.qtxtPlanTo5.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlanTo5.TabIndex = 12
        '
        'TeltanorLabel6
        '
        Me.TeltanorLabel6.AutoSize = True
        Me.TeltanorLabel6.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel6.BorderWidth = 1.3!
        Me.TeltanorLabel6.Location = New System.Drawing.Point(639, 140)
        Me.TeltanorLabel6.Name = "TeltanorLabel6"
        Me.TeltanorLabel6.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel6.TabIndex = 276
        Me.TeltanorLabel6.Text = "/"
        Me.TeltanorLabel6.WillDrawBorder = True
        '
        'qtxtPlanTo4
        '
        Me.qtxtPlanTo4.AllowNegativeNumbers = False
        Me.qtxtPlanTo4.AssociateLabel = Nothing
        Me.qtxtPlanTo4.AssociateLabelAutoSize = False
        Me.qtxtPlanTo4.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlanTo4.AssociateLabelPadding = 0
        Me.qtxtPlanTo4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPlanTo4.AssociateLabelText = Nothing
        Me.qtxtPlanTo4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlanTo4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlanTo4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPlanTo4.ChangeBackColorOnFocus = True
        Me.qtxtPlanTo4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Generic
        Me.qtxtPlanTo4.Editable = True
        Me.qtxtPlanTo4.EnforceLowerCase = False
        Me.qtxtPlanTo4.EnforceNormalCase = False
        Me.qtxtPlanTo4.EnforceUpperCase = False
        Me.qtxtPlanTo4.HasAssociateLabel = False
        Me.qtxtPlanTo4.Location = New System.Drawing.Point(657, 137)
        Me.qtxtPlanTo4.MaxLength = 4
        Me.qtxtPlanTo4.MoneyPrecision = 2
        Me.qtxtPlanTo4.Name = "qtxtPlanTo4"
        Me.qtxtPlanTo4.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlanTo4.TabIndex = 10
        '
        'TeltanorLabel4
        '
        Me.TeltanorLabel4.AutoSize = True
        Me.TeltanorLabel4.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel4.BorderWidth = 1.3!
        Me.TeltanorLabel4.Location = New System.Drawing.Point(504, 139)
        Me.TeltanorLabel4.Name = "TeltanorLabel4"
        Me.TeltanorLabel4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel4.TabIndex = 274
        Me.TeltanorLabel4.Text = "/"
        Me.TeltanorLabel4.WillDrawBorder = True
        '
        'qtxtPlanTo3
        '
        Me.qtxtPlanTo3.AllowNegativeNumbers = False
        Me.qtxtPlanTo3.AssociateLabel = Nothing
        Me.qtxtPlanTo3.AssociateLabelAutoSize = False
        Me.qtxtPlanTo3.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlanTo3.AssociateLabelPadding = 0
        Me.qtxtPlanTo3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPlanTo3.AssociateLabelText = Nothing
        Me.qtxtPlanTo3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlanTo3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlanTo3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPlanTo3.ChangeBackColorOnFocus = True
        Me.qtxtPlanTo3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Generic
        Me.qtxtPlanTo3.Editable = True
        Me.qtxtPlanTo3.EnforceLowerCase = False
        Me.qtxtPlanTo3.EnforceNormalCase = False
        Me.qtxtPlanTo3.EnforceUpperCase = False
        Me.qtxtPlanTo3.HasAssociateLabel = False
        Me.qtxtPlanTo3.Location = New System.Drawing.Point(522, 136)
        Me.qtxtPlanTo3.MaxLength = 4
        Me.qtxtPlanTo3.MoneyPrecision = 2
        Me.qtxtPlanTo3.Name = "qtxtPlanTo3"
        Me.qtxtPlanTo3.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlanTo3.TabIndex = 8
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.AutoSize = True
        Me.TeltanorLabel3.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel3.BorderWidth = 1.3!
        Me.TeltanorLabel3.Location = New System.Drawing.Point(370, 140)
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel3.TabIndex = 272
        Me.TeltanorLabel3.Text = "/"
        Me.TeltanorLabel3.WillDrawBorder = True
        '
        'qtxtPlanTo2
        '
        Me.qtxtPlanTo2.AllowNegativeNumbers = False
        Me.qtxtPlanTo2.AssociateLabel = Nothing
        Me.qtxtPlanTo2.AssociateLabelAutoSize = False
        Me.qtxtPlanTo2.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlanTo2.AssociateLabelPadding = 0
        Me.qtxtPlanTo2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPlanTo2.AssociateLabelText = Nothing
        Me.qtxtPlanTo2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlanTo2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlanTo2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPlanTo2.ChangeBackColorOnFocus = True
        Me.qtxtPlanTo2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Generic
        Me.qtxtPlanTo2.Editable = True
        Me.qtxtPlanTo2.EnforceLowerCase = False
        Me.qtxtPlanTo2.EnforceNormalCase = False
        Me.qtxtPlanTo2.EnforceUpperCase = False
        Me.qtxtPlanTo2.HasAssociateLabel = False
        Me.qtxtPlanTo2.Location = New System.Drawing.Point(388, 137)
        Me.qtxtPlanTo2.MaxLength = 4
        Me.qtxtPlanTo2.MoneyPrecision = 2
        Me.qtxtPlanTo2.Name = "qtxtPlanTo2"
        Me.qtxtPlanTo2.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlanTo2.TabIndex = 6
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = True
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = 1.3!
        Me.TeltanorLabel2.Location = New System.Drawing.Point(237, 163)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel2.TabIndex = 270
        Me.TeltanorLabel2.Text = "/"
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'qtxtPlanTo6
        '
        Me.qtxtPlanTo6.AllowNegativeNumbers = False
        Me.qtxtPlanTo6.AssociateLabel = Nothing
        Me.qtxtPlanTo6.AssociateLabelAutoSize = False
        Me.qtxtPlanTo6.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlanTo6.AssociateLabelPadding = 0
        Me.qtxtPlanTo6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPlanTo6.AssociateLabelText = Nothing
        Me.qtxtPlanTo6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlanTo6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlanTo6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPlanTo6.ChangeBackColorOnFocus = True
        Me.qtxtPlanTo6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Generic
        Me.qtxtPlanTo6.Editable = True
        Me.qtxtPlanTo6.EnforceLowerCase = False
        Me.qtxtPlanTo6.EnforceNormalCase = False
        Me.qtxtPlanTo6.EnforceUpperCase = False
        Me.qtxtPlanTo6.HasAssociateLabel = False
        Me.qtxtPlanTo6.Location = New System.Drawing.Point(255, 162)
        Me.qtxtPlanTo6.MaxLength = 4
        Me.qtxtPlanTo6.MoneyPrecision = 2
        Me.qtxtPlanTo6.Name = "qtxtPlanTo6"
        Me.qtxtPlanTo6.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlanTo6.TabIndex = 14
        '
        'TeltanorLabel20
        '
        Me.TeltanorLabel20.AutoSize = True
        Me.TeltanorLabel20.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel20.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel20.BorderWidth = 1.3!
        Me.TeltanorLabel20.Location = New System.Drawing.Point(237, 139)
        Me.TeltanorLabel20.Name = "TeltanorLabel20"
        Me.TeltanorLabel20.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel20.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel20.TabIndex = 268
        Me.TeltanorLabel20.Text = "/"
        Me.TeltanorLabel20.WillDrawBorder = True
        '
        'qtxtPlanTo1
        '
        Me.qtxtPlanTo1.AllowNegativeNumbers = False
        Me.qtxtPlanTo1.AssociateLabel = Nothing
        Me.qtxtPlanTo1.AssociateLabelAutoSize = False
        Me.qtxtPlanTo1.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlanTo1.AssociateLabelPadding = 0
        Me.qtxtPlanTo1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPlanTo1.AssociateLabelText = Nothing
        Me.qtxtPlanTo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlanTo1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlanTo1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPlanTo1.ChangeBackColorOnFocus = True
        Me.qtxtPlanTo1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Generic
        Me.qtxtPlanTo1.Editable = True
        Me.qtxtPlanTo1.EnforceLowerCase = False
        Me.qtxtPlanTo1.EnforceNormalCase = False
        Me.qtxtPlanTo1.EnforceUpperCase = False
        Me.qtxtPlanTo1.HasAssociateLabel = False
        Me.qtxtPlanTo1.Location = New System.Drawing.Point(255, 137)
        Me.qtxtPlanTo1.MaxLength = 4
        Me.qtxtPlanTo1.MoneyPrecision = 2
        Me.qtxtPlanTo1.Name = "qtxtPlanTo1"
        Me.qtxtPlanTo1.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlanTo1.TabIndex = 4
        '
        'qtxtPlan10
        '
        Me.qtxtPlan10.AllowNegativeNumbers = False
        Me.qtxtPlan10.AssociateLabel = Nothing
        Me.qtxtPlan10.AssociateLabelAutoSize = False
        Me.qtxtPlan10.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlan10.AssociateLabelPadding = 0
        Me.qtxtPlan10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPlan10.AssociateLabelText = Nothing
        Me.qtxtPlan10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPlan10.ChangeBackColorOnFocus = True
        Me.qtxtPlan10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Generic
        Me.qtxtPlan10.Editable = True
        Me.qtxtPlan10.EnforceLowerCase = False
        Me.qtxtPlan10.EnforceNormalCase = False
        Me.qtxtPlan10.EnforceUpperCase = False
        Me.qtxtPlan10.HasAssociateLabel = False
        Me.qtxtPlan10.Location = New System.Drawing.Point(721, 162)
        Me.qtxtPlan10.MaxLength = 4
        Me.qtxtPlan10.MoneyPrecision = 2
        Me.qtxtPlan10.Name = "qtxtPlan10"
        Me.qtxtPlan10.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlan10.TabIndex = 21
        '
        'qtxtPlan9
        '
        Me.qtxtPlan9.AllowNegativeNumbers = False
        Me.qtxtPlan9.AssociateLabel = Nothing
        Me.qtxtPlan9.AssociateLabelAutoSize = False
        Me.qtxtPlan9.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlan9.AssociateLabelPadding = 0
        Me.qtxtPlan9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPlan9.AssociateLabelText = Nothing
        Me.qtxtPlan9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPlan9.ChangeBackColorOnFocus = True
        Me.qtxtPlan9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Generic
        Me.qtxtPlan9.Editable = True
        Me.qtxtPlan9.EnforceLowerCase = False
        Me.qtxtPlan9.EnforceNormalCase = False
        Me.qtxtPlan9.EnforceUpperCase = False
        Me.qtxtPlan9.HasAssociateLabel = False
        Me.qtxtPlan9.Location = New System.Drawing.Point(586, 162)
        Me.qtxtPlan9.MaxLength = 4
        Me.qtxtPlan9.MoneyPrecision = 2
        Me.qtxtPlan9.Name = "qtxtPlan9"
        Me.qtxtPlan9.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlan9.TabIndex = 19
        '
        'qtxtPlan8
        '
        Me.qtxtPlan8.AllowNegativeNumbers = False
        Me.qtxtPlan8.AssociateLabel = Nothing
        Me.qtxtPlan8.AssociateLabelAutoSize = False
        Me.qtxtPlan8.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlan8.AssociateLabelPadding = 0
        Me.qtxtPlan8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPlan8.AssociateLabelText = Nothing
        Me.qtxtPlan8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPlan8.ChangeBackColorOnFocus = True
        Me.qtxtPlan8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Generic
        Me.qtxtPlan8.Editable = True
        Me.qtxtPlan8.EnforceLowerCase = False
        Me.qtxtPlan8.EnforceNormalCase = False
        Me.qtxtPlan8.EnforceUpperCase = False
        Me.qtxtPlan8.HasAssociateLabel = False
        Me.qtxtPlan8.Location = New System.Drawing.Point(451, 162)
        Me.qtxtPlan8.MaxLength = 4
        Me.qtxtPlan8.MoneyPrecision = 2
        Me.qtxtPlan8.Name = "qtxtPlan8"
        Me.qtxtPlan8.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlan8.TabIndex = 17
        '
        'qtxtPlan7
        '
        Me.qtxtPlan7.AllowNegativeNumbers = False
        Me.qtxtPlan7.AssociateLabel = Nothing
        Me.qtxtPlan7.AssociateLabelAutoSize = False
        Me.qtxtPlan7.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlan7.AssociateLabelPadding = 0
        Me.qtxtPlan7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPlan7.AssociateLabelText = Nothing
        Me.qtxtPlan7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPlan7.ChangeBackColorOnFocus = True
        Me.qtxtPlan7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Generic
        Me.qtxtPlan7.Editable = True
        Me.qtxtPlan7.EnforceLowerCase = False
        Me.qtxtPlan7.EnforceNormalCase = False
        Me.qtxtPlan7.EnforceUpperCase = False
        Me.qtxtPlan7.HasAssociateLabel = False
        Me.qtxtPlan7.Location = New System.Drawing.Point(317, 162)
        Me.qtxtPlan7.MaxLength = 4
        Me.qtxtPlan7.MoneyPrecision = 2
        Me.qtxtPlan7.Name = "qtxtPlan7"
        Me.qtxtPlan7.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlan7.TabIndex = 15
        '
        'qtxtPlan6
        '
        Me.qtxtPlan6.AllowNegativeNumbers = False
        Me.qtxtPlan6.AssociateLabel = Nothing
        Me.qtxtPlan6.AssociateLabelAutoSize = False
        Me.qtxtPlan6.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlan6.AssociateLabelPadding = 0
        Me.qtxtPlan6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPlan6.AssociateLabelText = Nothing
        Me.qtxtPlan6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPlan6.ChangeBackColorOnFocus = True
        Me.qtxtPlan6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Generic
        Me.qtxtPlan6.Editable = True
        Me.qtxtPlan6.EnforceLowerCase = False
        Me.qtxtPlan6.EnforceNormalCase = False
        Me.qtxtPlan6.EnforceUpperCase = False
        Me.qtxtPlan6.HasAssociateLabel = False
        Me.qtxtPlan6.Location = New System.Drawing.Point(184, 162)
        Me.qtxtPlan6.MaxLength = 4
        Me.qtxtPlan6.MoneyPrecision = 2
        Me.qtxtPlan6.Name = "qtxtPlan6"
        Me.qtxtPlan6.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlan6.TabIndex = 13
        '
        'qtxtPlan5
        '
        Me.qtxtPlan5.AllowNegativeNumbers = False
        Me.qtxtPlan5.AssociateLabel = Nothing
        Me.qtxtPlan5.AssociateLabelAutoSize = False
        Me.qtxtPlan5.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlan5.AssociateLabelPadding = 0
        Me.qtxtPlan5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPlan5.AssociateLabelText = Nothing
        Me.qtxtPlan5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPlan5.ChangeBackColorOnFocus = True
        Me.qtxtPlan5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Generic
        Me.qtxtPlan5.Editable = True
        Me.qtxtPlan5.EnforceLowerCase = False
        Me.qtxtPlan5.EnforceNormalCase = False
        Me.qtxtPlan5.EnforceUpperCase = False
        Me.qtxtPlan5.HasAssociateLabel = False
        Me.qtxtPlan5.Location = New System.Drawing.Point(721, 136)
        Me.qtxtPlan5.MaxLength = 4
        Me.qtxtPlan5.MoneyPrecision = 2
        Me.qtxtPlan5.Name = "qtxtPlan5"
        Me.qtxtPlan5.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlan5.TabIndex = 11
        '
        'qtxtPlan4
        '
        Me.qtxtPlan4.AllowNegativeNumbers = False
        Me.qtxtPlan4.AssociateLabel = Nothing
        Me.qtxtPlan4.AssociateLabelAutoSize = False
        Me.qtxtPlan4.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlan4.AssociateLabelPadding = 0
        Me.qtxtPlan4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPlan4.AssociateLabelText = Nothing
        Me.qtxtPlan4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPlan4.ChangeBackColorOnFocus = True
        Me.qtxtPlan4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Generic
        Me.qtxtPlan4.Editable = True
        Me.qtxtPlan4.EnforceLowerCase = False
        Me.qtxtPlan4.EnforceNormalCase = False
        Me.qtxtPlan4.EnforceUpperCase = False
        Me.qtxtPlan4.HasAssociateLabel = False
        Me.qtxtPlan4.Location = New System.Drawing.Point(586, 136)
        Me.qtxtPlan4.MaxLength = 4
        Me.qtxtPlan4.MoneyPrecision = 2
        Me.qtxtPlan4.Name = "qtxtPlan4"
        Me.qtxtPlan4.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlan4.TabIndex = 9
        '
        'qtxtPlan3
        '
        Me.qtxtPlan3.AllowNegativeNumbers = False
        Me.qtxtPlan3.AssociateLabel = Nothing
        Me.qtxtPlan3.AssociateLabelAutoSize = False
        Me.qtxtPlan3.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlan3.AssociateLabelPadding = 0
        Me.qtxtPlan3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPlan3.AssociateLabelText = Nothing
        Me.qtxtPlan3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPlan3.ChangeBackColorOnFocus = True
        Me.qtxtPlan3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Generic
        Me.qtxtPlan3.Editable = True
        Me.qtxtPlan3.EnforceLowerCase = False
        Me.qtxtPlan3.EnforceNormalCase = False
        Me.qtxtPlan3.EnforceUpperCase = False
        Me.qtxtPlan3.HasAssociateLabel = False
        Me.qtxtPlan3.Location = New System.Drawing.Point(451, 136)
        Me.qtxtPlan3.MaxLength = 4
        Me.qtxtPlan3.MoneyPrecision = 2
        Me.qtxtPlan3.Name = "qtxtPlan3"
        Me.qtxtPlan3.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlan3.TabIndex = 7
        '
        'qtxtPlan2
        '
        Me.qtxtPlan2.AllowNegativeNumbers = False
        Me.qtxtPlan2.AssociateLabel = Nothing
        Me.qtxtPlan2.AssociateLabelAutoSize = False
        Me.qtxtPlan2.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlan2.AssociateLabelPadding = 0
        Me.qtxtPlan2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPlan2.AssociateLabelText = Nothing
        Me.qtxtPlan2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPlan2.ChangeBackColorOnFocus = True
        Me.qtxtPlan2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Generic
        Me.qtxtPlan2.Editable = True
        Me.qtxtPlan2.EnforceLowerCase = False
        Me.qtxtPlan2.EnforceNormalCase = False
        Me.qtxtPlan2.EnforceUpperCase = False
        Me.qtxtPlan2.HasAssociateLabel = False
        Me.qtxtPlan2.Location = New System.Drawing.Point(317, 137)
        Me.qtxtPlan2.MaxLength = 4
        Me.qtxtPlan2.MoneyPrecision = 2
        Me.qtxtPlan2.Name = "qtxtPlan2"
        Me.qtxtPlan2.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlan2.TabIndex = 5
        '
        'qtxtPlan1
        '
        Me.qtxtPlan1.AllowNegativeNumbers = False
        Me.qtxtPlan1.AssociateLabel = Nothing
        Me.qtxtPlan1.AssociateLabelAutoSize = False
        Me.qtxtPlan1.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlan1.AssociateLabelPadding = 0
        Me.qtxtPlan1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPlan1.AssociateLabelText = Nothing
        Me.qtxtPlan1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPlan1.ChangeBackColorOnFocus = True
        Me.qtxtPlan1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Generic
        Me.qtxtPlan1.Editable = True
        Me.qtxtPlan1.EnforceLowerCase = False
        Me.qtxtPlan1.EnforceNormalCase = False
        Me.qtxtPlan1.EnforceUpperCase = False
        Me.qtxtPlan1.HasAssociateLabel = False
        Me.qtxtPlan1.Location = New System.Drawing.Point(183, 136)
        Me.qtxtPlan1.MaxLength = 4
        Me.qtxtPlan1.MoneyPrecision = 2
        Me.qtxtPlan1.Name = "qtxtPlan1"
        Me.qtxtPlan1.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlan1.TabIndex = 3
        '
        'TeltanorLabel43
        '
        Me.TeltanorLabel43.AutoSize = True
        Me.TeltanorLabel43.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel43.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel43.BorderWidth = 1.3!
        Me.TeltanorLabel43.Location = New System.Drawing.Point(59, 139)
        Me.TeltanorLabel43.Name = "TeltanorLabel43"
        Me.TeltanorLabel43.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel43.Size = New System.Drawing.Size(123, 13)
        Me.TeltanorLabel43.TabIndex = 261
        Me.TeltanorLabel43.Text = "Plans to Add Have/Add:"
        Me.TeltanorLabel43.WillDrawBorder = True
        '
        'qcmbBxRunMode
        '
        Me.qcmbBxRunMode.AssociateLabel = Nothing
        Me.qcmbBxRunMode.AssociateLabelAutoSize = False
        Me.qcmbBxRunMode.AssociateLabelHighlightOnFocus = False
        Me.qcmbBxRunMode.AssociateLabelPadding = 0
        Me.qcmbBxRunMode.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbBxRunMode.AssociateLabelText = Nothing
        Me.qcmbBxRunMode.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbBxRunMode.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbBxRunMode.BackColor = System.Drawing.Color.White
        Me.qcmbBxRunMode.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBxRunMode.Editable = True
        Me.qcmbBxRunMode.FormattingEnabled = True
        Me.qcmbBxRunMode.GrowOnGotFocus = False
        Me.qcmbBxRunMode.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.Off
        Me.qcmbBxRunMode.HasAssociateLabel = False
        Me.qcmbBxRunMode.IsMasterFile = False
        Me.qcmbBxRunMode.Items.AddRange(New Object() {"L - Leave group", "A - Alpha"})
        Me.qcmbBxRunMode.Location = New System.Drawing.Point(183, 98)
        Me.qcmbBxRunMode.Name = "qcmbBxRunMode"
        Me.qcmbBxRunMode.Size = New System.Drawing.Size(130, 21)
        Me.qcmbBxRunMode.TabIndex = 2
        '
        'TeltanorLabel7
        '
        Me.TeltanorLabel7.AutoSize = True
        Me.TeltanorLabel7.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel7.BorderWidth = 1.3!
        Me.TeltanorLabel7.Location = New System.Drawing.Point(124, 101)
        Me.TeltanorLabel7.Name = "TeltanorLabel7"
        Me.TeltanorLabel7.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.Size = New System.Drawing.Size(60, 13)
        Me.TeltanorLabel7.TabIndex = 255
        Me.TeltanorLabel7.Text = "Run Mode:"
        Me.TeltanorLabel7.WillDrawBorder = True
        '
        'qcmbBxSort
        '
        Me.qcmbBxSort.AssociateLabel = Nothing
        Me.qcmbBxSort.AssociateLabelAutoSize = False
        Me.qcmbBxSort.AssociateLabelHighlightOnFocus = False
        Me.qcmbBxSort.AssociateLabelPadding = 0
        Me.qcmbBxSort.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qcmbBxSort.AssociateLabelText = Nothing
        Me.qcmbBxSort.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbBxSort.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbBxSort.BackColor = System.Drawing.Color.White
        Me.qcmbBxSort.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBxSort.Editable = True
        Me.qcmbBxSort.FormattingEnabled = True
        Me.qcmbBxSort.GrowOnGotFocus = False
        Me.qcmbBxSort.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.Off
        Me.qcmbBxSort.HasAssociateLabel = False
        Me.qcmbBxSort.IsMasterFile = False
        Me.qcmbBxSort.Items.AddRange(New Object() {"L - Leave group", "A - Alpha"})
        Me.qcmbBxSort.Location = New System.Drawing.Point(184, 71)
        Me.qcmbBxSort.Name = "qcmbBxSort"
        Me.qcmbBxSort.Size = New System.Drawing.Size(130, 21)
        Me.qcmbBxSort.TabIndex = 1
        '
        'TeltanorLabel21
        '
        Me.TeltanorLabel21.AutoSize = True
        Me.TeltanorLabel21.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel21.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel21.BorderWidth = 1.3!
        Me.TeltanorLabel21.Location = New System.Drawing.Point(141, 74)
        Me.TeltanorLabel21.Name = "TeltanorLabel21"
        Me.TeltanorLabel21.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel21.Size = New System.Drawing.Size(43, 13)
        Me.TeltanorLabel21.TabIndex = 254
        Me.TeltanorLabel21.Text = "Sort by:"
        Me.TeltanorLabel21.WillDrawBorder = True
        '
        'qtxtBxRpTitle
        '
        Me.qtxtBxRpTitle.AllowNegativeNumbers = False
        Me.qtxtBxRpTitle.AssociateLabel = Nothing
        Me.qtxtBxRpTitle.AssociateLabelAutoSize = False
        Me.qtxtBxRpTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxRpTitle.AssociateLabelPadding = 0
        Me.qtxtBxRpTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBxRpTitle.AssociateLabelText = Nothing
        Me.qtxtBxRpTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxRpTitle.ChangeBackColorOnFocus = True
        Me.qtxtBxRpTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Generic
        Me.qtxtBxRpTitle.Editable = True
        Me.qtxtBxRpTitle.EnforceLowerCase = False
        Me.qtxtBxRpTitle.EnforceNormalCase = False
        Me.qtxtBxRpTitle.EnforceUpperCase = False
        Me.qtxtBxRpTitle.HasAssociateLabel = False
        Me.qtxtBxRpTitle.Location = New System.Drawing.Point(184, 44)
        Me.qtxtBxRpTitle.MaxLength = 30
        Me.qtxtBxRpTitle.MoneyPrecision = 2
        Me.qtxtBxRpTitle.Name = "qtxtBxRpTitle"
        Me.qtxtBxRpTitle.Size = New System.Drawing.Size(284, 20)
        Me.qtxtBxRpTitle.TabIndex = 0
        '
        'TeltanorLabel22
        '
        Me.TeltanorLabel22.AutoSize = True
        Me.TeltanorLabel22.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel22.BorderWidth = 1.3!
        Me.TeltanorLabel22.Location = New System.Drawing.Point(119, 47)
        Me.TeltanorLabel22.Name = "TeltanorLabel22"
        Me.TeltanorLabel22.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.Size = New System.Drawing.Size(65, 13)
        Me.TeltanorLabel22.TabIndex = 253
        Me.TeltanorLabel22.Text = "Report Title:"
        Me.TeltanorLabel22.WillDrawBorder = True
        '
        'qbttnBenefitStatus
        '
        Me.qbttnBenefitStatus.Location = New System.Drawing.Point(77, 257)
        Me.qbttnBenefitStatus.Name = "qbttnBenefitStatus"
        Me.qbttnBenefitStatus.Size = New System.Drawing.Size(26, 26)
        Me.qbttnBenefitStatus.TabIndex = 249
        Me.qbttnBenefitStatus.UseVisualStyleBackColor = True
        '
        'qtxtBenefitStatus5
        '
        Me.qtxtBenefitStatus5.AllowNegativeNumbers = False
        Me.qtxtBenefitStatus5.AssociateLabel = Nothing
        Me.qtxtBenefitStatus5.AssociateLabelAutoSize = False
        Me.qtxtBenefitStatus5.AssociateLabelHighlightOnFocus = False
        Me.qtxtBenefitStatus5.AssociateLabelPadding = 0
        Me.qtxtBenefitStatus5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBenefitStatus5.AssociateLabelText = Nothing
        Me.qtxtBenefitStatus5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBenefitStatus5.ChangeBackColorOnFocus = True
        Me.qtxtBenefitStatus5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Generic
        Me.qtxtBenefitStatus5.Editable = True
        Me.qtxtBenefitStatus5.EnforceLowerCase = False
        Me.qtxtBenefitStatus5.EnforceNormalCase = False
        Me.qtxtBenefitStatus5.EnforceUpperCase = False
        Me.qtxtBenefitStatus5.HasAssociateLabel = False
        Me.qtxtBenefitStatus5.Location = New System.Drawing.Point(328, 261)
        Me.qtxtBenefitStatus5.MaxLength = 2
        Me.qtxtBenefitStatus5.MoneyPrecision = 2
        Me.qtxtBenefitStatus5.Name = "qtxtBenefitStatus5"
        Me.qtxtBenefitStatus5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBenefitStatus5.TabIndex = 32
        '
        'qtxtBenefitStatus4
        '
        Me.qtxtBenefitStatus4.AllowNegativeNumbers = False
        Me.qtxtBenefitStatus4.AssociateLabel = Nothing
        Me.qtxtBenefitStatus4.AssociateLabelAutoSize = False
        Me.qtxtBenefitStatus4.AssociateLabelHighlightOnFocus = False
        Me.qtxtBenefitStatus4.AssociateLabelPadding = 0
        Me.qtxtBenefitStatus4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBenefitStatus4.AssociateLabelText = Nothing
        Me.qtxtBenefitStatus4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBenefitStatus4.ChangeBackColorOnFocus = True
        Me.qtxtBenefitStatus4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Generic
        Me.qtxtBenefitStatus4.Editable = True
        Me.qtxtBenefitStatus4.EnforceLowerCase = False
        Me.qtxtBenefitStatus4.EnforceNormalCase = False
        Me.qtxtBenefitStatus4.EnforceUpperCase = False
        Me.qtxtBenefitStatus4.HasAssociateLabel = False
        Me.qtxtBenefitStatus4.Location = New System.Drawing.Point(292, 261)
        Me.qtxtBenefitStatus4.MaxLength = 2
        Me.qtxtBenefitStatus4.MoneyPrecision = 2
        Me.qtxtBenefitStatus4.Name = "qtxtBenefitStatus4"
        Me.qtxtBenefitStatus4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBenefitStatus4.TabIndex = 31
        '
        'qtxtBenefitStatus3
        '
        Me.qtxtBenefitStatus3.AcceptsReturn = True
        Me.qtxtBenefitStatus3.AllowNegativeNumbers = False
        Me.qtxtBenefitStatus3.AssociateLabel = Nothing
        Me.qtxtBenefitStatus3.AssociateLabelAutoSize = False
        Me.qtxtBenefitStatus3.AssociateLabelHighlightOnFocus = False
        Me.qtxtBenefitStatus3.AssociateLabelPadding = 0
        Me.qtxtBenefitStatus3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBenefitStatus3.AssociateLabelText = Nothing
        Me.qtxtBenefitStatus3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBenefitStatus3.ChangeBackColorOnFocus = True
        Me.qtxtBenefitStatus3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Generic
        Me.qtxtBenefitStatus3.Editable = True
        Me.qtxtBenefitStatus3.EnforceLowerCase = False
        Me.qtxtBenefitStatus3.EnforceNormalCase = False
        Me.qtxtBenefitStatus3.EnforceUpperCase = False
        Me.qtxtBenefitStatus3.HasAssociateLabel = False
        Me.qtxtBenefitStatus3.Location = New System.Drawing.Point(256, 261)
        Me.qtxtBenefitStatus3.MaxLength = 2
        Me.qtxtBenefitStatus3.MoneyPrecision = 2
        Me.qtxtBenefitStatus3.Name = "qtxtBenefitStatus3"
        Me.qtxtBenefitStatus3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBenefitStatus3.TabIndex = 30
        '
        'qtxtBenefitStatus2
        '
        Me.qtxtBenefitStatus2.AllowNegativeNumbers = False
        Me.qtxtBenefitStatus2.AssociateLabel = Nothing
        Me.qtxtBenefitStatus2.AssociateLabelAutoSize = False
        Me.qtxtBenefitStatus2.AssociateLabelHighlightOnFocus = False
        Me.qtxtBenefitStatus2.AssociateLabelPadding = 0
        Me.qtxtBenefitStatus2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBenefitStatus2.AssociateLabelText = Nothing
        Me.qtxtBenefitStatus2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBenefitStatus2.ChangeBackColorOnFocus = True
        Me.qtxtBenefitStatus2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Generic
        Me.qtxtBenefitStatus2.Editable = True
        Me.qtxtBenefitStatus2.EnforceLowerCase = False
        Me.qtxtBenefitStatus2.EnforceNormalCase = False
        Me.qtxtBenefitStatus2.EnforceUpperCase = False
        Me.qtxtBenefitStatus2.HasAssociateLabel = False
        Me.qtxtBenefitStatus2.Location = New System.Drawing.Point(220, 261)
        Me.qtxtBenefitStatus2.MaxLength = 2
        Me.qtxtBenefitStatus2.MoneyPrecision = 2
        Me.qtxtBenefitStatus2.Name = "qtxtBenefitStatus2"
        Me.qtxtBenefitStatus2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBenefitStatus2.TabIndex = 29
        '
        'qtxtBenefitStatus1
        '
        Me.qtxtBenefitStatus1.AllowNegativeNumbers = False
        Me.qtxtBenefitStatus1.AssociateLabel = Nothing
        Me.qtxtBenefitStatus1.AssociateLabelAutoSize = False
        Me.qtxtBenefitStatus1.AssociateLabelHighlightOnFocus = False
        Me.qtxtBenefitStatus1.AssociateLabelPadding = 0
        Me.qtxtBenefitStatus1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBenefitStatus1.AssociateLabelText = Nothing
        Me.qtxtBenefitStatus1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBenefitStatus1.ChangeBackColorOnFocus = True
        Me.qtxtBenefitStatus1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Generic
        Me.qtxtBenefitStatus1.Editable = True
        Me.qtxtBenefitStatus1.EnforceLowerCase = False
        Me.qtxtBenefitStatus1.EnforceNormalCase = False
        Me.qtxtBenefitStatus1.EnforceUpperCase = False
        Me.qtxtBenefitStatus1.HasAssociateLabel = False
        Me.qtxtBenefitStatus1.Location = New System.Drawing.Point(184, 261)
        Me.qtxtBenefitStatus1.MaxLength = 2
        Me.qtxtBenefitStatus1.MoneyPrecision = 2
        Me.qtxtBenefitStatus1.Name = "qtxtBenefitStatus1"
        Me.qtxtBenefitStatus1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBenefitStatus1.TabIndex = 28
        '
        'qbttnPackageCode
        '
        Me.qbttnPackageCode.Location = New System.Drawing.Point(77, 289)
        Me.qbttnPackageCode.Name = "qbttnPackageCode"
        Me.qbttnPackageCode.Size = New System.Drawing.Size(26, 26)
        Me.qbttnPackageCode.TabIndex = 248
        Me.qbttnPackageCode.UseVisualStyleBackColor = True
        '
        'qtxtPackageCode5
        '
        Me.qtxtPackageCode5.AllowNegativeNumbers = False
        Me.qtxtPackageCode5.AssociateLabel = Nothing
        Me.qtxtPackageCode5.AssociateLabelAutoSize = False
        Me.qtxtPackageCode5.AssociateLabelHighlightOnFocus = False
        Me.qtxtPackageCode5.AssociateLabelPadding = 0
        Me.qtxtPackageCode5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPackageCode5.AssociateLabelText = Nothing
        Me.qtxtPackageCode5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageCode5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageCode5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPackageCode5.ChangeBackColorOnFocus = True
        Me.qtxtPackageCode5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Generic
        Me.qtxtPackageCode5.Editable = True
        Me.qtxtPackageCode5.EnforceLowerCase = False
        Me.qtxtPackageCode5.EnforceNormalCase = False
        Me.qtxtPackageCode5.EnforceUpperCase = False
        Me.qtxtPackageCode5.HasAssociateLabel = False
        Me.qtxtPackageCode5.Location = New System.Drawing.Point(328, 294)
        Me.qtxtPackageCode5.MaxLength = 2
        Me.qtxtPackageCode5.MoneyPrecision = 2
        Me.qtxtPackageCode5.Name = "qtxtPackageCode5"
        Me.qtxtPackageCode5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPackageCode5.TabIndex = 37
        '
        'qtxtPackageCode4
        '
        Me.qtxtPackageCode4.AllowNegativeNumbers = False
        Me.qtxtPackageCode4.AssociateLabel = Nothing
        Me.qtxtPackageCode4.AssociateLabelAutoSize = False
        Me.qtxtPackageCode4.AssociateLabelHighlightOnFocus = False
        Me.qtxtPackageCode4.AssociateLabelPadding = 0
        Me.qtxtPackageCode4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPackageCode4.AssociateLabelText = Nothing
        Me.qtxtPackageCode4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageCode4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageCode4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPackageCode4.ChangeBackColorOnFocus = True
        Me.qtxtPackageCode4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Generic
        Me.qtxtPackageCode4.Editable = True
        Me.qtxtPackageCode4.EnforceLowerCase = False
        Me.qtxtPackageCode4.EnforceNormalCase = False
        Me.qtxtPackageCode4.EnforceUpperCase = False
        Me.qtxtPackageCode4.HasAssociateLabel = False
        Me.qtxtPackageCode4.Location = New System.Drawing.Point(292, 294)
        Me.qtxtPackageCode4.MaxLength = 2
        Me.qtxtPackageCode4.MoneyPrecision = 2
        Me.qtxtPackageCode4.Name = "qtxtPackageCode4"
        Me.qtxtPackageCode4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPackageCode4.TabIndex = 36
        '
        'qtxtPackageCode3
        '
        Me.qtxtPackageCode3.AcceptsReturn = True
        Me.qtxtPackageCode3.AllowNegativeNumbers = False
        Me.qtxtPackageCode3.AssociateLabel = Nothing
        Me.qtxtPackageCode3.AssociateLabelAutoSize = False
        Me.qtxtPackageCode3.AssociateLabelHighlightOnFocus = False
        Me.qtxtPackageCode3.AssociateLabelPadding = 0
        Me.qtxtPackageCode3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPackageCode3.AssociateLabelText = Nothing
        Me.qtxtPackageCode3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageCode3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageCode3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPackageCode3.ChangeBackColorOnFocus = True
        Me.qtxtPackageCode3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Generic
        Me.qtxtPackageCode3.Editable = True
        Me.qtxtPackageCode3.EnforceLowerCase = False
        Me.qtxtPackageCode3.EnforceNormalCase = False
        Me.qtxtPackageCode3.EnforceUpperCase = False
        Me.qtxtPackageCode3.HasAssociateLabel = False
        Me.qtxtPackageCode3.Location = New System.Drawing.Point(256, 294)
        Me.qtxtPackageCode3.MaxLength = 2
        Me.qtxtPackageCode3.MoneyPrecision = 2
        Me.qtxtPackageCode3.Name = "qtxtPackageCode3"
        Me.qtxtPackageCode3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPackageCode3.TabIndex = 35
        '
        'qtxtPackageCode2
        '
        Me.qtxtPackageCode2.AllowNegativeNumbers = False
        Me.qtxtPackageCode2.AssociateLabel = Nothing
        Me.qtxtPackageCode2.AssociateLabelAutoSize = False
        Me.qtxtPackageCode2.AssociateLabelHighlightOnFocus = False
        Me.qtxtPackageCode2.AssociateLabelPadding = 0
        Me.qtxtPackageCode2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPackageCode2.AssociateLabelText = Nothing
        Me.qtxtPackageCode2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageCode2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageCode2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPackageCode2.ChangeBackColorOnFocus = True
        Me.qtxtPackageCode2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Generic
        Me.qtxtPackageCode2.Editable = True
        Me.qtxtPackageCode2.EnforceLowerCase = False
        Me.qtxtPackageCode2.EnforceNormalCase = False
        Me.qtxtPackageCode2.EnforceUpperCase = False
        Me.qtxtPackageCode2.HasAssociateLabel = False
        Me.qtxtPackageCode2.Location = New System.Drawing.Point(220, 294)
        Me.qtxtPackageCode2.MaxLength = 2
        Me.qtxtPackageCode2.MoneyPrecision = 2
        Me.qtxtPackageCode2.Name = "qtxtPackageCode2"
        Me.qtxtPackageCode2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPackageCode2.TabIndex = 34
        '
        'qtxtPackageCode1
        '
        Me.qtxtPackageCode1.AllowNegativeNumbers = False
        Me.qtxtPackageCode1.AssociateLabel = Nothing
        Me.qtxtPackageCode1.AssociateLabelAutoSize = False
        Me.qtxtPackageCode1.AssociateLabelHighlightOnFocus = False
        Me.qtxtPackageCode1.AssociateLabelPadding = 0
        Me.qtxtPackageCode1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtPackageCode1.AssociateLabelText = Nothing
        Me.qtxtPackageCode1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageCode1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageCode1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPackageCode1.ChangeBackColorOnFocus = True
        Me.qtxtPackageCode1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Generic
        Me.qtxtPackageCode1.Editable = True
        Me.qtxtPackageCode1.EnforceLowerCase = False
        Me.qtxtPackageCode1.EnforceNormalCase = False
        Me.qtxtPackageCode1.EnforceUpperCase = False
        Me.qtxtPackageCode1.HasAssociateLabel = False
        Me.qtxtPackageCode1.Location = New System.Drawing.Point(184, 294)
        Me.qtxtPackageCode1.MaxLength = 2
        Me.qtxtPackageCode1.MoneyPrecision = 2
        Me.qtxtPackageCode1.Name = "qtxtPackageCode1"
        Me.qtxtPackageCode1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPackageCode1.TabIndex = 33
        '
        'qtxtBU5
        '
        Me.qtxtBU5.AllowNegativeNumbers = False
        Me.qtxtBU5.AssociateLabel = Nothing
        Me.qtxtBU5.AssociateLabelAutoSize = False
        Me.qtxtBU5.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU5.AssociateLabelPadding = 0
        Me.qtxtBU5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBU5.AssociateLabelText = Nothing
        Me.qtxtBU5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU5.ChangeBackColorOnFocus = True
        Me.qtxtBU5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Generic
        Me.qtxtBU5.Editable = True
        Me.qtxtBU5.EnforceLowerCase = False
        Me.qtxtBU5.EnforceNormalCase = False
        Me.qtxtBU5.EnforceUpperCase = False
        Me.qtxtBU5.HasAssociateLabel = False
        Me.qtxtBU5.Location = New System.Drawing.Point(328, 229)
        Me.qtxtBU5.MaxLength = 2
        Me.qtxtBU5.MoneyPrecision = 2
        Me.qtxtBU5.Name = "qtxtBU5"
        Me.qtxtBU5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU5.TabIndex = 27
        '
        'qtxtBU4
        '
        Me.qtxtBU4.AllowNegativeNumbers = False
        Me.qtxtBU4.AssociateLabel = Nothing
        Me.qtxtBU4.AssociateLabelAutoSize = False
        Me.qtxtBU4.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU4.AssociateLabelPadding = 0
        Me.qtxtBU4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBU4.AssociateLabelText = Nothing
        Me.qtxtBU4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU4.ChangeBackColorOnFocus = True
        Me.qtxtBU4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Generic
        Me.qtxtBU4.Editable = True
        Me.qtxtBU4.EnforceLowerCase = False
        Me.qtxtBU4.EnforceNormalCase = False
        Me.qtxtBU4.EnforceUpperCase = False
        Me.qtxtBU4.HasAssociateLabel = False
        Me.qtxtBU4.Location = New System.Drawing.Point(292, 229)
        Me.qtxtBU4.MaxLength = 2
        Me.qtxtBU4.MoneyPrecision = 2
        Me.qtxtBU4.Name = "qtxtBU4"
        Me.qtxtBU4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU4.TabIndex = 26
        '
        'qtxtBU3
        '
        Me.qtxtBU3.AcceptsReturn = True
        Me.qtxtBU3.AllowNegativeNumbers = False
        Me.qtxtBU3.AssociateLabel = Nothing
        Me.qtxtBU3.AssociateLabelAutoSize = False
        Me.qtxtBU3.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU3.AssociateLabelPadding = 0
        Me.qtxtBU3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBU3.AssociateLabelText = Nothing
        Me.qtxtBU3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU3.ChangeBackColorOnFocus = True
        Me.qtxtBU3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Generic
        Me.qtxtBU3.Editable = True
        Me.qtxtBU3.EnforceLowerCase = False
        Me.qtxtBU3.EnforceNormalCase = False
        Me.qtxtBU3.EnforceUpperCase = False
        Me.qtxtBU3.HasAssociateLabel = False
        Me.qtxtBU3.Location = New System.Drawing.Point(256, 229)
        Me.qtxtBU3.MaxLength = 2
        Me.qtxtBU3.MoneyPrecision = 2
        Me.qtxtBU3.Name = "qtxtBU3"
        Me.qtxtBU3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU3.TabIndex = 25
        '
        'qtxtBU2
        '
        Me.qtxtBU2.AllowNegativeNumbers = False
        Me.qtxtBU2.AssociateLabel = Nothing
        Me.qtxtBU2.AssociateLabelAutoSize = False
        Me.qtxtBU2.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU2.AssociateLabelPadding = 0
        Me.qtxtBU2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBU2.AssociateLabelText = Nothing
        Me.qtxtBU2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU2.ChangeBackColorOnFocus = True
        Me.qtxtBU2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Generic
        Me.qtxtBU2.Editable = True
        Me.qtxtBU2.EnforceLowerCase = False
        Me.qtxtBU2.EnforceNormalCase = False
        Me.qtxtBU2.EnforceUpperCase = False
        Me.qtxtBU2.HasAssociateLabel = False
        Me.qtxtBU2.Location = New System.Drawing.Point(220, 229)
        Me.qtxtBU2.MaxLength = 2
        Me.qtxtBU2.MoneyPrecision = 2
        Me.qtxtBU2.Name = "qtxtBU2"
        Me.qtxtBU2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU2.TabIndex = 24
        '
        'qtxtBU1
        '
        Me.qtxtBU1.AllowNegativeNumbers = False
        Me.qtxtBU1.AssociateLabel = Nothing
        Me.qtxtBU1.AssociateLabelAutoSize = False
        Me.qtxtBU1.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU1.AssociateLabelPadding = 0
        Me.qtxtBU1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
        Me.qtxtBU1.AssociateLabelText = Nothing
        Me.qtxtBU1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU1.ChangeBackColorOnFocus = True
        Me.qtxtBU1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Generic
        Me.qtxtBU1.Editable = True
        Me.qtxtBU1.EnforceLowerCase = False
        Me.qtxtBU1.EnforceNormalCase = False
        Me.qtxtBU1.EnforceUpperCase = False
        Me.qtxtBU1.HasAssociateLabel = False
        Me.qtxtBU1.Location = New System.Drawing.Point(184, 229)
        Me.qtxtBU1.MaxLength = 2
        Me.qtxtBU1.MoneyPrecision = 2
        Me.qtxtBU1.Name = "qtxtBU1"
        Me.qtxtBU1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU1.TabIndex = 23
        '
        'qbttnBU
        '
        Me.qbttnBU.Location = New System.Drawing.Point(77, 225)
        Me.qbttnBU.Name = "qbttnBU"
        Me.qbttnBU.Size = New System.Drawing.Size(26, 26)
        Me.qbttnBU.TabIndex = 247
        Me.qbttnBU.UseVisualStyleBackColor = True
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(105, 232)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(79, 13)
        Me.TeltanorLabel1.TabIndex = 229
        Me.TeltanorLabel1.Text = "Bargaining Unit"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'TeltanorLabel5
        '
        Me.TeltanorLabel5.AutoSize = True
        Me.TeltanorLabel5.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel5.BorderWidth = 1.3!
        Me.TeltanorLabel5.Location = New System.Drawing.Point(106, 296)
        Me.TeltanorLabel5.Name = "TeltanorLabel5"
        Me.TeltanorLabel5.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.Size = New System.Drawing.Size(78, 13)
        Me.TeltanorLabel5.TabIndex = 246
        Me.TeltanorLabel5.Text = "Package Code"
        Me.TeltanorLabel5.WillDrawBorder = True
        '
        'TeltanorLabel24
        '
        Me.TeltanorLabel24.AutoSize = True
        Me.TeltanorLabel24.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel24.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel24.BorderWidth = 1.3!
        Me.TeltanorLabel24.Location = New System.Drawing.Point(109, 264)
        Me.TeltanorLabel24.Name = "TeltanorLabel24"
        Me.TeltanorLabel24.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel24.Size = New System.Drawing.Size(73, 13)
        Me.TeltanorLabel24.TabIndex = 245
        Me.TeltanorLabel24.Text = "Benefit Status"
        Me.TeltanorLabel24.WillDrawBorder = True
        '
        'TeltanorLabel13
        '
        Me.TeltanorLabel13.AutoSize = True
        Me.TeltanorLabel13.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel13.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel13.BorderWidth = 1.3!
        Me.TeltanorLabel13.Location = New System.Drawing.Point(231, 195)
        Me.TeltanorLabel13.Name = "TeltanorLabel13"
        Me.TeltanorLabel13.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel13.Size = New System.Drawing.Size(83, 13)
        Me.TeltanorLabel13.TabIndex = 289
        Me.TeltanorLabel13.Text = "Select Plan Add"
        Me.TeltanorLabel13.WillDrawBorder = True
        '
        'qbttnPlanAdd
        '
        Me.qbttnPlanAdd.Location = New System.Drawing.Point(317, 188)
        Me.qbttnPlanAdd.Name = "qbttnPlanAdd"
        Me.qbttnPlanAdd.Size = New System.Drawing.Size(26, 26)
        Me.qbttnPlanAdd.TabIndex = 290
        Me.qbttnPlanAdd.TabStop = False
        Me.qbttnPlanAdd.UseVisualStyleBackColor = True
        '
        'ucBM0830
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TeltanorLabel13)
        Me.Controls.Add(Me.qbttnPlanAdd)
        Me.Controls.Add(Me.TeltanorLabel18)
        Me.Controls.Add(Me.qbttnPlanFrom)
        Me.Controls.Add(Me.TeltanorLabel12)
        Me.Controls.Add(Me.qtxtPlanTo10)
        Me.Controls.Add(Me.TeltanorLabel11)
        Me.Controls.Add(Me.qtxtPlanTo9)
        Me.Controls.Add(Me.TeltanorLabel10)
        Me.Controls.Add(Me.qtxtPlanTo8)
        Me.Controls.Add(Me.TeltanorLabel9)
        Me.Controls.Add(Me.qtxtPlanTo7)
        Me.Controls.Add(Me.TeltanorLabel8)
        Me.Controls.Add(Me.qtxtPlanTo5)
        Me.Controls.Add(Me.TeltanorLabel6)
        Me.Controls.Add(Me.qtxtPlanTo4)
        Me.Controls.Add(Me.TeltanorLabel4)
        Me.Controls.Add(Me.qtxtPlanTo3)
        Me.Controls.Add(Me.TeltanorLabel3)
        Me.Controls.Add(Me.qtxtPlanTo2)
        Me.Controls.Add(Me.TeltanorLabel2)
        Me.Controls.Add(Me.qtxtPlanTo6)
        Me.Controls.Add(Me.TeltanorLabel20)
        Me.Controls.Add(Me.qtxtPlanTo1)
        Me.Controls.Add(Me.qtxtPlan10)
        Me.Controls.Add(Me.qtxtPlan9)
        Me.Controls.Add(Me.qtxtPlan8)
        Me.Controls.Add(Me.qtxtPlan7)
        Me.Controls.Add(Me.qtxtPlan6)
        Me.Controls.Add(Me.qtxtPlan5)
        Me.Controls.Add(Me.qtxtPlan4)
        Me.Controls.Add(Me.qtxtPlan3)
        Me.Controls.Add(Me.qtxtPlan2)
        Me.Controls.Add(Me.qtxtPlan1)
        Me.Controls.Add(Me.TeltanorLabel43)
        Me.Controls.Add(Me.qcmbBxRunMode)
        Me.Controls.Add(Me.TeltanorLabel7)
        Me.Controls.Add(Me.qcmbBxSort)
        Me.Controls.Add(Me.TeltanorLabel21)
        Me.Controls.Add(Me.qtxtBxRpTitle)
        Me.Controls.Add(Me.TeltanorLabel22)
        Me.Controls.Add(Me.qbttnBenefitStatus)
        Me.Controls.Add(Me.qtxtBenefitStatus5)
        Me.Controls.Add(Me.qtxtBenefitStatus4)
        Me.Controls.Add(Me.qtxtBenefitStatus3)
        Me.Controls.Add(Me.qtxtBenefitStatus2)
        Me.Controls.Add(Me.qtxtBenefitStatus1)
        Me.Controls.Add(Me.qbttnPackageCode)
        Me.Controls.Add(Me.qtxtPackageCode5)
        Me.Controls.Add(Me.qtxtPackageCode4)
        Me.Controls.Add(Me.qtxtPackageCode3)
        Me.Controls.Add(Me.qtxtPackageCode2)
        Me.Controls.Add(Me.qtxtPackageCode1)
        Me.Controls.Add(Me.qtxtBU5)
        Me.Controls.Add(Me.qtxtBU4)
        Me.Controls.Add(Me.qtxtBU3)
        Me.Controls.Add(Me.qtxtBU2)
        Me.Controls.Add(Me.qtxtBU1)
        Me.Controls.Add(Me.qbttnBU)
        Me.Controls.Add(Me.TeltanorLabel1)
        Me.Controls.Add(Me.TeltanorLabel5)
        Me.Controls.Add(Me.TeltanorLabel24)
        Me.Name = "ucBM0830"
        Me.Size = New System.Drawing.Size(887, 656)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TeltanorLabel18 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qbttnPlanFrom As System.Windows.Forms.Button
    Friend WithEvents TeltanorLabel12 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtPlanTo10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel11 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtPlanTo9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel10 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtPlanTo8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel9 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtPlanTo7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel8 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtPlanTo5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel6 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtPlanTo4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel4 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtPlanTo3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel3 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtPlanTo2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtPlanTo6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel20 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtPlanTo1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPlan10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPlan9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPlan8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPlan7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPlan6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPlan5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPlan4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPlan3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPlan2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPlan1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel43 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbBxRunMode As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel7 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbBxSort As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel21 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtBxRpTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel22 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qbttnBenefitStatus As System.Windows.Forms.Button
    Friend WithEvents qtxtBenefitStatus5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBenefitStatus4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBenefitStatus3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBenefitStatus2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBenefitStatus1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qbttnPackageCode As System.Windows.Forms.Button
    Friend WithEvents qtxtPackageCode5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPackageCode4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPackageCode3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPackageCode2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPackageCode1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qbttnBU As System.Windows.Forms.Button
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel5 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel24 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel13 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qbttnPlanAdd As System.Windows.Forms.Button

End Class
