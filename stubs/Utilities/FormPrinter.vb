' Stands in for the maker's form printer: there is no printer here, so the form's picture is
' written to a PNG file in the stand-in's runtime folder.

Namespace TELTANORSystem.TELTANORNetBase

    Public Module TELTANORFormPrinter
        ''' <summary>Writes the form's picture to "&lt;form name&gt;-&lt;time&gt;.png" in the runtime folder.</summary>
        Public Sub PrintForm(ByVal frm As Form, ByVal landscape As Boolean, ByVal fitToPage As Boolean)
            Using picture As New Bitmap(frm.Width, frm.Height)
                frm.DrawToBitmap(picture, New Rectangle(0, 0, frm.Width, frm.Height))
                Dim client As Point = frm.PointToScreen(Point.Empty)
                DrawChildren(frm, picture, client.X - frm.Left, client.Y - frm.Top)
                Dim file As String = IO.Path.Combine(StandIn.BackEnd.RuntimeFolder(), frm.Name & "-" & Now.ToString("yyyyMMdd-HHmmss") & ".png")
                picture.Save(file, Imaging.ImageFormat.Png)
            End Using
        End Sub

        ' Each visible child drawn over its parent (the form's own picture leaves them out on Mono).
        Private Sub DrawChildren(ByVal parent As Control, ByVal picture As Bitmap, ByVal x As Integer, ByVal y As Integer)
            For i As Integer = parent.Controls.Count - 1 To 0 Step -1
                Dim c As Control = parent.Controls(i)
                If Not c.Visible OrElse c.Width <= 0 OrElse c.Height <= 0 Then Continue For
                c.DrawToBitmap(picture, New Rectangle(x + c.Left, y + c.Top, c.Width, c.Height))
                DrawChildren(c, picture, x + c.Left, y + c.Top)
            Next
        End Sub
    End Module

End Namespace
