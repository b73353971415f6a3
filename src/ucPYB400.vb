Imports System.Text
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines

''' <summary>
''' Update Payroll From Payroll Batching panel (PYB400), hosted by frmReport: title, fiscal year,
''' load option, the pay schedule (from the pay schedules the startup preloads for pyb400) and the
''' W-4 SDP option.
''' </summary>
Public Class ucPYB400

    Friend retrieve As String = ""

    Private Sub ucPYB400_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtFiscalYear.Text = TELTANORClass.UserYear
        BindCombo(qcmbLoadOption, "1", "Report Only", "2", "Report and Update")
        ' The startup adds a blank first row for pyb400, so "no schedule" can be selected.
        qcmbPaySchedule.DataSource = _PayScheduleDataTable
        qcmbPaySchedule.ValueMember = "KeyCol"
        qcmbPaySchedule.DisplayMember = "ComboDescription"
    End Sub

    ''' <summary>
    ''' Title 30, fiscal year 2 (zero-filled), load option 1, pay schedule 6 and the W-4 SDP flag
    ''' Y/N, read from frmReport.PYB400.
    ''' </summary>
    Private Function GetData() As String
        Dim sb As New StringBuilder(4000)
        With frmReport.PYB400
            sb.Append(GetFixedLengthString(.qtxtBxRpTitle.Text, 30, " "c, True))
            sb.Append(GetFixedLengthString(.txtFiscalYear.Text.Trim, 2, "0"c, False))
            sb.Append(GetFixedLengthString(.qcmbLoadOption.SelectedValue.ToString, 1, " "c, True))
            sb.Append(GetFixedLengthString(If(.qcmbPaySchedule.SelectedValue Is Nothing, "", .qcmbPaySchedule.SelectedValue.ToString), 6, " "c, True))
            sb.Append(If(.qchkUseW4.Checked, "Y", "N"))
        End With
        Return sb.ToString
    End Function

    Public Shared Sub Send(ByRef msgSend As String)
        Dim strUserDiNo As String = TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        Dim strUserYear As String = TELTANORClass.UserYear.PadLeft(4, "0"c)
        Dim strUserSite As String = TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim strReportName As String = "pyb400st.!pjsch.!pact         "
        msgSend = "00" & strUserDiNo & strUserYear & strUserSite & Space(37) & strReportName & frmReport.PYB400.GetData
    End Sub

    Public Sub ClearField()
        ClearControls2(Me.Controls)
        txtFiscalYear.Text = TELTANORClass.UserYear
    End Sub

    Private Sub txtFiscalYear_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtFiscalYear.KeyPress
        If e.KeyChar <> ChrW(Keys.Back) AndAlso (e.KeyChar < "0"c OrElse e.KeyChar > "9"c) Then
            e.Handled = True
        End If
    End Sub

End Class
