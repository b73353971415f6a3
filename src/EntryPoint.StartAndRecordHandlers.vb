Imports TELTANORSystem.Databases
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy
Imports TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures

Partial Module EntryPoint

#Region "Start"

    ''' <summary>
    ''' Fills _SecuritySettings from the user's USERSEC records, one entry per program code. When a
    ''' program has several records their 70-character parameter blocks are joined in key order.
    ''' </summary>
    Private Sub GetUserSecurity()
        Dim booMultiple As Boolean
        Dim dctUserSec As Dictionary(Of String, IMasterfileRetriever) = QSSXDSProxy.USERSECRequestAll(New QSSCUSTM.USERSEC256(Nothing), _MySocketProxy.ServerDataType, booMultiple)
        _SecuritySettings.Clear()
        For Each kvpUserSec As KeyValuePair(Of String, IMasterfileRetriever) In dctUserSec
            Dim strProgram As String = Left(kvpUserSec.Key, 8).Trim
            Dim strParms As String = CType(kvpUserSec.Value, QSSCUSTM.USERSEC256).Parms
            If _SecuritySettings.ContainsKey(strProgram) Then
                _SecuritySettings(strProgram) = _SecuritySettings(strProgram).PadRight(70) & strParms
            Else
                _SecuritySettings.Add(strProgram, strParms)
            End If
        Next
    End Sub

    ''' <summary>
    ''' The start's progress is shown on the main form, so its icon goes there.
    ''' </summary>
    Private Sub UpdateProgressIcon(ByVal icoProgress As System.Drawing.Icon)
        _frmMain.Icon = icoProgress
    End Sub

    ''' <summary>
    ''' Ends the wait of InitialServerCall and InitialServerCall2 on the terminal reply; the set-up
    ''' calls return no data.
    ''' </summary>
    Private Sub ProcessInit(ByVal sender As Object, ByRef MH As MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As ServerRequestStatus)
        RemoveHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessInit
        RemoveHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        _IsSearching = False
        _IsProcessing = False
    End Sub

    ''' <summary>
    ''' HRMFMNT 04/01 reply. For the start's "LOC " request (source "masterfile") each record is a
    ''' 4-digit site followed by a 30-character name and becomes a row of _PayLocationDataTable.
    ''' </summary>
    Friend Sub ProcessMasterFile(ByVal sender As Object, ByRef MH As MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As ServerRequestStatus)
        RemoveHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessMasterFile
        RemoveHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        _IsProcessing = True
        _IsSearching = False
        If source = "masterfile" AndAlso MH.strStatus = "03" Then
            SetColumns(_PayLocationDataTable, False, "KeyCol", "Description", "ComboBoxDescription")
            _PayLocationDataTable.Rows.Clear()
            For Each strRec As String In SplitRecords(_HRSCB.Records, CInt(Val(MH.strRec_Size)))
                _PayLocationDataTable.Rows.Add(Left(strRec, 4), Mid(strRec, 5, 30).Trim, Left(strRec, 4) & " - " & Mid(strRec, 5, 30).Trim)
            Next
        End If
        _IsProcessing = False
    End Sub

    ''' <summary>
    ''' The master files asked for with ADDMF have arrived: each goes to its global dictionary or
    ''' table, and the start may go on to show its form.
    ''' </summary>
    Private Sub _XDSCB_DoneGettingMasterFiles(ByVal sender As Object, ByVal masterFiles As Dictionary(Of String, Dictionary(Of String, IMasterfileRetriever))) Handles _XDSCB.DoneGettingMasterFiles
        For Each kvpFile As KeyValuePair(Of String, Dictionary(Of String, IMasterfileRetriever)) In masterFiles
            Dim dctFile As Dictionary(Of String, IMasterfileRetriever) = kvpFile.Value
            Select Case kvpFile.Key
                Case "PERPAY.DISTRICT" : _DistrictDictionary = dctFile
                Case "PERPAY.M_BARG_UNIT" : _BargUnitDictionary = dctFile
                Case "PERPAY.M_REPORT_CODE" : _ReportCodeDictionary = dctFile
                Case "PERPAY.M_CONTRACT_TYPE" : _ContractTypeDictionary = dctFile
                Case "PERPAY.M_ABS_REASON" : _AbsReasonDictionary = dctFile
                Case "PERPAY.M_EMP_TYPE" : _EmpTypeDictionary = dctFile
                Case "PERPAY.M_TERM_CODE" : _TerminationCodesDictionary = dctFile
                Case "PERPAY.M_CONTROL_GROUP" : _CtrlGpDictionary = dctFile
                Case "PERPAY.M_PAY_CODE" : _PayCodeDictionary = dctFile
                Case "PERPAY.M_PAY_TYPE" : _PayTypeDictionary = dctFile
                Case "PERPAY.VOL_DEDS" : _VolDedsDictionary = dctFile
                Case "PERPAY.M_ABT_LV_GROUP" : _LvCodeDictionary = dctFile
                Case "PERPAY.M_ABT_AC_SCHED" : _ScheCodeDictionary = dctFile
                Case "PERPAY.M_ABT_ROLL_CODE" : _RollCodeDictionary = dctFile
                Case "PERPAY.M_PC_BONUS_CODE" : _BonusCodeDictionary = dctFile
                Case "PERPAY.M_RET_SYSTEM" : _RetSystemDictionary = dctFile
                Case "PERPAY.M_COMMENT_TYPE" : _CmnTypeDictionary = dctFile
                Case "PERPAY.M_STA_DED_PROFLE" : _StatutoryDedProfileDictionary = dctFile
                Case "PERPAY.M_PAF_CODES" : _PAFActionDictionary = dctFile
                Case "PERPAY.LOCATION" : _LocationDictionary = dctFile
                Case "BENMGT.M_PLAN_CODE" : _PlanCodeDictionary = dctFile
                Case "BENMGT.M_LEVEL_CODE" : _LevelCodeDictionary = dctFile
                Case "BENMGT.M_PACKAGE_CODE" : _PackageCodeDictionary = dctFile
                Case "BENMGT.M_BEN_STATUS" : _BenStatusDictionary = dctFile
                Case "BENMGT.M_DEPENDENT_CODE" : _DependentCodeDictionary = dctFile
                Case "GLDSYS.M_FIELD_MASTER" : dctMFieldMaster = dctFile
                Case "GLDSYS.PROGRAM_OPTION" : dctProgramOption = dctFile
                Case "GLDSYS.CSSF_OPTION"
                    For Each objRec As Object In dctFile.Values
                        objCSSFOption = objRec
                    Next
                Case "GLDSYS.DISTRICT"
                    ' The user's own district is the one the account fields are built from.
                    _GLDistrictDictionary = dctFile
                    For Each kvpRec As KeyValuePair(Of String, IMasterfileRetriever) In dctFile
                        If Val(kvpRec.Key) = Val(TELTANORClass.UserDiNo) Then
                            CurrentDistRecord = kvpRec.Value
                            _booDistrictFound = True
                        End If
                    Next
                Case "PERPAY.M_SUBJECT", "PERPAY.M_CREDENTIAL"
                    Dim dtTable As DataTable = If(kvpFile.Key = "PERPAY.M_SUBJECT", _SubjectDataTable, _CredentialDataTable)
                    SetupDataTables()
                    dtTable.Rows.Clear()
                    ' A code kept by several districts is listed once.
                    For Each objRec As Object In dctFile.Values
                        If dtTable.Rows.Find(CStr(objRec.Code).Trim) IsNot Nothing Then Continue For
                        If dtTable Is _SubjectDataTable Then
                            dtTable.Rows.Add(CStr(objRec.Code).Trim, CStr(objRec.Name).Trim, TELTANORClass.UserDiNo.PadLeft(3, "0"c))
                        Else
                            dtTable.Rows.Add(CStr(objRec.Code).Trim, CStr(objRec.Name).Trim)
                        End If
                    Next
            End Select
        Next
        _ReadyToShowForm = True
    End Sub

    ''' <summary>
    ''' Takes every handler of this module off the HR callback, so the next request starts with
    ''' only the handlers it attaches itself.
    ''' </summary>
    Friend Sub RemDatabaseEventHandles()
        RemoveHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        RemoveHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessJobCodeRecord
        RemoveHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessPayCodeRecord
        RemoveHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessSalaryScheduleRecord
        RemoveHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessPayScheduleRecord
        RemoveHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessNewSubjectRecord
        RemoveHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessWorkCalendarRecord
        RemoveHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessJobCategoryRecord
        RemoveHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessBenClass
        RemoveHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessDiYearRecord : RemoveHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessDiYearRecord
        RemoveHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessPositions : RemoveHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessPositions
        RemoveHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessPYBReturn2 : RemoveHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessPYBReturn2
        RemoveHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessPositionRecord : RemoveHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessPositionRecord
        RemoveHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessOtherAssignRecord : RemoveHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessOtherAssignRecord
        RemoveHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessPresetRecord : RemoveHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessPresetRecord
        RemoveHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessFormatRecord : RemoveHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessFormatRecord
        RemoveHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessReportCycleRecord : RemoveHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessReportCycleRecord
        RemoveHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessSaveIDRecord : RemoveHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessSaveIDRecord
        RemoveHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessReportsRecord : RemoveHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessReportsRecord
        RemoveHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessPayNameRecord : RemoveHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessPayNameRecord
        RemoveHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessFieldNameRecord : RemoveHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessFieldNameRecord
        RemoveHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessSystemIDRecord : RemoveHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessSystemIDRecord
        RemoveHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessProgramRecord : RemoveHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessProgramRecord
        RemoveHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessRuleRecord : RemoveHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessRuleRecord
    End Sub

    ''' <summary>
    ''' Every HR reply passes here as well as through the handlers its request attached: the last
    ''' answer is kept in strRetMsg, booValidRecord says whether it was data, and booServerResponse
    ''' turns True when the request has ended.
    ''' </summary>
    Private Sub ProcessHRServerCommands(ByVal sender As Object, ByRef MH As MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As ServerRequestStatus)
        Select Case MH.strStatus
            Case "02" : strRetMsg = strInfo : booValidRecord = True
            Case "03" : booServerResponse = True
            Case "04" : strRetMsg = strInfo : booValidRecord = False : booServerResponse = True
        End Select
    End Sub

    Private Sub ProcessGLServerCommands(ByVal sender As Object, ByRef MH As MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As ServerRequestStatus)
        ProcessHRServerCommands(sender, MH, strInfo, ServerReqStatus)
    End Sub

    ''' <summary>
    ''' Opens from the program tree a program that has a form of its own: loads what the command
    ''' line loads for it, then shows the form Main would run for it. For a report program it only
    ''' loads, and frmReport shows the program.
    ''' </summary>
    Friend Sub LoadProgram(ByVal strProgram As String)
        booSimulateProgram = True
        programToSim = strProgram
        _ReadyToShowForm = False
        LoadMasterFiles()
        While Not _ReadyToShowForm
            System.Windows.Forms.Application.DoEvents()
        End While
        Select Case strProgram
            Case "jh0010" : frmJH0010.Show()
            Case "pat010" : frmPAT010.Show()
            Case "pat030" : frmPAT030.Show()
            Case "pat040" : frmPAT040.Show()
            Case "prd010" : If Not booCloseForm Then frmPDR010.Show()
            Case "crdisp" : frmCRISP.Show()
        End Select
    End Sub

#End Region

#Region "Helpers"

    ''' <summary>
    ''' Cuts the cached replies into records of intRecSize characters; the replies are taken as one
    ''' run of text, so a record may span two of them.
    ''' </summary>
    Friend Function SplitRecords(ByVal strRecords() As String, ByVal intRecSize As Integer) As String()
        Dim strAll As String = String.Join("", strRecords)
        If intRecSize <= 0 Then Return New String() {strAll}
        Dim lstRecords As New List(Of String)
        For intPos As Integer = 1 To strAll.Length Step intRecSize
            lstRecords.Add(Mid(strAll, intPos, intRecSize))
        Next
        Return lstRecords.ToArray
    End Function

    ''' <summary>
    ''' A two-digit year 00-49 is 20xx and 50-99 is 19xx; a four-digit year is returned as it is.
    ''' </summary>
    Private Function getFullYear(ByVal strYear As String) As String
        If strYear.Trim.Length > 2 Then Return strYear.Trim
        Return CStr(If(Val(strYear) < 50, 2000, 1900) + CInt(Val(strYear)))
    End Function

    ''' <summary>
    ''' Gives a table its columns the first time; District is a number, so the pickers' filter
    ''' "District = 005" matches it. With booKey the first column is the key.
    ''' </summary>
    Private Sub SetColumns(ByVal dtTable As DataTable, ByVal booKey As Boolean, ByVal ParamArray strNames() As String)
        If dtTable.Columns.Count > 0 Then Exit Sub
        For Each strName As String In strNames
            dtTable.Columns.Add(strName, If(strName = "District", GetType(Integer), If(strName = "Print Banner", GetType(Boolean), GetType(String))))
        Next
        If booKey Then dtTable.PrimaryKey = New DataColumn() {dtTable.Columns(0)}
    End Sub

    ''' <summary>
    ''' For a reply to cmd/option that has ended, detaches the handlers, ends the wait and returns
    ''' its records (none on a failure). Any other message gives no records.
    ''' </summary>
    Private Function ReplyRecords(ByRef MH As MessageHeaderNET, ByVal strCmd As String, ByVal strOption As String) As String()
        If MH.strCmd <> strCmd OrElse MH.strOption <> strOption OrElse (MH.strStatus <> "03" AndAlso MH.strStatus <> "04") Then Return New String() {}
        RemDatabaseEventHandles()
        _IsProcessing = False
        If MH.strStatus = "04" OrElse _HRSCB.Records(0) Is Nothing Then Return New String() {}
        Return SplitRecords(_HRSCB.Records, CInt(Val(MH.strRec_Size)))
    End Function

    ''' <summary>
    ''' Sends one request on the given socket and waits until a handler or the timeout ends it.
    ''' </summary>
    Private Sub SendAndWait(ByRef SearchSocket As TELTANORSocketProxy, ByVal strModule As String, ByVal strCmd As String, ByVal strOption As String, ByVal strData As String)
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        _IsProcessing = True
        Dim TaskInfo As New ServerTaskInfo("HRE", strModule, "GENERAL")
        SearchSocket.SendCommand(TaskInfo, New ServerCommandInfo(TaskInfo, strCmd, strOption, "00", "N", strData))
        Do While _IsProcessing
            System.Windows.Forms.Application.DoEvents()
        Loop
    End Sub

    ''' <summary>
    ''' Gives the module's lookup tables their columns, once, before the start fills them.
    ''' </summary>
    Friend Sub SetupDataTables()
        SetColumns(dtID, False, "System ID", "Name", "Group", "Record Exists", "Record Changed", "Dropdown Desc")
        SetColumns(_dtMFProgram, False, "Program", "Description", "JCW Name", "Auto Set", "Record Changed", "AuditID", "AuditTime", "AuditDate")
        SetColumns(_dtMFRuleSet, False, "Rule Set", "System ID", "Program", "IDProgramKey", "RecordKey", "District From", "District To", "Output Format", "Print Banner", "Separate Districts", "Duplex", "Page 1", "Copies", "Priority", "Device", "File", "User", "Account", "Group", "Banner Name", "Forms", "Environment File", "Record Exists", "AuditID", "AuditTime", "AuditDate", "Record Changed")
        SetColumns(_OtherAssignmentDataTable, True, "Value", "Description", "Abbreviation", "AddChange", "RowChanged")
        SetColumns(_FormatDataTable, False, "Value", "Description", "District")
        SetColumns(_JobCategoryDataTable, False, "Value", "Description", "District")
        SetColumns(_PositionsDataTable, False, "Value", "Description", "District")
        SetColumns(_PresetDataTable, True, "Value", "Description")
        SetColumns(_ReportCycleDataTable, False, "Value", "Description", "DiRepCycle", "RowChanged")
        SetColumns(_SaveIDDataTable, False, "Key", "Description")
        SetColumns(_PYCSUBReportList, False, "Reports", "Description")
        SetColumns(_PYCSUBReportListAllowed, False, "Reports", "Description")
        ' ucPYCSUB's grid binds its checkbox to "Select": unticked rows read False, not Nothing.
        If _PYCSUBReportListAllowed.Columns.Count = 2 Then _PYCSUBReportListAllowed.Columns.Add("Select", GetType(Boolean)).DefaultValue = False
        SetColumns(_BenefitClassDataTable, False, "Value", "Description")
        SetColumns(_SubjectDataTable, True, "Code", "Name", "Dist")
        SetColumns(_CredentialDataTable, True, "Code", "Name")
    End Sub

