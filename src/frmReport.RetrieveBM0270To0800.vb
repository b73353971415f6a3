' Restores saved preset settings onto the parameter controls of four report forms: BM0270, BM0400,
' BM0410 and BM0800. Each Retrieve method calls Preset.GetBulkTags for its own report id under
' PresetSystem, with the fixed arguments "00" and "0001". Only when that call succeeds does it
' read values by key through Preset.BulkTagsValue and write them into the form's controls, top to
' bottom. Most combo indexes and some dates and flags are set inside empty Try blocks, so one
' unusable value leaves only that control unchanged and loading goes on.
Imports QSSNETBase.Macro
Imports QSSNETDatabases
Imports QSSNETShared.Crystal
Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the BM0270 filters from its preset: the title, the sort order, five slots each for the
    ''' BU, RC, benefit status, vendor, plan and level filters, three mode combos and a plan range.
    ''' If GetBulkTags returns False, nothing on the form changes.
    ''' </summary>
    Private Sub RetrieveBM0270()

        With BM0270
            ' The report id passed here has to match the With target. Every BulkTagsValue call
            ' below reads from the tag set this call loaded.
            If Preset.GetBulkTags(PresetSystem, "BM0270", "00", "0001") Then
                CType(.qtxtBxRpTitle, TextBox).Text = Preset.BulkTagsValue("Title")
                Try
                    ' The stored value is an index, not display text. For example, "2" converts to
                    ' 2 and selects the third item. A value like "abc" makes CInt throw, and "7"
                    ' on a three-item list makes SelectedIndex throw. Both are swallowed and leave
                    ' the previous selection.
                    CType(.qcmbBxSort, ComboBox).SelectedIndex = CInt(Preset.BulkTagsValue("Sort"))
                Catch ex As Exception

                End Try

                ' Text boxes take the stored string as-is, with no conversion, so nothing here can
                ' fail on format. Slots 1 to 5 map to keys BU1 to BU5, and the same pattern holds
                ' for RC below.
                CType(.qtxtBU1, TextBox).Text = Preset.BulkTagsValue("BU1")
                CType(.qtxtBU2, TextBox).Text = Preset.BulkTagsValue("BU2")
                CType(.qtxtBU3, TextBox).Text = Preset.BulkTagsValue("BU3")
                CType(.qtxtBU4, TextBox).Text = Preset.BulkTagsValue("BU4")
                CType(.qtxtBU5, TextBox).Text = Preset.BulkTagsValue("BU5")

                CType(.qtxtRC1, TextBox).Text = Preset.BulkTagsValue("RC1")
                CType(.qtxtRC2, TextBox).Text = Preset.BulkTagsValue("RC2")
                CType(.qtxtRC3, TextBox).Text = Preset.BulkTagsValue("RC3")
                CType(.qtxtRC4, TextBox).Text = Preset.BulkTagsValue("RC4")
                CType(.qtxtRC5, TextBox).Text = Preset.BulkTagsValue("RC5")

                ' The control names say BenefitStatus, but the keys are the shorter BS1 to BS5.
                CType(.qtxtBenefitStatus1, TextBox).Text = Preset.BulkTagsValue("BS1")
                CType(.qtxtBenefitStatus2, TextBox).Text = Preset.BulkTagsValue("BS2")
                CType(.qtxtBenefitStatus3, TextBox).Text = Preset.BulkTagsValue("BS3")
                CType(.qtxtBenefitStatus4, TextBox).Text = Preset.BulkTagsValue("BS4")
                CType(.qtxtBenefitStatus5, TextBox).Text = Preset.BulkTagsValue("BS5")

                CType(.qtxtVendor1, TextBox).Text = Preset.BulkTagsValue("Vendor1")
                CType(.qtxtVendor2, TextBox).Text = Preset.BulkTagsValue("Vendor2")
                CType(.qtxtVendor3, TextBox).Text = Preset.BulkTagsValue("Vendor3")
                CType(.qtxtVendor4, TextBox).Text = Preset.BulkTagsValue("Vendor4")
                CType(.qtxtVendor5, TextBox).Text = Preset.BulkTagsValue("Vendor5")

                ' Active, Posted and Premium are each wrapped separately. A bad value in one still
                ' lets the next two load.
                Try
                    CType(.qcmbActive, ComboBox).SelectedIndex = CInt(Preset.BulkTagsValue("Active"))
                Catch ex As Exception

                End Try
                Try
                    CType(.qcmbPosted, ComboBox).SelectedIndex = CInt(Preset.BulkTagsValue("Posted"))
                Catch ex As Exception

                End Try
                Try
                    CType(.qcmbPremiumAmounts, ComboBox).SelectedIndex = CInt(Preset.BulkTagsValue("Premium"))
                Catch ex As Exception
                End Try
                CType(.qtxtPlan1, TextBox).Text = Preset.BulkTagsValue("Plan1")
                CType(.qtxtPlan2, TextBox).Text = Preset.BulkTagsValue("Plan2")
                CType(.qtxtPlan3, TextBox).Text = Preset.BulkTagsValue("Plan3")
                CType(.qtxtPlan4, TextBox).Text = Preset.BulkTagsValue("Plan4")
                CType(.qtxtPlan5, TextBox).Text = Preset.BulkTagsValue("Plan5")

                ' The plan range is kept as two free-text boxes, and no order between From and To
                ' is checked here.
                CType(.qtxtPlanFrom, TextBox).Text = Preset.BulkTagsValue("PlanFrom")
                CType(.qtxtPlanTo, TextBox).Text = Preset.BulkTagsValue("PlanTo")
                CType(.qtxtLevel1, TextBox).Text = Preset.BulkTagsValue("Level1")
                CType(.qtxtLevel2, TextBox).Text = Preset.BulkTagsValue("Level2")
                CType(.qtxtLevel3, TextBox).Text = Preset.BulkTagsValue("Level3")
                CType(.qtxtLevel4, TextBox).Text = Preset.BulkTagsValue("Level4")
                CType(.qtxtLevel5, TextBox).Text = Preset.BulkTagsValue("Level5")
            End If
        End With
    End Sub
    ''' <summary>
    ''' BM0400 selects its combos by value instead of by index. Its two dates are converted without
    ''' any Try block.
    ''' </summary>
    Private Sub RetrieveBM0400()
        With BM0400
            If Preset.GetBulkTags(PresetSystem, "BM0400", "00", "0001") Then
                CType(.qtxtBxRpTitle, TextBox).Text = Preset.BulkTagsValue("Title")
                ' SelectedValue matches the stored string against each item's value member.
                ' SelectedItem on the next line instead looks for an item equal to the string
                ' itself.
                CType(.qcmbMode, ComboBox).SelectedValue = Preset.BulkTagsValue("Mode")
                CType(.qcmbBxSsnMask, ComboBox).SelectedItem = Preset.BulkTagsValue("SSNMask")

                ' CDate is not guarded here. A string it cannot parse raises an exception out of
                ' this method, and every control from here down keeps its old value.
                .qdtpElectionDate.Value = CDate(Preset.BulkTagsValue("ElDate"))
                .qdtpPostDate.Value = CDate(Preset.BulkTagsValue("PostDate"))
                ' Dim data(10) creates 11 slots, indexes 0 to 10. Only slot 0 gets the saved
                ' package code; the other ten stay Nothing when handed to SetValues.
                Dim data(10) As String
                data(0) = Preset.BulkTagsValue("PkgCode")
                .UcMFPackageCode1.SetValues(data)
                CType(.qcmbRulesFlag, ComboBox).SelectedValue = Preset.BulkTagsValue("PkgRule")
                CType(.qcmbAmountRule, ComboBox).SelectedValue = Preset.BulkTagsValue("AmtRule")

                CType(.qcmbSection125, ComboBox).SelectedValue = Preset.BulkTagsValue("Sec125")
                CType(.qcmbPrimary, ComboBox).SelectedValue = Preset.BulkTagsValue("Primary")
                CType(.qcmbCobra, ComboBox).SelectedValue = Preset.BulkTagsValue("Cobra")
            End If
        End With
    End Sub
    ''' <summary>
    ''' BM0410 restores only its title, mode, SSN mask, end date and year. As in BM0400, the date is
    ''' converted with no Try block around it.
    ''' </summary>
    Private Sub RetrieveBM0410()
        With BM0410

            If Preset.GetBulkTags(PresetSystem, "BM0410", "00", "0001") Then
                CType(.qtxtBxRpTitle, TextBox).Text = Preset.BulkTagsValue("Title")
                CType(.qcmbMode, ComboBox).SelectedValue = Preset.BulkTagsValue("Mode")
                CType(.qcmbBxSsnMask, ComboBox).SelectedItem = Preset.BulkTagsValue("SSNMask")
                .qdtpEndDate.Value = CDate(Preset.BulkTagsValue("EndDate"))
                ' The year is restored as plain text, so no check on it happens here.
                CType(.qtxtBxYr, TextBox).Text = Preset.BulkTagsValue("Year")
            End If
        End With
    End Sub

    ''' <summary>
    ''' BM0800 has the largest preset of the four. It holds five-slot text groups for BU, RC,
    ''' package code, benefit status and package level, plus several index-based combos, an exit
    ''' date and an ages-only checkbox.
    ''' </summary>
    Private Sub RetrieveBM0800()
        With BM0800
            If Preset.GetBulkTags(PresetSystem, "BM0800", "00", "0001") Then
                CType(.qtxtBxRpTitle, TextBox).Text = Preset.BulkTagsValue("Title")
                Try
                    CType(.qcmbBxSort, ComboBox).SelectedIndex = CInt(Preset.BulkTagsValue("Sort"))
                Catch ex As Exception

                End Try

                CType(.qtxtBU1, TextBox).Text = Preset.BulkTagsValue("BU1")
                CType(.qtxtBU2, TextBox).Text = Preset.BulkTagsValue("BU2")
                CType(.qtxtBU3, TextBox).Text = Preset.BulkTagsValue("BU3")
                CType(.qtxtBU4, TextBox).Text = Preset.BulkTagsValue("BU4")
                CType(.qtxtBU5, TextBox).Text = Preset.BulkTagsValue("BU5")

                CType(.qtxtRC1, TextBox).Text = Preset.BulkTagsValue("RC1")
                CType(.qtxtRC2, TextBox).Text = Preset.BulkTagsValue("RC2")
                CType(.qtxtRC3, TextBox).Text = Preset.BulkTagsValue("RC3")
                CType(.qtxtRC4, TextBox).Text = Preset.BulkTagsValue("RC4")
                CType(.qtxtRC5, TextBox).Text = Preset.BulkTagsValue("RC5")

                ' The package codes use keys PC1 to PC5, not the PkgCode key that BM0400 reads.
                CType(.qtxtPackageCode1, TextBox).Text = Preset.BulkTagsValue("PC1")
                CType(.qtxtPackageCode2, TextBox).Text = Preset.BulkTagsValue("PC2")
                CType(.qtxtPackageCode3, TextBox).Text = Preset.BulkTagsValue("PC3")
                CType(.qtxtPackageCode4, TextBox).Text = Preset.BulkTagsValue("PC4")
                CType(.qtxtPackageCode5, TextBox).Text = Preset.BulkTagsValue("PC5")

                CType(.qtxtBenefitStatus1, TextBox).Text = Preset.BulkTagsValue("BS1")
                CType(.qtxtBenefitStatus2, TextBox).Text = Preset.BulkTagsValue("BS2")
                CType(.qtxtBenefitStatus3, TextBox).Text = Preset.BulkTagsValue("BS3")
                CType(.qtxtBenefitStatus4, TextBox).Text = Preset.BulkTagsValue("BS4")
                CType(.qtxtBenefitStatus5, TextBox).Text = Preset.BulkTagsValue("BS5")

                Try
                    ' This report reads the key "Sect125", while BM0400 reads "Sec125". Each
                    ' form's values are found only under its own spelling.
                    CType(.qcmbSection125, ComboBox).SelectedIndex = CInt(Preset.BulkTagsValue("Sect125"))
                Catch ex As Exception
                End Try

                Try
                    CType(.qcmbPrimary, ComboBox).SelectedIndex = CInt(Preset.BulkTagsValue("Primary"))
                Catch ex As Exception

                End Try
                Try
                    CType(.qcmbCobra, ComboBox).SelectedIndex = CInt(Preset.BulkTagsValue("Cobra"))
                Catch ex As Exception

                End Try
                ' Both flags are restored as raw text, with no check on their content.
                CType(.qtxtMFlag, TextBox).Text = Preset.BulkTagsValue("MFlag")
                CType(.qtxtDFlag, TextBox).Text = Preset.BulkTagsValue("DFlag")
                Try
                    CType(.qcmbBxRunMode, ComboBox).SelectedIndex = CInt(Preset.BulkTagsValue("RunMode"))
                Catch ex As Exception

                End Try

                Try
                    CType(.qcmbUpdateMode, ComboBox).SelectedIndex = CInt(Preset.BulkTagsValue("UpdMode"))
                Catch ex As Exception

                End Try
                Try
                    ' This date is guarded, unlike those in BM0400 and BM0410. An unparseable
                    ' string, or a date outside the picker's MinDate to MaxDate range, leaves the
                    ' picker unchanged.
                    .qdateExit.Value = CDate(Preset.BulkTagsValue("Exit"))
                Catch ex As Exception

                End Try
                Try
                    CType(.qcmbUpdateOnAge, ComboBox).SelectedIndex = CInt(Preset.BulkTagsValue("UpdAge"))
                Catch ex As Exception

                End Try
                ' The package level keys are PL1 to PL5, which differ from the Level1 to Level5
                ' keys used by BM0270.
                CType(.qtxtPackageLevel1, TextBox).Text = Preset.BulkTagsValue("PL1")
                CType(.qtxtPackageLevel2, TextBox).Text = Preset.BulkTagsValue("PL2")
                CType(.qtxtPackageLevel3, TextBox).Text = Preset.BulkTagsValue("PL3")
                CType(.qtxtPackageLevel4, TextBox).Text = Preset.BulkTagsValue("PL4")
                CType(.qtxtPackageLevel5, TextBox).Text = Preset.BulkTagsValue("PL5")
                Try
                    CType(.qcmbAllPlans, ComboBox).SelectedIndex = CInt(Preset.BulkTagsValue("AllPlans"))
                Catch ex As Exception
                End Try
                Try
                    ' CBool accepts "True" or "False" and numeric strings, where "0" gives False
                    ' and "1" gives True. Any other text throws and leaves the box as it was.
                    CType(.qchkUpdatedAgesOnly, CheckBox).Checked = CBool(Preset.BulkTagsValue("AgesOnly"))
                Catch ex As Exception

                End Try


            End If
        End With
    End Sub
End Class
