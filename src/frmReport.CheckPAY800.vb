Imports TELTANORNetDatabases
Imports QSSNETControls
Imports TELTANORNetRestClients

Partial Public Class frmReport
    Inherits Form

    ''' <summary>
    ''' Validates the PAY800 options before the report runs. It returns True when an entry is
    ''' rejected and False when all checks pass. On rejection it has already shown a message and
    ''' moved focus to the field at fault, so the caller only needs to stop.
    ''' </summary>
    Private Function CheckPAY800() As Boolean
        ' This is the pass result. Every Exit Function below sets True first, so the method
        ' returns False only when it reaches the end.
        CheckPAY800 = False

        ' Every field below is read through PAY800. The With expression is evaluated once on
        ' entry, so if PAY800 is Nothing the first member access throws NullReferenceException
        ' before any message is shown.
        With PAY800
            ' The ElseIf chain walks the 27 layout fields in order: Firstline1 to 9, then
            ' SecondLine1 to 9, then ThirdLine1 to 9. It stops at the first field that is not
            ' blank, and only that field is looked up here. For example, with Firstline1 blank,
            ' Firstline2 "AB" and Firstline5 "ZZ", only "AB" is tested in this chain, and "ZZ" is
            ' left to the RefuseUnknownLineCode call further down.
            If Trim(.qtxtFirstline1.Text) <> "" Then
                ' Rows.Contains searches the table's primary key, so dtPAY800Selections must have
                ' a primary key set or the call throws. Blankness is judged on the trimmed text,
                ' but the key looked up is the text as typed, upper-cased.
                If dtPAY800Selections.Rows.Contains(CType(.qtxtFirstline1.Text.ToUpper, String)) = False Then
                    ' The message does not name the field. The Focus call that follows is what
                    ' shows the user which box was rejected.
                    DisplayMsg("Invalid value")
                    .qtxtFirstline1.Focus()
                    ' Setting the result before leaving is what makes the caller see a rejection.
                    ' An Exit Function without it would return the initial False and let the
                    ' report run.
                    CheckPAY800 = True
                    Exit Function
                End If
            ElseIf Trim(.qtxtFirstline2.Text) <> "" Then
                ' Reached only when Firstline1 is blank after trimming, so this lookup tests
                ' Firstline2 as the first filled field.
                If dtPAY800Selections.Rows.Contains(CType(.qtxtFirstline2.Text.ToUpper, String)) = False Then
                    DisplayMsg("Invalid value")
                    .qtxtFirstline2.Focus()
                    CheckPAY800 = True
                    Exit Function
                End If
            ElseIf Trim(.qtxtFirstline3.Text) <> "" Then
                ' Each further branch is reached only when every field before it in the chain is
                ' blank. Firstline3 is tested here when Firstline1 and Firstline2 are both blank.
                If dtPAY800Selections.Rows.Contains(CType(.qtxtFirstline3.Text.ToUpper, String)) = False Then
                    DisplayMsg("Invalid value")
                    .qtxtFirstline3.Focus()
                    CheckPAY800 = True
                    Exit Function
                End If
            ElseIf Trim(.qtxtFirstline4.Text) <> "" Then
                If dtPAY800Selections.Rows.Contains(CType(.qtxtFirstline4.Text.ToUpper, String)) = False Then
                    DisplayMsg("Invalid value")
                    .qtxtFirstline4.Focus()
                    CheckPAY800 = True
                    Exit Function
                End If
            ElseIf Trim(.qtxtFirstline5.Text) <> "" Then
                If dtPAY800Selections.Rows.Contains(CType(.qtxtFirstline5.Text.ToUpper, String)) = False Then
                    DisplayMsg("Invalid value")
                    .qtxtFirstline5.Focus()
                    CheckPAY800 = True
                    Exit Function
                End If
            ElseIf Trim(.qtxtFirstline6.Text) <> "" Then
                If dtPAY800Selections.Rows.Contains(CType(.qtxtFirstline6.Text.ToUpper, String)) = False Then
                    DisplayMsg("Invalid value")
                    .qtxtFirstline6.Focus()
                    CheckPAY800 = True
                    Exit Function
                End If
            ElseIf Trim(.qtxtFirstline7.Text) <> "" Then
                If dtPAY800Selections.Rows.Contains(CType(.qtxtFirstline7.Text.ToUpper, String)) = False Then
                    DisplayMsg("Invalid value")
                    .qtxtFirstline7.Focus()
                    CheckPAY800 = True
                    Exit Function
                End If
            ElseIf Trim(.qtxtFirstline8.Text) <> "" Then
                If dtPAY800Selections.Rows.Contains(CType(.qtxtFirstline8.Text.ToUpper, String)) = False Then
                    DisplayMsg("Invalid value")
                    .qtxtFirstline8.Focus()
                    CheckPAY800 = True
                    Exit Function
                End If
            ElseIf Trim(.qtxtFirstline9.Text) <> "" Then
                If dtPAY800Selections.Rows.Contains(CType(.qtxtFirstline9.Text.ToUpper, String)) = False Then
                    DisplayMsg("Invalid value")
                    .qtxtFirstline9.Focus()
                    CheckPAY800 = True
                    Exit Function
                End If
            ElseIf Trim(.qtxtSecondLine1.Text) <> "" Then
                ' Reached only when all nine first-line fields are blank, so a layout that starts
                ' on the second line is validated from here.
                If dtPAY800Selections.Rows.Contains(CType(.qtxtSecondLine1.Text.ToUpper, String)) = False Then
                    DisplayMsg("Invalid value")
                    .qtxtSecondLine1.Focus()
                    CheckPAY800 = True
                    Exit Function
                End If
            ElseIf Trim(.qtxtSecondLine2.Text) <> "" Then
                If dtPAY800Selections.Rows.Contains(CType(.qtxtSecondLine2.Text.ToUpper, String)) = False Then
                    DisplayMsg("Invalid value")
                    .qtxtSecondLine2.Focus()
                    CheckPAY800 = True
                    Exit Function
                End If
            ElseIf Trim(.qtxtSecondLine3.Text) <> "" Then
                If dtPAY800Selections.Rows.Contains(CType(.qtxtSecondLine3.Text.ToUpper, String)) = False Then
                    DisplayMsg("Invalid value")
                    .qtxtSecondLine3.Focus()
                    CheckPAY800 = True
                    Exit Function
                End If
            ElseIf Trim(.qtxtSecondLine4.Text) <> "" Then
                If dtPAY800Selections.Rows.Contains(CType(.qtxtSecondLine4.Text.ToUpper, String)) = False Then
                    DisplayMsg("Invalid value")
                    .qtxtSecondLine4.Focus()
                    CheckPAY800 = True
                    Exit Function
                End If
            ElseIf Trim(.qtxtSecondLine5.Text) <> "" Then
                If dtPAY800Selections.Rows.Contains(CType(.qtxtSecondLine5.Text.ToUpper, String)) = False Then
                    DisplayMsg("Invalid value")
                    .qtxtSecondLine5.Focus()
                    CheckPAY800 = True
                    Exit Function
                End If
            ElseIf Trim(.qtxtSecondLine6.Text) <> "" Then
                If dtPAY800Selections.Rows.Contains(CType(.qtxtSecondLine6.Text.ToUpper, String)) = False Then
                    DisplayMsg("Invalid value")
                    .qtxtSecondLine6.Focus()
                    CheckPAY800 = True
                    Exit Function
                End If
            ElseIf Trim(.qtxtSecondLine7.Text) <> "" Then
                If dtPAY800Selections.Rows.Contains(CType(.qtxtSecondLine7.Text.ToUpper, String)) = False Then
                    DisplayMsg("Invalid value")
                    .qtxtSecondLine7.Focus()
                    CheckPAY800 = True
                    Exit Function
                End If
            ElseIf Trim(.qtxtSecondLine8.Text) <> "" Then
                If dtPAY800Selections.Rows.Contains(CType(.qtxtSecondLine8.Text.ToUpper, String)) = False Then
                    DisplayMsg("Invalid value")
                    .qtxtSecondLine8.Focus()
                    CheckPAY800 = True
                    Exit Function
                End If
            ElseIf Trim(.qtxtSecondLine9.Text) <> "" Then
                ' Reached only when Firstline1 to 9 and SecondLine1 to 8 are all blank.
                If dtPAY800Selections.Rows.Contains(CType(.qtxtSecondLine9.Text.ToUpper, String)) = False Then
                    DisplayMsg("Invalid value")
                    .qtxtSecondLine9.Focus()
                    CheckPAY800 = True
                    Exit Function
                End If
            ElseIf Trim(.qtxtThirdLine1.Text) <> "" Then
                ' Reached only when all eighteen first- and second-line fields are blank. The
                ' third-line branches that follow narrow down in the same way.
                If dtPAY800Selections.Rows.Contains(CType(.qtxtThirdLine1.Text.ToUpper, String)) = False Then
                    DisplayMsg("Invalid value")
                    .qtxtThirdLine1.Focus()
                    CheckPAY800 = True
                    Exit Function
                End If
            ElseIf Trim(.qtxtThirdLine2.Text) <> "" Then
                If dtPAY800Selections.Rows.Contains(CType(.qtxtThirdLine2.Text.ToUpper, String)) = False Then
                    DisplayMsg("Invalid value")
                    .qtxtThirdLine2.Focus()
                    CheckPAY800 = True
                    Exit Function
                End If
            ElseIf Trim(.qtxtThirdLine3.Text) <> "" Then
                If dtPAY800Selections.Rows.Contains(CType(.qtxtThirdLine3.Text.ToUpper, String)) = False Then
                    DisplayMsg("Invalid value")
                    .qtxtThirdLine3.Focus()
                    CheckPAY800 = True
                    Exit Function
                End If
            ElseIf Trim(.qtxtThirdLine4.Text) <> "" Then
                If dtPAY800Selections.Rows.Contains(CType(.qtxtThirdLine4.Text.ToUpper, String)) = False Then
                    DisplayMsg("Invalid value")
                    .qtxtThirdLine4.Focus()
                    CheckPAY800 = True
                    Exit Function
                End If
            ElseIf Trim(.qtxtThirdLine5.Text) <> "" Then
                If dtPAY800Selections.Rows.Contains(CType(.qtxtThirdLine5.Text.ToUpper, String)) = False Then
                    DisplayMsg("Invalid value")
                    .qtxtThirdLine5.Focus()
                    CheckPAY800 = True
                    Exit Function
                End If
            ElseIf Trim(.qtxtThirdLine6.Text) <> "" Then
                If dtPAY800Selections.Rows.Contains(CType(.qtxtThirdLine6.Text.ToUpper, String)) = False Then
                    DisplayMsg("Invalid value")
                    .qtxtThirdLine6.Focus()
                    CheckPAY800 = True
                    Exit Function
                End If
            ElseIf Trim(.qtxtThirdLine7.Text) <> "" Then
                If dtPAY800Selections.Rows.Contains(CType(.qtxtThirdLine7.Text.ToUpper, String)) = False Then
                    DisplayMsg("Invalid value")
                    .qtxtThirdLine7.Focus()
                    CheckPAY800 = True
                    Exit Function
                End If
            ElseIf Trim(.qtxtThirdLine8.Text) <> "" Then
                If dtPAY800Selections.Rows.Contains(CType(.qtxtThirdLine8.Text.ToUpper, String)) = False Then
                    DisplayMsg("Invalid value")
                    .qtxtThirdLine8.Focus()
                    CheckPAY800 = True
                    Exit Function
                End If
            ElseIf Trim(.qtxtThirdLine9.Text) <> "" Then
                ' Last branch of the chain: ThirdLine9 is tested only when the other 26 layout
                ' fields are all blank.
                If dtPAY800Selections.Rows.Contains(CType(.qtxtThirdLine9.Text.ToUpper, String)) = False Then
                    DisplayMsg("Invalid value")
                    .qtxtThirdLine9.Focus()
                    CheckPAY800 = True
                    Exit Function
                End If
            Else
                ' Reached only when all 27 layout fields are blank after trimming. Focus goes to
                ' the first field, whichever field the user was last in.
                DisplayMsg("At least one field must be entered.")
                .qtxtFirstline1.Focus()
                ' This failure is decided without any table lookup, so it is reported before
                ' dtPAY800Selections is consulted at all.
                CheckPAY800 = True
                Exit Function
            End If

            ' The fields are passed in the same order the chain above walks them, so when several
            ' are unknown, the first in that order gets the message and focus. The field found by
            ' the chain is looked up a second time here, and it passes because it already passed
            ' above.
            If RefuseUnknownLineCode(.qtxtFirstline1, .qtxtFirstline2, .qtxtFirstline3,
                .qtxtFirstline4, .qtxtFirstline5, .qtxtFirstline6, .qtxtFirstline7, .qtxtFirstline8, .qtxtFirstline9,
                .qtxtSecondLine1, .qtxtSecondLine2, .qtxtSecondLine3, .qtxtSecondLine4, .qtxtSecondLine5,
                .qtxtSecondLine6, .qtxtSecondLine7, .qtxtSecondLine8, .qtxtSecondLine9,
                .qtxtThirdLine1, .qtxtThirdLine2, .qtxtThirdLine3, .qtxtThirdLine4, .qtxtThirdLine5,
                .qtxtThirdLine6, .qtxtThirdLine7, .qtxtThirdLine8, .qtxtThirdLine9) Then
                ' A True from the helper means it has already shown the message and moved focus,
                ' so only the result needs setting here.
                CheckPAY800 = True
                ' Leaving here means no selection is checked while any layout field holds an
                ' unknown code.
                Exit Function
            End If

            ' Selections 1 to 6 are checked one after another, and the first failure ends the
            ' method. A From or To entry beside a blank selection is never looked at. The same
            ' code may appear in more than one selection; nothing here rejects duplicates.
            If Trim(.qtxtSelection1.Text) <> "" Then
                ' The code is looked up the same way as the layout fields: untrimmed and
                ' upper-cased against the table's primary key.
                If dtPAY800Selections.Rows.Contains(CType(.qtxtSelection1.Text.ToUpper, String)) = False Then
                    ' An unknown selection code is reported before its range boxes are looked at,
                    ' with the same wording as the layout checks.
                    DisplayMsg("Invalid value")
                    .qtxtSelection1.Focus()
                    CheckPAY800 = True
                    Exit Function
                Else
                    ' A selection code needs at least one end of its range. A range with only From
                    ' or only To is accepted as is. Order is checked only when both ends are
                    ' filled.
                    If Trim(.qtxtSelectionFrom1.Text) = "" And Trim(.qtxtSelectionTo1.Text) = "" Then
                        ' This message comes only for a known selection code. An unknown code
                        ' stops at the lookup above, and a blank code skips the range entirely.
                        DisplayMsg("You must enter a Selection Range")
                        ' When both ends of the range are empty, focus goes to From, since From is
                        ' the first field a user would fill.
                        .qtxtSelectionFrom1.Focus()
                        CheckPAY800 = True
                        ' Leaving here means selections 2 to 6 are not checked until this range
                        ' has at least one end.
                        Exit Function
                    ElseIf Trim(.qtxtSelectionFrom1.Text) <> "" And
                        Trim(.qtxtSelectionTo1.Text) <> "" Then
                        ' This compares the entries as text, not as numbers or dates. For example,
                        ' From "9" and To "10" is rejected because "9" sorts after "10", while
                        ' From "09" and To "10" passes. Both entries are compared as typed,
                        ' without trimming.
                        If .qtxtSelectionFrom1.Text > .qtxtSelectionTo1.Text Then
                            ' Only a strictly greater From is rejected, so equal ends pass. For
                            ' example, From "A100" and To "A100" selects a single value.
                            DisplayMsg("Beginning value may not be greater than Ending value")
                            ' Focus goes to From rather than To. Either end can be changed to fix
                            ' the order.
                            .qtxtSelectionFrom1.Focus()
                            CheckPAY800 = True
                            Exit Function
                        End If
                    End If
                End If
            End If

            ' Selection 2 is checked whether or not selection 1 was filled, so selections need not
            ' be entered in order. Input where only selection 4 is filled is valid.
            If Trim(.qtxtSelection2.Text) <> "" Then
                ' Same untrimmed, upper-cased primary-key lookup as selection 1. A failure here is
                ' reached only after selection 1, if filled, has passed all of its checks.
                If dtPAY800Selections.Rows.Contains(CType(.qtxtSelection2.Text.ToUpper, String)) = False Then
                    DisplayMsg("Invalid value")
                    .qtxtSelection2.Focus()
                    CheckPAY800 = True
                    Exit Function
                Else
                    ' Both operands of And are always evaluated, unlike with AndAlso. Each operand
                    ' is only a Trim, so the result is the same as with short-circuiting.
                    If Trim(.qtxtSelectionFrom2.Text) = "" And Trim(.qtxtSelectionTo2.Text) = "" Then
                        DisplayMsg("You must enter a Selection Range")
                        .qtxtSelectionFrom2.Focus()
                        CheckPAY800 = True
                        Exit Function
                    ElseIf Trim(.qtxtSelectionFrom2.Text) <> "" And
                        Trim(.qtxtSelectionTo2.Text) <> "" Then
                        ' Same text comparison as selection 1. From "B" and To "A" is rejected,
                        ' while From "10" and To "2" passes because "1" sorts before "2", even
                        ' though 10 is the larger number.
                        If .qtxtSelectionFrom2.Text > .qtxtSelectionTo2.Text Then
                            DisplayMsg("Beginning value may not be greater than Ending value")
                            .qtxtSelectionFrom2.Focus()
                            CheckPAY800 = True
                            Exit Function
                        End If
                    End If
                End If
            End If

            ' Selection 3 follows the same three steps: the code must be known, at least one range
            ' end must be filled, and From may not be above To when both are filled.
            If Trim(.qtxtSelection3.Text) <> "" Then
                If dtPAY800Selections.Rows.Contains(CType(.qtxtSelection3.Text.ToUpper, String)) = False Then
                    DisplayMsg("Invalid value")
                    .qtxtSelection3.Focus()
                    CheckPAY800 = True
                    Exit Function
                Else
                    If Trim(.qtxtSelectionFrom3.Text) = "" And Trim(.qtxtSelectionTo3.Text) = "" Then
                        DisplayMsg("You must enter a Selection Range")
                        .qtxtSelectionFrom3.Focus()
                        CheckPAY800 = True
                        Exit Function
                    ElseIf Trim(.qtxtSelectionFrom3.Text) <> "" And
                        Trim(.qtxtSelectionTo3.Text) <> "" Then
                        If .qtxtSelectionFrom3.Text > .qtxtSelectionTo3.Text Then
                            DisplayMsg("Beginning value may not be greater than Ending value")
                            .qtxtSelectionFrom3.Focus()
                            CheckPAY800 = True
                            Exit Function
                        End If
                    End If
                End If
            End If

            ' Selection 4 uses the same steps. Its failures focus qtxtSelection4 or
            ' qtxtSelectionFrom4, never the To box.
            If Trim(.qtxtSelection4.Text) <> "" Then
                If dtPAY800Selections.Rows.Contains(CType(.qtxtSelection4.Text.ToUpper, String)) = False Then
                    DisplayMsg("Invalid value")
                    .qtxtSelection4.Focus()
                    CheckPAY800 = True
                    Exit Function
                Else
                    If Trim(.qtxtSelectionFrom4.Text) = "" And Trim(.qtxtSelectionTo4.Text) = "" Then
                        DisplayMsg("You must enter a Selection Range")
                        .qtxtSelectionFrom4.Focus()
                        CheckPAY800 = True
                        Exit Function
                    ElseIf Trim(.qtxtSelectionFrom4.Text) <> "" And
                        Trim(.qtxtSelectionTo4.Text) <> "" Then
                        If .qtxtSelectionFrom4.Text > .qtxtSelectionTo4.Text Then
                            DisplayMsg("Beginning value may not be greater than Ending value")
                            .qtxtSelectionFrom4.Focus()
                            CheckPAY800 = True
                            Exit Function
                        End If
                    End If
                End If
            End If

            ' As with the other selections, a blank Selection5 leaves qtxtSelectionFrom5 and
            ' qtxtSelectionTo5 unchecked even if they hold text.
            If Trim(.qtxtSelection5.Text) <> "" Then
                If dtPAY800Selections.Rows.Contains(CType(.qtxtSelection5.Text.ToUpper, String)) = False Then
                    DisplayMsg("Invalid value")
                    .qtxtSelection5.Focus()
                    CheckPAY800 = True
                    Exit Function
                Else
                    If Trim(.qtxtSelectionFrom5.Text) = "" And Trim(.qtxtSelectionTo5.Text) = "" Then
                        DisplayMsg("You must enter a Selection Range")
                        .qtxtSelectionFrom5.Focus()
                        CheckPAY800 = True
                        Exit Function
                    ElseIf Trim(.qtxtSelectionFrom5.Text) <> "" And
                        Trim(.qtxtSelectionTo5.Text) <> "" Then
                        If .qtxtSelectionFrom5.Text > .qtxtSelectionTo5.Text Then
                            DisplayMsg("Beginning value may not be greater than Ending value")
                            .qtxtSelectionFrom5.Focus()
                            CheckPAY800 = True
                            Exit Function
                        End If
                    End If
                End If
            End If

            ' Selection 6 is the last check. Falling past it leaves the result at the initial
            ' False, so every filled selection has a known code and a range with at least one end.
            If Trim(.qtxtSelection6.Text) <> "" Then
                If dtPAY800Selections.Rows.Contains(CType(.qtxtSelection6.Text.ToUpper, String)) = False Then
                    DisplayMsg("Invalid value")
                    .qtxtSelection6.Focus()
                    CheckPAY800 = True
                    Exit Function
                Else
                    If Trim(.qtxtSelectionFrom6.Text) = "" And Trim(.qtxtSelectionTo6.Text) = "" Then
                        DisplayMsg("You must enter a Selection Range")
                        .qtxtSelectionFrom6.Focus()
                        CheckPAY800 = True
                        Exit Function
                    ElseIf Trim(.qtxtSelectionFrom6.Text) <> "" And
                        Trim(.qtxtSelectionTo6.Text) <> "" Then
                        ' Each call starts again from the first layout field, so after this range
                        ' is corrected, all the earlier checks run again before this one is
                        ' reached.
                        If .qtxtSelectionFrom6.Text > .qtxtSelectionTo6.Text Then
                            DisplayMsg("Beginning value may not be greater than Ending value")
                            .qtxtSelectionFrom6.Focus()
                            CheckPAY800 = True
                            Exit Function
                        End If
                    End If
                End If
            End If
        End With

    End Function

    ''' <summary>
    ''' Every filled line box of PAY800 or PAY802 must hold a code of dtPAY800Selections. The first
    ''' that doesn't gets "Invalid value" and the focus, and True is returned.
    ''' </summary>
    Private Function RefuseUnknownLineCode(ByVal ParamArray lines() As Control) As Boolean
        ' The ParamArray collects the boxes in argument order, so the loop checks them in that
        ' order and the earliest unknown box is the one reported. Called with no arguments, the
        ' loop does nothing and False is returned.
        For Each txtLine As Control In lines
            ' AndAlso skips the lookup for blank boxes, so a box holding only spaces trims to
            ' empty and is never looked up. The lookup itself uses the untrimmed text, so " AB"
            ' with a leading space is sought as " AB" and is rejected unless the table holds that
            ' exact key.
            If Trim(txtLine.Text) <> "" AndAlso dtPAY800Selections.Rows.Contains(txtLine.Text.ToUpper) = False Then
                DisplayMsg("Invalid value")
                ' Focus moves to the rejected box itself, as the direct checks in CheckPAY800 do.
                txtLine.Focus()
                ' Returning on the first unknown box means only one message is shown per call.
                ' Boxes after it are not checked until it is fixed.
                Return True
            End If
        Next
        ' False covers both an all-known set of boxes and an all-blank one. The rule that at least
        ' one layout field be filled is kept by the caller before this helper runs, not here.
        Return False
    End Function

End Class
