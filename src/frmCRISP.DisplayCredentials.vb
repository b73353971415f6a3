' This partial form fills an employee credential screen from shared data such as _EmpCredMain,
' _EmpCredData, _DCredentialsArray and the code lookup tables, into text boxes, date pickers and
' grids. ShowData is the entry point: it shows the employee, builds the credential grid, loads
' subjects through EntryPoint._MySocketProxy, then shows subjects and comments and branches on
' _CredentialsFound. DisplayCredentials builds one row per credential record, with separate
' subject, renewal and authorization tables stored in object columns, and binds the result to
' qgrdCredentials through _CredDataSet and a BindingSource. DisplaySubjects then reads the
' selected grid row's nested table, so it must run after DisplayCredentials.
Partial Public Class frmCRISP
    Inherits System.Windows.Forms.Form
    Implements TELTANORSystem.TELTANORNetBase.IDataForm, IEmployeeStatusContainer

    ''-----------------------------------------
    ''I did this to allow the ability to clear all the filters

#Region "Data form interfaces"

    Public Event DataFormClosed As TELTANORSystem.TELTANORNetBase.IDataForm.DataFormClosedEventHandler Implements TELTANORSystem.TELTANORNetBase.IDataForm.DataFormClosed
    Public Event DataFormShown As TELTANORSystem.TELTANORNetBase.IDataForm.DataFormShownEventHandler Implements TELTANORSystem.TELTANORNetBase.IDataForm.DataFormShown
    Public Event DataObjectChanged As TELTANORSystem.TELTANORNetBase.IDataForm.DataObjectChangedEventHandler Implements TELTANORSystem.TELTANORNetBase.IDataForm.DataObjectChanged

#End Region



    Private _willListenForChanges As Boolean = False
    Private _MasterfilesReceived As Boolean = False

    Private WithEvents _XDSCB As New MyXDSCallBack

    Private _intRecordCount As Integer = -1
    Private NumberOfRecords As Integer = 0
    Dim _DatePickCol As New TELTANORSystem.GUI.Controls.TELTANORNullableCalendarColumn
    Private _FormIsLoaded As Boolean = False
    Private _SubjectDataTable As New DataTable("Subjects")
    Private _CredLevelDataTable As New DataTable("LevelCode")
    Private _CredAuthDataTable As New DataTable("AuthCode")
    Private _CredRenewalDataTable As New DataTable("RenewalCode")
    Private _CredDataSet As New DataSet
    Private dtCredentials As New DataTable("Credentials")

    ''' <summary>
    ''' Replaced on every DisplayCredentials call by a fresh projection of dtCredentials, which
    ''' becomes the "Credential Data" table bound to the grid.
    ''' </summary>
    Private dtCredentialsDisplay As New DataTable("Credentials Display")

    'The following datatables are used for the grids in the subform... The data in these datatables will be passsed into 
    'columns of the main dtcredentials datatable.  The data in the main datatable is what is displayed in the Data Grid.
    'The datatables 'without dummy in their names' will be used to populate the grids the dummy datatables will be passsed to the 
    'Datatable could not find a 'subject' column thus an exception occured.... This forced me to store dummy tables with no data in the
    'maindatatable (see form load event)
    Private dtSubject As New DataTable("Subjects")
    ''' <summary>
    ''' An empty copy of this table goes into column 11 of every credential row.
    ''' </summary>
    Private dtSubjectDummy As New DataTable("Subjects Dummy")

    ''' <summary>
    ''' Template for authorization codes; it is copied once per credential and filled with "Code"
    ''' and "Description" rows.
    ''' </summary>
    Private dtAuth As New DataTable("Auth")
    Private dtAuthDummy As New DataTable("Auth Dummy")


    ''' <summary>
    ''' Template for renewal codes, copied and filled per credential in the same way as dtAuth.
    ''' </summary>
    Private dtRenewal As New DataTable("Renewal")
    Private dtRenewalDummy As New DataTable("Renewal Dummy")


    ''' <summary>
    ''' InitializeComponent runs first so the controls exist before the status strips and other
    ''' members are set up.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        setUpStatusStrips()
        'Inserted this to be done once.
        _PP02CR.Initialize()
        _CRINSP.Initialize()
        HatchColor = Color.SkyBlue

    End Sub

    ''' <summary>
    ''' Both branches return an empty string, so callers get no status from the result.
    ''' </summary>
    Private Function ShowData() As String

        DisplayEmployee()
        DisplayCredentials()

        getEmpCredSubject(EntryPoint._MySocketProxy)
        DisplaySubjects()
        DisplayComments()
        If _CredentialsFound = False Then

            GetAllDist(EntryPoint._MySocketProxy)

            ' With no credentials, the tables are emptied and empty projections are bound, so the
            ' grids keep their column headers but show no rows.
            _EmpCredDataTable.Rows.Clear()
            Dim myView As New DataView(_EmpCredDataTable)
            Dim myTable As DataTable = myView.ToTable("Credential Data", True, "Credential", "Credential Name", "Level", "Type", "Document", "Start Date", "Expiration Date", "Reg Date", "Original Date", "Sequence", "Counter")

            qgrdCredentials.DataSource = myTable

            _EmpCredSubjectTable.Rows.Clear()
            Dim myView1 As New DataView(_EmpCredSubjectTable)
            Dim myTable1 As DataTable = myView1.ToTable("Subject Code", True, "Type1", "Type2", "Subject Code", "Subject Name", "Sequence")

            grdSubject.DataSource = myTable1

            grdSubject.DataSource = Nothing

            grdSubject.ClearGrid()
            grdSubject.DataSource = Nothing

            grdAuthorization.ClearGrid()

            grdRenewalCodes.ClearGrid()
            lstExpDesc.Items.Clear()

            Return ""
        Else
            DisplayCodes()
            DisplayExtendedDesc()
            ' Date.MinValue means no comment date, and the label is blanked instead of showing
            ' that minimum date.
            If _LastCommentDate <> Date.MinValue Then
                qlblComment.Text = (_LastCommentDate.Date)
            Else
                qlblComment.Text = ""
            End If
            GetAllDist(EntryPoint._MySocketProxy)
        End If

        Return ""
    End Function

