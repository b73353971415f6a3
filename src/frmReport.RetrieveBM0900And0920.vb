' Restores saved option values into the BM0900 and BM0920 report panels of frmReport. Each method
' first asks Preset to load the bulk tag set for its group under PresetSystem, using fixed "00"
' and "0001" arguments. Only when that load returns True does it read named tags back and write
' them into the panel's controls. BulkTagsValue takes no group, so each read depends on the
' GetBulkTags call just before it. Values that need conversion go through Try blocks that discard
' failures, so one bad tag leaves its control unchanged while the rest still load.
Imports QSSNETControls.CtlBase
Imports QSSNETShared.Color

Partial Public Class frmReport
    Inherits Form

#Region "Benefit Module May 1998"
    ''' <summary>
    ''' Fills the BM0900 panel from the "BM0900" preset group; if no preset loads, every control
    ''' keeps whatever it showed before the call.
    ''' </summary>
    Private Sub RetrieveBM0900()
        Const sGroup As String = "BM0900"
        Dim bRet As Boolean

        ' The With block applies every unqualified member below to the BM0900 panel, so tag names
        ' and control names are paired one by one in the lines that follow.
        With BM0900
            ' This call must succeed before any BulkTagsValue read, since those reads take only a
            ' tag name and rely on the set loaded here.
            bRet = Preset.GetBulkTags(PresetSystem, sGroup, "00", "0001")
            ' On a False result the method reads nothing, so a panel with no saved preset is left
            ' exactly as it was.
            If bRet = True Then
                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title", "")
                Try
                    ' CInt throws when the stored text is not a whole number, and SelectedIndex
                    ' throws when the number is outside the combo's items (for example "4" on a
                    ' three-item list); the empty Catch keeps the current selection in both cases.
                    .qcmbBxSort.SelectedIndex = CInt(Preset.BulkTagsValue("Sort", ""))
                Catch ex As Exception
                End Try
                Try
                    .qcmbBxRunMode.SelectedIndex = CInt(Preset.BulkTagsValue("RunMode", ""))
                Catch ex As Exception
                End Try
                ' Both check boxes share one Try, so if the ChOnly text cannot convert, NonBMDed
                ' is never read. CBool accepts "True"/"False" and numeric text, so "1" checks a
                ' box and "0" clears it.
                Try
                    .qchkShowChangesOnly.Checked = CBool(Preset.BulkTagsValue("ChOnly", ""))
                    .qchkInclNonBMDed.Checked = CBool(Preset.BulkTagsValue("NonBMDed", ""))
                Catch ex As Exception
                End Try
                ' Plain text tags need no conversion and cannot fail, so they sit outside any Try.
                .qtxtFiscalYear.Text = Preset.BulkTagsValue("Year", "")
                ' Three conversions share this Try, in order: an unparsable Date (CDate uses the
                ' current culture) skips both the Orphan index and the Zero check box, while a bad
                ' Orphan value skips only Zero.
                Try
                    .qdateRecordDate.Value = CDate(Preset.BulkTagsValue("Date", ""))
                    .qcmbOrphanedDed.SelectedIndex = CInt(Preset.BulkTagsValue("Orphan", ""))
                    .qchkWriteZeroAmts.Checked = CBool(Preset.BulkTagsValue("Zero", ""))
                Catch ex As Exception
                End Try
                ' The five-slot selection lists from here down (pay schedule, pay code, location,
                ' control group, BU, benefit status, SSN) copy raw text with no validation, slot n
                ' reading the tag ending in n.
                .qtxtPaySched1.Text = Preset.BulkTagsValue("PaySch1", "")
                .qtxtPaySched2.Text = Preset.BulkTagsValue("PaySch2", "")
                .qtxtPaySched3.Text = Preset.BulkTagsValue("PaySch3", "")
                .qtxtPaySched4.Text = Preset.BulkTagsValue("PaySch4", "")
                .qtxtPaySched5.Text = Preset.BulkTagsValue("PaySch5", "")
                .qtxtPayCode1.Text = Preset.BulkTagsValue("PayCode1", "")
                .qtxtPayCode2.Text = Preset.BulkTagsValue("PayCode2", "")
                .qtxtPayCode3.Text = Preset.BulkTagsValue("PayCode3", "")
                .qtxtPayCode4.Text = Preset.BulkTagsValue("PayCode4", "")
                .qtxtPayCode5.Text = Preset.BulkTagsValue("PayCode5", "")
                .qtxtPayLocation1.Text = Preset.BulkTagsValue("PayLoc1", "")
                .qtxtPayLocation2.Text = Preset.BulkTagsValue("PayLoc2", "")
                .qtxtPayLocation3.Text = Preset.BulkTagsValue("PayLoc3", "")
                .qtxtPayLocation4.Text = Preset.BulkTagsValue("PayLoc4", "")
                .qtxtPayLocation5.Text = Preset.BulkTagsValue("PayLoc5", "")
                .qtxtControlGroup1.Text = Preset.BulkTagsValue("CtrlGrp1", "")
                .qtxtControlGroup2.Text = Preset.BulkTagsValue("CtrlGrp2", "")
                .qtxtControlGroup3.Text = Preset.BulkTagsValue("CtrlGrp3", "")
                .qtxtControlGroup4.Text = Preset.BulkTagsValue("CtrlGrp4", "")
                .qtxtControlGroup5.Text = Preset.BulkTagsValue("CtrlGrp5", "")
                .qtxtBU1.Text = Preset.BulkTagsValue("BU1", "")
                .qtxtBU2.Text = Preset.BulkTagsValue("BU2", "")
                .qtxtBU3.Text = Preset.BulkTagsValue("BU3", "")
                .qtxtBU4.Text = Preset.BulkTagsValue("BU4", "")
                .qtxtBU5.Text = Preset.BulkTagsValue("BU5", "")
                .qtxtBenefitStatus1.Text = Preset.BulkTagsValue("BS1", "")
                .qtxtBenefitStatus2.Text = Preset.BulkTagsValue("BS2", "")
                .qtxtBenefitStatus3.Text = Preset.BulkTagsValue("BS3", "")
                .qtxtBenefitStatus4.Text = Preset.BulkTagsValue("BS4", "")
                .qtxtBenefitStatus5.Text = Preset.BulkTagsValue("BS5", "")
                .mskSSN1.Text = Preset.BulkTagsValue("SSN1", "")
                .mskSSN2.Text = Preset.BulkTagsValue("SSN2", "")
                .mskSSN3.Text = Preset.BulkTagsValue("SSN3", "")
                .mskSSN4.Text = Preset.BulkTagsValue("SSN4", "")
                .mskSSN5.Text = Preset.BulkTagsValue("SSN5", "")
                ' This combo has its own Try, so a bad PkgAre index does not stop the package
                ' codes below from loading.
                Try
                    .qcmbPackagesAre.SelectedIndex = CInt(Preset.BulkTagsValue("PkgAre", ""))
                Catch ex As Exception
                End Try
                ' Package codes use tags PC1 through PC20, and each control is paired with the tag
                ' of the same number.
                .qtxtPackageCode1.Text = Preset.BulkTagsValue("PC1", "")
                .qtxtPackageCode2.Text = Preset.BulkTagsValue("PC2", "")
                .qtxtPackageCode3.Text = Preset.BulkTagsValue("PC3", "")
                .qtxtPackageCode4.Text = Preset.BulkTagsValue("PC4", "")
                .qtxtPackageCode5.Text = Preset.BulkTagsValue("PC5", "")
                .qtxtPackageCode6.Text = Preset.BulkTagsValue("PC6", "")
                .qtxtPackageCode7.Text = Preset.BulkTagsValue("PC7", "")
                .qtxtPackageCode8.Text = Preset.BulkTagsValue("PC8", "")
                .qtxtPackageCode9.Text = Preset.BulkTagsValue("PC9", "")
                .qtxtPackageCode10.Text = Preset.BulkTagsValue("PC10", "")
                .qtxtPackageCode11.Text = Preset.BulkTagsValue("PC11", "")
                .qtxtPackageCode12.Text = Preset.BulkTagsValue("PC12", "")
                .qtxtPackageCode13.Text = Preset.BulkTagsValue("PC13", "")
                .qtxtPackageCode14.Text = Preset.BulkTagsValue("PC14", "")
                .qtxtPackageCode15.Text = Preset.BulkTagsValue("PC15", "")
                .qtxtPackageCode16.Text = Preset.BulkTagsValue("PC16", "")
                .qtxtPackageCode17.Text = Preset.BulkTagsValue("PC17", "")
                .qtxtPackageCode18.Text = Preset.BulkTagsValue("PC18", "")
                .qtxtPackageCode19.Text = Preset.BulkTagsValue("PC19", "")
                .qtxtPackageCode20.Text = Preset.BulkTagsValue("PC20", "")
                ' Plans and levels each have ten slots here, twice as many as the BM0920 panel
                ' below uses.
                .qtxtPlan1.Text = Preset.BulkTagsValue("Plan1", "")
                .qtxtPlan2.Text = Preset.BulkTagsValue("Plan2", "")
                .qtxtPlan3.Text = Preset.BulkTagsValue("Plan3", "")
                .qtxtPlan4.Text = Preset.BulkTagsValue("Plan4", "")
                .qtxtPlan5.Text = Preset.BulkTagsValue("Plan5", "")
                .qtxtPlan6.Text = Preset.BulkTagsValue("Plan6", "")
                .qtxtPlan7.Text = Preset.BulkTagsValue("Plan7", "")
                .qtxtPlan8.Text = Preset.BulkTagsValue("Plan8", "")
                .qtxtPlan9.Text = Preset.BulkTagsValue("Plan9", "")
                .qtxtPlan10.Text = Preset.BulkTagsValue("Plan10", "")
                .qtxtLevel1.Text = Preset.BulkTagsValue("Level1", "")
                .qtxtLevel2.Text = Preset.BulkTagsValue("Level2", "")
                .qtxtLevel3.Text = Preset.BulkTagsValue("Level3", "")
                .qtxtLevel4.Text = Preset.BulkTagsValue("Level4", "")
                .qtxtLevel5.Text = Preset.BulkTagsValue("Level5", "")
                .qtxtLevel6.Text = Preset.BulkTagsValue("Level6", "")
                .qtxtLevel7.Text = Preset.BulkTagsValue("Level7", "")
                .qtxtLevel8.Text = Preset.BulkTagsValue("Level8", "")
                .qtxtLevel9.Text = Preset.BulkTagsValue("Level9", "")
                .qtxtLevel10.Text = Preset.BulkTagsValue("Level10", "")
                ' Given its own Try like PkgAre, so the deduction list after it loads even when
                ' DedsAre does not convert.
                Try
                    .qcmbDeductionsAre.SelectedIndex = CInt(Preset.BulkTagsValue("DedsAre", ""))
                Catch ex As Exception
                End Try
                ' Deduct1 through Deduct20 fill the twenty deduction boxes in order, the last tags
                ' read for this panel.
                .qtxtDeduction1.Text = Preset.BulkTagsValue("Deduct1", "")
                .qtxtDeduction2.Text = Preset.BulkTagsValue("Deduct2", "")
                .qtxtDeduction3.Text = Preset.BulkTagsValue("Deduct3", "")
                .qtxtDeduction4.Text = Preset.BulkTagsValue("Deduct4", "")
                .qtxtDeduction5.Text = Preset.BulkTagsValue("Deduct5", "")
                .qtxtDeduction6.Text = Preset.BulkTagsValue("Deduct6", "")
                .qtxtDeduction7.Text = Preset.BulkTagsValue("Deduct7", "")
                .qtxtDeduction8.Text = Preset.BulkTagsValue("Deduct8", "")
                .qtxtDeduction9.Text = Preset.BulkTagsValue("Deduct9", "")
                .qtxtDeduction10.Text = Preset.BulkTagsValue("Deduct10", "")
                .qtxtDeduction11.Text = Preset.BulkTagsValue("Deduct11", "")
                .qtxtDeduction12.Text = Preset.BulkTagsValue("Deduct12", "")
                .qtxtDeduction13.Text = Preset.BulkTagsValue("Deduct13", "")
                .qtxtDeduction14.Text = Preset.BulkTagsValue("Deduct14", "")
                .qtxtDeduction15.Text = Preset.BulkTagsValue("Deduct15", "")
                .qtxtDeduction16.Text = Preset.BulkTagsValue("Deduct16", "")
                .qtxtDeduction17.Text = Preset.BulkTagsValue("Deduct17", "")
                .qtxtDeduction18.Text = Preset.BulkTagsValue("Deduct18", "")
                .qtxtDeduction19.Text = Preset.BulkTagsValue("Deduct19", "")
                .qtxtDeduction20.Text = Preset.BulkTagsValue("Deduct20", "")
            End If
        End With
    End Sub

    ''' <summary>
    ''' Fills the BM0920 panel from the "BM0920" preset group with the same load-then-read pattern
    ''' as RetrieveBM0900.
    ''' </summary>
    Private Sub RetrieveBM0920()
        Const sGroup As String = "BM0920"
        Dim bRet As Boolean

        With BM0920
            ' Calls GetBulkTags with the same system and fixed arguments as BM0900, so only the
            ' group name tells the two presets apart.
            bRet = Preset.GetBulkTags(PresetSystem, sGroup, "00", "0001")
            If bRet = True Then
                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title", "")
                ' RunMode, UpdMode and Date share one Try, so a bad RunMode index also leaves the
                ' update mode and start date unrestored.
                Try
                    .qcmbBxRunMode.SelectedIndex = CInt(Preset.BulkTagsValue("RunMode", ""))
                    .qcmbUpdateMode.SelectedIndex = CInt(Preset.BulkTagsValue("UpdMode", ""))
                    .qdateStart.Value = CDate(Preset.BulkTagsValue("Date", ""))
                Catch ex As Exception
                End Try
                ' PlanFrom and PlanTo are read as free text next to the five single Plan slots;
                ' nothing here checks that the range is ordered.
                .qtxtPlanFrom.Text = Preset.BulkTagsValue("PlanFrom", "")
                .qtxtPlanTo.Text = Preset.BulkTagsValue("PlanTo", "")
                .qtxtPlan1.Text = Preset.BulkTagsValue("Plan1", "")
                .qtxtPlan2.Text = Preset.BulkTagsValue("Plan2", "")
                .qtxtPlan3.Text = Preset.BulkTagsValue("Plan3", "")
                .qtxtPlan4.Text = Preset.BulkTagsValue("Plan4", "")
                .qtxtPlan5.Text = Preset.BulkTagsValue("Plan5", "")
                .qtxtLevel1.Text = Preset.BulkTagsValue("Level1", "")
                .qtxtLevel2.Text = Preset.BulkTagsValue("Level2", "")
                .qtxtLevel3.Text = Preset.BulkTagsValue("Level3", "")
                .qtxtLevel4.Text = Preset.BulkTagsValue("Level4", "")
                .qtxtLevel5.Text = Preset.BulkTagsValue("Level5", "")
                .qtxtVendor1.Text = Preset.BulkTagsValue("Vendor1", "")
                .qtxtVendor2.Text = Preset.BulkTagsValue("Vendor2", "")
                .qtxtVendor3.Text = Preset.BulkTagsValue("Vendor3", "")
                .qtxtVendor4.Text = Preset.BulkTagsValue("Vendor4", "")
                .qtxtVendor5.Text = Preset.BulkTagsValue("Vendor5", "")
                ' The amount is kept as text, while its combo below is loaded in a separate Try,
                ' so the amount still shows when EmpeAs fails to convert.
                .qtxtEmployeeAmt.Text = Preset.BulkTagsValue("EmpeAmt", "")
                Try
                    .qcmbEmployeeAmt.SelectedIndex = CInt(Preset.BulkTagsValue("EmpeAs", ""))
                Catch ex As Exception
                End Try
                .qtxtEmployerAmt.Text = Preset.BulkTagsValue("EmprAmt", "")
                ' The employer amount mirrors the employee pair: text first, then its own guarded
                ' index, so either pair can fail alone.
                Try
                    .qcmbEmployerAmt.SelectedIndex = CInt(Preset.BulkTagsValue("EmprAs", ""))
                Catch ex As Exception
                End Try
            End If
        End With
    End Sub
#End Region
End Class
