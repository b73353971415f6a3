Imports System.Text
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines
Imports TELTANORSystem.Databases.PERPAY

''' <summary>
''' Pay History / YTD Recon. Report panel (PAY835SD/PAY835LD), hosted by frmReport:
''' district, report title and calendar year. The logon-district variant locks the district.
''' </summary>
Public Class ucPAY835

    Friend retrieve As String = ""
    Private intDistDef As Integer

    Private Sub ucPAY835_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadAllowedDistricts(qcmbDistrict)
        If frmReport.selTree = "pay835ld" Then
            qcmbDistrict.Enabled = False
        End If
        ' Saved after LoadAllowedDistricts has filled the box, so ClearField can return to the
        ' same default district.
        intDistDef = qcmbDistrict.SelectedIndex
    End Sub

    ''' <summary>
    ''' District 2, title 30, calendar year 2 (zero-filled), read from frmReport.PAY835.
    ''' </summary>
    Private Function GetData() As String
        Dim sb As New StringBuilder(4000)
        With frmReport.PAY835
            ' The first two characters of the selected text are sent as the district. With no
            ' selection, SelectedItem is Nothing and this line throws.
            sb.Append(GetFixedLengthString(.qcmbDistrict.SelectedItem.ToString.Substring(0, 2), 2, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtBxRepTitle3.Text, 30, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtYear.Text.Trim, 2, "0"c, False))
        End With
        Return sb.ToString
    End Function

    ''' <summary>
    ''' Shared, so it reads the values through the frmReport.PAY835 instance, not through Me. The
    ''' header is "00", district 3, year 4, site 4, 37 spaces and a 30-character report name, then
    ''' GetData's fields.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim strUserDiNo As String = TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        Dim strUserYear As String = TELTANORClass.UserYear.PadLeft(4, "0"c)
        Dim strUserSite As String = TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim strReportName As String = "pay835st.!pjsch.!pact         "
        msgSend = "00" & strUserDiNo & strUserYear & strUserSite & Space(37) & strReportName & frmReport.PAY835.GetData
    End Sub

    Public Sub ClearField()
        ClearControls2(Me.Controls)
        ' Set after ClearControls2, so the district comes back to its load-time default.
        qcmbDistrict.SelectedIndex = intDistDef
    End Sub

    Private Sub qtxtYear_KeyPress(sender As Object, e As KeyPressEventArgs) Handles qtxtYear.KeyPress
        ' Only the digits and Backspace reach the box.
        If e.KeyChar <> ChrW(Keys.Back) AndAlso (e.KeyChar < "0"c OrElse e.KeyChar > "9"c) Then
            e.Handled = True
        End If
    End Sub

End Class
