''' <summary>frmReport's common jobs, through a panel as a user opens and fills it.</summary>
<Collection("Program")>
Public Class ReportTests
    Private ReadOnly F As ProgramFixture

    Public Sub New(ByVal fixture As ProgramFixture)
        F = fixture
    End Sub

    <Fact>
    Public Sub SubmitSendsTheEntriesAndShowsTheJobNumber()
        Dim report As frmReport = F.OpenFromTree("ABT600")
        Dim log As String = F.Ui(Function()
                                     report.ABT600.qtxtBxRpTitle.Text = "VACATION BUYOUT TEST"
                                     report.ABT600.qtxtLeaveGrp1.Text = "VA"
                                     report.tlStrpBttnSubmit.PerformClick()
                                     Return F.StatusMessage(report)
                                 End Function)
        Assert.Matches("#J\d+ ABT600", log)
        Dim job As String = F.JobLog.Last
        Assert.Contains("abt600st.!pjsch.!pact", job)
        Assert.Contains("VACATION BUYOUT TEST", job)
        F.Ui(Sub() report.Close())
    End Sub

End Class
