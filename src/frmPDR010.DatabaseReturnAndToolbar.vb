' Handles the server replies for a form that maintains system IDs, rule sets and programs, plus
' the toolbar actions that save, delete and add rows on its tabs. ProcessDatabaseReturn is bound
' to the NotifyProcessCommand and NotifyReceiveComplete events of the callback object reached
' through EntryPoint._HRSCB. It branches on the command, option and status in the message header.
' It fills form DataTables from fixed-width records, or sets group and user edit flags, and then
' detaches itself through remDatabaseEventHandles. HandleTimeout does the same detaching when the
' server times out. The toolbar handlers choose their behaviour from the selected tab's Name, so
' renaming a tab silently turns its actions into no-ops.
Imports TELTANORSystem.ConstantsAndStructures
Imports TELTANORSystem.TELTANORNetBase.TELTANORFormPrinter
Imports TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy
Imports TELTANORSystem.TELTANORNetBase.TELTANORStatusStripManager
Imports TELTANORSystem.TELTANORNetBase.TELTANORUtilities
Imports TELTANORSystem.Databases.SYSCTL

Partial Public Class frmPDR010
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every header field is a string converted with CInt or CLng, so a non-numeric header raises
    ''' before any branch runs. _UpdateFailed is reset on every reply, including partial ones, so
    ''' callers that test it see only the outcome of the latest notification.
    ''' </summary>
    Private Sub ProcessDatabaseReturn(ByVal sender As Object, ByRef MH As TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy.MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy.ServerRequestStatus)
        Dim vntRec As String()
        ' The record size tells SplitRecords how to cut the shared record buffer into fixed-length
        ' lines; every Substring offset below assumes lines of at least the length of that layout.
        Dim intRecSize As Integer = CInt(MH.strRec_Size)
        Dim intNumRecs As Integer = CInt(MH.strNum_Recs)
        _UpdateFailed = False

        ' Only commands 3, 4, 5 and 12 are handled. Any other command, option or unlisted status
        ' falls through with _IsProcessing and the event handlers left as they were, so the form
        ' keeps waiting for a later reply.
        Select Case CLng(MH.strCmd)
            Case 3
                Select Case CInt(MH.strOption)
                        'LOAD ID ROWS
                    Case 1
                        Select Case CInt(MH.strStatus)
                            ' MH_MORE_RECS and MH_MORE_HR mean the reply is not complete.
                            ' _IsProcessing stays True and the handlers stay attached so the next
                            ' notification reaches this method again. In branches where MH_MORE_HR
                            ' has no Exit Sub, falling out of the Select has the same effect.
                            Case TELTANOREnumerations.ServerStatus.MH_MORE_RECS
                                _IsProcessing = True
                                Exit Sub
                            Case TELTANOREnumerations.ServerStatus.MH_MORE_HR
                                _IsProcessing = True
                                Exit Sub
                            Case TELTANOREnumerations.ServerStatus.MH_ACTION_SUCCESS
                                ' Records come from the shared buffer on EntryPoint._HRSCB, not
                                ' from strInfo. If its first element is Nothing, no rows are
                                ' added, but teardown below still runs.
                                vntRec = EntryPoint._HRSCB.Records
                                If Not vntRec(LBound(vntRec)) Is Nothing Then
                                    Dim strLines As String()
                                    'create variable for array of records
                                    strLines = SplitRecords(vntRec, intRecSize)
                                    Dim i As Integer
                                    ' Each line holds the system ID in characters 0-1, the name in
                                    ' 2-31 and the group in 32-39. A line shorter than 40
                                    ' characters makes Substring throw, and the empty Catch drops
                                    ' that row and moves on to the next one.
                                    For i = 0 To strLines.Length - 1
                                        Dim drLocal As DataRow = dtID.NewRow
                                        Try
                                            drLocal("System ID") = strLines(i).Substring(0, 2)
                                            drLocal("Name") = strLines(i).Substring(2, 30)
                                            drLocal("Group") = strLines(i).Substring(32, 8)
                                            ' "Y" marks a row that came from the server. The
                                            ' delete handler compares cell 3 of the grid row with
                                            ' "Y" to choose between a server delete and a local
                                            ' row removal.
                                            drLocal("Record Exists") = "Y"
                                            dtID.Rows.Add(drLocal)
                                        Catch exInvalid As Exception

                                        End Try
                                    Next

                                End If

                                ' Detaching the handlers before the status message stops later
                                ' notifications from the shared callback object being parsed into
                                ' this table again. Passing Nothing to DisplayMsg replaces any
                                ' earlier status text.
                                _IsProcessing = False
                                remDatabaseEventHandles()
                                _IsProcessing = False
                                DisplayMsg(Nothing)
                            ' A failed load still detaches the handlers and ends processing, so
                            ' the form does not stay blocked waiting for records.
                            Case TELTANOREnumerations.ServerStatus.MH_ACTION_FAIL
                                remDatabaseEventHandles()
                                _IsProcessing = False
                                DisplayMsg("No Rules found")
                            Case Else
                                Exit Sub
                        End Select
                    ' Options 2 and 3 carry no records that this form reads. They only end
                    ' processing and update the status message.
                    Case 2 'LOAD RULES
                        Select Case CInt(MH.strStatus)
                            Case TELTANOREnumerations.ServerStatus.MH_MORE_RECS
                                _IsProcessing = True
                                Exit Sub
                            Case TELTANOREnumerations.ServerStatus.MH_MORE_HR
                                _IsProcessing = True
                            Case TELTANOREnumerations.ServerStatus.MH_ACTION_SUCCESS
                                _IsProcessing = False
                                remDatabaseEventHandles()
                                _IsProcessing = False
                                DisplayMsg(Nothing)
                            Case TELTANOREnumerations.ServerStatus.MH_ACTION_FAIL
                                remDatabaseEventHandles()
                                _IsProcessing = False
                                DisplayMsg("No Rules found")
                            Case Else
                                Exit Sub
                        End Select

                    Case 3      'LOAD PROGRAM
                        Select Case CInt(MH.strStatus)
                            Case TELTANOREnumerations.ServerStatus.MH_MORE_RECS
                                _IsProcessing = True
                                Exit Sub
                            Case TELTANOREnumerations.ServerStatus.MH_MORE_HR
                                _IsProcessing = True
                            Case TELTANOREnumerations.ServerStatus.MH_ACTION_SUCCESS
                                _IsProcessing = False
                                remDatabaseEventHandles()
                                _IsProcessing = False
                                DisplayMsg(Nothing)
                            Case TELTANOREnumerations.ServerStatus.MH_ACTION_FAIL
                                remDatabaseEventHandles()
                                _IsProcessing = False
                                DisplayMsg("No Rules found")
                            Case Else
                                Exit Sub
                        End Select

                    ' Option 4 reports group edit results. For QDBI data the flag is at position
                    ' 62 and the name is in 2-61. Otherwise the flag is at position 10 and the
                    ' name is in 2-9. For example, a line "xxGROUPABCW" gives _GroupFailed =
                    ' "GROUPABC". The first flagged line stops the loop, so only one name is kept.
                    Case 4
                        Select Case CInt(MH.strStatus)
                            Case TELTANOREnumerations.ServerStatus.MH_MORE_RECS
                                _IsProcessing = True
                                Exit Sub
                            Case TELTANOREnumerations.ServerStatus.MH_MORE_HR
                                _IsProcessing = True
                            Case TELTANOREnumerations.ServerStatus.MH_ACTION_SUCCESS
                                vntRec = EntryPoint._HRSCB.Records
                                If Not vntRec(LBound(vntRec)) Is Nothing Then
                                    Dim strLines As String()
                                    'create variable for array of records
                                    strLines = SplitRecords(vntRec, intRecSize)
                                    Dim i As Integer
                                    For i = 0 To strLines.Length - 1
                                        Try
                                            If EntryPoint._MySocketProxy.ServerDataType = "QDBI" Then
                                                If strLines(i).Substring(62, 1) = "N" Then
                                                    _GroupEditFailed = True
                                                    _GroupFailed = strLines(i).Substring(2, 60)
                                                    Exit For
                                                End If
                                            Else
                                                If strLines(i).Substring(10, 1) = "W" Then
                                                    _GroupEditFailed = True
                                                    _GroupFailed = strLines(i).Substring(2, 8)
                                                    Exit For
                                                ElseIf strLines(i).Substring(10, 1) = "N" Then
                                                    _GroupEditFailed = True
                                                    _GroupFailed = strLines(i).Substring(2, 8)
                                                    Exit For
                                                End If
                                            End If

                                        Catch exInvalid As Exception

                                        End Try
                                    Next

                                End If

                                _IsProcessing = False
                                remDatabaseEventHandles()
                                _IsProcessing = False
                                DisplayMsg(Nothing)

                            ' On failure the records are still parsed. Here the flags accumulate
                            ' warnings instead of stopping at the first one, except that a QDBI
                            ' "N" line sets _GroupEditFailed and stops the loop.
                            Case TELTANOREnumerations.ServerStatus.MH_ACTION_FAIL
                                vntRec = EntryPoint._HRSCB.Records
                                Dim strLines As String()
                                'create variable for array of records
                                strLines = SplitRecords(vntRec, intRecSize)
                                ' The warning text is cleared first so names from an earlier reply
                                ' do not carry over. Names are appended with no separator: two
                                ' QDBI "W" lines give one 120-character string of two 60-character
                                ' names.
                                _GroupWarning = ""
                                Dim i As Integer
                                For i = 0 To strLines.Length - 1
                                    If EntryPoint._MySocketProxy.ServerDataType = "QDBI" Then
                                        If strLines(i).Substring(62, 1) = "W" Then
                                            _GroupEditFailedWarning = True
                                            _GroupWarning &= strLines(i).Substring(2, 60)
                                        End If
                                        If strLines(i).Substring(62, 1) = "N" Then
                                            _GroupEditFailed = True
                                            _GroupFailed = strLines(i).Substring(2, 60)
                                            Exit For
                                        End If

                                    Else
                                        ' For non-QDBI data, both "W" and "N" only add to the
                                        ' warning list and set _GroupEditFailedWarning. Neither
                                        ' sets _GroupEditFailed nor ends the loop.
                                        If strLines(i).Substring(10, 1) = "W" Then
                                            _GroupEditFailedWarning = True
                                            _GroupWarning &= strLines(i).Substring(2, 8)
                                        End If
                                        If strLines(i).Substring(10, 1) = "N" Then
                                            _GroupEditFailedWarning = True
                                            _GroupWarning &= strLines(i).Substring(2, 8)
                                        End If
                                    End If

                                Next
                                remDatabaseEventHandles()
                                _IsProcessing = False
                                DisplayMsg("No Rules found")
                            Case Else
                                Exit Sub
                        End Select
                End Select
            ' Command 4 option 1 loads programs. Unlike command 3, the branches for commands 4 and
            ' 5 never call DisplayMsg, so the status text stays as it was before the request.
            Case 4
                Select Case CInt(MH.strOption)

                    Case 1
                        Select Case CInt(MH.strStatus)
                            Case TELTANOREnumerations.ServerStatus.MH_MORE_RECS
                                _IsProcessing = True
                                Exit Sub
                            Case TELTANOREnumerations.ServerStatus.MH_MORE_HR
                                _IsProcessing = True
                            Case TELTANOREnumerations.ServerStatus.MH_ACTION_SUCCESS

                                vntRec = EntryPoint._HRSCB.Records
                                If Not vntRec(LBound(vntRec)) Is Nothing Then
                                    Dim strLines As String()
                                    'create variable for array of records
                                    strLines = SplitRecords(vntRec, intRecSize)

                                    ' The first instance exists only to call FromString. dP is
                                    ' replaced on each line with a record parsed according to
                                    ' ServerDataType, which selects the field layout.
                                    Dim dP As New TELTANORSystem.Databases.SYSCTL.D_PROGRAM
                                    Dim i As Integer
                                    For i = 0 To strLines.Length - 1
                                        dP = dP.FromString(strLines(i), EntryPoint._MySocketProxy.ServerDataType)
                                        Dim drLocal As DataRow

                                        drLocal = dtProgram.NewRow
                                        Try
                                            drLocal("Program") = dP.McpgProg
                                            drLocal("Description") = dP.McpgDesc
                                            drLocal("JCW Name") = dP.McpgJcwName
                                            ' Only "Y" gives a checked Auto Set box; any other
                                            ' flag value, including blank, gives False.
                                            drLocal("Auto Set") = IIf(dP.McpgAutoSetFlag = "Y", True, False)
                                            ' "N" is the unchanged baseline for a loaded row. Rows
                                            ' added by the user start with a different value,
                                            ' which lets the two kinds be told apart.
                                            drLocal("Record Changed") = "N"
                                            drLocal("AuditID") = dP.McpgAuditId
                                            drLocal("AuditTime") = dP.McpgAuditTime
                                            drLocal("AuditDate") = dP.McpgAuditDate
                                            dtProgram.Rows.Add(drLocal)
                                        Catch exInvalid As Exception

                                        End Try
                                    Next

                                End If

                                _IsProcessing = False
                                remDatabaseEventHandles()
                                _IsProcessing = False
                            ' This inner Select has no Case Else. Any other status falls out,
                            ' which has the same effect as Exit Sub.
                            Case TELTANOREnumerations.ServerStatus.MH_ACTION_FAIL
                                remDatabaseEventHandles()
                                _IsProcessing = False

                        End Select

                    Case 2
                        Select Case CInt(MH.strStatus)
                            Case TELTANOREnumerations.ServerStatus.MH_MORE_RECS
                                _IsProcessing = True
                                Exit Sub
                            Case TELTANOREnumerations.ServerStatus.MH_MORE_HR
                                _IsProcessing = True
                            Case TELTANOREnumerations.ServerStatus.MH_ACTION_SUCCESS
                                _IsProcessing = False
                                remDatabaseEventHandles()
                                _IsProcessing = False
                            Case TELTANOREnumerations.ServerStatus.MH_ACTION_FAIL
                                remDatabaseEventHandles()
                                _IsProcessing = False
                            Case Else
                                Exit Sub
                        End Select

                End Select
            ' Command 5 option 1 loads rule set lines into dtRules. Each line is parsed by
            ' D_RULE_SET.FromString and mapped to grid columns.
            Case 5
                Select Case CInt(MH.strOption)

                    Case 1
                        Select Case CInt(MH.strStatus)
                            Case TELTANOREnumerations.ServerStatus.MH_MORE_RECS
                                _IsProcessing = True
                                Exit Sub
                            Case TELTANOREnumerations.ServerStatus.MH_MORE_HR
                                _IsProcessing = True
                            Case TELTANOREnumerations.ServerStatus.MH_ACTION_SUCCESS

                                vntRec = EntryPoint._HRSCB.Records
                                If Not vntRec(LBound(vntRec)) Is Nothing Then
                                    Dim strLines As String()
                                    'create variable for array of records
                                    strLines = SplitRecords(vntRec, intRecSize)

                                    Dim dR As New TELTANORSystem.Databases.SYSCTL.D_RULE_SET
                                    Dim i As Integer
                                    For i = 0 To strLines.Length - 1
                                        dR = dR.FromString(strLines(i), EntryPoint._MySocketProxy.ServerDataType)
                                        Dim drLocal As DataRow

                                        drLocal = dtRules.NewRow
                                        Try
                                            drLocal("District From") = dR.McrsBeginDi
                                            drLocal("District To") = dR.McrsEndDi
                                            drLocal("Output Format") = dR.McrsOutputFormat
                                            drLocal("Print Banner") = IIf(dR.McrsBanner = "Y", True, False)
                                            drLocal("Separate Districts") = IIf(dR.McrsSeparateDi = "Y", True, False)
                                            drLocal("Duplex") = IIf(dR.McrsDuplex = "Y", True, False)
                                            drLocal("Page 1") = IIf(dR.McrsDiPage = "Y", True, False)
                                            ' A zero count is shown as a blank cell rather than
                                            ' "0". A non-numeric value makes CInt throw before
                                            ' Rows.Add, so the whole rule line is dropped by the
                                            ' empty Catch.
                                            If CInt(dR.McrsPrnCopies) = 0 Then
                                                drLocal("Copies") = ""
                                            Else
                                                drLocal("Copies") = dR.McrsPrnCopies
                                            End If
                                            If CInt(dR.McrsPrnPri) = 0 Then
                                                drLocal("Priority") = ""
                                            Else
                                                drLocal("Priority") = dR.McrsPrnPri
                                            End If
                                            drLocal("Device") = dR.McrsPrnDev
                                            drLocal("File") = dR.McrsPrnFile
                                            drLocal("User") = dR.McrsUser
                                            drLocal("Account") = dR.McrsAcct
                                            drLocal("Group") = dR.McrsGroupName
                                            drLocal("Banner Name") = dR.McrsBannerName
                                            drLocal("Forms") = dR.McrsPrnForms
                                            drLocal("Environment File") = dR.McrsPrnEnv
                                            ' Loaded rules get "Y" in Record Exists and "N" in
                                            ' Record Changed. A new rule from the Add button gets
                                            ' "" and "yes".
                                            drLocal("Record Exists") = "Y"
                                            drLocal("AuditID") = dR.McrsAuditId
                                            drLocal("AuditTime") = dR.McrsAuditTime
                                            drLocal("AuditDate") = dR.McrsAuditDate
                                            drLocal("Record Changed") = "N"
                                            dtRules.Rows.Add(drLocal)

                                        Catch exInvalid As Exception

                                        End Try
                                    Next

                                End If

                                _IsProcessing = False
                                remDatabaseEventHandles()
                                _IsProcessing = False
                            Case TELTANOREnumerations.ServerStatus.MH_ACTION_FAIL
                                remDatabaseEventHandles()
                                _IsProcessing = False

                        End Select

                    Case 2
                        Select Case CInt(MH.strStatus)
                            Case TELTANOREnumerations.ServerStatus.MH_MORE_RECS
                                _IsProcessing = True
                                Exit Sub
                            Case TELTANOREnumerations.ServerStatus.MH_MORE_HR
                                _IsProcessing = True
                            Case TELTANOREnumerations.ServerStatus.MH_ACTION_SUCCESS
                                _IsProcessing = False
                                remDatabaseEventHandles()
                                _IsProcessing = False
                            Case TELTANOREnumerations.ServerStatus.MH_ACTION_FAIL
                                remDatabaseEventHandles()
                                _IsProcessing = False
                            Case Else
                                Exit Sub
                        End Select

                End Select


            ' Command 12 reports user checks. For QDBI data the flag is at position 32 and the
            ' name is in 0-31. Otherwise the flag is at position 16 and two 8-character fields are
            ' trimmed and joined with a dot. For example, "PAYROLL ACCT    N" gives
            ' "PAYROLL.ACCT".
            Case 12
                Select Case CInt(MH.strOption)

                    Case 1
                        Select Case CInt(MH.strStatus)
                            Case TELTANOREnumerations.ServerStatus.MH_MORE_RECS
                                _IsProcessing = True
                                Exit Sub
                            Case TELTANOREnumerations.ServerStatus.MH_MORE_HR
                                _IsProcessing = True
                            Case TELTANOREnumerations.ServerStatus.MH_ACTION_SUCCESS
                                vntRec = EntryPoint._HRSCB.Records
                                If Not vntRec(LBound(vntRec)) Is Nothing Then
                                    Dim strLines As String()
                                    'create variable for array of records
                                    strLines = SplitRecords(vntRec, intRecSize)
                                    Dim i As Integer
                                    For i = 0 To strLines.Length - 1
                                        Try
                                            If EntryPoint._MySocketProxy.ServerDataType = "QDBI" Then
                                                If strLines(i).Substring(32, 1) = "N" Then
                                                    _GroupEditFailed = True
                                                    _GroupFailed = strLines(i).Substring(0, 32)
                                                    Exit For
                                                End If
                                            Else
                                                If strLines(i).Substring(16, 1) = "N" Then
                                                    _GroupEditFailed = True
                                                    _GroupFailed = strLines(i).Substring(0, 8).Trim & "." & strLines(i).Substring(8, 8).Trim
                                                    Exit For
                                                End If
                                            End If
                                        Catch exInvalid As Exception

                                        End Try
                                    Next

                                End If

                                _IsProcessing = False
                                remDatabaseEventHandles()
                                _IsProcessing = False
                                DisplayMsg(Nothing)

                            ' On failure every "N" line is collected into _GroupWarning and
                            ' _UserEditFailedWarning is set; the loop does not stop at the first
                            ' match.
                            Case TELTANOREnumerations.ServerStatus.MH_ACTION_FAIL
                                vntRec = EntryPoint._HRSCB.Records
                                Dim strLines As String()
                                'create variable for array of records
                                strLines = SplitRecords(vntRec, intRecSize)
                                _GroupWarning = ""
                                Dim i As Integer
                                For i = 0 To strLines.Length - 1
                                    If EntryPoint._MySocketProxy.ServerDataType = "QDBI" Then
                                        If strLines(i).Substring(32, 1) = "N" Then
                                            _UserEditFailedWarning = True
                                            _GroupWarning &= strLines(i).Substring(0, 32)
                                        End If
                                    Else
                                        If strLines(i).Substring(16, 1) = "N" Then
                                            _UserEditFailedWarning = True
                                            ' Each non-QDBI entry is padded to 17 characters,
                                            ' which is the longest possible "8.8" name.
                                            ' "PAYROLL.ACCT" (12 characters) gets 5 trailing
                                            ' spaces, so the concatenated names sit in fixed-width
                                            ' slots.
                                            _GroupWarning &= (strLines(i).Substring(0, 8).Trim & "." & strLines(i).Substring(8, 8).Trim).PadRight(17, CChar(" "))
                                        End If
                                    End If
                                Next
                                remDatabaseEventHandles()
                                _IsProcessing = False
                                DisplayMsg("No Rules found")
                            Case Else
                                Exit Sub
                        End Select
                End Select
        End Select


    End Sub

    ''' <summary>
    ''' On a timeout, the same three handlers are removed as in remDatabaseEventHandles, each in its
    ''' own Try so a failure on one does not skip the rest. Then processing is cleared so the form
    ''' accepts new requests.
    ''' </summary>
    Private Sub HandleTimeout(ByVal sender As Object)
        Try
            RemoveHandler EntryPoint._HRSCB.NotifyProcessCommand, AddressOf ProcessDatabaseReturn
        Catch ex As Exception

        End Try
        Try
            RemoveHandler EntryPoint._HRSCB.NotifyReceiveComplete, AddressOf ProcessDatabaseReturn
        Catch ex As Exception

        End Try
        Try
            RemoveHandler EntryPoint._HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        Catch ex As Exception

        End Try
        _IsProcessing = False
        DisplayMsg("Server timed out")
    End Sub

    ''' <summary>
    ''' The callback object is reached through EntryPoint rather than owned by this form. A handler
    ''' left attached would keep receiving notifications meant for later requests. Each removal has
    ''' its own Try so one failure does not leave the others attached.
    ''' </summary>
    Private Sub remDatabaseEventHandles()

        Try
            RemoveHandler EntryPoint._HRSCB.NotifyProcessCommand, AddressOf ProcessDatabaseReturn
        Catch ex As Exception

        End Try
        Try
            RemoveHandler EntryPoint._HRSCB.NotifyReceiveComplete, AddressOf ProcessDatabaseReturn
        Catch ex As Exception

        End Try
        Try
            RemoveHandler EntryPoint._HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        Catch ex As Exception

        End Try

    End Sub


    ''' <summary>
    ''' Every status text on this form goes through the status strip manager. Callers pass Nothing
    ''' after a successful load and message text otherwise. Friend lets other classes in the
    ''' assembly post messages here.
    ''' </summary>
    Friend Sub DisplayMsg(ByVal msg As String)

        _SSManager.setStatusMessage(msg)

    End Sub

    Private Sub tlStrpBttnClear_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        ClearField()

    End Sub

    ''' <summary>
    ''' One handler serves both the toolbar button and the menu item, so both print the form the
    ''' same way.
    ''' </summary>
    Private Sub tlStrpBttnPrtScreen_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles tlStrpBttnPrtScreen.Click, tsmPrintScreen.Click

        Call PrintForm(Me, True, True)

    End Sub

    ''' <summary>
    ''' SetUpStatusStrips runs after InitializeComponent and before the form can react to any event.
    ''' DisplayMsg dereferences _SSManager, so a message posted before this point would fail.
    ''' </summary>
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        SetUpStatusStrips()
    End Sub

    Private Sub SetUpStatusStrips()

        _SSManager = New TELTANORSystem.TELTANORNetBase.TELTANORStatusStripManager(Me)
        ' The manager is created with this form. It is configured with a fixed set of strip
        ' options, the StatusStrip mode and the FormAdd data mode.
        _SSManager.SetUpStatusStrips(True, True, True, False, False, True, True, True, True, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORStatusStripMode.StatusStrip, TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.DATA_FORM_MODE.FormAdd)
    End Sub

