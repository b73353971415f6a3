' Fetches payroll batch headers, payroll batching transactions and a program options record from
' the server. Each request is sent over a socket proxy, then the code spins on DoEvents until a
' callback clears the module flag _IsProcessing. GetPayBatch and GetPayBatchTransactions build the
' columns of module-level DataTables on first use, clear their rows, attach ProcessPYBReturn2 to
' the shared _HRSCB events and send command 03 with option 22 or 21. ProcessPYBReturn2 then splits
' the cached records and fills dtPayBatch or dtPayrollBatching, depending on the option.
' GetProgamOptionRecord sends 03 01, and ProcessGetProgOptionRecord stores the parsed record in
' _ProgOption for it to return; all requests share one flag, so a second request started while one
' waits would share that wait.
Imports RalviDor.PerpayFileDefinitions
Imports TELTANORSystem.ConstantsAndStructures
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.Databases._T
Imports TELTANORSystem.Databases.FINANCE
Imports TELTANORSystem.Databases.PERPAY
Imports TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy
Imports System.IO
Imports System.Net.Security

Partial Module EntryPoint
    ''' <summary>
    ''' Sends command 03 22 for the user's district and the given fiscal year and blocks until
    ''' ProcessPYBReturn2 finishes. The function result is always Nothing; the batches are left in
    ''' the module table dtPayBatch, sorted by PbcNo, for the caller to read.
    ''' </summary>
    Public Function GetPayBatch(ByRef SearchSocket As TELTANORSocketProxy, ByVal strFiscalYear As String) As String
        'Request the Payroll Batch from the server
        Dim strPbcFiscalYear As String
        Dim strSearchRecord As String

        'Return Values
        GetPayBatch = Nothing
        ' Columns are built only once, when the shared table has none; later calls reuse the
        ' schema and only clear rows. The column names must match those ProcessPYBReturn2 writes
        ' in its option 22 branch.
        If dtPayBatch.Columns.Count = 0 Then
            With dtPayBatch
                .Columns.Add("PbcRefDist", Type.GetType("System.String"))
                .Columns.Add("PbcRefYear", Type.GetType("System.String"))
                .Columns.Add("PbcNo", Type.GetType("System.String"))
                .Columns.Add("PbcDesc", Type.GetType("System.String"))
                .Columns.Add("PbcPaySched", Type.GetType("System.String"))
                .Columns.Add("PbcPayrollBeg", Type.GetType("System.String"))
                .Columns.Add("PbcPayrollEnd", Type.GetType("System.String"))
                .Columns.Add("PbcStatus", Type.GetType("System.String"))
                ' The five date columns are typed DateTime, while the matching time columns are
                ' strings, because the callback formats times as "hh:mm:ss" text or leaves them
                ' empty.
                .Columns.Add("PbcDateOpen", Type.GetType("System.DateTime"))
                .Columns.Add("PbcDateClosed", Type.GetType("System.DateTime"))
                .Columns.Add("PbcDateReleased", Type.GetType("System.DateTime"))
                .Columns.Add("PbcDateProcessed", Type.GetType("System.DateTime"))
                .Columns.Add("PbcDateMod", Type.GetType("System.DateTime"))
                .Columns.Add("PbcTimeOpen", Type.GetType("System.String"))
                .Columns.Add("PbcTimeClosed", Type.GetType("System.String"))
                .Columns.Add("PbcTimeReleased", Type.GetType("System.String"))
                .Columns.Add("PbcTimeProcessed", Type.GetType("System.String"))
                .Columns.Add("PbcTimeMod", Type.GetType("System.String"))
                .Columns.Add("PbcIdOpen", Type.GetType("System.String"))
                .Columns.Add("PbcIdClosed", Type.GetType("System.String"))
                .Columns.Add("PbcIdReleased", Type.GetType("System.String"))
                .Columns.Add("PbcIdProcessed", Type.GetType("System.String"))
                .Columns.Add("PbcIdMod", Type.GetType("System.String"))
                ' PbcRecord keeps the raw record string as received, and RowChanged starts at "N"
                ' for every loaded row.
                .Columns.Add("PbcRecord", Type.GetType("System.String"))
                .Columns.Add("ComboboxDesc", Type.GetType("System.String"))
                .Columns.Add("RowChanged", Type.GetType("System.String"))
            End With
        End If

        ' Rows are cleared before sending, so a failed request or one with no records leaves the
        ' table empty rather than holding the previous year's batches.
        dtPayBatch.Rows.Clear()
        ' The search key is the user's district number, left-padded with zeros to three
        ' characters, followed by getFullYear's text for the fiscal year; for example a district
        ' of "7" gives "007" and then the year.
        strPbcFiscalYear = TELTANORClass.UserDiNo.PadLeft(3, "0"c) & _
                              getFullYear(strFiscalYear)
        strSearchRecord = strPbcFiscalYear
        'Add a handler to receive incoming data

        'Set the datatype to records
        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        'Reset the records before getting more
        _HRSCB.ResetRecords()
        ' Both the process-command and receive-complete events go to the same callback, which
        ' tells the stages apart by the status in the message header. The handlers are added on
        ' every call, and ProcessPYBReturn2 calls RemDatabaseEventHandles on Records or Failed
        ' before the next request adds them again.
        AddHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessPYBReturn2
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessPYBReturn2
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        'Setup a search socket to retrieve DB records.
        socketproxy = SearchSocket
        ' socketproxy is module-wide, so setting its TaskInfo here replaces whatever task an
        ' earlier request left on it.
        socketproxy.TaskInfo = New TELTANORDataStructures.ServerTaskInfo("HRE", "HRUTL", "GENERAL")

        ' Command 03 with option 22 is the one ProcessPYBReturn2 routes to the dtPayBatch branch;
        ' the search record is the district and year key.
        Dim Command As New TELTANORDataStructures.ServerCommandInfo(socketproxy.TaskInfo, "03", "22", "00", "N", strSearchRecord)

        'Send the command to the server.
        _IsProcessing = True
        With socketproxy
            .CommandInfo = Command
            .SendCommand(.TaskInfo, .CommandInfo)
        End With

        'Process until the command completes.
        Do While _IsProcessing
            ' DoEvents keeps the message loop running while waiting. The loop ends only when
            ' something resets _IsProcessing, which ProcessPYBReturn2 does on Records or Failed.
            System.Windows.Forms.Application.DoEvents()
        Loop
        'Setup the records to return
        dtPayBatch = (New DataView(dtPayBatch) With {.Sort = "PbcNo asc"}).ToTable()
        ' AcceptChanges marks every copied row as unchanged, so later edits show up as
        ' modifications against this loaded state.
        dtPayBatch.AcceptChanges()

    End Function
    ''' <summary>
    ''' Same request flow as GetPayBatch but with option 21, filling dtPayrollBatching with one row
    ''' per transaction code and site. The result is always Nothing and the data is read from the
    ''' module table.
    ''' </summary>
    Public Function GetPayBatchTransactions(ByRef SearchSocket As TELTANORSocketProxy, ByVal strFiscalYear As String) As String
        'Request the Payroll Batch Transactions. There may be more than one batch code.
        'Request the Payroll Batch from the server
        Dim strPbcFiscalYear As String
        Dim strSearchRecord As String

        'Return Values
        GetPayBatchTransactions = Nothing
        ' dtPayrollBatchingFields is a two-column scratch table that ProcessPYBReturn2 refills for
        ' each record before copying it into the Fields column.
        If dtPayrollBatchingFields.Columns.Count = 0 Then
            With dtPayrollBatchingFields
                .Columns.Add("Field", Type.GetType("System.String"))
                .Columns.Add("Value", Type.GetType("System.String"))
            End With
        End If
        If dtPayrollBatching.Columns.Count = 0 Then
            With dtPayrollBatching
                .Columns.Add("TransactionCode", Type.GetType("System.String"))
                .Columns.Add("Site", Type.GetType("System.String"))
                .Columns.Add("Account", Type.GetType("System.String"))
                .Columns.Add("RT", Type.GetType("System.String"))
                .Columns.Add("Regular Rate", Type.GetType("System.String"))
                .Columns.Add("Degreed Rate", Type.GetType("System.String"))
                .Columns.Add("Certified Rate", Type.GetType("System.String"))
                .Columns.Add("Hours Day", Type.GetType("System.String"))
                .Columns.Add("Allow Over", Type.GetType("System.String"))
                .Columns.Add("Sta Ded Profile", Type.GetType("System.String"))
                .Columns.Add("Pay Type", Type.GetType("System.String"))
                ' The Fields column holds a whole DataTable per row, giving each transaction its
                ' own list of numbered field/value pairs.
                .Columns.Add("Fields", New DataTable().GetType())
                ' "Record Exists" is set to "Y" for every row loaded from the server; RecordValue
                ' keeps the raw record and DisplayValue joins code and site for display.
                .Columns.Add("Record Exists", Type.GetType("System.String"))
                .Columns.Add("RecordValue", Type.GetType("System.String"))
                .Columns.Add("DisplayValue", Type.GetType("System.String"))
            End With
        End If

        ' Clearing before the request means a failed or empty reply leaves no transaction rows.
        dtPayrollBatching.Rows.Clear()
        strPbcFiscalYear = TELTANORClass.UserDiNo.PadLeft(3, "0"c) & _
                              getFullYear(strFiscalYear)
        strSearchRecord = strPbcFiscalYear
        'Add a handler to receive incoming data

        'Set the datatype to records
        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        'Reset the records before getting more
        _HRSCB.ResetRecords()
        AddHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessPYBReturn2
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessPYBReturn2
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        'Setup a search socket to retrieve DB records.
        socketproxy = SearchSocket

        socketproxy.TaskInfo = _
          New TELTANORDataStructures.ServerTaskInfo("HRE", "HRUTL", "GENERAL")

        ' Option 21 selects the transaction branch in ProcessPYBReturn2; the key is built the same
        ' way as in GetPayBatch.
        Dim Command As New TELTANORDataStructures.ServerCommandInfo(socketproxy.TaskInfo, "03", "21", "00", "N", strSearchRecord)

        'Send the command to the server.
        _IsProcessing = True
        With socketproxy
            .CommandInfo = Command
            .SendCommand(.TaskInfo, .CommandInfo)
        End With

        'Process until the command completes.
        Do While _IsProcessing
            System.Windows.Forms.Application.DoEvents()
        Loop
        'Setup the records to return
        dtPayrollBatching = (New DataView(dtPayrollBatching) With {.Sort = "TransactionCode, Site asc"}).ToTable()
        dtPayrollBatching.AcceptChanges()

    End Function
    ''' <summary>
    ''' Callback for the 03 21 and 03 22 requests. Progress and CacheRecords keep the wait going,
    ''' Records parses everything cached in _HRSCB into the matching table, and Failed only ends the
    ''' wait; in both final cases RemDatabaseEventHandles is called before the flag is cleared. Any
    ''' other command or option is ignored and leaves _IsProcessing unchanged.
    ''' </summary>
    Private Sub ProcessPYBReturn2(ByVal sender As Object, ByRef MH As TELTANORSocketProxy.MessageHeaderNET, ByVal strInfo As String, _
         ByVal ServerReqStatus As TELTANORSocketProxy.ServerRequestStatus)
        'Handle the return values from a ProcessDBFile request.

        'Declarations for file records
        Dim strRecords() As String

        Dim dtrPayrollBatching As DataRow
        Dim dtrPayrollBatchingFields As DataRow

        Dim strRecordSize As Integer
        Dim intNumRecs As Integer
        Dim strTime As String
        Dim dtmTime As DateTime

        strRecords = Nothing
        ' The header carries the size of one record, which SplitRecords uses to cut the cached
        ' record strings into individual records.
        strRecordSize = MH.strRec_Size
        intNumRecs = MH.strNum_Recs

        'Process the command based on MH
        Select Case CLng(MH.strCmd)
            ' Only command 3 is handled; the option decides which table receives the records.
            Case 3
                Select Case CInt(MH.strOption)
                    Case 21       ' 03 21 Return a list of Payroll Batching for Payroll Calculation
                        Select Case CInt(MH.strStatus)  'now strStatus contains the task data instruction
                            Case TELTANORSocketProxy.DataInstruction.Progress
                                _IsProcessing = True
                            Case TELTANORSocketProxy.DataInstruction.CacheRecords
                                _IsProcessing = True
                            Case TELTANORSocketProxy.DataInstruction.Records
                                strRecords = _HRSCB.Records
                                ' If the first cached element is Nothing, no records arrived;
                                ' parsing is skipped but the wait is still ended below, leaving
                                ' the table empty.
                                If strRecords(LBound(strRecords)) IsNot Nothing Then
                                    'Process the records.
                                    Dim strPBC() As String
                                    strPBC = SplitRecords(strRecords, strRecordSize)
                                    For index = 0 To strPBC.Length - 1
                                        Dim oBCAY2 As M_PAY_BATCH_DEF
                                        oBCAY2 = New M_PAY_BATCH_DEF
                                        ' Each split record is decoded into a M_PAY_BATCH_DEF
                                        ' using the server data type of _MySocketProxy.
                                        oBCAY2 = oBCAY2.FromString(strPBC(index), _MySocketProxy.ServerDataType)
                                        ' The shared fields table is emptied for each record, so
                                        ' it holds only this record's pairs when copied below.
                                        dtPayrollBatchingFields.Rows.Clear()


                                        ' The loop runs exactly 16 times, for idx 0 through 15, so
                                        ' PbdFieldNo and PbdFieldValue must each have at least 16
                                        ' entries. It sits outside the Try below, so an error here
                                        ' is not caught by it.
                                        Dim idx As Integer = 0
                                        'Put the dat afrom the object into a Workable data structure
                                        Do
                                            dtrPayrollBatchingFields = dtPayrollBatchingFields.NewRow
                                            ' A field number of 0 becomes an empty Field; other
                                            ' numbers are zero-padded to two digits, so 5 becomes
                                            ' "05" and 12 stays "12".
                                            If oBCAY2.PbdFieldNo(idx) = 0 Then
                                                dtrPayrollBatchingFields.Item("Field") = ""
                                            Else
                                                dtrPayrollBatchingFields.Item("Field") = oBCAY2.PbdFieldNo(idx).ToString.PadLeft(2, "0")
                                            End If
                                            dtrPayrollBatchingFields.Item("Value") = oBCAY2.PbdFieldValue(idx)
                                            dtPayrollBatchingFields.Rows.Add(dtrPayrollBatchingFields)
                                            idx += 1
                                        Loop While idx <= 15

                                        ' Any exception while filling or adding this row is
                                        ' swallowed, so that record is dropped and the loop moves
                                        ' to the next one.
                                        Try
                                            dtrPayrollBatching = dtPayrollBatching.NewRow
                                            dtrPayrollBatching.Item("TransactionCode") = oBCAY2.PbdCode
                                            dtrPayrollBatching.Item("Site") = oBCAY2.PbdSite
                                            dtrPayrollBatching.Item("Account") = oBCAY2.PbdAcctclass
                                            dtrPayrollBatching.Item("RT") = oBCAY2.PbdRateType
                                            dtrPayrollBatching.Item("Regular Rate") = oBCAY2.PbdRegularRate
                                            dtrPayrollBatching.Item("Degreed Rate") = oBCAY2.PbdDegreeRate
                                            dtrPayrollBatching.Item("Certified Rate") = oBCAY2.PbdCertifiedRate
                                            dtrPayrollBatching.Item("Hours Day") = oBCAY2.PbdHoursDay
                                            dtrPayrollBatching.Item("Allow Over") = oBCAY2.PbdAllowOveride
                                            ' The profile and pay type are padded to fixed widths
                                            ' of 6 and 4; for example "AB" becomes "AB" plus four
                                            ' spaces in the profile column. Longer values are not
                                            ' cut.
                                            dtrPayrollBatching.Item("Sta Ded Profile") = oBCAY2.PbdStatDedProfile.PadRight(6, " "c)
                                            dtrPayrollBatching.Item("Pay Type") = oBCAY2.PbdPayType.PadRight(4, " "c)
                                            ' Copy gives this row its own snapshot of the fields;
                                            ' storing dtPayrollBatchingFields itself would make
                                            ' every row share one table that the next record
                                            ' clears.
                                            dtrPayrollBatching.Item("Fields") = dtPayrollBatchingFields.Copy
                                            dtrPayrollBatching.Item("Record Exists") = "Y"
                                            dtrPayrollBatching.Item("RecordValue") = strPBC(index)
                                            dtrPayrollBatching.Item("DisplayValue") = oBCAY2.PbdCode & " - " & oBCAY2.PbdSite
                                            dtPayrollBatching.Rows.Add(dtrPayrollBatching)
                                        Catch ex As Exception
                                        End Try
                                    Next
                                End If
                                ' The flag is cleared both before and after the cleanup; either
                                ' way it is False when the handler returns, which releases the
                                ' loop in GetPayBatchTransactions.
                                _IsProcessing = False  'Only happens when the records are filled,
                                dtPayrollBatching.AcceptChanges()
                                RemDatabaseEventHandles()
                                _IsProcessing = False
                            ' On failure the table keeps only what the caller left, which is no
                            ' rows since it was cleared before sending.
                            Case TELTANORSocketProxy.DataInstruction.Failed
                                RemDatabaseEventHandles()
                                _IsProcessing = False
                            Case Else

                        End Select
                    ' Option 22 carries payroll batch headers and fills dtPayBatch; the row
                    ' variable name is reused from the option 21 branch, but rows here come from
                    ' dtPayBatch.
                    Case 22
                        Select Case CInt(MH.strStatus)  'now strStatus contains the task data instruction
                            Case TELTANORSocketProxy.DataInstruction.Progress
                                _IsProcessing = True

                            Case TELTANORSocketProxy.DataInstruction.CacheRecords
                                _IsProcessing = True

                            Case TELTANORSocketProxy.DataInstruction.Records
                                strRecords = _HRSCB.Records
                                If strRecords(LBound(strRecords)) IsNot Nothing Then
                                    'Process the records.
                                    Dim strPBC() As String
                                    strPBC = SplitRecords(strRecords, strRecordSize)
                                    For index = 0 To strPBC.Length - 1
                                        Dim oBCAY2 As M_PAY_BATCH
                                        oBCAY2 = New M_PAY_BATCH
                                        oBCAY2 = oBCAY2.FromString(strPBC(index), _MySocketProxy.ServerDataType)
                                        ' Records whose PbcNo is blank after trimming are skipped
                                        ' by jumping to the label just before Next.
                                        If Trim(oBCAY2.PbcNo) = "" Then
                                            'If blank record, skip it
                                            GoTo SkipRecord2
                                        End If
                                        dtrPayrollBatching = dtPayBatch.NewRow
                                        dtrPayrollBatching.Item("PbcRefDist") = oBCAY2.PbcRefDist
                                        dtrPayrollBatching.Item("PbcRefYear") = oBCAY2.PbcRefYear
                                        dtrPayrollBatching.Item("PbcNo") = oBCAY2.PbcNo
                                        dtrPayrollBatching.Item("PbcDesc") = oBCAY2.PbcDesc
                                        dtrPayrollBatching.Item("PbcPaySched") = oBCAY2.PbcPaySched
                                        dtrPayrollBatching.Item("PbcPayrollBeg") = oBCAY2.PbcPayrollBeg
                                        dtrPayrollBatching.Item("PbcPayrollEnd") = oBCAY2.PbcPayrollEnd
                                        ' Single-letter status codes are spelled out; any other
                                        ' code leaves PbcStatus as DBNull in the new row.
                                        Select Case oBCAY2.PbcStatus
                                            Case "O"
                                                dtrPayrollBatching.Item("PbcStatus") = "Open"
                                            Case "C"
                                                dtrPayrollBatching.Item("PbcStatus") = "Closed"
                                            Case "R"
                                                dtrPayrollBatching.Item("PbcStatus") = "Released"
                                            Case "P"
                                                dtrPayrollBatching.Item("PbcStatus") = "Processed"
                                        End Select

                                        dtrPayrollBatching.Item("PbcDateOpen") = oBCAY2.PbcDateOpen
                                        dtrPayrollBatching.Item("PbcDateClosed") = oBCAY2.PbcDateClosed
                                        dtrPayrollBatching.Item("PbcDateReleased") = oBCAY2.PbcDateReleased
                                        dtrPayrollBatching.Item("PbcDateProcessed") = oBCAY2.PbcDateProcessed
                                        dtrPayrollBatching.Item("PbcDateMod") = oBCAY2.PbcDateMod
                                        'Convert the time to separate fields and save each.  Note the internal function
                                        'Note the zero system handles 0 vs. 8 digit zeros
                                        If oBCAY2.PbcTimeOpen = 0 Then
                                            dtrPayrollBatching.Item("PbcTimeOpen") = ""
                                        Else
                                            ' A non-zero time is converted by
                                            ' CoreRoutines.HPTimetoStr into a DateTime, and its
                                            ' hour, minute and second are each zero-padded to two
                                            ' digits, so hour 9, minute 5, second 3 becomes
                                            ' "09:05:03". A stored 0 gives an empty string
                                            ' instead.
                                            dtmTime = CoreRoutines.HPTimetoStr(oBCAY2.PbcTimeOpen, True)
                                            strTime = CDate(dtmTime).Hour.ToString.PadLeft(2, "0"c) & ":" & CDate(dtmTime).Minute.ToString.PadLeft(2, "0"c) & ":" & CDate(dtmTime).Second.ToString.PadLeft(2, "0")
                                            dtrPayrollBatching.Item("PbcTimeOpen") = strTime
                                        End If

                                        ' The same zero-or-format rule is repeated for the closed,
                                        ' released, processed and modified times.
                                        If oBCAY2.PbcTimeClosed = 0 Then
                                            dtrPayrollBatching.Item("PbcTimeClosed") = ""
                                        Else
                                            dtmTime = CoreRoutines.HPTimetoStr(oBCAY2.PbcTimeClosed, True)
                                            strTime = CDate(dtmTime).Hour.ToString.PadLeft(2, "0"c) & ":" & CDate(dtmTime).Minute.ToString.PadLeft(2, "0"c) & ":" & CDate(dtmTime).Second.ToString.PadLeft(2, "0")
                                            dtrPayrollBatching.Item("PbcTimeClosed") = strTime
                                        End If
                                        If oBCAY2.PbcTimeReleased = 0 Then
                                            dtrPayrollBatching.Item("PbcTimeReleased") = ""
                                        Else
                                            dtmTime = CoreRoutines.HPTimetoStr(oBCAY2.PbcTimeReleased, True)
                                            strTime = CDate(dtmTime).Hour.ToString.PadLeft(2, "0"c) & ":" & CDate(dtmTime).Minute.ToString.PadLeft(2, "0"c) & ":" & CDate(dtmTime).Second.ToString.PadLeft(2, "0")
                                            dtrPayrollBatching.Item("PbcTimeReleased") = strTime
                                        End If
                                        If oBCAY2.PbcTimeProcessed = 0 Then
                                            dtrPayrollBatching.Item("PbcTimeProcessed") = ""
                                        Else
                                            dtmTime = CoreRoutines.HPTimetoStr(oBCAY2.PbcTimeProcessed, True)
                                            strTime = CDate(dtmTime).Hour.ToString.PadLeft(2, "0"c) & ":" & CDate(dtmTime).Minute.ToString.PadLeft(2, "0"c) & ":" & CDate(dtmTime).Second.ToString.PadLeft(2, "0")
                                            dtrPayrollBatching.Item("PbcTimeProcessed") = strTime
                                        End If
                                        If oBCAY2.PbcTimeMod = 0 Then
                                            dtrPayrollBatching.Item("PbcTimeMod") = ""
                                        Else
                                            dtmTime = CoreRoutines.HPTimetoStr(oBCAY2.PbcTimeMod, True)
                                            strTime = CDate(dtmTime).Hour.ToString.PadLeft(2, "0"c) & ":" & CDate(dtmTime).Minute.ToString.PadLeft(2, "0"c) & ":" & CDate(dtmTime).Second.ToString.PadLeft(2, "0")
                                            dtrPayrollBatching.Item("PbcTimeMod") = strTime
                                        End If
                                        dtrPayrollBatching.Item("PbcIdOpen") = oBCAY2.PbcIdOpen
                                        dtrPayrollBatching.Item("PbcIdClosed") = oBCAY2.PbcIdClosed
                                        dtrPayrollBatching.Item("PbcIdReleased") = oBCAY2.PbcIdReleased
                                        dtrPayrollBatching.Item("PbcIdProcessed") = oBCAY2.PbcIdProcessed
                                        dtrPayrollBatching.Item("PbcIdMod") = oBCAY2.PbcIdMod
                                        ' ComboboxDesc joins the batch number and description with
                                        ' " - " for list display.
                                        dtrPayrollBatching.Item("PbcRecord") = strPBC(index)
                                        dtrPayrollBatching.Item("ComboboxDesc") = oBCAY2.PbcNo & " - " & oBCAY2.PbcDesc
                                        dtrPayrollBatching.Item("RowChanged") = "N"

                                        dtPayBatch.Rows.Add(dtrPayrollBatching)
