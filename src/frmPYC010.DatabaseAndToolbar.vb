' Keeps the payroll report-cycle form's layout settings, runs its toolbar actions and turns server
' replies into the data tables behind its grids. Saving a tab follows a fixed order: focus moves
' out of the grid and back, the tab is validated, intRowCount is set to zero, the first save call
' runs, the second runs until it returns False, then the third runs, and the data is reloaded and
' the grid rebuilt. Replies reach ProcessDatabaseReturn and are routed by command, option and
' record status. A final status, or HandleTimeout, detaches the handlers from _HRSCB and clears
' _IsProcessing. The handlers share _IsDirty, _IsProcessing, _UpdateFailed, the data tables and
' the combo columns.
#Region " Imports Statements "

Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.Databases
Imports TELTANORSystem.ConstantsAndStructures
Imports TELTANORSystem.ColumnWidth

#End Region

Partial Public Class frmPYC010
    Inherits System.Windows.Forms.Form

    Private _ReportCycleCol As New DataGridViewComboBoxColumn()
    Private _PayNameCol As New DataGridViewComboBoxColumn()
    Private _TypeCol As New DataGridViewComboBoxColumn()
    Private _DatePickCol As New TELTANORDateTimePicker2Column()
    Private _DatePickCol2 As New TELTANORDateTimePicker2Column()
    Private _DatePickCol3 As New TELTANORDateTimePicker2Column()
    ''' <summary>
    ''' Filled by ProcessDatabaseReturn with each report cycle from a rules reply that dtReportCycle
    ''' did not already hold, so its items follow that table.
    ''' </summary>
    Private _dgrdcmbReportCycle As New DataGridViewComboBoxColumn()
    ''' <summary>
    ''' Receives pay names from rules replies and from payroll replies, so its list can hold names
    ''' from both.
    ''' </summary>
    Private _dgrdcmbPayName As New DataGridViewComboBoxColumn()
    Private _dgrdcmbType As New DataGridViewComboBoxColumn()
    ''' <summary>
    ''' The columns ending in 2 serve the payroll list. They are filled from payroll replies and
    ''' checked against dtReportCycle2 and dtPayName2.
    ''' </summary>
    Private _dgrdcmbReportCycle2 As New DataGridViewComboBoxColumn()
    Private _dgrdcmbPayName2 As New DataGridViewComboBoxColumn()
    Private _dgrdcmbType2 As New DataGridViewComboBoxColumn()
    Private dtSelected As New DataTable("dtSelected")
    Private dtSelectedPay As New DataTable("dtSelectedPay")
    ''' <summary>
    ''' Used with Rows.Find on the pay name, so it needs a primary key on that value. Without one,
    ''' Find throws, the Catch treats the name as new, and it is added again.
    ''' </summary>
    Private dtPayName As New DataTable("dtPayName")
    ''' <summary>
    ''' Keyed on the report cycle for Rows.Find and needs a "Description" column, because each rules
    ''' row copies its description from the matching row here.
    ''' </summary>
    Private dtReportCycle As New DataTable("dtReportCycle")
    ''' <summary>
    ''' Gets one row per rules record, with the columns "Report Cycle", "Description", "Pay Name",
    ''' "Start Date", "End Date" and "Type".
    ''' </summary>
    Private dtRules As New DataTable("dtRules")
    Private dtType As New DataTable("dtType")
    ''' <summary>
    ''' Gets one row per payroll record, with the columns "Report Cycle", "Description", "Pay Name",
    ''' "Date Paid", "Save ID" and "Type".
    ''' </summary>
    Private dtPayroll As New DataTable("dtPayroll")
    Private dtPayName2 As New DataTable("dtPayName2")
    Private dtReportCycle2 As New DataTable("dtReportCycle2")
    Private dtEmpty As New DataTable("dtEmpty")

