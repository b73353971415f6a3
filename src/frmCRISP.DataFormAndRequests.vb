' Implements the data-form contract and the server lookups for an employee credential window. It
' saves window and grid layout to settings, exposes header, mode, dirty and link state to the host
' through the interface members, and fetches payroll, credential, subject, comment and description
' records from a socket proxy. Every lookup follows the same order: turn off caching on _HRSCB,
' reset its records, attach ProcessDatabaseReturn and HandleTimeout, set task and command info on
' the socket, raise _IsProcessing, send, and pump Windows messages until _IsProcessing drops. The
' lookups share the _SearchSocket reference and the _IsProcessing flag, and all of them return
' Nothing. Callers therefore read the outcome from form state; getEmpCredSubject, for one, reads
' _EmpCredSubject and _CredentialsFound after each wait.
#Region " Imports "

Imports TELTANORSystem.ConstantsAndStructures

Imports TELTANORSystem.TELTANORNetBase.QSSXDSProxy
Imports TELTANORSystem.GUI.Controls
Imports System.Windows.Forms
Imports TELTANORSystem
Imports System.Drawing
Imports System.Math
Imports TELTANORSystem.Databases.PERPAY
#End Region

Partial Public Class frmCRISP
    Inherits System.Windows.Forms.Form
    Implements TELTANORNetBase.IDataForm, IEmployeeStatusContainer
#Region " Declarations Region "
#Region " Private Declarations "


#End Region

#End Region

#Region " Windows Form Designer generated code "
#End Region

