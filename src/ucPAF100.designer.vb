<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPAF100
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.qcmbSsnMask4 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbSsnMask5 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbSsnMask6 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbSsnMask3 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbSsnMask2 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qlblSsnMaskExp = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbSsnMask1 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qlblYear = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbSort2 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbSort3 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbSort4 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbSort5 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbSort6 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbSort1 = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qlblDis = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qdateDateFrom = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.TeltanorLabel23 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qdateDateTo = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.mskSSN1 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN2 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN3 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN4 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN5 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN6 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN7 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN8 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN9 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN10 = New System.Windows.Forms.MaskedTextBox()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel24 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtPAF1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPAF2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPAF3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPAF4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPAF5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qcmbIgnorePrintFlag = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel30 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qgrpBxOption = New System.Windows.Forms.GroupBox()
        Me.qbttnPAFAction = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.qgrpBxOption.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.qcmbSsnMask4)
        Me.GroupBox1.Controls.Add(Me.qcmbSsnMask5)
        Me.GroupBox1.Controls.Add(Me.qcmbSsnMask6)
        Me.GroupBox1.Controls.Add(Me.qcmbSsnMask3)
        Me.GroupBox1.Controls.Add(Me.qcmbSsnMask2)
        Me.GroupBox1.Controls.Add(Me.qlblSsnMaskExp)
        Me.GroupBox1.Controls.Add(Me.qcmbSsnMask1)
        Me.GroupBox1.Controls.Add(Me.qlblYear)
        Me.GroupBox1.Controls.Add(Me.qcmbSort2)
        Me.GroupBox1.Controls.Add(Me.qcmbSort3)
        Me.GroupBox1.Controls.Add(Me.qcmbSort4)
        Me.GroupBox1.Controls.Add(Me.qcmbSort5)
        Me.GroupBox1.Controls.Add(Me.qcmbSort6)
        Me.GroupBox1.Controls.Add(Me.qcmbSort1)
        Me.GroupBox1.Controls.Add(Me.qlblDis)
        Me.GroupBox1.Location = New System.Drawing.Point(21, 193)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(684, 206)
        Me.GroupBox1.TabIndex = 96
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Sort By"
        '
        'qcmbSsnMask4
        '
        Me.qcmbSsnMask4.AssociateLabel = Nothing
        Me.qcmbSsnMask4.AssociateLabelAutoSize = False
        Me.qcmbSsnMask4.AssociateLabelHighlightOnFocus = False
        Me.qcmbSsnMask4.AssociateLabelPadding = 0
        Me.qcmbSsnMask4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.MiddleLeft
        Me.qcmbSsnMask4.AssociateLabelText = Nothing
        Me.qcmbSsnMask4.BackColor = System.Drawing.Color.White
        Me.qcmbSsnMask4.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSsnMask4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSsnMask4.Editable = True
        Me.qcmbSsnMask4.FormattingEnabled = True
        Me.qcmbSsnMask4.GrowOnGotFocus = False
        Me.qcmbSsnMask4.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowNone
        Me.qcmbSsnMask4.HasAssociateLabel = False
        Me.qcmbSsnMask4.IsMasterFile = False
        Me.qcmbSsnMask4.Location = New System.Drawing.Point(246, 113)
        Me.qcmbSsnMask4.Name = "qcmbSsnMask4"
        Me.qcmbSsnMask4.Size = New System.Drawing.Size(115, 21)
        Me.qcmbSsnMask4.TabIndex = 7
        '
        'qcmbSsnMask5
        '
        Me.qcmbSsnMask5.AssociateLabel = Nothing
        Me.qcmbSsnMask5.AssociateLabelAutoSize = False
        Me.qcmbSsnMask5.AssociateLabelHighlightOnFocus = False
        Me.qcmbSsnMask5.AssociateLabelPadding = 0
        Me.qcmbSsnMask5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.MiddleLeft
        Me.qcmbSsnMask5.AssociateLabelText = Nothing
        Me.qcmbSsnMask5.BackColor = System.Drawing.Color.White
        Me.qcmbSsnMask5.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSsnMask5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSsnMask5.Editable = True
        Me.qcmbSsnMask5.FormattingEnabled = True
        Me.qcmbSsnMask5.GrowOnGotFocus = False
        Me.qcmbSsnMask5.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowNone
        Me.qcmbSsnMask5.HasAssociateLabel = False
        Me.qcmbSsnMask5.IsMasterFile = False
        Me.qcmbSsnMask5.Location = New System.Drawing.Point(246, 140)
        Me.qcmbSsnMask5.Name = "qcmbSsnMask5"
        Me.qcmbSsnMask5.Size = New System.Drawing.Size(115, 21)
        Me.qcmbSsnMask5.TabIndex = 9
        '
        'qcmbSsnMask6
        '
        Me.qcmbSsnMask6.AssociateLabel = Nothing
        Me.qcmbSsnMask6.AssociateLabelAutoSize = False
        Me.qcmbSsnMask6.AssociateLabelHighlightOnFocus = False
        Me.qcmbSsnMask6.AssociateLabelPadding = 0
        Me.qcmbSsnMask6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.MiddleLeft
        Me.qcmbSsnMask6.AssociateLabelText = Nothing
        Me.qcmbSsnMask6.BackColor = System.Drawing.Color.White
        Me.qcmbSsnMask6.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSsnMask6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSsnMask6.Editable = True
        Me.qcmbSsnMask6.FormattingEnabled = True
        Me.qcmbSsnMask6.GrowOnGotFocus = False
        Me.qcmbSsnMask6.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowNone
        Me.qcmbSsnMask6.HasAssociateLabel = False
        Me.qcmbSsnMask6.IsMasterFile = False
        Me.qcmbSsnMask6.Location = New System.Drawing.Point(246, 167)
        Me.qcmbSsnMask6.Name = "qcmbSsnMask6"
        Me.qcmbSsnMask6.Size = New System.Drawing.Size(115, 21)
        Me.qcmbSsnMask6.TabIndex = 11
        '
        'qcmbSsnMask3
        '
        Me.qcmbSsnMask3.AssociateLabel = Nothing
        Me.qcmbSsnMask3.AssociateLabelAutoSize = False
        Me.qcmbSsnMask3.AssociateLabelHighlightOnFocus = False
        Me.qcmbSsnMask3.AssociateLabelPadding = 0
        Me.qcmbSsnMask3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.MiddleLeft
        Me.qcmbSsnMask3.AssociateLabelText = Nothing
        Me.qcmbSsnMask3.BackColor = System.Drawing.Color.White
        Me.qcmbSsnMask3.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSsnMask3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSsnMask3.Editable = True
        Me.qcmbSsnMask3.FormattingEnabled = True
        Me.qcmbSsnMask3.GrowOnGotFocus = False
        Me.qcmbSsnMask3.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowNone
        Me.qcmbSsnMask3.HasAssociateLabel = False
        Me.qcmbSsnMask3.IsMasterFile = False
        Me.qcmbSsnMask3.Location = New System.Drawing.Point(246, 86)
        Me.qcmbSsnMask3.Name = "qcmbSsnMask3"
        Me.qcmbSsnMask3.Size = New System.Drawing.Size(115, 21)
        Me.qcmbSsnMask3.TabIndex = 5
        '
        'qcmbSsnMask2
        '
        Me.qcmbSsnMask2.AssociateLabel = Nothing
        Me.qcmbSsnMask2.AssociateLabelAutoSize = False
        Me.qcmbSsnMask2.AssociateLabelHighlightOnFocus = False
        Me.qcmbSsnMask2.AssociateLabelPadding = 0
        Me.qcmbSsnMask2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.MiddleLeft
        Me.qcmbSsnMask2.AssociateLabelText = Nothing
        Me.qcmbSsnMask2.BackColor = System.Drawing.Color.White
        Me.qcmbSsnMask2.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSsnMask2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSsnMask2.Editable = True
        Me.qcmbSsnMask2.FormattingEnabled = True
        Me.qcmbSsnMask2.GrowOnGotFocus = False
        Me.qcmbSsnMask2.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowNone
        Me.qcmbSsnMask2.HasAssociateLabel = False
        Me.qcmbSsnMask2.IsMasterFile = False
        Me.qcmbSsnMask2.Location = New System.Drawing.Point(246, 59)
        Me.qcmbSsnMask2.Name = "qcmbSsnMask2"
        Me.qcmbSsnMask2.Size = New System.Drawing.Size(115, 21)
        Me.qcmbSsnMask2.TabIndex = 3
        '
        'qlblSsnMaskExp
        '
        Me.qlblSsnMaskExp.AutoSize = True
        Me.qlblSsnMaskExp.BorderColor = System.Drawing.Color.Blue
        Me.qlblSsnMaskExp.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblSsnMaskExp.BorderWidth = 1.3!
        Me.qlblSsnMaskExp.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.qlblSsnMaskExp.Location = New System.Drawing.Point(336, 16)
        Me.qlblSsnMaskExp.Name = "qlblSsnMaskExp"
        Me.qlblSsnMaskExp.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblSsnMaskExp.Size = New System.Drawing.Size(176, 13)
        Me.qlblSsnMaskExp.TabIndex = 21
        Me.qlblSsnMaskExp.Text = "0 = none, 1-9 = mask, L/R = ExtRef"
        Me.qlblSsnMaskExp.WillDrawBorder = True
        '
        'qcmbSsnMask1
        '
        Me.qcmbSsnMask1.AssociateLabel = Nothing
        Me.qcmbSsnMask1.AssociateLabelAutoSize = False
        Me.qcmbSsnMask1.AssociateLabelHighlightOnFocus = False
        Me.qcmbSsnMask1.AssociateLabelPadding = 0
        Me.qcmbSsnMask1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.MiddleLeft
        Me.qcmbSsnMask1.AssociateLabelText = Nothing
        Me.qcmbSsnMask1.BackColor = System.Drawing.Color.White
        Me.qcmbSsnMask1.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSsnMask1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSsnMask1.Editable = True
        Me.qcmbSsnMask1.FormattingEnabled = True
        Me.qcmbSsnMask1.GrowOnGotFocus = False
        Me.qcmbSsnMask1.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowNone
        Me.qcmbSsnMask1.HasAssociateLabel = False
        Me.qcmbSsnMask1.IsMasterFile = False
        Me.qcmbSsnMask1.Location = New System.Drawing.Point(246, 32)
        Me.qcmbSsnMask1.Name = "qcmbSsnMask1"
        Me.qcmbSsnMask1.Size = New System.Drawing.Size(115, 21)
        Me.qcmbSsnMask1.TabIndex = 1
        '
        'qlblYear
        '
        Me.qlblYear.AutoSize = True
        Me.qlblYear.BorderColor = System.Drawing.Color.Blue
        Me.qlblYear.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblYear.BorderWidth = 1.3!
        Me.qlblYear.Location = New System.Drawing.Point(278, 16)
        Me.qlblYear.Name = "qlblYear"
        Me.qlblYear.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblYear.Size = New System.Drawing.Size(58, 13)
        Me.qlblYear.TabIndex = 13
        Me.qlblYear.Text = "SSN Mask"
        Me.qlblYear.WillDrawBorder = True
        '
        'qcmbSort2
        '
        Me.qcmbSort2.AssociateLabel = Nothing
        Me.qcmbSort2.AssociateLabelAutoSize = False
        Me.qcmbSort2.AssociateLabelHighlightOnFocus = False
        Me.qcmbSort2.AssociateLabelPadding = 0
        Me.qcmbSort2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.MiddleLeft
        Me.qcmbSort2.AssociateLabelText = Nothing
        Me.qcmbSort2.BackColor = System.Drawing.Color.White
        Me.qcmbSort2.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSort2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSort2.Editable = True
        Me.qcmbSort2.FormattingEnabled = True
        Me.qcmbSort2.GrowOnGotFocus = False
        Me.qcmbSort2.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowNone
        Me.qcmbSort2.HasAssociateLabel = False
        Me.qcmbSort2.IsMasterFile = False
        Me.qcmbSort2.Location = New System.Drawing.Point(6, 59)
        Me.qcmbSort2.Name = "qcmbSort2"
        Me.qcmbSort2.Size = New System.Drawing.Size(234, 21)
        Me.qcmbSort2.TabIndex = 2
        '
        'qcmbSort3
        '
        Me.qcmbSort3.AssociateLabel = Nothing
        Me.qcmbSort3.AssociateLabelAutoSize = False
        Me.qcmbSort3.AssociateLabelHighlightOnFocus = False
        Me.qcmbSort3.AssociateLabelPadding = 0
        Me.qcmbSort3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.MiddleLeft
        Me.qcmbSort3.AssociateLabelText = Nothing
        Me.qcmbSort3.BackColor = System.Drawing.Color.White
        Me.qcmbSort3.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSort3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSort3.Editable = True
        Me.qcmbSort3.FormattingEnabled = True
        Me.qcmbSort3.GrowOnGotFocus = False
        Me.qcmbSort3.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowNone
        Me.qcmbSort3.HasAssociateLabel = False
        Me.qcmbSort3.IsMasterFile = False
        Me.qcmbSort3.Location = New System.Drawing.Point(6, 86)
        Me.qcmbSort3.Name = "qcmbSort3"
        Me.qcmbSort3.Size = New System.Drawing.Size(234, 21)
        Me.qcmbSort3.TabIndex = 4
        '
        'qcmbSort4
        '
        Me.qcmbSort4.AssociateLabel = Nothing
        Me.qcmbSort4.AssociateLabelAutoSize = False
        Me.qcmbSort4.AssociateLabelHighlightOnFocus = False
        Me.qcmbSort4.AssociateLabelPadding = 0
        Me.qcmbSort4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.MiddleLeft
        Me.qcmbSort4.AssociateLabelText = Nothing
        Me.qcmbSort4.BackColor = System.Drawing.Color.White
        Me.qcmbSort4.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSort4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSort4.Editable = True
        Me.qcmbSort4.FormattingEnabled = True
        Me.qcmbSort4.GrowOnGotFocus = False
        Me.qcmbSort4.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowNone
        Me.qcmbSort4.HasAssociateLabel = False
        Me.qcmbSort4.IsMasterFile = False
        Me.qcmbSort4.Location = New System.Drawing.Point(6, 113)
        Me.qcmbSort4.Name = "qcmbSort4"
        Me.qcmbSort4.Size = New System.Drawing.Size(234, 21)
        Me.qcmbSort4.TabIndex = 6
        '
        'qcmbSort5
        '
        Me.qcmbSort5.AssociateLabel = Nothing
        Me.qcmbSort5.AssociateLabelAutoSize = False
        Me.qcmbSort5.AssociateLabelHighlightOnFocus = False
        Me.qcmbSort5.AssociateLabelPadding = 0
        Me.qcmbSort5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.MiddleLeft
        Me.qcmbSort5.AssociateLabelText = Nothing
        Me.qcmbSort5.BackColor = System.Drawing.Color.White
        Me.qcmbSort5.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSort5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSort5.Editable = True
        Me.qcmbSort5.FormattingEnabled = True
        Me.qcmbSort5.GrowOnGotFocus = False
        Me.qcmbSort5.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowNone
        Me.qcmbSort5.HasAssociateLabel = False
        Me.qcmbSort5.IsMasterFile = False
        Me.qcmbSort5.Location = New System.Drawing.Point(6, 140)
        Me.qcmbSort5.Name = "qcmbSort5"
        Me.qcmbSort5.Size = New System.Drawing.Size(234, 21)
        Me.qcmbSort5.TabIndex = 8
        '
        'qcmbSort6
        '
        Me.qcmbSort6.AssociateLabel = Nothing
        Me.qcmbSort6.AssociateLabelAutoSize = False
        Me.qcmbSort6.AssociateLabelHighlightOnFocus = False
        Me.qcmbSort6.AssociateLabelPadding = 0
        Me.qcmbSort6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.MiddleLeft
        Me.qcmbSort6.AssociateLabelText = Nothing
        Me.qcmbSort6.BackColor = System.Drawing.Color.White
        Me.qcmbSort6.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSort6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSort6.Editable = True
        Me.qcmbSort6.FormattingEnabled = True
        Me.qcmbSort6.GrowOnGotFocus = False
        Me.qcmbSort6.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowNone
        Me.qcmbSort6.HasAssociateLabel = False
        Me.qcmbSort6.IsMasterFile = False
        Me.qcmbSort6.Location = New System.Drawing.Point(6, 167)
        Me.qcmbSort6.Name = "qcmbSort6"
        Me.qcmbSort6.Size = New System.Drawing.Size(234, 21)
        Me.qcmbSort6.TabIndex = 10
        '
        'qcmbSort1
        '
        Me.qcmbSort1.AssociateLabel = Nothing
        Me.qcmbSort1.AssociateLabelAutoSize = False
        Me.qcmbSort1.AssociateLabelHighlightOnFocus = False
        Me.qcmbSort1.AssociateLabelPadding = 0
        Me.qcmbSort1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.MiddleLeft
        Me.qcmbSort1.AssociateLabelText = Nothing
        Me.qcmbSort1.BackColor = System.Drawing.Color.White
        Me.qcmbSort1.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSort1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSort1.Editable = True
        Me.qcmbSort1.FormattingEnabled = True
        Me.qcmbSort1.GrowOnGotFocus = False
        Me.qcmbSort1.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowNone
        Me.qcmbSort1.HasAssociateLabel = False
        Me.qcmbSort1.IsMasterFile = False
        Me.qcmbSort1.Location = New System.Drawing.Point(6, 32)
        Me.qcmbSort1.Name = "qcmbSort1"
        Me.qcmbSort1.Size = New System.Drawing.Size(234, 21)
        Me.qcmbSort1.TabIndex = 0
        '
        'qlblDis
        '
        Me.qlblDis.AutoSize = True
        Me.qlblDis.BorderColor = System.Drawing.Color.Blue
        Me.qlblDis.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblDis.BorderWidth = 1.3!
        Me.qlblDis.Location = New System.Drawing.Point(108, 16)
        Me.qlblDis.Name = "qlblDis"
        Me.qlblDis.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblDis.Size = New System.Drawing.Size(26, 13)
        Me.qlblDis.TabIndex = 6
        Me.qlblDis.Text = "Sort"
        Me.qlblDis.WillDrawBorder = True
        '
        'qdateDateFrom
        '
        Me.qdateDateFrom.AssociateLabel = Nothing
        Me.qdateDateFrom.AssociateLabelAutoSize = False
        Me.qdateDateFrom.AssociateLabelHighlightOnFocus = False
        Me.qdateDateFrom.AssociateLabelPadding = 0
        Me.qdateDateFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.MiddleLeft
        Me.qdateDateFrom.AssociateLabelText = Nothing
        Me.qdateDateFrom.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateDateFrom.CustomFormat = "MM/dd/yyyy"
        Me.qdateDateFrom.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.InvalidDateToEmpty
        Me.qdateDateFrom.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.MMddyyyy
        Me.qdateDateFrom.Editable = True
        Me.qdateDateFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateDateFrom.HasAssociateLabel = False
        Me.qdateDateFrom.Location = New System.Drawing.Point(191, 30)
        Me.qdateDateFrom.Name = "qdateDateFrom"
        Me.qdateDateFrom.Size = New System.Drawing.Size(98, 20)
        Me.qdateDateFrom.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.DatePickerNormal
        Me.qdateDateFrom.TabIndex = 0
        Me.qdateDateFrom.TabStop = False
        Me.qdateDateFrom.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'TeltanorLabel23
        '
        Me.TeltanorLabel23.AutoSize = True
        Me.TeltanorLabel23.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel23.BorderWidth = 1.3!
        Me.TeltanorLabel23.Location = New System.Drawing.Point(65, 34)
        Me.TeltanorLabel23.Name = "TeltanorLabel23"
        Me.TeltanorLabel23.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.Size = New System.Drawing.Size(118, 13)
        Me.TeltanorLabel23.TabIndex = 96
        Me.TeltanorLabel23.Text = "Transaction Date From:"
        Me.TeltanorLabel23.WillDrawBorder = True
        '
        'qdateDateTo
        '
        Me.qdateDateTo.AssociateLabel = Nothing
        Me.qdateDateTo.AssociateLabelAutoSize = False
        Me.qdateDateTo.AssociateLabelHighlightOnFocus = False
        Me.qdateDateTo.AssociateLabelPadding = 0
        Me.qdateDateTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.MiddleLeft
        Me.qdateDateTo.AssociateLabelText = Nothing
        Me.qdateDateTo.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateDateTo.CustomFormat = "MM/dd/yyyy"
        Me.qdateDateTo.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.InvalidDateToEmpty
        Me.qdateDateTo.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.MMddyyyy
        Me.qdateDateTo.Editable = True
        Me.qdateDateTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateDateTo.HasAssociateLabel = False
        Me.qdateDateTo.Location = New System.Drawing.Point(339, 30)
        Me.qdateDateTo.Name = "qdateDateTo"
        Me.qdateDateTo.Size = New System.Drawing.Size(98, 20)
        Me.qdateDateTo.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.DatePickerNormal
        Me.qdateDateTo.TabIndex = 1
        Me.qdateDateTo.TabStop = False
        Me.qdateDateTo.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(310, 34)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(23, 13)
        Me.TeltanorLabel1.TabIndex = 98
        Me.TeltanorLabel1.Text = "To:"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'mskSSN1
        '
        Me.mskSSN1.Location = New System.Drawing.Point(111, 56)
        Me.mskSSN1.Mask = "000-00-0000"
        Me.mskSSN1.Name = "mskSSN1"
        Me.mskSSN1.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN1.TabIndex = 2
        Me.mskSSN1.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN2
        '
        Me.mskSSN2.Location = New System.Drawing.Point(191, 56)
        Me.mskSSN2.Mask = "000-00-0000"
        Me.mskSSN2.Name = "mskSSN2"
        Me.mskSSN2.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN2.TabIndex = 3
        Me.mskSSN2.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN3
        '
        Me.mskSSN3.Location = New System.Drawing.Point(271, 56)
        Me.mskSSN3.Mask = "000-00-0000"
        Me.mskSSN3.Name = "mskSSN3"
        Me.mskSSN3.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN3.TabIndex = 4
        Me.mskSSN3.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN4
        '
        Me.mskSSN4.Location = New System.Drawing.Point(351, 56)
        Me.mskSSN4.Mask = "000-00-0000"
        Me.mskSSN4.Name = "mskSSN4"
        Me.mskSSN4.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN4.TabIndex = 5
        Me.mskSSN4.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN5
        '
        Me.mskSSN5.Location = New System.Drawing.Point(431, 56)
        Me.mskSSN5.Mask = "000-00-0000"
        Me.mskSSN5.Name = "mskSSN5"
        Me.mskSSN5.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN5.TabIndex = 6
        Me.mskSSN5.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN6
        '
        Me.mskSSN6.Location = New System.Drawing.Point(111, 82)
        Me.mskSSN6.Mask = "000-00-0000"
        Me.mskSSN6.Name = "mskSSN6"
        Me.mskSSN6.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN6.TabIndex = 7
        Me.mskSSN6.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN7
        '
        Me.mskSSN7.Location = New System.Drawing.Point(191, 82)
        Me.mskSSN7.Mask = "000-00-0000"
        Me.mskSSN7.Name = "mskSSN7"
        Me.mskSSN7.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN7.TabIndex = 8
        Me.mskSSN7.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN8
        '
        Me.mskSSN8.Location = New System.Drawing.Point(271, 82)
        Me.mskSSN8.Mask = "000-00-0000"
        Me.mskSSN8.Name = "mskSSN8"
        Me.mskSSN8.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN8.TabIndex = 9
        Me.mskSSN8.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN9
        '
        Me.mskSSN9.Location = New System.Drawing.Point(351, 82)
        Me.mskSSN9.Mask = "000-00-0000"
        Me.mskSSN9.Name = "mskSSN9"
        Me.mskSSN9.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN9.TabIndex = 10
        Me.mskSSN9.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN10
        '
        Me.mskSSN10.Location = New System.Drawing.Point(431, 82)
        Me.mskSSN10.Mask = "000-00-0000"
        Me.mskSSN10.Name = "mskSSN10"
        Me.mskSSN10.Size = New System.Drawing.Size(74, 20)
        Me.mskSSN10.TabIndex = 11
        Me.mskSSN10.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = True
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = 1.3!
        Me.TeltanorLabel2.Location = New System.Drawing.Point(73, 59)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(32, 13)
        Me.TeltanorLabel2.TabIndex = 109
        Me.TeltanorLabel2.Text = "SSN:"
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'TeltanorLabel24
        '
        Me.TeltanorLabel24.AutoSize = True
        Me.TeltanorLabel24.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel24.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel24.BorderWidth = 1.3!
        Me.TeltanorLabel24.Location = New System.Drawing.Point(45, 111)
        Me.TeltanorLabel24.Name = "TeltanorLabel24"
        Me.TeltanorLabel24.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel24.Size = New System.Drawing.Size(60, 13)
        Me.TeltanorLabel24.TabIndex = 111
        Me.TeltanorLabel24.Text = "PAF Action"
        Me.TeltanorLabel24.WillDrawBorder = True
        '
        'qtxtPAF1
        '
        Me.qtxtPAF1.AllowNegativeNumbers = False
        Me.qtxtPAF1.AssociateLabel = Nothing
        Me.qtxtPAF1.AssociateLabelAutoSize = False
        Me.qtxtPAF1.AssociateLabelHighlightOnFocus = False
        Me.qtxtPAF1.AssociateLabelPadding = 0
        Me.qtxtPAF1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.MiddleLeft
        Me.qtxtPAF1.AssociateLabelText = Nothing
        Me.qtxtPAF1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPAF1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPAF1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPAF1.ChangeBackColorOnFocus = True
        Me.qtxtPAF1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.IsAll
        Me.qtxtPAF1.Editable = True
        Me.qtxtPAF1.EnforceLowerCase = False
        Me.qtxtPAF1.EnforceNormalCase = False
        Me.qtxtPAF1.EnforceUpperCase = False
        Me.qtxtPAF1.HasAssociateLabel = False
        Me.qtxtPAF1.Location = New System.Drawing.Point(111, 108)
        Me.qtxtPAF1.MaxLength = 4
        Me.qtxtPAF1.MoneyPrecision = 2
        Me.qtxtPAF1.Name = "qtxtPAF1"
        Me.qtxtPAF1.Size = New System.Drawing.Size(48, 20)
        Me.qtxtPAF1.TabIndex = 12
        '
        'qtxtPAF2
        '
        Me.qtxtPAF2.AllowNegativeNumbers = False
        Me.qtxtPAF2.AssociateLabel = Nothing
        Me.qtxtPAF2.AssociateLabelAutoSize = False
        Me.qtxtPAF2.AssociateLabelHighlightOnFocus = False
        Me.qtxtPAF2.AssociateLabelPadding = 0
        Me.qtxtPAF2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.MiddleLeft
        Me.qtxtPAF2.AssociateLabelText = Nothing
        Me.qtxtPAF2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPAF2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPAF2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPAF2.ChangeBackColorOnFocus = True
        Me.qtxtPAF2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.IsAll
        Me.qtxtPAF2.Editable = True
        Me.qtxtPAF2.EnforceLowerCase = False
        Me.qtxtPAF2.EnforceNormalCase = False
        Me.qtxtPAF2.EnforceUpperCase = False
        Me.qtxtPAF2.HasAssociateLabel = False
        Me.qtxtPAF2.Location = New System.Drawing.Point(165, 108)
        Me.qtxtPAF2.MaxLength = 4
        Me.qtxtPAF2.MoneyPrecision = 2
        Me.qtxtPAF2.Name = "qtxtPAF2"
        Me.qtxtPAF2.Size = New System.Drawing.Size(48, 20)
        Me.qtxtPAF2.TabIndex = 13
        '
        'qtxtPAF3
        '
        Me.qtxtPAF3.AllowNegativeNumbers = False
        Me.qtxtPAF3.AssociateLabel = Nothing
        Me.qtxtPAF3.AssociateLabelAutoSize = False
        Me.qtxtPAF3.AssociateLabelHighlightOnFocus = False
        Me.qtxtPAF3.AssociateLabelPadding = 0
        Me.qtxtPAF3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.MiddleLeft
        Me.qtxtPAF3.AssociateLabelText = Nothing
        Me.qtxtPAF3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPAF3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPAF3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPAF3.ChangeBackColorOnFocus = True
        Me.qtxtPAF3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.IsAll
        Me.qtxtPAF3.Editable = True
        Me.qtxtPAF3.EnforceLowerCase = False
        Me.qtxtPAF3.EnforceNormalCase = False
        Me.qtxtPAF3.EnforceUpperCase = False
        Me.qtxtPAF3.HasAssociateLabel = False
        Me.qtxtPAF3.Location = New System.Drawing.Point(219, 108)
        Me.qtxtPAF3.MaxLength = 4
        Me.qtxtPAF3.MoneyPrecision = 2
        Me.qtxtPAF3.Name = "qtxtPAF3"
        Me.qtxtPAF3.Size = New System.Drawing.Size(48, 20)
        Me.qtxtPAF3.TabIndex = 14
        '
        'qtxtPAF4
        '
        Me.qtxtPAF4.AllowNegativeNumbers = False
        Me.qtxtPAF4.AssociateLabel = Nothing
        Me.qtxtPAF4.AssociateLabelAutoSize = False
        Me.qtxtPAF4.AssociateLabelHighlightOnFocus = False
        Me.qtxtPAF4.AssociateLabelPadding = 0
        Me.qtxtPAF4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.MiddleLeft
        Me.qtxtPAF4.AssociateLabelText = Nothing
        Me.qtxtPAF4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPAF4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPAF4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPAF4.ChangeBackColorOnFocus = True
        Me.qtxtPAF4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.IsAll
        Me.qtxtPAF4.Editable = True
        Me.qtxtPAF4.EnforceLowerCase = False
        Me.qtxtPAF4.EnforceNormalCase = False
        Me.qtxtPAF4.EnforceUpperCase = False
        Me.qtxtPAF4.HasAssociateLabel = False
        Me.qtxtPAF4.Location = New System.Drawing.Point(273, 108)
        Me.qtxtPAF4.MaxLength = 4
        Me.qtxtPAF4.MoneyPrecision = 2
        Me.qtxtPAF4.Name = "qtxtPAF4"
        Me.qtxtPAF4.Size = New System.Drawing.Size(48, 20)
        Me.qtxtPAF4.TabIndex = 15
        '
        'qtxtPAF5
        '
        Me.qtxtPAF5.AllowNegativeNumbers = False
        Me.qtxtPAF5.AssociateLabel = Nothing
        Me.qtxtPAF5.AssociateLabelAutoSize = False
        Me.qtxtPAF5.AssociateLabelHighlightOnFocus = False
        Me.qtxtPAF5.AssociateLabelPadding = 0
        Me.qtxtPAF5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.MiddleLeft
        Me.qtxtPAF5.AssociateLabelText = Nothing
        Me.qtxtPAF5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPAF5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPAF5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPAF5.ChangeBackColorOnFocus = True
        Me.qtxtPAF5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.IsAll
        Me.qtxtPAF5.Editable = True
        Me.qtxtPAF5.EnforceLowerCase = False
        Me.qtxtPAF5.EnforceNormalCase = False
        Me.qtxtPAF5.EnforceUpperCase = False
        Me.qtxtPAF5.HasAssociateLabel = False
        Me.qtxtPAF5.Location = New System.Drawing.Point(327, 108)
        Me.qtxtPAF5.MaxLength = 4
        Me.qtxtPAF5.MoneyPrecision = 2
        Me.qtxtPAF5.Name = "qtxtPAF5"
        Me.qtxtPAF5.Size = New System.Drawing.Size(48, 20)
        Me.qtxtPAF5.TabIndex = 16
        '
        'qcmbIgnorePrintFlag
        '
        Me.qcmbIgnorePrintFlag.AssociateLabel = Nothing
        Me.qcmbIgnorePrintFlag.AssociateLabelAutoSize = False
        Me.qcmbIgnorePrintFlag.AssociateLabelHighlightOnFocus = False
        Me.qcmbIgnorePrintFlag.AssociateLabelPadding = 0
        Me.qcmbIgnorePrintFlag.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.MiddleLeft
        Me.qcmbIgnorePrintFlag.AssociateLabelText = Nothing
        Me.qcmbIgnorePrintFlag.BackColor = System.Drawing.Color.White
        Me.qcmbIgnorePrintFlag.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbIgnorePrintFlag.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbIgnorePrintFlag.Editable = True
        Me.qcmbIgnorePrintFlag.FormattingEnabled = True
        Me.qcmbIgnorePrintFlag.GrowOnGotFocus = False
        Me.qcmbIgnorePrintFlag.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowNone
        Me.qcmbIgnorePrintFlag.HasAssociateLabel = False
        Me.qcmbIgnorePrintFlag.IsMasterFile = False
        Me.qcmbIgnorePrintFlag.Location = New System.Drawing.Point(111, 134)
        Me.qcmbIgnorePrintFlag.Name = "qcmbIgnorePrintFlag"
        Me.qcmbIgnorePrintFlag.Size = New System.Drawing.Size(53, 21)
        Me.qcmbIgnorePrintFlag.TabIndex = 18
        '
        'TeltanorLabel30
        '
        Me.TeltanorLabel30.AutoSize = True
        Me.TeltanorLabel30.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel30.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel30.BorderWidth = 1.3!
        Me.TeltanorLabel30.Location = New System.Drawing.Point(21, 137)
        Me.TeltanorLabel30.Name = "TeltanorLabel30"
        Me.TeltanorLabel30.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel30.Size = New System.Drawing.Size(84, 13)
        Me.TeltanorLabel30.TabIndex = 118
        Me.TeltanorLabel30.Text = "Ignore Print Flag"
        Me.TeltanorLabel30.WillDrawBorder = True
        '
        'qgrpBxOption
        '
        Me.qgrpBxOption.Controls.Add(Me.qbttnPAFAction)
        Me.qgrpBxOption.Controls.Add(Me.qdateDateFrom)
        Me.qgrpBxOption.Controls.Add(Me.TeltanorLabel1)
        Me.qgrpBxOption.Controls.Add(Me.qcmbIgnorePrintFlag)
        Me.qgrpBxOption.Controls.Add(Me.TeltanorLabel30)
        Me.qgrpBxOption.Controls.Add(Me.qtxtPAF5)
        Me.qgrpBxOption.Controls.Add(Me.qtxtPAF3)
        Me.qgrpBxOption.Controls.Add(Me.qtxtPAF2)
        Me.qgrpBxOption.Controls.Add(Me.qtxtPAF4)
        Me.qgrpBxOption.Controls.Add(Me.qtxtPAF1)
        Me.qgrpBxOption.Controls.Add(Me.TeltanorLabel2)
        Me.qgrpBxOption.Controls.Add(Me.qdateDateTo)
        Me.qgrpBxOption.Controls.Add(Me.mskSSN10)
        Me.qgrpBxOption.Controls.Add(Me.mskSSN9)
        Me.qgrpBxOption.Controls.Add(Me.TeltanorLabel24)
        Me.qgrpBxOption.Controls.Add(Me.mskSSN2)
        Me.qgrpBxOption.Controls.Add(Me.mskSSN8)
        Me.qgrpBxOption.Controls.Add(Me.mskSSN7)
        Me.qgrpBxOption.Controls.Add(Me.mskSSN6)
        Me.qgrpBxOption.Controls.Add(Me.mskSSN5)
        Me.qgrpBxOption.Controls.Add(Me.mskSSN4)
        Me.qgrpBxOption.Controls.Add(Me.mskSSN3)
        Me.qgrpBxOption.Controls.Add(Me.TeltanorLabel23)
        Me.qgrpBxOption.Controls.Add(Me.mskSSN1)
        Me.qgrpBxOption.Location = New System.Drawing.Point(21, 15)
        Me.qgrpBxOption.Name = "qgrpBxOption"
        Me.qgrpBxOption.Size = New System.Drawing.Size(684, 172)
        Me.qgrpBxOption.TabIndex = 95
        Me.qgrpBxOption.TabStop = False
        Me.qgrpBxOption.Text = "Select By"
        '
        'qbttnPAFAction
        '
        Me.qbttnPAFAction.Location = New System.Drawing.Point(13, 104)
        Me.qbttnPAFAction.Name = "qbttnPAFAction"
        Me.qbttnPAFAction.Size = New System.Drawing.Size(26, 26)
        Me.qbttnPAFAction.TabIndex = 119
        Me.qbttnPAFAction.TabStop = False
        Me.qbttnPAFAction.UseVisualStyleBackColor = True
        '
        'ucPAF100
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.qgrpBxOption)
        Me.Name = "ucPAF100"
        Me.Size = New System.Drawing.Size(740, 435)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.qgrpBxOption.ResumeLayout(False)
        Me.qgrpBxOption.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents qdateDateFrom As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorLabel23 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdateDateTo As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents mskSSN1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mskSSN2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mskSSN3 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mskSSN4 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mskSSN5 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mskSSN6 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mskSSN7 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mskSSN8 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mskSSN9 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mskSSN10 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel24 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtPAF1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPAF2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPAF3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPAF4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPAF5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qcmbIgnorePrintFlag As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel30 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qgrpBxOption As System.Windows.Forms.GroupBox
    Friend WithEvents qcmbSort2 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbSort3 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbSort4 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbSort5 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbSort6 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbSort1 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qlblDis As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qlblYear As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbSsnMask4 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbSsnMask5 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbSsnMask6 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbSsnMask3 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbSsnMask2 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qlblSsnMaskExp As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbSsnMask1 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qbttnPAFAction As System.Windows.Forms.Button
End Class