#Region " Save Column Widths To Temp File "

    ''' <summary>
    ''' Queues the form's position, size and grid column widths as GENERAL settings. Nothing is sent
    ''' until UpdateSettings is called at the end of the chosen branch.
    ''' </summary>
    Private Sub SaveSettings()
        ' When the clear-on-exit flag is set, one update with empty section, key and value is
        ' queued and flushed, and none of the form's values are saved.
        If Declarations.booClearSettingsOnExit Then
            QSSXDSProxy.AddSettingsUpdate("", "", "", True, False)
            QSSXDSProxy.UpdateSettings()
        Else
            QSSXDSProxy.AddSettingsUpdate("GENERAL", "PYC010FormLocationX", Location.X.ToString(), "PYC010FormLocationX", False)
            QSSXDSProxy.AddSettingsUpdate("GENERAL", "PYC010FormLocationY", Location.Y.ToString(), "PYC010FormLocationY", False)
            QSSXDSProxy.AddSettingsUpdate("GENERAL", "PYC010FormWidth", Me.Width.ToString(), "PYC010FormWidth", False)
            QSSXDSProxy.AddSettingsUpdate("GENERAL", "PYC010FormHeight", Me.Height.ToString(), "PYC010FormHeight", False)
            ' Each grid has its own Try. If a grid has fewer columns than expected, the widths
            ' already queued for it stay queued, the rest of that grid is skipped, and the other
            ' grids are still saved.
            Try
                ' The width is also copied into the shared Declarations field, so other code can
                ' read it without opening the settings.
                Declarations.settingsGridRCRepCycleWidth = qgrdCycles.Columns(0).Width
                QSSXDSProxy.AddSettingsUpdate("GENERAL", "PYC010RCRepCycleWidth", Declarations.settingsGridRCRepCycleWidth.ToString(), "PYC010RCRepCycleWidth", False)
                Declarations.settingsGridRCDescWidth = qgrdCycles.Columns(1).Width
                QSSXDSProxy.AddSettingsUpdate("GENERAL", "PYC010RCDescWidth", Declarations.settingsGridRCDescWidth.ToString(), "PYC010RCDescWidth", False)
            Catch ex As Exception
            End Try
            Try
                Declarations.settingsGridRulesRepCycleWidth = qgrdRules.Columns(0).Width
                QSSXDSProxy.AddSettingsUpdate("GENERAL", "PYC010RulesRepCycleWidth", Declarations.settingsGridRulesRepCycleWidth.ToString(), "PYC010RulesRepCycleWidth", False)
                Declarations.settingsGridRulesDescWidth = qgrdRules.Columns(1).Width
                QSSXDSProxy.AddSettingsUpdate("GENERAL", "PYC010RulesDescWidth", Declarations.settingsGridRulesDescWidth.ToString(), "PYC010RulesDescWidth", False)
                Declarations.settingsGridRulesPayNameWidth = qgrdRules.Columns(2).Width
                QSSXDSProxy.AddSettingsUpdate("GENERAL", "PYC010RulesPayNameWidth", Declarations.settingsGridRulesPayNameWidth.ToString(), "PYC010RulesPayNameWidth", False)
                Declarations.settingsGridRulesStartDateWidth = qgrdRules.Columns(3).Width
                QSSXDSProxy.AddSettingsUpdate("GENERAL", "PYC010RulesStartDateWidth", Declarations.settingsGridRulesStartDateWidth.ToString(), "PYC010RulesStartDateWidth", False)
                Declarations.settingsGridRulesEndDateWidth = qgrdRules.Columns(4).Width
                QSSXDSProxy.AddSettingsUpdate("GENERAL", "PYC010RulesEndDateWidth", Declarations.settingsGridRulesEndDateWidth.ToString(), "PYC010RulesEndDateWidth", False)
                Declarations.settingsGridRulesTypeWidth = qgrdRules.Columns(5).Width
                QSSXDSProxy.AddSettingsUpdate("GENERAL", "PYC010RulesTypeWidth", Declarations.settingsGridRulesTypeWidth.ToString(), "PYC010RulesTypeWidth", False)
            Catch ex As Exception
            End Try
            Try
                Declarations.settingsGridIDRepCycleWidth = qgrdPayrolls.Columns(0).Width
                QSSXDSProxy.AddSettingsUpdate("GENERAL", "PYC010IDRepCycleWidth", Declarations.settingsGridIDRepCycleWidth.ToString(), "PYC010RulesRepCycleWidth", False)
                Declarations.settingsGridIDDescWidth = qgrdPayrolls.Columns(1).Width
                QSSXDSProxy.AddSettingsUpdate("GENERAL", "PYC010IDDescWidth", Declarations.settingsGridIDDescWidth.ToString(), "PYC010IDDescWidth", False)
                Declarations.settingsGridIDSaveIDWidth = qgrdPayrolls.Columns(2).Width
                QSSXDSProxy.AddSettingsUpdate("GENERAL", "PYC010IDSaveIDWidth", Declarations.settingsGridIDSaveIDWidth.ToString(), "PYC010IDSaveIDWidth", False)
                Declarations.settingsGridIDPaidDateWidth = qgrdPayrolls.Columns(3).Width
                QSSXDSProxy.AddSettingsUpdate("GENERAL", "PYC010IDPaidDateWidth", Declarations.settingsGridIDPaidDateWidth.ToString(), "PYC010IDPaidDateWidth", False)
                Declarations.settingsGridIDPayNameWidth = qgrdPayrolls.Columns(4).Width
                QSSXDSProxy.AddSettingsUpdate("GENERAL", "PYC010IDPayNameWidth", Declarations.settingsGridIDPayNameWidth.ToString(), "PYC010IDPayNameWidth", False)
                Declarations.settingsGridIDTypeWidth = qgrdPayrolls.Columns(5).Width
                QSSXDSProxy.AddSettingsUpdate("GENERAL", "PYC010IDTypeWidth", Declarations.settingsGridIDTypeWidth.ToString(), "PYC010IDTypeWidth", False)
            Catch ex As Exception
            End Try
            ' Sends everything queued above in one call, including the widths queued before any
            ' grid's Try was cut short.
            QSSXDSProxy.UpdateSettings()
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Reloads the active tab. If the form has unsaved edits, the user is first asked whether to
    ''' save them.
    ''' </summary>
    Private Sub tlStrpBttnGetRules_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmGetRules.Click, tlStrpBttnGetRules.Click
        Dim rtn As DialogResult

        ' The cycle tab has nothing to reload here, so the handler returns before any prompt.
        If tabctrlReports.SelectedTab.Name = "tbCycle" Then Return
        If _IsDirty Then
            'Ask User if they want to save changes
            rtn = MessageBox.Show("You have unsaved changes in this form. Do you want to save them before closing?", "Save Dialog", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
            ' Cancel leaves both the edits and the grid as they are. No skips the save, and the
            ' reload below replaces the unsaved edits.
            If rtn = DialogResult.Cancel Then
                Exit Sub
            ElseIf rtn = DialogResult.Yes Then
                'Save the changes. 
                Select Case tabctrlReports.SelectedTab.Name
                    Case "tbCycle" ' Cycle Detail
                        Call UpdateReportCycle()
                    Case "tbRules" 'Rules
                        ' Focus moves out of the grid and back so any cell still being edited is
                        ' finished before ValidateRules reads the grid.
                        txtdummy.Focus()
                        qgrdRules.Focus()
                        If ValidateRules() = False Then Exit Sub
                        ' intRowCount is set to zero before the three-step save. The middle step
                        ' is called again and again until it returns False, and then the final
                        ' step runs.
                        intRowCount = 0
                        SaveRulesFirstCall(_MySocketProxy, False)
                        While SaveRulesSecondCall(_MySocketProxy, False) = True
                        End While
                        SaveRulesThirdCall(_MySocketProxy)
                        ' After a save from this prompt, the report cycles are fetched and the
                        ' rules grid is rebuilt. The rules are then fetched again by the reload
                        ' below.
                        GetReportCycles(_MySocketProxy)
                        SetRulesGrid()
                        DisplayMsg("Record update complete")
                    Case "tbPayrollList" 'Payroll List
                        txtdummy.Focus()
                        qgrdPayrolls.Focus()
                        ' If validation fails, the handler exits before anything is sent and
                        ' before the reload, so the grid keeps the user's edits.
                        If ValidatePayrolls() = False Then Exit Sub
                        intRowCount = 0
                        SavePayrollFirstCall(_MySocketProxy, False)
                        While SavePayrollSecondCall(_MySocketProxy, False) = True
                        End While
                        SavePayrollThirdCall(_MySocketProxy)
                        GetPayroll(_MySocketProxy)
                        SetPayrollGrid()
                        DisplayMsg("Record update complete")
                End Select
            End If
        End If

        ' Runs after a save, and also when the form had no unsaved edits or the user answered No.
        Select Case tabctrlReports.SelectedTab.Name
            Case "tbRules" 'Rules
                GetRules(_MySocketProxy)
                SetRulesGrid()
            Case "tbPayrollList" 'Payroll List
                GetPayroll(_MySocketProxy)
                SetPayrollGrid()
        End Select
    End Sub

#Region " Database interface "

    ''' <summary>
    ''' Handles every reply to a request the form sent. It routes on MH.strCmd, then MH.strOption,
    ''' then MH.strStatus. Start and processing statuses only set _IsProcessing. Completed,
    ''' no-record and failed statuses detach the handlers, so later replies do not reach this
    ''' method.
    ''' </summary>
    Private Sub ProcessDatabaseReturn(ByVal sender As Object, ByRef MH As TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy.MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy.ServerRequestStatus)
        Dim dtNewRow As DataRow ' 2/26/03
        Dim i As Integer
        Dim ary() As String = Nothing
        ' The header fields are text. CInt turns the record size and count into numbers, and
        ' throws if a field is not numeric.
        Dim lngTempSize As Integer = CInt(MH.strRec_Size)
        Dim lngNumRecs As Integer = CInt(MH.strNum_Recs)

        ' Cleared on every reply, so _UpdateFailed shows only the latest one. A failed status sets
        ' it again below.
        Me._UpdateFailed = False
        Select Case CLng(MH.strCmd)
            Case ServerCommands.PSSYSTF 'Get System File
                Select Case CInt(MH.strOption) 'Choose the Option
                    ' Rules reply: each record goes into dtRules, and any new report cycle or pay
                    ' name is added to the lookup tables and combo columns first.
                    Case 4 'PYH Report Cycle
                        Select Case CInt(MH.strStatus)
                            Case RecordStatus.rsStart
                                _IsProcessing = True
                            Case RecordStatus.rsProcessing
                                _IsProcessing = True
                            Case RecordStatus.rsCompleted
                                ary = _HRSCB.Records
                                ' If the first slot of the returned buffer is Nothing, the reply
                                ' is treated as empty and no tables change, but the completion
                                ' steps below still run.
                                If Not ary(LBound(ary)) Is Nothing Then
                                    ' The buffer is cut into records of the size given in the
                                    ' header. Each record is then parsed for the server's data
                                    ' type.
                                    Dim strAryTemp() As String = SplitRecords(ary, lngTempSize)
                                    For i = 0 To strAryTemp.Length - 1
                                        Dim PyhRptData As New PERPAY.PYH_D_PAY_REP
                                        PyhRptData = PyhRptData.FromString(strAryTemp(i), _MySocketProxy.ServerDataType)
                                        'add items to data tables
                                        Dim dtFindRow As DataRow = Nothing
                                        ' An exception from Find is swallowed and treated as not
                                        ' found, so the value is added to the table.
                                        Try
                                            dtFindRow = Me.dtReportCycle.Rows.Find(PyhRptData.PyprReportCycle)
                                        Catch ex As Exception
                                        End Try
                                        ' New values go to both the table and the combo column.
                                        ' Because of the Find check, a value already in the table
                                        ' is not added to the combo items again.
                                        If dtFindRow Is Nothing Then
                                            Me.dtReportCycle.Rows.Add(New Object() {PyhRptData.PyprReportCycle})
                                            _dgrdcmbReportCycle.Items.Add(PyhRptData.PyprReportCycle)
                                        End If
                                        dtFindRow = Nothing
                                        Try
                                            dtFindRow = Me.dtPayName.Rows.Find(PyhRptData.PyprPayName)
                                        Catch ex As Exception
                                        End Try
                                        If dtFindRow Is Nothing Then
                                            Me.dtPayName.Rows.Add(New Object() {PyhRptData.PyprPayName})
                                            _dgrdcmbPayName.Items.Add(PyhRptData.PyprPayName)
                                            _dgrdcmbPayName2.Items.Add(PyhRptData.PyprPayName)
                                        End If
                                        dtNewRow = Me.dtRules.NewRow()
                                        dtNewRow.Item("Report Cycle") = PyhRptData.PyprReportCycle
                                        ' The cycle is searched again after it is sure to exist,
                                        ' so the row can copy its description. This Find is not
                                        ' inside a Try.
                                        dtFindRow = Me.dtReportCycle.Rows.Find(PyhRptData.PyprReportCycle)
                                        dtNewRow.Item("Description") = dtFindRow.Item("Description").ToString()
                                        dtNewRow.Item("Pay Name") = PyhRptData.PyprPayName.Trim
                                        dtNewRow.Item("Start Date") = PyhRptData.PyprDateStart
                                        dtNewRow.Item("End Date") = PyhRptData.PyprDateEnd
                                        dtNewRow.Item("Type") = PyhRptData.PyprType
                                        Me.dtRules.Rows.Add(dtNewRow)
                                    Next
                                End If
                                ' Completion order: the handlers are detached, processing is
                                ' cleared, and the status message is cleared.
                                _IsProcessing = False
                                remDatabaseEventHandles()
                                _IsProcessing = False
                                DisplayMsg(Nothing)
                            ' No rules came back, so the grid tables are left as they were and the
                            ' user is told.
                            Case RecordStatus.rsNoRecord
                                remDatabaseEventHandles()
                                _IsProcessing = False
                                DisplayMsg("No Rules found")
                        End Select
                    ' Payroll reply: same flow as the rules branch, but it uses dtReportCycle2,
                    ' dtPayName2 and dtPayroll.
                    Case 5 'PYH SAVE
                        Select Case CInt(MH.strStatus)
                            Case RecordStatus.rsStart
                                _IsProcessing = True
                            Case RecordStatus.rsProcessing
                                _IsProcessing = True
                            Case RecordStatus.rsCompleted
                                ary = _HRSCB.Records
                                If Not ary(LBound(ary)) Is Nothing Then
                                    Dim strAryTemp() As String = SplitRecords(ary, lngTempSize)
                                    For i = 0 To strAryTemp.Length - 1
                                        Dim PyhRptData As New PERPAY.PYH_D_SAVE_REP
                                        PyhRptData = PyhRptData.FromString(strAryTemp(i), _MySocketProxy.ServerDataType)
                                        'add items to data tables
                                        Dim dtFindRow As DataRow = Nothing
                                        Try
                                            dtFindRow = Me.dtReportCycle2.Rows.Find(PyhRptData.PysrReportCycle)
                                        Catch ex As Exception
                                        End Try
                                        If dtFindRow Is Nothing Then
                                            Me.dtReportCycle2.Rows.Add(New Object() {PyhRptData.PysrReportCycle})
                                            _dgrdcmbReportCycle2.Items.Add(PyhRptData.PysrReportCycle)
                                        End If
                                        dtFindRow = Nothing
                                        Try
                                            dtFindRow = Me.dtPayName2.Rows.Find(PyhRptData.PysrPayName)
                                        Catch ex As Exception
                                        End Try
                                        If dtFindRow Is Nothing Then
                                            ' If dtPayName2 or the combo columns reject the name,
                                            ' the error is swallowed and the record is still added
                                            ' to dtPayroll.
                                            Try
                                                Me.dtPayName2.Rows.Add(New Object() {PyhRptData.PysrPayName})
                                                _dgrdcmbPayName.Items.Add(PyhRptData.PysrPayName)
                                                _dgrdcmbPayName2.Items.Add(PyhRptData.PysrPayName)
                                            Catch ex As Exception
                                            End Try
                                        End If
                                        dtNewRow = Me.dtPayroll.NewRow()
                                        dtNewRow.Item("Report Cycle") = PyhRptData.PysrReportCycle
                                        dtFindRow = Me.dtReportCycle2.Rows.Find(PyhRptData.PysrReportCycle)
                                        dtNewRow.Item("Description") = dtFindRow.Item("Description").ToString()
                                        dtNewRow.Item("Pay Name") = PyhRptData.PysrPayName.Trim
                                        dtNewRow.Item("Date Paid") = PyhRptData.PysrDatePaid
                                        dtNewRow.Item("Save ID") = PyhRptData.PysrSaveId
                                        dtNewRow.Item("Type") = PyhRptData.PysrType
                                        ' If dtPayroll rejects the row, the exception is swallowed
                                        ' and the loop goes on with the next record.
                                        Try
                                            Me.dtPayroll.Rows.Add(dtNewRow)
                                        Catch ex As Exception
                                        End Try
                                    Next
                                End If
                                _IsProcessing = False
                                remDatabaseEventHandles()
                                _IsProcessing = False
                                DisplayMsg(Nothing)
                            Case RecordStatus.rsNoRecord
                                remDatabaseEventHandles()
                                _IsProcessing = False
                                DisplayMsg("No records found")
                        End Select
                End Select
            ' Replies to delete and update requests. No records are read here. Only the status
            ' changes the form's flags and message.
            Case ServerCommands.PSDELF
                Select Case CInt(MH.strOption)
                    Case 2 'Report Cycle
                        Select Case CInt(MH.strStatus)
                            Case RecordStatus.rsStart
                                _IsProcessing = True
                            Case RecordStatus.rsProcessing
                                _IsProcessing = True
                            Case RecordStatus.rsCompleted
                                remDatabaseEventHandles()
                                _IsProcessing = False
                                DisplayMsg(Nothing)
                            ' Only this option stores the server's text in _DeleteFailedReason.
                            ' The other options set just _UpdateFailed.
                            Case RecordStatus.rsFailed
                                remDatabaseEventHandles()
                                _UpdateFailed = True
                                _DeleteFailedReason = strInfo
                                _IsProcessing = False
                                DisplayMsg("Record update failed")
                        End Select
                    ' Options three to eight use the same status handling: complete clears the
                    ' message, and failure sets _UpdateFailed and shows a generic failure text.
                    Case 3 'Rules
                        Select Case CInt(MH.strStatus)
                            Case RecordStatus.rsStart
                                _IsProcessing = True
                            Case RecordStatus.rsProcessing
                                _IsProcessing = True
                            Case RecordStatus.rsCompleted
                                remDatabaseEventHandles()
                                _IsProcessing = False
                                DisplayMsg(Nothing)
                            Case RecordStatus.rsFailed
                                remDatabaseEventHandles()
                                _UpdateFailed = True
                                _IsProcessing = False
                                DisplayMsg("Record update failed")
                        End Select
                    Case 4 'Payroll List
                        Select Case CInt(MH.strStatus)
                            Case RecordStatus.rsStart
                                _IsProcessing = True
                            Case RecordStatus.rsProcessing
                                _IsProcessing = True
                            Case RecordStatus.rsCompleted
                                remDatabaseEventHandles()
                                _IsProcessing = False
                                DisplayMsg(Nothing)
                            Case RecordStatus.rsFailed
                                remDatabaseEventHandles()
                                _UpdateFailed = True
                                _IsProcessing = False
                                DisplayMsg("Record update failed")
                        End Select
                    Case 5
                        Select Case CInt(MH.strStatus)
                            Case RecordStatus.rsStart
                                _IsProcessing = True
                            Case RecordStatus.rsProcessing
                                _IsProcessing = True
                            Case RecordStatus.rsCompleted
                                remDatabaseEventHandles()
                                _IsProcessing = False
                                DisplayMsg(Nothing)
                            Case RecordStatus.rsFailed
                                remDatabaseEventHandles()
                                _UpdateFailed = True
                                _IsProcessing = False
                                DisplayMsg("Record update failed")
                        End Select
                    Case 6
                        Select Case CInt(MH.strStatus)
                            Case RecordStatus.rsStart
                                _IsProcessing = True
                            Case RecordStatus.rsProcessing
                                _IsProcessing = True
                            Case RecordStatus.rsCompleted
                                remDatabaseEventHandles()
                                _IsProcessing = False
                                DisplayMsg(Nothing)
                            Case RecordStatus.rsFailed
                                remDatabaseEventHandles()
                                _UpdateFailed = True
                                _IsProcessing = False
                                DisplayMsg("Record update failed")
                        End Select
                    Case 7
                        Select Case CInt(MH.strStatus)
                            Case RecordStatus.rsStart
                                _IsProcessing = True
                            Case RecordStatus.rsProcessing
                                _IsProcessing = True
                            Case RecordStatus.rsCompleted
                                remDatabaseEventHandles()
                                _IsProcessing = False
                                DisplayMsg(Nothing)
                            Case RecordStatus.rsFailed
                                remDatabaseEventHandles()
                                _UpdateFailed = True
                                _IsProcessing = False
                                DisplayMsg("Record update failed")
                        End Select
                    Case 8
                        Select Case CInt(MH.strStatus)
                            Case RecordStatus.rsStart
                                _IsProcessing = True
                            Case RecordStatus.rsProcessing
                                _IsProcessing = True
                            Case RecordStatus.rsCompleted
                                remDatabaseEventHandles()
                                _IsProcessing = False
                                DisplayMsg(Nothing)
                            Case RecordStatus.rsFailed
                                remDatabaseEventHandles()
                                _UpdateFailed = True
                                _IsProcessing = False
                                DisplayMsg("Record update failed")
                        End Select
                End Select
            ' Here a completed reply shows a deletion message. A failure stores the server's text
            ' in _DeleteFailedReason and shows it to the user.
            Case 6
                Select Case CInt(MH.strOption)
                    Case 2
                        Select Case CInt(MH.strStatus)
                            Case RecordStatus.rsStart
                                _IsProcessing = True
                            Case RecordStatus.rsProcessing
                                _IsProcessing = True
                            Case RecordStatus.rsCompleted
                                remDatabaseEventHandles()
                                _IsProcessing = False
                                DisplayMsg("Record deleted")
                            Case RecordStatus.rsFailed
                                remDatabaseEventHandles()
                                _DeleteFailedReason = strInfo
                                _UpdateFailed = True
                                _IsProcessing = False
                                DisplayMsg(strInfo)
                        End Select
                End Select
        End Select
    End Sub


    ''' <summary>
    ''' Runs when the server does not answer in time. It detaches the same three handlers as
    ''' remDatabaseEventHandles and clears _IsProcessing, so a late reply is not handled.
    ''' _UpdateFailed is not changed.
    ''' </summary>
    Private Sub HandleTimeout(ByVal sender As Object)
        ' Each removal has its own Try, so an error on one does not stop the others.
        Try
            RemoveHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessDatabaseReturn
        Catch ex As Exception
        End Try
        Try
            RemoveHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessDatabaseReturn
        Catch ex As Exception
        End Try
        Try
            RemoveHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        Catch ex As Exception
        End Try
        Me._IsProcessing = False
        DisplayMsg("Server timed out")
    End Sub

    ''' <summary>
    ''' Called at every final status so each request's subscription ends with its last reply. The
    ''' next request has to attach the handlers again.
    ''' </summary>
    Private Sub remDatabaseEventHandles()
        Try
            RemoveHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessDatabaseReturn
        Catch ex As Exception
        End Try
        Try
            RemoveHandler _HRSCB.NotifyReceiveComplete, AddressOf ProcessDatabaseReturn
        Catch ex As Exception
        End Try
        Try
            RemoveHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region " Display Message "

    ''' <summary>
    ''' Goes through _SSManager, which SetUpStatusStrips creates in the constructor. Calling this
    ''' before then would use an unset manager.
    ''' </summary>
    Friend Sub DisplayMsg(ByVal msg As String)
        'use the consolidated status strips 
        _SSManager.setStatusMessage(msg)
    End Sub

#End Region

    ''' <summary>
    ''' Unlike the other toolbar handlers here, it has no Handles clause.
    ''' </summary>
    Private Sub tlStrpBttnClear_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ''button clear
        ClearField()
    End Sub

    ''' <summary>
    ''' Prints the form through the shared form printer, passing two True flags.
    ''' </summary>
    Private Sub tlStrpBttnPrtScreen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmPrintScreen.Click, tlStrpBttnPrtScreen.Click
        ''button print screen
        TELTANORFormPrinter.PrintForm(Me, True, True)
    End Sub

#Region " Public Event Handlers "

    ''' <summary>
    ''' SetUpStatusStrips runs right after InitializeComponent, so the manager behind DisplayMsg
    ''' exists before any handler can run.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        SetUpStatusStrips()
    End Sub

#End Region

#Region " Initialize Status Strip Manager "

    ''' <summary>
    ''' Ties a new status strip manager to this form and starts it in Find mode with MODE_FIND as
    ''' the form's data mode.
    ''' </summary>
    Private Sub SetUpStatusStrips()
        _SSManager = New TELTANORSystem.TELTANORNetBase.TELTANORStatusStripManager(Me)
        _SSManager.SetUpStatusStrips( _
                        True, _
                        True, _
                        True, _
                        False, _
                        False, _
                        True, _
                        True, _
                        True, _
                        True, _
                        TELTANOREnumerations.TELTANORStatusStripMode.Find, _
                        TELTANOREnumerations.DATA_FORM_MODE.MODE_FIND)
    End Sub

#End Region

    ''' <summary>
    ''' Saves the active tab and clears _IsDirty when done.
    ''' </summary>
    Private Sub tlStrpBttnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmSave.Click, tlStrpBttnSave.Click

        Select Case tabctrlReports.SelectedTab.Name
            Case "tbCycle" ' Cycle Detail
                ' Saving the cycle tab is handled entirely by UpdateReportCycle, and no reload
                ' follows.
                Call UpdateReportCycle()
            Case "tbRules" 'Rules
                txtdummy.Focus()
                qgrdRules.Focus()
                ' A failed validation exits before _IsDirty is cleared, so the form stays marked
                ' as edited.
                If ValidateRules() = False Then Exit Sub
                intRowCount = 0
                SaveRulesFirstCall(_MySocketProxy, False)
                While SaveRulesSecondCall(_MySocketProxy, False) = True
                End While
                SaveRulesThirdCall(_MySocketProxy)
                ' After a rules save, the rules are fetched again, not the report cycles as in the
                ' prompt path above.
                GetRules(_MySocketProxy)
                SetRulesGrid()
                DisplayMsg("Record update complete")
            Case "tbPayrollList" 'Payroll List
                txtdummy.Focus()
                qgrdPayrolls.Focus()
                If ValidatePayrolls() = False Then Exit Sub
                intRowCount = 0
                SavePayrollFirstCall(_MySocketProxy, False)
                While SavePayrollSecondCall(_MySocketProxy, False) = True
                End While
                SavePayrollThirdCall(_MySocketProxy)
                GetPayroll(_MySocketProxy)
                SetPayrollGrid()
                DisplayMsg("Record update complete")
        End Select
        ' Reached after any completed branch, and also when the selected tab matches none of the
        ' names above.
        _IsDirty = False

    End Sub


End Class
