' Fetches job codes, pay codes, salary schedules, pay schedules, subject codes and the
' employee-list catalogue from a server through a socket proxy, and loads them into module-level
' arrays and DataTables. Each Get function sets the shared callback `_HRSCB` to cache records and
' resets its cache. It then rebuilds its target table, builds a fixed-width request string and
' attaches its matching Process handler plus `HandleTimeout`. Finally it sends a command and spins
' on `DoEvents` until a flag is cleared. Each Process handler, except the employee-list one, first
' checks the command/option pair, then splits the cached records, fills its target according to
' the status code and clears the flag. Because every request shares `_HRSCB`, `_IsProcessing` and
' `_IsSearching`, a second request started before the first finishes would share the same cache
' and wait flag.
Option Explicit On
Option Infer Off

Imports System.Text
Imports System.Net.Mail

Imports TELTANORNetDatabases
Imports TELTANORNetDatabases.Employee
Imports TELTANORNetDatabases.DatabasesNET
Imports TELTANORNetRestClients

Imports TELTANORSystem.Databases
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines
Imports TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures

Partial Module EntryPoint

#Region "Pay Code Records"

    ''' <summary>
    ''' Handles the reply to command "12", option "12". On status "03" it decodes each record's
    ''' leading fixed-size slice into an `M_JOB_CODE` in `_JobCodes`. Status "04", an empty reply or
    ''' any decode failure leaves `_JobCodes` as a one-element array whose only slot is Nothing.
    ''' Status "05" leaves `_JobCodes` untouched.
    ''' </summary>
    Public Sub ProcessJobCodeRecord(ByVal sender As Object, ByRef MH As TELTANORSocketProxy.MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As TELTANORSocketProxy.ServerRequestStatus)
        ' `And` evaluates both comparisons. A completion for any other command/option pair is
        ' ignored and leaves `_IsProcessing` set, so the caller keeps waiting.
        If MH.strCmd = "12" And MH.strOption = "12" Then
            Dim strRecords() As String
            ' Runs before parsing and regardless of status, so it happens even when the reply
            ' turns out to be empty.
            RemDatabaseEventHandles()
            strRecords = _HRSCB.Records
            ' A Nothing in the first cached slot is taken to mean no records arrived. The flag is
            ' still cleared so the caller's wait loop ends.
            If strRecords(LBound(strRecords)) Is Nothing Then
                ReDim _JobCodes(0)
                _IsProcessing = False
                Exit Sub
            End If
            Dim dctRecords() As String
            ' The header's record size is handed to `SplitRecords`, and the loops below treat each
            ' resulting element as one record.
            dctRecords = SplitRecords(strRecords, MH.strRec_Size)
            Try
                Select Case MH.strStatus
                    Case "03"
                        Dim intPayCodeSize As Integer
                        ' The slice width depends on the server data type, so the same code reads
                        ' either server format. `Mid` returns fewer characters if a record is
                        ' shorter than this size.
                        intPayCodeSize = PERPAY.M_JOB_CODE.GetSize(_MySocketProxy.ServerDataType)
                        ' Sized so the indexes 0 to `UBound` line up one-to-one with the split
                        ' records.
                        ReDim _JobCodes(UBound(dctRecords))
                        For intX As Integer = 0 To UBound(dctRecords)
                            Dim idclJobCode As New PERPAY.M_JOB_CODE
                            ' `FromString` returns the decoded value, which replaces the blank
                            ' instance used only to make the call.
                            idclJobCode = idclJobCode.FromString(Mid(dctRecords(intX), 1, intPayCodeSize), _MySocketProxy.ServerDataType)
                            _JobCodes(intX) = idclJobCode
                        Next
                    Case "04"
                        ReDim _JobCodes(0)
                    Case "05"
                End Select
            Catch ex As Exception
                ' Any exception here discards the records decoded so far rather than keeping a
                ' partial array.
                ReDim _JobCodes(0)
            End Try
            ' Clearing the flag is what releases the `DoEvents` loop in the caller.
            _IsProcessing = False
        End If


    End Sub

    ''' <summary>
    ''' Sends the district as a two-character message and waits for `ProcessPayCodeRecord` to fill
    ''' `_PayCodes` and `_PayCodeDataTable`. For example, District "5" becomes "05", and "123"
    ''' becomes "12" because the `Mid` statement writes only two characters.
    ''' </summary>
    Friend Function GetPayCodeRecords(ByRef SearchSocket As TELTANORSocketProxy, ByVal District As String, Optional ByVal JobCode As String = "") As String
        ' The cache mode is set and the cache reset before sending, so records left from an
        ' earlier request are not read as part of this reply.
        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()
        Dim keyCol As New DataColumn("KeyCol")
        Dim descCol As New DataColumn("Description")
        Dim hiCols(1) As DataColumn
        ' The table is emptied and rebuilt on every call, with `KeyCol` as its primary key so that
        ' rows can be looked up by code.
        _PayCodeDataTable.Clear()
        _PayCodeDataTable.Columns.Clear()
        _PayCodeDataTable.Columns.Add(keyCol)
        _PayCodeDataTable.Columns.Add(descCol)
        hiCols(0) = keyCol
        _PayCodeDataTable.PrimaryKey = hiCols
        Dim strMessage As String = ""
        Try
            ' The `Mid` statement cannot lengthen a string, so two spaces are laid down first for
            ' it to overwrite.
            strMessage = strMessage.PadRight(2, " ")
            ' If District is Nothing, the exception is swallowed and the message is sent as two
            ' spaces.
            Mid(strMessage, 1, 2) = District.PadLeft(2, "0")
        Catch ex As Exception

        End Try

        ' The handler is attached before the command is sent, so the completion event has a
        ' subscriber when it fires.
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessPayCodeRecord
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        _IsProcessing = True
        Dim theTaskInfo As New ServerTaskInfo("HRE", "HRPPMN", "GENERAL")
        ' Command "12" with option "15" is the pair that `ProcessPayCodeRecord` checks for.
        SearchSocket.SendCommand(theTaskInfo, (New ServerCommandInfo(theTaskInfo, "12", "15", "00", "N", strMessage)))
        ' Keeps the message loop running while waiting. The loop ends only when the Process
        ' handler or `HandleTimeout` sets `_IsProcessing` to False.
        While _IsProcessing
            System.Windows.Forms.Application.DoEvents()
        End While
        ' Always returns an empty string, because the results are left in `_PayCodes` and
        ' `_PayCodeDataTable`.
        Return ""
    End Function
    ''' <summary>
    ''' Handles command "12", option "15". On status "03" it fills `_PayCodes` from each record's
    ''' fixed-size slice, then adds one table row per record.
    ''' </summary>
    Public Sub ProcessPayCodeRecord(ByVal sender As Object, ByRef MH As TELTANORSocketProxy.MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As TELTANORSocketProxy.ServerRequestStatus)
        If MH.strCmd = "12" And MH.strOption = "15" Then
            Dim strRecords() As String
            RemDatabaseEventHandles()
            strRecords = _HRSCB.Records
            If strRecords(LBound(strRecords)) Is Nothing Then
                _IsProcessing = False
                ReDim _PayCodes(0)
                Exit Sub
            End If
            Dim intPayCodeSize As Integer
            Dim dctRecords() As String
            dctRecords = SplitRecords(strRecords, MH.strRec_Size)
            Try
                Select Case MH.strStatus
                    Case "03"
                        Dim drNewRow As DataRow
                        intPayCodeSize = PERPAY.M_PAY_CODE.GetSize(_MySocketProxy.ServerDataType)
                        ReDim _PayCodes(UBound(dctRecords))
                        For intX As Integer = 0 To UBound(dctRecords)
                            Dim idclPayCode As New PERPAY.M_PAY_CODE
                            idclPayCode = idclPayCode.FromString(Mid(dctRecords(intX), 1, intPayCodeSize), _MySocketProxy.ServerDataType)
                            _PayCodes(intX) = idclPayCode
                        Next
                        ' A second pass over the same records. Characters 1–2 become the key and
                        ' the next 30 the description, so a record "01REGULAR PAY" gives key "01"
                        ' and description "REGULAR PAY". A repeated key makes `Rows.Add` throw;
                        ' the outer Catch then resets `_PayCodes`, but rows already added stay in
                        ' the table.
                        For intX As Integer = 0 To UBound(dctRecords)
                            drNewRow = _PayCodeDataTable.NewRow
                            drNewRow.Item("KeyCol") = Mid(dctRecords(intX), 1, 2)
                            drNewRow.Item("Description") = Mid(dctRecords(intX), 3, 30)
                            _PayCodeDataTable.Rows.Add(drNewRow)
                        Next
                    ' Statuses "04" and "05" leave the table empty and `_PayCodes` unchanged.
                    Case "04"
                    Case "05"
                End Select
            Catch ex As Exception
                ReDim _PayCodes(0)
            End Try
            _IsProcessing = False
        End If


    End Sub

    ''' <summary>
    ''' Requests salary schedules with a five-character message: district at positions 1–2, user
    ''' year at 3–4 and a position flag at 5. For example, district "07", year "05" and a `POSCTL`
    ''' setting starting "EA" give "07052"; any other prefix puts "1" at position 5.
    ''' </summary>
    Friend Function GetSalaryScheduleRecords(ByRef SearchSocket As TELTANORSocketProxy) As String
        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()
        Dim keyCol As New DataColumn("KeyCol")
        Dim descCol As New DataColumn("Description")
        Dim hiCols(1) As DataColumn
        _SalaryScheduleDataTable.Clear()
        _SalaryScheduleDataTable.Columns.Clear()
        _SalaryScheduleDataTable.Columns.Add(keyCol)
        _SalaryScheduleDataTable.Columns.Add(descCol)
        hiCols(0) = keyCol
        _SalaryScheduleDataTable.PrimaryKey = hiCols
        Dim strMessage As String = ""
        Try
            strMessage = strMessage.PadRight(5, " ")
            Mid(strMessage, 1, 2) = TELTANORClass.UserDiNo
            Mid(strMessage, 3, 2) = TELTANORClass.UserYear
            ' `RunProgram` is set from the simulated program or the lowercased input-file
            ' argument; it plays no part in the message built here.
            If booSimulateProgram Then
                RunProgram = programToSim
            ElseIf Command().Contains("input-file") AndAlso TELTANORGlobal.CmdLineDictionary.ContainsKey("input-file") Then
                RunProgram = TELTANORGlobal.CmdLineDictionary("input-file").ToLower
            End If
            ' A `POSCTL` value shorter than two characters, or a missing setting, throws. The
            ' Catch then leaves position 5 as a space, while positions 1–4 are already written.
            Select Case _SecuritySettings("POSCTL").ToString.Substring(0, 2)
                Case "EA" ' Assistant
                    Mid(strMessage, 5, 1) = "2"
                Case "PO" ' Principal Only
                    Mid(strMessage, 5, 1) = "1"
                Case Else
                    Mid(strMessage, 5, 1) = "1"
            End Select
        Catch ex As Exception

        End Try

        ' Completion is handled by `ProcessSalaryScheduleRecord`, which checks for command "12",
        ' option "01" as sent below.
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessSalaryScheduleRecord
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        _IsProcessing = True
        Dim theTaskInfo As New ServerTaskInfo("HRE", "PCTSUB", "GENERAL")
        SearchSocket.SendCommand(theTaskInfo, (New ServerCommandInfo(theTaskInfo, "12", "01", "00", "N", strMessage)))
        While _IsProcessing
            System.Windows.Forms.Application.DoEvents()
        End While
        Return ""
    End Function
    ''' <summary>
    ''' Two record layouts are read. Status "02" takes the key from characters 1–2 and the
    ''' description from 3–32. Status "03" takes the key from 5–6 and the description from 9–38.
    ''' Only status "03" calls `RemDatabaseEventHandles` here.
    ''' </summary>
    Public Sub ProcessSalaryScheduleRecord(ByVal sender As Object, ByRef MH As TELTANORSocketProxy.MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As TELTANORSocketProxy.ServerRequestStatus)
        If MH.strCmd = "12" And MH.strOption = "01" Then
            Dim strRecords() As String
            strRecords = _HRSCB.Records
            If strRecords(LBound(strRecords)) Is Nothing Then
                _IsProcessing = False
                Exit Sub
            End If
            Dim dctRecords() As String
            dctRecords = SplitRecords(strRecords, MH.strRec_Size)
            Try
                Select Case MH.strStatus
                    Case "02"
                        Dim drNewRow As DataRow
                        For intCnt As Integer = 0 To UBound(dctRecords)
                            ' Checking the primary key first skips duplicates, so `Rows.Add` is
                            ' not reached for a key already present.
                            If _SalaryScheduleDataTable.Rows.Contains(Mid(dctRecords(intCnt), 1, 2)) Then Continue For
                            drNewRow = _SalaryScheduleDataTable.NewRow
                            drNewRow.Item("KeyCol") = Mid(dctRecords(intCnt), 1, 2)
                            drNewRow.Item("Description") = Mid(dctRecords(intCnt), 3, 30)
                            _SalaryScheduleDataTable.Rows.Add(drNewRow)
                        Next
                    Case "03"
                        Dim drNewRow As DataRow
                        For intCnt As Integer = 0 To UBound(dctRecords)
                            ' The per-record Try means one bad record is skipped while the rest
                            ' are still added.
                            Try
                                drNewRow = _SalaryScheduleDataTable.NewRow
                                If _SalaryScheduleDataTable.Rows.Contains(Mid(dctRecords(intCnt), 5, 2)) Then Continue For
                                drNewRow = _SalaryScheduleDataTable.NewRow
                                drNewRow.Item("KeyCol") = Mid(dctRecords(intCnt), 5, 2)
                                drNewRow.Item("Description") = Mid(dctRecords(intCnt), 9, 30)
                                _SalaryScheduleDataTable.Rows.Add(drNewRow)
                            Catch ex As Exception

                            End Try
                        Next
                        RemDatabaseEventHandles()
                    Case "04"
                    Case "05"
                End Select
            Catch ex As Exception
                ReDim _JobCodes(0)
            End Try
            _IsProcessing = False
        End If
    End Sub

    ''' <summary>
    ''' Fills `_PayScheduleDataTable` with key, description and a "key - description" column from
    ''' the pay schedule records for the user's year. When running as pyb400 or pyb010 it first adds
    ''' a blank-key row.
    ''' </summary>
    Friend Function GetPayScheduleRecords(ByRef SearchSocket As TELTANORSocketProxy) As String
        Dim strSource As String = ""
        If booSimulateProgram Then
            strSource = programToSim
            RunProgram = strSource
        ElseIf Command().Contains("input-file") AndAlso TELTANORGlobal.CmdLineDictionary.ContainsKey("input-file") Then
            strSource = TELTANORGlobal.CmdLineDictionary("input-file").ToLower
            RunProgram = strSource
        End If
        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()
        Dim keyCol As New DataColumn("KeyCol")
        Dim descCol As New DataColumn("Description")
        Dim comboCol As New DataColumn("ComboDescription")
        Dim hiCols(1) As DataColumn
        _PayScheduleDataTable.Clear()
        ' A key column cannot be removed; the table is built afresh each time a form loads.
        _PayScheduleDataTable.PrimaryKey = Nothing
        _PayScheduleDataTable.Columns.Clear()
        _PayScheduleDataTable.Columns.Add(keyCol)
        _PayScheduleDataTable.Columns.Add(descCol)
        _PayScheduleDataTable.Columns.Add(comboCol)
        hiCols(0) = keyCol
        _PayScheduleDataTable.PrimaryKey = hiCols
        ' The comparison is exact and case-sensitive. An input-file value is already lowercased,
        ' but `programToSim` is used as given, so a simulated name must already be in lowercase to
        ' match.
        If strSource = "pyb400" OrElse strSource = "pyb010" Then
            Dim drNewRow As DataRow = _PayScheduleDataTable.NewRow
            drNewRow.Item("KeyCol") = ""
            drNewRow.Item("Description") = ""
            drNewRow.Item("ComboDescription") = ""
            ' The blank row takes the key "", so a later record with an empty schedule code is
            ' treated as already present.
            Try
                _PayScheduleDataTable.Rows.Add(drNewRow)
            Catch ex As Exception
            End Try
        End If

        Dim strMessage As String = ""
        Try
            strMessage = strMessage.PadRight(10, " ")
            ' Positions 1–4 hold the four-digit year from `getFullYear`, and positions 5–10 are
            ' set to spaces, making a ten-character message.
            Mid(strMessage, 1, 4) = getFullYear(TELTANORClass.UserYear)
            Mid(strMessage, 5, 6) = Space(6)
        Catch ex As Exception

        End Try

        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessPayScheduleRecord
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        _IsProcessing = True
        Dim theTaskInfo As New ServerTaskInfo("HRE", "HRMFMN2", "GENERAL")
        ' Command "12", option "21", which `ProcessPayScheduleRecord` checks for.
        SearchSocket.SendCommand(theTaskInfo, (New ServerCommandInfo(theTaskInfo, "12", "21", "00", "N", strMessage)))
        While _IsProcessing
            System.Windows.Forms.Application.DoEvents()
        End While
        Return ""
    End Function
    ''' <summary>
    ''' Decodes each record as an `M_PAY_SCHEDULE` and adds a row per new schedule code. For
    ''' example, code "M1" with description "MONTHLY" gives `ComboDescription` "M1 - MONTHLY".
    ''' `RemDatabaseEventHandles` is called for an empty reply and for statuses "03", "04" and "05".
    ''' </summary>
    Public Sub ProcessPayScheduleRecord(ByVal sender As Object, ByRef MH As TELTANORSocketProxy.MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As TELTANORSocketProxy.ServerRequestStatus)
        If MH.strCmd = "12" And MH.strOption = "21" Then
            Dim strRecords() As String
            strRecords = _HRSCB.Records
            If strRecords(LBound(strRecords)) Is Nothing Then
                RemDatabaseEventHandles()
                _IsProcessing = False
                Exit Sub
            End If
            Dim drNewRow As DataRow
            Dim dctRecords() As String
            dctRecords = SplitRecords(strRecords, MH.strRec_Size)
            Try
                Select Case MH.strStatus
                    Case "03"
                        Dim intPaySchedSize As Integer
                        intPaySchedSize = TELTANORSystem.Databases.PERPAY.M_PAY_SCHEDULE.GetSize(_MySocketProxy.ServerDataType)
                        For intCnt As Integer = 0 To UBound(dctRecords)
                            Dim idclPaySched As New PERPAY.M_PAY_SCHEDULE
                            idclPaySched = idclPaySched.FromString(Mid(dctRecords(intCnt), 1, intPaySchedSize),
                                                                   _MySocketProxy.ServerDataType)
                            ' Codes already present, including the blank row, are skipped, so the
                            ' first occurrence wins.
                            If Not _PayScheduleDataTable.Rows.Contains(idclPaySched.MpsPaySched) Then
                                drNewRow = _PayScheduleDataTable.NewRow
                                drNewRow.Item("KeyCol") = idclPaySched.MpsPaySched
                                drNewRow.Item("Description") = idclPaySched.MpsPaySchedDesc
                                drNewRow.Item("ComboDescription") = idclPaySched.MpsPaySched & " - " & idclPaySched.MpsPaySchedDesc
                                ' A failed add for one row is ignored, and the loop goes on to the
                                ' next record.
                                Try
                                    _PayScheduleDataTable.Rows.Add(drNewRow)
                                Catch ex As Exception
                                End Try
                            End If
                        Next
                        RemDatabaseEventHandles()
                    Case "04"
                        RemDatabaseEventHandles()
                    Case "05"
                        RemDatabaseEventHandles()
                End Select
            Catch ex As Exception
                ReDim _JobCodes(0)
            End Try
            _IsProcessing = False
        End If
    End Sub

    ''' <summary>
    ''' Sends command "04", option "12" with an empty message and waits for
    ''' `ProcessNewSubjectRecord` to fill `_SubjectDataTable`, which is keyed on Code.
    ''' </summary>
    Private Function GetNewSubjectRecords(ByRef SearchSocket As TELTANORSocketProxy) As String
        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()
        Dim keyCol As New DataColumn("Code")
        Dim descCol As New DataColumn("Name")
        Dim distCol As New DataColumn("Dist")
        Dim hiCols(1) As DataColumn
        _SubjectDataTable.Clear()
        _SubjectDataTable.Columns.Clear()
        _SubjectDataTable.Columns.Add(keyCol)
        _SubjectDataTable.Columns.Add(descCol)
        _SubjectDataTable.Columns.Add(distCol)
        hiCols(0) = keyCol
        _SubjectDataTable.PrimaryKey = hiCols
        Dim strMessage As String = ""

        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessNewSubjectRecord
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        _IsProcessing = True
        Dim theTaskInfo As New ServerTaskInfo("HRE", "HRPXMN", "GENERAL")
        SearchSocket.SendCommand(theTaskInfo, (New ServerCommandInfo(theTaskInfo, "04", "12", "00", "N", strMessage)))
        While _IsProcessing
            System.Windows.Forms.Application.DoEvents()
        End While
        Return ""
    End Function
    ''' <summary>
    ''' Decodes every record as an `M_CRED_MASTERS` and keeps only those whose `CrmType` is "SU".
    ''' Dist is the user's district padded to three digits, so "7" becomes "007".
    ''' </summary>
    Public Sub ProcessNewSubjectRecord(ByVal sender As Object, ByRef MH As TELTANORSocketProxy.MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As TELTANORSocketProxy.ServerRequestStatus)
        If MH.strCmd = "04" And MH.strOption = "12" Then
            Dim strRecords() As String
            strRecords = _HRSCB.Records
            If strRecords(LBound(strRecords)) Is Nothing Then
                _IsProcessing = False
                Exit Sub
            End If
            Dim drNewRow As DataRow
            Dim dctRecords() As String
            dctRecords = SplitRecords(strRecords, MH.strRec_Size)
            Try
                Select Case MH.strStatus
                    Case "03"
                        ' Each whole record is passed to `FromString` without the fixed-size slice
                        ' the other handlers take.
                        For Each strTemp As String In dctRecords
                            Dim strTempCode As New TELTANORSystem.Databases.PERPAY.M_CRED_MASTERS
                            strTempCode = strTempCode.FromString(strTemp, _MySocketProxy.ServerDataType)
                            If strTempCode.CrmType = "SU" AndAlso Not _SubjectDataTable.Rows.Contains(strTempCode.CrmCode) Then
                                drNewRow = _SubjectDataTable.NewRow
                                drNewRow.Item("Code") = strTempCode.CrmCode
                                drNewRow.Item("Name") = strTempCode.CrmName
                                drNewRow.Item("Dist") = TELTANORClass.UserDiNo.PadLeft(3, "0")
                                ' Code is the primary key, so a repeated code is skipped and the
                                ' first one is kept.
                                _SubjectDataTable.Rows.Add(drNewRow)
                            End If
                        Next
                        RemDatabaseEventHandles()
                    Case "04"
                        RemDatabaseEventHandles()
                    Case "05"
                        RemDatabaseEventHandles()
                End Select
            Catch ex As Exception
                ' After a failure, rows added before the error stay in the table.
                RemDatabaseEventHandles()
            End Try
            _IsProcessing = False
        End If
    End Sub

#End Region

#Region "Employee Records"
    ''' <summary>
    ''' Fills `_dtEmployeeList` with list file names and descriptions. A non-numeric district
    ''' returns "" at once; `IsNumeric` also rejects "". The columns are created on the first call,
    ''' and later calls only clear rows. A blank row always comes first.
    ''' </summary>
    Public Function GetEmployeeList(ByRef SearchSocket As TELTANORSocketProxy, ByVal theDistrict As String,
                              ByVal theUserID As String) As String
        If Not IsNumeric(theDistrict) Then Return ""

        Dim strOut As String
        With _dtEmployeeList
            If .Columns.Count = 0 Then
                .Columns.Add("Value")
                .Columns.Add("Description")
            Else
                .Rows.Clear()
            End If
            Dim drNewRow As DataRow = .NewRow
            drNewRow.Item("Value") = ""
            drNewRow.Item("Description") = ""
            .Rows.Add(drNewRow)
        End With

        ' For a two-character district the message is 60 characters: 2 for the district, 8 for the
        ' user ID via `GetFixedLengthString`, 4 for "DBUD" and 46 spaces. A longer district makes
        ' it longer, and the `StringBuilder` grows to fit.
        Dim sb As New StringBuilder(60)
        sb.Append(theDistrict)
        sb.Append(GetFixedLengthString(Trim(theUserID), 8, Space(1), True))
        sb.Append("DBUD")
        sb.Append(Space(46))
        strOut = sb.ToString

        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessGetEmployeeList
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        ' The wait has two phases. `ProcessGetEmployeeList` sets `_IsProcessing` before clearing
        ' `_IsSearching`, so the second loop waits until the rows have been added.
        _IsSearching = True
        ' The task info is stored on the socket and read back for the command, rather than passed
        ' to `SendCommand` separately as the other functions do.
        SearchSocket.TaskInfo = New ServerTaskInfo("HRE", "HRELSX", "GENERAL")
        SearchSocket.SendCommand(New ServerCommandInfo(SearchSocket.TaskInfo, "03", "01", "00", "N", strOut))
        While _IsSearching
            System.Windows.Forms.Application.DoEvents()
        End While

        While _IsProcessing
            System.Windows.Forms.Application.DoEvents()
        End While

        Return ""

    End Function
    ''' <summary>
    ''' Detaches its own handlers first, with no command/option check, so any completion on the
    ''' callback while it is attached is parsed as an employee list.
    ''' </summary>
    Public Sub ProcessGetEmployeeList(ByVal sender As Object, ByRef MH As TELTANORSocketProxy.MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As TELTANORSocketProxy.ServerRequestStatus)
        RemoveHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessGetEmployeeList
        RemoveHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        _IsProcessing = True
        _IsSearching = False
        Dim Records() As String

        Records = _HRSCB.Records

        If Records(LBound(Records)) Is Nothing Then
            _IsProcessing = False
            Exit Sub
        End If

        Dim EmployeeRecords() As String

        ' Records are split by the fixed `EMPLOYEE_LIST` buffer size rather than by a record size
        ' from the header.
        EmployeeRecords = SplitRecords(Records, Employee.EMPLOYEE_LIST.BUFFERSIZE)
        Dim EmployeeListRecord As Employee.EMPLOYEE_LIST

        System.Windows.Forms.Application.DoEvents()

        Dim drNewRow As DataRow
        For X As Integer = LBound(EmployeeRecords) To UBound(EmployeeRecords)
            ' Pumping messages on each record keeps the UI responsive, but it also lets other
            ' events run while the table is half filled.
            System.Windows.Forms.Application.DoEvents()
            EmployeeListRecord = Employee.EMPLOYEE_LIST.FromString(EmployeeRecords(X))
            With _dtEmployeeList
                drNewRow = .NewRow
                drNewRow.Item("Value") = EmployeeListRecord.ListFileName
                drNewRow.Item("Description") = EmployeeListRecord.Description
                .Rows.Add(drNewRow)
            End With
        Next
        _IsProcessing = False
    End Sub
#End Region
    ''' <summary>
    ''' Detaches receive handlers chosen by `source`, as well as its own timeout handler, then
    ''' clears both wait flags. This ends whichever wait loop is running, whether a Get function
    ''' waits on `_IsProcessing` or `GetEmployeeList` waits on `_IsSearching`.
    ''' </summary>
    Private Sub HandleTimeout(sender As Object)
        Try
            ' The source-specific receive handler is detached, along with the employee-list and
            ' pay-code handlers.
            If source = "masterfile" Then
                RemoveHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessMasterFile
            Else
                RemoveHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessInit
            End If
            RemoveHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessGetEmployeeList
            RemoveHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessPayCodeRecord
        Catch ex As Exception

        End Try
        ' In Visual Basic, `RemoveHandler` for a delegate that is not attached does nothing, so
        ' this runs whether or not the handler is still subscribed.
        Try
            RemoveHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        Catch ex As Exception

        End Try
        ' Both flags are cleared even if the handler removal failed, so a waiting caller is never
        ' left spinning after a timeout.
        _IsSearching = False
        _IsProcessing = False
    End Sub


End Module
