Partial Class ucPAY802
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        qtxtSSN3.HasAssociateLabel = False
        qtxtSSN3.Location = New System.Drawing.Point(343, 533)
        qtxtSSN3.MaxLength = 9
        qtxtSSN3.MoneyPrecision = 2
        qtxtSSN3.Name = "qtxtSSN3"
        qtxtSSN3.Size = New System.Drawing.Size(94, 21)
        qtxtSSN3.StripTabsAndNewlinesFromClipboardText = False
        qtxtSSN3.StripTabsFromClipboardText = True
        qtxtSSN3.TabIndex = 77
        qtxtSSN2.AllowNegativeNumbers = False
        qtxtSSN2.AssociateLabel = Nothing
        qtxtSSN2.AssociateLabelAutoSize = False
        qtxtSSN2.AssociateLabelHighlightOnFocus = False
        qtxtSSN2.AssociateLabelPadding = 0
        qtxtSSN2.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.ON_LEFT
        qtxtSSN2.AssociateLabelText = Nothing
        qtxtSSN2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtSSN2.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtSSN2.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        qtxtSSN2.ChangeBackColorOnFocus = True
        qtxtSSN2.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TEXT_SPEC_ALPHANUMERIC
        qtxtSSN2.Editable = True
        qtxtSSN2.EnforceLowerCase = False
        qtxtSSN2.EnforceNormalCase = False
        qtxtSSN2.EnforceUpperCase = False
        qtxtSSN2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        qtxtSSN2.HasAssociateLabel = False
        qtxtSSN2.Location = New System.Drawing.Point(243, 533)
        qtxtSSN2.MaxLength = 9
        qtxtSSN2.MoneyPrecision = 2
        qtxtSSN2.Name = "qtxtSSN2"
        qtxtSSN2.Size = New System.Drawing.Size(94, 21)
        qtxtSSN2.StripTabsAndNewlinesFromClipboardText = False
        qtxtSSN2.StripTabsFromClipboardText = True
        qtxtSSN2.TabIndex = 76
        qtxtSSN1.AllowNegativeNumbers = False
        qtxtSSN1.AssociateLabel = Nothing
        qtxtSSN1.AssociateLabelAutoSize = False
        qtxtSSN1.AssociateLabelHighlightOnFocus = False
        qtxtSSN1.AssociateLabelPadding = 0
        qtxtSSN1.AssociateLabelPosition = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORCaptionlabelPosition.ON_LEFT
        qtxtSSN1.AssociateLabelText = Nothing
        qtxtSSN1.BackColor = System.Drawing.Color.White
        qtxtSSN1.BackColorOnFocus = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        qtxtSSN1.BackColorOnUnEditable = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(205, Byte), Integer))
        qtxtSSN1.ChangeBackColorOnFocus = True
        qtxtSSN1.ContentSpec = TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORTextSpec.TEXT_SPEC_ALPHANUMERIC
        qtxtSSN1.Editable = True
        qtxtSSN1.EnforceLowerCase = False
        qtxtSSN1.EnforceNormalCase = False
        qtxtSSN1.EnforceUpperCase = False
        qtxtSSN1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        qtxtSSN1.HasAssociateLabel = False
        qtxtSSN1.Location = New System.Drawing.Point(140, 533)
        qtxtSSN1.MaxLength = 9
        qtxtSSN1.MoneyPrecision = 2
        qtxtSSN1.Name = "qtxtSSN1"
        qtxtSSN1.Size = New System.Drawing.Size(94, 21)
        qtxtSSN1.StripTabsAndNewlinesFromClipboardText = False
        qtxtSSN1.StripTabsFromClipboardText = True
        qtxtSSN1.TabIndex = 75
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TeltanorLabel16)
        Me.Controls.Add(Me.cmbEmployeeList)
        Me.Controls.Add(Me.TeltanorLabel17)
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
        Me.Controls.Add(Me.qbttnSelections)
        Me.Controls.Add(Me.TeltanorLabel14)
        Me.Controls.Add(Me.qtxtSelectionTo6)
        Me.Controls.Add(Me.qtxtSelectionFrom6)
        Me.Controls.Add(Me.TeltanorLabel15)
        Me.Controls.Add(Me.qtxtSelectionTo5)
        Me.Controls.Add(Me.qtxtSelectionFrom5)
        Me.Controls.Add(Me.qtxtSelection6)
        Me.Controls.Add(Me.qtxtSelection5)
        Me.Controls.Add(Me.TeltanorLabel12)
        Me.Controls.Add(Me.qtxtSelectionTo4)
        Me.Controls.Add(Me.qtxtSelectionFrom4)
        Me.Controls.Add(Me.TeltanorLabel13)
        Me.Controls.Add(Me.qtxtSelectionTo3)
        Me.Controls.Add(Me.qtxtSelectionFrom3)
        Me.Controls.Add(Me.qtxtSelection4)
        Me.Controls.Add(Me.qtxtSelection3)
        Me.Controls.Add(Me.TeltanorLabel11)
        Me.Controls.Add(Me.qtxtSelectionTo2)
        Me.Controls.Add(Me.qtxtSelectionFrom2)
        Me.Controls.Add(Me.TeltanorLabel10)
        Me.Controls.Add(Me.qtxtSelectionTo1)
        Me.Controls.Add(Me.qtxtSelectionFrom1)
        Me.Controls.Add(Me.qtxtSelection2)
        Me.Controls.Add(Me.qtxtSelection1)
        Me.Controls.Add(Me.TeltanorLabel9)
        Me.Controls.Add(Me.TeltanorLabel8)
        Me.Controls.Add(Me.TeltanorLabel7)
        Me.Controls.Add(Me.TeltanorLabel6)
        Me.Controls.Add(Me.qtxtThirdLineHeading9)
        Me.Controls.Add(Me.qtxtThirdLineHeading8)
        Me.Controls.Add(Me.qtxtThirdLineHeading7)
        Me.Controls.Add(Me.qtxtThirdLineHeading6)
        Me.Controls.Add(Me.qtxtThirdLineHeading5)
        Me.Controls.Add(Me.qtxtThirdLineHeading4)
        Me.Controls.Add(Me.qtxtThirdLineHeading3)
        Me.Controls.Add(Me.qtxtThirdLineHeading2)
        Me.Controls.Add(Me.qtxtThirdLineHeading1)
        Me.Controls.Add(Me.qtxtSecondLineHeading9)
        Me.Controls.Add(Me.qtxtSecondLineHeading8)
        Me.Controls.Add(Me.qtxtSecondLineHeading7)
        Me.Controls.Add(Me.qtxtSecondLineHeading6)
        Me.Controls.Add(Me.qtxtSecondLineHeading5)
        Me.Controls.Add(Me.qtxtSecondLineHeading4)
        Me.Controls.Add(Me.qtxtSecondLineHeading3)
        Me.Controls.Add(Me.qtxtSecondLineHeading2)
        Me.Controls.Add(Me.qtxtSecondLineHeading1)
        Me.Controls.Add(Me.qtxtFirstlineHeading9)
        Me.Controls.Add(Me.qtxtFirstlineHeading8)
        Me.Controls.Add(Me.qtxtFirstlineHeading7)
        Me.Controls.Add(Me.qtxtFirstlineHeading6)
        Me.Controls.Add(Me.qtxtFirstlineHeading5)
        Me.Controls.Add(Me.qtxtFirstlineHeading4)
        Me.Controls.Add(Me.qtxtFirstlineHeading3)
        Me.Controls.Add(Me.qtxtFirstlineHeading2)
        Me.Controls.Add(Me.qtxtFirstlineHeading1)
        Me.Controls.Add(Me.qtxtThirdLine9)
        Me.Controls.Add(Me.qtxtThirdLine8)
        Me.Controls.Add(Me.qtxtThirdLine7)
        Me.Controls.Add(Me.qtxtThirdLine6)
        Me.Controls.Add(Me.TeltanorLabel5)
        Me.Controls.Add(Me.qtxtThirdLine5)
        Me.Controls.Add(Me.qtxtThirdLine4)
        Me.Controls.Add(Me.qtxtThirdLine3)
        Me.Controls.Add(Me.qtxtThirdLine2)
        Me.Controls.Add(Me.qtxtThirdLine1)
        Me.Controls.Add(Me.qbttnLine3)
        Me.Controls.Add(Me.qtxtSecondLine9)
        Me.Controls.Add(Me.qtxtSecondLine8)
        Me.Controls.Add(Me.qtxtSecondLine7)
        Me.Controls.Add(Me.qtxtSecondLine6)
        Me.Controls.Add(Me.TeltanorLabel4)
        Me.Controls.Add(Me.qtxtSecondLine5)
        Me.Controls.Add(Me.qtxtSecondLine4)
        Me.Controls.Add(Me.qtxtSecondLine3)
        Me.Controls.Add(Me.qtxtSecondLine2)
        Me.Controls.Add(Me.qtxtSecondLine1)
        Me.Controls.Add(Me.qbttnLine2)
        Me.Controls.Add(Me.qtxtFirstline9)
        Me.Controls.Add(Me.qtxtFirstline8)
        Me.Controls.Add(Me.qtxtFirstline7)
        Me.Controls.Add(Me.qtxtFirstline6)
        Me.Controls.Add(Me.TeltanorLabel1)
        Me.Controls.Add(Me.qtxtFirstline5)
        Me.Controls.Add(Me.qtxtFirstline4)
        Me.Controls.Add(Me.qtxtFirstline3)
        Me.Controls.Add(Me.qtxtFirstline2)
        Me.Controls.Add(Me.qtxtFirstline1)
        Me.Controls.Add(Me.qbttnLine1)
        Me.Controls.Add(Me.TeltanorLabel2)
        Me.Controls.Add(Me.qtxtPayCode5)
        Me.Controls.Add(Me.qtxtPayCode4)
        Me.Controls.Add(Me.qtxtPayCode3)
        Me.Controls.Add(Me.qtxtPayCode2)
        Me.Controls.Add(Me.qtxtPayCode1)
        Me.Controls.Add(Me.qbttnPayCode)
        Me.Controls.Add(Me.qcmbBxSort)
        Me.Controls.Add(Me.TeltanorLabel21)
        Me.Controls.Add(Me.qtxtBxRpTitle)
        Me.Controls.Add(Me.TeltanorLabel22)
        Me.Controls.Add(Me.qcmbDistrict)
        Me.Controls.Add(Me.TeltanorLabel3)
        Me.Name = "ucPAY802"
        Me.Size = New System.Drawing.Size(953, 678)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
