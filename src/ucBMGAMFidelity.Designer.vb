<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucBMGAMFidelity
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
        Me.tabctrlMain = New System.Windows.Forms.TabControl()
        Me.tabFilePrep = New System.Windows.Forms.TabPage()
        Me.grpCustom = New System.Windows.Forms.GroupBox()
        Me.rbBM0405 = New System.Windows.Forms.RadioButton()
        Me.rbBMOE03 = New System.Windows.Forms.RadioButton()
        Me.rbBMOE02 = New System.Windows.Forms.RadioButton()
        Me.rbBMOE01 = New System.Windows.Forms.RadioButton()
        Me.tabctrlBM0400 = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TeltanorLabel6 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel5 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel32 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbCobra = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbSection125 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel29 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel30 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbPrimary = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbAmountRule = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbRulesFlag = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel4 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qdateDeactivate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qdatePlanPost = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qdateElection = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.TeltanorLabel10 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.qlblSsnMaskExp = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbBxSsnMask = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qlblSsnMask = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbRunMode = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qlblActivate = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtBxRpTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel22 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.tabctrlBM0401 = New System.Windows.Forms.TabPage()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.TeltanorLabel12 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbBxSsnMask3 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel13 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbRunMode2 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel19 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtBxRpTitle3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel23 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.TeltanorLabel14 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbCobra2 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbSection1252 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel15 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel16 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbPrimary2 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbAmountRule2 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel17 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbRulesFlag2 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel18 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qdatePlanPost2 = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.TeltanorLabel20 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qdateElection2 = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.TeltanorLabel21 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.tabctrlDependentUpdate = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TeltanorLabel7 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbBxSsnMask2 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel8 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtBxRpTitle2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel9 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbMode = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel34 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.TeltanorLabel11 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtBxYr = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qlblYr = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qdtpEndDate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.qlblPayDate = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.UcMFPackageCode1 = New RalviDor.ucMFPackageCode()
        Me.tabctrlMain.SuspendLayout()
        Me.tabFilePrep.SuspendLayout()
        Me.grpCustom.SuspendLayout()
        Me.tabctrlBM0400.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.tabctrlBM0401.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.tabctrlDependentUpdate.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabctrlMain
        '
        Me.tabctrlMain.Controls.Add(Me.tabFilePrep)
        Me.tabctrlMain.Controls.Add(Me.tabctrlBM0400)
        Me.tabctrlMain.Controls.Add(Me.tabctrlBM0401)
        Me.tabctrlMain.Controls.Add(Me.tabctrlDependentUpdate)
        Me.tabctrlMain.Location = New System.Drawing.Point(18, 49)
        Me.tabctrlMain.Name = "tabctrlMain"
        Me.tabctrlMain.SelectedIndex = 0
        Me.tabctrlMain.Size = New System.Drawing.Size(735, 495)
        Me.tabctrlMain.TabIndex = 2
        '
        'tabFilePrep
        '
        Me.tabFilePrep.BackColor = System.Drawing.SystemColors.Control
        Me.tabFilePrep.Controls.Add(Me.grpCustom)
        Me.tabFilePrep.Location = New System.Drawing.Point(4, 22)
        Me.tabFilePrep.Name = "tabFilePrep"
        Me.tabFilePrep.Padding = New System.Windows.Forms.Padding(3)
        Me.tabFilePrep.Size = New System.Drawing.Size(727, 469)
        Me.tabFilePrep.TabIndex = 1
        Me.tabFilePrep.Text = "File Prep"
        '
        'grpCustom
        '
        Me.grpCustom.Controls.Add(Me.rbBM0405)
        Me.grpCustom.Controls.Add(Me.rbBMOE03)
        Me.grpCustom.Controls.Add(Me.rbBMOE02)
        Me.grpCustom.Controls.Add(Me.rbBMOE01)
        Me.grpCustom.Location = New System.Drawing.Point(197, 86)
        Me.grpCustom.Name = "grpCustom"
        Me.grpCustom.Size = New System.Drawing.Size(272, 162)
        Me.grpCustom.TabIndex = 3
        Me.grpCustom.TabStop = False
        Me.grpCustom.Text = "Select Job"
        '
        'rbBM0405
        '
        Me.rbBM0405.AutoSize = True
        Me.rbBM0405.Location = New System.Drawing.Point(24, 98)
        Me.rbBM0405.Name = "rbBM0405"
        Me.rbBM0405.Size = New System.Drawing.Size(65, 17)
        Me.rbBM0405.TabIndex = 7
        Me.rbBM0405.TabStop = True
        Me.rbBM0405.Text = "BM0405"
        Me.rbBM0405.UseVisualStyleBackColor = True
        '
        'rbBMOE03
        '
        Me.rbBMOE03.AutoSize = True
        Me.rbBMOE03.Location = New System.Drawing.Point(24, 75)
        Me.rbBMOE03.Name = "rbBMOE03"
        Me.rbBMOE03.Size = New System.Drawing.Size(68, 17)
        Me.rbBMOE03.TabIndex = 6
        Me.rbBMOE03.TabStop = True
        Me.rbBMOE03.Text = "BMOE03"
        Me.rbBMOE03.UseVisualStyleBackColor = True
        '
        'rbBMOE02
        '
        Me.rbBMOE02.AutoSize = True
        Me.rbBMOE02.Location = New System.Drawing.Point(24, 47)
        Me.rbBMOE02.Name = "rbBMOE02"
        Me.rbBMOE02.Size = New System.Drawing.Size(68, 17)
        Me.rbBMOE02.TabIndex = 5
        Me.rbBMOE02.TabStop = True
        Me.rbBMOE02.Text = "BMOE02"
        Me.rbBMOE02.UseVisualStyleBackColor = True
        '
        'rbBMOE01
        '
        Me.rbBMOE01.AutoSize = True
        Me.rbBMOE01.Location = New System.Drawing.Point(24, 19)
        Me.rbBMOE01.Name = "rbBMOE01"
        Me.rbBMOE01.Size = New System.Drawing.Size(68, 17)
        Me.rbBMOE01.TabIndex = 4
        Me.rbBMOE01.TabStop = True
        Me.rbBMOE01.Text = "BMOE01"
        Me.rbBMOE01.UseVisualStyleBackColor = True
        '
        'tabctrlBM0400
        '
        Me.tabctrlBM0400.BackColor = System.Drawing.SystemColors.Control
        Me.tabctrlBM0400.Controls.Add(Me.GroupBox2)
        Me.tabctrlBM0400.Controls.Add(Me.GroupBox1)
        Me.tabctrlBM0400.Location = New System.Drawing.Point(4, 22)
        Me.tabctrlBM0400.Name = "tabctrlBM0400"
        Me.tabctrlBM0400.Padding = New System.Windows.Forms.Padding(3)
        Me.tabctrlBM0400.Size = New System.Drawing.Size(727, 469)
        Me.tabctrlBM0400.TabIndex = 3
        Me.tabctrlBM0400.Text = "Coverage Update (BM0400)"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.TeltanorLabel6)
        Me.GroupBox2.Controls.Add(Me.TeltanorLabel5)
        Me.GroupBox2.Controls.Add(Me.TeltanorLabel32)
        Me.GroupBox2.Controls.Add(Me.qcmbCobra)
        Me.GroupBox2.Controls.Add(Me.qcmbSection125)
        Me.GroupBox2.Controls.Add(Me.TeltanorLabel29)
        Me.GroupBox2.Controls.Add(Me.TeltanorLabel30)
        Me.GroupBox2.Controls.Add(Me.qcmbPrimary)
        Me.GroupBox2.Controls.Add(Me.qcmbAmountRule)
        Me.GroupBox2.Controls.Add(Me.TeltanorLabel3)
        Me.GroupBox2.Controls.Add(Me.qcmbRulesFlag)
        Me.GroupBox2.Controls.Add(Me.TeltanorLabel4)
        Me.GroupBox2.Controls.Add(Me.UcMFPackageCode1)
        Me.GroupBox2.Controls.Add(Me.qdateDeactivate)
        Me.GroupBox2.Controls.Add(Me.TeltanorLabel2)
        Me.GroupBox2.Controls.Add(Me.qdatePlanPost)
        Me.GroupBox2.Controls.Add(Me.TeltanorLabel1)
        Me.GroupBox2.Controls.Add(Me.qdateElection)
        Me.GroupBox2.Controls.Add(Me.TeltanorLabel10)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 160)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(715, 303)
        Me.GroupBox2.TabIndex = 308
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Benefit Information/Rules"
        '
        'TeltanorLabel6
        '
        Me.TeltanorLabel6.AutoSize = True
        Me.TeltanorLabel6.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel6.BorderWidth = 1.3!
        Me.TeltanorLabel6.Location = New System.Drawing.Point(197, 103)
        Me.TeltanorLabel6.Name = "TeltanorLabel6"
        Me.TeltanorLabel6.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.Size = New System.Drawing.Size(236, 13)
        Me.TeltanorLabel6.TabIndex = 333
        Me.TeltanorLabel6.Text = "(default code for package with only $USR plans)"
        Me.TeltanorLabel6.WillDrawBorder = True
        '
        'TeltanorLabel5
        '
        Me.TeltanorLabel5.AutoSize = True
        Me.TeltanorLabel5.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel5.BorderWidth = 1.3!
        Me.TeltanorLabel5.Location = New System.Drawing.Point(265, 73)
        Me.TeltanorLabel5.Name = "TeltanorLabel5"
        Me.TeltanorLabel5.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.Size = New System.Drawing.Size(188, 13)
        Me.TeltanorLabel5.TabIndex = 332
        Me.TeltanorLabel5.Text = "(Only used if importing chamged emps)"
        Me.TeltanorLabel5.WillDrawBorder = True
        '
        'TeltanorLabel32
        '
        Me.TeltanorLabel32.AutoSize = True
        Me.TeltanorLabel32.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel32.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel32.BorderWidth = 1.3!
        Me.TeltanorLabel32.Location = New System.Drawing.Point(114, 213)
        Me.TeltanorLabel32.Name = "TeltanorLabel32"
        Me.TeltanorLabel32.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel32.Size = New System.Drawing.Size(41, 13)
        Me.TeltanorLabel32.TabIndex = 330
        Me.TeltanorLabel32.Text = "Primary"
        Me.TeltanorLabel32.WillDrawBorder = True
        '
        'qcmbCobra
        '
        Me.qcmbCobra.AssociateLabel = Nothing
        Me.qcmbCobra.AssociateLabelAutoSize = False
        Me.qcmbCobra.AssociateLabelHighlightOnFocus = False
        Me.qcmbCobra.AssociateLabelPadding = 0
        Me.qcmbCobra.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbCobra.AssociateLabelText = Nothing
        Me.qcmbCobra.BackColor = System.Drawing.Color.White
        Me.qcmbCobra.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbCobra.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbCobra.Editable = True
        Me.qcmbCobra.FormattingEnabled = True
        Me.qcmbCobra.GrowOnGotFocus = False
        Me.qcmbCobra.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbCobra.HasAssociateLabel = False
        Me.qcmbCobra.IsMasterFile = False
        Me.qcmbCobra.Location = New System.Drawing.Point(161, 237)
        Me.qcmbCobra.Name = "qcmbCobra"
        Me.qcmbCobra.Size = New System.Drawing.Size(53, 21)
        Me.qcmbCobra.TabIndex = 8
        '
        'qcmbSection125
        '
        Me.qcmbSection125.AssociateLabel = Nothing
        Me.qcmbSection125.AssociateLabelAutoSize = False
        Me.qcmbSection125.AssociateLabelHighlightOnFocus = False
        Me.qcmbSection125.AssociateLabelPadding = 0
        Me.qcmbSection125.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbSection125.AssociateLabelText = Nothing
        Me.qcmbSection125.BackColor = System.Drawing.Color.White
        Me.qcmbSection125.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSection125.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSection125.Editable = True
        Me.qcmbSection125.FormattingEnabled = True
        Me.qcmbSection125.GrowOnGotFocus = False
        Me.qcmbSection125.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbSection125.HasAssociateLabel = False
        Me.qcmbSection125.IsMasterFile = False
        Me.qcmbSection125.Location = New System.Drawing.Point(161, 183)
        Me.qcmbSection125.Name = "qcmbSection125"
        Me.qcmbSection125.Size = New System.Drawing.Size(53, 21)
        Me.qcmbSection125.TabIndex = 6
        '
        'TeltanorLabel29
        '
        Me.TeltanorLabel29.AutoSize = True
        Me.TeltanorLabel29.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel29.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel29.BorderWidth = 1.3!
        Me.TeltanorLabel29.Location = New System.Drawing.Point(85, 187)
        Me.TeltanorLabel29.Name = "TeltanorLabel29"
        Me.TeltanorLabel29.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel29.Size = New System.Drawing.Size(64, 13)
        Me.TeltanorLabel29.TabIndex = 329
        Me.TeltanorLabel29.Text = "Section 125"
        Me.TeltanorLabel29.WillDrawBorder = True
        '
        'TeltanorLabel30
        '
        Me.TeltanorLabel30.AutoSize = True
        Me.TeltanorLabel30.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel30.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel30.BorderWidth = 1.3!
        Me.TeltanorLabel30.Location = New System.Drawing.Point(120, 245)
        Me.TeltanorLabel30.Name = "TeltanorLabel30"
        Me.TeltanorLabel30.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel30.Size = New System.Drawing.Size(35, 13)
        Me.TeltanorLabel30.TabIndex = 331
        Me.TeltanorLabel30.Text = "Cobra"
        Me.TeltanorLabel30.WillDrawBorder = True
        '
        'qcmbPrimary
        '
        Me.qcmbPrimary.AssociateLabel = Nothing
        Me.qcmbPrimary.AssociateLabelAutoSize = False
        Me.qcmbPrimary.AssociateLabelHighlightOnFocus = False
        Me.qcmbPrimary.AssociateLabelPadding = 0
        Me.qcmbPrimary.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbPrimary.AssociateLabelText = Nothing
        Me.qcmbPrimary.BackColor = System.Drawing.Color.White
        Me.qcmbPrimary.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbPrimary.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbPrimary.Editable = True
        Me.qcmbPrimary.FormattingEnabled = True
        Me.qcmbPrimary.GrowOnGotFocus = False
        Me.qcmbPrimary.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbPrimary.HasAssociateLabel = False
        Me.qcmbPrimary.IsMasterFile = False
        Me.qcmbPrimary.Location = New System.Drawing.Point(161, 210)
        Me.qcmbPrimary.Name = "qcmbPrimary"
        Me.qcmbPrimary.Size = New System.Drawing.Size(53, 21)
        Me.qcmbPrimary.TabIndex = 7
        '
        'qcmbAmountRule
        '
        Me.qcmbAmountRule.AssociateLabel = Nothing
        Me.qcmbAmountRule.AssociateLabelAutoSize = False
        Me.qcmbAmountRule.AssociateLabelHighlightOnFocus = False
        Me.qcmbAmountRule.AssociateLabelPadding = 0
        Me.qcmbAmountRule.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbAmountRule.AssociateLabelText = Nothing
        Me.qcmbAmountRule.BackColor = System.Drawing.Color.White
        Me.qcmbAmountRule.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbAmountRule.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbAmountRule.Editable = True
        Me.qcmbAmountRule.FormattingEnabled = True
        Me.qcmbAmountRule.GrowOnGotFocus = False
        Me.qcmbAmountRule.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.TextOnly
        Me.qcmbAmountRule.HasAssociateLabel = False
        Me.qcmbAmountRule.IsMasterFile = False
        Me.qcmbAmountRule.Location = New System.Drawing.Point(161, 156)
        Me.qcmbAmountRule.Name = "qcmbAmountRule"
        Me.qcmbAmountRule.Size = New System.Drawing.Size(157, 21)
        Me.qcmbAmountRule.TabIndex = 5
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.AutoSize = True
        Me.TeltanorLabel3.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel3.BorderWidth = 1.3!
        Me.TeltanorLabel3.Location = New System.Drawing.Point(79, 159)
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.Size = New System.Drawing.Size(76, 13)
        Me.TeltanorLabel3.TabIndex = 325
        Me.TeltanorLabel3.Text = "Amounts Rule:"
        Me.TeltanorLabel3.WillDrawBorder = True
        '
        'qcmbRulesFlag
        '
        Me.qcmbRulesFlag.AssociateLabel = Nothing
        Me.qcmbRulesFlag.AssociateLabelAutoSize = False
        Me.qcmbRulesFlag.AssociateLabelHighlightOnFocus = False
        Me.qcmbRulesFlag.AssociateLabelPadding = 0
        Me.qcmbRulesFlag.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbRulesFlag.AssociateLabelText = Nothing
        Me.qcmbRulesFlag.BackColor = System.Drawing.Color.White
        Me.qcmbRulesFlag.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbRulesFlag.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbRulesFlag.Editable = True
        Me.qcmbRulesFlag.FormattingEnabled = True
        Me.qcmbRulesFlag.GrowOnGotFocus = False
        Me.qcmbRulesFlag.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.TextOnly
        Me.qcmbRulesFlag.HasAssociateLabel = False
        Me.qcmbRulesFlag.IsMasterFile = False
        Me.qcmbRulesFlag.Location = New System.Drawing.Point(161, 129)
        Me.qcmbRulesFlag.Name = "qcmbRulesFlag"
        Me.qcmbRulesFlag.Size = New System.Drawing.Size(157, 21)
        Me.qcmbRulesFlag.TabIndex = 4
        '
        'TeltanorLabel4
        '
        Me.TeltanorLabel4.AutoSize = True
        Me.TeltanorLabel4.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel4.BorderWidth = 1.3!
        Me.TeltanorLabel4.Location = New System.Drawing.Point(49, 132)
        Me.TeltanorLabel4.Name = "TeltanorLabel4"
        Me.TeltanorLabel4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.Size = New System.Drawing.Size(106, 13)
        Me.TeltanorLabel4.TabIndex = 324
        Me.TeltanorLabel4.Text = "Package Rules Flag:"
        Me.TeltanorLabel4.WillDrawBorder = True
        '
        'qdateDeactivate
        '
        Me.qdateDeactivate.AssociateLabel = Nothing
        Me.qdateDeactivate.AssociateLabelAutoSize = False
        Me.qdateDeactivate.AssociateLabelHighlightOnFocus = False
        Me.qdateDeactivate.AssociateLabelPadding = 0
        Me.qdateDeactivate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qdateDeactivate.AssociateLabelText = Nothing
        Me.qdateDeactivate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateDeactivate.ChangeBackColorOnFocus = True
        Me.qdateDeactivate.CustomFormat = "MM/dd/yyyy"
        Me.qdateDeactivate.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.None
        Me.qdateDeactivate.DateOnScreen = New Date(2008, 11, 24, 0, 0, 0, 0)
        Me.qdateDeactivate.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.MMDDYYYY
        Me.qdateDeactivate.Editable = True
        Me.qdateDeactivate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateDeactivate.HasAssociateLabel = False
        Me.qdateDeactivate.Location = New System.Drawing.Point(161, 71)
        Me.qdateDeactivate.Name = "qdateDeactivate"
        Me.qdateDeactivate.Size = New System.Drawing.Size(98, 20)
        Me.qdateDeactivate.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.OneMonthOnly
        Me.qdateDeactivate.TabIndex = 2
        Me.qdateDeactivate.TabStop = False
        Me.qdateDeactivate.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = True
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = 1.3!
        Me.TeltanorLabel2.Location = New System.Drawing.Point(64, 73)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(88, 13)
        Me.TeltanorLabel2.TabIndex = 80
        Me.TeltanorLabel2.Text = "Deactivate Date:"
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'qdatePlanPost
        '
        Me.qdatePlanPost.AssociateLabel = Nothing
        Me.qdatePlanPost.AssociateLabelAutoSize = False
        Me.qdatePlanPost.AssociateLabelHighlightOnFocus = False
        Me.qdatePlanPost.AssociateLabelPadding = 0
        Me.qdatePlanPost.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qdatePlanPost.AssociateLabelText = Nothing
        Me.qdatePlanPost.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdatePlanPost.ChangeBackColorOnFocus = True
        Me.qdatePlanPost.CustomFormat = "MM/dd/yyyy"
        Me.qdatePlanPost.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.None
        Me.qdatePlanPost.DateOnScreen = New Date(2008, 11, 24, 0, 0, 0, 0)
        Me.qdatePlanPost.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.MMDDYYYY
        Me.qdatePlanPost.Editable = True
        Me.qdatePlanPost.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatePlanPost.HasAssociateLabel = False
        Me.qdatePlanPost.Location = New System.Drawing.Point(161, 45)
        Me.qdatePlanPost.Name = "qdatePlanPost"
        Me.qdatePlanPost.Size = New System.Drawing.Size(98, 20)
        Me.qdatePlanPost.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.OneMonthOnly
        Me.qdatePlanPost.TabIndex = 1
        Me.qdatePlanPost.TabStop = False
        Me.qdatePlanPost.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(71, 47)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(81, 13)
        Me.TeltanorLabel1.TabIndex = 78
        Me.TeltanorLabel1.Text = "Plan Post Date:"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'qdateElection
        '
        Me.qdateElection.AssociateLabel = Nothing
        Me.qdateElection.AssociateLabelAutoSize = False
        Me.qdateElection.AssociateLabelHighlightOnFocus = False
        Me.qdateElection.AssociateLabelPadding = 0
        Me.qdateElection.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qdateElection.AssociateLabelText = Nothing
        Me.qdateElection.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateElection.ChangeBackColorOnFocus = True
        Me.qdateElection.CustomFormat = "MM/dd/yyyy"
        Me.qdateElection.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.None
        Me.qdateElection.DateOnScreen = New Date(2018, 11, 5, 0, 0, 0, 0)
        Me.qdateElection.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.MMDDYYYY
        Me.qdateElection.Editable = True
        Me.qdateElection.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateElection.HasAssociateLabel = False
        Me.qdateElection.Location = New System.Drawing.Point(161, 19)
        Me.qdateElection.Name = "qdateElection"
        Me.qdateElection.Size = New System.Drawing.Size(98, 20)
        Me.qdateElection.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.OneMonthOnly
        Me.qdateElection.TabIndex = 0
        Me.qdateElection.TabStop = False
        Me.qdateElection.Value = New Date(2018, 11, 5, 0, 0, 0, 0)
        '
        'TeltanorLabel10
        '
        Me.TeltanorLabel10.AutoSize = True
        Me.TeltanorLabel10.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel10.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel10.BorderWidth = 1.3!
        Me.TeltanorLabel10.Location = New System.Drawing.Point(78, 21)
        Me.TeltanorLabel10.Name = "TeltanorLabel10"
        Me.TeltanorLabel10.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel10.Size = New System.Drawing.Size(74, 13)
        Me.TeltanorLabel10.TabIndex = 76
        Me.TeltanorLabel10.Text = "Election Date:"
        Me.TeltanorLabel10.WillDrawBorder = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.qlblSsnMaskExp)
        Me.GroupBox1.Controls.Add(Me.qcmbBxSsnMask)
        Me.GroupBox1.Controls.Add(Me.qlblSsnMask)
        Me.GroupBox1.Controls.Add(Me.qcmbRunMode)
        Me.GroupBox1.Controls.Add(Me.qlblActivate)
        Me.GroupBox1.Controls.Add(Me.qtxtBxRpTitle)
        Me.GroupBox1.Controls.Add(Me.TeltanorLabel22)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(715, 148)
        Me.GroupBox1.TabIndex = 307
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Report parameters"
        '
        'qlblSsnMaskExp
        '
        Me.qlblSsnMaskExp.AutoSize = True
        Me.qlblSsnMaskExp.BorderColor = System.Drawing.Color.Blue
        Me.qlblSsnMaskExp.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblSsnMaskExp.BorderWidth = 1.3!
        Me.qlblSsnMaskExp.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.qlblSsnMaskExp.Location = New System.Drawing.Point(282, 88)
        Me.qlblSsnMaskExp.Name = "qlblSsnMaskExp"
        Me.qlblSsnMaskExp.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblSsnMaskExp.Size = New System.Drawing.Size(176, 13)
        Me.qlblSsnMaskExp.TabIndex = 313
        Me.qlblSsnMaskExp.Text = "0 = none, 1-9 = mask, L/R = ExtRef"
        Me.qlblSsnMaskExp.WillDrawBorder = True
        '
        'qcmbBxSsnMask
        '
        Me.qcmbBxSsnMask.AssociateLabel = Nothing
        Me.qcmbBxSsnMask.AssociateLabelAutoSize = False
        Me.qcmbBxSsnMask.AssociateLabelHighlightOnFocus = False
        Me.qcmbBxSsnMask.AssociateLabelPadding = 0
        Me.qcmbBxSsnMask.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbBxSsnMask.AssociateLabelText = Nothing
        Me.qcmbBxSsnMask.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.qcmbBxSsnMask.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbBxSsnMask.BackColor = System.Drawing.Color.White
        Me.qcmbBxSsnMask.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBxSsnMask.Editable = True
        Me.qcmbBxSsnMask.FormattingEnabled = True
        Me.qcmbBxSsnMask.GrowOnGotFocus = False
        Me.qcmbBxSsnMask.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbBxSsnMask.HasAssociateLabel = False
        Me.qcmbBxSsnMask.IsMasterFile = False
        Me.qcmbBxSsnMask.Items.AddRange(New Object() {"Select One ...", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "L", "R"})
        Me.qcmbBxSsnMask.Location = New System.Drawing.Point(161, 85)
        Me.qcmbBxSsnMask.MaxLength = 1
        Me.qcmbBxSsnMask.Name = "qcmbBxSsnMask"
        Me.qcmbBxSsnMask.Size = New System.Drawing.Size(115, 21)
        Me.qcmbBxSsnMask.TabIndex = 2
        '
        'qlblSsnMask
        '
        Me.qlblSsnMask.AutoSize = True
        Me.qlblSsnMask.BorderColor = System.Drawing.Color.Blue
        Me.qlblSsnMask.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblSsnMask.BorderWidth = 1.3!
        Me.qlblSsnMask.Location = New System.Drawing.Point(79, 88)
        Me.qlblSsnMask.Name = "qlblSsnMask"
        Me.qlblSsnMask.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblSsnMask.Size = New System.Drawing.Size(75, 13)
        Me.qlblSsnMask.TabIndex = 312
        Me.qlblSsnMask.Text = "SSN Masking:"
        Me.qlblSsnMask.WillDrawBorder = True
        '
        'qcmbRunMode
        '
        Me.qcmbRunMode.AssociateLabel = Nothing
        Me.qcmbRunMode.AssociateLabelAutoSize = False
        Me.qcmbRunMode.AssociateLabelHighlightOnFocus = False
        Me.qcmbRunMode.AssociateLabelPadding = 0
        Me.qcmbRunMode.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbRunMode.AssociateLabelText = Nothing
        Me.qcmbRunMode.BackColor = System.Drawing.Color.White
        Me.qcmbRunMode.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbRunMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbRunMode.Editable = True
        Me.qcmbRunMode.FormattingEnabled = True
        Me.qcmbRunMode.GrowOnGotFocus = False
        Me.qcmbRunMode.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbRunMode.HasAssociateLabel = False
        Me.qcmbRunMode.IsMasterFile = False
        Me.qcmbRunMode.Location = New System.Drawing.Point(161, 58)
        Me.qcmbRunMode.Name = "qcmbRunMode"
        Me.qcmbRunMode.Size = New System.Drawing.Size(292, 21)
        Me.qcmbRunMode.TabIndex = 1
        '
        'qlblActivate
        '
        Me.qlblActivate.AutoSize = True
        Me.qlblActivate.BorderColor = System.Drawing.Color.Blue
        Me.qlblActivate.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblActivate.BorderWidth = 1.3!
        Me.qlblActivate.Location = New System.Drawing.Point(94, 61)
        Me.qlblActivate.Name = "qlblActivate"
        Me.qlblActivate.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblActivate.Size = New System.Drawing.Size(60, 13)
        Me.qlblActivate.TabIndex = 311
        Me.qlblActivate.Text = "Run Mode:"
        Me.qlblActivate.WillDrawBorder = True
        '
        'qtxtBxRpTitle
        '
        Me.qtxtBxRpTitle.AllowNegativeNumbers = False
        Me.qtxtBxRpTitle.AssociateLabel = Nothing
        Me.qtxtBxRpTitle.AssociateLabelAutoSize = False
        Me.qtxtBxRpTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxRpTitle.AssociateLabelPadding = 0
        Me.qtxtBxRpTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtBxRpTitle.AssociateLabelText = Nothing
        Me.qtxtBxRpTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxRpTitle.ChangeBackColorOnFocus = True
        Me.qtxtBxRpTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtBxRpTitle.Editable = True
        Me.qtxtBxRpTitle.EnforceLowerCase = False
        Me.qtxtBxRpTitle.EnforceNormalCase = False
        Me.qtxtBxRpTitle.EnforceUpperCase = False
        Me.qtxtBxRpTitle.HasAssociateLabel = False
        Me.qtxtBxRpTitle.Location = New System.Drawing.Point(161, 32)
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
        Me.TeltanorLabel22.Location = New System.Drawing.Point(90, 35)
        Me.TeltanorLabel22.Name = "TeltanorLabel22"
        Me.TeltanorLabel22.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.Size = New System.Drawing.Size(62, 13)
        Me.TeltanorLabel22.TabIndex = 308
        Me.TeltanorLabel22.Text = "Report Title"
        Me.TeltanorLabel22.WillDrawBorder = True
        '
        'tabctrlBM0401
        '
        Me.tabctrlBM0401.BackColor = System.Drawing.SystemColors.Control
        Me.tabctrlBM0401.Controls.Add(Me.GroupBox6)
        Me.tabctrlBM0401.Controls.Add(Me.GroupBox5)
        Me.tabctrlBM0401.Location = New System.Drawing.Point(4, 22)
        Me.tabctrlBM0401.Name = "tabctrlBM0401"
        Me.tabctrlBM0401.Padding = New System.Windows.Forms.Padding(3)
        Me.tabctrlBM0401.Size = New System.Drawing.Size(727, 469)
        Me.tabctrlBM0401.TabIndex = 4
        Me.tabctrlBM0401.Text = "Coverage Update (BM0401)"
        '
        'GroupBox6
        '
        Me.GroupBox6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox6.Controls.Add(Me.TeltanorLabel12)
        Me.GroupBox6.Controls.Add(Me.qcmbBxSsnMask3)
        Me.GroupBox6.Controls.Add(Me.TeltanorLabel13)
        Me.GroupBox6.Controls.Add(Me.qcmbRunMode2)
        Me.GroupBox6.Controls.Add(Me.TeltanorLabel19)
        Me.GroupBox6.Controls.Add(Me.qtxtBxRpTitle3)
        Me.GroupBox6.Controls.Add(Me.TeltanorLabel23)
        Me.GroupBox6.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(715, 148)
        Me.GroupBox6.TabIndex = 310
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Report parameters"
        '
        'TeltanorLabel12
        '
        Me.TeltanorLabel12.AutoSize = True
        Me.TeltanorLabel12.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel12.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel12.BorderWidth = 1.3!
        Me.TeltanorLabel12.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.TeltanorLabel12.Location = New System.Drawing.Point(282, 88)
        Me.TeltanorLabel12.Name = "TeltanorLabel12"
        Me.TeltanorLabel12.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel12.Size = New System.Drawing.Size(176, 13)
        Me.TeltanorLabel12.TabIndex = 313
        Me.TeltanorLabel12.Text = "0 = none, 1-9 = mask, L/R = ExtRef"
        Me.TeltanorLabel12.WillDrawBorder = True
        '
        'qcmbBxSsnMask3
        '
        Me.qcmbBxSsnMask3.AssociateLabel = Nothing
        Me.qcmbBxSsnMask3.AssociateLabelAutoSize = False
        Me.qcmbBxSsnMask3.AssociateLabelHighlightOnFocus = False
        Me.qcmbBxSsnMask3.AssociateLabelPadding = 0
        Me.qcmbBxSsnMask3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbBxSsnMask3.AssociateLabelText = Nothing
        Me.qcmbBxSsnMask3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.qcmbBxSsnMask3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbBxSsnMask3.BackColor = System.Drawing.Color.White
        Me.qcmbBxSsnMask3.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBxSsnMask3.Editable = True
        Me.qcmbBxSsnMask3.FormattingEnabled = True
        Me.qcmbBxSsnMask3.GrowOnGotFocus = False
        Me.qcmbBxSsnMask3.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbBxSsnMask3.HasAssociateLabel = False
        Me.qcmbBxSsnMask3.IsMasterFile = False
        Me.qcmbBxSsnMask3.Items.AddRange(New Object() {"Select One ...", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "L", "R"})
        Me.qcmbBxSsnMask3.Location = New System.Drawing.Point(161, 85)
        Me.qcmbBxSsnMask3.MaxLength = 1
        Me.qcmbBxSsnMask3.Name = "qcmbBxSsnMask3"
        Me.qcmbBxSsnMask3.Size = New System.Drawing.Size(115, 21)
        Me.qcmbBxSsnMask3.TabIndex = 2
        '
        'TeltanorLabel13
        '
        Me.TeltanorLabel13.AutoSize = True
        Me.TeltanorLabel13.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel13.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel13.BorderWidth = 1.3!
        Me.TeltanorLabel13.Location = New System.Drawing.Point(79, 88)
        Me.TeltanorLabel13.Name = "TeltanorLabel13"
        Me.TeltanorLabel13.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel13.Size = New System.Drawing.Size(75, 13)
        Me.TeltanorLabel13.TabIndex = 312
        Me.TeltanorLabel13.Text = "SSN Masking:"
        Me.TeltanorLabel13.WillDrawBorder = True
        '
        'qcmbRunMode2
        '
        Me.qcmbRunMode2.AssociateLabel = Nothing
        Me.qcmbRunMode2.AssociateLabelAutoSize = False
        Me.qcmbRunMode2.AssociateLabelHighlightOnFocus = False
        Me.qcmbRunMode2.AssociateLabelPadding = 0
        Me.qcmbRunMode2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbRunMode2.AssociateLabelText = Nothing
        Me.qcmbRunMode2.BackColor = System.Drawing.Color.White
        Me.qcmbRunMode2.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbRunMode2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbRunMode2.Editable = True
        Me.qcmbRunMode2.FormattingEnabled = True
        Me.qcmbRunMode2.GrowOnGotFocus = False
        Me.qcmbRunMode2.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbRunMode2.HasAssociateLabel = False
        Me.qcmbRunMode2.IsMasterFile = False
        Me.qcmbRunMode2.Location = New System.Drawing.Point(161, 58)
        Me.qcmbRunMode2.Name = "qcmbRunMode2"
        Me.qcmbRunMode2.Size = New System.Drawing.Size(297, 21)
        Me.qcmbRunMode2.TabIndex = 1
        '
        'TeltanorLabel19
        '
        Me.TeltanorLabel19.AutoSize = True
        Me.TeltanorLabel19.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel19.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel19.BorderWidth = 1.3!
        Me.TeltanorLabel19.Location = New System.Drawing.Point(94, 61)
        Me.TeltanorLabel19.Name = "TeltanorLabel19"
        Me.TeltanorLabel19.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel19.Size = New System.Drawing.Size(60, 13)
        Me.TeltanorLabel19.TabIndex = 311
        Me.TeltanorLabel19.Text = "Run Mode:"
        Me.TeltanorLabel19.WillDrawBorder = True
        '
        'qtxtBxRpTitle3
        '
        Me.qtxtBxRpTitle3.AllowNegativeNumbers = False
        Me.qtxtBxRpTitle3.AssociateLabel = Nothing
        Me.qtxtBxRpTitle3.AssociateLabelAutoSize = False
        Me.qtxtBxRpTitle3.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxRpTitle3.AssociateLabelPadding = 0
        Me.qtxtBxRpTitle3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtBxRpTitle3.AssociateLabelText = Nothing
        Me.qtxtBxRpTitle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxRpTitle3.ChangeBackColorOnFocus = True
        Me.qtxtBxRpTitle3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtBxRpTitle3.Editable = True
        Me.qtxtBxRpTitle3.EnforceLowerCase = False
        Me.qtxtBxRpTitle3.EnforceNormalCase = False
        Me.qtxtBxRpTitle3.EnforceUpperCase = False
        Me.qtxtBxRpTitle3.HasAssociateLabel = False
        Me.qtxtBxRpTitle3.Location = New System.Drawing.Point(161, 32)
        Me.qtxtBxRpTitle3.MaxLength = 30
        Me.qtxtBxRpTitle3.MoneyPrecision = 2
        Me.qtxtBxRpTitle3.Name = "qtxtBxRpTitle3"
        Me.qtxtBxRpTitle3.Size = New System.Drawing.Size(460, 20)
        Me.qtxtBxRpTitle3.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxRpTitle3.StripTabsFromClipboardText = True
        Me.qtxtBxRpTitle3.TabIndex = 0
        '
        'TeltanorLabel23
        '
        Me.TeltanorLabel23.AutoSize = True
        Me.TeltanorLabel23.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel23.BorderWidth = 1.3!
        Me.TeltanorLabel23.Location = New System.Drawing.Point(90, 35)
        Me.TeltanorLabel23.Name = "TeltanorLabel23"
        Me.TeltanorLabel23.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.Size = New System.Drawing.Size(62, 13)
        Me.TeltanorLabel23.TabIndex = 308
        Me.TeltanorLabel23.Text = "Report Title"
        Me.TeltanorLabel23.WillDrawBorder = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.Controls.Add(Me.TeltanorLabel14)
        Me.GroupBox5.Controls.Add(Me.qcmbCobra2)
        Me.GroupBox5.Controls.Add(Me.qcmbSection1252)
        Me.GroupBox5.Controls.Add(Me.TeltanorLabel15)
        Me.GroupBox5.Controls.Add(Me.TeltanorLabel16)
        Me.GroupBox5.Controls.Add(Me.qcmbPrimary2)
        Me.GroupBox5.Controls.Add(Me.qcmbAmountRule2)
        Me.GroupBox5.Controls.Add(Me.TeltanorLabel17)
        Me.GroupBox5.Controls.Add(Me.qcmbRulesFlag2)
        Me.GroupBox5.Controls.Add(Me.TeltanorLabel18)
        Me.GroupBox5.Controls.Add(Me.qdatePlanPost2)
        Me.GroupBox5.Controls.Add(Me.TeltanorLabel20)
        Me.GroupBox5.Controls.Add(Me.qdateElection2)
        Me.GroupBox5.Controls.Add(Me.TeltanorLabel21)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 160)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(715, 303)
        Me.GroupBox5.TabIndex = 309
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Benefit Information/Rules"
        '
        'TeltanorLabel14
        '
        Me.TeltanorLabel14.AutoSize = True
        Me.TeltanorLabel14.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel14.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel14.BorderWidth = 1.3!
        Me.TeltanorLabel14.Location = New System.Drawing.Point(114, 155)
        Me.TeltanorLabel14.Name = "TeltanorLabel14"
        Me.TeltanorLabel14.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel14.Size = New System.Drawing.Size(41, 13)
        Me.TeltanorLabel14.TabIndex = 330
        Me.TeltanorLabel14.Text = "Primary"
        Me.TeltanorLabel14.WillDrawBorder = True
        '
        'qcmbCobra2
        '
        Me.qcmbCobra2.AssociateLabel = Nothing
        Me.qcmbCobra2.AssociateLabelAutoSize = False
        Me.qcmbCobra2.AssociateLabelHighlightOnFocus = False
        Me.qcmbCobra2.AssociateLabelPadding = 0
        Me.qcmbCobra2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbCobra2.AssociateLabelText = Nothing
        Me.qcmbCobra2.BackColor = System.Drawing.Color.White
        Me.qcmbCobra2.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbCobra2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbCobra2.Editable = True
        Me.qcmbCobra2.FormattingEnabled = True
        Me.qcmbCobra2.GrowOnGotFocus = False
        Me.qcmbCobra2.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbCobra2.HasAssociateLabel = False
        Me.qcmbCobra2.IsMasterFile = False
        Me.qcmbCobra2.Location = New System.Drawing.Point(161, 179)
        Me.qcmbCobra2.Name = "qcmbCobra2"
        Me.qcmbCobra2.Size = New System.Drawing.Size(53, 21)
        Me.qcmbCobra2.TabIndex = 8
        '
        'qcmbSection1252
        '
        Me.qcmbSection1252.AssociateLabel = Nothing
        Me.qcmbSection1252.AssociateLabelAutoSize = False
        Me.qcmbSection1252.AssociateLabelHighlightOnFocus = False
        Me.qcmbSection1252.AssociateLabelPadding = 0
        Me.qcmbSection1252.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbSection1252.AssociateLabelText = Nothing
        Me.qcmbSection1252.BackColor = System.Drawing.Color.White
        Me.qcmbSection1252.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSection1252.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSection1252.Editable = True
        Me.qcmbSection1252.FormattingEnabled = True
        Me.qcmbSection1252.GrowOnGotFocus = False
        Me.qcmbSection1252.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbSection1252.HasAssociateLabel = False
        Me.qcmbSection1252.IsMasterFile = False
        Me.qcmbSection1252.Location = New System.Drawing.Point(161, 125)
        Me.qcmbSection1252.Name = "qcmbSection1252"
        Me.qcmbSection1252.Size = New System.Drawing.Size(53, 21)
        Me.qcmbSection1252.TabIndex = 6
        '
        'TeltanorLabel15
        '
        Me.TeltanorLabel15.AutoSize = True
        Me.TeltanorLabel15.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel15.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel15.BorderWidth = 1.3!
        Me.TeltanorLabel15.Location = New System.Drawing.Point(85, 129)
        Me.TeltanorLabel15.Name = "TeltanorLabel15"
        Me.TeltanorLabel15.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel15.Size = New System.Drawing.Size(64, 13)
        Me.TeltanorLabel15.TabIndex = 329
        Me.TeltanorLabel15.Text = "Section 125"
        Me.TeltanorLabel15.WillDrawBorder = True
        '
        'TeltanorLabel16
        '
        Me.TeltanorLabel16.AutoSize = True
        Me.TeltanorLabel16.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel16.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel16.BorderWidth = 1.3!
        Me.TeltanorLabel16.Location = New System.Drawing.Point(120, 187)
        Me.TeltanorLabel16.Name = "TeltanorLabel16"
        Me.TeltanorLabel16.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel16.Size = New System.Drawing.Size(35, 13)
        Me.TeltanorLabel16.TabIndex = 331
        Me.TeltanorLabel16.Text = "Cobra"
        Me.TeltanorLabel16.WillDrawBorder = True
        '
        'qcmbPrimary2
        '
        Me.qcmbPrimary2.AssociateLabel = Nothing
        Me.qcmbPrimary2.AssociateLabelAutoSize = False
        Me.qcmbPrimary2.AssociateLabelHighlightOnFocus = False
        Me.qcmbPrimary2.AssociateLabelPadding = 0
        Me.qcmbPrimary2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbPrimary2.AssociateLabelText = Nothing
        Me.qcmbPrimary2.BackColor = System.Drawing.Color.White
        Me.qcmbPrimary2.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbPrimary2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbPrimary2.Editable = True
        Me.qcmbPrimary2.FormattingEnabled = True
        Me.qcmbPrimary2.GrowOnGotFocus = False
        Me.qcmbPrimary2.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbPrimary2.HasAssociateLabel = False
        Me.qcmbPrimary2.IsMasterFile = False
        Me.qcmbPrimary2.Location = New System.Drawing.Point(161, 152)
        Me.qcmbPrimary2.Name = "qcmbPrimary2"
        Me.qcmbPrimary2.Size = New System.Drawing.Size(53, 21)
        Me.qcmbPrimary2.TabIndex = 7
        '
        'qcmbAmountRule2
        '
        Me.qcmbAmountRule2.AssociateLabel = Nothing
        Me.qcmbAmountRule2.AssociateLabelAutoSize = False
        Me.qcmbAmountRule2.AssociateLabelHighlightOnFocus = False
        Me.qcmbAmountRule2.AssociateLabelPadding = 0
        Me.qcmbAmountRule2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbAmountRule2.AssociateLabelText = Nothing
        Me.qcmbAmountRule2.BackColor = System.Drawing.Color.White
        Me.qcmbAmountRule2.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbAmountRule2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbAmountRule2.Editable = True
        Me.qcmbAmountRule2.FormattingEnabled = True
        Me.qcmbAmountRule2.GrowOnGotFocus = False
        Me.qcmbAmountRule2.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.TextOnly
        Me.qcmbAmountRule2.HasAssociateLabel = False
        Me.qcmbAmountRule2.IsMasterFile = False
        Me.qcmbAmountRule2.Location = New System.Drawing.Point(161, 98)
        Me.qcmbAmountRule2.Name = "qcmbAmountRule2"
        Me.qcmbAmountRule2.Size = New System.Drawing.Size(157, 21)
        Me.qcmbAmountRule2.TabIndex = 5
        '
        'TeltanorLabel17
        '
        Me.TeltanorLabel17.AutoSize = True
        Me.TeltanorLabel17.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel17.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel17.BorderWidth = 1.3!
        Me.TeltanorLabel17.Location = New System.Drawing.Point(79, 101)
        Me.TeltanorLabel17.Name = "TeltanorLabel17"
        Me.TeltanorLabel17.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel17.Size = New System.Drawing.Size(76, 13)
        Me.TeltanorLabel17.TabIndex = 325
        Me.TeltanorLabel17.Text = "Amounts Rule:"
        Me.TeltanorLabel17.WillDrawBorder = True
        '
        'qcmbRulesFlag2
        '
        Me.qcmbRulesFlag2.AssociateLabel = Nothing
        Me.qcmbRulesFlag2.AssociateLabelAutoSize = False
        Me.qcmbRulesFlag2.AssociateLabelHighlightOnFocus = False
        Me.qcmbRulesFlag2.AssociateLabelPadding = 0
        Me.qcmbRulesFlag2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbRulesFlag2.AssociateLabelText = Nothing
        Me.qcmbRulesFlag2.BackColor = System.Drawing.Color.White
        Me.qcmbRulesFlag2.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbRulesFlag2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbRulesFlag2.Editable = True
        Me.qcmbRulesFlag2.FormattingEnabled = True
        Me.qcmbRulesFlag2.GrowOnGotFocus = False
        Me.qcmbRulesFlag2.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.TextOnly
        Me.qcmbRulesFlag2.HasAssociateLabel = False
        Me.qcmbRulesFlag2.IsMasterFile = False
        Me.qcmbRulesFlag2.Location = New System.Drawing.Point(161, 71)
        Me.qcmbRulesFlag2.Name = "qcmbRulesFlag2"
        Me.qcmbRulesFlag2.Size = New System.Drawing.Size(157, 21)
        Me.qcmbRulesFlag2.TabIndex = 4
        '
        'TeltanorLabel18
        '
        Me.TeltanorLabel18.AutoSize = True
        Me.TeltanorLabel18.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel18.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel18.BorderWidth = 1.3!
        Me.TeltanorLabel18.Location = New System.Drawing.Point(49, 74)
        Me.TeltanorLabel18.Name = "TeltanorLabel18"
        Me.TeltanorLabel18.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel18.Size = New System.Drawing.Size(106, 13)
        Me.TeltanorLabel18.TabIndex = 324
        Me.TeltanorLabel18.Text = "Package Rules Flag:"
        Me.TeltanorLabel18.WillDrawBorder = True
        '
        'qdatePlanPost2
        '
        Me.qdatePlanPost2.AssociateLabel = Nothing
        Me.qdatePlanPost2.AssociateLabelAutoSize = False
        Me.qdatePlanPost2.AssociateLabelHighlightOnFocus = False
        Me.qdatePlanPost2.AssociateLabelPadding = 0
        Me.qdatePlanPost2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qdatePlanPost2.AssociateLabelText = Nothing
        Me.qdatePlanPost2.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdatePlanPost2.ChangeBackColorOnFocus = True
        Me.qdatePlanPost2.CustomFormat = "MM/dd/yyyy"
        Me.qdatePlanPost2.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.None
        Me.qdatePlanPost2.DateOnScreen = New Date(2008, 11, 24, 0, 0, 0, 0)
        Me.qdatePlanPost2.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.MMDDYYYY
        Me.qdatePlanPost2.Editable = True
        Me.qdatePlanPost2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdatePlanPost2.HasAssociateLabel = False
        Me.qdatePlanPost2.Location = New System.Drawing.Point(161, 45)
        Me.qdatePlanPost2.Name = "qdatePlanPost2"
        Me.qdatePlanPost2.Size = New System.Drawing.Size(98, 20)
        Me.qdatePlanPost2.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.OneMonthOnly
        Me.qdatePlanPost2.TabIndex = 1
        Me.qdatePlanPost2.TabStop = False
        Me.qdatePlanPost2.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'TeltanorLabel20
        '
        Me.TeltanorLabel20.AutoSize = True
        Me.TeltanorLabel20.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel20.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel20.BorderWidth = 1.3!
        Me.TeltanorLabel20.Location = New System.Drawing.Point(71, 47)
        Me.TeltanorLabel20.Name = "TeltanorLabel20"
        Me.TeltanorLabel20.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel20.Size = New System.Drawing.Size(81, 13)
        Me.TeltanorLabel20.TabIndex = 78
        Me.TeltanorLabel20.Text = "Plan Post Date:"
        Me.TeltanorLabel20.WillDrawBorder = True
        '
        'qdateElection2
        '
        Me.qdateElection2.AssociateLabel = Nothing
        Me.qdateElection2.AssociateLabelAutoSize = False
        Me.qdateElection2.AssociateLabelHighlightOnFocus = False
        Me.qdateElection2.AssociateLabelPadding = 0
        Me.qdateElection2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qdateElection2.AssociateLabelText = Nothing
        Me.qdateElection2.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateElection2.ChangeBackColorOnFocus = True
        Me.qdateElection2.CustomFormat = "MM/dd/yyyy"
        Me.qdateElection2.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.None
        Me.qdateElection2.DateOnScreen = New Date(2018, 11, 5, 0, 0, 0, 0)
        Me.qdateElection2.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.MMDDYYYY
        Me.qdateElection2.Editable = True
        Me.qdateElection2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateElection2.HasAssociateLabel = False
        Me.qdateElection2.Location = New System.Drawing.Point(161, 19)
        Me.qdateElection2.Name = "qdateElection2"
        Me.qdateElection2.Size = New System.Drawing.Size(98, 20)
        Me.qdateElection2.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.OneMonthOnly
        Me.qdateElection2.TabIndex = 0
        Me.qdateElection2.TabStop = False
        Me.qdateElection2.Value = New Date(2018, 11, 5, 0, 0, 0, 0)
        '
        'TeltanorLabel21
        '
        Me.TeltanorLabel21.AutoSize = True
        Me.TeltanorLabel21.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel21.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel21.BorderWidth = 1.3!
        Me.TeltanorLabel21.Location = New System.Drawing.Point(78, 21)
        Me.TeltanorLabel21.Name = "TeltanorLabel21"
        Me.TeltanorLabel21.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel21.Size = New System.Drawing.Size(74, 13)
        Me.TeltanorLabel21.TabIndex = 76
        Me.TeltanorLabel21.Text = "Election Date:"
        Me.TeltanorLabel21.WillDrawBorder = True
        '
        'tabctrlDependentUpdate
        '
        Me.tabctrlDependentUpdate.BackColor = System.Drawing.SystemColors.Control
        Me.tabctrlDependentUpdate.Controls.Add(Me.GroupBox3)
        Me.tabctrlDependentUpdate.Controls.Add(Me.GroupBox4)
        Me.tabctrlDependentUpdate.Location = New System.Drawing.Point(4, 22)
        Me.tabctrlDependentUpdate.Name = "tabctrlDependentUpdate"
        Me.tabctrlDependentUpdate.Padding = New System.Windows.Forms.Padding(3)
        Me.tabctrlDependentUpdate.Size = New System.Drawing.Size(727, 469)
        Me.tabctrlDependentUpdate.TabIndex = 5
        Me.tabctrlDependentUpdate.Text = "Dependents Update (BM0410)"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.TeltanorLabel7)
        Me.GroupBox3.Controls.Add(Me.qcmbBxSsnMask2)
        Me.GroupBox3.Controls.Add(Me.TeltanorLabel8)
        Me.GroupBox3.Controls.Add(Me.qtxtBxRpTitle2)
        Me.GroupBox3.Controls.Add(Me.TeltanorLabel9)
        Me.GroupBox3.Controls.Add(Me.qcmbMode)
        Me.GroupBox3.Controls.Add(Me.TeltanorLabel34)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(715, 148)
        Me.GroupBox3.TabIndex = 205
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Report Parameters"
        '
        'TeltanorLabel7
        '
        Me.TeltanorLabel7.AutoSize = True
        Me.TeltanorLabel7.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel7.BorderWidth = 1.3!
        Me.TeltanorLabel7.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.TeltanorLabel7.Location = New System.Drawing.Point(282, 88)
        Me.TeltanorLabel7.Name = "TeltanorLabel7"
        Me.TeltanorLabel7.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.Size = New System.Drawing.Size(176, 13)
        Me.TeltanorLabel7.TabIndex = 203
        Me.TeltanorLabel7.Text = "0 = none, 1-9 = mask, L/R = ExtRef"
        Me.TeltanorLabel7.WillDrawBorder = True
        '
        'qcmbBxSsnMask2
        '
        Me.qcmbBxSsnMask2.AssociateLabel = Nothing
        Me.qcmbBxSsnMask2.AssociateLabelAutoSize = False
        Me.qcmbBxSsnMask2.AssociateLabelHighlightOnFocus = False
        Me.qcmbBxSsnMask2.AssociateLabelPadding = 0
        Me.qcmbBxSsnMask2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbBxSsnMask2.AssociateLabelText = Nothing
        Me.qcmbBxSsnMask2.BackColor = System.Drawing.Color.White
        Me.qcmbBxSsnMask2.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBxSsnMask2.Editable = True
        Me.qcmbBxSsnMask2.FormattingEnabled = True
        Me.qcmbBxSsnMask2.GrowOnGotFocus = False
        Me.qcmbBxSsnMask2.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbBxSsnMask2.HasAssociateLabel = False
        Me.qcmbBxSsnMask2.IsMasterFile = False
        Me.qcmbBxSsnMask2.Items.AddRange(New Object() {"Select One ...", "0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "L", "R"})
        Me.qcmbBxSsnMask2.Location = New System.Drawing.Point(161, 85)
        Me.qcmbBxSsnMask2.MaxLength = 1
        Me.qcmbBxSsnMask2.Name = "qcmbBxSsnMask2"
        Me.qcmbBxSsnMask2.Size = New System.Drawing.Size(115, 21)
        Me.qcmbBxSsnMask2.TabIndex = 2
        '
        'TeltanorLabel8
        '
        Me.TeltanorLabel8.AutoSize = True
        Me.TeltanorLabel8.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel8.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel8.BorderWidth = 1.3!
        Me.TeltanorLabel8.Location = New System.Drawing.Point(82, 88)
        Me.TeltanorLabel8.Name = "TeltanorLabel8"
        Me.TeltanorLabel8.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel8.Size = New System.Drawing.Size(72, 13)
        Me.TeltanorLabel8.TabIndex = 201
        Me.TeltanorLabel8.Text = "SSN Masking"
        Me.TeltanorLabel8.WillDrawBorder = True
        '
        'qtxtBxRpTitle2
        '
        Me.qtxtBxRpTitle2.AllowNegativeNumbers = False
        Me.qtxtBxRpTitle2.AssociateLabel = Nothing
        Me.qtxtBxRpTitle2.AssociateLabelAutoSize = False
        Me.qtxtBxRpTitle2.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxRpTitle2.AssociateLabelPadding = 0
        Me.qtxtBxRpTitle2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtBxRpTitle2.AssociateLabelText = Nothing
        Me.qtxtBxRpTitle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxRpTitle2.ChangeBackColorOnFocus = True
        Me.qtxtBxRpTitle2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.All
        Me.qtxtBxRpTitle2.Editable = True
        Me.qtxtBxRpTitle2.EnforceLowerCase = False
        Me.qtxtBxRpTitle2.EnforceNormalCase = False
        Me.qtxtBxRpTitle2.EnforceUpperCase = False
        Me.qtxtBxRpTitle2.HasAssociateLabel = False
        Me.qtxtBxRpTitle2.Location = New System.Drawing.Point(161, 32)
        Me.qtxtBxRpTitle2.MaxLength = 30
        Me.qtxtBxRpTitle2.MoneyPrecision = 2
        Me.qtxtBxRpTitle2.Name = "qtxtBxRpTitle2"
        Me.qtxtBxRpTitle2.Size = New System.Drawing.Size(460, 20)
        Me.qtxtBxRpTitle2.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxRpTitle2.StripTabsFromClipboardText = True
        Me.qtxtBxRpTitle2.TabIndex = 0
        '
        'TeltanorLabel9
        '
        Me.TeltanorLabel9.AutoSize = True
        Me.TeltanorLabel9.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel9.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel9.BorderWidth = 1.3!
        Me.TeltanorLabel9.Location = New System.Drawing.Point(92, 35)
        Me.TeltanorLabel9.Name = "TeltanorLabel9"
        Me.TeltanorLabel9.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel9.Size = New System.Drawing.Size(62, 13)
        Me.TeltanorLabel9.TabIndex = 200
        Me.TeltanorLabel9.Text = "Report Title"
        Me.TeltanorLabel9.WillDrawBorder = True
        '
        'qcmbMode
        '
        Me.qcmbMode.AssociateLabel = Nothing
        Me.qcmbMode.AssociateLabelAutoSize = False
        Me.qcmbMode.AssociateLabelHighlightOnFocus = False
        Me.qcmbMode.AssociateLabelPadding = 0
        Me.qcmbMode.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbMode.AssociateLabelText = Nothing
        Me.qcmbMode.BackColor = System.Drawing.Color.White
        Me.qcmbMode.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbMode.Editable = True
        Me.qcmbMode.FormattingEnabled = True
        Me.qcmbMode.GrowOnGotFocus = False
        Me.qcmbMode.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.TextOnly
        Me.qcmbMode.HasAssociateLabel = False
        Me.qcmbMode.IsMasterFile = False
        Me.qcmbMode.Location = New System.Drawing.Point(161, 58)
        Me.qcmbMode.Name = "qcmbMode"
        Me.qcmbMode.Size = New System.Drawing.Size(300, 21)
        Me.qcmbMode.TabIndex = 1
        '
        'TeltanorLabel34
        '
        Me.TeltanorLabel34.AutoSize = True
        Me.TeltanorLabel34.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel34.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel34.BorderWidth = 1.3!
        Me.TeltanorLabel34.Location = New System.Drawing.Point(90, 61)
        Me.TeltanorLabel34.Name = "TeltanorLabel34"
        Me.TeltanorLabel34.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel34.Size = New System.Drawing.Size(64, 13)
        Me.TeltanorLabel34.TabIndex = 199
        Me.TeltanorLabel34.Text = "Run Option:"
        Me.TeltanorLabel34.WillDrawBorder = True
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.TeltanorLabel11)
        Me.GroupBox4.Controls.Add(Me.qtxtBxYr)
        Me.GroupBox4.Controls.Add(Me.qlblYr)
        Me.GroupBox4.Controls.Add(Me.qdtpEndDate)
        Me.GroupBox4.Controls.Add(Me.qlblPayDate)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 160)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(715, 95)
        Me.GroupBox4.TabIndex = 206
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Benefits Information"
        '
        'TeltanorLabel11
        '
        Me.TeltanorLabel11.AutoSize = True
        Me.TeltanorLabel11.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel11.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel11.BorderWidth = 1.3!
        Me.TeltanorLabel11.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.TeltanorLabel11.Location = New System.Drawing.Point(272, 49)
        Me.TeltanorLabel11.Name = "TeltanorLabel11"
        Me.TeltanorLabel11.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel11.Size = New System.Drawing.Size(374, 13)
        Me.TeltanorLabel11.TabIndex = 204
        Me.TeltanorLabel11.Text = "(used if 'Run Mode' is 3 to terminate dependents no longer being downloaded)"
        Me.TeltanorLabel11.WillDrawBorder = True
        '
        'qtxtBxYr
        '
        Me.qtxtBxYr.AllowNegativeNumbers = False
        Me.qtxtBxYr.AssociateLabel = Nothing
        Me.qtxtBxYr.AssociateLabelAutoSize = False
        Me.qtxtBxYr.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxYr.AssociateLabelPadding = 0
        Me.qtxtBxYr.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtBxYr.AssociateLabelText = Nothing
        Me.qtxtBxYr.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxYr.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxYr.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxYr.ChangeBackColorOnFocus = True
        Me.qtxtBxYr.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.Digits
        Me.qtxtBxYr.Editable = True
        Me.qtxtBxYr.EnforceLowerCase = False
        Me.qtxtBxYr.EnforceNormalCase = False
        Me.qtxtBxYr.EnforceUpperCase = False
        Me.qtxtBxYr.HasAssociateLabel = False
        Me.qtxtBxYr.Location = New System.Drawing.Point(161, 19)
        Me.qtxtBxYr.MaxLength = 2
        Me.qtxtBxYr.MoneyPrecision = 2
        Me.qtxtBxYr.Name = "qtxtBxYr"
        Me.qtxtBxYr.Size = New System.Drawing.Size(34, 20)
        Me.qtxtBxYr.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxYr.StripTabsFromClipboardText = True
        Me.qtxtBxYr.TabIndex = 0
        '
        'qlblYr
        '
        Me.qlblYr.AutoSize = True
        Me.qlblYr.BorderColor = System.Drawing.Color.Blue
        Me.qlblYr.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblYr.BorderWidth = 1.3!
        Me.qlblYr.Location = New System.Drawing.Point(88, 22)
        Me.qlblYr.Name = "qlblYr"
        Me.qlblYr.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblYr.Size = New System.Drawing.Size(68, 13)
        Me.qlblYr.TabIndex = 10
        Me.qlblYr.Text = "Benefit Year:"
        Me.qlblYr.WillDrawBorder = True
        '
        'qdtpEndDate
        '
        Me.qdtpEndDate.AssociateLabel = Nothing
        Me.qdtpEndDate.AssociateLabelAutoSize = False
        Me.qdtpEndDate.AssociateLabelHighlightOnFocus = False
        Me.qdtpEndDate.AssociateLabelPadding = 0
        Me.qdtpEndDate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qdtpEndDate.AssociateLabelText = Nothing
        Me.qdtpEndDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdtpEndDate.ChangeBackColorOnFocus = True
        Me.qdtpEndDate.CustomFormat = "MM/dd/yyyy"
        Me.qdtpEndDate.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.None
        Me.qdtpEndDate.DateOnScreen = New Date(2007, 6, 11, 0, 0, 0, 0)
        Me.qdtpEndDate.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.MMDDYYYY
        Me.qdtpEndDate.Editable = True
        Me.qdtpEndDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdtpEndDate.HasAssociateLabel = False
        Me.qdtpEndDate.Location = New System.Drawing.Point(161, 45)
        Me.qdtpEndDate.Name = "qdtpEndDate"
        Me.qdtpEndDate.Size = New System.Drawing.Size(105, 20)
        Me.qdtpEndDate.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.OneMonthOnly
        Me.qdtpEndDate.TabIndex = 1
        Me.qdtpEndDate.TabStop = False
        Me.qdtpEndDate.Value = New Date(2007, 6, 11, 0, 0, 0, 0)
        '
        'qlblPayDate
        '
        Me.qlblPayDate.AutoSize = True
        Me.qlblPayDate.BorderColor = System.Drawing.Color.Blue
        Me.qlblPayDate.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblPayDate.BorderWidth = 1.3!
        Me.qlblPayDate.Location = New System.Drawing.Point(48, 49)
        Me.qlblPayDate.Name = "qlblPayDate"
        Me.qlblPayDate.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblPayDate.Size = New System.Drawing.Size(108, 13)
        Me.qlblPayDate.TabIndex = 8
        Me.qlblPayDate.Text = "Dependent End Date"
        Me.qlblPayDate.WillDrawBorder = True
        '
        'UcMFPackageCode1
        '
        Me.UcMFPackageCode1.Count = 1
        Me.UcMFPackageCode1.Location = New System.Drawing.Point(12, 97)
        Me.UcMFPackageCode1.Name = "UcMFPackageCode1"
        Me.UcMFPackageCode1.Size = New System.Drawing.Size(170, 26)
        Me.UcMFPackageCode1.TabIndex = 3
        Me.UcMFPackageCode1.Title = "$USR Package Code:"
        '
        'ucBMGAMFidelity
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tabctrlMain)
        Me.Name = "ucBMGAMFidelity"
        Me.Size = New System.Drawing.Size(771, 577)
        Me.tabctrlMain.ResumeLayout(False)
        Me.tabFilePrep.ResumeLayout(False)
        Me.grpCustom.ResumeLayout(False)
        Me.grpCustom.PerformLayout()
        Me.tabctrlBM0400.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.tabctrlBM0401.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.tabctrlDependentUpdate.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tabctrlMain As System.Windows.Forms.TabControl
    Friend WithEvents tabFilePrep As System.Windows.Forms.TabPage
    Friend WithEvents grpCustom As System.Windows.Forms.GroupBox
    Friend WithEvents rbBM0405 As System.Windows.Forms.RadioButton
    Friend WithEvents rbBMOE03 As System.Windows.Forms.RadioButton
    Friend WithEvents rbBMOE02 As System.Windows.Forms.RadioButton
    Friend WithEvents rbBMOE01 As System.Windows.Forms.RadioButton
    Friend WithEvents tabctrlBM0400 As System.Windows.Forms.TabPage
    Friend WithEvents tabctrlBM0401 As System.Windows.Forms.TabPage
    Friend WithEvents tabctrlDependentUpdate As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents qlblSsnMaskExp As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbBxSsnMask As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qlblSsnMask As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbRunMode As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qlblActivate As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtBxRpTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel22 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents UcMFPackageCode1 As RalviDor.ucMFPackageCode
    Friend WithEvents qdateDeactivate As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdatePlanPost As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdateElection As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorLabel10 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbAmountRule As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel3 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbRulesFlag As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel4 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel32 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbCobra As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbSection125 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel29 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel30 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbPrimary As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel6 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel5 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TeltanorLabel7 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbBxSsnMask2 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel8 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtBxRpTitle2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel9 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbMode As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel34 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents TeltanorLabel11 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtBxYr As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qlblYr As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdtpEndDate As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qlblPayDate As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents TeltanorLabel14 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbCobra2 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbSection1252 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel15 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel16 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbPrimary2 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbAmountRule2 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel17 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbRulesFlag2 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel18 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdatePlanPost2 As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorLabel20 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdateElection2 As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorLabel21 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents TeltanorLabel12 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbBxSsnMask3 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel13 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbRunMode2 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel19 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtBxRpTitle3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel23 As TELTANORSystem.GUI.Controls.TELTANORLabel

End Class
