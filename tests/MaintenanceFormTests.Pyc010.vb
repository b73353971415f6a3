''' <summary>frmPYC010's cycle rules, payroll lists and its Report button, as a user works them.</summary>
Partial Public Class MaintenanceFormTests

    Private Shared Function GridRows(ByVal grid As DataGridView, ByVal ParamArray columns() As String) As String()
        ' Each non-new row becomes its named cells joined by spaces. Date values are written as
        ' yyyyMMdd, so 1 July 2024 gives "20240701", and all other values are trimmed. The strings
        ' are sorted to match Rules and SaveIds. The layout matches the table strings, whose dates
        ' are stored as yyyyMMdd text.
        Return grid.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) String.Join(" ", columns.Select(Function(c) If(TypeOf r.Cells(c).Value Is Date, CDate(r.Cells(c).Value).ToString("yyyyMMdd"), CStr(r.Cells(c).Value).Trim)))).OrderBy(Function(s) s).ToArray
    End Function

    Private Shared Function Rules(ByVal cycle As String) As String()
        ' PYH_D_PAY_REP rows of one report cycle (trimmed match through Rows) become "cycle
        ' payname start end type", with the dates as stored. For example, "02 SUP01 20240701
        ' 20250630 PSUP". The strings are sorted.
        Return Rows("PERPAY.PYH_D_PAY_REP", "PyprReportCycle", cycle).Select(Function(r) cycle & " " & r("PyprPayName").Trim & " " & r("PyprDateStart") & " " & r("PyprDateEnd") & " " & r("PyprType").Trim).OrderBy(Function(s) s).ToArray
    End Function

    ''' <summary>Adds a rule, saves, gets the rules again; then picks the added row by its pay name,
    ''' deletes the row and saves the rest.</summary>
    <Fact>
    Public Sub Pyc010SavesCycleRulesSoGetRulesShowsThem()
        ' The test runs under the rights string 333. Under 313 the rules tab's Save and Add are
        ' disabled, as Pyc010RulesTabIsReadOnlyUnderItsOwnRights shows.
        AsUser("PYC010", "333", Sub()
            Dim before As String() = Rules("02")
            Dim form As frmPYC010 = Start(Of frmPYC010)("pyc010")
            ' Switching tabs must not raise an unsaved-changes question, since nothing has been
            ' edited yet.
            UiNoPrompt(Sub() form.tabctrlReports.SelectedTab = form.tbRules)
            UiNoPrompt(Sub()
                           form.rdSelection1.Checked = True
                           form.qcmbRepCycle1.SelectedValue = "02"
                           ' Get Rules loads the rules of the cycle chosen in qcmbRepCycle1, here
                           ' 02.
                           form.tlStrpBttnGetRules.PerformClick()
                       End Sub)
            F.Ui(Sub()
                     form.tlStrpBttnAdd.PerformClick()
                     Dim row As DataGridViewRow = LastRow(form.qgrdRules)
                     form.qgrdRules.CurrentCell = row.Cells("Pay Name")
                     row.Cells("Pay Name").Value = "SUP01"
                     ' VB date literals are month/day/year, so #7/1/2024# is 1 July 2024 and
                     ' #6/30/2025# is 30 June 2025; they appear as 20240701 and 20250630 in the
                     ' expected line.
                     row.Cells("Start Date").Value = #7/1/2024#
                     row.Cells("End Date").Value = #6/30/2025#
                     row.Cells("Type").Value = "PSUP"
                     form.tlStrpBttnSave.PerformClick()
                 End Sub)
            ' The expected table is the earlier rules plus the one added, re-sorted.
            Dim added As String() = before.Concat({"02 SUP01 20240701 20250630 PSUP"}).OrderBy(Function(s) s).ToArray
            Assert.Equal(added, Rules("02"))
            ' Get Rules is run again, so the grid is reloaded from the table and must match it,
            ' not just hold what was typed.
            UiNoPrompt(Sub() form.tlStrpBttnGetRules.PerformClick())
            Assert.Equal(added, F.Ui(Function() GridRows(form.qgrdRules, "Report Cycle", "Pay Name", "Start Date", "End Date", "Type")))
            F.Ui(Sub()
                     ' Single fails the test if SUP01 appears more than once, for example if an
                     ' earlier run left one behind.
                     form.qgrdRules.CurrentCell = form.qgrdRules.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells("Pay Name").Value).Trim = "SUP01").Cells("Pay Name")
                     form.tsbDeleteRow.PerformClick()
                     form.tlStrpBttnSave.PerformClick()
                     form.Close()
                 End Sub)
            Assert.Equal(before, Rules("02"))
        End Sub)
    End Sub

    Private Shared Function SaveIds(ByVal cycle As String) As String()
        ' Save IDs of one cycle, trimmed and sorted, for before-and-after comparisons.
        Return Rows("PERPAY.PYH_D_SAVE_REP", "PysrReportCycle", cycle).Select(Function(r) r("PysrSaveId").Trim).OrderBy(Function(s) s).ToArray
    End Function

    ''' <summary>A cycle's payroll list: a row without save ID is refused, then saved with one; then
    ''' the row is picked by its pay name, deleted and the rest saved.</summary>
    <Fact>
    Public Sub Pyc010SavesAPayrollListAndRefusesARowWithoutSaveId()
        AsUser("PYC010", "333", Sub()
            Dim before As String() = SaveIds("02")
            Dim form As frmPYC010 = Start(Of frmPYC010)("pyc010")
            ' The payroll-list tab has its own cycle option and combo, but uses the same Get Rules
            ' button.
            UiNoPrompt(Sub() form.tabctrlReports.SelectedTab = form.tbPayrollList)
            UiNoPrompt(Sub()
                           form.rbPayrollRepCycle.Checked = True
                           form.qcmbRepCycle2.SelectedValue = "02"
                           form.tlStrpBttnGetRules.PerformClick()
                       End Sub)
            ' Before any edit, the grid must show exactly the stored save IDs.
            Assert.Equal(before, F.Ui(Function() GridRows(form.qgrdPayrolls, "Save ID")))
            Dim message As String = F.Ui(Function()
                                              form.tlStrpBttnAdd.PerformClick()
                                              Dim row As DataGridViewRow = LastRow(form.qgrdPayrolls)
                                              form.qgrdPayrolls.CurrentCell = row.Cells("Pay Name")
                                              row.Cells("Pay Name").Value = "BEN01"
                                              row.Cells("Date Paid").Value = #10/31/2024#
                                              row.Cells("Type").Value = "PSUP"
                                              form.tlStrpBttnSave.PerformClick()
                                              Return F.StatusMessage(form)
                                          End Function)
            Assert.Contains("Save ID is required.", message)
            ' The refused row leaves the table unchanged.
            Assert.Equal(before, SaveIds("02"))
            message = F.Ui(Function()
                               LastRow(form.qgrdPayrolls).Cells("Save ID").Value = "B1031"
                               ' The save ID is filled and the paid date is cleared, so the date's
                               ' own required check is reached on the next save.
                               LastRow(form.qgrdPayrolls).Cells("Date Paid").Value = DBNull.Value
                               form.tlStrpBttnSave.PerformClick()
                               Return F.StatusMessage(form)
                           End Function)
            ' Each required field is reported on its own: the save ID first, then the paid date
            ' once the ID is present.
            Assert.Contains("Date Paid is required.", message)
            F.Ui(Sub()
                     LastRow(form.qgrdPayrolls).Cells("Date Paid").Value = #10/31/2024#
                     form.tlStrpBttnSave.PerformClick()
                 End Sub)
            ' The row is stored only once both the save ID and the paid date are given.
            Assert.Equal(before.Concat({"B1031"}).OrderBy(Function(s) s), SaveIds("02"))
            ' #10/31/2024# is 31 October 2024 and shows as 20241031; the columns are in the order
            ' cycle, save ID, date, pay name, type.
            Assert.Contains("02 B1031 20241031 BEN01 PSUP", F.Ui(Function() GridRows(form.qgrdPayrolls, "Report Cycle", "Save ID", "Date Paid", "Pay Name", "Type")))
            F.Ui(Sub()
                     ' Single fails the test if the save ID B1031 is shown more than once.
                     form.qgrdPayrolls.CurrentCell = form.qgrdPayrolls.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells("Save ID").Value).Trim = "B1031").Cells("Pay Name")
                     form.tsbDeleteRow.PerformClick()
                     form.tlStrpBttnSave.PerformClick()
                     form.Close()
                 End Sub)
            Assert.Equal(before, SaveIds("02"))
        End Sub)
    End Sub

    <Fact>
    Public Sub Pyc010ReportButtonOpensThePanelForTheSelectedTab()
        Dim form As frmPYC010 = Start(Of frmPYC010)("pyc010")
        UiNoPrompt(Sub() form.tabctrlReports.SelectedTab = form.tbPayrollList)
        ' The Report button opens the report for the tab selected at the time, here the payroll
        ' list.
        Dim report As frmReport = F.OpenWindow(Of frmReport)(Sub() form.tlsbReport.PerformClick())
        Assert.Equal("pyc010", frmReport.selTree)
        Assert.Equal("Request Payroll List Report", F.Ui(Function() report.Text))
        ' Submit's result is split on tabs into the job's fields.
        Dim job() As String = PanelSteps.Submit(F, report).Split(ControlChars.Tab)
        ' The first field must name PYC100. The second field's two characters at offset 110 (80 +
        ' 30) must be 03; Substring throws, failing the test, if that field is shorter than 112
        ' characters.
        Assert.Equal({"PYC100", "03"}, {job(0), job(1).Substring(80 + 30, 2)})
        F.Ui(Sub()
                 report.Close()
                 form.Close()
             End Sub)
    End Sub

    ''' <summary>Each tab keeps its own rights: cycles editable, rules read only, payroll lists
    ''' editable again.</summary>
    <Fact>
    Public Sub Pyc010RulesTabIsReadOnlyUnderItsOwnRights()
        ' The rights string 313 is expected to leave the cycles and payroll-list tabs editable and
        ' the rules tab read only.
        AsUser("PYC010", "313", Sub()
            Dim form As frmPYC010 = Start(Of frmPYC010)("pyc010")
            ' The first tab, the cycles, opens with Save enabled.
            Assert.True(F.Ui(Function() form.tlStrpBttnSave.Enabled))
            UiNoPrompt(Sub() form.tabctrlReports.SelectedTab = form.tbRules)
            ' Moving to the rules tab disables both Save and Add.
            Assert.Equal({False, False}, F.Ui(Function() {form.tlStrpBttnSave.Enabled, form.tlStrpBttnAdd.Enabled}))
            UiNoPrompt(Sub() form.tabctrlReports.SelectedTab = form.tbPayrollList)
            ' Moving on re-enables them, so each tab switch sets the buttons again in both
            ' directions.
            Assert.Equal({True, True}, F.Ui(Function() {form.tlStrpBttnSave.Enabled, form.tlStrpBttnAdd.Enabled}))
            F.Ui(Sub() form.Close())
        End Sub)
    End Sub

End Class
