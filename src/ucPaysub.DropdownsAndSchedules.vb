' Fills the option combo boxes for two report screens and builds a pay schedule grid for a chosen
' year. LoadPay232Dropdowns and LoadPay520Dropdowns work the same way. Each builds small in-memory
' tables of fixed Key/Description pairs, binds them to combos, and preselects a default. Every
' block has its own Try, so a failure in one combo still lets the later ones load. GetScheduleData
' resets the DateFound and CompareDate fields and reuses the PayrollNumberTable field, which is
' built once and guarded by booTableBuilt. It calls GetServerData once per schedule entry, then
' binds a sorted, de-duplicated copy of the table to the grid.
Imports System.Data.Common
Imports TELTANORSystem.Constants
Imports TELTANORSystem.FileSystem
Imports TELTANORSystem.GUI
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.GUI.Forms
Imports TELTANORSystem.Security
Imports TELTANORSystem.Server
Imports TELTANORSystem.Server.DataBase
Imports TELTANORSystem.Shared
Imports TELTANORSystem.TypeConversion
Imports TELTANORSystem.Utility

Imports vb = Microsoft.VisualBasic.Strings

Partial Public Class ucPaysub
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Four independent blocks fill the options for this screen. In each block, Key is the bound
    ''' value and Description is the text shown. The outer Try swallows any failure so the next
    ''' block still runs. The inner Try around SelectedValue means a failed default selection still
    ''' leaves the list bound.
    ''' </summary>
    Private Sub LoadPay232Dropdowns()

        'LOCATION BREAK
        Try
            ' A new table is created on every call, so reloading rebinds fresh rows instead of
            ' appending to the old list; the Clear on an empty new table changes nothing.
            Dim LocationBreakDataTable As New DataTable
            With LocationBreakDataTable
                .Clear()
                ' Keys are stored as strings, and every default below is assigned as the same
                ' string, for example "0" rather than the number 0.
                .Columns.Add("Key", System.Type.GetType("System.String"))
                .Columns.Add("Description", System.Type.GetType("System.String"))
                Dim LocationBreakDataRow As DataRow
                LocationBreakDataRow = .NewRow
                LocationBreakDataRow("Key") = "0"
                LocationBreakDataRow("Description") = "0 - Sort on location within district with totals by location"
                .Rows.Add(LocationBreakDataRow)
                LocationBreakDataRow = .NewRow
                LocationBreakDataRow("Key") = "1"
                LocationBreakDataRow("Description") = "1 - Do not sort on or break at location"
                .Rows.Add(LocationBreakDataRow)
            End With

            ' The location break combo is filled the same way by LoadPay520Dropdowns, so whichever
            ' loader runs last decides its list and default.
            With cboLocationBreak
                .Clear()
                .DataSource = LocationBreakDataTable
                .ValueMember = "Key"
                .DisplayMember = "Description"
                Try
                    ' Defaults to the first row, which sorts on location within district with
                    ' location totals.
                    .SelectedValue = "0"
                Catch ex As Exception

                End Try
            End With
        Catch ex As Exception

        End Try

        'STUB SELECTION
        Try
            Dim StubSelectionDataTable As New DataTable
            With StubSelectionDataTable
                .Clear()
                .Columns.Add("Key", System.Type.GetType("System.String"))
                .Columns.Add("Description", System.Type.GetType("System.String"))
                Dim StubSelectionDataRow As DataRow
                StubSelectionDataRow = .NewRow
                StubSelectionDataRow("Key") = "1"
                StubSelectionDataRow("Description") = "1 - All stubs will be reported"
                .Rows.Add(StubSelectionDataRow)
                StubSelectionDataRow = .NewRow
                StubSelectionDataRow("Key") = "2"
                StubSelectionDataRow("Description") = "2 - Only printed stubs will be reported"
                .Rows.Add(StubSelectionDataRow)
                StubSelectionDataRow = .NewRow
                StubSelectionDataRow("Key") = "3"
                StubSelectionDataRow("Description") = "3 - Only suppressed stubs will be reported"
                .Rows.Add(StubSelectionDataRow)
            End With

            With cboStubSelection
                .Clear()
                .DataSource = StubSelectionDataTable
                .ValueMember = "Key"
                .DisplayMember = "Description"
                Try
                    ' Defaults to reporting all stubs, the widest of the three filters.
                    .SelectedValue = "1"
                Catch ex As Exception

                End Try
            End With

        Catch ex As Exception

        End Try

        'BANKING INFO
        Try
            Dim BankingInfoDataTable As New DataTable
            With BankingInfoDataTable
                .Clear()
                .Columns.Add("Key", System.Type.GetType("System.String"))
                .Columns.Add("Description", System.Type.GetType("System.String"))
                Dim BankingInfoDataRow As DataRow
                BankingInfoDataRow = .NewRow
                BankingInfoDataRow("Key") = "0"
                BankingInfoDataRow("Description") = "0 - Show Banking Info"
                .Rows.Add(BankingInfoDataRow)
                BankingInfoDataRow = .NewRow
                BankingInfoDataRow("Key") = "1"
                BankingInfoDataRow("Description") = "1 - Hide Banking Info"
                .Rows.Add(BankingInfoDataRow)
            End With

            With cboBankInfo
                .Clear()
                .DataSource = BankingInfoDataTable
                .ValueMember = "Key"
                .DisplayMember = "Description"
                Try
                    ' The default key "0" means banking info is shown.
                    .SelectedValue = "0"
                Catch ex As Exception

                End Try
            End With
        Catch ex As Exception

        End Try

        'SUPPRESSION
        Try
            Dim SuppressionDataTable As New DataTable
            With SuppressionDataTable
                .Clear()
                .Columns.Add("Key", System.Type.GetType("System.String"))
                .Columns.Add("Description", System.Type.GetType("System.String"))
                Dim SuppressionDataRow As DataRow
                SuppressionDataRow = .NewRow
                SuppressionDataRow("Key") = "1"
                SuppressionDataRow("Description") = "1 - Usersec"
                .Rows.Add(SuppressionDataRow)
                SuppressionDataRow = .NewRow
                SuppressionDataRow("Key") = "2"
                SuppressionDataRow("Description") = "2 - PCA Record"
                .Rows.Add(SuppressionDataRow)
            End With

            With cboSuppression
                .Clear()
                .DataSource = SuppressionDataTable
                .ValueMember = "Key"
                .DisplayMember = "Description"
                Try
                    ' The default key "1" is the first of the two suppression options.
                    .SelectedValue = "1"
                Catch ex As Exception

                End Try
            End With
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Uses the same table-per-combo pattern as LoadPay232Dropdowns: it loads the shared location
    ''' break combo plus five combos specific to this screen, each with its own swallowed failures
    ''' and default.
    ''' </summary>
    Private Sub LoadPay520Dropdowns()

        'LOCATION BREAK
        Try
            Dim LocationBreakDataTable As New DataTable
            With LocationBreakDataTable
                .Clear()
                .Columns.Add("Key", System.Type.GetType("System.String"))
                .Columns.Add("Description", System.Type.GetType("System.String"))
                Dim LocationBreakDataRow As DataRow
                LocationBreakDataRow = .NewRow
                LocationBreakDataRow("Key") = "0"
                LocationBreakDataRow("Description") = "0 - Sort on location within district with totals by location"
                .Rows.Add(LocationBreakDataRow)
                LocationBreakDataRow = .NewRow
                LocationBreakDataRow("Key") = "1"
                LocationBreakDataRow("Description") = "1 - Do not sort on or break at location"
                .Rows.Add(LocationBreakDataRow)
            End With

            With cboLocationBreak
                .Clear()
                .DataSource = LocationBreakDataTable
                .ValueMember = "Key"
                .DisplayMember = "Description"
                Try
                    .SelectedValue = "0"
                Catch ex As Exception

                End Try
            End With
        Catch ex As Exception

        End Try

        'Bx520Sort
        Try
            ' The sort keys are "1" to "4", and each adds a second grouping level between district
            ' and name; key "1" has none.
            Dim Bx520SortDataTable As New DataTable
            With Bx520SortDataTable
                .Clear()
                .Columns.Add("Key", System.Type.GetType("System.String"))
                .Columns.Add("Description", System.Type.GetType("System.String"))
                Dim Bx520SortDataRow As DataRow
                Bx520SortDataRow = .NewRow
                Bx520SortDataRow("Key") = "1"
                Bx520SortDataRow("Description") = "1 - District/Name"
                .Rows.Add(Bx520SortDataRow)
                Bx520SortDataRow = .NewRow
                Bx520SortDataRow("Key") = "2"
                Bx520SortDataRow("Description") = "2 - District/Pay Code/Name"
                .Rows.Add(Bx520SortDataRow)
                Bx520SortDataRow = .NewRow
                Bx520SortDataRow("Key") = "3"
                Bx520SortDataRow("Description") = "3 - District/Control Group/Name"
                .Rows.Add(Bx520SortDataRow)
                Bx520SortDataRow = .NewRow
                Bx520SortDataRow("Key") = "4"
                Bx520SortDataRow("Description") = "4 - District/Pay Location/Name"
                .Rows.Add(Bx520SortDataRow)
            End With

            With qcmbBx520Sort
                .Clear()
                .DataSource = Bx520SortDataTable
                .ValueMember = "Key"
                .DisplayMember = "Description"
                Try
                    .SelectedValue = "1"
                Catch ex As Exception

                End Try
            End With
        Catch ex As Exception

        End Try

        'Bx520Detail
        Try
            ' Unlike the numeric keys elsewhere, these keys are single letters, so a caller
            ' reading SelectedValue gets "S" or "D".
            Dim Bx520DetailDataTable As New DataTable
            With Bx520DetailDataTable
                .Clear()
                .Columns.Add("Key", System.Type.GetType("System.String"))
                .Columns.Add("Description", System.Type.GetType("System.String"))
                Dim Bx520DetailDataRow As DataRow
                Bx520DetailDataRow = .NewRow
                Bx520DetailDataRow("Key") = "S"
                Bx520DetailDataRow("Description") = "S - Summary"
                .Rows.Add(Bx520DetailDataRow)
                Bx520DetailDataRow = .NewRow
                Bx520DetailDataRow("Key") = "D"
                Bx520DetailDataRow("Description") = "D - Detail"
                .Rows.Add(Bx520DetailDataRow)
            End With

            With qcmbBx520Detail
                .Clear()
                .DataSource = Bx520DetailDataTable
                .ValueMember = "Key"
                .DisplayMember = "Description"
                Try
                    .SelectedValue = "S"
                Catch ex As Exception

                End Try
            End With
        Catch ex As Exception

        End Try

        'Bx520Print
        Try
            ' The three Y/N lists below are built as separate table instances, so each combo gets
            ' its own binding rather than one shared source.
            Dim Bx520PrintDataTable As New DataTable
            With Bx520PrintDataTable
                .Clear()
                .Columns.Add("Key", System.Type.GetType("System.String"))
                .Columns.Add("Description", System.Type.GetType("System.String"))
                Dim Bx520PrintDataRow As DataRow
                Bx520PrintDataRow = .NewRow
                Bx520PrintDataRow("Key") = "Y"
                Bx520PrintDataRow("Description") = "Y - Yes"
                .Rows.Add(Bx520PrintDataRow)
                Bx520PrintDataRow = .NewRow
                Bx520PrintDataRow("Key") = "N"
                Bx520PrintDataRow("Description") = "N - No"
                .Rows.Add(Bx520PrintDataRow)
            End With

            With qcmbBx520Print
                .Clear()
                .DataSource = Bx520PrintDataTable
                .ValueMember = "Key"
                .DisplayMember = "Description"
                Try
                    ' Printing defaults to Yes.
                    .SelectedValue = "Y"
                Catch ex As Exception

                End Try
            End With
        Catch ex As Exception

        End Try

        'Bx520Unbalanced
        Try
            Dim Bx520UnbalancedDataTable As New DataTable
            With Bx520UnbalancedDataTable
                .Clear()
                .Columns.Add("Key", System.Type.GetType("System.String"))
                .Columns.Add("Description", System.Type.GetType("System.String"))
                Dim Bx520UnbalancedDataRow As DataRow
                Bx520UnbalancedDataRow = .NewRow
                Bx520UnbalancedDataRow("Key") = "Y"
                Bx520UnbalancedDataRow("Description") = "Y - Yes"
                .Rows.Add(Bx520UnbalancedDataRow)
                Bx520UnbalancedDataRow = .NewRow
                Bx520UnbalancedDataRow("Key") = "N"
                Bx520UnbalancedDataRow("Description") = "N - No"
                .Rows.Add(Bx520UnbalancedDataRow)
            End With

            With qcmbBx520Unbalanced
                .Clear()
                .DataSource = Bx520UnbalancedDataTable
                .ValueMember = "Key"
                .DisplayMember = "Description"
                Try
                    ' Unbalanced defaults to Yes.
                    .SelectedValue = "Y"
                Catch ex As Exception

                End Try
            End With
        Catch ex As Exception

        End Try

        'Bx520CreateFIle
        Try
            Dim Bx520CreateFIleDataTable As New DataTable
            With Bx520CreateFIleDataTable
                .Clear()
                .Columns.Add("Key", System.Type.GetType("System.String"))
                .Columns.Add("Description", System.Type.GetType("System.String"))
                Dim Bx520CreateFIleDataRow As DataRow
                Bx520CreateFIleDataRow = .NewRow
                Bx520CreateFIleDataRow("Key") = "Y"
                Bx520CreateFIleDataRow("Description") = "Y - Yes"
                .Rows.Add(Bx520CreateFIleDataRow)
                Bx520CreateFIleDataRow = .NewRow
                Bx520CreateFIleDataRow("Key") = "N"
                Bx520CreateFIleDataRow("Description") = "N - No"
                .Rows.Add(Bx520CreateFIleDataRow)
            End With

            With qcmbBx520CreateFIle
                .Clear()
                .DataSource = Bx520CreateFIleDataTable
                .ValueMember = "Key"
                .DisplayMember = "Description"
                Try
                    ' Creating the file defaults to Yes, matching the other Y/N defaults on this
                    ' screen.
                    .SelectedValue = "Y"
                Catch ex As Exception

                End Try
            End With
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds the schedule grid for the year typed in qtxtBxYr. It clears the shared table,
    ''' fetches each schedule entry through GetServerData, then shows a sorted, distinct copy. If
    ''' DateFound is true after the fetch loop, it also moves the pay date and end date pickers and
    ''' enables the Load button.
    ''' </summary>
    Private Function GetScheduleData() As String
        Dim SchedInfo As String
        Dim i As Integer
        Dim PayID As String = ""
        SchedInfo = ""

        'This is used when it is the current fiscal year
        'This general code is used for rebuilding the schedule
        'If you set compare date to nothing the code must get the 
        'last date created based on the Pay Date listed in Pay227.
        'If you pass a Date into compare date such as the date
        'when unloading a period it will find the next schedule following
        'the date passed in.
        time = 4
        ' Both fields are cleared before the fetch loop, so the pickers and Load button react only
        ' to what this run finds, never to a date left over from an earlier call.
        DateFound = False
        CompareDate = Nothing
        'Build temp data set
        'then add rows to data set here in the loops
        'code below initializes the Data Set class.

        If booTableBuilt = False Then
            ' The columns are created only on the first call; booTableBuilt stops later calls from
            ' adding "Py #" and the other names again, which would throw a duplicate-column error.
            Dim Py As DataColumn
            Dim Desc As DataColumn
            Dim PayDate As DataColumn
            Dim EndDate As DataColumn

            'Create columns

            Py = New DataColumn("Py #")
            Desc = New DataColumn("Def")
            ' The two date columns are typed as Date. "Py #" and "Def" are given no type, so they
            ' default to String.
            PayDate = New DataColumn("Date Paid", GetType(Date))
            EndDate = New DataColumn("Period End", GetType(Date))

            'Create DataTable object
            PayrollNumberTable = New DataTable("PayrollNumber")

            PayrollNumberTable.Columns.Add(Py)
            PayrollNumberTable.Columns.Add(Desc)
            PayrollNumberTable.Columns.Add(PayDate)
            PayrollNumberTable.Columns.Add(EndDate)

            ' Later calls skip the column setup and reuse the same PayrollNumberTable object.
            booTableBuilt = True
        End If
        ' Clear drops all rows but keeps the columns, so each call starts from an empty table with
        ' the same schema.
        PayrollNumberTable.Clear()

        For i = 0 To UBound(rptPayrollSch2) - 1
            ' The year is derived by parsing a fixed 01/01 date with "20" prefixed to the text
            ' box. For example, "24" becomes "01/01/2024", which gives "2024". The schedule value
            ' is then padded with spaces to six characters, so "12" gives the ID "2024" + "12
            ' ". Text that is not two digits, such as "2024" (which yields "01/01/202024"), makes
            ' Date.Parse throw, and nothing in this method catches it. Values longer than six
            ' characters are not truncated.
            PayID = Date.Parse("01/01/20" + qtxtBxYr.Text).Year.ToString() + rptPayrollSch2(i).ToString().PadRight(6, " "c)
            GetServerData(PayID)
        Next

        Dim dt2 As System.Data.DataTable
        ' "Py #" holds strings, so this sort is textual. For example, "10" comes before "9" unless
        ' the values are padded to a common width.
        Dim PayrollNumberSchedule As New DataView(PayrollNumberTable)
        PayrollNumberSchedule.Sort = "Py #"
        ' Passing True for distinct removes rows that match in all four columns. An entry that was
        ' fetched twice therefore appears once in the grid.
        dt2 = PayrollNumberSchedule.ToTable("PayrollNumber", True, "Py #", "Def", "Date Paid", "Period End")
        qlblScheduleDisplayed.Text = "All"


        ' CompareDate and PeriodEndDate are copied to the pickers only when a date was found.
        ' Otherwise the pickers keep their previous values and the Load button is left as it was.
        If DateFound = True Then
            qdtpPayDate.Value = CompareDate
            qdtpEndDate.Value = PeriodEndDate
            qbttnLoad.Enabled = True
        End If

        ' The widths are set by index, which matches the column order ToTable was given: 0 Py #, 1
        ' Def, 2 Date Paid, 3 Period End. Reordering those names would resize the wrong columns.
        qgrdPaySchedules.DataSource = dt2
        qgrdPaySchedules.Columns(0).Width = 30
        qgrdPaySchedules.Columns(1).Width = 30
        qgrdPaySchedules.Columns(2).Width = 70
        qgrdPaySchedules.Columns(3).Width = 70
        Return SchedInfo
    End Function

    ''' <summary>
    ''' Builds a MM/DD/YYYY string by zero-padding the month and day to two digits. For example, 3
    ''' July 2024 gives "07/03/2024", whatever the current culture's date format is. The year is
    ''' written unpadded, so the year 5 gives "5".
    ''' </summary>
    Private Function GetDateStr(myDate As Date) As String
        GetDateStr = ""
        If CStr(myDate.Month).Length < 2 Then
            GetDateStr = GetDateStr & "0" & CStr(myDate.Month) & "/"
        Else
            GetDateStr = GetDateStr & CStr(myDate.Month) & "/"
        End If
        If CStr(myDate.Day).Length < 2 Then
            GetDateStr = GetDateStr & "0" & CStr(myDate.Day) & "/"
        Else
            GetDateStr = GetDateStr & CStr(myDate.Day) & "/"
        End If
        GetDateStr = GetDateStr & CStr(myDate.Year)
    End Function

End Class
