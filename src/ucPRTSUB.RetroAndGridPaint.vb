' Reformats the second retro percentage box to two decimals when focus leaves it. On every grid
' paint, it measures column 1's header text in 9-point Courier New. When that width exceeds 300,
' it widens the Account column and the grid to match.
Partial Public Class ucPRTSUB
    Inherits System.Windows.Forms.UserControl

    Private Sub qtxtRetroPct2_Leave(sender As Object, e As EventArgs) Handles qtxtRetroPct2.Leave
        If qtxtRetroPct2.Text.Trim <> "" AndAlso IsNumeric(qtxtRetroPct2.Text) Then
            ' The leading zero is dropped, so 0.5 shows as ".50"; text that is not a number is
            ' left as typed.
            qtxtRetroPct2.Text = FormatNumber(CDbl(qtxtRetroPct2.Text), 2, TriState.False, TriState.False, TriState.UseDefault)
        End If
    End Sub

    Private Sub grdMain_Paint(sender As Object, e As PaintEventArgs) Handles grdMain.Paint

        Dim fontCareColHeader As System.Drawing.Font = New Font("Courier New", 9)
        Dim size As New SizeF()
        size = e.Graphics.MeasureString(grdMain.Columns(1).HeaderText, fontCareColHeader)
        fontCareColHeader.Dispose()
        ' For example, a measured width of 320.4 sets Account to 320. If Account is column 1, the
        ' grid becomes column 0 plus 320 plus the row headers plus 2.
        If CInt(size.Width) > 300 Then
            grdMain.Columns("Account").Width = CType(size.Width, Integer)
            grdMain.Width = grdMain.Columns(0).Width + grdMain.Columns(1).Width + grdMain.RowHeadersWidth + 2
        End If

    End Sub

    Private Delegate Sub UpdateAcctClassClipText(clipText As String)

End Class