#Region " DEFAULTS OF CONTROLS ON TOOLSTRIP "
    'Declarations===============================================================================

    Dim dtRules As DataTable = New DataTable("dtRules")
    ''' <summary>
    ''' These tables live as long as the form. ProcessDatabaseReturn fills dtProgram and dtRules,
    ''' and the Add and Delete handlers change dtProgramPT directly.
    ''' </summary>
    Dim dtProgram As DataTable = New DataTable("dtProgram")
    Dim dtProgramPT As DataTable = New DataTable("dtProgramPT")
    Dim dtProgramRS As DataTable = New DataTable("dtProgramRS")
    Dim dtProgramRSCopy As DataTable = New DataTable("dtProgramRSCopy")


    Dim dtIDCombo As DataTable = New DataTable("dtIDCombo")
    Dim dtIDCombo2 As DataTable = New DataTable("dtIDCombo2")
    Dim dtIDComboCopy As DataTable = New DataTable("dtIDComboCopy")
    Dim dtRuleSetComboCopy As DataTable = New DataTable("dtRuleSetComboCopy")
    Dim dtDistrictFrom As DataTable = New DataTable("dtDistrictFrom")
    Dim dtDistrictTo As DataTable = New DataTable("dtDistrictTo")
    Dim _CheckCol As New DataGridViewCheckBoxColumn
    ''' <summary>
    ''' Holds the rule set name that the delete confirmation on the Rules tab quotes to the user.
    ''' </summary>
    Dim strCurrentRuleSetRS As String = ""
    Dim booRecordRead As Boolean = False
    Dim booRecordExists As Boolean = False


    ''' <summary>
    ''' Save acts only on the selected tab. _IsDirty is cleared on every path that reaches the end,
    ''' including the ID and Rules tabs, whatever their updates report.
    ''' </summary>
    Private Sub tlStrpBttnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlStrpBttnSave.Click, tsmSave.Click

        Select Case tabctrlReports.SelectedTab.Name

            Case "tbSystemID"
                UpdateID(EntryPoint._MySocketProxy)

            Case "tbRules"
                UpdateRules()
                ' The counter is reset after UpdateRules so the next rules save starts counting
                ' from zero.
                intTotalRowsSent = 0

            Case "tbPrograms"
                ' EndEdit commits the cell being edited into the bound table. Without it,
                ' ValidatePrograms and UpdatePrograms would miss the last typed value.
                qgrdPrograms.EndEdit()
                If ValidatePrograms() Then
                    UpdatePrograms()
                    DisplayMsg("Record update complete")
                Else
                    ' A failed validation leaves before _IsDirty is cleared, so the unsaved
                    ' programs are still marked as changed.
                    Exit Sub
                End If
            Case Else
                'Do nothing.

        End Select
        _IsDirty = False
    End Sub


    ''' <summary>
    ''' The confirmation text depends on the tab. Answering No leaves before any data or _IsDirty
    ''' changes.
    ''' </summary>
    Private Sub tlStrpBttnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles tlStrpBttnDelete.Click, tsmDelete.Click
        Dim result As DialogResult

        Select Case tabctrlReports.SelectedTab.Name

            Case "tbSystemID"
                result = MessageBox.Show("Do you want to delete this record? All corresponding Programs and Rule Sets will also be deleted.", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            Case "tbRules"
                result = MessageBox.Show("Do you want to delete this record? This will delete all lines for Rule Set - " & strCurrentRuleSetRS, "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            Case Else
                result = MessageBox.Show("Do you want to delete this record?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        End Select

        If result = DialogResult.No Then
            Exit Sub
        End If

        Select Case tabctrlReports.SelectedTab.Name

            Case "tbSystemID"
                Dim strData As String
                strData = qgrdID.CurrentRow.Cells(3).Value.ToString
                ' "Y" means the row came from the server and must be deleted there. Any other
                ' value marks a row added locally, which is only removed from the grid.
                If qgrdID.CurrentRow.Cells(3).Value.ToString = "Y" Then
                    ' The form is disabled while DeleteID runs so the user cannot act on the grid
                    ' mid-delete. _UpdateFailed is then read to decide which message to show.
                    Me.Enabled = False
                    DeleteID(EntryPoint._MySocketProxy)
                    Me.Enabled = True

                    If _UpdateFailed Then
                        DisplayMsg("Delete failed.")
                        Exit Sub
                    End If
                Else
                    qgrdID.RemoveRow(qgrdID.RowIndex)
                End If
                DisplayMsg("Record deleted.")

            Case "tbRules"
                ' EndEdit commits pending grid edits before DeleteRules reads the rules. A failure
                ' is reported as the cycle still being referenced, and _IsDirty is left unchanged.
                qgrdRules.EndEdit()
                DeleteRules()
                If _UpdateFailed Then
                    DisplayMsg("Cannot delete Report Cycle referenced by one or more Pay Name / Report Cycle / Save ID.")
                    Exit Sub
                End If
                DisplayMsg("Record deleted.")
            Case "tbPrograms"
                qgrdPrograms.EndEdit()
                ' All rows of dtProgramPT are cleared and the empty set is sent through
                ' UpdatePrograms. On this tab Delete removes every program in that table, not only
                ' the current row.
                dtProgramPT.Rows.Clear()
                UpdatePrograms()
                _IsDirty = False
                DisplayMsg("Record deleted.")

            Case Else
                'Do nothing.

        End Select

        _IsDirty = False
    End Sub

    ''' <summary>
    ''' Add appends a blank row to the table behind the selected tab. It then moves the grid's
    ''' current cell to column 0 of the last row and gives the grid focus so typing starts in the
    ''' new row.
    ''' </summary>
    Private Sub tlStrpBttnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles tlStrpBttnAdd.Click, tsmAddRow.Click

        If tabctrlReports.SelectedTab.Name = "tbSystemID" Then
            Try
                ' Any exception from AcceptChanges is reported as a duplicate ID and stops the
                ' add. Committing first also turns earlier additions into unchanged rows.
                dtID.AcceptChanges()
            Catch x As Exception
                DisplayMsg("Duplicate IDs are not allowed.")
                Exit Sub
            End Try

            Dim drLocal As DataRow
            Try
                drLocal = dtID.NewRow
                ' Five empty items leave Record Exists blank. If this row is deleted before it has
                ' been saved, it is only removed from the grid.
                drLocal.Item(0) = ""
                drLocal.Item(1) = ""
                drLocal.Item(2) = ""
                drLocal.Item(3) = ""
                drLocal.Item(4) = ""
                dtID.Rows.Add(drLocal)
                qgrdID.CurrentCell = qgrdID.Item(0, qgrdID.RowCount - 1)
                qgrdID.Focus()
            Catch ex As Exception

            End Try


        ElseIf tabctrlReports.SelectedTab.Name = "tbRules" Then
            Try
                dtRules.AcceptChanges()
            Catch intex As Exception
                DisplayMsg("Duplicate IDs are not allowed.")

                Exit Sub
            End Try
            Dim drLocal As DataRow
            Try
                drLocal = dtRules.NewRow
                drLocal("District From") = "00"
                drLocal("District To") = "00"
                ' Districts default to two zero digits, or three for QDBI data, matching the
                ' district width used by that server type.
                If EntryPoint._MySocketProxy.ServerDataType = "QDBI" Then
                    drLocal("District From") = "000"
                    drLocal("District To") = "000"
                End If
                drLocal("Output Format") = "L"
                drLocal("Print Banner") = False
                drLocal("Separate Districts") = ""
                drLocal("Duplex") = False
                drLocal("Page 1") = False
                drLocal("Copies") = ""
                drLocal("Priority") = ""
                drLocal("Device") = ""
                drLocal("File") = ""
                drLocal("User") = ""
                drLocal("Account") = ""
                drLocal("Group") = ""
                drLocal("Banner Name") = ""
                drLocal("Forms") = ""
                drLocal("Environment File") = ""
                drLocal("Record Exists") = ""
                drLocal("AuditID") = ""
                drLocal("AuditTime") = ""
                drLocal("AuditDate") = ""
                ' "yes" marks a row the user created, as opposed to the "N" given to rows loaded
                ' from the server.
                drLocal("Record Changed") = "yes"
                dtRules.Rows.Add(drLocal)
                qgrdRules.CurrentCell = qgrdRules.Item(0, qgrdRules.RowCount - 1)
                qgrdRules.Focus()
            Catch ex As Exception

            End Try


        ElseIf tabctrlReports.SelectedTab.Name = "tbPrograms" Then
            ' The Programs branch has no Try, so an error while building the row ends the handler
            ' before _IsDirty is set.
            Dim drLocal As DataRow
            drLocal = dtProgramPT.NewRow
            drLocal.Item(0) = ""
            drLocal.Item(1) = ""
            drLocal.Item(2) = ""
            drLocal.Item(3) = False
            drLocal.Item(4) = "Y"
            drLocal.Item(5) = ""
            drLocal.Item(6) = ""
            drLocal.Item(7) = ""
            dtProgramPT.Rows.Add(drLocal)
            qgrdPrograms.CurrentCell = qgrdPrograms.Item(0, qgrdPrograms.RowCount - 1)
            qgrdPrograms.Focus()

        End If
        ' Reached after the ID and Rules branches even when their empty Catch swallowed a failed
        ' row add, so the form is marked changed in that case as well.
        _IsDirty = True
    End Sub


#End Region

End Class
