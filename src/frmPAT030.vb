Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.ConstantsAndStructures
Imports TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures
Imports TELTANORSystem.WindowsAPI
Imports System.text


Public Class frmPAT030

#Region " Declarations "

    Private Shared _InstanceCount As Integer = 0

    Private _MyMode As TELTANOREnumerations.DATA_FORM_MODE
    Private _MyID As String
    Private _Header As String
    Private _IsDirty As Boolean
    Private _HatchColor As Drawing.Color
    Private _CloseCaller As Object
    Private _CloseCancelled As Boolean
    Private _ClosedBySpeedLinkTray As Boolean
    Private _IsCachedMode As Boolean
    Private _SSManager As TELTANORStatusStripManager
    Private tslEmployee As Windows.Forms.ToolStripStatusLabel
    Private _IsSaved As Boolean

    Private _willListenForChanges As Boolean = False

    Private _IsSearching As Boolean = False
    Private _IsProcessing As Boolean = False
    Private rIndex As Integer
    Private _PresetDataTable As New DataTable("_PresetDataTable")
    Private WithEvents _dgrdcmbFlag As New DataGridViewComboBoxColumn
    Private WithEvents _dgrdcmbCode As New DataGridViewComboBoxColumn
    Dim arrayCredentials() As String
    Dim arraySubjects() As String

    Dim booRecordRead As Boolean

    Private _TimerTime As Integer = 2500
    Private _IsLoaded As Boolean = False

#End Region 'Declarations 

#Region " Login procedures "

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        setUpStatusStrips()

    End Sub

#End Region 'login procedures

#Region " Base Overrides "

    ''' <summary>
    ''' ShowAuditDetail()
    ''' Show the audit trail details
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ShowAuditDetail()

    End Sub

 
    ''' <summary>
    ''' PrintForm()
    ''' Print this form
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub PrintForm()

        TELTANORFormPrinter.PrintForm(Me, True, True)

    End Sub

    ''' <summary>
    ''' DisplayStatus(ByVal msg As String)
    ''' Display application status
    ''' </summary>
    ''' <param name="msg"></param>
    ''' <remarks></remarks>
    Private Sub DisplayStatus(ByVal msg As String)
        Me.tslStatus.Text = msg
        ' Each message restarts the timer, and tmMain_Tick blanks the status 2500 ms after the
        ' last message.
        Me.tmMain.Interval = _TimerTime
        Me.tmMain.Enabled = True
    End Sub

#End Region ' Base Overrides

#Region " Status Routines "

    ''' <summary>
    ''' SetupMenuIcons()
    ''' Setup the menu icons for this form.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetupMenuIcons()

        'Set the icon for the form and the menu items
        Me.Icon = TELTANORGlobal.GetTELTANORIcon("icoQSSPERRPTSELECTOR24")

        Me.tsmSave.ToolTipText = "Save"
        Me.tsmSave.Image = TELTANORGlobal.GetTELTANORIcon("icoDISJ24").ToBitmap()

        Me.tsmSaveClose.ToolTipText = "Save and Close"
        Me.tsmSaveClose.Image = TELTANORGlobal.GetTELTANORIcon("icoFOLDERCLOSEDANDDISK24").ToBitmap()

        Me.tsmPrint.ToolTipText = "Print this Form"
        Me.tsmPrint.Image = TELTANORGlobal.GetTELTANORIcon("icoPRINTSCREEN24").ToBitmap()

        Me.tsmClose.ToolTipText = "Close this Form"
        Me.tsmClose.Image = TELTANORGlobal.GetTELTANORIcon("icoEXITS24").ToBitmap()

    End Sub
    ''' <summary>
    ''' SetupToolbar()
    ''' Setup the toolbar icons for this form.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetupToolbar()

        'Set up each of the toolbar icons
        Me.tsbSave.ToolTipText = "Save [F9]"
        Me.tsbSave.Image = TELTANORGlobal.GetTELTANORIcon("icoDISJ24").ToBitmap()

        Me.tsbGetPreset.ToolTipText = "Retreive Record [F2]"
        Me.tsbGetPreset.Image = TELTANORGlobal.GetTELTANORIcon("icoOPEN24").ToBitmap()

        Me.tsbClose.ToolTipText = "Close [F12]"
        Me.tsbClose.Image = TELTANORGlobal.GetTELTANORIcon("icoEXITS24").ToBitmap()

        Me.tsbSaveClose.ToolTipText = "Save and Close [Ctrl + F9]"
        Me.tsbSaveClose.Image = TELTANORGlobal.GetTELTANORIcon("icoFOLDERCLOSEDANDDISK24").ToBitmap()

        Me.tsbAdd.ToolTipText = "Add Row [Ctrl + F5]"
        Me.tsbAdd.Image = TELTANORGlobal.GetTELTANORIcon("icoCREATE24").ToBitmap()

        Me.tsbDelete.ToolTipText = "Delete Row [Ctrl + F6]"
        Me.tsbDelete.Image = TELTANORGlobal.GetTELTANORIcon("icoDELETE24").ToBitmap()

        Me.tsbPrintForm.ToolTipText = "Print this Form [F11]"
        Me.tsbPrintForm.Image = TELTANORGlobal.GetTELTANORIcon("icoPRINTSCREEN24").ToBitmap()

        Me.tsbGridoutput.ToolTipText = "Grid Output - Shift + F11 "
        Me.tsbGridoutput.Image = TELTANORGlobal.GetTELTANORIcon("icoTABLE24").ToBitmap()

        Me.tlsbReport.Image = TELTANORGlobal.GetTELTANORIcon("icoWRITE24").ToBitmap()
        Me.tlsbReport.ToolTipText = "Create Report"
    End Sub
    ''' <summary>
    ''' SetFormMode(ByVal formMode As DATA_FORM_MODE)
    ''' Set Form in Edit Mode
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetFormMode(ByVal formMode As TELTANOREnumerations.DATA_FORM_MODE)

        ' Read-only mode disables every save path, both menu and toolbar, and grid editing, so
        ' nothing can reach SaveData.
        If formMode = TELTANOREnumerations.DATA_FORM_MODE.READ_ONLY Then
            Me.qgrdPresets.Editable = False
            Me.tsmSave.Enabled = False
            Me.tsmSaveClose.Enabled = False
            Me.tsbSave.Enabled = False
            Me.tsbSaveClose.Enabled = False
        Else
            Me.qgrdPresets.Editable = True
            Me.tsmSave.Enabled = True
            Me.tsmSaveClose.Enabled = True
            Me.tsbSave.Enabled = True
            Me.tsbSaveClose.Enabled = True
        End If

    End Sub

    Private Sub setUpStatusStrips()
        _SSManager = New TELTANORStatusStripManager(Me)
        ' The status strips are created in the constructor, before the Load handler brings
        ' ssStatus to the front.
        _SSManager.SetUpStatusStrips(True, True, True, False, False, True, True, True, True, TELTANOREnumerations.TELTANORStatusStripMode.TELTANOR, TELTANOREnumerations.DATA_FORM_MODE.READ_ONLY)
    End Sub

#End Region

#Region " Other EventHandlers "

    Private Sub tmMain_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmMain.Tick

        'Reset the Timer controls and blank out the status
        Me.tmMain.Enabled = False
        Me.tslStatus.Text = ""

    End Sub

    ''' <summary>
    ''' tsbAudit_ButtonClick(ByVal sender As Object, ByVal e As System.EventArgs)
    ''' Place Job Audit information on the status strip followed by the normal STATUS text
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub tsbAudit_ButtonClick(ByVal sender As Object, ByVal e As System.EventArgs)
        ShowAuditDetail()
    End Sub

