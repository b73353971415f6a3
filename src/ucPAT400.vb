' Provides a report-parameter panel with a sort combo of two hard-coded choices, and builds the
' request string for the PAT400 report. On load, the sort table is filled and bound to the combo.
' Send reads the title and sort key from the frmReport.PAT400 instance, fixes their widths, and
' puts a header of user number, year, site, filler and path in front of them. ClearField returns
' both inputs to the state the load sets.
Imports TELTANORSystem.GUI.Controls
Imports System.ComponentModel
Imports System.Text
Imports TELTANORSystem.TELTANORNetBase

Public Class ucPAT400
    Private _dsDropDownLists As New DataSet("DropDownList")
    ''' <summary>
    ''' The sort choices are held in this table, and the combo is bound to it, so the Key column
    ''' becomes the combo's SelectedValue.
    ''' </summary>
    Private _dtSort As DataTable = _dsDropDownLists.Tables.Add("Totals")

    Private Sub ucBM0210_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadHardCodedDropDowns()
    End Sub

    Private Sub LoadHardCodedDropDowns()
        With _dtSort
            .Clear()
            .Columns.Add("Key", Type.GetType("System.String"))
            .Columns.Add("Description", Type.GetType("System.String"))


            Dim dr As DataRow
            dr = .NewRow()
            ' Each key is a one-character string, which fits the one-character sort field written
            ' by GetData.
            dr("Key") = "1"
            dr("Description") = "Assignment Code"
            .Rows.Add(dr)
            dr = .NewRow()
            dr("Key") = "2"
            dr("Description") = "Credential/Subject Code"
            .Rows.Add(dr)
        End With

        With qcmbSort
            Call .Clear()
            .DataSource = _dtSort
            .ValueMember = "Key"
            .DisplayMember = "Description"
            ' A failure here only leaves the combo with no selection; the load still completes.
            Try
                .SelectedIndex = 0
            Catch ex As Exception

            End Try
        End With
    End Sub

    Public Shared Sub Send(ByRef msgSend As String)
        Dim packetCode As String = "00"
        ' PadLeft only adds zeros and never cuts, so UserDiNo "7" becomes "007", while "1234"
        ' stays four characters and widens the header.
        Dim userDINo As String = TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        Dim userYear As String = TELTANORClass.UserYear.PadLeft(4, "0"c)
        Dim userSite As String = TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim synPath As String = "pat400st.!pjsch.!pact         "
        Dim Filler As String
        Dim Data As String
        Filler = ""
        For Count As Integer = 1 To 37
            Filler = Filler + " "
        Next
        ' Send is Shared, so it reads the form's PAT400 instance instead of Me, and it returns the
        ' message through the ByRef argument.
        Data = frmReport.PAT400.GetData()
        msgSend = packetCode + userDINo + userYear + userSite + Filler + synPath + Data
    End Sub

    Private Function GetData() As String
        Dim dataStr As New StringBuilder(4000)
        dataStr.Append(GetFixedLengthString(frmReport.PAT400.qtxtBxRepTitle.Text.ToString, 30, Chr(32), True))
        ' SelectedValue is the bound Key, "1" or "2". It follows the 30-character title in a
        ' one-character slot.
        dataStr.Append(GetFixedLengthString(frmReport.PAT400.qcmbSort.SelectedValue.ToString, 1, Chr(32), True))
        Return dataStr.ToString
    End Function

    Public Sub ClearField()
        qtxtBxRepTitle.Clear()
        ' "1" is the first row's key, so this restores the load's initial selection.
        qcmbSort.SelectedValue = "1"
    End Sub

End Class
