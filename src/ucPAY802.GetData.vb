' Builds the parameter record for the PAY802 report as one fixed-width string, reading controls on
' frmReport.PAY802 in a set order and padding each value to a set width. The fields run in this
' order: district, title, sort code and pay codes; then three rows of nine two-character codes and
' their 27 ten-character headings; then six selection code/From/To groups, a department slot and
' twenty nine-character SSN entries. The widths passed sum to 699 characters, so a reader of the
' record finds fields by position, and inserting, removing or resizing one field shifts every
' field after it. GetData keeps no state and reads the form afresh on each call.
Option Explicit On
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines

Partial Public Class ucPAY802
    Inherits System.Windows.Forms.UserControl

#Region " Modules "
    ''' <summary>
    ''' Each Append adds one positional field, so the order of these statements is the record
    ''' layout. The offsets in the comments below count from zero and use the widths passed to
    ''' GetFixedLengthString.
    ''' </summary>
    Private Function GetData() As String
        ' A capacity of 4000 is well above the 699 characters appended, so the builder need not
        ' grow.
        Dim ssData As New System.Text.StringBuilder(4000)
        ' Every value comes from the controls of frmReport.PAY802, not from this control's own
        ' children, so that form must be filled in before GetData is called.
        With frmReport.PAY802
            ' Offset 0, width 2: only the first two characters of the selected district's text are
            ' kept. This throws if nothing is selected or if the text is shorter than two
            ' characters.
            ssData.Append(.qcmbDistrict.SelectedItem.ToString.Substring(0, 2).GetFixedLengthString(2, " "c, True))
            ' Offset 2, width 30: the report title, kept in the case it was typed.
            ssData.Append(.qtxtBxRpTitle.Text.GetFixedLengthString(30, " "c, True))
            ' Offsets 32-33 are filler blanks.
            ssData.Append(Space(2))
            ' Offset 34, width 1: the sort code is the tag stored for the selected entry, read
            ' through ListItemTag, not the displayed text.
            ssData.Append(.qcmbBxSort.ListItemTag(.qcmbBxSort.SelectedIndex).ToString.GetFixedLengthString(1, " "c, True))
            ' Offsets 35-44: five two-character pay codes, taken as typed; unlike the line codes
            ' that follow, they are not uppercased.
            ssData.Append(.qtxtPayCode1.Text.GetFixedLengthString(2, " "c, True))
            ssData.Append(.qtxtPayCode2.Text.GetFixedLengthString(2, " "c, True))
            ssData.Append(.qtxtPayCode3.Text.GetFixedLengthString(2, " "c, True))
            ssData.Append(.qtxtPayCode4.Text.GetFixedLengthString(2, " "c, True))
            ssData.Append(.qtxtPayCode5.Text.GetFixedLengthString(2, " "c, True))
            ssData.Append(.qtxtFirstline1.Text.ToUpper.GetFixedLengthString(2, " "c, True))
            ssData.Append(.qtxtFirstline2.Text.ToUpper.GetFixedLengthString(2, " "c, True))
            ssData.Append(.qtxtFirstline3.Text.ToUpper.GetFixedLengthString(2, " "c, True))
            ssData.Append(.qtxtFirstline4.Text.ToUpper.GetFixedLengthString(2, " "c, True))
            ssData.Append(.qtxtFirstline5.Text.ToUpper.GetFixedLengthString(2, " "c, True))
            ssData.Append(.qtxtFirstline6.Text.ToUpper.GetFixedLengthString(2, " "c, True))
            ssData.Append(.qtxtFirstline7.Text.ToUpper.GetFixedLengthString(2, " "c, True))
            ssData.Append(.qtxtFirstline8.Text.ToUpper.GetFixedLengthString(2, " "c, True))
            ssData.Append(.qtxtFirstline9.Text.ToUpper.GetFixedLengthString(2, " "c, True))

            ssData.Append(.qtxtSecondLine1.Text.ToUpper.GetFixedLengthString(2, " "c, True))
            ssData.Append(.qtxtSecondLine2.Text.ToUpper.GetFixedLengthString(2, " "c, True))
            ssData.Append(.qtxtSecondLine3.Text.ToUpper.GetFixedLengthString(2, " "c, True))
            ssData.Append(.qtxtSecondLine4.Text.ToUpper.GetFixedLengthString(2, " "c, True))
            ssData.Append(.qtxtSecondLine5.Text.ToUpper.GetFixedLengthString(2, " "c, True))
            ssData.Append(.qtxtSecondLine6.Text.ToUpper.GetFixedLengthString(2, " "c, True))
            ssData.Append(.qtxtSecondLine7.Text.ToUpper.GetFixedLengthString(2, " "c, True))
            ssData.Append(.qtxtSecondLine8.Text.ToUpper.GetFixedLengthString(2, " "c, True))
            ssData.Append(.qtxtSecondLine9.Text.ToUpper.GetFixedLengthString(2, " "c, True))
            ssData.Append(.qtxtThirdLine1.Text.ToUpper.GetFixedLengthString(2, " "c, True))
            ssData.Append(.qtxtThirdLine2.Text.ToUpper.GetFixedLengthString(2, " "c, True))
            ssData.Append(.qtxtThirdLine3.Text.ToUpper.GetFixedLengthString(2, " "c, True))
            ssData.Append(.qtxtThirdLine4.Text.ToUpper.GetFixedLengthString(2, " "c, True))
            ssData.Append(.qtxtThirdLine5.Text.ToUpper.GetFixedLengthString(2, " "c, True))
            ssData.Append(.qtxtThirdLine6.Text.ToUpper.GetFixedLengthString(2, " "c, True))
            ssData.Append(.qtxtThirdLine7.Text.ToUpper.GetFixedLengthString(2, " "c, True))
            ssData.Append(.qtxtThirdLine8.Text.ToUpper.GetFixedLengthString(2, " "c, True))
            ssData.Append(.qtxtThirdLine9.Text.ToUpper.GetFixedLengthString(2, " "c, True))
            ' Offsets 99-368: the 27 headings, ten characters each, in the same row order as the
            ' codes, so heading n of a row pairs with code n of that row. Case is kept, and the
            ' last argument is False here, where the codes above pass True.
            ssData.Append(.qtxtFirstlineHeading1.Text.GetFixedLengthString(10, " "c, False))
            ssData.Append(.qtxtFirstlineHeading2.Text.GetFixedLengthString(10, " "c, False))
            ssData.Append(.qtxtFirstlineHeading3.Text.GetFixedLengthString(10, " "c, False))
            ssData.Append(.qtxtFirstlineHeading4.Text.GetFixedLengthString(10, " "c, False))
            ssData.Append(.qtxtFirstlineHeading5.Text.GetFixedLengthString(10, " "c, False))
            ssData.Append(.qtxtFirstlineHeading6.Text.GetFixedLengthString(10, " "c, False))
            ssData.Append(.qtxtFirstlineHeading7.Text.GetFixedLengthString(10, " "c, False))
            ssData.Append(.qtxtFirstlineHeading8.Text.GetFixedLengthString(10, " "c, False))
            ssData.Append(.qtxtFirstlineHeading9.Text.GetFixedLengthString(10, " "c, False))
            ssData.Append(.qtxtSecondLineHeading1.Text.GetFixedLengthString(10, " "c, False))
            ssData.Append(.qtxtSecondLineHeading2.Text.GetFixedLengthString(10, " "c, False))
            ssData.Append(.qtxtSecondLineHeading3.Text.GetFixedLengthString(10, " "c, False))
            ssData.Append(.qtxtSecondLineHeading4.Text.GetFixedLengthString(10, " "c, False))
            ssData.Append(.qtxtSecondLineHeading5.Text.GetFixedLengthString(10, " "c, False))
            ssData.Append(.qtxtSecondLineHeading6.Text.GetFixedLengthString(10, " "c, False))
            ssData.Append(.qtxtSecondLineHeading7.Text.GetFixedLengthString(10, " "c, False))
            ssData.Append(.qtxtSecondLineHeading8.Text.GetFixedLengthString(10, " "c, False))
            ssData.Append(.qtxtSecondLineHeading9.Text.GetFixedLengthString(10, " "c, False))
            ssData.Append(.qtxtThirdLineHeading1.Text.GetFixedLengthString(10, " "c, False))
            ssData.Append(.qtxtThirdLineHeading2.Text.GetFixedLengthString(10, " "c, False))
            ssData.Append(.qtxtThirdLineHeading3.Text.GetFixedLengthString(10, " "c, False))
            ssData.Append(.qtxtThirdLineHeading4.Text.GetFixedLengthString(10, " "c, False))
            ssData.Append(.qtxtThirdLineHeading5.Text.GetFixedLengthString(10, " "c, False))
            ssData.Append(.qtxtThirdLineHeading6.Text.GetFixedLengthString(10, " "c, False))
            ssData.Append(.qtxtThirdLineHeading7.Text.GetFixedLengthString(10, " "c, False))
            ssData.Append(.qtxtThirdLineHeading8.Text.GetFixedLengthString(10, " "c, False))
            ssData.Append(.qtxtThirdLineHeading9.Text.GetFixedLengthString(10, " "c, False))
            ' Offsets 369-500 hold six groups of 22 characters. Each group is a two-character
            ' selection code, then a ten-character From amount, then a ten-character To amount.
            ' Group 1 starts at 369, group 2 at 391, and so on.
            ssData.Append(.qtxtSelection1.Text.GetFixedLengthString(2, " "c, True))
            ' The From slot uses From when it has text. Otherwise, if a selection code is given,
            ' it copies the To value; with no code and no From it is ten blanks. Together with the
            ' mirrored To logic below, a single bound fills both slots: for example, code AB, From
            ' blank and To 5 give From 5.00 and To 5.00.
            If Trim(CType(.qtxtSelectionFrom1.Text, String)) <> "" Then
                ' The format ######0.00 always gives at least one integer digit and exactly two
                ' decimals before padding to ten characters: for example, 1234.5 becomes 1234.50
                ' and .5 becomes 0.50. CDbl parses with the current culture and throws
                ' InvalidCastException on non-numeric text.
                ssData.Append(Format(CDbl(.qtxtSelectionFrom1.Text), "######0.00").GetFixedLengthString(10, " "c, False))
            Else
                If Trim(CType(.qtxtSelection1.Text, String)) <> "" Then
                    ssData.Append(Format(CDbl(.qtxtSelectionTo1.Text), "######0.00").GetFixedLengthString(10, " "c, False))
                Else
                    ssData.Append(Space(10))
                End If
            End If

            ' The To slot mirrors the From slot: To if present, else the From value when a code is
            ' given, else ten blanks.
            If Trim(CType(.qtxtSelectionTo1.Text, String)) <> "" Then
                ssData.Append(Format(CDbl(.qtxtSelectionTo1.Text), "######0.00").GetFixedLengthString(10, " "c, False))
            Else
                If Trim(CType(.qtxtSelection1.Text, String)) <> "" Then
                    ssData.Append(Format(CDbl(.qtxtSelectionFrom1.Text), "######0.00").GetFixedLengthString(10, " "c, False))
                Else
                    ssData.Append(Space(10))
                End If
            End If
            ' Groups 2 through 6 repeat the same three-field pattern with their own numbered
            ' controls. A change to the rule must be made in every group to keep the groups
            ' consistent.
            ssData.Append(.qtxtSelection2.Text.GetFixedLengthString(2, " "c, True))
            If Trim(CType(.qtxtSelectionFrom2.Text, String)) <> "" Then
                ssData.Append(Format(CDbl(.qtxtSelectionFrom2.Text), "######0.00").GetFixedLengthString(10, " "c, False))
            Else
                If Trim(CType(.qtxtSelection2.Text, String)) <> "" Then
                    ssData.Append(Format(CDbl(.qtxtSelectionTo2.Text), "######0.00").GetFixedLengthString(10, " "c, False))
                Else
                    ssData.Append(Space(10))
                End If
            End If
            If Trim(CType(.qtxtSelectionTo2.Text, String)) <> "" Then
                ssData.Append(Format(CDbl(.qtxtSelectionTo2.Text), "######0.00").GetFixedLengthString(10, " "c, False))
            Else
                If Trim(CType(.qtxtSelection2.Text, String)) <> "" Then
                    ssData.Append(Format(CDbl(.qtxtSelectionFrom2.Text), "######0.00").GetFixedLengthString(10, " "c, False))
                Else
                    ssData.Append(Space(10))
                End If
            End If
            ssData.Append(.qtxtSelection3.Text.GetFixedLengthString(2, " "c, True))
            If Trim(CType(.qtxtSelectionFrom3.Text, String)) <> "" Then
                ssData.Append(Format(CDbl(.qtxtSelectionFrom3.Text), "######0.00").GetFixedLengthString(10, " "c, False))
            Else
                If Trim(CType(.qtxtSelection3.Text, String)) <> "" Then
                    ssData.Append(Format(CDbl(.qtxtSelectionTo3.Text), "######0.00").GetFixedLengthString(10, " "c, False))
                Else
                    ssData.Append(Space(10))
                End If
            End If
            If Trim(CType(.qtxtSelectionTo3.Text, String)) <> "" Then
                ssData.Append(Format(CDbl(.qtxtSelectionTo3.Text), "######0.00").GetFixedLengthString(10, " "c, False))
            Else
                If Trim(CType(.qtxtSelection3.Text, String)) <> "" Then
                    ssData.Append(Format(CDbl(.qtxtSelectionFrom3.Text), "######0.00").GetFixedLengthString(10, " "c, False))
                Else
                    ssData.Append(Space(10))
                End If
            End If
            ssData.Append(.qtxtSelection4.Text.GetFixedLengthString(2, " "c, True))
            If Trim(CType(.qtxtSelectionFrom4.Text, String)) <> "" Then
                ssData.Append(Format(CDbl(.qtxtSelectionFrom4.Text), "######0.00").GetFixedLengthString(10, " "c, False))
            Else
                If Trim(CType(.qtxtSelection4.Text, String)) <> "" Then
                    ssData.Append(Format(CDbl(.qtxtSelectionTo4.Text), "######0.00").GetFixedLengthString(10, " "c, False))
                Else
                    ssData.Append(Space(10))
                End If
            End If
            If Trim(CType(.qtxtSelectionTo4.Text, String)) <> "" Then
                ssData.Append(Format(CDbl(.qtxtSelectionTo4.Text), "######0.00").GetFixedLengthString(10, " "c, False))
            Else
                If Trim(CType(.qtxtSelection4.Text, String)) <> "" Then
                    ssData.Append(Format(CDbl(.qtxtSelectionFrom4.Text), "######0.00").GetFixedLengthString(10, " "c, False))
                Else
                    ssData.Append(Space(10))
                End If
            End If
            ssData.Append(.qtxtSelection5.Text.GetFixedLengthString(2, " "c, True))
            If Trim(CType(.qtxtSelectionFrom5.Text, String)) <> "" Then
                ssData.Append(Format(CDbl(.qtxtSelectionFrom5.Text), "######0.00").GetFixedLengthString(10, " "c, False))
            Else
                If Trim(CType(.qtxtSelection5.Text, String)) <> "" Then
                    ssData.Append(Format(CDbl(.qtxtSelectionTo5.Text), "######0.00").GetFixedLengthString(10, " "c, False))
                Else
                    ssData.Append(Space(10))
                End If
            End If
            If Trim(CType(.qtxtSelectionTo5.Text, String)) <> "" Then
                ssData.Append(Format(CDbl(.qtxtSelectionTo5.Text), "######0.00").GetFixedLengthString(10, " "c, False))
            Else
                If Trim(CType(.qtxtSelection5.Text, String)) <> "" Then
                    ssData.Append(Format(CDbl(.qtxtSelectionFrom5.Text), "######0.00").GetFixedLengthString(10, " "c, False))
                Else
                    ssData.Append(Space(10))
                End If
            End If
            ssData.Append(.qtxtSelection6.Text.GetFixedLengthString(2, " "c, True))
            If Trim(CType(.qtxtSelectionFrom6.Text, String)) <> "" Then
                ssData.Append(Format(CDbl(.qtxtSelectionFrom6.Text), "######0.00").GetFixedLengthString(10, " "c, False))
            Else
                If Trim(CType(.qtxtSelection6.Text, String)) <> "" Then
                    ssData.Append(Format(CDbl(.qtxtSelectionTo6.Text), "######0.00").GetFixedLengthString(10, " "c, False))
                Else
                    ssData.Append(Space(10))
                End If
            End If
            If Trim(CType(.qtxtSelectionTo6.Text, String)) <> "" Then
                ssData.Append(Format(CDbl(.qtxtSelectionTo6.Text), "######0.00").GetFixedLengthString(10, " "c, False))
            Else
                If Trim(CType(.qtxtSelection6.Text, String)) <> "" Then
                    ssData.Append(Format(CDbl(.qtxtSelectionFrom6.Text), "######0.00").GetFixedLengthString(10, " "c, False))
                Else
                    ssData.Append(Space(10))
                End If
            End If
            ' Offsets 501-508 are filler blanks.
            ssData.Append(Space(8))
            ' Write out "L:"  plus 6 digit dept code if department is selected.
            If Not .cmbEmployeeList.SelectedValue Is Nothing AndAlso .cmbEmployeeList.SelectedValue.ToString <> "" Then
                ' The two-character prefix plus six padded characters make this slot eight wide,
                ' the same as the blank branch, so later offsets stay put. The AndAlso test above
                ' stops ToString being called on a Nothing value.
                ssData.Append("L:")
                ssData.Append(.cmbEmployeeList.SelectedValue.ToString.GetFixedLengthString(6, " "c, True))
            Else
                ' When no department is chosen, or its value is empty, the eight-character slot is
                ' left blank.
                ssData.Append(Space(8))
            End If
            ' Offsets 517-518 are filler blanks.
            ssData.Append(Space(2))
            ' Offsets 519-698 hold twenty SSN entries. Each box is passed with width 9 whether or
            ' not it holds text, so entry n starts at 519 + 9 × (n - 1), and position alone
            ' identifies the entry.
            ssData.Append(.qtxtSSN1.Text.GetFixedLengthString(9, " "c, True))
            ssData.Append(.qtxtSSN2.Text.GetFixedLengthString(9, " "c, True))
            ssData.Append(.qtxtSSN3.Text.GetFixedLengthString(9, " "c, True))
            ssData.Append(.qtxtSSN4.Text.GetFixedLengthString(9, " "c, True))
            ssData.Append(.qtxtSSN5.Text.GetFixedLengthString(9, " "c, True))
            ssData.Append(.qtxtSSN6.Text.GetFixedLengthString(9, " "c, True))
            ssData.Append(.qtxtSSN7.Text.GetFixedLengthString(9, " "c, True))
            ssData.Append(.qtxtSSN8.Text.GetFixedLengthString(9, " "c, True))
            ssData.Append(.qtxtSSN9.Text.GetFixedLengthString(9, " "c, True))
            ssData.Append(.qtxtSSN10.Text.GetFixedLengthString(9, " "c, True))
            ssData.Append(.qtxtSSN11.Text.GetFixedLengthString(9, " "c, True))
            ssData.Append(.qtxtSSN12.Text.GetFixedLengthString(9, " "c, True))
            ssData.Append(.qtxtSSN13.Text.GetFixedLengthString(9, " "c, True))
            ssData.Append(.qtxtSSN14.Text.GetFixedLengthString(9, " "c, True))
            ssData.Append(.qtxtSSN15.Text.GetFixedLengthString(9, " "c, True))
            ssData.Append(.qtxtSSN16.Text.GetFixedLengthString(9, " "c, True))
            ssData.Append(.qtxtSSN17.Text.GetFixedLengthString(9, " "c, True))
            ssData.Append(.qtxtSSN18.Text.GetFixedLengthString(9, " "c, True))
            ssData.Append(.qtxtSSN19.Text.GetFixedLengthString(9, " "c, True))
            ssData.Append(.qtxtSSN20.Text.GetFixedLengthString(9, " "c, True))
        End With
        ' The record ends at offset 698; no separator or terminator is added.
        Return ssData.ToString
    End Function
#End Region
End Class
