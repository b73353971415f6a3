' Validates the rule grid of frmPDR010 and saves it to the server as a fixed sequence of socket
' commands. UpdateRules first runs ValidateRules, which checks each grid row locally and then asks
' the server, through VerifyUserRule and VerifyGroupRule, whether the named users, accounts and
' groups or directories exist. It then sends a header command, the rows in batches of 25 and a
' closing command, and reloads the rule sets. Every server request here follows one pattern: set
' caching, reset records, attach handlers, send, then pump Application.DoEvents until
' _IsProcessing is False. Soft warnings stop the first save and are remembered in flags, so
' pressing Save again goes through.
Imports System
Imports QSSNET.VBCodeGenerator
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.ConstantsAndStructures
Imports TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures
Imports TELTANORSystem.Databases
Imports TELTANORSystem.Databases.SYSCTL
Imports TELTANORSystem.TELTANORNetRestClients

Partial Public Class frmPDR010
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns True only when every grid row passes the local checks and the server lookups report
    ''' neither a failure nor a warning not yet shown. It stops at the first problem, shows it with
    ''' DisplayMsg and, where one cell is at fault, moves the grid's current cell there.
    ''' </summary>
    Private Function ValidateRules() As Boolean

        ' Commits the cell still being edited, so the checks below read its new value.
        qgrdRules.EndEdit()

        If Not ValidateChildren() Then
            Return False
        End If

        ' AcceptChanges also removes rows marked Deleted, so the For Each loops in VerifyUserRule
        ' and VerifyGroupRule never touch a deleted row, which would throw.
        dtRules.AcceptChanges()

        ' Cleared here so flags left from an earlier pass do not decide this one.
        _GroupEditFailedWarning = False
        _UserEditFailedWarning = False

        For i As Int32 = 0 To qgrdRules.RowCount - 1
            With qgrdRules
                Dim strCurrentRuleSet As String = UcMFRuleSet1.GetValues(True)(0)

                If strCurrentRuleSetRS = "" Then
                    DisplayMsg("Rule Set is required.")
                    UcMFRuleSet1.Focus()
                    Return False
                ' District bounds are compared as text, character by character, not as numbers;
                ' "05" against "12" passes because "0" sorts before "1".
                ElseIf .Item(0, i).Value.ToString() > .Item(1, i).Value.ToString() Then
                    DisplayMsg("From District may not be greater than To District.")
                    .CurrentCell = .Item(0, i)
                    Return False
                End If

                Dim booBanner As Boolean
                ' An empty checkbox cell counts as unchecked; CBool("") would throw. The same
                ' guard is used for every checkbox column in this file.
                If .GetCellValue(3, i).ToString() = "" Then
                    booBanner = False
                Else
                    booBanner = CBool(.GetCellValue(3, i))
                End If

                If booBanner AndAlso .Item(14, i).Value.ToString().Trim = "" Then
                    DisplayMsg("When Print Banner is checked, Banner Name is required.")
                    .CurrentCell = .Item(14, i)
                    Return False
                End If

                Dim booDuplex As Boolean
                If .GetCellValue(5, i).ToString() = "" Then
                    booDuplex = False
                Else
                    booDuplex = CBool(.GetCellValue(5, i))
                End If
                ' The missing environment file is only a one-time warning: _EnvironmentWarning
                ' becomes True, so the next Save with the cell still empty passes this check.
                ' UpdateRules clears the flag after a full validation succeeds.
                If booDuplex AndAlso (.Item(16, i).Value.ToString().Trim = "" And _EnvironmentWarning = False) Then
                    DisplayMsg("Warning:  Environment File not set for Duplex Printing. Press Save again to update records.")
                    _EnvironmentWarning = True
                    .CurrentCell = .Item(16, i)
                    Return False
                End If

                ' Column 2 holds the output format. "L" (Lspool) needs a user and a group or
                ' directory, plus an account unless ServerDataType is "QDBI". "P" (Print) needs a
                ' device, a priority of at most 13 and a form without a dot. Other values get no
                ' extra checks.
                Select Case .Item(2, i).Value.ToString()
                    Case "L"
                        If .Item(11, i).Value.ToString.Trim = "" Then
                            DisplayMsg("User is required when format is Lspool.")
                            .CurrentCell = .Item(11, i)
                            Return False
                        End If
                        If _MySocketProxy.ServerDataType <> "QDBI" Then
                            If .Item(12, i).Value.ToString.Trim = "" Then
                                DisplayMsg("Account is required when format is Lspool.")
                                .CurrentCell = .Item(12, i)
                                Return False
                            End If
                        End If
                        If .Item(13, i).Value.ToString.Trim = "" Then
                            If _MySocketProxy.ServerDataType <> "QDBI" Then
                                DisplayMsg("Group Name is required when format is Lspool.")
                            Else
                                DisplayMsg("Directory is required when format is Lspool.")
                            End If
                            .CurrentCell = .Item(13, i)
                            Return False
                        End If
                        If _MySocketProxy.ServerDataType <> "QDBI" Then
                            ' Only the first character of the trimmed group name is tested; an
                            ' empty name was already rejected just above.
                            If Not Char.IsLetter(Mid(.Item(13, i).Value.ToString.Trim, 1, 1)) Then
                                DisplayMsg("Group Name must start with a letter.")
                                .CurrentCell = .Item(13, i)
                                Return False
                            End If
                        End If
                    Case "P"
                        If .Item(9, i).Value.ToString.Trim = "" Then
                            DisplayMsg("Print device name is required when format is Print.")
                            .CurrentCell = .Item(9, i)
                            Return False
                        End If
                        ' An empty priority is allowed here; SaveRulesSecondCall sends it as "0".
                        If .Item(8, i).Value.ToString() <> "" AndAlso CInt(.Item(8, i).Value.ToString()) > 13 Then
                            DisplayMsg("Priority can not be greater than 13.")
                            .CurrentCell = .Item(8, i)
                            Return False
                        End If
                        If .Item(15, i).Value.ToString().Contains(".") Then
                            DisplayMsg("Form may not contain a '.'")
                            .CurrentCell = .Item(15, i)
                            Return False
                        End If
                End Select
            End With
        Next

        ' VerifyUserRule always runs. VerifyGroupRule runs only when the user lookup neither
        ' failed nor produced a warning not yet shown. A hard failure from either lookup blocks
        ' every save, while a warning blocks only the first attempt.
        If VerifyUserRule(_MySocketProxy) Then

            'Handle failed edit
            If _MySocketProxy.ServerDataType = "QDBI" Then
                DisplayMsg(_GroupFailed.Trim & " is invalid.")
                Return False
            Else
                DisplayMsg(_GroupFailed & " is invalid.")
                Return False
            End If

        ElseIf _UserEditFailedWarning = True And _UserWarningGiven = False Then

            'Handle failed edit
            _UserWarningGiven = True

            ' _UserWarningGiven is now True, so the next Save skips this branch; UpdateRules
            ' resets it after validation passes. The names listed come from _GroupWarning.
            If _MySocketProxy.ServerDataType = "QDBI" Then
                ' _GroupWarning is cut into fixed-width entries, at most five of which are shown.
                ' With a length of 120 in QDBI mode, 120 / 60 = 2 entries, giving "first, second".
                ' CInt rounds the quotient rather than truncating it, so a partial last entry can
                ' still count.
                Dim intRecordCount As Int32 = CInt(_GroupWarning.Length / 60)
                If intRecordCount > 5 Then intRecordCount = 5

                Dim strMsg As String = ""

                strMsg = Mid(_GroupWarning, 1, 60).Trim

                For intPointer As Int32 = 1 To intRecordCount - 1
                    strMsg &= ", " & Mid(_GroupWarning, (intPointer * 60) + 1, 60).Trim
                Next

                DisplayMsg("Warning: " & strMsg & " has not been setup.  Hit Save again to update records.")
                Return False
            Else
                ' The 17-character width equals one entry VerifyUserRule builds in non-QDBI mode:
                ' 8 for user, 8 for account and 1 space.
                Dim intRecordCount As Int32 = CInt(_GroupWarning.Length / 17)
                If intRecordCount > 5 Then intRecordCount = 5

                Dim strMsg As String = ""

                strMsg = Mid(_GroupWarning, 1, 17).Trim

                For intPointer As Int32 = 1 To intRecordCount - 1
                    strMsg &= ", " & Mid(_GroupWarning, (intPointer * 17) + 1, 17).Trim
                Next

                DisplayMsg("Warning: " & strMsg & " has not been setup.  Hit Save again to update records.")
                Return False
            End If

        ElseIf VerifyGroupRule(_MySocketProxy) Then

            'Handle failed edit
            If _MySocketProxy.ServerDataType = "QDBI" Then
                DisplayMsg("The Directory: " & _GroupFailed.Trim & " is invalid.")
                Return False
            Else
                DisplayMsg("The Group: " & _GroupFailed & " is invalid.")
                Return False
            End If

        ElseIf _GroupEditFailedWarning = True And _GroupWarningGiven = False Then

            'Handle failed edit
            _GroupWarningGiven = True
            ' Shown once per Save sequence, like the user warning. The list is taken from
            ' _GroupWarning with the widths used by VerifyGroupRule: 60 for a QDBI directory and 8
            ' for a group.
            If _MySocketProxy.ServerDataType = "QDBI" Then
                Dim intRecordCount As Int32 = CInt(_GroupWarning.Length / 60)
                If intRecordCount > 5 Then intRecordCount = 5

                Dim strMsg As String = ""

                strMsg = Mid(_GroupWarning, 1, 60).Trim

                For intPointer As Int32 = 1 To intRecordCount - 1
                    strMsg &= ", " & Mid(_GroupWarning, (intPointer * 60) + 1, 60).Trim
                Next

                DisplayMsg("Warning: The Directory: " & strMsg & " does not exist.  Hit Save again to update records.")
                Return False
            Else
                ' Non-QDBI group entries are cut into 8-character pieces and, unlike the other
                ' three lists, are not trimmed.
                Dim intRecordCount As Int32 = CInt(_GroupWarning.Length / 8)
                If intRecordCount > 5 Then intRecordCount = 5

                Dim strMsg As String = ""

                strMsg = Mid(_GroupWarning, 1, 8)

                For intPointer As Int32 = 1 To intRecordCount - 1
                    strMsg &= ", " & Mid(_GroupWarning, (intPointer * 8) + 1, 8)
                Next

                DisplayMsg("Warning: The Group(s): " & strMsg & " does not exist.  Hit Save again to update records.")
                Return False
            End If

        Else
            ' Reached only when no server lookup branch above applied.
            Return True
        End If

    End Function

    ''' <summary>
    ''' Packs every rule row that has a user or an account into one fixed-width string and sends it
    ''' as a single lookup. It returns _UserEditFailed as it stands once the reply has been handled.
    ''' It returns False without contacting the server when no row qualifies.
    ''' </summary>
    Private Function VerifyUserRule(ByRef SearchSocket As TELTANORSocketProxy) As Boolean
        Dim strSearchString As String = ""
        Dim intNumberOfRecords As Int32 = 0

        _UserEditFailed = False
        _GroupFailed = ""

        ' Each entry is the user padded to 32 in QDBI mode, or user and account each padded to 8
        ' otherwise, followed by one space. For example, user "JSMITH" with account "PAY" gives 17
        ' characters. PadRight never shortens longer values.
        For Each dr As DataRow In dtRules.Rows

            'Validate Group(s) and User(s)
            If dr("User").ToString.Trim <> "" Or dr("Account").ToString <> "" Then
                If _MySocketProxy.ServerDataType = "QDBI" Then
                    strSearchString &= dr("User").ToString.PadRight(32, CType(" ", Char))
                Else
                    strSearchString &= dr("User").ToString.PadRight(8, CType(" ", Char))
                    strSearchString &= dr("Account").ToString.PadRight(8, CType(" ", Char))
                End If
                strSearchString &= Space(1)
                intNumberOfRecords += 1
            End If

        Next

        ' Nothing to look up, so no request is sent and the rows count as valid.
        If strSearchString.Trim = "" Then Return False

        'Send it off to get saved
        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()
        DisplayMsg("Registering Callback Delegate..")
        ' The same handlers are attached before every request in this file; ProcessDatabaseReturn
        ' handles both the command and the receive-complete notifications.
        AddHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessDatabaseReturn
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessDatabaseReturn
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        DisplayMsg("Sending query to server..")
        _SearchSocket = SearchSocket

        ' Every request in this file uses this task. The command codes tell them apart: "12/01"
        ' user lookup, "03/04" group lookup, and "05/02" with "01" or "02" for the save steps.
        _SearchSocket.TaskInfo = New ServerTaskInfo("HRE", "PRDMNT", "GENERAL")
        Dim objCommandInfo As New ServerCommandInfo(_SearchSocket.TaskInfo, "12", "01", "00", "N", strSearchString)
        objCommandInfo.NumberOfRecords = intNumberOfRecords.ToString()
        ' Set before sending. The loop below ends only when _IsProcessing becomes False, and
        ' DoEvents keeps the message loop running in the meantime so socket callbacks and the UI
        ' can be processed.
        _IsProcessing = True
        With _SearchSocket
            .CommandInfo = objCommandInfo
            .SendCommand(.TaskInfo, .CommandInfo)
        End With

        DisplayMsg("Query sent waiting for server..")
        While _IsProcessing
            Application.DoEvents()
        End While

        'Verify It Worked
        Return _UserEditFailed
    End Function

    ''' <summary>
    ''' Same request pattern as VerifyUserRule, but for the Group column. It returns
    ''' _GroupEditFailed after the reply, or False when no row names a group.
    ''' </summary>
    Private Function VerifyGroupRule(ByRef SearchSocket As TELTANORSocketProxy) As Boolean

        Dim strSearchString As String = ""
        Dim intNumberOfRecords As Int32 = 0

        _GroupEditFailed = False
        _GroupFailed = ""

        For Each dr As DataRow In dtRules.Rows

            'Validate Group(s) and User(s)
            If dr("Group").ToString.Trim <> "" Then
                ' Each entry is the selected system ID, then the group padded to 60 (QDBI) or 8,
                ' then one space. For example, system ID "A1" with group "SALES" in non-QDBI mode
                ' gives "A1SALES   " plus a space.
                strSearchString &= qcmbSystemIDRS.SelectedValue.ToString()
                If _MySocketProxy.ServerDataType = "QDBI" Then
                    strSearchString &= dr("Group").ToString.PadRight(60, CType(" ", Char))
                Else
                    strSearchString &= dr("Group").ToString.PadRight(8, CType(" ", Char))
                End If
                strSearchString &= Space(1)
                intNumberOfRecords += 1
            End If

        Next

        If strSearchString.Trim = "" Then Return False

        'Send it off to get saved
        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()
        DisplayMsg("Registering Callback Delegate..")
        AddHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessDatabaseReturn
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessDatabaseReturn
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        DisplayMsg("Sending query to server..")
        _SearchSocket = SearchSocket

        _SearchSocket.TaskInfo = New ServerTaskInfo("HRE", "PRDMNT", "GENERAL")
        Dim objCommandInfo As New ServerCommandInfo(_SearchSocket.TaskInfo, "03", "04", "00", "N", strSearchString)
        objCommandInfo.NumberOfRecords = intNumberOfRecords.ToString()
        _IsProcessing = True
        With _SearchSocket
            .CommandInfo = objCommandInfo
            .SendCommand(.TaskInfo, .CommandInfo)
        End With

        DisplayMsg("Query sent waiting for server..")
        While _IsProcessing
            Application.DoEvents()
        End While

        'Verify It Worked
        Return _GroupEditFailed
    End Function

    ''' <summary>
    ''' Validates, then saves in the required order: header, row batches, closing call. It then
    ''' rebuilds the rule-set tables from the server. It returns False only when validation fails,
    ''' and keeps the form disabled while the requests run.
    ''' </summary>
    Private Function UpdateRules() As Boolean

        Dim strFilter As String

        If Not ValidateRules() Then Return False

        Enabled = False

        ' Warning flags are cleared only after validation passes, so the next edit starts a fresh
        ' round of one-time warnings.
        _UserWarningGiven = False
        _GroupWarningGiven = False
        _EnvironmentWarning = False

        ' SaveRulesSecondCall reads and advances this counter; it must be zero before the batch
        ' loop or rows would be skipped.
        intTotalRowsSent = 0

        SaveRulesFirstCall(_MySocketProxy)
        ' Each call sends up to 25 rows and returns True while more rows remain.
        While SaveRulesSecondCall(_MySocketProxy)
        End While
        SaveRulesThirdCall(_MySocketProxy)

        DisplayMsg("Record update complete")

        'Reload the record
        _dtMFRuleSetDisplay.Rows.Clear()
        ' Both tables are emptied and refilled by GetRules for every ID in dtID.
        _dtMFRuleSet.Rows.Clear()
        For Each dr As DataRow In dtID.Rows
            EntryPoint.GetRules(_MySocketProxy, dr)
        Next

        ' Any exception while rebuilding the display table is swallowed, so the save still reports
        ' success and the display may be only partly rebuilt.
        Try
            _dtMFRuleSetDisplay.Rows.Clear()
            ' The key is system ID and program concatenated; for ID "A1" and program "PROG1" the
            ' filter reads IDProgramKey = 'A1PROG1'.
            strFilter = "IDProgramKey = '" & qcmbSystemIDRS.SelectedValue.ToString() & qcmbProgram.SelectedValue.ToString() & "'"
            Dim dta() As DataRow = _dtMFRuleSet.Select(strFilter)
            ' Clone copies only the schema, so ImportRow can add the matching rows with their
            ' values.
            _dtMFRuleSetDisplay = _dtMFRuleSet.Clone
            For Each Row As DataRow In dta
                _dtMFRuleSetDisplay.ImportRow(Row)
            Next


            Try
                Dim y As DataTable
                Dim df As DataView = New DataView(_dtMFRuleSetDisplay)
                df.Sort = "Rule Set asc"
                ' ToTable with True keeps one column holding each distinct Rule Set, in ascending
                ' order. The display table therefore ends up with names only.
                y = df.ToTable(True, "Rule Set")
                _dtMFRuleSetDisplay = y
                _dtMFRuleSetDisplay.AcceptChanges()
            Catch ex As Exception
            End Try

        Catch ex As Exception
        End Try

        Enabled = True
        ' The saved grid now matches the server, so the form is no longer marked as changed.
        _IsDirty = False

        Return True

    End Function

    ''' <summary>
    ''' Sends the header of a save: 16 characters made of the ID padded to 2, the rule set to 6 and
    ''' the program to 8. For example, "A1" + "RS1   " + "PROG1   ". It must come before the row
    ''' batches.
    ''' </summary>
    Protected Friend Function SaveRulesFirstCall(ByRef SearchSocket As TELTANORSocketProxy, Optional ByVal booDelete As Boolean = False) As String
        Dim strSearchString As String

        strSearchString = strCurrentIDRS.PadRight(2, CType(" ", Char))
        strSearchString &= strCurrentRuleSetRS.PadRight(6, CType(" ", Char))
        strSearchString &= qcmbProgram.SelectedValue.ToString().PadRight(8, CType(" ", Char))

        'Send it off to get saved
        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()
        DisplayMsg("Registering Callback Delegate..")
        AddHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessDatabaseReturn
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessDatabaseReturn
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        DisplayMsg("Sending query to server..")
        _SearchSocket = SearchSocket

        _SearchSocket.TaskInfo = New ServerTaskInfo("HRE", "PRDMNT", "GENERAL")
        Dim objCommandInfo As New ServerCommandInfo(_SearchSocket.TaskInfo, "05", "02", "01", "N", strSearchString)
        _IsProcessing = True
        With _SearchSocket
            .CommandInfo = objCommandInfo
            .SendCommand(.TaskInfo, .CommandInfo)
        End With

        DisplayMsg("Query sent waiting for server..")
        While _IsProcessing
            Application.DoEvents()
        End While
    End Function

    ''' <summary>
    ''' Sends the next batch of grid rows, starting at intTotalRowsSent, as D_RULE_SET records. It
    ''' returns True while more rows remain after this batch.
    ''' </summary>
    Protected Friend Function SaveRulesSecondCall(ByRef SearchSocket As TELTANORSocketProxy, Optional ByVal booDelete As Boolean = False) As Boolean
        Dim intRowCount As Int32 = 0
        Dim intRowsToSend, intRowPointer As Int32
        Dim strSubFileBlob As String = ""
        Dim booContinue As Boolean

        ' Batches hold at most 25 rows. For 60 rows, calls send rows 0–24 (True), 25–49 (True) and
        ' 50–59 (False). For exactly 50 rows, the second call sees 25 remaining, which is not more
        ' than 25, and returns False.
        If (qgrdRules.RowCount - intTotalRowsSent) > 25 Then
            booContinue = True
            intRowsToSend = 25
        Else
            booContinue = False
            intRowsToSend = qgrdRules.RowCount - intTotalRowsSent
        End If

        ' In delete mode an empty blob with a record count of 0 is sent, but the counter still
        ' advances below.
        If booDelete Then
            strSubFileBlob = ""
        Else
            For intRowPointer = intTotalRowsSent To intTotalRowsSent + intRowsToSend - 1
                With qgrdRules
                    Dim objRecord As New D_RULE_SET
                    ' The system ID, program and rule set are copied into every duplicate field of
                    ' the record.
                    objRecord.McrsSystemId = Me.strCurrentIDRS
                    objRecord.McrsSysId = Me.strCurrentIDRS
                    objRecord.McrsSysId1 = Me.strCurrentIDRS
                    objRecord.McrsSysId2 = Me.strCurrentIDRS
                    objRecord.McrsProg = Me.qcmbProgram.SelectedValue.ToString()
                    objRecord.McrsProgName = Me.qcmbProgram.SelectedValue.ToString()
                    objRecord.McrsRuleSet = Me.strCurrentRuleSetRS
                    objRecord.McrsRuleSet2 = Me.strCurrentRuleSetRS
                    objRecord.McrsBeginDi = .Item(0, intRowPointer).Value.ToString()
                    objRecord.McrsEndDi = .Item(1, intRowPointer).Value.ToString()
                    objRecord.McrsOutputFormat = .Item(2, intRowPointer).Value.ToString()
                    Dim booBanner As Boolean
                    If .GetCellValue(3, intRowPointer).ToString() = "" Then
                        booBanner = False
                    Else
                        booBanner = CBool(.GetCellValue(3, intRowPointer))
                    End If
                    If booBanner Then
                        objRecord.McrsBanner = "Y"
                    Else
                        objRecord.McrsBanner = "N"
                    End If
                    Dim booSeparate As Boolean
                    If .GetCellValue(4, intRowPointer).ToString() = "" Then
                        booSeparate = False
                    Else
                        booSeparate = CBool(.GetCellValue(4, intRowPointer))
                    End If
                    If booSeparate Then
                        objRecord.McrsSeparateDi = "Y"
                    Else
                        objRecord.McrsSeparateDi = "N"
                    End If
                    Dim booDuplex As Boolean
                    If .GetCellValue(5, intRowPointer).ToString() = "" Then
                        booDuplex = False
                    Else
                        booDuplex = CBool(.GetCellValue(5, intRowPointer))
                    End If
                    If booDuplex Then
                        objRecord.McrsDuplex = "Y"
                    Else
                        objRecord.McrsDuplex = "N"
                    End If
                    Dim booDiPage As Boolean
                    If .GetCellValue(6, intRowPointer).ToString() = "" Then
                        booDiPage = False
                    Else
                        booDiPage = CBool(.GetCellValue(6, intRowPointer))
                    End If
                    If booDiPage Then
                        objRecord.McrsDiPage = "Y"
                    Else
                        objRecord.McrsDiPage = "N"
                    End If
                    objRecord.McrsPrnCopies = .Item(7, intRowPointer).Value.ToString()
                    ' Empty copies and priority are sent as "0".
                    If objRecord.McrsPrnCopies = "" Then objRecord.McrsPrnCopies = "0"
                    objRecord.McrsPrnPri = .Item(8, intRowPointer).Value.ToString()
                    If objRecord.McrsPrnPri = "" Then objRecord.McrsPrnPri = "0"
                    objRecord.McrsPrnDev = .Item(9, intRowPointer).Value.ToString()
                    objRecord.McrsPrnFile = .Item(10, intRowPointer).Value.ToString()
                    objRecord.McrsUser = .Item(11, intRowPointer).Value.ToString()
                    objRecord.McrsAcct = .Item(12, intRowPointer).Value.ToString()
                    objRecord.McrsGroupName = .Item(13, intRowPointer).Value.ToString()
                    objRecord.McrsBannerName = .Item(14, intRowPointer).Value.ToString()
                    objRecord.McrsPrnForms = .Item(15, intRowPointer).Value.ToString()
                    objRecord.McrsPrnEnv = .Item(16, intRowPointer).Value.ToString()
                    ' Audit fields are copied only when column 21 holds "N"; otherwise the record
                    ' keeps its default audit values.
                    If .Item(21, intRowPointer).Value.ToString() = "N" Then
                        objRecord.McrsAuditId = .Item(18, intRowPointer).Value.ToString()
                        objRecord.McrsAuditTime = CInt(.Item(19, intRowPointer).Value.ToString())
                        objRecord.McrsAuditDate = CDate(.Item(20, intRowPointer).Value.ToString())
                    End If

                    ' Records are serialised for the server's data type and joined end to end;
                    ' intRowCount is sent as NumberOfRecords so the server can split them.
                    strSubFileBlob &= objRecord.AsString(_MySocketProxy.ServerDataType)
                    intRowCount += 1
                End With
            Next intRowPointer
        End If

        'Send it off to get saved
        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()
        DisplayMsg("Registering Callback Delegate..")
        AddHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessDatabaseReturn
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessDatabaseReturn
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        DisplayMsg("Sending query to server..")
        _SearchSocket = SearchSocket

        _SearchSocket.TaskInfo = New ServerTaskInfo("HRE", "PRDMNT", "GENERAL")
        Dim objCommandInfo As New ServerCommandInfo(_SearchSocket.TaskInfo, "05", "02", "02", "N", strSubFileBlob)
        If booDelete Then
            objCommandInfo.NumberOfRecords = (0).ToString()
        Else
            objCommandInfo.NumberOfRecords = intRowCount.ToString()
        End If
        _IsProcessing = True
        With _SearchSocket
            .CommandInfo = objCommandInfo
            .SendCommand(.TaskInfo, .CommandInfo)
        End With

        DisplayMsg("Query sent waiting for server..")
        While _IsProcessing
            Application.DoEvents()
        End While
        ' Advanced by the batch size after the reply, so the next call starts where this one
        ' stopped.
        intTotalRowsSent += intRowsToSend
        Return booContinue

    End Function


End Class
