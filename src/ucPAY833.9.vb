Partial Public Class ucPAY833
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Opens the list picker for one code group; frmMasterFileSelect writes the picks back into
    ''' the ten boxes of that group ("pay833" branch).
    ''' </summary>
    Private Sub ShowPicker(ByVal masterFile As String)
        Dim lMasterFile As New frmMasterFileSelect(frmReport.selTree.Substring(0, 6), masterFile, "")
        lMasterFile._frmReport = frmReport
        lMasterFile.Show()
    End Sub

    Private Sub qbttnBU_Click(sender As Object, e As System.EventArgs) Handles qbttnBU.Click
        ShowPicker("bargaining unit")
    End Sub

    Private Sub qbttnControlGroup_Click(sender As Object, e As System.EventArgs) Handles qbttnControlGroup.Click
        ShowPicker("control group")
    End Sub

    Private Sub qbttnLG_Click(sender As Object, e As System.EventArgs) Handles qbttnLG.Click
        ShowPicker("leave group")
    End Sub

    Private Sub qbttnPayCode_Click(sender As Object, e As System.EventArgs) Handles qbttnPayCode.Click
        ShowPicker("pay code")
    End Sub

    Private Sub qbttnPayLocation_Click(sender As Object, e As System.EventArgs) Handles qbttnPayLocation.Click
        ShowPicker("pay location")
    End Sub

End Class
