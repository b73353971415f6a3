''' <summary>
''' Maintains a grid of other assignments, each a code, name and abbreviation, and saves or deletes
''' them one record at a time through a socket server. Edits mark the form dirty. Saving validates
''' the grid, sends each row whose values differ from its stored RowChanged text, then reloads the
''' table and rebinds the grid through SetCycleGrid. Every server request registers
''' ProcessDatabaseReturn and HandleTimeout on _HRSCB, sends a command, and pumps messages until one
''' of those callbacks clears the shared _IsProcessing flag and removes the handlers. Callers learn
''' the outcome from the shared _UpdateFailed flag, and window position, size and column widths are
''' restored on load and written back on close.
''' </summary>
Public Class frmPAT010

    Dim intRowCount As Integer
    Dim intSaveIDLength As Integer
    Dim dtOtherAssignments As New DataTable("dtOtherAssignments")
    ''' <summary>
    ''' Shared, so every instance of the form points at the socket last used by a save or delete
    ''' request.
    ''' </summary>
    Private Shared _SearchSocket As TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy
    ''' <summary>
    ''' Shared busy flag, set True just before a command is sent and cleared by
    ''' ProcessDatabaseReturn on status 3 or 4 or by HandleTimeout; the send methods wait until it
    ''' is False.
    ''' </summary>
    Private Shared _IsProcessing As Boolean
    Private _waiting As Boolean
    ''' <summary>
    ''' Shared result of the last server reply: reset to False at the start of every
    ''' ProcessDatabaseReturn call and set True on status 4, so callers read it only after the wait
    ''' loop ends.
    ''' </summary>
    Private Shared _UpdateFailed As Boolean
    ''' <summary>
    ''' Holds the server's info text when a save reply (option 2) has status 4; delete failures
    ''' leave it unchanged.
    ''' </summary>
    Private Shared _DeleteFailedReason As String
    ''' <summary>
    ''' Set by any cell value change after load and cleared after a save or delete; it decides
    ''' whether closing asks to save.
    ''' </summary>
    Private _IsDirty As Boolean
    ''' <summary>
    ''' False during Load so CellValueChanged events raised while the grid is bound and set up are
    ''' ignored and do not mark the form dirty.
    ''' </summary>
    Dim booScreenLoaded As Boolean
    Private _SSManager As TELTANORSystem.TELTANORNetBase.TELTANORStatusStripManager

    Public Event RowChanged As DataRowChangeEventHandler

    Private Sub ucPAT010_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Cleared first and set only after settings load, so the binding done in SetCycleGrid does
        ' not count as a user edit.
        booScreenLoaded = False
        SetCycleGrid()
        Me.Icon = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoQSSPERRPTSELECTOR24")
        tlStrpBttnSave.Image = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoDISJ24").ToBitmap
        tlStrpBttnSave.ToolTipText = "Save [F9]"
        tlStrpBttnDelete.Image = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoDELETE24").ToBitmap
        tlStrpBttnDelete.ToolTipText = "Delete"
        tlStrpBttnAdd.Image = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCREATE24").ToBitmap
        tlStrpBttnAdd.ToolTipText = "Add Row"
        tlsbReport.Image = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoWRITE24").ToBitmap
        tlsbReport.ToolTipText = "Create Report"
        tlStrpBttnPrtScreen.Image = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoPRINTSCREEN24").ToBitmap
        tlStrpBttnPrtScreen.ToolTipText = "Print Screen [F11]"
        tlStrpBttnClose.Image = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoEXITS24").ToBitmap
        tlStrpBttnClose.ToolTipText = "Close Form [F12]"

        tsbGridoutput.ToolTipText = "Grid Output - Shift + F11 "
        tsbGridoutput.Image = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoTABLE24").ToBitmap

        LoadSettings()
        ' Reset here so that nothing done during loading prompts a save on close.
        _IsDirty = False
        booScreenLoaded = True

    End Sub

    ''' <summary>
    ''' Binds the grid to the current _OtherAssignmentDataTable and reapplies headers, input limits
    ''' and saved widths; it runs after every reload so the rebound columns keep the same layout.
    ''' </summary>
    Private Sub SetCycleGrid()

        With qgrdOtherAssignments

            .DataSource = _OtherAssignmentDataTable

            .Columns(1).HeaderText = "Name"
            ' Columns 3 and 4 are hidden; column 3 is read below and in tlStrpBttnDelete_Click as
            ' the add/change marker.
            .Columns(3).Visible = False
            .Columns(4).Visible = False

            With CType(.Columns(0), DataGridViewTextBoxColumn)
                .HeaderText = "Code"
                .MaxInputLength = 8
                ' Width comes from the session setting that SaveSettings refreshes from the grid
                ' on close.
                .Width = CType(settingsPAT010CodeWidth, Integer)
            End With

            With CType(.Columns(1), DataGridViewTextBoxColumn)
                .MaxInputLength = 30
                .Width = CType(settingsPAT010NameWidth, Integer)
            End With

            With CType(.Columns(2), DataGridViewTextBoxColumn)
                .HeaderText = "Abbreviation"
                .MaxInputLength = 8
                .Width = CType(settingsPAT010AbbrWidth, Integer)
            End With

            'Lock the code of rows that already exist on the server
            For i As Integer = 0 To .Rows.Count - 1
                Dim strAddChange As String = .Item("AddChange", i).Value.ToString
                ' Rows marked "change" already exist on the server, and their code is the key sent
                ' with a delete. Only rows with another marker, such as the "" set by
                ' tlStrpBttnAdd_Click, keep an editable code.
                If .Item(3, i).Value.ToString = "change" Then
                    .Item(0, i).ReadOnly = True
                End If
            Next

            ' Selecting cell (0, 0) throws when the table has no rows; the empty Catch lets an
            ' empty grid load.
            Try
                .CurrentCell = .Item(0, 0)
            Catch ex As Exception
            End Try

        End With

    End Sub

    ''' <summary>
    ''' Yes saves then closes, No closes without saving, Cancel keeps the form open; with no unsaved
    ''' changes it closes at once. FormClosing runs SaveSettings whichever path reaches Me.Close.
    ''' </summary>
    Private Sub tlStrpBttnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelCloseF12ToolStripMenuItem.Click, tlStrpBttnClose.Click

        If _IsDirty = True Then
            'unsaved changes,ask user if they want to save before closing
            Dim result As DialogResult = MessageBox.Show("You have unsaved changes in this form. Do you want to save them before closing?", "Save Dialog", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
            If result = vbCancel Then
                Exit Sub
            ElseIf result = vbYes Then

                _waiting = True
                'save changes
                txtdummy.Focus()
                With qgrdOtherAssignments
                    .CurrentCell = .Item(2, Me.qgrdOtherAssignments.Row.Index)
                    .CurrentCell = .Item(0, Me.qgrdOtherAssignments.Row.Index)

                    UpdateOtherAssignment()         'Send elements to Host for saving

                End With

            End If

        Else
            'no changes so just exit
        End If
        Me.Close()

    End Sub

    ''' <summary>
    ''' Validates the grid, then saves row by row and reloads. It stops at the first failed save,
    ''' leaving later rows unsent, and returns strMsg, which is empty on every path.
    ''' </summary>
    Private Function UpdateOtherAssignment() As String

        Dim strMsg As String = ""
        qgrdOtherAssignments.Focus()

        If ValidateAssignments() Then
            Dim intUpdate As Integer = 0
            For Each row As DataRow In _OtherAssignmentDataTable.Rows
                ' A row is sent only when its three visible values, joined, differ from its
                ' RowChanged text. Example: Value "A1", Description "Alpha" and Abbreviation "ALP"
                ' give "A1AlphaALP"; a RowChanged of "A1AlphaALP" skips the row, and anything else
                ' sends it.
                If row("Value").ToString & row("Description").ToString & row("Abbreviation").ToString <> row("RowChanged").ToString Then
                    ' Each call blocks until the server answers or times out, so _UpdateFailed
                    ' reflects this row when tested next.
                    SaveOtherAssignment(_MySocketProxy, row)
                    If _UpdateFailed = True Then
                        DisplayMsg("Update Failed")
                        Exit Function
                    End If
                End If
            Next

            ' The district number is left-padded with zeros to three characters before the reload,
            ' e.g. "7" becomes "007".
            GetOtherAssignments(_MySocketProxy, TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(3, CChar("0"c)))
            ' Rebinding shows the reloaded table and reapplies the locked code cells.
            SetCycleGrid()
            DisplayMsg("Record updated")
            strMsg = ""

        End If

        Return strMsg

    End Function

    Public Overloads Sub ClearField()

    End Sub

    ''' <summary>
    ''' Persists form and column layout on every close, whichever button or path started it.
    ''' </summary>
    Private Sub frmPYC010_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        SaveSettings()

    End Sub

    ''' <summary>
    ''' When the user chose to clear settings, a blank update with the True flag is queued instead
    ''' of the layout values; either way UpdateSettings sends what was queued.
    ''' </summary>
    Private Sub SaveSettings()

        If booClearSettingsOnExit = True Then
            TELTANORSystem.TELTANORNetBase.QSSXDSProxy.AddSettingsUpdate("", "", "", True, False)
            TELTANORSystem.TELTANORNetBase.QSSXDSProxy.UpdateSettings()

        Else
            TELTANORSystem.TELTANORNetBase.QSSXDSProxy.AddSettingsUpdate("GENERAL", "PAT010FormLocationX", Me.Location.X.ToString, "PYC010FormLocationX", False)
            TELTANORSystem.TELTANORNetBase.QSSXDSProxy.AddSettingsUpdate("GENERAL", "PAT010FormLocationY", Me.Location.Y.ToString, "PYC010FormLocationY", False)
            TELTANORSystem.TELTANORNetBase.QSSXDSProxy.AddSettingsUpdate("GENERAL", "PAT010FormWidth", Me.Width.ToString, "PYC010FormWidth", False)
            TELTANORSystem.TELTANORNetBase.QSSXDSProxy.AddSettingsUpdate("GENERAL", "PAT010FormHeight", Me.Height.ToString, "PYC010FormHeight", False)

            ' Each width is also written back into the session setting, so SetCycleGrid uses it if
            ' the form is opened again.
            settingsPAT010CodeWidth = qgrdOtherAssignments.Columns.Item(0).Width.ToString
            TELTANORSystem.TELTANORNetBase.QSSXDSProxy.AddSettingsUpdate("GENERAL", "PAT010CodeWidth", settingsPAT010CodeWidth.ToString, "PAT010CodeWidth", False)
            settingsPAT010NameWidth = qgrdOtherAssignments.Columns.Item(1).Width.ToString
            TELTANORSystem.TELTANORNetBase.QSSXDSProxy.AddSettingsUpdate("GENERAL", "PAT010NameWidth", settingsPAT010NameWidth.ToString, "PAT010NameWidth", False)
            settingsPAT010AbbrWidth = qgrdOtherAssignments.Columns.Item(2).Width.ToString
            TELTANORSystem.TELTANORNetBase.QSSXDSProxy.AddSettingsUpdate("GENERAL", "PAT010AbbrWidth", settingsPAT010AbbrWidth.ToString, "PAT010AbbrWidth", False)

            TELTANORSystem.TELTANORNetBase.QSSXDSProxy.UpdateSettings()
        End If

    End Sub

    ''' <summary>
    ''' Callback for server replies; only command 3 with option 2 (the save sent by
    ''' SaveOtherAssignment) or option 3 (the delete sent by DeleteOtherAssignment) changes state.
    ''' Statuses 1 and 2 keep the wait going, status 3 ends it without failure, and status 4 ends it
    ''' with _UpdateFailed set. Other values leave _IsProcessing untouched.
    ''' </summary>
    Private Sub ProcessDatabaseReturn(ByVal sender As Object, ByRef MH As TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy.MessageHeaderNET,
                    ByVal strInfo As String, ByVal ServerReqStatus As TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy.ServerRequestStatus)

        Dim strSize As Integer = MH.strRec_Size
        Dim strCount As Integer = MH.strNum_Recs

        ' Reset on every reply, so only the status of the last reply before the wait ends counts.
        _UpdateFailed = False
        'Old Port Structure
        Select Case CLng(MH.strCmd)
            Case 2

            Case 3

                Select Case CInt(MH.strOption)
                    Case 2
                        Select Case CInt(MH.strStatus)
                            Case 1
                                _IsProcessing = True
                            Case 2
                                _IsProcessing = True
                            Case 3
                                ' Handlers are removed before _IsProcessing is cleared, so the
                                ' next request starts with only its own registration.
                                remDatabaseEventHandles()
                                _IsProcessing = False
                                DisplayMsg(Nothing)
                            Case 4
                                remDatabaseEventHandles()
                                _UpdateFailed = True
                                ' Kept so the server's text for a failed save is still available
                                ' after the wait ends.
                                _DeleteFailedReason = strInfo
                                _IsProcessing = False
                                DisplayMsg("Record update failed")
                            Case Else

                        End Select

                    Case 3
                        Select Case CInt(MH.strStatus)
                            Case 1
                                _IsProcessing = True
                            Case 2
                                _IsProcessing = True
                            Case 3
                                remDatabaseEventHandles()
                                _IsProcessing = False
                                DisplayMsg(Nothing)
                            ' A delete failure sets the flag but keeps _DeleteFailedReason as it
                            ' was.
                            Case 4
                                remDatabaseEventHandles()
                                _UpdateFailed = True
                                _IsProcessing = False
                                DisplayMsg("Record update failed")
                            Case Else

                        End Select

                End Select

            Case Else

        End Select


    End Sub

    ''' <summary>
    ''' Fires when the server does not answer. It removes the same handlers as
    ''' remDatabaseEventHandles, each in its own Try, then clears _IsProcessing so the waiting send
    ''' method returns. _UpdateFailed is left as it was.
    ''' </summary>
    Private Sub HandleTimeout(ByVal sender As Object)

        Try
            RemoveHandler _HRSCB.NotifyProcessCommand, New HRSocketCallBack.NotifyProcessCommandEventHandler(AddressOf ProcessDatabaseReturn)
        Catch ex As Exception
            'ignore
        End Try

        Try
            RemoveHandler _HRSCB.NotifyReceiveComplete, New HRSocketCallBack.NotifyReceiveCompleteEventHandler(AddressOf ProcessDatabaseReturn)
        Catch ex As Exception
            'ignore
        End Try

        Try
            RemoveHandler _HRSCB.NotifyServerTimeout, New HRSocketCallBack.NotifyServerTimeoutEventHandler(AddressOf HandleTimeout)
        Catch ex As Exception
            'ignore
        End Try

        _IsProcessing = False
        DisplayMsg("Server timed out")

    End Sub

    ''' <summary>
    ''' Each RemoveHandler sits in its own Try so one failure does not stop the others from being
    ''' removed.
    ''' </summary>
    Private Sub remDatabaseEventHandles()

        Try
            RemoveHandler _HRSCB.NotifyProcessCommand, New HRSocketCallBack.NotifyProcessCommandEventHandler(AddressOf ProcessDatabaseReturn)
        Catch ex As Exception
            'ignore
        End Try

        Try
            RemoveHandler _HRSCB.NotifyReceiveComplete, New HRSocketCallBack.NotifyReceiveCompleteEventHandler(AddressOf ProcessDatabaseReturn)
        Catch ex As Exception
            'ignore
        End Try

        Try
            RemoveHandler _HRSCB.NotifyServerTimeout, New HRSocketCallBack.NotifyServerTimeoutEventHandler(AddressOf HandleTimeout)
        Catch ex As Exception
            'ignore
        End Try

    End Sub

    ''' <summary>
    ''' All status text, including the progress messages shown while a request is pending, goes
    ''' through the status strip manager built in SetUpStatusStrips.
    ''' </summary>
    Friend Sub DisplayMsg(ByVal msg As String)

        _SSManager.setStatusMessage(msg)

    End Sub

    Private Sub tlStrpBttnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ClearField()

    End Sub


    Private Sub tlStrpBttnPrtScreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlStrpBttnPrtScreen.Click, tsmPrintScreen.Click

        TELTANORSystem.TELTANORNetBase.TELTANORFormPrinter.PrintForm(Me, True, True)

    End Sub

    ''' <summary>
    ''' SetUpStatusStrips runs after InitializeComponent, so the manager is built over a form whose
    ''' controls already exist.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        SetUpStatusStrips()
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    'Moved from frmBaseDataEntry to fix issue with dispose when multiple ManditoryModeListeners are linked with the Statusbar and its children when dispose of form
    Private Sub SetUpStatusStrips()

        _SSManager = New TELTANORSystem.TELTANORNetBase.TELTANORStatusStripManager(Me)
        _SSManager.SetUpStatusStrips(True, True, True, False, False, True, True, True, True, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORStatusStripMode.ViewMode, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.DATA_FORM_MODE.NONE)

    End Sub

    ''' <summary>
    ''' Commits any open cell edit the same way as the close path, then saves; the dirty flag is
    ''' cleared after UpdateOtherAssignment returns.
    ''' </summary>
    Private Sub tlStrpBttnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlStrpBttnSave.Click, tsmSave.Click
        txtdummy.Focus()
        With qgrdOtherAssignments
            .CurrentCell = .Item(2, Me.qgrdOtherAssignments.Row.Index)
            .CurrentCell = .Item(0, Me.qgrdOtherAssignments.Row.Index)

            UpdateOtherAssignment()
        End With
        _IsDirty = False
    End Sub

    ''' <summary>
    ''' Rows marked "change" are deleted on the server; other rows are only removed from the grid.
    ''' Both paths then call GetOtherAssignments and rebind.
    ''' </summary>
    Private Sub tlStrpBttnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlStrpBttnDelete.Click, tsmDelete.Click
        ' Comparing against No means any answer other than No proceeds; with YesNo buttons that is
        ' only Yes.
        If MessageBox.Show("Do you want to delete this record?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.No Then

            If qgrdOtherAssignments.CurrentRow.Cells(3).Value.ToString = "change" Then
                DeleteOtherAssignment(_MySocketProxy, qgrdOtherAssignments.CurrentRow)
                If _UpdateFailed = True Then
                    DisplayMsg("Cannot delete Report Cycle referenced by one or more Pay Name / Report Cycle / Save ID.")
                    Exit Sub
                End If
            Else
                ' RemoveRow and RowIndex belong to the grid control; this row was never sent to
                ' the server, so no request is made.
                qgrdOtherAssignments.RemoveRow(qgrdOtherAssignments.RowIndex)
            End If

            GetOtherAssignments(_MySocketProxy, TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(3, CChar("0"c)))
            SetCycleGrid()
            DisplayMsg("Record deleted.")
            _IsDirty = False
        End If

    End Sub

    ''' <summary>
    ''' Checks the grid before saving. Any exception from AcceptChanges is reported as a duplicate,
    ''' then each row is checked for a blank code, name and abbreviation in that order, and the
    ''' first blank found selects that cell and returns False. Example: if row 2 has name "  ", the
    ''' trimmed value is empty, so "Name is required." shows and cell (1, 2) is selected.
    ''' </summary>
    Private Function ValidateAssignments() As Boolean

        Try
            'check for duplicates here
            _OtherAssignmentDataTable.AcceptChanges()
        Catch ex As Exception
            DisplayMsg("Duplicates are not allowed.")
            Return False
        End Try

        ' Counts grid rows alongside the loop so the failing cell can be selected by index.
        Dim row As Integer = 0
        For Each Cycle As DataGridViewRow In qgrdOtherAssignments.Rows
            If Cycle.Cells(0).Value.ToString.Trim = "" Then
                DisplayMsg("Code is required.")
                qgrdOtherAssignments.CurrentCell = qgrdOtherAssignments.Item(0, row)
                Return False
            End If
            If Cycle.Cells(1).Value.ToString.Trim = "" Then
                DisplayMsg("Name is required.")
                qgrdOtherAssignments.CurrentCell = qgrdOtherAssignments.Item(1, row)
                Return False
            End If

            If Cycle.Cells(2).Value.ToString.Trim = "" Then
                DisplayMsg("Abbreviation is required.")
                qgrdOtherAssignments.CurrentCell = qgrdOtherAssignments.Item(2, row)
                Return False
            End If
            row += 1
        Next
        Return True

    End Function

    ''' <summary>
    ''' Appends a blank row to the bound table; the grid shows it through its DataSource.
    ''' </summary>
    Private Sub tlStrpBttnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlStrpBttnAdd.Click, tsmAddRow.Click

        Try
            ' A failure here only shows a message; the row is still added.
            _OtherAssignmentDataTable.AcceptChanges()
        Catch ex As Exception
            DisplayMsg("Duplicate values are not allowed.")
        End Try

        Try
            'New Record
            Dim workRow As DataRow
            workRow = _OtherAssignmentDataTable.NewRow()
            workRow(0) = ""
            workRow(1) = ""
            workRow(2) = ""
            ' An empty column 3 is not "change", so the new row's code stays editable and deleting
            ' it removes it only locally.
            workRow(3) = ""
            _OtherAssignmentDataTable.Rows.Add(workRow)

        Catch ex As Exception

        End Try

    End Sub


    ''' <summary>
    ''' A server delete needs confirmation, while other rows are removed without asking. Every
    ''' exception in the method is swallowed by the outer Try.
    ''' </summary>
    Private Sub tsbDeleteRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Try
            If qgrdOtherAssignments.CurrentRow.Cells(2).Value.ToString = "change" Then

                If MessageBox.Show("Do you want to delete this record?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then Exit Sub

                DeleteOtherAssignment(_MySocketProxy, qgrdOtherAssignments.CurrentRow)

                If _UpdateFailed = True Then
                    DisplayMsg("Cannot delete Assignment referenced.")
                    Exit Sub
                End If

                GetOtherAssignments(_MySocketProxy, TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(3, CChar("0"c)))
                SetCycleGrid()

                DisplayMsg("Record deleted.")

            Else
                qgrdOtherAssignments.RemoveRow(qgrdOtherAssignments.RowIndex)

            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Sends a save request to the server for an other assignment
    ''' in the assignment master file.
    ''' </summary>
    ''' <param name="SearchSocket">Socket proxy that sends the save request.</param>
    ''' <param name="row">DataRow: the assignment to save.</param>
    Protected Friend Function SaveOtherAssignment(ByRef SearchSocket As TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy, ByVal row As DataRow) As String

        ' Variable declaration section...
        Dim strErrMess As String = Nothing
        ' Builds an assignment master record from the row, sends it as command 03 option 02, and
        ' blocks until ProcessDatabaseReturn or HandleTimeout clears _IsProcessing. It always
        ' returns Nothing; the caller reads _UpdateFailed for the outcome.
        Dim wrkQuery As New TELTANORSystem.Databases.PERPAY.M_ASSIGN_MASTER
        wrkQuery.PatAmDist = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo
        ' The code is upper-cased before sending, matching the upper-casing done on entry in
        ' CellValueChanged.
        wrkQuery.PatAmCode = row("Value").ToString.ToUpper
        wrkQuery.PatAmName = row("Description").ToString
        wrkQuery.PatAmAbbr = row("Abbreviation").ToString

        Dim sndBuffer As String = wrkQuery.AsString(_MySocketProxy.ServerDataType)
        ' Instruct the client's socket not to cache the records received 
        ' from the XDS server.
        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.NO_CACHING

        ' Instruct the client's socket to clear all the previously cached records. This does
        ' not have to be invoked if the caching mode is turned off.
        _HRSCB.ResetRecords()

        ' Handlers are added before the command goes out so an early reply is not missed; they are
        ' removed again in ProcessDatabaseReturn or HandleTimeout.
        DisplayMsg("Registering Callback Delegate..")

        ' Declare the delegate for the NotifyProcessCommand event.
        ' This event will be triggered whenever the Message Header
        ' is processed.
        AddHandler _HRSCB.NotifyProcessCommand, New HRSocketCallBack.NotifyProcessCommandEventHandler(AddressOf ProcessDatabaseReturn)

        ' Register the timeout event handler
        AddHandler _HRSCB.NotifyServerTimeout, New HRSocketCallBack.NotifyServerTimeoutEventHandler(AddressOf HandleTimeout)

        DisplayMsg("Sending query to server..")

        ' Set the pointer variable SearchSock to point to the socket that
        ' will be used by this form.
        _SearchSocket = SearchSocket

        ' Initialize the receiving socket's TaskInfo structure that contains
        ' the information that identifies the currently process client 
        _SearchSocket.TaskInfo = New TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures.ServerTaskInfo("HRE", _
                        "HRPAT", "GENERAL")

        ' "03" and "02" here match command 3 option 2 in ProcessDatabaseReturn.
        Dim CommandInfo As New TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures.ServerCommandInfo _
                            (_SearchSocket.TaskInfo, "03", "02", "00", "N", sndBuffer.ToString)

        ' Set before sending, so a reply that arrives during SendCommand can clear it without
        ' being overwritten afterwards.
        _IsProcessing = True
        With _SearchSocket
            .CommandInfo = CommandInfo

            .SendCommand(.TaskInfo, .CommandInfo)
        End With
        DisplayMsg("Query sent waiting for server..")

        ' DoEvents keeps the form processing messages, which lets the reply callbacks run and also
        ' lets other form events run while waiting.
        Do Until _IsProcessing = False
            Application.DoEvents()
        Loop

        Return strErrMess


    End Function
    ''' <summary>
    ''' Sends a delete request to the server for an other assignment
    ''' in the assignment master file.
    ''' </summary>
    ''' <param name="SearchSocket">Socket proxy that sends the delete request.</param>
    ''' <param name="row">DataGridViewRow: the assignment to delete.</param>
    Protected Friend Function DeleteOtherAssignment(ByRef SearchSocket As TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy, ByVal row As DataGridViewRow) As String

        ' Sends command 03 option 03 with the padded district and upper-cased code, then waits the
        ' same way as SaveOtherAssignment; it returns Nothing.
        Dim strErrMess As String = Nothing
        ' Example: district "7" and code "ab1" give the buffer "007AB1".
        Dim sndBuffer As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.ToString.PadLeft(3, CChar("0"c)) + row.Cells(0).Value.ToString.ToUpper

        ' Instruct the client's socket not to cache the records received 
        ' from the XDS server.
        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.NO_CACHING

        ' Instruct the client's socket to clear all the previously cached records. This does
        ' not have to be invoked if the caching mode is turned off.
        _HRSCB.ResetRecords()

        DisplayMsg("Registering Callback Delegate..")

        ' Declare the delegate for the NotifyProcessCommand event.
        ' This event will be triggered whenever the Message Header
        ' is processed.
        AddHandler _HRSCB.NotifyProcessCommand, New HRSocketCallBack.NotifyProcessCommandEventHandler(AddressOf ProcessDatabaseReturn)

        ' Register the timeout event handler
        AddHandler _HRSCB.NotifyServerTimeout, New HRSocketCallBack.NotifyServerTimeoutEventHandler(AddressOf HandleTimeout)

        DisplayMsg("Sending query to server..")

        ' Set the pointer variable SearchSock to point to the socket that
        ' will be used by this form.
        _SearchSocket = SearchSocket

        ' Initialize the receiving socket's TaskInfo structure that contains
        ' the information that identifies the currently process client 
        _SearchSocket.TaskInfo = New TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures.ServerTaskInfo("HRE", _
                        "HRPAT", "GENERAL")

        ' "03" and "03" are the command and option that ProcessDatabaseReturn handles as a delete
        ' reply.
        Dim CommandInfo As New TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures.ServerCommandInfo _
                            (_SearchSocket.TaskInfo, "03", "03", "00", "N", sndBuffer)

        _IsProcessing = True
        With _SearchSocket
            .CommandInfo = CommandInfo

            .SendCommand(.TaskInfo, .CommandInfo)
        End With
        DisplayMsg("Query sent waiting for server..")

        Do Until _IsProcessing = False
            Application.DoEvents()
        Loop

        Return strErrMess

    End Function

    ''' <summary>
    ''' Upper-cases the code column as values change and marks the form dirty, ignoring changes made
    ''' before load ends.
    ''' </summary>
    Private Sub qgrdOtherAssignments_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles qgrdOtherAssignments.CellValueChanged

        If booScreenLoaded = True Then
            If e.ColumnIndex = 0 AndAlso qgrdOtherAssignments.Item(e.ColumnIndex, e.RowIndex).Value.ToString <> qgrdOtherAssignments.Item(e.ColumnIndex, e.RowIndex).Value.ToString.ToUpper Then
                ' Setting the value raises this event again; the new value already equals its
                ' upper-case form, so the second pass only sets the dirty flag. Example: "ab1"
                ' becomes "AB1".
                qgrdOtherAssignments.Item(e.ColumnIndex, e.RowIndex).Value = qgrdOtherAssignments.Item(e.ColumnIndex, e.RowIndex).Value.ToString.ToUpper
            End If
            _IsDirty = True
        End If

    End Sub

    ''' <summary>
    ''' Each step has its own Try, so a failure shows a message box and the next step still runs.
    ''' </summary>
    Private Sub tlsbReport_Click(sender As Object, e As EventArgs) Handles tlsbReport.Click, tsmReport.Click

        Try
            ' The report form is opened with the "pat100" selection loaded.
            frmReport.LoadSelection("pat100")
        Catch
            MsgBox("problem setting up frmreport")
        End Try

        Try
            Call TELTANORSystem.TELTANORNetBase.TELTANORGlobal.CloseProgress()
        Catch
            MsgBox("problem closing progress")
        End Try

        Try
            frmReport.Show()
        Catch
            MsgBox("problem doing application.run frmreport")
        End Try

    End Sub

    Private Sub LoadSettings()

        LoadFormDemensions()

    End Sub

    ''' <summary>
    ''' Restores location from settings, falling back to (0, 0) if reading them throws. Size uses
    ''' the saved width and height when the width setting is present, otherwise 400 by 500, and an
    ''' exception leaves the designer size. The result is then passed to ValidateFormSizing with the
    ''' fixed values shown.
    ''' </summary>
    Private Sub LoadFormDemensions()

        Try
            Dim X As Integer = settingsPAT010FormX
            Dim Y As Integer = settingsPAT010FormY

            Dim P As New Point(X, Y)
            Me.Location = P
        Catch ex As Exception
            Me.Location = New Point(0, 0)
        End Try

        Try
            'Default form size set in design
            If Not settingsPAT010FormWidth Is Nothing Then
                Dim W As Integer = settingsPAT010FormWidth
                Dim H As Integer = settingsPAT010FormHeight
                Me.Width = W
                Me.Height = H
            Else
                Me.Width = 400
                Me.Height = 500
            End If
        Catch ex As Exception

        End Try

        TELTANORSystem.TELTANORNetBase.CoreRoutines.ValidateFormSizing(Me, 400, 300, 0, 0, -1, -1, -1, -1)

    End Sub

    ''' <summary>
    ''' Output is produced by the grid control's own OutputGrid.
    ''' </summary>
    Private Sub tsbGridoutput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbGridoutput.Click, tsmPrintGrid.Click

        qgrdOtherAssignments.OutputGrid()

    End Sub

    ''' <summary>
    ''' Only records the choice; the settings are cleared when the form closes, in SaveSettings.
    ''' DefaultButton2 makes No the default, and any answer but Yes sets the flag back to False.
    ''' </summary>
    Private Sub mnuClearSettings_Click(sender As Object, e As EventArgs) Handles mnuClearSettings.Click

        Dim msg As New System.Text.StringBuilder
        msg.AppendLine("This action will delete all your custom settings for this application.")
        msg.AppendLine("Are you sure you want to proceed?")
        booClearSettingsOnExit = (MsgBox(msg.ToString, CType(MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, MsgBoxStyle), "Confirm Settings Deletion") = vbYes)

    End Sub

End Class