#End Region 'Other EventHandlers

#Region " Menu and Button Handling "

    ''' <summary>
    ''' tsbSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    ''' Saves the data currently displayed on the form
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub tsbSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmSave.Click, tsbSave.Click
        ' _IsDirty is cleared once SaveData returns, only when the save went through.
        If DataValidation() = False Then
            SaveData(Nothing)
            _IsDirty = Not _IsSaved
        End If
    End Sub

    ''' <summary>
    ''' tsbSaveClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    ''' Saves the data currently displayed on the form and closes the form
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub tsbSaveClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmSaveClose.Click, tsbSaveClose.Click
        If DataValidation() = False Then
            SaveData(Nothing)
            _IsDirty = Not _IsSaved
            Me.Close()
        End If
    End Sub

    Private Sub tsbAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmAddRow.Click, tsbAdd.Click

        Dim NewRow As DataRow

        _IsDirty = True

        ' Adding stops once the grid holds 95 rows.
        If Me.qgrdPresets.RowCount <> 95 Then
            With Me._PresetDataTable
                NewRow = .NewRow()
                ' New rows default to Credential, so the credential list is loaded into the new
                ' row's Code cell.
                NewRow.Item("Flag") = "Credential"
                NewRow.Item("Code") = ""
                .Rows.Add(NewRow)

                ' The new row is looked up by its bound data row, since a sorted grid places the
                ' added row at its sorted position rather than last.
                Dim newGridRow As DataGridViewRow = Nothing
                For Each gridRow As DataGridViewRow In qgrdPresets.Rows
                    If TypeOf gridRow.DataBoundItem Is DataRowView AndAlso CType(gridRow.DataBoundItem, DataRowView).Row Is NewRow Then newGridRow = gridRow
                Next
                With CType(newGridRow.Cells("Code"), DataGridViewComboBoxCell)
                    .Items.AddRange(arrayCredentials)
                End With

            End With
        End If

    End Sub

    Private Sub tsbDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmDeleteRow.Click, tsbDelete.Click

        _IsDirty = True

        If Me.qgrdPresets.CurrentRow IsNot Nothing Then
            Me.qgrdPresets.Rows.Remove(Me.qgrdPresets.CurrentRow)
        End If

    End Sub

    ''' <summary>
    ''' tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)  
    ''' Invokes the close form procedure by closing the form
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmClose.Click, tsbClose.Click

        'Just close the form.
        Me.Close()

    End Sub

    ''' <summary>
    ''' tsbPrintForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    ''' Print the data form on an 8 x11 printer (suppress the grid)
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub tsbPrintForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmPrint.Click, tsbPrintForm.Click

        PrintForm()

    End Sub
    Private Sub tsbGridOutput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbGridoutput.Click, tsmPrintGrid.Click
        Me.qgrdPresets.OutputGrid()
    End Sub
    Private Sub frmPAT030_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        'Cancel flag
        _CloseCancelled = False

        'Prompt if data has been modified
        If _IsDirty Then

            Dim msgRes As DialogResult

            msgRes = MessageBox.Show("You have unsaved changes in this form. Do you want to save them before closing?", _
                                      "Save Dialog", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)

            ' Cancel keeps the form open and skips the instance count and settings save below.
            If msgRes = Windows.Forms.DialogResult.Cancel Then
                e.Cancel = True
                _CloseCancelled = True
                Exit Sub

            ElseIf msgRes = Windows.Forms.DialogResult.Yes Then
                _IsSaved = False
                If DataValidation() = False Then
                    SaveData(Nothing)
                End If
                ' Closing continues only when _IsSaved is set; a failed validation leaves it
                ' cleared.
                If _IsSaved = False Then
                    e.Cancel = True
                    _CloseCancelled = True
                    Exit Sub
                End If

            Else

                ' Choosing No discards the edits and lets the close go ahead.
                _IsDirty = False
                _IsSaved = True

            End If

        End If

        'Keep track of the number of instances of this form type active.
        _InstanceCount -= 1

        SaveSettings()

    End Sub

    Private Sub frmPAT030_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress

        'If there is a status in the status strip, clear it.
        If Not String.IsNullOrEmpty(Me.tslStatus.Text) Then

            'Clear the status text
            DisplayStatus(Nothing)

        End If

    End Sub

