' Moves codes picked in the qlstBxFrom list into twenty slot lists, qlstbx0 through qlstbx19, and
' can hide the upper ten level labels. The Add button sends each selected item either to
' AddToLevel, which overwrites the first item of one slot, or to AddTo; strMFType and
' strCallingForm decide which. FillTo and FillToPos instead walk the first twenty entries of
' arrayEntryFound and arrayEntryValue. Each entry that is not found and not blank goes to AddTo,
' or to AddToPlan along with its index. AddToLevel relies on every slot list holding at least one
' item, with a single space marking an empty slot.
Partial Public Class frmMasterFileSelect
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Hides only labels 11 through 20; labels 1 through 10 keep whatever visibility they already
    ''' had.
    ''' </summary>
    Private Sub HidePlanCodes10()

        qlblLevel11.Visible = False
        qlblLevel12.Visible = False
        qlblLevel13.Visible = False
        qlblLevel14.Visible = False
        qlblLevel15.Visible = False

        qlblLevel16.Visible = False
        qlblLevel17.Visible = False
        qlblLevel18.Visible = False
        qlblLevel19.Visible = False
        qlblLevel20.Visible = False

    End Sub


    Private Sub FillTo()

        ' c runs from 0 to 19, twenty passes in all, so both arrays need at least twenty elements;
        ' values reach AddTo in index order.
        Dim c As Integer = 0

        Do Until c > 19

            ' An entry is skipped when it was already found or when its value trims to empty. So "
            ' " is skipped, but " A1 " is passed on untrimmed. The value must not be Nothing,
            ' because ToString is called on it before the blank test.
            If arrayEntryFound(c) = False AndAlso arrayEntryValue(c).ToString.Trim <> "" Then
                AddTo(arrayEntryValue(c))
            End If

            c = c + 1

        Loop

    End Sub


    ''' <summary>
    ''' Same scan as FillTo, but AddToPlan also receives the index c, so each value travels with its
    ''' position 0 to 19.
    ''' </summary>
    Private Sub FillToPos()

        Dim c As Integer = 0

        Do Until c > 19

            If arrayEntryFound(c) = False AndAlso arrayEntryValue(c).ToString.Trim <> "" Then
                AddToPlan(arrayEntryValue(c), c)
            End If

            c = c + 1

        Loop

    End Sub


    Private Sub qbttnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnAdd.Click

        ' With nothing selected, only the status text changes and no slot is touched.
        If qlstBxFrom.SelectedItems.Count = 0 Then
            qTlStrpSttsLblLv.Text = "Please select items"
        Else

            ' The type strings are matched exactly, so a strMFType that equals none of them falls
            ' through to the final Case Else and AddTo.
            Select Case strMFType

                Case Is = "plan code", "plan range", "plan code from", "plan code new",
                        "plan code add"

                    Select Case strCallingForm

                        ' The calling-form lists differ between branches. This one has bm0810 and
                        ' bm0830 but not bm0800, while the level branch has bm0800 but neither of
                        ' those. So "level code" from bm0810 goes to AddTo, but "plan code" from
                        ' bm0810 goes to AddToLevel.
                        Case Is = "bm0200", "bm0210", "bm0220", "bm0230", "bm0240", "bm0260", "bm0270",
                                    "bm0810", "bm0830", "bm0850", "bm0920", "bmi010", "bmi100", "bm0900"

                            ' Items are placed one at a time in selection order; the status text
                            ' is cleared only on the AddToLevel paths.
                            For Each iTem In qlstBxFrom.SelectedItems
                                AddToLevel(iTem)
                                qTlStrpSttsLblLv.Text = ""
                            Next

                        Case Else
                            For Each iTem In qlstBxFrom.SelectedItems 'add items to form
                                AddTo(iTem)
                            Next

                    End Select

                ' Level and package-level codes follow the same pattern as plan codes, with their
                ' own calling-form list.
                Case Is = "level code", "package level code"

                    Select Case strCallingForm

                        Case Is = "bm0200", "bm0210", "bm0220", "bm0230", "bm0240", "bm0260", "bm0270",
                                    "bm0800", "bm0850", "bm0920", "bmi010", "bmi100", "bm0900"

                            For Each iTem In qlstBxFrom.SelectedItems
                                AddToLevel(iTem)
                                qTlStrpSttsLblLv.Text = ""
                            Next

                        Case Else
                            For Each iTem In qlstBxFrom.SelectedItems 'add items to form
                                AddTo(iTem)
                            Next

                    End Select

                Case Is = "package code"

                    Select Case strCallingForm

                        ' Package codes use a shorter list of four calling forms; any other form
                        ' sends the items to AddTo.
                        Case Is = "bm0230", "bm0800", "bm0850", "bmi010"

                            For Each iTem In qlstBxFrom.SelectedItems
                                AddToLevel(iTem)
                                qTlStrpSttsLblLv.Text = ""
                            Next

                        Case Else
                            For Each iTem In qlstBxFrom.SelectedItems 'add items to form
                                AddTo(iTem)
                            Next

                    End Select

                ' These four types always go to AddToLevel, whatever form called.
                Case Is = "absence reason main", "job code from", "job code to", "pay type exclude"

                    For Each iTem In qlstBxFrom.SelectedItems
                        AddToLevel(iTem)
                        qTlStrpSttsLblLv.Text = ""
                    Next

                Case Else

                    For Each iTem In qlstBxFrom.SelectedItems 'add items to form
                        AddTo(iTem)
                    Next

            End Select

        End If

    End Sub


    ''' <summary>
    ''' Puts fromCode into exactly one slot list, or into none. A slot with a selected item wins,
    ''' checked from qlstbx0 upward. Its item at index 0 is removed and fromCode is appended, so a
    ''' slot that held only one item ends with fromCode as its sole entry. If no slot is selected
    ''' and no slot starts with a single space, the method returns without placing fromCode
    ''' anywhere.
    ''' </summary>
    Private Sub AddToLevel(ByVal fromCode As Object)

        If qlstbx0.SelectedItem IsNot Nothing Then
            qlstbx0.Items.Remove(qlstbx0.Items(0))
            qlstbx0.Items.Add(fromCode)

        ElseIf qlstbx1.SelectedItem IsNot Nothing Then
            qlstbx1.Items.Remove(qlstbx1.Items(0))
            qlstbx1.Items.Add(fromCode)

        ElseIf qlstbx2.SelectedItem IsNot Nothing Then
            qlstbx2.Items.Remove(qlstbx2.Items(0))
            qlstbx2.Items.Add(fromCode)

        ElseIf qlstbx3.SelectedItem IsNot Nothing Then
            qlstbx3.Items.Remove(qlstbx3.Items(0))
            qlstbx3.Items.Add(fromCode)

        ElseIf qlstbx4.SelectedItem IsNot Nothing Then
            qlstbx4.Items.Remove(qlstbx4.Items(0))
            qlstbx4.Items.Add(fromCode)

        ElseIf qlstbx5.SelectedItem IsNot Nothing Then
            qlstbx5.Items.Remove(qlstbx5.Items(0))
            qlstbx5.Items.Add(fromCode)

        ElseIf qlstbx6.SelectedItem IsNot Nothing Then
            qlstbx6.Items.Remove(qlstbx6.Items(0))
            qlstbx6.Items.Add(fromCode)

        ElseIf qlstbx7.SelectedItem IsNot Nothing Then
            qlstbx7.Items.Remove(qlstbx7.Items(0))
            qlstbx7.Items.Add(fromCode)

        ElseIf qlstbx8.SelectedItem IsNot Nothing Then
            qlstbx8.Items.Remove(qlstbx8.Items(0))
            qlstbx8.Items.Add(fromCode)

        ElseIf qlstbx9.SelectedItem IsNot Nothing Then
            qlstbx9.Items.Remove(qlstbx9.Items(0))
            qlstbx9.Items.Add(fromCode)

        ElseIf qlstbx10.SelectedItem IsNot Nothing Then
            qlstbx10.Items.Remove(qlstbx10.Items(0))
            qlstbx10.Items.Add(fromCode)

        ElseIf qlstbx11.SelectedItem IsNot Nothing Then
            qlstbx11.Items.Remove(qlstbx11.Items(0))
            qlstbx11.Items.Add(fromCode)

        ElseIf qlstbx12.SelectedItem IsNot Nothing Then
            qlstbx12.Items.Remove(qlstbx12.Items(0))
            qlstbx12.Items.Add(fromCode)

        ElseIf qlstbx13.SelectedItem IsNot Nothing Then
            qlstbx13.Items.Remove(qlstbx13.Items(0))
            qlstbx13.Items.Add(fromCode)

        ElseIf qlstbx14.SelectedItem IsNot Nothing Then
            qlstbx14.Items.Remove(qlstbx14.Items(0))
            qlstbx14.Items.Add(fromCode)

        ElseIf qlstbx15.SelectedItem IsNot Nothing Then
            qlstbx15.Items.Remove(qlstbx15.Items(0))
            qlstbx15.Items.Add(fromCode)

        ElseIf qlstbx16.SelectedItem IsNot Nothing Then
            qlstbx16.Items.Remove(qlstbx16.Items(0))
            qlstbx16.Items.Add(fromCode)

        ElseIf qlstbx17.SelectedItem IsNot Nothing Then
            qlstbx17.Items.Remove(qlstbx17.Items(0))
            qlstbx17.Items.Add(fromCode)

        ElseIf qlstbx18.SelectedItem IsNot Nothing Then
            qlstbx18.Items.Remove(qlstbx18.Items(0))
            qlstbx18.Items.Add(fromCode)

        ElseIf qlstbx19.SelectedItem IsNot Nothing Then
            qlstbx19.Items.Remove(qlstbx19.Items(0))
            qlstbx19.Items.Add(fromCode)

        Else

            ' With no slot selected, the first slot whose first item is a single space is
            ' overwritten. When the Add button passes several items, each call finds the next
            ' blank: with slots 0 and 1 blank, items A and B land in slot 0 and slot 1 in that
            ' order. Every list checked before the match must hold at least one item, because
            ' reading Items(0) on an empty list throws.
            If qlstbx0.Items(0).ToString = " " Then
                qlstbx0.Items.Remove(qlstbx0.Items(0))
                qlstbx0.Items.Add(fromCode)

            ElseIf qlstbx1.Items(0).ToString = " " Then
                qlstbx1.Items.Remove(qlstbx1.Items(0))
                qlstbx1.Items.Add(fromCode)

            ElseIf qlstbx2.Items(0).ToString = " " Then
                qlstbx2.Items.Remove(qlstbx2.Items(0))
                qlstbx2.Items.Add(fromCode)

            ElseIf qlstbx3.Items(0).ToString = " " Then
                qlstbx3.Items.Remove(qlstbx3.Items(0))
                qlstbx3.Items.Add(fromCode)

            ElseIf qlstbx4.Items(0).ToString = " " Then
                qlstbx4.Items.Remove(qlstbx4.Items(0))
                qlstbx4.Items.Add(fromCode)

            ElseIf qlstbx5.Items(0).ToString = " " Then
                qlstbx5.Items.Remove(qlstbx5.Items(0))
                qlstbx5.Items.Add(fromCode)

            ElseIf qlstbx6.Items(0).ToString = " " Then
                qlstbx6.Items.Remove(qlstbx6.Items(0))
                qlstbx6.Items.Add(fromCode)

            ElseIf qlstbx7.Items(0).ToString = " " Then
                qlstbx7.Items.Remove(qlstbx7.Items(0))
                qlstbx7.Items.Add(fromCode)

            ElseIf qlstbx8.Items(0).ToString = " " Then
                qlstbx8.Items.Remove(qlstbx8.Items(0))
                qlstbx8.Items.Add(fromCode)

            ElseIf qlstbx9.Items(0).ToString = " " Then
                qlstbx9.Items.Remove(qlstbx9.Items(0))
                qlstbx9.Items.Add(fromCode)

            ElseIf qlstbx10.Items(0).ToString = " " Then
                qlstbx10.Items.Remove(qlstbx10.Items(0))
                qlstbx10.Items.Add(fromCode)

            ElseIf qlstbx11.Items(0).ToString = " " Then
                qlstbx11.Items.Remove(qlstbx11.Items(0))
                qlstbx11.Items.Add(fromCode)

            ElseIf qlstbx12.Items(0).ToString = " " Then
                qlstbx12.Items.Remove(qlstbx12.Items(0))
                qlstbx12.Items.Add(fromCode)

            ElseIf qlstbx13.Items(0).ToString = " " Then
                qlstbx13.Items.Remove(qlstbx13.Items(0))
                qlstbx13.Items.Add(fromCode)

            ElseIf qlstbx14.Items(0).ToString = " " Then
                qlstbx14.Items.Remove(qlstbx14.Items(0))
                qlstbx14.Items.Add(fromCode)

            ElseIf qlstbx15.Items(0).ToString = " " Then
                qlstbx15.Items.Remove(qlstbx15.Items(0))
                qlstbx15.Items.Add(fromCode)

            ElseIf qlstbx16.Items(0).ToString = " " Then
                qlstbx16.Items.Remove(qlstbx16.Items(0))
                qlstbx16.Items.Add(fromCode)

            ElseIf qlstbx17.Items(0).ToString = " " Then
                qlstbx17.Items.Remove(qlstbx17.Items(0))
                qlstbx17.Items.Add(fromCode)

            ElseIf qlstbx18.Items(0).ToString = " " Then
                qlstbx18.Items.Remove(qlstbx18.Items(0))
                qlstbx18.Items.Add(fromCode)

            ElseIf qlstbx19.Items(0).ToString = " " Then
                qlstbx19.Items.Remove(qlstbx19.Items(0))
                qlstbx19.Items.Add(fromCode)

            End If

        End If

    End Sub


End Class
