' Builds a twelve-entry table of months starting at a chosen month, marks which positions begin an
' annual, half-year, quarterly, two-month or monthly period, and uses it to turn a period start
' date into an eight-character yyyyMMdd end date. CreateMonthCycles fills the MonthCycles table,
' AdjustForLeapYear may write February's end day into it, and CreateEndDate and CheckCycle read
' it. The month boxes on frmReport.BMI010 steer the lookups by string equality against two-digit
' StartDay values such as "07", which is why Month_LostFocus pads them.
Option Explicit On

Partial Public Class ucBMI010
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Returns yyyyMMdd for the InvCycle period starting at StartDate, whose first four characters
    ''' are the year and next two the month. Each branch finds the start month's entry, steps
    ''' forward to the period's last entry, and takes that entry's month and EndDay. It adds one to
    ''' the year when that month number is lower than the start month's number, which happens when
    ''' the period wraps past December.
    ''' </summary>
    Private Function CreateEndDate(ByVal StartDate As String, ByVal InvCycle As String) As String

        Dim y As Integer

        'Find selected month
        For y = 0 To 11
            ' Entry y, matched on the text of qtbMonthYear3, is read only by the "MO" branch; the
            ' other branches search again by StartDate's month.
            If MonthCycles(y).StartDay = frmReport.BMI010.qtbMonthYear3.Text Then Exit For
        Next

        Select Case InvCycle
            ' An annual period always ends at entry 11: with a table starting at July and start
            ' year 2023, entry 11 is JUN, 6 is below 7, so the result is 20240630.
            Case "AN"
                If MonthFromAbbr(MonthCycles(11).MonthAbbr) < MonthFromAbbr(MonthCycles(0).MonthAbbr) Then
                    CreateEndDate = String.Format("{0:0000}", Val(StartDate.Substring(0, 4)) + 1)
                Else
                    CreateEndDate = String.Format("{0:0000}", Val(StartDate.Substring(0, 4)))
                End If

                CreateEndDate &= MonthFromAbbr(MonthCycles(11).MonthAbbr).ToString.PadLeft(2, "0"c)
                CreateEndDate &= MonthCycles(11).EndDay.ToString.PadLeft(2, "0"c)
            Case "SA"
                For y = 0 To 11
                    ' Compared through Val, so leading zeros on either side do not matter.
                    If Val(MonthCycles(y).StartDay) = Val(StartDate.Substring(4, 2)) Then Exit For
                Next
                ' The end year is one more when the period's end month comes before its start month.
                If MonthFromAbbr(MonthCycles((y + 5) Mod 12).MonthAbbr) < MonthFromAbbr(MonthCycles(y).MonthAbbr) Then
                    CreateEndDate = String.Format("{0:0000}", Val(StartDate.Substring(0, 4)) + 1)
                Else
                    CreateEndDate = String.Format("{0:0000}", Val(StartDate.Substring(0, 4)))
                End If

                ' The half-year ends five entries after the start month, counted round the year.
                ' Entry 0 gives entry 5, the sixth month.
                CreateEndDate &= MonthFromAbbr(MonthCycles((y + 5) Mod 12).MonthAbbr).ToString.PadLeft(2, "0"c)
                CreateEndDate &= MonthCycles((y + 5) Mod 12).EndDay
            ' With a table starting at July and StartDate month 10, y is 3 and entry 5 is DEC; 12
            ' is not below 10, so the year stays and the end is yyyy1231.
            Case "QT"
                For y = 0 To 11
                    If Val(MonthCycles(y).StartDay) = Val(StartDate.Substring(4, 2)) Then Exit For
                Next
                If MonthFromAbbr(MonthCycles((y + 2) Mod 12).MonthAbbr) < MonthFromAbbr(MonthCycles(y).MonthAbbr) Then
                    CreateEndDate = String.Format("{0:0000}", Val(StartDate.Substring(0, 4)) + 1)
                Else
                    CreateEndDate = String.Format("{0:0000}", Val(StartDate.Substring(0, 4)))
                End If

                ' The quarter ends two entries after the entry whose StartDay matches the month
                ' digits of StartDate, counted round the year.
                CreateEndDate &= MonthFromAbbr(MonthCycles((y + 2) Mod 12).MonthAbbr).ToString.PadLeft(2, "0"c)
                CreateEndDate &= MonthCycles((y + 2) Mod 12).EndDay.ToString.PadLeft(2, "0"c)
            Case "BM"
                For y = 0 To 11
                    If Val(MonthCycles(y).StartDay) = Val(StartDate.Substring(4, 2)) Then Exit For
                Next
                ' With a table starting at January and StartDate month 11, y is 10 and entry 11 is
                ' DEC, so the year stays.
                If MonthFromAbbr(MonthCycles((y + 1) Mod 12).MonthAbbr) < MonthFromAbbr(MonthCycles(y).MonthAbbr) Then
                    CreateEndDate = String.Format("{0:0000}", Val(StartDate.Substring(0, 4)) + 1)
                Else
                    CreateEndDate = String.Format("{0:0000}", Val(StartDate.Substring(0, 4)))
                End If

                ' Here the period ends one entry after the entry matching the month digits of StartDate,
                ' counted round the year.
                CreateEndDate &= MonthFromAbbr(MonthCycles((y + 1) Mod 12).MonthAbbr).ToString.PadLeft(2, "0"c)
                CreateEndDate &= MonthCycles((y + 1) Mod 12).EndDay.ToString.PadLeft(2, "0"c)
            Case "MO"
                ' Monthly periods never advance the year.
                CreateEndDate = String.Format("{0:0000}", Val(StartDate.Substring(0, 4)))
                ' A month of 1 to 12 uses that month with the end day of entry y found above. An
                ' empty box falls back to the month in qtbMonthYear1.
                If Val(frmReport.BMI010.qtbMonthYear3.Text) > 0 And Val(frmReport.BMI010.qtbMonthYear3.Text) < 13 Then
                    CreateEndDate &= frmReport.BMI010.qtbMonthYear3.Text.PadLeft(2, "0"c)
                    CreateEndDate &= MonthCycles(y).EndDay
                Else
                    If Trim(frmReport.BMI010.qtbMonthYear3.Text) = "" Then
                        CreateEndDate &= frmReport.BMI010.qtbMonthYear1.Text.PadLeft(2, "0"c)
                        For y = 0 To 11
                            If MonthCycles(y).StartDay = frmReport.BMI010.qtbMonthYear1.Text Then Exit For
                        Next
                        CreateEndDate &= MonthCycles(y).EndDay
                    Else
                        CreateEndDate &= String.Format("{0:00}", MonthFromAbbr(MonthCycles(1).MonthAbbr) & MonthCycles(1).EndDay)
                    End If

                End If
            ' An unknown code gives eight spaces, which the padding below leaves unchanged.
            Case Else
                CreateEndDate = Space(8)
        End Select

        ' Pads a result shorter than eight characters with zeros on the right.
        CreateEndDate = CreateEndDate.PadRight(8, "0"c)

    End Function

    ''' <summary>
    ''' Maps a three-letter abbreviation to 1 to 12; any other text gives 1, so an unrecognised
    ''' entry counts as January in the year comparisons above.
    ''' </summary>
    Private Function MonthFromAbbr(ByVal MonthIn As String) As Integer

        Select Case MonthIn
            Case "JAN"
                MonthFromAbbr = 1
            Case "FEB"
                MonthFromAbbr = 2
            Case "MAR"
                MonthFromAbbr = 3
            Case "APR"
                MonthFromAbbr = 4
            Case "MAY"
                MonthFromAbbr = 5
            Case "JUN"
                MonthFromAbbr = 6
            Case "JUL"
                MonthFromAbbr = 7
            Case "AUG"
                MonthFromAbbr = 8
            Case "SEP"
                MonthFromAbbr = 9
            Case "OCT"
                MonthFromAbbr = 10
            Case "NOV"
                MonthFromAbbr = 11
            Case "DEC"
                MonthFromAbbr = 12
            Case Else
                MonthFromAbbr = 1
        End Select

    End Function

    ''' <summary>
    ''' Entry z holds month StartMonth + z counted round the year, so 7 gives JUL at 0, DEC at 5 and
    ''' JAN at 6. Flags belong to positions, not months: 0 starts every kind of period, 6 all but
    ''' annual, 3 and 9 quarterly and monthly, 2, 4, 8 and 10 two-month and monthly, the rest
    ''' monthly only.
    ''' </summary>
    Private Function CreateMonthCycles(ByVal StartMonth As Integer) As MonthCyclesStruct()
        Dim z As Integer
        Dim lCycles() As MonthCyclesStruct

        ReDim lCycles(11)
        lCycles(0).SetupCycle(True, True, True, True, True)
        lCycles(1).SetupCycle(False, False, False, False, True)
        lCycles(2).SetupCycle(False, False, False, True, True)
        lCycles(3).SetupCycle(False, False, True, False, True)
        lCycles(4).SetupCycle(False, False, False, True, True)
        lCycles(5).SetupCycle(False, False, False, False, True)
        lCycles(6).SetupCycle(False, True, True, True, True)
        lCycles(7).SetupCycle(False, False, False, False, True)
        lCycles(8).SetupCycle(False, False, False, True, True)
        lCycles(9).SetupCycle(False, False, True, False, True)
        lCycles(10).SetupCycle(False, False, False, True, True)
        lCycles(11).SetupCycle(False, False, False, False, True)
        ' StartDay is the month number as two digits and EndDay its last day, FEB always 28 here;
        ' a StartMonth outside 1 to 12 leaves at least entry 0 without month data.
        For z = 0 To 11
            Select Case StartMonth
                Case 1
                    lCycles(z).SetupMonth("JAN", "01", "31")
                Case 2
                    lCycles(z).SetupMonth("FEB", "02", "28")
                Case 3
                    lCycles(z).SetupMonth("MAR", "03", "31")
                Case 4
                    lCycles(z).SetupMonth("APR", "04", "30")
                Case 5
                    lCycles(z).SetupMonth("MAY", "05", "31")
                Case 6
                    lCycles(z).SetupMonth("JUN", "06", "30")
                Case 7
                    lCycles(z).SetupMonth("JUL", "07", "31")
                Case 8
                    lCycles(z).SetupMonth("AUG", "08", "31")
                Case 9
                    lCycles(z).SetupMonth("SEP", "09", "30")
                Case 10
                    lCycles(z).SetupMonth("OCT", "10", "31")
                Case 11
                    lCycles(z).SetupMonth("NOV", "11", "30")
                Case 12
                    lCycles(z).SetupMonth("DEC", "12", "31")

            End Select
            StartMonth = StartMonth + 1
            If StartMonth > 12 Then StartMonth = 1
        Next
        CreateMonthCycles = lCycles
    End Function

    ''' <summary>
    ''' Val reads only the leading numeric part, so "12A" becomes "000012" and text without leading
    ''' digits becomes "000000".
    ''' </summary>
    Private Sub qtxtVendor_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qtxtVendor1.LostFocus, qtxtVendor2.LostFocus, qtxtVendor3.LostFocus, qtxtVendor4.LostFocus, qtxtVendor5.LostFocus
        Dim objControl As TELTANORSystem.GUI.Controls.TELTANORTextBox
        objControl = CType(sender, TELTANORSystem.GUI.Controls.TELTANORTextBox)
        If objControl.Text.Trim.Length > 0 Then
            objControl.Text = String.Format("{0:000000}", Val(objControl.Text))
        End If
    End Sub

    ''' <summary>
    ''' Turns "7" into "07" so the StartDay comparisons in this class can match.
    ''' </summary>
    Private Sub Month_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtbMonthYear1.LostFocus, qtbMonthYear3.LostFocus, qtbMonthYear2.LostFocus
        Dim objControl As TELTANORSystem.GUI.Controls.TELTANORTextBox
        objControl = CType(sender, TELTANORSystem.GUI.Controls.TELTANORTextBox)
        If objControl.Text.Trim.Length > 0 Then objControl.Text = String.Format("{0:00}", Val(objControl.Text))

    End Sub


    ''' <summary>
    ''' Sets February's end day to 29 in the shared table; CreateEndDate sees this only if it runs
    ''' first, and it stays until the table is rebuilt.
    ''' </summary>
    Private Sub AdjustForLeapYear()
        Dim lYear As Integer
        Dim x As Integer
        Dim y As Integer

        lYear = CInt(Val(frmReport.BMI010.qtbMonthYear2.Text))
        ' Text that cannot convert to Integer, including an empty box, throws and is treated like
        ' a month other than February.
        Try
            'Check if searching for February
            If CType(frmReport.BMI010.qtbMonthYear3.Text, Integer) <> 2 Then Exit Sub
        Catch ex As Exception
            Exit Sub
        End Try

        'Check if start month is >= end month
        For x = 0 To 11
            If MonthCycles(x).StartDay = frmReport.BMI010.qtbMonthYear3.Text Then Exit For
        Next

        For y = 0 To 11
            If MonthCycles(y).StartDay = frmReport.BMI010.qtbMonthYear1.Text Then Exit For
        Next

        ' With a table starting at January and qtbMonthYear1 "03", x is 1 and y is 2, so a year of
        ' 2023 is tested as 2024.
        If x < y Then
            lYear += 1
        End If

        ' The test is Mod 4 alone: 2024 gives 29, 2023 keeps 28.
        If lYear Mod 4 = 0 Then MonthCycles(x).EndDay = "29"
    End Sub

    ''' <summary>
    ''' Lets only backspace and the digits 0 to 9 through; any other key is replaced with Chr(0).
    ''' </summary>
    Private Sub qtxtMF_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qtxtBU1.KeyPress, qtxtBU3.KeyPress, qtxtBU5.KeyPress, qtxtBU4.KeyPress, qtxtBU2.KeyPress, qtxtRC1.KeyPress, qtxtRC2.KeyPress, qtxtRC3.KeyPress, qtxtRC4.KeyPress, qtxtRC5.KeyPress
        If e.KeyChar <> Chr(8) Then
            If e.KeyChar < "0" Or e.KeyChar > "9" Then e.KeyChar = Chr(0)
        End If
    End Sub

    ''' <summary>
    ''' With a table starting at July, qtbMonthYear1 "01" is entry 6, so "SA" gives True and "AN"
    ''' False; an unknown code returns False.
    ''' </summary>
    Public Function CheckCycle(ByVal CycleIn As String) As Boolean
        Dim x As Integer
        For x = 0 To 11
            If MonthCycles(x).StartDay = frmReport.BMI010.qtbMonthYear1.Text Then Exit For
        Next

        Select Case CycleIn
            Case "AN"
                If MonthCycles(x).Annual = True Then CheckCycle = True Else CheckCycle = False
            Case "SA"
                If MonthCycles(x).SemiAnnual = True Then CheckCycle = True Else CheckCycle = False
            Case "QT"
                If MonthCycles(x).Quarterly = True Then CheckCycle = True Else CheckCycle = False
            Case "BM"
                If MonthCycles(x).BiMonthly = True Then CheckCycle = True Else CheckCycle = False
            Case "MO"
                If MonthCycles(x).Monthly = True Then CheckCycle = True Else CheckCycle = False
        End Select

    End Function

    ''' <summary>
    ''' One table row: the month, its number kept in StartDay, its last day, and which kinds of
    ''' period may start there.
    ''' </summary>
    Private Structure MonthCyclesStruct
        Dim MonthAbbr As String
        Dim StartDay As String
        Dim EndDay As String
        Dim Annual As Boolean
        Dim SemiAnnual As Boolean
        Dim Quarterly As Boolean
        Dim BiMonthly As Boolean
        Dim Monthly As Boolean

        Sub SetupMonth(ByVal MonthAbbrin As String, ByVal StartDayin As String, ByVal EndDayin As String)
            MonthAbbr = MonthAbbrin
            StartDay = StartDayin
            EndDay = EndDayin
        End Sub

        Sub SetupCycle(ByVal Annualin As Boolean, ByVal SemiAnnualin As Boolean, ByVal Quarterlyin As Boolean, ByVal BiMonthlyin As Boolean, ByVal Monthlyin As Boolean)
            Annual = Annualin
            SemiAnnual = SemiAnnualin
            Quarterly = Quarterlyin
            BiMonthly = BiMonthlyin
            Monthly = Monthlyin
        End Sub

        ''' <summary>
        ''' Gives a fixed-width row, e.g. "JUL0731YYYYY" for the JUL row at position 0.
        ''' </summary>
        Public Overrides Function ToString() As String
            Dim objSB As New System.Text.StringBuilder

            'Add month abbr
            objSB.Append(MonthAbbr.PadRight(2))

            'Add Start day
            objSB.Append(String.Format("{0:00}", Val(StartDay), 2))

            'Add End day
            objSB.Append(String.Format("{0:00}", Val(EndDay), 2))

            'Add Cycle information
            objSB.Append(IIf(Annual, "Y", "N").ToString)
            objSB.Append(IIf(SemiAnnual, "Y", "N").ToString)
            objSB.Append(IIf(Quarterly, "Y", "N").ToString)
            objSB.Append(IIf(BiMonthly, "Y", "N").ToString)
            objSB.Append(IIf(Monthly, "Y", "N").ToString)

            'Return the string
            ToString = objSB.ToString()
        End Function
    End Structure

End Class
