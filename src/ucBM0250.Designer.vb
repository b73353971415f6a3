<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucBM0250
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
		Me.tabctrlReports = New System.Windows.Forms.TabControl()
		Me.tabReportSelections = New System.Windows.Forms.TabPage()
		Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
		Me.qcmbPrintComments = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
		Me.qtxtRC5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
		Me.qtxtRC4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
		Me.qtxtRC3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
		Me.qtxtRC2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
		Me.qtxtRC1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
		Me.qtxtBU5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
		Me.qtxtBU4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
		Me.qtxtBU3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
		Me.qtxtBU2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
		Me.qtxtBU1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
		Me.qbttnRC = New System.Windows.Forms.Button()
		Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
		Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
		Me.qbttnBU = New System.Windows.Forms.Button()
		Me.TeltanorLabel22 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
		Me.qtxtBxRpTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
		Me.tabctrlReports.SuspendLayout()
		Me.tabReportSelections.SuspendLayout()
		Me.SuspendLayout()
		'
		'tabctrlReports
		'
		Me.tabctrlReports.Controls.Add(Me.tabReportSelections)
		Me.tabctrlReports.Location = New System.Drawing.Point(3, 37)
		Me.tabctrlReports.Name = "tabctrlReports"
		Me.tabctrlReports.SelectedIndex = 0
		Me.tabctrlReports.Size = New System.Drawing.Size(716, 546)
		Me.tabctrlReports.TabIndex = 0
		'
		'tabReportSelections
		'
		Me.tabReportSelections.Controls.Add(Me.TeltanorLabel3)
		Me.tabReportSelections.Controls.Add(Me.qcmbPrintComments)
		Me.tabReportSelections.Controls.Add(Me.qtxtRC5)
		Me.tabReportSelections.Controls.Add(Me.qtxtRC4)
		Me.tabReportSelections.Controls.Add(Me.qtxtRC3)
		Me.tabReportSelections.Controls.Add(Me.qtxtRC2)
		Me.tabReportSelections.Controls.Add(Me.qtxtRC1)
		Me.tabReportSelections.Controls.Add(Me.qtxtBU5)
		Me.tabReportSelections.Controls.Add(Me.qtxtBU4)
		Me.tabReportSelections.Controls.Add(Me.qtxtBU3)
		Me.tabReportSelections.Controls.Add(Me.qtxtBU2)
		Me.tabReportSelections.Controls.Add(Me.qtxtBU1)
		Me.tabReportSelections.Controls.Add(Me.qbttnRC)
		Me.tabReportSelections.Controls.Add(Me.TeltanorLabel2)
		Me.tabReportSelections.Controls.Add(Me.TeltanorLabel1)
		Me.tabReportSelections.Controls.Add(Me.qbttnBU)
		Me.tabReportSelections.Controls.Add(Me.TeltanorLabel22)
		Me.tabReportSelections.Controls.Add(Me.qtxtBxRpTitle)
		Me.tabReportSelections.Location = New System.Drawing.Point(4, 22)
		Me.tabReportSelections.Name = "tabReportSelections"
		Me.tabReportSelections.Padding = New System.Windows.Forms.Padding(3)
		Me.tabReportSelections.Size = New System.Drawing.Size(708, 520)
		Me.tabReportSelections.TabIndex = 1
		Me.tabReportSelections.Text = "Report Selections"
		Me.tabReportSelections.UseVisualStyleBackColor = True
		'
		'TeltanorLabel3
		'
		Me.TeltanorLabel3.AutoSize = True
		Me.TeltanorLabel3.BorderColor = System.Drawing.Color.Blue
		Me.TeltanorLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
		Me.TeltanorLabel3.BorderWidth = 1.3!
		Me.TeltanorLabel3.Location = New System.Drawing.Point(46, 83)
		Me.TeltanorLabel3.Name = "TeltanorLabel3"
		Me.TeltanorLabel3.OnFocusForeColor = System.Drawing.Color.Blue
		Me.TeltanorLabel3.Size = New System.Drawing.Size(80, 13)
		Me.TeltanorLabel3.TabIndex = 176
		Me.TeltanorLabel3.Text = "Print Comments"
		Me.TeltanorLabel3.WillDrawBorder = True
		'
		'qcmbPrintComments
		'
		Me.qcmbPrintComments.AssociateLabel = Nothing
		Me.qcmbPrintComments.AssociateLabelAutoSize = False
		Me.qcmbPrintComments.AssociateLabelHighlightOnFocus = False
		Me.qcmbPrintComments.AssociateLabelPadding = 0
		Me.qcmbPrintComments.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
		Me.qcmbPrintComments.AssociateLabelText = Nothing
		Me.qcmbPrintComments.BackColor = System.Drawing.Color.White
		Me.qcmbPrintComments.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
		Me.qcmbPrintComments.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.qcmbPrintComments.Editable = True
		Me.qcmbPrintComments.FormattingEnabled = True
		Me.qcmbPrintComments.GrowOnGotFocus = False
		Me.qcmbPrintComments.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.None
		Me.qcmbPrintComments.HasAssociateLabel = False
		Me.qcmbPrintComments.IsMasterFile = False
		Me.qcmbPrintComments.Location = New System.Drawing.Point(134, 80)
		Me.qcmbPrintComments.Name = "qcmbPrintComments"
		Me.qcmbPrintComments.Size = New System.Drawing.Size(53, 21)
		Me.qcmbPrintComments.TabIndex = 177
		'
		'qtxtRC5
		'
		Me.qtxtRC5.AllowNegativeNumbers = False
		Me.qtxtRC5.AssociateLabel = Nothing
		Me.qtxtRC5.AssociateLabelAutoSize = False
		Me.qtxtRC5.AssociateLabelHighlightOnFocus = False
		Me.qtxtRC5.AssociateLabelPadding = 0
		Me.qtxtRC5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
		Me.qtxtRC5.AssociateLabelText = Nothing
		Me.qtxtRC5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtRC5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtRC5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtRC5.ChangeBackColorOnFocus = True
		Me.qtxtRC5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
		Me.qtxtRC5.Editable = True
		Me.qtxtRC5.EnforceLowerCase = False
		Me.qtxtRC5.EnforceNormalCase = False
		Me.qtxtRC5.EnforceUpperCase = False
		Me.qtxtRC5.HasAssociateLabel = False
		Me.qtxtRC5.Location = New System.Drawing.Point(580, 55)
		Me.qtxtRC5.MaxLength = 2
		Me.qtxtRC5.MoneyPrecision = 2
		Me.qtxtRC5.Name = "qtxtRC5"
		Me.qtxtRC5.Size = New System.Drawing.Size(30, 20)
		Me.qtxtRC5.TabIndex = 14
		'
		'qtxtRC4
		'
		Me.qtxtRC4.AllowNegativeNumbers = False
		Me.qtxtRC4.AssociateLabel = Nothing
		Me.qtxtRC4.AssociateLabelAutoSize = False
		Me.qtxtRC4.AssociateLabelHighlightOnFocus = False
		Me.qtxtRC4.AssociateLabelPadding = 0
		Me.qtxtRC4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
		Me.qtxtRC4.AssociateLabelText = Nothing
		Me.qtxtRC4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtRC4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtRC4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtRC4.ChangeBackColorOnFocus = True
		Me.qtxtRC4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
		Me.qtxtRC4.Editable = True
		Me.qtxtRC4.EnforceLowerCase = False
		Me.qtxtRC4.EnforceNormalCase = False
		Me.qtxtRC4.EnforceUpperCase = False
		Me.qtxtRC4.HasAssociateLabel = False
		Me.qtxtRC4.Location = New System.Drawing.Point(544, 55)
		Me.qtxtRC4.MaxLength = 2
		Me.qtxtRC4.MoneyPrecision = 2
		Me.qtxtRC4.Name = "qtxtRC4"
		Me.qtxtRC4.Size = New System.Drawing.Size(30, 20)
		Me.qtxtRC4.TabIndex = 13
		'
		'qtxtRC3
		'
		Me.qtxtRC3.AcceptsReturn = True
		Me.qtxtRC3.AllowNegativeNumbers = False
		Me.qtxtRC3.AssociateLabel = Nothing
		Me.qtxtRC3.AssociateLabelAutoSize = False
		Me.qtxtRC3.AssociateLabelHighlightOnFocus = False
		Me.qtxtRC3.AssociateLabelPadding = 0
		Me.qtxtRC3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
		Me.qtxtRC3.AssociateLabelText = Nothing
		Me.qtxtRC3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtRC3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtRC3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtRC3.ChangeBackColorOnFocus = True
		Me.qtxtRC3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
		Me.qtxtRC3.Editable = True
		Me.qtxtRC3.EnforceLowerCase = False
		Me.qtxtRC3.EnforceNormalCase = False
		Me.qtxtRC3.EnforceUpperCase = False
		Me.qtxtRC3.HasAssociateLabel = False
		Me.qtxtRC3.Location = New System.Drawing.Point(508, 55)
		Me.qtxtRC3.MaxLength = 2
		Me.qtxtRC3.MoneyPrecision = 2
		Me.qtxtRC3.Name = "qtxtRC3"
		Me.qtxtRC3.Size = New System.Drawing.Size(30, 20)
		Me.qtxtRC3.TabIndex = 12
		'
		'qtxtRC2
		'
		Me.qtxtRC2.AllowNegativeNumbers = False
		Me.qtxtRC2.AssociateLabel = Nothing
		Me.qtxtRC2.AssociateLabelAutoSize = False
		Me.qtxtRC2.AssociateLabelHighlightOnFocus = False
		Me.qtxtRC2.AssociateLabelPadding = 0
		Me.qtxtRC2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
		Me.qtxtRC2.AssociateLabelText = Nothing
		Me.qtxtRC2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtRC2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtRC2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtRC2.ChangeBackColorOnFocus = True
		Me.qtxtRC2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
		Me.qtxtRC2.Editable = True
		Me.qtxtRC2.EnforceLowerCase = False
		Me.qtxtRC2.EnforceNormalCase = False
		Me.qtxtRC2.EnforceUpperCase = False
		Me.qtxtRC2.HasAssociateLabel = False
		Me.qtxtRC2.Location = New System.Drawing.Point(472, 55)
		Me.qtxtRC2.MaxLength = 2
		Me.qtxtRC2.MoneyPrecision = 2
		Me.qtxtRC2.Name = "qtxtRC2"
		Me.qtxtRC2.Size = New System.Drawing.Size(30, 20)
		Me.qtxtRC2.TabIndex = 11
		'
		'qtxtRC1
		'
		Me.qtxtRC1.AllowNegativeNumbers = False
		Me.qtxtRC1.AssociateLabel = Nothing
		Me.qtxtRC1.AssociateLabelAutoSize = False
		Me.qtxtRC1.AssociateLabelHighlightOnFocus = False
		Me.qtxtRC1.AssociateLabelPadding = 0
		Me.qtxtRC1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Left
		Me.qtxtRC1.AssociateLabelText = Nothing
		Me.qtxtRC1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtRC1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.qtxtRC1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
		Me.qtxtRC1.ChangeBackColorOnFocus = True
		Me.qtxtRC1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
		Me.qtxtRC1.Editable = True
		Me.qtxtRC1.EnforceLowerCase = False
		Me.qtxtRC1.EnforceNormalCase = False
		Me.qtxtRC1.EnforceUpperCase = False
		Me.qtxtRC1.HasAssociateLabel = False
		Me.qtxtRC1.Location = New System.Drawing.Point(436, 55)
		Me.qtxtRC1.MaxLength = 2
		Me.qtxtRC1.MoneyPrecision = 2
		Me.qtxtRC1.Name = "qtxtRC1"
		Me.qtxtRC1.Size = New System.Drawing.Size(30, 20)
		Me.qtxtRC1.TabIndex = 10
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
		Me.qtxtBU5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
		Me.qtxtBU5.Editable = True
		Me.qtxtBU5.EnforceLowerCase = False
		Me.qtxtBU5.EnforceNormalCase = False
		Me.qtxtBU5.EnforceUpperCase = False
		Me.qtxtBU5.HasAssociateLabel = False
		Me.qtxtBU5.Location = New System.Drawing.Point(278, 54)
		Me.qtxtBU5.MaxLength = 2
		Me.qtxtBU5.MoneyPrecision = 2
		Me.qtxtBU5.Name = "qtxtBU5"
		Me.qtxtBU5.Size = New System.Drawing.Size(30, 20)
		Me.qtxtBU5.TabIndex = 9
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
		Me.qtxtBU4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
		Me.qtxtBU4.Editable = True
		Me.qtxtBU4.EnforceLowerCase = False
		Me.qtxtBU4.EnforceNormalCase = False
		Me.qtxtBU4.EnforceUpperCase = False
		Me.qtxtBU4.HasAssociateLabel = False
		Me.qtxtBU4.Location = New System.Drawing.Point(242, 54)
		Me.qtxtBU4.MaxLength = 2
		Me.qtxtBU4.MoneyPrecision = 2
		Me.qtxtBU4.Name = "qtxtBU4"
		Me.qtxtBU4.Size = New System.Drawing.Size(30, 20)
		Me.qtxtBU4.TabIndex = 8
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
		Me.qtxtBU3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
		Me.qtxtBU3.Editable = True
		Me.qtxtBU3.EnforceLowerCase = False
		Me.qtxtBU3.EnforceNormalCase = False
		Me.qtxtBU3.EnforceUpperCase = False
		Me.qtxtBU3.HasAssociateLabel = False
		Me.qtxtBU3.Location = New System.Drawing.Point(206, 54)
		Me.qtxtBU3.MaxLength = 2
		Me.qtxtBU3.MoneyPrecision = 2
		Me.qtxtBU3.Name = "qtxtBU3"
		Me.qtxtBU3.Size = New System.Drawing.Size(30, 20)
		Me.qtxtBU3.TabIndex = 7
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
		Me.qtxtBU2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
		Me.qtxtBU2.Editable = True
		Me.qtxtBU2.EnforceLowerCase = False
		Me.qtxtBU2.EnforceNormalCase = False
		Me.qtxtBU2.EnforceUpperCase = False
		Me.qtxtBU2.HasAssociateLabel = False
		Me.qtxtBU2.Location = New System.Drawing.Point(170, 54)
		Me.qtxtBU2.MaxLength = 2
		Me.qtxtBU2.MoneyPrecision = 2
		Me.qtxtBU2.Name = "qtxtBU2"
		Me.qtxtBU2.Size = New System.Drawing.Size(30, 20)
		Me.qtxtBU2.TabIndex = 6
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
		Me.qtxtBU1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
		Me.qtxtBU1.Editable = True
		Me.qtxtBU1.EnforceLowerCase = False
		Me.qtxtBU1.EnforceNormalCase = False
		Me.qtxtBU1.EnforceUpperCase = False
		Me.qtxtBU1.HasAssociateLabel = False
		Me.qtxtBU1.Location = New System.Drawing.Point(134, 54)
		Me.qtxtBU1.MaxLength = 2
		Me.qtxtBU1.MoneyPrecision = 2
		Me.qtxtBU1.Name = "qtxtBU1"
		Me.qtxtBU1.Size = New System.Drawing.Size(30, 20)
		Me.qtxtBU1.TabIndex = 5
		'
		'qbttnRC
		'
		Me.qbttnRC.Location = New System.Drawing.Point(332, 51)
		Me.qbttnRC.Name = "qbttnRC"
		Me.qbttnRC.Size = New System.Drawing.Size(26, 26)
		Me.qbttnRC.TabIndex = 117
		Me.qbttnRC.TabStop = False
		Me.qbttnRC.UseVisualStyleBackColor = True
		'
		'TeltanorLabel2
		'
		Me.TeltanorLabel2.AutoSize = True
		Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
		Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
		Me.TeltanorLabel2.BorderWidth = 1.3!
		Me.TeltanorLabel2.Location = New System.Drawing.Point(364, 58)
		Me.TeltanorLabel2.Name = "TeltanorLabel2"
		Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
		Me.TeltanorLabel2.Size = New System.Drawing.Size(67, 13)
		Me.TeltanorLabel2.TabIndex = 116
		Me.TeltanorLabel2.Text = "Report Code"
		Me.TeltanorLabel2.WillDrawBorder = True
		'
		'TeltanorLabel1
		'
		Me.TeltanorLabel1.AutoSize = True
		Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
		Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
		Me.TeltanorLabel1.BorderWidth = 1.3!
		Me.TeltanorLabel1.Location = New System.Drawing.Point(47, 58)
		Me.TeltanorLabel1.Name = "TeltanorLabel1"
		Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
		Me.TeltanorLabel1.Size = New System.Drawing.Size(79, 13)
		Me.TeltanorLabel1.TabIndex = 114
		Me.TeltanorLabel1.Text = "Bargaining Unit"
		Me.TeltanorLabel1.WillDrawBorder = True
		'
		'qbttnBU
		'
		Me.qbttnBU.Location = New System.Drawing.Point(6, 51)
		Me.qbttnBU.Name = "qbttnBU"
		Me.qbttnBU.Size = New System.Drawing.Size(26, 26)
		Me.qbttnBU.TabIndex = 115
		Me.qbttnBU.TabStop = False
		Me.qbttnBU.UseVisualStyleBackColor = True
		'
		'TeltanorLabel22
		'
		Me.TeltanorLabel22.AutoSize = True
		Me.TeltanorLabel22.BorderColor = System.Drawing.Color.Blue
		Me.TeltanorLabel22.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
		Me.TeltanorLabel22.BorderWidth = 1.3!
		Me.TeltanorLabel22.Location = New System.Drawing.Point(65, 14)
		Me.TeltanorLabel22.Name = "TeltanorLabel22"
		Me.TeltanorLabel22.OnFocusForeColor = System.Drawing.Color.Blue
		Me.TeltanorLabel22.Size = New System.Drawing.Size(62, 13)
		Me.TeltanorLabel22.TabIndex = 57
		Me.TeltanorLabel22.Text = "Report Title"
		Me.TeltanorLabel22.WillDrawBorder = True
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
		Me.qtxtBxRpTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.None
		Me.qtxtBxRpTitle.Editable = True
		Me.qtxtBxRpTitle.EnforceLowerCase = False
		Me.qtxtBxRpTitle.EnforceNormalCase = False
		Me.qtxtBxRpTitle.EnforceUpperCase = False
		Me.qtxtBxRpTitle.HasAssociateLabel = False
		Me.qtxtBxRpTitle.Location = New System.Drawing.Point(134, 11)
		Me.qtxtBxRpTitle.MaxLength = 30
		Me.qtxtBxRpTitle.MoneyPrecision = 2
		Me.qtxtBxRpTitle.Name = "qtxtBxRpTitle"
		Me.qtxtBxRpTitle.Size = New System.Drawing.Size(460, 20)
		Me.qtxtBxRpTitle.TabIndex = 2
		'
		'ucBM0250
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.Controls.Add(Me.tabctrlReports)
		Me.Name = "ucBM0250"
		Me.Size = New System.Drawing.Size(775, 591)
		Me.tabctrlReports.ResumeLayout(False)
		Me.tabReportSelections.ResumeLayout(False)
		Me.tabReportSelections.PerformLayout()
		Me.ResumeLayout(False)

	End Sub
	Friend WithEvents tabctrlReports As System.Windows.Forms.TabControl
	Friend WithEvents tabReportSelections As System.Windows.Forms.TabPage
	Friend WithEvents qtxtBxRpTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
	Friend WithEvents TeltanorLabel22 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtRC5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtRC4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtRC3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtRC2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtRC1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qbttnRC As System.Windows.Forms.Button
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qbttnBU As System.Windows.Forms.Button
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel3 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbPrintComments As TELTANORSystem.GUI.Controls.TELTANORComboBox
End Class
