' Validates ten old-plan/new-plan pairs of text boxes on the BM0810 panel and returns True when
' any entry breaks a rule, False when all pass. CheckBm0810 reads the boxes directly from the form
' and runs two passes. The first pass checks each row on its own, and the second compares rows
' against each other for chains and repeats. It never returns early, so every failure found calls
' DisplayMsg in turn. CheckBm0820 performs no checks and returns False.
#Region " Imports "

Imports System.Data.SqlClient
Imports QSSNETBase
Imports QSSNETShared
Imports TELTANORNetDatabases.TELTANORSubs
Imports TELTANORNetRestClients.TELTANORSubs


#End Region

Partial Public Class frmReport
    Inherits Form

#Region " Methods "


#Region " Report - Non-Trans "

#Region " Report Screen Validation "

    ''' <summary>
    ''' True means invalid. The function's value starts as False, and a failing check only ever sets
    ''' it to True, so a later check that passes cannot clear an earlier error. Because nothing
    ''' exits early, several messages can appear in one call, and keyboard focus ends on the Old
    ''' Plan box of the last row that failed a one-sided check.
    ''' </summary>
    Private Function CheckBm0810() As Boolean

        ' These are loop counters for the cross-row pass near the end. intctr picks a row, and
        ' intctr2 walks only the rows after it.
        Dim intctr As Integer
        Dim intctr2 As Integer

        ' These are the row 1 rules: a New Plan needs an Old Plan, the two may not match, and an
        ' Old Plan needs a New Plan. A box is blank when its text is empty after Trim, so a box
        ' holding only spaces counts as blank.
        If Trim(BM0810.qtxtPlanTo1.Text) <> "" Then
            If Trim(BM0810.qtxtPlan1.Text) = "" Then
                CheckBm0810 = True
                DisplayMsg("If New Plan is entered, Old Plan must be entered.")
                BM0810.qtxtPlan1.Focus()
            ElseIf BM0810.qtxtPlanTo1.Text = BM0810.qtxtPlan1.Text Then
                CheckBm0810 = True
                DisplayMsg("New Plan may not be equal to Old Plan.")
            End If
        End If
        ' This test runs separately from the one above. It needs the New Plan blank while the
        ' first test needs it filled, so at most one of the two one-sided messages fires for a
        ' row.
        If Trim(BM0810.qtxtPlan1.Text) <> "" AndAlso Trim(BM0810.qtxtPlanTo1.Text) = "" Then
            CheckBm0810 = True
            DisplayMsg("If Old Plan is entered, New Plan must be entered.")
            BM0810.qtxtPlan1.Focus()
        End If

        '------------------------------------------------------

        If Trim(BM0810.qtxtPlanTo2.Text) <> "" Then
            ' Row 2 follows the same three rules, reading qtxtPlan2 and qtxtPlanTo2. Rows 3 to 10
            ' below differ only in that digit.
            If Trim(BM0810.qtxtPlan2.Text) = "" Then
                CheckBm0810 = True
                DisplayMsg("If New Plan is entered, Old Plan must be entered.")
                BM0810.qtxtPlan2.Focus()
            ElseIf BM0810.qtxtPlanTo2.Text = BM0810.qtxtPlan2.Text Then
                CheckBm0810 = True
                DisplayMsg("New Plan may not be equal to Old Plan.")
            End If
        End If
        If Trim(BM0810.qtxtPlan2.Text) <> "" AndAlso Trim(BM0810.qtxtPlanTo2.Text) = "" Then
            CheckBm0810 = True
            DisplayMsg("If Old Plan is entered, New Plan must be entered.")
            BM0810.qtxtPlan2.Focus()
        End If

        '--------------------------------------------------------

        If Trim(BM0810.qtxtPlanTo3.Text) <> "" Then
            If Trim(BM0810.qtxtPlan3.Text) = "" Then
                CheckBm0810 = True
                DisplayMsg("If New Plan is entered, Old Plan must be entered.")
                BM0810.qtxtPlan3.Focus()
            ElseIf BM0810.qtxtPlanTo3.Text = BM0810.qtxtPlan3.Text Then
                CheckBm0810 = True
                DisplayMsg("New Plan may not be equal to Old Plan.")
            End If
        End If
        If Trim(BM0810.qtxtPlan3.Text) <> "" AndAlso Trim(BM0810.qtxtPlanTo3.Text) = "" Then
            CheckBm0810 = True
            DisplayMsg("If Old Plan is entered, New Plan must be entered.")
            BM0810.qtxtPlan3.Focus()
        End If

        '--------------------------------------------------------

        If Trim(BM0810.qtxtPlanTo4.Text) <> "" Then
            If Trim(BM0810.qtxtPlan4.Text) = "" Then
                CheckBm0810 = True
                DisplayMsg("If New Plan is entered, Old Plan must be entered.")
                BM0810.qtxtPlan4.Focus()
            ElseIf BM0810.qtxtPlanTo4.Text = BM0810.qtxtPlan4.Text Then
                CheckBm0810 = True
                DisplayMsg("New Plan may not be equal to Old Plan.")
            End If
        End If
        If Trim(BM0810.qtxtPlan4.Text) <> "" AndAlso Trim(BM0810.qtxtPlanTo4.Text) = "" Then
            CheckBm0810 = True
            DisplayMsg("If Old Plan is entered, New Plan must be entered.")
            BM0810.qtxtPlan4.Focus()
        End If

        '---------------------------------------------------------


        If Trim(BM0810.qtxtPlanTo5.Text) <> "" Then
            If Trim(BM0810.qtxtPlan5.Text) = "" Then
                CheckBm0810 = True
                DisplayMsg("If New Plan is entered, Old Plan must be entered.")
                BM0810.qtxtPlan5.Focus()
            ElseIf BM0810.qtxtPlanTo5.Text = BM0810.qtxtPlan5.Text Then
                CheckBm0810 = True
                DisplayMsg("New Plan may not be equal to Old Plan.")
            End If
        End If
        If Trim(BM0810.qtxtPlan5.Text) <> "" AndAlso Trim(BM0810.qtxtPlanTo5.Text) = "" Then
            CheckBm0810 = True
            DisplayMsg("If Old Plan is entered, New Plan must be entered.")
            BM0810.qtxtPlan5.Focus()
        End If


        '------------------------------------------------------------

        If Trim(BM0810.qtxtPlanTo6.Text) <> "" Then
            If Trim(BM0810.qtxtPlan6.Text) = "" Then
                CheckBm0810 = True
                DisplayMsg("If New Plan is entered, Old Plan must be entered.")
                BM0810.qtxtPlan6.Focus()
            ElseIf BM0810.qtxtPlanTo6.Text = BM0810.qtxtPlan6.Text Then
                CheckBm0810 = True
                DisplayMsg("New Plan may not be equal to Old Plan.")
            End If
        End If
        If Trim(BM0810.qtxtPlan6.Text) <> "" AndAlso Trim(BM0810.qtxtPlanTo6.Text) = "" Then
            CheckBm0810 = True
            DisplayMsg("If Old Plan is entered, New Plan must be entered.")
            BM0810.qtxtPlan6.Focus()
        End If


        '------------------------------------------------------

        If Trim(BM0810.qtxtPlanTo7.Text) <> "" Then
            If Trim(BM0810.qtxtPlan7.Text) = "" Then
                CheckBm0810 = True
                DisplayMsg("If New Plan is entered, Old Plan must be entered.")
                BM0810.qtxtPlan7.Focus()
            ElseIf BM0810.qtxtPlanTo7.Text = BM0810.qtxtPlan7.Text Then
                CheckBm0810 = True
                DisplayMsg("New Plan may not be equal to Old Plan.")
            End If
        End If
        If Trim(BM0810.qtxtPlan7.Text) <> "" AndAlso Trim(BM0810.qtxtPlanTo7.Text) = "" Then
            CheckBm0810 = True
            DisplayMsg("If Old Plan is entered, New Plan must be entered.")
            BM0810.qtxtPlan7.Focus()
        End If

        '--------------------------------------------------------

        If Trim(BM0810.qtxtPlanTo8.Text) <> "" Then
            If Trim(BM0810.qtxtPlan8.Text) = "" Then
                CheckBm0810 = True
                DisplayMsg("If New Plan is entered, Old Plan must be entered.")
                BM0810.qtxtPlan8.Focus()
            ElseIf BM0810.qtxtPlanTo8.Text = BM0810.qtxtPlan8.Text Then
                CheckBm0810 = True
                DisplayMsg("New Plan may not be equal to Old Plan.")
            End If
        End If
        If Trim(BM0810.qtxtPlan8.Text) <> "" AndAlso Trim(BM0810.qtxtPlanTo8.Text) = "" Then
            CheckBm0810 = True
            DisplayMsg("If Old Plan is entered, New Plan must be entered.")
            BM0810.qtxtPlan8.Focus()
        End If

        '------------------------------------------------------

        If Trim(BM0810.qtxtPlanTo9.Text) <> "" Then
            If Trim(BM0810.qtxtPlan9.Text) = "" Then
                CheckBm0810 = True
                DisplayMsg("If New Plan is entered, Old Plan must be entered.")
                BM0810.qtxtPlan9.Focus()
            ElseIf BM0810.qtxtPlanTo9.Text = BM0810.qtxtPlan9.Text Then
                CheckBm0810 = True
                DisplayMsg("New Plan may not be equal to Old Plan.")
            End If
        End If
        If Trim(BM0810.qtxtPlan9.Text) <> "" AndAlso Trim(BM0810.qtxtPlanTo9.Text) = "" Then
            CheckBm0810 = True
            DisplayMsg("If Old Plan is entered, New Plan must be entered.")
            BM0810.qtxtPlan9.Focus()
        End If


        '---------------------------------------------------------

        If Trim(BM0810.qtxtPlanTo10.Text) <> "" Then
            ' Row 10 is the last pair. The arrays below hold exactly these ten rows.
            If Trim(BM0810.qtxtPlan10.Text) = "" Then
                CheckBm0810 = True
                DisplayMsg("If New Plan is entered, Old Plan must be entered.")
                BM0810.qtxtPlan10.Focus()
            ElseIf BM0810.qtxtPlanTo10.Text = BM0810.qtxtPlan10.Text Then
                CheckBm0810 = True
                DisplayMsg("New Plan may not be equal to Old Plan.")
            End If
        End If
        If Trim(BM0810.qtxtPlan10.Text) <> "" AndAlso Trim(BM0810.qtxtPlanTo10.Text) = "" Then
            CheckBm0810 = True
            DisplayMsg("If Old Plan is entered, New Plan must be entered.")
            BM0810.qtxtPlan10.Focus()
        End If

        '-----------------------------------------------------

        ' Checking to ensure that user is not trying to change into an already existing plan code or vice versa
        'Array strings are loaded, then evaluated for duplicates.

        Dim strOld(10) As String
        ' Both arrays are declared with upper bound 10, which gives eleven slots. Only indexes 0
        ' to 9 are filled, and the loops never read index 10. The raw, untrimmed text is stored,
        ' so the comparisons below are exact.
        Dim strNew(10) As String

        ' Row n goes to index n-1, so strOld(i) and strNew(i) always describe the same row.
        strOld(0) = BM0810.qtxtPlan1.Text
        strOld(1) = BM0810.qtxtPlan2.Text
        strOld(2) = BM0810.qtxtPlan3.Text
        strOld(3) = BM0810.qtxtPlan4.Text
        strOld(4) = BM0810.qtxtPlan5.Text
        strOld(5) = BM0810.qtxtPlan6.Text
        strOld(6) = BM0810.qtxtPlan7.Text
        strOld(7) = BM0810.qtxtPlan8.Text
        strOld(8) = BM0810.qtxtPlan9.Text
        strOld(9) = BM0810.qtxtPlan10.Text

        strNew(0) = BM0810.qtxtPlanTo1.Text
        strNew(1) = BM0810.qtxtPlanTo2.Text
        strNew(2) = BM0810.qtxtPlanTo3.Text
        strNew(3) = BM0810.qtxtPlanTo4.Text
        strNew(4) = BM0810.qtxtPlanTo5.Text
        strNew(5) = BM0810.qtxtPlanTo6.Text
        strNew(6) = BM0810.qtxtPlanTo7.Text
        strNew(7) = BM0810.qtxtPlanTo8.Text
        strNew(8) = BM0810.qtxtPlanTo9.Text
        strNew(9) = BM0810.qtxtPlanTo10.Text

        ' Each unordered pair of rows is visited once, with intctr below intctr2. Both cross
        ' directions are tested inside, so a chain is caught whichever of its two rows comes
        ' first.
        For intctr = 0 To 9

            For intctr2 = intctr + 1 To 9

                ' For example, take row 1 A to B and row 2 B to C. At intctr 0 and intctr2 1,
                ' strOld(0) "A" differs from strNew(1) "C". Then strNew(0) "B" equals strOld(1)
                ' "B", so the second branch reports "Already changed to B". The Trim guards stop
                ' blank rows from matching each other. Because of ElseIf, only the first rule that
                ' matches is reported for a pair.
                If strOld(intctr) = strNew(intctr2) And Trim(strOld(intctr)) <> "" Then
                    CheckBm0810 = True
                    DisplayMsg("Already changed to " & strNew(intctr2) & ", it cannot change back.")
                    ' Exit For leaves only the inner loop. Each row therefore reports at most one
                    ' conflict, and the outer loop moves on to the next row.
                    Exit For
                ElseIf strNew(intctr) = strOld(intctr2) And Trim(strNew(intctr)) <> "" Then
                    CheckBm0810 = True
                    DisplayMsg("Already changed to " & strNew(intctr) & ", it cannot change back.")
                    Exit For
                ElseIf strOld(intctr) = strOld(intctr2) And Trim(strOld(intctr)) <> "" Then
                    CheckBm0810 = True
                    DisplayMsg("Already changed plan " & strOld(intctr) & ", duplicates are not allowed.")
                    Exit For
                End If

            Next

            'Exit For is encountered in inner loop once a duplicate is found, go to next loop
        Next

    End Function

    ''' <summary>
    ''' The function performs no checks and always returns False, so it never reports an error for
    ''' BM0820.
    ''' </summary>
    Private Function CheckBm0820() As Boolean

        Return False

    End Function

#End Region

#End Region

#End Region


End Class
