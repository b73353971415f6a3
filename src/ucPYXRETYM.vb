Imports System.Text
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines

''' <summary>
''' Monthly Demographic Report panel (PYXRETYM), hosted by frmReport: the year and month to report.
''' </summary>
Public Class ucPYXRETYM

    Friend retrieve As String = ""

    Private Sub ucPYXRETYM_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' ClearField sets the same default, so the year box reads the same after a clear as it did
        ' after the first load.
        qtxtYear.Text = getFullYear(TELTANORClass.UserYear)
    End Sub

    ''' <summary>
    ''' Year 4 and month 2, both zero-filled, read from frmReport.PYXRETYM.
    ''' </summary>
    Private Function GetData() As String
        Dim sb As New StringBuilder(4000)
        With frmReport.PYXRETYM
            ' Text is trimmed before fitting, so stray spaces take up no width. A month typed as 3
            ' goes out as 03, which makes the data part six characters.
            sb.Append(GetFixedLengthString(.qtxtYear.Text.Trim, 4, "0"c, False))
            sb.Append(GetFixedLengthString(.qtxtmonth.Text.Trim, 2, "0"c, False))
        End With
        Return sb.ToString
    End Function

    Public Shared Sub Send(ByRef msgSend As String)
        Dim strUserDiNo As String = TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        Dim strUserYear As String = TELTANORClass.UserYear.PadLeft(4, "0"c)
        Dim strUserSite As String = TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim strReportName As String = "pyxretymst.!pjsch.!pact       "
        ' Send is shared, so it reads the panel hosted on frmReport, not an instance of its own.
        ' The header is 80 characters: "00", then district 3, year 4, site 4, 37 spaces and the
        ' 30-character program name.
        msgSend = "00" & strUserDiNo & strUserYear & strUserSite & Space(37) & strReportName & frmReport.PYXRETYM.GetData
    End Sub

    Public Sub ClearField()
        ClearControls2(Me.Controls)
        qtxtYear.Text = getFullYear(TELTANORClass.UserYear)
    End Sub

    Private Sub NumericKeyPress(sender As Object, e As KeyPressEventArgs) Handles qtxtYear.KeyPress, qtxtmonth.KeyPress
        If e.KeyChar <> ChrW(Keys.Back) AndAlso (e.KeyChar < "0"c OrElse e.KeyChar > "9"c) Then
            e.Handled = True
        End If
    End Sub

End Class
