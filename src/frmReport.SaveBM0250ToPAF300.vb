' Saves the current settings of five parameter screens (BM0250, BM0260, BM0270, PAF100 and PAF300)
' as presets. Each Save method reads the controls of one screen object and queues every value
' under a short tag name with Preset.AddBulkTagValue. It then commits the batch with
' Preset.SaveBulkTags, passing PresetSystem, a screen key, "00" and "0001". Every value is queued
' as text: a textbox's Text, a combo's SelectedIndex turned into a string, DateOnScreen through
' ToString, and a checkbox's Checked as "True" or "False". All values must be queued before
' SaveBulkTags is called, and the tag names and screen key decide where each value is stored.
Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Queues twelve tags for BM0250 (the title, five BU codes, five RC codes and the comment
    ''' choice) and then saves them under the key "BM0250".
    ''' </summary>
    Public Sub SaveBM0250()
        With BM0250
            ' Inside the With block, each name with a leading dot is a control on the BM0250
            ' screen object, so these lines only read that screen's current values.
            Preset.AddBulkTagValue("Title", .qtxtBxRpTitle.Text, False)
            Preset.AddBulkTagValue("BU1", .qtxtBU1.Text, False)
            Preset.AddBulkTagValue("BU2", .qtxtBU2.Text, False)
            Preset.AddBulkTagValue("BU3", .qtxtBU3.Text, False)
            Preset.AddBulkTagValue("BU4", .qtxtBU4.Text, False)
            Preset.AddBulkTagValue("BU5", .qtxtBU5.Text, False)
            Preset.AddBulkTagValue("RC1", .qtxtRC1.Text, False)
            Preset.AddBulkTagValue("RC2", .qtxtRC2.Text, False)
            Preset.AddBulkTagValue("RC3", .qtxtRC3.Text, False)
            Preset.AddBulkTagValue("RC4", .qtxtRC4.Text, False)
            Preset.AddBulkTagValue("RC5", .qtxtRC5.Text, False)
            ' The combo's position is stored, not its text, so the preset records which list entry
            ' was chosen. Reordering the combo's items changes what a saved index points to, and a
            ' combo with nothing selected is stored as "-1".
            Preset.AddBulkTagValue("Comment", .qcmbPrintComments.SelectedIndex.ToString, False)
            ' Commits the tags queued above in one call. Any AddBulkTagValue call placed after
            ' this line would not be part of the BM0250 save.
            Preset.SaveBulkTags(PresetSystem, "BM0250", "00", "0001")
        End With
    End Sub

    ''' <summary>
    ''' Queues the widest BM0260 set: the title, the sort choice, five slots each for BU, RC,
    ''' package code, benefit status, vendor, plan and level, a birth-date range, several combo
    ''' choices, two flags and twenty SSN slots, then saves them under "BM0260".
    ''' </summary>
    Public Sub SaveBM0260()
        With BM0260
            Preset.AddBulkTagValue("Title", .qtxtBxRpTitle.Text, False)
            ' The sort choice is kept as an index like every other combo here, so the saved value
            ' is "0" for the first item, "1" for the second, and so on.
            Preset.AddBulkTagValue("Sort", .qcmbBxSort.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("BU1", .qtxtBU1.Text, False)
            Preset.AddBulkTagValue("BU2", .qtxtBU2.Text, False)
            Preset.AddBulkTagValue("BU3", .qtxtBU3.Text, False)
            Preset.AddBulkTagValue("BU4", .qtxtBU4.Text, False)
            Preset.AddBulkTagValue("BU5", .qtxtBU5.Text, False)
            Preset.AddBulkTagValue("RC1", .qtxtRC1.Text, False)
            Preset.AddBulkTagValue("RC2", .qtxtRC2.Text, False)
            Preset.AddBulkTagValue("RC3", .qtxtRC3.Text, False)
            Preset.AddBulkTagValue("RC4", .qtxtRC4.Text, False)
            Preset.AddBulkTagValue("RC5", .qtxtRC5.Text, False)
            ' The tag names shorten the control names (PC for qtxtPackageCode, BS for
            ' qtxtBenefitStatus). The tag string is what gets stored, so a rename must change the
            ' tag here, not just the control.
            Preset.AddBulkTagValue("PC1", .qtxtPackageCode1.Text, False)
            Preset.AddBulkTagValue("PC2", .qtxtPackageCode2.Text, False)
            Preset.AddBulkTagValue("PC3", .qtxtPackageCode3.Text, False)
            Preset.AddBulkTagValue("PC4", .qtxtPackageCode4.Text, False)
            Preset.AddBulkTagValue("PC5", .qtxtPackageCode5.Text, False)
            Preset.AddBulkTagValue("BS1", .qtxtBenefitStatus1.Text, False)
            Preset.AddBulkTagValue("BS2", .qtxtBenefitStatus2.Text, False)
            Preset.AddBulkTagValue("BS3", .qtxtBenefitStatus3.Text, False)
            Preset.AddBulkTagValue("BS4", .qtxtBenefitStatus4.Text, False)
            Preset.AddBulkTagValue("BS5", .qtxtBenefitStatus5.Text, False)
            Preset.AddBulkTagValue("Vendor1", .qtxtVendor1.Text, False)
            Preset.AddBulkTagValue("Vendor2", .qtxtVendor2.Text, False)
            Preset.AddBulkTagValue("Vendor3", .qtxtVendor3.Text, False)
            Preset.AddBulkTagValue("Vendor4", .qtxtVendor4.Text, False)
            Preset.AddBulkTagValue("Vendor5", .qtxtVendor5.Text, False)
            ' The stored text is whatever DateOnScreen's ToString produces, so the format of the
            ' saved birth-date bounds is set by that type.
            Preset.AddBulkTagValue("BDStart", .qdateBirthStart.DateOnScreen.ToString, False)
            Preset.AddBulkTagValue("BDEnd", .qdateBirthEnd.DateOnScreen.ToString, False)
            ' Section 125, Primary, Cobra, Active and Posted are all stored as list positions,
            ' with "-1" for an empty selection.
            Preset.AddBulkTagValue("Sect125", .qcmbSection125.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("Primary", .qcmbPrimary.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("Cobra", .qcmbCobra.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("MFlag", .qtxtMFlag.Text, False)
            Preset.AddBulkTagValue("DFlag", .qtxtDFlag.Text, False)
            Preset.AddBulkTagValue("Active", .qcmbActive.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("Posted", .qcmbPosted.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("Plan1", .qtxtPlan1.Text, False)
            Preset.AddBulkTagValue("Plan2", .qtxtPlan2.Text, False)
            Preset.AddBulkTagValue("Plan3", .qtxtPlan3.Text, False)
            Preset.AddBulkTagValue("Plan4", .qtxtPlan4.Text, False)
            Preset.AddBulkTagValue("Plan5", .qtxtPlan5.Text, False)
            ' PlanFrom and PlanTo hold raw text from their boxes. Nothing here checks that
            ' PlanFrom comes before PlanTo.
            Preset.AddBulkTagValue("PlanFrom", .qtxtPlanFrom.Text, False)
            Preset.AddBulkTagValue("PlanTo", .qtxtPlanTo.Text, False)
            Preset.AddBulkTagValue("Level1", .qtxtLevel1.Text, False)
            Preset.AddBulkTagValue("Level2", .qtxtLevel2.Text, False)
            Preset.AddBulkTagValue("Level3", .qtxtLevel3.Text, False)
            Preset.AddBulkTagValue("Level4", .qtxtLevel4.Text, False)
            Preset.AddBulkTagValue("Level5", .qtxtLevel5.Text, False)
            ' Twenty SSN slots are written as SSN1 to SSN20, and each tag number matches the
            ' control's suffix. The Text property is stored as it comes back from each box.
            Preset.AddBulkTagValue("SSN1", .mskSSN1.Text, False)
            Preset.AddBulkTagValue("SSN2", .mskSSN2.Text, False)
            Preset.AddBulkTagValue("SSN3", .mskSSN3.Text, False)
            Preset.AddBulkTagValue("SSN4", .mskSSN4.Text, False)
            Preset.AddBulkTagValue("SSN5", .mskSSN5.Text, False)
            Preset.AddBulkTagValue("SSN6", .mskSSN6.Text, False)
            Preset.AddBulkTagValue("SSN7", .mskSSN7.Text, False)
            Preset.AddBulkTagValue("SSN8", .mskSSN8.Text, False)
            Preset.AddBulkTagValue("SSN9", .mskSSN9.Text, False)
            Preset.AddBulkTagValue("SSN10", .mskSSN10.Text, False)
            Preset.AddBulkTagValue("SSN11", .mskSSN11.Text, False)
            Preset.AddBulkTagValue("SSN12", .mskSSN12.Text, False)
            Preset.AddBulkTagValue("SSN13", .mskSSN13.Text, False)
            Preset.AddBulkTagValue("SSN14", .mskSSN14.Text, False)
            Preset.AddBulkTagValue("SSN15", .mskSSN15.Text, False)
            Preset.AddBulkTagValue("SSN16", .mskSSN16.Text, False)
            Preset.AddBulkTagValue("SSN17", .mskSSN17.Text, False)
            Preset.AddBulkTagValue("SSN18", .mskSSN18.Text, False)
            Preset.AddBulkTagValue("SSN19", .mskSSN19.Text, False)
            Preset.AddBulkTagValue("SSN20", .mskSSN20.Text, False)
            ' Saves under "BM0260" with the same "00" and "0001" arguments that every method in
            ' this class uses.
            Preset.SaveBulkTags(PresetSystem, "BM0260", "00", "0001")
        End With
    End Sub

    ''' <summary>
    ''' Saves BM0270 with the same layout as BM0260, minus the package code, birth date, Section
    ''' 125, Primary, Cobra, flag and SSN tags, plus a Premium choice. The save key is "BM0270".
    ''' </summary>
    Public Sub SaveBM0270()
        With BM0270
            Preset.AddBulkTagValue("Title", .qtxtBxRpTitle.Text, False)
            Preset.AddBulkTagValue("Sort", .qcmbBxSort.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("BU1", .qtxtBU1.Text, False)
            Preset.AddBulkTagValue("BU2", .qtxtBU2.Text, False)
            Preset.AddBulkTagValue("BU3", .qtxtBU3.Text, False)
            Preset.AddBulkTagValue("BU4", .qtxtBU4.Text, False)
            Preset.AddBulkTagValue("BU5", .qtxtBU5.Text, False)
            Preset.AddBulkTagValue("RC1", .qtxtRC1.Text, False)
            Preset.AddBulkTagValue("RC2", .qtxtRC2.Text, False)
            Preset.AddBulkTagValue("RC3", .qtxtRC3.Text, False)
            Preset.AddBulkTagValue("RC4", .qtxtRC4.Text, False)
            Preset.AddBulkTagValue("RC5", .qtxtRC5.Text, False)
            Preset.AddBulkTagValue("BS1", .qtxtBenefitStatus1.Text, False)
            Preset.AddBulkTagValue("BS2", .qtxtBenefitStatus2.Text, False)
            Preset.AddBulkTagValue("BS3", .qtxtBenefitStatus3.Text, False)
            Preset.AddBulkTagValue("BS4", .qtxtBenefitStatus4.Text, False)
            Preset.AddBulkTagValue("BS5", .qtxtBenefitStatus5.Text, False)
            Preset.AddBulkTagValue("Vendor1", .qtxtVendor1.Text, False)
            Preset.AddBulkTagValue("Vendor2", .qtxtVendor2.Text, False)
            Preset.AddBulkTagValue("Vendor3", .qtxtVendor3.Text, False)
            Preset.AddBulkTagValue("Vendor4", .qtxtVendor4.Text, False)
            Preset.AddBulkTagValue("Vendor5", .qtxtVendor5.Text, False)
            Preset.AddBulkTagValue("Active", .qcmbActive.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("Posted", .qcmbPosted.SelectedIndex.ToString, False)
            ' The Premium tag stores the position chosen in qcmbPremiumAmounts, not the amount
            ' text shown in the list.
            Preset.AddBulkTagValue("Premium", .qcmbPremiumAmounts.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("Plan1", .qtxtPlan1.Text, False)
            Preset.AddBulkTagValue("Plan2", .qtxtPlan2.Text, False)
            Preset.AddBulkTagValue("Plan3", .qtxtPlan3.Text, False)
            Preset.AddBulkTagValue("Plan4", .qtxtPlan4.Text, False)
            Preset.AddBulkTagValue("Plan5", .qtxtPlan5.Text, False)
            Preset.AddBulkTagValue("PlanFrom", .qtxtPlanFrom.Text, False)
            Preset.AddBulkTagValue("PlanTo", .qtxtPlanTo.Text, False)
            Preset.AddBulkTagValue("Level1", .qtxtLevel1.Text, False)
            Preset.AddBulkTagValue("Level2", .qtxtLevel2.Text, False)
            Preset.AddBulkTagValue("Level3", .qtxtLevel3.Text, False)
            Preset.AddBulkTagValue("Level4", .qtxtLevel4.Text, False)
            Preset.AddBulkTagValue("Level5", .qtxtLevel5.Text, False)
            ' Commits every tag queued since the With block began as the BM0270 preset.
            Preset.SaveBulkTags(PresetSystem, "BM0270", "00", "0001")
        End With
    End Sub

    ''' <summary>
    ''' Saves PAF100 as a date range, ten SSN slots, five PAF codes, the print-flag choice, six sort
    ''' choices and six SSN-mask choices, all under the key "PAF100".
    ''' </summary>
    Public Sub SavePAF100()
        With PAF100
            ' This screen's date controls are qdateDateFrom and qdateDateTo, but the tags are
            ' DateFrom and DateTo. PAF300 reuses those two tag names under its own save key.
            Preset.AddBulkTagValue("DateFrom", .qdateDateFrom.DateOnScreen.ToString, False)
            Preset.AddBulkTagValue("DateTo", .qdateDateTo.DateOnScreen.ToString, False)
            Preset.AddBulkTagValue("SSN1", .mskSSN1.Text, False)
            Preset.AddBulkTagValue("SSN2", .mskSSN2.Text, False)
            Preset.AddBulkTagValue("SSN3", .mskSSN3.Text, False)
            Preset.AddBulkTagValue("SSN4", .mskSSN4.Text, False)
            Preset.AddBulkTagValue("SSN5", .mskSSN5.Text, False)
            Preset.AddBulkTagValue("SSN6", .mskSSN6.Text, False)
            Preset.AddBulkTagValue("SSN7", .mskSSN7.Text, False)
            Preset.AddBulkTagValue("SSN8", .mskSSN8.Text, False)
            Preset.AddBulkTagValue("SSN9", .mskSSN9.Text, False)
            Preset.AddBulkTagValue("SSN10", .mskSSN10.Text, False)
            Preset.AddBulkTagValue("PAF1", .qtxtPAF1.Text, False)
            Preset.AddBulkTagValue("PAF2", .qtxtPAF2.Text, False)
            Preset.AddBulkTagValue("PAF3", .qtxtPAF3.Text, False)
            Preset.AddBulkTagValue("PAF4", .qtxtPAF4.Text, False)
            Preset.AddBulkTagValue("PAF5", .qtxtPAF5.Text, False)
            ' The tag name "Print" differs from the control name qcmbIgnorePrintFlag, so a search
            ' by control name will not find this stored key.
            Preset.AddBulkTagValue("Print", .qcmbIgnorePrintFlag.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("Sort1", .qcmbSort1.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("Sort2", .qcmbSort2.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("Sort3", .qcmbSort3.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("Sort4", .qcmbSort4.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("Sort5", .qcmbSort5.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("Sort6", .qcmbSort6.SelectedIndex.ToString, False)
            ' The six mask combos are stored as SSNMSK1 to SSNMSK6, separate from Sort1 to Sort6,
            ' and each holds a list position.
            Preset.AddBulkTagValue("SSNMSK1", .qcmbSsnMask1.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("SSNMSK2", .qcmbSsnMask2.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("SSNMSK3", .qcmbSsnMask3.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("SSNMSK4", .qcmbSsnMask4.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("SSNMSK5", .qcmbSsnMask5.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("SSNMSK6", .qcmbSsnMask6.SelectedIndex.ToString, False)
            Preset.SaveBulkTags(PresetSystem, "PAF100", "00", "0001")
        End With
    End Sub

    ''' <summary>
    ''' Saves PAF300 settings under either "PAF302" or "PAF300", depending on selTree. It mixes
    ''' single controls with two multi-value controls whose values are unpacked in loops.
    ''' </summary>
    Public Sub SavePAF300()
        With PAF300
            Preset.AddBulkTagValue("RunType", .qcmbRunType.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("DateFrom", .qdateFrom.DateOnScreen.ToString, False)
            Preset.AddBulkTagValue("DateTo", .qdateTo.DateOnScreen.ToString, False)
            Preset.AddBulkTagValue("DateEff", .qdateEffectiveDate.DateOnScreen.ToString, False)
            ' Checked.ToString stores the literal "True" or "False", unlike the combos, which
            ' store numbers.
            Preset.AddBulkTagValue("UpdtPos", .qcbUpdatePositionRecords.Checked.ToString, False)
            Preset.AddBulkTagValue("Report", .qcbReport.Checked.ToString, False)
            ' The ten salary schedule boxes map to SalSch1 to SalSch10 in order.
            Preset.AddBulkTagValue("SalSch1", .qtxtSalSched1.Text, False)
            Preset.AddBulkTagValue("SalSch2", .qtxtSalSched2.Text, False)
            Preset.AddBulkTagValue("SalSch3", .qtxtSalSched3.Text, False)
            Preset.AddBulkTagValue("SalSch4", .qtxtSalSched4.Text, False)
            Preset.AddBulkTagValue("SalSch5", .qtxtSalSched5.Text, False)
            Preset.AddBulkTagValue("SalSch6", .qtxtSalSched6.Text, False)
            Preset.AddBulkTagValue("SalSch7", .qtxtSalSched7.Text, False)
            Preset.AddBulkTagValue("SalSch8", .qtxtSalSched8.Text, False)
            Preset.AddBulkTagValue("SalSch9", .qtxtSalSched9.Text, False)
            Preset.AddBulkTagValue("SalSch10", .qtxtSalSched10.Text, False)

            ' The array created here is replaced by the next assignment. What counts is that each
            ' GetValues call returns at least ten elements, because the loops read indices 0 to 9,
            ' and a shorter array throws IndexOutOfRangeException.
            Dim strTemp() As String = New String(10) {}
            Dim index As Integer

            ' The bargaining unit values are written as BU1 to BU10: index 0 becomes "BU1" and
            ' index 9 becomes "BU10". Calling ToString on an element that is Nothing throws
            ' NullReferenceException, so every element in that range must be set.
            strTemp = .UcMFBargainingUnit1.GetValues(True)
            For index = 0 To 9
                Preset.AddBulkTagValue("BU" & (index + 1).ToString, strTemp(index).ToString, False)
            Next

            ' strTemp is reused for the job codes, whose values are written as JC1 to JC10 by the
            ' same index plus one rule. The bargaining unit values were already queued, so
            ' overwriting the array does not lose them.
            strTemp = .UcMFJobCode1.GetValues(True)
            For index = 0 To 9
                Preset.AddBulkTagValue("JC" & (index + 1).ToString, strTemp(index).ToString, False)
            Next

            ' The ten pay schedule boxes follow the same pattern as the salary schedules, stored
            ' as PaySch1 to PaySch10.
            Preset.AddBulkTagValue("PaySch1", .qtxtPaySched1.Text, False)
            Preset.AddBulkTagValue("PaySch2", .qtxtPaySched2.Text, False)
            Preset.AddBulkTagValue("PaySch3", .qtxtPaySched3.Text, False)
            Preset.AddBulkTagValue("PaySch4", .qtxtPaySched4.Text, False)
            Preset.AddBulkTagValue("PaySch5", .qtxtPaySched5.Text, False)
            Preset.AddBulkTagValue("PaySch6", .qtxtPaySched6.Text, False)
            Preset.AddBulkTagValue("PaySch7", .qtxtPaySched7.Text, False)
            Preset.AddBulkTagValue("PaySch8", .qtxtPaySched8.Text, False)
            Preset.AddBulkTagValue("PaySch9", .qtxtPaySched9.Text, False)
            Preset.AddBulkTagValue("PaySch10", .qtxtPaySched10.Text, False)

            ' The queued tags are identical in both branches, and only the screen key differs. A
            ' selTree of Nothing or any other value falls to the "PAF300" key.
            If selTree = "paf302" Then
                Preset.SaveBulkTags(PresetSystem, "PAF302", "00", "0001")
            Else
                Preset.SaveBulkTags(PresetSystem, "PAF300", "00", "0001")
            End If
        End With
    End Sub
End Class
