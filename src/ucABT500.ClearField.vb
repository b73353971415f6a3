' Holds the report options for a user control: title, date range, sort and report choices, include
' flags, twenty leave-group boxes, twenty AR boxes and an SSN mask choice. ClearField puts these
' inputs back to a blank state, and the mask box's lost-focus handler limits that box to one of
' its own entries.
Partial Public Class ucABT500
    Inherits System.Windows.Forms.UserControl

#Region "Public Procedures"

    Public Sub ClearField()

        qtxtBxRpTitle.Clear()
        qdateDateFrom.ClearDate()
        qdateDateTo.ClearDate()
        ' Index 0 picks the first list entry, so each combo box reset this way needs at least one
        ' item; otherwise WinForms throws ArgumentOutOfRangeException.
        qcmbSortOption.SelectedIndex = 0
        qcmbBxReport.SelectedIndex = 0
        qchkIncludeTerm.Checked = False
        qcmbLGInclude.SelectedIndex = 0

        ' Each of the twenty leave-group boxes is cleared by name, so a new box must be added here
        ' to be reset.
        qtxtLeaveGrp1.Clear()
        qtxtLeaveGrp2.Clear()
        qtxtLeaveGrp3.Clear()
        qtxtLeaveGrp4.Clear()
        qtxtLeaveGrp5.Clear()
        qtxtLeaveGrp6.Clear()
        qtxtLeaveGrp7.Clear()
        qtxtLeaveGrp8.Clear()
        qtxtLeaveGrp9.Clear()
        qtxtLeaveGrp10.Clear()
        qtxtLeaveGrp11.Clear()
        qtxtLeaveGrp12.Clear()
        qtxtLeaveGrp13.Clear()
        qtxtLeaveGrp14.Clear()
        qtxtLeaveGrp15.Clear()
        qtxtLeaveGrp16.Clear()
        qtxtLeaveGrp17.Clear()
        qtxtLeaveGrp18.Clear()
        qtxtLeaveGrp19.Clear()
        qtxtLeaveGrp20.Clear()

        ' Resets the AR include selector together with its twenty boxes below.
        qcmbARInclude.SelectedIndex = 0
        qtxtAR1.Clear()
        qtxtAR2.Clear()
        qtxtAR3.Clear()
        qtxtAR4.Clear()
        qtxtAR5.Clear()
        qtxtAR6.Clear()
        qtxtAR7.Clear()
        qtxtAR8.Clear()
        qtxtAR9.Clear()
        qtxtAR10.Clear()
        qtxtAR11.Clear()
        qtxtAR12.Clear()
        qtxtAR13.Clear()
        qtxtAR14.Clear()
        qtxtAR15.Clear()
        qtxtAR16.Clear()
        qtxtAR17.Clear()
        qtxtAR18.Clear()
        qtxtAR19.Clear()
        qtxtAR20.Clear()

        qchkMovedInclude.Checked = False
        qchkOrphanInclude.Checked = False

        qcmbBxSsnMask.SelectedIndex = 0

    End Sub

#End Region

#Region "Private Procedures"

    Private Sub qcmbBxSsnMask_LostFocus(sender As Object, e As EventArgs) Handles qcmbBxSsnMask.LostFocus
        ' Item matching uses Equals, so typed text is accepted only when its uppercase form equals
        ' a string entry exactly, e.g. "abc" matches only an entry "ABC".
        qcmbBxSsnMask.SelectedItem = qcmbBxSsnMask.Text.ToUpper
        ' If nothing ends up selected, the first entry is chosen, so the box never keeps free
        ' text.
        If qcmbBxSsnMask.SelectedItem Is Nothing Then qcmbBxSsnMask.SelectedIndex = 0
    End Sub

#End Region

End Class
