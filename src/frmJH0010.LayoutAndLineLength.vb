' Restores the form's saved position and size, loads the field grid's saved layout, and copies
' fields picked in qlstBxFrom into empty rows of qgrdFields. When qtxtDefaultLine holds a valid
' code, each copied row gets that code and ReCalculateLineLength then recomputes start and end
' positions from the code and length columns. intCurrentRow is a form-level cursor that persists
' between double-clicks, so later picks continue below earlier ones.
Imports QSSSystem.GUI.Controls
Imports QSSSystem.QSSNetBase
Partial Public Class frmJH0010
    Inherits System.Windows.Forms.Form

    Private Sub LoadFormDMEensions()
        ' Position is restored in its own Try so a bad saved position falls back to the origin
        ' without affecting the size step below.
        Try
            Dim FormX As Integer = settingsJH0010FormX
            Dim FormY As Integer = settingsJH0010FormY
            Dim MyPt As New Point(FormX, FormY)
            Me.Location = MyPt
        Catch ex As Exception
            Me.Location = New System.Drawing.Point(0, 0)
        End Try
        Try
            ' With no saved width the window opens at 1040 by 788; if reading or converting the
            ' saved values fails, the size is left as it was.
            If settingsJH0010FormWidth IsNot Nothing Then
                Dim FormWdth As Integer = settingsJH0010FormWidth
                Dim FormHit As Integer = settingsJH0010FormHeight
                Me.Width = FormWdth
                Me.Height = FormHit
            Else
                Me.Width = 1040
                Me.Height = 788
            End If
        Catch eX As Exception

        End Try

        ' Runs after both blocks whatever happened in them, so it sees the final location and
        ' size.
        ValidateFormSizing(Me, 400, 300, 0, 0, -1, -1, -1, -1)
    End Sub

    Private Sub LoadFormWidths()
        LoadGridSettings(qgrdFields, True, True, True, "frmJH0010Grid")
    End Sub

    ''' <summary>
    ''' intCurrentRow is not reset here, so each double-click appends after the rows filled by
    ''' earlier ones.
    ''' </summary>
    Private Sub qlstBxFrom_DoubleClick(sender As Object, e As EventArgs) Handles qlstBxFrom.DoubleClick
        If qlstBxFrom.SelectedItems.Count = 0 Then
            frmReport.DisplayMsg("Please select items")
        Else
            Dim objRowView As Object
            For Each objRowView In qlstBxFrom.SelectedItems
                If TypeOf (objRowView) Is System.Data.DataRowView Then
                    Dim RowView As DataRowView = CType(objRowView, DataRowView)
                    ' Once the cursor reaches the grid's row count, the remaining selected items
                    ' are dropped without a message.
                    If intCurrentRow = qgrdFields.RowCount Then Exit For
                    ' Skips rows whose field-number cell is already filled so existing entries are
                    ' never overwritten.
                    Do Until intCurrentRow = qgrdFields.RowCount OrElse qgrdFields.Item(0, intCurrentRow).Value Is Nothing
                        intCurrentRow += 1
                    Loop
                    If intCurrentRow = qgrdFields.RowCount Then Exit For
                    qgrdFields.Item(0, intCurrentRow).Value = RowView("FldNum").ToString
                    ' Value carries the display text in characters 1 to 20 and the length in
                    ' characters 21 and 22. For example, "CUSTOMER NAME" padded to 20 characters
                    ' followed by "30" puts the name in column 1 and "30" in column 4.
                    qgrdFields.Item(1, intCurrentRow).Value = Mid(RowView("Value").ToString, 1, 20)
                    qgrdFields.Item(2, intCurrentRow).Value = ""
                    qgrdFields.Item(3, intCurrentRow).Value = ""
                    Try
                        ' The default line code is applied only when it is exactly two characters:
                        ' H, G, F or D in either case, then a character IsNumeric accepts. It is
                        ' stored uppercased; otherwise column 3 stays blank.
                        If Trim(qtxtDefaultLine.Text) <> "" And qtxtDefaultLine.TextLength = 2 Then
                            If Mid(qtxtDefaultLine.Text, 1, 1).ToUpper = "H" Or Mid(qtxtDefaultLine.Text, 1, 1).ToUpper = "G" Or Mid(qtxtDefaultLine.Text, 1, 1).ToUpper = "F" Or Mid(qtxtDefaultLine.Text, 1, 1).ToUpper = "D" Then
                                If IsNumeric(Mid(qtxtDefaultLine.Text, 2, 1)) Then
                                    qgrdFields.Item(3, intCurrentRow).Value = qtxtDefaultLine.Text.ToUpper
                                End If
                            End If
                        End If
                    Catch ex As Exception

                    End Try

                    qgrdFields.Item(4, intCurrentRow).Value = Mid(RowView("Value").ToString, 21, 2)
                    qgrdFields.Item(5, intCurrentRow).Value = " "
                    qgrdFields.Item(6, intCurrentRow).Value = " "
                    ' Column 5 can be edited only for fields of Type "D"; all other types are
                    ' locked and blanked.
                    If RowView("Type").ToString <> "D" Then
                        qgrdFields.Item(5, intCurrentRow).ReadOnly = True
                        qgrdFields.Item(5, intCurrentRow).Value = " "
                    Else
                        qgrdFields.Item(5, intCurrentRow).ReadOnly = False
                    End If
                    ' Literal and punctuation fields get column 6 locked and blanked.
                    Select Case RowView("FldName").ToString
                        Case "LITERAL", "SPACE", "DOLLAR", "PERCENT", "COMMA", "ASTERISK", "LEFT-PAREN", "RIGHT-PAREN", "HYPHEN", "UNDERLINE", "EQUAL"
                            qgrdFields.Item(6, intCurrentRow).ReadOnly = True
                            qgrdFields.Item(6, intCurrentRow).Value = " "
                        Case Else
                            qgrdFields.Item(6, intCurrentRow).ReadOnly = False
                    End Select
                End If
                ' The cursor advances for every selected item, including ones that are not
                ' DataRowView, so such an item leaves a row unused.
                intCurrentRow += 1
            Next objRowView
        End If
        ' Positions are recalculated only under the same default-code test used for each row
        ' above.
        Try
            If Trim(qtxtDefaultLine.Text) <> "" And qtxtDefaultLine.TextLength = 2 Then
                If Mid(qtxtDefaultLine.Text, 1, 1).ToUpper = "H" Or Mid(qtxtDefaultLine.Text, 1, 1).ToUpper = "G" Or Mid(qtxtDefaultLine.Text, 1, 1).ToUpper = "F" Or Mid(qtxtDefaultLine.Text, 1, 1).ToUpper = "D" Then
                    If IsNumeric(Mid(qtxtDefaultLine.Text, 2, 1)) Then
                        ReCalculateLineLength()
                    End If
                End If
            End If
        Catch ex As Exception

        End Try

        booFieldNumChanaged = False
    End Sub
    ''' <summary>
    ''' Scans rows 0 to 199 and keeps a separate running length for each letter (H, G, D, F, in
    ''' either case) and each digit 0 to 9. Column 8 gets total plus one and column 9 gets total
    ''' plus the length. For example, H1 rows of length 10 and 5 get 1 to 10 and 11 to 15, while a
    ''' D1 row starts again at 1. The return value is always "".
    ''' </summary>
    Private Function ReCalculateLineLength() As String
        Dim TotalStartPos(9) As Integer
        Dim TotalStartPosL(9) As Integer
        Dim TotalStartPosLp(9) As Integer
        Dim TotalStartPosF(9) As Integer

        For Rownum As Integer = 0 To 199
            Try
                With qgrdFields
                    If .Item(3, Rownum).Value IsNot Nothing Then
                        If .Item(3, Rownum).Value.ToString.Length = 2 Then
                            ' If the second character is not numeric there is no Else, so columns
                            ' 8 and 9 keep whatever they held before.
                            If IsNumeric(Mid(qgrdFields.Item(3, Rownum).Value.ToString, 2, 1)) Then

                                Select Case Mid(qgrdFields.Item(3, Rownum).Value.ToString, 1, 1)
                                    Case "H", "h"
                                        .Item(8, Rownum).Value = TotalStartPos(CInt(Mid(qgrdFields.Item(3, Rownum).Value.ToString, 2, 1))) + 1
                                        ' A non-numeric length in column 4 throws here after
                                        ' column 8 is set; the Catch then clears both columns and
                                        ' the running total does not advance.
                                        .Item(9, Rownum).Value = TotalStartPos(CInt(Mid(qgrdFields.Item(3, Rownum).Value.ToString, 2, 1))) + CInt(qgrdFields.Item(4, Rownum).Value.ToString)
                                        TotalStartPos(CInt(Mid(qgrdFields.Item(3, Rownum).Value.ToString, 2, 1))) += CInt(qgrdFields.Item(4, Rownum).Value.ToString)
                                    Case "G", "g"
                                        .Item(8, Rownum).Value = TotalStartPosL(CInt(Mid(qgrdFields.Item(3, Rownum).Value.ToString, 2, 1))) + 1
                                        .Item(9, Rownum).Value = TotalStartPosL(CInt(Mid(qgrdFields.Item(3, Rownum).Value.ToString, 2, 1))) + CInt(qgrdFields.Item(4, Rownum).Value.ToString)
                                        TotalStartPosL(CInt(Mid(qgrdFields.Item(3, Rownum).Value.ToString, 2, 1))) += CInt(qgrdFields.Item(4, Rownum).Value.ToString)
                                    Case "D", "d"
                                        .Item(8, Rownum).Value = TotalStartPosLp(CInt(Mid(qgrdFields.Item(3, Rownum).Value.ToString, 2, 1))) + 1
                                        .Item(9, Rownum).Value = TotalStartPosLp(CInt(Mid(qgrdFields.Item(3, Rownum).Value.ToString, 2, 1))) + CInt(qgrdFields.Item(4, Rownum).Value.ToString)
                                        TotalStartPosLp(CInt(Mid(qgrdFields.Item(3, Rownum).Value.ToString, 2, 1))) += CInt(qgrdFields.Item(4, Rownum).Value.ToString)
                                    Case "F", "f"
                                        .Item(8, Rownum).Value = TotalStartPosF(CInt(Mid(qgrdFields.Item(3, Rownum).Value.ToString, 2, 1))) + 1
                                        .Item(9, Rownum).Value = TotalStartPosF(CInt(Mid(qgrdFields.Item(3, Rownum).Value.ToString, 2, 1))) + CInt(qgrdFields.Item(4, Rownum).Value.ToString)
                                        TotalStartPosF(CInt(Mid(qgrdFields.Item(3, Rownum).Value.ToString, 2, 1))) += CInt(qgrdFields.Item(4, Rownum).Value.ToString)

                                    Case Else
                                        .Item(8, Rownum).Value = ""
                                        .Item(9, Rownum).Value = ""

                                End Select
                            End If
                        Else
                            ' Codes that are not exactly two characters, like missing codes below,
                            ' get blank start and end positions.
                            .Item(8, Rownum).Value = ""
                            .Item(9, Rownum).Value = ""
                        End If
                    Else
                        .Item(8, Rownum).Value = ""
                        .Item(9, Rownum).Value = ""
                    End If
                End With

            Catch ex As Exception
                qgrdFields.Item(8, Rownum).Value = ""
                qgrdFields.Item(9, Rownum).Value = ""
            End Try
        Next
        Return ""
    End Function

End Class
