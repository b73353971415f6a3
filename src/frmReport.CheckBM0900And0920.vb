' Validates the selection fields on BM0900 and BM0920 before the report runs, using two private
' functions of frmReport. Each function checks its fields in a fixed order and stops at the first
' broken rule. At that point it shows a message through DisplayMsg, moves focus to the field to
' correct, and returns True. A return of False, the Boolean default, means every check passed.
' CheckBm0900 also writes to BM0900's deduction boxes, filling the blank end of each range from
' the other end, so callers see the completed ranges afterwards.
Imports QSSNETBase.Enums
Imports QSSNETBase.Utility
Imports QSSNETControls.QvcsButtonBase

Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns True on the first validation error and False when all checks pass, so a caller
    ''' should treat True as "do not continue". Plan levels 1 to 10 are checked first. Deduction
    ''' ranges are checked only when the selected Deductions Are item is tagged R. Field order
    ''' decides which error surfaces: if levels 3 and 7 both lack plans, only plan 3 is reported.
    ''' </summary>
    Private Function CheckBm0900() As Boolean
        ' ### Begin Tab Nav "Deducation Selection Control Block"
        If Trim(BM0900.qtxtLevel1.Text) <> "" Then
            If Trim(BM0900.qtxtPlan1.Text) = "" Then
                ' Assigning to the function name sets the return value, and Exit Function then
                ' skips every later check, so one call shows at most one message.
                CheckBm0900 = True
                ' TabDedSel is selected before the plan box is given focus. Focus only succeeds on
                ' a control that is visible and enabled, so the field must be showable by the time
                ' Focus runs.
                BM0900.TabDedSel.Select()
                Call DisplayMsg("If Plan Level is entered, Plan Code must be entered.")
                Call BM0900.qtxtPlan1.Focus()
                Exit Function
            End If
        End If

        ' The same level-needs-plan rule repeats for pairs 2 through 10, and each pair focuses its
        ' own plan box.
        If Trim(BM0900.qtxtLevel2.Text) <> "" Then
            If Trim(BM0900.qtxtPlan2.Text) = "" Then
                CheckBm0900 = True
                BM0900.TabDedSel.Select()
                Call DisplayMsg("If Plan Level is entered, Plan Code must be entered.")
                Call BM0900.qtxtPlan2.Focus()
                Exit Function
            End If
        End If

        If Trim(BM0900.qtxtLevel3.Text) <> "" Then
            If Trim(BM0900.qtxtPlan3.Text) = "" Then
                CheckBm0900 = True
                BM0900.TabDedSel.Select()
                Call DisplayMsg("If Plan Level is entered, Plan Code must be entered.")
                Call BM0900.qtxtPlan3.Focus()
                Exit Function
            End If
        End If

        If Trim(BM0900.qtxtLevel4.Text) <> "" Then
            If Trim(BM0900.qtxtPlan4.Text) = "" Then
                CheckBm0900 = True
                BM0900.TabDedSel.Select()
                Call DisplayMsg("If Plan Level is entered, Plan Code must be entered.")
                Call BM0900.qtxtPlan4.Focus()
                Exit Function
            End If
        End If

        If Trim(BM0900.qtxtLevel5.Text) <> "" Then
            If Trim(BM0900.qtxtPlan5.Text) = "" Then
                CheckBm0900 = True
                BM0900.TabDedSel.Select()
                Call DisplayMsg("If Plan Level is entered, Plan Code must be entered.")
                Call BM0900.qtxtPlan5.Focus()
                Exit Function
            End If
        End If

        If Trim(BM0900.qtxtLevel6.Text) <> "" Then
            If Trim(BM0900.qtxtPlan6.Text) = "" Then
                CheckBm0900 = True
                BM0900.TabDedSel.Select()
                Call DisplayMsg("If Plan Level is entered, Plan Code must be entered.")
                Call BM0900.qtxtPlan6.Focus()
                Exit Function
            End If
        End If

        If Trim(BM0900.qtxtLevel7.Text) <> "" Then
            If Trim(BM0900.qtxtPlan7.Text) = "" Then
                CheckBm0900 = True
                BM0900.TabDedSel.Select()
                Call DisplayMsg("If Plan Level is entered, Plan Code must be entered.")
                Call BM0900.qtxtPlan7.Focus()
                Exit Function
            End If
        End If

        If Trim(BM0900.qtxtLevel8.Text) <> "" Then
            If Trim(BM0900.qtxtPlan8.Text) = "" Then
                CheckBm0900 = True
                BM0900.TabDedSel.Select()
                Call DisplayMsg("If Plan Level is entered, Plan Code must be entered.")
                Call BM0900.qtxtPlan8.Focus()
                Exit Function
            End If
        End If

        If Trim(BM0900.qtxtLevel9.Text) <> "" Then
            If Trim(BM0900.qtxtPlan9.Text) = "" Then
                CheckBm0900 = True
                BM0900.TabDedSel.Select()
                Call DisplayMsg("If Plan Level is entered, Plan Code must be entered.")
                Call BM0900.qtxtPlan9.Focus()
                Exit Function
            End If
        End If

        If Trim(BM0900.qtxtLevel10.Text) <> "" Then
            If Trim(BM0900.qtxtPlan10.Text) = "" Then
                CheckBm0900 = True
                BM0900.TabDedSel.Select()
                Call DisplayMsg("If Plan Level is entered, Plan Code must be entered.")
                Call BM0900.qtxtPlan10.Focus()
                Exit Function
            End If
        End If

        ' With any tag other than R the deduction boxes are left untouched, and the function
        ' returns False if the plan checks passed. Boxes pair as From/To: 1 and 2, 3 and 4, up to
        ' 19 and 20.
        If BM0900.qcmbDeductionsAre.ListItemTag(BM0900.qcmbDeductionsAre.SelectedIndex).ToString = "R" Then  ' Range

            ' When only one end of a range is filled, it is copied to the other end, so a single
            ' code becomes a one-value range. For example, From blank and To "ABC" gives From
            ' "ABC" and To "ABC". The copy keeps the untrimmed text. When both ends are blank
            ' nothing is copied, and the pair passes because blank is not less than blank.
            If Trim(BM0900.qtxtDeduction1.Text) = "" Then
                If Trim(BM0900.qtxtDeduction2.Text) <> "" Then
                    BM0900.qtxtDeduction1.Text = BM0900.qtxtDeduction2.Text
                End If
            End If

            ' This step runs after the From copy, so at most one of the two copies takes effect
            ' for a pair.
            If Trim(BM0900.qtxtDeduction2.Text) = "" Then
                If Trim(BM0900.qtxtDeduction1.Text) <> "" Then
                    BM0900.qtxtDeduction2.Text = BM0900.qtxtDeduction1.Text
                End If
            End If

            ' The two ends are compared as text, character by character, under the project's
            ' Option Compare setting. From "B" with To "A" is rejected, while From "A" with To "A"
            ' passes.
            If BM0900.qtxtDeduction2.Text < BM0900.qtxtDeduction1.Text Then
                BM0900.TabDedSel.Select()
                CheckBm0900 = True
                Call DisplayMsg("Deduction To may not be less than Deduction From")
                ' Focus goes to the To box, which is the end the message names, even when the From
                ' value is the one entered wrongly.
                Call BM0900.qtxtDeduction2.Focus()
                Exit Function
            End If


            ' Pairs 3/4 through 19/20 repeat the fill-then-compare steps. Because an earlier pair
            ' exits on error, a later pair's blank end is filled only if every earlier pair
            ' passed.
            If Trim(BM0900.qtxtDeduction3.Text) = "" Then
                If Trim(BM0900.qtxtDeduction4.Text) <> "" Then
                    BM0900.qtxtDeduction3.Text = BM0900.qtxtDeduction4.Text
                End If
            End If

            If Trim(BM0900.qtxtDeduction4.Text) = "" Then
                If Trim(BM0900.qtxtDeduction3.Text) <> "" Then
                    BM0900.qtxtDeduction4.Text = BM0900.qtxtDeduction3.Text
                End If
            End If

            If BM0900.qtxtDeduction4.Text < BM0900.qtxtDeduction3.Text Then
                CheckBm0900 = True
                BM0900.TabDedSel.Select()
                Call DisplayMsg("Deduction To may not be less than Deduction From")
                Call BM0900.qtxtDeduction4.Focus()
                Exit Function
            End If


            If Trim(BM0900.qtxtDeduction5.Text) = "" Then
                If Trim(BM0900.qtxtDeduction6.Text) <> "" Then
                    BM0900.qtxtDeduction5.Text = BM0900.qtxtDeduction6.Text
                End If
            End If

            If Trim(BM0900.qtxtDeduction6.Text) = "" Then
                If Trim(BM0900.qtxtDeduction5.Text) <> "" Then
                    BM0900.qtxtDeduction6.Text = BM0900.qtxtDeduction5.Text
                End If
            End If

            If BM0900.qtxtDeduction6.Text < BM0900.qtxtDeduction5.Text Then
                CheckBm0900 = True
                BM0900.TabDedSel.Select()
                Call DisplayMsg("Deduction To may not be less than Deduction From")
                Call BM0900.qtxtDeduction6.Focus()
                Exit Function
            End If


            If Trim(BM0900.qtxtDeduction7.Text) = "" Then
                If Trim(BM0900.qtxtDeduction8.Text) <> "" Then
                    BM0900.qtxtDeduction7.Text = BM0900.qtxtDeduction8.Text
                End If
            End If

            If Trim(BM0900.qtxtDeduction8.Text) = "" Then
                If Trim(BM0900.qtxtDeduction7.Text) <> "" Then
                    BM0900.qtxtDeduction8.Text = BM0900.qtxtDeduction7.Text
                End If
            End If

            If BM0900.qtxtDeduction8.Text < BM0900.qtxtDeduction7.Text Then
                CheckBm0900 = True
                BM0900.TabDedSel.Select()
                Call DisplayMsg("Deduction To may not be less than Deduction From")
                Call BM0900.qtxtDeduction8.Focus()
                Exit Function
            End If


            If Trim(BM0900.qtxtDeduction9.Text) = "" Then
                If Trim(BM0900.qtxtDeduction10.Text) <> "" Then
                    BM0900.qtxtDeduction9.Text = BM0900.qtxtDeduction10.Text
                End If
            End If

            If Trim(BM0900.qtxtDeduction10.Text) = "" Then
                If Trim(BM0900.qtxtDeduction9.Text) <> "" Then
                    BM0900.qtxtDeduction10.Text = BM0900.qtxtDeduction9.Text
                End If
            End If

            If BM0900.qtxtDeduction10.Text < BM0900.qtxtDeduction9.Text Then
                CheckBm0900 = True
                BM0900.TabDedSel.Select()
                Call DisplayMsg("Deduction To may not be less than Deduction From")
                Call BM0900.qtxtDeduction10.Focus()
                Exit Function
            End If


            If Trim(BM0900.qtxtDeduction11.Text) = "" Then
                If Trim(BM0900.qtxtDeduction12.Text) <> "" Then
                    BM0900.qtxtDeduction11.Text = BM0900.qtxtDeduction12.Text
                End If
            End If

            If Trim(BM0900.qtxtDeduction12.Text) = "" Then
                If Trim(BM0900.qtxtDeduction11.Text) <> "" Then
                    BM0900.qtxtDeduction12.Text = BM0900.qtxtDeduction11.Text
                End If
            End If

            If BM0900.qtxtDeduction12.Text < BM0900.qtxtDeduction11.Text Then
                CheckBm0900 = True
                BM0900.TabDedSel.Select()
                Call DisplayMsg("Deduction To may not be less than Deduction From")
                Call BM0900.qtxtDeduction12.Focus()
                Exit Function
            End If


            If Trim(BM0900.qtxtDeduction13.Text) = "" Then
                If Trim(BM0900.qtxtDeduction14.Text) <> "" Then
                    BM0900.qtxtDeduction13.Text = BM0900.qtxtDeduction14.Text
                End If
            End If

            If Trim(BM0900.qtxtDeduction14.Text) = "" Then
                If Trim(BM0900.qtxtDeduction13.Text) <> "" Then
                    BM0900.qtxtDeduction14.Text = BM0900.qtxtDeduction13.Text
                End If
            End If

            If BM0900.qtxtDeduction14.Text < BM0900.qtxtDeduction13.Text Then
                CheckBm0900 = True
                BM0900.TabDedSel.Select()
                Call DisplayMsg("Deduction To may not be less than Deduction From")
                Call BM0900.qtxtDeduction14.Focus()
                Exit Function
            End If


            If Trim(BM0900.qtxtDeduction15.Text) = "" Then
                If Trim(BM0900.qtxtDeduction16.Text) <> "" Then
                    BM0900.qtxtDeduction15.Text = BM0900.qtxtDeduction16.Text
                End If
            End If

            If Trim(BM0900.qtxtDeduction16.Text) = "" Then
                If Trim(BM0900.qtxtDeduction15.Text) <> "" Then
                    BM0900.qtxtDeduction16.Text = BM0900.qtxtDeduction15.Text
                End If
            End If

            If BM0900.qtxtDeduction16.Text < BM0900.qtxtDeduction15.Text Then
                CheckBm0900 = True
                BM0900.TabDedSel.Select()
                Call DisplayMsg("Deduction To may not be less than Deduction From")
                Call BM0900.qtxtDeduction16.Focus()
                Exit Function
            End If


            If Trim(BM0900.qtxtDeduction17.Text) = "" Then
                If Trim(BM0900.qtxtDeduction18.Text) <> "" Then
                    BM0900.qtxtDeduction17.Text = BM0900.qtxtDeduction18.Text
                End If
            End If

            If Trim(BM0900.qtxtDeduction18.Text) = "" Then
                If Trim(BM0900.qtxtDeduction17.Text) <> "" Then
                    BM0900.qtxtDeduction18.Text = BM0900.qtxtDeduction17.Text
                End If
            End If

            If BM0900.qtxtDeduction18.Text < BM0900.qtxtDeduction17.Text Then
                CheckBm0900 = True
                BM0900.TabDedSel.Select()
                Call DisplayMsg("Deduction To may not be less than Deduction From")
                Call BM0900.qtxtDeduction18.Focus()
                Exit Function
            End If


            If Trim(BM0900.qtxtDeduction19.Text) = "" Then
                If Trim(BM0900.qtxtDeduction20.Text) <> "" Then
                    BM0900.qtxtDeduction19.Text = BM0900.qtxtDeduction20.Text
                End If
            End If

            If Trim(BM0900.qtxtDeduction20.Text) = "" Then
                If Trim(BM0900.qtxtDeduction19.Text) <> "" Then
                    BM0900.qtxtDeduction20.Text = BM0900.qtxtDeduction19.Text
                End If
            End If

            ' This is the last pair. If it passes, control falls through to End Function and the
            ' function returns False.
            If BM0900.qtxtDeduction20.Text < BM0900.qtxtDeduction19.Text Then
                CheckBm0900 = True
                BM0900.TabDedSel.Select()
                Call DisplayMsg("Deduction To may not be less than Deduction From")
                Call BM0900.qtxtDeduction20.Focus()
                Exit Function
            End If
        End If
    End Function

    ''' <summary>
    ''' Returns True on the first error and False otherwise, like CheckBm0900, but it covers five
    ''' plan levels and two amounts. The checks form one If/ElseIf chain, so at most one branch
    ''' runs. Unlike CheckBm0900, it selects no tab before setting focus and changes no field text.
    ''' </summary>
    Private Function CheckBm0920() As Boolean
        ' ### Begin Tab Nav "Tally Select Control Block"
        If Trim(BM0920.qtxtLevel1.Text) <> "" AndAlso Trim(BM0920.qtxtPlan1.Text) = "" Then
            ' Level/plan pairs 1 to 5 follow the same rule as in CheckBm0900: a filled level needs
            ' a filled plan.
            CheckBm0920 = True
            Call DisplayMsg("If Plan Level is entered, Plan Code must be entered.")
            Call BM0920.qtxtPlan1.Focus()
            Exit Function
        ElseIf Trim(BM0920.qtxtLevel2.Text) <> "" AndAlso Trim(BM0920.qtxtPlan2.Text) = "" Then
            CheckBm0920 = True
            Call DisplayMsg("If Plan Level is entered, Plan Code must be entered.")
            Call BM0920.qtxtPlan2.Focus()
            Exit Function
        ElseIf Trim(BM0920.qtxtLevel3.Text) <> "" AndAlso Trim(BM0920.qtxtPlan3.Text) = "" Then
            CheckBm0920 = True
            Call DisplayMsg("If Plan Level is entered, Plan Code must be entered.")
            Call BM0920.qtxtPlan3.Focus()
            Exit Function
        ElseIf Trim(BM0920.qtxtLevel4.Text) <> "" AndAlso Trim(BM0920.qtxtPlan4.Text) = "" Then
            CheckBm0920 = True
            Call DisplayMsg("If Plan Level is entered, Plan Code must be entered.")
            Call BM0920.qtxtPlan4.Focus()
            Exit Function
        ElseIf Trim(BM0920.qtxtLevel5.Text) <> "" AndAlso Trim(BM0920.qtxtPlan5.Text) = "" Then
            CheckBm0920 = True
            Call DisplayMsg("If Plan Level is entered, Plan Code must be entered.")
            Call BM0920.qtxtPlan5.Focus()
            Exit Function
        ElseIf Trim(BM0920.qtxtEmployeeAmt.Text) <> "" AndAlso CDbl(BM0920.qtxtEmployeeAmt.Text) > 999999.99 Then
            CheckBm0920 = True
            Call DisplayMsg("Employee amount may not be greater than 999999.99.")
            Call BM0920.qtxtEmployeeAmt.Focus()
            Exit Function
        ElseIf Trim(BM0920.qtxtEmployerAmt.Text) <> "" AndAlso CDbl(BM0920.qtxtEmployerAmt.Text) > 999999.99 Then
            CheckBm0920 = True
            Call DisplayMsg("Employer amount may not be greater than 999999.99.")
            Call BM0920.qtxtEmployerAmt.Focus()
            Exit Function
        ElseIf Trim(BM0920.qtxtEmployeeAmt.Text) <> "" AndAlso BM0920.qcmbEmployeeAmt.ListItemTag(BM0920.qcmbEmployeeAmt.SelectedIndex).ToString = " " Then
            CheckBm0920 = True
            Call DisplayMsg("If Employee Amount is entered, Amount Type must be entered.")
            ' Focus goes to the combo rather than the amount box, since the type is what must be
            ' supplied.
            Call BM0920.qcmbEmployeeAmt.Focus()
            Exit Function
        ElseIf Trim(BM0920.qtxtEmployerAmt.Text) <> "" AndAlso BM0920.qcmbEmployerAmt.ListItemTag(BM0920.qcmbEmployerAmt.SelectedIndex).ToString = " " Then
            CheckBm0920 = True
            Call DisplayMsg("If Employer Amount is entered, Amount Type must be entered.")
            Call BM0920.qcmbEmployerAmt.Focus()
            Exit Function
        End If

    End Function
End Class