' Label target for skipped blank records; it sits just before Next, so the loop continues with the
' next index.
SkipRecord2:
                                    Next
                                End If
                                _IsProcessing = False  'Only happens when the records are filled,
                                ' All loaded rows are marked unchanged here, and GetPayBatch does
                                ' the same again after sorting.
                                dtPayBatch.AcceptChanges()
                                RemDatabaseEventHandles()
                                _IsProcessing = False
                            ' As in option 21, failure only ends the wait, and the table stays
                            ' empty.
                            Case TELTANORSocketProxy.DataInstruction.Failed
                                RemDatabaseEventHandles()
                                _IsProcessing = False
                            Case Else

                        End Select
                End Select
            ' Commands other than 3 fall through with no effect, so the waiting loop keeps
            ' running.
            Case Else
                'other command code
        End Select

    End Sub

#Region "Finance Routines"

    ''' <summary>
    ''' Requests one program options record keyed by district and program and blocks until
    ''' ProcessGetProgOptionRecord handles the reply. It returns the parsed PROG_OPTION, or Nothing
    ''' if no record came back or decoding failed.
    ''' </summary>
    Friend Function GetProgamOptionRecord(ByRef SearchSocket As TELTANORSocketProxy, ByVal District As String, _
                                          ByVal Program As String) As PROG_OPTION
        'Request the Program Options record
        Dim strSearchRecord As String

        'Set the datatype to records
        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        'Reset the records before getting more
        _HRSCB.ResetRecords()

        ' Reset so that a reply with no usable record returns Nothing instead of the record from
        ' an earlier call.
        _ProgOption = Nothing

        strSearchRecord = ""
        ' A Nothing district or program throws inside this Try, and the key is sent as padded so
        ' far.
        Try
            ' The key is 52 characters: positions 1-2 hold the district left-padded with zeros and
            ' positions 3-10 the program right-padded with spaces, with the rest left as spaces.
            ' For District "5" and Program "GEN" it starts "05GEN" followed by five spaces. The
            ' Mid statement replaces at most the given length, so a three-character district keeps
            ' only its first two characters.
            strSearchRecord = strSearchRecord.PadRight(52, " "c)
            'Key is District + Program
            Mid(strSearchRecord, 1, 2) = District.PadLeft(2, "0"c)
            Mid(strSearchRecord, 3, 8) = Program.PadRight(8, " "c)

        Catch ex As Exception

        End Try
        'Add a handler to receive incoming data
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessGetProgOptionRecord
        ' Only NotifyReceiveComplete is used here, unlike the payroll batch requests; the callback
        ' removes both handlers itself.
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        _IsProcessing = True
        ' A local task info is used and the command goes straight through SearchSocket, so the
        ' module socketproxy is not changed.
        Dim sti As New TELTANORDataStructures.ServerTaskInfo("HRE", "HRPPMN", "GENERAL")
        SearchSocket.SendCommand(sti, New TELTANORDataStructures.ServerCommandInfo(sti, "03", "01", "00", "N", strSearchRecord))

        Do While _IsProcessing
            System.Windows.Forms.Application.DoEvents()
        Loop
        ' _ProgOption is set by the callback; when several records arrive it holds the last one.
        Return _ProgOption
    End Function
    ''' <summary>
    ''' Handles only command 03 option 01. It detaches itself and the timeout handler first, so
    ''' later notifications do not reach it. It then ends the wait whatever status arrived, so any
    ''' 03 01 notification releases GetProgamOptionRecord.
    ''' </summary>
    Private Sub ProcessGetProgOptionRecord(ByVal sender As Object, _
                                           ByRef MH As TELTANORSocketProxy.MessageHeaderNET, _
                                           ByVal strInfo As String, _
                                           ByVal ServerReqStatus As TELTANORSocketProxy.ServerRequestStatus)
        Dim strRecords() As String
        If MH.strCmd = "03" And MH.strOption = "01" Then
            RemoveHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessGetProgOptionRecord
            RemoveHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
            strRecords = _HRSCB.Records
            'Process the records.
            If strRecords(LBound(strRecords)) Is Nothing Then
                ' With no cached records the wait ends and _ProgOption stays Nothing.
                _IsProcessing = False
                Exit Sub
            End If
            Try
                ' strStatus is compared against the DataInstruction values; only Records does any
                ' work, and the other statuses fall through to clearing the flag.
                Select Case MH.strStatus
                    Case TELTANORSocketProxy.DataInstruction.Progress


                    Case TELTANORSocketProxy.DataInstruction.CacheRecords

                    Case TELTANORSocketProxy.DataInstruction.Records
                        Dim arrSplitRecords() As String = frmMain.SplitRecords(strRecords, MH.strRec_Size)

                        ' Each split piece is cut to one PROG_OPTION size for the server data type
                        ' before decoding, so characters past that size are ignored.
                        Dim intSingleRecordSize As Integer = PROG_OPTION.GetSize(_HRSocketProxy.ServerDataType)

                        For i As Integer = 0 To UBound(arrSplitRecords)

                            Dim po As New PROG_OPTION
                            po = po.FromString(Mid(arrSplitRecords(i), 1, _
                                                   intSingleRecordSize), _
                                                   _HRSocketProxy.ServerDataType)
                            ' Each decoded record overwrites the last, so only the final record is
                            ' returned.
                            _ProgOption = po
                        Next

                    Case TELTANORSocketProxy.DataInstruction.Failed


                    Case Else

                End Select

            Catch ex As Exception

            End Try
            ' Cleared after the Try, so the wait ends even when decoding throws or the status was
            ' Progress or Failed.
            _IsProcessing = False

        Else
            'other command code
        End If

    End Sub

#End Region
End Module
