Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures
Imports TELTANORSystem.Databases.PERPAY

''' <summary>
''' Payroll batching definitions (program PYB000): the definitions of the fiscal year that the
''' startup loads into dtPayrollBatching (HRUTL 03/21), one row per transaction code and site with
''' its account fields. Rows can be added, changed and deleted; Save sends each change as a
''' M_PAY_BATCH_DEF record (HRUTL 05/21 add, 04/21 change, 06/21 delete). Report opens the PYB005
''' "Update Payroll Batching Definition File" request.
''' </summary>
Public Class frmPYB000

    Private Shared _IsProcessing As Boolean
    Private _booSaveSuccessful As Boolean
    ''' <summary>Columns of dtPayrollBatching that hold bookkeeping, not user data.</summary>
    Private ReadOnly _HiddenColumns() As String = {"Fields", "Record Exists", "RecordValue", "DisplayValue"}

    Private Sub frmPYB000_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Binding the shared table directly means rows added or deleted in the grid carry the
        ' RowState that Save later reads.
        qgrdDefs.DataSource = dtPayrollBatching
        For Each name As String In _HiddenColumns
            ' The Contains check lets the form load even when the table lacks one of the
            ' bookkeeping columns.
            If qgrdDefs.Columns.Contains(name) Then qgrdDefs.Columns(name).Visible = False
        Next
        ' Fills the detail grid for whichever row is current after binding, or clears it when no
        ' row is current.
        ShowFields()
    End Sub

    ''' <summary>
    ''' A definition's Fields table (Field, Value), created with the ten entries a record holds when
    ''' the row has none.
    ''' </summary>
    Private Shared Function GetFields(row As DataRow, version As DataRowVersion) As DataTable
        ' For a deleted row's Original version this reads the table stored before deletion.
        ' TryCast gives Nothing for DBNull or any other non-table value.
        Dim dtFields As DataTable = TryCast(row("Fields", version), DataTable)
        If dtFields Is Nothing Then
            dtFields = New DataTable("Fields")
            dtFields.Columns.Add("Field", GetType(String))
            dtFields.Columns.Add("Value", GetType(String))
            ' Creates ten blank pairs, indexes 0 to 9. BuildRecord copies at most as many as the
            ' record's arrays hold.
            For i As Integer = 0 To 9
                dtFields.Rows.Add("", "")
            Next
            ' Only the Current version is stored back; an Original request gets the new table
            ' unstored. Storing it on a row loaded Unchanged changes that row to Modified, so the
            ' next Save sends it.
            If version = DataRowVersion.Current Then row("Fields") = dtFields
        End If
        Return dtFields
    End Function

    Private Function CurrentRow() As DataRow
        If qgrdDefs.CurrentRow Is Nothing Then Return Nothing
        ' Only a DataRowView yields a row; any other bound item gives Nothing.
        Dim view As DataRowView = TryCast(qgrdDefs.CurrentRow.DataBoundItem, DataRowView)
        Return If(view Is Nothing, Nothing, view.Row)
    End Function

    Private Sub ShowFields()
        Dim row As DataRow = CurrentRow()
        ' The detail grid binds to the stored child table itself, so edits there change the row's
        ' Fields in place.
        qgrdFields.DataSource = If(row Is Nothing, Nothing, GetFields(row, DataRowVersion.Current))
    End Sub

    ''' <summary>
    ''' This fires on every cell move, including row changes, which keeps the detail grid in step
    ''' with the selected definition.
    ''' </summary>
    Private Sub qgrdDefs_CurrentCellChanged(sender As Object, e As EventArgs) Handles qgrdDefs.CurrentCellChanged
        ShowFields()
    End Sub

    ''' <summary>
    ''' A field edit lives in the child table, so the definition row is marked changed for Save.
    ''' </summary>
    Private Sub qgrdFields_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles qgrdFields.CellValueChanged
        Dim row As DataRow = CurrentRow()
        ' Only Unchanged rows are promoted. SetModified is valid only on them, and an Added row
        ' must stay Added so Save sends it as an add.
        If row IsNot Nothing AndAlso row.RowState = DataRowState.Unchanged Then row.SetModified()
    End Sub

    Private Sub tlStrpBttnAdd_Click(sender As Object, e As EventArgs) Handles tlStrpBttnAdd.Click
        Dim row As DataRow = dtPayrollBatching.NewRow
        For Each col As DataColumn In dtPayrollBatching.Columns
            ' Blank text rather than DBNull, so the new row shows empty cells.
            If col.DataType Is GetType(String) Then row(col) = ""
        Next
        row("Site") = TELTANORClass.UserSite
        row("Record Exists") = "N"
        dtPayrollBatching.Rows.Add(row)
        ' Creates and stores the Fields table before the row is edited, so the detail grid has ten
        ' entries to show.
        GetFields(row, DataRowVersion.Current)
        DisplayMsg("")
    End Sub

    Private Sub tlStrpBttnDelete_Click(sender As Object, e As EventArgs) Handles tlStrpBttnDelete.Click
        Dim row As DataRow = CurrentRow()
        If row Is Nothing Then Exit Sub
        If MsgBox("Delete definition " & Trim(row("TransactionCode").ToString) & " - " & Trim(row("Site").ToString) & "?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.Yes Then
            ' Delete removes an Added row outright, so it never reaches Save. A loaded row stays
            ' in the table as Deleted until Save sends it.
            row.Delete()
            ShowFields()
        End If
    End Sub

    ''' <summary>
    ''' Sends every added, changed and deleted definition, one request each. Rows the back end
    ''' accepted are committed; a rejected row keeps its change so it can be corrected and saved again.
    ''' </summary>
    Private Sub tlStrpBttnSave_Click(sender As Object, e As EventArgs) Handles tlStrpBttnSave.Click
        If Not Me.Validate() Then Exit Sub
        ' Pushes cells still in edit into the tables before RowState is read.
        qgrdDefs.EndEdit()
        qgrdFields.EndEdit()
        Dim failed As Integer = 0, sent As Integer = 0
        ' Select returns a snapshot array, so AcceptChanges inside the loop, which removes sent
        ' deletes, does not disturb the iteration.
        For Each row As DataRow In dtPayrollBatching.Select("", "", DataViewRowState.Added Or DataViewRowState.ModifiedCurrent Or DataViewRowState.Deleted)
            Dim strCommand As String
            Dim version As DataRowVersion = DataRowVersion.Current
            Select Case row.RowState
                Case DataRowState.Added
                    strCommand = "05"
                Case DataRowState.Deleted
                    strCommand = "06"
                    ' A deleted row's Current values cannot be read, so its record is built from
                    ' the values it had when loaded.
                    version = DataRowVersion.Original
                Case Else
                    strCommand = "04"
            End Select
            ' Only added and changed rows are checked. Exiting here leaves rows already sent in
            ' this pass committed, leaves the rest unsent, and skips the summary message.
            If version = DataRowVersion.Current AndAlso Trim(row("TransactionCode").ToString) = "" Then
                DisplayMsg("Transaction Code is required.")
                Exit Sub
            End If
            sent += 1
            If SendDefinition(strCommand, BuildRecord(row, version)) Then
                ' Committing row by row means a retry resends only the rows that were rejected.
                row.AcceptChanges()
            Else
                failed += 1
            End If
        Next
        ' Example: three pending changes with one rejected show "Update Failed for 1 of 3
        ' definitions".
        If sent = 0 Then
            DisplayMsg("Nothing to save")
        ElseIf failed = 0 Then
            DisplayMsg("Update Complete")
        Else
            DisplayMsg("Update Failed for " & failed.ToString & " of " & sent.ToString & " definitions")
        End If
    End Sub

    Private Shared Function BuildRecord(row As DataRow, version As DataRowVersion) As M_PAY_BATCH_DEF
        Dim rec As New M_PAY_BATCH_DEF
        rec.PbdCode = row("TransactionCode", version).ToString
        rec.PbdSite = row("Site", version).ToString
        rec.PbdAcctclass = row("Account", version).ToString
        rec.PbdRateType = row("RT", version).ToString
        rec.PbdRegularRate = row("Regular Rate", version).ToString
        rec.PbdDegreeRate = row("Degreed Rate", version).ToString
        rec.PbdCertifiedRate = row("Certified Rate", version).ToString
        rec.PbdHoursDay = row("Hours Day", version).ToString
        rec.PbdAllowOveride = row("Allow Over", version).ToString
        ' Only these two values are trimmed; the others go out as their stored text.
        rec.PbdStatDedProfile = Trim(row("Sta Ded Profile", version).ToString)
        rec.PbdPayType = Trim(row("Pay Type", version).ToString)
        Dim dtFields As DataTable = GetFields(row, version)
        ' Copies as many pairs as both the table and the record's arrays hold, so extra table rows
        ' are dropped. Val reads leading digits, so "12a" becomes 12 and "" becomes 0.
        For i As Integer = 0 To Math.Min(dtFields.Rows.Count, rec.PbdFieldNo.Length) - 1
            rec.PbdFieldNo(i) = CInt(Val(dtFields.Rows(i)("Field").ToString))
            rec.PbdFieldValue(i) = dtFields.Rows(i)("Value").ToString
        Next
        Return rec
    End Function

    ''' <summary>
    ''' HRUTL strCommand/21 with the record; True when the back end completes it (03).
    ''' </summary>
    Private Function SendDefinition(strCommand As String, rec As M_PAY_BATCH_DEF) As Boolean
        ' Reset before each send, so a timeout or an unmatched reply reads as failure.
        _booSaveSuccessful = False
        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()
        ' Handlers are attached for each request and removed by whichever of reply or timeout
        ' comes first, so repeated sends do not stack them.
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessSaveReturn
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        With _MySocketProxy
            .TaskInfo = New ServerTaskInfo("HRE", "HRUTL", "GENERAL")
            ' The record is serialized in the proxy's ServerDataType.
            .CommandInfo = New ServerCommandInfo(.TaskInfo, strCommand, "21", "00", "N", rec.AsString(.ServerDataType))
            ' The flag is Shared, so every instance of this form waits on the same value.
            _IsProcessing = True
            .SendCommand(.TaskInfo, .CommandInfo)
        End With
        ' This loop blocks Save. DoEvents keeps messages flowing so the reply or timeout handler
        ' can run and clear the flag.
        While _IsProcessing
            Application.DoEvents()
        End While
        Return _booSaveSuccessful
    End Function

    Private Sub ProcessSaveReturn(ByVal sender As Object, ByRef MH As TELTANORSocketProxy.MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As TELTANORSocketProxy.ServerRequestStatus)
        ' Replies for other options are ignored, and the wait continues.
        If MH.strOption <> "21" Then Exit Sub
        ' The reply's status text is compared as a number with ReturnComplete; any other status
        ' counts as a rejection.
        _booSaveSuccessful = (CInt(MH.strStatus) = TELTANORSocketProxy.ServerRequestStatus.ReturnComplete)
        RemoveHandlers()
        _IsProcessing = False
    End Sub

    Private Sub HandleTimeout(ByVal sender As Object)
        RemoveHandlers()
        _IsProcessing = False
        ' _booSaveSuccessful stays False, so Save counts this row as failed and keeps its change.
        DisplayMsg("Server timed out")
    End Sub

    Private Sub RemoveHandlers()
        RemoveHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessSaveReturn
        RemoveHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
    End Sub

    Private Sub tlsbReport_Click(sender As Object, e As EventArgs) Handles tlsbReport.Click
        frmReport.LoadSelection("pyb005")
        frmReport.Show()
    End Sub

    Private Sub tlStrpBttnClose_Click(sender As Object, e As EventArgs) Handles tlStrpBttnClose.Click
        Me.Close()
    End Sub

    Private Sub frmPYB000_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F9 Then
            ' F9 goes through the Save button, so the same handler and checks run.
            tlStrpBttnSave.PerformClick()
        ElseIf e.KeyCode = Keys.F12 Then
            Me.Close()
        End If
    End Sub

    Friend Sub DisplayMsg(ByVal msg As String)
        ' Save and Add both report through this label; Add clears it.
        lblStatus.Text = msg
    End Sub

End Class
