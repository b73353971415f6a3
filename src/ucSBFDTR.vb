' Builds a fixed-width request message from the user's division, year and site plus the from and
' to dates entered on this control.
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass

Partial Public Class ucSBFDTR

    Private Sub ucBM0210_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Call qdateFrom.ClearDate()
        Call qdateTo.ClearDate()

    End Sub

    Public Shared Sub Send(ByRef msgSend As String)

        Dim TS As String = "00" 'TRANSACTION STATUS
        ' PadLeft only widens, so "7" becomes "007", while a longer value passes through
        ' untruncated and shifts every later field.
        Dim DI As String = UserDiNo.PadLeft(3, "0"c) 'DIVISION NO.
        Dim YR As String = UserYear.PadLeft(4, "0"c) 'FISCAL YEAR
        Dim ST As String = UserSite.PadLeft(4, "0"c) 'SITE
        Dim PG As String = "subfdtrst.!pjsch.!pact        " 'PROGRAM NAME AND ACTION
        Dim FI As String = "" 'FILLER
        For idx As Integer = 1 To 37 Step 1
            FI = FI & " "
        Next idx
        ' Send is Shared, so the dates come from the instance held by frmReport rather than from
        ' Me.
        Dim DATA As String = frmReport.SBFDTR.GetData()
        ' The filler goes before the program field.
        msgSend = TS & DI & YR & ST & FI & PG & DATA

    End Sub

    Private Function GetData() As String
        Dim sb As New System.Text.StringBuilder(4000)

        With frmReport.SBFDTR
            ' Each date adds eight characters, from-date first.
            sb.Append(getMMDDCCYYStringFromDate(Me.qdateFrom.DateOnScreen))
            sb.Append(getMMDDCCYYStringFromDate(Me.qdateTo.DateOnScreen))
        End With

        Return sb.ToString()
    End Function

    Public Sub ClearField()

        qdateTo.ClearDate()
        qdateFrom.ClearDate()

    End Sub

End Class
