' Assembles the outgoing request text for this report from a fixed format code, the current user's
' padded values, filler, a fixed action field and the account categories on the form's PCN300
' control, and also restores the control's fields to their defaults.
Partial Public Class ucPCN300
    Inherits System.Windows.Forms.UserControl

    Public Shared Sub Send(ByRef msgSend As String)
        Dim i As Int32
        Dim msgSend1 As String = "00"                                           'DA (Format 00)
        ' PadLeft only pads, so a value longer than its width is kept whole and shifts all later
        ' fields.
        Dim msgSend2 As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.PadLeft(3, "0"c)    'DINO
        Dim msgSend3 As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserYear.PadLeft(4, "0"c)    'Year
        Dim msgSend4 As String = TELTANORSystem.TELTANORNetBase.TELTANORClass.UserSite.PadLeft(4, "0"c)    'Site
        Dim msgSend5 As String = "pcn300st.!pjsch.!pact         "               'PREMAN & ACTION
        Dim msgSend6 As String = ""                                             'FILLER
        For i = 1 To 37
            msgSend6 = msgSend6 & " "
        Next
        Dim msgSend7 As String = frmReport.PCN300.GetData()                    'ACCT CATEGORIES

        ' The 37-space filler goes before the action field, not in variable-number order.
        msgSend = msgSend1 & msgSend2 & msgSend3 & msgSend4 &
                    msgSend6 & msgSend5 & msgSend7
    End Sub

    Public Sub ClearField()

        ' Defaults are set after the bulk clear so it cannot overwrite them.
        ClearControls2(Controls)
        qcmbFormat.SelectedIndex = 2
        qcmbSelectionOption.SelectedIndex = 1
        qcmbAddressing.SelectedIndex = 2

    End Sub

    Private Sub qcmbBxSsnMask_LostFocus(sender As Object, e As EventArgs) Handles qcmbBxSsnMask.LostFocus
        ' Typed text matching no item leaves SelectedItem as Nothing, which falls back to the
        ' first item.
        qcmbBxSsnMask.SelectedItem = qcmbBxSsnMask.Text.ToUpper
        If qcmbBxSsnMask.SelectedItem Is Nothing Then qcmbBxSsnMask.SelectedIndex = 0
    End Sub

End Class
