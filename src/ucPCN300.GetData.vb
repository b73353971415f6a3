Imports System.Text
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines
Imports TELTANORSystem.GUI.Controls

Partial Public Class ucPCN300
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' The record PCN300EG sends, without its back-address flag: first SSN 9, year 2, request 1,
    ''' effective date 8 + 2, the option tags, payroll number 2, new contract 1, 10 contract types
    ''' of 2, 10 pay codes of 2, 10 salary schedules of 2, 10 work calendars of 4, 20 pay schedules
    ''' of 6, 5 SSNs of 9 and the SSN mask.
    ''' </summary>
    Private Function GetData() As String
        ' The 4000 capacity is well above the record's length.
        Dim sb As New StringBuilder(4000)
        With sb
            .Append(GetFixedLengthString(mskFirstSSN.Text, 9, " "c, True))
            .Append(GetFixedLengthString(qtxtYear.Text, 2, " "c, True))
            ' The selected item's tag, not its display text, is the one-character request code.
            .Append(GetFixedLengthString(qcmbRequest.ListItemTag(qcmbRequest.SelectedIndex).ToString, 1, " "c, True))
            ' The date is written as MMDDCCYY, and the two blanks after it fill the rest of its
            ' 10-character slot.
            .Append(getMMDDCCYYStringFromDate(qdtpEffective.DateOnScreen))
            .Append(Space(2))
            ' The order of the seven combos fixes the position of each one-character tag.
            For Each cmb As TELTANORComboBox In {qcmbFormat, qcmbPayEvents, qcmbSelectionOption, qcmbPayInterface,
                                                 qcmbSortOption, qcmbAddressing, qcmbPrinter}
                .Append(GetFixedLengthString(cmb.ListItemTag(cmb.SelectedIndex).ToString, 1, " "c, True))
            Next
            .Append(GetFixedLengthString(qtxtPayrollNumber.Text, 2, " "c, True))
            .Append(GetFixedLengthString(qcmbNewContract.ListItemTag(qcmbNewContract.SelectedIndex).ToString, 1, " "c, True))
            For i As Integer = 1 To 10
                ' The boxes are found by name in order, 1 to 10. A blank box sends spaces, and any
                ' other contract type is space-filled to 2.
                Dim t As String = Controls.Item("qtxtContractType" & CStr(i)).Text
                .Append(If(Trim(t) <> "", GetFixedLengthString(t, 2, " "c, True), Space(2)))
            Next
            For i As Integer = 1 To 10
                Dim t As String = Controls.Item("qtxtPayCode" & CStr(i)).Text
                ' Pay codes, salary schedules and work calendars are filled with "0" instead of
                ' spaces, and blank entries still send spaces.
                .Append(If(Trim(t) <> "", GetFixedLengthString(t, 2, "0"c, False), Space(2)))
            Next
            For i As Integer = 1 To 10
                Dim t As String = Controls.Item("qtxtSalSched" & CStr(i)).Text
                .Append(If(Trim(t) <> "", GetFixedLengthString(t, 2, "0"c, False), Space(2)))
            Next
            For i As Integer = 1 To 10
                Dim t As String = Controls.Item("qtxtWorkCal" & CStr(i)).Text
                .Append(If(Trim(t) <> "", GetFixedLengthString(t, 4, "0"c, False), Space(4)))
            Next
            ' The pay schedules are not checked for blank and are always space-filled to 6.
            For i As Integer = 1 To 20
                .Append(GetFixedLengthString(Controls.Item("qtxtPaySched" & CStr(i)).Text, 6, " "c, True))
            Next
            For i As Integer = 1 To 5
                .Append(GetFixedLengthString(Controls.Item("mskSSN" & CStr(i)).Text, 9, " "c, True))
            Next
            ' Here the mask comes from SelectedItem, not SelectedValue.
            .Append(GetFixedLengthString(qcmbBxSsnMask.SelectedItem.ToString, 1, " "c, True))
        End With
        Return sb.ToString
    End Function

End Class
