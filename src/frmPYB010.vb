' Maintains payroll batches over a blocking request/reply server link and shows them in one grid
' under three layouts: site rows for the user's own site (profile "0"), site rows for all sites
' (profile "1"), and the batch master rows themselves (profile "2"). Every server call registers
' ProcessPYBReturn and HandleTimeout on _HRSCB, sets the shared _IsProcessing flag, sends one
' command, and pumps Application.DoEvents until the reply handler or the timeout clears that flag.
' Replies fill dtPayBatch (batch masters) and dtPayBatchTran (site rows, which copy pay schedule
' and payroll range from their parent batch), so batches must be loaded before sites. Adds, edits
' and status changes are sent one row at a time, and the active profile is then reloaded from the
' server.
Imports System.Data.OleDb
Imports TELTANORSystem
Imports TELTANORSystem.TELTANORStringFunctions
Imports System.Text
Imports TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations
Imports TELTANORSystem.TELTANORNetBase.TELTANORGlobal
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass
Imports TELTANORSystem.TELTANORNetBase.CoreRoutines
Imports TELTANORSystem.TELTANORConvert
Imports TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures
Imports TELTANORSystem.ModuleColors
Imports TELTANORSystem.GUI.Controls.TELTANORGridNET
Imports TELTANORSystem.Databases.PERPAY

