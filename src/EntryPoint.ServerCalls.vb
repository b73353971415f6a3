' Sends requests to a server through a socket proxy and waits for the replies. Replies arrive as
' events on the shared _HRSCB callback object, and handler methods store them in module-level
' tables, arrays and flags. Each request method follows the same steps: set the caching mode,
' empty the record cache, attach its handlers plus HandleTimeout, raise a busy flag, send a
' command, then pump the Windows message loop until a handler lowers the flag. The command is
' built from a task triple, command and option codes and a password field. The busy flags and
' _HRSCB are shared, so one request must finish before the next starts or replies would mix.
' Return values carry no data; callers read results from module state afterward.
Imports System.Net.Sockets
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass
Imports TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy
Imports TELTANORSystem.TELTANORNetBase.TELTANORGlobal
Imports TELTANORSystem.Databases
Imports TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures
Partial Friend Module EntryPoint

    ''' <summary>
    ''' Sends command "02" option "01" under task HRE/HRMFMNT/GENERAL with an empty password, and
    ''' waits until ProcessInit has handled the reply. The wait has two phases: first until
    ''' _IsSearching is cleared, then until _IsProcessing is clear. So the call returns only after
    ''' both the transfer and any local processing have finished. strRtnData is never assigned here,
    ''' so the caller gets Nothing.
    ''' </summary>
    Private Function InitialServerCall(ByRef SearchSocket As TELTANORSocketProxy) As String
        Dim InitializeInfo As String
        Dim strCommand As String
        Dim strOption As String
        Dim strPassword As String

        Dim strRtnData As String = Nothing

        strCommand = "02"
        strOption = "01"
        strPassword = ""

        ' Records are cached, and the cache is emptied first so this reply is not mixed with
        ' records left from an earlier request.
        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()

        ' The flag is raised before the command is sent. If it were raised afterward, a reply
        ' handled in between could have its cleared flag overwritten, and the wait below would
        ' never end.
        EntryPoint._IsSearching = True

        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessInit
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout

        'Execute This Statement on the Server
        Dim TaskInfo As New ServerTaskInfo("HRE", "HRMFMNT", "GENERAL")
        SearchSocket.SendCommand(TaskInfo, New ServerCommandInfo(TaskInfo, strCommand, strOption, "00", "N", strPassword))

        ' DoEvents keeps the UI message loop running so the socket callbacks can run. The loop has
        ' no timeout of its own and ends only when a handler sets _IsSearching to False.
        Do While EntryPoint._IsSearching
            System.Windows.Forms.Application.DoEvents()
        Loop

        ' _IsProcessing is not raised in this method, so this second loop only waits if code
        ' handling the reply has raised it.
        Do While EntryPoint._IsProcessing
            System.Windows.Forms.Application.DoEvents()
        Loop

        'ProcessInit runs until the end of this procedure
        Return strRtnData

    End Function

    ''' <summary>
    ''' Same two-phase wait as InitialServerCall, but with command "03". Both send their reply to
    ''' ProcessInit, so the header it receives is what tells the two replies apart.
    ''' </summary>
    Private Function InitialServerCall2(ByRef SearchSocket As TELTANORSocketProxy) As String
        Dim InitializeInfo As String
        Dim strCommand As String
        Dim strOption As String
        Dim strPassword As String

        Dim strRtnData As String = Nothing

        strCommand = "03"
        strOption = "01"
        strPassword = ""

        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()

        EntryPoint._IsSearching = True

        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessInit
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout

        'Execute This Statement on the Server
        Dim TaskInfo As New ServerTaskInfo("HRE", "HRMFMNT", "GENERAL")
        SearchSocket.SendCommand(TaskInfo, New ServerCommandInfo(TaskInfo, strCommand, strOption, "00", "N", strPassword))

        Do While EntryPoint._IsSearching
            System.Windows.Forms.Application.DoEvents()
        Loop

        Do While EntryPoint._IsProcessing
            System.Windows.Forms.Application.DoEvents()
        Loop

        'ProcessInit runs until the end of this procedure
        Return strRtnData

    End Function

    ''' <summary>
    ''' Requests the master files with command "04" and routes them to ProcessMasterFile. It then
    ''' waits in the same two phases: first for the transfer (_IsSearching), then for local
    ''' processing (_IsProcessing).
    ''' </summary>
    Private Function LoadMasterFilesServerCall(ByRef SearchSocket As TELTANORSocketProxy) As String

        Dim InitializeInfo As String
        Dim strCommand As String
        Dim strOption As String
        Dim strPassword As String

        Dim strRtnData As String = Nothing

        strCommand = "04"
        strOption = "01"
        ' The password field carries rectype, UserDiNo and UserYear followed by a run of spaces,
        ' giving the server a space-padded key.
        strPassword = rectype & UserDiNo & UserYear & "                                                                                          "

        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()


        'Update Status
        EntryPoint._IsSearching = True
        ' The origin of the request is recorded in the shared source field before the command is
        ' sent.
        EntryPoint.source = "masterfile"

        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessMasterFile
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout

        'Execute This Statement on the Server
        Dim TaskInfo As New ServerTaskInfo("HRE", "HRMFMNT", "GENERAL")
        SearchSocket.SendCommand(TaskInfo, New ServerCommandInfo(TaskInfo, strCommand, strOption, "00", "N", strPassword))

        'Wait for Master Files to be sent from the server
        Do While EntryPoint._IsSearching
            System.Windows.Forms.Application.DoEvents()
        Loop

        'Wait for Master Files to be processed on the local client
        Do While EntryPoint._IsProcessing
            System.Windows.Forms.Application.DoEvents()
        Loop

        'LoadMasterFiles task runs until the end of this procedure
        Return strRtnData

    End Function

    ''' <summary>
    ''' Fetches position records for one district under HRE/HRJHMN (command "12", option "03"),
    ''' passing the district as the password field. ProcessPositionRecord is attached to both the
    ''' per-record and the completion events, so it can run several times per request.
    ''' </summary>
    Public Function GetPositions(ByRef SearchSocket As TELTANORSocketProxy, ByVal dist As String) As String

        ' The district is stored in module state before the request, so it is available while the
        ' replies are handled.
        strReadDistrict = dist
        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()
        AddHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessPositionRecord
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessPositionRecord
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout

        'Update Status
        EntryPoint._IsProcessing = True

        'Execute This Statement on the Server
        Dim TaskInfo As New ServerTaskInfo("HRE", "HRJHMN", "GENERAL")
        SearchSocket.SendCommand(TaskInfo, New ServerCommandInfo(TaskInfo, "12", "03", "00", "N", dist))

        'Wait for the server to finish sending the records
        Do While EntryPoint._IsProcessing
            System.Windows.Forms.Application.DoEvents()
        Loop


        ' Set as soon as the wait ends, whatever status the server returned. It records that a
        ' read ran, not that records arrived.
        gbooReadPositionsJH = True
        Return ""


    End Function

    ''' <summary>
    ''' Empties the other-assignment table before asking HRE/HRPAT for command "03" option "01". The
    ''' table then holds only the rows ProcessOtherAssignRecord adds for this district.
    ''' </summary>
    Public Function GetOtherAssignments(ByRef SearchSocket As TELTANORSocketProxy, ByVal dist As String) As String

        _OtherAssignmentDataTable.Rows.Clear()

        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()
        AddHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessOtherAssignRecord
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessOtherAssignRecord
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout

        'Update Status
        EntryPoint._IsProcessing = True

        'Execute This Statement on the Server
        Dim TaskInfo As New ServerTaskInfo("HRE", "HRPAT", "GENERAL")
        SearchSocket.SendCommand(TaskInfo, New ServerCommandInfo(TaskInfo, "03", "01", "00", "N", dist))

        'Wait for the server to finish sending the records
        Do While EntryPoint._IsProcessing
            System.Windows.Forms.Application.DoEvents()
        Loop

        Return ""


    End Function

    ''' <summary>
    ''' Asks HRE/HRPAT for command "05" option "03", with the district as password, and hands the
    ''' records to ProcessPresetRecord. Unlike GetOtherAssignments, no table is cleared here first.
    ''' </summary>
    Public Function GetPresets(ByRef SearchSocket As TELTANORSocketProxy, ByVal dist As String) As String

        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()
        AddHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessPresetRecord
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessPresetRecord
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout

        'Update Status
        EntryPoint._IsProcessing = True

        'Execute This Statement on the Server
        Dim TaskInfo As New ServerTaskInfo("HRE", "HRPAT", "GENERAL")
        SearchSocket.SendCommand(TaskInfo, New ServerCommandInfo(TaskInfo, "05", "03", "00", "N", dist))

        'Wait for the server to finish sending the records
        Do While EntryPoint._IsProcessing
            System.Windows.Forms.Application.DoEvents()
        Loop

        Return ""


    End Function

    ''' <summary>
    ''' Same pattern against HRE/HRJHMN with command "04" option "03", feeding ProcessFormatRecord;
    ''' the district is the password field.
    ''' </summary>
    Public Function GetFormatList(ByRef SearchSocket As TELTANORSocketProxy, ByVal dist As String) As String

        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()
        AddHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessFormatRecord
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessFormatRecord
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout

        'Update Status
        EntryPoint._IsProcessing = True

        'Execute This Statement on the Server
        Dim TaskInfo As New ServerTaskInfo("HRE", "HRJHMN", "GENERAL")
        SearchSocket.SendCommand(TaskInfo, New ServerCommandInfo(TaskInfo, "04", "03", "00", "N", dist))

        'Wait for the server to finish sending the records
        Do While EntryPoint._IsProcessing
            System.Windows.Forms.Application.DoEvents()
        Loop

        Return ""


    End Function

    ''' <summary>
    ''' Requests command "11" option "06" from HRE/HRPHMN with an empty district and hands each
    ''' record to ProcessBenClass.
    ''' </summary>
    Public Function GetBenClassData(ByRef SearchSocket As TELTANORSocketProxy) As String

        Dim strRecBuf As String
        Dim strDistrict As String
        strRecBuf = ""
        strDistrict = ""

        ' Caching is switched off for this request, and only the per-record handler is attached,
        ' not a completion one. ProcessBenClass therefore deals with records as
        ' NotifyProcessCommand raises them.
        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.NO_CACHING
        _HRSCB.ResetRecords()
        AddHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessBenClass
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        'Update Status
        EntryPoint._IsProcessing = True

        EntryPoint._IsProcessing = True
        'Execute This Statement on the Server
        Dim TaskInfo As New ServerTaskInfo("HRE", "HRPHMN", "GENERAL")
        SearchSocket.SendCommand(TaskInfo, New ServerCommandInfo(TaskInfo, "11", "06", "00", "N", strDistrict))

        'Wait for the server to finish sending the records
        Do While EntryPoint._IsProcessing
            System.Windows.Forms.Application.DoEvents()
        Loop

        ' strRecBuf is not filled in this method, so the caller receives an empty string.
        Return strRecBuf

    End Function

    ''' <summary>
    ''' Loads report cycles from HRE/HRPHMN (command "04", option "03", password "000") into
    ''' _ReportCycleDataTable. It then may add a blank row, sorts the table and keys it on Value.
    ''' </summary>
    Public Function GetReportCycles(ByRef SearchSocket As TELTANORSocketProxy) As String
        ' Cleared first because the handler adds rows. Otherwise cycles from an earlier call would
        ' remain, and repeated Values would clash with the primary key set below.
        _ReportCycleDataTable.Rows.Clear()
        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()
        Dim strPassword As String = ""
        strPassword = "000"

        AddHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessReportCycleRecord
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessReportCycleRecord
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout

        'Update Status
        EntryPoint._IsProcessing = True

        'Execute This Statement on the Server
        Dim TaskInfo As New ServerTaskInfo("HRE", "HRPHMN", "GENERAL")
        SearchSocket.SendCommand(TaskInfo, New ServerCommandInfo(TaskInfo, "04", "03", "00", "N", strPassword))

        'Wait for the server to finish sending the records
        Do While EntryPoint._IsProcessing
            System.Windows.Forms.Application.DoEvents()
        Loop

        ' A row whose Value is a single space is added only when the command line has an
        ' "input-file" entry equal to "pycsub" in any letter case.
        If CmdLineDictionary.ContainsKey("input-file") AndAlso CmdLineDictionary("input-file").ToLower = "pycsub" Then
            _ReportCycleDataTable.Rows.Add(New Object() {" ", " ", "", ""})
        End If
        ' AcceptChanges marks all rows, including the added one, as unchanged before the sorted
        ' copy is taken.
        _ReportCycleDataTable.AcceptChanges()
        ' DataView.ToTable returns a new table with the rows in Value order, and the module field
        ' is pointed at it. Any code still holding the old table keeps the unsorted one.
        _ReportCycleDataTable = (New DataView(_ReportCycleDataTable) With {.Sort = "Value asc"}).ToTable
        _ReportCycleDataTable.AcceptChanges()
        Dim cols(1) As DataColumn
        cols(0) = _ReportCycleDataTable.Columns("Value")
        ' Value becomes the primary key, so rows can be looked up with Rows.Find. Setting the key
        ' fails if two rows share a Value.
        _ReportCycleDataTable.PrimaryKey = cols
        Return ""

    End Function

    ''' <summary>
    ''' Same server call as GetReportCycles but with option "05", filling _SaveIDDataTable through
    ''' ProcessSaveIDRecord. The table is cleared first but not sorted or keyed afterward.
    ''' </summary>
    Public Function GetSaveID(ByRef SearchSocket As TELTANORSocketProxy) As String
        _SaveIDDataTable.Rows.Clear()
        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()
        Dim strPassword As String = ""
        strPassword = "000"

        AddHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessSaveIDRecord
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessSaveIDRecord
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout

        'Update Status
        EntryPoint._IsProcessing = True

        'Execute This Statement on the Server
        Dim TaskInfo As New ServerTaskInfo("HRE", "HRPHMN", "GENERAL")
        SearchSocket.SendCommand(TaskInfo, New ServerCommandInfo(TaskInfo, "04", "05", "00", "N", strPassword))

        'Wait for the server to finish sending the records
        Do While EntryPoint._IsProcessing
            System.Windows.Forms.Application.DoEvents()
        Loop

        Return ""

    End Function

    ''' <summary>
    ''' Requests the report list (command "12", option "11") into _PYCSUBReportList through
    ''' ProcessReportsRecord. GetReportsAvailable uses the same handler with option "12".
    ''' </summary>
    Public Function GetReports(ByRef SearchSocket As TELTANORSocketProxy) As String
        _PYCSUBReportList.Rows.Clear()
        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()

        AddHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessReportsRecord
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessReportsRecord
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout

        'Update Status
        EntryPoint._IsProcessing = True

        'Execute This Statement on the Server
        Dim TaskInfo As New ServerTaskInfo("HRE", "HRPHMN", "GENERAL")
        SearchSocket.SendCommand(TaskInfo, New ServerCommandInfo(TaskInfo, "12", "11", "00", "N", ""))

        'Wait for the server to finish sending the records
        Do While EntryPoint._IsProcessing
            System.Windows.Forms.Application.DoEvents()
        Loop

        Return ""

    End Function

    ''' <summary>
    ''' Option "12" fills _PYCSUBReportListAllowed. Both report calls share ProcessReportsRecord, so
    ''' on this side only the table cleared and the option sent separate them.
    ''' </summary>
    Public Function GetReportsAvailable(ByRef SearchSocket As TELTANORSocketProxy) As String
        _PYCSUBReportListAllowed.Rows.Clear()
        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()

        AddHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessReportsRecord
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessReportsRecord
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout

        'Update Status
        EntryPoint._IsProcessing = True

        'Execute This Statement on the Server
        Dim TaskInfo As New ServerTaskInfo("HRE", "HRPHMN", "GENERAL")
        SearchSocket.SendCommand(TaskInfo, New ServerCommandInfo(TaskInfo, "12", "12", "00", "N", ""))

        'Wait for the server to finish sending the records
        Do While EntryPoint._IsProcessing
            System.Windows.Forms.Application.DoEvents()
        Loop

        Return ""

    End Function

    ''' <summary>
    ''' Fetches pay names from HRE/HRXSUB with UserYear as the password. Afterward it sorts
    ''' _PayNameDataTable by Value and makes Value its primary key, as GetReportCycles does. This
    ''' table is not cleared before the request.
    ''' </summary>
    Public Function GetPayNameList(ByRef SearchSocket As TELTANORSocketProxy) As String

        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()
        Dim strPassword As String = ""
        strPassword = UserYear

        'Update Status
        AddHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessPayNameRecord
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessPayNameRecord
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        EntryPoint._IsProcessing = True
        'Execute This Statement on the Server
        Dim TaskInfo As New ServerTaskInfo("HRE", "HRXSUB", "GENERAL")
        SearchSocket.SendCommand(TaskInfo, New ServerCommandInfo(TaskInfo, "12", "01", "00", "N", strPassword))

        'Wait for the server to finish sending the records
        Do While EntryPoint._IsProcessing
            System.Windows.Forms.Application.DoEvents()
        Loop
        ' The field is replaced with a new sorted copy, and AcceptChanges marks its rows
        ' unchanged; a repeated Value makes the key assignment below fail.
        _PayNameDataTable = (New DataView(_PayNameDataTable) With {.Sort = "Value asc"}).ToTable
        _PayNameDataTable.AcceptChanges()
        Dim cols(1) As DataColumn
        cols(0) = _PayNameDataTable.Columns("Value")
        _PayNameDataTable.PrimaryKey = cols
        Return ""

    End Function

    ''' <summary>
    ''' Rebuilds _FieldNameDataTable's schema on every call, then requests field names from
    ''' HRE/HRJHMN (command "11", option "03", empty password).
    ''' </summary>
    Private Function GetFieldNameList(ByRef SearchSocket As TELTANORSocketProxy) As String

        ' All rows and then all columns are removed, so the 17 columns added below always appear
        ' in this order, whatever an earlier call left behind.
        EntryPoint._FieldNameDataTable.Clear()
        EntryPoint._FieldNameDataTable.Columns.Clear()
        EntryPoint._FieldNameDataTable.Columns.Add("Value", System.Type.GetType("System.String"))
        EntryPoint._FieldNameDataTable.Columns.Add("Description", System.Type.GetType("System.String"))
        EntryPoint._FieldNameDataTable.Columns.Add("FldNum", System.Type.GetType("System.String"))
        EntryPoint._FieldNameDataTable.Columns.Add("FldName", System.Type.GetType("System.String"))
        EntryPoint._FieldNameDataTable.Columns.Add("Type", System.Type.GetType("System.String"))

        ' The eight date and time columns are typed DateTime, so values stored in them must
        ' convert to DateTime; the four ID columns that follow are strings.
        EntryPoint._FieldNameDataTable.Columns.Add("Open", System.Type.GetType("System.DateTime"))
        EntryPoint._FieldNameDataTable.Columns.Add("Close", System.Type.GetType("System.DateTime"))
        EntryPoint._FieldNameDataTable.Columns.Add("Released", System.Type.GetType("System.DateTime"))
        EntryPoint._FieldNameDataTable.Columns.Add("Processed", System.Type.GetType("System.DateTime"))
        EntryPoint._FieldNameDataTable.Columns.Add("OpenTime", System.Type.GetType("System.DateTime"))
        EntryPoint._FieldNameDataTable.Columns.Add("CloseTime", System.Type.GetType("System.DateTime"))
        EntryPoint._FieldNameDataTable.Columns.Add("ReleasedTime", System.Type.GetType("System.DateTime"))
        EntryPoint._FieldNameDataTable.Columns.Add("ProcessedTime", System.Type.GetType("System.DateTime"))

        EntryPoint._FieldNameDataTable.Columns.Add("OpenID", System.Type.GetType("System.String"))
        EntryPoint._FieldNameDataTable.Columns.Add("CloseID", System.Type.GetType("System.String"))
        EntryPoint._FieldNameDataTable.Columns.Add("ReleasedID", System.Type.GetType("System.String"))
        EntryPoint._FieldNameDataTable.Columns.Add("ProcessedID", System.Type.GetType("System.String"))

        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()
        Dim strPassword As String = ""

        'Update Status

        AddHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessFieldNameRecord
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessFieldNameRecord
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        EntryPoint._IsProcessing = True
        'Execute This Statement on the Server

        Dim TaskInfo As New ServerTaskInfo("HRE", "HRJHMN", "GENERAL")
        SearchSocket.SendCommand(TaskInfo, New ServerCommandInfo(TaskInfo, "11", "03", "00", "N", strPassword))

        'Wait for the server to finish sending the records
        Do While EntryPoint._IsProcessing
            System.Windows.Forms.Application.DoEvents()
        Loop

        ' Set once the wait ends, whatever the outcome of the request.
        gbooReadFieldNames = True

        Return ""

    End Function

    ''' <summary>
    ''' Asks HRE/HRMFMN2 (command "12", option "19") for the work-calendar records of one district
    ''' and year. Replies go to ProcessWorkCalendarRecord on the completion event only.
    ''' </summary>
    Friend Function GetWorkCalendarRecords(ByRef SearchSocket As TELTANORSocketProxy, ByVal District As String, ByVal Year As String) As String

        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()
        Dim strPassword As String = ""

        Try
            ' Builds an 11-character key: the district zero-padded to 3 in positions 1-3, the year
            ' in positions 4-7, spaces after. District "7" with Year "2024" gives "0072024" plus
            ' four spaces. The Mid statement never changes the string's length, so a longer
            ' district writes only its first three characters. If District is Nothing, PadLeft
            ' throws and the key stays eleven spaces.
            strPassword = strPassword.PadRight(11, " ")    'make space separated
            Mid(strPassword, 1, 3) = District.PadLeft(3, "0")
            Mid(strPassword, 4, 4) = Year
        Catch ex As Exception
        End Try

        'Update Status
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessWorkCalendarRecord
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        EntryPoint._IsProcessing = True
        'Execute This Statement on the Server
        Dim TaskInfo As New ServerTaskInfo("HRE", "HRMFMN2", "GENERAL")
        SearchSocket.SendCommand(TaskInfo, New ServerCommandInfo(TaskInfo, "12", "19", "00", "N", strPassword))

        'Wait for the server to finish sending the records
        Do While EntryPoint._IsProcessing
            System.Windows.Forms.Application.DoEvents()
        Loop

        Return ""

    End Function

    ''' <summary>
    ''' Asks HRE/HRMFMN2 (command "12", option "12") for the job codes of one district, or for one
    ''' code when JobCode is given. Replies go to ProcessJobCodeRecord on completion.
    ''' </summary>
    Public Function GetJobCodeRecords(ByRef SearchSocket As TELTANORSocketProxy, ByVal District As String, Optional ByVal JobCode As String = "") As String

        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()
        ' ReDim without Preserve discards the codes from any earlier call, leaving a one-element
        ' array.
        ReDim _JobCodes(0)
        Dim strPassword As String = ""

        Try
            ' Builds an 8-character key: the district zero-padded to 2, then the job code in
            ' positions 3-8. District "5" with JobCode "ABC123" gives "05ABC123"; with no job code
            ' it is "05" and six spaces. A job code given explicitly as Nothing makes Trim throw,
            ' and the catch keeps the district-only key.
            strPassword = strPassword.PadRight(8, " ")    'make space separated
            Mid(strPassword, 1, 2) = District.PadLeft(2, "0")
            If JobCode.Trim() <> "" Then Mid(strPassword, 3, 6) = JobCode
        Catch ex As Exception
        End Try

        'Update Status
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessJobCodeRecord
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        EntryPoint._IsProcessing = True
        'Execute This Statement on the Server
        Dim TaskInfo As New ServerTaskInfo("HRE", "HRMFMN2", "GENERAL")
        SearchSocket.SendCommand(TaskInfo, New ServerCommandInfo(TaskInfo, "12", "12", "00", "N", strPassword))

        'Wait for the server to finish sending the records
        Do While EntryPoint._IsProcessing
            System.Windows.Forms.Application.DoEvents()
        Loop
        ' Set after the wait, whatever the result.
        gbooReadJobCode = True
        Return ""

    End Function

    ''' <summary>
    ''' Loads the district-year record for dist and year from HRE/HRJHMN (command "11", option "06")
    ''' into _DiFY through ProcessDiYearRecord.
    ''' </summary>
    Public Function GetDiYear(ByRef SearchSocket As TELTANORSocketProxy, ByVal dist As String, ByVal year As String) As String
        gbooPositImportFound = False

        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()

        ' The request key is dist followed by whatever getFullYear returns for year.
        Dim diFy As String = dist & getFullYear(year)

        ' A fresh empty record is put in place first. If the server returns no data, _DiFY then
        ' stays empty instead of keeping values from a previous lookup.
        _DiFY = New PERPAY.PHST_M_DI_YEAR
        AddHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessDiYearRecord
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessDiYearRecord
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout

        'Update Status
        _IsProcessing = True

        'Execute This Statement on the Server
        Dim TaskInfo As New ServerTaskInfo("HRE", "HRJHMN", "GENERAL")
        SearchSocket.SendCommand(TaskInfo, New ServerCommandInfo(TaskInfo, "11", "06", "00", "N", diFy))

        'Wait for the server to finish sending the records
        Do While _IsProcessing
            System.Windows.Forms.Application.DoEvents()
        Loop

        Return ""
    End Function

    ''' <summary>
    ''' Acts only on replies for command "11" option "06". All handlers hang off the same _HRSCB
    ''' events, so this header check skips callbacks meant for other requests. The handler is
    ''' attached to both the per-record and the completion events.
    ''' </summary>
    Public Sub ProcessDiYearRecord(sender As Object, ByRef MH As MessageHeaderNET, strInfo As String, ServerReqStatus As ServerRequestStatus)
        If MH.strCmd = "11" And MH.strOption = "06" Then
            Dim Records As String() = _HRSCB.Records
            ' An empty first cached record means nothing came back. The wait is ended, and _DiFY
            ' keeps the empty record made by GetDiYear.
            If Records(LBound(Records)) Is Nothing Then
                _IsProcessing = False
                Return
            End If

            ' Cached records are split by the record size given in the header before they are
            ' parsed.
            Dim recs As String() = SplitRecords(Records, MH.strRec_Size)


            Try
                Select Case MH.strStatus
                    ' Status "03" is the only case that parses: the first record becomes _DiFY in
                    ' the server's data format, and the handlers are removed before the wait is
                    ' released. Every other status just ends the wait.
                    Case "03"
                        _DiFY = _DiFY.FromString(recs(0), _MySocketProxy.ServerDataType)
                        RemDatabaseEventHandles()
                        _IsProcessing = False

                    Case "04"
                        _IsProcessing = False

                    Case "05"
                        _IsProcessing = False

                    Case Else
                        _IsProcessing = False
                End Select

            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Overload of GetPositions that takes a year. It sends the district-year key to HRE/HRJHMN
    ''' with option "07" and learns only through _PositionsFound whether positions exist. Unlike the
    ''' district-only overload, it does not set gbooReadPositionsJH.
    ''' </summary>
    Public Function GetPositions(ByRef SearchSocket As TELTANORSocketProxy, ByVal dist As String, ByVal year As String) As String
        gbooPositImportFound = False

        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()

        Dim diFy As String = dist & getFullYear(year)

        _DiFY = New PERPAY.PHST_M_DI_YEAR
        AddHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessPositions
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessPositions
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout

        'Update Status
        _IsProcessing = True

        'Execute This Statement on the Server
        Dim TaskInfo As New ServerTaskInfo("HRE", "HRJHMN", "GENERAL")
        SearchSocket.SendCommand(TaskInfo, New ServerCommandInfo(TaskInfo, "11", "07", "00", "N", diFy))

        'Wait for the server to finish sending the records
        Do While _IsProcessing
            System.Windows.Forms.Application.DoEvents()
        Loop

        Return ""
    End Function

    ''' <summary>
    ''' Acts only on replies for command "11" option "07" and reads no records. _PositionsFound is
    ''' reset on each matching callback and set to True only for status "03", which also removes the
    ''' handlers. Every status ends the wait.
    ''' </summary>
    Public Sub ProcessPositions(ByVal sender As Object,
ByRef MH As TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy.MessageHeaderNET,
                              ByVal strInfo As String,
ByVal ServerReqStatus As TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy.ServerRequestStatus)

        If MH.strCmd = "11" And MH.strOption = "07" Then
            _PositionsFound = False

            Try
                Select Case MH.strStatus
                    Case "03"
                        _PositionsFound = True
                        RemDatabaseEventHandles()
                        _IsProcessing = False

                    Case "04"
                        _IsProcessing = False

                    Case "05"
                        _IsProcessing = False

                    Case Else
                        _IsProcessing = False
                End Select

            Catch ex As Exception

            End Try
        End If

    End Sub


End Module
