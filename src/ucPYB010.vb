Imports System.Text
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines
Imports TELTANORSystem.GUI.Controls

''' <summary>
''' Payroll Batch Report panel (PYB100/PYB110), hosted by frmReport and opened from frmPYB010's
''' Report button: title, fiscal year, which batches (by status), a batch range and up to 96 sites
''' (a 16 x 6 grid, the layout the presets store as Site&lt;row&gt;&lt;column&gt;).
''' </summary>
Public Class ucPYB010

    Friend retrieve As String = ""

    Public Sub New()
        InitializeComponent()
        SetupSitesGrid(qgrdSites)
    End Sub

    ''' <summary>
    ''' Sixteen 4-character site columns by six rows; the presets address cells as Item(col, row).
    ''' </summary>
    Friend Shared Sub SetupSitesGrid(grid As DataGridView)
        For c As Integer = 0 To 15
            Dim col As New DataGridViewTextBoxColumn With {.Name = "Site" & c.ToString, .Width = 34, .MaxInputLength = 4}
            grid.Columns.Add(col)
        Next
        grid.Rows.Add(6)
    End Sub

    Private Sub ucPYB010_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        qtxtBxYr.Text = TELTANORClass.UserYear
        BindCombo(qcmbMode, "A", "All Batches", "O", "Open", "C", "Closed", "R", "Released", "P", "Processed")
    End Sub

    ''' <summary>
    ''' The 96 site cells in row order, 4 characters each (blank when empty).
    ''' </summary>
    Friend Shared Function GetSites(grid As DataGridView) As String
        Dim sb As New StringBuilder(384)
        For r As Integer = 0 To 5
            For c As Integer = 0 To 15
                Dim value As Object = grid.Item(c, r).Value
                sb.Append(GetFixedLengthString(If(value Is Nothing, "", value.ToString), 4, " "c, True))
            Next
        Next
        Return sb.ToString
    End Function

    ''' <summary>
    ''' Title 30, fiscal year 2, mode 1, batch from/to 4 each (zero-filled, blank when empty) and
    ''' the 96 sites of 4, read from frmReport.PYB010.
    ''' </summary>
    Private Function GetData() As String
        Dim sb As New StringBuilder(4000)
        With frmReport.PYB010
            sb.Append(GetFixedLengthString(.qtxtBxRepTitle3.Text, 30, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtBxYr.Text.Trim, 2, "0"c, False))
            sb.Append(GetFixedLengthString(.qcmbMode.SelectedValue.ToString, 1, " "c, True))
            sb.Append(GetBatch(.txtBatchFrom.Text))
            sb.Append(GetBatch(.txtBatchTo.Text))
            sb.Append(GetSites(.qgrdSites))
        End With
        Return sb.ToString
    End Function

    Friend Shared Function GetBatch(text As String) As String
        If Trim(text) = "" Then Return Space(4)
        Return GetFixedLengthString(text.Trim, 4, "0"c, False)
    End Function

    ''' <summary>
    ''' The job is the selected program (pyb100 or pyb110) with the "st" suffix.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)
        Dim strUserDiNo As String = TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        Dim strUserYear As String = TELTANORClass.UserYear.PadLeft(4, "0"c)
        Dim strUserSite As String = TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim strReportName As String = (frmReport.selTree & "st.!pjsch.!pact").PadRight(30)
        msgSend = "00" & strUserDiNo & strUserYear & strUserSite & Space(37) & strReportName & frmReport.PYB010.GetData
    End Sub

    Public Sub ClearField()
        ClearControls2(Me.Controls)
        qtxtBxYr.Text = TELTANORClass.UserYear
        ClearSites(qgrdSites)
    End Sub

    Friend Shared Sub ClearSites(grid As DataGridView)
        For Each row As DataGridViewRow In grid.Rows
            For Each cell As DataGridViewCell In row.Cells
                cell.Value = Nothing
            Next
        Next
    End Sub

    Private Sub NumericKeyPress(sender As Object, e As KeyPressEventArgs) Handles qtxtBxYr.KeyPress, txtBatchFrom.KeyPress, txtBatchTo.KeyPress
        If e.KeyChar <> ChrW(Keys.Back) AndAlso (e.KeyChar < "0"c OrElse e.KeyChar > "9"c) Then
            e.Handled = True
        End If
    End Sub

End Class
