' Sets up the report-cycle maintenance form and handles closing it. On load, a three-character
' security code decides which of the three tabs (cycles, rules, payroll list) are removed,
' read-only or fully editable. The type list is built in code, the shared cycle and pay-name
' tables are copied into the drop-downs, and the grids are laid out. Closing a form with unsaved
' changes can first save the active tab, using the matching validate, save and reload routines.
' UpdateReportCycle sends each changed cycle row, then rebuilds every drop-down and grid so new
' codes appear.
Imports System.Data.SqlClient
Imports TELTANORSystem
Imports TELTANORSystem.GUI

Partial Public Class frmPYC010
    Inherits System.Windows.Forms.Form



#Region " Class Properties "

#End Region

    ''' <summary>
    ''' Exposes the selected tab as its index in string form. Because Load may remove tabs, an index
    ''' points to different pages for different users. For example, with the rules tab removed,
    ''' index 1 is the payroll list.
    ''' </summary>
    Public Property RecordTabSelected() As String
        Get
            Return Me.tabctrlReports.SelectedIndex.ToString
        End Get
        Set(ByVal Value As String)
            ' CInt throws for text that is not a number.
            Me.tabctrlReports.SelectedIndex = CInt(Value)
        End Set
    End Property


    ''' <summary>
    ''' Runs once when the form loads. LoadHardCodedDropDowns must run before SetupDataTables,
    ''' because SetupDataTables reads dtType to fill the Type columns.
    ''' </summary>
    Private Sub ucJH0010_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'This sub is the initialization sub. 
        Dim strMode As String

        ' Each of the first three characters controls one tab in order: cycles, rules, payroll
        ' list. For example, "120" makes the cycle grid read-only, leaves rules fully editable and
        ' removes the payroll-list tab.
        strMode = _SecuritySettings("PYC010").ToString
        usersecPYC010 = strMode

        ' When no tab is allowed at all, the form closes straight away and none of the later setup
        ' runs.
        If Mid(strMode, 1, 3) = "000" Or Mid(strMode, 1, 3) = "   " Then
            Me.Close()
            Exit Sub
        End If

        ' "1" turns off every add, save and delete control. "2" turns off only deletion. Any other
        ' character leaves the cycle tab fully editable.
        Select Case Mid(strMode, 1, 1)
            Case "0", " "
                Me.tabctrlReports.TabPages.Remove(Me.tbCycle)
            Case "1"
                Me.qgrdCycles.Editable = False
                Me.tlStrpBttnSave.Enabled = False
                Me.tsmSave.Enabled = False
                Me.tlStrpBttnAdd.Enabled = False
                Me.tsmAddRow.Enabled = False
                Me.tsbDeleteRow.Enabled = False
                Me.tsmDelete.Enabled = False
                Me.tlStrpBttnDelete.Enabled = False
                Me.tsbDeleteRow.Enabled = False
            Case "2"
                Me.tsmDelete.Enabled = False
                Me.tlStrpBttnDelete.Enabled = False
            Case Else
        End Select

        ' The rules and payroll tabs have only three levels: removed, read-only, or editable for
        ' any other character.
        Select Case Mid(strMode, 2, 1)
            Case "0", " "
                Me.tabctrlReports.TabPages.Remove(Me.tbRules)
            Case "1"
                Me.qgrdRules.Editable = False
            Case Else
        End Select

        Select Case Mid(strMode, 3, 1)
            Case "0", " "
                Me.tabctrlReports.TabPages.Remove(Me.tbPayrollList)
            Case "1"
                Me.qgrdPayrolls.Editable = False
            Case Else
        End Select

        Call LoadHardCodedDropDowns()

        Call SetupDataTables()

        ' Any failure while setting up the cycle grid is shown to the user, and loading goes on
        ' with the grid only partly set up.
        Try
            ' SetCycleGrid indexes the cycle grid's columns by position, so a cycle table with
            ' fewer than four columns throws here.
            Call SetCycleGrid()
        Catch eXCEPT As Exception
            MessageBox.Show("The cycle grid could not be set up: " & eXCEPT.Message, _
                            "Cycle Grid", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        If _MySocketProxy.ServerDataType = "QDBI" Then
            ' The same 8 or 6 limit is set as the Save ID column's MaxInputLength in
            ' SetupDataTables.
            intSaveIDLength = 8
        Else
            intSaveIDLength = 6
        End If


        'This portion of the sub sets the icons etc. for the form.
        Me.Icon = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoQSSPERRPTSELECTOR24")
        Me.tlStrpBttnSave.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoDISJ24").ToBitmap
        Me.tlStrpBttnSave.ToolTipText = "Save [F9]"

        Me.tlStrpBttnDelete.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoDELETE24").ToBitmap
        Me.tlStrpBttnDelete.ToolTipText = "Delete"

        Me.tlStrpBttnAdd.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCREATE24").ToBitmap
        Me.tlStrpBttnAdd.ToolTipText = "Add Row"

        Me.tlStrpBttnGetRules.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoOPEN24").ToBitmap
        Me.tsbDeleteRow.ToolTipText = "Delete Row"

        Me.tsbDeleteRow.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCANCEL24").ToBitmap
        Me.tlStrpBttnGetRules.ToolTipText = "Retrieve Data  [F2]"


        Me.tlsbReport.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoWRITE24").ToBitmap
        Me.tlsbReport.ToolTipText = "Create Report"


        Me.tlStrpBttnPrtScreen.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoPRINTSCREEN24").ToBitmap
        Me.tlStrpBttnPrtScreen.ToolTipText = "Print Screen [F11]"

        Me.tlStrpBttnClose.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoEXITS24").ToBitmap
        Me.tlStrpBttnClose.ToolTipText = "Close Form [F12]"

        ' Clears the dirty flag, so nothing done during setup counts as an unsaved change.
        Me._IsDirty = False

    End Sub


    ''' <summary>
    ''' Rebuilds every drop-down list, both editable grids' columns and the empty tables behind
    ''' them. It runs on load and again after each cycle save. Because it clears dtRules and
    ''' dtPayroll, any rows already loaded in those tables are dropped each time.
    ''' </summary>
    Private Function SetupDataTables() As String
        ' Each combo box gets its own copy. Controls bound to one DataTable share a single current
        ' position, so picking a value in one combo would move the other.
        dtPayName = _PayNameDataTable.Copy
        dtPayName2 = _PayNameDataTable.Copy
        dtReportCycle = _ReportCycleDataTable.Copy
        dtReportCycle2 = _ReportCycleDataTable.Copy

        _dgrdcmbReportCycle.Items.Clear()
        _dgrdcmbReportCycle.AutoComplete = True
        _dgrdcmbReportCycle2.Items.Clear()
        _dgrdcmbReportCycle2.AutoComplete = True

        Dim strCycle As String
        For Each drCycle As DataRow In dtReportCycle.Rows
            ' Cycle and pay-name values are trimmed before they are added as grid choices. Type
            ' values below are added as they are.
            strCycle = drCycle("Value").ToString.Trim
            _dgrdcmbReportCycle.Items.Add(strCycle)
        Next

        Dim strCycle2 As String
        For Each drCycle2 As DataRow In dtReportCycle2.Rows
            strCycle2 = drCycle2("Value").ToString.Trim
            _dgrdcmbReportCycle2.Items.Add(strCycle2)
        Next

        _dgrdcmbPayName.Items.Clear()
        _dgrdcmbPayName2.Items.Clear()

        Dim strPayName As String
        For Each drPayName As DataRow In dtPayName.Rows
            strPayName = drPayName("Value").ToString.Trim
            _dgrdcmbPayName.Items.Add(strPayName)
            _dgrdcmbPayName2.Items.Add(strPayName)
        Next

        _dgrdcmbType.Items.Clear()
        _dgrdcmbType2.Items.Clear()

        Dim strType As String
        ' dtType comes from LoadHardCodedDropDowns, so its first choice is the blank entry.
        For Each drType As DataRow In dtType.Rows
            strType = drType("Value").ToString
            _dgrdcmbType.Items.Add(strType)
            _dgrdcmbType2.Items.Add(strType)
        Next

        ' Each column is named by index straight after it is added, so the order of the Add calls
        ' fixes the position of each name.
        With Me.qgrdRules
            .Columns.Clear()
            .AutoGenerateColumns = False

            .Columns.Add(_dgrdcmbReportCycle)
            .Columns(0).Name = "Report Cycle"
            .Columns(0).HeaderText = "Report Cycle"
            .Columns("Report Cycle").ReadOnly = False
            .Columns("Report Cycle").Visible = True
            .Columns("Report Cycle").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Report Cycle").SortMode = DataGridViewColumnSortMode.Automatic

            .Columns.Add(New DataGridViewTextBoxColumn)
            .Columns(1).Name = "Description"
            .Columns(1).HeaderText = "Description"

            .Columns.Add(_dgrdcmbPayName)
            .Columns(2).Name = "Pay Name"
            .Columns(2).HeaderText = "Pay Name"
            .Columns("Pay Name").ReadOnly = False
            .Columns("Pay Name").Visible = True
            .Columns("Pay Name").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Pay Name").SortMode = DataGridViewColumnSortMode.Automatic

            .Columns.Add(_DatePickCol)
            .Columns(3).Name = "Start Date"
            .Columns("Start Date").HeaderText = "Start Date"
            .Columns("Start Date").ReadOnly = False
            .Columns("Start Date").Visible = True

            .Columns.Add(_DatePickCol2)
            .Columns(4).Name = "End Date"
            .Columns("End Date").HeaderText = "End Date"
            .Columns("End Date").ReadOnly = False
            .Columns("End Date").Visible = True

            .Columns.Add(_dgrdcmbType)
            .Columns(5).Name = "Type"
            .Columns(5).HeaderText = "Type"
            .Columns("Type").ReadOnly = False
            .Columns("Type").Visible = True
            .Columns("Type").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Type").SortMode = DataGridViewColumnSortMode.Automatic

            ' The narrow read-only "dummy" column is not bound to any data.
            .Columns.Add(New DataGridViewTextBoxColumn)
            .Columns(6).Name = "dummy"
            .Columns(6).HeaderText = ""
            .Columns(6).Resizable = DataGridViewTriState.False
            .Columns(6).ReadOnly = True
            .Columns(6).Width = 5
        End With

        ' These names match the dtRules column names below, so the grid binds each column by name.
        Me.qgrdRules.Columns("Report Cycle").DataPropertyName = "Report Cycle"
        Me.qgrdRules.Columns("Description").DataPropertyName = "Description"
        Me.qgrdRules.Columns("Pay Name").DataPropertyName = "Pay Name"
        Me.qgrdRules.Columns("Start Date").DataPropertyName = "Start Date"
        Me.qgrdRules.Columns("End Date").DataPropertyName = "End Date"
        Me.qgrdRules.Columns("Type").DataPropertyName = "Type"

        dtRules.Clear()
        dtRules.Columns.Clear()
        dtRules.Columns.Add("Report Cycle", System.Type.GetType("System.String"))
        dtRules.Columns.Add("Description", System.Type.GetType("System.String"))
        dtRules.Columns.Add("Pay Name", System.Type.GetType("System.String"))
        dtRules.Columns.Add("Start Date", System.Type.GetType("System.DateTime"))
        dtRules.Columns.Add("End Date", System.Type.GetType("System.DateTime"))
        dtRules.Columns.Add("Type", System.Type.GetType("System.String"))

        ' Laid out like the rules grid, but with Save ID and Date Paid in place of the start and
        ' end dates.
        With Me.qgrdPayrolls
            .Columns.Clear()
            .AutoGenerateColumns = False

            .Columns.Add(_dgrdcmbReportCycle2)
            .Columns(0).Name = "Report Cycle"
            .Columns(0).HeaderText = "Report Cycle"
            .Columns("Report Cycle").ReadOnly = False
            .Columns("Report Cycle").Visible = True
            .Columns("Report Cycle").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Report Cycle").SortMode = DataGridViewColumnSortMode.Automatic

            .Columns.Add(New DataGridViewTextBoxColumn)
            .Columns(1).Name = "Description"
            .Columns(1).HeaderText = "Description"

            Dim colSaveID As New DataGridViewTextBoxColumn
            ' Limits typed Save IDs to the same 8 or 6 characters held in intSaveIDLength.
            If _MySocketProxy.ServerDataType = "QDBI" Then
                colSaveID.MaxInputLength = 8
            Else
                colSaveID.MaxInputLength = 6
            End If
            .Columns.Add(colSaveID)
            .Columns(2).Name = "Save ID"
            .Columns(2).HeaderText = "Save ID"

            .Columns.Add(_DatePickCol3)
            .Columns(3).Name = "Date Paid"
            .Columns("Date Paid").HeaderText = "Date Paid"
            .Columns("Date Paid").ReadOnly = False
            .Columns("Date Paid").Visible = True

            .Columns.Add(_dgrdcmbPayName2)
            .Columns(4).Name = "Pay Name"
            .Columns(4).HeaderText = "Pay Name"
            .Columns("Pay Name").ReadOnly = False
            .Columns("Pay Name").Visible = True
            .Columns("Pay Name").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Pay Name").SortMode = DataGridViewColumnSortMode.Automatic

            .Columns.Add(_dgrdcmbType2)
            .Columns(5).Name = "Type"
            .Columns(5).HeaderText = "Type"
            .Columns("Type").ReadOnly = False
            .Columns("Type").Visible = True
            .Columns("Type").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Type").SortMode = DataGridViewColumnSortMode.Automatic

            .Columns.Add(New DataGridViewTextBoxColumn)
            .Columns(6).Name = "dummy"
            .Columns(6).HeaderText = ""
            .Columns(6).Resizable = DataGridViewTriState.False
            .Columns(6).ReadOnly = True
            .Columns(6).Width = 5
        End With

        Me.qgrdPayrolls.Columns("Report Cycle").DataPropertyName = "Report Cycle"
        Me.qgrdPayrolls.Columns("Description").DataPropertyName = "Description"
        Me.qgrdPayrolls.Columns("Pay Name").DataPropertyName = "Pay Name"
        Me.qgrdPayrolls.Columns("Date Paid").DataPropertyName = "Date Paid"
        Me.qgrdPayrolls.Columns("Type").DataPropertyName = "Type"
        Me.qgrdPayrolls.Columns("Save ID").DataPropertyName = "Save ID"

        With dtPayroll
            .Clear()
            .Columns.Clear()
            .Columns.Add("Report Cycle", System.Type.GetType("System.String"))
            .Columns.Add("Description", System.Type.GetType("System.String"))
            .Columns.Add("Pay Name", System.Type.GetType("System.String"))
            .Columns.Add("Date Paid", System.Type.GetType("System.DateTime"))
            .Columns.Add("Save ID", System.Type.GetType("System.String"))
            .Columns.Add("Type", System.Type.GetType("System.String"))
        End With

        ' The header combos bind to the copied tables, not to the shared originals.
        With Me.qcmbRepCycle1
            .DataSource = dtReportCycle
            .ValueMember = "Value"
            .DisplayMember = "Value"
        End With

        With Me.qcmbPayName1
            .DataSource = dtPayName
            .ValueMember = "Value"
            .DisplayMember = "Value"
        End With

        With Me.qcmbRepCycle2
            .DataSource = dtReportCycle2
            .ValueMember = "Value"
            .DisplayMember = "Value"
        End With

        With Me.qcmbPayName2
            .DataSource = dtPayName2
            .ValueMember = "Value"
            .DisplayMember = "Value"
        End With

        Return ""
    End Function


    ''' <summary>
    ''' Binds the cycle grid straight to the shared _ReportCycleDataTable, not a copy. Edits
    ''' therefore land in the rows that UpdateReportCycle scans for the RowChanged flag. Columns 2
    ''' and 3 of that table are shown as a 5-pixel marker and hidden.
    ''' </summary>
    Private Sub SetCycleGrid()
        Dim intRow As Integer

        Me.qgrdCycles.DataSource = _ReportCycleDataTable
        Me.qgrdCycles.Columns(2).Visible = True
        Me.qgrdCycles.Columns(2).Width = 5
        Me.qgrdCycles.Columns(2).Resizable = DataGridViewTriState.False
        Me.qgrdCycles.Columns(3).Visible = False

        With CType(Me.qgrdCycles.Columns(0), DataGridViewTextBoxColumn)
            .HeaderText = "Code"
            .MaxInputLength = 12
        End With
        CType(Me.qgrdCycles.Columns(1), DataGridViewTextBoxColumn).MaxInputLength = 30

        Me.qgrdCycles.Columns(0).Width = Declarations.settingsGridRCRepCycleWidth
        Me.qgrdCycles.Columns(1).Width = Declarations.settingsGridRCDescWidth

        ' Rows whose column 2 holds "change" get a read-only code cell, so their key cannot be
        ' edited. Other columns stay editable.
        For intRow = 0 To Me.qgrdCycles.Rows.Count - 1
            If Me.qgrdCycles(2, intRow).Value.ToString = "change" Then
                Me.qgrdCycles(0, intRow).ReadOnly = True
            End If
        Next

        ' An empty grid has no cell (0,0). The exception is swallowed, and no cell is selected.
        Try
            Me.qgrdCycles.CurrentCell = Me.qgrdCycles(0, 0)
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Fills dtType with a fixed list, with Value as the primary key. A duplicate Value would raise
    ''' a constraint error. Only rows are cleared, not columns, so a second call on the same table
    ''' would fail when it adds "Value" again.
    ''' </summary>
    Private Sub LoadHardCodedDropDowns()
        With dtType
            .Clear()
            Dim dr As DataRow
            Dim dcValue As New DataColumn("Value")
            Dim dcDescription As New DataColumn("Description")
            Dim dcKeys(1) As DataColumn

            .Columns.Add(dcValue)
            .Columns.Add(dcDescription)
            dcKeys(0) = dcValue
            .PrimaryKey = dcKeys

            ' The blank first row lets a Type cell be left empty.
            dr = .NewRow
            dr("Value") = ""
            dr("Description") = ""
            .Rows.Add(dr)

            dr = .NewRow
            dr("Value") = "PREG"
            dr("Description") = "Payroll Regular"
            .Rows.Add(dr)

            dr = .NewRow
            dr("Value") = "PSUP"
            dr("Description") = "Payroll Suplemental"
            .Rows.Add(dr)

            dr = .NewRow
            dr("Value") = "PHC"
            dr("Description") = "Payroll Hand Cancel"
            .Rows.Add(dr)

            dr = .NewRow
            dr("Value") = "PMSC"
            dr("Description") = "Payroll Miscellaneous"
            .Rows.Add(dr)

            dr = .NewRow
            dr("Value") = "POTH"
            dr("Description") = "Payroll Other"
            .Rows.Add(dr)

            dr = .NewRow
            dr("Value") = "BREG"
            dr("Description") = "Benefit Regular"
            .Rows.Add(dr)

            dr = .NewRow
            dr("Value") = "BSUP"
            dr("Description") = "Benefit Suplemental"
            .Rows.Add(dr)

            dr = .NewRow
            dr("Value") = "BOTH"
            dr("Description") = "Benefit Other"
            .Rows.Add(dr)
        End With

        ' The Save ID combo shows and returns the Key column of the shared _SaveIDDataTable.
        Me.qcmbSaveID.DataSource = _SaveIDDataTable
        Me.qcmbSaveID.DisplayMember = "Key"
        Me.qcmbSaveID.ValueMember = "Key"
    End Sub


    ''' <summary>
    ''' With unsaved changes, Cancel keeps the form open, No closes without saving, and Yes saves
    ''' only the active tab first. A rules or payroll validation failure leaves the form open. The
    ''' cycle save's outcome is not checked, so the form then closes.
    ''' </summary>
    Private Sub tlStrpBttnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
     tlStrpBttnClose.Click, CancelCloseF12ToolStripMenuItem.Click
        Dim mb As DialogResult

        If Me._IsDirty Then
            mb = MessageBox.Show("You have unsaved changes in this form. Do you want to save them before closing?", _
                                 "Save Dialog", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
            If mb = DialogResult.Cancel Then
                Exit Sub
            ElseIf mb = DialogResult.Yes Then
                Select Case Me.tabctrlReports.SelectedTab.Name
                    Case "tbCycle"
                        Call UpdateReportCycle()
                    Case "tbRules"
                        'Save Rules
                        Me.txtdummy.Focus()
                        Me.qgrdRules.Focus()
                        If Not ValidateRules() Then
                            Exit Sub
                        End If
                        ' The row counter is reset before the first call. The second call repeats
                        ' until it returns False, then the third call finishes the save, and the
                        ' data is reloaded and redisplayed.
                        intRowCount = 0
                        SaveRulesFirstCall(_MySocketProxy, False)
                        Do
                        Loop While SaveRulesSecondCall(_MySocketProxy, False)
                        SaveRulesThirdCall(_MySocketProxy)
                        GetReportCycles(_MySocketProxy)
                        SetRulesGrid()
                        DisplayMsg("Record update complete")
                    Case "tbPayrollList"

                        Me.txtdummy.Focus()
                        Me.qgrdPayrolls.Focus()
                        If Not ValidatePayrolls() Then
                            Exit Sub
                        End If
                        ' Follows the same sequence as the rules save: commit the edit, validate,
                        ' reset the counter, run the three calls, reload.
                        intRowCount = 0
                        SavePayrollFirstCall(_MySocketProxy, False)
                        Do
                        Loop While SavePayrollSecondCall(_MySocketProxy, False)
                        SavePayrollThirdCall(_MySocketProxy)
                        GetPayroll(_MySocketProxy)
                        SetPayrollGrid()
                        DisplayMsg("Record update complete")
                End Select

            End If
        End If
        Me.Close()
    End Sub


    'Save sub
    Private Function UpdateReportCycle() As String
        ' Commits the edit in progress, validates, and sends each changed cycle row. It returns an
        ' empty string on every path, and the return value is not used by its caller.
        Dim dr As DataRow
        Dim strMessage As String

        strMessage = ""

        Me.txtdummy.Focus()
        ' Moving the current cell to column 2 and back to column 0 of the same row ends any edit
        ' in progress, so the typed value is in the data table before validation.
        Me.qgrdCycles.CurrentCell = Me.qgrdCycles(2, Me.qgrdCycles.Row.Index)
        Me.qgrdCycles.CurrentCell = Me.qgrdCycles(0, Me.qgrdCycles.Row.Index)
        Me.qgrdCycles.Focus()

        If Not ValidateCycles() Then
            Return strMessage
        End If

        ' Only rows whose RowChanged column holds "yes" are sent. The loop stops at the first
        ' failed row, and rows already sent stay saved.
        For Each dr In _ReportCycleDataTable.Rows
            If dr.Item("RowChanged").ToString = "yes" Then
                SaveCycle(_MySocketProxy, dr)
                If _UpdateFailed Then
                    DisplayMsg("Update Failed")
                    Return strMessage
                End If
            End If
        Next

        ' Reloads the cycles, then rebuilds the drop-downs and the cycle grid, so new or renamed
        ' codes show up on every tab.
        GetReportCycles(_MySocketProxy)
        Call SetupDataTables()
        SetCycleGrid()

        DisplayMsg("Record updated")
        Return ""

    End Function

    Public Sub ClearField()
        ' Returns at once and does nothing.
        Exit Sub
    End Sub

    Private Sub frmPYC010_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Runs on every close, including the early close in Load when the user has no access.
        SaveSettings()
    End Sub
End Class
