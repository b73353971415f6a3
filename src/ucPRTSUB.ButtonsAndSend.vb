' Handles account lookup from the grid, fills the sign and pay-line drop-downs, opens master-file
' lookup forms, and builds the outbound request string. A click in the first grid column starts
' the account lookup. The returned account is posted back through BeginInvoke, reformatted by
' internalAcctControl (first set up from the current district's account layout), and written into
' the grid's current row. LoadHardCodedDropDowns builds in-memory tables whose pay-line options
' depend on the user's security string, the server data type and the selected report tree. The
' shared Send method joins fixed-width header fields with the PRTSUB control's data.
Partial Public Class ucPRTSUB
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Only a click whose ColIndex equals the first column's index starts the lookup. Any exception
    ''' is shown in a message box instead of propagating out of the event.
    ''' </summary>
    Private Sub grdMain_MouseClick(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles grdMain.MouseClick
        Try
            'If necessary, display account maintenance for account column
            If grdMain.ColIndex = Me.grdMain.Columns(0).Index Then
                LaunchAccountLookup()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' BeginInvoke queues UpdateClipText on this control's thread instead of running it inline.
    ''' DoEvents then pumps pending messages, so the queued update may run before this method
    ''' returns.
    ''' </summary>
    Private Sub UpdateAccountClass(ByVal clipText As String)
        Me.BeginInvoke(New UpdateAcctClassClipText(AddressOf UpdateClipText), clipText)
        Application.DoEvents()
    End Sub

    Private Sub UpdateClipText(ByVal clipText As String)
        ' The shared account control is reconfigured for CurrentDistRecord before the account is
        ' assigned, so FormattedText uses that district's lengths and delimiters. The clipText
        ' argument is not read; the account comes from GLLookupWrapper.AccountReturned.
        SetUpAccountDataEntry(internalAcctControl, CurrentDistRecord)
        internalAcctControl.ClipText = TELTANORSystem.TELTANORNetBase.GLLookupWrapper.AccountReturned
        'Must update account to display with delimiters and right justified
        Me.grdMain.SetCellValue(1, Me.grdMain.GetCurrentRow(), Me.internalAcctControl.FormattedText)
    End Sub

    ''' <summary>
    ''' Copies the district's account layout into the account control and then calls Setup. Because
    ''' of On Error Resume Next, any failing assignment is skipped silently and the remaining steps
    ''' still run.
    ''' </summary>
    Friend Sub SetUpAccountDataEntry(ByRef actin As TELTANORSystem.GUI.Controls.TELTANORAccountClass, ByVal Districtin As TELTANORSystem.Databases.GLDSYS.DISTRICT)
        On Error Resume Next
        actin.FldCount = Districtin.AcNoFields
        For i As Integer = 0 To Districtin.AcNoFields - 1
            actin.FldLen(i) = Districtin.AcFieldLen(i)
            actin.FldDelimiter(i) = Districtin.AcFieldDelim(i)
            ' A field counts as numeric only when its type code is exactly "N"; every other code
            ' makes it non-numeric.
            actin.FldNumeric(i) = IIf(Districtin.AcFieldType(i) = "N", True, False)
        Next
        actin.AcctTitle = Districtin.AcctTitle
        actin.AllowLookUp = False
        ' Each number is zero-padded to at least two digits; larger values keep all their digits.
        ' For example, district 5 and year 2024 give "AccountEntryList052024".
        actin.DataName = "AccountEntryList" & _
                    String.Format("{0:00}", CInt(Districtin.No)) & _
                    String.Format("{0:00}", CInt(TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear))
        ' Setup runs last so it sees every property assigned above.
        actin.Setup()
    End Sub

    Private Sub LoadHardCodedDropDowns()
        'Added 7/11/07
        With _dtSigns1
            ' Builds a two-row table, "+" then "-", in which Key and Description hold the same
            ' text.
            .Clear()
            .Columns.Add("Key", System.Type.GetType("System.String"))
            .Columns.Add("Description", System.Type.GetType("System.String"))
            Dim row As DataRow = .NewRow
            row("Key") = "+"
            row("Description") = "+"
            .Rows.Add(row)

            row = .NewRow
            row("Key") = "-"
            row("Description") = "-"
            .Rows.Add(row)
        End With
        ' Copy gives the second sign combo its own table with the same rows, so the two combos are
        ' not bound to one DataTable instance.
        _dtSigns2 = _dtSigns1.Copy()
        With qcmbRetroSign1
            .Clear()
            .DataSource = _dtSigns1
            .ValueMember = "Key"
            .DisplayMember = "Description"
            ' Defaults the combo to the first row, "+". Any exception from the selection is
            ' ignored.
            Try
                .SelectedIndex = 0
            Catch ex As Exception
            End Try
        End With

        With qcmbRetroSign2
            .Clear()
            .DataSource = _dtSigns2
            .ValueMember = "Key"
            .DisplayMember = "Description"
            Try
                .SelectedIndex = 0
            Catch ex As Exception
            End Try
        End With

        ' Clone copies only the Key and Description columns and no rows, so the pay-line list
        ' starts empty.
        _dtBuildPayLines = _dtSigns1.Clone()
        With _dtBuildPayLines
            Dim row As DataRow = .NewRow
            row("Key") = "N"
            row("Description") = "Do not Create Pay Lines"
            .Rows.Add(row)
            ' Mid is 1-based, so this tests the fourth character of the security string; "F" there
            ' withholds the create-and-load option. A string shorter than four characters yields
            ' "" and keeps the option.
            If Mid(_usersecPRTSUB, 4, 1) <> "F" Then
                row = .NewRow
                row("Key") = "Y"
                row("Description") = "Create Pay Lines and Load into Database"
                .Rows.Add(row)
            End If
            ' The five CSV import options, A through E, are offered only when the server data type
            ' is "QDBI". Their file names start with PRT2I for the prt200 tree and with PRT3I for
            ' any other tree.
            If _MySocketProxy.ServerDataType = "QDBI" Then
                If frmReport.selTree = "prt200" Then
                    row = .NewRow
                    row("Key") = "A"
                    row("Description") = "Create Pay Line Import CSV with Name 'PRT2IA' in Personnel Downloader"
                    .Rows.Add(row)
                    row = .NewRow
                    row("Key") = "B"
                    row("Description") = "Create Pay Line Import CSV with Name 'PRT2IB' in Personnel Downloader"
                    .Rows.Add(row)
                    row = .NewRow
                    row("Key") = "C"
                    row("Description") = "Create Pay Line Import CSV with Name 'PRT2IC' in Personnel Downloader"
                    .Rows.Add(row)

                    row = .NewRow
                    row("Key") = "D"
                    row("Description") = "Create Pay Line Import CSV with Name 'PRT2ID' in Personnel Downloader"
                    .Rows.Add(row)
                    row = .NewRow
                    row("Key") = "E"
                    row("Description") = "Create Pay Line Import CSV with Name 'PRT2IE' in Personnel Downloader"
                    .Rows.Add(row)
                Else
                    row = .NewRow
                    row("Key") = "A"
                    row("Description") = "Create Pay Line Import CSV with Name 'PRT3IA' in Personnel Downloader"
                    .Rows.Add(row)
                    row = .NewRow
                    row("Key") = "B"
                    row("Description") = "Create Pay Line Import CSV with Name 'PRT3IB' in Personnel Downloader"
                    .Rows.Add(row)
                    row = .NewRow
                    row("Key") = "C"
                    row("Description") = "Create Pay Line Import CSV with Name 'PRT3IC' in Personnel Downloader"
                    .Rows.Add(row)

                    row = .NewRow
                    row("Key") = "D"
                    row("Description") = "Create Pay Line Import CSV with Name 'PRT3ID' in Personnel Downloader"
                    .Rows.Add(row)
                    row = .NewRow
                    row("Key") = "E"
                    row("Description") = "Create Pay Line Import CSV with Name 'PRT3IE' in Personnel Downloader"
                    .Rows.Add(row)

                End If
            End If
        End With

        With qcmbBuildPayLines
            .Clear()
            .DataSource = _dtBuildPayLines
            .ValueMember = "Key"
            .DisplayMember = "Description"
            Try
                ' Preselects using the 13th character of the security string. If the result is
                ' Nothing, the selection falls back to "N", which is always the first row of the
                ' list.
                .SelectedValue = Mid(_usersecPRTSUB, 13, 1)
                If .SelectedValue Is Nothing Then
                    .SelectedValue = "N"
                End If
            Catch ex As Exception
            End Try

        End With

    End Sub

    ''' <summary>
    ''' Each lookup button opens a non-modal frmMasterFileSelect for "prtsub" with its own category
    ''' text and hands it frmReport. The handlers differ only in that text.
    ''' </summary>
    Private Sub qbttnPayCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnPayCode.Click
        'show the lookup form
        Dim frm As New frmMasterFileSelect("prtsub", "pay code", "")
        frm._frmReport = frmReport
        frm.Show()
    End Sub


    ''' <summary>
    ''' Unlike the other lookup buttons, this handler has no Handles clause.
    ''' </summary>
    Private Sub qbttnField_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'show the lookup form
        Dim frm As New frmMasterFileSelect("prtsub", "field", "")
        frm._frmReport = frmReport
        frm.Show()
    End Sub

    Private Sub qbttnPaySched_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnPaySched.Click
        'show the lookup form
        Dim frm As New frmMasterFileSelect("prtsub", "pay schedule", "")
        frm._frmReport = frmReport
        frm.Show()
    End Sub

    Private Sub qbttnPaySched2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnPaySched2.Click
        'show the lookup form
        Dim frm As New frmMasterFileSelect("prtsub", "pay schedule2", "")
        frm._frmReport = frmReport
        frm.Show()
    End Sub

    Private Sub qbttnBU_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnBU.Click
        'show the lookup form
        Dim frm As New frmMasterFileSelect("prtsub", "bargaining unit", "")
        frm._frmReport = frmReport
        frm.Show()
    End Sub

    Private Sub qbttnRetSystem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnRetSystem.Click
        'show the lookup form
        Dim frm As New frmMasterFileSelect("prtsub", "ret system", "")
        frm._frmReport = frmReport
        frm.Show()
    End Sub


    Private Sub qbttnSalarySchedule_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnSalarySchedule.Click
        'show the lookup form
        Dim frm As New frmMasterFileSelect("prtsub", "salary schedule", "")
        frm._frmReport = frmReport
        frm.Show()
    End Sub

    Private Sub qbttnControlGroup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnControlGroup.Click
        'show the lookup form
        Dim frm As New frmMasterFileSelect("prtsub", "control group", "")
        frm._frmReport = frmReport
        frm.Show()
    End Sub

    Private Sub qbttnEmpType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnEmpType.Click
        'show the lookup form
        Dim frm As New frmMasterFileSelect("prtsub", "Emp Type", "")
        frm._frmReport = frmReport
        frm.Show()
    End Sub

    Private Sub qbttnPayType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnPayType.Click
        'show the lookup form
        Dim frm As New frmMasterFileSelect("prtsub", "pay type", "")
        frm._frmReport = frmReport
        frm.Show()
    End Sub

    Private Sub qbttnStaDed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnStaDed.Click
        'show the lookup form
        Dim frm As New frmMasterFileSelect("prtsub", "Sta Ded", "")
        frm._frmReport = frmReport
        frm.Show()
    End Sub

    Private Sub qbttnPayType2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnPayType2.Click
        'show the lookup form
        Dim frm As New frmMasterFileSelect("prtsub", "pay type2", "")
        frm._frmReport = frmReport
        frm.Show()
    End Sub


    Private Sub qbttnStaDed2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnStaDed2.Click
        'show the lookup form
        Dim frm As New frmMasterFileSelect("prtsub", "Sta Ded2", "")
        frm._frmReport = frmReport
        frm.Show()
    End Sub

    ''' <summary>
    ''' Overwrites the ByRef msgSend with a header followed by the data. The header is the function
    ''' code "00", district padded to 3, year to 4, site to 4, 37 blanks, then the key.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)

        Dim functcode As String = "00"
        ' PadLeft only widens the value and never truncates it. For example, "7" becomes "007",
        ' but a value longer than the width shifts every later field.
        Dim Dino As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        Dim Year As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear.PadLeft(4, "0"c)
        Dim Site As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim key As String
        ' The key text differs only in its prefix: prt200 for the prt200 tree and prt300 for any
        ' other tree.
        If frmReport.selTree = "prt200" Then
            key = "prt200st.!pjsch.!pact         "
        Else
            key = "prt300st.!pjsch.!pact         "
        End If

        Dim dbu As String = ""
        Dim i As Integer
        ' Appends 37 spaces, one per pass, leaving that header field blank.
        For i = 1 To 37
            dbu &= " "
        Next
        ' Because Send is Shared, the payload is read from frmReport.PRTSUB rather than from any
        ' particular instance of this control.
        Dim sdata As String = frmReport.PRTSUB.GetData

        msgSend = functcode & Dino & Year & Site & dbu & key & sdata

    End Sub

End Class
