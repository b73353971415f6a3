''' <summary>The start (Sub Main to frmMain) and frmMain's jobs.</summary>
<Collection("Program")>
Public Class StartTests
    Private ReadOnly F As ProgramFixture

    Public Sub New(ByVal fixture As ProgramFixture)
        F = fixture
    End Sub

    <Fact>
    Public Sub StartShowsTheTreeWithTheBackEndsMasterFiles()
        Assert.True(F.Ui(Function() F.MainForm.tvHRX.Nodes(0).Nodes.Count) > 100)
        Assert.Equal("05", TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo)
        Assert.True(F.Ui(Function() _DistrictDictionary.ContainsKey("12")))
        Assert.True(F.Ui(Function() _PayLocationDataTable.Rows.Count) > 1)
    End Sub

End Class
