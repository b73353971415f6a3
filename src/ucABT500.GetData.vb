Partial Public Class ucABT500
    Inherits System.Windows.Forms.UserControl

#Region "Private Method to Prepare String for Report Launch"

    ''' <summary>
    ''' Builds the report's parameter string from the screen's settings. Fields are found by
    ''' position, with no separators, so each field's width and its place in the order must stay as
    ''' they are. The widths requested here add up to 138 characters.
    ''' </summary>
    Private Function GetData() As String

        ' 4000 is only the starting capacity, not a limit on the string; the fields requested
        ' total 138 characters.
        Dim sTemp As New System.Text.StringBuilder(4000)

        ' Every value is read from the controls of frmReport.ABT500, not from members of this
        ' control.
        With frmReport.ABT500

            ' The title asks for 30 characters, with a blank as the padding character.
            sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtBxRpTitle.Text.ToString, 30, " "c, True))
            ' Each date asks for 8 characters and is followed by two blanks. So the from date
            ' starts at position 31 and the to date at position 41.
            sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(getMMDDCCYYStringFromDate(.qdateDateFrom.DateOnScreen), 8, " "c, True))
            ' Two blanks fill characters 39 and 40 between the dates. Removing or widening this
            ' spacer would shift the to date and every later field by the same amount, and the
            ' report would then read every field from the wrong place.
            sTemp.Append(Space(2))
            ' The to date is requested at the same width of 8 as the from date, so it fills
            ' characters 41 through 48. It comes from getMMDDCCYYStringFromDate, like the from
            ' date, so both dates share one text form.
            sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(getMMDDCCYYStringFromDate(.qdateDateTo.DateOnScreen), 8, " "c, True))
            ' These two blanks end the date area at character 50, which places the
            ' include-terminated flag at character 51 and the leave-group include choice at 52.
            sTemp.Append(Space(2))
            ' IIf returns an Object, which Append writes as the single letter Y or N. This flag
            ' and the two flags near the end each take exactly one character.
            sTemp.Append(IIf(.qchkIncludeTerm.Checked, "Y", "N"))
            ' SelectedValue must not be Nothing, because calling ToString on it with no selection
            ' throws. The same holds for every combo box read this way below.
            sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qcmbLGInclude.SelectedValue.ToString, 1, " "c, True))
            ' Each of the twenty leave-group boxes gets a two-character slot, and these slots
            ' begin after the first 52 characters. A numeric entry is trimmed and padded with
            ' zeros. Anything else is upper-cased and padded with blanks, and that includes an
            ' empty box, because IsNumeric is False for an empty string.
            If IsNumeric(.qtxtLeaveGrp1.Text.Trim) Then
                ' Example: a box holding " 7 " is trimmed to "7" and passes IsNumeric. It is then
                ' requested at a width of 2 with "0" as the fill, so one zero is added. The text
                ' is trimmed again here, so the value that is tested and the value that is
                ' appended are the same.
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp1.Text.ToString.Trim, 2, "0"c, False))
            Else
                ' This branch does not trim, so a leading blank typed into the box stays part of
                ' the slot.
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp1.Text.ToString.ToUpper, 2, " "c, True))
            End If

            ' The second leave group fills characters 55 and 56. Each slot starts two characters
            ' after the one before, so slot n begins at 53 + 2 × (n − 1), giving 53 for slot 1 and
            ' 91 for slot 20.
            If IsNumeric(.qtxtLeaveGrp2.Text.Trim) Then
                ' IsNumeric also accepts text such as -1, 1.5 or 1E2, which is longer than the two
                ' characters requested. The numeric branch alone does not keep the value within
                ' its slot, so the result depends on how GetFixedLengthString treats a value wider
                ' than its width.
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp2.Text.ToString.Trim, 2, "0"c, False))
            Else
                ' Example: "ab" is sent as "AB". Upper-casing happens before the width is applied.
                ' The last argument is True here and False in the numeric branch, so the two
                ' branches differ in more than the fill character.
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp2.Text.ToString.ToUpper, 2, " "c, True))
            End If

            ' The third leave group fills characters 57 and 58.
            If IsNumeric(.qtxtLeaveGrp3.Text.Trim) Then
                ' A value that is already two digits long, such as "12", needs no fill in this
                ' branch.
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp3.Text.ToString.Trim, 2, "0"c, False))
            Else
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp3.Text.ToString.ToUpper, 2, " "c, True))
            End If

            ' The fourth leave group fills characters 59 and 60.
            If IsNumeric(.qtxtLeaveGrp4.Text.Trim) Then
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp4.Text.ToString.Trim, 2, "0"c, False))
            Else
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp4.Text.ToString.ToUpper, 2, " "c, True))
            End If

            ' The fifth leave group fills characters 61 and 62.
            If IsNumeric(.qtxtLeaveGrp5.Text.Trim) Then
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp5.Text.ToString.Trim, 2, "0"c, False))
            Else
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp5.Text.ToString.ToUpper, 2, " "c, True))
            End If

            ' The sixth leave group fills characters 63 and 64.
            If IsNumeric(.qtxtLeaveGrp6.Text.Trim) Then
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp6.Text.ToString.Trim, 2, "0"c, False))
            Else
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp6.Text.ToString.ToUpper, 2, " "c, True))
            End If

            ' The seventh leave group fills characters 65 and 66.
            If IsNumeric(.qtxtLeaveGrp7.Text.Trim) Then
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp7.Text.ToString.Trim, 2, "0"c, False))
            Else
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp7.Text.ToString.ToUpper, 2, " "c, True))
            End If

            ' The eighth leave group fills characters 67 and 68.
            If IsNumeric(.qtxtLeaveGrp8.Text.Trim) Then
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp8.Text.ToString.Trim, 2, "0"c, False))
            Else
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp8.Text.ToString.ToUpper, 2, " "c, True))
            End If

            ' The ninth leave group fills characters 69 and 70.
            If IsNumeric(.qtxtLeaveGrp9.Text.Trim) Then
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp9.Text.ToString.Trim, 2, "0"c, False))
            Else
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp9.Text.ToString.ToUpper, 2, " "c, True))
            End If

            ' The tenth leave group fills characters 71 and 72. All twenty blocks repeat the same
            ' two-branch rule, so a change to the rule has to be made in each block, and in the
            ' twenty account blocks below, for the slots to stay consistent.
            If IsNumeric(.qtxtLeaveGrp10.Text.Trim) Then
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp10.Text.ToString.Trim, 2, "0"c, False))
            Else
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp10.Text.ToString.ToUpper, 2, " "c, True))
            End If

            ' The eleventh leave group fills characters 73 and 74.
            If IsNumeric(.qtxtLeaveGrp11.Text.Trim) Then
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp11.Text.ToString.Trim, 2, "0"c, False))
            Else
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp11.Text.ToString.ToUpper, 2, " "c, True))
            End If

            ' The twelfth leave group fills characters 75 and 76.
            If IsNumeric(.qtxtLeaveGrp12.Text.Trim) Then
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp12.Text.ToString.Trim, 2, "0"c, False))
            Else
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp12.Text.ToString.ToUpper, 2, " "c, True))
            End If

            ' The thirteenth leave group fills characters 77 and 78.
            If IsNumeric(.qtxtLeaveGrp13.Text.Trim) Then
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp13.Text.ToString.Trim, 2, "0"c, False))
            Else
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp13.Text.ToString.ToUpper, 2, " "c, True))
            End If

            ' The fourteenth leave group fills characters 79 and 80.
            If IsNumeric(.qtxtLeaveGrp14.Text.Trim) Then
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp14.Text.ToString.Trim, 2, "0"c, False))
            Else
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp14.Text.ToString.ToUpper, 2, " "c, True))
            End If

            ' The fifteenth leave group fills characters 81 and 82.
            If IsNumeric(.qtxtLeaveGrp15.Text.Trim) Then
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp15.Text.ToString.Trim, 2, "0"c, False))
            Else
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp15.Text.ToString.ToUpper, 2, " "c, True))
            End If

            ' The sixteenth leave group fills characters 83 and 84.
            If IsNumeric(.qtxtLeaveGrp16.Text.Trim) Then
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp16.Text.ToString.Trim, 2, "0"c, False))
            Else
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp16.Text.ToString.ToUpper, 2, " "c, True))
            End If

            ' The seventeenth leave group fills characters 85 and 86.
            If IsNumeric(.qtxtLeaveGrp17.Text.Trim) Then
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp17.Text.ToString.Trim, 2, "0"c, False))
            Else
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp17.Text.ToString.ToUpper, 2, " "c, True))
            End If

            ' The eighteenth leave group fills characters 87 and 88.
            If IsNumeric(.qtxtLeaveGrp18.Text.Trim) Then
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp18.Text.ToString.Trim, 2, "0"c, False))
            Else
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp18.Text.ToString.ToUpper, 2, " "c, True))
            End If

            ' The nineteenth leave group fills characters 89 and 90.
            If IsNumeric(.qtxtLeaveGrp19.Text.Trim) Then
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp19.Text.ToString.Trim, 2, "0"c, False))
            Else
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp19.Text.ToString.ToUpper, 2, " "c, True))
            End If

            ' The twentieth and last leave group fills characters 91 and 92. The account include
            ' choice right after it therefore lands at character 93.
            If IsNumeric(.qtxtLeaveGrp20.Text.Trim) Then
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp20.Text.ToString.Trim, 2, "0"c, False))
            Else
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtLeaveGrp20.Text.ToString.ToUpper, 2, " "c, True))
            End If

            ' This block follows the same layout as the leave groups. It has a one-character
            ' include choice and then twenty two-character slots, with the same numeric and text
            ' rules. Counting from 1, it covers characters 93 through 133.
            sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qcmbARInclude.SelectedValue.ToString, 1, " "c, True))
            ' The first account slot fills characters 94 and 95. Account slot n begins at 94 + 2 ×
            ' (n − 1), which is one character later than the matching leave-group slot plus 40.
            If IsNumeric(.qtxtAR1.Text.Trim) Then
                ' This uses the same trim and "0" fill as the leave groups, so "3" in this box is
                ' treated exactly like "3" in a leave-group box.
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtAR1.Text.ToString.Trim, 2, "0"c, False))
            Else
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtAR1.Text.ToString.ToUpper, 2, " "c, True))
            End If

            ' The second account slot fills characters 96 and 97.
            If IsNumeric(.qtxtAR2.Text.Trim) Then
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtAR2.Text.ToString.Trim, 2, "0"c, False))
            Else
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtAR2.Text.ToString.ToUpper, 2, " "c, True))
            End If

            ' The third account slot fills characters 98 and 99.
            If IsNumeric(.qtxtAR3.Text.Trim) Then
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtAR3.Text.ToString.Trim, 2, "0"c, False))
            Else
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtAR3.Text.ToString.ToUpper, 2, " "c, True))
            End If

            ' The fourth account slot fills characters 100 and 101.
            If IsNumeric(.qtxtAR4.Text.Trim) Then
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtAR4.Text.ToString.Trim, 2, "0"c, False))
            Else
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtAR4.Text.ToString.ToUpper, 2, " "c, True))
            End If

            ' The fifth account slot fills characters 102 and 103.
            If IsNumeric(.qtxtAR5.Text.Trim) Then
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtAR5.Text.ToString.Trim, 2, "0"c, False))
            Else
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtAR5.Text.ToString.ToUpper, 2, " "c, True))
            End If

            ' The sixth account slot fills characters 104 and 105.
            If IsNumeric(.qtxtAR6.Text.Trim) Then
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtAR6.Text.ToString.Trim, 2, "0"c, False))
            Else
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtAR6.Text.ToString.ToUpper, 2, " "c, True))
            End If

            ' The seventh account slot fills characters 106 and 107.
            If IsNumeric(.qtxtAR7.Text.Trim) Then
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtAR7.Text.ToString.Trim, 2, "0"c, False))
            Else
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtAR7.Text.ToString.ToUpper, 2, " "c, True))
            End If

            ' The eighth account slot fills characters 108 and 109.
            If IsNumeric(.qtxtAR8.Text.Trim) Then
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtAR8.Text.ToString.Trim, 2, "0"c, False))
            Else
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtAR8.Text.ToString.ToUpper, 2, " "c, True))
            End If

            ' The ninth account slot fills characters 110 and 111.
            If IsNumeric(.qtxtAR9.Text.Trim) Then
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtAR9.Text.ToString.Trim, 2, "0"c, False))
            Else
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtAR9.Text.ToString.ToUpper, 2, " "c, True))
            End If

            ' The tenth account slot fills characters 112 and 113.
            If IsNumeric(.qtxtAR10.Text.Trim) Then
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtAR10.Text.ToString.Trim, 2, "0"c, False))
            Else
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtAR10.Text.ToString.ToUpper, 2, " "c, True))
            End If

            ' The eleventh account slot fills characters 114 and 115.
            If IsNumeric(.qtxtAR11.Text.Trim) Then
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtAR11.Text.ToString.Trim, 2, "0"c, False))
            Else
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtAR11.Text.ToString.ToUpper, 2, " "c, True))
            End If

            ' The twelfth account slot fills characters 116 and 117.
            If IsNumeric(.qtxtAR12.Text.Trim) Then
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtAR12.Text.ToString.Trim, 2, "0"c, False))
            Else
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtAR12.Text.ToString.ToUpper, 2, " "c, True))
            End If

            ' The thirteenth account slot fills characters 118 and 119.
            If IsNumeric(.qtxtAR13.Text.Trim) Then
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtAR13.Text.ToString.Trim, 2, "0"c, False))
            Else
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtAR13.Text.ToString.ToUpper, 2, " "c, True))
            End If

            ' The fourteenth account slot fills characters 120 and 121.
            If IsNumeric(.qtxtAR14.Text.Trim) Then
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtAR14.Text.ToString.Trim, 2, "0"c, False))
            Else
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtAR14.Text.ToString.ToUpper, 2, " "c, True))
            End If

            ' The fifteenth account slot fills characters 122 and 123.
            If IsNumeric(.qtxtAR15.Text.Trim) Then
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtAR15.Text.ToString.Trim, 2, "0"c, False))
            Else
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtAR15.Text.ToString.ToUpper, 2, " "c, True))
            End If

            ' The sixteenth account slot fills characters 124 and 125.
            If IsNumeric(.qtxtAR16.Text.Trim) Then
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtAR16.Text.ToString.Trim, 2, "0"c, False))
            Else
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtAR16.Text.ToString.ToUpper, 2, " "c, True))
            End If

            ' The seventeenth account slot fills characters 126 and 127.
            If IsNumeric(.qtxtAR17.Text.Trim) Then
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtAR17.Text.ToString.Trim, 2, "0"c, False))
            Else
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtAR17.Text.ToString.ToUpper, 2, " "c, True))
            End If

            ' The eighteenth account slot fills characters 128 and 129.
            If IsNumeric(.qtxtAR18.Text.Trim) Then
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtAR18.Text.ToString.Trim, 2, "0"c, False))
            Else
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtAR18.Text.ToString.ToUpper, 2, " "c, True))
            End If

            ' The nineteenth account slot fills characters 130 and 131.
            If IsNumeric(.qtxtAR19.Text.Trim) Then
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtAR19.Text.ToString.Trim, 2, "0"c, False))
            Else
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtAR19.Text.ToString.ToUpper, 2, " "c, True))
            End If

            ' The twentieth account slot fills characters 132 and 133, which ends the account
            ' block. The report type at 134 follows it directly, with no spacer.
            If IsNumeric(.qtxtAR20.Text.Trim) Then
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtAR20.Text.ToString.Trim, 2, "0"c, False))
            Else
                ' Blank or non-numeric text in the last account slot still takes this branch, so
                ' the slot is filled and the report type stays at character 134.
                sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qtxtAR20.Text.ToString.ToUpper, 2, " "c, True))
            End If

            ' Report type, sort order and the two Y/N flags after them take one character each, at
            ' positions 134 through 137.
            sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qcmbBxReport.SelectedValue.ToString, 1, " "c, True))
            ' The sort order is requested at one character, character 135. Like the other combo
            ' boxes read through SelectedValue, it needs a selection, or ToString on Nothing
            ' throws before anything is returned.
            sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qcmbSortOption.SelectedValue.ToString, 1, " "c, True))
            ' IIf evaluates both "Y" and "N" before it chooses one. That does no harm with
            ' literals, but it would matter if either argument became an expression that can fail
            ' or has side effects.
            sTemp.Append(IIf(.qchkOrphanInclude.Checked, "Y", "N"))
            ' The moved flag takes character 137, so the mask choice that follows is the only
            ' field after it.
            sTemp.Append(IIf(.qchkMovedInclude.Checked, "Y", "N"))
            ' The mask slot is read from SelectedItem rather than SelectedValue, so it uses the
            ' item's ToString text, not a bound value. Only one character is requested for it, and
            ' it is the last field, at position 138.
            sTemp.Append(TELTANORSystem.TELTANORNetBase.CoreRoutines.GetFixedLengthString(.qcmbBxSsnMask.SelectedItem.ToString, 1, " "c, True))

        End With

        ' The finished string is returned only when every read above succeeds. There is no error
        ' handling here, so an exception from an empty selection leaves this method, and no
        ' partial string is returned to the caller.
        Return sTemp.ToString

    End Function

#End Region

End Class
