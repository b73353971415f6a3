' Decides which master files and supporting tables to load before a program's form is shown, based
' on the name of the program being run. The name comes from a debug simulation setting or from the
' "input-file" command-line entry. A Select Case on that name then picks one branch. Most branches
' queue master file names with QSSXDSProxy.ADDMF and fall through to the single GetRequestedMF
' call at the end. Others fill data tables through helpers that take _MySocketProxy, set
' _ReadyToShowForm and exit early. A name that matches no Case, including an empty one, takes Case
' Else, which queues the broadest set of files.
Imports TELTANORSystem.TELTANORNetBase.TELTANORGlobal

Partial Module EntryPoint

    ''' <summary>
    ''' Reads booSimulateProgram, programToSim, the command line and CmdLineDictionary. Writes
    ''' RunProgram and _ReadyToShowForm, and on the xpir10 path also booCloseForm. Every Exit Sub
    ''' here comes before its branch makes any ADDMF call, so a branch that queues master files
    ''' always reaches the closing GetRequestedMF call.
    ''' </summary>
    Friend Sub LoadMasterFiles()
        ' Starts empty so that, when neither source supplies a name, the Select Case falls to Case
        ' Else and RunProgram is left untouched.
        Dim strPgm As String = ""

        'If debugging, set program and function calls here.
        If booSimulateProgram Then
            ' The simulated name is used exactly as set, with no lowercasing. Every Case label is
            ' lowercase, so under the default binary string comparison the name must already be
            ' lowercase to reach its branch.
            strPgm = programToSim
            ' RunProgram is only assigned when a name was actually found. The command-line path
            ' below keeps the same rule.
            RunProgram = strPgm
        Else
            ' Both tests must pass: the raw command text has to contain input-file, and the parsed
            ' dictionary has to report the key. The dictionary lookup on the next line is
            ' therefore reached only for a key the dictionary holds.
            If Command().Contains("input-file") AndAlso CmdLineDictionary.ContainsKey("input-file") Then
                ' Lowercased so that an entry such as PAY500 becomes pay500 and matches the
                ' lowercase Case labels below.
                strPgm = TELTANORSystem.TELTANORNetBase.TELTANORGlobal.CmdLineDictionary("input-file").ToLower
                RunProgram = strPgm
            End If
        End If

        ' Only the first Case whose list contains strPgm runs; a code that matched no list falls
        ' to Case Else. Branches without Exit Sub continue to GetRequestedMF after the Select
        ' Case.
        Select Case strPgm
            ' Each ADDMF call names one master file as SYSTEM.FILE with a single-space second
            ' argument. This branch asks only for the PERPAY district file.
            Case "ceamas", "payccd"

                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.DISTRICT", " ")

            ' Adds the control-group file to the district file. pay500, payshc and paysub below
            ' build on the same pair.
            Case "peclml"
    
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.DISTRICT", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_CONTROL_GROUP", " ")

            ' Despite the comments about payroll field selection and clearing a file, this branch
            ' only queues the district file.
            Case "pps810"
                'select payroll field
                'clear wsa file

                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.DISTRICT", " ")
            ' Requests district, termination-code and employee-type files; crdisp further down
            ' requests exactly the same three.
            Case "ppterm"
                'select termination and emp type id fields
                'clear wsa file 

                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.DISTRICT", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_TERM_CODE", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_EMP_TYPE", " ")

            ' Besides four master files, fetches job code records through _MySocketProxy for
            ' UserDiNo. The value is passed without the three-digit zero padding other branches
            ' apply, and with an empty third argument.
            Case "sen100"

                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.DISTRICT", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_BARG_UNIT", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_REPORT_CODE", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_EMP_TYPE", " ")

                '-o sort file
                GetJobCodeRecords(_MySocketProxy, TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo, "")

            ' Pairs the voluntary-deductions file with district and bargaining-unit files.
            Case "payuil"
    
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.DISTRICT", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_BARG_UNIT", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.VOL_DEDS", " ")

            ' Requests the three ABT accrual-related files but not the district file.
            Case "abt400"


                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_ABT_AC_SCHED", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_ABT_LV_GROUP", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_ABT_ROLL_CODE", " ")

            ' Five ABT codes share this branch and need only the leave-group file.
            Case "abt920", "abt910", "abt600", "abt650", "abt930"

                '-o sort file
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_ABT_LV_GROUP", " ")

            ' Same leave-group file as the branch above, plus the district file.
            Case "abt990", "abt998"

                '-o sort file
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_ABT_LV_GROUP", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.DISTRICT", " ")

            ' Leave-group plus absence-reason, the same pair abti20 requests further down.
            Case "abt500"

                '-o sort file
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_ABT_LV_GROUP", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_ABS_REASON", " ")

            ' Four PERPAY files; payshc adds pay type to this set, and paysub adds pay type and
            ' comment type.
            Case "pay500"

                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.DISTRICT", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_CONTROL_GROUP", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_PAY_CODE", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_RET_SYSTEM", " ")

            ' District and pay-code files; the pay8xx and de6/de9 branches below request the same
            ' pair.
            Case "py1011"
    
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.DISTRICT", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_PAY_CODE", " ")

            ' The only named branch that asks for the bonus-code file; Case Else also requests it.
            Case "pay910"

                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_PC_BONUS_CODE", " ")

            Case "payshc"

                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.DISTRICT", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_CONTROL_GROUP", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_PAY_CODE", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_RET_SYSTEM", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_PAY_TYPE", " ")

            ' Mixes GLDSYS, PERPAY and BENMGT master files in one batch. All of them come back
            ' through the single GetRequestedMF call.
            Case "bmi020"

                '-o sort file
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("GLDSYS.DISTRICT", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("GLDSYS.CSSF_OPTION", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("GLDSYS.M_FIELD_MASTER", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("GLDSYS.PROGRAM_OPTION", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_BARG_UNIT", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_REPORT_CODE", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("BENMGT.M_BEN_STATUS", " ")


            ' Four benefit programs share six files across PERPAY and BENMGT.
            Case "bm0200", "bm0260", "bmi010", "bm0850"

                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_BARG_UNIT", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_REPORT_CODE", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("BENMGT.M_PACKAGE_CODE", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("BENMGT.M_BEN_STATUS", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("BENMGT.M_PLAN_CODE", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("BENMGT.M_LEVEL_CODE", " ")

            ' Like the branch above but without the package-code file.
            Case "bm0210"

                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_BARG_UNIT", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_REPORT_CODE", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("BENMGT.M_BEN_STATUS", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("BENMGT.M_PLAN_CODE", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("BENMGT.M_LEVEL_CODE", " ")

            ' Like the bm0200 group but without the plan-code file.
            Case "bm0800"

                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_BARG_UNIT", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_REPORT_CODE", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("BENMGT.M_BEN_STATUS", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("BENMGT.M_LEVEL_CODE", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("BENMGT.M_PACKAGE_CODE", " ")

            ' The bm0210 set plus the dependent-code file, which elsewhere is requested only by
            ' Case Else.
            Case "bm0220"

                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_BARG_UNIT", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_REPORT_CODE", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("BENMGT.M_BEN_STATUS", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("BENMGT.M_PLAN_CODE", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("BENMGT.M_LEVEL_CODE", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("BENMGT.M_DEPENDENT_CODE", " ")

            ' Drops the report-code file that most bm02xx branches include, and keeps the
            ' package-code file.
            Case "bm0230"

                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_BARG_UNIT", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("BENMGT.M_BEN_STATUS", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("BENMGT.M_PLAN_CODE", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("BENMGT.M_LEVEL_CODE", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("BENMGT.M_PACKAGE_CODE", " ")

            ' The same five files as bm0210, shared by three codes.
            Case "bm0240", "bm0270", "bmi100"

                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_BARG_UNIT", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_REPORT_CODE", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("BENMGT.M_BEN_STATUS", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("BENMGT.M_PLAN_CODE", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("BENMGT.M_LEVEL_CODE", " ")

            ' Only the two PERPAY files common to most benefit branches.
            Case "bm0250"

                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_BARG_UNIT", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_REPORT_CODE", " ")

            ' Three codes needing plan, bargaining-unit, status and package files; the order of
            ' the calls differs from other branches.
            Case "bm0810", "bm0820", "bm0830"
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("BENMGT.M_PLAN_CODE", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_BARG_UNIT", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("BENMGT.M_BEN_STATUS", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("BENMGT.M_PACKAGE_CODE", " ")

            ' Package-code file only.
            Case "bm0400", "bmgafi"

                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("BENMGT.M_PACKAGE_CODE", " ")

            ' Plan and level files only.
            Case "bm0920"

                '-o sort file
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("BENMGT.M_PLAN_CODE", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("BENMGT.M_LEVEL_CODE", " ")

            ' Eight files spanning pay, benefit and deduction masters.
            Case "bm0900"

                '-o sort file
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_PAY_CODE", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_CONTROL_GROUP", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_BARG_UNIT", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("BENMGT.M_BEN_STATUS", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("BENMGT.M_PACKAGE_CODE", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("BENMGT.M_PLAN_CODE", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("BENMGT.M_LEVEL_CODE", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.VOL_DEDS", " ")

            ' Both queues master files and fetches pay schedule records. It falls through, so the
            ' queued files are still retrieved by GetRequestedMF.
            Case "pay9sb"

                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.VOL_DEDS", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_PAY_TYPE", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_STA_DED_PROFLE", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("GLDSYS.M_FIELD_MASTER", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("GLDSYS.DISTRICT", " ")

                GetPayScheduleRecords(_MySocketProxy)

            ' Needs only the pay schedule records. Nothing is queued, so it marks the form ready
            ' and leaves before GetRequestedMF.
            Case "pyb010"

                GetPayScheduleRecords(_MySocketProxy)

                _ReadyToShowForm = True
                Exit Sub


            ' These codes load nothing in this method. Each one just marks the form ready and
            ' returns, skipping GetRequestedMF.
            Case "vld010", "vld011", "vld015", "crdcai", "pcn310", "pcn310eg", "pay580", "abt660", "pat200", "pat300",
                 "pat400", "pat520",
                 "apy330", "apy331", "pay652cy", "pl0620", "bm0410",
                 "smf100", "smf200", "smf300", "smload", "pyb005", "pyb100", "pyb110", "pyb200",
                 "pta210", "pta400", "pta910", "xpi200", "ben310", "xpi410", "paf500", "paf510", "sbfdtr", "smfbmr",
                 "pyxretym"

'DO NOT REMOVE

                 _ReadyToShowForm = True
                 Exit Sub

            ' Opens the WebAPI client instead of loading master files. Progress is shown at 1
            ' before the attempt and at 100 after it on both outcomes, so the indicator is always
            ' completed.
            Case "xpir10"

                TELTANORSystem.TELTANORNetBase.TELTANORGlobal.ShowProgress(TELTANORSystem.TELTANORNetBase.TELTANORGlobal.ApplicationFriendlyName, "Starting connect to WebAPI Server", 1, True, False, 0)
                ' When initialization reports failure, booCloseForm is set together with
                ' _ReadyToShowForm. This is the same flag the prd and pyb000 branches test after
                ' their own fetches.
                If Not GlobalAPICalls.InitializeRestClientBaseUrl() Then
                    TELTANORSystem.TELTANORNetBase.TELTANORGlobal.ShowProgress(TELTANORSystem.TELTANORNetBase.TELTANORGlobal.ApplicationFriendlyName, "Done connect to WebAPI Server", 100, True, False, 0)
                    booCloseForm = True
                    _ReadyToShowForm = True
                    Exit Sub
                End If
                TELTANORSystem.TELTANORNetBase.TELTANORGlobal.ShowProgress(TELTANORSystem.TELTANORNetBase.TELTANORGlobal.ApplicationFriendlyName, "Done connect to WebAPI Server", 100, True, False, 0)
                _ReadyToShowForm = True
                Exit Sub

            ' Fetches batch headers before batch transactions, both for UserYear, and returns
            ' without queuing master files.
            Case "sbfupl"

                ' UserYear is passed unchanged to both calls, so headers and transactions are read
                ' for the same year.
                GetPayBatch(_MySocketProxy, TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear)
                GetPayBatchTransactions(_MySocketProxy, TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear)
                _ReadyToShowForm = True
                Exit Sub

            ' Twelve codes that need only the district file.
            Case "payslp", "pyrreq", "bnrreq", "pay329sd", "pay329ld", "pycftd",
                "pdr100sd", "pdr100ld", "pe0910", "ded580sd", "ded580ld", "crd005"
    
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.DISTRICT", " ")
    
            ' Prepares the data tables before fetching the system ID, then returns without a
            ' per-system loop or master files.
            Case "prd100"
                'Year
                SetupDataTables()
                GetSystemID(_MySocketProxy)

                _ReadyToShowForm = True
                Exit Sub

            ' SetupDataTables runs first so that the tables GetSystemID and GetPrograms work with
            ' exist before they are used.
            Case "prd110"
                'Year
                SetupDataTables()

                GetSystemID(_MySocketProxy)

                ' booCloseForm is checked right after GetSystemID, so a flag set by then stops the
                ' branch before any per-system fetch is attempted.
                If booCloseForm Then
                    _ReadyToShowForm = True
                    Exit Sub
                End If

                ' GetPrograms is called once per row of dtID. With no rows nothing is fetched, and
                ' the distinct step below works on whatever _dtMFProgram already holds.
                For Each drSystem As DataRow In dtID.Rows
                    GetPrograms(_MySocketProxy, drSystem)
                Next

                ' If the sort or the copy throws, the exception is swallowed. _dtMFProgram then
                ' keeps its earlier contents, because the assignment happens only after ToTable
                ' returns.
                Try
                    Dim dvCurr As New DataView(_dtMFProgram)
                    ' The trailing asc applies to the last key only; the other keys default to
                    ' ascending, so every key sorts ascending.
                    dvCurr.Sort = "Program, Description, JCW Name, Auto Set, Record Changed, AuditID, AuditTime, AuditDate asc"
                    ' ToTable with True keeps only distinct rows across the eight listed columns
                    ' and drops any other column. For example, if two system rows each produced
                    ' pay500 with identical values in all eight columns, only one pay500 row
                    ' remains, in sorted position.
                    _dtMFProgram = dvCurr.ToTable(True, "Program", "Description", "JCW Name", "Auto Set", "Record Changed", "AuditID", "AuditTime", "AuditDate")
                    ' Marks every row of the new table unchanged, so the copy starts with no
                    ' pending added-row states.
                    _dtMFProgram.AcceptChanges()
                Catch ex As Exception

                End Try

                ' Reached whether or not the distinct step succeeded.
                _ReadyToShowForm = True
                Exit Sub

            ' Same steps as prd110, plus a rule fetch for each system and a display list of rule
            ' set names.
            Case "prd120"
                'Year
                SetupDataTables()

                ' As in prd110, the flag is tested only after this call and before any per-system
                ' fetch.
                GetSystemID(_MySocketProxy)

                If booCloseForm Then
                    _ReadyToShowForm = True
                    Exit Sub
                End If

                For Each drSystem As DataRow In dtID.Rows
                    ' Programs and rules are fetched together for each system row before moving to
                    ' the next row.
                    GetPrograms(_MySocketProxy, drSystem)
                    GetRules(_MySocketProxy, drSystem)
                Next

                Try
                    Dim dvCurr As New DataView(_dtMFProgram)
                    dvCurr.Sort = "Program, Description, JCW Name, Auto Set, Record Changed, AuditID, AuditTime, AuditDate asc"
                    ' Same distinct copy as in prd110: duplicate program rows gathered from
                    ' several systems collapse into one.
                    _dtMFProgram = dvCurr.ToTable(True, "Program", "Description", "JCW Name", "Auto Set", "Record Changed", "AuditID", "AuditTime", "AuditDate")
                    _dtMFProgram.AcceptChanges()
                Catch ex As Exception

                End Try

                ' Kept in its own Try, so a failure building the rule set list does not undo the
                ' program list built just above.
                Try
                    ' _dtMFRuleSet itself is left unchanged; the view only supplies the sorted
                    ' source for the display copy.
                    Dim dvCurr As New DataView(_dtMFRuleSet)
                    dvCurr.Sort = "Rule Set asc"
                    ' Keeps one row per distinct Rule Set value in ascending order. Three rules
                    ' sharing one rule set therefore appear once in _dtMFRuleSetDisplay.
                    _dtMFRuleSetDisplay = dvCurr.ToTable(True, "Rule Set")
                    _dtMFRuleSetDisplay.AcceptChanges()
                Catch ex As Exception

                End Try

                ' Reached even if either Try block swallowed an exception.
                _ReadyToShowForm = True
                Exit Sub

            ' Repeats the prd120 loading steps but does not exit. It also queues the district file
            ' and falls through to GetRequestedMF, and _ReadyToShowForm is not set in this branch.
            Case "prd010"
                'Year
                SetupDataTables()

                GetSystemID(_MySocketProxy)

                If booCloseForm Then
                    _ReadyToShowForm = True
                    Exit Sub
                End If

                For Each drSystem As DataRow In dtID.Rows
                    GetPrograms(_MySocketProxy, drSystem)
                    GetRules(_MySocketProxy, drSystem)
                Next

                Try
                    Dim dvCurr As New DataView(_dtMFProgram)
                    dvCurr.Sort = "Program, Description, JCW Name, Auto Set, Record Changed, AuditID, AuditTime, AuditDate asc"
                    _dtMFProgram = dvCurr.ToTable(True, "Program", "Description", "JCW Name", "Auto Set", "Record Changed", "AuditID", "AuditTime", "AuditDate")
                    _dtMFProgram.AcceptChanges()
                Catch ex As Exception

                End Try

                Try
                    Dim dvCurr As New DataView(_dtMFRuleSet)
                    dvCurr.Sort = "Rule Set asc"
                    _dtMFRuleSetDisplay = dvCurr.ToTable(True, "Rule Set")
                    _dtMFRuleSetDisplay.AcceptChanges()
                Catch ex As Exception

                End Try

                ' Queued only after the per-system loop and both distinct steps have finished.
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.DISTRICT", " ")

            ' Loads batch definitions for UserYear first. The four master files are queued only
            ' when booCloseForm is still clear afterwards.
            Case "pyb000"

                SetupDataTables()
                GetPayBatchDefs(_MySocketProxy, TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear)

                ' An early return here also skips GetRequestedMF, which is harmless because
                ' nothing has been queued yet.
                If booCloseForm Then
                    _ReadyToShowForm = True
                    Exit Sub
                End If

                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("GLDSYS.M_FIELD_MASTER", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("GLDSYS.DISTRICT", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_PAY_TYPE", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_STA_DED_PROFLE", " ")

            ' The payshc set of five files plus the comment-type file.
            Case "paysub"

                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.DISTRICT", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_CONTROL_GROUP", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_PAY_CODE", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_RET_SYSTEM", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_PAY_TYPE", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_COMMENT_TYPE", " ")

            ' Both codes request only the bargaining-unit file.
            Case "ppr901", "psn030"

                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_BARG_UNIT", " ")
                'Year

            Case "percecn"
                'Year
                GetPayScheduleRecords(_MySocketProxy)

                ' Set before returning; no master files are queued for percecn.
                _ReadyToShowForm = True

                Exit Sub
            ' District file only, like the large district-only group above.
            Case "pat100", "aca200"

                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.DISTRICT", " ")

            ' Report-code file only, for three codes.
            Case "pat500", "pat510", "ded700cn"

                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_REPORT_CODE", " ")

            ' Control-group, pay-code and retirement-system files without the district file.
            Case "bensub"

                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_CONTROL_GROUP", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_PAY_CODE", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_RET_SYSTEM", " ")
    
            ' District and pay-code files; the next two branches request the same pair for other
            ' codes.
            Case "pay830sd", "pay830ld", "pay832ld", "pay832sd"
    
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.DISTRICT", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_PAY_CODE", " ")
    
            ' Same pair of files as the branch above.
            Case "pay800sd", "pay800ld", "crd132xd"
    
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.DISTRICT", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_PAY_CODE", " ")
    
            ' Same pair of files again, for the pay802 codes.
            Case "pay802sd", "pay802ld"
    
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.DISTRICT", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_PAY_CODE", " ")
    
            ' Only the PERPAY district file is named here, in both calls.
            Case "pay835ld", "pay835sd", "pay836ld", "pay836sd"
    
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.DISTRICT", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.DISTRICT", " ")
    
            ' Six PERPAY files, including leave-group, which outside this branch is mostly
            ' requested by ABT codes.
            Case "pay833sd", "pay833ld"
    
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.DISTRICT", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_BARG_UNIT", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_ABT_LV_GROUP", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_PAY_CODE", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_CONTROL_GROUP", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_PAY_TYPE", " ")
    
            ' Queues the pay-type file and also fetches pay schedule records. Unlike pyb010 it
            ' falls through, so the queued file is retrieved.
            Case "pta200"
    
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_PAY_TYPE", " ")
                GetPayScheduleRecords(_MySocketProxy)
    
            ' Four deduction codes share district, bargaining-unit, pay-code and
            ' voluntary-deduction files.
            Case "ded620sd", "ded620ld", "ded622sd", "ded622ld"
    
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.DISTRICT", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_BARG_UNIT", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_PAY_CODE", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.VOL_DEDS", " ")
    
            ' Prepares tables, then runs the three report fetches before queuing the
            ' voluntary-deductions file.
            Case "pycsub"
    
                SetupDataTables()
                ' The colons separate three statements that run left to right: report cycles, then
                ' reports, then reports available.
                GetReportCycles(_MySocketProxy) : GetReports(_MySocketProxy) : GetReportsAvailable(_MySocketProxy)
                '-o sort file
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.VOL_DEDS", " ")
    
            ' Contract-type file only.
            Case "pcn300", "pcn300eg"
    
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_CONTRACT_TYPE", " ")
    
            ' Contract-type, control-group and pay-code files.
            Case "pcn510", "pcn610", "pcn900"
    
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_CONTRACT_TYPE", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_CONTROL_GROUP", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_PAY_CODE", " ")
    
            ' The eg variants request the same files as their plain counterparts above, minus the
            ' pay-code file.
            Case "pcn510eg", "pcn610eg", "pcn900eg"
    
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_CONTRACT_TYPE", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_CONTROL_GROUP", " ")
    
            ' The only named branch that queues the PAF codes file; Case Else also queues it.
            Case "paf100"
                'Year
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_PAF_CODES", " ")
    
            ' Three PAF codes needing only the bargaining-unit file.
            Case "paf300", "paf305", "paf302"
    
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_BARG_UNIT", " ")
    
            ' Only the two GLDSYS files.
            Case "pyrept"
    
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("GLDSYS.M_FIELD_MASTER", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("GLDSYS.DISTRICT", " ")
    
            ' Four PERPAY files headed by the district file.
            Case "pay021"
    
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.DISTRICT", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_BARG_UNIT", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_REPORT_CODE", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_CONTROL_GROUP", " ")
    
            ' District and absence-reason files.
            Case "cvrp20"
    
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.DISTRICT", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_ABS_REASON", " ")
    
            ' Both GLDSYS files plus the PERPAY district file.
            Case "pay328sd", "pay328ld"
    
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("GLDSYS.M_FIELD_MASTER", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("GLDSYS.DISTRICT", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.DISTRICT", " ")
    
            ' District and pay-code files for four codes.
            Case "de6presd", "de6preld", "de9presd", "de9preld"
    
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.DISTRICT", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_PAY_CODE", " ")
    
            ' The widest named branch: ten files across PERPAY and GLDSYS. prt200 and aca100 below
            ' request the first eight of them in the same order.
            Case "prt300"

                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.DISTRICT", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_BARG_UNIT", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_EMP_TYPE", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_PAY_CODE", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_PAY_TYPE", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_STA_DED_PROFLE", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("GLDSYS.M_FIELD_MASTER", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("GLDSYS.DISTRICT", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_CONTROL_GROUP", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_RET_SYSTEM", " ")

            ' The first eight files of prt300, without control group and retirement system.
            Case "prt200", "aca100"

                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.DISTRICT", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_BARG_UNIT", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_EMP_TYPE", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_PAY_CODE", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_PAY_TYPE", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_STA_DED_PROFLE", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("GLDSYS.M_FIELD_MASTER", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("GLDSYS.DISTRICT", " ")

            ' Prepares tables, fetches field names and the format list directly, then queues the
            ' district file so it still arrives through GetRequestedMF.
            Case "jh0010"

                ' Must run before the list fetches below, which work with the tables it prepares.
                SetupDataTables()
                'Programs
                GetFieldNameList(_MySocketProxy) 'Program

                'Year
                'Source ID
                'Output ID - formats
                GetFormatList(_MySocketProxy, TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(3, CChar("0"c)))

                ' Queued after both direct fetches, so it is retrieved only at the end of the
                ' method.
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.DISTRICT", " ")

            ' Fetches pay names, report cycles and save IDs in that order. It sets
            ' _ReadyToShowForm but has no Exit Sub, so GetRequestedMF still runs with nothing
            ' queued by this branch.
            Case "pyc010"
                'Year
                SetupDataTables()

                GetPayNameList(_MySocketProxy)

                GetReportCycles(_MySocketProxy)

                GetSaveID(_MySocketProxy)

                _ReadyToShowForm = True

            ' Voluntary-deductions file only.
            Case "pay698"

                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.VOL_DEDS", " ")

            ' Like pyc010, marks the form ready without returning, so control reaches
            ' GetRequestedMF.
            Case "jh0200"
                'Year
                SetupDataTables()
                ' PadLeft widens UserDiNo to at least three characters with leading zeros: "7"
                ' becomes "007" and "12" becomes "012", while a value of three or more characters
                ' passes unchanged.
                GetFormatList(_MySocketProxy, TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(3, CChar("0"c)))

                _ReadyToShowForm = True

            ' Fetches formats directly, then queues control-group and bargaining-unit files, and
            ' falls through.
            Case "jh0100"

                SetupDataTables()
                GetFormatList(_MySocketProxy, TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(3, CChar("0"c)))
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_CONTROL_GROUP", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_BARG_UNIT", " ")

            ' Fetches job code records for the unpadded UserDiNo and returns without master files.
            Case "hrcmmap"

                GetJobCodeRecords(_MySocketProxy, TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo, "")

                _ReadyToShowForm = True
                Exit Sub

            ' Control-group file only.
            Case "jh0900"
                'Year
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_CONTROL_GROUP", " ")

            ' District file only, for four codes.
            Case "payheamr", "payheasc", "paygccsc", "paygcc"
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.DISTRICT", " ")

            ' Prepares tables, then queues subject and credential files; pat040 adds direct
            ' fetches to this same set.
            Case "pat030"
                'Year
                SetupDataTables()
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_SUBJECT", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_CREDENTIAL", " ")

            ' Queues the same two files as pat030 and also fetches other assignments, positions
            ' and job codes directly.
            Case "pat040"
                'Year
                SetupDataTables()
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_SUBJECT", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_CREDENTIAL", " ")

                ' Other assignments and positions receive the zero-padded value ("5" becomes
                ' "005"), while GetJobCodeRecords below receives UserDiNo unpadded.
                GetOtherAssignments(_MySocketProxy, TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(3, CChar("0"c)))
                GetPositions(_MySocketProxy, TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(3, CChar("0"c)))

                GetJobCodeRecords(_MySocketProxy, TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo, "")

            ' The only branch whose second ADDMF argument is not a single space.
            Case "hourrate"

                'District-HHX, Location
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.DISTRICT", "")
                ' Passes "Name" as the second argument, where the district call above passes an
                ' empty string.
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.LOCATION", "Name")

            ' Fetches job categories before job codes, both for the unpadded UserDiNo, and returns
            ' without master files.
            Case "sen200"
                'Year
                SetupDataTables()

                GetJobCategoryRecords(_MySocketProxy, TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo, "")
                GetJobCodeRecords(_MySocketProxy, TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo, "")

                _ReadyToShowForm = True
                Exit Sub

            ' Prepares tables, fetches other assignments for the padded UserDiNo and returns.
            Case "pat010"

                SetupDataTables()
                GetOtherAssignments(_MySocketProxy, TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(3, CChar("0"c)))

                _ReadyToShowForm = True
                Exit Sub

            ' Both codes need only the pay schedule records, so the branch returns before
            ' GetRequestedMF.
            Case "pl0600", "pyb400"
                GetPayScheduleRecords(_MySocketProxy)
                _ReadyToShowForm = True
                Exit Sub
            ' Requests the same district, termination-code and employee-type files as ppterm.
            Case "crdisp"

                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.DISTRICT", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_TERM_CODE", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_EMP_TYPE", " ")

            ' Bargaining-unit file only.
            Case "abti10"
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_BARG_UNIT", " ")

                '-o sort file
            Case "abti20"
                ' Program

                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_ABT_LV_GROUP", " ") 'New
                ' Leave-group and absence-reason files, the same pair as abt500.
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_ABS_REASON", " ") 'New
            ' Leave-group and bargaining-unit files.
            Case "per770"
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_ABT_LV_GROUP", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_BARG_UNIT", " ")

            ' Reached by any code not listed above, and by an empty name when no program was
            ' supplied. It queues master files from the ABT, PERPAY, GLDSYS and BENMGT groups so
            ' an unlisted program has them available.
            Case Else
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_ABS_REASON", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_ABT_ROLL_CODE", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_ABT_AC_SCHED", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_ABT_LV_GROUP", " ")

                ' The PERPAY pay and control files used by the pay branches above.
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.DISTRICT", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_CONTROL_GROUP", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_CONTRACT_TYPE", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_PAY_CODE", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_RET_SYSTEM", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_COMMENT_TYPE", " ")

                ' Pay type, voluntary deductions and bargaining unit, continuing the PERPAY set.
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_PAY_TYPE", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.VOL_DEDS", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_BARG_UNIT", " ")

                ' The four GLDSYS files that bmi020 also requests.
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("GLDSYS.DISTRICT", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("GLDSYS.CSSF_OPTION", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("GLDSYS.M_FIELD_MASTER", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("GLDSYS.PROGRAM_OPTION", " ")

                ' PAF codes is requested here and otherwise only by paf100.
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_CONTRACT_TYPE", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_PAF_CODES", " ")

                ' Employee-type and report-code files.
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("GLDSYS.DISTRICT", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_EMP_TYPE", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_REPORT_CODE", " ")

                'budget

                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("BENMGT.M_PACKAGE_CODE", " ")
                ' The BENMGT status, plan, level and dependent files complete the benefit group,
                ' following the package-code request.
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("BENMGT.M_BEN_STATUS", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("BENMGT.M_PLAN_CODE", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("BENMGT.M_LEVEL_CODE", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("BENMGT.M_DEPENDENT_CODE", " ")

                ' The remaining PERPAY files, including subject, credential and termination code,
                ' round out the broad request.
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_STA_DED_PROFLE", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_PC_BONUS_CODE", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_SUBJECT", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_CREDENTIAL", " ")
                TELTANORSystem.TELTANORNetBase.QSSXDSProxy.ADDMF("PERPAY.M_TERM_CODE", " ")

        End Select

        'get XDS response
        TELTANORSystem.TELTANORNetBase.QSSXDSProxy.GetRequestedMF()

    End Sub

End Module