#End Region

#Region " General procedures "

    ''' <summary>
    ''' frmPAT030_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
    ''' Initialize the form when loading
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmPAT030_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        'Setup the Other record button image
        qbttnPreset.Image = TELTANORGlobal.GetTELTANORIcon("icoPROPS16").ToBitmap()
        Me.qbttnPreset.Text = ""

        'Setup the menu icons
        SetupMenuIcons()

        'Setup the toolbar icons
        SetupToolbar()

        ' The code lists must exist before SetupGrid, which loads them into any existing rows.
        SetupDataTable()

        'Setup the columns for grid
        SetupGrid()

        'Prepare the statusstrip 
        Me.ssStatus.BringToFront()

        'Set the Instance count
        _InstanceCount += 1

        FillWindows()

        ' Runs after the grid is set up, so the column widths from settings already apply and only
        ' the window size and position are restored here.
        LoadSettings()

        'Mark the Form as loaded
        _IsLoaded = True

    End Sub

    Private Sub SetupDataTable()

        Dim dRow As DataRow
        Dim arrayItems As Integer = 1

        'Setup the local Data Table for the columns
        With Me._PresetDataTable
            .Columns.Clear()
            .Rows.Clear()

            .Columns.Add("Flag", System.Type.GetType("System.String"))
            .Columns.Add("Code", System.Type.GetType("System.String"))

        End With

        ' ReDim n gives indexes 0 to n, so one slot is spare for the placeholder. With 3
        ' credentials the array holds the placeholder at 0 and the entries at 1-3.
        ReDim arrayCredentials(EntryPoint._CredentialDataTable.Rows.Count)
        arrayCredentials(0) = " *NOT ON FILE*"

        For Each dRow In EntryPoint._CredentialDataTable.Rows
            ' Codes are padded to 8 so the first 8 characters of any entry are the code;
            ' SaveDataSecondCall cuts the entries back on that boundary.
            arrayCredentials(arrayItems) = (dRow("Code").ToString).PadRight(8, " ") & " - " & dRow("Name").ToString
            arrayItems = arrayItems + 1
        Next

        arrayItems = 1
        ' The array starts with room for every subject plus the placeholder. It shrinks by one for
        ' each subject outside the user's district, so it ends with exactly the placeholder plus
        ' the matching subjects. For example, 5 subjects with 2 matches give upper bound 2.
        ReDim arraySubjects(EntryPoint._SubjectDataTable.Rows.Count)
        arraySubjects(0) = " *NOT ON FILE*"

        For Each dRow In EntryPoint._SubjectDataTable.Rows

            dRow.Item("Dist").ToString.PadLeft(3, "0")
            TELTANORClass.UserDiNo.ToString.PadLeft(3, "0")

            ' Both sides are zero-padded to 3 so "7" and "007" compare equal.
            If dRow.Item("Dist").ToString.PadLeft(3, "0") = TELTANORClass.UserDiNo.ToString.PadLeft(3, "0") Then
                arraySubjects(arrayItems) = (dRow("Code").ToString).PadRight(8, " ") & " - " & dRow("Name").ToString
                arrayItems = arrayItems + 1
            Else
                ReDim Preserve arraySubjects(UBound(arraySubjects) - 1)
            End If

        Next

    End Sub

    Private Sub SetupGrid()

        'setup flag combobox
        With Me._dgrdcmbFlag
            .Items.Clear()
            .Sorted = True
            .AutoComplete = True
            .Items.AddRange(New Object() {"Credential", "Subject"})
        End With

        'Setup the columns for grid
        With Me.qgrdPresets
            ' The same two column objects are re-added on every call, so their settings carry over
            ' between calls.
            .Columns.Clear()

            .AutoGenerateColumns = False

            .Columns.Add(_dgrdcmbFlag)
            .Columns(0).Name = "Flag"
            .Columns(0).HeaderText = "Flag"
            .Columns.Item("Flag").ReadOnly = False
            .Columns.Item("Flag").Visible = True
            .Columns.Item("Flag").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns.Item("Flag").SortMode = DataGridViewColumnSortMode.Automatic
            ' The stored width from the previous session is reapplied; SaveSettings writes it back
            ' on close.
            .Columns.Item("Flag").Width = settingsPAT030FlagWidth

            .Columns.Add(_dgrdcmbCode)
            .Columns(1).Name = "Code"
            .Columns(1).HeaderText = "Code"
            .Columns.Item("Code").ReadOnly = False
            .Columns.Item("Code").Visible = True
            .Columns.Item("Code").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns.Item("Code").SortMode = DataGridViewColumnSortMode.Automatic
            .Columns.Item("Code").Width = settingsPAT030CodeWidth

            .DataSource = _PresetDataTable

            .Columns("Flag").DataPropertyName = "Flag"
            .Columns("Code").DataPropertyName = "Code"

            Dim dgrdCmb As DataGridViewComboBoxCell
            Dim intCount As Integer
            Dim strFlag As String

            For intCount = 0 To .RowCount - 1
                dgrdCmb = CType(.Rows(intCount).Cells("Code"), DataGridViewComboBoxCell)
                dgrdCmb.Items.Clear()
                ' Each row's Code list has to match its Flag, or a loaded code would not be among
                ' the cell's items.
                strFlag = .Item("Flag", intCount).Value.ToString
                Select Case strFlag
                    Case "Credential"
                        dgrdCmb.Items.AddRange(arrayCredentials)
                    Case "Subject"
                        dgrdCmb.Items.AddRange(arraySubjects)
                End Select
            Next

        End With

    End Sub

    ''' <summary>
    ''' frmPATOther_Shown(ByVal sender As Object, ByVal e As System.EventArgs)
    ''' Activate the form and focus on the search field.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub frmPATOther_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        Try

            Me.Activate()

            'Display the Form mode in the Status bar before focusing the search field
            DisplayStatus(Nothing)

        Catch ex As System.Exception

        End Try

    End Sub

