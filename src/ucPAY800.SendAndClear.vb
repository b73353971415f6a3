' Builds a fixed-layout PAY800 request string from user, year and site fields plus the form's
' report data, and resets the control's inputs to their defaults.
Imports TELTANORSystem.GUI
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetShared
Imports TELTANORSystem.TELTANORNetDatabases
Imports TELTANORSystem.QSSHRXData
Imports Microsoft.VisualBasic.Strings
Partial Public Class ucPAY800
    Inherits System.Windows.Forms.UserControl

    Public Shared Sub Send(ByRef msgSend As String)
        Dim hdr_msgid As String = "00"
        ' PadLeft only pads, so longer values pass through untruncated and shift every later
        ' field; e.g. "7" becomes "007".
        Dim hdr_msghdr As String = TELTANORClass.UserDiNo.PadLeft(3, "0"c)
        Dim hdr_msgfisc As String = TELTANORClass.UserYear.PadLeft(4, "0"c)
        Dim hdr_msgschn As String = TELTANORClass.UserSite.PadLeft(4, "0"c)
        Dim hdr_msgtype As String = "pay800st.!pjsch.!pact         "

        Dim cc As String = Space(37) & hdr_msgtype & frmReport.PAY800.GetData()

        msgSend = hdr_msgid & hdr_msghdr & hdr_msgfisc & hdr_msgschn & cc
    End Sub

    Public Sub ClearField()
        ClearControls2(Controls)
        ' Runs after ClearControls2 so the district combo ends on its default index instead of the
        ' cleared state.
        CType(qcmbDistrict, System.Windows.Forms.ComboBox).SelectedIndex = intDistDef
    End Sub
End Class
