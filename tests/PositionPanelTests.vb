''' <summary>
''' The position panels (position control, PTA, payroll batching and cycles, STRS, seniority,
''' interfaces): each one opened as a user opens it, filled, its preset saved, cleared and brought
''' back, then submitted; the job the back end logged carries the entries. Then the checks' error
''' paths: a bad entry is refused with its message and nothing is sent.
''' </summary>
<Collection("Program")>
Public Class PositionPanelTests
    Private ReadOnly F As ProgramFixture

    Public Sub New(ByVal fixture As ProgramFixture)
        F = fixture
    End Sub

#Region " Helpers "

    ''' <summary>Opens the program as a user does (PanelSteps.Open).</summary>
    Private Function Open(ByVal key As String) As frmReport
        Return PanelSteps.Open(F, key)
    End Function

    ''' <summary>Save Preset, Clear (the probe must then be blank) and Retrieve Preset, as a user presses them.</summary>
    Private Sub PresetRoundTrip(ByVal report As frmReport, ByVal probe As Control)
        F.Ui(Sub()
                 report.tlStrpBttnSave.PerformClick()
                 report.tlStrpBttnClear.PerformClick()
                 Assert.Equal("", probe.Text.Trim)
                 report.tlStrpBttnRetrieve.PerformClick()
             End Sub)
    End Sub

    ''' <summary>Presses Submit; gives the panel's data (after the 80-character header) of the job it sent.</summary>
    Private Function Submit(ByVal report As frmReport, ByVal program As String) As String
        Dim job() As String = PanelSteps.Submit(F, report).Split(ControlChars.Tab)
        Assert.Equal(program, job(0))
        Return job(1).Substring(80)
    End Function

    ''' <summary>Makes a change, presses Submit, asserts that nothing was sent and gives the status message.</summary>
    Private Function Refused(ByVal report As frmReport, ByVal change As Action) As String
        Return PanelSteps.Refused(F, report, change)
    End Function

    Private Sub Close(ByVal report As frmReport)
        PanelSteps.Close(F, report)
    End Sub

#End Region

#Region " PCN "

    ''' <summary>
    ''' The PCN300 case shows the pattern every test here follows: it fills the panel, checks that
    ''' Save, Clear and Retrieve bring the entries back, submits, checks fixed positions of the sent
    ''' data, and then walks the refusals.
    ''' </summary>
    <Fact>
    Public Sub Pcn300SendsTheContractSelection()
        Dim report As frmReport = Open("pcn300")
        Dim p As ucPCN300 = report.PCN300
        F.Ui(Sub()
                 p.qtxtYear.Text = "24"
                 p.qtxtPayrollNumber.Text = "07"
                 p.qtxtContractType1.Text = "CT"
                 p.qtxtPaySched1.Text = "MONTH1"
                 ' Index 0 of the SSN mask combo counts as no selection: the refusal at the end of
                 ' this test sets it back to 0 and expects "Please select a SSN Mask." So index 1
                 ' is the first real choice.
                 p.qcmbBxSsnMask.SelectedIndex = 1
             End Sub)
        PresetRoundTrip(report, p.qtxtPayrollNumber)
        Dim data As String = Submit(report, "PCN300")
        ' Mid is 1-based, so this reads characters 10 and 11 of the panel data, after the
        ' 80-character header has been removed in Submit.
        Assert.Equal("24", Mid(data, 10, 2))
        ' The five characters from position 30 hold the payroll number "07", one character
        ' between, and then the contract type "CT".
        Assert.Equal("070CT", Mid(data, 30, 5))
        Assert.Contains("MONTH1", data)
        Assert.Contains("Year is required.", Refused(report, Sub() p.qtxtYear.Text = ""))
        Assert.Contains("Payroll Number is required.", Refused(report, Sub()
                                                                             ' Year is set back to "24" inside this change
                                                                             ' because the previous refusal emptied it. Without
                                                                             ' this, the Year message would come first and the
                                                                             ' Payroll Number check would not be reached.
                                                                             p.qtxtYear.Text = "24"
                                                                             p.qtxtPayrollNumber.Text = ""
                                                                         End Sub))
        Assert.Contains("Please select a SSN Mask.", Refused(report, Sub()
                                                                           ' The payroll number is put back so that the SSN
                                                                           ' mask at index 0 is the only remaining problem.
                                                                           p.qtxtPayrollNumber.Text = "07"
                                                                           p.qcmbBxSsnMask.SelectedIndex = 0
                                                                       End Sub))
        Close(report)
    End Sub

    <Fact>
    Public Sub Pcn310NeedsTheFirstSsnAndSendsIt()
        Dim report As frmReport = Open("pcn310")
        Dim p As ucPCN300 = report.PCN300
        ' On a freshly opened pcn310 panel, entering only Year leaves First SSN blank, so that
        ' check fires before any other entry is filled.
        Assert.Contains("First SSN is required.", Refused(report, Sub() p.qtxtYear.Text = "24"))
        F.Ui(Sub()
                 p.mskFirstSSN.Text = "123456789"
                 p.qtxtPayrollNumber.Text = "08"
                 p.qcmbBxSsnMask.SelectedIndex = 1
             End Sub)
        PresetRoundTrip(report, p.mskFirstSSN)
        ' The pcn310 key uses the same ucPCN300 control, so the job carries the program name
        ' PCN300, not PCN310.
        Dim data As String = Submit(report, "PCN300")
        ' The nine SSN digits come first and are followed directly by the year "24".
        Assert.StartsWith("12345678924", data)
        Close(report)
    End Sub

    <Fact>
    Public Sub Pcn300egSendsTheContractSelection()
        Dim report As frmReport = Open("pcn300eg")
        Dim p As ucPCN300EG = report.PCN300EG
        F.Ui(Sub()
                 p.qtxtYear.Text = "24"
                 p.qtxtPayrollNumber.Text = "09"
                 p.qtxtContractType1.Text = "EG"
                 p.qcmbBxSsnMask.SelectedIndex = 1
             End Sub)
        PresetRoundTrip(report, p.qtxtPayrollNumber)
        Dim data As String = Submit(report, "PCN300EG")
        Assert.Equal("24", Mid(data, 10, 2))
        Assert.Equal("090EG", Mid(data, 30, 5))
        ' Only the SSN mask is reset here, so this is the one refusal tested for the EG contract
        ' panel.
        Assert.Contains("Please select a SSN Mask.", Refused(report, Sub() p.qcmbBxSsnMask.SelectedIndex = 0))
        Close(report)
    End Sub

    <Fact>
    Public Sub Pcn310egNeedsTheFirstSsnAndSendsIt()
        Dim report As frmReport = Open("pcn310eg")
        Dim p As ucPCN300EG = report.PCN300EG
        Assert.Contains("First SSN is required.", Refused(report, Sub() p.qtxtYear.Text = "24"))
        F.Ui(Sub()
                 p.mskFirstSSN.Text = "987654321"
                 p.qtxtPayrollNumber.Text = "03"
                 p.qcmbBxSsnMask.SelectedIndex = 1
             End Sub)
        PresetRoundTrip(report, p.mskFirstSSN)
        Assert.StartsWith("98765432124", Submit(report, "PCN300EG"))
        Close(report)
    End Sub

    <Fact>
    Public Sub Pcn510SendsTheYearNamesAndCodes()
        Dim report As frmReport = Open("pcn510")
        Dim p As ucPCN510 = report.PCN510
        F.Ui(Sub()
                 p.qtxtReportTitle.Text = "PAY EVENTS"
                 p.qtxtYear.Text = "24"
                 p.qtxtNameFrom.Text = "ADAMS"
                 p.qtxtNameTo.Text = "BAKER"
                 p.qtxtPayCode1.Text = "12"
             End Sub)
        PresetRoundTrip(report, p.qtxtReportTitle)
        Dim data As String = Submit(report, "PCN510")
        ' The report title is padded to 30 characters and followed directly by the two-digit year,
        ' so a title shorter or longer than 30 would shift every later field.
        Assert.StartsWith("PAY EVENTS".PadRight(30) & "24", data)
        ' Each name bound takes 20 characters: "ADAMS" is padded to 20 and then "BAKER" follows.
        Assert.Contains("ADAMS".PadRight(20) & "BAKER", data)
        Assert.Contains("You must enter a value in the Year field.", Refused(report, Sub() p.qtxtYear.Text = ""))
        Assert.Contains("Last Name From value should come before", Refused(report, Sub()
                                                                                         p.qtxtYear.Text = "24"
                                                                                         ' With Name From "ZZ" after Name To "BAKER", the
                                                                                         ' order check refuses. Year is restored in the same
                                                                                         ' change because the previous refusal left it empty.
                                                                                         p.qtxtNameFrom.Text = "ZZ"
                                                                                     End Sub))
        Close(report)
    End Sub

    <Fact>
    Public Sub Pcn510egSendsTheYearNamesAndCodes()
        Dim report As frmReport = Open("pcn510eg")
        Dim p As ucPCN510EG = report.PCN510EG
        F.Ui(Sub()
                 p.qtxtReportTitle.Text = "EG EVENTS"
                 p.qtxtYear.Text = "24"
                 p.qtxtNameFrom.Text = "CLARK"
                 p.qtxtNameTo.Text = "DAVIS"
             End Sub)
        PresetRoundTrip(report, p.qtxtReportTitle)
        Dim data As String = Submit(report, "PCN510EG")
        Assert.StartsWith("EG EVENTS".PadRight(30) & "24", data)
        Assert.Contains("CLARK".PadRight(20) & "DAVIS", data)
        ' Here the range is broken from the other side: Name To "AA" falls before Name From
        ' "CLARK".
        Assert.Contains("Last Name From value should come before", Refused(report, Sub() p.qtxtNameTo.Text = "AA"))
        Close(report)
    End Sub

    <Fact>
    Public Sub Pcn610SendsTheYearAndNames()
        Dim report As frmReport = Open("pcn610")
        Dim p As ucPCN610 = report.PCN610
        F.Ui(Sub()
                 p.qtxtReportTitle.Text = "BALANCE"
                 p.qtxtYear.Text = "24"
                 p.qtxtNameFrom.Text = "EVANS"
                 p.qtxtNameTo.Text = "FOX"
             End Sub)
        PresetRoundTrip(report, p.qtxtReportTitle)
        Dim data As String = Submit(report, "PCN610")
        Assert.StartsWith("BALANCE".PadRight(30) & "24", data)
        Assert.Contains("EVANS".PadRight(20) & "FOX", data)
        Assert.Contains("You must enter a value in the Year field.", Refused(report, Sub() p.qtxtYear.Text = ""))
        Assert.Contains("Last Name From value should come before", Refused(report, Sub()
                                                                                         p.qtxtYear.Text = "24"
                                                                                         ' Year goes back to "24" together with the bad Name
                                                                                         ' To. Otherwise the empty-year message from the
                                                                                         ' refusal above would be reported instead.
                                                                                         p.qtxtNameTo.Text = "AA"
                                                                                     End Sub))
        Close(report)
    End Sub

    <Fact>
    Public Sub Pcn610egSendsTheYearAndNames()
        Dim report As frmReport = Open("pcn610eg")
        Dim p As ucPCN610EG = report.PCN610EG
        F.Ui(Sub()
                 p.qtxtReportTitle.Text = "EG BALANCE"
                 p.qtxtYear.Text = "24"
                 p.qtxtNameFrom.Text = "GREEN"
                 p.qtxtNameTo.Text = "HILL"
             End Sub)
        PresetRoundTrip(report, p.qtxtReportTitle)
        Dim data As String = Submit(report, "PCN610EG")
        Assert.StartsWith("EG BALANCE".PadRight(30) & "24", data)
        Assert.Contains("GREEN".PadRight(20) & "HILL", data)
        Assert.Contains("You must enter a value in the Year field.", Refused(report, Sub() p.qtxtYear.Text = ""))
        Close(report)
    End Sub

    <Fact>
    Public Sub Pcn900SendsTheYearAndCodes()
        Dim report As frmReport = Open("pcn900")
        Dim p As ucPCN900 = report.PCN900
        F.Ui(Sub()
                 p.qtxtReportTitle.Text = "LOAD PAY LINES"
                 p.qtxtYear.Text = "24"
                 p.qtxtCtrlGrp1.Text = "CG01"
             End Sub)
        PresetRoundTrip(report, p.qtxtReportTitle)
        Dim data As String = Submit(report, "PCN900")
        Assert.StartsWith("LOAD PAY LINES".PadRight(30) & "24", data)
        ' Only the presence of the control group code is checked, not its position.
        Assert.Contains("CG01", data)
        Assert.Contains("You must enter a value in the Year field.", Refused(report, Sub() p.qtxtYear.Text = ""))
        Close(report)
    End Sub

    <Fact>
    Public Sub Pcn900egSendsTheYearAndCodes()
        Dim report As frmReport = Open("pcn900eg")
        Dim p As ucPCN900EG = report.PCN900EG
        F.Ui(Sub()
                 p.qtxtReportTitle.Text = "EG PAY LINES"
                 p.qtxtYear.Text = "24"
                 p.qtxtCtrlGrp1.Text = "CG02"
             End Sub)
        PresetRoundTrip(report, p.qtxtReportTitle)
        Dim data As String = Submit(report, "PCN900EG")
        Assert.StartsWith("EG PAY LINES".PadRight(30) & "24", data)
        Assert.Contains("CG02", data)
        Assert.Contains("You must enter a value in the Year field.", Refused(report, Sub() p.qtxtYear.Text = ""))
        Close(report)
    End Sub

#End Region

#Region " PTA "

    <Fact>
    Public Sub Pta200SendsTheBatchDatesAndSchedules()
        Dim report As frmReport = Open("pta200")
        Dim p As ucPTA200 = report.PTA200
        F.Ui(Sub()
                 p.txtBatch.Text = "12"
                 ' Dates are set through DateOnScreen. In the sent data they appear as MMddyyyy,
                 ' each followed by two spaces.
                 p.qdateStart.DateOnScreen = #3/1/2024#
                 p.qdateEnd.DateOnScreen = #3/31/2024#
                 p.qtxtPaySched1.Text = "MONTH1"
             End Sub)
        PresetRoundTrip(report, p.qtxtPaySched1)
        Dim data As String = Submit(report, "PTA200")
        ' Batch "12" is zero-padded to four digits, "0012", and followed by four spaces and the
        ' two dates. The single character after them is asserted as "T" although this test never
        ' sets it.
        Assert.StartsWith("0012" & Space(4) & "03012024" & Space(2) & "03312024" & Space(2) & "T", data)
        Assert.Contains("MONTH1", data)
        ' An end date of 2/1 before the 3/1 start is refused. The earlier Submit has already
        ' consumed the valid job.
        Assert.Contains("Date To may not be less than Date From", Refused(report, Sub() p.qdateEnd.DateOnScreen = #2/1/2024#))
        Close(report)
    End Sub

    <Fact>
    Public Sub Pta210SendsTheBatchTypeAndTitle()
        Dim report As frmReport = Open("pta210")
        Dim p As ucPTA210 = report.PTA210
        ' The empty-batch refusal is checked before anything is filled, so it runs on the panel's
        ' opening state.
        Assert.Contains("Batch is required", Refused(report, Sub() p.txtBatch.Text = ""))
        F.Ui(Sub()
                 p.txtBatch.Text = "34"
                 p.qcmbTransactionType.SelectedValue = "A"
                 p.qtxtBxTitle.Text = "ADDED ONLY"
             End Sub)
        PresetRoundTrip(report, p.txtBatch)
        ' Batch "34" becomes "0034" and is followed by four spaces. The transaction type "A" sits
        ' directly in front of the title, which is padded to 30.
        Assert.StartsWith("0034" & Space(4) & "A" & "ADDED ONLY".PadRight(30), Submit(report, "PTA210"))
        Close(report)
    End Sub

    <Fact>
    Public Sub Pta400SendsTheBatchYearAndTitle()
        Dim report As frmReport = Open("pta400")
        Dim p As ucPTA400 = report.PTA400
        ' A one-character year "2" fails the two-digit check.
        Assert.Contains("Fiscal Year must be two digits", Refused(report, Sub() p.qtxtYear.Text = "2"))
        F.Ui(Sub()
                 p.qtxtYear.Text = "24"
                 p.txtBatch.Text = "56"
                 p.qtxtBxTitle.Text = "POST BATCH"
             End Sub)
        PresetRoundTrip(report, p.txtBatch)
        ' Batch "56" becomes "0056" and is followed directly by year "24" and the 30-wide title.
        ' The trailing "1" is not set by this test.
        Assert.StartsWith("005624" & "POST BATCH".PadRight(30) & "1", Submit(report, "PTA400"))
        Close(report)
    End Sub

    <Fact>
    Public Sub Pta910SendsTheBatchRange()
        Dim report As frmReport = Open("pta910")
        Dim p As ucPTA910 = report.PTA910
        Assert.Contains("Batch From is required", Refused(report, Sub() p.qtxtFrom.Text = ""))
        ' From "9" and To "8" are compared as a range and refused, whatever their text width.
        Assert.Contains("Batch From may not be greater than Batch To", Refused(report, Sub()
                                                                                            p.qtxtFrom.Text = "9"
                                                                                            p.qtxtTo.Text = "8"
                                                                                        End Sub))
        F.Ui(Sub()
                 p.qtxtFrom.Text = "3"
                 p.qtxtTo.Text = "40"
             End Sub)
        PresetRoundTrip(report, p.qtxtTo)
        ' Exact equality proves that the job holds only the two zero-padded batches: "3" becomes
        ' "0003" and "40" becomes "0040".
        Assert.Equal("00030040", Submit(report, "PTA910"))
        Close(report)
    End Sub

#End Region

#Region " PY, PYB, PYC "

    <Fact>
    Public Sub Py1011SendsTheYearPeriodAndPayCodes()
        Dim report As frmReport = Open("py1011")
        Dim p As ucPY1011 = report.PY1011
        ' The year is shortened to one character first. The next refusal fixes it to "24" and so
        ' moves on to the missing pay period.
        Assert.Contains("Year must be two digits", Refused(report, Sub() p.qtxtYear.Text = "2"))
        Assert.Contains("Please select a Pay Period", Refused(report, Sub() p.qtxtYear.Text = "24"))
        F.Ui(Sub()
                 ' The pay period is chosen by value, "05", which shows up right after the year in
                 ' the sent data.
                 p.cmbPayPeriod.SelectedValue = "05"
                 p.qtxtPayCode1.Text = "RG"
                 p.qtxtPayCode2.Text = "OT"
                 p.chkModifyCreatePaylines.Checked = True
             End Sub)
        PresetRoundTrip(report, p.qtxtPayCode2)
        Dim data As String = Submit(report, "PY1011")
        ' Year "24", period "05" and the two pay codes "RG" and "OT" sit back to back at the
        ' start, with no padding between the codes.
        Assert.StartsWith("2405RGOT", data)
        ' The ticked Modify/Create Paylines box is sent as "Y" at character 15.
        Assert.Equal("Y", Mid(data, 15, 1))
        Close(report)
    End Sub

    <Fact>
    Public Sub Pyb005SendsTitleAndYear()
        Dim report As frmReport = Open("pyb005")
        Dim p As ucPYB000 = report.PYB000
        ' An empty year also fails the two-digit check, not a separate required check.
        Assert.Contains("Fiscal Year must be two digits", Refused(report, Sub() p.qtxtBxYr.Text = ""))
        F.Ui(Sub()
                 p.qtxtBxRepTitle3.Text = "BATCH DEFS"
                 p.qtxtBxYr.Text = "25"
             End Sub)
        PresetRoundTrip(report, p.qtxtBxRepTitle3)
        ' Exact equality shows that this panel sends only the 30-wide title and the year.
        Assert.Equal("BATCH DEFS".PadRight(30) & "25", Submit(report, "PYB005"))
        Close(report)
    End Sub

    <Fact>
    Public Sub Pyb100And110SendTheBatchRangeAndSites()
        ' Both keys open the same ucPYB010 control. Each job is checked under its key in upper
        ' case.
        For Each key As String In {"pyb100", "pyb110"}
            Dim report As frmReport = Open(key)
            Dim p As ucPYB010 = report.PYB010
            Assert.Contains("Batch From may not be greater than Batch To", Refused(report, Sub()
                                                                                                p.txtBatchFrom.Text = "20"
                                                                                                ' These From and To values are refused here. To
                                                                                                ' stays "10" for the successful submit below, which
                                                                                                ' sets only From.
                                                                                                p.txtBatchTo.Text = "10"
                                                                                            End Sub))
            F.Ui(Sub()
                     p.qtxtBxRepTitle3.Text = "BATCHES " & key
                     p.qcmbMode.SelectedValue = "C"
                     p.txtBatchFrom.Text = "5"
                     ' Item(1, 0) is column 1, row 0 of the sites grid. The site "0001" appears
                     ' four spaces after the batch range.
                     p.qgrdSites.Item(1, 0).Value = "0001"
                 End Sub)
            PresetRoundTrip(report, p.qtxtBxRepTitle3)
            ' "00050010" is Batch From 5 and Batch To 10, each zero-padded to four digits. The
            ' "10" comes from the refused change above. "24" is not entered by this test.
            Assert.StartsWith(("BATCHES " & key).PadRight(30) & "24C00050010" & Space(4) & "0001", Submit(report, key.ToUpper))
            Close(report)
        Next
    End Sub

    <Fact>
    Public Sub Pyb200SendsDatesCodesAndOption()
        Dim report As frmReport = Open("pyb200")
        Dim p As ucPYB200 = report.PYB200
        F.Ui(Sub()
                 p.qtxtBxRepTitle3.Text = "TRANSACTIONS"
                 p.qcmbSort.SelectedValue = "2"
                 p.qdateTransactionFrom.DateOnScreen = #7/1/2024#
                 p.qdateTransactionTo.DateOnScreen = #7/31/2024#
                 p.qtxtCode1.Text = "AB"
                 p.qcmbOption.SelectedValue = "U"
             End Sub)
        PresetRoundTrip(report, p.qtxtBxRepTitle3)
        ' Sort "2" follows the year. Then, after eight spaces, come both dates as MMddyyyy with no
        ' gap, code "AB", 18 spaces and option "U".
        Assert.StartsWith("TRANSACTIONS".PadRight(30) & "242" & Space(8) & "0701202407312024AB" & Space(18) & "U", Submit(report, "PYB200"))
        ' June 1 falls before the July 1 start, so the range is refused.
        Assert.Contains("Date To may not be less than Date From", Refused(report, Sub() p.qdateTransactionTo.DateOnScreen = #6/1/2024#))
        Close(report)
    End Sub

    <Fact>
    Public Sub Pyb400SendsTheLoadOptionAndSchedule()
        ' The pay schedules the start loads for input-file=pyb400 (once: a second load throws).
        F.Ui(Sub() If EntryPoint._PayScheduleDataTable.Rows.Count = 0 Then EntryPoint.GetPayScheduleRecords(EntryPoint._MySocketProxy))
        Dim report As frmReport = Open("pyb400")
        Dim p As ucPYB400 = report.PYB400
        ' The Function form of the fixture call returns the chosen schedule's value, so the
        ' expected job can be built from whatever list was loaded.
        Dim schedule As String = F.Ui(Function()
                                          p.qtxtBxRpTitle.Text = "BATCH UPDATE"
                                          p.qcmbLoadOption.SelectedValue = "2"
                                          ' The last schedule is picked by index because the list
                                          ' contents come from the load above and are not fixed in
                                          ' the test.
                                          p.qcmbPaySchedule.SelectedIndex = p.qcmbPaySchedule.Items.Count - 1
                                          p.qchkUseW4.Checked = True
                                          Return CStr(p.qcmbPaySchedule.SelectedValue)
                                      End Function)
        PresetRoundTrip(report, p.qtxtBxRpTitle)
        ' The schedule value is padded to 6 characters, and the ticked W-4 box adds the closing
        ' "Y". Exact equality means nothing else follows.
        Assert.Equal("BATCH UPDATE".PadRight(30) & "242" & schedule.PadRight(6) & "Y", Submit(report, "PYB400"))
        ' A non-digit year "x" fails the same two-digit check as a short year.
        Assert.Contains("Fiscal Year must be two digits", Refused(report, Sub() p.txtFiscalYear.Text = "x"))
        Close(report)
    End Sub

    <Fact>
    Public Sub Pyc010SendsTitleAndSort()
        Dim report As frmReport = Open("pyc010")
        Dim p As ucPYC010 = report.PYC010
        F.Ui(Sub()
                 p.qtxtBxRpTitle.Text = "CYCLES"
                 ' The last sort option is taken, and its value is read back afterwards for the
                 ' expected string.
                 p.qcmbBxSort.SelectedIndex = p.qcmbBxSort.Items.Count - 1
             End Sub)
        Dim sort As String = F.Ui(Function() CStr(p.qcmbBxSort.SelectedValue))
        PresetRoundTrip(report, p.qtxtBxRpTitle)
        ' The pyc010 panel's job is checked under the program name PYC100.
        Assert.Equal("CYCLES".PadRight(30) & "01" & sort, Submit(report, "PYC100"))
        Close(report)
    End Sub

    <Fact>
    Public Sub PycftdSendsDistrictDatesAndMode()
        Dim report As frmReport = Open("pycftd")
        Dim p As ucPYCFTD = report.PYCFTD
        ' Clearing Date From on a fresh panel triggers the required-date message before anything
        ' else is filled.
        Assert.Contains("Date From is required", Refused(report, Sub() p.qdateDateFrom.ClearDate()))
        F.Ui(Sub()
                 p.qtxtBxRpTitle.Text = "CANCELED"
                 p.qdateDateFrom.DateOnScreen = #8/1/2024#
                 p.qdateDateTo.DateOnScreen = #8/15/2024#
                 p.qchckBxTerm.Checked = True
             End Sub)
        PresetRoundTrip(report, p.qtxtBxRpTitle)
        ' The ticked term box makes the last character "Y". The two date fields each carry two
        ' trailing spaces, as on the other panels.
        Assert.Equal("CANCELED".PadRight(30) & "05" & "08012024" & Space(2) & "08152024" & Space(2) & "RY", Submit(report, "PYCFTD"))
        Assert.Contains("Date To may not be less than Date From", Refused(report, Sub() p.qdateDateTo.DateOnScreen = #7/1/2024#))
        ' Clear puts back the user's district and report-only mode.
        F.Ui(Sub()
                 p.qcmbDistrict.SelectedIndex = 0
                 ' District index 0 and option "U" are set only so that Clear has something to
                 ' reset. The expected string below repeats "05" and "R" from the first submit.
                 p.qcmbBxReport.SelectedValue = "U"
                 report.tlStrpBttnClear.PerformClick()
                 ' Title and dates are entered again because Clear blanks them, as
                 ' PresetRoundTrip's blank-probe check already showed for the title.
                 p.qtxtBxRpTitle.Text = "CANCELED"
                 p.qdateDateFrom.DateOnScreen = #8/1/2024#
                 p.qdateDateTo.DateOnScreen = #8/15/2024#
             End Sub)
        ' This differs from the first job only in the last character, "N" instead of "Y", because
        ' the term box is not ticked again after Clear.
        Assert.Equal("CANCELED".PadRight(30) & "05" & "08012024" & Space(2) & "08152024" & Space(2) & "RN", Submit(report, "PYCFTD"))
        Close(report)
    End Sub

    <Fact>
    Public Sub PycsubNeedsACycleAndAReportAndKeepsItsPreset()
        Dim report As frmReport = Open("pycsub")
        Dim p As ucPYCSUB = report.PYCSUB
        ' Index -1 leaves no cycle selected.
        Assert.Contains("Please select a report cycle", Refused(report, Sub() p.qcmbRepCycle.SelectedIndex = -1))
        F.Ui(Sub() p.qcmbRepCycle.SelectedIndex = p.qcmbRepCycle.Items.Count - 1)
        Dim cycle As String = F.Ui(Function() CStr(p.qcmbRepCycle.SelectedValue))
        ' With a cycle chosen, only the title is added and no report is ticked, so submitting
        ' stops at the report-selection check.
        Assert.Contains("You must select at least one (1) report", Refused(report, Sub() p.qtxtBxRepTitle.Text = "CYCLE JOBS"))
        PresetRoundTrip(report, p.qtxtBxRepTitle)
        ' No successful submit happens in this test. It only checks that the preset brought back
        ' both the title and the chosen cycle value.
        Assert.Equal("CYCLE JOBS" & cycle, F.Ui(Function() p.qtxtBxRepTitle.Text & CStr(p.qcmbRepCycle.SelectedValue)))
        Close(report)
    End Sub

    <Fact>
    Public Sub PyreptSendsTitleDatesAndSorts()
        Dim report As frmReport = Open("pyrept")
        Dim p As ucPYREPT = report.PYREPT
        ' Clearing the start date on the fresh panel gives the required-date refusal.
        Assert.Contains("Start Date is required", Refused(report, Sub() p.qdateStart.ClearDate()))
        F.Ui(Sub()
                 p.qtxtBxRpTitle.Text = "LABOR HISTORY"
                 p.qdateStart.DateOnScreen = #7/1/2024#
                 p.qdateEnd.DateOnScreen = #6/30/2025#
             End Sub)
        ' "??" is not an accepted sort entry. The next line empties it again so the submit below
        ' can pass.
        Assert.Contains("Invalid Sort value", Refused(report, Sub() p.qtxtSort1.Text = "??"))
        F.Ui(Sub() p.qtxtSort1.Text = "")
        PresetRoundTrip(report, p.qtxtBxRpTitle)
        Dim data As String = Submit(report, "PYREPT")
        Assert.StartsWith("LABOR HISTORY".PadRight(30), data)
        ' This panel sends its dates as yyyyMMdd with no gap, unlike the MMddyyyy format of the
        ' other panels.
        Assert.Contains("2024070120250630", data)
        Close(report)
    End Sub

    <Fact>
    Public Sub PyxretymSendsYearAndMonth()
        Dim report As frmReport = Open("pyxretym")
        Dim p As ucPYXRETYM = report.PYXRETYM
        F.Ui(Sub()
                 ' A four-digit year and a one-digit month are entered. The month is zero-padded
                 ' in the job to give "202403".
                 p.qtxtYear.Text = "2024"
                 p.qtxtmonth.Text = "3"
             End Sub)
        PresetRoundTrip(report, p.qtxtmonth)
        Assert.Equal("202403", Submit(report, "PYXRETYM"))
        Close(report)
    End Sub

#End Region

#Region " SBF, SEN, SMF, SML "

    <Fact>
    Public Sub SbfdtrSendsTheDateRange()
        Dim report As frmReport = Open("sbfdtr")
        Dim p As ucSBFDTR = report.SBFDTR
        F.Ui(Sub()
                 p.qdateFrom.DateOnScreen = #9/1/2024#
                 p.qdateTo.DateOnScreen = #9/30/2024#
             End Sub)
        ' A date control serves as the probe here, so Clear must leave the date picker's text
        ' empty for the round trip to pass.
        PresetRoundTrip(report, p.qdateFrom)
        ' The sbfdtr panel's job is checked under the program name SUBFDTR. Both dates are
        ' MMddyyyy with no gap and nothing else follows.
        Assert.Equal("0901202409302024", Submit(report, "SUBFDTR"))
        Assert.Contains("Date To may not be less than Date From", Refused(report, Sub() p.qdateTo.DateOnScreen = #8/1/2024#))
        ' This refusal comes after the bad end date, so clearing Date From must yield the required
        ' message even while the range is also wrong.
        Assert.Contains("Date From is required", Refused(report, Sub() p.qdateFrom.ClearDate()))
        Close(report)
    End Sub

    <Fact>
    Public Sub SbfuplSendsBatchTranCodeDatesAndOption()
        ' The batches the start loads for input-file=sbfupl.
        F.Ui(Sub() EntryPoint.GetPayBatch(EntryPoint._MySocketProxy, TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear))
        Dim report As frmReport = Open("sbfupl")
        Dim p As ucSBFUPL = report.SBFUPL
        F.Ui(Sub()
                 ' Batch and transaction code are typed into the qtbCode1 boxes inside the
                 ' UcMFBatch1 and UcMFTranCode1 controls.
                 p.UcMFBatch1.qtbCode1.Text = "12"
                 p.UcMFTranCode1.qtbCode1.Text = "TC"
                 p.qdateFrom.DateOnScreen = #10/1/2024#
                 p.qdateTo.DateOnScreen = #10/31/2024#
                 p.qcmbLoadOption.SelectedIndex = p.qcmbLoadOption.Items.Count - 1
             End Sub)
        ' The load option value is read back after the last item is selected, so the expected job
        ' follows the list's actual contents.
        Dim load As String = F.Ui(Function() CStr(p.qcmbLoadOption.SelectedValue))
        PresetRoundTrip(report, p.qdateFrom)
        ' Batch "12" is sent as "0012", and code "TC" is padded to four characters, "TC  ". After
        ' them come the two dates and the load option. The leading seven characters are not
        ' entered by this test.
        Assert.Equal("0052024" & "0012" & "TC  " & "1001202410312024" & load, Submit(report, "SUBFUPL"))
        Assert.Contains("Date To may not be less than Date From", Refused(report, Sub() p.qdateTo.DateOnScreen = #9/1/2024#))
        Close(report)
    End Sub

    <Fact>
    Public Sub Sen100SendsTitleAndCodes()
        Dim report As frmReport = Open("sen100")
        Dim p As UcSEN100 = report.SEN100
        F.Ui(Sub()
                 p.TxtReportTitle.Text = "SENIORITY"
                 p.TxtJobCode1.Text = "123"
                 p.TxtBU1.Text = "7"
             End Sub)
        PresetRoundTrip(report, p.TxtReportTitle)
        Dim data As String = Submit(report, "SEN100")
        ' Job code "123" is zero-padded to six digits and follows the 30-wide title directly.
        Assert.StartsWith("SENIORITY".PadRight(30) & "000123", data)
        ' Bargaining unit "7" is zero-padded to "07" at characters 211 and 212 of the panel data.
        Assert.Equal("07", Mid(data, 211, 2))
        Assert.Contains("Date To may not be less than Date From", Refused(report, Sub()
                                                                                       p.DtpRptDateFrom.DateOnScreen = #5/1/2024#
                                                                                       ' Both report dates are set inside the change, with
                                                                                       ' the To date a month before the From date.
                                                                                       p.DtpRptDateTo.DateOnScreen = #4/1/2024#
                                                                                   End Sub))
        Close(report)
    End Sub

    <Fact>
    Public Sub Sen200SendsYearDateAndJobCodes()
        Dim report As frmReport = Open("sen200")
        Dim p As ucSEN200 = report.SEN200
        ' Entering only the year leaves the effective date empty, so that check fires first.
        Assert.Contains("Effective Date is required", Refused(report, Sub() p.qtxtBxYr.Text = "24"))
        F.Ui(Sub()
                 p.qtxtBxRpTitle.Text = "JOB SENIORITY"
                 p.qdateEffectiveDate.DateOnScreen = #7/1/2024#
                 p.qtxtJobCodeFrom1.Text = "100"
                 p.qtxtJobCodeTo1.Text = "200"
             End Sub)
        PresetRoundTrip(report, p.qtxtBxRpTitle)
        Dim data As String = Submit(report, "SEN200")
        ' The effective date is sent as yyyyMMdd right after year "24".
        Assert.StartsWith("JOB SENIORITY".PadRight(30) & "24" & "20240701", data)
        ' Each job code bound is zero-padded to six digits, and From and To are adjacent.
        Assert.Contains("000100000200", data)
        ' From "300" exceeds the To "200" entered above, so the range check refuses.
        Assert.Contains("Job Code From may not be greater than Job Code To", Refused(report, Sub() p.qtxtJobCodeFrom1.Text = "300"))
        ' The job code From is still "300" after the previous refusal. This test expects the year
        ' message for the one-digit "2", so it fires at least ahead of the job-code range.
        Assert.Contains("Year must be two digits", Refused(report, Sub() p.qtxtBxYr.Text = "2"))
        Close(report)
    End Sub

    <Fact>
    Public Sub Smf100To300SendTitleAndRunMode()
        ' All three keys share ucSMF100, and each iteration opens, checks and closes its own
        ' report.
        For Each key As String In {"smf100", "smf200", "smf300"}
            Dim report As frmReport = Open(key)
            Dim p As ucSMF100 = report.SMF100
            F.Ui(Sub()
                     p.qtxtBxRpTitle.Text = "MATCH " & key
                     p.qcmbRunMode.SelectedIndex = p.qcmbRunMode.Items.Count - 1
                 End Sub)
            ' Only smf300 is expected to send the run mode. For smf100 and smf200 the job ends
            ' after the 30-wide title.
            Dim mode As String = F.Ui(Function() If(key = "smf300", CStr(p.qcmbRunMode.SelectedValue), ""))
            PresetRoundTrip(report, p.qtxtBxRpTitle)
            Assert.Equal(("MATCH " & key).PadRight(30) & mode, Submit(report, key.ToUpper))
            Close(report)
        Next
    End Sub

    <Fact>
    Public Sub SmfbmrSendsTheTitle()
        Dim report As frmReport = Open("smfbmr")
        Dim p As ucSMFBMR = report.SMFBMR
        F.Ui(Sub() p.qtxtBxRpTitle.Text = "RESPONSE FILE")
        PresetRoundTrip(report, p.qtxtBxRpTitle)
        ' Exact equality shows that this panel's job is the padded title and nothing more.
        Assert.Equal("RESPONSE FILE".PadRight(30), Submit(report, "SMFBMR"))
        Close(report)
    End Sub

    <Fact>
    Public Sub SmloadSendsTheFileAndOptions()
        Dim report As frmReport = Open("smload")
        Dim p As ucSMLOAD = report.SMLOAD
        ' The empty file name is refused before any entry is made.
        Assert.Contains("Recon File Name is required", Refused(report, Sub() p.qtxtBxFile.Text = ""))
        F.Ui(Sub()
                 p.qtxtBxFile.Text = "STRSMATCH"
                 p.qtxtBxRpTitle.Text = "LOAD MATCH"
                 p.qcmbBlankEmp.SelectedIndex = p.qcmbBlankEmp.Items.Count - 1
                 p.qcmbDeleteExisting.SelectedIndex = p.qcmbDeleteExisting.Items.Count - 1
             End Sub)
        ' Both option values are read after the last item of each combo is selected, and they are
        ' concatenated in the order the job carries them.
        Dim options As String = F.Ui(Function() CStr(p.qcmbBlankEmp.SelectedValue) & CStr(p.qcmbDeleteExisting.SelectedValue))
        PresetRoundTrip(report, p.qtxtBxFile)
        ' The file name and the title are each padded to 30, and the two options follow.
        Assert.Equal("STRSMATCH".PadRight(30) & "LOAD MATCH".PadRight(30) & options, Submit(report, "SMLOAD"))
        Close(report)
    End Sub

#End Region

#Region " VLD, XPI "

    ''' <summary>Fills the entries VLD010, VLD011 and VLD015 share, walks their check's error paths, then submits.</summary>
    Private Function VldSubmit(ByVal key As String, ByVal histFile As String) As String
        Dim report As frmReport = Open(key)
        ' box finds a control by name anywhere under the form, searching child controls too, and
        ' takes the first match. A missing name throws an index error instead of returning
        ' Nothing.
        Dim box As Func(Of String, Control) = Function(name) report.Controls.Find(name, True)(0)
        ' histFile names the panel's history-file box. vld010 passes qtxtPYHistFile, while vld011
        ' and vld015 pass qtxtBenHistFile.
        Assert.Contains("Payroll History File is required", Refused(report, Sub() box(histFile).Text = ""))
        ' Filling the file name while the processing month is still blank moves the refusal on to
        ' the month check.
        Assert.Contains("Processing Month is required", Refused(report, Sub() box(histFile).Text = "PH2409"))
        F.Ui(Sub()
                 box("qtxtProcMonth").Text = "9"
                 box("qtxtProcYear").Text = "24"
                 box("qtxtCycleB").Text = "1"
                 box("qtxtCycle0").Text = "2"
                 box("qtxtMo0").Text = "8"
                 box("qtxtBxRpTitle").Text = "DEDUCTIONS " & key
                 ' Cycle To is set to "2" here, so the From of "3" in the next refusal breaks the
                 ' range.
                 box("qtxtDedProcTo").Text = "2"
             End Sub)
        Assert.Contains("Cycle From may not be greater than Cycle To", Refused(report, Sub() box("qtxtDedProcFrom").Text = "3"))
        ' Raising To to "4" makes the range 3 to 4, which is expected as "0304" after the title.
        F.Ui(Sub() box("qtxtDedProcTo").Text = "4")
        PresetRoundTrip(report, box("qtxtBxRpTitle"))
        Dim data As String = Submit(report, key.ToUpper)
        ' The report is closed before the content checks, so a failed assertion below does not
        ' leave the panel open.
        Close(report)
        ' Processing month "9" and year "24" are expected together as "0924".
        Assert.Contains("0924", data)
        ' The expected text pairs "01" from qtxtCycleB "1" with "0208", built from the "2" and "8"
        ' typed into qtxtCycle0 and qtxtMo0, and four spaces between.
        Assert.Contains("01" & Space(4) & "0208", data)
        Assert.Contains(("DEDUCTIONS " & key).PadRight(30) & "0304", data)
        ' The history file "PH2409" is padded to eight characters and ends the job.
        Assert.EndsWith("PH2409  ", data)
        Return data
    End Function

    <Fact>
    Public Sub Vld010SendsMonthCyclesAndFile()
        ' vld010 names its history-file box qtxtPYHistFile. The other two VLD keys use
        ' qtxtBenHistFile.
        VldSubmit("vld010", "qtxtPYHistFile")
    End Sub

    <Fact>
    Public Sub Vld011SendsMonthCyclesAndFile()
        VldSubmit("vld011", "qtxtBenHistFile")
    End Sub

    <Fact>
    Public Sub Vld015SendsMonthCyclesAndFile()
        VldSubmit("vld015", "qtxtBenHistFile")
    End Sub

    <Fact>
    Public Sub Xpi200SendsTitleAndPayrollId()
        Dim report As frmReport = Open("xpi200")
        Dim p As ucXPI200 = report.XPI200
        ' The empty payroll ID is refused on the fresh panel.
        Assert.Contains("Payroll ID is required", Refused(report, Sub() p.txtPayrollID.Text = ""))
        F.Ui(Sub()
                 p.qtxtBxTitle.Text = "PROOF"
                 p.txtPayrollID.Text = "P123"
             End Sub)
        PresetRoundTrip(report, p.txtPayrollID)
        ' The job is the 30-wide title followed directly by the payroll ID, with nothing after it.
        Assert.Equal("PROOF".PadRight(30) & "P123", Submit(report, "XPI200"))
        Close(report)
    End Sub

    <Fact>
    Public Sub Xpi410SendsTitlePayrollIdAndOptions()
        Dim report As frmReport = Open("xpi410")
        Dim p As ucXPI410 = report.XPI410
        Assert.Contains("Payroll ID is required", Refused(report, Sub() p.txtPayrollID.Text = ""))
        Dim options As String = F.Ui(Function()
                                         p.qtxtBxTitle.Text = "IMPORT"
                                         p.txtPayrollID.Text = "P456"
                                         ' Each of the three combos is set to its last item. Their
                                         ' values are then joined in the order sort, rollup,
                                         ' detail option to form the expected tail of the job.
                                         For Each c As ComboBox In {p.qcmbSort, p.qcmbRollup, p.qcmbDetailOption}
                                             c.SelectedIndex = c.Items.Count - 1
                                         Next
                                         Return CStr(p.qcmbSort.SelectedValue) & CStr(p.qcmbRollup.SelectedValue) & CStr(p.qcmbDetailOption.SelectedValue)
                                     End Function)
        PresetRoundTrip(report, p.txtPayrollID)
        Assert.Equal("IMPORT".PadRight(30) & "P456" & options, Submit(report, "XPI410"))
        Close(report)
    End Sub

    <Fact>
    Public Sub Xpir10ListsTheStandInsHeadersAndSendsTheTickedOne()
        Dim report As frmReport = Open("xpir10")
        Dim p As ucXPIR10 = report.XPIR10
        ' headers reads the colId cell of every grid row and joins the values with commas. This
        ' lets the loaded list be compared as one string.
        Dim headers As Func(Of String) = Function() String.Join(",", p.grdResults.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells("colId").Value)))
        Assert.Contains("Date From is required", Refused(report, Sub() p.qdtpPayDateFrom.ClearDate()))
        ' Only after both pay dates are set and ValidateChildren runs is the grid expected to list
        ' ids 2 and 3.
        Assert.Equal("2,3", F.Ui(Function()
                                     p.qdtpPayDateFrom.DateOnScreen = #7/1/2024#
                                     p.qdtpPayDateTo.DateOnScreen = #9/30/2024#
                                     report.ValidateChildren()
                                     Return headers()
                                 End Function))
        ' Each refusal from here on repairs the previous problem and exposes the next one: no
        ' output chosen, then no SSN mask, then no payroll ticked.
        Assert.Contains("Select Create Report and/or Create File", Refused(report, Sub() p.qchkCreateReport.Checked = False))
        Assert.Contains("Please select a SSN Mask", Refused(report, Sub() p.qchkCreateReport.Checked = True))
        Assert.Contains("You must select at least one (1) payroll", Refused(report, Sub() p.qcmbBxSsnMask.SelectedIndex = 1))
        F.Ui(Sub() p.qtxtBxRepTitle.Text = "RETIREMENT")
        PresetRoundTrip(report, p.qtxtBxRepTitle)
        ' Bringing back the dates does not reload the list; changing one does.
        F.Ui(Sub()
                 ' Moving the To date to October 31 and validating again refreshes the grid before
                 ' a row is ticked.
                 p.qdtpPayDateTo.DateOnScreen = #10/31/2024#
                 report.ValidateChildren()
                 ' Row index 1, the second listed row, is ticked in the colSelected column. It is
                 ' the one selection the job is expected to carry.
                 p.grdResults.Item("colSelected", 1).Value = True
             End Sub)
        Dim data As String = Submit(report, "XPIR10")
        ' Only the fixed leading characters are checked here, followed by eight spaces. Their
        ' meaning is not spelled out in this test.
        Assert.StartsWith("05253   " & Space(8), data)
        Assert.Contains("01" & "RETIREMENT".PadRight(30), data)
        ' This panel sends its dates as MM/dd/yyyy with slashes, and the To date carries the
        ' October 31 change made after the preset round trip.
        Assert.Contains("07/01/202410/31/2024", data)
        Close(report)
    End Sub

#End Region

End Class