#End Region

#Region " Database Handling "

    Public Sub SaveData(ByVal data As Object)

        ' Set before the three calls; a failed reply, a timeout or a send error clears it. The
        ' close and retrieve prompts decide whether to continue from this flag.
        _IsSaved = True

        ' Pushes the value of a cell still being edited into the bound table before the rows are
        ' read for saving.
        Me.qgrdPresets.CommitEdit(DataGridViewDataErrorContexts.CurrentCellChange)

        'save to preset table
        SaveDataFirstCall(EntryPoint._MySocketProxy)
        ' The three calls run strictly in order; each waits until the server reports final, failed
        ' or timeout before the next is sent.
        SaveDataSecondCall(EntryPoint._MySocketProxy)
        SaveDataThirdCall(EntryPoint._MySocketProxy)

    End Sub

#Region " Read Record "

    ''' <summary>
    ''' FillWindows()            
    ''' Fill all the windows and reset dirty flag
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub FillWindows()

        'If the data has been retrieved from the database, put
        'it in the controls on the window

        _IsDirty = False

        'Set the status to Ready
        DisplayStatus(Nothing)

    End Sub

    ''' <summary>
    ''' ReadPresetRecord()
    ''' Setup the call back routines and send the command to the server in order to retreive
    ''' the desired record from the server. See the general procedures section for the method
    ''' that processes the callback
    ''' </summary>
    ''' <remarks></remarks>
    Private Function ReadPresetRecord() As String

        Dim strSearchPrefix As String = ""

        ' Existing rows are dropped before the server reply adds the retrieved ones.
        _PresetDataTable.Rows.Clear()

        ' The server key is the district padded to 3 followed by the upper-cased preset code. For
        ' example, district "7" and code "ab12" give "007AB12".
        strSearchPrefix = TELTANORClass.UserDiNo.PadLeft(3, "0") & Me.qtxtPresetCode.Text.ToUpper

        'Set up the callback
        EntryPoint._HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        EntryPoint._HRSCB.ResetRecords()
        _IsSearching = True
        AddHandler EntryPoint._HRSCB.NotifyReceiveComplete, AddressOf Me.ProcessPresets
        AddHandler EntryPoint._HRSCB.NotifyServerTimeout, AddressOf Me.HandleTimeout

        'Send the command
        EntryPoint._MySocketProxy.TaskInfo = New ServerTaskInfo("HRE", "HRPAT", "GENERAL")
        EntryPoint._MySocketProxy.SendCommand(New ServerCommandInfo(EntryPoint._MySocketProxy.TaskInfo, "05", "01", "00", "Y", strSearchPrefix))

        'Display that the data is being sent to the server
        DisplayStatus(Nothing)

        _IsDirty = False

        ' Blocks, while still pumping messages, until ProcessPresets or HandleTimeout clears the
        ' flags. Without a callback or a timeout this loop never ends.
        Do While _IsSearching
            Application.DoEvents()
        Loop

        Do While _IsProcessing
            Application.DoEvents()
        Loop

        RemoveHandler EntryPoint._HRSCB.NotifyServerTimeout, AddressOf Me.HandleTimeout

        ' Rows added through the DataTable have empty Code item lists; SetupGrid rebuilds the
        ' columns and loads each row's items to match its Flag.
        SetupGrid()

        ' Marks the code in the text box as loaded, so DataValidation skips the "already exists"
        ' check; any edit to the text box clears this.
        booRecordRead = True

        Return ""

    End Function

