#Region "Imports"

Imports TELTANORSystem.Databases
Imports TELTANORSystem.Databases.SYSCTL
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.Utilities.Generic
Imports TELTANORSystem.ConstantsAndStructures
#End Region

Partial Public Class frmPDR010
    Inherits System.Windows.Forms.Form

#Region "Field Declarations"
    'Program Vars
    'Declare a temp table to load databases into

    'Program Validation Vars
    'Dirty flag

    'Group Validation Vars
    'ID Vars

    'Controls
#End Region
#Region "ID Validation"
    ''' <summary>
    ''' This returns _GroupEditFailed, so True means the server rejected a group. Only rows flagged
    ''' "yes" with a non-blank Group are sent, all in one command.
    ''' </summary>
    Private Function VerifyGroup(ByRef SearchSocket As TELTANORSocketProxy) As Boolean
        'Declare a string to store the command string
        Dim strGroup As String = ""
        Dim iRowCount As Integer = 0

        'Clean Vars and Objects
        _GroupEditFailed = False
        _GroupFailed = ""

        'Loop through the created row collection and create a command string
        For Each row As DataRow In dtID.Rows
            'If there are any rows with the changed flag, change the command.  Else, update won't be called
            If row("Record Changed").ToString = "yes" AndAlso row("Group").ToString.Trim <> "" Then
                ' Each changed row becomes a fixed-width record: a 2-char System ID, then the
                ' Group, then one space. Group is 60 chars for QDBI and 8 otherwise, so a QDBI
                ' record is 63 chars and any other is 11. PadRight never truncates, so a longer
                ' value shifts every later field.
                strGroup &= row("System ID").ToString.PadRight(2, Chr(32))
                '*****************************************************************************************************************
                'Increase length of Group to 60
                If _MySocketProxy.ServerDataType = "QDBI" Then
                    strGroup &= row("Group").ToString.PadRight(60, Chr(32))
                    '=================================================================================================================
                Else
                    strGroup &= row("Group").ToString.PadRight(8, Chr(32))
                End If
                '*****************************************************************************************************************
                strGroup &= Space(1)
                iRowCount += 1
            End If
        Next

        'If no changed groups were found, there is nothing to verify
        If strGroup.Trim = "" Then
            ' No changed row with a Group gives False, the same result as a passed check.
            Return False
        Else
            '------------------------------
            'Call to the server for the data
            'Register the Data Available Callback
            _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
            _HRSCB.ResetRecords()
            DisplayMsg("Registering Callback Delegate..")
            AddHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessDatabaseReturn
            AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessDatabaseReturn
            AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
            DisplayMsg("Sending query to server..")
            _SearchSocket = SearchSocket
            _SearchSocket.TaskInfo = New ServerTaskInfo("HRE", "PRDMNT", "GENERAL")
            Dim objServerCommandInfo As New ServerCommandInfo(_SearchSocket.TaskInfo, "03", "04", "00", "N", strGroup)
            ' The record count must match the number of records packed into strGroup.
            objServerCommandInfo.NumberOfRecords = iRowCount.ToString
            With _SearchSocket
                _IsProcessing = True
                .CommandInfo = objServerCommandInfo
                .SendCommand(.TaskInfo, .CommandInfo)
            End With
            DisplayMsg("Query sent waiting for server..")
            'Wait until the read finishes to proceed
            While _IsProcessing
                System.Windows.Forms.Application.DoEvents()
            End While
            '------------------------------
            Return _GroupEditFailed
        End If
    End Function

    'There currently is no way to update a rule set via the front end, the user will need to add a new rule set instead
    Private Function UpdateID(ByRef SearchSocket As TELTANORSocketProxy) As String
        'Validate Key Fields
        If Not ValidateID() Then
            Return ""
        End If

        'Disable the form
        Enabled = False

        'Loop through the changed flags in the grid, save any that have been changed
        For Each row As DataRow In dtID.Rows
            ' Rows with a blank System ID are never saved, even when flagged as changed.
            If row("System ID").ToString.Trim <> "" AndAlso row("Record Changed").ToString = "yes" Then
                'Save the ID row
                SaveID(_MySocketProxy, row)

                ' Saving stops at the first failed row. Rows saved before it stay saved on the
                ' server.
                If _UpdateFailed Then
                    DisplayMsg("Update Failed")
                    Enabled = True
                    Return ""
                End If

            End If
        Next
        '*****************************************************************************************************************
        'Clear changes flags, this should happen on every retrieval, not just on the first retrieval that
        'hits an unintended condition by chance
        _IsDirty = False
        'Refresh Grids
        GetSystemID(_MySocketProxy)
        '*****************************************************************************************************************

        'Clear the Detail temp lists
        SetupGridSettingsID()

        'Set the grid by calling the get functions subs
        For Each row As DataRow In dtID.Rows
            GetPrograms(_MySocketProxy, row)
            EntryPoint.GetRules(_MySocketProxy, row)
        Next

        Try
            ' ToTable with distinct set collapses rows that are identical in all eight columns. If
            ' the view or ToTable throws, the exception is swallowed and _dtMFProgram keeps its
            ' previous contents.
            _dtMFProgram = New DataView(_dtMFProgram, "", "Program, Description, JCW Name, Auto Set, Record Changed, AuditID, AuditTime, AuditDate asc", DataViewRowState.CurrentRows).ToTable(True, New String() {"Program", "Description", "JCW Name", "Auto Set", "Record Changed", "AuditID", "AuditTime", "AuditDate"})
            _dtMFProgram.AcceptChanges()
        Catch ex As Exception

        End Try

        Try
            ' This builds the display list from _dtMFRuleSet as distinct Rule Set names. On an
            ' exception the previous display table is kept.
            _dtMFRuleSetDisplay = New DataView(_dtMFRuleSet, "", "Rule Set asc", DataViewRowState.CurrentRows).ToTable(True, New String() {"Rule Set"})
            _dtMFRuleSetDisplay.AcceptChanges()
        Catch ex As Exception

        End Try

        LoadHardCodedDropDowns(False)

        Enabled = True
        Return ""
    End Function

    Private Function SaveID(ByRef SearchSocket As TELTANORSocketProxy, ByVal row As DataRow) As String
        Dim MySystemID As M_SYSTEM_ID
        Dim strSaveString As String

        'Build Command String
        strSaveString = row("System ID").ToString.PadRight(2, Chr(32))
        strSaveString &= row("Name").ToString.PadRight(30, Chr(32))
        strSaveString &= row("Group").ToString.PadRight(8, Chr(32))

        'Create the structure and populate fields
        With MySystemID
            ' Non-QDBI groups are padded to 8 and uppercased. QDBI groups are sent exactly as
            ' entered, with no padding or case change.
            If _MySocketProxy.ServerDataType <> "QDBI" Then
                .McsyGroup = row("Group").ToString.PadRight(8, Chr(32)).ToUpper
            Else
                .McsyGroup = row("Group").ToString
            End If
            .McsySystemId = row("System ID").ToString.PadRight(2, Chr(32)).ToUpper
            .McsySystemName = row("Name").ToString.PadRight(30, Chr(32))

            ' The structure's own layout for the server type replaces the string built above.
            strSaveString = .AsString(_MySocketProxy.ServerDataType)
        End With


        'Set the record exists flag back to Y
        row("Record Exists") = "Y"

        '------------------------------
        'Call to the server for the data
        'Register the Data Available Callback
        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()
        DisplayMsg("Registering Callback Delegate..")
        AddHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessDatabaseReturn
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessDatabaseReturn
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        DisplayMsg("Sending query to server..")
        _SearchSocket = SearchSocket
        _SearchSocket.TaskInfo = New ServerTaskInfo("HRE", "PRDMNT", "GENERAL")
        Dim objServerCommandInfo As New ServerCommandInfo(_SearchSocket.TaskInfo, "03", "02", "00", "N", strSaveString)
        With _SearchSocket
            _IsProcessing = True
            .CommandInfo = objServerCommandInfo
            .SendCommand(.TaskInfo, .CommandInfo)
        End With
        DisplayMsg("Query sent waiting for server..")
        'Wait until the read finishes to proceed
        While _IsProcessing
            System.Windows.Forms.Application.DoEvents()
        End While
        '------------------------------

        '*****************************************************************************************************************
        'Clear changes flags, this should happen on every retrieval, not just on the first retrieval that
        'hits an unintended condition by chance
        _IsDirty = False
        '*****************************************************************************************************************

        Return ""
    End Function

    Private Function DeleteID(ByRef SearchSocket As TELTANORSocketProxy) As String

        'Commit pending edits
        ValidateChildren()

        ' A current row in qgrdID is required. Its first cell, uppercased, is the whole delete
        ' payload. ValidateChildren runs first so an in-progress edit is committed before the
        ' value is read.
        Dim strSaveString As String = qgrdID.CurrentRow.Cells(0).Value.ToString.ToUpper

        '------------------------------
        'Call to the server for the data
        'Register the Data Available Callback
        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()
        DisplayMsg("Registering Callback Delegate..")
        AddHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessDatabaseReturn
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessDatabaseReturn
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        DisplayMsg("Sending query to server..")
        _SearchSocket = SearchSocket
        _SearchSocket.TaskInfo = New ServerTaskInfo("HRE", "PRDMNT", "GENERAL")
        Dim objServerCommandInfo As New ServerCommandInfo(_SearchSocket.TaskInfo, "03", "03", "00", "N", strSaveString)
        With _SearchSocket
            _IsProcessing = True
            .CommandInfo = objServerCommandInfo
            .SendCommand(.TaskInfo, .CommandInfo)
        End With
        DisplayMsg("Query sent waiting for server..")
        'Wait until the read finishes to proceed
        While _IsProcessing
            System.Windows.Forms.Application.DoEvents()
        End While
        '------------------------------

        GetSystemID(_MySocketProxy)

        SetupGridSettingsID()

        ' The tables are emptied before refilling so the deleted ID's programs and rule sets do
        ' not linger.
        _dtMFProgram.Rows.Clear()
        _dtMFRuleSetDisplay.Rows.Clear()

        'Set the grid by calling the get functions subs
        For Each row As DataRow In dtID.Rows
            GetPrograms(_MySocketProxy, row)
            EntryPoint.GetRules(_MySocketProxy, row)
        Next
        '*****************************************************************************************************************
        'Once the last system id is deleted, this flag stores the rule set of the previously
        'deleted system id, this if statement addresses this condition.
        If dtID.Rows.Count = 0 Then
            strCurrentRuleSetRS = ""
            _dtMFProgram.Rows.Clear()
            _dtMFRuleSetDisplay.Rows.Clear()
            ' dtProgram is cleared only here, when no IDs remain.
            dtProgram.Rows.Clear()
        End If
        '*****************************************************************************************************************
        Try
            _dtMFProgram = New DataView(_dtMFProgram, "", "Program, Description, JCW Name, Auto Set, Record Changed, AuditID, AuditTime, AuditDate asc", DataViewRowState.CurrentRows).ToTable(True, New String() {"Program", "Description", "JCW Name", "Auto Set", "Record Changed", "AuditID", "AuditTime", "AuditDate"})
            _dtMFProgram.AcceptChanges()
        Catch ex As Exception

        End Try

        Try
            _dtMFRuleSetDisplay = New DataView(_dtMFRuleSet, "", "Rule Set asc", DataViewRowState.CurrentRows).ToTable(True, New String() {"Rule Set"})
            _dtMFRuleSetDisplay.AcceptChanges()
        Catch ex As Exception

        End Try

        LoadHardCodedDropDowns(False)

        Return ""
    End Function

