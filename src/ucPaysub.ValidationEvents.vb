' Keyboard, validation and selection handlers for the pay submission user control. The two payroll
' grids and the year box form a Tab cycle, and Ctrl+Enter on a payroll row loads that row's pay
' schedule into a table that is built once and refilled on each load. Fiscal-year edits set
' booYearChanged in TextChanged, and the flag is read and cleared on Validating, so the pay-name
' list is rebuilt only after a changed, valid year. The month combo rebuilds the month-ID combo,
' which then fills in a full year, and the date picker can seed year, month and month ID together.
Imports System.ComponentModel
Imports System.data
Imports System.text
Imports System.Windows.Forms
Imports System.Data.SqlClient
Imports TELTANORSystem.GUI.Controls
Imports System.Collections.Generic
Imports System.Linq
Partial Public Class ucPaysub
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Loads the schedule for one qgrdNtPayroll row. The key is the four-digit fiscal year plus six
    ''' characters of the row's first cell, and the sorted result is bound to qgrdPaySchedules.
    ''' </summary>
    Private Sub ProcessqgrdPaySchedulesSelect(ByVal row As Integer)
        Me.Enabled = False
        ' DateFound and CompareDate are cleared before the lookup, so the date pickers below
        ' change only if this lookup sets DateFound again.
        DateFound = False
        CompareDate = Nothing
        time = 4

        Dim ReturnType As String
        Dim ReturnNumber As String
        Dim dt As DataTable
        ' The four string columns are created only on the first call; after that the same table is
        ' emptied and reused.
        If Not booTableBuilt Then
            Dim colPyNum As New DataColumn("Py #")
            Dim colDef As New DataColumn("Def")
            Dim colDatePaid As New DataColumn("Date Paid")
            Dim colPeriodEnd As New DataColumn("Period End")
            PayrollNumberTable = New DataTable("PayrollNumber")
            PayrollNumberTable.Columns.Add(colPyNum)
            PayrollNumberTable.Columns.Add(colDef)
            PayrollNumberTable.Columns.Add(colDatePaid)
            PayrollNumberTable.Columns.Add(colPeriodEnd)
            booTableBuilt = True
        End If
        PayrollNumberTable.Clear()
        ' The first cell must hold at least nine characters, because Substring(3, 6) below reads
        ' characters 3 to 8.
        ReturnNumber = CStr(qgrdNtPayroll.GetCellValue(0, row))
        ' A blank year cannot form the key, so the control is enabled again before returning,
        ' since it was disabled above.
        If qtxtBxYr.Text.Trim = "" Then
            Me.Enabled = True
            Me.ShowFYError("Please enter a FY between 0 and 49.")
            Return
        End If
        ' The two-digit FY is put after "20" and parsed as a date to get the year, e.g. FY "09"
        ' gives 2009, and a payroll cell "ABC123456XY" gives the key "2009123456".
        ReturnType = Date.Parse("01/01/20" + qtxtBxYr.Text).Year.ToString() + ReturnNumber.Substring(3, 6)
        GetServerData(ReturnType)
        qlblScheduleDisplayed.Text = ReturnNumber.Substring(3, 6)

        'set Datetime picker dates to defaults
        If DateFound = True Then
            ' CompareDate and PeriodEndDate are used only when DateFound is True after
            ' GetServerData.
            qdtpPayDate.Value = CompareDate
            qdtpEndDate.Value = PeriodEndDate
        End If

        Dim dv As New DataView(PayrollNumberTable)
        ' DataColumn defaults to String, so "Py #" sorts as text: "10" comes before "9".
        dv.Sort = "Py #"
        ' Passing True makes the copy distinct, so rows that are the same in all four columns
        ' appear only once in the grid.
        dt = dv.ToTable("PayrollNumber", True, New String() {"Py #", "Def", "Date Paid", "Period End"})

        'pass dataview to grid as source
        qgrdPaySchedules.DataSource = dt
        ' Widths are set by position and rely on the grid having the four columns in the order
        ' given to ToTable.
        qgrdPaySchedules.Columns(0).Width = 30
        qgrdPaySchedules.Columns(1).Width = 30
        qgrdPaySchedules.Columns(2).Width = 70
        qgrdPaySchedules.Columns(3).Width = 70
        Me.Enabled = True
    End Sub
    ''' <summary>
    ''' Ctrl+Enter acts on the current schedule row. Tab and Shift+Tab move focus to the year box or
    ''' back to the payroll grid.
    ''' </summary>
    Private Sub qgrdPaySchedules_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles qgrdPaySchedules.KeyDown
        If e.KeyCode = Keys.Enter Then
            If e.Control = True Then
                ProcessqgrdPayrollsSelect(qgrdPaySchedules.RowIndex)
            End If
        End If

        If e.KeyCode = Keys.Tab Then
            If Not e.Shift Then
                qtxtBxYr.Focus()
                ' Suppressing the key press stops the grid from handling Tab itself after focus
                ' has been moved.
                e.SuppressKeyPress = True
            Else
                qgrdNtPayroll.Focus()
                e.SuppressKeyPress = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Ctrl+Enter loads the schedule for the current payroll row. Tab goes forward to the schedule
    ''' grid, and Shift+Tab goes back to the end-date picker.
    ''' </summary>
    Private Sub qgrdNtPayroll_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles qgrdNtPayroll.KeyDown
        If e.KeyCode = Keys.Enter Then
            If e.Control = True Then
                ProcessqgrdPaySchedulesSelect(qgrdNtPayroll.RowIndex)
            End If
        End If

        If e.KeyCode = Keys.Tab Then
            If Not e.Shift Then
                qgrdPaySchedules.Focus()
                e.SuppressKeyPress = True
            Else
                qdtpEndDate.Focus()
                e.SuppressKeyPress = True
            End If
        End If

    End Sub

    '============================================================
    ' Accepts only digits for use in TxB_KeyPress handler
    '============================================================
    Private Sub qtxtBoxPayLocation1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qtxtBoxPayLocation1.KeyPress, qtxtBoxPayLocation2.KeyPress, qtxtBoxPayLocation3.KeyPress, qtxtBoxPayLocation4.KeyPress, qtxtBoxPayLocation5.KeyPress, qtxtBoxPayCode1.KeyPress, qtxtBoxPayCode2.KeyPress, qtxtBoxPayCode3.KeyPress, qtxtBoxPayCode4.KeyPress, qtxtBoxPayCode5.KeyPress, qtxtBoxRet1.KeyPress, qtxtBoxRet2.KeyPress, qtxtBoxRet3.KeyPress, qtxtBoxRet4.KeyPress, qtxtBoxRet5.KeyPress
        ' Backspace always passes. Any other character outside "0" to "9" is replaced, so the pay
        ' location, pay code and ret boxes get only digits from typing.
        If Not e.KeyChar = ChrW(Keys.Back) Then '  For b/s
            If e.KeyChar < "0" Or e.KeyChar > "9" Then e.KeyChar = "" ' Set it to the null string
        End If
    End Sub

    '============================================================
    ' Ensures length of 4 on down move or click to another ctl
    '============================================================
    Private Sub qtxtBoxPayLocation1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles qtxtBoxPayLocation1.Validating
        '  This code is for the first BoxPayLocation
        If qtxtBoxPayLocation1.Text.Trim <> "" Then
            ' A non-blank entry is padded with leading zeros to four characters, e.g. "7" becomes
            ' "0007". An entry that is already four or more characters is left as it is.
            qtxtBoxPayLocation1.Text = qtxtBoxPayLocation1.Text.ToString.PadLeft(4, "0")
        End If
    End Sub
    ''' <summary>
    ''' Same padding as the first box, e.g. "42" becomes "0042".
    ''' </summary>
    Private Sub qtxtBoxPayLocation2_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles qtxtBoxPayLocation2.Validating
        '  This code is for the second BoxPayLocation
        If qtxtBoxPayLocation2.Text.Trim <> "" Then
            qtxtBoxPayLocation2.Text = qtxtBoxPayLocation2.Text.ToString.PadLeft(4, "0")
        End If
    End Sub
    Private Sub qtxtBoxPayLocation3_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles qtxtBoxPayLocation3.Validating
        '  This code is for the third BoxPayLocation
        If qtxtBoxPayLocation3.Text.Trim <> "" Then
            qtxtBoxPayLocation3.Text = qtxtBoxPayLocation3.Text.ToString.PadLeft(4, "0")
        End If
    End Sub
    Private Sub qtxtBoxPayLocation4_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles qtxtBoxPayLocation4.Validating
        '  This code is for the fourth BoxPayLocation
        If qtxtBoxPayLocation4.Text.Trim <> "" Then
            qtxtBoxPayLocation4.Text = qtxtBoxPayLocation4.Text.ToString.PadLeft(4, "0")
        End If
    End Sub
    ''' <summary>
    ''' Same padding for the fifth box. A blank box stays blank, so an empty field is never turned
    ''' into "0000".
    ''' </summary>
    Private Sub qtxtBoxPayLocation5_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles qtxtBoxPayLocation5.Validating
        '  This code is for the fifth BoxPayLocation
        If qtxtBoxPayLocation5.Text.Trim <> "" Then
            qtxtBoxPayLocation5.Text = qtxtBoxPayLocation5.Text.ToString.PadLeft(4, "0")
        End If
    End Sub

    '========================================================================================================
    ' This method and booYearChanged module global determine if fiscal year field has been altered.
    ' This info is used in qtxtBxYr_Validating to determine when to reload the code box of pay names.
    '========================================================================================================
    Private Sub qtxtBxYr_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtxtBxYr.TextChanged
        ' Every change sets the flag, including the Clear and padding done by qtxtBxYr_Validating
        ' itself.
        booYearChanged = True
        On Error Resume Next
    End Sub


    ' 4 of 6                                                              11/11/09  Paysub Pay Name field now behaves like
    ' 5 of 6                                                              12/28/09   all other combos when expanded. RF#1885
    Private Sub qcmbCombo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles qcmbBx250Sort.LostFocus, qcmbBxRCA500Sort.LostFocus, qcmbBx512Sort.LostFocus, _
                                                                                                 qcmbBxSsnMask.LostFocus, qcmbBxAction.LostFocus, qcmbBxCom.LostFocus, _
                                                                                                 qcmbBxPayName.LostFocus, qcmbBx510Sort.LostFocus, qcmbBx500Sort.LostFocus

        ' Every combo listed in Handles must be a TELTANORComboBox, or DirectCast throws.
        Dim CurrentCombo As TELTANORSystem.GUI.Controls.TELTANORComboBox
        CurrentCombo = DirectCast(sender, TELTANORSystem.GUI.Controls.TELTANORComboBox)
        ' Typed text is uppercased before it is matched, so "abc" selects an item "ABC". String
        ' equality is case-sensitive, so items must be stored in uppercase to match.
        CurrentCombo.SelectedItem = CurrentCombo.Text.ToUpper
        ' When no item matches, the first item is selected, so the combo never keeps free text
        ' that is not in its list.
        If CurrentCombo.SelectedItem Is Nothing Then

            CurrentCombo.SelectedIndex = 0
        End If

    End Sub

    ' Shows error messages when fiscal year is wrong.
    Private Sub qtxtBxYr_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles qtxtBxYr.Validating
        If qtxtBxYr.Text.Trim <> "" Then 'this if not used cause error

            Dim strWork As String
            Dim iWork As Integer
            ' A single digit is padded to two, e.g. "7" becomes "07". Longer input is checked as
            ' typed, so "100" fails the range test.
            strWork = qtxtBxYr.Text.Trim.PadLeft(2, "0")
            ' OK, AFAK length 2,num and range 0 - 49
            If Not Integer.TryParse(strWork, iWork) Then
                Me.ShowFYError("Please enter a numeric FY")
                ' Clearing the box changes its text, so booYearChanged stays True and the next
                ' valid year will reload the pay names.
                qtxtBxYr.Clear()
                ClearPayNames()
                Return
            Else
                iWork = Convert.ToInt32(strWork)
                ' Only 0 to 49 pass. Negative input such as "-1" parses but is rejected here.
                If Not Enumerable.Range(0, 50).Contains(iWork) Then
                    Me.ShowFYError("Please enter a FY between 0 and 49.")
                    qtxtBxYr.Clear()
                    ClearPayNames()
                    Return
                Else
                    ' Writing back the padded value fires TextChanged only if the text changed,
                    ' e.g. from "7" to "07".
                    qtxtBxYr.Text = strWork
                End If
            End If
        Else

            ' A blank year also leaves booYearChanged as it was, so entering a year later still
            ' reloads the list.
            ClearPayNames()  ' Empty field
            Return
        End If

        ' The flag is cleared before LoadPayNameField, so moving focus away again without editing
        ' does not reload the list.
        If booYearChanged = True Then
            ' RF 1885  10/14/09 Added chngs.
            'Update the qcmbBxPayName box's list whenever 
            'calendar yr has been altered.
            booYearChanged = False
            LoadPayNameField()
        End If

    End Sub
    ''' <summary>
    ''' Shows the message and moves focus back to the year box. On Error Resume Next lets the focus
    ''' move happen even if showing the message raises an error.
    ''' </summary>
    Private Sub ShowFYError(ByVal msg As String)
        On Error Resume Next
        Call frmReport.DisplayMsg(msg)
        qtxtBxYr.Focus()
    End Sub
    ''' <summary>
    ''' Leaves the pay-name combo with only the placeholder selected, so no pay name from an earlier
    ''' year stays selected.
    ''' </summary>
    Private Sub ClearPayNames()
        qcmbBxPayName.Items.Clear()
        qcmbBxPayName.Items.Add("Select One ...")
        qcmbBxPayName.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' Rebuilds the month-ID list for the chosen month and keeps the same position, so a
    ''' supplemental level carries over. For example, "41 - July (Supp #2)" at index 2 becomes "49 -
    ''' March (Supp #2)" when March is chosen.
    ''' </summary>
    Friend Sub qcboMonth_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles qcboMonth.SelectionChangeCommitted
        ' The index is read before the list is rebuilt. No selection (-1) falls back to the first,
        ' regular entry.
        Dim idx As Integer = qcboMonthID.SelectedIndex
        If idx < 0 Then
            idx = 0
        End If
        ' The positions run in fiscal order from July (0) to June (11). Each regular code is the
        ' fiscal month number, and the supplements add 20, 40, 60 and 80, e.g. January is 07, 27,
        ' 47, 67, 87.
        Select Case qcboMonth.SelectedIndex
            Case 0 'July
                With qcboMonthID
                    .Clear()
                    .Items.Add("01 - July")
                    .Items.Add("21 - July (Supp #1)")
                    .Items.Add("41 - July (Supp #2)")
                    .Items.Add("61 - July (Supp #3)")
                    .Items.Add("81 - July (Supp #4)")
                End With

            Case 1 'August
                With qcboMonthID
                    .Clear()
                    .Items.Add("02 - August")
                    .Items.Add("22 - August (Supp #1)")
                    .Items.Add("42 - August (Supp #2)")
                    .Items.Add("62 - August (Supp #3)")
                    .Items.Add("82 - August (Supp #4)")
                End With

            Case 2 'September
                With qcboMonthID
                    .Clear()
                    .Items.Add("03 - September")
                    .Items.Add("23 - September (Supp #1)")
                    .Items.Add("43 - September (Supp #2)")
                    .Items.Add("63 - September (Supp #3)")
                    .Items.Add("83 - September (Supp #4)")
                End With

            Case 3 'October
                With qcboMonthID
                    .Clear()
                    .Items.Add("04 - October")
                    .Items.Add("24 - October (Supp #1)")
                    .Items.Add("44 - October (Supp #2)")
                    .Items.Add("64 - October (Supp #3)")
                    .Items.Add("84 - October (Supp #4)")
                End With

            Case 4 'November
                With qcboMonthID
                    .Clear()
                    .Items.Add("05 - November")
                    .Items.Add("25 - November (Supp #1)")
                    .Items.Add("45 - November (Supp #2)")
                    .Items.Add("65 - November (Supp #3)")
                    .Items.Add("85 - November (Supp #4)")
                End With

            Case 5 'December
                With qcboMonthID
                    .Clear()
                    .Items.Add("06 - December")
                    .Items.Add("26 - December (Supp #1)")
                    .Items.Add("46 - December (Supp #2)")
                    .Items.Add("66 - December (Supp #3)")
                    .Items.Add("86 - December (Supp #4)")
                End With

            Case 6 'January
                With qcboMonthID
                    .Clear()
                    .Items.Add("07 - January")
                    .Items.Add("27 - January (Supp #1)")
                    .Items.Add("47 - January (Supp #2)")
                    .Items.Add("67 - January (Supp #3)")
                    .Items.Add("87 - January (Supp #4)")
                End With

            Case 7 'February
                With qcboMonthID
                    .Clear()
                    .Items.Add("08 - February")
                    .Items.Add("28 - February (Supp #1)")
                    .Items.Add("48 - February (Supp #2)")
                    .Items.Add("68 - February (Supp #3)")
                    .Items.Add("88 - February (Supp #4)")
                End With

            Case 8 'March
                With qcboMonthID
                    .Clear()
                    .Items.Add("09 - March")
                    .Items.Add("29 - March (Supp #1)")
                    .Items.Add("49 - March (Supp #2)")
                    .Items.Add("69 - March (Supp #3)")
                    .Items.Add("89 - March (Supp #4)")
                End With

            Case 9 'April
                With qcboMonthID
                    .Clear()
                    .Items.Add("10 - April")
                    .Items.Add("30 - April (Supp #1)")
                    .Items.Add("50 - April (Supp #2)")
                    .Items.Add("70 - April (Supp #3)")
                    .Items.Add("90 - April (Supp #4)")
                End With

            Case 10 'May
                With qcboMonthID
                    .Clear()
                    .Items.Add("11 - May")
                    .Items.Add("31 - May (Supp #1)")
                    .Items.Add("51 - May (Supp #2)")
                    .Items.Add("71 - May (Supp #3)")
                    .Items.Add("91 - May (Supp #4)")
                End With

            Case 11 'June
                With qcboMonthID
                    .Clear()
                    .Items.Add("12 - June")
                    .Items.Add("32 - June (Supp #1)")
                    .Items.Add("52 - June (Supp #2)")
                    .Items.Add("72 - June (Supp #3)")
                    .Items.Add("92 - June (Supp #4)")
                End With

            ' Position 12 has its own set of codes, 13 to 17, listed in the same five-entry
            ' layout.
            Case 12 ' Supplemental
                With qcboMonthID
                    .Clear()
                    .Items.Add("13 - Supplemental")
                    .Items.Add("14 - Supplemental #1")
                    .Items.Add("15 - Supplemental #2")
                    .Items.Add("16 - Supplemental #3")
                    .Items.Add("17 - Supplemental #4")
                End With

            ' No month, or a position past 12, empties the ID list and returns without selecting
            ' an ID or touching the year.
            Case Else
                qcboMonthID.Clear()
                Return
        End Select
        qcboMonthID.SelectedIndex = idx
        ' Calling the ID handler directly applies its year completion, because setting
        ' SelectedIndex in code does not raise SelectionChangeCommitted.
        qcboMonthID_SelectionChangeCommitted(Nothing, New EventArgs)
    End Sub
    Private Sub qcboMonth_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles qcboMonth.KeyUp
        ' The stock Winforms combo does not look for items while key is in the 
        ' down position, but it does when it is released. So this is a way to 
        ' update the items if someone moves down more than once. Also moving down
        ' while the combo is expanded does not seem to work until ESC/ENTER are used
        ' to collapse the combo.
        If Not qcboMonthID.Text.Contains(qcboMonth.Text) Then
            ' The list is rebuilt only when the ID text no longer names the month, e.g. month
            ' "March" with ID "01 - July". An empty month text is contained in any string, so it
            ' never triggers a rebuild.
            qcboMonth_SelectionChangeCommitted(Nothing, New EventArgs)
        End If
        Return

    End Sub

    Private Sub qcboMonthID_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles qcboMonthID.SelectionChangeCommitted
        ' Only a numeric year shorter than four characters is passed to getFullYear. A
        ' four-character year, such as one set from the date picker, is left as it is.
        If IsNumeric(qtxtYear.Text) AndAlso qtxtYear.Text.Trim.Length < 4 Then qtxtYear.Text = getFullYear(qtxtYear.Text)
    End Sub

    ''' <summary>
    ''' Runs on Validated despite its name. It fills year, month and month ID from the picked date
    ''' only when the year box is still empty.
    ''' </summary>
    Private Sub qdtTmPckrSer310F_Validating(ByVal sender As Object, ByVal e As System.EventArgs) Handles qdtTmPckrSer310F.Validated
        If Not qdtTmPckrSer310F.DateOnScreen = #12/31/1899# Then
            If IsDate(qdtTmPckrSer310F.DateOnScreen) Then
                If qtxtYear.Text.Trim = "" Then ' Try to put something here 
                    ' The fiscal year ends in June, so January to June keep their calendar year
                    ' and July to December move to the next one. For example, 15 Aug 2009 gives
                    ' 2010, and 1 Mar 2010 also gives 2010.
                    If qdtTmPckrSer310F.DateOnScreen.Month < 7 Then
                        qtxtYear.Text = qdtTmPckrSer310F.DateOnScreen.Year.ToString
                    Else
                        qtxtYear.Text = (qdtTmPckrSer310F.DateOnScreen.Year + 1).ToString
                    End If

                    ' And try to put something in month and monthid fields
                    Select Case qdtTmPckrSer310F.DateOnScreen.Month
                        Case 1 To 6
                            ' January to June map to positions 6 to 11, e.g. March (3) gives 8.
                            qcboMonth.SelectedIndex = qdtTmPckrSer310F.DateOnScreen.Month + 5
                        Case 7 To 12
                            ' July to December map to positions 0 to 5, e.g. October (10) gives 3.
                            qcboMonth.SelectedIndex = qdtTmPckrSer310F.DateOnScreen.Month - 7
                    End Select
                    ' The ID list is rebuilt here because setting SelectedIndex in code does not
                    ' raise SelectionChangeCommitted.
                    qcboMonth_SelectionChangeCommitted(Nothing, New EventArgs)
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Empties all fifteen SSN boxes, in three groups of five with the suffixes F, S and T.
    ''' </summary>
    Private Sub btnClearSSN_Click(sender As Object, e As EventArgs) Handles btnClearSSN.Click
        qtxtBxSSN1F.Text = ""
        qtxtBxSSN2F.Text = ""
        qtxtBxSSN3F.Text = ""
        qtxtBxSSN4F.Text = ""
        qtxtBxSSN5F.Text = ""

        qtxtBxSSN1S.Text = ""
        qtxtBxSSN2S.Text = ""
        qtxtBxSSN3S.Text = ""
        qtxtBxSSN4S.Text = ""
        qtxtBxSSN5S.Text = ""

        qtxtBxSSN1T.Text = ""
        qtxtBxSSN2T.Text = ""
        qtxtBxSSN3T.Text = ""
        qtxtBxSSN4T.Text = ""
        qtxtBxSSN5T.Text = ""

    End Sub
End Class
