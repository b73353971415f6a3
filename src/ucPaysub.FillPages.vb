' Builds and refreshes the district, payroll and report grids that make up the pages of this user
' control, and formats dates and a district flag string from the same shared fields. District
' selection runs through the action, from and to combo handlers into FillPage1. FillPage1 either
' rebuilds the district table from arrayDisName or hands off to the include, exclude or logon
' methods, which edit dtDistrictExcl in place. booInitialExcl decides between these two paths, and
' dtDistrictExcl carries the current selection between calls. FillPage2 and FillPage3 read the
' rpt* arrays, and FillPage3 records its row count in frmMain.rowC.
#Region " Imported Namespaces "
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass.errorLogging
#End Region

Partial Public Class ucPaysub
    Inherits System.Windows.Forms.UserControl

    'Added to fix bug 2849

    Private Sub GetSchoolDis(ByRef sd As String)
        ' Indexes 0 to 100 exist, but only 1 to 100 reach the output, so a district whose prefix
        ' is "00" is never written.
        Dim arrSch(100) As String
        Dim disNums(arrayDisNo.Length) As Integer
        Dim schNumCount As Integer = 0
        ' count is a class-level field shared with other loops, so it is reset here before use.
        count = 0
        Do While count <= arrayDisNo.Length - 1
            If Not arrayDisNo(count) Is Nothing Then
                disNums(schNumCount) = CInt(arrayDisNo(count))
                schNumCount += 1
            End If
            count += 1
        Loop

        ' Each district in the current selection marks the slot named by its two-digit prefix. For
        ' example, "05 - ..." sets slot 5 to "Y".
        For Each dRow As DataRow In dtDistrictExcl.Rows
            arrSch(CInt(dRow("District").ToString.Substring(0, 2))) = "Y"
        Next

        ' Appends exactly 100 flag characters, one per district number from 1 to 100, with "N" for
        ' districts not in the selection.
        count = 1
        Do While count <= 100
            If arrSch(count) Is Nothing Then
                arrSch(count) = "N"
            End If
            sd = sd & arrSch(count)
            count += 1
        Loop

        ' Pads the result with 49 spaces (103 to 151 inclusive), so each call appends 149
        ' characters in total.
        count = 103
        Do While count <= 151
            sd = sd & " "
            count += 1
        Loop
    End Sub

    ''' <summary>
    ''' Action indexes are 1 = all districts, 2 = include a range, 3 = exclude a range and 4 = the
    ''' logon district. Once a first table has been built, actions 2 to 4 edit the existing
    ''' selection instead of rebuilding it.
    ''' </summary>
    Private Sub FillPage1()
        'Added to fix bug 2849
        If Not booInitialExcl Then
            Select Case qcmbBxAction.SelectedIndex
                Case 2
                    FillIncludeList()
                    Exit Sub
                Case 3
                    FillExcludeList()
                    Exit Sub
                Case 4
                    FillLogonList()
                    Exit Sub
            End Select
        End If

        ' Full rebuild path, taken on the first display or for action 1. It builds a fresh
        ' one-column table from the non-empty entries of arrayDisName.
        Dim nwDt As New DataTable("District")
        Dim nwDr As DataRow
        Dim nwCol As New DataColumn("District")
        nwDt.Columns.Add(nwCol)

        ' Each branch compares only the first two characters of the district entry against
        ' startNum and endNum or the logon district. booInitialExcl is cleared only when at least
        ' one row is actually added.
        For counter = 0 To arrayDisName.Length - 1
            If arrayDisName(counter) Is Nothing Then
            ElseIf qcmbBxAction.SelectedIndex = 1 Then
                booInitialExcl = False
                nwDr = nwDt.NewRow
                nwDr(0) = arrayDisName(counter)
                nwDt.Rows.Add(nwDr)
            ElseIf qcmbBxAction.SelectedIndex = 2 And _
                (arrayDisName(counter).Substring(0, 2) >= startNum And arrayDisName(counter).Substring(0, 2) <= endNum) Then
                If qcmbBxFrom.SelectedIndex > 0 And qcmbBxTo.SelectedIndex > 0 Then
                    booInitialExcl = False
                    nwDr = nwDt.NewRow
                    nwDr(0) = arrayDisName(counter)
                    nwDt.Rows.Add(nwDr)
                End If
            ElseIf qcmbBxAction.SelectedIndex = 3 And _
                (arrayDisName(counter).Substring(0, 2) < startNum Or arrayDisName(counter).Substring(0, 2) > endNum) Then
                ' For Exclude, the rebuild adds the districts outside the range and clears
                ' booInitialExcl.
                If qcmbBxFrom.SelectedIndex > 0 And qcmbBxTo.SelectedIndex > 0 Then
                    booInitialExcl = False
                    nwDr = nwDt.NewRow
                    nwDr(0) = arrayDisName(counter)
                    nwDt.Rows.Add(nwDr)
                    'At initial display we are showing all districts for exclusion,
                    'Hence we need to remove the districts grid once user selects
                    'from and to options. Added part of fix to bug 2849.
                End If
            ElseIf qcmbBxAction.SelectedIndex = 4 And arrayDisName(counter).StartsWith(UserDiNo & " - ", System.StringComparison.Ordinal) Then
                booInitialExcl = False
                nwDr = nwDt.NewRow
                nwDr(0) = arrayDisName(counter)
                nwDt.Rows.Add(nwDr)
            End If
        Next
        ' Resetting From can raise its change handler, which calls FillPage1 again while To is
        ' still set. That nested call goes to the include, exclude or logon methods, and the
        ' include and exclude methods return at once because From is now 0.
        qcmbBxFrom.SelectedIndex = 0
        qcmbBxTo.SelectedIndex = 0
        qgrdNtDistrict.DataSource = nwDt
        qgrdNtDistrict.Columns(0).Width = 280
        'Added to fix bug 2849
        dtDistrictExcl = nwDt.Copy()
    End Sub

    ''' <summary>
    ''' Fill Page 1 when Exclude from selected.
    ''' </summary>
    ''' <remarks>
    ''' Added to fix bug 2849
    ''' </remarks>
    Private Sub FillExcludeList()
        ' Nothing happens until both ends of the range are chosen.
        If qcmbBxFrom.SelectedIndex = 0 Or qcmbBxTo.SelectedIndex = 0 Then
            Exit Sub
        End If

        Dim rowcount As Integer = 0
        ' Removes every row whose prefix lies inside the range and keeps the rest. For example,
        ' with range 10 to 20, "15 - ..." is removed and "22 - ..." stays. The index only advances
        ' past kept rows.
        Do While rowcount <> dtDistrictExcl.Rows.Count
            If Not (dtDistrictExcl.Rows(rowcount)("District").ToString.Substring(0, 2) < startNum Or _
                    dtDistrictExcl.Rows(rowcount)("District").ToString.Substring(0, 2) > endNum) Then
                'Do not increment the counter as the row is deleted from the table. Counter is incremented each time when row is not deleted.
                dtDistrictExcl.Rows.RemoveAt(rowcount)
            Else
                rowcount += 1
            End If
        Loop

        ' Resetting the range makes the user pick a new range before the next change.
        qcmbBxFrom.SelectedIndex = 0
        qcmbBxTo.SelectedIndex = 0
        qgrdNtDistrict.DataSource = dtDistrictExcl
        qgrdNtDistrict.Columns(0).Width = 280
    End Sub

    ''' <summary>
    ''' Fill Page 1 when Include is selected.
    ''' </summary>
    ''' <remarks>
    ''' Added to fix bug 2849
    ''' </remarks>
    Private Sub FillIncludeList()
        If qcmbBxFrom.SelectedIndex = 0 Or qcmbBxTo.SelectedIndex = 0 Then
            Exit Sub
        End If

        ' Adds each district in the range whose two-digit prefix is not already in the selection,
        ' so adding the same range twice changes nothing.
        For counter = 0 To arrayDisName.Length - 1
            If Not arrayDisName(counter) Is Nothing AndAlso (arrayDisName(counter).Substring(0, 2) >= startNum And arrayDisName(counter).Substring(0, 2) <= endNum) Then
                Dim duplicateFound As Boolean = False
                For Each dRow As DataRow In dtDistrictExcl.Rows
                    If dRow("District").ToString.Substring(0, 2) = arrayDisName(counter).Substring(0, 2) Then
                        duplicateFound = True
                        Exit For
                    End If
                Next

                If Not duplicateFound Then
                    Dim dRowNext As DataRow = dtDistrictExcl.NewRow()
                    dRowNext(0) = arrayDisName(counter)
                    dtDistrictExcl.Rows.Add(dRowNext)
                End If
            End If
        Next

        ' Sorts by District and replaces dtDistrictExcl with a new table that holds only distinct
        ' District values. For example, a selection of "03" and "07" plus a range of 05 to 08
        ' becomes 03, 05, 06, 07, 08 for the districts present in arrayDisName.
        Dim viewTemp As DataView = New DataView(dtDistrictExcl)
        viewTemp.Sort = "District"
        dtDistrictExcl = viewTemp.ToTable("dtDistrictExcl", True, "District")

        qcmbBxFrom.SelectedIndex = 0
        qcmbBxTo.SelectedIndex = 0
        qgrdNtDistrict.DataSource = dtDistrictExcl
        qgrdNtDistrict.Columns(0).Width = 280
    End Sub

    ''' <summary>
    ''' Fill Page 1 when the logon district is selected.
    ''' </summary>
    ''' <entity>School</entity>
    ''' <revisionHistory>
    ''' <revision date="3/28/2014">
    ''' bug 112887 from version 112868
    ''' </revision>
    ''' </revisionHistory>
    ''' <remarks>
    ''' Added to fix bug 2849
    ''' </remarks>
    Private Sub FillLogonList()
        ' Appends the logon district's entry unless a row with the same prefix already exists. If
        ' one does, scanning stops entirely.
        For counter = 0 To arrayDisName.Length - 1
            If Not arrayDisName(counter) Is Nothing AndAlso (arrayDisName(counter).StartsWith(UserDiNo & " - ", System.StringComparison.Ordinal)) Then
                Dim duplicateFound As Boolean = False
                For Each dRow As DataRow In dtDistrictExcl.Rows
                    If dRow("District").ToString.Substring(0, 2) = arrayDisName(counter).Substring(0, 2) Then
                        duplicateFound = True
                        Exit For
                    End If
                Next

                If duplicateFound Then
                    Exit For
                End If
                Dim dRowNext As DataRow = dtDistrictExcl.NewRow()
                dRowNext(0) = arrayDisName(counter)
                dtDistrictExcl.Rows.Add(dRowNext)
            End If
        Next

        ' Unlike the include path, the table is not re-sorted here, so the logon district shows up
        ' at the end.
        qgrdNtDistrict.DataSource = dtDistrictExcl
        qgrdNtDistrict.Columns(0).Width = 280
    End Sub

    ''' <summary>
    ''' time picks the stage: 1 fills the payroll name combo and 2 fills the pay schedule grid. Any
    ''' exception is shown to the user instead of being raised.
    ''' </summary>
    Private Sub FillPage2()
        Try
            If time = 1 Then
                qcmbBxPayName.Items.Clear()
                ' The placeholder keeps index 0 reserved for "nothing chosen".
                qcmbBxPayName.Items.Add("Select One ...")      'add first entry for combo
                qcmbBxPayName.SelectedIndex = 0
                ' The upper bound is inclusive, so rptPayrollName must hold rptPayrollSize + 1
                ' entries. Blank names are skipped, but non-blank names are added as they are.
                For counter = 0 To rptPayrollSize
                    Dim trimmedPayrollName As String = rptPayrollName(counter)
                    If Not String.IsNullOrEmpty(Trim(trimmedPayrollName)) Then
                        qcmbBxPayName.Items.Add(trimmedPayrollName)
                    End If
                Next
            ElseIf time = 2 Then
                Dim nwDt As New DataTable("Payroll")
                Dim nwDr As DataRow
                Dim nwCol0 As New DataColumn("Pay Schedule")
                Dim nwCol1 As New DataColumn("CY")
                Dim nwCol2 As New DataColumn("R/S")
                Dim nwCol3 As New DataColumn("Pay Codes")
                nwDt.Columns.Add(nwCol0)
                nwDt.Columns.Add(nwCol1)
                nwDt.Columns.Add(nwCol2)
                nwDt.Columns.Add(nwCol3)
                ' Rows with defer flag "B" or a blank schedule are left out. The first column
                ' joins the flag, the schedule and the trimmed display text with single spaces.
                For counter = 0 To rptPaySchedEntries
                    If Not rptPayrollDeferFlag(counter) = "B" Then
                        Dim cF As String = rptPayrollFlag(counter)
                        Dim setCheck As String = rptPayrollSch(counter)
                        Dim setDspCheck As String = rptPayrollDsp(counter)
                        Dim [cType] As String = rptPayrollCycle(counter)
                        Dim cCode As String = rptPayrollClass(counter)
                        Dim pCode As String = rptPayrollCode(counter)
                        If Not String.IsNullOrEmpty(Trim(setCheck)) Then
                            nwDr = nwDt.NewRow()
                            nwDr(0) = cF & " " & setCheck & " " & setDspCheck.Trim
                            nwDr(1) = [cType]
                            nwDr(2) = cCode
                            nwDr(3) = pCode
                            nwDt.Rows.Add(nwDr)
                        End If
                    End If
                Next counter
                qgrdNtPayroll.DataSource = nwDt
                qgrdNtPayroll.Columns(0).Width = 280
                qgrdNtPayroll.Columns(1).Width = 30
                qgrdNtPayroll.Columns(2).Width = 30
                qgrdNtPayroll.Columns(3).Width = 180
            End If
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fill Page 3 with list of reports
    ''' </summary>
    Friend Sub FillPage3()
        ' rowCount maps each displayed grid row back to the flags of the report it came from. The
        ' *Shown arrays hold those flags in display order, sized rptsize + 1.
        rowCount = 0
        ReDim rptDefaultFlagShown(rptsize)
        ReDim rptListShown(rptsize)
        ReDim rptCpFlagShown(rptsize)
        ReDim rptTotalOnlyFlagShown(rptsize)

        'pay500 is added here to launch the report without parameters. Bug 112212
        If frmReport.selTree = "pay500" Then
            qgrdNtLstRpt.Enabled = False
            Exit Sub
        End If

        Dim nwDt As New DataTable("Payroll2")
        Dim nwDr As DataRow
        Dim nwCol0 As New DataColumn("Reports")
        Dim nwCol1 As New DataColumn("Index")
        nwDt.Columns.Add(nwCol0)
        nwDt.Columns.Add(nwCol1)

        ' Under paysub, a report is listed when its prelist flag is "Y" and it is not disabled
        ' with "N". Under payshc, only the hand-cancel prelist flag counts.
        For count = 1 To rptsize
            If (frmReport.selTree = "paysub" And rptPrelistFlag(count - 1) = "Y" And rptEnabledFlag(count - 1) <> "N") _
                    Or _
               (frmReport.selTree = "payshc" And rptHandCancelPrelistFlag(count - 1) = "Y") Then
                nwDr = nwDt.NewRow()
                nwDr(0) = rptList(count - 1)
                nwDr(1) = rptIndex(count - 1)
                nwDt.Rows.Add(nwDr)
                rptTotalOnlyFlagShown(rowCount) = rptTotalOnlyFlag(count - 1)
                rptDefaultFlagShown(rowCount) = rptDefaultFlag(count - 1)
                rptCpFlagShown(rowCount) = rptCopyFlag(count - 1)
                rptListShown(rowCount) = rptList(count - 1)
                rowCount += 1
            End If
        Next

        ' Under payslp, one fixed locking prelist row is appended after any rows the loop
        ' produced.
        If frmReport.selTree = "payslp" Then
            nwDr = nwDt.NewRow()
            nwDr(0) = "PAY510 - Payroll Locking Prelist"
            nwDr(1) = "01"
            nwDt.Rows.Add(nwDr)
            rptTotalOnlyFlagShown(rowCount) = "Y"
            rptDefaultFlagShown(rowCount) = "Y"
            rptCpFlagShown(rowCount) = "N"
            rptListShown(rowCount) = "PAY510 - Payroll Pre-list              "
            rowCount += 1
        End If
        With qgrdNtLstRpt
            ' The three unbound columns are added before binding, so they take indexes 0 to 2.
            ' Binding then adds Reports at 3 and Index at 4, and the per-cell code below relies on
            ' that order.
            qgrdNtLstRpt.Columns.Clear()
            Dim ChkSelect As New System.Windows.Forms.DataGridViewCheckBoxColumn()
            Dim ChkCopyNum As New System.Windows.Forms.DataGridViewTextBoxColumn()
            Dim ChkTOnly As New System.Windows.Forms.DataGridViewCheckBoxColumn()

            ChkSelect.HeaderText = "Select"
            ChkCopyNum.HeaderText = "Num Copies"
            ChkCopyNum.MaxInputLength = 2
            ChkTOnly.HeaderText = "Totals Only"

            qgrdNtLstRpt.Columns.Add(ChkSelect)
            qgrdNtLstRpt.Columns.Add(ChkCopyNum)
            qgrdNtLstRpt.Columns.Add(ChkTOnly)
            qgrdNtLstRpt.DataSource = nwDt
            ' Hides the Index column; its values stay on the row.
            qgrdNtLstRpt.Columns(4).Visible = False
            qgrdNtLstRpt.Columns(0).SortMode = DataGridViewColumnSortMode.NotSortable
            qgrdNtLstRpt.Columns(1).SortMode = DataGridViewColumnSortMode.NotSortable
            qgrdNtLstRpt.Columns(2).SortMode = DataGridViewColumnSortMode.NotSortable
            qgrdNtLstRpt.Columns(3).SortMode = DataGridViewColumnSortMode.NotSortable
            qgrdNtLstRpt.Columns(4).SortMode = DataGridViewColumnSortMode.NotSortable
            ' Per row, the select box starts from the default flag and the copy count starts at
            ' "01". Copies and totals-only become read-only where the report's flag is "N".
            For count = 1 To rowCount
                If rptDefaultFlagShown(count - 1) = "Y" Then
                    qgrdNtLstRpt.Item(0, count - 1).Value = True
                Else
                    qgrdNtLstRpt.Item(0, count - 1).Value = False
                End If
                qgrdNtLstRpt.Item(1, count - 1).Value = "01"
                qgrdNtLstRpt.Item(2, count - 1).Value = False
                If rptTotalOnlyFlagShown(count - 1) = "N" Then
                    qgrdNtLstRpt.Item(2, count - 1).ReadOnly = True
                End If
                ' payslp rows always start with totals-only checked.
                If frmReport.selTree = "payslp" Then
                    qgrdNtLstRpt.Item(2, count - 1).Value = True
                End If
                If rptCpFlagShown(count - 1) = "N" Then
                    qgrdNtLstRpt.Item(1, count - 1).ReadOnly = True
                End If
            Next
            ' Users may change the select, copies and totals-only cells but never the report name.
            qgrdNtLstRpt.Columns(3).ReadOnly = True
            qgrdNtLstRpt.Columns(0).Width = 50
            qgrdNtLstRpt.Columns(1).Width = 50
            qgrdNtLstRpt.Columns(2).Width = 50
            qgrdNtLstRpt.Columns(3).Width = 307
        End With
        ' Passes the number of listed reports to the main form.
        frmMain.rowC = rowCount
    End Sub

    ''' <summary>
    ''' Appends MMddyyyy to whatever dateStr already holds, padding a one-digit month or day with
    ''' "0". For example, month 7 becomes "07".
    ''' </summary>
    Private Sub GetDate(ByVal myDate As Date, ByRef dateStr As String)
        If myDate.Month.ToString.Length < 2 Then
            dateStr = dateStr & "0" & myDate.Month.ToString
        Else
            dateStr = dateStr & myDate.Month.ToString
        End If

        If myDate.Day.ToString.Length < 2 Then
            dateStr = dateStr & "0" & myDate.Day.ToString
        Else
            dateStr = dateStr & myDate.Day.ToString
        End If

        dateStr = dateStr & myDate.Year.ToString
    End Sub

    ''' <summary>
    ''' Same as GetDate but appends a two-digit year. Characters 3 and 4 of the year string are
    ''' taken, so the year must have four digits.
    ''' </summary>
    Private Sub GetShortDate(ByVal myDate As Date, ByRef dateStr As String)
        'Added Code for Bug Fix 1939
        If myDate.Month.ToString.Length < 2 Then
            dateStr = dateStr & "0" & myDate.Month.ToString
        Else
            dateStr = dateStr & myDate.Month.ToString
        End If

        If myDate.Day.ToString.Length < 2 Then
            dateStr = dateStr & "0" & myDate.Day.ToString
        Else
            dateStr = dateStr & myDate.Day.ToString
        End If
        dateStr = dateStr & myDate.Year.ToString.Substring(2, 2)
    End Sub

    Private Sub qcmbBxAction_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles qcmbBxAction.SelectedIndexChanged
        ' booInitialExcl is set only when no selection exists yet, so the first list shown for
        ' actions 1 to 4 is a full rebuild.
        If qcmbBxAction.SelectedIndex <> 0 And qcmbBxAction.SelectedIndex <> 5 And dtDistrictExcl Is Nothing Then
            booInitialExcl = True
        End If

        ' Index 0 clears the grid but keeps dtDistrictExcl.
        If qcmbBxAction.SelectedIndex = 0 Then
            qcmbBxFrom.Enabled = False
            qcmbBxTo.Enabled = False
            qcmbBxFrom.SelectedIndex = 0
            qcmbBxTo.SelectedIndex = 0
            qgrdNtDistrict.Columns.Clear()

        ElseIf qcmbBxAction.SelectedIndex = 1 Then
            qcmbBxFrom.Enabled = False
            qcmbBxTo.Enabled = False
            qcmbBxFrom.SelectedIndex = 0
            qcmbBxTo.SelectedIndex = 0
            FillPage1()

        ElseIf qcmbBxAction.SelectedIndex = 4 Then
            qcmbBxFrom.Enabled = False
            qcmbBxTo.Enabled = False
            qcmbBxFrom.SelectedIndex = 0
            qcmbBxTo.SelectedIndex = 0
            FillPage1()

        ElseIf qcmbBxAction.SelectedIndex = 5 Then
            qcmbBxFrom.Enabled = False
            qcmbBxTo.Enabled = False
            qcmbBxFrom.SelectedIndex = 0
            qcmbBxTo.SelectedIndex = 0
            qgrdNtDistrict.Columns.Clear()
            dtDistrictExcl = Nothing

        Else
            ' Range actions (2 and 3) enable the range combos. The list only changes once both
            ' ends are chosen.
            qcmbBxFrom.Enabled = True
            qcmbBxTo.Enabled = True
            FillPage1()
        End If
    End Sub

    Private Sub qcmbBxFrom_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles qcmbBxFrom.SelectedIndexChanged
        ' Stores the lower bound as text and refills only when the upper bound is already chosen.
        startNum = qcmbBxFrom.SelectedItem.ToString()
        If qcmbBxTo.SelectedIndex > 0 Then FillPage1()
    End Sub

    Private Sub qcmbBxTo_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles qcmbBxTo.SelectedIndexChanged
        ' Stores the upper bound and refills only when the lower bound is already chosen, so the
        ' list changes once per complete range.
        endNum = qcmbBxTo.SelectedItem.ToString()
        If qcmbBxFrom.SelectedIndex > 0 Then FillPage1()
    End Sub

End Class
