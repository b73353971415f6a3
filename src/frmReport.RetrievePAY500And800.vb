' Restores the saved settings of two report screens, PAY500 and PAY800, from the preset store into
' their input controls. Each method first calls Preset.GetBulkTags with the report name and fixed
' keys "00" and "0001". Only when that returns True does it read each setting by tag name through
' Preset.BulkTagsValue and write it into the matching control. Text boxes take the stored string
' as is. Combo indexes, check states and the date are converted with CInt, CBool or CDate inside
' Try blocks, so a bad or blank value leaves that one control unchanged. In PAY500 the year must
' be written before the pay-name list is loaded and its index restored.
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.Services
Imports TELTANORSystem.ServiceConstants

Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the PAY500 screen from its preset. The Try blocks are independent, so a failure on one
    ''' field does not stop the rest from loading.
    ''' </summary>
    Private Sub RetrievePay500()
        ' If GetBulkTags returns False, the method returns without touching any control, so the
        ' screen keeps whatever it already showed.
        If Preset.GetBulkTags(PresetSystem, "PAY500", "00", "0001") Then
            With PAY500
                Try
                    ' CInt turns the stored text into a zero-based index, so "2" selects the third
                    ' item. A blank or non-numeric value makes CInt throw. An index outside the
                    ' item list makes SelectedIndex throw. Either way the catch leaves the current
                    ' selection in place.
                    DirectCast(.qcmbBxAction, ComboBox).SelectedIndex = CInt(Preset.BulkTagsValue("Action", ""))
                Catch exAction As Exception
                    'Do Nothing
                End Try
                ' The From selection follows the same rule as Action: a blank, non-numeric or
                ' out-of-range value is ignored.
                Try
                    DirectCast(.qcmbBxFrom, ComboBox).SelectedIndex = CInt(Preset.BulkTagsValue("From", ""))
                Catch exFrom As Exception
                    'Do Nothing
                End Try
                ' The To selection follows the same rule as From.
                Try
                    DirectCast(.qcmbBxTo, ComboBox).SelectedIndex = CInt(Preset.BulkTagsValue("To", ""))
                Catch exTo As Exception
                    'Do Nothing
                End Try
                ' The year goes in before the pay-name selection because the next line decides,
                ' from this same tag, whether to call LoadPayNameField.
                DirectCast(.qtxtBxYr, TextBox).Text = Preset.BulkTagsValue("Year", "")
                ' LoadPayNameField runs only when a year was stored, and it runs before the
                ' PayName index is set. If the index were restored first, it would be applied to
                ' whatever items the combo held at that point and could throw out of range.
                If Preset.BulkTagsValue("Year", "") <> "" Then .LoadPayNameField()
                Try
                    ' With no stored year the pay-name list was not reloaded, so this index may
                    ' fail and be silently skipped.
                    DirectCast(.qcmbBxPayName, ComboBox).SelectedIndex = CInt(Preset.BulkTagsValue("PayName", ""))
                Catch exPayName As Exception
                    'Do Nothing
                End Try
                ' CDate parses the stored text as a date. Text that does not parse, or a value the
                ' control refuses, throws and is ignored, leaving the current date.
                Try
                    .qdtpPayDate.Value = CDate(Preset.BulkTagsValue("PayDate", ""))
                Catch exPayDate As Exception
                    'Do Nothing
                End Try
                ' Plain text fields need no conversion, so they are assigned without a Try. The
                ' tag name, not the control name, is the key read from the preset.
                DirectCast(.qtxtBoxMaxPay, TextBox).Text = Preset.BulkTagsValue("MaxPay", "")
                DirectCast(.qtxtBoxNameFrom, TextBox).Text = Preset.BulkTagsValue("NameFrom", "")
                DirectCast(.qtxtBoxNameTo, TextBox).Text = Preset.BulkTagsValue("NameTo", "")
                ' Five control-group boxes map one to one onto the tags CtrlGrp1 to CtrlGrp5.
                DirectCast(.qtxtBoxCtrlGrp1, TextBox).Text = Preset.BulkTagsValue("CtrlGrp1", "")
                DirectCast(.qtxtBoxCtrlGrp2, TextBox).Text = Preset.BulkTagsValue("CtrlGrp2", "")
                DirectCast(.qtxtBoxCtrlGrp3, TextBox).Text = Preset.BulkTagsValue("CtrlGrp3", "")
                DirectCast(.qtxtBoxCtrlGrp4, TextBox).Text = Preset.BulkTagsValue("CtrlGrp4", "")
                DirectCast(.qtxtBoxCtrlGrp5, TextBox).Text = Preset.BulkTagsValue("CtrlGrp5", "")
                ' Five pay-code boxes map onto PayCode1 to PayCode5 by the same numbering.
                DirectCast(.qtxtBoxPayCode1, TextBox).Text = Preset.BulkTagsValue("PayCode1", "")
                DirectCast(.qtxtBoxPayCode2, TextBox).Text = Preset.BulkTagsValue("PayCode2", "")
                DirectCast(.qtxtBoxPayCode3, TextBox).Text = Preset.BulkTagsValue("PayCode3", "")
                DirectCast(.qtxtBoxPayCode4, TextBox).Text = Preset.BulkTagsValue("PayCode4", "")
                DirectCast(.qtxtBoxPayCode5, TextBox).Text = Preset.BulkTagsValue("PayCode5", "")
                ' The tags are shortened to PayLoc while the controls say PayLocation. When adding
                ' or renaming a field, keep the tag string unchanged.
                DirectCast(.qtxtBoxPayLocation1, TextBox).Text = Preset.BulkTagsValue("PayLoc1", "")
                DirectCast(.qtxtBoxPayLocation2, TextBox).Text = Preset.BulkTagsValue("PayLoc2", "")
                DirectCast(.qtxtBoxPayLocation3, TextBox).Text = Preset.BulkTagsValue("PayLoc3", "")
                DirectCast(.qtxtBoxPayLocation4, TextBox).Text = Preset.BulkTagsValue("PayLoc4", "")
                DirectCast(.qtxtBoxPayLocation5, TextBox).Text = Preset.BulkTagsValue("PayLoc5", "")
                ' The Ret1 to Ret5 tags fill the five qtxtBoxRet boxes in order.
                DirectCast(.qtxtBoxRet1, TextBox).Text = Preset.BulkTagsValue("Ret1", "")
                DirectCast(.qtxtBoxRet2, TextBox).Text = Preset.BulkTagsValue("Ret2", "")
                DirectCast(.qtxtBoxRet3, TextBox).Text = Preset.BulkTagsValue("Ret3", "")
                DirectCast(.qtxtBoxRet4, TextBox).Text = Preset.BulkTagsValue("Ret4", "")
                DirectCast(.qtxtBoxRet5, TextBox).Text = Preset.BulkTagsValue("Ret5", "")
                Try
                    ' CBool accepts text such as "True" or "False". Blank or unrecognised text
                    ' throws and leaves the box as it was. The tag BalCont differs from the
                    ' control name qchkBalContract.
                    DirectCast(.qchkBalContract, CheckBox).Checked = CBool(Preset.BulkTagsValue("BalCont", ""))
                Catch exBalCont As Exception
                    'Do Nothing
                End Try
                ' The Group tag is copied straight into qtxtBoxGrp with no conversion.
                DirectCast(.qtxtBoxGrp, TextBox).Text = Preset.BulkTagsValue("Group", "")
                ' Five entries are each split over three boxes with suffixes F, S and T. The tag
                ' name is the control suffix, for example SSN3S fills qtxtBxSSN3S.
                DirectCast(.qtxtBxSSN1F, TextBox).Text = Preset.BulkTagsValue("SSN1F", "")
                DirectCast(.qtxtBxSSN1S, TextBox).Text = Preset.BulkTagsValue("SSN1S", "")
                DirectCast(.qtxtBxSSN1T, TextBox).Text = Preset.BulkTagsValue("SSN1T", "")
                DirectCast(.qtxtBxSSN2F, TextBox).Text = Preset.BulkTagsValue("SSN2F", "")
                DirectCast(.qtxtBxSSN2S, TextBox).Text = Preset.BulkTagsValue("SSN2S", "")
                DirectCast(.qtxtBxSSN2T, TextBox).Text = Preset.BulkTagsValue("SSN2T", "")
                DirectCast(.qtxtBxSSN3F, TextBox).Text = Preset.BulkTagsValue("SSN3F", "")
                DirectCast(.qtxtBxSSN3S, TextBox).Text = Preset.BulkTagsValue("SSN3S", "")
                DirectCast(.qtxtBxSSN3T, TextBox).Text = Preset.BulkTagsValue("SSN3T", "")
                DirectCast(.qtxtBxSSN4F, TextBox).Text = Preset.BulkTagsValue("SSN4F", "")
                DirectCast(.qtxtBxSSN4S, TextBox).Text = Preset.BulkTagsValue("SSN4S", "")
                DirectCast(.qtxtBxSSN4T, TextBox).Text = Preset.BulkTagsValue("SSN4T", "")
                DirectCast(.qtxtBxSSN5F, TextBox).Text = Preset.BulkTagsValue("SSN5F", "")
                DirectCast(.qtxtBxSSN5S, TextBox).Text = Preset.BulkTagsValue("SSN5S", "")
                DirectCast(.qtxtBxSSN5T, TextBox).Text = Preset.BulkTagsValue("SSN5T", "")
                ' The PAY500 title box reads the tag Title, the same tag name PAY800 uses for its
                ' own title.
                DirectCast(.qtxtBxRpTitle500, TextBox).Text = Preset.BulkTagsValue("Title", "")
                Try
                    ' The sort choice is restored as an index by the same CInt pattern as the
                    ' other combos. An invalid value keeps the current sort.
                    DirectCast(.qcmbBx500Sort, ComboBox).SelectedIndex = CInt(Preset.BulkTagsValue("Sort", ""))
                Catch exSort As Exception
                    'Do Nothing
                End Try
                Try
                    ' RptZero is converted with CBool like BalCont, and a failure leaves the check
                    ' box unchanged.
                    DirectCast(.qchkReportZero, CheckBox).Checked = CBool(Preset.BulkTagsValue("RptZero", ""))
                Catch exRptZero As Exception
                    'Do Nothing
                End Try
            End With
        End If
    End Sub

    ''' <summary>
    ''' Fills the PAY800 screen from its preset. Only the sort index is converted here; every other
    ''' value except the district is copied as text.
    ''' </summary>
    Private Sub RetrievePay800()
        ' The same fixed keys as PAY500 are used, with the report name PAY800. Nothing is changed
        ' when no preset is found.
        If Preset.GetBulkTags(PresetSystem, "PAY800", "00", "0001") Then
            With PAY800
                ' The district combo is restored by SetDistrictCombo, given the control and the
                ' tag name "Dist", rather than by an inline Try block.
                SetDistrictCombo(.qcmbDistrict, "Dist")
                ' The title reads the same tag name, Title, that PAY500 uses, but from the PAY800
                ' tag set loaded just above.
                DirectCast(.qtxtBxRpTitle, TextBox).Text = Preset.BulkTagsValue("Title", "")
                Try
                    ' A blank, non-numeric or out-of-range sort value is swallowed, and the
                    ' current sort stays selected.
                    DirectCast(.qcmbBxSort, ComboBox).SelectedIndex = CInt(Preset.BulkTagsValue("Sort", ""))
                Catch exSort As Exception
                    'Do Nothing
                End Try
                ' Pay codes 1 to 5 map straight onto PayCode1 to PayCode5.
                DirectCast(.qtxtPayCode1, TextBox).Text = Preset.BulkTagsValue("PayCode1", "")
                DirectCast(.qtxtPayCode2, TextBox).Text = Preset.BulkTagsValue("PayCode2", "")
                DirectCast(.qtxtPayCode3, TextBox).Text = Preset.BulkTagsValue("PayCode3", "")
                DirectCast(.qtxtPayCode4, TextBox).Text = Preset.BulkTagsValue("PayCode4", "")
                DirectCast(.qtxtPayCode5, TextBox).Text = Preset.BulkTagsValue("PayCode5", "")
                ' Three report lines each have nine boxes. The tags are abbreviated FstLine,
                ' SecLine and ThdLine, followed by the box number 1 to 9.
                DirectCast(.qtxtFirstline1, TextBox).Text = Preset.BulkTagsValue("FstLine1", "")
                DirectCast(.qtxtFirstline2, TextBox).Text = Preset.BulkTagsValue("FstLine2", "")
                DirectCast(.qtxtFirstline3, TextBox).Text = Preset.BulkTagsValue("FstLine3", "")
                DirectCast(.qtxtFirstline4, TextBox).Text = Preset.BulkTagsValue("FstLine4", "")
                DirectCast(.qtxtFirstline5, TextBox).Text = Preset.BulkTagsValue("FstLine5", "")
                DirectCast(.qtxtFirstline6, TextBox).Text = Preset.BulkTagsValue("FstLine6", "")
                DirectCast(.qtxtFirstline7, TextBox).Text = Preset.BulkTagsValue("FstLine7", "")
                DirectCast(.qtxtFirstline8, TextBox).Text = Preset.BulkTagsValue("FstLine8", "")
                DirectCast(.qtxtFirstline9, TextBox).Text = Preset.BulkTagsValue("FstLine9", "")
                ' These nine boxes take the SecLine tags in the same 1 to 9 order as the first
                ' line.
                DirectCast(.qtxtSecondLine1, TextBox).Text = Preset.BulkTagsValue("SecLine1", "")
                DirectCast(.qtxtSecondLine2, TextBox).Text = Preset.BulkTagsValue("SecLine2", "")
                DirectCast(.qtxtSecondLine3, TextBox).Text = Preset.BulkTagsValue("SecLine3", "")
                DirectCast(.qtxtSecondLine4, TextBox).Text = Preset.BulkTagsValue("SecLine4", "")
                DirectCast(.qtxtSecondLine5, TextBox).Text = Preset.BulkTagsValue("SecLine5", "")
                DirectCast(.qtxtSecondLine6, TextBox).Text = Preset.BulkTagsValue("SecLine6", "")
                DirectCast(.qtxtSecondLine7, TextBox).Text = Preset.BulkTagsValue("SecLine7", "")
                DirectCast(.qtxtSecondLine8, TextBox).Text = Preset.BulkTagsValue("SecLine8", "")
                DirectCast(.qtxtSecondLine9, TextBox).Text = Preset.BulkTagsValue("SecLine9", "")
                ' These nine boxes take the ThdLine tags in the same 1 to 9 order.
                DirectCast(.qtxtThirdLine1, TextBox).Text = Preset.BulkTagsValue("ThdLine1", "")
                DirectCast(.qtxtThirdLine2, TextBox).Text = Preset.BulkTagsValue("ThdLine2", "")
                DirectCast(.qtxtThirdLine3, TextBox).Text = Preset.BulkTagsValue("ThdLine3", "")
                DirectCast(.qtxtThirdLine4, TextBox).Text = Preset.BulkTagsValue("ThdLine4", "")
                DirectCast(.qtxtThirdLine5, TextBox).Text = Preset.BulkTagsValue("ThdLine5", "")
                DirectCast(.qtxtThirdLine6, TextBox).Text = Preset.BulkTagsValue("ThdLine6", "")
                DirectCast(.qtxtThirdLine7, TextBox).Text = Preset.BulkTagsValue("ThdLine7", "")
                DirectCast(.qtxtThirdLine8, TextBox).Text = Preset.BulkTagsValue("ThdLine8", "")
                DirectCast(.qtxtThirdLine9, TextBox).Text = Preset.BulkTagsValue("ThdLine9", "")
                ' The heading boxes for the three lines use the shorter tags FstHL, SecHL and
                ' ThdHL, numbered 1 to 9 to match the line boxes above.
                DirectCast(.qtxtFirstlineHeading1, TextBox).Text = Preset.BulkTagsValue("FstHL1", "")
                DirectCast(.qtxtFirstlineHeading2, TextBox).Text = Preset.BulkTagsValue("FstHL2", "")
                DirectCast(.qtxtFirstlineHeading3, TextBox).Text = Preset.BulkTagsValue("FstHL3", "")
                DirectCast(.qtxtFirstlineHeading4, TextBox).Text = Preset.BulkTagsValue("FstHL4", "")
                DirectCast(.qtxtFirstlineHeading5, TextBox).Text = Preset.BulkTagsValue("FstHL5", "")
                DirectCast(.qtxtFirstlineHeading6, TextBox).Text = Preset.BulkTagsValue("FstHL6", "")
                DirectCast(.qtxtFirstlineHeading7, TextBox).Text = Preset.BulkTagsValue("FstHL7", "")
                DirectCast(.qtxtFirstlineHeading8, TextBox).Text = Preset.BulkTagsValue("FstHL8", "")
                DirectCast(.qtxtFirstlineHeading9, TextBox).Text = Preset.BulkTagsValue("FstHL9", "")
                ' These nine heading boxes take SecHL1 to SecHL9.
                DirectCast(.qtxtSecondLineHeading1, TextBox).Text = Preset.BulkTagsValue("SecHL1", "")
                DirectCast(.qtxtSecondLineHeading2, TextBox).Text = Preset.BulkTagsValue("SecHL2", "")
                DirectCast(.qtxtSecondLineHeading3, TextBox).Text = Preset.BulkTagsValue("SecHL3", "")
                DirectCast(.qtxtSecondLineHeading4, TextBox).Text = Preset.BulkTagsValue("SecHL4", "")
                DirectCast(.qtxtSecondLineHeading5, TextBox).Text = Preset.BulkTagsValue("SecHL5", "")
                DirectCast(.qtxtSecondLineHeading6, TextBox).Text = Preset.BulkTagsValue("SecHL6", "")
                DirectCast(.qtxtSecondLineHeading7, TextBox).Text = Preset.BulkTagsValue("SecHL7", "")
                DirectCast(.qtxtSecondLineHeading8, TextBox).Text = Preset.BulkTagsValue("SecHL8", "")
                DirectCast(.qtxtSecondLineHeading9, TextBox).Text = Preset.BulkTagsValue("SecHL9", "")
                ' These nine heading boxes take ThdHL1 to ThdHL9.
                DirectCast(.qtxtThirdLineHeading1, TextBox).Text = Preset.BulkTagsValue("ThdHL1", "")
                DirectCast(.qtxtThirdLineHeading2, TextBox).Text = Preset.BulkTagsValue("ThdHL2", "")
                DirectCast(.qtxtThirdLineHeading3, TextBox).Text = Preset.BulkTagsValue("ThdHL3", "")
                DirectCast(.qtxtThirdLineHeading4, TextBox).Text = Preset.BulkTagsValue("ThdHL4", "")
                DirectCast(.qtxtThirdLineHeading5, TextBox).Text = Preset.BulkTagsValue("ThdHL5", "")
                DirectCast(.qtxtThirdLineHeading6, TextBox).Text = Preset.BulkTagsValue("ThdHL6", "")
                DirectCast(.qtxtThirdLineHeading7, TextBox).Text = Preset.BulkTagsValue("ThdHL7", "")
                DirectCast(.qtxtThirdLineHeading8, TextBox).Text = Preset.BulkTagsValue("ThdHL8", "")
                DirectCast(.qtxtThirdLineHeading9, TextBox).Text = Preset.BulkTagsValue("ThdHL9", "")
                ' Six selection entries each have a field box plus From and To boxes. They are
                ' read from Select, SelFr and SelTo tags numbered 1 to 6.
                DirectCast(.qtxtSelection1, TextBox).Text = Preset.BulkTagsValue("Select1", "")
                DirectCast(.qtxtSelection2, TextBox).Text = Preset.BulkTagsValue("Select2", "")
                DirectCast(.qtxtSelection3, TextBox).Text = Preset.BulkTagsValue("Select3", "")
                DirectCast(.qtxtSelection4, TextBox).Text = Preset.BulkTagsValue("Select4", "")
                DirectCast(.qtxtSelection5, TextBox).Text = Preset.BulkTagsValue("Select5", "")
                DirectCast(.qtxtSelection6, TextBox).Text = Preset.BulkTagsValue("Select6", "")
                ' The From values are copied as text with no check that they pair with a matching
                ' To value.
                DirectCast(.qtxtSelectionFrom1, TextBox).Text = Preset.BulkTagsValue("SelFr1", "")
                DirectCast(.qtxtSelectionFrom2, TextBox).Text = Preset.BulkTagsValue("SelFr2", "")
                DirectCast(.qtxtSelectionFrom3, TextBox).Text = Preset.BulkTagsValue("SelFr3", "")
                DirectCast(.qtxtSelectionFrom4, TextBox).Text = Preset.BulkTagsValue("SelFr4", "")
                DirectCast(.qtxtSelectionFrom5, TextBox).Text = Preset.BulkTagsValue("SelFr5", "")
                DirectCast(.qtxtSelectionFrom6, TextBox).Text = Preset.BulkTagsValue("SelFr6", "")
                ' The To values come last. Nothing here checks that each To is not below its From.
                DirectCast(.qtxtSelectionTo1, TextBox).Text = Preset.BulkTagsValue("SelTo1", "")
                DirectCast(.qtxtSelectionTo2, TextBox).Text = Preset.BulkTagsValue("SelTo2", "")
                DirectCast(.qtxtSelectionTo3, TextBox).Text = Preset.BulkTagsValue("SelTo3", "")
                DirectCast(.qtxtSelectionTo4, TextBox).Text = Preset.BulkTagsValue("SelTo4", "")
                DirectCast(.qtxtSelectionTo5, TextBox).Text = Preset.BulkTagsValue("SelTo5", "")
                DirectCast(.qtxtSelectionTo6, TextBox).Text = Preset.BulkTagsValue("SelTo6", "")
            End With
        End If
    End Sub

End Class
