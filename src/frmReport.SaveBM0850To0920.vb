Imports System.Data.SqlClient
Imports QSSNETBase.General
Imports QSSNETShared.Security
Imports QSSNETShared.Misc
Imports QSSNETShared.Dates
Imports QSSNETControls.ControlHelper

Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

#Region "BM0850 Controls and Logic"
#End Region

#Region "BM0900 Controls and Logic"
#End Region

#Region "BM0920 Controls and Logic"
#End Region

    ''' <summary>
    ''' Saves the BM0850 settings as a preset. BM0850 must already be set. If it is Nothing, the
    ''' first property read inside the With block throws before any tag is added.
    ''' </summary>
    Public Sub SaveBM0850()
        With BM0850
            ' Text is stored exactly as typed, with no trimming or check. An empty box is
            ' saved as an empty value rather than skipped, so the full set of tags is always
            ' written.
            Preset.AddBulkTagValue("Title", .qtxtBxRpTitle.Text, False) ' user-entered text box
            ' SelectedIndex saves the item's position, not its text, and it is -1 when nothing
            ' is picked. Reordering or inserting items in this combo changes what an already
            ' saved index points to. The same holds for every combo saved by index in this
            ' file.
            Preset.AddBulkTagValue("Sort", .qcmbBxSort.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("BU1", .qtxtBU1.Text, False) 'Begin Business Unit
            Preset.AddBulkTagValue("BU2", .qtxtBU2.Text, False) 'End Business Unit
            Preset.AddBulkTagValue("BU3", .qtxtBU3.Text, False) 'Begin Business Unit
            Preset.AddBulkTagValue("BU4", .qtxtBU4.Text, False) 'End Business Unit
            Preset.AddBulkTagValue("BU5", .qtxtBU5.Text, False) 'Selection Criteria
            Preset.AddBulkTagValue("PC1", .qtxtPackageCode1.Text, False) 'Begin Package Code
            Preset.AddBulkTagValue("PC2", .qtxtPackageCode2.Text, False) 'End Package Code
            Preset.AddBulkTagValue("PC3", .qtxtPackageCode3.Text, False) 'Begin Package Code
            Preset.AddBulkTagValue("PC4", .qtxtPackageCode4.Text, False) 'End Package Code
            Preset.AddBulkTagValue("PC5", .qtxtPackageCode5.Text, False) 'Selection Criteria
            Preset.AddBulkTagValue("BS1", .qtxtBenefitStatus1.Text, False) 'Begin Benefit Status
            Preset.AddBulkTagValue("BS2", .qtxtBenefitStatus2.Text, False) 'End Benefit Status
            Preset.AddBulkTagValue("BS3", .qtxtBenefitStatus3.Text, False) 'Begin Benefit Status
            Preset.AddBulkTagValue("BS4", .qtxtBenefitStatus4.Text, False) 'End Benefit Status
            Preset.AddBulkTagValue("BS5", .qtxtBenefitStatus5.Text, False) 'Selection Criteria
            Preset.AddBulkTagValue("Plan1", .qtxtPlan1.Text, False) 'Begin Plan
            Preset.AddBulkTagValue("Plan2", .qtxtPlan2.Text, False) 'End Plan
            Preset.AddBulkTagValue("Plan3", .qtxtPlan3.Text, False) 'Begin Plan
            Preset.AddBulkTagValue("Plan4", .qtxtPlan4.Text, False) 'End Plan
            Preset.AddBulkTagValue("Plan5", .qtxtPlan5.Text, False) 'Selection Criteria
            ' Stored by index like Sort, so the order of run mode items matters for presets
            ' already saved.
            Preset.AddBulkTagValue("RunMode", .qcmbBxRunMode.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("DateStrt", .qdateStart.DateOnScreen.ToString, False)
            Preset.AddBulkTagValue("RC1", .qtxtRC1.Text, False) 'Begin Race Code
            Preset.AddBulkTagValue("RC2", .qtxtRC2.Text, False) 'End Race Code
            Preset.AddBulkTagValue("RC3", .qtxtRC3.Text, False) 'Begin Race Code
            Preset.AddBulkTagValue("RC4", .qtxtRC4.Text, False) 'End Race Code
            Preset.AddBulkTagValue("RC5", .qtxtRC5.Text, False) 'Selection Criteria
            Preset.AddBulkTagValue("PL1", .qtxtPackageLevel1.Text, False) 'Begin Package Level
            Preset.AddBulkTagValue("PL2", .qtxtPackageLevel2.Text, False) 'End Package Level
            Preset.AddBulkTagValue("PL3", .qtxtPackageLevel3.Text, False) 'Begin Package Level
            Preset.AddBulkTagValue("PL4", .qtxtPackageLevel4.Text, False) 'End Package Level
            Preset.AddBulkTagValue("PL5", .qtxtPackageLevel5.Text, False) 'Selection Criteria
            ' Saved by index like the other combos. It does not change which plan boxes are
            ' written: Plan1 to Plan5 are stored whatever this index is.
            Preset.AddBulkTagValue("AllPlans", .qcmbAllPlans.SelectedIndex.ToString, False) ' combo box
            Preset.AddBulkTagValue("Vendor1", .qtxtVendor1.Text, False) 'Begin Selection Criteria
            Preset.AddBulkTagValue("Vendor2", .qtxtVendor2.Text, False) 'End Selection Criteria
            Preset.AddBulkTagValue("Vendor3", .qtxtVendor3.Text, False) 'Begin Selection Criteria
            Preset.AddBulkTagValue("Vendor4", .qtxtVendor4.Text, False) 'End Selection Criteria
            Preset.AddBulkTagValue("Vendor5", .qtxtVendor5.Text, False) 'Selection Criteria
            Preset.AddBulkTagValue("PlanFrom", .qtxtPlanFrom.Text, False) 'Fields from this plan will be used
            Preset.AddBulkTagValue("PlanTo", .qtxtPlanTo.Text, False) 'Fields will be applied to this plan
            ' Level1 to Level5 are five separate values, not begin and end pairs like the
            ' ranged groups above.
            Preset.AddBulkTagValue("Level1", .qtxtLevel1.Text, False) 'Level 1
            Preset.AddBulkTagValue("Level2", .qtxtLevel2.Text, False) 'Level 2
            Preset.AddBulkTagValue("Level3", .qtxtLevel3.Text, False) 'Level 3
            Preset.AddBulkTagValue("Level4", .qtxtLevel4.Text, False) 'Level 4
            Preset.AddBulkTagValue("Level5", .qtxtLevel5.Text, False) 'Level 5
            Preset.AddBulkTagValue("Sect125", .qcmbSection125.SelectedIndex.ToString, False) ' combo box
            Preset.AddBulkTagValue("Primary", .qcmbPrimary.SelectedIndex.ToString, False) ' combo box
            Preset.AddBulkTagValue("Cobra", .qcmbCobra.SelectedIndex.ToString, False) ' combo box
            Preset.AddBulkTagValue("MFlag", .qtxtMFlag.Text, False)
            Preset.AddBulkTagValue("DFlag", .qtxtDFlag.Text, False)
            ' Boolean.ToString writes "True" or "False", so this tag and the other check box
            ' tags only ever hold one of those two words.
            Preset.AddBulkTagValue("UpdFTE", .qchkUpdLockedFTE.Checked.ToString, False) ' check box
            Preset.AddBulkTagValue("UpdSal", .qchkUpdLockedSalary.Checked.ToString, False) ' check box
            Preset.AddBulkTagValue("PosCtlYr", .qtxtPosCtlYear.Text, False)
            Preset.AddBulkTagValue("UpdEmpe", .qchkUpdLockedEmployee.Checked.ToString, False) ' check box
            Preset.AddBulkTagValue("UpdEmpr", .qchkUpdLockedEmployer.Checked.ToString, False) ' check box

            ' Every AddBulkTagValue for this job sits above this call, so all of them are in
            ' place when it runs. A new BM0850 tag belongs above this line, not below it.
            Preset.SaveBulkTags(PresetSystem, "BM0850", "00", "0001")
        End With
    End Sub
    ''' <summary>
    ''' Saves the BM0900 settings as a preset. BM0850 stops at five package codes, plans and
    ''' levels. This job carries twenty package codes, ten plans, ten levels and twenty
    ''' deductions, so keys such as "PC6", "Plan6", "Level6" and "Deduct1" only exist under
    ''' BM0900.
    ''' </summary>
    Public Sub SaveBM0900()

        With BM0900
            Preset.AddBulkTagValue("Title", .qtxtBxRpTitle.Text, False) ' user-entered text box
            Preset.AddBulkTagValue("Sort", .qcmbBxSort.SelectedIndex.ToString, False)   ' combo box
            Preset.AddBulkTagValue("RunMode", .qcmbBxRunMode.SelectedIndex.ToString, False)   ' combo box
            ' Like the other check boxes, this is saved on its own as "True" or "False", even
            ' where the screen groups it with others.
            Preset.AddBulkTagValue("ChOnly", .qchkShowChangesOnly.Checked.ToString, False)     ' check box radio button
            Preset.AddBulkTagValue("NonBMDed", .qchkInclNonBMDed.Checked.ToString, False)     ' check box radio button
            Preset.AddBulkTagValue("Year", .qtxtFiscalYear.Text, False)
            ' BM0920 also writes a "Date" tag. The two jobs are kept apart only by the job
            ' name passed to SaveBulkTags.
            Preset.AddBulkTagValue("Date", .qdateRecordDate.DateOnScreen.ToString, False)
            Preset.AddBulkTagValue("Orphan", .qcmbOrphanedDed.SelectedIndex.ToString, False)   ' combo box
            Preset.AddBulkTagValue("Zero", .qchkWriteZeroAmts.Checked.ToString, False)     ' check box radio button

            Preset.AddBulkTagValue("PaySch1", .qtxtPaySched1.Text, False) 'Begin Pay Schedule
            Preset.AddBulkTagValue("PaySch2", .qtxtPaySched2.Text, False) 'End Pay Schedule
            Preset.AddBulkTagValue("PaySch3", .qtxtPaySched3.Text, False) 'Begin Pay Schedule
            Preset.AddBulkTagValue("PaySch4", .qtxtPaySched4.Text, False) 'End Pay Schedule
            Preset.AddBulkTagValue("PaySch5", .qtxtPaySched5.Text, False) 'Selection Criteria

            Preset.AddBulkTagValue("PayCode1", .qtxtPayCode1.Text, False) 'Begin Pay Code
            Preset.AddBulkTagValue("PayCode2", .qtxtPayCode2.Text, False) 'End Pay Code
            Preset.AddBulkTagValue("PayCode3", .qtxtPayCode3.Text, False) 'Begin Pay Code
            Preset.AddBulkTagValue("PayCode4", .qtxtPayCode4.Text, False) 'End Pay Code
            Preset.AddBulkTagValue("PayCode5", .qtxtPayCode5.Text, False) 'Selection Criteria

            Preset.AddBulkTagValue("PayLoc1", .qtxtPayLocation1.Text, False) 'Begin Pay Location
            Preset.AddBulkTagValue("PayLoc2", .qtxtPayLocation2.Text, False) 'End Pay Location
            Preset.AddBulkTagValue("PayLoc3", .qtxtPayLocation3.Text, False) 'Begin Pay Location
            Preset.AddBulkTagValue("PayLoc4", .qtxtPayLocation4.Text, False) 'End Pay Location
            Preset.AddBulkTagValue("PayLoc5", .qtxtPayLocation5.Text, False) 'Selection Criteria

            Preset.AddBulkTagValue("CtrlGrp1", .qtxtControlGroup1.Text, False) 'Begin Control Group
            Preset.AddBulkTagValue("CtrlGrp2", .qtxtControlGroup2.Text, False) 'End Control Group
            Preset.AddBulkTagValue("CtrlGrp3", .qtxtControlGroup3.Text, False) 'Begin Control Group
            Preset.AddBulkTagValue("CtrlGrp4", .qtxtControlGroup4.Text, False) 'End Control Group
            Preset.AddBulkTagValue("CtrlGrp5", .qtxtControlGroup5.Text, False) 'Selection Criteria

            Preset.AddBulkTagValue("BU1", .qtxtBU1.Text, False) 'Begin Business Unit
            Preset.AddBulkTagValue("BU2", .qtxtBU2.Text, False) 'End Business Unit
            Preset.AddBulkTagValue("BU3", .qtxtBU3.Text, False) 'Begin Business Unit
            Preset.AddBulkTagValue("BU4", .qtxtBU4.Text, False) 'End Business Unit
            Preset.AddBulkTagValue("BU5", .qtxtBU5.Text, False) 'Selection Criteria

            Preset.AddBulkTagValue("BS1", .qtxtBenefitStatus1.Text, False) 'Begin Benefit Status
            Preset.AddBulkTagValue("BS2", .qtxtBenefitStatus2.Text, False) 'End Benefit Status
            Preset.AddBulkTagValue("BS3", .qtxtBenefitStatus3.Text, False) 'Begin Benefit Status
            Preset.AddBulkTagValue("BS4", .qtxtBenefitStatus4.Text, False) 'End Benefit Status
            Preset.AddBulkTagValue("BS5", .qtxtBenefitStatus5.Text, False) 'Selection Criteria

            ' Each masked box is saved from its Text as shown, one tag per box, SSN1 to SSN5.
            Preset.AddBulkTagValue("SSN1", .mskSSN1.Text, False)     ' Combination entry two possible masked fields
            Preset.AddBulkTagValue("SSN2", .mskSSN2.Text, False)     ' Combination entry two possible masked fields
            Preset.AddBulkTagValue("SSN3", .mskSSN3.Text, False)     ' Combination entry two possible masked fields
            Preset.AddBulkTagValue("SSN4", .mskSSN4.Text, False)     ' Combination entry two possible masked fields
            Preset.AddBulkTagValue("SSN5", .mskSSN5.Text, False)     ' Combination entry two possible masked fields

            ' The package code boxes below are all saved whatever this combo's index is. The
            ' index is kept as its own tag.
            Preset.AddBulkTagValue("PkgAre", .qcmbPackagesAre.SelectedIndex.ToString, False)   ' combo box
            ' The package codes run in pairs: each odd number begins a range and the next even
            ' number ends it. PC1 to PC20 therefore hold ten ranges, not twenty single codes.
            Preset.AddBulkTagValue("PC1", .qtxtPackageCode1.Text, False) 'Begin Package Code 1
            Preset.AddBulkTagValue("PC2", .qtxtPackageCode2.Text, False) 'End Package Code 2
            Preset.AddBulkTagValue("PC3", .qtxtPackageCode3.Text, False) 'Begin Package Code 3
            Preset.AddBulkTagValue("PC4", .qtxtPackageCode4.Text, False) 'End Package Code 4
            Preset.AddBulkTagValue("PC5", .qtxtPackageCode5.Text, False) 'Begin Package Code 5
            Preset.AddBulkTagValue("PC6", .qtxtPackageCode6.Text, False) 'End Package Code 6
            Preset.AddBulkTagValue("PC7", .qtxtPackageCode7.Text, False) 'Begin Package Code 7
            Preset.AddBulkTagValue("PC8", .qtxtPackageCode8.Text, False) 'End Package Code 8
            Preset.AddBulkTagValue("PC9", .qtxtPackageCode9.Text, False) 'Begin Package Code 9
            Preset.AddBulkTagValue("PC10", .qtxtPackageCode10.Text, False) 'End Package Code 10
            Preset.AddBulkTagValue("PC11", .qtxtPackageCode11.Text, False) 'Begin Package Code 11
            Preset.AddBulkTagValue("PC12", .qtxtPackageCode12.Text, False) 'End Package Code 12
            Preset.AddBulkTagValue("PC13", .qtxtPackageCode13.Text, False) 'Begin Package Code 13
            Preset.AddBulkTagValue("PC14", .qtxtPackageCode14.Text, False) 'End Package Code 14
            Preset.AddBulkTagValue("PC15", .qtxtPackageCode15.Text, False) 'Begin Package Code 15
            Preset.AddBulkTagValue("PC16", .qtxtPackageCode16.Text, False) 'End Package Code 16
            Preset.AddBulkTagValue("PC17", .qtxtPackageCode17.Text, False) 'Begin Package Code 17
            Preset.AddBulkTagValue("PC18", .qtxtPackageCode18.Text, False) 'End Package Code 18
            Preset.AddBulkTagValue("PC19", .qtxtPackageCode19.Text, False) 'Begin Package Code 19
            Preset.AddBulkTagValue("PC20", .qtxtPackageCode20.Text, False) 'End Package Code 20

            ' Plan1 to Plan10 pair up the same way, odd as begin and even as end, giving five
            ' ranges.
            Preset.AddBulkTagValue("Plan1", .qtxtPlan1.Text, False) 'Begin Plan
            Preset.AddBulkTagValue("Plan2", .qtxtPlan2.Text, False) 'End Plan
            Preset.AddBulkTagValue("Plan3", .qtxtPlan3.Text, False) 'Begin Plan
            Preset.AddBulkTagValue("Plan4", .qtxtPlan4.Text, False) 'End Plan
            Preset.AddBulkTagValue("Plan5", .qtxtPlan5.Text, False) 'Begin Plan
            Preset.AddBulkTagValue("Plan6", .qtxtPlan6.Text, False) 'End Plan
            Preset.AddBulkTagValue("Plan7", .qtxtPlan7.Text, False) 'Begin Plan
            Preset.AddBulkTagValue("Plan8", .qtxtPlan8.Text, False) 'End Plan
            Preset.AddBulkTagValue("Plan9", .qtxtPlan9.Text, False) 'Begin Plan
            Preset.AddBulkTagValue("Plan10", .qtxtPlan10.Text, False) 'End Plan

            Preset.AddBulkTagValue("Level1", .qtxtLevel1.Text, False) 'Level 1
            Preset.AddBulkTagValue("Level2", .qtxtLevel2.Text, False) 'Level 2
            Preset.AddBulkTagValue("Level3", .qtxtLevel3.Text, False) 'Level 3
            Preset.AddBulkTagValue("Level4", .qtxtLevel4.Text, False) 'Level 4
            Preset.AddBulkTagValue("Level5", .qtxtLevel5.Text, False) 'Level 5
            Preset.AddBulkTagValue("Level6", .qtxtLevel6.Text, False) 'Level 6
            Preset.AddBulkTagValue("Level7", .qtxtLevel7.Text, False) 'Level 7
            Preset.AddBulkTagValue("Level8", .qtxtLevel8.Text, False) 'Level 8
            Preset.AddBulkTagValue("Level9", .qtxtLevel9.Text, False) 'Level 9
            Preset.AddBulkTagValue("Level10", .qtxtLevel10.Text, False) 'Level 10

            ' All twenty deduction boxes are saved whatever this combo's index is. The index
            ' is kept as its own tag.
            Preset.AddBulkTagValue("DedsAre", .qcmbDeductionsAre.SelectedIndex.ToString, False)   ' combo box
            Preset.AddBulkTagValue("Deduct1", .qtxtDeduction1.Text, False) 'Deduction 1
            Preset.AddBulkTagValue("Deduct2", .qtxtDeduction2.Text, False) 'Deduction 2
            Preset.AddBulkTagValue("Deduct3", .qtxtDeduction3.Text, False) 'Deduction 3
            Preset.AddBulkTagValue("Deduct4", .qtxtDeduction4.Text, False) 'Deduction 4
            Preset.AddBulkTagValue("Deduct5", .qtxtDeduction5.Text, False) 'Deduction 5
            Preset.AddBulkTagValue("Deduct6", .qtxtDeduction6.Text, False) 'Deduction 6
            Preset.AddBulkTagValue("Deduct7", .qtxtDeduction7.Text, False) 'Deduction 7
            Preset.AddBulkTagValue("Deduct8", .qtxtDeduction8.Text, False) 'Deduction 8
            Preset.AddBulkTagValue("Deduct9", .qtxtDeduction9.Text, False) 'Deduction 9
            Preset.AddBulkTagValue("Deduct10", .qtxtDeduction10.Text, False) 'Deduction 10
            Preset.AddBulkTagValue("Deduct11", .qtxtDeduction11.Text, False) 'Deduction 11
            Preset.AddBulkTagValue("Deduct12", .qtxtDeduction12.Text, False) 'Deduction 12
            Preset.AddBulkTagValue("Deduct13", .qtxtDeduction13.Text, False) 'Deduction 13
            Preset.AddBulkTagValue("Deduct14", .qtxtDeduction14.Text, False) 'Deduction 14
            Preset.AddBulkTagValue("Deduct15", .qtxtDeduction15.Text, False) 'Deduction 15
            Preset.AddBulkTagValue("Deduct16", .qtxtDeduction16.Text, False) 'Deduction 16
            Preset.AddBulkTagValue("Deduct17", .qtxtDeduction17.Text, False) 'Deduction 17
            Preset.AddBulkTagValue("Deduct18", .qtxtDeduction18.Text, False) 'Deduction 18
            Preset.AddBulkTagValue("Deduct19", .qtxtDeduction19.Text, False) 'Deduction 19
            Preset.AddBulkTagValue("Deduct20", .qtxtDeduction20.Text, False) 'Deduction 20


            ' The "00" and "0001" here match the other two jobs. Only the job name keeps this
            ' preset apart from theirs, even where tag names like "Title", "BU1" or "Plan1"
            ' repeat.
            Preset.SaveBulkTags(PresetSystem, "BM0900", "00", "0001")
        End With

    End Sub
    ''' <summary>
    ''' Saves the BM0920 settings as a preset. Unlike the other two jobs, no "Sort" tag is
    ''' written here. An update mode index is stored instead.
    ''' </summary>
    Public Sub SaveBM0920()
        With BM0920
            Preset.AddBulkTagValue("Title", .qtxtBxRpTitle.Text, False)  ' user-entered text box
            ' Stored by index; the same ordering rule as the other combos applies.
            Preset.AddBulkTagValue("RunMode", .qcmbBxRunMode.SelectedIndex.ToString, False)   ' combo box
            Preset.AddBulkTagValue("UpdMode", .qcmbUpdateMode.SelectedIndex.ToString, False)   ' combo box
            ' This date is stored under the key "Date", as BM0900 does. BM0850 stores its own
            ' qdateStart under "DateStrt" instead.
            Preset.AddBulkTagValue("Date", .qdateStart.DateOnScreen.ToString, False) 'Effective Date
            Preset.AddBulkTagValue("PlanFrom", .qtxtPlanFrom.Text, False)              ' Copy this Plan
            Preset.AddBulkTagValue("PlanTo", .qtxtPlanTo.Text, False)                  ' To this Plan
            ' Here Plan1 to Plan5 carry no begin or end pairing in the shown code. Each box is
            ' saved on its own under the same keys BM0850 uses.
            Preset.AddBulkTagValue("Plan1", .qtxtPlan1.Text, False)
            Preset.AddBulkTagValue("Plan2", .qtxtPlan2.Text, False)
            Preset.AddBulkTagValue("Plan3", .qtxtPlan3.Text, False)
            Preset.AddBulkTagValue("Plan4", .qtxtPlan4.Text, False)
            Preset.AddBulkTagValue("Plan5", .qtxtPlan5.Text, False)
            Preset.AddBulkTagValue("Level1", .qtxtLevel1.Text, False)             'Level 1
            Preset.AddBulkTagValue("Level2", .qtxtLevel2.Text, False)             'Level 2
            Preset.AddBulkTagValue("Level3", .qtxtLevel3.Text, False)             'Level 3
            Preset.AddBulkTagValue("Level4", .qtxtLevel4.Text, False)             'Level 4
            Preset.AddBulkTagValue("Level5", .qtxtLevel5.Text, False)             'Level 5
            ' The vendor boxes are saved as plain text, one tag each, under the same keys
            ' BM0850 uses.
            Preset.AddBulkTagValue("Vendor1", .qtxtVendor1.Text, False)         ' LookupBox With Checkbox plan.VendorID
            Preset.AddBulkTagValue("Vendor2", .qtxtVendor2.Text, False)
            Preset.AddBulkTagValue("Vendor3", .qtxtVendor3.Text, False)
            Preset.AddBulkTagValue("Vendor4", .qtxtVendor4.Text, False)
            Preset.AddBulkTagValue("Vendor5", .qtxtVendor5.Text, False)
            Preset.AddBulkTagValue("EmpeAmt", .qtxtEmployeeAmt.Text, False)         ' TextBox With Combo plan.EmployeeReq_Amt
            ' The amount text and this combo's index are saved as two separate tags. Both are
            ' needed to rebuild the amount and its qualifier that the screen shows together.
            Preset.AddBulkTagValue("EmpeAs", .qcmbEmployeeAmt.SelectedIndex.ToString, False)  ' this combo's text appears in box next to amount, for combination
            Preset.AddBulkTagValue("EmprAmt", .qtxtEmployerAmt.Text, False)         ' TextBox With Combo plan.EmployerReq_Amt
            ' Same pairing as EmpeAmt and EmpeAs, here for the employer amount.
            Preset.AddBulkTagValue("EmprAs", .qcmbEmployerAmt.SelectedIndex.ToString, False)  ' this combo's text appears in box next to amount, for combination
            Preset.SaveBulkTags(PresetSystem, "BM0920", "00", "0001")
        End With
    End Sub

End Class
