' Builds one long fixed-layout request string from the settings on frmReport.PRTSUB by reading
' each control in a set order and appending it at a set width through GetFixedLengthString.
' GetData walks the form from top to bottom, so the position of every value in the result depends
' only on the order of the Append calls. GetFieldRange and GetSortValue turn a field mnemonic into
' its one-based row position in _dtFieldData, formatted as two digits. The server data type and
' the selected report tree decide which optional blocks are added and how wide the file-name cells
' are.
Imports System.Data.SqlClient
Imports TELTANORSystem.GUI.Extensions
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.System


Partial Public Class ucPRTSUB
    Inherits UserControl


    ''' <summary>
    ''' Returns the packed string. Adding, removing or reordering any Append shifts every later
    ''' value, so the reader of this string must expect the same layout.
    ''' </summary>
    Private Function GetData() As String

        ' i and j are shared by every loop below, so each loop sets its own start value.
        Dim i As Integer
        Dim j As Integer

        ' 4000 is only the starting capacity; the builder grows if the content is longer.
        Dim sb As New System.Text.StringBuilder(4000)


        With frmReport.PRTSUB
            ' Numeric values use a zero fill, while text values use a space fill and pass True.
            sb.Append(GetFixedLengthString(.qtxtSourceYear.Text, 2, "0"c))
            ' Needs a selected district whose text is at least two characters long, because
            ' Substring(0, 2) throws on anything shorter and SelectedItem is dereferenced
            ' directly.
            sb.Append(GetFixedLengthString(.qcmbDistrict.SelectedItem.ToString.Substring(0, 2), 2, " "c, True))
            ' Fifteen business-unit boxes follow at two characters each, then fifteen employee
            ' types and fifteen pay codes, all at two characters each.
            sb.Append(GetFixedLengthString(.qtxtBU1.Text, 2, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtBU2.Text, 2, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtBU3.Text, 2, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtBU4.Text, 2, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtBU5.Text, 2, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtBU6.Text, 2, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtBU7.Text, 2, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtBU8.Text, 2, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtBU9.Text, 2, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtBU10.Text, 2, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtBU11.Text, 2, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtBU12.Text, 2, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtBU13.Text, 2, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtBU14.Text, 2, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtBU15.Text, 2, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtEmpType1.Text, 2, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtEmpType2.Text, 2, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtEmpType3.Text, 2, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtEmpType4.Text, 2, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtEmpType5.Text, 2, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtEmpType6.Text, 2, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtEmpType7.Text, 2, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtEmpType8.Text, 2, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtEmpType9.Text, 2, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtEmpType10.Text, 2, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtEmpType11.Text, 2, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtEmpType12.Text, 2, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtEmpType13.Text, 2, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtEmpType14.Text, 2, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtEmpType15.Text, 2, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtPayCode1.Text, 2, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtPayCode2.Text, 2, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtPayCode3.Text, 2, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtPayCode4.Text, 2, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtPayCode5.Text, 2, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtPayCode6.Text, 2, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtPayCode7.Text, 2, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtPayCode8.Text, 2, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtPayCode9.Text, 2, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtPayCode10.Text, 2, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtPayCode11.Text, 2, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtPayCode12.Text, 2, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtPayCode13.Text, 2, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtPayCode14.Text, 2, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtPayCode15.Text, 2, " "c, True))
            ' Twelve pay schedules and then twelve deduction profiles follow, each six characters
            ' wide.
            sb.Append(GetFixedLengthString(.qtxtPaySched1.Text, 6, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtPaySched2.Text, 6, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtPaySched3.Text, 6, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtPaySched4.Text, 6, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtPaySched5.Text, 6, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtPaySched6.Text, 6, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtPaySched7.Text, 6, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtPaySched8.Text, 6, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtPaySched9.Text, 6, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtPaySched10.Text, 6, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtPaySched11.Text, 6, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtPaySched12.Text, 6, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtStaDed1.Text, 6, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtStaDed2.Text, 6, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtStaDed3.Text, 6, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtStaDed4.Text, 6, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtStaDed5.Text, 6, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtStaDed6.Text, 6, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtStaDed7.Text, 6, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtStaDed8.Text, 6, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtStaDed9.Text, 6, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtStaDed10.Text, 6, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtStaDed11.Text, 6, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtStaDed12.Text, 6, " "c, True))
            ' Sixteen pay types follow, each four characters wide.
            sb.Append(GetFixedLengthString(.qtxtPayType1.Text, 4, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtPayType2.Text, 4, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtPayType3.Text, 4, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtPayType4.Text, 4, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtPayType5.Text, 4, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtPayType6.Text, 4, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtPayType7.Text, 4, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtPayType8.Text, 4, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtPayType9.Text, 4, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtPayType10.Text, 4, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtPayType11.Text, 4, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtPayType12.Text, 4, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtPayType13.Text, 4, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtPayType14.Text, 4, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtPayType15.Text, 4, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtPayType16.Text, 4, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtPositionFrom.Text, 6, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtPositionTo.Text, 6, " "c, True))

            ' Each check box becomes a single Y or N flag.
            sb.Append(GetFixedLengthString(IIf(.qchkInclTerm.Checked = True, "Y", "N"), 1, " "c, True))
            sb.Append(GetFixedLengthString(IIf(.qchkInclCancelled.Checked = True, "Y", "N"), 1, " "c, True))
            sb.Append(GetFixedLengthString(IIf(.qchkInclStartEndDates.Checked = True, "Y", "N"), 1, " "c, True))
            sb.Append(GetFixedLengthString(IIf(.qchkInclPayTransfers.Checked = True, "Y", "N"), 1, " "c, True))
            ' Ten SSN boxes follow, each nine characters wide, so this block takes 90 characters.
            sb.Append(GetFixedLengthString(.qtxtSSN1.Text, 9, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtSSN2.Text, 9, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtSSN3.Text, 9, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtSSN4.Text, 9, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtSSN5.Text, 9, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtSSN6.Text, 9, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtSSN7.Text, 9, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtSSN8.Text, 9, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtSSN9.Text, 9, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtSSN10.Text, 9, " "c, True))

            ' The grid must have at least ten rows, because rows 0 to 9 of column 1 are read with
            ' no count check.
            For i = 0 To 9
                ' The grid value is passed through internalAcctControl so that its ClipText form
                ' is sent. Each account then takes 40 characters filled with "?", giving 400
                ' characters for the ten accounts.
                Me.internalAcctControl.Text = .grdMain.Item(1, i).Value.ToString
                sb.Append(GetFixedLengthString(Me.internalAcctControl.ClipText, 40, "?"c, True))
            Next i

            ' The three arrays must hold at least twelve entries each, because indexes 0 to 11 are
            ' read.
            Dim fld() As String = .UcMFAccountFields1.GetFieldValues(True)
            Dim vlFrom() As String = .UcMFAccountFields1.GetFromValues(True)
            Dim vlTo() As String = .UcMFAccountFields1.GetToValues(True)

            For i = 0 To 11
                ' The mnemonic is upper-cased before GetFieldRange compares it with the Mnemonic
                ' column, and that comparison is case-sensitive. Each call adds 18 characters, so
                ' twelve calls add 216.
                sb.Append(GetFieldRange(fld(i).ToUpper, vlFrom(i), vlTo(i)))

            Next i

            sb.Append(GetFixedLengthString(.qtxtBxRpTitle.Text, 30, " "c, True))
            ' The decimal point is removed before the zero fill, so an entry of 2.5 becomes "25"
            ' and then five characters.
            sb.Append(GetFixedLengthString(.qtxtRetroPct1.Text.Replace(".", ""), 5, "0"c))
            ' Needs a selected item, because SelectedValue is dereferenced directly.
            sb.Append(GetFixedLengthString(.qcmbRetroSign1.SelectedValue.ToString, 1, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtRetroPct2.Text.Replace(".", ""), 5, "0"c))
            sb.Append(GetFixedLengthString(.qcmbRetroSign2.SelectedValue.ToString, 1, " "c, True))
            sb.Append(GetFixedLengthString(IIf(.qchkIncludeTotals.Checked = True, "Y", "N"), 1, " "c, True))
            sb.Append(GetFixedLengthString(IIf(.qchkPageBreak.Checked = True, "Y", "N"), 1, " "c, True))
            ' Any value other than "N" gives "Y" here. A value that is neither "N" nor "Y" is also
            ' appended in full at the end of the string.
            sb.Append(GetFixedLengthString(IIf(.qcmbBuildPayLines.SelectedValue.ToString <> "N", "Y", "N"), 1, " "c, True))
            ' Target year is zero-filled to two characters, in the same way as the source year at
            ' the start.
            sb.Append(GetFixedLengthString(.qtxtTargetYear.Text, 2, "0"c))
            sb.Append(GetFixedLengthString(.qtxtPLPayType.Text, 4, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtPaySchedule.Text, 6, " "c, True))
            sb.Append(GetFixedLengthString(.qtxtStaDedProfile.Text, 6, " "c, True))
            ' Start/End Payroll Numbers
            If .qtxtStartPayrollNumber.Text.Trim = "" Then
                ' A blank payroll number is sent as two spaces instead of going through the zero
                ' fill, so blank keeps its own form in the output.
                sb.Append(Space(2))
            Else
                sb.Append(GetFixedLengthString(.qtxtStartPayrollNumber.Text, 2, "0"c))
            End If

            ' The end payroll number follows the same blank rule as the start payroll number.
            If .qtxtEndPayrollNumber.Text.Trim = "" Then
                sb.Append(Space(2))
            Else
                sb.Append(GetFixedLengthString(.qtxtEndPayrollNumber.Text, 2, "0"c))
            End If

            ' For the "QDBI" server type, file names are upper-cased and ten characters wide.
            ' Otherwise they are sent as typed at eight characters. Either way the block holds 15
            ' × 7 cells, which is 1050 or 840 characters.
            If EntryPoint._MySocketProxy.ServerDataType = "QDBI" Then
                For j = 0 To 14
                    For i = 0 To 6
                        Try

                            ' GetCellValue is read twice, once for the null test and once for the
                            ' value.
                            If .qgrdFiles.GetCellValue(i, j) IsNot Nothing Then
                                sb.Append(GetFixedLengthString(.qgrdFiles.GetCellValue(i, j).ToString.ToUpper, 10, " "c, True))
                            Else
                                sb.Append("          ")
                            End If

                        Catch ex As Exception

                            ' A cell that throws while being read is still written as ten blanks,
                            ' so the block keeps its size and later values keep their positions.
                            sb.Append("          ")
                        End Try

                    Next i

                Next j
            Else
                ' Same 15 × 7 walk as the "QDBI" branch above, but with eight-character cells and
                ' no upper-casing.
                For j = 0 To 14
                    For i = 0 To 6
                        Try

                            If .qgrdFiles.GetCellValue(i, j) IsNot Nothing Then
                                sb.Append(GetFixedLengthString(.qgrdFiles.GetCellValue(i, j).ToString, 8, " "c, True))
                            Else
                                sb.Append("        ")
                            End If

                        Catch ex As Exception

                            ' Eight blanks keep the block at 840 characters when a cell read
                            ' fails.
                            sb.Append("        ")
                        End Try

                    Next i

                Next j


            End If

            ' This block is added only for the prt300 report on a "QDBI" server. It adds 15 × 2 +
            ' 15 × 2 + 12 × 4 = 108 characters.
            If frmReport.selTree = "prt300" AndAlso EntryPoint._MySocketProxy.ServerDataType = "QDBI" Then
                For j = 1 To 15
                    Dim k = "qtxtRetSys" + j.ToString
                    ' The text box is found by name among TabPage1's controls. A missing name
                    ' gives Nothing, and tb.Text then throws. A control of another type makes
                    ' DirectCast throw.
                    Dim tb As TELTANORTextBox = DirectCast(.TabPage1.Controls(k), TELTANORTextBox)
                    If tb.Text.Trim <> "" Then
                        ' A filled value is zero-filled to two characters, and a blank one becomes
                        ' two spaces, the same rule as the payroll numbers.
                        sb.Append(GetFixedLengthString(tb.Text, 2, "0"c))
                    Else
                        sb.Append(Space(2))
                    End If
                Next
                For j = 1 To 15
                    Dim k = "qtxtSalSched" + j.ToString
                    ' Salary schedules follow the same two-character rule as the retirement
                    ' systems above.
                    Dim tb As TELTANORTextBox = DirectCast(.TabPage1.Controls(k), TELTANORTextBox)
                    If tb.Text.Trim <> "" Then
                        sb.Append(GetFixedLengthString(tb.Text, 2, "0"c))
                    Else
                        sb.Append(Space(2))
                    End If
                Next
                For j = 1 To 12
                    Dim k = "qtxtControlGroup" + j.ToString
                    ' Control groups are always sent at four characters with a space fill, whether
                    ' or not they are blank.
                    Dim tb As TELTANORTextBox = DirectCast(.TabPage1.Controls(k), TELTANORTextBox)
                    sb.Append(GetFixedLengthString(tb.Text, 4, " "c, True))
                Next
            End If

            ' A build-pay-lines code other than "N" or "Y" is appended as is, with no fixed width,
            ' so the string length depends on that code. Otherwise a single space closes the
            ' string.
            If .qcmbBuildPayLines.SelectedValue.ToString <> "N" AndAlso .qcmbBuildPayLines.SelectedValue.ToString <> "Y" Then
                sb.Append(.qcmbBuildPayLines.SelectedValue.ToString)
            Else
                sb.Append(Space(1))
            End If
        End With

        Return sb.ToString
    End Function


    ''' <summary>
    ''' Returns the one-based position of the first _dtFieldData row whose Mnemonic equals entry,
    ''' padded to two digits. For example, a match at row index 4 gives "05".
    ''' </summary>
    Private Function GetSortValue(ByVal entry As String) As String

        For i = 0 To _dtFieldData.Rows.Count - 1
            ' PadLeft never shortens its input, so a match past row 99 would give three digits.
            If entry = _dtFieldData.Rows(i)("Mnemonic").ToString Then Return (i + 1).ToString.PadLeft(2, "0"c)
        Next

        ' "00" means that no row matched.
        Return "00"


    End Function


    ''' <summary>
    ''' Returns 18 characters for one selection field: its two-digit row position, then the from
    ''' value and the to value, each sent at eight characters.
    ''' </summary>
    Private Function GetFieldRange(entry As String, rangeFrom As String, rangeTo As String) As String

        ' Only the first matching row is used, in the same way as GetSortValue.
        For i = 0 To _dtFieldData.Rows.Count - 1
            If entry = _dtFieldData.Rows(i)("Mnemonic").ToString Then

                ' Both values are first zero-padded on the left to that row's Length. For example,
                ' with Length 4, a from value of "12" becomes "0012" before the eight-character
                ' width is applied. Length must convert with CInt, or this throws. A value already
                ' longer than Length is left as it is.
                Return (i + 1).ToString.PadLeft(2, "0"c) &
                                    GetFixedLengthString(rangeFrom.PadLeft(CInt(_dtFieldData.Rows(i)("Length").ToString), "0"c), 8, " "c, True) &
                                    GetFixedLengthString(rangeTo.PadLeft(CInt(_dtFieldData.Rows(i)("Length").ToString), "0"c), 8, " "c, True)
            End If
        Next

        ' An unknown mnemonic still returns 18 characters ("00" and 16 spaces), so later values
        ' keep their positions.
        Return "00" & Space(16)


    End Function


End Class
