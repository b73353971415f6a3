' Keeps a group of list boxes on the benefits form mutually exclusive while certain report modes
' are active, and lets the user sort qlstBxFrom, print the form or submit. The handlers for
' qlstbx2 through qlstbx9 read the retrieve values of report objects on frmReport. When one of the
' listed values is current and the box gets a new selection, they clear the selection in every
' other box from qlstbx0 to qlstbx9, so only one box holds a choice. These retrieve values must be
' set before the user picks an item, or the exclusion does not apply. The toolbar handlers hand
' off to SortByAlpha, to the form printer and to Submit.
Imports TELTANORNetBase.TELTANORDateTimeBase
Imports TELTANORNetBase.TELTANORBase
Imports TELTANORNetBase.QSSDB
Imports TELTANORSystem.TELTANORNetBase

Partial Public Class frmBenefitsMgmt
    Inherits System.Windows.Forms.Form

#Region "Common Subs"

    ''' <summary>
    ''' Runs on every selection change in qlstbx2, including changes made by another handler
    ''' clearing it. The clearing below only happens for a real selection under one of the listed
    ''' retrieve modes.
    ''' </summary>
    Private Sub qlstbx2_selectedindexchange(sender As Object, e As EventArgs) Handles qlstbx2.SelectedIndexChanged
        ' Clearing a box from another handler can raise this event with no item selected. This
        ' check makes such nested calls return at once, so the clearing does not cascade from box
        ' to box.
        If Not qlstbx2.SelectedItem Is Nothing Then
            ' VB's Or evaluates every comparison instead of stopping at the first match, so all
            ' these retrieve values are read each time and their order has no effect. Some report
            ' objects appear with several values, e.g. BMI010 with plan code, package level code,
            ' plan code from and level code, so any of those modes makes this box exclusive.
            If frmReport.BM0200.retrieve = "plan code" Or _
               frmReport.BM0210.retrieve = "plan code" Or _
               frmReport.BM0220.retrieve = "plan code" Or _
               frmReport.BM0240.retrieve = "plan code" Or _
               frmReport.BM0250.retrieve = "plan code" Or _
               frmReport.BM0260.retrieve = "plan code" Or _
               frmReport.BM0270.retrieve = "plan code" Or _
               frmReport.BMI010.retrieve = "plan code" Or _
               frmReport.BM0850.retrieve = "plan code" Or _
               frmReport.BM0900.retrieve = "plan code" Or _
               frmReport.BM0920.retrieve = "plan code" Or _
               frmReport.BM0230.retrieve = "plan code" Or _
               frmReport.BM0800.retrieve = "package level code" Or _
               frmReport.BM0850.retrieve = "package level code" Or _
               frmReport.BMI010.retrieve = "package level code" Or _
               frmReport.BM0810.retrieve = "plan code from" Or _
               frmReport.BM0830.retrieve = "plan code from" Or _
               frmReport.BMI010.retrieve = "plan code from" Or _
               frmReport.BM0200.retrieve = "level code" Or _
               frmReport.BM0210.retrieve = "level code" Or _
               frmReport.BM0220.retrieve = "level code" Or _
               frmReport.BM0240.retrieve = "level code" Or _
               frmReport.BM0250.retrieve = "level code" Or _
               frmReport.BM0260.retrieve = "level code" Or _
               frmReport.BM0270.retrieve = "level code" Or _
               frmReport.BM0800.retrieve = "level code" Or _
               frmReport.BM0850.retrieve = "level code" Or _
               frmReport.BM0900.retrieve = "level code" Or _
               frmReport.BM0920.retrieve = "level code" Or _
               frmReport.BMI010.retrieve = "level code" Or _
               frmReport.BM0230.retrieve = "level code" Or _
               frmReport.BM0810.retrieve = "plan code new" Or _
               frmReport.BM0830.retrieve = "plan code add" Then
                ' Clears the nine other boxes, leaving qlstbx2's new choice as the only selection.
                ' If none of the listed values matches, selections in several boxes can exist side
                ' by side.
                qlstbx0.SelectedItem = Nothing
                qlstbx1.SelectedItem = Nothing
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
    ''' Same pattern as the qlstbx2 handler, with qlstbx3 as the box that keeps its selection.
    ''' </summary>
    Private Sub qlstbx3_selectedindexchange(sender As Object, e As EventArgs) Handles qlstbx3.SelectedIndexChanged
        If Not qlstbx3.SelectedItem Is Nothing Then
            ' Checks the same report and value pairs as the qlstbx2 handler, only in a different
            ' order, which makes no difference under Or. Any change to this mode list has to be
            ' copied into each handler, or the boxes will clear one another under different modes.
            If frmReport.BM0200.retrieve = "plan code" Or _
               frmReport.BM0210.retrieve = "plan code" Or _
               frmReport.BM0220.retrieve = "plan code" Or _
               frmReport.BM0240.retrieve = "plan code" Or _
               frmReport.BM0250.retrieve = "plan code" Or _
               frmReport.BM0260.retrieve = "plan code" Or _
               frmReport.BM0270.retrieve = "plan code" Or _
               frmReport.BMI010.retrieve = "plan code" Or _
               frmReport.BM0850.retrieve = "plan code" Or _
               frmReport.BM0900.retrieve = "plan code" Or _
               frmReport.BM0920.retrieve = "plan code" Or _
               frmReport.BM0230.retrieve = "plan code" Or _
               frmReport.BM0800.retrieve = "package level code" Or _
               frmReport.BM0850.retrieve = "package level code" Or _
               frmReport.BMI010.retrieve = "package level code" Or _
               frmReport.BM0810.retrieve = "plan code from" Or _
               frmReport.BM0830.retrieve = "plan code from" Or _
               frmReport.BMI010.retrieve = "plan code from" Or _
               frmReport.BM0200.retrieve = "level code" Or _
               frmReport.BM0210.retrieve = "level code" Or _
               frmReport.BM0220.retrieve = "level code" Or _
               frmReport.BM0240.retrieve = "level code" Or _
               frmReport.BM0250.retrieve = "level code" Or _
               frmReport.BM0260.retrieve = "level code" Or _
               frmReport.BM0270.retrieve = "level code" Or _
               frmReport.BM0800.retrieve = "level code" Or _
               frmReport.BMI010.retrieve = "level code" Or _
               frmReport.BM0850.retrieve = "level code" Or _
               frmReport.BM0900.retrieve = "level code" Or _
               frmReport.BM0920.retrieve = "level code" Or _
               frmReport.BM0230.retrieve = "level code" Or _
               frmReport.BM0810.retrieve = "plan code new" Or _
               frmReport.BM0830.retrieve = "plan code add" Then
                ' qlstbx2 is cleared here and qlstbx3 is skipped, which is the reverse of the
                ' qlstbx2 handler.
                qlstbx0.SelectedItem = Nothing
                qlstbx1.SelectedItem = Nothing
                qlstbx2.SelectedItem = Nothing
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
    ''' Mirrors the qlstbx2 and qlstbx3 handlers for qlstbx4. Its condition holds the same pairs in
    ''' a different order.
    ''' </summary>
    Private Sub qlstbx4_selectedindexchange(sender As Object, e As EventArgs) Handles qlstbx4.SelectedIndexChanged
        If Not qlstbx4.SelectedItem Is Nothing Then
            If frmReport.BM0200.retrieve = "plan code" Or _
               frmReport.BM0210.retrieve = "plan code" Or _
               frmReport.BM0220.retrieve = "plan code" Or _
               frmReport.BM0240.retrieve = "plan code" Or _
               frmReport.BM0250.retrieve = "plan code" Or _
               frmReport.BM0260.retrieve = "plan code" Or _
               frmReport.BM0270.retrieve = "plan code" Or _
               frmReport.BMI010.retrieve = "plan code" Or _
               frmReport.BM0850.retrieve = "plan code" Or _
               frmReport.BM0900.retrieve = "plan code" Or _
               frmReport.BM0920.retrieve = "plan code" Or _
               frmReport.BM0230.retrieve = "plan code" Or _
               frmReport.BM0800.retrieve = "package level code" Or _
               frmReport.BMI010.retrieve = "package level code" Or _
               frmReport.BM0850.retrieve = "package level code" Or _
               frmReport.BM0810.retrieve = "plan code from" Or _
               frmReport.BM0830.retrieve = "plan code from" Or _
               frmReport.BMI010.retrieve = "plan code from" Or _
               frmReport.BM0200.retrieve = "level code" Or _
               frmReport.BM0210.retrieve = "level code" Or _
               frmReport.BMI010.retrieve = "level code" Or _
               frmReport.BM0220.retrieve = "level code" Or _
               frmReport.BM0240.retrieve = "level code" Or _
               frmReport.BM0250.retrieve = "level code" Or _
               frmReport.BM0260.retrieve = "level code" Or _
               frmReport.BM0270.retrieve = "level code" Or _
               frmReport.BM0800.retrieve = "level code" Or _
               frmReport.BM0850.retrieve = "level code" Or _
               frmReport.BM0900.retrieve = "level code" Or _
               frmReport.BM0920.retrieve = "level code" Or _
               frmReport.BM0230.retrieve = "level code" Or _
               frmReport.BM0810.retrieve = "plan code new" Or _
               frmReport.BM0830.retrieve = "plan code add" Then
                qlstbx0.SelectedItem = Nothing
                qlstbx1.SelectedItem = Nothing
                qlstbx2.SelectedItem = Nothing
                qlstbx3.SelectedItem = Nothing
                qlstbx5.SelectedItem = Nothing
                qlstbx6.SelectedItem = Nothing
                qlstbx7.SelectedItem = Nothing
                qlstbx8.SelectedItem = Nothing
                qlstbx9.SelectedItem = Nothing
            End If
        End If
    End Sub

    ''' <summary>
    ''' qlstbx5 takes part in the exclusion under fewer modes than qlstbx2 to qlstbx4: only plan
    ''' code from, plan code new, plan code add, and BM0900 in plan code or level code mode.
    ''' </summary>
    Private Sub qlstbx5_selectedindexchange(sender As Object, e As EventArgs) Handles qlstbx5.SelectedIndexChanged
        If Not qlstbx5.SelectedItem Is Nothing Then
            ' Unlike the qlstbx6 to qlstbx9 handlers, this list also includes BMI010 in plan code
            ' from mode. With only that mode set, picking in qlstbx5 clears the other boxes, while
            ' picking in qlstbx6 leaves them as they are.
            If frmReport.BM0810.retrieve = "plan code from" Or _
               frmReport.BM0830.retrieve = "plan code from" Or _
               frmReport.BMI010.retrieve = "plan code from" Or _
               frmReport.BM0810.retrieve = "plan code new" Or _
               frmReport.BM0900.retrieve = "plan code" Or _
               frmReport.BM0900.retrieve = "level code" Or _
               frmReport.BM0830.retrieve = "plan code add" Then
                qlstbx0.SelectedItem = Nothing
                qlstbx1.SelectedItem = Nothing
                qlstbx2.SelectedItem = Nothing
                qlstbx3.SelectedItem = Nothing
                qlstbx4.SelectedItem = Nothing
                qlstbx6.SelectedItem = Nothing
                qlstbx7.SelectedItem = Nothing
                qlstbx8.SelectedItem = Nothing
                qlstbx9.SelectedItem = Nothing
            End If
        End If
    End Sub

    ''' <summary>
    ''' qlstbx6 through qlstbx9 share one six-part test. In a mode such as BM0200 level code, a
    ''' selection in these boxes leaves the others untouched, but a later selection in qlstbx2 to
    ''' qlstbx4 still clears them.
    ''' </summary>
    Private Sub qlstbx6_selectedindexchange(sender As Object, e As EventArgs) Handles qlstbx6.SelectedIndexChanged
        If Not qlstbx6.SelectedItem Is Nothing Then
            ' Example: with BM0830.retrieve = "plan code add", choosing an item here clears
            ' qlstbx0 to qlstbx5 and qlstbx7 to qlstbx9, and qlstbx6 keeps its item.
            If frmReport.BM0810.retrieve = "plan code from" Or _
               frmReport.BM0830.retrieve = "plan code from" Or _
               frmReport.BM0810.retrieve = "plan code new" Or _
               frmReport.BM0900.retrieve = "plan code" Or _
               frmReport.BM0900.retrieve = "level code" Or _
               frmReport.BM0830.retrieve = "plan code add" Then
                qlstbx0.SelectedItem = Nothing
                qlstbx1.SelectedItem = Nothing
                qlstbx2.SelectedItem = Nothing
                qlstbx3.SelectedItem = Nothing
                qlstbx4.SelectedItem = Nothing
                qlstbx5.SelectedItem = Nothing
                qlstbx7.SelectedItem = Nothing
                qlstbx8.SelectedItem = Nothing
                qlstbx9.SelectedItem = Nothing
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same six-part test as qlstbx6, with qlstbx7 as the box that keeps its selection.
    ''' </summary>
    Private Sub qlstbx7_selectedindexchange(sender As Object, e As EventArgs) Handles qlstbx7.SelectedIndexChanged
        If Not qlstbx7.SelectedItem Is Nothing Then
            If frmReport.BM0810.retrieve = "plan code from" Or _
               frmReport.BM0830.retrieve = "plan code from" Or _
               frmReport.BM0810.retrieve = "plan code new" Or _
               frmReport.BM0900.retrieve = "plan code" Or _
               frmReport.BM0900.retrieve = "level code" Or _
               frmReport.BM0830.retrieve = "plan code add" Then
                qlstbx0.SelectedItem = Nothing
                qlstbx1.SelectedItem = Nothing
                qlstbx2.SelectedItem = Nothing
                qlstbx3.SelectedItem = Nothing
                qlstbx4.SelectedItem = Nothing
                qlstbx5.SelectedItem = Nothing
                qlstbx6.SelectedItem = Nothing
                qlstbx8.SelectedItem = Nothing
                qlstbx9.SelectedItem = Nothing
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same six-part test as qlstbx6, with qlstbx8 as the box that keeps its selection.
    ''' </summary>
    Private Sub qlstbx8_selectedindexchange(sender As Object, e As EventArgs) Handles qlstbx8.SelectedIndexChanged
        If Not qlstbx8.SelectedItem Is Nothing Then
            If frmReport.BM0810.retrieve = "plan code from" Or _
               frmReport.BM0830.retrieve = "plan code from" Or _
               frmReport.BM0810.retrieve = "plan code new" Or _
               frmReport.BM0900.retrieve = "plan code" Or _
               frmReport.BM0900.retrieve = "level code" Or _
               frmReport.BM0830.retrieve = "plan code add" Then
                qlstbx0.SelectedItem = Nothing
                qlstbx1.SelectedItem = Nothing
                qlstbx2.SelectedItem = Nothing
                qlstbx3.SelectedItem = Nothing
                qlstbx4.SelectedItem = Nothing
                qlstbx5.SelectedItem = Nothing
                qlstbx6.SelectedItem = Nothing
                qlstbx7.SelectedItem = Nothing
                qlstbx9.SelectedItem = Nothing
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same six-part test as qlstbx6, with qlstbx9 as the box that keeps its selection. Its
    ''' clearing list ends at qlstbx8.
    ''' </summary>
    Private Sub qlstbx9_selectedindexchange(sender As Object, e As EventArgs) Handles qlstbx9.SelectedIndexChanged
        If Not qlstbx9.SelectedItem Is Nothing Then
            If frmReport.BM0810.retrieve = "plan code from" Or _
               frmReport.BM0830.retrieve = "plan code from" Or _
               frmReport.BM0810.retrieve = "plan code new" Or _
               frmReport.BM0900.retrieve = "plan code" Or _
               frmReport.BM0900.retrieve = "level code" Or _
               frmReport.BM0830.retrieve = "plan code add" Then
                qlstbx0.SelectedItem = Nothing
                qlstbx1.SelectedItem = Nothing
                qlstbx2.SelectedItem = Nothing
                qlstbx3.SelectedItem = Nothing
                qlstbx4.SelectedItem = Nothing
                qlstbx5.SelectedItem = Nothing
                qlstbx6.SelectedItem = Nothing
                qlstbx7.SelectedItem = Nothing
                qlstbx8.SelectedItem = Nothing
            End If
        End If
    End Sub

    ''' <summary>
    ''' Toolbar entry point for reordering qlstBxFrom. All of the work is in SortByAlpha.
    ''' </summary>
    Private Sub tlStrpBttnSortByAlpha_Click(sender As Object, e As EventArgs) Handles tlStrpBttnSortByAlpha.Click
        SortByAlpha()
    End Sub

    ''' <summary>
    ''' Rebuilds qlstBxFrom in order of each item's ToString text. Items are copied out as strings,
    ''' sorted with the default string comparer for the current culture, and added back. Afterwards
    ''' the list holds strings rather than the original item objects, and duplicate entries are
    ''' kept.
    ''' </summary>
    Private Sub SortByAlpha()
        ' The item count is captured once and used both to size the array and as the upper limit
        ' of the refill loop.
        Dim i As Integer = qlstBxFrom.Items.Count
        ' VB array sizes are upper bounds, so this allocates Count + 1 slots, and the last one
        ' stays Nothing after the copy. Example: items b, c, a give the array [b, c, a, Nothing].
        Dim arrListBox1Items(i) As String
        Dim x As Integer = 0
        ' Copies each item in its current order into the next slot. x ends equal to the count,
        ' which points at the spare slot.
        For Each item As Object In qlstBxFrom.Items
            arrListBox1Items(x) = item.ToString
            x = x + 1
        Next
        ' Nothing sorts ahead of any string, so the example array becomes [Nothing, a, b, c].
        Array.Sort(arrListBox1Items)
        ' The array is now the only copy of the list's text, which is why the copy has to finish
        ' before this clear.
        qlstBxFrom.Items.Clear()
        ' Visits all Count + 1 slots, so the loop reaches every string wherever the sort moved the
        ' spare slot.
        For x = 0 To i
            ' Skips the spare Nothing slot. For an empty list the array is just [Nothing], so
            ' nothing is added and the list stays empty.
            If arrListBox1Items(x) IsNot Nothing Then
                qlstBxFrom.Items.Add(arrListBox1Items(x))
            End If
        Next
    End Sub

    ''' <summary>
    ''' Passes the whole form to the shared printing helper, with both True arguments passed as
    ''' given.
    ''' </summary>
    Private Sub tlStrpBttnPrtScreen_Click(sender As Object, e As EventArgs) Handles tlStrpBttnPrtScreen.Click
        TELTANORFormPrinter.PrintForm(Me, True, True)
    End Sub

    ''' <summary>
    ''' The return button runs Submit and nothing else.
    ''' </summary>
    Private Sub tlStrpBttnReturn_Click(sender As Object, e As EventArgs) Handles tlStrpBttnReturn.Click
        Submit()
    End Sub

#End Region

End Class
