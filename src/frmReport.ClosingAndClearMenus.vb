' Sends file-check commands to a server and waits on them, saves form settings when the form
' closes, routes the Clear menu and toolbar clicks to the active report control, and saves PSN030
' presets. Both CheckFileQDBI overloads build a fixed-width command, subscribe the Shared
' ProcessFileCheckQDBI to _HRSCB, send through _MySocketProxy, then spin with DoEvents until the
' handler clears _IsSearching. Because that handler is Shared, booValidFile, _IsSearching,
' _IsProcessing and _HRSCB are shared state, so only one check can be in flight at a time. Each
' Clear handler and SaveSettings choose what to act on from selTree.
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.ConstantsAndStructures

Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

    '*****************
    Private Function CheckFileQDBI(ByRef SearchSocket As TELTANORSocketProxy, strFile As String) As Boolean

        Dim strCmdStatus As String = ""
        Dim strRecType As String = ""
        Dim strCmd As String = ""

        ' Reset before sending so a stale True from an earlier check cannot leak into this result.
        booValidFile = False
        strCmdStatus = "12"
        strRecType = "12"

        ' Layout is five 22-character slots: "data" padded to 20 plus "04" is the first, and four
        ' blank slots follow, giving 110 characters before "0001" and the unpadded file name.
        strCmd = "data".ToString.PadRight(20, " ")
        strCmd = strCmd & "04"

        For x As Integer = 0 To 3
            strCmd = strCmd & Strings.Space(22)
        Next

        strCmd = strCmd & "0001"
        strCmd = strCmd & strFile

        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.NO_CACHING
        _HRSCB.ResetRecords()
        _IsSearching = True
        AddHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessFileCheckQDBI
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessFileCheckQDBI
        ' Removing before adding keeps HandleTimeout subscribed once however many checks run; the
        ' other two handlers are removed only by ProcessFileCheckQDBI on status 03 or 04.
        RemoveHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout

        _IsSearching = True
        _MySocketProxy.TaskInfo = New TELTANORDataStructures.ServerTaskInfo("HRE", "HRXSUB", "GENERAL")
        _MySocketProxy.SendCommand(New TELTANORDataStructures.ServerCommandInfo(_MySocketProxy.TaskInfo, strCmdStatus, strRecType, "00", "N", strCmd))

        ' DoEvents keeps the message loop pumping so socket callbacks can run; the loop ends only
        ' when something clears _IsSearching, such as ProcessFileCheckQDBI on status 03 or 04.
        Do While _IsSearching = True
            Application.DoEvents()
        Loop

        Do While _IsProcessing = True
            Application.DoEvents()
        Loop

        If booValidFile = True Then
            Return True
        Else
            Return False
        End If

    End Function

    '***************
    Public Function CheckFileQDBI(ByRef SearchSocket As TELTANORSocketProxy, strFile As String, strFilePath As String(), strFilePathLen As String()) As Boolean

        Dim strCmdStatus As String = ""
        Dim strRecType As String = ""
        Dim strCmd As String = ""
        Dim intCtr As Integer = 0
        Dim intTotal As Integer = 0

        booValidFile = False
        strCmdStatus = "12"
        strRecType = "12"

        ' Requires at least five entries in strFilePath and in strFilePathLen. An empty or Nothing
        ' entry becomes 22 spaces; otherwise the name is padded to 20 and the matching length
        ' string is appended, so slots stay 22 wide only if each length string is two characters.
        For intCtr = 0 To 4
            If strFilePath(intCtr) Is Nothing OrElse strFilePath(intCtr) = "" Then
                strCmd = strCmd & Strings.Space(22)
            Else
                strCmd = strCmd & strFilePath(intCtr).ToString.PadRight(20, " ")
                strCmd = strCmd & strFilePathLen(intCtr)
                intTotal = intTotal + 1
            End If
        Next

        strCmd = strCmd & "0001"
        ' Unlike the other overload, the file name is padded to 20 here.
        strCmd = strCmd & strFile.ToString.PadRight(20, " ")

        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.NO_CACHING
        _HRSCB.ResetRecords()
        _IsSearching = True
        AddHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessFileCheckQDBI
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessFileCheckQDBI
        RemoveHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout

        _IsSearching = True
        _MySocketProxy.TaskInfo = New TELTANORDataStructures.ServerTaskInfo("HRE", "HRXSUB", "GENERAL")
        _MySocketProxy.SendCommand(New TELTANORDataStructures.ServerCommandInfo(_MySocketProxy.TaskInfo, strCmdStatus, strRecType, "00", "N", strCmd))

        Do While _IsSearching = True
            Application.DoEvents()
        Loop

        Do While _IsProcessing = True
            Application.DoEvents()
        Loop

        If booValidFile = True Then
            Return True
        Else
            Return False
        End If

    End Function

    '****************
    Private Shared Sub ProcessFileCheckQDBI(ByVal sender As Object, ByRef MH As TELTANORSocketProxy.MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As TELTANORSocketProxy.ServerRequestStatus)

        ' Status 02 carries the answer: the first character of strInfo being "1" marks the file
        ' valid. 03 ends the wait and keeps that answer, 04 ends it with False, and 01 is ignored.
        ' 03 and 04 also unsubscribe both events so the next check starts without duplicate
        ' handlers.
        Select Case MH.strStatus
            Case "02"
                Select Case Strings.Left(strInfo, 1)
                    Case "1"
                        booValidFile = True
                    Case Else
                        booValidFile = False
                End Select
            Case "04"
                RemoveHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessFileCheckQDBI
                RemoveHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessFileCheckQDBI
                booValidFile = False
                _IsProcessing = False
                _IsSearching = False
            Case "03"
                RemoveHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessFileCheckQDBI
                RemoveHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessFileCheckQDBI
                _IsProcessing = False
                _IsSearching = False
            Case "01"
                'Do Nothing

        End Select

    End Sub

    Private Sub FrmCSI_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        SaveSettings()

    End Sub

    '*************
    Private Sub SaveSettings()

        Dim selTreeX As String = selTree

        ' When clearing on exit, a single update with empty section and key is committed and the
        ' geometry is not saved.
        If booClearSettingsOnExit = True Then
            QSSXDSProxy.AddSettingsUpdate("", "", "", "True", False)
            QSSXDSProxy.UpdateSettings()
            Exit Sub
        End If

        ' Keys are prefixed with the current selTree, so with selTree "pyrreq" the X position is
        ' saved as "pyrreqLocX", and each report keeps its own window placement.
        QSSXDSProxy.AddSettingsUpdate("GENERAL", selTreeX & "LocX", Me.Location.X.ToString, selTreeX & "LocX", False)
        QSSXDSProxy.AddSettingsUpdate("GENERAL", selTreeX & "LocY", Me.Location.Y.ToString, selTreeX & "LocY", False)
        QSSXDSProxy.AddSettingsUpdate("GENERAL", selTreeX & "Width", Me.Width.ToString, selTreeX & "Width", False)
        QSSXDSProxy.AddSettingsUpdate("GENERAL", selTreeX & "Height", Me.Height.ToString, selTreeX & "Height", False)

        ' Only the pyrreq and bnrreq controls have a date-interpretation checkbox to persist;
        ' other reports save geometry only.
        Select Case selTreeX
            Case "pyrreq"
                QSSXDSProxy.AddSettingsUpdate("GENERAL", "PYRREQChk", PYRREQ.qchkInterpretDate.Checked.ToString, "PYRREQChk", False)
            Case "bnrreq"
                QSSXDSProxy.AddSettingsUpdate("GENERAL", "BNRREQChk", BNRREQ.qchkInterpretDate.Checked.ToString, "BNRREQChk", False)
            Case Else
                '--Do Nothing
        End Select

        ' The AddSettingsUpdate calls only queue changes; nothing is stored until this commit.
        QSSXDSProxy.UpdateSettings()

    End Sub

    ''' <summary>
    ''' The menu item and toolbar button share this handler. The same command clears a different
    ''' field per report, for example "SSN" on aca100 but "Benefits" on pay328; a selTree not listed
    ''' does nothing.
    ''' </summary>
    Private Sub MnuClearBenefits_Click(sender As Object, e As EventArgs) Handles mnuClearBenefits.Click, tsbClearBenefits.Click

        Dim selTreeX As String = selTree

        Select Case selTreeX
            Case "pay328sd", "pay328ld"
                PAY328.ClearField("Benefits")
            Case "aca100"
                ACA100.ClearField("SSN")
            Case "aca200"
                ACA200.ClearField("Definition")
        End Select

    End Sub

    ''' <summary>
    ''' "pay328sd" and "pay328ld" both map to the single PAY328 control.
    ''' </summary>
    Private Sub MnuClearFiles_Click(sender As Object, e As EventArgs) Handles mnuClearFiles.Click, tsbClearFiles.Click

        Dim selTreeX As String = selTree

        Select Case selTreeX
            Case "pay328sd", "pay328ld"
                PAY328.ClearField("Files")
            Case "aca100"
                ACA100.ClearField("MasterFile")
            Case "aca200"
                ACA200.ClearField("Major")
            Case "sen200"
                SEN200.ClearField("MasterFile")
            Case "per770"
                PER770.ClearField("MasterFile")
        End Select

    End Sub

    Private Sub MnuClearOtherAccounts_Click(sender As Object, e As EventArgs) Handles mnuClearOtherAccounts.Click, tsbClearOtherAccounts.Click

        Dim selTreeX As String = selTree

        Select Case selTreeX
            Case "pay328sd", "pay328ld"
                PAY328.ClearField("Accounts")
            Case "aca100"
                ACA100.ClearField("ClassGrid")
        End Select

    End Sub

    Private Sub MnuClearOtherAll_Click(sender As Object, e As EventArgs) Handles mnuClearOtherAll.Click, tsbClearOtherAll.Click

        Dim selTreeX As String = selTree

        Select Case selTreeX
            Case "pay328sd", "pay328ld"
                PAY328.ClearField("OtherAll")
            Case "aca100"
                ACA100.ClearField("Account")
        End Select

    End Sub

    Private Sub MnuClearOtherSSN_Click(sender As Object, e As EventArgs) Handles mnuClearOtherSSN.Click, tsbClearOtherSSN.Click

        Dim selTreeX As String = selTree

        Select Case selTreeX
            Case "pay328sd", "pay328ld"
                PAY328.ClearField("SSN")
            Case "aca100"
                ACA100.ClearField("Fields")
        End Select

    End Sub

    ''' <summary>
    ''' Only aca100 has a Reports field to clear.
    ''' </summary>
    Private Sub MnuClearReport_Click(sender As Object, e As EventArgs) Handles tsbClearReports.Click, mnuClearReports.Click

        Dim selTreeX As String = selTree

        Select Case selTreeX
            Case "aca100"
                ACA100.ClearField("Reports")
        End Select

    End Sub

    '*************
    Private Sub SavePSN030()

        Dim psnControl As ucPSN030 = PSN030

        Try

            ' PadRight(2) turns a one-character year such as "5" into "5 "; longer text is left as
            ' is.
            Preset.AddBulkTagValue("FY", CStr(psnControl.qtxtYear.Text).PadRight(2, " "), False)
            Preset.AddBulkTagValue("DateFrom", psnControl.qdateStartDate.DateOnScreen.ToString, False)
            Preset.AddBulkTagValue("JC", psnControl.txtJobCode.Text.ToString.PadRight(6, " "), False)

            Dim strTemp(4) As String
            ' The array declared above is replaced by whatever GetValues returns, and the loop
            ' reads indexes 0 to 4, so a shorter result throws and is caught below before
            ' SaveBulkTags runs.
            strTemp = psnControl.ucBU.GetValues(True)

            For intCtr = 0 To 4
                ' Saved as BU1 to BU5, one-based, from the zero-based array.
                Preset.AddBulkTagValue("BU" & CInt(intCtr + 1).ToString, strTemp(intCtr).ToString, False)
            Next

            Preset.AddBulkTagValue("Alpha", psnControl.chkAlphaByLastName.Checked.ToString, False)
            Preset.AddBulkTagValue("Hire", psnControl.chkJobClassHireDate.Checked.ToString, False)
            Preset.AddBulkTagValue("Spread", psnControl.chkParameterForSpreadsheet.Checked.ToString, False)

            Preset.AddBulkTagValue("SSN1", psnControl.qtxtSSN1.Text, False)
            Preset.AddBulkTagValue("SSN2", psnControl.qtxtSSN2.Text, False)
            Preset.AddBulkTagValue("SSN3", psnControl.qtxtSSN3.Text, False)
            Preset.AddBulkTagValue("SSN4", psnControl.qtxtSSN4.Text, False)
            Preset.AddBulkTagValue("SSN5", psnControl.qtxtSSN5.Text, False)
            Preset.AddBulkTagValue("SSN6", psnControl.qtxtSSN6.Text, False)
            Preset.AddBulkTagValue("SSN7", psnControl.qtxtSSN7.Text, False)
            Preset.AddBulkTagValue("SSN8", psnControl.qtxtSSN8.Text, False)
            Preset.AddBulkTagValue("SSN9", psnControl.qtxtSSN9.Text, False)
            Preset.AddBulkTagValue("SSN10", psnControl.qtxtSSN10.Text, False)

            ' Tags queued above are written only by this call, so any exception earlier skips the
            ' save entirely and the catch hides it from the user.
            Preset.SaveBulkTags(PresetSystem, "PSN030", "00", "0001")

        Catch ex As Exception
            'OK
        End Try

    End Sub

End Class
