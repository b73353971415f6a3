' Builds a fixed-width save string for a report from the selection controls on frmReport.BM0210,
' limits the BU and RC boxes to digits, and clears the controls of the current tab. GetData reads
' each control in a fixed order and pads it to a fixed width. It calls GetDate for the single date
' field, so every value lands at a set position in the string. ClearField uses the selected tab of
' tabctrlReports to choose which container to reset.
Imports TELTANORSystem

Partial Public Class ucBM0210
    Inherits System.Windows.Forms.UserControl

#Region " code to construct Launch Report savestring "
    ''' <summary>
    ''' Reads from the controls of frmReport.BM0210, not from this instance, so that form must exist
    ''' with its selections filled in. Field order and widths set each value's position in the
    ''' string. PadRight and PadLeft only add spaces and never cut, so text longer than its width
    ''' stays whole and shifts every later field.
    ''' </summary>
    Private Function GetData() As String
        Dim strReturn As String = ""
        ' The title takes 30 characters. An empty title gives 30 spaces.
        strReturn = frmReport.BM0210.qtxtBxRpTitle.Text.ToString.PadRight(30, " ")
        ' The sort tag is converted to Integer and written with as many digits as it has, with no
        ' padding. A tag of 3 gives "3" and a tag of 12 gives "12".
        strReturn = strReturn + CStr(CType(frmReport.BM0210.qcmbBxSort.ListItemTag((frmReport.BM0210.qcmbBxSort.SelectedIndex)), Integer)).ToString
        ' The five BU codes, then the RC and benefit status codes, each take 2 characters. "7"
        ' becomes "7 ".
        strReturn = strReturn + frmReport.BM0210.qtxtBU1.Text.ToString.PadRight(2, " ")
        strReturn = strReturn + frmReport.BM0210.qtxtBU2.Text.ToString.PadRight(2, " ")
        strReturn = strReturn + frmReport.BM0210.qtxtBU3.Text.ToString.PadRight(2, " ")
        strReturn = strReturn + frmReport.BM0210.qtxtBU4.Text.ToString.PadRight(2, " ")
        strReturn = strReturn + frmReport.BM0210.qtxtBU5.Text.ToString.PadRight(2, " ")
        strReturn = strReturn + frmReport.BM0210.qtxtRC1.Text.ToString.PadRight(2, " ")
        strReturn = strReturn + frmReport.BM0210.qtxtRC2.Text.ToString.PadRight(2, " ")
        strReturn = strReturn + frmReport.BM0210.qtxtRC3.Text.ToString.PadRight(2, " ")
        strReturn = strReturn + frmReport.BM0210.qtxtRC4.Text.ToString.PadRight(2, " ")
        strReturn = strReturn + frmReport.BM0210.qtxtRC5.Text.ToString.PadRight(2, " ")
        strReturn = strReturn + frmReport.BM0210.qtxtBenefitStatus1.Text.ToString.PadRight(2, " ")
        strReturn = strReturn + frmReport.BM0210.qtxtBenefitStatus2.Text.ToString.PadRight(2, " ")
        strReturn = strReturn + frmReport.BM0210.qtxtBenefitStatus3.Text.ToString.PadRight(2, " ")
        strReturn = strReturn + frmReport.BM0210.qtxtBenefitStatus4.Text.ToString.PadRight(2, " ")
        strReturn = strReturn + frmReport.BM0210.qtxtBenefitStatus5.Text.ToString.PadRight(2, " ")
        ' Plan and level values alternate for five pairs, then plan-from and plan-to, each 4
        ' characters wide.
        strReturn = strReturn + frmReport.BM0210.qtxtPlan1.Text.ToString.PadRight(4, " ")
        strReturn = strReturn + frmReport.BM0210.qtxtLevel1.Text.ToString.PadRight(4, " ")
        strReturn = strReturn + frmReport.BM0210.qtxtPlan2.Text.ToString.PadRight(4, " ")
        strReturn = strReturn + frmReport.BM0210.qtxtLevel2.Text.ToString.PadRight(4, " ")
        strReturn = strReturn + frmReport.BM0210.qtxtPlan3.Text.ToString.PadRight(4, " ")
        strReturn = strReturn + frmReport.BM0210.qtxtLevel3.Text.ToString.PadRight(4, " ")
        strReturn = strReturn + frmReport.BM0210.qtxtPlan4.Text.ToString.PadRight(4, " ")
        strReturn = strReturn + frmReport.BM0210.qtxtLevel4.Text.ToString.PadRight(4, " ")
        strReturn = strReturn + frmReport.BM0210.qtxtPlan5.Text.ToString.PadRight(4, " ")
        strReturn = strReturn + frmReport.BM0210.qtxtLevel5.Text.ToString.PadRight(4, " ")
        strReturn = strReturn + frmReport.BM0210.qtxtPlanFrom.Text.ToString.PadRight(4, " ")
        strReturn = strReturn + frmReport.BM0210.qtxtPlanTo.Text.ToString.PadRight(4, " ")
        ' Vendor numbers are right-aligned with PadLeft. "123" becomes "   123".
        strReturn = strReturn + frmReport.BM0210.qtxtVendor1.Text.ToString.PadLeft(6, " ")
        strReturn = strReturn + frmReport.BM0210.qtxtVendor2.Text.ToString.PadLeft(6, " ")
        strReturn = strReturn + frmReport.BM0210.qtxtVendor3.Text.ToString.PadLeft(6, " ")
        strReturn = strReturn + frmReport.BM0210.qtxtVendor4.Text.ToString.PadLeft(6, " ")
        strReturn = strReturn + frmReport.BM0210.qtxtVendor5.Text.ToString.PadLeft(6, " ")
        ' Writes 8 characters: either the formatted date or 8 blanks when the date is the 1/1/1900
        ' marker.
        strReturn = strReturn + GetDate(frmReport.BM0210.qdatePlanCutoff.DateOnScreen)
        ' Two literal spaces come before the combo flags, as filler.
        strReturn = strReturn + "  "
        ' Combo tags are appended as they are, without padding. Their width is whatever each
        ' selected item's tag holds.
        strReturn = strReturn + frmReport.BM0210.qcmbSection125.ListItemTag(frmReport.BM0210.qcmbSection125.SelectedIndex)
        strReturn = strReturn + frmReport.BM0210.qcmbPrimary.ListItemTag(frmReport.BM0210.qcmbPrimary.SelectedIndex)
        strReturn = strReturn + frmReport.BM0210.qcmbCobra.ListItemTag(frmReport.BM0210.qcmbCobra.SelectedIndex)
        ' Eight blanks of filler come before the M flag, and eight more come after it.
        strReturn = strReturn + "        "
        strReturn = strReturn + frmReport.BM0210.qtxtMFlag.Text.ToString.PadRight(2, " ")
        strReturn = strReturn + "        "
        ' The D flag is one character wide. An empty box gives a single space.
        strReturn = strReturn + frmReport.BM0210.qtxtDFlag.Text.ToString.PadRight(1, " ")
        strReturn = strReturn + frmReport.BM0210.qcmbPrintTotals.ListItemTag(frmReport.BM0210.qcmbPrintTotals.SelectedIndex)
        strReturn = strReturn + frmReport.BM0210.qcmbPrintDependents.ListItemTag(frmReport.BM0210.qcmbPrintDependents.SelectedIndex)
        strReturn = strReturn + frmReport.BM0210.qcmbPosted.ListItemTag(frmReport.BM0210.qcmbPosted.SelectedIndex)
        ' Twenty masked SSN boxes follow, each 9 characters wide, so an empty box adds nine
        ' spaces.
        strReturn = strReturn + frmReport.BM0210.mskSSN1.Text.ToString.PadRight(9, " ")
        strReturn = strReturn + frmReport.BM0210.mskSSN2.Text.ToString.PadRight(9, " ")
        strReturn = strReturn + frmReport.BM0210.mskSSN3.Text.ToString.PadRight(9, " ")
        strReturn = strReturn + frmReport.BM0210.mskSSN4.Text.ToString.PadRight(9, " ")
        strReturn = strReturn + frmReport.BM0210.mskSSN5.Text.ToString.PadRight(9, " ")
        strReturn = strReturn + frmReport.BM0210.mskSSN6.Text.ToString.PadRight(9, " ")
        strReturn = strReturn + frmReport.BM0210.mskSSN7.Text.ToString.PadRight(9, " ")
        strReturn = strReturn + frmReport.BM0210.mskSSN8.Text.ToString.PadRight(9, " ")
        strReturn = strReturn + frmReport.BM0210.mskSSN9.Text.ToString.PadRight(9, " ")
        strReturn = strReturn + frmReport.BM0210.mskSSN10.Text.ToString.PadRight(9, " ")
        strReturn = strReturn + frmReport.BM0210.mskSSN11.Text.ToString.PadRight(9, " ")
        strReturn = strReturn + frmReport.BM0210.mskSSN12.Text.ToString.PadRight(9, " ")
        strReturn = strReturn + frmReport.BM0210.mskSSN13.Text.ToString.PadRight(9, " ")
        strReturn = strReturn + frmReport.BM0210.mskSSN14.Text.ToString.PadRight(9, " ")
        strReturn = strReturn + frmReport.BM0210.mskSSN15.Text.ToString.PadRight(9, " ")
        strReturn = strReturn + frmReport.BM0210.mskSSN16.Text.ToString.PadRight(9, " ")
        strReturn = strReturn + frmReport.BM0210.mskSSN17.Text.ToString.PadRight(9, " ")
        strReturn = strReturn + frmReport.BM0210.mskSSN18.Text.ToString.PadRight(9, " ")
        strReturn = strReturn + frmReport.BM0210.mskSSN19.Text.ToString.PadRight(9, " ")
        strReturn = strReturn + frmReport.BM0210.mskSSN20.Text.ToString.PadRight(9, " ")

        Return strReturn
    End Function

    ''' <summary>
    ''' Formats a date as year, two-digit month and two-digit day. Month 3 and day 5 give "03" and
    ''' "05" after the year. The year is not padded, so a year below 1000 gives fewer than 8
    ''' characters.
    ''' </summary>
    Private Shared Function GetDate(ByVal myDate As DateTime) As String
        Dim strMyDate As String = ""
        ' The comparison covers the whole DateTime value, so it matches only midnight of 1/1/1900.
        ' A time part on that day still formats as a date.
        If myDate = #1/1/1900# Then
            strMyDate = "        "
        Else
            strMyDate = strMyDate & myDate.Year.ToString

            ' A one-digit month or day gets a leading "0" so that each part stays two characters
            ' wide.
            If myDate.Month.ToString.Length < 2 Then
                strMyDate = strMyDate & "0" & myDate.Month.ToString
            Else
                strMyDate = strMyDate & myDate.Month.ToString
            End If
            If myDate.Day.ToString.Length < 2 Then
                strMyDate = strMyDate & "0" & myDate.Day.ToString
            Else
                strMyDate = strMyDate & myDate.Day.ToString
            End If
        End If

        Return strMyDate
    End Function
#End Region

    ''' <summary>
    ''' Shared KeyPress handler for the ten BU and RC boxes. Only keys typed into them are checked
    ''' here.
    ''' </summary>
    Private Sub qtxtMF_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
                                    Handles qtxtRC5.KeyPress, qtxtRC4.KeyPress, qtxtRC3.KeyPress, qtxtRC2.KeyPress, qtxtRC1.KeyPress, qtxtBU5.KeyPress, qtxtBU4.KeyPress, qtxtBU3.KeyPress, qtxtBU2.KeyPress, qtxtBU1.KeyPress
        ' Backspace and the digits 0 to 9 pass unchanged. Any other character is replaced with the
        ' null character instead of the typed one.
        If e.KeyChar <> ChrW(Keys.Back) AndAlso (e.KeyChar < "0" Or e.KeyChar > "9") Then
            e.KeyChar = ChrW(0)
        End If
    End Sub

    ''' <summary>
    ''' Clears only the container that belongs to the tab now selected.
    ''' </summary>
    Public Sub ClearField()
        ' Index 0 resets tabReportSelections and index 1 resets tabSSN. Any other index leaves
        ' every control as it is.
        Select Case tabctrlReports.SelectedIndex
            Case 0
                Call modGlobal.ClearControls(tabReportSelections)
            Case 1
                Call modGlobal.ClearControls(tabSSN)
        End Select
    End Sub

End Class
