' Validates the PAY802 report's selection screen before it runs. It reads the text boxes of the
' PAY802 control and checks entered codes against the keyed table dtPAY800Selections. On the first
' problem it shows a message through DisplayMsg, moves focus to the offending box and returns
' True. The checks run in a fixed order: the 27 front page text lines (three rows of nine), of
' which at least one must be filled, then the call to RefuseUnknownLineCode, then six selection
' slots, each with a From/To range. A False result means every check passed, and because each
' failure returns at once, the user sees one message at a time.
Imports System.Data.SqlClient
Imports QSSNETBase.clsLoadData
Imports QSSNETShared.clsShared
Imports QSSNETControls

Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Field of type ucPAY802; CheckPAY802 reaches its controls through PAY802 in the With block
    ''' rather than through this field.
    ''' </summary>
    Private _PAY802 As ucPAY802

#Region "Control Validation - PAY802"

    ''' <summary>
    ''' Returns True when input is refused and False when all checks pass, the reverse of a plain
    ''' "is valid" flag, so a caller must treat True as "stop". Each refusal returns straight away,
    ''' so boxes after the failing one are not inspected on that call.
    ''' </summary>
    Private Function CheckPAY802() As Boolean

        ' Sets the default result so that reaching End Function, which happens only when no check
        ' refuses the input, yields False.
        CheckPAY802 = False

        ' Every control below is cast to TextBox with CType, so a control that is not a TextBox
        ' raises InvalidCastException instead of producing a validation message.
        With PAY802

            '------------------ Selection Criteria Checking --------------------------
            'Check if Front Page Text Lines contain valid Front Page Text Line data
            If Trim(CType(.qtxtFirstline1, TextBox).Text) <> "" Then

                ' The ElseIf chain looks up only the first non-blank box, in the order First1 to
                ' First9, Second1 to Second9, Third1 to Third9. For example, with First1 blank and
                ' First2 holding "abc", the key "ABC" is looked up and no later box is examined
                ' here. Rows.Contains searches the table's primary key, so dtPAY800Selections must
                ' have one set or the call throws. The key is upper-cased but not trimmed, while
                ' the blank test does use Trim.
                If dtPAY800Selections.Rows.Contains(CType(.qtxtFirstline1, TextBox).Text.ToUpper) = False Then
                    DisplayMsg("Invalid value")
                    CType(.qtxtFirstline1, TextBox).Focus()
                    ' Returning True ends validation with focus left on the box holding the
                    ' unknown code, so the user can correct it directly.
                    Return True
                End If

            ElseIf Trim(CType(.qtxtFirstline2, TextBox).Text) <> "" Then

                ' Reached only when First1 is blank. The same lookup, message and focus pattern
                ' repeats for each box down to Third9, each reached only when every earlier box is
                ' blank.
                If dtPAY800Selections.Rows.Contains(CType(.qtxtFirstline2, TextBox).Text.ToUpper) = False Then
                    DisplayMsg("Invalid value")
                    CType(.qtxtFirstline2, TextBox).Focus()
                    Return True
                End If

            ElseIf Trim(CType(.qtxtFirstline3, TextBox).Text) <> "" Then

                If dtPAY800Selections.Rows.Contains(CType(.qtxtFirstline3, TextBox).Text.ToUpper) = False Then
                    DisplayMsg("Invalid value")
                    CType(.qtxtFirstline3, TextBox).Focus()
                    Return True
                End If

            ElseIf Trim(CType(.qtxtFirstline4, TextBox).Text) <> "" Then

                If dtPAY800Selections.Rows.Contains(CType(.qtxtFirstline4, TextBox).Text.ToUpper) = False Then
                    DisplayMsg("Invalid value")
                    CType(.qtxtFirstline4, TextBox).Focus()
                    Return True
                End If

            ElseIf Trim(CType(.qtxtFirstline5, TextBox).Text) <> "" Then

                If dtPAY800Selections.Rows.Contains(CType(.qtxtFirstline5, TextBox).Text.ToUpper) = False Then
                    DisplayMsg("Invalid value")
                    CType(.qtxtFirstline5, TextBox).Focus()
                    Return True
                End If

            ElseIf Trim(CType(.qtxtFirstline6, TextBox).Text) <> "" Then

                If dtPAY800Selections.Rows.Contains(CType(.qtxtFirstline6, TextBox).Text.ToUpper) = False Then
                    DisplayMsg("Invalid value")
                    CType(.qtxtFirstline6, TextBox).Focus()
                    Return True
                End If

            ElseIf Trim(CType(.qtxtFirstline7, TextBox).Text) <> "" Then

                If dtPAY800Selections.Rows.Contains(CType(.qtxtFirstline7, TextBox).Text.ToUpper) = False Then
                    DisplayMsg("Invalid value")
                    CType(.qtxtFirstline7, TextBox).Focus()
                    Return True
                End If

            ElseIf Trim(CType(.qtxtFirstline8, TextBox).Text) <> "" Then

                If dtPAY800Selections.Rows.Contains(CType(.qtxtFirstline8, TextBox).Text.ToUpper) = False Then
                    DisplayMsg("Invalid value")
                    CType(.qtxtFirstline8, TextBox).Focus()
                    Return True
                End If

            ElseIf Trim(CType(.qtxtFirstline9, TextBox).Text) <> "" Then

                If dtPAY800Selections.Rows.Contains(CType(.qtxtFirstline9, TextBox).Text.ToUpper) = False Then
                    DisplayMsg("Invalid value")
                    CType(.qtxtFirstline9, TextBox).Focus()
                    Return True
                End If

            ElseIf Trim(CType(.qtxtSecondLine1, TextBox).Text) <> "" Then

                ' The second row is consulted only when all nine First boxes are blank or hold
                ' only spaces.
                If dtPAY800Selections.Rows.Contains(CType(.qtxtSecondLine1, TextBox).Text.ToUpper) = False Then
                    DisplayMsg("Invalid value")
                    CType(.qtxtSecondLine1, TextBox).Focus()
                    Return True
                End If

            ElseIf Trim(CType(.qtxtSecondLine2, TextBox).Text) <> "" Then

                If dtPAY800Selections.Rows.Contains(CType(.qtxtSecondLine2, TextBox).Text.ToUpper) = False Then
                    DisplayMsg("Invalid value")
                    CType(.qtxtSecondLine2, TextBox).Focus()
                    Return True
                End If

            ElseIf Trim(CType(.qtxtSecondLine3, TextBox).Text) <> "" Then

                If dtPAY800Selections.Rows.Contains(CType(.qtxtSecondLine3, TextBox).Text.ToUpper) = False Then
                    DisplayMsg("Invalid value")
                    CType(.qtxtSecondLine3, TextBox).Focus()
                    Return True
                End If

            ElseIf Trim(CType(.qtxtSecondLine4, TextBox).Text) <> "" Then

                If dtPAY800Selections.Rows.Contains(CType(.qtxtSecondLine4, TextBox).Text.ToUpper) = False Then
                    DisplayMsg("Invalid value")
                    CType(.qtxtSecondLine4, TextBox).Focus()
                    Return True
                End If

            ElseIf Trim(CType(.qtxtSecondLine5, TextBox).Text) <> "" Then

                If dtPAY800Selections.Rows.Contains(CType(.qtxtSecondLine5, TextBox).Text.ToUpper) = False Then
                    DisplayMsg("Invalid value")
                    CType(.qtxtSecondLine5, TextBox).Focus()
                    Return True
                End If

            ElseIf Trim(CType(.qtxtSecondLine6, TextBox).Text) <> "" Then

                If dtPAY800Selections.Rows.Contains(CType(.qtxtSecondLine6, TextBox).Text.ToUpper) = False Then
                    DisplayMsg("Invalid value")
                    CType(.qtxtSecondLine6, TextBox).Focus()
                    Return True
                End If

            ElseIf Trim(CType(.qtxtSecondLine7, TextBox).Text) <> "" Then

                If dtPAY800Selections.Rows.Contains(CType(.qtxtSecondLine7, TextBox).Text.ToUpper) = False Then
                    DisplayMsg("Invalid value")
                    CType(.qtxtSecondLine7, TextBox).Focus()
                    Return True
                End If

            ElseIf Trim(CType(.qtxtSecondLine8, TextBox).Text) <> "" Then

                If dtPAY800Selections.Rows.Contains(CType(.qtxtSecondLine8, TextBox).Text.ToUpper) = False Then
                    DisplayMsg("Invalid value")
                    CType(.qtxtSecondLine8, TextBox).Focus()
                    Return True
                End If

            ElseIf Trim(CType(.qtxtSecondLine9, TextBox).Text) <> "" Then

                If dtPAY800Selections.Rows.Contains(CType(.qtxtSecondLine9, TextBox).Text.ToUpper) = False Then
                    DisplayMsg("Invalid value")
                    CType(.qtxtSecondLine9, TextBox).Focus()
                    Return True
                End If

            ElseIf Trim(CType(.qtxtThirdLine1, TextBox).Text) <> "" Then

                ' The third row is consulted only when all eighteen earlier boxes are blank.
                If dtPAY800Selections.Rows.Contains(CType(.qtxtThirdLine1, TextBox).Text.ToUpper) = False Then
                    DisplayMsg("Invalid value")
                    CType(.qtxtThirdLine1, TextBox).Focus()
                    Return True
                End If

            ElseIf Trim(CType(.qtxtThirdLine2, TextBox).Text) <> "" Then

                If dtPAY800Selections.Rows.Contains(CType(.qtxtThirdLine2, TextBox).Text.ToUpper) = False Then
                    DisplayMsg("Invalid value")
                    CType(.qtxtThirdLine2, TextBox).Focus()
                    Return True
                End If

            ElseIf Trim(CType(.qtxtThirdLine3, TextBox).Text) <> "" Then

                If dtPAY800Selections.Rows.Contains(CType(.qtxtThirdLine3, TextBox).Text.ToUpper) = False Then
                    DisplayMsg("Invalid value")
                    CType(.qtxtThirdLine3, TextBox).Focus()
                    Return True
                End If

            ElseIf Trim(CType(.qtxtThirdLine4, TextBox).Text) <> "" Then

                If dtPAY800Selections.Rows.Contains(CType(.qtxtThirdLine4, TextBox).Text.ToUpper) = False Then
                    DisplayMsg("Invalid value")
                    CType(.qtxtThirdLine4, TextBox).Focus()
                    Return True
                End If

            ElseIf Trim(CType(.qtxtThirdLine5, TextBox).Text) <> "" Then

                If dtPAY800Selections.Rows.Contains(CType(.qtxtThirdLine5, TextBox).Text.ToUpper) = False Then
                    DisplayMsg("Invalid value")
                    CType(.qtxtThirdLine5, TextBox).Focus()
                    Return True
                End If

            ElseIf Trim(CType(.qtxtThirdLine6, TextBox).Text) <> "" Then

                If dtPAY800Selections.Rows.Contains(CType(.qtxtThirdLine6, TextBox).Text.ToUpper) = False Then
                    DisplayMsg("Invalid value")
                    CType(.qtxtThirdLine6, TextBox).Focus()
                    Return True
                End If

            ElseIf Trim(CType(.qtxtThirdLine7, TextBox).Text) <> "" Then

                If dtPAY800Selections.Rows.Contains(CType(.qtxtThirdLine7, TextBox).Text.ToUpper) = False Then
                    DisplayMsg("Invalid value")
                    CType(.qtxtThirdLine7, TextBox).Focus()
                    Return True
                End If

            ElseIf Trim(CType(.qtxtThirdLine8, TextBox).Text) <> "" Then

                If dtPAY800Selections.Rows.Contains(CType(.qtxtThirdLine8, TextBox).Text.ToUpper) = False Then
                    DisplayMsg("Invalid value")
                    CType(.qtxtThirdLine8, TextBox).Focus()
                    Return True
                End If

            ElseIf Trim(CType(.qtxtThirdLine9, TextBox).Text) <> "" Then

                If dtPAY800Selections.Rows.Contains(CType(.qtxtThirdLine9, TextBox).Text.ToUpper) = False Then
                    DisplayMsg("Invalid value")
                    CType(.qtxtThirdLine9, TextBox).Focus()
                    Return True
                End If

            Else
                ' Reached only when all 27 text lines are empty or hold only spaces, because Trim
                ' is applied, so at least one text line is required before any selection slot is
                ' checked.
                DisplayMsg("At least one field must be entered.")
                ' Focus goes to First1 regardless of which box the user last edited.
                CType(.qtxtFirstline1, TextBox).Focus()
                Return True
            End If

            ' Every filled text line must hold a known code, not only the first filled one.
            If RefuseUnknownLineCode(.qtxtFirstline1, .qtxtFirstline2, .qtxtFirstline3,
                .qtxtFirstline4, .qtxtFirstline5, .qtxtFirstline6, .qtxtFirstline7, .qtxtFirstline8, .qtxtFirstline9,
                .qtxtSecondLine1, .qtxtSecondLine2, .qtxtSecondLine3, .qtxtSecondLine4, .qtxtSecondLine5,
                .qtxtSecondLine6, .qtxtSecondLine7, .qtxtSecondLine8, .qtxtSecondLine9,
                .qtxtThirdLine1, .qtxtThirdLine2, .qtxtThirdLine3, .qtxtThirdLine4, .qtxtThirdLine5,
                .qtxtThirdLine6, .qtxtThirdLine7, .qtxtThirdLine8, .qtxtThirdLine9) Then Return True

            'Check if Selection field contains valid Selection field data

            If Trim(CType(.qtxtSelection1, TextBox).Text) <> "" Then
                ' Selection slots are separate If blocks, not an ElseIf chain, so slots 1 to 6 are
                ' each checked in turn. A blank slot is skipped together with its From and To
                ' boxes. A filled slot must be a key of the same dtPAY800Selections table used for
                ' the text lines, again upper-cased but untrimmed.
                If dtPAY800Selections.Rows.Contains(CType(.qtxtSelection1, TextBox).Text.ToUpper) = False Then
                    DisplayMsg("Invalid value")
                    CType(.qtxtSelection1, TextBox).Focus()
                    Return True
                Else
                    'This IF checks that to and from aren't both empty
                    'AND that to and from aren't both blank.
                    If Trim(CType(.qtxtSelectionFrom1, TextBox).Text) = "" And Trim(CType(.qtxtSelectionTo1, TextBox).Text) = "" Then
                        ' Refused only when From and To are both blank after trimming. One side
                        ' alone is accepted and gives an open range, such as From "A" with no To.
                        DisplayMsg("You must enter a Selection Range")
                        CType(.qtxtSelectionFrom1, TextBox).Focus()
                        Return True
                    Else
                        ' The order check needs both ends, so it is skipped when either box is
                        ' blank. VB's And does not short-circuit, so both Trim calls run even when
                        ' the first is already False.
                        If Trim(CType(.qtxtSelectionFrom1, TextBox).Text) <> "" And
                           Trim(CType(.qtxtSelectionTo1, TextBox).Text) <> "" Then
                            ' Compares strings, not numbers, on the untrimmed text. From "9" and
                            ' To "10" is refused because "9" sorts after "1", while From "100" and
                            ' To "20" passes because "1" sorts before "2". Equal values pass,
                            ' since only a From that is strictly greater is refused.
                            If CType(.qtxtSelectionFrom1, TextBox).Text > CType(.qtxtSelectionTo1, TextBox).Text Then
                                ' Focus goes to the From box rather than the To box, so the user
                                ' starts the correction at the beginning of the range.
                                DisplayMsg("Beginning value may not be greater than Ending value")
                                CType(.qtxtSelectionFrom1, TextBox).Focus()
                                Return True
                            End If
                        End If
                    End If
                End If
            End If
            ' Slot 2 repeats slot 1's three checks on its own From/To pair and runs only if slot 1
            ' passed or was blank.
            If Trim(CType(.qtxtSelection2, TextBox).Text) <> "" Then
                If dtPAY800Selections.Rows.Contains(CType(.qtxtSelection2, TextBox).Text.ToUpper) = False Then
                    DisplayMsg("Invalid value")
                    CType(.qtxtSelection2, TextBox).Focus()
                    Return True
                Else
                    'This IF checks that to and from aren't both empty
                    'AND that to and from aren't both blank.
                    If Trim(CType(.qtxtSelectionFrom2, TextBox).Text) = "" And Trim(CType(.qtxtSelectionTo2, TextBox).Text) = "" Then
                        ' Lookup failures focus the slot box itself, while both range failures
                        ' focus the From box of the same slot.
                        DisplayMsg("You must enter a Selection Range")
                        CType(.qtxtSelectionFrom2, TextBox).Focus()
                        Return True
                    Else
                        If Trim(CType(.qtxtSelectionFrom2, TextBox).Text) <> "" And
                           Trim(CType(.qtxtSelectionTo2, TextBox).Text) <> "" Then
                            If CType(.qtxtSelectionFrom2, TextBox).Text > CType(.qtxtSelectionTo2, TextBox).Text Then
                                DisplayMsg("Beginning value may not be greater than Ending value")
                                CType(.qtxtSelectionFrom2, TextBox).Focus()
                                Return True
                            End If
                        End If
                    End If
                End If
            End If

            ' Slot 3 follows the same rules. A failure in slot 1 or 2 would already have returned,
            ' so any message from here refers to this slot.
            If Trim(CType(.qtxtSelection3, TextBox).Text) <> "" Then
                If dtPAY800Selections.Rows.Contains(CType(.qtxtSelection3, TextBox).Text.ToUpper) = False Then
                    DisplayMsg("Invalid value")
                    CType(.qtxtSelection3, TextBox).Focus()
                    Return True
                Else
                    'This IF checks that to and from aren't both empty
                    'AND that to and from aren't both blank.
                    If Trim(CType(.qtxtSelectionFrom3, TextBox).Text) = "" And Trim(CType(.qtxtSelectionTo3, TextBox).Text) = "" Then
                        DisplayMsg("You must enter a Selection Range")
                        CType(.qtxtSelectionFrom3, TextBox).Focus()
                        Return True
                    Else
                        If Trim(CType(.qtxtSelectionFrom3, TextBox).Text) <> "" And
                           Trim(CType(.qtxtSelectionTo3, TextBox).Text) <> "" Then
                            ' As in slot 1, From "B" and To "AZ" is refused because "B" sorts
                            ' after "A", whatever length the values have.
                            If CType(.qtxtSelectionFrom3, TextBox).Text > CType(.qtxtSelectionTo3, TextBox).Text Then
                                DisplayMsg("Beginning value may not be greater than Ending value")
                                CType(.qtxtSelectionFrom3, TextBox).Focus()
                                Return True
                            End If
                        End If
                    End If
                End If
            End If

            ' Slot 4 applies the same lookup, both-blank and order checks, with the same focus
            ' choices.
            If Trim(CType(.qtxtSelection4, TextBox).Text) <> "" Then
                If dtPAY800Selections.Rows.Contains(CType(.qtxtSelection4, TextBox).Text.ToUpper) = False Then
                    DisplayMsg("Invalid value")
                    CType(.qtxtSelection4, TextBox).Focus()
                    Return True
                Else
                    'This IF checks that to and from aren't both empty
                    'AND that to and from aren't both blank.
                    If Trim(CType(.qtxtSelectionFrom4, TextBox).Text) = "" And Trim(CType(.qtxtSelectionTo4, TextBox).Text) = "" Then
                        DisplayMsg("You must enter a Selection Range")
                        CType(.qtxtSelectionFrom4, TextBox).Focus()
                        Return True
                    Else
                        If Trim(CType(.qtxtSelectionFrom4, TextBox).Text) <> "" And
                           Trim(CType(.qtxtSelectionTo4, TextBox).Text) <> "" Then
                            If CType(.qtxtSelectionFrom4, TextBox).Text > CType(.qtxtSelectionTo4, TextBox).Text Then
                                DisplayMsg("Beginning value may not be greater than Ending value")
                                CType(.qtxtSelectionFrom4, TextBox).Focus()
                                Return True
                            End If
                        End If
                    End If
                End If
            End If

            ' Slot 5 applies the same checks; a slot filled with a valid code and only a To value
            ' still passes.
            If Trim(CType(.qtxtSelection5, TextBox).Text) <> "" Then
                If dtPAY800Selections.Rows.Contains(CType(.qtxtSelection5, TextBox).Text.ToUpper) = False Then
                    DisplayMsg("Invalid value")
                    CType(.qtxtSelection5, TextBox).Focus()
                    Return True
                Else
                    'This IF checks that to and from aren't both empty
                    'AND that to and from aren't both blank.
                    If Trim(CType(.qtxtSelectionFrom5, TextBox).Text) = "" And Trim(CType(.qtxtSelectionTo5, TextBox).Text) = "" Then
                        DisplayMsg("You must enter a Selection Range")
                        CType(.qtxtSelectionFrom5, TextBox).Focus()
                        Return True
                    Else
                        If Trim(CType(.qtxtSelectionFrom5, TextBox).Text) <> "" And
                           Trim(CType(.qtxtSelectionTo5, TextBox).Text) <> "" Then
                            If CType(.qtxtSelectionFrom5, TextBox).Text > CType(.qtxtSelectionTo5, TextBox).Text Then
                                DisplayMsg("Beginning value may not be greater than Ending value")
                                CType(.qtxtSelectionFrom5, TextBox).Focus()
                                Return True
                            End If
                        End If
                    End If
                End If
            End If

            ' Slot 6 is the last check. If it passes or is blank, the With block ends and the
            ' function returns the False set at the start.
            If Trim(CType(.qtxtSelection6, TextBox).Text) <> "" Then
                If dtPAY800Selections.Rows.Contains(CType(.qtxtSelection6, TextBox).Text.ToUpper) = False Then
                    DisplayMsg("Invalid value")
                    CType(.qtxtSelection6, TextBox).Focus()
                    Return True
                Else
                    'This IF checks that to and from aren't both empty
                    'AND that to and from aren't both blank.
                    If Trim(CType(.qtxtSelectionFrom6, TextBox).Text) = "" And Trim(CType(.qtxtSelectionTo6, TextBox).Text) = "" Then
                        DisplayMsg("You must enter a Selection Range")
                        CType(.qtxtSelectionFrom6, TextBox).Focus()
                        Return True
                    Else
                        If Trim(CType(.qtxtSelectionFrom6, TextBox).Text) <> "" And
                           Trim(CType(.qtxtSelectionTo6, TextBox).Text) <> "" Then
                            ' The last ordering check uses the same string rule, so "2024" and
                            ' "2025" compare as expected only because both have the same number of
                            ' characters.
                            If CType(.qtxtSelectionFrom6, TextBox).Text > CType(.qtxtSelectionTo6, TextBox).Text Then
                                DisplayMsg("Beginning value may not be greater than Ending value")
                                CType(.qtxtSelectionFrom6, TextBox).Focus()
                                Return True
                            End If
                        End If
                    End If
                End If
            End If

        End With

    End Function

#End Region

End Class
