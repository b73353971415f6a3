' Connects the benefits form's menu items and the source list's double-click to form-level
' routines, and provides a helper that copies a list's first entry into a text box.
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.GUI.Controls

Partial Public Class frmBenefitsMgmt
    Inherits System.Windows.Forms.Form

    Private Sub FillBox(ByVal target As TELTANORTextBox, ByVal listB As ListBox, ByVal length As Integer)
        Try
            ' Mid trims the first item's text to at most length characters; any exception, such as
            ' Items(0) on an empty list, is caught and leaves the box blank instead.
            target.Text = Mid(listB.Items(0).ToString, 1, length)
        Catch ex As Exception
            target.Text = ""
        End Try
    End Sub

    Private Sub tlStrpMnItmClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlStrpMnItmClose.Click
        Me.Close()
    End Sub

    Private Sub tlStrpMnItmReturn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlStrpMnItmReturn.Click
        Call Submit()
    End Sub

    Private Sub tlStrpMnItmClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlStrpMnItmClear.Click
        Call ClearTo()
    End Sub

    Private Sub tlStrpMnItmSortByAlpha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlStrpMnItmSortByAlpha.Click
        Call SortByAlpha()
    End Sub

    Private Sub tlStrpMnItmPrtScreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlStrpMnItmPrtScreen.Click
        Call TELTANORFormPrinter.PrintForm(Me, True, True)
    End Sub

    Private Sub qlstBxFrom_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles qlstBxFrom.DoubleClick
        ' Double-clicking the source list runs AddOne, with no check here of which entry was
        ' clicked.
        Call AddOne()
    End Sub


End Class
