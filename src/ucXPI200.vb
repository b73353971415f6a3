' Builds the XPI200 report request as one fixed-position string: the shared Send joins user
' session values into a header and appends the field text GetData reads from frmReport's XPI200
' instance.
Imports System.Text
Imports TELTANORSystem.TELTANORNetBase
Public Class ucXPI200

#Region "Class Interface Code"

    Private Sub ucBM0220_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub


    Private Function GetData() As String
        Dim strData As StringBuilder = New StringBuilder(4000)

        With frmReport.XPI200
            ' Title takes 30 positions and payroll ID 4.
            strData.Append(CoreRoutines.GetFixedLengthString(.qtxtBxTitle.Text, 30, " "c, True))
            strData.Append(CoreRoutines.GetFixedLengthString(.txtPayrollID.Text, 4, " "c, True))
        End With

        Return strData.ToString()
    End Function

    Public Shared Sub Send(ByRef msgSend As String)
        Dim strMsgHeader As String
        Dim strMsgReportIDName As String
        Dim strMsgEmplID As String
        Dim strCorporation As String
        Dim strMsgReportID As String
        Dim strMsgReportData As String

        strMsgHeader = "00"
        ' PadLeft only widens, e.g. "7" becomes "007"; a longer value stays whole and shifts every
        ' later field.
        strMsgReportIDName = TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        strMsgEmplID = TELTANORClass.UserYear.PadLeft(4, "0"c)
        strCorporation = TELTANORClass.UserSite.PadLeft(4, "0"c)
        strMsgReportID = "xpi200st.!pjsch.!pact         "
        strMsgReportData = frmReport.XPI200.GetData


        ' Field order fixes positions: 2+3+4+4+37 = 50 characters precede the 30-character report
        ' ID.
        msgSend = strMsgHeader & strMsgReportIDName & strMsgEmplID & strCorporation & Space(37) & strMsgReportID & strMsgReportData
    End Sub

    Public Sub ClearField()
        ClearControls2(Me.Controls)
    End Sub

#End Region

End Class
