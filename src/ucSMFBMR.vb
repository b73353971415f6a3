' Builds the same request layout as ucSMF100 for a report that has only a title field. Send builds
' the 50-character header, the selected tree and the fixed action text, then appends the title
' that GetData formats from the frmReport.SMFBMR instance. No run mode is ever appended.
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations
Imports TELTANORSystem.ConstantsAndStructures.TELTANORNetStructures
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass
Imports TELTANORSystem.TELTANORNetBase.DataAccess
Imports System.Text
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass.Reports
Imports TELTANORSystem.QSSDBEnumerations

Public Class ucSMFBMR
#Region "Module Specific Variables"
    Private _IsSearching As Boolean = False
    Private _IsProcessing As Boolean = False
    Private _dtRunMode As New DataTable
#End Region

    Private Sub ucPL0620_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Public Shared Sub Send(ByRef msgSend As String)
        Dim prefix As String = "00"
        Dim diNo As String = UserDiNo.PadLeft(3, "0"c)
        Dim yr As String = UserYear.PadLeft(4, "0"c)
        Dim site As String = UserSite.PadLeft(4, "0"c)
        ' selTree comes before the fixed action text, so its length shifts where the title data
        ' starts.
        Dim action As String = frmReport.selTree + "st.!pjsch.!pact         "
        Dim skip As String = ""
        Dim i As Integer = 1

        While i <= 37
            skip += " "
            i = i + 1
        End While

        Dim data As String = frmReport.SMFBMR.GetData
        msgSend = prefix + diNo + yr + site + skip + action + data
    End Sub
    Private Function GetData() As String
        Dim msgData As New StringBuilder(4000)
        With frmReport.SMF100
            ' The title goes through GetFixedLengthString with length 30 and space fill, and it is
            ' the only data GetData returns.
            msgData.Append(GetFixedLengthString(qtxtBxRpTitle.Text, 30, " "c, True))

        End With
        Return msgData.ToString
    End Function
    Public Sub ClearField()
        qtxtBxRpTitle.Clear()

    End Sub

End Class
