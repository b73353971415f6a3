' Manages ten list-box slots, qlstbx0 to qlstbx9, that each hold a code, and lets the user remove,
' compact or clear them. The behaviour depends on a mode test against the retrieve values of
' frmReport's BM report objects. When a listed report asks for a plan, level, package level,
' "from", "new" or "add" code, the slots act as a single-choice list. In that mode a selection in
' slot 0 or 1 clears the other slots' selections, and Remove blanks one slot in place. In any
' other mode Remove deletes every selected code and Reorder moves the survivors up into the lowest
' slots.
Partial Public Class frmBenefitsMgmt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Removes the selected code or codes. The branch taken depends on whether the open report is
    ''' in the single-code mode that the long condition tests.
    ''' </summary>
    Private Sub qbttnRemove_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles qbttnRemove.Click

        ' Any single match among these report and retrieve pairs selects the single-code branch.
        ' Or does not short-circuit, so every retrieve value is read on each click.
        If (frmReport.BM0200.retrieve = "plan code") _
          Or (frmReport.BM0210.retrieve = "plan code") _
         Or (frmReport.BM0220.retrieve = "plan code") _
         Or (frmReport.BM0240.retrieve = "plan code") _
         Or (frmReport.BM0250.retrieve = "plan code") _
         Or (frmReport.BM0260.retrieve = "plan code") _
         Or (frmReport.BM0270.retrieve = "plan code") _
         Or (frmReport.BM0800.retrieve = "plan code") _
         Or (frmReport.BM0850.retrieve = "plan code") _
         Or (frmReport.BM0900.retrieve = "plan code") _
         Or (frmReport.BM0920.retrieve = "plan code") _
         Or (frmReport.BMI010.retrieve = "plan code") _
         Or (frmReport.BM0800.retrieve = "package level code") _
         Or (frmReport.BMI010.retrieve = "package level code") _
         Or (frmReport.BM0850.retrieve = "package level code") _
         Or (frmReport.BM0810.retrieve = "plan code from") _
         Or (frmReport.BM0830.retrieve = "plan code from") _
         Or (frmReport.BMI010.retrieve = "plan code from") _
         Or (frmReport.BM0200.retrieve = "level code") _
         Or (frmReport.BM0210.retrieve = "level code") _
         Or (frmReport.BM0220.retrieve = "level code") _
         Or (frmReport.BM0240.retrieve = "level code") _
         Or (frmReport.BM0250.retrieve = "level code") _
         Or (frmReport.BM0260.retrieve = "level code") _
         Or (frmReport.BM0270.retrieve = "level code") _
         Or (frmReport.BM0800.retrieve = "level code") _
         Or (frmReport.BM0920.retrieve = "level code") _
         Or (frmReport.BMI010.retrieve = "level code") _
         Or (frmReport.BM0850.retrieve = "level code") _
         Or (frmReport.BM0900.retrieve = "level code") _
         Or (frmReport.BM0810.retrieve = "plan code new") _
         Or (frmReport.BM0230.retrieve = "plan code") _
         Or (frmReport.BM0230.retrieve = "level code") _
         Or (frmReport.BM0830.retrieve = "plan code add") Then
            ' Only the first slot in the order 0 to 9 that has a selection is touched, even if
            ' later slots also have one.
            If qlstbx0.SelectedItem IsNot Nothing Then
                qlstbx0.Items.Remove(qlstbx0.SelectedItem)
                ' The removed code is replaced by a blank entry rather than shifting the slots.
                ' Reorder is not called here, so every other code keeps its slot number.
                qlstbx0.Items.Add(" ")
            ElseIf qlstbx1.SelectedItem IsNot Nothing Then
                qlstbx1.Items.Remove(qlstbx1.SelectedItem)
                qlstbx1.Items.Add(" ")
            ElseIf qlstbx2.SelectedItem IsNot Nothing Then
                qlstbx2.Items.Remove(qlstbx2.SelectedItem)
                qlstbx2.Items.Add(" ")
            ElseIf qlstbx3.SelectedItem IsNot Nothing Then
                qlstbx3.Items.Remove(qlstbx3.SelectedItem)
                qlstbx3.Items.Add(" ")
            ElseIf qlstbx4.SelectedItem IsNot Nothing Then
                qlstbx4.Items.Remove(qlstbx4.SelectedItem)
                qlstbx4.Items.Add(" ")
            ElseIf qlstbx5.SelectedItem IsNot Nothing Then
                qlstbx5.Items.Remove(qlstbx5.SelectedItem)
                qlstbx5.Items.Add(" ")
            ElseIf qlstbx6.SelectedItem IsNot Nothing Then
                qlstbx6.Items.Remove(qlstbx6.SelectedItem)
                qlstbx6.Items.Add(" ")
            ElseIf qlstbx7.SelectedItem IsNot Nothing Then
                qlstbx7.Items.Remove(qlstbx7.SelectedItem)
                qlstbx7.Items.Add(" ")
            ElseIf qlstbx8.SelectedItem IsNot Nothing Then
                qlstbx8.Items.Remove(qlstbx8.SelectedItem)
                qlstbx8.Items.Add(" ")
            ElseIf qlstbx9.SelectedItem IsNot Nothing Then
                qlstbx9.Items.Remove(qlstbx9.SelectedItem)
                qlstbx9.Items.Add(" ")
            End If
        Else
            ' Every slot with a selection loses its selected item, so several codes can be removed
            ' at once. Reorder then moves the remaining codes up.
            ' qlstbx11 to qlstbx19 are used only in this branch. They are paired with the
            ' selections of slots 1 to 9.
            qlstbx0.Items.Remove(qlstbx0.SelectedItem)
            ' These paired removals read the selections of slots 1 to 9 before those slots lose
            ' their items below. Once a selected item is removed, it is no longer selected.
            qlstbx11.Items.Remove(qlstbx1.SelectedItem)
            qlstbx12.Items.Remove(qlstbx2.SelectedItem)
            qlstbx13.Items.Remove(qlstbx3.SelectedItem)
            qlstbx14.Items.Remove(qlstbx4.SelectedItem)
            qlstbx15.Items.Remove(qlstbx5.SelectedItem)
            qlstbx16.Items.Remove(qlstbx6.SelectedItem)
            qlstbx17.Items.Remove(qlstbx7.SelectedItem)
            qlstbx18.Items.Remove(qlstbx8.SelectedItem)
            qlstbx19.Items.Remove(qlstbx9.SelectedItem)
            qlstbx0.Items.Remove(qlstbx0.SelectedItem)
            qlstbx1.Items.Remove(qlstbx1.SelectedItem)
            qlstbx2.Items.Remove(qlstbx2.SelectedItem)
            qlstbx3.Items.Remove(qlstbx3.SelectedItem)
            qlstbx4.Items.Remove(qlstbx4.SelectedItem)
            qlstbx5.Items.Remove(qlstbx5.SelectedItem)
            qlstbx6.Items.Remove(qlstbx6.SelectedItem)
            qlstbx7.Items.Remove(qlstbx7.SelectedItem)
            qlstbx8.Items.Remove(qlstbx8.SelectedItem)
            qlstbx9.Items.Remove(qlstbx9.SelectedItem)

            ' Closes the gaps left by the removals so that the remaining codes occupy consecutive
            ' slots from 0.
            Reorder()

        End If

    End Sub

    ''' <summary>
    ''' Compacts the slots. From each non-empty slot, in order, it takes one value into the next
    ''' free array entry, then empties all ten slots and writes the entries back from slot 0. For
    ''' example, if only slot 1 holds "A" and slot 3 holds "B", the array becomes "A","B". After
    ''' ClearTo, slot 0 shows "A", slot 1 shows "B", and slots 2 to 9 are empty.
    ''' </summary>
    Private Sub Reorder()
        ' The array has eleven elements, 0 to 10. At most ten are filled, one per slot, so index
        ' 10 stays Nothing.
        Dim renewal_code(10) As String
        Dim lstbxindx As Integer
        lstbxindx = 0
        ' An empty slot is skipped without advancing lstbxindx. This is what pulls later codes
        ' upward. A slot holding only the blank placeholder is not empty, so the blank moves up
        ' with the codes.
        If qlstbx0.Items.Count > 0 Then
            FillArray(renewal_code(lstbxindx), qlstbx0)
            lstbxindx = lstbxindx + 1
        End If
        If qlstbx1.Items.Count > 0 Then
            FillArray(renewal_code(lstbxindx), qlstbx1)
            lstbxindx = lstbxindx + 1
        End If
        If qlstbx2.Items.Count > 0 Then
            FillArray(renewal_code(lstbxindx), qlstbx2)
            lstbxindx = lstbxindx + 1
        End If
        If qlstbx3.Items.Count > 0 Then
            FillArray(renewal_code(lstbxindx), qlstbx3)
            lstbxindx = lstbxindx + 1
        End If
        If qlstbx4.Items.Count > 0 Then
            FillArray(renewal_code(lstbxindx), qlstbx4)
            lstbxindx = lstbxindx + 1
        End If
        If qlstbx5.Items.Count > 0 Then
            FillArray(renewal_code(lstbxindx), qlstbx5)
            lstbxindx = lstbxindx + 1
        End If
        If qlstbx6.Items.Count > 0 Then
            FillArray(renewal_code(lstbxindx), qlstbx6)
            lstbxindx = lstbxindx + 1
        End If
        If qlstbx7.Items.Count > 0 Then
            FillArray(renewal_code(lstbxindx), qlstbx7)
            lstbxindx = lstbxindx + 1
        End If
        If qlstbx8.Items.Count > 0 Then
            FillArray(renewal_code(lstbxindx), qlstbx8)
            lstbxindx = lstbxindx + 1
        End If
        If qlstbx9.Items.Count > 0 Then
            FillArray(renewal_code(lstbxindx), qlstbx9)
            lstbxindx = lstbxindx + 1
        End If
        ' This must run after every slot has been read into the array, because it wipes the slots
        ' that the array was filled from.
        ClearTo()
        ' Entries left as Nothing are skipped, so slots beyond the number of surviving codes stay
        ' empty.
        If renewal_code(0) IsNot Nothing Then
            qlstbx0.Items.Add(renewal_code(0))
        End If
        If renewal_code(1) IsNot Nothing Then
            qlstbx1.Items.Add(renewal_code(1))
        End If
        If renewal_code(2) IsNot Nothing Then
            qlstbx2.Items.Add(renewal_code(2))
        End If
        If renewal_code(3) IsNot Nothing Then
            qlstbx3.Items.Add(renewal_code(3))
        End If
        If renewal_code(4) IsNot Nothing Then
            qlstbx4.Items.Add(renewal_code(4))
        End If
        If renewal_code(5) IsNot Nothing Then
            qlstbx5.Items.Add(renewal_code(5))
        End If
        If renewal_code(6) IsNot Nothing Then
            qlstbx6.Items.Add(renewal_code(6))
        End If
        If renewal_code(7) IsNot Nothing Then
            qlstbx7.Items.Add(renewal_code(7))
        End If
        If renewal_code(8) IsNot Nothing Then
            qlstbx8.Items.Add(renewal_code(8))
        End If
        If renewal_code(9) IsNot Nothing Then
            qlstbx9.Items.Add(renewal_code(9))
        End If
    End Sub
    ''' <summary>
    ''' Stores one slot's text into the array element passed ByRef, so the caller's renewal_code
    ''' entry is overwritten.
    ''' </summary>
    Private Sub FillArray(ByRef toArray As String, ByVal listB As ListBox)
        ' Each non-Nothing item overwrites the previous one. If a slot holds several items, only
        ' the last one's text survives Reorder, and the rest are dropped when the slots are
        ' cleared. If no item is found, toArray is left unchanged.
        For Each itm As Object In listB.Items
            If itm IsNot Nothing Then
                toArray = itm.ToString()
            End If
        Next
    End Sub

    ''' <summary>
    ''' Closes the form without changing anything else.
    ''' </summary>
    Private Sub tlStrpBttnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlStrpBttnCancel.Click
        Close()

    End Sub


    ''' <summary>
    ''' Empties all ten code slots at once. This is the same step Reorder uses before it writes the
    ''' compacted codes back.
    ''' </summary>
    Private Sub tlStrpBttnClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlStrpBttnClear.Click
        ClearTo()
    End Sub

    ''' <summary>
    ''' Only slots 0 to 9 are cleared. The paired lists qlstbx11 to qlstbx19 keep their contents.
    ''' </summary>
    Private Sub ClearTo()
        qlstbx0.Items.Clear()
        qlstbx1.Items.Clear()
        qlstbx2.Items.Clear()
        qlstbx3.Items.Clear()
        qlstbx4.Items.Clear()
        qlstbx5.Items.Clear()
        qlstbx6.Items.Clear()
        qlstbx7.Items.Clear()
        qlstbx8.Items.Clear()
        qlstbx9.Items.Clear()
    End Sub

    ''' <summary>
    ''' In single-code mode, picking a code in slot 0 drops the selection in every other slot. The
    ''' next Remove click then finds slot 0 first and blanks that slot.
    ''' </summary>
    Private Sub qlstbx0_selectedindexchange(ByVal sender As Object, ByVal e As System.EventArgs) Handles qlstbx0.SelectedIndexChanged
        ' Clearing other slots' selections can raise their own SelectedIndexChanged handlers. With
        ' their SelectedItem then Nothing, this kind of check stops those handlers from clearing
        ' the other slots in turn.
        If qlstbx0.SelectedItem IsNot Nothing Then
            ' Mode test that is similar to the Remove button's but not identical. A report and
            ' retrieve pair can be treated as single-code here yet not in Remove, or the reverse.
            If (frmReport.BM0200.retrieve = "plan code") _
            Or (frmReport.BM0210.retrieve = "plan code") _
            Or (frmReport.BM0220.retrieve = "plan code") _
            Or (frmReport.BM0240.retrieve = "plan code") _
            Or (frmReport.BM0250.retrieve = "plan code") _
            Or (frmReport.BM0260.retrieve = "plan code") _
            Or (frmReport.BM0270.retrieve = "plan code") _
            Or (frmReport.BMI010.retrieve = "plan code") _
            Or (frmReport.BM0850.retrieve = "plan code") _
            Or (frmReport.BM0230.retrieve = "plan code") _
            Or (frmReport.BM0900.retrieve = "plan code") _
            Or (frmReport.BM0920.retrieve = "plan code") _
             Or (frmReport.BM0800.retrieve = "package level code") _
                 Or (frmReport.BMI010.retrieve = "package level code") _
                 Or (frmReport.BM0850.retrieve = "package level code") _
                 Or (frmReport.BM0810.retrieve = "plan code from") _
                 Or (frmReport.BM0830.retrieve = "plan code from") _
                 Or (frmReport.BMI010.retrieve = "plan code from") _
            Or (frmReport.BM0200.retrieve = "level code") _
            Or (frmReport.BM0210.retrieve = "level code") _
            Or (frmReport.BM0220.retrieve = "level code") _
            Or (frmReport.BM0240.retrieve = "level code") _
            Or (frmReport.BM0250.retrieve = "level code") _
            Or (frmReport.BM0260.retrieve = "level code") _
            Or (frmReport.BM0270.retrieve = "level code") _
            Or (frmReport.BM0800.retrieve = "level code") _
            Or (frmReport.BM0900.retrieve = "level code") _
            Or (frmReport.BMI010.retrieve = "level code") _
            Or (frmReport.BM0850.retrieve = "level code") _
            Or (frmReport.BM0920.retrieve = "level code") _
            Or (frmReport.BMI010.retrieve = "level code") _
            Or (frmReport.BM0230.retrieve = "level code") _
            Or (frmReport.BM0810.retrieve = "plan code new") _
            Or (frmReport.BM0830.retrieve = "plan code add") Then
                ' Slot 0 itself is left out, so its new selection stays. After this, slot 0 holds
                ' the only selection among the ten slots.
                qlstbx1.SelectedItem = Nothing
                qlstbx2.SelectedItem = Nothing
                qlstbx3.SelectedItem = Nothing
                qlstbx4.SelectedItem = Nothing
                qlstbx5.SelectedItem = Nothing
                qlstbx6.SelectedItem = Nothing
                qlstbx7.SelectedItem = Nothing
                qlstbx8.SelectedItem = Nothing
                qlstbx9.SelectedItem = Nothing

            End If
        End If
    End Sub

    ''' <summary>
    ''' Does the same as slot 0's handler for slot 1. A selection here drops the selections in slot
    ''' 0 and slots 2 to 9, so that Remove acts on slot 1 alone.
    ''' </summary>
    Private Sub qlstbx1_selectedindexchange(ByVal sender As Object, ByVal e As System.EventArgs) Handles qlstbx1.SelectedIndexChanged
        If qlstbx1.SelectedItem IsNot Nothing Then
            If (frmReport.BM0200.retrieve = "plan code") _
            Or (frmReport.BM0210.retrieve = "plan code") _
            Or (frmReport.BM0220.retrieve = "plan code") _
            Or (frmReport.BM0240.retrieve = "plan code") _
            Or (frmReport.BM0250.retrieve = "plan code") _
            Or (frmReport.BM0260.retrieve = "plan code") _
            Or (frmReport.BM0270.retrieve = "plan code") _
            Or (frmReport.BMI010.retrieve = "plan code") _
            Or (frmReport.BM0850.retrieve = "plan code") _
            Or (frmReport.BM0900.retrieve = "plan code") _
            Or (frmReport.BM0920.retrieve = "plan code") _
            Or (frmReport.BM0230.retrieve = "plan code") _
             Or (frmReport.BM0800.retrieve = "package level code") _
                 Or (frmReport.BMI010.retrieve = "package level code") _
                 Or (frmReport.BM0850.retrieve = "package level code") _
                 Or (frmReport.BM0810.retrieve = "plan code from") _
                 Or (frmReport.BM0830.retrieve = "plan code from") _
                 Or (frmReport.BMI010.retrieve = "plan code from") _
            Or (frmReport.BM0200.retrieve = "level code") _
            Or (frmReport.BM0210.retrieve = "level code") _
            Or (frmReport.BM0220.retrieve = "level code") _
            Or (frmReport.BM0240.retrieve = "level code") _
            Or (frmReport.BM0260.retrieve = "level code") _
            Or (frmReport.BM0270.retrieve = "level code") _
            Or (frmReport.BM0250.retrieve = "level code") _
            Or (frmReport.BM0800.retrieve = "level code") _
            Or (frmReport.BM0900.retrieve = "level code") _
            Or (frmReport.BMI010.retrieve = "level code") _
            Or (frmReport.BM0850.retrieve = "level code") _
            Or (frmReport.BM0920.retrieve = "level code") _
            Or (frmReport.BM0230.retrieve = "level code") _
            Or (frmReport.BM0810.retrieve = "plan code new") _
            Or (frmReport.BM0830.retrieve = "plan code add") Then
                ' Every slot except slot 1 is deselected, including slot 0. Otherwise an earlier
                ' selection in slot 0 would win the Remove button's first-match order.
                qlstbx0.SelectedItem = Nothing
                qlstbx2.SelectedItem = Nothing
                qlstbx3.SelectedItem = Nothing
                qlstbx4.SelectedItem = Nothing
                qlstbx5.SelectedItem = Nothing
                qlstbx6.SelectedItem = Nothing
                qlstbx7.SelectedItem = Nothing
                qlstbx8.SelectedItem = Nothing
                qlstbx9.SelectedItem = Nothing

            End If
        End If
    End Sub

End Class
