' Holds a credential file text field and builds a fixed-layout request string from the user's
' identifiers, a command and the trimmed field text, returned through msgSend.
Imports TELTANORSystem.ConstantsAndStructures
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase

Public Class ucCRDCAI
    Dim source As String

    Private Sub ucCRDCAI_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
    Private Function GetData() As String
        Dim data As String

        data = Trim(qtxtCredFile.Text)

        Return data
    End Function
    Public Shared Sub Send(ByRef msgSend As String)
        Dim blanks As String = ""
        Dim i As Integer
        Dim msgData As String
        Dim msgQuery As String = "00"
        Dim msgDIno As String
        Dim msgYear As String
        Dim msgSCode As String


        ' Left-pads with zeros to fixed widths, e.g. site "12" becomes "0012"; longer values are
        ' not truncated.
        msgDIno = TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        msgYear = TELTANORClass.UserYear.PadLeft(4, "0"c)
        msgSCode = TELTANORClass.UserSite.PadLeft(4, "0"c)

        For i = 1 To 37
            blanks = blanks & " "
        Next

        Dim msgCommand As String = "crdcaist.!pjsch.!pact         "
        ' The text comes from the instance on frmReport, not from the caller.
        msgData = My.Forms.frmReport.CRDCAI.GetData

        ' Field order: 2-char query, 3-char DI, 4-char year, 4-char site, 37 spaces, command,
        ' data.
        msgSend = msgQuery & msgDIno & msgYear & msgSCode & blanks & msgCommand & msgData

    End Sub
    Public Sub ClearField()
        qtxtCredFile.Clear()
    End Sub
End Class