Private Sub DisplayEmployee()
    ' If there were no credential data, just display the employee information and return
    txtLastName.Text = _EmpCredMain.EcrmLastName
    txtFirstName.Text = _EmpCredMain.EcrmFirstName
    txtMiddleInitial.Text = _EmpCredMain.EcrmMidInit

    ' For a Date, Nothing is the default value Date.MinValue, so an unset date leaves the picker
    ' at whatever value it already had.
    If _EmpCredMain.EcrmHireDate <> Nothing Then
        dtpHire.Value = _EmpCredMain.EcrmHireDate
    End If
    If _EmpCredMain.EcrmRehireDate <> Nothing Then
        dtpRehire.Value = _EmpCredMain.EcrmRehireDate
    End If
    If _EmpCredMain.EcrmOrigHireDate <> Nothing Then
        dtpOrig.Value = _EmpCredMain.EcrmOrigHireDate
    End If
    If _EmpCredMain.EcrmBirthDate <> Nothing Then
        dtpBirth.Value = _EmpCredMain.EcrmBirthDate
    End If
    If _EmpCredMain.EcrmCbestDate <> Nothing Then
        dtpCBEST.Value = _EmpCredMain.EcrmCbestDate
    End If
    txtStatus.Text = _EmpCredMain.EcrmCbestStat
    If _EmpCredMain.EcrmRegDate <> Nothing Then
        dtpReg.Value = _EmpCredMain.EcrmRegDate
    End If

End Sub

