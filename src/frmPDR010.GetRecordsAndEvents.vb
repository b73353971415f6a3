' Runs the three-tab maintenance screen of frmPDR010, which covers system IDs, programs and rule
' sets: it fetches each tab's data from the server, guards tab switches against unsaved edits,
' applies per-tab user rights to the toolbar and menu, and tidies combo box entries. Each Get
' method clears its DataTable, resets the cached records of _HRSCB and registers handlers on it,
' then sends a command through a socket proxy. It then pumps messages until _IsProcessing is
' cleared. The Selecting handler optionally saves the tab being left and loads the tab being
' entered, then queues CheckButtonSecurity to run after the switch. State is shared through
' _IsDirty, strCurrentTab, the warning flags, and dtProgram, which is reused as a working table by
' several loads.
Imports TELTANORSystem
Imports TELTANORSystem.ConstantsAndStructures
Imports TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.Shared
Imports TELTANORSystem.GUI.Controls
Imports System.Data.Common
Imports TELTANORSystem.Rest
Imports TELTANORSystem.TELTANORNetDatabases
Imports System.Text

Partial Public Class frmPDR010
    Inherits System.Windows.Forms.Form

#Region "ToolStripMenue-Buttons-Event"
    ''' <summary>
    ''' Deletes on the active tab only; one handler serves both the toolbar button and the menu
    ''' item. Failures from any branch, including a missing current row, end in the Catch message.
    ''' </summary>
    Private Sub tsbDeleteRow_Click(sender As System.Object, e As System.EventArgs) Handles tsmDeleteRow.Click, tsbDeleteRow.Click
        Try

            If Me.tabctrlReports.SelectedTab.Name = "tbSystemID" Then
                ' Rows already stored on the server are deleted through DeleteID. Rows that exist
                ' only in the grid are just removed. If there is no current row, the lookup throws
                ' and the Catch reports the error to the user.
                If Me.qgrdID.CurrentRow.Cells("Record Exists").Value.ToString = "Y" Then
                    DeleteID(_MySocketProxy)
                Else
                    Me.qgrdID.RemoveRow(Me.qgrdID.CurrentRow)
                End If
            ElseIf Me.tabctrlReports.SelectedTab.Name = "tbRules" Then
                ' Removing a rules or programs row only changes the grid, so the tab is marked
                ' dirty and the removal reaches the server at the next save.
                Me.qgrdRules.RemoveRow(Me.qgrdRules.CurrentRow)
                _IsDirty = True
            ElseIf Me.tabctrlReports.SelectedTab.Name = "tbPrograms" Then
                ' The programs grid is addressed by its RowIndex property, whereas the other grids
                ' use CurrentRow.
                Me.qgrdPrograms.RemoveRow(Me.qgrdPrograms.RowIndex)
                _IsDirty = True
            End If

        Catch ex As Exception
            ' The exception text is appended so the user sees why the delete failed; the grids
            ' stay as they were before the failing call.
            MsgBox("The row could not be deleted: " & ex.Message)
        End Try
    End Sub

#End Region

