<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucABT930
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
        Me.qcmbSortOption = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qtxtLeaveGrp15 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLeaveGrp16 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLeaveGrp14 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLeaveGrp13 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLeaveGrp17 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLeaveGrp20 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLeaveGrp19 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLeaveGrp18 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLeaveGrp12 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLeaveGrp11 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLeaveGrp10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLeaveGrp9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLeaveGrp8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLeaveGrp7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLeaveGrp6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLeaveGrp5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLeaveGrp4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLeaveGrp3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLeaveGrp2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLeaveGrp1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qcmbLGInclude = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblLV = New System.Windows.Forms.Label()
        Me.qbttnLvGp = New System.Windows.Forms.Button()
        Me.qchkIncludeTerm = New TELTANORSystem.GUI.Controls.TELTANORCheckBox()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qdateStart = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.qdateEnd = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.TeltanorLabel23 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtBxRpTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qlblRpTitle = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbBxReport = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblReport = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qdateControl = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.TeltanorLabel4 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel5 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qdateBonus = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'qcmbSortOption
        '
        Me.qcmbSortOption.AssociateLabel = Nothing
        Me.qcmbSortOption.AssociateLabelAutoSize = False
        Me.qcmbSortOption.AssociateLabelHighlightOnFocus = False
        Me.qcmbSortOption.AssociateLabelPadding = 0
        Me.qcmbSortOption.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qcmbSortOption.AssociateLabelText = Nothing
        Me.qcmbSortOption.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbSortOption.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbSortOption.BackColor = System.Drawing.Color.White
        Me.qcmbSortOption.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSortOption.Editable = True
        Me.qcmbSortOption.FormattingEnabled = True
        Me.qcmbSortOption.GrowOnGotFocus = False
        Me.qcmbSortOption.GrowToFit = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs)
        Me.qcmbSortOption.HasAssociateLabel = False
        Me.qcmbSortOption.IsMasterFile = False
        Me.qcmbSortOption.Items.AddRange(New Object() {"R - Report Only", "U - Update and report"})
        Me.qcmbSortOption.Location = New System.Drawing.Point(311, 350)
        Me.qcmbSortOption.Name = "qcmbSortOption"
        Me.qcmbSortOption.Size = New System.Drawing.Size(178, 21)
        Me.qcmbSortOption.TabIndex = 7
        '
        'qtxtLeaveGrp15
        '
        Me.qtxtLeaveGrp15.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp15.AssociateLabel = Nothing
        Me.qtxtLeaveGrp15.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp15.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp15.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp15.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qtxtLeaveGrp15.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp15.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp15.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp15.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp15.ContentSpec = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec)
        Me.qtxtLeaveGrp15.Editable = True
        Me.qtxtLeaveGrp15.EnforceLowerCase = False
        Me.qtxtLeaveGrp15.EnforceNormalCase = False
        Me.qtxtLeaveGrp15.EnforceUpperCase = False
        Me.qtxtLeaveGrp15.HasAssociateLabel = False
        Me.qtxtLeaveGrp15.Location = New System.Drawing.Point(304, 79)
        Me.qtxtLeaveGrp15.MaxLength = 2
        Me.qtxtLeaveGrp15.MoneyPrecision = 2
        Me.qtxtLeaveGrp15.Name = "qtxtLeaveGrp15"
        Me.qtxtLeaveGrp15.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp15.TabIndex = 15
        '
        'qtxtLeaveGrp16
        '
        Me.qtxtLeaveGrp16.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp16.AssociateLabel = Nothing
        Me.qtxtLeaveGrp16.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp16.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp16.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp16.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qtxtLeaveGrp16.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp16.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp16.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp16.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp16.ContentSpec = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec)
        Me.qtxtLeaveGrp16.Editable = True
        Me.qtxtLeaveGrp16.EnforceLowerCase = False
        Me.qtxtLeaveGrp16.EnforceNormalCase = False
        Me.qtxtLeaveGrp16.EnforceUpperCase = False
        Me.qtxtLeaveGrp16.HasAssociateLabel = False
        Me.qtxtLeaveGrp16.Location = New System.Drawing.Point(340, 79)
        Me.qtxtLeaveGrp16.MaxLength = 2
        Me.qtxtLeaveGrp16.MoneyPrecision = 2
        Me.qtxtLeaveGrp16.Name = "qtxtLeaveGrp16"
        Me.qtxtLeaveGrp16.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp16.TabIndex = 16
        '
        'qtxtLeaveGrp14
        '
        Me.qtxtLeaveGrp14.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp14.AssociateLabel = Nothing
        Me.qtxtLeaveGrp14.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp14.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp14.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp14.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qtxtLeaveGrp14.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp14.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp14.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp14.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp14.ContentSpec = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec)
        Me.qtxtLeaveGrp14.Editable = True
        Me.qtxtLeaveGrp14.EnforceLowerCase = False
        Me.qtxtLeaveGrp14.EnforceNormalCase = False
        Me.qtxtLeaveGrp14.EnforceUpperCase = False
        Me.qtxtLeaveGrp14.HasAssociateLabel = False
        Me.qtxtLeaveGrp14.Location = New System.Drawing.Point(268, 79)
        Me.qtxtLeaveGrp14.MaxLength = 2
        Me.qtxtLeaveGrp14.MoneyPrecision = 2
        Me.qtxtLeaveGrp14.Name = "qtxtLeaveGrp14"
        Me.qtxtLeaveGrp14.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp14.TabIndex = 14
        '
        'qtxtLeaveGrp13
        '
        Me.qtxtLeaveGrp13.AcceptsReturn = True
        Me.qtxtLeaveGrp13.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp13.AssociateLabel = Nothing
        Me.qtxtLeaveGrp13.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp13.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp13.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp13.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qtxtLeaveGrp13.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp13.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp13.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp13.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp13.ContentSpec = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec)
        Me.qtxtLeaveGrp13.Editable = True
        Me.qtxtLeaveGrp13.EnforceLowerCase = False
        Me.qtxtLeaveGrp13.EnforceNormalCase = False
        Me.qtxtLeaveGrp13.EnforceUpperCase = False
        Me.qtxtLeaveGrp13.HasAssociateLabel = False
        Me.qtxtLeaveGrp13.Location = New System.Drawing.Point(232, 79)
        Me.qtxtLeaveGrp13.MaxLength = 2
        Me.qtxtLeaveGrp13.MoneyPrecision = 2
        Me.qtxtLeaveGrp13.Name = "qtxtLeaveGrp13"
        Me.qtxtLeaveGrp13.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp13.TabIndex = 13
        '
        'qtxtLeaveGrp17
        '
        Me.qtxtLeaveGrp17.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp17.AssociateLabel = Nothing
        Me.qtxtLeaveGrp17.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp17.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp17.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp17.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qtxtLeaveGrp17.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp17.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp17.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp17.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp17.ContentSpec = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec)
        Me.qtxtLeaveGrp17.Editable = True
        Me.qtxtLeaveGrp17.EnforceLowerCase = False
        Me.qtxtLeaveGrp17.EnforceNormalCase = False
        Me.qtxtLeaveGrp17.EnforceUpperCase = False
        Me.qtxtLeaveGrp17.HasAssociateLabel = False
        Me.qtxtLeaveGrp17.Location = New System.Drawing.Point(376, 79)
        Me.qtxtLeaveGrp17.MaxLength = 2
        Me.qtxtLeaveGrp17.MoneyPrecision = 2
        Me.qtxtLeaveGrp17.Name = "qtxtLeaveGrp17"
        Me.qtxtLeaveGrp17.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp17.TabIndex = 17
        '
        'qtxtLeaveGrp20
        '
        Me.qtxtLeaveGrp20.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp20.AssociateLabel = Nothing
        Me.qtxtLeaveGrp20.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp20.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp20.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp20.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qtxtLeaveGrp20.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp20.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp20.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp20.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp20.ContentSpec = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec)
        Me.qtxtLeaveGrp20.Editable = True
        Me.qtxtLeaveGrp20.EnforceLowerCase = False
        Me.qtxtLeaveGrp20.EnforceNormalCase = False
        Me.qtxtLeaveGrp20.EnforceUpperCase = False
        Me.qtxtLeaveGrp20.HasAssociateLabel = False
        Me.qtxtLeaveGrp20.Location = New System.Drawing.Point(484, 79)
        Me.qtxtLeaveGrp20.MaxLength = 2
        Me.qtxtLeaveGrp20.MoneyPrecision = 2
        Me.qtxtLeaveGrp20.Name = "qtxtLeaveGrp20"
        Me.qtxtLeaveGrp20.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp20.TabIndex = 20
        '
        'qtxtLeaveGrp19
        '
        Me.qtxtLeaveGrp19.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp19.AssociateLabel = Nothing
        Me.qtxtLeaveGrp19.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp19.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp19.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp19.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qtxtLeaveGrp19.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp19.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp19.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp19.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp19.ContentSpec = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec)
        Me.qtxtLeaveGrp19.Editable = True
        Me.qtxtLeaveGrp19.EnforceLowerCase = False
        Me.qtxtLeaveGrp19.EnforceNormalCase = False
        Me.qtxtLeaveGrp19.EnforceUpperCase = False
        Me.qtxtLeaveGrp19.HasAssociateLabel = False
        Me.qtxtLeaveGrp19.Location = New System.Drawing.Point(448, 79)
        Me.qtxtLeaveGrp19.MaxLength = 2
        Me.qtxtLeaveGrp19.MoneyPrecision = 2
        Me.qtxtLeaveGrp19.Name = "qtxtLeaveGrp19"
        Me.qtxtLeaveGrp19.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp19.TabIndex = 19
        '
        'qtxtLeaveGrp18
        '
        Me.qtxtLeaveGrp18.AcceptsReturn = True
        Me.qtxtLeaveGrp18.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp18.AssociateLabel = Nothing
        Me.qtxtLeaveGrp18.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp18.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp18.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp18.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qtxtLeaveGrp18.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp18.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp18.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp18.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp18.ContentSpec = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec)
        Me.qtxtLeaveGrp18.Editable = True
        Me.qtxtLeaveGrp18.EnforceLowerCase = False
        Me.qtxtLeaveGrp18.EnforceNormalCase = False
        Me.qtxtLeaveGrp18.EnforceUpperCase = False
        Me.qtxtLeaveGrp18.HasAssociateLabel = False
        Me.qtxtLeaveGrp18.Location = New System.Drawing.Point(412, 79)
        Me.qtxtLeaveGrp18.MaxLength = 2
        Me.qtxtLeaveGrp18.MoneyPrecision = 2
        Me.qtxtLeaveGrp18.Name = "qtxtLeaveGrp18"
        Me.qtxtLeaveGrp18.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp18.TabIndex = 18
        '
        'qtxtLeaveGrp12
        '
        Me.qtxtLeaveGrp12.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp12.AssociateLabel = Nothing
        Me.qtxtLeaveGrp12.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp12.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp12.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp12.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qtxtLeaveGrp12.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp12.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp12.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp12.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp12.ContentSpec = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec)
        Me.qtxtLeaveGrp12.Editable = True
        Me.qtxtLeaveGrp12.EnforceLowerCase = False
        Me.qtxtLeaveGrp12.EnforceNormalCase = False
        Me.qtxtLeaveGrp12.EnforceUpperCase = False
        Me.qtxtLeaveGrp12.HasAssociateLabel = False
        Me.qtxtLeaveGrp12.Location = New System.Drawing.Point(196, 79)
        Me.qtxtLeaveGrp12.MaxLength = 2
        Me.qtxtLeaveGrp12.MoneyPrecision = 2
        Me.qtxtLeaveGrp12.Name = "qtxtLeaveGrp12"
        Me.qtxtLeaveGrp12.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp12.TabIndex = 12
        '
        'qtxtLeaveGrp11
        '
        Me.qtxtLeaveGrp11.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp11.AssociateLabel = Nothing
        Me.qtxtLeaveGrp11.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp11.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp11.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp11.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qtxtLeaveGrp11.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp11.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp11.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp11.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp11.ContentSpec = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec)
        Me.qtxtLeaveGrp11.Editable = True
        Me.qtxtLeaveGrp11.EnforceLowerCase = False
        Me.qtxtLeaveGrp11.EnforceNormalCase = False
        Me.qtxtLeaveGrp11.EnforceUpperCase = False
        Me.qtxtLeaveGrp11.HasAssociateLabel = False
        Me.qtxtLeaveGrp11.Location = New System.Drawing.Point(160, 79)
        Me.qtxtLeaveGrp11.MaxLength = 2
        Me.qtxtLeaveGrp11.MoneyPrecision = 2
        Me.qtxtLeaveGrp11.Name = "qtxtLeaveGrp11"
        Me.qtxtLeaveGrp11.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp11.TabIndex = 11
        '
        'qtxtLeaveGrp10
        '
        Me.qtxtLeaveGrp10.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp10.AssociateLabel = Nothing
        Me.qtxtLeaveGrp10.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp10.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp10.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp10.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qtxtLeaveGrp10.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp10.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp10.ContentSpec = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec)
        Me.qtxtLeaveGrp10.Editable = True
        Me.qtxtLeaveGrp10.EnforceLowerCase = False
        Me.qtxtLeaveGrp10.EnforceNormalCase = False
        Me.qtxtLeaveGrp10.EnforceUpperCase = False
        Me.qtxtLeaveGrp10.HasAssociateLabel = False
        Me.qtxtLeaveGrp10.Location = New System.Drawing.Point(484, 53)
        Me.qtxtLeaveGrp10.MaxLength = 2
        Me.qtxtLeaveGrp10.MoneyPrecision = 2
        Me.qtxtLeaveGrp10.Name = "qtxtLeaveGrp10"
        Me.qtxtLeaveGrp10.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp10.TabIndex = 10
        '
        'qtxtLeaveGrp9
        '
        Me.qtxtLeaveGrp9.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp9.AssociateLabel = Nothing
        Me.qtxtLeaveGrp9.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp9.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp9.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp9.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qtxtLeaveGrp9.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp9.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp9.ContentSpec = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec)
        Me.qtxtLeaveGrp9.Editable = True
        Me.qtxtLeaveGrp9.EnforceLowerCase = False
        Me.qtxtLeaveGrp9.EnforceNormalCase = False
        Me.qtxtLeaveGrp9.EnforceUpperCase = False
        Me.qtxtLeaveGrp9.HasAssociateLabel = False
        Me.qtxtLeaveGrp9.Location = New System.Drawing.Point(448, 53)
        Me.qtxtLeaveGrp9.MaxLength = 2
        Me.qtxtLeaveGrp9.MoneyPrecision = 2
        Me.qtxtLeaveGrp9.Name = "qtxtLeaveGrp9"
        Me.qtxtLeaveGrp9.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp9.TabIndex = 9
        '
        'qtxtLeaveGrp8
        '
        Me.qtxtLeaveGrp8.AcceptsReturn = True
        Me.qtxtLeaveGrp8.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp8.AssociateLabel = Nothing
        Me.qtxtLeaveGrp8.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp8.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp8.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp8.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qtxtLeaveGrp8.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp8.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp8.ContentSpec = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec)
        Me.qtxtLeaveGrp8.Editable = True
        Me.qtxtLeaveGrp8.EnforceLowerCase = False
        Me.qtxtLeaveGrp8.EnforceNormalCase = False
        Me.qtxtLeaveGrp8.EnforceUpperCase = False
        Me.qtxtLeaveGrp8.HasAssociateLabel = False
        Me.qtxtLeaveGrp8.Location = New System.Drawing.Point(412, 53)
        Me.qtxtLeaveGrp8.MaxLength = 2
        Me.qtxtLeaveGrp8.MoneyPrecision = 2
        Me.qtxtLeaveGrp8.Name = "qtxtLeaveGrp8"
        Me.qtxtLeaveGrp8.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp8.TabIndex = 8
        '
        'qtxtLeaveGrp7
        '
        Me.qtxtLeaveGrp7.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp7.AssociateLabel = Nothing
        Me.qtxtLeaveGrp7.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp7.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp7.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp7.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qtxtLeaveGrp7.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp7.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp7.ContentSpec = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec)
        Me.qtxtLeaveGrp7.Editable = True
        Me.qtxtLeaveGrp7.EnforceLowerCase = False
        Me.qtxtLeaveGrp7.EnforceNormalCase = False
        Me.qtxtLeaveGrp7.EnforceUpperCase = False
        Me.qtxtLeaveGrp7.HasAssociateLabel = False
        Me.qtxtLeaveGrp7.Location = New System.Drawing.Point(376, 53)
        Me.qtxtLeaveGrp7.MaxLength = 2
        Me.qtxtLeaveGrp7.MoneyPrecision = 2
        Me.qtxtLeaveGrp7.Name = "qtxtLeaveGrp7"
        Me.qtxtLeaveGrp7.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp7.TabIndex = 7
        '
        'qtxtLeaveGrp6
        '
        Me.qtxtLeaveGrp6.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp6.AssociateLabel = Nothing
        Me.qtxtLeaveGrp6.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp6.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp6.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp6.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qtxtLeaveGrp6.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp6.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp6.ContentSpec = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec)
        Me.qtxtLeaveGrp6.Editable = True
        Me.qtxtLeaveGrp6.EnforceLowerCase = False
        Me.qtxtLeaveGrp6.EnforceNormalCase = False
        Me.qtxtLeaveGrp6.EnforceUpperCase = False
        Me.qtxtLeaveGrp6.HasAssociateLabel = False
        Me.qtxtLeaveGrp6.Location = New System.Drawing.Point(340, 53)
        Me.qtxtLeaveGrp6.MaxLength = 2
        Me.qtxtLeaveGrp6.MoneyPrecision = 2
        Me.qtxtLeaveGrp6.Name = "qtxtLeaveGrp6"
        Me.qtxtLeaveGrp6.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp6.TabIndex = 6
        '
        'qtxtLeaveGrp5
        '
        Me.qtxtLeaveGrp5.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp5.AssociateLabel = Nothing
        Me.qtxtLeaveGrp5.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp5.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp5.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp5.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qtxtLeaveGrp5.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp5.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp5.ContentSpec = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec)
        Me.qtxtLeaveGrp5.Editable = True
        Me.qtxtLeaveGrp5.EnforceLowerCase = False
        Me.qtxtLeaveGrp5.EnforceNormalCase = False
        Me.qtxtLeaveGrp5.EnforceUpperCase = False
        Me.qtxtLeaveGrp5.HasAssociateLabel = False
        Me.qtxtLeaveGrp5.Location = New System.Drawing.Point(304, 53)
        Me.qtxtLeaveGrp5.MaxLength = 2
        Me.qtxtLeaveGrp5.MoneyPrecision = 2
        Me.qtxtLeaveGrp5.Name = "qtxtLeaveGrp5"
        Me.qtxtLeaveGrp5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp5.TabIndex = 5
        '
        'qtxtLeaveGrp4
        '
        Me.qtxtLeaveGrp4.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp4.AssociateLabel = Nothing
        Me.qtxtLeaveGrp4.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp4.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp4.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp4.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qtxtLeaveGrp4.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp4.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp4.ContentSpec = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec)
        Me.qtxtLeaveGrp4.Editable = True
        Me.qtxtLeaveGrp4.EnforceLowerCase = False
        Me.qtxtLeaveGrp4.EnforceNormalCase = False
        Me.qtxtLeaveGrp4.EnforceUpperCase = False
        Me.qtxtLeaveGrp4.HasAssociateLabel = False
        Me.qtxtLeaveGrp4.Location = New System.Drawing.Point(268, 53)
        Me.qtxtLeaveGrp4.MaxLength = 2
        Me.qtxtLeaveGrp4.MoneyPrecision = 2
        Me.qtxtLeaveGrp4.Name = "qtxtLeaveGrp4"
        Me.qtxtLeaveGrp4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp4.TabIndex = 4
        '
        'qtxtLeaveGrp3
        '
        Me.qtxtLeaveGrp3.AcceptsReturn = True
        Me.qtxtLeaveGrp3.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp3.AssociateLabel = Nothing
        Me.qtxtLeaveGrp3.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp3.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp3.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp3.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qtxtLeaveGrp3.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp3.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp3.ContentSpec = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec)
        Me.qtxtLeaveGrp3.Editable = True
        Me.qtxtLeaveGrp3.EnforceLowerCase = False
        Me.qtxtLeaveGrp3.EnforceNormalCase = False
        Me.qtxtLeaveGrp3.EnforceUpperCase = False
        Me.qtxtLeaveGrp3.HasAssociateLabel = False
        Me.qtxtLeaveGrp3.Location = New System.Drawing.Point(232, 53)
        Me.qtxtLeaveGrp3.MaxLength = 2
        Me.qtxtLeaveGrp3.MoneyPrecision = 2
        Me.qtxtLeaveGrp3.Name = "qtxtLeaveGrp3"
        Me.qtxtLeaveGrp3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp3.TabIndex = 3
        '
        'qtxtLeaveGrp2
        '
        Me.qtxtLeaveGrp2.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp2.AssociateLabel = Nothing
        Me.qtxtLeaveGrp2.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp2.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp2.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp2.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qtxtLeaveGrp2.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp2.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp2.ContentSpec = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec)
        Me.qtxtLeaveGrp2.Editable = True
        Me.qtxtLeaveGrp2.EnforceLowerCase = False
        Me.qtxtLeaveGrp2.EnforceNormalCase = False
        Me.qtxtLeaveGrp2.EnforceUpperCase = False
        Me.qtxtLeaveGrp2.HasAssociateLabel = False
        Me.qtxtLeaveGrp2.Location = New System.Drawing.Point(196, 53)
        Me.qtxtLeaveGrp2.MaxLength = 2
        Me.qtxtLeaveGrp2.MoneyPrecision = 2
        Me.qtxtLeaveGrp2.Name = "qtxtLeaveGrp2"
        Me.qtxtLeaveGrp2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp2.TabIndex = 2
        '
        'qtxtLeaveGrp1
        '
        Me.qtxtLeaveGrp1.AllowNegativeNumbers = False
        Me.qtxtLeaveGrp1.AssociateLabel = Nothing
        Me.qtxtLeaveGrp1.AssociateLabelAutoSize = False
        Me.qtxtLeaveGrp1.AssociateLabelHighlightOnFocus = False
        Me.qtxtLeaveGrp1.AssociateLabelPadding = 0
        Me.qtxtLeaveGrp1.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qtxtLeaveGrp1.AssociateLabelText = Nothing
        Me.qtxtLeaveGrp1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLeaveGrp1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLeaveGrp1.ChangeBackColorOnFocus = True
        Me.qtxtLeaveGrp1.ContentSpec = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec)
        Me.qtxtLeaveGrp1.Editable = True
        Me.qtxtLeaveGrp1.EnforceLowerCase = False
        Me.qtxtLeaveGrp1.EnforceNormalCase = False
        Me.qtxtLeaveGrp1.EnforceUpperCase = False
        Me.qtxtLeaveGrp1.HasAssociateLabel = False
        Me.qtxtLeaveGrp1.Location = New System.Drawing.Point(160, 53)
        Me.qtxtLeaveGrp1.MaxLength = 2
        Me.qtxtLeaveGrp1.MoneyPrecision = 2
        Me.qtxtLeaveGrp1.Name = "qtxtLeaveGrp1"
        Me.qtxtLeaveGrp1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtLeaveGrp1.TabIndex = 1
        '
        'qcmbLGInclude
        '
        Me.qcmbLGInclude.AssociateLabel = Nothing
        Me.qcmbLGInclude.AssociateLabelAutoSize = False
        Me.qcmbLGInclude.AssociateLabelHighlightOnFocus = False
        Me.qcmbLGInclude.AssociateLabelPadding = 0
        Me.qcmbLGInclude.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qcmbLGInclude.AssociateLabelText = Nothing
        Me.qcmbLGInclude.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbLGInclude.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbLGInclude.BackColor = System.Drawing.Color.White
        Me.qcmbLGInclude.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbLGInclude.Editable = True
        Me.qcmbLGInclude.FormattingEnabled = True
        Me.qcmbLGInclude.GrowOnGotFocus = False
        Me.qcmbLGInclude.GrowToFit = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs)
        Me.qcmbLGInclude.HasAssociateLabel = False
        Me.qcmbLGInclude.IsMasterFile = False
        Me.qcmbLGInclude.Items.AddRange(New Object() {"R - Report Only", "U - Update and report"})
        Me.qcmbLGInclude.Location = New System.Drawing.Point(159, 26)
        Me.qcmbLGInclude.Name = "qcmbLGInclude"
        Me.qcmbLGInclude.Size = New System.Drawing.Size(96, 21)
        Me.qcmbLGInclude.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.qtxtLeaveGrp20)
        Me.GroupBox1.Controls.Add(Me.qtxtLeaveGrp19)
        Me.GroupBox1.Controls.Add(Me.qtxtLeaveGrp18)
        Me.GroupBox1.Controls.Add(Me.qtxtLeaveGrp17)
        Me.GroupBox1.Controls.Add(Me.qtxtLeaveGrp16)
        Me.GroupBox1.Controls.Add(Me.qtxtLeaveGrp15)
        Me.GroupBox1.Controls.Add(Me.qtxtLeaveGrp14)
        Me.GroupBox1.Controls.Add(Me.qtxtLeaveGrp13)
        Me.GroupBox1.Controls.Add(Me.qtxtLeaveGrp12)
        Me.GroupBox1.Controls.Add(Me.qtxtLeaveGrp11)
        Me.GroupBox1.Controls.Add(Me.qtxtLeaveGrp10)
        Me.GroupBox1.Controls.Add(Me.qtxtLeaveGrp9)
        Me.GroupBox1.Controls.Add(Me.qtxtLeaveGrp8)
        Me.GroupBox1.Controls.Add(Me.qtxtLeaveGrp7)
        Me.GroupBox1.Controls.Add(Me.qtxtLeaveGrp6)
        Me.GroupBox1.Controls.Add(Me.qtxtLeaveGrp5)
        Me.GroupBox1.Controls.Add(Me.qtxtLeaveGrp4)
        Me.GroupBox1.Controls.Add(Me.qtxtLeaveGrp3)
        Me.GroupBox1.Controls.Add(Me.qtxtLeaveGrp2)
        Me.GroupBox1.Controls.Add(Me.qtxtLeaveGrp1)
        Me.GroupBox1.Controls.Add(Me.qcmbLGInclude)
        Me.GroupBox1.Controls.Add(Me.TeltanorLabel3)
        Me.GroupBox1.Controls.Add(Me.qlblLV)
        Me.GroupBox1.Controls.Add(Me.qbttnLvGp)
        Me.GroupBox1.Location = New System.Drawing.Point(152, 207)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(535, 110)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Leave Groups"
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.AutoSize = True
        Me.TeltanorLabel3.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel3.BorderWidth = 1.3!
        Me.TeltanorLabel3.Location = New System.Drawing.Point(66, 26)
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.Size = New System.Drawing.Size(88, 13)
        Me.TeltanorLabel3.TabIndex = 77
        Me.TeltanorLabel3.Text = "Include/Exclude:"
        Me.TeltanorLabel3.WillDrawBorder = True
        '
        'qlblLV
        '
        Me.qlblLV.AutoSize = True
        Me.qlblLV.Location = New System.Drawing.Point(77, 53)
        Me.qlblLV.Name = "qlblLV"
        Me.qlblLV.Size = New System.Drawing.Size(77, 13)
        Me.qlblLV.TabIndex = 76
        Me.qlblLV.Text = "Leave Groups:"
        '
        'qbttnLvGp
        '
        Me.qbttnLvGp.Location = New System.Drawing.Point(45, 46)
        Me.qbttnLvGp.Name = "qbttnLvGp"
        Me.qbttnLvGp.Size = New System.Drawing.Size(26, 26)
        Me.qbttnLvGp.TabIndex = 65
        Me.qbttnLvGp.UseVisualStyleBackColor = True
        '
        'qchkIncludeTerm
        '
        Me.qchkIncludeTerm.AutoSize = True
        Me.qchkIncludeTerm.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.qchkIncludeTerm.Editable = True
        Me.qchkIncludeTerm.Location = New System.Drawing.Point(205, 184)
        Me.qchkIncludeTerm.Name = "qchkIncludeTerm"
        Me.qchkIncludeTerm.Size = New System.Drawing.Size(120, 17)
        Me.qchkIncludeTerm.TabIndex = 4
        Me.qchkIncludeTerm.Text = "Include Terminated:"
        Me.qchkIncludeTerm.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.qchkIncludeTerm.UseVisualStyleBackColor = True
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = True
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = 1.3!
        Me.TeltanorLabel2.Location = New System.Drawing.Point(251, 110)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(55, 13)
        Me.TeltanorLabel2.TabIndex = 294
        Me.TeltanorLabel2.Text = "End Date:"
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'qdateStart
        '
        Me.qdateStart.AssociateLabel = Nothing
        Me.qdateStart.AssociateLabelAutoSize = False
        Me.qdateStart.AssociateLabelHighlightOnFocus = False
        Me.qdateStart.AssociateLabelPadding = 0
        Me.qdateStart.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qdateStart.AssociateLabelText = Nothing
        Me.qdateStart.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateStart.CustomFormat = "MM/dd/yyyy"
        Me.qdateStart.DateOnError = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs)
        Me.qdateStart.DateTimeFormat = CType(1, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat)
        Me.qdateStart.Editable = True
        Me.qdateStart.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateStart.HasAssociateLabel = False
        Me.qdateStart.Location = New System.Drawing.Point(311, 80)
        Me.qdateStart.Name = "qdateStart"
        Me.qdateStart.Size = New System.Drawing.Size(98, 20)
        Me.qdateStart.Style = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle)
        Me.qdateStart.TabIndex = 0
        Me.qdateStart.TabStop = False
        Me.qdateStart.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'qdateEnd
        '
        Me.qdateEnd.AssociateLabel = Nothing
        Me.qdateEnd.AssociateLabelAutoSize = False
        Me.qdateEnd.AssociateLabelHighlightOnFocus = False
        Me.qdateEnd.AssociateLabelPadding = 0
        Me.qdateEnd.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qdateEnd.AssociateLabelText = Nothing
        Me.qdateEnd.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateEnd.CustomFormat = "MM/dd/yyyy"
        Me.qdateEnd.DateOnError = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs)
        Me.qdateEnd.DateTimeFormat = CType(1, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat)
        Me.qdateEnd.Editable = True
        Me.qdateEnd.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateEnd.HasAssociateLabel = False
        Me.qdateEnd.Location = New System.Drawing.Point(311, 106)
        Me.qdateEnd.Name = "qdateEnd"
        Me.qdateEnd.Size = New System.Drawing.Size(98, 20)
        Me.qdateEnd.Style = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle)
        Me.qdateEnd.TabIndex = 1
        Me.qdateEnd.TabStop = False
        Me.qdateEnd.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'TeltanorLabel23
        '
        Me.TeltanorLabel23.AutoSize = True
        Me.TeltanorLabel23.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel23.BorderWidth = 1.3!
        Me.TeltanorLabel23.Location = New System.Drawing.Point(248, 84)
        Me.TeltanorLabel23.Name = "TeltanorLabel23"
        Me.TeltanorLabel23.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.Size = New System.Drawing.Size(58, 13)
        Me.TeltanorLabel23.TabIndex = 293
        Me.TeltanorLabel23.Text = "Start Date:"
        Me.TeltanorLabel23.WillDrawBorder = True
        '
        'qtxtBxRpTitle
        '
        Me.qtxtBxRpTitle.AllowNegativeNumbers = False
        Me.qtxtBxRpTitle.AssociateLabel = Nothing
        Me.qtxtBxRpTitle.AssociateLabelAutoSize = False
        Me.qtxtBxRpTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxRpTitle.AssociateLabelPadding = 0
        Me.qtxtBxRpTitle.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qtxtBxRpTitle.AssociateLabelText = Nothing
        Me.qtxtBxRpTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxRpTitle.ChangeBackColorOnFocus = True
        Me.qtxtBxRpTitle.ContentSpec = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec)
        Me.qtxtBxRpTitle.Editable = True
        Me.qtxtBxRpTitle.EnforceLowerCase = False
        Me.qtxtBxRpTitle.EnforceNormalCase = False
        Me.qtxtBxRpTitle.EnforceUpperCase = False
        Me.qtxtBxRpTitle.HasAssociateLabel = False
        Me.qtxtBxRpTitle.Location = New System.Drawing.Point(311, 377)
        Me.qtxtBxRpTitle.MaxLength = 30
        Me.qtxtBxRpTitle.MoneyPrecision = 2
        Me.qtxtBxRpTitle.Name = "qtxtBxRpTitle"
        Me.qtxtBxRpTitle.Size = New System.Drawing.Size(417, 20)
        Me.qtxtBxRpTitle.TabIndex = 8
        '
        'qlblRpTitle
        '
        Me.qlblRpTitle.AutoSize = True
        Me.qlblRpTitle.BorderColor = System.Drawing.Color.Blue
        Me.qlblRpTitle.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblRpTitle.BorderWidth = 1.3!
        Me.qlblRpTitle.Location = New System.Drawing.Point(240, 380)
        Me.qlblRpTitle.Name = "qlblRpTitle"
        Me.qlblRpTitle.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblRpTitle.Size = New System.Drawing.Size(65, 13)
        Me.qlblRpTitle.TabIndex = 290
        Me.qlblRpTitle.Text = "Report Title:"
        Me.qlblRpTitle.WillDrawBorder = True
        '
        'qcmbBxReport
        '
        Me.qcmbBxReport.AssociateLabel = Nothing
        Me.qcmbBxReport.AssociateLabelAutoSize = False
        Me.qcmbBxReport.AssociateLabelHighlightOnFocus = False
        Me.qcmbBxReport.AssociateLabelPadding = 0
        Me.qcmbBxReport.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qcmbBxReport.AssociateLabelText = Nothing
        Me.qcmbBxReport.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbBxReport.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbBxReport.BackColor = System.Drawing.Color.White
        Me.qcmbBxReport.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBxReport.Editable = True
        Me.qcmbBxReport.FormattingEnabled = True
        Me.qcmbBxReport.GrowOnGotFocus = False
        Me.qcmbBxReport.GrowToFit = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs)
        Me.qcmbBxReport.HasAssociateLabel = False
        Me.qcmbBxReport.IsMasterFile = False
        Me.qcmbBxReport.Items.AddRange(New Object() {"R - Report Only", "U - Update and report"})
        Me.qcmbBxReport.Location = New System.Drawing.Point(311, 323)
        Me.qcmbBxReport.Name = "qcmbBxReport"
        Me.qcmbBxReport.Size = New System.Drawing.Size(214, 21)
        Me.qcmbBxReport.TabIndex = 6
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(243, 353)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(63, 13)
        Me.TeltanorLabel1.TabIndex = 292
        Me.TeltanorLabel1.Text = "Sort Option:"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'qlblReport
        '
        Me.qlblReport.AutoSize = True
        Me.qlblReport.BorderColor = System.Drawing.Color.Blue
        Me.qlblReport.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblReport.BorderWidth = 1.3!
        Me.qlblReport.Location = New System.Drawing.Point(264, 326)
        Me.qlblReport.Name = "qlblReport"
        Me.qlblReport.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblReport.Size = New System.Drawing.Size(42, 13)
        Me.qlblReport.TabIndex = 291
        Me.qlblReport.Text = "Report:"
        Me.qlblReport.WillDrawBorder = True
        '
        'qdateControl
        '
        Me.qdateControl.AssociateLabel = Nothing
        Me.qdateControl.AssociateLabelAutoSize = False
        Me.qdateControl.AssociateLabelHighlightOnFocus = False
        Me.qdateControl.AssociateLabelPadding = 0
        Me.qdateControl.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qdateControl.AssociateLabelText = Nothing
        Me.qdateControl.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateControl.CustomFormat = "MM/dd/yyyy"
        Me.qdateControl.DateOnError = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs)
        Me.qdateControl.DateTimeFormat = CType(1, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat)
        Me.qdateControl.Editable = True
        Me.qdateControl.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateControl.HasAssociateLabel = False
        Me.qdateControl.Location = New System.Drawing.Point(311, 132)
        Me.qdateControl.Name = "qdateControl"
        Me.qdateControl.Size = New System.Drawing.Size(98, 20)
        Me.qdateControl.Style = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle)
        Me.qdateControl.TabIndex = 2
        Me.qdateControl.TabStop = False
        Me.qdateControl.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'TeltanorLabel4
        '
        Me.TeltanorLabel4.AutoSize = True
        Me.TeltanorLabel4.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel4.BorderWidth = 1.3!
        Me.TeltanorLabel4.Location = New System.Drawing.Point(237, 136)
        Me.TeltanorLabel4.Name = "TeltanorLabel4"
        Me.TeltanorLabel4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.Size = New System.Drawing.Size(69, 13)
        Me.TeltanorLabel4.TabIndex = 299
        Me.TeltanorLabel4.Text = "Control Date:"
        Me.TeltanorLabel4.WillDrawBorder = True
        '
        'TeltanorLabel5
        '
        Me.TeltanorLabel5.AutoSize = True
        Me.TeltanorLabel5.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel5.BorderWidth = 1.3!
        Me.TeltanorLabel5.Location = New System.Drawing.Point(240, 162)
        Me.TeltanorLabel5.Name = "TeltanorLabel5"
        Me.TeltanorLabel5.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.Size = New System.Drawing.Size(66, 13)
        Me.TeltanorLabel5.TabIndex = 300
        Me.TeltanorLabel5.Text = "Bonus Date:"
        Me.TeltanorLabel5.WillDrawBorder = True
        '
        'qdateBonus
        '
        Me.qdateBonus.AssociateLabel = Nothing
        Me.qdateBonus.AssociateLabelAutoSize = False
        Me.qdateBonus.AssociateLabelHighlightOnFocus = False
        Me.qdateBonus.AssociateLabelPadding = 0
        Me.qdateBonus.AssociateLabelPosition = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition)
        Me.qdateBonus.AssociateLabelText = Nothing
        Me.qdateBonus.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateBonus.CustomFormat = "MM/dd/yyyy"
        Me.qdateBonus.DateOnError = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs)
        Me.qdateBonus.DateTimeFormat = CType(1, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat)
        Me.qdateBonus.Editable = True
        Me.qdateBonus.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateBonus.HasAssociateLabel = False
        Me.qdateBonus.Location = New System.Drawing.Point(311, 158)
        Me.qdateBonus.Name = "qdateBonus"
        Me.qdateBonus.Size = New System.Drawing.Size(98, 20)
        Me.qdateBonus.Style = CType(0, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle)
        Me.qdateBonus.TabIndex = 3
        Me.qdateBonus.TabStop = False
        Me.qdateBonus.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'ucABT930
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qdateControl)
        Me.Controls.Add(Me.TeltanorLabel4)
        Me.Controls.Add(Me.TeltanorLabel23)
        Me.Controls.Add(Me.TeltanorLabel5)
        Me.Controls.Add(Me.TeltanorLabel1)
        Me.Controls.Add(Me.qcmbSortOption)
        Me.Controls.Add(Me.qdateBonus)
        Me.Controls.Add(Me.qdateStart)
        Me.Controls.Add(Me.qchkIncludeTerm)
        Me.Controls.Add(Me.qlblReport)
        Me.Controls.Add(Me.qtxtBxRpTitle)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TeltanorLabel2)
        Me.Controls.Add(Me.qdateEnd)
        Me.Controls.Add(Me.qcmbBxReport)
        Me.Controls.Add(Me.qlblRpTitle)
        Me.Name = "ucABT930"
        Me.Size = New System.Drawing.Size(872, 500)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents qcmbSortOption As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qtxtLeaveGrp15 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLeaveGrp16 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLeaveGrp14 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLeaveGrp13 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLeaveGrp17 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLeaveGrp20 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLeaveGrp19 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLeaveGrp18 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLeaveGrp12 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLeaveGrp11 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLeaveGrp10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLeaveGrp9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLeaveGrp8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLeaveGrp7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLeaveGrp6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLeaveGrp5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLeaveGrp4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLeaveGrp3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLeaveGrp2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLeaveGrp1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qcmbLGInclude As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TeltanorLabel3 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qlblLV As System.Windows.Forms.Label
    Friend WithEvents qbttnLvGp As System.Windows.Forms.Button
    Friend WithEvents qchkIncludeTerm As TELTANORSystem.GUI.Controls.TELTANORCheckBox
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdateStart As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qdateEnd As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorLabel23 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtBxRpTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qlblRpTitle As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbBxReport As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qlblReport As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdateControl As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorLabel4 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel5 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdateBonus As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2

End Class
