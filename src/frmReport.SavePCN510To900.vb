' Saves the current option settings of four report panels (PCN510, PCN610, PCN900 and PCN300EG) as
' presets, one public sub per panel. Each sub reads that panel's text boxes, masked SSN boxes,
' combo selections and date picker inside a With block and queues each value under a short tag
' name through Preset.AddBulkTagValue. It then calls Preset.SaveBulkTags once with PresetSystem,
' the panel's report key, "00" and "0001". The queued tags live on the shared Preset object
' between the add calls and the save, so the adds must come first and each sub's tags go out in
' one save. Combo choices are stored as their selected index, not their text.
Option Strict Off
Option Explicit On

Imports QSSNETBase
Imports TELTANORNetDatabases
Imports TELTANORNetRestClients
Imports QSSNETShared
Imports QSSNETControls

Partial Public Class frmReport
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Covers the fullest of the three similar PCN panels, with request, effective date and the
	''' balance, locked and loaded selectors. PCN610 and PCN900 below reuse many of the same tag
	''' names.
	''' </summary>
	Public Sub SavePCN510()
		With PCN510
			Preset.AddBulkTagValue("Title", .qtxtReportTitle.Text, False)
			Preset.AddBulkTagValue("Year", .qtxtYear.Text, False)
			Preset.AddBulkTagValue("FirstSSN", .mskFirstSSN.Text, False)
			' The combo box is stored as its position turned into a string, so the third item is
			' saved as "2". Reordering the items in this list would change what every saved preset
			' means.
			Preset.AddBulkTagValue("Request", .qcboRequest.SelectedIndex.ToString, False)
			' The effective date is saved as whatever text its ToString gives. Any code that reads
			' the preset back has to parse that same form.
			Preset.AddBulkTagValue("EffDate", .qdatEffective.DateOnScreen.ToString(), False)
			Preset.AddBulkTagValue("SortOpt", .qcboSort.SelectedIndex.ToString, False)
			Preset.AddBulkTagValue("BalSel", .qcboBalanceSel.SelectedIndex.ToString, False)
			Preset.AddBulkTagValue("LockSel", .qcboLockedSel.SelectedIndex.ToString, False)
			Preset.AddBulkTagValue("LoadSel", .qcboLoadedSel.SelectedIndex.ToString, False)
			Preset.AddBulkTagValue("NameFrom", .qtxtNameFrom.Text, False)
			Preset.AddBulkTagValue("NameTo", .qtxtNameTo.Text, False)
			' Ten contract-type boxes map one-to-one onto the tags CtType1 to CtType10. The same
			' group of tags, with the same names, is written by all four subs.
			Preset.AddBulkTagValue("CtType1", .qtxtContType1.Text, False)
			Preset.AddBulkTagValue("CtType2", .qtxtContType2.Text, False)
			Preset.AddBulkTagValue("CtType3", .qtxtContType3.Text, False)
			Preset.AddBulkTagValue("CtType4", .qtxtContType4.Text, False)
			Preset.AddBulkTagValue("CtType5", .qtxtContType5.Text, False)
			Preset.AddBulkTagValue("CtType6", .qtxtContType6.Text, False)
			Preset.AddBulkTagValue("CtType7", .qtxtContType7.Text, False)
			Preset.AddBulkTagValue("CtType8", .qtxtContType8.Text, False)
			Preset.AddBulkTagValue("CtType9", .qtxtContType9.Text, False)
			Preset.AddBulkTagValue("CtType10", .qtxtContType10.Text, False)
			Preset.AddBulkTagValue("PayCode1", .qtxtPayCode1.Text, False)
			Preset.AddBulkTagValue("PayCode2", .qtxtPayCode2.Text, False)
			Preset.AddBulkTagValue("PayCode3", .qtxtPayCode3.Text, False)
			Preset.AddBulkTagValue("PayCode4", .qtxtPayCode4.Text, False)
			Preset.AddBulkTagValue("PayCode5", .qtxtPayCode5.Text, False)
			Preset.AddBulkTagValue("PayCode6", .qtxtPayCode6.Text, False)
			Preset.AddBulkTagValue("PayCode7", .qtxtPayCode7.Text, False)
			Preset.AddBulkTagValue("PayCode8", .qtxtPayCode8.Text, False)
			Preset.AddBulkTagValue("PayCode9", .qtxtPayCode9.Text, False)
			' The tenth pay-code box is saved under the tag "PayCode0", not "PayCode10". A reader
			' of these presets must use that key to find it, and the same mapping appears in every
			' sub in this file.
			Preset.AddBulkTagValue("PayCode0", .qtxtPayCode10.Text, False)
			Preset.AddBulkTagValue("CtrGrp1", .qtxtCtrlGrp1.Text, False)
			Preset.AddBulkTagValue("CtrGrp2", .qtxtCtrlGrp2.Text, False)
			Preset.AddBulkTagValue("CtrGrp3", .qtxtCtrlGrp3.Text, False)
			Preset.AddBulkTagValue("CtrGrp4", .qtxtCtrlGrp4.Text, False)
			Preset.AddBulkTagValue("CtrGrp5", .qtxtCtrlGrp5.Text, False)
			Preset.AddBulkTagValue("CtrGrp6", .qtxtCtrlGrp6.Text, False)
			Preset.AddBulkTagValue("CtrGrp7", .qtxtCtrlGrp7.Text, False)
			Preset.AddBulkTagValue("CtrGrp8", .qtxtCtrlGrp8.Text, False)
			Preset.AddBulkTagValue("CtrGrp9", .qtxtCtrlGrp9.Text, False)
			Preset.AddBulkTagValue("CtrGrp10", .qtxtCtrlGrp10.Text, False)
			' The five masked SSN boxes are saved as their Text. Whatever the mask puts into Text
			' is what gets stored.
			Preset.AddBulkTagValue("SSN1", .mskSSN1.Text, False)
			Preset.AddBulkTagValue("SSN2", .mskSSN2.Text, False)
			Preset.AddBulkTagValue("SSN3", .mskSSN3.Text, False)
			Preset.AddBulkTagValue("SSN4", .mskSSN4.Text, False)
			Preset.AddBulkTagValue("SSN5", .mskSSN5.Text, False)
			' Runs only after all the AddBulkTagValue calls above, so every queued tag is written
			' in this one call under the key "PCN510". A tag added below this line would not be
			' part of this save.
			Preset.SaveBulkTags(PresetSystem, "PCN510", "00", "0001")
		End With
	End Sub
	''' <summary>
	''' Follows the same pattern as SavePCN510, but this panel has no request, effective-date,
	''' locked or loaded selectors. It adds the NextPay field instead.
	''' </summary>
	Public Sub SavePCN610()
		With PCN610
			Preset.AddBulkTagValue("Title", .qtxtReportTitle.Text, False)
			Preset.AddBulkTagValue("Year", .qtxtYear.Text, False)
			Preset.AddBulkTagValue("FirstSSN", .mskFirstSSN.Text, False)
			Preset.AddBulkTagValue("SortOpt", .qcboSort.SelectedIndex.ToString, False)
			' NextPay is written only by this sub, and it comes from a plain text box.
			Preset.AddBulkTagValue("NextPay", .qtxtNextPay.Text, False)
			' The balance selector is stored as an index string. It uses the same tag name,
			' "BalSel", as PCN510, but it is saved under a different report key.
			Preset.AddBulkTagValue("BalSel", .qcboBalanceSel.SelectedIndex.ToString, False)
			Preset.AddBulkTagValue("NameFrom", .qtxtNameFrom.Text, False)
			Preset.AddBulkTagValue("NameTo", .qtxtNameTo.Text, False)
			Preset.AddBulkTagValue("CtType1", .qtxtContType1.Text, False)
			Preset.AddBulkTagValue("CtType2", .qtxtContType2.Text, False)
			Preset.AddBulkTagValue("CtType3", .qtxtContType3.Text, False)
			Preset.AddBulkTagValue("CtType4", .qtxtContType4.Text, False)
			Preset.AddBulkTagValue("CtType5", .qtxtContType5.Text, False)
			Preset.AddBulkTagValue("CtType6", .qtxtContType6.Text, False)
			Preset.AddBulkTagValue("CtType7", .qtxtContType7.Text, False)
			Preset.AddBulkTagValue("CtType8", .qtxtContType8.Text, False)
			Preset.AddBulkTagValue("CtType9", .qtxtContType9.Text, False)
			Preset.AddBulkTagValue("CtType10", .qtxtContType10.Text, False)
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
			Preset.AddBulkTagValue("CtrGrp1", .qtxtCtrlGrp1.Text, False)
			Preset.AddBulkTagValue("CtrGrp2", .qtxtCtrlGrp2.Text, False)
			Preset.AddBulkTagValue("CtrGrp3", .qtxtCtrlGrp3.Text, False)
			Preset.AddBulkTagValue("CtrGrp4", .qtxtCtrlGrp4.Text, False)
			Preset.AddBulkTagValue("CtrGrp5", .qtxtCtrlGrp5.Text, False)
			Preset.AddBulkTagValue("CtrGrp6", .qtxtCtrlGrp6.Text, False)
			Preset.AddBulkTagValue("CtrGrp7", .qtxtCtrlGrp7.Text, False)
			Preset.AddBulkTagValue("CtrGrp8", .qtxtCtrlGrp8.Text, False)
			Preset.AddBulkTagValue("CtrGrp9", .qtxtCtrlGrp9.Text, False)
			Preset.AddBulkTagValue("CtrGrp10", .qtxtCtrlGrp10.Text, False)
			Preset.AddBulkTagValue("SSN1", .mskSSN1.Text, False)
			Preset.AddBulkTagValue("SSN2", .mskSSN2.Text, False)
			Preset.AddBulkTagValue("SSN3", .mskSSN3.Text, False)
			Preset.AddBulkTagValue("SSN4", .mskSSN4.Text, False)
			Preset.AddBulkTagValue("SSN5", .mskSSN5.Text, False)
			' Writes the queued tags under "PCN610" with the same "00" and "0001" arguments as the
			' other subs. That keeps the presets for the panels apart only by their report key.
			Preset.SaveBulkTags(PresetSystem, "PCN610", "00", "0001")
		End With
	End Sub
	''' <summary>
	''' The smallest of the three PCN panels: it saves title, year, one option combo, and the
	''' contract-type, pay-code, control-group and SSN lists. It has no first-SSN, name-range or
	''' balance fields.
	''' </summary>
	Public Sub SavePCN900()
		With PCN900
			Preset.AddBulkTagValue("Title", .qtxtReportTitle.Text, False)
			Preset.AddBulkTagValue("Year", .qtxtYear.Text, False)
			' The "SortOpt" tag here is filled from the qcboRun combo, not from a sort combo.
			' Under this report key, SortOpt holds the index of that run choice.
			Preset.AddBulkTagValue("SortOpt", .qcboRun.SelectedIndex.ToString, False)
			Preset.AddBulkTagValue("CtType1", .qtxtContType1.Text, False)
			Preset.AddBulkTagValue("CtType2", .qtxtContType2.Text, False)
			Preset.AddBulkTagValue("CtType3", .qtxtContType3.Text, False)
			Preset.AddBulkTagValue("CtType4", .qtxtContType4.Text, False)
			Preset.AddBulkTagValue("CtType5", .qtxtContType5.Text, False)
			Preset.AddBulkTagValue("CtType6", .qtxtContType6.Text, False)
			Preset.AddBulkTagValue("CtType7", .qtxtContType7.Text, False)
			Preset.AddBulkTagValue("CtType8", .qtxtContType8.Text, False)
			Preset.AddBulkTagValue("CtType9", .qtxtContType9.Text, False)
			Preset.AddBulkTagValue("CtType10", .qtxtContType10.Text, False)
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
			' Ten control-group boxes are stored as CtrGrp1 to CtrGrp10. The numbering of the tags
			' matches the control names.
			Preset.AddBulkTagValue("CtrGrp1", .qtxtCtrlGrp1.Text, False)
			Preset.AddBulkTagValue("CtrGrp2", .qtxtCtrlGrp2.Text, False)
			Preset.AddBulkTagValue("CtrGrp3", .qtxtCtrlGrp3.Text, False)
			Preset.AddBulkTagValue("CtrGrp4", .qtxtCtrlGrp4.Text, False)
			Preset.AddBulkTagValue("CtrGrp5", .qtxtCtrlGrp5.Text, False)
			Preset.AddBulkTagValue("CtrGrp6", .qtxtCtrlGrp6.Text, False)
			Preset.AddBulkTagValue("CtrGrp7", .qtxtCtrlGrp7.Text, False)
			Preset.AddBulkTagValue("CtrGrp8", .qtxtCtrlGrp8.Text, False)
			Preset.AddBulkTagValue("CtrGrp9", .qtxtCtrlGrp9.Text, False)
			Preset.AddBulkTagValue("CtrGrp10", .qtxtCtrlGrp10.Text, False)
			Preset.AddBulkTagValue("SSN1", .mskSSN1.Text, False)
			Preset.AddBulkTagValue("SSN2", .mskSSN2.Text, False)
			Preset.AddBulkTagValue("SSN3", .mskSSN3.Text, False)
			Preset.AddBulkTagValue("SSN4", .mskSSN4.Text, False)
			Preset.AddBulkTagValue("SSN5", .mskSSN5.Text, False)
			' Commits the PCN900 tag set in one call, under the key "PCN900".
			Preset.SaveBulkTags(PresetSystem, "PCN900", "00", "0001")
		End With
	End Sub
	''' <summary>
	''' Saves the largest option set in the file. On top of the fields the PCN subs share, it adds
	''' format, pay-event, selection, pay-interface, addressing, printer and new-contract combos. It
	''' also adds salary-schedule, work-calendar and pay-schedule lists, an SSN mask choice and a
	''' checkbox.
	''' </summary>
	Public Sub SavePcn300EG()
		With PCN300EG
			Preset.AddBulkTagValue("FirstSSN", .mskFirstSSN.Text, False)
			Preset.AddBulkTagValue("Year", .qtxtYear.Text, False)
			Preset.AddBulkTagValue("Request", .qcmbRequest.SelectedIndex.ToString, False)
			' Same date handling as PCN510: the on-screen date is saved as its ToString text. This
			' picker sits on a different panel, so any change to the date format has to be checked
			' in both places.
			Preset.AddBulkTagValue("EffDate", .qdtpEffective.DateOnScreen.ToString, False)
			Preset.AddBulkTagValue("Format", .qcmbFormat.SelectedIndex.ToString, False)
			Preset.AddBulkTagValue("PayEvent", .qcmbPayEvents.SelectedIndex.ToString, False)
			Preset.AddBulkTagValue("SelOpt", .qcmbSelectionOption.SelectedIndex.ToString, False)
			Preset.AddBulkTagValue("PayInter", .qcmbPayInterface.SelectedIndex.ToString, False)
			Preset.AddBulkTagValue("SortOpt", .qcmbSortOption.SelectedIndex.ToString, False)
			Preset.AddBulkTagValue("Address", .qcmbAddressing.SelectedIndex.ToString, False)
			' The printer is saved as an index into the combo list, not as a printer name. If the
			' list is filled in a different order later, the saved index will point to a different
			' entry.
			Preset.AddBulkTagValue("Printer", .qcmbPrinter.SelectedIndex.ToString, False)
			Preset.AddBulkTagValue("PayNum", .qtxtPayrollNumber.Text, False)
			Preset.AddBulkTagValue("NewCont", .qcmbNewContract.SelectedIndex.ToString, False)
			' The contract-type tags keep the short names CtType1 to CtType10 even though the
			' controls here are named qtxtContractType. This keeps the tag names the same across
			' all four panels.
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
			' As on the other panels, the tenth pay-code box goes to the tag "PayCode0".
			Preset.AddBulkTagValue("PayCode0", .qtxtPayCode10.Text, False)
			' Salary schedules (SalSch1 to SalSch10) and work calendars (WrkCal1 to WrkCal10) each
			' have ten slots. Their tag numbers match the control numbers one-to-one.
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
			' Pay schedules run to twenty slots, PaySch1 to PaySch20, unlike the ten-slot lists
			' above. Adding or removing a box means adding or removing the matching tag line here.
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
			Preset.AddBulkTagValue("SSN1", .mskSSN1.Text, False)
			Preset.AddBulkTagValue("SSN2", .mskSSN2.Text, False)
			Preset.AddBulkTagValue("SSN3", .mskSSN3.Text, False)
			Preset.AddBulkTagValue("SSN4", .mskSSN4.Text, False)
			Preset.AddBulkTagValue("SSN5", .mskSSN5.Text, False)
			' The SSN mask choice is saved as an index string, after the five SSN boxes.
			Preset.AddBulkTagValue("SSNMask", .qcmbBxSsnMask.SelectedIndex.ToString, False)
			' The checkbox is saved through Checked.ToString. For a Boolean, that gives the text
			' "True" or "False", not 1 or 0.
			Preset.AddBulkTagValue("AddrChk", .qchkBackAddress.Checked.ToString, False)
			' Writes all the PCN300EG tags in one call under the key "PCN300EG". It uses the same
			' "00" and "0001" arguments as the three PCN subs above.
			Preset.SaveBulkTags(PresetSystem, "PCN300EG", "00", "0001")
		End With
	End Sub
End Class
