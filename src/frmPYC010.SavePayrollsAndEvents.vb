' Loads and saves payroll definitions and pay-rule rows for this form by exchanging fixed-layout
' commands with the server over a socket proxy, and handles the tab, grid, radio-button and combo
' events that decide what is shown and editable. A save runs in three steps: a first call sends a
' header with the selection key and row count, a second call is repeated to send the grid rows in
' batches of 25, and a third call with an empty payload closes the sequence. The batches share
' intRowCount, which the caller must reset to 0 before the first batch. Each call resets the
' callback cache, registers ProcessDatabaseReturn and HandleTimeout, sends the command, and pumps
' Windows messages until _IsProcessing turns False. The tab Selecting handler runs these sequences
' when the user chooses to save, then applies that tab's permissions from usersecPYC010.
Imports TELTANORSystem.Databases.PERPAY
Imports TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures
Imports TELTANORSystem.GUI
Imports TELTANORSystem.TELTANORNetBase

Partial Public Class frmPYC010
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sends the next batch of at most 25 rule rows from qgrdRules, starting at intRowCount, and
    ''' returns True while more rows remain after this batch, so callers loop on it until it returns
    ''' False.
    ''' </summary>
    Protected Friend Function SaveRulesSecondCall(ByRef SearchSocket As TELTANORSocketProxy, Optional ByVal booDelete As Boolean = False) As Boolean

        Dim Ctr, RecCount As Integer
        Dim PYHSources As New PYH_D_PAY_REP
        Dim sources As String = ""
        Dim booResult As Boolean

        ' With 60 rows, successive calls send 25 (60-0>25, True), 25 (35>25, True), then 10
        ' (returns False). With exactly 50 rows, the second call sends 25 and returns False
        ' because 25 is not greater than 25. With 0 rows, RecCount is 0 and an empty batch is
        ' still sent.
        If qgrdRules.RowCount - intRowCount > 25 Then
            booResult = True
            RecCount = 25
        Else
            booResult = False
            RecCount = qgrdRules.RowCount - intRowCount
        End If

        If booDelete Then 'NOT NEEDED
            sources = ""
        Else
            ' The record object is reused, and each pass overwrites every field before serialising
            ' it, so no value carries over from the previous row. CDate throws if a date cell does
            ' not parse.
            For Ctr = intRowCount To intRowCount + RecCount - 1
                PYHSources.PyprDiNo = "000"
                PYHSources.PyprDiRepCycle = "000"
                PYHSources.PyprReportCycle = qgrdRules.Item("Report Cycle", Ctr).Value.ToString
                PYHSources.PyprPayName = qgrdRules.Item("Pay Name", Ctr).Value.ToString
                PYHSources.PyprDateStart _
                    = CDate(qgrdRules.Item("Start Date", Ctr).Value.ToString)
                PYHSources.PyprDateEnd = CDate(qgrdRules.Item("End Date", Ctr).Value.ToString)
                PYHSources.PyprType = qgrdRules.Item("Type", Ctr).Value.ToString
                ' Records are serialised in the server's data format and joined end to end, so the
                ' server separates them by record length together with NumberOfRecords.
                sources = sources & PYHSources.AsString(_MySocketProxy.ServerDataType)
            Next
        End If
        ' Resetting the cache before each command keeps records from an earlier command out of
        ' this reply.
        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()
        DisplayMsg("Registering Callback Delegate..")
        ' The same handler takes both per-command and receive-complete notifications, and a
        ' timeout goes to HandleTimeout. These are the routes by which a reply can reach the form
        ' while the wait loop below runs.
        AddHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessDatabaseReturn
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessDatabaseReturn
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        DisplayMsg("Sending query to server..")
        _SearchSocket = SearchSocket
        _SearchSocket.TaskInfo = New ServerTaskInfo("HRE", "HRPHMN", "GENERAL")
        ' Command group "05" with subcommand "04" carries rule batches. The payroll save uses
        ' "06", "07" and "08" in the same group, and "04"/"05" is the payroll query.
        Dim TmpCommand As New ServerCommandInfo(_SearchSocket.TaskInfo, "05",
                                                "04", "00", "N", sources)
        ' The count must match the number of serialised records in sources. On a delete it still
        ' carries the row count even though sources is empty.
        TmpCommand.NumberOfRecords = RecCount.ToString
        _IsProcessing = True
        With _SearchSocket
            .CommandInfo = TmpCommand
            .SendCommand(.TaskInfo, .CommandInfo)
        End With
        DisplayMsg("Query sent waiting for server..")
        ' Busy-waits on the UI thread and calls DoEvents so socket callbacks and repaints keep
        ' running. Control returns only once _IsProcessing is False, which also lets other UI
        ' events, such as clicks, run re-entrantly meanwhile.
        While _IsProcessing
            System.Windows.Forms.Application.DoEvents()
        End While
        ' Advances by a full 25 even when the last batch was shorter. This is harmless only
        ' because that batch returns False and ends the loop.
        intRowCount += 25

        Return booResult

    End Function

    ''' <summary>
    ''' Closes a rule save by sending subcommand "05" with an empty payload after all batches have
    ''' gone. strResult is never assigned, so the return value is Nothing.
    ''' </summary>
    Protected Friend Function SaveRulesThirdCall(ByRef SearchSocket As TELTANORSocketProxy) As String

        Dim strResult As String = Nothing
        Dim strSend As String = ""

        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()
        DisplayMsg("Registering Callback Delegate..")
        AddHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessDatabaseReturn
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessDatabaseReturn
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        DisplayMsg("Sending query to server..")
        _SearchSocket = SearchSocket
        _SearchSocket.TaskInfo = New ServerTaskInfo("HRE", "HRPHMN", "GENERAL")
        Dim TmpCommand As New ServerCommandInfo(_SearchSocket.TaskInfo, "05",
                                                "05", "00", "N", strSend)
        _IsProcessing = True
        With _SearchSocket
            .CommandInfo = TmpCommand
            .SendCommand(.TaskInfo, .CommandInfo)
        End With
        DisplayMsg("Query sent waiting for server..")
        While _IsProcessing
            System.Windows.Forms.Application.DoEvents()
        End While

        Return strResult

    End Function

    ''' <summary>
    ''' Reloads the payroll list for the key chosen by the radio buttons, then sorts the rows, binds
    ''' them to qgrdPayrolls and clears the dirty flag.
    ''' </summary>
    Protected Friend Function GetPayroll(ByRef SearchSocket As TELTANORSocketProxy) As String

        Dim strResult As String = Nothing
        Dim TmpString As String

        'reset table
        dtPayroll.Rows.Clear()
        'setup send string
        TmpString = "000"
        ' The query string is "000" followed by fixed positions: 6 characters of pay name, 12 of
        ' report cycle, then the save ID. Each branch fills its own field and pads the others with
        ' spaces. For example, a rep-cycle query is "000", six spaces, then the cycle value.
        If rbPayrollRepCycle.Checked Then
            TmpString = TmpString & Space(6) & qcmbRepCycle2.SelectedValue.ToString 'Rep Cycle
        ElseIf rbPayrollPayName.Checked Then
            TmpString = TmpString & qcmbPayName2.SelectedValue.ToString & Space(12) '(Pay Name)
        Else
            TmpString = TmpString & Space(18) & qcmbSaveID.Text 'Save ID
        End If
        'send query for file paid data
        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()
        DisplayMsg("Registering Callback Delegate..")
        AddHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessDatabaseReturn
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessDatabaseReturn
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        DisplayMsg("Sending query to server..")
        _SearchSocket = SearchSocket
        _SearchSocket.TaskInfo = New ServerTaskInfo("HRE", "HRPHMN", "GENERAL")
        ' Command "04"/"05" is the payroll query. The returned rows are expected to land in
        ' dtPayroll while the wait loop runs, because the table was cleared above and is read
        ' right after the loop.
        Dim TmpCommand As New ServerCommandInfo(_SearchSocket.TaskInfo, "04",
                                                "05", "00", "N", TmpString)
        _IsProcessing = True
        With _SearchSocket
            .CommandInfo = TmpCommand
            .SendCommand(.TaskInfo, .CommandInfo)
        End With
        DisplayMsg("Query sent waiting for server..")
        While _IsProcessing
            System.Windows.Forms.Application.DoEvents()
        End While
        'sort datatable and set data grid source
        Dim dv As DataView = New DataView(dtPayroll)
        ' ToTable builds a new table in the sorted order, and dtPayroll is replaced by it.
        ' Anything still holding the old table instance, such as an earlier DataSource, no longer
        ' sees later changes.
        dv.Sort = "Report Cycle, Save ID, Pay Name  asc"
        dtPayroll = dv.ToTable
        'setup columns
        dtPayroll.AcceptChanges()
        qgrdPayrolls.DataSource = dtPayroll
        'set column widths and read only
        SetPayrollGrid()
        _IsDirty = False

        Return strResult

    End Function

    ''' <summary>
    ''' Locks the "Description" column (index 1) and the column that holds the current selection
    ''' key, because every row shares that key. The other key columns stay editable. Column widths
    ''' come from the saved settings fields.
    ''' </summary>
    Private Sub SetPayrollGrid()

        Dim Ctr As Integer

        'set grid control defaults
        For Ctr = 0 To qgrdPayrolls.Rows.Count - 1
            qgrdPayrolls.Item(1, Ctr).ReadOnly = True
            ' Column 0 is the report cycle, 2 the save ID and 4 the pay name, which matches the
            ' width assignments below.
            If rbPayrollRepCycle.Checked Then
                qgrdPayrolls.Item(0, Ctr).ReadOnly = True
                qgrdPayrolls.Item(2, Ctr).ReadOnly = False
                qgrdPayrolls.Item(4, Ctr).ReadOnly = False
            ElseIf rbPayrollPayName.Checked Then
                qgrdPayrolls.Item(4, Ctr).ReadOnly = True
                qgrdPayrolls.Item(0, Ctr).ReadOnly = False
                qgrdPayrolls.Item(2, Ctr).ReadOnly = False
            Else
                qgrdPayrolls.Item(2, Ctr).ReadOnly = True
                qgrdPayrolls.Item(4, Ctr).ReadOnly = False
                qgrdPayrolls.Item(0, Ctr).ReadOnly = False
            End If
        Next Ctr
        qgrdPayrolls.Columns(0).Width = settingsGridIDRepCycleWidth
        qgrdPayrolls.Columns(1).Width = settingsGridIDDescWidth
        qgrdPayrolls.Columns(2).Width = settingsGridIDSaveIDWidth
        qgrdPayrolls.Columns(3).Width = settingsGridIDPaidDateWidth
        qgrdPayrolls.Columns(4).Width = settingsGridIDPayNameWidth
        qgrdPayrolls.Columns(5).Width = settingsGridIDTypeWidth

    End Sub

    ''' <summary>
    ''' Starts a payroll save by sending subcommand "06" with the selection key and the number of
    ''' rows that will follow. A delete sends a count of "0000".
    ''' </summary>
    Protected Friend Function SavePayrollFirstCall(ByRef SearchSocket As TELTANORSocketProxy, Optional ByVal booDelete As Boolean = False) As String

        Dim strResult As String = Nothing
        Dim TmpString As String

        'setup command string
        TmpString = "000"
        ' The layout is "000", pay name padded to 6, report cycle padded to 12, then save ID
        ' padded to intSaveIDLength. Each branch writes its key and blanks the other two, so the
        ' header length is always 21 plus intSaveIDLength.
        If rbPayrollRepCycle.Checked Then
            TmpString = TmpString & Space(6) & qcmbRepCycle2.SelectedValue.ToString.PadRight(12) & Space(intSaveIDLength) 'rep cycle
        ElseIf rbPayrollPayName.Checked Then
            TmpString = TmpString & qcmbPayName2.SelectedValue.ToString.PadRight(6, " ") & Space(12 + intSaveIDLength) 'pay name
        Else
            TmpString = TmpString & Space(18) & qcmbSaveID.Text.PadRight(intSaveIDLength, " ") 'save id
        End If
        If booDelete Then
            TmpString = TmpString & "0000"
        Else
            ' The row count is zero-padded to four digits; for example, 7 rows become "0007".
            ' Counts up to 9999 fit the field.
            TmpString = TmpString & qgrdPayrolls.RowCount.ToString.PadLeft(4, "0")
        End If

        'send query for file paid data
        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()
        DisplayMsg("Registering Callback Delegate..")
        AddHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessDatabaseReturn
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessDatabaseReturn
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        DisplayMsg("Sending query to server..")
        _SearchSocket = SearchSocket
        _SearchSocket.TaskInfo = New ServerTaskInfo("HRE", "HRPHMN", "GENERAL")
        Dim TmpCommand As New ServerCommandInfo(_SearchSocket.TaskInfo, "05",
                                                "06", "00", "N", TmpString)
        _IsProcessing = True
        With _SearchSocket
            .CommandInfo = TmpCommand
            .SendCommand(.TaskInfo, .CommandInfo)
        End With
        DisplayMsg("Query sent waiting for server..")
        While _IsProcessing
            System.Windows.Forms.Application.DoEvents()
        End While

        Return strResult

    End Function

    ''' <summary>
    ''' Payroll counterpart of SaveRulesSecondCall. It sends up to 25 rows of qgrdPayrolls from
    ''' intRowCount as subcommand "07" and returns True while rows remain. The batching rules and
    ''' worked counts are the same.
    ''' </summary>
    Protected Friend Function SavePayrollSecondCall(ByRef SearchSocket As TELTANORSocketProxy, Optional ByVal booDelete As Boolean = False) As Boolean

        Dim Ctr, RecCount As Integer
        Dim PYHSources As New PYH_D_SAVE_REP
        Dim sources As String = ""
        Dim booResult As Boolean

        If qgrdPayrolls.RowCount - intRowCount > 25 Then
            booResult = True
            RecCount = 25
        Else
            booResult = False
            RecCount = qgrdPayrolls.RowCount - intRowCount
        End If

        If booDelete Then 'NOT NEEDED
            sources = ""
        Else
            For Ctr = intRowCount To intRowCount + RecCount - 1
                ' The columns are read by header name, so renaming a grid column breaks this
                ' mapping. Both DI fields are sent as "000" on every row.
                PYHSources.PysrSaveId = qgrdPayrolls.Item("Save ID", Ctr).Value.ToString
                PYHSources.PysrDiRepCycle = "000"
                PYHSources.PysrReportCycle = qgrdPayrolls.Item("Report Cycle", Ctr).Value.ToString
                PYHSources.PysrDiPayName = "000"
                PYHSources.PysrPayName = qgrdPayrolls.Item("Pay Name", Ctr).Value.ToString
                PYHSources.PysrDatePaid = CDate(qgrdPayrolls.Item("Date Paid", Ctr).Value.ToString)
                PYHSources.PysrType = qgrdPayrolls.Item("Type", Ctr).Value.ToString
                sources = sources & PYHSources.AsString(_MySocketProxy.ServerDataType)
            Next
        End If
        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()
        DisplayMsg("Registering Callback Delegate..")
        AddHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessDatabaseReturn
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessDatabaseReturn
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        DisplayMsg("Sending query to server..")
        _SearchSocket = SearchSocket
        _SearchSocket.TaskInfo = New ServerTaskInfo("HRE", "HRPHMN", "GENERAL")
        Dim TmpCommand As New ServerCommandInfo(_SearchSocket.TaskInfo, "05",
                                                "07", "00", "N", sources)
        TmpCommand.NumberOfRecords = RecCount.ToString
        _IsProcessing = True
        With _SearchSocket
            .CommandInfo = TmpCommand
            .SendCommand(.TaskInfo, .CommandInfo)
        End With
        DisplayMsg("Query sent waiting for server..")
        While _IsProcessing
            System.Windows.Forms.Application.DoEvents()
        End While
        intRowCount += 25

        Return booResult

    End Function

    ''' <summary>
    ''' Ends a payroll save with subcommand "08" and an empty payload. As with the rules, the
    ''' returned string is never assigned.
    ''' </summary>
    Protected Friend Function SavePayrollThirdCall(ByRef SearchSocket As TELTANORSocketProxy) As String

        Dim strResult As String = Nothing
        Dim strSend As String = ""

        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()
        DisplayMsg("Registering Callback Delegate..")
        AddHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessDatabaseReturn
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessDatabaseReturn
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        DisplayMsg("Sending query to server..")
        _SearchSocket = SearchSocket
        _SearchSocket.TaskInfo = New ServerTaskInfo("HRE", "HRPHMN", "GENERAL")
        Dim TmpCommand As New ServerCommandInfo(_SearchSocket.TaskInfo, "05",
                                                "08", "00", "N", strSend)
        _IsProcessing = True
        With _SearchSocket
            .CommandInfo = TmpCommand
            .SendCommand(.TaskInfo, .CommandInfo)
        End With
        DisplayMsg("Query sent waiting for server..")
        While _IsProcessing
            System.Windows.Forms.Application.DoEvents()
        End While

        Return strResult

    End Function

    ''' <summary>
    ''' Runs after the tab has changed. It enables Delete for the Rules and Payrolls tabs and
    ''' disables it for Cycles, then chooses a default selection radio button, which can fire that
    ''' button's CheckedChanged handler and clear its table.
    ''' </summary>
    Private Sub tabctrlReports_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles tabctrlReports.SelectedIndexChanged

        Dim strTab As String

        'clear any displayed messages
        DisplayMsg("")
        strTab = tabctrlReports.SelectedTab.Name
        Select Case strTab
            Case "tbCycle"
                'Cycles
                tsmDelete.Enabled = False
                tlStrpBttnDelete.Enabled = False
            Case "tbRules"
                'Rules
                tsmDelete.Enabled = True
                tlStrpBttnDelete.Enabled = True
                rdSelection2.Checked = True
            Case "tbPayrollList"
                'Payrolls
                tsmDelete.Enabled = True
                tlStrpBttnDelete.Enabled = True
                rbPayrollPayName.Checked = True
        End Select

        ' Clears the flag after the radio changes above so the newly shown tab starts with no
        ' pending changes.
        _IsDirty = False

    End Sub

    ''' <summary>
    ''' Writes "yes" into column 3 of the row the grid reports as current. Doing so is itself a
    ''' value change on the grid.
    ''' </summary>
    Private Sub qgrdCycles_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
        Handles qgrdCycles.CellValueChanged
        qgrdCycles.SetCellValue(3, qgrdCycles.RowIndex, "yes")
        _IsDirty = True
    End Sub

    ''' <summary>
    ''' Runs before the tab switch completes, so SelectedTab is still the tab being left while
    ''' e.TabPage is the one being entered. Setting e.Cancel keeps the user on the current tab.
    ''' </summary>
    Private Sub tabctrlReports_Selecting(ByVal sender As Object, ByVal e As System.Windows.Forms.TabControlCancelEventArgs) _
        Handles tabctrlReports.Selecting

        Dim dlgresult As DialogResult
        Dim strTab As String

        If _IsDirty Then
            dlgresult = MessageBox.Show("You have unsaved changes in this form. Do you want to save them before closing?", "Save Dialog", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
            Select Case dlgresult
                Case DialogResult.Cancel
                    e.Cancel = True
                    Exit Sub
                Case DialogResult.Yes
                    ' Saves the tab being left, not the one the user clicked.
                    strTab = tabctrlReports.SelectedTab.Name
                    Select Case strTab
                        Case "tbCycle"
                            'save
                            UpdateReportCycle()
                        Case "tbRules"
                            ' Moving focus off the grid and back ends any cell edit still in
                            ' progress, so validation and the save read the committed values.
                            txtdummy.Focus()
                            qgrdRules.Focus()
                            If ValidateRules() Then
                                'Rules
                                'Success
                                intRowCount = 0
                                ' The order is required: header first, then batches until
                                ' SaveRulesSecondCall returns False, then the closing call, and
                                ' finally a reload so the grid shows what the server now holds.
                                SaveRulesFirstCall(_MySocketProxy, False)
                                While SaveRulesSecondCall(_MySocketProxy)
                                End While
                                SaveRulesThirdCall(_MySocketProxy)
                                GetReportCycles(_MySocketProxy)
                                'setup columns
                                SetRulesGrid()
                                DisplayMsg("Record update complete")
                            Else
                                ' Failed validation cancels the tab change so the user can correct
                                ' the rows.
                                e.Cancel = True
                                Exit Sub
                            End If
                        Case "tbPayrollList"
                            txtdummy.Focus()
                            qgrdPayrolls.Focus()
                            If ValidatePayrolls() Then
                                'Payrolls
                                'Success
                                intRowCount = 0
                                ' Unlike the rules path, the payroll header is sent with booDelete
                                ' left at False, so the real row count is sent.
                                SavePayrollFirstCall(_MySocketProxy)
                                While SavePayrollSecondCall(_MySocketProxy)
                                End While
                                SavePayrollThirdCall(_MySocketProxy)
                                GetPayroll(_MySocketProxy)
                                'setup columns
                                SetPayrollGrid()
                                DisplayMsg("Record update complete")
                            Else
                                e.Cancel = True
                                Exit Sub
                            End If
                    End Select
                ' Choosing No saves nothing and lets the switch proceed. The pending edits are
                ' dropped when the new tab resets _IsDirty.
                Case Else
                    'No: discard the edits and set up the new tab
            End Select
        End If

        ' Save and add are turned back on for the tab being entered; its read-only case below
        ' turns them off again.
        tlStrpBttnSave.Enabled = True
        tsmSave.Enabled = True
        tlStrpBttnAdd.Enabled = True
        tsmAddRow.Enabled = True
        strTab = e.TabPage.Name
        Select Case strTab
            Case "tbCycle"
                'Cycles
                Select Case Mid(usersecPYC010, 1, 1)
                    Case "1"
                        'read only
                        qgrdCycles.Editable = False
                        tlStrpBttnSave.Enabled = False
                        tsmSave.Enabled = False
                        tlStrpBttnAdd.Enabled = False 'must set up grid
                        tsmAddRow.Enabled = False 'must set up grid
                        tsbDeleteRow.Enabled = False 'must set up grid
                        tsmDelete.Enabled = False
                        tlStrpBttnDelete.Enabled = False
                        tsbDeleteRow.Enabled = False
                    Case "2"
                        'read and write - security works
                        tsbDeleteRow.Enabled = False 'must set up grid
                        tsmDelete.Enabled = False
                        tlStrpBttnDelete.Enabled = False
                        tsbDeleteRow.Enabled = False
                    Case Else
                        'any other value: read and write
                End Select
            Case "tbRules"
                'Rules
                Select Case Mid(usersecPYC010, 2, 1)
                    Case "1"
                        'read only- security works
                        qgrdRules.Editable = False
                        tlStrpBttnSave.Enabled = False
                        tsmSave.Enabled = False
                        tlStrpBttnAdd.Enabled = False 'must set up grid
                        tsmAddRow.Enabled = False 'must set up grid
                        tsbDeleteRow.Enabled = False 'must set up grid
                        tsmDelete.Enabled = False
                        tlStrpBttnDelete.Enabled = False
                        tsbDeleteRow.Enabled = False
                    Case "2"
                        'read and write - security works
                        tsmDelete.Enabled = False
                        tlStrpBttnDelete.Enabled = False
                    Case Else
                        'any other value: read and write
                End Select
            Case "tbPayrollList"
                'Payrolls
                Select Case Mid(usersecPYC010, 3, 1)
                    Case "1"
                        'read only- security works
                        qgrdPayrolls.Editable = False
                        tlStrpBttnSave.Enabled = False
                        tsmSave.Enabled = False
                        tlStrpBttnAdd.Enabled = False 'must set up grid
                        tsmAddRow.Enabled = False 'must set up grid
                        tsbDeleteRow.Enabled = False 'must set up grid
                        tsmDelete.Enabled = False
                        tlStrpBttnDelete.Enabled = False
                        tsbDeleteRow.Enabled = False
                    Case "2"
                        'read and write - security works
                        tsmDelete.Enabled = False
                        tlStrpBttnDelete.Enabled = False
                    Case Else
                        'any other value: read and write
                End Select
        End Select

    End Sub

    ''' <summary>
    ''' Any edit in the payroll grid marks the form dirty, so leaving the tab prompts for a save.
    ''' </summary>
    Private Sub qgrdPayrolls_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
        Handles qgrdPayrolls.CellValueChanged
        _IsDirty = True
    End Sub

    Private Sub qgrdRules_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
        Handles qgrdRules.CellValueChanged
        _IsDirty = True
    End Sub

    ''' <summary>
    ''' The rule rows are cleared whenever the selection mode flips, so rows loaded under one key
    ''' are not saved under another. Only rdSelection1 is handled, but its CheckedChanged fires both
    ''' when it gains and when it loses the check.
    ''' </summary>
    Private Sub rdSelection1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles rdSelection1.CheckedChanged

        dtRules.Rows.Clear()
        If rdSelection1.Checked Then
            qcmbRepCycle1.Enabled = True
            qcmbPayName1.Enabled = False
        Else
            qcmbRepCycle1.Enabled = False
            qcmbPayName1.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Each step has its own Try, so a failure in one step shows a message box and the next steps
    ''' still run.
    ''' </summary>
    Private Sub tlsbReport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlsbReport.Click

        Try
            frmReport.LoadSelection("pyc010")
        Catch ex As Exception
            MsgBox("problem setting up frmreport")
        End Try

        Try
            TELTANORSystem.TELTANORNetBase.TELTANORGlobal.CloseProgress()
        Catch ex As Exception
            MsgBox("problem closing progress")
        End Try

        Try
            frmReport.Show()
        Catch ex As Exception
            MsgBox("problem doing application.run frmreport")
        End Try

    End Sub

    ''' <summary>
    ''' Upper-cases the typed text and tries to select the item equal to it. If nothing ends up
    ''' selected, it falls back to index 0, which requires the list to hold at least one item.
    ''' </summary>
    Private Sub qcmbCombo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles qcmbPayName2.LostFocus, qcmbRepCycle2.LostFocus, qcmbPayName1.LostFocus, _
                qcmbRepCycle1.LostFocus

        Dim CurrentText As TELTANORSystem.GUI.Controls.TELTANORComboBox = CType(sender, TELTANORSystem.GUI.Controls.TELTANORComboBox)
        CurrentText.SelectedItem = CurrentText.Text.ToUpper

        If CurrentText.SelectedItem Is Nothing Then
            'set to blank selection if no selection valid on leaving field
            CurrentText.SelectedIndex = 0
        End If

    End Sub

    ''' <summary>
    ''' One handler serves all three payroll radio buttons. It clears the loaded rows so they cannot
    ''' be saved under the new key, and enables only the combo that supplies that key, matching the
    ''' branches used in GetPayroll and SavePayrollFirstCall.
    ''' </summary>
    Private Sub rbPayrollPayName_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles rbPayrollPayName.CheckedChanged, rbPayrollRepCycle.CheckedChanged, _
            rbSaveID.CheckedChanged


        'to be sure to populate grid again
        dtPayroll.Rows.Clear()
        If rbPayrollPayName.Checked Then
            qcmbRepCycle2.Enabled = False
            qcmbPayName2.Enabled = True
            qcmbSaveID.Enabled = False
        ElseIf rbPayrollRepCycle.Checked Then
            qcmbRepCycle2.Enabled = True
            qcmbPayName2.Enabled = False
            qcmbSaveID.Enabled = False
        Else
            qcmbRepCycle2.Enabled = False
            qcmbPayName2.Enabled = False
            qcmbSaveID.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Changing either rule filter clears the loaded rule rows, so they must be fetched again for
    ''' the new value.
    ''' </summary>
    Private Sub qcmbPayName1_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles qcmbPayName1.SelectedValueChanged, qcmbRepCycle1.SelectedIndexChanged

        dtRules.Rows.Clear()

    End Sub

    Private Sub qcmbPayName2_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles qcmbPayName2.SelectedValueChanged, qcmbRepCycle2.SelectedIndexChanged

        dtPayroll.Rows.Clear()

    End Sub

    ''' <summary>
    ''' Clears the loaded payroll rows when the save ID text changes. It has no Handles clause, so
    ''' it runs only if it is attached with AddHandler.
    ''' </summary>
    Private Sub qtxtSaveID_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        dtPayroll.Rows.Clear()

    End Sub

    ''' <summary>
    ''' Clears the status message whenever the form raises KeyPress, so an old message does not stay
    ''' up once the user starts typing.
    ''' </summary>
    Private Sub Form_Keypreview(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
        Handles Me.KeyPress

        DisplayMsg("")

    End Sub

    ''' <summary>
    ''' Nothing is deleted here; the answer only sets booClearSettingsOnExit. No is the default
    ''' button, and answering No sets the flag back to False, which cancels an earlier Yes.
    ''' </summary>
    Private Sub mnuClearSettings_Click(sender As System.Object, e As System.EventArgs) Handles mnuClearSettings.Click

        Dim stbMsg As New Text.StringBuilder()

        stbMsg.AppendLine("This action will delete all your custom settings for this application.")
        stbMsg.AppendLine("Are you sure you want to proceed?")

        booClearSettingsOnExit = MsgBox(stbMsg.ToString, MsgBoxStyle.DefaultButton2 Or MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Confirm Settings Deletion") = MsgBoxResult.Yes

    End Sub

End Class
