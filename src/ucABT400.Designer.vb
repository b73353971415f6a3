<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucABT400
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
        Me.components = New System.ComponentModel.Container
        Me.qgrpBxLeave = New System.Windows.Forms.GroupBox
        Me.qlblLV = New System.Windows.Forms.Label
        Me.qrdBttnAll = New System.Windows.Forms.RadioButton
        Me.qrdBttnExclude = New System.Windows.Forms.RadioButton
        Me.qrdBttnInclude = New System.Windows.Forms.RadioButton
        Me.qtxtBx19 = New System.Windows.Forms.TextBox
        Me.qtxtBx18 = New System.Windows.Forms.TextBox
        Me.qtxtBx17 = New System.Windows.Forms.TextBox
        Me.qtxtBx16 = New System.Windows.Forms.TextBox
        Me.qtxtBx15 = New System.Windows.Forms.TextBox
        Me.qtxtBx14 = New System.Windows.Forms.TextBox
        Me.qtxtBx13 = New System.Windows.Forms.TextBox
        Me.qtxtBx12 = New System.Windows.Forms.TextBox
        Me.qtxtBx11 = New System.Windows.Forms.TextBox
        Me.qtxtBx10 = New System.Windows.Forms.TextBox
        Me.qtxtBx9 = New System.Windows.Forms.TextBox
        Me.qtxtBx8 = New System.Windows.Forms.TextBox
        Me.qtxtBx7 = New System.Windows.Forms.TextBox
        Me.qtxtBx6 = New System.Windows.Forms.TextBox
        Me.qtxtBx5 = New System.Windows.Forms.TextBox
        Me.qtxtBx4 = New System.Windows.Forms.TextBox
        Me.qtxtBx3 = New System.Windows.Forms.TextBox
        Me.qtxtBx2 = New System.Windows.Forms.TextBox
        Me.qtxtBx1 = New System.Windows.Forms.TextBox
        Me.qtxtBx0 = New System.Windows.Forms.TextBox
        Me.qbttnLvGp = New System.Windows.Forms.Button
        Me.qlblRollCode1 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qlblMonthLe = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qcmbBxMonthL = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.qcmbBxRollCode = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.qrdBttnL = New System.Windows.Forms.RadioButton
        Me.qrdBttnA = New System.Windows.Forms.RadioButton
        Me.qgrpBxReport = New System.Windows.Forms.GroupBox
        Me.qcmbBxShowAc = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.qlblShowAc = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qcmbBxDetail = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.qlblDetail = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qcmbBxSort = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.qlblSort = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qcmbBxReport = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.qlblReport = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtBxRpTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qlblRpTitle = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qgrpBxAc = New System.Windows.Forms.GroupBox
        Me.qcmbBxSdlCode = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.qlblSdlCode = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qcmbBxMonthA = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.qlblMonthAc = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.qdtpEndDate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
        Me.qdtpStartDate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
        Me.qdtpControlDate = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
        Me.qlblEndDate = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qlblBy1 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qlblStartDate = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qlblControlDate = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qchckBxTerm = New TELTANORSystem.GUI.Controls.TELTANORCheckBox
        Me.qgrpBxLeave.SuspendLayout()
        Me.qgrpBxReport.SuspendLayout()
        Me.qgrpBxAc.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'qgrpBxLeave
        '
        Me.qgrpBxLeave.Controls.Add(Me.qlblLV)
        Me.qgrpBxLeave.Controls.Add(Me.qrdBttnAll)
        Me.qgrpBxLeave.Controls.Add(Me.qrdBttnExclude)
        Me.qgrpBxLeave.Controls.Add(Me.qrdBttnInclude)
        Me.qgrpBxLeave.Controls.Add(Me.qtxtBx19)
        Me.qgrpBxLeave.Controls.Add(Me.qtxtBx18)
        Me.qgrpBxLeave.Controls.Add(Me.qtxtBx17)
        Me.qgrpBxLeave.Controls.Add(Me.qtxtBx16)
        Me.qgrpBxLeave.Controls.Add(Me.qtxtBx15)
        Me.qgrpBxLeave.Controls.Add(Me.qtxtBx14)
        Me.qgrpBxLeave.Controls.Add(Me.qtxtBx13)
        Me.qgrpBxLeave.Controls.Add(Me.qtxtBx12)
        Me.qgrpBxLeave.Controls.Add(Me.qtxtBx11)
        Me.qgrpBxLeave.Controls.Add(Me.qtxtBx10)
        Me.qgrpBxLeave.Controls.Add(Me.qtxtBx9)
        Me.qgrpBxLeave.Controls.Add(Me.qtxtBx8)
        Me.qgrpBxLeave.Controls.Add(Me.qtxtBx7)
        Me.qgrpBxLeave.Controls.Add(Me.qtxtBx6)
        Me.qgrpBxLeave.Controls.Add(Me.qtxtBx5)
        Me.qgrpBxLeave.Controls.Add(Me.qtxtBx4)
        Me.qgrpBxLeave.Controls.Add(Me.qtxtBx3)
        Me.qgrpBxLeave.Controls.Add(Me.qtxtBx2)
        Me.qgrpBxLeave.Controls.Add(Me.qtxtBx1)
        Me.qgrpBxLeave.Controls.Add(Me.qtxtBx0)
        Me.qgrpBxLeave.Controls.Add(Me.qbttnLvGp)
        Me.qgrpBxLeave.Controls.Add(Me.qlblRollCode1)
        Me.qgrpBxLeave.Controls.Add(Me.qlblMonthLe)
        Me.qgrpBxLeave.Controls.Add(Me.qcmbBxMonthL)
        Me.qgrpBxLeave.Controls.Add(Me.qcmbBxRollCode)
        Me.qgrpBxLeave.Location = New System.Drawing.Point(30, 282)
        Me.qgrpBxLeave.Name = "qgrpBxLeave"
        Me.qgrpBxLeave.Size = New System.Drawing.Size(567, 164)
        Me.qgrpBxLeave.TabIndex = 17
        Me.qgrpBxLeave.TabStop = False
        Me.qgrpBxLeave.Text = "By Leave Group"
        '
        'qlblLV
        '
        Me.qlblLV.AutoSize = True
        Me.qlblLV.Location = New System.Drawing.Point(130, 113)
        Me.qlblLV.Name = "qlblLV"
        Me.qlblLV.Size = New System.Drawing.Size(74, 13)
        Me.qlblLV.TabIndex = 34
        Me.qlblLV.Text = "Leave Groups"
        '
        'qrdBttnAll
        '
        Me.qrdBttnAll.AutoSize = True
        Me.qrdBttnAll.Location = New System.Drawing.Point(312, 65)
        Me.qrdBttnAll.Name = "qrdBttnAll"
        Me.qrdBttnAll.Size = New System.Drawing.Size(36, 17)
        Me.qrdBttnAll.TabIndex = 33
        Me.qrdBttnAll.TabStop = True
        Me.qrdBttnAll.Text = "All"
        Me.qrdBttnAll.UseVisualStyleBackColor = True
        '
        'qrdBttnExclude
        '
        Me.qrdBttnExclude.AutoSize = True
        Me.qrdBttnExclude.Location = New System.Drawing.Point(200, 65)
        Me.qrdBttnExclude.Name = "qrdBttnExclude"
        Me.qrdBttnExclude.Size = New System.Drawing.Size(63, 17)
        Me.qrdBttnExclude.TabIndex = 32
        Me.qrdBttnExclude.TabStop = True
        Me.qrdBttnExclude.Text = "Exclude"
        Me.qrdBttnExclude.UseVisualStyleBackColor = True
        '
        'qrdBttnInclude
        '
        Me.qrdBttnInclude.AutoSize = True
        Me.qrdBttnInclude.Location = New System.Drawing.Point(84, 65)
        Me.qrdBttnInclude.Name = "qrdBttnInclude"
        Me.qrdBttnInclude.Size = New System.Drawing.Size(60, 17)
        Me.qrdBttnInclude.TabIndex = 31
        Me.qrdBttnInclude.TabStop = True
        Me.qrdBttnInclude.Text = "Include"
        Me.qrdBttnInclude.UseVisualStyleBackColor = True
        '
        'qtxtBx19
        '
        Me.qtxtBx19.Location = New System.Drawing.Point(516, 122)
        Me.qtxtBx19.Name = "qtxtBx19"
        Me.qtxtBx19.Size = New System.Drawing.Size(28, 20)
        Me.qtxtBx19.TabIndex = 30
        '
        'qtxtBx18
        '
        Me.qtxtBx18.Location = New System.Drawing.Point(482, 122)
        Me.qtxtBx18.Name = "qtxtBx18"
        Me.qtxtBx18.Size = New System.Drawing.Size(28, 20)
        Me.qtxtBx18.TabIndex = 29
        '
        'qtxtBx17
        '
        Me.qtxtBx17.Location = New System.Drawing.Point(448, 122)
        Me.qtxtBx17.Name = "qtxtBx17"
        Me.qtxtBx17.Size = New System.Drawing.Size(28, 20)
        Me.qtxtBx17.TabIndex = 28
        '
        'qtxtBx16
        '
        Me.qtxtBx16.Location = New System.Drawing.Point(414, 122)
        Me.qtxtBx16.Name = "qtxtBx16"
        Me.qtxtBx16.Size = New System.Drawing.Size(28, 20)
        Me.qtxtBx16.TabIndex = 27
        '
        'qtxtBx15
        '
        Me.qtxtBx15.Location = New System.Drawing.Point(380, 122)
        Me.qtxtBx15.Name = "qtxtBx15"
        Me.qtxtBx15.Size = New System.Drawing.Size(28, 20)
        Me.qtxtBx15.TabIndex = 26
        '
        'qtxtBx14
        '
        Me.qtxtBx14.Location = New System.Drawing.Point(346, 122)
        Me.qtxtBx14.Name = "qtxtBx14"
        Me.qtxtBx14.Size = New System.Drawing.Size(28, 20)
        Me.qtxtBx14.TabIndex = 25
        '
        'qtxtBx13
        '
        Me.qtxtBx13.Location = New System.Drawing.Point(312, 122)
        Me.qtxtBx13.Name = "qtxtBx13"
        Me.qtxtBx13.Size = New System.Drawing.Size(28, 20)
        Me.qtxtBx13.TabIndex = 24
        '
        'qtxtBx12
        '
        Me.qtxtBx12.Location = New System.Drawing.Point(278, 122)
        Me.qtxtBx12.Name = "qtxtBx12"
        Me.qtxtBx12.Size = New System.Drawing.Size(28, 20)
        Me.qtxtBx12.TabIndex = 23
        '
        'qtxtBx11
        '
        Me.qtxtBx11.Location = New System.Drawing.Point(244, 122)
        Me.qtxtBx11.Name = "qtxtBx11"
        Me.qtxtBx11.Size = New System.Drawing.Size(28, 20)
        Me.qtxtBx11.TabIndex = 22
        '
        'qtxtBx10
        '
        Me.qtxtBx10.Location = New System.Drawing.Point(210, 122)
        Me.qtxtBx10.Name = "qtxtBx10"
        Me.qtxtBx10.Size = New System.Drawing.Size(28, 20)
        Me.qtxtBx10.TabIndex = 21
        '
        'qtxtBx9
        '
        Me.qtxtBx9.Location = New System.Drawing.Point(516, 96)
        Me.qtxtBx9.Name = "qtxtBx9"
        Me.qtxtBx9.Size = New System.Drawing.Size(28, 20)
        Me.qtxtBx9.TabIndex = 20
        '
        'qtxtBx8
        '
        Me.qtxtBx8.Location = New System.Drawing.Point(482, 96)
        Me.qtxtBx8.Name = "qtxtBx8"
        Me.qtxtBx8.Size = New System.Drawing.Size(28, 20)
        Me.qtxtBx8.TabIndex = 19
        '
        'qtxtBx7
        '
        Me.qtxtBx7.Location = New System.Drawing.Point(448, 96)
        Me.qtxtBx7.Name = "qtxtBx7"
        Me.qtxtBx7.Size = New System.Drawing.Size(28, 20)
        Me.qtxtBx7.TabIndex = 18
        '
        'qtxtBx6
        '
        Me.qtxtBx6.Location = New System.Drawing.Point(414, 96)
        Me.qtxtBx6.Name = "qtxtBx6"
        Me.qtxtBx6.Size = New System.Drawing.Size(28, 20)
        Me.qtxtBx6.TabIndex = 17
        '
        'qtxtBx5
        '
        Me.qtxtBx5.Location = New System.Drawing.Point(380, 96)
        Me.qtxtBx5.Name = "qtxtBx5"
        Me.qtxtBx5.Size = New System.Drawing.Size(28, 20)
        Me.qtxtBx5.TabIndex = 16
        '
        'qtxtBx4
        '
        Me.qtxtBx4.Location = New System.Drawing.Point(346, 96)
        Me.qtxtBx4.Name = "qtxtBx4"
        Me.qtxtBx4.Size = New System.Drawing.Size(28, 20)
        Me.qtxtBx4.TabIndex = 15
        '
        'qtxtBx3
        '
        Me.qtxtBx3.Location = New System.Drawing.Point(312, 96)
        Me.qtxtBx3.Name = "qtxtBx3"
        Me.qtxtBx3.Size = New System.Drawing.Size(28, 20)
        Me.qtxtBx3.TabIndex = 14
        '
        'qtxtBx2
        '
        Me.qtxtBx2.Location = New System.Drawing.Point(278, 96)
        Me.qtxtBx2.Name = "qtxtBx2"
        Me.qtxtBx2.Size = New System.Drawing.Size(28, 20)
        Me.qtxtBx2.TabIndex = 13
        '
        'qtxtBx1
        '
        Me.qtxtBx1.Location = New System.Drawing.Point(244, 96)
        Me.qtxtBx1.Name = "qtxtBx1"
        Me.qtxtBx1.Size = New System.Drawing.Size(28, 20)
        Me.qtxtBx1.TabIndex = 12
        '
        'qtxtBx0
        '
        Me.qtxtBx0.Location = New System.Drawing.Point(210, 96)
        Me.qtxtBx0.Name = "qtxtBx0"
        Me.qtxtBx0.Size = New System.Drawing.Size(28, 20)
        Me.qtxtBx0.TabIndex = 11
        '
        'qbttnLvGp
        '
        Me.qbttnLvGp.Location = New System.Drawing.Point(84, 105)
        Me.qbttnLvGp.Name = "qbttnLvGp"
        Me.qbttnLvGp.Size = New System.Drawing.Size(26, 26)
        Me.qbttnLvGp.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.qbttnLvGp, "Select  Leave Groups")
        Me.qbttnLvGp.UseVisualStyleBackColor = True
        '
        'qlblRollCode1
        '
        Me.qlblRollCode1.AutoSize = True
        Me.qlblRollCode1.BorderColor = System.Drawing.Color.Blue
        Me.qlblRollCode1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblRollCode1.BorderWidth = 1.3!
        Me.qlblRollCode1.Location = New System.Drawing.Point(264, 29)
        Me.qlblRollCode1.Name = "qlblRollCode1"
        Me.qlblRollCode1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblRollCode1.Size = New System.Drawing.Size(52, 13)
        Me.qlblRollCode1.TabIndex = 7
        Me.qlblRollCode1.Text = "Roll code"
        Me.qlblRollCode1.WillDrawBorder = True
        '
        'qlblMonthLe
        '
        Me.qlblMonthLe.AutoSize = True
        Me.qlblMonthLe.BorderColor = System.Drawing.Color.Blue
        Me.qlblMonthLe.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblMonthLe.BorderWidth = 1.3!
        Me.qlblMonthLe.Location = New System.Drawing.Point(29, 29)
        Me.qlblMonthLe.Name = "qlblMonthLe"
        Me.qlblMonthLe.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblMonthLe.Size = New System.Drawing.Size(54, 13)
        Me.qlblMonthLe.TabIndex = 6
        Me.qlblMonthLe.Text = "For month"
        Me.qlblMonthLe.WillDrawBorder = True
        '
        'qcmbBxMonthL
        '
        Me.qcmbBxMonthL.AssociateLabel = Nothing
        Me.qcmbBxMonthL.AssociateLabelAutoSize = False
        Me.qcmbBxMonthL.AssociateLabelHighlightOnFocus = False
        Me.qcmbBxMonthL.AssociateLabelPadding = 0
        Me.qcmbBxMonthL.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qcmbBxMonthL.AssociateLabelText = Nothing
        Me.qcmbBxMonthL.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbBxMonthL.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbBxMonthL.BackColor = System.Drawing.Color.White
        Me.qcmbBxMonthL.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBxMonthL.Editable = True
        Me.qcmbBxMonthL.FormattingEnabled = True
        Me.qcmbBxMonthL.GrowOnGotFocus = False
        Me.qcmbBxMonthL.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbBxMonthL.HasAssociateLabel = False
        Me.qcmbBxMonthL.IsMasterFile = False
        Me.qcmbBxMonthL.Items.AddRange(New Object() {"July", "August", "September", "October", "November", "December", "January", "February", "March", "April", "May", "June"})
        Me.qcmbBxMonthL.Location = New System.Drawing.Point(90, 26)
        Me.qcmbBxMonthL.Name = "qcmbBxMonthL"
        Me.qcmbBxMonthL.Size = New System.Drawing.Size(78, 21)
        Me.qcmbBxMonthL.TabIndex = 5
        '
        'qcmbBxRollCode
        '
        Me.qcmbBxRollCode.AssociateLabel = Nothing
        Me.qcmbBxRollCode.AssociateLabelAutoSize = False
        Me.qcmbBxRollCode.AssociateLabelHighlightOnFocus = False
        Me.qcmbBxRollCode.AssociateLabelPadding = 0
        Me.qcmbBxRollCode.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qcmbBxRollCode.AssociateLabelText = Nothing
        Me.qcmbBxRollCode.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbBxRollCode.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbBxRollCode.BackColor = System.Drawing.Color.White
        Me.qcmbBxRollCode.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBxRollCode.Editable = True
        Me.qcmbBxRollCode.FormattingEnabled = True
        Me.qcmbBxRollCode.GrowOnGotFocus = False
        Me.qcmbBxRollCode.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbBxRollCode.HasAssociateLabel = False
        Me.qcmbBxRollCode.IsMasterFile = False
        Me.qcmbBxRollCode.Items.AddRange(New Object() {"Select One ..."})
        Me.qcmbBxRollCode.Location = New System.Drawing.Point(323, 26)
        Me.qcmbBxRollCode.Name = "qcmbBxRollCode"
        Me.qcmbBxRollCode.Size = New System.Drawing.Size(134, 21)
        Me.qcmbBxRollCode.TabIndex = 4
        '
        'qrdBttnL
        '
        Me.qrdBttnL.AutoSize = True
        Me.qrdBttnL.Location = New System.Drawing.Point(123, 74)
        Me.qrdBttnL.Name = "qrdBttnL"
        Me.qrdBttnL.Size = New System.Drawing.Size(87, 17)
        Me.qrdBttnL.TabIndex = 21
        Me.qrdBttnL.TabStop = True
        Me.qrdBttnL.Text = "Leave Group"
        Me.qrdBttnL.UseVisualStyleBackColor = True
        '
        'qrdBttnA
        '
        Me.qrdBttnA.AutoSize = True
        Me.qrdBttnA.Location = New System.Drawing.Point(237, 74)
        Me.qrdBttnA.Name = "qrdBttnA"
        Me.qrdBttnA.Size = New System.Drawing.Size(109, 17)
        Me.qrdBttnA.TabIndex = 22
        Me.qrdBttnA.TabStop = True
        Me.qrdBttnA.Text = "Accrual Schedule"
        Me.qrdBttnA.UseVisualStyleBackColor = True
        '
        'qgrpBxReport
        '
        Me.qgrpBxReport.Controls.Add(Me.qcmbBxShowAc)
        Me.qgrpBxReport.Controls.Add(Me.qlblShowAc)
        Me.qgrpBxReport.Controls.Add(Me.qcmbBxDetail)
        Me.qgrpBxReport.Controls.Add(Me.qlblDetail)
        Me.qgrpBxReport.Controls.Add(Me.qcmbBxSort)
        Me.qgrpBxReport.Controls.Add(Me.qlblSort)
        Me.qgrpBxReport.Controls.Add(Me.qcmbBxReport)
        Me.qgrpBxReport.Controls.Add(Me.qlblReport)
        Me.qgrpBxReport.Controls.Add(Me.qtxtBxRpTitle)
        Me.qgrpBxReport.Controls.Add(Me.qlblRpTitle)
        Me.qgrpBxReport.Location = New System.Drawing.Point(30, 16)
        Me.qgrpBxReport.Name = "qgrpBxReport"
        Me.qgrpBxReport.Size = New System.Drawing.Size(567, 128)
        Me.qgrpBxReport.TabIndex = 25
        Me.qgrpBxReport.TabStop = False
        Me.qgrpBxReport.Text = "Reporting Options"
        '
        'qcmbBxShowAc
        '
        Me.qcmbBxShowAc.AssociateLabel = Nothing
        Me.qcmbBxShowAc.AssociateLabelAutoSize = False
        Me.qcmbBxShowAc.AssociateLabelHighlightOnFocus = False
        Me.qcmbBxShowAc.AssociateLabelPadding = 0
        Me.qcmbBxShowAc.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qcmbBxShowAc.AssociateLabelText = Nothing
        Me.qcmbBxShowAc.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbBxShowAc.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbBxShowAc.BackColor = System.Drawing.Color.White
        Me.qcmbBxShowAc.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBxShowAc.Editable = True
        Me.qcmbBxShowAc.FormattingEnabled = True
        Me.qcmbBxShowAc.GrowOnGotFocus = False
        Me.qcmbBxShowAc.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbBxShowAc.HasAssociateLabel = False
        Me.qcmbBxShowAc.IsMasterFile = False
        Me.qcmbBxShowAc.Items.AddRange(New Object() {"Yes", "No"})
        Me.qcmbBxShowAc.Location = New System.Drawing.Point(420, 85)
        Me.qcmbBxShowAc.Name = "qcmbBxShowAc"
        Me.qcmbBxShowAc.Size = New System.Drawing.Size(55, 21)
        Me.qcmbBxShowAc.TabIndex = 9
        '
        'qlblShowAc
        '
        Me.qlblShowAc.AutoSize = True
        Me.qlblShowAc.BorderColor = System.Drawing.Color.Blue
        Me.qlblShowAc.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblShowAc.BorderWidth = 1.3!
        Me.qlblShowAc.Location = New System.Drawing.Point(333, 88)
        Me.qlblShowAc.Name = "qlblShowAc"
        Me.qlblShowAc.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblShowAc.Size = New System.Drawing.Size(72, 13)
        Me.qlblShowAc.TabIndex = 8
        Me.qlblShowAc.Text = "Show accrual"
        Me.qlblShowAc.WillDrawBorder = True
        '
        'qcmbBxDetail
        '
        Me.qcmbBxDetail.AssociateLabel = Nothing
        Me.qcmbBxDetail.AssociateLabelAutoSize = False
        Me.qcmbBxDetail.AssociateLabelHighlightOnFocus = False
        Me.qcmbBxDetail.AssociateLabelPadding = 0
        Me.qcmbBxDetail.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qcmbBxDetail.AssociateLabelText = Nothing
        Me.qcmbBxDetail.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbBxDetail.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbBxDetail.BackColor = System.Drawing.Color.White
        Me.qcmbBxDetail.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBxDetail.Editable = True
        Me.qcmbBxDetail.FormattingEnabled = True
        Me.qcmbBxDetail.GrowOnGotFocus = False
        Me.qcmbBxDetail.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbBxDetail.HasAssociateLabel = False
        Me.qcmbBxDetail.IsMasterFile = False
        Me.qcmbBxDetail.Items.AddRange(New Object() {"T - Totals only", "D - Detail and totals"})
        Me.qcmbBxDetail.Location = New System.Drawing.Point(420, 53)
        Me.qcmbBxDetail.Name = "qcmbBxDetail"
        Me.qcmbBxDetail.Size = New System.Drawing.Size(130, 21)
        Me.qcmbBxDetail.TabIndex = 7
        '
        'qlblDetail
        '
        Me.qlblDetail.AutoSize = True
        Me.qlblDetail.BorderColor = System.Drawing.Color.Blue
        Me.qlblDetail.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblDetail.BorderWidth = 1.3!
        Me.qlblDetail.Location = New System.Drawing.Point(371, 56)
        Me.qlblDetail.Name = "qlblDetail"
        Me.qlblDetail.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblDetail.Size = New System.Drawing.Size(34, 13)
        Me.qlblDetail.TabIndex = 6
        Me.qlblDetail.Text = "Detail"
        Me.qlblDetail.WillDrawBorder = True
        '
        'qcmbBxSort
        '
        Me.qcmbBxSort.AssociateLabel = Nothing
        Me.qcmbBxSort.AssociateLabelAutoSize = False
        Me.qcmbBxSort.AssociateLabelHighlightOnFocus = False
        Me.qcmbBxSort.AssociateLabelPadding = 0
        Me.qcmbBxSort.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qcmbBxSort.AssociateLabelText = Nothing
        Me.qcmbBxSort.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbBxSort.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbBxSort.BackColor = System.Drawing.Color.White
        Me.qcmbBxSort.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBxSort.Editable = True
        Me.qcmbBxSort.FormattingEnabled = True
        Me.qcmbBxSort.GrowOnGotFocus = False
        Me.qcmbBxSort.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbBxSort.HasAssociateLabel = False
        Me.qcmbBxSort.IsMasterFile = False
        Me.qcmbBxSort.Items.AddRange(New Object() {"L - Leave group", "A - Alpha"})
        Me.qcmbBxSort.Location = New System.Drawing.Point(90, 85)
        Me.qcmbBxSort.Name = "qcmbBxSort"
        Me.qcmbBxSort.Size = New System.Drawing.Size(130, 21)
        Me.qcmbBxSort.TabIndex = 5
        '
        'qlblSort
        '
        Me.qlblSort.AutoSize = True
        Me.qlblSort.BorderColor = System.Drawing.Color.Blue
        Me.qlblSort.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblSort.BorderWidth = 1.3!
        Me.qlblSort.Location = New System.Drawing.Point(42, 88)
        Me.qlblSort.Name = "qlblSort"
        Me.qlblSort.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblSort.Size = New System.Drawing.Size(41, 13)
        Me.qlblSort.TabIndex = 4
        Me.qlblSort.Text = "Sort on"
        Me.qlblSort.WillDrawBorder = True
        '
        'qcmbBxReport
        '
        Me.qcmbBxReport.AssociateLabel = Nothing
        Me.qcmbBxReport.AssociateLabelAutoSize = False
        Me.qcmbBxReport.AssociateLabelHighlightOnFocus = False
        Me.qcmbBxReport.AssociateLabelPadding = 0
        Me.qcmbBxReport.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qcmbBxReport.AssociateLabelText = Nothing
        Me.qcmbBxReport.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbBxReport.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbBxReport.BackColor = System.Drawing.Color.White
        Me.qcmbBxReport.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBxReport.Editable = True
        Me.qcmbBxReport.FormattingEnabled = True
        Me.qcmbBxReport.GrowOnGotFocus = False
        Me.qcmbBxReport.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbBxReport.HasAssociateLabel = False
        Me.qcmbBxReport.IsMasterFile = False
        Me.qcmbBxReport.Items.AddRange(New Object() {"R - Report Only", "U - Update and report"})
        Me.qcmbBxReport.Location = New System.Drawing.Point(90, 53)
        Me.qcmbBxReport.Name = "qcmbBxReport"
        Me.qcmbBxReport.Size = New System.Drawing.Size(130, 21)
        Me.qcmbBxReport.TabIndex = 3
        '
        'qlblReport
        '
        Me.qlblReport.AutoSize = True
        Me.qlblReport.BorderColor = System.Drawing.Color.Blue
        Me.qlblReport.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblReport.BorderWidth = 1.3!
        Me.qlblReport.Location = New System.Drawing.Point(44, 56)
        Me.qlblReport.Name = "qlblReport"
        Me.qlblReport.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblReport.Size = New System.Drawing.Size(39, 13)
        Me.qlblReport.TabIndex = 2
        Me.qlblReport.Text = "Report"
        Me.qlblReport.WillDrawBorder = True
        '
        'qtxtBxRpTitle
        '
        Me.qtxtBxRpTitle.AllowNegativeNumbers = False
        Me.qtxtBxRpTitle.AssociateLabel = Nothing
        Me.qtxtBxRpTitle.AssociateLabelAutoSize = False
        Me.qtxtBxRpTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxRpTitle.AssociateLabelPadding = 0
        Me.qtxtBxRpTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qtxtBxRpTitle.AssociateLabelText = Nothing
        Me.qtxtBxRpTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxRpTitle.ChangeBackColorOnFocus = True
        Me.qtxtBxRpTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
        Me.qtxtBxRpTitle.Editable = True
        Me.qtxtBxRpTitle.EnforceLowerCase = False
        Me.qtxtBxRpTitle.EnforceNormalCase = False
        Me.qtxtBxRpTitle.EnforceUpperCase = False
        Me.qtxtBxRpTitle.HasAssociateLabel = False
        Me.qtxtBxRpTitle.Location = New System.Drawing.Point(90, 23)
        Me.qtxtBxRpTitle.MoneyPrecision = 2
        Me.qtxtBxRpTitle.Name = "qtxtBxRpTitle"
        Me.qtxtBxRpTitle.Size = New System.Drawing.Size(460, 20)
        Me.qtxtBxRpTitle.TabIndex = 1
        '
        'qlblRpTitle
        '
        Me.qlblRpTitle.AutoSize = True
        Me.qlblRpTitle.BorderColor = System.Drawing.Color.Blue
        Me.qlblRpTitle.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblRpTitle.BorderWidth = 1.3!
        Me.qlblRpTitle.Location = New System.Drawing.Point(21, 26)
        Me.qlblRpTitle.Name = "qlblRpTitle"
        Me.qlblRpTitle.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblRpTitle.Size = New System.Drawing.Size(62, 13)
        Me.qlblRpTitle.TabIndex = 0
        Me.qlblRpTitle.Text = "Report Title"
        Me.qlblRpTitle.WillDrawBorder = True
        '
        'qgrpBxAc
        '
        Me.qgrpBxAc.Controls.Add(Me.qcmbBxSdlCode)
        Me.qgrpBxAc.Controls.Add(Me.qlblSdlCode)
        Me.qgrpBxAc.Controls.Add(Me.qcmbBxMonthA)
        Me.qgrpBxAc.Controls.Add(Me.qlblMonthAc)
        Me.qgrpBxAc.Location = New System.Drawing.Point(30, 466)
        Me.qgrpBxAc.Name = "qgrpBxAc"
        Me.qgrpBxAc.Size = New System.Drawing.Size(567, 72)
        Me.qgrpBxAc.TabIndex = 27
        Me.qgrpBxAc.TabStop = False
        Me.qgrpBxAc.Text = "By Accrual Schedule"
        '
        'qcmbBxSdlCode
        '
        Me.qcmbBxSdlCode.AssociateLabel = Nothing
        Me.qcmbBxSdlCode.AssociateLabelAutoSize = False
        Me.qcmbBxSdlCode.AssociateLabelHighlightOnFocus = False
        Me.qcmbBxSdlCode.AssociateLabelPadding = 0
        Me.qcmbBxSdlCode.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qcmbBxSdlCode.AssociateLabelText = Nothing
        Me.qcmbBxSdlCode.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbBxSdlCode.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbBxSdlCode.BackColor = System.Drawing.Color.White
        Me.qcmbBxSdlCode.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBxSdlCode.Editable = True
        Me.qcmbBxSdlCode.FormattingEnabled = True
        Me.qcmbBxSdlCode.GrowOnGotFocus = False
        Me.qcmbBxSdlCode.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbBxSdlCode.HasAssociateLabel = False
        Me.qcmbBxSdlCode.IsMasterFile = False
        Me.qcmbBxSdlCode.Items.AddRange(New Object() {"Select One ..."})
        Me.qcmbBxSdlCode.Location = New System.Drawing.Point(323, 22)
        Me.qcmbBxSdlCode.Name = "qcmbBxSdlCode"
        Me.qcmbBxSdlCode.Size = New System.Drawing.Size(134, 21)
        Me.qcmbBxSdlCode.TabIndex = 3
        '
        'qlblSdlCode
        '
        Me.qlblSdlCode.AutoSize = True
        Me.qlblSdlCode.BorderColor = System.Drawing.Color.Blue
        Me.qlblSdlCode.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblSdlCode.BorderWidth = 1.3!
        Me.qlblSdlCode.Location = New System.Drawing.Point(241, 25)
        Me.qlblSdlCode.Name = "qlblSdlCode"
        Me.qlblSdlCode.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblSdlCode.Size = New System.Drawing.Size(79, 13)
        Me.qlblSdlCode.TabIndex = 2
        Me.qlblSdlCode.Text = "Schedule code"
        Me.qlblSdlCode.WillDrawBorder = True
        '
        'qcmbBxMonthA
        '
        Me.qcmbBxMonthA.AssociateLabel = Nothing
        Me.qcmbBxMonthA.AssociateLabelAutoSize = False
        Me.qcmbBxMonthA.AssociateLabelHighlightOnFocus = False
        Me.qcmbBxMonthA.AssociateLabelPadding = 0
        Me.qcmbBxMonthA.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qcmbBxMonthA.AssociateLabelText = Nothing
        Me.qcmbBxMonthA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbBxMonthA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbBxMonthA.BackColor = System.Drawing.Color.White
        Me.qcmbBxMonthA.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBxMonthA.Editable = True
        Me.qcmbBxMonthA.FormattingEnabled = True
        Me.qcmbBxMonthA.GrowOnGotFocus = False
        Me.qcmbBxMonthA.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbBxMonthA.HasAssociateLabel = False
        Me.qcmbBxMonthA.IsMasterFile = False
        Me.qcmbBxMonthA.Items.AddRange(New Object() {"July", "August", "September", "October", "November", "December", "January", "February", "March", "April", "May", "June"})
        Me.qcmbBxMonthA.Location = New System.Drawing.Point(89, 22)
        Me.qcmbBxMonthA.Name = "qcmbBxMonthA"
        Me.qcmbBxMonthA.Size = New System.Drawing.Size(78, 21)
        Me.qcmbBxMonthA.TabIndex = 1
        '
        'qlblMonthAc
        '
        Me.qlblMonthAc.AutoSize = True
        Me.qlblMonthAc.BorderColor = System.Drawing.Color.Blue
        Me.qlblMonthAc.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblMonthAc.BorderWidth = 1.3!
        Me.qlblMonthAc.Location = New System.Drawing.Point(29, 25)
        Me.qlblMonthAc.Name = "qlblMonthAc"
        Me.qlblMonthAc.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblMonthAc.Size = New System.Drawing.Size(54, 13)
        Me.qlblMonthAc.TabIndex = 0
        Me.qlblMonthAc.Text = "For month"
        Me.qlblMonthAc.WillDrawBorder = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.qdtpEndDate)
        Me.GroupBox1.Controls.Add(Me.qdtpStartDate)
        Me.GroupBox1.Controls.Add(Me.qdtpControlDate)
        Me.GroupBox1.Controls.Add(Me.qlblEndDate)
        Me.GroupBox1.Controls.Add(Me.qlblBy1)
        Me.GroupBox1.Controls.Add(Me.qlblStartDate)
        Me.GroupBox1.Controls.Add(Me.qrdBttnL)
        Me.GroupBox1.Controls.Add(Me.qrdBttnA)
        Me.GroupBox1.Controls.Add(Me.qlblControlDate)
        Me.GroupBox1.Controls.Add(Me.qchckBxTerm)
        Me.GroupBox1.Location = New System.Drawing.Point(30, 164)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(567, 100)
        Me.GroupBox1.TabIndex = 28
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Control Center"
        '
        'qdtpEndDate
        '
        Me.qdtpEndDate.AssociateLabel = Nothing
        Me.qdtpEndDate.AssociateLabelAutoSize = False
        Me.qdtpEndDate.AssociateLabelHighlightOnFocus = False
        Me.qdtpEndDate.AssociateLabelPadding = 0
        Me.qdtpEndDate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qdtpEndDate.AssociateLabelText = Nothing
        Me.qdtpEndDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdtpEndDate.CustomFormat = "MM/dd/yyyy"
        Me.qdtpEndDate.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.None
        Me.qdtpEndDate.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.MMDDYYYY
        Me.qdtpEndDate.Editable = True
        Me.qdtpEndDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdtpEndDate.HasAssociateLabel = False
        Me.qdtpEndDate.Location = New System.Drawing.Point(448, 12)
        Me.qdtpEndDate.Name = "qdtpEndDate"
        Me.qdtpEndDate.Size = New System.Drawing.Size(104, 20)
        Me.qdtpEndDate.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Period1Period5
        Me.qdtpEndDate.TabIndex = 29
        Me.qdtpEndDate.TabStop = False
        Me.qdtpEndDate.Value = New Date(2007, 6, 11, 0, 0, 0, 0)
        '
        'qdtpStartDate
        '
        Me.qdtpStartDate.AssociateLabel = Nothing
        Me.qdtpStartDate.AssociateLabelAutoSize = False
        Me.qdtpStartDate.AssociateLabelHighlightOnFocus = False
        Me.qdtpStartDate.AssociateLabelPadding = 0
        Me.qdtpStartDate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qdtpStartDate.AssociateLabelText = Nothing
        Me.qdtpStartDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdtpStartDate.CustomFormat = "MM/dd/yyyy"
        Me.qdtpStartDate.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.None
        Me.qdtpStartDate.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.MMDDYYYY
        Me.qdtpStartDate.Editable = True
        Me.qdtpStartDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdtpStartDate.HasAssociateLabel = False
        Me.qdtpStartDate.Location = New System.Drawing.Point(270, 12)
        Me.qdtpStartDate.Name = "qdtpStartDate"
        Me.qdtpStartDate.Size = New System.Drawing.Size(104, 20)
        Me.qdtpStartDate.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Period1Period5
        Me.qdtpStartDate.TabIndex = 28
        Me.qdtpStartDate.TabStop = False
        Me.qdtpStartDate.Value = New Date(2007, 6, 11, 0, 0, 0, 0)
        '
        'qdtpControlDate
        '
        Me.qdtpControlDate.AssociateLabel = Nothing
        Me.qdtpControlDate.AssociateLabelAutoSize = False
        Me.qdtpControlDate.AssociateLabelHighlightOnFocus = False
        Me.qdtpControlDate.AssociateLabelPadding = 0
        Me.qdtpControlDate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.None
        Me.qdtpControlDate.AssociateLabelText = Nothing
        Me.qdtpControlDate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdtpControlDate.CustomFormat = "MM/dd/yyyy"
        Me.qdtpControlDate.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.None
        Me.qdtpControlDate.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.MMDDYYYY
        Me.qdtpControlDate.Editable = True
        Me.qdtpControlDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdtpControlDate.HasAssociateLabel = False
        Me.qdtpControlDate.Location = New System.Drawing.Point(84, 12)
        Me.qdtpControlDate.Name = "qdtpControlDate"
        Me.qdtpControlDate.Size = New System.Drawing.Size(104, 20)
        Me.qdtpControlDate.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Period1Period5
        Me.qdtpControlDate.TabIndex = 27
        Me.qdtpControlDate.TabStop = False
        Me.qdtpControlDate.Value = New Date(2007, 6, 11, 0, 0, 0, 0)
        '
        'qlblEndDate
        '
        Me.qlblEndDate.AutoSize = True
        Me.qlblEndDate.BorderColor = System.Drawing.Color.Blue
        Me.qlblEndDate.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblEndDate.BorderWidth = 1.3!
        Me.qlblEndDate.Location = New System.Drawing.Point(389, 16)
        Me.qlblEndDate.Name = "qlblEndDate"
        Me.qlblEndDate.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblEndDate.Size = New System.Drawing.Size(53, 13)
        Me.qlblEndDate.TabIndex = 11
        Me.qlblEndDate.Text = "End date:"
        Me.qlblEndDate.WillDrawBorder = True
        '
        'qlblBy1
        '
        Me.qlblBy1.AutoSize = True
        Me.qlblBy1.BorderColor = System.Drawing.Color.Blue
        Me.qlblBy1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblBy1.BorderWidth = 1.3!
        Me.qlblBy1.Location = New System.Drawing.Point(6, 76)
        Me.qlblBy1.Name = "qlblBy1"
        Me.qlblBy1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblBy1.Size = New System.Drawing.Size(97, 13)
        Me.qlblBy1.TabIndex = 24
        Me.qlblBy1.Text = "Process accrual by"
        Me.qlblBy1.WillDrawBorder = True
        '
        'qlblStartDate
        '
        Me.qlblStartDate.AutoSize = True
        Me.qlblStartDate.BorderColor = System.Drawing.Color.Blue
        Me.qlblStartDate.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblStartDate.BorderWidth = 1.3!
        Me.qlblStartDate.Location = New System.Drawing.Point(207, 16)
        Me.qlblStartDate.Name = "qlblStartDate"
        Me.qlblStartDate.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblStartDate.Size = New System.Drawing.Size(56, 13)
        Me.qlblStartDate.TabIndex = 8
        Me.qlblStartDate.Text = "Start date:"
        Me.qlblStartDate.WillDrawBorder = True
        '
        'qlblControlDate
        '
        Me.qlblControlDate.AutoSize = True
        Me.qlblControlDate.BorderColor = System.Drawing.Color.Blue
        Me.qlblControlDate.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblControlDate.BorderWidth = 1.3!
        Me.qlblControlDate.Location = New System.Drawing.Point(6, 16)
        Me.qlblControlDate.Name = "qlblControlDate"
        Me.qlblControlDate.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblControlDate.Size = New System.Drawing.Size(67, 13)
        Me.qlblControlDate.TabIndex = 7
        Me.qlblControlDate.Text = "Control date:"
        Me.qlblControlDate.WillDrawBorder = True
        '
        'qchckBxTerm
        '
        Me.qchckBxTerm.AutoSize = True
        Me.qchckBxTerm.Editable = True
        Me.qchckBxTerm.Location = New System.Drawing.Point(9, 45)
        Me.qchckBxTerm.Name = "qchckBxTerm"
        Me.qchckBxTerm.Size = New System.Drawing.Size(172, 17)
        Me.qchckBxTerm.TabIndex = 26
        Me.qchckBxTerm.Text = "Include terminated employees?"
        Me.qchckBxTerm.UseVisualStyleBackColor = True
        '
        'ucABT400
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qgrpBxAc)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.qgrpBxReport)
        Me.Controls.Add(Me.qgrpBxLeave)
        Me.Name = "ucABT400"
        Me.Size = New System.Drawing.Size(659, 562)
        Me.qgrpBxLeave.ResumeLayout(False)
        Me.qgrpBxLeave.PerformLayout()
        Me.qgrpBxReport.ResumeLayout(False)
        Me.qgrpBxReport.PerformLayout()
        Me.qgrpBxAc.ResumeLayout(False)
        Me.qgrpBxAc.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents qlblControlDate As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qlblStartDate As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qlblEndDate As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qgrpBxLeave As System.Windows.Forms.GroupBox
    Friend WithEvents qrdBttnL As System.Windows.Forms.RadioButton
    Friend WithEvents qrdBttnA As System.Windows.Forms.RadioButton
    Friend WithEvents qcmbBxRollCode As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbBxMonthL As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qlblRollCode1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qlblMonthLe As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qlblBy1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qgrpBxReport As System.Windows.Forms.GroupBox
    Friend WithEvents qtxtBxRpTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qlblRpTitle As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbBxReport As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qlblReport As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbBxSort As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qlblSort As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbBxDetail As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qlblDetail As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qlblShowAc As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbBxShowAc As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qchckBxTerm As TELTANORSystem.GUI.Controls.TELTANORCheckBox
    Friend WithEvents qgrpBxAc As System.Windows.Forms.GroupBox
    Friend WithEvents qlblMonthAc As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qlblSdlCode As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbBxMonthA As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbBxSdlCode As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qbttnLvGp As System.Windows.Forms.Button
    Friend WithEvents qtxtBx0 As System.Windows.Forms.TextBox
    Friend WithEvents qtxtBx3 As System.Windows.Forms.TextBox
    Friend WithEvents qtxtBx2 As System.Windows.Forms.TextBox
    Friend WithEvents qtxtBx1 As System.Windows.Forms.TextBox
    Friend WithEvents qtxtBx19 As System.Windows.Forms.TextBox
    Friend WithEvents qtxtBx18 As System.Windows.Forms.TextBox
    Friend WithEvents qtxtBx17 As System.Windows.Forms.TextBox
    Friend WithEvents qtxtBx16 As System.Windows.Forms.TextBox
    Friend WithEvents qtxtBx15 As System.Windows.Forms.TextBox
    Friend WithEvents qtxtBx14 As System.Windows.Forms.TextBox
    Friend WithEvents qtxtBx13 As System.Windows.Forms.TextBox
    Friend WithEvents qtxtBx12 As System.Windows.Forms.TextBox
    Friend WithEvents qtxtBx11 As System.Windows.Forms.TextBox
    Friend WithEvents qtxtBx10 As System.Windows.Forms.TextBox
    Friend WithEvents qtxtBx9 As System.Windows.Forms.TextBox
    Friend WithEvents qtxtBx8 As System.Windows.Forms.TextBox
    Friend WithEvents qtxtBx7 As System.Windows.Forms.TextBox
    Friend WithEvents qtxtBx6 As System.Windows.Forms.TextBox
    Friend WithEvents qtxtBx5 As System.Windows.Forms.TextBox
    Friend WithEvents qtxtBx4 As System.Windows.Forms.TextBox
    Friend WithEvents qrdBttnAll As System.Windows.Forms.RadioButton
    Friend WithEvents qrdBttnExclude As System.Windows.Forms.RadioButton
    Friend WithEvents qrdBttnInclude As System.Windows.Forms.RadioButton
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents qlblLV As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents qdtpEndDate As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qdtpStartDate As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qdtpControlDate As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2

End Class
