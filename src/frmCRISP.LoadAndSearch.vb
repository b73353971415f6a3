' Sets up the credential form's tables, fetches the credential lookup lists from the host when the
' form loads, and searches for one employee's credentials by SSN or SEID. The load handler sizes
' the form and builds the tables with SetupDataTables. It then blocks in GetNewSubjectRecords,
' which sends one request and pumps messages until ProcessNewSubjectRecord has filled the subject,
' level, authorization and renewal tables and cleared _IsProcessing. A search goes through
' ClearScreen, getEmpCredMain, getEmpCredData and ShowData. Selection changes, sorts and
' CredentialLoad all run the same detail refresh, and _FormIsLoaded keeps the grid handlers inert
' until loading has finished.
Imports TELTANORSystem.Databases.MARS.LAUNCHLib
Imports TELTANORSystem.GUI.Controls
Imports TELTANORSystem.ConstantsAndStructures
Imports TELTANORSystem.GUI
Imports RalviDor.Declarations
Imports TELTANORSystem.Databases.PERPAY
Imports TELTANORSystem.TELTANORNetBase
Imports TELTANORSystem.TELTANORNetBase.TELTANORClass
Imports RalviDor.frmHROption


Partial Public Class frmCRISP
    Inherits System.Windows.Forms.Form
    Implements TELTANORSystem.TELTANORNetBase.IDataForm
    Implements IEmployeeStatusContainer




    Private Sub frmCRInsp_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        'Setup initial size for the form
        Try
            ' The form is always placed at the screen's top-left corner, and the catch falls back
            ' to that same point.
            Dim PosX As Integer = 0
            Dim PosY As Integer = 0
            If PosX < 0 Then PosX = 0
            If PosY < 0 Then PosY = 0
            Dim p As New System.Drawing.Point(PosX, (PosY))
            Me.Location = p

        Catch ex As Exception
            Me.Location = New Point(0, 0)
        End Try
        Try
            Dim Width As Integer = 911
            Dim Height As Integer = 734
            Me.Width = Width
            Me.Height = Height
        Catch ex As Exception

        End Try
        'Ensure that the start position and window state values are within the current display configuration
        CoreRoutines.ValidateFormSizing(Me, 400, 300, 0, 0, -1, -1, -1, -1)

        'setup the menu icons
        SetupMenuIcons()

        'Setup the toolbar icons and position the toolbars where they should go
        SetupToolbar()

        ' Must run before the grids below are bound, because the column indexes hidden there only
        ' exist once these tables have their columns.
        SetupDataTables()

        _IsDirty = False
        _MasterfilesReceived = False


        ' GetNewSubjectRecords does not return until the host reply has been processed, so the
        ' lookup tables are filled before the form is shown.
        doStartUpSynchronization()
        Call GetNewSubjectRecords(EntryPoint._MySocketProxy)
        'Make sure that all elements are correct for status strip items whether it is visible or invisible
        ssStatus.BringToFront()

        ' These fields only display data from the looked-up record, so the user cannot type into
        ' them.
        txtFirstName.Editable = False
        txtLastName.Editable = False
        txtMiddleInitial.Editable = False
        dtpBirth.Editable = False
        dtpCBEST.Editable = False
        dtpHire.Editable = False
        dtpOrig.Editable = False
        dtpReg.Editable = False
        dtpRehire.Editable = False
        txtStatus.Editable = False

        dtpBirth.ClearDate()
        dtpCBEST.ClearDate()
        dtpHire.ClearDate()
        dtpOrig.ClearDate()
        dtpReg.ClearDate()
        dtpRehire.ClearDate()

        ' Binding may raise SelectionChanged, but _FormIsLoaded is still False here, so the
        ' handler only zeroes _CurrentRow.
        qgrdCredentials.DataSource = dtCredentials
        ' Hides columns 9 to 16, from Sequence through DistrictCol, which hold keys, nested tables
        ' and text used by the detail panes. Only the nine credential columns (0 to 8) stay
        ' visible.
        qgrdCredentials.Columns(9).Visible = False
        qgrdCredentials.Columns(10).Visible = False
        qgrdCredentials.Columns(11).Visible = False
        qgrdCredentials.Columns(12).Visible = False
        qgrdCredentials.Columns(13).Visible = False
        qgrdCredentials.Columns(14).Visible = False
        qgrdCredentials.Columns(15).Visible = False
        qgrdCredentials.Columns(16).Visible = False

        grdSubject.DataSource = dtSubjectDummy
        ' Hides Sequence, SubjKeyCol and SubjCredential (indexes 4 to 6) of the subject schema.
        ' Only the type, code and name columns stay visible.
        grdSubject.Columns(4).Visible = False
        grdSubject.Columns(5).Visible = False
        grdSubject.Columns(6).Visible = False

        grdAuthorization.DataSource = dtAuth
        grdRenewalCodes.DataSource = dtRenewal

        ' Column widths come from the saved settings. ClearScreen applies them again after it
        ' rebinds these grids.
        grdAuthorization.Columns(0).Width = CInt(SettingsCRIFormGridColAuthCodeWidth)
        grdAuthorization.Columns(1).Width = CInt(SettingsCRIFormGridColAuthNameWidth)
        grdRenewalCodes.Columns(0).Width = CInt(SettingsCRIFormGridColRenCodeWidth)
        grdRenewalCodes.Columns(1).Width = CInt(SettingsCRIFormGridColRenNameWidth)


        ' Counts the open instances of this form. The event that follows passes the current
        ' employee and header to the form's listeners.
        _InstanceCount = _InstanceCount + 1

        RaiseEvent DataFormShown(Me, _CurrentEmployee, Header)

        qtxtSSN.Focus()
        ' Set last so the grid handlers start reacting to user selections only once loading is
        ' complete.
        _FormIsLoaded = True
    End Sub

    ''' <summary>
    ''' Builds the credential table and the empty subject, renewal and authorization tables, then
    ''' wraps the credential dataset in a binding source. Always returns an empty string.
    ''' </summary>
    Private Function SetupDataTables() As String

        ' Clearing the dataset first lets dtCredentials be re-added to it when this runs again.
        _CredDataSet.Tables.Clear()

        Dim SSNCol As DataColumn
        Dim LastNameCol As DataColumn
        Dim SubjectCol As DataColumn
        Dim GradeCol As DataColumn
        Dim TypeCol As DataColumn
        Dim IssueDateCol As DataColumn
        Dim ExpDateCol As DataColumn
        Dim RegDateCol As DataColumn
        Dim OrigDateCol As DataColumn

        Dim SequenceCol As DataColumn
        Dim CounterCol As DataColumn
        Dim SubjectDataTableCol As DataColumn
        Dim RenewalDataTableCol As DataColumn
        Dim AuthDataTableCol As DataColumn
        Dim ExtDescCol As DataColumn
        Dim CommentCol As DataColumn
        Dim DistCol As DataColumn
        Dim dtType As System.Type

        SubjectCol = New DataColumn("Credential")
        LastNameCol = New DataColumn("Credential Name")
        GradeCol = New DataColumn("Level")
        TypeCol = New DataColumn("Type")
        SSNCol = New DataColumn("Document")
        IssueDateCol = New DataColumn("Start Date", GetType(System.DateTime))
        ExpDateCol = New DataColumn("Expiration Date", GetType(System.DateTime))
        RegDateCol = New DataColumn("Reg Date", GetType(System.DateTime))
        OrigDateCol = New DataColumn("Original Date", GetType(System.DateTime))
        SequenceCol = New DataColumn("Sequence")
        CounterCol = New DataColumn("Counter")

        ' These three columns hold an entire DataTable per credential row, carrying that
        ' credential's subject, renewal and authorization lists.
        dtType = (New System.Data.DataTable).GetType
        SubjectDataTableCol = New DataColumn("SubjectDatatable", dtType)
        RenewalDataTableCol = New DataColumn("RenewalDatatable", dtType)
        AuthDataTableCol = New DataColumn("AuthDataTable", dtType)
        ExtDescCol = New DataColumn("ExtDescCol")
        CommentCol = New DataColumn("CommentCol")
        DistCol = New DataColumn("DistrictCol")

        Dim pk(1) As DataColumn

        With dtCredentials
            .Columns.Clear()
            .Columns.Add(SubjectCol)
            .Columns.Add(LastNameCol)
            .Columns.Add(GradeCol)
            .Columns.Add(TypeCol)
            .Columns.Add(SSNCol)
            .Columns.Add(IssueDateCol)
            .Columns.Add(ExpDateCol)
            .Columns.Add(RegDateCol)
            .Columns.Add(OrigDateCol)
            .Columns.Add(SequenceCol)
            .Columns.Add(CounterCol)
            .Columns.Add(SubjectDataTableCol)
            .Columns.Add(RenewalDataTableCol)
            .Columns.Add(AuthDataTableCol)
            .Columns.Add(ExtDescCol)
            .Columns.Add(CommentCol)
            .Columns.Add(DistCol)


        End With

        Try
            ' Adding a table that already belongs to a DataSet throws. The empty catch lets setup
            ' carry on in that case.
            _CredDataSet.Tables.Add(dtCredentials)
        Catch ex As Exception

        End Try

        Dim strType1 As New DataColumn("Type1")
        Dim strType2 As New DataColumn("Type2")
        Dim strSubjectCode As New DataColumn("Subject Code")
        Dim strSubjectName As New DataColumn("Subject Name")
        Dim SeqCol As New DataColumn("Sequence")
        Dim SubjKeyCol As New DataColumn("SubjKeyCol")
        Dim SubjCredential As New DataColumn("SubjCredential")

        dtSubject = New DataTable("dtSubject")
        With dtSubject
            .Columns.Add(strType1)
            .Columns.Add(strType2)
            .Columns.Add(strSubjectCode)
            .Columns.Add(strSubjectName)
            .Columns.Add(SeqCol)
            .Columns.Add(SubjKeyCol)

            .Columns.Add(SubjCredential)

            ' Clone copies only the schema. The subject grid is bound to this empty copy at load,
            ' so its columns exist to be hidden before any data arrives.
            dtSubjectDummy = .Clone()
        End With

        dtRenewal = New DataTable("RenewalTable")
        dtRenewal.Columns.Add("Code")
        dtRenewal.Columns.Add("Description")

        dtAuth = New DataTable("AuthTable")
        dtAuth.Columns.Add("Code")
        dtAuth.Columns.Add("Description")

        _CredGridBindingSource = New BindingSource
        _CredGridBindingSource.DataSource = _CredDataSet

        Return ""
    End Function
    Private Sub frmW4_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Brings the form to the foreground once it is first displayed.
        Me.Activate()
    End Sub

    ''' <summary>
    ''' Refreshes the subject, comment and code panes for the newly selected credential row.
    ''' </summary>
    Private Sub grdCredential_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qgrdCredentials.SelectionChanged
        If _FormIsLoaded = False Then
            _CurrentRow = 0
        Else
            Try
                ' Repeated selection events on the same row are ignored so the host is not queried
                ' again. If no row is current, reading Row throws and the handler exits.
                If _CurrentRow = qgrdCredentials.Row.Index Then
                    Exit Sub
                End If
            Catch ex As Exception
                Exit Sub
            End Try

            _CurrentRow = qgrdCredentials.Row.Index
            ' The form stays disabled while the panes reload, so the user cannot change the
            ' selection halfway through.
            Me.Enabled = False

            DisplaySubjects()
            DisplayComments()

            ' With no credentials, the district list is fetched and the detail grids are emptied
            ' instead of filled.
            If _CredentialsFound = False Then
                GetAllDist(EntryPoint._MySocketProxy)
                grdSubject.ClearGrid()
                grdSubject.DataSource = Nothing

                grdAuthorization.ClearGrid()
                grdRenewalCodes.ClearGrid()


                Me.Enabled = True
            Else
                DisplayCodes()
                DisplayExtendedDesc()
                ' A Date compared with Nothing is compared with its default value, so the label is
                ' blank when no comment date was recorded.
                If Not _LastCommentDate = Nothing Then
                    qlblComment.Text = CStr(_LastCommentDate.Date)

                Else
                    qlblComment.Text = ""

                End If


                Me.Enabled = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Unlike SelectionChanged, this always refreshes: after a sort the same row index can hold a
    ''' different credential.
    ''' </summary>
    Private Sub grdCredential_Sorted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qgrdCredentials.Sorted
        If _FormIsLoaded = False Then
            _CurrentRow = 0
            Exit Sub
        Else
            Try
                _CurrentRow = qgrdCredentials.Row.Index
            Catch ex As Exception
                Exit Sub
            End Try
            Me.Enabled = False


            DisplaySubjects()
            DisplayComments()

            If _CredentialsFound = False Then
                GetAllDist(EntryPoint._MySocketProxy)
                grdSubject.ClearGrid()
                grdSubject.DataSource = Nothing

                grdAuthorization.ClearGrid()
                grdRenewalCodes.ClearGrid()


                Me.Enabled = True
            Else
                DisplayCodes()
                DisplayExtendedDesc()
                If Not _LastCommentDate = Nothing Then
                    qlblComment.Text = CStr(_LastCommentDate.Date)

                Else
                    qlblComment.Text = ""

                End If


                Me.Enabled = True
            End If


        End If

    End Sub
    ''' <summary>
    ''' Public entry to the same detail refresh the grid handlers run, without the row checks. It
    ''' always returns an empty string.
    ''' </summary>
    Public Function CredentialLoad() As String

        Dim strReturn As String = ""

        Me.Enabled = False

        DisplaySubjects()
        DisplayComments()

        If _CredentialsFound = False Then
            GetAllDist(EntryPoint._MySocketProxy)
            grdSubject.ClearGrid()
            grdSubject.DataSource = Nothing

            grdAuthorization.ClearGrid()
            grdRenewalCodes.ClearGrid()


            Me.Enabled = True

            Return strReturn
        Else
            DisplayCodes()
            DisplayExtendedDesc()
            If _LastCommentDate <> Nothing Then
                qlblComment.Text = CStr(_LastCommentDate.Date)

            Else
                qlblComment.Text = ""

            End If

            Me.Enabled = True

            Return strReturn
        End If

    End Function


    Private Sub tsbViewExpDesc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbViewExpDesc.Click

        ' Switches to the second tab, which holds the extended descriptions.
        TabControl1.SelectedTab = TabPage2

    End Sub
    Public ReadOnly Property EmployeeStatusStripLabel As System.Windows.Forms.ToolStripStatusLabel Implements IEmployeeStatusContainer.EmployeeStatusStripLabel
        Get
            ' Lets shared status code write employee text into this form's status strip.
            Return tslEmployee
        End Get
    End Property


    ''' <summary>
    ''' Rebuilds the four lookup tables and fetches their contents from the host, blocking until the
    ''' reply handler clears _IsProcessing. Always returns an empty string.
    ''' </summary>
    Private Function GetNewSubjectRecords(ByRef SearchSocket As TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy) As String

        ' The callback is set to cache the incoming records and emptied first, so
        ' ProcessNewSubjectRecord reads only this reply's records.
        EntryPoint._HRSCB.Caching = HRSocketCallBack.CACHING_MODE.CACHE_RECORDS
        EntryPoint._HRSCB.ResetRecords()

        Dim CodeCol As DataColumn
        Dim NameCol As DataColumn
        Dim DescriptCol As DataColumn
        Dim DistCol As DataColumn
        Dim NewKey(1) As DataColumn
        Dim CodeCol1 As DataColumn
        Dim NameCol1 As DataColumn
        Dim DistCol1 As DataColumn
        Dim NewKey1(1) As DataColumn

        Dim CodeCol2 As DataColumn
        Dim NameCol2 As DataColumn
        Dim DistCol2 As DataColumn
        Dim NewKey2(1) As DataColumn
        Dim CodeCol3 As DataColumn
        Dim NameCol3 As DataColumn
        Dim DistCol3 As DataColumn
        Dim NewKey3(1) As DataColumn


        CodeCol = New DataColumn("Code")
        NameCol = New DataColumn("Name")
        DescriptCol = New DataColumn("Description")
        DistCol = New DataColumn("Dist")

        'set table's primary key

        'Setup subject datatable
        _SubjectDataTable.Clear()
        'create column
        _SubjectDataTable.Columns.Clear()
        ' Code is the primary key. A second record with the same code raises a constraint error,
        ' which the per-record catch in ProcessNewSubjectRecord swallows, so that record is
        ' skipped.
        _SubjectDataTable.Columns.Add(CodeCol)
        _SubjectDataTable.Columns.Add(NameCol)
        _SubjectDataTable.Columns.Add(DescriptCol)
        _SubjectDataTable.Columns.Add(DistCol)

        'create primary key
        NewKey(0) = CodeCol


        _SubjectDataTable.PrimaryKey = NewKey 'Setup level datatable
        _CredLevelDataTable.Clear()
        'create column
        CodeCol1 = New DataColumn("Code")
        NameCol1 = New DataColumn("Name")
        DistCol1 = New DataColumn("Dist")

        _CredLevelDataTable.Columns.Clear()
        _CredLevelDataTable.Columns.Add(CodeCol1)
        _CredLevelDataTable.Columns.Add(NameCol1)
        _CredLevelDataTable.Columns.Add(DistCol1)
        NewKey1(0) = CodeCol1
        _CredLevelDataTable.PrimaryKey = NewKey1

        'Setup auth datatable
        _CredAuthDataTable.Clear()
        'create column
        CodeCol2 = New DataColumn("Code")
        NameCol2 = New DataColumn("Name")
        DistCol2 = New DataColumn("Dist")

        _CredAuthDataTable.Columns.Clear()
        _CredAuthDataTable.Columns.Add(CodeCol2)
        _CredAuthDataTable.Columns.Add(NameCol2)
        _CredAuthDataTable.Columns.Add(DistCol2)


        'create primary key
        NewKey2(0) = CodeCol2
        _CredAuthDataTable.PrimaryKey = NewKey2

        ' The authorization list is seeded with a blank-code row and an "XXXXXX" row named "* Not
        ' on File *", ahead of the host's records.
        Dim nRecAuth As DataRow = _CredAuthDataTable.NewRow()
        nRecAuth("Code") = "    "
        nRecAuth("Name") = ""
        nRecAuth("Dist") = "000"
        _CredAuthDataTable.Rows.Add(nRecAuth)
        nRecAuth = _CredAuthDataTable.NewRow()
        nRecAuth("Code") = "XXXXXX"
        nRecAuth("Name") = "* Not on File *"
        nRecAuth("Dist") = "000"
        _CredAuthDataTable.Rows.Add(nRecAuth)

        'Setup renewal datatable
        _CredRenewalDataTable.Clear()
        'create column
        CodeCol3 = New DataColumn("Code")
        NameCol3 = New DataColumn("Name")
        DistCol3 = New DataColumn("Dist")

        _CredRenewalDataTable.Columns.Clear()
        _CredRenewalDataTable.Columns.Add(CodeCol3)
        _CredRenewalDataTable.Columns.Add(NameCol3)
        _CredRenewalDataTable.Columns.Add(DistCol3)
        'create primary key
        NewKey3(0) = CodeCol3
        _CredRenewalDataTable.PrimaryKey = NewKey3

        ' The renewal list gets the same two seeded rows as the authorization list. A host record
        ' with code "XXXXXX" would collide with the seed on the key and be dropped.
        nRecAuth = _CredRenewalDataTable.NewRow()
        nRecAuth("Code") = "    "
        nRecAuth("Name") = ""
        nRecAuth("Dist") = "000"
        _CredRenewalDataTable.Rows.Add(nRecAuth)
        nRecAuth = _CredRenewalDataTable.NewRow()
        nRecAuth("Code") = "XXXXXX"
        nRecAuth("Name") = "* Not on File *"
        nRecAuth("Dist") = "000"
        _CredRenewalDataTable.Rows.Add(nRecAuth)

        Dim SearchString As String = ""
        ' Send transmission to host
        AddHandler EntryPoint._HRSCB.NotifyReceiveComplete, AddressOf ProcessNewSubjectRecord
        ' The handlers are attached before the command is sent, so a reply that arrives quickly is
        ' not missed.
        AddHandler EntryPoint._HRSCB.NotifyServerTimeout, AddressOf HandleTimeout

        _IsProcessing = True

        Dim CredTask As New TELTANORDataStructures.ServerTaskInfo("HRE", "HRPXMN", "GENERAL")
        SearchSocket.SendCommand(CredTask, New TELTANORDataStructures.ServerCommandInfo(CredTask, "04", "12", "00", "N", SearchString))

        ' Keeps the UI pumping messages so the socket callback can run. The loop ends only when
        ' ProcessNewSubjectRecord sets _IsProcessing to False.
        While _IsProcessing = True
            System.Windows.Forms.Application.DoEvents()
        End While
        RemoveHandler EntryPoint._HRSCB.NotifyReceiveComplete, AddressOf ProcessNewSubjectRecord

        Return ""
    End Function


    ''' <summary>
    ''' Handles the host reply to the lookup request and sorts each record into the subject,
    ''' authorization, renewal or level table by its type.
    ''' </summary>
    Sub ProcessNewSubjectRecord(ByVal sender As Object, ByRef MH As TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy.MessageHeaderNET, _
                ByVal strInfo As String, ByVal ServerReqStatus As TELTANORSystem.TELTANORNetBase.TELTANORSocketProxy.ServerRequestStatus)


        ' Replies to other commands arriving on the same callback are ignored, and in that case
        ' the wait loop keeps running.
        If MH.strCmd = "04" And MH.strOption = "12" Then
            ' Got a valid return

            ' If the first element of the arrayname.records is nothing then no records were found
            Dim aryRawRecords() As String = EntryPoint._HRSCB.Records
            ' An empty first slot means the server returned no records. The wait ends here without
            ' parsing anything, after removing the timeout handler.
            If aryRawRecords(LBound(aryRawRecords, 1)) Is Nothing Then
                Call remDatabaseEventHandles()
                ' Set the variable static class variable to false to kill loop
                _IsProcessing = False
                Exit Sub
            End If


            ' Get an array of individual table record(s) in string format
            Dim aryRecords() As String = SplitRecords(aryRawRecords, CInt(MH.strRec_Size))

            Try
                ' Only status "03" carries records to parse. Every other status just detaches the
                ' handlers before the wait is released.
                Select Case MH.strStatus
                    Case "03"
                        ' This is a successful return with records

                        For Each sRec As String In aryRecords
                            ' Put the record back into the object
                            Dim mcm As New M_CRED_MASTERS
                            ' Rebuilds a master record from its string form, using the server's
                            ' data type for the conversion.
                            mcm = mcm.FromString(sRec, EntryPoint._MySocketProxy.ServerDataType)
                            Dim drSubject As DataRow

                            Try
                                ' Records whose type is not SU, AU, RE or LE fall through
                                ' unstored.
                                Select Case mcm.CrmType
                                    Case "SU"
                                        drSubject = _SubjectDataTable.NewRow()

                                        drSubject("Code") = mcm.CrmCode
                                        drSubject("Name") = mcm.CrmName
                                        ' Pads the code to six characters before the name. For
                                        ' example, code "MATH" and name "Mathematics" give "MATH
                                        ' - Mathematics".
                                        drSubject("Description") = mcm.CrmCode.PadRight(6, " "c) + " - " + mcm.CrmName

                                        ' Every lookup row stored here gets the district value
                                        ' "000".
                                        drSubject("Dist") = "000"

                                        _SubjectDataTable.Rows.Add(drSubject)
                                    Case "AU"

                                        drSubject = _CredAuthDataTable.NewRow()

                                        drSubject("Code") = mcm.CrmCode
                                        drSubject("Name") = mcm.CrmName

                                        drSubject("Dist") = "000"

                                        _CredAuthDataTable.Rows.Add(drSubject)
                                    Case "RE"
                                        drSubject = _CredRenewalDataTable.NewRow()

                                        drSubject("Code") = mcm.CrmCode
                                        drSubject("Name") = mcm.CrmName

                                        drSubject("Dist") = "000"

                                        _CredRenewalDataTable.Rows.Add(drSubject)
                                    Case "LE"
                                        drSubject = _CredLevelDataTable.NewRow()

                                        drSubject("Code") = mcm.CrmCode
                                        drSubject("Name") = mcm.CrmName

                                        drSubject("Dist") = "000"

                                        _CredLevelDataTable.Rows.Add(drSubject)
                                End Select


                            Catch ex As Exception

                            End Try
                        Next
                        Call remDatabaseEventHandles()
                    Case "04"
                        Call remDatabaseEventHandles()
                    Case "05"
                        Call remDatabaseEventHandles()
                    Case Else
                        Call remDatabaseEventHandles()
                End Select
            Catch ex As Exception
            End Try

            ' Set the variable static class variable to false to kill loop
            _IsProcessing = False

        End If
    End Sub

    ''' <summary>
    ''' Both the toolbar button and the menu item run the same search.
    ''' </summary>
    Private Sub tsbSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbSearch.Click, tsmSearch.Click

        Call FindEmployee()

    End Sub

    ''' <summary>
    ''' Clears the screen, checks the entered number, then loads the main credential record and the
    ''' detail data and shows them. Always returns an empty string.
    ''' </summary>
    Private Function FindEmployee() As String

        Call ClearScreen()

        currssn = qtxtSSN.Text

        ' Dashes are stripped before the length check. "123-45-6789" becomes "123456789" (9
        ' characters) and passes, and a 10-character entry is also accepted.
        currssn = currssn.Replace("-", "")
        If (currssn.Length <> 9) And (currssn.Length <> 10) Then
            DisplayStatus("Invalid SSN or SEID")
            Return ""
        Else


            getEmpCredMain(EntryPoint._MySocketProxy)
            ' Stops after the screen has been cleared when no credential record matched.
            If _CredentialsFound = False Then

                Return ""
            End If

            ' Replaces the entered text with the stored number, zero-padded to nine digits, so the
            ' detail request uses the record's own key. For example, 12345678 becomes "012345678".
            currssn = _EmpCredMain.EcrmSsn.ToString.PadLeft(9, "0"c)

            getEmpCredData(EntryPoint._MySocketProxy)

            ShowData()
            Return ""
        End If


    End Function

    ''' <summary>
    ''' Searches employees in the given district by SSN or, when SEIDSearch is set, by alternate ID.
    ''' Returns the first match's SSN and keeps that match in _CurrentEmployeeData, or returns ""
    ''' when the search gives back Nothing.
    ''' </summary>
    Private Function FindEmployeeRecord(ByVal SEIDSearch As Boolean, ByVal SearchDistrict As String) As String

        Dim Ray As Employee.EMPLOYEE_SEARCH_SPEC
        Ray = New Employee.EMPLOYEE_SEARCH_SPEC

        ' populate the search object
        With Ray
            .District = SearchDistrict
            .Gender = TELTANOREnumerations.GENDERINFO.UNSPECIFIED
            .FiscalYear = UserYear
            .Value = qtxtSSN.Text
            .SearchCoverage = Employee.EMP_SEARCH_COVERAGE.Employees
            .SearchType = Employee.EMP_SEARCH_TYPE.Advanced
            ' Both terminated and active employees are included in the search.
            .TermFlag = Employee.EMP_TERM_FLAG.Both

            If SEIDSearch Then
                .SearchCategory = Employee.EMP_SEARCH_CATEGORY.SearchByAlternateID
                .EmpID = "I1  "

            Else
                .SearchCategory = Employee.EMP_SEARCH_CATEGORY.SearchBySSN

            End If
        End With
        ' The search runs without its progress display.
        Employee.SuppressProgressForEmpSearch = True
        ' Fete the search request
        Dim ret() As Employee.EMP_DATA = Employee.Search(EntryPoint._MySocketProxy, Ray)
        If Not ret Is Nothing Then
            _CurrentEmployeeData = ret(0)
            Return ret(0).SSN
        End If
        Return ""

    End Function

    Private Sub qtxtSSN_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles qtxtSSN.KeyPress
        ' Backspace and other control keys pass through, so editing still works. Any other key
        ' that is not a digit or a dash is replaced with the null character, so it inserts
        ' nothing.
        Dim KeyCode As Integer = Asc(e.KeyChar)
        If KeyCode = 8 Then Exit Sub ' User pressed the backspace key
        If Char.IsControl(e.KeyChar) = True Then Exit Sub ' Check for control character being pressed
        If ((e.KeyChar < "0") Or (e.KeyChar > "9")) And (e.KeyChar <> "-") Then e.KeyChar = vbNullChar
    End Sub

    ''' <summary>
    ''' Pressing Enter in the SSN box runs the same search as the toolbar button.
    ''' </summary>
    Private Sub qtxtSSN_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles qtxtSSN.KeyUp
        'Check for the ENTER key
        If e.KeyCode = Keys.Enter Then
            'Press the search 
            Call FindEmployee()

        End If
    End Sub

    ''' <summary>
    ''' Empties every field, table, grid and list that holds the previous employee's data. The
    ''' credential grid is left unbound.
    ''' </summary>
    Private Sub ClearScreen()
        'Setup initial screen layout
        dtpBirth.ClearDate()
        dtpCBEST.ClearDate()
        dtpHire.ClearDate()
        dtpOrig.ClearDate()
        dtpReg.ClearDate()
        dtpRehire.ClearDate()
        txtFirstName.Clear()
        txtLastName.Clear()
        txtMiddleInitial.Clear()
        dtCredentialsDisplay.Rows.Clear()

        dtCredentials.Rows.Clear()

        qgrdCredentials.DataSource = Nothing


        ' The subject grid is unbound before and after ClearGrid, so it ends with no data source.
        grdSubject.DataSource = Nothing
        grdSubject.ClearGrid()
        grdSubject.DataSource = Nothing

        grdAuthorization.ClearGrid()

        grdRenewalCodes.ClearGrid()

        lstExpDesc.Items.Clear()
        lstDistricts.Items.Clear()
        lstComments.Items.Clear()

        ' The authorization and renewal grids are rebound to their empty tables and their saved
        ' widths applied again, so their columns stay laid out between searches.
        grdAuthorization.DataSource = dtAuth
        grdRenewalCodes.DataSource = dtRenewal

        grdAuthorization.Columns(0).Width = CInt(SettingsCRIFormGridColAuthCodeWidth)
        grdAuthorization.Columns(1).Width = CInt(SettingsCRIFormGridColAuthNameWidth)
        grdRenewalCodes.Columns(0).Width = CInt(SettingsCRIFormGridColRenCodeWidth)
        grdRenewalCodes.Columns(1).Width = CInt(SettingsCRIFormGridColRenNameWidth)


    End Sub

End Class
