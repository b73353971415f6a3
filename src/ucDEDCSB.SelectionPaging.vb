' Moves one selection's criteria between the SelectionFields array and this control's inputs, so
' the user can page through ten selections indexed 0 to 9 by SelIdx. Previous and Next change
' SelIdx within that range and call RetrieveSelectionFields, which fills the controls from the
' entry at SelIdx while booLoadingFields is True. SaveSelectionFields writes the controls back
' into the entry at the current SelIdx, but only after booScreenLoaded is set and only when
' frmReport.selTree is one of two tree names. Each option combo is stored as a one-letter code,
' "S", "R" or empty, and this code decides which Old and New values are kept. The code and
' reference text boxes accept only digits and backspace.
Imports QSSNETBase.BasePackage
Imports QSSNETControls.ControlsPackage
Imports QSSNETShared.SharedPackage

Partial Public Class ucDEDCSB
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Runs when qcboFreqSchedOpt changes, whether the user picks an item or
    ''' RetrieveSelectionFields sets SelectedIndex, so the two text boxes always follow the current
    ''' option. "S" enables only the New box, "R" enables both Old and New, and anything else
    ''' disables both; disabled boxes take the system Control colour and enabled ones white.
    ''' </summary>
    Private Sub qcboFreqOpt_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) _
    Handles qcboFreqSchedOpt.SelectedIndexChanged

        ' Only the first character of the item text is tested, so any item whose text starts with
        ' S or R takes that branch regardless of the rest of its text.
        Select Case Strings.Left(qcboFreqSchedOpt.SelectedItem.ToString(), 1)
            Case "S"
                qtxtFreqSchedOld.Enabled = False
                qtxtFreqSchedOld.BackColor = Drawing.Color.FromKnownColor(Drawing.KnownColor.Control)

                qtxtFreqSchedNew.Enabled = True
                qtxtFreqSchedNew.BackColor = Drawing.Color.White
            Case "R"
                qtxtFreqSchedOld.Enabled = True
                qtxtFreqSchedOld.BackColor = Drawing.Color.White

                qtxtFreqSchedNew.Enabled = True
                qtxtFreqSchedNew.BackColor = Drawing.Color.White
            Case Else
                qtxtFreqSchedOld.Enabled = False
                qtxtFreqSchedOld.BackColor = Drawing.Color.FromKnownColor(Drawing.KnownColor.Control)

                qtxtFreqSchedNew.Enabled = False
                qtxtFreqSchedNew.BackColor = Drawing.Color.FromKnownColor(Drawing.KnownColor.Control)
        End Select

    End Sub

    Private Sub qcmdPrevious_Click(sender As Object, e As EventArgs) Handles qcmdPrevious.Click

        ' Checks to see if its 0 which is selection number 1
        If SelIdx = 0 Then
            Exit Sub
        End If

        ' Processes the messages already waiting in the application's queue before the index
        ' moves, so pending UI work is handled against the selection still shown.
        Application.DoEvents()
        ' Step back one entry and redisplay it; for example SelIdx 3 becomes 2 and the group box
        ' then reads "Selection Number 3".
        SelIdx = SelIdx - 1

        RetrieveSelectionFields()

    End Sub

    ''' <summary>
    ''' Mirror of qcmdPrevious_Click: the guard at 9 keeps SelIdx inside the 0 to 9 range that
    ''' RetrieveSelectionFields accepts, so Next on the tenth selection does nothing.
    ''' </summary>
    Private Sub qcmdNext_Click(sender As Object, e As EventArgs) Handles qcmdNext.Click

        ' Checks to see if its 9 which is selection number 10
        If SelIdx = 9 Then
            Exit Sub
        End If

        Application.DoEvents()
        SelIdx = SelIdx + 1

        RetrieveSelectionFields()

    End Sub

    ''' <summary>
    ''' Copies entry SelIdx of SelectionFields into every input, then shows the one-based selection
    ''' number. booLoadingFields is set before the first control is written and cleared only at the
    ''' end of the 0 to 9 branch; for any other SelIdx no case matches, nothing is loaded and the
    ''' flag stays True.
    ''' </summary>
    Friend Sub RetrieveSelectionFields()

        booLoadingFields = True

        Select Case SelIdx
            Case 0 To 9

                qtxtVolDed.Text = SelectionFields(SelIdx).VolDed
                qtxtPlanCode.Text = SelectionFields(SelIdx).PlanCode
                qtxtCode01.Text = SelectionFields(SelIdx).Code01
                qtxtCode02.Text = SelectionFields(SelIdx).Code02
                qtxtCode03.Text = SelectionFields(SelIdx).Code03
                qtxtCode04.Text = SelectionFields(SelIdx).Code04
                qtxtCode05.Text = SelectionFields(SelIdx).Code05
                qtxtCode06.Text = SelectionFields(SelIdx).Code06
                qtxtCode07.Text = SelectionFields(SelIdx).Code07
                qtxtCode08.Text = SelectionFields(SelIdx).Code08
                qtxtCode09.Text = SelectionFields(SelIdx).Code09
                qtxtCode10.Text = SelectionFields(SelIdx).Code10

                ' Only an exact "Y" checks the box; "N", an empty string or anything else leaves
                ' it unchecked, and any exception while reading the entry also leaves it
                ' unchecked.
                Try
                    If SelectionFields(SelIdx).SkipIH = "Y" Then
                        qchkSkipIH.Checked = True
                    Else
                        qchkSkipIH.Checked = False
                    End If

                Catch ex As Exception
                    qchkSkipIH.Checked = False

                End Try

                Try
                    If SelectionFields(SelIdx).SkipFreq = "Y" Then
                        qchkSkipFreq.Checked = True
                    Else
                        qchkSkipFreq.Checked = False
                    End If

                Catch ex As Exception
                    qchkSkipFreq.Checked = False

                End Try

                ' Stored codes map to combo positions: "S" to index 1, "R" to index 2, anything
                ' else, including empty, to index 0. SaveSelectionFields reads back the first
                ' letter of the selected item's text, so items 1 and 2 must start with S and R for
                ' a value to survive a save and reload.
                Try
                    Select Case SelectionFields(SelIdx).EmployeeOpt
                        Case "S"
                            qcboEmployeeOpt.SelectedIndex = 1
                        Case "R"
                            qcboEmployeeOpt.SelectedIndex = 2
                        Case Else
                            qcboEmployeeOpt.SelectedIndex = 0
                    End Select

                Catch ex As Exception
                    qcboEmployeeOpt.SelectedIndex = 0

                End Try

                ' Old and New text are loaded whatever the option is; an entry saved with "S" has
                ' an empty Old value, so that box shows blank.
                qcurEmployeeOld.Text = SelectionFields(SelIdx).EmployeeOld
                qcurEmployeeNew.Text = SelectionFields(SelIdx).EmployeeNew

                ' Employer, minimum, maximum, balance, limit and subject options below use the
                ' same S to 1, R to 2, otherwise 0 mapping, each with its own fallback to index 0
                ' on an exception.
                Try
                    Select Case SelectionFields(SelIdx).EmployerOpt
                        Case "S"
                            qcboEmployerOpt.SelectedIndex = 1
                        Case "R"
                            qcboEmployerOpt.SelectedIndex = 2
                        Case Else
                            qcboEmployerOpt.SelectedIndex = 0
                    End Select

                Catch ex As Exception
                    qcboEmployerOpt.SelectedIndex = 0

                End Try

                qcurEmployerOld.Text = SelectionFields(SelIdx).EmployerOld
                qcurEmployerNew.Text = SelectionFields(SelIdx).EmployerNew

                Try
                    Select Case SelectionFields(SelIdx).MinimumOpt
                        Case "S"
                            qcboMinimumOpt.SelectedIndex = 1
                        Case "R"
                            qcboMinimumOpt.SelectedIndex = 2
                        Case Else
                            qcboMinimumOpt.SelectedIndex = 0
                    End Select

                Catch ex As Exception
                    qcboMinimumOpt.SelectedIndex = 0

                End Try

                qcurMinimumOld.Text = SelectionFields(SelIdx).MinimumOld
                qcurMinimumNew.Text = SelectionFields(SelIdx).MinimumNew

                Try
                    Select Case SelectionFields(SelIdx).MaximumOpt
                        Case "S"
                            qcboMaximumOpt.SelectedIndex = 1
                        Case "R"
                            qcboMaximumOpt.SelectedIndex = 2
                        Case Else
                            qcboMaximumOpt.SelectedIndex = 0
                    End Select

                Catch ex As Exception
                    qcboMaximumOpt.SelectedIndex = 0

                End Try

                qcurMaximumOld.Text = SelectionFields(SelIdx).MaximumOld
                qcurMaximumNew.Text = SelectionFields(SelIdx).MaximumNew

                Try
                    Select Case SelectionFields(SelIdx).BalanceOpt
                        Case "S"
                            qcboBalanceOpt.SelectedIndex = 1
                        Case "R"
                            qcboBalanceOpt.SelectedIndex = 2
                        Case Else
                            qcboBalanceOpt.SelectedIndex = 0
                    End Select

                Catch ex As Exception
                    qcboBalanceOpt.SelectedIndex = 0

                End Try

                qcurBalanceOld.Text = SelectionFields(SelIdx).BalanceOld
                qcurBalanceNew.Text = SelectionFields(SelIdx).BalanceNew

                Try
                    Select Case SelectionFields(SelIdx).LimitOpt
                        Case "S"
                            qcboLimitOpt.SelectedIndex = 1
                        Case "R"
                            qcboLimitOpt.SelectedIndex = 2
                        Case Else
                            qcboLimitOpt.SelectedIndex = 0
                    End Select

                Catch ex As Exception
                    qcboLimitOpt.SelectedIndex = 0

                End Try

                qcurLimitOld.Text = SelectionFields(SelIdx).LimitOld
                qcurLimitNew.Text = SelectionFields(SelIdx).LimitNew

                Try
                    Select Case SelectionFields(SelIdx).SubjectOpt
                        Case "S"
                            qcboSubjectOpt.SelectedIndex = 1
                        Case "R"
                            qcboSubjectOpt.SelectedIndex = 2
                        Case Else
                            qcboSubjectOpt.SelectedIndex = 0
                    End Select

                Catch ex As Exception
                    qcboSubjectOpt.SelectedIndex = 0

                End Try

                qtxtSubjectOld.Text = SelectionFields(SelIdx).SubjectOld
                qtxtSubjectNew.Text = SelectionFields(SelIdx).SubjectNew

                ' Setting SelectedIndex here raises qcboFreqSchedOpt's SelectedIndexChanged, so
                ' the handler at the top of this file enables or disables the two schedule text
                ' boxes before their text is filled.
                Try
                    Select Case SelectionFields(SelIdx).FreqSchedOpt
                        Case "S"
                            qcboFreqSchedOpt.SelectedIndex = 1
                        Case "R"
                            qcboFreqSchedOpt.SelectedIndex = 2
                        Case Else
                            qcboFreqSchedOpt.SelectedIndex = 0
                    End Select

                Catch ex As Exception
                    qcboFreqSchedOpt.SelectedIndex = 0

                End Try

                qtxtFreqSchedOld.Text = SelectionFields(SelIdx).FreqSchedOld
                qtxtFreqSchedNew.Text = SelectionFields(SelIdx).FreqSchedNew

                ' The display number is one-based: SelIdx 0 shows "1" and the caption "Selection
                ' Number 1", SelIdx 9 shows "10".
                qtxtSelectionNo.Text = CStr(SelIdx + 1)
                grpSelection.Text = "Selection Number " & qtxtSelectionNo.Text

                booLoadingFields = False

        End Select

    End Sub

    ''' <summary>
    ''' Writes the current inputs into SelectionFields(SelIdx), overwriting that entry field by
    ''' field. Nothing is written while booScreenLoaded is False, and nothing for any report tree
    ''' other than the two tested below.
    ''' </summary>
    Private Sub SaveSelectionFields()

        Dim booSavingVolDed, booSecondOpt As Boolean

        Dim strTempOpt As String

        If booScreenLoaded = False Then
            Exit Sub
        End If

        ' The double negative is True only when selTree equals "dedcsbld" or "dedcsbsd"; for every
        ' other tree the entry is left untouched.
        If Not (frmReport.selTree <> "dedcsbld" And frmReport.selTree <> "dedcsbsd") Then
            booSavingVolDed = False

            ' A non-blank value is left-padded with zeros to four characters, so "7" is stored as
            ' "0007"; PadLeft never shortens, so a five-digit value stays as typed. A blank or
            ' spaces-only box stores an empty string.
            If Trim(qtxtVolDed.Text) <> "" Then
                SelectionFields(SelIdx).VolDed = qtxtVolDed.Text.PadLeft(4, "0"c)
                booSavingVolDed = True
            Else
                SelectionFields(SelIdx).VolDed = ""
            End If

            SelectionFields(SelIdx).PlanCode = qtxtPlanCode.Text

            SelectionFields(SelIdx).Code01 = qtxtCode01.Text
            SelectionFields(SelIdx).Code02 = qtxtCode02.Text
            SelectionFields(SelIdx).Code03 = qtxtCode03.Text
            SelectionFields(SelIdx).Code04 = qtxtCode04.Text
            SelectionFields(SelIdx).Code05 = qtxtCode05.Text
            SelectionFields(SelIdx).Code06 = qtxtCode06.Text
            SelectionFields(SelIdx).Code07 = qtxtCode07.Text
            SelectionFields(SelIdx).Code08 = qtxtCode08.Text
            SelectionFields(SelIdx).Code09 = qtxtCode09.Text
            SelectionFields(SelIdx).Code10 = qtxtCode10.Text

            ' The two skip flags get "Y" or "N" only when a VolDed value was saved; otherwise both
            ' are stored empty, which RetrieveSelectionFields later shows as unchecked boxes.
            If booSavingVolDed = True Then
                If qchkSkipIH.Checked = True Then
                    SelectionFields(SelIdx).SkipIH = "Y"
                Else
                    SelectionFields(SelIdx).SkipIH = "N"
                End If

                If qchkSkipFreq.Checked = True Then
                    SelectionFields(SelIdx).SkipFreq = "Y"
                Else
                    SelectionFields(SelIdx).SkipFreq = "N"
                End If
            Else
                SelectionFields(SelIdx).SkipIH = ""
                SelectionFields(SelIdx).SkipFreq = ""
            End If

            ' With no item selected SelectedItem is Nothing and ToString throws; the catch turns
            ' that into an empty code, which falls to Case Else and clears the option and both
            ' values.
            Try
                strTempOpt = Strings.Left(qcboEmployeeOpt.SelectedItem.ToString(), 1)
            Catch Ex As Exception
                strTempOpt = ""
            End Try

            ' "S" keeps only the New value and blanks Old even if the user typed one; "R" keeps
            ' both; any other first letter stores all three fields empty. The same rule applies to
            ' each option group below.
            Select Case strTempOpt
                Case "S"
                    SelectionFields(SelIdx).EmployeeOpt = "S"
                    SelectionFields(SelIdx).EmployeeOld = ""
                    SelectionFields(SelIdx).EmployeeNew = qcurEmployeeNew.Text
                Case "R"
                    SelectionFields(SelIdx).EmployeeOpt = "R"
                    SelectionFields(SelIdx).EmployeeOld = qcurEmployeeOld.Text
                    SelectionFields(SelIdx).EmployeeNew = qcurEmployeeNew.Text
                Case Else
                    SelectionFields(SelIdx).EmployeeOpt = ""
                    SelectionFields(SelIdx).EmployeeOld = ""
                    SelectionFields(SelIdx).EmployeeNew = ""
            End Select

            ' Employer option, read and stored by the same S, R or empty rule as the employee
            ' option.
            Try
                strTempOpt = Strings.Left(qcboEmployerOpt.SelectedItem.ToString(), 1)
            Catch Ex As Exception
                strTempOpt = ""
            End Try

            Select Case strTempOpt
                Case "S"
                    SelectionFields(SelIdx).EmployerOpt = "S"
                    SelectionFields(SelIdx).EmployerOld = ""
                    SelectionFields(SelIdx).EmployerNew = qcurEmployerNew.Text
                Case "R"
                    SelectionFields(SelIdx).EmployerOpt = "R"
                    SelectionFields(SelIdx).EmployerOld = qcurEmployerOld.Text
                    SelectionFields(SelIdx).EmployerNew = qcurEmployerNew.Text
                Case Else
                    SelectionFields(SelIdx).EmployerOpt = ""
                    SelectionFields(SelIdx).EmployerOld = ""
                    SelectionFields(SelIdx).EmployerNew = ""
            End Select

            ' Minimum option: an unreadable selection again becomes an empty code and clears all
            ' three minimum fields.
            Try
                strTempOpt = Strings.Left(qcboMinimumOpt.SelectedItem.ToString(), 1)
            Catch Ex As Exception
                strTempOpt = ""
            End Try

            Select Case strTempOpt
                Case "S"
                    SelectionFields(SelIdx).MinimumOpt = "S"
                    SelectionFields(SelIdx).MinimumOld = ""
                    SelectionFields(SelIdx).MinimumNew = qcurMinimumNew.Text
                Case "R"
                    SelectionFields(SelIdx).MinimumOpt = "R"
                    SelectionFields(SelIdx).MinimumOld = qcurMinimumOld.Text
                    SelectionFields(SelIdx).MinimumNew = qcurMinimumNew.Text
                Case Else
                    SelectionFields(SelIdx).MinimumOpt = ""
                    SelectionFields(SelIdx).MinimumOld = ""
                    SelectionFields(SelIdx).MinimumNew = ""
            End Select

            ' Maximum option follows the same pattern; only the field and control names differ.
            Try
                strTempOpt = Strings.Left(qcboMaximumOpt.SelectedItem.ToString(), 1)
            Catch Ex As Exception
                strTempOpt = ""
            End Try

            Select Case strTempOpt
                Case "S"
                    SelectionFields(SelIdx).MaximumOpt = "S"
                    SelectionFields(SelIdx).MaximumOld = ""
                    SelectionFields(SelIdx).MaximumNew = qcurMaximumNew.Text
                Case "R"
                    SelectionFields(SelIdx).MaximumOpt = "R"
                    SelectionFields(SelIdx).MaximumOld = qcurMaximumOld.Text
                    SelectionFields(SelIdx).MaximumNew = qcurMaximumNew.Text
                Case Else
                    SelectionFields(SelIdx).MaximumOpt = ""
                    SelectionFields(SelIdx).MaximumOld = ""
                    SelectionFields(SelIdx).MaximumNew = ""
            End Select

            ' Balance option: with "S" the Old balance is saved as an empty string regardless of
            ' what is in its box.
            Try
                strTempOpt = Strings.Left(qcboBalanceOpt.SelectedItem.ToString(), 1)
            Catch Ex As Exception
                strTempOpt = ""
            End Try

            Select Case strTempOpt
                Case "S"
                    SelectionFields(SelIdx).BalanceOpt = "S"
                    SelectionFields(SelIdx).BalanceOld = ""
                    SelectionFields(SelIdx).BalanceNew = qcurBalanceNew.Text
                Case "R"
                    SelectionFields(SelIdx).BalanceOpt = "R"
                    SelectionFields(SelIdx).BalanceOld = qcurBalanceOld.Text
                    SelectionFields(SelIdx).BalanceNew = qcurBalanceNew.Text
                Case Else
                    SelectionFields(SelIdx).BalanceOpt = ""
                    SelectionFields(SelIdx).BalanceOld = ""
                    SelectionFields(SelIdx).BalanceNew = ""
            End Select

            ' Limit option, same mapping; loading maps "S" and "R" back to combo indexes 1 and 2.
            Try
                strTempOpt = Strings.Left(qcboLimitOpt.SelectedItem.ToString(), 1)
            Catch Ex As Exception
                strTempOpt = ""
            End Try

            Select Case strTempOpt
                Case "S"
                    SelectionFields(SelIdx).LimitOpt = "S"
                    SelectionFields(SelIdx).LimitOld = ""
                    SelectionFields(SelIdx).LimitNew = qcurLimitNew.Text
                Case "R"
                    SelectionFields(SelIdx).LimitOpt = "R"
                    SelectionFields(SelIdx).LimitOld = qcurLimitOld.Text
                    SelectionFields(SelIdx).LimitNew = qcurLimitNew.Text
                Case Else
                    SelectionFields(SelIdx).LimitOpt = ""
                    SelectionFields(SelIdx).LimitOld = ""
                    SelectionFields(SelIdx).LimitNew = ""
            End Select

            ' Subject option uses plain text boxes rather than the currency inputs used for the
            ' amounts above.
            Try
                strTempOpt = Strings.Left(qcboSubjectOpt.SelectedItem.ToString(), 1)
            Catch Ex As Exception
                strTempOpt = ""
            End Try

            Select Case strTempOpt
                Case "S"
                    SelectionFields(SelIdx).SubjectOpt = "S"
                    SelectionFields(SelIdx).SubjectOld = ""
                    SelectionFields(SelIdx).SubjectNew = qtxtSubjectNew.Text()
                Case "R"
                    SelectionFields(SelIdx).SubjectOpt = "R"
                    SelectionFields(SelIdx).SubjectOld = qtxtSubjectOld.Text()
                    SelectionFields(SelIdx).SubjectNew = qtxtSubjectNew.Text()
                Case Else
                    SelectionFields(SelIdx).SubjectOpt = ""
                    SelectionFields(SelIdx).SubjectOld = ""
                    SelectionFields(SelIdx).SubjectNew = ""
            End Select

            ' Frequency schedule option: its text boxes are the ones the SelectedIndexChanged
            ' handler enables, and the "S" branch saves only New, matching that handler's state.
            Try
                strTempOpt = Strings.Left(qcboFreqSchedOpt.SelectedItem.ToString(), 1)
            Catch Ex As Exception
                strTempOpt = ""
            End Try

            Select Case strTempOpt
                Case "S"
                    SelectionFields(SelIdx).FreqSchedOpt = "S"
                    SelectionFields(SelIdx).FreqSchedOld = ""
                    SelectionFields(SelIdx).FreqSchedNew = qtxtFreqSchedNew.Text
                Case "R"
                    SelectionFields(SelIdx).FreqSchedOpt = "R"
                    SelectionFields(SelIdx).FreqSchedOld = qtxtFreqSchedOld.Text
                    SelectionFields(SelIdx).FreqSchedNew = qtxtFreqSchedNew.Text
                Case Else
                    SelectionFields(SelIdx).FreqSchedOpt = ""
                    SelectionFields(SelIdx).FreqSchedOld = ""
                    SelectionFields(SelIdx).FreqSchedNew = ""
            End Select

        End If

    End Sub

    ''' <summary>
    ''' Filters typed characters for VolDed and the ten code boxes so only the digits 0 to 9 and
    ''' backspace reach the text.
    ''' </summary>
    Private Sub NumericKeyPressCheck(sender As Object, e As Windows.Forms.KeyPressEventArgs) _
    Handles qtxtVolDed.KeyPress, qtxtCode01.KeyPress, qtxtCode02.KeyPress, qtxtCode03.KeyPress, qtxtCode04.KeyPress, _
            qtxtCode05.KeyPress, qtxtCode06.KeyPress, qtxtCode07.KeyPress, qtxtCode08.KeyPress, qtxtCode09.KeyPress, _
            qtxtCode10.KeyPress

        ' Character codes outside 48 to 57, the ASCII range for "0" to "9", are marked handled so
        ' the text box discards them; this also blocks control characters such as the one Ctrl+C
        ' produces.
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then e.Handled = True
        ' Backspace, code 8, is re-allowed after the first test rejects it, so this line must stay
        ' after that one for deleting to work.
        If Asc(e.KeyChar) = 8 Then e.Handled = False
    End Sub


End Class
