' Holds the report form's shared menu and toolbar handlers, plus two server checks that return a
' yes/no answer for a file name. The menu actions Clear Screen, Show Active Pay Schedules and List
' Payrolls read selTree, the key of the report currently chosen, and forward the work to that
' report's user control. CheckCTCFile and CheckFile send one request through _MySocketProxy, then
' pump the message loop until their shared receive handler has cleared _IsSearching and
' _IsProcessing and stored a result flag. The caller reads that flag only after both waits end, so
' the handler must store the flag before it clears the processing flag.
Imports NetSQLInterface
Imports NetSQLTypes
Imports TELTANORSystem.ConstantsAndStructures
Imports TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures
Imports TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures.ServerData
Imports TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures.HRServerData
Imports RalviDor.HRSocketCallBack
Imports TELTANORSystem.TELTANORNetBase

Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' VB array bounds are upper bounds, so each of these two arrays holds 2001 strings, at indexes
    ''' 0 through 2000.
    ''' </summary>
    Dim lvGrCode(2000) As String
    Dim gpCode(2000) As String
    Friend retrieveClick As Boolean = False

    Dim lvGpSartFlag As Boolean = False
    Dim lvGpEndFlag As Boolean = False

    Dim flagC As Integer = 0

    Dim checkE As Integer = 0


    Dim bucketPreStart As Boolean = False
    Dim bucketStart As Boolean = False
    Dim flagB As Integer = 0

    Public repFlag400 As Integer = 0
    Public repFlag920 As Boolean = False ' used so you don't hit the search button. 

    ''' <summary>
    ''' SetUpStatusStrips runs after InitializeComponent, so the designer controls already exist
    ''' when the status strip manager is built from Me.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        SetUpStatusStrips()
    End Sub

#Region "General Form Procedures"


    'Clears the fields of the selected report
    Private Sub ClearScreenToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearScreenToolStripMenuItem.Click

        ' Compares selTree with each report key in turn, calls the matching control's clear method
        ' and returns at once, so at most one control is cleared per click. Some controls serve
        ' several keys; for example, "pdr100sd" and "pdr100ld" both clear PDR100. If selTree
        ' matches no key, the handler falls through to the end and leaves every control unchanged.
        If selTree = "abt400" Then
            UcABT4001.ClearField()
            Return
        End If

        If selTree = "abt500" Then
            ABT500.ClearField()
            Return
        End If

        If selTree = "abt600" Then
            ABT600.ClearField()
            Return
        End If

        If selTree = "abt650" Then
            ABT650.ClearField()
            Return
        End If

        If selTree = "abt660" Then
            ABT660.ClearField()
            Return
        End If

        If selTree = "abt930" Then
            ABT930.ClearField()
            Return
        End If

        If selTree = "abt990" Then
            ABT990.ClearField()
            Return
        End If

        If selTree = "abt998" Then
            ABT998.ClearField()
            Return
        End If

        If selTree = "cvrp20" Then
            CVRP20.ClearField()
            Return
        End If

        If selTree = "jh0100" Then
            JH0100.ClearField()
            Return

        End If

        If selTree = "jh0200" Then
            JH0200.ClearField()
            Return

        End If

        If selTree = "jh0900" Then
            JH0900.ClearField()
            Return
        End If

        ' Both keys, "payheamr" and "payheasc", clear the same PAYHEAMR control. Adding a new key
        ' to a shared control means adding it to that control's Or list rather than writing a new
        ' branch.
        If selTree = "payheamr" Or selTree = "payheasc" Then
            PAYHEAMR.ClearField()
            Return
        End If

        If selTree = "paygccsc" Then
            PAYGCCSC.ClearField()
            Return
        End If

        If selTree = "paygcc" Then
            PAYGCC.ClearField()
            Return
        End If


        If selTree = "bmgafi" Then
            BMGAFI.ClearField()
            Return
        End If

        If selTree = "abt920" Then
            ABT920.ClearField()
            Return
        End If

        If selTree = "abt910" Then
            ABT910.ClearField()
            Return
        End If

        If selTree = "paysub" Then
            PAYSUB1.ClearField()
            Return
        End If


        If selTree = "payslp" Then
            PAYSLP.ClearField()
            Return
        End If

        If selTree = "pay500" Then
            PAY500.ClearField()
            Return
        End If


        If selTree = "payshc" Then
            PAYSHC.ClearField()
            Return
        End If

        If selTree = "pyrreq" Then
            PYRREQ.ClearField()
            Return
        End If

        If selTree = "bnrreq" Then
            BNRREQ.ClearField()
            Return
        End If

        If selTree = "dedcsbsd" Or selTree = "dedcsbld" Then
            DEDCSB.ClearField()
            Return
        End If

        If selTree = "ded620ld" Or selTree = "ded620sd" Then
            DED620.ClearField()
            Return
        End If

        If selTree = "ded622ld" Or selTree = "ded622sd" Then
            DED622.ClearField()
            Return
        End If

        If selTree = "ded700cn" Then
            DED700.ClearField()
            Return
        End If

        If selTree = "dedcsdsd" Or selTree = "dedcsdld" Then
            DEDCSD.ClearField()
            Return
        End If

        ' Three keys reach DED580 here: the "ld" and "sd" forms and the plain "ded580" key.
        If selTree = "ded580ld" Or selTree = "ded580sd" Or selTree = "ded580" Then
            DED580.ClearField()
            Return
        End If

        If selTree = "ceamas" Then
            CEAMAS.ClearField()
            Return
        End If

        If selTree = "payccd" Then
            PAYCCD.ClearField()
            Return
        End If

        If selTree = "peclml" Then
            PECLML.ClearField()
            Return
        End If

        If selTree = "payuil" Then
            PAYUIL.ClearField()
            Return
        End If

        If selTree = "pps810" Then
            PPS810.ClearField()
            Return
        End If

        If selTree = "ppterm" Then
            PPTERM.ClearField()
            Return
        End If

        If selTree = "sen100" Then
            SEN100.ClearField()
            Return
        End If
        ' PY1011 and PSN030 are cleared through ClearFields, not ClearField. A new branch must use
        ' the method name that the target control actually exposes.
        If selTree = "py1011" Then
            PY1011.ClearFields()
            Return
        End If

        If selTree = "psn030" Then
            PSN030.ClearFields()
            Return
        End If

        If selTree = "crdcai" Then
            CRDCAI.ClearField()
            Return
        End If
        If selTree = "bm0200" Then
            BM0200.ClearField()
            Return
        End If

        If selTree = "bm0900" Then
            BM0900.ClearField()
            Return
        End If

        If selTree = "bm0920" Then
            BM0920.ClearField()
            Return
        End If

        If selTree = "bm0210" Then
            BM0210.ClearField()
            Return
        End If

        If selTree = "bm0220" Then
            BM0220.ClearField()
            Return
        End If

        If selTree = "bm0230" Then
            BM0230.ClearField()
            Return
        End If
        If selTree = "bm0240" Then
            BM0240.ClearField()
            Return
        End If
        If selTree = "bm0250" Then
            BM0250.ClearField()
            Return
        End If
        If selTree = "bm0260" Then
            BM0260.ClearField()
            Return
        End If
        If selTree = "bm0270" Then
            BM0270.ClearField()
            Return
        End If

        If selTree = "bm0800" Then
            BM0800.ClearField()
            Return
        End If

        If selTree = "bm0810" Then
            BM0810.ClearField()
            Return
        End If

        If selTree = "bm0820" Then
            BM0820.ClearField()
            Return
        End If

        If selTree = "bm0830" Then
            BM0830.ClearField()
            Return
        End If

        If selTree = "bm0850" Then
            BM0850.ClearField()
            Return
        End If

        If selTree = "bmi010" Then
            BMI010.ClearField()
            Return
        End If

        If selTree = "bmi020" Then
            BMI020.ClearField()
            Return
        End If

        If selTree = "bmi100" Then
            BMI100.ClearField()
            Return
        End If

        If selTree = "bensub" Then
            BENSUB.ClearField()
            Return
        End If

        If selTree = "pcn300" Or selTree = "pcn310" Then
            PCN300.ClearField()
            Return
        End If


        If selTree = "pcn510" Then
            PCN510.ClearField()
            Return
        End If

        If selTree = "pcn610" Then
            PCN610.ClearField()
            Return
        End If


        If selTree = "pcn900" Then
            PCN900.ClearField()
            Return
        End If


        If selTree = "pcn300eg" Or selTree = "pcn310eg" Then
            PCN300EG.ClearField()
            Return
        End If


        If selTree = "pcn510eg" Then
            PCN510EG.ClearField()
            Return
        End If

        If selTree = "pcn610eg" Then
            PCN610EG.ClearField()
            Return
        End If


        If selTree = "pcn900eg" Then
            PCN900EG.ClearField()
            Return
        End If


        If selTree = "de6presd" Or selTree = "de6preld" Then
            DE6SUB.ClearField()
            Return

        End If

        If selTree = "de9presd" Or selTree = "de9preld" Then
            DE9PRE.ClearField()
            Return

        End If

        If selTree = "crd132xd" Then
            CRD132XD.ClearField()
            Return
        End If

        If selTree = "pyxretym" Then
            PYXRETYM.ClearField()
            Return
        End If

        If selTree = "pycftd" Then
            PYCFTD.ClearField()
            Return
        End If

        If selTree = "pdr100sd" Or selTree = "pdr100ld" Then
            PDR100.ClearField()
            Return
        End If

        If selTree = "pay580" Then
            PAY580.Clearfield()
            Return
        End If

        If selTree = "pyc010" Then
            PYC010.ClearField()
            Return
        End If

        If selTree = "pycsub" Then
            PYCSUB.ClearField()
            Return
        End If

        If selTree = "prt200" Or selTree = "prt300" Then
            PRTSUB.ClearField()
            Return
        End If

        If selTree = "paf305" Then
            PAF305.ClearField()
            Return
        End If

        If selTree = "pay021" Then
            PAY021.ClearField()
            Return
        End If

        If selTree = "pay832ld" Or selTree = "pay832sd" Then
            PAY832.ClearField()
            Return
        End If

        If selTree = "pay833ld" Or selTree = "pay833sd" Then
            PAY833.ClearField()
            Return
        End If

        If selTree = "pay835ld" Or selTree = "pay835sd" Then
            PAY835.ClearField()
            Return
        End If

        If selTree = "pay836ld" Or selTree = "pay836sd" Then
            PAY836.ClearField()
            Return
        End If

        If selTree = "paf300" Or selTree = "paf302" Then
            PAF300.ClearField()
            Return
        End If

        If selTree = "pay910" Then
            PAY910.ClearField()
            Return
        End If

        If selTree = "pay329ld" Or selTree = "pay329sd" Then
            PAY329.ClearField()
            Return
        End If

        If selTree = "pay328ld" Or selTree = "pay328sd" Then
            PAY328.ClearField()
            Return
        End If

        If selTree = "pay800ld" Or selTree = "pay800sd" Then
            PAY800.ClearField()
            Return
        End If

        If selTree = "pay830ld" Or selTree = "pay830sd" Then
            PAY830.ClearField()
            Return
        End If

        If selTree = "paf100" Then
            PAF100.ClearField()
            Return
        End If


        If selTree = "pat100" Then
            PAT100.ClearField()
            Return
        End If


        If selTree = "pat200" Then
            PAT200.ClearField()
            Return
        End If


        If selTree = "pat300" Then
            PAT300.ClearField()
            Return
        End If


        If selTree = "pat400" Then
            PAT400.ClearField()
            Return
        End If

        If selTree = "pat500" Then
            PAT500.ClearField()
            Return
        End If


        If selTree = "pat510" Then
            PAT510.ClearField()
            Return
        End If

        If selTree = "pat520" Then
            PAT520.ClearField()
            Return
        End If

        If selTree = "pl0600" Then
            PL0600.ClearField()
            Return
        End If

        If selTree = "pyrept" Then
            PYREPT.ClearField()
            Return
        End If

        If selTree = "vld010" Then
            VLD010.ClearField()
            Return
        End If

        If selTree = "vld011" Then
            VLD011.ClearField()
            Return
        End If

        If selTree = "vld015" Then
            VLD015.ClearField()
            Return
        End If

        ' Three report keys share the PRD100 control, so clearing any of them resets the same
        ' fields.
        If selTree = "prd100" Or selTree = "prd110" Or selTree = "prd120" Then
            PRD100.ClearField()
            Return
        End If

        If selTree = "pe0910" Then
            PE0910.ClearField()
            Return
        End If

        If selTree = "apy330" Or selTree = "apy331" Then
            APY330.ClearField()
            Return
        End If

        If selTree = "pay652cy" Then
            PAY652.ClearField()
            Return
        End If

        If selTree = "pl0620" Then
            PL0620.ClearField()
            Return
        End If

        If selTree = "abti10" Then
            ABTI10.ClearField()
            Return
        End If

        If selTree = "abti20" Then
            ABTI20.ClearField()
            Return
        End If

        If selTree = "aca100" Then
            ACA100.ClearField()
            Return
        End If

        If selTree = "aca200" Then
            ACA200.ClearField()
            Return
        End If

        If selTree = "sen200" Then
            SEN200.ClearField()
            Return
        End If

        If selTree = "per770" Then
            PER770.ClearField()
            Return
        End If

        ' "smf100", "smf200" and "smf300" all clear one SMF100 control.
        If selTree = "smf100" Or selTree = "smf200" Or selTree = "smf300" Then
            SMF100.ClearField()
            Return
        End If

        If selTree = "smfbmr" Then
            SMFBMR.ClearField()
            Return
        End If

        If selTree = "smload" Then
            SMLOAD.ClearField()
            Return
        End If

        If selTree = "crd005" Then
            CRD005.ClearField()
            Return
        End If

        ' This is the last key checked. There is no Else branch, so an unknown report key ends the
        ' handler without any message.
        If selTree = "pay9sb" Then
            PAY9SB.ClearField()
            Return
        End If


    End Sub

    'Procedure for Printing
    Private Sub PrintScreenToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintScreenToolStripMenuItem.Click
        ' Passes the whole form, with both flags set to True, to the shared printer helper.
        ' Nothing else in this handler depends on the selected report.
        Call TELTANORFormPrinter.PrintForm(Me, True, True)
    End Sub

    'Procedure to Close Screen
    Private Sub TlStrpBttnClose_Click(sender As Object, e As EventArgs) Handles tlStrpBttnClose.Click
        Me.Close()
    End Sub

    'View Job Script button
    Private Sub ViewJobScriptToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewJobScriptToolStripMenuItem.Click

        ' Copies the held job script lines into the job script window and then shows that window.
        ' The loop reads indexes i - 1 for i = 1 to UBound(holdJobScript). With UBound = 3, it
        ' appends elements 0, 1 and 2, and the element at index 3 is not read.
        Dim i, numElements As Integer
        numElements = UBound(holdJobScript)
        For i = 1 To numElements
            If i = 95 Then i = 95
            ' Each element is appended to the text the box already holds, with no separator added.
            ' Because nothing here clears the box first, a second click appends the script again
            ' after the earlier text.
            frmJobScript.RichTextBox1.Text &= holdJobScript(i - 1)
        Next
        frmJobScript.Show()

    End Sub

    Private Sub ShowActivePaySchedulesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowActivePaySchedulesToolStripMenuItem.Click

        ' The paysub report is the only one that reacts to this menu item. For any other selTree
        ' the click does nothing.
        If selTree = "paysub" Then
            PAYSUB1.ProcessLoadButton()
            Exit Sub
        End If


    End Sub

    Private Sub ListPayrollsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListPayrollsToolStripMenuItem.Click

        ' Like Show Active Pay Schedules, this acts only when paysub is the selected report, and
        ' forwards the click to that control's list action.
        If selTree = "paysub" Then
            PAYSUB1.ProcessListButton()
            Exit Sub
        End If
    End Sub


    ''' <summary>
    ''' Builds the status strip manager for this form and stores it in _SSManager, where other code
    ''' can reach it.
    ''' </summary>
    Private Sub SetUpStatusStrips()
        _SSManager = New TELTANORStatusStripManager(Me)

        ' Configures the strips with the given display flags and puts the form in the Searching
        ' status mode and SEARCH_MODE data mode, so a new report form starts in search state.
        _SSManager.SetUpStatusStrips(True, True, True, False, False, _
                                     True, True, True, True, _
                                     TELTANOREnumerations.TELTANORStatusStripMode.Searching, _
                                     TELTANOREnumerations.DATA_FORM_MODE.SEARCH_MODE)

    End Sub

    ''' <summary>
    ''' Sends the credential file name to the server and blocks, while still pumping UI messages,
    ''' until ProcessCTCFileCheck records whether the server accepted it. The name is read from
    ''' CRDCAI.qtxtCredFile, so the CRDCAI control must be loaded before this runs. Returns
    ''' booValidCTCFile as it stands after the reply.
    ''' </summary>
    Private Function CheckCTCFile(ByRef SearchSocket As TELTANORSocketProxy, _
                               ByVal CTCFile As String) As Boolean

        '1. Set up the call back region.
        '2. Create and set the server request string.
        '3. Return what the procedure generates and reset the use of
        '         the call back region.

        Dim RetVal As Boolean
        Dim CredFile As String = ""
        Dim BaseFile As String = ""
        Dim NewDataHiveFile As String = ""
        Dim FileString As String = ""

        ' These two codes, together with "00" and "N", are passed unchanged into the server
        ' command. CheckFile uses the same values.
        BaseFile = "12"
        CredFile = "07"

        ' Both branches trim the typed name. Only a non-MPE server gets a mapping step: for
        ' example, "CRDCAS.DATA " trims to "CRDCAS.DATA" and is then sent as "CRDCAS". Any other
        ' name is sent trimmed, exactly as typed.
        If _MySocketProxy.ServerDataType = "MPE" Then
            NewDataHiveFile = Trim(CRDCAI.qtxtCredFile.Text)
        Else
            NewDataHiveFile = Trim(CRDCAI.qtxtCredFile.Text)
            If NewDataHiveFile = "CRDCAS.DATA" Then
                NewDataHiveFile = "CRDCAS"
            End If
        End If

        FileString = NewDataHiveFile

        ' Switches the shared callback to record caching and empties its cache, so records from an
        ' earlier request do not mix with this reply.
        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()

        _IsSearching = True

        ' The handler is attached before the command is sent, so a fast reply is not missed. The
        ' handler removes itself when the reply arrives.
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessCTCFileCheck
        'Add an event handler for a server timeout.
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        _IsSearching = True

        ' TaskInfo is set before SendCommand because the command object is built from
        ' _MySocketProxy.TaskInfo.
        _MySocketProxy.TaskInfo = New _
                    ServerTaskInfo("HRE", "HRXSUB", "GENERAL")

        _MySocketProxy.SendCommand(New ServerCommandInfo( _
                                   _MySocketProxy.TaskInfo, _
                                   BaseFile, CredFile, "00", "N", _
                                 FileString))

        ' Waits in two phases. The first loop ends when the reply handler clears _IsSearching, and
        ' the second ends when it clears _IsProcessing. Application.DoEvents keeps the form
        ' responsive and lets callbacks run during the wait. In the shown code, only the receive
        ' handler clears these flags.
        While _IsSearching : Application.DoEvents() : End While
        While _IsProcessing : Application.DoEvents() : End While

        ' The result comes from the shared flag that ProcessCTCFileCheck set, not from any value
        ' returned by SendCommand.
        If booValidCTCFile = True Then
            RetVal = True
        Else
            RetVal = False

        End If

        Return RetVal


    End Function

    ''' <summary>
    ''' Receive handler for CheckCTCFile. Because it is Shared, it works only on shared state:
    ''' _HRSCB, the two busy flags and booValidCTCFile. The server's verdict is taken from the first
    ''' character of strInfo.
    ''' </summary>
    Private Shared Sub ProcessCTCFileCheck(ByVal sender As Object, _
                                         ByRef MH As _
                                         TELTANORSocketProxy.MessageHeaderNET, _
                                         ByVal strInfo As String, _
                                         ByVal ServerReqStatus As _
                                         TELTANORSocketProxy.ServerRequestStatus)

        ' Detaching first means a later reply, sent for some other request, is not routed into
        ' this check.
        RemoveHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessCTCFileCheck

        Dim PrefaceCode As String = ""


        ' _IsProcessing is raised before _IsSearching is cleared. The waiting caller therefore
        ' moves straight from its first loop into the second and stays there until booValidCTCFile
        ' has been written.
        _IsProcessing = True : _IsSearching = False

        ' Only a leading "1" counts as valid. For example, "1..." sets True, while "0..." sets
        ' False. An empty reply gives an empty prefix, falls to Case Else and sets False. Each
        ' branch clears _IsProcessing last, which releases the caller.
        PrefaceCode = Microsoft.VisualBasic.Left(strInfo, 1)
        Select Case PrefaceCode
            Case "1"
                booValidCTCFile = True
                _IsProcessing = False : Return

            Case Else
                booValidCTCFile = False
                _IsProcessing = False : Return
        End Select

    End Sub

    ''' <summary>
    ''' A form-level KeyPress receives keys typed into child controls only when the form's
    ''' KeyPreview property is True. With that set, any keystroke on the report screen clears the
    ''' status message.
    ''' </summary>
    Private Sub Form_Keypreview(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Me.KeyPress

        DisplayMsg("")

        'This erases any messages 


    End Sub


    ''' <summary>
    ''' Works the same way as CheckCTCFile, but sends strFile exactly as given, with no trimming and
    ''' no "CRDCAS.DATA" mapping. The result is read from booValidFile, which ProcessFileCheck sets.
    ''' </summary>
    Private Function CheckFile(ByRef SearchSocket As TELTANORSocketProxy, _
                              ByVal strFile As String) As Boolean

        '1. Set up the call back region.
        '2. Create and set the server request string.
        '3. Return what the procedure generates and reset the use of
        '         the call back region.

        Dim RetVal As Boolean
        Dim CredFile As String = ""
        Dim BaseFile As String = ""
        Dim NewDataHiveFile As String = ""

        BaseFile = "12"
        CredFile = "07"

        NewDataHiveFile = strFile


        ' Clears cached records from any earlier request before this one is sent, as CheckCTCFile
        ' does.
        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()

        _IsSearching = True


        ' The handler is attached before the send, so the reply cannot arrive before a listener
        ' exists.
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessFileCheck
        'Add an event handler for a server timeout.
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        _IsSearching = True

        _MySocketProxy.TaskInfo = New _
                    ServerTaskInfo("HRE", "HRXSUB", "GENERAL")

        _MySocketProxy.SendCommand(New ServerCommandInfo( _
                                   _MySocketProxy.TaskInfo, _
                                   BaseFile, CredFile, "00", "N", _
                                 NewDataHiveFile))

        ' The same two-phase wait as in CheckCTCFile. It returns only after ProcessFileCheck has
        ' cleared both flags.
        While _IsSearching : Application.DoEvents() : End While
        While _IsProcessing : Application.DoEvents() : End While

        If booValidFile = True Then
            RetVal = True
        Else
            RetVal = False

        End If

        Return RetVal

    End Function

    ''' <summary>
    ''' Receive handler for CheckFile. It mirrors ProcessCTCFileCheck but writes booValidFile, so
    ''' the two checks never overwrite each other's result flag.
    ''' </summary>
    Private Shared Sub ProcessFileCheck(ByVal sender As Object, _
                                       ByRef MH As _
                                       TELTANORSocketProxy.MessageHeaderNET, _
                                       ByVal strInfo As String, _
                                       ByVal ServerReqStatus As _
                                       TELTANORSocketProxy.ServerRequestStatus)

        RemoveHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessFileCheck

        Dim PrefaceCode As String = ""


        ' Setting _IsProcessing before clearing _IsSearching holds the caller in its second wait
        ' until booValidFile has been assigned.
        _IsProcessing = True : _IsSearching = False

        ' A reply starting with "1" marks the file valid. Any other first character, or an empty
        ' reply, marks it invalid.
        PrefaceCode = Microsoft.VisualBasic.Left(strInfo, 1)
        Select Case PrefaceCode
            Case "1"
                booValidFile = True
                _IsProcessing = False : Return

            Case Else
                booValidFile = False
                _IsProcessing = False : Return
        End Select

    End Sub

#End Region


End Class