#End Region

    Protected Friend Function SaveDataFirstCall(ByRef SearchSocket As TELTANORSocketProxy, Optional ByVal booDelete As Boolean = False) As String

        Dim RecordToProcess As String = Nothing

        rIndex = 0

        Dim strSearchPrefix As String = ""

        strSearchPrefix = TELTANORClass.UserDiNo.ToString.PadLeft(3, "0") & Me.qtxtPresetCode.Text.ToUpper


        'Set up the callback
        EntryPoint._HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        EntryPoint._HRSCB.ResetRecords()

        DisplayStatus("Registering Callback Delegate..")

        'Set the callback delegate
        AddHandler EntryPoint._HRSCB.NotifyProcessCommand, AddressOf Me.ProcessDatabaseReturn
        ' Each call adds these three handlers once. remDatabaseEventHandles removes one of each on
        ' final, failed or timeout, which keeps the subscriptions balanced between calls.
        AddHandler EntryPoint._HRSCB.NotifyReceiveComplete, AddressOf Me.ProcessDatabaseReturn
        AddHandler EntryPoint._HRSCB.NotifyServerTimeout, AddressOf Me.HandleTimeout

        ''Tasks info determined by module
        DisplayStatus("Sending query to server..")

        'Send the command
        EntryPoint._MySocketProxy.TaskInfo = New ServerTaskInfo("HRE", "HRPAT", "GENERAL")

        Try
            ' A send failure ends this call at once and marks the save as not done.
            EntryPoint._MySocketProxy.SendCommand(New ServerCommandInfo(EntryPoint._MySocketProxy.TaskInfo, "05", "02", "01", "Y", strSearchPrefix))

        Catch ex As Exception
            remDatabaseEventHandles()
            _IsSaved = False
            DisplayStatus("Update failed")
            Return RecordToProcess
        End Try

        _IsProcessing = True

        DisplayStatus("Query sent waiting for server..")

        'Wait for the return
        Do While _IsProcessing
            Application.DoEvents()
        Loop

        Return RecordToProcess

    End Function

    Protected Friend Function SaveDataSecondCall(ByRef SearchSocket As TELTANORSocketProxy, Optional ByVal booDelete As Boolean = False) As Boolean

        Dim startIndex As Integer = rIndex

        Dim recCount As Integer

        Dim PresetData As String = ""

        For recCount = 0 To Me.qgrdPresets.RowCount - 1
            Dim strCredOrSub As String
            ' Each row adds exactly 9 characters: the first 8 of the Code entry, which
            ' SetupDataTable pads to 8, then "C" or "S" from the Flag. For example, rows (AB,
            ' Credential) and (XY12, Subject) send "AB      CXY12    S", and NumberOfRecords is
            ' "2". This relies on every Code value being at least 8 characters long.
            PresetData = PresetData & qgrdPresets.Item(1, recCount).Value.ToString.Substring(0, 8)
            strCredOrSub = CStr(qgrdPresets.Item(0, recCount).Value.ToString.Trim)
            Select Case strCredOrSub
                Case "Credential"
                    PresetData = PresetData & "C"

                Case "Subject"
                    PresetData = PresetData & "S"
            End Select
        Next


        ' With booDelete the row payload is sent empty.
        If booDelete = True Then PresetData = ""

        'Set up the callback
        EntryPoint._HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        EntryPoint._HRSCB.ResetRecords()

        DisplayStatus("Registering Callback Delegate..")

        'Set the callback delegate
        AddHandler EntryPoint._HRSCB.NotifyProcessCommand, AddressOf Me.ProcessDatabaseReturn
        AddHandler EntryPoint._HRSCB.NotifyReceiveComplete, AddressOf Me.ProcessDatabaseReturn
        AddHandler EntryPoint._HRSCB.NotifyServerTimeout, AddressOf Me.HandleTimeout

        DisplayStatus("Sending query to server..")

        'Send the command
        EntryPoint._MySocketProxy.TaskInfo = New ServerTaskInfo("HRE", "HRPAT", "GENERAL")

        Dim myData As ServerCommandInfo
        myData = _
        New ServerCommandInfo(EntryPoint._MySocketProxy.TaskInfo, "05", "02", "02", "Y", PresetData)

        ' The record count tells the server how many 9-character rows are in the payload.
        myData.NumberOfRecords = Me.qgrdPresets.RowCount.ToString
        EntryPoint._MySocketProxy.SendCommand(EntryPoint._MySocketProxy.TaskInfo, myData) 'last update section


        _IsProcessing = True

        DisplayStatus("Query sent waiting for server..")

        'Wait for the return
        Do While _IsProcessing
            Application.DoEvents()
        Loop

        Return True

    End Function

    Protected Friend Function SaveDataThirdCall(ByRef SearchSocket As TELTANORSocketProxy) As String

        Dim RecordToProcess As String = Nothing

        Dim PresetData As String = ""

        'Set up the callback
        EntryPoint._HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        EntryPoint._HRSCB.ResetRecords()

        'Set the callback delegate
        AddHandler EntryPoint._HRSCB.NotifyProcessCommand, AddressOf Me.ProcessDatabaseReturn
        AddHandler EntryPoint._HRSCB.NotifyReceiveComplete, AddressOf Me.ProcessDatabaseReturn
        AddHandler EntryPoint._HRSCB.NotifyServerTimeout, AddressOf Me.HandleTimeout

        ''Tasks info determined by module
        'delete old flag columns
        DisplayStatus("Sending query to server..")

        'Send the command
        EntryPoint._MySocketProxy.TaskInfo = New ServerTaskInfo("HRE", "HRPAT", "GENERAL")
        ' This call always sends an empty payload.
        EntryPoint._MySocketProxy.SendCommand(New ServerCommandInfo(EntryPoint._MySocketProxy.TaskInfo, "05", "02", "03", "Y", PresetData))        'last update section


        _IsProcessing = True

        DisplayStatus("Query sent waiting for server..")

        'Wait for the return
        Do While _IsProcessing
            Application.DoEvents()
        Loop

        Return RecordToProcess

    End Function

    Public Sub ProcessPresets(ByVal sender As Object, ByRef MH As TELTANORSocketProxy.MessageHeaderNET, ByVal strInfo As String, ByVal ServerReqStatus As TELTANORSocketProxy.ServerRequestStatus)

        Dim strRecords() As String
        Dim rRecord As String
        Dim DROW As DataRow

        'Process each return based on the status response
        Select Case MH.strStatus '- this works with strStatus commands. This identifies the state of the call back process.
            ' "03" removes the handler and then falls through to the record check below, which
            ' clears the wait flags when there are no records; only "04" exits here.
            Case "03" 'if there is no data.
                RemoveHandler EntryPoint._HRSCB.NotifyReceiveComplete, AddressOf Me.ProcessPresets
                Me.DisplayStatus(Nothing)

            Case "04" 'last call back.
                RemoveHandler EntryPoint._HRSCB.NotifyReceiveComplete, AddressOf Me.ProcessPresets
                _IsProcessing = False
                _IsSearching = False
                DisplayStatus(Nothing)
                _IsDirty = False
                DisplayStatus(Nothing)
                Exit Sub
        End Select

        'Process Records
        strRecords = EntryPoint._HRSCB.Records

        'Exit if there was no data
        If strRecords(0) Is Nothing Then

            'Clean up and exit
            _IsProcessing = False
            _IsSearching = False

            Exit Sub

        End If

        ' Incoming records hold the code in positions 1-8, the C/S flag in position 9 and the name
        ' in positions 10-39 (Mid is 1-based). A record "AB      CSome Name" becomes Flag
        ' "Credential" and Code "AB       - Some Name".
        Dim recs() As String = SplitRecords(strRecords, CInt(MH.strRec_Size))

        For Each rRecord In recs

            DROW = _PresetDataTable.NewRow

            Dim foundRow As DataRow = Nothing
            Select Case Mid(rRecord, 9, 1)
                Case "C"
                    DROW("Flag") = "Credential"
                    Try
                        ' Rows.Find needs a primary key on the lookup table. A failed lookup
                        ' leaves foundRow as Nothing, so the row falls back to the placeholder
                        ' text.
                        foundRow = EntryPoint._CredentialDataTable.Rows.Find(Mid(rRecord, 1, 8).Trim)
                    Catch ex As Exception

                    End Try
                    If Not foundRow Is Nothing Then
                        DROW("Code") = Mid(rRecord, 1, 8) & " - " & Mid(rRecord, 10, 30).Trim
                    Else
                        ' This text matches slot 0 of arrayCredentials and arraySubjects, so the
                        ' combo cell can still show a value that is not among the current codes.
                        DROW("Code") = " *NOT ON FILE*"
                    End If

               
                Case "S"
                    DROW("Flag") = "Subject"
                    Try
                        foundRow = EntryPoint._SubjectDataTable.Rows.Find(Mid(rRecord, 1, 8).Trim)
                    Catch ex As Exception

                    End Try
                    If Not foundRow Is Nothing Then
                        DROW("Code") = Mid(rRecord, 1, 8) & " - " & Mid(rRecord, 10, 30).Trim
                    Else
                        DROW("Code") = " *NOT ON FILE*"
                    End If
                   
            End Select


            _PresetDataTable.Rows.Add(DROW)

        Next

        'Clean up and exit
        _IsProcessing = False
        _IsSearching = False


    End Sub

    Private Sub ProcessDatabaseReturn(ByVal sender As Object, _
    ByRef MH As TELTANORSocketProxy.MessageHeaderNET, ByVal strInfo As String, _
    ByVal ServerReqStatus As TELTANORSocketProxy.ServerRequestStatus)

        Dim lo As Integer = MH.strRec_Size
        Dim no As Integer = MH.strNum_Recs
        Dim replyCode As Long = MH.strCmd

        ' The header fields are strings converted implicitly to numbers here. Only command 5 with
        ' option 2 and status 3, 4 or 1-2 is acted on; any other reply leaves the save loop
        ' waiting.
        Select Case replyCode
            Case 5 '  form file handle

                Dim replyOption As Integer = MH.strOption

                Select Case replyOption

                    Case 2 ' audit

                        Dim replyStatus As Integer = MH.strStatus

                        Select Case replyStatus

                            Case 1 'start

                                _IsProcessing = True

                            Case 2 'intermediate

                                _IsProcessing = True


                            Case 3 'final

                                'Clean up handles and exit
                                _IsProcessing = False
                                ' Handlers are removed before the flag is left cleared, so a late
                                ' reply cannot re-enter this method for a finished call.
                                remDatabaseEventHandles()

                                _IsProcessing = False
                                DisplayStatus("Save Complete")

                            Case 4 'failed
                                remDatabaseEventHandles()
                                _IsSaved = False
                                _IsProcessing = False
                                DisplayStatus("Update failed")

                        End Select

                    Case 3 ' delete

                    Case 4 ' archive

                End Select
        End Select

    End Sub

    Private Sub remDatabaseEventHandles()
        Try
            RemoveHandler EntryPoint._HRSCB.NotifyProcessCommand, AddressOf Me.ProcessDatabaseReturn
        Catch ex As Exception

        End Try

        Try
            RemoveHandler EntryPoint._HRSCB.NotifyReceiveComplete, AddressOf Me.ProcessDatabaseReturn
        Catch ex As Exception

        End Try

        Try
            RemoveHandler EntryPoint._HRSCB.NotifyServerTimeout, AddressOf Me.HandleTimeout
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' HandleTimeout(sender As Object)
    ''' Handles callback timeouts
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub HandleTimeout(ByVal sender As Object)

        'Remove the handlers based on your mode  ASYNC - remove them all, if sync, just remove yourself
        remDatabaseEventHandles()

        ' Clearing both flags releases whichever wait loop is running, read or save.
        _IsSaved = False
        _IsSearching = False
        _IsProcessing = False

    End Sub

#End Region

#Region " Modify / Save Changes Procedures "

    ''' <summary>
    ''' ModifyData()
    ''' Enter Edit mode
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub ModifyData()

        qgrdPresets.CommitEdit(DataGridViewDataErrorContexts.CurrentCellChange)

    End Sub

