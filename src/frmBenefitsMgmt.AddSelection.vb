' Moves codes selected in qlstBxFrom into ten single-slot list boxes, qlstbx0 through qlstbx9,
' when qbttnAdd is clicked. AddOne picks one of two modes from the retrieve values of the
' frmReport report objects. In replace mode, AddToLevel overwrites the first item of a selected
' box or of a placeholder box. In fill mode, FindInTo skips codes already shown in any box and
' AddTo puts each new code into the first empty box. Results are reported through
' qTlStrpSttsLblLv, and AddToPlan offers the same overwrite step by a 1-based box number.
Partial Public Class frmBenefitsMgmt
    Inherits System.Windows.Forms.Form

    Private Sub qbttnAdd_Click(sender As System.Object, e As System.EventArgs) Handles qbttnAdd.Click
        AddOne()
    End Sub
    Private Sub AddOne()

        ' With nothing selected, only the status label changes and no box is touched.
        If qlstBxFrom.SelectedItems.Count = 0 Then
            qTlStrpSttsLblLv.Text = "Please select items"
            Exit Sub
        End If

        ' Replace mode is chosen when any listed report object's retrieve text equals one of the
        ' listed field names. VB's Or does not short-circuit, so every retrieve value is read on
        ' each click. In this mode duplicates are not checked and boxes are overwritten rather
        ' than filled.
        If frmReport.BM0200.retrieve = "plan code" Or
                frmReport.BM0210.retrieve = "plan code" Or
                frmReport.BM0220.retrieve = "plan code" Or
                frmReport.BM0240.retrieve = "plan code" Or
                frmReport.BM0250.retrieve = "plan code" Or
                frmReport.BM0260.retrieve = "plan code" Or
                frmReport.BM0270.retrieve = "plan code" Or
                frmReport.BM0850.retrieve = "plan code" Or
                frmReport.BM0920.retrieve = "plan code" Or
                frmReport.BMI010.retrieve = "plan code" Or
                frmReport.BM0230.retrieve = "plan code" Or
                frmReport.BM0900.retrieve = "plan code" Or
                frmReport.BM0200.retrieve = "plan range" Or
                frmReport.BM0210.retrieve = "plan range" Or
                frmReport.BM0220.retrieve = "plan range" Or
                frmReport.BM0240.retrieve = "plan range" Or
                frmReport.BM0250.retrieve = "plan range" Or
                frmReport.BM0260.retrieve = "plan range" Or
                frmReport.BM0270.retrieve = "plan range" Or
                frmReport.BMI010.retrieve = "plan range" Or
                frmReport.BM0850.retrieve = "plan range" Or
                frmReport.BM0920.retrieve = "plan range" Or
                frmReport.BM0200.retrieve = "level code" Or
                frmReport.BM0210.retrieve = "level code" Or
                frmReport.BM0220.retrieve = "level code" Or
                frmReport.BM0240.retrieve = "level code" Or
                frmReport.BM0250.retrieve = "level code" Or
                frmReport.BM0260.retrieve = "level code" Or
                frmReport.BM0270.retrieve = "level code" Or
                frmReport.BM0900.retrieve = "level code" Or
                frmReport.BM0920.retrieve = "level code" Or
                frmReport.BMI010.retrieve = "level code" Or
                frmReport.BM0800.retrieve = "package level code" Or
                frmReport.BMI010.retrieve = "package level code" Or
                frmReport.BM0800.retrieve = "package code" Or
                frmReport.BM0810.retrieve = "plan code from" Or
                frmReport.BM0830.retrieve = "plan code from" Or
                frmReport.BMI010.retrieve = "plan code from" Or
                frmReport.BM0850.retrieve = "level code" Or
                frmReport.BM0850.retrieve = "package level code" Or
                frmReport.BM0850.retrieve = "package code" Or
                frmReport.BM0230.retrieve = "level code" Or
                frmReport.BM0230.retrieve = "package level code" Or
                frmReport.BM0230.retrieve = "package code" Or
                frmReport.BM0810.retrieve = "plan code new" Or
                frmReport.BM0830.retrieve = "plan code add" Then


            ' Each selected code goes through AddToLevel in turn, and each call picks its target
            ' box afresh from the current selections and placeholders.
            For Each fromCode As Object In qlstBxFrom.SelectedItems()

                AddToLevel(fromCode)
                ' The status label is reset on every pass, clearing any earlier prompt.
                qTlStrpSttsLblLv.Text = ""


            Next
        Else
            ' added stays True only when every selected code was already present in some box, and
            ' it turns False as soon as one code is passed to AddTo. Example: with A and B
            ' selected and A already in qlstbx0, only B is added and the label is cleared. If both
            ' are present, the duplicate message is shown instead.
            Dim added As Boolean = True
            For Each fromCode As Object In qlstBxFrom.SelectedItems()
                If FindInTo(fromCode) = False Then
                    AddTo(fromCode)
                    added = False
                End If

            Next
            If added = True Then
                qTlStrpSttsLblLv.Text = "The item is already added"
                Exit Sub
            Else
                qTlStrpSttsLblLv.Text = ""

            End If



        End If

    End Sub

    ''' <summary>
    ''' Searches the ten boxes in order and returns True at the first box whose Items contain
    ''' fromCode, using the list's own equality check. With no match, the Boolean keeps its default
    ''' False. All ten boxes are searched even when AddTo may only fill the first five.
    ''' </summary>
    Private Function FindInTo(ByVal fromCode As Object) As Boolean
        Dim added As Boolean

        If qlstbx0.Items.Contains(fromCode) = True Then
            added = True
        ElseIf qlstbx1.Items.Contains(fromCode) = True Then
            added = True
        ElseIf qlstbx2.Items.Contains(fromCode) = True Then
            added = True
        ElseIf qlstbx3.Items.Contains(fromCode) = True Then
            added = True
        ElseIf qlstbx4.Items.Contains(fromCode) = True Then
            added = True
        ElseIf qlstbx5.Items.Contains(fromCode) = True Then
            added = True
        ElseIf qlstbx6.Items.Contains(fromCode) = True Then
            added = True
        ElseIf qlstbx7.Items.Contains(fromCode) = True Then
            added = True
        ElseIf qlstbx8.Items.Contains(fromCode) = True Then
            added = True
        ElseIf qlstbx9.Items.Contains(fromCode) = True Then
            added = True
        End If
        Return added
    End Function

    ''' <summary>
    ''' Puts fromCode into the first box, counting from qlstbx0, that has no items. When
    ''' frmReport.selTree is "pay833ld" or "pay833sd", all ten boxes are candidates; otherwise only
    ''' qlstbx0 to qlstbx4 are. Example: with qlstbx0 and qlstbx1 filled, the code lands in qlstbx2.
    ''' If every candidate box already holds an item, nothing is added and no message is set here.
    ''' </summary>
    Private Sub AddTo(ByVal fromCode As Object)
        If frmReport.selTree = "pay833ld" Or frmReport.selTree = "pay833sd" Then

            If qlstbx0.Items.Count = 0 Then
                qlstbx0.Items.Add(fromCode)
            ElseIf qlstbx1.Items.Count = 0 Then
                qlstbx1.Items.Add(fromCode)
            ElseIf qlstbx2.Items.Count = 0 Then
                qlstbx2.Items.Add(fromCode)
            ElseIf qlstbx3.Items.Count = 0 Then
                qlstbx3.Items.Add(fromCode)
            ElseIf qlstbx4.Items.Count = 0 Then
                qlstbx4.Items.Add(fromCode)
            ElseIf qlstbx5.Items.Count = 0 Then
                qlstbx5.Items.Add(fromCode)
            ElseIf qlstbx6.Items.Count = 0 Then
                qlstbx6.Items.Add(fromCode)
            ElseIf qlstbx7.Items.Count = 0 Then
                qlstbx7.Items.Add(fromCode)
            ElseIf qlstbx8.Items.Count = 0 Then
                qlstbx8.Items.Add(fromCode)
            ElseIf qlstbx9.Items.Count = 0 Then
                qlstbx9.Items.Add(fromCode)
            End If
        Else

            If qlstbx0.Items.Count = 0 Then
                qlstbx0.Items.Add(fromCode)
            ElseIf qlstbx1.Items.Count = 0 Then
                qlstbx1.Items.Add(fromCode)
            ElseIf qlstbx2.Items.Count = 0 Then
                qlstbx2.Items.Add(fromCode)
            ElseIf qlstbx3.Items.Count = 0 Then
                qlstbx3.Items.Add(fromCode)
            ElseIf qlstbx4.Items.Count = 0 Then
                qlstbx4.Items.Add(fromCode)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Replaces the item at index 0 of the box chosen by a 1-based number with fromCode, where 1 is
    ''' qlstbx0 and 10 is qlstbx9; any other number changes nothing. The chosen box must hold at
    ''' least one item, since Items(0) is read before removal. Because Add appends, a box holding
    ''' several items ends with fromCode last rather than first.
    ''' </summary>
    Private Sub AddToPlan(ByVal fromCode As Object, ByVal index As Integer)
        If index = 1 Then
            qlstbx0.Items.Remove(qlstbx0.Items(0))
            qlstbx0.Items.Add(fromCode)
        ElseIf index = 2 Then
            qlstbx1.Items.Remove(qlstbx1.Items(0))
            qlstbx1.Items.Add(fromCode)
        ElseIf index = 3 Then
            qlstbx2.Items.Remove(qlstbx2.Items(0))
            qlstbx2.Items.Add(fromCode)
        ElseIf index = 4 Then
            qlstbx3.Items.Remove(qlstbx3.Items(0))
            qlstbx3.Items.Add(fromCode)
        ElseIf index = 5 Then
            qlstbx4.Items.Remove(qlstbx4.Items(0))
            qlstbx4.Items.Add(fromCode)
        ElseIf index = 6 Then
            qlstbx5.Items.Remove(qlstbx5.Items(0))
            qlstbx5.Items.Add(fromCode)
        ElseIf index = 7 Then
            qlstbx6.Items.Remove(qlstbx6.Items(0))
            qlstbx6.Items.Add(fromCode)
        ElseIf index = 8 Then
            qlstbx7.Items.Remove(qlstbx7.Items(0))
            qlstbx7.Items.Add(fromCode)
        ElseIf index = 9 Then
            qlstbx8.Items.Remove(qlstbx8.Items(0))
            qlstbx8.Items.Add(fromCode)
        ElseIf index = 10 Then
            qlstbx9.Items.Remove(qlstbx9.Items(0))

            qlstbx9.Items.Add(fromCode)
        End If


    End Sub

    ''' <summary>
    ''' Chooses the target box in two passes. It first takes the lowest-numbered box that has a
    ''' selected item; otherwise it takes the lowest-numbered box whose first item is a single
    ''' space, treated as an empty placeholder. Either way the item at index 0 is removed, which
    ''' need not be the selected one, and fromCode is appended.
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
        Else

            ' This fallback reads Items(0) of each box until a match, so every box checked must
            ' contain at least one item, or an ArgumentOutOfRangeException is raised. If no box
            ' starts with a placeholder, the code is not placed anywhere.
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
            End If
        End If
    End Sub


End Class
