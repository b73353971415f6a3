' Copies the current settings of five report-option user controls hosted on this form into the
' shared preset store, one method per report. Each method reads its control's text boxes, masked
' boxes, check box and list selections. It turns each value into a string, passes it with a fixed
' tag name to Declarations.Preset.AddBulkTagValue, and ends with a single SaveBulkTags call. That
' call names Declarations.PresetSystem, a report identifier and the fixed arguments "00" and
' "0001". The methods share only the Declarations.Preset object and the child controls, so they do
' not depend on each other and can be called in any order. Within a method, every AddBulkTagValue
' call comes before its SaveBulkTags call, so the values staged there are the ones that save can
' write.
Imports System.Data.SqlClient
Imports QSSNETBase.PrRangeBase
Imports QSSNETShared
Imports QSSNETShared.General
Imports QSSNETShared.Shared
Imports TELTANORNetRestClients.clsPayPeriod

Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

#Region " Save Data in Preset System "

#Region "Procedure - SavePcn310EG"
    ''' <summary>
    ''' Saves the PCN300EG control's settings under report identifier "PCN310EG", not "PCN300EG", so
    ''' code that reads these settings back has to use "PCN310EG".
    ''' </summary>
    Public Sub SavePcn310EG()
        ' Every value below is read from this one child control instance, so the saved preset
        ' reflects whatever is on screen at the moment of the call, whether or not it has been
        ' validated.
        Dim ctl As ucPCN300EG = Me.PCN300EG

        ' Text properties are stored exactly as shown, including any mask characters or blanks,
        ' and the third argument is False in every call in these methods.
        Declarations.Preset.AddBulkTagValue("FirstSSN", ctl.mskFirstSSN.Text, False)
        Declarations.Preset.AddBulkTagValue("Year", ctl.qtxtYear.Text, False)
        ' List choices are stored as their zero-based position, not their displayed text. A
        ' request list with its third entry selected saves "2", so reordering or inserting list
        ' items changes what already-saved presets mean.
        Declarations.Preset.AddBulkTagValue("Request", ctl.qcmbRequest.SelectedIndex.ToString, False)
        ' The date is stored through the ToString of DateOnScreen, so the stored text follows that
        ' value's default string form rather than a fixed date format.
        Declarations.Preset.AddBulkTagValue("EffDate", ctl.qdtpEffective.DateOnScreen.ToString, False)
        Declarations.Preset.AddBulkTagValue("Format", ctl.qcmbFormat.SelectedIndex.ToString, False)
        Declarations.Preset.AddBulkTagValue("PayEvent", ctl.qcmbPayEvents.SelectedIndex.ToString, False)
        Declarations.Preset.AddBulkTagValue("SelOpt", ctl.qcmbSelectionOption.SelectedIndex.ToString, False)
        Declarations.Preset.AddBulkTagValue("PayInter", ctl.qcmbPayInterface.SelectedIndex.ToString, False)
        Declarations.Preset.AddBulkTagValue("SortOpt", ctl.qcmbSortOption.SelectedIndex.ToString, False)
        Declarations.Preset.AddBulkTagValue("Address", ctl.qcmbAddressing.SelectedIndex.ToString, False)
        Declarations.Preset.AddBulkTagValue("Printer", ctl.qcmbPrinter.SelectedIndex.ToString, False)
        Declarations.Preset.AddBulkTagValue("PayNum", ctl.qtxtPayrollNumber.Text, False)
        Declarations.Preset.AddBulkTagValue("NewCont", ctl.qcmbNewContract.SelectedIndex.ToString, False)
        Declarations.Preset.AddBulkTagValue("SSN1", ctl.mskSSN1.Text, False)
        Declarations.Preset.AddBulkTagValue("SSN2", ctl.mskSSN2.Text, False)
        Declarations.Preset.AddBulkTagValue("SSN3", ctl.mskSSN3.Text, False)
        Declarations.Preset.AddBulkTagValue("SSN4", ctl.mskSSN4.Text, False)
        Declarations.Preset.AddBulkTagValue("SSN5", ctl.mskSSN5.Text, False)
        ' SSNMask is saved with the other list positions, after the five SSN text boxes.
        Declarations.Preset.AddBulkTagValue("SSNMask", ctl.qcmbBxSsnMask.SelectedIndex.ToString, False)
        ' Boolean.ToString yields "True" or "False", so a ticked box is saved as "True" and any
        ' reader has to parse those words rather than 1 or 0.
        Declarations.Preset.AddBulkTagValue("AddrChk", ctl.qchkBackAddress.Checked.ToString(), False)

        ' One SaveBulkTags call per method hands all staged tags to the store under this report
        ' identifier. The "00" and "0001" arguments are identical in all five methods, and only
        ' the identifier string tells the reports apart.
        Declarations.Preset.SaveBulkTags(Declarations.PresetSystem, "PCN310EG", "00", "0001")
    End Sub