#Region "Data Validation"

    ''' <summary>
    ''' Returns True when an error was found, so callers save only on False.
    ''' </summary>
    Private Function DataValidation() As Boolean

        Dim intRowCount As Integer
        Dim intCount As Integer
        Dim dataError As Boolean

        ' Moving focus off the grid and back ends any cell still in edit mode, so the loop below
        ' reads committed values.
        Me.qlblDummy.Focus()
        Me.qgrdPresets.Focus()

        With Me.qgrdPresets
            intRowCount = .RowCount - 1
            For intCount = 0 To intRowCount
                ' Only rows with a Flag need a Code. The first row without one stops the check,
                ' gets the cursor and shows the message.
                If .Item(0, intCount).Value.ToString.Trim <> "" Then
                    If .Item("Code", intCount).Value.ToString.Trim = "" Then
                        Me.DisplayStatus("Code is required.")
                        .CurrentCell = .Item("Code", intCount)
                        dataError = True
                        Return dataError
                    End If
                End If

            Next

        End With

        ' The duplicate check applies only to a code that was typed rather than retrieved. The
        ' code is padded to 8 to match the key format of the preset table.
        If Not booRecordRead AndAlso EntryPoint._PresetDataTable.Rows.Find(Me.qtxtPresetCode.Text.ToString.PadRight(8, " ")) IsNot Nothing Then
            Me.DisplayStatus("This Preset already exists.")
            Me.qtxtPresetCode.Focus()
            dataError = True
        Else
            Me.DisplayStatus("")
            dataError = False
        End If

        Return dataError

    End Function

#End Region

    ''' <summary>
    ''' Anytime the value of the flag combo box is changed, blank the code of that row
    ''' and load the code list that matches the new flag.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub qgrdNtMedical_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles qgrdPresets.CellValueChanged

        ' Only Flag changes matter; setting the Code value below raises this event again for
        ' column 1, and that call is ignored here.
        If e.ColumnIndex = 0 Then

            Dim strFlag As String
            Dim dgrdCmb As DataGridViewComboBoxCell
            dgrdCmb = CType(qgrdPresets.Rows(e.RowIndex).Cells("Code"), DataGridViewComboBoxCell)

            strFlag = dgrdCmb.Value.ToString
            dgrdCmb.Items.Clear()
            ' The old code belongs to the other list, so it is blanked before the list is swapped.
            dgrdCmb.Value = ""

            Select Case qgrdPresets.Item(e.ColumnIndex, e.RowIndex).Value.ToString
                Case "Credential"

                    dgrdCmb.Items.AddRange(arrayCredentials)

                Case "Subject"

                    dgrdCmb.Items.AddRange(arraySubjects)

            End Select

        End If

    End Sub