Private Sub DisplayCredentials()

    'I wrote this to use the dataset and add all the datatables or dataviews to the dataset, then bind the entire
    'Dataset to the grid.  A change in the subform datatable, changes in the main table.

    Dim drRow As DataRow
    Dim strDescription As String = ""
    Dim blnFound As Boolean
    Dim i, j As Integer

    ' The loop stops one short of the upper bound; with an upper bound of 3 it reads indices 0, 1
    ' and 2 only.
    For i = 0 To _EmpCredData.GetUpperBound(0) - 1

        drRow = dtCredentials.NewRow

        ' Cells are set by position, which assumes dtCredentials has its columns in the order
        ' given in the projection below (0 Credential through 16 DistrictCol).
        drRow(0) = _EmpCredData(i).EcrdCrCode

        ' Linear search for the credential name; the first matching code wins and the search uses
        ' the same one-short bound.
        For j = 0 To _DCredentialsArray.GetUpperBound(0) - 1
            If _DCredentialsArray(j).Code = _EmpCredData(i).EcrdCrCode Then
                drRow(1) = _DCredentialsArray(j).Name
                Exit For
            End If
        Next j

        ' An unmatched name is still DBNull, whose ToString is empty, so it becomes "Not on file".
        If drRow(1).ToString = "" Then drRow(1) = "Not on file"

        drRow(2) = _EmpCredData(i).EcrdCertLevel
        drRow(3) = _EmpCredData(i).EcrdCertType
        drRow(4) = _EmpCredData(i).EcrdDocument

        ' Dates equal to Date.MinValue are skipped and stay DBNull; .Date drops any time part.
        If _EmpCredData(i).EcrdDateBegin <> Nothing Then
            drRow(5) = _EmpCredData(i).EcrdDateBegin.Date
        End If
        If _EmpCredData(i).EcrdDateExpire <> Nothing Then
            drRow(6) = _EmpCredData(i).EcrdDateExpire.Date
        End If
        If _EmpCredData(i).EcrdDateReg <> Nothing Then
            drRow(7) = _EmpCredData(i).EcrdDateReg.Date
        End If
        If _EmpCredData(i).EcrdDateOrig <> Nothing Then
            drRow(8) = _EmpCredData(i).EcrdDateOrig.Date
        End If

        drRow(9) = _EmpCredData(i).EcrdSeqNo
        ' Counter keeps the array index, which ties each grid row back to its _EmpCredData entry.
        drRow(10) = i


        drRow(11) = dtSubjectDummy.Copy

        'Make the renewal and Authorization code datatables
        Dim dtthisone As DataTable = dtRenewal.Copy
        Dim dtthisto As DataTable = dtAuth.Copy

        Dim dr As DataRow

        ' Each record has twelve authorization slots and twelve renewal slots; blank slots are
        ' skipped.
        For k As Integer = 0 To 11

            If _EmpCredData(i).EcrdAuthCode(k).Trim <> "" Then           'trim

                Try
                    blnFound = False
                    dr = dtthisto.NewRow
                    dr("Code") = _EmpCredData(i).EcrdAuthCode(k)

                    ' The filter is built by joining strings, so a code holding a single quote
                    ' makes the expression fail; here the Try swallows that, and the code is left
                    ' out.
                    Dim strWhere As String = "Code = '" & _EmpCredData(i).EcrdAuthCode(k) & "'"
                    Dim dv As New DataView(_CredAuthDataTable, strWhere, "", DataViewRowState.CurrentRows)

                    ' If several lookup rows match, the last Name read is the one kept.
                    For Each drDis As DataRow In dv.ToTable.Rows
                        strDescription = drDis("Name").ToString
                        blnFound = True
                    Next

                    If blnFound = True Then
                        dr("Description") = strDescription
                    Else
                        dr("Description") = "Not on File"
                    End If
                    dtthisto.Rows.Add(dr)

                Catch ex As Exception
                End Try

            End If
            'end trim

            If _EmpCredData(i).EcrdRenewCode(k) <> "" Then

                blnFound = False
                dr = dtthisone.NewRow
                ' The stored renewal code is trimmed, but the lookup filter below uses the
                ' untrimmed value.
                dr("Code") = _EmpCredData(i).EcrdRenewCode(k).Trim        'trim

                Dim strWhere As String = "Code = '" & _EmpCredData(i).EcrdRenewCode(k) & "'"
                Dim dv As New DataView(_CredRenewalDataTable, strWhere, "", DataViewRowState.CurrentRows)

                For Each drDis As DataRow In dv.ToTable.Rows
                    strDescription = drDis("Name").ToString
                    blnFound = True
                Next

                If blnFound = True Then
                    dr("Description") = strDescription
                Else
                    dr("Description") = "Not on File"
                End If
                Try
                    dtthisone.Rows.Add(dr)
                Catch ex As Exception

                End Try

            End If

        Next

        ' Copies are stored, so each credential row owns its own renewal and authorization tables.
        drRow(12) = dtthisone.Copy
        drRow(13) = dtthisto.Copy

        drRow(15) = GetDisplayComments(_EmpCredData(i).EcrdSeqNo)
        drRow(16) = ""



        dtCredentials.Rows.Add(drRow)

    Next
    qgrdCredentials.ClearGrid()

    Dim myview As New DataView(dtCredentials)

    ' ToTable with distinct set to True would merge identical rows, but Counter differs on every
    ' row, so none are dropped.
    dtCredentialsDisplay = myview.ToTable("Credential Data", True, "Credential", "Credential Name", "Level", "Type", "Document", "Start Date", "Expiration Date", "Reg Date", "Original Date", "Sequence", "Counter", "SubjectDatatable", "RenewalDatatable", "AuthDataTable", "ExtDescCol", "CommentCol", "DistrictCol")

    Try
        ' Remove throws when the table is absent, as on the first call; the empty Catch lets the
        ' first call go on, and removal must come before Add, or the duplicate name makes Add
        ' fail.
        _CredDataSet.Tables.Remove("Credential Data")
    Catch ex As Exception
    End Try

    Try
        _CredDataSet.Tables.Add(dtCredentialsDisplay)
    Catch ex As Exception

    End Try


    Try
        ' A new BindingSource is made on each call, so the grid is rebound to the current dataset
        ' contents.
        _CredGridBindingSource = New BindingSource


        _CredGridBindingSource.DataSource = _CredDataSet

        qgrdCredentials.DataSource = _CredGridBindingSource
        qgrdCredentials.DataMember = "Credential Data"
    Catch ex As Exception

    End Try

    _CurrentRow = 0

    'Move all the original settings here to get the ordering right
    qgrdCredentials.Columns(0).Width = Declarations.SettingsCRIFormGridColCredWidth
    ' Columns 0 to 8 take their widths from saved settings; columns 9 to 16 (sequence, counter,
    ' nested tables, comments, district) are hidden.
    qgrdCredentials.Columns(1).Width = Declarations.SettingsCRIFormGridColCredNameWidth
    qgrdCredentials.Columns(2).Width = Declarations.SettingsCRIFormGridColLevelWidth
    qgrdCredentials.Columns(3).Width = Declarations.SettingsCRIFormGridColTypeWidth
    qgrdCredentials.Columns(4).Width = Declarations.SettingsCRIFormGridColDocWidth
    qgrdCredentials.Columns(5).Width = Declarations.SettingsCRIFormGridColStartDateWidth
    qgrdCredentials.Columns(6).Width = Declarations.SettingsCRIFormGridColExpDateWidth
    qgrdCredentials.Columns(7).Width = Declarations.SettingsCRIFormGridColRegDateWidth
    qgrdCredentials.Columns(8).Width = Declarations.SettingsCRIFormGridColOrigDateWidth
    qgrdCredentials.Columns(9).Visible = False
    qgrdCredentials.Columns(10).Visible = False
    qgrdCredentials.Columns(11).Visible = False
    qgrdCredentials.Columns(12).Visible = False
    qgrdCredentials.Columns(13).Visible = False
    qgrdCredentials.Columns(14).Visible = False
    qgrdCredentials.Columns(15).Visible = False
    qgrdCredentials.Columns(16).Visible = False


    ' Sorting is turned off because DisplaySubjects maps the grid RowIndex straight to a row of
    ' the dataset table; a sorted grid would pick another credential's subjects.
    qgrdCredentials.Columns(0).SortMode = DataGridViewColumnSortMode.NotSortable
    qgrdCredentials.Columns(1).SortMode = DataGridViewColumnSortMode.NotSortable
    qgrdCredentials.Columns(2).SortMode = DataGridViewColumnSortMode.NotSortable
    qgrdCredentials.Columns(3).SortMode = DataGridViewColumnSortMode.NotSortable
    qgrdCredentials.Columns(4).SortMode = DataGridViewColumnSortMode.NotSortable
    qgrdCredentials.Columns(5).SortMode = DataGridViewColumnSortMode.NotSortable
    qgrdCredentials.Columns(6).SortMode = DataGridViewColumnSortMode.NotSortable
    qgrdCredentials.Columns(7).SortMode = DataGridViewColumnSortMode.NotSortable
    qgrdCredentials.Columns(8).SortMode = DataGridViewColumnSortMode.NotSortable

