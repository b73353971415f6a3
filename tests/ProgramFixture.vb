Imports System.IO
Imports System.Threading

''' <summary>
''' Starts the program once, through its own Sub Main, on a thread of its own against the stand-in
''' back end in a fresh runtime folder, and runs the tests' steps on that thread.
''' </summary>
Public Class ProgramFixture

    Friend ReadOnly Runtime As String = Path.Combine(Path.GetTempPath(), "RalviDorTests", Guid.NewGuid.ToString("N"))
    Friend MainForm As frmMain

    Public Sub New()
        Environment.SetEnvironmentVariable("RALVIDOR_RUNTIME", Runtime)
        Dim program As New Thread(Sub() EntryPoint.Main(New String() {}))
        program.SetApartmentState(ApartmentState.STA)
        program.IsBackground = True
        program.Start()
        MainForm = CType(WaitFor(Function() Application.OpenForms.OfType(Of frmMain).FirstOrDefault(Function(f) f.Visible), 60), frmMain)
    End Sub

    ''' <summary>Polls until the condition gives something (not Nothing, not False) or the seconds run out.</summary>
    Friend Shared Function WaitFor(ByVal condition As Func(Of Object), Optional ByVal seconds As Integer = 20) As Object
        Dim limit As Date = Now.AddSeconds(seconds)
        Do
            Dim found As Object = condition()
            If found IsNot Nothing AndAlso Not (TypeOf found Is Boolean AndAlso Not CBool(found)) Then Return found
            Thread.Sleep(50)
        Loop While Now < limit
        Throw New TimeoutException("The program did not get there in " & seconds & " seconds.")
    End Function

    ''' <summary>Runs a step on the program's thread.</summary>
    Friend Function Ui(Of T)(ByVal work As Func(Of T)) As T
        Return CType(MainForm.Invoke(work), T)
    End Function

    Friend Sub Ui(ByVal work As Action)
        MainForm.Invoke(work)
    End Sub

    ''' <summary>Selects the tree node whose Tag is the program and presses the toolbar's Select, as a user does.</summary>
    Friend Function OpenFromTree(ByVal program As String) As frmReport
        Ui(Sub()
               For Each node As TreeNode In MainForm.tvHRX.Nodes(0).Nodes
                   If CStr(node.Tag) = program Then MainForm.tvHRX.SelectedNode = node
               Next
               MainForm.tlStrpBttnSelect.PerformClick()
           End Sub)
        Return CType(WaitFor(Function() Application.OpenForms.OfType(Of frmReport).FirstOrDefault(Function(f) f.Visible)), frmReport)
    End Function

    ''' <summary>Opens a program's report window as the command line does (input-file=key).</summary>
    Friend Function OpenReport(ByVal key As String) As frmReport
        Ui(Sub()
               frmReport.LoadSelection(key)
               Global.RalviDor.My.MyProject.Forms.frmReport.Show()
           End Sub)
        Return CType(WaitFor(Function() Application.OpenForms.OfType(Of frmReport).FirstOrDefault(Function(f) f.Visible)), frmReport)
    End Function

    ''' <summary>Runs a step that shows a message box; gives the box's text once it is closed.</summary>
    Friend Function UiMessage(ByVal work As Action) As String
        Dim running As IAsyncResult = MainForm.BeginInvoke(work)
        Dim box As Form = CType(WaitFor(Function() Application.OpenForms.Cast(Of Form).ToArray.FirstOrDefault(Function(f) f.GetType.Name = "MessageBoxForm")), Form)
        Dim text As String = CStr(box.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
        Ui(Sub() box.Close())
        MainForm.EndInvoke(running)
        Return text
    End Function

    ''' <summary>Runs a step that shows message boxes one after another; answers each with the next of the
    ''' answers (as pressing that button does) and gives the boxes' texts.</summary>
    Friend Function UiAnswers(ByVal work As Action, ByVal ParamArray answers() As DialogResult) As String()
        Dim running As IAsyncResult = MainForm.BeginInvoke(work)
        Dim texts As New List(Of String), last As Form = Nothing
        For Each answer As DialogResult In answers
            Dim box As Form = CType(WaitFor(Function() Application.OpenForms.Cast(Of Form).ToArray.FirstOrDefault(Function(f) f.GetType.Name = "MessageBoxForm" AndAlso f IsNot last)), Form)
            texts.Add(CStr(box.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
            Ui(Sub() box.DialogResult = answer)
            last = box
        Next
        MainForm.EndInvoke(running)
        Return texts.ToArray
    End Function

    ''' <summary>Runs a step that opens a window of type T and gives the window once it shows and the step
    ''' has finished (a modal window: once it shows; the step finishes when it closes).</summary>
    Friend Function OpenWindow(Of T As Form)(ByVal work As Action) As T
        Dim before As T() = Ui(Function() Application.OpenForms.OfType(Of T).ToArray)
        Dim running As IAsyncResult = MainForm.BeginInvoke(work)
        Return CType(WaitFor(Function() Application.OpenForms.Cast(Of Form).ToArray.OfType(Of T).Except(before).FirstOrDefault(Function(f) f.Visible AndAlso (f.Modal OrElse running.IsCompleted))), T)
    End Function

    ''' <summary>What the form's status bar says.</summary>
    Friend Function StatusMessage(ByVal form As Form) As String
        Return String.Join(" ", form.Controls.OfType(Of StatusStrip).SelectMany(Function(s) s.Items.Cast(Of ToolStripItem)).Select(Function(i) i.Text))
    End Function

    ''' <summary>The lines the back end wrote to its job log.</summary>
    Friend Function JobLog() As String()
        Dim log As String = Path.Combine(Runtime, "joblog.txt")
        Return If(File.Exists(log), File.ReadAllLines(log), New String() {})
    End Function

End Class

<CollectionDefinition("Program")>
Public Class ProgramCollection
    Implements ICollectionFixture(Of ProgramFixture)
End Class

''' <summary>The steps the panel tests share, each as a user takes it.</summary>
Friend Module PanelSteps

    ''' <summary>Opens the program from frmMain's tree when it has a node, else as the command line does.</summary>
    Friend Function Open(ByVal F As ProgramFixture, ByVal key As String) As frmReport
        F.Ui(Sub() Application.OpenForms.OfType(Of frmReport).ToList.ForEach(Sub(w) w.Close()))
        Dim inTree As Boolean = F.Ui(Function() F.MainForm.tvHRX.Nodes(0).Nodes.Cast(Of TreeNode).Any(Function(n) CStr(n.Tag) = key.ToUpper))
        Dim report As frmReport = If(inTree, F.OpenFromTree(key.ToUpper), F.OpenReport(key))
        Assert.Equal(key, frmReport.selTree)
        Return report
    End Function

    ''' <summary>Presses Submit; gives the job the back end logged (program, tab, command).</summary>
    Friend Function Submit(ByVal F As ProgramFixture, ByVal report As frmReport) As String
        Dim before As Integer = F.JobLog.Length
        F.Ui(Sub() report.tlStrpBttnSubmit.PerformClick())
        Dim log() As String = F.JobLog
        Assert.True(log.Length > before, "Nothing was sent: " & F.StatusMessage(report))
        Return log.Last.Substring(log.Last.IndexOf(ControlChars.Tab) + 1)
    End Function

    ''' <summary>Makes a change, presses Submit, asserts that nothing was sent and gives the status message.</summary>
    Friend Function Refused(ByVal F As ProgramFixture, ByVal report As frmReport, ByVal change As Action) As String
        Dim before As Integer = F.JobLog.Length
        Dim message As String = F.Ui(Function()
                                         report.DisplayMsg("")
                                         change()
                                         report.tlStrpBttnSubmit.PerformClick()
                                         Return F.StatusMessage(report)
                                     End Function)
        Assert.Equal(before, F.JobLog.Length)
        Return message
    End Function

    ''' <summary>Enters the value, presses Save Preset, changes it and presses Retrieve Preset: the value must come back.</summary>
    Friend Sub Preset(ByVal F As ProgramFixture, ByVal report As frmReport, ByVal probe As Control, ByVal value As String)
        Assert.Equal(value, F.Ui(Function()
                                     probe.Text = value
                                     report.tlStrpBttnSave.PerformClick()
                                     probe.Text = ""
                                     report.tlStrpBttnRetrieve.PerformClick()
                                     Return probe.Text
                                 End Function))
    End Sub

    ''' <summary>The panel's control of that name.</summary>
    Friend Function Find(ByVal report As frmReport, ByVal name As String) As Control
        Return report.Controls.Find(name, True).First
    End Function

    Friend Sub Close(ByVal F As ProgramFixture, ByVal report As frmReport)
        F.Ui(Sub() report.Close())
    End Sub

End Module
