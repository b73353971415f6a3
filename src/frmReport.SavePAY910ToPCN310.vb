' Gathers the current selections from a set of report parameter forms and saves each set as a
' preset through the shared Preset object. Each Save method reads one report's form and adds every
' value with Preset.AddBulkTagValue under a short tag name. It then ends with one
' Preset.SaveBulkTags call that passes PresetSystem, the report name, "00" and "0001", so every
' tag for a report is added before that call runs. Multi-value pickers are read with
' GetValues(True) and written as ten numbered tags. The third AddBulkTagValue argument is True
' only for the district tags of CRD132, PYCFTD and PDR100 and for the PYCFTD mode tag.
Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

#Region " Save Settings "

    ''' <summary>
    ''' Saves five scalar tags for PAY910, then SS1 to SS10 from the salary-schedule picker and BC1
    ''' to BC10 from the bonus-code picker. If either combo box has no selection, SelectedValue is
    ''' Nothing, and ToString on it raises a NullReferenceException before SaveBulkTags is reached.
    ''' </summary>
    Public Sub SavePay910()
        With PAY910
            Preset.AddBulkTagValue("Year", .qtxtYear.Text, False)
            Preset.AddBulkTagValue("Title", .qtxtBxRpTitle.Text, False)
            Preset.AddBulkTagValue("Sort", .qcmbSortOption.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("Update", .qcmbReportUpdate.SelectedValue.ToString, False)
            ' Checked.ToString stores the literal text "True" or "False".
            Preset.AddBulkTagValue("InclTerm", .qchkIncludeTerm.Checked.ToString, False)

            ' s starts with eleven slots, indices 0 to 10, but is replaced by whatever array
            ' GetValues returns. Only indices 0 to 9 are read, so that array needs at least ten
            ' non-Nothing entries, or the loop throws.
            Dim s(10) As String
            s = .UcMFSalarySchedule1.GetValues(True)
            For i As Integer = 0 To 9
                ' Tag names are 1-based: i = 0 gives SS1 and i = 9 gives SS10.
                Preset.AddBulkTagValue("SS" & (i + 1).ToString, s(i).ToString, False)
            Next
            ' Reuses s for the bonus-code picker; the same ten-entry rule applies and produces BC1
            ' to BC10.
            s = .UcMFBonusCode1.GetValues(True)
            For i As Integer = 0 To 9
                Preset.AddBulkTagValue("BC" & (i + 1).ToString, s(i).ToString, False)
            Next
        End With

        ' Runs only after all twenty-five tags above have been added: 5 scalars, 10 SS and 10 BC.
        Preset.SaveBulkTags(PresetSystem, "PAY910", "00", "0001")
    End Sub

    ''' <summary>
    ''' CRD132xd and CRD132XD refer to the same form, and Presetsystem to PresetSystem, because
    ''' Visual Basic identifiers are case-insensitive. The district is read as SelectedValue, and
    ''' the other four tags are stored exactly as typed.
    ''' </summary>
    Public Sub SaveCRD132()
        Preset.AddBulkTagValue("Dist", CRD132xd.qcmbDistrict.SelectedValue.ToString, True)
        Preset.AddBulkTagValue("Title", CRD132XD.qtxtBxrpTitle.Text, False)
        Preset.AddBulkTagValue("Year", CRD132XD.qtxtYear.Text, False)
        Preset.AddBulkTagValue("Month", CRD132XD.qtxtmonth.Text, False)
        Preset.AddBulkTagValue("RetCode", CRD132XD.qtxtRetCode.Text, False)

        Preset.SaveBulkTags(Presetsystem, "CRD132", "00", "0001")
    End Sub

    ''' <summary>
    ''' Year and month text are stored with no validation here, so empty boxes are saved as empty
    ''' values.
    ''' </summary>
    Public Sub SavePYXRETYM()
        Preset.AddBulkTagValue("Year", PYXRETYM.qtxtYear.Text, False)
        Preset.AddBulkTagValue("Month", PYXRETYM.qtxtmonth.Text, False)

        Preset.SaveBulkTags(Presetsystem, "PYXRETYM", "00", "0001")
    End Sub

    ''' <summary>
    ''' Unlike CRD132, the district here is cut from the selected item's display text, not taken
    ''' from SelectedValue.
    ''' </summary>
    Public Sub SavePYCFTD()
        With PYCFTD
            ' Keeps the first two characters of the item text; for example, an item shown as "07
            ' Main" is stored as "07". With no selection, SelectedIndex is -1 and Items(-1)
            ' throws, and item text shorter than two characters makes Substring throw.
            Preset.AddBulkTagValue("Dist", .qcmbDistrict.Items(.qcmbDistrict.SelectedIndex).ToString.Substring(0, 2), True)
            Preset.AddBulkTagValue("Title", .qtxtBxRpTitle.Text, False)
            ' Both dates come from the controls' DateOnScreen property, converted with ToString.
            Preset.AddBulkTagValue("DateFrom", .qdateDateFrom.DateOnScreen.ToString, False)
            Preset.AddBulkTagValue("DateTo", .qdateDateTo.DateOnScreen.ToString, False)
            Preset.AddBulkTagValue("Mode", .qcmbBxReport.SelectedValue.ToString, True)
            Preset.AddBulkTagValue("Term", .qchckBxTerm.Checked.ToString, False)

            ' This call is inside the With block, but that makes no difference, because it names
            ' Preset and PresetSystem directly.
            Preset.SaveBulkTags(Presetsystem, "PYCFTD", "00", "0001")
        End With
    End Sub

    Public Sub SavePDR100()
        With PDR100
            ' QDBI servers get a three-character district prefix and all others get two; for
            ' example, item text "123 North" is stored as "123" for QDBI and as "12" otherwise.
            ' The same no-selection and short-text exceptions as in SavePYCFTD apply.
            If EntryPoint._MySocketProxy.ServerDataType = "QDBI" Then
                Preset.AddBulkTagValue("Dist", .qcmbDistrict.Items(.qcmbDistrict.SelectedIndex).ToString.Substring(0, 3), True)
            Else
                Preset.AddBulkTagValue("Dist", .qcmbDistrict.Items(.qcmbDistrict.SelectedIndex).ToString.Substring(0, 2), True)
            End If


            Preset.AddBulkTagValue("Title", .qtxtBxrpTitle.Text, False)
            ' Here the mode tag is added with False, whereas SavePYCFTD adds its mode tag with
            ' True.
            Preset.AddBulkTagValue("Mode", .qcmbBxReport.SelectedValue.ToString, False)
            Preset.SaveBulkTags(Presetsystem, "PDR100", "00", "0001")
        End With
    End Sub

    ''' <summary>
    ''' Only the report title is kept for PAY580.
    ''' </summary>
    Public Sub SavePAY580()
        With PAY580
            Preset.AddBulkTagValue("Title", .qtxtBxRpTitle.Text, False)

            Preset.SaveBulkTags(Presetsystem, "PAY580", "00", "0001")
        End With
    End Sub

    ''' <summary>
    ''' Stores the title and the sort combo's SelectedValue; an empty sort selection throws on
    ''' ToString.
    ''' </summary>
    Public Sub SavePYC010()
        With PYC010
            Preset.AddBulkTagValue("Title", .qtxtBxRpTitle.Text, False)
            Preset.AddBulkTagValue("Sort", .qcmbBxSort.SelectedValue.ToString, False)
            Preset.SaveBulkTags(Presetsystem, "PYC010", "00", "0001")
        End With
    End Sub

    ''' <summary>
    ''' Writes Dist1 to Dist10 from the district picker, under the same ten-entry rule as
    ''' SavePay910.
    ''' </summary>
    Public Sub SavePAT100()
        With PAT100
            Preset.AddBulkTagValue("Title", .qtxtBxRepTitle.Text, False)
            Dim s(10) As String
            s = .UcMFDistrict1.GetValues(True)
            For i As Integer = 0 To 9
                Preset.AddBulkTagValue("Dist" & (i + 1).ToString, s(i).ToString, False)
            Next
            Preset.SaveBulkTags(PresetSystem, "PAT100", "00", "0001")
        End With
    End Sub

    ''' <summary>
    ''' Writes Site1 to Site10 from the work-location picker, followed by the sort selection.
    ''' </summary>
    Public Sub SavePAT200()
        With PAT200
            Preset.AddBulkTagValue("Title", .qtxtBxRepTitle.Text, False)
            Dim s(10) As String
            s = .UcMFWorkLocation1.GetValues(True)
            For i As Integer = 0 To 9
                Preset.AddBulkTagValue("Site" & (i + 1).ToString, s(i).ToString, False)
            Next
            Preset.AddBulkTagValue("Sort", .qcmbSort.SelectedValue.ToString, False)
            Preset.SaveBulkTags(PresetSystem, "PAT200", "00", "0001")
        End With
    End Sub
    
    ''' <summary>
    ''' PAT300 and PAT400 store the same two tags, Title and Sort, and differ only in which form
    ''' they read and the preset name they save under.
    ''' </summary>
    Public Sub SavePAT300()
        With PAT300
            Preset.AddBulkTagValue("Title", .qtxtBxRepTitle.Text, False)
            Preset.AddBulkTagValue("Sort", .qcmbSort.SelectedValue.ToString, False)
            Preset.SaveBulkTags(PresetSystem, "PAT300", "00", "0001")
        End With
    End Sub

    Public Sub SavePAT400()
        With PAT400
            Preset.AddBulkTagValue("Title", .qtxtBxRepTitle.Text, False)
            Preset.AddBulkTagValue("Sort", .qcmbSort.SelectedValue.ToString, False)
            Preset.SaveBulkTags(PresetSystem, "PAT400", "00", "0001")
        End With
    End Sub
    
    ''' <summary>
    ''' Writes Title and the cutoff date, then RC1 to RC10 and Loc1 to Loc10 from two pickers, then
    ''' Sort and Check. Check is the print-mismatches checkbox, stored as "True" or "False".
    ''' </summary>
    Public Sub SavePAT500()
        With PAT500
            Preset.AddBulkTagValue("Title", .qtxtBxRepTitle.Text, False)
            Preset.AddBulkTagValue("Date", .qdtpCutoffDate.DateOnScreen.ToString, False)
            Dim s(10) As String
            s = .UcMFReportCode1.GetValues(True)
            For i As Integer = 0 To 9
                Preset.AddBulkTagValue("RC" & (i + 1).ToString, s(i).ToString, False)
            Next
            ' s is reassigned to the work-location values, so the report-code values must be
            ' written out before this line.
            s = .UcMFWorkLocation1.GetValues(True)
            For i As Integer = 0 To 9
                Preset.AddBulkTagValue("Loc" & (i + 1).ToString, s(i).ToString, False)
            Next
            Preset.AddBulkTagValue("Sort", .qcmbSort.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("Check", .qchkPrintMismatches.Checked.ToString, False)
            Preset.SaveBulkTags(PresetSystem, "PAT500", "00", "0001")
        End With
    End Sub
    
 
    ''' <summary>
    ''' Stores the same tags as SavePAT500 except Check, because this form's print-mismatches option
    ''' is not read.
    ''' </summary>
    Public Sub SavePAT510()
        With PAT510
            Preset.AddBulkTagValue("Title", .qtxtBxRepTitle.Text, False)
            Preset.AddBulkTagValue("Date", .qdtpCutoffDate.DateOnScreen.ToString, False)
            Dim s(10) As String
            s = .UcMFReportCode1.GetValues(True)
            For i As Integer = 0 To 9
                Preset.AddBulkTagValue("RC" & (i + 1).ToString, s(i).ToString, False)
            Next
            s = .UcMFWorkLocation1.GetValues(True)
            For i As Integer = 0 To 9
                Preset.AddBulkTagValue("Loc" & (i + 1).ToString, s(i).ToString, False)
            Next
            Preset.AddBulkTagValue("Sort", .qcmbSort.SelectedValue.ToString, False)
            Preset.SaveBulkTags(PresetSystem, "PAT510", "00", "0001")
        End With
    End Sub
    
    ''' <summary>
    ''' Stores the last-name range and the five SSN boxes as their Text values, with no checks on
    ''' the range order or on whether any box is empty.
    ''' </summary>
    Public Sub SavePAT520()
        With PAT520
            Preset.AddBulkTagValue("Title", .qtxtBxRpTitle.Text, False)
            Preset.AddBulkTagValue("NameFrom", .qtxtLastNameFrom.Text, False)
            Preset.AddBulkTagValue("NameTo", .qtxtLastNameto.Text, False)
            Preset.AddBulkTagValue("SSN1", .mskSSN1.Text, False)
            Preset.AddBulkTagValue("SSN2", .mskSSN2.Text, False)
            Preset.AddBulkTagValue("SSN3", .mskSSN3.Text, False)
            Preset.AddBulkTagValue("SSN4", .mskSSN4.Text, False)
            Preset.AddBulkTagValue("SSN5", .mskSSN5.Text, False)
            Preset.SaveBulkTags(PresetSystem, "PAT520", "00", "0001")
        End With
    End Sub

    ''' <summary>
    ''' Mixes one tag per grid row with fixed tags and two ten-entry pickers, so the number of tags
    ''' saved for PYCSUB depends on the grid size.
    ''' </summary>
    Public Sub SavePYCSUB()
        With PYCSUB
            ' Check tags are numbered from 0, unlike the 1-based keys elsewhere: a three-row grid
            ' yields Check0, Check1 and Check2, and an empty grid yields none.
            For i As Integer = 0 To .qgrdReports.RowCount - 1
                ' Reads the cell in column 0 of row i; a cell whose Value is Nothing raises a
                ' NullReferenceException.
                Preset.AddBulkTagValue("Check" & i.ToString, .qgrdReports.Item(0, i).Value.ToString, False)
            Next
            Preset.AddBulkTagValue("Title", .qtxtBxRepTitle.Text, False)
            Preset.AddBulkTagValue("RepCycle", .qcmbRepCycle.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("Summary", .qchkSummaryOnly.Checked.ToString, False)
            Preset.AddBulkTagValue("Select", .qcmbRepCycle.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("Summary2", .qcmbSummary.SelectedValue.ToString, False)

            Dim s(10) As String
            ' Writes Class1 to Class10 and then VD1 to VD10, each requiring at least ten entries
            ' from GetValues.
            s = .UcMFVDClass1.GetValues(True)
            For i As Integer = 0 To 9
                Preset.AddBulkTagValue("Class" & (i + 1).ToString, s(i).ToString, False)
            Next
            s = .UcMFVolDed1.GetValues(True)
            For i As Integer = 0 To 9
                Preset.AddBulkTagValue("VD" & (i + 1).ToString, s(i).ToString, False)
            Next
            Preset.SaveBulkTags(PresetSystem, "PYCSUB", "00", "0001")
        End With
    End Sub

    ''' <summary>
    ''' Stores the title, the run mode, the date range and PS1 to PS10 from the pay-schedule picker.
    ''' </summary>
    Public Sub SavePL0600()
        With PL0600
            Preset.AddBulkTagValue("Title", .qtxtBxRpTitle.Text, False)
            Preset.AddBulkTagValue("Mode", .qcboRun.SelectedValue.ToString, False)
            Preset.AddBulkTagValue("DateFrom", .qdateDateFrom.DateOnScreen.ToString, False)
            Preset.AddBulkTagValue("DateTo", .qdateDateTo.DateOnScreen.ToString, False)

            Dim s(10) As String
            s = .UcMFPaySchedules1.GetValues(True)
            For i As Integer = 0 To 9
                Preset.AddBulkTagValue("PS" & (i + 1).ToString, s(i).ToString, False)
            Next
            Preset.SaveBulkTags(PresetSystem, "PL0600", "00", "0001")
        End With
    End Sub

    ''' <summary>
    ''' Most combo boxes are stored by SelectedIndex, not by value, so a preset records item
    ''' positions. If the items are reordered, a stored index selects a different item, and a combo
    ''' with no selection is stored as "-1".
    ''' </summary>
    Public Sub SavePcn300()
        With PCN300
            Preset.AddBulkTagValue("FirstSSN", .mskFirstSSN.Text, False)
            Preset.AddBulkTagValue("Year", .qtxtYear.Text, False)
            Preset.AddBulkTagValue("Request", .qcmbRequest.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("EffDate", .qdtpEffective.DateOnScreen.ToString, False)
            Preset.AddBulkTagValue("Format", .qcmbFormat.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("PayEvent", .qcmbPayEvents.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("SelOpt", .qcmbSelectionOption.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("PayInter", .qcmbPayInterface.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("SortOpt", .qcmbSortOption.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("Address", .qcmbAddressing.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("Printer", .qcmbPrinter.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("PayNum", .qtxtPayrollNumber.Text, False)
            Preset.AddBulkTagValue("NewCont", .qcmbNewContract.SelectedIndex.ToString, False)
            ' Contract types, pay codes, salary schedules and work calendars each use ten separate
            ' text boxes, and pay schedules use twenty. Each box is written under its own numbered
            ' tag.
            Preset.AddBulkTagValue("CtType1", .qtxtContractType1.Text, False)
            Preset.AddBulkTagValue("CtType2", .qtxtContractType2.Text, False)
            Preset.AddBulkTagValue("CtType3", .qtxtContractType3.Text, False)
            Preset.AddBulkTagValue("CtType4", .qtxtContractType4.Text, False)
            Preset.AddBulkTagValue("CtType5", .qtxtContractType5.Text, False)
            Preset.AddBulkTagValue("CtType6", .qtxtContractType6.Text, False)
            Preset.AddBulkTagValue("CtType7", .qtxtContractType7.Text, False)
            Preset.AddBulkTagValue("CtType8", .qtxtContractType8.Text, False)
            Preset.AddBulkTagValue("CtType9", .qtxtContractType9.Text, False)
            Preset.AddBulkTagValue("CtType10", .qtxtContractType10.Text, False)
            Preset.AddBulkTagValue("PayCode1", .qtxtPayCode1.Text, False)
            Preset.AddBulkTagValue("PayCode2", .qtxtPayCode2.Text, False)
            Preset.AddBulkTagValue("PayCode3", .qtxtPayCode3.Text, False)
            Preset.AddBulkTagValue("PayCode4", .qtxtPayCode4.Text, False)
            Preset.AddBulkTagValue("PayCode5", .qtxtPayCode5.Text, False)
            Preset.AddBulkTagValue("PayCode6", .qtxtPayCode6.Text, False)
            Preset.AddBulkTagValue("PayCode7", .qtxtPayCode7.Text, False)
            Preset.AddBulkTagValue("PayCode8", .qtxtPayCode8.Text, False)
            Preset.AddBulkTagValue("PayCode9", .qtxtPayCode9.Text, False)
            Preset.AddBulkTagValue("PayCode0", .qtxtPayCode10.Text, False)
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
            Preset.AddBulkTagValue("WrkCal1", .qtxtWorkCal1.Text, False)
            Preset.AddBulkTagValue("WrkCal2", .qtxtWorkCal2.Text, False)
            Preset.AddBulkTagValue("WrkCal3", .qtxtWorkCal3.Text, False)
            Preset.AddBulkTagValue("WrkCal4", .qtxtWorkCal4.Text, False)
            Preset.AddBulkTagValue("WrkCal5", .qtxtWorkCal5.Text, False)
            Preset.AddBulkTagValue("WrkCal6", .qtxtWorkCal6.Text, False)
            Preset.AddBulkTagValue("WrkCal7", .qtxtWorkCal7.Text, False)
            Preset.AddBulkTagValue("WrkCal8", .qtxtWorkCal8.Text, False)
            Preset.AddBulkTagValue("WrkCal9", .qtxtWorkCal9.Text, False)
            Preset.AddBulkTagValue("WrkCal10", .qtxtWorkCal10.Text, False)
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
            Preset.AddBulkTagValue("PaySch11", .qtxtPaySched11.Text, False)
            Preset.AddBulkTagValue("PaySch12", .qtxtPaySched12.Text, False)
            Preset.AddBulkTagValue("PaySch13", .qtxtPaySched13.Text, False)
            Preset.AddBulkTagValue("PaySch14", .qtxtPaySched14.Text, False)
            Preset.AddBulkTagValue("PaySch15", .qtxtPaySched15.Text, False)
            Preset.AddBulkTagValue("PaySch16", .qtxtPaySched16.Text, False)
            Preset.AddBulkTagValue("PaySch17", .qtxtPaySched17.Text, False)
            Preset.AddBulkTagValue("PaySch18", .qtxtPaySched18.Text, False)
            Preset.AddBulkTagValue("PaySch19", .qtxtPaySched19.Text, False)
            Preset.AddBulkTagValue("PaySch20", .qtxtPaySched20.Text, False)
            ' The five SSN boxes and the SSN mask selection close the PCN300 tag set, matching the
            ' last six tags of SavePcn310.
            Preset.AddBulkTagValue("SSN1", .mskSSN1.Text, False)
            Preset.AddBulkTagValue("SSN2", .mskSSN2.Text, False)
            Preset.AddBulkTagValue("SSN3", .mskSSN3.Text, False)
            Preset.AddBulkTagValue("SSN4", .mskSSN4.Text, False)
            Preset.AddBulkTagValue("SSN5", .mskSSN5.Text, False)
            Preset.AddBulkTagValue("SSNMask", .qcmbBxSsnMask.SelectedIndex.ToString, False)
            Preset.SaveBulkTags(PresetSystem, "PCN300", "00", "0001")
        End With
    End Sub

    ''' <summary>
    ''' Fills the same thirteen leading tags (FirstSSN through NewCont) and the SSN tags as
    ''' SavePcn300, from the same form, but skips the contract, pay-code, schedule and calendar
    ''' boxes. It saves the result under the preset name PCN310.
    ''' </summary>
    Public Sub SavePcn310()
        With PCN300
            Preset.AddBulkTagValue("FirstSSN", .mskFirstSSN.Text, False)
            Preset.AddBulkTagValue("Year", .qtxtYear.Text, False)
            Preset.AddBulkTagValue("Request", .qcmbRequest.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("EffDate", .qdtpEffective.DateOnScreen.ToString, False)
            Preset.AddBulkTagValue("Format", .qcmbFormat.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("PayEvent", .qcmbPayEvents.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("SelOpt", .qcmbSelectionOption.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("PayInter", .qcmbPayInterface.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("SortOpt", .qcmbSortOption.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("Address", .qcmbAddressing.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("Printer", .qcmbPrinter.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("PayNum", .qtxtPayrollNumber.Text, False)
            Preset.AddBulkTagValue("NewCont", .qcmbNewContract.SelectedIndex.ToString, False)
            Preset.AddBulkTagValue("SSN1", .mskSSN1.Text, False)
            Preset.AddBulkTagValue("SSN2", .mskSSN2.Text, False)
            Preset.AddBulkTagValue("SSN3", .mskSSN3.Text, False)
            Preset.AddBulkTagValue("SSN4", .mskSSN4.Text, False)
            Preset.AddBulkTagValue("SSN5", .mskSSN5.Text, False)
            Preset.AddBulkTagValue("SSNMask", .qcmbBxSsnMask.SelectedIndex.ToString, False)
            Preset.SaveBulkTags(PresetSystem, "PCN310", "00", "0001")
        End With
    End Sub

#End Region

End Class
