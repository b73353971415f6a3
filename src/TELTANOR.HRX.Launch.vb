' Launches the Windows Forms application and picks the one form it will run. Main first hooks the
' global exception handlers and builds CmdLineDictionary, either from the arguments or from
' defaults. It then registers the main form and callbacks with the framework, sets up
' communications and the socket proxies, requests settings and user security, and loads lookup
' data. Twice it spins on DoEvents until a shared flag (booInitializing, then _ReadyToShowForm) is
' changed by code outside Main. Finally a program name, taken from a prompt or from the input-file
' argument, selects which form Application.Run shows. Shared module fields such as programToSim,
' booSimulateProgram, booCloseForm and RunProgram carry state between these steps.
Imports TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures
Imports TELTANORSystem.ConstantsAndStructures.Constants
Imports System.IO
Imports TELTANORSystem.TELTANORNetBase
Imports System.Net.Dns
Imports TELTANORSystem.Shared


Partial Module EntryPoint

    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment on the UI thread for COM-based features such
    ''' as common dialogs and the clipboard.
    ''' </summary>
    <STAThread()>
    Public Sub Main(ByVal cmdArgs() As String)

        ' Both handlers are hooked before any other work so startup failures also reach the
        ' exception manager. UnhandledException covers exceptions on any thread, and
        ' ThreadException covers those raised inside the Windows Forms message loop.
        AddHandler System.AppDomain.CurrentDomain.UnhandledException, AddressOf TELTANORSystem.TELTANORNetBase.TELTANORExceptionManager.TELTANORUnhandledApplicationExceptionHandler
        AddHandler System.Windows.Forms.Application.ThreadException, AddressOf TELTANORSystem.TELTANORNetBase.TELTANORExceptionManager.TELTANORThreadExceptionHandler

        ' Under a debugger the prompt offers "paysub" as its default. Cancel returns an empty
        ' string, which leaves booSimulateProgram False so the regular main form runs later.
        ' Select Case compares programToSim exactly as typed, without trimming or lowercasing.
        If System.Diagnostics.Debugger.IsAttached Then
            programToSim = InputBox("What report would you like?" & vbCrLf & "(Cancel out to show the regular tree)", "Choose Report/Process", "paysub")
            booSimulateProgram = programToSim.Trim <> ""
        End If

        ' The progress value rises through 10, 20, 40, 50, 60 and 70 as the startup steps proceed.
        ShowProgress(ApplicationFriendlyName, "Initializing...", 10)
        UpdateProgressIcon(TELTANORGlobal.GetTELTANORIcon("icoQSSJOBMENU24"))

        ' All arguments are joined with spaces and parsed as one string. Only a successful parse
        ' replaces CmdLineDictionary; otherwise it keeps its prior contents. With no arguments,
        ' PORT and SID come from string resources and input-file is added as an empty value.
        If cmdArgs.Length > 0 Then
            If TELTANORCommandLineParser.ParseCmdLineString(Join(cmdArgs, " ")) = True Then
                CmdLineDictionary = TELTANORCommandLineParser.GetCmdLineKeyPairs
            End If
        Else
            CmdLineDictionary.Add("PORT", GetTELTANORStringRes("PORT"))
            CmdLineDictionary.Add("SID", GetTELTANORStringRes("SID"))
            CmdLineDictionary.Add("input-file", "")
        End If
        ''set up form for Teltanor Class
        TELTANORClass.RegisterMainForm(_frmMain)
        ''register class for error handling
        TELTANORGlobal.RegisterTerminator(_frmMain)

        ''register class for socket
        TELTANORGlobal.RegisterSocketCallBack(_HRSCB)

        ''register class for xdssocket
        TELTANORGlobal.RegisterXDSCallBack(_XDSCB)

        ''register class for Server Status
        TELTANORGlobal.RegisterClientServerStatusCallBack(_SSCB)

        ' The caption is set here, after the first ShowProgress call has already used the earlier
        ' value, so only the later progress calls show this text.
        ApplicationFriendlyName = "HRXLaunch - HRX Launch "
        ''set up startup framework
        TELTANORStartup.TELTANORStartUp(False)
        TELTANORStartup.SetupQCC()
        ' The status line is added only when at least one form is open.
        If System.Windows.Forms.Application.OpenForms.Count > 0 Then
            TELTANORGlobal.AddStatus(1, "Setup communication to TELTANORControlCenter")
        End If

        ''start socket
        With _TaskInformation
            ' The same task record is passed to SetupComms and then assigned to both socket
            ' proxies, so every request they send carries this app, module and task.
            .Task_App = "HRE"
            .Task_Module = "HRXSUB"
            .Task_Task = "GENERAL"
        End With
        _QStartup.SetupComms(_TaskInformation, "QPERSONNEL", "HRXLaunch")
        _MySocketProxy = TELTANORStartup.ClientSocket

        _MySocketProxy.TaskInfo = _TaskInformation
        Call System.Windows.Forms.Application.DoEvents()


        ShowProgress(ApplicationFriendlyName, "Requesting settings to XDS..", 20)

        'Load the settings from XDS and wait for them
        booInitializing = True
        ' booInitializing is set just before the settings request. The progress messages at 40 and
        ' 50 are shown without waiting for anything; the real wait is the loop below.
        TELTANORStartup.GetSettings(UserName, "QPERSONNEL", "HRXLaunch", "GENERAL")
        Call System.Windows.Forms.Application.DoEvents()

        ShowProgress(ApplicationFriendlyName, "Waiting for settings..", 40)
        Call System.Windows.Forms.Application.DoEvents()

        ShowProgress(ApplicationFriendlyName, "Received Settings..", 50)

        ShowProgress(ApplicationFriendlyName, "Requesting UserSec from XDS..", 60)

        ''Load the User Information
        While booInitializing = True

            ' The loop has no timeout or sleep. It keeps pumping window messages until code
            ' elsewhere sets booInitializing to False, and startup stays here until then.
            Call System.Windows.Forms.Application.DoEvents()
        End While



        ' Outside the debugger, only the three listed user names, when connected to one of the
        ' listed servers, get the prompt. A non-empty answer takes priority over an input-file
        ' argument, because booSimulateProgram is checked first below.
        If Not System.Diagnostics.Debugger.IsAttached Then
            If (UserName.Trim = "DEV01" OrElse UserName.Trim = "DEV02" OrElse UserName.Trim = "DEVTEST1") Then
                If _MySocketProxy.Server = "hp3k" _
                OrElse _MySocketProxy.Server = "hp3k.example" Then

                    programToSim = InputBox("What report would you like?" & vbCrLf & "(Cancel out to run the selected program)")
                    booSimulateProgram = programToSim.Trim <> ""

                ElseIf _MySocketProxy.Server = "webs.example" Then

                    programToSim = InputBox("What report would you like?" & vbCrLf & "(Cancel out to run the selected program)")
                    booSimulateProgram = programToSim.Trim <> ""
                ElseIf _MySocketProxy.Server = "linux01" Then

                    programToSim = InputBox("What report would you like?" & vbCrLf & "(Cancel out to run the selected program)")
                    booSimulateProgram = programToSim.Trim <> ""

                End If
            End If
        End If

        ' User security is requested only after the settings wait has ended.
        GetUserSecurity()
        Call System.Windows.Forms.Application.DoEvents()

        ShowProgress(ApplicationFriendlyName, "Received User Security. Setting up main form..", 70)

        ' Both proxies are read from TELTANORStartup.ClientSocket and are given the same task
        ' record.
        _HRSocketProxy = TELTANORStartup.ClientSocket

        _HRSocketProxy.TaskInfo = _TaskInformation

        ''setup lookup table structures on the server
        InitialServerCall(_MySocketProxy)
        ' Both initial server calls go through _MySocketProxy, before master files are requested.
        InitialServerCall2(_MySocketProxy)

        ' rectype is a shared field set before the master-file call. Its four-character value
        ' includes a trailing space.
        rectype = "LOC "
        LoadMasterFilesServerCall(_MySocketProxy)

        LoadMasterFiles()


        ' This is a second unbounded wait: it ends only when code elsewhere sets _ReadyToShowForm
        ' to True.
        While _ReadyToShowForm = False
            Call System.Windows.Forms.Application.DoEvents()

        End While



        ' The progress window is closed here and again in each case below. Those later calls are
        ' wrapped in Try, so a failure there only shows a message.
        TELTANORGlobal.CloseProgress()

        _frmMain.DisplayStatus(" ")

        ' The simulated program takes precedence over the argument. The input-file branch requires
        ' the text "input-file" in the raw command line as well as the dictionary key, so the
        ' empty default added when there are no arguments never selects it. The argument value is
        ' lowercased, so "PAT010" becomes "pat010" and runs frmPAT010.
        Dim strRunProgram As String = ""
        If booSimulateProgram Then
            strRunProgram = programToSim
            RunProgram = strRunProgram
        ElseIf Command.Contains("input-file") AndAlso CmdLineDictionary.ContainsKey("input-file") Then
            strRunProgram = CmdLineDictionary("input-file").ToLower
            RunProgram = strRunProgram

        End If
        ' Application.Run blocks until the chosen form closes, and Main returns afterwards. An
        ' exception from any form is caught and shown as a message box, and the process then ends.
        Select Case strRunProgram
            Case "pat010"
                Try
                    TELTANORGlobal.CloseProgress()
                Catch ex As Exception
                    MsgBox("problem closing progress")
                End Try
                Try
                    ' Each named case runs exactly one form in the same pattern: close progress,
                    ' then start the message loop on that form.
                    System.Windows.Forms.Application.Run(frmPAT010)
                Catch ex As Exception
                    MsgBox("problem doing application.run frmpat010")
                End Try
            Case "pat030"
                Try
                    TELTANORGlobal.CloseProgress()
                Catch ex As Exception
                    MsgBox("problem closing progress")
                End Try

                Try
                    System.Windows.Forms.Application.Run(frmPAT030)
                Catch ex As Exception
                    MsgBox("problem doing application.run frmpyc030")
                End Try
            Case "pat040"
                Try
                    TELTANORGlobal.CloseProgress()
                Catch ex As Exception
                    MsgBox("problem closing progress")
                End Try

                Try
                    System.Windows.Forms.Application.Run(frmPAT040)
                Catch ex As Exception
                    MsgBox("problem doing application.run frmpat040")
                End Try
            Case "hourrate"
                Try
                    TELTANORGlobal.CloseProgress()
                Catch ex As Exception
                    MsgBox("problem closing progress")
                End Try

                Try
                    System.Windows.Forms.Application.Run(frmHOURRATE)
                Catch ex As Exception
                    MsgBox("problem doing application.run frmHOURRATE")
                End Try

            Case "pyc010"
                Try
                    TELTANORGlobal.CloseProgress()
                Catch ex As Exception
                    MsgBox("problem closing progress")
                End Try

                Try
                    System.Windows.Forms.Application.Run(frmPYC010)
                Catch ex As Exception
                    MsgBox("problem doing application.run frmpyc010")
                End Try
            Case "prd010"
                Try
                    TELTANORGlobal.CloseProgress()
                Catch ex As Exception
                    MsgBox("problem closing progress")
                End Try
                ' Only prd010, pyb000, pyb010 and the report names check booCloseForm. When it is
                ' True, no form runs and Main simply returns.
                If booCloseForm = True Then
                    Exit Select
                End If
                Try
                    System.Windows.Forms.Application.Run(frmPDR010)
                Catch ex As Exception
                    MsgBox("problem doing application.run frmprd010")
                End Try

            Case "pyb000"
                Try
                    TELTANORGlobal.CloseProgress()
                Catch ex As Exception
                    MsgBox("problem closing progress")
                End Try
                If booCloseForm = True Then
                    Exit Select
                End If
                Try
                    System.Windows.Forms.Application.Run(frmPYB000)
                Catch ex As Exception
                    MsgBox("problem doing application.run frmpyb000")
                End Try
            Case "pyb010"
                Try
                    TELTANORGlobal.CloseProgress()
                Catch ex As Exception
                    MsgBox("problem closing progress")
                End Try
                If booCloseForm = True Then
                    Exit Select
                End If

                Try
                    System.Windows.Forms.Application.Run(frmPYB010)
                Catch ex As Exception
                    MsgBox("problem doing application.run frmpyb010")
                End Try

            Case "jh0010"
                Try
                    TELTANORGlobal.CloseProgress()
                Catch ex As Exception
                    MsgBox("problem closing progress")
                End Try

                Try
                    System.Windows.Forms.Application.Run(frmJH0010)
                Catch ex As Exception
                    MsgBox("problem doing application.run frmjh0010")
                End Try

            Case "hrcmmap"
                Try
                    TELTANORGlobal.CloseProgress()
                Catch ex As Exception
                    MsgBox("problem closing progress")
                End Try

                Try
                    System.Windows.Forms.Application.Run(frmCMM)
                Catch ex As Exception
                    MsgBox("problem doing application.run frmcmm")
                End Try
            Case "crdisp"
                Try
                    TELTANORGlobal.CloseProgress()
                Catch ex As Exception
                    MsgBox("problem closing progress")
                End Try

                Try
                    System.Windows.Forms.Application.Run(frmCRISP)
                Catch ex As Exception
                    MsgBox("problem doing application.run frmcrdisp")
                End Try

            ' Every name in this list shares frmReport, which LoadSelection configures from the
            ' program name before the form is shown.
            Case "abt400", "abt920", "abt910", "paysub", "pay500", "pay830ld", "pay830sd", _
             "pay833ld", "pay833sd", "payshc", "pyrreq", "bnrreq", "payslp", "bm0200", _
             "bm0210", "bm0220", "bm0230", "bm0240", "bm0250", "bm0260", "bm0270", _
             "bmi010", "bmi020", "bmi100", "bm0800", "bm0810", "bm0820", "bm0830", _
             "bm0850", "bm0400", "bm0410", "bm0900", "bm0920", "dedcsbld", "dedcsbsd", _
             "dedcsdld", "dedcsdsd", "ded620sd", "ded620ld", "pcn300", "pcn310", "pcn510", _
             "pcn610", "pcn900", "pcn300eg", "pcn310eg", "pcn510eg", "pcn610eg", "pcn900eg", _
             "pay835ld", "pay835sd", "pay836ld", "pay836sd", "vld010", "vld011", "vld015", _
             "pay800sd", "pay021", "cvrp20", "pay800ld", "crdcai", "bensub", "paf100", _
             "paf300", "paf305", "paf302", "pyrept", "pay328sd", "pay328ld", "pay329sd", _
             "pay329ld", "de6presd", "de6preld", "crd132xd", "prt200", "prt300", "pycftd", _
             "pay580", "abt600", "abt650", "abt500", "abt660", "abt930", "abt990", _
             "jh0100", "jh0200", "jh0900", "payheamr", "payheasc", "pay832ld", "pay832sd", _
             "pay910", "de9presd", "de9preld", "ded700cn", "pycsub", "pat100", "pat200", _
             "pat300", "pat400", "pat500", "pat510", "pat520", "pl0600", "pdr100sd", _
             "pdr100ld", "prd100", "prd110", "prd120", "pe0910", "ceamas", "payuil", _
             "pps810", "ppterm", "sen100", "peclml", "payccd", "ded580sd", "ded580ld", _
             "apy330", "apy331", "pay652cy", "pl0620", "abti10", "abti20", "aca100", _
             "aca200", "sen200", "per770", "smf100", "smf200", "smf300", "smload", _
             "crd005", "pay9sb", "pyb005", "pay802sd", "pay802ld", "pyb400", "pyb100", _
             "pyb110", "pyb200", "pta200", "pta210", "pta400", "pta910", "xpi200", _
             "ben310", "xpi410", "percecn", "ppr901", "pay698", "py1011", "paf500", _
             "paf510", "psn030", "ded622sd", "ded622ld", "sbfdtr", "sbfupl", "paygccsc", _
             "bmgafi", "paygcc", "smfbmr", "xpir10", "abt998", "pyxretym"

                ' Here booCloseForm is checked before LoadSelection runs, so a closing request
                ' also skips setting up the report.
                If booCloseForm = True Then
                    Exit Select
                End If
                ' LoadSelection runs before the progress window is closed. If it fails, a message
                ' is shown and frmReport is not run.
                Try
                    frmReport.LoadSelection(strRunProgram)
                Catch ex As Exception
                    MsgBox("problem setting up frmreport")
                    Exit Select
                End Try
                Try
                    TELTANORGlobal.CloseProgress()
                Catch ex As Exception
                    MsgBox("problem closing progress")
                End Try
                Try
                    System.Windows.Forms.Application.Run(frmReport)
                Catch ex As Exception
                    MsgBox("problem doing application.run frmreport")
                End Try

            Case Else
                ' Any other value, including an empty one when neither a simulated program nor an
                ' input-file was given, runs the main form with the name in its caption. It is not
                ' wrapped in Try, so its exceptions reach the handlers hooked at the start of
                ' Main.
                _frmMain.UpdateCaption(strRunProgram)
                System.Windows.Forms.Application.Run(_frmMain)

        End Select


    End Sub

End Module