#End Region

#Region " Settings Persistence "

    ''' <summary>
    ''' SaveSettings()
    ''' Save those UI settings that need to be saved for proper operation
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SaveSettings()

        Dim strSetting As String

        'check if the settings should be deleted.
        If booClearSettingsOnExit Then
            ' With the clear flag set, the stored settings are reset and nothing from this session
            ' is written.
            QSSXDSProxy.AddSettingsUpdate("", "", "", "True", False)
            QSSXDSProxy.UpdateSettings()
            Exit Sub
        End If

        'Save location and dimensions via the XDS settings routine
        settingsPAT030FormX = Me.Location.X.ToString
        strSetting = settingsPAT030FormX
        QSSXDSProxy.AddSettingsUpdate("GENERAL", "PAT030FormX", strSetting, "PAT030FormX", False)

        settingsPAT030FormY = Me.Location.Y.ToString
        strSetting = settingsPAT030FormY
        QSSXDSProxy.AddSettingsUpdate("GENERAL", "PAT030FormY", strSetting, "PAT030FormY", False)

        settingsPAT030FormWidth = Me.Width.ToString
        strSetting = settingsPAT030FormWidth
        QSSXDSProxy.AddSettingsUpdate("GENERAL", "PAT030FormWidth", strSetting, "PAT030FormWidth", False)

        settingsPAT030FormHeight = Me.Height.ToString
        strSetting = settingsPAT030FormHeight
        QSSXDSProxy.AddSettingsUpdate("GENERAL", "PAT030FormHeight", strSetting, "PAT030FormHeight", False)

        'Grid Columns

        'Flag
        settingsPAT030FlagWidth = Me.qgrdPresets.Columns(0).Width.ToString
        strSetting = settingsPAT030FlagWidth
        QSSXDSProxy.AddSettingsUpdate("GENERAL", "PAT030FlagWidth", strSetting, "PAT030FlagWidth", False)

        'Code
        settingsPAT030CodeWidth = Me.qgrdPresets.Columns(1).Width.ToString
        strSetting = settingsPAT030CodeWidth
        QSSXDSProxy.AddSettingsUpdate("GENERAL", "PAT030CodeWidth", strSetting, "PAT030CodeWidth", False)

        QSSXDSProxy.UpdateSettings()


    End Sub

    ''' <summary>
    ''' LoadSettings()
    ''' Load and reapply the UI settings for this form
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub LoadSettings()

        LoadFormDMEensions()

    End Sub

    ''' <summary>
    ''' LoadFormDMEensions()
    ''' Load and set Form dimensions from the Settings file
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub LoadFormDMEensions()

        Try
            ' Stored X and Y that are missing or not numeric put the form at the top-left corner.
            Dim intX As Integer = CInt(settingsPAT030FormX)
            Dim intY As Integer = CInt(settingsPAT030FormY)
            Dim locP As Point = New Point(intX, intY)
            Me.Location = locP
        Catch ex As Exception
            Me.Location = New Point(0, 0)
        End Try

        Try
            ' With no stored width the form opens at 530 x 500; the height is read only when a
            ' width exists.
            If settingsPAT030FormWidth IsNot Nothing Then
                Dim intWidth As Integer = CInt(settingsPAT030FormWidth)
                Dim intHeight As Integer = CInt(settingsPAT030FormHeight)

                Me.Width = intWidth
                Me.Height = intHeight
            Else
                Me.Width = 530
                Me.Height = 500
            End If
        Catch ex As Exception
        End Try

        ' Applied after both branches, so stored and default sizes pass through the same check.
        CoreRoutines.ValidateFormSizing(Me, 400, 300, 0, 0, -1, -1, -1, -1)

    End Sub

#End Region

#Region "Menu Strip"

#Region "File"

    'includes close

    Private Sub tsmUsersManual_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmUsersManual.Click
        Dim contextID As String = "oasispersonnel"
        TELTANORClass.HelpAddRequest("open", contextID, "", "")
    End Sub

    Private Sub tsmAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmAbout.Click
        Try
            TELTANORSystem.GUI.GlobalDialogs.TELTANORAbout.LaunchAbout()
        Catch ex As Exception
        End Try
    End Sub

#End Region

#End Region 'MenuStrip

#Region "TELTANORButton and TextBox"

    Private Sub qbttnFormat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qbttnPreset.Click
        Dim tmpForm As frmMasterFileSelect
        ' The selection form is given this form's reference and the zero-padded district, so it
        ' can hand a chosen preset back.
        tmpForm = New frmMasterFileSelect("pat030", "preset", TELTANORClass.UserDiNo.PadLeft(3, "0"))
        tmpForm._frmPAT030 = Me
        tmpForm.Show()
    End Sub

    Private Sub tsbGetPreset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbGetPreset.Click, tsmGetPreset.Click

        If _IsDirty Then

            Dim msgRes As DialogResult

            msgRes = MessageBox.Show("You have unsaved changes in this form. Do you want to save them before closing?", _
                                      "Save Dialog", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)

            If msgRes = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            ElseIf msgRes = Windows.Forms.DialogResult.Yes Then

                _IsSaved = False
                If DataValidation() = False Then
                    SaveData(Nothing)
                End If
                ' A requested save that did not happen aborts the retrieve, so unsaved edits are
                ' not cleared by ReadPresetRecord.
                If _IsSaved = False Then
                    Exit Sub
                End If

            Else

                _IsDirty = False
                _IsSaved = True

            End If

        End If

        ' ReadPresetRecord clears the table first, so any remaining edits are discarded.
        ReadPresetRecord()
    End Sub

    Private Sub qtxtPresetCode_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles qtxtPresetCode.TextChanged
        booRecordRead = False
    End Sub

#End Region


    Private Sub tlsbReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlsbReport.Click, tsmReport.Click

        ' Each step has its own Try, so a failure in one still lets the later steps run.
        Try
            frmReport.LoadSelection("pat300")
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

    Private Sub mnuClearSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClearSettings.Click
        'When users click the 'Clear Settings' button a pop-up dialog should show up saying the following
        Dim stringBuilder As New StringBuilder

        stringBuilder.AppendLine("This action will delete all your custom settings for this application.")
        stringBuilder.AppendLine("Are you sure you want to proceed?")

        ' Yes only sets the flag, and the settings are cleared later when the form closes. The
        ' default button is No.
        booClearSettingsOnExit = MsgBox(stringBuilder.ToString, MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Confirm Settings Deletion") = MsgBoxResult.Yes

    End Sub
End Class
