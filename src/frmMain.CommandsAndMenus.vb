' Turns the report tree's selected node into a lower-case program key and opens that program, the
' report screen, or both. It also prints the screen and sets the option and status labels. Window
' size and position are saved and restored through QSSXDSProxy settings, under keys that
' SaveSettings and ApplySettings must keep matching. The application and fiscal-year dates are
' fetched over EntryPoint._GLSocketProxy and parsed from Declarations.strRetMsg into
' Declarations.APPDateCurFY. The form-level field selectTree keeps its value between clicks, and a
' child form's call to ITerminator ends the process.
Option Strict Off
Option Explicit On
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.ConstantsAndStructures.TELTANORGeneralConstants
Imports TELTANORSystem.ConstantsAndStructures.TELTANORTypeFaceConstants
Imports TELTANORSystem.ConstantsAndStructures.FileIO.TELTANORFileConstants
Imports TELTANORSystem.ConstantsAndStructures.TELTANORDatabaseConstants
Imports TELTANORSystem.TELTANORNetBase.Token
'**************************************************************************************************
'** NAME.............: frmmain.frm
'** ARTICLE.........: Main form
'** VER..............: 2.0.0
'** DATE.CREATED....: 04/11/1998
'** CODE.CATEGORY...: Main
'**************************************************************************************************

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form
    Implements ITerminator

    Private Sub SelectFormToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectFormToolStripMenuItem.Click, tlStrpBttnSelect.Click
        ' The selected node's Tag picks the report code passed to the report screen, lower-cased
        ' (e.g. "PAY800sd" becomes "pay800sd"). If no branch matches, selectTree keeps the value
        ' from the previous click, so the last report is loaded again; before any match it is
        ' Nothing. With no node selected there is no Tag to read, and nothing is opened.
        If tvHRX.SelectedNode Is Nothing Then Exit Sub
        ' Is compares object identity rather than text, so a branch matches only when the Tag is
        ' the same string instance as the literal, as it is when the Tag was set from an interned
        ' literal. Case must also match exactly. Most keys are all upper case, but a few end in
        ' lower case, such as "PAY800sd"; "DEDCSBSD" becomes "dedcsbsd".
        If tvHRX.SelectedNode.Tag Is "ABT400" Then
            selectTree = "abt400"
        ElseIf tvHRX.SelectedNode.Tag Is "ABT920" Then
            selectTree = "abt920"
        ElseIf tvHRX.SelectedNode.Tag Is "ABT910" Then
            selectTree = "abt910"
        ElseIf tvHRX.SelectedNode.Tag Is "BENSUB" Then
            selectTree = "bensub"
        ElseIf tvHRX.SelectedNode.Tag Is "PAYSUB" Then
            selectTree = "paysub"
        ElseIf tvHRX.SelectedNode.Tag Is "PAYSLP" Then
            selectTree = "payslp"
        ElseIf tvHRX.SelectedNode.Tag Is "PAY500" Then
            selectTree = "pay500"
        ElseIf tvHRX.SelectedNode.Tag Is "PAYSHC" Then
            selectTree = "payshc"
        ElseIf tvHRX.SelectedNode.Tag Is "PYRREQ" Then
            selectTree = "pyrreq"
        ElseIf tvHRX.SelectedNode.Tag Is "PAY800sd" Then
            selectTree = "pay800sd"
        ElseIf tvHRX.SelectedNode.Tag Is "PAY800ld" Then
            selectTree = "pay800ld"
        ElseIf tvHRX.SelectedNode.Tag Is "PAY830sd" Then
            selectTree = "pay830sd"
        ElseIf tvHRX.SelectedNode.Tag Is "PAY830ld" Then
            selectTree = "pay830ld"
        ElseIf tvHRX.SelectedNode.Tag Is "PAY832sd" Then
            selectTree = "pay832sd"
        ElseIf tvHRX.SelectedNode.Tag Is "PAY832ld" Then
            selectTree = "pay832ld"
        ElseIf tvHRX.SelectedNode.Tag Is "PAY833sd" Then
            selectTree = "pay833sd"
        ElseIf tvHRX.SelectedNode.Tag Is "PAY833ld" Then
            selectTree = "pay833ld"
        ElseIf tvHRX.SelectedNode.Tag Is "PAY835sd" Then
            selectTree = "pay835sd"
        ElseIf tvHRX.SelectedNode.Tag Is "PAY835ld" Then
            selectTree = "pay835ld"
        ElseIf tvHRX.SelectedNode.Tag Is "PAY836sd" Then
            selectTree = "pay836sd"
        ElseIf tvHRX.SelectedNode.Tag Is "PAY836ld" Then
            selectTree = "pay836ld"
        ElseIf tvHRX.SelectedNode.Tag Is "PAY910" Then
            selectTree = "pay910"
        ElseIf tvHRX.SelectedNode.Tag Is "BNRREQ" Then
            selectTree = "bnrreq"
        ElseIf tvHRX.SelectedNode.Tag Is "BM0200" Then
            selectTree = "bm0200"
        ElseIf tvHRX.SelectedNode.Tag Is "BM0210" Then
            selectTree = "bm0210"
        ElseIf tvHRX.SelectedNode.Tag Is "BM0220" Then
            selectTree = "bm0220"
        ElseIf tvHRX.SelectedNode.Tag Is "BM0230" Then
            selectTree = "bm0230"
        ElseIf tvHRX.SelectedNode.Tag Is "BM0240" Then
            selectTree = "bm0240"
        ElseIf tvHRX.SelectedNode.Tag Is "BM0250" Then
            selectTree = "bm0250"
        ElseIf tvHRX.SelectedNode.Tag Is "BM0260" Then
            selectTree = "bm0260"
        ElseIf tvHRX.SelectedNode.Tag Is "BM0270" Then
            selectTree = "bm0270"
        ElseIf tvHRX.SelectedNode.Tag Is "BM0800" Then
            selectTree = "bm0800"
        ElseIf tvHRX.SelectedNode.Tag Is "BM0810" Then
            selectTree = "bm0810"
        ElseIf tvHRX.SelectedNode.Tag Is "BM0820" Then
            selectTree = "bm0820"
        ElseIf tvHRX.SelectedNode.Tag Is "BM0830" Then
            selectTree = "bm0830"
        ElseIf tvHRX.SelectedNode.Tag Is "BM0850" Then
            selectTree = "bm0850"
        ElseIf tvHRX.SelectedNode.Tag Is "BM0900" Then
            selectTree = "bm0900"
        ElseIf tvHRX.SelectedNode.Tag Is "BM0920" Then
            selectTree = "bm0920"
        ElseIf tvHRX.SelectedNode.Tag Is "BMI010" Then
            selectTree = "bmi010"
        ElseIf tvHRX.SelectedNode.Tag Is "BMI020" Then
            selectTree = "bmi020"
        ElseIf tvHRX.SelectedNode.Tag Is "BMI100" Then
            selectTree = "bmi100"
        ElseIf tvHRX.SelectedNode.Tag Is "DEDCSBSD" Then
            selectTree = "dedcsbsd"
        ElseIf tvHRX.SelectedNode.Tag Is "DEDCSBLD" Then
            selectTree = "dedcsbld"
        ElseIf tvHRX.SelectedNode.Tag Is "DEDCSDSD" Then
            selectTree = "dedcsdsd"
        ElseIf tvHRX.SelectedNode.Tag Is "DEDCSDLD" Then
            selectTree = "dedcsdld"
        ElseIf tvHRX.SelectedNode.Tag Is "CRDCAI" Then
            selectTree = "crdcai"
        ElseIf tvHRX.SelectedNode.Tag Is "DED620SD" Then
            selectTree = "ded620sd"
        ElseIf tvHRX.SelectedNode.Tag Is "DED620LD" Then
            selectTree = "ded620ld"
        ElseIf tvHRX.SelectedNode.Tag Is "DED580LD" Then
            selectTree = "ded580ld"
        ElseIf tvHRX.SelectedNode.Tag Is "DED580SD" Then
            selectTree = "ded580sd"
        ElseIf tvHRX.SelectedNode.Tag Is "PCN300" Then
            selectTree = "pcn300"
        ElseIf tvHRX.SelectedNode.Tag Is "PCN310" Then
            selectTree = "pcn310"
        ElseIf tvHRX.SelectedNode.Tag Is "PCN510" Then
            selectTree = "pcn510"
        ElseIf tvHRX.SelectedNode.Tag Is "PCN610" Then
            selectTree = "pcn610"
        ElseIf tvHRX.SelectedNode.Tag Is "PCN900" Then
            selectTree = "pcn900"
        ElseIf tvHRX.SelectedNode.Tag Is "VLD010" Then
            selectTree = "vld010"
        ElseIf tvHRX.SelectedNode.Tag Is "VLD011" Then
            selectTree = "vld011"
        ElseIf tvHRX.SelectedNode.Tag Is "VLD015" Then
            selectTree = "vld015"
        ElseIf tvHRX.SelectedNode.Tag Is "PAF100" Then
            selectTree = "paf100"
        ElseIf tvHRX.SelectedNode.Tag Is "PAF300" Then
            selectTree = "paf300"
        ElseIf tvHRX.SelectedNode.Tag Is "PAF302" Then
            selectTree = "paf302"
        ElseIf tvHRX.SelectedNode.Tag Is "PAF305" Then
            selectTree = "paf305"
        ElseIf tvHRX.SelectedNode.Tag Is "PYREPT" Then
            selectTree = "pyrept"
        ElseIf tvHRX.SelectedNode.Tag Is "PAY328LD" Then
            selectTree = "pay328ld"
        ElseIf tvHRX.SelectedNode.Tag Is "PAY328SD" Then
            selectTree = "pay328sd"
        ElseIf tvHRX.SelectedNode.Tag Is "PAY329LD" Then
            selectTree = "pay329ld"
        ElseIf tvHRX.SelectedNode.Tag Is "PAY329SD" Then
            selectTree = "pay329sd"
        ElseIf tvHRX.SelectedNode.Tag Is "DE6PRELD" Then
            selectTree = "de6preld"
        ElseIf tvHRX.SelectedNode.Tag Is "DE6PRESD" Then
            selectTree = "de6presd"
        ElseIf tvHRX.SelectedNode.Tag Is "DE9PRELD" Then
            selectTree = "de9preld"
        ElseIf tvHRX.SelectedNode.Tag Is "DE9PRESD" Then
            selectTree = "de9presd"
        ElseIf tvHRX.SelectedNode.Tag Is "CRD132XD" Then
            selectTree = "crd132xd"
        ElseIf tvHRX.SelectedNode.Tag Is "PRT200" Then
            selectTree = "prt200"
        ElseIf tvHRX.SelectedNode.Tag Is "PRT300" Then
            selectTree = "prt300"
        ElseIf tvHRX.SelectedNode.Tag Is "PYCFTD" Then
            selectTree = "pycftd"
        ElseIf tvHRX.SelectedNode.Tag Is "PDR100SD" Then
            selectTree = "pdr100sd"
        ElseIf tvHRX.SelectedNode.Tag Is "PDR100LD" Then
            selectTree = "pdr100ld"
        ElseIf tvHRX.SelectedNode.Tag Is "PAY580" Then
            selectTree = "pay580"
        ElseIf tvHRX.SelectedNode.Tag Is "ABT600" Then
            selectTree = "abt600"
        ElseIf tvHRX.SelectedNode.Tag Is "ABT650" Then
            selectTree = "abt650"
        ElseIf tvHRX.SelectedNode.Tag Is "ABT660" Then
            selectTree = "abt660"
        ElseIf tvHRX.SelectedNode.Tag Is "ABT500" Then
            selectTree = "abt500"
        ElseIf tvHRX.SelectedNode.Tag Is "ABT930" Then
            selectTree = "abt930"
        ElseIf tvHRX.SelectedNode.Tag Is "ABT990" Then
            selectTree = "abt990"
        ElseIf tvHRX.SelectedNode.Tag Is "JH0010" Then
            selectTree = "jh0010"
        ElseIf tvHRX.SelectedNode.Tag Is "JH0100" Then
            selectTree = "jh0100"
        ElseIf tvHRX.SelectedNode.Tag Is "JH0200" Then
            selectTree = "jh0200"
        ElseIf tvHRX.SelectedNode.Tag Is "JH0900" Then
            selectTree = "jh0900"
        ElseIf tvHRX.SelectedNode.Tag Is "PAYHEAMR" Then
            selectTree = "payheamr"
        ElseIf tvHRX.SelectedNode.Tag Is "PAYHEASC" Then
            selectTree = "payheasc"
        ElseIf tvHRX.SelectedNode.Tag Is "PYC010" Then
            selectTree = "pyc010"
        ElseIf tvHRX.SelectedNode.Tag Is "PYCSUB" Then
            selectTree = "pycsub"
        ElseIf tvHRX.SelectedNode.Tag Is "PAT030" Then
            selectTree = "pat030"
        ElseIf tvHRX.SelectedNode.Tag Is "PAT010" Then
            selectTree = "pat010"
        ElseIf tvHRX.SelectedNode.Tag Is "PAT040" Then
            selectTree = "pat040"
        ElseIf tvHRX.SelectedNode.Tag Is "PAT100" Then
            selectTree = "pat100"
        ElseIf tvHRX.SelectedNode.Tag Is "PAT200" Then
            selectTree = "pat200"
        ElseIf tvHRX.SelectedNode.Tag Is "PAT300" Then
            selectTree = "pat300"
        ElseIf tvHRX.SelectedNode.Tag Is "PAT400" Then
            selectTree = "pat400"
        ElseIf tvHRX.SelectedNode.Tag Is "PAT500" Then
            selectTree = "pat500"
        ElseIf tvHRX.SelectedNode.Tag Is "PAT510" Then
            selectTree = "pat510"
        ElseIf tvHRX.SelectedNode.Tag Is "PAT520" Then
            selectTree = "pat520"
        ElseIf tvHRX.SelectedNode.Tag Is "PL0600" Then
            selectTree = "pl0600"
        ElseIf tvHRX.SelectedNode.Tag Is "PRD010" Then
            selectTree = "prd010"
        ElseIf tvHRX.SelectedNode.Tag Is "PRD100" Then
            selectTree = "prd100"
        ElseIf tvHRX.SelectedNode.Tag Is "PRD110" Then
            selectTree = "prd110"
        ElseIf tvHRX.SelectedNode.Tag Is "PRD120" Then
            selectTree = "prd120"
        ElseIf tvHRX.SelectedNode.Tag Is "PE0910" Then
            selectTree = "pe0910"
        ElseIf tvHRX.SelectedNode.Tag Is "APY330" Then
            selectTree = "apy330"
        ElseIf tvHRX.SelectedNode.Tag Is "APY331" Then
            selectTree = "apy331"
        ElseIf tvHRX.SelectedNode.Tag Is "CRDISP" Then
            selectTree = "crdisp"
        ElseIf tvHRX.SelectedNode.Tag Is "PAY652CY" Then
            selectTree = "pay652cy"
        ElseIf tvHRX.SelectedNode.Tag Is "PL0620" Then
            selectTree = "pl0620"
        ElseIf tvHRX.SelectedNode.Tag Is "ABTI10" Then
            selectTree = "abti10"
        ElseIf tvHRX.SelectedNode.Tag Is "ABTI20" Then
            selectTree = "abti20"
        ElseIf tvHRX.SelectedNode.Tag Is "ACA100" Then
            selectTree = "aca100"
        ElseIf tvHRX.SelectedNode.Tag Is "SMLOAD" Then
            selectTree = "smload"
        End If
        ' These programs have forms of their own, which the command line opens for the same key.
        If {"jh0010", "pat010", "pat030", "pat040", "prd010", "crdisp"}.Contains(selectTree) Then
            ' Returning here keeps frmReport untouched for these six keys. For example, a node
            ' tagged "PAT010" gives "pat010", which opens only its own program.
            EntryPoint.LoadProgram(selectTree)
            Exit Sub
        End If
        ' These report programs load lists of their own, as the command line does for them.
        If {"pycsub", "jh0100", "prd100", "prd110", "prd120"}.Contains(selectTree) Then EntryPoint.LoadProgram(selectTree)
        ' Every key not in the first list arrives here, including a key repeated from an earlier
        ' click, or Nothing if no click has matched yet.
        frmReport.LoadSelection(selectTree)
        ' frmReport is the form's default instance, so repeated clicks reload selections into the
        ' same window rather than opening new ones.
        frmReport.Show()
    End Sub

    Private Sub Toggle()

    End Sub

    Private Sub cmdSearch()

    End Sub

    Private Sub cmdInspect()

    End Sub

    Private Sub cmdDelete()

    End Sub

    Private Sub cmdPrintScreen()
        TELTANORFormPrinter.PrintForm(Me, True, True)
        ' The status text is set only after PrintForm returns, so it is not shown until the print
        ' call has finished.
        modValidations.StatusBarSetMSG(tslStatus, "Screen print has been routed to local printer")
    End Sub

    Private Sub cmdChange()

    End Sub

    Private Sub cmdClearFields()

    End Sub

    Private Sub cmdReport()

    End Sub


    Protected Friend Sub SetOption(ByVal Optionin As Integer)
        Try
            ' Only 1 to 4 change the label; any other value leaves the previous option text in
            ' place.
            Select Case Optionin
                Case 1
                    tspOption.Text = "Add"
                Case 2
                    tspOption.Text = "Change"
                Case 3
                    tspOption.Text = "Delete"
                Case 4
                    tspOption.Text = "Inspect"
            End Select
        Catch ex As Exception
            ' The exception is not rethrown, so a failure setting the label is swallowed after the
            ' break.
            System.Diagnostics.Debugger.Break()
        End Try
    End Sub
    Protected Friend Sub DisplayStatus(ByVal message As String)
        Try

            ' Failures here take the same break-and-continue path as SetOption, and the caller is
            ' never told of them.
            tslStatus.Text = message
        Catch ex As Exception
            System.Diagnostics.Debugger.Break()
        End Try
    End Sub

    Protected Friend Sub SaveSettings()
        Dim strT As String
        ' When the clear flag is set, one update with empty section, key and value is committed
        ' and the method returns, so the window size and position are not saved on that run.
        If Declarations.booClearSettingsOnExit Then
            QSSXDSProxy.AddSettingsUpdate("", "", "", True, False)
            QSSXDSProxy.UpdateSettings()
            Exit Sub
        End If
        strT = CStr(Me.Height)
        ' Only this first entry passes True as its last argument; the other three pass False.
        ' UpdateSettings follows the adds in both branches.
        QSSXDSProxy.AddSettingsUpdate("GENERAL", "frmMain-HEIGHT", strT, "main form - HEIGHT", True)
        strT = CStr(Me.Width)
        QSSXDSProxy.AddSettingsUpdate("GENERAL", "frmMain-WIDTH", strT, "main form - WIDTH", False)
        ' The TOP key stores Location.X and the LEFT key stores Location.Y. ApplySettings reads
        ' them back the same way, so a form at X=120, Y=80 saves "120" and "80" and returns to
        ' X=120, Y=80. Changing the pairing in one method only would swap the axes.
        strT = CStr(Me.Location.X)
        QSSXDSProxy.AddSettingsUpdate("GENERAL", "frmMain-TOP", strT, "main form - Top", False)
        strT = CStr(Me.Location.Y)
        QSSXDSProxy.AddSettingsUpdate("GENERAL", "frmMain-LEFT", strT, "main form - Left", False)
        ' All four values are handed over together here, after the adds have built them up.
        QSSXDSProxy.UpdateSettings()

    End Sub

    Friend Sub ApplySettings()

        ' The empty Catch means the first value that fails, such as a stored height CInt cannot
        ' convert, skips every later step. Width, location and the sizing check are then left as
        ' they were.
        Try
            'THIS WILL APPLY SETTINGS TO THE FORM. IF LOADING A MDI FILE OPEN FOR  MINIMIZED IF NOT
            'NORMAL
            Dim tmppoint As New Point
            ' Each read passes a literal as its third argument: 597 for height, 818 for width and
            ' 0 for each position value. The keys are written in upper case here but in mixed case
            ' in SaveSettings.
            Me.Height = CInt(QSSXDSProxy.SettingValue("GENERAL", "FRMMAIN-HEIGHT", "597"))
            Me.Width = CInt(QSSXDSProxy.SettingValue("GENERAL", "FRMMAIN-WIDTH", "818"))
            tmppoint.X = CInt(QSSXDSProxy.SettingValue("GENERAL", "FRMMAIN-TOP", "0"))
            tmppoint.Y = CInt(QSSXDSProxy.SettingValue("GENERAL", "FRMMAIN-LEFT", "0"))
            ' Point is a structure, so X and Y are filled in on the local copy first and then
            ' assigned as a whole; setting Me.Location.X directly would not move the form.
            Me.Location = tmppoint
            QSSXDSProxy.SettingValue("GENERAL", "DEFAULTTAB", "0")
            ' This runs last, after size and location are restored, so it checks the restored
            ' values rather than the designer ones.
            CoreRoutines.ValidateFormSizing(Me, 400, 300, 0, 0, -1, -1, -1, -1)
        Catch

        End Try

    End Sub

    ''' <summary>
    ''' The response flag is cleared before the command is sent, so a True left over from an earlier
    ''' command is not taken as this reply. The method then waits on Generic.ServerResponse and
    ''' parses strRetMsg only if both the response and booValidRecord flags are True.
    ''' </summary>
    Friend Sub GetAppDates()
        'ok get the application dates
        Declarations.booServerResponse = False
        ' Command "36"/"01" is sent for TELTANORClass.UserYear. The reply is expected in
        ' Declarations.strRetMsg, and booValidRecord must be True before it is parsed.
        EntryPoint._GLSocketProxy.SendCommand((New TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures.ServerCommandInfo(EntryPoint._GLSocketProxy.TaskInfo, "36", "01", "00", "N", TELTANORClass.UserYear)))

        ' The wait message is shown after the send and before the wait, and it is cleared at the
        ' end on every path.
        modValidations.StatusBarSetMSG(tslStatus, "Retrieving Application Dates, Please Wait...")
        If Generic.ServerResponse(Declarations.booServerResponse) Then
            ' Character layout read from strRetMsg: 0–1 the year number, 2–9 the application date,
            ' 10–17 the fiscal-year start, 18–25 the end. Each date is a 4-character year followed
            ' by two 2-character parts. A reply shorter than 26 characters makes Substring throw,
            ' and no handler here catches it.
            If Declarations.booValidRecord Then
                'Should be good to map to the structure
                If IsNumeric(Declarations.strRetMsg.Substring(0, 2)) = True Then Declarations.APPDateCurFY.fy_no = CInt(Declarations.strRetMsg.Substring(0, 2))
                ' The text is built from characters 6–7, then 8–9, then the year at 2–5, joined by
                ' slashes. IsDate and CDate read it by the current culture's date order. Each
                ' field is set only when its check passes, so a failed piece leaves the earlier
                ' APPDateCurFY value unchanged.
                If IsDate(Declarations.strRetMsg.Substring(6, 2) & "/" & Declarations.strRetMsg.Substring(8, 2) & "/" & Declarations.strRetMsg.Substring(2, 4)) = True Then Declarations.APPDateCurFY.App_date = CDate(Declarations.strRetMsg.Substring(6, 2) & "/" & Declarations.strRetMsg.Substring(8, 2) & "/" & Declarations.strRetMsg.Substring(2, 4))
                ' Mid is 1-based and Substring is 0-based, so Mid(s, 15, 2) and Substring(14, 2)
                ' read the same two characters. The check and the conversion therefore see
                ' identical text; the same holds for the end date below.
                If IsDate(Mid(Declarations.strRetMsg, 15, 2) & "/" & Mid(Declarations.strRetMsg, 17, 2) & "/" & Mid(Declarations.strRetMsg, 11, 4)) = True Then Declarations.APPDateCurFY.fy_date_beg = CDate(Declarations.strRetMsg.Substring(14, 2) & "/" & Declarations.strRetMsg.Substring(16, 2) & "/" & Declarations.strRetMsg.Substring(10, 4))
                If IsDate(Mid(Declarations.strRetMsg, 23, 2) & "/" & Mid(Declarations.strRetMsg, 25, 2) & "/" & Mid(Declarations.strRetMsg, 19, 4)) = True Then Declarations.APPDateCurFY.fy_date_end = CDate(Declarations.strRetMsg.Substring(22, 2) & "/" & Declarations.strRetMsg.Substring(24, 2) & "/" & Declarations.strRetMsg.Substring(18, 4))

            End If
        End If
        ' This clears the status on every path, including no reply or an invalid record.
        modValidations.StatusBarClearMsg(tslStatus)
    End Sub

    ''' <summary>
    ''' Sender and reason are not read. Environment.Exit ends the process at once with exit code 0,
    ''' without the form's normal close sequence.
    ''' </summary>
    Public Sub TerminateApplication(sender As Object, reason As String) Implements ITerminator.TerminateApplication
        'some error in an MDI CHILD HAS OCCURED..CLOSE THE APPLICATION
        Environment.Exit(0)
    End Sub

    Private Sub tsMain_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles tsMain.ItemClicked

    End Sub

    Private Sub ProcessToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub mnuClearFields_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub mnuSearch_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub mnuDelete_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub mnuChange_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub mnuAdd_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub mnuInspect_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub mnuPrintScreen_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub SSTMain_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub mnuClearSettings_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub GridOutputToolStripMenuItem_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub tvHRX_RightToLeftLayoutChanged(sender As Object, e As EventArgs) Handles tvHRX.RightToLeftLayoutChanged

    End Sub

    Private Sub tvHRX_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles tvHRX.AfterSelect

    End Sub

End Class
