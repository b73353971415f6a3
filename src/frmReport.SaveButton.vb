' Persists the current settings of a report's option panel as a named preset when the user clicks
' the save toolbar button or the Save Presets menu item. The click handler compares selTree
' against a fixed list of report keys and calls the one matching Save routine, so control passes
' from the UI event to a report-specific method. Each Save routine, as SaveAbt400 shows, reads the
' values of its own user control and queues each one on Preset under a tag name. It then calls
' Preset.SaveBulkTags once at the end. Every AddBulkTagValue call for a report must run before
' that final save call.
Imports QSSNETShared
Imports QSSNETBase
Imports TELTANORNetDatabases

Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

#Region " Fields "

#End Region

    ''' <summary>
    ''' Handles two UI events with one body, so the toolbar button and the menu item always save the
    ''' same way. The If/ElseIf chain tests keys in order and runs only the first match. If selTree
    ''' matches none of the keys, the method ends without saving anything and without telling the
    ''' user.
    ''' </summary>
    Private Sub TlStrpBttnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlStrpBttnSave.Click, SavePresetsToolStripMenuItem.Click
        '
        ' Save the presets of the selected report
        '
        If selTree = "abt400" Then
            ' Each branch delegates to one Save routine, so supporting a new report means adding
            ' both a key test here and a matching Save method.
            SaveAbt400()
        ElseIf selTree = "abt500" Then
            ' Routine names do not always match the key's casing. The key "abt400" calls
            ' SaveAbt400, while "abt500" calls SaveABT500. Only the string literal in the test has
            ' to match selTree.
            SaveABT500()
        ElseIf selTree = "abt600" Then
            SaveABT600()
        ElseIf selTree = "abt650" Then
            SaveABT650()
        ElseIf selTree = "abt660" Then
            SaveABT660()
        ElseIf selTree = "abt930" Then
            SaveABT930()
        ElseIf selTree = "abt990" Then
            SaveABT990()
        ElseIf selTree = "abt998" Then
            SaveABT998()
        ElseIf selTree = "jh0100" Then
            SaveJH0100()
        ElseIf selTree = "jh0900" Then
            SaveJH0900()
        ElseIf selTree = "payheamr" Or selTree = "payheasc" Then
            ' Several keys share one routine. For example, "payheamr" and "payheasc" both reach
            ' SavePAYHEAMR, so a preset saved from either key goes through the same code.
            SavePAYHEAMR()
        ElseIf selTree = "paygccsc" Then
            SavePAYGCCSC()
        ElseIf selTree = "paygcc" Then
            SavePAYGCC()
        ElseIf selTree = "bmgafi" Then
            SaveBMGAFI()
        ElseIf selTree = "jh0200" Then
            SaveJH0200()
        ElseIf selTree = "abt920" Then
            SaveAbt920()
        ElseIf selTree = "abt910" Then
            SaveAbt910()
        ElseIf selTree = "paysub" Then
            SavePaysub1()
        ElseIf selTree = "pay500" Then
            SavePay500()
        ElseIf selTree = "pay800ld" Or selTree = "pay800sd" Then
            SavePay800()
        ElseIf selTree = "pay802ld" Or selTree = "pay802sd" Then
            SavePay802()
        ElseIf selTree = "pay830ld" Then
            ' The keys "pay830ld" and "pay830sd" are tested in two separate branches, but both
            ' call SavePay830. This has the same effect as the combined "Or" tests used for other
            ' ld/sd pairs.
            SavePay830()
        ElseIf selTree = "pay830sd" Then
            SavePay830()
        ElseIf selTree = "pay832ld" Or selTree = "pay832sd" Then
            SavePay832()
        ElseIf selTree = "pay833ld" Or selTree = "pay833sd" Then
            SavePay833()
        ElseIf selTree = "pay835ld" Or selTree = "pay835sd" Then
            SavePay835()
        ElseIf selTree = "pay836ld" Or selTree = "pay836sd" Then
            SavePay836()
        ElseIf selTree = "pay910" Then
            SavePay910()
        ElseIf selTree = "payslp" Then
            SavePayslp()
        ElseIf selTree = "payshc" Then
            SavePayshc()
        ElseIf selTree = "pyrreq" Then
            SavePyrreq()
        ElseIf selTree = "bnrreq" Then
            SaveBnrreq()
        ElseIf selTree = "bm0200" Then
            SaveBm0200()
        ElseIf selTree = "bm0210" Then
            SaveBm0210()
        ElseIf selTree = "bensub" Then
            SaveBensub()
        ElseIf selTree = "bm0220" Then
            SaveBM0220()
        ElseIf selTree = "bm0230" Then
            SaveBM0230()
        ElseIf selTree = "bm0240" Then
            SaveBM0240()
        ElseIf selTree = "bm0250" Then
            SaveBM0250()
        ElseIf selTree = "bm0260" Then
            SaveBM0260()
        ElseIf selTree = "bm0270" Then
            SaveBM0270()
        ElseIf selTree = "bm0400" Then
            SaveBM0400()
        ElseIf selTree = "bm0410" Then
            SaveBM0410()
        ElseIf selTree = "bm0800" Then
            SaveBM0800()
        ElseIf selTree = "bm0810" Then
            SaveBM0810()
        ElseIf selTree = "bm0820" Then
            SaveBM0820()
        ElseIf selTree = "bm0830" Then
            SaveBM0830()
        ElseIf selTree = "bm0850" Then
            SaveBM0850()
        ElseIf selTree = "bm0900" Then
            SaveBM0900()
        ElseIf selTree = "bm0920" Then
            SaveBM0920()
        ElseIf selTree = "bmi010" Then
            SaveBMI010()
        ElseIf selTree = "bmi020" Then
            SaveBMI020()
        ElseIf selTree = "bmi100" Then
            SaveBMI100()
        ElseIf selTree = "dedcsbld" Or selTree = "dedcsbsd" Then
            ' Paired keys ending in "ld" and "sd" map to a single routine here and in the other
            ' ded, pay and de6/de9 branches. That routine handles both variants.
            SaveDEDCSB()
        ElseIf selTree = "dedcsdld" Or selTree = "dedcsdsd" Then
            SaveDEDCSD()
        ElseIf selTree = "crdcai" Then
            SaveCRDCAI()
        ElseIf selTree = "ded620ld" Or selTree = "ded620sd" Then
            SaveDED620()
        ElseIf selTree = "ded622ld" Or selTree = "ded622sd" Then
            SaveDED622()
        ElseIf selTree = "ded700cn" Then
            SaveDED700()
        ElseIf selTree = "paf100" Then
            SavePAF100()
        ElseIf selTree = "paf300" Or selTree = "paf302" Then
            SavePAF300()
        ElseIf selTree = "paf305" Then
            SavePAF305()
        ElseIf selTree = "pyrept" Then
            SavePYREPT()
        ElseIf selTree = "pay328ld" Or selTree = "pay328sd" Then
            SavePAY328()
        ElseIf selTree = "pay329ld" Or selTree = "pay329sd" Then
            SavePAY329()
        ElseIf selTree = "pcn300" Then
            SavePcn300()
        ElseIf selTree = "pcn310" Then
            SavePcn310()
        ElseIf selTree = "pcn510" Then
            SavePCN510()
        ElseIf selTree = "pcn610" Then
            SavePCN610()
        ElseIf selTree = "pcn900" Then
            SavePCN900()
        ElseIf selTree = "pcn300eg" Then
            SavePcn300EG()
        ElseIf selTree = "pcn310eg" Then
            SavePcn310EG()
        ElseIf selTree = "pcn510eg" Then
            SavePCN510EG()
        ElseIf selTree = "pcn610eg" Then
            SavePCN610EG()
        ElseIf selTree = "pcn900eg" Then
            SavePCN900EG()
        ElseIf selTree = "vld010" Then
            SaveVLD010()
        ElseIf selTree = "vld011" Then
            SaveVLD011()
        ElseIf selTree = "vld015" Then
            SaveVLD015()
        ElseIf selTree = "de6preld" Or selTree = "de6presd" Then
            SaveDE6SUB()
        ElseIf selTree = "de9preld" Or selTree = "de9presd" Then
            SaveDE9PRE()
        ElseIf selTree = "crd132xd" Then
            SaveCRD132()
        ElseIf selTree = "pyxretym" Then
            SavePYXRETYM()
        ElseIf selTree = "cvrp20" Then
            SaveCVRP20()
        ElseIf selTree = "pycftd" Then
            SavePYCFTD()
        ElseIf selTree = "pdr100sd" Or selTree = "pdr100ld" Then
            SavePDR100()
        ElseIf selTree = "pay580" Then
            SavePAY580()
        ElseIf selTree = "pyc010" Then
            SavePYC010()
        ElseIf selTree = "pycsub" Then
            SavePYCSUB()
        ElseIf selTree = "pat100" Then
            SavePAT100()
        ElseIf selTree = "pat200" Then
            SavePAT200()
        ElseIf selTree = "pat300" Then
            SavePAT300()
        ElseIf selTree = "pat400" Then
            SavePAT400()
        ElseIf selTree = "pat500" Then
            SavePAT500()
        ElseIf selTree = "pat510" Then
            SavePAT510()
        ElseIf selTree = "pat520" Then
            SavePAT520()
        ElseIf selTree = "pl0600" Then
            SavePL0600()
        ElseIf selTree = "prd100" Then
            SavePRD100()
        ElseIf selTree = "prd110" Then
            SavePRD110()
        ElseIf selTree = "prd120" Then
            SavePRD120()
        ElseIf selTree = "pe0910" Then
            SavePE0910()
        ElseIf selTree = "ceamas" Then
            SaveCEAMAS()
        ElseIf selTree = "payccd" Then
            SavePAYCCD()
        ElseIf selTree = "peclml" Then
            SavePECLML()
        ElseIf selTree = "ppterm" Then
            SavePPTERM()
        ElseIf selTree = "sen100" Then
            SaveSEN100()
        ElseIf selTree = "pay021" Then
            SavePAY021()
        ElseIf selTree = "pps810" Then
            SavePPS810()
        ElseIf selTree = "payuil" Then
            SavePAYUIL()
        ElseIf selTree = "py1011" Then
            SavePY1011()
        ElseIf selTree = "psn030" Then
            SavePSN030()
        ElseIf selTree = "ded580sd" Or selTree = "ded580ld" Or selTree = "ded580" Then
            ' Three keys, "ded580sd", "ded580ld" and the plain "ded580", all lead to SaveDED580.
            SaveDED580()
        ElseIf selTree = "apy330" Or selTree = "apy331" Then
            SaveAPY330()
        ElseIf selTree = "pay652cy" Then
            SavePAY652()
        ElseIf selTree = "pl0620" Then
            SavePL0620()
        ElseIf selTree = "abti10" Then
            SaveABTI10()
        ElseIf selTree = "abti20" Then
            SaveABTI20()
        ElseIf selTree = "prt200" Or selTree = "prt300" Then
            SavePRTSUB()
        ElseIf selTree = "aca100" Then
            SaveACA100()
        ElseIf selTree = "aca200" Then
            SaveACA200()
        ElseIf selTree = "sen200" Then
            SaveSEN200()
        ElseIf selTree = "per770" Then
            SavePER770()
        ElseIf selTree = "smf100" Or selTree = "smf200" Or selTree = "smf300" Then
            ' The keys "smf100", "smf200" and "smf300" all save through SaveSMF100.
            SaveSMF100()
        ElseIf selTree = "smfbmr" Then
            SaveSMFBMR()
        ElseIf selTree = "smload" Then
            SaveSMLOAD()
        ElseIf selTree = "crd005" Then
            SaveCRD005()
        ElseIf selTree = "pay9sb" Then
            SavePAY9SB()
        ElseIf selTree = "pyb005" Then
            ' The key and the routine name differ here: "pyb005" calls SavePYB000. Keep this
            ' mapping as written when editing nearby branches.
            SavePYB000()
        ElseIf selTree = "pyb400" Then
            SavePYB400()
        ElseIf selTree = "pyb100" OrElse selTree = "pyb110" Then
            ' Similarly, "pyb100" and "pyb110" both call SavePYB010, not a routine named after
            ' either key.
            SavePYB010()
        ElseIf selTree = "pyb200" Then
            SavePYB200()
        ElseIf selTree = "pta200" Then
            SavePTA200()
        ElseIf selTree = "pta210" Then
            SavePTA210()
        ElseIf selTree = "pta400" Then
            SavePTA400()
        ElseIf selTree = "pta910" Then
            SavePTA910()
        ElseIf selTree = "xpir10" Then
            SaveXPIR10()
        ElseIf selTree = "xpi200" Then
            SaveXPI200()
        ElseIf selTree = "xpi410" Then
            SaveXPI410()
        ElseIf selTree = "ben310" Then
            SaveBEN310()
        ElseIf selTree = "percecn" Then
            SavePERCECN()
        ElseIf selTree = "ppr901" Then
            SavePPR901()
        ElseIf selTree = "pay698" Then
            SavePAY698()
        ElseIf selTree = "paf500" Then
            SavePAF500()
        ElseIf selTree = "paf510" Then
            SavePAF510()
        ElseIf selTree = "sbfdtr" Then
            SaveSBFDTR()
        ElseIf selTree = "sbfupl" Then
            SaveSBFUPL()
        End If

    End Sub

    ''' <summary>
    ''' Collects every input on the UcABT4001 panel into Preset under fixed tag names, then writes
    ''' them as one preset for report code "ABT400". Each tag name is the key its value is stored
    ''' under, so renaming a tag here changes what the stored preset contains. Every value is passed
    ''' as a string: text box contents are passed unchanged, combo boxes are passed as their
    ''' SelectedIndex converted to text, and check boxes and radio buttons are passed as Checked
    ''' converted to text.
    ''' </summary>
    Private Sub SaveAbt400()

        '
        ' Report Title
        '
        Preset.AddBulkTagValue("Title", UcABT4001.qtxtBxRpTitle.Text, False)

        '
        ' Report/Detail/Sort
        '
        Preset.AddBulkTagValue("Report", UcABT4001.qcmbBxReport.SelectedIndex.ToString, False)

        ' Combo boxes are stored by index position, not by displayed text. Reordering a combo's
        ' items therefore changes which entry a saved index refers to.
        Preset.AddBulkTagValue("Detail", UcABT4001.qcmbBxDetail.SelectedIndex.ToString, False)

        Preset.AddBulkTagValue("Sort", UcABT4001.qcmbBxSort.SelectedIndex.ToString, False)

        ' Show account number
        Preset.AddBulkTagValue("ShowAc", UcABT4001.qcmbBxShowAc.SelectedIndex.ToString, False)

        '
        '       Dates Panel
        '
        Preset.AddBulkTagValue("CtrlDate", UcABT4001.qdtpControlDate.DateOnScreen.ToString, False)

        Preset.AddBulkTagValue("StrtDate", UcABT4001.qdtpStartDate.DateOnScreen.ToString, False)

        Preset.AddBulkTagValue("EndDate", UcABT4001.qdtpEndDate.DateOnScreen.ToString, False)

        ' Boolean.ToString yields "True" or "False", so the term check box is stored as one of
        ' those two words.
        Preset.AddBulkTagValue("ChkTerm", UcABT4001.qchckBxTerm.Checked.ToString, False)

        ' The L and A radio buttons are saved as two separate flags rather than as a single
        ' choice. This keeps both states, including the case where neither is checked.
        Preset.AddBulkTagValue("ChkBttnL", UcABT4001.qrdBttnL.Checked.ToString, False)

        Preset.AddBulkTagValue("ChkBttnA", UcABT4001.qrdBttnA.Checked.ToString, False)

        ' MonthL and RollCode store the index positions of their combos, in the same way as the
        ' Report, Detail and Sort combos.
        Preset.AddBulkTagValue("MonthL", UcABT4001.qcmbBxMonthL.SelectedIndex.ToString, False)

        Preset.AddBulkTagValue("RollCode", UcABT4001.qcmbBxRollCode.SelectedIndex.ToString, False)

        '
        ' Selection #1
        '
        Preset.AddBulkTagValue("Bx0", UcABT4001.qtxtBx0.Text, False)

        Preset.AddBulkTagValue("Bx1", UcABT4001.qtxtBx1.Text, False)

        Preset.AddBulkTagValue("Bx2", UcABT4001.qtxtBx2.Text, False)

        Preset.AddBulkTagValue("Bx3", UcABT4001.qtxtBx3.Text, False)

        Preset.AddBulkTagValue("Bx4", UcABT4001.qtxtBx4.Text, False)

        Preset.AddBulkTagValue("Bx5", UcABT4001.qtxtBx5.Text, False)

        Preset.AddBulkTagValue("Bx6", UcABT4001.qtxtBx6.Text, False)

        Preset.AddBulkTagValue("Bx7", UcABT4001.qtxtBx7.Text, False)

        Preset.AddBulkTagValue("Bx8", UcABT4001.qtxtBx8.Text, False)

        Preset.AddBulkTagValue("Bx9", UcABT4001.qtxtBx9.Text, False)

        Preset.AddBulkTagValue("Bx10", UcABT4001.qtxtBx10.Text, False)

        Preset.AddBulkTagValue("Bx11", UcABT4001.qtxtBx11.Text, False)

        Preset.AddBulkTagValue("Bx12", UcABT4001.qtxtBx12.Text, False)

        Preset.AddBulkTagValue("Bx13", UcABT4001.qtxtBx13.Text, False)

        Preset.AddBulkTagValue("Bx14", UcABT4001.qtxtBx14.Text, False)

        Preset.AddBulkTagValue("Bx15", UcABT4001.qtxtBx15.Text, False)

        Preset.AddBulkTagValue("Bx16", UcABT4001.qtxtBx16.Text, False)

        Preset.AddBulkTagValue("Bx17", UcABT4001.qtxtBx17.Text, False)

        Preset.AddBulkTagValue("Bx18", UcABT4001.qtxtBx18.Text, False)

        Preset.AddBulkTagValue("Bx19", UcABT4001.qtxtBx19.Text, False)

        ' Include, Exclude and All are stored as three independent True/False flags, one for each
        ' radio button, in the same way as the L/A pair.
        Preset.AddBulkTagValue("ChkIncl", UcABT4001.qrdBttnInclude.Checked.ToString, False)

        Preset.AddBulkTagValue("ChkExcl", UcABT4001.qrdBttnExclude.Checked.ToString, False)

        Preset.AddBulkTagValue("ChkAll", UcABT4001.qrdBttnAll.Checked.ToString, False)

        ' MonthA and SdlCode follow the same combo-index rule as the other combos, and are the
        ' last values queued before the save.
        Preset.AddBulkTagValue("MonthA", UcABT4001.qcmbBxMonthA.SelectedIndex.ToString, False)

        Preset.AddBulkTagValue("SdlCode", UcABT4001.qcmbBxSdlCode.SelectedIndex.ToString, False)

        ' Writes every queued tag as one preset under PresetSystem with code "ABT400" and the
        ' fixed values "00" and "0001". The report code here is uppercase, while the dispatch key
        ' in the click handler is lowercase "abt400". This call must stay after all the
        ' AddBulkTagValue calls, or later values would not be part of this save.
        Preset.SaveBulkTags(PresetSystem, "ABT400", "00", "0001")


    End Sub

End Class
