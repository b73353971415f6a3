Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

    'BMF Status

    'BMF Reports

    ''' <summary>
    ''' Backing fields of the panel properties in frmReport.ClearMenuAndPanels.Designer.vb, which create each panel
    ''' on first use.
    ''' </summary>
    Private _CRD005 As ucCRD005
    ''' <summary>
    ''' Each field holds Nothing until its panel is first built, and each has the ucXXX type that
    ''' matches its name; the same names without the underscore are what the Clear handler below
    ''' calls, such as CRD005 and PAY9SB.
    ''' </summary>
    Private _PAY9SB As ucPAY9SB
    Private _SMFBMR As ucSMFBMR
    Private _PYB000 As ucPYB000
    Private _PYB400 As ucPYB400
    Private _PYB010 As ucPYB010
    Private _PYB200 As ucPYB200
    Private _PTA200 As ucPTA200
    Private _PTA210 As ucPTA210
    Private _PTA400 As ucPTA400
    Private _PTA910 As ucPTA910
    Private _XPIR10 As ucXPIR10
    Private _XPI200 As ucXPI200
    Private _XPI410 As ucXPI410
    Private _BEN310 As ucBEN310
    Private _PERCECN As ucPERCECN
    Private _PPR901 As ucPPR901
    Private _PAY698 As ucPAY698
    Private _PAF500 As ucPAF500
    Private _PAF510 As ucPAF510
    Private _SBFDTR As ucSBFDTR
    Private _SBFUPL As ucSBFUPL
    ''' <summary>
    ''' Unlike the other panels backed by these fields, DED622 is reached from the middle of the
    ''' Clear chain through the ded622ld and ded622sd keys, beside the other deduction reports, not
    ''' from the run of branches at the end.
    ''' </summary>
    Private _DED622 As ucDED622

