' Restores saved report criteria into the two criteria objects, BM0210 and BM0220, that this
' report form holds. Each method first asks Preset.GetBulkTags for the block identified by
' PresetSystem, its own report code, "00" and "0001", and only when that returns True does it read
' values by key through Preset.BulkTagsValue. Text and masked boxes take each string unchanged,
' combo boxes get it through CInt into SelectedIndex, and date pickers get it through CDate into
' Value. Each conversion has its own Try with an empty Catch, so a bad value leaves that one
' control as it was while the remaining controls still load.
Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the BM0210 criteria from the preset block stored under report code "BM0210". If
    ''' GetBulkTags returns False, nothing on BM0210 is touched and every control keeps whatever it
    ''' showed before the call.
    ''' </summary>
    Private Sub RetrieveBm0210()

        ' Every member written with a leading dot below belongs to BM0210, not to frmReport, so
        ' the form's own controls are never changed here.
        With BM0210

            'Control ID001
            If (Preset.GetBulkTags(PresetSystem, "BM0210", "00", "0001")) Then

                'Control qtxtBxRpTitle
                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title", "")

                'Control qcmbBxSort
                Try
                    ' CInt parses the stored string and rounds any fraction to the nearest even
                    ' integer, so "2" gives 2 and "2.5" also gives 2. An empty or non-numeric
                    ' string makes CInt throw. An index past the last item, or below -1, makes
                    ' SelectedIndex throw. For example, "3" on a combo with two items fails, and
                    ' the empty Catch keeps the previous selection.
                    .qcmbBxSort.SelectedIndex = CInt(Preset.BulkTagsValue("Sort", ""))
                Catch e As Exception
                End Try

                'Control qtxtBU1
                .qtxtBU1.Text = Preset.BulkTagsValue("BU1", "")

                'Control qtxtBU2
                .qtxtBU2.Text = Preset.BulkTagsValue("BU2", "")

                'Control qtxtBU3
                .qtxtBU3.Text = Preset.BulkTagsValue("BU3", "")

                'Control qtxtBU4
                .qtxtBU4.Text = Preset.BulkTagsValue("BU4", "")

                'Control qtxtBU5
                .qtxtBU5.Text = Preset.BulkTagsValue("BU5", "")

                'Control qtxtRC1
                .qtxtRC1.Text = Preset.BulkTagsValue("RC1", "")

                'Control qtxtRC2
                .qtxtRC2.Text = Preset.BulkTagsValue("RC2", "")

                'Control qtxtRC3
                .qtxtRC3.Text = Preset.BulkTagsValue("RC3", "")

                'Control qtxtRC4
                .qtxtRC4.Text = Preset.BulkTagsValue("RC4", "")

                'Control qtxtRC5
                .qtxtRC5.Text = Preset.BulkTagsValue("RC5", "")

                'Control qtxtBenefitStatus1
                .qtxtBenefitStatus1.Text = Preset.BulkTagsValue("BS1", "")

                'Control qtxtBenefitStatus2
                .qtxtBenefitStatus2.Text = Preset.BulkTagsValue("BS2", "")

                'Control qtxtBenefitStatus3
                .qtxtBenefitStatus3.Text = Preset.BulkTagsValue("BS3", "")

                'Control qtxtBenefitStatus4
                .qtxtBenefitStatus4.Text = Preset.BulkTagsValue("BS4", "")

                'Control qtxtBenefitStatus5
                .qtxtBenefitStatus5.Text = Preset.BulkTagsValue("BS5", "")

                'Control qtxtVendor1
                .qtxtVendor1.Text = Preset.BulkTagsValue("Vendor1", "")

                'Control qtxtVendor2
                .qtxtVendor2.Text = Preset.BulkTagsValue("Vendor2", "")

                'Control qtxtVendor3
                .qtxtVendor3.Text = Preset.BulkTagsValue("Vendor3", "")

                'Control qtxtVendor4
                .qtxtVendor4.Text = Preset.BulkTagsValue("Vendor4", "")

                'Control qtxtVendor5
                .qtxtVendor5.Text = Preset.BulkTagsValue("Vendor5", "")

                'Control qdatePlanCutoff
                Try
                    ' Works like PlanDate in BM0220: an empty, unparseable or out-of-range date
                    ' keeps the current value.
                    .qdatePlanCutoff.Value = CDate(Preset.BulkTagsValue("PlanCO", ""))
                Catch e As Exception
                End Try

                'Control qcmbSection125
                Try
                    ' The lookup key is "Sect125", not the control name, so renaming the combo
                    ' does not change what it reads. Changing the key string would stop this line
                    ' from finding a value stored under the old key.
                    .qcmbSection125.SelectedIndex = CInt(Preset.BulkTagsValue("Sect125", ""))
                Catch e As Exception
                End Try

                'Control qcmbPrimary
                Try
                    ' A stored "-1" is a legal SelectedIndex and clears the selection instead of
                    ' failing. Only values outside -1 to Items.Count - 1 fall into the Catch.
                    .qcmbPrimary.SelectedIndex = CInt(Preset.BulkTagsValue("Primary", ""))
                Catch e As Exception
                End Try

                'Control qcmbCobra
                Try
                    ' Each combo sits in its own Try, so a bad Cobra value does not skip the
                    ' Totals, Dependents or later reads that follow it.
                    .qcmbCobra.SelectedIndex = CInt(Preset.BulkTagsValue("Cobra", ""))
                Catch e As Exception
                End Try

                'Control qcmbPrintTotals
                Try
                    ' Reads key "Totals" for the qcmbPrintTotals combo. A value that does not
                    ' parse or is out of range leaves the current choice in place, as with the
                    ' other combos.
                    .qcmbPrintTotals.SelectedIndex = CInt(Preset.BulkTagsValue("Totals", ""))
                Catch e As Exception
                End Try

                'Control qcmbPrintDependents
                Try
                    ' Key "Dep" here is separate from the "DepSort" and "DepCd" keys that BM0220
                    ' reads, so the two reports do not share this setting even though their names
                    ' look related.
                    .qcmbPrintDependents.SelectedIndex = CInt(Preset.BulkTagsValue("Dep", ""))
                Catch e As Exception
                End Try

                'Control qtxtMFlag
                .qtxtMFlag.Text = Preset.BulkTagsValue("MFlag", "")

                'Control qtxtDFlag
                .qtxtDFlag.Text = Preset.BulkTagsValue("DFlag", "")

                'Control qcmbPosted
                Try
                    ' No read in this block depends on another, so placing Posted among the text
                    ' reads does not change the result. Only the conversion in this line can fail,
                    ' and the failure stays inside this Try.
                    .qcmbPosted.SelectedIndex = CInt(Preset.BulkTagsValue("Posted", ""))
                Catch e As Exception
                End Try

                'Control qtxtPlan1
                .qtxtPlan1.Text = Preset.BulkTagsValue("Plan1", "")

                'Control qtxtPlan2
                .qtxtPlan2.Text = Preset.BulkTagsValue("Plan2", "")

                'Control qtxtPlan3
                .qtxtPlan3.Text = Preset.BulkTagsValue("Plan3", "")

                'Control qtxtPlan4
                .qtxtPlan4.Text = Preset.BulkTagsValue("Plan4", "")

                'Control qtxtPlan5
                .qtxtPlan5.Text = Preset.BulkTagsValue("Plan5", "")

                'Control qtxtPlanFrom
                .qtxtPlanFrom.Text = Preset.BulkTagsValue("PlanFrom", "")

                'Control qtxtPlanTo
                .qtxtPlanTo.Text = Preset.BulkTagsValue("PlanTo", "")

                'Control qtxtLevel1
                .qtxtLevel1.Text = Preset.BulkTagsValue("Level1", "")

                'Control qtxtLevel2
                .qtxtLevel2.Text = Preset.BulkTagsValue("Level2", "")

                'Control qtxtLevel3
                .qtxtLevel3.Text = Preset.BulkTagsValue("Level3", "")

                'Control qtxtLevel4
                .qtxtLevel4.Text = Preset.BulkTagsValue("Level4", "")

                'Control qtxtLevel5
                .qtxtLevel5.Text = Preset.BulkTagsValue("Level5", "")

                'Control mskSSN1
                .mskSSN1.Text = Preset.BulkTagsValue("SSN1", "")

                'Control mskSSN2
                .mskSSN2.Text = Preset.BulkTagsValue("SSN2", "")

                'Control mskSSN3
                .mskSSN3.Text = Preset.BulkTagsValue("SSN3", "")

                'Control mskSSN4
                .mskSSN4.Text = Preset.BulkTagsValue("SSN4", "")

                'Control mskSSN5
                .mskSSN5.Text = Preset.BulkTagsValue("SSN5", "")

                'Control mskSSN6
                .mskSSN6.Text = Preset.BulkTagsValue("SSN6", "")

                'Control mskSSN7
                .mskSSN7.Text = Preset.BulkTagsValue("SSN7", "")

                'Control mskSSN8
                .mskSSN8.Text = Preset.BulkTagsValue("SSN8", "")

                'Control mskSSN9
                .mskSSN9.Text = Preset.BulkTagsValue("SSN9", "")

                'Control mskSSN10
                .mskSSN10.Text = Preset.BulkTagsValue("SSN10", "")

                'Control mskSSN11
                .mskSSN11.Text = Preset.BulkTagsValue("SSN11", "")

                'Control mskSSN12
                .mskSSN12.Text = Preset.BulkTagsValue("SSN12", "")

                'Control mskSSN13
                .mskSSN13.Text = Preset.BulkTagsValue("SSN13", "")

                'Control mskSSN14
                .mskSSN14.Text = Preset.BulkTagsValue("SSN14", "")

                'Control mskSSN15
                .mskSSN15.Text = Preset.BulkTagsValue("SSN15", "")

                'Control mskSSN16
                .mskSSN16.Text = Preset.BulkTagsValue("SSN16", "")

                'Control mskSSN17
                .mskSSN17.Text = Preset.BulkTagsValue("SSN17", "")

                'Control mskSSN18
                .mskSSN18.Text = Preset.BulkTagsValue("SSN18", "")

                'Control mskSSN19
                .mskSSN19.Text = Preset.BulkTagsValue("SSN19", "")

                'Control mskSSN20
                .mskSSN20.Text = Preset.BulkTagsValue("SSN20", "")

            End If

        End With

    End Sub

    ''' <summary>
    ''' Fills the BM0220 criteria from the block stored under report code "BM0220", using the same
    ''' "00" and "0001" arguments as RetrieveBm0210. It reads its own set of keys: sort and
    ''' dependent sort, a plan date, an age and birth-date range, ten dependent codes and several
    ''' print options. It does not read Primary, Totals, Dep, Posted or PlanCO. On a False return it
    ''' leaves BM0220 unchanged.
    ''' </summary>
    Private Sub RetrieveBM0220()

        ' Members written with a leading dot refer to BM0220. Some of them have the same names as
        ' members of BM0210, such as qtxtBU1 and mskSSN1, but they are separate controls on a
        ' separate object.
        With BM0220

            'Control ID001
            If (Preset.GetBulkTags(PresetSystem, "BM0220", "00", "0001")) Then

                'Control qtxtBxRpTitle
                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title", "")

                'Control qcmbBxSort
                Try
                    ' Same rule as the Sort read for BM0210: an empty, non-numeric or out-of-range
                    ' value keeps the current selection.
                    .qcmbBxSort.SelectedIndex = CInt(Preset.BulkTagsValue("Sort", ""))
                Catch e As Exception
                End Try

                'Control qcmbBxDependentSort
                Try
                    ' DepSort is converted and guarded on its own, so a bad value here does not
                    ' prevent the main Sort from being applied, and it does not stop the rest of
                    ' the method.
                    .qcmbBxDependentSort.SelectedIndex = CInt(Preset.BulkTagsValue("DepSort", ""))
                Catch e As Exception
                End Try

                'Control qdtpPlanDate
                Try
                    ' CDate parses the string using the current culture's date rules, so the same
                    ' stored text can be read differently under another culture. A date outside
                    ' the picker's MinDate to MaxDate range makes setting Value throw, and the
                    ' Catch then keeps the existing date.
                    .qdtpPlanDate.Value = CDate(Preset.BulkTagsValue("PlanDate", ""))
                Catch e As Exception
                End Try

                'Control qcmbActive
                Try
                    ' Active is handled like the other combo reads: CInt into SelectedIndex, with
                    ' any conversion or range failure ignored.
                    .qcmbActive.SelectedIndex = CInt(Preset.BulkTagsValue("Active", ""))
                Catch e As Exception
                End Try

                'Control qtbAge
                .qtbAge.Text = Preset.BulkTagsValue("Age", "")

                'Control qdateBirthDate
                Try
                    ' Start and end share one Try, so a failure here leaves both dates unchanged,
                    ' because the end line is never reached.
                    .qdateBirthStart.Value = CDate(Preset.BulkTagsValue("BDStart", ""))
                    ' When the start date loaded but this end date fails, only the start changes.
                    ' For example, a valid "BDStart" with an empty "BDEnd" updates the start and
                    ' keeps the old end date.
                    .qdateBirthEnd.Value = CDate(Preset.BulkTagsValue("BDEnd", ""))
                Catch e As Exception
                End Try

                'Control qtxtDependentCode1
                .qtxtDependentCode1.Text = Preset.BulkTagsValue("DepCd1", "")

                'Control qtxtDependentCode2
                .qtxtDependentCode2.Text = Preset.BulkTagsValue("DepCd2", "")

                'Control qtxtDependentCode3
                .qtxtDependentCode3.Text = Preset.BulkTagsValue("DepCd3", "")

                'Control qtxtDependentCode4
                .qtxtDependentCode4.Text = Preset.BulkTagsValue("DepCd4", "")

                'Control qtxtDependentCode5
                .qtxtDependentCode5.Text = Preset.BulkTagsValue("DepCd5", "")

                'Control qtxtDependentCode6
                .qtxtDependentCode6.Text = Preset.BulkTagsValue("DepCd6", "")

                'Control qtxtDependentCode7
                .qtxtDependentCode7.Text = Preset.BulkTagsValue("DepCd7", "")

                'Control qtxtDependentCode8
                .qtxtDependentCode8.Text = Preset.BulkTagsValue("DepCd8", "")

                'Control qtxtDependentCode9
                .qtxtDependentCode9.Text = Preset.BulkTagsValue("DepCd9", "")

                'Control qtxtDependentCode10
                .qtxtDependentCode10.Text = Preset.BulkTagsValue("DepCd10", "")

                'Control qcmbDependentCodeInclude
                Try
                    ' DepIncl follows the dependent-code text reads. Those reads take plain
                    ' strings and are not wrapped in a Try, so this combo depends on them
                    ' completing without an exception.
                    .qcmbDependentCodeInclude.SelectedIndex = CInt(Preset.BulkTagsValue("DepIncl", ""))
                Catch e As Exception
                End Try

                'Control qcmbComments
                Try
                    ' The key is "Comment", singular, even though the control is qcmbComments.
                    ' Only the key string decides which stored value is found.
                    .qcmbComments.SelectedIndex = CInt(Preset.BulkTagsValue("Comment", ""))
                Catch e As Exception
                End Try

                'Control qcmbPrintAddressPhone
                Try
                    ' The key is "Address" for the qcmbPrintAddressPhone combo. A failure here
                    ' leaves the current choice and does not affect the Other read that follows.
                    .qcmbPrintAddressPhone.SelectedIndex = CInt(Preset.BulkTagsValue("Address", ""))
                Catch e As Exception
                End Try

                'Control qcmbOther
                Try
                    ' Other is the last guarded combo before the unguarded run of BU, RC, BS and
                    ' Vendor text reads.
                    .qcmbOther.SelectedIndex = CInt(Preset.BulkTagsValue("Other", ""))
                Catch e As Exception
                End Try

                'Control qtxtBU1
                .qtxtBU1.Text = Preset.BulkTagsValue("BU1", "")

                'Control qtxtBU2
                .qtxtBU2.Text = Preset.BulkTagsValue("BU2", "")

                'Control qtxtBU3
                .qtxtBU3.Text = Preset.BulkTagsValue("BU3", "")

                'Control qtxtBU4
                .qtxtBU4.Text = Preset.BulkTagsValue("BU4", "")

                'Control qtxtBU5
                .qtxtBU5.Text = Preset.BulkTagsValue("BU5", "")

                'Control qtxtRC1
                .qtxtRC1.Text = Preset.BulkTagsValue("RC1", "")

                'Control qtxtRC2
                .qtxtRC2.Text = Preset.BulkTagsValue("RC2", "")

                'Control qtxtRC3
                .qtxtRC3.Text = Preset.BulkTagsValue("RC3", "")

                'Control qtxtRC4
                .qtxtRC4.Text = Preset.BulkTagsValue("RC4", "")

                'Control qtxtRC5
                .qtxtRC5.Text = Preset.BulkTagsValue("RC5", "")

                'Control qtxtBenefitStatus1
                .qtxtBenefitStatus1.Text = Preset.BulkTagsValue("BS1", "")

                'Control qtxtBenefitStatus2
                .qtxtBenefitStatus2.Text = Preset.BulkTagsValue("BS2", "")

                'Control qtxtBenefitStatus3
                .qtxtBenefitStatus3.Text = Preset.BulkTagsValue("BS3", "")

                'Control qtxtBenefitStatus4
                .qtxtBenefitStatus4.Text = Preset.BulkTagsValue("BS4", "")

                'Control qtxtBenefitStatus5
                .qtxtBenefitStatus5.Text = Preset.BulkTagsValue("BS5", "")

                'Control qtxtVendor1
                .qtxtVendor1.Text = Preset.BulkTagsValue("Vendor1", "")

                'Control qtxtVendor2
                .qtxtVendor2.Text = Preset.BulkTagsValue("Vendor2", "")

                'Control qtxtVendor3
                .qtxtVendor3.Text = Preset.BulkTagsValue("Vendor3", "")

                'Control qtxtVendor4
                .qtxtVendor4.Text = Preset.BulkTagsValue("Vendor4", "")

                'Control qtxtVendor5
                .qtxtVendor5.Text = Preset.BulkTagsValue("Vendor5", "")

                'Control qcmbSection125
                Try
                    ' BM0220 reads Sect125 and Cobra but not Primary. Its qcmbSection125 and
                    ' qcmbCobra combos are therefore filled under the same keys that BM0210 uses,
                    ' each guarded separately.
                    .qcmbSection125.SelectedIndex = CInt(Preset.BulkTagsValue("Sect125", ""))
                Catch e As Exception
                End Try

                'Control qcmbCobra
                Try
                    ' This is the last guarded conversion in the method. Every read after it is a
                    ' plain string assignment into a text or masked box, ending with SSN20.
                    .qcmbCobra.SelectedIndex = CInt(Preset.BulkTagsValue("Cobra", ""))
                Catch e As Exception
                End Try

                'Control qtxtMFlag
                .qtxtMFlag.Text = Preset.BulkTagsValue("MFlag", "")

                'Control qtxtDFlag
                .qtxtDFlag.Text = Preset.BulkTagsValue("DFlag", "")

                'Control qtxtPlan1
                .qtxtPlan1.Text = Preset.BulkTagsValue("Plan1", "")

                'Control qtxtPlan2
                .qtxtPlan2.Text = Preset.BulkTagsValue("Plan2", "")

                'Control qtxtPlan3
                .qtxtPlan3.Text = Preset.BulkTagsValue("Plan3", "")

                'Control qtxtPlan4
                .qtxtPlan4.Text = Preset.BulkTagsValue("Plan4", "")

                'Control qtxtPlan5
                .qtxtPlan5.Text = Preset.BulkTagsValue("Plan5", "")

                'Control qtxtPlanFrom
                .qtxtPlanFrom.Text = Preset.BulkTagsValue("PlanFrom", "")

                'Control qtxtPlanTo
                .qtxtPlanTo.Text = Preset.BulkTagsValue("PlanTo", "")

                'Control qtxtLevel1
                .qtxtLevel1.Text = Preset.BulkTagsValue("Level1", "")

                'Control qtxtLevel2
                .qtxtLevel2.Text = Preset.BulkTagsValue("Level2", "")

                'Control qtxtLevel3
                .qtxtLevel3.Text = Preset.BulkTagsValue("Level3", "")

                'Control qtxtLevel4
                .qtxtLevel4.Text = Preset.BulkTagsValue("Level4", "")

                'Control qtxtLevel5
                .qtxtLevel5.Text = Preset.BulkTagsValue("Level5", "")

                'Control mskSSN1
                .mskSSN1.Text = Preset.BulkTagsValue("SSN1", "")

                'Control mskSSN2
                .mskSSN2.Text = Preset.BulkTagsValue("SSN2", "")

                'Control mskSSN3
                .mskSSN3.Text = Preset.BulkTagsValue("SSN3", "")

                'Control mskSSN4
                .mskSSN4.Text = Preset.BulkTagsValue("SSN4", "")

                'Control mskSSN5
                .mskSSN5.Text = Preset.BulkTagsValue("SSN5", "")

                'Control mskSSN6
                .mskSSN6.Text = Preset.BulkTagsValue("SSN6", "")

                'Control mskSSN7
                .mskSSN7.Text = Preset.BulkTagsValue("SSN7", "")

                'Control mskSSN8
                .mskSSN8.Text = Preset.BulkTagsValue("SSN8", "")

                'Control mskSSN9
                .mskSSN9.Text = Preset.BulkTagsValue("SSN9", "")

                'Control mskSSN10
                .mskSSN10.Text = Preset.BulkTagsValue("SSN10", "")

                'Control mskSSN11
                .mskSSN11.Text = Preset.BulkTagsValue("SSN11", "")

                'Control mskSSN12
                .mskSSN12.Text = Preset.BulkTagsValue("SSN12", "")

                'Control mskSSN13
                .mskSSN13.Text = Preset.BulkTagsValue("SSN13", "")

                'Control mskSSN14
                .mskSSN14.Text = Preset.BulkTagsValue("SSN14", "")

                'Control mskSSN15
                .mskSSN15.Text = Preset.BulkTagsValue("SSN15", "")

                'Control mskSSN16
                .mskSSN16.Text = Preset.BulkTagsValue("SSN16", "")

                'Control mskSSN17
                .mskSSN17.Text = Preset.BulkTagsValue("SSN17", "")

                'Control mskSSN18
                .mskSSN18.Text = Preset.BulkTagsValue("SSN18", "")

                'Control mskSSN19
                .mskSSN19.Text = Preset.BulkTagsValue("SSN19", "")

                'Control mskSSN20
                .mskSSN20.Text = Preset.BulkTagsValue("SSN20", "")

            End If

        End With

    End Sub

End Class
