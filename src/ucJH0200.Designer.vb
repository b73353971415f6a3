<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucJH0200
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
        Me.qtxtBxRpTitle = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel22 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbSortOrder = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel1 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qcmbSortOn = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel2 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.qdateChangeFrom = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.qtxtChange5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel8 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel9 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qdateChangeTo = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.TeltanorLabel3 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qdateDateFrom = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.qtxtChange2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel6 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.TeltanorLabel7 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtChange3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qdateDateTo = New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2()
        Me.qtxtChange4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qddSize = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.qtxtChange1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel5 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtAdd2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtAdd3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtAdd4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtAdd5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtAdd1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.TeltanorLabel43 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.UcMFFormat1 = New RalviDor.ucMFFormat()
        Me.qcmbType = New TELTANORSystem.GUI.Controls.TELTANORComboBox()
        Me.TeltanorLabel4 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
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
        Me.qtxtBxRpTitle.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.nada
        Me.qtxtBxRpTitle.Editable = True
        Me.qtxtBxRpTitle.EnforceLowerCase = False
        Me.qtxtBxRpTitle.EnforceNormalCase = False
        Me.qtxtBxRpTitle.EnforceUpperCase = False
        Me.qtxtBxRpTitle.HasAssociateLabel = False
        Me.qtxtBxRpTitle.Location = New System.Drawing.Point(158, 21)
        Me.qtxtBxRpTitle.MaxLength = 30
        Me.qtxtBxRpTitle.MoneyPrecision = 2
        Me.qtxtBxRpTitle.Name = "qtxtBxRpTitle"
        Me.qtxtBxRpTitle.Size = New System.Drawing.Size(460, 20)
        Me.qtxtBxRpTitle.TabIndex = 0
        '
        'TeltanorLabel22
        '
        Me.TeltanorLabel22.AutoSize = True
        Me.TeltanorLabel22.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel22.BorderWidth = 1.3!
        Me.TeltanorLabel22.Location = New System.Drawing.Point(89, 24)
        Me.TeltanorLabel22.Name = "TeltanorLabel22"
        Me.TeltanorLabel22.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel22.Size = New System.Drawing.Size(62, 13)
        Me.TeltanorLabel22.TabIndex = 187
        Me.TeltanorLabel22.Text = "Report Title"
        Me.TeltanorLabel22.WillDrawBorder = True
        '
        'qcmbSortOrder
        '
        Me.qcmbSortOrder.AssociateLabel = Nothing
        Me.qcmbSortOrder.AssociateLabelAutoSize = False
        Me.qcmbSortOrder.AssociateLabelHighlightOnFocus = False
        Me.qcmbSortOrder.AssociateLabelPadding = 0
        Me.qcmbSortOrder.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbSortOrder.AssociateLabelText = Nothing
        Me.qcmbSortOrder.BackColor = System.Drawing.Color.White
        Me.qcmbSortOrder.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSortOrder.Editable = True
        Me.qcmbSortOrder.FormattingEnabled = True
        Me.qcmbSortOrder.GrowOnGotFocus = False
        Me.qcmbSortOrder.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.Nothing
        Me.qcmbSortOrder.HasAssociateLabel = False
        Me.qcmbSortOrder.IsMasterFile = False
        Me.qcmbSortOrder.Location = New System.Drawing.Point(158, 74)
        Me.qcmbSortOrder.Name = "qcmbSortOrder"
        Me.qcmbSortOrder.Size = New System.Drawing.Size(123, 21)
        Me.qcmbSortOrder.TabIndex = 2
        '
        'TeltanorLabel1
        '
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Location = New System.Drawing.Point(97, 77)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(58, 13)
        Me.TeltanorLabel1.TabIndex = 243
        Me.TeltanorLabel1.Text = "Sort Order:"
        Me.TeltanorLabel1.WillDrawBorder = True
        '
        'qcmbSortOn
        '
        Me.qcmbSortOn.AssociateLabel = Nothing
        Me.qcmbSortOn.AssociateLabelAutoSize = False
        Me.qcmbSortOn.AssociateLabelHighlightOnFocus = False
        Me.qcmbSortOn.AssociateLabelPadding = 0
        Me.qcmbSortOn.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbSortOn.AssociateLabelText = Nothing
        Me.qcmbSortOn.BackColor = System.Drawing.Color.White
        Me.qcmbSortOn.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbSortOn.Editable = True
        Me.qcmbSortOn.FormattingEnabled = True
        Me.qcmbSortOn.GrowOnGotFocus = False
        Me.qcmbSortOn.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.Nothing
        Me.qcmbSortOn.HasAssociateLabel = False
        Me.qcmbSortOn.IsMasterFile = False
        Me.qcmbSortOn.Location = New System.Drawing.Point(158, 47)
        Me.qcmbSortOn.Name = "qcmbSortOn"
        Me.qcmbSortOn.Size = New System.Drawing.Size(123, 21)
        Me.qcmbSortOn.TabIndex = 1
        '
        'TeltanorLabel2
        '
        Me.TeltanorLabel2.AutoSize = True
        Me.TeltanorLabel2.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel2.BorderWidth = 1.3!
        Me.TeltanorLabel2.Location = New System.Drawing.Point(109, 50)
        Me.TeltanorLabel2.Name = "TeltanorLabel2"
        Me.TeltanorLabel2.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel2.Size = New System.Drawing.Size(46, 13)
        Me.TeltanorLabel2.TabIndex = 245
        Me.TeltanorLabel2.Text = "Sort On:"
        Me.TeltanorLabel2.WillDrawBorder = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.qdateChangeFrom)
        Me.GroupBox1.Controls.Add(Me.qtxtChange5)
        Me.GroupBox1.Controls.Add(Me.TeltanorLabel8)
        Me.GroupBox1.Controls.Add(Me.TeltanorLabel9)
        Me.GroupBox1.Controls.Add(Me.qdateChangeTo)
        Me.GroupBox1.Controls.Add(Me.TeltanorLabel3)
        Me.GroupBox1.Controls.Add(Me.qdateDateFrom)
        Me.GroupBox1.Controls.Add(Me.qtxtChange2)
        Me.GroupBox1.Controls.Add(Me.TeltanorLabel6)
        Me.GroupBox1.Controls.Add(Me.TeltanorLabel7)
        Me.GroupBox1.Controls.Add(Me.qtxtChange3)
        Me.GroupBox1.Controls.Add(Me.qdateDateTo)
        Me.GroupBox1.Controls.Add(Me.qtxtChange4)
        Me.GroupBox1.Controls.Add(Me.qddSize)
        Me.GroupBox1.Controls.Add(Me.qtxtChange1)
        Me.GroupBox1.Controls.Add(Me.TeltanorLabel5)
        Me.GroupBox1.Controls.Add(Me.qtxtAdd2)
        Me.GroupBox1.Controls.Add(Me.qtxtAdd3)
        Me.GroupBox1.Controls.Add(Me.qtxtAdd4)
        Me.GroupBox1.Controls.Add(Me.qtxtAdd5)
        Me.GroupBox1.Controls.Add(Me.qtxtAdd1)
        Me.GroupBox1.Controls.Add(Me.TeltanorLabel43)
        Me.GroupBox1.Controls.Add(Me.UcMFFormat1)
        Me.GroupBox1.Controls.Add(Me.qcmbType)
        Me.GroupBox1.Controls.Add(Me.TeltanorLabel4)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 110)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(602, 216)
        Me.GroupBox1.TabIndex = 246
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Selection Criteria - Leave Blank to Select All"
        '
        'qdateChangeFrom
        '
        Me.qdateChangeFrom.AssociateLabel = Nothing
        Me.qdateChangeFrom.AssociateLabelAutoSize = False
        Me.qdateChangeFrom.AssociateLabelHighlightOnFocus = False
        Me.qdateChangeFrom.AssociateLabelPadding = 0
        Me.qdateChangeFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qdateChangeFrom.AssociateLabelText = Nothing
        Me.qdateChangeFrom.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateChangeFrom.CustomFormat = "MM/dd/yyyy"
        Me.qdateChangeFrom.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.ReturnCurrentDateTime
        Me.qdateChangeFrom.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.dat6
        Me.qdateChangeFrom.Editable = True
        Me.qdateChangeFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateChangeFrom.HasAssociateLabel = False
        Me.qdateChangeFrom.Location = New System.Drawing.Point(144, 182)
        Me.qdateChangeFrom.Name = "qdateChangeFrom"
        Me.qdateChangeFrom.Size = New System.Drawing.Size(98, 20)
        Me.qdateChangeFrom.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.GetNewDateAtStartup
        Me.qdateChangeFrom.TabIndex = 15
        Me.qdateChangeFrom.TabStop = False
        Me.qdateChangeFrom.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'qtxtChange5
        '
        Me.qtxtChange5.AllowNegativeNumbers = False
        Me.qtxtChange5.AssociateLabel = Nothing
        Me.qtxtChange5.AssociateLabelAutoSize = False
        Me.qtxtChange5.AssociateLabelHighlightOnFocus = False
        Me.qtxtChange5.AssociateLabelPadding = 0
        Me.qtxtChange5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtChange5.AssociateLabelText = Nothing
        Me.qtxtChange5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtChange5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtChange5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtChange5.ChangeBackColorOnFocus = True
        Me.qtxtChange5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.nada
        Me.qtxtChange5.Editable = True
        Me.qtxtChange5.EnforceLowerCase = False
        Me.qtxtChange5.EnforceNormalCase = False
        Me.qtxtChange5.EnforceUpperCase = False
        Me.qtxtChange5.HasAssociateLabel = False
        Me.qtxtChange5.Location = New System.Drawing.Point(354, 130)
        Me.qtxtChange5.MaxLength = 4
        Me.qtxtChange5.MoneyPrecision = 2
        Me.qtxtChange5.Name = "qtxtChange5"
        Me.qtxtChange5.Size = New System.Drawing.Size(47, 20)
        Me.qtxtChange5.TabIndex = 12
        '
        'TeltanorLabel8
        '
        Me.TeltanorLabel8.AutoSize = True
        Me.TeltanorLabel8.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel8.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel8.BorderWidth = 1.3!
        Me.TeltanorLabel8.Location = New System.Drawing.Point(10, 186)
        Me.TeltanorLabel8.Name = "TeltanorLabel8"
        Me.TeltanorLabel8.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel8.Size = New System.Drawing.Size(126, 13)
        Me.TeltanorLabel8.TabIndex = 256
        Me.TeltanorLabel8.Text = "Audit Change Date From:"
        Me.TeltanorLabel8.WillDrawBorder = True
        '
        'TeltanorLabel9
        '
        Me.TeltanorLabel9.AutoSize = True
        Me.TeltanorLabel9.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel9.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel9.BorderWidth = 1.3!
        Me.TeltanorLabel9.Location = New System.Drawing.Point(245, 186)
        Me.TeltanorLabel9.Name = "TeltanorLabel9"
        Me.TeltanorLabel9.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel9.Size = New System.Drawing.Size(23, 13)
        Me.TeltanorLabel9.TabIndex = 257
        Me.TeltanorLabel9.Text = "To:"
        Me.TeltanorLabel9.WillDrawBorder = True
        '
        'qdateChangeTo
        '
        Me.qdateChangeTo.AssociateLabel = Nothing
        Me.qdateChangeTo.AssociateLabelAutoSize = False
        Me.qdateChangeTo.AssociateLabelHighlightOnFocus = False
        Me.qdateChangeTo.AssociateLabelPadding = 0
        Me.qdateChangeTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qdateChangeTo.AssociateLabelText = Nothing
        Me.qdateChangeTo.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateChangeTo.CustomFormat = "MM/dd/yyyy"
        Me.qdateChangeTo.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.ReturnCurrentDateTime
        Me.qdateChangeTo.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.dat6
        Me.qdateChangeTo.Editable = True
        Me.qdateChangeTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateChangeTo.HasAssociateLabel = False
        Me.qdateChangeTo.Location = New System.Drawing.Point(275, 182)
        Me.qdateChangeTo.Name = "qdateChangeTo"
        Me.qdateChangeTo.Size = New System.Drawing.Size(98, 20)
        Me.qdateChangeTo.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.GetNewDateAtStartup
        Me.qdateChangeTo.TabIndex = 16
        Me.qdateChangeTo.TabStop = False
        Me.qdateChangeTo.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'TeltanorLabel3
        '
        Me.TeltanorLabel3.AutoSize = True
        Me.TeltanorLabel3.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel3.BorderWidth = 1.3!
        Me.TeltanorLabel3.Location = New System.Drawing.Point(71, 53)
        Me.TeltanorLabel3.Name = "TeltanorLabel3"
        Me.TeltanorLabel3.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel3.Size = New System.Drawing.Size(65, 13)
        Me.TeltanorLabel3.TabIndex = 126
        Me.TeltanorLabel3.Text = "Report Size:"
        Me.TeltanorLabel3.WillDrawBorder = True
        '
        'qdateDateFrom
        '
        Me.qdateDateFrom.AssociateLabel = Nothing
        Me.qdateDateFrom.AssociateLabelAutoSize = False
        Me.qdateDateFrom.AssociateLabelHighlightOnFocus = False
        Me.qdateDateFrom.AssociateLabelPadding = 0
        Me.qdateDateFrom.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qdateDateFrom.AssociateLabelText = Nothing
        Me.qdateDateFrom.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateDateFrom.CustomFormat = "MM/dd/yyyy"
        Me.qdateDateFrom.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.ReturnCurrentDateTime
        Me.qdateDateFrom.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.dat6
        Me.qdateDateFrom.Editable = True
        Me.qdateDateFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateDateFrom.HasAssociateLabel = False
        Me.qdateDateFrom.Location = New System.Drawing.Point(142, 156)
        Me.qdateDateFrom.Name = "qdateDateFrom"
        Me.qdateDateFrom.Size = New System.Drawing.Size(98, 20)
        Me.qdateDateFrom.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.GetNewDateAtStartup
        Me.qdateDateFrom.TabIndex = 13
        Me.qdateDateFrom.TabStop = False
        Me.qdateDateFrom.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'qtxtChange2
        '
        Me.qtxtChange2.AllowNegativeNumbers = False
        Me.qtxtChange2.AssociateLabel = Nothing
        Me.qtxtChange2.AssociateLabelAutoSize = False
        Me.qtxtChange2.AssociateLabelHighlightOnFocus = False
        Me.qtxtChange2.AssociateLabelPadding = 0
        Me.qtxtChange2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtChange2.AssociateLabelText = Nothing
        Me.qtxtChange2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtChange2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtChange2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtChange2.ChangeBackColorOnFocus = True
        Me.qtxtChange2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.nada
        Me.qtxtChange2.Editable = True
        Me.qtxtChange2.EnforceLowerCase = False
        Me.qtxtChange2.EnforceNormalCase = False
        Me.qtxtChange2.EnforceUpperCase = False
        Me.qtxtChange2.HasAssociateLabel = False
        Me.qtxtChange2.Location = New System.Drawing.Point(195, 130)
        Me.qtxtChange2.MaxLength = 4
        Me.qtxtChange2.MoneyPrecision = 2
        Me.qtxtChange2.Name = "qtxtChange2"
        Me.qtxtChange2.Size = New System.Drawing.Size(47, 20)
        Me.qtxtChange2.TabIndex = 9
        '
        'TeltanorLabel6
        '
        Me.TeltanorLabel6.AutoSize = True
        Me.TeltanorLabel6.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel6.BorderWidth = 1.3!
        Me.TeltanorLabel6.Location = New System.Drawing.Point(28, 160)
        Me.TeltanorLabel6.Name = "TeltanorLabel6"
        Me.TeltanorLabel6.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel6.Size = New System.Drawing.Size(108, 13)
        Me.TeltanorLabel6.TabIndex = 252
        Me.TeltanorLabel6.Text = "Audit Add Date From:"
        Me.TeltanorLabel6.WillDrawBorder = True
        '
        'TeltanorLabel7
        '
        Me.TeltanorLabel7.AutoSize = True
        Me.TeltanorLabel7.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel7.BorderWidth = 1.3!
        Me.TeltanorLabel7.Location = New System.Drawing.Point(246, 160)
        Me.TeltanorLabel7.Name = "TeltanorLabel7"
        Me.TeltanorLabel7.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.Size = New System.Drawing.Size(23, 13)
        Me.TeltanorLabel7.TabIndex = 253
        Me.TeltanorLabel7.Text = "To:"
        Me.TeltanorLabel7.WillDrawBorder = True
        '
        'qtxtChange3
        '
        Me.qtxtChange3.AllowNegativeNumbers = False
        Me.qtxtChange3.AssociateLabel = Nothing
        Me.qtxtChange3.AssociateLabelAutoSize = False
        Me.qtxtChange3.AssociateLabelHighlightOnFocus = False
        Me.qtxtChange3.AssociateLabelPadding = 0
        Me.qtxtChange3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtChange3.AssociateLabelText = Nothing
        Me.qtxtChange3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtChange3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtChange3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtChange3.ChangeBackColorOnFocus = True
        Me.qtxtChange3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.nada
        Me.qtxtChange3.Editable = True
        Me.qtxtChange3.EnforceLowerCase = False
        Me.qtxtChange3.EnforceNormalCase = False
        Me.qtxtChange3.EnforceUpperCase = False
        Me.qtxtChange3.HasAssociateLabel = False
        Me.qtxtChange3.Location = New System.Drawing.Point(248, 130)
        Me.qtxtChange3.MaxLength = 4
        Me.qtxtChange3.MoneyPrecision = 2
        Me.qtxtChange3.Name = "qtxtChange3"
        Me.qtxtChange3.Size = New System.Drawing.Size(47, 20)
        Me.qtxtChange3.TabIndex = 10
        '
        'qdateDateTo
        '
        Me.qdateDateTo.AssociateLabel = Nothing
        Me.qdateDateTo.AssociateLabelAutoSize = False
        Me.qdateDateTo.AssociateLabelHighlightOnFocus = False
        Me.qdateDateTo.AssociateLabelPadding = 0
        Me.qdateDateTo.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qdateDateTo.AssociateLabelText = Nothing
        Me.qdateDateTo.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qdateDateTo.CustomFormat = "MM/dd/yyyy"
        Me.qdateDateTo.DateOnError = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateOnErrorSpecs.ReturnCurrentDateTime
        Me.qdateDateTo.DateTimeFormat = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDateTimeFormat.dat6
        Me.qdateDateTo.Editable = True
        Me.qdateDateTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.qdateDateTo.HasAssociateLabel = False
        Me.qdateDateTo.Location = New System.Drawing.Point(273, 156)
        Me.qdateDateTo.Name = "qdateDateTo"
        Me.qdateDateTo.Size = New System.Drawing.Size(98, 20)
        Me.qdateDateTo.Style = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORDatePickerStyle.GetNewDateAtStartup
        Me.qdateDateTo.TabIndex = 14
        Me.qdateDateTo.TabStop = False
        Me.qdateDateTo.Value = New Date(2008, 11, 24, 0, 0, 0, 0)
        '
        'qtxtChange4
        '
        Me.qtxtChange4.AllowNegativeNumbers = False
        Me.qtxtChange4.AssociateLabel = Nothing
        Me.qtxtChange4.AssociateLabelAutoSize = False
        Me.qtxtChange4.AssociateLabelHighlightOnFocus = False
        Me.qtxtChange4.AssociateLabelPadding = 0
        Me.qtxtChange4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtChange4.AssociateLabelText = Nothing
        Me.qtxtChange4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtChange4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtChange4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtChange4.ChangeBackColorOnFocus = True
        Me.qtxtChange4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.nada
        Me.qtxtChange4.Editable = True
        Me.qtxtChange4.EnforceLowerCase = False
        Me.qtxtChange4.EnforceNormalCase = False
        Me.qtxtChange4.EnforceUpperCase = False
        Me.qtxtChange4.HasAssociateLabel = False
        Me.qtxtChange4.Location = New System.Drawing.Point(301, 130)
        Me.qtxtChange4.MaxLength = 4
        Me.qtxtChange4.MoneyPrecision = 2
        Me.qtxtChange4.Name = "qtxtChange4"
        Me.qtxtChange4.Size = New System.Drawing.Size(47, 20)
        Me.qtxtChange4.TabIndex = 11
        '
        'qddSize
        '
        Me.qddSize.AssociateLabel = Nothing
        Me.qddSize.AssociateLabelAutoSize = False
        Me.qddSize.AssociateLabelHighlightOnFocus = False
        Me.qddSize.AssociateLabelPadding = 0
        Me.qddSize.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qddSize.AssociateLabelText = Nothing
        Me.qddSize.BackColor = System.Drawing.Color.White
        Me.qddSize.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qddSize.Editable = True
        Me.qddSize.FormattingEnabled = True
        Me.qddSize.GrowOnGotFocus = False
        Me.qddSize.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.Nothing
        Me.qddSize.HasAssociateLabel = False
        Me.qddSize.IsMasterFile = False
        Me.qddSize.Location = New System.Drawing.Point(142, 50)
        Me.qddSize.Name = "qddSize"
        Me.qddSize.Size = New System.Drawing.Size(90, 21)
        Me.qddSize.TabIndex = 1
        '
        'qtxtChange1
        '
        Me.qtxtChange1.AllowNegativeNumbers = False
        Me.qtxtChange1.AssociateLabel = Nothing
        Me.qtxtChange1.AssociateLabelAutoSize = False
        Me.qtxtChange1.AssociateLabelHighlightOnFocus = False
        Me.qtxtChange1.AssociateLabelPadding = 0
        Me.qtxtChange1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtChange1.AssociateLabelText = Nothing
        Me.qtxtChange1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtChange1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtChange1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtChange1.ChangeBackColorOnFocus = True
        Me.qtxtChange1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.nada
        Me.qtxtChange1.Editable = True
        Me.qtxtChange1.EnforceLowerCase = False
        Me.qtxtChange1.EnforceNormalCase = False
        Me.qtxtChange1.EnforceUpperCase = False
        Me.qtxtChange1.HasAssociateLabel = False
        Me.qtxtChange1.Location = New System.Drawing.Point(142, 130)
        Me.qtxtChange1.MaxLength = 4
        Me.qtxtChange1.MoneyPrecision = 2
        Me.qtxtChange1.Name = "qtxtChange1"
        Me.qtxtChange1.Size = New System.Drawing.Size(47, 20)
        Me.qtxtChange1.TabIndex = 8
        '
        'TeltanorLabel5
        '
        Me.TeltanorLabel5.AutoSize = True
        Me.TeltanorLabel5.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel5.BorderWidth = 1.3!
        Me.TeltanorLabel5.Location = New System.Drawing.Point(37, 133)
        Me.TeltanorLabel5.Name = "TeltanorLabel5"
        Me.TeltanorLabel5.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.Size = New System.Drawing.Size(99, 13)
        Me.TeltanorLabel5.TabIndex = 218
        Me.TeltanorLabel5.Text = "Changing Operator:"
        Me.TeltanorLabel5.WillDrawBorder = True
        '
        'qtxtAdd2
        '
        Me.qtxtAdd2.AllowNegativeNumbers = False
        Me.qtxtAdd2.AssociateLabel = Nothing
        Me.qtxtAdd2.AssociateLabelAutoSize = False
        Me.qtxtAdd2.AssociateLabelHighlightOnFocus = False
        Me.qtxtAdd2.AssociateLabelPadding = 0
        Me.qtxtAdd2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtAdd2.AssociateLabelText = Nothing
        Me.qtxtAdd2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtAdd2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtAdd2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtAdd2.ChangeBackColorOnFocus = True
        Me.qtxtAdd2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.nada
        Me.qtxtAdd2.Editable = True
        Me.qtxtAdd2.EnforceLowerCase = False
        Me.qtxtAdd2.EnforceNormalCase = False
        Me.qtxtAdd2.EnforceUpperCase = False
        Me.qtxtAdd2.HasAssociateLabel = False
        Me.qtxtAdd2.Location = New System.Drawing.Point(195, 104)
        Me.qtxtAdd2.MaxLength = 4
        Me.qtxtAdd2.MoneyPrecision = 2
        Me.qtxtAdd2.Name = "qtxtAdd2"
        Me.qtxtAdd2.Size = New System.Drawing.Size(47, 20)
        Me.qtxtAdd2.TabIndex = 4
        '
        'qtxtAdd3
        '
        Me.qtxtAdd3.AllowNegativeNumbers = False
        Me.qtxtAdd3.AssociateLabel = Nothing
        Me.qtxtAdd3.AssociateLabelAutoSize = False
        Me.qtxtAdd3.AssociateLabelHighlightOnFocus = False
        Me.qtxtAdd3.AssociateLabelPadding = 0
        Me.qtxtAdd3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtAdd3.AssociateLabelText = Nothing
        Me.qtxtAdd3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtAdd3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtAdd3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtAdd3.ChangeBackColorOnFocus = True
        Me.qtxtAdd3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.nada
        Me.qtxtAdd3.Editable = True
        Me.qtxtAdd3.EnforceLowerCase = False
        Me.qtxtAdd3.EnforceNormalCase = False
        Me.qtxtAdd3.EnforceUpperCase = False
        Me.qtxtAdd3.HasAssociateLabel = False
        Me.qtxtAdd3.Location = New System.Drawing.Point(248, 104)
        Me.qtxtAdd3.MaxLength = 4
        Me.qtxtAdd3.MoneyPrecision = 2
        Me.qtxtAdd3.Name = "qtxtAdd3"
        Me.qtxtAdd3.Size = New System.Drawing.Size(47, 20)
        Me.qtxtAdd3.TabIndex = 5
        '
        'qtxtAdd4
        '
        Me.qtxtAdd4.AllowNegativeNumbers = False
        Me.qtxtAdd4.AssociateLabel = Nothing
        Me.qtxtAdd4.AssociateLabelAutoSize = False
        Me.qtxtAdd4.AssociateLabelHighlightOnFocus = False
        Me.qtxtAdd4.AssociateLabelPadding = 0
        Me.qtxtAdd4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtAdd4.AssociateLabelText = Nothing
        Me.qtxtAdd4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtAdd4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtAdd4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtAdd4.ChangeBackColorOnFocus = True
        Me.qtxtAdd4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.nada
        Me.qtxtAdd4.Editable = True
        Me.qtxtAdd4.EnforceLowerCase = False
        Me.qtxtAdd4.EnforceNormalCase = False
        Me.qtxtAdd4.EnforceUpperCase = False
        Me.qtxtAdd4.HasAssociateLabel = False
        Me.qtxtAdd4.Location = New System.Drawing.Point(301, 104)
        Me.qtxtAdd4.MaxLength = 4
        Me.qtxtAdd4.MoneyPrecision = 2
        Me.qtxtAdd4.Name = "qtxtAdd4"
        Me.qtxtAdd4.Size = New System.Drawing.Size(47, 20)
        Me.qtxtAdd4.TabIndex = 6
        '
        'qtxtAdd5
        '
        Me.qtxtAdd5.AllowNegativeNumbers = False
        Me.qtxtAdd5.AssociateLabel = Nothing
        Me.qtxtAdd5.AssociateLabelAutoSize = False
        Me.qtxtAdd5.AssociateLabelHighlightOnFocus = False
        Me.qtxtAdd5.AssociateLabelPadding = 0
        Me.qtxtAdd5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtAdd5.AssociateLabelText = Nothing
        Me.qtxtAdd5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtAdd5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtAdd5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtAdd5.ChangeBackColorOnFocus = True
        Me.qtxtAdd5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.nada
        Me.qtxtAdd5.Editable = True
        Me.qtxtAdd5.EnforceLowerCase = False
        Me.qtxtAdd5.EnforceNormalCase = False
        Me.qtxtAdd5.EnforceUpperCase = False
        Me.qtxtAdd5.HasAssociateLabel = False
        Me.qtxtAdd5.Location = New System.Drawing.Point(354, 104)
        Me.qtxtAdd5.MaxLength = 4
        Me.qtxtAdd5.MoneyPrecision = 2
        Me.qtxtAdd5.Name = "qtxtAdd5"
        Me.qtxtAdd5.Size = New System.Drawing.Size(47, 20)
        Me.qtxtAdd5.TabIndex = 7
        '
        'qtxtAdd1
        '
        Me.qtxtAdd1.AllowNegativeNumbers = False
        Me.qtxtAdd1.AssociateLabel = Nothing
        Me.qtxtAdd1.AssociateLabelAutoSize = False
        Me.qtxtAdd1.AssociateLabelHighlightOnFocus = False
        Me.qtxtAdd1.AssociateLabelPadding = 0
        Me.qtxtAdd1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qtxtAdd1.AssociateLabelText = Nothing
        Me.qtxtAdd1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtAdd1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtAdd1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtAdd1.ChangeBackColorOnFocus = True
        Me.qtxtAdd1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.nada
        Me.qtxtAdd1.Editable = True
        Me.qtxtAdd1.EnforceLowerCase = False
        Me.qtxtAdd1.EnforceNormalCase = False
        Me.qtxtAdd1.EnforceUpperCase = False
        Me.qtxtAdd1.HasAssociateLabel = False
        Me.qtxtAdd1.Location = New System.Drawing.Point(142, 104)
        Me.qtxtAdd1.MaxLength = 4
        Me.qtxtAdd1.MoneyPrecision = 2
        Me.qtxtAdd1.Name = "qtxtAdd1"
        Me.qtxtAdd1.Size = New System.Drawing.Size(47, 20)
        Me.qtxtAdd1.TabIndex = 3
        '
        'TeltanorLabel43
        '
        Me.TeltanorLabel43.AutoSize = True
        Me.TeltanorLabel43.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel43.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel43.BorderWidth = 1.3!
        Me.TeltanorLabel43.Location = New System.Drawing.Point(49, 107)
        Me.TeltanorLabel43.Name = "TeltanorLabel43"
        Me.TeltanorLabel43.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel43.Size = New System.Drawing.Size(87, 13)
        Me.TeltanorLabel43.TabIndex = 212
        Me.TeltanorLabel43.Text = "Adding Operator:"
        Me.TeltanorLabel43.WillDrawBorder = True
        '
        'UcMFFormat1
        '
        Me.UcMFFormat1.Count = 5
        Me.UcMFFormat1.Location = New System.Drawing.Point(25, 18)
        Me.UcMFFormat1.Name = "UcMFFormat1"
        Me.UcMFFormat1.Size = New System.Drawing.Size(515, 26)
        Me.UcMFFormat1.TabIndex = 0
        '
        'qcmbType
        '
        Me.qcmbType.AssociateLabel = Nothing
        Me.qcmbType.AssociateLabelAutoSize = False
        Me.qcmbType.AssociateLabelHighlightOnFocus = False
        Me.qcmbType.AssociateLabelPadding = 0
        Me.qcmbType.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.Top
        Me.qcmbType.AssociateLabelText = Nothing
        Me.qcmbType.BackColor = System.Drawing.Color.White
        Me.qcmbType.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbType.Editable = True
        Me.qcmbType.FormattingEnabled = True
        Me.qcmbType.GrowOnGotFocus = False
        Me.qcmbType.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.Nothing
        Me.qcmbType.HasAssociateLabel = False
        Me.qcmbType.IsMasterFile = False
        Me.qcmbType.Location = New System.Drawing.Point(142, 77)
        Me.qcmbType.Name = "qcmbType"
        Me.qcmbType.Size = New System.Drawing.Size(90, 21)
        Me.qcmbType.TabIndex = 2
        '
        'TeltanorLabel4
        '
        Me.TeltanorLabel4.AutoSize = True
        Me.TeltanorLabel4.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel4.BorderWidth = 1.3!
        Me.TeltanorLabel4.Location = New System.Drawing.Point(64, 80)
        Me.TeltanorLabel4.Name = "TeltanorLabel4"
        Me.TeltanorLabel4.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel4.Size = New System.Drawing.Size(72, 13)
        Me.TeltanorLabel4.TabIndex = 129
        Me.TeltanorLabel4.Text = "Record Type:"
        Me.TeltanorLabel4.WillDrawBorder = True
        '
        'ucJH0200
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.qcmbSortOn)
        Me.Controls.Add(Me.TeltanorLabel2)
        Me.Controls.Add(Me.qcmbSortOrder)
        Me.Controls.Add(Me.TeltanorLabel1)
        Me.Controls.Add(Me.qtxtBxRpTitle)
        Me.Controls.Add(Me.TeltanorLabel22)
        Me.Name = "ucJH0200"
        Me.Size = New System.Drawing.Size(665, 388)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents qtxtBxRpTitle As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel22 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbSortOrder As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel1 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbSortOn As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel2 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents qddSize As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel3 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qcmbType As TELTANORSystem.GUI.Controls.TELTANORComboBox
    Friend WithEvents TeltanorLabel4 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents UcMFFormat1 As RalviDor.ucMFFormat
    Friend WithEvents qtxtAdd1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel43 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtChange2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtChange3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtChange4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtChange5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtChange1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents TeltanorLabel5 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtAdd2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtAdd3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtAdd4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtAdd5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qdateChangeFrom As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorLabel8 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel9 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdateChangeTo As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents qdateDateFrom As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2
    Friend WithEvents TeltanorLabel6 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents TeltanorLabel7 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qdateDateTo As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2

End Class
