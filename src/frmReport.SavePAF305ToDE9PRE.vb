' Each public method here takes one report panel of this form, copies the current state of its
' controls into Preset through AddBulkTagValue under short keys, and then calls
' Preset.SaveBulkTags once with PresetSystem, the report's code, "00" and "0001". In every method
' all AddBulkTagValue calls come before the single SaveBulkTags call, so any new key for a report
' belongs above that method's save line. Some keys (Title, SSN1 to SSN5, DateFrom, Dist) recur
' across reports but are saved under different report codes. Values are mostly raw control text,
' SelectedValue or SelectedIndex strings, Checked as "True" or "False", and two-character district
' codes cut from combo item text. With Option Strict Off, the late-bound calls on the panel
' controls are resolved at run time, so a misspelled member fails only when its method runs.
Option Strict Off
Option Explicit On
Partial Public Class frmReport
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stores the PAF305 panel as a fixed set of 46 keys: run type, three dates, two check flags,
    ''' then four groups of ten text boxes (SalSch, BU, JC, PaySch), each numbered 1 to 10 with no
    ''' padding. Text is stored as typed, so a blank box is saved as an empty string rather than
    ''' skipped.
    ''' </summary>
    Public Sub SavePAF305()
        With Me.PAF305

            ' RunType is the combo's SelectedIndex, not its text, so reordering the combo items
            ' changes what a saved value means; with no selection it is saved as "-1".
            Preset.AddBulkTagValue("RunType", .qcmbRunType.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("DateFrom", .qdateFrom.DateOnScreen.ToString, False)
            Preset.AddBulkTagValue("DateTo", .qdateTo.DateOnScreen.ToString, False)
            Preset.AddBulkTagValue("DateEff", .qdateEffectiveDate.DateOnScreen.ToString, False)
            ' Checked.ToString gives "True" or "False", so these two keys hold those words rather
            ' than 1 or 0.
            Preset.AddBulkTagValue("UpdtPos", .qcbUpdatePositionRecords.Checked.ToString, False)
            Preset.AddBulkTagValue("Report", .qcbReport.Checked.ToString, False)
            Preset.AddBulkTagValue("SalSch1", .qtxtSalSched1.Text, False)
            Preset.AddBulkTagValue("SalSch2", .qtxtSalSched2.Text, False)
            Preset.AddBulkTagValue("SalSch3", .qtxtSalSched3.Text, False)
            Preset.AddBulkTagValue("SalSch4", .qtxtSalSched4.Text, False)
            Preset.AddBulkTagValue("SalSch5", .qtxtSalSched5.Text, False)
            Preset.AddBulkTagValue("SalSch6", .qtxtSalSched6.Text, False)
            Preset.AddBulkTagValue("SalSch7", .qtxtSalSched7.Text, False)
            Preset.AddBulkTagValue("SalSch8", .qtxtSalSched8.Text, False)
            Preset.AddBulkTagValue("SalSch9", .qtxtSalSched9.Text, False)
            Preset.AddBulkTagValue("SalSch10", .qtxtSalSched10.Text, False)
            Preset.AddBulkTagValue("BU1", .qtxtBU1.Text, False)
            Preset.AddBulkTagValue("BU2", .qtxtBU2.Text, False)
            Preset.AddBulkTagValue("BU3", .qtxtBU3.Text, False)
            Preset.AddBulkTagValue("BU4", .qtxtBU4.Text, False)
            Preset.AddBulkTagValue("BU5", .qtxtBU5.Text, False)
            Preset.AddBulkTagValue("BU6", .qtxtBU6.Text, False)
            Preset.AddBulkTagValue("BU7", .qtxtBU7.Text, False)
            Preset.AddBulkTagValue("BU8", .qtxtBU8.Text, False)
            Preset.AddBulkTagValue("BU9", .qtxtBU9.Text, False)
            Preset.AddBulkTagValue("BU10", .qtxtBU10.Text, False)
            Preset.AddBulkTagValue("JC1", .qtxtJobCode1.Text, False)
            Preset.AddBulkTagValue("JC2", .qtxtJobCode2.Text, False)
            Preset.AddBulkTagValue("JC3", .qtxtJobCode3.Text, False)
            Preset.AddBulkTagValue("JC4", .qtxtJobCode4.Text, False)
            Preset.AddBulkTagValue("JC5", .qtxtJobCode5.Text, False)
            Preset.AddBulkTagValue("JC6", .qtxtJobCode6.Text, False)
            Preset.AddBulkTagValue("JC7", .qtxtJobCode7.Text, False)
            Preset.AddBulkTagValue("JC8", .qtxtJobCode8.Text, False)
            Preset.AddBulkTagValue("JC9", .qtxtJobCode9.Text, False)
            Preset.AddBulkTagValue("JC10", .qtxtJobCode10.Text, False)
            Preset.AddBulkTagValue("PaySch1", .qtxtPaySched1.Text, False)
            Preset.AddBulkTagValue("PaySch2", .qtxtPaySched2.Text, False)
            Preset.AddBulkTagValue("PaySch3", .qtxtPaySched3.Text, False)
            Preset.AddBulkTagValue("PaySch4", .qtxtPaySched4.Text, False)
            Preset.AddBulkTagValue("PaySch5", .qtxtPaySched5.Text, False)
            Preset.AddBulkTagValue("PaySch6", .qtxtPaySched6.Text, False)
            Preset.AddBulkTagValue("PaySch7", .qtxtPaySched7.Text, False)
            Preset.AddBulkTagValue("PaySch8", .qtxtPaySched8.Text, False)
            Preset.AddBulkTagValue("PaySch9", .qtxtPaySched9.Text, False)
            Preset.AddBulkTagValue("PaySch10", .qtxtPaySched10.Text, False)

            ' Sends everything added above as the PAF305 preset; a key added after this line would
            ' not be part of this save.
            Preset.SaveBulkTags(PresetSystem, "PAF305", "00", "0001")
        End With
    End Sub

    ''' <summary>
    ''' Stores the PYREPT panel: title, sixteen sort boxes, totals and date range, five SSN boxes,
    ''' twelve field/from/to triples from the account-fields control, ten account cells from
    ''' grdMain, then the external reference length and optional format.
    ''' </summary>
    Public Sub SavePYREPT()
        With Me.PYREPT

            Preset.AddBulkTagValue("Title", .qtxtBxRpTitle.Text, False)
            Preset.AddBulkTagValue("Sort1", .qtxtSort1.Text, False)
            Preset.AddBulkTagValue("Sort2", .qtxtSort2.Text, False)
            Preset.AddBulkTagValue("Sort3", .qtxtSort3.Text, False)
            Preset.AddBulkTagValue("Sort4", .qtxtSort4.Text, False)
            Preset.AddBulkTagValue("Sort5", .qtxtSort5.Text, False)
            Preset.AddBulkTagValue("Sort6", .qtxtSort6.Text, False)
            Preset.AddBulkTagValue("Sort7", .qtxtSort7.Text, False)
            Preset.AddBulkTagValue("Sort8", .qtxtSort8.Text, False)
            Preset.AddBulkTagValue("Sort9", .qtxtSort9.Text, False)
            Preset.AddBulkTagValue("Sort10", .qtxtSort10.Text, False)
            Preset.AddBulkTagValue("Sort11", .qtxtSort11.Text, False)
            Preset.AddBulkTagValue("Sort12", .qtxtSort12.Text, False)
            Preset.AddBulkTagValue("Sort13", .qtxtSort13.Text, False)
            Preset.AddBulkTagValue("Sort14", .qtxtSort14.Text, False)
            Preset.AddBulkTagValue("Sort15", .qtxtSort15.Text, False)
            Preset.AddBulkTagValue("Sort16", .qtxtSort16.Text, False)
            ' SelectedValue must not be Nothing here, since calling ToString on it would throw and
            ' stop the method before SaveBulkTags runs; the same holds for OptForm below.
            Preset.AddBulkTagValue("Totals", .qcmbTotals.SelectedValue.ToString, False)
            'This must be M/d/yyyy format (e.g. 10/27/2003)
            Preset.AddBulkTagValue("DateFrom", .qdateStart.DateOnScreen.ToString, False)
            Preset.AddBulkTagValue("DateTo", .qdateEnd.DateOnScreen.ToString, False)

            ' The masked-box text is stored as shown, so what is saved depends on how each mask
            ' box reports its text.
            Preset.AddBulkTagValue("SSN1", .mskSSN1.Text, False)
            Preset.AddBulkTagValue("SSN2", .mskSSN2.Text, False)
            Preset.AddBulkTagValue("SSN3", .mskSSN3.Text, False)
            Preset.AddBulkTagValue("SSN4", .mskSSN4.Text, False)
            Preset.AddBulkTagValue("SSN5", .mskSSN5.Text, False)

            Dim sFields() As String, sFroms() As String, sTos() As String

            ' Each of the three arrays must hold at least twelve entries, because the loop below
            ' reads indexes 0 to 11 and a shorter array throws IndexOutOfRangeException.
            sFields = .UcMFAccountFields1.GetFieldValues(True)
            sFroms = .UcMFAccountFields1.GetFromValues(True)
            sTos = .UcMFAccountFields1.GetToValues(True)

            ' Keys are one-based while the arrays are zero-based: for iLoop = 12 the keys are
            ' "Field12", "From12" and "To12", taken from index 11 of each array.
            For iLoop As Integer = 1 To 12
                Preset.AddBulkTagValue("Field" & iLoop.ToString, sFields(iLoop - 1), False)
                Preset.AddBulkTagValue("From" & iLoop.ToString, sFroms(iLoop - 1), False)
                Preset.AddBulkTagValue("To" & iLoop.ToString, sTos(iLoop - 1), False)
            Next

            ' These keys are "Acct0" to "Acct9": they start at zero and are not padded, unlike
            ' "Field1" above and "Main00" in SavePAY328. Rows 0 to 9 of grdMain must exist, and
            ' an empty cell in column 1 is stored as an empty string.
            For iIndex As Integer = 0 To 9
                'These are currently not hooked up
                ' to the UcMFAccountFields control so,
                ' they use loops from 0 to 9
                Preset.AddBulkTagValue("Acct" & iIndex, Convert.ToString(.grdMain.Item(1, iIndex).Value), False)
            Next

            ' The length is stored as the box's raw text, with no numeric check, so a blank or
            ' non-numeric entry is saved unchanged.
            Preset.AddBulkTagValue("ExtRef", .qtxtExtRefLength.Text, False)
            Preset.AddBulkTagValue("OptForm", .qcmbOptionalFormat.SelectedValue.ToString, False)


            ' Saves the PYREPT preset only after all the keys above have been added.
            Preset.SaveBulkTags(PresetSystem, "PYREPT", "00", "0001")
        End With
    End Sub

    ''' <summary>
    ''' Stores the PAY328 panel, the largest set here: district, report options, a 16 by 7 grid of
    ''' file entries, ten district and SSN pairs, ten grdMain cells, twenty-four benefit selections
    ''' and search settings.
    ''' </summary>
    Public Sub SavePAY328()
        With Me.PAY328
            ' Dist is the only key in this file added with True as the third argument. It keeps
            ' the first two characters of the selected item text (an item "AB xyz" gives "AB"), so
            ' a selection is needed and the item text must be at least two characters long, or
            ' Items(-1) or Substring throws.
            Preset.AddBulkTagValue("Dist", .qcmbDistrict.Items(.qcmbDistrict.SelectedIndex).ToString.Substring(0, 2), True)
            Preset.AddBulkTagValue("Title", .qtxtBxRpTitle.Text, False)
            Preset.AddBulkTagValue("Sort", .qcmbBxSort.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("IncCanc", .qcmbIncludeCancelled.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("DtlLvl", .qcmbDetailLevel.SelectedValue.ToString, False)
            ' History bounds are saved as raw text, so their format is whatever the user typed.
            Preset.AddBulkTagValue("HistFrom", .qtxtHistoryFrom.Text, False)
            Preset.AddBulkTagValue("HistTo", .qtxtHistoryTo.Text, False)
            Preset.AddBulkTagValue("IntDate", .qcmbInterpretDate.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("FileMn", .qtxtFileMnemonic.Text, False)
            ' Walks 16 rows of i by 7 columns of j, making 112 keys from "File0000" to "File1506";
            ' for i = 3, j = 5 the key is "File0305".
            For i = 0 To 15
                ' GetCellValue receives j before i while the key puts i first, so the first two
                ' digits of a key come from i and the last two from j.
                For j = 0 To 6
                    Try
                        ' Cell values are upper-cased before saving. A cell with no value makes
                        ' ToString throw, and the Catch below stores "" instead, so all 112 keys
                        ' are written whether the grid is full or not.
                        Preset.AddBulkTagValue("File" & i.ToString.PadLeft(2, "0") & j.ToString.PadLeft(2, "0"), .qgrdFiles.GetCellValue(j, i).ToString.ToUpper, False)
                    Catch ex As Exception
                        'In case there is no entry in this spot
                        Preset.AddBulkTagValue("File" & i.ToString.PadLeft(2, "0") & j.ToString.PadLeft(2, "0"), "", False)
                    End Try
                Next
            Next
            ' IncTran uses SelectedValue like the other option combos, so it needs a selection
            ' with a value.
            Preset.AddBulkTagValue("IncTran", .qcmbIncludeTransfers.SelectedValue.ToString, False)
            ' SSNMask keeps the combo's SelectedIndex rather than its value, so the item order
            ' decides the meaning; no selection is saved as "-1".
            Preset.AddBulkTagValue("SSNMask", .qcmbBxSsnMask.SelectedIndex.ToString, False)
            ' A blank or whitespace district combo is stored as two spaces, so each DistN value is
            ' two characters long whether chosen or not. A non-blank Text still needs a real
            ' selection, because Items(SelectedIndex) is read.
            If String.IsNullOrWhiteSpace(.qcmbSSNDi1.Text) Then
                Preset.AddBulkTagValue("Dist1", Space(2), False)
            Else
                ' As with Dist, only the first two characters of the selected item are kept.
                Preset.AddBulkTagValue("Dist1", .qcmbSSNDi1.Items(.qcmbSSNDi1.SelectedIndex).ToString.Substring(0, 2), False)
            End If
            If String.IsNullOrWhiteSpace(.qcmbSSNDi2.Text) Then
                Preset.AddBulkTagValue("Dist2", Space(2), False)
            Else
                Preset.AddBulkTagValue("Dist2", .qcmbSSNDi2.Items(.qcmbSSNDi2.SelectedIndex).ToString.Substring(0, 2), False)
            End If
            If String.IsNullOrWhiteSpace(.qcmbSSNDi3.Text) Then
                Preset.AddBulkTagValue("Dist3", Space(2), False)
            Else
                Preset.AddBulkTagValue("Dist3", .qcmbSSNDi3.Items(.qcmbSSNDi3.SelectedIndex).ToString.Substring(0, 2), False)
            End If
            If String.IsNullOrWhiteSpace(.qcmbSSNDi4.Text) Then
                Preset.AddBulkTagValue("Dist4", Space(2), False)
            Else
                Preset.AddBulkTagValue("Dist4", .qcmbSSNDi4.Items(.qcmbSSNDi4.SelectedIndex).ToString.Substring(0, 2), False)
            End If
            If String.IsNullOrWhiteSpace(.qcmbSSNDi5.Text) Then
                Preset.AddBulkTagValue("Dist5", Space(2), False)
            Else
                Preset.AddBulkTagValue("Dist5", .qcmbSSNDi5.Items(.qcmbSSNDi5.SelectedIndex).ToString.Substring(0, 2), False)
            End If
            ' SSN1 to SSN5 are added after Dist1 to Dist5 and SSN6 to SSN10 after Dist6 to Dist10;
            ' the key names, not this order, tie each SSN to its district.
            Preset.AddBulkTagValue("SSN1", .mskSSN1.Text, False)
            Preset.AddBulkTagValue("SSN2", .mskSSN2.Text, False)
            Preset.AddBulkTagValue("SSN3", .mskSSN3.Text, False)
            Preset.AddBulkTagValue("SSN4", .mskSSN4.Text, False)
            Preset.AddBulkTagValue("SSN5", .mskSSN5.Text, False)
            ' Same blank-to-two-spaces rule as Dist1 to Dist5.
            If String.IsNullOrWhiteSpace(.qcmbSSNDi6.Text) Then
                Preset.AddBulkTagValue("Dist6", Space(2), False)
            Else
                Preset.AddBulkTagValue("Dist6", .qcmbSSNDi6.Items(.qcmbSSNDi6.SelectedIndex).ToString.Substring(0, 2), False)
            End If
            If String.IsNullOrWhiteSpace(.qcmbSSNDi7.Text) Then
                Preset.AddBulkTagValue("Dist7", Space(2), False)
            Else
                Preset.AddBulkTagValue("Dist7", .qcmbSSNDi7.Items(.qcmbSSNDi7.SelectedIndex).ToString.Substring(0, 2), False)
            End If
            If String.IsNullOrWhiteSpace(.qcmbSSNDi8.Text) Then
                Preset.AddBulkTagValue("Dist8", Space(2), False)
            Else
                Preset.AddBulkTagValue("Dist8", .qcmbSSNDi8.Items(.qcmbSSNDi8.SelectedIndex).ToString.Substring(0, 2), False)
            End If
            If String.IsNullOrWhiteSpace(.qcmbSSNDi9.Text) Then
                Preset.AddBulkTagValue("Dist9", Space(2), False)
            Else
                Preset.AddBulkTagValue("Dist9", .qcmbSSNDi9.Items(.qcmbSSNDi9.SelectedIndex).ToString.Substring(0, 2), False)
            End If
            If String.IsNullOrWhiteSpace(.qcmbSSNDi10.Text) Then
                Preset.AddBulkTagValue("Dist10", Space(2), False)
            Else
                Preset.AddBulkTagValue("Dist10", .qcmbSSNDi10.Items(.qcmbSSNDi10.SelectedIndex).ToString.Substring(0, 2), False)
            End If
            ' Second block of five SSN boxes, stored as raw mask text like the first.
            Preset.AddBulkTagValue("SSN6", .mskSSN6.Text, False)
            Preset.AddBulkTagValue("SSN7", .mskSSN7.Text, False)
            Preset.AddBulkTagValue("SSN8", .mskSSN8.Text, False)
            Preset.AddBulkTagValue("SSN9", .mskSSN9.Text, False)
            Preset.AddBulkTagValue("SSN10", .mskSSN10.Text, False)
            ' This writes "Main00" to "Main09" from column 1 of the first ten rows. An empty cell
            ' is stored as an empty string.
            For i = 0 To 9
                Preset.AddBulkTagValue("Main" & i.ToString.PadLeft(2, "0"), Convert.ToString(.grdMain.Item(1, i).Value), False)
            Next
            ' All twenty-four benefit combos must have a non-Nothing SelectedValue; the first one
            ' without a value throws and nothing is saved for this report.
            Preset.AddBulkTagValue("Bene1", .qcmbBenefit1.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("Bene2", .qcmbBenefit2.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("Bene3", .qcmbBenefit3.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("Bene4", .qcmbBenefit4.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("Bene5", .qcmbBenefit5.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("Bene6", .qcmbBenefit6.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("Bene7", .qcmbBenefit7.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("Bene8", .qcmbBenefit8.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("Bene9", .qcmbBenefit9.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("Bene10", .qcmbBenefit10.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("Bene11", .qcmbBenefit11.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("Bene12", .qcmbBenefit12.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("Bene13", .qcmbBenefit13.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("Bene14", .qcmbBenefit14.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("Bene15", .qcmbBenefit15.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("Bene16", .qcmbBenefit16.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("Bene17", .qcmbBenefit17.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("Bene18", .qcmbBenefit18.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("Bene19", .qcmbBenefit19.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("Bene20", .qcmbBenefit20.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("Bene21", .qcmbBenefit21.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("Bene22", .qcmbBenefit22.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("Bene23", .qcmbBenefit23.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("Bene24", .qcmbBenefit24.SelectedValue.ToString, False)
            ' Same SelectedValue rule as the benefit combos.
            Preset.AddBulkTagValue("CLSize", .qcmbCLSize.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("CLSlot", .qcmbCLSlot.SelectedValue.ToString, False)
            ' Search text is stored as typed, with no change of case, unlike the file grid values
            ' above.
            Preset.AddBulkTagValue("SrchOn", .qtxtSearchOn.Text, False)
            Preset.AddBulkTagValue("CaseSns", .qcmbCaseSense.SelectedValue.ToString, False)
            ' RptName holds "True" or "False" from the check box.
            Preset.AddBulkTagValue("RptName", .qchkRepeatEmpName.Checked.ToString, False)

            ' Saves the PAY328 preset after all 112 file keys and the remaining keys have been
            ' added.
            Preset.SaveBulkTags(PresetSystem, "PAY328", "00", "0001")
        End With
    End Sub

    ''' <summary>
    ''' Stores the DE6SUB panel: title, district, quarter and year, pay code, employee selection,
    ''' name range, five SSNs, tax year, work site, fiscal year and control date.
    ''' </summary>
    Public Sub SaveDE6SUB()
        With Me.DE6SUB
            Preset.AddBulkTagValue("Title", .qtxtBxRpTitle.Text, False)
            ' The district is cut to its first two characters, so a selected item with text of at
            ' least two characters is required; this call passes False, unlike PAY328.
            Preset.AddBulkTagValue("Dist", .qcmbDistrict.Items(.qcmbDistrict.SelectedIndex).ToString.Substring(0, 2), False)
            Preset.AddBulkTagValue("Qtr", .qcmbQuarter.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("CalYear", .qtxtCalendarYear.Text, False)
            ' Here PayCode comes straight from a text box, whereas SaveDE9PRE takes it from the
            ' pay-code control.
            Preset.AddBulkTagValue("PayCode", .qtxtBoxPayCode1.Text, False)
            ' Emp needs a selected value, or ToString on Nothing throws.
            Preset.AddBulkTagValue("Emp", .qcmbSelectEmp.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("NameFrom", .qtxtBoxNameFrom.Text, False)
            Preset.AddBulkTagValue("NameTo", .qtxtBoxNameTo.Text, False)
            Preset.AddBulkTagValue("SSN1", .mskSSN1.Text, False)
            Preset.AddBulkTagValue("SSN2", .mskSSN2.Text, False)
            Preset.AddBulkTagValue("SSN3", .mskSSN3.Text, False)
            Preset.AddBulkTagValue("SSN4", .mskSSN4.Text, False)
            Preset.AddBulkTagValue("SSN5", .mskSSN5.Text, False)
            Preset.AddBulkTagValue("TaxYear", .qtxtTaxYear.Text, False)
            Preset.AddBulkTagValue("WorkSite", .qcmbWorkSite.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("FYYear", .qtxtFiscalYear.Text, False)
            ' The control date is saved through the control's own DateOnScreen value turned into a
            ' string.
            Preset.AddBulkTagValue("CtrlDate", .qdtpControlDate.DateOnScreen.ToString, False)
            ' Saves the DE6SUB preset after all keys above are added.
            Preset.SaveBulkTags(PresetSystem, "DE6SUB", "00", "0001")
        End With
    End Sub

    ''' <summary>
    ''' Stores the DE9PRE panel with the same keys as DE6SUB, except that PayCode is taken last,
    ''' from the first value of the pay-code control.
    ''' </summary>
    Public Sub SaveDE9PRE()
        With Me.DE9PRE
            Preset.AddBulkTagValue("Title", .qtxtBxRpTitle.Text, False)
            ' Same two-character district rule as SaveDE6SUB, so a selection is required.
            Preset.AddBulkTagValue("Dist", .qcmbDistrict.Items(.qcmbDistrict.SelectedIndex).ToString.Substring(0, 2), False)
            Preset.AddBulkTagValue("Qtr", .qcmbQuarter.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("CalYear", .qtxtCalendarYear.Text, False)
            ' A selection with a value is needed, since ToString on Nothing throws.
            Preset.AddBulkTagValue("Emp", .qcmbSelectEmp.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("NameFrom", .qtxtBoxNameFrom.Text, False)
            Preset.AddBulkTagValue("NameTo", .qtxtBoxNameTo.Text, False)
            Preset.AddBulkTagValue("SSN1", .mskSSN1.Text, False)
            Preset.AddBulkTagValue("SSN2", .mskSSN2.Text, False)
            Preset.AddBulkTagValue("SSN3", .mskSSN3.Text, False)
            Preset.AddBulkTagValue("SSN4", .mskSSN4.Text, False)
            Preset.AddBulkTagValue("SSN5", .mskSSN5.Text, False)
            Preset.AddBulkTagValue("TaxYear", .qtxtTaxYear.Text, False)
            ' WorkSite also needs a selected value for the same reason.
            Preset.AddBulkTagValue("WorkSite", .qcmbWorkSite.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("FYYear", .qtxtFiscalYear.Text, False)
            Preset.AddBulkTagValue("CtrlDate", .qdtpControlDate.DateOnScreen.ToString, False)
            ' The array returned by GetValues below replaces this one, and only element 0 is read
            ' from it.
            Dim sFields(10) As String
            ' '''''''''''''Set the fields''''''''''''
            sFields = .UcMFPayCode1.GetValues(True)
            ' Only the first pay code is stored; GetValues must return an array with at least one
            ' element, or index 0 throws.
            Preset.AddBulkTagValue("PayCode", sFields(0).ToString, False)
            ' Saves the DE9PRE preset once PayCode has been added last.
            Preset.SaveBulkTags(PresetSystem, "DE9PRE", "00", "0001")
        End With
    End Sub

End Class
