''' <summary>The code pickers (frmMasterFileSelect, frmMasterFileSelect2, the ucMF* selectors), opened from a panel as a user does.</summary>
<Collection("Program")>
Public Class PickerTests
    ''' <summary>
    ''' This is the same shared fixture the panel tests use.
    ''' </summary>
    Private ReadOnly F As ProgramFixture

    Public Sub New(ByVal fixture As ProgramFixture)
        F = fixture
    End Sub

    ''' <summary>
    ''' Trailing blanks are trimmed from each item's text so padded entries equal the expected
    ''' strings. Blanks inside an entry, as in "0001   - ...", are kept.
    ''' </summary>
    Private Shared Function Items(ByVal list As ListBox) As String()
        Return list.Items.Cast(Of Object).Select(Function(i) i.ToString.TrimEnd).ToArray
    End Function

    ''' <summary>Opens the picker from the report's panel, works in it, then closes what is left open.</summary>
    Private Sub Pick(Of T As Form)(ByVal report As frmReport, ByVal open As Action, ByVal work As Action(Of T))
        ' Finally closes the picker windows and the report even when work throws, so no window
        ' stays open for the next test.
        Try
            Dim picker As T = F.OpenWindow(Of T)(open)
            F.Ui(Sub() work(picker))
        Finally
            F.Ui(Sub()
                     ' ToArray takes a copy first, because closing a form removes it from
                     ' Application.OpenForms while the loop is still walking it.
                     For Each form As Form In Application.OpenForms.Cast(Of Form).Where(Function(w) TypeOf w Is frmMasterFileSelect OrElse TypeOf w Is frmMasterFileSelect2).ToArray
                         form.Close()
                     Next
                     ' The report is closed here, so the tests that use Pick never close it
                     ' themselves.
                     report.Close()
                 End Sub)
        End Try
    End Sub

    <Fact>
    Public Sub ListPickerSortsTheDistrictsCodesAndHandsThePickedOnesToTheSubmit()
        Dim report As frmReport = F.OpenFromTree("ABT600")
        Pick(Of frmMasterFileSelect)(report, Sub() report.ABT600.qbttnLvGp.PerformClick(),
            Sub(picker)
                ' When it opens, the picker lists the codes in code order.
                Assert.Equal({"01 - CERTIFICATED LEAVE", "02 - CLASSIFIED LEAVE"}, Items(picker.qlstBxFrom))
                ' The sort buttons only reorder qlstBxFrom. ToolStripMenuItem1 brings back the
                ' order seen on opening.
                picker.tlStrpBttnSortByAlpha.PerformClick()
                Assert.Equal({"02 - CLASSIFIED LEAVE", "01 - CERTIFICATED LEAVE"}, Items(picker.qlstBxFrom))
                picker.ToolStripMenuItem1.PerformClick()
                Assert.Equal({"01 - CERTIFICATED LEAVE", "02 - CLASSIFIED LEAVE"}, Items(picker.qlstBxFrom))
                ' Both picked codes come back split from their descriptions and in list order,
                ' filling the first and second fields.
                picker.qlstBxFrom.SetSelected(0, True)
                picker.qlstBxFrom.SetSelected(1, True)
                picker.qbttnAdd.PerformClick()
                picker.tlStrpBttnReturn.PerformClick()
                Assert.Equal("01", report.ABT600.qtxtLeaveGrp1.Text)
                Assert.Equal("02", report.ABT600.qtxtLeaveGrp2.Text)
                report.ABT600.qtxtBxRpTitle.Text = "PICKED LEAVE GROUPS"
                ' The submit happens inside work, because the report is closed once work returns.
                report.tlStrpBttnSubmit.PerformClick()
            End Sub)
        Assert.Contains("PICKED LEAVE GROUPS", F.JobLog.Last)
        ' The two codes are joined as "0102", followed by blanks.
        Assert.Contains("0102      ", F.JobLog.Last)
    End Sub

    <Fact>
    Public Sub CancelHandsBackNothing()
        Dim report As frmReport = F.OpenFromTree("ABT600")
        Pick(Of frmMasterFileSelect)(report, Sub() report.ABT600.qbttnLvGp.PerformClick(),
            Sub(picker)
                picker.qlstBxFrom.SetSelected(0, True)
                picker.qbttnAdd.PerformClick()
                ' An added code sits in qlstbx0 until the picker returns.
                Assert.Equal(1, picker.qlstbx0.Items.Count)
                ' Cancel comes after an add, which shows that added codes reach the panel only
                ' through Return.
                picker.tlStrpBttnCancel.PerformClick()
                Assert.False(picker.Visible)
                Assert.Equal("", report.ABT600.qtxtLeaveGrp1.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub RemoveAndClearTakePickedCodesBackOut()
        Dim report As frmReport = F.OpenFromTree("ABT600")
        Pick(Of frmMasterFileSelect)(report, Sub() report.ABT600.qbttnLvGp.PerformClick(),
            Sub(picker)
                picker.qlstBxFrom.SetSelected(0, True)
                picker.qlstBxFrom.SetSelected(1, True)
                picker.qbttnAdd.PerformClick()
                picker.qlstbx0.SelectedIndex = 0
                ' Remove takes out only the code selected in qlstbx0 and leaves the other one
                ' there.
                picker.qbttnRemove.PerformClick()
                Assert.Equal({"02 - CLASSIFIED LEAVE"}, Items(picker.qlstbx0))
                Assert.Empty(Items(picker.qlstbx1))
                ' Clear empties the chosen list. "02" is then typed into the panel, and Return
                ' with nothing chosen blanks it, so Return overwrites the panel's fields.
                picker.tlStrpBttnClear.PerformClick()
                Assert.Empty(Items(picker.qlstbx0))
                report.ABT600.qtxtLeaveGrp1.Text = "02"
                picker.tlStrpBttnReturn.PerformClick()
                Assert.Equal("", report.ABT600.qtxtLeaveGrp1.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub NewerPickerHandsTheDistrictsCodesToThePanel()
        Dim report As frmReport = F.OpenReport("abt990")
        Pick(Of frmMasterFileSelect2)(report, Sub() report.ABT990.qbttnLvGp.PerformClick(),
            Sub(picker)
                Assert.Equal({"01 - CERTIFICATED LEAVE", "02 - CLASSIFIED LEAVE"}, Items(picker.qlstBxFrom))
                picker.MnuSortByDesc.PerformClick()
                picker.MnuSortByDesc.PerformClick()
                ' After the two clicks, 02 is first, so index 0 below picks 02.
                Assert.Equal({"02 - CLASSIFIED LEAVE", "01 - CERTIFICATED LEAVE"}, Items(picker.qlstBxFrom))
                picker.qlstBxFrom.SetSelected(0, True)
                picker.BtnAdd.PerformClick()
                picker.TsbReturn.PerformClick()
                ' One code picked fills only the first field and leaves the second empty.
                Assert.Equal("02", report.ABT990.qtxtLeaveGrp1.Text)
                Assert.Equal("", report.ABT990.qtxtLeaveGrp2.Text)
                report.ABT990.qtxtBxRpTitle.Text = "PICKED ONE GROUP"
                report.tlStrpBttnSubmit.PerformClick()
            End Sub)
        ' The pattern needs the program prefix, anything, then "02", any one character, and the
        ' title.
        Assert.Matches("abt990st.*02.PICKED ONE GROUP", F.JobLog.Last)
    End Sub

    <Fact>
    Public Sub NewerPickerReadsThePayCodesSalarySchedulesAndWorkCalendarsItLists()
        F.Ui(Sub() EntryPoint._WorkCalendar = Nothing) ' as the start leaves them: not read
        ' Reset drops both tables' rows and columns, so the lists seen below can only come from
        ' what the picker reads itself.
        F.Ui(Sub() Array.ForEach({EntryPoint._SalaryScheduleDataTable, EntryPoint._PayCodeDataTable}, Sub(t) t.Reset()))
        Dim report As frmReport = F.OpenReport("pcn300eg")
        Pick(Of frmMasterFileSelect2)(report, Sub() report.PCN300EG.qbttnSalarySchedule.PerformClick(),
            Sub(picker)
                Assert.Equal({"01 - CERTIFICATED TEACHERS", "02 - CLASSIFIED HOURLY", "03 - MANAGEMENT"}, Items(picker.qlstBxFrom))
                picker.qlstBxFrom.SetSelected(0, True)
                picker.qlstBxFrom.SetSelected(2, True)
                picker.BtnAdd.PerformClick()
                picker.TsbReturn.PerformClick()
                ' The picked 01 and 03 fill fields 1 and 2 in order, with no gap left for the
                ' unpicked 02. Field 3 stays empty.
                Assert.Equal({"01", "03", ""}, {report.PCN300EG.qtxtSalSched1.Text, report.PCN300EG.qtxtSalSched2.Text, report.PCN300EG.qtxtSalSched3.Text})
            End Sub)
        ' A new report is opened for each Pick, because Pick closes the one it was given.
        report = F.OpenReport("pcn300eg")
        Pick(Of frmMasterFileSelect2)(report, Sub() report.PCN300EG.qbttnPayCode.PerformClick(),
            Sub(picker) Assert.Equal({"01 - REGULAR", "02 - OVERTIME", "03 - STIPEND"}, Items(picker.qlstBxFrom)))
        report = F.OpenReport("pcn300eg")
        Pick(Of frmMasterFileSelect2)(report, Sub() report.PCN300EG.qbttnWorkCal.PerformClick(),
            Sub(picker) Assert.Equal({"0180 - 180-DAY TEACHER", "0203 - 203-DAY CLASSIFIED", "0260 - 260-DAY TWELVE MONTH"}, Items(picker.qlstBxFrom)))
        F.Ui(Sub() EntryPoint._WorkCalendar = Nothing) ' the older picker of PCN300 reads them too
        report = F.OpenReport("pcn300")
        Pick(Of frmMasterFileSelect)(report, Sub() report.PCN300.qbttnWorkCal.PerformClick(),
            Sub(picker) Assert.Equal({"0180 - 180-DAY TEACHER", "0203 - 203-DAY CLASSIFIED", "0260 - 260-DAY TWELVE MONTH"}, Items(picker.qlstBxFrom)))
    End Sub

    <Fact>
    Public Sub JobCategoryAndPositionSelectorsOfAProgramOpenedFromTheTreeReadTheirCodes()
        ' Clear removes the rows but keeps the columns, unlike the Reset calls in the test above.
        F.Ui(Sub() Array.ForEach({EntryPoint._JobCategoryDataTable, EntryPoint._PositionsDataTable}, Sub(t) t.Clear())) ' as JH0100's start leaves them
        Dim report As frmReport = F.OpenFromTree("JH0100")
        Pick(Of frmMasterFileSelect)(report, Sub() report.JH0100.UcMFJobCategory1.btnPayCodeSelections.PerformClick(),
            Sub(picker)
                Assert.Equal({"CERT - CERTIFICATED", "CLAS - CLASSIFIED", "MGMT - MANAGEMENT"}, Items(picker.qlstBxFrom))
                picker.qlstBxFrom.SetSelected(0, True)
                picker.qlstBxFrom.SetSelected(2, True)
                picker.qbttnAdd.PerformClick()
                picker.tlStrpBttnReturn.PerformClick()
                ' Only the first two values are compared, against the two codes picked at indexes
                ' 0 and 2.
                Assert.Equal({"CERT", "MGMT"}, report.JH0100.UcMFJobCategory1.GetValues(False).Take(2))
            End Sub)
        report = F.OpenFromTree("JH0100")
        Pick(Of frmMasterFileSelect)(report, Sub() report.JH0100.UcMFPositions1.btnPayCodeSelections.PerformClick(),
            Sub(picker)
                Assert.Equal({"000101 - ENGLISH TEACHER - LINCOLN", "000102 - MATH TEACHER - LINCOLN", "000201 - INSTRUCTIONAL AIDE"}, Items(picker.qlstBxFrom))
                picker.qlstBxFrom.SetSelected(1, True)
                picker.qlstBxFrom.SetSelected(2, True)
                picker.qbttnAdd.PerformClick()
                picker.tlStrpBttnReturn.PerformClick()
                ' Picking indexes 1 and 2 brings back the second and third positions, in list
                ' order.
                Assert.Equal({"000102", "000201"}, report.JH0100.UcMFPositions1.GetValues(False).Take(2))
            End Sub)
    End Sub

    <Fact>
    Public Sub SalaryScheduleSelectorReadsTheSchedulesAndTheJobTakesTwo()
        ' The schedules table is emptied of rows and columns, so the list below comes only from
        ' the selector's own read.
        F.Ui(Sub() EntryPoint._SalaryScheduleDataTable.Reset())
        Dim report As frmReport = F.OpenReport("pay910")
        Pick(Of frmMasterFileSelect)(report, Sub() report.PAY910.UcMFSalarySchedule1.btnPayCodeSelections.PerformClick(),
            Sub(picker)
                Assert.Equal({"01 - CERTIFICATED TEACHERS", "02 - CLASSIFIED HOURLY", "03 - MANAGEMENT"}, Items(picker.qlstBxFrom))
                picker.qlstBxFrom.SetSelected(1, True)
                picker.qlstBxFrom.SetSelected(2, True)
                picker.qbttnAdd.PerformClick()
                picker.tlStrpBttnReturn.PerformClick()
                report.tlStrpBttnSubmit.PerformClick()
            End Sub)
        ' The two picked schedules, 02 and 03, appear joined as "0203" after an "N" and before 16
        ' blanks.
        Assert.Matches("pay910st.*N0203 {16}", F.JobLog.Last)
    End Sub

    <Fact>
    Public Sub SelectorPicksAPayScheduleTheStartDidNotLoad()
        Dim report As frmReport = F.OpenReport("pay9sb")
        Pick(Of frmMasterFileSelect)(report, Sub() report.PAY9SB.UcMFPaySchedules1.btnPayCodeSelections.PerformClick(),
            Sub(picker)
                Assert.True(picker.qlstBxFrom.Items.Count > 1)
                ' The first listed schedule is CERT10, and it is the one picked below.
                Assert.Equal("CERT10 - CERTIFICATED 10 MONTH", Items(picker.qlstBxFrom)(0))
                picker.qlstBxFrom.SetSelected(0, True)
                picker.qbttnAdd.PerformClick()
                picker.tlStrpBttnReturn.PerformClick()
                Assert.Equal("CERT10", report.PAY9SB.UcMFPaySchedules1.GetValues()(0))
                ' The history range and fiscal year are filled in before the submit.
                report.PAY9SB.qdateHistoryFrom.DateOnScreen = New Date(2024, 7, 1)
                report.PAY9SB.qdateHistoryTo.DateOnScreen = New Date(2025, 6, 30)
                report.PAY9SB.qtxtFiscalYear.Text = "24"
                report.tlStrpBttnSubmit.PerformClick()
            End Sub)
        Assert.Matches("pay9sbst.*CERT10", F.JobLog.Last)
    End Sub

    <Fact>
    Public Sub FormatSelectorListsTheDistrictsFormatsFromTheBackEnd()
        Dim report As frmReport = F.OpenReport("jh0200")
        Pick(Of frmMasterFileSelect)(report, Sub() report.JH0200.UcMFFormat1.btnPayCodeSelections.PerformClick(),
            Sub(picker)
                ' Other tests may add formats to the district, so the two of the data are looked for.
                Dim listed As String() = Items(picker.qlstBxFrom)
                Assert.Contains("0001   - ASSIGNMENT HISTORY", listed)
                ' IndexOf finds 0002 wherever other formats put it. If it were missing, IndexOf
                ' would give -1 and SetSelected would throw.
                picker.qlstBxFrom.SetSelected(Array.IndexOf(listed, "0002   - SALARY HISTORY"), True)
                picker.qbttnAdd.PerformClick()
                picker.tlStrpBttnReturn.PerformClick()
                ' Trim removes the blanks that can follow the code in the field.
                Assert.Equal("0002", report.JH0200.UcMFFormat1.qtbCode1.Text.Trim)
                report.tlStrpBttnSubmit.PerformClick()
            End Sub)
        Assert.Matches("jh0200.*0002  ", F.JobLog.Last)
    End Sub

    <Fact>
    Public Sub PayNameSelectorListsThePayNamesFromTheBackEnd()
        Dim report As frmReport = F.OpenReport("pay698")
        Pick(Of frmMasterFileSelect)(report, Sub() report.PAY698.UcMFPayName1.btnPayCodeSelections.PerformClick(),
            Sub(picker)
                ' Pay names are listed without a description part.
                Assert.Equal({"BEN01", "REG01", "SUP01"}, Items(picker.qlstBxFrom))
                picker.qlstBxFrom.SetSelected(1, True)
                picker.qbttnAdd.PerformClick()
                picker.tlStrpBttnReturn.PerformClick()
                ' Index 1 is REG01, and it is handed back to the first code box.
                Assert.Equal("REG01", report.PAY698.UcMFPayName1.qtbCode1.Text.Trim)
                report.PAY698.qdtpFromDate.DateOnScreen = New Date(2024, 7, 1)
                report.PAY698.qdtpToDate.DateOnScreen = New Date(2025, 6, 30)
                report.tlStrpBttnSubmit.PerformClick()
            End Sub)
        ' The pattern requires "REG01" followed by a blank somewhere after "pay698".
        Assert.Matches("pay698.*REG01 ", F.JobLog.Last)
    End Sub

    <Fact>
    Public Sub PickerWithNoCodesForTheDistrictListsNoneAndHandsBackNone()
        Dim report As frmReport = F.OpenReport("prt200")
        ' The district is chosen as the first item whose text starts with "12". First throws if
        ' there is no such item.
        F.Ui(Sub() report.PRTSUB.qcmbDistrict.SelectedItem = report.PRTSUB.qcmbDistrict.Items.Cast(Of Object).First(Function(i) i.ToString.StartsWith("12")))
        Pick(Of frmMasterFileSelect)(report, Sub() report.PRTSUB.qbttnStaDed.PerformClick(),
            Sub(picker)
                Assert.Empty(Items(picker.qlstBxFrom))
                ' With nothing listed, Add only sets the status text.
                picker.qbttnAdd.PerformClick()
                Assert.Equal("Please select items", picker.qTlStrpSttsLblLv.Text)
                ' Return with nothing chosen leaves the first deduction field empty.
                picker.tlStrpBttnReturn.PerformClick()
                Assert.Equal("", report.PRTSUB.qtxtStaDed1.Text)
            End Sub)
    End Sub

End Class