#Region " Form Load Handlers "

    ''' <summary>
    ''' Copies the window bounds and each grid column width into the matching Settings field and
    ''' queues one GENERAL update per value, then commits them with UpdateSettings at the end.
    ''' Column widths are read by position, so reordering columns in qgrdCredentials, grdSubject,
    ''' grdAuthorization or grdRenewalCodes changes which setting each width is saved under.
    ''' </summary>
    Private Sub SaveSettings()
        ' A minimized window reports its minimized placement and size, so saving at that point
        ' would overwrite the last normal bounds with those values.
        If WindowState = FormWindowState.Minimized Then Exit Sub
        Try
            ' Each value is stored as text; for example, a form whose left edge is at X = 120
            ' saves "120".
            SettingsCRIFormLocationX = Location.X.ToString()
            AddSettingsUpdate("GENERAL", "CRIFormLocationX", SettingsCRIFormLocationX, "CRIFormLocationX", False)
            SettingsCRIFormLocationY = Location.Y.ToString()
            AddSettingsUpdate("GENERAL", "CRIFormLocationY", SettingsCRIFormLocationY, "CRIFormLocationY", False)
            SettingsCRIFormWidth = Width.ToString()
            AddSettingsUpdate("GENERAL", "CRIFormWidth", SettingsCRIFormWidth, "CRIFormWidth", False)
            SettingsCRIFormHeight = Height.ToString()
            AddSettingsUpdate("GENERAL", "CRIFormHeight", SettingsCRIFormHeight, "CRIFormHeight", False)

            ' The nine credential grid columns, indexes 0 to 8, each go to their own setting in
            ' order.
            SettingsCRIFormGridColCredWidth = qgrdCredentials.Columns(0).Width.ToString()
            AddSettingsUpdate("GENERAL", "CRIFormGridColCredWidth", SettingsCRIFormGridColCredWidth, "CRIFormGridColCredWidth", False)
            SettingsCRIFormGridColCredNameWidth = qgrdCredentials.Columns(1).Width.ToString()
            AddSettingsUpdate("GENERAL", "CRIFormGridColCredNameWidth", SettingsCRIFormGridColCredNameWidth, "CRIFormGridColCredNameWidth", False)
            SettingsCRIFormGridColLevelWidth = qgrdCredentials.Columns(2).Width.ToString()
            AddSettingsUpdate("GENERAL", "CRIFormGridColLevelWidth", SettingsCRIFormGridColLevelWidth, "CRIFormGridColLevelWidth", False)
            SettingsCRIFormGridColTypeWidth = qgrdCredentials.Columns(3).Width.ToString()
            AddSettingsUpdate("GENERAL", "CRIFormGridColTypeWidth", SettingsCRIFormGridColTypeWidth, "CRIFormGridColTypeWidth", False)
            SettingsCRIFormGridColDocWidth = qgrdCredentials.Columns(4).Width.ToString()
            AddSettingsUpdate("GENERAL", "CRIFormGridColDocWidth", SettingsCRIFormGridColDocWidth, "CRIFormGridColDocWidth", False)
            SettingsCRIFormGridColStartDateWidth = qgrdCredentials.Columns(5).Width.ToString()
            AddSettingsUpdate("GENERAL", "CRIFormGridColStartDateWidth", SettingsCRIFormGridColStartDateWidth, "CRIFormGridColStartDateWidth", False)
            SettingsCRIFormGridColExpDateWidth = qgrdCredentials.Columns(6).Width.ToString()
            AddSettingsUpdate("GENERAL", "CRIFormGridColExpDateWidth", SettingsCRIFormGridColExpDateWidth, "CRIFormGridColExpDateWidth", False)
            SettingsCRIFormGridColRegDateWidth = qgrdCredentials.Columns(7).Width.ToString()
            AddSettingsUpdate("GENERAL", "CRIFormGridColRegDateWidth", SettingsCRIFormGridColRegDateWidth, "CRIFormGridColRegDateWidth", False)
            SettingsCRIFormGridColOrigDateWidth = qgrdCredentials.Columns(8).Width.ToString()
            AddSettingsUpdate("GENERAL", "CRIFormGridColOrigDateWidth", SettingsCRIFormGridColOrigDateWidth, "CRIFormGridColOrigDateWidth", False)

            SettingsCRIFormGridColType1Width = grdSubject.Columns(0).Width.ToString()
            AddSettingsUpdate("GENERAL", "CRIFormGridColType1Width", SettingsCRIFormGridColType1Width, "CRIFormGridColType1Width", False)
            SettingsCRIFormGridColType2Width = grdSubject.Columns(1).Width.ToString()
            AddSettingsUpdate("GENERAL", "CRIFormGridColType2Width", SettingsCRIFormGridColType2Width, "CRIFormGridColType2Width", False)
            SettingsCRIFormGridColSubjCodeWidth = grdSubject.Columns(2).Width.ToString()
            AddSettingsUpdate("GENERAL", "CRIFormGridColSubjCodeWidth", SettingsCRIFormGridColSubjCodeWidth, "CRIFormGridColSubjCodeWidth", False)
            SettingsCRIFormGridColSubjNameWidth = grdSubject.Columns(3).Width.ToString()
            AddSettingsUpdate("GENERAL", "CRIFormGridColSubjNameWidth", SettingsCRIFormGridColSubjNameWidth, "CRIFormGridColSubjNameWidth", False)

            SettingsCRIFormGridColAuthCodeWidth = grdAuthorization.Columns(0).Width.ToString()
            AddSettingsUpdate("GENERAL", "CRIFormGridColAuthCodeWidth", SettingsCRIFormGridColAuthCodeWidth, "CRIFormGridColAuthCodeWidth", False)
            SettingsCRIFormGridColAuthNameWidth = grdAuthorization.Columns(1).Width.ToString()
            AddSettingsUpdate("GENERAL", "CRIFormGridColAuthNameWidth", SettingsCRIFormGridColAuthNameWidth, "CRIFormGridColAuthNameWidth", False)

            SettingsCRIFormGridColRenCodeWidth = grdRenewalCodes.Columns(0).Width.ToString()
            AddSettingsUpdate("GENERAL", "CRIFormGridColRenCodeWidth", SettingsCRIFormGridColRenCodeWidth, "CRIFormGridColRenCodeWidth", False)
            SettingsCRIFormGridColRenNameWidth = grdRenewalCodes.Columns(1).Width.ToString()
            AddSettingsUpdate("GENERAL", "CRIFormGridColRenNameWidth", SettingsCRIFormGridColRenNameWidth, "CRIFormGridColRenNameWidth", False)

            ' Commits the queued updates in one call. An exception earlier in the block, such as a
            ' grid with fewer columns than indexed, skips this call and is swallowed by the catch
            ' below.
            UpdateSettings()
        Catch ex As Exception
            'do nothing
        End Try

    End Sub


    Public ReadOnly Property CloseCancelled() As Boolean Implements TELTANORNetBase.IDataForm.CloseCancelled
        Get
            Return _CloseCancelled
        End Get
    End Property

    Public ReadOnly Property ClosedBySpeedLinkTray() As Boolean Implements QSSNETBase.IDataForm.ClosedBySpeedLinkTray
        Get
            Return _ClosedBySpeedLinkTray
        End Get
    End Property

    ''' <summary>
    ''' The caller is stored before Close runs, so it is already set when the form's closing events
    ''' fire.
    ''' </summary>
    Public Sub CloseForm(ByVal caller As Object) Implements TELTANORNetBase.IDataForm.CloseForm
        _CloseCaller = caller
        Me.Close()

    End Sub

    ''' <summary>
    ''' Stores whatever object is given as _CurrentEmployee with no type check; the ID getter later
    ''' reads DI0SSNKey from it.
    ''' </summary>
    Public Property CurrentDataObject() As Object Implements TELTANORNetBase.IDataForm.CurrentDataObject
        Get
            Return _CurrentEmployee
        End Get
        Set(ByVal Value As Object)
            _CurrentEmployee = Value
        End Set
    End Property

    Public Sub DeleteData(ByVal data As Object) Implements TELTANORNetBase.IDataForm.DeleteData

    End Sub

    ''' <summary>
    ''' The parameterless form goes to the ShowEmployee overload without an employee, whose body is
    ''' empty, so it changes nothing on the form.
    ''' </summary>
    Public Sub DisplayData() Implements TELTANORNetBase.IDataForm.DisplayData
        ShowEmployee()
    End Sub

    Public Sub DisplayData(ByVal data As Object) Implements TELTANORNetBase.IDataForm.DisplayData
        ' In CREATE mode no data is loaded; other modes pass data to GetData, whose body is empty
        ' here. Activate then brings the form forward in either case.
        If Mode <> ConstantsAndStructures.TELTANOREnumerations.DATA_FORM_MODE.CREATE Then GetData(data)
        Me.Activate()
    End Sub
    Public Sub GetData(ByVal data As Object) Implements QSSNETBase.IDataForm.GetData
    End Sub
    Public Property HatchColor() As Drawing.Color Implements QSSNETBase.IDataForm.HatchColor
        Get
            Return _HatchColor
        End Get
        Set(ByVal Value As Drawing.Color)
            _HatchColor = Value
        End Set
    End Property

    Public Property Header() As String Implements QSSNETBase.IDataForm.Header
        Get
            Return _Header
        End Get
        Set(ByVal Value As String)
            _Header = Value
        End Set
    End Property

    ''' <summary>
    ''' The getter builds an identity from the employee key, the header and the mode name. For
    ''' example, key "K1", header "CRI" and mode QUERY give "K1CRIQUERY". If _CurrentEmployee is
    ''' Nothing, the exception is caught and Nothing is returned.
    ''' </summary>
    Public Property ID() As String Implements QSSNETBase.IDataForm.ID
        Get
            Try
                Return _CurrentEmployee.DI0SSNKey & Header & Mode.ToString
            Catch
                Return Nothing
            End Try
        End Get

        Set(ByVal Value As String)
            _MyID = Value
        End Set
    End Property

    ''' <summary>
    ''' Reports _IsDirty, which ShowEmployee and ResetDirtyFlag set to False.
    ''' </summary>
    Public ReadOnly Property IsDirty() As Boolean Implements QSSNETBase.IDataForm.IsDirty
        Get
            Return _IsDirty
        End Get
    End Property

    Public Property IsLinked() As Boolean Implements TELTANORNetBase.IDataForm.IsLinked
        Get
            Return _IsLinked
        End Get
        Set(ByVal Value As Boolean)
            _IsLinked = Value
        End Set
    End Property

    ''' <summary>
    ''' The new mode is stored first, so SetFormMode and anything it calls read the new value. Any
    ''' mode other than QUERY clears _IsCachedMode, while QUERY leaves it as it was.
    ''' </summary>
    Public Property Mode() As ConstantsAndStructures.TELTANOREnumerations.DATA_FORM_MODE Implements TELTANORNetBase.IDataForm.Mode
        Get
            Return _MyMode
        End Get
        Set(ByVal Value As ConstantsAndStructures.TELTANOREnumerations.DATA_FORM_MODE)
            _MyMode = Value
            If Value <> ConstantsAndStructures.TELTANOREnumerations.DATA_FORM_MODE.QUERY Then _IsCachedMode = False
            SetFormMode(Value)
        End Set
    End Property

    Public ReadOnly Property otherObsjDD() As System.Windows.Forms.ToolStripDropDownButton Implements TELTANORNetBase.IDataForm.otherObsjDD
        Get
            Return tsddOtherEmps
        End Get
    End Property

    Public Sub ResetDirtyFlag() Implements QSSNETBase.IDataForm.ResetDirtyFlag
        _IsDirty = False
    End Sub
    Public Sub SaveData(ByVal data As Object) Implements QSSNETBase.IDataForm.SaveData

    End Sub
    Public Overloads Sub ShowForm(ByVal caller As Object) Implements QSSNETBase.IDataForm.ShowForm
        Me.Show()

    End Sub
    Public ReadOnly Property switchToTSM() As System.Windows.Forms.ToolStripMenuItem Implements TELTANORNetBase.IDataForm.switchToTSM
        Get
            Return tsmJumpTo
        End Get
    End Property
    Public Sub ValidateData(ByVal data As Object) Implements QSSNETBase.IDataForm.ValidateData

    End Sub
    Friend Overloads Sub ShowEmployee()

    End Sub
    'This sub inserts employee data into the select required fields
    Friend Overloads Sub ShowEmployee(ByVal emp As Employee)
        ' Clears the status line first, then returns early for a Nothing employee and leaves the
        ' form untouched.
        DisplayStatus(Nothing)
        If emp Is Nothing Then Exit Sub

        tslEmployee.Invalidate()
        ' Disables the form and sets the two flags while the fill runs. Under On Error Resume Next
        ' a failing statement moves on to the next one, so the branch below still runs and
        ' re-enables the form.
        Me.Enabled = False
        On Error Resume Next
        _DontRevertDates = True
        _willListenForChanges = False


        ' default value on create mode
        _IsDirty = False

        ' now set the mode
        If Mode = ConstantsAndStructures.TELTANOREnumerations.DATA_FORM_MODE.CREATE Then
            Me.Enabled = True
            _DontRevertDates = False
            _willListenForChanges = True
        Else
            Me.Enabled = True
            _DontRevertDates = False
            _willListenForChanges = True
        End If

    End Sub

    ''' <summary>
    ''' The header is set before ShowForm, so the header and the ID built from it are in place when
    ''' the form appears.
    ''' </summary>
    Friend Overloads Sub ShowForm(ByVal caller As Object, ByVal emp As Employee, ByVal formHeader As String)
        _Header = formHeader
        ' now can start
        Me.ShowForm(caller)

    End Sub

    ''' <summary>
    ''' Looks up a payroll record for currssn within a district. The key is the district, a literal
    ''' "0" and the SSN; for example, District "12" and currssn "111223333" give "120111223333". The
    ''' method gives Nothing once the wait loop ends.
    ''' </summary>
    Protected Friend Function getEmpPerPay(ByRef SearchSocket As QSSNETBase.TELTANORSocketProxy, ByVal District As String) As String()
        Dim ssnKey As String
        Dim commandInfo As ConstantsAndStructures.TELTANORDataStructures.ServerCommandInfo


        ssnKey = District & "0" & currssn

        ' Caching is turned off and the callback's records are reset before sending, so this
        ' lookup starts with no cached or leftover records.
        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.NO_CACHING
        _HRSCB.ResetRecords()
        ' register callback
        DisplayStatus("Registering Callback Delegate..")
        ' Handlers are attached right before the send, so they are in place when the callback
        ' raises its process or timeout notification.
        AddHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessDatabaseReturn
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        ' send query
        DisplayStatus("Sending query to server..")
        ' The proxy is kept in _SearchSocket, which every lookup in this form uses; its TaskInfo
        ' and CommandInfo are overwritten here.
        _SearchSocket = SearchSocket


        _SearchSocket.TaskInfo = New ConstantsAndStructures.TELTANORDataStructures.ServerTaskInfo("HRE", "HRPPMN", "GENERAL")

        ' Across lookups, the command info differs only in its second code and in the key; the
        ' codes are passed through as given.
        commandInfo = New ConstantsAndStructures.TELTANORDataStructures.ServerCommandInfo(_SearchSocket.TaskInfo, "04", "01", "00", "N", ssnKey)


        ' _IsProcessing is raised before SendCommand, so a reply handled immediately cannot find
        ' the flag still False and be followed by an endless wait.
        _IsProcessing = True

        With _SearchSocket
            .CommandInfo = commandInfo
            .SendCommand(.TaskInfo, .CommandInfo)
        End With

        DisplayStatus("Query sent waiting for server..")


        ' Waits on the UI thread, calling DoEvents so the window keeps painting and queued events
        ' for the form are processed. Nothing in this method clears _IsProcessing, so the loop
        ' ends only when code run from elsewhere sets it to False.
        While _IsProcessing
            Application.DoEvents()

        End While

        Return Nothing

    End Function

    ''' <summary>
    ''' Uses the same request sequence as getEmpPerPay, but with a fixed "000" prefix instead of a
    ''' district and a different command code. For example, currssn "111223333" gives
    ''' "000111223333".
    ''' </summary>
    Protected Friend Function getMPayrollMaster(ByRef SearchSocket As QSSNETBase.TELTANORSocketProxy) As String()
        Dim ssnKey As String
        Dim commandInfo As ConstantsAndStructures.TELTANORDataStructures.ServerCommandInfo


        ' The three leading zeros take the place the district and "0" fill in getEmpPerPay, so the
        ' key is three characters longer than the SSN.
        ssnKey = "000" & currssn

        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.NO_CACHING
        _HRSCB.ResetRecords()
        ' register callback
        DisplayStatus("Registering Callback Delegate..")
        AddHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessDatabaseReturn
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        ' send query
        DisplayStatus("Sending query to server..")
        _SearchSocket = SearchSocket


        _SearchSocket.TaskInfo = New ConstantsAndStructures.TELTANORDataStructures.ServerTaskInfo("HRE", "HRPPMN", "GENERAL")

        ' The task is HRPPMN as in getEmpPerPay; only the second code and the key differ.
        commandInfo = New ConstantsAndStructures.TELTANORDataStructures.ServerCommandInfo(_SearchSocket.TaskInfo, "04", "30", "00", "N", ssnKey)


        _IsProcessing = True

        With _SearchSocket
            .CommandInfo = commandInfo
            .SendCommand(.TaskInfo, .CommandInfo)
        End With

        DisplayStatus("Query sent waiting for server..")


        While _IsProcessing
            Application.DoEvents()

        End While

        Return Nothing

    End Function
    ''' <summary>
    ''' Reads the SSN from qtxtSSN instead of currssn and targets the HRPXMN task instead of HRPPMN.
    ''' </summary>
    Protected Friend Function getEmpCredMain(ByRef SearchSocket As QSSNETBase.TELTANORSocketProxy) As String()
        Dim ssnKey As String
        Dim commandInfo As ConstantsAndStructures.TELTANORDataStructures.ServerCommandInfo


        ' Dashes are stripped before the prefix is added, so "111-22-3333" becomes "000111223333".
        ssnKey = "000" & qtxtSSN.Text.Replace("-", "")

        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.NO_CACHING
        _HRSCB.ResetRecords()
        ' register callback
        DisplayStatus("Registering Callback Delegate..")
        AddHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessDatabaseReturn
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        ' send query
        DisplayStatus("Sending query to server..")
        _SearchSocket = SearchSocket


        _SearchSocket.TaskInfo = New ConstantsAndStructures.TELTANORDataStructures.ServerTaskInfo("HRE", "HRPXMN", "GENERAL")

        commandInfo = New ConstantsAndStructures.TELTANORDataStructures.ServerCommandInfo(_SearchSocket.TaskInfo, "04", "13", "00", "N", ssnKey)


        _IsProcessing = True

        With _SearchSocket
            .CommandInfo = commandInfo
            .SendCommand(.TaskInfo, .CommandInfo)
        End With

        DisplayStatus("Query sent waiting for server..")


        While _IsProcessing
            Application.DoEvents()

        End While

        Return Nothing

    End Function
    ''' <summary>
    ''' Builds the credential DataTable schema once per form, guarded by booEmpCredDataTableBuilt,
    ''' then sends the credential data query. No rows are added to the table in this method.
    ''' </summary>
    Protected Friend Function getEmpCredData(ByRef SearchSocket As QSSNETBase.TELTANORSocketProxy) As String()
        Dim ssnKey As String
        Dim credDataColumn1, credDataColumn2, credDataColumn3, credDataColumn4, credDataColumn5 As DataColumn
        Dim credDataColumn6, credDataColumn7, credDataColumn8, credDataColumn9, credDataColumn10, credDataColumn11 As DataColumn
        Dim PrimaryKeyColumns() As DataColumn
        Dim commandInfo As ConstantsAndStructures.TELTANORDataStructures.ServerCommandInfo


        If Not booEmpCredDataTableBuilt Then
            credDataColumn1 = New DataColumn("Credential")
            credDataColumn2 = New DataColumn("Credential Name")
            credDataColumn3 = New DataColumn("Level")
            credDataColumn4 = New DataColumn("Type")
            credDataColumn5 = New DataColumn("Document")
            ' The four date columns are typed DateTime, so values put into them must convert to
            ' dates; the columns created with only a name default to String.
            credDataColumn6 = New DataColumn("Start Date", GetType(System.DateTime))
            credDataColumn7 = New DataColumn("Expiration Date", GetType(System.DateTime))
            credDataColumn8 = New DataColumn("Reg Date", GetType(System.DateTime))
            credDataColumn9 = New DataColumn("Original Date", GetType(System.DateTime))
            credDataColumn10 = New DataColumn("Sequence")
            credDataColumn11 = New DataColumn("Counter")


            PrimaryKeyColumns = New DataColumn(1) {}

            _EmpCredDataTable = New DataTable("_EmpCredDataTable")
            _EmpCredDataTable.Columns.Add(credDataColumn1)
            _EmpCredDataTable.Columns.Add(credDataColumn2)
            _EmpCredDataTable.Columns.Add(credDataColumn3)
            _EmpCredDataTable.Columns.Add(credDataColumn4)
            _EmpCredDataTable.Columns.Add(credDataColumn5)
            _EmpCredDataTable.Columns.Add(credDataColumn6)
            _EmpCredDataTable.Columns.Add(credDataColumn7)
            _EmpCredDataTable.Columns.Add(credDataColumn8)
            _EmpCredDataTable.Columns.Add(credDataColumn9)
            _EmpCredDataTable.Columns.Add(credDataColumn10)
            _EmpCredDataTable.Columns.Add(credDataColumn11)
            PrimaryKeyColumns(1) = credDataColumn1

            _EmpCredDataTable.PrimaryKey = PrimaryKeyColumns
            ' Setting the flag keeps later calls from rebuilding the table and replacing
            ' _EmpCredDataTable along with any rows it holds.
            booEmpCredDataTableBuilt = True
        End If

        ' The & operator binds more loosely than +, so currssn + "  " is joined first. With
        ' currssn "111223333", the key is "000111223333" followed by two spaces.
        ssnKey = "000" & currssn + "  "

        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.NO_CACHING
        _HRSCB.ResetRecords()
        ' register callback
        DisplayStatus("Registering Callback Delegate..")
        AddHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessDatabaseReturn
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        ' send query
        DisplayStatus("Sending query to server..")
        _SearchSocket = SearchSocket


        _SearchSocket.TaskInfo = New ConstantsAndStructures.TELTANORDataStructures.ServerTaskInfo("HRE", "HRPXMN", "GENERAL")

        commandInfo = New ConstantsAndStructures.TELTANORDataStructures.ServerCommandInfo(_SearchSocket.TaskInfo, "04", "14", "00", "N", ssnKey)


        _IsProcessing = True

        With _SearchSocket
            .CommandInfo = commandInfo
            .SendCommand(.TaskInfo, .CommandInfo)
        End With

        DisplayStatus("Query sent waiting for server..")


        While _IsProcessing
            Application.DoEvents()

        End While

        Return Nothing


    End Function

    ''' <summary>
    ''' Builds the subject table schema once, then, if credentials were found, sends one subject
    ''' query per row of dtCredentialsDisplay. Each query is keyed by the SSN plus that row's column
    ''' 9 value. After each wait, the _EmpCredSubject entries are appended both to the row's nested
    ''' subject table and to _EmpCredSubjectTable.
    ''' </summary>
    Protected Friend Function getEmpCredSubject(ByRef SearchSocket As QSSNETBase.TELTANORSocketProxy) As String()
        Dim ssnKey As String
        Dim newRow As DataRow
        Dim subjDataColumn1, subjDataColumn2, subjDataColumn3, subjDataColumn4, subjDataColumn5 As DataColumn
        Dim PrimaryKeyColumns() As DataColumn
        Dim i As Integer
        Dim dr As System.Data.DataRow
        Dim commandInfo As ConstantsAndStructures.TELTANORDataStructures.ServerCommandInfo


        If Not booEmpSubjectDataTableBuilt Then
            subjDataColumn1 = New DataColumn("Type1")
            subjDataColumn2 = New DataColumn("Type2")
            subjDataColumn3 = New DataColumn("Subject Code")
            subjDataColumn4 = New DataColumn("Subject Name")
            subjDataColumn5 = New DataColumn("Sequence")


            PrimaryKeyColumns = New DataColumn(1) {}

            _EmpCredSubjectTable = New DataTable("_EmpCredSubjectTable")
            _EmpCredSubjectTable.Columns.Add(subjDataColumn1)
            _EmpCredSubjectTable.Columns.Add(subjDataColumn2)
            _EmpCredSubjectTable.Columns.Add(subjDataColumn3)
            _EmpCredSubjectTable.Columns.Add(subjDataColumn4)
            _EmpCredSubjectTable.Columns.Add(subjDataColumn5)

            PrimaryKeyColumns(1) = subjDataColumn3

            _EmpCredSubjectTable.PrimaryKey = PrimaryKeyColumns
            booEmpSubjectDataTableBuilt = True
        End If

        ' No query is sent when _CredentialsFound is False, although the schema above has already
        ' been built.
        If Not _CredentialsFound Then Return Nothing

        For Each dr In dtCredentialsDisplay.Rows
            ' The table is cleared at the start of each credential, so after the loop
            ' _EmpCredSubjectTable holds only the subjects of the last row processed.
            _EmpCredSubjectTable.Clear()

            ' Column 9 of the display row supplies the last part of the key; for example, "000" &
            ' "111223333" & "02" gives "00011122333302".
            ssnKey = "000" & currssn & dr(9).ToString

            _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.NO_CACHING
            _HRSCB.ResetRecords()
            ' register callback
            DisplayStatus("Registering Callback Delegate..")
            AddHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessDatabaseReturn
            AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
            ' send query
            DisplayStatus("Sending query to server..")
            _SearchSocket = SearchSocket


            _SearchSocket.TaskInfo = New ConstantsAndStructures.TELTANORDataStructures.ServerTaskInfo("HRE", "HRPXMN", "GENERAL")

            commandInfo = New ConstantsAndStructures.TELTANORDataStructures.ServerCommandInfo(_SearchSocket.TaskInfo, "04", "15", "00", "N", ssnKey)


            _IsProcessing = True

            With _SearchSocket
                .CommandInfo = commandInfo
                .SendCommand(.TaskInfo, .CommandInfo)
            End With

            DisplayStatus("Query sent waiting for server..")


            While _IsProcessing
                Application.DoEvents()

            End While


            ' The new DataTable is immediately replaced by the table held in the row's
            ' SubjectDatatable column, so the rows below are added to that per-credential table.
            Dim workDatatable1 As New DataTable
            workDatatable1 = dr.Item("SubjectDatatable")

            ' _CredentialsFound is read again after the wait, so if it is now False, this row's
            ' subject tables stay as they were.
            If _CredentialsFound Then

                ' The loop stops at GetUpperBound(0) - 1; with an upper bound of 3, elements 0, 1
                ' and 2 are copied and element 3 is not.
                For i = 0 To Me._EmpCredSubject.GetUpperBound(0) - 1
                    newRow = workDatatable1.NewRow

                    newRow(0) = _EmpCredSubject(i).EcrsSubjType1
                    newRow(1) = _EmpCredSubject(i).EcrsSubjType2
                    newRow(2) = _EmpCredSubject(i).EcrsSubjCode
                    newRow(3) = _EmpCredSubject(i).EcrsSubjDesc
                    newRow(4) = _EmpCredSubject(i).EcrsSeqNo
                    ' Column 5 gets both types, the code and the trimmed description joined
                    ' together; for example, "A", "B", "101" and "Math " give "AB101Math". Column
                    ' 6 carries the parent row's column 9 value, tying each subject to its
                    ' credential.
                    newRow(5) = _EmpCredSubject(i).EcrsSubjType1 & _EmpCredSubject(i).EcrsSubjType2 & _EmpCredSubject(i).EcrsSubjCode & _EmpCredSubject(i).EcrsSubjDesc.Trim

                    newRow(6) = dr.Item(9).ToString
                    workDatatable1.Rows.Add(newRow)
                Next

                ' AcceptChanges marks the new subject rows as unchanged. The parent row's
                ' ExtDescCol is then filled from LoadExtendedDesc, and the display table is
                ' accepted as well, so neither table shows pending edits.
                workDatatable1.AcceptChanges()

                dr.Item("ExtDescCol") = LoadExtendedDesc(dr)
                dtCredentialsDisplay.AcceptChanges()

            End If

            If _CredentialsFound Then


                ' The same entries are copied into the flat _EmpCredSubjectTable, but only their
                ' first five fields, with no joined string or parent sequence.
                For i = 0 To Me._EmpCredSubject.GetUpperBound(0) - 1
                    newRow = _EmpCredSubjectTable.NewRow

                    newRow(0) = _EmpCredSubject(i).EcrsSubjType1
                    newRow(1) = _EmpCredSubject(i).EcrsSubjType2
                    newRow(2) = _EmpCredSubject(i).EcrsSubjCode
                    newRow(3) = _EmpCredSubject(i).EcrsSubjDesc
                    newRow(4) = _EmpCredSubject(i).EcrsSeqNo

                    _EmpCredSubjectTable.Rows.Add(newRow)
                Next

            End If


        Next
        ' Always returns Nothing; the results are the filled per-credential tables, the ExtDescCol
        ' values and _EmpCredSubjectTable.
        Return Nothing

    End Function


    ''' <summary>
    ''' The key is only the credential type joined to the code, with no SSN; for example, type "T"
    ''' and code "44" give "T44". The rest follows the shared send-and-wait sequence.
    ''' </summary>
    Protected Friend Function getCredExpDesc(ByRef SearchSocket As QSSNETBase.TELTANORSocketProxy, ByVal CredType As String, ByVal Code As String) As String()
        Dim ssnKey As String
        Dim commandInfo As ConstantsAndStructures.TELTANORDataStructures.ServerCommandInfo

        ssnKey = CredType & Code

        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.NO_CACHING
        _HRSCB.ResetRecords()
        ' register callback
        DisplayStatus("Registering Callback Delegate..")
        AddHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessDatabaseReturn
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        ' send query
        DisplayStatus("Sending query to server..")
        _SearchSocket = SearchSocket


        _SearchSocket.TaskInfo = New ConstantsAndStructures.TELTANORDataStructures.ServerTaskInfo("HRE", "HRPXMN", "GENERAL")

        ' The fourth code is the same "00" as in the other lookups here; only the second code
        ' changes between them.
        commandInfo = New ConstantsAndStructures.TELTANORDataStructures.ServerCommandInfo(_SearchSocket.TaskInfo, "04", "17", "00", "N", ssnKey)


        _IsProcessing = True

        With _SearchSocket
            .CommandInfo = commandInfo
            .SendCommand(.TaskInfo, .CommandInfo)
        End With

        DisplayStatus("Query sent waiting for server..")


        While _IsProcessing
            Application.DoEvents()

        End While

        Return Nothing

    End Function
    ''' <summary>
    ''' Keyed by "000", currssn and the given credential sequence, and sent with its own command
    ''' code through the same send-and-wait sequence.
    ''' </summary>
    Protected Friend Function getEmpCredComment(ByRef SearchSocket As QSSNETBase.TELTANORSocketProxy, ByVal Sequence As String) As String()
        Dim ssnKey As String

        Dim commandInfo As ConstantsAndStructures.TELTANORDataStructures.ServerCommandInfo


        ' With currssn "111223333" and Sequence "02", the key is "00011122333302", the same shape
        ' getEmpCredSubject builds from column 9.
        ssnKey = "000" & currssn & Sequence

        _HRSCB.Caching = HRSocketCallBack.CACHING_MODE.NO_CACHING
        _HRSCB.ResetRecords()
        ' register callback
        DisplayStatus("Registering Callback Delegate..")
        AddHandler _HRSCB.NotifyProcessCommand, AddressOf ProcessDatabaseReturn
        AddHandler _HRSCB.NotifyServerTimeout, AddressOf HandleTimeout
        ' send query
        DisplayStatus("Sending query to server..")
        _SearchSocket = SearchSocket


        _SearchSocket.TaskInfo = New ConstantsAndStructures.TELTANORDataStructures.ServerTaskInfo("HRE", "HRPXMN", "GENERAL")

        commandInfo = New ConstantsAndStructures.TELTANORDataStructures.ServerCommandInfo(_SearchSocket.TaskInfo, "04", "16", "00", "N", ssnKey)


        _IsProcessing = True

        With _SearchSocket
            .CommandInfo = commandInfo
            .SendCommand(.TaskInfo, .CommandInfo)
        End With

        DisplayStatus("Query sent waiting for server..")


        While _IsProcessing
            Application.DoEvents()

        End While

        Return Nothing

    End Function

    ''' <summary>
    ''' DoEvents runs first so pending paint and input messages are handled before the status text
    ''' is set and the two blocking lookups start. getCredentials runs before getMCredMasters, both
    ''' on _MySocketProxy, and the status is cleared once both have returned.
    ''' </summary>
    Private Sub doStartUpSynchronization()
        Application.DoEvents()
        DisplayStatus("Synchronizing masterfiles for first time run, please wait...")
        getCredentials(_MySocketProxy)
        getMCredMasters(_MySocketProxy)

        DisplayStatus("")
    End Sub


#End Region


End Class
