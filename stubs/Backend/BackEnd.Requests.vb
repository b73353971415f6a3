' Stands in for the maker's HR/payroll server programs (HRMFMNT, HRMFMN2, HRJHMN, HRPAT, HRPHMN, HRPPMN,
' HRPXMN, HRELSX, HRUTL, PRDMNT, HRBMMN, HRXSUB): answers each socket request from the tables of
' BackEnd.vb. Reads: 01, all records in one 02, 03 with size and count again; 04 with the reason when
' nothing matches. Saves persist to the runtime copy; multi-call saves are staged until their commit.
Imports System.IO

Namespace StandIn

    Partial Public Module BackEnd
        Private _Staged As List(Of Dictionary(Of String, String))
        Private _Commit As Action(Of List(Of Dictionary(Of String, String)))

        ''' <summary>The reply messages of one request (module, cmd/option, level, update flag, data).</summary>
        Public Function Request(ByVal modul As String, ByVal cmd As String, ByVal opt As String, ByVal level As String, ByVal flag As String, ByVal data As String) As List(Of Message)
            If data Is Nothing Then data = ""
            Dim reply As List(Of Message) = Nothing
            Select Case modul
                Case "HRMFMNT" : reply = MasterFileMaintenance(cmd, opt, data)
                Case "HRMFMN2" : reply = MasterFileMaintenance2(cmd, opt, data)
                Case "HRJHMN" : reply = JobHistory(cmd, opt, data)
                Case "HRPAT" : reply = Assignments(cmd, opt, level, data)
                Case "HRPHMN" : reply = PayHistory(cmd, opt, data)
                Case "HRPPMN" : reply = ProgramOptions(cmd, opt, data)
                Case "HRPXMN" : reply = Credentials(cmd, opt, data)
                Case "HRELSX" : reply = EmployeeLists(cmd, opt, data)
                Case "HRUTL" : reply = PayBatches(cmd, opt, data)
                Case "PRDMNT" : reply = ReportDistribution(cmd, opt, level, data)
                Case "HRBMMN" : reply = Receivables(cmd, opt, data)
                Case "HRXSUB" : reply = Submission(cmd, opt, flag, data)
                Case "PCTSUB" : reply = SalarySchedules(cmd, opt, data)
            End Select
            If reply Is Nothing Then
                reply = New List(Of Message) From {Msg(cmd, opt, "04", 0, 0, "unsupported " & modul & " " & cmd & "/" & opt)}
                reply(0).Timeout = True
            End If
            Return reply
        End Function

#Region " Messages and staging "

        Private Function Msg(ByVal cmd As String, ByVal opt As String, ByVal status As String, ByVal size As Integer, ByVal count As Integer, ByVal info As String) As Message
            Return New Message With {.Cmd = cmd, .Opt = opt, .Status = status, .RecSize = CStr(size), .NumRecs = CStr(count), .Info = info}
        End Function

        ''' <summary>01, the records in one 02, then the terminal status (03, or the given one) with size,
        ''' count and closing text; 01 + 04 with the reason when there are no records.</summary>
        Private Function Answer(ByVal cmd As String, ByVal opt As String, ByVal recs As List(Of String), ByVal reason As String,
                                Optional ByVal closing As String = "", Optional ByVal last As String = "03", Optional ByVal begin As Boolean = True) As List(Of Message)
            If recs.Count = 0 Then Return Fail(cmd, opt, reason)
            Dim size As Integer = recs(0).Length
            Dim reply As New List(Of Message) From {Msg(cmd, opt, "02", size, recs.Count, String.Concat(recs)), Msg(cmd, opt, last, size, recs.Count, closing)}
            If begin Then reply.Insert(0, Msg(cmd, opt, "01", size, recs.Count, ""))
            Return reply
        End Function

        Private Function Fail(ByVal cmd As String, ByVal opt As String, ByVal reason As String) As List(Of Message)
            Return New List(Of Message) From {Msg(cmd, opt, "01", 0, 0, ""), Msg(cmd, opt, "04", 0, 0, reason)}
        End Function

        ''' <summary>As Answer, but 01 + 05 (no record) when there are none: how frmPYC010 learns a list is empty.</summary>
        Private Function AnswerOrNone(ByVal cmd As String, ByVal opt As String, ByVal recs As List(Of String), ByVal reason As String) As List(Of Message)
            If recs.Count > 0 Then Return Answer(cmd, opt, recs, reason)
            Return New List(Of Message) From {Msg(cmd, opt, "01", 0, 0, ""), Msg(cmd, opt, "05", 0, 0, reason)}
        End Function

        Private Function Done(ByVal cmd As String, ByVal opt As String, Optional ByVal info As String = "") As List(Of Message)
            Return New List(Of Message) From {Msg(cmd, opt, "01", 0, 0, ""), Msg(cmd, opt, "03", 0, 0, info)}
        End Function

        ''' <summary>The rows formatted with the record class's layout.</summary>
        Private Function Recs(ByVal name As String, ByVal rows As IEnumerable(Of Dictionary(Of String, String))) As List(Of String)
            Return rows.Select(Function(r) RecordLayout.Format(RecordType(name), r)).ToList()
        End Function

        ''' <summary>The fields of a record of the record class (values right-trimmed).</summary>
        Private Function Parsed(ByVal name As String, ByVal text As String) As Dictionary(Of String, String)
            Dim row As Dictionary(Of String, String) = NewRow()
            For Each kv As KeyValuePair(Of String, String) In RecordLayout.Parse(RecordType(name), text)
                row(kv.Key) = RTrim(kv.Value)
            Next
            Return row
        End Function

        Private Function RowList(ByVal ParamArray items() As Dictionary(Of String, String)) As List(Of Dictionary(Of String, String))
            Return items.ToList()
        End Function

        Private Function Fixed(ByVal text As String, ByVal width As Integer) As String
            Return Left(If(text, ""), width).PadRight(width)
        End Function

        ''' <summary>First call of a multi-call save: what the commit will do with the staged rows.</summary>
        Private Function Begin(ByVal cmd As String, ByVal opt As String, ByVal commit As Action(Of List(Of Dictionary(Of String, String)))) As List(Of Message)
            _Staged = New List(Of Dictionary(Of String, String))
            _Commit = commit
            Return Done(cmd, opt)
        End Function

        ''' <summary>Middle call: stages the fixed-width rows of the data.</summary>
        Private Function Stage(ByVal cmd As String, ByVal opt As String, ByVal data As String, ByVal size As Integer, ByVal parse As Func(Of String, Dictionary(Of String, String))) As List(Of Message)
            If _Staged Is Nothing Then Return Fail(cmd, opt, "no save in progress")
            For i As Integer = 1 To Len(data) - size + 1 Step Math.Max(size, 1)
                If Trim(Mid(data, i, size)) <> "" Then _Staged.Add(parse(Mid(data, i, size)))
            Next
            Return Done(cmd, opt)
        End Function

        Private Function Stage(ByVal cmd As String, ByVal opt As String, ByVal data As String, ByVal name As String) As List(Of Message)
            Return Stage(cmd, opt, data, RecordLayout.Size(RecordType(name)), Function(s) Parsed(name, s))
        End Function

        ''' <summary>Last call: persists the staged rows.</summary>
        Private Function Commit(ByVal cmd As String, ByVal opt As String) As List(Of Message)
            If _Commit Is Nothing Then Return Fail(cmd, opt, "no save in progress")
            _Commit(_Staged)
            _Staged = Nothing
            _Commit = Nothing
            Return Done(cmd, opt)
        End Function

#End Region

        ''' <summary>HRMFMNT: 02/01 and 03/01 start-up, 04/01 "LOC "+district+year: pay locations site(4)+name(30).</summary>
        Private Function MasterFileMaintenance(ByVal cmd As String, ByVal opt As String, ByVal data As String) As List(Of Message)
            Select Case cmd & "/" & opt
                Case "02/01", "03/01"
                    Return Done(cmd, opt)
                Case "04/01"
                    If Left(data, 4) <> "LOC " Then Return Nothing
                    Return Answer(cmd, opt, Find("PERPAY.LOCATION", "Dist", Mid(data, 5, 2)).Select(Function(r) V(r, "Code").PadLeft(4, "0"c) & Fixed(V(r, "Name"), 30)).ToList(),
                                  "no pay locations for district " & Mid(data, 5, 2))
            End Select
            Return Nothing
        End Function

        ''' <summary>HRMFMN2: 12/12 district(2)+job(6) job codes, 12/21 pay schedules, 12/19 district(3)+year(4) work calendars.</summary>
        Private Function MasterFileMaintenance2(ByVal cmd As String, ByVal opt As String, ByVal data As String) As List(Of Message)
            Select Case cmd & "/" & opt
                Case "12/12"
                    Return Answer(cmd, opt, Recs("PERPAY.M_JOB_CODE", Find("PERPAY.M_JOB_CODE", "Dist", Left(data, 2), "Code", Mid(data, 3, 6))), "no job codes")
                Case "12/21"
                    Return Answer(cmd, opt, Recs("PERPAY.M_PAY_SCHEDULE", Table("PERPAY.M_PAY_SCHEDULE")), "no pay schedules")
                Case "12/13" ' district(2) + category(4): code(4) + name(30)
                    Return Answer(cmd, opt, Find("HRMFMN2.JOBCAT", "Dist", Left(data, 2), "Code", Mid(data, 3, 4)).Select(Function(r) Fixed(V(r, "Code"), 4) & Fixed(V(r, "Name"), 30)).ToList(), "no job categories")
                Case "12/19" ' district(3) + year(4): the district's work calendars of the year
                    Return Answer(cmd, opt, Recs("PERPAY.D_CALENDAR", Find("PERPAY.D_CALENDAR", "Dist", Left(data, 3), "Year", Mid(data, 4, 4))), "no work calendars for district " & Left(data, 3))
            End Select
            Return Nothing
        End Function

        ''' <summary>PCTSUB 12/01: district(2) + year(2) + position-control flag(1) -> salary schedules:
        ''' district(2) + year(2) + schedule(2) + 2 blanks + name(30).</summary>
        Private Function SalarySchedules(ByVal cmd As String, ByVal opt As String, ByVal data As String) As List(Of Message)
            If cmd & "/" & opt <> "12/01" Then Return Nothing
            Return Answer(cmd, opt, Find("PCTSUB.SALSCHED", "Dist", Left(data, 2), "Year", Mid(data, 3, 2)).Select(Function(r) Fixed(V(r, "Dist"), 2) & Fixed(V(r, "Year"), 2) & Fixed(V(r, "Code"), 2) & Space(2) & Fixed(V(r, "Name"), 30)).ToList(),
                          "no salary schedules for district " & Left(data, 2))
        End Function

        ''' <summary>HRJHMN: field names, formats and their fields, district years, positions; format save
        ''' 05/03 (master + count), 05/04 (fields), 05/05 (commit).</summary>
        Private Function JobHistory(ByVal cmd As String, ByVal opt As String, ByVal data As String) As List(Of Message)
            Const MF As String = "PERPAY.PHST_M_DI_FORMAT", DF As String = "PERPAY.PHST_D_FORMAT"
            Select Case cmd & "/" & opt
                Case "11/03" ' field number(3), name(20), description(30), type(1), size(2)
                    Return Answer(cmd, opt, Table("HRJHMN.FIELD").Select(Function(r) Fixed(V(r, "FldNum"), 3) & Fixed(V(r, "FldName"), 20) & Fixed(V(r, "Description"), 30) & Fixed(V(r, "Type"), 1) & Fixed(V(r, "Size"), 2)).ToList(), "no field names")
                Case "12/03" ' district(3): the district's positions
                    Return Answer(cmd, opt, Recs("PERPAY.D_PC_POSITION", Find("PERPAY.D_PC_POSITION", "Dist", Left(data, 3))), "no positions for district " & Left(data, 3))
                Case "04/03"
                    Return Answer(cmd, opt, Recs(MF, Find(MF, "DiNo", Left(data, 3))), "no formats")
                Case "11/04"
                    Return Answer(cmd, opt, Recs(MF, Find(MF, "DiNo", Left(data, 3), "FormatId", Mid(data, 4))), "format " & Mid(data, 4) & " not found")
                Case "11/05"
                    Return Answer(cmd, opt, Recs(DF, Find(DF, "DiNo", Left(data, 3), "FormatId", Mid(data, 4))), "format " & Mid(data, 4) & " has no fields")
                Case "11/06"
                    ' No 01 here: the start's handler ends its wait on any status but 03 (EntryPoint.ServerCalls.vb).
                    Return Answer(cmd, opt, Recs("PERPAY.PHST_M_DI_YEAR", Find("PERPAY.PHST_M_DI_YEAR", "MdyDiNo", Left(data, 3), "MdyYear", Mid(data, 4, 4))), "year not loaded", begin:=False)
                Case "11/07" ' only the terminal status: 03 positions exist, 04 none
                    Dim found As Boolean = Find("HRJHMN.POSITION", "Dist", Left(data, 3), "Year", Mid(data, 4, 4)).Count > 0
                    Return New List(Of Message) From {Msg(cmd, opt, If(found, "03", "04"), 0, 0, If(found, "", "no positions for " & data))}
                Case "05/03"
                    Dim master As Dictionary(Of String, String) = Parsed(MF, data)
                    Return Begin(cmd, opt, Sub(rows)
                                               Replace(MF, {master}, "DiNo", master("DiNo"), "FormatId", master("FormatId"))
                                               Replace(DF, rows, "DiNo", master("DiNo"), "FormatId", master("FormatId"))
                                           End Sub)
                Case "05/04"
                    Return Stage(cmd, opt, data, DF)
                Case "05/05"
                    Return Commit(cmd, opt)
            End Select
            Return Nothing
        End Function

        ''' <summary>HRPAT: other assignments (03/xx); requirement presets (05/xx) and cross references
        ''' (06/xx): records code(8)+type(1)+name(30), saved in three calls.</summary>
        Private Function Assignments(ByVal cmd As String, ByVal opt As String, ByVal level As String, ByVal data As String) As List(Of Message)
            Const AM As String = "PERPAY.M_ASSIGN_MASTER", REQ As String = "HRPAT.REQ"
            Dim kind As String = If(cmd = "05", "P", "X"), key As String = Mid(data, 4)
            Select Case cmd & "/" & opt
                Case "03/01"
                    Return Answer(cmd, opt, Recs(AM, Find(AM, "PatAmDist", Left(data, 3))), "no other assignments")
                Case "03/02"
                    Dim row As Dictionary(Of String, String) = Parsed(AM, data)
                    Replace(AM, {row}, "PatAmDist", row("PatAmDist"), "PatAmCode", row("PatAmCode"))
                    Return Done(cmd, opt)
                Case "03/03"
                    If Not Table(AM).Any(Function(r) Matches(r, True, {"PatAmDist", Left(data, 3), "PatAmCode", Mid(data, 4)})) Then Return Fail(cmd, opt, "assignment " & Trim(Mid(data, 4)) & " not found")
                    Replace(AM, RowList(), "PatAmDist", Left(data, 3), "PatAmCode", Mid(data, 4))
                    Return Done(cmd, opt)
                Case "05/01", "06/01"
                    Return Answer(cmd, opt, Table(REQ).Where(Function(r) Matches(r, True, {"Kind", kind, "Dist", Left(data, 3), "Key", key})) _
                                  .Select(Function(r) Fixed(V(r, "ReqCode"), 8) & Fixed(V(r, "ReqType"), 1) & Fixed(CredentialName(V(r, "ReqCode"), V(r, "ReqType")), 30)).ToList(),
                                  "no requirements for " & Trim(Mid(data, 4)))
                Case "05/02", "06/02"
                    Select Case level
                        Case "01"
                            Dim dist As String = Left(data, 3)
                            Return Begin(cmd, opt, Sub(rows)
                                                       For Each r As Dictionary(Of String, String) In rows
                                                           r("Kind") = kind : r("Dist") = dist : r("Key") = key
                                                       Next
                                                       Replace(REQ, rows, "Kind", kind, "Dist", dist, "Key", key)
                                                   End Sub)
                        Case "02"
                            Return Stage(cmd, opt, data, 9, Function(s) New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) From {{"ReqCode", RTrim(Left(s, 8))}, {"ReqType", Mid(s, 9, 1)}})
                        Case "03"
                            Return Commit(cmd, opt)
                    End Select
            End Select
            Return Nothing
        End Function

        ''' <summary>Name of a credential (type C) or subject (type S, CrmType "SU").</summary>
        Private Function CredentialName(ByVal code As String, ByVal type As String) As String
            Dim hit As Dictionary(Of String, String) = Table("PERPAY.M_CRED_MASTERS").FirstOrDefault(Function(r) Trim(V(r, "CrmCode")) = Trim(code) AndAlso (V(r, "CrmType") = "SU") = (type = "S"))
            Return If(hit Is Nothing, "", V(hit, "CrmName"))
        End Function

        ''' <summary>The key of a rule or payroll-list request: "000", pay name (4-9), report cycle (10-21)
        ''' or save ID (from 22; a first save call ends in a 4-digit count).</summary>
        Private Function ReportKey(ByVal prefix As String, ByVal data As String, ByVal counted As Boolean) As String()
            If Trim(Mid(data, 10, 12)) <> "" Then Return {prefix & "ReportCycle", Mid(data, 10, 12)}
            If Trim(Mid(data, 4, 6)) <> "" Then Return {prefix & "PayName", Mid(data, 4, 6)}
            Return {prefix & "SaveId", Mid(data, 22, Math.Max(0, Len(data) - 21 - If(counted, 4, 0)))}
        End Function

        ''' <summary>HRPHMN: report cycles (04/03, 05/02 save, 06/02 delete), cycle rules (04/04; 05/03-05/05)
        ''' payroll lists (04/05; 05/06-05/08) and cycle reports (12/11 all, 12/12 allowed).</summary>
        Private Function PayHistory(ByVal cmd As String, ByVal opt As String, ByVal data As String) As List(Of Message)
            Const RC As String = "PERPAY.PYH_M_REP_CYCLE", PR As String = "PERPAY.PYH_D_PAY_REP", SR As String = "PERPAY.PYH_D_SAVE_REP"
            Select Case cmd & "/" & opt
                Case "04/03"
                    Return Answer(cmd, opt, Recs(RC, Table(RC)), "no report cycles")
                Case "04/04"
                    Return AnswerOrNone(cmd, opt, Recs(PR, Table(PR).Where(Function(r) Matches(r, False, ReportKey("Pypr", data, False)))), "no rules")
                Case "04/05"
                    Return AnswerOrNone(cmd, opt, Recs(SR, Table(SR).Where(Function(r) Matches(r, False, ReportKey("Pysr", data, False)))), "no payrolls")
                Case "05/02", "06/02"
                    Dim row As Dictionary(Of String, String) = Parsed(RC, data)
                    If cmd = "06" AndAlso Not Table(RC).Any(Function(r) Matches(r, True, {"PyrcReportCycle", row("PyrcReportCycle")})) Then Return Fail(cmd, opt, "report cycle " & row("PyrcReportCycle") & " not found")
                    If cmd = "06" AndAlso (Table(PR).Any(Function(r) Matches(r, True, {"PyprReportCycle", row("PyrcReportCycle")})) OrElse Table(SR).Any(Function(r) Matches(r, True, {"PysrReportCycle", row("PyrcReportCycle")}))) Then Return Fail(cmd, opt, "report cycle " & row("PyrcReportCycle") & " is in use")
                    Replace(RC, If(cmd = "05", RowList(row), RowList()), "PyrcReportCycle", row("PyrcReportCycle"))
                    Return Done(cmd, opt)
                Case "05/03"
                    Dim key() As String = ReportKey("Pypr", data, True)
                    Return Begin(cmd, opt, Sub(rows) Replace(PR, rows, key))
                Case "05/06"
                    Dim key() As String = ReportKey("Pysr", data, True)
                    Return Begin(cmd, opt, Sub(rows) Replace(SR, rows, key))
                Case "05/04"
                    Return Stage(cmd, opt, data, PR)
                Case "05/07"
                    Return Stage(cmd, opt, data, SR)
                Case "05/05", "05/08"
                    Return Commit(cmd, opt)
                Case "12/11", "12/12" ' cycle reports, all (11) or allowed (12): code 8, name 30
                    Return Answer(cmd, opt, Table("HRPHMN.REPORT").Where(Function(r) opt = "11" OrElse V(r, "Allowed") = "Y").Select(Function(r) Fixed(V(r, "Code"), 8) & Fixed(V(r, "Name"), 30)).ToList(), "no reports")
            End Select
            Return Nothing
        End Function

        ''' <summary>HRPPMN 03/01: district(2)+program(8) -> program options; 12/15 district(2) -> pay codes.</summary>
        Private Function ProgramOptions(ByVal cmd As String, ByVal opt As String, ByVal data As String) As List(Of Message)
            Select Case cmd & "/" & opt
                Case "03/01"
                    Return Answer(cmd, opt, Recs("PERPAY.PROG_OPTION", Table("PERPAY.PROG_OPTION").Where(Function(r) Matches(r, True, {"DiNo", Left(data, 2), "Prog", Mid(data, 3, 8)}))), "no options for " & Trim(Mid(data, 3, 8)))
                Case "12/15" ' district(2): the district's pay codes
                    Return Answer(cmd, opt, Recs("PERPAY.M_PAY_CODE", Find("PERPAY.M_PAY_CODE", "Dist", Left(data, 2))), "no pay codes for district " & Left(data, 2))
            End Select
            Return Nothing
        End Function

        ''' <summary>HRPXMN: credential masters, an employee's credentials by "000"+SSN(+sequence),
        ''' expiry descriptions, and 11/31 employment lines by SSN.</summary>
        Private Function Credentials(ByVal cmd As String, ByVal opt As String, ByVal data As String) As List(Of Message)
            Dim ssn As String = Mid(data, 4, 9), seq As String = Mid(data, 13)
            Select Case cmd & "/" & opt
                Case "04/11"
                    Return Answer(cmd, opt, Recs("PERPAY.M_CREDENTIAL", Table("PERPAY.M_CREDENTIAL")), "no credentials")
                Case "04/12"
                    Return Answer(cmd, opt, Recs("PERPAY.M_CRED_MASTERS", Table("PERPAY.M_CRED_MASTERS")), "no credential masters")
                Case "04/13"
                    ' A 10-character staff ID (SEID) stands for the SSN it is on file under.
                    If Len(Trim(Mid(data, 4))) = 10 Then ssn = Find("HRPXMN.EMPLOYMENT", "AltId", Mid(data, 4)).Select(Function(r) V(r, "Ssn")).DefaultIfEmpty(Mid(data, 4)).First()
                    Return Answer(cmd, opt, Recs("PERPAY.D_EMP_CRED_MAIN", Find("PERPAY.D_EMP_CRED_MAIN", "EcrmSsn", ssn)), "employee " & ssn & " not in the assign file")
                Case "04/14"
                    Return Answer(cmd, opt, Recs("PERPAY.D_EMP_CRED", Find("PERPAY.D_EMP_CRED", "EcrdSsn", ssn)), "no credentials for " & ssn)
                Case "04/15"
                    Return Answer(cmd, opt, Recs("PERPAY.D_EMP_CRED_SUBJ", Find("PERPAY.D_EMP_CRED_SUBJ", "EcrsSsn", ssn, "EcrsCredSeqNo", seq)), "no subjects")
                Case "04/16"
                    Return Answer(cmd, opt, Recs("PERPAY.D_EMP_CRED_COM", Find("PERPAY.D_EMP_CRED_COM", "EcrcSsn", ssn, "EcrcSeqNo", seq)), "no comments")
                Case "04/17"
                    Return Answer(cmd, opt, Recs("PERPAY.D_CRED_EXP_DESC", Find("PERPAY.D_CRED_EXP_DESC", "CdedKey", data)), "no description")
                Case "11/31" ' district 1-3, name 4-38, hire 39-48, type 49-58, last paid 59-68, term 69-78, reason 79-88
                    Return Answer(cmd, opt, Find("HRPXMN.EMPLOYMENT", "Ssn", data).Select(Function(r) Fixed(V(r, "Dist"), 3) & Fixed(V(r, "Name"), 35) & Fixed(V(r, "HireDate"), 10) &
                                  Fixed(V(r, "EmpType"), 2) & Fixed(V(r, "EmpTypeName"), 8) & Fixed(V(r, "LastPaid"), 10) & Fixed(V(r, "TermDate"), 10) & Fixed(V(r, "TermCode"), 2) & Fixed(V(r, "TermName"), 8)).ToList(),
                                  "No employment found for " & Trim(data))
            End Select
            Return Nothing
        End Function

        ''' <summary>HRELSX 03/01: district + user(8) + "DBUD" -> the user's employee lists.</summary>
        Private Function EmployeeLists(ByVal cmd As String, ByVal opt As String, ByVal data As String) As List(Of Message)
            Dim p As Integer = InStr(data, "DBUD")
            If cmd & "/" & opt <> "03/01" OrElse p < 9 Then Return Nothing
            Return Answer(cmd, opt, Recs("Employee.EMPLOYEE_LIST", Find("Employee.EMPLOYEE_LIST", "Dist", Left(data, p - 9), "User", Mid(data, p - 8, 8))), "no employee lists")
        End Function

        ''' <summary>HRUTL: pay batch definitions (03/21; 04/21 update, 05/21 add, 06/21 delete), batches
        ''' (03/22; 04/22 action, 05/22 open, 09/03 release, 12/01 next number) and batch sites (12/02; 05/23, 04/23).</summary>
        Private Function PayBatches(ByVal cmd As String, ByVal opt As String, ByVal data As String) As List(Of Message)
            Const BD As String = "PERPAY.M_PAY_BATCH_DEF", PB As String = "PERPAY.M_PAY_BATCH", BS As String = "PERPAY.D_PAY_BATCH_SITE"
            Dim dist As String = Left(data, 3), year As String = Mid(data, 4, 4)
            Dim user As String = V(Session(), "UserName")
            Select Case cmd & "/" & opt
                Case "03/21"
                    Return Answer(cmd, opt, Recs(BD, Find(BD, "Dist", dist)), "no pay batch definitions")
                Case "04/21", "05/21", "06/21"
                    Dim row As Dictionary(Of String, String) = Parsed(BD, data)
                    row("Dist") = V(Session(), "UserDiNo")
                    Dim key() As String = {"Dist", row("Dist"), "PbdCode", row("PbdCode"), "PbdSite", row("PbdSite")}
                    Dim exists As Boolean = Table(BD).Any(Function(r) Matches(r, True, key))
                    If cmd = "05" AndAlso exists Then Return Fail(cmd, opt, "definition " & row("PbdCode") & " already exists")
                    If cmd <> "05" AndAlso Not exists Then Return Fail(cmd, opt, "definition " & row("PbdCode") & " not found")
                    Replace(BD, If(cmd = "06", RowList(), RowList(row)), key)
                    Return Done(cmd, opt)
                Case "03/22"
                    Return Answer(cmd, opt, Recs(PB, Find(PB, "PbcRefDist", dist, "PbcRefYear", year)), "no pay batches")
                Case "12/01"
                    Dim nos As List(Of Integer) = Find(PB, "PbcRefDist", dist, "PbcRefYear", year).Select(Function(r) CInt(Val(V(r, "PbcNo")))).ToList()
                    Dim nextNo As String = CStr(If(nos.Count = 0, 0, nos.Max()) + 1).PadLeft(4, "0"c)
                    Return New List(Of Message) From {Msg(cmd, opt, "01", 4, 1, ""), Msg(cmd, opt, "02", 4, 1, nextNo), Msg(cmd, opt, "03", 4, 1, nextNo)}
                Case "05/22", "04/22"
                    Dim row As Dictionary(Of String, String) = Parsed(PB, If(cmd = "04", Mid(data, 11), data))
                    Dim key() As String = {"PbcRefDist", row("PbcRefDist"), "PbcRefYear", row("PbcRefYear"), "PbcNo", row("PbcNo")}
                    Dim exists As Boolean = Table(PB).Any(Function(r) Matches(r, True, key))
                    If cmd = "05" AndAlso exists Then Return Fail(cmd, opt, "batch " & row("PbcNo") & " already exists")
                    If cmd = "04" AndAlso Not exists Then Return Fail(cmd, opt, "batch " & row("PbcNo") & " not found")
                    Dim action As String = If(cmd = "05", "O", Left(data, 1))
                    If action <> "M" Then row("PbcStatus") = action
                    Stamp(row, "Pbc", Choose(InStr("OCRM", action) + 1, "Mod", "Open", "Closed", "Released", "Mod"), user)
                    Replace(PB, {row}, key)
                    Return Done(cmd, opt)
                Case "09/03"
                    Dim hits As List(Of Dictionary(Of String, String)) = Table(PB).Where(Function(r) Matches(r, True, {"PbcRefDist", dist, "PbcRefYear", year, "PbcNo", Mid(data, 8)})).ToList()
                    If hits.Count = 0 Then Return Fail(cmd, opt, "batch " & Trim(Mid(data, 8)) & " not found")
                    For Each r As Dictionary(Of String, String) In hits
                        r("PbcStatus") = "R"
                        Stamp(r, "Pbc", "Released", user)
                    Next
                    ' The batch and all its sites.
                    For Each r As Dictionary(Of String, String) In Find(BS, "PbsRefDist", dist, "PbsRefYear", year, "PbsNo", Mid(data, 8))
                        r("PbsStatus") = "R"
                        Stamp(r, "Pbs", "Released", user)
                    Next
                    SaveTable(PB)
                    SaveTable(BS)
                    Return Done(cmd, opt)
                Case "12/02"
                    Return Answer(cmd, opt, Recs(BS, Find(BS, "PbsRefDist", dist, "PbsRefYear", year)), "no batch sites")
                Case "05/23", "04/23"
                    Dim row As Dictionary(Of String, String) = Parsed(BS, If(cmd = "04", Mid(data, 11), data))
                    Dim key() As String = {"PbsRefDist", row("PbsRefDist"), "PbsRefYear", row("PbsRefYear"), "PbsNo", row("PbsNo"), "PbsSite", row("PbsSite")}
                    Dim exists As Boolean = Table(BS).Any(Function(r) Matches(r, True, key))
                    If cmd = "05" AndAlso exists Then Return Fail(cmd, opt, "site " & row("PbsSite") & " of batch " & row("PbsNo") & " already exists")
                    If cmd = "04" AndAlso Not exists Then Return Fail(cmd, opt, "site " & row("PbsSite") & " of batch " & row("PbsNo") & " not found")
                    If cmd = "04" Then row("PbsStatus") = Left(data, 1)
                    Stamp(row, "Pbs", If(row("PbsStatus") = "C", "Closed", If(row("PbsStatus") = "R", "Released", "Open")), user)
                    Replace(BS, {row}, key)
                    Return Done(cmd, opt)
            End Select
            Return Nothing
        End Function

        ''' <summary>Sets the date (CCYYMMDD), time (HHMMSS) and user of an action on a batch or site.</summary>
        Private Sub Stamp(ByVal row As Dictionary(Of String, String), ByVal prefix As String, ByVal action As String, ByVal user As String)
            row(prefix & "Date" & action) = Date.Now.ToString("yyyyMMdd")
            row(prefix & "Time" & action) = Date.Now.ToString("HHmmss") & "00" ' HP time: hhmmsstt
            row(prefix & "Id" & action) = user
        End Sub

        ''' <summary>PRDMNT: system IDs (03/01-03/03), group and user checks (03/04, 12/01), programs
        ''' (04/01; 04/02 in three calls) and rule sets (05/01; 05/02 in three calls).</summary>
        Private Function ReportDistribution(ByVal cmd As String, ByVal opt As String, ByVal level As String, ByVal data As String) As List(Of Message)
            Const SI As String = "SYSCTL.M_SYSTEM_ID", PG As String = "SYSCTL.D_PROGRAM", RS As String = "SYSCTL.D_RULE_SET"
            Select Case cmd & "/" & opt
                Case "03/01" ' ID 0-1, name 2-31, group 32-39
                    Return Answer(cmd, opt, Table(SI).Select(Function(r) Fixed(V(r, "McsySystemId"), 2) & Fixed(V(r, "McsySystemName"), 30) & Fixed(V(r, "McsyGroup"), 8)).ToList(), "no system IDs")
                Case "03/02"
                    Dim row As Dictionary(Of String, String) = Parsed(SI, data)
                    Replace(SI, {row}, "McsySystemId", row("McsySystemId"))
                    Return Done(cmd, opt)
                Case "03/03" ' the ID with its programs and rule sets (the form's confirm says so)
                    If Not Table(SI).Any(Function(r) Matches(r, True, {"McsySystemId", data})) Then Return Fail(cmd, opt, "system ID " & data & " not found")
                    Replace(SI, RowList(), "McsySystemId", data)
                    Replace(PG, RowList(), "McpgSystemId", data)
                    Replace(RS, RowList(), "McrsSysId", data)
                    Return Done(cmd, opt)
                Case "03/04", "12/01" ' each entry echoed with a flag: Y known, N unknown group (62) / user (32)
                    Dim width As Integer = If(cmd = "03", 62, 32)
                    Dim lines As New List(Of String)
                    For i As Integer = 1 To Len(data) - width + 1 Step width + 1
                        Dim entry As String = Mid(data, i, width)
                        Dim known As Boolean = If(cmd = "03", Table("PRDMNT.GROUP").Any(Function(r) Matches(r, True, {"Group", Mid(entry, 3)})),
                                                  Table("usersec").Any(Function(r) Matches(r, True, {"User", entry})))
                        lines.Add(entry & If(known, "Y", "N"))
                    Next
                    Return Answer(cmd, opt, lines, "nothing to check", "", If(lines.All(Function(l) l.EndsWith("Y")), "03", "04"))
                Case "04/01"
                    Return Answer(cmd, opt, Recs(PG, Find(PG, "McpgSystemId", data)), "no programs for " & data)
                Case "05/01" ' "G" + ID(2) + program(8)
                    Return Answer(cmd, opt, Recs(RS, Find(RS, "McrsSysId", Mid(data, 2, 2), "McrsProg", Mid(data, 4, 8))), "no rule sets")
                Case "04/02", "05/02"
                    Select Case level
                        Case "01"
                            Dim id As String = Left(data, 2)
                            If cmd = "04" Then Return Begin(cmd, opt, Sub(rows) Replace(PG, rows, "McpgSystemId", id))
                            Dim prog As String = Mid(data, 9, 8)
                            Return Begin(cmd, opt, Sub(rows) Replace(RS, rows, "McrsSysId", id, "McrsRuleSet", Mid(data, 3, 6), "McrsProg", prog))
                        Case "02"
                            Return Stage(cmd, opt, data, If(cmd = "04", PG, RS))
                        Case "03"
                            Return Commit(cmd, opt)
                    End Select
            End Select
            Return Nothing
        End Function

        ''' <summary>HRBMMN lookups by "0"+district: 43/01 departments (269: code 0-6, name 7-46),
        ''' 40/01 terms (62) and 41/01 tax IDs (46: code 3-6, name 7-36), 42/01 customer types (23: 3-22).</summary>
        Private Function Receivables(ByVal cmd As String, ByVal opt As String, ByVal data As String) As List(Of Message)
            If opt <> "01" OrElse InStr("40 41 42 43", cmd) = 0 Then Return Nothing
            Dim rows As List(Of Dictionary(Of String, String)) = Find("HRBMMN.LOOKUP", "Dist", Mid(data, 2, 2), "Kind", cmd)
            Dim lines As List(Of String) = rows.Select(Function(r)
                                                           Select Case cmd
                                                               Case "43" : Return Fixed(V(r, "Code"), 7) & Fixed(V(r, "Name"), 262)
                                                               Case "42" : Return Left(data, 3) & Fixed(V(r, "Name"), 20)
                                                               Case Else : Return Left(data, 3) & Fixed(V(r, "Code"), 4) & Fixed(V(r, "Name"), If(cmd = "40", 55, 39))
                                                           End Select
                                                       End Function).ToList()
            Return Answer(cmd, opt, lines, "none")
        End Function

        ''' <summary>HRXSUB: job submission (04/01, 02/01 with update flag Y) and the payroll-submission
        ''' lookups (pay names, schedules, snapshots, reprint reports and labels, payroll numbers, file
        ''' checks, history files).</summary>
        Private Function Submission(ByVal cmd As String, ByVal opt As String, ByVal flag As String, ByVal data As String) As List(Of Message)
            Dim s As Dictionary(Of String, String) = Session()
            Select Case cmd & "/" & opt
                Case "04/01", "02/01"
                    If flag <> "Y" Then Return Nothing
                    Return Submit(cmd, opt, data, s)
                Case "03/01" ' program(8): index 0-1, id 2-9, description 10-59, flags 60-65
                    Return Answer(cmd, opt, Find("HRXSUB.REPORT", "Program", Left(data, 8)).Select(Function(r) Fixed(V(r, "Index"), 2) & Fixed(V(r, "RptId"), 8) & Fixed(V(r, "Desc"), 50) &
                                  Fixed(V(r, "Flags"), 6)).ToList(), "no reports for " & Trim(Left(data, 8)))
                Case "12/01" ' flag(2) + pay name(6) + description(30), 58 each
                    Return Answer(cmd, opt, Find("HRXSUB.PAYNAME", "Dist", s("UserDiNo"), "Year", Left(data, 2)).Select(Function(r) Fixed(V(r, "Flag"), 2) & Fixed(V(r, "PayName"), 6) & Fixed(V(r, "Description"), 50)).ToList(), "no pay names")
                Case "12/02" ' year(2) + pay name(6) + date(10): 113-char schedules
                    Return Answer(cmd, opt, Find("HRXSUB.SCHEDULE", "Dist", s("UserDiNo"), "Year", Left(data, 2), "PayName", Mid(data, 3, 6)).Select(Function(r) Fixed(V(r, "Flag"), 2) & Fixed(V(r, "Sched"), 6) &
                                  Fixed(V(r, "Display"), 30) & Fixed(V(r, "Cycle"), 2) & Fixed(V(r, "Class"), 3) & Fixed(V(r, "Codes"), 20) & Fixed(V(r, "Defer"), 50)).ToList(), "no pay schedules")
                Case "12/03" ' snapshot names, 57 each
                    Dim names As List(Of String) = Find("HRXSUB.SNAPSHOT", "Dist", s("UserDiNo")).Select(Function(r) Fixed(V(r, "Name"), 57)).ToList()
                    If names.Count = 0 Then names.Add(Fixed("No snapshot files found", 57))
                    Return Answer(cmd, opt, names, "")
                Case "12/04", "12/11" ' "PA"/"BA" + ID(8) + district(3): index 0-1, id 2-9, description 10-59, flags 62-64
                    Return Answer(cmd, opt, Find("HRXSUB.REPRINT", "Type", Left(data, 2), "SaveId", Mid(data, 3, 8), "Dist", Mid(data, 11, 3)).Select(Function(r) Fixed(V(r, "Index"), 2) & Fixed(V(r, "RptId"), 8) &
                                  Fixed(V(r, "Desc"), 52) & Fixed(V(r, "DfltDist"), 1) & Fixed(V(r, "PyFlag"), 1) & Fixed(V(r, "BnFlag"), 28)).ToList(), "no such saved file")
                Case "12/05" ' 24 PAY320 labels then 24 PAY322 labels, 8 each, for the flagged reports
                    Dim text As String = ""
                    For Each rpt As String In {"PAY320", "PAY322"}
                        Dim flagged As Boolean = Mid(data, If(rpt = "PAY320", 1, 2), 1) = "Y"
                        text &= Fixed(String.Concat(Find("HRXSUB.LABEL", "Report", rpt).Select(Function(r) If(flagged, Fixed(V(r, "Label"), 8), Space(8)))), 192)
                    Next
                    Return Answer(cmd, opt, New List(Of String) From {text}, "")
                Case "12/06" ' CCYY + schedule(6): payroll no 0-1, flag 2, period end 11-18, paid 19-26
                    Return Answer(cmd, opt, Find("HRXSUB.PAYROLL", "Dist", s("UserDiNo"), "Year", Left(data, 4), "Sched", Mid(data, 5, 6)).Select(Function(r) Fixed(V(r, "PayrollNo"), 2) & Fixed(V(r, "DefFlag"), 1) & Space(8) &
                                  Fixed(V(r, "PeriodEnd"), 8) & Fixed(V(r, "DatePaid"), 38)).ToList(), "no payrolls")
                Case "12/07", "12/12" ' file check: "1" = exists
                    Dim name As String = If(opt = "07", data, Mid(data, 115, 20))
                    Dim found As String = If(Table("HRXSUB.FILE").Any(Function(r) Matches(r, True, {"Name", name})), "1", "0")
                    Return Answer(cmd, opt, New List(Of String) From {found}, "", found)
                Case "12/8" ' mnemonic(2) + from(8) + to(8) + date flag + test flag: 10-char file names, at most 105 a message
                    Dim files As List(Of String) = Find("HRXSUB.HISTFILE", "Dist", s("UserDiNo"), "Mnemonic", Left(data, 2)) _
                        .Where(Function(r) InRange(Val(If(Mid(data, 19, 1) = "Y", V(r, "DatePaid"), Mid(V(r, "FileName"), 3))), Mid(data, 3, 8), Mid(data, 11, 8), Function(x) Val(x))) _
                        .Select(Function(r) Fixed(V(r, "FileName"), 10)).ToList()
                    If files.Count = 0 Then Return Fail(cmd, opt, "No history files found for " & Left(data, 2) & " from " & Trim(Mid(data, 3, 8)) & " to " & Trim(Mid(data, 11, 8)))
                    Dim reply As New List(Of Message) From {Msg(cmd, opt, "01", 10, files.Count, "")}
                    For i As Integer = 0 To files.Count - 1 Step 105
                        Dim part As List(Of String) = files.Skip(i).Take(105).ToList()
                        reply.Add(Msg(cmd, opt, "02", 10, part.Count, String.Concat(part)))
                    Next
                    reply.Add(Msg(cmd, opt, "03", 10, files.Count, ""))
                    Return reply
            End Select
            Return Nothing
        End Function

        ''' <summary>Checks the 50-char header against the session, takes the program from the
        ''' "&lt;prog&gt;[st].!pjsch" token (legacy 02 without the token, e.g. ABT400, PYRREQ: code + tag list;
        ''' the paysub family sends 02 with the token), numbers the job, logs the command
        ''' and replies 01, the job-script lines, 03 "#J&lt;n&gt; &lt;PROG&gt; submitted".</summary>
        Private Function Submit(ByVal cmd As String, ByVal opt As String, ByVal data As String, ByVal s As Dictionary(Of String, String)) As List(Of Message)
            Dim legacy As Boolean = (cmd = "02" AndAlso InStr(Mid(data, 51, 30), ".!pjsch") = 0)
            Dim di As String = If(legacy, Mid(data, 3, 2), Mid(data, 3, 3))
            Dim yr As String = If(legacy, Mid(data, 5, 2), Mid(data, 6, 4))
            Dim site As String = If(legacy, Mid(data, 7, 4), Mid(data, 10, 4))
            Dim prog As String
            If legacy Then
                prog = Left(data, 2) & "/" & Trim(Mid(data, 11, 40))
            Else
                Dim p As Integer = InStr(Mid(data, 51, 30), ".!pjsch")
                prog = If(p > 1, Left(Mid(data, 51, 30), p - 1), "")
                If prog.EndsWith("st") Then prog = Left(prog, Len(prog) - 2)
            End If
            Dim reason As String = ""
            If Len(data) < 50 Then
                reason = "request header shorter than 50 characters"
            ElseIf Not IsNumeric(di) OrElse Val(di) <> Val(s("UserDiNo")) Then
                reason = "district " & di & " is not the session's district " & s("UserDiNo")
            ElseIf Right(Trim(yr), 2) <> Right(s("UserYear"), 2) Then
                reason = "year " & yr & " is not the session's year " & s("UserYear")
            ElseIf Not IsNumeric(site) OrElse Val(site) <> Val(s("UserSite")) Then
                reason = "site " & site & " is not the session's site " & s("UserSite")
            ElseIf Trim(prog) = "" OrElse prog.EndsWith("/") Then
                reason = "no program in the request"
            End If
            If reason <> "" Then Return Fail(cmd, opt, reason)
            prog = UCase(Trim(prog))
            Dim counter As String = Path.Combine(RuntimeFolder(), "jobcounter.txt")
            Dim n As Integer = If(File.Exists(counter), CInt(Val(File.ReadAllText(counter))), 0) + 1
            File.WriteAllText(counter, CStr(n))
            File.AppendAllText(JobLogPath(), n & vbTab & prog & vbTab & data.Replace(vbCr, " ").Replace(vbLf, " ") & vbLf)
            Dim script() As String = {"!JOB J" & n & " " & prog, "!RUN " & prog & " " & Mid(data, If(legacy, 51, 81))}
            Dim reply As New List(Of Message) From {Msg(cmd, opt, "01", 0, 0, "")}
            For Each line As String In script
                reply.Add(Msg(cmd, opt, "02", line.Length, 1, line))
            Next
            reply.Add(Msg(cmd, opt, "03", 0, 0, "#J" & n & " " & prog & " submitted"))
            Return reply
        End Function

    End Module

End Namespace