#End Region

#Region "Procedure - SavePCN510EG"
    ''' <summary>
    ''' Saves the PCN510EG control's settings under report identifier "PCN510EG". The method covers
    ''' a title, year, first-SSN, list choices, a name range, and ten-slot groups of contract types,
    ''' pay codes and control groups, ending with five SSN boxes.
    ''' </summary>
    Public Sub SavePCN510EG()
        Dim ctl As ucPCN510EG = Me.PCN510EG

        ' The tag names here, such as Title, Year and SortOpt, also appear in the other methods.
        ' They are told apart only by the report identifier given to SaveBulkTags at the end.
        Declarations.Preset.AddBulkTagValue("Title", ctl.qtxtReportTitle.Text, False)
        Declarations.Preset.AddBulkTagValue("Year", ctl.qtxtYear.Text, False)
        Declarations.Preset.AddBulkTagValue("FirstSSN", ctl.mskFirstSSN.Text, False)
        ' These list controls are named qcbo rather than the qcmb of PCN300EG, but the values are
        ' saved the same way, as SelectedIndex text.
        Declarations.Preset.AddBulkTagValue("Request", ctl.qcboRequest.SelectedIndex.ToString, False)
        Declarations.Preset.AddBulkTagValue("EffDate", ctl.qdatEffective.DateOnScreen.ToString, False)
        Declarations.Preset.AddBulkTagValue("SortOpt", ctl.qcboSort.SelectedIndex.ToString, False)
        Declarations.Preset.AddBulkTagValue("BalSel", ctl.qcboBalanceSel.SelectedIndex.ToString, False)
        Declarations.Preset.AddBulkTagValue("LockSel", ctl.qcboLockedSel.SelectedIndex.ToString, False)
        Declarations.Preset.AddBulkTagValue("LoadSel", ctl.qcboLoadedSel.SelectedIndex.ToString, False)
        ' NameFrom and NameTo are saved as two separate raw strings, and no check is made here
        ' that the first sorts before the second.
        Declarations.Preset.AddBulkTagValue("NameFrom", ctl.qtxtNameFrom.Text, False)
        Declarations.Preset.AddBulkTagValue("NameTo", ctl.qtxtNameTo.Text, False)
        ' Ten contract-type boxes map one-to-one onto tags CtType1 through CtType10. An empty box
        ' is saved as its empty text, so the count of tags stays at ten.
        Declarations.Preset.AddBulkTagValue("CtType1", ctl.qtxtContType1.Text, False)
        Declarations.Preset.AddBulkTagValue("CtType2", ctl.qtxtContType2.Text, False)
        Declarations.Preset.AddBulkTagValue("CtType3", ctl.qtxtContType3.Text, False)
        Declarations.Preset.AddBulkTagValue("CtType4", ctl.qtxtContType4.Text, False)
        Declarations.Preset.AddBulkTagValue("CtType5", ctl.qtxtContType5.Text, False)
        Declarations.Preset.AddBulkTagValue("CtType6", ctl.qtxtContType6.Text, False)
        Declarations.Preset.AddBulkTagValue("CtType7", ctl.qtxtContType7.Text, False)
        Declarations.Preset.AddBulkTagValue("CtType8", ctl.qtxtContType8.Text, False)
        Declarations.Preset.AddBulkTagValue("CtType9", ctl.qtxtContType9.Text, False)
        Declarations.Preset.AddBulkTagValue("CtType10", ctl.qtxtContType10.Text, False)
        ' Pay code boxes 1 to 9 map to tags PayCode1 to PayCode9 with matching digits.
        Declarations.Preset.AddBulkTagValue("PayCode1", ctl.qtxtPayCode1.Text, False)
        Declarations.Preset.AddBulkTagValue("PayCode2", ctl.qtxtPayCode2.Text, False)
        Declarations.Preset.AddBulkTagValue("PayCode3", ctl.qtxtPayCode3.Text, False)
        Declarations.Preset.AddBulkTagValue("PayCode4", ctl.qtxtPayCode4.Text, False)
        Declarations.Preset.AddBulkTagValue("PayCode5", ctl.qtxtPayCode5.Text, False)
        Declarations.Preset.AddBulkTagValue("PayCode6", ctl.qtxtPayCode6.Text, False)
        Declarations.Preset.AddBulkTagValue("PayCode7", ctl.qtxtPayCode7.Text, False)
        Declarations.Preset.AddBulkTagValue("PayCode8", ctl.qtxtPayCode8.Text, False)
        Declarations.Preset.AddBulkTagValue("PayCode9", ctl.qtxtPayCode9.Text, False)
        ' The tenth pay code box is stored under tag "PayCode0", not "PayCode10". Code that reads
        ' these tags back must use that name, unlike CtType10 and CtrGrp10, which keep the
        ' two-digit suffix.
        Declarations.Preset.AddBulkTagValue("PayCode0", ctl.qtxtPayCode10.Text, False)
        ' Control group boxes 1 to 10 are saved under CtrGrp1 to CtrGrp10. The tag prefix is
        ' "CtrGrp" while the control prefix is qtxtCtrlGrp.
        Declarations.Preset.AddBulkTagValue("CtrGrp1", ctl.qtxtCtrlGrp1.Text, False)
        Declarations.Preset.AddBulkTagValue("CtrGrp2", ctl.qtxtCtrlGrp2.Text, False)
        Declarations.Preset.AddBulkTagValue("CtrGrp3", ctl.qtxtCtrlGrp3.Text, False)
        Declarations.Preset.AddBulkTagValue("CtrGrp4", ctl.qtxtCtrlGrp4.Text, False)
        Declarations.Preset.AddBulkTagValue("CtrGrp5", ctl.qtxtCtrlGrp5.Text, False)
        Declarations.Preset.AddBulkTagValue("CtrGrp6", ctl.qtxtCtrlGrp6.Text, False)
        Declarations.Preset.AddBulkTagValue("CtrGrp7", ctl.qtxtCtrlGrp7.Text, False)
        Declarations.Preset.AddBulkTagValue("CtrGrp8", ctl.qtxtCtrlGrp8.Text, False)
        Declarations.Preset.AddBulkTagValue("CtrGrp9", ctl.qtxtCtrlGrp9.Text, False)
        Declarations.Preset.AddBulkTagValue("CtrGrp10", ctl.qtxtCtrlGrp10.Text, False)
        ' Five masked SSN boxes are saved as SSN1 to SSN5 in the same order as in the other PCN
        ' methods.
        Declarations.Preset.AddBulkTagValue("SSN1", ctl.mskSSN1.Text, False)
        Declarations.Preset.AddBulkTagValue("SSN2", ctl.mskSSN2.Text, False)
        Declarations.Preset.AddBulkTagValue("SSN3", ctl.mskSSN3.Text, False)
        Declarations.Preset.AddBulkTagValue("SSN4", ctl.mskSSN4.Text, False)
        Declarations.Preset.AddBulkTagValue("SSN5", ctl.mskSSN5.Text, False)

        ' Writes the staged PCN510EG values under report identifier "PCN510EG".
        Declarations.Preset.SaveBulkTags(Declarations.PresetSystem, "PCN510EG", "00", "0001")
    End Sub
#End Region

#Region "Procedure - SavePCN610EG"
    ''' <summary>
    ''' Saves the PCN610EG control under report identifier "PCN610EG". It matches the PCN510EG tag
    ''' set except that it has no request, effective date, locked or loaded selections, and it adds
    ''' a NextPay text value.
    ''' </summary>
    Public Sub SavePCN610EG()
        Dim ctl As ucPCN610EG = Me.PCN610EG

        Declarations.Preset.AddBulkTagValue("Title", ctl.qtxtReportTitle.Text, False)
        Declarations.Preset.AddBulkTagValue("Year", ctl.qtxtYear.Text, False)
        Declarations.Preset.AddBulkTagValue("FirstSSN", ctl.mskFirstSSN.Text, False)
        Declarations.Preset.AddBulkTagValue("SortOpt", ctl.qcboSort.SelectedIndex.ToString, False)
        ' NextPay is saved as raw text between the sort and balance selections. The position of
        ' the call does not affect the save, because each value goes under its own tag name.
        Declarations.Preset.AddBulkTagValue("NextPay", ctl.qtxtNextPay.Text, False)
        Declarations.Preset.AddBulkTagValue("BalSel", ctl.qcboBalanceSel.SelectedIndex.ToString, False)
        Declarations.Preset.AddBulkTagValue("NameFrom", ctl.qtxtNameFrom.Text, False)
        Declarations.Preset.AddBulkTagValue("NameTo", ctl.qtxtNameTo.Text, False)
        Declarations.Preset.AddBulkTagValue("CtType1", ctl.qtxtContType1.Text, False)
        Declarations.Preset.AddBulkTagValue("CtType2", ctl.qtxtContType2.Text, False)
        Declarations.Preset.AddBulkTagValue("CtType3", ctl.qtxtContType3.Text, False)
        Declarations.Preset.AddBulkTagValue("CtType4", ctl.qtxtContType4.Text, False)
        Declarations.Preset.AddBulkTagValue("CtType5", ctl.qtxtContType5.Text, False)
        Declarations.Preset.AddBulkTagValue("CtType6", ctl.qtxtContType6.Text, False)
        Declarations.Preset.AddBulkTagValue("CtType7", ctl.qtxtContType7.Text, False)
        Declarations.Preset.AddBulkTagValue("CtType8", ctl.qtxtContType8.Text, False)
        Declarations.Preset.AddBulkTagValue("CtType9", ctl.qtxtContType9.Text, False)
        Declarations.Preset.AddBulkTagValue("CtType10", ctl.qtxtContType10.Text, False)
        Declarations.Preset.AddBulkTagValue("PayCode1", ctl.qtxtPayCode1.Text, False)
        Declarations.Preset.AddBulkTagValue("PayCode2", ctl.qtxtPayCode2.Text, False)
        Declarations.Preset.AddBulkTagValue("PayCode3", ctl.qtxtPayCode3.Text, False)
        Declarations.Preset.AddBulkTagValue("PayCode4", ctl.qtxtPayCode4.Text, False)
        Declarations.Preset.AddBulkTagValue("PayCode5", ctl.qtxtPayCode5.Text, False)
        Declarations.Preset.AddBulkTagValue("PayCode6", ctl.qtxtPayCode6.Text, False)
        Declarations.Preset.AddBulkTagValue("PayCode7", ctl.qtxtPayCode7.Text, False)
        Declarations.Preset.AddBulkTagValue("PayCode8", ctl.qtxtPayCode8.Text, False)
        Declarations.Preset.AddBulkTagValue("PayCode9", ctl.qtxtPayCode9.Text, False)
        ' As in SavePCN510EG, the tenth pay code box is saved as "PayCode0", so both reports use
        ' the same tag name for that slot.
        Declarations.Preset.AddBulkTagValue("PayCode0", ctl.qtxtPayCode10.Text, False)
        Declarations.Preset.AddBulkTagValue("CtrGrp1", ctl.qtxtCtrlGrp1.Text, False)
        Declarations.Preset.AddBulkTagValue("CtrGrp2", ctl.qtxtCtrlGrp2.Text, False)
        Declarations.Preset.AddBulkTagValue("CtrGrp3", ctl.qtxtCtrlGrp3.Text, False)
        Declarations.Preset.AddBulkTagValue("CtrGrp4", ctl.qtxtCtrlGrp4.Text, False)
        Declarations.Preset.AddBulkTagValue("CtrGrp5", ctl.qtxtCtrlGrp5.Text, False)
        Declarations.Preset.AddBulkTagValue("CtrGrp6", ctl.qtxtCtrlGrp6.Text, False)
        Declarations.Preset.AddBulkTagValue("CtrGrp7", ctl.qtxtCtrlGrp7.Text, False)
        Declarations.Preset.AddBulkTagValue("CtrGrp8", ctl.qtxtCtrlGrp8.Text, False)
        Declarations.Preset.AddBulkTagValue("CtrGrp9", ctl.qtxtCtrlGrp9.Text, False)
        Declarations.Preset.AddBulkTagValue("CtrGrp10", ctl.qtxtCtrlGrp10.Text, False)
        Declarations.Preset.AddBulkTagValue("SSN1", ctl.mskSSN1.Text, False)
        Declarations.Preset.AddBulkTagValue("SSN2", ctl.mskSSN2.Text, False)
        Declarations.Preset.AddBulkTagValue("SSN3", ctl.mskSSN3.Text, False)
        Declarations.Preset.AddBulkTagValue("SSN4", ctl.mskSSN4.Text, False)
        Declarations.Preset.AddBulkTagValue("SSN5", ctl.mskSSN5.Text, False)

        ' Writes the staged PCN610EG values under report identifier "PCN610EG".
        Declarations.Preset.SaveBulkTags(Declarations.PresetSystem, "PCN610EG", "00", "0001")
    End Sub
