''' <summary>The start (Sub Main to frmMain) and frmMain's jobs.</summary>
<Collection("Program")>
Public Class StartTests
    ''' <summary>
    ''' This is the shared program fixture; these tests drive frmMain and the forms it opens.
    ''' </summary>
    Private ReadOnly F As ProgramFixture

    ''' <summary>The tree's programs that have forms of their own instead of a report panel.</summary>
    Private Shared ReadOnly FormPrograms() As String = {"JH0010", "PAT010", "PAT030", "PAT040", "PRD010", "CRDISP"}

    Public Sub New(ByVal fixture As ProgramFixture)
        F = fixture
    End Sub

    <Fact>
    Public Sub StartShowsTheTreeWithTheBackEndsMasterFiles()
        ' At start the tree's root is filled with more than 100 program nodes.
        Assert.True(F.Ui(Function() F.MainForm.tvHRX.Nodes(0).Nodes.Count) > 100)
        ' Start sets the user's district number from the back end, and the district and
        ' pay-location lists are loaded before frmMain shows.
        Assert.Equal("05", TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo)
        Assert.True(F.Ui(Function() _DistrictDictionary.ContainsKey("12")))
        Assert.True(F.Ui(Function() _PayLocationDataTable.Rows.Count) > 1)
    End Sub

    <Fact>
    Public Sub CommandLineOpensTheChosenProgram()
        ' abt998 has no tree node: only the command line reaches it.
        Dim report As frmReport = F.OpenReport("abt998")
        Assert.Contains("ABT998", F.Ui(Function() report.Text))
        F.Ui(Sub() report.Close())
        ' LoadProgram takes a program name the way the command line gives it; for pat010 it opens
        ' frmPAT010 instead of a report.
        F.Ui(Sub() EntryPoint.LoadProgram("pat010"))
        Dim form As Form = CType(ProgramFixture.WaitFor(Function() Application.OpenForms.OfType(Of frmPAT010).FirstOrDefault(Function(x) x.Visible)), Form)
        F.Ui(Sub() form.Close())
    End Sub

    <Fact>
    Public Sub EveryReportNodeOpensItsReportThroughFileSelectForm()
        ' Each message box's first line, each program that opened nothing and each wrong opening
        ' is collected here, so one run reports every node.
        Dim faults As New List(Of String)
        ' Report nodes go through the SelectForm menu item; the form programs are tested through
        ' the toolbar below.
        For Each tag As String In TreeTags().Except(FormPrograms)
            Dim report As Form = Open(tag, F.MainForm.SelectFormToolStripMenuItem, faults)
            If report Is Nothing Then Continue For
            ' The chosen program is stored in lower case in selTree, and the window must have a
            ' title.
            If frmReport.selTree <> tag.ToLower OrElse F.Ui(Function() report.Text) = "" Then faults.Add(tag & ": opened " & frmReport.selTree)
            F.Ui(Sub() report.Close())
        Next
        ' PAF302 warns that the job is for standard positions (PRMODE PPO); the stand-in's USERSEC gives
        ' PRD010 rights to PRD120 only: PRD100 and PRD110 are refused.
        Assert.Equal({"PAF302: WARNING: This job is for Standard Position Control(PO) and you are configured as Enhanced Position Control(EA).Please use PAF305 to calculate salaries and update employee assignments.", "PRD100: You are not authorized to use this program!", "PRD100: nothing opened", "PRD110: You are not authorized to use this program!", "PRD110: nothing opened"}, faults)
    End Sub

    <Fact>
    Public Sub FormNodesOpenTheirOwnFormsThroughTheToolbarSelect()
        Dim faults As New List(Of String)
        For Each tag As String In FormPrograms
            Dim form As Form = Open(tag, F.MainForm.tlStrpBttnSelect, faults)
            If form Is Nothing Then Continue For
            ' The expected class is "frm" plus the tag with CRDISP spelled CRISP and PRD spelled
            ' PDR: PRD010 expects frmPDR010, CRDISP expects frmCRISP and JH0010 expects frmJH0010.
            If form.GetType.Name <> "frm" & tag.Replace("CRDISP", "CRISP").Replace("PRD", "PDR") Then faults.Add(tag & ": opened " & form.GetType.Name)
            F.Ui(Sub() form.Close())
        Next
        Assert.Empty(faults)
    End Sub

    <Fact>
    Public Sub SelectWithNoNodeSelectedOpensNothing()
        ' With no node selected, Select must add no window, so the open-form count stays the same.
        Dim before As Integer = F.Ui(Function() Application.OpenForms.Count)
        F.Ui(Sub()
                 F.MainForm.tvHRX.SelectedNode = Nothing
                 F.MainForm.SelectFormToolStripMenuItem.PerformClick()
             End Sub)
        Assert.Equal(before, F.Ui(Function() Application.OpenForms.Count))
    End Sub

    <Fact>
    Public Sub ReportProgramsFromTheTreeLoadTheListsTheirCommandLineLoads()
        ' The fixture starts with no program, so nothing else has loaded these lists.
        F.Ui(Sub() Array.ForEach({_ReportCycleDataTable, _PYCSUBReportList, _PYCSUBReportListAllowed, _FormatDataTable}, Sub(t) t.Clear()))
        Dim report As frmReport = F.OpenFromTree("PYCSUB")
        Dim cycle As String = F.Ui(Function()
                                       report.PYCSUB.qtxtBxRepTitle.Text = "CYCLE JOBS"
                                       ' The last cycle is chosen and its value is kept, so the
                                       ' test can find it in the sent command.
                                       report.PYCSUB.qcmbRepCycle.SelectedIndex = report.PYCSUB.qcmbRepCycle.Items.Count - 1
                                       ' Ticking row 1 marks the second allowed report.
                                       report.PYCSUB.qgrdReports.Item(0, 1).Value = True
                                       Return CStr(report.PYCSUB.qcmbRepCycle.SelectedValue)
                                   End Function)
        ' One flag per report of the full list; the second allowed report is the second of all.
        Dim job() As String = PanelSteps.Submit(F, report).Split(ControlChars.Tab)
        Assert.Equal("PYCSUB", job(0))
        ' From character 80 on, the command holds a 50-wide flag field ("NYN" means only the
        ' second report is on), the title padded to 30 and the cycle padded to 12.
        Assert.StartsWith("NYN".PadRight(50) & "CYCLE JOBS".PadRight(30) & cycle.PadRight(12), job(1).Substring(80))
        ' The ticks live in the loaded list, so they stay for the next opening unless cleared.
        F.Ui(Sub() report.tlStrpBttnClear.PerformClick())
        PanelSteps.Close(F, report)
        report = F.OpenFromTree("JH0100")
        ' _FormatDataTable was cleared above, so formats 0001 and 0002 at indexes 0 and 1 show
        ' that opening from the tree loaded it again.
        Assert.Equal({0, 1}, F.Ui(Function() {report.JH0100.qcmbFormat.FindString("0001"), report.JH0100.qcmbFormat.FindString("0002")}))
        PanelSteps.Close(F, report)
    End Sub

    <Fact>
    Public Sub AboutOpens()
        ' The About box's text carries a dotted version number; UiMessage closes the box and
        ' returns its text.
        Assert.Matches("\d+\.\d+", F.UiMessage(Sub() F.MainForm.tsmAbout.PerformClick()))
    End Sub

    <Fact>
    Public Sub ClosingSavesTheWindowWhichTheNextLoadRestores()
        F.Ui(Sub()
                 F.MainForm.Bounds = New Drawing.Rectangle(40, 30, 700, 500)
                 ' SaveSettings writes the window's bounds as text under GENERAL|frmMain- keys for
                 ' HRUSER1.
                 F.MainForm.SaveSettings()
             End Sub)
        Dim stored As Dictionary(Of String, String) = StandIn.BackEnd.Settings("HRUSER1")
        Assert.Equal("500", stored("GENERAL|frmMain-HEIGHT"))
        Assert.Equal("40", stored("GENERAL|frmMain-TOP"))
        Dim restored As Drawing.Rectangle = F.Ui(Function()
                                                     ' The window is moved away first, so matching the
                                                     ' saved rectangle proves that ApplySettings restored
                                                     ' it.
                                                     F.MainForm.Bounds = New Drawing.Rectangle(0, 0, 818, 597)
                                                     F.MainForm.ApplySettings()
                                                     Return F.MainForm.Bounds
                                                 End Function)
        Assert.Equal(New Drawing.Rectangle(40, 30, 700, 500), restored)
    End Sub

    Private Function TreeTags() As String()
        ' These are the Tags of the root's child nodes, read on the program's thread.
        Return F.Ui(Function() F.MainForm.tvHRX.Nodes(0).Nodes.Cast(Of TreeNode).Select(Function(n) CStr(n.Tag)).ToArray)
    End Function

    ''' <summary>
    ''' Selects the node and presses the Select item as a user does; gives the window it opened
    ''' (Nothing if none), each message box shown on the way closed and noted in faults.
    ''' </summary>
    Private Function Open(ByVal tag As String, ByVal selectItem As ToolStripItem, ByVal faults As List(Of String)) As Form
        ' BeginInvoke keeps the test thread free while the step shows a message box or a modal
        ' window; the loop below closes the boxes so that the step can finish.
        Dim running As IAsyncResult = F.MainForm.BeginInvoke(Sub()
                                                                 ' First throws if no node carries the tag; the tags
                                                                 ' come from TreeTags or FormPrograms.
                                                                 F.MainForm.tvHRX.SelectedNode = F.MainForm.tvHRX.Nodes(0).Nodes.Cast(Of TreeNode).First(Function(n) CStr(n.Tag) = tag)
                                                                 selectItem.PerformClick()
                                                             End Sub)
        Dim opened As Form = Nothing
        Dim done, boxShown As Boolean
        Dim limit As Date = Now.AddSeconds(20)
        ' The loop runs until the step has finished and either a window opened or a box was shown,
        ' or until 20 seconds pass.
        Do Until (done AndAlso (opened IsNot Nothing OrElse boxShown)) OrElse Now > limit
            Threading.Thread.Sleep(50)
            ' done is read before the forms are listed, so a window that the step opened just
            ' before finishing is still seen in the same pass.
            done = running.IsCompleted
            Dim forms() As Form = F.Ui(Function() Application.OpenForms.Cast(Of Form).ToArray)
            For Each box As Form In forms.Where(Function(x) x.GetType.Name = "MessageBoxForm")
                ' The box's text comes from its private msgbox_text field; only the first line, up
                ' to the line feed and trimmed, is noted.
                faults.Add(tag & ": " & Split(CStr(box.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)), vbLf)(0).Trim)
                F.Ui(Sub() box.Close())
                boxShown = True
            Next
            ' Any visible form other than frmMain or a message box counts as the window that
            ' opened.
            opened = forms.FirstOrDefault(Function(x) x.Visible AndAlso Not TypeOf x Is frmMain AndAlso x.GetType.Name <> "MessageBoxForm")
        Loop
        ' A timeout with no window, even after a box was shown, is noted as nothing opened.
        If opened Is Nothing Then faults.Add(tag & ": nothing opened")
        Return opened
    End Function

End Class
