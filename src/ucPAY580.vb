' Builds the outgoing request string for PAY580: Send pads the tenant, year and site to fixed
' widths and joins them with a constant user-id field and the title text from GetData.
Imports QSSSystem
Imports QSSSystem.QSSNetBase

Public Class ucPAY580

    Private Sub ucPAY580_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Function GetData() As String
        Dim Temp As New System.Text.StringBuilder(4000)

        Temp.Append(QSSNetBase.CoreRoutines.GetFixedLengthString(frmReport.PAY580.qtxtBxRpTitle.Text, 30, " "c, True))

        Return Temp.ToString
    End Function

    Public Shared Sub Send(ByRef msgSend As String)
        Dim endCommand As String = "00"
        ' PadLeft only widens short values, so a longer value passes through whole and shifts
        ' every later field.
        Dim sTenantNo As String = QSSClass.UserDiNo.PadLeft(3, "0"c)
        Dim sTenDfltYear As String = QSSClass.UserYear.PadLeft(4, "0"c)
        Dim sTenDfltSite As String = QSSClass.UserSite.PadLeft(4, "0"c)
        Dim sTenDfltUsrId As String = "pay580st.!pjsch.!pact         "

        ' Send is Shared, so it reads the title from the frmReport.PAY580 instance rather than
        ' from Me.
        Dim sData As String = frmReport.PAY580.GetData

        msgSend = endCommand & sTenantNo & sTenDfltYear & sTenDfltSite & Space(37) & sTenDfltUsrId & sData
    End Sub

    Public Sub Clearfield()
        qtxtBxRpTitle.Text = ""
    End Sub
End Class
