' Loads saved bulk-processing presets into the input controls of several report forms held by
' frmReport. Each Retrieve routine calls Preset.GetBulkTags with PresetSystem, its own report
' code, "00" and "0001". Only when that call returns True does it read named tags through
' Preset.BulkTagsValue. It writes them into that form's text boxes, combo boxes, date pickers,
' check boxes and multi-value search controls, and otherwise the form is left as it is. Error
' handling differs between routines: some wrap everything in one Try, some guard only groups of
' controls, and PY1011 uses On Error Resume Next. A bad stored value can therefore skip one
' control, the rest of a group, or the rest of the routine.
Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

#Region "Bulk Processing"
#Region "Retrieve Values From CNTL File Into ucHP (user controls)"
    ''' <summary>
    ''' Fills the DED620 form from its preset. The text box assignments sit outside any Try, so an
    ''' exception from one of them leaves this method and reaches the caller, and later controls are
    ''' not set.
    ''' </summary>
    Private Sub RetrieveDED620()
        With DED620
            If Preset.GetBulkTags(PresetSystem, "DED620", "00", "0001") = True Then
                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title", "")
                'Retrieve Combo Values From CNTL File Into The Controls 
                SetDistrictCombo(.qcmbDistrict, "Dist")

                'Retrieve Combo Values From CNTL File Into The Controls 
                Try
                    ' SelectedIndex takes the stored text through implicit conversion, so "2"
                    ' selects the third entry. A non-numeric or out-of-range value throws, and
                    ' because all six combos share one Try, the first failure leaves that combo
                    ' and every combo after it in this block unchanged.
                    .qcmbInclTerminated.SelectedIndex = Preset.BulkTagsValue("IncTerm", "")
                    .qcmbCancelledWarr.SelectedIndex = Preset.BulkTagsValue("IncCanc", "")
                    .qcmbYearFrom.SelectedIndex = Preset.BulkTagsValue("YearFrom", "")
                    .qcmbMonthFrom.SelectedIndex = Preset.BulkTagsValue("MoFrom", "")
                    .qcmbYearTo.SelectedIndex = Preset.BulkTagsValue("YearTo", "")
                    .qcmbMonthTo.SelectedIndex = Preset.BulkTagsValue("MoTo", "")
                Catch ex As Exception
                End Try
                'Retrieve TextBoxes Values From CNTL File Into The Controls
                .qtxtEmployeeAmtFrom.Text = Preset.BulkTagsValue("EAmtFrom", "")
                .qtxtEmployeeAmtTo.Text = Preset.BulkTagsValue("EAmtTo", "")
                .qtxtEmployerAmtFrom.Text = Preset.BulkTagsValue("RAmtFrom", "")
                .qtxtEmployerAmtTo.Text = Preset.BulkTagsValue("RAmtTo", "")
                ' Each numbered tag maps onto the text box with the same number, for example
                ' PayCode3 into qtxtPayCode3 and BU5 into qtxtBU5.
                .qtxtPayLocation1.Text = Preset.BulkTagsValue("PayLoc1", "")
                .qtxtPayCode1.Text = Preset.BulkTagsValue("PayCode1", "")
                .qtxtPayCode2.Text = Preset.BulkTagsValue("PayCode2", "")
                .qtxtPayCode3.Text = Preset.BulkTagsValue("PayCode3", "")
                .qtxtPayCode4.Text = Preset.BulkTagsValue("PayCode4", "")
                .qtxtPayCode5.Text = Preset.BulkTagsValue("PayCode5", "")
                .qtxtBU1.Text = Preset.BulkTagsValue("BU1", "")
                .qtxtBU2.Text = Preset.BulkTagsValue("BU2", "")
                .qtxtBU3.Text = Preset.BulkTagsValue("BU3", "")
                .qtxtBU4.Text = Preset.BulkTagsValue("BU4", "")
                .qtxtBU5.Text = Preset.BulkTagsValue("BU5", "")
                .qtxtPaySched1.Text = Preset.BulkTagsValue("PaySch1", "")
                .qtxtPaySched2.Text = Preset.BulkTagsValue("PaySch2", "")
                .qtxtPaySched3.Text = Preset.BulkTagsValue("PaySch3", "")
                .qtxtPaySched4.Text = Preset.BulkTagsValue("PaySch4", "")
                .qtxtPaySched5.Text = Preset.BulkTagsValue("PaySch5", "")

                'Retrieve Combo Values From CNTL File Into The Controls 
                Try
                    ' The four subject combos share one Try, so a bad Subj2 value leaves Subj2,
                    ' Subj3 and Subj4 as they were.
                    .qcmbSubj1.SelectedIndex = Preset.BulkTagsValue("Subj1", "")
                    .qcmbSubj2.SelectedIndex = Preset.BulkTagsValue("Subj2", "")
                    .qcmbSubj3.SelectedIndex = Preset.BulkTagsValue("Subj3", "")
                    .qcmbSubj4.SelectedIndex = Preset.BulkTagsValue("Subj4", "")
                Catch ex As Exception
                End Try
                'Retrieve TextBoxes Values From CNTL File Into The Controls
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
                .qtxtDeductionsFrom.Text = Preset.BulkTagsValue("DeductFr", "")
                .qtxtDeductionsTo.Text = Preset.BulkTagsValue("DeductTo", "")
            End If
        End With
    End Sub
    ''' <summary>
    ''' Fills the DED622 form. It feeds multi-value search controls through SetValues instead of
    ''' numbered text boxes, and it gives each date picker its own Try.
    ''' </summary>
    Private Sub RetrieveDED622()
        With DED622
            If Preset.GetBulkTags(PresetSystem, "DED622", "00", "0001") = True Then

                .qtxtBxRpTitle.Text = Preset.BulkTagsValue("Title", "")
                'Retrieve Combo Values From CNTL File Into The Controls
                SetDistrictCombo(.qcmbDistrict, "Dist")
                'Retrieve Combo Values From CNTL File Into The Controls 
                Try
                    .qcmbInclTerminated.SelectedIndex = Preset.BulkTagsValue("IncTerm", "")
                    .qcmbCancelledWarr.SelectedIndex = Preset.BulkTagsValue("IncCanc", "")
                Catch ex As Exception
                End Try
                'Assign values from preset file to each date part control
                Try
                    ' Each date has its own Try, so one unparseable stored date, or one outside
                    ' the picker's MinDate to MaxDate range, skips only that picker and the other
                    ' three are still set.
                    .dtpCompDate1From.Value = Preset.BulkTagsValue("DT1From", "")
                Catch ex As Exception
                End Try
                Try
                    .dtpCompDate1To.Value = Preset.BulkTagsValue("DT1To", "")
                Catch ex As Exception
                End Try
                Try
                    .dtpCompDate2From.Value = Preset.BulkTagsValue("DT2From", "")
                Catch ex As Exception
                End Try
                Try
                    .dtpCompDate2To.Value = Preset.BulkTagsValue("DT2To", "")
                Catch ex As Exception
                End Try

                'Retrieve TextBoxes Values From CNTL File Into The Controls
                .qtxtEmployeeAmtFrom.Text = Preset.BulkTagsValue("EAmtFrom", "")
                .qtxtEmployeeAmtTo.Text = Preset.BulkTagsValue("EAmtTo", "")
                .qtxtEmployerAmtFrom.Text = Preset.BulkTagsValue("RAmtFrom", "")
                .qtxtEmployerAmtTo.Text = Preset.BulkTagsValue("RAmtTo", "")

                ' VB sizes this array by its upper bound, so SearchList(20) has 21 slots, 0 to 20.
                ' The array is reused for the search controls below; the range control gets a
                ' fresh one, so no deduction codes carry over into it.
                Dim SearchList(20) As String
                'PayLocation 
                SearchList(0) = Preset.BulkTagsValue("PayLoc1", "")
                ' Only slot 0 holds a value at this point and slots 1 to 20 are still Nothing, so
                ' the work-location control receives a single entry.
                .UcMFWorkLocation1.SetValues(SearchList)

                'PayCode 
                For i As Integer = 0 To 4
                    ' Keys are built from the zero-based loop index, so this reads PayCode0
                    ' through PayCode4, and slot 0 overwrites the pay location entry passed above.
                    SearchList(i) = Preset.BulkTagsValue("PayCode" & i.ToString(), "")
                Next
                .UcMFPayCode1.SetValues(SearchList)

                'BargainingUnit 
                For i As Integer = 0 To 4
                    ' Overwrites slots 0 to 4 again, reading BU0 through BU4; the remaining slots
                    ' are still Nothing because no earlier step filled them.
                    SearchList(i) = Preset.BulkTagsValue("BU" & i.ToString(), "")
                Next
                .UcMFBargainingUnit1.SetValues(SearchList)

                'PaySchedules 
                For i As Integer = 0 To 4
                    SearchList(i) = Preset.BulkTagsValue("PaySch" & i.ToString(), "")
                Next
                .UcMFPaySchedules1.SetValues(SearchList)

                'VolDeduction 
                For i As Integer = 0 To 19
                    ' Fills slots 0 to 19 from Deduct0 through Deduct19, replacing the five pay
                    ' schedule entries; slot 20 is the only slot still Nothing.
                    SearchList(i) = Preset.BulkTagsValue("Deduct" & i.ToString(), "")
                Next
                .UcMFVolDed1.SetValues(SearchList)

                'VolDedRange 
                ReDim SearchList(20)
                ' ReDim without Preserve resets all 21 slots to Nothing, so the range control gets
                ' VDRng0 and VDRng1 in slots 0 and 1 and nothing else.
                For i As Integer = 0 To 1
                    SearchList(i) = Preset.BulkTagsValue("VDRng" & i.ToString(), "")
                Next
                .UcMFVolDed2.SetValues(SearchList)

                'Retrieve Combo Values From CNTL File Into The Controls 
                Try
                    ' The subject combos share one Try here too, so the first failing index stops
                    ' the remaining ones in this block.
                    .qcmbSubj1.SelectedIndex = Preset.BulkTagsValue("Subj1", "")
                    .qcmbSubj2.SelectedIndex = Preset.BulkTagsValue("Subj2", "")
                    .qcmbSubj3.SelectedIndex = Preset.BulkTagsValue("Subj3", "")
                    .qcmbSubj4.SelectedIndex = Preset.BulkTagsValue("Subj4", "")
                Catch ex As Exception
                End Try
            End If
        End With
    End Sub
    ''' <summary>
    ''' Fills the DED700 form. Nothing here is inside a Try, so any failed conversion propagates to
    ''' the caller and leaves every control after it unset.
    ''' </summary>
    Private Sub RetrieveDED700()
        With DED700
            If Preset.GetBulkTags(PresetSystem, "DED700", "00", "0001") = True Then
                ' SelectedValue matches the stored text against the values bound to each combo, so
                ' the preset must hold a bound value, not the displayed text or an index.
                .qcmbPrintCert.SelectedValue = Preset.BulkTagsValue("PrtCert", "")
                .qcmbPrintClass.SelectedValue = Preset.BulkTagsValue("PrtClass", "")
                .qcmbPrintMgt.SelectedValue = Preset.BulkTagsValue("PrtMgt", "")
                .qcmbPrintRetiree.SelectedValue = Preset.BulkTagsValue("PrtRet", "")
                .qcmbPrintCOBRA.SelectedValue = Preset.BulkTagsValue("PrtCOBRA", "")
                .qtxtNumBlank.Text = Preset.BulkTagsValue("BlankNum", "")
                .qcmbSortOption.SelectedValue = Preset.BulkTagsValue("Sort", "")
                .qcmbSSNEXTREF.SelectedValue = Preset.BulkTagsValue("SSN", "")

                ' The array has eleven slots, 0 to 10. Each loop fills slots 0 to 9 with tags
                ' numbered one higher, for example i = 0 reads Cert1, so slot 10 always stays
                ' Nothing. Every loop rewrites all ten filled slots, so no entries carry over from
                ' one search control to the next.
                Dim SearchList(10) As String

                'Certification 
                For i As Integer = 0 To 9
                    SearchList(i) = Preset.BulkTagsValue("Cert" & (i + 1).ToString(), "")
                Next
                .ucCert.SetValues(SearchList)

                'Class 
                For i As Integer = 0 To 9
                    SearchList(i) = Preset.BulkTagsValue("Class" & (i + 1).ToString(), "")
                Next
                .ucClassified.SetValues(SearchList)

                'MGT 
                For i As Integer = 0 To 9
                    SearchList(i) = Preset.BulkTagsValue("MGT" & (i + 1).ToString(), "")
                Next
                .ucManagement.SetValues(SearchList)

                'Ret 
                For i As Integer = 0 To 9
                    SearchList(i) = Preset.BulkTagsValue("Ret" & (i + 1).ToString(), "")
                Next
                .ucRetiree.SetValues(SearchList)

                'COBRA 
                For i As Integer = 0 To 9
                    SearchList(i) = Preset.BulkTagsValue("COBRA" & (i + 1).ToString(), "")
                Next
                .ucCobra.SetValues(SearchList)

                ' Checked takes the stored text through VB's implicit String-to-Boolean
                ' conversion, so "True", "False" or a numeric string converts, and any other text
                ' throws out of this method.
                .qchkSkipPrime.Checked = Preset.BulkTagsValue("PrimeChk", "")
                .qchkSkipZeroVD.Checked = Preset.BulkTagsValue("NoVDChk", "")
                .qchkSkipZeroVD.Checked = Preset.BulkTagsValue("ZeroVChk", "")
                .qchkSkipZeroVD.Checked = Preset.BulkTagsValue("NoVDChk", "")
                .qtxtFileName.Text = Preset.BulkTagsValue("FileName", "")
            End If
        End With
    End Sub
    ''' <summary>
    ''' Fills the CEAMAS form inside a single Try, so the first assignment that throws ends the
    ''' load. For example, a failing TOA value leaves Update and both position boxes untouched.
    ''' </summary>
    Private Sub RetrieveCEAMAS()
        Try
            With CEAMAS
                If Preset.GetBulkTags(PresetSystem, "CEAMAS", "00", "0001") = True Then
                    .cboTimeOrAdmin.SelectedValue = Preset.BulkTagsValue("TOA", "")
                    .cboUpdate.SelectedValue = Preset.BulkTagsValue("Update", "")
                    .txtFromPosition.Text = Preset.BulkTagsValue("FromPos", "")
                    .txtToPosition.Text = Preset.BulkTagsValue("ToPos", "")
                End If
            End With
        Catch ex As Exception
            '--- If error occurred just don't set value ---
            '--- System should default to first selection in ComboBox ---
        End Try
    End Sub
    ''' <summary>
    ''' The Boolean result of GetBulkTags is used directly as the condition. The whole load shares
    ''' one Try, so a failure on the district combo skips the absence reason and both dates.
    ''' </summary>
    Private Sub RetrieveCVRP20()
        Try
            With CVRP20
                If Preset.GetBulkTags(PresetSystem, "CVRP20", "00", "0001") Then
                    'Retrieve text box values from preset file
                    .txtReportTitle.Text = Preset.BulkTagsValue("ReportTitle", "")
                    .cboDistrict.SelectedValue = Preset.BulkTagsValue("District", "")
                    .txtAbsenceReason.Text = Preset.BulkTagsValue("AbsenceReason", "")
                    'Assign values from preset file to date part controls 
                    If IsDate(Preset.BulkTagsValue("DateFrom", "")) Then .dtpDateFrom.Value = Preset.BulkTagsValue("DateFrom", "")
                    ' IsDate guards each picker, so a blank or non-date stored value leaves that
                    ' date unchanged instead of throwing. This keeps a bad DateFrom from aborting
                    ' the shared Try before DateTo is read.
                    If IsDate(Preset.BulkTagsValue("DateTo", "")) Then .dtpDateTo.Value = Preset.BulkTagsValue("DateTo", "")

                End If
            End With
        Catch ex As Exception
            '--- If error occurred just don't set value ---
            '--- System should default to first selection in ComboBox ---
        End Try
    End Sub
    ''' <summary>
    ''' Fills the PAYCCD form. The effective date goes into a plain text box as raw stored text with
    ''' no date check, and the three combos are matched by bound value.
    ''' </summary>
    Private Sub RetrievePAYCCD()
        Try
            With PAYCCD
                If Preset.GetBulkTags(PresetSystem, "PAYCCD", "00", "0001") = True Then
                    'Assign property and values
                    .txtEffDate.Text = Preset.BulkTagsValue("EffDate", "")
                    .cboMode.SelectedValue = Preset.BulkTagsValue("Mode", "")
                    .cboSort.SelectedValue = Preset.BulkTagsValue("Sort", "")
                    .cboMasking.SelectedValue = Preset.BulkTagsValue("Mask", "")
                End If
            End With
        Catch ex As Exception
            '--- If error occurred just don't set value ---
            '--- System should default to first selection in ComboBox ---
        End Try
    End Sub
    ''' <summary>
    ''' Fills the PECLML form; one Try covers all three controls, so a failure on the control group
    ''' box skips the pay code combo.
    ''' </summary>
    Private Sub RetrievePECLML()
        Try
            With PECLML
                If Preset.GetBulkTags(PresetSystem, "PECLML", "00", "0001") = True Then
                    'Assign property and values
                    .txtFY.Text = Preset.BulkTagsValue("FY", "")
                    .qtxtControlGroup.Text = Preset.BulkTagsValue("CG", "")
                    .cboPayCode.SelectedValue = Preset.BulkTagsValue("PC", "")
                End If
            End With
        Catch ex As Exception
            '--- If error occurred just don't set value ---
            '--- System should default to first selection in ComboBox ---
        End Try
    End Sub
    ''' <summary>
    ''' On Error Resume Next makes any statement that throws be skipped and the next one run, so
    ''' each control here is set or left alone independently of the others.
    ''' </summary>
    Private Sub RetrievePY1011()
        On Error Resume Next
        If Preset.GetBulkTags(PresetSystem, "PY1011", "00", "0001") = True Then
            With PY1011
                'Assign textbox values from preset file
                .qtxtYear.Text = Preset.BulkTagsValue("FY", "")

                'Assign combobox values from preset file
                .cmbPayPeriod.SelectedIndex = Convert.ToInt32(Preset.BulkTagsValue("PP", "0"))

                ' Convert.ToInt32 parses the stored text into the index, so "1" selects the second
                ' entry. An unparseable value or an out-of-range index is skipped under Resume
                ' Next, and the current selection stays.
                .cmbSSNMask.SelectedIndex = Convert.ToInt32(Preset.BulkTagsValue("SM", "0"))

                'Assign textboxes values from preset file
                Dim ctl As TELTANORSystem.GUI.Controls.TELTANORTextBox = Nothing

                ' For each number 1 to 5 the loop rescans the form's direct child controls. A text
                ' box inside a panel or group box is never matched, and qtxtPayCode2 receives tag
                ' PC2.
                For n As Int32 = 1 To 5
                    For Each ctlTB As Control In .Controls
                        ' The type check is exact, so a subclass of TELTANORTextBox is not
                        ' matched.
                        If ctlTB.GetType = GetType(TELTANORSystem.GUI.Controls.TELTANORTextBox) Then
                            ' Assigning the Control to the typed variable is an implicit narrowing
                            ' cast; the exact type check above makes that cast succeed.
                            ctl = ctlTB
                            If ctl.Name = "qtxtPayCode" & n Then
                                ctl.Text = Preset.BulkTagsValue("PC" & n.ToString(), "")
                            End If
                        End If
                    Next
                Next

                ' The check box state is whatever HPYesNoToBoolean returns for the stored PL text,
                ' with "N" passed as the second argument to BulkTagsValue.
                .chkModifyCreatePaylines.Checked = HPYesNoToBoolean(Preset.BulkTagsValue("PL", "N"))
            End With
        End If
    End Sub
    ''' <summary>
    ''' Fills the PPS810 form. An outer Try covers the whole load, and an inner Try around each name
    ''' check keeps one failing text box assignment from ending the scan of the remaining controls.
    ''' </summary>
    Private Sub RetrievePPS810()
        Try
            With PPS810
                If Preset.GetBulkTags(PresetSystem, "PPS810", "00", "0001") = True Then
                    'Retrieve text box values from preset file
                    .txtReportTitle.Text = Preset.BulkTagsValue("ReportTitle", "")
                    .cboSSNMask.SelectedValue = Preset.BulkTagsValue("SSNMask", "")
                    .txtFiscalYear.Text = Preset.BulkTagsValue("FiscalYear", "")
                    .cboReportType.SelectedValue = Preset.BulkTagsValue("ReportType", "")
                    .cboVerifiyOption.SelectedValue = Preset.BulkTagsValue("VerifiyOption", "")

                    'Retrieve Textbox Values From CNTL File Into The Controls
                    For N As Integer = 1 To 10
                        ' Runs ten times over only the direct children of PPS810. The key is
                        ' "SalSch" followed by N, so qtxtSalSched7 receives SalSch7, and text
                        ' boxes whose names match no number are left alone.
                        For Each ctlTB As Control In PPS810.Controls
                            If ctlTB.GetType = GetType(TELTANORSystem.GUI.Controls.TELTANORTextBox) Then
                                Dim objCtl As TELTANORSystem.GUI.Controls.TELTANORTextBox
                                objCtl = ctlTB
                                Try
                                    If objCtl.Name = "qtxtSalSched" & N Then
                                        objCtl.Text = Preset.BulkTagsValue("SalSch" & N, "")
                                    End If
                                Catch ex As Exception
                                End Try
                            End If
                        Next
                    Next
                    ' The second pass pairs qtxtJobCat1 through qtxtJobCat10 with tags JobCat1
                    ' through JobCat10 in the same way, scanning the form's controls again ten
                    ' more times.
                    For N As Integer = 1 To 10
                        For Each ctlTB As Control In PPS810.Controls
                            If ctlTB.GetType = GetType(TELTANORSystem.GUI.Controls.TELTANORTextBox) Then
                                Dim objCtl As TELTANORSystem.GUI.Controls.TELTANORTextBox
                                objCtl = ctlTB
                                Try
                                    If objCtl.Name = "qtxtJobCat" & N Then
                                        objCtl.Text = Preset.BulkTagsValue("JobCat" & N, "")
                                    End If
                                Catch ex As Exception
                                End Try
                            End If
                        Next
                    Next
                End If
            End With
        Catch ex As Exception
        End Try
    End Sub
#End Region
#End Region
End Class
