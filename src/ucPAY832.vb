Imports System.Text
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines
Imports TELTANORSystem.Databases.PERPAY

''' <summary>
''' Pay History by Payroll Report panel (PAY832SD/PAY832LD), hosted by frmReport, laid out like
''' PAY833: district, title, paid-date range, effective year/quarter range, pay codes and the
''' summary type. The logon-district variant locks the district.
''' </summary>
Public Class ucPAY832

    Friend retrieve As String = ""
    Private intDistDef As Integer

    Private Sub ucPAY832_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadAllowedDistricts(qcmbDistrict)
        If frmReport.selTree = "pay832ld" Then
            qcmbDistrict.Enabled = False
        End If
        qdateDatePaidFrom.ClearDate()
        qdateDatePaidTo.ClearDate()
        LoadSummaryTypes()
        intDistDef = qcmbDistrict.SelectedIndex
    End Sub

    ''' <summary>
    ''' Summary types 1 to 10 (the preset's SmType range), bound by Key so the preset can store
    ''' SelectedValue. 1 is the default.
    ''' </summary>
    Private Sub LoadSummaryTypes()
        BindCombo(qcmbSummaryType, "1", "1", "2", "2", "3", "3", "4", "4", "5", "5", "6", "6", "7", "7", "8", "8", "9", "9", "10", "10")
    End Sub

    ''' <summary>
    ''' Title 30, district 2, paid from/to MMDDCCYY 8+8, effective year/quarter from 4+1 and to
    ''' 4+1, ten pay codes of 2, summary type 2 (zero-filled), read from frmReport.PAY832.
    ''' </summary>
    Private Function GetData() As String
        Dim sb As New StringBuilder(4000)
        With frmReport.PAY832
            sb.Append(GetFixedLengthString(.qtxtBxRpTitle.Text, 30, " "c, True))
            sb.Append(GetFixedLengthString(.qcmbDistrict.SelectedItem.ToString.Substring(0, 2), 2, " "c, True))
            sb.Append(GetFixedLengthString(getMMDDCCYYStringFromDate(.qdateDatePaidFrom.DateOnScreen), 8, " "c, True))
            sb.Append(GetFixedLengthString(getMMDDCCYYStringFromDate(.qdateDatePaidTo.DateOnScreen), 8, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtEffectiveYearFrom.Text, 4, "0"c, False))
            sb.Append(GetFixedLengthString(.qtxtEffectiveQuarterFrom.Text, 1, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtEffectiveYearTo.Text, 4, "0"c, False))
            sb.Append(GetFixedLengthString(.qtxtEffectiveQuarterTo.Text, 1, " "c, True))
            Dim payCodes() As String = .UcMFPayCode1.GetValues(True)
            For i As Integer = 0 To 9
                sb.Append(GetFixedLengthString(If(i < payCodes.Length AndAlso payCodes(i) IsNot Nothing, payCodes(i), ""), 2, " "c, True))
            Next
            sb.Append(GetFixedLengthString(.qcmbSummaryType.SelectedValue.ToString, 2, "0"c, False))
        End With
        Return sb.ToString
    End Function

    Public Shared Sub Send(ByRef msgSend As String)
        Dim strUserDiNo As String = TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        Dim strUserYear As String = TELTANORClass.UserYear.PadLeft(4, "0"c)
        Dim strUserSite As String = TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim strReportName As String = "pay832st.!pjsch.!pact         "
        msgSend = "00" & strUserDiNo & strUserYear & strUserSite & Space(37) & strReportName & frmReport.PAY832.GetData
    End Sub

    Public Sub ClearField()
        ClearControls2(Me.Controls)
        qcmbDistrict.SelectedIndex = intDistDef
        qcmbSummaryType.SelectedValue = "1"
    End Sub

    Private Sub NumericKeyPress(sender As Object, e As KeyPressEventArgs) Handles qtxtEffectiveYearFrom.KeyPress, qtxtEffectiveYearTo.KeyPress, qtxtEffectiveQuarterFrom.KeyPress, qtxtEffectiveQuarterTo.KeyPress
        If e.KeyChar <> ChrW(Keys.Back) AndAlso (e.KeyChar < "0"c OrElse e.KeyChar > "9"c) Then
            e.Handled = True
        End If
    End Sub

End Class
