' Two validation functions for the report form check text boxes on BM0830 and BM0850. Each returns
' True when at least one rule failed and False when none did. Each failing rule shows its own
' message through DisplayMsg and moves focus. Later rules still run after a failure, so one call
' can show several messages, and focus ends on the control of the last rule that failed. A field
' counts as blank when it is empty after Trim.
Imports QSSNETBase
Imports QSSNETShared
Imports QSSNETControls
Partial Public Class frmReport
    Inherits System.Windows.Forms.Form

#Region "Validations"
    Private Function CheckBm0830() As Boolean

        ' The function name is the return variable. It starts False and is only ever set to True,
        ' so any single failing row makes the whole result True.
        CheckBm0830 = False
        ' Whitespace-only text is trimmed away, so "   " in PlanTo1 counts as blank and does not
        ' trigger this rule.
        If Trim(BM0830.qtxtPlanTo1.Text) <> "" AndAlso Trim(BM0830.qtxtPlan1.Text) = "" Then
            CheckBm0830 = True
            DisplayMsg("If Plan Add is entered, Plan Have must be entered.")
            BM0830.qtxtPlan1.Focus()
        End If

        ' This is the reverse case of the row 1 rule, so a row with only one side filled fails
        ' exactly one of the two checks.
        If Trim(BM0830.qtxtPlan1.Text) <> "" AndAlso Trim(BM0830.qtxtPlanTo1.Text) = "" Then
            CheckBm0830 = True
            DisplayMsg("If Plan Have is entered, Plan Add must be entered.")
            BM0830.qtxtPlan1.Focus()
        End If

        If Trim(BM0830.qtxtPlanTo2.Text) <> "" AndAlso Trim(BM0830.qtxtPlan2.Text) = "" Then
            CheckBm0830 = True
            DisplayMsg("If Plan Add is entered, Plan Have must be entered.")
            BM0830.qtxtPlan2.Focus()
        End If

        If Trim(BM0830.qtxtPlan2.Text) <> "" AndAlso Trim(BM0830.qtxtPlanTo2.Text) = "" Then
            CheckBm0830 = True
            DisplayMsg("If Plan Have is entered, Plan Add must be entered.")
            BM0830.qtxtPlan2.Focus()
        End If


        If Trim(BM0830.qtxtPlanTo3.Text) <> "" AndAlso Trim(BM0830.qtxtPlan3.Text) = "" Then
            CheckBm0830 = True
            DisplayMsg("If Plan Add is entered, Plan Have must be entered.")
            BM0830.qtxtPlan3.Focus()
        End If

        If Trim(BM0830.qtxtPlan3.Text) <> "" AndAlso Trim(BM0830.qtxtPlanTo3.Text) = "" Then
            CheckBm0830 = True
            DisplayMsg("If Plan Have is entered, Plan Add must be entered.")
            BM0830.qtxtPlan3.Focus()
        End If

        If Trim(BM0830.qtxtPlanTo4.Text) <> "" AndAlso Trim(BM0830.qtxtPlan4.Text) = "" Then
            CheckBm0830 = True
            DisplayMsg("If Plan Add is entered, Plan Have must be entered.")
            BM0830.qtxtPlan4.Focus()
        End If

        If Trim(BM0830.qtxtPlan4.Text) <> "" AndAlso Trim(BM0830.qtxtPlanTo4.Text) = "" Then
            CheckBm0830 = True
            DisplayMsg("If Plan Have is entered, Plan Add must be entered.")
            BM0830.qtxtPlan4.Focus()
        End If


        If Trim(BM0830.qtxtPlanTo5.Text) <> "" AndAlso Trim(BM0830.qtxtPlan5.Text) = "" Then
            CheckBm0830 = True
            DisplayMsg("If Plan Add is entered, Plan Have must be entered.")
            BM0830.qtxtPlan5.Focus()
        End If

        If Trim(BM0830.qtxtPlan5.Text) <> "" AndAlso Trim(BM0830.qtxtPlanTo5.Text) = "" Then
            CheckBm0830 = True
            DisplayMsg("If Plan Have is entered, Plan Add must be entered.")
            BM0830.qtxtPlan5.Focus()
        End If

        If Trim(BM0830.qtxtPlanTo6.Text) <> "" AndAlso Trim(BM0830.qtxtPlan6.Text) = "" Then
            CheckBm0830 = True
            DisplayMsg("If Plan Add is entered, Plan Have must be entered.")
            BM0830.qtxtPlan6.Focus()
        End If

        If Trim(BM0830.qtxtPlan6.Text) <> "" AndAlso Trim(BM0830.qtxtPlanTo6.Text) = "" Then
            CheckBm0830 = True
            DisplayMsg("If Plan Have is entered, Plan Add must be entered.")
            BM0830.qtxtPlan6.Focus()
        End If

        If Trim(BM0830.qtxtPlanTo7.Text) <> "" AndAlso Trim(BM0830.qtxtPlan7.Text) = "" Then
            CheckBm0830 = True
            DisplayMsg("If Plan Add is entered, Plan Have must be entered.")
            BM0830.qtxtPlan7.Focus()
        End If

        If Trim(BM0830.qtxtPlan7.Text) <> "" AndAlso Trim(BM0830.qtxtPlanTo7.Text) = "" Then
            CheckBm0830 = True
            DisplayMsg("If Plan Have is entered, Plan Add must be entered.")
            BM0830.qtxtPlan7.Focus()
        End If

        If Trim(BM0830.qtxtPlanTo8.Text) <> "" AndAlso Trim(BM0830.qtxtPlan8.Text) = "" Then
            CheckBm0830 = True
            DisplayMsg("If Plan Add is entered, Plan Have must be entered.")
            BM0830.qtxtPlan8.Focus()
        End If

        If Trim(BM0830.qtxtPlan8.Text) <> "" AndAlso Trim(BM0830.qtxtPlanTo8.Text) = "" Then
            CheckBm0830 = True
            DisplayMsg("If Plan Have is entered, Plan Add must be entered.")
            BM0830.qtxtPlan8.Focus()
        End If


        If Trim(BM0830.qtxtPlanTo9.Text) <> "" AndAlso Trim(BM0830.qtxtPlan9.Text) = "" Then
            CheckBm0830 = True
            DisplayMsg("If Plan Add is entered, Plan Have must be entered.")
            BM0830.qtxtPlan9.Focus()
        End If

        If Trim(BM0830.qtxtPlan9.Text) <> "" AndAlso Trim(BM0830.qtxtPlanTo9.Text) = "" Then
            CheckBm0830 = True
            DisplayMsg("If Plan Have is entered, Plan Add must be entered.")
            BM0830.qtxtPlan9.Focus()
        End If


        ' Row 10 is checked last. If rows 2 and 10 both fail, two messages appear and focus stays
        ' on qtxtPlan10.
        If Trim(BM0830.qtxtPlanTo10.Text) <> "" AndAlso Trim(BM0830.qtxtPlan10.Text) = "" Then
            CheckBm0830 = True
            DisplayMsg("If Plan Add is entered, Plan Have must be entered.")
            BM0830.qtxtPlan10.Focus()
        End If

        If Trim(BM0830.qtxtPlan10.Text) <> "" AndAlso Trim(BM0830.qtxtPlanTo10.Text) = "" Then
            CheckBm0830 = True
            DisplayMsg("If Plan Have is entered, Plan Add must be entered.")
            BM0830.qtxtPlan10.Focus()
        End If
    End Function

    ''' <summary>
    ''' Runs four phases over five rows on BM0850: package level requires package code,
    ''' package/level duplicates, plan level requires plan, and plan/level duplicates. Only the
    ''' level-without-code direction is rejected; a code with a blank level passes. All four phases
    ''' always run, so one call can produce several messages.
    ''' </summary>
    Private Function CheckBm0850() As Boolean
        CheckBm0850 = False

        ' Unlike BM0830, focus goes to the level box that was filled rather than the empty code
        ' box.
        If Trim(BM0850.qtxtPackageLevel1.Text) <> "" AndAlso Trim(BM0850.qtxtPackageCode1.Text) = "" Then
            CheckBm0850 = True
            DisplayMsg("If Plan Level is entered, Plan Code must be entered.")
            BM0850.qtxtPackageLevel1.Focus()
        End If

        If Trim(BM0850.qtxtPackageLevel2.Text) <> "" AndAlso Trim(BM0850.qtxtPackageCode2.Text) = "" Then
            CheckBm0850 = True
            DisplayMsg("If Plan Level is entered, Plan Code must be entered.")
            BM0850.qtxtPackageLevel2.Focus()
        End If


        If Trim(BM0850.qtxtPackageLevel3.Text) <> "" AndAlso Trim(BM0850.qtxtPackageCode3.Text) = "" Then
            CheckBm0850 = True
            DisplayMsg("If Plan Level is entered, Plan Code must be entered.")
            BM0850.qtxtPackageLevel3.Focus()
        End If


        If Trim(BM0850.qtxtPackageLevel4.Text) <> "" AndAlso Trim(BM0850.qtxtPackageCode4.Text) = "" Then
            CheckBm0850 = True
            DisplayMsg("If Plan Level is entered, Plan Code must be entered.")
            BM0850.qtxtPackageLevel4.Focus()
        End If


        If Trim(BM0850.qtxtPackageLevel5.Text) <> "" AndAlso Trim(BM0850.qtxtPackageCode5.Text) = "" Then
            CheckBm0850 = True
            DisplayMsg("If Plan Level is entered, Plan Code must be entered.")
            BM0850.qtxtPackageLevel5.Focus()
        End If

        ' Each key is the code padded to four characters followed by the level padded to four. For
        ' example, code "AB" and level "1" give "AB  1   ". The text is not trimmed, so "AB " and
        ' "AB" produce the same key but " AB" does not. PadRight never truncates, so longer
        ' entries give longer keys.
        Dim strCheck1 As String = BM0850.qtxtPackageCode1.Text.PadRight(4, " ") & BM0850.qtxtPackageLevel1.Text.PadRight(4, " ")
        Dim strCheck2 As String = BM0850.qtxtPackageCode2.Text.PadRight(4, " ") & BM0850.qtxtPackageLevel2.Text.PadRight(4, " ")
        Dim strCheck3 As String = BM0850.qtxtPackageCode3.Text.PadRight(4, " ") & BM0850.qtxtPackageLevel3.Text.PadRight(4, " ")
        Dim strCheck4 As String = BM0850.qtxtPackageCode4.Text.PadRight(4, " ") & BM0850.qtxtPackageLevel4.Text.PadRight(4, " ")
        Dim strCheck5 As String = BM0850.qtxtPackageCode5.Text.PadRight(4, " ") & BM0850.qtxtPackageLevel5.Text.PadRight(4, " ")

        ' A fully blank row gives a key of eight spaces, so this guard stops empty rows from being
        ' reported as duplicates of each other.
        If strCheck1.Trim <> "" Then
            If (strCheck1 = strCheck2 Or strCheck1 = strCheck3 Or strCheck1 = strCheck4 Or strCheck1 = strCheck5) Then
                CheckBm0850 = True
                DisplayMsg("Package/Level combination may not be duplicated")
                BM0850.qtxtPackageCode1.Focus()
            End If
        End If

        ' A row 2 duplicate moves focus to qtxtPackageCode2. A blank later row cannot match a
        ' non-blank key, so blank rows need no extra handling.
        If strCheck2.Trim <> "" Then
            If (strCheck2 = strCheck3 Or strCheck2 = strCheck4 Or strCheck2 = strCheck5) Then
                CheckBm0850 = True
                DisplayMsg("Package/Level combination may not be duplicated")
                BM0850.qtxtPackageCode2.Focus()
            End If
        End If

        If strCheck3.Trim <> "" Then
            If (strCheck3 = strCheck4 Or strCheck3 = strCheck5) Then
                CheckBm0850 = True
                DisplayMsg("Package/Level combination may not be duplicated")
                BM0850.qtxtPackageCode3.Focus()
            End If
        End If

        ' This is the last pairwise test. Row 5 needs no check of its own because every earlier
        ' row has already been compared with it.
        If strCheck4.Trim <> "" Then
            If (strCheck4 = strCheck5) Then
                CheckBm0850 = True
                DisplayMsg("Package/Level combination may not be duplicated")
                BM0850.qtxtPackageCode4.Focus()
            End If
        End If


        ' Same level-requires-code rule as the package phase, applied to the plan/level rows, but
        ' here focus goes to the empty plan box instead.
        If Trim(BM0850.qtxtLevel1.Text) <> "" AndAlso Trim(BM0850.qtxtPlan1.Text) = "" Then
            CheckBm0850 = True
            DisplayMsg("If Plan Level is entered, Plan Code must be entered.")
            BM0850.qtxtPlan1.Focus()
        End If

        If Trim(BM0850.qtxtLevel2.Text) <> "" AndAlso Trim(BM0850.qtxtPlan2.Text) = "" Then
            CheckBm0850 = True
            DisplayMsg("If Plan Level is entered, Plan Code must be entered.")
            BM0850.qtxtPlan2.Focus()
        End If


        If Trim(BM0850.qtxtLevel3.Text) <> "" AndAlso Trim(BM0850.qtxtPlan3.Text) = "" Then
            CheckBm0850 = True
            DisplayMsg("If Plan Level is entered, Plan Code must be entered.")
            BM0850.qtxtPlan3.Focus()
        End If


        If Trim(BM0850.qtxtLevel4.Text) <> "" AndAlso Trim(BM0850.qtxtPlan4.Text) = "" Then
            CheckBm0850 = True
            DisplayMsg("If Plan Level is entered, Plan Code must be entered.")
            BM0850.qtxtPlan4.Focus()
        End If


        If Trim(BM0850.qtxtLevel5.Text) <> "" AndAlso Trim(BM0850.qtxtPlan5.Text) = "" Then
            CheckBm0850 = True
            DisplayMsg("If Plan Level is entered, Plan Code must be entered.")
            BM0850.qtxtPlan5.Focus()
        End If

        ' The strCheck variables are reused, so the package keys are discarded here. Plan keys are
        ' built the same way: plan padded to four, then level padded to four.
        strCheck1 = BM0850.qtxtPlan1.Text.PadRight(4, " ") & BM0850.qtxtLevel1.Text.PadRight(4, " ")
        strCheck2 = BM0850.qtxtPlan2.Text.PadRight(4, " ") & BM0850.qtxtLevel2.Text.PadRight(4, " ")
        strCheck3 = BM0850.qtxtPlan3.Text.PadRight(4, " ") & BM0850.qtxtLevel3.Text.PadRight(4, " ")
        strCheck4 = BM0850.qtxtPlan4.Text.PadRight(4, " ") & BM0850.qtxtLevel4.Text.PadRight(4, " ")
        strCheck5 = BM0850.qtxtPlan5.Text.PadRight(4, " ") & BM0850.qtxtLevel5.Text.PadRight(4, " ")

        ' The blank-row guard works as in the package phase. A row with only a level filled still
        ' builds a non-blank key, so it can also be reported as a duplicate after the earlier
        ' message.
        If strCheck1.Trim <> "" Then
            If (strCheck1 = strCheck2 Or strCheck1 = strCheck3 Or strCheck1 = strCheck4 Or strCheck1 = strCheck5) Then
                CheckBm0850 = True
                DisplayMsg("Plan/Level combination may not be duplicated")
                BM0850.qtxtPlan1.Focus()
            End If
        End If

        If strCheck2.Trim <> "" Then
            If (strCheck2 = strCheck3 Or strCheck2 = strCheck4 Or strCheck2 = strCheck5) Then
                CheckBm0850 = True
                DisplayMsg("Plan/Level combination may not be duplicated")
                BM0850.qtxtPlan2.Focus()
            End If
        End If

        If strCheck3.Trim <> "" Then
            If (strCheck3 = strCheck4 Or strCheck3 = strCheck5) Then
                CheckBm0850 = True
                DisplayMsg("Plan/Level combination may not be duplicated")
                BM0850.qtxtPlan3.Focus()
            End If
        End If

        ' Row 4 against row 5 ends the plan duplicate phase. The accumulated result is then
        ' returned without any further reset.
        If strCheck4.Trim <> "" Then
            If (strCheck4 = strCheck5) Then
                CheckBm0850 = True
                DisplayMsg("Plan/Level combination may not be duplicated")
                BM0850.qtxtPlan4.Focus()
            End If
        End If
    End Function

#End Region

End Class
