' Keeps up to twenty chosen codes in list boxes qlstbx0 to qlstbx19, each used as an ordered slot
' holding one item. Codes come in through AddTo, which fills the lowest empty slot allowed by
' _intcount, or through AddToPlan, which overwrites the item already in a given slot. FindInTo
' reports whether a code already sits in any slot. The Remove button picks a removal style from
' strMFType and strCallingForm: RemoveSpecific blanks the selected slot in place, while
' RemoveGeneral deletes every selection and then Reorder packs what remains down toward slot 0.
' ClearTo empties all slots and is shared by the Clear button and by Reorder.
Imports QSSNETBase.BaseDBFunctions
Imports System.Data.SqlClient
Imports TELTANORNetDatabases.DBFunctions
Imports QSSNETShared.CommandEnums
Imports TELTANORNetRestClients.ConnectivityEnums

Partial Public Class frmMasterFileSelect
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Searches the slots in order from 0 to 19 and stops at the first box whose Items contains
    ''' fromCode, which Contains decides by Equals. All twenty boxes are searched whatever _intcount
    ''' is, and the result is False when no box holds the value, including when every slot is empty.
    ''' </summary>
    Private Function FindInTo(fromCode As Object) As Boolean
        ' Starts as False by default, so it only turns True when one of the branches below
        ' matches.
        Dim blnFound As Boolean
        If qlstbx0.Items.Contains(fromCode) Then
            blnFound = True
        ElseIf qlstbx1.Items.Contains(fromCode) Then
            blnFound = True
        ElseIf qlstbx2.Items.Contains(fromCode) Then
            blnFound = True
        ElseIf qlstbx3.Items.Contains(fromCode) Then
            blnFound = True
        ElseIf qlstbx4.Items.Contains(fromCode) Then
            blnFound = True
        ElseIf qlstbx5.Items.Contains(fromCode) Then
            blnFound = True
        ElseIf qlstbx6.Items.Contains(fromCode) Then
            blnFound = True
        ElseIf qlstbx7.Items.Contains(fromCode) Then
            blnFound = True
        ElseIf qlstbx8.Items.Contains(fromCode) Then
            blnFound = True
        ElseIf qlstbx9.Items.Contains(fromCode) Then
            blnFound = True
        ElseIf qlstbx10.Items.Contains(fromCode) Then
            blnFound = True
        ElseIf qlstbx11.Items.Contains(fromCode) Then
            blnFound = True
        ElseIf qlstbx12.Items.Contains(fromCode) Then
            blnFound = True
        ElseIf qlstbx13.Items.Contains(fromCode) Then
            blnFound = True
        ElseIf qlstbx14.Items.Contains(fromCode) Then
            blnFound = True
        ElseIf qlstbx15.Items.Contains(fromCode) Then
            blnFound = True
        ElseIf qlstbx16.Items.Contains(fromCode) Then
            blnFound = True
        ElseIf qlstbx17.Items.Contains(fromCode) Then
            blnFound = True
        ElseIf qlstbx18.Items.Contains(fromCode) Then
            blnFound = True
        ElseIf qlstbx19.Items.Contains(fromCode) Then
            blnFound = True
        End If
        Return blnFound
    End Function

    ''' <summary>
    ''' Puts fromCode into the lowest-numbered empty slot whose index is below _intcount, so
    ''' _intcount works as the number of usable slots. For example, with _intcount = 3, slot 0
    ''' holding "A" and slot 1 holding "B", the code lands in slot 2. If slot 2 were also full, the
    ''' chain would reach slot 3, where 3 &gt; 3 fails, so nothing is added and no error is raised.
    ''' </summary>
    Private Sub AddTo(fromCode As Object)
        ' Slot 0 has no _intcount check, so an empty slot 0 always takes the code, even when
        ' _intcount is 0 or 1.
        If qlstbx0.Items.Count = 0 Then
            qlstbx0.Items.Add(fromCode)
        ElseIf qlstbx1.Items.Count = 0 AndAlso _intcount > 1 Then
            qlstbx1.Items.Add(fromCode)
        ElseIf qlstbx2.Items.Count = 0 AndAlso _intcount > 2 Then
            qlstbx2.Items.Add(fromCode)
        ElseIf qlstbx3.Items.Count = 0 AndAlso _intcount > 3 Then
            qlstbx3.Items.Add(fromCode)
        ElseIf qlstbx4.Items.Count = 0 AndAlso _intcount > 4 Then
            qlstbx4.Items.Add(fromCode)
        ElseIf qlstbx5.Items.Count = 0 AndAlso _intcount > 5 Then
            qlstbx5.Items.Add(fromCode)
        ElseIf qlstbx6.Items.Count = 0 AndAlso _intcount > 6 Then
            qlstbx6.Items.Add(fromCode)
        ElseIf qlstbx7.Items.Count = 0 AndAlso _intcount > 7 Then
            qlstbx7.Items.Add(fromCode)
        ElseIf qlstbx8.Items.Count = 0 AndAlso _intcount > 8 Then
            qlstbx8.Items.Add(fromCode)
        ElseIf qlstbx9.Items.Count = 0 AndAlso _intcount > 9 Then
            qlstbx9.Items.Add(fromCode)
        ElseIf qlstbx10.Items.Count = 0 AndAlso _intcount > 10 Then
            qlstbx10.Items.Add(fromCode)
        ElseIf qlstbx11.Items.Count = 0 AndAlso _intcount > 11 Then
            qlstbx11.Items.Add(fromCode)
        ElseIf qlstbx12.Items.Count = 0 AndAlso _intcount > 12 Then
            qlstbx12.Items.Add(fromCode)
        ElseIf qlstbx13.Items.Count = 0 AndAlso _intcount > 13 Then
            qlstbx13.Items.Add(fromCode)
        ElseIf qlstbx14.Items.Count = 0 AndAlso _intcount > 14 Then
            qlstbx14.Items.Add(fromCode)
        ElseIf qlstbx15.Items.Count = 0 AndAlso _intcount > 15 Then
            qlstbx15.Items.Add(fromCode)
        ElseIf qlstbx16.Items.Count = 0 AndAlso _intcount > 16 Then
            qlstbx16.Items.Add(fromCode)
        ElseIf qlstbx17.Items.Count = 0 AndAlso _intcount > 17 Then
            qlstbx17.Items.Add(fromCode)
        ElseIf qlstbx18.Items.Count = 0 AndAlso _intcount > 18 Then
            qlstbx18.Items.Add(fromCode)
        ElseIf qlstbx19.Items.Count = 0 AndAlso _intcount > 19 Then
            qlstbx19.Items.Add(fromCode)
        End If
    End Sub

    ''' <summary>
    ''' Replaces the code in the slot named by index, for 0 to 19; any other index matches no Case
    ''' and changes nothing. The chosen box must already hold at least one item, because Items(0) on
    ''' an empty box throws ArgumentOutOfRangeException. A single-space placeholder left by
    ''' RemoveSpecific counts as an item, so a blanked slot can be refilled here, while AddTo skips
    ''' it.
    ''' </summary>
    Private Sub AddToPlan(fromCode As Object, index As Integer)
        Select Case index
            Case 0
                ' Removes the current first item and then appends the new code, so a box holding
                ' one item ends with fromCode as its only entry and the slot keeps its position.
                qlstbx0.Items.Remove(qlstbx0.Items(0))
                qlstbx0.Items.Add(fromCode)
            Case 1
                qlstbx1.Items.Remove(qlstbx1.Items(0))
                qlstbx1.Items.Add(fromCode)
            Case 2
                qlstbx2.Items.Remove(qlstbx2.Items(0))
                qlstbx2.Items.Add(fromCode)
            Case 3
                qlstbx3.Items.Remove(qlstbx3.Items(0))
                qlstbx3.Items.Add(fromCode)
            Case 4
                qlstbx4.Items.Remove(qlstbx4.Items(0))
                qlstbx4.Items.Add(fromCode)
            Case 5
                qlstbx5.Items.Remove(qlstbx5.Items(0))
                qlstbx5.Items.Add(fromCode)
            Case 6
                qlstbx6.Items.Remove(qlstbx6.Items(0))
                qlstbx6.Items.Add(fromCode)
            Case 7
                qlstbx7.Items.Remove(qlstbx7.Items(0))
                qlstbx7.Items.Add(fromCode)
            Case 8
                qlstbx8.Items.Remove(qlstbx8.Items(0))
                qlstbx8.Items.Add(fromCode)
            Case 9
                qlstbx9.Items.Remove(qlstbx9.Items(0))
                qlstbx9.Items.Add(fromCode)
            Case 10
                qlstbx10.Items.Remove(qlstbx10.Items(0))
                qlstbx10.Items.Add(fromCode)
            Case 11
                qlstbx11.Items.Remove(qlstbx11.Items(0))
                qlstbx11.Items.Add(fromCode)
            Case 12
                qlstbx12.Items.Remove(qlstbx12.Items(0))
                qlstbx12.Items.Add(fromCode)
            Case 13
                qlstbx13.Items.Remove(qlstbx13.Items(0))
                qlstbx13.Items.Add(fromCode)
            Case 14
                qlstbx14.Items.Remove(qlstbx14.Items(0))
                qlstbx14.Items.Add(fromCode)
            Case 15
                qlstbx15.Items.Remove(qlstbx15.Items(0))
                qlstbx15.Items.Add(fromCode)
            Case 16
                qlstbx16.Items.Remove(qlstbx16.Items(0))
                qlstbx16.Items.Add(fromCode)
            Case 17
                qlstbx17.Items.Remove(qlstbx17.Items(0))
                qlstbx17.Items.Add(fromCode)
            Case 18
                qlstbx18.Items.Remove(qlstbx18.Items(0))
                qlstbx18.Items.Add(fromCode)
            Case 19
                qlstbx19.Items.Remove(qlstbx19.Items(0))
                qlstbx19.Items.Add(fromCode)
        End Select
    End Sub

    ''' <summary>
    ''' Chooses how a removal behaves. For the plan, level and job code types, slots stay fixed
    ''' unless the calling form is bm0820. For "package code", slots stay fixed only for the four
    ''' listed forms. Every other type compacts the slots. Matching is by exact string value of
    ''' strMFType and strCallingForm.
    ''' </summary>
    Private Sub qbttnRemove_Click(sender As System.Object, e As System.EventArgs) Handles qbttnRemove.Click


        Select Case strMFType
            Case "plan code", "level code", "plan range", _
                 "package level code", "plan code from", _
                "plan code new", "plan code add", "job code from", _
                "job code to"
                Select Case strCallingForm
                    Case "bm0820"
                        RemoveGeneral()
                    Case Else
                        RemoveSpecific()
                End Select
            Case "package code"
                Select Case strCallingForm
                    Case "bm0230", "bm0800", "bm0850", "bmi010"
                        RemoveSpecific()
                    Case Else
                        RemoveGeneral()
                End Select
            Case Else
                RemoveGeneral()
        End Select
    End Sub

    ''' <summary>
    ''' Acts only on the first box, counting from slot 0, that has a selection; selections in later
    ''' boxes are ignored in the same click. It swaps the selected code for a single space so the
    ''' box still has an item and no other code changes slot. For example, slots "A", "B", "C" with
    ''' "B" selected become "A", " ", "C". When no box has a selection, nothing happens.
    ''' </summary>
    Private Sub RemoveSpecific()
        If qlstbx0.SelectedItem IsNot Nothing Then
            qlstbx0.Items.Remove(qlstbx0.SelectedItem)
            ' The placeholder keeps Items.Count above zero, so AddTo will not reuse this slot,
            ' while AddToPlan can still overwrite it through Items(0).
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
        ElseIf qlstbx10.SelectedItem IsNot Nothing Then
            qlstbx10.Items.Remove(qlstbx10.SelectedItem)
            qlstbx10.Items.Add(" ")
        ElseIf qlstbx11.SelectedItem IsNot Nothing Then
            qlstbx11.Items.Remove(qlstbx11.SelectedItem)
            qlstbx11.Items.Add(" ")
        ElseIf qlstbx12.SelectedItem IsNot Nothing Then
            qlstbx12.Items.Remove(qlstbx12.SelectedItem)
            qlstbx12.Items.Add(" ")
        ElseIf qlstbx13.SelectedItem IsNot Nothing Then
            qlstbx13.Items.Remove(qlstbx13.SelectedItem)
            qlstbx13.Items.Add(" ")
        ElseIf qlstbx14.SelectedItem IsNot Nothing Then
            qlstbx14.Items.Remove(qlstbx14.SelectedItem)
            qlstbx14.Items.Add(" ")
        ElseIf qlstbx15.SelectedItem IsNot Nothing Then
            qlstbx15.Items.Remove(qlstbx15.SelectedItem)
            qlstbx15.Items.Add(" ")
        ElseIf qlstbx16.SelectedItem IsNot Nothing Then
            qlstbx16.Items.Remove(qlstbx16.SelectedItem)
            qlstbx16.Items.Add(" ")
        ElseIf qlstbx17.SelectedItem IsNot Nothing Then
            qlstbx17.Items.Remove(qlstbx17.SelectedItem)
            qlstbx17.Items.Add(" ")
        ElseIf qlstbx18.SelectedItem IsNot Nothing Then
            qlstbx18.Items.Remove(qlstbx18.SelectedItem)
            qlstbx18.Items.Add(" ")
        ElseIf qlstbx19.SelectedItem IsNot Nothing Then
            qlstbx19.Items.Remove(qlstbx19.SelectedItem)
            qlstbx19.Items.Add(" ")
        End If
    End Sub

    ''' <summary>
    ''' Unlike RemoveSpecific, this removes the selected item from every box that has one, so
    ''' several codes can go in one click. The gaps this leaves are then closed by Reorder.
    ''' </summary>
    Private Sub RemoveGeneral()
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
        qlstbx10.Items.Remove(qlstbx10.SelectedItem)
        qlstbx11.Items.Remove(qlstbx11.SelectedItem)
        qlstbx12.Items.Remove(qlstbx12.SelectedItem)
        qlstbx13.Items.Remove(qlstbx13.SelectedItem)
        qlstbx14.Items.Remove(qlstbx14.SelectedItem)
        qlstbx15.Items.Remove(qlstbx15.SelectedItem)
        qlstbx16.Items.Remove(qlstbx16.SelectedItem)
        qlstbx17.Items.Remove(qlstbx17.SelectedItem)
        qlstbx18.Items.Remove(qlstbx18.SelectedItem)
        qlstbx19.Items.Remove(qlstbx19.SelectedItem)
        ' Runs once, after all twenty removals, so the slots are packed in a single pass over
        ' their final contents.
        Reorder()

    End Sub
    ''' <summary>
    ''' Compacts the slots so the remaining codes fill slots 0 upward with no gaps and keep their
    ''' relative order. For example, slot 0 "A", slot 1 empty and slot 2 "C" become slot 0 "A", slot
    ''' 1 "C", with slot 2 empty. Values are rebuilt from their ToString text, so each slot comes
    ''' back holding a string rather than the object first added.
    ''' </summary>
    Private Sub Reorder()
        'dimension an array so we can hold twenty items at a time in the list
        Dim strreorder(19) As String
        'assign a number to keep track of which array position is being filled
        Dim intpos As Integer = 0
        ' intpos moves forward only for non-empty boxes, so the values land in consecutive array
        ' positions. With at most one step per box it can reach 20 but never indexes past 19.
        If qlstbx0.Items.Count > 0 Then
            'if there is an item in the first box now, put it into the array
            FillArray(strreorder(intpos), qlstbx0)
            'increment what spot in the array is being filled
            intpos += 1
        End If
        If qlstbx1.Items.Count > 0 Then
            ' The array element is passed ByRef, so FillArray writes straight into
            ' strreorder(intpos).
            FillArray(strreorder(intpos), qlstbx1)
            intpos += 1
        End If
        If qlstbx2.Items.Count > 0 Then
            FillArray(strreorder(intpos), qlstbx2)
            intpos += 1
        End If
        If qlstbx3.Items.Count > 0 Then
            FillArray(strreorder(intpos), qlstbx3)
            intpos += 1
        End If
        If qlstbx4.Items.Count > 0 Then
            FillArray(strreorder(intpos), qlstbx4)
            intpos += 1
        End If
        If qlstbx5.Items.Count > 0 Then
            FillArray(strreorder(intpos), qlstbx5)
            intpos += 1
        End If
        If qlstbx6.Items.Count > 0 Then
            FillArray(strreorder(intpos), qlstbx6)
            intpos += 1
        End If
        If qlstbx7.Items.Count > 0 Then
            FillArray(strreorder(intpos), qlstbx7)
            intpos += 1
        End If
        If qlstbx8.Items.Count > 0 Then
            FillArray(strreorder(intpos), qlstbx8)
            intpos += 1
        End If
        If qlstbx9.Items.Count > 0 Then
            FillArray(strreorder(intpos), qlstbx9)
            intpos += 1
        End If
        If qlstbx10.Items.Count > 0 Then
            FillArray(strreorder(intpos), qlstbx10)
            intpos += 1
        End If
        If qlstbx11.Items.Count > 0 Then
            FillArray(strreorder(intpos), qlstbx11)
            intpos += 1
        End If
        If qlstbx12.Items.Count > 0 Then
            FillArray(strreorder(intpos), qlstbx12)
            intpos += 1
        End If
        If qlstbx13.Items.Count > 0 Then
            FillArray(strreorder(intpos), qlstbx13)
            intpos += 1
        End If
        If qlstbx14.Items.Count > 0 Then
            FillArray(strreorder(intpos), qlstbx14)
            intpos += 1
        End If
        If qlstbx15.Items.Count > 0 Then
            FillArray(strreorder(intpos), qlstbx15)
            intpos += 1
        End If
        If qlstbx16.Items.Count > 0 Then
            FillArray(strreorder(intpos), qlstbx16)
            intpos += 1
        End If
        If qlstbx17.Items.Count > 0 Then
            FillArray(strreorder(intpos), qlstbx17)
            intpos += 1
        End If
        If qlstbx18.Items.Count > 0 Then
            FillArray(strreorder(intpos), qlstbx18)
            intpos += 1
        End If
        If qlstbx19.Items.Count > 0 Then
            FillArray(strreorder(intpos), qlstbx19)
            intpos += 1
        End If
        ' Clearing has to come after every box has been copied into strreorder, or the codes would
        ' be lost before they could be put back.
        ClearTo()
        'add the items back into the list boxes
        If Not strreorder(0) Is Nothing Then
            ' Each value goes back into the box matching its array position, which is what closes
            ' the gaps.
            qlstbx0.Items.Add(strreorder(0))
        End If
        If Not strreorder(1) Is Nothing Then
            ' Slot 1 receives the second surviving value, whichever box it came from.
            qlstbx1.Items.Add(strreorder(1))
        End If
        If Not strreorder(2) Is Nothing Then
            qlstbx2.Items.Add(strreorder(2))
        End If
        If Not strreorder(3) Is Nothing Then
            qlstbx3.Items.Add(strreorder(3))
        End If
        If Not strreorder(4) Is Nothing Then
            qlstbx4.Items.Add(strreorder(4))
        End If
        If Not strreorder(5) Is Nothing Then
            qlstbx5.Items.Add(strreorder(5))
        End If
        If Not strreorder(6) Is Nothing Then
            qlstbx6.Items.Add(strreorder(6))
        End If
        If Not strreorder(7) Is Nothing Then
            qlstbx7.Items.Add(strreorder(7))
        End If
        If Not strreorder(8) Is Nothing Then
            qlstbx8.Items.Add(strreorder(8))
        End If
        If Not strreorder(9) Is Nothing Then
            qlstbx9.Items.Add(strreorder(9))
        End If
        If Not strreorder(10) Is Nothing Then
            qlstbx10.Items.Add(strreorder(10))
        End If
        If Not strreorder(11) Is Nothing Then
            qlstbx11.Items.Add(strreorder(11))
        End If
        If Not strreorder(12) Is Nothing Then
            qlstbx12.Items.Add(strreorder(12))
        End If
        If Not strreorder(13) Is Nothing Then
            qlstbx13.Items.Add(strreorder(13))
        End If
        If Not strreorder(14) Is Nothing Then
            qlstbx14.Items.Add(strreorder(14))
        End If
        If Not strreorder(15) Is Nothing Then
            qlstbx15.Items.Add(strreorder(15))
        End If
        If Not strreorder(16) Is Nothing Then
            qlstbx16.Items.Add(strreorder(16))
        End If
        If Not strreorder(17) Is Nothing Then
            qlstbx17.Items.Add(strreorder(17))
        End If
        If Not strreorder(18) Is Nothing Then
            qlstbx18.Items.Add(strreorder(18))
        End If
        If Not strreorder(19) Is Nothing Then
            ' Slot 19 can be filled again only when all twenty boxes held a value, that is, when
            ' nothing was removed.
            qlstbx19.Items.Add(strreorder(19))
        End If
    End Sub

    ''' <summary>
    ''' Writes the text of the box's items into toArray, which is passed ByRef so the caller's array
    ''' element changes. Each item overwrites the previous one, so a box with several items gives
    ''' the text of its last non-Nothing item. A box with no items leaves toArray unchanged, which
    ''' Reorder avoids by checking Items.Count first.
    ''' </summary>
    Private Sub FillArray(ByRef toArray As String, listB As ListBox)
        For Each element As Object In listB.Items

            ' Skips Nothing so that such an entry cannot overwrite text already taken from an
            ' earlier item.
            If Not element Is Nothing Then
                toArray = element.ToString
            End If

        Next

    End Sub

    ''' <summary>
    ''' Closes the form without changing the slots first.
    ''' </summary>
    Private Sub tlStrpBttnCancel_Click(sender As System.Object, e As System.EventArgs) Handles tlStrpBttnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Empties every slot. No Reorder is needed afterward, because nothing is left to compact.
    ''' </summary>
    Private Sub tlStrpBttnClear_Click(sender As System.Object, e As System.EventArgs) Handles tlStrpBttnClear.Click
        ClearTo()
    End Sub

    ''' <summary>
    ''' Clears all twenty boxes. Reorder relies on this to reset every slot before writing back the
    ''' compacted values, so any box left out here would keep its old code next to the refilled
    ''' ones.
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
        qlstbx10.Items.Clear()
        qlstbx11.Items.Clear()
        qlstbx12.Items.Clear()
        qlstbx13.Items.Clear()
        qlstbx14.Items.Clear()
        qlstbx15.Items.Clear()
        qlstbx16.Items.Clear()
        qlstbx17.Items.Clear()
        qlstbx18.Items.Clear()
        qlstbx19.Items.Clear()
    End Sub

    ''' <summary>
    ''' Passes the toolbar click straight to SortByAlpha.
    ''' </summary>
    Private Sub tlStrpBttnSortByAlpha_Click(sender As System.Object, e As System.EventArgs) Handles tlStrpBttnSortByAlpha.Click
        SortByAlpha()
    End Sub


End Class
