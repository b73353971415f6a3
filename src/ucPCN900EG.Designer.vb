<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucPCN900EG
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucPCN900EG))
        Me.qtxtYear = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qcboRun = New QSSSystem.GUI.Controls.QSSComboBox()
        Me.lblSort = New System.Windows.Forms.Label()
        Me.lblYear = New System.Windows.Forms.Label()
        Me.qtxtCtrlGrp6 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtCtrlGrp7 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtCtrlGrp8 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qbtnContractType = New System.Windows.Forms.Button()
        Me.qtxtCtrlGrp9 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtCtrlGrp10 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtPayCode6 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtPayCode7 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtPayCode8 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtPayCode9 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtPayCode10 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qlblPayCode = New QSSSystem.GUI.Controls.QSSLabel()
        Me.qtxtPayCode1 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtPayCode2 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qbttnPayCode = New System.Windows.Forms.Button()
        Me.qbttnControlGroup = New System.Windows.Forms.Button()
        Me.qtxtCtrlGrp1 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtPayCode3 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtPayCode4 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtPayCode5 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qlblCtrlGrp = New QSSSystem.GUI.Controls.QSSLabel()
        Me.mskSSN5 = New System.Windows.Forms.MaskedTextBox()
        Me.qtxtCtrlGrp2 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtCtrlGrp3 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtCtrlGrp4 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.mskSSN4 = New System.Windows.Forms.MaskedTextBox()
        Me.qtxtCtrlGrp5 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.mskSSN3 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN2 = New System.Windows.Forms.MaskedTextBox()
        Me.mskSSN1 = New System.Windows.Forms.MaskedTextBox()
        Me.qtxtContType10 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtContType9 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtContType8 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtContType7 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtContType6 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtContType5 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtContType4 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtContType3 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtContType2 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.qtxtContType1 = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.lblSSN = New System.Windows.Forms.Label()
        Me.lblContType = New System.Windows.Forms.Label()
        Me.qtxtReportTitle = New QSSSystem.GUI.Controls.QSSTextBox()
        Me.lblReportTitle = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'qtxtYear
        '
        Me.qtxtYear.AllowNegativeNumbers = False
        Me.qtxtYear.AssociateLabel = Nothing
        Me.qtxtYear.AssociateLabelAutoSize = False
        Me.qtxtYear.AssociateLabelHighlightOnFocus = False
        Me.qtxtYear.AssociateLabelPadding = 0
        Me.qtxtYear.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtYear.AssociateLabelText = Nothing
        Me.qtxtYear.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYear.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtYear.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtYear.ChangeBackColorOnFocus = True
        Me.qtxtYear.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.AcceptsNumbersOnly
        Me.qtxtYear.Editable = True
        Me.qtxtYear.EnforceLowerCase = False
        Me.qtxtYear.EnforceNormalCase = False
        Me.qtxtYear.EnforceUpperCase = False
        Me.qtxtYear.HasAssociateLabel = False
        resources.ApplyResources(Me.qtxtYear, "qtxtYear")
        Me.qtxtYear.MoneyPrecision = 2
        Me.qtxtYear.Name = "qtxtYear"
        Me.qtxtYear.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtYear.StripTabsFromClipboardText = True
        '
        'qcboRun
        '
        Me.qcboRun.AssociateLabel = Nothing
        Me.qcboRun.AssociateLabelAutoSize = False
        Me.qcboRun.AssociateLabelHighlightOnFocus = False
        Me.qcboRun.AssociateLabelPadding = 0
        Me.qcboRun.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qcboRun.AssociateLabelText = Nothing
        Me.qcboRun.BackColor = System.Drawing.Color.White
        Me.qcboRun.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboRun.Editable = True
        Me.qcboRun.FormattingEnabled = True
        Me.qcboRun.GrowOnGotFocus = False
        Me.qcboRun.GrowToFit = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSControlGrowToFitSpecs.GrowToLeft
        Me.qcboRun.HasAssociateLabel = False
        Me.qcboRun.IsMasterFile = False
        Me.qcboRun.Items.AddRange(New Object() {resources.GetString("qcboRun.Items"), resources.GetString("qcboRun.Items1")})
        resources.ApplyResources(Me.qcboRun, "qcboRun")
        Me.qcboRun.Name = "qcboRun"
        '
        'lblSort
        '
        resources.ApplyResources(Me.lblSort, "lblSort")
        Me.lblSort.Name = "lblSort"
        '
        'lblYear
        '
        resources.ApplyResources(Me.lblYear, "lblYear")
        Me.lblYear.Name = "lblYear"
        '
        'qtxtCtrlGrp6
        '
        Me.qtxtCtrlGrp6.AllowNegativeNumbers = False
        Me.qtxtCtrlGrp6.AssociateLabel = Nothing
        Me.qtxtCtrlGrp6.AssociateLabelAutoSize = False
        Me.qtxtCtrlGrp6.AssociateLabelHighlightOnFocus = False
        Me.qtxtCtrlGrp6.AssociateLabelPadding = 0
        Me.qtxtCtrlGrp6.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtCtrlGrp6.AssociateLabelText = Nothing
        Me.qtxtCtrlGrp6.BackColor = System.Drawing.Color.White
        Me.qtxtCtrlGrp6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCtrlGrp6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCtrlGrp6.ChangeBackColorOnFocus = True
        Me.qtxtCtrlGrp6.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Ignore
        Me.qtxtCtrlGrp6.Editable = True
        Me.qtxtCtrlGrp6.EnforceLowerCase = False
        Me.qtxtCtrlGrp6.EnforceNormalCase = False
        Me.qtxtCtrlGrp6.EnforceUpperCase = True
        Me.qtxtCtrlGrp6.HasAssociateLabel = False
        resources.ApplyResources(Me.qtxtCtrlGrp6, "qtxtCtrlGrp6")
        Me.qtxtCtrlGrp6.MoneyPrecision = 2
        Me.qtxtCtrlGrp6.Name = "qtxtCtrlGrp6"
        Me.qtxtCtrlGrp6.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtCtrlGrp6.StripTabsFromClipboardText = True
        Me.qtxtCtrlGrp6.TabStop = False
        '
        'qtxtCtrlGrp7
        '
        Me.qtxtCtrlGrp7.AllowNegativeNumbers = False
        Me.qtxtCtrlGrp7.AssociateLabel = Nothing
        Me.qtxtCtrlGrp7.AssociateLabelAutoSize = False
        Me.qtxtCtrlGrp7.AssociateLabelHighlightOnFocus = False
        Me.qtxtCtrlGrp7.AssociateLabelPadding = 0
        Me.qtxtCtrlGrp7.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtCtrlGrp7.AssociateLabelText = Nothing
        Me.qtxtCtrlGrp7.BackColor = System.Drawing.Color.White
        Me.qtxtCtrlGrp7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCtrlGrp7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCtrlGrp7.ChangeBackColorOnFocus = True
        Me.qtxtCtrlGrp7.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Ignore
        Me.qtxtCtrlGrp7.Editable = True
        Me.qtxtCtrlGrp7.EnforceLowerCase = False
        Me.qtxtCtrlGrp7.EnforceNormalCase = False
        Me.qtxtCtrlGrp7.EnforceUpperCase = True
        Me.qtxtCtrlGrp7.HasAssociateLabel = False
        resources.ApplyResources(Me.qtxtCtrlGrp7, "qtxtCtrlGrp7")
        Me.qtxtCtrlGrp7.MoneyPrecision = 2
        Me.qtxtCtrlGrp7.Name = "qtxtCtrlGrp7"
        Me.qtxtCtrlGrp7.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtCtrlGrp7.StripTabsFromClipboardText = True
        Me.qtxtCtrlGrp7.TabStop = False
        '
        'qtxtCtrlGrp8
        '
        Me.qtxtCtrlGrp8.AllowNegativeNumbers = False
        Me.qtxtCtrlGrp8.AssociateLabel = Nothing
        Me.qtxtCtrlGrp8.AssociateLabelAutoSize = False
        Me.qtxtCtrlGrp8.AssociateLabelHighlightOnFocus = False
        Me.qtxtCtrlGrp8.AssociateLabelPadding = 0
        Me.qtxtCtrlGrp8.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtCtrlGrp8.AssociateLabelText = Nothing
        Me.qtxtCtrlGrp8.BackColor = System.Drawing.Color.White
        Me.qtxtCtrlGrp8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCtrlGrp8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCtrlGrp8.ChangeBackColorOnFocus = True
        Me.qtxtCtrlGrp8.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Ignore
        Me.qtxtCtrlGrp8.Editable = True
        Me.qtxtCtrlGrp8.EnforceLowerCase = False
        Me.qtxtCtrlGrp8.EnforceNormalCase = False
        Me.qtxtCtrlGrp8.EnforceUpperCase = True
        Me.qtxtCtrlGrp8.HasAssociateLabel = False
        resources.ApplyResources(Me.qtxtCtrlGrp8, "qtxtCtrlGrp8")
        Me.qtxtCtrlGrp8.MoneyPrecision = 2
        Me.qtxtCtrlGrp8.Name = "qtxtCtrlGrp8"
        Me.qtxtCtrlGrp8.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtCtrlGrp8.StripTabsFromClipboardText = True
        Me.qtxtCtrlGrp8.TabStop = False
        '
        'qbtnContractType
        '
        resources.ApplyResources(Me.qbtnContractType, "qbtnContractType")
        Me.qbtnContractType.Name = "qbtnContractType"
        Me.qbtnContractType.UseVisualStyleBackColor = True
        '
        'qtxtCtrlGrp9
        '
        Me.qtxtCtrlGrp9.AllowNegativeNumbers = False
        Me.qtxtCtrlGrp9.AssociateLabel = Nothing
        Me.qtxtCtrlGrp9.AssociateLabelAutoSize = False
        Me.qtxtCtrlGrp9.AssociateLabelHighlightOnFocus = False
        Me.qtxtCtrlGrp9.AssociateLabelPadding = 0
        Me.qtxtCtrlGrp9.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtCtrlGrp9.AssociateLabelText = Nothing
        Me.qtxtCtrlGrp9.BackColor = System.Drawing.Color.White
        Me.qtxtCtrlGrp9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCtrlGrp9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCtrlGrp9.ChangeBackColorOnFocus = True
        Me.qtxtCtrlGrp9.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Ignore
        Me.qtxtCtrlGrp9.Editable = True
        Me.qtxtCtrlGrp9.EnforceLowerCase = False
        Me.qtxtCtrlGrp9.EnforceNormalCase = False
        Me.qtxtCtrlGrp9.EnforceUpperCase = True
        Me.qtxtCtrlGrp9.HasAssociateLabel = False
        resources.ApplyResources(Me.qtxtCtrlGrp9, "qtxtCtrlGrp9")
        Me.qtxtCtrlGrp9.MoneyPrecision = 2
        Me.qtxtCtrlGrp9.Name = "qtxtCtrlGrp9"
        Me.qtxtCtrlGrp9.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtCtrlGrp9.StripTabsFromClipboardText = True
        Me.qtxtCtrlGrp9.TabStop = False
        '
        'qtxtCtrlGrp10
        '
        Me.qtxtCtrlGrp10.AllowNegativeNumbers = False
        Me.qtxtCtrlGrp10.AssociateLabel = Nothing
        Me.qtxtCtrlGrp10.AssociateLabelAutoSize = False
        Me.qtxtCtrlGrp10.AssociateLabelHighlightOnFocus = False
        Me.qtxtCtrlGrp10.AssociateLabelPadding = 0
        Me.qtxtCtrlGrp10.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtCtrlGrp10.AssociateLabelText = Nothing
        Me.qtxtCtrlGrp10.BackColor = System.Drawing.Color.White
        Me.qtxtCtrlGrp10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCtrlGrp10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCtrlGrp10.ChangeBackColorOnFocus = True
        Me.qtxtCtrlGrp10.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Ignore
        Me.qtxtCtrlGrp10.Editable = True
        Me.qtxtCtrlGrp10.EnforceLowerCase = False
        Me.qtxtCtrlGrp10.EnforceNormalCase = False
        Me.qtxtCtrlGrp10.EnforceUpperCase = True
        Me.qtxtCtrlGrp10.HasAssociateLabel = False
        resources.ApplyResources(Me.qtxtCtrlGrp10, "qtxtCtrlGrp10")
        Me.qtxtCtrlGrp10.MoneyPrecision = 2
        Me.qtxtCtrlGrp10.Name = "qtxtCtrlGrp10"
        Me.qtxtCtrlGrp10.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtCtrlGrp10.StripTabsFromClipboardText = True
        Me.qtxtCtrlGrp10.TabStop = False
        '
        'qtxtPayCode6
        '
        Me.qtxtPayCode6.AllowNegativeNumbers = False
        Me.qtxtPayCode6.AssociateLabel = Nothing
        Me.qtxtPayCode6.AssociateLabelAutoSize = False
        Me.qtxtPayCode6.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode6.AssociateLabelPadding = 0
        Me.qtxtPayCode6.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtPayCode6.AssociateLabelText = Nothing
        Me.qtxtPayCode6.BackColor = System.Drawing.Color.White
        Me.qtxtPayCode6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayCode6.ChangeBackColorOnFocus = True
        Me.qtxtPayCode6.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.AcceptsNumbersOnly
        Me.qtxtPayCode6.Editable = True
        Me.qtxtPayCode6.EnforceLowerCase = False
        Me.qtxtPayCode6.EnforceNormalCase = False
        Me.qtxtPayCode6.EnforceUpperCase = False
        Me.qtxtPayCode6.HasAssociateLabel = False
        resources.ApplyResources(Me.qtxtPayCode6, "qtxtPayCode6")
        Me.qtxtPayCode6.MoneyPrecision = 2
        Me.qtxtPayCode6.Name = "qtxtPayCode6"
        Me.qtxtPayCode6.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPayCode6.StripTabsFromClipboardText = True
        Me.qtxtPayCode6.TabStop = False
        '
        'qtxtPayCode7
        '
        Me.qtxtPayCode7.AllowNegativeNumbers = False
        Me.qtxtPayCode7.AssociateLabel = Nothing
        Me.qtxtPayCode7.AssociateLabelAutoSize = False
        Me.qtxtPayCode7.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode7.AssociateLabelPadding = 0
        Me.qtxtPayCode7.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtPayCode7.AssociateLabelText = Nothing
        Me.qtxtPayCode7.BackColor = System.Drawing.Color.White
        Me.qtxtPayCode7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayCode7.ChangeBackColorOnFocus = True
        Me.qtxtPayCode7.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.AcceptsNumbersOnly
        Me.qtxtPayCode7.Editable = True
        Me.qtxtPayCode7.EnforceLowerCase = False
        Me.qtxtPayCode7.EnforceNormalCase = False
        Me.qtxtPayCode7.EnforceUpperCase = False
        Me.qtxtPayCode7.HasAssociateLabel = False
        resources.ApplyResources(Me.qtxtPayCode7, "qtxtPayCode7")
        Me.qtxtPayCode7.MoneyPrecision = 2
        Me.qtxtPayCode7.Name = "qtxtPayCode7"
        Me.qtxtPayCode7.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPayCode7.StripTabsFromClipboardText = True
        Me.qtxtPayCode7.TabStop = False
        '
        'qtxtPayCode8
        '
        Me.qtxtPayCode8.AllowNegativeNumbers = False
        Me.qtxtPayCode8.AssociateLabel = Nothing
        Me.qtxtPayCode8.AssociateLabelAutoSize = False
        Me.qtxtPayCode8.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode8.AssociateLabelPadding = 0
        Me.qtxtPayCode8.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtPayCode8.AssociateLabelText = Nothing
        Me.qtxtPayCode8.BackColor = System.Drawing.Color.White
        Me.qtxtPayCode8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayCode8.ChangeBackColorOnFocus = True
        Me.qtxtPayCode8.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.AcceptsNumbersOnly
        Me.qtxtPayCode8.Editable = True
        Me.qtxtPayCode8.EnforceLowerCase = False
        Me.qtxtPayCode8.EnforceNormalCase = False
        Me.qtxtPayCode8.EnforceUpperCase = False
        Me.qtxtPayCode8.HasAssociateLabel = False
        resources.ApplyResources(Me.qtxtPayCode8, "qtxtPayCode8")
        Me.qtxtPayCode8.MoneyPrecision = 2
        Me.qtxtPayCode8.Name = "qtxtPayCode8"
        Me.qtxtPayCode8.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPayCode8.StripTabsFromClipboardText = True
        Me.qtxtPayCode8.TabStop = False
        '
        'qtxtPayCode9
        '
        Me.qtxtPayCode9.AllowNegativeNumbers = False
        Me.qtxtPayCode9.AssociateLabel = Nothing
        Me.qtxtPayCode9.AssociateLabelAutoSize = False
        Me.qtxtPayCode9.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode9.AssociateLabelPadding = 0
        Me.qtxtPayCode9.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtPayCode9.AssociateLabelText = Nothing
        Me.qtxtPayCode9.BackColor = System.Drawing.Color.White
        Me.qtxtPayCode9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayCode9.ChangeBackColorOnFocus = True
        Me.qtxtPayCode9.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.AcceptsNumbersOnly
        Me.qtxtPayCode9.Editable = True
        Me.qtxtPayCode9.EnforceLowerCase = False
        Me.qtxtPayCode9.EnforceNormalCase = False
        Me.qtxtPayCode9.EnforceUpperCase = False
        Me.qtxtPayCode9.HasAssociateLabel = False
        resources.ApplyResources(Me.qtxtPayCode9, "qtxtPayCode9")
        Me.qtxtPayCode9.MoneyPrecision = 2
        Me.qtxtPayCode9.Name = "qtxtPayCode9"
        Me.qtxtPayCode9.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPayCode9.StripTabsFromClipboardText = True
        Me.qtxtPayCode9.TabStop = False
        '
        'qtxtPayCode10
        '
        Me.qtxtPayCode10.AllowNegativeNumbers = False
        Me.qtxtPayCode10.AssociateLabel = Nothing
        Me.qtxtPayCode10.AssociateLabelAutoSize = False
        Me.qtxtPayCode10.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode10.AssociateLabelPadding = 0
        Me.qtxtPayCode10.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtPayCode10.AssociateLabelText = Nothing
        Me.qtxtPayCode10.BackColor = System.Drawing.Color.White
        Me.qtxtPayCode10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayCode10.ChangeBackColorOnFocus = True
        Me.qtxtPayCode10.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.AcceptsNumbersOnly
        Me.qtxtPayCode10.Editable = True
        Me.qtxtPayCode10.EnforceLowerCase = False
        Me.qtxtPayCode10.EnforceNormalCase = False
        Me.qtxtPayCode10.EnforceUpperCase = False
        Me.qtxtPayCode10.HasAssociateLabel = False
        resources.ApplyResources(Me.qtxtPayCode10, "qtxtPayCode10")
        Me.qtxtPayCode10.MoneyPrecision = 2
        Me.qtxtPayCode10.Name = "qtxtPayCode10"
        Me.qtxtPayCode10.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPayCode10.StripTabsFromClipboardText = True
        Me.qtxtPayCode10.TabStop = False
        '
        'qlblPayCode
        '
        resources.ApplyResources(Me.qlblPayCode, "qlblPayCode")
        Me.qlblPayCode.BorderColor = System.Drawing.Color.Blue
        Me.qlblPayCode.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblPayCode.BorderWidth = 1.3!
        Me.qlblPayCode.Name = "qlblPayCode"
        Me.qlblPayCode.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblPayCode.WillDrawBorder = True
        '
        'qtxtPayCode1
        '
        Me.qtxtPayCode1.AllowNegativeNumbers = False
        Me.qtxtPayCode1.AssociateLabel = Nothing
        Me.qtxtPayCode1.AssociateLabelAutoSize = False
        Me.qtxtPayCode1.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode1.AssociateLabelPadding = 0
        Me.qtxtPayCode1.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtPayCode1.AssociateLabelText = Nothing
        Me.qtxtPayCode1.BackColor = System.Drawing.Color.White
        Me.qtxtPayCode1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayCode1.ChangeBackColorOnFocus = True
        Me.qtxtPayCode1.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.AcceptsNumbersOnly
        Me.qtxtPayCode1.Editable = True
        Me.qtxtPayCode1.EnforceLowerCase = False
        Me.qtxtPayCode1.EnforceNormalCase = False
        Me.qtxtPayCode1.EnforceUpperCase = False
        Me.qtxtPayCode1.HasAssociateLabel = False
        resources.ApplyResources(Me.qtxtPayCode1, "qtxtPayCode1")
        Me.qtxtPayCode1.MoneyPrecision = 2
        Me.qtxtPayCode1.Name = "qtxtPayCode1"
        Me.qtxtPayCode1.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPayCode1.StripTabsFromClipboardText = True
        Me.qtxtPayCode1.TabStop = False
        '
        'qtxtPayCode2
        '
        Me.qtxtPayCode2.AllowNegativeNumbers = False
        Me.qtxtPayCode2.AssociateLabel = Nothing
        Me.qtxtPayCode2.AssociateLabelAutoSize = False
        Me.qtxtPayCode2.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode2.AssociateLabelPadding = 0
        Me.qtxtPayCode2.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtPayCode2.AssociateLabelText = Nothing
        Me.qtxtPayCode2.BackColor = System.Drawing.Color.White
        Me.qtxtPayCode2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayCode2.ChangeBackColorOnFocus = True
        Me.qtxtPayCode2.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.AcceptsNumbersOnly
        Me.qtxtPayCode2.Editable = True
        Me.qtxtPayCode2.EnforceLowerCase = False
        Me.qtxtPayCode2.EnforceNormalCase = False
        Me.qtxtPayCode2.EnforceUpperCase = False
        Me.qtxtPayCode2.HasAssociateLabel = False
        resources.ApplyResources(Me.qtxtPayCode2, "qtxtPayCode2")
        Me.qtxtPayCode2.MoneyPrecision = 2
        Me.qtxtPayCode2.Name = "qtxtPayCode2"
        Me.qtxtPayCode2.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPayCode2.StripTabsFromClipboardText = True
        Me.qtxtPayCode2.TabStop = False
        '
        'qbttnPayCode
        '
        resources.ApplyResources(Me.qbttnPayCode, "qbttnPayCode")
        Me.qbttnPayCode.Name = "qbttnPayCode"
        Me.qbttnPayCode.UseVisualStyleBackColor = True
        '
        'qbttnControlGroup
        '
        resources.ApplyResources(Me.qbttnControlGroup, "qbttnControlGroup")
        Me.qbttnControlGroup.Name = "qbttnControlGroup"
        Me.qbttnControlGroup.UseVisualStyleBackColor = True
        '
        'qtxtCtrlGrp1
        '
        Me.qtxtCtrlGrp1.AllowNegativeNumbers = False
        Me.qtxtCtrlGrp1.AssociateLabel = Nothing
        Me.qtxtCtrlGrp1.AssociateLabelAutoSize = False
        Me.qtxtCtrlGrp1.AssociateLabelHighlightOnFocus = False
        Me.qtxtCtrlGrp1.AssociateLabelPadding = 0
        Me.qtxtCtrlGrp1.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtCtrlGrp1.AssociateLabelText = Nothing
        Me.qtxtCtrlGrp1.BackColor = System.Drawing.Color.White
        Me.qtxtCtrlGrp1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCtrlGrp1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCtrlGrp1.ChangeBackColorOnFocus = True
        Me.qtxtCtrlGrp1.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Ignore
        Me.qtxtCtrlGrp1.Editable = True
        Me.qtxtCtrlGrp1.EnforceLowerCase = False
        Me.qtxtCtrlGrp1.EnforceNormalCase = False
        Me.qtxtCtrlGrp1.EnforceUpperCase = True
        Me.qtxtCtrlGrp1.HasAssociateLabel = False
        resources.ApplyResources(Me.qtxtCtrlGrp1, "qtxtCtrlGrp1")
        Me.qtxtCtrlGrp1.MoneyPrecision = 2
        Me.qtxtCtrlGrp1.Name = "qtxtCtrlGrp1"
        Me.qtxtCtrlGrp1.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtCtrlGrp1.StripTabsFromClipboardText = True
        Me.qtxtCtrlGrp1.TabStop = False
        '
        'qtxtPayCode3
        '
        Me.qtxtPayCode3.AllowNegativeNumbers = False
        Me.qtxtPayCode3.AssociateLabel = Nothing
        Me.qtxtPayCode3.AssociateLabelAutoSize = False
        Me.qtxtPayCode3.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode3.AssociateLabelPadding = 0
        Me.qtxtPayCode3.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtPayCode3.AssociateLabelText = Nothing
        Me.qtxtPayCode3.BackColor = System.Drawing.Color.White
        Me.qtxtPayCode3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayCode3.ChangeBackColorOnFocus = True
        Me.qtxtPayCode3.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.AcceptsNumbersOnly
        Me.qtxtPayCode3.Editable = True
        Me.qtxtPayCode3.EnforceLowerCase = False
        Me.qtxtPayCode3.EnforceNormalCase = False
        Me.qtxtPayCode3.EnforceUpperCase = False
        Me.qtxtPayCode3.HasAssociateLabel = False
        resources.ApplyResources(Me.qtxtPayCode3, "qtxtPayCode3")
        Me.qtxtPayCode3.MoneyPrecision = 2
        Me.qtxtPayCode3.Name = "qtxtPayCode3"
        Me.qtxtPayCode3.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPayCode3.StripTabsFromClipboardText = True
        Me.qtxtPayCode3.TabStop = False
        '
        'qtxtPayCode4
        '
        Me.qtxtPayCode4.AllowNegativeNumbers = False
        Me.qtxtPayCode4.AssociateLabel = Nothing
        Me.qtxtPayCode4.AssociateLabelAutoSize = False
        Me.qtxtPayCode4.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode4.AssociateLabelPadding = 0
        Me.qtxtPayCode4.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtPayCode4.AssociateLabelText = Nothing
        Me.qtxtPayCode4.BackColor = System.Drawing.Color.White
        Me.qtxtPayCode4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayCode4.ChangeBackColorOnFocus = True
        Me.qtxtPayCode4.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.AcceptsNumbersOnly
        Me.qtxtPayCode4.Editable = True
        Me.qtxtPayCode4.EnforceLowerCase = False
        Me.qtxtPayCode4.EnforceNormalCase = False
        Me.qtxtPayCode4.EnforceUpperCase = False
        Me.qtxtPayCode4.HasAssociateLabel = False
        resources.ApplyResources(Me.qtxtPayCode4, "qtxtPayCode4")
        Me.qtxtPayCode4.MoneyPrecision = 2
        Me.qtxtPayCode4.Name = "qtxtPayCode4"
        Me.qtxtPayCode4.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPayCode4.StripTabsFromClipboardText = True
        Me.qtxtPayCode4.TabStop = False
        '
        'qtxtPayCode5
        '
        Me.qtxtPayCode5.AllowNegativeNumbers = False
        Me.qtxtPayCode5.AssociateLabel = Nothing
        Me.qtxtPayCode5.AssociateLabelAutoSize = False
        Me.qtxtPayCode5.AssociateLabelHighlightOnFocus = False
        Me.qtxtPayCode5.AssociateLabelPadding = 0
        Me.qtxtPayCode5.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtPayCode5.AssociateLabelText = Nothing
        Me.qtxtPayCode5.BackColor = System.Drawing.Color.White
        Me.qtxtPayCode5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPayCode5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPayCode5.ChangeBackColorOnFocus = True
        Me.qtxtPayCode5.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.AcceptsNumbersOnly
        Me.qtxtPayCode5.Editable = True
        Me.qtxtPayCode5.EnforceLowerCase = False
        Me.qtxtPayCode5.EnforceNormalCase = False
        Me.qtxtPayCode5.EnforceUpperCase = False
        Me.qtxtPayCode5.HasAssociateLabel = False
        resources.ApplyResources(Me.qtxtPayCode5, "qtxtPayCode5")
        Me.qtxtPayCode5.MoneyPrecision = 2
        Me.qtxtPayCode5.Name = "qtxtPayCode5"
        Me.qtxtPayCode5.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtPayCode5.StripTabsFromClipboardText = True
        Me.qtxtPayCode5.TabStop = False
        '
        'qlblCtrlGrp
        '
        resources.ApplyResources(Me.qlblCtrlGrp, "qlblCtrlGrp")
        Me.qlblCtrlGrp.BorderColor = System.Drawing.Color.Blue
        Me.qlblCtrlGrp.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblCtrlGrp.BorderWidth = 1.3!
        Me.qlblCtrlGrp.Name = "qlblCtrlGrp"
        Me.qlblCtrlGrp.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblCtrlGrp.WillDrawBorder = True
        '
        'mskSSN5
        '
        resources.ApplyResources(Me.mskSSN5, "mskSSN5")
        Me.mskSSN5.Name = "mskSSN5"
        Me.mskSSN5.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qtxtCtrlGrp2
        '
        Me.qtxtCtrlGrp2.AllowNegativeNumbers = False
        Me.qtxtCtrlGrp2.AssociateLabel = Nothing
        Me.qtxtCtrlGrp2.AssociateLabelAutoSize = False
        Me.qtxtCtrlGrp2.AssociateLabelHighlightOnFocus = False
        Me.qtxtCtrlGrp2.AssociateLabelPadding = 0
        Me.qtxtCtrlGrp2.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtCtrlGrp2.AssociateLabelText = Nothing
        Me.qtxtCtrlGrp2.BackColor = System.Drawing.Color.White
        Me.qtxtCtrlGrp2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCtrlGrp2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCtrlGrp2.ChangeBackColorOnFocus = True
        Me.qtxtCtrlGrp2.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Ignore
        Me.qtxtCtrlGrp2.Editable = True
        Me.qtxtCtrlGrp2.EnforceLowerCase = False
        Me.qtxtCtrlGrp2.EnforceNormalCase = False
        Me.qtxtCtrlGrp2.EnforceUpperCase = True
        Me.qtxtCtrlGrp2.HasAssociateLabel = False
        resources.ApplyResources(Me.qtxtCtrlGrp2, "qtxtCtrlGrp2")
        Me.qtxtCtrlGrp2.MoneyPrecision = 2
        Me.qtxtCtrlGrp2.Name = "qtxtCtrlGrp2"
        Me.qtxtCtrlGrp2.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtCtrlGrp2.StripTabsFromClipboardText = True
        Me.qtxtCtrlGrp2.TabStop = False
        '
        'qtxtCtrlGrp3
        '
        Me.qtxtCtrlGrp3.AllowNegativeNumbers = False
        Me.qtxtCtrlGrp3.AssociateLabel = Nothing
        Me.qtxtCtrlGrp3.AssociateLabelAutoSize = False
        Me.qtxtCtrlGrp3.AssociateLabelHighlightOnFocus = False
        Me.qtxtCtrlGrp3.AssociateLabelPadding = 0
        Me.qtxtCtrlGrp3.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtCtrlGrp3.AssociateLabelText = Nothing
        Me.qtxtCtrlGrp3.BackColor = System.Drawing.Color.White
        Me.qtxtCtrlGrp3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCtrlGrp3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCtrlGrp3.ChangeBackColorOnFocus = True
        Me.qtxtCtrlGrp3.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Ignore
        Me.qtxtCtrlGrp3.Editable = True
        Me.qtxtCtrlGrp3.EnforceLowerCase = False
        Me.qtxtCtrlGrp3.EnforceNormalCase = False
        Me.qtxtCtrlGrp3.EnforceUpperCase = True
        Me.qtxtCtrlGrp3.HasAssociateLabel = False
        resources.ApplyResources(Me.qtxtCtrlGrp3, "qtxtCtrlGrp3")
        Me.qtxtCtrlGrp3.MoneyPrecision = 2
        Me.qtxtCtrlGrp3.Name = "qtxtCtrlGrp3"
        Me.qtxtCtrlGrp3.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtCtrlGrp3.StripTabsFromClipboardText = True
        Me.qtxtCtrlGrp3.TabStop = False
        '
        'qtxtCtrlGrp4
        '
        Me.qtxtCtrlGrp4.AllowNegativeNumbers = False
        Me.qtxtCtrlGrp4.AssociateLabel = Nothing
        Me.qtxtCtrlGrp4.AssociateLabelAutoSize = False
        Me.qtxtCtrlGrp4.AssociateLabelHighlightOnFocus = False
        Me.qtxtCtrlGrp4.AssociateLabelPadding = 0
        Me.qtxtCtrlGrp4.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtCtrlGrp4.AssociateLabelText = Nothing
        Me.qtxtCtrlGrp4.BackColor = System.Drawing.Color.White
        Me.qtxtCtrlGrp4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCtrlGrp4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCtrlGrp4.ChangeBackColorOnFocus = True
        Me.qtxtCtrlGrp4.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Ignore
        Me.qtxtCtrlGrp4.Editable = True
        Me.qtxtCtrlGrp4.EnforceLowerCase = False
        Me.qtxtCtrlGrp4.EnforceNormalCase = False
        Me.qtxtCtrlGrp4.EnforceUpperCase = True
        Me.qtxtCtrlGrp4.HasAssociateLabel = False
        resources.ApplyResources(Me.qtxtCtrlGrp4, "qtxtCtrlGrp4")
        Me.qtxtCtrlGrp4.MoneyPrecision = 2
        Me.qtxtCtrlGrp4.Name = "qtxtCtrlGrp4"
        Me.qtxtCtrlGrp4.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtCtrlGrp4.StripTabsFromClipboardText = True
        Me.qtxtCtrlGrp4.TabStop = False
        '
        'mskSSN4
        '
        resources.ApplyResources(Me.mskSSN4, "mskSSN4")
        Me.mskSSN4.Name = "mskSSN4"
        Me.mskSSN4.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qtxtCtrlGrp5
        '
        Me.qtxtCtrlGrp5.AllowNegativeNumbers = False
        Me.qtxtCtrlGrp5.AssociateLabel = Nothing
        Me.qtxtCtrlGrp5.AssociateLabelAutoSize = False
        Me.qtxtCtrlGrp5.AssociateLabelHighlightOnFocus = False
        Me.qtxtCtrlGrp5.AssociateLabelPadding = 0
        Me.qtxtCtrlGrp5.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtCtrlGrp5.AssociateLabelText = Nothing
        Me.qtxtCtrlGrp5.BackColor = System.Drawing.Color.White
        Me.qtxtCtrlGrp5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtCtrlGrp5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtCtrlGrp5.ChangeBackColorOnFocus = True
        Me.qtxtCtrlGrp5.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Ignore
        Me.qtxtCtrlGrp5.Editable = True
        Me.qtxtCtrlGrp5.EnforceLowerCase = False
        Me.qtxtCtrlGrp5.EnforceNormalCase = False
        Me.qtxtCtrlGrp5.EnforceUpperCase = True
        Me.qtxtCtrlGrp5.HasAssociateLabel = False
        resources.ApplyResources(Me.qtxtCtrlGrp5, "qtxtCtrlGrp5")
        Me.qtxtCtrlGrp5.MoneyPrecision = 2
        Me.qtxtCtrlGrp5.Name = "qtxtCtrlGrp5"
        Me.qtxtCtrlGrp5.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtCtrlGrp5.StripTabsFromClipboardText = True
        Me.qtxtCtrlGrp5.TabStop = False
        '
        'mskSSN3
        '
        resources.ApplyResources(Me.mskSSN3, "mskSSN3")
        Me.mskSSN3.Name = "mskSSN3"
        Me.mskSSN3.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN2
        '
        resources.ApplyResources(Me.mskSSN2, "mskSSN2")
        Me.mskSSN2.Name = "mskSSN2"
        Me.mskSSN2.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'mskSSN1
        '
        resources.ApplyResources(Me.mskSSN1, "mskSSN1")
        Me.mskSSN1.Name = "mskSSN1"
        Me.mskSSN1.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'qtxtContType10
        '
        Me.qtxtContType10.AllowNegativeNumbers = False
        Me.qtxtContType10.AssociateLabel = Nothing
        Me.qtxtContType10.AssociateLabelAutoSize = False
        Me.qtxtContType10.AssociateLabelHighlightOnFocus = False
        Me.qtxtContType10.AssociateLabelPadding = 0
        Me.qtxtContType10.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtContType10.AssociateLabelText = Nothing
        Me.qtxtContType10.BackColor = System.Drawing.Color.White
        Me.qtxtContType10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtContType10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtContType10.ChangeBackColorOnFocus = True
        Me.qtxtContType10.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Ignore
        Me.qtxtContType10.Editable = True
        Me.qtxtContType10.EnforceLowerCase = False
        Me.qtxtContType10.EnforceNormalCase = False
        Me.qtxtContType10.EnforceUpperCase = False
        Me.qtxtContType10.HasAssociateLabel = False
        resources.ApplyResources(Me.qtxtContType10, "qtxtContType10")
        Me.qtxtContType10.MoneyPrecision = 2
        Me.qtxtContType10.Name = "qtxtContType10"
        Me.qtxtContType10.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtContType10.StripTabsFromClipboardText = True
        Me.qtxtContType10.TabStop = False
        '
        'qtxtContType9
        '
        Me.qtxtContType9.AllowNegativeNumbers = False
        Me.qtxtContType9.AssociateLabel = Nothing
        Me.qtxtContType9.AssociateLabelAutoSize = False
        Me.qtxtContType9.AssociateLabelHighlightOnFocus = False
        Me.qtxtContType9.AssociateLabelPadding = 0
        Me.qtxtContType9.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtContType9.AssociateLabelText = Nothing
        Me.qtxtContType9.BackColor = System.Drawing.Color.White
        Me.qtxtContType9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtContType9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtContType9.ChangeBackColorOnFocus = True
        Me.qtxtContType9.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Ignore
        Me.qtxtContType9.Editable = True
        Me.qtxtContType9.EnforceLowerCase = False
        Me.qtxtContType9.EnforceNormalCase = False
        Me.qtxtContType9.EnforceUpperCase = False
        Me.qtxtContType9.HasAssociateLabel = False
        resources.ApplyResources(Me.qtxtContType9, "qtxtContType9")
        Me.qtxtContType9.MoneyPrecision = 2
        Me.qtxtContType9.Name = "qtxtContType9"
        Me.qtxtContType9.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtContType9.StripTabsFromClipboardText = True
        Me.qtxtContType9.TabStop = False
        '
        'qtxtContType8
        '
        Me.qtxtContType8.AllowNegativeNumbers = False
        Me.qtxtContType8.AssociateLabel = Nothing
        Me.qtxtContType8.AssociateLabelAutoSize = False
        Me.qtxtContType8.AssociateLabelHighlightOnFocus = False
        Me.qtxtContType8.AssociateLabelPadding = 0
        Me.qtxtContType8.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtContType8.AssociateLabelText = Nothing
        Me.qtxtContType8.BackColor = System.Drawing.Color.White
        Me.qtxtContType8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtContType8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtContType8.ChangeBackColorOnFocus = True
        Me.qtxtContType8.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Ignore
        Me.qtxtContType8.Editable = True
        Me.qtxtContType8.EnforceLowerCase = False
        Me.qtxtContType8.EnforceNormalCase = False
        Me.qtxtContType8.EnforceUpperCase = False
        Me.qtxtContType8.HasAssociateLabel = False
        resources.ApplyResources(Me.qtxtContType8, "qtxtContType8")
        Me.qtxtContType8.MoneyPrecision = 2
        Me.qtxtContType8.Name = "qtxtContType8"
        Me.qtxtContType8.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtContType8.StripTabsFromClipboardText = True
        Me.qtxtContType8.TabStop = False
        '
        'qtxtContType7
        '
        Me.qtxtContType7.AllowNegativeNumbers = False
        Me.qtxtContType7.AssociateLabel = Nothing
        Me.qtxtContType7.AssociateLabelAutoSize = False
        Me.qtxtContType7.AssociateLabelHighlightOnFocus = False
        Me.qtxtContType7.AssociateLabelPadding = 0
        Me.qtxtContType7.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtContType7.AssociateLabelText = Nothing
        Me.qtxtContType7.BackColor = System.Drawing.Color.White
        Me.qtxtContType7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtContType7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtContType7.ChangeBackColorOnFocus = True
        Me.qtxtContType7.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Ignore
        Me.qtxtContType7.Editable = True
        Me.qtxtContType7.EnforceLowerCase = False
        Me.qtxtContType7.EnforceNormalCase = False
        Me.qtxtContType7.EnforceUpperCase = False
        Me.qtxtContType7.HasAssociateLabel = False
        resources.ApplyResources(Me.qtxtContType7, "qtxtContType7")
        Me.qtxtContType7.MoneyPrecision = 2
        Me.qtxtContType7.Name = "qtxtContType7"
        Me.qtxtContType7.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtContType7.StripTabsFromClipboardText = True
        Me.qtxtContType7.TabStop = False
        '
        'qtxtContType6
        '
        Me.qtxtContType6.AllowNegativeNumbers = False
        Me.qtxtContType6.AssociateLabel = Nothing
        Me.qtxtContType6.AssociateLabelAutoSize = False
        Me.qtxtContType6.AssociateLabelHighlightOnFocus = False
        Me.qtxtContType6.AssociateLabelPadding = 0
        Me.qtxtContType6.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtContType6.AssociateLabelText = Nothing
        Me.qtxtContType6.BackColor = System.Drawing.Color.White
        Me.qtxtContType6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtContType6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtContType6.ChangeBackColorOnFocus = True
        Me.qtxtContType6.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Ignore
        Me.qtxtContType6.Editable = True
        Me.qtxtContType6.EnforceLowerCase = False
        Me.qtxtContType6.EnforceNormalCase = False
        Me.qtxtContType6.EnforceUpperCase = False
        Me.qtxtContType6.HasAssociateLabel = False
        resources.ApplyResources(Me.qtxtContType6, "qtxtContType6")
        Me.qtxtContType6.MoneyPrecision = 2
        Me.qtxtContType6.Name = "qtxtContType6"
        Me.qtxtContType6.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtContType6.StripTabsFromClipboardText = True
        Me.qtxtContType6.TabStop = False
        '
        'qtxtContType5
        '
        Me.qtxtContType5.AllowNegativeNumbers = False
        Me.qtxtContType5.AssociateLabel = Nothing
        Me.qtxtContType5.AssociateLabelAutoSize = False
        Me.qtxtContType5.AssociateLabelHighlightOnFocus = False
        Me.qtxtContType5.AssociateLabelPadding = 0
        Me.qtxtContType5.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtContType5.AssociateLabelText = Nothing
        Me.qtxtContType5.BackColor = System.Drawing.Color.White
        Me.qtxtContType5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtContType5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtContType5.ChangeBackColorOnFocus = True
        Me.qtxtContType5.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Ignore
        Me.qtxtContType5.Editable = True
        Me.qtxtContType5.EnforceLowerCase = False
        Me.qtxtContType5.EnforceNormalCase = False
        Me.qtxtContType5.EnforceUpperCase = False
        Me.qtxtContType5.HasAssociateLabel = False
        resources.ApplyResources(Me.qtxtContType5, "qtxtContType5")
        Me.qtxtContType5.MoneyPrecision = 2
        Me.qtxtContType5.Name = "qtxtContType5"
        Me.qtxtContType5.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtContType5.StripTabsFromClipboardText = True
        Me.qtxtContType5.TabStop = False
        '
        'qtxtContType4
        '
        Me.qtxtContType4.AllowNegativeNumbers = False
        Me.qtxtContType4.AssociateLabel = Nothing
        Me.qtxtContType4.AssociateLabelAutoSize = False
        Me.qtxtContType4.AssociateLabelHighlightOnFocus = False
        Me.qtxtContType4.AssociateLabelPadding = 0
        Me.qtxtContType4.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtContType4.AssociateLabelText = Nothing
        Me.qtxtContType4.BackColor = System.Drawing.Color.White
        Me.qtxtContType4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtContType4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtContType4.ChangeBackColorOnFocus = True
        Me.qtxtContType4.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Ignore
        Me.qtxtContType4.Editable = True
        Me.qtxtContType4.EnforceLowerCase = False
        Me.qtxtContType4.EnforceNormalCase = False
        Me.qtxtContType4.EnforceUpperCase = False
        Me.qtxtContType4.HasAssociateLabel = False
        resources.ApplyResources(Me.qtxtContType4, "qtxtContType4")
        Me.qtxtContType4.MoneyPrecision = 2
        Me.qtxtContType4.Name = "qtxtContType4"
        Me.qtxtContType4.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtContType4.StripTabsFromClipboardText = True
        Me.qtxtContType4.TabStop = False
        '
        'qtxtContType3
        '
        Me.qtxtContType3.AllowNegativeNumbers = False
        Me.qtxtContType3.AssociateLabel = Nothing
        Me.qtxtContType3.AssociateLabelAutoSize = False
        Me.qtxtContType3.AssociateLabelHighlightOnFocus = False
        Me.qtxtContType3.AssociateLabelPadding = 0
        Me.qtxtContType3.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtContType3.AssociateLabelText = Nothing
        Me.qtxtContType3.BackColor = System.Drawing.Color.White
        Me.qtxtContType3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtContType3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtContType3.ChangeBackColorOnFocus = True
        Me.qtxtContType3.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Ignore
        Me.qtxtContType3.Editable = True
        Me.qtxtContType3.EnforceLowerCase = False
        Me.qtxtContType3.EnforceNormalCase = False
        Me.qtxtContType3.EnforceUpperCase = False
        Me.qtxtContType3.HasAssociateLabel = False
        resources.ApplyResources(Me.qtxtContType3, "qtxtContType3")
        Me.qtxtContType3.MoneyPrecision = 2
        Me.qtxtContType3.Name = "qtxtContType3"
        Me.qtxtContType3.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtContType3.StripTabsFromClipboardText = True
        Me.qtxtContType3.TabStop = False
        '
        'qtxtContType2
        '
        Me.qtxtContType2.AllowNegativeNumbers = False
        Me.qtxtContType2.AssociateLabel = Nothing
        Me.qtxtContType2.AssociateLabelAutoSize = False
        Me.qtxtContType2.AssociateLabelHighlightOnFocus = False
        Me.qtxtContType2.AssociateLabelPadding = 0
        Me.qtxtContType2.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtContType2.AssociateLabelText = Nothing
        Me.qtxtContType2.BackColor = System.Drawing.Color.White
        Me.qtxtContType2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtContType2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtContType2.ChangeBackColorOnFocus = True
        Me.qtxtContType2.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Ignore
        Me.qtxtContType2.Editable = True
        Me.qtxtContType2.EnforceLowerCase = False
        Me.qtxtContType2.EnforceNormalCase = False
        Me.qtxtContType2.EnforceUpperCase = False
        Me.qtxtContType2.HasAssociateLabel = False
        resources.ApplyResources(Me.qtxtContType2, "qtxtContType2")
        Me.qtxtContType2.MoneyPrecision = 2
        Me.qtxtContType2.Name = "qtxtContType2"
        Me.qtxtContType2.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtContType2.StripTabsFromClipboardText = True
        Me.qtxtContType2.TabStop = False
        '
        'qtxtContType1
        '
        Me.qtxtContType1.AllowNegativeNumbers = False
        Me.qtxtContType1.AssociateLabel = Nothing
        Me.qtxtContType1.AssociateLabelAutoSize = False
        Me.qtxtContType1.AssociateLabelHighlightOnFocus = False
        Me.qtxtContType1.AssociateLabelPadding = 0
        Me.qtxtContType1.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtContType1.AssociateLabelText = Nothing
        Me.qtxtContType1.BackColor = System.Drawing.Color.White
        Me.qtxtContType1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtContType1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtContType1.ChangeBackColorOnFocus = True
        Me.qtxtContType1.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Ignore
        Me.qtxtContType1.Editable = True
        Me.qtxtContType1.EnforceLowerCase = False
        Me.qtxtContType1.EnforceNormalCase = False
        Me.qtxtContType1.EnforceUpperCase = False
        Me.qtxtContType1.HasAssociateLabel = False
        resources.ApplyResources(Me.qtxtContType1, "qtxtContType1")
        Me.qtxtContType1.MoneyPrecision = 2
        Me.qtxtContType1.Name = "qtxtContType1"
        Me.qtxtContType1.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtContType1.StripTabsFromClipboardText = True
        Me.qtxtContType1.TabStop = False
        '
        'lblSSN
        '
        resources.ApplyResources(Me.lblSSN, "lblSSN")
        Me.lblSSN.Name = "lblSSN"
        '
        'lblContType
        '
        resources.ApplyResources(Me.lblContType, "lblContType")
        Me.lblContType.Name = "lblContType"
        '
        'qtxtReportTitle
        '
        Me.qtxtReportTitle.AllowNegativeNumbers = False
        Me.qtxtReportTitle.AssociateLabel = Nothing
        Me.qtxtReportTitle.AssociateLabelAutoSize = False
        Me.qtxtReportTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtReportTitle.AssociateLabelPadding = 0
        Me.qtxtReportTitle.AssociateLabelPosition = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSCaptionlabelPosition.Left
        Me.qtxtReportTitle.AssociateLabelText = Nothing
        Me.qtxtReportTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtReportTitle.ChangeBackColorOnFocus = True
        Me.qtxtReportTitle.ContentSpec = QSSSystem.ConstantsAndStructures.QSSEnumerations.QSSTextSpec.Ignore
        Me.qtxtReportTitle.Editable = True
        Me.qtxtReportTitle.EnforceLowerCase = False
        Me.qtxtReportTitle.EnforceNormalCase = False
        Me.qtxtReportTitle.EnforceUpperCase = False
        Me.qtxtReportTitle.HasAssociateLabel = False
        resources.ApplyResources(Me.qtxtReportTitle, "qtxtReportTitle")
        Me.qtxtReportTitle.MoneyPrecision = 2
        Me.qtxtReportTitle.Name = "qtxtReportTitle"
        Me.qtxtReportTitle.StripTabsAndNewlinesFromClipboardText = False
        Me.qtxtReportTitle.StripTabsFromClipboardText = True
        '
        'lblReportTitle
        '
        resources.ApplyResources(Me.lblReportTitle, "lblReportTitle")
        Me.lblReportTitle.Name = "lblReportTitle"
        '
        'ucPCN900EG
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qtxtYear)
        Me.Controls.Add(Me.qcboRun)
        Me.Controls.Add(Me.qtxtReportTitle)
        Me.Controls.Add(Me.lblSort)
        Me.Controls.Add(Me.lblReportTitle)
        Me.Controls.Add(Me.lblYear)
        Me.Controls.Add(Me.lblContType)
        Me.Controls.Add(Me.qtxtCtrlGrp6)
        Me.Controls.Add(Me.lblSSN)
        Me.Controls.Add(Me.qtxtCtrlGrp7)
        Me.Controls.Add(Me.qtxtContType1)
        Me.Controls.Add(Me.qtxtCtrlGrp8)
        Me.Controls.Add(Me.qtxtContType2)
        Me.Controls.Add(Me.qbtnContractType)
        Me.Controls.Add(Me.qtxtContType3)
        Me.Controls.Add(Me.qtxtCtrlGrp9)
        Me.Controls.Add(Me.qtxtContType4)
        Me.Controls.Add(Me.qtxtCtrlGrp10)
        Me.Controls.Add(Me.qtxtContType5)
        Me.Controls.Add(Me.qtxtPayCode6)
        Me.Controls.Add(Me.qtxtContType6)
        Me.Controls.Add(Me.qtxtPayCode7)
        Me.Controls.Add(Me.qtxtContType7)
        Me.Controls.Add(Me.qtxtPayCode8)
        Me.Controls.Add(Me.qtxtContType8)
        Me.Controls.Add(Me.qtxtPayCode9)
        Me.Controls.Add(Me.qtxtContType9)
        Me.Controls.Add(Me.qtxtPayCode10)
        Me.Controls.Add(Me.qtxtContType10)
        Me.Controls.Add(Me.qlblPayCode)
        Me.Controls.Add(Me.mskSSN1)
        Me.Controls.Add(Me.qtxtPayCode1)
        Me.Controls.Add(Me.mskSSN2)
        Me.Controls.Add(Me.qtxtPayCode2)
        Me.Controls.Add(Me.mskSSN3)
        Me.Controls.Add(Me.qbttnPayCode)
        Me.Controls.Add(Me.qtxtCtrlGrp5)
        Me.Controls.Add(Me.qbttnControlGroup)
        Me.Controls.Add(Me.mskSSN4)
        Me.Controls.Add(Me.qtxtCtrlGrp1)
        Me.Controls.Add(Me.qtxtCtrlGrp4)
        Me.Controls.Add(Me.qtxtPayCode3)
        Me.Controls.Add(Me.qtxtCtrlGrp3)
        Me.Controls.Add(Me.qtxtPayCode4)
        Me.Controls.Add(Me.qtxtCtrlGrp2)
        Me.Controls.Add(Me.qtxtPayCode5)
        Me.Controls.Add(Me.mskSSN5)
        Me.Controls.Add(Me.qlblCtrlGrp)
        Me.Name = "ucPCN900EG"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents qtxtReportTitle As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents lblReportTitle As System.Windows.Forms.Label
    Friend WithEvents qtxtCtrlGrp6 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtCtrlGrp7 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtCtrlGrp8 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qbtnContractType As System.Windows.Forms.Button
    Friend WithEvents qtxtCtrlGrp9 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtCtrlGrp10 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtPayCode6 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtPayCode7 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtPayCode8 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtPayCode9 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtPayCode10 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qlblPayCode As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents qtxtPayCode1 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtPayCode2 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qbttnPayCode As System.Windows.Forms.Button
    Friend WithEvents qbttnControlGroup As System.Windows.Forms.Button
    Friend WithEvents qtxtCtrlGrp1 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtPayCode3 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtPayCode4 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtPayCode5 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qlblCtrlGrp As QSSSystem.GUI.Controls.QSSLabel
    Friend WithEvents mskSSN5 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents qtxtCtrlGrp2 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtCtrlGrp3 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtCtrlGrp4 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents mskSSN4 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents qtxtCtrlGrp5 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents mskSSN3 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mskSSN2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents mskSSN1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents qtxtContType10 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtContType9 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtContType8 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtContType7 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtContType6 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtContType5 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtContType4 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtContType3 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtContType2 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qtxtContType1 As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents lblSSN As System.Windows.Forms.Label
    Friend WithEvents lblContType As System.Windows.Forms.Label
    Friend WithEvents qtxtYear As QSSSystem.GUI.Controls.QSSTextBox
    Friend WithEvents qcboRun As QSSSystem.GUI.Controls.QSSComboBox
    Friend WithEvents lblSort As System.Windows.Forms.Label
    Friend WithEvents lblYear As System.Windows.Forms.Label

End Class
