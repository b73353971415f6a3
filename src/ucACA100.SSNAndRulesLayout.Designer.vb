Imports TELTANORSystem.GUI.Controls.TELTANORGridNET


Partial Class ucACA100
    Inherits System.Windows.Forms.UserControl
#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        ' 
        ' qtxtSSN17
        ' 
        Me.qtxtSSN17.MoneyPrecision = 2
        Me.qtxtSSN17.Name = "qtxtSSN17"
        Me.qtxtSSN17.Size = New System.Drawing.Size(94, 21)
        Me.qtxtSSN17.TabIndex = 16
        ' 
        ' qtxtSSN16
        ' 
        Me.qtxtSSN16.AllowNegativeNumbers = False
        Me.qtxtSSN16.AssociateLabel = Nothing
        Me.qtxtSSN16.AssociateLabelAutoSize = False
        Me.qtxtSSN16.AssociateLabelHighlightOnFocus = False
        Me.qtxtSSN16.AssociateLabelPadding = 0
        Me.qtxtSSN16.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCaptionlabelPositionDEFAULT
        Me.qtxtSSN16.AssociateLabelText = Nothing
        Me.qtxtSSN16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN16.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN16.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSSN16.ChangeBackColorOnFocus = True
        Me.qtxtSSN16.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORDefault
        Me.qtxtSSN16.Editable = True
        Me.qtxtSSN16.EnforceLowerCase = False
        Me.qtxtSSN16.EnforceNormalCase = False
        Me.qtxtSSN16.EnforceUpperCase = False
        Me.qtxtSSN16.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qtxtSSN16.HasAssociateLabel = False
        Me.qtxtSSN16.Location = New System.Drawing.Point(87, 104)
        Me.qtxtSSN16.MaxLength = 9
        Me.qtxtSSN16.MoneyPrecision = 2
        Me.qtxtSSN16.Name = "qtxtSSN16"
        Me.qtxtSSN16.Size = New System.Drawing.Size(94, 21)
        Me.qtxtSSN16.TabIndex = 15
        ' 
        ' qtxtSSN15
        ' 
        Me.qtxtSSN15.AllowNegativeNumbers = False
        Me.qtxtSSN15.AssociateLabel = Nothing
        Me.qtxtSSN15.AssociateLabelAutoSize = False
        Me.qtxtSSN15.AssociateLabelHighlightOnFocus = False
        Me.qtxtSSN15.AssociateLabelPadding = 0
        Me.qtxtSSN15.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCaptionlabelPositionDEFAULT
        Me.qtxtSSN15.AssociateLabelText = Nothing
        Me.qtxtSSN15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN15.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN15.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSSN15.ChangeBackColorOnFocus = True
        Me.qtxtSSN15.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORDefault
        Me.qtxtSSN15.Editable = True
        Me.qtxtSSN15.EnforceLowerCase = False
        Me.qtxtSSN15.EnforceNormalCase = False
        Me.qtxtSSN15.EnforceUpperCase = False
        Me.qtxtSSN15.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qtxtSSN15.HasAssociateLabel = False
        Me.qtxtSSN15.Location = New System.Drawing.Point(491, 77)
        Me.qtxtSSN15.MaxLength = 9
        Me.qtxtSSN15.MoneyPrecision = 2
        Me.qtxtSSN15.Name = "qtxtSSN15"
        Me.qtxtSSN15.Size = New System.Drawing.Size(94, 21)
        Me.qtxtSSN15.TabIndex = 14
        ' 
        ' qtxtSSN14
        ' 
        Me.qtxtSSN14.AllowNegativeNumbers = False
        Me.qtxtSSN14.AssociateLabel = Nothing
        Me.qtxtSSN14.AssociateLabelAutoSize = False
        Me.qtxtSSN14.AssociateLabelHighlightOnFocus = False
        Me.qtxtSSN14.AssociateLabelPadding = 0
        Me.qtxtSSN14.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCaptionlabelPositionDEFAULT
        Me.qtxtSSN14.AssociateLabelText = Nothing
        Me.qtxtSSN14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN14.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN14.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSSN14.ChangeBackColorOnFocus = True
        Me.qtxtSSN14.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORDefault
        Me.qtxtSSN14.Editable = True
        Me.qtxtSSN14.EnforceLowerCase = False
        Me.qtxtSSN14.EnforceNormalCase = False
        Me.qtxtSSN14.EnforceUpperCase = False
        Me.qtxtSSN14.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qtxtSSN14.HasAssociateLabel = False
        Me.qtxtSSN14.Location = New System.Drawing.Point(391, 77)
        Me.qtxtSSN14.MaxLength = 9
        Me.qtxtSSN14.MoneyPrecision = 2
        Me.qtxtSSN14.Name = "qtxtSSN14"
        Me.qtxtSSN14.Size = New System.Drawing.Size(94, 21)
        Me.qtxtSSN14.TabIndex = 13
        ' 
        ' qtxtSSN13
        ' 
        Me.qtxtSSN13.AllowNegativeNumbers = False
        Me.qtxtSSN13.AssociateLabel = Nothing
        Me.qtxtSSN13.AssociateLabelAutoSize = False
        Me.qtxtSSN13.AssociateLabelHighlightOnFocus = False
        Me.qtxtSSN13.AssociateLabelPadding = 0
        Me.qtxtSSN13.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCaptionlabelPositionDEFAULT
        Me.qtxtSSN13.AssociateLabelText = Nothing
        Me.qtxtSSN13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN13.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN13.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSSN13.ChangeBackColorOnFocus = True
        Me.qtxtSSN13.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORDefault
        Me.qtxtSSN13.Editable = True
        Me.qtxtSSN13.EnforceLowerCase = False
        Me.qtxtSSN13.EnforceNormalCase = False
        Me.qtxtSSN13.EnforceUpperCase = False
        Me.qtxtSSN13.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qtxtSSN13.HasAssociateLabel = False
        Me.qtxtSSN13.Location = New System.Drawing.Point(290, 77)
        Me.qtxtSSN13.MaxLength = 9
        Me.qtxtSSN13.MoneyPrecision = 2
        Me.qtxtSSN13.Name = "qtxtSSN13"
        Me.qtxtSSN13.Size = New System.Drawing.Size(94, 21)
        Me.qtxtSSN13.TabIndex = 12
        ' 
        ' qtxtSSN12
        ' 
        Me.qtxtSSN12.AllowNegativeNumbers = False
        Me.qtxtSSN12.AssociateLabel = Nothing
        Me.qtxtSSN12.AssociateLabelAutoSize = False
        Me.qtxtSSN12.AssociateLabelHighlightOnFocus = False
        Me.qtxtSSN12.AssociateLabelPadding = 0
        Me.qtxtSSN12.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCaptionlabelPositionDEFAULT
        Me.qtxtSSN12.AssociateLabelText = Nothing
        Me.qtxtSSN12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN12.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN12.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSSN12.ChangeBackColorOnFocus = True
        Me.qtxtSSN12.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORDefault
        Me.qtxtSSN12.Editable = True
        Me.qtxtSSN12.EnforceLowerCase = False
        Me.qtxtSSN12.EnforceNormalCase = False
        Me.qtxtSSN12.EnforceUpperCase = False
        Me.qtxtSSN12.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qtxtSSN12.HasAssociateLabel = False
        Me.qtxtSSN12.Location = New System.Drawing.Point(190, 77)
        Me.qtxtSSN12.MaxLength = 9
        Me.qtxtSSN12.MoneyPrecision = 2
        Me.qtxtSSN12.Name = "qtxtSSN12"
        Me.qtxtSSN12.Size = New System.Drawing.Size(94, 21)
        Me.qtxtSSN12.TabIndex = 11
        ' 
        ' qtxtSSN11
        ' 
        Me.qtxtSSN11.AllowNegativeNumbers = False
        Me.qtxtSSN11.AssociateLabel = Nothing
        Me.qtxtSSN11.AssociateLabelAutoSize = False
        Me.qtxtSSN11.AssociateLabelHighlightOnFocus = False
        Me.qtxtSSN11.AssociateLabelPadding = 0
        Me.qtxtSSN11.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCaptionlabelPositionDEFAULT
        Me.qtxtSSN11.AssociateLabelText = Nothing
        Me.qtxtSSN11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN11.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN11.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSSN11.ChangeBackColorOnFocus = True
        Me.qtxtSSN11.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORDefault
        Me.qtxtSSN11.Editable = True
        Me.qtxtSSN11.EnforceLowerCase = False
        Me.qtxtSSN11.EnforceNormalCase = False
        Me.qtxtSSN11.EnforceUpperCase = False
        Me.qtxtSSN11.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qtxtSSN11.HasAssociateLabel = False
        Me.qtxtSSN11.Location = New System.Drawing.Point(87, 77)
        Me.qtxtSSN11.MaxLength = 9
        Me.qtxtSSN11.MoneyPrecision = 2
        Me.qtxtSSN11.Name = "qtxtSSN11"
        Me.qtxtSSN11.Size = New System.Drawing.Size(94, 21)
        Me.qtxtSSN11.TabIndex = 10
        ' 
        ' qtxtSSN10
        ' 
        Me.qtxtSSN10.AllowNegativeNumbers = False
        Me.qtxtSSN10.AssociateLabel = Nothing
        Me.qtxtSSN10.AssociateLabelAutoSize = False
        Me.qtxtSSN10.AssociateLabelHighlightOnFocus = False
        Me.qtxtSSN10.AssociateLabelPadding = 0
        Me.qtxtSSN10.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCaptionlabelPositionDEFAULT
        Me.qtxtSSN10.AssociateLabelText = Nothing
        Me.qtxtSSN10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN10.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN10.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSSN10.ChangeBackColorOnFocus = True
        Me.qtxtSSN10.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORDefault
        Me.qtxtSSN10.Editable = True
        Me.qtxtSSN10.EnforceLowerCase = False
        Me.qtxtSSN10.EnforceNormalCase = False
        Me.qtxtSSN10.EnforceUpperCase = False
        Me.qtxtSSN10.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qtxtSSN10.HasAssociateLabel = False
        Me.qtxtSSN10.Location = New System.Drawing.Point(491, 50)
        Me.qtxtSSN10.MaxLength = 9
        Me.qtxtSSN10.MoneyPrecision = 2
        Me.qtxtSSN10.Name = "qtxtSSN10"
        Me.qtxtSSN10.Size = New System.Drawing.Size(94, 21)
        Me.qtxtSSN10.TabIndex = 9
        ' 
        ' qtxtSSN9
        ' 
        Me.qtxtSSN9.AllowNegativeNumbers = False
        Me.qtxtSSN9.AssociateLabel = Nothing
        Me.qtxtSSN9.AssociateLabelAutoSize = False
        Me.qtxtSSN9.AssociateLabelHighlightOnFocus = False
        Me.qtxtSSN9.AssociateLabelPadding = 0
        Me.qtxtSSN9.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCaptionlabelPositionDEFAULT
        Me.qtxtSSN9.AssociateLabelText = Nothing
        Me.qtxtSSN9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN9.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN9.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSSN9.ChangeBackColorOnFocus = True
        Me.qtxtSSN9.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORDefault
        Me.qtxtSSN9.Editable = True
        Me.qtxtSSN9.EnforceLowerCase = False
        Me.qtxtSSN9.EnforceNormalCase = False
        Me.qtxtSSN9.EnforceUpperCase = False
        Me.qtxtSSN9.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qtxtSSN9.HasAssociateLabel = False
        Me.qtxtSSN9.Location = New System.Drawing.Point(391, 50)
        Me.qtxtSSN9.MaxLength = 9
        Me.qtxtSSN9.MoneyPrecision = 2
        Me.qtxtSSN9.Name = "qtxtSSN9"
        Me.qtxtSSN9.Size = New System.Drawing.Size(94, 21)
        Me.qtxtSSN9.TabIndex = 8
        ' 
        ' qtxtSSN8
        ' 
        Me.qtxtSSN8.AllowNegativeNumbers = False
        Me.qtxtSSN8.AssociateLabel = Nothing
        Me.qtxtSSN8.AssociateLabelAutoSize = False
        Me.qtxtSSN8.AssociateLabelHighlightOnFocus = False
        Me.qtxtSSN8.AssociateLabelPadding = 0
        Me.qtxtSSN8.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCaptionlabelPositionDEFAULT
        Me.qtxtSSN8.AssociateLabelText = Nothing
        Me.qtxtSSN8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN8.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN8.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSSN8.ChangeBackColorOnFocus = True
        Me.qtxtSSN8.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORDefault
        Me.qtxtSSN8.Editable = True
        Me.qtxtSSN8.EnforceLowerCase = False
        Me.qtxtSSN8.EnforceNormalCase = False
        Me.qtxtSSN8.EnforceUpperCase = False
        Me.qtxtSSN8.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qtxtSSN8.HasAssociateLabel = False
        Me.qtxtSSN8.Location = New System.Drawing.Point(290, 50)
        Me.qtxtSSN8.MaxLength = 9
        Me.qtxtSSN8.MoneyPrecision = 2
        Me.qtxtSSN8.Name = "qtxtSSN8"
        Me.qtxtSSN8.Size = New System.Drawing.Size(94, 21)
        Me.qtxtSSN8.TabIndex = 7
        ' 
        ' qtxtSSN7
        ' 
        Me.qtxtSSN7.AllowNegativeNumbers = False
        Me.qtxtSSN7.AssociateLabel = Nothing
        Me.qtxtSSN7.AssociateLabelAutoSize = False
        Me.qtxtSSN7.AssociateLabelHighlightOnFocus = False
        Me.qtxtSSN7.AssociateLabelPadding = 0
        Me.qtxtSSN7.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCaptionlabelPositionDEFAULT
        Me.qtxtSSN7.AssociateLabelText = Nothing
        Me.qtxtSSN7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN7.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN7.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSSN7.ChangeBackColorOnFocus = True
        Me.qtxtSSN7.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORDefault
        Me.qtxtSSN7.Editable = True
        Me.qtxtSSN7.EnforceLowerCase = False
        Me.qtxtSSN7.EnforceNormalCase = False
        Me.qtxtSSN7.EnforceUpperCase = False
        Me.qtxtSSN7.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qtxtSSN7.HasAssociateLabel = False
        Me.qtxtSSN7.Location = New System.Drawing.Point(190, 50)
        Me.qtxtSSN7.MaxLength = 9
        Me.qtxtSSN7.MoneyPrecision = 2
        Me.qtxtSSN7.Name = "qtxtSSN7"
        Me.qtxtSSN7.Size = New System.Drawing.Size(94, 21)
        Me.qtxtSSN7.TabIndex = 6
        ' 
        ' qtxtSSN6
        ' 
        Me.qtxtSSN6.AllowNegativeNumbers = False
        Me.qtxtSSN6.AssociateLabel = Nothing
        Me.qtxtSSN6.AssociateLabelAutoSize = False
        Me.qtxtSSN6.AssociateLabelHighlightOnFocus = False
        Me.qtxtSSN6.AssociateLabelPadding = 0
        Me.qtxtSSN6.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCaptionlabelPositionDEFAULT
        Me.qtxtSSN6.AssociateLabelText = Nothing
        Me.qtxtSSN6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN6.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN6.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSSN6.ChangeBackColorOnFocus = True
        Me.qtxtSSN6.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORDefault
        Me.qtxtSSN6.Editable = True
        Me.qtxtSSN6.EnforceLowerCase = False
        Me.qtxtSSN6.EnforceNormalCase = False
        Me.qtxtSSN6.EnforceUpperCase = False
        Me.qtxtSSN6.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qtxtSSN6.HasAssociateLabel = False
        Me.qtxtSSN6.Location = New System.Drawing.Point(87, 50)
        Me.qtxtSSN6.MaxLength = 9
        Me.qtxtSSN6.MoneyPrecision = 2
        Me.qtxtSSN6.Name = "qtxtSSN6"
        Me.qtxtSSN6.Size = New System.Drawing.Size(94, 21)
        Me.qtxtSSN6.TabIndex = 5
        ' 
        ' qtxtSSN5
        ' 
        Me.qtxtSSN5.AllowNegativeNumbers = False
        Me.qtxtSSN5.AssociateLabel = Nothing
        Me.qtxtSSN5.AssociateLabelAutoSize = False
        Me.qtxtSSN5.AssociateLabelHighlightOnFocus = False
        Me.qtxtSSN5.AssociateLabelPadding = 0
        Me.qtxtSSN5.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCaptionlabelPositionDEFAULT
        Me.qtxtSSN5.AssociateLabelText = Nothing
        Me.qtxtSSN5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN5.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN5.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSSN5.ChangeBackColorOnFocus = True
        Me.qtxtSSN5.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORDefault
        Me.qtxtSSN5.Editable = True
        Me.qtxtSSN5.EnforceLowerCase = False
        Me.qtxtSSN5.EnforceNormalCase = False
        Me.qtxtSSN5.EnforceUpperCase = False
        Me.qtxtSSN5.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qtxtSSN5.HasAssociateLabel = False
        Me.qtxtSSN5.Location = New System.Drawing.Point(491, 23)
        Me.qtxtSSN5.MaxLength = 9
        Me.qtxtSSN5.MoneyPrecision = 2
        Me.qtxtSSN5.Name = "qtxtSSN5"
        Me.qtxtSSN5.Size = New System.Drawing.Size(94, 21)
        Me.qtxtSSN5.TabIndex = 4
        ' 
        ' qtxtSSN4
        ' 
        Me.qtxtSSN4.AllowNegativeNumbers = False
        Me.qtxtSSN4.AssociateLabel = Nothing
        Me.qtxtSSN4.AssociateLabelAutoSize = False
        Me.qtxtSSN4.AssociateLabelHighlightOnFocus = False
        Me.qtxtSSN4.AssociateLabelPadding = 0
        Me.qtxtSSN4.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCaptionlabelPositionDEFAULT
        Me.qtxtSSN4.AssociateLabelText = Nothing
        Me.qtxtSSN4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN4.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN4.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSSN4.ChangeBackColorOnFocus = True
        Me.qtxtSSN4.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORDefault
        Me.qtxtSSN4.Editable = True
        Me.qtxtSSN4.EnforceLowerCase = False
        Me.qtxtSSN4.EnforceNormalCase = False
        Me.qtxtSSN4.EnforceUpperCase = False
        Me.qtxtSSN4.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qtxtSSN4.HasAssociateLabel = False
        Me.qtxtSSN4.Location = New System.Drawing.Point(391, 23)
        Me.qtxtSSN4.MaxLength = 9
        Me.qtxtSSN4.MoneyPrecision = 2
        Me.qtxtSSN4.Name = "qtxtSSN4"
        Me.qtxtSSN4.Size = New System.Drawing.Size(94, 21)
        Me.qtxtSSN4.TabIndex = 3
        ' 
        ' qtxtSSN3
        ' 
        Me.qtxtSSN3.AllowNegativeNumbers = False
        Me.qtxtSSN3.AssociateLabel = Nothing
        Me.qtxtSSN3.AssociateLabelAutoSize = False
        Me.qtxtSSN3.AssociateLabelHighlightOnFocus = False
        Me.qtxtSSN3.AssociateLabelPadding = 0
        Me.qtxtSSN3.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCaptionlabelPositionDEFAULT
        Me.qtxtSSN3.AssociateLabelText = Nothing
        Me.qtxtSSN3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN3.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN3.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSSN3.ChangeBackColorOnFocus = True
        Me.qtxtSSN3.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORDefault
        Me.qtxtSSN3.Editable = True
        Me.qtxtSSN3.EnforceLowerCase = False
        Me.qtxtSSN3.EnforceNormalCase = False
        Me.qtxtSSN3.EnforceUpperCase = False
        Me.qtxtSSN3.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qtxtSSN3.HasAssociateLabel = False
        Me.qtxtSSN3.Location = New System.Drawing.Point(290, 23)
        Me.qtxtSSN3.MaxLength = 9
        Me.qtxtSSN3.MoneyPrecision = 2
        Me.qtxtSSN3.Name = "qtxtSSN3"
        Me.qtxtSSN3.Size = New System.Drawing.Size(94, 21)
        Me.qtxtSSN3.TabIndex = 2
        ' 
        ' qtxtSSN2
        ' 
        Me.qtxtSSN2.AllowNegativeNumbers = False
        Me.qtxtSSN2.AssociateLabel = Nothing
        Me.qtxtSSN2.AssociateLabelAutoSize = False
        Me.qtxtSSN2.AssociateLabelHighlightOnFocus = False
        Me.qtxtSSN2.AssociateLabelPadding = 0
        Me.qtxtSSN2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCaptionlabelPositionDEFAULT
        Me.qtxtSSN2.AssociateLabelText = Nothing
        Me.qtxtSSN2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSSN2.ChangeBackColorOnFocus = True
        Me.qtxtSSN2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORDefault
        Me.qtxtSSN2.Editable = True
        Me.qtxtSSN2.EnforceLowerCase = False
        Me.qtxtSSN2.EnforceNormalCase = False
        Me.qtxtSSN2.EnforceUpperCase = False
        Me.qtxtSSN2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qtxtSSN2.HasAssociateLabel = False
        Me.qtxtSSN2.Location = New System.Drawing.Point(190, 23)
        Me.qtxtSSN2.MaxLength = 9
        Me.qtxtSSN2.MoneyPrecision = 2
        Me.qtxtSSN2.Name = "qtxtSSN2"
        Me.qtxtSSN2.Size = New System.Drawing.Size(94, 21)
        Me.qtxtSSN2.TabIndex = 1
        ' 
        ' qtxtSSN1
        ' 
        Me.qtxtSSN1.AllowNegativeNumbers = False
        Me.qtxtSSN1.AssociateLabel = Nothing
        Me.qtxtSSN1.AssociateLabelAutoSize = False
        Me.qtxtSSN1.AssociateLabelHighlightOnFocus = False
        Me.qtxtSSN1.AssociateLabelPadding = 0
        Me.qtxtSSN1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCaptionlabelPositionDEFAULT
        Me.qtxtSSN1.AssociateLabelText = Nothing
        Me.qtxtSSN1.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.qtxtSSN1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qtxtSSN1.ChangeBackColorOnFocus = True
        Me.qtxtSSN1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TELTANORDefault
        Me.qtxtSSN1.Editable = True
        Me.qtxtSSN1.EnforceLowerCase = False
        Me.qtxtSSN1.EnforceNormalCase = False
        Me.qtxtSSN1.EnforceUpperCase = False
        Me.qtxtSSN1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qtxtSSN1.HasAssociateLabel = False
        Me.qtxtSSN1.Location = New System.Drawing.Point(87, 23)
        Me.qtxtSSN1.MaxLength = 9
        Me.qtxtSSN1.MoneyPrecision = 2
        Me.qtxtSSN1.Name = "qtxtSSN1"
        Me.qtxtSSN1.Size = New System.Drawing.Size(94, 21)
        Me.qtxtSSN1.TabIndex = 0
        ' 
        ' qlstBxFields
        ' 
        Me.qlstBxFields.BackColor = System.Drawing.SystemColors.Control
        Me.qlstBxFields.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qlstBxFields.FormattingEnabled = True
        Me.qlstBxFields.ItemHeight = 14
        Me.qlstBxFields.Location = New System.Drawing.Point(87, 142)
        Me.qlstBxFields.Name = "qlstBxFields"
        Me.qlstBxFields.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.qlstBxFields.Size = New System.Drawing.Size(182, 242)
        Me.qlstBxFields.Sorted = True
        Me.qlstBxFields.TabIndex = 259
        ' 
        ' grdMain
        ' 
        Me.grdMain.AllowAddNew = False
        Me.grdMain.AllowUserToAddRows = False
        Me.grdMain.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.grdMain.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.grdMain.AutoTabInReadOnlyCell = False
        Me.grdMain.BackgroundColor = System.Drawing.SystemColors.Control
        Me.grdMain.ChangeCellOnRightClick = False
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdMain.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.grdMain.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdMain.ColumnType = TELTANORSystem.GUI.Controls.TELTANORGridNET.GridColumnType.TELTANORGridColumnNormal
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdMain.DefaultCellStyle = DataGridViewCellStyle3
        Me.grdMain.Editable = False
        Me.grdMain.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.grdMain.FileSaveLocation = ""
        Me.grdMain.GlobalGLDSYSDistrict = Nothing
        Me.grdMain.GridBold = False
        Me.grdMain.GridFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdMain.GrowingCombo = False
        Me.grdMain.HeaderBold = False
        Me.grdMain.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdMain.ImportAllowFixedLengthFile = False
        Me.grdMain.ImportAppendData = True
        Me.grdMain.ImportBypassRowsWithDuplicateData = False
        Me.grdMain.ImportColumns = 0
        Me.grdMain.ImportFileLocation = Nothing
        Me.grdMain.ImportFixedLengthFileFilter = ""
        Me.grdMain.ImportFixedLengthFileFilterCol = -1
        Me.grdMain.ImportMaximumRows = 10000
        Me.grdMain.ImportProcessEveryAcctLine = False
        Me.grdMain.ImportRemoveHeader = True
        Me.grdMain.ImportReturnFixedLengthFileRow = False
        Me.grdMain.InterceptTabs = True
        Me.grdMain.JustCalculateNoOfPages = False
        Me.grdMain.Location = New System.Drawing.Point(308, 142)
        Me.grdMain.MultiSelect = False
        Me.grdMain.Name = "grdMain"
        Me.grdMain.Persistence = False
        Me.grdMain.PresetNewAccountClassColumnWithWildCards = False
        Me.grdMain.ProcessBackTabKeyPressed = False
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdMain.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.grdMain.RowHeight = 22
        Me.grdMain.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grdMain.Size = New System.Drawing.Size(347, 245)
        Me.grdMain.SmartCombo = False
        Me.grdMain.TabIndex = 21
        Me.grdMain.WordWrap = True
        ' 
        ' tabSSN
        ' 
        Me.tabSSN.BackColor = System.Drawing.SystemColors.Control
        Me.tabSSN.Controls.Add(Me.qchkSeparate)
        Me.tabSSN.Controls.Add(Me.qchkPayLineDate)
        Me.tabSSN.Controls.Add(Me.qchkHonorClass)
        Me.tabSSN.Controls.Add(Me.qcmbUseClass)
        Me.tabSSN.Controls.Add(Me.TeltanorLabel7)
        Me.tabSSN.Controls.Add(Me.TeltanorLabel1)
        Me.tabSSN.Controls.Add(Me.qlstBxLump)
        Me.tabSSN.Controls.Add(Me.qgrdReport)
        Me.tabSSN.Controls.Add(Me.qtxtThreshold)
        Me.tabSSN.Controls.Add(Me.TeltanorLabel2)
        Me.tabSSN.Controls.Add(Me.qgrdClass)
        Me.tabSSN.Location = New System.Drawing.Point(4, 22)
        Me.tabSSN.Name = "tabSSN"
        Me.tabSSN.Padding = New System.Windows.Forms.Padding(3)
        Me.tabSSN.Size = New System.Drawing.Size(844, 661)
        Me.tabSSN.TabIndex = 7
        Me.tabSSN.Text = "Report/File Rules"
        ' 
        ' qchkSeparate
        ' 
        Me.qchkSeparate.AutoSize = True
        Me.qchkSeparate.Editable = True
        Me.qchkSeparate.Location = New System.Drawing.Point(269, 56)
        Me.qchkSeparate.Name = "qchkSeparate"
        Me.qchkSeparate.Size = New System.Drawing.Size(274, 17)
        Me.qchkSeparate.TabIndex = 3
        Me.qchkSeparate.Text = "Print a blank line after each monthly total on ACA100"
        Me.qchkSeparate.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.qchkSeparate.UseVisualStyleBackColor = True
        ' 
        ' qchkPayLineDate
        ' 
        Me.qchkPayLineDate.AutoSize = True
        Me.qchkPayLineDate.Editable = True
        Me.qchkPayLineDate.Location = New System.Drawing.Point(269, 33)
        Me.qchkPayLineDate.Name = "qchkPayLineDate"
        Me.qchkPayLineDate.Size = New System.Drawing.Size(221, 17)
        Me.qchkPayLineDate.TabIndex = 2
        Me.qchkPayLineDate.Text = "Use Pay Line Start/End Dates for Payroll."
        Me.qchkPayLineDate.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.qchkPayLineDate.UseVisualStyleBackColor = True
        ' 
        ' qchkHonorClass
        ' 
        Me.qchkHonorClass.AutoSize = True
        Me.qchkHonorClass.Editable = True
        Me.qchkHonorClass.Location = New System.Drawing.Point(269, 10)
        Me.qchkHonorClass.Name = "qchkHonorClass"
        Me.qchkHonorClass.Size = New System.Drawing.Size(213, 17)
        Me.qchkHonorClass.TabIndex = 1
        Me.qchkHonorClass.Text = "Honor Class Range Selection if Entered"
        Me.qchkHonorClass.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.qchkHonorClass.UseVisualStyleBackColor = True
        ' 
        ' qcmbUseClass
        ' 
        Me.qcmbUseClass.AssociateLabel = Nothing
        Me.qcmbUseClass.AssociateLabelAutoSize = False
        Me.qcmbUseClass.AssociateLabelHighlightOnFocus = False
        Me.qcmbUseClass.AssociateLabelPadding = 0
        Me.qcmbUseClass.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.TELTANORCaptionlabelPositionDEFAULT
        Me.qcmbUseClass.AssociateLabelText = Nothing
        Me.qcmbUseClass.BackColor = System.Drawing.Color.White
        Me.qcmbUseClass.BackColorOnUnEditable = System.Drawing.Color.LemonChiffon
        Me.qcmbUseClass.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.qcmbUseClass.Editable = True
        Me.qcmbUseClass.FormattingEnabled = True
        Me.qcmbUseClass.GrowOnGotFocus = False
        Me.qcmbUseClass.GrowToFit = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORControlGrowToFitSpecs.TELTANORControlGrowToFitSpecsDEFAULT
        Me.qcmbUseClass.HasAssociateLabel = False
        Me.qcmbUseClass.IsMasterFile = False
        Me.qcmbUseClass.Location = New System.Drawing.Point(113, 6)
        Me.qcmbUseClass.Name = "qcmbUseClass"
        Me.qcmbUseClass.Size = New System.Drawing.Size(121, 21)
        Me.qcmbUseClass.Sorted = True
        Me.qcmbUseClass.TabIndex = 0
        ' 
        ' TeltanorLabel7
        ' 
        Me.TeltanorLabel7.AutoSize = True
        Me.TeltanorLabel7.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel7.BorderWidth = 1.3!
        Me.TeltanorLabel7.Location = New System.Drawing.Point(9, 10)
        Me.TeltanorLabel7.Name = "TeltanorLabel7"
        Me.TeltanorLabel7.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel7.Size = New System.Drawing.Size(98, 13)
        Me.TeltanorLabel7.TabIndex = 434
        Me.TeltanorLabel7.Text = "Use Class Settings:"
        Me.TeltanorLabel7.WillDrawBorder = True
        ' 
        ' TeltanorLabel1
        ' 
        Me.TeltanorLabel1.AutoSize = True
        Me.TeltanorLabel1.BorderColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.BorderDashStyle = System.Drawing.Drawing2D.DashStyle.Dash
        Me.TeltanorLabel1.BorderWidth = 1.3!
        Me.TeltanorLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TeltanorLabel1.Location = New System.Drawing.Point(266, 80)
        Me.TeltanorLabel1.Name = "TeltanorLabel1"
        Me.TeltanorLabel1.OnFocusForeColor = System.Drawing.Color.Blue
        Me.TeltanorLabel1.Size = New System.Drawing.Size(121, 13)
        Me.TeltanorLabel1.TabIndex = 349
        Me.TeltanorLabel1.Text = "Existing Lump Rules"
        Me.TeltanorLabel1.WillDrawBorder = True
        ' 
        ' qlstBxLump
        ' 
        Me.qlstBxLump.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.qlstBxLump.BackColor = System.Drawing.SystemColors.Control
        Me.qlstBxLump.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qlstBxLump.FormattingEnabled = True
        Me.qlstBxLump.ItemHeight = 14
        Me.qlstBxLump.Location = New System.Drawing.Point(269, 102)
        Me.qlstBxLump.Name = "qlstBxLump"
        Me.qlstBxLump.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.qlstBxLump.Size = New System.Drawing.Size(569, 270)
        Me.qlstBxLump.TabIndex = 5
        ' 
        ' qgrdReport
        ' 
        Me.qgrdReport.AllowAddNew = False
        Me.qgrdReport.AllowUserToAddRows = False
        Me.qgrdReport.AllowUserToDeleteRows = False
        Me.qgrdReport.AllowUserToResizeRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        Me.qgrdReport.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.qgrdReport.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.qgrdReport.AutoTabInReadOnlyCell = False
        Me.qgrdReport.BackgroundColor = System.Drawing.SystemColors.Control
        Me.qgrdReport.ChangeCellOnRightClick = False
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.qgrdReport.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.qgrdReport.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.qgrdReport.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colRptName, Me.colRptDesc, Me.colRptCheck, Me.colRptTitle, Me.colRptCSVFile, Me.colRptCSVDesc})
        Me.qgrdReport.ColumnType = TELTANORSystem.GUI.Controls.TELTANORGridNET.GridColumnType.TELTANORPermanentLandscapeHeaderGrid
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.qgrdReport.DefaultCellStyle = DataGridViewCellStyle7
        Me.qgrdReport.Editable = True
        Me.qgrdReport.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.qgrdReport.FileSaveLocation = Nothing
        Me.qgrdReport.GlobalGLDSYSDistrict = Nothing
        Me.qgrdReport.GridBold = False
        Me.qgrdReport.GridColor = System.Drawing.SystemColors.Control
        Me.qgrdReport.GridFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.qgrdReport.GrowingCombo = False
        Me.qgrdReport.HeaderBold = False
    End Sub

#End Region


End Class
