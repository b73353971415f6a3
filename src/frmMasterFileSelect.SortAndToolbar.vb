' Reorders the entries of the source list box and handles two toolbar buttons. SortByAlpha and
' SortByDesc each copy the items into a string array, sort it, clear the list and add the items
' back. They share two flags, so clicking the same sort again reverses the order, and choosing one
' sort resets the other's flag. The toolbar handlers print the form or call Submit.
Partial Public Class frmMasterFileSelect
    Inherits System.Windows.Forms.Form

#Region " Listbox Sorting"

    Private Sub tsbSortbyDesc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbSortbyDesc.Click, ToolStripMenuItem1.Click

        Call Me.SortByDesc()

    End Sub   'tsbSortByDesc_Click
    Private Sub SortByAlpha()

        Dim intcnt As Integer
        Dim c As Integer
        Dim rst As Integer
        Dim arrItems() As String

        c = Me.qlstBxFrom.Items.Count
        rst = 0
        ' ReDim to Count gives Count + 1 slots, so one slot stays Nothing. The Nothing check when
        ' refilling skips it.
        ReDim arrItems(c)

        For Each itm As Object In Me.qlstBxFrom.Items
            arrItems(rst) = itm.ToString()
            rst += 1
        Next

        System.Array.Sort(arrItems)

        Me.booSortByDesc = False

        ' Toggle: the first call leaves the list ascending and sets the flag; the next call
        ' reverses it to descending and clears the flag.
        If booSortByCode Then

            System.Array.Reverse(arrItems)

            Me.booSortByCode = False

        Else

            Me.booSortByCode = True

        End If

        Me.qlstBxFrom.Items.Clear()

        For intcnt = 0 To c

            If Not arrItems(intcnt) Is Nothing Then

                Call Me.qlstBxFrom.Items.Add(arrItems(intcnt))

            End If

        Next

    End Sub
    Private Sub SortByDesc()

        Dim intCntr As Integer
        Dim intAC As Integer
        Dim ic As MasterFileDescComparer
        Dim arrTemp() As String

        ' Count - 1 sizes the array to exactly the item count, so the refill loop covers every
        ' slot.
        intAC = Me.qlstBxFrom.Items.Count - 1
        ReDim arrTemp(intAC)

        For Each itm As Object In Me.qlstBxFrom.Items

            arrTemp(intCntr) = itm.ToString()
            intCntr += 1

        Next

        ic = New MasterFileDescComparer()
        ' The order comes entirely from MasterFileDescComparer.
        System.Array.Sort(arrTemp, ic)

        ' Clearing this flag makes the next SortByAlpha call start ascending.
        Me.booSortByCode = False

        If Me.booSortByDesc Then

            System.Array.Reverse(arrTemp)

            Me.booSortByDesc = False

        Else

            Me.booSortByDesc = True

        End If

        Me.qlstBxFrom.Items.Clear()

        For intCntr = 0 To intAC

            If Not arrTemp(intCntr) Is Nothing Then

                Call Me.qlstBxFrom.Items.Add(arrTemp(intCntr))

            End If

        Next

    End Sub

#End Region

#Region "BaseToolbar Methods"

    Private Sub tlStrpBttnPrtScreen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlStrpBttnPrtScreen.Click

        Call TELTANORSystem.TELTANORNetBase.TELTANORFormPrinter.PrintForm(Me, True, True)

    End Sub
    Private Sub tlStrpBttnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlStrpBttnReturn.Click

        Call Submit()

    End Sub

#End Region

End Class
