''' <summary>frmPDR010's system IDs, programs, rule sets and their checks, as a user works them.</summary>
Partial Public Class MaintenanceFormTests

    ''' <summary>Runs a prd010 test as a user with those PRD010 rights ("4" on a tab: none of the
    ''' limits 1 read only, 2 no delete, 3 rows only); the form is closed however the test ends.</summary>
    Private Sub AsPrd010User(ByVal rights As String, ByVal test As Action)
        ' The Finally closes every open frmPDR010 even when an assertion inside the test throws,
        ' so the next test does not find one left over.
        AsUser("PRD010", rights, Sub()
            Try
                test()
            Finally
                F.Ui(Sub() Application.OpenForms.OfType(Of frmPDR010).ToList.ForEach(Sub(w) w.Close()))
            End Try
        End Sub)
    End Sub

    Private Shared Function RuleLines(ByVal ruleSet As String) As String()
        Return StandIn.BackEnd.Table("SYSCTL.D_RULE_SET").Where(Function(r) r("McrsSysId") = "PY" AndAlso r("McrsProg").Trim = "PAY021" AndAlso r("McrsRuleSet") = ruleSet).Select(Function(r) r("McrsBeginDi") & " " & r("McrsEndDi") & " " & r("McrsBanner") & r("McrsSeparateDi") & r("McrsDuplex") & r("McrsDiPage") & " " & r("McrsUser").Trim & " " & r("McrsGroupName").Trim & " " & r("McrsPrnDev").Trim).ToArray
    End Function

    Private Shared Function TableRow(ByVal ParamArray fields() As String) As Dictionary(Of String, String)
        Dim values As New Dictionary(Of String, String)
        ' Arguments are taken as name and value pairs. A name left without a value is ignored, so
        ' ("A", "1", "B") gives only A = 1. A repeated name keeps its last value.
        For i As Integer = 0 To fields.Length - 2 Step 2
            values(fields(i)) = fields(i + 1)
        Next
        Return values
    End Function

    ''' <summary>Replaces Prd010SavesTheRulesItRead: the same save, compared with District From too.</summary>
    <Fact>
    Public Sub Prd010SavesTheRulesItReadWithBothDistricts()
        AsPrd010User("Y113Y", Sub()
            Dim before As String() = RuleLines("2")
            Dim form As frmPDR010 = StartRules("2")
            F.Ui(Sub()
                     form.tlStrpBttnGetRules.PerformClick()
                     ' The Device cell is made current before its value is set.
                     form.qgrdRules.CurrentCell = form.qgrdRules.Rows(0).Cells("Device")
                     form.qgrdRules.Rows(0).Cells("Device").Value = "LP7"
                     form.tlStrpBttnSave.PerformClick()
                 End Sub)
            Assert.Contains("Record update complete", F.StatusMessage(form))
            ' Only the first stored line may change. A line ending in a three-character device
            ' becomes the same line ending in LP7, and every other line stays equal.
            Assert.Equal(before.Select(Function(r, i) If(i = 0, Left(r, r.Length - 3) & "LP7", r)), RuleLines("2"))
        End Sub)
    End Sub

    <Fact>
    Public Sub Prd010DeletesASystemIdWithItsProgramsAndRuleSets()
        ' A system ID T8 is added with one program and one rule set, all keyed by T8, so the
        ' cascading delete has a row to remove in each table.
        StandIn.BackEnd.Table("SYSCTL.M_SYSTEM_ID").Add(TableRow("McsySystemId", "T8", "McsySystemName", "T17 OLD REPORTS", "McsyGroup", "PAYGRP"))
        StandIn.BackEnd.Table("SYSCTL.D_PROGRAM").Add(TableRow("McpgSysId", "T8", "McpgSystemId", "T8", "McpgProg", "PAY918", "McpgDesc", "T17 OLD"))
        StandIn.BackEnd.Table("SYSCTL.D_RULE_SET").Add(TableRow("McrsRuleSet", "1", "McrsSysId", "T8", "McrsProg", "PAY918", "McrsBeginDi", "05", "McrsEndDi", "05"))
        AsPrd010User("Y411Y", Sub()
            Dim form As frmPDR010 = Start(Of frmPDR010)("prd010")
            ' The row with T8 in column 0 is made current through its column 1 cell.
            F.Ui(Sub() form.qgrdID.CurrentCell = form.qgrdID.Rows.Cast(Of DataGridViewRow).Single(Function(r) CStr(r.Cells(0).Value) = "T8").Cells(1))
            ' The confirmation must name the cascade and is answered Yes.
            Assert.Equal({"Do you want to delete this record? All corresponding Programs and Rule Sets will also be deleted."}, F.UiAnswers(Sub() form.tlStrpBttnDelete.PerformClick(), DialogResult.Yes))
            Assert.Contains("Record deleted.", F.StatusMessage(form))
            Assert.Empty(Rows("SYSCTL.M_SYSTEM_ID", "McsySystemId", "T8"))
            Assert.Empty(Rows("SYSCTL.D_PROGRAM", "McpgSystemId", "T8"))
            Assert.Empty(Rows("SYSCTL.D_RULE_SET", "McrsSysId", "T8"))
            ' Besides the tables, the grid must no longer list T8.
            Assert.DoesNotContain("T8", F.Ui(Function() form.qgrdID.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value)).ToArray))
        End Sub)
    End Sub

    <Fact>
    Public Sub Prd010RefusesASystemIdWithAnUnknownDirectory()
        AsPrd010User("Y411Y", Sub()
            Dim form As frmPDR010 = Start(Of frmPDR010)("prd010")
            Dim before As String() = SystemIds()
            F.Ui(Sub()
                     AddSystemId(form, "T9", "T17 NO DIRECTORY", "NODIR")
                     form.tlStrpBttnSave.PerformClick()
                 End Sub)
            Assert.Contains("The Directory: NODIR is invalid.", F.StatusMessage(form))
            ' The refused save must leave the stored system IDs unchanged.
            Assert.Equal(before, SystemIds())
            ' The row the refused save left in the grid is removed.
            F.Ui(Sub() form.qgrdID.RemoveRow(LastRow(form.qgrdID).Index))
        End Sub)
    End Sub

    ''' <summary>Reads rule set 2, makes the change in its first row and presses Save: gives the
    ''' message shown, the stored rules having stayed as they were.</summary>
    Private Function RuleRefused(ByVal column As String, ByVal value As String) As String
        ' The message is captured through the lambda, since AsPrd010User returns nothing.
        Dim message As String = Nothing
        AsPrd010User("Y113Y", Sub()
            Dim before As String() = RuleLines("2")
            Dim form As frmPDR010 = StartRules("2")
            message = F.Ui(Function()
                               form.tlStrpBttnGetRules.PerformClick()
                               form.qgrdRules.CurrentCell = form.qgrdRules.Rows(0).Cells(column)
                               form.qgrdRules.Rows(0).Cells(column).Value = value
                               form.tlStrpBttnSave.PerformClick()
                               Return F.StatusMessage(form)
                           End Function)
            ' Even when the result is only a warning, the single Save must not change the stored
            ' rules.
            Assert.Equal(before, RuleLines("2"))
        End Sub)
        Return message
    End Function

    <Fact>
    Public Sub Prd010WarnsOfARuleForAnUnknownUser()
        ' The warning asks for a second Save. RuleRefused presses Save once, so the rules stay
        ' unchanged.
        Assert.Contains("Warning: NOBODY has not been setup.  Hit Save again to update records.", RuleRefused("User", "NOBODY"))
    End Sub

    <Fact>
    Public Sub Prd010RefusesARuleWithAnUnknownDirectory()
        Assert.Contains("The Directory: NODIR is invalid.", RuleRefused("Group", "NODIR"))
    End Sub

    <Fact>
    Public Sub Prd010LetsARulesUserWhoMayNotDeleteSaveButNotDeleteRows()
        AsPrd010User("Y112Y", Sub()
            Dim form As frmPDR010 = StartRules("2")
            F.Ui(Sub() form.tlStrpBttnGetRules.PerformClick())
            ' After Get Rules, both the toolbar and the menu delete-row items must be disabled
            ' while Save stays enabled.
            Assert.Equal({False, False, True}, F.Ui(Function() {form.tsbDeleteRow.Enabled, form.tsmDeleteRow.Enabled, form.tlStrpBttnSave.Enabled}))
        End Sub)
    End Sub

    <Fact>
    Public Sub Prd010DeletesARuleSet()
        ' Rule set 5 is seeded with a single line, so the grid holds one row before it is deleted.
        StandIn.BackEnd.Table("SYSCTL.D_RULE_SET").Add(TableRow("McrsRuleSet", "5", "McrsSysId", "PY", "McrsProg", "PAY021", "McrsBeginDi", "05", "McrsEndDi", "12", "McrsOutputFormat", "P", "McrsPrnCopies", "001", "McrsPrnPri", "08", "McrsPrnDev", "LP5"))
        AsPrd010User("Y114Y", Sub()
            Dim form As frmPDR010 = StartRules("5")
            F.Ui(Sub() form.tlStrpBttnGetRules.PerformClick())
            Assert.Equal(1, F.Ui(Function() form.qgrdRules.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow)))
            Assert.Equal({"Do you want to delete this record? This will delete all lines for Rule Set - 5"}, F.UiAnswers(Sub() form.tlStrpBttnDelete.PerformClick(), DialogResult.Yes))
            Assert.Empty(RuleLines("5"))
            ' Rule set 1 survives, so the delete is limited to set 5.
            Assert.NotEmpty(RuleLines("1"))
        End Sub)
    End Sub

    <Fact>
    Public Sub Prd010PrintScreenMenuWritesThePicture()
        AsPrd010User("Y411Y", Sub()
            Dim form As frmPDR010 = Start(Of frmPDR010)("prd010")
            Dim before As Integer = IO.Directory.GetFiles(F.Runtime, "frmPDR010-*.png").Length
            F.Ui(Sub() form.tsmPrintScreen.PerformClick())
            ' Exactly one new frmPDR010-*.png must appear in F.Runtime.
            Assert.Equal(before + 1, IO.Directory.GetFiles(F.Runtime, "frmPDR010-*.png").Length)
        End Sub)
    End Sub

    Private Function StartPrograms(ByVal id As String) As frmPDR010
        Dim form As frmPDR010 = Start(Of frmPDR010)("prd010")
        UiNoPrompt(Sub()
                       ' Any pending edit in the ID grid is discarded before the Programs tab is
                       ' chosen.
                       form.qgrdID.CancelEdit()
                       form.tabctrlReports.SelectedTab = form.tbPrograms
                   End Sub)
        ' The programs shown are chosen by setting the system ID combo's SelectedValue.
        UiNoPrompt(Sub() form.qcmbSystemID.SelectedValue = id)
        Return form
    End Function

    <Fact>
    Public Sub Prd010DeletesTheProgramsOfASystemId()
        ' A single BN program is seeded, so the grid must list only BEN917.
        StandIn.BackEnd.Table("SYSCTL.D_PROGRAM").Add(TableRow("McpgSysId", "BN", "McpgSystemId", "BN", "McpgProg", "BEN917", "McpgDesc", "T17 BENEFITS", "McpgJcwName", "BEN917J"))
        AsPrd010User("Y141Y", Sub()
            Dim form As frmPDR010 = StartPrograms("BN")
            Assert.Equal({"BEN917"}, F.Ui(Function() form.qgrdPrograms.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(0).Value).Trim).ToArray))
            Assert.Equal({"Do you want to delete this record?"}, F.UiAnswers(Sub() form.tlStrpBttnDelete.PerformClick(), DialogResult.Yes))
            Assert.Empty(Rows("SYSCTL.D_PROGRAM", "McpgSystemId", "BN"))
            ' The PY programs remain, so the delete is limited to the chosen system ID.
            Assert.NotEmpty(Rows("SYSCTL.D_PROGRAM", "McpgSystemId", "PY"))
        End Sub)
    End Sub

    <Fact>
    Public Sub Prd010RefusesAProgramWithoutJcwName()
        AsPrd010User("Y141Y", Sub()
            Dim before As Integer = StandIn.BackEnd.Table("SYSCTL.D_PROGRAM").Count
            Dim form As frmPDR010 = StartPrograms("PY")
            F.Ui(Sub()
                     form.tlStrpBttnAdd.PerformClick()
                     Dim added As DataGridViewRow = LastRow(form.qgrdPrograms)
                     ' The new row's column 1 is made current, then a program and description are
                     ' filled in without a JCW name.
                     form.qgrdPrograms.CurrentCell = added.Cells(1)
                     added.Cells(0).Value = "PAY919"
                     added.Cells(1).Value = "T17 NO JOB"
                     form.tlStrpBttnSave.PerformClick()
                 End Sub)
            Assert.Contains("JCW Name is required.", F.StatusMessage(form))
            ' The refused save must leave the program count as it was.
            Assert.Equal(before, StandIn.BackEnd.Table("SYSCTL.D_PROGRAM").Count)
            ' The unsaved row is removed from the grid.
            F.Ui(Sub() form.qgrdPrograms.RemoveRow(LastRow(form.qgrdPrograms).Index))
        End Sub)
    End Sub

End Class
