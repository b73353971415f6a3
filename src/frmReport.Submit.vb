' Validates the report options entered for the selected report tree and, when they pass, has that
' tree's parameter control build the command text. It then sends the command to the HR server and
' waits for the reply. Submit dispatches on selTree: each branch runs that tree's check functions,
' stops at the first failure, clears the message line and calls the tree's Send method with
' strCommand. After the dispatch, a second lookup on selTree picks the option level. The shared
' EntryPoint task information is stamped and the command goes out through
' EntryPoint._HRSocketProxy. The method then pumps Windows messages until _IsSearching and
' _IsProcessing are both false, so callbacks such as ProcessReport can run while Submit is still
' on the stack.
Imports System.Drawing.Printing
Imports System.IO
Imports TELTANORNetRestClients
Imports TELTANORNetRestClients.DTO
Imports TELTANORNetRestClients.REST
Imports QSSNETShared.ApplicationConfig
Imports QSSNETShared.AuditLog
Imports QSSNETShared.DocumentMaintenance
Imports QSSNETShared.LogonSessions
Imports QSSNETShared.ReportLevels
Imports QSSNETShared.Utilities
Imports TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures
Imports TELTANORSystem.Controls

Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

#Region "Submit Procedures"
    ''' <summary>
    ''' Submits the current report. A failed check leaves the method early, before anything is sent,
    ''' so the user can correct the field and submit again. The check functions differ in sense.
    ''' Most return True when something is wrong and are tested directly. Others are tested with Not
    ''' and therefore return True when the input is acceptable. Changing a branch from one pattern
    ''' to the other without changing its function would send bad requests and block good ones.
    ''' </summary>
    Private Sub Submit()
        ' Holds the command text. It starts empty and is handed to the selected control's Send.
        ' Because it is a String, the text placed in ServerCommandInfo at the end can only be
        ' non-empty if that Send takes it ByRef and fills it.
        Dim strCommand As String = ""

        ' Resets the job script counter and empties the job script window, so entries from an
        ' earlier submission are not mixed with this one.
        intJobScriptEntries = 0
        frmJobScript.RichTextBox1.Clear()
        ' Moving focus to a dummy control takes it off whatever field the user was editing. That
        ' lets the field's Leave and Validating handlers run before the checks below read its
        ' value.
        txtfocusdummy.Focus()

        'Code to check if all required information has been entered under
        'each reporting tree.
        If selTree = "abt400" Then
            ' For abt400 the date and combo box checks apply in every case. OrElse stops at the
            ' first check that returns True, so the later ones do not run once one has failed.
            If CheckDate() OrElse CheckCmbBox400() Then
                Exit Sub
            ElseIf UcABT4001.qrdBttnL.Checked Then
                If CheckRollCode() Then
                    Exit Sub
                ElseIf CheckLvGpCode() Then
                    Exit Sub
                End If
            Else
                If CheckSdlCode() OrElse CheckAcSch() Then
                    Exit Sub
                End If
            End If

            'If everything has been entered to build the command, then call the
            'specific routine to build the post command and send it.
            DisplayMsg("")
            ' The command is built by ucABT400, a different member from UcABT4001, whose radio
            ' button chose the checks above.
            ucABT400.Send(strCommand)
        ElseIf selTree = "abt920" Then
            ' The four abt920 checks run left to right and stop at the first True. For example,
            ' the reset code and the date are only looked at once the combo box and the level
            ' group code have passed.
            If CheckCmbBox920() OrElse CheckLvGpCode() OrElse CheckResetCode() OrElse
               CheckDate920() Then
                Exit Sub
            End If
            ' The message line is cleared only after every check has passed. A message left by a
            ' failed check, such as the file message in the crdcai branch, therefore stays on
            ' screen. Every branch keeps this order.
            DisplayMsg("")
            ABT920.Send(strCommand)
        ElseIf selTree = "abt910" Then
            ' ValidateChildren runs the Validating handlers of the child controls, but its Boolean
            ' result is not used here. abt910 goes on to its own four checks whatever that result
            ' is. Later trees such as pl0620 exit when it returns False.
            ValidateChildren()
            If CheckConvertBal() OrElse CheckLvGp() OrElse CheckMap() OrElse CheckABT910() Then
                Exit Sub
            End If
            DisplayMsg("")
            ABT910.Send(strCommand)
        ElseIf selTree = "paysub" Then
            ' paysub chains nine checks, and their order decides which problem is caught first,
            ' since only the first failing check runs. CheckCtrlGpCode, CheckPayCode,
            ' CheckPayLocation and CheckRetSystem are shared with the pay500 and payshc branches,
            ' so a change to one of them affects all three trees.
            If CheckPaysub1() OrElse CheckPaysub1RptSelect() OrElse CheckCtrlGpCode() _
                OrElse CheckPayCode() OrElse CheckPayLocation() OrElse CheckRetSystem() _
                OrElse CheckPayType() OrElse CheckComType() OrElse CheckSnapshot() Then
                Exit Sub
            End If
            DisplayMsg("")
            ' paysub, pay500, payslp and payshc build their command through SendPage4 rather than
            ' Send. It receives the same strCommand variable.
            PAYSUB1.SendPage4(strCommand)
        ElseIf selTree = "pay500" Then
            If CheckPay500() OrElse CheckCtrlGpCode() OrElse CheckPayCode() OrElse
               CheckPayLocation() OrElse CheckRetSystem() Then
                Exit Sub
            End If
            DisplayMsg("")
            PAY500.SendPage4(strCommand)
        ElseIf selTree = "payslp" Then
            If CheckPayslp() Then
                Exit Sub
            End If
            DisplayMsg("")
            PAYSLP.SendPage4(strCommand)
        ElseIf selTree = "payshc" Then
            If CheckPayshc() OrElse CheckPayshcRptSelect() OrElse CheckCtrlGpCode() OrElse
               CheckPayCode() OrElse CheckPayLocation() OrElse CheckRetSystem() OrElse CheckPayType() Then
                Exit Sub
            End If
            DisplayMsg("")
            PAYSHC.SendPage4(strCommand)
        ElseIf selTree = "pyrreq" Then
            If CheckPyrreq() Then
                Exit Sub
            End If
            DisplayMsg("")
            ' pyrreq does not appear in the level list after the dispatch. The same holds for
            ' abt400, abt920, paysub, pay500, payslp, payshc and bnrreq, so their commands go out
            ' with option level "02". bensub, just below, is listed and gets "04".
            PYRREQ.Send(strCommand)
        ElseIf selTree = "bensub" Then
            If CheckBensub() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucBENSUB.Send(strCommand)
        ElseIf selTree = "bnrreq" Then
            If CheckBnrreq() Then
                Exit Sub
            End If
            DisplayMsg("")
            BNRREQ.Send(strCommand)
        ElseIf selTree = "bm0200" Then
            If CheckBm0200() Then
                Exit Sub
            End If
            DisplayMsg("")
            uctBM0200.Send(strCommand)
        ElseIf selTree = "bm0210" Then
            If CheckBm0210() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucBM0210.Send(strCommand)
        ElseIf selTree = "abt500" Then
            If CheckABT500() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucABT500.Send(strCommand)
        ElseIf selTree = "abt600" Then
            ' abt600 runs no checks and goes straight to Send. So do bm0240, bm0250, bm0270,
            ' pdr100sd/ld, pay580, pyc010, pat100 to pat400, pat520 and prd100/110/120, so any
            ' field rules for those trees must live in their controls.
            DisplayMsg("")
            ucABT600.Send(strCommand)
        ElseIf selTree = "abt650" Then
            If CheckABT650() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucABT650.Send(strCommand)
        ElseIf selTree = "abt660" Then
            If CheckABT660() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucABT660.Send(strCommand)
        ElseIf selTree = "abt930" Then
            If CheckABT930() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucABT930.Send(strCommand)
        ElseIf selTree = "abt990" Then
            If CheckABT990() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucABT990.Send(strCommand)
        ElseIf selTree = "abt998" Then
            If CheckABT998() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucABT998.Send(strCommand)
        ElseIf selTree = "jh0100" Then
            If CheckJH0100() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucJH0100.Send(strCommand)
        ElseIf selTree = "jh0200" Then
            If CheckJH0200() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucJH0200.Send(strCommand)
        ElseIf selTree = "jh0900" Then
            If CheckJH0900() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucJH0900.Send(strCommand)
        ElseIf selTree = "payheamr" Or selTree = "payheasc" Then
            If CheckPAYHEAMR() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucPAYHEAMR.Send(strCommand)
        ElseIf selTree = "paygccsc" Then
            If CheckPAYGCCSC() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucPAYGCCSC.Send(strCommand)
        ElseIf selTree = "paygcc" Then
            If CheckPAYGCC() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucPAYGCC.Send(strCommand)
        ElseIf selTree = "bmgafi" Then
            ' This check is inverted relative to the bm checks around it. CheckBMGAFI is treated
            ' as returning True when the input is acceptable, so a False result stops the submit.
            If Not CheckBMGAFI() Then        'X5
                Exit Sub
            End If
            DisplayMsg("")
            ucBMGAMFidelity.Send(strCommand)
        ElseIf selTree = "bm0220" Then
            If CheckBm0220() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucBM0220.Send(strCommand)
        ElseIf selTree = "bm0230" Then
            If CheckBm0230() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucBM0230.Send(strCommand)
        ElseIf selTree = "bm0240" Then
            DisplayMsg("")
            ucBM0240.Send(strCommand)
        ElseIf selTree = "bm0250" Then
            DisplayMsg("")
            ucBM0250.Send(strCommand)
        ElseIf selTree = "bm0260" Then
            If CheckBm0260() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucBM0260.Send(strCommand)
        ElseIf selTree = "bm0270" Then
            DisplayMsg("")
            ucBM0270.Send(strCommand)
        ElseIf selTree = "bm0400" Then
            If CheckBM0400() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucBM0400.Send(strCommand)
        ElseIf selTree = "bm0410" Then
            If CheckBM0410() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucBM0410.Send(strCommand)
        ElseIf selTree = "bm0800" Then
            If CheckBm0800() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucBM0800.Send(strCommand)
        ElseIf selTree = "bm0810" Then
            If CheckBm0810() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucBM0810.Send(strCommand)
        ElseIf selTree = "bm0820" Then
            If CheckBm0820() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucBM0820.Send(strCommand)
        ElseIf selTree = "bm0830" Then
            If CheckBm0830() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucBM0830.Send(strCommand)
        ElseIf selTree = "bm0850" Then
            If CheckBm0850() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucBM0850.Send(strCommand)
        ElseIf selTree = "bm0900" Then
            If CheckBm0900() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucBM0900.Send(strCommand)
        ElseIf selTree = "bm0920" Then
            If CheckBm0920() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucBM0920.Send(strCommand)
        ElseIf selTree = "bmi010" Then
            If Checkbmi010() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucBMI010.Send(strCommand)
        ElseIf selTree = "bmi020" Then        'FT6441
            If CheckBMI020() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucBMI020.Send(strCommand)
        ElseIf selTree = "bmi100" Then        'HD2434
            If CheckBmi100() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucBMI100.Send(strCommand)
        ElseIf selTree = "ded620ld" Or selTree = "ded620sd" Then
            ' The ded620, ded622, ded700, dedcsb and dedcsd checks are all tested with Not. Each
            ' returns True when the options are complete.
            If Not CheckDED620() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucDED620.Send(strCommand)
        ElseIf selTree = "ded622ld" Or selTree = "ded622sd" Then        'X6
            If Not CheckDED622() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucDED622.Send(strCommand)
        ElseIf selTree = "ded700cn" Then        'X5
            If Not CheckDED700() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucDED700.Send(strCommand)
        ElseIf selTree = "dedcsbsd" Or selTree = "dedcsbld" Then
            If Not CheckDEDCSB() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucDEDCSB.Send(strCommand)
        ElseIf selTree = "dedcsdsd" Or selTree = "dedcsdld" Then
            If Not CheckDEDCSD() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucDEDCSD.Send(strCommand)
        ElseIf selTree = "crdcai" Then        'HD5276
            'QDBI-646 6/09/2015
            Dim sFileList() As String
            Dim vValueList() As String
            Dim ix As Integer
            ' Before its own option checks, crdcai confirms that the file named in qtxtCredFile
            ' exists. It uses EntryPoint._MySocketProxy, not the HR proxy used for the final send.
            ' Servers whose ServerDataType is anything other than "QDBI" are checked with
            ' CheckCTCFile. QDBI servers go through CheckFileQDBI with the two lists built below.
            If EntryPoint._MySocketProxy.ServerDataType <> "QDBI" Then
                If Not CheckCTCFile(EntryPoint._MySocketProxy, CRDCAI.qtxtCredFile.Text) Then
                    DisplayMsg("NONEXISTENT PERMANENT FILE")
                    Exit Sub
                End If
            Else
                ' ReDim with an upper bound of 5 gives each array six elements, indices 0 to 5.
                ' Only the first two positions get a name and a value. Positions 2 to 4 are set to
                ' empty strings, and index 5 is not assigned here, so it holds Nothing.
                ReDim sFileList(5), vValueList(5)
                sFileList(0) = "xfr"
                vValueList(0) = "03"
                sFileList(1) = "CTCDATA"
                vValueList(1) = "07"
                For ix = 2 To 4
                    sFileList(ix) = ""
                    vValueList(ix) = ""
                Next
                ' The name is first looked up exactly as typed and, only if that fails, again in
                ' upper case. The file is reported missing only when both lookups fail.
                If Not CheckFileQDBI(EntryPoint._MySocketProxy, CRDCAI.qtxtCredFile.Text, sFileList, vValueList) Then
                    If Not CheckFileQDBI(EntryPoint._MySocketProxy, CRDCAI.qtxtCredFile.Text.ToUpper, sFileList, vValueList) Then
                        DisplayMsg("NONEXISTENT PERMANENT FILE")
                        Exit Sub
                    Else
                        ' When only the upper-case lookup succeeded, the text box is rewritten in
                        ' upper case, so CheckCRDCAI and ucCRDCAI work with the name that was
                        ' found. For example, "ctcfile" fails as typed, "CTCFILE" is found, and
                        ' the box then shows "CTCFILE".
                        CRDCAI.qtxtCredFile.Text = CRDCAI.qtxtCredFile.Text.ToUpper
                    End If
                End If
            End If
            ' The file test runs before CheckCRDCAI, so a missing file is reported even when other
            ' crdcai fields are also incomplete. CheckCRDCAI is another check that returns True on
            ' success.
            If Not CheckCRDCAI() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucCRDCAI.Send(strCommand)
        ElseIf selTree = "cvrp20" Then    'X3
            If CheckCVRP20() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucCVRP20.Send(strCommand)
        ElseIf selTree = "paf100" Then        'X3
            If CheckPAF100() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucPAF100.Send(strCommand)
        ElseIf selTree = "paf300" Or selTree = "paf302" Then        'X5 26752
            If CheckPAF300() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucpaf300.Send(strCommand)
        ElseIf selTree = "paf305" Then        'HD ? add in X6
            If CheckPAF305() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucPAF305.Send(strCommand)
        ElseIf selTree = "pyrept" Then        'X4
            If CheckPYREPT() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucPYREPT.Send(strCommand)
        ElseIf selTree = "pay328ld" Or selTree = "pay328sd" Then            'X7 28465
            If CheckPAY328() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucPAY328.Send(strCommand)
        ElseIf selTree = "pay329ld" Or selTree = "pay329sd" Then        'X7 23921
            'FT6361
            If CheckPAY329() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucPAY329.Send(strCommand)
        ElseIf selTree = "pay021" Then
            If CheckPAY021() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucPay021.Send(strCommand)
        ElseIf selTree = "pay800ld" Or selTree = "pay800sd" Then
            If CheckPAY800() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucPAY800.Send(strCommand)
        ElseIf selTree = "pay802ld" Or selTree = "pay802sd" Then        'X7 7882
            If CheckPAY802() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucPAY802.Send(strCommand)
        ElseIf selTree = "pay830sd" Or selTree = "pay830ld" Then
            If CheckPAY830() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucPay830.Send(strCommand)
        ElseIf selTree = "pay832sd" Or selTree = "pay832ld" Then        'X7 7882
            If CheckPAY832() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucPAY832.Send(strCommand)
        ElseIf selTree = "pay833ld" Or selTree = "pay833sd" Then        'X7 7882
            If CheckPAY833() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucPAY833.Send(strCommand)
        ElseIf selTree = "pay835ld" Or selTree = "pay835sd" Then        'X7 7880
            If CheckPAY835() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucPAY835.Send(strCommand)
        ElseIf selTree = "pay836ld" Or selTree = "pay836sd" Then        'X7 7880
            If CheckPAY836() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucPAY836.Send(strCommand)
        ElseIf selTree = "pay910" Then        'X5 19031
            If CheckPAY910() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucPAY910.Send(strCommand)
        ElseIf selTree = "pcn300" Or selTree = "pcn310" Then        'FT6441
            ' pcn300 and pcn310 share ucPCN300, while the eg trees use their own checks and
            ' controls. Every pcn check in this method, eg or not, is tested with Not and returns
            ' True when the input is acceptable.
            If Not CheckPCN300() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucPCN300.Send(strCommand)
        ElseIf selTree = "pcn300eg" Or selTree = "pcn310eg" Then        'HD3330 07/2/2008
            If Not CheckPCN300EG() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucPCN300EG.Send(strCommand)
        ElseIf selTree = "vld010" Then        'X3
            ' The vld010, vld011 and vld015 checks also use the Not pattern, unlike the pay and
            ' paf checks just above.
            If Not CheckVLD010() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucVLD010.Send(strCommand)
        ElseIf selTree = "vld011" Then        'HD6108
            If Not CheckVLD011() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucVLD011.Send(strCommand)
        ElseIf selTree = "vld015" Then
            If Not CheckVLD015() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucVLD015.Send(strCommand)
        ElseIf selTree = "de6preld" Or selTree = "de6presd" Then        'X7 30747, 18649
            ' Tree names and control names do not always match. de6preld/de6presd use CheckDE6SUB
            ' and ucDE6SUB, while de9preld/de9presd use CheckDE9PRE and ucDE9PRE.
            If CheckDE6SUB() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucDE6SUB.Send(strCommand)
        ElseIf selTree = "de9preld" Or selTree = "de9presd" Then        'X7 30747, 18649
            If CheckDE9PRE() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucDE9PRE.Send(strCommand)
        ElseIf selTree = "pcn510" Then        'HD6499
            If Not CheckPCN510() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucPCN510.Send(strCommand)
        ElseIf selTree = "pcn510eg" Then        'HD6499
            If Not CheckPCN510EG() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucPCN510EG.Send(strCommand)
        ElseIf selTree = "pcn610" Then        'X5 21661
            If Not CheckPCN610() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucPCN610.Send(strCommand)
        ElseIf selTree = "pcn610eg" Then        'HD ? ADD
            If Not CheckPCN610EG() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucPCN610EG.Send(strCommand)
        ElseIf selTree = "pcn900" Then        'HD6499
            If Not CheckPCN900() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucPCN900.Send(strCommand)
        ElseIf selTree = "pcn900eg" Then        'X5 21661
            If Not CheckPCN900EG() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucPCN900EG.Send(strCommand)
        ElseIf selTree = "crd132xd" Then        'X5 18825
            ' CheckCRD132XD, CheckPYXRETYM and CheckPRTSUB all follow the Not pattern. prt200 and
            ' prt300 share ucPRTSUB.
            If Not CheckCRD132XD() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucCRD132xd.Send(strCommand)
        ElseIf selTree = "pyxretym" Then
            If Not CheckPYXRETYM() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucPYXRETYM.Send(strCommand)
        ElseIf selTree = "prt200" Or selTree = "prt300" Then        'X7 26794
            If Not CheckPRTSUB() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucPRTSUB.Send(strCommand)
        ElseIf selTree = "pycftd" Then        'HD7106
            ' From pycftd onward the checks return True on failure again, until the aca100 branch.
            If CheckPYCFTD() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucPYCFTD.Send(strCommand)
        ElseIf selTree = "pdr100sd" Or selTree = "pdr100ld" Then
            DisplayMsg("")
            ucPDR100.Send(strCommand)
        ElseIf selTree = "pay580" Then        'X5 22886
            DisplayMsg("")
            ucPAY580.Send(strCommand)
        ElseIf selTree = "pyc010" Then        'HD7632
            DisplayMsg("")
            ucPYC010.Send(strCommand)
        ElseIf selTree = "pat100" Then
            DisplayMsg("")
            ucPAT100.Send(strCommand)
        ElseIf selTree = "pat200" Then
            DisplayMsg("")
            ucPAT200.Send(strCommand)
        ElseIf selTree = "pat300" Then
            DisplayMsg("")
            ucPAT300.Send(strCommand)
        ElseIf selTree = "pat400" Then
            DisplayMsg("")
            ucPAT400.Send(strCommand)
        ElseIf selTree = "pat500" Then
            If CheckPAT500() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucPAT500.Send(strCommand)
        ElseIf selTree = "pat510" Then        'EI-1028
            If CheckPAT510() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucPAT510.Send(strCommand)
        ElseIf selTree = "pat520" Then        'EI-1028
            DisplayMsg("")
            ucPAT520.Send(strCommand)
        ElseIf selTree = "pl0600" Then        'HD6852 04/23/2009
            If CheckPL0600() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucPL0600.Send(strCommand)
        ElseIf selTree = "pycsub" Then
            If CheckPYCSUB() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucPYCSUB.Send(strCommand)
        ElseIf selTree = "prd100" Or selTree = "prd110" Or selTree = "prd120" Then
            DisplayMsg("")
            ucPRD100.Send(strCommand)
        ElseIf selTree = "pe0910" Then        'X5 23170
            If CheckPE0910() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucPE0910.Send(strCommand)
        ElseIf selTree = "ceamas" Then        'X5 22887
            If CheckCEAMAS() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucCEAMAS.Send(strCommand)
        ElseIf selTree = "payccd" Then        'X6 17720
            If CheckPAYCCD() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucPAYCCD.Send(strCommand)
        ElseIf selTree = "peclml" Then        'X5 18826
            If CheckPECLML() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucPECLML.Send(strCommand)
        ElseIf selTree = "payuil" Then        'X5 ?25900
            If CheckPAYUIL() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucPAYUIL.Send(strCommand)
        ElseIf selTree = "pps810" Then
            If CheckPPS810() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucPPS810.Send(strCommand)
        ElseIf selTree = "ppterm" Then
            If CheckPPTERM() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucPPTERM.Send(strCommand)
        ElseIf selTree = "sen100" Then        'HD7608
            If CheckSEN100() Then
                Exit Sub
            End If
            DisplayMsg("")
            UcSEN100.Send(strCommand)
        ElseIf selTree = "py1011" Then        'FT6025
            If CheckPY1011() Then
                Exit Sub
            End If

            DisplayMsg("")
            ucPY1011.Send(strCommand)

        ElseIf selTree = "psn030" Then        'FT6683
            If CheckPSN030() Then
                Exit Sub
            End If

            DisplayMsg("")
            ucPSN030.Send(strCommand)

        ElseIf selTree = "ded580ld" Or selTree = "ded580sd" Or selTree = "ded580" Then        'FT7489
            If CheckDED580() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucDED580.Send(strCommand)
        ElseIf selTree = "apy330" Or selTree = "apy331" Then        'FT7489
            If CheckAPY330() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucAPY330.Send(strCommand)
        ElseIf selTree = "pay652cy" Then
            If CheckPAY652() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucPAY652.Send(strCommand)
        ElseIf selTree = "pl0620" Then
            ' From here on most trees exit when ValidateChildren returns False, which happens when
            ' a child control's Validating handler cancels. That happens before the tree's own
            ' check runs, so a field that fails control-level validation never reaches
            ' CheckPL0620.
            If Not ValidateChildren Then Exit Sub
            If CheckPL0620() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucPL0620.Send(strCommand)
        ElseIf selTree = "abti10" Then
            If Not ValidateChildren Then Exit Sub
            If CheckABTI10() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucABTI10.Send(strCommand)
        ElseIf selTree = "abti20" Then
            If Not ValidateChildren Then Exit Sub
            If CheckABTI20() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucABTI20.Send(strCommand)
        ElseIf selTree = "aca100" Then
            ' CheckACA100, CheckACA200, CheckSEN200 and CheckPER770 use the Not pattern. The
            ' remaining checks in this method return True on failure.
            If Not CheckACA100() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucACA100.Send(strCommand)
        ElseIf selTree = "aca200" Then
            If Not CheckACA200() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucACA200.Send(strCommand)
        ElseIf selTree = "sen200" Then
            If Not CheckSEN200() Then
                Exit Sub
            End If

            DisplayMsg("")
            ucSEN200.Send(strCommand)
        ElseIf selTree = "per770" Then
            If Not CheckPER770() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucPER770.Send(strCommand)
        ElseIf selTree = "smf100" OrElse selTree = "smf200" OrElse selTree = "smf300" Then
            If Not ValidateChildren Then Exit Sub
            If CheckSMF100() Then Exit Sub
            DisplayMsg("")
            ucSMF100.Send(strCommand)
        ElseIf selTree = "smfbmr" Then
            If Not ValidateChildren Then Exit Sub
            If CheckSMFBMR() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucSMFBMR.Send(strCommand)
        ElseIf selTree = "smload" Then
            If Not ValidateChildren Then Exit Sub
            If CheckSMLOAD() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucSMLOAD.Send(strCommand)
        ElseIf selTree = "crd005" Then
            If Not ValidateChildren Then Exit Sub
            If CheckCRD005() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucCRD005.Send(strCommand)
        ElseIf selTree = "pay9sb" Then
            If Not ValidateChildren Then Exit Sub
            If CheckPAY9SB() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucPAY9SB.Send(strCommand)
        ElseIf selTree = "pyb005" Then
            If Not ValidateChildren Then Exit Sub
            ' pyb005 is handled by CheckPYB000 and ucPYB000, and pyb100/pyb110 by CheckPYB010 and
            ' ucPYB010. The tree names stand as they are and do not match the member names.
            If CheckPYB000() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucPYB000.Send(strCommand)
        ElseIf selTree = "pyb400" Then
            If Not ValidateChildren Then Exit Sub
            If CheckPYB400() Then Exit Sub
            DisplayMsg("")
            ucPYB400.Send(strCommand)
        ElseIf selTree = "pyb100" OrElse selTree = "pyb110" Then
            If Not ValidateChildren Then Exit Sub
            If CheckPYB010() Then Exit Sub
            DisplayMsg("")
            ucPYB010.Send(strCommand)
        ElseIf selTree = "pyb200" Then
            If Not ValidateChildren Then Exit Sub
            If CheckPYB200() Then Exit Sub
            DisplayMsg("")
            ucPYB200.Send(strCommand)
        ElseIf selTree = "pta200" Then
            If Not ValidateChildren Then Exit Sub
            If CheckPTA200() Then Exit Sub
            DisplayMsg("")
            ucPTA200.Send(strCommand)
        ElseIf selTree = "pta210" Then
            If Not ValidateChildren Then Exit Sub
            If CheckPTA210() Then Exit Sub
            DisplayMsg("")
            ucPTA210.Send(strCommand)
        ElseIf selTree = "pta400" Then
            If Not ValidateChildren Then Exit Sub
            If CheckPTA400() Then Exit Sub
            DisplayMsg("")
            ucPTA400.Send(strCommand)
        ElseIf selTree = "pta910" Then
            If Not ValidateChildren Then Exit Sub
            If CheckPTA910() Then Exit Sub
            DisplayMsg("")
            ucPTA910.Send(strCommand)
        ElseIf selTree = "xpir10" Then
            If Not ValidateChildren Then Exit Sub
            If CheckXPIR10() Then Exit Sub
            DisplayMsg("")
            ucXPIR10.Send(strCommand)
        ElseIf selTree = "xpi200" Then
            If Not ValidateChildren Then Exit Sub
            If CheckXPI200() Then Exit Sub
            DisplayMsg("")
            ucXPI200.Send(strCommand)
        ElseIf selTree = "xpi410" Then
            If Not ValidateChildren Then Exit Sub
            If CheckXPI410() Then Exit Sub
            DisplayMsg("")
            ucXPI410.Send(strCommand)
        ElseIf selTree = "ben310" Then
            If Not ValidateChildren Then Exit Sub
            If CheckBEN310() Then Exit Sub
            DisplayMsg("")
            ucBEN310.Send(strCommand)
        ElseIf selTree = "percecn" Then
            If Not ValidateChildren Then Exit Sub
            If CheckPERCECN() Then Exit Sub
            DisplayMsg("")
            ucPERCECN.Send(strCommand)
        ElseIf selTree = "ppr901" Then
            If Not ValidateChildren Then Exit Sub
            If CheckPPR901() Then Exit Sub
            DisplayMsg("")
            ucPPR901.Send(strCommand)
        ElseIf selTree = "pay698" Then
            If Not ValidateChildren Then Exit Sub
            If CheckPAY698() Then Exit Sub
            DisplayMsg("")
            ucPAY698.Send(strCommand)
        ElseIf selTree = "paf500" Then
            ' paf500 and paf510 each require ValidateChildren to succeed and then their own check
            ' to return False before sending.
            If Not ValidateChildren Then Exit Sub
            If CheckPAF500() Then
                Exit Sub
            End If

            DisplayMsg("")
            ucPAF500.Send(strCommand)
        ElseIf selTree = "paf510" Then
            If Not ValidateChildren Then Exit Sub
            If CheckPAF510() Then
                Exit Sub
            End If

            DisplayMsg("")
            ucPAF510.Send(strCommand)
        ElseIf selTree = "sbfdtr" Then
            If Not ValidateChildren Then Exit Sub
            If CheckSBFDTR() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucSBFDTR.Send(strCommand)
        ElseIf selTree = "sbfupl" Then
            ' sbfupl is the last tree dispatched. A selTree value that matches no branch runs no
            ' check and no Send, so strCommand is still empty when the code below runs.
            If Not ValidateChildren Then Exit Sub
            If CheckSBFUPL() Then
                Exit Sub
            End If
            DisplayMsg("")
            ucSBFUPL.Send(strCommand)
        End If

        Dim optLevel As String
        Dim optMode As String
        ' Trees listed here get option level "04". Every other value of selTree gets "02",
        ' including abt400, abt920, paysub, pay500, payslp, payshc, pyrreq, bnrreq and plain
        ' ded580. The mode is "01" in both cases. A tree added to the dispatch above stays at "02"
        ' unless its name is also added to this list.
        Select Case selTree
            Case "ded620ld", "ded620sd", "dedcsbld", "dedcsbsd", "dedcsdld", "dedcsdsd",
                 "ded580ld", "ded580sd", "ded700cn", "ded622ld", "ded622sd",
                 "crdcai", "crd132xd", "ceamas", "payuil", "pps810", "ppterm", "sen100",
                 "peclml", "payccd", "bensub",
                 "bm0200", "bm0210", "bm0220", "bm0230", "bm0240", "bm0250", "bm0260", "bm0270",
                 "bm0800", "bm0810", "bm0820", "bm0830", "bm0850", "bm0900", "bm0920",
                 "bmi010", "bmi020", "bmi100", "bm0400", "bm0410",
                 "pay800sd", "pay800ld", "pay830sd", "pay830ld", "pay833sd", "pay833ld",
                 "pay835sd", "pay802sd", "pay802ld", "pay835ld", "pay836sd", "pay836ld",
                 "pay328ld", "pay328sd", "pay329ld", "pay329sd", "pay580",
                 "payheamr", "payheasc", "pay832sd", "pay832ld", "pay910", "pay652cy",
                 "pcn300", "pcn310", "pcn510", "pcn610", "pcn900",
                 "pcn300eg", "pcn310eg", "pcn510eg", "pcn610eg", "pcn900eg",
                 "vld010", "vld011", "vld015", "pay021", "cvrp20",
                 "paf100", "paf300", "paf302", "paf305", "pyrept", "pycftd", "pyc010", "pycsub",
                 "de6preld", "de6presd", "de9preld", "de9presd", "prt200", "prt300",
                 "abt500", "abt600", "abt650", "abt660", "abt930", "abt990", "abt998",
                 "jh0100", "jh0200", "jh0900",
                 "pat100", "pat200", "pat300", "pat400", "pat500", "pat510", "pat520",
                 "pl0600", "pl0620", "pdr100sd", "pdr100ld", "prd100", "prd110", "prd120",
                 "pe0910", "apy330", "apy331", "abti10", "abti20", "aca100", "aca200",
                 "sen200", "per770", "smf100", "smf200", "smf300", "smload", "crd005",
                 "abt910", "pay9sb", "pyb005", "pyb400", "pyb100", "pyb110", "pyb200",
                 "pta200", "pta210", "pta400", "pta910", "xpi200", "ben310", "xpi410",
                 "percecn", "ppr901", "pay698", "py1011", "paf500", "paf510", "psn030",
                 "sbfdtr", "sbfupl", "paygccsc", "bmgafi", "paygcc", "smfbmr", "xpir10",
                 "pyxretym"
                optLevel = "04"
                optMode = "01"
            Case Else
                optLevel = "02"
                optMode = "01"
        End Select

        ' Stamps the shared task information with the same application, module and task values for
        ' every report submitted here, whatever selTree is.
        With EntryPoint._TaskInformation
            .Task_App = "HRE"
            .Task_Module = "HRXSUB"
            .Task_Task = "GENERAL"
        End With


        Dim oServerCommandInfo As ServerCommandInfo
        ' TaskInfo is assigned to the proxy before the ServerCommandInfo is built, because the
        ' constructor call reads it back from the proxy rather than from _TaskInformation.
        EntryPoint._HRSocketProxy.TaskInfo = EntryPoint._TaskInformation
        ' Caching is turned off and the callback's records are reset before sending, so records
        ' from an earlier command are not kept alongside this report's results.
        EntryPoint._HRSCB.Caching = HRSocketCallBack.CACHING_MODE.NO_CACHING
        EntryPoint._HRSCB.ResetRecords()

        ' The flag is raised before the handlers are attached and the command is sent. The wait
        ' loop below runs until something clears it.
        _IsSearching = True
        ' AddHandler runs on every Submit. ProcessReport is attached for processed commands and
        ' HandleTimeout for server timeouts; these are the paths by which the reply or a timeout
        ' reach this form.
        AddHandler EntryPoint._HRSCB.NotifyProcessCommand, AddressOf ProcessReport
        AddHandler EntryPoint._HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        ' Packs the task information, the level and mode chosen above, two fixed values and the
        ' command text into one request. strCommand holds whatever the selected control's Send
        ' left in it.
        oServerCommandInfo = New ServerCommandInfo(EntryPoint._HRSocketProxy.TaskInfo, optLevel, optMode, "00", "Y", strCommand)
        EntryPoint._HRSocketProxy.SendCommand(oServerCommandInfo)
        ' Blocks Submit while pumping the message queue, so the form keeps painting and callbacks
        ' raised on this thread can run. Because DoEvents handles any pending message, other form
        ' events such as button clicks can also run while Submit waits here.
        While _IsSearching
            System.Windows.Forms.Application.DoEvents()
        End While
        ' After searching ends, waits again while _IsProcessing is True. This method never sets
        ' that flag, so this second wait only happens if the flag is True when the first loop
        ' ends.
        While _IsProcessing
            System.Windows.Forms.Application.DoEvents()
        End While
    End Sub
#End Region

End Class
