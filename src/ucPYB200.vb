Imports System.Text
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines

''' <summary>
''' Payroll batching Transaction Report panel (PYB200), hosted by frmReport: PYB010's fields plus a
''' sort, a transaction date range, up to ten transaction codes (qtxtCode1-10, found by name by the
''' presets) and which transactions to list.
''' </summary>
Public Class ucPYB200

    Friend retrieve As String = ""

    Public Sub New()
        InitializeComponent()
        ucPYB010.SetupSitesGrid(qgrdSites)
    End Sub

    Private Sub ucPYB200_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        qtxtBxYr.Text = TELTANORClass.UserYear
        qdateTransactionFrom.ClearDate()
        qdateTransactionTo.ClearDate()
        BindCombo(qcmbSort, "1", "Batch / Site", "2", "Site / Batch", "3", "Employee Name")
        BindCombo(qcmbOption, "A", "All Transactions", "U", "Unprocessed Only", "P", "Processed Only")
    End Sub

    ''' <summary>
    ''' Title 30, fiscal year 2, sort 1, batch from/to 4 each, transaction dates from/to MMDDCCYY
    ''' 8 each (blank when not set), ten codes of 2, option 1 and the 96 sites of 4, read from
    ''' frmReport.PYB200.
    ''' </summary>
    Private Function GetData() As String
        Dim sb As New StringBuilder(4000)
        With frmReport.PYB200
            sb.Append(GetFixedLengthString(.qtxtBxRepTitle3.Text, 30, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtBxYr.Text.Trim, 2, "0"c, False))
            sb.Append(GetFixedLengthString(.qcmbSort.SelectedValue.ToString, 1, " "c, True))
            sb.Append(ucPYB010.GetBatch(.txtBatchFrom.Text))
            sb.Append(ucPYB010.GetBatch(.txtBatchTo.Text))
            For Each dtp As TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2 In New TELTANORSystem.GUI.Controls.TELTANORDateTimePicker2() {.qdateTransactionFrom, .qdateTransactionTo}
                sb.Append(If(isZeroDate(dtp.DateOnScreen), Space(8), getMMDDCCYYStringFromDate(dtp.DateOnScreen)))
            Next
            For i As Integer = 1 To 10
                sb.Append(GetFixedLengthString(.Controls("qtxtCode" & i.ToString).Text, 2, " "c, True))
            Next
            sb.Append(GetFixedLengthString(.qcmbOption.SelectedValue.ToString, 1, " "c, True))
            sb.Append(ucPYB010.GetSites(.qgrdSites))
        End With
        Return sb.ToString
    End Function

    Public Shared Sub Send(ByRef msgSend As String)
        Dim strUserDiNo As String = TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        Dim strUserYear As String = TELTANORClass.UserYear.PadLeft(4, "0"c)
        Dim strUserSite As String = TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim strReportName As String = "pyb200st.!pjsch.!pact         "
        msgSend = "00" & strUserDiNo & strUserYear & strUserSite & Space(37) & strReportName & frmReport.PYB200.GetData
    End Sub

    Public Sub ClearField()
        ClearControls2(Me.Controls)
        qtxtBxYr.Text = TELTANORClass.UserYear
        ucPYB010.ClearSites(qgrdSites)
    End Sub

    Private Sub NumericKeyPress(sender As Object, e As KeyPressEventArgs) Handles qtxtBxYr.KeyPress, txtBatchFrom.KeyPress, txtBatchTo.KeyPress
        If e.KeyChar <> ChrW(Keys.Back) AndAlso (e.KeyChar < "0"c OrElse e.KeyChar > "9"c) Then
            e.Handled = True
        End If
    End Sub

End Class