Public Class frmPYB010
    ''' <summary>
    ''' Display words that ProcessPYBReturn puts in the status columns in place of the server codes
    ''' O, C, R and P; EnableDisableMenu0 and EnableDisableMenu1 match on these same words, so
    ''' changing a text here changes which menu items a row gets.
    ''' </summary>
    Private Const _strOpenLiteral As String = "Open"
    Private Const _strCloseLiteral As String = "Closed"
    Private Const _strReleasedLiteral As String = "Released"
    Private Const _strProcessedLiteral As String = "Processed"
    ''' <summary>
    ''' Name and caption of the unbound button column in every layout; qgrdBatches_CellContentClick
    ''' recognises the column by this name, and each row's button text is set to it after binding.
    ''' </summary>
    Private Const _strActionLiteral As String = "Action"
    ''' <summary>
    ''' Action names passed to UpdatePayBatch and UpdatePayBatchSites; each selects a branch there
    ''' that stamps a status letter (R, C or O) into the stored record, or for "Mod" copies the
    ''' edited fields into it.
    ''' </summary>
    Private Const _strReleaseLiteral As String = "Release"
    Private Const _strOpenLiteral2 As String = "Open"
    Private Const _strCloseLiteral2 As String = "Close"
    Private Const _strReOpenLiteral As String = "Reopen"
    ''' <summary>
    ''' "New" is both the status shown on rows added locally and not yet sent, and an UpdatePayBatch
    ''' action that sends a batch as an add; Save and the Open menu item look for rows whose status
    ''' still reads "New".
    ''' </summary>
    Private Const _strNewLiteral As String = "New"
    Private Const _strModLiteral As String = "Mod"
    ''' <summary>
    ''' Action that releases a batch by key, sending command 09 option 03 instead of a record
    ''' update.
    ''' </summary>
    Private Const _strGlobalReleaseLiteral As String = "Global Release"
    Private intTotalRowsSent As Integer
    ''' <summary>
    ''' Site rows of pay batches, one per batch and site; besides its own Pbs columns each row
    ''' carries PbcPaySched, PbcPayrollBeg and PbcPayrollEnd copied from the matching batch in
    ''' dtPayBatch. GetPayBatchSites replaces this field with a sorted copy, so bind to it only
    ''' after that call.
    ''' </summary>
    Dim dtPayBatchTran As New DataTable("dtPayBatchTran")
    ''' <summary>
    ''' Batch master rows; also the list behind the batch dropdown of profiles 0 and 1, through
    ''' ComboboxDesc and PbcNo. GetPayBatch replaces this field with a sorted copy after each load.
    ''' </summary>
    Public dtPayBatch As New DataTable("dtPayBatch")
    Private Shared _SearchSocket As TELTANORSocketProxy
    ''' <summary>
    ''' Set True before each command is sent and cleared by ProcessPYBReturn or HandleTimeout; the
    ''' send methods spin on it with DoEvents, so a reply path that never clears it keeps that wait
    ''' running. Being Shared, one flag serves every instance of the form.
    ''' </summary>
    Private Shared _IsProcessing As Boolean
    Private Shared _UpdateFailed As Boolean
    ''' <summary>
    ''' True after a local add or a user edit in profile 2; cleared only after a successful save,
    ''' and checked on close to offer saving.
    ''' </summary>
    Private _IsDirty As Boolean
    Private _SSManager As TELTANORStatusStripManager
    Public Event RowChanged As DataRowChangeEventHandler
    Dim booRecordExists As Boolean = False
    Private _CurrentRow As Integer = -1
    Private _CurrentYear As String
    ''' <summary>
    ''' Outcome of the last add, update or release: the send methods reset it to False, and only a
    ''' ReturnComplete reply for command 04, 05 or 09 sets it True, so a failed request or a timeout
    ''' leaves it False.
    ''' </summary>
    Private _booSaveSuccessful As Boolean
    ''' <summary>
    ''' Chooses the command SaveData sends: "1" gives 04, "2" gives 05, "3" gives 06; set to "1" on
    ''' load.
    ''' </summary>
    Private _Mode As String
    ''' <summary>
    ''' Active layout, "0", "1" or "2", tied to mnuProfile1, mnuProfile2 and mnuProfile3 and to the
    ''' saved grid settings keys frmPYB010Option0, frmPYB010Option1 and frmPYB010Option2.
    ''' </summary>
    Private _CurrentProfile As String
    ''' <summary>
    ''' Next batch number taken from the command 12 option 01 reply; GetOdometer clears it before
    ''' asking, so it is empty whenever no number came back.
    ''' </summary>
    Private _NextOdometer As String
    ''' <summary>
    ''' While True, grid value changes come from loading rather than from the user, and
    ''' qgrdBatches_CellValueChanged does not mark rows as changed.
    ''' </summary>
    Private _booLoadingOption As Boolean

    ''' <summary>
    ''' The security string for PYB010 holds one Y/N flag per profile at positions 0, 1 and 2; a
    ''' profile without Y has its menu item hidden. The checks run from profile 2 down to profile 0,
    ''' so the lowest permitted profile wins: for "YNY" the first test sets "2", the second hides
    ''' mnuProfile2, and the third overwrites with "0". If no flag is Y, _CurrentProfile stays
    ''' Nothing and the Case Else branch below loads profile 0.
    ''' </summary>
    Private Sub ucJH0010_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        If _SecuritySettings("PYB010").ToString.Substring(2, 1) <> "Y" Then
            mnuProfile3.Enabled = False
            mnuProfile3.Visible = False
        Else
            _CurrentProfile = "2"
        End If

        If _SecuritySettings("PYB010").ToString.Substring(1, 1) <> "Y" Then
            mnuProfile2.Enabled = False
            mnuProfile2.Visible = False
        Else
            _CurrentProfile = "1"
        End If

        If _SecuritySettings("PYB010").ToString.Substring(0, 1) <> "Y" Then
            mnuProfile1.Enabled = False
            mnuProfile1.Visible = False
        Else
            _CurrentProfile = "0"
        End If
        _Mode = "1"
        _CurrentYear = getFullYear(UserYear)

        ' Tables get their columns before anything fills them; GetPayBatch then runs before every
        ' profile load, so the site rows of profiles 0 and 1 find their parent batch and the batch
        ' dropdown has its list.
        SetupDataTables()
        LoadHardCodedDropDowns()
        ' The loading flag covers the first load so the value-changed events raised while the grid
        ' is built mark no row as edited.
        _booLoadingOption = True
        GetPayBatch(_MySocketProxy, UserYear)
        Select Case _CurrentProfile
            Case "1"
                LoadProfile1()
            Case "2"
                LoadProfile2()
                mnuProfile3.Checked = True
            Case Else
                LoadProfile0()
        End Select
        _booLoadingOption = False

        Me.Icon = GetTELTANORIcon("icoQSSPERRPTSELECTOR24")
        Me.tlStrpBttnSave.Image = GetTELTANORIcon("icoDISJ24").ToBitmap
        Me.tlStrpBttnSave.ToolTipText = "Save [F9]"
        Me.tlStrpBttnAdd.Image = GetTELTANORIcon("icoCREATE24").ToBitmap
        Me.tlStrpBttnAdd.ToolTipText = "Add Row"
        Me.tlStrpBttnCopy.Image = GetTELTANORIcon("icoADDROW24").ToBitmap
        Me.tlStrpBttnCopy.ToolTipText = "Batch Copy"
        Me.tlsbReport.Image = GetTELTANORIcon("icoWRITE24").ToBitmap
        Me.tlsbReport.ToolTipText = "Create Report"
        Me.tlStrpBttnPrtScreen.Image = GetTELTANORIcon("icoPRINTSCREEN24").ToBitmap
        Me.tlStrpBttnPrtScreen.ToolTipText = "Print Screen [F11]"
        Me.tlStrpBttnClose.Image = GetTELTANORIcon("icoEXITS24").ToBitmap
        Me.tlStrpBttnClose.ToolTipText = "Close Form [F12]"
        Me.tsbGridoutput.ToolTipText = "Grid Output - Shift + F11 "
        Me.tsbGridoutput.Image = GetTELTANORIcon("icoTABLE24").ToBitmap
        ' Form size is restored last, and _IsDirty is cleared at the very end so nothing done
        ' during load counts as an unsaved change.
        LoadFormDimensions()
        _IsDirty = False

    End Sub

    Private Sub LoadFormDimensions()
        ' Restores the user's saved size and position with 958 by 586 as the default size, then
        ' ValidateFormSizing checks the result against those same dimensions.
        SaveCustomSettings.LoadFormSettings(Me, 958, 586, "")
        CoreRoutines.ValidateFormSizing(Me, 958, 586, 0, 0, -1, -1, -1, -1)
    End Sub

    ''' <summary>
    ''' Columns are added by name and the grid binds to them through DataPropertyName, so a column
    ''' renamed here must also be renamed in the matching grid setup method and in ProcessPYBReturn.
    ''' Dates are DateTime columns shown with an MM/dd/yyyy format; times are strings already
    ''' formatted as HH:mm:ss, or empty.
    ''' </summary>
    Private Function SetupDataTables() As String
        With dtPayBatchTran
            .Columns.Add("PbsRefDist", Type.GetType("System.String"))
            .Columns.Add("PbsRefYear", Type.GetType("System.String"))
            .Columns.Add("PbsNo", Type.GetType("System.String"))
            .Columns.Add("PbsSite", Type.GetType("System.String"))
            .Columns.Add("PbsStatus", Type.GetType("System.String"))
            .Columns.Add("PbsBalanceFlag", Type.GetType("System.String"))
            .Columns.Add("PbsType", Type.GetType("System.String"))
            .Columns.Add("PbsDateOpen", Type.GetType("System.DateTime"))
            .Columns.Add("PbsDateClosed", Type.GetType("System.DateTime"))
            .Columns.Add("PbsDateReleased", Type.GetType("System.DateTime"))
            .Columns.Add("PbsDateProcessed", Type.GetType("System.DateTime"))
            .Columns.Add("PbsTimeOpen", Type.GetType("System.String"))
            .Columns.Add("PbsTimeClosed", Type.GetType("System.String"))
            .Columns.Add("PbsTimeReleased", Type.GetType("System.String"))
            .Columns.Add("PbsTimeProcessed", Type.GetType("System.String"))
            .Columns.Add("PbsIdOpen", Type.GetType("System.String"))
            .Columns.Add("PbsIdClosed", Type.GetType("System.String"))
            .Columns.Add("PbsIdReleased", Type.GetType("System.String"))
            .Columns.Add("PbsIdProcessed", Type.GetType("System.String"))
            .Columns.Add("PbsRecord", Type.GetType("System.String"))

            ' These three batch columns are not part of the site record; ProcessPYBReturn copies
            ' them from the parent row in dtPayBatch so the site layouts can show them read-only.
            .Columns.Add("PbcPaySched", Type.GetType("System.String"))
            .Columns.Add("PbcPayrollBeg", Type.GetType("System.String"))
            .Columns.Add("PbcPayrollEnd", Type.GetType("System.String"))
        End With

        With dtPayBatch
            .Columns.Add("PbcRefDist", Type.GetType("System.String"))
            .Columns.Add("PbcRefYear", Type.GetType("System.String"))
            .Columns.Add("PbcNo", Type.GetType("System.String"))
            .Columns.Add("PbcDesc", Type.GetType("System.String"))
            .Columns.Add("PbcPaySched", Type.GetType("System.String"))
            .Columns.Add("PbcPayrollBeg", Type.GetType("System.String"))
            .Columns.Add("PbcPayrollEnd", Type.GetType("System.String"))
            .Columns.Add("PbcStatus", Type.GetType("System.String"))
            .Columns.Add("PbcDateOpen", Type.GetType("System.DateTime"))
            .Columns.Add("PbcDateClosed", Type.GetType("System.DateTime"))
            .Columns.Add("PbcDateReleased", Type.GetType("System.DateTime"))
            .Columns.Add("PbcDateProcessed", Type.GetType("System.DateTime"))
            .Columns.Add("PbcDateMod", Type.GetType("System.DateTime"))
            .Columns.Add("PbcTimeOpen", Type.GetType("System.String"))
            .Columns.Add("PbcTimeClosed", Type.GetType("System.String"))
            .Columns.Add("PbcTimeReleased", Type.GetType("System.String"))
            .Columns.Add("PbcTimeProcessed", Type.GetType("System.String"))
            .Columns.Add("PbcTimeMod", Type.GetType("System.String"))
            .Columns.Add("PbcIdOpen", Type.GetType("System.String"))
            .Columns.Add("PbcIdClosed", Type.GetType("System.String"))
            .Columns.Add("PbcIdReleased", Type.GetType("System.String"))
            .Columns.Add("PbcIdProcessed", Type.GetType("System.String"))
            .Columns.Add("PbcIdMod", Type.GetType("System.String"))
            ' PbcRecord keeps the raw server record of the batch, and UpdatePayBatch rebuilds the
            ' record from it for close, reopen, release and modify, so fields the grid does not
            ' show go back unchanged. ComboboxDesc is "PbcNo - PbcDesc", e.g. "12 - Weekly", and
            ' is what the batch dropdown shows.
            .Columns.Add("PbcRecord", Type.GetType("System.String"))
            .Columns.Add("ComboboxDesc", Type.GetType("System.String"))
            .Columns.Add("RowChanged", Type.GetType("System.String"))
            'RowChanged values: N = unchanged data; Y = changed data; A = new data
        End With

        Return ""
    End Function

    ''' <summary>
    ''' Builds the grid layout for the active profile; any value other than "1" or "2" falls to
    ''' layout 0, the same fallback Load uses.
    ''' </summary>
    Private Function SetupGridSettings() As String

        Select Case _CurrentProfile
            Case "1"
                SetupGridSettingsOption1()
            Case "2"
                SetupGridSettingsOption2()
            Case Else
                SetupGridSettingsOption0()
        End Select

        Return ""
    End Function

    ''' <summary>
    ''' Builds the batch master layout bound directly to dtPayBatch. Columns that need an object
    ''' (combo box, button, date picker) are added first and then named by position, so the index in
    ''' each .Columns(n).Name must equal the number of columns added before it: the pay schedule
    ''' combo is the third column, index 2, and the action button is index 6. Inserting a column
    ''' earlier shifts all later indexes.
    ''' </summary>
    Private Function SetupGridSettingsOption2() As String
        Dim colPaySchedule As DataGridViewComboBoxColumn
        Dim btnAction As DataGridViewButtonColumn
        Dim colDateOpen As TELTANORDateTimePicker2Column
        Dim colDateClosed As TELTANORDateTimePicker2Column
        Dim colDateReleased As TELTANORDateTimePicker2Column
        Dim colDateProcessed As TELTANORDateTimePicker2Column
        Dim colDateMod As TELTANORDateTimePicker2Column

        ' Clearing, rebuilding and rebinding raise value-changed events; the flag keeps them from
        ' marking rows changed and is cleared at the end of this method.
        _booLoadingOption = True

        With Me.qgrdBatches
            ' Clearing the previous layout is wrapped because the grid may have no source or
            ' columns yet; any exception here is ignored and the build goes on.
            Try
                .DataSource = Nothing
                .Rows.Clear()
                .Columns.Clear()
                .ClearGrid()
            Catch ex As Exception

            End Try

            ' With generation off, only the columns built below appear; otherwise every table
            ' column, ComboboxDesc included, would get a column of its own.
            .AutoGenerateColumns = False

            'Create the columns and rows of the grid
            .Columns.Add("PbcNo", "Batch")
            .Columns("PbcNo").Width = 75

            .Columns.Add("PbcDesc", "Description")
            .Columns("PbcDesc").Width = 175

            'Pay schedule

            colPaySchedule = New DataGridViewComboBoxColumn
            ' The pay schedule dropdown lists _PayScheduleDataTable sorted by KeyCol, shows
            ' ComboDescription and stores KeyCol in PbcPaySched, so a stored schedule that is not
            ' in that table matches no item.
            Dim objBatchView = New DataView(_PayScheduleDataTable)
            objBatchView.Sort = "KeyCol asc"
            colPaySchedule.DataSource = objBatchView
            colPaySchedule.DisplayMember = "ComboDescription"
            colPaySchedule.ValueMember = "KeyCol"
            .Columns.Add(colPaySchedule)
            .Columns(2).Name = "PbcPaySched"
            .Columns("PbcPaySched").HeaderText = "Pay Schedule"
            .Columns("PbcPaySched").Width = 200

            .Columns.Add("PbcPayrollBeg", "Beginning Payroll Number")
            .Columns("PbcPayrollBeg").Width = 45
            .Columns.Add("PbcPayrollEnd", "Ending Payroll Number")
            .Columns("PbcPayrollEnd").Width = 45

            .Columns.Add("PbcStatus", "Status")
            .Columns("PbcStatus").Width = 60
            .Columns("PbcStatus").ReadOnly = True

            'Action - open/close/release part

            btnAction = New DataGridViewButtonColumn
            .Columns.Add(btnAction)
            .Columns(6).Name = _strActionLiteral
            .Columns(_strActionLiteral).HeaderText = _strActionLiteral

            'Open content
            'Date Open (PbsDateOpen)
            colDateOpen = New TELTANORDateTimePicker2Column()
            .Columns.Add(colDateOpen)
            .Columns(7).Name = "PbcDateOpen"
            .Columns("PbcDateOpen").HeaderText = "Date Open"
            .Columns("PbcDateOpen").ReadOnly = True
            .Columns("PbcDateOpen").Visible = True
            .Columns("PbcDateOpen").DefaultCellStyle.Format = "MM/dd/yyyy"

            'Time Open (PbsTimeOpen)
            .Columns.Add("PbcTimeOpen", "Time Open")
            .Columns("PbcTimeOpen").ReadOnly = True
            'ID Open (PbsIdOpen)
            .Columns.Add("PbcIdOpen", "ID Open")
            .Columns("PbcIdOpen").ReadOnly = True

            'Closed content
            'Date Closed (PbsDateClosed)
            colDateClosed = New TELTANORDateTimePicker2Column()
            .Columns.Add(colDateClosed)
            .Columns(10).Name = "PbcDateClosed"
            .Columns("PbcDateClosed").HeaderText = "Date Closed"
            .Columns("PbcDateClosed").ReadOnly = True
            .Columns("PbcDateClosed").Visible = True
            .Columns("PbcDateClosed").DefaultCellStyle.Format = "MM/dd/yyyy"
            'Time Closed (PbsTimeClosed)
            .Columns.Add("PbcTimeClosed", "Time Closed")
            .Columns("PbcTimeClosed").ReadOnly = True
            'ID Closed (PbsIdClosed)
            .Columns.Add("PbcIdClosed", "ID Closed")
            .Columns("PbcIdClosed").ReadOnly = True

            'Released content
            'Date Released (PbsDateReleased)
            colDateReleased = New TELTANORDateTimePicker2Column()
            .Columns.Add(colDateReleased)
            .Columns(13).Name = "PbcDateReleased"
            .Columns("PbcDateReleased").HeaderText = "Date Released"
            .Columns("PbcDateReleased").ReadOnly = True
            .Columns("PbcDateReleased").Visible = True
            .Columns("PbcDateReleased").DefaultCellStyle.Format = "MM/dd/yyyy"
            .Columns.Add("PbcTimeReleased", "ID Released")
            .Columns("PbcTimeReleased").ReadOnly = True
            .Columns.Add("PbcIdReleased", "Time Released")
            .Columns("PbcIdReleased").ReadOnly = True

            'Processed content
            'Date Processed (PbsDateProcessed)
            colDateProcessed = New TELTANORDateTimePicker2Column()
            .Columns.Add(colDateProcessed)
            .Columns(16).Name = "PbcDateProcessed"
            .Columns("PbcDateProcessed").HeaderText = "Date Processed"
            .Columns("PbcDateProcessed").ReadOnly = True
            .Columns("PbcDateProcessed").Visible = True
            .Columns("PbcDateProcessed").DefaultCellStyle.Format = "MM/dd/yyyy"
            'Time Processed (PbsTimeProcessed)
            .Columns.Add("PbcTimeProcessed", "Time Processed")
            .Columns("PbcTimeProcessed").ReadOnly = True
            'ID Processed (PbsIdProcessed)
            .Columns.Add("PbcIdProcessed", "ID Processed")
            .Columns("PbcIdProcessed").ReadOnly = True


            'Mod Content
            'Date Modified (PbcDateMod)
            colDateMod = New TELTANORDateTimePicker2Column()
            .Columns.Add(colDateMod)
            .Columns(19).Name = "PbcDateMod"
            .Columns("PbcDateMod").HeaderText = "Date Modded"
            .Columns("PbcDateMod").ReadOnly = True
            .Columns("PbcDateMod").Visible = True
            .Columns("PbcDateMod").DefaultCellStyle.Format = "MM/dd/yyyy"
            'Time Modified (PbcTimeMod)
            .Columns.Add("PbcTimeMod", "Time Modified")
            .Columns("PbcTimeMod").ReadOnly = True
            'ID Modified (PbcIdMod)
            .Columns.Add("PbcIdMod", "ID Modded")
            .Columns("PbcIdMod").ReadOnly = True

            .Columns.Add("PbcRecord", "PbcRecord")
            .Columns("PbcRecord").Visible = False
            .Columns.Add("RowChanged", "RowChanged")
            .Columns("RowChanged").Visible = False

            ' Bound only after all columns exist; the DataPropertyName lines that follow tie each
            ' grid column to the table column of the same name.
            .DataSource = dtPayBatch


            .Columns("PbcNo").DataPropertyName = "PbcNo"
            .Columns("PbcDesc").DataPropertyName = "PbcDesc"
            .Columns("PbcPaySched").DataPropertyName = "PbcPaySched"
            .Columns("PbcPayrollBeg").DataPropertyName = "PbcPayrollBeg"
            .Columns("PbcPayrollEnd").DataPropertyName = "PbcPayrollEnd"
            .Columns("PbcStatus").DataPropertyName = "PbcStatus"
            .Columns("PbcDateOpen").DataPropertyName = "PbcDateOpen"
            .Columns("PbcDateClosed").DataPropertyName = "PbcDateClosed"
            .Columns("PbcDateReleased").DataPropertyName = "PbcDateReleased"
            .Columns("PbcDateProcessed").DataPropertyName = "PbcDateProcessed"
            .Columns("PbcDateMod").DataPropertyName = "PbcDateMod"
            .Columns("PbcTimeOpen").DataPropertyName = "PbcTimeOpen"
            .Columns("PbcTimeClosed").DataPropertyName = "PbcTimeClosed"
            .Columns("PbcTimeReleased").DataPropertyName = "PbcTimeReleased"
            .Columns("PbcTimeProcessed").DataPropertyName = "PbcTimeProcessed"
            .Columns("PbcTimeMod").DataPropertyName = "PbcTimeMod"
            .Columns("PbcIdOpen").DataPropertyName = "PbcIdOpen"
            .Columns("PbcIdClosed").DataPropertyName = "PbcIdClosed"
            .Columns("PbcIdReleased").DataPropertyName = "PbcIdReleased"
            .Columns("PbcIdProcessed").DataPropertyName = "PbcIdProcessed"
            .Columns("PbcIdMod").DataPropertyName = "PbcIdMod"
            .Columns("PbcRecord").DataPropertyName = "PbcRecord"
            .Columns("RowChanged").DataPropertyName = "RowChanged"
            ' Restores the user's column layout saved under this profile's key; it runs after
            ' binding so it applies to the bound columns.
            SaveCustomSettings.LoadGridSettings(qgrdBatches, True, False, False, "frmPYB010Option2")

            ' Only rows present now get a read-only batch number and the button text; rows added
            ' later by tlStrpBttnAdd_Click keep PbcNo editable until the next reload, and that
            ' handler sets the button text itself.
            For i As Integer = 0 To .RowCount - 1
                .Item("PbcNo", i).ReadOnly = True
                .Item(_strActionLiteral, i).Value = _strActionLiteral
            Next
        End With

        ' Profile 2 shows every action item, including open all, release all and save, and enables
        ' batch copy; the site layouts hide those items and disable copy.
        mnuActionClose.Visible = True
        mnuActionOpen.Visible = True
        mnuActionOpenAll.Visible = True
        mnuActionRelease.Visible = True
        mnuActionReleaseAll.Visible = True
        mnuActionReOpen.Visible = True
        mnuActionSave.Visible = True
        tlStrpBttnCopy.Enabled = True
        tsmCopy.Enabled = True
        _booLoadingOption = False

        Return ""
    End Function

    ''' <summary>
    ''' Builds the site layout for the user's own site. The batch column is a dropdown over
    ''' dtPayBatch showing "PbcNo - PbcDesc" and storing PbcNo, so a site row whose batch number is
    ''' not in dtPayBatch shows no text. Columns named by index follow the add order: batch 0,
    ''' action 8, then the date pickers at 9, 12, 15 and 18, each followed by its time and ID
    ''' columns.
    ''' </summary>
    Private Function SetupGridSettingsOption0() As String
        Dim colMasterBatchNo As DataGridViewComboBoxColumn
        Dim btnAction As DataGridViewButtonColumn

        Dim colDateOpen As TELTANORDateTimePicker2Column
        Dim colDateClosed As TELTANORDateTimePicker2Column
        Dim colDateReleased As TELTANORDateTimePicker2Column
        Dim colDateProcessed As TELTANORDateTimePicker2Column

        With Me.qgrdBatches
            Try
                .DataSource = Nothing
                .Rows.Clear()
                .Columns.Clear()
                .ClearGrid()
            Catch ex As Exception

            End Try

            .AutoGenerateColumns = False

            'Batch Number
            colMasterBatchNo = New DataGridViewComboBoxColumn
            ' The dropdown reads dtPayBatch as the field holds it at this moment, so GetPayBatch
            ' must have run before this method.
            colMasterBatchNo.DataSource = dtPayBatch
            colMasterBatchNo.DisplayMember = "ComboboxDesc"
            colMasterBatchNo.ValueMember = "PbcNo"
            .Columns.Add(colMasterBatchNo)
            .Columns(0).Name = "PbsNo"
            .Columns("PbsNo").HeaderText = "Batch"
            .Columns("PbsNo").Width = 200

            'Site Number
            .Columns.Add("PbsSite", "Site")
            .Columns("PbsSite").ReadOnly = True
            .Columns("PbsSite").Width = 45


            'Pay Schedule
            .Columns.Add("PbcPaySched", "Pay Schedule")
            .Columns("PbcPaySched").ReadOnly = True
            .Columns("PbcPaySched").Width = 45

            'Payroll Begin
            .Columns.Add("PbcPayrollBeg", "Payroll Begin")
            .Columns("PbcPayrollBeg").ReadOnly = True
            .Columns("PbcPayrollBeg").Width = 45

            'Payroll End
            .Columns.Add("PbcPayrollEnd", "Payroll End")
            .Columns("PbcPayrollEnd").ReadOnly = True
            .Columns("PbcPayrollEnd").Width = 45

            'Status (PbsStatus)
            .Columns.Add("PbsStatus", "Status")
            .Columns("PbsStatus").ReadOnly = True
            .Columns("PbsStatus").Width = 60

            ' Balance flag and type are bound but hidden; they still occupy positions 6 and 7,
            ' which is why the action button sits at index 8.
            .Columns.Add("PbsBalanceFlag", "Balance Flag")
            .Columns("PbsBalanceFlag").ReadOnly = True
            .Columns("PbsBalanceFlag").Visible = False

            .Columns.Add("PbsType", "Type")
            .Columns("PbsType").ReadOnly = True
            .Columns("PbsType").Visible = False

            'Action
            btnAction = New DataGridViewButtonColumn
            .Columns.Add(btnAction)
            .Columns(8).Name = _strActionLiteral
            .Columns(_strActionLiteral).HeaderText = _strActionLiteral
            .Columns(_strActionLiteral).Width = 50

            'Open content
            'Date Open (PbsDateOpen)
            colDateOpen = New TELTANORDateTimePicker2Column()
            .Columns.Add(colDateOpen)
            .Columns(9).Name = "PbsDateOpen"
            .Columns("PbsDateOpen").HeaderText = "Date Open"
            .Columns("PbsDateOpen").ReadOnly = True
            .Columns("PbsDateOpen").Visible = True
            .Columns("PbsDateOpen").DefaultCellStyle.Format = "MM/dd/yyyy"
            .Columns("PbsDateOpen").Width = 75

            'Time Open (PbsTimeOpen)
            .Columns.Add("PbsTimeOpen", "Time Open")
            .Columns("PbsTimeOpen").ReadOnly = True
            .Columns("PbsTimeOpen").Width = 75
            'ID Open (PbsIdOpen)
            .Columns.Add("PbsIdOpen", "ID Open")
            .Columns("PbsIdOpen").ReadOnly = True
            .Columns("PbsIdOpen").Width = 75

            'Closed content
            'Date Closed (PbsDateClosed)
            colDateClosed = New TELTANORDateTimePicker2Column()
            .Columns.Add(colDateClosed)
            .Columns(12).Name = "PbsDateClosed"
            .Columns("PbsDateClosed").HeaderText = "Date Closed"
            .Columns("PbsDateClosed").ReadOnly = True
            .Columns("PbsDateClosed").Visible = True
            .Columns("PbsDateClosed").DefaultCellStyle.Format = "MM/dd/yyyy"
            .Columns("PbsDateClosed").Width = 75
            'Time Closed (PbsTimeClosed)
            .Columns.Add("PbsTimeClosed", "Time Closed")
            .Columns("PbsTimeClosed").ReadOnly = True
            .Columns("PbsTimeClosed").Width = 75
            'ID Closed (PbsIdClosed)
            .Columns.Add("PbsIdClosed", "ID Closed")
            .Columns("PbsIdClosed").ReadOnly = True
            .Columns("PbsIdClosed").Width = 75

            'Released content
            'Date Released (PbsDateReleased)
            colDateReleased = New TELTANORDateTimePicker2Column()
            .Columns.Add(colDateReleased)
            .Columns(15).Name = "PbsDateReleased"
            .Columns("PbsDateReleased").HeaderText = "Date Released"
            .Columns("PbsDateReleased").ReadOnly = True
            .Columns("PbsDateReleased").Visible = True
            .Columns("PbsDateReleased").DefaultCellStyle.Format = "MM/dd/yyyy"
            .Columns("PbsDateReleased").Width = 75
            'Time Released (PbsTimeReleased)
            .Columns.Add("PbsTimeReleased", "Time Released")
            .Columns("PbsTimeReleased").ReadOnly = True
            .Columns("PbsTimeReleased").Width = 75
            'ID Released (PbsIdReleased)
            .Columns.Add("PbsIdReleased", "ID Released")
            .Columns("PbsIdReleased").ReadOnly = True
            .Columns("PbsIdReleased").Width = 75

            'Processed content
            'Date Processed (PbsDateProcessed)
            colDateProcessed = New TELTANORDateTimePicker2Column()
            .Columns.Add(colDateProcessed)
            .Columns(18).Name = "PbsDateProcessed"
            .Columns("PbsDateProcessed").HeaderText = "Date Processed"
            .Columns("PbsDateProcessed").ReadOnly = True
            .Columns("PbsDateProcessed").Visible = True
            .Columns("PbsDateProcessed").DefaultCellStyle.Format = "MM/dd/yyyy"
            .Columns("PbsDateProcessed").Width = 75
            'Time Processed (PbsTimeProcessed)
            .Columns.Add("PbsTimeProcessed", "Time Processed")
            .Columns("PbsTimeProcessed").ReadOnly = True
            .Columns("PbsTimeProcessed").Width = 75
            'ID Processed (PbsIdProcessed)
            .Columns.Add("PbsIdProcessed", "ID Processed")
            .Columns("PbsIdProcessed").ReadOnly = True
            .Columns("PbsIdProcessed").Width = 75

            .Columns.Add("PbsRecord", "PbsRecord")
            .Columns("PbsRecord").Visible = False

            ' The grid binds to a filtered view, not the table: only rows whose PbsSite equals
            ' UserSite appear. Rows added by tlStrpBttnAdd_Click get UserSite, so they show; with
            ' UserSite "05", a row for site "07" stays in the table but is hidden.
            Dim dvEmployee As New DataView(dtPayBatchTran)
            'Use data filter to display only users current site
            dvEmployee.RowFilter = "PbsSite = '" + UserSite + "'"

            .DataSource = dvEmployee
            .Columns("PbsNo").DataPropertyName = "PbsNo"
            .Columns("PbsSite").DataPropertyName = "PbsSite"
            .Columns("PbsStatus").DataPropertyName = "PbsStatus"
            .Columns("PbsBalanceFlag").DataPropertyName = "PbsBalanceFlag"
            .Columns("PbsType").DataPropertyName = "PbsType"
            .Columns("PbsDateOpen").DataPropertyName = "PbsDateOpen"
            .Columns("PbsDateClosed").DataPropertyName = "PbsDateClosed"
            .Columns("PbsDateReleased").DataPropertyName = "PbsDateReleased"
            .Columns("PbsDateProcessed").DataPropertyName = "PbsDateProcessed"
            .Columns("PbsTimeOpen").DataPropertyName = "PbsTimeOpen"
            .Columns("PbsTimeClosed").DataPropertyName = "PbsTimeClosed"
            .Columns("PbsTimeReleased").DataPropertyName = "PbsTimeReleased"
            .Columns("PbsTimeProcessed").DataPropertyName = "PbsTimeProcessed"
            .Columns("PbsIdOpen").DataPropertyName = "PbsIdOpen"
            .Columns("PbsIdClosed").DataPropertyName = "PbsIdClosed"
            .Columns("PbsIdReleased").DataPropertyName = "PbsIdReleased"
            .Columns("PbsIdProcessed").DataPropertyName = "PbsIdProcessed"
            .Columns("PbsRecord").DataPropertyName = "PbsRecord"
            .Columns("PbcPaySched").DataPropertyName = "PbcPaySched"
            .Columns("PbcPayrollBeg").DataPropertyName = "PbcPayrollBeg"
            .Columns("PbcPayrollEnd").DataPropertyName = "PbcPayrollEnd"
            ' Each profile has its own layout key, so the three layouts keep separate column
            ' widths and order.
            SaveCustomSettings.LoadGridSettings(qgrdBatches, True, False, False, "frmPYB010Option0")

            ' Loaded rows get a fixed batch number; only rows added after this point can still
            ' have a batch picked from the dropdown.
            For i As Integer = 0 To .RowCount - 1
                .Item("PbsNo", i).ReadOnly = True
                .Item(_strActionLiteral, i).Value = _strActionLiteral
            Next
        End With

        ' Site layouts offer only single-row actions; open all, release all and save belong to
        ' batch masters and are hidden, and copy is disabled.
        mnuActionClose.Visible = True
        mnuActionOpen.Visible = True
        mnuActionOpenAll.Visible = False
        mnuActionRelease.Visible = True
        mnuActionReleaseAll.Visible = False
        mnuActionReOpen.Visible = True
        mnuActionSave.Visible = False
        tlStrpBttnCopy.Enabled = False
        tsmCopy.Enabled = False

        Return ""
    End Function

    ''' <summary>
    ''' Same as layout 0 except that the site column is a dropdown over _PayLocationDataTable and
    ''' the grid binds to the whole dtPayBatchTran, so rows of every site appear and a new row's
    ''' site can be chosen.
    ''' </summary>
    Private Function SetupGridSettingsOption1() As String

        Dim colMasterBatchNo As DataGridViewComboBoxColumn
        Dim colMasterBatchSite As DataGridViewComboBoxColumn
        Dim btnAction As DataGridViewButtonColumn

        Dim colDateOpen As TELTANORDateTimePicker2Column
        Dim colDateClosed As TELTANORDateTimePicker2Column
        Dim colDateReleased As TELTANORDateTimePicker2Column
        Dim colDateProcessed As TELTANORDateTimePicker2Column

        With Me.qgrdBatches
            Try
                .DataSource = Nothing
                .Rows.Clear()
                .Columns.Clear()
                .ClearGrid()
            Catch ex As Exception

            End Try

            .AutoGenerateColumns = False

            'Batch Number
            colMasterBatchNo = New DataGridViewComboBoxColumn
            colMasterBatchNo.DataSource = dtPayBatch
            colMasterBatchNo.DisplayMember = "ComboboxDesc"
            colMasterBatchNo.ValueMember = "PbcNo"
            .Columns.Add(colMasterBatchNo)
            .Columns(0).Name = "PbsNo"
            .Columns("PbsNo").HeaderText = "Batch"
            .Columns("PbsNo").Width = 200

            'Site
            colMasterBatchSite = New DataGridViewComboBoxColumn
            ' The site dropdown shows ComboBoxDescription and stores KeyCol in PbsSite; a row
            ' whose site is not among the KeyCol values shows blank.
            colMasterBatchSite.DataSource = _PayLocationDataTable
            colMasterBatchSite.DisplayMember = "ComboBoxDescription"
            colMasterBatchSite.ValueMember = "KeyCol"
            .Columns.Add(colMasterBatchSite)
            .Columns(1).Name = "PbsSite"
            .Columns("PbsSite").HeaderText = "Site"
            .Columns("PbsSite").Width = 200


            'Pay Schedule
            .Columns.Add("PbcPaySched", "Pay Schedule")
            .Columns("PbcPaySched").ReadOnly = True
            .Columns("PbcPaySched").Width = 45

            'Payroll Begin
            .Columns.Add("PbcPayrollBeg", "Payroll Begin")
            .Columns("PbcPayrollBeg").ReadOnly = True
            .Columns("PbcPayrollBeg").Width = 45

            'Payroll End
            .Columns.Add("PbcPayrollEnd", "Payroll End")
            .Columns("PbcPayrollEnd").ReadOnly = True
            .Columns("PbcPayrollEnd").Width = 45

            'Status (PbsStatus)
            .Columns.Add("PbsStatus", "Status")
            .Columns("PbsStatus").ReadOnly = True
            .Columns("PbsStatus").Width = 60

            .Columns.Add("PbsBalanceFlag", "Balance Flag")
            .Columns("PbsBalanceFlag").ReadOnly = True
            .Columns("PbsBalanceFlag").Visible = False

            .Columns.Add("PbsType", "Type")
            .Columns("PbsType").ReadOnly = True
            .Columns("PbsType").Visible = False

            'Action
            btnAction = New DataGridViewButtonColumn
            .Columns.Add(btnAction)
            .Columns(8).Name = _strActionLiteral
            .Columns(_strActionLiteral).HeaderText = _strActionLiteral
            .Columns(_strActionLiteral).Width = 50

            'Open content
            'Date Open (PbsDateOpen)
            colDateOpen = New TELTANORDateTimePicker2Column()
            .Columns.Add(colDateOpen)
            .Columns(9).Name = "PbsDateOpen"
            .Columns("PbsDateOpen").HeaderText = "Date Open"
            .Columns("PbsDateOpen").ReadOnly = True
            .Columns("PbsDateOpen").Visible = True
            .Columns("PbsDateOpen").DefaultCellStyle.Format = "MM/dd/yyyy"
            .Columns("PbsDateOpen").Width = 75

            'Time Open (PbsTimeOpen)
            .Columns.Add("PbsTimeOpen", "Time Open")
            .Columns("PbsTimeOpen").ReadOnly = True
            .Columns("PbsTimeOpen").Width = 75
            'ID Open (PbsIdOpen)
            .Columns.Add("PbsIdOpen", "ID Open")
            .Columns("PbsIdOpen").ReadOnly = True
            .Columns("PbsIdOpen").Width = 75

            'Closed content
            'Date Closed (PbsDateClosed)
            colDateClosed = New TELTANORDateTimePicker2Column()
            .Columns.Add(colDateClosed)
            .Columns(12).Name = "PbsDateClosed"
            .Columns("PbsDateClosed").HeaderText = "Date Closed"
            .Columns("PbsDateClosed").ReadOnly = True
            .Columns("PbsDateClosed").Visible = True
            .Columns("PbsDateClosed").DefaultCellStyle.Format = "MM/dd/yyyy"
            .Columns("PbsDateClosed").Width = 75
            'Time Closed (PbsTimeClosed)
            .Columns.Add("PbsTimeClosed", "Time Closed")
            .Columns("PbsTimeClosed").ReadOnly = True
            .Columns("PbsTimeClosed").Width = 75
            'ID Closed (PbsIdClosed)
            .Columns.Add("PbsIdClosed", "ID Closed")
            .Columns("PbsIdClosed").ReadOnly = True
            .Columns("PbsIdClosed").Width = 75

            'Released content
            'Date Released (PbsDateReleased)
            colDateReleased = New TELTANORDateTimePicker2Column()
            .Columns.Add(colDateReleased)
            .Columns(15).Name = "PbsDateReleased"
            .Columns("PbsDateReleased").HeaderText = "Date Released"
            .Columns("PbsDateReleased").ReadOnly = True
            .Columns("PbsDateReleased").Visible = True
            .Columns("PbsDateReleased").DefaultCellStyle.Format = "MM/dd/yyyy"
            .Columns("PbsDateReleased").Width = 75
            'Time Released (PbsTimeReleased)
            .Columns.Add("PbsTimeReleased", "Time Released")
            .Columns("PbsTimeReleased").ReadOnly = True
            .Columns("PbsTimeReleased").Width = 75
            'ID Released (PbsIdReleased)
            .Columns.Add("PbsIdReleased", "ID Released")
            .Columns("PbsIdReleased").ReadOnly = True
            .Columns("PbsIdReleased").Width = 75

            'Processed content
            'Date Processed (PbsDateProcessed)
            colDateProcessed = New TELTANORDateTimePicker2Column()
            .Columns.Add(colDateProcessed)
            .Columns(18).Name = "PbsDateProcessed"
            .Columns("PbsDateProcessed").HeaderText = "Date Processed"
            .Columns("PbsDateProcessed").ReadOnly = True
            .Columns("PbsDateProcessed").Visible = True
            .Columns("PbsDateProcessed").DefaultCellStyle.Format = "MM/dd/yyyy"
            .Columns("PbsDateProcessed").Width = 75
            'Time Processed (PbsTimeProcessed)
            .Columns.Add("PbsTimeProcessed", "Time Processed")
            .Columns("PbsTimeProcessed").ReadOnly = True
            .Columns("PbsTimeProcessed").Width = 75
            'ID Processed (PbsIdProcessed)
            .Columns.Add("PbsIdProcessed", "ID Processed")
            .Columns("PbsIdProcessed").ReadOnly = True
            .Columns("PbsIdProcessed").Width = 75

            .Columns.Add("PbsRecord", "PbsRecord")
            .Columns("PbsRecord").Visible = False

            ' Unfiltered binding, unlike the site-filtered view of layout 0.
            .DataSource = dtPayBatchTran
            .Columns("PbsNo").DataPropertyName = "PbsNo"
            .Columns("PbsSite").DataPropertyName = "PbsSite"
            .Columns("PbsStatus").DataPropertyName = "PbsStatus"
            .Columns("PbsBalanceFlag").DataPropertyName = "PbsBalanceFlag"
            .Columns("PbsType").DataPropertyName = "PbsType"
            .Columns("PbsDateOpen").DataPropertyName = "PbsDateOpen"
            .Columns("PbsDateClosed").DataPropertyName = "PbsDateClosed"
            .Columns("PbsDateReleased").DataPropertyName = "PbsDateReleased"
            .Columns("PbsDateProcessed").DataPropertyName = "PbsDateProcessed"
            .Columns("PbsTimeOpen").DataPropertyName = "PbsTimeOpen"
            .Columns("PbsTimeClosed").DataPropertyName = "PbsTimeClosed"
            .Columns("PbsTimeReleased").DataPropertyName = "PbsTimeReleased"
            .Columns("PbsTimeProcessed").DataPropertyName = "PbsTimeProcessed"
            .Columns("PbsIdOpen").DataPropertyName = "PbsIdOpen"
            .Columns("PbsIdClosed").DataPropertyName = "PbsIdClosed"
            .Columns("PbsIdReleased").DataPropertyName = "PbsIdReleased"
            .Columns("PbsIdProcessed").DataPropertyName = "PbsIdProcessed"
            .Columns("PbsRecord").DataPropertyName = "PbsRecord"
            .Columns("PbcPaySched").DataPropertyName = "PbcPaySched"
            .Columns("PbcPayrollBeg").DataPropertyName = "PbcPayrollBeg"
            .Columns("PbcPayrollEnd").DataPropertyName = "PbcPayrollEnd"
            SaveCustomSettings.LoadGridSettings(qgrdBatches, True, False, False, "frmPYB010Option1")

            ' Columns 0 and 1 are batch and site by position; loaded rows lock both, so they stay
            ' editable only on rows added later.
            For i As Integer = 0 To .RowCount - 1
                .Item(0, i).ReadOnly = True
                .Item(1, i).ReadOnly = True
                .Item(_strActionLiteral, i).Value = _strActionLiteral
            Next
        End With

        mnuActionClose.Visible = True
        mnuActionOpen.Visible = True
        mnuActionOpenAll.Visible = False
        mnuActionRelease.Visible = True
        mnuActionReleaseAll.Visible = False
        mnuActionReOpen.Visible = True
        mnuActionSave.Visible = False
        tlStrpBttnCopy.Enabled = False
        tsmCopy.Enabled = False

        Return ""
    End Function


    Private Sub LoadHardCodedDropDowns(Optional ByVal booUpdateSysID As Boolean = False)

    End Sub

    Private Sub tlStrpBttnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlStrpBttnClose.Click, CancelCloseF12ToolStripMenuItem.Click
        Dim messageBoxResult As DialogResult
        ' Cancel keeps the form open; Yes saves first and stays open when nothing was saved; No
        ' closes without saving.
        If _IsDirty = True Then
            messageBoxResult = MessageBox.Show("You have unsaved changes in this form. Do you want to save them before closing?", "Save Dialog", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
            If messageBoxResult = DialogResult.Cancel Then
                Exit Sub
            End If
            If messageBoxResult = DialogResult.Yes Then
                tlStrpBttnSave_Click(sender, e)
                If _IsDirty = True Then Exit Sub
            End If
        End If
        Me.Close()
    End Sub

    Public Sub ClearField()
    End Sub

    ''' <summary>
    ''' Settings are saved on every close path, including the title-bar close button; errors are
    ''' swallowed so closing never stops on them.
    ''' </summary>
    Private Sub frmPYC010_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            SaveSettings()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' When the user chose Clear Settings, the settings store is cleared and committed and nothing
    ''' from this session is saved. Otherwise the form size and the grid layout of the active
    ''' profile are stored under that profile's key and committed with UpdateSettings.
    ''' </summary>
    Private Sub SaveSettings()
        If booClearSettingsOnExit = True Then
            QSSXDSProxy.AddSettingsUpdate("", "", "", True, False)
            QSSXDSProxy.UpdateSettings()
            Exit Sub
        End If
        SaveCustomSettings.SaveFormSettings(Me, "")

        Try
            ' When _CurrentProfile is Nothing, no case matches and no grid layout is saved.
            Select Case _CurrentProfile
                Case "0"
                    SaveCustomSettings.SaveGridSettings(qgrdBatches, True, False, True, "frmPYB010Option0")
                Case "1"
                    SaveCustomSettings.SaveGridSettings(qgrdBatches, True, False, True, "frmPYB010Option1")
                Case "2"
                    SaveCustomSettings.SaveGridSettings(qgrdBatches, True, False, True, "frmPYB010Option2")
            End Select
        Catch ex As Exception
            'Error in the saving of the settings 
            '   but we do not prompt for form closure
        End Try

        QSSXDSProxy.UpdateSettings()
    End Sub

    ''' <summary>
    ''' Timeout path of every server call: it removes the three handlers so the next AddHandler does
    ''' not register them twice, and clears _IsProcessing so the waiting DoEvents loop returns.
    ''' _booSaveSuccessful stays as the caller reset it, False, so the caller treats the request as
    ''' failed.
    ''' </summary>
    Private Sub HandleTimeout(ByVal sender As Object)
        'Server timed out
        Try
            RemoveHandler _HRSCB.NotifyProcessCommand, AddressOf Me.ProcessPYBReturn
        Catch ex As Exception
        End Try
        Try
            RemoveHandler _HRSCB.NotifyReceiveComplete, AddressOf Me.ProcessPYBReturn
        Catch ex As Exception
        End Try
        Try
            RemoveHandler _HRSCB.NotifyServerTimeout, AddressOf Me.HandleTimeout
        Catch ex As Exception
        End Try
        _IsProcessing = False

        DisplayMsg("Server timed out")

    End Sub

    ''' <summary>
    ''' Runs when a reply completes or fails. Each removal has its own Try, so one failing removal
    ''' does not stop the others. Removing after every request keeps each handler registered once,
    ''' since the send methods add all three again each time.
    ''' </summary>
    Private Sub remDatabaseEventHandles()
        Try
            RemoveHandler _HRSCB.NotifyProcessCommand, AddressOf Me.ProcessPYBReturn
        Catch ex As Exception
        End Try
        Try
            RemoveHandler _HRSCB.NotifyReceiveComplete, AddressOf Me.ProcessPYBReturn
        Catch ex As Exception
        End Try
        Try
            RemoveHandler _HRSCB.NotifyServerTimeout, AddressOf Me.HandleTimeout
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Messages go to the status strip built in the constructor, so this depends on
    ''' SetUpStatusStrips having run.
    ''' </summary>
    Friend Sub DisplayMsg(ByVal msg As String)
        _SSManager.setStatusMessage(msg)
    End Sub

    Private Sub tlStrpBttnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ClearField()
    End Sub

    Private Sub tlStrpBttnPrtScreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlStrpBttnPrtScreen.Click, tsmPrintScreen.Click
        'Print Grid utility parameters 
        TELTANORFormPrinter.PrintForm(Me, True, True)
    End Sub

    ''' <summary>
    ''' The status strip manager is created right after the designer controls and before Load,
    ''' because Load's server calls and checks can post status messages.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        SetUpStatusStrips()
    End Sub

    Private Sub SetUpStatusStrips()
        _SSManager = New TELTANORStatusStripManager(Me)
        _SSManager.SetUpStatusStrips(True, True, True, False, False, True, True, True, True, _
                                     TELTANORStatusStripMode.Normal, DATA_FORM_MODE.NORMAL)
    End Sub

    ''' <summary>
    ''' Profiles 0 and 1 send site rows; profile 2 sends batch master rows according to their
    ''' RowChanged flag. Any other profile value does nothing.
    ''' </summary>
    Private Sub tlStrpBttnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlStrpBttnSave.Click, tsmSave.Click

        Select Case _CurrentProfile
            Case "0", "1"
                ' One failing New row stops the whole save before any row is sent.
                If VerifyData0() = False Then Exit Sub

                ' Only rows with status New are sent, one request per row. The profile is reloaded
                ' once, after the last row, so that the reload drops no row not yet sent.
                Dim booAdded As Boolean = False
                For i As Integer = 0 To qgrdBatches.RowCount - 1
                    If qgrdBatches.Item("PbsStatus", i).Value.ToString = _strNewLiteral Then
                        AddPayBatchSites(_MySocketProxy, i, False)
                        booAdded = booAdded Or _booSaveSuccessful
                    End If
                Next
                If booAdded Then
                    _IsDirty = False
                    Select Case _CurrentProfile
                        Case "1"
                            LoadProfile1()
                        Case Else
                            LoadProfile0()
                    End Select
                    DisplayMsg("Add Complete")
                End If
            Case "2"
                If VerifyData2(-1) = False Then
                    Exit Sub
                End If

                ' "A" rows go as adds (command 05), "Y" rows as modifications of their stored
                ' record (command 04), and "N" rows are skipped. Each call resets
                ' _booSaveSuccessful, so after the loop it holds the result of the last row sent.
                For i As Integer = 0 To qgrdBatches.RowCount - 1
                    Select Case qgrdBatches.Item("RowChanged", i).Value.ToString()
                        Case "A"
                            UpdatePayBatch(_MySocketProxy, _strNewLiteral, i)
                        Case "Y"
                            UpdatePayBatch(_MySocketProxy, _strModLiteral, i)
                        Case Else
                            'Do nothing 
                    End Select
                Next

                ' The reload replaces dtPayBatch from the server, which resets every RowChanged
                ' flag to "N".
                If _booSaveSuccessful = True Then
                    _IsDirty = False
                    LoadProfile2()
                    DisplayMsg("Update Complete")
                End If

            Case Else
                Exit Sub
        End Select

    End Sub

    ''' <summary>
    ''' Sends one M_PAY_BATCH_DEF record with the command chosen by _Mode and waits for the reply
    ''' the same way as the other send methods. Child-control validation and VerifyData must pass
    ''' first; otherwise an empty string is returned and nothing is sent.
    ''' </summary>
    Private Function SaveData(ByRef SearchSocket As TELTANORSocketProxy) As String
        If Me.ValidateChildren() = False Then
            Return ""
        End If
        If VerifyData() = False Then
            Return ""
        End If
        _booSaveSuccessful = False
        Dim UserContact As M_PAY_BATCH_DEF
        UserContact = New M_PAY_BATCH_DEF

        Dim strCommand As String = ""
        Dim strOption As String = ""
        ' Modes "1", "2" and "3" give commands 04, 05 and 06, all with option 21; any other value
        ' leaves both strings empty.
        Select Case _Mode
            Case "1"
                strCommand = "04"
                strOption = "21"
            Case "2"
                strCommand = "05"
                strOption = "21"
            Case "3"
                strCommand = "06"
                strOption = "21"
        End Select

        Dim strError As String = Nothing

        ' Caching is switched on and the cache emptied so Records() after the reply holds only
        ' this request's records.
        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()
        AddHandler _HRSCB.NotifyProcessCommand, AddressOf Me.ProcessPYBReturn
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf Me.ProcessPYBReturn
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf Me.HandleTimeout

        ' The shared socketproxy is pointed at the passed proxy and given the HRE / HRUTL /
        ' GENERAL task before the command is built from that task.
        socketproxy = SearchSocket
        socketproxy.TaskInfo = New ServerTaskInfo("HRE", "HRUTL", "GENERAL")

        Dim Cmd As ServerCommandInfo
        Cmd = New ServerCommandInfo(socketproxy.TaskInfo, strCommand, strOption, "00", "N", _
                                    UserContact.AsString(_MySocketProxy.ServerDataType))

        ' The flag is raised before sending, so a reply handled during SendCommand that clears it
        ' cannot be undone afterwards.
        _IsProcessing = True
        With socketproxy
            .CommandInfo = Cmd
            .SendCommand(.TaskInfo, .CommandInfo)
        End With
        'Wait for a response timeout 
        While _IsProcessing = True
            ' DoEvents keeps the form processing messages, including the reply events that clear
            ' _IsProcessing; the loop has no limit of its own and relies on the reply or on
            ' HandleTimeout to end it.
            Application.DoEvents()
        End While

        ' After the wait, success clears _IsDirty; messages are chosen by _Mode, and only mode "1"
        ' posts a success message.
        If _booSaveSuccessful Then

            _IsDirty = False
            Select Case _Mode
                Case "1"
                    DisplayMsg("Update Complete")
            End Select
        Else
            Select Case _Mode
                Case "1"
                    DisplayMsg("Update Failed")
                Case "2"
                    DisplayMsg("Record Add Failed")
                Case "3"
                    DisplayMsg("Record Delete Failed")
            End Select
        End If
        Return strError
    End Function

    ''' <summary>
    ''' Single reply handler for every request of this form, registered on both NotifyProcessCommand
    ''' and NotifyReceiveComplete. It dispatches on the command and option in the reply header, then
    ''' on the request status: RequestProcessSuccessful and ReturnData keep the caller waiting,
    ''' ReturnComplete reads the cached records or marks success, and RequestFailed just ends the
    ''' wait. Each ending status removes the handlers and clears _IsProcessing. A reply with a
    ''' command or option not listed here changes nothing, so the caller keeps waiting until the
    ''' timeout.
    ''' </summary>
    Private Sub ProcessPYBReturn(ByVal sender As Object, ByRef MH As TELTANORSocketProxy.MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As TELTANORSocketProxy.ServerRequestStatus)

        Dim objRow As DataRow
        Dim dteTemp As Date
        Dim varRecFound() As String = Nothing
        ' Record size and count come from the reply header; the size is passed with the cached
        ' data to SplitRecords to get one string per record.
        Dim intRecordSize As Integer = MH.strRec_Size
        Dim intNumRecs As Integer = MH.strNum_Recs
        Select Case CInt(MH.strCmd)
            Case 3
                'PAY cmd 3 option 22 get pay batch
                Select Case CInt(MH.strOption)
                    Case 22
                        Select Case CInt(MH.strStatus)
                            Case TELTANORSocketProxy.ServerRequestStatus.RequestProcessSuccessful
                                _IsProcessing = True
                            Case TELTANORSocketProxy.ServerRequestStatus.ReturnData
                                _IsProcessing = True
                            Case TELTANORSocketProxy.ServerRequestStatus.ReturnComplete
                                varRecFound = _HRSCB.Records()
                                ' A Nothing first element skips parsing and leaves the table as it
                                ' was cleared before the request.
                                If varRecFound(LBound(varRecFound)) IsNot Nothing Then
                                    Dim varRecords() As String = SplitRecords(varRecFound, intRecordSize)
                                    Dim rptMaster As M_PAY_BATCH
                                    For j = 0 To varRecords.Length - 1
                                        rptMaster = New M_PAY_BATCH
                                        rptMaster = rptMaster.FromString(varRecords(j), _MySocketProxy.ServerDataType)
                                        ' Records with a blank batch number are skipped.
                                        If Trim(rptMaster.PbcNo) <> "" Then
                                            objRow = dtPayBatch.NewRow
                                            objRow("PbcRefDist") = rptMaster.PbcRefDist
                                            objRow("PbcRefYear") = rptMaster.PbcRefYear
                                            objRow("PbcNo") = rptMaster.PbcNo
                                            objRow("PbcDesc") = rptMaster.PbcDesc
                                            objRow("PbcPaySched") = rptMaster.PbcPaySched
                                            objRow("PbcPayrollBeg") = rptMaster.PbcPayrollBeg
                                            objRow("PbcPayrollEnd") = rptMaster.PbcPayrollEnd
                                            ' Status codes become display words; a code other than
                                            ' O, C, R or P leaves PbcStatus as DBNull, which reads
                                            ' as an empty string and matches no case in
                                            ' EnableDisableMenu1.
                                            Select Case rptMaster.PbcStatus
                                                Case "O"
                                                    objRow("PbcStatus") = _strOpenLiteral
                                                Case "C"
                                                    objRow("PbcStatus") = _strCloseLiteral
                                                Case "R"
                                                    objRow("PbcStatus") = _strReleasedLiteral
                                                Case "P"
                                                    objRow("PbcStatus") = _strProcessedLiteral
                                            End Select
                                            objRow("PbcDateOpen") = rptMaster.PbcDateOpen
                                            objRow("PbcDateClosed") = rptMaster.PbcDateClosed
                                            objRow("PbcDateReleased") = rptMaster.PbcDateReleased
                                            objRow("PbcDateProcessed") = rptMaster.PbcDateProcessed
                                            objRow("PbcDateMod") = rptMaster.PbcDateMod
                                            'Format 
                                            If rptMaster.PbcTimeOpen = 0 Then
                                                ' A stored time of 0 means no time and shows empty;
                                                ' otherwise the HPTimetoStr result is taken as a
                                                ' Date and written as zero-padded hours, minutes and
                                                ' seconds, e.g. 9 h 5 min 0 s becomes "09:05:00".
                                                ' The same pattern repeats for each time field
                                                ' below.
                                                objRow("PbcTimeOpen") = ""
                                            Else
                                                dteTemp = HPTimetoStr(rptMaster.PbcTimeOpen, True)
                                                Dim strTime As String = dteTemp.Hour.ToString.PadLeft(2, "0") & ":" & dteTemp.Minute.ToString.PadLeft(2, "0") & ":" & dteTemp.Second.ToString.PadLeft(2, "0")
                                                objRow("PbcTimeOpen") = strTime
                                            End If
                                            If rptMaster.PbcTimeClosed = 0 Then
                                                objRow("PbcTimeClosed") = ""
                                            Else
                                                dteTemp = HPTimetoStr(rptMaster.PbcTimeClosed, True)
                                                Dim strTime As String = dteTemp.Hour.ToString.PadLeft(2, "0") & ":" & dteTemp.Minute.ToString.PadLeft(2, "0") & ":" & dteTemp.Second.ToString.PadLeft(2, "0")
                                                objRow("PbcTimeClosed") = strTime
                                            End If
                                            If rptMaster.PbcTimeReleased = 0 Then
                                                objRow("PbcTimeReleased") = ""
                                            Else
                                                dteTemp = HPTimetoStr(rptMaster.PbcTimeReleased, True)
                                                Dim strTime As String = dteTemp.Hour.ToString.PadLeft(2, "0") & ":" & dteTemp.Minute.ToString.PadLeft(2, "0") & ":" & dteTemp.Second.ToString.PadLeft(2, "0")
                                                objRow("PbcTimeReleased") = strTime
                                            End If
                                            If rptMaster.PbcTimeProcessed = 0 Then
                                                objRow("PbcTimeProcessed") = ""
                                            Else
                                                dteTemp = HPTimetoStr(rptMaster.PbcTimeProcessed, True)
                                                Dim strTime As String = dteTemp.Hour.ToString.PadLeft(2, "0") & ":" & dteTemp.Minute.ToString.PadLeft(2, "0") & ":" & dteTemp.Second.ToString.PadLeft(2, "0")
                                                objRow("PbcTimeProcessed") = strTime
                                            End If
                                            If rptMaster.PbcTimeMod = 0 Then
                                                objRow("PbcTimeMod") = ""
                                            Else
                                                dteTemp = HPTimetoStr(rptMaster.PbcTimeMod, True)
                                                Dim strTime As String = dteTemp.Hour.ToString.PadLeft(2, "0") & ":" & dteTemp.Minute.ToString.PadLeft(2, "0") & ":" & dteTemp.Second.ToString.PadLeft(2, "0")
                                                objRow("PbcTimeMod") = strTime
                                            End If

                                            objRow("PbcIdOpen") = rptMaster.PbcIdOpen
                                            objRow("PbcIdClosed") = rptMaster.PbcIdClosed
                                            objRow("PbcIdReleased") = rptMaster.PbcIdReleased
                                            objRow("PbcIdProcessed") = rptMaster.PbcIdProcessed
                                            objRow("PbcIdMod") = rptMaster.PbcIdMod
                                            ' The raw record is kept so UpdatePayBatch can rebuild
                                            ' it with every server field intact.
                                            objRow("PbcRecord") = varRecords(j)
                                            objRow("ComboboxDesc") = rptMaster.PbcNo & " - " & rptMaster.PbcDesc
                                            ' Loaded rows start unchanged;
                                            ' qgrdBatches_CellValueChanged later turns them to
                                            ' "Y".
                                            objRow("RowChanged") = "N"
                                            dtPayBatch.Rows.Add(objRow)
                                        End If
                                    Next
                                End If
                                _IsProcessing = False
                                ' AcceptChanges marks the new rows unchanged in the table itself;
                                ' Save decides by the RowChanged column, not by the DataRow state.
                                dtPayBatch.AcceptChanges()
                                remDatabaseEventHandles()
                                _IsProcessing = False

                            Case TELTANORSocketProxy.ServerRequestStatus.RequestFailed
                                remDatabaseEventHandles()
                                _IsProcessing = False
                        End Select
                    ' Site records for option 23 keep the raw status code and the HPTimetoStr
                    ' results as they come, and take the parent batch's pay schedule and payroll
                    ' range when a batch with that number exists.
                    Case 23
                        Select Case CInt(MH.strStatus)
                            Case TELTANORSocketProxy.ServerRequestStatus.RequestProcessSuccessful
                                _IsProcessing = True
                            Case TELTANORSocketProxy.ServerRequestStatus.ReturnData
                                _IsProcessing = True
                            Case TELTANORSocketProxy.ServerRequestStatus.ReturnComplete
                                varRecFound = _HRSCB.Records()
                                If varRecFound(LBound(varRecFound)) IsNot Nothing Then
                                    Dim varRecords() As String = SplitRecords(varRecFound, intRecordSize)
                                    Dim rptMaster As D_PAY_BATCH_SITE
                                    For j = 0 To varRecords.Length - 1
                                        rptMaster = New D_PAY_BATCH_SITE
                                        rptMaster = rptMaster.FromString(varRecords(j), _MySocketProxy.ServerDataType)
                                        objRow = dtPayBatchTran.NewRow
                                        objRow("PbsRefDist") = rptMaster.PbsRefDist
                                        objRow("PbsRefYear") = rptMaster.PbsRefYear
                                        objRow("PbsNo") = rptMaster.PbsNo
                                        objRow("PbsSite") = rptMaster.PbsSite
                                        objRow("PbsStatus") = rptMaster.PbsStatus
                                        objRow("PbsBalanceFlag") = rptMaster.PbsBalanceFlag
                                        objRow("PbsType") = rptMaster.PbsType
                                        objRow("PbsDateOpen") = rptMaster.PbsDateOpen
                                        objRow("PbsDateClosed") = rptMaster.PbsDateClosed
                                        objRow("PbsDateReleased") = rptMaster.PbsDateReleased
                                        objRow("PbsDateProcessed") = rptMaster.PbsDateProcessed

                                        objRow("PbsTimeOpen") = HPTimetoStr(rptMaster.PbsTimeOpen, True)
                                        objRow("PbsTimeClosed") = HPTimetoStr(rptMaster.PbsTimeClosed, True)
                                        objRow("PbsTimeReleased") = HPTimetoStr(rptMaster.PbsTimeReleased, True)
                                        objRow("PbsTimeProcessed") = HPTimetoStr(rptMaster.PbsTimeProcessed, True)

                                        objRow("PbsIdOpen") = rptMaster.PbsIdOpen
                                        objRow("PbsIdClosed") = rptMaster.PbsIdClosed
                                        objRow("PbsIdReleased") = rptMaster.PbsIdReleased
                                        objRow("PbsIdProcessed") = rptMaster.PbsIdProcessed
                                        objRow("PbsRecord") = varRecords(j)

                                        Dim objParent() As DataRow
                                        objParent = dtPayBatch.Select("PbcNo = " & rptMaster.PbsNo)

                                        If objParent.Length > 0 Then
                                            objRow("PbcPaySched") = objParent(0).Item("PbcPaySched")
                                            objRow("PbcPayrollBeg") = objParent(0).Item("PbcPayrollBeg")
                                            objRow("PbcPayrollEnd") = objParent(0).Item("PbcPayrollEnd")
                                        End If

                                        dtPayBatchTran.Rows.Add(objRow)

                                    Next
                                End If
                                _IsProcessing = False
                                dtPayBatchTran.AcceptChanges()
                                remDatabaseEventHandles()
                                _IsProcessing = False

                            Case TELTANORSocketProxy.ServerRequestStatus.RequestFailed
                                remDatabaseEventHandles()
                                _IsProcessing = False
                        End Select
                End Select
            ' Update (04), add (05) and release (09) replies carry no records; ReturnComplete
            ' alone sets _booSaveSuccessful, which the sender reads after its wait.
            Case 4
                'PAY cmd 4 update record
                Select Case CInt(MH.strOption)
                    Case 22
                        Select Case CInt(MH.strStatus)
                            Case TELTANORSocketProxy.ServerRequestStatus.RequestProcessSuccessful
                                _IsProcessing = True
                            Case TELTANORSocketProxy.ServerRequestStatus.ReturnData
                                _IsProcessing = True
                            Case TELTANORSocketProxy.ServerRequestStatus.ReturnComplete
                                _booSaveSuccessful = True
                                _IsProcessing = False
                                remDatabaseEventHandles()
                                _IsProcessing = False
                            Case TELTANORSocketProxy.ServerRequestStatus.RequestFailed
                                remDatabaseEventHandles()
                                _IsProcessing = False
                        End Select
                    Case 23
                        Select Case CInt(MH.strStatus)
                            Case TELTANORSocketProxy.ServerRequestStatus.RequestProcessSuccessful
                                _IsProcessing = True
                            Case TELTANORSocketProxy.ServerRequestStatus.ReturnData
                                _IsProcessing = True
                            Case TELTANORSocketProxy.ServerRequestStatus.ReturnComplete
                                _booSaveSuccessful = True
                                _IsProcessing = False
                                remDatabaseEventHandles()
                                _IsProcessing = False
                            Case TELTANORSocketProxy.ServerRequestStatus.RequestFailed
                                remDatabaseEventHandles()
                                _IsProcessing = False
                        End Select
                End Select

            Case 5
                'PAY cmd 5 add record
                Select Case CInt(MH.strOption)
                    Case 22, 23
                        Select Case CInt(MH.strStatus)
                            Case TELTANORSocketProxy.ServerRequestStatus.RequestProcessSuccessful
                                _IsProcessing = True
                            Case TELTANORSocketProxy.ServerRequestStatus.ReturnData
                                _IsProcessing = True
                            Case TELTANORSocketProxy.ServerRequestStatus.ReturnComplete
                                _booSaveSuccessful = True
                                _IsProcessing = False
                                remDatabaseEventHandles()
                                _IsProcessing = False
                            Case TELTANORSocketProxy.ServerRequestStatus.RequestFailed
                                remDatabaseEventHandles()
                                _IsProcessing = False
                        End Select
                End Select
            Case 9
                'PAY cmd 9 release batch
                Select Case CInt(MH.strOption)
                    Case 3
                        Select Case CInt(MH.strStatus)
                            Case TELTANORSocketProxy.ServerRequestStatus.RequestProcessSuccessful
                                _IsProcessing = True
                            Case TELTANORSocketProxy.ServerRequestStatus.ReturnData
                                _IsProcessing = True
                            Case TELTANORSocketProxy.ServerRequestStatus.ReturnComplete
                                _booSaveSuccessful = True
                                _IsProcessing = False
                                remDatabaseEventHandles()
                                _IsProcessing = False
                            Case TELTANORSocketProxy.ServerRequestStatus.RequestFailed
                                remDatabaseEventHandles()
                                _IsProcessing = False
                        End Select
                End Select
            ' Command 12 serves the batch-number counter (option 1) and the site list (option 2).
            Case 12
                'PAY cmd 12 - Batch Copy
                Select Case CInt(MH.strOption)
                    Case 1
                        Select Case CInt(MH.strStatus)
                            Case TELTANORSocketProxy.ServerRequestStatus.RequestProcessSuccessful
                                _IsProcessing = True
                            Case TELTANORSocketProxy.ServerRequestStatus.ReturnData
                                ' The next batch number arrives in the ReturnData message text,
                                ' not in the cached records; it is trimmed and kept for
                                ' tlStrpBttnAdd_Click.
                                _NextOdometer = Trim(strInfo)
                                _IsProcessing = True
                            Case TELTANORSocketProxy.ServerRequestStatus.ReturnComplete
                                remDatabaseEventHandles()
                                _IsProcessing = False
                            Case TELTANORSocketProxy.ServerRequestStatus.RequestFailed
                                remDatabaseEventHandles()
                                _IsProcessing = False
                        End Select
                    Case 2
                        Select Case CInt(MH.strStatus)
                            Case TELTANORSocketProxy.ServerRequestStatus.RequestProcessSuccessful
                                _IsProcessing = True
                            Case TELTANORSocketProxy.ServerRequestStatus.ReturnData
                                _IsProcessing = True
                            Case TELTANORSocketProxy.ServerRequestStatus.ReturnComplete
                                varRecFound = _HRSCB.Records()
                                If varRecFound(LBound(varRecFound)) IsNot Nothing Then
                                    Dim varRecords() As String = SplitRecords(varRecFound, intRecordSize)
                                    Dim rptMaster As D_PAY_BATCH_SITE
                                    For j = 0 To varRecords.Length - 1
                                        rptMaster = New D_PAY_BATCH_SITE
                                        rptMaster = rptMaster.FromString(varRecords(j), _MySocketProxy.ServerDataType)
                                        ' Option 2 replies fill dtPayBatchTran, which
                                        ' GetPayBatchSites cleared before sending. Blank batch
                                        ' numbers are skipped, and status codes become the display
                                        ' words that EnableDisableMenu0 matches.
                                        If Trim(rptMaster.PbsNo) <> "" Then
                                            objRow = dtPayBatchTran.NewRow
                                            objRow("PbsRefDist") = rptMaster.PbsRefDist
                                            objRow("PbsRefYear") = rptMaster.PbsRefYear
                                            objRow("PbsNo") = rptMaster.PbsNo
                                            objRow("PbsSite") = rptMaster.PbsSite
                                            Select Case rptMaster.PbsStatus
                                                Case "O"
                                                    objRow("PbsStatus") = _strOpenLiteral
                                                Case "C"
                                                    objRow("PbsStatus") = _strCloseLiteral
                                                Case "R"
                                                    objRow("PbsStatus") = _strReleasedLiteral
                                                Case "P"
                                                    objRow("PbsStatus") = _strProcessedLiteral
                                            End Select

                                            objRow("PbsBalanceFlag") = rptMaster.PbsBalanceFlag
                                            objRow("PbsType") = rptMaster.PbsType
                                            objRow("PbsDateOpen") = rptMaster.PbsDateOpen
                                            objRow("PbsDateClosed") = rptMaster.PbsDateClosed
                                            objRow("PbsDateReleased") = rptMaster.PbsDateReleased
                                            objRow("PbsDateProcessed") = rptMaster.PbsDateProcessed
                                            'Format 

                                            If rptMaster.PbsTimeOpen = 0 Then
                                                ' Same zero-means-empty rule and HH:mm:ss formatting
                                                ' as the batch times, applied to each site time
                                                ' field.
                                                objRow("PbsTimeOpen") = ""
                                            Else
                                                dteTemp = HPTimetoStr(rptMaster.PbsTimeOpen, True)
                                                Dim strTime As String = dteTemp.Hour.ToString.PadLeft(2, "0") & ":" & dteTemp.Minute.ToString.PadLeft(2, "0") & ":" & dteTemp.Second.ToString.PadLeft(2, "0")
                                                objRow("PbsTimeOpen") = strTime
                                            End If
                                            If rptMaster.PbsTimeClosed = 0 Then
                                                objRow("PbsTimeClosed") = ""
                                            Else
                                                dteTemp = HPTimetoStr(rptMaster.PbsTimeClosed, True)
                                                Dim strTime As String = dteTemp.Hour.ToString.PadLeft(2, "0") & ":" & dteTemp.Minute.ToString.PadLeft(2, "0") & ":" & dteTemp.Second.ToString.PadLeft(2, "0")
                                                objRow("PbsTimeClosed") = strTime
                                            End If
                                            If rptMaster.PbsTimeReleased = 0 Then
                                                objRow("PbsTimeReleased") = ""
                                            Else
                                                dteTemp = HPTimetoStr(rptMaster.PbsTimeReleased, True)
                                                Dim strTime As String = dteTemp.Hour.ToString.PadLeft(2, "0") & ":" & dteTemp.Minute.ToString.PadLeft(2, "0") & ":" & dteTemp.Second.ToString.PadLeft(2, "0")
                                                objRow("PbsTimeReleased") = strTime
                                            End If
                                            If rptMaster.PbsTimeProcessed = 0 Then
                                                objRow("PbsTimeProcessed") = ""
                                            Else
                                                dteTemp = HPTimetoStr(rptMaster.PbsTimeProcessed, True)
                                                Dim strTime As String = dteTemp.Hour.ToString.PadLeft(2, "0") & ":" & dteTemp.Minute.ToString.PadLeft(2, "0") & ":" & dteTemp.Second.ToString.PadLeft(2, "0")
                                                objRow("PbsTimeProcessed") = strTime
                                            End If

                                            objRow("PbsIdOpen") = rptMaster.PbsIdOpen
                                            objRow("PbsIdClosed") = rptMaster.PbsIdClosed
                                            objRow("PbsIdReleased") = rptMaster.PbsIdReleased
                                            objRow("PbsIdProcessed") = rptMaster.PbsIdProcessed
                                            objRow("PbsRecord") = varRecords(j)

                                            Dim objParent() As DataRow
                                            ' Parent lookup by quoted batch number, e.g. PbcNo =
                                            ' '12'; with no parent the three copied columns stay
                                            ' empty and the site layouts show them blank.
                                            objParent = dtPayBatch.Select("PbcNo = '" + rptMaster.PbsNo + "'")

                                            If objParent.Length > 0 Then
                                                objRow("PbcPaySched") = objParent(0).Item("PbcPaySched")
                                                objRow("PbcPayrollBeg") = objParent(0).Item("PbcPayrollBeg")
                                                objRow("PbcPayrollEnd") = objParent(0).Item("PbcPayrollEnd")
                                            End If


                                            dtPayBatchTran.Rows.Add(objRow)
                                        End If
                                    Next
                                End If
                                _IsProcessing = False
                                dtPayBatchTran.AcceptChanges()
                                remDatabaseEventHandles()
                                _IsProcessing = False
                            Case TELTANORSocketProxy.ServerRequestStatus.RequestFailed
                                remDatabaseEventHandles()
                                _IsProcessing = False
                        End Select
                End Select

        End Select
    End Sub

    ''' <summary>
    ''' Accepts any input, so SaveData's check never stops a send.
    ''' </summary>
    Private Function VerifyData() As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Checks only rows still at status "New", in grid order, and stops at the first problem with a
    ''' status message: first a missing batch number, then a missing site. Rows already on the
    ''' server are not checked.
    ''' </summary>
    Private Function VerifyData0() As Boolean
        For i = 0 To Me.qgrdBatches.RowCount - 1
            If qgrdBatches.Item("PbsStatus", i).Value.ToString() = _strNewLiteral Then
                If qgrdBatches.Item("PbsNo", i).Value.ToString() = "" Then
                    DisplayMsg("Batch Number is required.")
                    Return False
                ElseIf qgrdBatches.Item("PbsSite", i).Value.ToString() = "" Then
                    If qgrdBatches.Item("PbsSite", i).Value.ToString() = "" Then
                        DisplayMsg("Site is required.")
                        Return False
                    End If
                End If
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' intRowIndex -1 checks every grid row; any other value checks that one row. A row needs a
    ''' batch number, then a description; the first failing row posts its message and returns False.
    ''' </summary>
    Private Function VerifyData2(ByVal intRowIndex As Integer) As Boolean
        Dim intRowBegin As Integer
        Dim intRowEnd As Integer
        If intRowIndex = -1 Then
            intRowBegin = 0
            intRowEnd = qgrdBatches.RowCount - 1
        Else
            intRowBegin = intRowIndex
            intRowEnd = intRowIndex
        End If

        For i = intRowBegin To intRowEnd
            If qgrdBatches.Item("PbcNo", i).Value.ToString() = "" Then
                DisplayMsg("Batch Number is required.")
                Return False
            ElseIf qgrdBatches.Item("PbcDesc", i).Value.ToString() = "" Then
                If qgrdBatches.Item("PbcDesc", i).Value.ToString() = "" Then
                    DisplayMsg("Description is required.")
                    Return False
                End If
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Opens the batch copy dialog modally; the grid is not reloaded here when it closes.
    ''' </summary>
    Private Sub tlStrpBttnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlStrpBttnCopy.Click, tsmCopy.Click

        Dim frmPYB010Copy As New frmPYB010Copy
        frmPYB010Copy.ShowDialog()

    End Sub

    ''' <summary>
    ''' Adds a local row for the active profile with status "New"; nothing reaches the server until
    ''' Save or the Open menu item. Site rows get the user's district, year and site and an empty
    ''' batch number to be picked from the dropdown.
    ''' </summary>
    Private Sub tlStrpBttnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlStrpBttnAdd.Click, tsmAddRow.Click
        Dim objRow As DataRow
        Select Case _CurrentProfile
            Case "0"

                objRow = dtPayBatchTran.NewRow
                objRow("PbsRefDist") = UserDiNo
                objRow("PbsRefYear") = UserYear
                objRow("PbsNo") = ""
                objRow("PbsSite") = UserSite
                objRow("PbsStatus") = _strNewLiteral
                objRow("PbsBalanceFlag") = ""
                objRow("PbsType") = ""
                objRow("PbsDateOpen") = Date.MinValue
                objRow("PbsDateClosed") = Date.MinValue
                objRow("PbsDateReleased") = Date.MinValue
                objRow("PbsDateProcessed") = Date.MinValue

                ' Profile 0 stores Date.MinValue in the string time columns, so they hold that
                ' date's text form; profile 1 stores empty strings.
                objRow("PbsTimeOpen") = Date.MinValue
                objRow("PbsTimeClosed") = Date.MinValue
                objRow("PbsTimeReleased") = Date.MinValue
                objRow("PbsTimeProcessed") = Date.MinValue

                objRow("PbsIdOpen") = ""
                objRow("PbsIdClosed") = ""
                objRow("PbsIdReleased") = ""
                objRow("PbsIdProcessed") = ""
                objRow("PbsRecord") = ""

                dtPayBatchTran.Rows.Add(objRow)

            Case "1"
                objRow = dtPayBatchTran.NewRow
                objRow("PbsRefDist") = UserDiNo
                objRow("PbsRefYear") = UserYear
                objRow("PbsNo") = ""
                objRow("PbsSite") = UserSite
                objRow("PbsStatus") = _strNewLiteral
                objRow("PbsBalanceFlag") = ""
                objRow("PbsType") = ""
                objRow("PbsDateOpen") = Date.MinValue
                objRow("PbsDateClosed") = Date.MinValue
                objRow("PbsDateReleased") = Date.MinValue
                objRow("PbsDateProcessed") = Date.MinValue

                objRow("PbsTimeOpen") = ""
                objRow("PbsTimeClosed") = ""
                objRow("PbsTimeReleased") = ""
                objRow("PbsTimeProcessed") = ""

                objRow("PbsIdOpen") = ""
                objRow("PbsIdClosed") = ""
                objRow("PbsIdReleased") = ""
                objRow("PbsIdProcessed") = ""
                objRow("PbsRecord") = ""

                dtPayBatchTran.Rows.Add(objRow)
            Case "2"

                ' Profile 2 asks the server for the next batch number first; GetOdometer blocks
                ' until the reply, and if no number came the field stays empty and VerifyData2
                ' asks for one on save.
                objRow = dtPayBatch.NewRow
                objRow("PbcRefDist") = UserDiNo
                objRow("PbcRefYear") = UserYear
                objRow("PbcNo") = ""
                GetOdometer(_MySocketProxy)
                If _NextOdometer <> "" Then
                    objRow("PbcNo") = _NextOdometer
                End If
                objRow("PbcDesc") = ""
                objRow("PbcPaySched") = ""
                objRow("PbcPayrollBeg") = ""
                objRow("PbcPayrollEnd") = ""
                objRow("PbcStatus") = _strNewLiteral
                objRow("PbcDateOpen") = Date.MinValue
                objRow("PbcDateClosed") = Date.MinValue
                objRow("PbcDateReleased") = Date.MinValue
                objRow("PbcDateProcessed") = Date.MinValue
                objRow("PbcDateMod") = Date.MinValue

                objRow("PbcTimeOpen") = ""
                objRow("PbcTimeClosed") = ""
                objRow("PbcTimeReleased") = ""
                objRow("PbcTimeProcessed") = ""
                objRow("PbcTimeMod") = ""

                objRow("PbcIdOpen") = ""
                objRow("PbcIdClosed") = ""
                objRow("PbcIdReleased") = ""
                objRow("PbcIdProcessed") = ""
                objRow("PbcIdMod") = ""
                objRow("PbcRecord") = ""
                ' "A" tells Save to send this row as an add; qgrdBatches_CellValueChanged keeps
                ' "A" through later edits.
                objRow("RowChanged") = "A"

                dtPayBatch.Rows.Add(objRow)
        End Select

        ' The action column is unbound, so a new row has no button text until it is set; this sets
        ' it again on every row.
        With Me.qgrdBatches
            For i As Integer = 0 To .RowCount - 1
                .Item(_strActionLiteral, i).Value = _strActionLiteral
            Next
        End With

        _IsDirty = True

    End Sub

    ''' <summary>
    ''' Each step has its own Try so a failure in one still lets the next run; the report selector
    ''' is loaded with pyb100 before the report form is shown.
    ''' </summary>
    Private Sub tlsbReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlsbReport.Click
        Try
            frmReport.LoadSelection("pyb100")

        Catch ex As Exception
            MsgBox("problem setting up frmreport")

        End Try

        Try
            TELTANORGlobal.CloseProgress()
        Catch ex As Exception
            MsgBox("problem closing progress")

        End Try


        Try
            frmReport.Show()

        Catch ex As Exception
            MsgBox("problem doing application.run frmreport")

        End Try

    End Sub

    ''' <summary>
    ''' Any key press clears the status message.
    ''' </summary>
    Private Sub Form_Keypreview(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        DisplayMsg("")
        'KEYPRESS USED DO TURN OFF THE MESSAGE DISPLAY OF UNIT PRESSED
    End Sub

    ''' <summary>
    ''' Only sets a flag; SaveSettings acts on it when the form closes, so Yes clears the settings
    ''' at close and No cancels an earlier Yes.
    ''' </summary>
    Private Sub mnuClearSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClearSettings.Click
        Dim reply As MsgBoxResult
        Dim sbMessage As New System.Text.StringBuilder

        sbMessage.AppendLine("This action will delete all your custom settings for this application.")
        sbMessage.AppendLine("Are you sure you want to proceed?")

        reply = MsgBox(sbMessage.ToString(), MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, _
                       "Confirm Settings Deletion")
        If reply = MsgBoxResult.Yes Then
            booClearSettingsOnExit = True
        Else
            booClearSettingsOnExit = False
        End If

    End Sub

    Private Sub tsbSaveAndNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Add and the toolbar save button follow value, while tsmSave is always disabled by this
    ''' method.
    ''' </summary>
    Private Function DisableEnableRuleButtons(ByVal value As Boolean) As String
        tsmAddRow.Enabled = value
        tlStrpBttnAdd.Enabled = value
        tlStrpBttnSave.Enabled = value
        tsmSave.Enabled = False
        Return ""
    End Function

    Private Sub tsbGridoutput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbGridoutput.Click, tsmPrintGrid.Click

        qgrdBatches.OutputGrid()

    End Sub

    ''' <summary>
    ''' Requests the next batch number for the user's district and year. The key is the district
    ''' padded to three digits, then the full year from getFullYear, then "PB"; district "7" gives
    ''' "007", the year, and "PB". It goes as command 12 option 01, and the reply handler stores the
    ''' number in _NextOdometer.
    ''' </summary>
    Public Function GetOdometer(ByRef SearchSocket As TELTANORSocketProxy) As String
        Dim strError As String = Nothing
        ' Cleared before sending so a failed or timed-out request leaves it empty instead of
        ' repeating the previous number.
        _NextOdometer = ""

        'PBx tbl id 
        Dim strSearch As String = ""
        strSearch = UserDiNo.PadLeft(3, "0")
        strSearch = strSearch & getFullYear(UserYear) & "PB"  'get pay batch odometer
        'Set up for receiving server data

        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()
        AddHandler _HRSCB.NotifyProcessCommand, AddressOf Me.ProcessPYBReturn
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf Me.ProcessPYBReturn
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf Me.HandleTimeout

        socketproxy = SearchSocket
        socketproxy.TaskInfo = New ServerTaskInfo("HRE", "HRUTL", "GENERAL")
        Dim Cmd As ServerCommandInfo
        Cmd = New ServerCommandInfo(socketproxy.TaskInfo, "12", "01", "00", "N", strSearch)

        _IsProcessing = True
        With socketproxy
            .CommandInfo = Cmd
            .SendCommand(.TaskInfo, .CommandInfo)
        End With
        'Wait for a response timeout 
        While _IsProcessing = True
            Application.DoEvents()
        End While

        Return strError
    End Function

    ''' <summary>
    ''' Reloads every site row for the district and the given year with command 12 option 02; the
    ''' key is the three-digit district followed by the full year.
    ''' </summary>
    Public Function GetPayBatchSites(ByRef SearchSocket As TELTANORSocketProxy, ByVal strFiscalYear As String) As String
        Dim strError As String = Nothing
        ' Cleared first because the reply handler only appends rows.
        dtPayBatchTran.Rows.Clear()


        'PBx tbl id 
        Dim strSearch As String = ""
        strSearch = UserDiNo.PadLeft(3, "0")
        strSearch = strSearch & getFullYear(strFiscalYear)
        'Set up for receiving server data

        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()
        AddHandler _HRSCB.NotifyProcessCommand, AddressOf Me.ProcessPYBReturn
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf Me.ProcessPYBReturn
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf Me.HandleTimeout

        socketproxy = SearchSocket
        socketproxy.TaskInfo = New ServerTaskInfo("HRE", "HRUTL", "GENERAL")
        Dim Cmd As ServerCommandInfo
        Cmd = New ServerCommandInfo(socketproxy.TaskInfo, "12", "02", "00", "N", strSearch)

        _IsProcessing = True
        With socketproxy
            .CommandInfo = Cmd
            .SendCommand(.TaskInfo, .CommandInfo)
        End With
        'Wait for a response timeout 
        While _IsProcessing = True
            Application.DoEvents()
        End While

        ' After the wait the rows are sorted by site and then batch number as text, so "10" comes
        ' before "9". ToTable makes a new table and the field now points to it; the grid setups
        ' that follow bind to this new table.
        Dim newDataView As DataView
        newDataView = New DataView(dtPayBatchTran)
        newDataView.Sort = "PbsSite, PbsNo asc"
        dtPayBatchTran = newDataView.ToTable()
        dtPayBatchTran.AcceptChanges()

        Return strError
    End Function

    ''' <summary>
    ''' Reloads every batch master for the district and year with command 03 option 22, using the
    ''' same key shape as GetPayBatchSites.
    ''' </summary>
    Public Function GetPayBatch(ByRef SearchSocket As TELTANORSocketProxy, ByVal strFiscalYear As String) As String
        Dim strError As String = Nothing
        ' Existing rows are dropped first since the reply handler appends without checking for
        ' duplicates.
        dtPayBatch.Rows.Clear()
        'PBx tbl id 
        Dim strSearch As String = ""
        strSearch = UserDiNo.PadLeft(3, "0")
        strSearch = strSearch & getFullYear(strFiscalYear)
        'Set up for receiving server data

        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()
        AddHandler _HRSCB.NotifyProcessCommand, AddressOf Me.ProcessPYBReturn
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf Me.ProcessPYBReturn
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf Me.HandleTimeout

        socketproxy = SearchSocket
        socketproxy.TaskInfo = New ServerTaskInfo("HRE", "HRUTL", "GENERAL")
        Dim Cmd As ServerCommandInfo
        Cmd = New ServerCommandInfo(socketproxy.TaskInfo, "03", "22", "00", "N", strSearch)

        _IsProcessing = True
        With socketproxy
            .CommandInfo = Cmd
            .SendCommand(.TaskInfo, .CommandInfo)
        End With
        'Wait for a response timeout 
        While _IsProcessing = True
            Application.DoEvents()
        End While

        ' Sorted by PbcNo as text, e.g. "100" before "20"; the field is replaced by the sorted
        ' copy, and the batch dropdowns and SetupGridSettingsOption2 bind whatever this field
        ' holds when they run.
        Dim newDataView As DataView
        newDataView = New DataView(dtPayBatch)
        newDataView.Sort = "PbcNo asc"
        dtPayBatch = newDataView.ToTable()
        dtPayBatch.AcceptChanges()
        Return strError
    End Function

    ''' <summary>
    ''' Sends one new site row, taken from grid row intRow, as an add. The record repeats batch,
    ''' district, year and site in its numbered fields (PbsNo2, PbsRefDist2 and PbsRefDist3, and so
    ''' on), each filled with the same value, and carries status "O", so the site row is created
    ''' open.
    ''' </summary>
    Public Function AddPayBatchSites(ByRef SearchSocket As TELTANORSocketProxy, ByVal intRow As Integer, Optional ByVal booReload As Boolean = True) As String
        Dim strError As String = Nothing
        Dim strSearch As String = ""

        Dim MasterFile As D_PAY_BATCH_SITE
        MasterFile = New D_PAY_BATCH_SITE
        MasterFile.PbsNo = qgrdBatches.Item("PbsNo", intRow).Value.ToString
        MasterFile.PbsNo2 = qgrdBatches.Item("PbsNo", intRow).Value.ToString
        MasterFile.PbsRefDist = UserDiNo
        MasterFile.PbsRefDist2 = UserDiNo
        MasterFile.PbsRefDist3 = UserDiNo
        MasterFile.PbsRefYear = UserYear
        MasterFile.PbsRefYear2 = UserYear
        MasterFile.PbsRefYear3 = UserYear
        MasterFile.PbsSite = qgrdBatches.Item("PbsSite", intRow).Value.ToString
        MasterFile.PbsSite3 = qgrdBatches.Item("PbsSite", intRow).Value.ToString
        MasterFile.PbsStatus = "O"

        strSearch = MasterFile.AsString(_MySocketProxy.ServerDataType)

        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()
        AddHandler _HRSCB.NotifyProcessCommand, AddressOf Me.ProcessPYBReturn
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf Me.ProcessPYBReturn
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf Me.HandleTimeout

        socketproxy = SearchSocket
        socketproxy.TaskInfo = New ServerTaskInfo("HRE", "HRUTL", "GENERAL")
        Dim Cmd As ServerCommandInfo
        ' Command 05 option 23 is the site add; its ReturnComplete reply, handled in
        ' ProcessPYBReturn's command 5 case, sets _booSaveSuccessful.
        Cmd = New ServerCommandInfo(socketproxy.TaskInfo, "05", "23", "00", "N", strSearch)
        ' Reset just before sending so only this request's reply can set it.
        _booSaveSuccessful = False
        _IsProcessing = True
        With socketproxy
            .CommandInfo = Cmd
            .SendCommand(.TaskInfo, .CommandInfo)
        End With
        'Wait for a response timeout 
        While _IsProcessing = True
            Application.DoEvents()
        End While

        ' On success the whole profile is reloaded from the server, which rebuilds the grid and
        ' its row indexes. Save reloads once itself, after its last row.
        If _booSaveSuccessful AndAlso booReload Then
            Select Case _CurrentProfile
                Case "1"
                    LoadProfile1()
                Case Else
                    LoadProfile0()
            End Select
            DisplayMsg("Add Complete")
        End If
        Return strError
    End Function

    ''' <summary>
    ''' Sends one batch master change for grid row intRowIndex; strStatus picks the record and
    ''' command. Close, reopen, release and modify start from the stored PbcRecord, change the
    ''' status or the editable fields, and prefix the record with the action letter and nine spaces,
    ''' a ten-character header such as "C" plus nine spaces for close; these go as command 04 option
    ''' 22. "Open" and "New" build a fresh record from the grid with status O and send it without
    ''' prefix as command 05 option 22.
    ''' </summary>
    Public Function UpdatePayBatch(ByRef SearchSocket As TELTANORSocketProxy, ByVal strStatus As String, ByVal intRowIndex As Integer) As String
        Dim strError As String = Nothing
        Dim strSearch As String = ""

        Dim MasterFile As M_PAY_BATCH
        MasterFile = New M_PAY_BATCH

        Dim strCommand As String = ""
        Dim strOption As String = ""
        Select Case strStatus
            Case _strModLiteral
                MasterFile = MasterFile.FromString(qgrdBatches.Item("PbcRecord", intRowIndex).Value.ToString, _MySocketProxy.ServerDataType)
                MasterFile.PbcDesc = qgrdBatches.Item("PbcDesc", intRowIndex).Value.ToString
                MasterFile.PbcPayrollBeg = qgrdBatches.Item("PbcPayrollBeg", intRowIndex).Value.ToString
                MasterFile.PbcPayrollEnd = qgrdBatches.Item("PbcPayrollEnd", intRowIndex).Value.ToString
                MasterFile.PbcPaySched = qgrdBatches.Item("PbcPaySched", intRowIndex).Value.ToString()
                ' "M" marks a modify; unlike close, reopen and release, the status stays as stored
                ' while description, payroll range and pay schedule come from the grid.
                strSearch = "M" & Space(9) & MasterFile.AsString(_MySocketProxy.ServerDataType)
                strCommand = "04" 'Updating record 
                strOption = "22"

            Case _strCloseLiteral2

                MasterFile = MasterFile.FromString(qgrdBatches.Item("PbcRecord", intRowIndex).Value.ToString, _MySocketProxy.ServerDataType)
                MasterFile.PbcStatus = "C"
                strSearch = "C" & Space(9) & MasterFile.AsString(_MySocketProxy.ServerDataType)
                strCommand = "04" 'Updating record 
                strOption = "22"
            Case _strReOpenLiteral
                MasterFile = MasterFile.FromString(qgrdBatches.Item("PbcRecord", intRowIndex).Value.ToString, _MySocketProxy.ServerDataType)
                MasterFile.PbcStatus = "O"
                strSearch = "O" & Space(9) & MasterFile.AsString(_MySocketProxy.ServerDataType)
                strCommand = "04" 'Updating record 
                strOption = "22"
            Case _strReleaseLiteral
                MasterFile = MasterFile.FromString(qgrdBatches.Item("PbcRecord", intRowIndex).Value.ToString, _MySocketProxy.ServerDataType)
                MasterFile.PbcStatus = "R"
                strSearch = "R" & Space(9) & MasterFile.AsString(_MySocketProxy.ServerDataType)
                strCommand = "04" 'Updating record 
                strOption = "22"
            Case "Open", _strNewLiteral
                MasterFile.PbcRefDist = UserDiNo
                MasterFile.PbcRefYear = UserYear
                MasterFile.PbcStatus = "O"
                MasterFile.PbcNo = qgrdBatches.Item("PbcNo", intRowIndex).Value.ToString
                MasterFile.PbcDesc = qgrdBatches.Item("PbcDesc", intRowIndex).Value.ToString
                MasterFile.PbcPayrollBeg = qgrdBatches.Item("PbcPayrollBeg", intRowIndex).Value.ToString
                MasterFile.PbcPayrollEnd = qgrdBatches.Item("PbcPayrollEnd", intRowIndex).Value.ToString
                MasterFile.PbcPaySched = qgrdBatches.Item("PbcPaySched", intRowIndex).Value.ToString()

                strSearch = MasterFile.AsString(_MySocketProxy.ServerDataType)
                strCommand = "05" 'Adding record
                strOption = "22"
            Case _strGlobalReleaseLiteral
                ' The key is the three-digit district, the full year and the batch number, e.g.
                ' "007", then the year, then "12"; it goes as command 09 option 03.
                strSearch = UserDiNo.PadLeft(3, "0")
                strSearch += getFullYear(UserYear)
                strSearch += qgrdBatches.Item("PbcNo", intRowIndex).Value.ToString()
                strCommand = "09" 'Releasing batch
                strOption = "03"

        End Select

        ' Same blocking send as the other methods; the reply for command 04, 05 or 09 sets
        ' _booSaveSuccessful, and the caller decides whether to reload.
        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()
        AddHandler _HRSCB.NotifyProcessCommand, AddressOf Me.ProcessPYBReturn
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf Me.ProcessPYBReturn
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf Me.HandleTimeout

        socketproxy = SearchSocket
        socketproxy.TaskInfo = New ServerTaskInfo("HRE", "HRUTL", "GENERAL")
        Dim Cmd As ServerCommandInfo
        Cmd = New ServerCommandInfo(socketproxy.TaskInfo, strCommand, strOption, "00", "N", strSearch)
        _booSaveSuccessful = False
        _IsProcessing = True
        With socketproxy
            .CommandInfo = Cmd
            .SendCommand(.TaskInfo, .CommandInfo)
        End With
        'Wait for a response timeout 
        While _IsProcessing = True
            Application.DoEvents()
        End While

        ' Only success posts a message; callers read _booSaveSuccessful to decide on reloading.
        If _booSaveSuccessful Then
            DisplayMsg("Update Complete")
        End If
        Return strError
    End Function

    ''' <summary>
    ''' Changes the status of one site row: the grid row given by qgrdBatches.RowIndex is rebuilt
    ''' from its stored PbsRecord, its status set to C, O or R, and the record prefixed with that
    ''' letter and nine spaces; it goes as command 04 option 23. On success the active site profile
    ''' is reloaded here, so callers do not reload.
    ''' </summary>
    Public Function UpdatePayBatchSites(ByRef SearchSocket As TELTANORSocketProxy, ByVal strStatus As String) As String
        Dim strError As String = Nothing
        Dim strSearch As String = ""
        Dim MasterFile As D_PAY_BATCH_SITE
        MasterFile = New D_PAY_BATCH_SITE

        Select Case strStatus
            Case _strCloseLiteral2
                MasterFile = MasterFile.FromString(qgrdBatches.Item("PbsRecord", qgrdBatches.RowIndex).Value.ToString, _MySocketProxy.ServerDataType)
                MasterFile.PbsStatus = "C"
                strSearch = "C" & Space(9) & MasterFile.AsString(_MySocketProxy.ServerDataType)
            Case _strReOpenLiteral
                MasterFile = MasterFile.FromString(qgrdBatches.Item("PbsRecord", qgrdBatches.RowIndex).Value.ToString, _MySocketProxy.ServerDataType)
                MasterFile.PbsStatus = "O"
                strSearch = "O" & Space(9) & MasterFile.AsString(_MySocketProxy.ServerDataType)
            Case _strReleaseLiteral
                MasterFile = MasterFile.FromString(qgrdBatches.Item("PbsRecord", qgrdBatches.RowIndex).Value.ToString, _MySocketProxy.ServerDataType)
                MasterFile.PbsStatus = "R"
                strSearch = "R" & Space(9) & MasterFile.AsString(_MySocketProxy.ServerDataType)
        End Select

        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        _HRSCB.ResetRecords()
        AddHandler _HRSCB.NotifyProcessCommand, AddressOf Me.ProcessPYBReturn
        AddHandler _HRSCB.NotifyReceiveComplete, AddressOf Me.ProcessPYBReturn
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf Me.HandleTimeout

        socketproxy = SearchSocket
        socketproxy.TaskInfo = New ServerTaskInfo("HRE", "HRUTL", "GENERAL")
        Dim Cmd As ServerCommandInfo

        Cmd = New ServerCommandInfo(socketproxy.TaskInfo, "04", "23", "00", "N", strSearch)
        _booSaveSuccessful = False
        _IsProcessing = True
        With socketproxy
            .CommandInfo = Cmd
            .SendCommand(.TaskInfo, .CommandInfo)
        End With
        'Wait for a response timeout 
        While _IsProcessing = True
            Application.DoEvents()
        End While

        ' The reload rebuilds the grid from the server, replacing the row the action was taken on.
        If _booSaveSuccessful Then
            Select Case _CurrentProfile
                Case "1"
                    LoadProfile1()
                Case Else
                    LoadProfile0()
            End Select
            DisplayMsg("Update Complete")
        End If
        Return strError
    End Function

    ''' <summary>
    ''' Handles clicks on the action button column. The context menu is first set up for the clicked
    ''' row's status, then shown just below the button, at the cell's left edge plus the grid's Left
    ''' and at the cell's bottom edge.
    ''' </summary>
    Private Sub qgrdBatches_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
        Handles qgrdBatches.CellContentClick
        If (qgrdBatches.Columns(e.ColumnIndex).Name = _strActionLiteral) OrElse _
            (qgrdBatches.Columns(e.ColumnIndex).Name = _strReleaseLiteral) Then
            Try
                ' Pending edits are validated first; errors are ignored so the menu still opens.
                ValidateChildren()
            Catch ex As Exception
            End Try
            Select Case qgrdBatches.Columns(e.ColumnIndex).Name
                Case _strActionLiteral
                    Dim intLeft As Integer
                    Dim intBottom As Integer

                    Select Case _CurrentProfile
                        Case "0", "1"
                            ' Site layouts read PbsStatus and the batch layout reads PbcStatus;
                            ' both hold the display words set on load or "New" for local rows.
                            EnableDisableMenu0(qgrdBatches.Item("PbsStatus", e.RowIndex).Value.ToString)
                        Case "2"
                            EnableDisableMenu1(qgrdBatches.Item("PbcStatus", e.RowIndex).Value.ToString)
                    End Select

                    intLeft = qgrdBatches.GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, False).Left + qgrdBatches.Left
                    intBottom = qgrdBatches.GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, False).Bottom
                    mnuActionContextMenu.Show(qgrdBatches, intLeft, intBottom)

                Case _strReleaseLiteral
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Status-to-menu table for site rows: Closed allows release and reopen, Open allows release
    ''' and close, New allows only open, Processed allows nothing, Released allows only reopen. A
    ''' status matching none of these leaves the items as the previous click set them.
    ''' </summary>
    Private Function EnableDisableMenu0(ByVal strStatus As String) As String
        Select Case strStatus
            Case _strCloseLiteral
                mnuActionRelease.Enabled = True
                mnuActionReOpen.Enabled = True
                mnuActionClose.Enabled = False
                mnuActionOpen.Enabled = False
            Case "Open"
                mnuActionRelease.Enabled = True
                mnuActionReOpen.Enabled = False
                mnuActionClose.Enabled = True
                mnuActionOpen.Enabled = False
            Case _strNewLiteral
                mnuActionRelease.Enabled = False
                mnuActionReOpen.Enabled = False
                mnuActionClose.Enabled = False
                mnuActionOpen.Enabled = True
            Case _strProcessedLiteral
                mnuActionRelease.Enabled = False
                mnuActionReOpen.Enabled = False
                mnuActionClose.Enabled = False
                mnuActionOpen.Enabled = False
            Case _strReleasedLiteral
                mnuActionRelease.Enabled = False
                mnuActionReOpen.Enabled = True
                mnuActionClose.Enabled = False
                mnuActionOpen.Enabled = False

        End Select
        Return ""
    End Function


    ''' <summary>
    ''' Same table for batch masters, with release all enabled only for Open and Closed batches.
    ''' </summary>
    Private Function EnableDisableMenu1(ByVal strStatus As String) As String
        Select Case strStatus
            Case _strCloseLiteral
                mnuActionRelease.Enabled = True
                mnuActionReOpen.Enabled = True
                mnuActionClose.Enabled = False
                mnuActionOpen.Enabled = False
                mnuActionReleaseAll.Enabled = True
            Case "Open"
                mnuActionRelease.Enabled = True
                mnuActionReOpen.Enabled = False
                mnuActionClose.Enabled = True
                mnuActionOpen.Enabled = False
                mnuActionReleaseAll.Enabled = True
            Case _strNewLiteral
                mnuActionRelease.Enabled = False
                mnuActionReOpen.Enabled = False
                mnuActionClose.Enabled = False
                mnuActionOpen.Enabled = True
                mnuActionReleaseAll.Enabled = False
            Case _strProcessedLiteral
                mnuActionRelease.Enabled = False
                mnuActionReOpen.Enabled = False
                mnuActionClose.Enabled = False
                mnuActionOpen.Enabled = False
                mnuActionReleaseAll.Enabled = False
            Case _strReleasedLiteral
                mnuActionRelease.Enabled = False
                mnuActionReOpen.Enabled = True
                mnuActionClose.Enabled = False
                mnuActionOpen.Enabled = False
                mnuActionReleaseAll.Enabled = False
        End Select
        Return ""
    End Function

    ''' <summary>
    ''' Profiles 0 and 1 send the current cell's row only while it is still New, and
    ''' AddPayBatchSites reloads the profile itself on success. Profile 2 checks just the row given
    ''' by RowIndex, sends it as an add through UpdatePayBatch with "Open", and reloads on success.
    ''' </summary>
    Private Sub mnuActionOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuActionOpen.Click

        Select Case _CurrentProfile
            Case "0", "1"
                VerifyData0()

                If qgrdBatches.Item("PbsStatus", qgrdBatches.CurrentCell.RowIndex).Value.ToString() = _strNewLiteral Then
                    AddPayBatchSites(_MySocketProxy, qgrdBatches.CurrentCell.RowIndex)

                End If
            Case "2"
                If VerifyData2(qgrdBatches.RowIndex) = False Then
                    Exit Sub
                End If

                UpdatePayBatch(_MySocketProxy, "Open", qgrdBatches.RowIndex)

                If _booSaveSuccessful = True Then
                    LoadProfile2()
                    DisplayMsg("Update Complete")
                End If
            Case Else
                Exit Sub

        End Select

    End Sub

    ''' <summary>
    ''' Site layouts go through UpdatePayBatchSites, which reloads on its own; the batch layout
    ''' sends a close for the row and reloads only when the server confirmed it.
    ''' </summary>
    Private Sub mnuActionClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuActionClose.Click
        Select Case _CurrentProfile
            Case "0", "1"
                UpdatePayBatchSites(_MySocketProxy, _strCloseLiteral2)
            Case "2"

                UpdatePayBatch(_MySocketProxy, _strCloseLiteral2, qgrdBatches.RowIndex)
                If _booSaveSuccessful = True Then
                    LoadProfile2()
                    DisplayMsg("Update Complete")
                End If
            Case Else
                Exit Sub
        End Select

    End Sub
    ''' <summary>
    ''' Reopen stamps status O; same split between site and batch layouts as close.
    ''' </summary>
    Private Sub mnuActionReOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuActionReOpen.Click

        Select Case _CurrentProfile
            Case "0", "1"
                UpdatePayBatchSites(_MySocketProxy, _strReOpenLiteral)
            Case "2"

                UpdatePayBatch(_MySocketProxy, _strReOpenLiteral, qgrdBatches.RowIndex)


                If _booSaveSuccessful = True Then
                    LoadProfile2()
                    DisplayMsg("Update Complete")
                End If
            Case Else
                Exit Sub
        End Select


    End Sub
    ''' <summary>
    ''' Release stamps status R; same split between site and batch layouts as close.
    ''' </summary>
    Private Sub mnuActionRelease_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuActionRelease.Click
        Select Case _CurrentProfile
            Case "0", "1"
                UpdatePayBatchSites(_MySocketProxy, _strReleaseLiteral)
            Case "2"

                UpdatePayBatch(_MySocketProxy, _strReleaseLiteral, qgrdBatches.RowIndex)

                If _booSaveSuccessful = True Then
                    LoadProfile2()
                    DisplayMsg("Update Complete")
                End If
            Case Else
                Exit Sub
        End Select

    End Sub

    ''' <summary>
    ''' Saves the single row at RowIndex as a modification; the item is only shown in profile 2, and
    ''' other profiles do nothing here.
    ''' </summary>
    Private Sub mnuActionSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuActionSave.Click
        Select Case _CurrentProfile
            Case "2"
                If VerifyData2(qgrdBatches.RowIndex) = False Then
                    Exit Sub
                End If

                UpdatePayBatch(_MySocketProxy, _strModLiteral, qgrdBatches.RowIndex)

                If _booSaveSuccessful = True Then
                    LoadProfile2()
                    DisplayMsg("Update Complete")
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Switches to profile 0 when its item is not checked. The outgoing profile's layout is saved
    ''' under its own key and its item unchecked before the grid is rebuilt; LoadProfile0 then
    ''' checks mnuProfile1. If profile 0 is already active nothing happens.
    ''' </summary>
    Private Sub mnuProfile1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuProfile1.Click

        If Not mnuProfile1.Checked Then


            Select Case _CurrentProfile
                Case "0"
                    Exit Sub
                Case "1"
                    SaveCustomSettings.SaveGridSettings(qgrdBatches, True, False, True, "frmPYB010Option1")
                    mnuProfile2.Checked = False
                    _CurrentProfile = "0"
                Case "2"
                    SaveCustomSettings.SaveGridSettings(qgrdBatches, True, False, True, "frmPYB010Option2")
                    mnuProfile3.Checked = False
                    _CurrentProfile = "0"
            End Select

            LoadProfile0()
        End If
    End Sub

    ''' <summary>
    ''' Switches to profile 1 the same way, saving the outgoing layout first; if profile 1 is
    ''' already active its item is marked checked again and the grid is left as is.
    ''' </summary>
    Private Sub mnuProfile2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuProfile2.Click

        If Not mnuProfile2.Checked Then

            Select Case _CurrentProfile
                Case "0"
                    SaveCustomSettings.SaveGridSettings(qgrdBatches, True, False, True, "frmPYB010Option0")
                    mnuProfile1.Checked = False
                    _CurrentProfile = "1"
                Case "1"
                    mnuProfile2.Checked = True
                    Exit Sub
                Case "2"
                    SaveCustomSettings.SaveGridSettings(qgrdBatches, True, False, True, "frmPYB010Option2")
                    mnuProfile3.Checked = False
                    _CurrentProfile = "1"

            End Select
            LoadProfile1()

        End If
    End Sub


    ''' <summary>
    ''' Switches to profile 2 the same way; if profile 2 is already active its item is marked
    ''' checked again and nothing is reloaded.
    ''' </summary>
    Private Sub mnuProfile3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuProfile3.Click
        If Not mnuProfile3.Checked Then
            Select Case _CurrentProfile
                Case "0"
                    SaveCustomSettings.SaveGridSettings(qgrdBatches, True, False, True, "frmPYB010Option0")
                    mnuProfile1.Checked = False
                    _CurrentProfile = "2"
                Case "1"
                    SaveCustomSettings.SaveGridSettings(qgrdBatches, True, False, True, "frmPYB010Option1")
                    mnuProfile2.Checked = False
                    _CurrentProfile = "2"
                Case "2"
                    mnuProfile3.Checked = True
                    Exit Sub

            End Select
            LoadProfile2()
        End If
    End Sub


    ''' <summary>
    ''' Reloads site rows and rebuilds the own-site layout. dtPayBatch is not fetched again, so the
    ''' batch dropdown and the copied pay schedules use the batches loaded earlier.
    ''' </summary>
    Private Function LoadProfile0() As String
        GetPayBatchSites(_MySocketProxy, UserYear)
        mnuProfile1.Checked = True
        SetupGridSettingsOption0()
        Return ""

    End Function

    ''' <summary>
    ''' Reloads site rows and rebuilds the all-sites layout, again using the batches already in
    ''' dtPayBatch.
    ''' </summary>
    Private Function LoadProfile1() As String
        GetPayBatchSites(_MySocketProxy, UserYear)
        mnuProfile2.Checked = True
        SetupGridSettingsOption1()
        Return ""
    End Function

    ''' <summary>
    ''' Reloads batch masters and rebuilds their layout with the loading flag set, so rebinding
    ''' marks no row changed; SetupGridSettingsOption2 clears the flag at its own end and this
    ''' method clears it once more.
    ''' </summary>
    Private Function LoadProfile2() As String
        _booLoadingOption = True

        GetPayBatch(_MySocketProxy, UserYear)
        mnuProfile3.Checked = True
        SetupGridSettingsOption2()
        _booLoadingOption = False

        Return ""
    End Function

    ''' <summary>
    ''' Marks batch master rows as edited. A change in the RowChanged column itself returns at once,
    ''' so the write below does not run this logic again. Only profile 2 counts changes, and only
    ''' while not loading: "N" becomes "Y" and the form turns dirty, while "A" stays "A" so a new
    ''' row edited before saving is still sent as an add.
    ''' </summary>
    Private Sub qgrdBatches_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles qgrdBatches.CellValueChanged
        Try
            ' The lookup is guarded because the site layouts have no RowChanged column.
            If Me.qgrdBatches.Columns("RowChanged") IsNot Nothing Then
                If (e.ColumnIndex = Me.qgrdBatches.Columns("RowChanged").Index) Then
                    Exit Sub
                End If
            End If
        Catch ex As Exception
        End Try

        If _CurrentProfile = "2" And _booLoadingOption = False Then
            If qgrdBatches.Item("RowChanged", e.RowIndex).Value.ToString <> "A" Then
                qgrdBatches.Item("RowChanged", e.RowIndex).Value = "Y"
                _IsDirty = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Limits payroll begin and end to two characters while editing, so typing "123" stops at "12".
    ''' </summary>
    Private Sub qgrdBatches_EditingControlShowing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles qgrdBatches.EditingControlShowing
        With qgrdBatches

            Select Case .Columns(.CurrentCell.ColumnIndex).Name
                Case "PbcPayrollBeg", "PbcPayrollEnd"
                    CType(e.Control, TextBox).MaxLength = 2    'Reset the maxlength
                Case Else

            End Select
        End With
    End Sub

    ''' <summary>
    ''' Sends a global release for the batch at RowIndex by key (command 09); UpdatePayBatch posts
    ''' "Update Complete" on success, and the grid is not reloaded here.
    ''' </summary>
    Private Sub mnuActionReleaseAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuActionReleaseAll.Click
        UpdatePayBatch(_MySocketProxy, _strGlobalReleaseLiteral, qgrdBatches.RowIndex)
    End Sub


End Class
