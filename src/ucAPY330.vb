' Builds a fixed-width request string for a report job: Send joins a header of padded user values,
' 37 spaces and a fixed program identifier with a parameter block that GetData reads from the
' frmReport.APY330 instance.
Option Explicit On 
Option Strict On
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass
Public Class ucAPY330
    Private _IsSearching As Boolean = False
    Private _IsProcessing As Boolean = False

    Private Sub ucAPY330_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        qdatePostingDate.ClearDate()
    End Sub
    Private Function GetData() As String
        Dim msgSend As New System.Text.StringBuilder(4000)
        With frmReport.APY330

            ' Each field gets a fixed width (30, 8 and 17), so each parameter keeps a fixed
            ' position in the message.
            msgSend.Append(GetFixedLengthString(.qtxtBxTitle.Text, 30, " "c, True))
            msgSend.Append(GetFixedLengthString(getMMDDCCYYStringFromDate(.qdatePostingDate.DateOnScreen), 8, " "c, True))
            msgSend.Append(GetFixedLengthString(.qtxtBxFile.Text, 17, " "c, True))

        End With

        Return msgSend.ToString
    End Function

    ''' <summary>
    ''' The finished message is returned through the ByRef argument.
    ''' </summary>
    Public Shared Sub Send(ByRef msgSend As String)

        Dim requestCode As String = "00"
        Dim diNo As String = UserDiNo.PadLeft(3, "0"c)
        Dim fiscalYear As String = UserYear.PadLeft(4, "0"c)
        Dim siteNo As String = UserSite.PadLeft(4, "0"c)
        Dim progId As String = "apy330st.!pjsch.!pact         "
        Dim parameters As String = frmReport.APY330.GetData
        ' When the user values fit their widths, the header before the parameters is 2+3+4+4+37+30
        ' = 80 characters.
        msgSend = requestCode + diNo + fiscalYear + siteNo + Space(37) + progId + parameters


    End Sub

    ''' <summary>
    ''' Blanks the three inputs that GetData reads.
    ''' </summary>
    Public Sub ClearField()
        qtxtBxTitle.Text = ""
        qdatePostingDate.ClearDate()
        qtxtBxFile.Text = ""

    End Sub

End Class
