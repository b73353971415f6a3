' Edits the list of credential and subject codes linked to one assignment, course number, job code
' or position number in the user's district, and stores that list on the server. The user picks a
' type in qcmbType and a code in qcmbCode. ReadCrossRefRecord then sends a key built from the
' district, the code and the type letter, and ProcessCrossRef turns the reply into rows of
' _CrossRefDataTable, which the grid is bound to. A save goes through DataValidation and then
' SaveData, which sends three server commands in turn. After each command a DoEvents loop waits
' until a callback or HandleTimeout clears _IsProcessing or _IsSearching. The flags _IsDirty,
' _IsSaved and booRecordRead are shared by the toolbar handlers, the close and read prompts and
' the callbacks. They decide whether a prompt appears, whether a close goes ahead and whether a
' save first checks for an existing record.
Imports TELTANORSystem
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.ConstantsAndStructures


Public Class frmPAT040

#Region "Private Section"
    Private _MyMode As TELTANOREnumerations.DATA_FORM_MODE
    Private _MyID As String
    Private _Header As String
    ''' <summary>
    ''' Set by any grid edit, row add or row delete. Cleared by a full read, by FillWindows and by
    ''' declining to save. While it is True, closing the form or reading another record first asks
    ''' whether to save.
    ''' </summary>
    Private _IsDirty As Boolean
    Private _HatchColor As Color
    Private _CloseCaller As Object
    ''' <summary>
    ''' Set in FormClosing when the user cancels the prompt or a requested save does not go through.
    ''' It is reset at the start of each close attempt.
    ''' </summary>
    Private _CloseCancelled As Boolean
    Private _ClosedBySpeedLinkTray As Boolean
    Private _IsCachedMode As Boolean
    Private _SSManager As TELTANORStatusStripManager
    ''' <summary>
    ''' Result of the last save or delete run. It is set True before the first server call and
    ''' cleared by a status 4 reply or a timeout.
    ''' </summary>
    Private _IsSaved As Boolean

    ''' <summary>
    ''' Held True by ReadCrossRefRecord while it waits for ProcessCrossRef. Cleared by
    ''' ProcessCrossRef or HandleTimeout.
    ''' </summary>
    Private _IsSearching As Boolean = False
    ''' <summary>
    ''' Wait flag for the three save calls. It is set True after each send and cleared by
    ''' ProcessDatabaseReturn on status 3 or 4, or by HandleTimeout.
    ''' </summary>
    Private _IsProcessing As Boolean = False

    'crossRef stuff
    Private _CrossRefDataTable As DataTable = New DataTable("_CrossRefDataTable")
    ''' <summary>
    ''' Dropdown lists built once in LoadHardCodedDropDowns. Each entry starts with the code padded
    ''' to 8 characters (6 for job codes and positions), followed by " - " and a name. The first
    ''' characters of a picked entry are therefore the code that the server keys and the saved row
    ''' list use.
    ''' </summary>
    Private arrayCredentials As String()
    ''' <summary>
    ''' Holds only the subjects of the user's district. Entry 0 here and in arrayCredentials is the
    ''' " *NOT ON FILE*" marker, which DataValidation refuses as a code.
    ''' </summary>
    Private arraySubjects As String()
    Private arrayJobCode As String()
    Private arrayPosition As String()
    Private arrayAssignments As String()
    ''' <summary>
    ''' booRecordRead is True once the current type and code have been fully read or saved.
    ''' Changing either combo clears it, which makes the next save check the server for an existing
    ''' record first.
    ''' </summary>
    Private booRecordRead As Boolean
    ''' <summary>
    ''' True only while DataValidation runs ReadCrossRefRecord as an existence check. In that mode
    ''' the reply adds no rows and the table is kept. ReadCrossRefRecord resets it on the way out.
    ''' </summary>
    Private booReadifExists As Boolean
    ''' <summary>
    ''' Set by ProcessCrossRef during an existence check when the reply holds at least one record.
    ''' </summary>
    Private booRecordFound As Boolean
    'grid setup stuff
    Private WithEvents _dgrdcmbFlag As New DataGridViewComboBoxColumn
    Private WithEvents _dgrdcmbCode As New DataGridViewComboBoxColumn

#End Region 'Private
#Region "Other Variables"
    ''' <summary>
    ''' Shared by all open copies of this form. It is raised in Load and lowered in FormClosing only
    ''' when the close goes ahead.
    ''' </summary>
    Private Shared _InstanceCount As Int32 = 0
    ''' <summary>
    ''' Milliseconds that tmMain runs after DisplayStatus shows a message. tmMain_Tick then stops
    ''' the timer and blanks the message.
    ''' </summary>
    Private _TimerTime As Integer = 2500
    Private _IsLoaded As Boolean = False


#End Region 'Other Variables

#Region "Constructors"

    ''' <summary>
    ''' The status strip manager is created after InitializeComponent, once the designer controls of
    ''' the form exist.
    ''' </summary>
    Public Sub New()

        MyBase.New()

        'This call is required by the designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.

        setUpStatusStrips()

    End Sub

#Region "New Methods"
#End Region 'New Methods

#End Region 'Constructors

    Private Sub ShowAuditDetail()

    End Sub

  
    Private Sub PrintForm()
        TELTANORNetBase.TELTANORFormPrinter.PrintForm(Me, True, True)
    End Sub

    ''' <summary>
    ''' Passing Nothing blanks the status text. In both cases tmMain is started, so tmMain_Tick
    ''' clears the text after _TimerTime.
    ''' </summary>
    Private Sub DisplayStatus(ByVal msg As String)
        tslStatus.Text = msg
        tmMain.Interval = _TimerTime
        tmMain.Enabled = True
    End Sub
    Private Sub SetupMenuIcons()
        Icon = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoQSSPERRPTSELECTOR24")

        Me.tsmSave.ToolTipText = "Save"
        Me.tsmSave.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoDISJ24").ToBitmap()
        Me.tsmSaveClose.ToolTipText = "Save and Close"
        Me.tsmSaveClose.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoFOLDERCLOSEDANDDISK24").ToBitmap()


        Me.tsmPrint.ToolTipText = "Print this Form"
        Me.tsmPrint.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoPRINTSCREEN24").ToBitmap()
        Me.tsmClose.ToolTipText = "Close this Form"
        Me.tsmClose.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoEXITS24").ToBitmap()

    End Sub

    ''' <summary>
    ''' Builds the five dropdown arrays from the lookup data held in EntryPoint and holdPositions,
    ''' then fills the type selector.
    ''' </summary>
    Private Sub LoadHardCodedDropDowns()
        'dropdowns that change based on other stuff loaded in propFK
        'need to be fixed up too
        Dim counter As Integer
        Dim dr As DataRow
        counter = 0

        ' One entry per assignment row, with no marker entry, so counter starts at 0 here.
        ReDim arrayAssignments(EntryPoint._OtherAssignmentDataTable.Rows.Count - 1)
        For Each dr In EntryPoint._OtherAssignmentDataTable.Rows
            ' PadRight keeps a short value in the first 8 characters; for example, value "AB12"
            ' with description "Name" gives "AB12     - Name". A value longer than 8 is kept whole
            ' and pushes " - " further right.
            arrayAssignments(counter) = dr("Value").ToString.PadRight(8, " ") & " - " & dr("Description").ToString.Trim
            counter += 1
        Next

        counter = 1

        ' Sized one larger than the row count so index 0 can hold the marker; the real entries
        ' start at index 1.
        ReDim arrayCredentials(EntryPoint._CredentialDataTable.Rows.Count)
        arrayCredentials(0) = " *NOT ON FILE*"
        For Each dr In EntryPoint._CredentialDataTable.Rows
            arrayCredentials(counter) = dr("Code").ToString.PadRight(8, " ") & " - " & dr("Name").ToString
            counter += 1
        Next


        counter = 1

        ReDim arraySubjects(EntryPoint._SubjectDataTable.Rows.Count)
        arraySubjects(0) = " *NOT ON FILE*"
        For Each dr In EntryPoint._SubjectDataTable.Rows
            ' Both district numbers are zero-padded to 3 digits before comparing, so "7" and "007"
            ' match.
            If dr("Dist").ToString.PadLeft(3, "0") = TELTANORClass.UserDiNo.ToString.PadLeft(3, "0") Then
                arraySubjects(counter) = dr("Code").ToString.PadRight(8, " ") & " - " & dr("Name").ToString
                counter += 1
            Else
                ' Each skipped subject shrinks the array by one, so it ends with the marker plus
                ' exactly the matching subjects and no empty slots. For example, 5 subjects of
                ' which 3 match start with 6 slots and end with 4.
                ReDim Preserve arraySubjects(UBound(arraySubjects) - 1)
            End If
        Next


        ReDim arrayJobCode(EntryPoint._JobCodes.Length - 1)
        For counter = 0 To EntryPoint._JobCodes.Length - 1
            ' Job codes are padded on the right with zeros to 6 characters; positions below are
            ' padded on the left.
            arrayJobCode(counter) = EntryPoint._JobCodes(counter).Code.ToString.PadRight(6, "0") & " - " & EntryPoint._JobCodes(counter).Name
        Next

        ' Uses the same shrinking scheme as the subjects. Positions with code 0 are left out, and
        ' the array loses one slot for each.
        ReDim arrayPosition(UBound(holdPositions))
        counter = 0
        For pCounter As Integer = 0 To UBound(holdPositions)
            If Not holdPositions(pCounter).Code = 0 Then
                arrayPosition(counter) = holdPositions(pCounter).Code.ToString.PadLeft(6, "0") & " - " & holdPositions(pCounter).Name
                counter += 1
            Else
                ReDim Preserve arrayPosition(UBound(arrayPosition) - 1)
            End If
        Next

        ' Filled after all arrays are built, because setting SelectedIndex raises
        ' qcmbType_SelectedIndexChanged at once, and that handler loads arrayAssignments into
        ' qcmbCode.
        With qcmbType
            .Items.Add("Assignment")
            .Items.Add("Course Number")
            .Items.Add("Job Code")
            .Items.Add("Position Number")
            .SelectedIndex = 0
        End With

    End Sub

    Private Sub SetupToolbar()
        Me.tsbSave.ToolTipText = "Save [F9]"
        Me.tsbSave.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoDISJ24").ToBitmap()

        Me.tsbGetPreset.ToolTipText = "Retreive Record [F2]"

        Me.tsbGetPreset.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoOPEN24").ToBitmap()


        Me.tsbClose.ToolTipText = "Close [F12]"
        Me.tsbClose.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoEXITS24").ToBitmap()
        Me.tsbSaveClose.ToolTipText = "Save and Close [Ctrl + F9]"
        Me.tsbSaveClose.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoFOLDERCLOSEDANDDISK24").ToBitmap()

        Me.tsbAdd.ToolTipText = "Add Row [Ctrl + F5]"
        Me.tsbAdd.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCREATE24").ToBitmap()
        Me.tsbDeleteRow.ToolTipText = "Delete Row [Ctrl + F6]"
        Me.tsbDeleteRow.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoDELETE24").ToBitmap()
        Me.tsbPrintForm.ToolTipText = "Print this Form [F11]"
        Me.tsbPrintForm.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoPRINTSCREEN24").ToBitmap()
        Me.tsbGridoutput.ToolTipText = "Grid Output - Shift + F11 "
        Me.tsbGridoutput.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoTABLE24").ToBitmap()

        Me.tsbDelete.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoCANCEL24").ToBitmap
        Me.tsbDelete.ToolTipText = "Delete"

        Me.tlsbReport.Image = TELTANORNetBase.TELTANORGlobal.GetTELTANORIcon("icoWRITE24").ToBitmap
        Me.tlsbReport.ToolTipText = "Create Report"

    End Sub


    Private Sub SetFormMode(ByVal formMode As TELTANOREnumerations.DATA_FORM_MODE)


        If formMode <> TELTANOREnumerations.DATA_FORM_MODE.DATA_FORM_MODE_VIEW_RECORD Then

            qgrdCrossRef.Editable = True
            Me.tsmSave.Enabled = True
            Me.tsmSaveClose.Enabled = True
            Me.tsbSave.Enabled = True
            Me.tsbSaveClose.Enabled = True

        Else

            qgrdCrossRef.Editable = False

            Me.tsmSave.Enabled = False
            Me.tsmSaveClose.Enabled = False
            Me.tsbSave.Enabled = False
            Me.tsbSaveClose.Enabled = False
        End If

    End Sub

    Private Sub setUpStatusStrips()

        _SSManager = New TELTANORStatusStripManager(Me)
        _SSManager.SetUpStatusStrips(True, True, True, _
                                     False, False, True, True, True, _
                                     True, TELTANOREnumerations.TELTANORStatusStripMode.TELTANORStatusStripMode_Windows)


    End Sub

    ''' <summary>
    ''' Stopping the timer makes each message clear once; DisplayStatus starts it again for the next
    ''' message.
    ''' </summary>
    Private Sub tmMain_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)

        tmMain.Enabled = False

        tslStatus.Text = ""

    End Sub

    Private Sub tsbAudit_ButtonClick(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ShowAuditDetail()

    End Sub

    ''' <summary>
    ''' DataValidation returns True when it finds a problem, so the save runs only when it returns
    ''' False. _IsDirty then follows the save's result and stays set after a failed save.
    ''' </summary>
    Private Sub tsbSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbSave.Click, tsmSave.Click

        If DataValidation() = False Then

            SaveData(Nothing)
            _IsDirty = Not _IsSaved

        End If

    End Sub

    ''' <summary>
    ''' The close runs even after a failed save. _IsDirty is then still True, so FormClosing asks
    ''' again rather than dropping the changes.
    ''' </summary>
    Private Sub tsbSaveClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmSaveClose.Click, tsbSaveClose.Click

        If DataValidation() = False Then

            SaveData(Nothing)
            _IsDirty = Not _IsSaved
            Me.Close()

        End If

    End Sub


    Private Sub tsbAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbAdd.Click, tsmAddRow.Click
        _IsDirty = True
        ' The grid stops at 96 rows. At 9 characters per row, the list that SaveDataSecondCall
        ' sends is then at most 864 characters.
        If qgrdCrossRef.RowCount <> 96 Then
            With _CrossRefDataTable
                Dim dr As DataRow = .NewRow
                dr.Item("Flag") = "Credential"
                dr.Item("Code") = ""
                .Rows.Add(dr)
                ' The grid's last row is taken as the new row. Its Code cell gets the credential
                ' list to match the default Flag of Credential.
                Dim cboCode As DataGridViewComboBoxCell = qgrdCrossRef.Rows.Item(qgrdCrossRef.RowCount - 1).Cells("Code")
                cboCode.Items.AddRange(arrayCredentials)
            End With
        End If
    End Sub

    Private Sub tsbDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmDeleteRow.Click, tsbDeleteRow.Click
        ' An empty grid has no current row, and nothing is removed or changed.
        If qgrdCrossRef.CurrentRow Is Nothing Then Exit Sub
        _IsDirty = True
        ' Removing a row from the bound grid also removes it from _CrossRefDataTable, so the next
        ' save no longer sends it.
        qgrdCrossRef.Rows.Remove(qgrdCrossRef.CurrentRow)

    End Sub


    Private Sub tsbClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmClose.Click, tsbClose.Click

        Me.Close()

    End Sub

    Private Sub tsbPrintForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmPrint.Click, tsbPrintForm.Click

        PrintForm()

    End Sub
    Private Sub tsbGridOutput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        qgrdCrossRef.OutputGrid()

    End Sub

    ''' <summary>
    ''' The prompt has three outcomes. Cancel keeps the form open. Yes keeps it open unless
    ''' validation passes and all three save calls succeed. No drops the changes. The instance count
    ''' and settings are updated only when the close goes ahead.
    ''' </summary>
    Private Sub frmPAT030_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        _CloseCancelled = False

        If _IsDirty Then
            Dim result As System.Windows.Forms.DialogResult
            result = System.Windows.Forms.MessageBox.Show("You have unsaved changes in this form. Do you want to save them before closing?", _
                                                          "Save Dialog", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
            If result = MsgBoxResult.Cancel Then
                e.Cancel = True
                _CloseCancelled = True
                Exit Sub
            ElseIf result = MsgBoxResult.Yes Then

                ' Cleared first so that a save refused by DataValidation, which never reaches
                ' SaveData, counts as failed and keeps the form open.
                _IsSaved = False
                If DataValidation() = False Then
                    SaveData(Nothing)
                End If

                If _IsSaved = False Then
                    e.Cancel = True
                    _CloseCancelled = True
                    Exit Sub
                End If
            Else
                _IsDirty = False
                _IsSaved = True
            End If


        End If

        _InstanceCount -= 1

        SaveSettings()

    End Sub

    ''' <summary>
    ''' A keypress that reaches the form clears any status message still showing.
    ''' </summary>
    Private Sub frmPAT040_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress

        If Not String.IsNullOrEmpty(tslStatus.Text) Then
            DisplayStatus(Nothing)
        End If

    End Sub

    ''' <summary>
    ''' The order matters. The dropdown arrays must exist before the grid needs them for its Code
    ''' cells, and the table's columns must exist before SetupGrid binds to them. The stored
    ''' position and size are applied after FillWindows.
    ''' </summary>
    Private Sub frmPAT040_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.LoadHardCodedDropDowns()

        Me.SetupMenuIcons()

        Me.SetupToolbar()

        Me.SetupDataTable()

        Me.SetupGrid()

        Me.ssStatus.BringToFront()

        _InstanceCount += 1

        FillWindows()

        LoadSettings()

        _IsLoaded = True

    End Sub

    ''' <summary>
    ''' Both columns hold strings. Flag is "Credential" or "Subject", and Code holds a dropdown
    ''' entry in the form "code - name".
    ''' </summary>
    Private Sub SetupDataTable()
        With _CrossRefDataTable
            .Columns.Clear()
            .Rows.Clear()
            .Columns.Add("Flag", Type.GetType("System.String"))
            .Columns.Add("Code", Type.GetType("System.String"))

        End With
    End Sub

    ''' <summary>
    ''' Rebuilds both columns and rebinds the grid on every call, then gives each row's Code cell
    ''' the list for its Flag. ReadCrossRefRecord calls it after a full read so the new rows get
    ''' their lists; a row with any other Flag gets an empty list.
    ''' </summary>
    Private Sub SetupGrid()

        With _dgrdcmbFlag
            .Items.Clear()
            .Sorted = True
            .AutoComplete = True
            .Items.AddRange(New Object() {"Credential", "Subject"})
        End With

        With qgrdCrossRef
            .Columns.Clear()
            .AutoGenerateColumns = False
            .Columns.Add(_dgrdcmbFlag)
            .Columns(0).Name = "Flag"
            .Columns(0).HeaderText = "Flag"
            .Columns("Flag").ReadOnly = False
            .Columns("Flag").Visible = True
            .Columns("Flag").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Flag").SortMode = DataGridViewColumnSortMode.Automatic
            .Columns("Flag").Width = settingsPAT030FlagWidth

            .Columns.Add(_dgrdcmbCode)
            .Columns(1).Name = "Code"
            .Columns(1).HeaderText = "Code"
            .Columns("Code").ReadOnly = False
            .Columns("Code").Visible = True
            .Columns("Code").HeaderCell.Style.Alignment = DataGridViewContentAlignment.MiddleLeft
            .Columns("Code").SortMode = DataGridViewColumnSortMode.Automatic

            .Columns("Code").Width = settingsPAT030CodeWidth
            ' Columns are added before DataSource is set and AutoGenerateColumns is off, so the
            ' grid shows only these two combo columns, tied to the table through DataPropertyName.
            .DataSource = _CrossRefDataTable
            .Columns("Flag").DataPropertyName = "Flag"

            .Columns("Code").DataPropertyName = "Code"

            'this code sets up the cells
            Dim cboCell As DataGridViewComboBoxCell
            For counter As Integer = 0 To .RowCount - 1

                cboCell = .Rows(counter).Cells("Code")
                cboCell.Items.Clear()

                Select Case .Item("Flag", counter).Value.ToString

                    Case "Subject"
                        cboCell.Items.AddRange(arraySubjects)
                    Case "Credential"
                        cboCell.Items.AddRange(arrayCredentials)
                End Select

            Next
        End With

    End Sub


    Private Sub frmPATOther_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        Try
            Activate()
            DisplayStatus(Nothing)
        Catch ex As Exception
        End Try

    End Sub


    ''' <summary>
    ''' The three commands run in this order: header key, row list, closing call. Each one waits
    ''' for the server before the next is sent, and a failed reply or a timeout clears _IsSaved so
    ''' the calls after it are not sent. CommitEdit first pushes any cell still being edited into
    ''' the grid so it is included.
    ''' </summary>
    Public Sub SaveData(ByVal data As Object)

        _IsSaved = True
        qgrdCrossRef.CommitEdit(DataGridViewDataErrorContexts.CurrentCellChange)
        SaveDataFirstCall(EntryPoint._MySocketProxy)
        If _IsSaved Then SaveDataSecondCall(EntryPoint._MySocketProxy)
        If _IsSaved Then SaveDataThirdCall(EntryPoint._MySocketProxy)
        ' The saved list is what the grid shows, so a later save needs no existence check.
        If _IsSaved Then booRecordRead = True
    End Sub

    ''' <summary>
    ''' Starts the form with no unsaved changes and a blank status. The grid stays empty until a
    ''' record is read.
    ''' </summary>
    Private Sub FillWindows()
        _IsDirty = False
        DisplayStatus(Nothing)

    End Sub

    ''' <summary>
    ''' Sends command 06/01 with the record key, then blocks in DoEvents loops until ProcessCrossRef
    ''' or HandleTimeout ends the wait. A full read clears the table first and lets ProcessCrossRef
    ''' refill it. An existence check leaves the table alone and only sets booRecordFound. The
    ''' function always returns an empty string.
    ''' </summary>
    Private Function ReadCrossRefRecord() As String
        Dim strInfo As String = ""

        If booReadifExists = False Then _CrossRefDataTable.Rows.Clear()

        ' The key starts with the district padded to 3 digits, the same start as the key
        ' SaveDataFirstCall builds.
        strInfo = TELTANORClass.UserDiNo.PadLeft(3, "0")
        Select Case qcmbType.Text
            Case "Assignment"
                ' The dropdown entries are padded to 8 or 6 characters before " - "; a shorter code
                ' text, such as none picked, is padded with spaces to that length.
                strInfo = strInfo & qcmbCode.Text.ToUpper.PadRight(8, " ").Substring(0, 8) & qcmbType.Text.Substring(0, 1)
            Case "Course Number"
                strInfo = strInfo & qcmbCode.Text.ToUpper.PadRight(8, " ") & qcmbType.Text.Substring(0, 1)
            Case "Job Code"
                ' Job codes and positions use 6 code characters plus 2 spaces, so every key has 8
                ' code characters before the type letter. For example, the job code entry "120000
                ' - Name" in district 7 gives "007120000  J".
                strInfo = strInfo & qcmbCode.Text.ToUpper.PadRight(6, " ").Substring(0, 6) & Space(2) & qcmbType.Text.Substring(0, 1)
            Case "Position Number"
                strInfo = strInfo & qcmbCode.Text.ToUpper.PadRight(6, " ").Substring(0, 6) & Space(2) & qcmbType.Text.Substring(0, 1)

        End Select


        ' The cache is reset so that ProcessCrossRef reads only this reply from _HRSCB.Records.
        EntryPoint._HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        EntryPoint._HRSCB.ResetRecords()
        _IsSearching = True

        ' ProcessCrossRef detaches itself when it receives status 03 or 04.
        AddHandler EntryPoint._HRSCB.NotifyReceiveComplete, AddressOf ProcessCrossRef
        AddHandler EntryPoint._HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        EntryPoint._MySocketProxy.TaskInfo = New TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures.ServerTaskInfo("HRE", "HRPAT", "GENERAL")

        EntryPoint._MySocketProxy.SendCommand(New TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures.ServerCommandInfo(EntryPoint._MySocketProxy.TaskInfo, "06", "01", "00", "Y", strInfo))

        DisplayStatus(Nothing)
        ' An existence check leaves the unsaved rows marked as changed.
        If booReadifExists = False Then _IsDirty = False

        ' Waits first for ProcessCrossRef or a timeout to clear _IsSearching, then for any
        ' _IsProcessing still set.
        While _IsSearching = True
            Application.DoEvents()
        End While
        While _IsProcessing
            Application.DoEvents()

        End While
        ' After an existence check the flag is reset, and booRecordRead stays False, so a later
        ' save repeats the check unless the save that ran it goes through.
        If booReadifExists = False Then
            ' Rebuilds the grid so each newly read row's Code cell gets the list for its Flag.
            Me.SetupGrid()
            booRecordRead = True
        End If

        booReadifExists = False
        Return ""
    End Function


    ''' <summary>
    ''' First of the three save calls. It sends command 06/02/01 with the record key and waits until
    ''' ProcessDatabaseReturn or HandleTimeout clears _IsProcessing. It returns Nothing in every
    ''' case, so success must be read from _IsSaved.
    ''' </summary>
    Protected Friend Function SaveDataFirstCall(ByRef SearchSocket As TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy, Optional ByVal booDelete As Boolean = False) As String
        Dim ErrorInfo As String = Nothing
        Dim strInfo As String = ""

        ' The key is the district, the first 8 characters of the code text (6 for a job code or
        ' position, as the read takes them) padded with spaces and upper-cased, and the type letter.
        ' For example, district 7 with assignment "ab12" gives "007AB12    A".
        strInfo = TELTANORClass.UserDiNo.ToString.PadLeft(3, "0") & qcmbCode.Text.PadRight(8, " ").Substring(0, If(qcmbType.Text = "Job Code" Or qcmbType.Text = "Position Number", 6, 8)).ToUpper.PadRight(8, " ") _
        & qcmbType.Text.Substring(0, 1)

        EntryPoint._HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        EntryPoint._HRSCB.ResetRecords()
        DisplayStatus("Registering Callback Delegate..")
        AddHandler EntryPoint._HRSCB.NotifyProcessCommand, AddressOf ProcessDatabaseReturn
        AddHandler EntryPoint._HRSCB.NotifyReceiveComplete, AddressOf ProcessDatabaseReturn
        AddHandler EntryPoint._HRSCB.NotifyServerTimeout, AddressOf HandleTimeout

        DisplayStatus("Sending query to server..")

        EntryPoint._MySocketProxy.TaskInfo = New TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures.ServerTaskInfo("HRE", "HRPAT", "GENERAL")

        ' An exception from the send is caught and ignored. The wait below then ends only through
        ' a callback or HandleTimeout.
        Try

            EntryPoint._MySocketProxy.SendCommand(New TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures.ServerCommandInfo(EntryPoint._MySocketProxy.TaskInfo, "06", "02", "01", "Y", strInfo))

        Catch ex As Exception
        End Try
        _IsProcessing = True
        DisplayStatus("Query sent waiting for server..")
        While _IsProcessing
            Application.DoEvents()
        End While

        Return ErrorInfo

    End Function
    ''' <summary>
    ''' Second save call. It sends all grid rows as one string in command 06/02/02, with
    ''' NumberOfRecords set to the grid's row count. For a delete, the string is emptied. It returns
    ''' True in every case, and failure shows only in _IsSaved.
    ''' </summary>
    Protected Friend Function SaveDataSecondCall(ByRef SearchSocket As TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy, Optional ByVal booDelete As Boolean = False) As Boolean
        Dim strInfo As String = ""
        Dim sckinfo As TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures.ServerCommandInfo
        ' Each row contributes 9 characters: the first 8 of Code and the first letter of Flag. For
        ' example, "CRED0001 - Name" with "Credential" gives "CRED0001C". This matches the layout
        ' ProcessCrossRef reads back. A shorter Code, such as the blank one of a row added and not yet
        ' filled in, is padded with spaces.
        For X As Integer = 0 To Me.qgrdCrossRef.RowCount - 1

            strInfo = strInfo & Me.qgrdCrossRef(1, X).Value.ToString.PadRight(8, " ").Substring(0, 8) & Me.qgrdCrossRef(0, X).Value.ToString.Substring(0, 1)

        Next

        If booDelete = True Then strInfo = ""

        EntryPoint._HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        EntryPoint._HRSCB.ResetRecords()
        DisplayStatus("Registering Callback Delegate..")
        AddHandler EntryPoint._HRSCB.NotifyProcessCommand, AddressOf ProcessDatabaseReturn
        AddHandler EntryPoint._HRSCB.NotifyReceiveComplete, AddressOf ProcessDatabaseReturn
        AddHandler EntryPoint._HRSCB.NotifyServerTimeout, AddressOf HandleTimeout

        DisplayStatus("Sending query to server..")

        EntryPoint._MySocketProxy.TaskInfo = New TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures.ServerTaskInfo("HRE", "HRPAT", "GENERAL")
        sckinfo = New TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures.ServerCommandInfo(EntryPoint._MySocketProxy.TaskInfo, "06", "02", "02", "Y", strInfo)
        sckinfo.NumberOfRecords = Me.qgrdCrossRef.RowCount.ToString
        EntryPoint._MySocketProxy.SendCommand(EntryPoint._MySocketProxy.TaskInfo, sckinfo)
        _IsProcessing = True
        DisplayStatus("Query sent waiting for server..")
        While _IsProcessing
            Application.DoEvents()
        End While

        Return True

    End Function
    ''' <summary>
    ''' Closing save call 06/02/03, with an empty payload. SaveData sends it only after the first
    ''' two calls succeed, and its status 3 reply shows "Save Complete".
    ''' </summary>
    Protected Friend Function SaveDataThirdCall(ByRef SearchSocket As TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy) As String
        Dim ErrorInfo As String = Nothing
        Dim strInfo As String = ""

        EntryPoint._HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        EntryPoint._HRSCB.ResetRecords()
        AddHandler EntryPoint._HRSCB.NotifyProcessCommand, AddressOf ProcessDatabaseReturn
        AddHandler EntryPoint._HRSCB.NotifyReceiveComplete, AddressOf ProcessDatabaseReturn
        AddHandler EntryPoint._HRSCB.NotifyServerTimeout, AddressOf HandleTimeout

        DisplayStatus("Sending query to server..")

        EntryPoint._MySocketProxy.TaskInfo = New TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures.ServerTaskInfo("HRE", "HRPAT", "GENERAL")
        EntryPoint._MySocketProxy.SendCommand(New TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures.ServerCommandInfo(EntryPoint._MySocketProxy.TaskInfo, "06", "02", "03", "Y", strInfo))
        _IsProcessing = True
        DisplayStatus("Query sent waiting for server..")
        While _IsProcessing
            Application.DoEvents()
        End While

        Return ErrorInfo

    End Function
    ''' <summary>
    ''' Handles replies to a read. Status 04 ends the wait with no rows. Status 03 detaches the
    ''' handler and still reads the cached records; any other status reads them while the handler
    ''' stays attached. An empty cache ends the wait, and an existence check stops as soon as a
    ''' record is present.
    ''' </summary>
    Public Sub ProcessCrossRef(ByVal sender As Object, ByRef MH As TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy.MessageHeaderNET, strInfo As String, ByVal ServerReqStatus As TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy.ServerRequestStatus)

        Select Case MH.strStatus
            Case "03"
                RemoveHandler EntryPoint._HRSCB.NotifyReceiveComplete, AddressOf ProcessCrossRef
                DisplayStatus(Nothing)
            Case "04"
                RemoveHandler EntryPoint._HRSCB.NotifyReceiveComplete, AddressOf ProcessCrossRef
                _IsProcessing = False
                _IsSearching = False
                DisplayStatus(Nothing)
                If booReadifExists = False Then _IsDirty = False
                DisplayStatus(Nothing)
                Exit Sub

        End Select


        Dim cstmRec() As String = EntryPoint._HRSCB.Records

        ' No records means nothing exists for the key. An existence check then leaves
        ' booRecordFound False, and a full read leaves the table empty.
        If cstmRec(0) Is Nothing Then
            _IsProcessing = False
            _IsSearching = False
            Exit Sub
        End If

        If booReadifExists = True Then
            booRecordFound = True
            _IsProcessing = False
            _IsSearching = False

            Exit Sub
        End If

        ' Each record is read by position: characters 1 to 8 are the code, character 9 is the flag
        ' letter, and characters 10 to 39 are the name. For example, "CRED0001CName" gives Flag
        ' Credential and Code "CRED0001 - Name". A flag letter other than C or S leaves Flag
        ' unset.
        For Each q As String In SplitRecords(cstmRec, MH.strRec_Size)

            Dim dataRow As DataRow = _CrossRefDataTable.NewRow
            Select Case Mid(q, 9, 1)
                Case "C"
                    dataRow.Item("Flag") = "Credential"
                Case "S"
                    dataRow.Item("Flag") = "Subject"
            End Select
            dataRow.Item("Code") = Mid(q, 1, 8) & " - " & Mid(q, 10, 30).Trim
            _CrossRefDataTable.Rows.Add(dataRow)

        Next


        _IsProcessing = False
        _IsSearching = False

    End Sub
    ''' <summary>
    ''' Only command 6, option 2 is handled. Statuses 1 and 2 keep the save loop waiting. Statuses 3
    ''' and 4 end the wait and detach the handlers; 4 also marks the save as not done.
    ''' </summary>
    Private Sub ProcessDatabaseReturn(ByVal sender As Object, ByRef MH As TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy.MessageHeaderNET, strInfo As String, ByVal ServerReqStatus As TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy.ServerRequestStatus)
        Dim recordSize As Integer = CInt(MH.strRec_Size)
        Dim recordCount As Integer = CInt(MH.strNum_Recs)
        ' A reply for any other command or option changes no flag, so the waiting loop keeps
        ' running.
        Select Case CLng(MH.strCmd)
            Case 6
                Select Case CInt(MH.strOption)
                    Case 2
                        Select Case CInt(MH.strStatus)
                            Case 1
                                _IsProcessing = True
                            Case 2
                                _IsProcessing = True
                            Case 3
                                _IsProcessing = False
                                remDatabaseEventHandles()
                                _IsProcessing = False
                                DisplayStatus("Save Complete")
                            Case 4
                                remDatabaseEventHandles()
                                _IsSaved = False
                                _IsProcessing = False
                                DisplayStatus("Update failed")

                        End Select
                    Case Else

                End Select

        End Select
    End Sub
    ''' <summary>
    ''' Detaches one copy of each handler that the save calls attach. Each removal has its own Try,
    ''' so a failure in one still lets the others run.
    ''' </summary>
    Private Sub remDatabaseEventHandles()
        Try
            RemoveHandler EntryPoint._HRSCB.NotifyProcessCommand, AddressOf ProcessDatabaseReturn
        Catch ex As Exception
        End Try
        Try
            RemoveHandler EntryPoint._HRSCB.NotifyReceiveComplete, AddressOf ProcessDatabaseReturn
        Catch ex As Exception
        End Try
        Try
            RemoveHandler EntryPoint._HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Clears both wait flags so that whichever DoEvents loop is running can exit, and marks a
    ''' save that was waiting as not done.
    ''' </summary>
    Private Sub HandleTimeout(ByVal sender As Object)
        remDatabaseEventHandles()
        _IsSaved = False
        _IsSearching = False
        _IsProcessing = False

    End Sub

    Private Sub ModifyData()

        qgrdCrossRef.CommitEdit(DataGridViewDataErrorContexts.CurrentCellChange)
    End Sub

    ''' <summary>
    ''' Returns True when the form must not be saved and False when the save may go ahead. The row
    ''' check comes first and stops at the first row that has a Flag but no real Code, moving the
    ''' current cell to that row.
    ''' </summary>
    Private Function DataValidation() As Boolean

        ' Focus leaves the grid and comes back before the rows are read, which ends any cell edit
        ' still open.
        qlblDummy.Focus()
        qgrdCrossRef.Focus()
        With qgrdCrossRef
            For cnt As Integer = 0 To .RowCount - 1
                ' The marker entry " *NOT ON FILE*" trims to "*NOT ON FILE*", so picking it counts
                ' as no code. A row with an empty Flag is not checked.
                If Not .Item(0, cnt).Value.ToString.Trim = "" AndAlso (.Item("Code", cnt).Value.ToString.Trim = "" _
                    Or .Item("Code", cnt).Value.ToString.Trim = "*NOT ON FILE*") Then
                    DisplayStatus("Code is required.")
                    .CurrentCell = .Item("Code", cnt)
                    Return True
                End If
            Next
        End With
        ' When the selected code was picked but neither read nor saved, the server is asked whether
        ' a record already exists. A save is refused in that case, so an unseen list is not
        ' overwritten.
        If booRecordRead = False Then
            booReadifExists = True
            booRecordFound = False
            ReadCrossRefRecord()
            If booRecordFound = True Then
                DisplayStatus("This record already exists.")
                qcmbCode.Focus()
                Return True
            End If
        End If
        DisplayStatus("")
        Return False
    End Function

    Private Sub qgrdNtMedical_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles qgrdCrossRef.CellValueChanged

        ' A changed Flag or Code is an unsaved change, as an added or removed row is.
        _IsDirty = True

        ' A new Flag empties the row's Code and swaps its list, so the Code cannot keep an entry
        ' from the other list.
        If e.ColumnIndex = 0 Then
            Dim cboCell As DataGridViewComboBoxCell
            cboCell = qgrdCrossRef.Rows(e.RowIndex).Cells("Code")
            Dim txt As String = cboCell.Value.ToString
            cboCell.Items.Clear()
            ' Setting the value raises this event again for column 1, where it only marks the form
            ' dirty.
            cboCell.Value = ""
            Select Case Me.qgrdCrossRef.Item(e.ColumnIndex, e.RowIndex).Value.ToString
                Case "Credential"
                    cboCell.Items.AddRange(arrayCredentials)
                Case "Subject"
                    cboCell.Items.AddRange(arraySubjects)
                Case Else
            End Select

        End If

    End Sub
    ''' <summary>
    ''' Runs when the form closes. If the clear-settings option was confirmed, only the clear
    ''' request goes out, and the current position, size and column widths are not stored.
    ''' </summary>
    Private Sub SaveSettings()

        If booClearSettingsOnExit = True Then
            TELTANORSystem.TELTANORNetBase.QSSXDSProxy.AddSettingsUpdate("", "", "", True, False)
            TELTANORSystem.TELTANORNetBase.QSSXDSProxy.UpdateSettings()
            Exit Sub
        End If

        ' Each value is stored in its setting variable and handed to AddSettingsUpdate.
        ' UpdateSettings is called once after all of them.
        settingsPAT040FormX = Me.Location.X.ToString
        TELTANORSystem.TELTANORNetBase.QSSXDSProxy.AddSettingsUpdate("GENERAL", "PAT040FormX", CStr(settingsPAT040FormX), "PAT040FormX", False)
        settingsPAT040FormY = Me.Location.Y.ToString
        TELTANORSystem.TELTANORNetBase.QSSXDSProxy.AddSettingsUpdate("GENERAL", "PAT040FormY", CStr(settingsPAT040FormY), "PAT040FormY", False)
        settingsPAT040FormWidth = Me.Width.ToString
        TELTANORSystem.TELTANORNetBase.QSSXDSProxy.AddSettingsUpdate("GENERAL", "PAT040FormWidth", CStr(settingsPAT040FormWidth), "PAT040FormWidth", False)
        settingsPAT040FormHeight = Me.Height.ToString
        TELTANORSystem.TELTANORNetBase.QSSXDSProxy.AddSettingsUpdate("GENERAL", "PAT040FormHeight", CStr(settingsPAT040FormHeight), "PAT040FormHeight", False)

        ' The column widths have their own Try, so a failure here still lets UpdateSettings run.
        Try
            settingsPAT040FlagWidth = Me.qgrdCrossRef.Columns(0).Width.ToString
            TELTANORSystem.TELTANORNetBase.QSSXDSProxy.AddSettingsUpdate("GENERAL", "PAT040FlagWidth", CStr(settingsPAT040FlagWidth), "PAT040FlagWidth", False)
            settingsPAT040CodeWidth = Me.qgrdCrossRef.Columns(1).Width.ToString
            TELTANORSystem.TELTANORNetBase.QSSXDSProxy.AddSettingsUpdate("GENERAL", "PAT040CodeWidth", CStr(settingsPAT040CodeWidth), "PAT040CodeWidth", False)

        Catch ex As Exception
        End Try

        TELTANORSystem.TELTANORNetBase.QSSXDSProxy.UpdateSettings()

    End Sub

    Private Sub LoadSettings()

        LoadFormDMEensions()

    End Sub

    ''' <summary>
    ''' A position that cannot be converted places the form at 0,0. With no stored width, the form
    ''' gets 530 by 500. ValidateFormSizing runs last, after both have been applied.
    ''' </summary>
    Private Sub LoadFormDMEensions()

        Try
            Dim newX As Integer = CInt(settingsPAT040FormX)
            Dim newY As Integer = CInt(settingsPAT040FormY)
            Dim newPoint As New Point(newX, newY)
            Me.Location = newPoint
        Catch exNew As Exception
            Me.Location = New Point(0, 0)
        End Try

        Try

            ' Both values are converted before either is applied, so a failed conversion leaves
            ' the current size unchanged.
            If Not settingsPAT040FormWidth Is Nothing Then
                Dim newWidth As Integer = CInt(settingsPAT040FormWidth)
                Dim newHeight As Integer = CInt(settingsPAT040FormHeight)
                Me.Width = newWidth
                Me.Height = newHeight
            Else
                Me.Width = 530
                Me.Height = 500
            End If
        Catch exNew As Exception
        End Try

        TELTANORSystem.TELTANORNetBase.CoreRoutines.ValidateFormSizing(Me, 400, 300)

    End Sub

    Private Sub tsmUsersManual_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmUsersManual.Click

        TELTANORSystem.TELTANORNetBase.TELTANORClass.HelpAddRequest("open", "oasispersonnel", "", "")

    End Sub

    Private Sub tsmAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmAbout.Click
        Try
            TELTANORSystem.GUI.GlobalDialogs.TELTANORAbout.LaunchAbout()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Offers to save unsaved changes, as FormClosing does, before a full read replaces the grid.
    ''' Cancel, or a save that does not go through, leaves the grid as it is.
    ''' </summary>
    Private Sub tsbGetPreset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmGetPreset.Click, tsbGetPreset.Click


        If _IsDirty = True Then

            Dim result As System.Windows.Forms.DialogResult
            result = System.Windows.Forms.MessageBox.Show("You have unsaved changes in this form. Do you want to save them before closing?", _
                                                          "Save Dialog", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)

            If result = MsgBoxResult.Cancel Then

                Exit Sub

            ElseIf result = MsgBoxResult.Yes Then

                _IsSaved = False
                If DataValidation() = False Then
                    SaveData(Nothing)
                End If

                If _IsSaved = False Then
                    Exit Sub
                End If


            Else
                ' Answering No drops the changes; the read below clears the table anyway.
                _IsDirty = False
                _IsSaved = True
            End If

        End If

        ' booReadifExists is False here because every read resets it, so this is a full read.
        ReadCrossRefRecord()

    End Sub

    ''' <summary>
    ''' Refills qcmbCode for the new type. Course Number has no list; the box accepts up to 6 typed
    ''' characters.
    ''' </summary>
    Private Sub qcmbType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles qcmbType.SelectedIndexChanged

        qcmbCode.Items.Clear()
        Select Case qcmbType.Text

            Case "Assignment"
                qcmbCode.Items.AddRange(arrayAssignments)

            Case "Course Number"
                qcmbCode.DropDownStyle = ComboBoxStyle.DropDown
                qcmbCode.MaxLength = 6

            Case "Job Code"
                qcmbCode.Items.AddRange(arrayJobCode)

            Case "Position Number"
                qcmbCode.Items.AddRange(arrayPosition)

        End Select

        booRecordRead = False

    End Sub

    ''' <summary>
    ''' Sends the header key, an empty row list and the closing call, stopping at a call that fails.
    ''' It then re-reads the record so the grid shows what the server now holds.
    ''' </summary>
    Private Sub tsbDelete_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmDelete.Click, tsbDelete.Click

        qgrdCrossRef.CommitEdit(DataGridViewDataErrorContexts.CurrentCellChange)
        _IsSaved = True
        SaveDataFirstCall(EntryPoint._MySocketProxy, True)
        If _IsSaved Then SaveDataSecondCall(EntryPoint._MySocketProxy, True)
        If _IsSaved Then SaveDataThirdCall(EntryPoint._MySocketProxy)
        ' The re-read is a full one and clears _IsDirty, whether or not the delete went through.
        ReadCrossRefRecord()
        DisplayStatus(If(_IsSaved, "Record deleted.", "Update failed"))
    End Sub

    Private Sub qcmbCode_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles qcmbCode.SelectedIndexChanged

        booRecordRead = False

    End Sub

    ''' <summary>
    ''' Each step has its own Try and its own message box. A failure while setting up the report
    ''' form still lets the progress display close and the report form show.
    ''' </summary>
    Private Sub tlsbReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmReport.Click, tlsbReport.Click

        Try
            frmReport.LoadSelection("pat400")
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
    ''' The answer only sets booClearSettingsOnExit; SaveSettings acts on it when the form closes.
    ''' No is the default button, and answering No turns the option back off.
    ''' </summary>
    Private Sub mnuClearSettings_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuClearSettings.Click

        Dim strMessage As New System.Text.StringBuilder
        strMessage.AppendLine("This action will delete all your custom settings for this application.")
        strMessage.AppendLine("Are you sure you want to proceed?")

        booClearSettingsOnExit = MsgBox(strMessage.ToString, MsgBoxStyle.Question Or MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2, "Confirm Settings Deletion") = MsgBoxResult.Yes

    End Sub

End Class