#End Region

#Region "Lookup requests"

    ''' <summary>
    ''' PRDMNT 03/01: the system IDs into dtID (ID 2, name 30, group 8 per record).
    ''' </summary>
    Friend Function GetSystemID(ByRef SearchSocket As TELTANORSocketProxy) As String
        SetupDataTables()
        dtID.Rows.Clear()
        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessSystemIDRecord
        SendAndWait(SearchSocket, "PRDMNT", "03", "01", "  ")
        dtID.AcceptChanges()
        Return ""
    End Function

    Private Sub ProcessSystemIDRecord(ByVal sender As Object, ByRef MH As MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As ServerRequestStatus)
        For Each strRec As String In ReplyRecords(MH, "03", "01")
            dtID.Rows.Add(Left(strRec, 2), Mid(strRec, 3, 30), Mid(strRec, 33, 8), "Y", "N", Left(strRec, 2) & " - " & Mid(strRec, 3, 30).Trim)
        Next
    End Sub

    ''' <summary>
    ''' PRDMNT 04/01: the programs of one system ID, added to _dtMFProgram.
    ''' </summary>
    Friend Function GetPrograms(ByRef SearchSocket As TELTANORSocketProxy, ByVal drSystem As DataRow) As String
        SetupDataTables()
        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessProgramRecord
        SendAndWait(SearchSocket, "PRDMNT", "04", "01", drSystem("System ID").ToString)
        Return ""
    End Function

    Private Sub ProcessProgramRecord(ByVal sender As Object, ByRef MH As MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As ServerRequestStatus)
        For Each strRec As String In ReplyRecords(MH, "04", "01")
            Dim dP As SYSCTL.D_PROGRAM = New SYSCTL.D_PROGRAM().FromString(strRec, _MySocketProxy.ServerDataType)
            _dtMFProgram.Rows.Add(dP.McpgProg, dP.McpgDesc, dP.McpgJcwName, IIf(dP.McpgAutoSetFlag = "Y", True, False), "N", dP.McpgAuditId, dP.McpgAuditTime, dP.McpgAuditDate)
        Next
    End Sub

    ''' <summary>
    ''' PRDMNT 05/01 "G" + ID + blank program: the rule sets of every program of one system ID,
    ''' added to _dtMFRuleSet with the keys frmPDR010 filters on.
    ''' </summary>
    Friend Function GetRules(ByRef SearchSocket As TELTANORSocketProxy, ByVal drSystem As DataRow) As String
        SetupDataTables()
        strReadDistrict = drSystem("System ID").ToString.PadRight(2)
        ' The ID's rule sets are read afresh: callers reload after saves, and forms open again.
        For Each drOld As DataRow In _dtMFRuleSet.Select("[System ID] = '" & strReadDistrict & "'")
            _dtMFRuleSet.Rows.Remove(drOld)
        Next
        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessRuleRecord
        SendAndWait(SearchSocket, "PRDMNT", "05", "01", "G" & strReadDistrict & Space(8))
        Return ""
    End Function

    Private Sub ProcessRuleRecord(ByVal sender As Object, ByRef MH As MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As ServerRequestStatus)
        For Each strRec As String In ReplyRecords(MH, "05", "01")
            Dim dR As SYSCTL.D_RULE_SET = New SYSCTL.D_RULE_SET().FromString(strRec, _MySocketProxy.ServerDataType)
            ' The rule columns as frmPDR010's own read fills them: Y/N flags as the ticks its save reads
            ' with CBool, zero copies or priority blank.
            _dtMFRuleSet.Rows.Add(dR.McrsRuleSet, strReadDistrict, dR.McrsProg, strReadDistrict & dR.McrsProg, strReadDistrict & dR.McrsProg & dR.McrsRuleSet,
                                  dR.McrsBeginDi, dR.McrsEndDi, dR.McrsOutputFormat, dR.McrsBanner = "Y", dR.McrsSeparateDi = "Y", dR.McrsDuplex = "Y", dR.McrsDiPage = "Y",
                                  If(Val(dR.McrsPrnCopies) = 0, "", dR.McrsPrnCopies), If(Val(dR.McrsPrnPri) = 0, "", dR.McrsPrnPri), dR.McrsPrnDev, dR.McrsPrnFile,
                                  dR.McrsUser, dR.McrsAcct, dR.McrsGroupName, dR.McrsBannerName, dR.McrsPrnForms, dR.McrsPrnEnv, "Y", dR.McrsAuditId, dR.McrsAuditTime, dR.McrsAuditDate, "N")
        Next
    End Sub

    ''' <summary>
    ''' The payroll batching definitions of the fiscal year (HRUTL 03/21) into dtPayrollBatching.
    ''' </summary>
    Friend Function GetPayBatchDefs(ByRef SearchSocket As TELTANORSocketProxy, ByVal strFiscalYear As String) As String
        Return GetPayBatchTransactions(SearchSocket, strFiscalYear)
    End Function

    ''' <summary>
    ''' HRMFMN2 12/13 district(2) + category(4): job categories (code 4, name 30) into
    ''' _JobCategoryDataTable.
    ''' </summary>
    Friend Function GetJobCategoryRecords(ByRef SearchSocket As TELTANORSocketProxy, ByVal District As String, Optional ByVal JobCategory As String = "") As String
        SetupDataTables()
        _JobCategoryDataTable.Rows.Clear()
        strReadDistrict = District
        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessJobCategoryRecord
        SendAndWait(SearchSocket, "HRMFMN2", "12", "13", District.PadLeft(2, "0"c) & JobCategory.PadRight(4))
        gbooReadJobCat = True
        Return ""
    End Function

    Private Sub ProcessJobCategoryRecord(ByVal sender As Object, ByRef MH As MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As ServerRequestStatus)
        For Each strRec As String In ReplyRecords(MH, "12", "13")
            _JobCategoryDataTable.Rows.Add(Left(strRec, 4).Trim, Left(strRec, 4) & " - " & Mid(strRec, 5, 30).Trim, CInt(Val(strReadDistrict)))
        Next
    End Sub

#End Region

#Region "Record handlers"

    ''' <summary>
    ''' HRJHMN 12/03: the positions of strReadDistrict (D_PC_POSITION) into holdPositions, which
    ''' frmPAT040 lists, and into _PositionsDataTable for the pickers.
    ''' </summary>
    Private Sub ProcessPositionRecord(ByVal sender As Object, ByRef MH As MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As ServerRequestStatus)
        If MH.strCmd <> "12" OrElse MH.strOption <> "03" Then Exit Sub
        Dim lstPositions As New List(Of PERPAY.D_PC_POSITION)
        For Each strRec As String In ReplyRecords(MH, "12", "03")
            SetupDataTables()
            lstPositions.Add(New PERPAY.D_PC_POSITION().FromString(strRec, _MySocketProxy.ServerDataType))
            _PositionsDataTable.Rows.Add(lstPositions.Last.Code.Trim, lstPositions.Last.Code.PadRight(6) & " - " & lstPositions.Last.Name.Trim, CInt(Val(strReadDistrict)))
        Next
        holdPositions = lstPositions.ToArray
    End Sub

    ''' <summary>
    ''' HRPAT 03/01: other assignments (M_ASSIGN_MASTER). "change" marks a row that is on file and
    ''' RowChanged holds its loaded values, so frmPAT010 sends only rows that differ from them.
    ''' </summary>
    Private Sub ProcessOtherAssignRecord(ByVal sender As Object, ByRef MH As MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As ServerRequestStatus)
        For Each strRec As String In ReplyRecords(MH, "03", "01")
            SetupDataTables()
            Dim objAssign As PERPAY.M_ASSIGN_MASTER = New PERPAY.M_ASSIGN_MASTER().FromString(strRec, _MySocketProxy.ServerDataType)
            With objAssign
                _OtherAssignmentDataTable.Rows.Add(.PatAmCode.Trim, .PatAmName.Trim, .PatAmAbbr.Trim, "change", .PatAmCode.Trim & .PatAmName.Trim & .PatAmAbbr.Trim)
            End With
        Next
        _OtherAssignmentDataTable.AcceptChanges()
    End Sub

    ''' <summary>
    ''' HRPAT 05/03: presets (code 8, flag 1, name 30), keyed on the 8-character code.
    ''' </summary>
    Private Sub ProcessPresetRecord(ByVal sender As Object, ByRef MH As MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As ServerRequestStatus)
        For Each strRec As String In ReplyRecords(MH, "05", "03")
            SetupDataTables()
            If _PresetDataTable.Rows.Find(Left(strRec, 8)) Is Nothing Then _PresetDataTable.Rows.Add(Left(strRec, 8), Mid(strRec, 10, 30).Trim)
        Next
    End Sub

    ''' <summary>
    ''' HRJHMN 04/03: the district's job history formats (PHST_M_DI_FORMAT).
    ''' </summary>
    Private Sub ProcessFormatRecord(ByVal sender As Object, ByRef MH As MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As ServerRequestStatus)
        For Each strRec As String In ReplyRecords(MH, "04", "03")
            SetupDataTables()
            Dim objFormat As PERPAY.PHST_M_DI_FORMAT = New PERPAY.PHST_M_DI_FORMAT().FromString(strRec, _MySocketProxy.ServerDataType)
            If _FormatDataTable.Select("District = " & CInt(Val(objFormat.DiNo)) & " AND Value = '" & objFormat.FormatId.Trim.PadRight(6) & "'").Length = 0 Then
                _FormatDataTable.Rows.Add(objFormat.FormatId.Trim.PadRight(6), objFormat.FormatId.Trim.PadRight(6) & " - " & objFormat.FormatName.Trim, CInt(Val(objFormat.DiNo)))
            End If
        Next
    End Sub

    ''' <summary>
    ''' HRJHMN 11/03: job history field names; each record is number 3, name 20, description 30,
    ''' type 1 and size 2. Value is the name and size, as frmJH0010 splits it.
    ''' </summary>
    Private Sub ProcessFieldNameRecord(ByVal sender As Object, ByRef MH As MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As ServerRequestStatus)
        For Each strRec As String In ReplyRecords(MH, "11", "03")
            Dim drNewRow As DataRow = _FieldNameDataTable.NewRow
            drNewRow("FldNum") = Left(strRec, 3)
            drNewRow("FldName") = Mid(strRec, 4, 20).Trim
            drNewRow("Value") = Mid(strRec, 4, 20) & Mid(strRec, 55, 2)
            drNewRow("Description") = Mid(strRec, 24, 30).Trim
            drNewRow("Type") = Mid(strRec, 54, 1)
            _FieldNameDataTable.Rows.Add(drNewRow)
        Next
    End Sub

    ''' <summary>
    ''' HRXSUB 12/01: the year's pay names (flag 2, pay name 6, description).
    ''' </summary>
    Private Sub ProcessPayNameRecord(ByVal sender As Object, ByRef MH As MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As ServerRequestStatus)
        For Each strRec As String In ReplyRecords(MH, "12", "01")
            SetColumns(_PayNameDataTable, True, "Value", "Description")
            If _PayNameDataTable.Rows.Find(Mid(strRec, 3, 6).Trim) Is Nothing Then _PayNameDataTable.Rows.Add(Mid(strRec, 3, 6).Trim, Mid(strRec, 9).Trim)
        Next
    End Sub

    ''' <summary>
    ''' HRPHMN 04/03: report cycles (PYH_M_REP_CYCLE).
    ''' </summary>
    Private Sub ProcessReportCycleRecord(ByVal sender As Object, ByRef MH As MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As ServerRequestStatus)
        For Each strRec As String In ReplyRecords(MH, "04", "03")
            SetupDataTables()
            Dim objCycle As PERPAY.PYH_M_REP_CYCLE = New PERPAY.PYH_M_REP_CYCLE().FromString(strRec, _MySocketProxy.ServerDataType)
            _ReportCycleDataTable.Rows.Add(objCycle.PyrcReportCycle.Trim, objCycle.PyrcName.Trim, "change", "")
        Next
    End Sub

    ''' <summary>
    ''' HRPHMN 04/05: saved report IDs (PYH_D_SAVE_REP), one row per ID.
    ''' </summary>
    Private Sub ProcessSaveIDRecord(ByVal sender As Object, ByRef MH As MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As ServerRequestStatus)
        For Each strRec As String In ReplyRecords(MH, "04", "05")
            SetupDataTables()
            Dim objSave As PERPAY.PYH_D_SAVE_REP = New PERPAY.PYH_D_SAVE_REP().FromString(strRec, _MySocketProxy.ServerDataType)
            If _SaveIDDataTable.Select("Key = '" & objSave.PysrSaveId.Trim & "'").Length = 0 Then _SaveIDDataTable.Rows.Add(objSave.PysrSaveId.Trim, objSave.PysrPayName.Trim)
        Next
    End Sub

    ''' <summary>
    ''' HRPHMN 12/11 (all reports) and 12/12 (reports allowed): code 8, name 30.
    ''' </summary>
    Private Sub ProcessReportsRecord(ByVal sender As Object, ByRef MH As MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As ServerRequestStatus)
        Dim dtTable As DataTable = If(MH.strOption = "12", _PYCSUBReportListAllowed, _PYCSUBReportList)
        For Each strRec As String In ReplyRecords(MH, "12", MH.strOption)
            SetupDataTables()
            dtTable.Rows.Add(Left(strRec, 8).Trim, Mid(strRec, 9, 30).Trim)
        Next
    End Sub

    ''' <summary>
    ''' HRMFMN2 12/19: the district's work calendars into _WorkCalendar.
    ''' </summary>
    Private Sub ProcessWorkCalendarRecord(ByVal sender As Object, ByRef MH As MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As ServerRequestStatus)
        If MH.strCmd <> "12" OrElse MH.strOption <> "19" Then Exit Sub
        Dim lstCalendar As New List(Of PERPAY.D_CALENDAR)
        For Each strRec As String In ReplyRecords(MH, "12", "19")
            lstCalendar.Add(New PERPAY.D_CALENDAR().FromString(strRec, _MySocketProxy.ServerDataType))
        Next
        _WorkCalendar = lstCalendar.ToArray
    End Sub

    ''' <summary>
    ''' HRPHMN 11/06 without caching: each data message is one benefit class (code 4, name 30);
    ''' the end of the reply ends the wait.
    ''' </summary>
    Private Sub ProcessBenClass(ByVal sender As Object, ByRef MH As MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As ServerRequestStatus)
        If MH.strCmd <> "11" OrElse MH.strOption <> "06" Then Exit Sub
        SetupDataTables()
        Select Case MH.strStatus
            Case "02" : _BenefitClassDataTable.Rows.Add(Left(strInfo, 4).Trim, Mid(strInfo, 5, 30).Trim)
            Case "03", "04" : RemDatabaseEventHandles() : _IsProcessing = False
        End Select
    End Sub

#End Region

End Module
