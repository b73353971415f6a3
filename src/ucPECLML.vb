' Builds the selection screen for one report and turns its entries into a fixed-layout request
' string. On load the pay-code list is filled. Send then joins a header made from the user's
' district, year and site with a report program id and the key that GetData reads from this
' screen's fields. GetData and Send read the shared frmReport.PECLML instance, not Me, so that
' instance must hold the user's entries.
Imports System
Imports System.Text
Imports System.Data.SqlClient
Imports TELTANORSystem.BusinessComponents
Imports TELTANORSystem.Utility
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.DataTools

Public Class ucPECLML
    Dim _dtDistrict As New DataTable
    Dim holdLDistrictName As String

    Private Sub ucPECLML_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Set Icon
        qbtnControlGroup.Image = CType(TELTANORGlobal.GetTELTANORIcon("icoCHARTOFACCOUNTS16").ToBitmap, Image)

        LoadDropdown()
    End Sub

    ''' <summary>
    ''' Fills the pay-code combo from a table built in memory, and any error is swallowed without
    ''' notice.
    ''' </summary>
    Private Sub LoadDropdown()
        Try
            Dim dtc As New DataTable("IDTypeCombo")

            Try

                dtc.Clear()
                'Create IDType combobox
                dtc.Columns.Add("Code", Type.GetType("System.String"))
                dtc.Columns.Add("Display", Type.GetType("System.String"))

                Dim dr As DataRow = dtc.NewRow
                ' The code for "All" is two spaces, so the key keeps its two-character pay-code
                ' width when no filter is chosen.
                dr("Code") = "  "
                dr("Display") = "All"
                dtc.Rows.Add(dr)

                dr = dtc.NewRow
                dr("Code") = "02"
                dr("Display") = "Monthly"
                dtc.Rows.Add(dr)

                dr = dtc.NewRow
                dr("Code") = "03"
                dr("Display") = "Hourly/Monthly"
                dtc.Rows.Add(dr)


            Catch ex As Exception
            End Try

            'IDTypes combo
            cboPayCode.DataSource = dtc
            cboPayCode.DisplayMember = "Display"
            cboPayCode.ValueMember = "Code"
            cboPayCode.SelectedValue = "  "

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' For example, fiscal year "5", control group "AB" and pay code "02" give "05AB    02".
    ''' PadLeft and PadRight never truncate, so longer input makes a longer key.
    ''' </summary>
    Private Function GetData() As String
        Dim key As New StringBuilder(4000)

        With frmReport.PECLML

            key.Append(.txtFY.Text.ToString.PadLeft(2, CType("0", Char)))
            key.Append(.qtxtControlGroup.Text.ToString.PadRight(6, CType(" ", Char)))
            key.Append(.cboPayCode.SelectedValue.ToString.PadRight(2, CType(" ", Char)))

        End With

        Return key.ToString
    End Function

    Public Shared Sub Send(ByRef msgSend As String)
        Dim opCode = "00"

        Dim userDistrict As String = TELTANORClass.UserDiNo.PadLeft(3, "0")
        Dim paddedYear As String = TELTANORClass.UserYear.PadLeft(4, "0")
        Dim paddedSite As String = TELTANORClass.UserSite.PadLeft(4, "0")

        'Report specific
        Dim programId = "peclmlst.!pjsch.!pact         "

        Dim key As String = frmReport.PECLML.GetData

        ' The header is 2+3+4+4 characters, then 37 spaces, then the program id and the key.
        msgSend = opCode & userDistrict & paddedYear & paddedSite & Space(37) & programId & key

    End Sub

    Public Sub ClearField()
        Try

            cboPayCode.SelectedValue = "  "

            'Clear Textboxes
            For Each _ctrl As Control In Me.Controls
                ' Is matches the exact type only, so subclasses and boxes nested inside child
                ' containers are not cleared.
                If _ctrl.GetType Is GetType(TELTANORSystem.GUI.Controls.TELTANORTextBox) Then
                    DirectCast(_ctrl, TELTANORSystem.GUI.Controls.TELTANORTextBox).Text = ""
                End If
            Next
        Catch ex As Exception

        End Try
    End Sub

    Private Sub qbtnControlGroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbtnControlGroup.Click
        ' Substring throws if selTree is shorter than six characters.
        Dim mfSelect As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), "control group", "")
        mfSelect._frmReport = frmReport
        mfSelect.Show()
    End Sub
End Class
