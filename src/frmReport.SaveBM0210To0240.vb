' Copies the current filter and option settings of four report screens into stored presets. Each
' public method reads the controls of one screen object inside a With block. It passes each value
' as a string, under a short tag name, to Preset.AddBulkTagValue, and then makes one
' Preset.SaveBulkTags call with PresetSystem, that screen's report code and the fixed arguments
' "00" and "0001". Text and masked boxes supply their Text, combo boxes supply SelectedIndex as a
' number string, and date controls supply DateOnScreen through ToString. The methods keep no state
' of their own; they depend on the form's Preset and PresetSystem members and on the BM0210 to
' BM0240 objects existing when called.
Imports System.IO.StreamWriter
Imports System.Data.SqlClient
Imports QSSNETBase
Imports QSSNETShared
Imports QSSNETDatabases

Partial Public Class frmReport

    Inherits System.Windows.Forms.Form

#Region " Preset Save (Button) Routines "

    ''' <summary>
    ''' Saves 63 tags for the BM0210 screen: title, sort, the five-slot BU, RC, BS, Vendor, Plan and
    ''' Level groups, the plan range, several combo choices, two flag boxes and twenty SSN boxes,
    ''' then one save call.
    ''' </summary>
    Public Sub SaveBm0210()
        With BM0210
            ' The first argument is the key the value is stored under. Renaming any tag string
            ' here changes that key, so any code that reads this preset back by name has to change
            ' with it.
            Preset.AddBulkTagValue("Title", .qtxtBxRpTitle.Text, False)
            ' The combo's index is stored, not the item's text. Picking the third sort option
            ' stores "2". If the items in that list are reordered, an index saved earlier will
            ' point at a different option.
            Preset.AddBulkTagValue("Sort", .qcmbBxSort.SelectedIndex.ToString, False)
            ' Numbered groups such as BU1 to BU5 are written slot by slot. An empty box is still
            ' saved under its tag, because no check on the content comes before the call.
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
            ' PlanCO is the only date this screen saves. Its stored text is whatever ToString
            ' gives for the DateOnScreen value, and the code applies no format of its own.
            Preset.AddBulkTagValue("PlanCO", .qdatePlanCutoff.DateOnScreen.ToString, False)
            ' Sect125, Primary, Cobra, Totals, Dep and Posted all store combo indexes the same way
            ' as Sort, so each value is a number string and not the visible text.
            Preset.AddBulkTagValue("Sect125", .qcmbSection125.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("Primary", .qcmbPrimary.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("Cobra", .qcmbCobra.SelectedIndex.ToString, False)
            ' MFlag and DFlag come from text boxes, so whatever is typed is stored as it is, with
            ' no trimming or validation here.
            Preset.AddBulkTagValue("MFlag", .qtxtMFlag.Text, False)
            Preset.AddBulkTagValue("DFlag", .qtxtDFlag.Text, False)
            Preset.AddBulkTagValue("Totals", .qcmbPrintTotals.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("Dep", .qcmbPrintDependents.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("Posted", .qcmbPosted.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("Plan1", .qtxtPlan1.Text, False)
            Preset.AddBulkTagValue("Plan2", .qtxtPlan2.Text, False)
            Preset.AddBulkTagValue("Plan3", .qtxtPlan3.Text, False)
            Preset.AddBulkTagValue("Plan4", .qtxtPlan4.Text, False)
            Preset.AddBulkTagValue("Plan5", .qtxtPlan5.Text, False)
            ' PlanFrom and PlanTo are saved as two separate raw text values, with no check here
            ' that the first comes before the second.
            Preset.AddBulkTagValue("PlanFrom", .qtxtPlanFrom.Text, False)
            Preset.AddBulkTagValue("PlanTo", .qtxtPlanTo.Text, False)
            Preset.AddBulkTagValue("Level1", .qtxtLevel1.Text, False)
            Preset.AddBulkTagValue("Level2", .qtxtLevel2.Text, False)
            Preset.AddBulkTagValue("Level3", .qtxtLevel3.Text, False)
            Preset.AddBulkTagValue("Level4", .qtxtLevel4.Text, False)
            Preset.AddBulkTagValue("Level5", .qtxtLevel5.Text, False)
            ' Each of the twenty masked SSN boxes has its own numbered tag. Whatever each box's
            ' Text returns is saved, including an empty value.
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
            ' Every AddBulkTagValue call comes before this call. Within the four methods, the
            ' report code passed here is the only argument that changes.
            Preset.SaveBulkTags(PresetSystem, "BM0210", "00", "0001")
        End With
    End Sub

    ''' <summary>
    ''' Saves 78 tags for BM0220, the largest set in this group. It adds dependent sort, plan date,
    ''' active choice, age, a birth-date range, ten dependent codes and several print combos. It
    ''' leaves out the PlanCO, Primary, Totals, Dep and Posted tags that SaveBm0210 writes.
    ''' </summary>
    Public Sub SaveBM0220()
        With BM0220
            Preset.AddBulkTagValue("Title", .qtxtBxRpTitle.Text, False)
            Preset.AddBulkTagValue("Sort", .qcmbBxSort.SelectedIndex.ToString, False)
            ' DepSort is a second sort index stored next to Sort. Each is a number string taken
            ' from its own combo.
            Preset.AddBulkTagValue("DepSort", .qcmbBxDependentSort.SelectedIndex.ToString, False)
            ' The plan date here uses the tag PlanDate and not the PlanCO tag used in SaveBm0210,
            ' even though both come from a date control.
            Preset.AddBulkTagValue("PlanDate", .qdtpPlanDate.DateOnScreen.ToString, False)
            Preset.AddBulkTagValue("Active", .qcmbActive.SelectedIndex.ToString, False)
            ' Age is stored as typed text. Nothing here converts it to a number, so a blank or
            ' non-numeric entry is saved unchanged.
            Preset.AddBulkTagValue("Age", .qtbAge.Text, False)
            ' BDStart and BDEnd come from two separate date controls. Nothing here checks that the
            ' start date is on or before the end date.
            Preset.AddBulkTagValue("BDStart", .qdateBirthStart.DateOnScreen.ToString, False)
            Preset.AddBulkTagValue("BDEnd", .qdateBirthEnd.DateOnScreen.ToString, False)
            ' The dependent code group has ten slots, DepCd1 to DepCd10, which is twice the size
            ' of the five-slot groups used elsewhere in this file.
            Preset.AddBulkTagValue("DepCd1", .qtxtDependentCode1.Text, False)
            Preset.AddBulkTagValue("DepCd2", .qtxtDependentCode2.Text, False)
            Preset.AddBulkTagValue("DepCd3", .qtxtDependentCode3.Text, False)
            Preset.AddBulkTagValue("DepCd4", .qtxtDependentCode4.Text, False)
            Preset.AddBulkTagValue("DepCd5", .qtxtDependentCode5.Text, False)
            Preset.AddBulkTagValue("DepCd6", .qtxtDependentCode6.Text, False)
            Preset.AddBulkTagValue("DepCd7", .qtxtDependentCode7.Text, False)
            Preset.AddBulkTagValue("DepCd8", .qtxtDependentCode8.Text, False)
            Preset.AddBulkTagValue("DepCd9", .qtxtDependentCode9.Text, False)
            Preset.AddBulkTagValue("DepCd10", .qtxtDependentCode10.Text, False)
            ' DepIncl stores the index of the include choice that goes with the dependent codes,
            ' and not the codes themselves.
            Preset.AddBulkTagValue("DepIncl", .qcmbDependentCodeInclude.SelectedIndex.ToString, False)
            ' The Comment, Address and Other tags store combo indexes. For example, choosing the
            ' first item of qcmbPrintAddressPhone saves "0" under Address.
            Preset.AddBulkTagValue("Comment", .qcmbComments.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("Address", .qcmbPrintAddressPhone.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("Other", .qcmbOther.SelectedIndex.ToString, False)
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
            Preset.AddBulkTagValue("Sect125", .qcmbSection125.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("Cobra", .qcmbCobra.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("MFlag", .qtxtMFlag.Text, False)
            Preset.AddBulkTagValue("DFlag", .qtxtDFlag.Text, False)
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
            ' BM0220 repeats the twenty SSN slots with the same tag names SSN1 to SSN20 that
            ' SaveBm0210 uses. The report code given to the final call is what the two screens
            ' pass differently.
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
            ' This call runs after all 78 tags above have been added, and it passes the report
            ' code "BM0220".
            Preset.SaveBulkTags(PresetSystem, "BM0220", "00", "0001")
        End With
    End Sub

    ''' <summary>
    ''' Saves 39 tags for BM0230. It has no RC, Vendor, PlanFrom/PlanTo or SSN groups, and it adds a
    ''' start date, a plan-detail choice and two five-slot package groups.
    ''' </summary>
    Public Sub SaveBM0230()
        With BM0230
            Preset.AddBulkTagValue("Title", .qtxtBxRpTitle.Text, False)
            Preset.AddBulkTagValue("Sort", .qcmbBxSort.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("BU1", .qtxtBU1.Text, False)
            Preset.AddBulkTagValue("BU2", .qtxtBU2.Text, False)
            Preset.AddBulkTagValue("BU3", .qtxtBU3.Text, False)
            Preset.AddBulkTagValue("BU4", .qtxtBU4.Text, False)
            Preset.AddBulkTagValue("BU5", .qtxtBU5.Text, False)
            ' The BS group goes straight after BU here because this screen saves no RC slots.
            Preset.AddBulkTagValue("BS1", .qtxtBenefitStatus1.Text, False)
            Preset.AddBulkTagValue("BS2", .qtxtBenefitStatus2.Text, False)
            Preset.AddBulkTagValue("BS3", .qtxtBenefitStatus3.Text, False)
            Preset.AddBulkTagValue("BS4", .qtxtBenefitStatus4.Text, False)
            Preset.AddBulkTagValue("BS5", .qtxtBenefitStatus5.Text, False)
            Preset.AddBulkTagValue("Sect125", .qcmbSection125.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("Cobra", .qcmbCobra.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("MFlag", .qtxtMFlag.Text, False)
            Preset.AddBulkTagValue("DFlag", .qtxtDFlag.Text, False)
            Preset.AddBulkTagValue("Plan1", .qtxtPlan1.Text, False)
            Preset.AddBulkTagValue("Plan2", .qtxtPlan2.Text, False)
            Preset.AddBulkTagValue("Plan3", .qtxtPlan3.Text, False)
            Preset.AddBulkTagValue("Plan4", .qtxtPlan4.Text, False)
            Preset.AddBulkTagValue("Plan5", .qtxtPlan5.Text, False)
            Preset.AddBulkTagValue("Level1", .qtxtLevel1.Text, False)
            Preset.AddBulkTagValue("Level2", .qtxtLevel2.Text, False)
            Preset.AddBulkTagValue("Level3", .qtxtLevel3.Text, False)
            Preset.AddBulkTagValue("Level4", .qtxtLevel4.Text, False)
            Preset.AddBulkTagValue("Level5", .qtxtLevel5.Text, False)
            ' DateStrt is the only date saved for this screen, taken from DateOnScreen through
            ' ToString like the other date tags.
            Preset.AddBulkTagValue("DateStrt", .qdateStart.DateOnScreen.ToString, False)
            ' PlanDtl stores the selected index of the package plan detail combo as a number
            ' string.
            Preset.AddBulkTagValue("PlanDtl", .qcmbPkgPlanDetail.SelectedIndex.ToString, False)
            ' Package codes and package levels are two parallel five-slot groups. PkgCode n and
            ' PkgLvl n share the same slot number, but each is saved on its own.
            Preset.AddBulkTagValue("PkgCode1", .qtxtPackageCode1.Text, False)
            Preset.AddBulkTagValue("PkgCode2", .qtxtPackageCode2.Text, False)
            Preset.AddBulkTagValue("PkgCode3", .qtxtPackageCode3.Text, False)
            Preset.AddBulkTagValue("PkgCode4", .qtxtPackageCode4.Text, False)
            Preset.AddBulkTagValue("PkgCode5", .qtxtPackageCode5.Text, False)
            Preset.AddBulkTagValue("PkgLvl1", .qtxtPackageLevel1.Text, False)
            Preset.AddBulkTagValue("PkgLvl2", .qtxtPackageLevel2.Text, False)
            Preset.AddBulkTagValue("PkgLvl3", .qtxtPackageLevel3.Text, False)
            Preset.AddBulkTagValue("PkgLvl4", .qtxtPackageLevel4.Text, False)
            Preset.AddBulkTagValue("PkgLvl5", .qtxtPackageLevel5.Text, False)
            ' Primary is saved here as in SaveBm0210. SaveBM0220 and SaveBM0240 do not write this
            ' tag.
            Preset.AddBulkTagValue("Primary", .qcmbPrimary.SelectedIndex.ToString, False)
            ' This call comes last and passes "BM0230" with the same "00" and "0001" arguments as
            ' the other three methods.
            Preset.SaveBulkTags(PresetSystem, "BM0230", "00", "0001")
        End With
    End Sub

    ''' <summary>
    ''' Saves the BM0240 settings. It uses the BU, RC, BS, Vendor, Plan and Level groups and the
    ''' plan range of SaveBm0210, but it has no SSN slots, flags or Sect125/Cobra choices, and it
    ''' adds a From/To date pair.
    ''' </summary>
    Public Sub SaveBM0240()
        With BM0240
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
            ' Posted stores the selected index of qcmbPosted in the same way as in SaveBm0210.
            Preset.AddBulkTagValue("Posted", .qcmbPosted.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("Plan1", .qtxtPlan1.Text, False)
            Preset.AddBulkTagValue("Plan2", .qtxtPlan2.Text, False)
            Preset.AddBulkTagValue("Plan3", .qtxtPlan3.Text, False)
            Preset.AddBulkTagValue("Plan4", .qtxtPlan4.Text, False)
            Preset.AddBulkTagValue("Plan5", .qtxtPlan5.Text, False)
            ' PlanFrom and PlanTo are stored as raw text, exactly as in SaveBm0210 and SaveBM0220.
            Preset.AddBulkTagValue("PlanFrom", .qtxtPlanFrom.Text, False)
            Preset.AddBulkTagValue("PlanTo", .qtxtPlanTo.Text, False)
            Preset.AddBulkTagValue("Level1", .qtxtLevel1.Text, False)
            Preset.AddBulkTagValue("Level2", .qtxtLevel2.Text, False)
            Preset.AddBulkTagValue("Level3", .qtxtLevel3.Text, False)
            Preset.AddBulkTagValue("Level4", .qtxtLevel4.Text, False)
            Preset.AddBulkTagValue("Level5", .qtxtLevel5.Text, False)
            ' DateFrom and DateTo come from two date controls. No ordering between them is checked
            ' before saving.
            Preset.AddBulkTagValue("DateFrom", .qdtpPlanDate1.DateOnScreen.ToString, False)
            Preset.AddBulkTagValue("DateTo", .qdtpPlanDate2.DateOnScreen.ToString, False)
            Preset.AddBulkTagValue("Posted", .qcmbPosted.SelectedIndex.ToString, False)
            ' This call closes the set for BM0240 after all the tag values above have been added.
            Preset.SaveBulkTags(PresetSystem, "BM0240", "00", "0001")
        End With
    End Sub

#End Region

End Class
