' Each method copies the current settings of one report's options form into Preset as named tag
' values, then calls Preset.SaveBulkTags with that report's code to store them. Every value goes
' in as a string: text box contents, combo box indexes or selected values, check box states,
' dates, or the value arrays of multi-field controls. Preset holds the tags between calls, so
' every AddBulkTagValue for a report must come before its SaveBulkTags. Several methods pad values
' to fixed widths so they are stored at a set length. Only SaveCVRP20 and SavePY1011 catch
' exceptions. In the other methods an error goes up to the caller before SaveBulkTags runs.
Imports Microsoft.VisualBasic.FileIO
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports TELTANORNetRestClients.Models.Payroll
Imports TELTANORSystem.GUI.Controls
Imports VB = Microsoft.VisualBasic
Imports TELTANORSystem.Shared.Converters
Imports TELTANORSystem.Shared.Validators

Partial Public Class frmReport
    Inherits System.Windows.Forms.Form
#Region "Global Variables"
#End Region

#Region "Bulk Tags"
    ''' <summary>
    ''' Saves the DED620 form. Combo boxes are stored by SelectedIndex, so a restored preset depends
    ''' on the items keeping the same order. No selection is stored as "-1".
    ''' </summary>
    Public Sub SaveDED620()
        With DED620
            Call Preset.AddBulkTagValue("Title", .qtxtBxRpTitle.Text, False)
            ' Stores only the first two characters of the selected district item's text, so an
            ' item starting "12" gives "12". This throws if nothing is selected, because
            ' Items.Item(-1) is out of range, or if the item text is shorter than two characters.
            Call Preset.AddBulkTagValue("Dist", .qcmbDistrict.Items.Item(.qcmbDistrict.SelectedIndex).ToString.Substring(0, 2), False)
            Call Preset.AddBulkTagValue("IncTerm", .qcmbInclTerminated.SelectedIndex.ToString, False)
            Call Preset.AddBulkTagValue("IncCanc", .qcmbCancelledWarr.SelectedIndex.ToString, False)

            Call Preset.AddBulkTagValue("YearFrom", .qcmbYearFrom.SelectedIndex.ToString, False)
            Call Preset.AddBulkTagValue("MoFrom", .qcmbMonthFrom.SelectedIndex.ToString, False)
            Call Preset.AddBulkTagValue("YearTo", .qcmbYearTo.SelectedIndex.ToString, False)
            Call Preset.AddBulkTagValue("MoTo", .qcmbMonthTo.SelectedIndex.ToString, False)

            ' The amount ranges are stored as raw text, with no padding or number check.
            Call Preset.AddBulkTagValue("EAmtFrom", .qtxtEmployeeAmtFrom.Text, False)
            Call Preset.AddBulkTagValue("EAmtTo", .qtxtEmployeeAmtTo.Text, False)
            Call Preset.AddBulkTagValue("RAmtFrom", .qtxtEmployerAmtFrom.Text, False)
            Call Preset.AddBulkTagValue("RAmtTo", .qtxtEmployerAmtTo.Text, False)

            Call Preset.AddBulkTagValue("PayLoc1", .qtxtPayLocation1.Text, False)
            Call Preset.AddBulkTagValue("PayCode1", .qtxtPayCode1.Text, False)
            Call Preset.AddBulkTagValue("PayCode2", .qtxtPayCode2.Text, False)
            Call Preset.AddBulkTagValue("PayCode3", .qtxtPayCode3.Text, False)
            Call Preset.AddBulkTagValue("PayCode4", .qtxtPayCode4.Text, False)
            Call Preset.AddBulkTagValue("PayCode5", .qtxtPayCode5.Text, False)

            Call Preset.AddBulkTagValue("BU1", .qtxtBU1.Text, False)
            Call Preset.AddBulkTagValue("BU2", .qtxtBU2.Text, False)
            Call Preset.AddBulkTagValue("BU3", .qtxtBU3.Text, False)
            Call Preset.AddBulkTagValue("BU4", .qtxtBU4.Text, False)
            Call Preset.AddBulkTagValue("BU5", .qtxtBU5.Text, False)

            Call Preset.AddBulkTagValue("PaySch1", .qtxtPaySched1.Text, False)
            Call Preset.AddBulkTagValue("PaySch2", .qtxtPaySched2.Text, False)
            Call Preset.AddBulkTagValue("PaySch3", .qtxtPaySched3.Text, False)
            Call Preset.AddBulkTagValue("PaySch4", .qtxtPaySched4.Text, False)
            Call Preset.AddBulkTagValue("PaySch5", .qtxtPaySched5.Text, False)

            Call Preset.AddBulkTagValue("Subj1", .qcmbSubj1.SelectedIndex.ToString, False)
            Call Preset.AddBulkTagValue("Subj2", .qcmbSubj2.SelectedIndex.ToString, False)
            Call Preset.AddBulkTagValue("Subj3", .qcmbSubj3.SelectedIndex.ToString, False)
            Call Preset.AddBulkTagValue("Subj4", .qcmbSubj4.SelectedIndex.ToString, False)

            ' The twenty deduction boxes map one-to-one to tags Deduct1 to Deduct20, and the range
            ' boxes map to DeductFr and DeductTo.
            Call Preset.AddBulkTagValue("Deduct1", .qtxtDeduction1.Text, False)
            Call Preset.AddBulkTagValue("Deduct2", .qtxtDeduction2.Text, False)
            Call Preset.AddBulkTagValue("Deduct3", .qtxtDeduction3.Text, False)
            Call Preset.AddBulkTagValue("Deduct4", .qtxtDeduction4.Text, False)
            Call Preset.AddBulkTagValue("Deduct5", .qtxtDeduction5.Text, False)
            Call Preset.AddBulkTagValue("Deduct6", .qtxtDeduction6.Text, False)
            Call Preset.AddBulkTagValue("Deduct7", .qtxtDeduction7.Text, False)
            Call Preset.AddBulkTagValue("Deduct8", .qtxtDeduction8.Text, False)
            Call Preset.AddBulkTagValue("Deduct9", .qtxtDeduction9.Text, False)
            Call Preset.AddBulkTagValue("Deduct10", .qtxtDeduction10.Text, False)
            Call Preset.AddBulkTagValue("Deduct11", .qtxtDeduction11.Text, False)
            Call Preset.AddBulkTagValue("Deduct12", .qtxtDeduction12.Text, False)
            Call Preset.AddBulkTagValue("Deduct13", .qtxtDeduction13.Text, False)
            Call Preset.AddBulkTagValue("Deduct14", .qtxtDeduction14.Text, False)
            Call Preset.AddBulkTagValue("Deduct15", .qtxtDeduction15.Text, False)
            Call Preset.AddBulkTagValue("Deduct16", .qtxtDeduction16.Text, False)
            Call Preset.AddBulkTagValue("Deduct17", .qtxtDeduction17.Text, False)
            Call Preset.AddBulkTagValue("Deduct18", .qtxtDeduction18.Text, False)
            Call Preset.AddBulkTagValue("Deduct19", .qtxtDeduction19.Text, False)
            Call Preset.AddBulkTagValue("Deduct20", .qtxtDeduction20.Text, False)
            Call Preset.AddBulkTagValue("DeductFr", .qtxtDeductionsFrom.Text, False)
            Call Preset.AddBulkTagValue("DeductTo", .qtxtDeductionsTo.Text, False)

            ' The last two arguments are the same fixed "00" and "0001" in every method here. Only
            ' the report code changes.
            Call Preset.SaveBulkTags(PresetSystem, "DED620", "00", "0001")
        End With
    End Sub
    ''' <summary>
    ''' Saves the DED622 form. It has the same header tags as DED620, but uses date pickers and
    ''' multi-field controls in place of single text boxes.
    ''' </summary>
    Public Sub SaveDED622()
        With DED622

            Call Preset.AddBulkTagValue("Title", .qtxtBxRpTitle.Text, False)
            Call Preset.AddBulkTagValue("Dist", .qcmbDistrict.Items.Item(.qcmbDistrict.SelectedIndex).ToString.Substring(0, 2), False)
            Call Preset.AddBulkTagValue("IncTerm", .qcmbInclTerminated.SelectedIndex.ToString, False)
            Call Preset.AddBulkTagValue("IncCanc", .qcmbCancelledWarr.SelectedIndex.ToString, False)

            ' Dates are stored with a plain ToString and no padding, unlike the padded
            ' ten-character dates in SaveCVRP20 and SavePPTERM.
            Call Preset.AddBulkTagValue("DT1From", .dtpCompDate1From.DateOnScreen.ToString, False)
            Call Preset.AddBulkTagValue("DT1To", .dtpCompDate1To.DateOnScreen.ToString, False)
            Call Preset.AddBulkTagValue("DT2From", .dtpCompDate2From.DateOnScreen.ToString, False)
            Call Preset.AddBulkTagValue("DT2To", .dtpCompDate2To.DateOnScreen.ToString, False)

            Call Preset.AddBulkTagValue("EAmtFrom", .qtxtEmployeeAmtFrom.Text, False)
            Call Preset.AddBulkTagValue("EAmtTo", .qtxtEmployeeAmtTo.Text, False)
            Call Preset.AddBulkTagValue("RAmtFrom", .qtxtEmployerAmtFrom.Text, False)
            Call Preset.AddBulkTagValue("RAmtTo", .qtxtEmployerAmtTo.Text, False)

            Dim sTemp() As String
            Dim iIndex As Integer

            ReDim sTemp(20)

            ' Only element 0 of the work-location values is saved, under PayLoc1.
            sTemp = .UcMFWorkLocation1.GetValues(True)
            Call Preset.AddBulkTagValue("PayLoc1", sTemp(0), False)

            sTemp = .UcMFPayCode1.GetValues(True)
            ' Tag numbers come from the zero-based loop index, so a control with Count 5 writes
            ' PayCode0 to PayCode4. SaveDED620 writes PayCode1 to PayCode5. The array returned by
            ' GetValues must have at least Count elements.
            For iIndex = 0 To .UcMFPayCode1.Count - 1
                Call Preset.AddBulkTagValue("PayCode" & iIndex.ToString, sTemp(iIndex), False)
            Next

            ' The bargaining unit, pay schedule and deduction loops follow the same zero-based
            ' pattern, giving BU0, PaySch0, Deduct0 and up.
            sTemp = .UcMFBargainingUnit1.GetValues(True)
            For iIndex = 0 To .UcMFBargainingUnit1.Count - 1
                Call Preset.AddBulkTagValue("BU" & iIndex.ToString, sTemp(iIndex), False)
            Next

            sTemp = .UcMFPaySchedules1.GetValues(True)
            For iIndex = 0 To .UcMFPaySchedules1.Count - 1
                Call Preset.AddBulkTagValue("PaySch" & iIndex.ToString, sTemp(iIndex), False)
            Next

            sTemp = .UcMFVolDed1.GetValues(True)
            For iIndex = 0 To .UcMFVolDed1.Count - 1
                Call Preset.AddBulkTagValue("Deduct" & iIndex.ToString, sTemp(iIndex), False)
            Next

            ' The second deduction control is saved under its own prefix, VDRng, so its values do
            ' not overwrite the Deduct tags written just above.
            sTemp = .UcMFVolDed2.GetValues(True)
            For iIndex = 0 To .UcMFVolDed2.Count - 1
                Call Preset.AddBulkTagValue("VDRng" & iIndex.ToString, sTemp(iIndex), False)
            Next

            Call Preset.AddBulkTagValue("Subj1", .qcmbSubj1.SelectedIndex.ToString, False)
            Call Preset.AddBulkTagValue("Subj2", .qcmbSubj2.SelectedIndex.ToString, False)
            Call Preset.AddBulkTagValue("Subj3", .qcmbSubj3.SelectedIndex.ToString, False)
            Call Preset.AddBulkTagValue("Subj4", .qcmbSubj4.SelectedIndex.ToString, False)

            Call Preset.SaveBulkTags(PresetSystem, "DED622", "00", "0001")
        End With
    End Sub
    ''' <summary>
    ''' Saves the DED700 form. SelectedValue.ToString throws a NullReferenceException when a combo
    ''' box has no selected value, and that stops the method before anything is saved.
    ''' </summary>
    Public Sub SaveDED700()
        With DED700

            Call Preset.AddBulkTagValue("PrtCert", .qcmbPrintCert.SelectedValue.ToString, False)
            Call Preset.AddBulkTagValue("PrtClass", .qcmbPrintClass.SelectedValue.ToString, False)
            Call Preset.AddBulkTagValue("PrtMgt", .qcmbPrintMgt.SelectedValue.ToString, False)
            Call Preset.AddBulkTagValue("PrtRet", .qcmbPrintRetiree.SelectedValue.ToString, False)
            Call Preset.AddBulkTagValue("PrtCOBRA", .qcmbPrintCOBRA.SelectedValue.ToString, False)
            Call Preset.AddBulkTagValue("BlankNum", .qtxtNumBlank.Text, False)
            Call Preset.AddBulkTagValue("Sort", .qcmbSortOption.SelectedValue.ToString, False)
            Call Preset.AddBulkTagValue("SSN", .qcmbSSNEXTREF.SelectedValue.ToString, False)

            ' The declared size does not matter, because GetValues replaces the array. The loops
            ' below read fixed indexes 0 to 9, so each control must return at least ten elements,
            ' or an IndexOutOfRangeException is raised.
            Dim sTemp(10) As String
            Dim iIndex As Integer
            sTemp = .ucCert.GetValues(True)
            For iIndex = 0 To 9
                ' Tag names are one-based, so index 0 is saved as Cert1 and index 9 as Cert10. An
                ' element that is Nothing makes ToString throw.
                Call Preset.AddBulkTagValue("Cert" & CStr(iIndex + 1), sTemp(iIndex).ToString, False)
            Next
            sTemp = .ucClassified.GetValues(True)
            For iIndex = 0 To 9
                Call Preset.AddBulkTagValue("Class" & CStr(iIndex + 1), sTemp(iIndex).ToString, False)
            Next
            sTemp = .ucManagement.GetValues(True)
            For iIndex = 0 To 9
                Call Preset.AddBulkTagValue("MGT" & CStr(iIndex + 1), sTemp(iIndex).ToString, False)
            Next
            sTemp = .ucRetiree.GetValues(True)
            For iIndex = 0 To 9
                Call Preset.AddBulkTagValue("Ret" & CStr(iIndex + 1), sTemp(iIndex).ToString, False)
            Next
            sTemp = .ucCobra.GetValues(True)
            For iIndex = 0 To 9
                Call Preset.AddBulkTagValue("COBRA" & CStr(iIndex + 1), sTemp(iIndex).ToString, False)
            Next

            ' Boolean.ToString stores the check box states as "True" or "False".
            Call Preset.AddBulkTagValue("PrimeChk", .qchkSkipPrime.Checked.ToString, False)
            Call Preset.AddBulkTagValue("NoVDChk", .qchkSkipZeroVD.Checked.ToString, False)
            Call Preset.AddBulkTagValue("ZeroVChk", .qchkSkipZeroVD.Checked.ToString, False)
            Call Preset.AddBulkTagValue("FileName", .qtxtFileName.Text, False)

            Call Preset.SaveBulkTags(PresetSystem, "DED700", "00", "0001")
        End With
    End Sub
    ''' <summary>
    ''' Saves the CEAMAS form. PadRight(1) turns an empty selected value into a single space and
    ''' leaves longer values alone, because PadRight never truncates. For example, "" becomes " "
    ''' and "AB" stays "AB".
    ''' </summary>
    Public Sub SaveCEAMAS()
        With CEAMAS
            Call Preset.AddBulkTagValue("TOA", .cboTimeOrAdmin.SelectedValue.ToString.PadRight(1, Strings.ChrW(32)), False)
            Call Preset.AddBulkTagValue("Update", .cboUpdate.SelectedValue.ToString.PadRight(1, Strings.ChrW(32)), False)
            Call Preset.AddBulkTagValue("FromPos", .txtFromPosition.Text, False)
            Call Preset.AddBulkTagValue("ToPos", .txtToPosition.Text, False)
            Call Preset.SaveBulkTags(PresetSystem, "CEAMAS", "00", "0001")
        End With
    End Sub
    Public Sub SaveCVRP20()
        ' Any exception ends the method and is shown to the user in a message. Tags not yet added
        ' are skipped and SaveBulkTags is not reached.
        Try
            With CVRP20
                ' The title is padded with spaces to at least 30 characters. A longer title is
                ' kept whole, not cut.
                Call Preset.AddBulkTagValue("ReportTitle", .txtReportTitle.Text.ToString.PadRight(30, Strings.ChrW(32)), False)
                ' The district is left-padded with zeros to three characters, so "5" becomes "005"
                ' and "12" becomes "012".
                Call Preset.AddBulkTagValue("District", .cboDistrict.SelectedValue.ToString.PadLeft(3, Strings.ChrW(48)), False)
                Call Preset.AddBulkTagValue("AbsenceReason", .txtAbsenceReason.Text.ToString.PadRight(2, Strings.ChrW(32)), False)
                ' The date values are converted with ToString and then padded to at least ten
                ' characters.
                Call Preset.AddBulkTagValue("DateFrom", .dtpDateFrom.ValueOnScreen.ToString.PadRight(10, Strings.ChrW(32)), False)
                Call Preset.AddBulkTagValue("DateTo", .dtpDateTo.ValueOnScreen.ToString.PadRight(10, Strings.ChrW(32)), False)
                Call Preset.SaveBulkTags(PresetSystem, "CVRP20", "00", "0001")
            End With
        Catch ex As Exception
            ' The warning shows only the exception message, captioned with the form's title.
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    ''' <summary>
    ''' Saves the PAYCCD form. The effective date text is padded to six characters, and each combo
    ''' value is padded to one, so an empty value is stored as a space.
    ''' </summary>
    Public Sub SavePAYCCD()
        With PAYCCD
            Call Preset.AddBulkTagValue("EffDate", .txtEffDate.Text.ToString.PadRight(6, Strings.ChrW(32)), False)
            Call Preset.AddBulkTagValue("Mode", .cboMode.SelectedValue.ToString.PadRight(1, Strings.ChrW(32)), False)
            Call Preset.AddBulkTagValue("Sort", .cboSort.SelectedValue.ToString.PadRight(1, Strings.ChrW(32)), False)
            Call Preset.AddBulkTagValue("Mask", .cboMasking.SelectedValue.ToString.PadRight(1, Strings.ChrW(32)), False)
            Call Preset.SaveBulkTags(PresetSystem, "PAYCCD", "00", "0001")
        End With
    End Sub
    ''' <summary>
    ''' Saves the PECLML form, padding the fiscal year to two characters, the control group to six
    ''' and the pay code to two.
    ''' </summary>
    Public Sub SavePECLML()
        With PECLML
            Call Preset.AddBulkTagValue("FY", .txtFY.Text.ToString.PadRight(2, Strings.ChrW(32)), False)
            Call Preset.AddBulkTagValue("CG", .qtxtControlGroup.Text.ToString.PadRight(6, Strings.ChrW(32)), False)
            Call Preset.AddBulkTagValue("PC", .cboPayCode.SelectedValue.ToString.PadRight(2, Strings.ChrW(32)), False)
            Call Preset.SaveBulkTags(PresetSystem, "PECLML", "00", "0001")
        End With
    End Sub
    ''' <summary>
    ''' Saves the PY1011 form. The pay code tags PC1 to PC5 are found by searching the form's
    ''' controls by name, not by direct reference.
    ''' </summary>
    Public Sub SavePY1011()
        With PY1011
            ' Any exception in this block is swallowed without a message. SaveBulkTags is then
            ' skipped, and the user is not told the preset was not saved.
            Try
                Call Preset.AddBulkTagValue("FY", .qtxtYear.Text.ToString.PadRight(2, Strings.ChrW(32)), False)
                ' The pay period is stored by index, so it depends on the order of the combo box
                ' items.
                Call Preset.AddBulkTagValue("PP", .cmbPayPeriod.SelectedIndex.ToString, False)
                Dim i As Integer
                ' Controls holds only direct children of PY1011, so a pay code textbox inside a
                ' panel or group box is never found. The type test is an exact match, so a
                ' subclass of TELTANORTextBox is skipped too. If no control named qtxtPayCode1 to
                ' qtxtPayCode5 exists, no tag is written for that number.
                For i = 1 To 5 'Number of controls to add
                    'We need to now go through the unkown array of formcontrols and pull out the ones we need.
                    For Each Obj As Control In PY1011.Controls
                        'We only want textboxes
                        If Obj.GetType Is GetType(TELTANORTextBox) Then
                            ' The cast cannot fail, because the exact type was just checked.
                            Dim t As TELTANORTextBox
                            t = CType(Obj, TELTANORTextBox)
                            Try
                                'We need to check the object name with the numbers we're on. This limits our requirements by far.
                                If t.Name = "qtxtPayCode" & i Then
                                    ' The text is trimmed before padding, so " 7 " is stored as "7
                                    ' " and an empty box as two spaces. The tag number matches the
                                    ' control number.
                                    Call Preset.AddBulkTagValue("PC" & i.ToString, CType(t, TextBox).Text.Trim.ToString.PadRight(2, Strings.ChrW(32)), False)
                                End If
                            Catch ex As Exception

                            End Try
                        End If
                    Next
                Next
                ' IIf returns an Object, which here is "Y" when the box is checked and "N" when it
                ' is not.
                Call Preset.AddBulkTagValue("PL", VB.IIf(.chkModifyCreatePaylines.Checked, "Y", "N"), False)
                Call Preset.AddBulkTagValue("SM", .cmbSSNMask.SelectedIndex.ToString, False)
                Call Preset.SaveBulkTags(PresetSystem, "PY1011", "00", "0001")
            Catch ex As Exception
            End Try
        End With
    End Sub
    ''' <summary>
    ''' Saves the PPS810 form. Its salary schedule and job category tags are found by name, the same
    ''' way as the pay codes in SavePY1011.
    ''' </summary>
    Public Sub SavePPS810()
        With PPS810
            Call Preset.AddBulkTagValue("ReportTitle", .txtReportTitle.Text.ToString.PadRight(30, Strings.ChrW(32)), False)
            Call Preset.AddBulkTagValue("SSNMask", .cboSSNMask.SelectedValue.ToString.PadRight(1, Strings.ChrW(32)), False)
            Call Preset.AddBulkTagValue("FiscalYear", .txtFiscalYear.Text.ToString.PadRight(4, Strings.ChrW(32)), False)
            Call Preset.AddBulkTagValue("ReportType", .cboReportType.SelectedValue.ToString.PadRight(1, Strings.ChrW(32)), False)
            Call Preset.AddBulkTagValue("VerifiyOption", .cboVerifiyOption.SelectedValue.ToString.PadRight(1, Strings.ChrW(32)), False)

            ' d runs from 1 to 10. For each value it scans every direct child of PPS810 for the
            ' matching text box, so each pass makes ten full scans.
            Dim d As Integer = 1
            Dim c As Control
            Do While d <= 10 ' Number of controls to add
                For Each c In PPS810.Controls
                    If c.GetType Is GetType(TELTANORTextBox) Then
                        Dim t As TELTANORTextBox
                        t = CType(c, TELTANORTextBox)
                        Try
                            ' The whole name must be equal, so "qtxtSalSched" & 1 does not match
                            ' qtxtSalSched10. A number with no matching control writes no tag.
                            If t.Name = "qtxtSalSched" & d Then
                                ' The text is trimmed and then padded to two characters, giving
                                ' tags SalSch1 to SalSch10.
                                Call Preset.AddBulkTagValue("SalSch" & d.ToString, CType(t, TextBox).Text.Trim.ToString.PadRight(2, Strings.ChrW(32)), False)
                            End If
                        Catch ex As Exception
                        End Try
                    End If
                Next
                d = d + 1
            Loop
            ' d must be reset here, or the job category loop would start at 11 and never run.
            d = 1
            Do While d <= 10 ' Number of controls to add
                For Each c In PPS810.Controls
                    If c.GetType Is GetType(TELTANORTextBox) Then
                        Dim t As TELTANORTextBox
                        t = CType(c, TELTANORTextBox)
                        Try
                            If t.Name = "qtxtJobCat" & d Then
                                ' Job categories are trimmed and padded like the salary schedules,
                                ' giving tags JobCat1 to JobCat10.
                                Call Preset.AddBulkTagValue("JobCat" & d.ToString, CType(t, TextBox).Text.Trim.ToString.PadRight(2, Strings.ChrW(32)), False)
                            End If
                        Catch ex As Exception
                        End Try
                    End If
                Next
                d = d + 1
            Loop

            ' The tags are saved only after both passes finish.
            Call Preset.SaveBulkTags(PresetSystem, "PPS810", "00", "0001")
        End With
    End Sub
    ''' <summary>
    ''' Saves the PPTERM form. The dates are padded to ten characters, the termination code to two
    ''' and the update flag to one.
    ''' </summary>
    Public Sub SavePPTERM()
        With PPTERM
            Call Preset.AddBulkTagValue("ReportTitle", .TxtReportTitle.Text.ToString.PadRight(30, Strings.ChrW(32)), False)
            Call Preset.AddBulkTagValue("Activity", .DtpActivityDate.ValueOnScreen.ToString.PadRight(10, Strings.ChrW(32)), False)
            Call Preset.AddBulkTagValue("TermDate", .DtpTermDate.ValueOnScreen.ToString.PadRight(10, Strings.ChrW(32)), False)
            Call Preset.AddBulkTagValue("TermCode", .CboTermCode.SelectedValue.ToString.PadRight(2, Strings.ChrW(32)), False)
            Call Preset.AddBulkTagValue("Update", .CboUpdate.SelectedValue.ToString.PadRight(1, Strings.ChrW(32)), False)
            ' The employee type values are saved as the one string GetValuesAsString returns, with
            ' no padding.
            Call Preset.AddBulkTagValue("emptype", .UcMFEmpType1.GetValuesAsString, False)
            Call Preset.SaveBulkTags(PresetSystem, "PPTERM", "00", "0001")
        End With
    End Sub

#End Region
End Class