#Region "Get-processing"
    ''' <summary>
    ''' This function sends the request for the cross reference information, but doesn't display it.
    ''' The control is returned, and the form is displayed in ProcessDatabaseReturn after all the
    ''' records are returned and processed.
    ''' </summary>
    ''' <param name="SearchSocket"></param>
    ''' <remarks></remarks>
    Protected Friend Function GetIDs(ByRef SearchSocket As TELTANORSocketProxy) As String
        Dim strSendString As String
        Dim CmdInfo As ServerCommandInfo
        Dim strIDs As String = Nothing

        'sets the datatable to null so that the records retrieved will then be put it.
        Declarations.dtID.Rows.Clear()

        ' The ID list request sends a two-space payload; the command code "03" below is what
        ' separates it from the program and rule set requests.
        strSendString = "  "

        ' Records are cached and the previous cache is emptied before the handlers are attached,
        ' so replies from an earlier request are not mixed into this result.
        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()

        'register the callback methods
        DisplayMsg("Registering Callback Delegate..")

        ' Both the per-record notification and the completion notification go to
        ' ProcessDatabaseReturn, so that one handler sees every reply; a server timeout goes to
        ' HandleTimeout instead.
        AddHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessDatabaseReturn
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessDatabaseReturn
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout

        'now make the request
        DisplayMsg("Sending query to server..")
        ' The proxy is kept in _SearchSocket, the same field whose TaskInfo and CommandInfo are
        ' filled and sent below.
        _SearchSocket = SearchSocket
        _SearchSocket.TaskInfo = New ServerTaskInfo("HRE", "PRDMNT", "GENERAL")

        CmdInfo = New ServerCommandInfo(_SearchSocket.TaskInfo, "03", "01", "00", "N", strSendString)

        ' The flag is raised before SendCommand, so a reply that clears it cannot be followed by
        ' the flag being raised again. That would leave the wait loop below spinning.
        _IsProcessing = True

        With _SearchSocket
            .CommandInfo = CmdInfo
            .SendCommand(.TaskInfo, .CommandInfo)
        End With

        DisplayMsg("Query sent waiting for server..")

        'if it's processing there is a record waiting.
        While _IsProcessing
            ' Blocks the caller while keeping the form responsive; the method does not continue
            ' until _IsProcessing is set False elsewhere.
            Application.DoEvents()
        End While

        'Declarations.dtID sorts the view of the datatable, but then needs to be converted to 
        'table format again and datatable altered to view.
        Dim dv As DataView = New DataView(Declarations.dtID)
        ' Rows are ordered by System ID first, then Name, then Group, then Record Exists. For
        ' example, ID "AB" with name "Z" comes before ID "AC" with name "A".
        dv.Sort = "System ID, Name, Group, Record Exists asc"
        ' ToTable builds a new table in the sorted order, and dtID is pointed at that new table
        ' rather than reordered in place.
        Declarations.dtID = dv.ToTable
        ' AcceptChanges marks every fetched row Unchanged, so only edits made after loading count
        ' as changes.
        Declarations.dtID.AcceptChanges()
        ' A fresh load is the baseline for unsaved changes, so the form starts clean.
        _IsDirty = False

        Return strIDs
    End Function
    ''' <summary>
    ''' Retrieves the Program information from the server registering the callback method
    ''' ProcessDatabaseReturn
    ''' </summary>
    ''' <param name="SearchSocket"></param>
    ''' <remarks></remarks>
    Public Function GetProgramsID(ByRef SearchSocket As TELTANORSocketProxy, ByVal ID As String) As String
        Dim strSendString As String
        Dim CmdInfo As ServerCommandInfo
        Dim strPrograms As String = Nothing
        'sets the datatable to null so that the records retrieved will then be put it.
        dtProgram.Rows.Clear()

        ' The system ID is the entire payload, sent without padding, unlike the fixed-width rule
        ' set request.
        strSendString = ID

        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()
        AddHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessDatabaseReturn
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessDatabaseReturn
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout


        'now make the request
        socketproxy = SearchSocket
        socketproxy.TaskInfo = New ServerTaskInfo("HRE", "PRDMNT", "GENERAL")

        ' Command code "04" selects the program request; the task info is the same as for the
        ' other two requests.
        CmdInfo = New ServerCommandInfo(socketproxy.TaskInfo, "04", "01", "00", "N", strSendString)

        _IsProcessing = True

        With socketproxy
            .CommandInfo = CmdInfo
            .SendCommand(.TaskInfo, .CommandInfo)
        End With

        'if it's processing there is a record waiting.
        While _IsProcessing
            Application.DoEvents()
        End While

        Return strPrograms
    End Function
    ''' <summary>
    ''' Requests the rule sets for the current rule set system ID and the selected program, filling
    ''' dtRules through the same send-and-wait pattern as the other Get methods.
    ''' </summary>
    Public Function GetRuleSets(ByRef SearchSocket As TELTANORSocketProxy) As String
        Dim strSendString As String
        Dim CmdInfo As ServerCommandInfo
        Dim strRuleSet As String = Nothing

        dtRules.Rows.Clear()
        ' The payload is "G", then the ID padded to 2 characters, then the program padded to 8.
        ' For example, ID "A" and program "PAY" give "GA PAY     " (11 characters). PadRight never
        ' shortens a value, so longer values widen the payload.
        strSendString = "G"
        strSendString &= strCurrentIDRS.PadRight(2, " "c)
        ' qcmbProgram must have a selection; calling ToString on a missing value throws before
        ' anything is sent.
        strSendString &= qcmbProgram.SelectedValue.ToString.PadRight(8, " "c)

        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()
        AddHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessDatabaseReturn
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessDatabaseReturn
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout

        'now make the request
        socketproxy = SearchSocket
        socketproxy.TaskInfo = New ServerTaskInfo("HRE", "PRDMNT", "GENERAL")

        ' Command code "05" selects the rule set request.
        CmdInfo = New ServerCommandInfo(socketproxy.TaskInfo, "05", "01", "00", "N", strSendString)

        _IsProcessing = True

        With socketproxy
            .CommandInfo = CmdInfo
            .SendCommand(.TaskInfo, .CommandInfo)
        End With

        'if it's processing there is a record waiting.

        While _IsProcessing
            Application.DoEvents()
        End While
        Return strRuleSet

    End Function
#End Region

#Region "tabctrl"
    ''' <summary>
    ''' Runs before a tab change. It can cancel the change, save the tab being left, load the data
    ''' and combo lists of the tab being entered, and queue the rights check.
    ''' </summary>
    Private Sub tabctrlReports_Selecting(sender As Object, e As TabControlCancelEventArgs) Handles tabctrlReports.Selecting
        Dim strCurrTab As String
        Dim IntButtonWasClicked As DialogResult

        ' An index of -1 means there is no target page, so there is nothing to save or load.
        If e.TabPageIndex = -1 Then
            Exit Sub
        End If

        ' A clean form skips the prompt and is handled exactly like a "No" answer.
        If _IsDirty = False Then
            IntButtonWasClicked = DialogResult.No
        Else
            IntButtonWasClicked = MessageBox.Show("You have unsaved changes in this form. Do you want to save them before closing?", "Save Dialog", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
        End If

        ' Cancel keeps the user on the current tab with the edits intact.
        If IntButtonWasClicked = DialogResult.Cancel Then
            e.Cancel = True
            Exit Sub
        ElseIf IntButtonWasClicked = DialogResult.Yes Then
            ' This saves the tab being left, not e.TabPage. When a save goes through, the tab
            ' being entered is then loaded below, as on a "No" answer.
            Dim strPreviousTab As String = strCurrentTab
            Select Case strPreviousTab
                Case "tbSystemID"
                    UpdateID(_MySocketProxy)
                    ' If the save leaves a group warning set, the switch is cancelled so the user
                    ' stays with the data that needs attention.
                    If _GroupWarningGiven Then
                        e.Cancel = True
                        Exit Sub
                    End If
                Case "tbRules"

                    UpdateRules()
                    ' On the rules tab, either a group warning or a user warning cancels the
                    ' switch.
                    If _GroupWarningGiven Or _UserWarningGiven Then
                        e.Cancel = True
                        Exit Sub
                    End If
                    DisplayMsg("Record update complete")
                Case "tbPrograms"


                    UpdatePrograms()
                    If _GroupWarningGiven = True Then
                        e.Cancel = True
                        Exit Sub
                    End If
                    DisplayMsg("Record update complete")
            End Select
        End If
        ' This point is reached only when the switch goes ahead, because every cancelling path
        ' above exits the Sub.
        If Not e.Cancel Then

            strCurrTab = e.TabPage.Name

            Select Case strCurrTab
                Case "tbSystemID"
                    ' The ID tab reloads from the server every time it is entered, then reapplies
                    ' its grid layout.
                    GetSystemID(_MySocketProxy)
                    SetupGridSettingsID()
                    DisplayMsg("")

                Case "tbPrograms"
                    ' Programs can only be listed for a chosen system ID; that ID is remembered in
                    ' strCurrentID.
                    If Me.qcmbSystemID.SelectedValue IsNot Nothing Then
                        GetProgramsID(_MySocketProxy, Me.qcmbSystemID.SelectedValue.ToString)
                        strCurrentID = Me.qcmbSystemID.SelectedValue.ToString

                        ' CheckButtonSecurity runs once this switch completes and resets these
                        ' buttons, so the user's rights decide their final state.
                        tsbDeleteRow.Enabled = True
                        tsmDeleteRow.Enabled = True
                        tlStrpBttnSave.Enabled = True
                        tsmSave.Enabled = True
                        tlStrpBttnAdd.Enabled = True
                        tsmAddRow.Enabled = True
                        tlStrpBttnDelete.Enabled = True
                        tsmDelete.Enabled = True

                    Else
                        ' Without a system ID, the program table is emptied and every editing
                        ' action is turned off.
                        dtProgram.Rows.Clear()
                        tsbDeleteRow.Enabled = False
                        tsmDeleteRow.Enabled = False
                        tlStrpBttnAdd.Enabled = False
                        tsmAddRow.Enabled = False
                        tlStrpBttnDelete.Enabled = False
                        tsmDelete.Enabled = False
                        tlStrpBttnSave.Enabled = False
                        tsmSave.Enabled = False
                    End If

                    ' dtProgramPT gets its own copy of the programs just loaded.
                    dtProgramPT = dtProgram.Copy
                    SetupGridSettings()
                    DisplayMsg("")

                Case "tbRules"
                    Dim SortDataView As DataView

                    If Me.qcmbSystemIDRS.SelectedValue IsNot Nothing Then
                        ' Loads the programs of the rule set system ID into dtProgram, the same
                        ' table the programs tab uses.
                        GetProgramsID(_MySocketProxy, Me.qcmbSystemIDRS.SelectedValue.ToString)

                        tsbDeleteRow.Enabled = True
                        tsmDeleteRow.Enabled = True
                        tlStrpBttnSave.Enabled = True
                        tsmSave.Enabled = True
                        tlStrpBttnAdd.Enabled = True
                        tsmAddRow.Enabled = True
                        tlStrpBttnDelete.Enabled = True
                        tsmDelete.Enabled = True
                        tsbSaveAndNext.Enabled = True
                        tsmSaveAndNext.Enabled = True
                        tlStrpBttnCopyRules.Enabled = True
                        tsmCopyRules.Enabled = True
                        tsmGetRules.Enabled = True
                        tlStrpBttnGetRules.Enabled = True

                    Else
                        dtProgram.Rows.Clear()
                        tsbDeleteRow.Enabled = False
                        tsmDeleteRow.Enabled = False
                        tlStrpBttnAdd.Enabled = False
                        tsmAddRow.Enabled = False
                        tlStrpBttnDelete.Enabled = False
                        tsmDelete.Enabled = False
                        tlStrpBttnSave.Enabled = False
                        tsmSave.Enabled = False
                        tsbSaveAndNext.Enabled = False
                        tsmSaveAndNext.Enabled = False
                        tlStrpBttnCopyRules.Enabled = False
                        tsmCopyRules.Enabled = False
                        tsmGetRules.Enabled = False
                        tlStrpBttnGetRules.Enabled = False
                    End If

                    dtProgramRS = dtProgram.Copy
                    SortDataView = New DataView(dtProgram)
                    SortDataView.Sort = "Program"
                    ' The main program combo is bound to a copy sorted by Program, taken before
                    ' the next fetch overwrites dtProgram.
                    dtProgramRS = SortDataView.ToTable

                    With Me.qcmbProgram
                        .DataSource = dtProgramRS
                        .DisplayMember = "Program"
                        .ValueMember = "Program"
                    End With

                    ' A second fetch for the copy-target system ID replaces dtProgram's contents.
                    ' When no copy target is chosen, dtProgram still holds the first list, so both
                    ' program combos show the same programs.
                    If Me.qcmbSystemIDRSCopy.SelectedValue IsNot Nothing Then
                        GetProgramsID(_MySocketProxy, Me.qcmbSystemIDRSCopy.SelectedValue.ToString)
                    End If

                    dtProgramRSCopy = dtProgram.Copy
                    SortDataView = New DataView(dtProgramRSCopy)
                    SortDataView.Sort = "Program"
                    dtProgramRSCopy = SortDataView.ToTable

                    With Me.qcmbProgramCopy
                        .DataSource = dtProgramRSCopy
                        .DisplayMember = "Program"
                        .ValueMember = "Program"
                    End With
                    ' Both controls are enabled by default and disabled again below when there are
                    ' no programs.
                    Me.qcmbProgram.Enabled = True
                    Me.UcMFRuleSet1.Enabled = True

                    ' An ID with no programs cannot hold rule sets, so the program combo, the
                    ' rules grid and the rule set control are all cleared and disabled.
                    If dtProgramRS.Rows.Count = 0 Then
                        ' This check reads the currently selected tab rather than e.TabPage, so
                        ' the message and DisableEnableRuleButtons depend on which tab is shown at
                        ' that moment.
                        If Me.tabctrlReports.SelectedTab.Name = "tbRules" Then
                            DisplayMsg("This System ID has no programs entered.  Programs must be associated with an ID before Rule Sets may be added.")
                            DisableEnableRuleButtons(False)
                        End If
                        Me.qcmbProgram.Enabled = False
                        Me.qcmbProgram.DataSource = Nothing
                        dtProgramRS.Rows.Clear()
                        Me.qgrdRules.Enabled = False
                        dtRules.Rows.Clear()
                        SetupRuleGrid()

                        Me.UcMFRuleSet1.ClearField()
                        Me.UcMFRuleSet1.Enabled = False

                    Else
                        Me.qgrdRules.Enabled = True
                        Me.UcMFRuleSet1.Enabled = True
                    End If
                    ' The rules grid always starts empty on entry; rules are loaded only on
                    ' request, which is why the message below points to Retrieve Data.
                    dtRules.Rows.Clear()
                    SetupRuleGrid()

                    If DoesRuleExist() Then
                        DisplayMsg("Record exists.  Please use Retrieve Data to load the record.")
                    End If

            End Select
        End If
        ' Records the tab now entered; the Yes branch uses this value the next time to know which
        ' tab to save.
        strCurrentTab = e.TabPage.Name
        ' Edits that were declined with "No" are discarded here, since the entered tab was just
        ' reloaded.
        _IsDirty = False
        ' BeginInvoke defers the rights check until the tab change has finished, so
        ' CheckButtonSecurity reads the new tab as SelectedTab. It also runs after the button
        ' enabling done above, so the rights decide the final state.
        Me.BeginInvoke(New MethodInvoker(AddressOf CheckButtonSecurity))

    End Sub

#End Region

#Region "Check-Button-Security"
    ''' <summary>
    ''' This sub routine checks the button security level for each of the varying tabs and
    ''' disables/enables the appropriate buttons.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub CheckButtonSecurity()

        ' Every button and menu item starts enabled. Each tab then only turns things off, so a tab
        ' switch never carries restrictions over from the previous tab.
        Me.tlStrpBttnSave.Enabled = True
        Me.tsmSave.Enabled = True
        Me.tlStrpBttnAdd.Enabled = True
        Me.tsmAddRow.Enabled = True
        Me.tsbDeleteRow.Enabled = True
        Me.tsmDelete.Enabled = True

        Me.tlStrpBttnDelete.Enabled = True
        Me.tsbDeleteRow.Enabled = True
        Me.tsmDeleteRow.Enabled = True

        Me.tsmCopyRules.Enabled = True
        Me.tsmGetRules.Enabled = True
        Me.tlStrpBttnGetRules.Enabled = True
        Me.tlStrpBttnCopyRules.Enabled = True

        Me.tsbSaveAndNext.Enabled = True
        Me.tsmSaveAndNext.Enabled = True

        ' Character 5 of usersecPRD010 gates the report button, and only "Y" allows it. Because
        ' this method never re-enables the report button, a string shorter than 5 characters
        ' leaves it disabled.
        If Mid(usersecPRD010, 5, 1) <> "Y" Then
            tlsbReport.Enabled = False
        End If

        ' Relies on SelectedTab already being the new tab, which the deferred call from the
        ' Selecting handler provides.
        Select Case Me.tabctrlReports.SelectedTab.Name

            Case "tbSystemID"
                Me.tsbDeleteRow.Enabled = False
                Me.tsmDeleteRow.Enabled = False
                Me.tsmCopyRules.Enabled = False
                Me.tlStrpBttnCopyRules.Enabled = False
                Me.tsbSaveAndNext.Enabled = False
                Me.tsmSaveAndNext.Enabled = False
                Me.tsmGetRules.Enabled = False
                Me.tlStrpBttnGetRules.Enabled = False


                ' Character 2 holds the ID tab's level. "1" makes it read-only, and "2" and "3"
                ' remove only the record-level delete, because row delete is already off on this
                ' tab. Any other value, including a string too short to reach that position,
                ' leaves full rights.
                Select Case Mid(usersecPRD010, 2, 1)

                    Case "1"
                        'primary administrator
                        Me.qgrdID.Editable = False
                        Me.tlStrpBttnSave.Enabled = False
                        Me.tsmSave.Enabled = False
                        Me.tlStrpBttnAdd.Enabled = False
                        Me.tsmAddRow.Enabled = False
                        tsmDelete.Enabled = False
                        Me.tlStrpBttnDelete.Enabled = False

                    Case "2"
                        'can't delete anything
                        tsmDelete.Enabled = False
                        Me.tlStrpBttnDelete.Enabled = False

                    Case "3"
                        'can delete only rows
                        tsmDelete.Enabled = False
                        Me.tlStrpBttnDelete.Enabled = False
                End Select

            Case "tbRules"

                ' Character 4 holds the rules tab's level. "1" is read-only, "2" removes both row
                ' and record delete, and "3" removes only record delete.
                Select Case Mid(usersecPRD010, 4, 1)

                    Case "1"
                        'primary administrator
                        Me.qgrdRules.Editable = False
                        Me.tlStrpBttnSave.Enabled = False
                        Me.tsmSave.Enabled = False
                        Me.tlStrpBttnAdd.Enabled = False
                        Me.tsmAddRow.Enabled = False
                        Me.tsbDeleteRow.Enabled = False
                        Me.tsmDelete.Enabled = False
                        Me.tlStrpBttnDelete.Enabled = False
                        Me.tsmDeleteRow.Enabled = False
                        Me.tsbSaveAndNext.Enabled = False
                        Me.tsmSaveAndNext.Enabled = False

                    Case "2"
                        'can't delete anything
                        Me.tsbDeleteRow.Enabled = False
                        Me.tsmDeleteRow.Enabled = False
                        Me.tsmDelete.Enabled = False
                        Me.tlStrpBttnDelete.Enabled = False

                    Case "3"
                        'can delete only rows
                        Me.tsmDelete.Enabled = False
                        Me.tlStrpBttnDelete.Enabled = False
                End Select
                ' Even with full rights, no rules action is offered until both a system ID and a
                ' program are selected.
                If Me.qcmbSystemIDRS.SelectedValue Is Nothing Or Me.qcmbProgram.SelectedValue Is Nothing Then

                    Me.tsbDeleteRow.Enabled = False
                    Me.tsmDeleteRow.Enabled = False
                    Me.tlStrpBttnAdd.Enabled = False
                    Me.tsmAddRow.Enabled = False
                    Me.tlStrpBttnDelete.Enabled = False
                    Me.tsmDelete.Enabled = False
                    Me.tlStrpBttnSave.Enabled = False
                    Me.tsmSave.Enabled = False
                    Me.tsbSaveAndNext.Enabled = False
                    Me.tsmSaveAndNext.Enabled = False
                    Me.tlStrpBttnCopyRules.Enabled = False
                    Me.tsmCopyRules.Enabled = False
                    Me.tsmGetRules.Enabled = False
                    Me.tlStrpBttnGetRules.Enabled = False

                End If
            Case "tbPrograms"

                Me.tsmCopyRules.Enabled = False
                Me.tlStrpBttnCopyRules.Enabled = False
                Me.tsbSaveAndNext.Enabled = False
                Me.tsmSaveAndNext.Enabled = False
                Me.tsmGetRules.Enabled = False
                Me.tlStrpBttnGetRules.Enabled = False


                ' Character 3 holds the programs tab's level, with the same meaning of "1", "2"
                ' and "3" as on the rules tab.
                Select Case Mid(usersecPRD010, 3, 1)

                    Case "1"
                        'primary administrator
                        Me.qgrdPrograms.Editable = False
                        Me.tlStrpBttnSave.Enabled = False
                        Me.tsmSave.Enabled = False
                        Me.tlStrpBttnAdd.Enabled = False
                        Me.tsmAddRow.Enabled = False
                        Me.tsbDeleteRow.Enabled = False
                        Me.tsmDeleteRow.Enabled = False
                        Me.tlStrpBttnDelete.Enabled = False
                        Me.tsmDelete.Enabled = False

                    Case "2"
                        'can't delete anything
                        Me.tsbDeleteRow.Enabled = False
                        Me.tsmDelete.Enabled = False
                        Me.tlStrpBttnDelete.Enabled = False
                        Me.tsmDeleteRow.Enabled = False

                    Case "3"
                        'can delete only rows
                        Me.tsmDelete.Enabled = False
                        Me.tlStrpBttnDelete.Enabled = False

                End Select
                ' The programs tab needs only a system ID; without one, editing and saving are
                ' off.
                If Me.qcmbSystemID.SelectedValue Is Nothing Then
                    Me.tsbDeleteRow.Enabled = False
                    Me.tsmDeleteRow.Enabled = False
                    Me.tlStrpBttnAdd.Enabled = False
                    Me.tsmAddRow.Enabled = False
                    Me.tlStrpBttnDelete.Enabled = False
                    Me.tsmDelete.Enabled = False
                    Me.tlStrpBttnSave.Enabled = False
                    Me.tsmSave.Enabled = False
                End If
        End Select
    End Sub

