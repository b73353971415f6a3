Imports System.ComponentModel
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.Databases
Imports TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures

Partial Public Class frmPYC010
    Inherits System.Windows.Forms.Form

#Region " Global variables "

    'Normally these would be passed on the stack rather than as global variables.  These variables will be required by the
    '  callbacks.  Rather than having separate callbacks for every situation, I expect that sending information on the stack
    '  would require separate callbacks for nearly every different database call.  This saves that requirement.

#End Region

#Region " Delete "

    Private Sub tlStrpBttnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmDelete.Click, tlStrpBttnDelete.Click

        If MessageBox.Show("Do you want to delete this record?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub

        Select Case tabctrlReports.SelectedTab.Name
            Case "tbCycle"
                ' DeleteCycle Single row = Bulk row. 

                If qgrdCycles.CurrentRow.Cells(2).Value.ToString = "change" Then
                    ' A "change" marker in cell 2 identifies a cycle already stored on the server.
                    ' Only those rows go through DeleteCycle; any other row is just removed from
                    ' the grid.
                    DeleteCycle(_MySocketProxy, qgrdCycles.CurrentRow)
                    ' _UpdateFailed is read only after DeleteCycle has finished waiting for the
                    ' reply.
                    If _UpdateFailed Then
                        Me.DisplayMsg("Cannot delete Report Cycle referenced by one or more Pay Name / Report Cycle / Save ID.")
                        Return
                    End If
                Else
                    qgrdCycles.RemoveRow(qgrdCycles.RowIndex)
                End If

                ' Reloads from the server so the grid and lookup tables show the cycles that
                ' remain after the delete.
                GetReportCycles(_MySocketProxy)
                Me.SetupDataTables()
                Me.SetCycleGrid()

                Me.DisplayMsg("Record deleted.")

            Case "tbRules"
                ' Moving focus away and back commits any pending cell edit before the rows are
                ' sent.
                txtdummy.Focus()
                qgrdRules.Focus()

                ' The row counter restarts at zero before the three-call sequence.
                Me.intRowCount = 0

                ' The calls must run in this order. With the delete flag set, the first call
                ' announces a row count of zero for the current selection.
                Me.SaveRulesFirstCall(_MySocketProxy, True)
                Me.SaveRulesSecondCall(_MySocketProxy, True)
                Me.SaveRulesThirdCall(_MySocketProxy)


                If _UpdateFailed Then
                    Me.DisplayMsg("Cannot delete Report Cycle referenced by one or more Pay Name / Report Cycle / Save ID.")
                    Return
                End If

                Me.GetRules(_MySocketProxy)
                Me.SetRulesGrid()

                Me.DisplayMsg("Record deleted.")


            Case "tbPayrollList"
                txtdummy.Focus()
                qgrdPayrolls.Focus()

                ' On this tab, rows must pass validation before the delete sequence is sent.
                If Not Me.ValidatePayrolls() Then Exit Sub

                Me.intRowCount = 0

                Me.SavePayrollFirstCall(_MySocketProxy, True)
                Me.SavePayrollSecondCall(_MySocketProxy, True)
                Me.SavePayrollThirdCall(_MySocketProxy)


                If _UpdateFailed Then
                    Me.DisplayMsg("Cannot delete Report Cycle referenced by one or more Pay Name / Report Cycle / Save ID.")
                    Return
                End If

                Me.GetPayroll(_MySocketProxy)
                Me.SetPayrollGrid()

                Me.DisplayMsg("Record deleted.")
        End Select


        ' Reached only when a delete completed. The "No" answer and the failure returns leave
        ' _IsDirty as it was.
        Me._IsDirty = False

    End Sub

#End Region

#Region " Padd "

    Private Function ValidateCycles() As Boolean

        Try
            ' Any exception from AcceptChanges is reported as a duplicate. AcceptChanges also
            ' commits every pending change, so after validation RowState no longer tells added
            ' rows from edited ones.
            _ReportCycleDataTable.AcceptChanges()
        Catch ex As System.Exception
            ' Duplicate Values are not allowed. 

            Me.DisplayMsg("Duplicates are not allowed.")
            Return False
        End Try


        For Each rowcheck As DataGridViewRow In qgrdCycles.Rows
            If rowcheck.Cells(0).Value.ToString.Trim = "" Then
                Me.DisplayMsg("Report Cycle is required.")
                Return False
            End If
        Next

        Return True

    End Function

    Private Function ValidateRules() As Boolean

        Dim intX As Integer

        ' Moving to column 6 and back to column 0 ends any cell edit still open in the current
        ' row, so the checks below read committed values.
        Me.qgrdRules.CurrentCell = qgrdRules(6, qgrdRules.Row.Index)
        Me.qgrdRules.CurrentCell = qgrdRules(0, qgrdRules.Row.Index)

        For Each rowcheck As DataGridViewRow In qgrdRules.Rows
            If rowcheck.Cells(0).Value.ToString.Trim = "" Then
                Me.DisplayMsg("Report Cycle is required.")
                Return False
            End If

            ' Find needs a primary key on _ReportCycleDataTable. The lookup uses the trimmed cell
            ' text.
            If _ReportCycleDataTable.Rows.Find(rowcheck.Cells(0).Value.ToString.Trim) Is Nothing Then
                Me.DisplayMsg("Report Cycle is not in the system.")
                Return False
            End If

            If rowcheck.Cells(2).Value.ToString.Trim = "" Then
                Me.DisplayMsg("Pay Name is required.")
                Return False
            End If

            If _PayNameDataTable.Rows.Find(rowcheck.Cells(2).Value.ToString.Trim) Is Nothing Then
                Me.DisplayMsg("Pay Name is not in the system.")
                Return False
            End If

            If rowcheck.Cells(3).Value.ToString.Trim = "" Then
                Me.DisplayMsg("Start Date is required.")
                Return False
            End If

            If rowcheck.Cells(4).Value.ToString.Trim = "" Then
                Me.DisplayMsg("End Date is required.")
                Return False
            End If

            If rowcheck.Cells(5).Value.ToString.Trim = "" Then
                Me.DisplayMsg("Type is required.")
                Return False
            End If

            ' Equal start and end dates pass; only a start date later than the end date is
            ' rejected. CDate parses the text using the current culture.
            If CDate(rowcheck.Cells(3).Value.ToString) > CDate(rowcheck.Cells(4).Value.ToString) Then
                Me.DisplayMsg("Start Date may not be after the End Date.")
                Return False
            End If

            If Me.dtType.Rows.Find(rowcheck.Cells(5).Value.ToString.Trim) Is Nothing Then
                Me.DisplayMsg("Invalid Type.")
                Return False
            End If
        Next

        Dim _PYH_D_PAY_REP_RECORD As PERPAY.PYH_D_PAY_REP
        Dim column1 As DataColumn
        Dim dtCheckDuplicates As DataTable
        Dim primarykey(1) As DataColumn
        Dim dtRow As DataRow

        ' Create a primarykey for dtable Rules for Duplicats
        column1 = New DataColumn("Value")
        dtCheckDuplicates = New DataTable("dtCheckDuplicates")
        primarykey(0) = column1
        dtCheckDuplicates.Columns.Add(column1)
        dtCheckDuplicates.PrimaryKey = primarykey

        For intX = 0 To (qgrdRules.RowCount) - 1

            ' The two fixed "000" fields leave the serialized string depending only on cycle, pay
            ' name, dates and type. Two rules for the same cycle and pay name with different dates
            ' are not duplicates.
            _PYH_D_PAY_REP_RECORD.PyprDiNo = "000"
            _PYH_D_PAY_REP_RECORD.PyprDiRepCycle = "000"
            _PYH_D_PAY_REP_RECORD.PyprReportCycle = qgrdRules.Item("Report Cycle", intX).Value.ToString
            _PYH_D_PAY_REP_RECORD.PyprPayName = qgrdRules.Item("Pay Name", intX).Value.ToString
            _PYH_D_PAY_REP_RECORD.PyprDateStart = CDate(qgrdRules.Item("Start Date", intX).Value.ToString)
            _PYH_D_PAY_REP_RECORD.PyprDateEnd = CDate(qgrdRules.Item("End Date", intX).Value.ToString)
            _PYH_D_PAY_REP_RECORD.PyprType = qgrdRules.Item("Type", intX).Value.ToString

            ' Try if duplicate
            dtRow = dtCheckDuplicates.NewRow
            dtRow.Item("Value") = _PYH_D_PAY_REP_RECORD.AsString(_MySocketProxy.ServerDataType)


            Try
                dtCheckDuplicates.Rows.Add(dtRow)
            Catch ex As Exception
                ' Duplicate report cycle.

                Me.DisplayMsg("A report cycle only needs to be referenced once.")
                ' The cursor goes to the later row of the pair, the one whose add failed.
                qgrdRules.CurrentCell = qgrdRules(0, intX)
                Return False
            End Try
            ' raises error if Duplikate. 

        Next


        Return True

    End Function

    Private Function ValidatePayrolls() As Boolean

        Dim intX As Integer

        Me.qgrdPayrolls.CurrentCell = qgrdPayrolls(6, qgrdPayrolls.Row.Index)
        Me.qgrdPayrolls.CurrentCell = qgrdPayrolls(0, qgrdPayrolls.Row.Index)

        For Each rowcheck As DataGridViewRow In qgrdPayrolls.Rows
            If rowcheck.Cells(0).Value.ToString.Trim = "" Then
                Me.DisplayMsg("Report Cycle is required.")
                Return False
            End If

            If _ReportCycleDataTable.Rows.Find(rowcheck.Cells(0).Value.ToString.Trim) Is Nothing Then
                Me.DisplayMsg("Report Cycle is not in the system.")
                Return False
            End If

            If rowcheck.Cells(2).Value.ToString.Trim = "" Then
                Me.DisplayMsg("Save ID is required.")
                Return False
            End If

            rowcheck.Cells(3).Value.ToString.Trim()

            ' #12/31/1899# is the date a new payroll row starts with, so a date the user never
            ' changed counts as missing.
            If rowcheck.Cells(3).Value.ToString.Trim = "" OrElse
                CDate(rowcheck.Cells(3).Value.ToString) = #12/31/1899# Then

                Me.DisplayMsg("Date Paid is required.")
                Return False
            End If

            If rowcheck.Cells(4).Value.ToString.Trim = "" Then
                Me.DisplayMsg("Pay Name is required.")
                Return False
            End If

            If _PayNameDataTable.Rows.Find(rowcheck.Cells(4).Value.ToString.Trim) Is Nothing Then
                Me.DisplayMsg("Pay Name is not in the system.")
                Return False
            End If

            If rowcheck.Cells(5).Value.ToString.Trim = "" Then
                Me.DisplayMsg("Type is required.")
                Return False
            End If

            If Me.dtType.Rows.Find(rowcheck.Cells(5).Value.ToString.Trim) Is Nothing Then
                Me.DisplayMsg("Invalid Type.")
                Return False
            End If
        Next

        Dim _PYH_D_SAVE_REP_RECORD As PERPAY.PYH_D_SAVE_REP
        Dim column1 As DataColumn
        Dim dtCheckDuplicates As DataTable
        Dim primarykey(1) As DataColumn
        Dim dtRow As DataRow

        ' Create a primarykey for dtable Rules for Duplicats
        column1 = New DataColumn("Value")
        dtCheckDuplicates = New DataTable("dtCheckDuplicates")
        primarykey(0) = column1
        dtCheckDuplicates.Columns.Add(column1)
        dtCheckDuplicates.PrimaryKey = primarykey

        For intX = 0 To (qgrdPayrolls.RowCount) - 1
            _PYH_D_SAVE_REP_RECORD.PysrSaveId = qgrdPayrolls.Item("Save ID", intX).Value.ToString
            _PYH_D_SAVE_REP_RECORD.PysrDiRepCycle = "000"
            _PYH_D_SAVE_REP_RECORD.PysrReportCycle = qgrdPayrolls.Item("Report Cycle", intX).Value.ToString
            _PYH_D_SAVE_REP_RECORD.PysrDiPayName = "000"
            _PYH_D_SAVE_REP_RECORD.PysrPayName = qgrdPayrolls.Item("Pay Name", intX).Value.ToString
            _PYH_D_SAVE_REP_RECORD.PysrDatePaid = CDate(qgrdPayrolls.Item("Date Paid", intX).Value.ToString)
            _PYH_D_SAVE_REP_RECORD.PysrType = qgrdPayrolls.Item("Type", intX).Value.ToString



            ' Try if duplicate
            dtRow = dtCheckDuplicates.NewRow
            dtRow.Item("Value") = _PYH_D_SAVE_REP_RECORD.AsString(_MySocketProxy.ServerDataType)


            Try
                dtCheckDuplicates.Rows.Add(dtRow)
            Catch ex As Exception
                ' Duplicate report cycle.

                Me.DisplayMsg("A report cycle only needs to be referenced once.")
                qgrdPayrolls.CurrentCell = qgrdPayrolls(0, intX)
                Return False
            End Try
            ' raises error if Duplikate. 

        Next

        Return True

    End Function

    ' Lï¿½gg pï¿½ tabctrl, fï¿½r rulesbutton och for payrollbutton

    Private Sub tlStrpBttnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlStrpBttnAdd.Click, tsmAddRow.Click

        Dim newrow As DataRow
        Dim row As DataRow


        Select Case tabctrlReports.SelectedTab.Name
            Case "tbCycle"
                'adds a row in datagrid. 
                ' Make sure no duplicate value in data-grid is. 
                'Because one key cannot be entered twice. 

                Try
                    ' A duplicate is only reported here; the blank row is still added below.
                    _ReportCycleDataTable.AcceptChanges()
                Catch ex As System.Exception
                    ' Duplicate Values are not allowed. 
                    Me.DisplayMsg("Duplicate values are not allowed.")
                End Try

                ' If adding the blank row fails, the failure is ignored and no message is shown.
                Try
                    newrow = _ReportCycleDataTable.NewRow
                    newrow.Item(0) = ""
                    newrow.Item(1) = ""
                    _ReportCycleDataTable.Rows.Add(newrow)
                Catch ex As System.Exception
                End Try

            Case "tbRules"
                newrow = dtRules.NewRow

                ' The value picked in the selection combo is fixed on the new row. SetRulesGrid
                ' makes that column read-only.
                If rdSelection1.Checked Then
                    newrow.Item("Report Cycle") = qcmbRepCycle1.SelectedValue.ToString.Trim

                    row = dtReportCycle.Rows.Find(qcmbRepCycle1.SelectedValue.ToString)

                    newrow.Item("Description") = row.Item("Description").ToString
                    newrow.Item("Pay Name") = ""
                Else
                    newrow.Item("Report Cycle") = ""
                    newrow.Item("Description") = ""
                    newrow.Item("Pay Name") = qcmbPayName1.SelectedValue.ToString.Trim
                End If

                ' Both dates start at the placeholder #12/31/1899#, the same value
                ' ValidatePayrolls treats as missing.
                newrow.Item("Start Date") = #12/31/1899#
                newrow.Item("End Date") = #12/31/1899#
                newrow.Item("Type") = ""

                dtRules.Rows.Add(newrow)
                Me.SetRulesGrid()

            Case "tbPayrollList"
                ' The row is added before its key fields are set. It is already attached to
                ' dtPayroll, so the later assignments still land in the table.
                newrow = dtPayroll.NewRow
                newrow.Item("Date Paid") = #12/31/1899#
                newrow.Item("Type") = ""
                dtPayroll.Rows.Add(newrow)
                If Me.rbPayrollRepCycle.Checked Then
                    newrow.Item("Report Cycle") = qcmbRepCycle2.SelectedValue.ToString.Trim

                    row = Me.dtReportCycle2.Rows.Find(qcmbRepCycle2.SelectedValue.ToString().Trim)


                    newrow.Item("Pay Name") = ""
                    newrow.Item("Save ID") = ""
                ElseIf Me.rbPayrollPayName.Checked Then
                    newrow.Item("Report Cycle") = ""
                    newrow.Item("Pay Name") = qcmbPayName2.SelectedValue.ToString().Trim

                    newrow.Item("Save ID") = ""
                Else
                    newrow.Item("Report Cycle") = ""
                    newrow.Item("Pay Name") = ""
                    ' Save ID mode takes the combo's text, not its SelectedValue.
                    newrow.Item("Save ID") = qcmbSaveID.Text
                End If
                Me.SetPayrollGrid()
        End Select
    End Sub


    Private Sub tsbDeleteRow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmDeleteRow.Click, tsbDeleteRow.Click
        Try
            Select Case tabctrlReports.SelectedTab.Name
                Case "tbCycle"
                    'Exists report cycles. 
                    If qgrdCycles.CurrentRow.Cells(2).Value.ToString = "change" Then
                        ' Only rows stored on the server ask for confirmation. Unsaved rows are
                        ' removed without asking.
                        If MessageBox.Show("Do you want to delete this record?", "Delete", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub
                        DeleteCycle(_MySocketProxy, qgrdCycles.CurrentRow)

                        ' Cannot delete report cycles referenced by pay Rpt Name (Savem Cycles) 
                        If _UpdateFailed Then
                            Me.DisplayMsg("Cannot delete Report Cycle referenced.")
                            Return
                        End If


                        GetReportCycles(_MySocketProxy)
                        Me.SetCycleGrid()
                        Me.SetupDataTables()


                        Me.DisplayMsg("Record deleted.")
                    Else
                        'Not added report cycles
                        qgrdCycles.RemoveRow(qgrdCycles.RowIndex)
                    End If
                Case "tbRules"
                    ' Rules and payroll rows are removed locally only; the server sees the change
                    ' on the next save.
                    qgrdRules.RemoveRow(qgrdRules.RowIndex)
                Case "tbPayrollList"
                    qgrdPayrolls.RemoveRow(qgrdPayrolls.RowIndex)
            End Select
        Catch ex As Exception
            Me.DisplayMsg("Record could not be deleted: " & ex.Message)
        End Try

    End Sub

#End Region

#Region " Report Call Cycle Code "

    Protected Friend Function SaveCycle(ByRef SearchSocket As TELTANORSocketProxy, ByVal row As DataRow) As String

        Dim strResultData As String = Nothing
        Dim FilenameRecordInfo As PERPAY.PYH_M_REP_CYCLE
        FilenameRecordInfo = New PERPAY.PYH_M_REP_CYCLE

        FilenameRecordInfo.PyrcDiRepCycle = "000"

        ' Set variabler. 

        FilenameRecordInfo.PyrcReportCycle = row("Value").ToString.ToUpper

        FilenameRecordInfo.PyrcName = row("Description").ToString

        ' Create data string. 
        Dim strPassing As String
        strPassing = FilenameRecordInfo.AsString(_MySocketProxy.ServerDataType)

        '**************************************************
        '** Register the proper callback for this search **
        '**************************************************
        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.NO_CACHING
        _HRSCB.ResetRecords()


        'Register the callback for command recieved
        DisplayMsg("Registering Callback Delegate..")
        AddHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessDatabaseReturn

        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout

        DisplayMsg("Sending query to server..")

        '************************************************************************
        '** Make the primary call to start processing the records at the DB    **
        '** for the first time.  The serversocket proxy contains all the       **
        '** tasking, command, action and data information that is used         **
        '** to send the proper packet to the server for processing.            **
        '************************************************************************

        _SearchSocket = SearchSocket

        'Define the TaskInfo for this search
        _SearchSocket.TaskInfo =
            CType(New ServerTaskInfo("HRE", "HRPHMN", "GENERAL"), ServerTaskInfo)

        _SearchSocket.CommandInfo =
            CType(New ServerCommandInfo(_SearchSocket.TaskInfo, "05", "02", "00", "N", strPassing), ServerCommandInfo)

        'Setup to be processing the callbacks
        _IsProcessing = True

        ' Send to Client
        With _SearchSocket
            .SendCommand(.TaskInfo, .CommandInfo)
        End With

        'Wait until the return has been processed
        DisplayMsg("Query sent waiting for server..")
        ' Blocks here, pumping the message queue, until _IsProcessing becomes False. Nothing in
        ' this method clears it. Other form events, such as button clicks, can run during the
        ' wait.
        While _IsProcessing
            Application.DoEvents()
        End While

        ' strResultData is never assigned, so this always returns Nothing. Replies are handled by
        ' the registered handlers.
        Return strResultData

    End Function

    Protected Friend Function DeleteCycle(ByRef SearchSocket As TELTANORSocketProxy, ByVal row As Windows.Forms.DataGridViewRow) As String

        Dim strResultData As String = Nothing
        Dim strPassing As String

        ' The key is "000" followed by the upper-cased cycle code. Cell "abc" gives "000ABC".
        strPassing = "000" & row.Cells(0).Value.ToString.ToUpper

        '**************************************************
        '** Register the proper callback for this search **
        '**************************************************
        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.NO_CACHING
        _HRSCB.ResetRecords()


        'Register the callback for command recieved
        DisplayMsg("Registering Callback Delegate..")
        AddHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessDatabaseReturn

        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout

        DisplayMsg("Sending query to server..")

        '************************************************************************
        '** Make the primary call to start processing the records at the DB    **
        '** for the first time.  The serversocket proxy contains all the       **
        '** tasking, command, action and data information that is used         **
        '** to send the proper packet to the server for processing.            **
        '************************************************************************

        _SearchSocket = SearchSocket

        'Define the TaskInfo for this search
        _SearchSocket.TaskInfo =
            CType(New ServerTaskInfo("HRE", "HRPHMN", "GENERAL"), ServerTaskInfo)

        _SearchSocket.CommandInfo =
            CType(New ServerCommandInfo(_SearchSocket.TaskInfo, "06", "02", "00", "N", strPassing), ServerCommandInfo)

        'Setup to be processing the callbacks
        _IsProcessing = True

        ' Send to Client
        With _SearchSocket
            .SendCommand(.TaskInfo, .CommandInfo)
        End With

        'Wait until the return has been processed
        DisplayMsg("Query sent waiting for server..")
        While _IsProcessing
            Application.DoEvents()
        End While

        Return strResultData

    End Function


    Protected Friend Function GetRules(ByRef SearchSocket As TELTANORSocketProxy) As String

        Dim strResultData As String = Nothing
        Dim strPassing As String
        Dim dv As DataView

        ' Clear rules
        dtRules.Rows.Clear()

        strPassing = "000"

        If Me.rdSelection1.Checked Then
            ' This uses the same slots as the save key, but nothing is padded. Cycle "Q1" gives
            ' "000" + 6 spaces + "Q1", 11 characters. In pay name mode the pay name is not padded
            ' to 6 characters.
            strPassing = strPassing & Space(6) & Me.qcmbRepCycle1.SelectedValue.ToString

        Else
            strPassing = strPassing & qcmbPayName1.SelectedValue.ToString() & Space(12)
        End If

        '**************************************************
        '** Register the proper callback for this search **
        '**************************************************
        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()

        'Register the callback for command recieved
        DisplayMsg("Registering Callback Delegate..")
        AddHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessDatabaseReturn
        'Return use recieve complete for each record recieved in bulk
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessDatabaseReturn

        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout

        DisplayMsg("Sending query to server..")

        '************************************************************************
        '** Make the primary call to start processing the records at the DB    **
        '** for the first time.  The serversocket proxy contains all the       **
        '** tasking, command, action and data information that is used         **
        '** to send the proper packet to the server for processing.            **
        '************************************************************************

        _SearchSocket = SearchSocket

        'Define the TaskInfo for this search
        _SearchSocket.TaskInfo =
            CType(New ServerTaskInfo("HRE", "HRPHMN", "GENERAL"), ServerTaskInfo)

        _SearchSocket.CommandInfo =
            CType(New ServerCommandInfo(_SearchSocket.TaskInfo, "04", "04", "00", "N", strPassing), ServerCommandInfo)

        'Setup to be processing the callbacks
        _IsProcessing = True

        With _SearchSocket
            .SendCommand(.TaskInfo, .CommandInfo)
        End With

        'Wait until the return has been processed
        DisplayMsg("Query sent waiting for server..")
        While _IsProcessing
            Application.DoEvents()
        End While

        ' Sorts the return strings in a dataview
        dv = New DataView(dtRules)
        dv.Sort = "Report Cycle, Pay Name, Start Date  asc"


        ' Put list in dataview and uses asTable
        dtRules = dv.ToTable()
        ' Marks all loaded rows unchanged so later edits stand apart from the server data.
        dtRules.AcceptChanges()

        ' Displays list in grid. 
        Me.qgrdRules.DataSource = dtRules
        Me.SetRulesGrid()

        _IsDirty = False


        Return strResultData

    End Function

    Private Sub SetRulesGrid()
        Dim intX As Integer

        For intX = 0 To Me.qgrdRules.Rows.Count - 1
            If Me.rdSelection1.Checked Then
                ' The column fixed by the selection mode is locked in every row. The description
                ' in column 1 is always read-only.
                Me.qgrdRules.Item(0, intX).ReadOnly = True
            Else
                Me.qgrdRules.Item(2, intX).ReadOnly = True
            End If
            Me.qgrdRules.Item(1, intX).ReadOnly = True
        Next

        Me.qgrdRules.Columns(0).Width = settingsGridRulesRepCycleWidth
        Me.qgrdRules.Columns(1).Width = settingsGridRulesDescWidth
        Me.qgrdRules.Columns(2).Width = settingsGridRulesPayNameWidth
        Me.qgrdRules.Columns(3).Width = settingsGridRulesStartDateWidth
        Me.qgrdRules.Columns(4).Width = settingsGridRulesEndDateWidth
        Me.qgrdRules.Columns(5).Width = settingsGridRulesTypeWidth
        ' Column 6 stays 1 pixel wide but present, because the validators move the current cell to
        ' it to commit edits.
        Me.qgrdRules.Columns(6).Width = 5
    End Sub

    Protected Friend Function SaveRulesFirstCall(ByRef SearchSocket As TELTANORSocketProxy, Optional ByVal booDelete As Boolean = False) As String

        Dim strResultData As String = Nothing
        Dim strPassing As String


        strPassing = "000"

        If Me.rdSelection1.Checked Then
            ' The rules save key is laid out in fixed slots: "000", a 6-character pay name slot, a
            ' 12-character report cycle slot, then a 4-digit row count. Cycle "Q1" with 3 grid
            ' rows gives "000" + 6 spaces + "Q1" + 10 spaces + "0003", 25 characters in all.
            strPassing = strPassing & Space(6) & Me.qcmbRepCycle1.SelectedValue.ToString.PadRight(12, " "c)

        Else
            ' In pay name mode the 6-character slot holds the pay name and the 12-character cycle
            ' slot is blank. PadRight never truncates, so a pay name longer than 6 or a cycle
            ' longer than 12 characters shifts every field after it.
            strPassing = strPassing & Me.qcmbPayName1.SelectedValue.ToString().PadRight(6) & Space(12)
        End If

        If booDelete Then
            ' A delete sends a count of zero for the current selection instead of the grid's row
            ' count.
            strPassing = strPassing & "0000"
        Else
            ' The count is zero-padded to 4 digits. Above 9999 rows it becomes 5 digits and the
            ' whole string is one character longer.
            strPassing = strPassing & Me.qgrdRules.RowCount.ToString.PadLeft(4, "0"c)
        End If

        '**************************************************
        '** Register the proper callback for this search **
        '**************************************************
        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()

        'Register the callback for command recieved
        DisplayMsg("Registering Callback Delegate..")
        AddHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessDatabaseReturn
        'Return use recieve complete for each record recieved in bulk
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessDatabaseReturn

        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout

        DisplayMsg("Sending query to server..")

        '************************************************************************
        '** Make the primary call to start processing the records at the DB    **
        '** for the first time.  The serversocket proxy contains all the       **
        '** tasking, command, action and data information that is used         **
        '** to send the proper packet to the server for processing.            **
        '************************************************************************

        _SearchSocket = SearchSocket

        'Define the TaskInfo for this search
        _SearchSocket.TaskInfo =
            CType(New ServerTaskInfo("HRE", "HRPHMN", "GENERAL"), ServerTaskInfo)

        _SearchSocket.CommandInfo =
            CType(New ServerCommandInfo(_SearchSocket.TaskInfo, "05", "03", "00", "N", strPassing), ServerCommandInfo)

        'Setup to be processing the callbacks
        _IsProcessing = True

        'Send specific command to the back end
        With _SearchSocket
            .SendCommand(.TaskInfo, .CommandInfo)
        End With


        'Wait until the return has been processed
        DisplayMsg("Query sent waiting for server..")
        While _IsProcessing
            Application.DoEvents()
        End While

        Return strResultData

    End Function


#End Region

End Class