End Sub

Private Sub DisplaySubjects()
    ' The subject grid is always cleared first, so it stays empty when no credentials were found.
    grdSubject.ClearGrid()
    If _CredentialsFound = True Then

        '  Get the subject based on the highlighted credential row
        Dim str As String = "Sequence = " & qgrdCredentials.Item(9, qgrdCredentials.RowIndex).Value.ToString
        Dim dv As New DataView(_EmpCredSubjectTable, str, "", DataViewRowState.CurrentRows)
        Dim dt As DataTable = dv.ToTable("Subject Code", True, "Type1", "Type2", "Subject Code", "Subject Name", "Sequence")
        Dim tempsubjectdt As New DataTable()


        Try
            ' Reads the nested subject table from column 11 of the dataset table at index 1, by
            ' the grid's current row index; any failure falls back to a copy of dummysubdt.
            tempsubjectdt = _CredDataSet.Tables(1).Rows(qgrdCredentials.RowIndex).Item(11)

        Catch ex As Exception
            tempsubjectdt = dummysubdt.Copy

        End Try

        grdSubject.DataSource = tempsubjectdt
        ' The bound table needs at least seven columns, since columns 4 to 6 are hidden by index.
        grdSubject.Columns(0).Width = Declarations.SettingsCRIFormGridColType1Width
        grdSubject.Columns(1).Width = Declarations.SettingsCRIFormGridColType2Width
        grdSubject.Columns(2).Width = Declarations.SettingsCRIFormGridColSubjCodeWidth
        grdSubject.Columns(3).Width = Declarations.SettingsCRIFormGridColSubjNameWidth
        grdSubject.Columns(4).Visible = False
        grdSubject.Columns(5).Visible = False
        grdSubject.Columns(6).Visible = False
    End If

End Sub


End Class
