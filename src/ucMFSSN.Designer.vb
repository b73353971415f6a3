<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucMFSSN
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
        Me.TeltanorLabel5 = New TELTANORSystem.GUI.Controls.TELTANORLabel()
        Me.qtxtSSN20 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSSN19 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSSN18 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSSN17 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSSN16 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSSN15 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSSN14 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSSN13 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSSN12 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSSN11 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSSN10 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSSN9 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSSN8 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSSN7 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSSN6 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSSN5 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSSN4 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSSN3 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSSN2 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.qtxtSSN1 = New TELTANORSystem.GUI.Controls.TELTANORTextBox()
        Me.SuspendLayout()
        '
        'TeltanorLabel5
        '
        Me.TeltanorLabel5.AutoSize = True
        Me.TeltanorLabel5.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel5.BorderWidth = 1.3!
        Me.TeltanorLabel5.Location = New System.Drawing.Point(3, 4)
        Me.TeltanorLabel5.Name = "TeltanorLabel5"
        Me.TeltanorLabel5.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel5.Size = New System.Drawing.Size(79, 13)
        Me.TeltanorLabel5.TabIndex = 316
        Me.TeltanorLabel5.Text = "SSN/EXTREF:"
        Me.TeltanorLabel5.WillDrawBorder = True
        '
        'qtxtSSN20
        '
        Me.qtxtSSN20.AllowNegativeNumbers = False
        Me.qtxtSSN20.AssociateLabel = Nothing
        Me.qtxtSSN20.AssociateLabelAutoSize = False
        Me.qtxtSSN20.AssociateLabelHighlightOnFocus = False
        Me.qtxtSSN20.AssociateLabelPadding = 0
        Me.qtxtSSN20.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftMiddle
        Me.qtxtSSN20.AssociateLabelText = Nothing
        Me.qtxtSSN20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN20.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN20.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSSN20.ChangeBackColorOnFocus = True
        Me.qtxtSSN20.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericOnly
        Me.qtxtSSN20.Editable = True
        Me.qtxtSSN20.EnforceLowerCase = False
        Me.qtxtSSN20.EnforceNormalCase = False
        Me.qtxtSSN20.EnforceUpperCase = False
        Me.qtxtSSN20.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qtxtSSN20.HasAssociateLabel = False
        Me.qtxtSSN20.Location = New System.Drawing.Point(489, 81)
        Me.qtxtSSN20.MaxLength = 9
        Me.qtxtSSN20.MoneyPrecision = 2
        Me.qtxtSSN20.Name = "qtxtSSN20"
        Me.qtxtSSN20.Size = New System.Drawing.Size(94, 21)
        Me.qtxtSSN20.TabIndex = 315
        '
        'qtxtSSN19
        '
        Me.qtxtSSN19.AllowNegativeNumbers = False
        Me.qtxtSSN19.AssociateLabel = Nothing
        Me.qtxtSSN19.AssociateLabelAutoSize = False
        Me.qtxtSSN19.AssociateLabelHighlightOnFocus = False
        Me.qtxtSSN19.AssociateLabelPadding = 0
        Me.qtxtSSN19.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftMiddle
        Me.qtxtSSN19.AssociateLabelText = Nothing
        Me.qtxtSSN19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN19.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN19.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSSN19.ChangeBackColorOnFocus = True
        Me.qtxtSSN19.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericOnly
        Me.qtxtSSN19.Editable = True
        Me.qtxtSSN19.EnforceLowerCase = False
        Me.qtxtSSN19.EnforceNormalCase = False
        Me.qtxtSSN19.EnforceUpperCase = False
        Me.qtxtSSN19.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qtxtSSN19.HasAssociateLabel = False
        Me.qtxtSSN19.Location = New System.Drawing.Point(389, 81)
        Me.qtxtSSN19.MaxLength = 9
        Me.qtxtSSN19.MoneyPrecision = 2
        Me.qtxtSSN19.Name = "qtxtSSN19"
        Me.qtxtSSN19.Size = New System.Drawing.Size(94, 21)
        Me.qtxtSSN19.TabIndex = 314
        '
        'qtxtSSN18
        '
        Me.qtxtSSN18.AllowNegativeNumbers = False
        Me.qtxtSSN18.AssociateLabel = Nothing
        Me.qtxtSSN18.AssociateLabelAutoSize = False
        Me.qtxtSSN18.AssociateLabelHighlightOnFocus = False
        Me.qtxtSSN18.AssociateLabelPadding = 0
        Me.qtxtSSN18.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftMiddle
        Me.qtxtSSN18.AssociateLabelText = Nothing
        Me.qtxtSSN18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN18.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN18.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSSN18.ChangeBackColorOnFocus = True
        Me.qtxtSSN18.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericOnly
        Me.qtxtSSN18.Editable = True
        Me.qtxtSSN18.EnforceLowerCase = False
        Me.qtxtSSN18.EnforceNormalCase = False
        Me.qtxtSSN18.EnforceUpperCase = False
        Me.qtxtSSN18.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qtxtSSN18.HasAssociateLabel = False
        Me.qtxtSSN18.Location = New System.Drawing.Point(288, 81)
        Me.qtxtSSN18.MaxLength = 9
        Me.qtxtSSN18.MoneyPrecision = 2
        Me.qtxtSSN18.Name = "qtxtSSN18"
        Me.qtxtSSN18.Size = New System.Drawing.Size(94, 21)
        Me.qtxtSSN18.TabIndex = 313
        '
        'qtxtSSN17
        '
        Me.qtxtSSN17.AllowNegativeNumbers = False
        Me.qtxtSSN17.AssociateLabel = Nothing
        Me.qtxtSSN17.AssociateLabelAutoSize = False
        Me.qtxtSSN17.AssociateLabelHighlightOnFocus = False
        Me.qtxtSSN17.AssociateLabelPadding = 0
        Me.qtxtSSN17.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftMiddle
        Me.qtxtSSN17.AssociateLabelText = Nothing
        Me.qtxtSSN17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN17.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN17.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSSN17.ChangeBackColorOnFocus = True
        Me.qtxtSSN17.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericOnly
        Me.qtxtSSN17.Editable = True
        Me.qtxtSSN17.EnforceLowerCase = False
        Me.qtxtSSN17.EnforceNormalCase = False
        Me.qtxtSSN17.EnforceUpperCase = False
        Me.qtxtSSN17.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qtxtSSN17.HasAssociateLabel = False
        Me.qtxtSSN17.Location = New System.Drawing.Point(188, 81)
        Me.qtxtSSN17.MaxLength = 9
        Me.qtxtSSN17.MoneyPrecision = 2
        Me.qtxtSSN17.Name = "qtxtSSN17"
        Me.qtxtSSN17.Size = New System.Drawing.Size(94, 21)
        Me.qtxtSSN17.TabIndex = 312
        '
        'qtxtSSN16
        '
        Me.qtxtSSN16.AllowNegativeNumbers = False
        Me.qtxtSSN16.AssociateLabel = Nothing
        Me.qtxtSSN16.AssociateLabelAutoSize = False
        Me.qtxtSSN16.AssociateLabelHighlightOnFocus = False
        Me.qtxtSSN16.AssociateLabelPadding = 0
        Me.qtxtSSN16.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftMiddle
        Me.qtxtSSN16.AssociateLabelText = Nothing
        Me.qtxtSSN16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN16.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN16.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSSN16.ChangeBackColorOnFocus = True
        Me.qtxtSSN16.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericOnly
        Me.qtxtSSN16.Editable = True
        Me.qtxtSSN16.EnforceLowerCase = False
        Me.qtxtSSN16.EnforceNormalCase = False
        Me.qtxtSSN16.EnforceUpperCase = False
        Me.qtxtSSN16.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qtxtSSN16.HasAssociateLabel = False
        Me.qtxtSSN16.Location = New System.Drawing.Point(85, 81)
        Me.qtxtSSN16.MaxLength = 9
        Me.qtxtSSN16.MoneyPrecision = 2
        Me.qtxtSSN16.Name = "qtxtSSN16"
        Me.qtxtSSN16.Size = New System.Drawing.Size(94, 21)
        Me.qtxtSSN16.TabIndex = 311
        '
        'qtxtSSN15
        '
        Me.qtxtSSN15.AllowNegativeNumbers = False
        Me.qtxtSSN15.AssociateLabel = Nothing
        Me.qtxtSSN15.AssociateLabelAutoSize = False
        Me.qtxtSSN15.AssociateLabelHighlightOnFocus = False
        Me.qtxtSSN15.AssociateLabelPadding = 0
        Me.qtxtSSN15.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftMiddle
        Me.qtxtSSN15.AssociateLabelText = Nothing
        Me.qtxtSSN15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN15.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN15.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSSN15.ChangeBackColorOnFocus = True
        Me.qtxtSSN15.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericOnly
        Me.qtxtSSN15.Editable = True
        Me.qtxtSSN15.EnforceLowerCase = False
        Me.qtxtSSN15.EnforceNormalCase = False
        Me.qtxtSSN15.EnforceUpperCase = False
        Me.qtxtSSN15.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qtxtSSN15.HasAssociateLabel = False
        Me.qtxtSSN15.Location = New System.Drawing.Point(489, 54)
        Me.qtxtSSN15.MaxLength = 9
        Me.qtxtSSN15.MoneyPrecision = 2
        Me.qtxtSSN15.Name = "qtxtSSN15"
        Me.qtxtSSN15.Size = New System.Drawing.Size(94, 21)
        Me.qtxtSSN15.TabIndex = 310
        '
        'qtxtSSN14
        '
        Me.qtxtSSN14.AllowNegativeNumbers = False
        Me.qtxtSSN14.AssociateLabel = Nothing
        Me.qtxtSSN14.AssociateLabelAutoSize = False
        Me.qtxtSSN14.AssociateLabelHighlightOnFocus = False
        Me.qtxtSSN14.AssociateLabelPadding = 0
        Me.qtxtSSN14.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftMiddle
        Me.qtxtSSN14.AssociateLabelText = Nothing
        Me.qtxtSSN14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN14.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN14.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSSN14.ChangeBackColorOnFocus = True
        Me.qtxtSSN14.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericOnly
        Me.qtxtSSN14.Editable = True
        Me.qtxtSSN14.EnforceLowerCase = False
        Me.qtxtSSN14.EnforceNormalCase = False
        Me.qtxtSSN14.EnforceUpperCase = False
        Me.qtxtSSN14.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qtxtSSN14.HasAssociateLabel = False
        Me.qtxtSSN14.Location = New System.Drawing.Point(389, 54)
        Me.qtxtSSN14.MaxLength = 9
        Me.qtxtSSN14.MoneyPrecision = 2
        Me.qtxtSSN14.Name = "qtxtSSN14"
        Me.qtxtSSN14.Size = New System.Drawing.Size(94, 21)
        Me.qtxtSSN14.TabIndex = 309
        '
        'qtxtSSN13
        '
        Me.qtxtSSN13.AllowNegativeNumbers = False
        Me.qtxtSSN13.AssociateLabel = Nothing
        Me.qtxtSSN13.AssociateLabelAutoSize = False
        Me.qtxtSSN13.AssociateLabelHighlightOnFocus = False
        Me.qtxtSSN13.AssociateLabelPadding = 0
        Me.qtxtSSN13.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftMiddle
        Me.qtxtSSN13.AssociateLabelText = Nothing
        Me.qtxtSSN13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN13.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN13.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSSN13.ChangeBackColorOnFocus = True
        Me.qtxtSSN13.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericOnly
        Me.qtxtSSN13.Editable = True
        Me.qtxtSSN13.EnforceLowerCase = False
        Me.qtxtSSN13.EnforceNormalCase = False
        Me.qtxtSSN13.EnforceUpperCase = False
        Me.qtxtSSN13.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qtxtSSN13.HasAssociateLabel = False
        Me.qtxtSSN13.Location = New System.Drawing.Point(288, 54)
        Me.qtxtSSN13.MaxLength = 9
        Me.qtxtSSN13.MoneyPrecision = 2
        Me.qtxtSSN13.Name = "qtxtSSN13"
        Me.qtxtSSN13.Size = New System.Drawing.Size(94, 21)
        Me.qtxtSSN13.TabIndex = 308
        '
        'qtxtSSN12
        '
        Me.qtxtSSN12.AllowNegativeNumbers = False
        Me.qtxtSSN12.AssociateLabel = Nothing
        Me.qtxtSSN12.AssociateLabelAutoSize = False
        Me.qtxtSSN12.AssociateLabelHighlightOnFocus = False
        Me.qtxtSSN12.AssociateLabelPadding = 0
        Me.qtxtSSN12.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftMiddle
        Me.qtxtSSN12.AssociateLabelText = Nothing
        Me.qtxtSSN12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN12.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN12.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSSN12.ChangeBackColorOnFocus = True
        Me.qtxtSSN12.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericOnly
        Me.qtxtSSN12.Editable = True
        Me.qtxtSSN12.EnforceLowerCase = False
        Me.qtxtSSN12.EnforceNormalCase = False
        Me.qtxtSSN12.EnforceUpperCase = False
        Me.qtxtSSN12.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qtxtSSN12.HasAssociateLabel = False
        Me.qtxtSSN12.Location = New System.Drawing.Point(188, 54)
        Me.qtxtSSN12.MaxLength = 9
        Me.qtxtSSN12.MoneyPrecision = 2
        Me.qtxtSSN12.Name = "qtxtSSN12"
        Me.qtxtSSN12.Size = New System.Drawing.Size(94, 21)
        Me.qtxtSSN12.TabIndex = 307
        '
        'qtxtSSN11
        '
        Me.qtxtSSN11.AllowNegativeNumbers = False
        Me.qtxtSSN11.AssociateLabel = Nothing
        Me.qtxtSSN11.AssociateLabelAutoSize = False
        Me.qtxtSSN11.AssociateLabelHighlightOnFocus = False
        Me.qtxtSSN11.AssociateLabelPadding = 0
        Me.qtxtSSN11.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftMiddle
        Me.qtxtSSN11.AssociateLabelText = Nothing
        Me.qtxtSSN11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN11.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN11.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSSN11.ChangeBackColorOnFocus = True
        Me.qtxtSSN11.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericOnly
        Me.qtxtSSN11.Editable = True
        Me.qtxtSSN11.EnforceLowerCase = False
        Me.qtxtSSN11.EnforceNormalCase = False
        Me.qtxtSSN11.EnforceUpperCase = False
        Me.qtxtSSN11.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qtxtSSN11.HasAssociateLabel = False
        Me.qtxtSSN11.Location = New System.Drawing.Point(85, 54)
        Me.qtxtSSN11.MaxLength = 9
        Me.qtxtSSN11.MoneyPrecision = 2
        Me.qtxtSSN11.Name = "qtxtSSN11"
        Me.qtxtSSN11.Size = New System.Drawing.Size(94, 21)
        Me.qtxtSSN11.TabIndex = 306
        '
        'qtxtSSN10
        '
        Me.qtxtSSN10.AllowNegativeNumbers = False
        Me.qtxtSSN10.AssociateLabel = Nothing
        Me.qtxtSSN10.AssociateLabelAutoSize = False
        Me.qtxtSSN10.AssociateLabelHighlightOnFocus = False
        Me.qtxtSSN10.AssociateLabelPadding = 0
        Me.qtxtSSN10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftMiddle
        Me.qtxtSSN10.AssociateLabelText = Nothing
        Me.qtxtSSN10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSSN10.ChangeBackColorOnFocus = True
        Me.qtxtSSN10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericOnly
        Me.qtxtSSN10.Editable = True
        Me.qtxtSSN10.EnforceLowerCase = False
        Me.qtxtSSN10.EnforceNormalCase = False
        Me.qtxtSSN10.EnforceUpperCase = False
        Me.qtxtSSN10.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qtxtSSN10.HasAssociateLabel = False
        Me.qtxtSSN10.Location = New System.Drawing.Point(489, 27)
        Me.qtxtSSN10.MaxLength = 9
        Me.qtxtSSN10.MoneyPrecision = 2
        Me.qtxtSSN10.Name = "qtxtSSN10"
        Me.qtxtSSN10.Size = New System.Drawing.Size(94, 21)
        Me.qtxtSSN10.TabIndex = 305
        '
        'qtxtSSN9
        '
        Me.qtxtSSN9.AllowNegativeNumbers = False
        Me.qtxtSSN9.AssociateLabel = Nothing
        Me.qtxtSSN9.AssociateLabelAutoSize = False
        Me.qtxtSSN9.AssociateLabelHighlightOnFocus = False
        Me.qtxtSSN9.AssociateLabelPadding = 0
        Me.qtxtSSN9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftMiddle
        Me.qtxtSSN9.AssociateLabelText = Nothing
        Me.qtxtSSN9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSSN9.ChangeBackColorOnFocus = True
        Me.qtxtSSN9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericOnly
        Me.qtxtSSN9.Editable = True
        Me.qtxtSSN9.EnforceLowerCase = False
        Me.qtxtSSN9.EnforceNormalCase = False
        Me.qtxtSSN9.EnforceUpperCase = False
        Me.qtxtSSN9.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qtxtSSN9.HasAssociateLabel = False
        Me.qtxtSSN9.Location = New System.Drawing.Point(389, 27)
        Me.qtxtSSN9.MaxLength = 9
        Me.qtxtSSN9.MoneyPrecision = 2
        Me.qtxtSSN9.Name = "qtxtSSN9"
        Me.qtxtSSN9.Size = New System.Drawing.Size(94, 21)
        Me.qtxtSSN9.TabIndex = 304
        '
        'qtxtSSN8
        '
        Me.qtxtSSN8.AllowNegativeNumbers = False
        Me.qtxtSSN8.AssociateLabel = Nothing
        Me.qtxtSSN8.AssociateLabelAutoSize = False
        Me.qtxtSSN8.AssociateLabelHighlightOnFocus = False
        Me.qtxtSSN8.AssociateLabelPadding = 0
        Me.qtxtSSN8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftMiddle
        Me.qtxtSSN8.AssociateLabelText = Nothing
        Me.qtxtSSN8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSSN8.ChangeBackColorOnFocus = True
        Me.qtxtSSN8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericOnly
        Me.qtxtSSN8.Editable = True
        Me.qtxtSSN8.EnforceLowerCase = False
        Me.qtxtSSN8.EnforceNormalCase = False
        Me.qtxtSSN8.EnforceUpperCase = False
        Me.qtxtSSN8.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qtxtSSN8.HasAssociateLabel = False
        Me.qtxtSSN8.Location = New System.Drawing.Point(288, 27)
        Me.qtxtSSN8.MaxLength = 9
        Me.qtxtSSN8.MoneyPrecision = 2
        Me.qtxtSSN8.Name = "qtxtSSN8"
        Me.qtxtSSN8.Size = New System.Drawing.Size(94, 21)
        Me.qtxtSSN8.TabIndex = 303
        '
        'qtxtSSN7
        '
        Me.qtxtSSN7.AllowNegativeNumbers = False
        Me.qtxtSSN7.AssociateLabel = Nothing
        Me.qtxtSSN7.AssociateLabelAutoSize = False
        Me.qtxtSSN7.AssociateLabelHighlightOnFocus = False
        Me.qtxtSSN7.AssociateLabelPadding = 0
        Me.qtxtSSN7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftMiddle
        Me.qtxtSSN7.AssociateLabelText = Nothing
        Me.qtxtSSN7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSSN7.ChangeBackColorOnFocus = True
        Me.qtxtSSN7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericOnly
        Me.qtxtSSN7.Editable = True
        Me.qtxtSSN7.EnforceLowerCase = False
        Me.qtxtSSN7.EnforceNormalCase = False
        Me.qtxtSSN7.EnforceUpperCase = False
        Me.qtxtSSN7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qtxtSSN7.HasAssociateLabel = False
        Me.qtxtSSN7.Location = New System.Drawing.Point(188, 27)
        Me.qtxtSSN7.MaxLength = 9
        Me.qtxtSSN7.MoneyPrecision = 2
        Me.qtxtSSN7.Name = "qtxtSSN7"
        Me.qtxtSSN7.Size = New System.Drawing.Size(94, 21)
        Me.qtxtSSN7.TabIndex = 302
        '
        'qtxtSSN6
        '
        Me.qtxtSSN6.AllowNegativeNumbers = False
        Me.qtxtSSN6.AssociateLabel = Nothing
        Me.qtxtSSN6.AssociateLabelAutoSize = False
        Me.qtxtSSN6.AssociateLabelHighlightOnFocus = False
        Me.qtxtSSN6.AssociateLabelPadding = 0
        Me.qtxtSSN6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftMiddle
        Me.qtxtSSN6.AssociateLabelText = Nothing
        Me.qtxtSSN6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSSN6.ChangeBackColorOnFocus = True
        Me.qtxtSSN6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericOnly
        Me.qtxtSSN6.Editable = True
        Me.qtxtSSN6.EnforceLowerCase = False
        Me.qtxtSSN6.EnforceNormalCase = False
        Me.qtxtSSN6.EnforceUpperCase = False
        Me.qtxtSSN6.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qtxtSSN6.HasAssociateLabel = False
        Me.qtxtSSN6.Location = New System.Drawing.Point(85, 27)
        Me.qtxtSSN6.MaxLength = 9
        Me.qtxtSSN6.MoneyPrecision = 2
        Me.qtxtSSN6.Name = "qtxtSSN6"
        Me.qtxtSSN6.Size = New System.Drawing.Size(94, 21)
        Me.qtxtSSN6.TabIndex = 301
        '
        'qtxtSSN5
        '
        Me.qtxtSSN5.AllowNegativeNumbers = False
        Me.qtxtSSN5.AssociateLabel = Nothing
        Me.qtxtSSN5.AssociateLabelAutoSize = False
        Me.qtxtSSN5.AssociateLabelHighlightOnFocus = False
        Me.qtxtSSN5.AssociateLabelPadding = 0
        Me.qtxtSSN5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftMiddle
        Me.qtxtSSN5.AssociateLabelText = Nothing
        Me.qtxtSSN5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSSN5.ChangeBackColorOnFocus = True
        Me.qtxtSSN5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericOnly
        Me.qtxtSSN5.Editable = True
        Me.qtxtSSN5.EnforceLowerCase = False
        Me.qtxtSSN5.EnforceNormalCase = False
        Me.qtxtSSN5.EnforceUpperCase = False
        Me.qtxtSSN5.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qtxtSSN5.HasAssociateLabel = False
        Me.qtxtSSN5.Location = New System.Drawing.Point(489, 0)
        Me.qtxtSSN5.MaxLength = 9
        Me.qtxtSSN5.MoneyPrecision = 2
        Me.qtxtSSN5.Name = "qtxtSSN5"
        Me.qtxtSSN5.Size = New System.Drawing.Size(94, 21)
        Me.qtxtSSN5.TabIndex = 300
        '
        'qtxtSSN4
        '
        Me.qtxtSSN4.AllowNegativeNumbers = False
        Me.qtxtSSN4.AssociateLabel = Nothing
        Me.qtxtSSN4.AssociateLabelAutoSize = False
        Me.qtxtSSN4.AssociateLabelHighlightOnFocus = False
        Me.qtxtSSN4.AssociateLabelPadding = 0
        Me.qtxtSSN4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftMiddle
        Me.qtxtSSN4.AssociateLabelText = Nothing
        Me.qtxtSSN4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSSN4.ChangeBackColorOnFocus = True
        Me.qtxtSSN4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericOnly
        Me.qtxtSSN4.Editable = True
        Me.qtxtSSN4.EnforceLowerCase = False
        Me.qtxtSSN4.EnforceNormalCase = False
        Me.qtxtSSN4.EnforceUpperCase = False
        Me.qtxtSSN4.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qtxtSSN4.HasAssociateLabel = False
        Me.qtxtSSN4.Location = New System.Drawing.Point(389, 0)
        Me.qtxtSSN4.MaxLength = 9
        Me.qtxtSSN4.MoneyPrecision = 2
        Me.qtxtSSN4.Name = "qtxtSSN4"
        Me.qtxtSSN4.Size = New System.Drawing.Size(94, 21)
        Me.qtxtSSN4.TabIndex = 299
        '
        'qtxtSSN3
        '
        Me.qtxtSSN3.AllowNegativeNumbers = False
        Me.qtxtSSN3.AssociateLabel = Nothing
        Me.qtxtSSN3.AssociateLabelAutoSize = False
        Me.qtxtSSN3.AssociateLabelHighlightOnFocus = False
        Me.qtxtSSN3.AssociateLabelPadding = 0
        Me.qtxtSSN3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftMiddle
        Me.qtxtSSN3.AssociateLabelText = Nothing
        Me.qtxtSSN3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSSN3.ChangeBackColorOnFocus = True
        Me.qtxtSSN3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericOnly
        Me.qtxtSSN3.Editable = True
        Me.qtxtSSN3.EnforceLowerCase = False
        Me.qtxtSSN3.EnforceNormalCase = False
        Me.qtxtSSN3.EnforceUpperCase = False
        Me.qtxtSSN3.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qtxtSSN3.HasAssociateLabel = False
        Me.qtxtSSN3.Location = New System.Drawing.Point(288, 0)
        Me.qtxtSSN3.MaxLength = 9
        Me.qtxtSSN3.MoneyPrecision = 2
        Me.qtxtSSN3.Name = "qtxtSSN3"
        Me.qtxtSSN3.Size = New System.Drawing.Size(94, 21)
        Me.qtxtSSN3.TabIndex = 298
        '
        'qtxtSSN2
        '
        Me.qtxtSSN2.AllowNegativeNumbers = False
        Me.qtxtSSN2.AssociateLabel = Nothing
        Me.qtxtSSN2.AssociateLabelAutoSize = False
        Me.qtxtSSN2.AssociateLabelHighlightOnFocus = False
        Me.qtxtSSN2.AssociateLabelPadding = 0
        Me.qtxtSSN2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftMiddle
        Me.qtxtSSN2.AssociateLabelText = Nothing
        Me.qtxtSSN2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSSN2.ChangeBackColorOnFocus = True
        Me.qtxtSSN2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericOnly
        Me.qtxtSSN2.Editable = True
        Me.qtxtSSN2.EnforceLowerCase = False
        Me.qtxtSSN2.EnforceNormalCase = False
        Me.qtxtSSN2.EnforceUpperCase = False
        Me.qtxtSSN2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qtxtSSN2.HasAssociateLabel = False
        Me.qtxtSSN2.Location = New System.Drawing.Point(188, 0)
        Me.qtxtSSN2.MaxLength = 9
        Me.qtxtSSN2.MoneyPrecision = 2
        Me.qtxtSSN2.Name = "qtxtSSN2"
        Me.qtxtSSN2.Size = New System.Drawing.Size(94, 21)
        Me.qtxtSSN2.TabIndex = 297
        '
        'qtxtSSN1
        '
        Me.qtxtSSN1.AllowNegativeNumbers = False
        Me.qtxtSSN1.AssociateLabel = Nothing
        Me.qtxtSSN1.AssociateLabelAutoSize = False
        Me.qtxtSSN1.AssociateLabelHighlightOnFocus = False
        Me.qtxtSSN1.AssociateLabelPadding = 0
        Me.qtxtSSN1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.LeftMiddle
        Me.qtxtSSN1.AssociateLabelText = Nothing
        Me.qtxtSSN1.BackColor = System.Drawing.Color.White
        Me.qtxtSSN1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSSN1.ChangeBackColorOnFocus = True
        Me.qtxtSSN1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.NumericOnly
        Me.qtxtSSN1.Editable = True
        Me.qtxtSSN1.EnforceLowerCase = False
        Me.qtxtSSN1.EnforceNormalCase = False
        Me.qtxtSSN1.EnforceUpperCase = False
        Me.qtxtSSN1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qtxtSSN1.HasAssociateLabel = False
        Me.qtxtSSN1.Location = New System.Drawing.Point(85, 0)
        Me.qtxtSSN1.MaxLength = 9
        Me.qtxtSSN1.MoneyPrecision = 2
        Me.qtxtSSN1.Name = "qtxtSSN1"
        Me.qtxtSSN1.Size = New System.Drawing.Size(94, 21)
        Me.qtxtSSN1.TabIndex = 296
        '
        'ucMFSSN
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TeltanorLabel5)
        Me.Controls.Add(Me.qtxtSSN20)
        Me.Controls.Add(Me.qtxtSSN19)
        Me.Controls.Add(Me.qtxtSSN18)
        Me.Controls.Add(Me.qtxtSSN17)
        Me.Controls.Add(Me.qtxtSSN16)
        Me.Controls.Add(Me.qtxtSSN15)
        Me.Controls.Add(Me.qtxtSSN14)
        Me.Controls.Add(Me.qtxtSSN13)
        Me.Controls.Add(Me.qtxtSSN12)
        Me.Controls.Add(Me.qtxtSSN11)
        Me.Controls.Add(Me.qtxtSSN10)
        Me.Controls.Add(Me.qtxtSSN9)
        Me.Controls.Add(Me.qtxtSSN8)
        Me.Controls.Add(Me.qtxtSSN7)
        Me.Controls.Add(Me.qtxtSSN6)
        Me.Controls.Add(Me.qtxtSSN5)
        Me.Controls.Add(Me.qtxtSSN4)
        Me.Controls.Add(Me.qtxtSSN3)
        Me.Controls.Add(Me.qtxtSSN2)
        Me.Controls.Add(Me.qtxtSSN1)
        Me.Name = "ucMFSSN"
        Me.Size = New System.Drawing.Size(592, 103)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TeltanorLabel5 As TELTANORSystem.GUI.Controls.TELTANORLabel
    Friend WithEvents qtxtSSN20 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSSN19 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSSN18 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSSN17 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSSN16 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSSN15 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSSN14 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSSN13 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSSN12 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSSN11 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSSN10 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSSN9 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSSN8 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSSN7 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSSN6 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSSN5 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSSN4 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSSN3 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSSN2 As TELTANORSystem.GUI.Controls.TELTANORTextBox
    Friend WithEvents qtxtSSN1 As TELTANORSystem.GUI.Controls.TELTANORTextBox
End Class
