' Restores the saved option settings of four report screens from stored presets into their
' controls. Each routine asks Preset to load the tag set stored under its report code, with fixed
' "00" and "0001" arguments, against PresetSystem. Only when that call returns True does the
' routine read each named tag with BulkTagsValue and write it into the matching control of that
' report's option object. Text boxes take the returned string directly. Combo indexes, check boxes
' and the start date go through CInt, CBool or CDate inside Try blocks with empty handlers, so a
' value that cannot be converted leaves that control as it was.
Imports QSSNETBase.PublicRoutines
Imports QSSNETControls.Controls
Imports TELTANORNetDatabases.HRAccess
Imports TELTANORNetRestClients
Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

#Region "Retrieve Preset Option"
    ''' <summary>
    ''' Fills BM0810 from its preset. The tag names read here must match the names used when the
    ''' preset was saved, or the boxes receive whatever BulkTagsValue returns for an unknown tag
    ''' with an empty second argument.
    ''' </summary>
    Private Sub RetrieveBM0810()
        With BM0810
            ' When GetBulkTags returns False, nothing in the block runs. Every control then keeps
            ' what it already showed, whether a designer default or an earlier edit.
            If Preset.GetBulkTags(PresetSystem, "BM0810", "00", "0001") Then
                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title", "")
                Try
                    ' CInt("") throws InvalidCastException, and an index past the item count
                    ' throws ArgumentOutOfRangeException. Either one is swallowed and the current
                    ' sort choice stays. A stored "2" selects the third entry.
                    .qcmbBxSort.SelectedIndex = CInt(Preset.BulkTagsValue("Sort", ""))
                Catch ex As Exception
                    'nada
                End Try
                ' Plain text tags are assigned with no conversion, so no Try is needed. These
                ' assignments cannot be skipped by a bad combo value above.
                .qtxtBU1.Text = Preset.BulkTagsValue("BU1", "")
                .qtxtBU2.Text = Preset.BulkTagsValue("BU2", "")
                .qtxtBU3.Text = Preset.BulkTagsValue("BU3", "")
                .qtxtBU4.Text = Preset.BulkTagsValue("BU4", "")
                .qtxtBU5.Text = Preset.BulkTagsValue("BU5", "")
                .qtxtPackageCode1.Text = Preset.BulkTagsValue("PC1", "")
                .qtxtPackageCode2.Text = Preset.BulkTagsValue("PC2", "")
                .qtxtPackageCode3.Text = Preset.BulkTagsValue("PC3", "")
                .qtxtPackageCode4.Text = Preset.BulkTagsValue("PC4", "")
                .qtxtPackageCode5.Text = Preset.BulkTagsValue("PC5", "")
                .qtxtBenefitStatus1.Text = Preset.BulkTagsValue("BS1", "")
                .qtxtBenefitStatus2.Text = Preset.BulkTagsValue("BS2", "")
                .qtxtBenefitStatus3.Text = Preset.BulkTagsValue("BS3", "")
                .qtxtBenefitStatus4.Text = Preset.BulkTagsValue("BS4", "")
                .qtxtBenefitStatus5.Text = Preset.BulkTagsValue("BS5", "")
                Try
                    ' RunMode has its own Try, so an unreadable Sort value does not stop RunMode
                    ' from being restored, and the reverse holds too.
                    .qcmbBxRunMode.SelectedIndex = CInt(Preset.BulkTagsValue("RunMode", ""))
                Catch ex As Exception
                    'nada
                End Try
                ' Plan and PlanTo are read in numbered pairs. For example, tag "PlanTo3" lands in
                ' qtxtPlanTo3, so renaming either the tag or the control breaks only that one
                ' pair.
                .qtxtPlan1.Text = Preset.BulkTagsValue("Plan1", "")
                .qtxtPlanTo1.Text = Preset.BulkTagsValue("PlanTo1", "")
                .qtxtPlan2.Text = Preset.BulkTagsValue("Plan2", "")
                .qtxtPlanTo2.Text = Preset.BulkTagsValue("PlanTo2", "")
                .qtxtPlan3.Text = Preset.BulkTagsValue("Plan3", "")
                .qtxtPlanTo3.Text = Preset.BulkTagsValue("PlanTo3", "")
                .qtxtPlan4.Text = Preset.BulkTagsValue("Plan4", "")
                .qtxtPlanTo4.Text = Preset.BulkTagsValue("PlanTo4", "")
                .qtxtPlan5.Text = Preset.BulkTagsValue("Plan5", "")
                .qtxtPlanTo5.Text = Preset.BulkTagsValue("PlanTo5", "")
                .qtxtPlan6.Text = Preset.BulkTagsValue("Plan6", "")
                .qtxtPlanTo6.Text = Preset.BulkTagsValue("PlanTo6", "")
                .qtxtPlan7.Text = Preset.BulkTagsValue("Plan7", "")
                .qtxtPlanTo7.Text = Preset.BulkTagsValue("PlanTo7", "")
                .qtxtPlan8.Text = Preset.BulkTagsValue("Plan8", "")
                .qtxtPlanTo8.Text = Preset.BulkTagsValue("PlanTo8", "")
                .qtxtPlan9.Text = Preset.BulkTagsValue("Plan9", "")
                .qtxtPlanTo9.Text = Preset.BulkTagsValue("PlanTo9", "")
                .qtxtPlan10.Text = Preset.BulkTagsValue("Plan10", "")
                .qtxtPlanTo10.Text = Preset.BulkTagsValue("PlanTo10", "")
            End If
        End With

    End Sub
    ''' <summary>
    ''' Follows the same steps as RetrieveBM0810 against the BM0820 preset. Its plan section
    ''' differs: it has only Plan1 through Plan10, with no PlanTo partners.
    ''' </summary>
    Private Sub RetrieveBM0820()
        With BM0820
            ' The report code passed as the second argument is what keeps each report's saved
            ' settings apart, even though the other arguments are the same in all four routines.
            If Preset.GetBulkTags(PresetSystem, "BM0820", "00", "0001") Then
                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title", "")
                Try
                    .qcmbBxSort.SelectedIndex = CInt(Preset.BulkTagsValue("Sort", ""))
                Catch ex As Exception
                    'nada
                End Try
                .qtxtBU1.Text = Preset.BulkTagsValue("BU1", "")
                .qtxtBU2.Text = Preset.BulkTagsValue("BU2", "")
                .qtxtBU3.Text = Preset.BulkTagsValue("BU3", "")
                .qtxtBU4.Text = Preset.BulkTagsValue("BU4", "")
                .qtxtBU5.Text = Preset.BulkTagsValue("BU5", "")
                .qtxtPackageCode1.Text = Preset.BulkTagsValue("PC1", "")
                .qtxtPackageCode2.Text = Preset.BulkTagsValue("PC2", "")
                .qtxtPackageCode3.Text = Preset.BulkTagsValue("PC3", "")
                .qtxtPackageCode4.Text = Preset.BulkTagsValue("PC4", "")
                .qtxtPackageCode5.Text = Preset.BulkTagsValue("PC5", "")
                .qtxtBenefitStatus1.Text = Preset.BulkTagsValue("BS1", "")
                .qtxtBenefitStatus2.Text = Preset.BulkTagsValue("BS2", "")
                .qtxtBenefitStatus3.Text = Preset.BulkTagsValue("BS3", "")
                .qtxtBenefitStatus4.Text = Preset.BulkTagsValue("BS4", "")
                .qtxtBenefitStatus5.Text = Preset.BulkTagsValue("BS5", "")
                Try
                    .qcmbBxRunMode.SelectedIndex = CInt(Preset.BulkTagsValue("RunMode", ""))
                Catch ex As Exception
                    'nada
                End Try
                ' Only single plan values are read here. Any PlanTo tags stored under BM0820 would
                ' simply be ignored.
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
            End If
        End With

    End Sub

    ''' <summary>
    ''' Reads the same tag names, in the same order, as RetrieveBM0810, but from the BM0830 preset
    ''' into BM0830's controls.
    ''' </summary>
    Private Sub RetrieveBM0830()
        With BM0830
            If Preset.GetBulkTags(PresetSystem, "BM0830", "00", "0001") Then
                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title", "")
                Try
                    ' Same guarded index conversion as the other reports. An empty or out-of-range
                    ' value leaves the sort choice untouched.
                    .qcmbBxSort.SelectedIndex = CInt(Preset.BulkTagsValue("Sort", ""))
                Catch ex As Exception
                    'nada
                End Try
                .qtxtBU1.Text = Preset.BulkTagsValue("BU1", "")
                .qtxtBU2.Text = Preset.BulkTagsValue("BU2", "")
                .qtxtBU3.Text = Preset.BulkTagsValue("BU3", "")
                .qtxtBU4.Text = Preset.BulkTagsValue("BU4", "")
                .qtxtBU5.Text = Preset.BulkTagsValue("BU5", "")
                .qtxtPackageCode1.Text = Preset.BulkTagsValue("PC1", "")
                .qtxtPackageCode2.Text = Preset.BulkTagsValue("PC2", "")
                .qtxtPackageCode3.Text = Preset.BulkTagsValue("PC3", "")
                .qtxtPackageCode4.Text = Preset.BulkTagsValue("PC4", "")
                .qtxtPackageCode5.Text = Preset.BulkTagsValue("PC5", "")
                .qtxtBenefitStatus1.Text = Preset.BulkTagsValue("BS1", "")
                .qtxtBenefitStatus2.Text = Preset.BulkTagsValue("BS2", "")
                .qtxtBenefitStatus3.Text = Preset.BulkTagsValue("BS3", "")
                .qtxtBenefitStatus4.Text = Preset.BulkTagsValue("BS4", "")
                .qtxtBenefitStatus5.Text = Preset.BulkTagsValue("BS5", "")
                Try
                    .qcmbBxRunMode.SelectedIndex = CInt(Preset.BulkTagsValue("RunMode", ""))
                Catch ex As Exception
                    'nada
                End Try
                ' There are ten Plan/PlanTo pairs, each read by number, as in RetrieveBM0810.
                .qtxtPlan1.Text = Preset.BulkTagsValue("Plan1", "")
                .qtxtPlanTo1.Text = Preset.BulkTagsValue("PlanTo1", "")
                .qtxtPlan2.Text = Preset.BulkTagsValue("Plan2", "")
                .qtxtPlanTo2.Text = Preset.BulkTagsValue("PlanTo2", "")
                .qtxtPlan3.Text = Preset.BulkTagsValue("Plan3", "")
                .qtxtPlanTo3.Text = Preset.BulkTagsValue("PlanTo3", "")
                .qtxtPlan4.Text = Preset.BulkTagsValue("Plan4", "")
                .qtxtPlanTo4.Text = Preset.BulkTagsValue("PlanTo4", "")
                .qtxtPlan5.Text = Preset.BulkTagsValue("Plan5", "")
                .qtxtPlanTo5.Text = Preset.BulkTagsValue("PlanTo5", "")
                .qtxtPlan6.Text = Preset.BulkTagsValue("Plan6", "")
                .qtxtPlanTo6.Text = Preset.BulkTagsValue("PlanTo6", "")
                .qtxtPlan7.Text = Preset.BulkTagsValue("Plan7", "")
                .qtxtPlanTo7.Text = Preset.BulkTagsValue("PlanTo7", "")
                .qtxtPlan8.Text = Preset.BulkTagsValue("Plan8", "")
                .qtxtPlanTo8.Text = Preset.BulkTagsValue("PlanTo8", "")
                .qtxtPlan9.Text = Preset.BulkTagsValue("Plan9", "")
                .qtxtPlanTo9.Text = Preset.BulkTagsValue("PlanTo9", "")
                .qtxtPlan10.Text = Preset.BulkTagsValue("Plan10", "")
                .qtxtPlanTo10.Text = Preset.BulkTagsValue("PlanTo10", "")
            End If
        End With

    End Sub

    ''' <summary>
    ''' Restores the largest set of settings. Most fields are text, but several combo, check box and
    ''' date values depend on conversions that can fail silently.
    ''' </summary>
    Private Sub RetrieveBM0850()
        With BM0850
            If Preset.GetBulkTags(PresetSystem, "BM0850", "00", "0001") Then
                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title", "")
                Try
                    ' The Sort and RunMode conversions are guarded one by one, like in the other
                    ' routines.
                    .qcmbBxSort.SelectedIndex = CInt(Preset.BulkTagsValue("Sort", ""))
                Catch ex As Exception
                    'nada
                End Try
                .qtxtBU1.Text = Preset.BulkTagsValue("BU1", "")
                .qtxtBU2.Text = Preset.BulkTagsValue("BU2", "")
                .qtxtBU3.Text = Preset.BulkTagsValue("BU3", "")
                .qtxtBU4.Text = Preset.BulkTagsValue("BU4", "")
                .qtxtBU5.Text = Preset.BulkTagsValue("BU5", "")
                .qtxtPackageCode1.Text = Preset.BulkTagsValue("PC1", "")
                .qtxtPackageCode2.Text = Preset.BulkTagsValue("PC2", "")
                .qtxtPackageCode3.Text = Preset.BulkTagsValue("PC3", "")
                .qtxtPackageCode4.Text = Preset.BulkTagsValue("PC4", "")
                .qtxtPackageCode5.Text = Preset.BulkTagsValue("PC5", "")
                .qtxtBenefitStatus1.Text = Preset.BulkTagsValue("BS1", "")
                .qtxtBenefitStatus2.Text = Preset.BulkTagsValue("BS2", "")
                .qtxtBenefitStatus3.Text = Preset.BulkTagsValue("BS3", "")
                .qtxtBenefitStatus4.Text = Preset.BulkTagsValue("BS4", "")
                .qtxtBenefitStatus5.Text = Preset.BulkTagsValue("BS5", "")
                Try
                    .qcmbBxRunMode.SelectedIndex = CInt(Preset.BulkTagsValue("RunMode", ""))
                Catch ex As Exception
                    'nada
                End Try
                ' Only five plan boxes exist here. They are followed by five package level boxes
                ' read from tags PL1 to PL5.
                .qtxtPlan1.Text = Preset.BulkTagsValue("Plan1", "")
                .qtxtPlan2.Text = Preset.BulkTagsValue("Plan2", "")
                .qtxtPlan3.Text = Preset.BulkTagsValue("Plan3", "")
                .qtxtPlan4.Text = Preset.BulkTagsValue("Plan4", "")
                .qtxtPlan5.Text = Preset.BulkTagsValue("Plan5", "")
                .qtxtPackageLevel1.Text = Preset.BulkTagsValue("PL1", "")
                .qtxtPackageLevel2.Text = Preset.BulkTagsValue("PL2", "")
                .qtxtPackageLevel3.Text = Preset.BulkTagsValue("PL3", "")
                .qtxtPackageLevel4.Text = Preset.BulkTagsValue("PL4", "")
                .qtxtPackageLevel5.Text = Preset.BulkTagsValue("PL5", "")
                Try
                    ' AllPlans is converted in its own Try, so a failure here does not affect the
                    ' later blocks.
                    .qcmbAllPlans.SelectedIndex = CInt(Preset.BulkTagsValue("AllPlans", ""))
                Catch ex As Exception
                    'nada
                End Try
                .qtxtRC1.Text = Preset.BulkTagsValue("RC1", "")
                .qtxtRC2.Text = Preset.BulkTagsValue("RC2", "")
                .qtxtRC3.Text = Preset.BulkTagsValue("RC3", "")
                .qtxtRC4.Text = Preset.BulkTagsValue("RC4", "")
                .qtxtRC5.Text = Preset.BulkTagsValue("RC5", "")
                .qtxtVendor1.Text = Preset.BulkTagsValue("Vendor1", "")
                .qtxtVendor2.Text = Preset.BulkTagsValue("Vendor2", "")
                .qtxtVendor3.Text = Preset.BulkTagsValue("Vendor3", "")
                .qtxtVendor4.Text = Preset.BulkTagsValue("Vendor4", "")
                .qtxtVendor5.Text = Preset.BulkTagsValue("Vendor5", "")
                Try
                    ' These three combos share one Try, so order matters. If Sect125 fails to
                    ' convert, Primary and Cobra are skipped and keep their earlier selections. If
                    ' only Cobra fails, the first two are already set.
                    .qcmbSection125.SelectedIndex = CInt(Preset.BulkTagsValue("Sect125", ""))
                    .qcmbPrimary.SelectedIndex = CInt(Preset.BulkTagsValue("Primary", ""))
                    .qcmbCobra.SelectedIndex = CInt(Preset.BulkTagsValue("Cobra", ""))
                Catch ex As Exception
                    'nada
                End Try
                ' MFlag and DFlag are restored as raw text, with no check on length or content.
                .qtxtMFlag.Text = Preset.BulkTagsValue("MFlag", "")
                .qtxtDFlag.Text = Preset.BulkTagsValue("DFlag", "")
                ' This is a single PlanFrom/PlanTo range, unlike the numbered pairs of BM0810 and
                ' BM0830. It is read from tags of those exact names.
                .qtxtPlanFrom.Text = Preset.BulkTagsValue("PlanFrom", "")
                .qtxtPlanTo.Text = Preset.BulkTagsValue("PlanTo", "")
                ' Level1 to Level5 are separate from the PL1 to PL5 package level tags read above,
                ' and each goes into its own text box.
                .qtxtLevel1.Text = Preset.BulkTagsValue("Level1", "")
                .qtxtLevel2.Text = Preset.BulkTagsValue("Level2", "")
                .qtxtLevel3.Text = Preset.BulkTagsValue("Level3", "")
                .qtxtLevel4.Text = Preset.BulkTagsValue("Level4", "")
                .qtxtLevel5.Text = Preset.BulkTagsValue("Level5", "")
                Try
                    ' CBool accepts "True" or "False" in any letter case, and numeric strings,
                    ' where "0" gives False and any other number gives True. An empty value
                    ' throws, which also skips UpdSal.
                    .qchkUpdLockedFTE.Checked = CBool(Preset.BulkTagsValue("UpdFTE", ""))
                    .qchkUpdLockedSalary.Checked = CBool(Preset.BulkTagsValue("UpdSal", ""))
                Catch ex As Exception
                    'nada
                End Try
                ' PosCtlYr is placed between the two guarded blocks and copied as text. It is
                ' restored even when the check box conversions on either side fail.
                .qtxtPosCtlYear.Text = Preset.BulkTagsValue("PosCtlYr", "")
                Try
                    ' If UpdEmpe fails to convert, both UpdEmpr and the start date are skipped. If
                    ' only the date fails, the two check boxes are already set.
                    .qchkUpdLockedEmployee.Checked = CBool(Preset.BulkTagsValue("UpdEmpe", ""))
                    .qchkUpdLockedEmployer.Checked = CBool(Preset.BulkTagsValue("UpdEmpr", ""))
                    ' CDate parses with the current culture's date rules. A date string saved
                    ' under different regional settings may fail here, or be read as a different
                    ' day, and a failure leaves the previous Value in place.
                    .qdateStart.Value = CDate(Preset.BulkTagsValue("DateStrt", ""))
                Catch ex As Exception
                    'nada
                End Try
            End If
        End With

    End Sub

#End Region

End Class
