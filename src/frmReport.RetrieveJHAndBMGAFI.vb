' Restores saved report presets into the parameter controls of several report panels on frmReport.
' Each routine calls Preset.GetBulkTags with PresetSystem, a report key and the fixed pair "00"
' and "0001". Only when that call returns True does it read single values by tag name through
' Preset.BulkTagsValue and write them into text boxes, combos, date pickers, check boxes and
' multi-value controls. Routines keyed on selTree.ToUpper depend on selTree naming the current
' report; the others use a literal key. BMGAFI loads only the preset of its selected tab, adding a
' tab suffix to the key.
Imports Microsoft.VisualBasic.FileIO
Imports RalviDor.Declarations
Imports TELTANORNetDatabases
Imports QSSNETShared

Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

#Region " Declarations "

#Region " User Controls "

#End Region

#End Region

#Region " Preset Retrieve Procedures "

    ''' <summary>
    ''' Keyed on selTree.ToUpper rather than a literal, so ABT998 is filled only when selTree names
    ''' this report's stored record.
    ''' </summary>
    Private Sub RetrieveABT998()
        With ABT998
            If Preset.GetBulkTags(PresetSystem, selTree.ToUpper, "00", "0001") Then
                ' The cutoff date has its own Try, so a value that cannot convert to the picker's
                ' type leaves the old date in place and the rest of the preset still loads.
                Try
                    .qdateCutoff.Value = Preset.BulkTagsValue("CutODate")
                Catch ex As Exception

                End Try

                .qcmbUpdate.SelectedValue = Preset.BulkTagsValue("Report")
                .cboSSNMask.SelectedValue = Preset.BulkTagsValue("SSNMask")
                .qcmbDistrict.SelectedValue = Preset.BulkTagsValue("District")
                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title")
                ' mfArray(10) has eleven slots, 0 to 10. Only slot 0 is filled, from LG1, and the
                ' rest stay Nothing when passed to SetValues.
                Dim mfArray(10) As String

                mfArray(0) = Preset.BulkTagsValue("LG1")

                .UcMFLeaveGroup1.SetValues(mfArray)

            End If

        End With
    End Sub

    ''' <summary>
    ''' Uses the literal key "JH0100", so it loads the same record whatever selTree holds.
    ''' </summary>
    Private Sub RetrieveJH0100()
        With JH0100
            If Preset.GetBulkTags(PresetSystem, "JH0100", "00", "0001") Then
                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title")
                ' The stored format is padded with spaces to six characters before matching the
                ' combo's values. For example, "DET" becomes "DET" plus three spaces, while a
                ' value of six or more characters is unchanged.
                .qcmbFormat.SelectedValue = Preset.BulkTagsValue("Format").PadRight(6, " "c)
                .qcmbSortOrder.SelectedValue = Preset.BulkTagsValue("Sort")
                .qcmbInactive.SelectedValue = Preset.BulkTagsValue("Inactive")
                .qtxtFromYear.Text = Preset.BulkTagsValue("YearFrom")
                .qtxtToYear.Text = Preset.BulkTagsValue("YearTo")
                ' Both dates share one Try. If DateFrom fails to convert, the DateTo assignment is
                ' skipped as well, and both pickers keep their previous values.
                Try
                    .qdateDateFrom.Value = Preset.BulkTagsValue("DateFrom")
                    .qdateDateTo.Value = Preset.BulkTagsValue("DateTo")
                Catch ex As Exception
                End Try


                Try
                    ' The Zero tag is converted to Boolean for the check box. A failed conversion
                    ' is swallowed and leaves the box as it was.
                    .qchkInclTerm.Checked = Preset.BulkTagsValue("Zero")
                Catch ex As Exception
                End Try


                .qtxtSSN1.Text = Preset.BulkTagsValue("SSN1")
                .qtxtSSN2.Text = Preset.BulkTagsValue("SSN2")
                .qtxtSSN3.Text = Preset.BulkTagsValue("SSN3")
                .qtxtSSN4.Text = Preset.BulkTagsValue("SSN4")
                .qtxtSSN5.Text = Preset.BulkTagsValue("SSN5")
                .qtxtSSN6.Text = Preset.BulkTagsValue("SSN6")
                .qtxtSSN7.Text = Preset.BulkTagsValue("SSN7")
                .qtxtSSN8.Text = Preset.BulkTagsValue("SSN8")
                .qtxtSSN9.Text = Preset.BulkTagsValue("SSN9")
                .qtxtSSN10.Text = Preset.BulkTagsValue("SSN10")

                ' One eleven-slot array is reused for all seven multi-value controls. Each loop
                ' overwrites slots 0 to 9, so no value carries over from the previous control, and
                ' slot 10 is never filled.
                Dim mfArray(10) As String

                For i As Integer = 0 To 9
                    ' The tag name is built from the 1-based slot number: i = 0 reads "Pos1" and i
                    ' = 9 reads "Pos10".
                    mfArray(i) = Preset.BulkTagsValue("Pos" & (i + 1).ToString)
                Next
                .UcMFPositions1.SetValues(mfArray)

                For i As Integer = 0 To 9
                    mfArray(i) = Preset.BulkTagsValue("BU" & (i + 1).ToString)
                Next
                .UcMFBargainingUnit1.SetValues(mfArray)

                For i As Integer = 0 To 9
                    mfArray(i) = Preset.BulkTagsValue("JCat" & (i + 1).ToString)
                Next
                .UcMFJobCategory1.SetValues(mfArray)

                For i As Integer = 0 To 9
                    mfArray(i) = Preset.BulkTagsValue("JCode" & (i + 1).ToString)
                Next
                .UcMFJobCode1.SetValues(mfArray)

                For i As Integer = 0 To 9
                    mfArray(i) = Preset.BulkTagsValue("WL" & (i + 1).ToString)
                Next
                .UcMFWorkLocation1.SetValues(mfArray)

                For i As Integer = 0 To 9
                    mfArray(i) = Preset.BulkTagsValue("PayGrp" & (i + 1).ToString)
                Next
                .UcMFPayGroup1.SetValues(mfArray)

                For i As Integer = 0 To 9
                    mfArray(i) = Preset.BulkTagsValue("CtlGrp" & (i + 1).ToString)
                Next
                .UcMFControlGroup1.SetValues(mfArray)


            End If
        End With
    End Sub

    ''' <summary>
    ''' Uses the literal key "PSN030", independent of selTree.
    ''' </summary>
    Private Sub RetrievePSN030()
        With PSN030
            If Preset.GetBulkTags(PresetSystem, "PSN030", "00", "0001") Then
                .qtxtYear.Text = Preset.BulkTagsValue("FY")
                Try
                    .qdateStartDate.Value = Preset.BulkTagsValue("DateFrom")
                Catch ex As Exception
                End Try

                .txtJobCode.Text = Preset.BulkTagsValue("JC")

                ' The three check boxes share one Try, in this order. A conversion failure on
                ' Alpha skips Hire and Spread, and a failure on Hire skips Spread.
                Try
                    .chkAlphaByLastName.Checked = Preset.BulkTagsValue("Alpha")
                    .chkJobClassHireDate.Checked = Preset.BulkTagsValue("Hire")
                    .chkParameterForSpreadsheet.Checked = Preset.BulkTagsValue("Spread")

                Catch ex As Exception
                End Try
                .qtxtSSN1.Text = Preset.BulkTagsValue("SSN1")
                .qtxtSSN2.Text = Preset.BulkTagsValue("SSN2")
                .qtxtSSN3.Text = Preset.BulkTagsValue("SSN3")
                .qtxtSSN4.Text = Preset.BulkTagsValue("SSN4")
                .qtxtSSN5.Text = Preset.BulkTagsValue("SSN5")
                .qtxtSSN6.Text = Preset.BulkTagsValue("SSN6")
                .qtxtSSN7.Text = Preset.BulkTagsValue("SSN7")
                .qtxtSSN8.Text = Preset.BulkTagsValue("SSN8")
                .qtxtSSN9.Text = Preset.BulkTagsValue("SSN9")
                .qtxtSSN10.Text = Preset.BulkTagsValue("SSN10")

                ' mfArray(4) has exactly five slots, 0 to 4. The loop fills every one from BU1 to
                ' BU5, so the control gets no unset entries.
                Dim mfArray(4) As String

                For i As Integer = 0 To 4
                    mfArray(i) = Preset.BulkTagsValue("BU" & (i + 1).ToString)
                Next
                .ucBU.SetValues(mfArray)

            End If

        End With


    End Sub


    ''' <summary>
    ''' Uses the literal key "JH0200", independent of selTree.
    ''' </summary>
    Private Sub RetrieveJH0200()
        With JH0200

            If Preset.GetBulkTags(PresetSystem, "JH0200", "00", "0001") Then
                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title")
                .qcmbSortOn.SelectedValue = Preset.BulkTagsValue("SortOn")
                .qcmbSortOrder.SelectedValue = Preset.BulkTagsValue("SortOrd")


                Dim mfArray(10) As String

                ' Format1 to Format10 fill slots 0 to 9, and slot 10 of the eleven-slot array
                ' stays Nothing.
                For i As Integer = 0 To 9
                    mfArray(i) = Preset.BulkTagsValue("Format" & (i + 1).ToString)
                Next
                .UcMFFormat1.SetValues(mfArray)

                .qddSize.SelectedValue = Preset.BulkTagsValue("Size")
                .qcmbType.SelectedValue = Preset.BulkTagsValue("Type")
                .qtxtAdd1.Text = Preset.BulkTagsValue("Add1")
                .qtxtAdd2.Text = Preset.BulkTagsValue("Add2")
                .qtxtAdd3.Text = Preset.BulkTagsValue("Add3")
                .qtxtAdd4.Text = Preset.BulkTagsValue("Add4")
                .qtxtAdd5.Text = Preset.BulkTagsValue("Add5")

                .qtxtChange1.Text = Preset.BulkTagsValue("Change1")
                .qtxtChange2.Text = Preset.BulkTagsValue("Change2")
                .qtxtChange3.Text = Preset.BulkTagsValue("Change3")
                .qtxtChange4.Text = Preset.BulkTagsValue("Change4")
                .qtxtChange5.Text = Preset.BulkTagsValue("Change5")

                ' The four dates are assigned in sequence inside one Try. A failure on AddFrom
                ' skips AddTo, ChngFrom and ChngTo, and a failure on ChngFrom skips only ChngTo.
                Try

                    .qdateDateFrom.Value = Preset.BulkTagsValue("AddFrom")
                    .qdateDateTo.Value = Preset.BulkTagsValue("AddTo")
                    .qdateChangeFrom.Value = Preset.BulkTagsValue("ChngFrom")
                    .qdateChangeTo.Value = Preset.BulkTagsValue("ChngTo")
                Catch ex As Exception

                End Try
            End If

        End With


    End Sub

    ''' <summary>
    ''' Uses the literal key "JH0900" and restores twenty entry boxes plus two multi-value controls.
    ''' </summary>
    Private Sub RetrieveJH0900()
        With JH0900
            If Preset.GetBulkTags(PresetSystem, "JH0900", "00", "0001") Then
                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title")
                .qtxtFiscalYear.Text = Preset.BulkTagsValue("Year")
                .qcmbLoadType.SelectedValue = Preset.BulkTagsValue("LoadType")
                ' The SSN mask is first converted to an index, so "2" selects the third item.
                ' Non-numeric text, or an index outside the list, throws, and the Catch then
                ' selects the matching item object instead.
                Try
                    .qcmbBxSsnMask.SelectedIndex = Preset.BulkTagsValue("SSNMask")
                Catch ex As Exception
                    .qcmbBxSsnMask.SelectedItem = Preset.BulkTagsValue("SSNMask")
                End Try
                Try
                    .qchkPrintDetail.Checked = Preset.BulkTagsValue("Print")
                Catch ex As Exception
                End Try
                .qtxtSSN1.Text = Preset.BulkTagsValue("SSN1")
                .qtxtSSN2.Text = Preset.BulkTagsValue("SSN2")
                .qtxtSSN3.Text = Preset.BulkTagsValue("SSN3")
                .qtxtSSN4.Text = Preset.BulkTagsValue("SSN4")
                .qtxtSSN5.Text = Preset.BulkTagsValue("SSN5")
                .qtxtSSN6.Text = Preset.BulkTagsValue("SSN6")
                .qtxtSSN7.Text = Preset.BulkTagsValue("SSN7")
                .qtxtSSN8.Text = Preset.BulkTagsValue("SSN8")
                .qtxtSSN9.Text = Preset.BulkTagsValue("SSN9")
                .qtxtSSN10.Text = Preset.BulkTagsValue("SSN10")
                .qtxtSSN11.Text = Preset.BulkTagsValue("SSN11")
                .qtxtSSN12.Text = Preset.BulkTagsValue("SSN12")
                .qtxtSSN13.Text = Preset.BulkTagsValue("SSN13")
                .qtxtSSN14.Text = Preset.BulkTagsValue("SSN14")
                .qtxtSSN15.Text = Preset.BulkTagsValue("SSN15")
                .qtxtSSN16.Text = Preset.BulkTagsValue("SSN16")
                .qtxtSSN17.Text = Preset.BulkTagsValue("SSN17")
                .qtxtSSN18.Text = Preset.BulkTagsValue("SSN18")
                .qtxtSSN19.Text = Preset.BulkTagsValue("SSN19")
                .qtxtSSN20.Text = Preset.BulkTagsValue("SSN20")
                ' The same eleven-slot array serves both controls, and each loop rewrites slots 0
                ' to 9.
                Dim mfArray(10) As String

                For i As Integer = 0 To 9
                    mfArray(i) = Preset.BulkTagsValue("PayGrp" & (i + 1).ToString)
                Next
                .UcMFPayGroup1.SetValues(mfArray)

                For i As Integer = 0 To 9
                    ' Tag names belong to each report. Here the control group reads Ctrl1 to
                    ' Ctrl10, whereas JH0100 reads CtlGrp1 to CtlGrp10 for its own control.
                    mfArray(i) = Preset.BulkTagsValue("Ctrl" & (i + 1).ToString)
                Next
                .UcMFControlGroup1.SetValues(mfArray)

            End If
        End With

    End Sub

    ''' <summary>
    ''' Keyed on selTree.ToUpper, so it depends on selTree naming this report's record.
    ''' </summary>
    Private Sub RetrievePAYHEAMR()
        With PAYHEAMR
            If Preset.GetBulkTags(PresetSystem, selTree.ToUpper, "00", "0001") Then
                .qtxtFiscalYear.Text = Preset.BulkTagsValue("FY")
                .qtxtFileVersion.Text = Preset.BulkTagsValue("File")
                ' The three dates share one Try in this order. A failure on DateFrom leaves all
                ' three pickers unchanged, and a failure on DateTo leaves DateCtrl unchanged.
                Try
                    .qdateDateFrom.Value = Preset.BulkTagsValue("DateFrom")
                    .qdateDateTo.Value = Preset.BulkTagsValue("DateTo")
                    .qdateControlDate.Value = Preset.BulkTagsValue("DateCtrl")
                Catch ex As Exception
                End Try
                ' The array has eleven slots, but each loop fills only slots 0 to 5 (for example
                ' Contr1 to Contr6). Each of the four benefit-class controls therefore gets six
                ' values, with slots 6 to 10 left Nothing.
                Dim mfArray(10) As String

                For i As Integer = 0 To 5
                    mfArray(i) = Preset.BulkTagsValue("Contr" & (i + 1).ToString)
                Next
                .benclassContribution.SetValues(mfArray)

                For i As Integer = 0 To 5
                    mfArray(i) = Preset.BulkTagsValue("Cost" & (i + 1).ToString)
                Next
                .benclassCost.SetValues(mfArray)

                For i As Integer = 0 To 5
                    mfArray(i) = Preset.BulkTagsValue("Ins" & (i + 1).ToString)
                Next
                .benclassInsurance.SetValues(mfArray)

                For i As Integer = 0 To 5
                    mfArray(i) = Preset.BulkTagsValue("Share" & (i + 1).ToString)
                Next
                .benclassShare.SetValues(mfArray)
            End If


        End With
    End Sub

    ''' <summary>
    ''' Chooses by the selected tab's Name. The tabs map to key suffixes T1 (file prep, handled
    ''' inline), T2 (BM0400), T3 (BM0401) and T4 (dependent update). Tabs that are not selected are
    ''' left untouched, and a tab matching no Case loads nothing.
    ''' </summary>
    Private Sub RetrieveBMGAFI()
        With BMGAFI

            Select Case .tabctrlMain.SelectedTab.Name
                Case .tabFilePrep.Name
                    ' The four radio buttons are set from RB01Check to RB04Check. The last one,
                    ' rbBM0405, reads the RB04Check tag.
                    If Preset.GetBulkTags(PresetSystem, (selTree.ToUpper & "T1"), "00", "0001") Then
                        .rbBMOE01.Checked = Preset.BulkTagsValue("RB01Check")
                        .rbBMOE02.Checked = Preset.BulkTagsValue("RB02Check")
                        .rbBMOE03.Checked = Preset.BulkTagsValue("RB03Check")
                        .rbBM0405.Checked = Preset.BulkTagsValue("RB04Check")
                    End If
                Case .tabctrlBM0400.Name
                    RetrieveBMGAFIBM0400()
                Case .tabctrlBM0401.Name
                    RetrieveBMGAFIBM0401()
                Case .tabctrlDependentUpdate.Name
                    RetrieveBMGAFIBM0410()
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Restores the dependent-update tab from the "T4" record into the controls suffixed 2. The
    ''' returned string is a constant that RetrieveBMGAFI discards.
    ''' </summary>
    Private Function RetrieveBMGAFIBM0410() As String
        With BMGAFI
            If Preset.GetBulkTags(PresetSystem, selTree.ToUpper & "T4", "00", "0001") Then
                .qtxtBxRpTitle2.Text = Preset.BulkTagsValue("Title")
                .qcmbMode.SelectedValue = Preset.BulkTagsValue("Mode")
                ' The mask is matched as an item object rather than through SelectedValue.
                .qcmbBxSsnMask2.SelectedItem = Preset.BulkTagsValue("SSNMask")
                ' This date is assigned outside any Try. A value that cannot convert throws out
                ' through RetrieveBMGAFI to its caller, and the Year box is then left unset.
                .qdtpEndDate.Value = Preset.BulkTagsValue("EndDate")
                .qtxtBxYr.Text = Preset.BulkTagsValue("Year")
            End If
        End With
        Return ""
    End Function

    ''' <summary>
    ''' Restores the BM0401 tab from the "T3" record. It mirrors BM0400's fields on the suffixed
    ''' controls, without the deactivate date or the package-code list.
    ''' </summary>
    Private Function RetrieveBMGAFIBM0401() As String
        With BMGAFI
            If Preset.GetBulkTags(PresetSystem, selTree.ToUpper & "T3", "00", "0001") Then
                .qtxtBxRpTitle3.Text = Preset.BulkTagsValue("Title")
                .qcmbRunMode2.SelectedValue = Preset.BulkTagsValue("Mode")
                .qcmbBxSsnMask3.SelectedItem = Preset.BulkTagsValue("SSNMask")
                ' ElDate and PostDate are not guarded by a Try. A conversion failure on either
                ' skips every later assignment and propagates to the caller.
                .qdateElection2.Value = Preset.BulkTagsValue("ElDate")
                .qdatePlanPost2.Value = Preset.BulkTagsValue("PostDate")
                '' [Bug 13970]
                .qcmbRulesFlag2.SelectedValue = Preset.BulkTagsValue("PkgRule")
                .qcmbAmountRule2.SelectedValue = Preset.BulkTagsValue("AmtRule")
                .qcmbSection1252.SelectedValue = Preset.BulkTagsValue("Sec125")
                .qcmbPrimary2.SelectedValue = Preset.BulkTagsValue("Primary")
                .qcmbCobra2.SelectedValue = Preset.BulkTagsValue("Cobra")
            End If
        End With
        Return ""
    End Function

    ''' <summary>
    ''' Restores the BM0400 tab from the "T2" record. As in the other tab loaders, its unguarded
    ''' date assignments let a conversion failure propagate and skip the remaining fields.
    ''' </summary>
    Private Function RetrieveBMGAFIBM0400() As String
        With BMGAFI
            If Preset.GetBulkTags(PresetSystem, selTree.ToUpper & "T2", "00", "0001") Then
                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title")
                .qcmbRunMode.SelectedValue = Preset.BulkTagsValue("Mode")
                .qcmbBxSsnMask.SelectedItem = Preset.BulkTagsValue("SSNMask")
                .qdateElection.Value = Preset.BulkTagsValue("ElDate")
                .qdatePlanPost.Value = Preset.BulkTagsValue("PostDate")
                .qdateDeactivate.Value = Preset.BulkTagsValue("DctDate")
                ' Only slot 0 is filled, from PkgCode, and slots 1 to 10 reach SetValues as
                ' Nothing.
                Dim mfArray(10) As String

                mfArray(0) = Preset.BulkTagsValue("PkgCode")
                .UcMFPackageCode1.SetValues(mfArray)

                .qcmbRulesFlag.SelectedValue = Preset.BulkTagsValue("PkgRule")
                .qcmbAmountRule.SelectedValue = Preset.BulkTagsValue("AmtRule")
                .qcmbSection125.SelectedValue = Preset.BulkTagsValue("Sec125")
                .qcmbPrimary.SelectedValue = Preset.BulkTagsValue("Primary")
                .qcmbCobra.SelectedValue = Preset.BulkTagsValue("Cobra")
            End If
        End With
        Return ""
    End Function


    ''' <summary>
    ''' Keyed on selTree.ToUpper. It reads the same tags as PAYHEAMR and adds SSNMask.
    ''' </summary>
    Private Sub RetrievePAYGCCSC()
        With PAYGCCSC
            If Preset.GetBulkTags(PresetSystem, selTree.ToUpper, "00", "0001") Then
                .qtxtFiscalYear.Text = Preset.BulkTagsValue("FY")
                .qtxtFileVersion.Text = Preset.BulkTagsValue("File")
                ' The mask is restored through the combo's Text, rather than SelectedValue or
                ' SelectedItem as in the other routines.
                .qcmbBxSsnMask.Text = Preset.BulkTagsValue("SSNMask")
                ' The three dates share one Try, so a failure on an earlier date leaves the later
                ' pickers unchanged.
                Try
                    .qdateDateFrom.Value = Preset.BulkTagsValue("DateFrom")

                    .qdateDateTo.Value = Preset.BulkTagsValue("DateTo")
                    .qdateControlDate.Value = Preset.BulkTagsValue("DateCtrl")
                Catch ex As Exception
                End Try
                ' Each loop fills slots 0 to 5 from six numbered tags. Slots 6 to 10 of the
                ' eleven-slot array stay Nothing for all four benefit-class controls.
                Dim mfArray(10) As String

                For i As Integer = 0 To 5
                    mfArray(i) = Preset.BulkTagsValue("Contr" & (i + 1).ToString)
                Next
                .benclassContribution.SetValues(mfArray)

                For i As Integer = 0 To 5
                    mfArray(i) = Preset.BulkTagsValue("Cost" & (i + 1).ToString)
                Next
                .benclassCost.SetValues(mfArray)

                For i As Integer = 0 To 5
                    mfArray(i) = Preset.BulkTagsValue("Ins" & (i + 1).ToString)
                Next
                .benclassInsurance.SetValues(mfArray)

                For i As Integer = 0 To 5
                    mfArray(i) = Preset.BulkTagsValue("Share" & (i + 1).ToString)
                Next
                .benclassShare.SetValues(mfArray)
            End If
        End With
    End Sub

#End Region


End Class
