<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucABT990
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
        Me.qcmbDistrict = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel34 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel7 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbUpdate = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qtxtLeaveGrp1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qlblLV = New System.Windows.Forms.Label()
        Me.qbttnLvGp = New System.Windows.Forms.Button()
        Me.TeltanorLabel23 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qdateStart = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.qtxtBxRpTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qdateEnd = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.qlblRpTitle = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtLeaveGrp2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLeaveGrp3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLeaveGrp4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLeaveGrp5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLeaveGrp6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLeaveGrp7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLeaveGrp8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLeaveGrp9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLeaveGrp10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLeaveGrp20 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLeaveGrp19 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLeaveGrp18 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLeaveGrp17 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLeaveGrp16 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLeaveGrp15 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLeaveGrp14 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLeaveGrp13 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLeaveGrp12 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLeaveGrp11 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.SuspendLayout()
        '
        'qcmbDistrict
        '
        Me.qcmbDistrict.AssociateLabel = Nothing
        Me.qcmbDistrict.AssociateLabelAutoSize = False
        Me.qcmbDistrict.AssociateLabelHighlightOnFocus = False
        Me.qcmbDistrict.AssociateLabelPadding = 0
        Me.qcmbDistrict.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.ControlCenterLeft
        Me.qcmbDistrict.AssociateLabelText = Nothing
        Me.qcmbDistrict.BackColor = System.Drawing.Color.White
        Me.qcmbDistrict.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbDistrict.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbDistrict.Editable = True
        Me.qcmbDistrict.FormattingEnabled = True
        Me.qcmbDistrict.GrowOnGotFocus = False
        Me.qcmbDistrict.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.GrowToRight
        Me.qcmbDistrict.HasAssociateLabel = False
        Me.qcmbDistrict.IsMasterFile = False
        Me.qcmbDistrict.Location = New System.Drawing.Point(231, 42)
        Me.qcmbDistrict.Name = "qcmbDistrict"
        Me.qcmbDistrict.Size = New System.Drawing.Size(241, 21)
        Me.qcmbDistrict.Sorted = True
        Me.qcmbDistrict.TabIndex = 0
        '
        'TeltanorLabel34
        '
        Me.TeltanorLabel34.AutoSize = True
        Me.TeltanorLabel34.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel34.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel34.BorderWidth = 1.3!
        Me.TeltanorLabel34.Location = New System.Drawing.Point(186, 45)
        Me.TeltanorLabel34.Name = "TeltanorLabel34"
        Me.TeltanorLabel34.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel34.Size = New System.Drawing.Size(42, 13)
        Me.TeltanorLabel34.TabIndex = 212
        Me.TeltanorLabel34.Text = "District:"
        Me.TeltanorLabel34.WillDrawBorder = True
        '
        'TeltanorLabel7
        '
        Me.TeltanorLabel7.AutoSize = True
        Me.TeltanorLabel7.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel7.BorderWidth = 1.3!
        Me.TeltanorLabel7.Location = New System.Drawing.Point(183, 124)
        Me.TeltanorLabel7.Name = "TeltanorLabel7"
        Me.TeltanorLabel7.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.Size = New System.Drawing.Size(45, 13)
        Me.TeltanorLabel7.TabIndex = 229
        Me.TeltanorLabel7.Text = "Update:"
        Me.TeltanorLabel7.WillDrawBorder = True
        '
        'qcmbUpdate
        '
        Me.qcmbUpdate.AssociateLabel = Nothing
        Me.qcmbUpdate.AssociateLabelAutoSize = False
        Me.qcmbUpdate.AssociateLabelHighlightOnFocus = False
        Me.qcmbUpdate.AssociateLabelPadding = 0
        Me.qcmbUpdate.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.ControlCenterLeft
        Me.qcmbUpdate.AssociateLabelText = Nothing
        Me.qcmbUpdate.BackColor = System.Drawing.Color.White
        Me.qcmbUpdate.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbUpdate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbUpdate.Editable = True
        Me.qcmbUpdate.FormattingEnabled = True
        Me.qcmbUpdate.GrowOnGotFocus = False
        Me.qcmbUpdate.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
        Me.qcmbUpdate.HasAssociateLabel = False
        Me.qcmbUpdate.IsMasterFile = False
        Me.qcmbUpdate.Location = New System.Drawing.Point(231, 121)
        Me.qcmbUpdate.Name = "qcmbUpdate"
        Me.qcmbUpdate.Size = New System.Drawing.Size(221, 21)
        Me.qcmbUpdate.TabIndex = 21
        '
        'qtxtLeaveGrp1
        '
        Me.qtxtLeaveGrp1.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp1.AssociateLabel = Nothing
        Me.qtxtLeaveGrp1.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp1.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp1.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.ControlCenterLeft
        Me.qtxtLeaveGrp1.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp1.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharactersAllowed
        Me.qtxtLeaveGrp1.Editable = True
        Me.qtxtLeaveGrp1.EnforceLowerCase = False
        Me.qtxtLeaveGrp1.EnforceNormalCase = False
        Me.qtxtLeaveGrp1.EnforceUpperCase = False
        Me.qtxtLeaveGrp1.HasAssociateLabel = False
        Me.qtxtLeaveGrp1.Location = New System.Drawing.Point(231, 69)
        Me.qtxtLeaveGrp1.MaxLength = 2
        Me.qtxtLeaveGrp1.MoneyPrecision = 2
        Me.qtxtLeaveGrp1.Name = "qtxtLeaveGrp1"
        Me.qtxtLeaveGrp1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp1.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtLeaveGrp1.StripTabsFromClipboardText = True
        Me.qtxtLeaveGrp1.TabIndex = 1
        '
        'qlblLV
        '
        Me.qlblLV.AutoSize = True
        Me.qlblLV.Location = New System.Drawing.Point(156, 72)
        Me.qlblLV.Name = "qlblLV"
        Me.qlblLV.Size = New System.Drawing.Size(72, 13)
        Me.qlblLV.TabIndex = 232
        Me.qlblLV.Text = "Leave Group:"
        '
        'qbttnLvGp
        '
        Me.qbttnLvGp.Location = New System.Drawing.Point(124, 65)
        Me.qbttnLvGp.Name = "qbttnLvGp"
        Me.qbttnLvGp.Size = New System.Drawing.Size(26, 26)
        Me.qbttnLvGp.TabIndex = 231
        Me.qbttnLvGp.UseVisualStyleBackColor = True
        '
        'TeltanorLabel23
        '
        Me.TeltanorLabel23.AutoSize = True
        Me.TeltanorLabel23.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel23.BorderWidth = 1.3!
        Me.TeltanorLabel23.Location = New System.Drawing.Point(132, 178)
        Me.TeltanorLabel23.Name = "TeltanorLabel23"
        Me.TeltanorLabel23.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.Size = New System.Drawing.Size(96, 13)
        Me.TeltanorLabel23.TabIndex = 299
        Me.TeltanorLabel23.Text = "Posting Start Date:"
        Me.TeltanorLabel23.WillDrawBorder = True
        '
        'qdateStart
        '
        Me.qdateStart.AssociateLabel = Nothing
        Me.qdateStart.AssociateLabelAutoSize = False
        Me.qdateStart.AssociateLabelHighlightOnFocus = False
        Me.qdateStart.AssociateLabelPadding = 0
        Me.qdateStart.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.ControlCenterLeft
        Me.qdateStart.AssociateLabelText = Nothing
        Me.qdateStart.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateStart.ChangeBackColorOnFocus = True
        Me.qdateStart.CustomFormat = "MM/dd/yyyy"
        Me.qdateStart.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.ClearDate
        Me.qdateStart.DateOnScreen = New Date(2008, 11, 24, 0, 0, 0, 0)
        Me.qdateStart.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.MMDDYYYY
        Me.qdateStart.Editable = True
        Me.qdateStart.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateStart.HasAssociateLabel = False
        Me.qdateStart.Location = New System.Drawing.Point(231, 174)
        Me.qdateStart.Name = "qdateStart"
        Me.qdateStart.Size = New System.Drawing.Size(98, 20)
        Me.qdateStart.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Normal
        Me.qdateStart.TabIndex = 23
        Me.qdateStart.TabStop = False
        Me.qdateStart.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'qtxtBxRpTitle
        '
        Me.qtxtBxRpTitle.AllowNegativeNumbers = False
        Me.qtxtBxRpTitle.AssociateLabel = Nothing
        Me.qtxtBxRpTitle.AssociateLabelAutoSize = False
        Me.qtxtBxRpTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxRpTitle.AssociateLabelPadding = 0
        Me.qtxtBxRpTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.ControlCenterLeft
        Me.qtxtBxRpTitle.AssociateLabelText = Nothing
        Me.qtxtBxRpTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxRpTitle.ChangeBackColorOnFocus = True
        Me.qtxtBxRpTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharactersAllowed
        Me.qtxtBxRpTitle.Editable = True
        Me.qtxtBxRpTitle.EnforceLowerCase = False
        Me.qtxtBxRpTitle.EnforceNormalCase = False
        Me.qtxtBxRpTitle.EnforceUpperCase = False
        Me.qtxtBxRpTitle.HasAssociateLabel = False
        Me.qtxtBxRpTitle.Location = New System.Drawing.Point(231, 148)
        Me.qtxtBxRpTitle.MaxLength = 30
        Me.qtxtBxRpTitle.MoneyPrecision = 2
        Me.qtxtBxRpTitle.Name = "qtxtBxRpTitle"
        Me.qtxtBxRpTitle.Size = New System.Drawing.Size(417, 20)
        Me.qtxtBxRpTitle.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtBxRpTitle.StripTabsFromClipboardText = True
        Me.qtxtBxRpTitle.TabIndex = 22
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = True
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = 1.3!
        Me.TeltanorLabel2.Location = New System.Drawing.Point(135, 204)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(93, 13)
        Me.TeltanorLabel2.TabIndex = 300
        Me.TeltanorLabel2.Text = "Posting End Date:"
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'qdateEnd
        '
        Me.qdateEnd.AssociateLabel = Nothing
        Me.qdateEnd.AssociateLabelAutoSize = False
        Me.qdateEnd.AssociateLabelHighlightOnFocus = False
        Me.qdateEnd.AssociateLabelPadding = 0
        Me.qdateEnd.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.ControlCenterLeft
        Me.qdateEnd.AssociateLabelText = Nothing
        Me.qdateEnd.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateEnd.ChangeBackColorOnFocus = True
        Me.qdateEnd.CustomFormat = "MM/dd/yyyy"
        Me.qdateEnd.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.ClearDate
        Me.qdateEnd.DateOnScreen = New Date(2008, 11, 24, 0, 0, 0, 0)
        Me.qdateEnd.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.MMDDYYYY
        Me.qdateEnd.Editable = True
        Me.qdateEnd.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateEnd.HasAssociateLabel = False
        Me.qdateEnd.Location = New System.Drawing.Point(231, 200)
        Me.qdateEnd.Name = "qdateEnd"
        Me.qdateEnd.Size = New System.Drawing.Size(98, 20)
        Me.qdateEnd.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.Normal
        Me.qdateEnd.TabIndex = 24
        Me.qdateEnd.TabStop = False
        Me.qdateEnd.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'qlblRpTitle
        '
        Me.qlblRpTitle.AutoSize = True
        Me.qlblRpTitle.BorderColor = System.Drawing.Color.Blue
        Me.qlblRpTitle.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblRpTitle.BorderWidth = 1.3!
        Me.qlblRpTitle.Location = New System.Drawing.Point(163, 151)
        Me.qlblRpTitle.Name = "qlblRpTitle"
        Me.qlblRpTitle.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblRpTitle.Size = New System.Drawing.Size(65, 13)
        Me.qlblRpTitle.TabIndex = 298
        Me.qlblRpTitle.Text = "Report Title:"
        Me.qlblRpTitle.WillDrawBorder = True
        '
        'qtxtLeaveGrp2
        '
        Me.qtxtLeaveGrp2.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp2.AssociateLabel = Nothing
        Me.qtxtLeaveGrp2.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp2.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp2.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.ControlCenterLeft
        Me.qtxtLeaveGrp2.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp2.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharactersAllowed
        Me.qtxtLeaveGrp2.Editable = True
        Me.qtxtLeaveGrp2.EnforceLowerCase = False
        Me.qtxtLeaveGrp2.EnforceNormalCase = False
        Me.qtxtLeaveGrp2.EnforceUpperCase = False
        Me.qtxtLeaveGrp2.HasAssociateLabel = False
        Me.qtxtLeaveGrp2.Location = New System.Drawing.Point(267, 69)
        Me.qtxtLeaveGrp2.MaxLength = 2
        Me.qtxtLeaveGrp2.MoneyPrecision = 2
        Me.qtxtLeaveGrp2.Name = "qtxtLeaveGrp2"
        Me.qtxtLeaveGrp2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp2.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtLeaveGrp2.StripTabsFromClipboardText = True
        Me.qtxtLeaveGrp2.TabIndex = 2
        '
        'qtxtLeaveGrp3
        '
        Me.qtxtLeaveGrp3.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp3.AssociateLabel = Nothing
        Me.qtxtLeaveGrp3.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp3.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp3.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.ControlCenterLeft
        Me.qtxtLeaveGrp3.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp3.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharactersAllowed
        Me.qtxtLeaveGrp3.Editable = True
        Me.qtxtLeaveGrp3.EnforceLowerCase = False
        Me.qtxtLeaveGrp3.EnforceNormalCase = False
        Me.qtxtLeaveGrp3.EnforceUpperCase = False
        Me.qtxtLeaveGrp3.HasAssociateLabel = False
        Me.qtxtLeaveGrp3.Location = New System.Drawing.Point(303, 69)
        Me.qtxtLeaveGrp3.MaxLength = 2
        Me.qtxtLeaveGrp3.MoneyPrecision = 2
        Me.qtxtLeaveGrp3.Name = "qtxtLeaveGrp3"
        Me.qtxtLeaveGrp3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp3.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtLeaveGrp3.StripTabsFromClipboardText = True
        Me.qtxtLeaveGrp3.TabIndex = 3
        '
        'qtxtLeaveGrp4
        '
        Me.qtxtLeaveGrp4.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp4.AssociateLabel = Nothing
        Me.qtxtLeaveGrp4.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp4.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp4.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.ControlCenterLeft
        Me.qtxtLeaveGrp4.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp4.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharactersAllowed
        Me.qtxtLeaveGrp4.Editable = True
        Me.qtxtLeaveGrp4.EnforceLowerCase = False
        Me.qtxtLeaveGrp4.EnforceNormalCase = False
        Me.qtxtLeaveGrp4.EnforceUpperCase = False
        Me.qtxtLeaveGrp4.HasAssociateLabel = False
        Me.qtxtLeaveGrp4.Location = New System.Drawing.Point(339, 69)
        Me.qtxtLeaveGrp4.MaxLength = 2
        Me.qtxtLeaveGrp4.MoneyPrecision = 2
        Me.qtxtLeaveGrp4.Name = "qtxtLeaveGrp4"
        Me.qtxtLeaveGrp4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp4.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtLeaveGrp4.StripTabsFromClipboardText = True
        Me.qtxtLeaveGrp4.TabIndex = 4
        '
        'qtxtLeaveGrp5
        '
        Me.qtxtLeaveGrp5.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp5.AssociateLabel = Nothing
        Me.qtxtLeaveGrp5.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp5.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp5.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.ControlCenterLeft
        Me.qtxtLeaveGrp5.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp5.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharactersAllowed
        Me.qtxtLeaveGrp5.Editable = True
        Me.qtxtLeaveGrp5.EnforceLowerCase = False
        Me.qtxtLeaveGrp5.EnforceNormalCase = False
        Me.qtxtLeaveGrp5.EnforceUpperCase = False
        Me.qtxtLeaveGrp5.HasAssociateLabel = False
        Me.qtxtLeaveGrp5.Location = New System.Drawing.Point(375, 69)
        Me.qtxtLeaveGrp5.MaxLength = 2
        Me.qtxtLeaveGrp5.MoneyPrecision = 2
        Me.qtxtLeaveGrp5.Name = "qtxtLeaveGrp5"
        Me.qtxtLeaveGrp5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp5.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtLeaveGrp5.StripTabsFromClipboardText = True
        Me.qtxtLeaveGrp5.TabIndex = 5
        '
        'qtxtLeaveGrp6
        '
        Me.qtxtLeaveGrp6.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp6.AssociateLabel = Nothing
        Me.qtxtLeaveGrp6.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp6.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp6.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.ControlCenterLeft
        Me.qtxtLeaveGrp6.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp6.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharactersAllowed
        Me.qtxtLeaveGrp6.Editable = True
        Me.qtxtLeaveGrp6.EnforceLowerCase = False
        Me.qtxtLeaveGrp6.EnforceNormalCase = False
        Me.qtxtLeaveGrp6.EnforceUpperCase = False
        Me.qtxtLeaveGrp6.HasAssociateLabel = False
        Me.qtxtLeaveGrp6.Location = New System.Drawing.Point(411, 69)
        Me.qtxtLeaveGrp6.MaxLength = 2
        Me.qtxtLeaveGrp6.MoneyPrecision = 2
        Me.qtxtLeaveGrp6.Name = "qtxtLeaveGrp6"
        Me.qtxtLeaveGrp6.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp6.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtLeaveGrp6.StripTabsFromClipboardText = True
        Me.qtxtLeaveGrp6.TabIndex = 6
        '
        'qtxtLeaveGrp7
        '
        Me.qtxtLeaveGrp7.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp7.AssociateLabel = Nothing
        Me.qtxtLeaveGrp7.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp7.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp7.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.ControlCenterLeft
        Me.qtxtLeaveGrp7.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp7.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharactersAllowed
        Me.qtxtLeaveGrp7.Editable = True
        Me.qtxtLeaveGrp7.EnforceLowerCase = False
        Me.qtxtLeaveGrp7.EnforceNormalCase = False
        Me.qtxtLeaveGrp7.EnforceUpperCase = False
        Me.qtxtLeaveGrp7.HasAssociateLabel = False
        Me.qtxtLeaveGrp7.Location = New System.Drawing.Point(447, 69)
        Me.qtxtLeaveGrp7.MaxLength = 2
        Me.qtxtLeaveGrp7.MoneyPrecision = 2
        Me.qtxtLeaveGrp7.Name = "qtxtLeaveGrp7"
        Me.qtxtLeaveGrp7.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp7.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtLeaveGrp7.StripTabsFromClipboardText = True
        Me.qtxtLeaveGrp7.TabIndex = 7
        '
        'qtxtLeaveGrp8
        '
        Me.qtxtLeaveGrp8.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp8.AssociateLabel = Nothing
        Me.qtxtLeaveGrp8.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp8.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp8.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.ControlCenterLeft
        Me.qtxtLeaveGrp8.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp8.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharactersAllowed
        Me.qtxtLeaveGrp8.Editable = True
        Me.qtxtLeaveGrp8.EnforceLowerCase = False
        Me.qtxtLeaveGrp8.EnforceNormalCase = False
        Me.qtxtLeaveGrp8.EnforceUpperCase = False
        Me.qtxtLeaveGrp8.HasAssociateLabel = False
        Me.qtxtLeaveGrp8.Location = New System.Drawing.Point(483, 69)
        Me.qtxtLeaveGrp8.MaxLength = 2
        Me.qtxtLeaveGrp8.MoneyPrecision = 2
        Me.qtxtLeaveGrp8.Name = "qtxtLeaveGrp8"
        Me.qtxtLeaveGrp8.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp8.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtLeaveGrp8.StripTabsFromClipboardText = True
        Me.qtxtLeaveGrp8.TabIndex = 8
        '
        'qtxtLeaveGrp9
        '
        Me.qtxtLeaveGrp9.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp9.AssociateLabel = Nothing
        Me.qtxtLeaveGrp9.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp9.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp9.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.ControlCenterLeft
        Me.qtxtLeaveGrp9.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp9.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharactersAllowed
        Me.qtxtLeaveGrp9.Editable = True
        Me.qtxtLeaveGrp9.EnforceLowerCase = False
        Me.qtxtLeaveGrp9.EnforceNormalCase = False
        Me.qtxtLeaveGrp9.EnforceUpperCase = False
        Me.qtxtLeaveGrp9.HasAssociateLabel = False
        Me.qtxtLeaveGrp9.Location = New System.Drawing.Point(519, 69)
        Me.qtxtLeaveGrp9.MaxLength = 2
        Me.qtxtLeaveGrp9.MoneyPrecision = 2
        Me.qtxtLeaveGrp9.Name = "qtxtLeaveGrp9"
        Me.qtxtLeaveGrp9.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp9.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtLeaveGrp9.StripTabsFromClipboardText = True
        Me.qtxtLeaveGrp9.TabIndex = 9
        '
        'qtxtLeaveGrp10
        '
        Me.qtxtLeaveGrp10.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp10.AssociateLabel = Nothing
        Me.qtxtLeaveGrp10.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp10.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp10.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.ControlCenterLeft
        Me.qtxtLeaveGrp10.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp10.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharactersAllowed
        Me.qtxtLeaveGrp10.Editable = True
        Me.qtxtLeaveGrp10.EnforceLowerCase = False
        Me.qtxtLeaveGrp10.EnforceNormalCase = False
        Me.qtxtLeaveGrp10.EnforceUpperCase = False
        Me.qtxtLeaveGrp10.HasAssociateLabel = False
        Me.qtxtLeaveGrp10.Location = New System.Drawing.Point(555, 69)
        Me.qtxtLeaveGrp10.MaxLength = 2
        Me.qtxtLeaveGrp10.MoneyPrecision = 2
        Me.qtxtLeaveGrp10.Name = "qtxtLeaveGrp10"
        Me.qtxtLeaveGrp10.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp10.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtLeaveGrp10.StripTabsFromClipboardText = True
        Me.qtxtLeaveGrp10.TabIndex = 10
        '
        'qtxtLeaveGrp20
        '
        Me.qtxtLeaveGrp20.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp20.AssociateLabel = Nothing
        Me.qtxtLeaveGrp20.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp20.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp20.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp20.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.ControlCenterLeft
        Me.qtxtLeaveGrp20.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp20.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp20.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp20.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp20.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharactersAllowed
        Me.qtxtLeaveGrp20.Editable = True
        Me.qtxtLeaveGrp20.EnforceLowerCase = False
        Me.qtxtLeaveGrp20.EnforceNormalCase = False
        Me.qtxtLeaveGrp20.EnforceUpperCase = False
        Me.qtxtLeaveGrp20.HasAssociateLabel = False
        Me.qtxtLeaveGrp20.Location = New System.Drawing.Point(555, 95)
        Me.qtxtLeaveGrp20.MaxLength = 2
        Me.qtxtLeaveGrp20.MoneyPrecision = 2
        Me.qtxtLeaveGrp20.Name = "qtxtLeaveGrp20"
        Me.qtxtLeaveGrp20.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp20.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtLeaveGrp20.StripTabsFromClipboardText = True
        Me.qtxtLeaveGrp20.TabIndex = 20
        '
        'qtxtLeaveGrp19
        '
        Me.qtxtLeaveGrp19.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp19.AssociateLabel = Nothing
        Me.qtxtLeaveGrp19.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp19.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp19.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp19.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.ControlCenterLeft
        Me.qtxtLeaveGrp19.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp19.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp19.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp19.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp19.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharactersAllowed
        Me.qtxtLeaveGrp19.Editable = True
        Me.qtxtLeaveGrp19.EnforceLowerCase = False
        Me.qtxtLeaveGrp19.EnforceNormalCase = False
        Me.qtxtLeaveGrp19.EnforceUpperCase = False
        Me.qtxtLeaveGrp19.HasAssociateLabel = False
        Me.qtxtLeaveGrp19.Location = New System.Drawing.Point(519, 95)
        Me.qtxtLeaveGrp19.MaxLength = 2
        Me.qtxtLeaveGrp19.MoneyPrecision = 2
        Me.qtxtLeaveGrp19.Name = "qtxtLeaveGrp19"
        Me.qtxtLeaveGrp19.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp19.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtLeaveGrp19.StripTabsFromClipboardText = True
        Me.qtxtLeaveGrp19.TabIndex = 19
        '
        'qtxtLeaveGrp18
        '
        Me.qtxtLeaveGrp18.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp18.AssociateLabel = Nothing
        Me.qtxtLeaveGrp18.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp18.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp18.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp18.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.ControlCenterLeft
        Me.qtxtLeaveGrp18.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp18.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp18.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp18.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp18.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharactersAllowed
        Me.qtxtLeaveGrp18.Editable = True
        Me.qtxtLeaveGrp18.EnforceLowerCase = False
        Me.qtxtLeaveGrp18.EnforceNormalCase = False
        Me.qtxtLeaveGrp18.EnforceUpperCase = False
        Me.qtxtLeaveGrp18.HasAssociateLabel = False
        Me.qtxtLeaveGrp18.Location = New System.Drawing.Point(483, 95)
        Me.qtxtLeaveGrp18.MaxLength = 2
        Me.qtxtLeaveGrp18.MoneyPrecision = 2
        Me.qtxtLeaveGrp18.Name = "qtxtLeaveGrp18"
        Me.qtxtLeaveGrp18.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp18.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtLeaveGrp18.StripTabsFromClipboardText = True
        Me.qtxtLeaveGrp18.TabIndex = 18
        '
        'qtxtLeaveGrp17
        '
        Me.qtxtLeaveGrp17.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp17.AssociateLabel = Nothing
        Me.qtxtLeaveGrp17.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp17.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp17.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp17.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.ControlCenterLeft
        Me.qtxtLeaveGrp17.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp17.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp17.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp17.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp17.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharactersAllowed
        Me.qtxtLeaveGrp17.Editable = True
        Me.qtxtLeaveGrp17.EnforceLowerCase = False
        Me.qtxtLeaveGrp17.EnforceNormalCase = False
        Me.qtxtLeaveGrp17.EnforceUpperCase = False
        Me.qtxtLeaveGrp17.HasAssociateLabel = False
        Me.qtxtLeaveGrp17.Location = New System.Drawing.Point(447, 95)
        Me.qtxtLeaveGrp17.MaxLength = 2
        Me.qtxtLeaveGrp17.MoneyPrecision = 2
        Me.qtxtLeaveGrp17.Name = "qtxtLeaveGrp17"
        Me.qtxtLeaveGrp17.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp17.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtLeaveGrp17.StripTabsFromClipboardText = True
        Me.qtxtLeaveGrp17.TabIndex = 17
        '
        'qtxtLeaveGrp16
        '
        Me.qtxtLeaveGrp16.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp16.AssociateLabel = Nothing
        Me.qtxtLeaveGrp16.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp16.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp16.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp16.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.ControlCenterLeft
        Me.qtxtLeaveGrp16.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp16.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp16.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp16.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp16.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharactersAllowed
        Me.qtxtLeaveGrp16.Editable = True
        Me.qtxtLeaveGrp16.EnforceLowerCase = False
        Me.qtxtLeaveGrp16.EnforceNormalCase = False
        Me.qtxtLeaveGrp16.EnforceUpperCase = False
        Me.qtxtLeaveGrp16.HasAssociateLabel = False
        Me.qtxtLeaveGrp16.Location = New System.Drawing.Point(411, 95)
        Me.qtxtLeaveGrp16.MaxLength = 2
        Me.qtxtLeaveGrp16.MoneyPrecision = 2
        Me.qtxtLeaveGrp16.Name = "qtxtLeaveGrp16"
        Me.qtxtLeaveGrp16.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp16.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtLeaveGrp16.StripTabsFromClipboardText = True
        Me.qtxtLeaveGrp16.TabIndex = 16
        '
        'qtxtLeaveGrp15
        '
        Me.qtxtLeaveGrp15.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp15.AssociateLabel = Nothing
        Me.qtxtLeaveGrp15.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp15.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp15.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp15.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.ControlCenterLeft
        Me.qtxtLeaveGrp15.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp15.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp15.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp15.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp15.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharactersAllowed
        Me.qtxtLeaveGrp15.Editable = True
        Me.qtxtLeaveGrp15.EnforceLowerCase = False
        Me.qtxtLeaveGrp15.EnforceNormalCase = False
        Me.qtxtLeaveGrp15.EnforceUpperCase = False
        Me.qtxtLeaveGrp15.HasAssociateLabel = False
        Me.qtxtLeaveGrp15.Location = New System.Drawing.Point(375, 95)
        Me.qtxtLeaveGrp15.MaxLength = 2
        Me.qtxtLeaveGrp15.MoneyPrecision = 2
        Me.qtxtLeaveGrp15.Name = "qtxtLeaveGrp15"
        Me.qtxtLeaveGrp15.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp15.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtLeaveGrp15.StripTabsFromClipboardText = True
        Me.qtxtLeaveGrp15.TabIndex = 15
        '
        'qtxtLeaveGrp14
        '
        Me.qtxtLeaveGrp14.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp14.AssociateLabel = Nothing
        Me.qtxtLeaveGrp14.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp14.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp14.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp14.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.ControlCenterLeft
        Me.qtxtLeaveGrp14.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp14.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp14.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp14.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp14.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharactersAllowed
        Me.qtxtLeaveGrp14.Editable = True
        Me.qtxtLeaveGrp14.EnforceLowerCase = False
        Me.qtxtLeaveGrp14.EnforceNormalCase = False
        Me.qtxtLeaveGrp14.EnforceUpperCase = False
        Me.qtxtLeaveGrp14.HasAssociateLabel = False
        Me.qtxtLeaveGrp14.Location = New System.Drawing.Point(339, 95)
        Me.qtxtLeaveGrp14.MaxLength = 2
        Me.qtxtLeaveGrp14.MoneyPrecision = 2
        Me.qtxtLeaveGrp14.Name = "qtxtLeaveGrp14"
        Me.qtxtLeaveGrp14.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp14.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtLeaveGrp14.StripTabsFromClipboardText = True
        Me.qtxtLeaveGrp14.TabIndex = 14
        '
        'qtxtLeaveGrp13
        '
        Me.qtxtLeaveGrp13.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp13.AssociateLabel = Nothing
        Me.qtxtLeaveGrp13.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp13.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp13.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp13.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.ControlCenterLeft
        Me.qtxtLeaveGrp13.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp13.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp13.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp13.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp13.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharactersAllowed
        Me.qtxtLeaveGrp13.Editable = True
        Me.qtxtLeaveGrp13.EnforceLowerCase = False
        Me.qtxtLeaveGrp13.EnforceNormalCase = False
        Me.qtxtLeaveGrp13.EnforceUpperCase = False
        Me.qtxtLeaveGrp13.HasAssociateLabel = False
        Me.qtxtLeaveGrp13.Location = New System.Drawing.Point(303, 95)
        Me.qtxtLeaveGrp13.MaxLength = 2
        Me.qtxtLeaveGrp13.MoneyPrecision = 2
        Me.qtxtLeaveGrp13.Name = "qtxtLeaveGrp13"
        Me.qtxtLeaveGrp13.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp13.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtLeaveGrp13.StripTabsFromClipboardText = True
        Me.qtxtLeaveGrp13.TabIndex = 13
        '
        'qtxtLeaveGrp12
        '
        Me.qtxtLeaveGrp12.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp12.AssociateLabel = Nothing
        Me.qtxtLeaveGrp12.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp12.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp12.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp12.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.ControlCenterLeft
        Me.qtxtLeaveGrp12.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp12.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp12.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp12.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp12.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharactersAllowed
        Me.qtxtLeaveGrp12.Editable = True
        Me.qtxtLeaveGrp12.EnforceLowerCase = False
        Me.qtxtLeaveGrp12.EnforceNormalCase = False
        Me.qtxtLeaveGrp12.EnforceUpperCase = False
        Me.qtxtLeaveGrp12.HasAssociateLabel = False
        Me.qtxtLeaveGrp12.Location = New System.Drawing.Point(267, 95)
        Me.qtxtLeaveGrp12.MaxLength = 2
        Me.qtxtLeaveGrp12.MoneyPrecision = 2
        Me.qtxtLeaveGrp12.Name = "qtxtLeaveGrp12"
        Me.qtxtLeaveGrp12.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp12.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtLeaveGrp12.StripTabsFromClipboardText = True
        Me.qtxtLeaveGrp12.TabIndex = 12
        '
        'qtxtLeaveGrp11
        '
        Me.qtxtLeaveGrp11.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp11.AssociateLabel = Nothing
        Me.qtxtLeaveGrp11.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp11.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp11.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp11.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.ControlCenterLeft
        Me.qtxtLeaveGrp11.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp11.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp11.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp11.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp11.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.AllCharactersAllowed
        Me.qtxtLeaveGrp11.Editable = True
        Me.qtxtLeaveGrp11.EnforceLowerCase = False
        Me.qtxtLeaveGrp11.EnforceNormalCase = False
        Me.qtxtLeaveGrp11.EnforceUpperCase = False
        Me.qtxtLeaveGrp11.HasAssociateLabel = False
        Me.qtxtLeaveGrp11.Location = New System.Drawing.Point(231, 95)
        Me.qtxtLeaveGrp11.MaxLength = 2
        Me.qtxtLeaveGrp11.MoneyPrecision = 2
        Me.qtxtLeaveGrp11.Name = "qtxtLeaveGrp11"
        Me.qtxtLeaveGrp11.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp11.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtLeaveGrp11.StripTabsFromClipboardText = True
        Me.qtxtLeaveGrp11.TabIndex = 11
        '
        'ucABT990
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qtxtLeaveGrp20)
        Me.Controls.Add(Me.qtxtLeaveGrp19)
        Me.Controls.Add(Me.qtxtLeaveGrp18)
        Me.Controls.Add(Me.qtxtLeaveGrp17)
        Me.Controls.Add(Me.qtxtLeaveGrp16)
        Me.Controls.Add(Me.qtxtLeaveGrp15)
        Me.Controls.Add(Me.qtxtLeaveGrp14)
        Me.Controls.Add(Me.qtxtLeaveGrp13)
        Me.Controls.Add(Me.qtxtLeaveGrp12)
        Me.Controls.Add(Me.qtxtLeaveGrp11)
        Me.Controls.Add(Me.qtxtLeaveGrp10)
        Me.Controls.Add(Me.qtxtLeaveGrp9)
        Me.Controls.Add(Me.qtxtLeaveGrp8)
        Me.Controls.Add(Me.qtxtLeaveGrp7)
        Me.Controls.Add(Me.qtxtLeaveGrp6)
        Me.Controls.Add(Me.qtxtLeaveGrp5)
        Me.Controls.Add(Me.qtxtLeaveGrp4)
        Me.Controls.Add(Me.qtxtLeaveGrp3)
        Me.Controls.Add(Me.qtxtLeaveGrp2)
        Me.Controls.Add(Me.qcmbDistrict)
        Me.Controls.Add(Me.TeltanorLabel34)
        Me.Controls.Add(Me.TeltanorLabel23)
        Me.Controls.Add(Me.qdateStart)
        Me.Controls.Add(Me.qtxtBxRpTitle)
        Me.Controls.Add(Me.TeltanorLabel2)
        Me.Controls.Add(Me.qdateEnd)
        Me.Controls.Add(Me.qlblRpTitle)
        Me.Controls.Add(Me.qtxtLeaveGrp1)
        Me.Controls.Add(Me.qlblLV)
        Me.Controls.Add(Me.qbttnLvGp)
        Me.Controls.Add(Me.TeltanorLabel7)
        Me.Controls.Add(Me.qcmbUpdate)
        Me.Name = "ucABT990"
        Me.Size = New System.Drawing.Size(800, 656)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents qcmbDistrict As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel34 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel7 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbUpdate As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qtxtLeaveGrp1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qlblLV As System.Windows.Forms.Label
    Friend WithEvents qbttnLvGp As System.Windows.Forms.Button
    Friend WithEvents TeltanorLabel23 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdateStart As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qtxtBxRpTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdateEnd As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qlblRpTitle As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtLeaveGrp2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLeaveGrp3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLeaveGrp4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLeaveGrp5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLeaveGrp6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLeaveGrp7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLeaveGrp8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLeaveGrp9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLeaveGrp10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLeaveGrp20 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLeaveGrp19 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLeaveGrp18 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLeaveGrp17 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLeaveGrp16 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLeaveGrp15 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLeaveGrp14 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLeaveGrp13 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLeaveGrp12 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLeaveGrp11 As TELTANORSystem.GUI.Controls.TELTANORTextBox

End Class