#End Region
#Region "Program Update"
    Private Function ValidatePrograms() As Boolean
        Dim iCount As Integer

        'Commit pending grid edits
        qgrdPrograms.EndEdit()

        'Update DT with Changes
        dtProgramPT.AcceptChanges()

        'Use a data view to test for duplicates
        Dim dvTest As New DataView(dtProgramPT)

        'Create a datatable to house the query results
        Dim dtTest As New DataTable("dvTest")

        'Sort the dataview
        dvTest.Sort = "Program, Description, JCW Name, Auto Set asc"
        'Load the temp table with the distinct JCW Names via the data view
        dtTest = dvTest.ToTable(True, New String() {"JCW Name"})
        dtTest.AcceptChanges()

        'If the row count of the filters dt is not the row count of the original dt then there is an error.
        If dtTest.Rows.Count <> dtProgramPT.Rows.Count Then
            DisplayMsg("Duplicate JCW Names are not allowed")
            Return False
        Else
            'Loop through all the rows and verify that the key field is populated
            With qgrdPrograms
                For iCount = 0 To .RowCount - 1
                    ' Column 0 is Program and column 2 is JCW Name. A row with a blank Program is
                    ' not checked. Otherwise a blank JCW Name moves the cursor to that cell and
                    ' fails validation.
                    If .GetCellValue(0, iCount).ToString.Trim <> "" AndAlso .GetCellValue(2, iCount).ToString.Trim = "" Then
                        .CurrentCell = .Item(2, iCount)
                        DisplayMsg("JCW Name is required.")
                        Return False
                    End If
                Next
            End With
        End If
        Return True
    End Function

    ''' <summary>
    ''' The order is fixed: an opening call with the current ID, the row batches, then a closing
    ''' call. Grids are refreshed and the dirty flag is cleared only after all three.
    ''' </summary>
    Private Function UpdatePrograms() As String
        'Disable the form
        Enabled = False
        'Count the rows sent to the server
        intTotalRowsSent = 0
        'Send the 1st Update
        SaveProgramsFirstCall(_MySocketProxy)
        ' Each call sends one batch and returns True while rows remain beyond it. The empty loop
        ' body is intended: the loop ends after the first batch that reaches the end of the grid.
        ' With an empty grid one call still goes out, with zero records.
        Do While SaveProgramsSecondCall(_MySocketProxy)
        Loop
        'Finalize the Update
        SaveProgramsThirdCall(_MySocketProxy)
        'Refresh Grids
        For Each row As DataRow In dtID.Rows
            GetPrograms(_MySocketProxy, row)
            EntryPoint.GetRules(_MySocketProxy, row)
        Next
        Try
            _dtMFProgram = New DataView(_dtMFProgram, "", "Program, Description, JCW Name, Auto Set, Record Changed, AuditID, AuditTime, AuditDate asc", DataViewRowState.CurrentRows).ToTable(True, New String() {"Program", "Description", "JCW Name", "Auto Set", "Record Changed", "AuditID", "AuditTime", "AuditDate"})
            _dtMFProgram.AcceptChanges()
        Catch ex As Exception

        End Try

        Try
            _dtMFRuleSetDisplay = New DataView(_dtMFRuleSet, "", "Rule Set asc", DataViewRowState.CurrentRows).ToTable(True, New String() {"Rule Set"})
            _dtMFRuleSetDisplay.AcceptChanges()
        Catch ex As Exception

        End Try

        LoadHardCodedDropDowns(True)
        ' The dirty flag is cleared only after a full save and refresh.
        _IsDirty = False

        Enabled = True
        Return ""
    End Function

    ''' <summary>
    ''' This always returns Nothing.
    ''' </summary>
    Protected Friend Function SaveProgramsFirstCall(ByRef SearchSocket As TELTANORSocketProxy, Optional ByVal booDelete As Boolean = False) As String
        'Save the current ID to a new variable
        Dim strRecordType As String = Nothing
        Dim strTmpID As String = strCurrentID

        '----------------
        'Call to the server for the data
        'Register the Data Available Callback
        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()
        DisplayMsg("Registering Callback Delegate..")
        AddHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessDatabaseReturn
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessDatabaseReturn
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        DisplayMsg("Sending query to server..")
        _SearchSocket = SearchSocket
        _SearchSocket.TaskInfo = New ServerTaskInfo("HRE", "PRDMNT", "GENERAL")
        ' Sub-command "01" opens the save and carries only the current System ID. strCurrentID is
        ' read when this runs, so it must not change before the batches go out.
        Dim objServerCommandInfo As New ServerCommandInfo(_SearchSocket.TaskInfo, "04", "02", "01", "N", strTmpID)
        With _SearchSocket
            _IsProcessing = True
            .CommandInfo = objServerCommandInfo
            .SendCommand(.TaskInfo, .CommandInfo)
        End With
        DisplayMsg("Query sent waiting for server..")
        'Wait until the read finishes to proceed
        While _IsProcessing
            System.Windows.Forms.Application.DoEvents()
        End While
        '----------------

        Return strRecordType
    End Function

    Protected Friend Function SaveProgramsSecondCall(ByRef SearchSocket As TELTANORSocketProxy, Optional ByVal booDelete As Boolean = False) As Boolean
        Dim iRowCount As Integer
        Dim iListRow As Integer
        Dim iCurrentRows As Integer
        Dim strBuildListString As String = ""
        Dim objMyDetailInfo As D_PROGRAM
        Dim intCount As Integer
        Dim boo As Boolean
        Dim booNext As Boolean

        'Determine the number of rows to send, as the server is currently limited to 30 Rows
        If (qgrdPrograms.RowCount - intTotalRowsSent) > 30 Then
            booNext = True
            iCurrentRows = 30
        Else
            booNext = False
            iCurrentRows = (qgrdPrograms.RowCount - intTotalRowsSent)
        End If

        If booDelete Then
            ' With booDelete the batch carries an empty list.
            strBuildListString = ""
        Else
            strBuildListString = ""
            'Cycle through the grids rows
            For iListRow = intTotalRowsSent To (intTotalRowsSent + iCurrentRows - 1)
                With qgrdPrograms
                    'Verify that the key field is populated
                    If .Item(0, iListRow).Value.ToString.Trim = "" Then
                        Continue For
                    Else
                        'Reset the structure
                        objMyDetailInfo = Nothing

                        'Auto Set flag, if blank default to false
                        If .GetCellValue(3, iListRow).ToString = "" Then
                            boo = False
                        Else
                            boo = CBool(.GetCellValue(3, iListRow))
                        End If

                        'Auto Set Flag
                        If boo = True Then
                            objMyDetailInfo.McpgAutoSetFlag = "Y"
                        Else
                            objMyDetailInfo.McpgAutoSetFlag = "N"
                        End If

                        objMyDetailInfo.McpgDesc = .Item(1, iListRow).Value.ToString
                        ' Only non-QDBI servers get an uppercased JCW Name. The Program code is
                        ' always uppercased.
                        If _MySocketProxy.ServerDataType <> "QDBI" Then
                            objMyDetailInfo.McpgJcwName = .Item(2, iListRow).Value.ToString.ToUpper
                        Else
                            'UNISYS Conversion -- Removed uppercasing of JCW Name
                            objMyDetailInfo.McpgJcwName = .Item(2, iListRow).Value.ToString
                        End If

                        objMyDetailInfo.McpgProg = .Item(0, iListRow).Value.ToString.ToUpper
                        'UNISYS Conversion -- Removed uppercasing of System ID as it contains base64 encoded string
                        objMyDetailInfo.McpgSysId = strCurrentID
                        objMyDetailInfo.McpgSystemId = strCurrentID

                        'If new add skips
                        If .Item(4, iListRow).Value.ToString = "N" Then
                            objMyDetailInfo.McpgAuditId = .Item(5, iListRow).Value.ToString
                            objMyDetailInfo.McpgAuditTime = CInt(.Item(6, iListRow).Value.ToString)
                            objMyDetailInfo.McpgAuditDate = CDate(.Item(7, iListRow).Value.ToString)
                        End If

                        ' Records are appended back to back with no separator.
                        strBuildListString = strBuildListString & objMyDetailInfo.AsString(_MySocketProxy.ServerDataType)
                        'Count the number of rows being updated
                        intCount += 1
                    End If
                End With
            Next
        End If

        '------------------------------
        'Call to the server for the data
        'Register the Data Available Callback
        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()
        DisplayMsg("Registering Callback Delegate..")
        AddHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessDatabaseReturn
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessDatabaseReturn
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        DisplayMsg("Sending query to server..")
        _SearchSocket = SearchSocket
        _SearchSocket.TaskInfo = New ServerTaskInfo("HRE", "PRDMNT", "GENERAL")
        Dim objServerCommandInfo As New ServerCommandInfo(_SearchSocket.TaskInfo, "04", "02", "02", "N", strBuildListString)
        ' NumberOfRecords counts only packed rows, so it can be lower than the rows in the window.
        objServerCommandInfo.NumberOfRecords = intCount.ToString
        With _SearchSocket
            _IsProcessing = True
            .CommandInfo = objServerCommandInfo
            .SendCommand(.TaskInfo, .CommandInfo)
        End With
        DisplayMsg("Query sent waiting for server..")
        'Wait until the read finishes to proceed
        While _IsProcessing
            System.Windows.Forms.Application.DoEvents()
        End While
        '------------------------------
        'Update Grid Count
        intTotalRowsSent += iCurrentRows
        Return booNext
    End Function

    'End of call 
    Protected Friend Function SaveProgramsThirdCall(ByRef SearchSocket As TELTANORSocketProxy, Optional ByVal booDelete As Boolean = False) As String
        Dim strRecordType As String = Nothing
        '----------------
        'Call to the server for the data
        'Register the Data Available Callback
        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()
        DisplayMsg("Registering Callback Delegate..")
        AddHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessDatabaseReturn
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessDatabaseReturn
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        DisplayMsg("Sending query to server..")
        _SearchSocket = SearchSocket
        _SearchSocket.TaskInfo = New ServerTaskInfo("HRE", "PRDMNT", "GENERAL")
        ' The closing call "03" carries no payload.
        Dim objServerCommandInfo As New ServerCommandInfo(_SearchSocket.TaskInfo, "04", "02", "03", "N", "")
        With _SearchSocket
            _IsProcessing = True
            .CommandInfo = objServerCommandInfo
            .SendCommand(.TaskInfo, .CommandInfo)
        End With
        DisplayMsg("Query sent waiting for server..")
        'Wait until the read finishes to proceed
        While _IsProcessing
            System.Windows.Forms.Application.DoEvents()
        End While
        '------------------------------
        Return strRecordType
    End Function

    Private Function DeletePrograms(ByRef SearchSocket As TELTANORSocketProxy) As String



        Return ""
    End Function

#End Region
End Class