#End Region

#Region "Procedure - SavePCN900EG"
    ''' <summary>
    ''' Saves the PCN900EG control under report identifier "PCN900EG", keeping only title, year, one
    ''' list choice, the three ten-slot groups and the five SSN boxes.
    ''' </summary>
    Public Sub SavePCN900EG()
        Dim ctl As ucPCN900EG = Me.PCN900EG

        Declarations.Preset.AddBulkTagValue("Title", ctl.qtxtReportTitle.Text, False)
        Declarations.Preset.AddBulkTagValue("Year", ctl.qtxtYear.Text, False)
        ' The selection of the qcboRun list is saved under tag "SortOpt", so the stored value is
        ' that list's item position.
        Declarations.Preset.AddBulkTagValue("SortOpt", ctl.qcboRun.SelectedIndex.ToString, False)
        ' The contract type, pay code and control group blocks repeat the exact tag naming of the
        ' PCN510EG and PCN610EG methods, including "PayCode0" for the tenth pay code.
        Declarations.Preset.AddBulkTagValue("CtType1", ctl.qtxtContType1.Text, False)
        Declarations.Preset.AddBulkTagValue("CtType2", ctl.qtxtContType2.Text, False)
        Declarations.Preset.AddBulkTagValue("CtType3", ctl.qtxtContType3.Text, False)
        Declarations.Preset.AddBulkTagValue("CtType4", ctl.qtxtContType4.Text, False)
        Declarations.Preset.AddBulkTagValue("CtType5", ctl.qtxtContType5.Text, False)
        Declarations.Preset.AddBulkTagValue("CtType6", ctl.qtxtContType6.Text, False)
        Declarations.Preset.AddBulkTagValue("CtType7", ctl.qtxtContType7.Text, False)
        Declarations.Preset.AddBulkTagValue("CtType8", ctl.qtxtContType8.Text, False)
        Declarations.Preset.AddBulkTagValue("CtType9", ctl.qtxtContType9.Text, False)
        Declarations.Preset.AddBulkTagValue("CtType10", ctl.qtxtContType10.Text, False)
        Declarations.Preset.AddBulkTagValue("PayCode1", ctl.qtxtPayCode1.Text, False)
        Declarations.Preset.AddBulkTagValue("PayCode2", ctl.qtxtPayCode2.Text, False)
        Declarations.Preset.AddBulkTagValue("PayCode3", ctl.qtxtPayCode3.Text, False)
        Declarations.Preset.AddBulkTagValue("PayCode4", ctl.qtxtPayCode4.Text, False)
        Declarations.Preset.AddBulkTagValue("PayCode5", ctl.qtxtPayCode5.Text, False)
        Declarations.Preset.AddBulkTagValue("PayCode6", ctl.qtxtPayCode6.Text, False)
        Declarations.Preset.AddBulkTagValue("PayCode7", ctl.qtxtPayCode7.Text, False)
        Declarations.Preset.AddBulkTagValue("PayCode8", ctl.qtxtPayCode8.Text, False)
        Declarations.Preset.AddBulkTagValue("PayCode9", ctl.qtxtPayCode9.Text, False)
        Declarations.Preset.AddBulkTagValue("PayCode0", ctl.qtxtPayCode10.Text, False)
        Declarations.Preset.AddBulkTagValue("CtrGrp1", ctl.qtxtCtrlGrp1.Text, False)
        Declarations.Preset.AddBulkTagValue("CtrGrp2", ctl.qtxtCtrlGrp2.Text, False)
        Declarations.Preset.AddBulkTagValue("CtrGrp3", ctl.qtxtCtrlGrp3.Text, False)
        Declarations.Preset.AddBulkTagValue("CtrGrp4", ctl.qtxtCtrlGrp4.Text, False)
        Declarations.Preset.AddBulkTagValue("CtrGrp5", ctl.qtxtCtrlGrp5.Text, False)
        Declarations.Preset.AddBulkTagValue("CtrGrp6", ctl.qtxtCtrlGrp6.Text, False)
        Declarations.Preset.AddBulkTagValue("CtrGrp7", ctl.qtxtCtrlGrp7.Text, False)
        Declarations.Preset.AddBulkTagValue("CtrGrp8", ctl.qtxtCtrlGrp8.Text, False)
        Declarations.Preset.AddBulkTagValue("CtrGrp9", ctl.qtxtCtrlGrp9.Text, False)
        Declarations.Preset.AddBulkTagValue("CtrGrp10", ctl.qtxtCtrlGrp10.Text, False)
        Declarations.Preset.AddBulkTagValue("SSN1", ctl.mskSSN1.Text, False)
        Declarations.Preset.AddBulkTagValue("SSN2", ctl.mskSSN2.Text, False)
        Declarations.Preset.AddBulkTagValue("SSN3", ctl.mskSSN3.Text, False)
        Declarations.Preset.AddBulkTagValue("SSN4", ctl.mskSSN4.Text, False)
        Declarations.Preset.AddBulkTagValue("SSN5", ctl.mskSSN5.Text, False)

        ' Writes the staged PCN900EG values under report identifier "PCN900EG".
        Declarations.Preset.SaveBulkTags(Declarations.PresetSystem, "PCN900EG", "00", "0001")
    End Sub