#Region "Event"
    ''' <summary>
    ''' The menu item and both toolbar buttons share this handler, so they always clear the same
    ''' panel. If selTree is Nothing, empty or matches no key, nothing is cleared and no error is
    ''' raised. If a key matches, its panel field must already be assigned, or the ClearField call
    ''' throws a NullReferenceException.
    ''' </summary>
    Private Sub TlStrpBttnClear_Click(sender As System.Object, e As EventArgs) Handles mnuClearTab.Click, tsbClearTab.Click, tlStrpBttnClear.Click
        ' The checks run in order and only the first match acts. No key appears twice, so the
        ' order does not change the result. A new report needs its own key added here, or its
        ' Clear button does nothing.
        If selTree = "abt400" Then
            ' The abt400 panel is the only one here reached through a member with a Uc prefix,
            ' UcABT4001, so a search for ABT400 will not find this line.
            UcABT4001.ClearField()
        ElseIf selTree = "abt500" Then
            ' Matching uses the Visual Basic = operator on strings, so whether "ABT500" would
            ' match "abt500" depends on the project's Option Compare setting; under the default
            ' binary setting it would not, and nothing would be cleared.
            ABT500.ClearField()
        ElseIf selTree = "abt600" Then
            ABT600.ClearField()
        ElseIf selTree = "abt650" Then
            ABT650.ClearField()
        ElseIf selTree = "abt660" Then
            ABT660.ClearField()
        ElseIf selTree = "abt930" Then
            ABT930.ClearField()
        ElseIf selTree = "abt990" Then
            ABT990.ClearField()
        ElseIf selTree = "abt998" Then
            ABT998.ClearField()
        ElseIf selTree = "jh0100" Then
            JH0100.ClearField()
        ElseIf selTree = "jh0200" Then
            JH0200.ClearField()
        ElseIf selTree = "jh0900" Then
            JH0900.ClearField()
        ElseIf selTree = "payheamr" Or selTree = "payheasc" Then
            ' Several branches map two or more keys to one panel, as here, where either payheamr
            ' or payheasc clears PAYHEAMR. Or evaluates both comparisons, but string comparisons
            ' have no side effects, so the outcome is the same as with the OrElse used for pyb100
            ' and pyb110.
            PAYHEAMR.ClearField()
        ElseIf selTree = "paygccsc" Then
            ' paygccsc is tested before paygcc, but the comparisons are exact equality, not prefix
            ' matches, so swapping these two branches would not change which panel is cleared.
            PAYGCCSC.ClearField()
        ElseIf selTree = "paygcc" Then
            PAYGCC.ClearField()
        ElseIf selTree = "bmgafi" Then
            BMGAFI.ClearField()
        ElseIf selTree = "abt920" Then
            ABT920.ClearField()
        ElseIf selTree = "abt910" Then
            ABT910.ClearField()
        ElseIf selTree = "paysub" Then
            ' The paysub key clears PAYSUB1, a name that differs from the key by its trailing
            ' digit.
            PAYSUB1.ClearField()
        ElseIf selTree = "payslp" Then
            PAYSLP.ClearField()
        ElseIf selTree = "pay500" Then
            PAY500.ClearField()
        ElseIf selTree = "payshc" Then
            PAYSHC.ClearField()
        ElseIf selTree = "pyrreq" Then
            PYRREQ.ClearField()
        ElseIf selTree = "bnrreq" Then
            BNRREQ.ClearField()
        ElseIf selTree = "ded620ld" Or selTree = "ded620sd" Then
            ' The ld and sd keys of one report share a panel, so a Clear after selecting either
            ' one resets the same fields, including values entered while the other key was
            ' selected.
            DED620.ClearField()
        ElseIf selTree = "ded622ld" Or selTree = "ded622sd" Then
            DED622.ClearField()
        ElseIf selTree = "ded700cn" Then
            DED700.ClearField()
        ElseIf selTree = "dedcsbsd" Or selTree = "dedcsbld" Then
            DEDCSB.ClearField()
        ElseIf selTree = "dedcsdsd" Or selTree = "dedcsdld" Then
            DEDCSD.ClearField()
        ElseIf selTree = "crdcai" Then
            CRDCAI.ClearField()
        ElseIf selTree = "bm0200" Then
            BM0200.ClearField()
        ElseIf selTree = "bm0210" Then
            BM0210.ClearField()
        ElseIf selTree = "bm0220" Then
            BM0220.ClearField()
        ElseIf selTree = "bm0230" Then
            BM0230.ClearField()
        ElseIf selTree = "bm0240" Then
            BM0240.ClearField()
        ElseIf selTree = "bm0250" Then
            BM0250.ClearField()
        ElseIf selTree = "bm0260" Then
            BM0260.ClearField()
        ElseIf selTree = "bm0270" Then
            BM0270.ClearField()
        ElseIf selTree = "bm0400" Then
            BM0400.ClearField()
        ElseIf selTree = "bm0410" Then
            BM0410.ClearField()
        ElseIf selTree = "bm0800" Then
            BM0800.ClearField()
        ElseIf selTree = "bm0810" Then
            BM0810.ClearField()
        ElseIf selTree = "bm0820" Then
            BM0820.ClearField()
        ElseIf selTree = "bm0830" Then
            BM0830.ClearField()
        ElseIf selTree = "bm0850" Then
            BM0850.ClearField()
        ElseIf selTree = "bm0900" Then
            BM0900.ClearField()
        ElseIf selTree = "bm0920" Then
            BM0920.ClearField()
        ElseIf selTree = "bmi010" Then
            BMI010.ClearField()
        ElseIf selTree = "bmi020" Then
            BMI020.ClearField()
        ElseIf selTree = "bmi100" Then
            BMI100.ClearField()
        ElseIf selTree = "bensub" Then
            BENSUB.ClearField()
        ElseIf selTree = "cvrp20" Then
            CVRP20.ClearField()
        ElseIf selTree = "pcn300" Or selTree = "pcn310" Then
            PCN300.ClearField()
        ElseIf selTree = "pcn510" Then
            PCN510.ClearField()
        ElseIf selTree = "pcn610" Then
            PCN610.ClearField()
        ElseIf selTree = "pcn900" Then
            PCN900.ClearField()
        ElseIf selTree = "pcn300eg" Or selTree = "pcn310eg" Then
            PCN300EG.ClearField()
        ElseIf selTree = "pcn510eg" Then
            PCN510EG.ClearField()
        ElseIf selTree = "pcn610eg" Then
            PCN610EG.ClearField()
        ElseIf selTree = "pcn900eg" Then
            PCN900EG.ClearField()
        ElseIf selTree = "de6presd" Or selTree = "de6preld" Then
            ' The de6presd and de6preld keys clear a panel named DE6SUB, not DE6PRE, unlike the
            ' de9 pair on the next branch.
            DE6SUB.ClearField()
        ElseIf selTree = "de9presd" Or selTree = "de9preld" Then
            DE9PRE.ClearField()
        ElseIf selTree = "pyxretym" Then
            PYXRETYM.ClearField()
        ElseIf selTree = "crd132xd" Then
            CRD132XD.ClearField()
        ElseIf selTree = "prt200" Or selTree = "prt300" Then
            ' prt200 and prt300 both clear the shared PRTSUB panel.
            PRTSUB.ClearField()
        ElseIf selTree = "paf305" Then
            PAF305.ClearField()
        ElseIf selTree = "pay021" Then
            PAY021.ClearField()
        ElseIf selTree = "pay832ld" Or selTree = "pay832sd" Then
            PAY832.ClearField()
        ElseIf selTree = "pay833ld" Or selTree = "pay833sd" Then
            PAY833.ClearField()
        ElseIf selTree = "pay835ld" Or selTree = "pay835sd" Then
            PAY835.ClearField()
        ElseIf selTree = "pay836ld" Or selTree = "pay836sd" Then
            PAY836.ClearField()
        ElseIf selTree = "paf300" Or selTree = "paf302" Then
            PAF300.ClearField()
        ElseIf selTree = "pay329ld" Or selTree = "pay329sd" Then
            PAY329.ClearField()
        ElseIf selTree = "pay328ld" Or selTree = "pay328sd" Then
            PAY328.ClearField()
        ElseIf selTree = "pay800ld" Or selTree = "pay800sd" Then
            PAY800.ClearField()
        ElseIf selTree = "pay802ld" Or selTree = "pay802sd" Then
            PAY802.ClearField()
        ElseIf selTree = "pay910" Then
            PAY910.ClearField()
        ElseIf selTree = "pay580" Then
            ' Visual Basic identifiers are case-insensitive, so Clearfield resolves to the panel's
            ' method whatever casing it is declared with; it is not a separate method.
            PAY580.Clearfield()
        ElseIf selTree = "pyc010" Then
            PYC010.ClearField()
        ElseIf selTree = "pycftd" Then
            PYCFTD.ClearField()
        ElseIf selTree = "pyrept" Then
            PYREPT.ClearField()
        ElseIf selTree = "paf100" Then
            PAF100.ClearField()
        ElseIf selTree = "pat100" Then
            PAT100.ClearField()
        ElseIf selTree = "pat200" Then
            PAT200.ClearField()
        ElseIf selTree = "pat300" Then
            PAT300.ClearField()
        ElseIf selTree = "pat400" Then
            PAT400.ClearField()
        ElseIf selTree = "pat500" Then
            PAT500.ClearField()
        ElseIf selTree = "pat510" Then
            PAT510.ClearField()
        ElseIf selTree = "pat520" Then
            PAT520.ClearField()
        ElseIf selTree = "pl0600" Then
            PL0600.ClearField()
        ElseIf selTree = "pycsub" Then
            PYCSUB.ClearField()
        ElseIf selTree = "pdr100sd" Or selTree = "pdr100ld" Then
            PDR100.ClearField()
        ElseIf selTree = "pay830ld" Or selTree = "pay830sd" Then
            PAY830.ClearField()
        ElseIf selTree = "vld010" Then
            VLD010.ClearField()
        ElseIf selTree = "vld011" Then
            VLD011.ClearField()
        ElseIf selTree = "vld015" Then
            VLD015.ClearField()
        ElseIf selTree = "prd100" Or selTree = "prd110" Or selTree = "prd120" Then
            ' Three keys, prd100, prd110 and prd120, all clear the one PRD100 panel.
            PRD100.ClearField()
        ElseIf selTree = "pe0910" Then
            PE0910.ClearField()
        ElseIf selTree = "ceamas" Then
            CEAMAS.ClearField()
        ElseIf selTree = "payccd" Then
            PAYCCD.ClearField()
        ElseIf selTree = "peclml" Then
            PECLML.ClearField()
        ElseIf selTree = "pps810" Then
            PPS810.ClearField()
        ElseIf selTree = "ppterm" Then
            PPTERM.ClearField()
        ElseIf selTree = "sen100" Then
            SEN100.ClearField()
        ElseIf selTree = "payuil" Then
            PAYUIL.ClearField()
        ElseIf selTree = "py1011" Then
            ' PY1011 and PSN030 expose ClearFields, plural, not ClearField, so a rename or shared
            ' interface across all panels has to handle these two branches separately.
            PY1011.ClearFields()
        ElseIf selTree = "psn030" Then
            PSN030.ClearFields()
        ElseIf selTree = "ded580sd" Or selTree = "ded580ld" Or selTree = "ded580" Then
            ' ded580 matches here in its bare form as well as with the sd and ld suffixes.
            DED580.ClearField()
        ElseIf selTree = "apy330" Or selTree = "apy331" Then
            APY330.ClearField()
        ElseIf selTree = "pay652cy" Then
            PAY652.ClearField()
        ElseIf selTree = "pl0620" Then
            PL0620.ClearField()
        ElseIf selTree = "abti10" Then
            ABTI10.ClearField()
        ElseIf selTree = "abti20" Then
            ABTI20.ClearField()
        ElseIf selTree = "aca100" Then
            ACA100.ClearField()
        ElseIf selTree = "aca200" Then
            ACA200.ClearField()
        ElseIf selTree = "sen200" Then
            SEN200.ClearField()
        ElseIf selTree = "per770" Then
            PER770.ClearField()
        ElseIf selTree = "smf100" Or selTree = "smf200" Or selTree = "smf300" Then
            ' smf100, smf200 and smf300 share the SMF100 panel, while smfbmr on the next branch
            ' has a panel of its own.
            SMF100.ClearField()
        ElseIf selTree = "smfbmr" Then
            SMFBMR.ClearField()
        ElseIf selTree = "smload" Then
            SMLOAD.ClearField()
        ElseIf selTree = "crd005" Then
            ' From this branch to the end, every panel has a matching underscore field at the top
            ' of the class, as do SMFBMR and DED622 earlier in the chain.
            CRD005.ClearField()
        ElseIf selTree = "pay9sb" Then
            PAY9SB.ClearField()
        ElseIf selTree = "pyb005" Then
            ' The key tested is pyb005 while the panel is PYB000, so the key and the panel name
            ' differ here, and a search for the key pyb000 finds nothing.
            PYB000.ClearField()
        ElseIf selTree = "pyb400" Then
            PYB400.ClearField()
        ElseIf selTree = "pyb100" OrElse selTree = "pyb110" Then
            ' pyb100 and pyb110 both clear the PYB010 panel.
            PYB010.ClearField()
        ElseIf selTree = "pyb200" Then
            PYB200.ClearField()
        ElseIf selTree = "pta200" Then
            PTA200.ClearField()
        ElseIf selTree = "pta210" Then
            PTA210.ClearField()
        ElseIf selTree = "pta400" Then
            PTA400.ClearField()
        ElseIf selTree = "pta910" Then
            PTA910.ClearField()
        ElseIf selTree = "xpir10" Then
            XPIR10.ClearField()
        ElseIf selTree = "xpi200" Then
            XPI200.ClearField()
        ElseIf selTree = "xpi410" Then
            XPI410.ClearField()
        ElseIf selTree = "ben310" Then
            BEN310.ClearField()
        ElseIf selTree = "percecn" Then
            PERCECN.ClearField()
        ElseIf selTree = "ppr901" Then
            PPR901.ClearField()
        ElseIf selTree = "pay698" Then
            PAY698.ClearField()
        ElseIf selTree = "paf500" Then
            PAF500.ClearField()
        ElseIf selTree = "paf510" Then
            PAF510.ClearField()
        ElseIf selTree = "sbfdtr" Then
            SBFDTR.ClearField()
        ElseIf selTree = "sbfupl" Then
            ' sbfupl is the last key in the chain; past it there is no Else branch, so a key that
            ' reaches this point leaves every panel unchanged.
            SBFUPL.ClearField()
        End If
    End Sub
    ''' <summary>
    ''' Prints this form in its current on-screen state, so whichever report panel is showing is
    ''' what gets printed.
    ''' </summary>
    Private Sub TlStrpBttnPrtScreen_Click(sender As System.Object, e As EventArgs) Handles tlStrpBttnPrtScreen.Click
        ' The call runs inside the click handler with no Try block, so the handler does not return
        ' until PrintForm does, and any exception it throws is not caught here.
        TELTANORSystem.TELTANORNetBase.TELTANORFormPrinter.PrintForm(Me, True, True)
    End Sub
#End Region
End Class
