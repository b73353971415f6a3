' Builds a fixed-width request string for a report screen. On load, the transaction-type combo
' gets three hard-coded choices and the site combo gets the shared pay-location table plus an "All
' Sites" row. GetData reads batch, site, type and title from the controls of frmReport.PTA210, and
' Send puts a header of user fields and a fixed batch name in front of that result.
Imports TELTANORSystem.TELTANORNetBase
Imports System.Text
Imports TELTANORSystem.GUI.Controls

Public Class ucPTA210

    Dim dtTransactionType As New DataTable("dtTransactionType")
    ''' <summary>
    ''' The site combo is bound to this view of the shared pay-location table, so rows added to that
    ''' table show up in the combo.
    ''' </summary>
    Dim dvLoc As New DataView(_PayLocationDataTable)

    Private Sub ucBM0220_Load(sender As Object, e As EventArgs) Handles Me.Load
        LoadHardCodedDropDowns()
    End Sub

    Private Sub LoadHardCodedDropDowns()
        With dtTransactionType
            .Columns.Clear()
            .Rows.Clear()
            .Columns.Add("Key", Type.GetType("System.String"))
            .Columns.Add("Description", Type.GetType("System.String"))
            Dim NewRow As DataRow = .NewRow
            NewRow("Key") = "T"
            NewRow("Description") = "Time Cards Only"
            .Rows.Add(NewRow)
            NewRow = .NewRow
            NewRow("Key") = "A"
            NewRow("Description") = "Attendance Only"
            .Rows.Add(NewRow)
            NewRow = .NewRow
            NewRow("Key") = "B"
            NewRow("Description") = "Both"
            .Rows.Add(NewRow)
        End With
        With qcmbTransactionType
            .DataSource = dtTransactionType
            .ValueMember = "Key"
            .DisplayMember = "Description"
            .SelectedValue = "T"
        End With
        'Location
        Dim rw As DataRow
        ' The "All Sites" row uses key "0", which GetData sends as four blanks rather than a site
        ' code.
        rw = _PayLocationDataTable.NewRow()
        rw("KeyCol") = "0"
        rw("Description") = "All Sites"
        rw("ComboBoxDescription") = "All Sites"
        _PayLocationDataTable.Rows.Add(rw)

        dvLoc.Sort = "KeyCol asc"
        With qcmbSite
            .DataSource = dvLoc
            .ValueMember = "KeyCol"
            .DisplayMember = "ComboBoxDescription"
            .SelectedValue = "0"
        End With

    End Sub

    Private Function GetData() As String
        Dim MsgReq As New StringBuilder(4000)
        With frmReport.PTA210
            ' The request body is 4 batch + 4 site + 1 type + 30 title, 39 characters in all.
            MsgReq.Append(GetFixedLengthString(.txtBatch.Text, 4, "0"c, False))
            If .qcmbSite.SelectedValue.ToString = "0" Then
                MsgReq.Append(Space(4))
            Else
                MsgReq.Append(GetFixedLengthString(.qcmbSite.SelectedValue.ToString, 4, " "c, False))
            End If
            ' Type keys are single letters (T, A or B), so no padding is needed.
            MsgReq.Append(.qcmbTransactionType.SelectedValue.ToString)
            MsgReq.Append(GetFixedLengthString(.qtxtBxTitle.Text, 30, " "c, True))

        End With

        Return MsgReq.ToString

    End Function
    Public Shared Sub Send(ByRef msgSend As String)
        Dim strFunc, strDINO, strYear, strSite, strBatch, strTitle As String
        strFunc = "00"
        strDINO = TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        strYear = TELTANORClass.UserYear.PadLeft(4, "0"c)
        strSite = TELTANORClass.UserSite.PadLeft(4, "0"c)
        strBatch = "pta210st.!pjsch.!pact         "
        strTitle = frmReport.PTA210.GetData
        ' PadLeft only pads and never trims, so longer user values widen the header and shift
        ' every later field.
        msgSend = strFunc + strDINO + strYear + strSite + Space(37) + strBatch + strTitle


    End Sub
    Public Sub ClearField()
        ClearControls2(Me.Controls)

        ' Sets the combos back to the defaults chosen at load.
        qcmbTransactionType.SelectedValue = "T"
        qcmbSite.SelectedValue = "0"
    End Sub

End Class
