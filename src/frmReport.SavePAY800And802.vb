' Saves the current settings of the PAY800 and PAY802 report forms as presets. Each Save method
' reads every input control on its form and queues the value with Preset.AddBulkTagValue under a
' short fixed tag name. It then calls Preset.SaveBulkTags once, with PresetSystem and the report
' name, to write the whole batch. Because SaveBulkTags receives no values itself, Preset must hold
' the queued tags between calls. Every AddBulkTagValue call therefore has to come before
' SaveBulkTags, and an exception part-way through means the save call is never reached.
Imports RalviDor.clsFilter
Imports RalviDor.Declarations
Imports RalviDor.frmSchoolPickerExt
Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

#Region "Public Variable"
#End Region

#Region "Preset Save"
    ''' <summary>
    ''' Copies every PAY800 input into the tag batch and then saves it. The district, title and sort
    ''' come first, then five pay codes. After those come three groups of nine line fields, three
    ''' groups of nine heading fields, and six selection rows. Each tag's numeric suffix matches the
    ''' suffix of the control it reads.
    ''' </summary>
    Public Sub SavePay800()
        ' Keeps only the first two characters of the selected district's text, so an item "05
        ' North" is stored as "05". A district must be selected and its text must be at least two
        ' characters long. Otherwise Items(-1) or Substring throws before any tag is queued. Only
        ' this tag passes the extra True argument to AddBulkTagValue.
        Preset.AddBulkTagValue("Dist", PAY800.qcmbDistrict.Items(PAY800.qcmbDistrict.SelectedIndex).ToString.Substring(0, 2), True)
        Preset.AddBulkTagValue("Title", PAY800.qtxtBxRpTitle.Text)
        ' Stores the selected position rather than the item text, so the third item is saved as
        ' "2" and no selection is saved as "-1". Reordering the sort combo's items changes which
        ' option an already-saved index refers to.
        Preset.AddBulkTagValue("Sort", PAY800.qcmbBxSort.SelectedIndex.ToString)
        ' Pay codes are queued as raw text with no validation here. An empty box is still written
        ' as a tag, so every PayCode key appears in each saved batch.
        Preset.AddBulkTagValue("PayCode1", PAY800.qtxtPayCode1.Text)
        Preset.AddBulkTagValue("PayCode2", PAY800.qtxtPayCode2.Text)
        Preset.AddBulkTagValue("PayCode3", PAY800.qtxtPayCode3.Text)
        Preset.AddBulkTagValue("PayCode4", PAY800.qtxtPayCode4.Text)
        Preset.AddBulkTagValue("PayCode5", PAY800.qtxtPayCode5.Text)
        ' The first, second and third line groups each have nine fields. FstLine, SecLine and
        ' ThdLine keys pair with qtxtFirstline, qtxtSecondLine and qtxtThirdLine controls by the
        ' same index.
        Preset.AddBulkTagValue("FstLine1", PAY800.qtxtFirstline1.Text)
        Preset.AddBulkTagValue("FstLine2", PAY800.qtxtFirstline2.Text)
        Preset.AddBulkTagValue("FstLine3", PAY800.qtxtFirstline3.Text)
        Preset.AddBulkTagValue("FstLine4", PAY800.qtxtFirstline4.Text)
        Preset.AddBulkTagValue("FstLine5", PAY800.qtxtFirstline5.Text)
        Preset.AddBulkTagValue("FstLine6", PAY800.qtxtFirstline6.Text)
        Preset.AddBulkTagValue("FstLine7", PAY800.qtxtFirstline7.Text)
        Preset.AddBulkTagValue("FstLine8", PAY800.qtxtFirstline8.Text)
        Preset.AddBulkTagValue("FstLine9", PAY800.qtxtFirstline9.Text)
        Preset.AddBulkTagValue("SecLine1", PAY800.qtxtSecondLine1.Text)
        Preset.AddBulkTagValue("SecLine2", PAY800.qtxtSecondLine2.Text)
        Preset.AddBulkTagValue("SecLine3", PAY800.qtxtSecondLine3.Text)
        Preset.AddBulkTagValue("SecLine4", PAY800.qtxtSecondLine4.Text)
        Preset.AddBulkTagValue("SecLine5", PAY800.qtxtSecondLine5.Text)
        Preset.AddBulkTagValue("SecLine6", PAY800.qtxtSecondLine6.Text)
        Preset.AddBulkTagValue("SecLine7", PAY800.qtxtSecondLine7.Text)
        Preset.AddBulkTagValue("SecLine8", PAY800.qtxtSecondLine8.Text)
        Preset.AddBulkTagValue("SecLine9", PAY800.qtxtSecondLine9.Text)
        Preset.AddBulkTagValue("ThdLine1", PAY800.qtxtThirdLine1.Text)
        Preset.AddBulkTagValue("ThdLine2", PAY800.qtxtThirdLine2.Text)
        Preset.AddBulkTagValue("ThdLine3", PAY800.qtxtThirdLine3.Text)
        Preset.AddBulkTagValue("ThdLine4", PAY800.qtxtThirdLine4.Text)
        Preset.AddBulkTagValue("ThdLine5", PAY800.qtxtThirdLine5.Text)
        Preset.AddBulkTagValue("ThdLine6", PAY800.qtxtThirdLine6.Text)
        Preset.AddBulkTagValue("ThdLine7", PAY800.qtxtThirdLine7.Text)
        Preset.AddBulkTagValue("ThdLine8", PAY800.qtxtThirdLine8.Text)
        Preset.AddBulkTagValue("ThdLine9", PAY800.qtxtThirdLine9.Text)
        ' The headings follow the same three-by-nine layout as the line fields above. FstHL, SecHL
        ' and ThdHL keys pair with the matching Heading controls.
        Preset.AddBulkTagValue("FstHL1", PAY800.qtxtFirstlineHeading1.Text)
        Preset.AddBulkTagValue("FstHL2", PAY800.qtxtFirstlineHeading2.Text)
        Preset.AddBulkTagValue("FstHL3", PAY800.qtxtFirstlineHeading3.Text)
        Preset.AddBulkTagValue("FstHL4", PAY800.qtxtFirstlineHeading4.Text)
        Preset.AddBulkTagValue("FstHL5", PAY800.qtxtFirstlineHeading5.Text)
        Preset.AddBulkTagValue("FstHL6", PAY800.qtxtFirstlineHeading6.Text)
        Preset.AddBulkTagValue("FstHL7", PAY800.qtxtFirstlineHeading7.Text)
        Preset.AddBulkTagValue("FstHL8", PAY800.qtxtFirstlineHeading8.Text)
        Preset.AddBulkTagValue("FstHL9", PAY800.qtxtFirstlineHeading9.Text)
        Preset.AddBulkTagValue("SecHL1", PAY800.qtxtSecondLineHeading1.Text)
        Preset.AddBulkTagValue("SecHL2", PAY800.qtxtSecondLineHeading2.Text)
        Preset.AddBulkTagValue("SecHL3", PAY800.qtxtSecondLineHeading3.Text)
        Preset.AddBulkTagValue("SecHL4", PAY800.qtxtSecondLineHeading4.Text)
        Preset.AddBulkTagValue("SecHL5", PAY800.qtxtSecondLineHeading5.Text)
        Preset.AddBulkTagValue("SecHL6", PAY800.qtxtSecondLineHeading6.Text)
        Preset.AddBulkTagValue("SecHL7", PAY800.qtxtSecondLineHeading7.Text)
        Preset.AddBulkTagValue("SecHL8", PAY800.qtxtSecondLineHeading8.Text)
        Preset.AddBulkTagValue("SecHL9", PAY800.qtxtSecondLineHeading9.Text)
        Preset.AddBulkTagValue("ThdHL1", PAY800.qtxtThirdLineHeading1.Text)
        Preset.AddBulkTagValue("ThdHL2", PAY800.qtxtThirdLineHeading2.Text)
        Preset.AddBulkTagValue("ThdHL3", PAY800.qtxtThirdLineHeading3.Text)
        Preset.AddBulkTagValue("ThdHL4", PAY800.qtxtThirdLineHeading4.Text)
        Preset.AddBulkTagValue("ThdHL5", PAY800.qtxtThirdLineHeading5.Text)
        Preset.AddBulkTagValue("ThdHL6", PAY800.qtxtThirdLineHeading6.Text)
        Preset.AddBulkTagValue("ThdHL7", PAY800.qtxtThirdLineHeading7.Text)
        Preset.AddBulkTagValue("ThdHL8", PAY800.qtxtThirdLineHeading8.Text)
        Preset.AddBulkTagValue("ThdHL9", PAY800.qtxtThirdLineHeading9.Text)
        ' There are six selection rows, each spread over three tags with a shared index. Select1,
        ' SelFr1 and SelTo1 together describe row one, so adding a row means adding all three
        ' keys.
        Preset.AddBulkTagValue("Select1", PAY800.qtxtSelection1.Text)
        Preset.AddBulkTagValue("Select2", PAY800.qtxtSelection2.Text)
        Preset.AddBulkTagValue("Select3", PAY800.qtxtSelection3.Text)
        Preset.AddBulkTagValue("Select4", PAY800.qtxtSelection4.Text)
        Preset.AddBulkTagValue("Select5", PAY800.qtxtSelection5.Text)
        Preset.AddBulkTagValue("Select6", PAY800.qtxtSelection6.Text)
        Preset.AddBulkTagValue("SelFr1", PAY800.qtxtSelectionFrom1.Text)
        Preset.AddBulkTagValue("SelFr2", PAY800.qtxtSelectionFrom2.Text)
        Preset.AddBulkTagValue("SelFr3", PAY800.qtxtSelectionFrom3.Text)
        Preset.AddBulkTagValue("SelFr4", PAY800.qtxtSelectionFrom4.Text)
        Preset.AddBulkTagValue("SelFr5", PAY800.qtxtSelectionFrom5.Text)
        Preset.AddBulkTagValue("SelFr6", PAY800.qtxtSelectionFrom6.Text)
        Preset.AddBulkTagValue("SelTo1", PAY800.qtxtSelectionTo1.Text)
        Preset.AddBulkTagValue("SelTo2", PAY800.qtxtSelectionTo2.Text)
        Preset.AddBulkTagValue("SelTo3", PAY800.qtxtSelectionTo3.Text)
        Preset.AddBulkTagValue("SelTo4", PAY800.qtxtSelectionTo4.Text)
        Preset.AddBulkTagValue("SelTo5", PAY800.qtxtSelectionTo5.Text)
        Preset.AddBulkTagValue("SelTo6", PAY800.qtxtSelectionTo6.Text)
        ' Writes the queued PAY800 tags as one batch under the "PAY800" report name. It runs only
        ' after all the calls above succeed.
        Preset.SaveBulkTags(PresetSystem, "PAY800", "00", "0001")
    End Sub

    ''' <summary>
    ''' Saves the same tag set as SavePay800, read from PAY802 instead. It adds twenty SSN boxes and
    ''' the employee list selection, and saves under the "PAY802" report name.
    ''' </summary>
    Public Sub SavePay802()
        ' Every dotted member inside this block refers to PAY802, so these lines mirror SavePay800
        ' control for control.
        With PAY802
            ' The same rule holds as for PAY800: a district must be selected and its text must
            ' have at least two characters. Otherwise this line throws and nothing is saved.
            Preset.AddBulkTagValue("Dist", .qcmbDistrict.Items(.qcmbDistrict.SelectedIndex).ToString.Substring(0, 2), True)
            Preset.AddBulkTagValue("Title", .qtxtBxRpTitle.Text)
            ' The sort is saved as an index string, for example "0" for the first item, so it
            ' depends on the order of the combo's items.
            Preset.AddBulkTagValue("Sort", .qcmbBxSort.SelectedIndex.ToString)
            Preset.AddBulkTagValue("PayCode1", .qtxtPayCode1.Text)
            Preset.AddBulkTagValue("PayCode2", .qtxtPayCode2.Text)
            Preset.AddBulkTagValue("PayCode3", .qtxtPayCode3.Text)
            Preset.AddBulkTagValue("PayCode4", .qtxtPayCode4.Text)
            Preset.AddBulkTagValue("PayCode5", .qtxtPayCode5.Text)
            Preset.AddBulkTagValue("FstLine1", .qtxtFirstline1.Text)
            Preset.AddBulkTagValue("FstLine2", .qtxtFirstline2.Text)
            Preset.AddBulkTagValue("FstLine3", .qtxtFirstline3.Text)
            Preset.AddBulkTagValue("FstLine4", .qtxtFirstline4.Text)
            Preset.AddBulkTagValue("FstLine5", .qtxtFirstline5.Text)
            Preset.AddBulkTagValue("FstLine6", .qtxtFirstline6.Text)
            Preset.AddBulkTagValue("FstLine7", .qtxtFirstline7.Text)
            Preset.AddBulkTagValue("FstLine8", .qtxtFirstline8.Text)
            Preset.AddBulkTagValue("FstLine9", .qtxtFirstline9.Text)
            Preset.AddBulkTagValue("SecLine1", .qtxtSecondLine1.Text)
            Preset.AddBulkTagValue("SecLine2", .qtxtSecondLine2.Text)
            Preset.AddBulkTagValue("SecLine3", .qtxtSecondLine3.Text)
            Preset.AddBulkTagValue("SecLine4", .qtxtSecondLine4.Text)
            Preset.AddBulkTagValue("SecLine5", .qtxtSecondLine5.Text)
            Preset.AddBulkTagValue("SecLine6", .qtxtSecondLine6.Text)
            Preset.AddBulkTagValue("SecLine7", .qtxtSecondLine7.Text)
            Preset.AddBulkTagValue("SecLine8", .qtxtSecondLine8.Text)
            Preset.AddBulkTagValue("SecLine9", .qtxtSecondLine9.Text)
            Preset.AddBulkTagValue("ThdLine1", .qtxtThirdLine1.Text)
            Preset.AddBulkTagValue("ThdLine2", .qtxtThirdLine2.Text)
            Preset.AddBulkTagValue("ThdLine3", .qtxtThirdLine3.Text)
            Preset.AddBulkTagValue("ThdLine4", .qtxtThirdLine4.Text)
            Preset.AddBulkTagValue("ThdLine5", .qtxtThirdLine5.Text)
            Preset.AddBulkTagValue("ThdLine6", .qtxtThirdLine6.Text)
            Preset.AddBulkTagValue("ThdLine7", .qtxtThirdLine7.Text)
            Preset.AddBulkTagValue("ThdLine8", .qtxtThirdLine8.Text)
            Preset.AddBulkTagValue("ThdLine9", .qtxtThirdLine9.Text)
            Preset.AddBulkTagValue("FstHL1", .qtxtFirstlineHeading1.Text)
            Preset.AddBulkTagValue("FstHL2", .qtxtFirstlineHeading2.Text)
            Preset.AddBulkTagValue("FstHL3", .qtxtFirstlineHeading3.Text)
            Preset.AddBulkTagValue("FstHL4", .qtxtFirstlineHeading4.Text)
            Preset.AddBulkTagValue("FstHL5", .qtxtFirstlineHeading5.Text)
            Preset.AddBulkTagValue("FstHL6", .qtxtFirstlineHeading6.Text)
            Preset.AddBulkTagValue("FstHL7", .qtxtFirstlineHeading7.Text)
            Preset.AddBulkTagValue("FstHL8", .qtxtFirstlineHeading8.Text)
            Preset.AddBulkTagValue("FstHL9", .qtxtFirstlineHeading9.Text)
            Preset.AddBulkTagValue("SecHL1", .qtxtSecondLineHeading1.Text)
            Preset.AddBulkTagValue("SecHL2", .qtxtSecondLineHeading2.Text)
            Preset.AddBulkTagValue("SecHL3", .qtxtSecondLineHeading3.Text)
            Preset.AddBulkTagValue("SecHL4", .qtxtSecondLineHeading4.Text)
            Preset.AddBulkTagValue("SecHL5", .qtxtSecondLineHeading5.Text)
            Preset.AddBulkTagValue("SecHL6", .qtxtSecondLineHeading6.Text)
            Preset.AddBulkTagValue("SecHL7", .qtxtSecondLineHeading7.Text)
            Preset.AddBulkTagValue("SecHL8", .qtxtSecondLineHeading8.Text)
            Preset.AddBulkTagValue("SecHL9", .qtxtSecondLineHeading9.Text)
            Preset.AddBulkTagValue("ThdHL1", .qtxtThirdLineHeading1.Text)
            Preset.AddBulkTagValue("ThdHL2", .qtxtThirdLineHeading2.Text)
            Preset.AddBulkTagValue("ThdHL3", .qtxtThirdLineHeading3.Text)
            Preset.AddBulkTagValue("ThdHL4", .qtxtThirdLineHeading4.Text)
            Preset.AddBulkTagValue("ThdHL5", .qtxtThirdLineHeading5.Text)
            Preset.AddBulkTagValue("ThdHL6", .qtxtThirdLineHeading6.Text)
            Preset.AddBulkTagValue("ThdHL7", .qtxtThirdLineHeading7.Text)
            Preset.AddBulkTagValue("ThdHL8", .qtxtThirdLineHeading8.Text)
            Preset.AddBulkTagValue("ThdHL9", .qtxtThirdLineHeading9.Text)
            Preset.AddBulkTagValue("Select1", .qtxtSelection1.Text)
            Preset.AddBulkTagValue("Select2", .qtxtSelection2.Text)
            Preset.AddBulkTagValue("Select3", .qtxtSelection3.Text)
            Preset.AddBulkTagValue("Select4", .qtxtSelection4.Text)
            Preset.AddBulkTagValue("Select5", .qtxtSelection5.Text)
            Preset.AddBulkTagValue("Select6", .qtxtSelection6.Text)
            Preset.AddBulkTagValue("SelFr1", .qtxtSelectionFrom1.Text)
            Preset.AddBulkTagValue("SelFr2", .qtxtSelectionFrom2.Text)
            Preset.AddBulkTagValue("SelFr3", .qtxtSelectionFrom3.Text)
            Preset.AddBulkTagValue("SelFr4", .qtxtSelectionFrom4.Text)
            Preset.AddBulkTagValue("SelFr5", .qtxtSelectionFrom5.Text)
            Preset.AddBulkTagValue("SelFr6", .qtxtSelectionFrom6.Text)
            Preset.AddBulkTagValue("SelTo1", .qtxtSelectionTo1.Text)
            Preset.AddBulkTagValue("SelTo2", .qtxtSelectionTo2.Text)
            Preset.AddBulkTagValue("SelTo3", .qtxtSelectionTo3.Text)
            Preset.AddBulkTagValue("SelTo4", .qtxtSelectionTo4.Text)
            Preset.AddBulkTagValue("SelTo5", .qtxtSelectionTo5.Text)
            Preset.AddBulkTagValue("SelTo6", .qtxtSelectionTo6.Text)
            ' Fetches the SSN boxes by name, "qtxtSSN1" through "qtxtSSN20", instead of through
            ' twenty separate lines. The string indexer on Controls searches only the form's
            ' direct children. A box placed inside a panel or missing by that name yields Nothing,
            ' and obj.Text then throws. A control of a different type under that name fails the
            ' conversion to TELTANORTextBox.
            For cnt As Int32 = 1 To 20
                Dim obj As TELTANORSystem.GUI.Controls.TELTANORTextBox = .Controls("qtxtSSN" + cnt.ToString)
                ' The tag key uses the same counter as the control name, so SSN7 always holds
                ' qtxtSSN7's text, including empty text.
                Preset.AddBulkTagValue("SSN" & cnt.ToString, obj.Text)
            Next
            ' The employee list is queued only when it has a selected value. With no selection, no
            ' EmpList tag is added at all, unlike the text boxes, which always write a tag.
            If .cmbEmployeeList.SelectedValue IsNot Nothing Then
                Preset.AddBulkTagValue("EmpList", .cmbEmployeeList.SelectedValue.ToString)
            End If
            ' Writes the queued PAY802 tags as one batch under the "PAY802" report name. It is
            ' reached only if every control read above succeeded.
            Preset.SaveBulkTags(PresetSystem, "PAY802", "00", "0001")
        End With
    End Sub

#End Region
End Class
