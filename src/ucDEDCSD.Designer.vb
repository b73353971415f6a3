<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucDEDCSD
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.tabSelections = New System.Windows.Forms.TabControl()
        Me.pageDistrict = New System.Windows.Forms.TabPage()
        Me.qgrdNtDistrict = New TELTANORSystem.GUI.Controls.TELTANORGridNET()
        Me.qgrpBxAction = New System.Windows.Forms.GroupBox()
        Me.qcmbBxAction = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcmbBxTo = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qlblAction = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbBxFrom = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qlblRange = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qlblTitle1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.pageReport = New System.Windows.Forms.TabPage()
        Me.grpMain = New System.Windows.Forms.GroupBox()
        Me.qbttnBargUnit = New System.Windows.Forms.Button()
        Me.qtxtBU03 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU08 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU09 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU07 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU06 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU05 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU04 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU02 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtBU01 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.lblBU = New System.Windows.Forms.Label()
        Me.lblReptName = New System.Windows.Forms.Label()
        Me.lblReptOpt = New System.Windows.Forms.Label()
        Me.lblZero = New System.Windows.Forms.Label()
        Me.lblOption = New System.Windows.Forms.Label()
        Me.lblChangeTo = New System.Windows.Forms.Label()
        Me.lblChangeFrom = New System.Windows.Forms.Label()
        Me.qcboReportOpt = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcboZero = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qcboOption = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qtxtReportName = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtTo = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtFrom = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.tabSelections.SuspendLayout()
        Me.pageDistrict.SuspendLayout()
        CType(Me.qgrdNtDistrict, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.qgrpBxAction.SuspendLayout()
        Me.pageReport.SuspendLayout()
        Me.grpMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabSelections
        '
        Me.tabSelections.Controls.Add(Me.pageDistrict)
        Me.tabSelections.Controls.Add(Me.pageReport)
        Me.tabSelections.Location = New System.Drawing.Point(14, 13)
        Me.tabSelections.Name = "tabSelections"
        Me.tabSelections.SelectedIndex = 0
        Me.tabSelections.Size = New System.Drawing.Size(631, 532)
        Me.tabSelections.TabIndex = 170
        '
        'pageDistrict
        '
        Me.pageDistrict.Controls.Add(Me.qgrdNtDistrict)
        Me.pageDistrict.Controls.Add(Me.qgrpBxAction)
        Me.pageDistrict.Controls.Add(Me.qlblTitle1)
        Me.pageDistrict.Location = New System.Drawing.Point(4, 22)
        Me.pageDistrict.Name = "pageDistrict"
        Me.pageDistrict.Padding = New System.Windows.Forms.Padding(3)
        Me.pageDistrict.Size = New System.Drawing.Size(623, 506)
        Me.pageDistrict.TabIndex = 0
        Me.pageDistrict.Text = "District Selection"
        Me.pageDistrict.UseVisualStyleBackColor = True
        '
        'qgrdNtDistrict
        '
        Me.qgrdNtDistrict.AllowAddNew = False
        Me.qgrdNtDistrict.AllowUserToAddRows = False
        Me.qgrdNtDistrict.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qgrdNtDistrict.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.qgrdNtDistrict.BackgroundColor = System.Drawing.SystemColors.Control
        Me.qgrdNtDistrict.ChangeCellOnRightClick = False
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.qgrdNtDistrict.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.qgrdNtDistrict.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.qgrdNtDistrict.ColumnType = TELTANORSystem.GUI.Controls.TELTANORGridNET.GridColumnType.ComboBox
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.qgrdNtDistrict.DefaultCellStyle = DataGridViewCellStyle3
        Me.qgrdNtDistrict.Editable = False
        Me.qgrdNtDistrict.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.qgrdNtDistrict.FileSaveLocation = Nothing
        Me.qgrdNtDistrict.GlobalGLDSYSDistrict = Nothing
        Me.qgrdNtDistrict.GridBold = False
        Me.qgrdNtDistrict.GridColor = System.Drawing.SystemColors.Control
        Me.qgrdNtDistrict.GridFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qgrdNtDistrict.GrowingCombo = False
        Me.qgrdNtDistrict.HeaderBold = False
        Me.qgrdNtDistrict.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qgrdNtDistrict.ImportBypassRowsWithDuplicateData = False
        Me.qgrdNtDistrict.ImportColumns = 0
        Me.qgrdNtDistrict.ImportMaximumRows = 10000
        Me.qgrdNtDistrict.InterceptTabs = True
        Me.qgrdNtDistrict.JustCalculateNoOfPages = False
        Me.qgrdNtDistrict.Location = New System.Drawing.Point(29, 180)
        Me.qgrdNtDistrict.Name = "qgrdNtDistrict"
        Me.qgrdNtDistrict.Persistence = False
        Me.qgrdNtDistrict.PresetNewAccountClassColumnWithWildCards = False
        Me.qgrdNtDistrict.RowHeadersWidth = 25
        Me.qgrdNtDistrict.RowHeight = 22
        Me.qgrdNtDistrict.Size = New System.Drawing.Size(321, 319)
        Me.qgrdNtDistrict.SmartCombo = False
        Me.qgrdNtDistrict.TabIndex = 11
        Me.qgrdNtDistrict.WordWrap = True
        '
        'qgrpBxAction
        '
        Me.qgrpBxAction.Controls.Add(Me.qcmbBxAction)
        Me.qgrpBxAction.Controls.Add(Me.qcmbBxTo)
        Me.qgrpBxAction.Controls.Add(Me.qlblAction)
        Me.qgrpBxAction.Controls.Add(Me.qcmbBxFrom)
        Me.qgrpBxAction.Controls.Add(Me.qlblRange)
        Me.qgrpBxAction.Location = New System.Drawing.Point(29, 46)
        Me.qgrpBxAction.Name = "qgrpBxAction"
        Me.qgrpBxAction.Size = New System.Drawing.Size(565, 113)
        Me.qgrpBxAction.TabIndex = 10
        Me.qgrpBxAction.TabStop = False
        Me.qgrpBxAction.Text = "Action"
        '
        'qcmbBxAction
        '
        Me.qcmbBxAction.AssociateLabel = Nothing
        Me.qcmbBxAction.AssociateLabelAutoSize = False
        Me.qcmbBxAction.AssociateLabelHighlightOnFocus = False
        Me.qcmbBxAction.AssociateLabelPadding = 0
        Me.qcmbBxAction.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLeft
        Me.qcmbBxAction.AssociateLabelText = Nothing
        Me.qcmbBxAction.BackColor = System.Drawing.Color.White
        Me.qcmbBxAction.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBxAction.Editable = True
        Me.qcmbBxAction.FormattingEnabled = True
        Me.qcmbBxAction.GrowOnGotFocus = False
        Me.qcmbBxAction.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.TELTANORDisableGrowToFit
        Me.qcmbBxAction.HasAssociateLabel = False
        Me.qcmbBxAction.IsMasterFile = False
        Me.qcmbBxAction.Items.AddRange(New Object() {"Select ...", "All Districts", "Include", "Exclude", "Select Logon District", "Restart"})
        Me.qcmbBxAction.Location = New System.Drawing.Point(101, 29)
        Me.qcmbBxAction.Name = "qcmbBxAction"
        Me.qcmbBxAction.Size = New System.Drawing.Size(182, 21)
        Me.qcmbBxAction.TabIndex = 1
        '
        'qcmbBxTo
        '
        Me.qcmbBxTo.AssociateLabel = Nothing
        Me.qcmbBxTo.AssociateLabelAutoSize = False
        Me.qcmbBxTo.AssociateLabelHighlightOnFocus = False
        Me.qcmbBxTo.AssociateLabelPadding = 0
        Me.qcmbBxTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLeft
        Me.qcmbBxTo.AssociateLabelText = Nothing
        Me.qcmbBxTo.BackColor = System.Drawing.Color.White
        Me.qcmbBxTo.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBxTo.Editable = True
        Me.qcmbBxTo.FormattingEnabled = True
        Me.qcmbBxTo.GrowOnGotFocus = False
        Me.qcmbBxTo.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.TELTANORDisableGrowToFit
        Me.qcmbBxTo.HasAssociateLabel = False
        Me.qcmbBxTo.IsMasterFile = False
        Me.qcmbBxTo.Items.AddRange(New Object() {"To ..."})
        Me.qcmbBxTo.Location = New System.Drawing.Point(219, 66)
        Me.qcmbBxTo.Name = "qcmbBxTo"
        Me.qcmbBxTo.Size = New System.Drawing.Size(64, 21)
        Me.qcmbBxTo.TabIndex = 6
        '
        'qlblAction
        '
        Me.qlblAction.AutoSize = True
        Me.qlblAction.BorderColor = System.Drawing.Color.Blue
        Me.qlblAction.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblAction.BorderWidth = 1.3!
        Me.qlblAction.Location = New System.Drawing.Point(32, 32)
        Me.qlblAction.Name = "qlblAction"
        Me.qlblAction.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblAction.Size = New System.Drawing.Size(37, 13)
        Me.qlblAction.TabIndex = 2
        Me.qlblAction.Text = "Action"
        Me.qlblAction.WillDrawBorder = True
        '
        'qcmbBxFrom
        '
        Me.qcmbBxFrom.AssociateLabel = Nothing
        Me.qcmbBxFrom.AssociateLabelAutoSize = False
        Me.qcmbBxFrom.AssociateLabelHighlightOnFocus = False
        Me.qcmbBxFrom.AssociateLabelPadding = 0
        Me.qcmbBxFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLeft
        Me.qcmbBxFrom.AssociateLabelText = Nothing
        Me.qcmbBxFrom.BackColor = System.Drawing.Color.White
        Me.qcmbBxFrom.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbBxFrom.Editable = True
        Me.qcmbBxFrom.FormattingEnabled = True
        Me.qcmbBxFrom.GrowOnGotFocus = False
        Me.qcmbBxFrom.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.TELTANORDisableGrowToFit
        Me.qcmbBxFrom.HasAssociateLabel = False
        Me.qcmbBxFrom.IsMasterFile = False
        Me.qcmbBxFrom.Items.AddRange(New Object() {"From ..."})
        Me.qcmbBxFrom.Location = New System.Drawing.Point(101, 66)
        Me.qcmbBxFrom.Name = "qcmbBxFrom"
        Me.qcmbBxFrom.Size = New System.Drawing.Size(64, 21)
        Me.qcmbBxFrom.TabIndex = 5
        '
        'qlblRange
        '
        Me.qlblRange.AutoSize = True
        Me.qlblRange.BorderColor = System.Drawing.Color.Blue
        Me.qlblRange.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblRange.BorderWidth = 1.3!
        Me.qlblRange.Location = New System.Drawing.Point(30, 69)
        Me.qlblRange.Name = "qlblRange"
        Me.qlblRange.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblRange.Size = New System.Drawing.Size(39, 13)
        Me.qlblRange.TabIndex = 4
        Me.qlblRange.Text = "Range"
        Me.qlblRange.WillDrawBorder = True
        '
        'qlblTitle1
        '
        Me.qlblTitle1.AutoSize = True
        Me.qlblTitle1.BorderColor = System.Drawing.Color.Blue
        Me.qlblTitle1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.qlblTitle1.BorderWidth = 1.3!
        Me.qlblTitle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qlblTitle1.Location = New System.Drawing.Point(199, 8)
        Me.qlblTitle1.Name = "qlblTitle1"
        Me.qlblTitle1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.qlblTitle1.Size = New System.Drawing.Size(194, 13)
        Me.qlblTitle1.TabIndex = 9
        Me.qlblTitle1.Text = "Select Districts To Be Processed"
        Me.qlblTitle1.WillDrawBorder = True
        '
        'pageReport
        '
        Me.pageReport.Controls.Add(Me.grpMain)
        Me.pageReport.Location = New System.Drawing.Point(4, 22)
        Me.pageReport.Name = "pageReport"
        Me.pageReport.Padding = New System.Windows.Forms.Padding(3)
        Me.pageReport.Size = New System.Drawing.Size(623, 506)
        Me.pageReport.TabIndex = 1
        Me.pageReport.Text = "Report Selection"
        Me.pageReport.UseVisualStyleBackColor = True
        '
        'grpMain
        '
        Me.grpMain.Controls.Add(Me.qbttnBargUnit)
        Me.grpMain.Controls.Add(Me.qtxtBU03)
        Me.grpMain.Controls.Add(Me.qtxtBU08)
        Me.grpMain.Controls.Add(Me.qtxtBU10)
        Me.grpMain.Controls.Add(Me.qtxtBU09)
        Me.grpMain.Controls.Add(Me.qtxtBU07)
        Me.grpMain.Controls.Add(Me.qtxtBU06)
        Me.grpMain.Controls.Add(Me.qtxtBU05)
        Me.grpMain.Controls.Add(Me.qtxtBU04)
        Me.grpMain.Controls.Add(Me.qtxtBU02)
        Me.grpMain.Controls.Add(Me.qtxtBU01)
        Me.grpMain.Controls.Add(Me.lblBU)
        Me.grpMain.Controls.Add(Me.lblReptName)
        Me.grpMain.Controls.Add(Me.lblReptOpt)
        Me.grpMain.Controls.Add(Me.lblZero)
        Me.grpMain.Controls.Add(Me.lblOption)
        Me.grpMain.Controls.Add(Me.lblChangeTo)
        Me.grpMain.Controls.Add(Me.lblChangeFrom)
        Me.grpMain.Controls.Add(Me.qcboReportOpt)
        Me.grpMain.Controls.Add(Me.qcboZero)
        Me.grpMain.Controls.Add(Me.qcboOption)
        Me.grpMain.Controls.Add(Me.qtxtReportName)
        Me.grpMain.Controls.Add(Me.qtxtTo)
        Me.grpMain.Controls.Add(Me.qtxtFrom)
        Me.grpMain.Location = New System.Drawing.Point(6, 6)
        Me.grpMain.Name = "grpMain"
        Me.grpMain.Size = New System.Drawing.Size(611, 286)
        Me.grpMain.TabIndex = 19
        Me.grpMain.TabStop = False
        '
        'qbttnBargUnit
        '
        Me.qbttnBargUnit.Location = New System.Drawing.Point(119, 179)
        Me.qbttnBargUnit.Name = "qbttnBargUnit"
        Me.qbttnBargUnit.Size = New System.Drawing.Size(26, 26)
        Me.qbttnBargUnit.TabIndex = 164
        Me.qbttnBargUnit.UseVisualStyleBackColor = True
        '
        'qtxtBU03
        '
        Me.qtxtBU03.AllowNegativeNumbers = False
        Me.qtxtBU03.AssociateLabel = Nothing
        Me.qtxtBU03.AssociateLabelAutoSize = False
        Me.qtxtBU03.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU03.AssociateLabelPadding = 0
        Me.qtxtBU03.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLeft
        Me.qtxtBU03.AssociateLabelText = Nothing
        Me.qtxtBU03.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU03.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU03.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU03.ChangeBackColorOnFocus = True
        Me.qtxtBU03.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORString
        Me.qtxtBU03.Editable = True
        Me.qtxtBU03.EnforceLowerCase = False
        Me.qtxtBU03.EnforceNormalCase = False
        Me.qtxtBU03.EnforceUpperCase = False
        Me.qtxtBU03.HasAssociateLabel = False
        Me.qtxtBU03.Location = New System.Drawing.Point(324, 183)
        Me.qtxtBU03.MaxLength = 2
        Me.qtxtBU03.MoneyPrecision = 2
        Me.qtxtBU03.Name = "qtxtBU03"
        Me.qtxtBU03.Size = New System.Drawing.Size(29, 20)
        Me.qtxtBU03.TabIndex = 8
        '
        'qtxtBU08
        '
        Me.qtxtBU08.AllowNegativeNumbers = False
        Me.qtxtBU08.AssociateLabel = Nothing
        Me.qtxtBU08.AssociateLabelAutoSize = False
        Me.qtxtBU08.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU08.AssociateLabelPadding = 0
        Me.qtxtBU08.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLeft
        Me.qtxtBU08.AssociateLabelText = Nothing
        Me.qtxtBU08.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU08.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU08.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU08.ChangeBackColorOnFocus = True
        Me.qtxtBU08.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORString
        Me.qtxtBU08.Editable = True
        Me.qtxtBU08.EnforceLowerCase = False
        Me.qtxtBU08.EnforceNormalCase = False
        Me.qtxtBU08.EnforceUpperCase = False
        Me.qtxtBU08.HasAssociateLabel = False
        Me.qtxtBU08.Location = New System.Drawing.Point(499, 183)
        Me.qtxtBU08.MaxLength = 2
        Me.qtxtBU08.MoneyPrecision = 2
        Me.qtxtBU08.Name = "qtxtBU08"
        Me.qtxtBU08.Size = New System.Drawing.Size(29, 20)
        Me.qtxtBU08.TabIndex = 13
        '
        'qtxtBU10
        '
        Me.qtxtBU10.AllowNegativeNumbers = False
        Me.qtxtBU10.AssociateLabel = Nothing
        Me.qtxtBU10.AssociateLabelAutoSize = False
        Me.qtxtBU10.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU10.AssociateLabelPadding = 0
        Me.qtxtBU10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLeft
        Me.qtxtBU10.AssociateLabelText = Nothing
        Me.qtxtBU10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU10.ChangeBackColorOnFocus = True
        Me.qtxtBU10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORString
        Me.qtxtBU10.Editable = True
        Me.qtxtBU10.EnforceLowerCase = False
        Me.qtxtBU10.EnforceNormalCase = False
        Me.qtxtBU10.EnforceUpperCase = False
        Me.qtxtBU10.HasAssociateLabel = False
        Me.qtxtBU10.Location = New System.Drawing.Point(569, 183)
        Me.qtxtBU10.MaxLength = 2
        Me.qtxtBU10.MoneyPrecision = 2
        Me.qtxtBU10.Name = "qtxtBU10"
        Me.qtxtBU10.Size = New System.Drawing.Size(29, 20)
        Me.qtxtBU10.TabIndex = 15
        '
        'qtxtBU09
        '
        Me.qtxtBU09.AllowNegativeNumbers = False
        Me.qtxtBU09.AssociateLabel = Nothing
        Me.qtxtBU09.AssociateLabelAutoSize = False
        Me.qtxtBU09.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU09.AssociateLabelPadding = 0
        Me.qtxtBU09.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLeft
        Me.qtxtBU09.AssociateLabelText = Nothing
        Me.qtxtBU09.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU09.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU09.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU09.ChangeBackColorOnFocus = True
        Me.qtxtBU09.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORString
        Me.qtxtBU09.Editable = True
        Me.qtxtBU09.EnforceLowerCase = False
        Me.qtxtBU09.EnforceNormalCase = False
        Me.qtxtBU09.EnforceUpperCase = False
        Me.qtxtBU09.HasAssociateLabel = False
        Me.qtxtBU09.Location = New System.Drawing.Point(534, 183)
        Me.qtxtBU09.MaxLength = 2
        Me.qtxtBU09.MoneyPrecision = 2
        Me.qtxtBU09.Name = "qtxtBU09"
        Me.qtxtBU09.Size = New System.Drawing.Size(29, 20)
        Me.qtxtBU09.TabIndex = 14
        '
        'qtxtBU07
        '
        Me.qtxtBU07.AllowNegativeNumbers = False
        Me.qtxtBU07.AssociateLabel = Nothing
        Me.qtxtBU07.AssociateLabelAutoSize = False
        Me.qtxtBU07.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU07.AssociateLabelPadding = 0
        Me.qtxtBU07.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLeft
        Me.qtxtBU07.AssociateLabelText = Nothing
        Me.qtxtBU07.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU07.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU07.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU07.ChangeBackColorOnFocus = True
        Me.qtxtBU07.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORString
        Me.qtxtBU07.Editable = True
        Me.qtxtBU07.EnforceLowerCase = False
        Me.qtxtBU07.EnforceNormalCase = False
        Me.qtxtBU07.EnforceUpperCase = False
        Me.qtxtBU07.HasAssociateLabel = False
        Me.qtxtBU07.Location = New System.Drawing.Point(464, 183)
        Me.qtxtBU07.MaxLength = 2
        Me.qtxtBU07.MoneyPrecision = 2
        Me.qtxtBU07.Name = "qtxtBU07"
        Me.qtxtBU07.Size = New System.Drawing.Size(29, 20)
        Me.qtxtBU07.TabIndex = 12
        '
        'qtxtBU06
        '
        Me.qtxtBU06.AllowNegativeNumbers = False
        Me.qtxtBU06.AssociateLabel = Nothing
        Me.qtxtBU06.AssociateLabelAutoSize = False
        Me.qtxtBU06.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU06.AssociateLabelPadding = 0
        Me.qtxtBU06.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLeft
        Me.qtxtBU06.AssociateLabelText = Nothing
        Me.qtxtBU06.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU06.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU06.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU06.ChangeBackColorOnFocus = True
        Me.qtxtBU06.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORString
        Me.qtxtBU06.Editable = True
        Me.qtxtBU06.EnforceLowerCase = False
        Me.qtxtBU06.EnforceNormalCase = False
        Me.qtxtBU06.EnforceUpperCase = False
        Me.qtxtBU06.HasAssociateLabel = False
        Me.qtxtBU06.Location = New System.Drawing.Point(429, 183)
        Me.qtxtBU06.MaxLength = 2
        Me.qtxtBU06.MoneyPrecision = 2
        Me.qtxtBU06.Name = "qtxtBU06"
        Me.qtxtBU06.Size = New System.Drawing.Size(29, 20)
        Me.qtxtBU06.TabIndex = 11
        '
        'qtxtBU05
        '
        Me.qtxtBU05.AllowNegativeNumbers = False
        Me.qtxtBU05.AssociateLabel = Nothing
        Me.qtxtBU05.AssociateLabelAutoSize = False
        Me.qtxtBU05.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU05.AssociateLabelPadding = 0
        Me.qtxtBU05.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLeft
        Me.qtxtBU05.AssociateLabelText = Nothing
        Me.qtxtBU05.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU05.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU05.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU05.ChangeBackColorOnFocus = True
        Me.qtxtBU05.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORString
        Me.qtxtBU05.Editable = True
        Me.qtxtBU05.EnforceLowerCase = False
        Me.qtxtBU05.EnforceNormalCase = False
        Me.qtxtBU05.EnforceUpperCase = False
        Me.qtxtBU05.HasAssociateLabel = False
        Me.qtxtBU05.Location = New System.Drawing.Point(394, 183)
        Me.qtxtBU05.MaxLength = 2
        Me.qtxtBU05.MoneyPrecision = 2
        Me.qtxtBU05.Name = "qtxtBU05"
        Me.qtxtBU05.Size = New System.Drawing.Size(29, 20)
        Me.qtxtBU05.TabIndex = 10
        '
        'qtxtBU04
        '
        Me.qtxtBU04.AllowNegativeNumbers = False
        Me.qtxtBU04.AssociateLabel = Nothing
        Me.qtxtBU04.AssociateLabelAutoSize = False
        Me.qtxtBU04.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU04.AssociateLabelPadding = 0
        Me.qtxtBU04.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLeft
        Me.qtxtBU04.AssociateLabelText = Nothing
        Me.qtxtBU04.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU04.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU04.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU04.ChangeBackColorOnFocus = True
        Me.qtxtBU04.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORString
        Me.qtxtBU04.Editable = True
        Me.qtxtBU04.EnforceLowerCase = False
        Me.qtxtBU04.EnforceNormalCase = False
        Me.qtxtBU04.EnforceUpperCase = False
        Me.qtxtBU04.HasAssociateLabel = False
        Me.qtxtBU04.Location = New System.Drawing.Point(359, 183)
        Me.qtxtBU04.MaxLength = 2
        Me.qtxtBU04.MoneyPrecision = 2
        Me.qtxtBU04.Name = "qtxtBU04"
        Me.qtxtBU04.Size = New System.Drawing.Size(29, 20)
        Me.qtxtBU04.TabIndex = 9
        '
        'qtxtBU02
        '
        Me.qtxtBU02.AllowNegativeNumbers = False
        Me.qtxtBU02.AssociateLabel = Nothing
        Me.qtxtBU02.AssociateLabelAutoSize = False
        Me.qtxtBU02.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU02.AssociateLabelPadding = 0
        Me.qtxtBU02.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLeft
        Me.qtxtBU02.AssociateLabelText = Nothing
        Me.qtxtBU02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU02.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU02.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU02.ChangeBackColorOnFocus = True
        Me.qtxtBU02.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORString
        Me.qtxtBU02.Editable = True
        Me.qtxtBU02.EnforceLowerCase = False
        Me.qtxtBU02.EnforceNormalCase = False
        Me.qtxtBU02.EnforceUpperCase = False
        Me.qtxtBU02.HasAssociateLabel = False
        Me.qtxtBU02.Location = New System.Drawing.Point(289, 183)
        Me.qtxtBU02.MaxLength = 2
        Me.qtxtBU02.MoneyPrecision = 2
        Me.qtxtBU02.Name = "qtxtBU02"
        Me.qtxtBU02.Size = New System.Drawing.Size(29, 20)
        Me.qtxtBU02.TabIndex = 7
        '
        'qtxtBU01
        '
        Me.qtxtBU01.AllowNegativeNumbers = False
        Me.qtxtBU01.AssociateLabel = Nothing
        Me.qtxtBU01.AssociateLabelAutoSize = False
        Me.qtxtBU01.AssociateLabelHighlightOnFocus = False
        Me.qtxtBU01.AssociateLabelPadding = 0
        Me.qtxtBU01.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLeft
        Me.qtxtBU01.AssociateLabelText = Nothing
        Me.qtxtBU01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU01.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtBU01.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtBU01.ChangeBackColorOnFocus = True
        Me.qtxtBU01.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORString
        Me.qtxtBU01.Editable = True
        Me.qtxtBU01.EnforceLowerCase = False
        Me.qtxtBU01.EnforceNormalCase = False
        Me.qtxtBU01.EnforceUpperCase = False
        Me.qtxtBU01.HasAssociateLabel = False
        Me.qtxtBU01.Location = New System.Drawing.Point(254, 183)
        Me.qtxtBU01.MaxLength = 2
        Me.qtxtBU01.MoneyPrecision = 2
        Me.qtxtBU01.Name = "qtxtBU01"
        Me.qtxtBU01.Size = New System.Drawing.Size(29, 20)
        Me.qtxtBU01.TabIndex = 6
        '
        'lblBU
        '
        Me.lblBU.AutoSize = True
        Me.lblBU.Location = New System.Drawing.Point(151, 186)
        Me.lblBU.Name = "lblBU"
        Me.lblBU.Size = New System.Drawing.Size(90, 13)
        Me.lblBU.TabIndex = 24
        Me.lblBU.Text = "Bargaining Units :"
        '
        'lblReptName
        '
        Me.lblReptName.AutoSize = True
        Me.lblReptName.Location = New System.Drawing.Point(173, 222)
        Me.lblReptName.Name = "lblReptName"
        Me.lblReptName.Size = New System.Drawing.Size(68, 13)
        Me.lblReptName.TabIndex = 23
        Me.lblReptName.Text = "Report Title :"
        '
        'lblReptOpt
        '
        Me.lblReptOpt.AutoSize = True
        Me.lblReptOpt.Location = New System.Drawing.Point(162, 153)
        Me.lblReptOpt.Name = "lblReptOpt"
        Me.lblReptOpt.Size = New System.Drawing.Size(79, 13)
        Me.lblReptOpt.TabIndex = 22
        Me.lblReptOpt.Text = "Report Option :"
        '
        'lblZero
        '
        Me.lblZero.AutoSize = True
        Me.lblZero.Location = New System.Drawing.Point(34, 115)
        Me.lblZero.Name = "lblZero"
        Me.lblZero.Size = New System.Drawing.Size(207, 13)
        Me.lblZero.TabIndex = 21
        Me.lblZero.Text = "Zero amounts when creating new record? "
        '
        'lblOption
        '
        Me.lblOption.AutoSize = True
        Me.lblOption.Location = New System.Drawing.Point(197, 77)
        Me.lblOption.Name = "lblOption"
        Me.lblOption.Size = New System.Drawing.Size(44, 13)
        Me.lblOption.TabIndex = 20
        Me.lblOption.Text = "Option :"
        '
        'lblChangeTo
        '
        Me.lblChangeTo.AutoSize = True
        Me.lblChangeTo.Location = New System.Drawing.Point(309, 39)
        Me.lblChangeTo.Name = "lblChangeTo"
        Me.lblChangeTo.Size = New System.Drawing.Size(25, 13)
        Me.lblChangeTo.TabIndex = 19
        Me.lblChangeTo.Text = " to :"
        '
        'lblChangeFrom
        '
        Me.lblChangeFrom.AutoSize = True
        Me.lblChangeFrom.Location = New System.Drawing.Point(153, 39)
        Me.lblChangeFrom.Name = "lblChangeFrom"
        Me.lblChangeFrom.Size = New System.Drawing.Size(88, 13)
        Me.lblChangeFrom.TabIndex = 18
        Me.lblChangeFrom.Text = "Change VolDed :"
        '
        'qcboReportOpt
        '
        Me.qcboReportOpt.AssociateLabel = Nothing
        Me.qcboReportOpt.AssociateLabelAutoSize = False
        Me.qcboReportOpt.AssociateLabelHighlightOnFocus = False
        Me.qcboReportOpt.AssociateLabelPadding = 0
        Me.qcboReportOpt.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLeft
        Me.qcboReportOpt.AssociateLabelText = Nothing
        Me.qcboReportOpt.BackColor = System.Drawing.Color.White
        Me.qcboReportOpt.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboReportOpt.Editable = True
        Me.qcboReportOpt.FormattingEnabled = True
        Me.qcboReportOpt.GrowOnGotFocus = False
        Me.qcboReportOpt.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.TELTANORDisableGrowToFit
        Me.qcboReportOpt.HasAssociateLabel = False
        Me.qcboReportOpt.IsMasterFile = False
        Me.qcboReportOpt.Items.AddRange(New Object() {"1 - Report only", "2 - Report and Update"})
        Me.qcboReportOpt.Location = New System.Drawing.Point(255, 149)
        Me.qcboReportOpt.Name = "qcboReportOpt"
        Me.qcboReportOpt.Size = New System.Drawing.Size(121, 21)
        Me.qcboReportOpt.TabIndex = 5
        '
        'qcboZero
        '
        Me.qcboZero.AssociateLabel = Nothing
        Me.qcboZero.AssociateLabelAutoSize = False
        Me.qcboZero.AssociateLabelHighlightOnFocus = False
        Me.qcboZero.AssociateLabelPadding = 0
        Me.qcboZero.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLeft
        Me.qcboZero.AssociateLabelText = Nothing
        Me.qcboZero.BackColor = System.Drawing.Color.White
        Me.qcboZero.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboZero.Editable = True
        Me.qcboZero.FormattingEnabled = True
        Me.qcboZero.GrowOnGotFocus = False
        Me.qcboZero.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.TELTANORDisableGrowToFit
        Me.qcboZero.HasAssociateLabel = False
        Me.qcboZero.IsMasterFile = False
        Me.qcboZero.Items.AddRange(New Object() {"Y - Zero amounts", "N - Leave amounts as found"})
        Me.qcboZero.Location = New System.Drawing.Point(255, 111)
        Me.qcboZero.Name = "qcboZero"
        Me.qcboZero.Size = New System.Drawing.Size(151, 21)
        Me.qcboZero.TabIndex = 4
        '
        'qcboOption
        '
        Me.qcboOption.AssociateLabel = Nothing
        Me.qcboOption.AssociateLabelAutoSize = False
        Me.qcboOption.AssociateLabelHighlightOnFocus = False
        Me.qcboOption.AssociateLabelPadding = 0
        Me.qcboOption.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLeft
        Me.qcboOption.AssociateLabelText = Nothing
        Me.qcboOption.BackColor = System.Drawing.Color.White
        Me.qcboOption.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcboOption.Editable = True
        Me.qcboOption.FormattingEnabled = True
        Me.qcboOption.GrowOnGotFocus = False
        Me.qcboOption.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.TELTANORDisableGrowToFit
        Me.qcboOption.HasAssociateLabel = False
        Me.qcboOption.IsMasterFile = False
        Me.qcboOption.Items.AddRange(New Object() {"R - Replace old code with new one", "C - Create new record if no match"})
        Me.qcboOption.Location = New System.Drawing.Point(255, 73)
        Me.qcboOption.Name = "qcboOption"
        Me.qcboOption.Size = New System.Drawing.Size(230, 21)
        Me.qcboOption.TabIndex = 3
        '
        'qtxtReportName
        '
        Me.qtxtReportName.AllowNegativeNumbers = False
        Me.qtxtReportName.AssociateLabel = Nothing
        Me.qtxtReportName.AssociateLabelAutoSize = False
        Me.qtxtReportName.AssociateLabelHighlightOnFocus = False
        Me.qtxtReportName.AssociateLabelPadding = 0
        Me.qtxtReportName.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLeft
        Me.qtxtReportName.AssociateLabelText = Nothing
        Me.qtxtReportName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportName.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtReportName.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtReportName.ChangeBackColorOnFocus = True
        Me.qtxtReportName.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORString
        Me.qtxtReportName.Editable = True
        Me.qtxtReportName.EnforceLowerCase = False
        Me.qtxtReportName.EnforceNormalCase = False
        Me.qtxtReportName.EnforceUpperCase = False
        Me.qtxtReportName.HasAssociateLabel = False
        Me.qtxtReportName.Location = New System.Drawing.Point(255, 218)
        Me.qtxtReportName.MaxLength = 30
        Me.qtxtReportName.MoneyPrecision = 2
        Me.qtxtReportName.Name = "qtxtReportName"
        Me.qtxtReportName.Size = New System.Drawing.Size(276, 20)
        Me.qtxtReportName.TabIndex = 16
        '
        'qtxtTo
        '
        Me.qtxtTo.AllowNegativeNumbers = False
        Me.qtxtTo.AssociateLabel = Nothing
        Me.qtxtTo.AssociateLabelAutoSize = False
        Me.qtxtTo.AssociateLabelHighlightOnFocus = False
        Me.qtxtTo.AssociateLabelPadding = 0
        Me.qtxtTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLeft
        Me.qtxtTo.AssociateLabelText = Nothing
        Me.qtxtTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtTo.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtTo.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtTo.ChangeBackColorOnFocus = True
        Me.qtxtTo.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORString
        Me.qtxtTo.Editable = True
        Me.qtxtTo.EnforceLowerCase = False
        Me.qtxtTo.EnforceNormalCase = False
        Me.qtxtTo.EnforceUpperCase = False
        Me.qtxtTo.HasAssociateLabel = False
        Me.qtxtTo.Location = New System.Drawing.Point(342, 35)
        Me.qtxtTo.MaxLength = 4
        Me.qtxtTo.MoneyPrecision = 2
        Me.qtxtTo.Name = "qtxtTo"
        Me.qtxtTo.Size = New System.Drawing.Size(50, 20)
        Me.qtxtTo.TabIndex = 2
        '
        'qtxtFrom
        '
        Me.qtxtFrom.AllowNegativeNumbers = False
        Me.qtxtFrom.AssociateLabel = Nothing
        Me.qtxtFrom.AssociateLabelAutoSize = False
        Me.qtxtFrom.AssociateLabelHighlightOnFocus = False
        Me.qtxtFrom.AssociateLabelPadding = 0
        Me.qtxtFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORLeft
        Me.qtxtFrom.AssociateLabelText = Nothing
        Me.qtxtFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFrom.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtFrom.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtFrom.ChangeBackColorOnFocus = True
        Me.qtxtFrom.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORString
        Me.qtxtFrom.Editable = True
        Me.qtxtFrom.EnforceLowerCase = False
        Me.qtxtFrom.EnforceNormalCase = False
        Me.qtxtFrom.EnforceUpperCase = False
        Me.qtxtFrom.HasAssociateLabel = False
        Me.qtxtFrom.Location = New System.Drawing.Point(255, 35)
        Me.qtxtFrom.MaxLength = 4
        Me.qtxtFrom.MoneyPrecision = 2
        Me.qtxtFrom.Name = "qtxtFrom"
        Me.qtxtFrom.Size = New System.Drawing.Size(48, 20)
        Me.qtxtFrom.TabIndex = 1
        '
        'ucDEDCSD
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tabSelections)
        Me.Name = "ucDEDCSD"
        Me.Size = New System.Drawing.Size(659, 562)
        Me.tabSelections.ResumeLayout(False)
        Me.pageDistrict.ResumeLayout(False)
        Me.pageDistrict.PerformLayout()
        CType(Me.qgrdNtDistrict, System.ComponentModel.ISupportInitialize).EndInit()
        Me.qgrpBxAction.ResumeLayout(False)
        Me.qgrpBxAction.PerformLayout()
        Me.pageReport.ResumeLayout(False)
        Me.grpMain.ResumeLayout(False)
        Me.grpMain.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents tabSelections As System.Windows.Forms.TabControl
    Friend WithEvents pageDistrict As System.Windows.Forms.TabPage
    Friend WithEvents pageReport As System.Windows.Forms.TabPage
    Friend WithEvents grpMain As System.Windows.Forms.GroupBox
    Friend WithEvents qbttnBargUnit As System.Windows.Forms.Button
    Friend WithEvents qtxtBU03 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU08 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU09 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU07 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU06 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU05 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU04 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU02 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtBU01 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents lblBU As System.Windows.Forms.Label
    Friend WithEvents lblReptName As System.Windows.Forms.Label
    Friend WithEvents lblReptOpt As System.Windows.Forms.Label
    Friend WithEvents lblZero As System.Windows.Forms.Label
    Friend WithEvents lblOption As System.Windows.Forms.Label
    Friend WithEvents lblChangeTo As System.Windows.Forms.Label
    Friend WithEvents lblChangeFrom As System.Windows.Forms.Label
    Friend WithEvents qcboReportOpt As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcboZero As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcboOption As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qtxtReportName As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtTo As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtFrom As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qgrdNtDistrict As TELTANORSystem.GUI.Controls.TELTANORGridNET
    Friend WithEvents qgrpBxAction As System.Windows.Forms.GroupBox
    Friend WithEvents qcmbBxAction As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qcmbBxTo As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qlblAction As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbBxFrom As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents qlblRange As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qlblTitle1 As TELTANORSystem.GUI.Controls.TELTANORLabel

End Class
