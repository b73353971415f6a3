' Builds the fixed-width parameter record for the BMI010 report from the controls on
' frmReport.BMI010, and provides the tab-clearing and key-filtering helpers the control uses.
' GetData appends every field at a set width, so each value lands at a fixed offset and blank
' inputs still take their full width. CreateStartDate supplies one start date that all five cycle
' blocks in the record reuse. GetData also changes the form: it selects the first Cobra item when
' none is selected. It then reads the MonthCycles array for the last twelve slots.
Option Explicit On
Option Strict On

Imports TELTANORSystem.TELTANORNetBase


Partial Public Class ucBMI010
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' The record opens with four spaces. Then come a 30-character title and one-character sort and
    ''' mode codes, followed by five 18-character cycle blocks and the remaining fields in a fixed
    ''' order. Anything that reads this string depends on that order and on each width.
    ''' </summary>
    Private Function GetData() As String
        AdjustForLeapYear()
        ' The 4000 only sets the starting capacity; the builder still grows if the record runs
        ' longer.
        Dim sb As New System.Text.StringBuilder(4000)
        With sb
            .Append("    ")

            .Append(GetFixedLengthString(frmReport.BMI010.qtxtBxRpTitle.Text, 30, " "c, True))
            ' The sort and mode fields send the selected item's tag, not its display text, cut or
            ' padded to one character.
            .Append(GetFixedLengthString(frmReport.BMI010.qcmbBxSort.ListItemTag(frmReport.BMI010.qcmbBxSort.SelectedIndex).ToString, 1, " "c, True))
            .Append(GetFixedLengthString(frmReport.BMI010.qcbMode.ListItemTag(frmReport.BMI010.qcbMode.SelectedIndex).ToString, 1, " "c, True))
            ' The start date is computed once, so all five cycle blocks carry the same start date
            ' and differ only in cycle code and end date.
            Dim strDate As String = CreateStartDate()
            ' Each cycle block is a 2-character cycle code, an 8-character start date and an
            ' 8-character end date from CreateEndDate for that code. A blank tag writes 18 spaces
            ' (2 + 8 + 8) instead, so later fields keep their offsets.
            If frmReport.BMI010.qcbInvCycle1.ListItemTag(frmReport.BMI010.qcbInvCycle1.SelectedIndex).ToString.Trim.Length > 0 Then
                .Append(GetFixedLengthString(frmReport.BMI010.qcbInvCycle1.ListItemTag(frmReport.BMI010.qcbInvCycle1.SelectedIndex).ToString, 2, " "c, True))
                .Append(GetFixedLengthString(CStr(strDate), 8, " "c, True))
                .Append(GetFixedLengthString(CStr(CreateEndDate(CStr(strDate), frmReport.BMI010.qcbInvCycle1.ListItemTag(frmReport.BMI010.qcbInvCycle1.SelectedIndex).ToString)), 8, " "c, True))
            Else
                .Append(Space(18))
            End If
            If frmReport.BMI010.qcbInvCycle2.ListItemTag(frmReport.BMI010.qcbInvCycle2.SelectedIndex).ToString.Trim.Length > 0 Then
                .Append(GetFixedLengthString(frmReport.BMI010.qcbInvCycle2.ListItemTag(frmReport.BMI010.qcbInvCycle2.SelectedIndex).ToString, 2, " "c, True))
                .Append(GetFixedLengthString(CStr(strDate), 8, " "c, True))
                .Append(GetFixedLengthString(CStr(CreateEndDate(CStr(strDate), frmReport.BMI010.qcbInvCycle2.ListItemTag(frmReport.BMI010.qcbInvCycle2.SelectedIndex).ToString)), 8, " "c, True))
            Else
                .Append(Space(18))
            End If
            If frmReport.BMI010.qcbInvCycle3.ListItemTag(frmReport.BMI010.qcbInvCycle3.SelectedIndex).ToString.Trim.Length > 0 Then
                .Append(GetFixedLengthString(frmReport.BMI010.qcbInvCycle3.ListItemTag(frmReport.BMI010.qcbInvCycle3.SelectedIndex).ToString, 2, " "c, True))
                .Append(GetFixedLengthString(CStr(strDate), 8, " "c, True))
                .Append(GetFixedLengthString(CStr(CreateEndDate(CStr(strDate), frmReport.BMI010.qcbInvCycle3.ListItemTag(frmReport.BMI010.qcbInvCycle3.SelectedIndex).ToString)), 8, " "c, True))
            Else
                .Append(Space(18))
            End If
            If frmReport.BMI010.qcbInvCycle4.ListItemTag(frmReport.BMI010.qcbInvCycle4.SelectedIndex).ToString.Trim.Length > 0 Then
                .Append(GetFixedLengthString(frmReport.BMI010.qcbInvCycle4.ListItemTag(frmReport.BMI010.qcbInvCycle4.SelectedIndex).ToString, 2, " "c, True))
                .Append(GetFixedLengthString(CStr(strDate), 8, " "c, True))
                .Append(GetFixedLengthString(CStr(CreateEndDate(CStr(strDate), frmReport.BMI010.qcbInvCycle4.ListItemTag(frmReport.BMI010.qcbInvCycle4.SelectedIndex).ToString)), 8, " "c, True))
            Else
                .Append(Space(18))
            End If
            ' The second through fifth cycle blocks use exactly the same layout and blank rule as
            ' the first.
            If frmReport.BMI010.qcbInvCycle5.ListItemTag(frmReport.BMI010.qcbInvCycle5.SelectedIndex).ToString.Trim.Length > 0 Then
                .Append(GetFixedLengthString(frmReport.BMI010.qcbInvCycle5.ListItemTag(frmReport.BMI010.qcbInvCycle5.SelectedIndex).ToString, 2, " "c, True))
                .Append(GetFixedLengthString(CStr(strDate), 8, " "c, True))
                .Append(GetFixedLengthString(CStr(CreateEndDate(CStr(strDate), frmReport.BMI010.qcbInvCycle5.ListItemTag(frmReport.BMI010.qcbInvCycle5.SelectedIndex).ToString)), 8, " "c, True))
            Else
                .Append(Space(18))
            End If

            ' Each abbreviation is three characters, so month n starts at one-based position (n -
            ' 1) * 3 + 1. For example, month 4 gives 10, and Substring(9, 3) returns "APR".
            Dim strMonths As String = "JANFEBMARAPRMAYJUNJULAUGSEPOCTNOVDEC"
            Dim intPos As Integer
            ' Val returns 0 for blank or non-numeric text, giving -2 here. Month 13 gives 37,
            ' which is beyond the last valid start of 34 (36 - 2).
            intPos = CInt((Val(frmReport.BMI010.qtbMonthYear1.Text.ToString) - 1) * 3 + 1)
            ' An out-of-range or blank first month becomes position 1, so this field always sends
            ' a month name and falls back to "JAN". The optional second month below is blanked
            ' instead.
            If intPos < 1 Or intPos > strMonths.Length - 2 Then intPos = 1
            .Append(GetFixedLengthString(strMonths.Substring(intPos - 1, 3), 3, " "c, True))
            intPos = CInt((Val(frmReport.BMI010.qtbMonthYear3.Text) - 1) * 3 + 1)
            ' The second month is optional. When it is blank, below 1 or above 12, the field is sent as
            ' three spaces so the later fields keep their offsets.
            If intPos < 1 Or intPos > strMonths.Length - 2 Or frmReport.BMI010.qtbMonthYear3.Text.Length = 0 Then
                .Append(" "c, 3)
            Else
                .Append(GetFixedLengthString(strMonths.Substring(intPos - 1, 3), 3, " "c, True))
            End If

            ' The birth start date is sent as an 8-character CCYYMMDD value.
            .Append(GetFixedLengthString(CStr(getCCYYMMDDStringFromDate(frmReport.BMI010.qdateBirthStart.Value)), 8, " "c, True))

            ' With no department selected, four spaces are sent. Otherwise the field takes the
            ' four characters starting at index 3 of the tag, so the tag must be at least seven
            ' characters long.
            If frmReport.BMI010.qcbDept.SelectedIndex = -1 Then
                .Append(" "c, 4)
            Else
                .Append(GetFixedLengthString(frmReport.BMI010.qcbDept.ListItemTag(frmReport.BMI010.qcbDept.SelectedIndex).ToString.Substring(3, 4), 4, " "c, True))
            End If
            .Append(GetFixedLengthString(frmReport.BMI010.qcbProcessOption.ListItemTag(frmReport.BMI010.qcbProcessOption.SelectedIndex).ToString, 1, " "c, True))
            ' The boxes below come in groups of five, sent in box order. An empty box still
            ' occupies its full width, so each slot stays positional.
            .Append(GetFixedLengthString(frmReport.BMI010.qtxtBU1.Text, 2, " "c, True))
            .Append(GetFixedLengthString(frmReport.BMI010.qtxtBU2.Text, 2, " "c, True))
            .Append(GetFixedLengthString(frmReport.BMI010.qtxtBU3.Text, 2, " "c, True))
            .Append(GetFixedLengthString(frmReport.BMI010.qtxtBU4.Text, 2, " "c, True))
            .Append(GetFixedLengthString(frmReport.BMI010.qtxtBU5.Text, 2, " "c, True))
            .Append(GetFixedLengthString(frmReport.BMI010.qtxtRC1.Text, 2, " "c, True))
            .Append(GetFixedLengthString(frmReport.BMI010.qtxtRC2.Text, 2, " "c, True))
            .Append(GetFixedLengthString(frmReport.BMI010.qtxtRC3.Text, 2, " "c, True))
            .Append(GetFixedLengthString(frmReport.BMI010.qtxtRC4.Text, 2, " "c, True))
            .Append(GetFixedLengthString(frmReport.BMI010.qtxtRC5.Text, 2, " "c, True))
            .Append(GetFixedLengthString(frmReport.BMI010.qtxtBenefitStatus1.Text, 2, " "c, True))
            .Append(GetFixedLengthString(frmReport.BMI010.qtxtBenefitStatus2.Text, 2, " "c, True))
            .Append(GetFixedLengthString(frmReport.BMI010.qtxtBenefitStatus3.Text, 2, " "c, True))
            .Append(GetFixedLengthString(frmReport.BMI010.qtxtBenefitStatus4.Text, 2, " "c, True))
            .Append(GetFixedLengthString(frmReport.BMI010.qtxtBenefitStatus5.Text, 2, " "c, True))
            ' Package codes and levels are interleaved per slot: a 2-character code, then its
            ' 4-character level, five times over.
            .Append(GetFixedLengthString(frmReport.BMI010.qtxtPackageCode1.Text, 2, " "c, True))
            .Append(GetFixedLengthString(frmReport.BMI010.qtxtPackageLevel1.Text, 4, " "c, True))
            .Append(GetFixedLengthString(frmReport.BMI010.qtxtPackageCode2.Text, 2, " "c, True))
            .Append(GetFixedLengthString(frmReport.BMI010.qtxtPackageLevel2.Text, 4, " "c, True))
            .Append(GetFixedLengthString(frmReport.BMI010.qtxtPackageCode3.Text, 2, " "c, True))
            .Append(GetFixedLengthString(frmReport.BMI010.qtxtPackageLevel3.Text, 4, " "c, True))
            .Append(GetFixedLengthString(frmReport.BMI010.qtxtPackageCode4.Text, 2, " "c, True))
            .Append(GetFixedLengthString(frmReport.BMI010.qtxtPackageLevel4.Text, 4, " "c, True))
            .Append(GetFixedLengthString(frmReport.BMI010.qtxtPackageCode5.Text, 2, " "c, True))
            .Append(GetFixedLengthString(frmReport.BMI010.qtxtPackageLevel5.Text, 4, " "c, True))
            ' Plan and level pairs are likewise interleaved at 4 characters each. They are
            ' followed by the 4-character plan-from and plan-to values.
            .Append(GetFixedLengthString(frmReport.BMI010.qtxtPlan1.Text, 4, " "c, True))
            .Append(GetFixedLengthString(frmReport.BMI010.qtxtLevel1.Text, 4, " "c, True))
            .Append(GetFixedLengthString(frmReport.BMI010.qtxtPlan2.Text, 4, " "c, True))
            .Append(GetFixedLengthString(frmReport.BMI010.qtxtLevel2.Text, 4, " "c, True))
            .Append(GetFixedLengthString(frmReport.BMI010.qtxtPlan3.Text, 4, " "c, True))
            .Append(GetFixedLengthString(frmReport.BMI010.qtxtLevel3.Text, 4, " "c, True))
            .Append(GetFixedLengthString(frmReport.BMI010.qtxtPlan4.Text, 4, " "c, True))
            .Append(GetFixedLengthString(frmReport.BMI010.qtxtLevel4.Text, 4, " "c, True))
            .Append(GetFixedLengthString(frmReport.BMI010.qtxtPlan5.Text, 4, " "c, True))
            .Append(GetFixedLengthString(frmReport.BMI010.qtxtLevel5.Text, 4, " "c, True))
            .Append(GetFixedLengthString(frmReport.BMI010.qtxtPlanFrom.Text, 4, " "c, True))
            .Append(GetFixedLengthString(frmReport.BMI010.qtxtPlanTo.Text, 4, " "c, True))
            ' Five vendor numbers follow at 6 characters each. Their boxes accept only digits
            ' through Process_KeyPress.
            .Append(GetFixedLengthString(frmReport.BMI010.qtxtVendor1.Text, 6, " "c, True))
            .Append(GetFixedLengthString(frmReport.BMI010.qtxtVendor2.Text, 6, " "c, True))
            .Append(GetFixedLengthString(frmReport.BMI010.qtxtVendor3.Text, 6, " "c, True))
            .Append(GetFixedLengthString(frmReport.BMI010.qtxtVendor4.Text, 6, " "c, True))
            .Append(GetFixedLengthString(frmReport.BMI010.qtxtVendor5.Text, 6, " "c, True))
            .Append(GetFixedLengthString(frmReport.BMI010.qcmbSection125.ListItemTag(frmReport.BMI010.qcmbSection125.SelectedIndex).ToString, 1, " "c, True))
            ' Forcing index 0 gives the Cobra field a tag to send. It also changes the selection
            ' the user sees on the form.
            If frmReport.BMI010.qcmbCobra.SelectedIndex = -1 Then
                frmReport.BMI010.qcmbCobra.SelectedIndex = 0
            End If
            .Append(GetFixedLengthString(frmReport.BMI010.qcmbPrimary.ListItemTag(frmReport.BMI010.qcmbPrimary.SelectedIndex).ToString, 1, " "c, True))
            .Append(GetFixedLengthString(frmReport.BMI010.qcmbCobra.ListItemTag(frmReport.BMI010.qcmbCobra.SelectedIndex).ToString, 1, " "c, True))
            .Append(GetFixedLengthString(frmReport.BMI010.qcbSelect.ListItemTag(frmReport.BMI010.qcbSelect.SelectedIndex).ToString, 1, " "c, True))
            ' Every MaskedTextBox on the SSN tab with non-blank text contributes a 9-character
            ' entry. Blank boxes are skipped, and entries follow the order of the tab's Controls
            ' collection.
            Dim sbSSN As New System.Text.StringBuilder
            For Each ctl1 As Control In frmReport.BMI010.tabSSN.Controls
                If TypeOf ctl1 Is MaskedTextBox Then
                    If Trim(ctl1.Text) <> "" Then
                        sbSSN.Append(GetFixedLengthString(ctl1.Text, 9, " "c, True))
                    End If
                End If
            Next
            ' 180 characters is room for twenty 9-character entries; fewer entries are padded with
            ' spaces.
            .Append(sbSSN.ToString.PadRight(180, " "c))
            ' Twelve MonthCycles values (indexes 0 to 11) close the record at 12 characters each,
            ' 144 characters in all. The array must therefore hold at least twelve elements.
            For intLoop As Integer = 0 To 11
                .Append(GetFixedLengthString((MonthCycles(intLoop).ToString), 12, " "c, True))
            Next
        End With
        Return sb.ToString

    End Function

    ''' <summary>
    ''' Clears the tab that is currently shown: index 0 clears the report selections and index 1
    ''' clears the SSN entries. Any other index does nothing.
    ''' </summary>
    Public Sub ClearField()
        Select Case tabctrlReports.SelectedIndex
            Case 0
                ClearControls(tabReportSelections)
            Case 1
                ClearControls(tabSSN)

        End Select
    End Sub

    Private Sub Process_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
        Handles qtbMonthYear1.KeyPress, qtbMonthYear2.KeyPress, qtbMonthYear3.KeyPress, qtxtVendor1.KeyPress, qtxtVendor2.KeyPress, qtxtVendor3.KeyPress, qtxtVendor4.KeyPress, qtxtVendor5.KeyPress

        ' Codes 48 to 57 are the digits 0 to 9; any other key is swallowed.
        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then e.Handled = True
        ' This runs after the digit test and overrides it for backspace (code 8), so editing still
        ' works. Swapping the two lines would block backspace.
        If Asc(e.KeyChar) = 8 Then e.Handled = False
    End Sub

    ''' <summary>
    ''' Builds the start date as the century "20" plus the two-digit year box, then the month box,
    ''' then day "01". For example, month "03" and year "24" give "20240301".
    ''' </summary>
    Private Function CreateStartDate() As String
        Dim strTemp As String

        If frmReport.BMI010.qtbMonthYear2.Text < "49" Then
            strTemp = GetFixedLengthString("20" & frmReport.BMI010.qtbMonthYear2.Text, 4, " "c, True)
        Else
            strTemp = GetFixedLengthString("20" & frmReport.BMI010.qtbMonthYear2.Text, 4, " "c, True)
        End If

        strTemp = strTemp & GetFixedLengthString(CStr(frmReport.BMI010.qtbMonthYear1.Text), 2, " "c, True)
        strTemp = strTemp & GetFixedLengthString("01", 2, " "c, True)

        ' PadRight only adds zeros when the assembled text is shorter than eight characters; it
        ' never shortens it.
        Return strTemp.PadRight(8, "0"c)
    End Function

End Class
