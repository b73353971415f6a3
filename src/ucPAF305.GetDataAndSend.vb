Imports TELTANORSystem.TELTANORNetBase

Partial Public Class ucPAF305
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Same record as PAF300 (run type 1, effective date 8 + 2, update/report flags, 10 salary
    ''' schedules of 2, 10 bargaining units of 2, 10 job codes of 6, 10 pay schedules of 6, from and
    ''' to dates 8 + 2 each) under the PAF305 program, read from frmReport.PAF305.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        ' The file code is a fixed literal, trailing blanks included, so the header keeps the same
        ' width before the record data starts.
        Dim fileCode As String = "paf305st.!pjsch.!pact         "
        ' The header is "00", the district zero-padded to 3, the year to 4 and the site to 4, then
        ' 37 blanks, the file code and the record; district "7" becomes "007". Being Shared, it
        ' reads the record from the instance held in frmReport.PAF305, not from Me.
        msgSend = "00" & TELTANORClass.UserDiNo.PadLeft(3, "0"c) & TELTANORClass.UserYear.PadLeft(4, "0"c) &
            TELTANORClass.UserSite.PadLeft(4, "0"c) & Space(37) & fileCode & frmReport.PAF305.GetData()
    End Sub

    ''' <summary>
    ''' The receiver reads this record by position, so each Append must keep its width and its place
    ''' in the order.
    ''' </summary>
    Private Function GetData() As String
        Dim sSend As New Text.StringBuilder(4000)
        With sSend
            ' Only the first character of the selected run type's text is sent.
            .Append(CoreRoutines.GetFixedLengthString(qcmbRunType.SelectedItem.ToString.Substring(0, 1), 1, " "c, True))
            .Append(DateField(qdateEffectiveDate))
            .Append(If(qcbUpdatePositionRecords.Checked, "Y", "N"))
            .Append(If(qcbReport.Checked, "Y", "N"))
            For i As Integer = 1 To 10
                ' Controls.Find with True also searches nested containers, so the boxes are found
                ' by name at any depth. The (0) requires that a box with that name exists.
                Dim sal As String = Controls.Find("qtxtSalSched" & i.ToString, True)(0).Text
                ' A blank salary schedule goes as two blanks. Any other value is fitted to 2 with
                ' '0' as the fill character, unlike the bargaining unit, job code and pay schedule
                ' fields, which use blanks.
                .Append(If(sal.Trim = "", Space(2), CoreRoutines.GetFixedLengthString(sal, 2, "0"c, False)))
            Next
            For i As Integer = 1 To 10
                .Append(CoreRoutines.GetFixedLengthString(Controls.Find("qtxtBU" & i.ToString, True)(0).Text, 2, " "c, True))
            Next
            For i As Integer = 1 To 10
                .Append(CoreRoutines.GetFixedLengthString(Controls.Find("qtxtJobCode" & i.ToString, True)(0).Text, 6, " "c, True))
            Next
            For i As Integer = 1 To 10
                .Append(CoreRoutines.GetFixedLengthString(Controls.Find("qtxtPaySched" & i.ToString, True)(0).Text, 6, " "c, True))
            Next
            .Append(DateField(qdateFrom))
            .Append(DateField(qdateTo))
        End With
        Return sSend.ToString
    End Function

    ''' <summary>
    ''' MMDDCCYY and 2 filler; a cleared date is sent as 10 spaces.
    ''' </summary>
    Private Shared Function DateField(ByVal picker As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2) As String
        ' A date that isZeroDate reports as zero still takes its 10 characters, as blanks, so the
        ' fields after it stay in place.
        If isZeroDate(picker.DateOnScreen) Then Return Space(10)
        Return CoreRoutines.GetFixedLengthString(GetDate(picker.DateOnScreen), 8, " "c, True) & Space(2)
    End Function

    ''' <summary>
    ''' Index 0 (Global Salary Change) has no date range; the Long/Step Advance run needs it.
    ''' </summary>
    Private Sub qcmbRunType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qcmbRunType.SelectedIndexChanged
        ' Clearing both dates when the range is off makes DateField send them as blanks. Run type
        ' index 0 then never carries a leftover range.
        Dim rangeOn As Boolean = qcmbRunType.SelectedIndex <> 0
        qdateFrom.Enabled = rangeOn
        qdateFrom.Editable = rangeOn
        qdateTo.Enabled = rangeOn
        qdateTo.Editable = rangeOn
        If Not rangeOn Then
            qdateFrom.ClearDate()
            qdateTo.ClearDate()
        End If
    End Sub

    Public Sub ClearField()
        qdateEffectiveDate.ClearDate()
        qdateFrom.ClearDate()
        qdateTo.ClearDate()
        ' SelectedIndexChanged fires only if the index actually changes, so the dates are also
        ' cleared directly on the lines above.
        qcmbRunType.SelectedIndex = 0
        qcbUpdatePositionRecords.Checked = False
        ' Report is the one check box that starts on.
        qcbReport.Checked = True
        For Each prefix As String In {"qtxtSalSched", "qtxtBU", "qtxtJobCode", "qtxtPaySched"}
            For i As Integer = 1 To 10
                Controls.Find(prefix & i.ToString, True)(0).Text = ""
            Next
        Next
    End Sub

End Class
