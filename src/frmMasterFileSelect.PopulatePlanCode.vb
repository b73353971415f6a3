Imports System.Windows.Forms
Imports TELTANORSystem.HRIS
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.Databases
Imports TELTANORSystem.Databases.BENMGT
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass
Imports System.Data.SqlClient

Partial Public Class frmMasterFileSelect
    Inherits System.Windows.Forms.Form

#Region "new selection code"


    ''' <summary>
    ''' Fills the dialog for the calling report screen. It copies the plan codes already typed there
    ''' into arrayEntryValue and their paired level or target codes into the qlblLevel labels. It
    ''' then lists the plan codes of the user's district and marks those already chosen. It reads
    ''' strCallingForm, strMFType and _PlanCodeDictionary, so these must be set before it runs.
    ''' </summary>
    Private Sub PopulatePlanCode()
        ' i serves only as the slot counter of the inner matching loop. It is declared here at
        ' method scope, so when that loop finishes normally it holds 15, a value nothing later in
        ' this method reads.
        Dim i As Integer

        ' strCallingForm and strMFType are compared as exact lowercase strings. A form or mode
        ' that matches nothing leaves arrayEntryValue and the labels as they were, and the master
        ' file loop below still runs.
        Select Case strCallingForm
            ' Each Case reads from one report screen reached through frmReport. The Text values
            ' are copied into this dialog at this moment, so edits made on the report afterwards
            ' do not change arrayEntryValue or the labels for this call.
            Case "bm0200"
                ' Inside the With block a leading dot refers to the report screen, so .qtxtPlan1
                ' is the report's box. Names without a dot, such as arrayEntryValue, qlblLevel1
                ' and qlstBxFrom, belong to this dialog.
                With frmReport.BM0200
                    ' Five slots: Plan1 to Plan5 go into slots 0 to 4, and Level1 to Level5 go
                    ' into the matching labels.
                    If strMFType = "plan code" Then
                        ' The slot a box lands in becomes the index later given to AddToPlan: a
                        ' match on the code typed in Plan3 is stored in slot 2 and passed on as 2.
                        arrayEntryValue(0) = .qtxtPlan1.Text
                        arrayEntryValue(1) = .qtxtPlan2.Text
                        arrayEntryValue(2) = .qtxtPlan3.Text
                        arrayEntryValue(3) = .qtxtPlan4.Text
                        arrayEntryValue(4) = .qtxtPlan5.Text
                        ' The heading and the five labels are filled before AddItem5 runs, so they
                        ' already show the report's level codes when the three layout calls that
                        ' follow are made.
                        qlblColHeading2.Text = "Level Code"
                        qlblLevel1.Text = .qtxtLevel1.Text
                        qlblLevel2.Text = .qtxtLevel2.Text
                        qlblLevel3.Text = .qtxtLevel3.Text
                        qlblLevel4.Text = .qtxtLevel4.Text
                        qlblLevel5.Text = .qtxtLevel5.Text
                        ' Every branch that calls an AddItem routine makes its calls in this
                        ' order: AddItem, then HideListBoxes, then HidePlanCodes, with the
                        ' selection mode set last.
                        AddItem5()
                        HideListBoxes5()
                        HidePlanCodes5()
                        ' Only one item at a time can be selected in the source list.
                        qlstBxFrom.SelectionMode() = Windows.Forms.SelectionMode.One
                    ElseIf strMFType = "plan range" Then
                        ' Range mode fills only slots 0 and 1, From then To. Neither the column
                        ' heading nor any qlblLevel label is set, so they keep whatever text they
                        ' held before this call.
                        arrayEntryValue(0) = .qtxtPlanFrom.Text
                        arrayEntryValue(1) = .qtxtPlanTo.Text
                        ' Range branches still call AddItem5 but pair it with HideListBoxes2 and
                        ' HidePlanCodes, and every range branch in this method uses that same
                        ' trio.
                        AddItem5()
                        HideListBoxes2()
                        HidePlanCodes()
                        ' The match loop below treats slots 0 and 1 like any other slot, so a From
                        ' code and a To code that are both in the district's list are each passed
                        ' to AddToPlan, with index 0 and index 1.
                        qlstBxFrom.SelectionMode() = Windows.Forms.SelectionMode.One
                    End If
                End With
            ' bm0210 repeats the bm0200 branch step for step, and only the report screen it reads
            ' from differs.
            Case "bm0210" 'changes for plan code
                With frmReport.BM0210
                    If strMFType = "plan code" Then
                        arrayEntryValue(0) = .qtxtPlan1.Text
                        arrayEntryValue(1) = .qtxtPlan2.Text
                        arrayEntryValue(2) = .qtxtPlan3.Text
                        arrayEntryValue(3) = .qtxtPlan4.Text
                        arrayEntryValue(4) = .qtxtPlan5.Text
                        qlblColHeading2.Text = "Level Code"
                        qlblLevel1.Text = .qtxtLevel1.Text
                        qlblLevel2.Text = .qtxtLevel2.Text
                        qlblLevel3.Text = .qtxtLevel3.Text
                        qlblLevel4.Text = .qtxtLevel4.Text
                        qlblLevel5.Text = .qtxtLevel5.Text
                        AddItem5()
                        HideListBoxes5()
                        HidePlanCodes5()
                        qlstBxFrom.SelectionMode() = Windows.Forms.SelectionMode.One
                    ElseIf strMFType = "plan range" Then
                        arrayEntryValue(0) = .qtxtPlanFrom.Text
                        arrayEntryValue(1) = .qtxtPlanTo.Text
                        AddItem5()
                        HideListBoxes2()
                        HidePlanCodes()
                        qlstBxFrom.SelectionMode() = Windows.Forms.SelectionMode.One
                    End If
                End With
            ' bm0220 also mirrors bm0200 in both modes.
            Case "bm0220"
                With frmReport.BM0220
                    If strMFType = "plan code" Then
                        arrayEntryValue(0) = .qtxtPlan1.Text
                        arrayEntryValue(1) = .qtxtPlan2.Text
                        arrayEntryValue(2) = .qtxtPlan3.Text
                        arrayEntryValue(3) = .qtxtPlan4.Text
                        arrayEntryValue(4) = .qtxtPlan5.Text
                        qlblColHeading2.Text = "Level Code"
                        qlblLevel1.Text = .qtxtLevel1.Text
                        qlblLevel2.Text = .qtxtLevel2.Text
                        qlblLevel3.Text = .qtxtLevel3.Text
                        qlblLevel4.Text = .qtxtLevel4.Text
                        qlblLevel5.Text = .qtxtLevel5.Text
                        AddItem5()
                        HideListBoxes5()
                        HidePlanCodes5()
                        qlstBxFrom.SelectionMode() = Windows.Forms.SelectionMode.One
                    ElseIf strMFType = "plan range" Then
                        arrayEntryValue(0) = .qtxtPlanFrom.Text
                        arrayEntryValue(1) = .qtxtPlanTo.Text
                        AddItem5()
                        HideListBoxes2()
                        HidePlanCodes()
                        qlstBxFrom.SelectionMode() = Windows.Forms.SelectionMode.One
                    End If
                End With
            ' Only the "plan code" mode is handled for bm0230. With "plan range" nothing is read
            ' from the report, and only the master file loop runs.
            Case "bm0230"
                ' In plan code mode this branch runs the same five-slot sequence as bm0200.
                With frmReport.BM0230
                    If strMFType = "plan code" Then
                        arrayEntryValue(0) = .qtxtPlan1.Text
                        arrayEntryValue(1) = .qtxtPlan2.Text
                        arrayEntryValue(2) = .qtxtPlan3.Text
                        arrayEntryValue(3) = .qtxtPlan4.Text
                        arrayEntryValue(4) = .qtxtPlan5.Text
                        qlblColHeading2.Text = "Level Code"
                        qlblLevel1.Text = .qtxtLevel1.Text
                        qlblLevel2.Text = .qtxtLevel2.Text
                        qlblLevel3.Text = .qtxtLevel3.Text
                        qlblLevel4.Text = .qtxtLevel4.Text
                        qlblLevel5.Text = .qtxtLevel5.Text
                        AddItem5()
                        HideListBoxes5()
                        HidePlanCodes5()
                        qlstBxFrom.SelectionMode() = Windows.Forms.SelectionMode.One
                    End If
                End With
            ' bm0240, like bm0260, bmi010, bmi100, bm0270, bm0850 and bm0920 below, mirrors bm0200
            ' in both modes.
            Case "bm0240"
                With frmReport.BM0240
                    If strMFType = "plan code" Then
                        arrayEntryValue(0) = .qtxtPlan1.Text
                        arrayEntryValue(1) = .qtxtPlan2.Text
                        arrayEntryValue(2) = .qtxtPlan3.Text
                        arrayEntryValue(3) = .qtxtPlan4.Text
                        arrayEntryValue(4) = .qtxtPlan5.Text
                        qlblColHeading2.Text = "Level Code"
                        qlblLevel1.Text = .qtxtLevel1.Text
                        qlblLevel2.Text = .qtxtLevel2.Text
                        qlblLevel3.Text = .qtxtLevel3.Text
                        qlblLevel4.Text = .qtxtLevel4.Text
                        qlblLevel5.Text = .qtxtLevel5.Text
                        AddItem5()
                        HideListBoxes5()
                        HidePlanCodes5()
                        qlstBxFrom.SelectionMode() = Windows.Forms.SelectionMode.One
                    ElseIf strMFType = "plan range" Then
                        arrayEntryValue(0) = .qtxtPlanFrom.Text
                        arrayEntryValue(1) = .qtxtPlanTo.Text
                        AddItem5()
                        HideListBoxes2()
                        HidePlanCodes()
                        qlstBxFrom.SelectionMode() = Windows.Forms.SelectionMode.One
                    End If
                End With
            ' Same two-mode handling as bm0200, reading from the bm0260 screen.
            Case "bm0260"
                With frmReport.BM0260
                    If strMFType = "plan code" Then
                        arrayEntryValue(0) = .qtxtPlan1.Text
                        arrayEntryValue(1) = .qtxtPlan2.Text
                        arrayEntryValue(2) = .qtxtPlan3.Text
                        arrayEntryValue(3) = .qtxtPlan4.Text
                        arrayEntryValue(4) = .qtxtPlan5.Text
                        qlblColHeading2.Text = "Level Code"
                        qlblLevel1.Text = .qtxtLevel1.Text
                        qlblLevel2.Text = .qtxtLevel2.Text
                        qlblLevel3.Text = .qtxtLevel3.Text
                        qlblLevel4.Text = .qtxtLevel4.Text
                        qlblLevel5.Text = .qtxtLevel5.Text
                        AddItem5()
                        HideListBoxes5()
                        HidePlanCodes5()
                        qlstBxFrom.SelectionMode() = Windows.Forms.SelectionMode.One
                    ElseIf strMFType = "plan range" Then
                        arrayEntryValue(0) = .qtxtPlanFrom.Text
                        arrayEntryValue(1) = .qtxtPlanTo.Text
                        AddItem5()
                        HideListBoxes2()
                        HidePlanCodes()
                        qlstBxFrom.SelectionMode() = Windows.Forms.SelectionMode.One
                    End If
                End With
            ' Same two-mode handling as bm0200, reading from the bmi010 screen.
            Case "bmi010"
                With frmReport.BMI010
                    If strMFType = "plan code" Then
                        arrayEntryValue(0) = .qtxtPlan1.Text
                        arrayEntryValue(1) = .qtxtPlan2.Text
                        arrayEntryValue(2) = .qtxtPlan3.Text
                        arrayEntryValue(3) = .qtxtPlan4.Text
                        arrayEntryValue(4) = .qtxtPlan5.Text
                        qlblColHeading2.Text = "Level Code"
                        qlblLevel1.Text = .qtxtLevel1.Text
                        qlblLevel2.Text = .qtxtLevel2.Text
                        qlblLevel3.Text = .qtxtLevel3.Text
                        qlblLevel4.Text = .qtxtLevel4.Text
                        qlblLevel5.Text = .qtxtLevel5.Text
                        AddItem5()
                        HideListBoxes5()
                        HidePlanCodes5()
                        qlstBxFrom.SelectionMode() = Windows.Forms.SelectionMode.One
                    ElseIf strMFType = "plan range" Then
                        arrayEntryValue(0) = .qtxtPlanFrom.Text
                        arrayEntryValue(1) = .qtxtPlanTo.Text
                        AddItem5()
                        HideListBoxes2()
                        HidePlanCodes()
                        qlstBxFrom.SelectionMode() = Windows.Forms.SelectionMode.One
                    End If
                End With
            ' Same two-mode handling as bm0200, reading from the bmi100 screen.
            Case "bmi100"
                With frmReport.BMI100
                    If strMFType = "plan code" Then
                        arrayEntryValue(0) = .qtxtPlan1.Text
                        arrayEntryValue(1) = .qtxtPlan2.Text
                        arrayEntryValue(2) = .qtxtPlan3.Text
                        arrayEntryValue(3) = .qtxtPlan4.Text
                        arrayEntryValue(4) = .qtxtPlan5.Text
                        qlblColHeading2.Text = "Level Code"
                        qlblLevel1.Text = .qtxtLevel1.Text
                        qlblLevel2.Text = .qtxtLevel2.Text
                        qlblLevel3.Text = .qtxtLevel3.Text
                        qlblLevel4.Text = .qtxtLevel4.Text
                        qlblLevel5.Text = .qtxtLevel5.Text
                        AddItem5()
                        HideListBoxes5()
                        HidePlanCodes5()
                        qlstBxFrom.SelectionMode() = Windows.Forms.SelectionMode.One
                    ElseIf strMFType = "plan range" Then
                        arrayEntryValue(0) = .qtxtPlanFrom.Text
                        arrayEntryValue(1) = .qtxtPlanTo.Text
                        AddItem5()
                        HideListBoxes2()
                        HidePlanCodes()
                        qlstBxFrom.SelectionMode() = Windows.Forms.SelectionMode.One
                    End If
                End With
            ' Same two-mode handling as bm0200, reading from the bm0270 screen.
            Case "bm0270"
                With frmReport.BM0270
                    If strMFType = "plan code" Then
                        arrayEntryValue(0) = .qtxtPlan1.Text
                        arrayEntryValue(1) = .qtxtPlan2.Text
                        arrayEntryValue(2) = .qtxtPlan3.Text
                        arrayEntryValue(3) = .qtxtPlan4.Text
                        arrayEntryValue(4) = .qtxtPlan5.Text
                        qlblColHeading2.Text = "Level Code"

                        qlblLevel1.Text = .qtxtLevel1.Text
                        qlblLevel2.Text = .qtxtLevel2.Text
                        qlblLevel3.Text = .qtxtLevel3.Text
                        qlblLevel4.Text = .qtxtLevel4.Text
                        qlblLevel5.Text = .qtxtLevel5.Text
                        AddItem5()
                        HideListBoxes5()
                        HidePlanCodes5()
                        qlstBxFrom.SelectionMode() = Windows.Forms.SelectionMode.One
                    ElseIf strMFType = "plan range" Then
                        arrayEntryValue(0) = .qtxtPlanFrom.Text
                        arrayEntryValue(1) = .qtxtPlanTo.Text
                        AddItem5()
                        HideListBoxes2()
                        HidePlanCodes()
                        qlstBxFrom.SelectionMode() = Windows.Forms.SelectionMode.One
                    End If
                End With
            Case "bm0810"
                With frmReport.BM0810
                    ' bm0810 has two modes. In "plan code from" the entries come from Plan1 to
                    ' Plan10, and the labels show PlanTo1 to PlanTo10 under "New Plan Code".
                    If strMFType = "plan code from" Then
                        ' Ten slots here: Plan1 to Plan10 fill slots 0 to 9, and this branch
                        ' leaves slots 10 to 14 untouched.
                        arrayEntryValue(0) = .qtxtPlan1.Text
                        arrayEntryValue(1) = .qtxtPlan2.Text
                        arrayEntryValue(2) = .qtxtPlan3.Text
                        arrayEntryValue(3) = .qtxtPlan4.Text
                        arrayEntryValue(4) = .qtxtPlan5.Text
                        arrayEntryValue(5) = .qtxtPlan6.Text
                        arrayEntryValue(6) = .qtxtPlan7.Text
                        arrayEntryValue(7) = .qtxtPlan8.Text
                        arrayEntryValue(8) = .qtxtPlan9.Text
                        arrayEntryValue(9) = .qtxtPlan10.Text
                        qlblColHeading2.Text = "New Plan Code"
                        ' Each label sits beside the slot one below its number, so qlblLevel3
                        ' shows PlanTo3 next to the entry from Plan3 in slot 2.
                        qlblLevel1.Text = .qtxtPlanTo1.Text
                        qlblLevel2.Text = .qtxtPlanTo2.Text
                        qlblLevel3.Text = .qtxtPlanTo3.Text
                        qlblLevel4.Text = .qtxtPlanTo4.Text
                        qlblLevel5.Text = .qtxtPlanTo5.Text
                        ' Labels 6 to 10 are written only by the ten-slot branches. The five-slot
                        ' and range branches never touch them, so after such a call they keep
                        ' their earlier text.
                        qlblLevel6.Text = .qtxtPlanTo6.Text
                        qlblLevel7.Text = .qtxtPlanTo7.Text
                        qlblLevel8.Text = .qtxtPlanTo8.Text
                        qlblLevel9.Text = .qtxtPlanTo9.Text
                        qlblLevel10.Text = .qtxtPlanTo10.Text
                        ' Ten-slot layout: AddItem10, HideListBoxes10 and HidePlanCodes10 go with
                        ' the ten entries read above, as the 5 routines do for five.
                        AddItem10()
                        HideListBoxes10()
                        HidePlanCodes10()
                        qlstBxFrom.SelectionMode() = Windows.Forms.SelectionMode.One
                    ElseIf strMFType = "plan code new" Then
                        ' In this mode the two columns trade places. PlanTo1 to PlanTo10 become
                        ' the entries matched against the master file and Plan1 to Plan10 move
                        ' into the labels, so the list marks the new codes instead of the old
                        ' ones.
                        arrayEntryValue(0) = .qtxtPlanTo1.Text
                        arrayEntryValue(1) = .qtxtPlanTo2.Text
                        arrayEntryValue(2) = .qtxtPlanTo3.Text
                        arrayEntryValue(3) = .qtxtPlanTo4.Text
                        arrayEntryValue(4) = .qtxtPlanTo5.Text
                        arrayEntryValue(5) = .qtxtPlanTo6.Text
                        arrayEntryValue(6) = .qtxtPlanTo7.Text
                        arrayEntryValue(7) = .qtxtPlanTo8.Text
                        arrayEntryValue(8) = .qtxtPlanTo9.Text
                        arrayEntryValue(9) = .qtxtPlanTo10.Text
                        ' The heading now names what the labels hold: the original plan codes
                        ' shown beside each new code.
                        qlblColHeading2.Text = "Plan Code From"
                        qlblLevel1.Text = .qtxtPlan1.Text
                        qlblLevel2.Text = .qtxtPlan2.Text
                        qlblLevel3.Text = .qtxtPlan3.Text
                        qlblLevel4.Text = .qtxtPlan4.Text
                        qlblLevel5.Text = .qtxtPlan5.Text
                        qlblLevel6.Text = .qtxtPlan6.Text
                        qlblLevel7.Text = .qtxtPlan7.Text
                        qlblLevel8.Text = .qtxtPlan8.Text
                        qlblLevel9.Text = .qtxtPlan9.Text
                        qlblLevel10.Text = .qtxtPlan10.Text
                        ' Both modes of bm0810 end with the same ten-slot calls, so the two modes
                        ' differ only in the data placed in the slots and labels.
                        AddItem10()
                        HideListBoxes10()
                        HidePlanCodes10()
                        qlstBxFrom.SelectionMode() = Windows.Forms.SelectionMode.One
                    End If
                End With
            ' This form runs whatever strMFType holds. It reads ten plan codes but sets no labels,
            ' no column heading and no selection mode, and it calls no AddItem routine.
            Case "bm0820"
                With frmReport.BM0820
                    ' Slot order follows Plan1 to Plan10 as in the other ten-slot forms. For this
                    ' form, though, the slot index is not passed on after a match, because the
                    ' loop sends its matches to AddTo.
                    arrayEntryValue(0) = .qtxtPlan1.Text
                    arrayEntryValue(1) = .qtxtPlan2.Text
                    arrayEntryValue(2) = .qtxtPlan3.Text
                    arrayEntryValue(3) = .qtxtPlan4.Text
                    arrayEntryValue(4) = .qtxtPlan5.Text
                    arrayEntryValue(5) = .qtxtPlan6.Text
                    arrayEntryValue(6) = .qtxtPlan7.Text
                    arrayEntryValue(7) = .qtxtPlan8.Text
                    arrayEntryValue(8) = .qtxtPlan9.Text
                    arrayEntryValue(9) = .qtxtPlan10.Text
                    ' Here HideListBoxes10 is paired with HidePlanCodes rather than
                    ' HidePlanCodes10, and no other branch uses that pairing.
                    HideListBoxes10()
                    HidePlanCodes()
                End With
            Case "bm0830"
                With frmReport.BM0830
                    ' Same pair of modes as bm0810, with "Add Plan Code" as the heading and "plan
                    ' code add" as the swapped mode.
                    If strMFType = "plan code from" Then
                        ' Same ten-slot reading as the "plan code from" mode of bm0810. Only the
                        ' heading text differs.
                        arrayEntryValue(0) = .qtxtPlan1.Text
                        arrayEntryValue(1) = .qtxtPlan2.Text
                        arrayEntryValue(2) = .qtxtPlan3.Text
                        arrayEntryValue(3) = .qtxtPlan4.Text
                        arrayEntryValue(4) = .qtxtPlan5.Text
                        arrayEntryValue(5) = .qtxtPlan6.Text
                        arrayEntryValue(6) = .qtxtPlan7.Text
                        arrayEntryValue(7) = .qtxtPlan8.Text
                        arrayEntryValue(8) = .qtxtPlan9.Text
                        arrayEntryValue(9) = .qtxtPlan10.Text
                        qlblColHeading2.Text = "Add Plan Code"
                        qlblLevel1.Text = .qtxtPlanTo1.Text
                        qlblLevel2.Text = .qtxtPlanTo2.Text
                        qlblLevel3.Text = .qtxtPlanTo3.Text
                        qlblLevel4.Text = .qtxtPlanTo4.Text
                        qlblLevel5.Text = .qtxtPlanTo5.Text
                        qlblLevel6.Text = .qtxtPlanTo6.Text
                        qlblLevel7.Text = .qtxtPlanTo7.Text
                        qlblLevel8.Text = .qtxtPlanTo8.Text
                        qlblLevel9.Text = .qtxtPlanTo9.Text
                        qlblLevel10.Text = .qtxtPlanTo10.Text
                        AddItem10()
                        HideListBoxes10()
                        HidePlanCodes10()
                        qlstBxFrom.SelectionMode() = Windows.Forms.SelectionMode.One
                    ElseIf strMFType = "plan code add" Then
                        ' "plan code add" swaps the columns as "plan code new" does for bm0810:
                        ' PlanTo1 to PlanTo10 become the matched entries and Plan1 to Plan10 move
                        ' to the labels.
                        arrayEntryValue(0) = .qtxtPlanTo1.Text
                        arrayEntryValue(1) = .qtxtPlanTo2.Text
                        arrayEntryValue(2) = .qtxtPlanTo3.Text
                        arrayEntryValue(3) = .qtxtPlanTo4.Text
                        arrayEntryValue(4) = .qtxtPlanTo5.Text
                        arrayEntryValue(5) = .qtxtPlanTo6.Text
                        arrayEntryValue(6) = .qtxtPlanTo7.Text
                        arrayEntryValue(7) = .qtxtPlanTo8.Text
                        arrayEntryValue(8) = .qtxtPlanTo9.Text
                        arrayEntryValue(9) = .qtxtPlanTo10.Text
                        qlblColHeading2.Text = "Plan Code From"
                        qlblLevel1.Text = .qtxtPlan1.Text
                        qlblLevel2.Text = .qtxtPlan2.Text
                        qlblLevel3.Text = .qtxtPlan3.Text
                        qlblLevel4.Text = .qtxtPlan4.Text
                        qlblLevel5.Text = .qtxtPlan5.Text
                        qlblLevel6.Text = .qtxtPlan6.Text
                        qlblLevel7.Text = .qtxtPlan7.Text
                        qlblLevel8.Text = .qtxtPlan8.Text
                        qlblLevel9.Text = .qtxtPlan9.Text
                        qlblLevel10.Text = .qtxtPlan10.Text
                        AddItem10()
                        HideListBoxes10()
                        HidePlanCodes10()
                        qlstBxFrom.SelectionMode() = Windows.Forms.SelectionMode.One
                    End If
                End With
            ' bm0850 mirrors bm0200 in both modes.
            Case "bm0850"
                With frmReport.BM0850
                    If strMFType = "plan code" Then
                        arrayEntryValue(0) = .qtxtPlan1.Text
                        arrayEntryValue(1) = .qtxtPlan2.Text
                        arrayEntryValue(2) = .qtxtPlan3.Text
                        arrayEntryValue(3) = .qtxtPlan4.Text
                        arrayEntryValue(4) = .qtxtPlan5.Text
                        qlblColHeading2.Text = "Level Code"
                        qlblLevel1.Text = .qtxtLevel1.Text
                        qlblLevel2.Text = .qtxtLevel2.Text
                        qlblLevel3.Text = .qtxtLevel3.Text
                        qlblLevel4.Text = .qtxtLevel4.Text
                        qlblLevel5.Text = .qtxtLevel5.Text
                        AddItem5()
                        HideListBoxes5()
                        HidePlanCodes5()
                        qlstBxFrom.SelectionMode() = Windows.Forms.SelectionMode.One
                    ElseIf strMFType = "plan range" Then
                        arrayEntryValue(0) = .qtxtPlanFrom.Text
                        arrayEntryValue(1) = .qtxtPlanTo.Text
                        AddItem5()
                        HideListBoxes2()
                        HidePlanCodes()
                        qlstBxFrom.SelectionMode() = Windows.Forms.SelectionMode.One
                    End If
                End With
            ' bm0920 mirrors bm0200 in both modes.
            Case "bm0920"
                With frmReport.BM0920
                    If strMFType = "plan code" Then
                        arrayEntryValue(0) = .qtxtPlan1.Text
                        arrayEntryValue(1) = .qtxtPlan2.Text
                        arrayEntryValue(2) = .qtxtPlan3.Text
                        arrayEntryValue(3) = .qtxtPlan4.Text
                        arrayEntryValue(4) = .qtxtPlan5.Text
                        qlblColHeading2.Text = "Level Code"
                        qlblLevel1.Text = .qtxtLevel1.Text
                        qlblLevel2.Text = .qtxtLevel2.Text
                        qlblLevel3.Text = .qtxtLevel3.Text
                        qlblLevel4.Text = .qtxtLevel4.Text
                        qlblLevel5.Text = .qtxtLevel5.Text
                        AddItem5()
                        HideListBoxes5()
                        HidePlanCodes5()
                        qlstBxFrom.SelectionMode() = Windows.Forms.SelectionMode.One
                    ElseIf strMFType = "plan range" Then
                        arrayEntryValue(0) = .qtxtPlanFrom.Text
                        arrayEntryValue(1) = .qtxtPlanTo.Text
                        AddItem5()
                        HideListBoxes2()
                        HidePlanCodes()
                        qlstBxFrom.SelectionMode() = Windows.Forms.SelectionMode.One
                    End If
                End With
            ' Not gated on strMFType: ten plan codes and ten level codes are always read for this
            ' form.
            Case "bm0900"
                With frmReport.BM0900
                    ' Ten plan codes fill slots 0 to 9 whatever strMFType holds, so the same slots
                    ' and labels are filled in every mode.
                    arrayEntryValue(0) = .qtxtPlan1.Text
                    arrayEntryValue(1) = .qtxtPlan2.Text
                    arrayEntryValue(2) = .qtxtPlan3.Text
                    arrayEntryValue(3) = .qtxtPlan4.Text
                    arrayEntryValue(4) = .qtxtPlan5.Text
                    arrayEntryValue(5) = .qtxtPlan6.Text
                    arrayEntryValue(6) = .qtxtPlan7.Text
                    arrayEntryValue(7) = .qtxtPlan8.Text
                    arrayEntryValue(8) = .qtxtPlan9.Text
                    arrayEntryValue(9) = .qtxtPlan10.Text
                    ' This is the only ten-slot branch whose labels come from Level1 to Level10
                    ' rather than from the other plan code column, and it uses the same "Level
                    ' Code" heading as the five-slot forms.
                    qlblColHeading2.Text = "Level Code"
                    qlblLevel1.Text = .qtxtLevel1.Text
                    qlblLevel2.Text = .qtxtLevel2.Text
                    qlblLevel3.Text = .qtxtLevel3.Text
                    qlblLevel4.Text = .qtxtLevel4.Text
                    qlblLevel5.Text = .qtxtLevel5.Text
                    qlblLevel6.Text = .qtxtLevel6.Text
                    qlblLevel7.Text = .qtxtLevel7.Text
                    qlblLevel8.Text = .qtxtLevel8.Text
                    qlblLevel9.Text = .qtxtLevel9.Text
                    qlblLevel10.Text = .qtxtLevel10.Text
                    ' The same ten-slot trio as bm0810 and bm0830 follows, and the selection mode
                    ' is set last.
                    AddItem10()
                    HideListBoxes10()
                    HidePlanCodes10()
                    qlstBxFrom.SelectionMode() = Windows.Forms.SelectionMode.One
                End With
        End Select

        ' Every plan of the user's district is listed, whether or not it was already typed on the
        ' report.
        For Each value As KeyValuePair(Of String, IMasterfileRetriever) In _PlanCodeDictionary
            ' Every dictionary value is cast to M_PLAN_CODE, so any other IMasterfileRetriever
            ' here throws InvalidCastException. The source list follows the order in which
            ' _PlanCodeDictionary enumerates.
            Dim strPlan As String = CType(value.Value, M_PLAN_CODE).BpcPlan
            'make sure correct dist number
            If CType(value.Value, M_PLAN_CODE).BpcDist = UserDiNo Then
                ' Only plans whose BpcDist equals UserDiNo reach this point. A code typed on the
                ' report that belongs to another district is neither listed nor marked, so its
                ' arrayEntryFound flag stays as it was and it gets no AddTo or AddToPlan call.
                ' Items are appended to whatever qlstBxFrom already holds, since this method does
                ' not clear the list first.
                With qlstBxFrom.Items
                    ' The item text is the plan code padded to four characters, then " - " and the
                    ' plan name. A code "AB" named "Dental" gives "AB   - Dental". Longer codes
                    ' are not cut. The same text is built again for AddTo and AddToPlan below.
                    .Add(strPlan.ToString.PadRight(4, " "c) & " - " & CType(value.Value, M_PLAN_CODE).BpcName)
                    ' All fifteen slots are checked, even when the calling screen filled only two,
                    ' five or ten. So arrayEntryValue needs at least fifteen elements, and the
                    ' slots not assigned above keep whatever they held before this call.
                    For i = 0 To 14
                        ' Both sides are trimmed, so a code typed with trailing blanks still
                        ' matches the master file code. Each of the fifteen slots must hold a
                        ' value, because ToString is called on it. A code typed in two slots
                        ' matches in both, so the add call below runs once for each matching slot.
                        If arrayEntryValue(i).ToString.Trim = strPlan.ToString.Trim Then 'search for the one on the super.
                            ' This method only ever sets a flag to True and never clears one, so a
                            ' flag set before this call stays set.
                            arrayEntryFound(i) = True
                            ' The form is tested again here because the destination call differs.
                            ' bm0820 passes no slot index, while every other value, including a
                            ' form the first Select did not handle, goes to AddToPlan.
                            Select Case strCallingForm
                                ' For bm0820 the match goes to AddTo without a slot index. Every
                                ' other form passes slot i to AddToPlan. This is the same index
                                ' used above to fill the qlblLevel labels: slot 0 goes with
                                ' qlblLevel1.
                                Case "bm0820"
                                    ' Example: code "AB" named "Dental" found in slot 7 sends "AB
                                    ' - Dental" to AddTo, the same text as its source row, and the
                                    ' 7 is not passed.
                                    AddTo(strPlan.ToString.PadRight(4, " "c) & " - " & CType(value.Value, M_PLAN_CODE).BpcName)
                                Case Else
                                    ' Example: for bm0200 the same plan found in slot 2 calls
                                    ' AddToPlan with "AB   - Dental" and 2. If the code was also
                                    ' typed in slot 4, a second call passes 4.
                                    AddToPlan(strPlan.ToString.PadRight(4, " "c) & " - " & CType(value.Value, M_PLAN_CODE).BpcName, i)
                            End Select
                        End If

                    Next i
                End With
            End If
        Next value

        ' bm0230 is not in this list, so it goes to FillTo, along with any calling form not named
        ' here.
        Select Case strCallingForm
            ' bm0900 is not in this list either, so, like bm0230, it finishes with FillTo even
            ' though its branch above filled ten slots and ten labels.
            Case "bm0200", "bm0210", "bm0220", "bm0240", "bm0260", "bm0270", "bm0810", "bm0820", "bm0830", "bm0850", "bm0920", "bmi010", "bmi100"
                ' FillToPos is reached only for the thirteen forms named, and each of them has a
                ' branch in the first Select.
                FillToPos()
            Case Else
                ' FillTo also runs when strCallingForm matched no Case at the top, after the loop
                ' has listed the district's plans.
                FillTo()
        End Select
    End Sub

#End Region

End Class