#End Region

#Region "datagridview - celvaluechange"
    ''' <summary>
    ''' Any edit in a data row marks the row changed and the form dirty; the header row (index -1)
    ''' is ignored.
    ''' </summary>
    Private Sub qgrdID_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles qgrdID.CellValueChanged
        If e.RowIndex <> -1 Then
            ' Column 4 is set to "yes" to flag the row as changed; it is addressed by position,
            ' not by name.
            qgrdID.SetCellValue(4, e.RowIndex, "yes")
            ' The group warning flag is reset so the next save checks the edited data again.
            _GroupWarningGiven = False
            _IsDirty = True
        End If
    End Sub

#End Region

#Region "Menue-Buttons-Events"
    ''' <summary>
    ''' Opens the report for the active tab: "prd100" for IDs, "prd120" for rules and "prd110" for
    ''' programs.
    ''' </summary>
    Private Sub tlsbReport_Click(sender As System.Object, e As System.EventArgs) Handles tlsbReport.Click

        Select Case Me.tabctrlReports.SelectedTab.Name

            Case "tbSystemID"

                ' Each step has its own Try, so a failure in loading, closing the progress display
                ' or showing still lets the later steps run, each with its own message.
                Try
                    frmReport.LoadSelection("prd100")
                Catch ex As Exception
                    MsgBox("problem setting up frmreport")
                End Try
                Try
                    TELTANORGlobal.CloseProgress()
                Catch ex As Exception
                    MsgBox("problem closing progress")
                End Try
                Try
                    frmReport.Show()
                Catch ex As Exception
                    MsgBox("problem doing application.run frmreport")
                End Try

            Case "tbRules"
                Try
                    frmReport.LoadSelection("prd120")
                Catch ex As Exception
                    MsgBox("problem setting up frmreport")
                End Try
                Try
                    TELTANORGlobal.CloseProgress()
                Catch ex As Exception
                    MsgBox("problem closing progress")
                End Try
                Try
                    frmReport.Show()
                Catch ex As Exception
                    MsgBox("problem doing application.run frmreport")
                End Try

            Case "tbPrograms"
                Try
                    frmReport.LoadSelection("prd110")
                Catch ex As Exception
                    MsgBox("problem setting up frmreport")
                End Try
                Try
                    TELTANORGlobal.CloseProgress()
                Catch ex As Exception
                    MsgBox("problem closing progress")
                End Try
                Try
                    frmReport.Show()
                Catch ex As Exception
                    MsgBox("problem doing application.run frmreport")
                End Try


        End Select
    End Sub

