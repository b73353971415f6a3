''' <summary>frmReport's common jobs, through a panel as a user opens and fills it.</summary>
<Collection("Program")>
Public Class ReportTests
    ''' <summary>
    ''' Every class in the "Program" collection gets this same fixture, so all tests share one
    ''' running program and one runtime folder; each test closes the windows it opens so that the
    ''' next test starts from frmMain alone.
    ''' </summary>
    Private ReadOnly F As ProgramFixture

    Public Sub New(ByVal fixture As ProgramFixture)
        F = fixture
    End Sub

    <Fact>
    Public Sub SubmitSendsTheEntriesAndShowsTheJobNumber()
        ' ABT600 has a tree node, so it opens the way a user opens it.
        Dim report As frmReport = F.OpenFromTree("ABT600")
        ' The entries, the Submit click and the status read all run in one invoke on the program's
        ' thread, so the status is read only after the click handler has returned.
        Dim log As String = F.Ui(Function()
                                     report.ABT600.qtxtBxRpTitle.Text = "VACATION BUYOUT TEST"
                                     report.ABT600.qtxtLeaveGrp1.Text = "VA"
                                     report.tlStrpBttnSubmit.PerformClick()
                                     Return F.StatusMessage(report)
                                 End Function)
        ' The status names the new job as "#J" with digits, followed by the program.
        Assert.Matches("#J\d+ ABT600", log)
        ' The back end appends one line per job to joblog.txt in the runtime folder, so the last
        ' line is the job that was just sent.
        Dim job As String = F.JobLog.Last
        Assert.Contains("abt600st.!pjsch.!pact", job)
        Assert.Contains("VACATION BUYOUT TEST", job)
        F.Ui(Sub() report.Close())
    End Sub

    <Fact>
    Public Sub CheckRefusesAMissingEntryWithItsMessageAndSendsNothing()
        Dim report As frmReport = F.OpenFromTree("ABT650")
        ' This is the log length before any press; the final assert proves that both refused
        ' presses left it unchanged.
        Dim jobs As Integer = F.JobLog.Length
        ' The click and the status read share one delegate, so each F.Ui(submit) checks the status
        ' that its own press produced.
        Dim submit As Func(Of String) = Function()
                                            report.tlStrpBttnSubmit.PerformClick()
                                            Return F.StatusMessage(report)
                                        End Function
        ' The entries are filled one at a time, so each press is expected to report the next
        ' failing check in turn.
        F.Ui(Sub() report.ABT650.qtxtFileMnemonic.Text = "")
        Assert.Contains("File Mnemonic is required.", F.Ui(submit))
        F.Ui(Sub() report.ABT650.qtxtFileMnemonic.Text = "PH")
        Assert.Contains("At least one History File must be entered.", F.Ui(submit))
        Assert.Equal(jobs, F.JobLog.Length)
        F.Ui(Sub() report.Close())
    End Sub

    <Fact>
    Public Sub ViewJobScriptShowsTheLinesOfTheLastSubmission()
        Dim report As frmReport = F.OpenFromTree("ABT600")
        F.Ui(Sub()
                 report.ABT600.qtxtLeaveGrp1.Text = "VA"
                 report.tlStrpBttnSubmit.PerformClick()
                 report.ViewJobScriptToolStripMenuItem.PerformClick()
             End Sub)
        ' The log line's first tab-separated field is the job number that the script's !JOB line
        ' repeats.
        Dim job As String = Split(F.JobLog.Last, vbTab)(0)
        ' The script window may show only after the invoke has returned, so the test polls for it
        ' for up to 20 seconds.
        Dim script As frmJobScript = CType(ProgramFixture.WaitFor(Function() Application.OpenForms.OfType(Of frmJobScript).FirstOrDefault(Function(s) s.Visible)), frmJobScript)
        Dim lines() As String = F.Ui(Function() script.RichTextBox1.Lines)
        Assert.Equal("!JOB J" & job & " ABT600", lines(0))
        Assert.StartsWith("!RUN ABT600", lines(1))
        F.Ui(Sub()
                 script.Close()
                 report.Close()
             End Sub)
    End Sub

    <Fact>
    Public Sub SavedPresetComesBackAfterAClear()
        Dim report As frmReport = F.OpenFromTree("ABT600")
        ' Both entries are joined with "|" so that one comparison covers them; two empty entries
        ' give "|".
        Dim entries As Func(Of String) = Function() report.ABT600.qtxtBxRpTitle.Text & "|" & report.ABT600.qtxtLeaveGrp2.Text
        F.Ui(Sub()
                 report.ABT600.qtxtBxRpTitle.Text = "PRESET TITLE"
                 report.ABT600.qtxtLeaveGrp2.Text = "SL"
                 ' Save runs before Clear in the same invoke, so the preset holds the typed values
                 ' and not the cleared ones.
                 report.tlStrpBttnSave.PerformClick()
                 report.tlStrpBttnClear.PerformClick()
             End Sub)
        Assert.Equal("|", F.Ui(entries))
        F.Ui(Sub() report.tlStrpBttnRetrieve.PerformClick())
        Assert.Equal("PRESET TITLE|SL", F.Ui(entries))
        F.Ui(Sub() report.Close())
    End Sub

    <Fact>
    Public Sub PartialClearsEmptyOnlyTheirPart()
        ' The PAY328SD node opens the PAY328 panel.
        Dim report As frmReport = F.OpenFromTree("PAY328SD")
        Dim pay328 As ucPAY328 = report.PAY328
        ' One value goes into each part that a clear button owns: the files grid, the benefit
        ' combo on tab 1, the SSN, the search text and an account cell.
        F.Ui(Sub()
                 pay328.qgrdFiles.SetCellValue(0, 0, "HIST01")
                 pay328.tabctrlReports.SelectedIndex = 1
                 pay328.qcmbBenefit1.SelectedIndex = 1
                 pay328.mskSSN1.Text = "123456789"
                 pay328.qtxtSearchOn.Text = "SMITH"
                 pay328.grdMain.Rows(0).Cells("Account").Value = "WRONG"
                 report.tsbClearBenefits.PerformClick()
             End Sub)
        ' Clear Benefits puts the combo back to index 0 and leaves the search text alone.
        Assert.Equal({"0", "SMITH"}, F.Ui(Function() {CStr(pay328.qcmbBenefit1.SelectedIndex), pay328.qtxtSearchOn.Text}))
        F.Ui(Sub() report.tsbClearOtherAll.PerformClick())
        ' Clear Other All empties the search text but keeps the SSN; the mask's dashes are removed
        ' so that only the digits are compared.
        Assert.Equal({"", "123456789"}, F.Ui(Function() {pay328.qtxtSearchOn.Text, pay328.mskSSN1.Text.Replace("-", "")}))
        F.Ui(Sub() report.tsbClearOtherSSN.PerformClick())
        ' Trim drops whatever blanks the emptied mask leaves, so "" means no digits remain.
        Assert.Equal({"", "WRONG"}, F.Ui(Function() {pay328.mskSSN1.Text.Replace("-", "").Trim, CStr(pay328.grdMain.Rows(0).Cells("Account").Value)}))
        F.Ui(Sub() report.tsbClearOtherAccounts.PerformClick())
        ' The test checks only that the typed account is gone, not what replaces it.
        Assert.NotEqual("WRONG", F.Ui(Function() CStr(pay328.grdMain.Rows(0).Cells("Account").Value)))
        F.Ui(Sub()
                 ' The Files tab is selected again before its clear is pressed.
                 pay328.tabctrlReports.SelectedIndex = 0
                 report.tsbClearFiles.PerformClick()
             End Sub)
        ' Prefixing "" turns a Nothing cell into "", so an empty cell and a missing value both
        ' pass.
        Assert.Equal("", F.Ui(Function() "" & CStr(pay328.qgrdFiles.GetCellValue(0, 0))))
        F.Ui(Sub() report.Close())
        ' ACA100's report grid is on tab 2.
        report = F.OpenFromTree("ACA100")
        F.Ui(Sub()
                 report.ACA100.tabctrlReports.SelectedIndex = 2
                 report.ACA100.qgrdReport.SetCellValue(0, 0, "WRONG")
                 report.tsbClearReports.PerformClick()
             End Sub)
        ' Clear Reports refills the first cell with the program's own name instead of leaving it
        ' empty.
        Assert.Equal("ACA100", F.Ui(Function() CStr(report.ACA100.qgrdReport.GetCellValue(0, 0))))
        F.Ui(Sub() report.Close())
    End Sub

    <Fact>
    Public Sub PrintScreenWritesThePicture()
        Dim report As frmReport = F.OpenFromTree("ABT600")
        ' Screenshots land in the runtime folder named frmReport-*.png; the count shows that one
        ' press adds exactly one file.
        Dim before As Integer = IO.Directory.GetFiles(F.Runtime, "frmReport-*.png").Length
        F.Ui(Sub() report.tlStrpBttnPrtScreen.PerformClick())
        Dim picture As String = IO.Directory.GetFiles(F.Runtime, "frmReport-*.png").Last
        Assert.Equal(before + 1, IO.Directory.GetFiles(F.Runtime, "frmReport-*.png").Length)
        ' Using releases the file that the image holds open; the picture must be the size of the
        ' whole window.
        Using image As Drawing.Image = Drawing.Image.FromFile(picture)
            Assert.Equal(F.Ui(Function() report.Size), image.Size)
        End Using
        F.Ui(Sub() report.Close())
    End Sub

    <Fact>
    Public Sub CloseKeepsTheWindowWhereItWasLeftForTheNextOpening()
        Dim report As frmReport = F.OpenFromTree("ABT930")
        F.Ui(Sub()
                 ' The window is moved and closed in one invoke, so Close saves these exact
                 ' bounds.
                 report.Bounds = New Drawing.Rectangle(123, 77, 950, 700)
                 report.tlStrpBttnClose.PerformClick()
             End Sub)
        Assert.Empty(Application.OpenForms.OfType(Of frmReport))
        Assert.Equal("123", StandIn.BackEnd.Settings("HRUSER1")("GENERAL|abt930LocX"))
        report = F.OpenFromTree("ABT930")
        ' Reopening restores the full rectangle, not just the left edge.
        Assert.Equal(New Drawing.Rectangle(123, 77, 950, 700), F.Ui(Function() report.Bounds))
        F.Ui(Sub() report.Close())
    End Sub

End Class
