Imports System.Text
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines

''' <summary>
''' Update Payroll Batching Definition File panel (PYB005), hosted by frmReport: report title and
''' fiscal year.
''' </summary>
Public Class ucPYB000

    Friend retrieve As String = ""

    Private Sub ucPYB000_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        qtxtBxYr.Text = TELTANORClass.UserYear
    End Sub

    ''' <summary>
    ''' Title 30 and fiscal year 2 (zero-filled), read from frmReport.PYB000.
    ''' </summary>
    Private Function GetData() As String
        Dim sb As New StringBuilder(4000)
        With frmReport.PYB000
            ' The title is not trimmed, so leading spaces count toward its 30 characters, while
            ' the year is trimmed before zero-filling.
            sb.Append(GetFixedLengthString(.qtxtBxRepTitle3.Text, 30, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtBxYr.Text.Trim, 2, "0"c, False))
        End With
        Return sb.ToString
    End Function

    Public Shared Sub Send(ByRef msgSend As String)
        Dim strUserDiNo As String = TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        Dim strUserYear As String = TELTANORClass.UserYear.PadLeft(4, "0"c)
        Dim strUserSite As String = TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim strReportName As String = "pyb005st.!pjsch.!pact         "
        ' The message is "00", district 3, year 4, site 4, 37 spaces, the 30-character job name
        ' and GetData's 32 characters, 112 in all; PadLeft never shortens, so a longer user value
        ' shifts every later field.
        msgSend = "00" & strUserDiNo & strUserYear & strUserSite & Space(37) & strReportName & frmReport.PYB000.GetData
    End Sub

    Public Sub ClearField()
        ClearControls2(Me.Controls)
        ' ClearControls2 also blanks the year, so the Load default is put back.
        qtxtBxYr.Text = TELTANORClass.UserYear
    End Sub

    Private Sub qtxtBxYr_KeyPress(sender As Object, e As KeyPressEventArgs) Handles qtxtBxYr.KeyPress
        ' Only digits and Backspace get through; any other key press is dropped.
        If e.KeyChar <> ChrW(Keys.Back) AndAlso (e.KeyChar < "0"c OrElse e.KeyChar > "9"c) Then
            e.Handled = True
        End If
    End Sub

End Class
