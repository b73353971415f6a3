' Lets the user reorder and edit the rows of the qgrdFields grid, where each row holds seven
' columns (0 to 6). The move handlers swap the cell values of the current row with its neighbour,
' move the selection with them, and then call ReCalculateLineLength. CellEnter stores column 3's
' starting value in strHoldLineValue, and CellValidated compares against it, so CellEnter must run
' first for a change to be detected. CellValidated also zero-pads columns 0 and 4, and when
' booFieldNumChanaged is set it fills the row from _FieldNameDataTable. Closing the form calls
' SaveSettings.
Partial Public Class frmJH0010
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Moves the current row up by swapping the text of its columns 0 to 6 with the row above,
    ''' rather than moving the row object, and reaches the same logic from both the button and the
    ''' menu item; the outer Catch swallows any failure silently.
    ''' </summary>
    Private Sub btnMoveUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMoveUp.Click, mnuMoveRowUp.Click
        Dim strHoldCurrentRowData0 As String
        Dim strHoldCurrentRowData1 As String
        Dim strHoldCurrentRowData2 As String
        Dim strHoldCurrentRowData3 As String
        Dim strHoldCurrentRowData4 As String
        Dim strHoldCurrentRowData5 As String
        Dim strHoldCurrentRowData6 As String

        Try
            With qgrdFields

                'See if we can actually move the row up
                If .RowIndex < 1 Then
                    ' A RowIndex below 1 leaves no row above to swap with, so nothing changes.
                    Exit Sub
                End If

                Try
                    ' Each column is read in its own Try, so a Nothing value (whose ToString
                    ' throws) becomes "" without stopping the other columns from being saved.
                    strHoldCurrentRowData0 = .Item(0, .RowIndex).Value.ToString
                Catch ex As Exception
                    strHoldCurrentRowData0 = ""
                End Try
                Try
                    strHoldCurrentRowData1 = .Item(1, .RowIndex).Value.ToString
                Catch ex As Exception
                    strHoldCurrentRowData1 = ""
                End Try
                Try
                    strHoldCurrentRowData2 = .Item(2, .RowIndex).Value.ToString
                Catch ex As Exception
                    strHoldCurrentRowData2 = ""
                End Try
                Try
                    strHoldCurrentRowData3 = .Item(3, .RowIndex).Value.ToString
                Catch ex As Exception
                    strHoldCurrentRowData3 = ""
                End Try
                Try
                    strHoldCurrentRowData4 = .Item(4, .RowIndex).Value.ToString
                Catch ex As Exception
                    strHoldCurrentRowData4 = ""
                End Try
                Try
                    strHoldCurrentRowData5 = .Item(5, .RowIndex).Value.ToString
                Catch ex As Exception
                    strHoldCurrentRowData5 = ""
                End Try
                Try
                    strHoldCurrentRowData6 = .Item(6, .RowIndex).Value.ToString
                Catch ex As Exception
                    strHoldCurrentRowData6 = ""
                End Try

                Try
                    ' The row above is copied into the current row only after the current values
                    ' have been saved in the strings above; reversing these two steps would lose
                    ' the current row's data.
                    .Item(0, .RowIndex).Value = .Item(0, .RowIndex - 1).Value.ToString
                Catch ex As Exception
                    .Item(0, .RowIndex).Value = ""
                End Try
                Try
                    .Item(1, .RowIndex).Value = .Item(1, .RowIndex - 1).Value.ToString
                Catch ex As Exception
                    .Item(1, .RowIndex).Value = ""
                End Try
                Try
                    .Item(2, .RowIndex).Value = .Item(2, .RowIndex - 1).Value.ToString
                Catch ex As Exception
                    .Item(2, .RowIndex).Value = ""
                End Try
                Try
                    .Item(3, .RowIndex).Value = .Item(3, .RowIndex - 1).Value.ToString
                Catch ex As Exception
                    .Item(3, .RowIndex).Value = ""
                End Try
                Try
                    .Item(4, .RowIndex).Value = .Item(4, .RowIndex - 1).Value.ToString
                Catch ex As Exception
                    .Item(4, .RowIndex).Value = ""
                End Try
                Try
                    .Item(5, .RowIndex).Value = .Item(5, .RowIndex - 1).Value.ToString
                Catch ex As Exception
                    .Item(5, .RowIndex).Value = ""
                End Try
                Try
                    .Item(6, .RowIndex).Value = .Item(6, .RowIndex - 1).Value.ToString
                Catch ex As Exception
                    .Item(6, .RowIndex).Value = ""
                End Try


                ' The saved strings go into the row above, completing the swap; every moved value
                ' ends as text, so a cell that held the Integer 5 comes back as the String "5".
                .Item(0, .RowIndex - 1).Value = strHoldCurrentRowData0
                .Item(1, .RowIndex - 1).Value = strHoldCurrentRowData1
                .Item(2, .RowIndex - 1).Value = strHoldCurrentRowData2
                .Item(3, .RowIndex - 1).Value = strHoldCurrentRowData3
                .Item(4, .RowIndex - 1).Value = strHoldCurrentRowData4
                .Item(5, .RowIndex - 1).Value = strHoldCurrentRowData5
                .Item(6, .RowIndex - 1).Value = strHoldCurrentRowData6

                ' Selection and the current cell follow the moved data, so pressing the button
                ' again keeps moving the same entry upward.
                .Rows.Item(.RowIndex).Selected = False
                .Rows.Item(.RowIndex - 1).Selected = True
                .CurrentCell = .Item(0, .RowIndex - 1)

                ' Line length is recalculated after the reorder, the same call CellValidated makes
                ' when column 3 changes.
                Call ReCalculateLineLength()

            End With

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Mirror of btnMoveUp_Click that swaps with the row below; here each read checks for Nothing
    ''' explicitly before calling ToString, and the Catch still maps any other failure to "".
    ''' </summary>
    Private Sub btnMoveDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMoveDown.Click, mnuMoveRowDown.Click
        Dim strHoldCurrentRowData0 As String
        Dim strHoldCurrentRowData1 As String
        Dim strHoldCurrentRowData2 As String
        Dim strHoldCurrentRowData3 As String
        Dim strHoldCurrentRowData4 As String
        Dim strHoldCurrentRowData5 As String
        Dim strHoldCurrentRowData6 As String

        Try
            With qgrdFields

                'See if we can actually move the row down
                If .RowIndex = .RowCount - 1 Then
                    ' The last row has no row below, so with RowCount 5 a RowIndex of 4 exits
                    ' without changes.
                    Exit Sub
                End If

                Try
                    ' A Nothing cell is stored as "" so the row below receives an empty string
                    ' instead of Nothing.
                    If Not .Item(0, .RowIndex).Value Is Nothing Then
                        strHoldCurrentRowData0 = .Item(0, .RowIndex).Value.ToString
                    Else
                        strHoldCurrentRowData0 = ""
                    End If
                Catch ex As Exception
                    strHoldCurrentRowData0 = ""
                End Try

                Try
                    If Not .Item(1, .RowIndex).Value Is Nothing Then
                        strHoldCurrentRowData1 = .Item(1, .RowIndex).Value.ToString
                    Else
                        strHoldCurrentRowData1 = ""
                    End If
                Catch ex As Exception
                    strHoldCurrentRowData1 = ""
                End Try

                Try
                    If Not .Item(2, .RowIndex).Value Is Nothing Then
                        strHoldCurrentRowData2 = .Item(2, .RowIndex).Value.ToString
                    Else
                        strHoldCurrentRowData2 = ""
                    End If
                Catch ex As Exception
                    strHoldCurrentRowData2 = ""
                End Try

                Try
                    If Not .Item(3, .RowIndex).Value Is Nothing Then
                        strHoldCurrentRowData3 = .Item(3, .RowIndex).Value.ToString
                    Else
                        strHoldCurrentRowData3 = ""
                    End If
                Catch ex As Exception
                    strHoldCurrentRowData3 = ""
                End Try

                Try
                    If Not .Item(4, .RowIndex).Value Is Nothing Then
                        strHoldCurrentRowData4 = .Item(4, .RowIndex).Value.ToString
                    Else
                        strHoldCurrentRowData4 = ""
                    End If
                Catch ex As Exception
                    strHoldCurrentRowData4 = ""
                End Try

                Try
                    If Not .Item(5, .RowIndex).Value Is Nothing Then
                        strHoldCurrentRowData5 = .Item(5, .RowIndex).Value.ToString
                    Else
                        strHoldCurrentRowData5 = ""
                    End If
                Catch ex As Exception
                    strHoldCurrentRowData5 = ""
                End Try

                Try
                    If Not .Item(6, .RowIndex).Value Is Nothing Then
                        strHoldCurrentRowData6 = .Item(6, .RowIndex).Value.ToString
                    Else
                        strHoldCurrentRowData6 = ""
                    End If
                Catch ex As Exception
                    strHoldCurrentRowData6 = ""
                End Try

                Try
                    ' An empty current cell is first set to "", then replaced just below by the
                    ' value from the next row, so after each block the cell never holds Nothing.
                    If .Item(0, .RowIndex).Value Is Nothing Then
                        .Item(0, .RowIndex).Value = ""
                    End If
                    ' The next row's value is copied up as text; a Nothing there becomes "".
                    If Not .Item(0, .RowIndex + 1).Value Is Nothing Then
                        .Item(0, .RowIndex).Value = .Item(0, .RowIndex + 1).Value.ToString
                    Else
                        .Item(0, .RowIndex).Value = ""
                    End If
                Catch ex As Exception
                    .Item(0, .RowIndex).Value = ""
                End Try

                Try
                    If .Item(1, .RowIndex).Value Is Nothing Then
                        .Item(1, .RowIndex).Value = ""
                    End If

                    If Not .Item(1, .RowIndex + 1).Value Is Nothing Then
                        .Item(1, .RowIndex).Value = .Item(1, .RowIndex + 1).Value.ToString
                    Else
                        .Item(1, .RowIndex).Value = ""
                    End If
                Catch ex As Exception
                    .Item(1, .RowIndex).Value = ""
                End Try

                Try
                    If .Item(2, .RowIndex).Value Is Nothing Then
                        .Item(2, .RowIndex).Value = ""
                    End If
                    If Not .Item(2, .RowIndex + 1).Value Is Nothing Then
                        .Item(2, .RowIndex).Value = .Item(2, .RowIndex + 1).Value.ToString
                    Else
                        .Item(2, .RowIndex).Value = ""
                    End If
                Catch ex As Exception
                    .Item(2, .RowIndex).Value = ""
                End Try

                Try
                    If .Item(3, .RowIndex).Value Is Nothing Then
                        .Item(3, .RowIndex).Value = ""
                    End If
                    If Not .Item(3, .RowIndex + 1).Value Is Nothing Then
                        .Item(3, .RowIndex).Value = .Item(3, .RowIndex + 1).Value.ToString
                    Else
                        .Item(3, .RowIndex).Value = ""
                    End If
                Catch ex As Exception
                    .Item(3, .RowIndex).Value = ""
                End Try

                Try
                    If .Item(4, .RowIndex).Value Is Nothing Then
                        .Item(4, .RowIndex).Value = ""
                    End If
                    If Not .Item(4, .RowIndex + 1).Value Is Nothing Then
                        .Item(4, .RowIndex).Value = .Item(4, .RowIndex + 1).Value.ToString
                    Else
                        .Item(4, .RowIndex).Value = ""
                    End If
                Catch ex As Exception
                    .Item(4, .RowIndex).Value = ""
                End Try

                Try
                    If .Item(5, .RowIndex).Value Is Nothing Then
                        .Item(5, .RowIndex).Value = ""
                    End If
                    If Not .Item(5, .RowIndex + 1).Value Is Nothing Then
                        .Item(5, .RowIndex).Value = .Item(5, .RowIndex + 1).Value.ToString
                    Else
                        .Item(5, .RowIndex).Value = ""
                    End If
                Catch ex As Exception
                    .Item(5, .RowIndex).Value = ""
                End Try

                Try
                    If .Item(6, .RowIndex).Value Is Nothing Then
                        .Item(6, .RowIndex).Value = ""
                    End If
                    If Not .Item(6, .RowIndex + 1).Value Is Nothing Then
                        .Item(6, .RowIndex).Value = .Item(6, .RowIndex + 1).Value.ToString
                    Else
                        .Item(6, .RowIndex).Value = ""
                    End If
                Catch ex As Exception
                    .Item(6, .RowIndex).Value = ""
                End Try

                ' The saved strings go into the row below, completing the swap.
                .Item(0, .RowIndex + 1).Value = strHoldCurrentRowData0
                .Item(1, .RowIndex + 1).Value = strHoldCurrentRowData1
                .Item(2, .RowIndex + 1).Value = strHoldCurrentRowData2
                .Item(3, .RowIndex + 1).Value = strHoldCurrentRowData3
                .Item(4, .RowIndex + 1).Value = strHoldCurrentRowData4
                .Item(5, .RowIndex + 1).Value = strHoldCurrentRowData5
                .Item(6, .RowIndex + 1).Value = strHoldCurrentRowData6

                ' Selection and the current cell move down with the data, so repeated presses
                ' carry the same entry further down.
                .Rows.Item(.RowIndex).Selected = False
                .Rows.Item(.RowIndex + 1).Selected = True
                .CurrentCell = .Item(0, .RowIndex + 1)
                ' Line length is recalculated after the swap, as in the move-up handler.
                Call ReCalculateLineLength()
            End With

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Records column 3's value as the user enters that cell, so CellValidated can tell whether the
    ''' value was really changed; entering any other column leaves strHoldLineValue as it was.
    ''' </summary>
    Private Sub qgrdFields_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles qgrdFields.CellEnter
        Try
            If e.ColumnIndex = 3 Then
                If qgrdFields.Item(e.ColumnIndex, e.RowIndex).Value Is Nothing Then
                    strHoldLineValue = ""
                Else
                    strHoldLineValue = qgrdFields.Item(e.ColumnIndex, e.RowIndex).Value.ToString
                End If
            End If
        Catch ex As Exception
            ' Any failure while reading the cell resets the stored value to "", so a later
            ' non-empty column 3 value counts as a change.
            strHoldLineValue = ""
        End Try
    End Sub

    ''' <summary>
    ''' Runs after a cell passes validation and normalises or reacts to its new value according to
    ''' the column it is in.
    ''' </summary>
    Private Sub qgrdFields_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles qgrdFields.CellValidated
        Dim drwFindValue() As DataRow

        Select Case e.ColumnIndex
            Case 0 'User Enter a # then Find the Name and Value
                Try
                    If Not qgrdFields.Item(e.ColumnIndex, e.RowIndex).Value Is Nothing Then
                        If qgrdFields.Item(e.ColumnIndex, e.RowIndex).Value.ToString.Trim <> "" Then
                            ' Pads a non-blank field number with leading zeros to three
                            ' characters: "7" becomes "007" and "42" becomes "042"; values of
                            ' three or more characters stay unchanged.
                            qgrdFields.Item(e.ColumnIndex, e.RowIndex).Value = qgrdFields.Item(e.ColumnIndex, e.RowIndex).Value.ToString.PadLeft(3, "0"c)
                        End If
                    End If
                Catch ex As Exception

                End Try
            Case 3 'Manipulate the Line Length on each different entry
                ' Recalculation happens only when the value differs from the one saved on
                ' CellEnter: entering with "10" and leaving "10" does nothing, changing it to "12"
                ' recalculates, and clearing it to Nothing recalculates only if it was non-empty
                ' before.
                If qgrdFields.Item(e.ColumnIndex, e.RowIndex).Value Is Nothing Then
                    If strHoldLineValue <> "" Then
                        Call ReCalculateLineLength()
                    End If
                Else
                    If strHoldLineValue <> qgrdFields.Item(e.ColumnIndex, e.RowIndex).Value.ToString Then
                        Call ReCalculateLineLength()
                    End If
                End If
            Case 4 'Fix the Repeat Number
                Try
                    If Not qgrdFields.Item(e.ColumnIndex, e.RowIndex).Value Is Nothing Then
                        If qgrdFields.Item(e.ColumnIndex, e.RowIndex).Value.ToString.Trim <> "" Then
                            ' Pads a non-blank repeat number to two characters, so "3" becomes
                            ' "03".
                            qgrdFields.Item(e.ColumnIndex, e.RowIndex).Value = qgrdFields.Item(e.ColumnIndex, e.RowIndex).Value.ToString.PadLeft(2, "0"c)
                        End If
                    End If
                Catch ex As Exception

                End Try
        End Select

        'Try to see if our Field Number Changes were intentional Or not
        If e.ColumnIndex = 0 And booFieldNumChanaged = True Then
            ' The flag is cleared before the checks below, so an empty or non-numeric entry still
            ' uses it up and a later edit must set it again.
            booFieldNumChanaged = False
            Try
                If qgrdFields.Item(e.ColumnIndex, e.RowIndex).Value Is Nothing OrElse qgrdFields.Item(e.ColumnIndex, e.RowIndex).Value.ToString.Trim = "" Then
                    Exit Sub
                End If
            Catch ex As Exception
                Exit Sub
            End Try

            ' The lookup runs only for numeric text; the filter is built from the padded value, so
            ' an entry of 7 gives "FldNum = 007".
            If IsNumeric(qgrdFields.Item(e.ColumnIndex, e.RowIndex).Value.ToString.Trim) Then
                Try
                    drwFindValue = _FieldNameDataTable.Select("FldNum = " & qgrdFields.Item(e.ColumnIndex, e.RowIndex).Value.ToString.PadLeft(3, "0"c))
                    ' The matched Value is split by position: characters 1 to 20 go to column 1
                    ' and characters 21 to 22 go to column 4; Mid returns "" when the value is
                    ' shorter than 21 characters. If no row matches, drwFindValue(0) throws, the
                    ' Catch swallows it, and the grid row stays as entered.
                    qgrdFields.Item(1, e.RowIndex).Value = Mid(drwFindValue(0).Item("Value").ToString, 1, 20)
                    qgrdFields.Item(4, e.RowIndex).Value = Mid(drwFindValue(0).Item("Value").ToString, 21, 2)
                    ' Any Type other than "D" locks column 5 and sets it to a single space; Type
                    ' "D" unlocks it and keeps its contents.
                    If drwFindValue(0).Item("Type").ToString <> "D" Then
                        qgrdFields.Item(5, e.RowIndex).ReadOnly = True
                        qgrdFields.Item(5, e.RowIndex).Value = " "
                    Else
                        qgrdFields.Item(5, e.RowIndex).ReadOnly = False
                    End If

                    ' Each FldName in this list locks column 6 and sets it to a single space; any
                    ' other name unlocks it, and the cell keeps whatever value it already had.
                    Select Case drwFindValue(0).Item("FldName").ToString
                        Case "LITERAL", "SPACE", "DOLLAR", "PERCENT", "COMMA", "ASTERISK", "LEFT-PAREN", "RIGHT-PAREN", "HYPHEN", "UNDERLINE", "EQUAL"
                            qgrdFields.Item(6, e.RowIndex).ReadOnly = True
                            qgrdFields.Item(6, e.RowIndex).Value = " "
                        Case Else
                            qgrdFields.Item(6, e.RowIndex).ReadOnly = False
                    End Select
                Catch ex As Exception

                End Try
            End If

        End If
    End Sub

    ''' <summary>
    ''' Every close of the form runs SaveSettings, so the grid entries are stored when the user
    ''' leaves the form.
    ''' </summary>
    Private Sub frmJH0010_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'Save the entered settings for retention on the Grid
        Call SaveSettings()

    End Sub

End Class
