''' <summary>The payroll panels (personnel actions, assignments, payroll, reprints) as a user opens and submits them.</summary>
<Collection("Program")>
Public Class PayrollPanelTests
    ''' <summary>
    ''' Holds the fixture passed to the constructor; every helper and test reaches the running
    ''' program, its job log and its status bar only through this field.
    ''' </summary>
    Private ReadOnly F As ProgramFixture

    ''' <summary>
    ''' xUnit builds a new instance of the class for each test, so this runs before every test and
    ''' stores the fixture it is given.
    ''' </summary>
    Public Sub New(ByVal fixture As ProgramFixture)
        F = fixture
    End Sub

    ''' <summary>Fills the panel, presses Submit and gives the job line the back end logged ("" when none).</summary>
    Private Function Submit(ByVal report As frmReport, Optional ByVal fill As Action = Nothing) As String
        ' Takes the job log's length before the click so that afterwards only a longer log counts
        ' as a new job. If Submit logs nothing, the caller gets "" and its Contains checks fail.
        Dim count As Integer = F.JobLog.Length
        ' The fill action and the Submit click go through a single F.Ui call, so the values the
        ' fill sets are still in place when Submit reads them.
        F.Ui(Sub()
                 If fill IsNot Nothing Then fill()
                 report.tlStrpBttnSubmit.PerformClick()
             End Sub)
        ' Reads the log again after the click. If more than one line was added, only the last line
        ' is returned.
        Dim log() As String = F.JobLog
        Return If(log.Length > count, log.Last, "")
    End Function

    ''' <summary>Fills a bad entry, presses Submit: the status bar shows the message and nothing is sent.</summary>
    Private Sub Refused(ByVal report As frmReport, ByVal message As String, ByVal fill As Action)
        ' Uses the same length snapshot as Submit, so the later equality check proves that the
        ' refused click added no job line.
        Dim count As Integer = F.JobLog.Length
        ' The status text is read in the same call that fills the panel and clicks, so it belongs
        ' to this click. The filled values stay on the panel afterwards, and later steps in a test
        ' build on them.
        Dim status As String = F.Ui(Function()
                                        fill()
                                        report.tlStrpBttnSubmit.PerformClick()
                                        Return F.StatusMessage(report)
                                    End Function)
        ' xUnit's StartsWith takes the expected start first, so the status bar only has to begin
        ' with the message. That lets a caller pass the first part of a long message.
        Assert.StartsWith(message, status)
        Assert.Equal(count, F.JobLog.Length)
    End Sub

    ''' <summary>Save Preset, Clear, Retrieve Preset: gives what the read-back shows after the retrieve.</summary>
    Private Function PresetRoundTrip(ByVal report As frmReport, ByVal readBack As Func(Of String)) As String
        ' Reads the value before Save, so the test has something to compare after the retrieve.
        Dim saved As String = F.Ui(readBack)
        F.Ui(Sub() report.tlStrpBttnSave.PerformClick())
        F.Ui(Sub() report.tlStrpBttnClear.PerformClick())
        ' Checks that Clear really changed the value, so a retrieve that did nothing cannot pass.
        ' The value a caller saves must therefore differ from what Clear leaves behind.
        Assert.NotEqual(saved, F.Ui(readBack))
        F.Ui(Sub() report.tlStrpBttnRetrieve.PerformClick())
        ' The caller compares this result with the value it saved. Each click runs in its own F.Ui
        ' call, so each one finishes before the next starts.
        Return F.Ui(readBack)
    End Function

    ''' <summary>Opens the report (from the tree, or as input-file=key) and waits until its panel has loaded.</summary>
    Private Function Open(ByVal key As String, ByVal panel As String, Optional ByVal fromTree As Boolean = True) As frmReport
        ' Closes every report left open by an earlier test so that the report being opened is the
        ' only frmReport. ToArray takes a copy first, because closing a form removes it from
        ' OpenForms while the loop is still running.
        F.Ui(Sub()
                 For Each left As frmReport In Application.OpenForms.OfType(Of frmReport).ToArray
                     left.Close()
                 Next
             End Sub)
        ' With fromTree True the report opens through the program's tree; otherwise it opens by
        ' key through OpenReport. Callers that pass False use lower-case keys such as "paf500".
        Dim report As frmReport = If(fromTree, F.OpenFromTree(key), F.OpenReport(key))
        ' Polls until the named panel exists and its handle has been created. PanelOf is called
        ' twice, because the first call may still return Nothing.
        ProgramFixture.WaitFor(Function() F.Ui(Function() PanelOf(report, panel) IsNot Nothing AndAlso PanelOf(report, panel).Created))
        ' Lets pending window messages run, so any loading the panel does after it is created is
        ' finished before the test starts filling it.
        F.Ui(Sub() Application.DoEvents())
        Return report
    End Function

    ''' <summary>
    ''' Finds the panel by reflection on frmReport. It looks for a public or non-public instance
    ''' field of that name first and falls back to a property of the same name. If neither exists,
    ''' GetProperty returns Nothing and the GetValue call throws.
    ''' </summary>
    Private Shared Function PanelOf(ByVal report As frmReport, ByVal name As String) As Control
        Const all As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance
        Dim field As Reflection.FieldInfo = GetType(frmReport).GetField(name, all)
        Return CType(If(field IsNot Nothing, field.GetValue(report), GetType(frmReport).GetProperty(name, all).GetValue(report)), Control)
    End Function

    ''' <summary>The panel's control of that name (late bound: its Text, Value, ClearDate...).</summary>
    Private Shared Function Ctl(ByVal panel As Control, ByVal name As String) As Object
        ' Searches the panel and all its child controls. If no control has that name, Find returns
        ' an empty array and indexing it throws. The result is typed Object, so calls such as
        ' ClearDate or PerformClick on it are late bound and resolved by name at run time.
        Return panel.Controls.Find(name, True)(0)
    End Function

    Private Sub Close(ByVal report As frmReport)
        F.Ui(Sub() report.Close())
    End Sub

    ''' <summary>
    ''' Day1 and Day2 are the from and to dates most tests use. In job lines they appear as 07012024
    ''' and 09302024: month, day and four-digit year with no separators.
    ''' </summary>
    Private Shared ReadOnly Day1 As New Date(2024, 7, 1)
    Private Shared ReadOnly Day2 As New Date(2024, 9, 30)

    <Fact>
    Public Sub Paf100SendsTheDatesAndEmployees()
        ' The panel is reached through the form's PAF100 member, which is the same name passed to
        ' Open for the wait.
        Dim report As frmReport = Open("PAF100", "PAF100")
        Dim job As String = Submit(report, Sub()
                                               report.PAF100.qdateDateFrom.Value = Day1
                                               report.PAF100.qdateDateTo.Value = Day2
                                               report.PAF100.mskSSN1.Text = "123456789"
                                           End Sub)
        Assert.Contains("paf100st.!pjsch.!pact", job)
        ' The dates go out in the order From then To, each followed by two spaces, and then the
        ' first SSN: "07012024  09302024  123456789".
        Assert.Contains("07012024  09302024  123456789", job)
        ' The To date is moved before the From date that Submit left at Day1. The status must
        ' report the order error, and no job line is added.
        Refused(report, "Date To may not be less than Date From", Sub() report.PAF100.qdateDateTo.Value = New Date(2024, 6, 1))
        Close(report)
    End Sub

    <Fact>
    Public Sub Paf300SendsTheRunTypeAndEffectiveDate()
        Dim report As frmReport = Open("PAF300", "PAF300")
        ' Clearing the effective date is the only change, so the required-date check is the one
        ' expected to refuse.
        Refused(report, "Effective Date is required", Sub() report.PAF300.qdateEffectiveDate.ClearDate())
        Dim job As String = Submit(report, Sub()
                                               report.PAF300.qdateEffectiveDate.Value = Day1
                                               report.PAF300.qtxtSalSched1.Text = "7"
                                           End Sub)
        ' In this prefix the effective date Day1 comes right after one character that follows the
        ' fixed run of spaces.
        Assert.Contains("paf300st.!pjsch.!pact         107012024  ", job)
        Assert.Contains("07012024  ", job)
        Assert.Contains("07", job)
        Close(report)
    End Sub

    <Fact>
    Public Sub Paf305SendsTheRunAndRefusesAMissingAdvanceRange()
        Dim report As frmReport = Open("PAF305", "PAF305")
        ' Only the run type is chosen; the effective date is still blank, so that check refuses
        ' first.
        Refused(report, "Effective Date is required", Sub() report.PAF305.qcmbRunType.SelectedIndex = 0)
        ' The effective date is now set to Day1, and run type index 1 with a cleared From date
        ' triggers the advance-range check instead.
        Refused(report, "Long/Step Advance From is required", Sub()
                                                                  report.PAF305.qdateEffectiveDate.Value = Day1
                                                                  report.PAF305.qcmbRunType.SelectedIndex = 1
                                                                  report.PAF305.qdateFrom.ClearDate()
                                                              End Sub)
        ' Run type goes back to index 0. The effective date Day1 set in the previous refused
        ' attempt is still on the panel, which is why the job carries 07012024 without setting it
        ' here.
        Dim job As String = Submit(report, Sub()
                                               report.PAF305.qcmbRunType.SelectedIndex = 0
                                               report.PAF305.qtxtBU1.Text = "CT"
                                           End Sub)
        Assert.Contains("paf305st.!pjsch.!pact", job)
        Assert.Contains("07012024", job)
        Assert.Contains("CT", job)
        Close(report)
    End Sub

    <Fact>
    Public Sub Paf500SendsTheDatesAndRunTypeAndKeepsItsPreset()
        Dim report As frmReport = Open("paf500", "PAF500", False)
        ' The cut-off check refuses first. The next attempt sets the cut-off to Day1 and clears
        ' the board date, so the board check refuses in its turn.
        Refused(report, "Cut-off date is required", Sub() report.PAF500.qdateCutoff.ClearDate())
        Refused(report, "Board date is required", Sub()
                                                      report.PAF500.qdateCutoff.Value = Day1
                                                      report.PAF500.qdateBoard.ClearDate()
                                                  End Sub)
        ' Only the board date is set here; the cut-off Day1 carries over from the refused attempt.
        Dim job As String = Submit(report, Sub() report.PAF500.qdateBoard.Value = Day2)
        ' Cut-off then board date, back to back: 07012024 followed by 09302024.
        Assert.Contains("paf500st.!pjsch.!pact         0701202409302024", job)
        ' ValueOnScreen shows the date with slashes, so the saved Day1 reads back as "07/01/2024".
        Assert.Equal("07/01/2024", PresetRoundTrip(report, Function() report.PAF500.qdateCutoff.ValueOnScreen))
        Close(report)
    End Sub

    <Fact>
    Public Sub Paf510SendsTheRunTypeAndKeepsItsPreset()
        Dim report As frmReport = Open("paf510", "PAF510", False)
        Dim job As String = Submit(report, Sub() report.PAF510.qcmbRunType.SelectedIndex = 1)
        ' The value to expect is read back from the combo after Submit rather than written into
        ' the test, so the check follows whatever value index 1 carries.
        Dim value As String = F.Ui(Function() CStr(report.PAF510.qcmbRunType.SelectedValue))
        ' TrimEnd drops trailing spaces, so the run type's value has to be the last text on the
        ' job line.
        Assert.EndsWith("paf510st.!pjsch.!pact         " & value, job.TrimEnd)
        Assert.Equal(value, PresetRoundTrip(report, Function() CStr(report.PAF510.qcmbRunType.SelectedValue)))
        Close(report)
    End Sub

    ''' <summary>PAT100 to PAT400 and PAT520: the title and sort go out, and the preset brings the title back.</summary>
    <Theory>
    <InlineData("PAT100")>
    <InlineData("PAT200")>
    <InlineData("PAT300")>
    <InlineData("PAT400")>
    <InlineData("PAT520")>
    Public Sub PatReportsSendTheTitleAndKeepItsPreset(ByVal program As String)
        Dim report As frmReport = Open(program, program)
        Dim panel As Control = PanelOf(report, program)
        ' PAT520 names its title box qtxtBxRpTitle; the other PAT panels use qtxtBxRepTitle. The
        ' control found here is reused by the Submit fill and by the preset read-back.
        Dim title As Control = F.Ui(Function() panel.Controls.Find(If(program = "PAT520", "qtxtBxRpTitle", "qtxtBxRepTitle"), True)(0))
        Dim job As String = Submit(report, Sub() title.Text = "ASSIGNMENTS " & program)
        ' The job line starts with the program's name in lower case followed by the same fixed
        ' suffix as the other reports.
        Assert.Contains(program.ToLower & "st.!pjsch.!pact", job)
        Assert.Contains("ASSIGNMENTS " & program, job)
        Assert.Equal("ASSIGNMENTS " & program, PresetRoundTrip(report, Function() title.Text))
        Close(report)
    End Sub

    <Theory>
    <InlineData("PAT500")>
    <InlineData("PAT510")>
    Public Sub PatMismatchReportsNeedTheCutoffDate(ByVal program As String)
        Dim report As frmReport = Open(program, program)
        Dim panel As Control = PanelOf(report, program)
        ' The cut-off control is found once and reused. ClearDate, Value and ValueOnScreen are
        ' late bound on it.
        Dim cutoff As Object = Ctl(panel, "qdtpCutoffDate")
        ' Only the cleared cut-off date is wrong at this point, so the required-date check
        ' refuses.
        Refused(report, "Cutoff Date is required", Sub() cutoff.ClearDate())
        Dim job As String = Submit(report, Sub()
                                               cutoff.Value = Day2
                                               Ctl(panel, "qtxtBxRepTitle").Text = "MISMATCH"
                                           End Sub)
        Assert.Contains(program.ToLower & "st.!pjsch.!pact", job)
        Assert.Contains("MISMATCH", job)
        ' Day2 goes out as 09302024 and shows on screen as "09/30/2024", which is what the preset
        ' read-back must return.
        Assert.Contains("09302024", job)
        Assert.Equal("09/30/2024", PresetRoundTrip(report, Function() CStr(cutoff.ValueOnScreen)))
        Close(report)
    End Sub

    ''' <summary>PAY835 and PAY836: the year and title go out, the title takes letters; a blank year is refused.</summary>
    <Theory>
    <InlineData("PAY835sd", "PAY835")>
    <InlineData("PAY836ld", "PAY836")>
    Public Sub YearToDateReportsSendTheYearAndTitle(ByVal key As String, ByVal panelName As String)
        Dim report As frmReport = Open(key, panelName)
        Dim year As Object = Ctl(PanelOf(report, panelName), "qtxtYear")
        ' A blank year is refused with a message that ends in a full stop. StartsWith matches it,
        ' full stop included.
        Refused(report, "Year is required.", Sub() year.Text = "")
        Dim job As String = Submit(report, Sub()
                                               year.Text = "24"
                                               Ctl(PanelOf(report, panelName), "qtxtBxRepTitle3").Text = "YTD RECON"
                                           End Sub)
        Assert.Contains(panelName.ToLower & "st.!pjsch.!pact         05YTD RECON", job)
        ' The title goes out padded with spaces to a fixed width, followed by the year "24".
        Assert.Contains("YTD RECON                     24", job)
        ' A single KeyPressEventArgs is kept so that its Handled flag can be read after the key
        ' has been processed.
        Dim typed As New KeyPressEventArgs("Y"c)
        ' OnKeyPress is protected on Control, so reflection calls it to raise KeyPress on the
        ' title box as if "Y" had been typed. Any handler that rejects the key would set Handled.
        F.Ui(Sub() GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Ctl(PanelOf(report, panelName), "qtxtBxRepTitle3"), {typed}))
        ' The assertion expects Handled to stay False, meaning the letter is accepted. Its message
        ' is shown only if the key was marked Handled.
        Assert.False(typed.Handled, "a letter typed into the report title is refused")
        Assert.Equal("24", PresetRoundTrip(report, Function() CStr(year.Text)))
        Close(report)
    End Sub

    <Fact>
    Public Sub Pay910SendsTheYearTitleAndOptions()
        Dim report As frmReport = Open("PAY910", "PAY910")
        Refused(report, "Year is required.", Sub() report.PAY910.qtxtYear.Text = "")
        Dim job As String = Submit(report, Sub()
                                               report.PAY910.qtxtYear.Text = "25"
                                               report.PAY910.qtxtBxRpTitle.Text = "MASS RECALC"
                                               report.PAY910.qchkIncludeTerm.Checked = True
                                           End Sub)
        ' The year comes straight after the fixed prefix. "MASS RECALC" is 11 characters plus 19
        ' spaces, a 30-character title. Any two characters follow, then Y for the checked Include
        ' Term box.
        Assert.Matches("pay910st\.!pjsch\.!pact         25MASS RECALC {19}..Y", job)
        Assert.Equal("MASS RECALC", PresetRoundTrip(report, Function() report.PAY910.qtxtBxRpTitle.Text))
        Close(report)
    End Sub

    <Fact>
    Public Sub Pay832SendsTheRangesAndRefusesAReversedQuarter()
        Dim report As frmReport = Open("PAY832sd", "PAY832")
        ' The checks fire in order: blank title first, then paid dates in reverse order, then a
        ' quarter range whose From is after its To within the same year. Each attempt keeps what
        ' the one before it set.
        Refused(report, "Report title is required.", Sub() report.PAY832.qtxtBxRpTitle.Text = "")
        Refused(report, "From Date may not be after the To Date.", Sub()
                                                                       report.PAY832.qtxtBxRpTitle.Text = "BY PAYROLL"
                                                                       report.PAY832.qdateDatePaidFrom.Value = Day2
                                                                       report.PAY832.qdateDatePaidTo.Value = Day1
                                                                   End Sub)
        ' Only the start of this long message is passed; StartsWith in Refused matches it.
        Refused(report, "Effective Year and Quarter From may not be after", Sub()
                                                                               report.PAY832.qdateDatePaidFrom.Value = Day1
                                                                               report.PAY832.qdateDatePaidTo.Value = Day2
                                                                               report.PAY832.qtxtEffectiveYearFrom.Text = "2024"
                                                                               report.PAY832.qtxtEffectiveYearTo.Text = "2024"
                                                                               report.PAY832.qtxtEffectiveQuarterFrom.Text = "3"
                                                                               report.PAY832.qtxtEffectiveQuarterTo.Text = "1"
                                                                           End Sub)
        ' With both years 2024 and quarters 3 to 4 the range is in order, and the paid dates from
        ' the previous attempt, Day1 to Day2, go out.
        Dim job As String = Submit(report, Sub() report.PAY832.qtxtEffectiveQuarterTo.Text = "4")
        Assert.Contains("pay832st.!pjsch.!pact", job)
        Assert.Contains("BY PAYROLL", job)
        Assert.Contains("07012024", job)
        Assert.Contains("09302024", job)
        Assert.Equal("2024", PresetRoundTrip(report, Function() report.PAY832.qtxtEffectiveYearFrom.Text))
        Close(report)
    End Sub

    <Fact>
    Public Sub Pay833SendsThePaidRangeAndCodes()
        Dim report As frmReport = Open("PAY833ld", "PAY833")
        Refused(report, "Paid Date To may not be less than Date From.", Sub()
                                                                            report.PAY833.qdateDatePaidFrom.Value = Day2
                                                                            report.PAY833.qdateDatePaidTo.Value = Day1
                                                                        End Sub)
        Dim job As String = Submit(report, Sub()
                                               report.PAY833.qdateDatePaidFrom.Value = Day1
                                               report.PAY833.qdateDatePaidTo.Value = Day2
                                               report.PAY833.qtxtBxRpTitle.Text = "PAY HISTORY"
                                               report.PAY833.qtxtPayCode1.Text = "RG"
                                           End Sub)
        Assert.Contains("pay833st.!pjsch.!pact", job)
        Assert.Contains("PAY HISTORY", job)
        Assert.Contains("RG", job)
        ' The tenth control group is set before PresetRoundTrip saves, so the check that follows
        ' shows Save, Clear and Retrieve also bring back the last control-group box, not only the
        ' pay code.
        F.Ui(Sub()
                 report.PAY833.qtxtCtrlGrp1.Text = "01"
                 report.PAY833.qtxtCtrlGrp10.Text = "10"
             End Sub)
        Assert.Equal("RG", PresetRoundTrip(report, Function() report.PAY833.qtxtPayCode1.Text))
        Assert.Equal("10", F.Ui(Function() report.PAY833.qtxtCtrlGrp10.Text))
        Close(report)
    End Sub

    <Fact>
    Public Sub Pay830SendsTheDateRangeAndRefusesAYearWithoutQuarter()
        Dim report As frmReport = Open("PAY830sd", "PAY830")
        ' Clearing the From paid date leaves neither a date range nor a year, and that check
        ' refuses.
        Refused(report, "Either Date Range or Effective Year must be entered.", Sub() report.PAY830.qdateDatePaidFrom.ClearDate())
        ' A year with no quarter is refused next. The Submit fill blanks the year again and uses a
        ' full date range instead.
        Refused(report, "If Effective Year is entered, Quarter must be entered.", Sub() report.PAY830.qtxtEffectiveYear.Text = "2024")
        Dim job As String = Submit(report, Sub()
                                               report.PAY830.qtxtEffectiveYear.Text = ""
                                               report.PAY830.qdateDatePaidFrom.Value = Day1
                                               report.PAY830.qdateDatePaidTo.Value = Day2
                                               report.PAY830.qtxtLastNameFrom.Text = "ADAMS"
                                               report.PAY830.qtxtLastNameTo.Text = "BAKER"
                                           End Sub)
        Assert.Contains("pay830st.!pjsch.!pact", job)
        Assert.Contains("ADAMS", job)
        Assert.Contains("BAKER", job)
        Assert.Equal("ADAMS", PresetRoundTrip(report, Function() report.PAY830.qtxtLastNameFrom.Text))
        Close(report)
    End Sub

    <Fact>
    Public Sub Pay800SendsTheSelectionsAndRefusesAnUnknownCode()
        Dim report As frmReport = Open("PAY800sd", "PAY800")
        ' A title alone does not count as a selection, so "At least one field must be entered." is
        ' shown.
        Refused(report, "At least one field must be entered.", Sub() report.PAY800.qtxtBxRpTitle.Text = "CTD TOTALS")
        Refused(report, "Invalid value", Sub() report.PAY800.qtxtFirstline1.Text = "ZZ")
        ' "GR" is accepted on the first line, so the refusal now comes from "ZZ" on the second
        ' line. Submit empties the second line and keeps "GR".
        Refused(report, "Invalid value", Sub()
                                             report.PAY800.qtxtFirstline1.Text = "GR"
                                             report.PAY800.qtxtSecondLine1.Text = "ZZ"
                                         End Sub)
        Dim job As String = Submit(report, Sub() report.PAY800.qtxtSecondLine1.Text = "")
        Assert.Contains("pay800st.!pjsch.!pact", job)
        Assert.Contains("CTD TOTALS", job)
        Assert.Contains("GR", job)
        Assert.Equal("GR", PresetRoundTrip(report, Function() report.PAY800.qtxtFirstline1.Text))
        Close(report)
    End Sub

    <Fact>
    Public Sub Pay802SendsTheSelectionsOfASecondCtdPanel()
        Dim report As frmReport = Open("pay802ld", "PAY802", False)
        Refused(report, "At least one field must be entered.", Sub() report.PAY802.qtxtBxRpTitle.Text = "CTD 802")
        ' Like PAY800: "TG" on the first line passes, "ZZ" in the ninth third-line box is refused,
        ' and Submit empties that box.
        Refused(report, "Invalid value", Sub()
                                             report.PAY802.qtxtFirstline1.Text = "TG"
                                             report.PAY802.qtxtThirdLine9.Text = "ZZ"
                                         End Sub)
        Dim job As String = Submit(report, Sub() report.PAY802.qtxtThirdLine9.Text = "")
        Assert.Contains("pay802st.!pjsch.!pact", job)
        Assert.Contains("CTD 802", job)
        Assert.Contains("TG", job)
        Assert.Equal("TG", PresetRoundTrip(report, Function() report.PAY802.qtxtFirstline1.Text))
        Close(report)
    End Sub

    <Fact>
    Public Sub Pay652SendsTheHistoryFileAndRefusesABadMonth()
        Dim report As frmReport = Open("PAY652CY", "PAY652")
        ' Month "13" is outside 01 to 12. The next attempt fixes the month to "06" but enters a
        ' one-digit year.
        Refused(report, "History File month must be 01 to 12", Sub() report.PAY652.qtxtMM.Text = "13")
        Refused(report, "History File year must be two digits", Sub()
                                                                    report.PAY652.qtxtMM.Text = "06"
                                                                    report.PAY652.qtxtYY.Text = "4"
                                                                End Sub)
        Dim job As String = Submit(report, Sub()
                                               report.PAY652.qtxtYY.Text = "24"
                                               report.PAY652.qtxtHistoryIDDigit.Text = "3"
                                           End Sub)
        Assert.Contains("pay652st.!pjsch.!pact", job)
        Assert.Contains("06", job)
        ' Year "24", month "06" and digit "3" go out joined as "24063".
        Assert.Contains("24063", job)
        Assert.Equal("24", PresetRoundTrip(report, Function() report.PAY652.qtxtYY.Text))
        Close(report)
    End Sub

    <Fact>
    Public Sub Pay698SendsTheDateRangeAndKeepsItsPreset()
        Dim report As frmReport = Open("pay698", "PAY698", False)
        ' The required From date is checked before the From-To order.
        Refused(report, "From Date is required", Sub() report.PAY698.qdtpFromDate.ClearDate())
        Refused(report, "Date To may not be less than Date From", Sub()
                                                                      report.PAY698.qdtpFromDate.Value = Day2
                                                                      report.PAY698.qdtpToDate.Value = Day1
                                                                  End Sub)
        Dim job As String = Submit(report, Sub()
                                               report.PAY698.qdtpFromDate.Value = Day1
                                               report.PAY698.qdtpToDate.Value = Day2
                                               report.PAY698.qtxtBxRpTitle.Text = "VENDOR ROSTER"
                                           End Sub)
        Assert.Contains("pay698st.!pjsch.!pact", job)
        Assert.Contains("VENDOR ROSTER", job)
        Assert.Contains("07012024", job)
        Assert.Equal("VENDOR ROSTER", PresetRoundTrip(report, Function() report.PAY698.qtxtBxRpTitle.Text))
        Close(report)
    End Sub

    <Fact>
    Public Sub Pay9sbSendsTheFiscalYearAndRefusesAOneDigitYear()
        Dim report As frmReport = Open("pay9sb", "PAY9SB", False)
        ' A one-digit fiscal year is refused, and Submit then uses "25".
        Refused(report, "Fiscal Year must be two digits", Sub() report.PAY9SB.qtxtFiscalYear.Text = "5")
        Dim job As String = Submit(report, Sub()
                                               report.PAY9SB.qtxtFiscalYear.Text = "25"
                                               report.PAY9SB.qtxtBxRpTitle.Text = "SUMMER DEFERRED"
                                           End Sub)
        Assert.Contains("pay9sbst.!pjsch.!pact", job)
        Assert.Contains("SUMMER DEFERRED", job)
        Assert.Equal("SUMMER DEFERRED", PresetRoundTrip(report, Function() report.PAY9SB.qtxtBxRpTitle.Text))
        Close(report)
    End Sub

    <Fact>
    Public Sub PayccdSendsTheEffectiveDateAndRefusesABadOne()
        Dim report As frmReport = Open("payccd", "PAYCCD", False)
        ' Month 13 makes "133124" fail as mmddyy; "070124" passes and goes out exactly as typed.
        Refused(report, "Enter the Position Effective Date as mmddyy", Sub() report.PAYCCD.txtEffDate.Text = "133124")
        Dim job As String = Submit(report, Sub() report.PAYCCD.txtEffDate.Text = "070124")
        Assert.Contains("payccdst.!pjsch.!pact", job)
        Assert.Contains("070124", job)
        Assert.Equal("070124", PresetRoundTrip(report, Function() report.PAYCCD.txtEffDate.Text))
        Close(report)
    End Sub

    <Fact>
    Public Sub PayuilSendsTheEmailAndKeepsItsPreset()
        Dim report As frmReport = Open("payuil", "PAYUIL", False)
        Dim job As String = Submit(report, Sub() report.PAYUIL.txtEmail.Text = "PAY@EXAMPLE.ORG")
        Assert.Contains("payuilst.!pjsch.!pact", job)
        Assert.Contains("PAY@EXAMPLE.ORG", job)
        ' The read-back trims the text, so spaces the box may hold after Retrieve don't affect the
        ' comparison.
        Assert.Equal("PAY@EXAMPLE.ORG", PresetRoundTrip(report, Function() report.PAYUIL.txtEmail.Text.Trim))
        Close(report)
    End Sub

    <Fact>
    Public Sub Pay580SendsTheTitleAndKeepsItsPreset()
        Dim report As frmReport = Open("PAY580", "PAY580")
        Dim job As String = Submit(report, Sub() report.PAY580.qtxtBxRpTitle.Text = "DEFERRED PAY")
        ' The title follows the fixed run of spaces directly after the prefix.
        Assert.Contains("pay580st.!pjsch.!pact         DEFERRED PAY", job)
        Assert.Equal("DEFERRED PAY", PresetRoundTrip(report, Function() report.PAY580.qtxtBxRpTitle.Text))
        Close(report)
    End Sub

    ''' <summary>PAYHEAMR, PAYGCCSC and PAYGCC: dates, fiscal year and control date go out; the control date must fall in the year.</summary>
    <Theory>
    <InlineData("PAYHEAMR", "PAYHEAMR", True)>
    <InlineData("paygccsc", "PAYGCCSC", False)>
    <InlineData("paygcc", "PAYGCC", False)>
    Public Sub CompensationFilesCheckTheFiscalYearAndControlDate(ByVal key As String, ByVal panelName As String, ByVal fromTree As Boolean)
        ' The panel and its controls are found by name with PanelOf and Ctl, because the test runs
        ' for three panels and all the calls are late bound.
        Dim report As frmReport = Open(key, panelName, fromTree)
        Dim panel As Control = PanelOf(report, panelName)
        ' The dates are set here first, so the only error left is a three-digit fiscal year.
        Refused(report, "Fiscal Year date is invalid.", Sub()
                                                            Ctl(panel, "qdateDateFrom").Value = Day1
                                                            Ctl(panel, "qdateDateTo").Value = Day2
                                                            Ctl(panel, "qtxtFiscalYear").Text = "202"
                                                        End Sub)
        ' Fiscal year "2025" with a control date in January 2023 is refused. A control date of
        ' 2024-09-15 is accepted with the same year and goes out as 20240915, year first.
        Refused(report, "Control date must be in the entered Fiscal Year.", Sub()
                                                                                Ctl(panel, "qtxtFiscalYear").Text = "2025"
                                                                                Ctl(panel, "qdateControlDate").Value = New Date(2023, 1, 15)
                                                                            End Sub)
        Dim job As String = Submit(report, Sub() Ctl(panel, "qdateControlDate").Value = New Date(2024, 9, 15))
        ' The job line carries the key in lower case. The PAT and PAY tests instead check the
        ' panel name with the fixed suffix.
        Assert.Contains(key.ToLower, job)
        Assert.Contains("2025", job)
        Assert.Contains("20240915", job)
        Close(report)
    End Sub

    ''' <summary>PAY328 and PAY329: nothing goes out before List Files has filled the history files; then they are sent.</summary>
    <Theory>
    <InlineData("PAY328SD", "PAY328")>
    <InlineData("PAY329LD", "PAY329")>
    Public Sub HistoryReportsSendTheListedHistoryFiles(ByVal key As String, ByVal panelName As String)
        Dim report As frmReport = Open(key, panelName)
        Dim panel As Control = PanelOf(report, panelName)
        ' With a title but no history files listed, the job is refused.
        Refused(report, "At least one history file must be listed.", Sub() Ctl(panel, "qtxtBxRpTitle").Text = "HISTORY " & panelName)
        Dim job As String = Submit(report, Sub()
                                               ' Entering the mnemonic and clicking List Files
                                               ' fills the history files within the same fill, so
                                               ' Submit then finds files to send.
                                               Ctl(panel, "qtxtFileMnemonic").Text = "PH"
                                               Ctl(panel, "qbttnListFiles").PerformClick()
                                           End Sub)
        Assert.Contains(panelName.ToLower & "st.!pjsch.!pact", job)
        Assert.Contains("HISTORY " & panelName, job)
        ' The job line is upper-cased before the check, so the listed file name matches whatever
        ' its letter case.
        Assert.Contains("PH240731", job.ToUpper)
        Close(report)
    End Sub

    <Fact>
    Public Sub Pay328PresetKeepsTheFirstSsnDistrict()
        Dim report As frmReport = Open("PAY328SD", "PAY328")
        Dim chosen As String = F.Ui(Function()
                                        ' The SSN tab is selected first. Picking index 1 when the
                                        ' combo stands at 0, and 0 otherwise, makes sure the user
                                        ' changed the value.
                                        report.PAY328.tabctrlReports.SelectedTab = report.PAY328.tabSSN
                                        report.PAY328.qcmbSSNDi1.SelectedIndex = If(report.PAY328.qcmbSSNDi1.SelectedIndex = 0, 1, 0)
                                        Return report.PAY328.qcmbSSNDi1.Text
                                    End Function)
        Assert.Equal(chosen, PresetRoundTrip(report, Function() report.PAY328.qcmbSSNDi1.Text))
        Close(report)
    End Sub

    <Fact>
    Public Sub Pay329ClearKeepsTheUsersDefaultSsnMask()
        Dim report As frmReport = Open("PAY329LD", "PAY329")
        F.Ui(Sub()
                 ' The mask is moved to index 0 before Clear. The expected "L" afterwards shows
                 ' that Clear resets the mask to "L" rather than leaving the index the user chose.
                 report.PAY329.qcmbBxSsnMask.SelectedIndex = 0
                 report.tlStrpBttnClear.PerformClick()
             End Sub)
        Assert.Equal("L", F.Ui(Function() report.PAY329.qcmbBxSsnMask.Text))
        Close(report)
    End Sub

    <Fact>
    Public Sub Pay021SendsTheTitleAndCodes()
        Dim report As frmReport = Open("pay021", "PAY021", False)
        Dim job As String = Submit(report, Sub()
                                               report.PAY021.txtReportTitle.Text = "ACH MULTI DD"
                                               report.PAY021.TxtBU1.Text = "CT"
                                           End Sub)
        Assert.Contains("pay021st.!pjsch.!pact         ACH MULTI DD", job)
        Assert.Contains("CT", job)
        ' The title is trimmed on read-back, as with the e-mail in PAYUIL.
        Assert.Equal("ACH MULTI DD", PresetRoundTrip(report, Function() report.PAY021.txtReportTitle.Text.Trim))
        Close(report)
    End Sub

    ''' <summary>The pre-list family: the district, year, pay name, pay date and a checked report go out.</summary>
    <Theory>
    <InlineData("PAYSUB", "PAYSUB1")>
    <InlineData("PAYSHC", "PAYSHC")>
    <InlineData("PAY500", "PAY500")>
    <InlineData("PAYSLP", "PAYSLP")>
    Public Sub PrelistReportsSendThePayrollAndReports(ByVal key As String, ByVal panelName As String)
        Dim report As frmReport = Open(key, panelName)
        ' All four panels in this family are ucPaysub, so one cast gives typed access to the
        ' shared controls.
        Dim panel As ucPaysub = CType(PanelOf(report, panelName), ucPaysub)
        ' Blanking the year on PAYSLP fails the year check. On the other three panels the district
        ' check refuses first.
        Refused(report, If(key = "PAYSLP", "Invalid year", "Please select a district"), Sub() panel.qtxtBxYr.Text = "")
        Dim job As String = Submit(report, Sub()
                                               ' PAYSLP skips the action combo; the other panels
                                               ' take action index 4.
                                               If key <> "PAYSLP" Then panel.qcmbBxAction.SelectedIndex = 4
                                               panel.qtbCntrlPaySub1.SelectedIndex = 1
                                               ' Focus is put on the year box before typing and
                                               ' then moved to the pay name combo. The year box
                                               ' therefore loses focus, and whatever runs when it
                                               ' is left runs before the pay name is chosen.
                                               panel.qtxtBxYr.Focus()
                                               panel.qtxtBxYr.Text = "24"
                                               panel.qcmbBxPayName.Focus()
                                               panel.qcmbBxPayName.SelectedIndex = 1
                                               panel.qdtpPayDate.Value = Day1
                                               panel.qtbCntrlPaySub1.SelectedIndex = 2
                                               ' PAY500 has its own sort, mask and title controls.
                                               ' The other panels tick the first row of the report
                                               ' grid and use the shared mask and title.
                                               If key = "PAY500" Then
                                                   panel.qcmbBx500Sort.SelectedIndex = 1
                                                   panel.qcmbPAY500SSNMask.SelectedIndex = 1
                                                   panel.qtxtBxRpTitle500.Text = "RATE WORKSHEET"
                                               Else
                                                   ' DataGridView.Item takes the column first and the
                                                   ' row second, so (0, 0) is the first column of the
                                                   ' first row.
                                                   panel.qgrdNtLstRpt.Item(0, 0).Value = True
                                                   panel.qcmbBxSsnMask.SelectedIndex = 1
                                                   panel.qtxtBxRepTitle3.Text = "PRE-LIST"
                                               End If
                                           End Sub)
        Assert.Contains(key.ToLower & "st.!pjsch.!pact", job)
        ' The year "24" and the pay date 07012024 go out in one run, with the chosen pay name
        ' between them.
        Assert.Contains("24REG01 07012024", job)
        Assert.Contains(If(key = "PAY500", "RATE WORKSHEET", "PRE-LIST"), job)
        Close(report)
    End Sub

    ''' <summary>PAYSUB ticks PAY510 and PAY512; both go out with their sorts, and one the user unticks stays out.</summary>
    <Fact>
    Public Sub PaysubSendsTheTickedReportsOnly()
        Dim report As frmReport = Open("PAYSUB", "PAYSUB1")
        Dim panel As ucPaysub = report.PAYSUB1
        ' The action and payroll fields are filled in one call. Switching to tab 2 is done in its
        ' own call before Submit, so that tab has finished loading before the mask is set.
        F.Ui(Sub()
                 panel.qcmbBxAction.SelectedIndex = 1
                 panel.qtbCntrlPaySub1.SelectedIndex = 1
                 panel.qtxtBxYr.Focus()
                 panel.qtxtBxYr.Text = "24"
                 panel.qcmbBxPayName.Focus()
                 panel.qcmbBxPayName.SelectedIndex = 1
                 panel.qdtpPayDate.Value = Day1
             End Sub)
        F.Ui(Sub() panel.qtbCntrlPaySub1.SelectedIndex = 2)
        Dim job As String = Submit(report, Sub()
                                               panel.qcmbBxSsnMask.SelectedIndex = 1
                                               panel.qtbCntrlPaySub1.SelectedIndex = 3
                                               panel.qcmbBx510Sort.SelectedIndex = 1
                                               panel.qcmbBx512Sort.SelectedIndex = 1
                                           End Sub)
        ' Both default-ticked reports go out, each with its sort: "0101N0201N ".
        Assert.Contains("0101N0201N ", job)
        ' The second Submit unticks the first row of the report grid, in column 0 and row 0. Only
        ' "0201N " stays and "0101N" is gone.
        job = Submit(report, Sub()
                                 panel.qtbCntrlPaySub1.SelectedIndex = 2
                                 panel.qgrdNtLstRpt.Item(0, 0).Value = False
                             End Sub)
        Assert.Contains("0201N ", job)
        Assert.DoesNotContain("0101N", job)
        Close(report)
    End Sub

    ''' <summary>PAYSUB with RCA500 ticked: the comment type the user picks lands in the first comment type box.</summary>
    <Fact>
    Public Sub PaysubCommentTypePickerFillsTheFirstBox()
        Dim report As frmReport = Open("PAYSUB", "PAYSUB1")
        Dim panel As ucPaysub = report.PAYSUB1
        F.Ui(Sub()
                 panel.qtbCntrlPaySub1.SelectedIndex = 2
                 ' Item(0, 3) ticks column 0 of the fourth row.
                 panel.qgrdNtLstRpt.Item(0, 3).Value = True
                 panel.qtbCntrlPaySub1.SelectedIndex = 3
             End Sub)
        ' Clicking the comment-type button opens the picker window, which the fixture returns once
        ' it is shown.
        Dim picker As frmMasterFileSelect = F.OpenWindow(Of frmMasterFileSelect)(Sub() panel.qbttnCmnType.PerformClick())
        F.Ui(Sub()
                 ' Selecting the first entry, adding it and pressing Return carries that entry
                 ' back to the panel, where it lands in the first comment type box as "EV".
                 picker.qlstBxFrom.SetSelected(0, True)
                 picker.qbttnAdd.PerformClick()
                 picker.tlStrpBttnReturn.PerformClick()
             End Sub)
        Assert.Equal("EV", F.Ui(Function() panel.qtxtBxCmtType1.Text))
        Close(report)
    End Sub

    ''' <summary>PAYSUB's Exclude From - To, chosen first, lists the districts outside the range.</summary>
    <Fact>
    Public Sub PaysubExcludeListsTheDistrictsOutsideTheRange()
        Dim report As frmReport = Open("PAYSUB", "PAYSUB1")
        Dim panel As ucPaysub = report.PAYSUB1
        Dim listed As String = F.Ui(Function()
                                        ' Action index 3 with From and To both at index 1 refills
                                        ' the district grid.
                                        panel.qcmbBxAction.SelectedIndex = 3
                                        panel.qcmbBxFrom.SelectedIndex = 1
                                        panel.qcmbBxTo.SelectedIndex = 1
                                        ' The first two characters of column 0 of each row are
                                        ' joined with commas. The expected "12" means exactly one
                                        ' district row is listed.
                                        Return String.Join(",", CType(panel.qgrdNtDistrict.DataSource, DataTable).Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0)).Substring(0, 2)))
                                    End Function)
        Assert.Equal("12", listed)
        Close(report)
    End Sub

    ''' <summary>An all-districts user may not check a report the list fixes to the selected district.</summary>
    <Fact>
    Public Sub PyrreqLoadsTheReprintableReportsOfTheId()
        Dim report As frmReport = Open("PYRREQ", "PYRREQ")
        ' The job is refused because no file has been loaded yet, even though an ID has been
        ' typed.
        Refused(report, "A file must be loaded before the job can be submitted.", Sub() report.PYRREQ.qtxtBxId.Text = "A0731")
        Dim rows As Integer = F.Ui(Function()
                                       ' Clicking Load fills the payroll list for the ID, and the
                                       ' row count is read in the same call.
                                       report.PYRREQ.qbttnLoad.PerformClick()
                                       Return report.PYRREQ.qgrdNtPayrollList.RowCount
                                   End Function)
        Assert.True(rows >= 3)
        Refused(report, "Invalid year", Sub() report.PYRREQ.qtxtBxYear.Text = "")
        ' With the year fixed to "24", ticking row 1 in column 0 is refused because of the All
        ' Districts rule.
        Refused(report, "When District is All Districts, all selected reports must also be for All Districts.", Sub()
                                                                                                                   report.PYRREQ.qtxtBxYear.Text = "24"
                                                                                                                   report.PYRREQ.qgrdNtPayrollList.Item(0, 1).Value = True
                                                                                                               End Sub)
        ' Row 1 is unticked and row 0 ticked, which is refused until Summary Only is selected.
        ' Submit then sets the summary button.
        Refused(report, "Select Summary Only", Sub()
                                                    report.PYRREQ.qgrdNtPayrollList.Item(0, 1).Value = False
                                                    report.PYRREQ.qgrdNtPayrollList.Item(0, 0).Value = True
                                                End Sub)
        Dim job As String = Submit(report, Sub() report.PYRREQ.qrdBttnSumY.Checked = True)
        Assert.Contains("QMA1A2A3A4A5A6", job)
        Assert.Contains("YNNN", job)
        Assert.Contains("A0731", job)
        Close(report)
    End Sub

    <Fact>
    Public Sub BnrreqSendsTheCheckedReport()
        Dim report As frmReport = Open("BNRREQ", "BNRREQ")
        ' The ID, Load, year, title and first-row tick all run in one fill. Load runs before the
        ' tick, so the row exists when it is ticked.
        Dim job As String = Submit(report, Sub()
                                               report.BNRREQ.qtxtBxId.Text = "A0731"
                                               report.BNRREQ.qbttnLoad.PerformClick()
                                               report.BNRREQ.qtxtBxYear.Text = "24"
                                               report.BNRREQ.qtxtBxTitle.Text = "BEN REPRINT"
                                               report.BNRREQ.qgrdNtPayrollList.Item(0, 0).Value = True
                                           End Sub)
        Assert.Contains("QMB1B2", job)
        Assert.Contains("BEN REPRINT", job)
        Assert.Contains("A0731", job)
        Close(report)
    End Sub

End Class
