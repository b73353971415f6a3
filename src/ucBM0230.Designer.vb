<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucBM0230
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
        Me.qtxtPlan1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtLevel5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtPlan5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtLevel4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtPlan4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtLevel3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtPlan3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtLevel2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtPlan2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtLevel1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBenefitStatus5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBenefitStatus4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBenefitStatus3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBenefitStatus2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBenefitStatus1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBU5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBU4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBU3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBU2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBU1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtBxRpTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtMFlag = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtDFlag = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.TeltanorLabel41 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel40 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel39 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel38 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qbttnLevelCode = New System.Windows.Forms.Button
        Me.TeltanorLabel8 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qbttnBenefitStatus = New System.Windows.Forms.Button
        Me.qbttnPlanCode = New System.Windows.Forms.Button
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel16 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel43 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel24 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel19 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qbttnBU = New System.Windows.Forms.Button
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qcmbPkgPlanDetail = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.qcmbBxSort = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.TeltanorLabel21 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel22 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qcmbCobra = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.TeltanorLabel23 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel29 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qdateStart = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
        Me.TeltanorLabel30 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel34 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel35 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel32 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qcmbSection125 = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.qcmbPrimary = New TELTANORSystem.GUI.Controls.TELTANORComboBox
        Me.qbttnPackageLevel = New System.Windows.Forms.Button
        Me.TeltanorLabel27 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qbttnPackageCode = New System.Windows.Forms.Button
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.qtxtPackageLevel5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtPackageLevel4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtPackageLevel3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtPackageLevel2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtPackageLevel1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtPackageCode5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtPackageCode4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtPackageCode3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtPackageCode2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.qtxtPackageCode1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox
        Me.TeltanorLabel4 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel20 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel5 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel18 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel17 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.TeltanorLabel7 = New TELTANORSystem.GUI.Controls.TELTANORLabel
        Me.SuspendLayout()
        '
        'qtxtPlan1
        '
        Me.qtxtPlan1.AllowNegativeNumbers = False
        Me.qtxtPlan1.AssociateLabel = Nothing
        Me.qtxtPlan1.AssociateLabelAutoSize = False
        Me.qtxtPlan1.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlan1.AssociateLabelPadding = 0
        Me.qtxtPlan1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNoCaptionLabel
        Me.qtxtPlan1.AssociateLabelText = Nothing
        Me.qtxtPlan1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPlan1.ChangeBackColorOnFocus = True
        Me.qtxtPlan1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORGeneral
        Me.qtxtPlan1.Editable = True
        Me.qtxtPlan1.EnforceLowerCase = False
        Me.qtxtPlan1.EnforceNormalCase = False
        Me.qtxtPlan1.EnforceUpperCase = False
        Me.qtxtPlan1.HasAssociateLabel = False
        Me.qtxtPlan1.Location = New System.Drawing.Point(160, 254)
        Me.qtxtPlan1.MaxLength = 4
        Me.qtxtPlan1.MoneyPrecision = 2
        Me.qtxtPlan1.Name = "qtxtPlan1"
        Me.qtxtPlan1.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlan1.TabIndex = 24
        '
        'qtxtLevel5
        '
        Me.qtxtLevel5.AllowNegativeNumbers = False
        Me.qtxtLevel5.AssociateLabel = Nothing
        Me.qtxtLevel5.AssociateLabelAutoSize = False
        Me.qtxtLevel5.AssociateLabelHighlightOnFocus = False
        Me.qtxtLevel5.AssociateLabelPadding = 0
        Me.qtxtLevel5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNoCaptionLabel
        Me.qtxtLevel5.AssociateLabelText = Nothing
        Me.qtxtLevel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLevel5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLevel5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLevel5.ChangeBackColorOnFocus = True
        Me.qtxtLevel5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORGeneral
        Me.qtxtLevel5.Editable = True
        Me.qtxtLevel5.EnforceLowerCase = False
        Me.qtxtLevel5.EnforceNormalCase = False
        Me.qtxtLevel5.EnforceUpperCase = False
        Me.qtxtLevel5.HasAssociateLabel = False
        Me.qtxtLevel5.Location = New System.Drawing.Point(638, 254)
        Me.qtxtLevel5.MaxLength = 4
        Me.qtxtLevel5.MoneyPrecision = 2
        Me.qtxtLevel5.Name = "qtxtLevel5"
        Me.qtxtLevel5.Size = New System.Drawing.Size(47, 20)
        Me.qtxtLevel5.TabIndex = 33
        '
        'qtxtPlan5
        '
        Me.qtxtPlan5.AllowNegativeNumbers = False
        Me.qtxtPlan5.AssociateLabel = Nothing
        Me.qtxtPlan5.AssociateLabelAutoSize = False
        Me.qtxtPlan5.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlan5.AssociateLabelPadding = 0
        Me.qtxtPlan5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNoCaptionLabel
        Me.qtxtPlan5.AssociateLabelText = Nothing
        Me.qtxtPlan5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPlan5.ChangeBackColorOnFocus = True
        Me.qtxtPlan5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORGeneral
        Me.qtxtPlan5.Editable = True
        Me.qtxtPlan5.EnforceLowerCase = False
        Me.qtxtPlan5.EnforceNormalCase = False
        Me.qtxtPlan5.EnforceUpperCase = False
        Me.qtxtPlan5.HasAssociateLabel = False
        Me.qtxtPlan5.Location = New System.Drawing.Point(585, 254)
        Me.qtxtPlan5.MaxLength = 4
        Me.qtxtPlan5.MoneyPrecision = 2
        Me.qtxtPlan5.Name = "qtxtPlan5"
        Me.qtxtPlan5.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlan5.TabIndex = 32
        '
        'qtxtLevel4
        '
        Me.qtxtLevel4.AllowNegativeNumbers = False
        Me.qtxtLevel4.AssociateLabel = Nothing
        Me.qtxtLevel4.AssociateLabelAutoSize = False
        Me.qtxtLevel4.AssociateLabelHighlightOnFocus = False
        Me.qtxtLevel4.AssociateLabelPadding = 0
        Me.qtxtLevel4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNoCaptionLabel
        Me.qtxtLevel4.AssociateLabelText = Nothing
        Me.qtxtLevel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLevel4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLevel4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLevel4.ChangeBackColorOnFocus = True
        Me.qtxtLevel4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORGeneral
        Me.qtxtLevel4.Editable = True
        Me.qtxtLevel4.EnforceLowerCase = False
        Me.qtxtLevel4.EnforceNormalCase = False
        Me.qtxtLevel4.EnforceUpperCase = False
        Me.qtxtLevel4.HasAssociateLabel = False
        Me.qtxtLevel4.Location = New System.Drawing.Point(532, 254)
        Me.qtxtLevel4.MaxLength = 4
        Me.qtxtLevel4.MoneyPrecision = 2
        Me.qtxtLevel4.Name = "qtxtLevel4"
        Me.qtxtLevel4.Size = New System.Drawing.Size(47, 20)
        Me.qtxtLevel4.TabIndex = 31
        '
        'qtxtPlan4
        '
        Me.qtxtPlan4.AllowNegativeNumbers = False
        Me.qtxtPlan4.AssociateLabel = Nothing
        Me.qtxtPlan4.AssociateLabelAutoSize = False
        Me.qtxtPlan4.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlan4.AssociateLabelPadding = 0
        Me.qtxtPlan4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNoCaptionLabel
        Me.qtxtPlan4.AssociateLabelText = Nothing
        Me.qtxtPlan4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPlan4.ChangeBackColorOnFocus = True
        Me.qtxtPlan4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORGeneral
        Me.qtxtPlan4.Editable = True
        Me.qtxtPlan4.EnforceLowerCase = False
        Me.qtxtPlan4.EnforceNormalCase = False
        Me.qtxtPlan4.EnforceUpperCase = False
        Me.qtxtPlan4.HasAssociateLabel = False
        Me.qtxtPlan4.Location = New System.Drawing.Point(479, 254)
        Me.qtxtPlan4.MaxLength = 4
        Me.qtxtPlan4.MoneyPrecision = 2
        Me.qtxtPlan4.Name = "qtxtPlan4"
        Me.qtxtPlan4.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlan4.TabIndex = 30
        '
        'qtxtLevel3
        '
        Me.qtxtLevel3.AllowNegativeNumbers = False
        Me.qtxtLevel3.AssociateLabel = Nothing
        Me.qtxtLevel3.AssociateLabelAutoSize = False
        Me.qtxtLevel3.AssociateLabelHighlightOnFocus = False
        Me.qtxtLevel3.AssociateLabelPadding = 0
        Me.qtxtLevel3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNoCaptionLabel
        Me.qtxtLevel3.AssociateLabelText = Nothing
        Me.qtxtLevel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLevel3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLevel3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLevel3.ChangeBackColorOnFocus = True
        Me.qtxtLevel3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORGeneral
        Me.qtxtLevel3.Editable = True
        Me.qtxtLevel3.EnforceLowerCase = False
        Me.qtxtLevel3.EnforceNormalCase = False
        Me.qtxtLevel3.EnforceUpperCase = False
        Me.qtxtLevel3.HasAssociateLabel = False
        Me.qtxtLevel3.Location = New System.Drawing.Point(425, 254)
        Me.qtxtLevel3.MaxLength = 4
        Me.qtxtLevel3.MoneyPrecision = 2
        Me.qtxtLevel3.Name = "qtxtLevel3"
        Me.qtxtLevel3.Size = New System.Drawing.Size(47, 20)
        Me.qtxtLevel3.TabIndex = 29
        '
        'qtxtPlan3
        '
        Me.qtxtPlan3.AllowNegativeNumbers = False
        Me.qtxtPlan3.AssociateLabel = Nothing
        Me.qtxtPlan3.AssociateLabelAutoSize = False
        Me.qtxtPlan3.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlan3.AssociateLabelPadding = 0
        Me.qtxtPlan3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNoCaptionLabel
        Me.qtxtPlan3.AssociateLabelText = Nothing
        Me.qtxtPlan3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPlan3.ChangeBackColorOnFocus = True
        Me.qtxtPlan3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORGeneral
        Me.qtxtPlan3.Editable = True
        Me.qtxtPlan3.EnforceLowerCase = False
        Me.qtxtPlan3.EnforceNormalCase = False
        Me.qtxtPlan3.EnforceUpperCase = False
        Me.qtxtPlan3.HasAssociateLabel = False
        Me.qtxtPlan3.Location = New System.Drawing.Point(372, 254)
        Me.qtxtPlan3.MaxLength = 4
        Me.qtxtPlan3.MoneyPrecision = 2
        Me.qtxtPlan3.Name = "qtxtPlan3"
        Me.qtxtPlan3.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlan3.TabIndex = 28
        '
        'qtxtLevel2
        '
        Me.qtxtLevel2.AllowNegativeNumbers = False
        Me.qtxtLevel2.AssociateLabel = Nothing
        Me.qtxtLevel2.AssociateLabelAutoSize = False
        Me.qtxtLevel2.AssociateLabelHighlightOnFocus = False
        Me.qtxtLevel2.AssociateLabelPadding = 0
        Me.qtxtLevel2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNoCaptionLabel
        Me.qtxtLevel2.AssociateLabelText = Nothing
        Me.qtxtLevel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLevel2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLevel2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLevel2.ChangeBackColorOnFocus = True
        Me.qtxtLevel2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORGeneral
        Me.qtxtLevel2.Editable = True
        Me.qtxtLevel2.EnforceLowerCase = False
        Me.qtxtLevel2.EnforceNormalCase = False
        Me.qtxtLevel2.EnforceUpperCase = False
        Me.qtxtLevel2.HasAssociateLabel = False
        Me.qtxtLevel2.Location = New System.Drawing.Point(319, 254)
        Me.qtxtLevel2.MaxLength = 4
        Me.qtxtLevel2.MoneyPrecision = 2
        Me.qtxtLevel2.Name = "qtxtLevel2"
        Me.qtxtLevel2.Size = New System.Drawing.Size(47, 20)
        Me.qtxtLevel2.TabIndex = 27
        '
        'qtxtPlan2
        '
        Me.qtxtPlan2.AllowNegativeNumbers = False
        Me.qtxtPlan2.AssociateLabel = Nothing
        Me.qtxtPlan2.AssociateLabelAutoSize = False
        Me.qtxtPlan2.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlan2.AssociateLabelPadding = 0
        Me.qtxtPlan2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNoCaptionLabel
        Me.qtxtPlan2.AssociateLabelText = Nothing
        Me.qtxtPlan2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPlan2.ChangeBackColorOnFocus = True
        Me.qtxtPlan2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORGeneral
        Me.qtxtPlan2.Editable = True
        Me.qtxtPlan2.EnforceLowerCase = False
        Me.qtxtPlan2.EnforceNormalCase = False
        Me.qtxtPlan2.EnforceUpperCase = False
        Me.qtxtPlan2.HasAssociateLabel = False
        Me.qtxtPlan2.Location = New System.Drawing.Point(266, 254)
        Me.qtxtPlan2.MaxLength = 4
        Me.qtxtPlan2.MoneyPrecision = 2
        Me.qtxtPlan2.Name = "qtxtPlan2"
        Me.qtxtPlan2.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlan2.TabIndex = 26
        '
        'qtxtLevel1
        '
        Me.qtxtLevel1.AllowNegativeNumbers = False
        Me.qtxtLevel1.AssociateLabel = Nothing
        Me.qtxtLevel1.AssociateLabelAutoSize = False
        Me.qtxtLevel1.AssociateLabelHighlightOnFocus = False
        Me.qtxtLevel1.AssociateLabelPadding = 0
        Me.qtxtLevel1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNoCaptionLabel
        Me.qtxtLevel1.AssociateLabelText = Nothing
        Me.qtxtLevel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLevel1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLevel1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLevel1.ChangeBackColorOnFocus = True
        Me.qtxtLevel1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORGeneral
        Me.qtxtLevel1.Editable = True
        Me.qtxtLevel1.EnforceLowerCase = False
        Me.qtxtLevel1.EnforceNormalCase = False
        Me.qtxtLevel1.EnforceUpperCase = False
        Me.qtxtLevel1.HasAssociateLabel = False
        Me.qtxtLevel1.Location = New System.Drawing.Point(213, 254)
        Me.qtxtLevel1.MaxLength = 4
        Me.qtxtLevel1.MoneyPrecision = 2
        Me.qtxtLevel1.Name = "qtxtLevel1"
        Me.qtxtLevel1.Size = New System.Drawing.Size(47, 20)
        Me.qtxtLevel1.TabIndex = 25
        '
        'qtxtBenefitStatus5
        '
        Me.qtxtBenefitStatus5.AllowNegativeNumbers = False
        Me.qtxtBenefitStatus5.AssociateLabel = Nothing
        Me.qtxtBenefitStatus5.AssociateLabelAutoSize = False
        Me.qtxtBenefitStatus5.AssociateLabelHighlightOnFocus = False
        Me.qtxtBenefitStatus5.AssociateLabelPadding = 0
        Me.qtxtBenefitStatus5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNoCaptionLabel
        Me.qtxtBenefitStatus5.AssociateLabelText = Nothing
        Me.qtxtBenefitStatus5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBenefitStatus5.ChangeBackColorOnFocus = True
        Me.qtxtBenefitStatus5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORGeneral
        Me.qtxtBenefitStatus5.Editable = True
        Me.qtxtBenefitStatus5.EnforceLowerCase = False
        Me.qtxtBenefitStatus5.EnforceNormalCase = False
        Me.qtxtBenefitStatus5.EnforceUpperCase = False
        Me.qtxtBenefitStatus5.HasAssociateLabel = False
        Me.qtxtBenefitStatus5.Location = New System.Drawing.Point(643, 152)
        Me.qtxtBenefitStatus5.MaxLength = 2
        Me.qtxtBenefitStatus5.MoneyPrecision = 2
        Me.qtxtBenefitStatus5.Name = "qtxtBenefitStatus5"
        Me.qtxtBenefitStatus5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBenefitStatus5.TabIndex = 13
        '
        'qtxtBenefitStatus4
        '
        Me.qtxtBenefitStatus4.AllowNegativeNumbers = False
        Me.qtxtBenefitStatus4.AssociateLabel = Nothing
        Me.qtxtBenefitStatus4.AssociateLabelAutoSize = False
        Me.qtxtBenefitStatus4.AssociateLabelHighlightOnFocus = False
        Me.qtxtBenefitStatus4.AssociateLabelPadding = 0
        Me.qtxtBenefitStatus4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNoCaptionLabel
        Me.qtxtBenefitStatus4.AssociateLabelText = Nothing
        Me.qtxtBenefitStatus4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBenefitStatus4.ChangeBackColorOnFocus = True
        Me.qtxtBenefitStatus4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORGeneral
        Me.qtxtBenefitStatus4.Editable = True
        Me.qtxtBenefitStatus4.EnforceLowerCase = False
        Me.qtxtBenefitStatus4.EnforceNormalCase = False
        Me.qtxtBenefitStatus4.EnforceUpperCase = False
        Me.qtxtBenefitStatus4.HasAssociateLabel = False
        Me.qtxtBenefitStatus4.Location = New System.Drawing.Point(607, 152)
        Me.qtxtBenefitStatus4.MaxLength = 2
        Me.qtxtBenefitStatus4.MoneyPrecision = 2
        Me.qtxtBenefitStatus4.Name = "qtxtBenefitStatus4"
        Me.qtxtBenefitStatus4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBenefitStatus4.TabIndex = 12
        '
        'qtxtBenefitStatus3
        '
        Me.qtxtBenefitStatus3.AcceptsReturn = True
        Me.qtxtBenefitStatus3.AllowNegativeNumbers = False
        Me.qtxtBenefitStatus3.AssociateLabel = Nothing
        Me.qtxtBenefitStatus3.AssociateLabelAutoSize = False
        Me.qtxtBenefitStatus3.AssociateLabelHighlightOnFocus = False
        Me.qtxtBenefitStatus3.AssociateLabelPadding = 0
        Me.qtxtBenefitStatus3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNoCaptionLabel
        Me.qtxtBenefitStatus3.AssociateLabelText = Nothing
        Me.qtxtBenefitStatus3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBenefitStatus3.ChangeBackColorOnFocus = True
        Me.qtxtBenefitStatus3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORGeneral
        Me.qtxtBenefitStatus3.Editable = True
        Me.qtxtBenefitStatus3.EnforceLowerCase = False
        Me.qtxtBenefitStatus3.EnforceNormalCase = False
        Me.qtxtBenefitStatus3.EnforceUpperCase = False
        Me.qtxtBenefitStatus3.HasAssociateLabel = False
        Me.qtxtBenefitStatus3.Location = New System.Drawing.Point(571, 152)
        Me.qtxtBenefitStatus3.MaxLength = 2
        Me.qtxtBenefitStatus3.MoneyPrecision = 2
        Me.qtxtBenefitStatus3.Name = "qtxtBenefitStatus3"
        Me.qtxtBenefitStatus3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBenefitStatus3.TabIndex = 11
        '
        'qtxtBenefitStatus2
        '
        Me.qtxtBenefitStatus2.AllowNegativeNumbers = False
        Me.qtxtBenefitStatus2.AssociateLabel = Nothing
        Me.qtxtBenefitStatus2.AssociateLabelAutoSize = False
        Me.qtxtBenefitStatus2.AssociateLabelHighlightOnFocus = False
        Me.qtxtBenefitStatus2.AssociateLabelPadding = 0
        Me.qtxtBenefitStatus2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNoCaptionLabel
        Me.qtxtBenefitStatus2.AssociateLabelText = Nothing
        Me.qtxtBenefitStatus2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBenefitStatus2.ChangeBackColorOnFocus = True
        Me.qtxtBenefitStatus2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORGeneral
        Me.qtxtBenefitStatus2.Editable = True
        Me.qtxtBenefitStatus2.EnforceLowerCase = False
        Me.qtxtBenefitStatus2.EnforceNormalCase = False
        Me.qtxtBenefitStatus2.EnforceUpperCase = False
        Me.qtxtBenefitStatus2.HasAssociateLabel = False
        Me.qtxtBenefitStatus2.Location = New System.Drawing.Point(535, 152)
        Me.qtxtBenefitStatus2.MaxLength = 2
        Me.qtxtBenefitStatus2.MoneyPrecision = 2
        Me.qtxtBenefitStatus2.Name = "qtxtBenefitStatus2"
        Me.qtxtBenefitStatus2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBenefitStatus2.TabIndex = 10
        '
        'qtxtBenefitStatus1
        '
        Me.qtxtBenefitStatus1.AllowNegativeNumbers = False
        Me.qtxtBenefitStatus1.AssociateLabel = Nothing
        Me.qtxtBenefitStatus1.AssociateLabelAutoSize = False
        Me.qtxtBenefitStatus1.AssociateLabelHighlightOnFocus = False
        Me.qtxtBenefitStatus1.AssociateLabelPadding = 0
        Me.qtxtBenefitStatus1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNoCaptionLabel
        Me.qtxtBenefitStatus1.AssociateLabelText = Nothing
        Me.qtxtBenefitStatus1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBenefitStatus1.ChangeBackColorOnFocus = True
        Me.qtxtBenefitStatus1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORGeneral
        Me.qtxtBenefitStatus1.Editable = True
        Me.qtxtBenefitStatus1.EnforceLowerCase = False
        Me.qtxtBenefitStatus1.EnforceNormalCase = False
        Me.qtxtBenefitStatus1.EnforceUpperCase = False
        Me.qtxtBenefitStatus1.HasAssociateLabel = False
        Me.qtxtBenefitStatus1.Location = New System.Drawing.Point(499, 152)
        Me.qtxtBenefitStatus1.MaxLength = 2
        Me.qtxtBenefitStatus1.MoneyPrecision = 2
        Me.qtxtBenefitStatus1.Name = "qtxtBenefitStatus1"
        Me.qtxtBenefitStatus1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBenefitStatus1.TabIndex = 9
        '
        'qtxtBU5
        '
        Me.qtxtBU5.AllowNegativeNumbers = False
        Me.qtxtBU5.AssociateLabel = Nothing
        Me.qtxtBU5.AssociateLabelAutoSize = False
        Me.qtxtBU5.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU5.AssociateLabelPadding = 0
        Me.qtxtBU5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNoCaptionLabel
        Me.qtxtBU5.AssociateLabelText = Nothing
        Me.qtxtBU5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU5.ChangeBackColorOnFocus = True
        Me.qtxtBU5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORGeneral
        Me.qtxtBU5.Editable = True
        Me.qtxtBU5.EnforceLowerCase = False
        Me.qtxtBU5.EnforceNormalCase = False
        Me.qtxtBU5.EnforceUpperCase = False
        Me.qtxtBU5.HasAssociateLabel = False
        Me.qtxtBU5.Location = New System.Drawing.Point(305, 151)
        Me.qtxtBU5.MaxLength = 2
        Me.qtxtBU5.MoneyPrecision = 2
        Me.qtxtBU5.Name = "qtxtBU5"
        Me.qtxtBU5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU5.TabIndex = 8
        '
        'qtxtBU4
        '
        Me.qtxtBU4.AllowNegativeNumbers = False
        Me.qtxtBU4.AssociateLabel = Nothing
        Me.qtxtBU4.AssociateLabelAutoSize = False
        Me.qtxtBU4.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU4.AssociateLabelPadding = 0
        Me.qtxtBU4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNoCaptionLabel
        Me.qtxtBU4.AssociateLabelText = Nothing
        Me.qtxtBU4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU4.ChangeBackColorOnFocus = True
        Me.qtxtBU4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORGeneral
        Me.qtxtBU4.Editable = True
        Me.qtxtBU4.EnforceLowerCase = False
        Me.qtxtBU4.EnforceNormalCase = False
        Me.qtxtBU4.EnforceUpperCase = False
        Me.qtxtBU4.HasAssociateLabel = False
        Me.qtxtBU4.Location = New System.Drawing.Point(269, 151)
        Me.qtxtBU4.MaxLength = 2
        Me.qtxtBU4.MoneyPrecision = 2
        Me.qtxtBU4.Name = "qtxtBU4"
        Me.qtxtBU4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU4.TabIndex = 7
        '
        'qtxtBU3
        '
        Me.qtxtBU3.AcceptsReturn = True
        Me.qtxtBU3.AllowNegativeNumbers = False
        Me.qtxtBU3.AssociateLabel = Nothing
        Me.qtxtBU3.AssociateLabelAutoSize = False
        Me.qtxtBU3.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU3.AssociateLabelPadding = 0
        Me.qtxtBU3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNoCaptionLabel
        Me.qtxtBU3.AssociateLabelText = Nothing
        Me.qtxtBU3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU3.ChangeBackColorOnFocus = True
        Me.qtxtBU3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORGeneral
        Me.qtxtBU3.Editable = True
        Me.qtxtBU3.EnforceLowerCase = False
        Me.qtxtBU3.EnforceNormalCase = False
        Me.qtxtBU3.EnforceUpperCase = False
        Me.qtxtBU3.HasAssociateLabel = False
        Me.qtxtBU3.Location = New System.Drawing.Point(233, 151)
        Me.qtxtBU3.MaxLength = 2
        Me.qtxtBU3.MoneyPrecision = 2
        Me.qtxtBU3.Name = "qtxtBU3"
        Me.qtxtBU3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU3.TabIndex = 6
        '
        'qtxtBU2
        '
        Me.qtxtBU2.AllowNegativeNumbers = False
        Me.qtxtBU2.AssociateLabel = Nothing
        Me.qtxtBU2.AssociateLabelAutoSize = False
        Me.qtxtBU2.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU2.AssociateLabelPadding = 0
        Me.qtxtBU2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNoCaptionLabel
        Me.qtxtBU2.AssociateLabelText = Nothing
        Me.qtxtBU2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU2.ChangeBackColorOnFocus = True
        Me.qtxtBU2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORGeneral
        Me.qtxtBU2.Editable = True
        Me.qtxtBU2.EnforceLowerCase = False
        Me.qtxtBU2.EnforceNormalCase = False
        Me.qtxtBU2.EnforceUpperCase = False
        Me.qtxtBU2.HasAssociateLabel = False
        Me.qtxtBU2.Location = New System.Drawing.Point(197, 151)
        Me.qtxtBU2.MaxLength = 2
        Me.qtxtBU2.MoneyPrecision = 2
        Me.qtxtBU2.Name = "qtxtBU2"
        Me.qtxtBU2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU2.TabIndex = 5
        '
        'qtxtBU1
        '
        Me.qtxtBU1.AllowNegativeNumbers = False
        Me.qtxtBU1.AssociateLabel = Nothing
        Me.qtxtBU1.AssociateLabelAutoSize = False
        Me.qtxtBU1.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU1.AssociateLabelPadding = 0
        Me.qtxtBU1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNoCaptionLabel
        Me.qtxtBU1.AssociateLabelText = Nothing
        Me.qtxtBU1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU1.ChangeBackColorOnFocus = True
        Me.qtxtBU1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORGeneral
        Me.qtxtBU1.Editable = True
        Me.qtxtBU1.EnforceLowerCase = False
        Me.qtxtBU1.EnforceNormalCase = False
        Me.qtxtBU1.EnforceUpperCase = False
        Me.qtxtBU1.HasAssociateLabel = False
        Me.qtxtBU1.Location = New System.Drawing.Point(161, 151)
        Me.qtxtBU1.MaxLength = 2
        Me.qtxtBU1.MoneyPrecision = 2
        Me.qtxtBU1.Name = "qtxtBU1"
        Me.qtxtBU1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU1.TabIndex = 4
        '
        'qtxtBxRpTitle
        '
        Me.qtxtBxRpTitle.AllowNegativeNumbers = False
        Me.qtxtBxRpTitle.AssociateLabel = Nothing
        Me.qtxtBxRpTitle.AssociateLabelAutoSize = False
        Me.qtxtBxRpTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxRpTitle.AssociateLabelPadding = 0
        Me.qtxtBxRpTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNoCaptionLabel
        Me.qtxtBxRpTitle.AssociateLabelText = Nothing
        Me.qtxtBxRpTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxRpTitle.ChangeBackColorOnFocus = True
        Me.qtxtBxRpTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORGeneral
        Me.qtxtBxRpTitle.Editable = True
        Me.qtxtBxRpTitle.EnforceLowerCase = False
        Me.qtxtBxRpTitle.EnforceNormalCase = False
        Me.qtxtBxRpTitle.EnforceUpperCase = False
        Me.qtxtBxRpTitle.HasAssociateLabel = False
        Me.qtxtBxRpTitle.Location = New System.Drawing.Point(160, 25)
        Me.qtxtBxRpTitle.MaxLength = 30
        Me.qtxtBxRpTitle.MoneyPrecision = 2
        Me.qtxtBxRpTitle.Name = "qtxtBxRpTitle"
        Me.qtxtBxRpTitle.Size = New System.Drawing.Size(460, 20)
        Me.qtxtBxRpTitle.TabIndex = 0
        '
        'qtxtMFlag
        '
        Me.qtxtMFlag.AcceptsReturn = True
        Me.qtxtMFlag.AllowNegativeNumbers = False
        Me.qtxtMFlag.AssociateLabel = Nothing
        Me.qtxtMFlag.AssociateLabelAutoSize = False
        Me.qtxtMFlag.AssociateLabelHighlightOnFocus = False
        Me.qtxtMFlag.AssociateLabelPadding = 0
        Me.qtxtMFlag.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNoCaptionLabel
        Me.qtxtMFlag.AssociateLabelText = Nothing
        Me.qtxtMFlag.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtMFlag.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtMFlag.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtMFlag.ChangeBackColorOnFocus = True
        Me.qtxtMFlag.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORGeneral
        Me.qtxtMFlag.Editable = True
        Me.qtxtMFlag.EnforceLowerCase = False
        Me.qtxtMFlag.EnforceNormalCase = False
        Me.qtxtMFlag.EnforceUpperCase = False
        Me.qtxtMFlag.HasAssociateLabel = False
        Me.qtxtMFlag.Location = New System.Drawing.Point(161, 350)
        Me.qtxtMFlag.MaxLength = 2
        Me.qtxtMFlag.MoneyPrecision = 2
        Me.qtxtMFlag.Name = "qtxtMFlag"
        Me.qtxtMFlag.Size = New System.Drawing.Size(30, 20)
        Me.qtxtMFlag.TabIndex = 37
        '
        'qtxtDFlag
        '
        Me.qtxtDFlag.AcceptsReturn = True
        Me.qtxtDFlag.AllowNegativeNumbers = False
        Me.qtxtDFlag.AssociateLabel = Nothing
        Me.qtxtDFlag.AssociateLabelAutoSize = False
        Me.qtxtDFlag.AssociateLabelHighlightOnFocus = False
        Me.qtxtDFlag.AssociateLabelPadding = 0
        Me.qtxtDFlag.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNoCaptionLabel
        Me.qtxtDFlag.AssociateLabelText = Nothing
        Me.qtxtDFlag.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDFlag.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtDFlag.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtDFlag.ChangeBackColorOnFocus = True
        Me.qtxtDFlag.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORGeneral
        Me.qtxtDFlag.Editable = True
        Me.qtxtDFlag.EnforceLowerCase = False
        Me.qtxtDFlag.EnforceNormalCase = False
        Me.qtxtDFlag.EnforceUpperCase = False
        Me.qtxtDFlag.HasAssociateLabel = False
        Me.qtxtDFlag.Location = New System.Drawing.Point(258, 350)
        Me.qtxtDFlag.MaxLength = 1
        Me.qtxtDFlag.MoneyPrecision = 2
        Me.qtxtDFlag.Name = "qtxtDFlag"
        Me.qtxtDFlag.Size = New System.Drawing.Size(30, 20)
        Me.qtxtDFlag.TabIndex = 38
        '
        'TeltanorLabel41
        '
        Me.TeltanorLabel41.AutoSize = True
        Me.TeltanorLabel41.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel41.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel41.BorderWidth = 1.3!
        Me.TeltanorLabel41.Location = New System.Drawing.Point(629, 257)
        Me.TeltanorLabel41.Name = "TeltanorLabel41"
        Me.TeltanorLabel41.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel41.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel41.TabIndex = 220
        Me.TeltanorLabel41.Text = "/"
        Me.TeltanorLabel41.WillDrawBorder = True
        '
        'TeltanorLabel40
        '
        Me.TeltanorLabel40.AutoSize = True
        Me.TeltanorLabel40.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel40.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel40.BorderWidth = 1.3!
        Me.TeltanorLabel40.Location = New System.Drawing.Point(523, 257)
        Me.TeltanorLabel40.Name = "TeltanorLabel40"
        Me.TeltanorLabel40.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel40.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel40.TabIndex = 219
        Me.TeltanorLabel40.Text = "/"
        Me.TeltanorLabel40.WillDrawBorder = True
        '
        'TeltanorLabel39
        '
        Me.TeltanorLabel39.AutoSize = True
        Me.TeltanorLabel39.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel39.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel39.BorderWidth = 1.3!
        Me.TeltanorLabel39.Location = New System.Drawing.Point(416, 257)
        Me.TeltanorLabel39.Name = "TeltanorLabel39"
        Me.TeltanorLabel39.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel39.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel39.TabIndex = 218
        Me.TeltanorLabel39.Text = "/"
        Me.TeltanorLabel39.WillDrawBorder = True
        '
        'TeltanorLabel38
        '
        Me.TeltanorLabel38.AutoSize = True
        Me.TeltanorLabel38.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel38.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel38.BorderWidth = 1.3!
        Me.TeltanorLabel38.Location = New System.Drawing.Point(310, 257)
        Me.TeltanorLabel38.Name = "TeltanorLabel38"
        Me.TeltanorLabel38.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel38.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel38.TabIndex = 217
        Me.TeltanorLabel38.Text = "/"
        Me.TeltanorLabel38.WillDrawBorder = True
        '
        'qbttnLevelCode
        '
        Me.qbttnLevelCode.Location = New System.Drawing.Point(311, 281)
        Me.qbttnLevelCode.Name = "qbttnLevelCode"
        Me.qbttnLevelCode.Size = New System.Drawing.Size(26, 26)
        Me.qbttnLevelCode.TabIndex = 216
        Me.qbttnLevelCode.UseVisualStyleBackColor = True
        '
        'TeltanorLabel8
        '
        Me.TeltanorLabel8.AutoSize = True
        Me.TeltanorLabel8.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel8.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel8.BorderWidth = 1.3!
        Me.TeltanorLabel8.Location = New System.Drawing.Point(211, 288)
        Me.TeltanorLabel8.Name = "TeltanorLabel8"
        Me.TeltanorLabel8.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel8.Size = New System.Drawing.Size(94, 13)
        Me.TeltanorLabel8.TabIndex = 215
        Me.TeltanorLabel8.Text = "Select Level Code"
        Me.TeltanorLabel8.WillDrawBorder = True
        '
        'qbttnBenefitStatus
        '
        Me.qbttnBenefitStatus.Location = New System.Drawing.Point(385, 148)
        Me.qbttnBenefitStatus.Name = "qbttnBenefitStatus"
        Me.qbttnBenefitStatus.Size = New System.Drawing.Size(26, 26)
        Me.qbttnBenefitStatus.TabIndex = 209
        Me.qbttnBenefitStatus.UseVisualStyleBackColor = True
        '
        'qbttnPlanCode
        '
        Me.qbttnPlanCode.Location = New System.Drawing.Point(161, 280)
        Me.qbttnPlanCode.Name = "qbttnPlanCode"
        Me.qbttnPlanCode.Size = New System.Drawing.Size(26, 26)
        Me.qbttnPlanCode.TabIndex = 214
        Me.qbttnPlanCode.UseVisualStyleBackColor = True
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.AutoSize = True
        Me.TeltanorLabel3.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel3.BorderWidth = 1.3!
        Me.TeltanorLabel3.Location = New System.Drawing.Point(64, 288)
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.Size = New System.Drawing.Size(89, 13)
        Me.TeltanorLabel3.TabIndex = 213
        Me.TeltanorLabel3.Text = "Select Plan Code"
        Me.TeltanorLabel3.WillDrawBorder = True
        '
        'TeltanorLabel16
        '
        Me.TeltanorLabel16.AutoSize = True
        Me.TeltanorLabel16.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel16.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel16.BorderWidth = 1.3!
        Me.TeltanorLabel16.Location = New System.Drawing.Point(204, 257)
        Me.TeltanorLabel16.Name = "TeltanorLabel16"
        Me.TeltanorLabel16.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel16.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel16.TabIndex = 211
        Me.TeltanorLabel16.Text = "/"
        Me.TeltanorLabel16.WillDrawBorder = True
        '
        'TeltanorLabel43
        '
        Me.TeltanorLabel43.AutoSize = True
        Me.TeltanorLabel43.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel43.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel43.BorderWidth = 1.3!
        Me.TeltanorLabel43.Location = New System.Drawing.Point(66, 257)
        Me.TeltanorLabel43.Name = "TeltanorLabel43"
        Me.TeltanorLabel43.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel43.Size = New System.Drawing.Size(87, 13)
        Me.TeltanorLabel43.TabIndex = 210
        Me.TeltanorLabel43.Text = "Plan Code/Level"
        Me.TeltanorLabel43.WillDrawBorder = True
        '
        'TeltanorLabel24
        '
        Me.TeltanorLabel24.AutoSize = True
        Me.TeltanorLabel24.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel24.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel24.BorderWidth = 1.3!
        Me.TeltanorLabel24.Location = New System.Drawing.Point(423, 155)
        Me.TeltanorLabel24.Name = "TeltanorLabel24"
        Me.TeltanorLabel24.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel24.Size = New System.Drawing.Size(73, 13)
        Me.TeltanorLabel24.TabIndex = 208
        Me.TeltanorLabel24.Text = "Benefit Status"
        Me.TeltanorLabel24.WillDrawBorder = True
        '
        'TeltanorLabel19
        '
        Me.TeltanorLabel19.AutoSize = True
        Me.TeltanorLabel19.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel19.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel19.BorderWidth = 1.3!
        Me.TeltanorLabel19.Location = New System.Drawing.Point(8, 108)
        Me.TeltanorLabel19.Name = "TeltanorLabel19"
        Me.TeltanorLabel19.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel19.Size = New System.Drawing.Size(144, 13)
        Me.TeltanorLabel19.TabIndex = 180
        Me.TeltanorLabel19.Text = "Include Package/Plan Detail"
        Me.TeltanorLabel19.WillDrawBorder = True
        '
        'qbttnBU
        '
        Me.qbttnBU.Location = New System.Drawing.Point(46, 148)
        Me.qbttnBU.Name = "qbttnBU"
        Me.qbttnBU.Size = New System.Drawing.Size(26, 26)
        Me.qbttnBU.TabIndex = 205
        Me.qbttnBU.UseVisualStyleBackColor = True
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(74, 155)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(79, 13)
        Me.TeltanorLabel1.TabIndex = 204
        Me.TeltanorLabel1.Text = "Bargaining Unit"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'qcmbPkgPlanDetail
        '
        Me.qcmbPkgPlanDetail.AssociateLabel = Nothing
        Me.qcmbPkgPlanDetail.AssociateLabelAutoSize = False
        Me.qcmbPkgPlanDetail.AssociateLabelHighlightOnFocus = False
        Me.qcmbPkgPlanDetail.AssociateLabelPadding = 0
        Me.qcmbPkgPlanDetail.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNoCaptionLabel
        Me.qcmbPkgPlanDetail.AssociateLabelText = Nothing
        Me.qcmbPkgPlanDetail.BackColor = System.Drawing.Color.White
        Me.qcmbPkgPlanDetail.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbPkgPlanDetail.Editable = True
        Me.qcmbPkgPlanDetail.FormattingEnabled = True
        Me.qcmbPkgPlanDetail.GrowOnGotFocus = False
        Me.qcmbPkgPlanDetail.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.TELTANORDoNotGrow
        Me.qcmbPkgPlanDetail.HasAssociateLabel = False
        Me.qcmbPkgPlanDetail.IsMasterFile = False
        Me.qcmbPkgPlanDetail.Location = New System.Drawing.Point(161, 105)
        Me.qcmbPkgPlanDetail.Name = "qcmbPkgPlanDetail"
        Me.qcmbPkgPlanDetail.Size = New System.Drawing.Size(53, 21)
        Me.qcmbPkgPlanDetail.TabIndex = 3
        '
        'qcmbBxSort
        '
        Me.qcmbBxSort.AssociateLabel = Nothing
        Me.qcmbBxSort.AssociateLabelAutoSize = False
        Me.qcmbBxSort.AssociateLabelHighlightOnFocus = False
        Me.qcmbBxSort.AssociateLabelPadding = 0
        Me.qcmbBxSort.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNoCaptionLabel
        Me.qcmbBxSort.AssociateLabelText = Nothing
        Me.qcmbBxSort.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbBxSort.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbBxSort.BackColor = System.Drawing.Color.White
        Me.qcmbBxSort.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBxSort.Editable = True
        Me.qcmbBxSort.FormattingEnabled = True
        Me.qcmbBxSort.GrowOnGotFocus = False
        Me.qcmbBxSort.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.TELTANORDoNotGrow
        Me.qcmbBxSort.HasAssociateLabel = False
        Me.qcmbBxSort.IsMasterFile = False
        Me.qcmbBxSort.Items.AddRange(New Object() {"L - Leave group", "A - Alpha"})
        Me.qcmbBxSort.Location = New System.Drawing.Point(161, 52)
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
        Me.TeltanorLabel21.Location = New System.Drawing.Point(111, 55)
        Me.TeltanorLabel21.Name = "TeltanorLabel21"
        Me.TeltanorLabel21.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel21.Size = New System.Drawing.Size(40, 13)
        Me.TeltanorLabel21.TabIndex = 202
        Me.TeltanorLabel21.Text = "Sort by"
        Me.TeltanorLabel21.WillDrawBorder = True
        '
        'TeltanorLabel22
        '
        Me.TeltanorLabel22.AutoSize = True
        Me.TeltanorLabel22.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel22.BorderWidth = 1.3!
        Me.TeltanorLabel22.Location = New System.Drawing.Point(89, 28)
        Me.TeltanorLabel22.Name = "TeltanorLabel22"
        Me.TeltanorLabel22.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.Size = New System.Drawing.Size(62, 13)
        Me.TeltanorLabel22.TabIndex = 201
        Me.TeltanorLabel22.Text = "Report Title"
        Me.TeltanorLabel22.WillDrawBorder = True
        '
        'qcmbCobra
        '
        Me.qcmbCobra.AssociateLabel = Nothing
        Me.qcmbCobra.AssociateLabelAutoSize = False
        Me.qcmbCobra.AssociateLabelHighlightOnFocus = False
        Me.qcmbCobra.AssociateLabelPadding = 0
        Me.qcmbCobra.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNoCaptionLabel
        Me.qcmbCobra.AssociateLabelText = Nothing
        Me.qcmbCobra.BackColor = System.Drawing.Color.White
        Me.qcmbCobra.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbCobra.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbCobra.Editable = True
        Me.qcmbCobra.FormattingEnabled = True
        Me.qcmbCobra.GrowOnGotFocus = False
        Me.qcmbCobra.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.TELTANORDoNotGrow
        Me.qcmbCobra.HasAssociateLabel = False
        Me.qcmbCobra.IsMasterFile = False
        Me.qcmbCobra.Location = New System.Drawing.Point(392, 324)
        Me.qcmbCobra.Name = "qcmbCobra"
        Me.qcmbCobra.Size = New System.Drawing.Size(53, 21)
        Me.qcmbCobra.TabIndex = 36
        '
        'TeltanorLabel23
        '
        Me.TeltanorLabel23.AutoSize = True
        Me.TeltanorLabel23.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel23.BorderWidth = 1.3!
        Me.TeltanorLabel23.Location = New System.Drawing.Point(96, 83)
        Me.TeltanorLabel23.Name = "TeltanorLabel23"
        Me.TeltanorLabel23.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel23.Size = New System.Drawing.Size(55, 13)
        Me.TeltanorLabel23.TabIndex = 187
        Me.TeltanorLabel23.Text = "Start Date"
        Me.TeltanorLabel23.WillDrawBorder = True
        '
        'TeltanorLabel29
        '
        Me.TeltanorLabel29.AutoSize = True
        Me.TeltanorLabel29.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel29.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel29.BorderWidth = 1.3!
        Me.TeltanorLabel29.Location = New System.Drawing.Point(110, 353)
        Me.TeltanorLabel29.Name = "TeltanorLabel29"
        Me.TeltanorLabel29.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel29.Size = New System.Drawing.Size(39, 13)
        Me.TeltanorLabel29.TabIndex = 198
        Me.TeltanorLabel29.Text = "M Flag"
        Me.TeltanorLabel29.WillDrawBorder = True
        '
        'qdateStart
        '
        Me.qdateStart.AssociateLabel = Nothing
        Me.qdateStart.AssociateLabelAutoSize = False
        Me.qdateStart.AssociateLabelHighlightOnFocus = False
        Me.qdateStart.AssociateLabelPadding = 0
        Me.qdateStart.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNoCaptionLabel
        Me.qdateStart.AssociateLabelText = Nothing
        Me.qdateStart.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateStart.ChangeBackColorOnFocus = True
        Me.qdateStart.CustomFormat = "MM/dd/yyyy"
        Me.qdateStart.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.DoNotShowInternalError
        Me.qdateStart.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.gStandardDate
        Me.qdateStart.Editable = True
        Me.qdateStart.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateStart.HasAssociateLabel = False
        Me.qdateStart.Location = New System.Drawing.Point(161, 79)
        Me.qdateStart.Name = "qdateStart"
        Me.qdateStart.Size = New System.Drawing.Size(98, 20)
        Me.qdateStart.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.TELTANORDatePickerStyleWithDropDown
        Me.qdateStart.TabIndex = 2
        Me.qdateStart.TabStop = False
        Me.qdateStart.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'TeltanorLabel30
        '
        Me.TeltanorLabel30.AutoSize = True
        Me.TeltanorLabel30.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel30.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel30.BorderWidth = 1.3!
        Me.TeltanorLabel30.Location = New System.Drawing.Point(84, 327)
        Me.TeltanorLabel30.Name = "TeltanorLabel30"
        Me.TeltanorLabel30.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel30.Size = New System.Drawing.Size(64, 13)
        Me.TeltanorLabel30.TabIndex = 192
        Me.TeltanorLabel30.Text = "Section 125"
        Me.TeltanorLabel30.WillDrawBorder = True
        '
        'TeltanorLabel34
        '
        Me.TeltanorLabel34.AutoSize = True
        Me.TeltanorLabel34.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel34.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel34.BorderWidth = 1.3!
        Me.TeltanorLabel34.Location = New System.Drawing.Point(351, 327)
        Me.TeltanorLabel34.Name = "TeltanorLabel34"
        Me.TeltanorLabel34.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel34.Size = New System.Drawing.Size(35, 13)
        Me.TeltanorLabel34.TabIndex = 197
        Me.TeltanorLabel34.Text = "Cobra"
        Me.TeltanorLabel34.WillDrawBorder = True
        '
        'TeltanorLabel35
        '
        Me.TeltanorLabel35.AutoSize = True
        Me.TeltanorLabel35.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel35.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel35.BorderWidth = 1.3!
        Me.TeltanorLabel35.Location = New System.Drawing.Point(232, 327)
        Me.TeltanorLabel35.Name = "TeltanorLabel35"
        Me.TeltanorLabel35.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel35.Size = New System.Drawing.Size(41, 13)
        Me.TeltanorLabel35.TabIndex = 196
        Me.TeltanorLabel35.Text = "Primary"
        Me.TeltanorLabel35.WillDrawBorder = True
        '
        'TeltanorLabel32
        '
        Me.TeltanorLabel32.AutoSize = True
        Me.TeltanorLabel32.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel32.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel32.BorderWidth = 1.3!
        Me.TeltanorLabel32.Location = New System.Drawing.Point(211, 353)
        Me.TeltanorLabel32.Name = "TeltanorLabel32"
        Me.TeltanorLabel32.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel32.Size = New System.Drawing.Size(38, 13)
        Me.TeltanorLabel32.TabIndex = 199
        Me.TeltanorLabel32.Text = "D Flag"
        Me.TeltanorLabel32.WillDrawBorder = True
        '
        'qcmbSection125
        '
        Me.qcmbSection125.AssociateLabel = Nothing
        Me.qcmbSection125.AssociateLabelAutoSize = False
        Me.qcmbSection125.AssociateLabelHighlightOnFocus = False
        Me.qcmbSection125.AssociateLabelPadding = 0
        Me.qcmbSection125.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNoCaptionLabel
        Me.qcmbSection125.AssociateLabelText = Nothing
        Me.qcmbSection125.BackColor = System.Drawing.Color.White
        Me.qcmbSection125.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSection125.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbSection125.Editable = True
        Me.qcmbSection125.FormattingEnabled = True
        Me.qcmbSection125.GrowOnGotFocus = False
        Me.qcmbSection125.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.TELTANORDoNotGrow
        Me.qcmbSection125.HasAssociateLabel = False
        Me.qcmbSection125.IsMasterFile = False
        Me.qcmbSection125.Location = New System.Drawing.Point(160, 323)
        Me.qcmbSection125.Name = "qcmbSection125"
        Me.qcmbSection125.Size = New System.Drawing.Size(53, 21)
        Me.qcmbSection125.TabIndex = 34
        '
        'qcmbPrimary
        '
        Me.qcmbPrimary.AssociateLabel = Nothing
        Me.qcmbPrimary.AssociateLabelAutoSize = False
        Me.qcmbPrimary.AssociateLabelHighlightOnFocus = False
        Me.qcmbPrimary.AssociateLabelPadding = 0
        Me.qcmbPrimary.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNoCaptionLabel
        Me.qcmbPrimary.AssociateLabelText = Nothing
        Me.qcmbPrimary.BackColor = System.Drawing.Color.White
        Me.qcmbPrimary.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbPrimary.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbPrimary.Editable = True
        Me.qcmbPrimary.FormattingEnabled = True
        Me.qcmbPrimary.GrowOnGotFocus = False
        Me.qcmbPrimary.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.TELTANORDoNotGrow
        Me.qcmbPrimary.HasAssociateLabel = False
        Me.qcmbPrimary.IsMasterFile = False
        Me.qcmbPrimary.Location = New System.Drawing.Point(279, 324)
        Me.qcmbPrimary.Name = "qcmbPrimary"
        Me.qcmbPrimary.Size = New System.Drawing.Size(53, 21)
        Me.qcmbPrimary.TabIndex = 35
        '
        'qbttnPackageLevel
        '
        Me.qbttnPackageLevel.Location = New System.Drawing.Point(390, 212)
        Me.qbttnPackageLevel.Name = "qbttnPackageLevel"
        Me.qbttnPackageLevel.Size = New System.Drawing.Size(26, 26)
        Me.qbttnPackageLevel.TabIndex = 242
        Me.qbttnPackageLevel.UseVisualStyleBackColor = True
        '
        'TeltanorLabel27
        '
        Me.TeltanorLabel27.AutoSize = True
        Me.TeltanorLabel27.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel27.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel27.BorderWidth = 1.3!
        Me.TeltanorLabel27.Location = New System.Drawing.Point(236, 219)
        Me.TeltanorLabel27.Name = "TeltanorLabel27"
        Me.TeltanorLabel27.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel27.Size = New System.Drawing.Size(140, 13)
        Me.TeltanorLabel27.TabIndex = 241
        Me.TeltanorLabel27.Text = "Select Package Level Code"
        Me.TeltanorLabel27.WillDrawBorder = True
        '
        'qbttnPackageCode
        '
        Me.qbttnPackageCode.Location = New System.Drawing.Point(161, 212)
        Me.qbttnPackageCode.Name = "qbttnPackageCode"
        Me.qbttnPackageCode.Size = New System.Drawing.Size(26, 26)
        Me.qbttnPackageCode.TabIndex = 240
        Me.qbttnPackageCode.UseVisualStyleBackColor = True
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = True
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = 1.3!
        Me.TeltanorLabel2.Location = New System.Drawing.Point(42, 219)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(111, 13)
        Me.TeltanorLabel2.TabIndex = 239
        Me.TeltanorLabel2.Text = "Select Package Code"
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'qtxtPackageLevel5
        '
        Me.qtxtPackageLevel5.AllowNegativeNumbers = False
        Me.qtxtPackageLevel5.AssociateLabel = Nothing
        Me.qtxtPackageLevel5.AssociateLabelAutoSize = False
        Me.qtxtPackageLevel5.AssociateLabelHighlightOnFocus = False
        Me.qtxtPackageLevel5.AssociateLabelPadding = 0
        Me.qtxtPackageLevel5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNoCaptionLabel
        Me.qtxtPackageLevel5.AssociateLabelText = Nothing
        Me.qtxtPackageLevel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageLevel5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageLevel5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPackageLevel5.ChangeBackColorOnFocus = True
        Me.qtxtPackageLevel5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORGeneral
        Me.qtxtPackageLevel5.Editable = True
        Me.qtxtPackageLevel5.EnforceLowerCase = False
        Me.qtxtPackageLevel5.EnforceNormalCase = False
        Me.qtxtPackageLevel5.EnforceUpperCase = False
        Me.qtxtPackageLevel5.HasAssociateLabel = False
        Me.qtxtPackageLevel5.Location = New System.Drawing.Point(684, 185)
        Me.qtxtPackageLevel5.MaxLength = 4
        Me.qtxtPackageLevel5.MoneyPrecision = 2
        Me.qtxtPackageLevel5.Name = "qtxtPackageLevel5"
        Me.qtxtPackageLevel5.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPackageLevel5.TabIndex = 23
        '
        'qtxtPackageLevel4
        '
        Me.qtxtPackageLevel4.AllowNegativeNumbers = False
        Me.qtxtPackageLevel4.AssociateLabel = Nothing
        Me.qtxtPackageLevel4.AssociateLabelAutoSize = False
        Me.qtxtPackageLevel4.AssociateLabelHighlightOnFocus = False
        Me.qtxtPackageLevel4.AssociateLabelPadding = 0
        Me.qtxtPackageLevel4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNoCaptionLabel
        Me.qtxtPackageLevel4.AssociateLabelText = Nothing
        Me.qtxtPackageLevel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageLevel4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageLevel4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPackageLevel4.ChangeBackColorOnFocus = True
        Me.qtxtPackageLevel4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORGeneral
        Me.qtxtPackageLevel4.Editable = True
        Me.qtxtPackageLevel4.EnforceLowerCase = False
        Me.qtxtPackageLevel4.EnforceNormalCase = False
        Me.qtxtPackageLevel4.EnforceUpperCase = False
        Me.qtxtPackageLevel4.HasAssociateLabel = False
        Me.qtxtPackageLevel4.Location = New System.Drawing.Point(566, 185)
        Me.qtxtPackageLevel4.MaxLength = 4
        Me.qtxtPackageLevel4.MoneyPrecision = 2
        Me.qtxtPackageLevel4.Name = "qtxtPackageLevel4"
        Me.qtxtPackageLevel4.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPackageLevel4.TabIndex = 21
        '
        'qtxtPackageLevel3
        '
        Me.qtxtPackageLevel3.AllowNegativeNumbers = False
        Me.qtxtPackageLevel3.AssociateLabel = Nothing
        Me.qtxtPackageLevel3.AssociateLabelAutoSize = False
        Me.qtxtPackageLevel3.AssociateLabelHighlightOnFocus = False
        Me.qtxtPackageLevel3.AssociateLabelPadding = 0
        Me.qtxtPackageLevel3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNoCaptionLabel
        Me.qtxtPackageLevel3.AssociateLabelText = Nothing
        Me.qtxtPackageLevel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageLevel3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageLevel3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPackageLevel3.ChangeBackColorOnFocus = True
        Me.qtxtPackageLevel3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORGeneral
        Me.qtxtPackageLevel3.Editable = True
        Me.qtxtPackageLevel3.EnforceLowerCase = False
        Me.qtxtPackageLevel3.EnforceNormalCase = False
        Me.qtxtPackageLevel3.EnforceUpperCase = False
        Me.qtxtPackageLevel3.HasAssociateLabel = False
        Me.qtxtPackageLevel3.Location = New System.Drawing.Point(446, 186)
        Me.qtxtPackageLevel3.MaxLength = 4
        Me.qtxtPackageLevel3.MoneyPrecision = 2
        Me.qtxtPackageLevel3.Name = "qtxtPackageLevel3"
        Me.qtxtPackageLevel3.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPackageLevel3.TabIndex = 19
        '
        'qtxtPackageLevel2
        '
        Me.qtxtPackageLevel2.AllowNegativeNumbers = False
        Me.qtxtPackageLevel2.AssociateLabel = Nothing
        Me.qtxtPackageLevel2.AssociateLabelAutoSize = False
        Me.qtxtPackageLevel2.AssociateLabelHighlightOnFocus = False
        Me.qtxtPackageLevel2.AssociateLabelPadding = 0
        Me.qtxtPackageLevel2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNoCaptionLabel
        Me.qtxtPackageLevel2.AssociateLabelText = Nothing
        Me.qtxtPackageLevel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageLevel2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageLevel2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPackageLevel2.ChangeBackColorOnFocus = True
        Me.qtxtPackageLevel2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORGeneral
        Me.qtxtPackageLevel2.Editable = True
        Me.qtxtPackageLevel2.EnforceLowerCase = False
        Me.qtxtPackageLevel2.EnforceNormalCase = False
        Me.qtxtPackageLevel2.EnforceUpperCase = False
        Me.qtxtPackageLevel2.HasAssociateLabel = False
        Me.qtxtPackageLevel2.Location = New System.Drawing.Point(329, 186)
        Me.qtxtPackageLevel2.MaxLength = 4
        Me.qtxtPackageLevel2.MoneyPrecision = 2
        Me.qtxtPackageLevel2.Name = "qtxtPackageLevel2"
        Me.qtxtPackageLevel2.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPackageLevel2.TabIndex = 17
        '
        'qtxtPackageLevel1
        '
        Me.qtxtPackageLevel1.AllowNegativeNumbers = False
        Me.qtxtPackageLevel1.AssociateLabel = Nothing
        Me.qtxtPackageLevel1.AssociateLabelAutoSize = False
        Me.qtxtPackageLevel1.AssociateLabelHighlightOnFocus = False
        Me.qtxtPackageLevel1.AssociateLabelPadding = 0
        Me.qtxtPackageLevel1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNoCaptionLabel
        Me.qtxtPackageLevel1.AssociateLabelText = Nothing
        Me.qtxtPackageLevel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageLevel1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageLevel1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPackageLevel1.ChangeBackColorOnFocus = True
        Me.qtxtPackageLevel1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORGeneral
        Me.qtxtPackageLevel1.Editable = True
        Me.qtxtPackageLevel1.EnforceLowerCase = False
        Me.qtxtPackageLevel1.EnforceNormalCase = False
        Me.qtxtPackageLevel1.EnforceUpperCase = False
        Me.qtxtPackageLevel1.HasAssociateLabel = False
        Me.qtxtPackageLevel1.Location = New System.Drawing.Point(215, 186)
        Me.qtxtPackageLevel1.MaxLength = 4
        Me.qtxtPackageLevel1.MoneyPrecision = 2
        Me.qtxtPackageLevel1.Name = "qtxtPackageLevel1"
        Me.qtxtPackageLevel1.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPackageLevel1.TabIndex = 15
        '
        'qtxtPackageCode5
        '
        Me.qtxtPackageCode5.AllowNegativeNumbers = False
        Me.qtxtPackageCode5.AssociateLabel = Nothing
        Me.qtxtPackageCode5.AssociateLabelAutoSize = False
        Me.qtxtPackageCode5.AssociateLabelHighlightOnFocus = False
        Me.qtxtPackageCode5.AssociateLabelPadding = 0
        Me.qtxtPackageCode5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNoCaptionLabel
        Me.qtxtPackageCode5.AssociateLabelText = Nothing
        Me.qtxtPackageCode5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageCode5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageCode5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPackageCode5.ChangeBackColorOnFocus = True
        Me.qtxtPackageCode5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORGeneral
        Me.qtxtPackageCode5.Editable = True
        Me.qtxtPackageCode5.EnforceLowerCase = False
        Me.qtxtPackageCode5.EnforceNormalCase = False
        Me.qtxtPackageCode5.EnforceUpperCase = False
        Me.qtxtPackageCode5.HasAssociateLabel = False
        Me.qtxtPackageCode5.Location = New System.Drawing.Point(630, 186)
        Me.qtxtPackageCode5.MaxLength = 2
        Me.qtxtPackageCode5.MoneyPrecision = 2
        Me.qtxtPackageCode5.Name = "qtxtPackageCode5"
        Me.qtxtPackageCode5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPackageCode5.TabIndex = 22
        '
        'qtxtPackageCode4
        '
        Me.qtxtPackageCode4.AllowNegativeNumbers = False
        Me.qtxtPackageCode4.AssociateLabel = Nothing
        Me.qtxtPackageCode4.AssociateLabelAutoSize = False
        Me.qtxtPackageCode4.AssociateLabelHighlightOnFocus = False
        Me.qtxtPackageCode4.AssociateLabelPadding = 0
        Me.qtxtPackageCode4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNoCaptionLabel
        Me.qtxtPackageCode4.AssociateLabelText = Nothing
        Me.qtxtPackageCode4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageCode4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageCode4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPackageCode4.ChangeBackColorOnFocus = True
        Me.qtxtPackageCode4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORGeneral
        Me.qtxtPackageCode4.Editable = True
        Me.qtxtPackageCode4.EnforceLowerCase = False
        Me.qtxtPackageCode4.EnforceNormalCase = False
        Me.qtxtPackageCode4.EnforceUpperCase = False
        Me.qtxtPackageCode4.HasAssociateLabel = False
        Me.qtxtPackageCode4.Location = New System.Drawing.Point(509, 185)
        Me.qtxtPackageCode4.MaxLength = 2
        Me.qtxtPackageCode4.MoneyPrecision = 2
        Me.qtxtPackageCode4.Name = "qtxtPackageCode4"
        Me.qtxtPackageCode4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPackageCode4.TabIndex = 20
        '
        'qtxtPackageCode3
        '
        Me.qtxtPackageCode3.AcceptsReturn = True
        Me.qtxtPackageCode3.AllowNegativeNumbers = False
        Me.qtxtPackageCode3.AssociateLabel = Nothing
        Me.qtxtPackageCode3.AssociateLabelAutoSize = False
        Me.qtxtPackageCode3.AssociateLabelHighlightOnFocus = False
        Me.qtxtPackageCode3.AssociateLabelPadding = 0
        Me.qtxtPackageCode3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNoCaptionLabel
        Me.qtxtPackageCode3.AssociateLabelText = Nothing
        Me.qtxtPackageCode3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageCode3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageCode3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPackageCode3.ChangeBackColorOnFocus = True
        Me.qtxtPackageCode3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORGeneral
        Me.qtxtPackageCode3.Editable = True
        Me.qtxtPackageCode3.EnforceLowerCase = False
        Me.qtxtPackageCode3.EnforceNormalCase = False
        Me.qtxtPackageCode3.EnforceUpperCase = False
        Me.qtxtPackageCode3.HasAssociateLabel = False
        Me.qtxtPackageCode3.Location = New System.Drawing.Point(390, 185)
        Me.qtxtPackageCode3.MaxLength = 2
        Me.qtxtPackageCode3.MoneyPrecision = 2
        Me.qtxtPackageCode3.Name = "qtxtPackageCode3"
        Me.qtxtPackageCode3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPackageCode3.TabIndex = 18
        '
        'qtxtPackageCode2
        '
        Me.qtxtPackageCode2.AllowNegativeNumbers = False
        Me.qtxtPackageCode2.AssociateLabel = Nothing
        Me.qtxtPackageCode2.AssociateLabelAutoSize = False
        Me.qtxtPackageCode2.AssociateLabelHighlightOnFocus = False
        Me.qtxtPackageCode2.AssociateLabelPadding = 0
        Me.qtxtPackageCode2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNoCaptionLabel
        Me.qtxtPackageCode2.AssociateLabelText = Nothing
        Me.qtxtPackageCode2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageCode2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageCode2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPackageCode2.ChangeBackColorOnFocus = True
        Me.qtxtPackageCode2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORGeneral
        Me.qtxtPackageCode2.Editable = True
        Me.qtxtPackageCode2.EnforceLowerCase = False
        Me.qtxtPackageCode2.EnforceNormalCase = False
        Me.qtxtPackageCode2.EnforceUpperCase = False
        Me.qtxtPackageCode2.HasAssociateLabel = False
        Me.qtxtPackageCode2.Location = New System.Drawing.Point(275, 186)
        Me.qtxtPackageCode2.MaxLength = 2
        Me.qtxtPackageCode2.MoneyPrecision = 2
        Me.qtxtPackageCode2.Name = "qtxtPackageCode2"
        Me.qtxtPackageCode2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPackageCode2.TabIndex = 16
        '
        'qtxtPackageCode1
        '
        Me.qtxtPackageCode1.AllowNegativeNumbers = False
        Me.qtxtPackageCode1.AssociateLabel = Nothing
        Me.qtxtPackageCode1.AssociateLabelAutoSize = False
        Me.qtxtPackageCode1.AssociateLabelHighlightOnFocus = False
        Me.qtxtPackageCode1.AssociateLabelPadding = 0
        Me.qtxtPackageCode1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORNoCaptionLabel
        Me.qtxtPackageCode1.AssociateLabelText = Nothing
        Me.qtxtPackageCode1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageCode1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPackageCode1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPackageCode1.ChangeBackColorOnFocus = True
        Me.qtxtPackageCode1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORGeneral
        Me.qtxtPackageCode1.Editable = True
        Me.qtxtPackageCode1.EnforceLowerCase = False
        Me.qtxtPackageCode1.EnforceNormalCase = False
        Me.qtxtPackageCode1.EnforceUpperCase = False
        Me.qtxtPackageCode1.HasAssociateLabel = False
        Me.qtxtPackageCode1.Location = New System.Drawing.Point(161, 186)
        Me.qtxtPackageCode1.MaxLength = 2
        Me.qtxtPackageCode1.MoneyPrecision = 2
        Me.qtxtPackageCode1.Name = "qtxtPackageCode1"
        Me.qtxtPackageCode1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtPackageCode1.TabIndex = 14
        '
        'TeltanorLabel4
        '
        Me.TeltanorLabel4.AutoSize = True
        Me.TeltanorLabel4.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel4.BorderWidth = 1.3!
        Me.TeltanorLabel4.Location = New System.Drawing.Point(44, 188)
        Me.TeltanorLabel4.Name = "TeltanorLabel4"
        Me.TeltanorLabel4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.Size = New System.Drawing.Size(109, 13)
        Me.TeltanorLabel4.TabIndex = 233
        Me.TeltanorLabel4.Text = "Package/Level Code"
        Me.TeltanorLabel4.WillDrawBorder = True
        '
        'TeltanorLabel20
        '
        Me.TeltanorLabel20.AutoSize = True
        Me.TeltanorLabel20.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel20.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel20.BorderWidth = 1.3!
        Me.TeltanorLabel20.Location = New System.Drawing.Point(666, 189)
        Me.TeltanorLabel20.Name = "TeltanorLabel20"
        Me.TeltanorLabel20.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel20.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel20.TabIndex = 227
        Me.TeltanorLabel20.Text = "/"
        Me.TeltanorLabel20.WillDrawBorder = True
        '
        'TeltanorLabel5
        '
        Me.TeltanorLabel5.AutoSize = True
        Me.TeltanorLabel5.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel5.BorderWidth = 1.3!
        Me.TeltanorLabel5.Location = New System.Drawing.Point(548, 188)
        Me.TeltanorLabel5.Name = "TeltanorLabel5"
        Me.TeltanorLabel5.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel5.TabIndex = 226
        Me.TeltanorLabel5.Text = "/"
        Me.TeltanorLabel5.WillDrawBorder = True
        '
        'TeltanorLabel18
        '
        Me.TeltanorLabel18.AutoSize = True
        Me.TeltanorLabel18.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel18.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel18.BorderWidth = 1.3!
        Me.TeltanorLabel18.Location = New System.Drawing.Point(428, 189)
        Me.TeltanorLabel18.Name = "TeltanorLabel18"
        Me.TeltanorLabel18.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel18.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel18.TabIndex = 225
        Me.TeltanorLabel18.Text = "/"
        Me.TeltanorLabel18.WillDrawBorder = True
        '
        'TeltanorLabel17
        '
        Me.TeltanorLabel17.AutoSize = True
        Me.TeltanorLabel17.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel17.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel17.BorderWidth = 1.3!
        Me.TeltanorLabel17.Location = New System.Drawing.Point(311, 189)
        Me.TeltanorLabel17.Name = "TeltanorLabel17"
        Me.TeltanorLabel17.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel17.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel17.TabIndex = 224
        Me.TeltanorLabel17.Text = "/"
        Me.TeltanorLabel17.WillDrawBorder = True
        '
        'TeltanorLabel7
        '
        Me.TeltanorLabel7.AutoSize = True
        Me.TeltanorLabel7.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel7.BorderWidth = 1.3!
        Me.TeltanorLabel7.Location = New System.Drawing.Point(197, 189)
        Me.TeltanorLabel7.Name = "TeltanorLabel7"
        Me.TeltanorLabel7.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel7.TabIndex = 223
        Me.TeltanorLabel7.Text = "/"
        Me.TeltanorLabel7.WillDrawBorder = True
        '
        'ucBM0230
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.qtxtBxRpTitle)
        Me.Controls.Add(Me.qbttnPackageLevel)
        Me.Controls.Add(Me.TeltanorLabel27)
        Me.Controls.Add(Me.qbttnPackageCode)
        Me.Controls.Add(Me.TeltanorLabel2)
        Me.Controls.Add(Me.qtxtPackageLevel5)
        Me.Controls.Add(Me.qtxtPackageLevel4)
        Me.Controls.Add(Me.qtxtPackageLevel3)
        Me.Controls.Add(Me.qtxtPackageLevel2)
        Me.Controls.Add(Me.qtxtPackageLevel1)
        Me.Controls.Add(Me.qtxtPackageCode5)
        Me.Controls.Add(Me.qtxtPackageCode4)
        Me.Controls.Add(Me.qtxtPackageCode3)
        Me.Controls.Add(Me.qtxtPackageCode2)
        Me.Controls.Add(Me.qtxtPackageCode1)
        Me.Controls.Add(Me.TeltanorLabel4)
        Me.Controls.Add(Me.TeltanorLabel20)
        Me.Controls.Add(Me.TeltanorLabel5)
        Me.Controls.Add(Me.TeltanorLabel18)
        Me.Controls.Add(Me.TeltanorLabel17)
        Me.Controls.Add(Me.TeltanorLabel7)
        Me.Controls.Add(Me.qtxtPlan1)
        Me.Controls.Add(Me.qtxtLevel5)
        Me.Controls.Add(Me.qtxtPlan5)
        Me.Controls.Add(Me.qtxtLevel4)
        Me.Controls.Add(Me.qtxtPlan4)
        Me.Controls.Add(Me.qtxtLevel3)
        Me.Controls.Add(Me.qtxtPlan3)
        Me.Controls.Add(Me.qtxtLevel2)
        Me.Controls.Add(Me.qtxtPlan2)
        Me.Controls.Add(Me.qtxtLevel1)
        Me.Controls.Add(Me.qtxtBU5)
        Me.Controls.Add(Me.qtxtBenefitStatus5)
        Me.Controls.Add(Me.qtxtBenefitStatus4)
        Me.Controls.Add(Me.qtxtBenefitStatus3)
        Me.Controls.Add(Me.qtxtBenefitStatus2)
        Me.Controls.Add(Me.qtxtBenefitStatus1)
        Me.Controls.Add(Me.qtxtBU4)
        Me.Controls.Add(Me.qtxtBU3)
        Me.Controls.Add(Me.qtxtBU2)
        Me.Controls.Add(Me.qtxtBU1)
        Me.Controls.Add(Me.qtxtMFlag)
        Me.Controls.Add(Me.qcmbPrimary)
        Me.Controls.Add(Me.qtxtDFlag)
        Me.Controls.Add(Me.TeltanorLabel41)
        Me.Controls.Add(Me.TeltanorLabel40)
        Me.Controls.Add(Me.TeltanorLabel39)
        Me.Controls.Add(Me.TeltanorLabel38)
        Me.Controls.Add(Me.qbttnLevelCode)
        Me.Controls.Add(Me.TeltanorLabel8)
        Me.Controls.Add(Me.TeltanorLabel3)
        Me.Controls.Add(Me.qbttnPlanCode)
        Me.Controls.Add(Me.qbttnBenefitStatus)
        Me.Controls.Add(Me.TeltanorLabel16)
        Me.Controls.Add(Me.TeltanorLabel43)
        Me.Controls.Add(Me.TeltanorLabel24)
        Me.Controls.Add(Me.TeltanorLabel19)
        Me.Controls.Add(Me.qbttnBU)
        Me.Controls.Add(Me.TeltanorLabel1)
        Me.Controls.Add(Me.qcmbBxSort)
        Me.Controls.Add(Me.qcmbPkgPlanDetail)
        Me.Controls.Add(Me.qcmbCobra)
        Me.Controls.Add(Me.TeltanorLabel21)
        Me.Controls.Add(Me.TeltanorLabel22)
        Me.Controls.Add(Me.TeltanorLabel23)
        Me.Controls.Add(Me.TeltanorLabel29)
        Me.Controls.Add(Me.TeltanorLabel30)
        Me.Controls.Add(Me.TeltanorLabel34)
        Me.Controls.Add(Me.qdateStart)
        Me.Controls.Add(Me.TeltanorLabel35)
        Me.Controls.Add(Me.TeltanorLabel32)
        Me.Controls.Add(Me.qcmbSection125)
        Me.Name = "ucBM0230"
        Me.Size = New System.Drawing.Size(800, 656)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents qtxtPlan1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLevel5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPlan5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLevel4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPlan4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLevel3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPlan3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLevel2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPlan2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLevel1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBenefitStatus5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBenefitStatus4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBenefitStatus3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBenefitStatus2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBenefitStatus1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBxRpTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtMFlag As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtDFlag As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel41 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel40 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel39 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel38 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qbttnLevelCode As System.Windows.Forms.Button
    Friend WithEvents TeltanorLabel8 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qbttnBenefitStatus As System.Windows.Forms.Button
    Friend WithEvents qbttnPlanCode As System.Windows.Forms.Button
    Friend WithEvents TeltanorLabel3 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel16 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel43 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel24 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel19 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qbttnBU As System.Windows.Forms.Button
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbPkgPlanDetail As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbBxSort As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel21 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel22 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbCobra As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel23 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel29 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdateStart As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorLabel30 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel34 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel35 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel32 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbSection125 As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbPrimary As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qbttnPackageLevel As System.Windows.Forms.Button
    Friend WithEvents TeltanorLabel27 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qbttnPackageCode As System.Windows.Forms.Button
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtPackageLevel5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPackageLevel4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPackageLevel3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPackageLevel2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPackageLevel1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPackageCode5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPackageCode4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPackageCode3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPackageCode2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPackageCode1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel4 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel20 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel5 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel18 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel17 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel7 As TELTANORSystem.GUI.Controls.TELTANORLabel

End Class
