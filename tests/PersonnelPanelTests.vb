''' <summary>
''' The personnel panels (credentials, deductions, history, personnel, production): each one opened
''' as a user opens it; a bad entry its check catches is refused with its message and nothing is
''' sent; a good one is sent with the values entered; a preset its routines keep comes back.
''' </summary>
<Collection("Program")>
Public Class PersonnelPanelTests
    ''' <summary>
    ''' The fixture comes in through the "Program" collection, which PickerTests also uses. State
    ''' left on it or on EntryPoint by one test is therefore seen by later ones, which is why the
    ''' PRD010 tests below put the setting back.
    ''' </summary>
    Private ReadOnly F As ProgramFixture
    ''' <summary>
    ''' This is read when the class is constructed, and xUnit constructs a new instance for each
    ''' test. Each test therefore uses one date throughout, so the dates set on screen and those in
    ''' its expected job text stay the same even across midnight.
    ''' </summary>
    Private ReadOnly Today As Date = Date.Today

    Public Sub New(ByVal fixture As ProgramFixture)
        F = fixture
    End Sub

    <Fact>
    Public Sub CeamasRefusesTheSamePositionTwice()
        Dim report As frmReport = PanelSteps.Open(F, "ceamas")
        Dim p As ucCEAMAS = report.CEAMAS
        ' Both positions get the same code, so the equality check is the one that refuses the
        ' entry.
        Assert.Contains("Position To Replace With may not be equal to Position To Replace.", PanelSteps.Refused(F, report, Sub()
                                                                                                                                p.txtFromPosition.Text = "1000"
                                                                                                                                p.txtToPosition.Text = "1000"
                                                                                                                            End Sub))
        ' Only To changes here. From keeps the 1000 typed in the refused step, so that entry
        ' carries over into the good one.
        F.Ui(Sub() p.txtToPosition.Text = "2000")
        ' The two codes appear side by side with two blanks between them: "1000" then "  " then
        ' "2000".
        Assert.Contains("1000  2000", PanelSteps.Submit(F, report))
        PanelSteps.Close(F, report)
    End Sub

    <Fact>
    Public Sub Crd005NeedsTheCredentialFile()
        Dim report As frmReport = PanelSteps.Open(F, "crd005")
        Dim p As ucCRD005 = report.CRD005
        ' Blanking the credential file alone is enough to trip its check; the other two file
        ' fields are filled only afterwards.
        Assert.Contains("CTC Credential file is required.", PanelSteps.Refused(F, report, Sub() p.qtxtCredFile.Text = ""))
        F.Ui(Sub()
                 p.qtxtCredFile.Text = "CRED1"
                 p.qtxtSSNFile.Text = "SSN1"
                 p.qtxtSubsetFile.Text = "SUB1"
             End Sub)
        ' Each file name fills a slot 18 characters wide. "CRED1" is followed by 13 blanks (5 + 13
        ' = 18), and "SSN1" by 14 (4 + 14 = 18), before the next name starts.
        Assert.Contains("CRED1             SSN1              SUB1", PanelSteps.Submit(F, report))
        PanelSteps.Close(F, report)
    End Sub

    <Fact>
    Public Sub CrdcaiSendsOnlyAFileTheServerHas()
        Dim report As frmReport = PanelSteps.Open(F, "crdcai")
        Dim p As ucCRDCAI = report.CRDCAI
        ' A name the file lookup does not know is refused. The refusal text is upper case, unlike
        ' the panel's own messages.
        Assert.Contains("NONEXISTENT PERMANENT FILE", PanelSteps.Refused(F, report, Sub() p.qtxtCredFile.Text = "NOSUCHFILE"))
        ' CTCDATA is a name the lookup knows, so the same field now lets the job through.
        F.Ui(Sub() p.qtxtCredFile.Text = "CTCDATA")
        Assert.Contains("CTCDATA", PanelSteps.Submit(F, report))
        PanelSteps.Close(F, report)
    End Sub

    <Fact>
    Public Sub Ded580AndPercecnNeedATwoDigitYear()
        ' Both panels run the same year check and the same steps. Only the control read and the
        ' expected job text depend on the key.
        For Each key As String In {"ded580sd", "percecn"}
            Dim report As frmReport = PanelSteps.Open(F, key)
            ' Casting the first branch to Control gives the If operator one result type that
            ' covers both panels' year fields.
            Dim year As Control = If(key = "percecn", CType(report.PERCECN.qtxtFY, Control), report.DED580.qtxtFY)
            ' A one-digit year is refused and a two-digit year passes.
            Assert.Contains("Fiscal Year is invalid.", PanelSteps.Refused(F, report, Sub() year.Text = "2"))
            F.Ui(Sub() year.Text = "23")
            ' For percecn the year is checked after the program text "st.!pjsch.!pact" and its
            ' blanks. For ded580sd only the blanks in front of the year are checked.
            Assert.Contains(If(key = "percecn", "st.!pjsch.!pact        23", "                              23"), PanelSteps.Submit(F, report))
            PanelSteps.Close(F, report)
        Next
    End Sub

    <Fact>
    Public Sub Ded620RefusesRangesOutOfOrderAndKeepsItsPreset()
        Dim report As frmReport = PanelSteps.Open(F, "ded620sd")
        Dim p As ucDED620 = report.DED620
        ' The district choice shows its preset before anything is typed.
        Assert.Equal("All Districts", F.Ui(Function() p.qcmbDistrict.Text))
        ' Index 1 of the year lists is earlier than index 0, so this pair puts To before From and
        ' the date-order check refuses it.
        Assert.Contains("Comparison Date To may not be earlier than Comparison Date From.", PanelSteps.Refused(F, report, Sub()
                                                                                                                               p.qcmbYearFrom.SelectedIndex = 0
                                                                                                                               p.qcmbYearTo.SelectedIndex = 1
                                                                                                                           End Sub))
        Assert.Contains("Employee amount To may not be less than Employee amount From.", PanelSteps.Refused(F, report, Sub()
                                                                                                                            ' The year indexes are swapped so the dates pass.
                                                                                                                            ' The next check reached is then the amount range,
                                                                                                                            ' From 50 and To 10.
                                                                                                                            p.qcmbYearTo.SelectedIndex = 0
                                                                                                                            p.qcmbYearFrom.SelectedIndex = 1
                                                                                                                            p.qtxtEmployeeAmtFrom.Text = "50"
                                                                                                                            p.qtxtEmployeeAmtTo.Text = "10"
                                                                                                                        End Sub))
        ' Only To is raised to 100. From keeps the 50 from the refused step, giving the range 50
        ' to 100.
        F.Ui(Sub()
                 p.qtxtEmployeeAmtTo.Text = "100"
                 p.qtxtDeduction1.Text = "0101"
                 p.qtxtBU1.Text = "CE"
             End Sub)
        Dim job As String = PanelSteps.Submit(F, report)
        Assert.Contains("00                              YY", job)
        ' Each amount is written as eight digits: 50 becomes 00000050 and 100 becomes 00000100,
        ' and they are joined with nothing between them.
        Assert.Contains("0000005000000100", job)
        Assert.Contains("CE", job)
        Assert.Contains("0101", job)
        ' Deduction2 has not been touched before this point, so 0202 is the only value it can hold
        ' when the preset is read back.
        PanelSteps.Preset(F, report, p.qtxtDeduction2, "0202")
        ' Clear empties the fields typed by hand: the 0101 entered in Deduction1 is gone
        ' afterwards.
        F.Ui(Sub() report.tlStrpBttnClear.PerformClick())
        Assert.Equal("", F.Ui(Function() p.qtxtDeduction1.Text))
        PanelSteps.Close(F, report)
    End Sub

    <Fact>
    Public Sub Ded620PickersFillTheirCodes()
        Dim report As frmReport = PanelSteps.Open(F, "ded620ld")
        Dim p As ucDED620 = report.DED620
        ' Each pair joins a picker button with the first field it fills. Tuples are not covariant,
        ' so the field is cast to Control to make each element a Tuple(Of Button, Control),
        ' matching the loop variable.
        For Each pick As Tuple(Of Button, Control) In {Tuple.Create(p.qbttnBU, CType(p.qtxtBU1, Control)), Tuple.Create(p.qbttnPayCode, CType(p.qtxtPayCode1, Control)),
                                                       Tuple.Create(p.qbttnPayLocation, CType(p.qtxtPayLocation1, Control)), Tuple.Create(p.qbttnPaySchedule, CType(p.qtxtPaySched1, Control)),
                                                       Tuple.Create(p.qbttnDeductions, CType(p.qtxtDeduction1, Control))}
            ' Clicking the button opens the picker window, which OpenWindow hands back so the test
            ' can work in it.
            Dim picker As frmMasterFileSelect = F.OpenWindow(Of frmMasterFileSelect)(Sub() pick.Item1.PerformClick())
            ' The first listed code is chosen, added and returned. Only a non-empty field is
            ' required, not a particular code.
            Assert.NotEqual("", F.Ui(Function()
                                         picker.qlstBxFrom.SetSelected(0, True)
                                         picker.qbttnAdd.PerformClick()
                                         picker.tlStrpBttnReturn.PerformClick()
                                         Return pick.Item2.Text
                                     End Function))
        Next
        ' The job text is checked only after all five pickers have filled their fields.
        Assert.Contains("ded620st.!pjsch.!pact         05                              05", PanelSteps.Submit(F, report))
        PanelSteps.Close(F, report)
    End Sub

    <Fact>
    Public Sub Ded622NeedsThePaidDates()
        Dim report As frmReport = PanelSteps.Open(F, "ded622ld")
        Dim p As ucDED622 = report.DED622
        ' Clearing the first From date alone triggers the paid-date message.
        Assert.Contains("Payroll paid From date is required.", PanelSteps.Refused(F, report, Sub() p.dtpCompDate1From.ClearDate()))
        F.Ui(Sub()
                 ' Both comparison ranges run from yesterday to today.
                 p.dtpCompDate1From.DateOnScreen = Today.AddDays(-1)
                 p.dtpCompDate1To.DateOnScreen = Today
                 p.dtpCompDate2From.DateOnScreen = Today.AddDays(-1)
                 p.dtpCompDate2To.DateOnScreen = Today
             End Sub)
        ' Each date goes out as eight digits, month then day then year. From is followed directly
        ' by To.
        Assert.Contains(Today.AddDays(-1).ToString("MMddyyyy") & Today.ToString("MMddyyyy"), PanelSteps.Submit(F, report))
        PanelSteps.Close(F, report)
    End Sub

    <Fact>
    Public Sub Ded700NeedsTheFileAndTheEmployeeTypes()
        Dim report As frmReport = PanelSteps.Open(F, "ded700cn")
        Dim p As ucDED700 = report.DED700
        ' An empty file name is the first thing refused.
        Assert.Contains("Output File Name is required.", PanelSteps.Refused(F, report, Sub() p.qtxtFileName.Text = ""))
        ' The file name OUT1 stays set from this refused entry, so the employee-types check is the
        ' one reached next.
        Assert.Contains("Certificated Employee Types are required.", PanelSteps.Refused(F, report, Sub() p.qtxtFileName.Text = "OUT1"))
        F.Ui(Sub()
                 ' With every print choice set to "N", the employee-types check no longer refuses
                 ' the entry.
                 For Each c As ComboBox In {p.qcmbPrintCert, p.qcmbPrintClass, p.qcmbPrintMgt, p.qcmbPrintRetiree, p.qcmbPrintCOBRA}
                     c.SelectedValue = "N"
                 Next
             End Sub)
        Assert.Contains("OUT1", PanelSteps.Submit(F, report))
        PanelSteps.Close(F, report)
    End Sub

    <Fact>
    Public Sub DedcsbAndDedcsdNeedTheDeductions()
        Dim report As frmReport = PanelSteps.Open(F, "dedcsbsd")
        ' A blank voluntary deduction is refused before anything else is filled.
        Assert.Contains("At least one Voluntary Deduction must be entered.", PanelSteps.Refused(F, report, Sub() report.DEDCSB.qtxtVolDed.Text = ""))
        F.Ui(Sub()
                 report.DEDCSB.qtxtVolDed.Text = "0101"
                 report.DEDCSB.qtxtCode01.Text = "CE"
             End Sub)
        ' The deduction 0101 and the code CE appear in the job with three blanks between them.
        Assert.Contains("050101   CE", PanelSteps.Submit(F, report))
        ' The same variable is reused for the second panel.
        report = PanelSteps.Open(F, "dedcsdld")
        Dim p As ucDEDCSD = report.DEDCSD
        Assert.Contains("Change VolDed From is required.", PanelSteps.Refused(F, report, Sub() p.qtxtFrom.Text = ""))
        F.Ui(Sub()
                 p.qtxtFrom.Text = "0101"
                 p.qtxtTo.Text = "0102"
             End Sub)
        ' From and To go out as one run of eight digits, 0101 followed by 0102.
        Assert.Contains("01010102", PanelSteps.Submit(F, report))
        PanelSteps.Close(F, report)
    End Sub

    <Fact>
    Public Sub DedcsdPresetComesBackAfterClear()
        Dim report As frmReport = PanelSteps.Open(F, "dedcsdld")
        Dim p As ucDEDCSD = report.DEDCSD
        ' Seven values are joined in a fixed order with "|" between them, so a single Equal
        ' compares them all. Each SelectedIndex appears as its digits.
        Dim shown As Func(Of String) = Function() String.Join("|", p.qtxtFrom.Text, p.qtxtTo.Text, p.qcboOption.SelectedIndex, p.qcboZero.SelectedIndex, p.qcboReportOpt.SelectedIndex, p.qtxtBU10.Text, p.qtxtReportName.Text)
        F.Ui(Sub()
                 p.qtxtFrom.Text = "0101"
                 p.qtxtTo.Text = "0102"
                 p.qcboOption.SelectedIndex = 1
                 p.qcboZero.SelectedIndex = 1
                 p.qcboReportOpt.SelectedIndex = 1
                 p.qtxtBU10.Text = "CE"
                 p.qtxtReportName.Text = "DEDCSD NAME"
                 ' Save comes before Clear so that Retrieve has something to bring back.
                 report.tlStrpBttnSave.PerformClick()
                 report.tlStrpBttnClear.PerformClick()
             End Sub)
        ' After Clear the text fields are empty and each combo is back at index 0, which gives
        ' "||0|0|0||".
        Assert.Equal("||0|0|0||", F.Ui(shown))
        F.Ui(Sub() report.tlStrpBttnRetrieve.PerformClick())
        ' Retrieve restores all seven saved values, including the three combo indexes of 1.
        Assert.Equal("0101|0102|1|1|1|CE|DEDCSD NAME", F.Ui(shown))
        PanelSteps.Close(F, report)
    End Sub

    <Fact>
    Public Sub Jh0100NeedsAFormatAndKeepsTheChosenOne()
        Dim report As frmReport = PanelSteps.Open(F, "jh0100")
        Dim p As ucJH0100 = report.JH0100
        ' A value of six blanks leaves no format chosen, and that trips the check.
        Assert.Contains("Format ID is required.", PanelSteps.Refused(F, report, Sub() p.qcmbFormat.SelectedValue = "      "))
        F.Ui(Sub()
                 p.qcmbFormat.Focus()
                 ' FindString gives the index of the first item starting with "0002". If there
                 ' were none it would give -1, and setting that index would clear the choice.
                 p.qcmbFormat.SelectedIndex = p.qcmbFormat.FindString("0002")
             End Sub)
        ' The format code is followed by two blanks in the job.
        Assert.Contains("0002  ", PanelSteps.Submit(F, report))
        F.Ui(Sub()
                 ' Clear resets the format too, so 0002 has to be chosen again after it.
                 report.tlStrpBttnClear.PerformClick()
                 p.qcmbFormat.Focus()
                 p.qcmbFormat.SelectedIndex = p.qcmbFormat.FindString("0002")
             End Sub)
        ' A cleared panel sends what a fresh one does: no sort order, inactive formats left out.
        Assert.Equal({"No", " "}, F.Ui(Function() {p.qcmbInactive.Text, p.qcmbSortOrder.Text}))
        ' In this pattern, "{40}" means exactly 40 blanks and the "." matches any single
        ' character. It is followed by 8 blanks and then "NO ".
        Assert.Matches("0002 {40}. {8} NO ", PanelSteps.Submit(F, report))
        PanelSteps.Close(F, report)
    End Sub

    <Fact>
    Public Sub Pe0910AndPeclmlNeedTheFiscalYear()
        Dim report As frmReport = PanelSteps.Open(F, "pe0910")
        Dim p As ucPE0910 = report.PE0910
        ' An empty fiscal year is refused.
        Assert.Contains("Fiscal Year is required.", PanelSteps.Refused(F, report, Sub() p.qtxtYear.Text = ""))
        F.Ui(Sub()
                 p.qtxtYear.Text = "23"
                 p.qdatePostingDate.DateOnScreen = Today
             End Sub)
        ' The two-digit year "23" is sent as "2023", followed at once by the posting date as
        ' yyyyMMdd.
        Assert.Contains("2023" & Today.ToString("yyyyMMdd"), PanelSteps.Submit(F, report))
        ' The same variable is reused to open the second panel.
        report = PanelSteps.Open(F, "peclml")
        Dim q As ucPECLML = report.PECLML
        Assert.Contains("Fiscal Year is required.", PanelSteps.Refused(F, report, Sub() q.txtFY.Text = ""))
        F.Ui(Sub() q.txtFY.Text = "23")
        ' PECLML sends the year as typed, two digits after "pact" and its blanks.
        Assert.Contains("pact         23", PanelSteps.Submit(F, report))
        PanelSteps.Close(F, report)
    End Sub

    <Fact>
    Public Sub Per770AndPl0600NeedTheFromDate()
        Dim report As frmReport = PanelSteps.Open(F, "per770")
        Dim p As ucPER770 = report.PER770
        ' Clearing the From date alone triggers the message.
        Assert.Contains("From date is required.", PanelSteps.Refused(F, report, Sub() p.qdateFrom.ClearDate()))
        F.Ui(Sub()
                 p.qdateFrom.DateOnScreen = Today.AddDays(-3)
                 p.qdateTo.DateOnScreen = Today
             End Sub)
        ' PER770 puts two blanks between From and To, while PL0600 below puts none. Both use
        ' month-day-year dates three days apart.
        Assert.Contains(Today.AddDays(-3).ToString("MMddyyyy") & "  " & Today.ToString("MMddyyyy"), PanelSteps.Submit(F, report))
        report = PanelSteps.Open(F, "pl0600")
        Dim q As ucPL0600 = report.PL0600
        Assert.Contains("From date is required.", PanelSteps.Refused(F, report, Sub() q.qdateDateFrom.ClearDate()))
        F.Ui(Sub()
                 q.qdateDateFrom.DateOnScreen = Today.AddDays(-3)
                 q.qdateDateTo.DateOnScreen = Today
             End Sub)
        Assert.Contains(Today.AddDays(-3).ToString("MMddyyyy") & Today.ToString("MMddyyyy"), PanelSteps.Submit(F, report))
        PanelSteps.Close(F, report)
    End Sub

    <Fact>
    Public Sub Pl0620AndPpr901NeedTheFiscalYearAndKeepPresets()
        Dim report As frmReport = PanelSteps.Open(F, "pl0620")
        Dim p As ucPL0620 = report.PL0620
        ' An empty fiscal year is refused before the end date is set.
        Assert.Contains("Fiscal Year is required.", PanelSteps.Refused(F, report, Sub() p.qtxtFiscalYear.Text = ""))
        F.Ui(Sub()
                 p.qtxtFiscalYear.Text = "2023"
                 p.qdtpEndDate.DateOnScreen = Today
             End Sub)
        ' The four-digit year is followed by a single "2" and then the end date as MMddyyyy.
        Assert.Contains("20232" & Today.ToString("MMddyyyy"), PanelSteps.Submit(F, report))
        ' The preset is checked on the payroll number, which holds "123".
        PanelSteps.Preset(F, report, p.qtxtPayrollNumber, "123")
        report = PanelSteps.Open(F, "ppr901")
        Dim q As ucPPR901 = report.PPR901
        Assert.Contains("Fiscal Year is required.", PanelSteps.Refused(F, report, Sub() q.qtxtFY.Text = ""))
        F.Ui(Sub()
                 q.qtxtFY.Text = "23"
                 q.qdtpEffectiveDate.DateOnScreen = Today
             End Sub)
        ' PPR901 sends the two-digit year followed by the effective date in six digits, MMddyy.
        Assert.Contains("23" & Today.ToString("MMddyy"), PanelSteps.Submit(F, report))
        PanelSteps.Preset(F, report, q.qtxtBxRpTitle, "PPR TITLE")
        PanelSteps.Close(F, report)
    End Sub

    <Fact>
    Public Sub Pps810NeedsTheReportType()
        Dim report As frmReport = PanelSteps.Open(F, "pps810")
        Dim p As ucPPS810 = report.PPS810
        ' The year is filled in, so the missing report type is the only thing left to refuse.
        ' Index -1 leaves no type chosen.
        Assert.Contains("Report Type is required.", PanelSteps.Refused(F, report, Sub()
                                                                                       p.txtFiscalYear.Text = "23"
                                                                                       p.cboReportType.SelectedIndex = -1
                                                                                   End Sub))
        ' The report type is chosen by its value "M" rather than by index.
        F.Ui(Sub() p.cboReportType.SelectedValue = "M")
        ' In the job, the year has a blank in front of it and two blanks between it and the type.
        Assert.Contains(" 23  M", PanelSteps.Submit(F, report))
        PanelSteps.Close(F, report)
    End Sub

    <Fact>
    Public Sub PptermNeedsTheActivityDate()
        Dim report As frmReport = PanelSteps.Open(F, "ppterm")
        Dim p As ucPPTERM = report.PPTERM
        ' Clearing the activity date alone triggers the message.
        Assert.Contains("Activity date is required.", PanelSteps.Refused(F, report, Sub() p.DtpActivityDate.ClearDate()))
        F.Ui(Sub()
                 p.DtpActivityDate.DateOnScreen = Today.AddMonths(-6)
                 p.DtpTermDate.DateOnScreen = Today
             End Sub)
        ' The activity date, six months back, is followed directly by the termination date, both
        ' written as yyyyMMdd.
        Assert.Contains(Today.AddMonths(-6).ToString("yyyyMMdd") & Today.ToString("yyyyMMdd"), PanelSteps.Submit(F, report))
        PanelSteps.Close(F, report)
    End Sub

    <Fact>
    Public Sub Prt200ListsTheHistoryFilesAndNeedsTheFromDate()
        Dim report As frmReport = PanelSteps.Open(F, "prt200")
        Dim p As ucPRTSUB = report.PRTSUB
        ' The file mnemonic shows its preset "PH" before anything is typed.
        Assert.Equal("PH", F.Ui(Function() p.qtxtFileMnemonic.Text))
        Assert.Contains("History From Date is required.", PanelSteps.Refused(F, report, Sub() p.qdtpFrom.ClearDate()))
        ' The function sets the history range, lists the files and returns every grid cell's value
        ' joined with commas. A cell with no value adds an empty entry.
        Dim files As String = F.Ui(Function()
                                       p.qdtpFrom.DateOnScreen = Today.AddYears(-3)
                                       p.qdtpTo.DateOnScreen = Today
                                       ' The cast requires the tab to sit directly in a
                                       ' TabControl; CType throws otherwise.
                                       CType(p.tabReportSelections.Parent, TabControl).SelectedTab = p.tabReportSelections
                                       p.qbttnListFiles.PerformClick()
                                       Return String.Join(",", p.qgrdFiles.Rows.Cast(Of DataGridViewRow).SelectMany(Function(r) r.Cells.Cast(Of DataGridViewCell)).Select(Function(c) CStr(c.Value)))
                                   End Function)
        ' Only the presence of this one name is checked among those listed.
        Assert.Contains("PH240731", files)
        ' Three history file names go into the job, each followed by two blanks.
        Assert.Contains("PH240731  PH240830  PH240930", PanelSteps.Submit(F, report))
        ' The preset is checked on the first retro percentage, which holds "5.00".
        PanelSteps.Preset(F, report, p.qtxtRetroPct1, "5.00")
        PanelSteps.Close(F, report)
    End Sub

    <Fact>
    Public Sub Psn030NeedsTheJobClassification()
        Dim report As frmReport = PanelSteps.Open(F, "psn030")
        Dim p As ucPSN030 = report.PSN030
        ' Year and start date are filled in, so the empty job code is the only thing left to
        ' refuse.
        Assert.Contains("Job Classification is required.", PanelSteps.Refused(F, report, Sub()
                                                                                              p.qtxtYear.Text = "23"
                                                                                              p.qdateStartDate.DateOnScreen = Today
                                                                                              p.txtJobCode.Text = ""
                                                                                          End Sub))
        F.Ui(Sub() p.txtJobCode.Text = "TCH")
        ' The year, the start date as MMddyy and the job code go out as one unbroken run.
        Assert.Contains("23" & Today.ToString("MMddyy") & "TCH", PanelSteps.Submit(F, report))
        PanelSteps.Close(F, report)
    End Sub


    <Fact>
    Public Sub Crd132xdNeedsAReportingMonth()
        Dim report As frmReport = PanelSteps.Open(F, "crd132xd")
        Dim p As ucCRD132xd = report.CRD132XD
        ' Month "00" is refused and "07" is accepted.
        Assert.Contains("Invalid STRS Reporting Month.", PanelSteps.Refused(F, report, Sub() p.qtxtMonth.Text = "00"))
        F.Ui(Sub() p.qtxtMonth.Text = "07")
        Assert.Contains("07", PanelSteps.Submit(F, report))
        PanelSteps.Close(F, report)
    End Sub

    <Fact>
    Public Sub Cvrp20De6AndDe9NeedTheTitle()
        For Each key As String In {"cvrp20", "de6presd", "de9presd"}
            Dim report As frmReport = PanelSteps.Open(F, key)
            ' The title field's name differs by panel: cvrp20 uses txtReportTitle, and the DE6 and
            ' DE9 panels use qtxtBxRpTitle.
            Dim title As Control = PanelSteps.Find(report, If(key = "cvrp20", "txtReportTitle", "qtxtBxRpTitle"))
            ' Only the refusal is checked, and each panel is closed without submitting.
            Assert.Contains("Report Title is required", PanelSteps.Refused(F, report, Sub() title.Text = ""))
            PanelSteps.Close(F, report)
        Next
        ' DE6 is opened again with a title filled in, so the calendar-year check is the one
        ' reached.
        Dim de6 As frmReport = PanelSteps.Open(F, "de6presd")
        Assert.Contains("Calendar Year is required", PanelSteps.Refused(F, de6, Sub()
                                                                                     de6.DE6SUB.qtxtBxRpTitle.Text = "DE6 TITLE"
                                                                                     de6.DE6SUB.qtxtCalendarYear.Text = ""
                                                                                 End Sub))
        PanelSteps.Close(F, de6)
    End Sub

    <Fact>
    Public Sub Jh0900NeedsTheYearToLoadFrom()
        Dim report As frmReport = PanelSteps.Open(F, "jh0900")
        ' Emptying the fiscal year brings a message that names "Load Data from" rather than the
        ' field.
        Assert.Contains("Load Data from is required.", PanelSteps.Refused(F, report, Sub() report.JH0900.qtxtFiscalYear.Text = ""))
        PanelSteps.Close(F, report)
    End Sub

    <Fact>
    Public Sub Pdr100SendsItsTitle()
        Dim report As frmReport = PanelSteps.Open(F, "pdr100sd")
        F.Ui(Sub() report.PDR100.qtxtBxRpTitle.Text = "PDR TITLE")
        ' The typed title is looked for in the job text.
        Assert.Contains("PDR TITLE", PanelSteps.Submit(F, report))
        PanelSteps.Close(F, report)
    End Sub


    <Fact>
    Public Sub Prd100To120SendTheirTitle()
        ' The stand-in's user may run PRD120 only; PRD100 and PRD110 need rights in positions 2 and 3.
        Dim own As String = EntryPoint._SecuritySettings("PRD010")
        ' The current setting was saved just above and is put back in Finally, so later tests
        ' sharing the fixture see their own value even if an assert fails.
        EntryPoint._SecuritySettings("PRD010") = "Y111Y"
        Try
            ' All three keys fill the title through report.PRD100, so one panel serves prd100,
            ' prd110 and prd120.
            For Each key As String In {"prd100", "prd110", "prd120"}
                Dim report As frmReport = PanelSteps.Open(F, key)
                ' The key is part of the title, so each job can only match the title typed for its
                ' own key.
                F.Ui(Sub() report.PRD100.qtxtBxRpTitle.Text = "TITLE " & key)
                Assert.Contains("TITLE " & key, PanelSteps.Submit(F, report))
                PanelSteps.Close(F, report)
            Next
        Finally
            ' This runs whether the loop passed or failed.
            EntryPoint._SecuritySettings("PRD010") = own
        End Try
    End Sub

    <Fact>
    Public Sub Prd100PresetKeepsItsSystemIds()
        ' The setting is saved and changed here for the same reason as in the test above, and
        ' restored in Finally.
        Dim own As String = EntryPoint._SecuritySettings("PRD010")
        EntryPoint._SecuritySettings("PRD010") = "Y111Y"
        Try
            Dim report As frmReport = PanelSteps.Open(F, "prd100")
            Dim ids As ucMFSystemID = report.PRD100.UcMFSystemID1
            ' The codes are saved, cleared and retrieved inside one call, and the two boxes are
            ' read back joined, so "PY" and "HR" give "PYHR".
            Assert.Equal("PYHR", F.Ui(Function()
                                          ids.qtbCode1.Text = "PY"
                                          ids.qtbCode2.Text = "HR"
                                          report.tlStrpBttnSave.PerformClick()
                                          report.tlStrpBttnClear.PerformClick()
                                          report.tlStrpBttnRetrieve.PerformClick()
                                          Return ids.qtbCode1.Text & ids.qtbCode2.Text
                                      End Function))
            PanelSteps.Close(F, report)
        Finally
            EntryPoint._SecuritySettings("PRD010") = own
        End Try
    End Sub

End Class
