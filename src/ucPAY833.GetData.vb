' Builds one fixed-width parameter record for the PAY833 report from the entries on
' frmReport.PAY833, reading every value straight off that form's controls rather than from this
' control's own fields. Each field is fit to a set width by GetFixedLengthString, and blank gaps
' are added with Space, so a field's position depends only on the order of the Append calls. Text
' boxes give their typed text, dates go through getMMDDCCYYStringFromDate, and most combo boxes
' give the ListItemTag of their selected entry rather than its shown text. The record ends with
' ten SSN entries, each preceded by a two-character prefix chosen from frmReport.selTree, an SSN
' combo box, or UserDiNo.
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass

Partial Public Class ucPAY833
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Reads the form in one pass and returns the record as a string; nothing is checked or stored
    ''' here, so whatever the controls hold at call time is what gets packed.
    ''' </summary>
    Private Function GetData() As String
        ' The widths passed below add up to 392 characters, so the starting capacity of 4000
        ' leaves the builder room without growing.
        Dim sbData As New System.Text.StringBuilder(4000)

        ' Offsets below count from zero and hold only if each GetFixedLengthString call and
        ' UserDiNo fill exactly the width they are given. Inserting, removing or reordering an
        ' Append shifts every later field.
        With sbData
            ' Two leading blanks come first, then the title at 2-31. The district at 32-33 is the
            ' first two characters of the selected item, so that combo box needs a selection of at
            ' least two characters or ToString/Substring throws. The location slot at 34-63 is
            ' always written as blanks.
            .Append(Space(2))
            'REPORT TITLE
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtBxRpTitle.Text, 30, " "c, True))
            'DISTRICT
            .Append(GetFixedLengthString(frmReport.PAY833.qcmbDistrict.SelectedItem.ToString().Substring(0, 2), 2, " "c, True))
            'LOCATION
            .Append(Space(30))
            'SUMMARY LEVEL
            .Append(GetFixedLengthString(frmReport.PAY833.qcmbSummaryLevel.ListItemTag(frmReport.PAY833.qcmbSummaryLevel.SelectedIndex).ToString(), 1, " "c, True))
            'DIST SUMMARY
            .Append(GetFixedLengthString(frmReport.PAY833.qcmbDistSummary.ListItemTag(frmReport.PAY833.qcmbDistSummary.SelectedIndex).ToString(), 1, " "c, True))
            'REPORT SUMMARY
            .Append(GetFixedLengthString(frmReport.PAY833.qcmbReportSummary.ListItemTag(frmReport.PAY833.qcmbReportSummary.SelectedIndex).ToString(), 1, " "c, True))
            'NEW PAGE ON
            .Append(GetFixedLengthString(frmReport.PAY833.qcmbNewPage.ListItemTag(frmReport.PAY833.qcmbNewPage.SelectedIndex).ToString(), 1, " "c, True))
            'DATE PAID FROM
            .Append(GetFixedLengthString(getMMDDCCYYStringFromDate(frmReport.PAY833.qdateDatePaidFrom.DateOnScreen), 8, " "c, True))
            'DATE PAID TO
            .Append(Space(2))
            ' The paid-to date sits at 78-85, after a two-space gap at 76-77. The paid-from date
            ' is at 68-75, just after the four one-character combo tags at 64-67, and both dates
            ' come from each control's DateOnScreen.
            .Append(GetFixedLengthString(getMMDDCCYYStringFromDate(frmReport.PAY833.qdateDatePaidTo.DateOnScreen), 8, " "c, True))
            'RECORD TYPE
            .Append(Space(2))
            ' Record type goes at 88, after the gap at 86-87. The selected-transactions tag
            ' follows at 89, include-terminated at 90, and the termination cutoff date at 91-98.
            .Append(GetFixedLengthString(frmReport.PAY833.qcmbRecordType.ListItemTag(frmReport.PAY833.qcmbRecordType.SelectedIndex).ToString(), 1, " "c, True))
            'SELECTED TRANSACTIONS
            .Append(GetFixedLengthString(frmReport.PAY833.qcmbCancelledWarr.ListItemTag(frmReport.PAY833.qcmbCancelledWarr.SelectedIndex).ToString(), 1, " "c, True))
            'INCLUDE TERMINATED EMPLOYEES
            .Append(GetFixedLengthString(frmReport.PAY833.qcmbInclTerminated.ListItemTag(frmReport.PAY833.qcmbInclTerminated.SelectedIndex).ToString(), 1, " "c, True))
            'TERMINATION CUTOFF DATE
            .Append(GetFixedLengthString(getMMDDCCYYStringFromDate(frmReport.PAY833.qdateTermCutoff.DateOnScreen), 8, " "c, True))
            'PORTRAIT/LANDSCAPE
            .Append(Space(2))
            ' Portrait/landscape is one character at 101, after a gap at 99-100. Like the other
            ' combo fields, it sends the tag stored for the selected index, so changing a list's
            ' tags changes the record.
            .Append(GetFixedLengthString(frmReport.PAY833.qcmbPortLand.ListItemTag(frmReport.PAY833.qcmbPortLand.SelectedIndex).ToString(), 1, " "c, True))
            'BURDEN GROUPS
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtBU1.Text, 2, " "c, True))
            ' The ten burden group boxes take two characters each, 102-121, in box order 1 to 10.
            ' An unused box still takes its slot, so the slots stay in place.
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtBU2.Text, 2, " "c, True))
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtBU3.Text, 2, " "c, True))
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtBU4.Text, 2, " "c, True))
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtBU5.Text, 2, " "c, True))
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtBU6.Text, 2, " "c, True))
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtBU7.Text, 2, " "c, True))
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtBU8.Text, 2, " "c, True))
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtBU9.Text, 2, " "c, True))
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtBU10.Text, 2, " "c, True))
            'LABOR GRPOUPS
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtLG1.Text, 2, " "c, True))
            ' The labor groups follow the same two-character scheme at 122-141, with box 1 first.
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtLG2.Text, 2, " "c, True))
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtLG3.Text, 2, " "c, True))
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtLG4.Text, 2, " "c, True))
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtLG5.Text, 2, " "c, True))
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtLG6.Text, 2, " "c, True))
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtLG7.Text, 2, " "c, True))
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtLG8.Text, 2, " "c, True))
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtLG9.Text, 2, " "c, True))
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtLG10.Text, 2, " "c, True))
            'PAY CODES
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtPayCode1.Text, 2, " "c, True))
            ' The pay codes take 142-161, two characters per box, in the same order as the boxes.
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtPayCode2.Text, 2, " "c, True))
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtPayCode3.Text, 2, " "c, True))
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtPayCode4.Text, 2, " "c, True))
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtPayCode5.Text, 2, " "c, True))
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtPayCode6.Text, 2, " "c, True))
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtPayCode7.Text, 2, " "c, True))
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtPayCode8.Text, 2, " "c, True))
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtPayCode9.Text, 2, " "c, True))
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtPayCode10.Text, 2, " "c, True))
            'CONTROL GROUPS
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtCtrlGrp1.Text, 4, " "c, True))
            ' The control groups are four characters wide, 162-201, ten boxes in order.
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtCtrlGrp2.Text, 4, " "c, True))
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtCtrlGrp3.Text, 4, " "c, True))
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtCtrlGrp4.Text, 4, " "c, True))
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtCtrlGrp5.Text, 4, " "c, True))
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtCtrlGrp6.Text, 4, " "c, True))
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtCtrlGrp7.Text, 4, " "c, True))
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtCtrlGrp8.Text, 4, " "c, True))
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtCtrlGrp9.Text, 4, " "c, True))
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtCtrlGrp10.Text, 4, " "c, True))
            'PAY TYPE
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtPayType1.Text, 4, " "c, True))
            ' The pay types are also four characters each, filling 202-241.
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtPayType2.Text, 4, " "c, True))
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtPayType3.Text, 4, " "c, True))
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtPayType4.Text, 4, " "c, True))
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtPayType5.Text, 4, " "c, True))
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtPayType6.Text, 4, " "c, True))
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtPayType7.Text, 4, " "c, True))
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtPayType8.Text, 4, " "c, True))
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtPayType9.Text, 4, " "c, True))
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtPayType10.Text, 4, " "c, True))
            'PAY LOCATION
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtPayLocation1.Text, 4, " "c, True))
            ' The pay locations take the last four-character block, 242-281, so the SSN section
            ' starts at 282.
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtPayLocation2.Text, 4, " "c, True))
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtPayLocation3.Text, 4, " "c, True))
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtPayLocation4.Text, 4, " "c, True))
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtPayLocation5.Text, 4, " "c, True))
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtPayLocation6.Text, 4, " "c, True))
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtPayLocation7.Text, 4, " "c, True))
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtPayLocation8.Text, 4, " "c, True))
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtPayLocation9.Text, 4, " "c, True))
            .Append(GetFixedLengthString(frmReport.PAY833.qtxtPayLocation10.Text, 4, " "c, True))

            'SOCIAL SECURITY NUMBERS
            'PLACEHOLDER FOR USERS SELECTION TO RUN FOR USER DI TABLE
            .Append(If(frmReport.selTree = "pay833ld", If(Trim(frmReport.PAY833.mskSSN1.Text) <> "", UserDiNo, Space(2)), If(frmReport.PAY833.qcmbSSNDi1.SelectedIndex > 0, GetFixedLengthString(frmReport.PAY833.qcmbSSNDi1.SelectedItem.ToString().Substring(0, 2), 2, " "c, True), If(Trim(frmReport.PAY833.mskSSN1.Text) <> "", UserDiNo, Space(2)))))
            ' Each SSN takes 11 characters: a two-character prefix, then the masked box text fit
            ' to 9. The prefix is chosen in this order. Under the "pay833ld" tree, an SSN box with
            ' any non-blank text gets UserDiNo, and otherwise two blanks. Under any other tree, a
            ' selection past index 0 in the matching qcmbSSNDi combo box gives the first two
            ' characters of its text. If no such selection is made, the same text test as under
            ' "pay833ld" applies.
            .Append(GetFixedLengthString(frmReport.PAY833.mskSSN1.Text, 9, " "c, True))
            ' Example, second pair at 293-303: under another tree, with qcmbSSNDi2 at index 0 and
            ' mskSSN2 blank after Trim, the prefix is two spaces. Once the user picks index 1 or
            ' higher, that item's first two characters are used instead, whatever the SSN box
            ' holds.
            .Append(If(frmReport.selTree = "pay833ld", If(Trim(frmReport.PAY833.mskSSN2.Text) <> "", UserDiNo, Space(2)), If(frmReport.PAY833.qcmbSSNDi2.SelectedIndex > 0, GetFixedLengthString(frmReport.PAY833.qcmbSSNDi2.SelectedItem.ToString().Substring(0, 2), 2, " "c, True), If(Trim(frmReport.PAY833.mskSSN2.Text) <> "", UserDiNo, Space(2)))))
            .Append(GetFixedLengthString(frmReport.PAY833.mskSSN2.Text, 9, " "c, True))
            .Append(If(frmReport.selTree = "pay833ld", If(Trim(frmReport.PAY833.mskSSN3.Text) <> "", UserDiNo, Space(2)), If(frmReport.PAY833.qcmbSSNDi3.SelectedIndex > 0, GetFixedLengthString(frmReport.PAY833.qcmbSSNDi3.SelectedItem.ToString().Substring(0, 2), 2, " "c, True), If(Trim(frmReport.PAY833.mskSSN3.Text) <> "", UserDiNo, Space(2)))))
            .Append(GetFixedLengthString(frmReport.PAY833.mskSSN3.Text, 9, " "c, True))
            .Append(If(frmReport.selTree = "pay833ld", If(Trim(frmReport.PAY833.mskSSN4.Text) <> "", UserDiNo, Space(2)), If(frmReport.PAY833.qcmbSSNDi4.SelectedIndex > 0, GetFixedLengthString(frmReport.PAY833.qcmbSSNDi4.SelectedItem.ToString().Substring(0, 2), 2, " "c, True), If(Trim(frmReport.PAY833.mskSSN4.Text) <> "", UserDiNo, Space(2)))))
            .Append(GetFixedLengthString(frmReport.PAY833.mskSSN4.Text, 9, " "c, True))
            .Append(If(frmReport.selTree = "pay833ld", If(Trim(frmReport.PAY833.mskSSN5.Text) <> "", UserDiNo, Space(2)), If(frmReport.PAY833.qcmbSSNDi5.SelectedIndex > 0, GetFixedLengthString(frmReport.PAY833.qcmbSSNDi5.SelectedItem.ToString().Substring(0, 2), 2, " "c, True), If(Trim(frmReport.PAY833.mskSSN5.Text) <> "", UserDiNo, Space(2)))))
            .Append(GetFixedLengthString(frmReport.PAY833.mskSSN5.Text, 9, " "c, True))
            .Append(If(frmReport.selTree = "pay833ld", If(Trim(frmReport.PAY833.mskSSN6.Text) <> "", UserDiNo, Space(2)), If(frmReport.PAY833.qcmbSSNDi6.SelectedIndex > 0, GetFixedLengthString(frmReport.PAY833.qcmbSSNDi6.SelectedItem.ToString().Substring(0, 2), 2, " "c, True), If(Trim(frmReport.PAY833.mskSSN6.Text) <> "", UserDiNo, Space(2)))))
            .Append(GetFixedLengthString(frmReport.PAY833.mskSSN6.Text, 9, " "c, True))
            .Append(If(frmReport.selTree = "pay833ld", If(Trim(frmReport.PAY833.mskSSN7.Text) <> "", UserDiNo, Space(2)), If(frmReport.PAY833.qcmbSSNDi7.SelectedIndex > 0, GetFixedLengthString(frmReport.PAY833.qcmbSSNDi7.SelectedItem.ToString().Substring(0, 2), 2, " "c, True), If(Trim(frmReport.PAY833.mskSSN7.Text) <> "", UserDiNo, Space(2)))))
            .Append(GetFixedLengthString(frmReport.PAY833.mskSSN7.Text, 9, " "c, True))
            .Append(If(frmReport.selTree = "pay833ld", If(Trim(frmReport.PAY833.mskSSN8.Text) <> "", UserDiNo, Space(2)), If(frmReport.PAY833.qcmbSSNDi8.SelectedIndex > 0, GetFixedLengthString(frmReport.PAY833.qcmbSSNDi8.SelectedItem.ToString().Substring(0, 2), 2, " "c, True), If(Trim(frmReport.PAY833.mskSSN8.Text) <> "", UserDiNo, Space(2)))))
            .Append(GetFixedLengthString(frmReport.PAY833.mskSSN8.Text, 9, " "c, True))
            .Append(If(frmReport.selTree = "pay833ld", If(Trim(frmReport.PAY833.mskSSN9.Text) <> "", UserDiNo, Space(2)), If(frmReport.PAY833.qcmbSSNDi9.SelectedIndex > 0, GetFixedLengthString(frmReport.PAY833.qcmbSSNDi9.SelectedItem.ToString().Substring(0, 2), 2, " "c, True), If(Trim(frmReport.PAY833.mskSSN9.Text) <> "", UserDiNo, Space(2)))))
            .Append(GetFixedLengthString(frmReport.PAY833.mskSSN9.Text, 9, " "c, True))
            .Append(If(frmReport.selTree = "pay833ld", If(Trim(frmReport.PAY833.mskSSN10.Text) <> "", UserDiNo, Space(2)), If(frmReport.PAY833.qcmbSSNDi10.SelectedIndex > 0, GetFixedLengthString(frmReport.PAY833.qcmbSSNDi10.SelectedItem.ToString().Substring(0, 2), 2, " "c, True), If(Trim(frmReport.PAY833.mskSSN10.Text) <> "", UserDiNo, Space(2)))))
            ' The tenth pair ends the record at 371-381 for the prefix and SSN and 391 for the
            ' last character, so the full record is 392 characters long.
            .Append(GetFixedLengthString(frmReport.PAY833.mskSSN10.Text, 9, " "c, True))
        End With

        ' The builder's contents are returned as is, with no trimming, so trailing blanks from
        ' empty fields stay part of the fixed-width layout.
        Return sbData.ToString()
    End Function

End Class
