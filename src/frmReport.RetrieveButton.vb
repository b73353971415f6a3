Imports QSSNETShared.clsUtilities
Imports System.Data.SqlClient
Imports TELTANORNetDatabases
Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles both the toolbar button and the menu item, so both run the same dispatch.
    ''' </summary>
    Private Sub TlStrpBttnRetrieve_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlStrpBttnRetrieve.Click, RetrievePresetsToolStripMenuItem.Click

' Any exception from any loader is reported here in a message. Whatever a loader changed
' before it threw stays in place.
Try
            ' Codes are matched by whole-string equality, and the first match wins, so a code
            ' added below one already tested never reaches its own branch. In VB, a Nothing string
            ' compares equal to an empty string, so Nothing matches no branch and throws nothing.
            ' A code that matches no branch does nothing.
            If selTree = "abt400" Then
                ' The codes here are compared as written, so selTree must match exactly; unless
                ' the project sets Option Compare Text, a value such as "ABT400" falls through
                ' every branch and the click does nothing, with no message.
                RetrieveAbt400()
            ElseIf selTree = "abt500" Then
                ' Each branch calls one loader and then leaves the chain, so at most one loader
                ' runs per click.
                RetrieveABT500()
            ElseIf selTree = "abt600" Then
                RetrieveABT600()
            ElseIf selTree = "abt650" Then
                RetrieveABT650()
            ElseIf selTree = "abt660" Then
                RetrieveABT660()
            ElseIf selTree = "abt930" Then
                RetrieveABT930()
            ElseIf selTree = "abt990" Then
                RetrieveABT990()
            ElseIf selTree = "abt998" Then
                RetrieveABT998()
            ElseIf selTree = "jh0100" Then
                RetrieveJH0100()
            ElseIf selTree = "psn030" Then
                RetrievePSN030()
            ElseIf selTree = "jh0200" Then
                RetrieveJH0200()
            ElseIf selTree = "jh0900" Then
                RetrieveJH0900()
            ElseIf selTree = "payheamr" Or selTree = "payheasc" Then
                ' Two codes share one loader here, and the loaders called in this chain take no
                ' argument, so a shared loader cannot tell which of its codes was picked.
                RetrievePAYHEAMR()
            ElseIf selTree = "paygccsc" Then
                RetrievePAYGCCSC()
            ElseIf selTree = "paygcc" Then
                RetrievePAYGCC()
            ElseIf selTree = "bmgafi" Then
                RetrieveBMGAFI()
            ElseIf selTree = "abt920" Then
                RetrieveAbt920()
            ElseIf selTree = "abt910" Then
                RetrieveAbt910()
            ElseIf selTree = "paysub" Then
                RetrievePaysub1()
            ElseIf selTree = "payslp" Then
                RetrievePAYSLP()
            ElseIf selTree = "pay500" Then
                RetrievePay500()
            ElseIf selTree = "pay800ld" Or selTree = "pay800sd" Then
                RetrievePay800()
            ElseIf selTree = "pay802ld" Or selTree = "pay802sd" Then
                RetrievePay802()
            ElseIf selTree = "pay830ld" Then
                ' pay830ld and pay830sd are in two branches that call the same loader, so joining
                ' them with Or, as the pay832 pair below does, would not change what runs.
                RetrievePay830()
            ElseIf selTree = "pay830sd" Then
                RetrievePay830()
            ElseIf selTree = "pay832ld" Or selTree = "pay832sd" Then
                RetrievePay832()
            ElseIf selTree = "pay833ld" Or selTree = "pay833sd" Then
                RetrievePay833()
            ElseIf selTree = "pay835ld" Or selTree = "pay835sd" Then
                RetrievePay835()
            ElseIf selTree = "pay836ld" Or selTree = "pay836sd" Then
                RetrievePay836()
            ElseIf selTree = "pay910" Then
                RetrievePay910()
            ElseIf selTree = "payshc" Then
                RetrievePayshc()
            ElseIf selTree = "pyrreq" Then
                RetrievePyrreq()
            ElseIf selTree = "bnrreq" Then
                RetrieveBnrreq()
            ElseIf selTree = "bm0200" Then
                RetrieveBm0200()
            ElseIf selTree = "bm0210" Then
                RetrieveBm0210()
            ElseIf selTree = "bensub" Then
                RetrieveBensub()
            ElseIf selTree = "bm0220" Then
                RetrieveBM0220()
            ElseIf selTree = "bm0230" Then
                ' RetrieveBM0230 catches bad combo indexes and its start date itself, so only
                ' failures outside its Try blocks, such as an error on a text assignment, reach
                ' the Catch below.
                RetrieveBM0230()
            ElseIf selTree = "bm0240" Then
                ' For bm0240, an unreadable first plan date also leaves the second one unchanged,
                ' and no message appears, because that Try is inside the loader.
                RetrieveBM0240()
            ElseIf selTree = "bm0250" Then
                ' RetrieveBM0250 sets only the title, BU, RC and print comments controls, so every
                ' other control on that screen keeps its current value.
                RetrieveBM0250()
            ElseIf selTree = "bm0260" Then
                RetrieveBM0260()
            ElseIf selTree = "bm0270" Then
                RetrieveBM0270()
            ElseIf selTree = "bm0400" Then
                RetrieveBM0400()
            ElseIf selTree = "bm0410" Then
                RetrieveBM0410()
            ElseIf selTree = "bm0800" Then
                RetrieveBM0800()
            ElseIf selTree = "bmi010" Then
                RetrieveBMI010()
            ElseIf selTree = "bmi020" Then
                RetrieveBMI020()
            ElseIf selTree = "bmi100" Then
                RetrieveBMI100()
            ElseIf selTree = "bm0810" Then
                RetrieveBM0810()
            ElseIf selTree = "bm0820" Then
                RetrieveBM0820()
            ElseIf selTree = "bm0830" Then
                RetrieveBM0830()
            ElseIf selTree = "bm0850" Then
                RetrieveBM0850()
            ElseIf selTree = "bm0900" Then
                RetrieveBM0900()
            ElseIf selTree = "bm0920" Then
                RetrieveBM0920()
            ElseIf selTree = "dedcsbsd" Or selTree = "dedcsbld" Then
                ' The order of the codes inside an Or condition does not change the result of
                ' these string tests, so listing dedcsbsd first has no effect.
                RetrieveDedcsb()
            ElseIf selTree = "dedcsdld" Or selTree = "dedcsdsd" Then
                RetrieveDedcsd()
            ElseIf selTree = "crdcai" Then
                RetrieveCRDCAI()
            ElseIf selTree = "ded620ld" Or selTree = "ded620sd" Then
                ' RetrieveDED620 catches combo failures in two blocks of its own, but an error
                ' from SetDistrictCombo or a text assignment is not caught there and ends in the
                ' message box below.
                RetrieveDED620()
            ElseIf selTree = "ded622ld" Or selTree = "ded622sd" Then
                ' RetrieveDED622 reads PayCode0 to PayCode4, BU0 to BU4 and Deduct0 to Deduct19,
                ' while RetrieveDED620 reads the same kinds of keys numbered from 1, so key
                ' numbers differ by one between the two screens.
                RetrieveDED622()
            ElseIf selTree = "ded700cn" Then
                ' Only ded700cn reaches RetrieveDED700, which has no Try of its own, so a check
                ' tag that does not convert to Boolean stops it partway and its message is shown
                ' below.
                RetrieveDED700()
            ElseIf selTree = "ded580ld" Or selTree = "ded580sd" Or selTree = "ded580" Then
                ' Three codes, including a bare ded580 with no ld or sd suffix, all run
                ' RetrieveDED580.
                RetrieveDED580()
            ElseIf selTree = "ceamas" Then
                ' RetrieveCEAMAS wraps its whole body in its own Try with an empty Catch, so an
                ' error there never reaches the dialog below and the screen is just left partly
                ' filled.
                RetrieveCEAMAS()
            ElseIf selTree = "cvrp20" Then
                ' RetrieveCVRP20 checks each date with IsDate before assigning it, so an
                ' unreadable date is skipped, while a readable date the picker rejects still ends
                ' that loader silently.
                RetrieveCVRP20()
            ElseIf selTree = "payccd" Then
                RetrievePAYCCD()
            ElseIf selTree = "peclml" Then
                ' As with CEAMAS, errors in RetrievePECLML are swallowed inside it, so this
                ' handler shows no message for them.
                RetrievePECLML()
            ElseIf selTree = "pps810" Then
                ' RetrievePPS810 finds its twenty text boxes by name among the panel's direct
                ' children, so a box that is missing or renamed is skipped without any error.
                RetrievePPS810()
            ElseIf selTree = "ppterm" Then
                RetrievePPTERM()
            ElseIf selTree = "sen100" Then
                RetrieveSEN100()
            ElseIf selTree = "pay021" Then
                RetrievePAY021()
            ElseIf selTree = "payuil" Then
                RetrievePAYUIL()
            ElseIf selTree = "py1011" Then
                ' RetrievePY1011 runs under On Error Resume Next, so it never raises an error to
                ' this handler; each bad value only leaves its own control unchanged.
                RetrievePY1011()
            ElseIf selTree = "pcn300" Then
                RetrievePcn300()
            ElseIf selTree = "pcn310" Then
                RetrievePcn310()
            ElseIf selTree = "pcn510" Then
                RetrievePCN510()
            ElseIf selTree = "pcn610" Then
                RetrievePCN610()
            ElseIf selTree = "pcn900" Then
                RetrievePCN900()
            ElseIf selTree = "pcn300eg" Then
                ' The eg codes have loaders of their own, separate from those for pcn300 and the
                ' other codes without the suffix.
                RetrievePcn300EG()
            ElseIf selTree = "pcn310eg" Then
                RetrievePcn310EG()
            ElseIf selTree = "pcn510eg" Then
                RetrievePCN510EG()
            ElseIf selTree = "pcn610eg" Then
                RetrievePCN610EG()
            ElseIf selTree = "pcn900eg" Then
                RetrievePCN900EG()
            ElseIf selTree = "vld010" Then
                RetrieveVLD010()
            ElseIf selTree = "vld011" Then
                RetrieveVLD011()
            ElseIf selTree = "vld015" Then
                RetrieveVLD015()
            ElseIf selTree = "paf100" Then
                RetrievePAF100()
            ElseIf selTree = "paf300" Or _
                   selTree = "paf302" Then
                ' The underscore carries the condition onto a second line, so paf300 and paf302
                ' share one loader.
                RetrievePAF300()
            ElseIf selTree = "paf305" Then
                RetrievePAF305()
            ElseIf selTree = "pyrept" Then
                RetrievePYREPT()
            ElseIf selTree = "pay328ld" Or selTree = "pay328sd" Then
                RetrievePAY328()
            ElseIf selTree = "pay329ld" Or selTree = "pay329sd" Then
                RetrievePAY329()
            ElseIf selTree = "de6preld" Or selTree = "de6presd" Then
                ' The de6 pair calls RetrieveDE6SUB while the de9 pair calls RetrieveDE9PRE, so
                ' the two families take different loader names.
                RetrieveDE6SUB()
            ElseIf selTree = "de9preld" Or selTree = "de9presd" Then
                RetrieveDE9PRE()
            ElseIf selTree = "crd132xd" Then
                RetrieveCRD132()
            ElseIf selTree = "pyxretym" Then
                RetrievePYXRETYM()
            ElseIf selTree = "pycftd" Then
                RetrievePYCFTD()
            ElseIf selTree = "pdr100sd" Or selTree = "pdr100ld" Then
                RetrievePDR100()
            ElseIf selTree = "pay580" Then
                RetrievePAY580()
            ElseIf selTree = "pyc010" Then
                RetrievePYC010()
            ElseIf selTree = "pycsub" Then
                RetrievePYCSUB()
            ElseIf selTree = "pat100" Then
                RetrievePAT100()
            ElseIf selTree = "pat200" Then
                RetrievePAT200()
            ElseIf selTree = "pat300" Then
                RetrievePAT300()
            ElseIf selTree = "pat400" Then
                RetrievePAT400()
            ElseIf selTree = "pat500" Then
                RetrievePAT500()
            ElseIf selTree = "pat510" Then
                RetrievePAT510()
            ElseIf selTree = "pat520" Then
                RetrievePAT520()
            ElseIf selTree = "pl0600" Then
                RetrievePL0600()
            ElseIf selTree = "prd100" Then
                RetrievePRD100()
            ElseIf selTree = "prd110" Then
                RetrievePRD110()
            ElseIf selTree = "prd120" Then
                RetrievePRD120()
            ElseIf selTree = "pe0910" Then
                RetrievePE0910()
            ElseIf selTree = "apy330" Or selTree = "apy331" Then
                RetrieveAPY330()
            ElseIf selTree = "pay652cy" Then
                RetrievePAY652()
            ElseIf selTree = "pl0620" Then
                RetrievePL0620()
            ElseIf selTree = "abti10" Then
                RetrieveABTI10()
            ElseIf selTree = "abti20" Then
                RetrieveABTI20()
            ElseIf selTree = "prt200" Or selTree = "prt300" Then
                ' prt200 and prt300 both load through RetrievePRTSUB.
                RetrievePRTSUB()
            ElseIf selTree = "aca100" Then
                RetrieveACA100()
            ElseIf selTree = "aca200" Then
                RetrieveACA200()
            ElseIf selTree = "sen200" Then
                RetrieveSEN200()
            ElseIf selTree = "per770" Then
                RetrievePER770()
            ElseIf selTree = "smf100" Or selTree = "smf200" Or selTree = "smf300" Then
                ' All three smf codes share the smf100 loader.
                RetrieveSMF100()
            ElseIf selTree = "smfbmr" Then
                RetrieveSMFBMR()
            ElseIf selTree = "smload" Then
                RetrieveSMLOAD()
            ElseIf selTree = "crd005" Then
                RetrieveCRD005()
            ElseIf selTree = "pay9sb" Then
                RetrievePAY9SB()
            ElseIf selTree = "pyb005" Then
                ' Here the loader name does not follow the code: pyb005 calls RetrievePYB000, and
                ' pyb100 and pyb110 call RetrievePYB010. Find the loader for a code from the
                ' string tested here, not from the method name.
                RetrievePYB000()
            ElseIf selTree = "pyb400" Then
                RetrievePYB400()
            ElseIf selTree = "pyb100" OrElse selTree = "pyb110" Then
                ' OrElse stops after the first true test while Or evaluates both sides, but for
                ' two string comparisons the result is the same.
                RetrievePYB010()
            ElseIf selTree = "pyb200" Then
                RetrievePYB200()
            ElseIf selTree = "pta200" Then
                RetrievePTA200()
            ElseIf selTree = "pta210" Then
                RetrievePTA210()
            ElseIf selTree = "pta400" Then
                RetrievePTA400()
            ElseIf selTree = "pta910" Then
                RetrievePTA910()
            ElseIf selTree = "xpir10" Then
                RetrieveXPIR10()
            ElseIf selTree = "xpi200" Then
                RetrieveXPI200()
            ElseIf selTree = "xpi410" Then
                RetrieveXPI410()
            ElseIf selTree = "ben310" Then
                RetrieveBEN310()
            ElseIf selTree = "percecn" Then
                RetrievePERCECN()
            ElseIf selTree = "ppr901" Then
                RetrievePPR901()
            ElseIf selTree = "pay698" Then
                RetrievePAY698()
            ElseIf selTree = "paf500" Then
                RetrievePAF500()
            ElseIf selTree = "paf510" Then
                RetrievePAF510()
            ElseIf selTree = "sbfdtr" Then
                RetrieveSBFDTR()
            ElseIf selTree = "sbfupl" Then
                ' A code added after this branch, before End If, is tested only when no code above
                ' has matched.
                RetrieveSBFUPL()
            End If
        Catch ex As Exception
            ' Only the exception's Message text is shown, in a modal box titled Retrieve with an
            ' OK button and an error icon; the exception type and stack trace are not shown, and
            ' nothing is logged here.
            System.Windows.Forms.MessageBox.Show(ex.Message, "Retrieve", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
        End Try
       
    End Sub
End Class
