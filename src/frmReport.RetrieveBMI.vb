' Restores saved option settings into three report option panels of the report form, one method
' per panel. Each method asks Preset to load the bulk tag set stored under PresetSystem, the
' panel's key and the fixed arguments "00" and "0001". Only when that call evaluates True does the
' method read individual tags by name and push them into the panel's controls. Text properties are
' assigned directly, while index, check and date properties sit in Try blocks that discard
' exceptions, so a stored value that cannot be applied leaves that control as it was. Tag names
' are looked up literally, so renaming one here stops that field from restoring.
Imports QSSNETShared
Imports QSSNETBase
Imports QSSNETControls
Imports TeltanorNetDatabases
Imports TELTANORNetRestClients

Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the BMI010 panel, the widest of the three, from tag set "BMI010". Every tag is read by
    ''' the literal name shown, so the names stored in the preset must match these exactly.
    ''' </summary>
    Private Sub RetrieveBMI010()
        With BMI010
            ' When GetBulkTags does not evaluate True, the whole block is skipped and every
            ' control keeps its current contents. BulkTagsValue is read only after this call has
            ' succeeded for the same key.
            If Preset.GetBulkTags(PresetSystem, "BMI010", "00", "0001") Then
                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title", "")
                Try
                    ' The stored value is implicitly converted to the Integer that SelectedIndex
                    ' takes. Any exception from the conversion or the assignment is swallowed, and
                    ' the previous selection stays.
                    .qcmbBxSort.SelectedIndex = Preset.BulkTagsValue("Sort", "")
                Catch ex As Exception
                End Try
                Try
                    .qcbMode.SelectedIndex = Preset.BulkTagsValue("Mode", "")
                Catch ex As Exception
                End Try
                ' The five cycle selectors share one Try, so the first failure ends the group. For
                ' example, if Cycle3 cannot be applied, Cycle1 and Cycle2 are set, while Cycle3,
                ' Cycle4 and Cycle5 keep their old selections.
                Try
                    .qcbInvCycle1.SelectedIndex = Preset.BulkTagsValue("Cycle1", "")
                    .qcbInvCycle2.SelectedIndex = Preset.BulkTagsValue("Cycle2", "")
                    .qcbInvCycle3.SelectedIndex = Preset.BulkTagsValue("Cycle3", "")
                    .qcbInvCycle4.SelectedIndex = Preset.BulkTagsValue("Cycle4", "")
                    .qcbInvCycle5.SelectedIndex = Preset.BulkTagsValue("Cycle5", "")
                Catch ex As Exception
                End Try
                ' These three boxes read tags Month1, Year1 and Month2 in that order. The tag
                ' numbering does not follow the control numbering, so go by the tag names, not the
                ' control names, when adding or moving fields.
                .qtbMonthYear1.Text = Preset.BulkTagsValue("Month1", "")
                .qtbMonthYear2.Text = Preset.BulkTagsValue("Year1", "")
                .qtbMonthYear3.Text = Preset.BulkTagsValue("Month2", "")
                ' The stored text is converted to the type of Value. A value that will not convert
                ' raises an exception that is discarded, leaving the control's current value.
                Try
                    .qdateBirthStart.Value = Preset.BulkTagsValue("InvDate", "")
                Catch ex As Exception
                End Try
                ' Department and process option are restored by SelectedValue rather than by
                ' index. Unlike the index assignments, they sit outside any Try, so an exception
                ' here leaves the rest of the panel unfilled and reaches the caller.
                .qcbDept.SelectedValue = Preset.BulkTagsValue("Dept", "")
                .qcbProcessOption.SelectedValue = Preset.BulkTagsValue("Opt", "")
                ' From here the text filters come in groups of five numbered tags (BU1 to BU5, RC1
                ' to RC5, and so on). Each tag is copied straight into the box with the matching
                ' number.
                .qtxtBU1.Text = Preset.BulkTagsValue("BU1", "")
                .qtxtBU2.Text = Preset.BulkTagsValue("BU2", "")
                .qtxtBU3.Text = Preset.BulkTagsValue("BU3", "")
                .qtxtBU4.Text = Preset.BulkTagsValue("BU4", "")
                .qtxtBU5.Text = Preset.BulkTagsValue("BU5", "")
                .qtxtRC1.Text = Preset.BulkTagsValue("RC1", "")
                .qtxtRC2.Text = Preset.BulkTagsValue("RC2", "")
                .qtxtRC3.Text = Preset.BulkTagsValue("RC3", "")
                .qtxtRC4.Text = Preset.BulkTagsValue("RC4", "")
                .qtxtRC5.Text = Preset.BulkTagsValue("RC5", "")
                .qtxtBenefitStatus1.Text = Preset.BulkTagsValue("BS1", "")
                .qtxtBenefitStatus2.Text = Preset.BulkTagsValue("BS2", "")
                .qtxtBenefitStatus3.Text = Preset.BulkTagsValue("BS3", "")
                .qtxtBenefitStatus4.Text = Preset.BulkTagsValue("BS4", "")
                .qtxtBenefitStatus5.Text = Preset.BulkTagsValue("BS5", "")
                .qtxtPackageCode1.Text = Preset.BulkTagsValue("PC1", "")
                .qtxtPackageCode2.Text = Preset.BulkTagsValue("PC2", "")
                .qtxtPackageCode3.Text = Preset.BulkTagsValue("PC3", "")
                .qtxtPackageCode4.Text = Preset.BulkTagsValue("PC4", "")
                .qtxtPackageCode5.Text = Preset.BulkTagsValue("PC5", "")
                .qtxtPackageLevel1.Text = Preset.BulkTagsValue("PL1", "")
                .qtxtPackageLevel2.Text = Preset.BulkTagsValue("PL2", "")
                .qtxtPackageLevel3.Text = Preset.BulkTagsValue("PL3", "")
                .qtxtPackageLevel4.Text = Preset.BulkTagsValue("PL4", "")
                .qtxtPackageLevel5.Text = Preset.BulkTagsValue("PL5", "")
                .qtxtPlan1.Text = Preset.BulkTagsValue("Plan1", "")
                .qtxtPlan2.Text = Preset.BulkTagsValue("Plan2", "")
                .qtxtPlan3.Text = Preset.BulkTagsValue("Plan3", "")
                .qtxtPlan4.Text = Preset.BulkTagsValue("Plan4", "")
                .qtxtPlan5.Text = Preset.BulkTagsValue("Plan5", "")
                ' PlanFrom and PlanTo fill a pair of boxes beside the five individual plan
                ' entries. Both are plain text, so no ordering or range check between them happens
                ' here.
                .qtxtPlanFrom.Text = Preset.BulkTagsValue("PlanFrom", "")
                .qtxtPlanTo.Text = Preset.BulkTagsValue("PlanTo", "")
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
                ' These four selectors share one Try. A failure on Sect125 therefore also skips
                ' Primary, Cobra and Select, leaving all four at their earlier selections.
                Try
                    .qcmbSection125.SelectedIndex = Preset.BulkTagsValue("Sect125", "")
                    .qcmbPrimary.SelectedIndex = Preset.BulkTagsValue("Primary", "")
                    .qcmbCobra.SelectedIndex = Preset.BulkTagsValue("Cobra", "")
                    .qcbSelect.SelectedIndex = Preset.BulkTagsValue("Select", "")
                Catch ex As Exception
                End Try
                ' Twenty numbered masked boxes are filled one-to-one from tags SSN1 to SSN20.
                ' Adding another entry needs both a new control and a new tag name in this
                ' sequence.
                .mskSSN1.Text = Preset.BulkTagsValue("SSN1", "")
                .mskSSN2.Text = Preset.BulkTagsValue("SSN2", "")
                .mskSSN3.Text = Preset.BulkTagsValue("SSN3", "")
                .mskSSN4.Text = Preset.BulkTagsValue("SSN4", "")
                .mskSSN5.Text = Preset.BulkTagsValue("SSN5", "")
                .mskSSN6.Text = Preset.BulkTagsValue("SSN6", "")
                .mskSSN7.Text = Preset.BulkTagsValue("SSN7", "")
                .mskSSN8.Text = Preset.BulkTagsValue("SSN8", "")
                .mskSSN9.Text = Preset.BulkTagsValue("SSN9", "")
                .mskSSN10.Text = Preset.BulkTagsValue("SSN10", "")
                .mskSSN11.Text = Preset.BulkTagsValue("SSN11", "")
                .mskSSN12.Text = Preset.BulkTagsValue("SSN12", "")
                .mskSSN13.Text = Preset.BulkTagsValue("SSN13", "")
                .mskSSN14.Text = Preset.BulkTagsValue("SSN14", "")
                .mskSSN15.Text = Preset.BulkTagsValue("SSN15", "")
                .mskSSN16.Text = Preset.BulkTagsValue("SSN16", "")
                .mskSSN17.Text = Preset.BulkTagsValue("SSN17", "")
                .mskSSN18.Text = Preset.BulkTagsValue("SSN18", "")
                .mskSSN19.Text = Preset.BulkTagsValue("SSN19", "")
                .mskSSN20.Text = Preset.BulkTagsValue("SSN20", "")
            End If
        End With
    End Sub
    ''' <summary>
    ''' Fills the BMI020 panel from tag set "BMI020" with the same pattern. It adds report-only,
    ''' customer type, statement, taxable, terms and tax ID settings and a credit account control,
    ''' but has no plan, level or vendor filters.
    ''' </summary>
    Private Sub RetrieveBMI020()
        With BMI020
            If Preset.GetBulkTags(PresetSystem, "BMI020", "00", "0001") Then
                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title", "")
                ' Sort and RptOnly share a Try, so a bad Sort value also leaves the report-only
                ' selector unchanged.
                Try
                    .qcmbBxSort.SelectedIndex = Preset.BulkTagsValue("Sort", "")
                    .qcbReportOnly.SelectedIndex = Preset.BulkTagsValue("RptOnly", "")
                Catch ex As Exception
                End Try
                .qtxtBU1.Text = Preset.BulkTagsValue("BU1", "")
                .qtxtBU2.Text = Preset.BulkTagsValue("BU2", "")
                .qtxtBU3.Text = Preset.BulkTagsValue("BU3", "")
                .qtxtBU4.Text = Preset.BulkTagsValue("BU4", "")
                .qtxtBU5.Text = Preset.BulkTagsValue("BU5", "")
                .qtxtRC1.Text = Preset.BulkTagsValue("RC1", "")
                .qtxtRC2.Text = Preset.BulkTagsValue("RC2", "")
                .qtxtRC3.Text = Preset.BulkTagsValue("RC3", "")
                .qtxtRC4.Text = Preset.BulkTagsValue("RC4", "")
                .qtxtRC5.Text = Preset.BulkTagsValue("RC5", "")
                .qtxtBenefitStatus1.Text = Preset.BulkTagsValue("BS1", "")
                .qtxtBenefitStatus2.Text = Preset.BulkTagsValue("BS2", "")
                .qtxtBenefitStatus3.Text = Preset.BulkTagsValue("BS3", "")
                .qtxtBenefitStatus4.Text = Preset.BulkTagsValue("BS4", "")
                .qtxtBenefitStatus5.Text = Preset.BulkTagsValue("BS5", "")
                Try
                    .qcmbSection125.SelectedIndex = Preset.BulkTagsValue("Sect125", "")
                    .qcmbPrimary.SelectedIndex = Preset.BulkTagsValue("Primary", "")
                    .qcmbCobra.SelectedIndex = Preset.BulkTagsValue("Cobra", "")
                Catch ex As Exception
                End Try
                ' The credit account control is restored through two tags: CATitle for its
                ' AcctTitle and CAText for its Text. Neither assignment is inside a Try.
                .qacCreditAccount.AcctTitle = Preset.BulkTagsValue("CATitle", "")
                .qacCreditAccount.Text = Preset.BulkTagsValue("CAText", "")
                Try
                    ' Customer type has its own Try, so a failure here does not affect the
                    ' neighbouring groups.
                    .qcbCustormerType.SelectedIndex = Preset.BulkTagsValue("CustType", "")
                Catch ex As Exception
                End Try
                ' Checked takes a Boolean, so each stored value is implicitly converted, and text
                ' with no Boolean form throws. Because both assignments sit in one Try, a bad Stmt
                ' value also skips Tax.
                Try
                    .qcbStatement.Checked = Preset.BulkTagsValue("Stmt", "")
                    .qcbTaxable.Checked = Preset.BulkTagsValue("Tax", "")
                Catch ex As Exception
                End Try
                ' Terms and TaxID are grouped the same way, so if Terms fails, TaxID keeps its
                ' previous index.
                Try
                    .qcbTerms.SelectedIndex = Preset.BulkTagsValue("Terms", "")
                    .qcbTaxID.SelectedIndex = Preset.BulkTagsValue("TaxID", "")
                Catch ex As Exception
                End Try
                ' The same twenty SSN tags as the BMI010 panel are read here, but from the
                ' "BMI020" set, so the two panels keep separate lists.
                .mskSSN1.Text = Preset.BulkTagsValue("SSN1", "")
                .mskSSN2.Text = Preset.BulkTagsValue("SSN2", "")
                .mskSSN3.Text = Preset.BulkTagsValue("SSN3", "")
                .mskSSN4.Text = Preset.BulkTagsValue("SSN4", "")
                .mskSSN5.Text = Preset.BulkTagsValue("SSN5", "")
                .mskSSN6.Text = Preset.BulkTagsValue("SSN6", "")
                .mskSSN7.Text = Preset.BulkTagsValue("SSN7", "")
                .mskSSN8.Text = Preset.BulkTagsValue("SSN8", "")
                .mskSSN9.Text = Preset.BulkTagsValue("SSN9", "")
                .mskSSN10.Text = Preset.BulkTagsValue("SSN10", "")
                .mskSSN11.Text = Preset.BulkTagsValue("SSN11", "")
                .mskSSN12.Text = Preset.BulkTagsValue("SSN12", "")
                .mskSSN13.Text = Preset.BulkTagsValue("SSN13", "")
                .mskSSN14.Text = Preset.BulkTagsValue("SSN14", "")
                .mskSSN15.Text = Preset.BulkTagsValue("SSN15", "")
                .mskSSN16.Text = Preset.BulkTagsValue("SSN16", "")
                .mskSSN17.Text = Preset.BulkTagsValue("SSN17", "")
                .mskSSN18.Text = Preset.BulkTagsValue("SSN18", "")
                .mskSSN19.Text = Preset.BulkTagsValue("SSN19", "")
                .mskSSN20.Text = Preset.BulkTagsValue("SSN20", "")
            End If
        End With
    End Sub
    ''' <summary>
    ''' Fills the BMI100 panel from tag set "BMI100". It has no SSN, checkbox or credit account
    ''' fields, only title, sort, list type and the text filter groups.
    ''' </summary>
    Private Sub RetrieveBMI100()
        With BMI100
            If Preset.GetBulkTags(PresetSystem, "BMI100", "00", "0001") Then
                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title", "")
                ' Sort and ListType share one Try, so if Sort fails, ListType is not applied
                ' either.
                Try
                    .qcmbBxSort.SelectedIndex = Preset.BulkTagsValue("Sort", "")
                    .qcmbListType.SelectedIndex = Preset.BulkTagsValue("ListType", "")
                Catch ex As Exception
                End Try
                ' The filter boxes are plain text assignments outside any Try. An exception from
                ' any one of them ends the method, and the boxes after it keep their old contents.
                .qtxtBU1.Text = Preset.BulkTagsValue("BU1", "")
                .qtxtBU2.Text = Preset.BulkTagsValue("BU2", "")
                .qtxtBU3.Text = Preset.BulkTagsValue("BU3", "")
                .qtxtBU4.Text = Preset.BulkTagsValue("BU4", "")
                .qtxtBU5.Text = Preset.BulkTagsValue("BU5", "")
                .qtxtRC1.Text = Preset.BulkTagsValue("RC1", "")
                .qtxtRC2.Text = Preset.BulkTagsValue("RC2", "")
                .qtxtRC3.Text = Preset.BulkTagsValue("RC3", "")
                .qtxtRC4.Text = Preset.BulkTagsValue("RC4", "")
                .qtxtRC5.Text = Preset.BulkTagsValue("RC5", "")
                .qtxtBenefitStatus1.Text = Preset.BulkTagsValue("BS1", "")
                .qtxtBenefitStatus2.Text = Preset.BulkTagsValue("BS2", "")
                .qtxtBenefitStatus3.Text = Preset.BulkTagsValue("BS3", "")
                .qtxtBenefitStatus4.Text = Preset.BulkTagsValue("BS4", "")
                .qtxtBenefitStatus5.Text = Preset.BulkTagsValue("BS5", "")
                .qtxtPlan1.Text = Preset.BulkTagsValue("Plan1", "")
                .qtxtPlan2.Text = Preset.BulkTagsValue("Plan2", "")
                .qtxtPlan3.Text = Preset.BulkTagsValue("Plan3", "")
                .qtxtPlan4.Text = Preset.BulkTagsValue("Plan4", "")
                .qtxtPlan5.Text = Preset.BulkTagsValue("Plan5", "")
                .qtxtPlanFrom.Text = Preset.BulkTagsValue("PlanFrom", "")
                .qtxtPlanTo.Text = Preset.BulkTagsValue("PlanTo", "")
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
            End If
        End With
    End Sub

End Class
