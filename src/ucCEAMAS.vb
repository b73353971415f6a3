' Collects report criteria and turns them into one fixed-width request string: a blank/Admin/Time
' Keeper choice, a Yes/No update flag and a from/to position range. Load fills both combo boxes
' from in-memory tables, and ClearField restores the same defaults. The shared Send builds a
' header from the current user's district, year and site, then appends the text GetData reads.
' Both Send and GetData read the control held by frmReport's default instance rather than Me, so
' the values come from whatever that form shows.
Imports System.Text
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.GUI.Controls
Imports System.Data
Imports System.Data.SqlClient

Public Class ucCEAMAS

    Private _dtDistrict As New DataTable()
    Private holdLDistrictName As String

    Private Sub ucCEAMAS_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        LoadDropdown()

    End Sub

    Private Sub LoadDropdown()

        Try
            ' The table is built in code, so the defaults set below (" " here, "N" for the update
            ' box) only work because matching Code rows exist.
            Dim tblComboTimeOrAdmin As New DataTable("TimeOrAdminCombo")

            Try

                tblComboTimeOrAdmin.Clear()
                tblComboTimeOrAdmin.Columns.Add("Code", Type.GetType("System.String"))
                tblComboTimeOrAdmin.Columns.Add("Display", Type.GetType("System.String"))

                Dim rowTimeOrAdmin As DataRow = tblComboTimeOrAdmin.NewRow()

                ' A blank first row gives no choice by default, and its one-space code keeps the
                ' field one character wide.
                rowTimeOrAdmin("Code") = " "
                rowTimeOrAdmin("Display") = " "
                tblComboTimeOrAdmin.Rows.Add(rowTimeOrAdmin)

                rowTimeOrAdmin = tblComboTimeOrAdmin.NewRow()
                rowTimeOrAdmin("Code") = "A"
                rowTimeOrAdmin("Display") = "Admin"
                tblComboTimeOrAdmin.Rows.Add(rowTimeOrAdmin)

                rowTimeOrAdmin = tblComboTimeOrAdmin.NewRow()
                rowTimeOrAdmin("Code") = "T"
                rowTimeOrAdmin("Display") = "Time Keeper"
                tblComboTimeOrAdmin.Rows.Add(rowTimeOrAdmin)
            Catch ex As Exception
            End Try

            Me.cboTimeOrAdmin.DataSource = tblComboTimeOrAdmin
            Me.cboTimeOrAdmin.DisplayMember = "Display"
            Me.cboTimeOrAdmin.ValueMember = "Code"
            Me.cboTimeOrAdmin.SelectedValue = " "
            '    ' end of combo box for cboTimeOrAdmin


        Catch ex As Exception
        End Try

        Try
            Dim tblComboUpdate As New DataTable("UpdateRecs")

            Try

                tblComboUpdate.Clear()
                tblComboUpdate.Columns.Add("Code", Type.GetType("System.String"))
                tblComboUpdate.Columns.Add("Display", Type.GetType("System.String"))

                Dim rowUpdate As DataRow = tblComboUpdate.NewRow()
                rowUpdate("Code") = "Y"
                rowUpdate("Display") = "Yes"
                tblComboUpdate.Rows.Add(rowUpdate)

                rowUpdate = tblComboUpdate.NewRow()
                rowUpdate("Code") = "N"
                rowUpdate("Display") = "No"
                tblComboUpdate.Rows.Add(rowUpdate)
            Catch ex As Exception
            End Try

            Me.cboUpdate.DataSource = tblComboUpdate
            Me.cboUpdate.DisplayMember = "Display"
            Me.cboUpdate.ValueMember = "Code"
            Me.cboUpdate.SelectedValue = "N"
            '    ' end of combo box for cboUpdate 

        Catch ex As Exception
        End Try
    End Sub

    Private Function GetData() As String

        Dim sb As New StringBuilder(4000)
        With My.Forms.frmReport.CEAMAS

            ' PadRight only widens. A from position of "12" becomes "12" plus four spaces, but a
            ' value longer than its width is kept whole and shifts every later field.
            sb.Append(.cboTimeOrAdmin.SelectedValue.ToString.PadRight(1, " "c))
            sb.Append(.cboUpdate.SelectedValue.ToString.PadRight(1, " "c))
            sb.Append(.txtFromPosition.Text.ToString.PadRight(6, " "c))
            sb.Append(.txtToPosition.Text.ToString.PadRight(6, " "c))
        End With

        Return sb.ToString

    End Function

    Public Shared Sub Send(ByRef msgSend As String)

        Dim di As String = "00"
        ' PadLeft zero-fills without truncating, so a district number of "7" becomes "007".
        Dim theDistrictID As String = TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        Dim theYEAR As String = TELTANORClass.UserYear.PadLeft(4, "0"c)
        Dim theSITE As String = TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim prefix As String = "ceamasst.!pjsch.!pact         "

        Dim theMessage As String = My.Forms.frmReport.CEAMAS.GetData()

        ' The field order here is the message layout, with the 37 spaces as fixed filler between
        ' the site and the prefix.
        msgSend = di & theDistrictID & theYEAR & theSITE & Space(37) & prefix & theMessage

    End Sub

    Public Sub ClearField()
        Try
            ' These match the defaults set in LoadDropdown, so a cleared control looks like a
            ' freshly loaded one.
            Me.cboTimeOrAdmin.SelectedValue = " "
            Me.cboUpdate.SelectedValue = "N"
            Me.txtFromPosition.Text = ""
            Me.txtToPosition.Text = ""
        Catch ex As Exception

        End Try
    End Sub

End Class
