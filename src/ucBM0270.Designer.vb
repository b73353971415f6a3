Imports System.ComponentModel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucBM0270
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.qtxtVendor5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtVendor4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtVendor3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtVendor2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtVendor1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.tabctrlReports = New System.Windows.Forms.TabControl()
        Me.tabReportSelections = New System.Windows.Forms.TabPage()
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbPosted = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qtxtPlan1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPlanTo = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPlanFrom = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLevel5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPlan5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLevel4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPlan4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLevel3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPlan3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLevel2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtPlan2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtLevel1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel42 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qbttnPlanRange = New System.Windows.Forms.Button()
        Me.TeltanorLabel41 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel40 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel39 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel38 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel17 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel18 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel19 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel20 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qbttnPlanCode = New System.Windows.Forms.Button()
        Me.TeltanorLabel43 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qbttnLevelCode = New System.Windows.Forms.Button()
        Me.qtxtBenefitStatus5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBenefitStatus4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBenefitStatus3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBenefitStatus2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBenefitStatus1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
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
        Me.TeltanorLabel24 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qbttnRC = New System.Windows.Forms.Button()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qbttnBenefitStatus = New System.Windows.Forms.Button()
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qbttnBU = New System.Windows.Forms.Button()
        Me.TeltanorLabel22 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbBxSort = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel21 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtBxRpTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel6 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel25 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbActive = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel26 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbPremiumAmounts = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.tabctrlReports.SuspendLayout()
        Me.tabReportSelections.SuspendLayout()
        Me.SuspendLayout()
        '
        'qtxtVendor5
        '
        Me.qtxtVendor5.AllowNegativeNumbers = False
        Me.qtxtVendor5.AssociateLabel = Nothing
        Me.qtxtVendor5.AssociateLabelAutoSize = False
        Me.qtxtVendor5.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendor5.AssociateLabelPadding = 0
        Me.qtxtVendor5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLblPositionLeft
        Me.qtxtVendor5.AssociateLabelText = Nothing
        Me.qtxtVendor5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendor5.ChangeBackColorOnFocus = True
        Me.qtxtVendor5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTxtSpecNoSpecification
        Me.qtxtVendor5.Editable = True
        Me.qtxtVendor5.EnforceLowerCase = False
        Me.qtxtVendor5.EnforceNormalCase = False
        Me.qtxtVendor5.EnforceUpperCase = False
        Me.qtxtVendor5.HasAssociateLabel = False
        Me.qtxtVendor5.Location = New System.Drawing.Point(462, 244)
        Me.qtxtVendor5.MaxLength = 6
        Me.qtxtVendor5.MoneyPrecision = 2
        Me.qtxtVendor5.Name = "qtxtVendor5"
        Me.qtxtVendor5.Size = New System.Drawing.Size(62, 20)
        Me.qtxtVendor5.TabIndex = 51
        '
        'qtxtVendor4
        '
        Me.qtxtVendor4.AllowNegativeNumbers = False
        Me.qtxtVendor4.AssociateLabel = Nothing
        Me.qtxtVendor4.AssociateLabelAutoSize = False
        Me.qtxtVendor4.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendor4.AssociateLabelPadding = 0
        Me.qtxtVendor4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLblPositionLeft
        Me.qtxtVendor4.AssociateLabelText = Nothing
        Me.qtxtVendor4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendor4.ChangeBackColorOnFocus = True
        Me.qtxtVendor4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTxtSpecNoSpecification
        Me.qtxtVendor4.Editable = True
        Me.qtxtVendor4.EnforceLowerCase = False
        Me.qtxtVendor4.EnforceNormalCase = False
        Me.qtxtVendor4.EnforceUpperCase = False
        Me.qtxtVendor4.HasAssociateLabel = False
        Me.qtxtVendor4.Location = New System.Drawing.Point(379, 244)
        Me.qtxtVendor4.MaxLength = 6
        Me.qtxtVendor4.MoneyPrecision = 2
        Me.qtxtVendor4.Name = "qtxtVendor4"
        Me.qtxtVendor4.Size = New System.Drawing.Size(62, 20)
        Me.qtxtVendor4.TabIndex = 50
        '
        'qtxtVendor3
        '
        Me.qtxtVendor3.AllowNegativeNumbers = False
        Me.qtxtVendor3.AssociateLabel = Nothing
        Me.qtxtVendor3.AssociateLabelAutoSize = False
        Me.qtxtVendor3.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendor3.AssociateLabelPadding = 0
        Me.qtxtVendor3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLblPositionLeft
        Me.qtxtVendor3.AssociateLabelText = Nothing
        Me.qtxtVendor3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendor3.ChangeBackColorOnFocus = True
        Me.qtxtVendor3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTxtSpecNoSpecification
        Me.qtxtVendor3.Editable = True
        Me.qtxtVendor3.EnforceLowerCase = False
        Me.qtxtVendor3.EnforceNormalCase = False
        Me.qtxtVendor3.EnforceUpperCase = False
        Me.qtxtVendor3.HasAssociateLabel = False
        Me.qtxtVendor3.Location = New System.Drawing.Point(296, 244)
        Me.qtxtVendor3.MaxLength = 6
        Me.qtxtVendor3.MoneyPrecision = 2
        Me.qtxtVendor3.Name = "qtxtVendor3"
        Me.qtxtVendor3.Size = New System.Drawing.Size(62, 20)
        Me.qtxtVendor3.TabIndex = 49
        '
        'qtxtVendor2
        '
        Me.qtxtVendor2.AllowNegativeNumbers = False
        Me.qtxtVendor2.AssociateLabel = Nothing
        Me.qtxtVendor2.AssociateLabelAutoSize = False
        Me.qtxtVendor2.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendor2.AssociateLabelPadding = 0
        Me.qtxtVendor2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLblPositionLeft
        Me.qtxtVendor2.AssociateLabelText = Nothing
        Me.qtxtVendor2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendor2.ChangeBackColorOnFocus = True
        Me.qtxtVendor2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTxtSpecNoSpecification
        Me.qtxtVendor2.Editable = True
        Me.qtxtVendor2.EnforceLowerCase = False
        Me.qtxtVendor2.EnforceNormalCase = False
        Me.qtxtVendor2.EnforceUpperCase = False
        Me.qtxtVendor2.HasAssociateLabel = False
        Me.qtxtVendor2.Location = New System.Drawing.Point(213, 244)
        Me.qtxtVendor2.MaxLength = 6
        Me.qtxtVendor2.MoneyPrecision = 2
        Me.qtxtVendor2.Name = "qtxtVendor2"
        Me.qtxtVendor2.Size = New System.Drawing.Size(62, 20)
        Me.qtxtVendor2.TabIndex = 48
        '
        'qtxtVendor1
        '
        Me.qtxtVendor1.AllowNegativeNumbers = False
        Me.qtxtVendor1.AssociateLabel = Nothing
        Me.qtxtVendor1.AssociateLabelAutoSize = False
        Me.qtxtVendor1.AssociateLabelHighlightOnFocus = False
        Me.qtxtVendor1.AssociateLabelPadding = 0
        Me.qtxtVendor1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLblPositionLeft
        Me.qtxtVendor1.AssociateLabelText = Nothing
        Me.qtxtVendor1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtVendor1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtVendor1.ChangeBackColorOnFocus = True
        Me.qtxtVendor1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTxtSpecNoSpecification
        Me.qtxtVendor1.Editable = True
        Me.qtxtVendor1.EnforceLowerCase = False
        Me.qtxtVendor1.EnforceNormalCase = False
        Me.qtxtVendor1.EnforceUpperCase = False
        Me.qtxtVendor1.HasAssociateLabel = False
        Me.qtxtVendor1.Location = New System.Drawing.Point(134, 247)
        Me.qtxtVendor1.MaxLength = 6
        Me.qtxtVendor1.MoneyPrecision = 2
        Me.qtxtVendor1.Name = "qtxtVendor1"
        Me.qtxtVendor1.Size = New System.Drawing.Size(62, 20)
        Me.qtxtVendor1.TabIndex = 47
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
        Me.tabReportSelections.Controls.Add(Me.qcmbPosted)
        Me.tabReportSelections.Controls.Add(Me.qtxtPlan1)
        Me.tabReportSelections.Controls.Add(Me.qtxtPlanTo)
        Me.tabReportSelections.Controls.Add(Me.qtxtPlanFrom)
        Me.tabReportSelections.Controls.Add(Me.qtxtLevel5)
        Me.tabReportSelections.Controls.Add(Me.qtxtPlan5)
        Me.tabReportSelections.Controls.Add(Me.qtxtLevel4)
        Me.tabReportSelections.Controls.Add(Me.qtxtPlan4)
        Me.tabReportSelections.Controls.Add(Me.qtxtLevel3)
        Me.tabReportSelections.Controls.Add(Me.qtxtPlan3)
        Me.tabReportSelections.Controls.Add(Me.qtxtLevel2)
        Me.tabReportSelections.Controls.Add(Me.qtxtPlan2)
        Me.tabReportSelections.Controls.Add(Me.qtxtLevel1)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel42)
        Me.tabReportSelections.Controls.Add(Me.qbttnPlanRange)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel41)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel40)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel39)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel38)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel17)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel18)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel19)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel20)
        Me.tabReportSelections.Controls.Add(Me.qbttnPlanCode)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel43)
        Me.tabReportSelections.Controls.Add(Me.qbttnLevelCode)
        Me.tabReportSelections.Controls.Add(Me.qtxtBenefitStatus5)
        Me.tabReportSelections.Controls.Add(Me.qtxtBenefitStatus4)
        Me.tabReportSelections.Controls.Add(Me.qtxtBenefitStatus3)
        Me.tabReportSelections.Controls.Add(Me.qtxtBenefitStatus2)
        Me.tabReportSelections.Controls.Add(Me.qtxtBenefitStatus1)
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
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel24)
        Me.tabReportSelections.Controls.Add(Me.qbttnRC)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel2)
        Me.tabReportSelections.Controls.Add(Me.qbttnBenefitStatus)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel1)
        Me.tabReportSelections.Controls.Add(Me.qbttnBU)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel22)
        Me.tabReportSelections.Controls.Add(Me.qcmbBxSort)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel21)
        Me.tabReportSelections.Controls.Add(Me.qtxtBxRpTitle)
        Me.tabReportSelections.Controls.Add(Me.qtxtVendor5)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel6)
        Me.tabReportSelections.Controls.Add(Me.qtxtVendor4)
        Me.tabReportSelections.Controls.Add(Me.qtxtVendor3)
        Me.tabReportSelections.Controls.Add(Me.qtxtVendor2)
        Me.tabReportSelections.Controls.Add(Me.qtxtVendor1)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel25)
        Me.tabReportSelections.Controls.Add(Me.qcmbActive)
        Me.tabReportSelections.Controls.Add(Me.TeltanorLabel26)
        Me.tabReportSelections.Controls.Add(Me.qcmbPremiumAmounts)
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
        Me.TeltanorLabel3.Location = New System.Drawing.Point(65, 330)
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.Size = New System.Drawing.Size(60, 13)
        Me.TeltanorLabel3.TabIndex = 176
        Me.TeltanorLabel3.Text = "Not Posted"
        Me.TeltanorLabel3.WillDrawBorder = True
        '
        'qcmbPosted
        '
        Me.qcmbPosted.AssociateLabel = Nothing
        Me.qcmbPosted.AssociateLabelAutoSize = False
        Me.qcmbPosted.AssociateLabelHighlightOnFocus = False
        Me.qcmbPosted.AssociateLabelPadding = 0
        Me.qcmbPosted.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLblPositionLeft
        Me.qcmbPosted.AssociateLabelText = Nothing
        Me.qcmbPosted.BackColor = System.Drawing.Color.White
        Me.qcmbPosted.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbPosted.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbPosted.Editable = True
        Me.qcmbPosted.FormattingEnabled = True
        Me.qcmbPosted.GrowOnGotFocus = False
        Me.qcmbPosted.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.TELTANORCtlGTFNone
        Me.qcmbPosted.HasAssociateLabel = False
        Me.qcmbPosted.IsMasterFile = False
        Me.qcmbPosted.Location = New System.Drawing.Point(133, 327)
        Me.qcmbPosted.Name = "qcmbPosted"
        Me.qcmbPosted.Size = New System.Drawing.Size(53, 21)
        Me.qcmbPosted.TabIndex = 177
        '
        'qtxtPlan1
        '
        Me.qtxtPlan1.AllowNegativeNumbers = False
        Me.qtxtPlan1.AssociateLabel = Nothing
        Me.qtxtPlan1.AssociateLabelAutoSize = False
        Me.qtxtPlan1.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlan1.AssociateLabelPadding = 0
        Me.qtxtPlan1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLblPositionLeft
        Me.qtxtPlan1.AssociateLabelText = Nothing
        Me.qtxtPlan1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPlan1.ChangeBackColorOnFocus = True
        Me.qtxtPlan1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTxtSpecNoSpecification
        Me.qtxtPlan1.Editable = True
        Me.qtxtPlan1.EnforceLowerCase = False
        Me.qtxtPlan1.EnforceNormalCase = False
        Me.qtxtPlan1.EnforceUpperCase = False
        Me.qtxtPlan1.HasAssociateLabel = False
        Me.qtxtPlan1.Location = New System.Drawing.Point(133, 162)
        Me.qtxtPlan1.MaxLength = 4
        Me.qtxtPlan1.MoneyPrecision = 2
        Me.qtxtPlan1.Name = "qtxtPlan1"
        Me.qtxtPlan1.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlan1.TabIndex = 30
        '
        'qtxtPlanTo
        '
        Me.qtxtPlanTo.AllowNegativeNumbers = False
        Me.qtxtPlanTo.AssociateLabel = Nothing
        Me.qtxtPlanTo.AssociateLabelAutoSize = False
        Me.qtxtPlanTo.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlanTo.AssociateLabelPadding = 0
        Me.qtxtPlanTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLblPositionLeft
        Me.qtxtPlanTo.AssociateLabelText = Nothing
        Me.qtxtPlanTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlanTo.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlanTo.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPlanTo.ChangeBackColorOnFocus = True
        Me.qtxtPlanTo.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTxtSpecNoSpecification
        Me.qtxtPlanTo.Editable = True
        Me.qtxtPlanTo.EnforceLowerCase = False
        Me.qtxtPlanTo.EnforceNormalCase = False
        Me.qtxtPlanTo.EnforceUpperCase = False
        Me.qtxtPlanTo.HasAssociateLabel = False
        Me.qtxtPlanTo.Location = New System.Drawing.Point(186, 221)
        Me.qtxtPlanTo.MaxLength = 4
        Me.qtxtPlanTo.MoneyPrecision = 2
        Me.qtxtPlanTo.Name = "qtxtPlanTo"
        Me.qtxtPlanTo.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlanTo.TabIndex = 46
        '
        'qtxtPlanFrom
        '
        Me.qtxtPlanFrom.AllowNegativeNumbers = False
        Me.qtxtPlanFrom.AssociateLabel = Nothing
        Me.qtxtPlanFrom.AssociateLabelAutoSize = False
        Me.qtxtPlanFrom.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlanFrom.AssociateLabelPadding = 0
        Me.qtxtPlanFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLblPositionLeft
        Me.qtxtPlanFrom.AssociateLabelText = Nothing
        Me.qtxtPlanFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlanFrom.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlanFrom.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPlanFrom.ChangeBackColorOnFocus = True
        Me.qtxtPlanFrom.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTxtSpecNoSpecification
        Me.qtxtPlanFrom.Editable = True
        Me.qtxtPlanFrom.EnforceLowerCase = False
        Me.qtxtPlanFrom.EnforceNormalCase = False
        Me.qtxtPlanFrom.EnforceUpperCase = False
        Me.qtxtPlanFrom.HasAssociateLabel = False
        Me.qtxtPlanFrom.Location = New System.Drawing.Point(133, 221)
        Me.qtxtPlanFrom.MaxLength = 4
        Me.qtxtPlanFrom.MoneyPrecision = 2
        Me.qtxtPlanFrom.Name = "qtxtPlanFrom"
        Me.qtxtPlanFrom.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlanFrom.TabIndex = 45
        '
        'qtxtLevel5
        '
        Me.qtxtLevel5.AllowNegativeNumbers = False
        Me.qtxtLevel5.AssociateLabel = Nothing
        Me.qtxtLevel5.AssociateLabelAutoSize = False
        Me.qtxtLevel5.AssociateLabelHighlightOnFocus = False
        Me.qtxtLevel5.AssociateLabelPadding = 0
        Me.qtxtLevel5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLblPositionLeft
        Me.qtxtLevel5.AssociateLabelText = Nothing
        Me.qtxtLevel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLevel5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLevel5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLevel5.ChangeBackColorOnFocus = True
        Me.qtxtLevel5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTxtSpecNoSpecification
        Me.qtxtLevel5.Editable = True
        Me.qtxtLevel5.EnforceLowerCase = False
        Me.qtxtLevel5.EnforceNormalCase = False
        Me.qtxtLevel5.EnforceUpperCase = False
        Me.qtxtLevel5.HasAssociateLabel = False
        Me.qtxtLevel5.Location = New System.Drawing.Point(611, 162)
        Me.qtxtLevel5.MaxLength = 4
        Me.qtxtLevel5.MoneyPrecision = 2
        Me.qtxtLevel5.Name = "qtxtLevel5"
        Me.qtxtLevel5.Size = New System.Drawing.Size(47, 20)
        Me.qtxtLevel5.TabIndex = 44
        '
        'qtxtPlan5
        '
        Me.qtxtPlan5.AllowNegativeNumbers = False
        Me.qtxtPlan5.AssociateLabel = Nothing
        Me.qtxtPlan5.AssociateLabelAutoSize = False
        Me.qtxtPlan5.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlan5.AssociateLabelPadding = 0
        Me.qtxtPlan5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLblPositionLeft
        Me.qtxtPlan5.AssociateLabelText = Nothing
        Me.qtxtPlan5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPlan5.ChangeBackColorOnFocus = True
        Me.qtxtPlan5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTxtSpecNoSpecification
        Me.qtxtPlan5.Editable = True
        Me.qtxtPlan5.EnforceLowerCase = False
        Me.qtxtPlan5.EnforceNormalCase = False
        Me.qtxtPlan5.EnforceUpperCase = False
        Me.qtxtPlan5.HasAssociateLabel = False
        Me.qtxtPlan5.Location = New System.Drawing.Point(558, 162)
        Me.qtxtPlan5.MaxLength = 4
        Me.qtxtPlan5.MoneyPrecision = 2
        Me.qtxtPlan5.Name = "qtxtPlan5"
        Me.qtxtPlan5.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlan5.TabIndex = 42
        '
        'qtxtLevel4
        '
        Me.qtxtLevel4.AllowNegativeNumbers = False
        Me.qtxtLevel4.AssociateLabel = Nothing
        Me.qtxtLevel4.AssociateLabelAutoSize = False
        Me.qtxtLevel4.AssociateLabelHighlightOnFocus = False
        Me.qtxtLevel4.AssociateLabelPadding = 0
        Me.qtxtLevel4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLblPositionLeft
        Me.qtxtLevel4.AssociateLabelText = Nothing
        Me.qtxtLevel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLevel4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLevel4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLevel4.ChangeBackColorOnFocus = True
        Me.qtxtLevel4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTxtSpecNoSpecification
        Me.qtxtLevel4.Editable = True
        Me.qtxtLevel4.EnforceLowerCase = False
        Me.qtxtLevel4.EnforceNormalCase = False
        Me.qtxtLevel4.EnforceUpperCase = False
        Me.qtxtLevel4.HasAssociateLabel = False
        Me.qtxtLevel4.Location = New System.Drawing.Point(505, 162)
        Me.qtxtLevel4.MaxLength = 4
        Me.qtxtLevel4.MoneyPrecision = 2
        Me.qtxtLevel4.Name = "qtxtLevel4"
        Me.qtxtLevel4.Size = New System.Drawing.Size(47, 20)
        Me.qtxtLevel4.TabIndex = 41
        '
        'qtxtPlan4
        '
        Me.qtxtPlan4.AllowNegativeNumbers = False
        Me.qtxtPlan4.AssociateLabel = Nothing
        Me.qtxtPlan4.AssociateLabelAutoSize = False
        Me.qtxtPlan4.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlan4.AssociateLabelPadding = 0
        Me.qtxtPlan4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLblPositionLeft
        Me.qtxtPlan4.AssociateLabelText = Nothing
        Me.qtxtPlan4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPlan4.ChangeBackColorOnFocus = True
        Me.qtxtPlan4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTxtSpecNoSpecification
        Me.qtxtPlan4.Editable = True
        Me.qtxtPlan4.EnforceLowerCase = False
        Me.qtxtPlan4.EnforceNormalCase = False
        Me.qtxtPlan4.EnforceUpperCase = False
        Me.qtxtPlan4.HasAssociateLabel = False
        Me.qtxtPlan4.Location = New System.Drawing.Point(452, 162)
        Me.qtxtPlan4.MaxLength = 4
        Me.qtxtPlan4.MoneyPrecision = 2
        Me.qtxtPlan4.Name = "qtxtPlan4"
        Me.qtxtPlan4.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlan4.TabIndex = 39
        '
        'qtxtLevel3
        '
        Me.qtxtLevel3.AllowNegativeNumbers = False
        Me.qtxtLevel3.AssociateLabel = Nothing
        Me.qtxtLevel3.AssociateLabelAutoSize = False
        Me.qtxtLevel3.AssociateLabelHighlightOnFocus = False
        Me.qtxtLevel3.AssociateLabelPadding = 0
        Me.qtxtLevel3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLblPositionLeft
        Me.qtxtLevel3.AssociateLabelText = Nothing
        Me.qtxtLevel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLevel3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLevel3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLevel3.ChangeBackColorOnFocus = True
        Me.qtxtLevel3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTxtSpecNoSpecification
        Me.qtxtLevel3.Editable = True
        Me.qtxtLevel3.EnforceLowerCase = False
        Me.qtxtLevel3.EnforceNormalCase = False
        Me.qtxtLevel3.EnforceUpperCase = False
        Me.qtxtLevel3.HasAssociateLabel = False
        Me.qtxtLevel3.Location = New System.Drawing.Point(398, 162)
        Me.qtxtLevel3.MaxLength = 4
        Me.qtxtLevel3.MoneyPrecision = 2
        Me.qtxtLevel3.Name = "qtxtLevel3"
        Me.qtxtLevel3.Size = New System.Drawing.Size(47, 20)
        Me.qtxtLevel3.TabIndex = 38
        '
        'qtxtPlan3
        '
        Me.qtxtPlan3.AllowNegativeNumbers = False
        Me.qtxtPlan3.AssociateLabel = Nothing
        Me.qtxtPlan3.AssociateLabelAutoSize = False
        Me.qtxtPlan3.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlan3.AssociateLabelPadding = 0
        Me.qtxtPlan3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLblPositionLeft
        Me.qtxtPlan3.AssociateLabelText = Nothing
        Me.qtxtPlan3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPlan3.ChangeBackColorOnFocus = True
        Me.qtxtPlan3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTxtSpecNoSpecification
        Me.qtxtPlan3.Editable = True
        Me.qtxtPlan3.EnforceLowerCase = False
        Me.qtxtPlan3.EnforceNormalCase = False
        Me.qtxtPlan3.EnforceUpperCase = False
        Me.qtxtPlan3.HasAssociateLabel = False
        Me.qtxtPlan3.Location = New System.Drawing.Point(345, 162)
        Me.qtxtPlan3.MaxLength = 4
        Me.qtxtPlan3.MoneyPrecision = 2
        Me.qtxtPlan3.Name = "qtxtPlan3"
        Me.qtxtPlan3.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlan3.TabIndex = 36
        '
        'qtxtLevel2
        '
        Me.qtxtLevel2.AllowNegativeNumbers = False
        Me.qtxtLevel2.AssociateLabel = Nothing
        Me.qtxtLevel2.AssociateLabelAutoSize = False
        Me.qtxtLevel2.AssociateLabelHighlightOnFocus = False
        Me.qtxtLevel2.AssociateLabelPadding = 0
        Me.qtxtLevel2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLblPositionLeft
        Me.qtxtLevel2.AssociateLabelText = Nothing
        Me.qtxtLevel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLevel2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLevel2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLevel2.ChangeBackColorOnFocus = True
        Me.qtxtLevel2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTxtSpecNoSpecification
        Me.qtxtLevel2.Editable = True
        Me.qtxtLevel2.EnforceLowerCase = False
        Me.qtxtLevel2.EnforceNormalCase = False
        Me.qtxtLevel2.EnforceUpperCase = False
        Me.qtxtLevel2.HasAssociateLabel = False
        Me.qtxtLevel2.Location = New System.Drawing.Point(292, 162)
        Me.qtxtLevel2.MaxLength = 4
        Me.qtxtLevel2.MoneyPrecision = 2
        Me.qtxtLevel2.Name = "qtxtLevel2"
        Me.qtxtLevel2.Size = New System.Drawing.Size(47, 20)
        Me.qtxtLevel2.TabIndex = 35
        '
        'qtxtPlan2
        '
        Me.qtxtPlan2.AllowNegativeNumbers = False
        Me.qtxtPlan2.AssociateLabel = Nothing
        Me.qtxtPlan2.AssociateLabelAutoSize = False
        Me.qtxtPlan2.AssociateLabelHighlightOnFocus = False
        Me.qtxtPlan2.AssociateLabelPadding = 0
        Me.qtxtPlan2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLblPositionLeft
        Me.qtxtPlan2.AssociateLabelText = Nothing
        Me.qtxtPlan2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtPlan2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtPlan2.ChangeBackColorOnFocus = True
        Me.qtxtPlan2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTxtSpecNoSpecification
        Me.qtxtPlan2.Editable = True
        Me.qtxtPlan2.EnforceLowerCase = False
        Me.qtxtPlan2.EnforceNormalCase = False
        Me.qtxtPlan2.EnforceUpperCase = False
        Me.qtxtPlan2.HasAssociateLabel = False
        Me.qtxtPlan2.Location = New System.Drawing.Point(239, 162)
        Me.qtxtPlan2.MaxLength = 4
        Me.qtxtPlan2.MoneyPrecision = 2
        Me.qtxtPlan2.Name = "qtxtPlan2"
        Me.qtxtPlan2.Size = New System.Drawing.Size(47, 20)
        Me.qtxtPlan2.TabIndex = 33
        '
        'qtxtLevel1
        '
        Me.qtxtLevel1.AllowNegativeNumbers = False
        Me.qtxtLevel1.AssociateLabel = Nothing
        Me.qtxtLevel1.AssociateLabelAutoSize = False
        Me.qtxtLevel1.AssociateLabelHighlightOnFocus = False
        Me.qtxtLevel1.AssociateLabelPadding = 0
        Me.qtxtLevel1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLblPositionLeft
        Me.qtxtLevel1.AssociateLabelText = Nothing
        Me.qtxtLevel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLevel1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtLevel1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtLevel1.ChangeBackColorOnFocus = True
        Me.qtxtLevel1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTxtSpecNoSpecification
        Me.qtxtLevel1.Editable = True
        Me.qtxtLevel1.EnforceLowerCase = False
        Me.qtxtLevel1.EnforceNormalCase = False
        Me.qtxtLevel1.EnforceUpperCase = False
        Me.qtxtLevel1.HasAssociateLabel = False
        Me.qtxtLevel1.Location = New System.Drawing.Point(186, 162)
        Me.qtxtLevel1.MaxLength = 4
        Me.qtxtLevel1.MoneyPrecision = 2
        Me.qtxtLevel1.Name = "qtxtLevel1"
        Me.qtxtLevel1.Size = New System.Drawing.Size(47, 20)
        Me.qtxtLevel1.TabIndex = 32
        '
        'TeltanorLabel42
        '
        Me.TeltanorLabel42.AutoSize = True
        Me.TeltanorLabel42.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel42.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel42.BorderWidth = 1.3!
        Me.TeltanorLabel42.Location = New System.Drawing.Point(177, 224)
        Me.TeltanorLabel42.Name = "TeltanorLabel42"
        Me.TeltanorLabel42.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel42.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel42.TabIndex = 173
        Me.TeltanorLabel42.Text = "/"
        Me.TeltanorLabel42.WillDrawBorder = True
        '
        'qbttnPlanRange
        '
        Me.qbttnPlanRange.Location = New System.Drawing.Point(34, 217)
        Me.qbttnPlanRange.Name = "qbttnPlanRange"
        Me.qbttnPlanRange.Size = New System.Drawing.Size(26, 26)
        Me.qbttnPlanRange.TabIndex = 172
        Me.qbttnPlanRange.TabStop = False
        Me.qbttnPlanRange.UseVisualStyleBackColor = True
        '
        'TeltanorLabel41
        '
        Me.TeltanorLabel41.AutoSize = True
        Me.TeltanorLabel41.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel41.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel41.BorderWidth = 1.3!
        Me.TeltanorLabel41.Location = New System.Drawing.Point(602, 165)
        Me.TeltanorLabel41.Name = "TeltanorLabel41"
        Me.TeltanorLabel41.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel41.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel41.TabIndex = 43
        Me.TeltanorLabel41.Text = "/"
        Me.TeltanorLabel41.WillDrawBorder = True
        '
        'TeltanorLabel40
        '
        Me.TeltanorLabel40.AutoSize = True
        Me.TeltanorLabel40.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel40.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel40.BorderWidth = 1.3!
        Me.TeltanorLabel40.Location = New System.Drawing.Point(496, 165)
        Me.TeltanorLabel40.Name = "TeltanorLabel40"
        Me.TeltanorLabel40.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel40.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel40.TabIndex = 40
        Me.TeltanorLabel40.Text = "/"
        Me.TeltanorLabel40.WillDrawBorder = True
        '
        'TeltanorLabel39
        '
        Me.TeltanorLabel39.AutoSize = True
        Me.TeltanorLabel39.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel39.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel39.BorderWidth = 1.3!
        Me.TeltanorLabel39.Location = New System.Drawing.Point(389, 165)
        Me.TeltanorLabel39.Name = "TeltanorLabel39"
        Me.TeltanorLabel39.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel39.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel39.TabIndex = 37
        Me.TeltanorLabel39.Text = "/"
        Me.TeltanorLabel39.WillDrawBorder = True
        '
        'TeltanorLabel38
        '
        Me.TeltanorLabel38.AutoSize = True
        Me.TeltanorLabel38.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel38.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel38.BorderWidth = 1.3!
        Me.TeltanorLabel38.Location = New System.Drawing.Point(283, 165)
        Me.TeltanorLabel38.Name = "TeltanorLabel38"
        Me.TeltanorLabel38.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel38.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel38.TabIndex = 34
        Me.TeltanorLabel38.Text = "/"
        Me.TeltanorLabel38.WillDrawBorder = True
        '
        'TeltanorLabel17
        '
        Me.TeltanorLabel17.AutoSize = True
        Me.TeltanorLabel17.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel17.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel17.BorderWidth = 1.3!
        Me.TeltanorLabel17.Location = New System.Drawing.Point(184, 196)
        Me.TeltanorLabel17.Name = "TeltanorLabel17"
        Me.TeltanorLabel17.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel17.Size = New System.Drawing.Size(118, 13)
        Me.TeltanorLabel17.TabIndex = 166
        Me.TeltanorLabel17.Text = "Select Plan Level Code"
        Me.TeltanorLabel17.WillDrawBorder = True
        '
        'TeltanorLabel18
        '
        Me.TeltanorLabel18.AutoSize = True
        Me.TeltanorLabel18.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel18.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel18.BorderWidth = 1.3!
        Me.TeltanorLabel18.Location = New System.Drawing.Point(37, 196)
        Me.TeltanorLabel18.Name = "TeltanorLabel18"
        Me.TeltanorLabel18.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel18.Size = New System.Drawing.Size(89, 13)
        Me.TeltanorLabel18.TabIndex = 164
        Me.TeltanorLabel18.Text = "Select Plan Code"
        Me.TeltanorLabel18.WillDrawBorder = True
        '
        'TeltanorLabel19
        '
        Me.TeltanorLabel19.AutoSize = True
        Me.TeltanorLabel19.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel19.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel19.BorderWidth = 1.3!
        Me.TeltanorLabel19.Location = New System.Drawing.Point(66, 224)
        Me.TeltanorLabel19.Name = "TeltanorLabel19"
        Me.TeltanorLabel19.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel19.Size = New System.Drawing.Size(63, 13)
        Me.TeltanorLabel19.TabIndex = 163
        Me.TeltanorLabel19.Text = "Plan Range"
        Me.TeltanorLabel19.WillDrawBorder = True
        '
        'TeltanorLabel20
        '
        Me.TeltanorLabel20.AutoSize = True
        Me.TeltanorLabel20.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel20.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel20.BorderWidth = 1.3!
        Me.TeltanorLabel20.Location = New System.Drawing.Point(177, 165)
        Me.TeltanorLabel20.Name = "TeltanorLabel20"
        Me.TeltanorLabel20.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel20.Size = New System.Drawing.Size(12, 13)
        Me.TeltanorLabel20.TabIndex = 31
        Me.TeltanorLabel20.Text = "/"
        Me.TeltanorLabel20.WillDrawBorder = True
        '
        'qbttnPlanCode
        '
        Me.qbttnPlanCode.Location = New System.Drawing.Point(133, 189)
        Me.qbttnPlanCode.Name = "qbttnPlanCode"
        Me.qbttnPlanCode.Size = New System.Drawing.Size(26, 26)
        Me.qbttnPlanCode.TabIndex = 165
        Me.qbttnPlanCode.TabStop = False
        Me.qbttnPlanCode.UseVisualStyleBackColor = True
        '
        'TeltanorLabel43
        '
        Me.TeltanorLabel43.AutoSize = True
        Me.TeltanorLabel43.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel43.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel43.BorderWidth = 1.3!
        Me.TeltanorLabel43.Location = New System.Drawing.Point(39, 165)
        Me.TeltanorLabel43.Name = "TeltanorLabel43"
        Me.TeltanorLabel43.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel43.Size = New System.Drawing.Size(87, 13)
        Me.TeltanorLabel43.TabIndex = 161
        Me.TeltanorLabel43.Text = "Plan Code/Level"
        Me.TeltanorLabel43.WillDrawBorder = True
        '
        'qbttnLevelCode
        '
        Me.qbttnLevelCode.Location = New System.Drawing.Point(308, 189)
        Me.qbttnLevelCode.Name = "qbttnLevelCode"
        Me.qbttnLevelCode.Size = New System.Drawing.Size(26, 26)
        Me.qbttnLevelCode.TabIndex = 167
        Me.qbttnLevelCode.TabStop = False
        Me.qbttnLevelCode.UseVisualStyleBackColor = True
        '
        'qtxtBenefitStatus5
        '
        Me.qtxtBenefitStatus5.AllowNegativeNumbers = False
        Me.qtxtBenefitStatus5.AssociateLabel = Nothing
        Me.qtxtBenefitStatus5.AssociateLabelAutoSize = False
        Me.qtxtBenefitStatus5.AssociateLabelHighlightOnFocus = False
        Me.qtxtBenefitStatus5.AssociateLabelPadding = 0
        Me.qtxtBenefitStatus5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLblPositionLeft
        Me.qtxtBenefitStatus5.AssociateLabelText = Nothing
        Me.qtxtBenefitStatus5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBenefitStatus5.ChangeBackColorOnFocus = True
        Me.qtxtBenefitStatus5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTxtSpecNoSpecification
        Me.qtxtBenefitStatus5.Editable = True
        Me.qtxtBenefitStatus5.EnforceLowerCase = False
        Me.qtxtBenefitStatus5.EnforceNormalCase = False
        Me.qtxtBenefitStatus5.EnforceUpperCase = False
        Me.qtxtBenefitStatus5.HasAssociateLabel = False
        Me.qtxtBenefitStatus5.Location = New System.Drawing.Point(277, 136)
        Me.qtxtBenefitStatus5.MaxLength = 2
        Me.qtxtBenefitStatus5.MoneyPrecision = 2
        Me.qtxtBenefitStatus5.Name = "qtxtBenefitStatus5"
        Me.qtxtBenefitStatus5.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBenefitStatus5.TabIndex = 19
        '
        'qtxtBenefitStatus4
        '
        Me.qtxtBenefitStatus4.AllowNegativeNumbers = False
        Me.qtxtBenefitStatus4.AssociateLabel = Nothing
        Me.qtxtBenefitStatus4.AssociateLabelAutoSize = False
        Me.qtxtBenefitStatus4.AssociateLabelHighlightOnFocus = False
        Me.qtxtBenefitStatus4.AssociateLabelPadding = 0
        Me.qtxtBenefitStatus4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLblPositionLeft
        Me.qtxtBenefitStatus4.AssociateLabelText = Nothing
        Me.qtxtBenefitStatus4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBenefitStatus4.ChangeBackColorOnFocus = True
        Me.qtxtBenefitStatus4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTxtSpecNoSpecification
        Me.qtxtBenefitStatus4.Editable = True
        Me.qtxtBenefitStatus4.EnforceLowerCase = False
        Me.qtxtBenefitStatus4.EnforceNormalCase = False
        Me.qtxtBenefitStatus4.EnforceUpperCase = False
        Me.qtxtBenefitStatus4.HasAssociateLabel = False
        Me.qtxtBenefitStatus4.Location = New System.Drawing.Point(241, 136)
        Me.qtxtBenefitStatus4.MaxLength = 2
        Me.qtxtBenefitStatus4.MoneyPrecision = 2
        Me.qtxtBenefitStatus4.Name = "qtxtBenefitStatus4"
        Me.qtxtBenefitStatus4.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBenefitStatus4.TabIndex = 18
        '
        'qtxtBenefitStatus3
        '
        Me.qtxtBenefitStatus3.AcceptsReturn = True
        Me.qtxtBenefitStatus3.AllowNegativeNumbers = False
        Me.qtxtBenefitStatus3.AssociateLabel = Nothing
        Me.qtxtBenefitStatus3.AssociateLabelAutoSize = False
        Me.qtxtBenefitStatus3.AssociateLabelHighlightOnFocus = False
        Me.qtxtBenefitStatus3.AssociateLabelPadding = 0
        Me.qtxtBenefitStatus3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLblPositionLeft
        Me.qtxtBenefitStatus3.AssociateLabelText = Nothing
        Me.qtxtBenefitStatus3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBenefitStatus3.ChangeBackColorOnFocus = True
        Me.qtxtBenefitStatus3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTxtSpecNoSpecification
        Me.qtxtBenefitStatus3.Editable = True
        Me.qtxtBenefitStatus3.EnforceLowerCase = False
        Me.qtxtBenefitStatus3.EnforceNormalCase = False
        Me.qtxtBenefitStatus3.EnforceUpperCase = False
        Me.qtxtBenefitStatus3.HasAssociateLabel = False
        Me.qtxtBenefitStatus3.Location = New System.Drawing.Point(205, 136)
        Me.qtxtBenefitStatus3.MaxLength = 2
        Me.qtxtBenefitStatus3.MoneyPrecision = 2
        Me.qtxtBenefitStatus3.Name = "qtxtBenefitStatus3"
        Me.qtxtBenefitStatus3.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBenefitStatus3.TabIndex = 17
        '
        'qtxtBenefitStatus2
        '
        Me.qtxtBenefitStatus2.AllowNegativeNumbers = False
        Me.qtxtBenefitStatus2.AssociateLabel = Nothing
        Me.qtxtBenefitStatus2.AssociateLabelAutoSize = False
        Me.qtxtBenefitStatus2.AssociateLabelHighlightOnFocus = False
        Me.qtxtBenefitStatus2.AssociateLabelPadding = 0
        Me.qtxtBenefitStatus2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLblPositionLeft
        Me.qtxtBenefitStatus2.AssociateLabelText = Nothing
        Me.qtxtBenefitStatus2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBenefitStatus2.ChangeBackColorOnFocus = True
        Me.qtxtBenefitStatus2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTxtSpecNoSpecification
        Me.qtxtBenefitStatus2.Editable = True
        Me.qtxtBenefitStatus2.EnforceLowerCase = False
        Me.qtxtBenefitStatus2.EnforceNormalCase = False
        Me.qtxtBenefitStatus2.EnforceUpperCase = False
        Me.qtxtBenefitStatus2.HasAssociateLabel = False
        Me.qtxtBenefitStatus2.Location = New System.Drawing.Point(169, 136)
        Me.qtxtBenefitStatus2.MaxLength = 2
        Me.qtxtBenefitStatus2.MoneyPrecision = 2
        Me.qtxtBenefitStatus2.Name = "qtxtBenefitStatus2"
        Me.qtxtBenefitStatus2.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBenefitStatus2.TabIndex = 16
        '
        'qtxtBenefitStatus1
        '
        Me.qtxtBenefitStatus1.AllowNegativeNumbers = False
        Me.qtxtBenefitStatus1.AssociateLabel = Nothing
        Me.qtxtBenefitStatus1.AssociateLabelAutoSize = False
        Me.qtxtBenefitStatus1.AssociateLabelHighlightOnFocus = False
        Me.qtxtBenefitStatus1.AssociateLabelPadding = 0
        Me.qtxtBenefitStatus1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLblPositionLeft
        Me.qtxtBenefitStatus1.AssociateLabelText = Nothing
        Me.qtxtBenefitStatus1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBenefitStatus1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBenefitStatus1.ChangeBackColorOnFocus = True
        Me.qtxtBenefitStatus1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTxtSpecNoSpecification
        Me.qtxtBenefitStatus1.Editable = True
        Me.qtxtBenefitStatus1.EnforceLowerCase = False
        Me.qtxtBenefitStatus1.EnforceNormalCase = False
        Me.qtxtBenefitStatus1.EnforceUpperCase = False
        Me.qtxtBenefitStatus1.HasAssociateLabel = False
        Me.qtxtBenefitStatus1.Location = New System.Drawing.Point(133, 136)
        Me.qtxtBenefitStatus1.MaxLength = 2
        Me.qtxtBenefitStatus1.MoneyPrecision = 2
        Me.qtxtBenefitStatus1.Name = "qtxtBenefitStatus1"
        Me.qtxtBenefitStatus1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBenefitStatus1.TabIndex = 15
        '
        'qtxtRC5
        '
        Me.qtxtRC5.AllowNegativeNumbers = False
        Me.qtxtRC5.AssociateLabel = Nothing
        Me.qtxtRC5.AssociateLabelAutoSize = False
        Me.qtxtRC5.AssociateLabelHighlightOnFocus = False
        Me.qtxtRC5.AssociateLabelPadding = 0
        Me.qtxtRC5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLblPositionLeft
        Me.qtxtRC5.AssociateLabelText = Nothing
        Me.qtxtRC5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRC5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRC5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRC5.ChangeBackColorOnFocus = True
        Me.qtxtRC5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTxtSpecNoSpecification
        Me.qtxtRC5.Editable = True
        Me.qtxtRC5.EnforceLowerCase = False
        Me.qtxtRC5.EnforceNormalCase = False
        Me.qtxtRC5.EnforceUpperCase = False
        Me.qtxtRC5.HasAssociateLabel = False
        Me.qtxtRC5.Location = New System.Drawing.Point(580, 104)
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
        Me.qtxtRC4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLblPositionLeft
        Me.qtxtRC4.AssociateLabelText = Nothing
        Me.qtxtRC4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRC4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRC4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRC4.ChangeBackColorOnFocus = True
        Me.qtxtRC4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTxtSpecNoSpecification
        Me.qtxtRC4.Editable = True
        Me.qtxtRC4.EnforceLowerCase = False
        Me.qtxtRC4.EnforceNormalCase = False
        Me.qtxtRC4.EnforceUpperCase = False
        Me.qtxtRC4.HasAssociateLabel = False
        Me.qtxtRC4.Location = New System.Drawing.Point(544, 104)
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
        Me.qtxtRC3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLblPositionLeft
        Me.qtxtRC3.AssociateLabelText = Nothing
        Me.qtxtRC3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRC3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRC3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRC3.ChangeBackColorOnFocus = True
        Me.qtxtRC3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTxtSpecNoSpecification
        Me.qtxtRC3.Editable = True
        Me.qtxtRC3.EnforceLowerCase = False
        Me.qtxtRC3.EnforceNormalCase = False
        Me.qtxtRC3.EnforceUpperCase = False
        Me.qtxtRC3.HasAssociateLabel = False
        Me.qtxtRC3.Location = New System.Drawing.Point(508, 104)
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
        Me.qtxtRC2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLblPositionLeft
        Me.qtxtRC2.AssociateLabelText = Nothing
        Me.qtxtRC2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRC2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRC2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRC2.ChangeBackColorOnFocus = True
        Me.qtxtRC2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTxtSpecNoSpecification
        Me.qtxtRC2.Editable = True
        Me.qtxtRC2.EnforceLowerCase = False
        Me.qtxtRC2.EnforceNormalCase = False
        Me.qtxtRC2.EnforceUpperCase = False
        Me.qtxtRC2.HasAssociateLabel = False
        Me.qtxtRC2.Location = New System.Drawing.Point(472, 104)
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
        Me.qtxtRC1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLblPositionLeft
        Me.qtxtRC1.AssociateLabelText = Nothing
        Me.qtxtRC1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRC1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtRC1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtRC1.ChangeBackColorOnFocus = True
        Me.qtxtRC1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTxtSpecNoSpecification
        Me.qtxtRC1.Editable = True
        Me.qtxtRC1.EnforceLowerCase = False
        Me.qtxtRC1.EnforceNormalCase = False
        Me.qtxtRC1.EnforceUpperCase = False
        Me.qtxtRC1.HasAssociateLabel = False
        Me.qtxtRC1.Location = New System.Drawing.Point(436, 104)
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
        Me.qtxtBU5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLblPositionLeft
        Me.qtxtBU5.AssociateLabelText = Nothing
        Me.qtxtBU5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU5.ChangeBackColorOnFocus = True
        Me.qtxtBU5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTxtSpecNoSpecification
        Me.qtxtBU5.Editable = True
        Me.qtxtBU5.EnforceLowerCase = False
        Me.qtxtBU5.EnforceNormalCase = False
        Me.qtxtBU5.EnforceUpperCase = False
        Me.qtxtBU5.HasAssociateLabel = False
        Me.qtxtBU5.Location = New System.Drawing.Point(278, 103)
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
        Me.qtxtBU4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLblPositionLeft
        Me.qtxtBU4.AssociateLabelText = Nothing
        Me.qtxtBU4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU4.ChangeBackColorOnFocus = True
        Me.qtxtBU4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTxtSpecNoSpecification
        Me.qtxtBU4.Editable = True
        Me.qtxtBU4.EnforceLowerCase = False
        Me.qtxtBU4.EnforceNormalCase = False
        Me.qtxtBU4.EnforceUpperCase = False
        Me.qtxtBU4.HasAssociateLabel = False
        Me.qtxtBU4.Location = New System.Drawing.Point(242, 103)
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
        Me.qtxtBU3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLblPositionLeft
        Me.qtxtBU3.AssociateLabelText = Nothing
        Me.qtxtBU3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU3.ChangeBackColorOnFocus = True
        Me.qtxtBU3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTxtSpecNoSpecification
        Me.qtxtBU3.Editable = True
        Me.qtxtBU3.EnforceLowerCase = False
        Me.qtxtBU3.EnforceNormalCase = False
        Me.qtxtBU3.EnforceUpperCase = False
        Me.qtxtBU3.HasAssociateLabel = False
        Me.qtxtBU3.Location = New System.Drawing.Point(206, 103)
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
        Me.qtxtBU2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLblPositionLeft
        Me.qtxtBU2.AssociateLabelText = Nothing
        Me.qtxtBU2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU2.ChangeBackColorOnFocus = True
        Me.qtxtBU2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTxtSpecNoSpecification
        Me.qtxtBU2.Editable = True
        Me.qtxtBU2.EnforceLowerCase = False
        Me.qtxtBU2.EnforceNormalCase = False
        Me.qtxtBU2.EnforceUpperCase = False
        Me.qtxtBU2.HasAssociateLabel = False
        Me.qtxtBU2.Location = New System.Drawing.Point(170, 103)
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
        Me.qtxtBU1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLblPositionLeft
        Me.qtxtBU1.AssociateLabelText = Nothing
        Me.qtxtBU1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU1.ChangeBackColorOnFocus = True
        Me.qtxtBU1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTxtSpecNoSpecification
        Me.qtxtBU1.Editable = True
        Me.qtxtBU1.EnforceLowerCase = False
        Me.qtxtBU1.EnforceNormalCase = False
        Me.qtxtBU1.EnforceUpperCase = False
        Me.qtxtBU1.HasAssociateLabel = False
        Me.qtxtBU1.Location = New System.Drawing.Point(134, 103)
        Me.qtxtBU1.MaxLength = 2
        Me.qtxtBU1.MoneyPrecision = 2
        Me.qtxtBU1.Name = "qtxtBU1"
        Me.qtxtBU1.Size = New System.Drawing.Size(30, 20)
        Me.qtxtBU1.TabIndex = 5
        '
        'TeltanorLabel24
        '
        Me.TeltanorLabel24.AutoSize = True
        Me.TeltanorLabel24.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel24.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel24.BorderWidth = 1.3!
        Me.TeltanorLabel24.Location = New System.Drawing.Point(57, 139)
        Me.TeltanorLabel24.Name = "TeltanorLabel24"
        Me.TeltanorLabel24.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel24.Size = New System.Drawing.Size(73, 13)
        Me.TeltanorLabel24.TabIndex = 118
        Me.TeltanorLabel24.Text = "Benefit Status"
        Me.TeltanorLabel24.WillDrawBorder = True
        '
        'qbttnRC
        '
        Me.qbttnRC.Location = New System.Drawing.Point(332, 100)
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
        Me.TeltanorLabel2.Location = New System.Drawing.Point(364, 107)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(67, 13)
        Me.TeltanorLabel2.TabIndex = 116
        Me.TeltanorLabel2.Text = "Report Code"
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'qbttnBenefitStatus
        '
        Me.qbttnBenefitStatus.Location = New System.Drawing.Point(6, 132)
        Me.qbttnBenefitStatus.Name = "qbttnBenefitStatus"
        Me.qbttnBenefitStatus.Size = New System.Drawing.Size(26, 26)
        Me.qbttnBenefitStatus.TabIndex = 119
        Me.qbttnBenefitStatus.TabStop = False
        Me.qbttnBenefitStatus.UseVisualStyleBackColor = True
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(47, 107)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(79, 13)
        Me.TeltanorLabel1.TabIndex = 114
        Me.TeltanorLabel1.Text = "Bargaining Unit"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'qbttnBU
        '
        Me.qbttnBU.Location = New System.Drawing.Point(6, 100)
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
        'qcmbBxSort
        '
        Me.qcmbBxSort.AssociateLabel = Nothing
        Me.qcmbBxSort.AssociateLabelAutoSize = False
        Me.qcmbBxSort.AssociateLabelHighlightOnFocus = False
        Me.qcmbBxSort.AssociateLabelPadding = 0
        Me.qcmbBxSort.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLblPositionLeft
        Me.qcmbBxSort.AssociateLabelText = Nothing
        Me.qcmbBxSort.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Append
        Me.qcmbBxSort.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.qcmbBxSort.BackColor = System.Drawing.Color.White
        Me.qcmbBxSort.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBxSort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbBxSort.Editable = True
        Me.qcmbBxSort.FormattingEnabled = True
        Me.qcmbBxSort.GrowOnGotFocus = False
        Me.qcmbBxSort.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.TELTANORCtlGTFNone
        Me.qcmbBxSort.HasAssociateLabel = False
        Me.qcmbBxSort.IsMasterFile = False
        Me.qcmbBxSort.Items.AddRange(New Object() {"L - Leave group", "A - Alpha"})
        Me.qcmbBxSort.Location = New System.Drawing.Point(135, 38)
        Me.qcmbBxSort.Name = "qcmbBxSort"
        Me.qcmbBxSort.Size = New System.Drawing.Size(238, 21)
        Me.qcmbBxSort.TabIndex = 3
        '
        'TeltanorLabel21
        '
        Me.TeltanorLabel21.AutoSize = True
        Me.TeltanorLabel21.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel21.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel21.BorderWidth = 1.3!
        Me.TeltanorLabel21.Location = New System.Drawing.Point(87, 41)
        Me.TeltanorLabel21.Name = "TeltanorLabel21"
        Me.TeltanorLabel21.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel21.Size = New System.Drawing.Size(40, 13)
        Me.TeltanorLabel21.TabIndex = 59
        Me.TeltanorLabel21.Text = "Sort by"
        Me.TeltanorLabel21.WillDrawBorder = True
        '
        'qtxtBxRpTitle
        '
        Me.qtxtBxRpTitle.AllowNegativeNumbers = False
        Me.qtxtBxRpTitle.AssociateLabel = Nothing
        Me.qtxtBxRpTitle.AssociateLabelAutoSize = False
        Me.qtxtBxRpTitle.AssociateLabelHighlightOnFocus = False
        Me.qtxtBxRpTitle.AssociateLabelPadding = 0
        Me.qtxtBxRpTitle.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLblPositionLeft
        Me.qtxtBxRpTitle.AssociateLabelText = Nothing
        Me.qtxtBxRpTitle.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBxRpTitle.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBxRpTitle.ChangeBackColorOnFocus = True
        Me.qtxtBxRpTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORTxtSpecNoSpecification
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
        'TeltanorLabel6
        '
        Me.TeltanorLabel6.AutoSize = True
        Me.TeltanorLabel6.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel6.BorderWidth = 1.3!
        Me.TeltanorLabel6.Location = New System.Drawing.Point(39, 247)
        Me.TeltanorLabel6.Name = "TeltanorLabel6"
        Me.TeltanorLabel6.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.Size = New System.Drawing.Size(86, 13)
        Me.TeltanorLabel6.TabIndex = 66
        Me.TeltanorLabel6.Text = "Vendor Numbers"
        Me.TeltanorLabel6.WillDrawBorder = True
        '
        'TeltanorLabel25
        '
        Me.TeltanorLabel25.AutoSize = True
        Me.TeltanorLabel25.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel25.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel25.BorderWidth = 1.3!
        Me.TeltanorLabel25.Location = New System.Drawing.Point(47, 276)
        Me.TeltanorLabel25.Name = "TeltanorLabel25"
        Me.TeltanorLabel25.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel25.Size = New System.Drawing.Size(80, 13)
        Me.TeltanorLabel25.TabIndex = 50
        Me.TeltanorLabel25.Text = "Active/Inactive"
        Me.TeltanorLabel25.WillDrawBorder = True
        '
        'qcmbActive
        '
        Me.qcmbActive.AssociateLabel = Nothing
        Me.qcmbActive.AssociateLabelAutoSize = False
        Me.qcmbActive.AssociateLabelHighlightOnFocus = False
        Me.qcmbActive.AssociateLabelPadding = 0
        Me.qcmbActive.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLblPositionLeft
        Me.qcmbActive.AssociateLabelText = Nothing
        Me.qcmbActive.BackColor = System.Drawing.Color.White
        Me.qcmbActive.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbActive.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbActive.Editable = True
        Me.qcmbActive.FormattingEnabled = True
        Me.qcmbActive.GrowOnGotFocus = False
        Me.qcmbActive.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.TELTANORCtlGTFNone
        Me.qcmbActive.HasAssociateLabel = False
        Me.qcmbActive.IsMasterFile = False
        Me.qcmbActive.Location = New System.Drawing.Point(133, 273)
        Me.qcmbActive.Name = "qcmbActive"
        Me.qcmbActive.Size = New System.Drawing.Size(88, 21)
        Me.qcmbActive.TabIndex = 58
        '
        'TeltanorLabel26
        '
        Me.TeltanorLabel26.AutoSize = True
        Me.TeltanorLabel26.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel26.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel26.BorderWidth = 1.3!
        Me.TeltanorLabel26.Location = New System.Drawing.Point(35, 303)
        Me.TeltanorLabel26.Name = "TeltanorLabel26"
        Me.TeltanorLabel26.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel26.Size = New System.Drawing.Size(91, 13)
        Me.TeltanorLabel26.TabIndex = 53
        Me.TeltanorLabel26.Text = "Premium Amounts"
        Me.TeltanorLabel26.WillDrawBorder = True
        '
        'qcmbPremiumAmounts
        '
        Me.qcmbPremiumAmounts.AssociateLabel = Nothing
        Me.qcmbPremiumAmounts.AssociateLabelAutoSize = False
        Me.qcmbPremiumAmounts.AssociateLabelHighlightOnFocus = False
        Me.qcmbPremiumAmounts.AssociateLabelPadding = 0
        Me.qcmbPremiumAmounts.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLblPositionLeft
        Me.qcmbPremiumAmounts.AssociateLabelText = Nothing
        Me.qcmbPremiumAmounts.BackColor = System.Drawing.Color.White
        Me.qcmbPremiumAmounts.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbPremiumAmounts.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbPremiumAmounts.Editable = True
        Me.qcmbPremiumAmounts.FormattingEnabled = True
        Me.qcmbPremiumAmounts.GrowOnGotFocus = False
        Me.qcmbPremiumAmounts.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.TELTANORCtlGTFNone
        Me.qcmbPremiumAmounts.HasAssociateLabel = False
        Me.qcmbPremiumAmounts.IsMasterFile = False
        Me.qcmbPremiumAmounts.Location = New System.Drawing.Point(133, 300)
        Me.qcmbPremiumAmounts.Name = "qcmbPremiumAmounts"
        Me.qcmbPremiumAmounts.Size = New System.Drawing.Size(88, 21)
        Me.qcmbPremiumAmounts.TabIndex = 73
        '
        'ucBM0270
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tabctrlReports)
        Me.Name = "ucBM0270"
        Me.Size = New System.Drawing.Size(775, 591)
        Me.tabctrlReports.ResumeLayout(False)
        Me.tabReportSelections.ResumeLayout(False)
        Me.tabReportSelections.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents qtxtVendor3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtVendor2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtVendor1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtVendor5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtVendor4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents tabctrlReports As System.Windows.Forms.TabControl
    Friend WithEvents tabReportSelections As System.Windows.Forms.TabPage
    Friend WithEvents TeltanorLabel25 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel26 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbPremiumAmounts As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbActive As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbBxSort As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel21 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtBxRpTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel22 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel6 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtBenefitStatus5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBenefitStatus4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBenefitStatus3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBenefitStatus2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBenefitStatus1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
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
    Friend WithEvents qbttnBenefitStatus As System.Windows.Forms.Button
    Friend WithEvents TeltanorLabel24 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qbttnRC As System.Windows.Forms.Button
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qbttnBU As System.Windows.Forms.Button
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtPlan1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPlanTo As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPlanFrom As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLevel5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPlan5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLevel4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPlan4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLevel3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPlan3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLevel2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtPlan2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtLevel1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel42 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qbttnPlanRange As System.Windows.Forms.Button
    Friend WithEvents TeltanorLabel41 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel40 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel39 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel38 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qbttnLevelCode As System.Windows.Forms.Button
    Friend WithEvents TeltanorLabel17 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qbttnPlanCode As System.Windows.Forms.Button
    Friend WithEvents TeltanorLabel18 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel19 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel20 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel43 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel3 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbPosted As TELTANORSystem.GUI.Controls.TELTANORComboBox

End Class