#End Region

#Region "Procedure - SaveVLD010"
    ''' <summary>
    ''' Saves the VLD010 control under report identifier "VLD010". It covers a file name, three list
    ''' choices, a processing month and year, eleven cycle/month/year triples, a title and a
    ''' DedFrom/DedTo pair.
    ''' </summary>
    Public Sub SaveVLD010()
        Dim ctl As ucVLD010 = Me.VLD010

        ' PYHist holds the file text as typed, with no path or existence check here.
        Declarations.Preset.AddBulkTagValue("PYHist", ctl.qtxtPYHistFile.Text, False)
        ' The two VD lists are saved as item positions, so a choice of the first entry is stored
        ' as "0".
        Declarations.Preset.AddBulkTagValue("EmpeVD", ctl.qcmbLoadEmployeeVD.SelectedIndex.ToString, False)
        Declarations.Preset.AddBulkTagValue("EmprVD", ctl.qcmbLoadEmployerVD.SelectedIndex.ToString, False)
        ' The list named qcbmLoadStatDed is saved under tag "LoadSD" as its selected position.
        Declarations.Preset.AddBulkTagValue("LoadSD", ctl.qcbmLoadStatDed.SelectedIndex.ToString, False)
        ' Month and year are stored as separate text values, for example "3" and "2024" under
        ' ProcMnth and ProcYear, with no range or date check here.
        Declarations.Preset.AddBulkTagValue("ProcMnth", ctl.qtxtProcMonth.Text, False)
        Declarations.Preset.AddBulkTagValue("ProcYear", ctl.qtxtProcYear.Text, False)
        ' The "B" triple comes first, then numbered triples 0 through 9. Each triple saves Cycle,
        ' Mo and Year tags from matching text boxes, eleven triples in all.
        Declarations.Preset.AddBulkTagValue("CycleB", ctl.qtxtCycleB.Text, False)
        Declarations.Preset.AddBulkTagValue("MoB", ctl.qtxtMoB.Text, False)
        Declarations.Preset.AddBulkTagValue("YearB", ctl.qtxtYearB.Text, False)
        ' Triple 0 through triple 9 repeat the same pattern with the digit as suffix, so Cycle0
        ' pairs with Mo0 and Year0.
        Declarations.Preset.AddBulkTagValue("Cycle0", ctl.qtxtCycle0.Text, False)
        Declarations.Preset.AddBulkTagValue("Mo0", ctl.qtxtMo0.Text, False)
        Declarations.Preset.AddBulkTagValue("Year0", ctl.qtxtYear0.Text, False)
        Declarations.Preset.AddBulkTagValue("Cycle1", ctl.qtxtCycle1.Text, False)
        Declarations.Preset.AddBulkTagValue("Mo1", ctl.qtxtMo1.Text, False)
        Declarations.Preset.AddBulkTagValue("Year1", ctl.qtxtYear1.Text, False)
        Declarations.Preset.AddBulkTagValue("Cycle2", ctl.qtxtCycle2.Text, False)
        Declarations.Preset.AddBulkTagValue("Mo2", ctl.qtxtMo2.Text, False)
        Declarations.Preset.AddBulkTagValue("Year2", ctl.qtxtYear2.Text, False)
        Declarations.Preset.AddBulkTagValue("Cycle3", ctl.qtxtCycle3.Text, False)
        Declarations.Preset.AddBulkTagValue("Mo3", ctl.qtxtMo3.Text, False)
        Declarations.Preset.AddBulkTagValue("Year3", ctl.qtxtYear3.Text, False)
        Declarations.Preset.AddBulkTagValue("Cycle4", ctl.qtxtCycle4.Text, False)
        Declarations.Preset.AddBulkTagValue("Mo4", ctl.qtxtMo4.Text, False)
        Declarations.Preset.AddBulkTagValue("Year4", ctl.qtxtYear4.Text, False)
        Declarations.Preset.AddBulkTagValue("Cycle5", ctl.qtxtCycle5.Text, False)
        Declarations.Preset.AddBulkTagValue("Mo5", ctl.qtxtMo5.Text, False)
        Declarations.Preset.AddBulkTagValue("Year5", ctl.qtxtYear5.Text, False)
        Declarations.Preset.AddBulkTagValue("Cycle6", ctl.qtxtCycle6.Text, False)
        Declarations.Preset.AddBulkTagValue("Mo6", ctl.qtxtMo6.Text, False)
        Declarations.Preset.AddBulkTagValue("Year6", ctl.qtxtYear6.Text, False)
        Declarations.Preset.AddBulkTagValue("Cycle7", ctl.qtxtCycle7.Text, False)
        Declarations.Preset.AddBulkTagValue("Mo7", ctl.qtxtMo7.Text, False)
        Declarations.Preset.AddBulkTagValue("Year7", ctl.qtxtYear7.Text, False)
        Declarations.Preset.AddBulkTagValue("Cycle8", ctl.qtxtCycle8.Text, False)
        Declarations.Preset.AddBulkTagValue("Mo8", ctl.qtxtMo8.Text, False)
        Declarations.Preset.AddBulkTagValue("Year8", ctl.qtxtYear8.Text, False)
        Declarations.Preset.AddBulkTagValue("Cycle9", ctl.qtxtCycle9.Text, False)
        Declarations.Preset.AddBulkTagValue("Mo9", ctl.qtxtMo9.Text, False)
        Declarations.Preset.AddBulkTagValue("Year9", ctl.qtxtYear9.Text, False)
        ' The title tag here is read from qtxtBxRpTitle rather than qtxtReportTitle as in the PCN
        ' methods, but is still saved under "Title".
        Declarations.Preset.AddBulkTagValue("Title", ctl.qtxtBxRpTitle.Text, False)
        ' DedFrom and DedTo are stored as two raw strings with no ordering check between them.
        Declarations.Preset.AddBulkTagValue("DedFrom", ctl.qtxtDedProcFrom.Text, False)
        Declarations.Preset.AddBulkTagValue("DedTo", ctl.qtxtDedProcTo.Text, False)

        ' Writes the staged VLD010 values under report identifier "VLD010", with the same "00" and
        ' "0001" arguments as the other saves.
        Declarations.Preset.SaveBulkTags(Declarations.PresetSystem, "VLD010", "00", "0001")
    End Sub
#End Region

#End Region

End Class
