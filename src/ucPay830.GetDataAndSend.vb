Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass

Partial Public Class ucPay830
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Header as in the other pay history reports (PAY833): "00", district 3, year 4, site 4,
    ''' 37 spaces and the 30-character program field, then the panel data.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim strProgram As String = "pay830st.!pjsch.!pact         "
        ' Send is shared, so the data comes from the panel hosted on frmReport, whose private
        ' GetData can be reached from inside the class.
        Dim strData As String = frmReport.PAY830.GetData()
        ' PadLeft only widens, so the header is 80 characters only while district, year and site
        ' fit in 3, 4 and 4.
        msgSend = "00" & UserDiNo.PadLeft(3, "0"c) & UserYear.PadLeft(4, "0"c) & UserSite.PadLeft(4, "0"c) &
            Space(37) & strProgram & strData
    End Sub

    ''' <summary>
    ''' Combo boxes send their item tag; dates go as MMDDCCYY plus 2 filler; the SSN rows carry
    ''' the district of the row (the logon district for pay830ld or when none is chosen).
    ''' </summary>
    Private Function GetData() As String
        Dim sb As New System.Text.StringBuilder(4000)
        With sb
            .Append(Space(2))
            .Append(GetFixedLengthString(qtxtBxRpTitle.Text, 30, " "c, True))
            ' Each district entry reads code, then " - ", then a name, so its first two characters
            ' are the code, and "00 - All Districts" sends 00. This needs a selected item, which
            ' LoadDistrictDropdown sets.
            .Append(GetFixedLengthString(qcmbDistrict.SelectedItem.ToString().Substring(0, 2), 2, " "c, True))
            .Append(GetFixedLengthString(getMMDDCCYYStringFromDate(qdateDatePaidFrom.DateOnScreen), 8, " "c, True))
            .Append(Space(2))
            .Append(GetFixedLengthString(getMMDDCCYYStringFromDate(qdateDatePaidTo.DateOnScreen), 8, " "c, True))
            .Append(Space(2))
            ' The year is sent as typed, padded with spaces. The LostFocus handler has already
            ' turned two digits such as 75 into 1975.
            .Append(GetFixedLengthString(qtxtEffectiveYear.Text, 4, " "c, True))
            .Append(GetFixedLengthString(qtxtEffectiveQuarter.Text, 1, " "c, True))
            For Each cmb As TELTANORSystem.GUI.Controls.TELTANORComboBox In {qcmbBxTotalRules, qcmbInclTerminated, qcmbSSNMask,
                    qcmbRecordType, qcmbCancelledWarr, qcmbSummaryLevel, qcmbNewPage, qcmbPayLineDetail,
                    qcmbPositionSummary, qcmbDeductionDetail, qcmbAccountDetail}
                ' Each of the eleven options sends one character: the tag of the selected item, or
                ' a blank when nothing is selected.
                .Append(GetFixedLengthString(If(cmb.SelectedIndex < 0, "", cmb.ListItemTag(cmb.SelectedIndex).ToString()), 1, " "c, True))
            Next
            For Each txt As Control In {qtxtPayCode1, qtxtPayCode2, qtxtPayCode3, qtxtPayCode4, qtxtPayCode5}
                .Append(GetFixedLengthString(txt.Text, 2, " "c, True))
            Next
            For Each txt As Control In {qtxtPayLocation1, qtxtPayLocation2, qtxtPayLocation3, qtxtPayLocation4, qtxtPayLocation5}
                .Append(GetFixedLengthString(txt.Text, 4, " "c, True))
            Next
            .Append(GetFixedLengthString(qtxtLastNameFrom.Text.ToUpper, 20, " "c, True))
            .Append(GetFixedLengthString(qtxtLastNameTo.Text.ToUpper, 20, " "c, True))
            .Append(If(qchkAdditionalData.Checked, "Y", "N"))
            Dim ssnDist() As TELTANORSystem.GUI.Controls.TELTANORComboBox = {qcmbSSNDi1, qcmbSSNDi2, qcmbSSNDi3, qcmbSSNDi4, qcmbSSNDi5,
                qcmbSSNDi6, qcmbSSNDi7, qcmbSSNDi8, qcmbSSNDi9, qcmbSSNDi10}
            Dim ssn() As MaskedTextBox = {mskSSN1, mskSSN2, mskSSN3, mskSSN4, mskSSN5, mskSSN6, mskSSN7, mskSSN8, mskSSN9, mskSSN10}
            ' Each of the ten SSN rows takes 11 characters, district 2 then SSN 9. A row with a
            ' blank SSN gets two spaces in place of a district.
            For i As Integer = 0 To 9
                If Trim(ssn(i).Text) = "" Then
                    .Append(Space(2))
                ElseIf frmReport.selTree <> "pay830ld" AndAlso ssnDist(i).SelectedIndex > 0 Then
                    .Append(GetFixedLengthString(ssnDist(i).SelectedItem.ToString().Substring(0, 2), 2, " "c, True))
                Else
                    ' The logon district is zero-filled to two characters, so 5 becomes 05.
                    .Append(GetFixedLengthString(UserDiNo, 2, "0"c, False))
                End If
                .Append(GetFixedLengthString(ssn(i).Text, 9, " "c, True))
            Next
        End With
        Return sb.ToString()
    End Function

    ''' <summary>
    ''' The quarter is one digit, 1 to 4; anything else is refused and cleared.
    ''' </summary>
    Private Sub qtxtEffectiveQuarter_LostFocus(sender As Object, e As System.EventArgs) Handles qtxtEffectiveQuarter.LostFocus
        With qtxtEffectiveQuarter
            ' IsNumeric runs first and OrElse stops early, so CInt never sees text such as x. An
            ' empty box is allowed through.
            If Trim(.Text) <> "" AndAlso (Not IsNumeric(.Text) OrElse CInt(.Text) < 1 OrElse CInt(.Text) > 4) Then
                frmReport.DisplayMsg("Effective Quarter must be 1, 2, 3 or 4")
                .Text = ""
            End If
        End With
    End Sub

End Class
