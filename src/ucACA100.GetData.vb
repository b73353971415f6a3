' Builds the single fixed-width parameter record for the ACA100 report by reading the report
' form's controls in a fixed order and appending each value at a set width. Most text fields go
' through GetFixedLengthString. Grid cells, multi-field account ranges and the reporting-method
' rows go through their own conversions or helper calls. Any change to the field order or a width
' shifts every later field in the string, so the receiver's layout must change with it.
Imports System.Text
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines
Imports TELTANORSystem.GUI.Controls
Partial Public Class ucACA100
    Inherits UserControl

    ''' <summary>
    ''' Every field width is fixed by this method. Unless noted, an empty control still takes its
    ''' full width, so the record length stays the same whatever the user leaves blank.
    ''' </summary>
    Private Function GetData() As String

        Dim ctr As Integer
        ' 4000 is only the starting capacity; the StringBuilder grows if the appended fields go
        ' past it.
        Dim data As New StringBuilder(4000)
        With frmReport.ACA100


            ' The district is the first two characters of the selected item's text; an item
            ' shorter than two characters, or no selection at all, throws here.
            data.Append(GetFixedLengthString(.qcmbDistrict.SelectedItem.ToString.Substring(0, 2), 2))
            ' The from and to dates take 8 characters each. With the district and the
            ' one-character flag, the header is 19 characters long.
            data.Append(GetFixedLengthString(getMMDDCCYYStringFromDate(.qdateDateFrom.DateOnScreen), 8))
            data.Append(GetFixedLengthString(getMMDDCCYYStringFromDate(.qdateDateTo.DateOnScreen), 8))
            ' IIf returns Object, so CStr turns the "Y"/"N" into a string before padding.
            data.Append(GetFixedLengthString(CStr(IIf(.qchkInclTerm.Checked, "Y", "N")), 1))
            'QGLines Row 2
            data.Append(GetFixedLengthString(.qtxtClassFrom1.Text, 4))

            ' Each of the ten class ranges is 4 + 4 + 1 = 9 characters, so the block is 90
            ' characters in all.
            data.Append(GetFixedLengthString(.qtxtClassTo1.Text, 4))
            ' PadLeft(1) only pads an empty value to one space; it never truncates. A range-type
            ' value longer than one character would widen the record.
            data.Append(qcmbRangeType1.SelectedValue.ToString.PadLeft(1))

            data.Append(GetFixedLengthString(.qtxtClassFrom2.Text, 4))

            data.Append(GetFixedLengthString(.qtxtClassTo2.Text, 4))
            data.Append(qcmbRangeType2.SelectedValue.ToString.PadLeft(1))

            data.Append(GetFixedLengthString(.qtxtClassFrom3.Text, 4))

            data.Append(GetFixedLengthString(.qtxtClassTo3.Text, 4))
            data.Append(qcmbRangeType3.SelectedValue.ToString.PadLeft(1))

            data.Append(GetFixedLengthString(.qtxtClassFrom4.Text, 4))

            data.Append(GetFixedLengthString(.qtxtClassTo4.Text, 4))
            data.Append(qcmbRangeType4.SelectedValue.ToString.PadLeft(1))

            data.Append(GetFixedLengthString(.qtxtClassFrom5.Text, 4))

            data.Append(GetFixedLengthString(.qtxtClassTo5.Text, 4))
            data.Append(qcmbRangeType5.SelectedValue.ToString.PadLeft(1))

            data.Append(GetFixedLengthString(.qtxtClassFrom6.Text, 4))

            data.Append(GetFixedLengthString(.qtxtClassTo6.Text, 4))
            data.Append(qcmbRangeType6.SelectedValue.ToString.PadLeft(1))

            data.Append(GetFixedLengthString(.qtxtClassFrom7.Text, 4))

            data.Append(GetFixedLengthString(.qtxtClassTo7.Text, 4))
            data.Append(qcmbRangeType7.SelectedValue.ToString.PadLeft(1))

            data.Append(GetFixedLengthString(.qtxtClassFrom8.Text, 4))

            data.Append(GetFixedLengthString(.qtxtClassTo8.Text, 4))
            data.Append(qcmbRangeType8.SelectedValue.ToString.PadLeft(1))

            data.Append(GetFixedLengthString(.qtxtClassFrom9.Text, 4))

            data.Append(GetFixedLengthString(.qtxtClassTo9.Text, 4))
            data.Append(qcmbRangeType9.SelectedValue.ToString.PadLeft(1))

            data.Append(GetFixedLengthString(.qtxtClassFrom10.Text, 4))

            data.Append(GetFixedLengthString(.qtxtClassTo10.Text, 4))
            data.Append(qcmbRangeType10.SelectedValue.ToString.PadLeft(1))

            ' These 90 blanks follow the 90-character class block and keep the next group at a
            ' fixed offset.
            data.Append(Space(90))

            'QGLines Row 3
            data.Append(GetFixedLengthString(.qtxtBU1.Text, 2))
            ' The business-unit, employee-type and pay-code lists hold 15 two-character entries
            ' each, 90 characters together.
            data.Append(GetFixedLengthString(.qtxtBU2.Text, 2))
            data.Append(GetFixedLengthString(.qtxtBU3.Text, 2))
            data.Append(GetFixedLengthString(.qtxtBU4.Text, 2))
            data.Append(GetFixedLengthString(.qtxtBU5.Text, 2))

            data.Append(GetFixedLengthString(.qtxtBU6.Text, 2))
            data.Append(GetFixedLengthString(.qtxtBU7.Text, 2))
            data.Append(GetFixedLengthString(.qtxtBU8.Text, 2))
            data.Append(GetFixedLengthString(.qtxtBU9.Text, 2))
            data.Append(GetFixedLengthString(.qtxtBU10.Text, 2))

            data.Append(GetFixedLengthString(.qtxtBU11.Text, 2))
            data.Append(GetFixedLengthString(.qtxtBU12.Text, 2))
            data.Append(GetFixedLengthString(.qtxtBU13.Text, 2))
            data.Append(GetFixedLengthString(.qtxtBU14.Text, 2))
            data.Append(GetFixedLengthString(.qtxtBU15.Text, 2))

            data.Append(GetFixedLengthString(.qtxtEmpType1.Text, 2))
            data.Append(GetFixedLengthString(.qtxtEmpType2.Text, 2))
            data.Append(GetFixedLengthString(.qtxtEmpType3.Text, 2))
            data.Append(GetFixedLengthString(.qtxtEmpType4.Text, 2))
            data.Append(GetFixedLengthString(.qtxtEmpType5.Text, 2))

            data.Append(GetFixedLengthString(.qtxtEmpType6.Text, 2))
            data.Append(GetFixedLengthString(.qtxtEmpType7.Text, 2))
            data.Append(GetFixedLengthString(.qtxtEmpType8.Text, 2))
            data.Append(GetFixedLengthString(.qtxtEmpType9.Text, 2))
            data.Append(GetFixedLengthString(.qtxtEmpType10.Text, 2))

            data.Append(GetFixedLengthString(.qtxtEmpType11.Text, 2))
            data.Append(GetFixedLengthString(.qtxtEmpType12.Text, 2))
            data.Append(GetFixedLengthString(.qtxtEmpType13.Text, 2))
            data.Append(GetFixedLengthString(.qtxtEmpType14.Text, 2))
            data.Append(GetFixedLengthString(.qtxtEmpType15.Text, 2))

            data.Append(GetFixedLengthString(.qtxtPayCode1.Text, 2))
            data.Append(GetFixedLengthString(.qtxtPayCode2.Text, 2))
            data.Append(GetFixedLengthString(.qtxtPayCode3.Text, 2))
            data.Append(GetFixedLengthString(.qtxtPayCode4.Text, 2))
            data.Append(GetFixedLengthString(.qtxtPayCode5.Text, 2))

            data.Append(GetFixedLengthString(.qtxtPayCode6.Text, 2))
            data.Append(GetFixedLengthString(.qtxtPayCode7.Text, 2))
            data.Append(GetFixedLengthString(.qtxtPayCode8.Text, 2))
            data.Append(GetFixedLengthString(.qtxtPayCode9.Text, 2))
            data.Append(GetFixedLengthString(.qtxtPayCode10.Text, 2))

            data.Append(GetFixedLengthString(.qtxtPayCode11.Text, 2))
            data.Append(GetFixedLengthString(.qtxtPayCode12.Text, 2))
            data.Append(GetFixedLengthString(.qtxtPayCode13.Text, 2))
            data.Append(GetFixedLengthString(.qtxtPayCode14.Text, 2))
            data.Append(GetFixedLengthString(.qtxtPayCode15.Text, 2))

            ' Pay types use 16 slots of 4 characters (64), unlike the 15-slot lists above.
            data.Append(GetFixedLengthString(.qtxtPayType1.Text, 4))
            data.Append(GetFixedLengthString(.qtxtPayType2.Text, 4))
            data.Append(GetFixedLengthString(.qtxtPayType3.Text, 4))
            data.Append(GetFixedLengthString(.qtxtPayType4.Text, 4))
            data.Append(GetFixedLengthString(.qtxtPayType5.Text, 4))
            data.Append(GetFixedLengthString(.qtxtPayType6.Text, 4))
            data.Append(GetFixedLengthString(.qtxtPayType7.Text, 4))
            data.Append(GetFixedLengthString(.qtxtPayType8.Text, 4))
            data.Append(GetFixedLengthString(.qtxtPayType9.Text, 4))
            data.Append(GetFixedLengthString(.qtxtPayType10.Text, 4))
            data.Append(GetFixedLengthString(.qtxtPayType11.Text, 4))
            data.Append(GetFixedLengthString(.qtxtPayType12.Text, 4))
            data.Append(GetFixedLengthString(.qtxtPayType13.Text, 4))
            data.Append(GetFixedLengthString(.qtxtPayType14.Text, 4))
            data.Append(GetFixedLengthString(.qtxtPayType15.Text, 4))
            data.Append(GetFixedLengthString(.qtxtPayType16.Text, 4))


            ' The pay schedule and deduction lists hold 12 six-character entries each, 144
            ' characters together.
            data.Append(GetFixedLengthString(.qtxtPaySched1.Text, 6))
            data.Append(GetFixedLengthString(.qtxtPaySched2.Text, 6))
            data.Append(GetFixedLengthString(.qtxtPaySched3.Text, 6))
            data.Append(GetFixedLengthString(.qtxtPaySched4.Text, 6))
            data.Append(GetFixedLengthString(.qtxtPaySched5.Text, 6))
            data.Append(GetFixedLengthString(.qtxtPaySched6.Text, 6))
            data.Append(GetFixedLengthString(.qtxtPaySched7.Text, 6))
            data.Append(GetFixedLengthString(.qtxtPaySched8.Text, 6))
            data.Append(GetFixedLengthString(.qtxtPaySched9.Text, 6))
            data.Append(GetFixedLengthString(.qtxtPaySched10.Text, 6))
            data.Append(GetFixedLengthString(.qtxtPaySched11.Text, 6))
            data.Append(GetFixedLengthString(.qtxtPaySched12.Text, 6))

            data.Append(GetFixedLengthString(.qtxtStaDed1.Text, 6))
            data.Append(GetFixedLengthString(.qtxtStaDed2.Text, 6))
            data.Append(GetFixedLengthString(.qtxtStaDed3.Text, 6))
            data.Append(GetFixedLengthString(.qtxtStaDed4.Text, 6))
            data.Append(GetFixedLengthString(.qtxtStaDed5.Text, 6))
            data.Append(GetFixedLengthString(.qtxtStaDed6.Text, 6))
            data.Append(GetFixedLengthString(.qtxtStaDed7.Text, 6))
            data.Append(GetFixedLengthString(.qtxtStaDed8.Text, 6))
            data.Append(GetFixedLengthString(.qtxtStaDed9.Text, 6))
            data.Append(GetFixedLengthString(.qtxtStaDed10.Text, 6))
            data.Append(GetFixedLengthString(.qtxtStaDed11.Text, 6))
            data.Append(GetFixedLengthString(.qtxtStaDed12.Text, 6))


            'QGlines row 17
            If .cmbEmployeeList.SelectedValue IsNot Nothing AndAlso .cmbEmployeeList.SelectedValue.ToString <> "" Then
                ' A chosen employee list is written as "L:" plus a 6-character value. With nothing
                ' chosen, 8 blanks keep the same width.
                data.Append("L:")
                data.Append(GetFixedLengthString(.cmbEmployeeList.SelectedValue.ToString, 6))
            Else
                ' Same 8-character width as the "L:" branch.
                data.Append(Space(8))
            End If

            ' Blank filler after the 8-character employee-list field.
            data.Append(Space(94))

            'QGlines row 18
            data.Append(GetFixedLengthString(.qtxtSSN1.Text, 9))

            ' The twenty SSN slots take 9 characters each, 180 in all.
            data.Append(GetFixedLengthString(.qtxtSSN2.Text, 9))

            data.Append(GetFixedLengthString(.qtxtSSN3.Text, 9))

            data.Append(GetFixedLengthString(.qtxtSSN4.Text, 9))

            data.Append(GetFixedLengthString(.qtxtSSN5.Text, 9))

            data.Append(GetFixedLengthString(.qtxtSSN6.Text, 9))

            data.Append(GetFixedLengthString(.qtxtSSN7.Text, 9))

            data.Append(GetFixedLengthString(.qtxtSSN8.Text, 9))

            data.Append(GetFixedLengthString(.qtxtSSN9.Text, 9))

            data.Append(GetFixedLengthString(.qtxtSSN10.Text, 9))

            data.Append(GetFixedLengthString(.qtxtSSN11.Text, 9))

            data.Append(GetFixedLengthString(.qtxtSSN12.Text, 9))
            data.Append(GetFixedLengthString(.qtxtSSN13.Text, 9))
            data.Append(GetFixedLengthString(.qtxtSSN14.Text, 9))
            data.Append(GetFixedLengthString(.qtxtSSN15.Text, 9))
            data.Append(GetFixedLengthString(.qtxtSSN16.Text, 9))
            data.Append(GetFixedLengthString(.qtxtSSN17.Text, 9))
            data.Append(GetFixedLengthString(.qtxtSSN18.Text, 9))
            data.Append(GetFixedLengthString(.qtxtSSN19.Text, 9))
            data.Append(GetFixedLengthString(.qtxtSSN20.Text, 9))


            'GL Distribution has 10 rows
            For ctr = 0 To 9
                ' Column 1 of each of the first ten grid rows is passed through
                ' internalAcctControl, and its ClipText is what gets stored. The grid must have at
                ' least ten rows, and a cell whose Value is Nothing throws on ToString.
                internalAcctControl.Text = .grdMain(1, ctr).Value.ToString
                ' Each account takes 40 characters, giving a 400-character block. The "?" is
                ' passed as the extra fill argument of the width helper.
                data.Append(GetFixedLengthString(internalAcctControl.ClipText, 40, "?"c))

            Next

            'get the MF Account data
            Dim FieldVals() As String = .UcMFAccountFields1.GetFieldValues(True)
            ' The three arrays are read in parallel by index, so each must hold at least 12
            ' entries for the loop below.
            Dim FromVals() As String = .UcMFAccountFields1.GetFromValues(True)
            Dim ToVals() As String = .UcMFAccountFields1.GetToValues(True)

            ' Twelve account-field ranges are appended. The field name is upper-cased before
            ' GetFieldRange builds each range's text from it and its from and to values.
            For ctr = 0 To 11
                data.Append(GetFieldRange(CType(FieldVals(ctr), String).ToUpper, CStr(FromVals(ctr)), CStr(ToVals(ctr))))
            Next
            'Threshold
            Dim ThresholdValue As String


            If .qtxtThreshold.Text IsNot Nothing AndAlso .qtxtThreshold.Text.Length > 0 Then
                ' Example: "12.5" formats as "12.50" with a leading digit, no parentheses and no
                ' grouping, then pads to "012.50". Text that CDbl cannot parse throws.
                ThresholdValue = FormatNumber(CDbl(qtxtThreshold.Text), 2, TriState.True, TriState.False, TriState.False).ToString.PadLeft(6, "0"c) ' nnnn.nn then we have left shift nnnnnn
            Else
                ' A blank threshold still takes 6 characters.
                ThresholdValue = Space(6)
            End If
            'Threshold
            data.Append(GetFixedLengthString(ThresholdValue, 6))

            'Class/ Tax
            'display the actual hourly rates
            Dim HourlyValue As String = ""

            ' Each of the ten class-grid rows writes 2 + 4 + 2 = 8 characters, 80 in all. Empty
            ' cells become blanks of the same width.
            For ctr = 0 To 9
                If .qgrdClass.GetCellValue(0, ctr) IsNot Nothing AndAlso .qgrdClass.GetCellValue(0, ctr).ToString.Length > 0 Then
                    ' Example: "5" becomes "05"; a value already two characters or longer is left
                    ' as is before the width helper.
                    HourlyValue = .qgrdClass.GetCellValue(0, ctr).ToString.PadLeft(2, "0"c)

                Else
                    HourlyValue = Space(2)
                End If
                data.Append(GetFixedLengthString(HourlyValue, 2))
                If .qgrdClass.GetCellValue(1, ctr) IsNot Nothing AndAlso .qgrdClass.GetCellValue(1, ctr).ToString.Length > 0 Then
                    'does not include decimal point
                    Dim multVal As Double = CDbl(.qgrdClass.GetCellValue(1, ctr).ToString) * 100
                    ' The rate is scaled by 100 and rounded, so "7.25" becomes 725 and then
                    ' "0725". Math.Round rounds halves to even, so 12.345 becomes 1234.5, which
                    ' rounds to 1234.
                    HourlyValue = Math.Round(multVal).ToString.PadLeft(4, "0"c)

                Else
                    HourlyValue = Space(4)
                End If


                data.Append(GetFixedLengthString(HourlyValue, 4))

                If .qgrdClass.GetCellValue(2, ctr) IsNot Nothing AndAlso .qgrdClass.GetCellValue(2, ctr).ToString.Length > 0 Then
                    ' The third column is zero-padded to two characters like the first column, for
                    ' example "3" becomes "03".
                    HourlyValue = .qgrdClass.GetCellValue(2, ctr).ToString.PadLeft(2, "0"c)

                Else
                    HourlyValue = Space(2)
                End If

                ' Ends this row's 8-character group.
                data.Append(GetFixedLengthString(HourlyValue, 2))

            Next
            'Reporting Method

            Dim rw As Integer
            ' This reordering applies only when _usersecACA900 is non-empty and the server reports
            ' the "QDBI" data type. Every other case writes the report rows in grid order.
            If _usersecACA900 <> "" AndAlso EntryPoint._MySocketProxy.ServerDataType = "QDBI" Then

                ' When the cell in column 2 of row 2 is true, row 2 is written first, then rows 0
                ' and 1. Only those three rows are emitted in this branch.
                If CType(.qgrdReport(2, 2).Value, Boolean) = True Then
                    data.Append(GetReportRowValue(2))
                    For rw = 0 To 1

                        data.Append(GetReportRowValue(rw))

                    Next
                Else
                    ' Without that flag, every row is written in grid order, so the block's length
                    ' grows with the number of rows.
                    For rw = 0 To (qgrdReport.RowCount - 1)
                        data.Append(GetReportRowValue(rw))
                    Next
                End If

            Else
                For rw = 0 To (qgrdReport.RowCount - 1)
                    data.Append(GetReportRowValue(rw))
                Next
            End If
            ' One character for the use-class choice. An empty value becomes a single space; a
            ' longer value is not shortened.
            data.Append(qcmbUseClass.SelectedValue.ToString.PadLeft(1))

            ' IIf returns Object, which Append writes as its string form "Y" or "N".
            data.Append(IIf(qchkHonorClass.Checked, "Y", "N"))


            Dim qtxt As TELTANORTextBox
            'Pay Type Ranges Excluding Pay Lines

            For ctr = 1 To 10
                ' The text boxes are found by name among the group's direct controls. A name that
                ' doesn't match gives Nothing, and the .Text read below then throws.
                qtxt = CType(.grpExclude.Controls("qtxtPayTypeRangeFrom" & ctr.ToString), TELTANORTextBox)
                ' PadRight only pads: text longer than 4 characters is kept whole and shifts every
                ' later field. Each from/to pair is 8 characters, 80 for all ten ranges.
                data.Append(qtxt.Text.PadRight(4))
                qtxt = CType(.grpExclude.Controls("qtxtPayTypeRangeTo" & ctr.ToString), TELTANORTextBox)
                ' The To half of each range uses the same 4-character padding as the From half.
                data.Append(qtxt.Text.PadRight(4))
            Next

            'Pay Line Date
            data.Append(IIf(qchkPayLineDate.Checked = True, "Y", "N"))

            'Use Separate Rates for Part-Time Employees
            data.Append(IIf(qchkSeparate.Checked = True, "Y", "N"))


            'Pay Codes to Exclude
            'Up to 20 values

            For ctr = 1 To 20
                ' Twenty excluded pay codes are looked up by name the same way as the ranges
                ' above.
                qtxt = CType(.grpExclude.Controls("qtxtPayTypeExc" & ctr.ToString), TELTANORTextBox)
                ' Each code is right-padded to 4 characters (80 in all), and longer text widens
                ' the record in the same way.
                data.Append(qtxt.Text.PadRight(4))
            Next

        End With
        ' Returns the full record as one string; nothing else is added after the excluded pay
        ' codes.
        Return data.ToString
    End Function
End Class