#End Region

#Region "ComboBoxes"
    ''' <summary>
    ''' Snaps typed system ID text to a list entry when focus leaves. The text is padded to 2
    ''' characters, upper-cased and cut to 2, so "a" becomes "A " and "abc" becomes "AB".
    ''' </summary>
    Private Sub qcmbCombo_LostFocus(sender As Object, e As System.EventArgs) Handles qcmbSystemID.LostFocus, qcmbSystemIDRS.LostFocus, qcmbSystemIDRSCopy.LostFocus
        Dim qcmb As TELTANORComboBox
        qcmb = DirectCast(sender, TELTANORComboBox)

        'if the user enters text and presses tab instead of clicking on the 
        'combobox to choose a program there won't be an item actually selected.
        'so this automatically highlights the top item in the combobox so that 
        'it will always have a value.
        qcmb.SelectedItem = Mid(qcmb.Text.PadRight(2, " "c).ToUpper, 1, 2)
        ' The fallback to index 0 throws when the list is empty; the empty Catch then leaves the
        ' combo without a selection.
        Try
            If qcmb.SelectedItem Is Nothing Then
                qcmb.SelectedIndex = 0
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Matches typed program text against the list using an 8-character form: "pay" becomes "PAY
    ''' ". FindStringExact needs the whole item text to match, trailing spaces included, and returns
    ''' -1 when nothing matches, which clears the selection before the fallback.
    ''' </summary>
    Private Sub qcmbProgram_LostFocus(sender As Object, e As System.EventArgs) Handles qcmbProgram.LostFocus, qcmbProgramCopy.LostFocus
        Dim qcmb As TELTANORComboBox
        qcmb = DirectCast(sender, TELTANORComboBox)

        'if the user enters text and presses tab instead of clicking on the 
        'combobox to choose a program there won't be an item actually selected.
        'so this automatically highlights the top item in the combobox so that 
        'it will always have a value.
        qcmb.SelectedIndex = qcmb.FindStringExact(Mid(qcmb.Text.PadRight(8, " "c).ToUpper, 1, 8))
        ' As for the ID combos, an empty list makes the fallback throw, and the Catch leaves the
        ' combo without a selection.
        Try
            If qcmb.SelectedItem Is Nothing Then
                qcmb.SelectedIndex = 0
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same snapping for rule sets, using 6 characters: "r1" becomes "R1    ", and longer text is
    ''' cut to 6.
    ''' </summary>
    Private Sub qcmbRuleset_LostFocus(sender As Object, e As System.EventArgs) Handles qcmbRuleSet.LostFocus
        Dim qcmb As TELTANORComboBox
        qcmb = DirectCast(sender, TELTANORComboBox)

        'if the user enters text and presses tab instead of clicking on the 
        'combobox to choose a program there won't be an item actually selected.
        'so this automatically highlights the top item in the combobox so that 
        'it will always have a value.
        qcmb.SelectedItem = Mid(qcmb.Text.PadRight(6, " "c).ToUpper, 1, 6)

        Try
            If qcmb.SelectedItem Is Nothing Then
                qcmb.SelectedIndex = 0
            End If
        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region "Keypreview"
    ''' <summary>
    ''' Clears the status message on each key press the form receives, so old messages do not linger
    ''' while the user types.
    ''' </summary>
    Private Sub Form_Keypreview(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        DisplayMsg("")
    End Sub

    Private Sub mnuClearSettings_Click(sender As System.Object, e As System.EventArgs) Handles mnuClearSettings.Click

        Dim strConfirmBuilder As New StringBuilder
        strConfirmBuilder.AppendLine("This action will delete all your custom settings for this application.")
        strConfirmBuilder.AppendLine("Are you sure you want to proceed?")
        ' Only a "Yes" answer sets the flag. The default button is "No", and answering "No" sets
        ' the flag back to False, undoing an earlier "Yes". Nothing is deleted in this handler.
        Declarations.booClearSettingsOnExit = MsgBox(strConfirmBuilder.ToString, MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2, "Confirm Settings Deletion") = MsgBoxResult.Yes

    End Sub
#End Region

End Class
