' Loads a stored report format and its field list from the server into this form, and handles the
' toolbar actions for getting, copying, clearing, printing and saving a format. GetFormat and
' GetFields each attach ProcessDatabaseReturn and HandleTimeout to the shared callback object,
' send one command, and then spin on _IsProcessing until a reply or a timeout clears it.
' ProcessDatabaseReturn routes each reply by command, option and status. It fills _ReadDIFormat
' and booRecordFound for format reads, and writes rows into qgrdFields for field reads. The click
' handlers set booLoadingFormat around these loads so that grid edits made by the code are not
' taken as user changes to the field number.
Imports TELTANORSystem.TELTANORNetBase

Partial Public Class frmJH0010
    Inherits System.Windows.Forms.Form

    ' Holds the length of the record in the different areas
    Private HLineLength() As Integer = New Integer(10) {}
    ''' <summary>
    ''' Each array is declared with upper bound 10, so it has eleven slots, indexes 0 through 10.
    ''' The D, F and G arrays match the area letters written into grid column 3, and H is used for
    ''' area "A".
    ''' </summary>
    Private DLineLength() As Integer = New Integer(10) {}
    Private FLineLength() As Integer = New Integer(10) {}
    Private GLineLength() As Integer = New Integer(10) {}
    'added for distict comboboxs 
    Private _dsDropDownLists As New DataSet("DropDownList")
    ''' <summary>
    ''' All four tables belong to one DataSet and are created when the form is constructed. Their
    ''' names must stay distinct, because adding a second table with the same name to a DataSet
    ''' throws.
    ''' </summary>
    Private _dtSize As DataTable = _dsDropDownLists.Tables.Add("Size")
    Private _dtType As DataTable = _dsDropDownLists.Tables.Add("Type")
    ''' <summary>
    ''' BuildScreen binds this table or _dtReactivate to qcmbInactive by its "Key" and "Description"
    ''' columns, so both tables need those columns.
    ''' </summary>
    Private _dtDeactivate As DataTable = _dsDropDownLists.Tables.Add("Deactivate")
    Private _dtReactivate As DataTable = _dsDropDownLists.Tables.Add("Reactivate")


    'holds the format record for saving and for reading

    Private Sub SaveSettings()
        ' When clearing is requested, a single update with empty section, key and value and a True
        ' flag replaces the per-setting entries. UpdateSettings is called last in both branches,
        ' after every entry has been added.
        If booClearSettingsOnExit Then
            TELTANORSystem.TELTANORNetBase.QSSXDSProxy.AddSettingsUpdate("", "", "", True)
            TELTANORSystem.TELTANORNetBase.QSSXDSProxy.UpdateSettings()
        Else

            TELTANORSystem.TELTANORNetBase.QSSXDSProxy.AddSettingsUpdate("GENERAL", "JH0010FormWidth", Me.Location.X.ToString, "JH0010FormWidth")
            TELTANORSystem.TELTANORNetBase.QSSXDSProxy.AddSettingsUpdate("GENERAL", "JH0010FormLocationY", Me.Location.Y.ToString, "JH0010FormLocationY")
            TELTANORSystem.TELTANORNetBase.QSSXDSProxy.AddSettingsUpdate("GENERAL", "JH0010FormWidth", Me.Width.ToString, "JH0010FormWidth")
            TELTANORSystem.TELTANORNetBase.QSSXDSProxy.AddSettingsUpdate("GENERAL", "JH0010FormHeight", Me.Height.ToString, "JH0010FormHeight")
            ' Grid layout is saved under the name "frmJH0010Grid" together with the queued
            ' position and size entries, before the single UpdateSettings call.
            TELTANORSystem.TELTANORNetBase.SaveCustomSettings.SaveGridSettings(Me.qgrdFields, True, True, True, "frmJH0010Grid")
            TELTANORSystem.TELTANORNetBase.QSSXDSProxy.UpdateSettings()
        End If
    End Sub

    ''' <summary>
    ''' Runs only when a Format ID is typed. The key is the user's district number passed through
    ''' GetFixedLengthString with length 3 and fill character "0", followed by the upper-cased ID.
    ''' For example, if that gives "007" and the ID is "ab1", the key is "007AB1".
    ''' </summary>
    Private Sub tlStrpBttnGetFormat_Click(sender As Object, e As System.EventArgs) Handles tlStrpBttnGetFormat.Click, tsmGetFormat.Click
        'This will get the Format ID

        If qtxtFormatID.Text.Trim <> "" Then
            ' This is set before any server call because filling the grid raises CellValueChanged.
            ' While it is True, a change in column 0 does not set booFieldNumChanaged.
            booLoadingFormat = True
            GetFormat(EntryPoint._MySocketProxy, CoreRoutines.GetFixedLengthString(TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.ToString.Trim, 3, "0"c, False) & qtxtFormatID.Text.ToUpper)

            ' booRecordFound is reset at the start of every format reply and set only when a
            ' record arrives, so False here means this lookup returned nothing or failed.
            If booRecordFound = False Then
                DisplayMsg("No records found for the entered Format")
                booLoadingFormat = False
                Exit Sub
            End If

            'for retrieving
            _SaveDIFormat = _ReadDIFormat

            ' The screen header is built from _SaveDIFormat, the same value just assigned from
            ' _ReadDIFormat, before the field request replaces the grid contents.
            BuildScreen(_SaveDIFormat)

            GetFields(EntryPoint._MySocketProxy, CoreRoutines.GetFixedLengthString(TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.ToString.Trim, 3, "0"c, False) & qtxtFormatID.Text.ToUpper)

            ' Once a format is loaded, the district, Copy From and Retrieve controls are locked.
            ' booFormatIDRead tells the Retrieve handler that this ID came from an actual load.
            booFormatIDRead = True
            strHoldFormatID = qtxtFormatID.Text
            qcmbDistrict.Enabled = False
            qtxtCopyFrom.Enabled = False

            tsmRetrieve.Enabled = False
            tlStrpBttnRetrieve.Enabled = False

            booLoadingFormat = False

        End If

    End Sub

    ''' <summary>
    ''' Copies another format into the screen. It first checks whether the typed Format ID already
    ''' exists, and then reads the Copy From format, possibly from another district.
    ''' </summary>
    Private Sub tlStrpBttnRetrieve_Click(sender As Object, e As System.EventArgs) Handles tlStrpBttnRetrieve.Click, tsmRetrieve.Click

        Dim strDistrict As String       'holds the distctrict number that was selected

        If qtxtCopyFrom.Text.Trim = "" Then
            DisplayMsg("Copy From is required when retrieving the Copy From Format.")
            Exit Sub
        End If
        booLoadingFormat = True
        GetFormat(EntryPoint._MySocketProxy, CoreRoutines.GetFixedLengthString(TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.ToString.Trim, 3, "0"c, False) & qtxtFormatID.Text.ToUpper)
        ' A found ID is rejected only when it was not loaded through Get Format. After a Get
        ' Format, booFormatIDRead is True, so the copy goes ahead.
        If booRecordFound = True And booFormatIDRead = False Then
            DisplayMsg("The Format ID already exists, no Copy From may be entered.")
            Exit Sub
        End If

        ' get which district to use 
        ' if they just want the copy from then use their district number
        ' if they are going against a different district then use that district number
        If qcmbDistrict.SelectedItem.ToString.Substring(0, 3).Trim = "" Then
            strDistrict = CoreRoutines.GetFixedLengthString(TELTANORSystem.TELTANORNetBase.TELTANORClass.UserDiNo.ToString.Trim, 3, "0"c, False)
        Else
            strDistrict = CoreRoutines.GetFixedLengthString(qcmbDistrict.SelectedItem.ToString.Substring(0, 3).Trim, 3, "0"c, False)
        End If

        ' This second GetFormat overwrites _ReadDIFormat and booRecordFound with the Copy From
        ' result, so the check below tests the copy source, not the Format ID.
        GetFormat(EntryPoint._MySocketProxy, strDistrict & qtxtCopyFrom.Text.ToUpper)

        If booRecordFound = False Then
            DisplayMsg("Copy From format not found.")
            booLoadingFormat = False
            Exit Sub
        End If

        ' The copied header is shown from _ReadDIFormat, and _SaveDIFormat is not assigned here.
        ' The fields are then read with the same district-plus-Copy-From key.
        BuildScreen(_ReadDIFormat)
        GetFields(EntryPoint._MySocketProxy, strDistrict & qtxtCopyFrom.Text.ToUpper)

        booLoadingFormat = False
    End Sub

    ''' <summary>
    ''' Always returns Nothing. The result is left in _ReadDIFormat and booRecordFound by
    ''' ProcessDatabaseReturn when it handles command 11, option 4.
    ''' </summary>
    Protected Friend Function GetFormat(ByRef SearchSocket As TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy, ByVal key As String) As String

        GetFormat = Nothing

        ' Caching is turned off and earlier records are reset on the shared callback object before
        ' each request, so records from a previous query are not mixed in.
        With EntryPoint._HRSCB
            .Caching = HRSocketCallBack.CACHING_MODE.NO_CACHING
            .ResetRecords()
            DisplayMsg("Registering Callback Delegate..")
            ' Handlers are added on every call and removed by remDatabaseEventHandles or
            ' HandleTimeout when the reply ends. Without that removal, repeated calls would stack
            ' handlers and each reply would be processed more than once.
            AddHandler EntryPoint._HRSCB.NotifyProcessCommand, AddressOf ProcessDatabaseReturn
            AddHandler EntryPoint._HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
            DisplayMsg("Sending query to server..")
            _SearchSocket = SearchSocket
            _SearchSocket.TaskInfo = New TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures.ServerTaskInfo("HRE", "HRJHMN",
            "GENERAL")
            Dim ServerCmdInfo As New TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures.ServerCommandInfo(_SearchSocket.TaskInfo,
            "11", "04", "00", "N", key)
            ' The flag is raised before the command is sent, so a reply arriving at once cannot be
            ' overwritten by a later True.
            _IsProcessing = True
            With _SearchSocket
                .CommandInfo = ServerCmdInfo
                .SendCommand(.TaskInfo, .CommandInfo)
            End With
            DisplayMsg("Query sent waiting for server..")
        End With
        ' Application.DoEvents keeps the UI message loop running so the callback events can fire.
        ' Only the end and failed statuses, or HandleTimeout, set _IsProcessing to False and let
        ' this loop finish.
        While _IsProcessing = True
            Application.DoEvents()
        End While
    End Function

    ''' <summary>
    ''' Uses the same send-and-wait pattern as GetFormat, but with option "05", so the replies go to
    ''' the grid-filling branch of ProcessDatabaseReturn. It always returns Nothing.
    ''' </summary>
    Protected Friend Function GetFields(ByRef SearchSocket As TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy, ByVal key As String) As String

        GetFields = Nothing

        With EntryPoint._HRSCB
            .Caching = HRSocketCallBack.CACHING_MODE.NO_CACHING
            .ResetRecords()
            DisplayMsg("Registering Callback Delegate..")
            AddHandler EntryPoint._HRSCB.NotifyProcessCommand, AddressOf ProcessDatabaseReturn
            AddHandler EntryPoint._HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
            DisplayMsg("Sending query to server..")
            _SearchSocket = SearchSocket
            _SearchSocket.TaskInfo = New TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures.ServerTaskInfo("HRE", "HRJHMN",
            "GENERAL")
            Dim ServerCmdInfo As New TELTANORSystem.ConstantsAndStructures.TELTANORDataStructures.ServerCommandInfo(_SearchSocket.TaskInfo,
            "11", "05", "00", "N", key)
            _IsProcessing = True
            With _SearchSocket
                .CommandInfo = ServerCmdInfo
                .SendCommand(.TaskInfo, .CommandInfo)
            End With
            DisplayMsg("Query sent waiting for server..")
        End With
        While _IsProcessing = True
            Application.DoEvents()
        End While

        'recalculates the length of the line area length so if they add fields it will keep up with it.
        Call ReCalculateLineLength()
    End Function
    ''' <summary>
    ''' The header values arrive as strings and are converted with CType. A non-numeric command,
    ''' option, status, record size or record count would throw here, before any branch runs.
    ''' </summary>
    Private Sub ProcessDatabaseReturn(sender As Object, ByRef MH As TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy.MessageHeaderNET,
    ByVal strInfo As String, ByVal ServerReqStatus As TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy.ServerRequestStatus)

        ' Translates reply from server and analyzes

        Dim Count As Integer = CType(MH.strRec_Size, Integer)
        Dim NumRecs As Integer = CType(MH.strNum_Recs, Integer)
        Dim arRecords() As String
        'This will find which file we a working on
        Select Case CType(MH.strCmd, Long)
            ' Command 5 replies only drive the wait flag and the status text. Status 1 and 2 keep
            ' waiting, and status 3 and 4 detach the handlers and stop the wait. Only option 5
            ' reports completion on success.
            Case 5
                Select Case CType(MH.strOption, Integer)
                    Case 3
                        Select Case CType(MH.strStatus, Integer)
                            Case 1
                                'started
                                _IsProcessing = True
                            Case 2
                                'In process
                                _IsProcessing = True
                            Case 3
                                'End
                                remDatabaseEventHandles()
                                _IsProcessing = False
                                DisplayMsg(Nothing)
                            Case 4
                                'Failed
                                remDatabaseEventHandles()
                                _IsProcessing = False
                                DisplayMsg("Record update failed")
                        End Select

                    Case 4
                        Select Case CType(MH.strStatus, Integer)
                            Case 1
                                'started
                                _IsProcessing = True
                            Case 2
                                'In process
                                _IsProcessing = True
                            Case 3
                                'End
                                remDatabaseEventHandles()
                                _IsProcessing = False
                                DisplayMsg(Nothing)
                            Case 4
                                'Failed
                                remDatabaseEventHandles()
                                _IsProcessing = False
                                DisplayMsg("Record update failed")
                        End Select

                    Case 5
                        Select Case CType(MH.strStatus, Integer)
                            Case 1
                                'started
                                _IsProcessing = True
                            Case 2
                                'In process
                                _IsProcessing = True
                            Case 3
                                'End
                                remDatabaseEventHandles()
                                _IsProcessing = False
                                DisplayMsg("Record update complete.")

                            Case 4
                                'Failed
                                remDatabaseEventHandles()
                                _IsProcessing = False
                                DisplayMsg("Record update failed")
                        End Select
                End Select

            Case 11
                Select Case CType(MH.strOption, Integer)
                    Case 4
                        Select Case CType(MH.strStatus, Integer)
                            ' Status 1 begins a format read. Clearing _ReadDIFormat and
                            ' booRecordFound here means a read that returns no data leaves the
                            ' form reporting not found, not a stale earlier record.
                            Case 1
                                'started
                                _IsProcessing = True
                                'declare this format record to blank
                                _ReadDIFormat = Nothing
                                booRecordFound = False
                            Case 2
                                'In process
                                _IsProcessing = True
                                'Save the Maintenance format in the record
                                Dim holdrecord As New TELTANORSystem.Databases.PERPAY.PHST_M_DI_FORMAT
                                ' The whole strInfo is parsed as one format record. If several
                                ' in-process packets arrive, the last one parsed stays in
                                ' _ReadDIFormat.
                                If NumRecs > 0 Then
                                    booRecordFound = True
                                    holdrecord = holdrecord.FromString(strInfo, EntryPoint._MySocketProxy.ServerDataType)
                                    _ReadDIFormat = holdrecord
                                End If

                            Case 3
                                'End
                                remDatabaseEventHandles()
                                _IsProcessing = False
                                DisplayMsg(Nothing)
                            ' A failed read forces not found and stops the wait, but leaves the
                            ' status text as it was.
                            Case 4
                                'Failed
                                remDatabaseEventHandles()
                                booRecordFound = False
                                _IsProcessing = False
                        End Select

                    Case 5
                        Select Case CType(MH.strStatus, Integer)
                            ' Status 1 begins the field list. The row counter and the grid are
                            ' reset only here, so rows from several in-process packets are
                            ' appended one after another.
                            Case 1
                                'started
                                _IsProcessing = True
                                'gives the current row a value of 0 and clears it
                                intCurrentRow = 0
                                qgrdFields.Rows.Clear()

                                'set up the columns for the grid as this is dynamic due to different fields
                                qgrdFields.SetUpColumns(10, 200)

                                'Load the column widths
                                Call LoadFormWidths()
                            Case 2
                                'In process
                                _IsProcessing = True
                                Dim holdrecord As New TELTANORSystem.Databases.PERPAY.PHST_D_FORMAT
                                Dim strInfoReceived(0) As String

                                strInfoReceived(0) = strInfo

                                ' SplitRecords cuts the received text into records using the
                                ' record size from the header. Exactly NumRecs of them are then
                                ' read in order.
                                If NumRecs > 0 Then

                                    'Deal with passed string.  Figures out how many records were found in strinfo
                                    'and will create an array called arRecords that will hold these records 
                                    arRecords = SplitRecords(strInfoReceived, Count)

                                    'This gets each record and loads it to the screen
                                    For i As Integer = 0 To NumRecs - 1
                                        holdrecord = holdrecord.FromString(arRecords(i), EntryPoint._MySocketProxy.ServerDataType)

                                        'Find the name in file
                                        Dim foundrows() As DataRow = EntryPoint._FieldNameDataTable.Select("FldName" & " = '" & Replace(holdrecord.FieldName, "'", "''") & "'")
                                        ' If no row matches, foundrows(0) throws and the catch
                                        ' leaves columns 0 and 1 unchanged for that row. Column 1
                                        ' keeps only the first 20 characters of Value, because Mid
                                        ' is 1-based.
                                        Try
                                            Me.qgrdFields.Item(0, intCurrentRow).Value = foundrows(0)("FldNum").ToString()
                                            Me.qgrdFields.Item(1, intCurrentRow).Value = Mid(foundrows(0)("Value").ToString(), 1, 20)
                                        Catch ex As Exception
                                        End Try
                                        Me.qgrdFields.Item(2, intCurrentRow).Value = holdrecord.FieldTitle

                                        'sets up the area with the number
                                        Select Case holdrecord.LineIdArea
                                            Case "A"
                                                Me.qgrdFields.Item(3, intCurrentRow).Value = "H" & holdrecord.LineIdNo
                                            Case "B"
                                                Me.qgrdFields.Item(3, intCurrentRow).Value = "G" & holdrecord.LineIdNo
                                            Case "D"
                                                Me.qgrdFields.Item(3, intCurrentRow).Value = "D" & holdrecord.LineIdNo
                                            Case "F"
                                                Me.qgrdFields.Item(3, intCurrentRow).Value = "F" & holdrecord.LineIdNo
                                        End Select

                                        'sets up the size
                                        Me.qgrdFields.Item(4, intCurrentRow).Value = holdrecord.FieldSize.ToString.PadLeft(2, "0"c)
                                        Try
                                            Me.qgrdFields.Item(5, intCurrentRow).Value = holdrecord.FieldDivider
                                        Catch ex As Exception
                                        End Try

                                        'sets up the justification
                                        Select Case holdrecord.FieldJustify
                                            Case "R"
                                                Me.qgrdFields.Item(6, intCurrentRow).Value = "Right"
                                            Case "L"
                                                Me.qgrdFields.Item(6, intCurrentRow).Value = "Left"
                                            Case "C"
                                                Me.qgrdFields.Item(6, intCurrentRow).Value = "Center"
                                            Case ""
                                                Me.qgrdFields.Item(6, intCurrentRow).Value = " "
                                        End Select

                                        'Sets up the divider field
                                        If foundrows(0)("Type").ToString <> "D" Then
                                            Me.qgrdFields.Item(5, intCurrentRow).ReadOnly = True
                                            Me.qgrdFields.Item(5, intCurrentRow).Value = " "
                                        Else
                                            Me.qgrdFields.Item(5, intCurrentRow).ReadOnly = False
                                        End If

                                        'sets up if they can change the justification
                                        Select Case foundrows(0)("FldName").ToString
                                            Case "LITERAL", "SPACE", "DOLLAR", "PERCENT", "COMMA", "ASTERISK", "LEFT-PAREN",
                                                 "RIGHT-PAREN", "HYPHEN", "UNDERLINE", "EQUAL"
                                                Me.qgrdFields.Item(6, intCurrentRow).ReadOnly = True
                                                Me.qgrdFields.Item(6, intCurrentRow).Value = " "
                                            Case Else
                                                Me.qgrdFields.Item(6, intCurrentRow).ReadOnly = False
                                        End Select

                                        intCurrentRow += 1
                                    Next i
                                End If


                            Case 3
                                'End
                                remDatabaseEventHandles()
                                _IsProcessing = False
                                DisplayMsg(Nothing)

                            ' A failed field read stops the wait and reports that nothing was
                            ' found. Rows already added from earlier packets stay in the grid.
                            Case 4
                                'Failed
                                remDatabaseEventHandles()
                                _IsProcessing = False
                                DisplayMsg("No records found for the entered format.")
                        End Select
                End Select
        End Select
    End Sub

    ''' <summary>
    ''' Each removal is guarded on its own, so a problem removing one handler does not stop the
    ''' other removal. Clearing _IsProcessing ends the wait loop in GetFormat or GetFields.
    ''' </summary>
    Private Sub HandleTimeout(sender As Object)
        Try
            RemoveHandler EntryPoint._HRSCB.NotifyProcessCommand, AddressOf ProcessDatabaseReturn
        Catch ex As Exception
        End Try
        Try
            RemoveHandler EntryPoint._HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        Catch ex As Exception
        End Try
        _IsProcessing = False
        DisplayMsg("Server timed out")
    End Sub

    ''' <summary>
    ''' Called on every end or failed reply. It detaches both handlers so the next GetFormat or
    ''' GetFields call starts with exactly one subscription of each.
    ''' </summary>
    Private Sub remDatabaseEventHandles()
        Try
            RemoveHandler EntryPoint._HRSCB.NotifyProcessCommand, AddressOf ProcessDatabaseReturn
            RemoveHandler EntryPoint._HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BuildScreen(ByVal holdrecord As TELTANORSystem.Databases.PERPAY.PHST_M_DI_FORMAT)

        'builds the screen with the found record

        'gets the description
        qtxtDescription.Text = holdrecord.FormatName

        ' Flag "I" shows the reactivate choices and the inactive label. Any other flag shows the
        ' deactivate choices and hides that label.
        If holdrecord.ActiveFlag = "I" Then
            'will reinstate a format if the ActiveFlag = "I" 
            qcmbInactive.DataSource = _dtReactivate

            Me.qcmbInactive.ValueMember = "Key"
            Me.qcmbInactive.DisplayMember = "Description"
            ' Selecting index 0 throws when the bound table has no rows, and the catch ignores
            ' that case.
            Try
                qcmbInactive.SelectedIndex = 0
            Catch ex As Exception
            End Try
            qlblActivate.Text = "Activate this format:"
            qlblInactive.Visible = True
        Else
            qcmbInactive.DataSource = _dtDeactivate

            Me.qcmbInactive.ValueMember = "Key"
            Me.qcmbInactive.DisplayMember = "Description"
            Try
                qcmbInactive.SelectedIndex = 0
            Catch ex As Exception
            End Try
            qlblInactive.Visible = False
            qlblActivate.Text = "Deactivate this format:"
        End If

        'sets up the active flag, Report type and size on the screen
        Me.qcmbInactive.SelectedValue = holdrecord.ActiveFlag
        Me.qcmbType.SelectedValue = holdrecord.ReportType
        Me.qddSize.SelectedValue = holdrecord.ReportSize.Trim

    End Sub

    ''' <summary>
    ''' Every status message goes through _SSManager, so SetUpStatusStrips must run before the first
    ''' DisplayMsg call.
    ''' </summary>
    Friend Sub DisplayMsg(ByVal msg As String)
        _SSManager.setStatusMessage(msg)
    End Sub

    Private Sub tlStrpBttnClear_Click(sender As Object, e As EventArgs) Handles tlStrpBttnClear.Click, tsmClearScreen.Click
        Call ClearField()
    End Sub

    Private Sub tlStrpBttnPrtScreen_Click(sender As Object, e As EventArgs) Handles tlStrpBttnPrtScreen.Click
        Call TELTANORSystem.TELTANORNetBase.TELTANORFormPrinter.PrintForm(Me, True, True)
    End Sub

    ''' <summary>
    ''' The status strips are set up after InitializeComponent, so the form's controls exist before
    ''' the strip manager is created.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        ' set up the status strips
        SetUpStatusStrips()
    End Sub ' New

    Private Sub SetUpStatusStrips()
        ' a status strip manager class is installed; it handles the strips
        ' we have just need to illustrate choices/options
        _SSManager = New TELTANORSystem.TELTANORNetBase.TELTANORStatusStripManager(Me)

        ' The manager starts in job-aid strip mode and data-find form mode. The nine Boolean
        ' arguments are passed in the order the manager's SetUpStatusStrips takes them.
        _SSManager.SetUpStatusStrips(True,
                                    True,
                                    True,
                                    False,
                                    False,
                                    True,
                                    True,
                                    True,
                                    True,
                                    TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.TELTANORStatusStripMode.JOB_AID,
                                    TELTANORSystem.ConstantsAndStructures.TELTANOREnumerations.DATA_FORM_MODE.DATA_FIND_MODE)

    End Sub

    Private Sub qgrdFields_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles qgrdFields.CellValueChanged

        ' The new-record row reports index -1, so it is skipped.
        If e.RowIndex >= 0 Then 'get rid of any 'row = -1' trap errors when mouse goes over 'New Record' line
            ' Columns 8 and 9 are excluded, so changes in them never mark the row as changed.
            If Not (e.ColumnIndex = 8 Or e.ColumnIndex = 9) Then 'if not one of the 2 new columns added for db usage                                                                                        
                Try ' set the changed column to Y for saving
                    ' A "Y" in column 7 marks the row for saving. This also happens for cells
                    ' filled by ProcessDatabaseReturn, because that code writes through the same
                    ' grid.
                    qgrdFields.Item(7, e.RowIndex).Value = "Y"
                Catch ex As Exception
                End Try
                ' Only a user edit of column 0 outside a format load sets booFieldNumChanaged.
                If e.ColumnIndex = 0 And Not booLoadingFormat Then  'if we changed the field name
                    booFieldNumChanaged = True
                End If
            End If
        End If
    End Sub

    Private Sub tlStrpBttnSave_Click(sender As Object, e As EventArgs) Handles tlStrpBttnSave.Click, tsmSave.Click

        ' Nothing is sent unless BuildFieldParm succeeds. The format, the fields and the final
        ' done step are then sent in that order.
        If BuildFieldParm() = False Then Exit Sub

        SaveFormat(EntryPoint._MySocketProxy)
        SaveFields(EntryPoint._MySocketProxy)
        SaveDone(EntryPoint._MySocketProxy)

    End Sub
End Class
