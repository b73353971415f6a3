Imports System.Text
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines
Imports TELTANORSystem.GUI.Controls

''' <summary>
''' Mass Calculate Pay Position panel (PAY910), hosted by frmReport: title, year, sort, report or
''' update, include-terminated, and the salary schedules and bonus codes to recalculate.
''' </summary>
Public Class ucPAY910

    Friend retrieve As String = ""

    Private Sub ucPAY910_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Starts on the logon year. ClearField sets it back after clearing.
        qtxtYear.Text = TELTANORClass.UserYear
        ' GetData sends SelectedValue cut to one character, so both combos use the one-digit codes
        ' "1" and "2".
        BindCombo(qcmbSortOption, "1", "Employee Name", "2", "Salary Schedule")
        BindCombo(qcmbReportUpdate, "1", "Report Only", "2", "Report and Update")
    End Sub

    ''' <summary>
    ''' Year 2 (zero-filled), title 30, sort 1, report/update 1, include terminated Y/N, ten
    ''' salary schedules of 2 and ten bonus codes of 2, read from frmReport.PAY910.
    ''' </summary>
    Private Function GetData() As String
        Dim sb As New StringBuilder(4000)
        With frmReport.PAY910
            sb.Append(GetFixedLengthString(.qtxtYear.Text.Trim, 2, "0"c, False))
            sb.Append(GetFixedLengthString(.qtxtBxRpTitle.Text, 30, " "c, True))
            sb.Append(GetFixedLengthString(.qcmbSortOption.SelectedValue.ToString, 1, " "c, True))
            sb.Append(GetFixedLengthString(.qcmbReportUpdate.SelectedValue.ToString, 1, " "c, True))
            ' The checkbox becomes a single "Y" or "N" character.
            sb.Append(If(.qchkIncludeTerm.Checked, "Y", "N"))
            ' Salary schedules, then bonus codes, pass through one loop. Each group fills exactly
            ' ten two-character slots, 40 characters in all. A missing or Nothing entry becomes a
            ' blank slot, and values past the tenth are dropped.
            For Each codes() As String In New String()() {.UcMFSalarySchedule1.GetValues(True), .UcMFBonusCode1.GetValues(True)}
                For i As Integer = 0 To 9
                    sb.Append(GetFixedLengthString(If(i < codes.Length AndAlso codes(i) IsNot Nothing, codes(i), ""), 2, " "c, True))
                Next
            Next
        End With
        Return sb.ToString
    End Function

    ''' <summary>
    ''' The header holds "00", district 3, year 4, site 4, 37 spaces and a 30-character report name,
    ''' followed by the values that GetData reads from frmReport.PAY910.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim strUserDiNo As String = TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        Dim strUserYear As String = TELTANORClass.UserYear.PadLeft(4, "0"c)
        Dim strUserSite As String = TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim strReportName As String = "pay910st.!pjsch.!pact         "
        msgSend = "00" & strUserDiNo & strUserYear & strUserSite & Space(37) & strReportName & frmReport.PAY910.GetData
    End Sub

    Public Sub ClearField()
        ClearControls2(Me.Controls)
        ' ClearControls2 empties the year, so the logon year is put back.
        qtxtYear.Text = TELTANORClass.UserYear
    End Sub

    Private Sub qtxtYear_KeyPress(sender As Object, e As KeyPressEventArgs) Handles qtxtYear.KeyPress
        ' Keeps everything but the digits and Backspace out of the year box.
        If e.KeyChar <> ChrW(Keys.Back) AndAlso (e.KeyChar < "0"c OrElse e.KeyChar > "9"c) Then
            e.Handled = True
        End If
    End Sub

End Class
