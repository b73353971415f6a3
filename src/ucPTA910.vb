Imports System.Text
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines

''' <summary>
''' Purge Unused Time and Attendance Forms panel (PTA910), hosted by frmReport: the batch range to
''' purge, numbered like PTA400's batch.
''' </summary>
Public Class ucPTA910

    Friend retrieve As String = ""

    ''' <summary>
    ''' Batch from and to, 4 each, zero-filled, read from frmReport.PTA910.
    ''' </summary>
    Private Function GetData() As String
        Dim sb As New StringBuilder(4000)
        With frmReport.PTA910
            sb.Append(GetFixedLengthString(.qtxtFrom.Text.Trim, 4, "0"c, False))
            sb.Append(GetFixedLengthString(.qtxtTo.Text.Trim, 4, "0"c, False))
        End With
        Return sb.ToString
    End Function

    Public Shared Sub Send(ByRef msgSend As String)
        Dim strUserDiNo As String = TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        Dim strUserYear As String = TELTANORClass.UserYear.PadLeft(4, "0"c)
        Dim strUserSite As String = TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim strReportName As String = "pta910st.!pjsch.!pact         "
        msgSend = "00" & strUserDiNo & strUserYear & strUserSite & Space(37) & strReportName & frmReport.PTA910.GetData
    End Sub

    Public Sub ClearField()
        ClearControls2(Me.Controls)
    End Sub

    Private Sub NumericKeyPress(sender As Object, e As KeyPressEventArgs) Handles qtxtFrom.KeyPress, qtxtTo.KeyPress
        If e.KeyChar <> ChrW(Keys.Back) AndAlso (e.KeyChar < "0"c OrElse e.KeyChar > "9"c) Then
            e.Handled = True
        End If
    End Sub

End Class
